Imports System.Data.OleDb
Partial Public Class ipdadmitreport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The reg no list holds the patients still admitted (a service row not discharged), for the
    ''' single-patient report on Enter.
    ''' </summary>
    Private Sub ipdadmitreport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            cmd = New OleDbCommand("select distinct regnoipd from ipdservice where dischargeyesno=" & 0 & " order by regnoipd asc", cnt)
            reader = cmd.ExecuteReader
            While reader.Read
                ComboBox1.Items.Add(reader(0))
            End While
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ComboBox1.Select()
    End Sub

    ''' <summary>
    ''' Print: reporta is emptied and holds the grid's rows (r4-r14 cells 0 to 10, r16 the dues,
    ''' r17 the IPD no) under the company header, then printshow shows "ipdadmitreport".
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            cmd = New OleDbCommand("delete from reporta", cnt)
            cmd.ExecuteNonQuery()
            For i As Integer = 0 To DataGridView1registrationrpt.Rows.Count() - 1
                cmd = New OleDbCommand("insert into reporta(r1,r2,r3,r4,r5,r6,r7,r8,r9,r10,r11,r12,r13,r14,r16,r17,r18,r19,r20,r21,r22) values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", cnt)
                cmd.Parameters.AddWithValue("?", homepage.Labelcompany.Text)
                cmd.Parameters.AddWithValue("?", homepage.Labeladd1.Text)
                cmd.Parameters.AddWithValue("?", homepage.Labeladd2.Text)
                For c As Integer = 0 To 12
                    cmd.Parameters.AddWithValue("?", "" & DataGridView1registrationrpt.Rows(i).Cells(c).Value)
                Next
                cmd.Parameters.AddWithValue("?", homepage.lblemailid.Text)
                cmd.Parameters.AddWithValue("?", homepage.lblwebsite.Text)
                cmd.Parameters.AddWithValue("?", homepage.lblregno.Text)
                cmd.Parameters.AddWithValue("?", homepage.lblmobileno1.Text)
                cmd.Parameters.AddWithValue("?", txtamounttotal.Text)
                cmd.ExecuteNonQuery()
            Next
            printshow.Label1printshow.Text = "ipdadmitreport"
            Me.AddOwnedForm(printshow)
            printshow.Show()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Excel: the grid's headers and rows go to IPD_ADMIT_REPORT.xlsx on the Desktop.
    ''' </summary>
    Private Sub btnok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnok.Click
        Dim EXCEL As New Microsoft.Office.Interop.Excel.ApplicationClass
        Dim BOOK As Microsoft.Office.Interop.Excel._Workbook = EXCEL.Workbooks.Add(Type.Missing)
        Dim SHEET As Microsoft.Office.Interop.Excel._Worksheet = Nothing
        Try
            SHEET = BOOK.ActiveSheet
            SHEET.Name = "ExportedFromDatGrid"
            For c As Integer = 0 To DataGridView1registrationrpt.Columns.Count() - 1
                SHEET.Cells(1, c + 1) = DataGridView1registrationrpt.Columns(c).HeaderText
            Next
            For i As Integer = 0 To DataGridView1registrationrpt.Rows.Count() - 1
                For c As Integer = 0 To DataGridView1registrationrpt.Columns.Count() - 1
                    SHEET.Cells(i + 2, c + 1) = "" & DataGridView1registrationrpt.Rows(i).Cells(c).Value
                Next
            Next
            BOOK.SaveAs(Environment.GetFolderPath(Environment.SpecialFolder.Desktop) + "\IPD_ADMIT_REPORT.xlsx")
            MessageBox.Show("Export Successfull-> IPD ADMIT REPORT")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            EXCEL.Quit()
            BOOK = Nothing
            EXCEL = Nothing
        End Try
    End Sub

End Class
