' Stands in for Microsoft SQL Server (wire protocol TDS 7.4 on loopback, SQL run on SQLite): this file runs
' a client's T-SQL batches on its SQLite connection and describes the results in SQL Server's types.

''' <summary>A column as the database declares it (PRAGMA table_info).</summary>
Public Class ColumnDef
    Public Type As String, NotNull, Key As Boolean
End Class

''' <summary>A result column in SQL Server's terms; Type is bit, tinyint, smallint, int, bigint, real, float, decimal or nvarchar.</summary>
Public Class Column
    Public Name As String, Type As String = "int", Size As Integer, Precision As Byte = 18, Scale As Byte
    Public Nullable As Boolean = True, Key, Identity As Boolean
    ''' <summary>Key information: the number of the column's table in Result.Tables (0 for an expression) and its name there.</summary>
    Public Table As Integer, BaseName As String

    ''' <summary>Takes a declared T-SQL type such as "decimal(18,2)"; False for a type told by the values instead.</summary>
    Public Function SetType(decl As String) As Boolean
        Dim m = Regex.Match(decl.ToLowerInvariant(), "^\[?(\w+)\]?\s*(?:\(\s*(\w+)\s*(?:,\s*(\d+))?\s*\))?")
        Dim arg = m.Groups(2).Value
        Select Case m.Groups(1).Value
            Case "bit", "tinyint", "smallint", "int", "bigint", "real", "float"
                Type = m.Groups(1).Value
            Case "integer"
                Type = "int"
            Case "decimal", "numeric"
                Type = "decimal"
                If arg <> "" Then Precision = CByte(arg)
                If m.Groups(3).Success Then Scale = CByte(m.Groups(3).Value)
            Case "char", "varchar", "nchar", "nvarchar", "text", "ntext"
                Type = "nvarchar"
                Size = If(Integer.TryParse(arg, Size), Math.Min(Size, 4000), 4000)
            Case Else
                Return False
        End Select
        Return True
    End Function

    ''' <summary>The type of a computed column from its values: text nvarchar, real float, integer int (bigint when too big).</summary>
    Public Sub Infer(values As IEnumerable(Of Object))
        Dim present = values.Where(Function(v) Not TypeOf v Is DBNull).ToList()
        If present.Any(Function(v) TypeOf v Is String) Then
            Type = "nvarchar" : Size = 4000
        ElseIf present.Any(Function(v) TypeOf v Is Double) Then
            Type = "float"
        ElseIf present.Any(Function(v) CLng(v) > Integer.MaxValue OrElse CLng(v) < Integer.MinValue) Then
            Type = "bigint"
        End If
    End Sub
End Class

''' <summary>What one statement gives back: rows (Columns set) or a count of changed rows (-1: none to tell).</summary>
Public Class Result
    Public Columns As Column(), Rows As New List(Of Object()), Count As Long = -1
    ''' <summary>The base tables for key information (SET NO_BROWSETABLE ON), else Nothing.</summary>
    Public Tables As List(Of String)
End Class

''' <summary>An error for the client, with SQL Server's number, class and text.</summary>
Public Class ServerError
    Inherits Exception
    Public ReadOnly Number As Integer, [Class] As Byte

    Public Sub New(number As Integer, cls As Byte, message As String)
        MyBase.New(message)
        Me.Number = number : [Class] = cls
    End Sub
End Class

