' Stands in for the .NET Framework's DateTimePicker.Text setter. On .NET, setting Text parses the
' string as a date of the current culture (DateTime.Parse), so "01/07/2026" or a Date with its time
' both set the picker; Mono's picker only takes text in its own display format and throws otherwise.
' The program sets Text with such strings in hundreds of places; this keeps .NET's rule.
Imports System.Globalization

Namespace WinFormsControls
    Public Class DateTimePicker
        Inherits System.Windows.Forms.DateTimePicker

        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                If String.IsNullOrEmpty(value) Then
                    MyBase.Text = value
                Else
                    MyBase.Value = Date.Parse(value, CultureInfo.CurrentCulture)
                End If
            End Set
        End Property
    End Class
End Namespace

Namespace WinFormsControls
    ' Stands in for the .NET Framework's PictureBox.Load on Windows, where a file path written with
    ' backslashes is found. Mono's picture library opens the file itself, past MONO_IOMAP, and fails
    ' on such a path; this loads it by the same path with the separators of this system.
    Public Class PictureBox
        Inherits System.Windows.Forms.PictureBox

        Public Shadows Sub Load(url As String)
            MyBase.Load(url.Replace("\"c, IO.Path.DirectorySeparatorChar))
        End Sub
    End Class
End Namespace

Namespace WinFormsControls
    ' Stands in for the .NET Framework's DataGridView rule for a cell of a data-bound grid whose row
    ' is past the bound list (the grid's new row): .NET keeps a value written into such a cell in
    ' the cell itself and reads it back from there; Mono's cell hands the missing row to the
    ' column's property and throws. The grid's bound text columns take a cell that keeps .NET's
    ' rule; its other text columns take the cell of CellValue.vb, whose rule the bound cell keeps
    ' too; everything else is Mono's.
    Public Class DataGridView
        Inherits System.Windows.Forms.DataGridView

        Protected Overrides Sub OnColumnAdded(e As System.Windows.Forms.DataGridViewColumnEventArgs)
            If e.Column.CellTemplate IsNot Nothing AndAlso e.Column.CellTemplate.GetType() Is GetType(System.Windows.Forms.DataGridViewTextBoxCell) Then
                e.Column.CellTemplate = If(e.Column.DataPropertyName <> "", New BoundTextBoxCell(), New ValueTextBoxCell())
            End If
            MyBase.OnColumnAdded(e)
        End Sub

        Protected Overrides Function CreateRowsInstance() As System.Windows.Forms.DataGridViewRowCollection
            Return New FilledRowCollection(Me)
        End Function
    End Class

    ' Stands in for the .NET Framework's rule for a row added to a grid with its values: .NET fills
    ' the row before it joins the grid, so RowsAdded is raised with its cells set and no
    ' CellValueChanged is raised for them, and values past the grid's columns are dropped; Mono adds
    ' the row, then sets its cells one by one, each raising CellValueChanged, and adds cells for
    ' the values past the columns. Rows of bound or virtual grids are left to Mono.
    Public Class FilledRowCollection
        Inherits System.Windows.Forms.DataGridViewRowCollection

        Public Sub New(grid As System.Windows.Forms.DataGridView)
            MyBase.New(grid)
        End Sub

        Public Overrides Function Add(ParamArray values() As Object) As Integer
            If values Is Nothing OrElse DataGridView.DataSource IsNot Nothing OrElse DataGridView.VirtualMode Then Return MyBase.Add(values)
            Dim row = CType(DataGridView.RowTemplate.Clone(), System.Windows.Forms.DataGridViewRow)
            row.CreateCells(DataGridView)
            For i = 0 To Math.Min(values.Length, row.Cells.Count) - 1
                row.Cells(i).Value = values(i)
            Next
            Return MyBase.Add(row)
        End Function
    End Class

    Public Class BoundTextBoxCell
        Inherits ValueTextBoxCell

        Private rowValue As Object

        Private Function PastBoundList() As Boolean
            Return DataGridView IsNot Nothing AndAlso DataGridView.DataSource IsNot Nothing AndAlso OwningRow IsNot Nothing AndAlso OwningRow.Index >= 0 AndAlso OwningRow.DataBoundItem Is Nothing
        End Function

        Protected Overrides Function SetValue(rowIndex As Integer, value As Object) As Boolean
            If Not PastBoundList() Then Return MyBase.SetValue(rowIndex, value)
            rowValue = value
            Return True
        End Function

        Protected Overrides Function GetValue(rowIndex As Integer) As Object
            If Not PastBoundList() Then Return MyBase.GetValue(rowIndex)
            Return rowValue
        End Function
    End Class
End Namespace
