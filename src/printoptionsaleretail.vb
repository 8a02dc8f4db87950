' Gives the user a print-option box for a retail sale: it loads the sale's invoice formats into a
' combo box, then acts on a key typed into TextBox1. Typing 1 or 3 shows the printshow form, and 3
' also calls its pdfconvertsetup. Typing 2 exports the sale's item grid to an Excel workbook on
' the desktop. Enter on an empty box, or on "enter", also shows printshow. The chosen format is
' kept in step with the sale entry form's combo box in both directions.
Imports System.Data.OleDb

Public Class printoptionsaleretail
    ''' <summary>
    ''' Set from salessetup on load; when several rows come back, the last row read wins.
    ''' </summary>
    Dim stopdirectadd1 As Decimal
    Dim billformatname As String
    Private Sub printoptionsale_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Text = ""
        Try
            cmd = New OleDbCommand("select retailstopadd1 from salessetup", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                stopdirectadd1 = reader(0)
            Loop
            reader.Close()
            cmd = New OleDbCommand("select rptname from invoicebillfortmat where billtype='SALE RETAIL'", cnt)
            reader = cmd.ExecuteReader
            Do While reader.Read
                cmbinvformat.Items.Add(reader(0))
                cmbinvformat.Text = reader(0)
            Loop
            reader.Close()
        Catch ex As Exception
            ' Closes the shared reader before reporting the error, so the next command on this
            ' connection does not find it still open.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then reader.Close()
            MsgBox(ex.Message)
        End Try
        ' The sale entry form's format choice takes precedence over the last format loaded above.
        cmbinvformat.Text = saleentrywho.cmbinvformat.Text
        TextBox1.Select()
    End Sub
    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Escape Then
            saleentrywho.DATETIMEPIKERreg.Select()
            Me.Close()
        End If
        If e.KeyCode = Keys.Enter Then
            saleentrywho.DATETIMEPIKERreg.Select()
            ' Escape is handled above, so only an empty box or the literal word enter leads on to
            ' printshow.
            If TextBox1.Text = "" Or TextBox1.Text = "enter" Or TextBox1.Text = "Enter" Then
                Me.AddOwnedForm(printshow)
                printshow.Show()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Acts on the exact text after each change, so the single keys 1, 2 and 3 fire at once without
    ''' Enter.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        If TextBox1.Text = "1" Then
            Me.AddOwnedForm(printshow)
            printshow.Show()
            saleentry.DATETIMEPIKERreg.Select()
        End If
        If TextBox1.Text = "3" Then
            Me.AddOwnedForm(printshow)
            printshow.Show()
            printshow.pdfconvertsetup()
        End If
        If TextBox1.Text = "2" Then
            Dim excel As Microsoft.Office.Interop.Excel._Application = New Microsoft.Office.Interop.Excel.Application
            Dim workbook As Microsoft.Office.Interop.Excel._Workbook = excel.Workbooks.Add(Type.Missing)
            Dim worksheet As Microsoft.Office.Interop.Excel._Worksheet = Nothing
            Try
                worksheet = workbook.ActiveSheet
                worksheet.Name = "ExportedFromDatGrid"
                Dim cI As Integer
                Dim rI As Integer
                cI = 1
                rI = 1
                ' Becomes 1 if any cell in the grid's first row has an orange back colour. When
                ' that happens, only the orange columns are exported. Otherwise every column is
                ' exported.
                Dim readrow As Integer = 0
                Dim residecolumn As Integer
                For residecolumn = 0 To saleentry.DataGridView1itemsale.Columns.Count - 1 Step 1
                    If saleentrywhopos.DataGridView1itemsale.Rows(0).Cells(residecolumn).Style.BackColor = Color.Orange Then
                        readrow = 1
                    End If
                Next
                ' Writes the header row. For example, with four columns where columns 1 and 3 are
                ' orange, their headers land in A1 and B1. With no orange column, all four headers
                ' fill A1 to D1.
                For iColumns = 0 To saleentrywhopos.DataGridView1itemsale.Columns.Count - 1 Step 1

                    If saleentrywhopos.DataGridView1itemsale.Rows(0).Cells(iColumns).Style.BackColor = Color.Orange Then
                        If rI = 1 Then
                            worksheet.Cells(rI, cI) = saleentrywhopos.DataGridView1itemsale.Columns(iColumns).HeaderText
                        End If
                        cI = cI + 1
                    End If
                    If readrow = 0 Then
                        If rI = 1 Then
                            worksheet.Cells(rI, cI) = saleentrywhopos.DataGridView1itemsale.Columns(iColumns).HeaderText
                        End If
                        cI = cI + 1
                    End If
                Next
                cI = 1
                rI = rI + 1
                ' Grid row i goes to sheet row i+2, and cI is reset to column 1 for each row. The
                ' same column filter as the header loop is applied.
                For iRow = 0 To saleentrywhopos.DataGridView1itemsale.Rows.Count - 1 Step 1
                    For iColumns = 0 To saleentrywhopos.DataGridView1itemsale.Columns.Count - 1 Step 1
                        If saleentrywhopos.DataGridView1itemsale.Rows(0).Cells(iColumns).Style.BackColor = Color.Orange Then
                            ' Empty cells are written as 0.00 rather than left blank, which keeps
                            ' the columns aligned.
                            If saleentrywhopos.DataGridView1itemsale.Rows(iRow).Cells(iColumns).Value <> Nothing Then
                                worksheet.Cells(rI, cI) = saleentrywhopos.DataGridView1itemsale.Rows(iRow).Cells(iColumns).Value.ToString
                                cI = cI + 1
                            Else
                                worksheet.Cells(rI, cI) = "0.00"
                                cI = cI + 1
                            End If
                        End If
                        If readrow = 0 Then
                            If saleentrywhopos.DataGridView1itemsale.Rows(iRow).Cells(iColumns).Value <> Nothing Then
                                worksheet.Cells(rI, cI) = saleentrywhopos.DataGridView1itemsale.Rows(iRow).Cells(iColumns).Value.ToString
                                cI = cI + 1
                            Else
                                worksheet.Cells(rI, cI) = "0.00"
                                cI = cI + 1
                            End If
                        End If
                    Next

                    cI = 1
                    rI = rI + 1
                Next

                ' Turns off Excel's prompts, so SaveAs overwrites an existing SALERETAIL-<invoice
                ' number>.xlsx on the desktop without asking.
                excel.DisplayAlerts = False
                workbook.SaveAs((System.Environment.GetFolderPath(System.Environment.SpecialFolder.Desktop) + "\SALERETAIL-" & saleentry.txtinvno.Text & ".xlsx"), Type.Missing, Type.Missing, Type.Missing, Type.Missing, Type.Missing, Microsoft.Office.Interop.Excel.XlSaveAsAccessMode.xlNoChange, Type.Missing, Type.Missing, Type.Missing, Type.Missing, Type.Missing)

                MessageBox.Show("Export Successfull-> SALE RETAIL")
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            Finally
                ' Runs whether or not the export failed, so the Excel instance started above is
                ' always told to quit.
                excel.Quit()
                workbook = Nothing
                excel = Nothing
            End Try
        End If
    End Sub


    ''' <summary>
    ''' Copies each new selection back to the sale entry form, which is the value read again on the
    ''' next load.
    ''' </summary>
    Private Sub cmbinvformat_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbinvformat.SelectedIndexChanged
        saleentrywho.cmbinvformat.Text = cmbinvformat.Text

    End Sub
End Class
