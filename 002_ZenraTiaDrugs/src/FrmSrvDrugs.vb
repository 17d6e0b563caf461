' Lists drug services from TblServices, and lets the user add, edit, delete and search them and
' assign each one to other sections in a side panel. Load binds the lookup combos first, then
' fills the services table through TblServicesTA, and only then sets _FillComplete, which
' tbSrvId_TextChanged checks before reacting. The toolbar mode (Move, Add, Edit) decides which
' controls are enabled, and F2, F6, F7, F8 and Escape call the same toolbar handlers as the
' buttons. In Add mode, choosing a section runs GetMaxSrvID to propose the next SrvID in that
' section's range. OK writes the bound boxes into the row, and SaveSrv inserts or updates through
' the adapter and accepts the row so it is not written twice.
Imports BaseComponent
Public Class FrmSrvDrugs
    ''' <summary>
    ''' Helper for single-value lookups, max and count queries, selects and deletes; Load gives it
    ''' the shared connection before any of these calls run.
    ''' </summary>
    Dim _WorkByID As New BDAL
    Dim _ModeAddTaerefe As Boolean = False
    ''' <summary>
    ''' Stays False until FillBySrvDrug returns, so the text changes raised while the fill moves the
    ''' bindings do not reload the section panel.
    ''' </summary>
    Dim _FillComplete As Boolean
    Dim _FillCompleteTarefe As Boolean
    Dim Dac_Section As New Dac_Sections
    Dim dac_users As New Dac_Users
    Dim SrvCopy As Integer
    ''' <summary>
    ''' Read in Load from TblPazireshTanzim for the active user, falling back to 0 when no value is
    ''' found.
    ''' </summary>
    Dim AzadInsID As Short
    ''' <summary>
    ''' Both clinic options are read once from TblClenikProperties in Load, with False as the
    ''' fallback.
    ''' </summary>
    Dim _ClenikOp_AllowToSaveZeroTarefe As Boolean
    Dim _ClinikOp_BaseIdForCalcKarane As Byte
    ''' <summary>
    ''' Hooked to both the form and the services grid, so the shortcuts still work while the grid
    ''' has focus.
    ''' </summary>
    Private Sub frmServices_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown, DGVServices.KeyDown
        Select Case e.KeyCode
            Case Keys.F2
                AliToolbar1_BtnOK_Click()
            Case Keys.F6
                AliToolbar1_BtnAdd_Click()
            Case Keys.F7
                AliToolbar1_BtnEdit_Click()
            Case Keys.F8
                AliToolbar1_BtnDel_Click()
            Case Keys.Escape
                AliToolbar1_BtnCancel_Click()
        End Select
    End Sub
    ''' <summary>
    ''' Order matters here: the combos get their data sources before the services are filled, and
    ''' _FillComplete is set only after the fill.
    ''' </summary>
    Private Sub frmServices_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        MonoGrid.NamedCombos(DGVServices, DgvSecSrvSecs)
        _WorkByID.BaseConnection = con
        ' Mono's binding can't put a NULL bit in a check box, as a new row holds; .NET shows it unchecked.
        For Each Chk In {ChkMojoodi, CHBDeleteSrv, ChkDrugIsHospitaly, ChkDrugIsTarkibi}
            Chk.DataBindings("Checked").NullValue = False
        Next
        FillComboBasic()
        Me.TblServicesTA.Connection = con
        ' On Mono the fill stops when the bindings it moves query con while its reader is open (.NET's
        ' binding swallows that error), so the drugs are read on a connection of their own.
        Me.TblServicesTA.Connection = New SqlClient.SqlConnection(con.ConnectionString)
        Me.TblServicesTA.FillBySrvDrug(Me.DS_Services.TblServices)
        _FillComplete = True
        ' Looks up InsIdReplace for the active user and stores it in AzadInsID, using 0 when
        ' nothing is found.
        _WorkByID.DLookField("TblPazireshTanzim", "InsIdReplace", AzadInsID, 0, "  UserID=" & My.Settings.ActiveUserID)
        ' The handler ignores the argument and reads AliToolbar1.ToolbarMode, so this call only
        ' applies the enable rules for the current mode.
        AliToolbar1_ModeChanged(0)
        _WorkByID.DLookField("TblClenikProperties", "AllowToSaveZeroTarefe", _ClenikOp_AllowToSaveZeroTarefe, False, "")
        _WorkByID.DLookField("TblClenikProperties", "BaseIdForCalcKarane", _ClinikOp_BaseIdForCalcKarane, False, "")

        ActiveForm()
        txtSearchSrvName.Select()
    End Sub

    ''' <summary>
    ''' Turns a comma list of section ids into an exclusion filter for both binding sources. For
    ''' example, "3,5" becomes " SectionId Not In (3,5)" on the services and " SecID Not In (3,5)"
    ''' on the sections.
    ''' </summary>
    Private Sub FilterForUserbaseInfoManager()
        If Not StrFilterForBaseInfoManager = "" Then
            StrFilterForBaseInfoManager = " SectionId Not In (" & StrFilterForBaseInfoManager & ")"
            TblServicesBind.Filter = StrFilterForBaseInfoManager
            TblSectionBind.Filter = Replace(StrFilterForBaseInfoManager, "SectionId", "SecID")
        End If
    End Sub

    Dim StrFilterForBaseInfoManager As String
    ''' <summary>
    ''' Each section combo gets its own table from Dac_Section with the same filter. Only
    ''' cmbSectionId's table is read later by GetMaxSrvID for its StSrvID and EndSrvID columns. Each
    ''' drug-type and unit table is shared by a form combo and a grid column.
    ''' </summary>
    Private Sub FillComboBasic()
        cmbSectionId.DisplayMember = "SecName"
        cmbSectionId.ValueMember = "SecID"
        ' Display and value members are set before the data source, so the SelectedValueChanged
        ' this raises already carries a SecID rather than a DataRowView.
        cmbSectionId.DataSource = Dac_Section.GetSectionsForComboOnSrvForm("Darmangahdrug='True' Or Anbarsec='True'")

        cmbSectionId.SelectedValue = 0
        SectionId.DataSource = Dac_Section.GetSectionsForCombo("Darmangahdrug='True' Or Anbarsec='True'")
        SectionId.DisplayMember = "SecName"
        SectionId.ValueMember = "SecID"
        SecIdOnSetSrvSecs.DataSource = Dac_Section.GetSectionsForCombo("Darmangahdrug='True' Or Anbarsec='True'")
        SecIdOnSetSrvSecs.DisplayMember = "SecName"
        SecIdOnSetSrvSecs.ValueMember = "SecID"

        CmbSearchSecId.DataSource = Dac_Section.GetSectionsForCombo("Darmangahdrug='True' Or Anbarsec='True'")
        CmbSearchSecId.DisplayMember = "SecName"
        CmbSearchSecId.ValueMember = "SecID"
        CmbSearchSecId.SelectedValue = 0

        Dim DtDrugType As New DataTable
        ' One table feeds both the form combo and the grid column below, so both show the same
        ' drug types.
        _WorkByID.RunSelectQuery("Select DrugTypeID,DrugTypeName From TblDrugType", DtDrugType)
        CmbDrugTypeCategoryID.DataSource = DtDrugType
        CmbDrugTypeCategoryID.DisplayMember = "DrugTypeName"
        CmbDrugTypeCategoryID.ValueMember = "DrugTypeID"
        CmbDrugTypeCategoryID.SelectedValue = 0

        CmbDrugTypeCategoryIDDgv.DataSource = DtDrugType
        CmbDrugTypeCategoryIDDgv.ValueMember = "DrugTypeID"
        CmbDrugTypeCategoryIDDgv.DisplayMember = "DrugTypeName"

        Dim UnitName As New DataTable
        ' Desc is bracketed because it is a reserved SQL word. ValueMember "ID" still finds the
        ' "Id" column because DataTable column names match without regard to case.
        _WorkByID.RunSelectQuery(" Select Id,[Desc] As UnitName From TblAnbarInfoBasic", UnitName)
        CmbDrugUnitShomareshID.DataSource = UnitName
        CmbDrugUnitShomareshID.DisplayMember = "UnitName"
        CmbDrugUnitShomareshID.ValueMember = "ID"
        CmbDrugUnitShomareshID.SelectedValue = 0

        CmbDrugUnitShomareshIDDGV.DataSource = UnitName
        CmbDrugUnitShomareshIDDGV.DisplayMember = "UnitName"
        CmbDrugUnitShomareshIDDGV.ValueMember = "ID"
    End Sub
    Private Sub ActiveForm()

    End Sub

    ''' <summary>
    ''' Saving the tariff is allowed only while the toolbar is in Edit mode.
    ''' </summary>
    Private Sub btnOkTarefe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If AliToolbar1.ToolbarMode = BaseComponent.TorlaliaToolbar.Mode.Edit Then
            SaveTarefe()
        End If
    End Sub

    Dim DtFormula As New DataTable
    Dim DtDgvFormula As New DataTable
    Private Sub SaveTarefe()

    End Sub


    ''' <summary>
    ''' When the binding moves to another service, the section-assignment grid is reloaded for it,
    ''' but only once loading has finished and only if the panel is open.
    ''' </summary>
    Private Sub tbSrvId_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbSrvId.TextChanged
        If sender.text <> "" And _FillComplete Then
            If PanelSetSrvSecs.Visible = True Then
                FillDgvSetsrvSecs()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Keeps the chosen section across AddNew, because the new blank row would otherwise clear
    ''' cmbSectionId. The mode becomes Add only after the section is restored, so restoring it does
    ''' not itself make GetMaxSrvID propose an id.
    ''' </summary>
    Private Sub AliToolbar1_BtnAdd_Click() Handles AliToolbar1.BtnAdd_Click
        cmbSectionId.Select()
        Dim SecCategory As Short
        ' Val gives 0 when nothing is selected.
        SecCategory = Val(cmbSectionId.SelectedValue)
        ' Any error from AddNew or MoveLast is ignored, and the method goes on to switch into Add
        ' mode.
        Try

            TblServicesBind.AddNew()
            ' Mono's AddNew leaves the position on the old row; .NET moves to the new one.
            TblServicesBind.MoveLast()
        Catch ex As Exception

        End Try

        cmbSectionId.SelectedValue = SecCategory

        AliToolbar1.ToolbarMode = BaseComponent.TorlaliaToolbar.Mode.Add
        cmbSectionId.Select()
        ' Sets the new row's flags explicitly, rather than leaving them to show as unchecked
        ' through NullValue.
        ChkMojoodi.Checked = False
        CHBDeleteSrv.Checked = False
        ChkDrugIsHospitaly.Checked = False
        ChkDrugIsTarkibi.Checked = False
        cmbSectionId.Select()
    End Sub

    ''' <summary>
    ''' Proposes the next free SrvID for the selected section, and only in Add mode. With StSrvID
    ''' 1000 and EndSrvID 1999: no ids yet gives 999+1 = 1000, and a max of 1500 gives 1501. A max
    ''' of 1999 shows a warning and uses the table-wide max plus one, for example 5001. When start
    ''' equals end, the section has no range and the table-wide max plus one is used. The selected
    ''' SecID must exist in cmbSectionId's table, or Select(...)(0) throws.
    ''' </summary>
    Private Sub GetMaxSrvID()
        Dim CurMaxId As Integer
        Dim StartSrvId, EndSrvId As Double
        If AliToolbar1.ToolbarMode = BaseComponent.TorlaliaToolbar.Mode.Add Then
            StartSrvId = Val(cmbSectionId.DataSource.Select("SecID=" & Val(cmbSectionId.SelectedValue))(0)("StSrvID").ToString)
            EndSrvId = Val(cmbSectionId.DataSource.Select("SecID=" & Val(cmbSectionId.SelectedValue))(0)("EndSrvID").ToString)
            If StartSrvId <> EndSrvId Then
                _WorkByID.DMax("TblServices", "SrvID", CurMaxId, 0, " SrvID Between " & StartSrvId & " And " & EndSrvId)
                If CurMaxId = EndSrvId Then
                    BaseComponent.Msg.Show("کاربر گرامی! در محدوده کد سرویس انتخابی برای این بخش، دیگر جای خالی برای ثبت کد سرویس جدید ندارید! بنابراین از ماکزیمم کدهای سرویس که قبلا ثبت کرده اید استفاده خواهد شد", BaseComponent.Msg.MsgType.Critical, "سامانه انبارداری", BaseComponent.Msg.MsgPicture.None, True)
                    _WorkByID.DMax("TblServices", "SrvID", CurMaxId, 0, "")
                End If
                ' Reached with 0 only when no SrvID exists in the checked range, or in the whole
                ' table after the fallback.
                If CurMaxId = 0 Then
                    CurMaxId = StartSrvId - 1
                End If
            Else
                _WorkByID.DMax("TblServices", "SrvID", CurMaxId, 0, "")
            End If
            tbSrvId.Text = CurMaxId + 1
        End If
    End Sub
    ''' <summary>
    ''' Discards the pending edit of the current row, including a row just made by AddNew, then
    ''' returns to Move mode.
    ''' </summary>
    Private Sub AliToolbar1_BtnCancel_Click() Handles AliToolbar1.BtnCancel_Click
        TblServicesBind.CancelEdit()
        AliToolbar1.ToolbarMode = BaseComponent.TorlaliaToolbar.Mode.Move
        _ModeAddTaerefe = False
    End Sub
    ''' <summary>
    ''' An empty or non-numeric id gives Val 0, and nothing happens. A service that any TblPaziresh
    ''' row uses is refused with the count of those rows.
    ''' </summary>
    Private Sub AliToolbar1_BtnDel_Click() Handles AliToolbar1.BtnDel_Click
        Dim CountPaziresh As Integer

        If Not Val(tbSrvId.Text) <= 0 Then
            _WorkByID.DCount("TblPaziresh", CountPaziresh, " SrvID=" & Val(tbSrvId.Text))
            If CountPaziresh > 0 Then
                Msg.Show("از سرویس مورد نظر شما برای تعداد" & CountPaziresh & " پذیرش استفاده شده است. اگر قصد حذف سرویس را دارید! لازم است اول همه این پذیرشها را حذف کنید!!! ", BaseComponent.Msg.MsgType.Critical, "سامانه انبارداری", BaseComponent.Msg.MsgPicture.None, True)
                Exit Sub
            End If

            If MsgBox("آيا می خواهيد سرويس حذف گردد؟", MsgBoxStyle.YesNo, "توجه") = MsgBoxResult.Yes Then
                ' Deletes the database row first, then the lab rows keyed by the same id, and only
                ' then removes the row from the binding so the list matches.
                Me.TblServicesTA.Delete(tbSrvId.Text)
                _WorkByID.RunDeleteQuery("Delete from TblLabResultForAnyLabID where LabId=" & Val(tbSrvId.Text) & _
                                ";Delete from TblLabSubLabs Where LabIdParent=" & Val(tbSrvId.Text))
                TblServicesBind.RemoveCurrent()

            End If
        End If
    End Sub
    ''' <summary>
    ''' Edit mode is entered only when the list has at least one row.
    ''' </summary>
    Private Sub AliToolbar1_BtnEdit_Click() Handles AliToolbar1.BtnEdit_Click
        If TblServicesBind.Count > 0 Then
            AliToolbar1.ToolbarMode = BaseComponent.TorlaliaToolbar.Mode.Edit
            tbSrvId.Select()
        End If
    End Sub
    ''' <summary>
    ''' A reception code is required. Values are taken from the controls rather than the bound row,
    ''' and Val turns empty numeric boxes into 0. The order of arguments must match the adapter's
    ''' Insert and Update signatures.
    ''' </summary>
    Private Sub SaveSrv()
        If txtSrvPazCode.Text.Trim = "" Then
            Msg.Show("وارد کردن کد پذیرش سرویس الزامی است", BaseComponent.Msg.MsgType.Critical, "سامانه انبارداری", BaseComponent.Msg.MsgPicture.None, True)
            txtSrvPazCode.Select()
        Else
            If AliToolbar1.ToolbarMode = BaseComponent.TorlaliaToolbar.Mode.Add Then

                Me.TblServicesTA.Insert(Val(tbSrvId.Text), txtSrvPazCode.Text.Trim, _
                    tbSrvName.Text, txtShortSrvName.Text, txtBarCode.Text, Val(cmbSectionId.SelectedValue), ChkMojoodi.Checked, _
                    CHBDeleteSrv.Checked, txtNacionalCode.Text, ChkDrugIsTarkibi.Checked, _
                    ChkDrugIsHospitaly.Checked, Val(CmbDrugUnitShomareshID.SelectedValue), Val(CmbDrugTypeCategoryID.SelectedValue), Val(txtAlarmTedad.Text), Val(txtPercentAddForSale.Text), Val(txtTedadDarkhasti.Text))
                ' The row is written, so a later Update of the data set doesn't insert it again.
                CType(TblServicesBind.Current, DataRowView).Row.AcceptChanges()

            Else
                ' The row to change is found by tbSrvId's value, which is passed as the last
                ' argument.
                Me.TblServicesTA.Update(txtSrvPazCode.Text.Trim, tbSrvName.Text, txtShortSrvName.Text, txtBarCode.Text, Val(cmbSectionId.SelectedValue), ChkMojoodi.Checked, _
                        CHBDeleteSrv.Checked, txtNacionalCode.Text, ChkDrugIsTarkibi.Checked, _
                    ChkDrugIsHospitaly.Checked, Val(CmbDrugUnitShomareshID.SelectedValue), Val(CmbDrugTypeCategoryID.SelectedValue), _
                    Val(txtAlarmTedad.Text), Val(txtPercentAddForSale.Text), Val(txtTedadDarkhasti.Text), Val(tbSrvId.Text))
                CType(TblServicesBind.Current, DataRowView).Row.AcceptChanges()
                ' Sends any remaining pending changes in the data set to the database; the row just
                ' written is no longer among them.
                Me.TblServicesTA.Update(Me.DS_Services.TblServices)

            End If
        End If
    End Sub


    ''' <summary>
    ''' Errors are told apart only by their message text. The SQL duplicate-key error quietly
    ''' returns to Move mode. The data table's unique constraint on SrvID, or the matched Persian
    ''' text, keeps the current mode open so the user can correct the value.
    ''' </summary>
    Private Sub AliToolbar1_BtnOK_Click() Handles AliToolbar1.BtnOK_Click

        Try


            ' Mono's EndEdit doesn't first write the bound boxes into the row, as .NET's does (passing over
            ' a value that doesn't convert).
            For Each B As Binding In TblServicesBind.CurrencyManager.Bindings
                ' Each binding is written on its own, so one value that fails to convert does not
                ' stop the others.
                Try : B.WriteValue() : Catch : End Try
            Next
            TblServicesBind.EndEdit()

            SaveSrv()
            ' The edit was already ended and saved, so this only clears any edit state left on the
            ' binding.
            TblServicesBind.CancelEdit()
            AliToolbar1.ToolbarMode = BaseComponent.TorlaliaToolbar.Mode.Move
            txtSearchSrvId.Select()
        Catch ex As Exception
            If ex.Message.Contains("Cannot insert duplicate key in object") Then
                AliToolbar1.ToolbarMode = BaseComponent.TorlaliaToolbar.Mode.Move
            ElseIf ex.Message.Contains("SrvID") And ex.Message.Contains("unique") Then

                MsgBox("کد سرويس تکراری می باشد", MsgBoxStyle.OkOnly, "خطا")
                tbSrvId.Select()
                Exit Sub
            ElseIf ex.Message.Contains("نام مشابه") Then
                Msg.Show("امکان ایجاد سرویس های با نام مشابه وجود ندارد، لطفاً نسبت به تغییر نام سرویس اقدام کنید!", BaseComponent.Msg.MsgType.Critical, "سامانه انبارداری", BaseComponent.Msg.MsgPicture.Warning, True)
                Exit Sub
            Else
                MsgBox(ex.Message)
            End If
        End Try
        _ModeAddTaerefe = False
    End Sub

    Private Sub tbTafavot_Enter(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub TblTaerefeServiceBind_BindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.BindingCompleteEventArgs)
        _FillCompleteTarefe = True
    End Sub
    Private Sub TblTaerefeServiceBind_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' Cancels the grid's own error dialog for a cell value that cannot be shown or parsed.
    ''' </summary>
    Private Sub DGVServices_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DGVServices.DataError
        e.Cancel = True
    End Sub


    ''' <summary>
    ''' Passes False to ClsNested.EnabledControl outside Move mode and True in Move mode, and keeps
    ''' the grid enabled in both. The search controls are re-enabled afterwards in every mode, so
    ''' searching works even during Add or Edit.
    ''' </summary>
    Private Sub AliToolbar1_ModeChanged(ByVal Tmode As BaseComponent.TorlaliaToolbar.Mode) Handles AliToolbar1.ModeChanged
        If Not AliToolbar1.ToolbarMode = BaseComponent.TorlaliaToolbar.Mode.Move Then
            ClsNested.EnabledControl(Me, False)

            DGVServices.Enabled = True

        Else
            ClsNested.EnabledControl(Me, True)
            DGVServices.Enabled = True

        End If
        txtSearchSrvName.Enabled = True
        txtSearchSrvName.ReadOnly = False
        txtSearchSrvId.Enabled = True
        txtSearchSrvId.ReadOnly = False
        CmbSearchSecId.Enabled = True
        CmbSearchSecId.IsReadOnly = False
        BtnFilterForSecId.Enabled = True

    End Sub

    Private Sub tbZaribeK_Leave(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub AliToolbar1_BtnPrint_Click() Handles AliToolbar1.BtnPrinting_Click
        Dim DtPrint As DataTable
        ' The right outer join keeps services that have no matching section, with SecName left
        ' null.
        Dim SqlDA As New SqlClient.SqlDataAdapter("SELECT     TblServices.SrvID,TblServices.SrvName, TblSection.SecName" & _
                      "   FROM         TblSection RIGHT OUTER JOIN" & _
                       "  TblServices ON TblSection.SecId = TblServices.SectionId ", con)
        DtPrint = New DataTable
        SqlDA.Fill(DtPrint)

    End Sub

    Private Sub TxtDaryaftiDarmangah_Enter(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub BtnSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' A red id box marks a service whose delete flag is set, whether the user ticks it or a row
    ''' bound with the flag is shown.
    ''' </summary>
    Private Sub CHBDeleteSrv_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHBDeleteSrv.CheckedChanged
        If CHBDeleteSrv.Checked Then
            tbSrvId.BackColor = Color.Red
        Else
            tbSrvId.BackColor = Color.WhiteSmoke
        End If
    End Sub

    Private Sub txtZaribMasrafi_Leave(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtZaribLabratoar_Leave(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub MenItemCopyOfTarefe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenItemCopyOfTarefe.Click

    End Sub
    Private Sub MenItemPasteTarefe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenItemPasteTarefe.Click

    End Sub
    ''' <summary>
    ''' Ctrl+C and Ctrl+V run the copy and paste menu handlers directly.
    ''' </summary>
    Private Sub cmbBimeId_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.Control Then
            If e.KeyCode = Keys.C Then
                MenItemCopyOfTarefe_Click(MenItemCopyOfTarefe, System.EventArgs.Empty)
            ElseIf e.KeyCode = Keys.V Then
                MenItemPasteTarefe_Click(MenItemPasteTarefe, System.EventArgs.Empty)
            End If
        End If
    End Sub

    ''' <summary>
    ''' In Add mode, entering the barcode box fills it with the new service id.
    ''' </summary>
    Private Sub txtBarCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBarCode.Enter
        If AliToolbar1.ToolbarMode = BaseComponent.TorlaliaToolbar.Mode.Add Then
            txtBarCode.Text = tbSrvId.Text
            txtBarCode.Select()
        End If

    End Sub

    Dim DtSubLabs As New DataTable
    Dim TaSubLabs As New SqlClient.SqlDataAdapter
    Dim DtResultLabs As New DataTable
    Dim TaResultLabs As New SqlClient.SqlDataAdapter
    Dim DtTarefeInsadd As New DataTable
    Dim TaTerefeInsAdd As New SqlClient.SqlDataAdapter
    ''' <summary>
    ''' The adapter keeps the select command set by FillDgvSetsrvSecs, and the command builder in
    ''' BtnSaveSetSrvSec_Click derives its insert, update and delete statements from it.
    ''' </summary>
    Dim DtSetSrvSecs As New DataTable
    Dim TaSetSrvSec As New SqlClient.SqlDataAdapter
    Private Sub tbTarefeDakheli_Enter(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub tbTarefe_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' DataRowView or Nothing values come up while the data source is being bound, and those are
    ''' skipped. Only a real SecID goes on to the section lookup and to GetMaxSrvID.
    ''' </summary>
    Private Sub cmbSectionId_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSectionId.SelectedValueChanged
        Dim DarmanGah, Anbarsec As Boolean
        If (TypeOf cmbSectionId.SelectedValue Is System.Data.DataRowView) Or cmbSectionId.SelectedValue Is Nothing Then
        Else
            Dac_Section.GetSecISForChoosDarmangah(Val(cmbSectionId.SelectedValue), False, False, False, False, DarmanGah, Anbarsec)
            GetMaxSrvID()
        End If
    End Sub

    ''' <summary>
    ''' A percentage over 100 shows a warning and puts the focus back in the box. For example, 120
    ''' is refused and 100 is accepted.
    ''' </summary>
    Private Sub tbDarsadBime_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
        If Val(sender.Text) > 100 Then
            Msg.Show("درصد باید به کمتر یا مساوی 100 در نظر گرفته شود!", BaseComponent.Msg.MsgType.Critical, "سامانه انبارداری", BaseComponent.Msg.MsgPicture.Warning, True)
            sender.Select()
        End If

    End Sub

   
    ''' <summary>
    ''' In Add mode, the reception code starts as the service id and is selected so typing replaces
    ''' it.
    ''' </summary>
    Private Sub txtSrvPazCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSrvPazCode.Enter
        If AliToolbar1.ToolbarMode = BaseComponent.TorlaliaToolbar.Mode.Add Then
            txtSrvPazCode.Text = tbSrvId.Text
            txtSrvPazCode.SelectAll()
        End If
        If AliToolbar1.ToolbarMode = BaseComponent.TorlaliaToolbar.Mode.Edit Then
            txtSrvPazCode.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' For any mode other than 0, an empty or zero reception code is replaced by the service id.
    ''' For example, tbSrvId "1001" with an empty code gives "1001".
    ''' </summary>
    Private Sub tbSrvName_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbSrvName.GotFocus
        If AliToolbar1.ToolbarMode <> 0 Then
            If Val(txtSrvPazCode.Text) = 0 Then
                txtSrvPazCode.Text = Val(tbSrvId.Text)
            End If
        End If
    End Sub
    Private Sub DgvSubLabs_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs)
        e.Cancel = True
    End Sub
    Private Sub DgvLabResultForLab_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs)
        e.Cancel = True
    End Sub
    Private Sub dgvTarefeService_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs)
        e.Cancel = True
    End Sub

    Private Sub DgvTarefeForInsAdd_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs)
        e.Cancel = True
    End Sub

    Private Sub cmbBimeId_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Example: the text 50% gives the filter SrvName like '%50[%]%'.
    ''' </summary>
    Private Sub txtSearchSrvName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSearchSrvName.TextChanged
        ' Doubling quotes keeps an apostrophe from breaking the filter expression, and brackets keep
        ' [, ], * and % as plain characters. This assignment replaces any section filter.
        TblServicesBind.Filter = "SrvName like '%" & Replace(System.Text.RegularExpressions.Regex.Replace(txtSearchSrvName.Text, "[\[\]*%]", "[$0]"), "'", "''") & "%'"
    End Sub

    ''' <summary>
    ''' The panel is made visible before the fill, so tbSrvId_TextChanged keeps it in step from then
    ''' on.
    ''' </summary>
    Private Sub btnOpenSetSrvSecs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOpenSetSrvSecs.Click
        PanelSetSrvSecs.Visible = True
        FillDgvSetsrvSecs()
    End Sub
    ''' <summary>
    ''' Clear removes rows but keeps the columns, so the SrvID default set after each fill makes new
    ''' grid rows belong to the current service. The query runs on the shared connection.
    ''' </summary>
    Private Sub FillDgvSetsrvSecs()
        DtSetSrvSecs.Clear()
        Dim CmdSetSrvSecs As SqlClient.SqlCommand
        CmdSetSrvSecs = New SqlClient.SqlCommand("Select * from TblSetSrvOnOtherSec Where SrvID=" & Val(tbSrvId.Text), con)
        TaSetSrvSec.SelectCommand = CmdSetSrvSecs
        TaSetSrvSec.Fill(DtSetSrvSecs)
        DtSetSrvSecs.Columns("SrvID").DefaultValue = Val(tbSrvId.Text)
        DgvSecSrvSecs.DataSource = DtSetSrvSecs
        MonoGrid.BlankNewRow(DgvSecSrvSecs, TaSetSrvSec)
    End Sub
    Private Sub BtnCancelSetSrvSecs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnCancelSetSrvSecs.Click
        PanelSetSrvSecs.Visible = False
    End Sub

    Private Sub BtnSaveSetSrvSec_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnSaveSetSrvSec.Click
        ' The builder needs the select command set in FillDgvSetsrvSecs, and the table needs a
        ' primary key for edited or deleted rows to be saved.
        Dim CommandBuilder As New SqlClient.SqlCommandBuilder(TaSetSrvSec)
        CommandBuilder.DataAdapter.Update(DtSetSrvSecs)
    End Sub

    Private Sub frmServices_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ' Starts with the panel hidden, so the section grid is loaded only on request.
        PanelSetSrvSecs.Visible = False
        ClsNested.wait(1)
    End Sub

    Private Sub txtSearchSrvId_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSearchSrvId.Leave
        Dim x As Integer
        ' Find searches the current, possibly filtered, view. It returns -1 when no row matches,
        ' and the position is then left as it was.
        x = TblServicesBind.Find("SrvID", Val(txtSearchSrvId.Text))
        If x <> -1 Then
            TblServicesBind.Position = x
        End If
    End Sub

    ''' <summary>
    ''' Section 0 means all sections. Any other section replaces whatever name filter is set.
    ''' </summary>
    Private Sub BtnFilterForSecId_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnFilterForSecId.Click
        If Val(CmbSearchSecId.SelectedValue) = 0 Then
            TblServicesBind.RemoveFilter()
            Exit Sub
        Else
            TblServicesBind.Filter = "SectionId=" & Val(CmbSearchSecId.SelectedValue)
        End If
    End Sub

    ''' <summary>
    ''' Enter on these check boxes moves the focus on by sending a Tab.
    ''' </summary>
    Private Sub ChkDrugIsTarkibi_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ChkDrugIsTarkibi.KeyDown, ChkDrugIsHospitaly.KeyDown, ChkMojoodi.KeyDown
        If e.KeyCode = Keys.Enter Then
            My.Computer.Keyboard.SendKeys("{Tab}")
        End If
    End Sub
End Class
