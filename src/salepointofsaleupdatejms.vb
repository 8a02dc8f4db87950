' Sales review form that lists sale entries from saleentrywho in DataGridView1registrationrpt,
' keeps a running net total in txtnetamt and fills two summary grids. Load shows the sales dated
' on homepage's date, and Button2 reloads them for the whole table or the picker range depending
' on cmbshowtype. After each load, paymentdetailstotal and invmodeamtshow rebuild the payment,
' receipt and invoice-mode summaries from the DateTimePicker1start/DateTimePicker1end range. Every
' query uses the shared connection.cmd and connection.reader, so each reader is closed before the
' next command runs.
Imports System.Data.OleDb

Partial Public Class salepointofsaleupdatejms
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Invoice-mode summary grid filled by invmodeamtshow: mode in cell 0, summed netamt in cell 1,
    ''' entry count in cell 2.
    ''' </summary>
    Friend WithEvents DataGridView2invmode As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column17 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Button2 acts on the exact texts "ALL" and "NO". Any other text leaves the sales grid as it
    ''' is but still recolours it and refreshes the summaries.
    ''' </summary>
    Friend WithEvents cmbshowtype As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Escape gives rows whose first five cells include a selection a white background. Every other
    ''' row only gets a black foreground and keeps its background, then focus returns to the start
    ''' date picker.
    ''' </summary>
    Private Sub salepointofsaleupdate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Dim i As Integer
            For i = 0 To DataGridView1registrationrpt.Rows.Count - 1
                If DataGridView1registrationrpt.Rows(i).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(4).Selected = True Then
                    DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                    DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                Else
                    DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                End If
            Next
            DateTimePicker1start.Select()
        Else
        End If
    End Sub


    ''' <summary>
    ''' Hides the detail, account and mode panels before loading, so the mode grid stays hidden
    ''' until invmodeamtshow shows it again.
    ''' </summary>
    Private Sub purupdale_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DataGridView2invmode.Hide()
        DataGridView1itemdetails.Hide()
        GroupBox1.Hide()
        DataGridView2accountname.Hide()
        Button1.Hide()
        Button8.Select()
        Try
            ' The running total is reset before the grid is cleared, so an empty result leaves it
            ' at 0.
            txtnetamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()

            ' Both ends of the range are homepage's date, so only that one day is listed. Dates
            ' are written as # literals in month-day-year order. The literal 0 column is a
            ' placeholder for the item count that paymentdetailstotal writes into cell 7.
            connection.cmd = New OleDbCommand("select invdate,entryno,netamt,accountname,entryno,mobileno,address1,address2,0,invmode,cashreceiveamt,otherreceiveamt,otherrectype from saleentrywho where invdate between #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# and #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# order by entryno desc", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader
            Do While connection.reader.Read = True
                ' Address1 and address2 are merged into one cell, so the 13 selected columns fill
                ' 12 grid cells. Entryno occupies cells 1 and 4.
                DataGridView1registrationrpt.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6) & " , " & connection.reader(7), connection.reader(8), connection.reader(9), connection.reader(10), connection.reader(11), connection.reader(12))
                ' Unlike Button2, this sum is not rounded. Val reads the current text back as a
                ' number before netamt is added.
                txtnetamt.Text = Val(txtnetamt.Text) + connection.reader(2)
            Loop
            connection.reader.Close()

        Catch ex As Exception
            ' The reader is closed here so the summary queries that follow can reuse
            ' connection.reader.
            If connection.reader IsNot Nothing AndAlso Not connection.reader.IsClosed Then connection.reader.Close()
            MsgBox(ex.Message)
        End Try
        ' The summaries use the picker range, not homepage's date, so they can cover other days
        ' than the grid.
        paymentdetailstotal()
        invmodeamtshow()

        ' Deleting before inserting leaves one 'pointofsale' row in recentfilereport. These two
        ' commands run outside the Try block.
        connection.cmd = New OleDbCommand("delete from recentfilereport where filename='pointofsale'", connection.cnt)
        connection.cmd.ExecuteNonQuery()
        connection.cmd = New OleDbCommand("insert into recentfilereport values('pointofsale' )", connection.cnt)
        connection.cmd.ExecuteNonQuery()

    End Sub

    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown

        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
            Case Keys.Enter
                ' Enter on an empty box moves focus to the start date. Otherwise it reveals
                ' Button1, which Load hid, and focuses it.
                If TextBox1.Text = "" Then
                    DateTimePicker1start.Select()
                Else
                    Button1.Show()
                    Button1.Select()
                End If
        End Select
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' "ALL" drops the date filter and lists every sale, newest entry number first.
        If cmbshowtype.Text = "ALL" Then
            Try
                txtnetamt.Text = 0
                DataGridView1registrationrpt.Rows.Clear()
                connection.cmd = New OleDbCommand("select invdate,entryno,netamt,accountname,entryno,mobileno,address1,address2,0,invmode,cashreceiveamt,otherreceiveamt,otherrectype from saleentrywho order by entryno desc", connection.cnt)
                connection.reader = connection.cmd.ExecuteReader
                Do While connection.reader.Read = True
                    DataGridView1registrationrpt.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6) & " , " & connection.reader(7), connection.reader(8), connection.reader(9), connection.reader(10), connection.reader(11), connection.reader(12))
                    ' Rounding to two places at each step keeps float noise out of the total. For
                    ' example, 12.5 plus 3.333 shows as 15.83, and the next row is added to 15.83.
                    txtnetamt.Text = Math.Round((Val(txtnetamt.Text) + connection.reader(2)), 2)
                Loop
                connection.reader.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

        ' "NO" filters by the two pickers. It is the same query as Load, but with a user-chosen
        ' range.
        If cmbshowtype.Text = "NO" Then
            Try
                txtnetamt.Text = 0
                DataGridView1registrationrpt.Rows.Clear()
                connection.cmd = New OleDbCommand("select invdate,entryno,netamt,accountname,entryno,mobileno,address1,address2,0,invmode,cashreceiveamt,otherreceiveamt,otherrectype from saleentrywho where invdate between #" & DateTimePicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "# order by entryno desc", connection.cnt)
                connection.reader = connection.cmd.ExecuteReader
                Do While connection.reader.Read = True
                    DataGridView1registrationrpt.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6) & " , " & connection.reader(7), connection.reader(8), connection.reader(9), connection.reader(10), connection.reader(11), connection.reader(12))
                    txtnetamt.Text = Math.Round((Val(txtnetamt.Text) + connection.reader(2)), 2)
                Loop
                connection.reader.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

        ' Rows with a selected cell in the first five columns are shown grey on white text. All
        ' other rows are reset to black on white, which clears highlights left by earlier loads.
        Dim i As Integer
        For i = 0 To DataGridView1registrationrpt.Rows.Count - 1
            If DataGridView1registrationrpt.Rows(i).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(i).Cells(4).Selected = True Then
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next
        ' Summaries run after the grid reload because paymentdetailstotal reads each row's entry
        ' number to fill cell 7.
        paymentdetailstotal()
        invmodeamtshow()
        DataGridView1registrationrpt.Select()

    End Sub
    ''' <summary>
    ''' Builds the payment grid (DataGridView1) for the picker range: one row per distinct
    ''' otherrectype with its entry count in cell 2, then a CASH-IN-HAND row. It puts the range's
    ''' summed receiveamt in Label6 and writes each sales row's item count into cell 7.
    ''' </summary>
    Public Sub paymentdetailstotal()
        Try
            DataGridView1.Show()
            DataGridView1.Rows.Clear()
            Label6.Text = "0.00"
            connection.cmd = New OleDbCommand("select distinct otherrectype from saleentrywho where invdate between #" & DateTimePicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "#", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader
            Do While connection.reader.Read = True
                ' Cell 1 is added as 0, and the per-type loop below only fills the count in cell
                ' 2.
                DataGridView1.Rows.Add(connection.reader(0), 0)
            Loop
            connection.reader.Close()

            Dim i As Integer
            For i = 0 To DataGridView1.Rows.Count - 1
                connection.cmd = New OleDbCommand("select count(entryno) from saleentrywho where otherrectype=? and  invdate between #" & DateTimePicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "#", connection.cnt)
                ' OleDb binds ? parameters by position. Appending "" turns a Nothing or DBNull
                ' type value into a string before binding.
                connection.cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(0).Value & "")
                connection.reader = connection.cmd.ExecuteReader
                Do While connection.reader.Read = True
                    If IsDBNull(connection.reader(0)) = True Then
                        DataGridView1.Rows(i).Cells(2).Value = 0
                    Else
                        DataGridView1.Rows(i).Cells(2).Value = connection.reader(0)
                    End If
                Loop
                connection.reader.Close()
            Next

            ' Only entries with a positive cash amount are summed and counted. This aggregate
            ' query returns one row, so one CASH-IN-HAND row is added.
            connection.cmd = New OleDbCommand("select sum(cashreceiveamt),count(cashreceiveamt) from saleentrywho where invdate between #" & DateTimePicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "# and cashreceiveamt>0", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader
            Do While connection.reader.Read = True
                If IsDBNull(connection.reader(0)) = True Then
                    ' When no entry in range has cash, the sum comes back as DBNull, and the row
                    ' shows 0 amount and 0 count.
                    DataGridView1.Rows.Add("CASH-IN-HAND", 0, 0)
                Else
                    DataGridView1.Rows.Add("CASH-IN-HAND", connection.reader(0), connection.reader(1))
                End If
            Loop
            connection.reader.Close()


            ' Label6 gets the total receiveamt for the range, falling back to "0.00" when the sum
            ' is null.
            connection.cmd = New OleDbCommand("select sum(receiveamt) from saleentrywho where invdate between #" & DateTimePicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "#", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader
            Do While connection.reader.Read = True
                If IsDBNull(connection.reader(0)) = True Then
                    Label6.Text = "0.00"
                Else
                    Label6.Text = connection.reader(0)
                End If
            Loop
            connection.reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Runs outside the Try block. Each sales row is matched against salewhosaledetail by its
        ' entry number in cell 1 and the picker range, and the row's count of product lines
        ' replaces the placeholder in cell 7.
        Dim j As Integer
        For j = 0 To DataGridView1registrationrpt.Rows.Count - 1
            connection.cmd = New OleDbCommand("select count(productname) from salewhosaledetail where entryno=? and invdate between #" & DateTimePicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "#", connection.cnt)
            connection.cmd.Parameters.AddWithValue("?", DataGridView1registrationrpt.Rows(j).Cells(1).Value)
            connection.reader = connection.cmd.ExecuteReader
            Do While connection.reader.Read = True

                If IsDBNull(connection.reader(0)) = True Then
                    DataGridView1registrationrpt.Rows(j).Cells(7).Value = 0
                Else
                    DataGridView1registrationrpt.Rows(j).Cells(7).Value = connection.reader(0)

                End If
            Loop
            connection.reader.Close()
        Next

    End Sub

    ''' <summary>
    ''' Rebuilds the invoice-mode grid for the picker range. It first lists the distinct invmode
    ''' values, then runs two queries per mode, one for the netamt sum and one for the entry count.
    ''' </summary>
    Public Sub invmodeamtshow()

        Try
            DataGridView2invmode.Show()
            DataGridView2invmode.Rows.Clear()
            ' The distinct mode list fixes the grid's rows. The loop below fills cells 1 and 2 by
            ' row index, so these rows must not change while it runs.
            connection.cmd = New OleDbCommand("select distinct invmode from saleentrywho where invdate between #" & DateTimePicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "#", connection.cnt)
            connection.reader = connection.cmd.ExecuteReader
            Do While connection.reader.Read = True
                DataGridView2invmode.Rows.Add(connection.reader(0), 0)
            Loop
            connection.reader.Close()

            Dim i As Integer
            For i = 0 To DataGridView2invmode.Rows.Count - 1
                ' A mode whose netamt values are all null sums to DBNull, which is shown as 0.
                connection.cmd = New OleDbCommand("select sum(netamt) from saleentrywho where invmode=? and  invdate between #" & DateTimePicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "#", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", DataGridView2invmode.Rows(i).Cells(0).Value & "")
                connection.reader = connection.cmd.ExecuteReader
                Do While connection.reader.Read = True
                    If IsDBNull(connection.reader(0)) = True Then
                        DataGridView2invmode.Rows(i).Cells(1).Value = 0
                    Else
                        DataGridView2invmode.Rows(i).Cells(1).Value = connection.reader(0)
                    End If
                Loop
                connection.reader.Close()

                ' Counts entries with the same mode and range, giving how many sales make up the
                ' amount in cell 1.
                connection.cmd = New OleDbCommand("select count(entryno) from saleentrywho where invmode=? and  invdate between #" & DateTimePicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "#", connection.cnt)
                connection.cmd.Parameters.AddWithValue("?", DataGridView2invmode.Rows(i).Cells(0).Value & "")
                connection.reader = connection.cmd.ExecuteReader
                Do While connection.reader.Read = True
                    If IsDBNull(connection.reader(0)) = True Then
                        DataGridView2invmode.Rows(i).Cells(2).Value = 0
                    Else
                        DataGridView2invmode.Rows(i).Cells(2).Value = connection.reader(0)
                    End If
                Loop
                connection.reader.Close()
            Next


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
