' Stands in for the typed table adapters Visual Studio generates from DS_BasicInfo.xsd (the
' DS_BasicInfoTableAdapters part is missing): only the members frmBaseInformation calls.
Namespace DS_BasicInfoTableAdapters

    ''' <summary>The categories of base information (TblAnbarTypeBasicInfo).</summary>
    Public Class TblAnbarTypeBasicInfoTableAdapter
        Inherits TableAdapterBase

        ''' <summary>
        ''' Loads every category, unfiltered, selecting only TypeID and Desc.
        ''' </summary>
        Public Function Fill(dataTable As DS_BasicInfo.TblAnbarTypeBasicInfoDataTable) As Integer
            Return FillTable(dataTable, "SELECT TypeID, [Desc] FROM TblAnbarTypeBasicInfo")
        End Function
    End Class

    ''' <summary>The entries of base information (TblAnbarInfoBasic), by category.</summary>
    Public Class TblAnbarInfoBasicTableAdapter
        Inherits TableAdapterBase

        Public Function Fill(dataTable As DS_BasicInfo.TblAnbarInfoBasicDataTable) As Integer
            Return FillTable(dataTable, "SELECT Id, TypeID, [Desc] FROM TblAnbarInfoBasic")
        End Function

        Public Function FillBy(dataTable As DS_BasicInfo.TblAnbarInfoBasicDataTable, TypeID As Byte) As Integer
            ' The Byte TypeID is widened to Integer for the @TypeID parameter, so only entries of
            ' that one category are loaded.
            Return FillTable(dataTable, "SELECT Id, TypeID, [Desc] FROM TblAnbarInfoBasic WHERE TypeID = @TypeID", "@TypeID", CInt(TypeID))
        End Function

        Public Function Insert(Id As Short, TypeID As Byte, Desc As String) As Integer
            ' The caller must supply Id, since the statement generates none; every value goes in
            ' as a parameter rather than being joined into the SQL text.
            Return Execute("INSERT INTO TblAnbarInfoBasic (Id, TypeID, [Desc]) VALUES (@Id, @TypeID, @Desc)", "@Id", CInt(Id), "@TypeID", CInt(TypeID), "@Desc", Desc)
        End Function

        Public Function Update(Desc As String, Id As Short, TypeID As Byte) As Integer
            ' Only Desc changes, and the row is found by Id and TypeID together, so an entry with
            ' that Id under another category is left unchanged.
            Return Execute("UPDATE TblAnbarInfoBasic SET [Desc] = @Desc WHERE Id = @Id AND TypeID = @TypeID", "@Desc", Desc, "@Id", CInt(Id), "@TypeID", CInt(TypeID))
        End Function

        Public Function Delete(Id As Short) As Integer
            ' The match is on Id alone, so every row with that Id is removed, whatever its TypeID.
            Return Execute("DELETE FROM TblAnbarInfoBasic WHERE Id = @Id", "@Id", CInt(Id))
        End Function
    End Class
End Namespace
