' Lists the detail lines behind the ledger row the user has picked, shows a Cr/Dr balance, opens a
' dues reminder message and exports the ledger grid to Excel. iteminfo reads the current row of
' DataGridView1 and fills datagrideview1itemname from a detail table over the shared connection
' cnt. It reuses the class-level cmd and reader fields, and CheckBox2's handler also closes that
' reader. Keyboard entry moves from the start date to the end date and then to ComboBox2. The
' Excel export reads DataGridView1 directly, so the orange cells in its first row decide which
' columns are written.
Imports System.Data.OleDb
Partial Public Class ladgeraccountsingle
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the item grid for the selected ledger row each time it runs: old rows are cleared
    ''' first, so lines from an earlier selection never remain.
    ''' </summary>
    Sub iteminfo()
        Me.datagrideview1itemname.Rows.Clear()
        Me.datagrideview1itemname.Show()

        ' CurrentRow is read below, so nothing is queried when the ledger grid is empty.
        If DataGridView1.Rows.Count > 0 Then

            ' SALE, SALE-F and SALE-W rows all take their entry number from Cells(7).
            If DataGridView1.CurrentRow.Cells(1).Value = "SALE" Then
                ' Val turns a blank or non-numeric invoice cell into 0, so the query then looks up
                ' entry number 0.
                cmd = New OleDbCommand("select * from salewhosaledetail where entryno=" & Val(DataGridView1.CurrentRow.Cells(7).Value) & "", cnt)
                reader = cmd.ExecuteReader
                While reader.Read

                    ' Values go in grid column order, not table order; for example, the ninth grid
                    ' column takes field 12 and field 0 lands in the twenty-fourth.
                    Me.datagrideview1itemname.Rows.Add(reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(12), reader(9), reader(14), reader(26), reader(10), reader(11), reader(13), reader(16), reader(15), reader(17), reader(18), reader(19), reader(20), reader(29), reader(30), reader(0), reader(25), reader(27), reader(28), reader(31), reader(24), reader(32))

                End While
                reader.Close()
            End If
            If DataGridView1.CurrentRow.Cells(1).Value = "SALE-F" Then
                ' The SALE-F detail table supplies 21 values, so only the first 21 grid columns
                ' are filled for these rows.
                cmd = New OleDbCommand("select * from saleentryflexdetail where entryno=" & Val(DataGridView1.CurrentRow.Cells(7).Value) & "", cnt)
                reader = cmd.ExecuteReader
                While reader.Read

                    Me.datagrideview1itemname.Rows.Add(reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(12), reader(9), reader(14), reader(26), reader(10), reader(11), reader(13), reader(16), reader(15), reader(17), reader(18), reader(19), reader(20))

                End While
                reader.Close()
            End If
            If DataGridView1.CurrentRow.Cells(1).Value = "SALE-W" Then
                ' Uses the same table and the same 30-value mapping as plain SALE rows.
                cmd = New OleDbCommand("select * from salewhosaledetail where entryno=" & Val(DataGridView1.CurrentRow.Cells(7).Value) & "", cnt)
                reader = cmd.ExecuteReader
                While reader.Read

                    Me.datagrideview1itemname.Rows.Add(reader(1), reader(2), reader(3), reader(4), reader(5), reader(6), reader(7), reader(8), reader(12), reader(9), reader(14), reader(26), reader(10), reader(11), reader(13), reader(16), reader(15), reader(17), reader(18), reader(19), reader(20), reader(29), reader(30), reader(0), reader(25), reader(27), reader(28), reader(31), reader(24), reader(32))

                End While
                reader.Close()
            End If
        End If
        If DataGridView1.Rows.Count > 0 Then
            ' Shows the selected row's account and bag cells, then its remarks and invoice cells.
            Me.lblaccountname.Text = "Account Name: " & DataGridView1.CurrentRow.Cells(10).Value & ",Bag: " & DataGridView1.CurrentRow.Cells(9).Value
            Me.lblremarks.Text = "Remarks: " & DataGridView1.CurrentRow.Cells(6).Value & ",Inv No: " & DataGridView1.CurrentRow.Cells(7).Value
        End If
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Try


            ' The reminder text combines the party name, the balance text as displayed (including
            ' any Cr/Dr suffix) and the company label from the accountwork form.
            Dim iMessage As String = Me.txtname.Text & " , Your Dues Amt : " & Me.txtbal.Text & " /- , Please Payment This Amt And Start Smooth Working. Reguard : " & accountwork.Labelcompany.Text & ""
            ' Any failure while building or opening the link is caught and shown in a message.
            System.Diagnostics.Process.Start("https://api.whatsapp.com/send?phone=91" & Uri.EscapeDataString(Me.txtpartymob1.Text.Trim()) & "&text=Hi%20%20%20" & Uri.EscapeDataString(iMessage) & "%20%F0%9F%91%8B,%20%F0%9F%A5%BC%20+%20%20+%20+%20a%20+%20%F0%9F%92%8A%20+%20:%20+%20+%20%20.%20%20:%20")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then

            If Me.TextBox1.Text = "COMPANY-SUNDRY CRE" Then
                ' Either branch gives the rounded absolute difference, for example debit 300 and
                ' credit 500 give 200.
                Me.txtbal.Text = Math.Abs(Math.Round((Val(Me.txtdramt.Text) - Val(Val(Me.txtcramt.Text))), 2))

            Else
                Me.txtbal.Text = Math.Abs(Math.Round(((Val(Me.txtdramt.Text) - Val(Me.txtcramt.Text))), 2))

            End If

            ' Opening balance is added to both sides. With credit 500, opening 100 and debit 300,
            ' 600 is greater than 400, so the text becomes "200  Cr". Equal totals fall to Dr.
            If Val(Val(Me.txtcramt.Text) + Val(Me.txtopp.Text)) > Val(Val(Me.txtopp.Text) + Val(Me.txtdramt.Text)) Then
                Me.txtbal.Text += "  Cr"
            Else
                Me.txtbal.Text += "  Dr"
            End If
            reader.Close()
        End If
    End Sub

    Private Sub datefromsale_KeyDown(sender As Object, e As KeyEventArgs) Handles datefromsale.KeyDown
        ' Escape hands focus back to the ledger list's grid before this form closes.
        If e.KeyCode = Keys.Escape Then
            ladgeraccount.DataGridView1.Select()
            Me.Close()
        End If
        ' Enter moves focus to the end date, which passes it on to ComboBox2.
        If e.KeyCode = Keys.Enter Then
            Me.datetosale.Select()

        Else

        End If
    End Sub

    Private Sub datefromsale_ValueChanged(sender As Object, e As EventArgs) Handles datefromsale.ValueChanged

    End Sub

    ''' <summary>
    ''' Showing or hiding these controls together keeps the date-wise opening grid and its totals
    ''' visible only while the box is checked.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox3.CheckedChanged
        If CheckBox3.Checked = True Then
            DataGridView2opening.Show()
            DateTimePicker2oppstart.Show()
            DateTimePicker3oppend.Show()
            txtoppamtdatewise.Show()
            txtdramtopp.Show()
            txtcropp.Show()
            txtbalopp.Show()

        Else
            DataGridView2opening.Hide()
            DateTimePicker2oppstart.Hide()
            DateTimePicker3oppend.Hide()
            txtoppamtdatewise.Hide()
            txtdramtopp.Hide()
            txtcropp.Hide()
            txtbalopp.Hide()
        End If
    End Sub

    Private Sub datetosale_KeyDown(sender As Object, e As KeyEventArgs) Handles datetosale.KeyDown
        If e.KeyCode = Keys.Enter Then
            Me.ComboBox2.Select()
        Else

        End If
    End Sub

    Private Sub datetosale_ValueChanged(sender As Object, e As EventArgs) Handles datetosale.ValueChanged

    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' Starts a new Excel instance with one workbook. The Finally block must close and quit it,
        ' or the process would stay running.
        Dim xl As New Microsoft.Office.Interop.Excel.Application
        Dim wb As Microsoft.Office.Interop.Excel.Workbook = xl.Workbooks.Add
        Dim ws As Microsoft.Office.Interop.Excel.Worksheet = Nothing
        Try
            ws = wb.ActiveSheet
            ws.Name = "ExportedFromDatGrid"

            Dim cc1 As Integer

            Dim rr1 As Integer

            cc1 = 1

            rr1 = 1

            Dim i1 As Integer

            Dim j1 As Integer

            Dim firsti As Integer

            firsti = 0

            ' If any cell in the first row is orange, firsti becomes 1 and only orange columns are
            ' exported; otherwise every column is. With no rows, Rows(0) throws and the catch
            ' shows the message.
            For i1 = 0 To DataGridView1.Columns.Count - 1

                If DataGridView1.Rows(0).Cells(i1).Style.BackColor = Color.Orange Then

                    firsti = 1

                End If
            Next

            ' cc1 is the sheet row and rr1 the sheet column. Headers go in row 1, one column per
            ' exported grid column, left to right.
            For i1 = 0 To DataGridView1.Columns.Count - 1

                If DataGridView1.Rows(0).Cells(i1).Style.BackColor = Color.Orange Then

                    If cc1 = 1 Then

                        ws.Cells(cc1, rr1) = DataGridView1.Columns(i1).HeaderText

                    End If

                    rr1 = rr1 + 1

                End If
                If (firsti = 0) Then

                    If cc1 = 1 Then

                        ws.Cells(cc1, rr1) = DataGridView1.Columns(i1).HeaderText

                    End If

                    rr1 = rr1 + 1

                End If

            Next

            rr1 = 1

            cc1 = cc1 + 1

            ' Each grid row goes on the next sheet row, and rr1 returns to column 1 for every row.
            For i1 = 0 To DataGridView1.Rows.Count - 1 ' for rowss

                For j1 = 0 To DataGridView1.Columns.Count - 1

                    If DataGridView1.Rows(0).Cells(j1).Style.BackColor = Color.Orange Then

                        ' Empty cells are written as "0.00", so every exported row has the same
                        ' number of columns as the header.
                        If DataGridView1.Rows(i1).Cells(j1).Value <> Nothing Then

                            ws.Cells(cc1, rr1) = DataGridView1.Rows(i1).Cells(j1).Value.ToString()

                            rr1 = rr1 + 1

                        Else

                            ws.Cells(cc1, rr1) = "0.00"

                            rr1 = rr1 + 1
                        End If
                    End If
                    If (firsti = 0) Then

                        If DataGridView1.Rows(i1).Cells(j1).Value <> Nothing Then

                            ws.Cells(cc1, rr1) = DataGridView1.Rows(i1).Cells(j1).Value.ToString()

                            rr1 = rr1 + 1

                        Else

                            ws.Cells(cc1, rr1) = "0.00"

                            rr1 = rr1 + 1
                        End If
                    End If
                Next

                rr1 = 1

                cc1 = cc1 + 1

            Next
            ' Saves to a fixed file name on the desktop, replacing any earlier copy.
            xl.DisplayAlerts = False
            ' Turning off DisplayAlerts lets SaveAs overwrite the existing file without a prompt.
            wb.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) + "\Single Ladger_REPORT" + ".xlsx")
            MessageBox.Show("Export Successfull-> Single Ladger REPORT")


        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally

            ' Runs on success or failure, so the workbook is closed and the Excel instance is always told to quit.
            If wb IsNot Nothing Then wb.Close(False)
            ' Close(False) discards any unsaved state without asking, and Quit ends the Excel
            ' instance started above.
            xl.Quit()

            wb = Nothing

            xl = Nothing

        End Try
    End Sub
End Class
