' Stands in for Crystal Reports (CrystalDecisions.CrystalReports.Engine). No .rpt layout is read or drawn:
' a report keeps the name it was loaded with, the data set it was given and its parameter values, and
' prints and exports that content as plain text.
Imports System.Collections.Generic
Imports System.Collections.Specialized
Imports System.Data
Imports System.Drawing
Imports System.Drawing.Printing
Imports CrystalDecisions.Shared

Namespace Global.CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Inherits System.ComponentModel.Component

        Private filename As String
        Private resname As String
        Private fullresname As String
        Private newgen As Boolean
        Private data As DataSet
        Private ReadOnly parameters As New OrderedDictionary(StringComparer.OrdinalIgnoreCase)
        Private ReadOnly exportopts As New ExportOptions()
        Private ReadOnly definition As New ReportDefinition()

        ' Tells a viewer showing this report that its content changed.
        Friend Event Changed As EventHandler

        Public Overridable Property ResourceName() As String
            Get
                Return resname
            End Get
            Set(ByVal value As String)
                resname = value
            End Set
        End Property

        Public Overridable Property NewGenerator() As Boolean
            Get
                Return newgen
            End Get
            Set(ByVal value As Boolean)
                newgen = value
            End Set
        End Property

        Public Overridable Property FullResourceName() As String
            Get
                Return fullresname
            End Get
            Set(ByVal value As String)
                fullresname = value
            End Set
        End Property

        Public ReadOnly Property ReportDefinition() As ReportDefinition
            Get
                Return definition
            End Get
        End Property

        Public ReadOnly Property ExportOptions() As ExportOptions
            Get
                Return exportopts
            End Get
        End Property

        ' The layout file is not read (it need not exist); the report takes its name from it.
        Public Sub Load(ByVal filename As String)
            Me.filename = filename
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        ' Unloads the report: its layout name and data go.
        Public Sub Close()
            filename = Nothing
            data = Nothing
        End Sub

        ' The stand-in reads no database itself: its rows come from SetDataSource only.
        Public Sub SetDatabaseLogon(ByVal user As String, ByVal password As String)
        End Sub

        Public Sub SetDataSource(ByVal dataSet As DataSet)
            data = dataSet
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Public Sub SetParameterValue(ByVal name As String, ByVal val As Object)
            parameters(name) = val
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        ' Writes the report's content to the disk file its ExportOptions name, as a PDF.
        Public Sub Export()
            Dim disk As DiskFileDestinationOptions = TryCast(exportopts.DestinationOptions, DiskFileDestinationOptions)
            If exportopts.ExportDestinationType <> ExportDestinationType.DiskFile OrElse disk Is Nothing OrElse String.IsNullOrEmpty(disk.DiskFileName) Then
                Throw New InvalidOperationException("Export: no disk file is named in ExportOptions.")
            End If
            System.IO.File.WriteAllBytes(disk.DiskFileName, PdfText.Write(TextLines()))
        End Sub

        ' The name loaded (file name without folder and .rpt), else the name of the report class.
        Friend Function ReportName() As String
            Dim n As String = If(filename, ResourceName)
            If String.IsNullOrEmpty(n) Then Return Me.GetType().Name
            n = n.Substring(n.LastIndexOfAny({"\"c, "/"c}) + 1)
            If n.EndsWith(".rpt", StringComparison.OrdinalIgnoreCase) Then n = n.Substring(0, n.Length - 4)
            Return n
        End Function

        ' The content shown, printed and exported: the parameters, then each table of the data source
        ' that has rows, with the columns that hold a value in some row.
        Friend Function Blocks() As List(Of ReportBlock)
            Dim list As New List(Of ReportBlock)
            If parameters.Count > 0 Then
                Dim b As New ReportBlock("Parameters", {"parameter", "value"})
                For Each p As DictionaryEntry In parameters
                    b.Rows.Add({CStr(p.Key), CellText(p.Value)})
                Next
                list.Add(b)
            End If
            If data Is Nothing Then Return list
            For Each t As DataTable In data.Tables
                Dim rows As New List(Of DataRow)
                For Each r As DataRow In t.Rows
                    If r.RowState <> DataRowState.Deleted Then rows.Add(r)
                Next
                If rows.Count = 0 Then Continue For
                Dim cols As New List(Of DataColumn)
                For Each c As DataColumn In t.Columns
                    If rows.Exists(Function(r) CellText(r(c)) <> "") Then cols.Add(c)
                Next
                Dim b As New ReportBlock(t.TableName, cols.ConvertAll(Function(c) c.ColumnName).ToArray())
                For Each r As DataRow In rows
                    b.Rows.Add(cols.ConvertAll(Function(c) CellText(r(c))).ToArray())
                Next
                list.Add(b)
            Next
            Return list
        End Function

        ' The same content as lines of text: the name, then each block's caption, column names and rows.
        Friend Function TextLines() As List(Of String)
            Dim lines As New List(Of String)
            lines.Add(ReportName())
            For Each b As ReportBlock In Blocks()
                lines.Add("")
                lines.Add(b.Caption)
                lines.Add(String.Join(" | ", b.Columns))
                For Each r As String() In b.Rows
                    lines.Add(String.Join(" | ", r))
                Next
            Next
            Return lines
        End Function

        ' Prints the same lines on the default printer through System.Drawing.Printing, in a monospaced
        ' font, each line cut to the width of the page. The page's bounds are in hundredths of an inch and
        ' Mono's printer Graphics draws one unit to a point, whatever its PageUnit: it is scaled to match.
        Friend Sub PrintOut()
            Dim lines As List(Of String) = TextLines()
            Dim i As Integer = 0
            Dim doc As New PrintDocument()
            doc.DocumentName = ReportName()
            Using f As New Font(FontFamily.GenericMonospace, 9), fb As New Font(FontFamily.GenericMonospace, 9, FontStyle.Bold)
                AddHandler doc.PrintPage,
                    Sub(sender As Object, e As PrintPageEventArgs)
                        e.Graphics.Transform = New Drawing2D.Matrix(0.72F, 0, 0, 0.72F, 0, 0)
                        Dim h As Single = f.GetHeight(e.Graphics)
                        Dim n As Integer = CInt(Math.Floor(e.MarginBounds.Width / (e.Graphics.MeasureString(New String("0"c, 20), f).Width / 20)))
                        Dim y As Single = e.MarginBounds.Top
                        While i < lines.Count
                            Dim parts As List(Of String) = PdfText.Cut(lines(i), n)
                            If y + parts.Count * h > e.MarginBounds.Bottom AndAlso y > e.MarginBounds.Top Then
                                e.HasMorePages = True
                                Return
                            End If
                            For Each s As String In parts
                                e.Graphics.DrawString(s, If(i = 0, fb, f), Brushes.Black, e.MarginBounds.Left, y)
                                y += h
                            Next
                            i += 1
                        End While
                        e.HasMorePages = False
                    End Sub
                doc.Print()
            End Using
        End Sub

        ' A value as one line of text: line breaks inside become " / ", trailing ones are dropped.
        Private Shared Function CellText(ByVal v As Object) As String
            If v Is Nothing OrElse v Is DBNull.Value Then Return ""
            Return Convert.ToString(v).Replace(vbCrLf, vbLf).Replace(vbCr, vbLf).TrimEnd(ControlChars.Lf).Replace(vbLf, " / ")
        End Function
    End Class

    Public Class ReportClass
        Inherits ReportDocument
    End Class

    Friend Class ReportBlock
        Public ReadOnly Caption As String
        Public ReadOnly Columns As String()
        Public ReadOnly Rows As New List(Of String())

        Public Sub New(ByVal caption As String, ByVal columns As String())
            Me.Caption = caption
            Me.Columns = columns
        End Sub
    End Class

    ' No layout is read, so a report has no sections.
    Public Class ReportDefinition
        Private ReadOnly list As New SectionCollection()

        Public ReadOnly Property Sections() As SectionCollection
            Get
                Return list
            End Get
        End Property
    End Class

    Public Class SectionCollection
        Inherits System.Collections.ObjectModel.Collection(Of Section)
    End Class

    Public Class Section
    End Class

End Namespace
