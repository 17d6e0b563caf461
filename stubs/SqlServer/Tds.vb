' Stands in for Microsoft SQL Server (wire protocol TDS 7.4 on loopback, SQL run on SQLite): this file speaks the
' protocol: prelogin without TLS, login, SQL batches, sp_executesql calls, transactions and attention.

''' <summary>One client connection: reads TDS messages, runs them in its <see cref="Session"/> and answers.</summary>
Public Class TdsConnection
    Private ReadOnly Client As TcpClient, Net As NetworkStream, Db As Session
    Private PacketId As Byte

    Public Sub New(client As TcpClient, db As Session)
        Me.Client = client : Net = client.GetStream() : Me.Db = db
    End Sub

    Public Sub Run()
        Try
            Do
                Dim type, status As Byte
                Dim msg = Receive(type, status)
                If (status And 8) <> 0 Then Db.Reset()
                Select Case type
                    Case &H12 : Send(Prelogin())
                    Case &H10 : Send(Login())
                    Case &H1 : Answer(Encoding.Unicode.GetString(msg, HeadersLength(msg), msg.Length - HeadersLength(msg)), New Dictionary(Of String, Object), False)
                    Case &H3 : Rpc(msg)
                    Case &HE : Transaction(msg)
                    Case &H6 : Send(New TdsWriter().Done(&HFD, &H20, 0, 0))
                End Select
            Loop
        Catch ex As Exception
            If Not TypeOf ex Is IOException Then Console.Error.WriteLine(ex)
        Finally
            Db.Dispose()
            Client.Close()
        End Try
    End Sub

    ''' <summary>One message (its packets joined); status gathers the packets' status bits (8: reset the connection).</summary>
    Private Function Receive(ByRef type As Byte, ByRef status As Byte) As Byte()
        Dim data As New MemoryStream, head(7) As Byte
        status = 0
        Do
            Net.ReadExactly(head)
            type = head(0)
            status = status Or head(1)
            Dim body(head(2) * 256 + head(3) - 9) As Byte
            Net.ReadExactly(body)
            data.Write(body)
        Loop Until (head(1) And 1) <> 0
        Return data.ToArray()
    End Function

    ''' <summary>Sends a reply as packets of at most 4096 bytes.</summary>
    Private Sub Send(w As TdsWriter)
        Dim data = w.ToArray(), pos = 0
        Do
            Dim n = Math.Min(4088, data.Length - pos)
            Net.Write({4, CByte(If(pos + n = data.Length, 1, 0)), CByte((n + 8) >> 8), CByte((n + 8) And 255), 0, 0, PacketId, 0})
            Net.Write(data, pos, n)
            PacketId = CByte((PacketId + 1) And 255)
            pos += n
        Loop While pos < data.Length
    End Sub

    ''' <summary>The length of ALL_HEADERS at the start of a batch, call or transaction request.</summary>
    Private Shared Function HeadersLength(msg As Byte()) As Integer
        Return BitConverter.ToInt32(msg, 0)
    End Function

    ''' <summary>Version 16.0.1000, encryption not supported (so no TLS), no thread id, no MARS.</summary>
    Private Shared Function Prelogin() As TdsWriter
        Dim w As New TdsWriter
        ' options (token, offset, length, both big-endian): VERSION, ENCRYPTION, INSTOPT, THREADID, MARS; then their data
        w.Write({0, 0, 26, 0, 6, 1, 0, 32, 0, 1, 2, 0, 33, 0, 1, 3, 0, 34, 0, 0, 4, 0, 34, 0, 1, &HFF,
                 16, 0, 3, &HE8, 0, 0, 2, 0, 0})
        Return w
    End Function

    ''' <summary>Any login is accepted: the collation (for varchar parameters), LOGINACK for TDS 7.4, DONE.</summary>
    Private Shared Function Login() As TdsWriter
        Dim w As New TdsWriter
        w.EnvChange(7, TdsWriter.Collation, {})
        w.Token(&HAD, Sub(t)
                          t.Write(CByte(1))
                          t.Write({&H74, 0, 0, 4})
                          t.BVarChar("Microsoft SQL Server")
                          t.Write({16, 0, 3, &HE8})
                      End Sub)
        Return w.Done(&HFD, 0, 0, 0)
    End Function

    ''' <summary>A remote procedure call; only sp_executesql (id 10) is served: statement, declarations, then the parameters.</summary>
    Private Sub Rpc(msg As Byte())
        Dim r As New BinaryReader(New MemoryStream(msg)), proc As String, values As New List(Of KeyValuePair(Of String, Object))
        r.BaseStream.Position = HeadersLength(msg)
        Try
            Dim nameLength = r.ReadUInt16()
            proc = If(nameLength = &HFFFF, r.ReadUInt16().ToString(), Encoding.Unicode.GetString(r.ReadBytes(nameLength * 2)))
            r.ReadUInt16()
            While r.BaseStream.Position < msg.Length
                Dim name = Encoding.Unicode.GetString(r.ReadBytes(r.ReadByte() * 2)).ToLowerInvariant()
                r.ReadByte()
                values.Add(KeyValuePair.Create(name, ReadValue(r)))
            End While
        Catch ex As ServerError
            Reply(New List(Of Result), ex, True)
            Return
        End Try
        If proc = "10" OrElse proc.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
            Answer(CStr(values(0).Value), values.Skip(2).ToDictionary(Function(p) p.Key, Function(p) p.Value), True)
        Else
            Reply(New List(Of Result), New ServerError(2812, 16, $"Could not find stored procedure '{proc}'."), True)
        End If
    End Sub

    ''' <summary>A parameter's TYPE_INFO and value, as the .NET value SQLite takes (DBNull for NULL).</summary>
    Private Shared Function ReadValue(r As BinaryReader) As Object
        Dim type = r.ReadByte()
        Select Case type
            Case &H30, &H32 : Return CLng(r.ReadByte()) ' tinyint, bit
            Case &H34 : Return CLng(r.ReadInt16())
            Case &H38 : Return CLng(r.ReadInt32())
            Case &H7F : Return r.ReadInt64()
            Case &H3B : Return CDbl(r.ReadSingle())
            Case &H3E : Return r.ReadDouble()
            Case &H26, &H68, &H6D ' intn, bitn, floatn: max length, then length and value
                r.ReadByte()
                Select Case r.ReadByte()
                    Case 0 : Return DBNull.Value
                    Case 1 : Return CLng(r.ReadByte())
                    Case 2 : Return CLng(r.ReadInt16())
                    Case 4 : Return If(type = &H6D, CObj(CDbl(r.ReadSingle())), CLng(r.ReadInt32()))
                    Case Else : Return If(type = &H6D, CObj(r.ReadDouble()), r.ReadInt64())
                End Select
            Case &H6A, &H6C ' decimal, numeric: max length, precision, scale; length, sign, magnitude
                r.ReadBytes(2)
                Dim scale = r.ReadByte(), length = r.ReadByte()
                If length = 0 Then Return DBNull.Value
                Dim sign = r.ReadByte()
                Dim value = CDec(New BigInteger(r.ReadBytes(length - 1), isUnsigned:=True)) / CDec(Math.Pow(10, scale))
                Return If(sign = 1, value, -value)
            Case &HE7, &HEF, &HA7, &HAF, &H63, &H23 ' nvarchar, nchar, varchar, char, ntext, text: max length, collation; value
                Dim isLong = type = &H63 OrElse type = &H23, max = If(isLong, r.ReadInt32(), r.ReadUInt16())
                r.ReadBytes(5)
                Dim bytes As Byte()
                If max = &HFFFF Then ' nvarchar(max): total length, then chunks up to a zero-length one
                    If r.ReadUInt64() = ULong.MaxValue Then Return DBNull.Value
                    Dim all As New MemoryStream
                    Dim chunk = r.ReadInt32()
                    While chunk > 0
                        all.Write(r.ReadBytes(chunk))
                        chunk = r.ReadInt32()
                    End While
                    bytes = all.ToArray()
                Else
                    Dim length = If(isLong, r.ReadInt32(), r.ReadUInt16())
                    If length = If(isLong, -1, &HFFFF) Then Return DBNull.Value
                    bytes = r.ReadBytes(length)
                End If
                Return If(type = &HA7 OrElse type = &HAF OrElse type = &H23, Encoding.Latin1, Encoding.Unicode).GetString(bytes)
        End Select
        Throw New ServerError(8016, 16, $"The parameter type 0x{type:X2} is not supported.")
    End Function

    ''' <summary>Begin (5), commit (7) or rollback (8) of a transaction, answered with its ENVCHANGE (8, 9, 10).</summary>
    Private Sub Transaction(msg As Byte())
        Dim w As New TdsWriter, kind = BitConverter.ToUInt16(msg, HeadersLength(msg))
        Dim descriptor As Byte() = {1, 0, 0, 0, 0, 0, 0, 0}, none As Byte() = {}
        Try
            Db.Execute(If(kind = 5, "BEGIN", If(kind = 7, "COMMIT", "ROLLBACK")))
            Db.InTransaction = kind = 5
            w.EnvChange(CByte(If(kind = 5, 8, If(kind = 7, 9, 10))), If(kind = 5, descriptor, none), If(kind = 5, none, descriptor))
            w.Done(&HFD, 0, 0, 0)
        Catch ex As SqliteException
            w.ErrorToken(New ServerError(3902, 16, ex.Message))
            w.Done(&HFD, 2, 0, 0)
        End Try
        Send(w)
    End Sub

    Private Sub Answer(sql As String, params As Dictionary(Of String, Object), rpc As Boolean)
        Dim results As New List(Of Result)
        Try
            Db.Run(sql, params, results)
            Reply(results, Nothing, rpc)
        Catch ex As ServerError
            Reply(results, ex, rpc)
        End Try
    End Sub

    ''' <summary>
    ''' The statements' results, each closed by DONE (DONEINPROC in a call), then an error if one stopped the batch,
    ''' then the final DONE (for a call: RETURNSTATUS and DONEPROC).
    ''' </summary>
    Private Sub Reply(results As List(Of Result), err As ServerError, rpc As Boolean)
        Dim w As New TdsWriter
        For Each res In results
            w.Result(res, CByte(If(rpc, &HFF, &HFD)))
        Next
        If err IsNot Nothing Then w.ErrorToken(err)
        If rpc Then
            w.Write(CByte(&H79))
            w.Write(0)
        End If
        Send(w.Done(CByte(If(rpc, &HFE, &HFD)), CUShort(If(err Is Nothing, 0, 2)), 0, 0))
    End Sub
End Class

''' <summary>Writes TDS tokens (little-endian) into memory.</summary>
Public Class TdsWriter
    Inherits BinaryWriter

    ''' <summary>SQL_Latin1_General_CP1_CI_AS.</summary>
    Public Shared ReadOnly Collation As Byte() = {9, 4, &HD0, 0, &H34}
    ''' <summary>Per fixed-size type: the type when NOT NULL, the nullable type, the value's length.</summary>
    Private Shared ReadOnly Fixed As New Dictionary(Of String, Byte()) From {
        {"bit", {&H32, &H68, 1}}, {"tinyint", {&H30, &H26, 1}}, {"smallint", {&H34, &H26, 2}}, {"int", {&H38, &H26, 4}},
        {"bigint", {&H7F, &H26, 8}}, {"real", {&H3B, &H6D, 4}}, {"float", {&H3E, &H6D, 8}}}

    Public Sub New()
        MyBase.New(New MemoryStream())
    End Sub

    Public Function ToArray() As Byte()
        Return DirectCast(BaseStream, MemoryStream).ToArray()
    End Function

    Public Sub BVarChar(s As String)
        Write(CByte(s.Length))
        Write(Encoding.Unicode.GetBytes(s))
    End Sub

    Public Sub USVarChar(s As String)
        Write(CUShort(s.Length))
        Write(Encoding.Unicode.GetBytes(s))
    End Sub

    ''' <summary>A token with a 2-byte length before its body.</summary>
    Public Sub Token(id As Byte, body As Action(Of TdsWriter))
        Dim t As New TdsWriter
        body(t)
        Write(id)
        Write(CUShort(t.ToArray().Length))
        Write(t.ToArray())
    End Sub

    Public Function Done(token As Byte, status As UShort, command As UShort, count As Long) As TdsWriter
        Write(token)
        Write(status)
        Write(command)
        Write(count)
        Return Me
    End Function

    Public Sub EnvChange(type As Byte, newValue As Byte(), oldValue As Byte())
        Token(&HE3, Sub(t)
                        t.Write(type)
                        t.Write(CByte(newValue.Length))
                        t.Write(newValue)
                        t.Write(CByte(oldValue.Length))
                        t.Write(oldValue)
                    End Sub)
    End Sub

    Public Sub ErrorToken(e As ServerError)
        Token(&HAA, Sub(t)
                        t.Write(e.Number)
                        t.Write(CByte(1))
                        t.Write(e.Class)
                        t.USVarChar(e.Message)
                        t.BVarChar("SqlServer")
                        t.BVarChar("")
                        t.Write(1)
                    End Sub)
    End Sub

    ''' <summary>
    ''' A result: COLMETADATA, with key information TABNAME and COLINFO, the ROWs, and DONE with the row count. A SELECT's
    ''' DONE names the SELECT command (0xC1) so that the client does not count its rows as changed; a count of changed
    ''' rows goes alone in a DONE.
    ''' </summary>
    Public Sub Result(res As Result, doneToken As Byte)
        If res.Columns Is Nothing Then
            Done(doneToken, CUShort(If(res.Count < 0, 1, &H11)), 0, Math.Max(res.Count, 0))
            Return
        End If
        Write(CByte(&H81))
        Write(CUShort(res.Columns.Length))
        For Each c In res.Columns
            Write(0UI)
            Write(CUShort(If(c.Nullable, 1, 0) Or 8 Or If(c.Identity, &H10, 0)))
            If c.Type = "decimal" Then
                Write({&H6A, 17, c.Precision, c.Scale})
            ElseIf c.Type = "nvarchar" Then
                Write(CByte(&HE7))
                Write(CUShort(c.Size * 2))
                Write(Collation)
            ElseIf c.Nullable Then
                Write({Fixed(c.Type)(1), Fixed(c.Type)(2)})
            Else
                Write(Fixed(c.Type)(0))
            End If
            BVarChar(c.Name)
        Next
        If res.Tables IsNot Nothing Then KeyInfo(res)
        For Each row In res.Rows
            Write(CByte(&HD1))
            For i = 0 To row.Length - 1
                Value(res.Columns(i), row(i))
            Next
        Next
        Done(doneToken, &H11, &HC1, res.Rows.Count)
    End Sub

    ''' <summary>TABNAME (each base table, one name part) and COLINFO (per column its table, key 0x08, expression 0x04, other base name 0x20).</summary>
    Private Sub KeyInfo(res As Result)
        Token(&HA4, Sub(t)
                        For Each table In res.Tables
                            t.Write(CByte(1))
                            t.USVarChar(table)
                        Next
                    End Sub)
        Token(&HA5, Sub(t)
                        For i = 0 To res.Columns.Length - 1
                            Dim c = res.Columns(i), renamed = c.Table > 0 AndAlso c.BaseName <> c.Name
                            t.Write({CByte(i + 1), CByte(c.Table), CByte(If(c.Table = 0, 4, 0) Or If(c.Key, 8, 0) Or If(renamed, &H20, 0))})
                            If renamed Then t.BVarChar(c.BaseName)
                        Next
                    End Sub)
    End Sub

    ''' <summary>One value of a ROW in its column's type; SQLite's integers, doubles and texts are converted.</summary>
    Private Sub Value(c As Column, v As Object)
        Dim isNull = TypeOf v Is DBNull
        If isNull AndAlso Not c.Nullable Then v = 0L : isNull = False
        Select Case c.Type
            Case "nvarchar"
                If isNull Then Write(UShort.MaxValue) : Return
                Dim bytes = Encoding.Unicode.GetBytes(Convert.ToString(v, Globalization.CultureInfo.InvariantCulture))
                Write(CUShort(bytes.Length))
                Write(bytes)
            Case Else
                If c.Type = "decimal" Then
                    Write(CByte(If(isNull, 0, 17)))
                ElseIf c.Nullable Then
                    Write(CByte(If(isNull, 0, Fixed(c.Type)(2))))
                End If
                If isNull Then Return
                If TypeOf v Is String Then v = If(SqlTranslator.BitValue(v), Val(v)) ' text read as a number, as SQL Server does
                Select Case c.Type
                    Case "decimal" ' sign (1 positive), then the 16-byte magnitude scaled by 10^scale
                        Dim d = Math.Round(Convert.ToDecimal(v), c.Scale), magnitude(15) As Byte
                        Dim scaled As New BigInteger(Math.Abs(d) * CDec(Math.Pow(10, c.Scale)))
                        scaled.ToByteArray().CopyTo(magnitude, 0)
                        Write(d >= 0)
                        Write(magnitude)
                    Case "bit" : Write(CDbl(v) <> 0)
                    Case "tinyint" : Write(CByte(v))
                    Case "smallint" : Write(CShort(v))
                    Case "int" : Write(CInt(v))
                    Case "bigint" : Write(CLng(v))
                    Case "real" : Write(CSng(v))
                    Case "float" : Write(CDbl(v))
                End Select
        End Select
    End Sub
End Class
