''' <summary>
''' Maintains the TblUsers table through a data-bound form. On load, a typed dataset is filled
''' through a table adapter, and toolbar buttons switch the form between add, edit and move modes.
''' Saving writes the row straight to the database with an insert or update command, then refills
''' the dataset and restores the previous position. Permissions are kept in UsPerm as a string taken
''' from PanelPerm by GetCheckBoxString on save, and are pushed back through SetCheckedWithStr
''' whenever the current row changes.
''' </summary>
Public Class FrmUsers
    Dim ClsChekBox As New Cls_CheckBox2String
    Dim Usr As New Dac_Users

#Region "رویداد های فرم"

    Private Sub frmDefUsers_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fill runs on the shared connection, so the adapter is pointed at it first.
        TblUsersTA.Connection = con
        Me.TblUsersTA.Fill(Me.Ds_Users.TblUsers)
        ' Mono's binding can't put a NULL bit in a check box, as a new row holds; .NET shows it unchecked.
        CheckBox1.DataBindings("Checked").NullValue = False
        ' A new row's empty UsPerm fails in CurrentChanged; .NET's binding swallows that, Mono's passes it on.
        Ds_Users.TblUsers.Columns("UsPerm").DefaultValue = ""


    End Sub

#End Region

#Region "رویداد های دکمه های تولبار"

    Private Sub AliToolbar1_BtnAdd_Click() Handles AliToolbar1.BtnAdd_Click
        Me.TblUsersBindingSource.AddNew()
        ' Mono's AddNew leaves the position on the old row; .NET moves to the new one.
        Me.TblUsersBindingSource.MoveLast()
        ' The new ID is Max(UserID)+1: with a maximum of 7 the box shows 8, and on an empty table
        ' Max yields NULL, M stays 0 and the first user gets 1.
        Dim cmd As New SqlClient.SqlCommand("Select Max(UserID) from TblUsers", con)
        Dim M As Integer = 0
        OpenConnection()
        Dim R As Object = cmd.ExecuteScalar
        If Not IsDBNull(R) AndAlso R IsNot Nothing Then M = CInt(R)
        txtUserID.Text = M + 1
        Me.txtName.Select()
        ' Add mode is what makes BtnOK insert rather than update.
        Me.AliToolbar1.ToolbarMode = BaseComponent.TorlaliaToolbar.Mode.Add
    End Sub

    Private Sub AliToolbar1_BtnCancel_Click() Handles AliToolbar1.BtnCancel_Click
        ' Only the bound row's pending changes are dropped; nothing has reached the database yet.
        Me.TblUsersBindingSource.CancelEdit()
        Me.txtName.Select()
        Me.AliToolbar1.ToolbarMode = BaseComponent.TorlaliaToolbar.Mode.Move
    End Sub

    Private Sub AliToolbar1_BtnDel_Click() Handles AliToolbar1.BtnDel_Click
        If (MsgBox("از حذف اين ركورد اطمينان كامل داريد؟", MsgBoxStyle.YesNo + MsgBoxStyle.Critical, "اخطار حذف اطلاعات") = MsgBoxResult.Yes) Then
            ' Val turns non-numeric text into 0, and RemoveCurrent runs only after the delete
            ' command returns.
            Dim CDel As New SqlClient.SqlCommand("Delete From TblUsers Where UserID=" & Val(txtUserID.Text), con)
            OpenConnection()
            CDel.ExecuteNonQuery()
            Me.TblUsersBindingSource.RemoveCurrent()
        End If

    End Sub

    Private Sub AliToolbar1_BtnEdit_Click() Handles AliToolbar1.BtnEdit_Click
        Me.AliToolbar1.ToolbarMode = BaseComponent.TorlaliaToolbar.Mode.Edit
    End Sub

    Private Sub AliToolbar1_BtnOK_Click() Handles AliToolbar1.BtnOK_Click
        Try
            ' The permission string is put into txtUsPerm first so whichever command runs sends
            ' it.
            txtUsPerm.Text = ClsChekBox.GetCheckBoxString(PanelPerm)
            ' Refilling rebuilds the list, so the position is saved here and restored after Fill.
            Dim Pos As Integer = Me.TblUsersBindingSource.Position
            If Me.AliToolbar1.ToolbarMode = BaseComponent.TorlaliaToolbar.Mode.Add Then
                Dim cmd As New SqlClient.SqlCommand("Insert Into TblUsers (UserID,UserName,PassWord,Usperm,Manager,Name) Values (" & Val(txtUserID.Text) & ",@UserName,@PassWord,@UsPerm,@Manager,@Name)", con)
                cmd.Parameters.AddWithValue("@UserName", txtUserName.Text)
                cmd.Parameters.AddWithValue("@PassWord", txtPassWord.Text)
                cmd.Parameters.AddWithValue("@UsPerm", txtUsPerm.Text)
                ' The flag is stored as the text "True" or "False".
                cmd.Parameters.AddWithValue("@Manager", CStr(CheckBox1.Checked))
                cmd.Parameters.AddWithValue("@Name", txtName.Text)
                OpenConnection()
                cmd.ExecuteNonQuery()
            Else
                ' Any mode other than Add updates the row whose ID is in txtUserID.
                Dim cmd As New SqlClient.SqlCommand("Update TblUsers set UserName=@UserName,PassWord=@PassWord ,Usperm=@UsPerm,Manager=@Manager,Name=@Name where UserID=" & Val(txtUserID.Text), con)
                cmd.Parameters.AddWithValue("@UserName", txtUserName.Text)
                cmd.Parameters.AddWithValue("@PassWord", txtPassWord.Text)
                cmd.Parameters.AddWithValue("@UsPerm", txtUsPerm.Text)
                cmd.Parameters.AddWithValue("@Manager", CStr(CheckBox1.Checked))
                cmd.Parameters.AddWithValue("@Name", txtName.Text)
                OpenConnection()
                cmd.ExecuteNonQuery()
            End If
            Me.AliToolbar1.ToolbarMode = BaseComponent.TorlaliaToolbar.Mode.Move
            ' Refilling shows exactly what the database holds, replacing the row edited in the
            ' binding.
            Me.TblUsersTA.Fill(Me.Ds_Users.TblUsers)
            Me.TblUsersBindingSource.Position = Pos
        Catch ex As Exception
            ' On failure the mode is left unchanged, so the user can correct the data and press OK
            ' again.
            MsgBox(ex.Message)
        End Try

    End Sub
    Private Sub TblUsersBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TblUsersBindingSource.CurrentChanged
        Dim RowV As Data.DataRowView = TblUsersBindingSource.Current
        If RowV Is Nothing Then
            Exit Sub
        End If

        ' A new row's UsPerm is the empty default set on load.
        ClsChekBox.SetCheckedWithStr(PanelPerm, RowV("USPerm"))
    End Sub

#End Region

#Region "توضيحات اضافي"



#End Region

End Class
