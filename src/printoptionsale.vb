''' <summary>
''' Small prompt form run from TextBox1. Typing a single digit starts an action on the current sale
''' in the saleentrywho form. Pressing Enter with an empty box or the word enter shows printshow,
''' and Escape closes the form.
''' </summary>
Public Class printoptionsale
    Dim stopdirectadd1 As Decimal
    Dim billformatname As String
    ''' <summary>
    ''' Reads two settings through the shared connection cnt. It then copies the invoice format
    ''' chosen on saleentrywho into this form's combo box and focuses TextBox1 so the user can type
    ''' an option at once.
    ''' </summary>
    Private Sub printoptionsale_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Text = ""
        Try
            cmd = New OleDb.OleDbCommand("select retailstopadd1 from salessetup", cnt)
            reader = cmd.ExecuteReader
            ' Each While loop overwrites its field for every row read, so only the last row's
            ' value is kept; an empty table leaves the field unchanged.
            While reader.Read
                stopdirectadd1 = reader.Item(0)
            End While
            reader.Close()
            cmd = New OleDb.OleDbCommand("select invname from invno", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                billformatname = reader.Item(0)
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Closes the shared reader if an exception left it open, since a reader still open on
            ' cnt would block the next command on that connection.
            If reader IsNot Nothing AndAlso Not reader.IsClosed Then
                reader.Close()
            End If
        End Try
        cmbinvformat.Text = saleentrywho.cmbinvformat.Text
        TextBox1.Select()
    End Sub

    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        ' Both Escape and Enter move focus back to the registration date picker on saleentrywho
        ' before this form closes.
        If e.KeyCode = Keys.Escape Then
            saleentrywho.DATETIMEPIKERreg.Select()
            Me.Close()
        End If
        If e.KeyCode = Keys.Enter Then
            saleentrywho.DATETIMEPIKERreg.Select()
            ' Enter only opens printshow for an empty box or "enter"/"Enter"; digit options are
            ' handled in TextChanged as soon as they are typed.
            If TextBox1.Text = "" Or TextBox1.Text = "enter" Or TextBox1.Text = "Enter" Then
                Me.AddOwnedForm(printshow)
                printshow.Show()
                Me.Close()
            End If
        End If
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' Every check compares the whole text, so only a box holding exactly one of these digits
        ' starts an action; "12" starts nothing.
        If TextBox1.Text = "1" Then
            Me.AddOwnedForm(printshow)
            printshow.Show()
            printshow.lblcursorstop.Text = "SALEWHO"
            saleentrywho.DATETIMEPIKERreg.Select()
        End If

        If TextBox1.Text = "3" Then
            Me.AddOwnedForm(printshow)
            printshow.Show()
            ' Options 3 and 4 both show printshow and run its pdfconvertsetup.
            printshow.pdfconvertsetup()
        End If

        If TextBox1.Text = "2" Then
            ''CREATING EXCEL SHEET FROM DATAGRID SHOW
            Dim excel As Microsoft.Office.Interop.Excel._Application = New Microsoft.Office.Interop.Excel.ApplicationClass
            Dim workbook As Microsoft.Office.Interop.Excel._Workbook = excel.Workbooks.Add(Type.Missing)
            Dim worksheet As Microsoft.Office.Interop.Excel._Worksheet = Nothing
            Try
                worksheet = workbook.ActiveSheet
                worksheet.Name = "ExportedFromDatGrid"
                Dim r1 As Integer = 1
                Dim c1 As Integer = 1
                Dim backcolorentry As Integer = 0


                '''' ckeck for orange column
                For x = 0 To saleentrywho.DataGridView1.Columns.Count - 1
                    If saleentrywho.DataGridView1.Rows.Item(0).Cells(x).Style.BackColor = System.Drawing.Color.Orange Then
                        backcolorentry = 1
                    End If
                Next

                ''' Exporting Column Header
                For i = 0 To saleentrywho.DataGridView1.Columns.Count - 1
                    If saleentrywho.DataGridView1.Rows.Item(0).Cells(i).Style.BackColor = System.Drawing.Color.Orange Then
                        If r1 = 1 Then
                            worksheet.Cells(r1, c1) = saleentrywho.DataGridView1.Columns(i).HeaderText
                        End If
                        c1 = c1 + 1
                    End If
                    If backcolorentry = 0 Then
                        If r1 = 1 Then
                            worksheet.Cells(r1, c1) = saleentrywho.DataGridView1.Columns(i).HeaderText
                        End If
                        c1 = c1 + 1
                    End If

                Next
                ' Data starts at column 1 of row 2, under the header row.
                c1 = 1
                r1 = r1 + 1
                ''''''''''''''''' Exporting Records of Datagrid
                For xr = 0 To saleentrywho.DataGridView1.Rows.Count - 1
                    For x = 0 To saleentrywho.DataGridView1.Columns.Count - 1
                        If saleentrywho.DataGridView1.Rows.Item(0).Cells(x).Style.BackColor = System.Drawing.Color.Orange Then
                            ' Empty cells are written as "0.00" so every row fills the same
                            ' columns as the header.
                            If saleentrywho.DataGridView1.Rows.Item(xr).Cells(x).Value <> Nothing Then
                                worksheet.Cells(r1, c1) = saleentrywho.DataGridView1.Rows(xr).Cells(x).Value.ToString()
                                c1 = c1 + 1
                            Else
                                worksheet.Cells(r1, c1) = "0.00"
                                c1 = c1 + 1
                            End If
                        End If
                        If backcolorentry = 0 Then
                            If saleentrywho.DataGridView1.Rows.Item(xr).Cells(x).Value <> Nothing Then
                                worksheet.Cells(r1, c1) = saleentrywho.DataGridView1.Rows(xr).Cells(x).Value.ToString
                                c1 = c1 + 1
                            Else
                                worksheet.Cells(r1, c1) = "0.00"
                                c1 = c1 + 1
                            End If
                        End If

                    Next
                    ' Each grid row becomes one worksheet row, so three grid rows fill rows 2 to
                    ' 4.
                    c1 = 1
                    r1 = r1 + 1
                Next

                ' Turning alerts off lets SaveAs replace an existing file of the same name without
                ' a prompt.
                excel.DisplayAlerts = False
                workbook.SaveAs(System.Environment.GetFolderPath(Environment.SpecialFolder.Desktop) + "\SALEWHO-" + saleentrywho.txtinvno.Text + ".xlsx")
                MessageBox.Show("Export Successfull-> SALE WHOSALE")

            Catch ex As Exception
                MessageBox.Show(ex.Message)
            Finally
                ' Quit runs whether or not the save succeeded, so Excel is not left running after
                ' an error.
                excel.Quit()

                workbook = Nothing
                excel = Nothing
            End Try
        End If
        If TextBox1.Text = "4" Then
            Me.AddOwnedForm(printshow)
            printshow.Show()
            printshow.pdfconvertsetup()
            ' Opens a WhatsApp send address built from saleentrywho's mobile number and
            ' printshow's entry number and Label1printshow text, after pdfconvertsetup has run.
            Process.Start("https://api.whatsapp.com/send?phone=91" + "Hi%20%'" + saleentrywho.txtmobno.Text + "'&text=Hi%20%20%20'" + printshow.lblentryno.Text + "-" + printshow.Label1printshow.Text + "'%20%F0%9F%91%8B,%20%F0%9F%A5%BC%20+%20%20+%20+%20a%20+%20%F0%9F%92%8A%20+%20:%20+%20+%20%20.%20%20:%20")
        End If
    End Sub

    Private Sub cmbinvformat_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbinvformat.SelectedIndexChanged
        ' Writes the chosen format back to saleentrywho, the reverse of the copy made in Load.
        saleentrywho.cmbinvformat.Text = cmbinvformat.Text
    End Sub
End Class
