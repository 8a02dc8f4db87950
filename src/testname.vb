' Declares the controls, dialogs and grid columns of a Windows Forms window as fields of the
' partial testname form, plus two private fields shared with the form's other partial parts. The
' constructor calls InitializeComponent before anything else. Dispose releases the components
' container when disposing managed state and then always hands off to the base Form, even if that
' release throws.
Imports System.Drawing.Drawing2D
Imports System.ComponentModel
Imports System.Drawing.Imaging
Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class testname
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these are WithEvents fields, any Handles clause elsewhere in the class attaches to
    ''' whatever control is assigned here. Assigning a new instance detaches the handlers from the
    ''' old one, and a field left as Nothing raises no events.
    ''' </summary>
    Friend WithEvents cmbtestheadingedit As ComboBox
    Friend WithEvents DataGridView1testnormalvalue As DataGridView
    Friend WithEvents DataGridView1normalvalueedit As DataGridView
    Friend WithEvents Button7 As Button
    Friend WithEvents Label11 As Label
    Friend WithEvents productpic As PictureBox
    Friend WithEvents SaveFileDialog1 As SaveFileDialog
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents FolderBrowserDialog1 As FolderBrowserDialog
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Button8 As Button
    Friend WithEvents Label12 As Label
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents Button9 As Button
    Friend WithEvents Button10 As Button
    Friend WithEvents Label14 As Label
    Friend WithEvents chkbold As CheckBox
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents txtremarks As RichTextBox
    Friend WithEvents txtremarksedit As RichTextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents cmbunitname As ComboBox
    Friend WithEvents cmbupperrange As ComboBox
    Friend WithEvents cmblowerrange As ComboBox
    Friend WithEvents cmbnormalrange As ComboBox
    Friend WithEvents cmbparameter As ComboBox
    Friend WithEvents Button11 As Button
    Friend WithEvents Button12 As Button
    Friend WithEvents Label15 As Label
    Friend WithEvents TextBox3 As TextBox
    Friend WithEvents TextBox7 As TextBox
    Friend WithEvents TextBox6 As TextBox
    Friend WithEvents TextBox5 As TextBox
    Friend WithEvents TextBox4 As TextBox
    Friend WithEvents TextBox8 As TextBox
    Friend WithEvents Button13 As Button
    Friend WithEvents TabPage4 As TabPage
    Friend WithEvents ComboBox2 As ComboBox
    Friend WithEvents Label26 As Label
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents Label23 As Label
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents Button16 As Button
    Friend WithEvents Button15 As Button
    Friend WithEvents Button14 As Button
    Friend WithEvents TextBox9 As TextBox
    ''' <summary>
    ''' Cells in a DataGridViewButtonColumn draw as buttons, but clicks surface through the owning
    ''' grid's cell events rather than through an event on the column object.
    ''' </summary>
    Friend WithEvents Column20 As DataGridViewButtonColumn
    Friend WithEvents Column22 As DataGridViewTextBoxColumn
    Friend WithEvents Column21 As DataGridViewTextBoxColumn
    Friend WithEvents ComboBox3 As ComboBox
    Friend WithEvents TextBox10 As TextBox
    Friend WithEvents ComboBox4 As ComboBox
    Friend WithEvents Label27 As Label
    Friend WithEvents CheckBox2 As CheckBox
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents Column3 As DataGridViewTextBoxColumn
    Friend WithEvents Column5 As DataGridViewTextBoxColumn
    Friend WithEvents Column4 As DataGridViewTextBoxColumn
    Friend WithEvents Column8 As DataGridViewTextBoxColumn
    Friend WithEvents Column9 As DataGridViewTextBoxColumn
    Friend WithEvents Column13 As DataGridViewTextBoxColumn
    Friend WithEvents Column14 As DataGridViewTextBoxColumn
    Friend WithEvents Column16 As DataGridViewTextBoxColumn
    Friend WithEvents Column17 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents Column7 As DataGridViewTextBoxColumn
    Friend WithEvents Column6 As DataGridViewTextBoxColumn
    Friend WithEvents Column10 As DataGridViewTextBoxColumn
    Friend WithEvents Column11 As DataGridViewTextBoxColumn
    Friend WithEvents Column12 As DataGridViewTextBoxColumn
    Friend WithEvents Column15 As DataGridViewTextBoxColumn
    Friend WithEvents Column18 As DataGridViewTextBoxColumn
    Friend WithEvents Column19 As DataGridViewTextBoxColumn
    Friend WithEvents Label30 As Label
    Friend WithEvents Label29 As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents CheckBox3 As CheckBox
    Friend WithEvents Column1 As DataGridViewTextBoxColumn
    Friend WithEvents Column2 As DataGridViewTextBoxColumn

    ''' <summary>
    ''' Dim at class level makes these private instance fields visible to every partial part of
    ''' testname. pathname starts as Nothing and testcode starts as 0 until code assigns them, so
    ''' readers must tolerate those defaults.
    ''' </summary>
    Dim pathname As String
    Dim testcode As Integer

    ''' <summary>
    ''' The designer attribute only keeps the debugger from stepping into this routine. The
    ''' WithEvents fields stay Nothing until they are assigned, so code reading them needs this call
    ''' to have run first.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally guarantees that MyBase.Dispose runs even when disposing the container raises
        ' an exception, so the Form's own handle and resources are still released.
        Try
            ' When disposing is False the call comes from finalization, and other managed objects
            ' must not be touched. The Nothing check covers a form whose container was never
            ' created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The original disposing flag is passed through so the base Form follows the same
            ' managed-or-finalizer path as this override.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
