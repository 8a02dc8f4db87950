' Lists saved sale entries from the saleentrywho table in a five-column grid and keeps a running
' net-amount total in txtnetamt. The grid can be filtered by today's date on load, by a date
' range, by invoice number, by account name or by mobile number. Each search clears the grid and
' the total, reads rows through the shared connection.cmd and connection.reader on the cnt
' connection, then re-runs the loop that greys rows holding a selected cell. Enter, Delete or
' Button6 on a grid row loads that entry's header and item rows into the saleentrywhopos form, in
' update or delete mode. Key handlers pass focus between the search fields, and Button4 writes the
' grid to an Excel workbook on the desktop.
Imports System.Data.OleDb
Imports Microsoft.Office.Interop

Public Class salewhosaleposupdate

    ''' <summary>
    ''' Runs when the form opens. Button1 stays hidden until an invoice number is typed and Enter
    ''' pressed. The grid is filled with entries dated on homepage's today picker, and both ends of
    ''' the BETWEEN use that same date, so only that one day matches. Unlike the other searches, the
    ''' total here is summed without Math.Round.
    ''' </summary>
    Private Sub purupdale_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Button1.Hide()
        TextBox1.Select()
        Try
            txtnetamt.Text = 0
            ' The grid and the total are reset before reading, so they always describe exactly the
            ' rows of this query.
            DataGridView1registrationrpt.Rows.Clear()
            ' Dates go into the SQL as #MM-dd-yyyy# literals, which the provider reads month
            ' first. Changing the format to day first would swap day and month for any day up to
            ' 12.
            connection.cmd = New OleDbCommand("select invdate,invno,netamt,accountname,entryno from saleentrywho where invdate between #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# and #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# order by entryno asc", cnt)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                DataGridView1registrationrpt.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4))
                ' Val turns the box's current text back into a number before the row's netamt is
                ' added, e.g. 0, then 120.5, then 120.5 + 80.25 = 200.75. If netamt is DBNull the
                ' addition throws, the catch shows the message, and the rows added so far stay in
                ' the grid.
                txtnetamt.Text = Val(txtnetamt.Text) + connection.reader(2)
            End While
            ' Closed explicitly because connection.reader is shared, and the next query on cnt
            ' opens a new reader into the same field.
            connection.reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Received amount read from column 20 of the entry opened with Enter. It is held here so it
    ''' can be put back into saleentrywhopos.txtreceiveamt after the item grid has been filled and
    ''' again after the tax check.
    ''' </summary>
    Dim recamt As Decimal

    ''' <summary>
    ''' Enter on an empty box moves to the start date picker. Enter with text reveals Button1 and
    ''' focuses it, so a second Enter runs the invoice search. Escape closes the form.
    ''' </summary>
    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        'NORMAL KEY OPERATION PERFORM
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If

        If e.KeyCode = Keys.Enter Then
            If TextBox1.Text = "" Then
                DateTimePicker1start.Select()
            Else
                Button1.Show()
                Button1.Select()
            End If
        End If
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    ''' <summary>
    ''' Date-range search between the start and end pickers. Both bounds are inclusive through
    ''' BETWEEN, and a start later than the end returns no rows. Results are ordered by entryno, so
    ''' grid order is entry order, not date order.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            txtnetamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()
            connection.cmd = New OleDbCommand("select invdate,invno,netamt,accountname,entryno from saleentrywho where invdate between #" & DateTimePicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "# order by entryno asc", cnt)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                DataGridView1registrationrpt.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4))

                ' The total is rounded to two decimals after each addition, so the displayed
                ' figure is a rounded sum of rounded partial sums.
                txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + connection.reader(2), 2)
            End While
            connection.reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Highlight pass: a row with any of its five cells selected gets a grey background and
        ' white text, and every other row gets white with black text. It runs right after loading
        ' so the current selection shows at once. CellClick, KeyUp and the other searches repeat
        ' the same loop.
        For a As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
            If DataGridView1registrationrpt.Rows(a).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(a).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(a).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(a).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(a).Cells(4).Selected = True Then
                DataGridView1registrationrpt.Rows(a).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(a).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1registrationrpt.Rows(a).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(a).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next
        ' Focus goes to the grid so arrow keys, Enter and Delete act on the results straight away.
        DataGridView1registrationrpt.Select()
    End Sub

    Private Sub Button2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button2.KeyDown
    End Sub

    ''' <summary>
    ''' Invoice-number search. Val reads only the leading number of TextBox1, so "12A" searches for
    ''' 12, and text with no leading digits searches for 0. There is no ORDER BY, so row order is
    ''' whatever the provider returns.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            txtnetamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()
            connection.cmd = New OleDbCommand("select invdate,invno,netamt,accountname,entryno from saleentrywho where invno=?", cnt)
            ' OleDb parameters are positional: the "?" name is ignored and only the order of
            ' AddWithValue calls counts.
            connection.cmd.Parameters.AddWithValue("?", Val(TextBox1.Text))
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                DataGridView1registrationrpt.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4))
                txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + connection.reader(2), 2)
            End While
            connection.reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        For a As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
            If DataGridView1registrationrpt.Rows(a).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(a).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(a).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(a).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(a).Cells(4).Selected = True Then
                DataGridView1registrationrpt.Rows(a).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(a).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1registrationrpt.Rows(a).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(a).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next
        ' Same final focus move as the date search, so Enter in the grid can open the single
        ' matching invoice.
        DataGridView1registrationrpt.Select()
    End Sub

    ''' <summary>
    ''' Recolours on mouse clicks, so the clicked row and any other row with a selected cell turn
    ''' grey.
    ''' </summary>
    Private Sub DataGridView1registrationrpt_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellClick
        For a As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
            If DataGridView1registrationrpt.Rows(a).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(a).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(a).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(a).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(a).Cells(4).Selected = True Then
                DataGridView1registrationrpt.Rows(a).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(a).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1registrationrpt.Rows(a).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(a).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellContentClick

    End Sub

    ''' <summary>
    ''' Grid keyboard actions: Escape leaves the grid for the start date picker, Enter opens the
    ''' current entry in saleentrywhopos for update, and Delete opens it for deletion.
    ''' </summary>
    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1registrationrpt.KeyDown
        If e.KeyCode = Keys.Escape Then
            ' Escape gives selected rows white background and black text. Other rows only get
            ' black text and keep their background.
            For a As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
                If DataGridView1registrationrpt.Rows(a).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(a).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(a).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(a).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(a).Cells(4).Selected = True Then
                    DataGridView1registrationrpt.Rows(a).DefaultCellStyle.BackColor = Color.White
                    DataGridView1registrationrpt.Rows(a).DefaultCellStyle.ForeColor = Color.Black
                Else
                    DataGridView1registrationrpt.Rows(a).DefaultCellStyle.ForeColor = Color.Black
                End If
            Next
            DateTimePicker1start.Select()
        End If


        ' The entry is found again by the entryno in grid column 4. The grid's column order
        ' (invdate, invno, netamt, accountname, entryno) therefore has to stay the same as in the
        ' search queries.
        If e.KeyCode = Keys.Enter Then
            Try
                Dim dss As New DataSet
                ' Val makes entryno numeric before it is joined into the SQL. An empty or
                ' non-numeric cell becomes 0, which would normally match no entry.
                Dim sql As String = "select * from saleentrywho where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & ""
                Dim da As New OleDb.OleDbDataAdapter(sql, cnt)
                Dim cb As New OleDb.OleDbCommandBuilder(da)
                da.Fill(dss, "saleentrywho")
                ' Header fields are copied by column ordinal from the one returned row, so they
                ' depend on the physical column order of saleentrywho. If no row is found, Rows(0)
                ' throws; a DBNull in a used column makes its String conversion throw. Either way
                ' the catch shows the message, saleentrywhopos is not shown, and fields set before
                ' the failure keep their new values.
                saleentrywhopos.txtentryno.Text = dss.Tables(0).Rows(0)(0)
                ' The invoice number comes from the grid cell, which is the value the search
                ' displayed, not from the DataSet.
                saleentrywhopos.txtinvno.Text = DataGridView1registrationrpt.CurrentRow.Cells(1).Value
                saleentrywhopos.txtseries.Text = dss.Tables(0).Rows(0)(2)
                saleentrywhopos.DATETIMEPIKERreg.Text = dss.Tables(0).Rows(0)(3)
                saleentrywhopos.txttime.Text = dss.Tables(0).Rows(0)(4)
                saleentrywhopos.txtname.Text = dss.Tables(0).Rows(0)(5)
                saleentrywhopos.txtaddress1.Text = dss.Tables(0).Rows(0)(6)
                saleentrywhopos.txtaddress2.Text = dss.Tables(0).Rows(0)(7)
                saleentrywhopos.txtmobno.Text = dss.Tables(0).Rows(0)(8)
                ' cmbrefby is set from column 9 here and set again from column 25 below, so the
                ' value from column 25 is the one that stays.
                saleentrywhopos.cmbrefby.Text = dss.Tables(0).Rows(0)(9)
                saleentrywhopos.txtnotes.Text = dss.Tables(0).Rows(0)(10)

                saleentrywhopos.txtamt.Text = dss.Tables(0).Rows(0)(11)
                saleentrywhopos.txtdis.Text = dss.Tables(0).Rows(0)(12)
                saleentrywhopos.txttax.Text = dss.Tables(0).Rows(0)(13)
                saleentrywhopos.txtadj.Text = dss.Tables(0).Rows(0)(14)
                saleentrywhopos.txtfrieghtamt.Text = dss.Tables(0).Rows(0)(15)
                saleentrywhopos.txtcashdisper.Text = dss.Tables(0).Rows(0)(16)
                saleentrywhopos.txtcashdisamt.Text = dss.Tables(0).Rows(0)(17)
                saleentrywhopos.txtrounded.Text = dss.Tables(0).Rows(0)(18)
                saleentrywhopos.txtnetamt.Text = dss.Tables(0).Rows(0)(19)

                saleentrywhopos.txtreceiveamt.Text = dss.Tables(0).Rows(0)(20)
                ' Captured so the same figure can be put back at the two later points below.
                recamt = dss.Tables(0).Rows(0)(20)

                saleentrywhopos.cmbinvmode.Text = dss.Tables(0).Rows(0)(21)
                saleentrywhopos.txttranportname.Text = dss.Tables(0).Rows(0)(22)
                saleentrywhopos.txtvehicalno.Text = dss.Tables(0).Rows(0)(23)
                saleentrywhopos.txtewaybillno.Text = dss.Tables(0).Rows(0)(24)
                saleentrywhopos.cmbrefby.Text = dss.Tables(0).Rows(0)(25)
                saleentrywhopos.txtorderno.Text = dss.Tables(0).Rows(0)(26)

                ' Columns 27, 28 and 30 of the header row are not copied to any control.
                saleentrywhopos.txtchallanno.Text = dss.Tables(0).Rows(0)(29)
                saleentrywhopos.txtroadpermitno.Text = dss.Tables(0).Rows(0)(31)
                saleentrywhopos.txtdispatchdocno.Text = dss.Tables(0).Rows(0)(32)
                saleentrywhopos.txtdispatchthrough.Text = dss.Tables(0).Rows(0)(33)
                saleentrywhopos.txtdestination.Text = dss.Tables(0).Rows(0)(34)
                saleentrywhopos.txttermofdelivery.Text = dss.Tables(0).Rows(0)(35)
                saleentrywhopos.txtotherrec.Text = dss.Tables(0).Rows(0)(36)
                saleentrywhopos.ComboBox1.Text = dss.Tables(0).Rows(0)(37)

                ' Cleared first, so a repeated Enter replaces the item rows of the previous entry
                ' instead of appending to them.
                saleentrywhopos.DataGridView1itemsale.Rows.Clear()


                ' Item rows are linked by entryno, using the same numeric value from grid column 4
                ' as the header query.
                connection.cmd = New OleDbCommand("select * from salewhosaledetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & "", cnt)
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read
                    ' Detail columns go into the item grid out of order. Grid columns 0 to 7 take
                    ' detail columns 1 to 8, grid column 8 takes detail column 12, and the rest
                    ' follow the list as written, 30 values in all. The tax check below reads grid
                    ' column 8, which is detail column 12.
                    saleentrywhopos.DataGridView1itemsale.Rows.Add(connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6), connection.reader(7), connection.reader(8), connection.reader(12), connection.reader(9), connection.reader(14), connection.reader(26), connection.reader(10), connection.reader(11), connection.reader(13), connection.reader(16), connection.reader(15), connection.reader(17), connection.reader(18), connection.reader(19), connection.reader(20), connection.reader(29), connection.reader(30), connection.reader(0), connection.reader(25), connection.reader(27), connection.reader(28), connection.reader(31), connection.reader(24), connection.reader(32))
                End While
                connection.reader.Close()

                ' Put back from recamt once the item rows have been added, so the box shows the
                ' stored received amount at this point.
                saleentrywhopos.txtreceiveamt.Text = recamt
                ' As an owned form, saleentrywhopos stays in front of this form and is closed
                ' along with it.
                AddOwnedForm(saleentrywhopos)
                saleentrywhopos.Show()
                ' Update mode: Button1 hidden, Label17 set to Update, Button2 shown. The Delete
                ' path shows btndel instead.
                saleentrywhopos.Button1.Hide()
                saleentrywhopos.Label17.Text = "Update"
                saleentrywhopos.Button2.Show()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            ' Tax check. It runs even when the loading above failed. For each item row, the
            ' product's saletax from productname is compared with grid column 8 read through Val.
            ' A different rate, e.g. 18 against "12", turns the row's text red, and an equal rate
            ' makes it black. A product with no productname row is left uncoloured.
            For a As Integer = 0 To saleentrywhopos.DataGridView1itemsale.Rows.Count - 1
                Try
                    connection.cmd = New OleDbCommand("select saletax from productname where productname=?", cnt)
                    ' Convert.ToString turns an empty cell into an empty string, so that row's
                    ' query finds no product instead of failing.
                    connection.cmd.Parameters.AddWithValue("?", Convert.ToString(saleentrywhopos.DataGridView1itemsale.Rows(a).Cells(0).Value))
                    connection.reader = connection.cmd.ExecuteReader
                    While connection.reader.Read
                        If connection.reader(0) <> Val(saleentrywhopos.DataGridView1itemsale.Rows(a).Cells(8).Value) Then
                            saleentrywhopos.DataGridView1itemsale.Rows(a).DefaultCellStyle.BackColor = Color.White
                            saleentrywhopos.DataGridView1itemsale.Rows(a).DefaultCellStyle.ForeColor = Color.Red
                        Else
                            saleentrywhopos.DataGridView1itemsale.Rows(a).DefaultCellStyle.BackColor = Color.White
                            saleentrywhopos.DataGridView1itemsale.Rows(a).DefaultCellStyle.ForeColor = Color.Black
                        End If
                    End While
                    connection.reader.Close()
                Catch ex As Exception
                    ' Closes the shared reader if the failure happened while it was open, so no
                    ' open reader is carried into the next row's query.
                    If connection.reader IsNot Nothing AndAlso Not connection.reader.IsClosed Then connection.reader.Close()
                    MsgBox(ex.Message)
                End Try
            Next
            ' The received amount is applied a final time, after the tax colouring.
            saleentrywhopos.txtreceiveamt.Text = recamt
            saleentrywhopos.Label68.Show()
            ' Dues are the net amount minus the received amount, both read back through Val. The
            ' subtraction binds tighter than &, so 1500 and 1000 give "Dues Amt : 500".
            saleentrywhopos.Label68.Text = "Dues Amt : " & Val(saleentrywhopos.txtnetamt.Text) - Val(saleentrywhopos.txtreceiveamt.Text)
        End If


        ' Delete path: loads the same entry as Enter, but hides Button2 and shows btndel. It does
        ' not capture recamt, set txtotherrec or ComboBox1, or run the tax check. Its item rows
        ' carry 29 values, ending before detail column 32.
        If e.KeyCode = Keys.Delete Then


            Try
                Dim dss As New DataSet
                Dim sql As String = "select * from saleentrywho where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & ""
                Dim da As New OleDb.OleDbDataAdapter(sql, cnt)
                Dim cb As New OleDb.OleDbCommandBuilder(da)
                da.Fill(dss, "saleentrywho")
                saleentrywhopos.txtentryno.Text = dss.Tables(0).Rows(0)(0)
                saleentrywhopos.txtinvno.Text = DataGridView1registrationrpt.CurrentRow.Cells(1).Value
                saleentrywhopos.txtseries.Text = dss.Tables(0).Rows(0)(2)
                saleentrywhopos.DATETIMEPIKERreg.Text = dss.Tables(0).Rows(0)(3)
                saleentrywhopos.txttime.Text = dss.Tables(0).Rows(0)(4)
                saleentrywhopos.txtname.Text = dss.Tables(0).Rows(0)(5)
                saleentrywhopos.txtaddress1.Text = dss.Tables(0).Rows(0)(6)
                saleentrywhopos.txtaddress2.Text = dss.Tables(0).Rows(0)(7)
                saleentrywhopos.txtmobno.Text = dss.Tables(0).Rows(0)(8)
                saleentrywhopos.cmbrefby.Text = dss.Tables(0).Rows(0)(9)
                saleentrywhopos.txtnotes.Text = dss.Tables(0).Rows(0)(10)

                saleentrywhopos.txtamt.Text = dss.Tables(0).Rows(0)(11)
                saleentrywhopos.txtdis.Text = dss.Tables(0).Rows(0)(12)
                saleentrywhopos.txttax.Text = dss.Tables(0).Rows(0)(13)
                saleentrywhopos.txtadj.Text = dss.Tables(0).Rows(0)(14)
                saleentrywhopos.txtfrieghtamt.Text = dss.Tables(0).Rows(0)(15)
                saleentrywhopos.txtcashdisper.Text = dss.Tables(0).Rows(0)(16)
                saleentrywhopos.txtcashdisamt.Text = dss.Tables(0).Rows(0)(17)
                saleentrywhopos.txtrounded.Text = dss.Tables(0).Rows(0)(18)
                saleentrywhopos.txtnetamt.Text = dss.Tables(0).Rows(0)(19)

                saleentrywhopos.txtreceiveamt.Text = dss.Tables(0).Rows(0)(20)


                saleentrywhopos.cmbinvmode.Text = dss.Tables(0).Rows(0)(21)
                saleentrywhopos.txttranportname.Text = dss.Tables(0).Rows(0)(22)
                saleentrywhopos.txtvehicalno.Text = dss.Tables(0).Rows(0)(23)
                saleentrywhopos.txtewaybillno.Text = dss.Tables(0).Rows(0)(24)
                saleentrywhopos.cmbrefby.Text = dss.Tables(0).Rows(0)(25)
                saleentrywhopos.txtorderno.Text = dss.Tables(0).Rows(0)(26)

                saleentrywhopos.txtchallanno.Text = dss.Tables(0).Rows(0)(29)
                saleentrywhopos.txtroadpermitno.Text = dss.Tables(0).Rows(0)(31)
                saleentrywhopos.txtdispatchdocno.Text = dss.Tables(0).Rows(0)(32)
                saleentrywhopos.txtdispatchthrough.Text = dss.Tables(0).Rows(0)(33)
                saleentrywhopos.txtdestination.Text = dss.Tables(0).Rows(0)(34)
                saleentrywhopos.txttermofdelivery.Text = dss.Tables(0).Rows(0)(35)

                ' Cleared for the same reason as in the Enter path, so rows from an entry opened
                ' earlier do not remain.
                saleentrywhopos.DataGridView1itemsale.Rows.Clear()


                connection.cmd = New OleDbCommand("select * from salewhosaledetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & "", cnt)
                connection.reader = connection.cmd.ExecuteReader
                While connection.reader.Read
                    saleentrywhopos.DataGridView1itemsale.Rows.Add(connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6), connection.reader(7), connection.reader(8), connection.reader(12), connection.reader(9), connection.reader(14), connection.reader(26), connection.reader(10), connection.reader(11), connection.reader(13), connection.reader(16), connection.reader(15), connection.reader(17), connection.reader(18), connection.reader(19), connection.reader(20), connection.reader(29), connection.reader(30), connection.reader(0), connection.reader(25), connection.reader(27), connection.reader(28), connection.reader(31), connection.reader(24))
                End While
                connection.reader.Close()


                AddOwnedForm(saleentrywhopos)
                saleentrywhopos.Show()
                saleentrywhopos.Button1.Hide()
                saleentrywhopos.Label17.Text = "Update"
                saleentrywhopos.Button1.Hide()
                saleentrywhopos.Button2.Hide()
                ' Delete mode is marked only by btndel being visible. Label17 still reads Update.
                saleentrywhopos.btndel.Show()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

    End Sub

    Private Sub Button1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button1.KeyDown

    End Sub

    ''' <summary>
    ''' Focus chain: Enter moves from the start date to the end date, and Escape goes back to the
    ''' invoice box.
    ''' </summary>
    Private Sub DateTimePicker1start_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker1start.KeyDown
        If e.KeyCode = Keys.Enter Then
            DateTimePicker1end.Select()
        ElseIf e.KeyCode = Keys.Escape Then
            TextBox1.Select()
        End If
    End Sub


    Private Sub DateTimePicker1start_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1start.ValueChanged

    End Sub

    ''' <summary>
    ''' Enter on the end date focuses Button2, so another Enter runs the range search. Escape
    ''' returns to the grid.
    ''' </summary>
    Private Sub DateTimePicker1end_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker1end.KeyDown
        If e.KeyCode = Keys.Enter Then
            Button2.Select()
        ElseIf e.KeyCode = Keys.Escape Then
            DataGridView1registrationrpt.Select()
        End If

    End Sub

    Private Sub DateTimePicker1end_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1end.ValueChanged

    End Sub

    ''' <summary>
    ''' Exports the grid to a new Excel workbook through COM interop and saves it on the user's
    ''' desktop. Reading Rows(0) needs at least one grid row. With an empty grid the exception is
    ''' shown, and Excel is still quit in Finally.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        'Process Creation of Excel Sheet :)
        Dim xApp As Excel._Application = New Excel.ApplicationClass()
        Dim xWorkBook As Excel._Workbook = xApp.Workbooks.Add(Type.Missing)
        Dim xWorkSheet As Excel._Worksheet = Nothing
        Try
            xWorkSheet = xWorkBook.ActiveSheet
            xWorkSheet.Name = "ExportedFromDatGrid"

            Dim rowIndex As Integer = 1
            Dim colIndex As Integer = 1
            ' a becomes 1 when any cell of the first row has an orange background style; then only
            ' the orange columns are exported. Otherwise every column is exported. With five
            ' columns and no orange, headers fill A1 to E1. With only grid columns 1 and 3 orange,
            ' their headers land in A1 and B1.
            Dim a As Integer = 0
            For g As Integer = 0 To (DataGridView1registrationrpt.Columns.Count - 1)
                If DataGridView1registrationrpt.Rows(0).Cells(g).Style.BackColor = Color.Orange Then
                    a = 1
                End If
            Next
            ' Headers are written to worksheet row 1 only, and colIndex moves right once for each
            ' exported column.
            For i As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1
                If DataGridView1registrationrpt.Rows(0).Cells(i).Style.BackColor = Color.Orange Then
                    If rowIndex = 1 Then
                        xWorkSheet.Cells(rowIndex, colIndex) = DataGridView1registrationrpt.Columns(i).HeaderText
                    End If
                    colIndex = colIndex + 1
                End If
                If a = 0 Then
                    If rowIndex = 1 Then
                        xWorkSheet.Cells(rowIndex, colIndex) = DataGridView1registrationrpt.Columns(i).HeaderText
                    End If
                    colIndex = colIndex + 1
                End If
            Next

            ' Data starts on worksheet row 2, one sheet row per grid row, with colIndex restarting
            ' at 1 for each.
            colIndex = 1
            rowIndex = rowIndex + 1

            For k As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
                For i As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1
                    ' Orange is tested on the first row's cells for every row, so the first row
                    ' alone decides which columns appear on the whole sheet.
                    If DataGridView1registrationrpt.Rows(0).Cells(i).Style.BackColor = Color.Orange Then
                        ' A value that compares equal to Nothing is written as the text 0.00.
                        ' Anything else is written as its ToString text.
                        If DataGridView1registrationrpt.Rows(k).Cells(i).Value <> Nothing Then
                            xWorkSheet.Cells(rowIndex, colIndex) = DataGridView1registrationrpt.Rows(k).Cells(i).Value.ToString()
                            colIndex = colIndex + 1
                        Else
                            xWorkSheet.Cells(rowIndex, colIndex) = "0.00"
                            colIndex = colIndex + 1
                        End If
                    End If
                    If a = 0 Then
                        If DataGridView1registrationrpt.Rows(k).Cells(i).Value <> Nothing Then
                            xWorkSheet.Cells(rowIndex, colIndex) = DataGridView1registrationrpt.Rows(k).Cells(i).Value.ToString()
                            colIndex = colIndex + 1
                        Else
                            xWorkSheet.Cells(rowIndex, colIndex) = "0.00"
                            colIndex = colIndex + 1
                        End If
                    End If
                Next
                colIndex = 1
                rowIndex = rowIndex + 1
            Next

            ' The path is the current user's Desktop folder plus a fixed file name, so each export
            ' targets the same file.
            xWorkBook.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) + "\PUR_REPORT.xlsx")

            '13-10-2016 All Format Thik hay. External link break kar rahi hay ...
            '                                                               xls convert .. > xlsx...

            MessageBox.Show("Export Successfull-> PUR REPORT")

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Excel is quit whether or not the export succeeded, and the references are dropped.
            xApp.Quit()
            xWorkBook = Nothing
            xApp = Nothing
        End Try
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' KeyUp repeats the highlight after the key has moved the selection, so arrow navigation moves
    ''' the grey row along with the cursor.
    ''' </summary>
    Private Sub DataGridView1registrationrpt_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1registrationrpt.KeyUp
        For a As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
            If DataGridView1registrationrpt.Rows(a).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(a).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(a).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(a).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(a).Cells(4).Selected = True Then
                DataGridView1registrationrpt.Rows(a).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(a).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1registrationrpt.Rows(a).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(a).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next
    End Sub

    ''' <summary>
    ''' Button version of the Delete key path: same loading into saleentrywhopos and the same delete
    ''' mode with btndel shown. With no current row, CurrentRow is Nothing, and the resulting
    ''' exception is shown by the catch.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Try
            Dim dss As New DataSet
            Dim sql As String = "select * from saleentrywho where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & ""
            Dim da As New OleDb.OleDbDataAdapter(sql, cnt)
            Dim cb As New OleDb.OleDbCommandBuilder(da)
            da.Fill(dss, "saleentrywho")
            saleentrywhopos.txtentryno.Text = dss.Tables(0).Rows(0)(0)
            saleentrywhopos.txtinvno.Text = DataGridView1registrationrpt.CurrentRow.Cells(1).Value
            saleentrywhopos.txtseries.Text = dss.Tables(0).Rows(0)(2)
            saleentrywhopos.DATETIMEPIKERreg.Text = dss.Tables(0).Rows(0)(3)
            saleentrywhopos.txttime.Text = dss.Tables(0).Rows(0)(4)
            saleentrywhopos.txtname.Text = dss.Tables(0).Rows(0)(5)
            saleentrywhopos.txtaddress1.Text = dss.Tables(0).Rows(0)(6)
            saleentrywhopos.txtaddress2.Text = dss.Tables(0).Rows(0)(7)
            saleentrywhopos.txtmobno.Text = dss.Tables(0).Rows(0)(8)
            saleentrywhopos.cmbrefby.Text = dss.Tables(0).Rows(0)(9)
            saleentrywhopos.txtnotes.Text = dss.Tables(0).Rows(0)(10)

            saleentrywhopos.txtamt.Text = dss.Tables(0).Rows(0)(11)
            saleentrywhopos.txtdis.Text = dss.Tables(0).Rows(0)(12)
            saleentrywhopos.txttax.Text = dss.Tables(0).Rows(0)(13)
            saleentrywhopos.txtadj.Text = dss.Tables(0).Rows(0)(14)
            saleentrywhopos.txtfrieghtamt.Text = dss.Tables(0).Rows(0)(15)
            saleentrywhopos.txtcashdisper.Text = dss.Tables(0).Rows(0)(16)
            saleentrywhopos.txtcashdisamt.Text = dss.Tables(0).Rows(0)(17)
            saleentrywhopos.txtrounded.Text = dss.Tables(0).Rows(0)(18)
            saleentrywhopos.txtnetamt.Text = dss.Tables(0).Rows(0)(19)
            saleentrywhopos.txtreceiveamt.Text = dss.Tables(0).Rows(0)(20)


            saleentrywhopos.cmbinvmode.Text = dss.Tables(0).Rows(0)(21)
            saleentrywhopos.txttranportname.Text = dss.Tables(0).Rows(0)(22)
            saleentrywhopos.txtvehicalno.Text = dss.Tables(0).Rows(0)(23)
            saleentrywhopos.txtewaybillno.Text = dss.Tables(0).Rows(0)(24)
            saleentrywhopos.cmbrefby.Text = dss.Tables(0).Rows(0)(25)
            saleentrywhopos.txtorderno.Text = dss.Tables(0).Rows(0)(26)

            saleentrywhopos.txtchallanno.Text = dss.Tables(0).Rows(0)(29)
            saleentrywhopos.txtroadpermitno.Text = dss.Tables(0).Rows(0)(31)
            saleentrywhopos.txtdispatchdocno.Text = dss.Tables(0).Rows(0)(32)
            saleentrywhopos.txtdispatchthrough.Text = dss.Tables(0).Rows(0)(33)
            saleentrywhopos.txtdestination.Text = dss.Tables(0).Rows(0)(34)
            saleentrywhopos.txttermofdelivery.Text = dss.Tables(0).Rows(0)(35)

            saleentrywhopos.DataGridView1itemsale.Rows.Clear()

            connection.cmd = New OleDbCommand("select * from salewhosaledetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & "", cnt)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                saleentrywhopos.DataGridView1itemsale.Rows.Add(connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4), connection.reader(5), connection.reader(6), connection.reader(7), connection.reader(8), connection.reader(12), connection.reader(9), connection.reader(14), connection.reader(26), connection.reader(10), connection.reader(11), connection.reader(13), connection.reader(16), connection.reader(15), connection.reader(17), connection.reader(18), connection.reader(19), connection.reader(20), connection.reader(29), connection.reader(30), connection.reader(0), connection.reader(25), connection.reader(27), connection.reader(28), connection.reader(31), connection.reader(24))
            End While
            connection.reader.Close()

            AddOwnedForm(saleentrywhopos)
            saleentrywhopos.Show()
            saleentrywhopos.Button1.Hide()
            saleentrywhopos.Label17.Text = "Update"
            saleentrywhopos.Button1.Hide()
            saleentrywhopos.Button2.Hide()
            saleentrywhopos.btndel.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Enter on an empty box, or any Backspace, opens an inventoryaccountlist window bound to the
    ''' accountnameentry table of suggest.ds. Its Label2 is set to SALEUPDATE after Show, and
    ''' suggest.sign is reset to 0. Enter with text focuses Button7 to run the account search, and
    ''' Escape goes to the end date picker.
    ''' </summary>
    Private Sub txtaccountname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtaccountname.KeyDown

        If e.KeyCode = Keys.Enter Then
            ' The background is reset to white on every Enter, before either branch runs.
            txtaccountname.BackColor = Color.White
            If txtaccountname.Text = "" Then
                Dim obj As New inventoryaccountlist
                AddOwnedForm(obj)
                obj.Show()
                obj.Label2.Text = "SALEUPDATE"
                ' The list window is bound directly to the shared suggest.ds table, so it shows
                ' whatever that DataSet currently holds.
                obj.DataGridView1.DataSource = suggest.ds.Tables("accountnameentry")
                obj.DataGridView1.Columns(0).Width = 500
                suggest.sign = 0
            Else
                Button7.Select()
                Exit Sub
            End If
        End If

        If e.KeyCode = Keys.Back Then
            Dim obj As New inventoryaccountlist
            AddOwnedForm(obj)
            obj.Show()
            obj.Label2.Text = "SALEUPDATE"
            obj.DataGridView1.DataSource = suggest.ds.Tables("accountnameentry")
            obj.DataGridView1.Columns(0).Width = 500
            suggest.sign = 0
        End If

        If e.KeyCode = Keys.Escape Then
            DateTimePicker1end.Select()
        End If
    End Sub

    Private Sub txtaccountname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtaccountname.TextChanged

    End Sub

    ''' <summary>
    ''' Account search: exact match of accountname against the box text, lowest entryno first. The
    ''' total and highlight work as in the other searches.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Try
            txtnetamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()
            connection.cmd = New OleDbCommand("select invdate,invno,netamt,accountname,entryno from saleentrywho where accountname=? order by entryno asc", cnt)
            ' The text is passed as typed, so a difference in spacing gives no match.
            connection.cmd.Parameters.AddWithValue("?", txtaccountname.Text)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                DataGridView1registrationrpt.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4))
                txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + connection.reader(2), 2)
            End While
            connection.reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        For a As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
            If DataGridView1registrationrpt.Rows(a).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(a).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(a).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(a).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(a).Cells(4).Selected = True Then
                DataGridView1registrationrpt.Rows(a).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(a).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1registrationrpt.Rows(a).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(a).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next
        DataGridView1registrationrpt.Select()
    End Sub

    ''' <summary>
    ''' Mobile-number search: exact text match on mobileno. The grid still shows accountname, not
    ''' the number.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Try
            txtnetamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()
            connection.cmd = New OleDbCommand("select invdate,invno,netamt,accountname,entryno from saleentrywho where mobileno=? order by entryno asc", cnt)
            connection.cmd.Parameters.AddWithValue("?", txtmobileno.Text)
            connection.reader = connection.cmd.ExecuteReader
            While connection.reader.Read
                DataGridView1registrationrpt.Rows.Add(connection.reader(0), connection.reader(1), connection.reader(2), connection.reader(3), connection.reader(4))
                txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + connection.reader(2), 2)
            End While
            connection.reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        For a As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
            If DataGridView1registrationrpt.Rows(a).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(a).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(a).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(a).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(a).Cells(4).Selected = True Then
                DataGridView1registrationrpt.Rows(a).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(a).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1registrationrpt.Rows(a).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(a).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next
        DataGridView1registrationrpt.Select()
    End Sub
End Class
