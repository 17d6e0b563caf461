' Manages the header of a warehouse movement voucher and its detail lines. The header is written
' with SQL built by AddNewRecordToTblGardeshHeader or UpdateRecordToTblGardeshHeader, and the
' lines are written through the TaGardeshDetails adapter. The toolbar mode drives the flow: Add
' and Edit unlock the panel and grid, OK saves the header first and then the lines, and every exit
' path returns to Move mode. After a save, FillGardesh reloads the header list and the saved
' position is restored. FillControls reads the current voucher's header again by its SanadID and
' fills the form from it, and a grid click copies one detail line into the line editor.
Imports BaseComponent
Partial Public Class FrmSabtGardeshAnbar
    Inherits System.Windows.Forms.Form

#Region "Local Functions"

    ''' <summary>
    ''' Returns the form to a blank voucher: id and money fields go to 0, the dates go to the
    ''' setting's current date, and the user goes to the active user. Clearing DtGardeshDetails
    ''' removes its rows, so a later adapter Update would treat them as unsaved rows rather than
    ''' deletions.
    ''' </summary>
    Private Sub EmptyControl()
        CmbCustomer.SelectedValue = 0
        txtDateSabt.Text = My.Settings.DateNow
        txtFactorDate.Text = ""
        txtFactorNo.Text = ""
        txtTimesabt.Text = ""
        txtComments.Text = ""
        CmbUser.SelectedValue = My.Settings.ActiveUserID
        txtSanadID.Text = 0
        txtJameAvalie.Text = 0
        txtTakhfif.Text = 0
        txtMarjooee.Text = 0
        txtMaliat.Text = 0
        txtFactorSum.Text = 0
        ChkIsMarjooee.Checked = False
        CmbAnbarID.SelectedValue = 0
        CmbAnbarIdDestination.SelectedValue = 0
        DtGardeshDetails.Clear()
    End Sub

    Private Sub TorlaliaToolbar1_BtnCancel_Click() Handles TorlaliaToolbar1.BtnCancel_Click
        ' The voucher is then read again from the database, so edits to its header fields and
        ' lines are dropped.
        TblAnbarGardeshHeaderBindingSource.CancelEdit()
        txtSanadID_TextChanged(txtSanadID, EventArgs.Empty)
        ' Back in Move mode the grid is read-only again, but the header panel and the grid stay
        ' enabled, unlike after a save.
        TorlaliaToolbar1.ToolbarMode = TorlaliaToolbar.Mode.Move
        DgvDetails.ReadOnly = True
        PanelSabt.Enabled = True
        DgvDetails.Enabled = True

    End Sub

    Private Sub TorlaliaToolbar1_BtnDel_Click() Handles TorlaliaToolbar1.BtnDel_Click
        ' Deletion only goes ahead when the confirmation is not answered No.
        Dim rslt As Msg.MsgResult = Msg.Show("از حذف این سند اطمینان کامل دارید؟؟", Msg.MsgType.Question, "انبارداری نمونه")
        If rslt = Msg.MsgResult.No Then Exit Sub
        Try
            ' Header and lines go in one batch keyed by the same SanadId. Val turns non-numeric
            ' text into 0, so both deletes then target SanadId 0.
            Dim cms As New SqlClient.SqlCommand("Delete From TblAnbarGardeshHeader Where SanadId=" & Val(txtSanadID.Text) & ";" & _
                                                "Delete From TblAnbarGardeshDetails Where SanadId=" & Val(txtSanadID.Text), AnbarGlobalConnection.con)
            cms.ExecuteNonQuery()
            ' Runs only when the SQL succeeded, so a failed delete leaves the row visible in the
            ' list.
            TblAnbarGardeshHeaderBindingSource.RemoveCurrent()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub TorlaliaToolbar1_BtnEdit_Click() Handles TorlaliaToolbar1.BtnEdit_Click
        ' Unlocks header and lines for editing. In Edit mode BtnSaveHeader is hidden by the
        ' ModeChanged handler, and BtnOK takes the update branch.
        DgvDetails.ReadOnly = False
        TorlaliaToolbar1.ToolbarMode = TorlaliaToolbar.Mode.Edit
        PanelSabt.Enabled = True
        DgvDetails.Enabled = True
    End Sub

    Private Sub TorlaliaToolbar1_BtnOK_Click() Handles TorlaliaToolbar1.BtnOK_Click
        Try
            If TorlaliaToolbar1.ToolbarMode = TorlaliaToolbar.Mode.Add Then
                ' A destination warehouse is required only for KhoroojKala, and only when more
                ' than one warehouse exists. Other movement types skip the check.
                If Val(CmbAnbarIdDestination.SelectedValue) = 0 And GardeshType = GardeshType_.KhoroojKala _
                    And Not OnlyOneAnbar Then
                    Msg.Show("وارد کردن انبار الزامی است", Msg.MsgType.Information, "انبارداری نمونه")
                    CmbAnbarIdDestination.Select()
                    Exit Sub
                End If
                If txtFactorNo.Text.Trim = "" Then
                    Msg.Show("وارد کردن شماره فاکتور الزامی است", Msg.MsgType.Information, "انبارداری نمونه")
                    txtFactorNo.Select()
                    Exit Sub
                End If
                If txtFactorDate.Text.Trim = "" Then
                    Msg.Show("وارد کردن تاریخ الزامی است", Msg.MsgType.Information, "انبارداری نمونه")
                    txtFactorDate.Select()
                    Exit Sub
                End If

                ' The source warehouse is 0 for VoroodKala and the central warehouse otherwise.
                ' The destination is the chosen combo value for KhoroojKala and the central
                ' warehouse otherwise. For example, KhoroojKala to warehouse 3 gives (central, 3),
                ' and VoroodKala gives (0, central). ErjaeID is 0 and AutoSanad is False. A result
                ' of 0 means the insert failed.
                If AddNewRecordToTblGardeshHeader(IIf(GardeshType = GardeshType_.VoroodKala, 0, AnbarMarkaziID), _
                                                                            IIf(GardeshType = GardeshType_.KhoroojKala, Val(CmbAnbarIdDestination.SelectedValue), AnbarMarkaziID), _
                                                                            Val(CmbPartAnbar.SelectedValue), 0, txtFactorNo.Text, _
                                                                            txtFactorDate.Text, Val(CmbCustomer.SelectedValue), GardeshType, _
                                                                            ChkIsMarjooee.Checked, My.Settings.DateNow, GetNowTime(), _
                                                                            My.Settings.ActiveUserID, Val(txtTakhfif.Text), Val(txtMarjooee.Text), _
                                                                            Val(txtMaliat.Text), Val(txtFactorSum.Text), txtComments.Text.Trim, _
                                                                              False) = 0 Then
                    MsgBox("در زمان ثبت قسمت هدر سند خطایی رخداده و از انجام ادامه کار جلوگیری کرده است")
                    Exit Sub
                End If

            Else  'When TorlaliaToolbar1.ToolbarMode =mode.edit
                If Not UpdateRecordToTblGardeshHeader(Val(txtSanadID.Text), IIf(GardeshType = GardeshType_.VoroodKala, 0, AnbarMarkaziID), _
                                                                            IIf(GardeshType = GardeshType_.KhoroojKala, Val(CmbAnbarIdDestination.SelectedValue), AnbarMarkaziID), _
                                                                            Val(CmbPartAnbar.SelectedValue), txtFactorNo.Text, _
                                                                            txtFactorDate.Text, Val(CmbCustomer.SelectedValue), _
                                                                            My.Settings.DateNow, GetNowTime(), _
                                                                            ChkIsMarjooee.Checked, My.Settings.ActiveUserID, Val(txtTakhfif.Text), Val(txtMarjooee.Text), _
                                                                            Val(txtMaliat.Text), Val(txtFactorSum.Text), txtComments.Text.Trim, _
                                                                                False) Then
                    MsgBox("در زمان ثبت تغییرات خطایی رخداده است و از انجام ادامه کار جلوگیری شده است!")
                    Exit Sub
                End If
            End If

            '------------ Updateting The Details Of Gardesh ------------------
            Dim CD As New System.Data.SqlClient.SqlCommandBuilder(Me.TaGardeshDetails)
            ' The command builder makes insert, update and delete commands from the adapter's
            ' select command. Update then writes every added, changed or deleted row of
            ' DtGardeshDetails in one call.
            CD.DataAdapter.Update(DtGardeshDetails)
            ' For outgoing movements, every line of this voucher gets a negative quantity,
            ' whatever sign was typed. For example, 5 and -5 both become -5.
            If GardeshType = GardeshType_.KhoroojKala Then
                Dim CmsKhoroojKala As New System.Data.SqlClient.SqlCommand("Update  TblAnbarGardeshDetails Set Tedad=-(Abs(Tedad)) where Sanadid=" _
                 & Val(txtSanadID.Text), AnbarGlobalConnection.con)
                CmsKhoroojKala.ExecuteNonQuery()
            End If
            '-------------------------------------------------------------
            'Moving to the State for edit 
            Dim position = TblAnbarGardeshHeaderBindingSource.Position
            ' FillGardesh rebuilds the header list, so the position is captured first. After an
            ' edit the same index is restored, and after an add the list moves to the last row.
            FillGardesh()
            If TorlaliaToolbar1.ToolbarMode = TorlaliaToolbar.Mode.Edit Then TblAnbarGardeshHeaderBindingSource.Position = position
            If TorlaliaToolbar1.ToolbarMode = TorlaliaToolbar.Mode.Add Then TblAnbarGardeshHeaderBindingSource.MoveLast()
            TorlaliaToolbar1.ToolbarMode = TorlaliaToolbar.Mode.Move
            DgvDetails.ReadOnly = True
            PanelSabt.Enabled = False
            DgvDetails.Enabled = False
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Gives a new voucher the next SanadId and inserts its header row. It returns that id on
    ''' success and 0 when the insert reports failure or throws. Text values have single quotes
    ''' doubled, and the Boolean values are written as quoted True or False text.
    ''' </summary>
    Public Function AddNewRecordToTblGardeshHeader(ByVal AnbarID As Byte, ByVal AnbarIDDest As Byte, ByVal PartAnbarID As Short, ByVal ErjaeID As Integer, _
                              ByVal FaktorNo As String, ByVal FaktorDate As String, ByVal CustomerId As Integer, ByVal GardeshType As Byte, _
                              ByVal IsMarjooee As Boolean, ByVal DateSabt As String, ByVal TimeSabt As String, ByVal UserID As Integer, _
                              ByVal Takhfif As Decimal, ByVal Marjooee As Decimal, ByVal Maliat As Decimal, ByVal FactorSum As Decimal, _
                              ByVal Comments As String, ByVal AutoSanad As Boolean) As Int64
        Dim Bdal As New BDAL
        'SanadId
        Dim NewId As Int64
        ' DMax is given NewId to receive the highest SanadId so far, and one is added to it. For
        ' example, if the highest is 41, the new voucher gets 42. This call is outside the Try, so
        ' an exception here reaches the caller.
        Bdal.DMax("TblAnbarGardeshHeader", "SanadId", NewId, 0)
        NewId += 1
        Try
            If Bdal.RunInsertQuery("Insert Into TblAnbarGardeshHeader ([SanadID],AnbarID,AnbarIDDestination,PartAnbarID,[ErjaeID],[FactorNo],[FactorDate],[CustomerID],[GardeshType]," & _
                                   "ISMarjooee,[UserID],[TimeSabt],[DateSabt],Takhfif,Marjooee,Maliat,[FactorSum],[Comments],[AutoSanad])  Values (" & NewId & "," & AnbarID & _
                                   "," & AnbarIDDest & "," & PartAnbarID & "," & ErjaeID & ",'" & Replace(FaktorNo, "'", "''") & "','" & Replace(FaktorDate, "'", "''") & "'," & CustomerId & "," & GardeshType & ",'" & IsMarjooee & "'," & _
                                    UserID & ",'" & TimeSabt & "','" & DateSabt & "'," & Takhfif & "," & Marjooee & "," & Maliat & "," & FactorSum & ",'" & Replace(Comments, "'", "''") & "','" & AutoSanad & "')") Then
                Return NewId
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Return 0
    End Function

    ''' <summary>
    ''' Overwrites the stored header fields of one voucher, keyed by SanadId, and returns False on
    ''' failure or an exception. It uses the same quoting rules as the insert.
    ''' </summary>
    Public Function UpdateRecordToTblGardeshHeader(ByVal SanadId As Int64, ByVal AnbarID As Byte, ByVal AnbarIDDest As Byte, ByVal PartAnbarID As Short, _
                                                          ByVal FaktorNo As String, ByVal FaktorDate As String, ByVal CustomerID As Integer, ByVal DateSabt As String, _
                                                          ByVal TimeSabt As String, ByVal ISMarjooee As Boolean, ByVal UserID As Integer, _
                                                          ByVal Takhfif As Decimal, ByVal Marjooee As Decimal, ByVal Maliat As Decimal, ByVal FactorSum As Decimal, _
                                                          ByVal Comments As String, ByVal AutoSanad As Boolean) As Boolean

        Dim Bdal As New BDAL
        Try
            If Bdal.RunUpdateQuery("Update TblAnbarGardeshHeader Set AnbarID=" & AnbarID & ",AnbarIDDestination=" & AnbarIDDest & ", PartAnbarID=" & PartAnbarID & _
                                   ", [FactorNo]='" & Replace(FaktorNo, "'", "''") & "',[FactorDate]='" & Replace(FaktorDate, "'", "''") & "',[CustomerID]=" & CustomerID & ",ISMarjooee='" & _
                                    ISMarjooee & "',[UserID]=" & UserID & ",[TimeSabt]='" & TimeSabt & _
                                    "',[DateSabt]='" & DateSabt & "',[TAkhfif]=" & Takhfif & ",[MArjooee]=" & Marjooee & _
                                    ",[Maliat]=" & Maliat & ",[FactorSum]=" & FactorSum & ",[Comments]='" & Replace(Comments, "'", "''") & "',AutoSanad='" & AutoSanad & "' Where SanadId=" & SanadId) Then
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Saves only the header of a new voucher, so that lines can be entered against it afterwards.
    ''' In any other mode the click does nothing.
    ''' </summary>
    Private Sub BtnSaveHeader_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSaveHeader.Click
        If TorlaliaToolbar1.ToolbarMode = TorlaliaToolbar.Mode.Add Then
            If Val(CmbAnbarIdDestination.SelectedValue) = 0 And GardeshType = GardeshType_.KhoroojKala _
                And Not OnlyOneAnbar Then
                Msg.Show("وارد کردن انبار الزامی است", Msg.MsgType.Information, "انبارداری نمونه")
                CmbAnbarIdDestination.Select()
                Exit Sub
            End If
            If txtFactorNo.Text.Trim = "" Then
                Msg.Show("وارد کردن شماره فاکتور الزامی است", Msg.MsgType.Information, "انبارداری نمونه")
                txtFactorNo.Select()
                Exit Sub
            End If
            If txtFactorDate.Text.Trim = "" Then
                Msg.Show("وارد کردن تاریخ الزامی است", Msg.MsgType.Information, "انبارداری نمونه")
                txtFactorDate.Select()
                Exit Sub
            End If

            ' The warehouse choice and arguments here are the same as in BtnOK's add branch.
            If AddNewRecordToTblGardeshHeader(IIf(GardeshType = GardeshType_.VoroodKala, 0, AnbarMarkaziID), _
                                                                        IIf(GardeshType = GardeshType_.KhoroojKala, Val(CmbAnbarIdDestination.SelectedValue), AnbarMarkaziID), _
                                                                        Val(CmbPartAnbar.SelectedValue), 0, txtFactorNo.Text, _
                                                                        txtFactorDate.Text, Val(CmbCustomer.SelectedValue), GardeshType, _
                                                                        ChkIsMarjooee.Checked, My.Settings.DateNow, GetNowTime(), _
                                                                        My.Settings.ActiveUserID, Val(txtTakhfif.Text), Val(txtMarjooee.Text), _
                                                                        Val(txtMaliat.Text), Val(txtFactorSum.Text), txtComments.Text.Trim, _
                                                                          False) = 0 Then
                MsgBox("در زمان ثبت قسمت هدر سند خطایی رخداده و از انجام ادامه کار جلوگیری کرده است")
                Exit Sub
            End If
            ' After reloading, the last row is taken to be the new voucher. Calling the Edit
            ' handler unlocks the grid, and focus moves to the item picker for the first line.
            FillGardesh()
            TblAnbarGardeshHeaderBindingSource.MoveLast()
            TorlaliaToolbar1_BtnEdit_Click()
            CmbKalaID.Select()
        End If

    End Sub

    Private Sub TorlaliaToolbar1_ModeChanged(ByVal Tmode As TorlaliaToolbar.Mode) Handles TorlaliaToolbar1.ModeChanged
        ' BtnSaveHeader is visible only while a new voucher is being added.
        If Tmode = TorlaliaToolbar.Mode.Add Then
            BtnSaveHeader.Visible = True
        Else
            BtnSaveHeader.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Has no Handles clause. While _FillComplete is false, position changes during loading do not
    ''' trigger a database read for each row.
    ''' </summary>
    Private Sub AnbarGardeshBind_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If _FillComplete Then
            FillControls()
        End If

    End Sub

    Private Sub FillControls()
        ' Only the SanadID comes from the bound row. Every other field is read again from
        ' TblAnbarGardeshHeader, so the form shows the stored values.
        Dim drvw As DataRowView = TblAnbarGardeshHeaderBindingSource.Current
        If drvw Is Nothing Then Exit Sub
        txtSanadID.Text = drvw("SanadID").ToString

        Dim DtHead As New DataTable
        Bdal.RunSelectQuery("Select * from TblAnbarGardeshHeader Where SanadID=" & Val(txtSanadID.Text), DtHead)

        ' When no header row matches the id, the previous values stay in the controls.
        If DtHead.Rows.Count > 0 Then
            txtFactorNo.Text = DtHead.Rows(0)("FactorNo").ToString
            txtFactorDate.Text = DtHead.Rows(0)("FactorDate").ToString
            txtFactorSum.Text = DtHead.Rows(0)("FactorSum").ToString
            txtTakhfif.Text = DtHead.Rows(0)("Takhfif").ToString
            txtMarjooee.Text = DtHead.Rows(0)("Marjooee").ToString
            txtMaliat.Text = DtHead.Rows(0)("Maliat").ToString
            txtDateSabt.Text = DtHead.Rows(0)("DateSabt").ToString
            txtTimesabt.Text = DtHead.Rows(0)("TimeSabt").ToString
            txtComments.Text = DtHead.Rows(0)("Comments").ToString
            ' Val of the ToString text turns a database null into 0 for each combo.
            CmbCustomer.SelectedValue = Val(DtHead.Rows(0)("CustomerID").ToString)
            CmbUser.SelectedValue = Val(DtHead.Rows(0)("UserID").ToString)
            CmbAnbarID.SelectedValue = Val(DtHead.Rows(0)("AnbarID").ToString)
            CmbAnbarIdDestination.SelectedValue = Val(DtHead.Rows(0)("AnbarIDDestination").ToString)
            CmbPartAnbar.SelectedValue = Val(DtHead.Rows(0)("PartAnbarID").ToString)
            ' A null or unconvertible ISMarjooee makes CBool throw. The empty Catch then leaves
            ' the checkbox as it was.
            Try
                ChkIsMarjooee.Checked = CBool(DtHead.Rows(0)("ISMarjooee"))
            Catch ex As Exception
            End Try

        End If

    End Sub

    Private Sub DgvDetails_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DgvDetails.CellClick

        If DgvDetails.CurrentRow Is Nothing Then Exit Sub
        Dim CurrentRow = DgvDetails.CurrentRow
        ' Copies the clicked detail line into the line editor controls.
        CmbKala.SelectedValue = Val(CurrentRow.Cells("KalaId1").Value.ToString)
        txtGheymatVahed.Text = Val(DgvDetails.CurrentRow.Cells("GheymatVahed").Value.ToString)
        txtTedad.Text = Val(DgvDetails.CurrentRow.Cells("Tedad").Value.ToString)
        ' The total is not read from the grid. It is the quantity times the unit price, so 4 ×
        ' 2500 gives 10000. For an outgoing line stored as -5, the total is -5 × 2000 = -10000.
        txtGheymatKol.Text = Val(txtTedad.Text) * Val(txtGheymatVahed.Text)
        CmbUnitID.SelectedValue = Val(DgvDetails.CurrentRow.Cells("UnitId").Value.ToString)
        CmbBuilderFactoryId.SelectedValue = Val(DgvDetails.CurrentRow.Cells("BuilderFactoryId").Value.ToString)
        txtExpireDate.Text = DgvDetails.CurrentRow.Cells("ExpireDate").Value.ToString
    End Sub

#End Region
End Class