''' <summary>A T-SQL cursor: its query, and once opened its rows (read at OPEN) and the next row's index.</summary>
Public Class Cursor
    Public Query As List(Of Token), Rows As List(Of Object()), Position As Integer
End Class

''' <summary>
''' One client's session: its SQLite connection, SET options, cursors and open transaction. Plain statements run on
''' SQLite after <see cref="SqlTranslator.Translate"/>; DECLARE, SET, OPEN, FETCH, WHILE, BEGIN … END, CLOSE and
''' DEALLOCATE are carried out here.
''' </summary>
Public Class Session
    Implements IDisposable

    ''' <summary>Every table and view with its columns; read again after CREATE, DROP and ALTER.</summary>
    Public Shared Tables As New Dictionary(Of String, Dictionary(Of String, ColumnDef))(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly Db As SqliteConnection
    Private ReadOnly Options As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly Cursors As New Dictionary(Of String, Cursor)(StringComparer.OrdinalIgnoreCase)
    Private Vars As Dictionary(Of String, Object), Output As List(Of Result), Current As Statement
    Public InTransaction As Boolean

    Public Sub New(connectionString As String)
        Db = New SqliteConnection(connectionString)
        Db.Open()
    End Sub

    Public Shared Function ColumnType(owner As String, column As String, tables As List(Of String)) As String
        Dim all = Session.Tables, def As ColumnDef = Nothing
        For Each table In If(owner IsNot Nothing AndAlso all.ContainsKey(owner), New List(Of String) From {owner}, tables)
            If all(table).TryGetValue(column, def) Then Return def.Type
        Next
        Return Nothing
    End Function

    Public Sub LoadSchema()
        Dim all As New Dictionary(Of String, Dictionary(Of String, ColumnDef))(StringComparer.OrdinalIgnoreCase)
        For Each table In Rows("SELECT name FROM sqlite_master WHERE type IN ('table', 'view')").Select(Function(r) CStr(r(0)))
            all(table) = Rows($"PRAGMA table_info([{table}])").ToDictionary(Function(r) CStr(r(1)),
                Function(r) New ColumnDef With {.Type = CStr(r(2)), .NotNull = CLng(r(3)) <> 0, .Key = CLng(r(5)) > 0}, StringComparer.OrdinalIgnoreCase)
        Next
        Tables = all
    End Sub

    Public Sub Execute(sql As String)
        Rows(sql)
    End Sub

    Private Function Rows(sql As String) As List(Of Object())
        Using cmd = Db.CreateCommand()
            cmd.CommandText = sql
            Using rd = cmd.ExecuteReader()
                Return ReadAll(rd)
            End Using
        End Using
    End Function

    Private Shared Function ReadAll(rd As SqliteDataReader) As List(Of Object())
        Dim list As New List(Of Object())
        While rd.Read()
            Dim values(rd.FieldCount - 1) As Object
            rd.GetValues(values)
            list.Add(values)
        End While
        Return list
    End Function

    ''' <summary>A pooled connection opened again: SET options, cursors and an open transaction go.</summary>
    Public Sub Reset()
        Options.Clear()
        Cursors.Clear()
        If InTransaction Then Execute("ROLLBACK") : InTransaction = False
    End Sub

    ''' <summary>Runs a batch; its variables start as the given parameters (names lower-case). Each statement's result is added to results as it ends.</summary>
    Public Sub Run(sql As String, params As IDictionary(Of String, Object), results As List(Of Result))
        Vars = New Dictionary(Of String, Object)(params, StringComparer.OrdinalIgnoreCase)
        Output = results
        Try
            For Each s In SqlTranslator.Parse(sql)
                Exec(s)
            Next
        Catch ex As SqliteException
            Throw ServerErrorOf(ex)
        Catch ex As Exception When Not TypeOf ex Is ServerError
            Throw New ServerError(50000, 16, ex.Message)
        End Try
    End Sub

    Private Sub Exec(s As Statement)
        Current = s
        Dim t = s.Tokens
        Select Case t(0).Text.ToUpperInvariant()
            Case "BEGIN"
                s.Body.ForEach(AddressOf Exec)
            Case "WHILE"
                While Scalar(t.Skip(1), "SELECT CASE WHEN ", " THEN 1 ELSE 0 END") = 1L
                    Exec(s.Body(0))
                End While
            Case "DECLARE"
                If t.Count > 2 AndAlso t(2).IsWord("CURSOR") Then
                    Cursors(t(1).Text) = New Cursor With {.Query = t.Skip(t.FindIndex(Function(x) x.IsWord("FOR")) + 1).ToList()}
                Else
                    t.Where(Function(x) x.Kind = TokenKind.Var).ToList().ForEach(Sub(x) Vars(x.Text) = DBNull.Value)
                End If
            Case "SET"
                If t(1).Kind = TokenKind.Var Then
                    Vars(t(1).Text) = Scalar(t.Skip(3), "SELECT ", "")
                ElseIf t.Last.IsWord("ON") Then
                    Options.Add(t(1).Text)
                ElseIf t.Last.IsWord("OFF") Then
                    Options.Remove(t(1).Text)
                End If
            Case "OPEN"
                Dim c = Cursors(t(1).Text)
                Using cmd = Command(c.Query, "", ""), rd = cmd.ExecuteReader()
                    c.Rows = ReadAll(rd)
                End Using
                c.Position = 0
            Case "FETCH"
                Fetch(t)
            Case "CLOSE"
                Cursors(t(1).Text).Rows = Nothing
            Case "DEALLOCATE"
                Cursors.Remove(t(1).Text)
            Case Else
                Query(t)
        End Select
    End Sub

    ''' <summary>FETCH [NEXT] [FROM] cursor INTO @a, @b: the next row into the variables; @@FETCH_STATUS 0, or -1 past the last row.</summary>
    Private Sub Fetch(t As List(Of Token))
        Dim into = t.FindIndex(Function(x) x.IsWord("INTO"))
        Dim c = Cursors(t(into - 1).Text)
        Dim found = c.Position < c.Rows.Count
        Vars("@@fetch_status") = If(found, 0L, -1L)
        If Not found Then Return
        Dim targets = t.Skip(into + 1).Where(Function(x) x.Kind = TokenKind.Var).ToList()
        For i = 0 To targets.Count - 1
            Vars(targets(i).Text) = c.Rows(c.Position)(i)
        Next
        c.Position += 1
    End Sub

    Private Function Scalar(expr As IEnumerable(Of Token), prefix As String, suffix As String) As Object
        Using cmd = Command(expr, prefix, suffix)
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>The statement translated for SQLite, between prefix and suffix, with the variables it names bound.</summary>
    Private Function Command(tokens As IEnumerable(Of Token), prefix As String, suffix As String) As SqliteCommand
        Dim used As New List(Of String), cmd = Db.CreateCommand()
        cmd.CommandText = prefix & SqlTranslator.Translate(tokens, Vars, used) & suffix
        For Each name In used.Distinct()
            If Not Vars.ContainsKey(name) Then Throw New ServerError(137, 15, $"Must declare the scalar variable ""{name}"".")
            cmd.Parameters.AddWithValue(SqlTranslator.ParamName(name), SqliteValue(Vars(name)))
        Next
        Return cmd
    End Function

    ''' <summary>
    ''' A client's value as SQLite keeps it: 'True'/'False' as 1/0 (for bit columns); decimals as integers when whole,
    ''' else as doubles, so that they compare equal with the numbers stored in decimal columns.
    ''' </summary>
    Private Shared Function SqliteValue(v As Object) As Object
        If TypeOf v Is String AndAlso SqlTranslator.BitValue(v) IsNot Nothing Then Return SqlTranslator.BitValue(v)
        If TypeOf v Is Decimal Then
            Dim d = CDec(v)
            Return If(d = Decimal.Truncate(d) AndAlso Math.Abs(d) < Long.MaxValue, CLng(d), CDbl(d))
        End If
        Return v
    End Function

    ''' <summary>
    ''' A plain statement on SQLite. Under SET FMTONLY ON only a SELECT runs, for its columns. Under SET NO_BROWSETABLE ON
    ''' the result carries key information: base tables and names, key columns, and NOT NULL as declared.
    ''' </summary>
    Private Sub Query(t As List(Of Token))
        Dim fmtOnly = Options.Contains("FMTONLY"), ddl = {"CREATE", "DROP", "ALTER"}.Contains(t(0).Text.ToUpperInvariant())
        If fmtOnly AndAlso Not t(0).IsWord("SELECT") Then Return
        Dim res As New Result
        Using cmd = Command(t, "", ""), rd = cmd.ExecuteReader()
            If rd.FieldCount = 0 Then
                res.Count = If(ddl, -1, rd.RecordsAffected)
            Else
                Dim info = rd.GetSchemaTable()
                If Not fmtOnly Then res.Rows = ReadAll(rd)
                If Options.Contains("NO_BROWSETABLE") Then res.Tables = New List(Of String)
                res.Columns = Enumerable.Range(0, rd.FieldCount).Select(Function(i) Describe(rd.GetName(i), info.Rows(i), res, i)).ToArray()
            End If
        End Using
        Output.Add(res)
        If ddl Then LoadSchema()
    End Sub

    Private Shared Function Describe(name As String, info As DataRow, res As Result, i As Integer) As Column
        Dim c As New Column With {.Name = name}
        Dim table = TryCast(info("BaseTableName"), String), baseName = TryCast(info("BaseColumnName"), String)
        Dim def As ColumnDef = Nothing
        If table IsNot Nothing AndAlso Tables.ContainsKey(table) Then Tables(table).TryGetValue(baseName, def)
        If def Is Nothing OrElse Not c.SetType(def.Type) Then c.Infer(res.Rows.Select(Function(r) r(i)))
        If def Is Nothing Then
            ' an expression without alias has no name in SQL Server
            If name.IndexOfAny({"("c, " "c}) >= 0 Then c.Name = ""
        Else
            c.Identity = def.Key AndAlso def.Type = "INTEGER"  ' an IDENTITY column, translated to SQLite's rowid
            If res.Tables IsNot Nothing Then
                If Not res.Tables.Contains(table) Then res.Tables.Add(table)
                c.Table = res.Tables.IndexOf(table) + 1
                c.BaseName = baseName
                c.Key = def.Key
                c.Nullable = Not (def.NotNull OrElse def.Key)
            End If
        End If
        Return c
    End Function

    ''' <summary>SQLite's constraint errors in SQL Server's words; other errors keep SQLite's text.</summary>
    Private Function ServerErrorOf(ex As SqliteException) As ServerError
        Dim m = Regex.Match(ex.Message, "constraint failed: (\w+)\.(\w+)")
        Dim table = m.Groups(1).Value
        Select Case ex.SqliteExtendedErrorCode
            Case 1555, 2067 ' SQLITE_CONSTRAINT_PRIMARYKEY, SQLITE_CONSTRAINT_UNIQUE
                Dim kind = If(ex.SqliteExtendedErrorCode = 1555, "PRIMARY KEY", "UNIQUE KEY")
                Dim sql = CStr(Rows($"SELECT sql FROM sqlite_master WHERE name = '{table}'")(0)(0))
                Dim named = Regex.Match(sql, "CONSTRAINT\s+\[?(\w+)\]?\s+" & kind.Split(" "c)(0), RegexOptions.IgnoreCase)
                Dim constraint = If(named.Success, named.Groups(1).Value, If(kind = "UNIQUE KEY", "UQ_", "PK_") & table)
                Return New ServerError(2627, 14, $"Violation of {kind} constraint '{constraint}'. Cannot insert duplicate key in object 'dbo.{table}'.")
            Case 1299 ' SQLITE_CONSTRAINT_NOTNULL
                Dim dbName = Path.GetFileNameWithoutExtension(Db.DataSource)
                Return New ServerError(515, 16, $"Cannot insert the value NULL into column '{m.Groups(2).Value}', table '{dbName}.dbo.{table}'; column does not allow nulls. {Current.Tokens(0).Text.ToUpperInvariant()} fails.")
        End Select
        Return New ServerError(50000, 16, ex.Message)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Db.Dispose()
    End Sub
End Class
