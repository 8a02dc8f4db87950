' Declares one part of a Windows Forms form class and holds only fields: control references for
' data grid text columns, labels, two combo boxes, a check box and a text box, plus private text
' and decimal working values. Nothing shown creates, places or reads any of them. So every control
' field stays Nothing, and every decimal stays zero, until some method of the class assigns it.
' The DesignerGenerated attribute marks the class as managed by the Windows Forms designer.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class estimateoutwhosalepos
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each column field is declared WithEvents, so a method whose Handles clause names it is wired
    ''' to whatever column object the field currently holds. Assigning a new column to the field
    ''' moves those handlers to the new object.
    ''' </summary>
    Friend WithEvents Column42 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column43 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column45 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column46 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column47 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column38 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Controls declared Friend can be reached from any code in the same assembly, not only from
    ''' this form.
    ''' </summary>
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents cmbsalesman As System.Windows.Forms.ComboBox
    Friend WithEvents lblactualrate As System.Windows.Forms.Label
    Friend WithEvents cmbgodownbranchname As System.Windows.Forms.ComboBox
    Friend WithEvents chkgodownbranch As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Fields from here on use short type names, which compile only because System.Windows.Forms is
    ''' imported at file or project level. They are the same types as the fully qualified
    ''' declarations above.
    ''' </summary>
    Friend WithEvents Column8 As DataGridViewTextBoxColumn
    Friend WithEvents Column9 As DataGridViewTextBoxColumn
    Friend WithEvents Column10 As DataGridViewTextBoxColumn
    Friend WithEvents Column11 As DataGridViewTextBoxColumn
    Friend WithEvents Column13 As DataGridViewTextBoxColumn
    Friend WithEvents Column14 As DataGridViewTextBoxColumn
    Friend WithEvents Column15 As DataGridViewTextBoxColumn
    Friend WithEvents Column16 As DataGridViewTextBoxColumn
    Friend WithEvents Column17 As DataGridViewTextBoxColumn
    Friend WithEvents Column24 As DataGridViewTextBoxColumn
    Friend WithEvents Column25 As DataGridViewTextBoxColumn
    Friend WithEvents Column26 As DataGridViewTextBoxColumn
    Friend WithEvents Column27 As DataGridViewTextBoxColumn
    Friend WithEvents Column1 As DataGridViewTextBoxColumn
    Friend WithEvents Column2 As DataGridViewTextBoxColumn
    Friend WithEvents Column18 As DataGridViewTextBoxColumn
    Friend WithEvents Column20 As DataGridViewTextBoxColumn
    Friend WithEvents Column36 As DataGridViewTextBoxColumn
    Friend WithEvents Column37 As DataGridViewTextBoxColumn
    Friend WithEvents Column48 As DataGridViewTextBoxColumn
    Friend WithEvents Column49 As DataGridViewTextBoxColumn
    Friend WithEvents Column50 As DataGridViewTextBoxColumn
    Friend WithEvents txtnotesbill As TextBox
    Friend WithEvents Label126 As Label
    Friend WithEvents Label127 As Label
    Friend WithEvents Label2 As Label

#Region " Fields "

    ''' <summary>
    ''' These string fields start as Nothing. In Visual Basic, comparing one of them with = treats
    ''' Nothing as equal to an empty string, but calling a String method on it before assignment
    ''' throws NullReferenceException.
    ''' </summary>
    Private billformatname As String
    Private pathname As String
    Private scrollexp As String
    Private softwaretype As String
    Private likeproduct As String
    Private negativeqtysetup As String
    Private stopcursor As String
    Private salesmanshowhide As String

    ''' <summary>
    ''' Decimal values start at zero and add in base ten, so 0.1D + 0.2D is exactly 0.3D, where
    ''' Double would give 0.30000000000000004.
    ''' </summary>
    Private roundoff As Decimal
    Private netrnd As Decimal
    Private netamount As Decimal
    Private netamtfinal As Decimal
    Private itemamt As Decimal
    Private totalamtreturn As Decimal
    Private totaltaxreturn As Decimal
    Private totaldisreturn As Decimal
    Private netamtreturn As Decimal
    Private saleratemaster As Decimal
    Private disamtmid As Decimal
    Private taxableamtmid As Decimal
    Private taxamtmid As Decimal

    ''' <summary>
    ''' Being Decimal rather than Integer, these fields can hold fractional values such as 2.5 as
    ''' well as whole counts. Nothing here limits them to integers.
    ''' </summary>
    Private pointofsaleserial As Decimal
    Private realstock As Decimal

    Private disamt1 As Decimal
    Private netsalerate1 As Decimal
    Private salerateitem As Decimal
    Private freeqty As Decimal
    Private casebox As Decimal
    Private opdr As Decimal
    Private opcr As Decimal
    Private balance As Decimal
    Private cramt As Decimal
    Private dramt As Decimal
    ''' <summary>
    ''' Like the other decimals, these start at zero, so a comparison of them with zero holds until
    ''' a method assigns a value.
    ''' </summary>
    Private erroshow As Decimal
    Private batchshow As Decimal
    Private incusiverate As Decimal

#End Region

End Class
