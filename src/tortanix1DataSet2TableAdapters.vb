Option Strict Off
Option Explicit On

Namespace tortanix1DataSet2TableAdapters

    '''<summary>
    '''Represents the connection and commands used to save the reporta table of tortanix1DataSet2.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class reportaTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        'reporta has no primary key, so only new rows can be saved: each one is inserted into reporta
        'on the program's connection.
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataTable As tortanix1DataSet2.reportaDataTable) As Integer
            Dim names As New Global.System.Collections.Generic.List(Of String)()
            For Each column As Global.System.Data.DataColumn In dataTable.Columns
                names.Add(column.ColumnName)
            Next
            Dim count As Integer = 0
            If (dataTable.Select("", "", (Global.System.Data.DataViewRowState.ModifiedCurrent Or Global.System.Data.DataViewRowState.Deleted)).Length > 0) Then
                Throw New Global.System.InvalidOperationException("Update requires a valid UpdateCommand when passed DataRow collection with modified rows.")
            End If
            For Each row As Global.System.Data.DataRow In dataTable.Select("", "", Global.System.Data.DataViewRowState.Added)
                Dim command As New Global.System.Data.OleDb.OleDbCommand("INSERT INTO reporta (" & String.Join(", ", names) & ") VALUES (" & String.Join(", ", Global.System.Linq.Enumerable.Repeat("?", names.Count)) & ")", Global.tortanix.connection.cnt)
                For Each name As String In names
                    command.Parameters.AddWithValue("?", row(name))
                Next
                count = (count + command.ExecuteNonQuery)
                row.AcceptChanges
            Next
            Return count
        End Function
    End Class

    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        Private _updateOrder As UpdateOrderOption

        Private _reportaTableAdapter As reportaTableAdapter

        Private _backupDataSetBeforeUpdate As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property reportaTableAdapter() As reportaTableAdapter
            Get
                Return Me._reportaTableAdapter
            End Get
            Set
                Me._reportaTableAdapter = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property

        '''<summary>
        '''Update all changes to the dataset.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function UpdateAll(ByVal dataSet As tortanix1DataSet2) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            Dim result As Integer = 0
            If (Not (Me._reportaTableAdapter) Is Nothing) Then
                result = (result + Me._reportaTableAdapter.Update(dataSet.reporta))
            End If
            Return result
        End Function

        '''<summary>
        '''Update Order Option
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Enum UpdateOrderOption

            InsertUpdateDelete = 0

            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace
