' Acts as a print-choice dialog driven by one text box. On load it reads two settings through the
' shared connection and reader, then copies the invoice format from the sale-entry form. After
' that each key or typed character picks an action. Escape closes the dialog. Enter with blank
' text or "enter", or typing "1", shows the print form as an owned form, and "3" also runs that
' form's PDF setup. "2" exports the POS sale grid to an Excel workbook on the desktop.
Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports GenCode128
Public Class printoptionpos
    Dim stopdirectadd1 As Decimal
    Dim billformatname As String
    Private Sub printoptionsale_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TextBox1.Text = ""
        Try
            cmd = New OleDbCommand("select retailstopadd1 from salessetup", cnt)
            reader = cmd.ExecuteReader
            ' Only the last row read is kept; if the table has no rows the field keeps its earlier
            ' value.
            While reader.Read()
                stopdirectadd1 = reader(0)
            End While
            reader.Close()
            cmd = New OleDbCommand("select invname from invno", cnt)
            reader = cmd.ExecuteReader
            While reader.Read()
                billformatname = reader(0)
            End While
            reader.Close()
        Catch ex As Exception
            ' The reader is shared, so it is closed here to free the connection for later
            ' commands; it may still be Nothing if the first query failed.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then
                reader.Close()
            End If
            MsgBox(ex.Message)
        End Try
        ' Starts from the format already chosen on the sale-entry form, so both combos show the
        ' same value.
        cmbinvformat.Text = saleentrywho.cmbinvformat.Text
        TextBox1.Select()
    End Sub
    Private Sub TextBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Escape Then
            saleentrywho.DATETIMEPIKERreg.Select()
            Me.Close()
        End If
        If e.KeyCode = Keys.Enter Then
            saleentrywho.DATETIMEPIKERreg.Select()
            ' Digit entries are handled in TextChanged, so Enter only acts on blank text or the
            ' literal word.
            If TextBox1.Text = "" Or TextBox1.Text = "enter" Or TextBox1.Text = "Enter" Then
                Me.AddOwnedForm(printshow)
                printshow.Show()
            End If
        End If
    End Sub
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' TextChanged fires on every keystroke, so a single digit acts at once; typing "12"
        ' matches none of the cases.
        If TextBox1.Text = "1" Then
            Me.AddOwnedForm(printshow)
            printshow.Show()
            saleentrywho.DATETIMEPIKERreg.Select()
        End If

        If TextBox1.Text = "3" Then
            Me.AddOwnedForm(printshow)
            printshow.Show()
            printshow.pdfconvertsetup()
        End If
        If TextBox1.Text = "2" Then
            Dim excel As New Microsoft.Office.Interop.Excel.ApplicationClass
            Dim wBook As Microsoft.Office.Interop.Excel.Workbook
            Dim wSheet As Microsoft.Office.Interop.Excel.Worksheet

            wBook = excel.Workbooks.Add()
            wSheet = Nothing

            Try
                wSheet = wBook.ActiveSheet
                wSheet.Name = "ExportedFromDatGrid"

                Dim dc As Integer = 1
                Dim dr As Integer = 1
                Dim jx As Integer = 1
                Dim check As Integer = 0

                ' Sets check to 1 if any first-row cell is orange. With check 1 only orange-marked
                ' columns are exported; otherwise every column is. For example, with columns A, B
                ' and C and only B orange, only B is written.
                For k As Integer = 0 To saleentrywhopos.DataGridView1itemsale.Columns.Count - 1
                    If saleentrywhopos.DataGridView1itemsale.Rows(0).Cells(k).Style.BackColor = Color.Orange Then
                        check = 1
                    End If
                Next

                For i As Integer = 0 To saleentrywhopos.DataGridView1itemsale.Columns.Count - 1


                    If saleentrywhopos.DataGridView1itemsale.Rows(0).Cells(i).Style.BackColor = Color.Orange Then
                        If jx = 1 Then
                            ' Headers go only in sheet row 1, since jx stays 1 for this whole
                            ' loop.
                            wSheet.Cells(jx, dc) = saleentrywhopos.DataGridView1itemsale.Columns(i).HeaderText
                        End If
                        dc = dc + 1
                    End If

                    If check = 0 Then
                        If jx = 1 Then
                            wSheet.Cells(jx, dc) = saleentrywhopos.DataGridView1itemsale.Columns(i).HeaderText
                        End If
                        dc = dc + 1
                    End If
                Next
                ' Resets to the first sheet column, so data starts in row 2.
                dc = 1
                jx = jx + 1
                For j As Integer = 0 To saleentrywhopos.DataGridView1itemsale.Rows.Count - 1
                    For k As Integer = 0 To saleentrywhopos.DataGridView1itemsale.Columns.Count - 1

                        If saleentrywhopos.DataGridView1itemsale.Rows(0).Cells(k).Style.BackColor = Color.Orange Then
                            If saleentrywhopos.DataGridView1itemsale.Rows(j).Cells(k).Value <> Nothing Then
                                wSheet.Cells(jx, dc) = saleentrywhopos.DataGridView1itemsale.Rows(j).Cells(k).Value.ToString()
                                dc = dc + 1
                            Else
                                ' Empty grid cells are written as "0.00".
                                wSheet.Cells(jx, dc) = "0.00"
                                dc = dc + 1
                            End If
                        End If

                        If check = 0 Then
                            If saleentrywhopos.DataGridView1itemsale.Rows(j).Cells(k).Value <> Nothing Then
                                wSheet.Cells(jx, dc) = saleentrywhopos.DataGridView1itemsale.Rows(j).Cells(k).Value.ToString()
                                dc = dc + 1
                            Else
                                wSheet.Cells(jx, dc) = "0.00"
                                dc = dc + 1
                            End If

                        End If
                    Next
                    ' Each grid row j ends up on sheet row j + 2.
                    dc = 1
                    jx = jx + 1
                Next


                ' With alerts off, SaveAs replaces an existing file of the same name without a
                ' prompt.
                excel.DisplayAlerts = False
                ' For invoice number 105 this saves SALEPOS-105.xlsx on the current user's
                ' desktop.
                wBook.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) + "\" + "SALEPOS-" + saleentrywhopos.txtinvno.Text + ".xlsx")

                MessageBox.Show("Export Successfull-> SALE POS")

            Catch ex As Exception
                MessageBox.Show(ex.Message)

            Finally
                ' Quitting in Finally ends the Excel instance whether the export succeeded or
                ' failed.
                excel.Quit()
                wBook = Nothing
                excel = Nothing

            End Try

        End If
    End Sub
    Private Sub cmbinvformat_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbinvformat.SelectedIndexChanged
        ' Copies the choice back so the sale-entry form uses the format picked here.
        saleentrywho.cmbinvformat.Text = cmbinvformat.Text
    End Sub
End Class
