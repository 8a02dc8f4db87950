' Stands in for the Jet 4.0 OLE DB provider (Microsoft.Jet.OLEDB.4.0): the Jet database engine's
' part, running the program's Jet SQL on a SQLite file through Mono.Data.Sqlite as Jet ran it.
' Column types are kept as Jet type words in the SQLite table (TEXT(n), CHAR(n), LONGTEXT, DOUBLE,
' DECIMAL, CURRENCY, DATETIME, LONG, COUNTER, YESNO, LONGBINARY; text columns COLLATE NOCASE), and
' values are converted by them: on the way in to the type of the column they meet (text into date
' columns read day first, as on the program's Indian Windows), on the way out to the .NET type Jet
' gave. Dates are kept as 'yyyy-MM-dd HH:mm:ss' text, so BETWEEN and ORDER BY work on them.
Imports System.Globalization
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Friend NotInheritable Class JetResult
        Public Names As New List(Of String)
        Public Types As Type()
        Public Rows As New List(Of Object())
        Public Affected As Integer
    End Class

    Friend NotInheritable Class JetFile
        Private Shared ReadOnly files As New Dictionary(Of String, JetFile)
        Private ReadOnly db As SqliteConnection
        Private ReadOnly tables As New Dictionary(Of String, List(Of KeyValuePair(Of String, Char)))(StringComparer.OrdinalIgnoreCase)
        Private Shared ReadOnly inv As CultureInfo = CultureInfo.InvariantCulture

        ' One SQLite connection per file for the whole run: every OleDbConnection to the file shares
        ' it, so no connection waits on another's lock.
        Friend Shared Function Open(path As String) As JetFile
            SyncLock files
                Dim f As JetFile = Nothing
                If Not files.TryGetValue(path, f) Then
                    If Not IO.File.Exists(path) Then Throw New OleDbException("Could not find file '" & path & "'.")
                    f = New JetFile(New SqliteConnection("Data Source=" & path))
                    files(path) = f
                End If
                Return f
            End SyncLock
        End Function

        Private Sub New(c As SqliteConnection)
            db = c
            db.Open()
            ' Jet wrote to disk lazily too; waiting for each write to reach the disk makes setup's
            ' five thousand statements take half a minute.
            Using cm As New SqliteCommand("PRAGMA synchronous=OFF", db) : cm.ExecuteNonQuery() : End Using
        End Sub

        Private Class Tok
            Public K As Char    ' w word, q [name], s 'text', n number, d #date#, p ? or @name, o operator
            Public T As String
            Public Sp As Boolean
            Public ReadOnly Property L As String
                Get
                    Return T.ToLowerInvariant()
                End Get
            End Property
        End Class

        Private Shared ReadOnly keywords As New HashSet(Of String)("select from where and or not in like between is null as on inner left right join group order by having set values into update delete insert distinct asc desc union create alter table drop".Split(" "c))

        Private Shared Function Fail(msg As String) As Exception
            Return New OleDbException(msg)
        End Function

        Private Shared Function Mismatch() As Exception
            Return New OleDbException("Data type mismatch in criteria expression.")
        End Function

        Private Shared Function Tokens(sql As String) As List(Of Tok)
            Dim toks As New List(Of Tok), i = 0, sp = False, n = sql.Length
            While i < n
                Dim c = sql(i), j = i + 1, k = "o"c, t As String = Nothing
                If Char.IsWhiteSpace(c) Then
                    sp = True : i += 1 : Continue While
                End If
                If c = "'"c OrElse c = """"c Then
                    Dim sb As New Text.StringBuilder
                    Do
                        If j >= n Then Throw Fail("Syntax error in string in query expression '" & sql.Substring(i) & "'.")
                        If sql(j) = c Then
                            If j + 1 < n AndAlso sql(j + 1) = c Then
                                sb.Append(c) : j += 2 : Continue Do
                            End If
                            j += 1 : Exit Do
                        End If
                        sb.Append(sql(j)) : j += 1
                    Loop
                    k = "s"c : t = sb.ToString()
                ElseIf c = "#"c OrElse c = "["c OrElse c = "`"c Then
                    Dim e = sql.IndexOf(If(c = "["c, "]"c, c), j)
                    If e < 0 Then Throw Fail("Syntax error in query expression '" & sql.Substring(i) & "'.")
                    k = If(c = "#"c, "d"c, "q"c) : t = sql.Substring(j, e - j) : j = e + 1
                ElseIf c = "?"c OrElse c = "@"c Then
                    k = "p"c
                    If c = "@"c Then
                        While j < n AndAlso (Char.IsLetterOrDigit(sql(j)) OrElse sql(j) = "_"c) : j += 1 : End While
                    End If
                ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso j < n AndAlso Char.IsDigit(sql(j))) Then
                    k = "n"c
                    While j < n AndAlso (Char.IsDigit(sql(j)) OrElse sql(j) = "."c) : j += 1 : End While
                    If j + 1 < n AndAlso (sql(j) = "e"c OrElse sql(j) = "E"c) AndAlso (Char.IsDigit(sql(j + 1)) OrElse (j + 2 < n AndAlso (sql(j + 1) = "+"c OrElse sql(j + 1) = "-"c) AndAlso Char.IsDigit(sql(j + 2)))) Then
                        j += 2
                        While j < n AndAlso Char.IsDigit(sql(j)) : j += 1 : End While
                    End If
                ElseIf Char.IsLetter(c) OrElse c = "_"c Then
                    k = "w"c
                    While j < n AndAlso (Char.IsLetterOrDigit(sql(j)) OrElse sql(j) = "_"c) : j += 1 : End While
                ElseIf j < n AndAlso Array.IndexOf({"<>", "<=", ">=", "!=", "||"}, sql.Substring(i, 2)) >= 0 Then
                    j += 1
                End If
                toks.Add(New Tok With {.K = k, .T = If(t, sql.Substring(i, j - i)), .Sp = sp})
                sp = False : i = j
            End While
            Return toks
        End Function

        Private Shared Function IsName(t As Tok) As Boolean
            Return t.K = "q"c OrElse (t.K = "w"c AndAlso Not keywords.Contains(t.L))
        End Function

        ' The Jet type of a declared type word: T text, D double, M decimal, A date, I long,
        ' B yes/no, O binary, ? none (an expression).
        Friend Shared Function TypeOfDecl(decl As String) As Char
            Dim d = If(decl, "").ToLowerInvariant().Split({"("c, " "c}, StringSplitOptions.RemoveEmptyEntries)
            If d.Length = 0 Then Return "?"c
            Select Case d(0)
                Case "text", "char", "varchar", "memo", "longtext", "longchar", "string", "note", "nvarchar", "nchar", "ntext", "clob" : Return "T"c
                Case "double", "number", "float", "real", "single", "ieeedouble", "ieeesingle" : Return "D"c
                Case "decimal", "numeric", "currency", "money" : Return "M"c
                Case "datetime", "date", "time", "timestamp" : Return "A"c
                Case "counter", "autoincrement", "integer", "int", "long", "short", "smallint", "byte", "bigint", "tinyint" : Return "I"c
                Case "yesno", "bit", "boolean", "logical" : Return "B"c
                Case "oleobject", "longbinary", "binary", "varbinary", "image", "blob", "general" : Return "O"c
            End Select
            Return "?"c
        End Function

        ' A Jet DDL type word as it is declared in the SQLite table; words Jet does not know fail.
        Private Shared Function DeclOf(word As String, args As String) As String
            Select Case word.ToLowerInvariant()
                Case "text", "varchar", "char" : Return word.ToUpperInvariant() & If(args = "", "(255)", args) & " COLLATE NOCASE"
                Case "memo", "longtext" : Return "LONGTEXT COLLATE NOCASE"
                Case "number", "double", "float" : Return "DOUBLE"
                Case "single", "real" : Return "REAL"
                Case "decimal", "numeric" : Return "DECIMAL" & args
                Case "currency", "money" : Return "CURRENCY"
                Case "datetime", "date", "time" : Return "DATETIME"
                Case "counter", "autoincrement" : Return "COUNTER"
                Case "integer", "long", "int" : Return "LONG"
                Case "short", "smallint", "byte" : Return "SHORT"
                Case "yesno", "bit" : Return "YESNO"
                Case "oleobject", "longbinary", "binary", "image" : Return "LONGBINARY"
            End Select
            Throw Fail("Syntax error in field definition.")
        End Function

        Private Function Columns(table As String) As List(Of KeyValuePair(Of String, Char))
            Dim cols As List(Of KeyValuePair(Of String, Char)) = Nothing
            If tables.TryGetValue(table, cols) Then Return cols
            cols = New List(Of KeyValuePair(Of String, Char))
            Using cm As New SqliteCommand("PRAGMA table_info(""" & table.Replace("""", """""") & """)", db), rd = cm.ExecuteReader()
                While rd.Read()
                    cols.Add(New KeyValuePair(Of String, Char)(rd.GetString(1), TypeOfDecl(If(TypeOf rd(2) Is String, rd.GetString(2), ""))))
                End While
            End Using
            If cols.Count > 0 Then tables(table) = cols
            Return cols
        End Function

        Private Function TypeIn(table As String, col As String) As Char
            For Each c In Columns(table)
                If String.Equals(c.Key, col, StringComparison.OrdinalIgnoreCase) Then Return c.Value
            Next
            Return "?"c
        End Function

        ' ---- values on the way in ----

        Private Shared ReadOnly dayFirst As String() = MakeFormats({"d-M-yyyy", "d/M/yyyy", "d.M.yyyy", "d-MMM-yyyy", "d MMM yyyy", "d MMMM yyyy", "d-MMMM-yyyy", "dddd, d MMMM yyyy", "dddd, MMMM d, yyyy", "MMMM d, yyyy", "yyyy-M-d", "d-M-yy", "d/M/yy"})
        Private Shared ReadOnly monthFirst As String() = MakeFormats({"M-d-yyyy", "M/d/yyyy"})

        Private Shared Function MakeFormats(dates As String()) As String()
            Return (From d In dates From t In {"", " H:mm:ss", " H:mm", " h:mm:ss tt", " h:mm tt", " H:mm:ss.FFFFFFF"} Select d & t).ToArray()
        End Function

        ' Text to a date as Jet read it with Indian regional settings: day first; a number is a
        ' day count from 30-12-1899.
        Private Shared Function ParseDate(s As String, formats As String()) As DateTime
            s = s.Trim()
            Dim d As Double, r As DateTime
            If Double.TryParse(s, NumberStyles.Float, inv, d) Then Return DateTime.FromOADate(d)
            If DateTime.TryParseExact(s, formats, inv, DateTimeStyles.AllowWhiteSpaces, r) Then Return r
            If DateTime.TryParseExact(s, {"H:mm:ss", "H:mm", "h:mm:ss tt", "h:mm tt"}, inv, DateTimeStyles.AllowWhiteSpaces, r) Then Return New DateTime(1899, 12, 30) + r.TimeOfDay
            If DateTime.TryParse(s, CultureInfo.GetCultureInfo("en-GB"), DateTimeStyles.AllowWhiteSpaces, r) Then Return r
            Throw Mismatch()
        End Function

        Private Shared Function Stored(d As DateTime) As String
            Return d.ToString("yyyy-MM-dd HH:mm:ss", inv)
        End Function

        ' A value as SQLite takes it when it meets no typed column.
        Private Shared Function Plain(v As Object) As Object
            If TypeOf v Is DateTime Then Return Stored(CDate(v))
            If TypeOf v Is Boolean Then Return If(CBool(v), -1, 0)
            If TypeOf v Is Decimal OrElse TypeOf v Is Single Then Return Convert.ToDouble(v)
            Return v
        End Function

        ' A value converted to the type of the column it meets, as Jet did; what Jet refused fails.
        Private Shared Function ConvertTo(v As Object, t As Char) As Object
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
            Select Case t
                Case "T"c
                    If TypeOf v Is String OrElse TypeOf v Is Byte() Then Return v
                    Return CStr(v)
                Case "D"c, "M"c, "I"c, "B"c
                    Dim d As Double
                    If TypeOf v Is String Then
                        If Not Double.TryParse(CStr(v).Trim(), NumberStyles.Float Or NumberStyles.AllowThousands, inv, d) Then Throw Mismatch()
                    ElseIf TypeOf v Is DateTime Then
                        d = CDate(v).ToOADate()
                    ElseIf TypeOf v Is Boolean Then
                        d = If(CBool(v), -1, 0)
                    ElseIf TypeOf v Is Byte() Then
                        Throw Mismatch()
                    Else
                        d = Convert.ToDouble(v)
                    End If
                    If t = "I"c OrElse t = "B"c Then Return CLng(Math.Round(d))
                    Return d
                Case "A"c
                    If TypeOf v Is DateTime Then Return Stored(CDate(v))
                    If TypeOf v Is String Then Return Stored(ParseDate(CStr(v), dayFirst))
                    If TypeOf v Is Byte() OrElse TypeOf v Is Boolean Then Throw Mismatch()
                    Return Stored(DateTime.FromOADate(Convert.ToDouble(v)))
            End Select
            Return Plain(v)
        End Function

        ' ---- values on the way out ----

        Private Shared Function ToJet(v As Object, t As Char) As Object
            If TypeOf v Is DBNull Then Return v
            Dim d As Double
            Select Case t
                Case "T"c
                    If TypeOf v Is String OrElse TypeOf v Is Byte() Then Return v
                    Return CStr(v)
                Case "D"c, "M"c, "I"c, "B"c
                    If TypeOf v Is String Then
                        If Not Double.TryParse(CStr(v), NumberStyles.Float, inv, d) Then Return v
                        v = d
                    End If
                    If TypeOf v Is DateTime OrElse TypeOf v Is Byte() Then Return v
                    If t = "D"c Then Return Convert.ToDouble(v)
                    If t = "M"c Then Return Convert.ToDecimal(v)
                    If t = "I"c Then Return CInt(Convert.ToInt64(v))
                    Return Convert.ToDouble(v) <> 0
                Case "A"c
                    If TypeOf v Is DateTime Then Return v
                    If TypeOf v Is String Then
                        Try
                            Return ParseDate(CStr(v), dayFirst)
                        Catch ex As OleDbException
                            Return v
                        End Try
                    End If
                    If TypeOf v Is Byte() Then Return v
                    Return DateTime.FromOADate(Convert.ToDouble(v))
            End Select
            Return v
        End Function

        ' An expression column gets one type for all its rows, from the values it holds.
        Private Shared Function Settle(rows As List(Of Object()), i As Integer) As Type
            Dim anyVal = False, anyStr = False, allDate = True, anyDbl = False, anyBin = False, allInt32 = True
            For Each row In rows
                Dim v = row(i)
                If TypeOf v Is DBNull Then Continue For
                anyVal = True
                If TypeOf v Is String Then
                    anyStr = True
                    If Not DateTime.TryParseExact(CStr(v), "yyyy-MM-dd HH:mm:ss", inv, DateTimeStyles.None, Nothing) Then allDate = False
                Else
                    allDate = False
                    If TypeOf v Is Byte() Then anyBin = True
                    If TypeOf v Is Double Then anyDbl = True
                    If TypeOf v Is Long AndAlso (CLng(v) > Integer.MaxValue OrElse CLng(v) < Integer.MinValue) Then allInt32 = False
                End If
            Next
            Dim t = "D"c, type = GetType(Double)
            If Not anyVal OrElse anyBin Then
                Return If(anyBin, GetType(Byte()), type)
            ElseIf anyStr AndAlso allDate Then
                t = "A"c : type = GetType(DateTime)
            ElseIf anyStr Then
                t = "T"c : type = GetType(String)
            ElseIf Not anyDbl AndAlso allInt32 Then
                t = "I"c : type = GetType(Integer)
            End If
            For Each row In rows
                row(i) = ToJet(row(i), t)
            Next
            Return type
        End Function

        Private Shared Function ClrType(t As Char) As Type
            Select Case t
                Case "T"c : Return GetType(String)
                Case "D"c : Return GetType(Double)
                Case "M"c : Return GetType(Decimal)
                Case "A"c : Return GetType(DateTime)
                Case "I"c : Return GetType(Integer)
                Case "B"c : Return GetType(Boolean)
            End Select
            Return GetType(Byte())
        End Function

        ' BEGIN, COMMIT or ROLLBACK of an OleDbTransaction.
        Friend Sub Transact(word As String)
            Using cm As New SqliteCommand(word, db) : cm.ExecuteNonQuery() : End Using
        End Sub

        ' The stored value; Mono.Data.Sqlite's own reading by declared type fails on some.
        Private Shared Function Raw(rd As SqliteDataReader, i As Integer) As Object
            Try
                Return rd.GetValue(i)
            Catch ex As Exception
                Try
                    Return rd.GetString(i)
                Catch ex2 As Exception
                    Return rd.GetDouble(i)
                End Try
            End Try
        End Function

        ' ---- statements ----

        Friend Function Run(sql As String, params As OleDbParameterCollection) As JetResult
            Dim toks = Tokens(If(sql, ""))
            If toks.Count = 0 Then Throw Fail("Invalid SQL statement; expected 'DELETE', 'INSERT', 'PROCEDURE', 'SELECT', or 'UPDATE'.")
            For i = 0 To toks.Count - 2
                If toks(i).K = "o"c AndAlso toks(i).T = ";" Then Throw Fail("Characters found after end of SQL statement.")
            Next
            Dim kind = toks(0).L, n = toks.Count
            Dim parts(n - 1) As String, target(n - 1) As Char
            Dim values As New List(Of Object), pn = 0
            Dim after = ""

            If kind = "create" OrElse kind = "alter" Then
                ' The type word after each column name becomes its declared word; the column
                ' names stay as written, so a reserved name fails as in Jet.
                Dim at As New List(Of Integer), depth = 0
                For i = 0 To n - 1
                    parts(i) = If(toks(i).K = "q"c, """" & toks(i).T & """", If(toks(i).K = "s"c, "'" & toks(i).T.Replace("'", "''") & "'", toks(i).T))
                    If kind = "create" Then
                        If toks(i).T = "(" Then depth += 1
                        If toks(i).T = ")" Then depth -= 1
                        If depth = 1 AndAlso (toks(i).T = "," OrElse (toks(i).T = "(" AndAlso at.Count = 0)) Then at.Add(i + 2)
                    ElseIf i >= 3 AndAlso toks(i).L = "add" AndAlso at.Count = 0 Then
                        at.Add(i + If(i + 1 < n AndAlso toks(i + 1).L = "column", 3, 2))
                    End If
                Next
                For Each p In at
                    If p >= n OrElse toks(p).K <> "w"c Then Throw Fail("Syntax error in field definition.")
                    Dim args = ""
                    If p + 1 < n AndAlso toks(p + 1).T = "(" Then
                        Dim e = p + 1
                        While e < n AndAlso toks(e).T <> ")"
                            args &= toks(e).T : parts(e) = "" : e += 1
                        End While
                        If e < n Then args &= ")" : parts(e) = ""
                    End If
                    parts(p) = DeclOf(toks(p).T, args)
                    ' Jet numbers the rows that are there when it adds a counter column.
                    If kind = "alter" AndAlso parts(p) = "COUNTER" Then after = "; UPDATE """ & toks(2).T & """ SET """ & toks(p - 1).T & """ = rowid"
                Next
            Else
                ' The tables the statement names, with their aliases.
                Dim aliases As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase), named As New List(Of String)
                For i = 0 To n - 1
                    If toks(i).K <> "w"c OrElse Array.IndexOf({"from", "join", "update", "into"}, toks(i).L) < 0 Then Continue For
                    Dim j = i + 1
                    Do
                        If j < n AndAlso IsName(toks(j)) Then
                            Dim tb = toks(j).T
                            named.Add(tb) : aliases(tb) = tb : j += 1
                            If j < n AndAlso toks(j).L = "as" Then j += 1
                            If j < n AndAlso IsName(toks(j)) Then aliases(toks(j).T) = tb : j += 1
                        End If
                        If j < n AndAlso toks(j).T = "," AndAlso toks(i).L = "from" Then j += 1 Else Exit Do
                    Loop
                Next
                Dim typeAt = Function(c As Integer) As Char
                                 If c < 0 OrElse Not IsName(toks(c)) Then Return "?"c
                                 If c >= 2 AndAlso toks(c - 1).T = "." Then
                                     Dim tb As String = Nothing
                                     Return If(aliases.TryGetValue(toks(c - 2).T, tb), TypeIn(tb, toks(c).T), "?"c)
                                 End If
                                 For Each tb In named
                                     Dim t = TypeIn(tb, toks(c).T)
                                     If t <> "?"c Then Return t
                                 Next
                                 Return "?"c
                             End Function
                ' Where each value meets a column: the VALUES of an INSERT by position, and
                ' col = value, col <> value ..., col BETWEEN value AND value.
                Dim v = toks.FindIndex(Function(x) x.K = "w"c AndAlso x.L = "values"), fillAt = -1, fill = ""
                If kind = "insert" AndAlso v > 0 AndAlso named.Count > 0 AndAlso v + 1 < n AndAlso toks(v + 1).T = "(" Then
                    Dim cols As New List(Of Char)
                    Dim ti = toks.FindIndex(Function(x) x.K = "w"c AndAlso x.L = "into") + 1
                    If ti > 0 AndAlso ti + 1 < v AndAlso toks(ti + 1).T = "(" Then
                        For c = ti + 2 To v - 1
                            If toks(c).K = "w"c OrElse toks(c).K = "q"c Then cols.Add(TypeIn(named(0), toks(c).T))
                        Next
                    Else
                        cols.AddRange(Columns(named(0)).Select(Function(c) c.Value))
                        fillAt = ti
                    End If
                    Dim s = v + 2, k = 0, depth = 0
                    For c = v + 2 To n - 1
                        If toks(c).T = "(" Then depth += 1
                        If depth = 0 AndAlso (toks(c).T = "," OrElse toks(c).T = ")") Then
                            If c = s + 1 AndAlso "psnd".IndexOf(toks(s).K) >= 0 AndAlso k < cols.Count Then target(s) = cols(k)
                            k += 1 : s = c + 1
                            If toks(c).T = ")" Then Exit For
                        End If
                        If toks(c).T = ")" Then depth -= 1
                    Next
                    ' A table grown by appended columns keeps them for older writers: fewer values
                    ' than columns fill the leading columns, the rest keep their defaults.
                    If fillAt > 0 AndAlso k > 0 AndAlso k < cols.Count Then
                        fill = " (" & String.Join(", ", Columns(named(0)).Take(k).Select(Function(c) """" & c.Key.Replace("""", """""") & """")) & ")"
                    Else
                        fillAt = -1
                    End If
                End If
                For i = 2 To n - 1
                    If "psnd".IndexOf(toks(i).K) < 0 OrElse target(i) <> Nothing Then Continue For
                    Dim p = toks(i - 1)
                    If p.K = "o"c AndAlso Array.IndexOf({"=", "<>", "<", ">", "<=", ">=", "!="}, p.T) >= 0 OrElse p.K = "w"c AndAlso p.L = "between" Then
                        target(i) = typeAt(i - 2)
                    ElseIf p.L = "and" AndAlso i >= 4 AndAlso toks(i - 3).L = "between" Then
                        target(i) = typeAt(i - 4)
                    End If
                Next

                For i = 0 To n - 1
                    Dim tk = toks(i), t = target(i), s = tk.T
                    Select Case tk.K
                        Case "p"c
                            If pn >= params.Count Then Throw Fail("No value given for one or more required parameters.")
                            Dim val = params(pn).Value
                            pn += 1
                            If val Is Nothing Then Throw Fail("Parameter ?_" & pn & " has no default value.")
                            values.Add(If(t = Nothing OrElse t = "?"c, Plain(val), ConvertTo(val, t)))
                            s = "@p" & (values.Count - 1)
                        Case "s"c
                            If t <> Nothing AndAlso t <> "?"c AndAlso t <> "T"c Then
                                values.Add(ConvertTo(tk.T, t)) : s = "@p" & (values.Count - 1)
                            Else
                                s = "'" & tk.T.Replace("'", "''") & "'"
                            End If
                        Case "n"c
                            If t = "T"c OrElse t = "A"c Then values.Add(ConvertTo(Double.Parse(tk.T, inv), t)) : s = "@p" & (values.Count - 1)
                        Case "d"c
                            Dim d = ParseDate(tk.T, monthFirst)
                            s = "'" & If(t = "T"c, CStr(d), Stored(d)) & "'"
                        Case "q"c
                            s = """" & tk.T.Replace("""", """""") & """"
                        Case "w"c
                            If tk.L = "add" Then s = """add"""
                        Case "o"c
                            If s = "/" Then s = "*1.0/"
                            If s = "&" Then s = "||"
                            If s = "*" AndAlso i = 1 AndAlso kind = "delete" Then s = ""
                    End Select
                    parts(i) = s
                Next
                If fillAt > 0 Then parts(fillAt) &= fill

                ' Jet's & joins text, a Null counting as empty and a number written as Jet writes it.
                Dim wrapped(n - 1) As Boolean
                Dim wrap = Sub(a As Integer, b As Integer)
                               If wrapped(a) Then Return
                               Dim x = String.Join(" ", parts, a, b - a + 1)
                               For c = a To b : parts(c) = "" : Next
                               parts(a) = "ifnull(CASE WHEN typeof(" & x & ")='real' THEN printf('%.15g'," & x & ") ELSE " & x & " END,'')"
                               wrapped(a) = True
                           End Sub
                For i = 1 To n - 2
                    If toks(i).T <> "&" OrElse toks(i).K <> "o"c Then Continue For
                    Dim a = i - 1, b = i + 1
                    If toks(a).T = ")" Then
                        Dim depth = 0
                        Do
                            If toks(a).T = ")" Then depth += 1
                            If toks(a).T = "(" Then depth -= 1
                            If depth = 0 Then Exit Do
                            a -= 1
                        Loop While a > 0
                        If a > 0 AndAlso toks(a - 1).K = "w"c Then a -= 1
                    ElseIf a >= 2 AndAlso toks(a - 1).T = "." Then
                        a -= 2
                    End If
                    If b + 1 < n AndAlso toks(b).K = "w"c AndAlso toks(b + 1).T = "(" Then
                        Dim depth = 0
                        b += 1
                        Do
                            If toks(b).T = "(" Then depth += 1
                            If toks(b).T = ")" Then depth -= 1
                            If depth = 0 Then Exit Do
                            b += 1
                        Loop While b < n - 1
                    ElseIf b + 2 < n AndAlso toks(b + 1).T = "." Then
                        b += 2
                    End If
                    wrap(a, i - 1)
                    wrap(i + 1, b)
                Next
                ' LIKE reads a number as Jet writes it: 101, not 101.0.
                For i = 1 To n - 1
                    If toks(i).K <> "w"c OrElse toks(i).L <> "like" OrElse Not IsName(toks(i - 1)) OrElse parts(i - 1) = "" Then Continue For
                    Dim a = If(i >= 3 AndAlso toks(i - 2).T = ".", i - 3, i - 1), x = String.Join(" ", parts, a, i - a)
                    For c = a To i - 1 : parts(c) = "" : Next
                    parts(a) = "(CASE WHEN typeof(" & x & ")='real' THEN printf('%.15g'," & x & ") ELSE " & x & " END)"
                Next
            End If

            ' Jet SQL has no comments: "- -" stays two minus signs. A parameter marker ends at its "?"
            ' (Jet reads "?and" as a parameter and the word and).
            Dim sb As New Text.StringBuilder
            For i = 0 To n - 1
                If parts(i) = "" Then Continue For
                If sb.Length > 0 AndAlso (toks(i).Sp OrElse (toks(i).T = "-" AndAlso toks(i - 1).T = "-") OrElse toks(i - 1).K = "p"c) Then sb.Append(" "c)
                sb.Append(parts(i))
            Next
            sb.Append(after)

            Dim r As New JetResult
            Try
                Using cm As New SqliteCommand(sb.ToString(), db)
                    For i = 0 To values.Count - 1
                        cm.Parameters.Add(New SqliteParameter("@p" & i, values(i)))
                    Next
                    Using rd = cm.ExecuteReader()
                        Dim jt(rd.FieldCount - 1) As Char
                        For i = 0 To rd.FieldCount - 1
                            r.Names.Add(rd.GetName(i))
                            jt(i) = TypeOfDecl(rd.GetDataTypeName(i))
                        Next
                        While rd.Read()
                            Dim row(rd.FieldCount - 1) As Object
                            For i = 0 To row.Length - 1
                                row(i) = ToJet(Raw(rd, i), jt(i))
                            Next
                            r.Rows.Add(row)
                        End While
                        r.Types = New Type(jt.Length - 1) {}
                        For i = 0 To jt.Length - 1
                            r.Types(i) = If(jt(i) = "?"c, Settle(r.Rows, i), ClrType(jt(i)))
                        Next
                        r.Affected = rd.RecordsAffected
                    End Using
                End Using
            Catch ex As SqliteException
                Throw New OleDbException(ex.Message.Split(ControlChars.Lf).Last(), ex)
            End Try
            If kind = "create" OrElse kind = "alter" OrElse kind = "drop" Then tables.Clear()
            Return r
        End Function
    End Class

End Namespace
