' Stands in for the .NET Framework's DataGridView rule for a new data source: .NET binds the new
' list afresh, each of its rows a row of the grid and the new row after them. Mono's grid, once
' its current cell has entered the new row of a bound list (which adds a pending row to that
' list), keeps that state across a new DataSource and takes the new list's last row for its new
' row, shown blank (Item Edit/Delete's Show listed one item of two). This ends the old list's
' pending row and that state before the new list is bound.
Imports System.Reflection

Namespace WinFormsControls
    Partial Public Class DataGridView
        Private Shared ReadOnly newRowEditing As FieldInfo = GetType(System.Windows.Forms.DataGridView).GetField("new_row_editing", BindingFlags.NonPublic Or BindingFlags.Instance)

        Public Shadows Property DataSource As Object
            Get
                Return MyBase.DataSource
            End Get
            Set(value As Object)
                If newRowEditing IsNot Nothing AndAlso CBool(newRowEditing.GetValue(Me)) Then
                    If MyBase.DataSource IsNot Nothing AndAlso BindingContext IsNot Nothing Then BindingContext(MyBase.DataSource, DataMember).CancelCurrentEdit()
                    newRowEditing.SetValue(Me, False)
                End If
                MyBase.DataSource = value
            End Set
        End Property
    End Class
End Namespace
