<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class accountworkprintsetup
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtcompanymobno As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtcompanydlno As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtcompanyemail As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtcompanyadd2 As System.Windows.Forms.TextBox
    Friend WithEvents txtcompanyadd1 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtcompanywebsite As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtcompanygstno As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtcompanyfoodlno As System.Windows.Forms.TextBox
    Friend WithEvents txtcompanyname As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents btncencelroom As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtcompanyfont As System.Windows.Forms.TextBox
    Friend WithEvents txtcompanyfoodfont As System.Windows.Forms.TextBox
    Friend WithEvents txtcompanygstfont As System.Windows.Forms.TextBox
    Friend WithEvents txtcompanywebsitefont As System.Windows.Forms.TextBox
    Friend WithEvents txtcompanymobfont As System.Windows.Forms.TextBox
    Friend WithEvents txtcompanydlnofont As System.Windows.Forms.TextBox
    Friend WithEvents txtcompanyemailfont As System.Windows.Forms.TextBox
    Friend WithEvents txtcompanyadd2fornt As System.Windows.Forms.TextBox
    Friend WithEvents txtcompanyadd1font As System.Windows.Forms.TextBox
    Friend WithEvents txtcompanyleftright As System.Windows.Forms.TextBox
    Friend WithEvents txtcompanyfoodleftright As System.Windows.Forms.TextBox
    Friend WithEvents txtcompanygstleftright As System.Windows.Forms.TextBox
    Friend WithEvents txtcompanywebsiteleftright As System.Windows.Forms.TextBox
    Friend WithEvents txtcompanymobleftright As System.Windows.Forms.TextBox
    Friend WithEvents txtcompanydlnoleftright As System.Windows.Forms.TextBox
    Friend WithEvents txtcompanyemailleftright As System.Windows.Forms.TextBox
    Friend WithEvents txtcompanyadd2leftright As System.Windows.Forms.TextBox
    Friend WithEvents txtcompanyadd1leftright As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtcompanyupdown As System.Windows.Forms.TextBox
    Friend WithEvents txtcompanyfoodupdown As System.Windows.Forms.TextBox
    Friend WithEvents txtcompanygstnoupdown As System.Windows.Forms.TextBox
    Friend WithEvents txtcompanywebsiteupdown As System.Windows.Forms.TextBox
    Friend WithEvents txtcompanymobupdown As System.Windows.Forms.TextBox
    Friend WithEvents txtcompanydlnoupdown As System.Windows.Forms.TextBox
    Friend WithEvents txtcompanyemailupdown As System.Windows.Forms.TextBox
    Friend WithEvents txtcompanyadd2updown As System.Windows.Forms.TextBox
    Friend WithEvents txtcompanyadd1updown As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtcompanyonoff As System.Windows.Forms.TextBox
    Friend WithEvents txtcompanyfoodnoff As System.Windows.Forms.TextBox
    Friend WithEvents txtcompanygstonoff As System.Windows.Forms.TextBox
    Friend WithEvents txtcompanywebsiteonoff As System.Windows.Forms.TextBox
    Friend WithEvents txtcompanymoboonoff As System.Windows.Forms.TextBox
    Friend WithEvents txtcompanydlnoonoff As System.Windows.Forms.TextBox
    Friend WithEvents txtcompanyemailonoff As System.Windows.Forms.TextBox
    Friend WithEvents txtcompanyadd2onoff As System.Windows.Forms.TextBox
    Friend WithEvents txtcompanyadd1onoff As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtprintheadonoff As System.Windows.Forms.TextBox
    Friend WithEvents txtprintheadupdown As System.Windows.Forms.TextBox
    Friend WithEvents txtprintheadmargine As System.Windows.Forms.TextBox
    Friend WithEvents txtprintheadfont As System.Windows.Forms.TextBox
    Friend WithEvents txtprintheading As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtline1onoff As System.Windows.Forms.TextBox
    Friend WithEvents txtline1updown As System.Windows.Forms.TextBox
    Friend WithEvents txtline1leftright As System.Windows.Forms.TextBox
    Friend WithEvents txtline1font As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtline1 As System.Windows.Forms.TextBox
    Friend WithEvents txtline2onoff As System.Windows.Forms.TextBox
    Friend WithEvents txtline2updown As System.Windows.Forms.TextBox
    Friend WithEvents txtline2leftright As System.Windows.Forms.TextBox
    Friend WithEvents txtline2font As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtline2 As System.Windows.Forms.TextBox
    Friend WithEvents txtline3onoff As System.Windows.Forms.TextBox
    Friend WithEvents txtline3updown As System.Windows.Forms.TextBox
    Friend WithEvents txtline3leftright As System.Windows.Forms.TextBox
    Friend WithEvents txtline3font As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtline3 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox1itemheadname As System.Windows.Forms.RichTextBox
    Friend WithEvents txtitemheadonoff As System.Windows.Forms.TextBox
    Friend WithEvents txtitemheadupdown As System.Windows.Forms.TextBox
    Friend WithEvents txtitemheadleftright As System.Windows.Forms.TextBox
    Friend WithEvents txtitemheaderfontsize As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents TextBox46 As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents TextBox49 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox50 As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents tortanix As System.Windows.Forms.TextBox
End Class
