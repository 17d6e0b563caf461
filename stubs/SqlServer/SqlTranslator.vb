' Stands in for Microsoft SQL Server (wire protocol TDS 7.4 on loopback, SQL run on SQLite): this file reads
' T-SQL, splits a batch into statements and rewrites each statement for SQLite.

Public Enum TokenKind
    Word    ' bare identifier or keyword
    Name    ' [bracketed] or "quoted" identifier, Text without the quotes
    Str     ' string literal ('…' or N'…'), Text is the value
    Num
    Var     ' @variable or @@global, lower-case (T-SQL names are case-insensitive)
    Sym
End Enum

Public Class Token
    Public ReadOnly Kind As TokenKind, Text As String

    Public Sub New(kind As TokenKind, text As String)
        Me.Kind = kind : Me.Text = text
    End Sub

    Public Function IsWord(word As String) As Boolean
        Return Kind = TokenKind.Word AndAlso String.Equals(Text, word, StringComparison.OrdinalIgnoreCase)
    End Function

    Public Function IsSym(s As String) As Boolean
        Return Kind = TokenKind.Sym AndAlso Text = s
    End Function

    Public ReadOnly Property IsIdentifier As Boolean
        Get
            Return Kind = TokenKind.Word OrElse Kind = TokenKind.Name
        End Get
    End Property
End Class

