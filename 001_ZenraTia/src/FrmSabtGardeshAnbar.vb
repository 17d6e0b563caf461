' Edits paired records: headers in TblAnbarGardeshHeader, listed through AnbarGardeshBind, and the
' detail rows of the current header, loaded into DtGardeshDetails and shown in DgvDetails. The
' form runs in one of two modes set by GardeshType, which changes the header query, the customer
' list, how the chosen section is stored and whether availability checks run. Load must finish
' filling before _FillComplete is set; after that, moving the header position refills the
' controls, and the new txtSanadID value reloads the details. Saving writes the header with SQL
' text through BDAL, then pushes detail edits through a command builder on TaGardeshDetails. The
' toolbar mode (add, edit or view) decides which save path runs.
Imports System.Data.SqlClient
Imports BaseComponent

Public Class FrmSabtGardeshAnbar
    Private Dal As New BDAL
    ''' <summary>
    ''' A second connection built from the global connection string. Load opens it, and the combo
    ''' queries and every detail select use it, so the detail adapter's builder also runs its
    ''' commands here.
    ''' </summary>
    Private NewCon As New SqlConnection(AnbarGlobalConnection.con.ConnectionString)
    Private DtGardeshHeader As New DataTable
    ''' <summary>
    ''' The same table is reused for every header. Clear keeps the columns, so the defaults set
    ''' after each fill carry over to rows added later.
    ''' </summary>
    Private DtGardeshDetails As New DataTable
    Private TaGardeshHeader As New SqlDataAdapter
    ''' <summary>
    ''' Its SelectCommand is replaced on each header change. The command builder at save time
    ''' derives the insert, update and delete commands from whichever select was last assigned.
    ''' </summary>
    Private TaGardeshDetails As New SqlDataAdapter
    Private CmdGardeshHeader As New SqlCommand
    Private CmdGardeshDetails As New SqlCommand
    Private Dac_User As New Dac_Users
    ''' <summary>
    ''' These numeric values are written into the GardeshType column and concatenated into SQL
    ''' filters, so 1 and 2 must match the stored data.
    ''' </summary>
    Public Enum GardeshType_
        VoroodKala = 1
        KhoroojKala = 2
    End Enum
    Private _GardeshType As GardeshType_
    ''' <summary>
    ''' Stays False until Load has filled the combos and headers. Binding events raised during that
    ''' fill then skip FillControls and the detail reload.
    ''' </summary>
    Private _FillComplete As Boolean
    Private ClsTools As New ClsTools

    Public Property GardeshType() As GardeshType_
        Get
            Return Me._GardeshType
        End Get
        Set(ByVal value As GardeshType_)
            ' Only the KhoroojKala case changes controls. Setting the value back to VoroodKala
            ' does not show the expiry column, label or text box again, so set this once, before
            ' the form is shown.
            _GardeshType = value
            If GardeshType = FrmSabtGardeshAnbar.GardeshType_.KhoroojKala Then
                Me.DgvDetails.Columns("ExpireDate").Visible = False
                Me.LbExpireDate.Visible = False
                Me.txtExpireDate.Visible = False
            End If
        End Set
    End Property

    Private Sub FrmSabtGardeshAnbar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Opened once and left open, because FillCombos and every later detail query depend on it.
        NewCon.Open()
        ' AnbarMarkaziID is passed as the lookup target. Its value is then used both here and in
        ' FillGardesh and the header insert and update.
        Dal.DLookField("TblSection", "SecID", AnbarMarkaziID, 0, "IsAnbarMarkazi='True' And AnbarSec='True'")
        ' When a section flagged IsAnbarMarkazi exists, VoroodKala records can only be viewed.
        ' Their list comes from GardeshType 2 rows (see FillGardesh).
        If (AnbarMarkaziID > 0 And Me.GardeshType = GardeshType_.VoroodKala) Then
            Me.TorlaliaToolbar1.ButtonAdd_Visible = False
            Me.TorlaliaToolbar1.ButtonEdit_Visible = False
            Me.TorlaliaToolbar1.ButtonDelete_Visible = False
        End If
        ' The combos must be bound before headers load, because FillControls sets their
        ' SelectedValue from each header row.
        FillCombos()
        FillGardesh()
        _FillComplete = True
        ' This runs after _FillComplete is set, so if the position moves, CurrentChanged fills the
        ' controls and the txtSanadID change loads that header's details.
        Me.AnbarGardeshBind.MoveLast()
        ' Permission slots 2, 3 and 4 govern delete, edit and print for VoroodKala, and slots 6, 7
        ' and 8 govern them for KhoroojKala. For example, slot 7 being False in KhoroojKala mode
        ' hides Edit.
        If Dac_User.UserPermAnbar(2) = False And Me.GardeshType = GardeshType_.VoroodKala Then
            Me.TorlaliaToolbar1.ButtonDelete_Visible = False
        End If
        If Dac_User.UserPermAnbar(3) = False And Me.GardeshType = GardeshType_.VoroodKala Then
            Me.TorlaliaToolbar1.ButtonEdit_Visible = False
        End If
        If Dac_User.UserPermAnbar(4) = False And Me.GardeshType = GardeshType_.VoroodKala Then
            Me.TorlaliaToolbar1.ButtonPrint_Visible = False
        End If
        If Dac_User.UserPermAnbar(6) = False And Me.GardeshType = GardeshType_.KhoroojKala Then
            Me.TorlaliaToolbar1.ButtonDelete_Visible = False
        End If
        If Dac_User.UserPermAnbar(7) = False And Me.GardeshType = GardeshType_.KhoroojKala Then
            Me.TorlaliaToolbar1.ButtonEdit_Visible = False
        End If
        If Dac_User.UserPermAnbar(8) = False And Me.GardeshType = GardeshType_.KhoroojKala Then
            Me.TorlaliaToolbar1.ButtonPrint_Visible = False
        End If
        ' Only the part combo and its label are hidden. Save still sends Val of its SelectedValue.
        If My.Settings.AnbarMarkaziIsActive = True Then
            Me.CmbPartAnbar.Visible = False
            Me.LbPartAnbar.Visible = False
        End If
    End Sub
    Private Sub FillGardesh()
        ' Both tables are cleared so the refill replaces the rows rather than appending to them.
        ' Clearing the details also prevents showing rows of a header that is no longer current.
        DtGardeshHeader.Clear()
        DtGardeshDetails.Clear()
        If GardeshType = GardeshType_.KhoroojKala Then
            Me.Text = "خروج کالا"
        Else
            Me.Text = "ورود کالا"
        End If
        ' In this branch the IIf always yields AnbarIDDestination, because VoroodKala is already
        ' required. The list therefore shows GardeshType 2 rows whose destination is a non-flagged
        ' section.
        If AnbarMarkaziID > 0 And Me.GardeshType = GardeshType_.VoroodKala Then
            CmdGardeshHeader = New SqlCommand("Select * from TblAnbarGardeshHeader Where GardeshType=2" & IIf(GardeshType = GardeshType_.VoroodKala, " And AnbarIDDestination", " And AnbarID") & " in (Select SecId From TblSection Where AnbarSec='True' And IsAnbarMarkazi='False')", AnbarGlobalConnection.con)
        Else
            ' The enum value is concatenated directly. For KhoroojKala this gives "GardeshType=2
            ' And AnbarID in (...)", and for VoroodKala it gives "GardeshType=1 And
            ' AnbarIDDestination in (...)".
            CmdGardeshHeader = New SqlCommand("Select * from TblAnbarGardeshHeader Where GardeshType=" & GardeshType & IIf(GardeshType = GardeshType_.VoroodKala, " And AnbarIDDestination", " And AnbarID") & " in (Select SecId From TblSection Where AnbarSec='True' And IsAnbarMarkazi='False')", AnbarGlobalConnection.con)
        End If
        TaGardeshHeader.SelectCommand = CmdGardeshHeader
        TaGardeshHeader.Fill(DtGardeshHeader)
        ' Reassigning the same table keeps the binding source's list but resets the position. That
        ' is why callers move the position afterwards.
        AnbarGardeshBind.DataSource = DtGardeshHeader
    End Sub

    Private Sub txtSanadID_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSanadID.TextChanged
        ' A zero or non-numeric SanadID skips the reload. EmptyControl relies on this, because it
        ' writes 0 and clears the details itself.
        If (Val(Me.txtSanadID.Text) <> 0 And _FillComplete = True) Then
            DtGardeshDetails.Clear()
            ' The ID column is selected so that the command builder used at save has a key for
            ' update and delete commands.
            CmdGardeshDetails = New SqlCommand("Select [ID] ,[SanadId],[KalaId],Tedad,[GheymatVahed] ,[GheymatKol],expireDate from TblAnbarGardeshDetails Where SanadID=" & Val(Me.txtSanadID.Text), NewCon)
            TaGardeshDetails.SelectCommand = CmdGardeshDetails
            TaGardeshDetails.Fill(DtGardeshDetails)
            DgvDetails.DataSource = DtGardeshDetails
            ' The defaults are set after every fill, so grid-added rows start with Tedad 0,
            ' GheymatVahed 0 and the current header's SanadId. For example, loading SanadID 57
            ' makes new rows default to 57.
            DtGardeshDetails.Columns("Tedad").DefaultValue = 0
            DtGardeshDetails.Columns("GheymatVahed").DefaultValue = 0
            DtGardeshDetails.Columns("SanadId").DefaultValue = Val(Me.txtSanadID.Text)
        End If
    End Sub
    Private DtKala As New DataTable
    ''' <summary>
    ''' Three combos bind to this one table. Sharing one data source in the form's binding context,
    ''' they share a position, so picking by ID, barcode or name selects the same item in all three.
    ''' </summary>
    Private DtKala1 As New DataTable
    ''' <summary>
    ''' A Byte, so it holds 0 to 255. A value of 0 is treated as no flagged section.
    ''' </summary>
    Private AnbarMarkaziID As Byte
    Private Sub FillCombos()
        Dim DtUsers As New DataTable
        Dim UsersAdapter As SqlDataAdapter = New SqlDataAdapter("Select UserID,UserName From TblUsers", NewCon)
        UsersAdapter.Fill(DtUsers)
        CmbUser.DataSource = DtUsers
        CmbUser.ValueMember = "UserID"
        CmbUser.DisplayMember = "UserName"

        Dim DaKala As SqlDataAdapter
        DaKala = New SqlDataAdapter("Select KalaId,KalaName,BarCode,ShortSrvName from TblAnbarKala", NewCon)
        DaKala.Fill(DtKala)
        ' KalaId here is the detail grid's item column, fed from its own table so its lookups are
        ' separate from the three shared combos.
        KalaId.DataSource = DtKala
        KalaId.DisplayMember = "KalaName"
        KalaId.ValueMember = "KalaID"

        Dim DtKala1Adapter As SqlDataAdapter
        ' A blank or '0' barcode is replaced by the item's id, so the barcode combo always has
        ' text to show. For example, item 15 with an empty BarCode shows 15. Deleted is loaded for
        ' the add-mode row filter.
        DtKala1Adapter = New SqlDataAdapter("Select KalaId,KalaName,case   when (BarCode='0' Or BarCode='') then kalaid  else barcode end As BarCode ,ShortSrvName,Deleted from TblAnbarKala", NewCon)
        DtKala1Adapter.Fill(DtKala1)
        CmbKalaID.DataSource = DtKala1
        CmbKalaID.DisplayMember = "KalaID"
        CmbKalaID.ValueMember = "KalaID"
        CmbKalaID.SelectedValue = 0

        CmbBarcode.DataSource = DtKala1
        CmbBarcode.DisplayMember = "Barcode"
        CmbBarcode.ValueMember = "KalaID"
        CmbBarcode.SelectedValue = 0

        CmbKala.DataSource = DtKala1
        CmbKala.DisplayMember = "KalaName"
        CmbKala.ValueMember = "KalaID"
        CmbKala.SelectedValue = 0

        ' The customer list depends on the mode: IsKharidar customers for KhoroojKala and
        ' IsForooshande customers otherwise. The query is the same apart from that flag.
        If GardeshType = GardeshType_.KhoroojKala Then
            Dim DtCustomer As New DataTable
            Dim CustomerAdapter As SqlDataAdapter = New SqlDataAdapter("Select CustomerId,CustomerName From TblAnbarCustomer Where IsKharidar='True' Order By CustomerName", AnbarGlobalConnection.con)
            CustomerAdapter.Fill(DtCustomer)
            CmbCustomer.DataSource = DtCustomer
            CmbCustomer.ValueMember = "CustomerId"
            CmbCustomer.DisplayMember = "CustomerName"

            'Search Combo
            Dim DtCustomerSearch As New DataTable
            ' The search combo gets its own table, filled from the same adapter, so selecting a
            ' search customer does not move CmbCustomer.
            CustomerAdapter.Fill(DtCustomerSearch)
            CmbCustomerSearch.DataSource = DtCustomerSearch
            CmbCustomerSearch.ValueMember = "CustomerId"
            CmbCustomerSearch.DisplayMember = "CustomerName"

        Else
            Dim DtCustomer As New DataTable
            Dim CustomerAdapter As SqlDataAdapter = New SqlDataAdapter("Select CustomerId,CustomerName From TblAnbarCustomer Where IsForooshande='True' Order By CustomerName", AnbarGlobalConnection.con)
            CustomerAdapter.Fill(DtCustomer)
            CmbCustomer.DataSource = DtCustomer
            CmbCustomer.ValueMember = "CustomerId"
            CmbCustomer.DisplayMember = "CustomerName"

            'Search Combo
            Dim DtCustomerSearch As New DataTable
            CustomerAdapter.Fill(DtCustomerSearch)
            CmbCustomerSearch.DataSource = DtCustomerSearch
            CmbCustomerSearch.ValueMember = "CustomerId"
            CmbCustomerSearch.DisplayMember = "CustomerName"
        End If
        CmbCustomer.SelectedValue = 0
        CmbCustomerSearch.SelectedValue = 0

        'PartAnbar Combo
        Dim DtPartAnbar As New DataTable
        Dal.RunSelectQuery(" Select PartAnbarID,PartAnbarName From TblPartAnbar", DtPartAnbar)
        CmbPartAnbar.DataSource = DtPartAnbar
        CmbPartAnbar.DisplayMember = "PartAnbarName"
        CmbPartAnbar.ValueMember = "PartAnbarID"
        CmbPartAnbar.SelectedValue = 0

        Dim DtAnbar As New DataTable
        ' The same section set that FillGardesh filters on, so a saved header's section can always
        ' be shown here.
        Dal.RunSelectQuery("Select SecID,SecName From TblSection Where AnbarSec='True' And IsAnbarMarkazi='False' order by SecName", DtAnbar)
        CmbAnbarID.DataSource = DtAnbar
        CmbAnbarID.DisplayMember = "SecName"
        CmbAnbarID.ValueMember = "SecID"
        CmbAnbarID.SelectedValue = 0
    End Sub
    Private Sub TorlaliaToolbar1_BtnAdd_Click() Handles TorlaliaToolbar1.BtnAdd_Click
        AnbarGardeshBind.AddNew()
        ' While adding, only items not marked Deleted can be picked. OK and Cancel reset the
        ' filter to empty.
        DtKala1.DefaultView.RowFilter = " Deleted='False'"
        ' Must run before the FactorNo lookup, because EmptyControl blanks txtFactorNo.
        Call EmptyControl()
        Me.CmbAnbarID.Select()

        Dim LastFactorNo As Integer
        ' The next number is the highest FactorNo for this GardeshType plus one. For example, a
        ' highest value of 41 proposes 42.
        Dal.DMax("TblAnbarGardeshHeader", "FactorNo", LastFactorNo, 0, " GardeshType=" & Me.GardeshType)
        Me.txtFactorNo.Text = LastFactorNo + 1

        ' With exactly one section available, it is chosen automatically and focus skips ahead to
        ' the factor number.
        If CmbAnbarID.Items.Count = 1 Then
            CmbAnbarID.SelectedItem = CmbAnbarID.Items(0)
            Me.txtFactorNo.Select()
        End If
        Me.TorlaliaToolbar1.ToolbarMode = TorlaliaToolbar.Mode.add
    End Sub
    Private Sub EmptyControl()
        Me.CmbCustomer.SelectedValue = 0
        Me.txtDateSabt.Text = My.Settings.DateNow
        Me.txtFactorDate.Text = ""
        Me.txtFactorNo.Text = ""
        Me.txtTimesabt.Text = ""
        Me.txtComments.Text = ""
        Me.CmbUser.SelectedValue = My.Settings.ActiveUserID
        ' Writing 0 does not reload details (see txtSanadID_TextChanged). The explicit Clear below
        ' empties the grid instead.
        Me.txtSanadID.Text = 0
        Me.txtFactorSum.Text = 0
        DtGardeshDetails.Clear()
    End Sub
    Private Sub TorlaliaToolbar1_BtnCancel_Click() Handles TorlaliaToolbar1.BtnCancel_Click
        ' Drops the pending AddNew header row or the in-progress edit. RejectChanges then undoes
        ' every detail row added, changed or removed since the last save or load.
        AnbarGardeshBind.CancelEdit()
        DgvDetails.CancelEdit()
        DtGardeshDetails.RejectChanges()
        ' Re-reads the current header into the controls, overwriting any typed values.
        FillControls()
        DtKala1.DefaultView.RowFilter = ""
        TorlaliaToolbar1.ToolbarMode = TorlaliaToolbar.Mode.view
        DgvDetails.ReadOnly = True
    End Sub

    Private Sub TorlaliaToolbar1_BtnDel_Click() Handles TorlaliaToolbar1.BtnDel_Click
        If BaseComponent.Msg.Show("آیا از حذف سند گردش انبار انتخابی اطمینان دارید؟", BaseComponent.Msg.MsgType.YesNo, "سامانه انبارداری", BaseComponent.Msg.MsgPicture.Question, True) = BaseComponent.Msg.MsgResult.No Then
            Exit Sub
        End If
        Try
            ' Header and detail rows of the SanadId are deleted in one batch on the global
            ' connection.
            Dim CmdDelete As New SqlClient.SqlCommand("Delete From TblAnbarGardeshHeader Where SanadId=" & Val(Me.txtSanadID.Text) & ";Delete From TblAnbarGardeshDetails Where SanadId=" & Val(Me.txtSanadID.Text), AnbarGlobalConnection.con)
            CmdDelete.ExecuteNonQuery()
            ' The list row is removed only after the database command returns. If it throws, the
            ' message is shown and the list is left unchanged.
            AnbarGardeshBind.RemoveCurrent()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub TorlaliaToolbar1_BtnEdit_Click() Handles TorlaliaToolbar1.BtnEdit_Click
        DgvDetails.ReadOnly = False
        TorlaliaToolbar1.ToolbarMode = TorlaliaToolbar.Mode.edit
    End Sub

    Private Sub TorlaliaToolbar1_BtnOK_Click() Handles TorlaliaToolbar1.BtnOK_Click
        ' The checks run in order, and each stops at the first missing value and focuses its
        ' control.
        If Val(CmbAnbarID.SelectedValue) = 0 Then
            BaseComponent.Msg.Show("وارد کردن انبار الزامی است", BaseComponent.Msg.MsgType.Ok, "سامانه انبارداری", BaseComponent.Msg.MsgPicture.Warning, True)
            Me.CmbAnbarID.Select()
            Exit Sub
        End If
        If txtFactorNo.Text.Trim = "" Then
            BaseComponent.Msg.Show("وارد کردن شماره فاکتور الزامی است", BaseComponent.Msg.MsgType.Ok, "سامانه انبارداری", BaseComponent.Msg.MsgPicture.Warning, True)
            Me.txtFactorNo.Select()
            Exit Sub
        End If
        If Me.txtFactorDate.Text.Trim = "" Then
            BaseComponent.Msg.Show("وارد کردن تاریخ الزامی است", BaseComponent.Msg.MsgType.Ok, "سامانه انبارداری", BaseComponent.Msg.MsgPicture.Warning, True)
            Me.txtFactorDate.Select()
            Exit Sub
        End If
        Try
            If Me.TorlaliaToolbar1.ToolbarMode = TorlaliaToolbar.Mode.add Then
                ' A return of 0 means the header insert failed, so the details are not saved.
                If AddNewRecordToTblGardeshHeader(Val(Me.CmbAnbarID.SelectedValue), 0, Val(Me.CmbPartAnbar.SelectedValue), 0, Me.txtFactorNo.Text, Me.txtFactorDate.Text, Val(Me.CmbCustomer.SelectedValue), GardeshType, My.Settings.DateNow, (New ClsTools).GetNowTime(), My.Settings.ActiveUserID, Val(Me.txtFactorSum.Text), Me.txtComments.Text.Trim, False) = 0 Then
                    MsgBox("در زمان ثبت قسمت هدر سند خطایی رخداده و از انجام ادامه کار جلوگیری کرده است")
                    Exit Sub
                End If
            Else
                ' Edit mode updates the header identified by txtSanadID. In the normal flow the
                ' add path also ends here, because BtnSaveHeader switches the toolbar to edit
                ' after inserting the header.
                If UpdateRecordToTblGardeshHeader(Val(Me.txtSanadID.Text), Val(Me.CmbAnbarID.SelectedValue), 0, Val(Me.CmbPartAnbar.SelectedValue), Me.txtFactorNo.Text, Me.txtFactorDate.Text, Val(Me.CmbCustomer.SelectedValue), My.Settings.DateNow, (New ClsTools).GetNowTime(), My.Settings.ActiveUserID, Val(Me.txtFactorSum.Text), Me.txtComments.Text.Trim, False) = False Then
                    MsgBox("در زمان ثبت تغییرات خطایی رخداده است و از انجام ادامه کار جلوگیری شده است!")
                    Exit Sub
                End If
            End If
            ' The builder generates commands from TaGardeshDetails' current select. Update then
            ' sends every added, modified and deleted row of DtGardeshDetails.
            Dim DadA As New SqlCommandBuilder(TaGardeshDetails)
            DadA.DataAdapter.Update(DtGardeshDetails)
            If GardeshType = GardeshType_.KhoroojKala Then
                ' For KhoroojKala, quantities are stored negative. Abs makes this idempotent: 5
                ' becomes -5, and -5 stays -5.
                Dim SendCmdKharid As New SqlClient.SqlCommand("Update  TblAnbarGardeshDetails Set Tedad=-(Abs(Tedad)) where Sanadid=" & Val(Me.txtSanadID.Text), AnbarGlobalConnection.con)
                SendCmdKharid.ExecuteNonQuery()
            End If
            DtKala1.DefaultView.RowFilter = ""

            ' The position is captured before the reload because FillGardesh resets it. The mode
            ' checks below still see add or edit, since view is set only afterwards.
            Dim RowID As Integer = AnbarGardeshBind.Position
            FillGardesh()
            If TorlaliaToolbar1.ToolbarMode = TorlaliaToolbar.Mode.edit Then
                AnbarGardeshBind.Position = RowID
            End If
            If TorlaliaToolbar1.ToolbarMode = TorlaliaToolbar.Mode.add Then
                AnbarGardeshBind.MoveLast()
            End If
            TorlaliaToolbar1.ToolbarMode = TorlaliaToolbar.Mode.view
            DgvDetails.ReadOnly = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Gives the new header the highest existing SanadId plus one, and returns it or 0 on failure.
    ''' For example, a highest value of 120 inserts 121.
    ''' </summary>
    Public Function AddNewRecordToTblGardeshHeader(ByVal AnbarID As Byte, ByVal AnbarIdDest As Byte,
                                                   ByVal PartAnbarID As Short, ByVal ErjaeID As Integer, ByVal FaktorNo As String, ByVal FaktorDate As String, ByVal CustomerId As Integer, ByVal GardeshType As Byte, ByVal DateSabt As String, ByVal TimeSabt As String, ByVal UserID As Integer, ByVal FactorSum As Decimal, ByVal Comments As String, ByVal AutoSanad As Boolean) As Long
        Dim HeaderDal As New BDAL
        Dim NewSanadId As Long
        HeaderDal.DMax("TblAnbarGardeshHeader", "SanadId", NewSanadId, 0, "")
        NewSanadId = NewSanadId + 1
        Try
            ' For VoroodKala, AnbarMarkaziID is stored as AnbarId and the chosen section as
            ' AnbarIDDestination. Otherwise the chosen section is AnbarId and the destination is
            ' 0. Text values have single quotes doubled.
            If HeaderDal.RunInsertQuery("Insert Into TblAnbarGardeshHeader ([SanadID],AnbarId, AnbarIDDestination,PartAnbarID,[ErjaeID],[FactorNo],[FactorDate],[CustomerID],[GardeshType],[UserID],[TimeSabt],[DateSabt],[FactorSum],[Comments],[AutoSanad])  Values (" & NewSanadId & "," & IIf(GardeshType = GardeshType_.VoroodKala, AnbarMarkaziID, AnbarID) & "," & IIf(GardeshType = GardeshType_.VoroodKala, AnbarID, 0) & "," & PartAnbarID & "," & ErjaeID & ",'" & Replace(FaktorNo, "'", "''") & "','" & Replace(FaktorDate, "'", "''") & "'," & CustomerId & "," & GardeshType & "," & UserID & ",'" & Replace(TimeSabt, "'", "''") & "','" & Replace(DateSabt, "'", "''") & "'," & FactorSum & ",'" & Replace(Comments, "'", "''") & "','" & AutoSanad & "')") = True Then
                Return NewSanadId
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Reached when the insert reports False or throws. Callers treat 0 as failure.
        Return 0
    End Function
    ''' <summary>
    ''' Rewrites every editable header column for SanadId, and returns True only when RunUpdateQuery
    ''' reports True.
    ''' </summary>
    Public Function UpdateRecordToTblGardeshHeader(ByVal SanadId As Long, ByVal AnbarID As Byte, ByVal AnbarIdDest As Byte, ByVal PartAnbarID As Short, ByVal FaktorNo As String, ByVal FaktorDate As String, ByVal CustomerID As Integer, ByVal DateSabt As String, ByVal TimeSabt As String, ByVal UserID As Integer, ByVal FactorSum As Decimal, ByVal Comments As String, ByVal AutoSanad As Boolean) As Boolean
        Dim HeaderDal As New BDAL
        Try
            ' The section mapping uses the form's GardeshType property, not a parameter. It
            ' mirrors the insert so that FillControls reads back the same column.
            If HeaderDal.RunUpdateQuery("Update TblAnbarGardeshHeader Set AnbarId=" & IIf(GardeshType = GardeshType_.VoroodKala, AnbarMarkaziID, AnbarID) & ",AnbarIDDestination=" & IIf(GardeshType = GardeshType_.VoroodKala, AnbarID, 0) & ", PartAnbarID=" & PartAnbarID & ",[FactorNo]='" & Replace(FaktorNo, "'", "''") & "',[FactorDate]='" & Replace(FaktorDate, "'", "''") & "',[CustomerID]=" & CustomerID & ",[UserID]=" & UserID & ",[TimeSabt]='" & Replace(TimeSabt, "'", "''") & "',[DateSabt]='" & Replace(DateSabt, "'", "''") & "',[FactorSum]=" & FactorSum & ",[Comments]='" & Replace(Comments, "'", "''") & "',AutoSanad='" & AutoSanad & "'" & " Where SanadId=" & SanadId) = True Then
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Saves the header first so that detail rows can reference its SanadID. BtnAdd refuses to add
    ''' lines while this button is visible.
    ''' </summary>
    Private Sub BtnSaveHeader_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSaveHeader.Click
        If Me.TorlaliaToolbar1.ToolbarMode = TorlaliaToolbar.Mode.add Then
            If Me.txtFactorDate.Text.Trim = "" Then
                MsgBox("تاریخ فاکتور اجباری است!")
                Exit Sub
            End If
            If AddNewRecordToTblGardeshHeader(Val(Me.CmbAnbarID.SelectedValue), 0, Val(Me.CmbPartAnbar.SelectedValue), 0, Me.txtFactorNo.Text, Me.txtFactorDate.Text, Val(Me.CmbCustomer.SelectedValue), GardeshType, My.Settings.DateNow, (New ClsTools).GetNowTime(), My.Settings.ActiveUserID, Val(Me.txtFactorSum.Text), Me.txtComments.Text.Trim, False) = 0 Then
                MsgBox("در زمان ثبت قسمت هدر سند خطایی رخداده و از انجام ادامه کار جلوگیری کرده است")
                Exit Sub
            End If
            ' Reloading and moving to the last row makes the new header current, which sets
            ' txtSanadID and reloads its, empty, details.
            FillGardesh()
            AnbarGardeshBind.MoveLast()
            ' Switches the toolbar to edit. The final OK then updates this header instead of
            ' inserting a second one.
            TorlaliaToolbar1_BtnEdit_Click()
            Me.CmbKalaID.SelectedValue = 0
            Me.CmbKala.SelectedValue = 0
            Me.CmbBarcode.SelectedValue = 0
            Me.CmbKalaID.Select()
        End If

    End Sub

    Private Sub TorlaliaToolbar1_ModeChanged(ByVal Tmode As TorlaliaToolbar.Mode) Handles TorlaliaToolbar1.ModeChanged
        If Tmode = TorlaliaToolbar.Mode.add Then
            ' The button is shown only in add mode. Its visibility doubles as the header-not-saved
            ' flag checked in BtnAdd.
            Me.BtnSaveHeader.Visible = True
        Else
            Me.BtnSaveHeader.Visible = False
        End If
    End Sub

    Private Sub AnbarGardeshBind_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnbarGardeshBind.CurrentChanged
        ' Skipped during Load so that binding does not fill controls before the combos and header
        ' data are ready.
        If _FillComplete = True Then
            FillControls()
        End If
    End Sub
    Private Sub FillControls()
        Dim DR As DataRowView = AnbarGardeshBind.Current
        If DR Is Nothing Then Exit Sub

        ' Setting txtSanadID reloads the detail grid through its TextChanged handler.
        Me.txtSanadID.Text = DR("SanadID").ToString
        Me.txtFactorNo.Text = DR("FactorNo").ToString
        Me.txtFactorDate.Text = DR("FactorDate").ToString
        Me.txtFactorSum.Text = DR("FactorSum").ToString
        Me.txtDateSabt.Text = DR("DateSabt").ToString
        Me.txtTimesabt.Text = DR("TimeSabt").ToString
        Me.txtComments.Text = DR("Comments").ToString
        ' ToString followed by Val turns a missing or null value into 0, the value the combos use
        ' for no selection.
        Me.CmbCustomer.SelectedValue = Val(DR("CustomerID").ToString)
        Me.CmbUser.SelectedValue = Val(DR("UserID").ToString)
        ' Reads back the column that the header insert used for the chosen section in this mode.
        If GardeshType = FrmSabtGardeshAnbar.GardeshType_.VoroodKala Then
            Me.CmbAnbarID.SelectedValue = Val(DR("AnbarIDDestination").ToString)
        Else
            Me.CmbAnbarID.SelectedValue = Val(DR("AnbarID").ToString)
        End If
    End Sub

    Private Sub DgvDetails_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DgvDetails.CellEndEdit
        ''''Alerts If Less Avalibale  Kala
        If GardeshType = GardeshType_.VoroodKala Or e.ColumnIndex = 3 Then
            Exit Sub
        End If
        Dim CurrentRow As DataGridViewRow = DgvDetails.CurrentRow
        Dim CountKala As Decimal = CurrentRow.Cells("Tedad").Value
        Dim KalaNo As Integer = CurrentRow.Cells("KalaID").Value
        Dim Movjoodi As Decimal = ClsTools.GetMovjoodi(KalaNo, Val(CmbAnbarID.SelectedValue))
        ' Warns when the available amount is below the row's Tedad. Otherwise it checks the
        ' minimum level. For example, 8 available with Tedad 10 gives the first message, while 8
        ' available, Tedad 5 and a level of 10 gives the second.
        If Movjoodi < CountKala Then
            MsgBox("موجودی انبار کمتر از تعداد انتخاب شده است" & vbCrLf & "تعداد اقلام موجود برابر   " & Movjoodi)
        Else
            Dim Alarm As New Decimal(ClsTools.GetAlarmTedad(KalaNo))
            ' A level of 0 disables the minimum-level warning.
            If Alarm <> 0 AndAlso Alarm >= Movjoodi Then
                MsgBox("تعداد کالای موجود در انبار از حداقل کمتر شده است، نیاز به خرید کالا دارد!!!!")
            End If
        End If
    End Sub

    Private Sub BtnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSearch.Click
        ' The button toggles. With no filter it builds and applies one, and with a filter set it
        ' clears it and restores the label.
        If AnbarGardeshBind.Filter = String.Empty Then
            BtnSearch.Text = "نمایش همه"
            Dim Filter As String = ""
            If Me.txtSanandNoSearch.Text <> "" Then
                ' Conditions are joined with And. For example, Sanad 12 and customer 5 give
                ' "SanadID=12 And CustomerId=5".
                Filter = "SanadID=" & Val(Me.txtSanandNoSearch.Text)
            End If
            If Me.txtFactorDateSearch.Text <> "" Then
                If Filter = "" Then
                    ' FactorDate is compared as text, so the order follows dates only when all
                    ' dates share one fixed-width, year-first format. The entered date itself is
                    ' included.
                    Filter = "FactorDate>='" & Me.txtFactorDateSearch.Text & "'"
                Else
                    Filter = Filter & " And FactorDate>='" & Me.txtFactorDateSearch.Text & "'"
                End If
            End If
            If Me.CmbCustomerSearch.SelectedValue <> 0 Then
                Filter = IIf(Filter = "", " CustomerId=" & Val(Me.CmbCustomerSearch.SelectedValue), Filter & " And CustomerId=" & Val(Me.CmbCustomerSearch.SelectedValue))
            End If
            If Filter <> String.Empty Then
                AnbarGardeshBind.Filter = Filter
            End If
        Else
            BtnSearch.Text = "جستجو"
            AnbarGardeshBind.RemoveFilter()
        End If
    End Sub

    Private Sub BtnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAdd.Click
        If Me.BtnSaveHeader.Visible = True Then
            MsgBox("ثبت سرفصل اجباری است!")
            Exit Sub
        End If
        ' Lines with no item or a zero Tedad are ignored without a message.
        If Val(Me.CmbKala.SelectedValue) = 0 OrElse Val(Me.txtTedad.Text) = 0 Then Exit Sub
        Dim NewRow As DataRow = DtGardeshDetails.NewRow
        NewRow!SanadId = Val(Me.txtSanadID.Text)
        NewRow!GheymatVahed = Val(Me.txtGheymatVahed.Text)
        NewRow!tedad = Val(Me.txtTedad.Text)
        ' GheymatKol is taken as entered, which txtGheymatKol_Enter normally fills from the unit
        ' price and the count.
        NewRow!GheymatKol = Val(Me.txtGheymatKol.Text)
        NewRow!KalaId = Val(Me.CmbKala.SelectedValue)
        NewRow!ExpireDate = Me.txtExpireDate.Text
        ' Adding the row to the bound table makes it appear in the grid. Its SanadId comes from
        ' txtSanadID, set when the saved header became current.
        DtGardeshDetails.Rows.Add(NewRow)
        CalcFactorSum()
        Me.txtTedad.Text = 0
        Me.txtGheymatKol.Text = 0
        Me.txtGheymatVahed.Text = 0
        Me.CmbKala.SelectedValue = 0
        Me.CmbKalaID.SelectedValue = 0
        Me.CmbBarcode.SelectedValue = 0
        Me.txtExpireDate.Text = ""
        Me.CmbKalaID.Select()
    End Sub
    Private Sub CalcFactorSum()
        Me.txtFactorSum.Text = 0
        ' Sums the GheymatKol cells of the grid rows, using the text box as the running total. For
        ' example, rows of 1200 and 800 give 2000.
        For Each dr As DataGridViewRow In Me.DgvDetails.Rows
            Me.txtFactorSum.Text = Val(Me.txtFactorSum.Text) + Val(dr.Cells("GheymatKol").Value.ToString)
        Next dr
    End Sub

    ''' <summary>
    ''' Runs on Leave despite its name. For KhoroojKala only, it warns when the typed Tedad exceeds
    ''' the available amount.
    ''' </summary>
    Private Sub txtTedad_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTedad.Leave
        If GardeshType = GardeshType_.VoroodKala OrElse Val(Me.CmbKala.SelectedValue) = 0 Then Exit Sub
        Dim CountKala As New Decimal(Val(Me.txtTedad.Text))
        Dim KalaNo As Integer = Val(Me.CmbKala.SelectedValue)
        Dim Movjoodi As Decimal = ClsTools.GetMovjoodi(KalaNo, Val(Me.CmbAnbarID.SelectedValue))
        If Movjoodi < CountKala Then
            MsgBox("موجودی انبار کمتر از تعداد انتخاب شده است" & vbCrLf & "تعداد اقلام موجود برابر   " & Movjoodi)
        End If
    End Sub

    Private Sub txtGheymatKol_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGheymatKol.Enter
        ' Proposes the line total on entry. For example, a unit price of 250 and a Tedad of 4 give
        ' 1000.
        Me.txtGheymatKol.Text = Val(Me.txtGheymatVahed.Text) * Val(Me.txtTedad.Text)
    End Sub

    ''' <summary>
    ''' Each detail reload reassigns the data source and each removal drops a row, so the total is
    ''' recomputed after both.
    ''' </summary>
    Private Sub DgvDetails_DataSourceChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DgvDetails.RowsRemoved, DgvDetails.DataSourceChanged
        CalcFactorSum()
    End Sub

    Private Sub DgvDetails_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DgvDetails.DataError
        ' Handling DataError keeps the grid's default error dialog from appearing for bad cell
        ' values.
        e.Cancel = True
    End Sub

    Private Sub txtTedad_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTedad.Enter
        If Val(Me.CmbKala.SelectedValue) = 0 Then
            txtTedad.ToolTipText = ""
            Exit Sub
        End If
        Dim CountKala As New Decimal(Val(Me.txtTedad.Text))
        Dim KalaNo As Integer = Val(Me.CmbKala.SelectedValue)
        ' The available amount is shown in modes for both the tooltip and Label12. Only
        ' KhoroojKala continues to propose a unit price.
        Dim KalaMovjoodi As Decimal = ClsTools.GetMovjoodi(KalaNo, Val(Me.CmbAnbarID.SelectedValue))
        txtTedad.ToolTipText = "موجودی فعلی : " & KalaMovjoodi
        Me.Label12.Text = "نام دارو موجودی فعلی:" & KalaMovjoodi
        If GardeshType = GardeshType_.VoroodKala Then
            Exit Sub
        End If
        Dim PercentAddForSale As Decimal
        Dal.DLookField("TblAnbarSettings", "PercentAddForSale", PercentAddForSale, 0, "")
        Dim AvgPrice As Boolean
        Dal.DLookField("TblAnbarSettings", "AvgPrice", AvgPrice, 0, "")
        ' AvgPrice chooses between an average over received lines, meaning rows with Tedad above
        ' 0, and the unit price from the item's highest SanadID.
        If AvgPrice = True Then
            Dim GheymatKol As Decimal
            ' CmbKalaID.Text is the KalaID display of the shared position, so it names the same
            ' item as CmbKala.SelectedValue.
            Dal.DSum("TblAnbarGardeshDetails", "GheymatKol", GheymatKol, 0, "KalaId=" & Val(Me.CmbKalaID.Text) & " And tedad>0")
            Dim Tedad As Decimal
            Dal.DSum("TblAnbarGardeshDetails", "tedad", Tedad, 0, "KalaId=" & Val(Me.CmbKalaID.Text) & " And tedad>0")
            ' Exits when either sum is 0, which also avoids dividing by zero.
            If Tedad = 0 Or GheymatKol = 0 Then
                Exit Sub
            End If
            ' The average price is the total received value divided by the total received units,
            ' rounded to a whole number. For example, 10000 over 3 units gives 3333, and a 20 percent
            ' markup gives round(3333 + 666.6) = 4000.
            GheymatKol = Math.Abs(Math.Round(GheymatKol / Tedad, 0))
            If PercentAddForSale <> 0 Then
                Me.txtGheymatVahed.Text = Math.Round(GheymatKol + (GheymatKol * PercentAddForSale / 100), 0)
            Else
                Me.txtGheymatVahed.Text = Math.Round(GheymatKol, 0)
            End If
        Else
            Dim MaxId As Integer
            ' The highest SanadID with this item is looked up first, and that document's
            ' GheymatVahed is then passed into the unit price text box.
            Dal.DMax("ViewAnbarGardesh", "SanadID", MaxId, 0, " KalaId=" & Val(Me.CmbKala.SelectedValue))
            Dal.DLookField("ViewAnbarGardesh", "GheymatVahed", Me.txtGheymatVahed.Text, 0, " SanadId=" & MaxId & " And KalaId=" & Val(Me.CmbKala.SelectedValue))
        End If

    End Sub

    Private Sub CmbKala_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmbKala.SelectedValueChanged
        ' While the combo is being bound, SelectedValue can be the row object itself rather than a
        ' KalaID, so the refresh is skipped until a real value is selected.
        If TypeOf CmbKala.SelectedValue Is DataRowView Then
            Exit Sub
        End If
        ' Reuses the Enter logic so that picking an item immediately refreshes the availability
        ' hint and the proposed price.
        txtTedad_Enter(Me.txtTedad, System.EventArgs.Empty)
    End Sub


    Private Sub DgvDetails_RowPostPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles DgvDetails.RowPostPaint
        Using b As New SolidBrush(DgvDetails.RowHeadersDefaultCellStyle.ForeColor)
            ' Draws a 1-based row number, so the first row shows 1. The X position is offset by
            ' the form's width rather than the grid's.
            e.Graphics.DrawString(e.RowIndex + 1, Me.DgvDetails.DefaultCellStyle.Font, b, e.RowBounds.Location.X + Me.Width - 60, e.RowBounds.Location.Y)
        End Using

    End Sub

End Class
