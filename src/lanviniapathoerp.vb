' Declares the designer half of a Windows Forms window: its constructor, its disposal logic and
' the control fields that event handlers bind to. Construction runs InitializeComponent first, so
' the control fields below are usable only after New returns. Disposal frees the designer's
' component container before passing control to the base Form. The WithEvents fields let Handles
' clauses attach to buttons, a combo box, labels, a text box and many menu items.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports System.Threading
Imports System.ApplicationException
Imports System.Runtime.InteropServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class lanviniapathoerp
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must stay the first statement. Code added after it can rely on the
    ''' controls existing, while code placed before it would find every WithEvents field still
    ''' Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes the base Form release its handle and child controls even if
        ' disposing the component container throws.
        Try
            ' Components are released only on an explicit Dispose call (disposing True), not
            ' during finalization. The Nothing check covers a form that never created a container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods declared with Handles on these fields receive the controls' events,
    ''' and assigning a new object to a field moves those handlers to it.
    ''' </summary>
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents cmbversion As System.Windows.Forms.ComboBox
    Friend WithEvents VersionAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ErrorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblsoftwarecodeopen As System.Windows.Forms.Label
    Friend WithEvents VideoLinkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportColouArrowHLMarkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents UserReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PathoTestDublicateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DoctorReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DoctorAndTestWiseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SingleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PersonWiseAndTestWiseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CommissionRateSetupDoctorTestLabToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BatchWiseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GoldToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WhatsAppAtToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Despite the lbl prefix this field is a TextBox, not a Label, so the user can edit its Text
    ''' unless it is made read-only.
    ''' </summary>
    Friend WithEvents lblproviderdetails As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents DirectTestReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpForWorkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label26dataname As System.Windows.Forms.Label
    Friend WithEvents MultiDeletingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblwebsite As System.Windows.Forms.Label
    Friend WithEvents lbllabregno As System.Windows.Forms.Label
    Friend WithEvents SampleBarcodeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TestMethodDeleteAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RefreshToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
