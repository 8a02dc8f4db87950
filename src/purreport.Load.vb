' On load, hides the optional panels and grids, ticks the three purchase checkboxes, copies the
' company name and runs today's purchase report.
Partial Public Class purreport
    Inherits System.Windows.Forms.Form

    Private Sub salereport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        cmbinvmode.Enabled = False
        datagrideview1itemname.Hide()
        chkpur.Checked = True
        chkdebitnote.Checked = True
        chkestpur.Checked = True
        RichTextBox1.Hide()

        GroupBox4.Hide()
        GroupBox2.Hide()
        GroupBox3.Hide()
        DataGridView1registrationrpt.Hide()

        TextBox1.Text = homepage.Labelcompany.Text

        ' Focuses the start date picker so the user can change the range at once.
        DateTimePicker1from.Select()

        Call purchasereporttoday()
    End Sub

End Class
