' Lists sale bills from the saleentry table in a grid, keeps a running total of their net amounts,
' and opens a chosen bill in the saleentry form for updating or deleting. On load the grid shows
' bills for today's date. Button2 reloads it for a date range or for the whole table, and TextBox1
' with Button1 reloads it for one invoice number. Each reload rebuilds the rows, grays the
' selected rows and marks the net and previous net amounts in red when they differ. Clicking or
' moving through the grid refreshes the side labels through accountinfo and
' accountcalculationininfo. Queries run on the shared connection cnt and reassign the shared cmd
' and reader, so each reader loop ends with Close before the next command runs.
Imports Microsoft.Office.Interop

Imports System.Data
Imports System.Data.OleDb
Imports System.Windows.Forms
Imports System.Drawing
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
''' <summary>
''' Form whose grid columns 0 to 5 hold invdate, invno, netamt, accountname, entryno and
''' previesnetamt, in the order every listing query selects them. Column 4, entryno, is the key that
''' the totals, detail and edit paths read from the current row.
''' </summary>
Public Class saleupdate
    ''' <summary>
    ''' Uses homepage's today picker for both ends of the between range, so only that day's bills
    ''' appear, newest entry first. Button1 starts hidden and is shown only after an invoice number
    ''' is entered in TextBox1.
    ''' </summary>
    Private Sub saleupdale_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Button1.Hide()
        TextBox1.Select()
        Try
            ' txtnetamt is reset to 0 and then becomes the running sum: Val reads the current text
            ' back as a number, so after rows with netamt 120 and 80.5 it shows 200.5.
            txtnetamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()

            ' Dates are written as # literals in month-day-year order. The format string uses a
            ' literal hyphen, so the text does not depend on the culture's date separator. Between
            ' includes both end dates.
            cmd = New OleDbCommand("select invdate,invno,netamt,accountname,entryno,previesnetamt from saleentry where invdate between #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# and #" & homepage.DATETIMEPIKER1today.Value.ToString("MM-dd-yyyy") & "# order by entryno desc", cnt)

            ' ExecuteReader needs cnt to be open at this point. The data adapters further down
            ' open and close a closed connection on their own.
            reader = cmd.ExecuteReader
            While reader.Read = True
                ' The six fields are added in select order, which is also the grid's column order.
                DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5))
                txtnetamt.Text = Val(txtnetamt.Text) + reader(2)
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Try

            ' saledelmed in userlock decides whether this user may delete bills: a value of 1
            ' hides and disables Button6, and anything else shows it. The grid's Delete key checks
            ' Button6.Enabled, so the same setting gates it. If no row matches the user name,
            ' Button6 keeps its designer state; if several rows match, the last one read wins.
            cmd = New OleDbCommand("select saledelmed from userlock where username=?", cnt)
            cmd.Parameters.AddWithValue("?", accountwork.txtusername.Text)
            reader = cmd.ExecuteReader
            While reader.Read = True
                If reader(0) = 1 Then
                    Button6.Enabled = False
                    Button6.Hide()
                Else
                    Button6.Enabled = True
                    Button6.Show()
                End If
            End While
            reader.Close()

            ' Bills whose netamt differs from previesnetamt get both cells painted red, for
            ' example 500 against 480. Val compares the values numerically, so 500 and 500.00
            ' count as equal. These are cell styles, which take precedence over the row's
            ' DefaultCellStyle, so the later gray or white row highlighting leaves the red
            ' visible.
            For i = 0 To Me.DataGridView1registrationrpt.Rows.Count - 1
                If Val(DataGridView1registrationrpt.Rows(i).Cells(2).Value) <> Val(DataGridView1registrationrpt.Rows(i).Cells(5).Value) Then
                    Me.DataGridView1registrationrpt.Rows(i).Cells(5).Style.BackColor = Color.Red
                    Me.DataGridView1registrationrpt.Rows(i).Cells(2).Style.BackColor = Color.Red
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Escape closes the form. Enter on an empty box moves focus to the start date so a range
    ''' search can be typed instead. Enter with text shows Button1, which is hidden on load, and
    ''' focuses it to run the invoice search.
    ''' </summary>
    Private Sub TextBox1_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
        If e.KeyCode = Keys.Enter Then
            If TextBox1.Text = "" Then
                DateTimePicker1start.Select()
                Exit Sub
            End If
            Button1.Show()
            Button1.Select()
        Else
        End If
    End Sub

    Private Sub TextBox1_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    ''' <summary>
    ''' Reloads the grid according to cmbshowtype. "NO" lists bills between the two pickers, newest
    ''' entry first, and "ALL" lists the whole table, oldest entry first. Any other text leaves the
    ''' grid as it is and only gives it focus.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        If cmbshowtype.Text = "NO" Then
            Try
                txtnetamt.Text = 0
                DataGridView1registrationrpt.Rows.Clear()

                cmd = New OleDbCommand("select invdate,invno,netamt,accountname,entryno,previesnetamt from saleentry where invdate between #" & DateTimePicker1start.Value.ToString("MM-dd-yyyy") & "# and #" & DateTimePicker1end.Value.ToString("MM-dd-yyyy") & "# order by entryno desc", cnt)

                reader = cmd.ExecuteReader
                While reader.Read = True
                    DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5))
                    ' Rounding after each addition keeps the shown total at two decimals; for
                    ' example, 100.25 followed by 50.1 gives 150.35.
                    txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + reader(2), 2)
                End While
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            ' After the reload, rows with any of cells 0 to 4 selected are drawn in white on gray,
            ' and all other rows in black on white. Cell 5 is not part of the test, so selecting
            ' only that column does not gray the row. The CellClick and KeyUp handlers repeat the
            ' same recoloring.
            For i = 0 To Me.DataGridView1registrationrpt.Rows.Count - 1
                If (Me.DataGridView1registrationrpt.Rows(i).Cells(0).Selected = True Or Me.DataGridView1registrationrpt.Rows(i).Cells(1).Selected = True Or Me.DataGridView1registrationrpt.Rows(i).Cells(2).Selected = True Or Me.DataGridView1registrationrpt.Rows(i).Cells(3).Selected = True Or Me.DataGridView1registrationrpt.Rows(i).Cells(4).Selected = True) Then
                    Me.DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                    Me.DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.White

                Else
                    Me.DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                    Me.DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black

                End If

                If Val(DataGridView1registrationrpt.Rows(i).Cells(2).Value) <> Val(DataGridView1registrationrpt.Rows(i).Cells(5).Value) Then
                    Me.DataGridView1registrationrpt.Rows(i).Cells(5).Style.BackColor = Color.Red
                    Me.DataGridView1registrationrpt.Rows(i).Cells(2).Style.BackColor = Color.Red
                End If
            Next
        End If
        If cmbshowtype.Text = "ALL" Then
            Try
                txtnetamt.Text = 0
                DataGridView1registrationrpt.Rows.Clear()

                ' No date filter applies here, so every saleentry row is read. Ascending entryno
                ' reverses the order that the dated listings use.
                cmd = New OleDbCommand("select invdate,invno,netamt,accountname,entryno,previesnetamt from saleentry order by entryno asc", cnt)

                reader = cmd.ExecuteReader
                While reader.Read = True
                    DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5))
                    txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + reader(2), 2)
                End While
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            For i = 0 To Me.DataGridView1registrationrpt.Rows.Count - 1
                If (Me.DataGridView1registrationrpt.Rows(i).Cells(0).Selected = True Or Me.DataGridView1registrationrpt.Rows(i).Cells(1).Selected = True Or Me.DataGridView1registrationrpt.Rows(i).Cells(2).Selected = True Or Me.DataGridView1registrationrpt.Rows(i).Cells(3).Selected = True Or Me.DataGridView1registrationrpt.Rows(i).Cells(4).Selected = True) Then
                    Me.DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                    Me.DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.White

                Else
                    Me.DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                    Me.DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black

                End If

                If Val(DataGridView1registrationrpt.Rows(i).Cells(2).Value) <> Val(DataGridView1registrationrpt.Rows(i).Cells(5).Value) Then
                    Me.DataGridView1registrationrpt.Rows(i).Cells(5).Style.BackColor = Color.Red
                    Me.DataGridView1registrationrpt.Rows(i).Cells(2).Style.BackColor = Color.Red
                End If
            Next
        End If

        ' Focus goes back to the grid so the arrow keys and Enter act on the listed bills at once.
        DataGridView1registrationrpt.Select()
    End Sub

    Private Sub Button2_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles Button2.KeyDown

    End Sub

    ''' <summary>
    ''' Lists the bills whose invno equals TextBox1's text, which is passed as an OleDb positional
    ''' parameter. More than one row appears if invoice numbers repeat. The total and the
    ''' highlighting follow the same steps as in Button2.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Try
            txtnetamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()

            cmd = New OleDbCommand("select invdate,invno,netamt,accountname,entryno,previesnetamt from saleentry where invno=?", cnt)
            cmd.Parameters.AddWithValue("?", TextBox1.Text)

            reader = cmd.ExecuteReader
            While reader.Read = True
                DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5))
                txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + reader(2), 2)
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        For i = 0 To Me.DataGridView1registrationrpt.Rows.Count - 1
            If (Me.DataGridView1registrationrpt.Rows(i).Cells(0).Selected = True Or Me.DataGridView1registrationrpt.Rows(i).Cells(1).Selected = True Or Me.DataGridView1registrationrpt.Rows(i).Cells(2).Selected = True Or Me.DataGridView1registrationrpt.Rows(i).Cells(3).Selected = True Or Me.DataGridView1registrationrpt.Rows(i).Cells(4).Selected = True) Then
                Me.DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                Me.DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.White

            Else
                Me.DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                Me.DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black

            End If

            If Val(DataGridView1registrationrpt.Rows(i).Cells(2).Value) <> Val(DataGridView1registrationrpt.Rows(i).Cells(5).Value) Then
                Me.DataGridView1registrationrpt.Rows(i).Cells(5).Style.BackColor = Color.Red
                Me.DataGridView1registrationrpt.Rows(i).Cells(2).Style.BackColor = Color.Red
            End If

            If Val(DataGridView1registrationrpt.Rows(i).Cells(2).Value) <> Val(DataGridView1registrationrpt.Rows(i).Cells(5).Value) Then
                Me.DataGridView1registrationrpt.Rows(i).Cells(5).Style.BackColor = Color.Red
                Me.DataGridView1registrationrpt.Rows(i).Cells(2).Style.BackColor = Color.Red
            End If

        Next
        DataGridView1registrationrpt.Select()
    End Sub

    ''' <summary>
    ''' Recolors the selection for the clicked cell, then refreshes the side labels for the current
    ''' row through accountinfo.
    ''' </summary>
    Private Sub DataGridView1registrationrpt_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellClick
        For i = 0 To Me.DataGridView1registrationrpt.Rows.Count - 1
            If (Me.DataGridView1registrationrpt.Rows(i).Cells(0).Selected = True Or Me.DataGridView1registrationrpt.Rows(i).Cells(1).Selected = True Or Me.DataGridView1registrationrpt.Rows(i).Cells(2).Selected = True Or Me.DataGridView1registrationrpt.Rows(i).Cells(3).Selected = True Or Me.DataGridView1registrationrpt.Rows(i).Cells(4).Selected = True) Then
                Me.DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                Me.DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.White

            Else
                Me.DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                Me.DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black

            End If
        Next
        accountinfo()
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1registrationrpt.CellContentClick

    End Sub

    ''' <summary>
    ''' Escape clears the highlighting and returns to the date pickers. Enter opens the current bill
    ''' in saleentry for editing. Delete opens the bill with saleentry's delete button shown.
    ''' </summary>
    Private Sub DataGridView1_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1registrationrpt.KeyDown
        If e.KeyCode = Keys.Escape Then
            ' Selected rows go back to black on white. Unselected rows only get black text and
            ' keep whatever background they already had.
            For i = 0 To Me.DataGridView1registrationrpt.Rows.Count - 1
                If (Me.DataGridView1registrationrpt.Rows(i).Cells(0).Selected = True Or Me.DataGridView1registrationrpt.Rows(i).Cells(1).Selected = True Or Me.DataGridView1registrationrpt.Rows(i).Cells(2).Selected = True Or Me.DataGridView1registrationrpt.Rows(i).Cells(3).Selected = True Or Me.DataGridView1registrationrpt.Rows(i).Cells(4).Selected = True) Then
                    Me.DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                    Me.DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black

                Else

                    Me.DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black

                End If
            Next

            DateTimePicker1start.Select()
            Exit Sub
        End If
        ' Refreshes the side labels first, then loads the bill whose entryno is in column 4 of the
        ' current row into saleentry. Because saleentry becomes an owned form, it stays in front
        ' of this form and closes with it. It is shown before its fields are written, so its Load
        ' event, if handled, runs before these values are set.
        If e.KeyCode = Keys.Enter Then
            accountcalculationininfo()
            Me.AddOwnedForm(saleentry)
            saleentry.Show()
            saleentry.cmbrefby.Text = ""

            Try
                Dim datas As New DataSet
                Dim sql As String
                ' Val turns column 4 into a number before it is joined into the SQL text, so a
                ' non-numeric cell becomes 0. Rows(0) expects a matching bill; an empty result
                ' throws, and the Catch below only shows the message.
                sql = "select * from saleentry where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & ""
                Dim adapter As New OleDbDataAdapter(sql, cnt)
                Dim builder As New OleDbCommandBuilder(adapter)
                adapter.Fill(datas, "saleentry")
                ' Both txtentryno and txtinvno are set again from the grid's entry and invoice
                ' numbers at the end of this block.
                saleentry.txtentryno.Text = datas.Tables(0).Rows(0).Item(0)
                saleentry.txtinvno.Text = datas.Tables(0).Rows(0).Item(0)
                saleentry.txtseries.Text = datas.Tables(0).Rows(0).Item(2)
                saleentry.DATETIMEPIKERreg.Text = datas.Tables(0).Rows(0).Item(3)
                saleentry.txttime.Text = datas.Tables(0).Rows(0).Item(4)
                saleentry.txtname.Text = datas.Tables(0).Rows(0).Item(5)
                saleentry.txtaddress1.Text = datas.Tables(0).Rows(0).Item(6)
                saleentry.txtaddress2.Text = datas.Tables(0).Rows(0).Item(7)
                saleentry.txtmobno.Text = datas.Tables(0).Rows(0).Item(8)
                saleentry.cmbrefby.Text = datas.Tables(0).Rows(0).Item(9)
                saleentry.txtnotes.Text = datas.Tables(0).Rows(0).Item(10)
                saleentry.txtamt.Text = datas.Tables(0).Rows(0).Item(11)
                saleentry.txtdis.Text = datas.Tables(0).Rows(0).Item(12)
                saleentry.txttax.Text = datas.Tables(0).Rows(0).Item(13)
                saleentry.txtadj.Text = datas.Tables(0).Rows(0).Item(14)
                saleentry.txtfrieghtamt.Text = datas.Tables(0).Rows(0).Item(15)
                saleentry.txtcashdisper.Text = datas.Tables(0).Rows(0).Item(16)
                saleentry.txtcashdisamt.Text = datas.Tables(0).Rows(0).Item(17)
                saleentry.txtrounded.Text = datas.Tables(0).Rows(0).Item(18)
                saleentry.txtnetamt.Text = datas.Tables(0).Rows(0).Item(19)
                saleentry.txtreceiveamt.Text = datas.Tables(0).Rows(0).Item(20)
                saleentry.ComboBox1.Text = datas.Tables(0).Rows(0).Item(21)
                ' Indexes follow the column order of the saleentry table because the query uses
                ' select *. Adding or reordering table columns shifts every Item(n) here. Items 22
                ' to 30 and 32 are not read.
                saleentry.txtpatientregno.Text = datas.Tables(0).Rows(0).Item(31)
                saleentry.lblusername.Text = datas.Tables(0).Rows(0).Item(33)

                saleentry.txtageandgender.Text = datas.Tables(0).Rows(0).Item(34)

                ' The item grid is cleared before detail rows are added, so opening another bill
                ' does not mix its items with the previous ones.
                saleentry.DataGridView1itemsale.Rows.Clear()

                ' Detail lines are read in two passes, lines that are not RETURN first and then
                ' lines whose seriesname is RETURN, so returns are listed below the sold items.
                cmd = New OleDbCommand("select * from saleentrydetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & " and seriesname<>'RETURN'", cnt)

                reader = cmd.ExecuteReader
                While reader.Read = True


                    ' The arguments follow the item grid's column order, not the table's. Grid
                    ' columns 21 and 22 start at 0, column 23 takes detail field 0, and column 28
                    ' takes field 24, which the RETURN color check reads. This path fills 31
                    ' columns, while the Delete and Button6 paths fill the first 29.
                    saleentry.DataGridView1itemsale.Rows.Add(reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(12), reader(9), _
                    reader(14), reader(26), reader(10), reader(11), reader(13), reader(16), reader(15), reader(17), reader(18), reader(19), reader(20), 0, 0, reader(0), reader(25), _
                    reader(27), reader(28), reader(29), reader(24), reader(30), reader(31))


                End While
                reader.Close()

                cmd = New OleDbCommand("select * from saleentrydetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & " and seriesname='RETURN'", cnt)

                reader = cmd.ExecuteReader
                While reader.Read = True

                    saleentry.DataGridView1itemsale.Rows.Add(reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(12), reader(9), _
                         reader(14), reader(26), reader(10), reader(11), reader(13), reader(16), reader(15), reader(17), reader(18), reader(19), reader(20), 0, 0, reader(0), reader(25), _
                         reader(27), reader(28), reader(29), reader(24), reader(30), reader(31))
                End While
                reader.Close()


                ' regbillno is read for every detail line of the bill, and each value overwrites
                ' the previous one. The box ends with the last line's number, or keeps its old
                ' text if the bill has no lines.
                cmd = New OleDbCommand("select regbillno from saleentrydetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & "", cnt)
                reader = cmd.ExecuteReader()
                While reader.Read = True

                    saleentry.txtregbillno.Text = reader(0)
                End While
                reader.Close()
                ' RETURN lines are drawn in brown and other lines in black, both on white. The tax
                ' check below then sets the text color again for each line whose product is found,
                ' so its red or black replaces the brown.
                For i = 0 To saleentry.DataGridView1itemsale.Rows.Count - 1
                    If saleentry.DataGridView1itemsale.Rows(i).Cells(28).Value = "RETURN" Then
                        saleentry.DataGridView1itemsale.Rows(i).DefaultCellStyle.BackColor = Color.White
                        saleentry.DataGridView1itemsale.Rows(i).DefaultCellStyle.ForeColor = Color.Brown

                    Else
                        saleentry.DataGridView1itemsale.Rows(i).DefaultCellStyle.BackColor = Color.White
                        saleentry.DataGridView1itemsale.Rows(i).DefaultCellStyle.ForeColor = Color.Black

                    End If
                    Try

                        ' Compares the product's saletax in productname with the line's tax in
                        ' grid column 8 (detail field 12), and a mismatch turns the line's text
                        ' red. Appending "" turns an empty product cell into an empty string
                        ' parameter.
                        cmd = New OleDbCommand("select saletax from productname where productname=?", cnt)
                        cmd.Parameters.AddWithValue("?", saleentry.DataGridView1itemsale.Rows(i).Cells(0).Value & "")
                        reader = cmd.ExecuteReader()
                        While reader.Read = True
                            If reader(0) <> Val(saleentry.DataGridView1itemsale.Rows(i).Cells(8).Value) Then
                                saleentry.DataGridView1itemsale.Rows(i).DefaultCellStyle.BackColor = Color.White
                                saleentry.DataGridView1itemsale.Rows(i).DefaultCellStyle.ForeColor = Color.Red

                            Else
                                saleentry.DataGridView1itemsale.Rows(i).DefaultCellStyle.BackColor = Color.White
                                saleentry.DataGridView1itemsale.Rows(i).DefaultCellStyle.ForeColor = Color.Black

                            End If

                        End While
                        reader.Close()


                    Catch ex As Exception
                        ' On failure the shared reader is closed if it is still open, so the next
                        ' line's lookup can open its own reader. After the message the loop goes
                        ' on with the next product.
                        If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
                        MsgBox(ex.Message)
                    End Try
                Next

                ' Invoice and entry boxes take the invoice and entry numbers from the grid row,
                ' replacing the values read from the table.
                saleentry.txtinvno.Text = DataGridView1registrationrpt.CurrentRow.Cells(1).Value
                saleentry.txtentryno.Text = DataGridView1registrationrpt.CurrentRow.Cells(4).Value
                saleentry.Button1.Hide()
                saleentry.Button2.Show()
                ' Puts saleentry into update mode: Button1 hidden, Button2 shown, round-off
                ' checked and Label17 reading Update. lblbillseries copies the series read from
                ' the bill header.
                saleentry.chkroundoff.Checked = True
                saleentry.Label17.Text = "Update"
                saleentry.lblbillseries.Text = saleentry.txtseries.Text
                saleentry.Button2.Show()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If
        ' Delete needs the same permission as Button6; when userlock has disabled it, a message is
        ' shown and nothing loads. Confirming does not delete anything here: it loads the bill
        ' into saleentry the same way Enter does and also shows saleentry's btndel button.
        If e.KeyCode = Keys.Delete Then
            If Button6.Enabled = False Then
                MsgBox("<-- Sorry Please Contact Admin -->", MsgBoxStyle.OkOnly)
                Exit Sub
            End If
            ' Without a current row there is no column 4 to supply the entryno, so the handler
            ' stops before asking for confirmation.
            If DataGridView1registrationrpt.CurrentRow Is Nothing Then Exit Sub
            If MsgBox("DO YOU WANT TO BIILL DELETE : " & DataGridView1registrationrpt.CurrentRow.Cells(4).Value & " ", vbInformation + vbYesNo) = vbYes Then
                Try
                    Dim datas As New DataSet
                    Dim sql As String
                    sql = "select * from saleentry where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & ""
                    Dim adapter As New OleDbDataAdapter(sql, cnt)
                    Dim builder As New OleDbCommandBuilder(adapter)
                    adapter.Fill(datas, "saleentry")
                    saleentry.txtentryno.Text = datas.Tables(0).Rows(0).Item(0)
                    saleentry.txtinvno.Text = datas.Tables(0).Rows(0).Item(0)
                    saleentry.txtseries.Text = datas.Tables(0).Rows(0).Item(2)
                    saleentry.DATETIMEPIKERreg.Text = datas.Tables(0).Rows(0).Item(3)
                    saleentry.txttime.Text = datas.Tables(0).Rows(0).Item(4)
                    saleentry.txtname.Text = datas.Tables(0).Rows(0).Item(5)
                    saleentry.txtaddress1.Text = datas.Tables(0).Rows(0).Item(6)
                    saleentry.txtaddress2.Text = datas.Tables(0).Rows(0).Item(7)
                    saleentry.txtmobno.Text = datas.Tables(0).Rows(0).Item(8)
                    saleentry.cmbrefby.Text = datas.Tables(0).Rows(0).Item(9)
                    saleentry.txtnotes.Text = datas.Tables(0).Rows(0).Item(10)
                    saleentry.txtamt.Text = datas.Tables(0).Rows(0).Item(11)
                    saleentry.txtdis.Text = datas.Tables(0).Rows(0).Item(12)
                    saleentry.txttax.Text = datas.Tables(0).Rows(0).Item(13)
                    saleentry.txtadj.Text = datas.Tables(0).Rows(0).Item(14)
                    saleentry.txtfrieghtamt.Text = datas.Tables(0).Rows(0).Item(15)
                    saleentry.txtcashdisper.Text = datas.Tables(0).Rows(0).Item(16)
                    saleentry.txtcashdisamt.Text = datas.Tables(0).Rows(0).Item(17)
                    saleentry.txtrounded.Text = datas.Tables(0).Rows(0).Item(18)
                    saleentry.txtnetamt.Text = datas.Tables(0).Rows(0).Item(19)
                    saleentry.txtreceiveamt.Text = datas.Tables(0).Rows(0).Item(20)
                    saleentry.ComboBox1.Text = datas.Tables(0).Rows(0).Item(21)
                    saleentry.txtpatientregno.Text = datas.Tables(0).Rows(0).Item(31)
                    ' Appending "" turns a null user name or age field into an empty string
                    ' instead of stopping the load with a cast error.
                    saleentry.lblusername.Text = datas.Tables(0).Rows(0).Item(33) & ""
                    saleentry.txtageandgender.Text = datas.Tables(0).Rows(0).Item(34) & ""
                    saleentry.DataGridView1itemsale.Rows.Clear()

                    cmd = New OleDbCommand("select * from saleentrydetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & " and seriesname<>'RETURN'", cnt)

                    reader = cmd.ExecuteReader
                    While reader.Read = True

                        ' Uses the same column mapping as the Enter path but stops at grid column
                        ' 28, so columns 29 and 30 stay empty.
                        saleentry.DataGridView1itemsale.Rows.Add(reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(12), reader(9), _
                        reader(14), reader(26), reader(10), reader(11), reader(13), reader(16), reader(15), reader(17), reader(18), reader(19), reader(20), 0, 0, reader(0), reader(25), _
                        reader(27), reader(28), reader(29), reader(24))


                    End While
                    reader.Close()

                    cmd = New OleDbCommand("select * from saleentrydetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & " and seriesname='RETURN'", cnt)

                    reader = cmd.ExecuteReader
                    While reader.Read = True

                        saleentry.DataGridView1itemsale.Rows.Add(reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(12), reader(9), _
                             reader(14), reader(26), reader(10), reader(11), reader(13), reader(16), reader(15), reader(17), reader(18), reader(19), reader(20), 0, 0, reader(0), reader(25), _
                             reader(27), reader(28), reader(29), reader(24))
                    End While
                    reader.Close()


                    cmd = New OleDbCommand("select regbillno from saleentrydetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & "", cnt)
                    reader = cmd.ExecuteReader()
                    While reader.Read = True

                        saleentry.txtregbillno.Text = reader(0)
                    End While


                    reader.Close()
                    ' This path applies only the RETURN coloring; there is no tax comparison
                    ' against productname.
                    For i = 0 To saleentry.DataGridView1itemsale.Rows.Count - 1
                        If saleentry.DataGridView1itemsale.Rows(i).Cells(28).Value = "RETURN" Then
                            saleentry.DataGridView1itemsale.Rows(i).DefaultCellStyle.BackColor = Color.White
                            saleentry.DataGridView1itemsale.Rows(i).DefaultCellStyle.ForeColor = Color.Brown

                        Else
                            saleentry.DataGridView1itemsale.Rows(i).DefaultCellStyle.BackColor = Color.White
                            saleentry.DataGridView1itemsale.Rows(i).DefaultCellStyle.ForeColor = Color.Black

                        End If
                    Next
                    ' Here saleentry is shown after its fields are filled, while the Enter and
                    ' Button6 paths show it first.
                    Me.AddOwnedForm(saleentry)
                    saleentry.Show()
                    saleentry.txtinvno.Text = DataGridView1registrationrpt.CurrentRow.Cells(1).Value
                    saleentry.txtentryno.Text = DataGridView1registrationrpt.CurrentRow.Cells(4).Value
                    saleentry.Button1.Hide()
                    saleentry.Button2.Show()
                    saleentry.chkroundoff.Checked = True
                    saleentry.Label17.Text = "Update"
                    saleentry.Button2.Show()
                    saleentry.btndel.Show()

                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
        End If
    End Sub


    Private Sub Button1_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles Button1.KeyDown

    End Sub

    ''' <summary>
    ''' Enter moves forward through the search controls: start date, then end date, then Button2.
    ''' Escape steps back to TextBox1.
    ''' </summary>
    Private Sub DateTimePicker1start_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker1start.KeyDown
        If e.KeyCode = Keys.Enter Then
            DateTimePicker1end.Select()
        ElseIf e.KeyCode = Keys.Escape Then
            TextBox1.Select()
        End If

    End Sub

    Private Sub DateTimePicker1start_ValueChanged(sender As System.Object, e As System.EventArgs) Handles DateTimePicker1start.ValueChanged

    End Sub

    ''' <summary>
    ''' Enter moves to Button2 to run the range search, and Escape goes to the grid.
    ''' </summary>
    Private Sub DateTimePicker1end_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker1end.KeyDown
        If e.KeyCode = Keys.Enter Then
            Button2.Select()
        End If
        If e.KeyCode = Keys.Escape Then
            DataGridView1registrationrpt.Select()
        End If
    End Sub

    Private Sub DateTimePicker1end_ValueChanged(sender As System.Object, e As System.EventArgs) Handles DateTimePicker1end.ValueChanged

    End Sub

    ''' <summary>
    ''' Exports the grid through Excel COM interop to a new workbook, saved as SALE_REPORT.xlsx on
    ''' the user's desktop.
    ''' </summary>
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Dim app As New Excel.ApplicationClass
        Dim book As Excel._Workbook = app.Workbooks.Add
        Dim sheet As Excel._Worksheet = Nothing

        Try

            sheet = book.ActiveSheet
            sheet.Name = "ExportedFromDatGrid"
            Dim rows As Integer = 1
            Dim cols As Integer = 1
            Dim checkmrpcol As Integer = 0

            ' If any cell in row 0 has an orange background, only the orange-marked columns are
            ' exported; otherwise every column is. Reading Rows(0) needs at least one grid row.
            ' With six unmarked columns, the headers fill row 1, columns 1 to 6, and grid row i
            ' lands on sheet row i + 2.
            For c As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1
                If DataGridView1registrationrpt.Rows(0).Cells(c).Style.BackColor = Color.Orange Then
                    checkmrpcol = 1
                End If
            Next
            ' The two branches never both add a column for the same c: any orange column sets
            ' checkmrpcol to 1, which turns off the second branch, and with no orange column the
            ' first branch never runs.
            For c As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1
                If DataGridView1registrationrpt.Rows(0).Cells(c).Style.BackColor = Color.Orange Then
                    If rows = 1 Then
                        sheet.Cells(rows, cols) = DataGridView1registrationrpt.Columns(c).HeaderText
                    End If
                    cols += 1

                End If
                If checkmrpcol = 0 Then
                    If rows = 1 Then
                        sheet.Cells(rows, cols) = DataGridView1registrationrpt.Columns(c).HeaderText
                    End If
                    cols += 1
                End If
            Next


            cols = 1
            rows += 1
            ' Data starts on sheet row 2, and cols restarts at 1 for each grid row. Empty cells
            ' are written as 0.00, so each exported column gets a value on every row.
            For i As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
                For j As Integer = 0 To DataGridView1registrationrpt.Columns.Count - 1
                    If DataGridView1registrationrpt.Rows(0).Cells(j).Style.BackColor = Color.Orange Then
                        If DataGridView1registrationrpt.Rows(i).Cells(j).Value <> Nothing Then
                            sheet.Cells(rows, cols) = DataGridView1registrationrpt.Rows(i).Cells(j).Value.ToString()
                            cols += 1
                        Else
                            sheet.Cells(rows, cols) = "0.00"
                            cols += 1
                        End If
                    End If
                    If checkmrpcol = 0 Then
                        If DataGridView1registrationrpt.Rows(i).Cells(j).Value <> Nothing Then
                            sheet.Cells(rows, cols) = DataGridView1registrationrpt.Rows(i).Cells(j).Value.ToString()
                            cols += 1
                        Else
                            sheet.Cells(rows, cols) = "0.00"
                            cols += 1
                        End If
                    End If

                Next
                cols = 1
                rows += 1
            Next
            ' Turning DisplayAlerts off lets SaveAs replace an existing SALE_REPORT.xlsx without
            ' asking.
            app.DisplayAlerts = False
            book.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\SALE_REPORT.xlsx")
            MessageBox.Show("Export Successfull-> SALE REPORT")
        Catch ex As Exception
            MessageBox.Show(ex.Message)


        Finally
            ' Closes the workbook without saving again and quits Excel on both success and
            ' failure, so the Excel instance started above is shut down either way.
            book.Close(False)
            app.Quit()
            book = Nothing
            app = Nothing

        End Try
    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs after each key release in the grid, so moving with the arrow keys updates the
    ''' highlighting and the side labels for the new current row.
    ''' </summary>
    Private Sub DataGridView1registrationrpt_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1registrationrpt.KeyUp
        For i = 0 To Me.DataGridView1registrationrpt.Rows.Count - 1
            If (Me.DataGridView1registrationrpt.Rows(i).Cells(0).Selected = True Or Me.DataGridView1registrationrpt.Rows(i).Cells(1).Selected = True Or Me.DataGridView1registrationrpt.Rows(i).Cells(2).Selected = True Or Me.DataGridView1registrationrpt.Rows(i).Cells(3).Selected = True Or Me.DataGridView1registrationrpt.Rows(i).Cells(4).Selected = True) Then
                Me.DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.Gray
                Me.DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.White

            Else
                Me.DataGridView1registrationrpt.Rows(i).DefaultCellStyle.BackColor = Color.White
                Me.DataGridView1registrationrpt.Rows(i).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next
        accountinfo()
    End Sub

    ''' <summary>
    ''' Does the same as the grid's Delete key, except that saleentry is shown before it is filled.
    ''' Load hides and disables this button when userlock forbids deleting for the user.
    ''' </summary>
    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click


        If DataGridView1registrationrpt.CurrentRow Is Nothing Then Exit Sub
        If MsgBox("DO YOU WANT TO BIILL DELETE : " & DataGridView1registrationrpt.CurrentRow.Cells(4).Value & " ", vbInformation + vbYesNo) = vbYes Then
            Try

                Me.AddOwnedForm(saleentry)
                saleentry.Show()


                Dim datas As New DataSet
                Dim sql As String
                sql = "select * from saleentry where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & ""
                Dim adapter As New OleDbDataAdapter(sql, cnt)
                Dim builder As New OleDbCommandBuilder(adapter)
                adapter.Fill(datas, "saleentry")
                saleentry.txtentryno.Text = datas.Tables(0).Rows(0).Item(0)
                saleentry.txtinvno.Text = datas.Tables(0).Rows(0).Item(0)
                saleentry.txtseries.Text = datas.Tables(0).Rows(0).Item(2)
                saleentry.DATETIMEPIKERreg.Text = datas.Tables(0).Rows(0).Item(3)
                saleentry.txttime.Text = datas.Tables(0).Rows(0).Item(4)
                saleentry.txtname.Text = datas.Tables(0).Rows(0).Item(5)
                saleentry.txtaddress1.Text = datas.Tables(0).Rows(0).Item(6)
                saleentry.txtaddress2.Text = datas.Tables(0).Rows(0).Item(7)
                saleentry.txtmobno.Text = datas.Tables(0).Rows(0).Item(8)
                saleentry.cmbrefby.Text = datas.Tables(0).Rows(0).Item(9)
                saleentry.txtnotes.Text = datas.Tables(0).Rows(0).Item(10)
                saleentry.txtamt.Text = datas.Tables(0).Rows(0).Item(11)
                saleentry.txtdis.Text = datas.Tables(0).Rows(0).Item(12)
                saleentry.txttax.Text = datas.Tables(0).Rows(0).Item(13)
                saleentry.txtadj.Text = datas.Tables(0).Rows(0).Item(14)
                saleentry.txtfrieghtamt.Text = datas.Tables(0).Rows(0).Item(15)
                saleentry.txtcashdisper.Text = datas.Tables(0).Rows(0).Item(16)
                saleentry.txtcashdisamt.Text = datas.Tables(0).Rows(0).Item(17)
                saleentry.txtrounded.Text = datas.Tables(0).Rows(0).Item(18)
                saleentry.txtnetamt.Text = datas.Tables(0).Rows(0).Item(19)
                saleentry.txtreceiveamt.Text = datas.Tables(0).Rows(0).Item(20)
                saleentry.ComboBox1.Text = datas.Tables(0).Rows(0).Item(21)
                saleentry.txtpatientregno.Text = datas.Tables(0).Rows(0).Item(31)
                saleentry.lblusername.Text = datas.Tables(0).Rows(0).Item(33) & ""
                saleentry.txtageandgender.Text = datas.Tables(0).Rows(0).Item(34) & ""
                saleentry.DataGridView1itemsale.Rows.Clear()

                cmd = New OleDbCommand("select * from saleentrydetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & " and seriesname<>'RETURN'", cnt)

                reader = cmd.ExecuteReader
                While reader.Read = True

                    saleentry.DataGridView1itemsale.Rows.Add(reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(12), reader(9), _
                    reader(14), reader(26), reader(10), reader(11), reader(13), reader(16), reader(15), reader(17), reader(18), reader(19), reader(20), 0, 0, reader(0), reader(25), _
                    reader(27), reader(28), reader(29), reader(24))


                End While
                reader.Close()

                cmd = New OleDbCommand("select * from saleentrydetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & " and seriesname='RETURN'", cnt)

                reader = cmd.ExecuteReader
                While reader.Read = True

                    saleentry.DataGridView1itemsale.Rows.Add(reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(12), reader(9), _
                         reader(14), reader(26), reader(10), reader(11), reader(13), reader(16), reader(15), reader(17), reader(18), reader(19), reader(20), 0, 0, reader(0), reader(25), _
                         reader(27), reader(28), reader(29), reader(24))
                End While
                reader.Close()


                cmd = New OleDbCommand("select regbillno from saleentrydetail where entryno=" & Val(DataGridView1registrationrpt.CurrentRow.Cells(4).Value) & "", cnt)
                reader = cmd.ExecuteReader()
                While reader.Read = True

                    saleentry.txtregbillno.Text = reader(0)
                End While


                reader.Close()
                For i = 0 To saleentry.DataGridView1itemsale.Rows.Count - 1
                    If saleentry.DataGridView1itemsale.Rows(i).Cells(28).Value = "RETURN" Then
                        saleentry.DataGridView1itemsale.Rows(i).DefaultCellStyle.BackColor = Color.White
                        saleentry.DataGridView1itemsale.Rows(i).DefaultCellStyle.ForeColor = Color.Brown

                    Else
                        saleentry.DataGridView1itemsale.Rows(i).DefaultCellStyle.BackColor = Color.White
                        saleentry.DataGridView1itemsale.Rows(i).DefaultCellStyle.ForeColor = Color.Black

                    End If
                Next


                saleentry.txtinvno.Text = DataGridView1registrationrpt.CurrentRow.Cells(1).Value
                saleentry.txtentryno.Text = DataGridView1registrationrpt.CurrentRow.Cells(4).Value
                saleentry.Button1.Hide()
                saleentry.Button2.Show()
                saleentry.chkroundoff.Checked = True
                saleentry.Label17.Text = "Update"
                saleentry.Button2.Show()
                saleentry.btndel.Show()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If


    End Sub

    ''' <summary>
    ''' Fills the summary labels for the current bill: totals from its saleentry header and item
    ''' counts from saleentrydetail. The numeric labels are reset to 0 first, so a failed query
    ''' leaves 0 rather than the previous bill's figures. The grid's Enter handler also calls it
    ''' before saleentry opens.
    ''' </summary>
    Public Sub accountcalculationininfo()

        If DataGridView1registrationrpt.Rows.Count > 0 Then
            Try
                lblnoofitem.Text = 0
                lbldisamt.Text = 0
                lbltcsamt.Text = 0
                Label5.Text = 0
                lbltotalamt.Text = 0

                Dim datas As New DataSet
                Dim sql As String
                ' The constant 0 is selected as the fourth column, so lbltcsamt is set to 0 for
                ' each bill. A missing bill or a missing current row throws here; the Catch shows
                ' the message, and the item count below still runs.
                sql = "select totalamt,totaldis,totaltax,0,drname from saleentry where entryno=" & DataGridView1registrationrpt.CurrentRow.Cells(4).Value & ""
                Dim adapter As New OleDbDataAdapter(sql, cnt)
                Dim builder As New OleDbCommandBuilder(adapter)
                adapter.Fill(datas, "saleentry")

                lbltotalamt.Text = datas.Tables(0).Rows(0).Item(0)
                lbldisamt.Text = datas.Tables(0).Rows(0).Item(1)
                Label5.Text = datas.Tables(0).Rows(0).Item(2)
                lbltcsamt.Text = datas.Tables(0).Rows(0).Item(3)
                lblrefby.Text = datas.Tables(0).Rows(0).Item(4)
            Catch ex As Exception
                MsgBox(ex.Message)

            End Try

            Try
                ' The count of lines, the sum of quantity and the sum of free quantity come back
                ' as one row. They are shown as, for example, 3 / 10 / 2 for three lines with ten
                ' sold and two free.
                cmd = New OleDbCommand("select count(productname),sum(saleqty),sum(salefree) from saleentrydetail where entryno=" & DataGridView1registrationrpt.CurrentRow.Cells(4).Value & "", cnt)

                reader = cmd.ExecuteReader
                While reader.Read = True

                    lblnoofitem.Text = reader(0) & " / " & reader(1) & " / " & reader(2)

                End While
                reader.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If
        ' Focus goes back to the grid so keyboard navigation continues after the labels refresh.
        DataGridView1registrationrpt.Select()

    End Sub

    ''' <summary>
    ''' Refreshes the totals through accountcalculationininfo, then sets lbldlno, lblgstin and
    ''' lblstate to "-" when the grid has rows. CellClick and KeyUp both call it, so the side panel
    ''' follows the current row.
    ''' </summary>
    Public Sub accountinfo()


        accountcalculationininfo()
        If DataGridView1registrationrpt.Rows.Count > 0 Then

            lbldlno.Text = "-"
            lblgstin.Text = "-"
            lblstate.Text = "-"
        End If
        DataGridView1registrationrpt.Select()
    End Sub

End Class
