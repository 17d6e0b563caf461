''' <summary>
''' Runs the program's SQL statements on BaseConnection. Table, field and condition are joined into
''' the SQL as the callers give them; the D* lookups write the first value found, or the default
''' when there is none, into the caller's variable.
''' </summary>
Public Class BDAL
    Private _BaseConnection As SqlConnection

    ''' <summary>
    ''' The connection to run on; the shared AnbarGlobalConnection.con when none was set. It is
    ''' opened when closed.
    ''' </summary>
    Public Property BaseConnection As SqlConnection
        Get
            If _BaseConnection Is Nothing Then _BaseConnection = AnbarGlobalConnection.con
            If _BaseConnection.State = ConnectionState.Closed Then _BaseConnection.Open()
            Return _BaseConnection
        End Get
        Set(value As SqlConnection)
            _BaseConnection = value
        End Set
    End Property

    Public Sub RunSelectQuery(ByVal Sql As String, ByVal Dt As DataTable)
        Using Da As New SqlDataAdapter(Sql, BaseConnection)
            Da.Fill(Dt)
        End Using
    End Sub

    Private Function Execute(ByVal Sql As String) As Boolean
        Using Cmd As New SqlCommand(Sql, BaseConnection)
            Cmd.ExecuteNonQuery()
        End Using
        Return True
    End Function

    Public Function RunInsertQuery(ByVal Sql As String) As Boolean
        Return Execute(Sql)
    End Function

    Public Function RunUpdateQuery(ByVal Sql As String) As Boolean
        Return Execute(Sql)
    End Function

    Public Function RunDeleteQuery(ByVal Sql As String) As Boolean
        Return Execute(Sql)
    End Function

    ''' <summary>
    ''' Writes the first value of Expr over Table (filtered by Where) into Result, or Default when
    ''' there is no row or the value is NULL.
    ''' </summary>
    Private Sub Lookup(ByVal Expr As String, ByVal Table As String, ByRef Result As Object, ByVal [Default] As Object, ByVal Where As String)
        Using Cmd As New SqlCommand("Select " & Expr & " From " & Table & If(Where.Trim <> "", " Where " & Where, ""), BaseConnection)
            Dim Value As Object = Cmd.ExecuteScalar()
            Result = If(Value Is Nothing OrElse IsDBNull(Value), [Default], Value)
        End Using
    End Sub

    Public Sub DLookField(ByVal Table As String, ByVal Field As String, ByRef Result As Object, ByVal [Default] As Object, Optional ByVal Where As String = "")
        Lookup(Field, Table, Result, [Default], Where)
    End Sub

    Public Sub DMax(ByVal Table As String, ByVal Field As String, ByRef Result As Object, ByVal [Default] As Object, Optional ByVal Where As String = "")
        Lookup("Max(" & Field & ")", Table, Result, [Default], Where)
    End Sub

    Public Sub DSum(ByVal Table As String, ByVal Field As String, ByRef Result As Object, ByVal [Default] As Object, Optional ByVal Where As String = "")
        Lookup("Sum(" & Field & ")", Table, Result, [Default], Where)
    End Sub

    Public Sub DCount(ByVal Table As String, ByRef Result As Object, Optional ByVal Where As String = "")
        Lookup("Count(*)", Table, Result, 0, Where)
    End Sub
End Class
