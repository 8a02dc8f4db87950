Partial Class purreport
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtcramt As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txttotalamt As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1registrationrpt As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txttotaladj As System.Windows.Forms.TextBox
    Friend WithEvents txttotaltax As System.Windows.Forms.TextBox
    Friend WithEvents txttotaldis As System.Windows.Forms.TextBox
    Friend WithEvents chkdebitnote As System.Windows.Forms.CheckBox
    Friend WithEvents chkpur As System.Windows.Forms.CheckBox
    Friend WithEvents txtnetsaletotal As System.Windows.Forms.TextBox
    Friend WithEvents txtcnround As System.Windows.Forms.TextBox
    Friend WithEvents txtcnfrieght As System.Windows.Forms.TextBox
    Friend WithEvents txtcnadjamt As System.Windows.Forms.TextBox
    Friend WithEvents txtcntaxamt As System.Windows.Forms.TextBox
    Friend WithEvents txtcndisamt As System.Windows.Forms.TextBox
    Friend WithEvents txtcnamt As System.Windows.Forms.TextBox
    Friend WithEvents txtcnnetamt As System.Windows.Forms.TextBox
    Friend WithEvents txtround As System.Windows.Forms.TextBox
    Friend WithEvents txtfrieght As System.Windows.Forms.TextBox
    Friend WithEvents chkestpur As System.Windows.Forms.CheckBox
    Friend WithEvents DateTimePicker1to As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1from As System.Windows.Forms.DateTimePicker
End Class
