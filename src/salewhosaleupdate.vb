''' <summary>
''' Lists wholesale sale entries from the saleentrywho table in a grid and keeps a running
''' net-amount total in txtnetamt. On load the grid shows today's entries. It can then be filtered
''' by a date range, by the whole table, by invoice number or by account name. Clicking or moving to
''' a row highlights it and fills the side labels through accountinfo, which first calls
''' accountcalculationininfo. From the grid, Enter opens the saleentrywho form filled for update,
''' and Delete or Button6 opens it in delete mode. F4 hands the row to billcancelsetup, and the grid
''' can be exported to an Excel workbook on the desktop.
''' </summary>
Public Class salewhosaleupdate
    ''' <summary>
    ''' Received amount (header column 20) captured in the Enter handler so it can be written back
    ''' into saleentrywho.txtreceiveamt after the detail rows are loaded and again after the tax
    ''' check.
    ''' </summary>
    Dim recamt As Decimal
    Private Sub purupdale_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Button1 runs the invoice-number search; it stays hidden until Enter is pressed in a
        ' non-empty TextBox1.
        Button1.Hide()
        TextBox1.Select()

        Try
            ' Total and rows are reset first so reloading never adds to a previous result.
            txtnetamt.Text = CStr(0)

            DataGridView1registrationrpt.Rows.Clear()

            ' Both bounds of the between use the same homepage date, so only that one day matches.
            ' Dates are formatted MM-dd-yyyy inside # delimiters as Access date literals, and the
            ' highest entry numbers come first.
            cmd = New OleDb.OleDbCommand("select invdate,invno,netamt,accountname,entryno from saleentrywho where invdate between #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# and #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# order by entryno desc", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                DataGridView1registrationrpt.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4))
                ' Running total: Val parses the current text and the row's netamt is added, with
                ' no rounding here, e.g. 100.5 then 20.25 gives 120.75.
                txtnetamt.Text = Val(txtnetamt.Text) + reader.Item(2)
            Loop
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Escape closes the form. Enter with empty text moves to the start-date picker; otherwise it
    ''' reveals and focuses Button1, so a second Enter runs the invoice search.
    ''' </summary>
    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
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


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' cmbshowtype picks the mode: "NO" searches the picked date range and "ALL" loads the
        ' whole table. Any other text leaves the grid unchanged, though focus still moves to it.
        If cmbshowtype.Text = "NO" Then
            Try
                txtnetamt.Text = CStr(0)

                DataGridView1registrationrpt.Rows.Clear()

                ' The range runs from the start picker to the end picker, both days included,
                ' newest entry first.
                cmd = New OleDb.OleDbCommand("select invdate,invno,netamt,accountname,entryno from saleentrywho where invdate between #" & DateTimePicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "# order by entryno desc", cnt)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    DataGridView1registrationrpt.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4))
                    ' Each step is rounded to two decimals, so a running 99.999 is shown as 100.
                    txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + reader.Item(2), 2)
                Loop
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            ' Highlight pass: a row with any of its five cells selected gets a gray background and
            ' white text, and every other row goes back to white and black. The same loop is
            ' repeated in each handler that changes rows or selection.
            For a = 0 To DataGridView1registrationrpt.Rows.Count() - 1
                If DataGridView1registrationrpt.Rows(a).Cells(0).Selected Or DataGridView1registrationrpt.Rows(a).Cells(1).Selected Or DataGridView1registrationrpt.Rows(a).Cells(2).Selected Or DataGridView1registrationrpt.Rows(a).Cells(3).Selected Or DataGridView1registrationrpt.Rows(a).Cells(4).Selected Then
                    DataGridView1registrationrpt.Rows(a).DefaultCellStyle.BackColor = Color.Gray
                    DataGridView1registrationrpt.Rows(a).DefaultCellStyle.ForeColor = Color.White
                Else
                    DataGridView1registrationrpt.Rows(a).DefaultCellStyle.BackColor = Color.White
                    DataGridView1registrationrpt.Rows(a).DefaultCellStyle.ForeColor = Color.Black
                End If
            Next
        End If
        If cmbshowtype.Text = "ALL" Then
            Try
                txtnetamt.Text = CStr(0)

                DataGridView1registrationrpt.Rows.Clear()

                ' ALL mode has no date filter and sorts by ascending entry number, so the oldest
                ' entries come first, unlike the other searches.
                cmd = New OleDb.OleDbCommand("select invdate,invno,netamt,accountname,entryno from saleentrywho order by entryno asc", cnt)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    DataGridView1registrationrpt.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4))
                    txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + reader.Item(2), 2)
                Loop
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try


            For a = 0 To DataGridView1registrationrpt.Rows.Count() - 1
                If DataGridView1registrationrpt.Rows(a).Cells(0).Selected Or DataGridView1registrationrpt.Rows(a).Cells(1).Selected Or DataGridView1registrationrpt.Rows(a).Cells(2).Selected Or DataGridView1registrationrpt.Rows(a).Cells(3).Selected Or DataGridView1registrationrpt.Rows(a).Cells(4).Selected Then
                    DataGridView1registrationrpt.Rows(a).DefaultCellStyle.BackColor = Color.Gray
                    DataGridView1registrationrpt.Rows(a).DefaultCellStyle.ForeColor = Color.White
                Else
                    DataGridView1registrationrpt.Rows(a).DefaultCellStyle.BackColor = Color.White
                    DataGridView1registrationrpt.Rows(a).DefaultCellStyle.ForeColor = Color.Black
                End If
            Next

            ' Second pass: each row's entry number (cell 4) is looked up again, and the
            ' invoice-number cell is painted red when its entrytype is "Cancel". This runs one
            ' query per grid row.
            For b = 0 To DataGridView1registrationrpt.Rows.Count() - 1
                cmd = New OleDb.OleDbCommand("select entrytype from saleentrywho where entryno=" & DataGridView1registrationrpt.Rows(b).Cells(4).Value & "", cnt)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    If reader.Item(0) = "Cancel" Then
                        DataGridView1registrationrpt.Rows(b).Cells(1).Style.BackColor = Color.Red
                    Else
                    End If
                Loop
                reader.Close()
            Next
        End If
        ' Focus goes to the grid so Enter, Delete and F4 act on the result at once.
        DataGridView1registrationrpt.Select()
    End Sub
    Private Sub Button2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button2.KeyDown

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            txtnetamt.Text = CStr(0)

            DataGridView1registrationrpt.Rows.Clear()

            ' OleDb binds ? placeholders by position, so "@invno" is only a label. Val turns the
            ' text into a number, e.g. "12A" becomes 12 and empty text becomes 0.
            cmd = New OleDb.OleDbCommand("select invdate,invno,netamt,accountname,entryno from saleentrywho where invno=?", cnt)
            cmd.Parameters.AddWithValue("@invno", Val(TextBox1.Text))
            reader = cmd.ExecuteReader
            Do While reader.Read
                DataGridView1registrationrpt.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4))
                txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + reader.Item(2), 2)
            Loop
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        For a = 0 To DataGridView1registrationrpt.Rows.Count() - 1
            If DataGridView1registrationrpt.Rows(a).Cells(0).Selected Or DataGridView1registrationrpt.Rows(a).Cells(1).Selected Or DataGridView1registrationrpt.Rows(a).Cells(2).Selected Or DataGridView1registrationrpt.Rows(a).Cells(3).Selected Or DataGridView1registrationrpt.Rows(a).Cells(4).Selected Then
                DataGridView1registrationrpt.Rows(a).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(a).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1registrationrpt.Rows(a).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(a).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next
        ' Cancelled bills are marked red here too, in the same way as the ALL search.
        For b = 0 To DataGridView1registrationrpt.Rows.Count() - 1
            cmd = New OleDb.OleDbCommand("select entrytype from saleentrywho where entryno=" & DataGridView1registrationrpt.Rows(b).Cells(4).Value & "", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                If reader.Item(0) = "Cancel" Then
                    DataGridView1registrationrpt.Rows(b).Cells(1).Style.BackColor = Color.Red
                Else
                End If
            Loop
            reader.Close()
        Next
        DataGridView1registrationrpt.Select()
    End Sub

    ''' <summary>
    ''' A click re-runs the highlight pass and then refreshes the side labels for the current row
    ''' through accountinfo.
    ''' </summary>
    Private Sub DataGridView1registrationrpt_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellClick

        For a = 0 To DataGridView1registrationrpt.Rows.Count() - 1
            If DataGridView1registrationrpt.Rows(a).Cells(0).Selected Or DataGridView1registrationrpt.Rows(a).Cells(1).Selected Or DataGridView1registrationrpt.Rows(a).Cells(2).Selected Or DataGridView1registrationrpt.Rows(a).Cells(3).Selected Or DataGridView1registrationrpt.Rows(a).Cells(4).Selected Then
                DataGridView1registrationrpt.Rows(a).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(a).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1registrationrpt.Rows(a).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(a).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next
        accountinfo()
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellContentClick

    End Sub

    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1registrationrpt.KeyDown


        ' Escape resets selected rows to white and black, sets black text on all the rest, and
        ' moves focus to the start-date picker.
        If e.KeyCode = Keys.Escape Then

            For a = 0 To DataGridView1registrationrpt.Rows.Count() - 1
                If DataGridView1registrationrpt.Rows(a).Cells(0).Selected Or DataGridView1registrationrpt.Rows(a).Cells(1).Selected Or DataGridView1registrationrpt.Rows(a).Cells(2).Selected Or DataGridView1registrationrpt.Rows(a).Cells(3).Selected Or DataGridView1registrationrpt.Rows(a).Cells(4).Selected Then
                    DataGridView1registrationrpt.Rows(a).DefaultCellStyle.BackColor = Color.White
                    DataGridView1registrationrpt.Rows(a).DefaultCellStyle.ForeColor = Color.Black
                Else
                    DataGridView1registrationrpt.Rows(a).DefaultCellStyle.ForeColor = Color.Black
                End If
            Next

            DateTimePicker1start.Select()
        End If


        ' Enter, Delete and F4 all read CurrentRow, so an empty grid returns here. The Escape
        ' branch above runs before this check.
        If DataGridView1registrationrpt.CurrentRow Is Nothing Then Exit Sub

        If e.KeyCode = Keys.Enter Then
            ' Enter is refused for cancelled bills. The reader is closed before Exit Sub so the
            ' shared reader is not left open on that path.
            cmd = New OleDb.OleDbCommand("select entrytype from saleentrywho where entryno=" & DataGridView1registrationrpt.CurrentRow.Cells(4).Value & "", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                If reader.Item(0) = "Cancel" Then
                    MsgBox("Sorry Bill Cancel So No Any Action ")
                    reader.Close()
                    Exit Sub
                End If
            Loop
            reader.Close()

            Try
                ' saleentrywho becomes an owned form of this one and is shown before its fields
                ' are filled.
                Me.AddOwnedForm(saleentrywho)
                saleentrywho.Show()

                Dim pur As DataSet = New DataSet
                ' The whole header row is fetched by entry number, which Val forces to numeric.
                ' Only Fill is used; the command builder is not called further.
                Dim sql3 As String = "select * from saleentrywho where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & ""
                Dim da1 As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter(sql3, cnt)
                Dim dd2 As OleDb.OleDbCommandBuilder = New OleDb.OleDbCommandBuilder(da1)
                da1.Fill(pur, "saleentrywho")

                ' Fields are mapped by ordinal position of select *, so this list depends on the
                ' table's column order. The invoice number comes from grid cell 1 rather than a
                ' column. Rows(0) throws when no row matches, and the Catch below shows the
                ' message.
                saleentrywho.txtentryno.Text = pur.Tables(0).Rows(0).Item(0)
                saleentrywho.txtinvno.Text = DataGridView1registrationrpt.CurrentRow.Cells(1).Value
                saleentrywho.txtseries.Text = pur.Tables(0).Rows(0).Item(2)
                saleentrywho.DATETIMEPIKERreg.Text = pur.Tables(0).Rows(0).Item(3)
                saleentrywho.txttime.Text = pur.Tables(0).Rows(0).Item(4)
                saleentrywho.txtname.Text = pur.Tables(0).Rows(0).Item(5)
                saleentrywho.txtaddress1.Text = pur.Tables(0).Rows(0).Item(6)
                saleentrywho.txtaddress2.Text = pur.Tables(0).Rows(0).Item(7)
                saleentrywho.txtmobno.Text = pur.Tables(0).Rows(0).Item(8)
                ' cmbrefby gets column 9 here and column 25 further down, so column 25 is what it
                ' ends up showing.
                saleentrywho.cmbrefby.Text = pur.Tables(0).Rows(0).Item(9)
                saleentrywho.txtnotes.Text = pur.Tables(0).Rows(0).Item(10)
                saleentrywho.txtamt.Text = pur.Tables(0).Rows(0).Item(11)
                saleentrywho.txtdis.Text = pur.Tables(0).Rows(0).Item(12)
                saleentrywho.txttax.Text = pur.Tables(0).Rows(0).Item(13)
                saleentrywho.txtadj.Text = pur.Tables(0).Rows(0).Item(14)
                saleentrywho.txtfrieghtamt.Text = pur.Tables(0).Rows(0).Item(15)
                saleentrywho.txtcashdisper.Text = pur.Tables(0).Rows(0).Item(16)
                saleentrywho.txtcashdisamt.Text = pur.Tables(0).Rows(0).Item(17)
                saleentrywho.txtrounded.Text = pur.Tables(0).Rows(0).Item(18)
                saleentrywho.txtnetamt.Text = pur.Tables(0).Rows(0).Item(19)
                saleentrywho.txtreceiveamt.Text = pur.Tables(0).Rows(0).Item(20)
                ' Saved in recamt for the two later writes back into txtreceiveamt.
                recamt = pur.Tables(0).Rows(0).Item(20)
                saleentrywho.cmbinvmode.Text = pur.Tables(0).Rows(0).Item(21)
                saleentrywho.txttranportname.Text = pur.Tables(0).Rows(0).Item(22)
                saleentrywho.txtvehicalno.Text = pur.Tables(0).Rows(0).Item(23)
                saleentrywho.txtewaybillno.Text = pur.Tables(0).Rows(0).Item(24)
                saleentrywho.cmbrefby.Text = pur.Tables(0).Rows(0).Item(25)
                saleentrywho.txtorderno.Text = pur.Tables(0).Rows(0).Item(26)
                saleentrywho.txtchallanno.Text = pur.Tables(0).Rows(0).Item(29)
                saleentrywho.txtroadpermitno.Text = pur.Tables(0).Rows(0).Item(31)
                saleentrywho.txtdispatchdocno.Text = pur.Tables(0).Rows(0).Item(32)
                saleentrywho.txtdispatchthrough.Text = pur.Tables(0).Rows(0).Item(33)
                saleentrywho.txtdestination.Text = pur.Tables(0).Rows(0).Item(34)
                saleentrywho.txttermofdelivery.Text = pur.Tables(0).Rows(0).Item(35)
                saleentrywho.RichTextBox2shipto.Text = pur.Tables(0).Rows(0).Item(39)
                saleentrywho.txtgstno.Text = pur.Tables(0).Rows(0).Item(40)


                ' Detail rows are cleared and reloaded from salewhosaledetail. The 32 Rows.Add
                ' arguments are not in column order: for example column 12 goes to grid column 8,
                ' and the entry id in column 0 goes to grid column 23. The target grid's columns
                ' must match this order.
                saleentrywho.DataGridView1.Rows.Clear()
                cmd = New OleDb.OleDbCommand("select * from salewhosaledetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & "", cnt)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    saleentrywho.DataGridView1.Rows.Add(reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(12), reader.Item(9), reader.Item(14), reader.Item(26), reader.Item(10), reader.Item(11), reader.Item(13), reader.Item(16), reader.Item(15), reader.Item(17), reader.Item(18), reader.Item(19), reader.Item(20), reader.Item(29), reader.Item(30), reader.Item(0), reader.Item(25), reader.Item(27), reader.Item(28), reader.Item(31), reader.Item(24), reader.Item(32), reader.Item(33), reader.Item(34))
                Loop
                reader.Close()


                ' The saved received amount is written again so the field holds the stored value
                ' after the detail grid has been filled.
                saleentrywho.txtreceiveamt.Text = recamt
                ' Update mode: Button1 is hidden, Button2 is shown, and Label17 reads "Update".
                saleentrywho.Button1.Hide()
                saleentrywho.Label17.Text = "Update"

                saleentrywho.Button2.Show()


            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            ' Tax check for each loaded detail row: the product's saletax from productname is
            ' compared with grid cell 8, which holds detail column 12. Appending "" turns a
            ' Nothing name into an empty string. An error on one row is reported and the loop
            ' moves on to the next row.
            For c = 0 To saleentrywho.DataGridView1.Rows.Count() - 1
                Try
                    cmd = New OleDb.OleDbCommand("select saletax from productname where productname=?", cnt)
                    cmd.Parameters.AddWithValue("@productname", saleentrywho.DataGridView1.Rows(c).Cells(0).Value & "")
                    reader = cmd.ExecuteReader
                    Do While reader.Read
                        ' For example, saletax 12 against a cell value of "18" gives red text,
                        ' while 18 against 18 gives black. A product with no productname row keeps
                        ' its current style.
                        If reader.Item(0) <> Val(saleentrywho.DataGridView1.Rows(c).Cells(8).Value) Then
                            saleentrywho.DataGridView1.Rows(c).DefaultCellStyle.BackColor = Color.White
                            saleentrywho.DataGridView1.Rows(c).DefaultCellStyle.ForeColor = Color.Red
                        Else
                            saleentrywho.DataGridView1.Rows(c).DefaultCellStyle.BackColor = Color.White
                            saleentrywho.DataGridView1.Rows(c).DefaultCellStyle.ForeColor = Color.Black
                        End If
                    Loop
                    reader.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Next
            ' Written once more after the tax loop, so the dues line below uses the stored
            ' received amount.
            saleentrywho.txtreceiveamt.Text = recamt
            saleentrywho.Label68.Show()
            ' Dues are net minus received via Val, e.g. net 1180 and received 1000 gives "Dues Amt
            ' : 180".
            saleentrywho.Label68.Text = "Dues Amt : " & Val(saleentrywho.txtnetamt.Text) - Val(saleentrywho.txtreceiveamt.Text)
        End If

        ' Delete runs the same Cancel check as Enter, then asks for confirmation and opens
        ' saleentrywho in delete mode.
        If e.KeyCode = Keys.Delete Then

            cmd = New OleDb.OleDbCommand("select entrytype from saleentrywho where entryno=" & DataGridView1registrationrpt.CurrentRow.Cells(4).Value & "", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                If reader.Item(0) = "Cancel" Then
                    MsgBox("Sorry Bill Cancel So No Any Action ")
                    reader.Close()
                    Exit Sub
                End If
            Loop
            reader.Close()

            ' The prompt shows the entry number from cell 4. Answering No does nothing.
            If (MsgBox("DO YOU WANT TO BIILL DELETE : " & DataGridView1registrationrpt.CurrentRow.Cells(4).Value & " ", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes) Then

                Try
                    Me.AddOwnedForm(saleentrywho)
                    saleentrywho.Show()

                    Dim pur As DataSet = New DataSet
                    Dim sql3 As String = "select * from saleentrywho where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & ""
                    Dim da1 As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter(sql3, cnt)
                    Dim dd2 As OleDb.OleDbCommandBuilder = New OleDb.OleDbCommandBuilder(da1)
                    da1.Fill(pur, "saleentrywho")

                    saleentrywho.txtentryno.Text = pur.Tables(0).Rows(0).Item(0)
                    saleentrywho.txtinvno.Text = DataGridView1registrationrpt.CurrentRow.Cells(1).Value
                    saleentrywho.txtseries.Text = pur.Tables(0).Rows(0).Item(2)
                    saleentrywho.DATETIMEPIKERreg.Text = pur.Tables(0).Rows(0).Item(3)
                    saleentrywho.txttime.Text = pur.Tables(0).Rows(0).Item(4)
                    saleentrywho.txtname.Text = pur.Tables(0).Rows(0).Item(5)
                    saleentrywho.txtaddress1.Text = pur.Tables(0).Rows(0).Item(6)
                    saleentrywho.txtaddress2.Text = pur.Tables(0).Rows(0).Item(7)
                    saleentrywho.txtmobno.Text = pur.Tables(0).Rows(0).Item(8)
                    saleentrywho.cmbrefby.Text = pur.Tables(0).Rows(0).Item(9)
                    saleentrywho.txtnotes.Text = pur.Tables(0).Rows(0).Item(10)
                    saleentrywho.txtamt.Text = pur.Tables(0).Rows(0).Item(11)
                    saleentrywho.txtdis.Text = pur.Tables(0).Rows(0).Item(12)
                    saleentrywho.txttax.Text = pur.Tables(0).Rows(0).Item(13)
                    saleentrywho.txtadj.Text = pur.Tables(0).Rows(0).Item(14)
                    saleentrywho.txtfrieghtamt.Text = pur.Tables(0).Rows(0).Item(15)
                    saleentrywho.txtcashdisper.Text = pur.Tables(0).Rows(0).Item(16)
                    saleentrywho.txtcashdisamt.Text = pur.Tables(0).Rows(0).Item(17)
                    saleentrywho.txtrounded.Text = pur.Tables(0).Rows(0).Item(18)
                    saleentrywho.txtnetamt.Text = pur.Tables(0).Rows(0).Item(19)
                    saleentrywho.txtreceiveamt.Text = pur.Tables(0).Rows(0).Item(20)
                    saleentrywho.cmbinvmode.Text = pur.Tables(0).Rows(0).Item(21)
                    saleentrywho.txttranportname.Text = pur.Tables(0).Rows(0).Item(22)
                    saleentrywho.txtvehicalno.Text = pur.Tables(0).Rows(0).Item(23)
                    saleentrywho.txtewaybillno.Text = pur.Tables(0).Rows(0).Item(24)
                    saleentrywho.cmbrefby.Text = pur.Tables(0).Rows(0).Item(25)
                    saleentrywho.txtorderno.Text = pur.Tables(0).Rows(0).Item(26)
                    saleentrywho.txtchallanno.Text = pur.Tables(0).Rows(0).Item(29)
                    saleentrywho.txtroadpermitno.Text = pur.Tables(0).Rows(0).Item(31)
                    saleentrywho.txtdispatchdocno.Text = pur.Tables(0).Rows(0).Item(32)
                    saleentrywho.txtdispatchthrough.Text = pur.Tables(0).Rows(0).Item(33)
                    saleentrywho.txtdestination.Text = pur.Tables(0).Rows(0).Item(34)
                    saleentrywho.txttermofdelivery.Text = pur.Tables(0).Rows(0).Item(35)

                    ' This load passes 29 detail values, ending at column 24 and leaving out
                    ' columns 32–34. The header fill above also leaves out columns 39 and 40,
                    ' which the Enter path copies.
                    saleentrywho.DataGridView1.Rows.Clear()
                    cmd = New OleDb.OleDbCommand("select * from salewhosaledetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & "", cnt)
                    reader = cmd.ExecuteReader
                    Do While reader.Read
                        saleentrywho.DataGridView1.Rows.Add(reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(12), reader.Item(9), reader.Item(14), reader.Item(26), reader.Item(10), reader.Item(11), reader.Item(13), reader.Item(16), reader.Item(15), reader.Item(17), reader.Item(18), reader.Item(19), reader.Item(20), reader.Item(29), reader.Item(30), reader.Item(0), reader.Item(25), reader.Item(27), reader.Item(28), reader.Item(31), reader.Item(24))
                    Loop
                    reader.Close()


                    ' Delete mode: Button1 and Button2 are hidden and only btndel is shown, while
                    ' Label17 still reads "Update".
                    saleentrywho.Button1.Hide()
                    saleentrywho.Label17.Text = "Update"

                    saleentrywho.Button1.Hide()
                    saleentrywho.Button2.Hide()
                    saleentrywho.btndel.Show()


                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If

        End If

        ' F4 opens billcancelsetup with type "SALE", the entry number (cell 4) as bill number, the
        ' account (cell 3), the amount (cell 2) and open-bill type "SALE-W". No Cancel lookup runs
        ' on this path.
        If e.KeyCode = Keys.F4 Then
            Me.AddOwnedForm(billcancelsetup)
            billcancelsetup.Show()

            billcancelsetup.lblentrytype.Text = "SALE"
            billcancelsetup.lblbillno.Text = DataGridView1registrationrpt.CurrentRow.Cells(4).Value
            billcancelsetup.lblaccountname.Text = DataGridView1registrationrpt.CurrentRow.Cells(3).Value
            billcancelsetup.lblbillamt.Text = DataGridView1registrationrpt.CurrentRow.Cells(2).Value
            billcancelsetup.lblopenbilltype.Text = "SALE-W"
        End If
    End Sub
    Private Sub Button1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button1.KeyDown

    End Sub

    ''' <summary>
    ''' Keyboard flow: Enter moves to the end picker and Escape goes back to TextBox1.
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
    ''' Enter moves to Button2, so another Enter runs the range search. Escape returns to the grid.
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
    ''' Exports the grid through Excel COM interop: a new workbook gets the header row in sheet row
    ''' 1 and the data rows from row 2. It is saved as PUR_REPORT.xlsx on the desktop, and Excel is
    ''' quit in Finally.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click


        Dim OApp As New Microsoft.Office.Interop.Excel.ApplicationClass
        Dim OBook As Microsoft.Office.Interop.Excel._Workbook = OApp.Workbooks.Add()
        Dim OSheet As Microsoft.Office.Interop.Excel._Worksheet = Nothing

        Try

            Dim i As Integer, j As Integer, ii As Integer, jj As Integer
            OSheet = DirectCast(OBook.ActiveSheet, Microsoft.Office.Interop.Excel._Worksheet)
            OSheet.Name = "ExportedFromDatGrid"

            With DataGridView1registrationrpt
                '//FOR MIDDLE COLS HIDE 
                jj = 1 : ii = 1
                ' count becomes 1 when any first-row cell has an orange back color. Then only
                ' orange columns are exported; with count 0 every column is. An empty grid makes
                ' Rows(0) throw, which the Catch reports.
                Dim count As Integer = 0
                For i = 0 To .Columns.Count - 1
                    If .Rows(0).Cells(i).Style.BackColor = Color.Orange Then
                        count = 1
                    End If
                Next

                ' ii and jj are 1-based Excel row and column numbers. Header text is written only
                ' while ii is 1, and jj moves right once per exported column.
                For j = 0 To .Columns.Count - 1
                    If .Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                        If ii = 1 Then
                            OSheet.Cells(ii, jj) = .Columns(j).HeaderText
                        End If

                        jj = jj + 1
                    End If

                    If count = 0 Then
                        If ii = 1 Then
                            OSheet.Cells(ii, jj) = .Columns(j).HeaderText
                        End If

                        jj = jj + 1
                    End If
                Next
                jj = 1
                ii = ii + 1
                For i = 0 To .Rows.Count - 1
                    For j = 0 To .Columns.Count - 1
                        If .Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                            ' A cell whose value is Nothing is written as "0.00", so an exported
                            ' row never has a gap.
                            If .Rows(i).Cells(j).Value <> Nothing Then
                                OSheet.Cells(ii, jj) = .Rows(i).Cells(j).Value.ToString()
                                jj = jj + 1
                            Else
                                OSheet.Cells(ii, jj) = "0.00"
                                jj = jj + 1

                            End If
                        End If
                        If count = 0 Then
                            If .Rows(i).Cells(j).Value <> Nothing Then
                                OSheet.Cells(ii, jj) = .Rows(i).Cells(j).Value.ToString()
                                jj = jj + 1
                            Else
                                OSheet.Cells(ii, jj) = "0.00"
                                jj = jj + 1

                            End If

                        End If
                    Next
                    ' After each grid row, jj goes back to column 1 and ii moves down, so grid row
                    ' 0 lands on sheet row 2.
                    jj = 1
                    ii = ii + 1
                Next
            End With


            ' The path is fixed, so every export targets the same desktop file name.
            OBook.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\PUR_REPORT.xlsx")
            MessageBox.Show("Export Successfull-> PUR REPORT")
        Catch e1 As Exception
            MessageBox.Show(e1.Message)
        Finally
            ' Quit runs on both success and failure, so the Excel process started above is told to
            ' close either way.
            OApp.Quit()
            OBook = Nothing
            OApp = Nothing
        End Try
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Close()
    End Sub



    ''' <summary>
    ''' After a key is released, for example an arrow that moved the selection, the highlight and
    ''' side labels are refreshed the same way as on a click.
    ''' </summary>
    Private Sub DataGridView1registrationrpt_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1registrationrpt.KeyUp
        For a = 0 To DataGridView1registrationrpt.Rows.Count() - 1
            If DataGridView1registrationrpt.Rows(a).Cells(0).Selected Or DataGridView1registrationrpt.Rows(a).Cells(1).Selected Or DataGridView1registrationrpt.Rows(a).Cells(2).Selected Or DataGridView1registrationrpt.Rows(a).Cells(3).Selected Or DataGridView1registrationrpt.Rows(a).Cells(4).Selected Then
                DataGridView1registrationrpt.Rows(a).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(a).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1registrationrpt.Rows(a).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(a).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next
        accountinfo()
    End Sub
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Opens saleentrywho in delete mode like the Delete key, but no entrytype lookup comes
        ' before the prompt.
        If (MsgBox("DO YOU WANT TO BIILL DELETE : " & DataGridView1registrationrpt.CurrentRow.Cells(4).Value & " ", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.Yes) Then

            Try
                Me.AddOwnedForm(saleentrywho)
                saleentrywho.Show()

                Dim pur As DataSet = New DataSet
                Dim sql3 As String = "select * from saleentrywho where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & ""
                Dim da1 As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter(sql3, cnt)
                Dim dd2 As OleDb.OleDbCommandBuilder = New OleDb.OleDbCommandBuilder(da1)
                da1.Fill(pur, "saleentrywho")

                saleentrywho.txtentryno.Text = pur.Tables(0).Rows(0).Item(0)
                saleentrywho.txtinvno.Text = DataGridView1registrationrpt.CurrentRow.Cells(1).Value
                saleentrywho.txtseries.Text = pur.Tables(0).Rows(0).Item(2)
                saleentrywho.DATETIMEPIKERreg.Text = pur.Tables(0).Rows(0).Item(3)
                saleentrywho.txttime.Text = pur.Tables(0).Rows(0).Item(4)
                saleentrywho.txtname.Text = pur.Tables(0).Rows(0).Item(5)
                saleentrywho.txtaddress1.Text = pur.Tables(0).Rows(0).Item(6)
                saleentrywho.txtaddress2.Text = pur.Tables(0).Rows(0).Item(7)
                saleentrywho.txtmobno.Text = pur.Tables(0).Rows(0).Item(8)
                saleentrywho.cmbrefby.Text = pur.Tables(0).Rows(0).Item(9)
                saleentrywho.txtnotes.Text = pur.Tables(0).Rows(0).Item(10)
                saleentrywho.txtamt.Text = pur.Tables(0).Rows(0).Item(11)
                saleentrywho.txtdis.Text = pur.Tables(0).Rows(0).Item(12)
                saleentrywho.txttax.Text = pur.Tables(0).Rows(0).Item(13)
                saleentrywho.txtadj.Text = pur.Tables(0).Rows(0).Item(14)
                saleentrywho.txtfrieghtamt.Text = pur.Tables(0).Rows(0).Item(15)
                saleentrywho.txtcashdisper.Text = pur.Tables(0).Rows(0).Item(16)
                saleentrywho.txtcashdisamt.Text = pur.Tables(0).Rows(0).Item(17)
                saleentrywho.txtrounded.Text = pur.Tables(0).Rows(0).Item(18)
                saleentrywho.txtnetamt.Text = pur.Tables(0).Rows(0).Item(19)
                saleentrywho.txtreceiveamt.Text = pur.Tables(0).Rows(0).Item(20)
                saleentrywho.cmbinvmode.Text = pur.Tables(0).Rows(0).Item(21)
                saleentrywho.txttranportname.Text = pur.Tables(0).Rows(0).Item(22)
                saleentrywho.txtvehicalno.Text = pur.Tables(0).Rows(0).Item(23)
                saleentrywho.txtewaybillno.Text = pur.Tables(0).Rows(0).Item(24)
                saleentrywho.cmbrefby.Text = pur.Tables(0).Rows(0).Item(25)
                saleentrywho.txtorderno.Text = pur.Tables(0).Rows(0).Item(26)
                saleentrywho.txtchallanno.Text = pur.Tables(0).Rows(0).Item(29)
                saleentrywho.txtroadpermitno.Text = pur.Tables(0).Rows(0).Item(31)
                saleentrywho.txtdispatchdocno.Text = pur.Tables(0).Rows(0).Item(32)
                saleentrywho.txtdispatchthrough.Text = pur.Tables(0).Rows(0).Item(33)
                saleentrywho.txtdestination.Text = pur.Tables(0).Rows(0).Item(34)
                saleentrywho.txttermofdelivery.Text = pur.Tables(0).Rows(0).Item(35)

                ' Same 29-value detail mapping as the Delete key path, ending at column 24.
                saleentrywho.DataGridView1.Rows.Clear()
                cmd = New OleDb.OleDbCommand("select * from salewhosaledetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & "", cnt)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    saleentrywho.DataGridView1.Rows.Add(reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4), reader.Item(5), reader.Item(6), reader.Item(7), reader.Item(8), reader.Item(12), reader.Item(9), reader.Item(14), reader.Item(26), reader.Item(10), reader.Item(11), reader.Item(13), reader.Item(16), reader.Item(15), reader.Item(17), reader.Item(18), reader.Item(19), reader.Item(20), reader.Item(29), reader.Item(30), reader.Item(0), reader.Item(25), reader.Item(27), reader.Item(28), reader.Item(31), reader.Item(24))
                Loop
                reader.Close()
                saleentrywho.Button1.Hide()
                saleentrywho.Label17.Text = "Update"

                saleentrywho.Button1.Hide()
                saleentrywho.Button2.Hide()
                saleentrywho.btndel.Show()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Enter with an empty box opens the account list; with text it focuses Button7 and returns.
    ''' Backspace always opens the list, and Escape moves to the end picker.
    ''' </summary>
    Private Sub txtaccountname_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtaccountname.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtaccountname.BackColor = Color.White

            If txtaccountname.Text = "" Then

                Dim myForm As New inventoryaccountlist()
                Me.AddOwnedForm(myForm)
                myForm.Show()
                ' The list form gets Label2 "SALEUPDATE", the accountnameentry table from
                ' suggest.ds as its grid source, a 500-pixel first column, and suggest.sign set to
                ' 0.
                myForm.Label2.Text = "SALEUPDATE"
                myForm.DataGridView1.DataSource = suggest.ds.Tables("accountnameentry")
                myForm.DataGridView1.Columns(0).Width = 500
                suggest.sign = 0
            Else
                Button7.Select()
                Exit Sub
            End If

        End If
        If e.KeyCode = Keys.Back Then
            Dim myForm As New inventoryaccountlist()
            Me.AddOwnedForm(myForm)
            myForm.Show()
            myForm.Label2.Text = "SALEUPDATE"
            myForm.DataGridView1.DataSource = suggest.ds.Tables("accountnameentry")
            myForm.DataGridView1.Columns(0).Width = 500
            suggest.sign = 0
        End If
        If e.KeyCode = Keys.Escape Then
            DateTimePicker1end.Select()
        End If
    End Sub

    Private Sub txtaccountname_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtaccountname.TextChanged

    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Try
            txtnetamt.Text = CStr(0)

            DataGridView1registrationrpt.Rows.Clear()

            ' Exact match on account name through a positional parameter, newest entry first. The
            ' highlight and Cancel marking then follow as in the other searches.
            cmd = New OleDb.OleDbCommand("select invdate,invno,netamt,accountname,entryno from saleentrywho where accountname=? order by entryno desc", cnt)
            cmd.Parameters.AddWithValue("@accountname", txtaccountname.Text)
            reader = cmd.ExecuteReader
            Do While reader.Read
                DataGridView1registrationrpt.Rows.Add(reader.Item(0), reader.Item(1), reader.Item(2), reader.Item(3), reader.Item(4))
                txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + reader.Item(2), 2)
            Loop
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        For a = 0 To DataGridView1registrationrpt.Rows.Count() - 1
            If DataGridView1registrationrpt.Rows(a).Cells(0).Selected Or DataGridView1registrationrpt.Rows(a).Cells(1).Selected Or DataGridView1registrationrpt.Rows(a).Cells(2).Selected Or DataGridView1registrationrpt.Rows(a).Cells(3).Selected Or DataGridView1registrationrpt.Rows(a).Cells(4).Selected Then
                DataGridView1registrationrpt.Rows(a).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(a).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1registrationrpt.Rows(a).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(a).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next

        For b = 0 To DataGridView1registrationrpt.Rows.Count() - 1
            cmd = New OleDb.OleDbCommand("select entrytype from saleentrywho where entryno=" & DataGridView1registrationrpt.Rows(b).Cells(4).Value & "", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                If reader.Item(0) = "Cancel" Then
                    DataGridView1registrationrpt.Rows(b).Cells(1).Style.BackColor = Color.Red
                Else
                End If
            Loop
            reader.Close()
        Next
        DataGridView1registrationrpt.Select()
    End Sub
    ''' <summary>
    ''' Fills the total labels for the current row. They are zeroed first, so a failed query leaves
    ''' zeros instead of the previous row's values.
    ''' </summary>
    Sub accountcalculationininfo()
        If DataGridView1registrationrpt.Rows.Count > 0 Then
            Try
                lblnoofitem.Text = CStr(0)
                lbldisamt.Text = CStr(0)
                lbltcsamt.Text = CStr(0)
                Label5.Text = CStr(0)
                lbltotalamt.Text = CStr(0)
                Dim sls As DataSet = New DataSet
                ' The fourth selected value is the literal 0, so lbltcsamt always receives 0.
                ' totalamt goes to lbltotalamt, totaldis to lbldisamt and totaltax to Label5.
                Dim sql3 As String = "select totalamt,totaldis,totaltax,0 from saleentrywho where entryno=" & DataGridView1registrationrpt.CurrentRow.Cells(4).Value & ""
                Dim da1 As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter(sql3, cnt)
                Dim dd2 As OleDb.OleDbCommandBuilder = New OleDb.OleDbCommandBuilder(da1)
                da1.Fill(sls, "saleentrywho")
                lbltotalamt.Text = sls.Tables(0).Rows(0).Item(0)
                lbldisamt.Text = sls.Tables(0).Rows(0).Item(1)
                Label5.Text = sls.Tables(0).Rows(0).Item(2)
                lbltcsamt.Text = sls.Tables(0).Rows(0).Item(3)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            Try
                ' An aggregate with no GROUP BY returns one row, shown as "count / qty / free".
                ' For example, three lines with qty 10, 5 and 2 and free 1, 0 and 0 show "3 / 17 /
                ' 1".
                cmd = New OleDb.OleDbCommand("select count(productname),sum(saleqty),sum(salefree) from salewhosaledetail where entryno=" & DataGridView1registrationrpt.CurrentRow.Cells(4).Value & "", cnt)
                reader = cmd.ExecuteReader
                Do While reader.Read
                    lblnoofitem.Text = reader.Item(0) & " / " & reader.Item(1) & " / " & reader.Item(2)
                Loop
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
        DataGridView1registrationrpt.Select()
    End Sub
    ''' <summary>
    ''' Refreshes the totals first, then looks up the account in the row's cell 3 in
    ''' accountnameentry. Only dlno, gstin and statename of the thirteen selected columns are shown.
    ''' </summary>
    Sub accountinfo()
        accountcalculationininfo()
        If DataGridView1registrationrpt.Rows.Count > 0 Then
            Try
                ' The labels are set to "-" first, so an account with no matching row keeps dashes
                ' after the Rows(0) error is reported.
                lbldlno.Text = "-"
                lblgstin.Text = "-"
                lblstate.Text = "-"
                Dim pur As DataSet = New DataSet
                Dim sql3 As String = "select dlno,gstin,statename,add1,add2,hqtname,mob1,city,pincode,emailno,panno,billingon,oppamtdate from accountnameentry where accname=?"
                Dim da1 As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter(sql3, cnt)
                da1.SelectCommand.Parameters.AddWithValue("@accname", DataGridView1registrationrpt.CurrentRow.Cells(3).Value & "")
                Dim dd2 As OleDb.OleDbCommandBuilder = New OleDb.OleDbCommandBuilder(da1)
                da1.Fill(pur, "accountnameentry")
                lbldlno.Text = pur.Tables(0).Rows(0).Item(0)
                lblgstin.Text = pur.Tables(0).Rows(0).Item(1)
                lblstate.Text = pur.Tables(0).Rows(0).Item(2)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
        ' Focus is handed back to the grid, so keyboard actions continue on the selected row.
        DataGridView1registrationrpt.Select()
    End Sub

    Private Sub cmbshowtype_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbshowtype.SelectedIndexChanged

    End Sub

End Class
