Partial Class registrationoldnouse
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtremarksedit As System.Windows.Forms.RichTextBox
    Friend WithEvents txtageedit As System.Windows.Forms.TextBox
    Friend WithEvents txtweightedit As System.Windows.Forms.TextBox
    Friend WithEvents Cmboccupationedit As System.Windows.Forms.ComboBox
    Friend WithEvents txtheightedit As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents txtmob1edit As System.Windows.Forms.TextBox
    Friend WithEvents txtstateedit As System.Windows.Forms.TextBox
    Friend WithEvents txtcityedit As System.Windows.Forms.TextBox
    Friend WithEvents txtaddressedit2 As System.Windows.Forms.TextBox
    Friend WithEvents txtaddressedit1 As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents txtnameofrelationedit As System.Windows.Forms.TextBox
    Friend WithEvents cmbselectrelectionedit As System.Windows.Forms.ComboBox
    Friend WithEvents txtnameedit As System.Windows.Forms.TextBox
    Friend WithEvents cmbcategoryofpatientedit As System.Windows.Forms.ComboBox
    Friend WithEvents cmbrefedit As System.Windows.Forms.ComboBox
    Friend WithEvents txtregidedit As System.Windows.Forms.TextBox
    Friend WithEvents CMBgroupedit As System.Windows.Forms.ComboBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents txtpaidfee As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtrefroomno As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents cmbpatientmobnoedit As System.Windows.Forms.ComboBox
    Friend WithEvents txtrefroomnoedit As System.Windows.Forms.TextBox
    Friend WithEvents txtpaidfeeedit As System.Windows.Forms.TextBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
End Class
