''' <summary>
''' Base of the typed table adapters that are missing from the DataSet designers: Connection and
''' ClearBeforeFill as the generated adapters have them; runs parameterized SQL.
''' </summary>
Public MustInherit Class TableAdapterBase
    Inherits System.ComponentModel.Component
    ''' <summary>
    ''' Nothing until first read: the getter then builds a connection from the settings string, and
    ''' a set value replaces it.
    ''' </summary>
    Private _connection As SqlConnection
    Public Property ClearBeforeFill As Boolean = True

    Friend Property Connection As SqlConnection
        Get
            If _connection Is Nothing Then _connection = New SqlConnection(My.Settings.DandanpezeshkiConnectionString)
            Return _connection
        End Get
        Set(value As SqlConnection)
            _connection = value
        End Set
    End Property

    Protected Function Command(sql As String, ParamArray nameValues() As Object) As SqlCommand
        Dim Cmd As New SqlCommand(sql, Connection)
        For i As Integer = 0 To nameValues.Length - 1 Step 2
            Cmd.Parameters.AddWithValue(CStr(nameValues(i)), If(nameValues(i + 1), DBNull.Value))
        Next
        Return Cmd
    End Function

    Protected Function FillTable(table As DataTable, sql As String, ParamArray nameValues() As Object) As Integer
        ' With ClearBeforeFill off, filled rows are added to those already in the table.
        If ClearBeforeFill Then table.Clear()
        Return New SqlDataAdapter(Command(sql, nameValues)).Fill(table)
    End Function

    Protected Function Execute(sql As String, ParamArray nameValues() As Object) As Integer
        Dim Cmd As SqlCommand = Command(sql, nameValues)
        ' The connection is opened only when it was closed and then closed again in Finally, so a
        ' connection the caller already opened stays open; the result is the affected row count.
        Dim WasClosed As Boolean = Cmd.Connection.State = ConnectionState.Closed
        If WasClosed Then Cmd.Connection.Open()
        Try
            Return Cmd.ExecuteNonQuery()
        Finally
            If WasClosed Then Cmd.Connection.Close()
        End Try
    End Function
End Class
