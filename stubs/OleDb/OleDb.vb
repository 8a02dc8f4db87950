' Stands in for the Jet 4.0 OLE DB provider (Microsoft.Jet.OLEDB.4.0) behind System.Data.OleDb,
' which Mono does not have: the OleDb classes and members the program calls, running its SQL on a
' SQLite file through Mono.Data.Sqlite (the Jet rules are in JetEngine.vb).
Imports System.ComponentModel

Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        [Date] = 7
    End Enum

    Public Class OleDbException
        Inherits Global.System.Data.Common.DbException
        Public Sub New(message As String, Optional inner As Exception = Nothing)
            MyBase.New(message, inner)
        End Sub
    End Class

    Public NotInheritable Class OleDbConnection
        Inherits Component
        Public Property ConnectionString As String
        Friend db As JetFile
        Friend xls As String
        Friend tx As OleDbTransaction

        Public Sub New()
        End Sub
        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public ReadOnly Property State As ConnectionState
            Get
                Return If(db Is Nothing AndAlso xls Is Nothing, ConnectionState.Closed, ConnectionState.Open)
            End Get
        End Property

        ' Data Source names the file; |DataDirectory| is the AppDomain's "DataDirectory" or else the
        ' program's folder. The other keys (provider, password) mean nothing to SQLite. Extended
        ' Properties naming Excel make Data Source a workbook (ExcelSheet.vb).
        Public Sub Open()
            If State = ConnectionState.Open Then Throw New InvalidOperationException("The connection was not closed. The connection's current state is open.")
            Dim src = "", excel = False
            For Each part In ConnectionString.Split(";"c)
                Dim kv = part.Split({"="c}, 2)
                If kv.Length = 2 AndAlso kv(0).Trim().Equals("Data Source", StringComparison.OrdinalIgnoreCase) Then src = kv(1).Trim()
                If kv.Length = 2 AndAlso kv(0).Trim().Equals("Extended Properties", StringComparison.OrdinalIgnoreCase) Then excel = kv(1).IndexOf("Excel", StringComparison.OrdinalIgnoreCase) >= 0
            Next
            Dim dir = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
            If String.IsNullOrEmpty(dir) Then dir = AppDomain.CurrentDomain.BaseDirectory
            Dim full = IO.Path.GetFullPath(src.Replace("|DataDirectory|", dir & "/").Replace("\"c, "/"c))
            If excel Then
                If Not IO.File.Exists(full) Then Throw New OleDbException("Could not find file '" & full & "'.")
                xls = full
            Else
                db = JetFile.Open(full)
            End If
        End Sub

        Public Sub Close()
            If tx IsNot Nothing Then tx.Rollback()
            db = Nothing
            xls = Nothing
        End Sub

        Public Function BeginTransaction() As OleDbTransaction
            If db Is Nothing Then Throw New InvalidOperationException("BeginTransaction requires an open and available Connection. The connection's current state is closed.")
            If tx IsNot Nothing Then Throw New InvalidOperationException("OleDbConnection does not support parallel transactions.")
            Return New OleDbTransaction(Me)
        End Function

        Protected Overrides Sub Dispose(disposing As Boolean)
            Close()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ' Every OleDbConnection to a file shares its one SQLite connection, so a statement run on another
    ' connection while a transaction is pending runs inside it, where Jet ran it outside.
    Public NotInheritable Class OleDbTransaction
        Private cn As OleDbConnection

        Friend Sub New(connection As OleDbConnection)
            connection.db.Transact("BEGIN")
            cn = connection
            cn.tx = Me
        End Sub

        ' Nothing once the transaction has ended.
        Public ReadOnly Property Connection As OleDbConnection
            Get
                Return cn
            End Get
        End Property

        Public Sub Commit()
            Finish("COMMIT")
        End Sub

        Public Sub Rollback()
            Finish("ROLLBACK")
        End Sub

        Private Sub Finish(word As String)
            If cn Is Nothing Then Throw New InvalidOperationException("This OleDbTransaction has completed; it is no longer usable.")
            cn.tx = Nothing
            cn.db.Transact(word)
            cn = Nothing
        End Sub
    End Class

    Public NotInheritable Class OleDbParameter
        Public Property ParameterName As String
        Public Property OleDbType As OleDbType
        Public Property Value As Object
    End Class

    Public NotInheritable Class OleDbParameterCollection
        Inherits List(Of OleDbParameter)
        Public Function AddWithValue(parameterName As String, value As Object) As OleDbParameter
            Dim p As New OleDbParameter With {.ParameterName = parameterName, .Value = value}
            Add(p)
            Return p
        End Function
        Public Overloads Function Add(parameterName As String, oleDbType As OleDbType) As OleDbParameter
            Dim p As New OleDbParameter With {.ParameterName = parameterName, .OleDbType = oleDbType}
            Add(p)
            Return p
        End Function
    End Class

    Public NotInheritable Class OleDbCommand
        Inherits Component
        Public Property CommandText As String
        Public Property Connection As OleDbConnection
        Public Property Transaction As OleDbTransaction
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New()
        End Sub
        Public Sub New(cmdText As String)
            CommandText = cmdText
        End Sub
        Public Sub New(cmdText As String, connection As OleDbConnection)
            CommandText = cmdText
            Me.Connection = connection
        End Sub
        Public Sub New(cmdText As String, connection As OleDbConnection, transaction As OleDbTransaction)
            Me.New(cmdText, connection)
            Me.Transaction = transaction
        End Sub

        Friend Function Run() As JetResult
            If Connection IsNot Nothing AndAlso Connection.xls IsNot Nothing Then Return ExcelSheet.Run(Connection.xls, CommandText)
            If Connection Is Nothing OrElse Connection.db Is Nothing Then Throw New InvalidOperationException("The command requires an open and available Connection. The connection's current state is closed.")
            If Transaction IsNot Connection.tx Then Throw New InvalidOperationException(If(Connection.tx Is Nothing, "The transaction is either not associated with the current connection or has been completed.",
                "Execute requires the command to have a transaction when the connection assigned to the command is in a pending local transaction.  The Transaction property of the command has not been initialized."))
            Return Connection.db.Run(CommandText, Parameters)
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(Run())
        End Function

        Public Function ExecuteNonQuery() As Integer
            Return Run().Affected
        End Function

        Public Function ExecuteScalar() As Object
            Dim r = Run()
            If r.Rows.Count = 0 OrElse r.Names.Count = 0 Then Return Nothing
            Return r.Rows(0)(0)
        End Function
    End Class

    ' The rows are read when the command runs, so any number of readers may be open on one
    ' connection, commands may run while one is open, and an unclosed reader holds nothing.
    Public NotInheritable Class OleDbDataReader
        Implements IDisposable
        Private ReadOnly r As JetResult
        Private pos As Integer = -1
        Private closed As Boolean

        Friend Sub New(result As JetResult)
            r = result
        End Sub

        Public Function Read() As Boolean
            If closed Then Throw New InvalidOperationException("Invalid attempt to call Read when reader is closed.")
            If pos < r.Rows.Count Then pos += 1
            Return pos < r.Rows.Count
        End Function

        Public ReadOnly Property HasRows As Boolean
            Get
                Return r.Rows.Count > 0
            End Get
        End Property

        Public ReadOnly Property FieldCount As Integer
            Get
                Return r.Names.Count
            End Get
        End Property

        Public ReadOnly Property IsClosed As Boolean
            Get
                Return closed
            End Get
        End Property

        Default Public ReadOnly Property Item(ordinal As Integer) As Object
            Get
                If closed Then Throw New InvalidOperationException("Invalid attempt to read when reader is closed.")
                If pos < 0 OrElse pos >= r.Rows.Count Then Throw New InvalidOperationException("No data exists for the row/column.")
                Return r.Rows(pos)(ordinal)
            End Get
        End Property

        Default Public ReadOnly Property Item(name As String) As Object
            Get
                Return Item(GetOrdinal(name))
            End Get
        End Property

        Public Function GetValue(ordinal As Integer) As Object
            Return Item(ordinal)
        End Function

        Public Function IsDBNull(ordinal As Integer) As Boolean
            Return TypeOf Item(ordinal) Is DBNull
        End Function

        Public Function GetName(ordinal As Integer) As String
            Return r.Names(ordinal)
        End Function

        Public Function GetOrdinal(name As String) As Integer
            Dim i = r.Names.FindIndex(Function(n) String.Equals(n, name, StringComparison.OrdinalIgnoreCase))
            If i < 0 Then Throw New IndexOutOfRangeException(name)
            Return i
        End Function

        Public Sub Close()
            closed = True
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub
    End Class

    Public NotInheritable Class OleDbDataAdapter
        Inherits Component
        Public Property SelectCommand As OleDbCommand
        Public ReadOnly Property TableMappings As New Common.DataTableMappingCollection

        Public Sub New()
        End Sub
        Public Sub New(selectCommand As OleDbCommand)
            Me.SelectCommand = selectCommand
        End Sub
        Public Sub New(selectCommandText As String, selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        Public Function Fill(dataSet As DataSet) As Integer
            Return Fill(dataSet, "Table")
        End Function

        Public Function Fill(dataSet As DataSet, srcTable As String) As Integer
            Dim t = dataSet.Tables(srcTable)
            If t Is Nothing Then t = dataSet.Tables.Add(srcTable)
            Return Fill(t)
        End Function

        ' Rows are added to the table; result columns go to the table's columns of the same name,
        ' which are added (with the Jet type) where missing. A closed connection is opened and
        ' closed again.
        Public Function Fill(dataTable As DataTable) As Integer
            Dim cn = SelectCommand.Connection
            Dim opened = cn IsNot Nothing AndAlso cn.State = ConnectionState.Closed
            If opened Then cn.Open()
            Try
                Dim r = SelectCommand.Run()
                Dim map(r.Names.Count - 1) As Integer
                Dim used As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
                For i = 0 To r.Names.Count - 1
                    Dim name = r.Names(i), k = 0
                    While Not used.Add(name)
                        k += 1
                        name = r.Names(i) & k
                    End While
                    If Not dataTable.Columns.Contains(name) Then dataTable.Columns.Add(name, r.Types(i))
                    map(i) = dataTable.Columns.IndexOf(name)
                Next
                dataTable.BeginLoadData()
                For Each values In r.Rows
                    Dim row = dataTable.NewRow()
                    For i = 0 To values.Length - 1
                        row(map(i)) = values(i)
                    Next
                    dataTable.Rows.Add(row)
                Next
                dataTable.EndLoadData()
                dataTable.AcceptChanges()
                Return r.Rows.Count
            Finally
                If opened Then cn.Close()
            End Try
        End Function
    End Class

    ' The program makes one for each adapter and never calls it: it saves nothing through adapters.
    Public NotInheritable Class OleDbCommandBuilder
        Inherits Component
        Public Property DataAdapter As OleDbDataAdapter
        Public Sub New()
        End Sub
        Public Sub New(adapter As OleDbDataAdapter)
            DataAdapter = adapter
        End Sub
    End Class

End Namespace
