' Reads section data from TblSection for lists, combo boxes and per-section flags. Most methods
' build a SELECT, fill a new DataTable through the inherited BDAL and return it. The flags method
' instead copies the first row into ByRef arguments. The optional filter argument is raw SQL
' condition text: it follows Where when the base query has none, and And when the query already
' filters on Deleted. The single-value lookup hands its own return variable to DLookField, so the
' result is whatever that call writes there.
Imports BaseComponent
Public Class Dac_Sections : Inherits BaseDac

    Function GetSections(Optional ByVal WhereDarmangah As String = "") As DataTable
        Dim DT As New DataTable
        BDAL.RunSelectQuery("Select * From TblSection" & IIf(WhereDarmangah <> "", " Where " & WhereDarmangah, ""), DT)
        Return DT
    End Function
    Function GetNotDeletedSections(Optional ByVal WhereDarmangah As String = "") As DataTable
        Dim DT As New DataTable
        ' Deleted='False' stays in the query on every call, so a caller filter can only narrow the
        ' not-deleted rows. With filter SecName like 'A%', the text becomes ... Where
        ' Deleted='False'  And SecName like 'A%'.
        BDAL.RunSelectQuery("Select * From TblSection Where Deleted='False' " & IIf(WhereDarmangah <> "", " And " & WhereDarmangah, ""), DT)
        Return DT
    End Function
    Function GetNotDeleteSectionsForCombo(Optional ByVal WhereDarmangah As String = "") As DataTable
        Dim DT As New DataTable
        BDAL.RunSelectQuery("Select SecID,SecName From TblSection Where Deleted='False' " & IIf(WhereDarmangah <> "", " and " & WhereDarmangah, ""), DT)
        Return DT
    End Function
    Function GetSectionsForCombo(Optional ByVal WhereDarmangah As String = "") As DataTable
        Dim DT As New DataTable
        BDAL.RunSelectQuery("Select SecID,SecName From TblSection" & IIf(WhereDarmangah <> "", " Where " & WhereDarmangah, ""), DT)
        Return DT
    End Function
    Function GetSectionsForComboOnSrvForm(Optional ByVal WhereDarmangah As String = "") As DataTable
        Dim DT As New DataTable
        BDAL.RunSelectQuery("Select SecID,SecName,StSrvID,EndSrvID From TblSection" & IIf(WhereDarmangah <> "", " Where " & WhereDarmangah, ""), DT)
        Return DT
    End Function

    Function GetSectionsForCombo2(Optional ByVal WhereDarmangah As String = "") As DataTable
        Dim DT As New DataTable
        ' Casting SecID to int makes the returned SecID column an int, whatever type the table
        ' stores it as.
        BDAL.RunSelectQuery("Select Cast(SecID as int) as SecID ,SecName From TblSection" & IIf(WhereDarmangah <> "", " Where " & WhereDarmangah, ""), DT)
        Return DT
    End Function
    Function GetSectionsForComboOnParvandeSec() As DataTable
        Dim DT As New DataTable
        ' Rows with an empty CodeForCreateFolder are skipped. NULLs drop out too, because a NULL
        ' compared with <> is not true in SQL.
        BDAL.RunSelectQuery("Select SecID,SecName From TblSection Where CodeForCreateFolder<>''", DT)
        Return DT
    End Function
    Function GetSectionsForComboBastariSec() As DataTable
        Dim DT As New DataTable
        ' Only sections that have at least one row in TblSurgeryRooms are listed.
        BDAL.RunSelectQuery("Select SecID,SecName From TblSection Where SecID In (Select SecID From TblSurgeryRooms)", DT)
        Return DT
    End Function
    Sub GetSecISForChoosDarmangah(ByVal SecId As Short, ByRef IsOmoomi As Boolean, ByRef IsDental As Boolean, ByRef IsPhisio As Boolean, ByRef IsRadio As Boolean, ByRef ISDrugs As Boolean, ByRef isLab As Boolean)
        Dim DT As New DataTable
        ' Fields are read back by position, so this select list order must match the assignments
        ' below. Only DarmangahLab is turned from NULL into false. A SecId with no row leaves the
        ' table empty, and Rows(0) then raises an error.
        BDAL.RunSelectQuery(" Select DarmangahOmoomi,DarmangahDental,DarmangahPhisio,DarmangahRadio,DarmangahDrug,isnull(DarmangahLab,'false') As DarmangahLab  From TblSection Where SecID=" & SecId, DT)
        IsOmoomi = DT.Rows(0)(0)
        IsDental = DT.Rows(0)(1)
        IsPhisio = DT.Rows(0)(2)
        IsRadio = DT.Rows(0)(3)
        ISDrugs = DT.Rows(0)(4)
        isLab = DT.Rows(0)(5)


    End Sub
    Function Get_CalcTafavot(ByVal SecId As Short) As Boolean
        ' Get_CalcTafavot itself is passed as the target, so the function result is the
        ' CalcTafavotToTarefeAzad value for that section; there is no explicit Return.
        BDAL.DLookField("TblSection", "CalcTafavotToTarefeAzad", Get_CalcTafavot, False, " SecId=" & SecId)
    End Function
End Class
