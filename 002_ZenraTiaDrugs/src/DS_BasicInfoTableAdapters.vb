' Stands in for the typed table adapters Visual Studio generates from DS_BasicInfo.xsd (the
' DS_BasicInfoTableAdapters part is missing): only the members frmBaseInformation calls.
Namespace DS_BasicInfoTableAdapters

    ''' <summary>Connection and ClearBeforeFill as the generated adapters have them; runs parameterized SQL.</summary>
    Public MustInherit Class BasicInfoAdapterBase
        Inherits System.ComponentModel.Component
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
            If ClearBeforeFill Then table.Clear()
            Return New SqlDataAdapter(Command(sql, nameValues)).Fill(table)
        End Function

        Protected Function Execute(sql As String, ParamArray nameValues() As Object) As Integer
            Dim Cmd As SqlCommand = Command(sql, nameValues)
            Dim WasClosed As Boolean = Cmd.Connection.State = ConnectionState.Closed
            If WasClosed Then Cmd.Connection.Open()
            Try
                Return Cmd.ExecuteNonQuery()
            Finally
                If WasClosed Then Cmd.Connection.Close()
            End Try
        End Function
    End Class

    ''' <summary>The categories of base information (TblAnbarTypeBasicInfo).</summary>
    Public Class TblAnbarTypeBasicInfoTableAdapter
        Inherits BasicInfoAdapterBase

        Public Function Fill(dataTable As DS_BasicInfo.TblAnbarTypeBasicInfoDataTable) As Integer
            Return FillTable(dataTable, "SELECT TypeID, [Desc] FROM TblAnbarTypeBasicInfo")
        End Function
    End Class

    ''' <summary>The entries of base information (TblAnbarInfoBasic), by category.</summary>
    Public Class TblAnbarInfoBasicTableAdapter
        Inherits BasicInfoAdapterBase

        Public Function Fill(dataTable As DS_BasicInfo.TblAnbarInfoBasicDataTable) As Integer
            Return FillTable(dataTable, "SELECT Id, TypeID, [Desc] FROM TblAnbarInfoBasic")
        End Function

        Public Function FillBy(dataTable As DS_BasicInfo.TblAnbarInfoBasicDataTable, TypeID As Byte) As Integer
            Return FillTable(dataTable, "SELECT Id, TypeID, [Desc] FROM TblAnbarInfoBasic WHERE TypeID = @TypeID", "@TypeID", CInt(TypeID))
        End Function

        Public Function Insert(Id As Short, TypeID As Byte, Desc As String) As Integer
            Return Execute("INSERT INTO TblAnbarInfoBasic (Id, TypeID, [Desc]) VALUES (@Id, @TypeID, @Desc)", "@Id", CInt(Id), "@TypeID", CInt(TypeID), "@Desc", Desc)
        End Function

        Public Function Update(Desc As String, Id As Short, TypeID As Byte) As Integer
            Return Execute("UPDATE TblAnbarInfoBasic SET [Desc] = @Desc WHERE Id = @Id AND TypeID = @TypeID", "@Desc", Desc, "@Id", CInt(Id), "@TypeID", CInt(TypeID))
        End Function

        Public Function Delete(Id As Short) As Integer
            Return Execute("DELETE FROM TblAnbarInfoBasic WHERE Id = @Id", "@Id", CInt(Id))
        End Function
    End Class
End Namespace
