' Looks up user names, permission flags and user lists in TblUsers, mostly for the user whose ID
' is held in My.Settings.ActiveUserID. Single values come from BDAL.DLookField, which receives the
' function's own return variable or a local as its target. List and flag-set methods fill a
' DataTable with a SELECT and either return it or copy its first row into ByRef arguments. Caller
' filter strings are appended as raw SQL condition text, after Where or, when Deleted is already
' filtered, after And.
Imports BaseComponent

Public Class Dac_Users : Inherits BaseDac
    Function GetUserNameByID(ByVal ID As Integer) As String
        BDAL.DLookField("TblUsers", "UserName", GetUserNameByID, "", "UserID=" & ID)
    End Function
    ''' <summary>
    ''' UsPermAnbar is a string of flag characters indexed by Pcode through 1-based Mid. A '1' at
    ''' that position gives False and any other character gives True. An empty string gives True for
    ''' every code, and Pcode 18 or more always gives False. Example: with st = "0010", Pcode 3
    ''' yields "1" and returns False, while Pcode 2 yields "0" and returns True. Pcode 10 is past
    ''' the end, so Mid returns "" and the result is True.
    ''' </summary>
    Function UserPermAnbar(ByVal Pcode As Byte) As Boolean
        Dim st As String = ""
        BDAL.DLookField("TblUsers", "UsPermAnbar", st, "", "UserID=" & My.Settings.ActiveUserID)
        If Len(st) > 0 Then
            If Pcode < 18 Then
                If Mid(st, Pcode, 1) = "1" Then
                    Return False
                Else
                    Return True
                End If
            Else
                Return False
            End If
        Else
            Return True
        End If
    End Function

    Function UserAdmin() As Boolean
        ' The Manager column of the active user is the result, with False passed as the fallback
        ' value.
        BDAL.DLookField("TblUsers", "Manager", UserAdmin, False, "UserID=" & My.Settings.ActiveUserID)
    End Function
    Function UserISBaseInfoManager() As Boolean
        BDAL.DLookField("TblUsers", "UserISManagerOnBasicInfo", UserISBaseInfoManager, False, "UserID=" & My.Settings.ActiveUserID)
    End Function
    Function GetUserForCombo(Optional ByVal WhereDarmangah As String = "") As DataTable
        Dim DT As New DataTable
        BDAL.RunSelectQuery("Select UserId,UserName From TblUsers" & IIf(WhereDarmangah <> "", " Where " & WhereDarmangah, ""), DT)
        Return DT
    End Function
    Function GetUserNotDeleteForCombo(Optional ByVal WhereDarmangah As String = "") As DataTable
        Dim DT As New DataTable
        BDAL.RunSelectQuery("Select UserId,UserName From TblUsers Where Deleted='False' " & IIf(WhereDarmangah <> "", " And " & WhereDarmangah, ""), DT)
        Return DT
    End Function
    ''' <summary>
    ''' A UserID of 0 means the active user from My.Settings; any other value is looked up directly.
    ''' </summary>
    Function UserISSandogh(Optional ByVal UserID As Integer = 0) As Boolean
        If UserID = 0 Then
            BDAL.DLookField("TblUsers", "UserIsSandogh", UserISSandogh, False, "UserID=" & My.Settings.ActiveUserID)
        Else
            BDAL.DLookField("TblUsers", "UserIsSandogh", UserISSandogh, False, "UserID=" & UserID)
        End If
    End Function
    Function UserIsPaziresh() As Boolean
        BDAL.DLookField("TblUsers", "UserISPaziresh", UserIsPaziresh, False, "UserID=" & My.Settings.ActiveUserID)
    End Function
    ''' <summary>
    ''' The user's DoctorId is the result. Karshenas is read from TblDoctors into ISDastyar only
    ''' when that ID is nonzero; otherwise ISDastyar keeps whatever value the caller passed in.
    ''' </summary>
    Function DocIDForThisUser(ByVal UserID As Integer, ByRef ISDastyar As Boolean) As Integer
        BDAL.DLookField("TblUsers", "DoctorId", DocIDForThisUser, 0, "UserID=" & UserID)
        If DocIDForThisUser <> 0 Then
            BDAL.DLookField("TblDoctors", "Karshenas", ISDastyar, 0, "ID=" & DocIDForThisUser)
        End If
    End Function
    Function GetDayCountForUserID(ByVal UserID As Integer) As Short
        BDAL.DLookField("TblUsers", "DayCountForBuildReports", GetDayCountForUserID, 0, "UserID=" & UserID)
    End Function
    Sub GetUserISForChoosDarmangah(ByVal UserID As Short, ByRef IsOmoomi As Boolean, ByRef IsDental As Boolean, ByRef IsPhisio As Boolean, ByRef IsRadio As Boolean, ByRef ISDrugs As Boolean, ByRef isLab As Boolean)
        Dim DT As New DataTable
        ' Uses the same pattern as the section version: columns are copied by position from the
        ' first row, and only DarmangahLab is null-guarded. A UserID with no matching row makes
        ' Rows(0) raise an error.
        BDAL.RunSelectQuery(" Select DarmangahOmoomi,DarmangahDental,DarmangahPhisio,DarmangahRadio,DarmangahDrug,isnull(DarmangahLab,'false') As DarmangahLab  From tblUsers Where UserID=" & UserID, DT)
        IsOmoomi = DT.Rows(0)(0)
        IsDental = DT.Rows(0)(1)
        IsPhisio = DT.Rows(0)(2)
        IsRadio = DT.Rows(0)(3)
        ISDrugs = DT.Rows(0)(4)
        isLab = DT.Rows(0)(5)


    End Sub
End Class