''' <summary>One statement; a BEGIN … END block holds its statements in Body, a WHILE its one statement.</summary>
Public Class Statement
    Public Tokens As List(Of Token), Body As New List(Of Statement)
End Class

Public Module SqlTranslator
    ''' <summary>Keywords that begin a statement (T-SQL needs no ";" between statements).</summary>
    Private ReadOnly Starters As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "SELECT", "INSERT", "UPDATE", "DELETE", "CREATE", "DROP", "ALTER", "DECLARE", "SET", "OPEN", "FETCH",
        "CLOSE", "DEALLOCATE", "WHILE", "BEGIN", "END"}
    ''' <summary>Words after which a starter keyword goes on with the statement (UNION SELECT, CURSOR FOR SELECT, VIEW … AS SELECT, ON DELETE).</summary>
    Private ReadOnly Joiners As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "UNION", "ALL", "EXCEPT", "INTERSECT", "FOR", "AS", "ON"}

    Public Function Tokenize(sql As String) As List(Of Token)
        Dim list As New List(Of Token), i = 0
        While i < sql.Length
            Dim c = sql(i), start = i, nextC = If(i + 1 < sql.Length, sql(i + 1), ChrW(0))
            If Char.IsWhiteSpace(c) Then
                i += 1
            ElseIf c = "-"c AndAlso nextC = "-"c Then
                i = sql.IndexOf(vbLf, i)
                If i < 0 Then i = sql.Length
            ElseIf c = "/"c AndAlso nextC = "*"c Then
                i = sql.IndexOf("*/", i + 2)
                i = If(i < 0, sql.Length, i + 2)
            ElseIf c = "'"c OrElse (Char.ToUpperInvariant(c) = "N"c AndAlso nextC = "'"c) Then
                i = sql.IndexOf("'"c, i) + 1
                Dim value As New StringBuilder
                While i < sql.Length AndAlso Not (sql(i) = "'"c AndAlso (i + 1 = sql.Length OrElse sql(i + 1) <> "'"c))
                    value.Append(sql(i))
                    i += If(sql(i) = "'"c, 2, 1)
                End While
                i += 1
                list.Add(New Token(TokenKind.Str, value.ToString()))
            ElseIf c = "["c OrElse c = """"c Then
                Dim e = sql.IndexOf(If(c = "["c, "]"c, """"c), i + 1)
                list.Add(New Token(TokenKind.Name, sql.Substring(i + 1, e - i - 1)))
                i = e + 1
            ElseIf c = "@"c OrElse c = "_"c OrElse c = "#"c OrElse Char.IsLetter(c) Then
                i += 1
                While i < sql.Length AndAlso (Char.IsLetterOrDigit(sql(i)) OrElse "_@#$".Contains(sql(i)))
                    i += 1
                End While
                Dim w = sql.Substring(start, i - start)
                list.Add(If(c = "@"c, New Token(TokenKind.Var, w.ToLowerInvariant()), New Token(TokenKind.Word, w)))
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso Char.IsDigit(nextC)) Then
                i += 1
                While i < sql.Length AndAlso (Char.IsLetterOrDigit(sql(i)) OrElse sql(i) = "."c)
                    i += 1
                End While
                list.Add(New Token(TokenKind.Num, sql.Substring(start, i - start)))
            Else
                Dim n = If(i + 1 < sql.Length AndAlso {"<>", "<=", ">=", "!=", "||"}.Contains(sql.Substring(i, 2)), 2, 1)
                list.Add(New Token(TokenKind.Sym, sql.Substring(i, n)))
                i += n
            End If
        End While
        Return list
    End Function

    ''' <summary>Splits a batch into statements, by ";" or by a keyword that begins a new one, and nests BEGIN … END and WHILE.</summary>
    Public Function Parse(sql As String) As List(Of Statement)
        Dim flat As New List(Of List(Of Token)), cur As New List(Of Token), depth = 0, cases = 0
        For Each t In Tokenize(sql)
            If depth = 0 AndAlso t.IsSym(";") Then
                If cur.Count > 0 Then flat.Add(cur) : cur = New List(Of Token)
                Continue For
            End If
            If t.IsSym("(") Then depth += 1
            If t.IsSym(")") Then depth -= 1
            If depth = 0 AndAlso t.Kind = TokenKind.Word Then
                If t.IsWord("CASE") Then
                    cases += 1
                ElseIf t.IsWord("END") AndAlso cases > 0 Then
                    cases -= 1
                ElseIf cur.Count > 0 AndAlso Starters.Contains(t.Text) AndAlso Begins(t, cur) Then
                    flat.Add(cur) : cur = New List(Of Token)
                End If
            End If
            cur.Add(t)
        Next
        If cur.Count > 0 Then flat.Add(cur)
        Return Block(flat, 0)
    End Function

    Private Function Begins(t As Token, cur As List(Of Token)) As Boolean
        If cur.Last.Kind = TokenKind.Word AndAlso Joiners.Contains(cur.Last.Text) Then Return False
        If t.IsWord("SET") AndAlso cur(0).IsWord("UPDATE") Then Return cur.Any(Function(x) x.IsWord("SET"))
        If t.IsWord("SELECT") AndAlso cur(0).IsWord("INSERT") Then Return cur.Any(Function(x) x.IsWord("VALUES") OrElse x.IsWord("SELECT"))
        Return True
    End Function

    ''' <summary>The statements from pos up to an END (which is passed over) or the end of the batch.</summary>
    Private Function Block(flat As List(Of List(Of Token)), ByRef pos As Integer) As List(Of Statement)
        Dim list As New List(Of Statement)
        While pos < flat.Count AndAlso Not flat(pos)(0).IsWord("END")
            list.Add(NextStatement(flat, pos))
        End While
        pos += 1
        Return list
    End Function

    Private Function NextStatement(flat As List(Of List(Of Token)), ByRef pos As Integer) As Statement
        Dim s As New Statement With {.Tokens = flat(pos)}
        pos += 1
        If s.Tokens(0).IsWord("BEGIN") Then s.Body = Block(flat, pos)
        If s.Tokens(0).IsWord("WHILE") AndAlso pos < flat.Count Then s.Body.Add(NextStatement(flat, pos))
        Return s
    End Function

    ''' <summary>The SQLite parameter standing for a T-SQL variable (@@FETCH_STATUS is no valid SQLite name).</summary>
    Public Function ParamName(var As String) As String
        Return var.Replace("@@", "@__")
    End Function

    ''' <summary>'True' and 'False' (any case) as bit values, else Nothing: SQL Server turns them into 1 and 0 for a bit.</summary>
    Public Function BitValue(text As String) As Object
        If text.Equals("true", StringComparison.OrdinalIgnoreCase) Then Return 1L
        If text.Equals("false", StringComparison.OrdinalIgnoreCase) Then Return 0L
        Return Nothing
    End Function

    ''' <summary>
    ''' One statement in SQLite's words: no dbo. prefix, ISNULL as IFNULL, 'True'/'False' as 1/0, + between text
    ''' operands as ||, IDENTITY columns as INTEGER (SQLite's rowid) whose PRIMARY KEY is AUTOINCREMENT, so that, as
    ''' on SQL Server, a deleted row's value is never handed out again. Variables become parameters, added to used.
    ''' </summary>
    Public Function Translate(source As IEnumerable(Of Token), vars As IDictionary(Of String, Object), used As List(Of String)) As String
        Dim src = source.ToList(), t As New List(Of Token), identity As Boolean
        For i = 0 To src.Count - 1
            If src(i).IsIdentifier AndAlso src(i).Text.Equals("dbo", StringComparison.OrdinalIgnoreCase) AndAlso i + 1 < src.Count AndAlso src(i + 1).IsSym(".") Then
                i += 1
            ElseIf src(i).IsWord("IDENTITY") AndAlso i + 1 < src.Count AndAlso src(i + 1).IsSym("(") Then
                ' the declared type before it, e.g. "int" or "numeric ( 18 , 0 )", becomes INTEGER
                If t.Last.IsSym(")") Then
                    Dim open = t.FindLastIndex(Function(x) x.IsSym("("))
                    t.RemoveRange(open, t.Count - open)
                End If
                t(t.Count - 1) = New Token(TokenKind.Word, "INTEGER")
                i = src.FindIndex(i, Function(x) x.IsSym(")"))
                identity = True
            Else
                t.Add(src(i))
                If identity AndAlso src(i).IsWord("KEY") Then t.Add(New Token(TokenKind.Word, "AUTOINCREMENT")) : identity = False
            End If
        Next
        Dim tables = t.Where(Function(x) x.IsIdentifier AndAlso Session.Tables.ContainsKey(x.Text)).Select(Function(x) x.Text).ToList()
        Dim sql As New StringBuilder
        For i = 0 To t.Count - 1
            Dim k = t(i)
            Select Case k.Kind
                Case TokenKind.Str
                    Dim bit = BitValue(k.Text)
                    sql.Append(If(bit IsNot Nothing, bit.ToString(), "'" & k.Text.Replace("'", "''") & "'"))
                Case TokenKind.Name
                    sql.Append("[" & k.Text & "]")
                Case TokenKind.Var
                    used.Add(k.Text)
                    sql.Append(ParamName(k.Text))
                Case TokenKind.Sym
                    Dim joins = k.Text = "+" AndAlso (IsText(t, i - 1, True, tables, vars) OrElse IsText(t, i + 1, False, tables, vars))
                    sql.Append(If(joins, "||", k.Text))
                Case Else
                    sql.Append(If(k.IsWord("isnull") AndAlso i + 1 < t.Count AndAlso t(i + 1).IsSym("("), "ifnull", k.Text))
            End Select
            sql.Append(" "c)
        Next
        Return sql.ToString()
    End Function

    ''' <summary>Whether the operand of + at position i (just left or right of it) is text: a string literal, a variable holding text, or a char/text column of a table the statement names.</summary>
    Private Function IsText(t As List(Of Token), i As Integer, leftSide As Boolean, tables As List(Of String), vars As IDictionary(Of String, Object)) As Boolean
        If i < 0 OrElse i >= t.Count Then Return False
        Dim k = t(i)
        If k.Kind = TokenKind.Str Then Return BitValue(k.Text) Is Nothing
        If k.Kind = TokenKind.Var Then Return vars.ContainsKey(k.Text) AndAlso TypeOf vars(k.Text) Is String
        If Not k.IsIdentifier Then Return False
        Dim col = i, owner As String = Nothing
        If leftSide Then
            If i >= 2 AndAlso t(i - 1).IsSym(".") Then owner = t(i - 2).Text
        Else
            While col + 2 < t.Count AndAlso t(col + 1).IsSym(".")
                owner = t(col).Text
                col += 2
            End While
        End If
        Dim type = Session.ColumnType(owner, t(col).Text, tables)
        Return type IsNot Nothing AndAlso (type.Contains("char", StringComparison.OrdinalIgnoreCase) OrElse type.Contains("text", StringComparison.OrdinalIgnoreCase))
    End Function
End Module
