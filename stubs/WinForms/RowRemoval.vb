' Stands in for the .NET Framework's rule for a row removed from a grid bound to a list that allows
' removal: .NET removes the item from the list, and the grid drops the row as the list tells it, so
' the rows stay in line with their items; Mono's grid drops its row only and leaves the item, so
' the rows after it read the next items by position (Stock > Whosale's "Zero" and "Available"
' filters, its Delete key). Mono's RemoveAt removes through Remove(row), so both keep the rule.
' An unbound grid's rows, a list that allows no removal and the new row are left to Mono.
Imports System.ComponentModel

Namespace WinFormsControls
    Partial Public Class FilledRowCollection
        Public Overrides Sub Remove(row As System.Windows.Forms.DataGridViewRow)
            Dim list = If(DataGridView.DataSource Is Nothing OrElse DataGridView.BindingContext Is Nothing, Nothing, TryCast(CType(DataGridView.BindingContext(DataGridView.DataSource, DataGridView.DataMember), System.Windows.Forms.CurrencyManager).List, IBindingList))
            If list Is Nothing OrElse Not list.AllowRemove OrElse row.Index >= list.Count Then
                MyBase.Remove(row)
            Else
                list.RemoveAt(row.Index)
            End If
        End Sub
    End Class
End Namespace
