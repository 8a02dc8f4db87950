' Stands in for Crystal Reports (CrystalDecisions.Windows.Forms): a viewer control that shows its report's
' name, parameters and rows in plain controls (a label and grids) and prints that same content.
Imports System.Drawing
Imports System.Windows.Forms
Imports CrystalDecisions.CrystalReports.Engine

Namespace Global.CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits UserControl

        Private source As Object
        Private report As ReportDocument
        Private ReadOnly tools As New ToolStrip()
        Private ReadOnly printbutton As New ToolStripButton("Print")
        Private ReadOnly title As New Label()
        Private ReadOnly body As New FlowLayoutPanel()

        Public Property SelectionFormula As String
        Public Property ViewTimeSelectionFormula As String
        Public Property ActiveViewIndex As Integer
        Public Property DisplayGroupTree As Boolean

        Public Sub New()
            title.Dock = DockStyle.Top
            title.Height = 28
            title.Font = New Font(Me.Font.FontFamily, 12, FontStyle.Bold)
            body.Dock = DockStyle.Fill
            body.AutoScroll = True
            body.FlowDirection = FlowDirection.TopDown
            body.WrapContents = False
            body.BackColor = Color.White
            tools.Items.Add(printbutton)
            Me.Controls.Add(body)
            Me.Controls.Add(title)
            Me.Controls.Add(tools)
            AddHandler printbutton.Click, Sub(sender As Object, e As EventArgs) PrintReport()
            AddHandler body.Resize, Sub(sender As Object, e As EventArgs) FitWidths()
        End Sub

        ' A ReportDocument (or a report class of the program); shown at once and whenever it changes.
        Public Property ReportSource As Object
            Get
                Return source
            End Get
            Set(ByVal value As Object)
                If report IsNot Nothing Then RemoveHandler report.Changed, AddressOf ReportChanged
                source = value
                report = TryCast(value, ReportDocument)
                If report IsNot Nothing Then AddHandler report.Changed, AddressOf ReportChanged
                ShowReport()
            End Set
        End Property

        ' Prints the report shown on the default printer.
        Public Sub PrintReport()
            If report IsNot Nothing Then report.PrintOut()
        End Sub

        Public Overrides Sub Refresh()
            ShowReport()
            MyBase.Refresh()
        End Sub

        Private Sub ReportChanged(ByVal sender As Object, ByVal e As EventArgs)
            If Not IsDisposed Then ShowReport()
        End Sub

        Private Sub ShowReport()
            body.SuspendLayout()
            While body.Controls.Count > 0
                body.Controls(0).Dispose()
            End While
            title.Text = If(report Is Nothing, "", report.ReportName())
            If report IsNot Nothing Then
                For Each b As ReportBlock In report.Blocks()
                    Dim caption As New Label()
                    caption.AutoSize = True
                    caption.Font = New Font(Me.Font, FontStyle.Bold)
                    caption.Text = b.Caption
                    Dim grid As New WinFormsControls.DataGridView()
                    grid.ReadOnly = True
                    grid.AllowUserToAddRows = False
                    grid.AllowUserToDeleteRows = False
                    grid.RowHeadersVisible = False
                    grid.BackgroundColor = Color.White
                    grid.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
                    grid.ColumnCount = b.Columns.Length
                    For c As Integer = 0 To b.Columns.Length - 1
                        grid.Columns(c).HeaderText = b.Columns(c)
                        grid.Columns(c).SortMode = DataGridViewColumnSortMode.NotSortable
                    Next
                    For Each r As String() In b.Rows
                        grid.Rows.Add(r)
                    Next
                    grid.Height = grid.ColumnHeadersHeight + b.Rows.Count * grid.RowTemplate.Height + 4
                    AddHandler grid.KeyDown, AddressOf PartKeyDown
                    body.Controls.Add(caption)
                    body.Controls.Add(grid)
                Next
            End If
            FitWidths()
            body.ResumeLayout()
        End Sub

        Private Sub FitWidths()
            For Each c As Control In body.Controls
                If TypeOf c Is DataGridView Then c.Width = Math.Max(100, body.ClientSize.Width - 30)
            Next
        End Sub

        ' Keys pressed in a grid reach the viewer's own KeyDown handlers.
        Private Sub PartKeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
            OnKeyDown(e)
        End Sub
    End Class

End Namespace
