' Stands in for the .NET Framework's rule for a cell's CellValueChanged: .NET raises it only when
' the value written differs from the one the cell held (Equals), so writing the same figure again
' raises nothing; Mono raises it for every value that is not the same object, and a boxed number
' never is. The grid's text columns take a cell that keeps .NET's rule (see Controls.vb): it
' writes the value as Mono's does, and the grid raises no CellValueChanged for a value equal to
' the one held.
Namespace WinFormsControls
    Partial Public Class DataGridView
        Friend writingSameValue As Boolean

        Protected Overrides Sub OnCellValueChanged(e As System.Windows.Forms.DataGridViewCellEventArgs)
            If Not writingSameValue Then MyBase.OnCellValueChanged(e)
        End Sub
    End Class

    Public Class ValueTextBoxCell
        Inherits System.Windows.Forms.DataGridViewTextBoxCell

        Protected Overrides Function SetValue(rowIndex As Integer, value As Object) As Boolean
            Dim grid = TryCast(DataGridView, WinFormsControls.DataGridView)
            If grid Is Nothing OrElse value Is Nothing OrElse Not value.Equals(GetValue(rowIndex)) Then Return MyBase.SetValue(rowIndex, value)
            grid.writingSameValue = True
            Try
                Return MyBase.SetValue(rowIndex, value)
            Finally
                grid.writingSameValue = False
            End Try
        End Function
    End Class
End Namespace
