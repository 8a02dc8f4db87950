' Exports the ledger grid two ways and handles a few form controls. The Excel export copies a
' template workbook from the application's EXPORT_FILE folder to the desktop. It opens the copy
' through Excel automation, writes each grid row from sheet row 6 down, adds header text from the
' form's boxes and saves the copy in place. The print path empties the reporta table, inserts one
' row per grid line with company, party, cheque and balance fields, then looks up the party's
' e-mail and opens printshow with the report name "minist". A month combo box fills the date-range
' boxes, and two buttons show or hide a group box.
Imports Microsoft.Office.Interop
Partial Public Class ladgeraccountsingle
    Inherits System.Windows.Forms.Form

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click

        ' Copying first means the template itself is never written to. If the copy fails, the
        ' message is shown and Excel is never started.
        Try
            FileCopy(Application.StartupPath & "\EXPORT_FILE\minist.xlsx",
         Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\minist.xlsx")
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
        Dim creditamt, debitamt As Decimal
        ' Excel is made visible and a blank workbook is added before the copy is opened, so the
        ' user sees two workbooks. Only the opened copy receives data.
        Dim appXcl As New Excel.Application
        appXcl.Visible = True
        appXcl.Workbooks.Add()
        Dim wsSheet1 As Excel.Worksheet
        Dim anotherWorkbook As Excel.Workbook

        ' Open the file with the another workbook.
        anotherWorkbook = appXcl.Workbooks.Open(
           Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\minist.xlsx")

        wsSheet1 = anotherWorkbook.Worksheets(1)
        debitamt = 0
        creditamt = 0
        ' Sheet rows 1-5 are left for the header, so grid row i goes to sheet row i+6. For
        ' example, grid row 0 lands in row 6 and grid row 3 in row 9.
        Dim ii As Integer = 6
        For i = 0 To DataGridView1.Rows.Count - 1
            wsSheet1.Cells(ii, 1).value = DataGridView1.Rows(i).Cells(0).Value
            ' Column 2 joins grid cell 1 and grid cell 10 with " : ", giving text such as "RECEIPT
            ' : remark". Grid cells 7-9 are not exported.
            wsSheet1.Cells(ii, 2).value = DataGridView1.Rows(i).Cells(1).Value & " : " & DataGridView1.Rows(i).Cells(10).Value
            wsSheet1.Cells(ii, 3).value = DataGridView1.Rows(i).Cells(2).Value
            wsSheet1.Cells(ii, 4).value = DataGridView1.Rows(i).Cells(3).Value
            wsSheet1.Cells(ii, 5).value = DataGridView1.Rows(i).Cells(4).Value
            wsSheet1.Cells(ii, 6).value = DataGridView1.Rows(i).Cells(5).Value
            wsSheet1.Cells(ii, 7).value = DataGridView1.Rows(i).Cells(6).Value
            ii = ii + 1
        Next
        ' The header cells are filled after the rows. "+" joins strings here because both sides
        ' are text.
        wsSheet1.Cells(2, 2).value = "Date:-" + txtdaterange.Text
        wsSheet1.Cells(3, 2).value = "M/s :-" + txtname.Text + "-" + txtaddress1.Text
        wsSheet1.Cells(4, 3).value = "opp:-" + txtopp.Text
        wsSheet1.Cells(4, 4).value = txtdramt.Text
        wsSheet1.Cells(4, 5).value = txtcramt.Text
        wsSheet1.Cells(4, 6).value = txtbal.Text

        ' Turning DisplayAlerts off suppresses Excel's prompts during the save. Excel stays open
        ' afterwards for the user.
        appXcl.DisplayAlerts = False
        anotherWorkbook.Save()
        appXcl.SaveWorkspace()

    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Try
            ' Every run empties reporta, so the print form sees only this ledger's rows.
            cmd = New OleDb.OleDbCommand("delete from reporta", cnt)
            cmd.ExecuteNonQuery()
            balanceamtprint = 0
            For i = 0 To DataGridView1.Rows.Count - 1
                ' Only RECEIPT and VOUCHER lines fetch a cheque number and remarks from incomeexp,
                ' matched by the bill number in grid cell 2. If several records match, the last
                ' one wins, and a null cheque number blanks both values. Other lines keep them
                ' blank because they are reset after each insert.
                If DataGridView1.Rows(i).Cells(1).Value = "RECEIPT" Or DataGridView1.Rows(i).Cells(1).Value = "VOUCHER" Then
                    cmd = New OleDb.OleDbCommand("select chno,remarks from incomeexp where billno=?", cnt)
                    cmd.Parameters.AddWithValue("?", DataGridView1.Rows(i).Cells(2).Value)
                    reader = cmd.ExecuteReader()
                    While reader.Read
                        If IsDBNull(reader(0)) Then
                            chno = ""
                            bankname = ""
                        Else
                            chno = reader(0)
                            bankname = reader(1)
                        End If
                    End While
                    reader.Close()
                End If
                ' An empty type filter is stored as "All Type" and written back into the combo
                ' box.
                If ComboBox2.Text = "" Then ComboBox2.Text = "All Type"
                ' The balance is the same for every row: the absolute value rounded to two places.
                ' For example, "-1234.567" gives 1234.57. Val reads only the leading numeric part
                ' of the text.
                balanceamtprint = Math.Abs(Math.Round(Val(txtbal.Text), 2))
                ' OleDb binds "?" by position, so the 23 AddWithValue calls below must follow this
                ' column list. Columns r5-r8 are literals and r15 is not set.
                cmd = New OleDb.OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22,r23,r24,r60,r25,r26,r27) values(?,?,?,?,'gst','state','0','0',?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                cmd.Parameters.AddWithValue("?", homepage.Labelcompany.Text)
                cmd.Parameters.AddWithValue("?", homepage.Labeladd1.Text)
                cmd.Parameters.AddWithValue("?", homepage.Labeladd2.Text)
                cmd.Parameters.AddWithValue("?", homepage.Labelmob1.Text)
                ' Prefixing "" turns an empty (Nothing) cell into an empty string rather than a
                ' missing value.
                cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(i).Cells(0).Value)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(i).Cells(1).Value)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(i).Cells(2).Value)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(i).Cells(3).Value)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(i).Cells(4).Value)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(i).Cells(5).Value)
                cmd.Parameters.AddWithValue("?", txtname.Text)
                cmd.Parameters.AddWithValue("?", txtname.Text)
                cmd.Parameters.AddWithValue("?", txtaddress1.Text)
                cmd.Parameters.AddWithValue("?", txtpartymob1.Text)
                cmd.Parameters.AddWithValue("?", TextBox3.Text)
                cmd.Parameters.AddWithValue("?", "" & chno)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(i).Cells(6).Value)
                cmd.Parameters.AddWithValue("?", "" & bankname)
                cmd.Parameters.AddWithValue("?", CStr(balanceamtprint))
                ' Column r60 gets the 1-based position i+1, which keeps the grid order.
                cmd.Parameters.AddWithValue("?", i + 1)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.Parameters.AddWithValue("?", txtopp.Text)
                cmd.Parameters.AddWithValue("?", "" & DataGridView1.Rows(i).Cells(10).Value)
                cmd.ExecuteNonQuery()
                chno = ""
                bankname = ""
            Next
            ' The receiver address comes from accountnameentry for this account name. With several
            ' matches the last one is kept; with none the field is left as it was.
            cmd = New OleDb.OleDbCommand("select emailno from accountnameentry where accname=?", cnt)
            cmd.Parameters.AddWithValue("?", txtname.Text)
            reader = cmd.ExecuteReader()
            While reader.Read
                printshow.txtmailidreceiver.Text = reader(0)
            End While
            reader.Close()
            ' The e-mail name uses accountwork's company label, while the report rows used
            ' homepage's.
            printshow.lblemailsendname.Text = "Ledger_" + accountwork.Labelcompany.Text
            printshow.Label1printshow.Text = "minist"
            printshow.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ComboBox2_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles ComboBox2.KeyDown
        If e.KeyCode = Keys.Enter Then
            Button2.Select()
        Else
        End If
    End Sub

    ''' <summary>
    ''' This handler is attached to ComboBox2. Only while RadioButton1 is checked does a
    ''' three-letter month set datefromsale and datetosale to that month's first and last day of
    ''' 2023 in dd/MM/yyyy. For example, "FEB" gives 01/02/2023 to 28/02/2023. Any other text leaves
    ''' both boxes unchanged.
    ''' </summary>
    Private Sub cmbmonth_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        If RadioButton1.Checked = True Then
            If RadioButton1.Checked = True Then
                If ComboBox2.Text = "JAN" Then
                    datefromsale.Text = "01/01/2023"
                    datetosale.Text = "31/01/2023"
                ElseIf ComboBox2.Text = "FEB" Then
                    datefromsale.Text = "01/02/2023"
                    datetosale.Text = "28/02/2023"
                ElseIf ComboBox2.Text = "MAR" Then
                    datefromsale.Text = "01/03/2023"
                    datetosale.Text = "31/03/2023"
                ElseIf ComboBox2.Text = "APR" Then
                    datefromsale.Text = "01/04/2023"
                    datetosale.Text = "30/04/2023"
                ElseIf ComboBox2.Text = "MAY" Then
                    datefromsale.Text = "01/05/2023"
                    datetosale.Text = "31/05/2023"
                ElseIf ComboBox2.Text = "JUN" Then
                    datefromsale.Text = "01/06/2023"
                    datetosale.Text = "30/06/2023"
                ElseIf ComboBox2.Text = "JUL" Then
                    datefromsale.Text = "01/07/2023"
                    datetosale.Text = "31/07/2023"
                ElseIf ComboBox2.Text = "AUG" Then
                    datefromsale.Text = "01/08/2023"
                    datetosale.Text = "31/08/2023"
                ElseIf ComboBox2.Text = "SEP" Then
                    datefromsale.Text = "01/09/2023"
                    datetosale.Text = "30/09/2023"
                ElseIf ComboBox2.Text = "OCT" Then
                    datefromsale.Text = "01/10/2023"
                    datetosale.Text = "31/10/2023"
                ElseIf ComboBox2.Text = "NOV" Then
                    datefromsale.Text = "01/11/2023"
                    datetosale.Text = "30/11/2023"
                ElseIf ComboBox2.Text = "DEC" Then
                    datefromsale.Text = "01/12/2023"
                    datetosale.Text = "31/12/2023"
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Button1 and Button3 together show and hide GroupBox4.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        GroupBox4.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        GroupBox4.Hide()
    End Sub
End Class
