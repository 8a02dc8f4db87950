' Declares the designer-generated Windows Forms form class, with the menu items, two date pickers,
' labels, picture box, group box and check box the rest of this partial class uses, plus four
' private strings.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class accountwork
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets methods in any part of this partial class handle the control's events
    ''' through Handles clauses, and assigning a new object to the field moves those handlers to it.
    ''' </summary>
    Friend WithEvents FinencialYearDateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Nothing here links these two date pickers, so any check that one date follows the other must
    ''' happen where their values are read.
    ''' </summary>
    Friend WithEvents DateTimePicker1endfinan As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker4startfinan As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents lblfinancialdayas As System.Windows.Forms.Label
    Friend WithEvents ManufacToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetupToolToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuickAccountingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem23 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItemWiseAndDateWisePurStockToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JmsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaleRetailsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Remarks0AutoBlankToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewOfAccountToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProfitAndLossAcToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewSendToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WhatssAppApiDownloadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WhatssAppApplicationDownloadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StockCurrentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SeriesWiseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents chkprintdirect As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' These private strings are shared by all parts of this partial class and stay Nothing until
    ''' some code assigns them.
    ''' </summary>
    Private billformatname As String
    Private pathname As String
    Private scrollexp As String
    Private softwaretype As String
End Class
