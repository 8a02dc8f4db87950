' Loads billing, receipt, expense and sample records from an OLE DB database into one five-column
' grid and keeps a running total of the amount column in a text box. Each public method handles
' one record type. It clears the grid and the total, builds a query from the show-type combo and
' the two date pickers, then adds one grid row per record read. All methods share the command and
' reader held on connection, so each load replaces the previous one. The purchase-estimate and OPD
' loads also recolour every row after loading.
Imports System.Data.OleDb
Partial Public Class realtimebillhospitalpatho
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The loads compare its Text to "NO" (limit to the picker date range) or "ALL" (every record).
    ''' Any other value makes most loads skip both branches.
    ''' </summary>
    Friend WithEvents cmbshowtype As System.Windows.Forms.ComboBox
    Friend WithEvents DateTimePicker1end As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1start As System.Windows.Forms.DateTimePicker
    ''' <summary>
    ''' Each row gets the five query columns in select order. Cell 2 always holds the amount that is
    ''' summed, and cell 4 holds the key the purchase-estimate check looks up.
    ''' </summary>
    Friend WithEvents DataGridView1registrationrpt As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Holds the running total as text. It is reset to 0 before each load and re-parsed for every
    ''' row read.
    ''' </summary>
    Friend WithEvents txtnetamt As System.Windows.Forms.TextBox

    Private recamt As Decimal
    ''' <summary>
    ''' Lists debit notes in ascending entry number, always limited to the picker range because the
    ''' show-type combo is not consulted. Any failure is shown in a message box, and the grid keeps
    ''' whatever rows were added before it.
    ''' </summary>
    Public Sub dndatewiseopen()
        Try
            txtnetamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()


            ' The picker values are formatted month-first inside # delimiters as date literals,
            ' and BETWEEN includes both end dates.
            connection.cmd = New OleDbCommand("select invdate,invno,netamt,accountname,entryno from debitnoteentry where invdate between #" + Me.DateTimePicker1start.Value.ToString("MM-dd-yyyy") + "# and #" + Me.DateTimePicker1end.Value.ToString("MM-dd-yyyy") + "# order by entryno asc", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader()
            While (connection.reader.Read())
                Me.DataGridView1registrationrpt.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4))
                ' The total is re-read with Val, added to the row amount and rounded to two places
                ' after each row. For example, a total of 100.25 plus a row of 49.5 shows 149.75.
                Me.txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + connection.reader(2), 2)
            End While
            connection.reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Focuses the grid even when the query failed.
        Me.DataGridView1registrationrpt.Select()
    End Sub
    ''' <summary>
    ''' Lists sample entries, by receive date when the combo says NO (newest id first) or all of
    ''' them when it says ALL. Any other combo text leaves the grid and total unchanged.
    ''' </summary>
    Public Sub samplepathodatewise()
        If (cmbshowtype.Text = "NO") Then
            Try
                DataGridView1registrationrpt.Rows.Clear()
                txtnetamt.Text = 0
                connection.cmd = New OleDbCommand("select receivedate,idno,netamt,paitentname,patientregno from sampleentry where receivedate between #" + Me.DateTimePicker1start.Value.ToString("MM-dd-yyyy") + "# and #" + Me.DateTimePicker1end.Value.ToString("MM-dd-yyyy") + "# order by idno desc", connection.cnt)
                connection.reader = connection.cmd.ExecuteReader()
                While (connection.reader.Read())
                    Me.DataGridView1registrationrpt.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4))
                    ' Both sides go through Val, and unlike the debit-note total this sum is not
                    ' rounded.
                    Me.txtnetamt.Text = Val(txtnetamt.Text) + Val(connection.reader(2))

                End While
                connection.reader.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            Me.DataGridView1registrationrpt.Select()
        End If
        If (cmbshowtype.Text = "ALL") Then
            Try
                DataGridView1registrationrpt.Rows.Clear()
                txtnetamt.Text = 0
                ' This query has no ORDER BY, so row order is whatever the database returns.
                connection.cmd = New OleDbCommand("select receivedate,idno,netamt,paitentname,patientregno from sampleentry ", connection.cnt)
                connection.reader = connection.cmd.ExecuteReader()
                While (connection.reader.Read())
                    Me.DataGridView1registrationrpt.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4))
                    Me.txtnetamt.Text = Val(txtnetamt.Text) + Val(connection.reader(2))

                End While
                connection.reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
        ' Runs even when neither branch ran, so the current grid simply regains focus.
        Me.DataGridView1registrationrpt.Select()

    End Sub
    ''' <summary>
    ''' Lists money receipts whose typeof is Receipt_Patho, newest receipt number first, limited to
    ''' the picker range for NO or unlimited for ALL.
    ''' </summary>
    Public Sub pathoreceiptdatewiseopen()

        If (cmbshowtype.Text = "NO") Then
            Try
                txtnetamt.Text = 0
                DataGridView1registrationrpt.Rows.Clear()
                DataGridView1registrationrpt.Rows.Clear()
                txtnetamt.Text = 0
                connection.cmd = New OleDbCommand("select recdate,recno,recamt,pateintname,adjustno from moneyreceiptamt where typeof='Receipt_Patho' and recdate between #" + Me.DateTimePicker1start.Value.ToString("MM-dd-yyyy") + "# and #" + Me.DateTimePicker1end.Value.ToString("MM-dd-yyyy") + "# order by recno desc", connection.cnt)
                connection.reader = connection.cmd.ExecuteReader()
                While (connection.reader.Read())
                    Me.DataGridView1registrationrpt.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4))
                    ' With a numeric right operand, VB's + converts the text total to a number and
                    ' adds rather than concatenating. The result is not rounded.
                    Me.txtnetamt.Text = txtnetamt.Text + connection.reader(2)

                End While
                connection.reader.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

        If (cmbshowtype.Text = "ALL") Then
            Try
                txtnetamt.Text = 0
                DataGridView1registrationrpt.Rows.Clear()
                connection.cmd = New OleDbCommand("select recdate,recno,recamt,pateintname,adjustno from moneyreceiptamt where typeof='Receipt_Patho' order by recno desc", connection.cnt)
                connection.reader = connection.cmd.ExecuteReader()
                While (connection.reader.Read())
                    Me.DataGridView1registrationrpt.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4))
                    Me.txtnetamt.Text = txtnetamt.Text + connection.reader(2)

                End While
                connection.reader.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
        Me.DataGridView1registrationrpt.Select()
    End Sub
    ''' <summary>
    ''' Lists purchase estimates for NO or ALL, then runs a second pass over every grid row. That
    ''' pass highlights selected rows and marks in red any row whose shown net amount differs from
    ''' the stored invoice amount.
    ''' </summary>
    Public Sub purestbilldatewaiseopen()

        If (cmbshowtype.Text = "NO") Then
            Try
                txtnetamt.Text = 0
                DataGridView1registrationrpt.Rows.Clear()
                connection.cmd = New OleDbCommand("select invdate,invseries,netamt,accountname,entryno from purchaseentryestimate where invdate between #" + Me.DateTimePicker1start.Value.ToString("MM-dd-yyyy") + "# and #" + Me.DateTimePicker1end.Value.ToString("MM-dd-yyyy") + "# order by entryno desc", connection.cnt)
                connection.reader = connection.cmd.ExecuteReader()
                While (connection.reader.Read())
                    Me.DataGridView1registrationrpt.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4))
                    Me.txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + connection.reader(2), 2)

                End While
                connection.reader.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
        If (cmbshowtype.Text = "ALL") Then
            Try
                txtnetamt.Text = 0
                DataGridView1registrationrpt.Rows.Clear()
                ' The ALL branch sorts by ascending entry number while the NO branch sorts
                ' descending.
                connection.cmd = New OleDbCommand("select invdate,invseries,netamt,accountname,entryno from purchaseentryestimate order by entryno asc", connection.cnt)
                connection.reader = connection.cmd.ExecuteReader()
                While (connection.reader.Read())
                    Me.DataGridView1registrationrpt.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4))
                    Me.txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + connection.reader(2), 2)

                End While
                connection.reader.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
        ' The pass runs after either branch, or on the existing rows if neither ran. It issues one
        ' database query per row, so its cost grows with the row count.
        For tt = 0 To Me.DataGridView1registrationrpt.Rows.Count - 1
            Dim kk As Boolean
            ' A row counts as selected when any of its five cells is selected.
            kk = Me.DataGridView1registrationrpt.Rows(tt).Cells(0).Selected Or Me.DataGridView1registrationrpt.Rows(tt).Cells(1).Selected Or Me.DataGridView1registrationrpt.Rows(tt).Cells(2).Selected Or Me.DataGridView1registrationrpt.Rows(tt).Cells(3).Selected Or Me.DataGridView1registrationrpt.Rows(tt).Cells(4).Selected
            If kk Then
                Me.DataGridView1registrationrpt.Rows(tt).DefaultCellStyle.BackColor = Color.Gray
                Me.DataGridView1registrationrpt.Rows(tt).DefaultCellStyle.ForeColor = Color.White
            Else
                Me.DataGridView1registrationrpt.Rows(tt).DefaultCellStyle.BackColor = Color.White
                Me.DataGridView1registrationrpt.Rows(tt).DefaultCellStyle.ForeColor = Color.Black
            End If
            ' Cell 4 holds entryno. Val then CStr turns it into a bare number for the WHERE
            ' clause, so a cell holding 42 queries entryno=42.
            connection.cmd = New OleDbCommand("select invoiceamt from purchaseentryestimate where entryno=" + CStr(Val(Me.DataGridView1registrationrpt.Rows(tt).Cells(4).Value)) + "", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader()
            While (connection.reader.Read())
                ' Red replaces the black or white fore colour set just above. For example, a row
                ' showing 500 against a stored invoice amount of 480 turns red, while the back
                ' colour is kept.
                If Val(Me.DataGridView1registrationrpt.Rows(tt).Cells(2).Value) <> connection.reader(0) Then
                    Me.DataGridView1registrationrpt.Rows(tt).DefaultCellStyle.ForeColor = Color.Red
                End If
            End While
            connection.reader.Close()

        Next
        Me.DataGridView1registrationrpt.Select()
    End Sub
    ''' <summary>
    ''' Lists hospital expense vouchers, newest entry number first, limited to the picker range for
    ''' NO or unlimited for ALL. The total is summed without rounding.
    ''' </summary>
    Public Sub pathoexpdatewiseshow()

        If (cmbshowtype.Text = "NO") Then
            Try
                txtnetamt.Text = 0
                DataGridView1registrationrpt.Rows.Clear()
                connection.cmd = New OleDbCommand("select entrydate,entryno,expamount,accountname,accountregno from voucherhospital where entrydate between #" + Me.DateTimePicker1start.Value.ToString("MM-dd-yyyy") + "# and #" + Me.DateTimePicker1end.Value.ToString("MM-dd-yyyy") + "#  order by entryno desc", connection.cnt)
                connection.reader = connection.cmd.ExecuteReader()
                While (connection.reader.Read())
                    Me.DataGridView1registrationrpt.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4))
                    Me.txtnetamt.Text = Val(txtnetamt.Text) + connection.reader(2)

                End While
                ' Focuses the grid right after loading. The final Select below does so again for
                ' any combo value.
                Me.DataGridView1registrationrpt.Select()


            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
        If (cmbshowtype.Text = "ALL") Then
            Try
                txtnetamt.Text = 0
                DataGridView1registrationrpt.Rows.Clear()
                connection.cmd = New OleDbCommand("select entrydate,entryno,expamount,accountname,accountregno from voucherhospital order by entryno desc", connection.cnt)
                connection.reader = connection.cmd.ExecuteReader()
                While (connection.reader.Read())
                    Me.DataGridView1registrationrpt.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4))
                    Me.txtnetamt.Text = Val(txtnetamt.Text) + connection.reader(2)
                End While

                Me.DataGridView1registrationrpt.Select()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
        Me.DataGridView1registrationrpt.Select()

    End Sub
    ''' <summary>
    ''' Lists OPD bills, newest entry first. Only the text ALL removes the date filter: NO, blank or
    ''' any other value all use the picker range, so this load always fills the grid.
    ''' </summary>
    Public Sub opdbilldatewiseopen()

        If (cmbshowtype.Text = "ALL") Then
            Try
                DataGridView1registrationrpt.Rows.Clear()
                txtnetamt.Text = 0


                connection.cmd = New OleDbCommand("select opddate,entryno,totalnetamt,patientname,regno from opdbillshort order by entryno desc", connection.cnt)
                connection.reader = connection.cmd.ExecuteReader()
                While (connection.reader.Read())
                    Me.DataGridView1registrationrpt.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4))
                    Me.txtnetamt.Text = Val(txtnetamt.Text) + connection.reader(2)
                End While
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Else
            Try
                DataGridView1registrationrpt.Rows.Clear()
                txtnetamt.Text = 0


                connection.cmd = New OleDbCommand("select opddate,entryno,totalnetamt,patientname,regno from opdbillshort where opddate between #" + Me.DateTimePicker1start.Value.ToString("MM-dd-yyyy") + "# and #" + Me.DateTimePicker1end.Value.ToString("MM-dd-yyyy") + "# order by entryno desc", connection.cnt)
                connection.reader = connection.cmd.ExecuteReader()
                While (connection.reader.Read())
                    Me.DataGridView1registrationrpt.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4))
                    Me.txtnetamt.Text = Val(txtnetamt.Text) + connection.reader(2)
                End While

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
        ' Applies the same selected-row colouring as the purchase-estimate load, with no amount
        ' check against the database.
        For tt = 0 To Me.DataGridView1registrationrpt.Rows.Count - 1
            Dim kk As Boolean
            kk = Me.DataGridView1registrationrpt.Rows(tt).Cells(0).Selected Or Me.DataGridView1registrationrpt.Rows(tt).Cells(1).Selected Or Me.DataGridView1registrationrpt.Rows(tt).Cells(2).Selected Or Me.DataGridView1registrationrpt.Rows(tt).Cells(3).Selected Or Me.DataGridView1registrationrpt.Rows(tt).Cells(4).Selected
            If kk Then
                Me.DataGridView1registrationrpt.Rows(tt).DefaultCellStyle.BackColor = Color.Gray
                Me.DataGridView1registrationrpt.Rows(tt).DefaultCellStyle.ForeColor = Color.White
            Else
                Me.DataGridView1registrationrpt.Rows(tt).DefaultCellStyle.BackColor = Color.White
                Me.DataGridView1registrationrpt.Rows(tt).DefaultCellStyle.ForeColor = Color.Black
            End If

        Next
        Me.DataGridView1registrationrpt.Select()
    End Sub

End Class
