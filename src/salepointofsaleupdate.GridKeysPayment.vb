' Adds two grid handlers to the point-of-sale update form. Pressing F3 on DataGridView1 exports it
' to an Excel workbook on the desktop. Button15 fills DataGridView1registrationrpt with sale
' entries for one invoice mode and date range, keeps a running net total in txtnetamt, and then
' calls the form's payment total and mode amount routines. Button13 opens the print setup form as
' an owned window.
Option Explicit On
Imports System.Security.Cryptography
Imports softwizserialno.SwSerialCode
Imports System.Data
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports System.Security.Cryptography.X509Certificates
Imports System.Net.Security


Partial Public Class salepointofsaleupdate
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lower date bound for the Button15 query; DateTimePicker1end gives the upper bound.
    ''' </summary>
    Friend WithEvents DateTimePicker1start As System.Windows.Forms.DateTimePicker
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    ''' <summary>
    ''' Its text is the invoice mode that filters the Button15 query.
    ''' </summary>
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Export writes only the columns whose cell in grid row 0 is orange. If no cell in that row is
    ''' orange, it writes every column. For example, with five columns and only columns 1 and 3
    ''' orange in row 0, their headers go to A1 and B1, and each grid row fills columns A and B.
    ''' </summary>
    Private Sub DataGridView1_KeyDown1(sender As Object, e As KeyEventArgs) Handles DataGridView1.KeyDown
        If e.KeyCode = Keys.F3 Then
            ' This row is appended before export, so the grid always has a first row for the
            ' colour checks below, and it comes out as the last exported row. It is removed again
            ' after the export.
            Dim labelRow As Integer = DataGridView1.Rows.Add(Label4.Text, Label6.Text)
            Dim ObjExcel As New Microsoft.Office.Interop.Excel.Application  'creating new instance of excel
            Dim Workbook As Microsoft.Office.Interop.Excel._Workbook
            Dim Worksheet As Microsoft.Office.Interop.Excel._Worksheet
            Workbook = ObjExcel.Workbooks.Add
            Worksheet = Nothing
            Try
                Worksheet = CType(Workbook.ActiveSheet, Microsoft.Office.Interop.Excel._Worksheet) 'casting, since return type of the Workbook.activeSheet is object
                Dim rowno As Integer
                Worksheet.Name = "ExportedFromDatGrid"
                rowno = 1
                Dim colno As Integer
                colno = 1
                Dim k As Integer
                k = 0
                ' Sets k to 1 when any cell in row 0 is orange, which switches the export from all
                ' columns to the orange columns only.
                For col = 0 To DataGridView1.Columns.Count - 1
                    If DataGridView1.Rows(0).Cells(col).Style.BackColor = Color.Orange Then
                        k = 1
                    End If
                Next

                ' The header goes in sheet row 1, and colno advances once for each exported column
                ' so headers stay packed from column A.
                For col = 0 To DataGridView1.Columns.Count - 1
                    If DataGridView1.Rows(0).Cells(col).Style.BackColor = Color.Orange Then
                        If (rowno = 1) Then
                            Worksheet.Cells(rowno, colno) = DataGridView1.Columns(col).HeaderText
                        End If
                        colno += 1
                    End If
                    If k = 0 Then
                        If rowno = 1 Then
                            Worksheet.Cells(rowno, colno) = DataGridView1.Columns(col).HeaderText
                        End If
                        colno += 1
                    End If
                Next
                colno = 1
                rowno = rowno + 1
                For row = 0 To DataGridView1.Rows.Count - 1
                    For col = 0 To DataGridView1.Columns.Count - 1
                        ' The column test always reads row 0, so the colouring of later rows has
                        ' no effect on which cells are exported.
                        If DataGridView1.Rows(0).Cells(col).Style.BackColor = Color.Orange Then
                            ' A value that compares equal to Nothing is written as the text "0.00"
                            ' rather than left blank.
                            If DataGridView1.Rows(row).Cells(col).Value <> Nothing Then
                                Worksheet.Cells(rowno, colno) = DataGridView1.Rows(row).Cells(col).Value.ToString()
                                colno += 1
                            Else
                                Worksheet.Cells(rowno, colno) = "0.00"
                                colno += 1
                            End If
                        End If
                        If k = 0 Then
                            If DataGridView1.Rows(row).Cells(col).Value <> Nothing Then
                                Worksheet.Cells(rowno, colno) = DataGridView1.Rows(row).Cells(col).Value.ToString()
                                colno += 1
                            Else
                                Worksheet.Cells(rowno, colno) = "0.00"
                                colno += 1
                            End If
                        End If

                    Next
                    colno = 1 'after one row all the columns then make it to first column.
                    rowno = rowno + 1
                Next
                ' Saves to a fixed name on the current user's desktop. A failure here goes to the
                ' Catch block, and Finally still quits Excel and removes the appended row.
                Workbook.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\TOTAL REC_REPORT.xlsx")
                MessageBox.Show("Export Successfull-> Total Rec REPORT")
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            Finally
                ObjExcel.Quit()
                DataGridView1.Rows.RemoveAt(labelRow)
                Workbook = Nothing
                ObjExcel = Nothing
            End Try

        End If
    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        Try
            txtnetamt.Text = 0
            DataGridView1registrationrpt.Rows.Clear()
            ' invmode is bound as a positional OleDb parameter, while the two dates are placed
            ' inline as #MM-dd-yyyy# date literals. Rows come newest entry number first.
            cmd = New OleDb.OleDbCommand("select invdate,entryno,netamt,accountname,entryno,mobileno,address1,address2,0,invmode,cashreceiveamt,otherreceiveamt,otherrectype from saleentrywho where invmode=? and invdate between #" + DateTimePicker1start.Value.ToString("MM-dd-yyyy") + "# and #" + DateTimePicker1end.Value.ToString("MM-dd-yyyy") + "# order by entryno desc", cnt)
            cmd.Parameters.AddWithValue("@invmode", ComboBox1.Text)
            reader = cmd.ExecuteReader
            While (reader.Read())
                ' Grid column 6 joins address1 and address2 as "address1 , address2".
                DataGridView1registrationrpt.Rows.Add(reader(0), reader(1), reader(2), reader(3), reader(4), reader(5), reader(6) & " , " & reader(7), reader(8), reader(9), reader(10), reader(11), reader(12))
                ' Running total of netamt, rounded to two places on each step. For example, 100.5
                ' followed by 20.25 gives 120.75.
                txtnetamt.Text = Math.Round(Val(txtnetamt.Text) + reader(2), 2)
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' cmd and reader are not declared in this method, so the reader is closed here as
            ' well, so it is closed after an exception too.
            If reader IsNot Nothing Then reader.Close()
        End Try
        ' A row with a selected cell in columns 0 to 4 is shown gray with white text. Every other
        ' row is reset to white with black text.
        For a As Integer = 0 To DataGridView1registrationrpt.Rows.Count - 1
            If DataGridView1registrationrpt.Rows(a).Cells(0).Selected = True Or DataGridView1registrationrpt.Rows(a).Cells(1).Selected = True Or DataGridView1registrationrpt.Rows(a).Cells(2).Selected = True Or DataGridView1registrationrpt.Rows(a).Cells(3).Selected = True Or DataGridView1registrationrpt.Rows(a).Cells(4).Selected = True Then
                DataGridView1registrationrpt.Rows(a).DefaultCellStyle.BackColor = Color.Gray
                DataGridView1registrationrpt.Rows(a).DefaultCellStyle.ForeColor = Color.White
            Else
                DataGridView1registrationrpt.Rows(a).DefaultCellStyle.BackColor = Color.White
                DataGridView1registrationrpt.Rows(a).DefaultCellStyle.ForeColor = Color.Black
            End If
        Next
        paymentdetailstotal()
        invmodeamtshow()
        DataGridView1registrationrpt.Select()
    End Sub

    Private Sub Button8_KeyDown(sender As Object, e As KeyEventArgs) Handles Button8.KeyDown

    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        ' Making the setup form owned by this form keeps it above this form and ties its
        ' minimizing and closing to this form. It then opens without blocking.
        AddOwnedForm(My.Forms.accountworkprintsetup)
        My.Forms.accountworkprintsetup.Show()
    End Sub

End Class
