' Lets the user maintain basic-information entries grouped by type. On load, it fills the type
' list and points the adapters at the shared connection. When the selected type changes, and once
' when the form is shown, it reopens that connection and refills the entries for that type.
' Toolbar buttons switch between Move, Add and Edit modes. Add reserves the next ID, and OK writes
' with Insert or Update depending on the mode and then refills the list.
Partial Public Class frmBaseInformation

    Dim _MaxId As Integer
    Dim _WorkByDB As New BDAL

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub frmBaseInformation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TblTypeBasicInfoTA.Connection = AnbarGlobalConnection.con
        Me.TblTypeBasicInfoTA.Fill(Me.DS_BasicInfo.TblAnbarTypeBasicInfo)
        Me.TblInfoBasicTA.Connection = AnbarGlobalConnection.con
        _WorkByDB.BaseConnection = AnbarGlobalConnection.con
    End Sub

    Private Sub lstType_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstType.SelectedValueChanged
        ' The connection is closed before it is opened because opening an already open connection
        ' throws, while closing a closed one does nothing.
        AnbarGlobalConnection.con.Close()
        AnbarGlobalConnection.con.Open()
        Me.DS_BasicInfo.TblAnbarInfoBasic.Clear()
        Me.TblInfoBasicTA.Connection = AnbarGlobalConnection.con
        Me.TblInfoBasicTA.FillBy(Me.DS_BasicInfo.TblAnbarInfoBasic, CByte(lstType.SelectedValue))
    End Sub


    Private Sub frmBaseInformation_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ' Shown fires after Load has filled the type list, so this loads the entries of the
        ' initially selected type without waiting for a selection change.
        Call lstType_SelectedValueChanged(sender, e)

    End Sub

    Private Sub AliToolbar1_BtnAdd_Click1() Handles AliToolbar1.BtnAdd_Click
        TblInfoBasicBind.AddNew()
        ' Mono's AddNew leaves the position on the old row; .NET moves to the new one.
        TblInfoBasicBind.MoveLast()
        AliToolbar1.ToolbarMode = BaseComponent.TorlaliaToolbar.Mode.Add
        tbNewDesc.Select()

        _WorkByDB.DMax("tblAnbarinfoBasic", "ID", _MaxId, 0, "")
        ' The incremented value becomes the new row's default Id and is also the key that OK
        ' passes to Insert.
        _MaxId = _MaxId + 1
        Me.DS_BasicInfo.TblAnbarInfoBasic.IdColumn.DefaultValue = _MaxId
    End Sub
 
    Private Sub AliToolbar1_BtnCancel_Click1() Handles AliToolbar1.BtnCancel_Click
        TblInfoBasicBind.CancelEdit()
        AliToolbar1.ToolbarMode = BaseComponent.TorlaliaToolbar.Mode.Move
    End Sub

    Private Sub AliToolbar1_BtnDel_Click1() Handles AliToolbar1.BtnDel_Click
        If TblInfoBasicBind.Count > 0 Then
            ' The database row is deleted before the bound row is removed, with no confirmation
            ' step.
            TblInfoBasicTA.Delete(CShort(lstInfo.SelectedValue))
            TblInfoBasicBind.RemoveCurrent()
        End If
    End Sub

    Private Sub AliToolbar1_BtnEdit_Click1() Handles AliToolbar1.BtnEdit_Click
        If TblInfoBasicBind.Count > 0 Then
            AliToolbar1.ToolbarMode = BaseComponent.TorlaliaToolbar.Mode.Edit
            tbNewDesc.Select()
        End If
    End Sub


    Private Sub AliToolbar1_BtnOK_Click1() Handles AliToolbar1.BtnOK_Click
        Try
            ' An empty name leaves the toolbar mode unchanged, so the user can type a name and
            ' press OK again.
            If tbNewDesc.Text = "" Then
                MsgBox("!لطفاً نام مورد نظر را در کنترل مشخص شده وارد کنید", , "اخطار")
                tbNewDesc.Select()
                Exit Sub
            End If

            If AliToolbar1.ToolbarMode = BaseComponent.TorlaliaToolbar.Mode.Add Then
                ' CShort raises an overflow error above 32767, and the Catch below reports it.
                TblInfoBasicTA.Insert(CShort(_MaxId), CByte(lstType.SelectedValue), tbNewDesc.Text)
            Else
                TblInfoBasicTA.Update(tbNewDesc.Text, CShort(lstInfo.SelectedValue), CByte(lstType.SelectedValue))
            End If
            AliToolbar1.ToolbarMode = BaseComponent.TorlaliaToolbar.Mode.Move
            ' The refill replaces the in-memory rows with what the database now holds for the
            ' selected type.
            TblInfoBasicTA.FillBy(Me.DS_BasicInfo.TblAnbarInfoBasic, CByte(lstType.SelectedValue))
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
