''' <summary>
''' The users DataSet of FrmUsers: TblUsers with the columns its boxes and grid bind.
''' </summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)>
Public Class Ds_Users
    Inherits Global.System.Data.DataSet

    Public ReadOnly Property TblUsers As New TblUsersDataTable

    Public Sub New()
        DataSetName = "Ds_Users"
        Tables.Add(TblUsers)
    End Sub

    Public Class TblUsersDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("TblUsers")
            PrimaryKey = {Columns.Add("UserID", GetType(Integer))}
            For Each Name As String In {"UserName", "PassWord", "Name", "UsPerm"}
                Columns.Add(Name, GetType(String))
            Next
            Columns.Add("Manager", GetType(Boolean))
        End Sub
    End Class
End Class

Namespace Ds_UsersTableAdapters

    ''' <summary>
    ''' Fills Ds_Users' TblUsers with every user.
    ''' </summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)>
    Public Class TblUsersTableAdapter
        Inherits TableAdapterBase

        Public Overridable Function Fill(ByVal dataTable As Ds_Users.TblUsersDataTable) As Integer
            Return FillTable(dataTable, "Select UserID, UserName, PassWord, Name, UsPerm, Manager From TblUsers Order By UserID")
        End Function
    End Class
End Namespace
