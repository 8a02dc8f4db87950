' Shows 22 fixed, numbered test headings in a grid, and on Button1 replaces every row of the
' testheadingbame table with them. Loading fills the grid, Button1 writes it through cmd and cnt,
' which this class does not declare, and cnt must be open before ExecuteNonQuery. Button2 closes
' the form.
Imports System.Data.OleDb
Public Class testheadingdefult
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()

    End Sub

    Private Sub testheadingdefult_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Cell 0 holds the sequence number and cell 1 the heading name, and Button1_Click reads
        ' them back by these same indexes.
        Me.DataGridView1username.Rows.Add(1, "Antibody Tests")
        Me.DataGridView1username.Rows.Add(2, "Biochemistry")
        Me.DataGridView1username.Rows.Add(3, "Examination Of Body Fluid")
        Me.DataGridView1username.Rows.Add(4, "Cardiac Marker")
        Me.DataGridView1username.Rows.Add(5, "Clinical Pathology")
        Me.DataGridView1username.Rows.Add(6, "Coagulation Studies")
        Me.DataGridView1username.Rows.Add(7, "Cytology")
        Me.DataGridView1username.Rows.Add(8, "Endocrinology")
        Me.DataGridView1username.Rows.Add(9, "Histopathology")
        Me.DataGridView1username.Rows.Add(10, "Haematology_CellCounter")
        Me.DataGridView1username.Rows.Add(11, "Histopathology I")
        Me.DataGridView1username.Rows.Add(12, "Haematology")
        Me.DataGridView1username.Rows.Add(13, "Immunoturbidimetric Assays")
        Me.DataGridView1username.Rows.Add(14, "Microbiology I (C/S)")
        Me.DataGridView1username.Rows.Add(15, "Microbiology")
        Me.DataGridView1username.Rows.Add(16, "Special Test")
        Me.DataGridView1username.Rows.Add(17, "Prenatal Examination")
        Me.DataGridView1username.Rows.Add(18, "Serology Report")
        Me.DataGridView1username.Rows.Add(19, "Serology")
        Me.DataGridView1username.Rows.Add(20, "Tumour Marker")
        Me.DataGridView1username.Rows.Add(21, "Drug Analysis Report")
        Me.DataGridView1username.Rows.Add(22, "Widal")
        ' Disabling the grid blocks edits, so what Button1 saves is the list set here.
        Me.DataGridView1username.Enabled = False
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Clearing the table first makes the save a replacement rather than an append. With no
        ' transaction, a failed insert leaves the table partly filled.
        cmd = New OleDb.OleDbCommand("delete * from testheadingbame ", cnt)
        cmd.ExecuteNonQuery()
        For i As Integer = 0 To DataGridView1username.Rows.Count - 1
            ' OleDb binds ? placeholders by position, not name, so the parameters must be added in
            ' column order: number, then heading.
            cmd = New OleDb.OleDbCommand("insert into testheadingbame values(?,?)", cnt)
            cmd.Parameters.AddWithValue("@sno", DataGridView1username.Rows(i).Cells(0).Value)
            cmd.Parameters.AddWithValue("@headingname", DataGridView1username.Rows(i).Cells(1).Value)
            cmd.ExecuteNonQuery()

        Next

    End Sub
End Class
