Partial Public Class testreportquicknew

    ''' <summary>
    ''' Opens the result entry for the test in the current row of DataGridView1selecttest: its
    ''' parameters load into DataGridView1result through ComboBox1 (by the patient's gender).
    ''' </summary>
    Sub findreportopen()
        If DataGridView1selecttest.CurrentRow Is Nothing Then Exit Sub
        txttestname.Text = "" & DataGridView1selecttest.CurrentRow.Cells(0).Value
        ComboBox1.Text = txttestname.Text
        ComboBox1_SelectedIndexChanged(ComboBox1, EventArgs.Empty)
    End Sub

End Class
