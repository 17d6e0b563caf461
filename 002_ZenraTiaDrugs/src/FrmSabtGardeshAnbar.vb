' Manages warehouse movement documents of one GardeshType: a header table is loaded for that type,
' and the detail lines of the current document are reloaded each time txtSanadID changes. Load
' opens the connections and requires a central warehouse section. It then fills every lookup
' combo, loads the headers and shows the last one. The add handler starts a new header with the
' next document number. GardeshType must be assigned before the form loads, because the setter,
' FillCombos, FillGardesh and the permission checks all branch on it.
Imports BaseComponent.ShamsiDate
Imports BaseComponent
Imports BaseComponent.Prints
Imports CrystalDecisions.CrystalReports.Engine
Imports BaseComponent.MsgHandling

Partial Public Class FrmSabtGardeshAnbar
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The setter only ever hides controls and never shows them again, so each assignment adds to
    ''' what earlier ones hid. CmbAnbarID and its label end up hidden for either value.
    ''' </summary>
    Public Property GardeshType() As GardeshType_
        Get
            Return _GardeshType
        End Get
        Set(ByVal Value As GardeshType_)
            _GardeshType = Value
            If Value = GardeshType_.VoroodKala Then
                LCustomerName.Text = "فروشنده:"
                LbPartAnbar.Visible = False
                CmbPartAnbar.Visible = False
                CmbAnbarID.Visible = False
                LbAnbarID.Visible = False
                LbAnbarIdDestination.Visible = False
                CmbAnbarIdDestination.Visible = False
            Else
                LCustomerName.Text = "خریدار:"
                LbExpireDate.Visible = False
                txtExpireDate.Visible = False
                ExpireDate.Visible = False
                CmbAnbarID.Visible = False
                LbAnbarID.Visible = False
            End If
        End Set
    End Property
    ''' <summary>
    ''' If no central warehouse section is found, the handler exits before FillCombos and
    ''' FillGardesh run, so the combos and grid stay empty and _FillComplete stays False.
    ''' </summary>
    Private Sub FrmSabtGardeshAnbar_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MonoGrid.NamedCombos(DgvDetails)
        NewCon.Open()
        bdal.BaseConnection = AnbarGlobalConnection.con
        bdal.DLookField("TblSection", "SecID", AnbarMarkaziID, 0, "IsAnbarMarkazi='True' And AnbarSec='True'")
        ' The lookup leaves AnbarMarkaziID at 0 when no section matches, so 0 is read as no
        ' central section being defined.
        If AnbarMarkaziID = 0 Then
            Msg.Show("بخشی با قابلیت انبار مرکزی معرفی نشده است!" & vbNewLine & vbNewLine & "لطفا از قسمت معرفی بخشها، بخش انبار مرکزی را تیک بزنید",
                     Msg.MsgType.OkOnly, "سامانه انبارداری", Msg.MsgPicture.Info, True)
            Exit Sub
        End If

        Dim cnttrueAnbar As Byte = 0
        bdal.DCount("TblSection", cnttrueAnbar, " AnbarSec='True'")
        ' OnlyOneAnbar is set only when exactly one section is a warehouse. With zero or several
        ' it keeps whatever value it already had.
        If cnttrueAnbar = 1 Then
            OnlyOneAnbar = True
        End If

        FillCombos()
        FillGardesh()

        ' _FillComplete becomes True only after both fills, so it marks that the combos and header
        ' rows are in place. MoveLast then positions on the last header row returned.
        _FillComplete = True
        TblAnbarGardeshHeaderBindingSource.MoveLast()

        ' Flags 2 to 4 apply only to VoroodKala and flags 6 to 8 only to KhoroojKala. Each missing
        ' flag hides one toolbar button.
        If Not Dac_User.UserPermAnbar(2) And GardeshType = GardeshType_.VoroodKala Then TorlaliaToolbar1.ButtonDelete_Visible = False
        If Not Dac_User.UserPermAnbar(3) And GardeshType = GardeshType_.VoroodKala Then TorlaliaToolbar1.ButtonEdit_Visible = False
        If Not Dac_User.UserPermAnbar(4) And GardeshType = GardeshType_.VoroodKala Then TorlaliaToolbar1.ButtonPrint_Visible = False

        If Not Dac_User.UserPermAnbar(6) And GardeshType = GardeshType_.KhoroojKala Then TorlaliaToolbar1.ButtonDelete_Visible = False
        If Not Dac_User.UserPermAnbar(7) And GardeshType = GardeshType_.KhoroojKala Then TorlaliaToolbar1.ButtonEdit_Visible = False
        If Not Dac_User.UserPermAnbar(8) And GardeshType = GardeshType_.KhoroojKala Then TorlaliaToolbar1.ButtonPrint_Visible = False

    End Sub

    ''' <summary>
    ''' The details table and txtSanadID are cleared first, so no lines from an earlier document
    ''' remain while the headers reload.
    ''' </summary>
    Private Sub FillGardesh()

        DtGardeshHeader.Clear()
        DtGardeshDetails.Clear()
        ' Mono keeps a bound box's text while its table is empty; .NET blanks it, so the refill's TextChanged reloads the lines.
        txtSanadID.Text = ""
        If GardeshType = GardeshType_.KhoroojKala Then
            Text = "خروج کالا"
        Else : Text = "ورود کالا"

        End If

        TblAnbarGardeshHeaderTableAdapter.Connection = AnbarGlobalConnection.con
        ' GardeshType is passed to the adapter, so the header table holds only documents of the
        ' current type.
        TblAnbarGardeshHeaderTableAdapter.Fill(DsAnbar.TblAnbarGardeshHeader, GardeshType)
        ' Each of the four settings is read with a default of False. The variables keep False if
        ' the settings row lacks a value.
        bdal.DLookField("TblAnbarSettings", "WithOutPrice", WithOutPrice, False)
        bdal.DLookField("TblAnbarSettings", "DontShowCodeAmval", DontShowCodeAmval, False)
        bdal.DLookField("TblAnbarSettings", "DontShowCntOnUnit", DontShowCntOnUnit, False)
        bdal.DLookField("TblAnbarSettings", "PrintCodeAndNameInAnbar", PrintCodeAndNameInAnbar, False)

    End Sub

    ''' <summary>
    ''' Text whose numeric value is 0, such as an empty box or a non-numeric entry, exits before the
    ''' clear. In that case the previous lines stay in DtGardeshDetails.
    ''' </summary>
    Private Sub txtSanadID_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSanadID.TextChanged

        If Val(txtSanadID.Text) = 0 Then Exit Sub
        ' FillControls runs before the detail lines are reloaded.
        FillControls()

        DtGardeshDetails.Clear()
        ' Val turns the text into a number before it is joined into the query. For example, "15"
        ' gives "Where SanadID=15", and "15x" also gives 15.
        CmdGardeshDetails = New SqlClient.SqlCommand("Select [ID] ,[SanadId],[KalaId],BuilderFactoryId,UnitId,TedadForAnyUnit,Tedad," &
                     "[GheymatVahed] ,[GheymatKol],CodeAmval,ExpireDate from TblAnbarGardeshDetails Where SanadID=" & Val(txtSanadID.Text), NewCon)

        TaGardeshDetails.SelectCommand = CmdGardeshDetails
        TaGardeshDetails.Fill(DtGardeshDetails)
        DgvDetails.DataSource = DtGardeshDetails

        ' These defaults are set after the fill. New grid rows therefore start with Tedad 0,
        ' GheymatVahed 0 and the SanadId of the document now shown.
        DtGardeshDetails.Columns("Tedad").DefaultValue = 0
        DtGardeshDetails.Columns("GheymatVahed").DefaultValue = 0
        DtGardeshDetails.Columns("SanadId").DefaultValue = Val(txtSanadID.Text)
        ' The totals are recalculated from the freshly loaded lines.
        CalcFactorSum()

    End Sub

    ''' <summary>
    ''' Loads every lookup list used by the header controls and the grid columns. Each combo gets
    ''' its value and display columns and, for most, a starting value of 0.
    ''' </summary>
    Private Sub FillCombos()

        Dim Dtuser As New DataTable
        Dim DaUser As New SqlClient.SqlDataAdapter("Select UserID,UserName From TblUsers", AnbarGlobalConnection.con)
        DaUser.Fill(Dtuser)
        CmbUser.DataSource = Dtuser
        CmbUser.ValueMember = "UserID"
        CmbUser.DisplayMember = "UserName"

        Dim DtName As New DataTable
        Dim DaName As New SqlClient.SqlDataAdapter("Select KalaId,KalaName from TblAnbarKala Order By KalaName", AnbarGlobalConnection.con)
        DaName.Fill(DtName)
        KalaId.DataSource = DtName
        KalaId.DisplayMember = "KalaName"
        KalaId.ValueMember = "KalaID"

        Dim DtNameCmb As New DataTable
        Dim DaNameCmb As New SqlClient.SqlDataAdapter("Select KalaId,KalaName from TblAnbarKala Order By KalaName", AnbarGlobalConnection.con)
        DaNameCmb.Fill(DtNameCmb)
        ' CmbKala and CmbKalaID share one DataTable and the form's BindingContext, so they move
        ' together. Picking a name in one selects the matching ID in the other. CmbKalaID swaps
        ' the roles, showing the ID while its value is the name.
        CmbKala.DataSource = DtNameCmb
        CmbKala.DisplayMember = "KalaName"
        CmbKala.ValueMember = "KalaID"
        CmbKalaID.DataSource = DtNameCmb
        CmbKalaID.DisplayMember = "KalaID"
        CmbKalaID.ValueMember = "KalaName"
        CmbKala.SelectedValue = 0

        ' KhoroojKala lists customers flagged IsKharidar, and any other type lists those flagged
        ' IsForooshande. The same adapter fills a second table for the search combo so that its
        ' selection stays separate.
        If GardeshType = GardeshType_.KhoroojKala Then
            Dim DtCustomer As New DataTable
            Dim DaCustomer As New SqlClient.SqlDataAdapter("Select CustomerId,CustomerName From TblAnbarCustomer Where IsKharidar='True' Order By CustomerName", AnbarGlobalConnection.con)
            DaCustomer.Fill(DtCustomer)
            CmbCustomer.DataSource = DtCustomer
            CmbCustomer.ValueMember = "CustomerId"
            CmbCustomer.DisplayMember = "CustomerName"

            Dim DtCustomerSearch As New DataTable
            DaCustomer.Fill(DtCustomerSearch)
            CmbCustomerSearch.DataSource = DtCustomerSearch
            CmbCustomerSearch.ValueMember = "CustomerId"
            CmbCustomerSearch.DisplayMember = "CustomerName"
        Else
            Dim DtCustomer As New DataTable
            Dim DaCustomer As New SqlClient.SqlDataAdapter("Select CustomerId,CustomerName From TblAnbarCustomer Where IsForooshande='True' Order By CustomerName", AnbarGlobalConnection.con)
            DaCustomer.Fill(DtCustomer)
            CmbCustomer.DataSource = DtCustomer
            CmbCustomer.ValueMember = "CustomerId"
            CmbCustomer.DisplayMember = "CustomerName"

            Dim DtCustomerSearch As New DataTable
            DaCustomer.Fill(DtCustomerSearch)
            CmbCustomerSearch.DataSource = DtCustomerSearch
            CmbCustomerSearch.ValueMember = "CustomerId"
            CmbCustomerSearch.DisplayMember = "CustomerName"
        End If

        CmbCustomer.SelectedValue = 0
        CmbCustomerSearch.SelectedValue = 0

        ' Two separate tables are used so the header combo and the grid column do not share a
        ' position.
        Dim DtBuilderFactoryId1 As New DataTable
        Dim DtBuilderFactoryId2 As New DataTable
        Dim DaBuilderFactoryId As New SqlClient.SqlDataAdapter("Select CustomerId,CustomerName From TblAnbarCustomer Where IsBuilderFactory='True' Order By CustomerName", AnbarGlobalConnection.con)
        DaBuilderFactoryId.Fill(DtBuilderFactoryId1)
        CmbBuilderFactoryId.DataSource = DtBuilderFactoryId1
        CmbBuilderFactoryId.ValueMember = "CustomerId"
        CmbBuilderFactoryId.DisplayMember = "CustomerName"
        CmbBuilderFactoryId.SelectedValue = 0

        DaBuilderFactoryId.Fill(DtBuilderFactoryId2)
        BuilderFactoryId.DataSource = DtBuilderFactoryId2
        BuilderFactoryId.ValueMember = "CustomerId"
        BuilderFactoryId.DisplayMember = "CustomerName"


        Dim Dt As New DataTable
        bdal.RunSelectQuery(" Select PartAnbarID,PartAnbarName From TblPartAnbar", Dt)
        CmbPartAnbar.DataSource = Dt
        CmbPartAnbar.DisplayMember = "PartAnbarName"
        CmbPartAnbar.ValueMember = "PartAnbarID"
        CmbPartAnbar.SelectedValue = 0

        Dim DtAnbar As New DataTable
        ' Central warehouse sections are left out. Destination and filter get copies of the table,
        ' so each selects independently of CmbAnbarID.
        bdal.RunSelectQuery("Select SecID,SecName From TblSection Where AnbarSec='True' And IsAnbarMarkazi='False' order by SecName", DtAnbar)
        CmbAnbarID.DataSource = DtAnbar
        CmbAnbarID.DisplayMember = "SecName"
        CmbAnbarID.ValueMember = "SecID"
        CmbAnbarID.SelectedValue = 0

        CmbAnbarIdDestination.DataSource = DtAnbar.Copy
        CmbAnbarIdDestination.DisplayMember = "SecName"
        CmbAnbarIdDestination.ValueMember = "SecID"
        CmbAnbarIdDestination.SelectedValue = 0

        CmbAnbarFilter.DataSource = DtAnbar.Copy
        CmbAnbarFilter.DisplayMember = "SecName"
        CmbAnbarFilter.ValueMember = "SecID"
        CmbAnbarFilter.SelectedValue = 0

        ' In Visual Basic, As New in a multi-variable declaration creates a separate DataTable for
        ' each name. Each unit list is therefore filled into its own table.
        Dim DtUnit, DtUnit2 As New DataTable
        bdal.RunSelectQuery(" Select Id,[Desc] As UnitName From TblAnbarInfoBasic Where TypeId=1", DtUnit)
        UnitId.DataSource = DtUnit
        UnitId.DisplayMember = "UnitName"
        UnitId.ValueMember = "ID"

        bdal.RunSelectQuery(" Select Id,[Desc] As UnitName From TblAnbarInfoBasic  Where TypeId=1", DtUnit2)
        CmbUnitID.DataSource = DtUnit2
        CmbUnitID.DisplayMember = "UnitName"
        CmbUnitID.ValueMember = "ID"
        CmbUnitID.SelectedValue = 0

    End Sub

    ''' <summary>
    ''' The new header row receives the next FactorNo for this GardeshType. For example, a maximum
    ''' of 41 gives 42, and a maximum of 0 gives 1.
    ''' </summary>
    Private Sub TorlaliaToolbar1_BtnAdd_Click() Handles TorlaliaToolbar1.BtnAdd_Click

        TblAnbarGardeshHeaderBindingSource.AddNew()
        ' Mono's AddNew leaves the position on the old row; .NET moves to the new one.
        TblAnbarGardeshHeaderBindingSource.MoveLast()
        EmptyControl()
        Dim Max As Object
        bdal.DMax("TblAnbarGardeshHeader", "FactorNo", Max, 0, " GardeshType=" & GardeshType)
        txtFactorNo.Text = Val(Max) + 1
        ' For VoroodKala focus goes to the number box, and for any other type it goes to the
        ' destination warehouse combo.
        If GardeshType = GardeshType_.VoroodKala Then txtFactorNo.Select() Else : CmbAnbarIdDestination.Select()
        TorlaliaToolbar1.ToolbarMode = TorlaliaToolbar.Mode.Add
        ' While a new header is being added, the panel and the detail grid are disabled.
        PanelSabt.Enabled = False
        DgvDetails.Enabled = False

    End Sub

End Class
