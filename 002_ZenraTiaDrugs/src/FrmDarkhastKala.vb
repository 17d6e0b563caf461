' Drives a warehouse goods-request form: each request is a header row in TblAnbarDarkhastHeader,
' with lines in TblAnbarDarkhastDetails shown in Dgv. BindDarkhast moves over a list of request
' ids in DtAllDarkhast. Each move sets txtDarkhastId, and its TextChanged handler reloads the
' header fields and rebuilds TaDgv and DtDgv for that id. Headers are inserted with plain SQL,
' either from BtnSaveHeader or from the toolbar OK button in Add mode. Lines are held in DtDgv
' until OK in Edit mode or the confirm button writes them back through a SqlCommandBuilder on
' TaDgv. Toolbar mode decides which of these paths runs.
Imports BaseComponent
Imports System.Data.SqlClient
Public Class FrmDarkhastKala
    Dim Bdal As New BDAL
    ''' <summary>
    ''' Lines of the current request only. TaDgv is recreated for each request id, so saving DtDgv
    ''' through it writes to that request.
    ''' </summary>
    Dim DtDgv As New DataTable
    ''' <summary>
    ''' Holds only the DarkhastID column and is used for navigation. Header details are read
    ''' separately for each id.
    ''' </summary>
    Dim DtAllDarkhast As New DataTable
    Dim TaDgv As New SqlClient.SqlDataAdapter
    Dim Dac_User As New Dac_Users
    Dim ClsTools As New ClsTools
    ''' <summary>
    ''' Kept as one shared table because CmbKala and CmbKalaID both bind to it, and the auto-request
    ''' loop walks its rows. It is cleared and refilled, never replaced.
    ''' </summary>
    Dim DtKala1 As New DataTable
    Private Sub FrmDarkhastKala_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MonoGrid.NamedCombos(Dgv)

        ' The connection must be set before FillCombos and the first query, which both go through
        ' Bdal.
        Bdal.BaseConnection = con
        FillCombos()
        Bdal.RunSelectQuery("Select DarkhastID from TblAnbarDarkhastHeader ", DtAllDarkhast)
        BindDarkhast.DataSource = DtAllDarkhast
        ' Moving to the last id raises CurrentChanged, which sets txtDarkhastId and loads the
        ' newest request.
        BindDarkhast.MoveLast()
        ' Permission 14 hides delete, 15 hides edit, and 16 hides the confirm button.
        If Dac_User.UserPermAnbar(14) = False Then
            AliToolbar1.ButtonDelete_Visible = False
        End If
        If Dac_User.UserPermAnbar(15) = False Then
            AliToolbar1.ButtonEdit_Visible = False
        End If
        If Dac_User.UserPermAnbar(16) = False Then
            BtnTaeed.Visible = False
        End If

    End Sub
    Private Sub FillCombos()
        Dim DtUser As New DataTable
        Dim TaUser As New SqlClient.SqlDataAdapter("Select UserID,UserName From TblUsers", con)
        TaUser.Fill(DtUser)

        CmbUserId.DataSource = DtUser
        CmbUserId.ValueMember = "UserID"
        CmbUserId.DisplayMember = "UserName"

        ' The second user combo gets a copy of the table, so it has its own current row and does
        ' not follow CmbUserId.
        CmbUserIDTaeed.DataSource = DtUser.Copy
        CmbUserIDTaeed.ValueMember = "UserID"
        CmbUserIDTaeed.DisplayMember = "UserName"

        Dim DtKala As New DataTable
        Dim TaKala As New SqlClient.SqlDataAdapter("Select KalaId,KalaName from TblAnbarKala Order By KalaName", con)
        TaKala.Fill(DtKala)
        ' KalaId, UnitID and BuilderFactoryID have the same names as the kala, unit and
        ' builder-factory columns of DtDgv. Each gets a list of its own, separate from the entry
        ' combos.
        KalaId.DataSource = DtKala
        KalaId.DisplayMember = "KalaName"
        KalaId.ValueMember = "KalaID"


        DtKala1.Clear()
        Dim TaKala1 As New SqlClient.SqlDataAdapter("Select KalaId,KalaName from TblAnbarKala Order By KalaName", con)
        TaKala1.Fill(DtKala1)
        CmbKala.DataSource = DtKala1
        CmbKala.DisplayMember = "KalaName"
        CmbKala.ValueMember = "KalaID"


        ' Because CmbKalaID uses the same DataTable as CmbKala, the two share one position on the
        ' form. Picking an id in CmbKalaID picks the same kala in CmbKala, since CmbKalaID's value
        ' member is the name.
        CmbKalaID.DataSource = DtKala1
        CmbKalaID.DisplayMember = "KalaID"
        CmbKalaID.ValueMember = "KalaName"
        CmbKala.SelectedValue = 0

        Dim Dtsec As New DataTable
        Bdal.RunSelectQuery("Select SecID,SecName From TblSection Where AnbarSec='True' And IsAnbarMarkazi='False' order by SecName", Dtsec)
        CmbAnbarId.DataSource = Dtsec
        CmbAnbarId.DisplayMember = "SecName"
        CmbAnbarId.ValueMember = "SecID"
        CmbAnbarId.SelectedValue = 0


        Dim DtUnit As New DataTable
        Dim DtUnit1 As New DataTable
        Bdal.RunSelectQuery(" Select Id,[Desc] As UnitName From TblAnbarInfoBasic Where TypeId=1", DtUnit)
        UnitID.DataSource = DtUnit
        UnitID.DisplayMember = "UnitName"
        UnitID.ValueMember = "ID"
        ' Queried a second time instead of sharing DtUnit, so the entry combo does not move with
        ' the UnitID list.
        Bdal.RunSelectQuery(" Select Id,[Desc] As UnitName From TblAnbarInfoBasic  Where TypeId=1", DtUnit1)
        CmbUnitID.DataSource = DtUnit1
        CmbUnitID.DisplayMember = "UnitName"
        CmbUnitID.ValueMember = "ID"
        CmbUnitID.SelectedValue = 0

        Dim DtBuilderfactory As New DataTable
        Dim DtBuilderfactory1 As New DataTable
        Dim TaBuilderfactory As New SqlClient.SqlDataAdapter("Select CustomerId,CustomerName From TblAnbarCustomer Where IsBuilderFactory='True' Order By CustomerName", con)
        TaBuilderfactory.Fill(DtBuilderfactory)
        CmbBuilderFactoryId.DataSource = DtBuilderfactory
        CmbBuilderFactoryId.DisplayMember = "CustomerName"
        CmbBuilderFactoryId.ValueMember = "CustomerId"
        CmbBuilderFactoryId.SelectedValue = 0
        ' The same adapter fills a second table, for the same reason the unit list is loaded
        ' twice.
        TaBuilderfactory.Fill(DtBuilderfactory1)
        BuilderFactoryID.DataSource = DtBuilderfactory1
        BuilderFactoryID.DisplayMember = "CustomerName"
        BuilderFactoryID.ValueMember = "CustomerId"
    End Sub

    Private Sub AliToolbar1_BtnAdd_Click() Handles AliToolbar1.BtnAdd_Click
        AliToolbar1.ToolbarMode = TorlaliaToolbar.Mode.Add
        BindDarkhast.AddNew()
        ' Mono's AddNew leaves the position on the old row; .NET moves to the new one.
        BindDarkhast.MoveLast()
        ' Setting the id to 0 runs TextChanged, which finds no header and clears the date,
        ' warehouse and confirmation fields. The date and user are therefore set after this line,
        ' or they would be wiped.
        txtDarkhastId.Text = 0
        txtDatedarkhast.Text = My.Settings.DateNow
        CmbUserId.SelectedValue = My.Settings.ActiveUserID
        CmbAnbarId.SelectedValue = 0
        CmbAnbarId.Select()
    End Sub

    Private Sub AliToolbar1_BtnCancel_Click() Handles AliToolbar1.BtnCancel_Click
        ' Drops the placeholder row left by AddNew in Add mode.
        BindDarkhast.CancelEdit()
        ' The request is read again from the database, so lines not yet saved are dropped.
        txtDarkhastId_TextChanged(txtDarkhastId, EventArgs.Empty)
        AliToolbar1.ToolbarMode = TorlaliaToolbar.Mode.Move
    End Sub

    Private Sub AliToolbar1_BtnDel_Click() Handles AliToolbar1.BtnDel_Click
        If Msg.Show("از حذف کامل درخواست انتخاب شده اطمینان دارید؟", Msg.MsgType.OKCancel, "سامانه انبار نمونه", Msg.MsgPicture.Warning, True) = Msg.MsgResult.Cancel Then
            Exit Sub
        End If
        ' Only the header row is deleted here. Then the same row is taken out of the navigation
        ' list.
        Bdal.RunDeleteQuery("Delete From TblAnbarDarkhastHeader Where DarkhastID=" & Val(txtDarkhastId.Text))
        ' BindDarkhast binds to DtAllDarkhast through its DefaultView, so Position indexes the
        ' same row in that view.
        DtAllDarkhast.DefaultView.Delete(BindDarkhast.Position)
    End Sub
    Private Sub AliToolbar1_BtnEdit_Click() Handles AliToolbar1.BtnEdit_Click
        AliToolbar1.ToolbarMode = TorlaliaToolbar.Mode.Edit
    End Sub
    Private Sub AliToolbar1_BtnOK_Click() Handles AliToolbar1.BtnOK_Click
        Dim NewRow As DataRow
        Dim UpCmd As SqlCommandBuilder
        Try
            If AliToolbar1.ToolbarMode = TorlaliaToolbar.Mode.Add Then
                ' Drops the AddNew placeholder before the real id is appended below.
                BindDarkhast.CancelEdit()
                ' A new header starts with UserIDTaeed 0 and an empty confirmation date and time.
                ' Printing treats UserIDTaeed 0 as not yet confirmed.
                Bdal.RunInsertQuery(" INSERT INTO [dbo].[TblAnbarDarkhastHeader] " & _
                             " ([Datedarkhast],[TimeSabt],[UserId],[UserIDTaeed],[DateTaeed],[TimeTaeed],[AnbarId])     VALUES" & _
                                " ( '" & txtDatedarkhast.Text & "','" & GetNowTime() & "'," & Val(CmbUserId.SelectedValue) & ",0,'',''," & Val(CmbAnbarId.SelectedValue) & ")")

                ' The form stays in Edit mode so lines can be added to the new request straight
                ' away.
                AliToolbar1.ToolbarMode = TorlaliaToolbar.Mode.Edit
                Bdal.DMax("TblAnbarDarkhastHeader", "DarkhastID", txtDarkhastId.Text, 0, "")
                ' The id read from txtDarkhastId after the DMax call goes into the navigation
                ' list, so the new request can be reached by moving.
                NewRow = DtAllDarkhast.NewRow()
                NewRow.Item("DarkhastId") = Val(txtDarkhastId.Text)
                DtAllDarkhast.Rows.Add(NewRow)
                CmbKalaID.Select()
            Else 'ModifyMode
                ' The command builder derives insert, update and delete commands from TaDgv's
                ' select. Added, edited and deleted rows in DtDgv are then written to
                ' TblAnbarDarkhastDetails. Update and delete need a key column in that select.
                UpCmd = New SqlCommandBuilder(TaDgv)
                UpCmd.DataAdapter.Update(DtDgv)
                AliToolbar1.ToolbarMode = TorlaliaToolbar.Mode.Move
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub AliToolbar1_BtnPrint_Click() Handles AliToolbar1.BtnPrinting_Click
        ' Only confirmed requests print. A confirming user id of 0 stops here.
        If Val(CmbUserIDTaeed.SelectedValue) = 0 Then
            Msg.Show("تا زمانی که درخواستی تایید نشود؛ امکان پرینت ندارد", Msg.MsgType.OK, "سامانه انبار نمونه", Msg.MsgPicture.Information, True)
            Exit Sub
        End If
        Dim DT As New DataTable
        Dim Ta As SqlClient.SqlDataAdapter
        ' The inner joins keep only lines whose kala has a TblServices row and whose header has
        ' both users in TblUsers. Unit, warehouse and builder factory are left joins, so missing
        ' ones show as blanks.
        Ta = New SqlDataAdapter("SELECT     dbo.TblAnbarDarkhastHeader.DarkhastId, dbo.TblAnbarDarkhastHeader.Datedarkhast, dbo.TblUsers.UserName, dbo.TblAnbarDarkhastHeader.DateTaeed, TblUsers_1.UserName AS UserTaeed, " _
            & "                     dbo.TblSection.SecName AS Anbar, dbo.TblAnbarDarkhastDetails.KalaId, dbo.TblServices.SrvName, dbo.TblAnbarCustomer.CustomerName AS builderFactory, " _
            & "                     dbo.TblAnbarDarkhastDetails.TedadDarkhast, dbo.TblAnbarDarkhastDetails.TedadTaeed, dbo.TblAnbarInfoBasic.[Desc] AS Unit FROM         dbo.TblAnbarDarkhastHeader INNER JOIN " _
            & "                     dbo.TblAnbarDarkhastDetails ON dbo.TblAnbarDarkhastHeader.DarkhastId = dbo.TblAnbarDarkhastDetails.DarkhastId INNER JOIN " _
            & "                     dbo.TblUsers ON dbo.TblAnbarDarkhastHeader.UserId = dbo.TblUsers.UserID INNER JOIN " _
            & "                    dbo.TblUsers AS TblUsers_1 ON dbo.TblAnbarDarkhastHeader.UserIDTaeed = TblUsers_1.UserID INNER JOIN " _
            & "                   dbo.TblServices ON dbo.TblAnbarDarkhastDetails.KalaId = dbo.TblServices.SrvID LEFT OUTER JOIN " _
            & "                  dbo.TblAnbarInfoBasic ON dbo.TblAnbarDarkhastDetails.UnitID = dbo.TblAnbarInfoBasic.Id LEFT OUTER JOIN " _
            & "                 dbo.TblSection ON dbo.TblAnbarDarkhastHeader.AnbarId = dbo.TblSection.SecId LEFT OUTER JOIN " _
            & "                dbo.TblAnbarCustomer ON dbo.TblAnbarDarkhastDetails.BuilderFactoryID = dbo.TblAnbarCustomer.CustomerId  " _
            & "Where dbo.TblAnbarDarkhastHeader.DarkhastID=" & Val(txtDarkhastId.Text), con)
        Ta.Fill(DT)
        ' Rpt is typed Object, so SetDataSource, SetParameterValue, Close and Dispose are bound
        ' late at run time.
        Dim Rpt As Object
        Rpt = New RptDarkhastKala
        Rpt.SetDataSource(DT)
        Dim MkzName As String
        ' If the parameter can't be set, the error is ignored and the report is still shown.
        Try
            MkzName = My.Settings.MarkazName
            If MkzName = "" Then
                MkzName = "مرکز درمانی نمونه "
            End If
            Rpt.SetParameterValue("MarkazName", MkzName)
        Catch ex As Exception

        End Try
        Dim FrmPri As New FrmPrint()
        FrmPri.CrvAnbar.ReportSource = Rpt
        FrmPri.ShowDialog()
        ' ShowDialog blocks, so the form and report are disposed only after the preview is closed.
        FrmPri.Dispose()
        Rpt.Close()
        Rpt.Dispose()

    End Sub
    Private Sub AliToolbar1_ModeChanged(ByVal Tmode As BaseComponent.TorlaliaToolbar.Mode) Handles AliToolbar1.ModeChanged
        ' The warehouse can be chosen only while adding. After the header exists it is locked,
        ' because lines and the auto-request depend on it.
        If Tmode = TorlaliaToolbar.Mode.Add Then
            BtnSaveHeader.Visible = True
            CmbAnbarId.IsReadOnly = False
        Else
            BtnSaveHeader.Visible = False
            CmbAnbarId.IsReadOnly = True
        End If
    End Sub


    Private Sub BtnSaveHeader_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSaveHeader.Click
        Dim NewRow As DataRow
        Try
            ' Same insert as the OK path in Add mode. Here CancelEdit runs after the insert
            ' instead of before it.
            Bdal.RunInsertQuery(" INSERT INTO [dbo].[TblAnbarDarkhastHeader] " & _
                   " ([Datedarkhast],[TimeSabt],[UserId],[UserIDTaeed],[DateTaeed],[TimeTaeed],[AnbarId])     VALUES" & _
                      " ( '" & txtDatedarkhast.Text & "','" & GetNowTime() & "'," & Val(CmbUserId.SelectedValue) & ",0,'',''," & Val(CmbAnbarId.SelectedValue) & ")")
            BindDarkhast.CancelEdit()
            AliToolbar1.ToolbarMode = TorlaliaToolbar.Mode.Edit
            Bdal.DMax("TblAnbarDarkhastHeader", "DarkhastID", txtDarkhastId.Text, 0, "")
            NewRow = DtAllDarkhast.NewRow()
            NewRow.Item("DarkhastId") = Val(txtDarkhastId.Text)
            DtAllDarkhast.Rows.Add(NewRow)


            ' After the user agrees, every kala now in DtKala1 is checked against its alarm level.
            ' DtKala1 holds the chosen warehouse's services, because CmbAnbarId was set before
            ' saving.
            If Msg.Show("آیا تمایل به تنظیم اتوماتیک درخواست کالا برای کالاهایی که تعداد آنها کمتر از حد انتخابی است، دارید؟", Msg.MsgType.OKCancel, "سامانه انبار نمونه", Msg.MsgPicture.Question, True) = Msg.MsgResult.OK Then
                Dim DtUnit As New DataTable
                Dim R As DataRow
                Dim Mojod As Decimal
                Dim NewDarRow As DataRow
                Dim Dtmojodi As New DataTable
                For Each R In DtKala1.Rows
                    ' Stock of this kala in the chosen warehouse. It is compared below with the
                    ' AlarmTedad of the TblServices row whose SrvID matches the kala id.
                    Mojod = ClsTools.GetMovjoodi(Val(R.Item("KalaID").ToString), Val(CmbAnbarId.SelectedValue))
                    Dtmojodi.Clear()
                    Bdal.RunSelectQuery("Select AlarmTedad,TedadDarkhasti From TblServices where SrvID=" & Val(R.Item("KalaID").ToString), Dtmojodi)
                    ' Each kala id must have a TblServices row, since Rows(0) is read without a
                    ' count check. Example: AlarmTedad 10 and stock 4 add a line, while stock 12
                    ' does not. AlarmTedad 0 never adds a line.
                    If Val(Dtmojodi.Rows(0).Item("AlarmTedad").ToString) > 0 AndAlso Mojod <= Val(Dtmojodi.Rows(0).Item("AlarmTedad").ToString) Then
                        NewDarRow = DtDgv.NewRow()
                        NewDarRow.Item("DarkhastId") = Val(txtDarkhastId.Text)
                        NewDarRow.Item("BuilderFactoryId") = 0
                        ' Both the requested and approved quantities start at TedadDarkhasti.
                        ' These lines are only in DtDgv until OK or confirm saves them.
                        NewDarRow.Item("TedadDarkhast") = Val(Dtmojodi.Rows(0).Item("TedadDarkhasti").ToString)
                        NewDarRow.Item("KalaId") = Val(R.Item("KalaID").ToString)
                        Bdal.DLookField("tblServices", "DrugUnitShomareshID", NewDarRow.Item("UnitId"), 0, " SrvId=" & Val(R.Item("KalaID").ToString))
                        NewDarRow.Item("TedadTaeed") = Val(Dtmojodi.Rows(0).Item("TedadDarkhasti").ToString)
                        DtDgv.Rows.Add(NewDarRow)
                    End If
                Next

            End If
            CmbKalaID.Select()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BtnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAdd.Click
        ' A line needs a chosen kala and a non-zero quantity. Otherwise the click does nothing.
        If Val(CmbKala.SelectedValue) <> 0 AndAlso Val(txtTedad.Text) <> 0 Then
            Dim Dr As DataRow
            Dr = DtDgv.NewRow()
            Dr.Item("DarkhastId") = Val(txtDarkhastId.Text)
            Dr.Item("BuilderFactoryId") = Val(CmbBuilderFactoryId.SelectedValue)
            Dr.Item("TedadDarkhast") = Val(txtTedad.Text)
            Dr.Item("KalaId") = Val(CmbKala.SelectedValue)
            Dr.Item("UnitId") = Val(CmbUnitID.SelectedValue)
            ' The approved quantity starts equal to the requested one and can be changed in the
            ' grid before confirming.
            Dr.Item("TedadTaeed") = Val(txtTedad.Text)
            Dim Duplicate As Boolean = False
            ' Lines that already hold this kala are removed first, so entering a kala again
            ' replaces its quantity instead of adding a second line. The loop walks a copy of the
            ' rows and deletes the bound line, which the grid then drops.
            For Each R As DataGridViewRow In Dgv.Rows.Cast(Of DataGridViewRow).ToList
                ' Example: the grid holds kala 12 with quantity 3. Adding kala 12 with quantity 5
                ' deletes that row, so only the new row with 5 is left after the add below.
                If Val(R.Cells("KalaId").Value) = Val(CmbKala.SelectedValue) Then
                    CType(R.DataBoundItem, DataRowView).Delete()
                End If

            Next

            DtDgv.Rows.Add(Dr)
            ' Resets the entry fields for the next kala and returns focus to the id combo.
            txtTedad.Text = 0
            CmbKala.SelectedValue = 0
            CmbBuilderFactoryId.SelectedValue = 0
            CmbKalaID.Select()
        End If


    End Sub

    ''' <summary>
    ''' The single loader for a request. Every id change runs it, whether by navigation, Add, Cancel
    ''' or Load, and it rebuilds the header fields and the line table.
    ''' </summary>
    Private Sub txtDarkhastId_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDarkhastId.TextChanged
        Dim DtBuilderfactory As New DataTable
        Dim TaBuilderfactory As New SqlClient.SqlDataAdapter("Select CustomerId,CustomerName From TblAnbarCustomer Where IsBuilderFactory='True' Order By CustomerName", con)
        TaBuilderfactory.Fill(DtBuilderfactory)
        ' The grid's builder-factory list is refreshed from a copy of CmbBuilderFactoryId's table.
        BuilderFactoryID.DataSource = CmbBuilderFactoryId.DataSource.copy
        BuilderFactoryID.DisplayMember = "CustomerName"
        BuilderFactoryID.ValueMember = "CustomerID"
        Dim DtAranHead As New DataTable
        Bdal.RunSelectQuery("Select * from TblAnbarDarkhastHeader where DarkhastId=" & Val(txtDarkhastId.Text), DtAranHead)
        ' An id with no header, such as 0 during Add, clears the fields instead. CmbUserId is left
        ' as it is in that case.
        If DtAranHead.Rows.Count = 1 Then
            txtDatedarkhast.Text = DtAranHead.Rows(0).Item("Datedarkhast").ToString
            txtTimeSabt.Text = DtAranHead.Rows(0).Item("TimeSabt").ToString
            CmbAnbarId.SelectedValue = DtAranHead.Rows(0).Item("AnbarId").ToString
            CmbUserId.SelectedValue = DtAranHead.Rows(0).Item("UserId").ToString
            CmbUserIDTaeed.SelectedValue = DtAranHead.Rows(0).Item("UserIdTaeed").ToString
            txtDateTaeed.Text = DtAranHead.Rows(0).Item("DateTaeed").ToString
            txtTimeTaeed.Text = DtAranHead.Rows(0).Item("TimeTaeed").ToString
        Else
            txtDatedarkhast.Text = ""
            txtTimeSabt.Text = ""
            CmbAnbarId.SelectedValue = 0
            CmbUserIDTaeed.SelectedValue = 0
            txtDateTaeed.Text = ""
            txtTimeTaeed.Text = ""
        End If
        DtDgv.Clear()
        ' The adapter is rebuilt for this id. The SqlCommandBuilder made later on TaDgv saves
        ' DtDgv against this request's lines.
        TaDgv = New SqlDataAdapter("Select [DarkhastId],[KalaId],[TedadDarkhast],[BuilderFactoryID],[UnitID],[TedadTaeed] from TblAnbarDarkhastDetails Where DarkhastId=" & Val(txtDarkhastId.Text), con)
        TaDgv.Fill(DtDgv)
        Dgv.DataSource = DtDgv
        ' Rows added straight in the grid get this request's id without setting it by hand.
        DtDgv.Columns("DarkhastId").DefaultValue = Val(txtDarkhastId.Text)


    End Sub

    Private Sub BindDarkhast_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindDarkhast.CurrentChanged
        ' Current is Nothing when the id list is empty.
        If BindDarkhast.Current Is Nothing Then Exit Sub
        Dim Dr As DataRowView
        Dr = BindDarkhast.Current
        txtDarkhastId.Text = Dr("DarkhastId").ToString
    End Sub
    Private Sub Dgv_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles Dgv.DataError
        ' Grid data errors are cancelled instead of shown, for example a stored id that is missing
        ' from a combo column's list.
        e.Cancel = True
    End Sub

    Private Sub BtnTaeed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnTaeed.Click
        ' Confirmation stores the active user, date and time on the header, and the same values
        ' are then shown on the form.
        Bdal.RunUpdateQuery("Update TblAnbarDarkhastHeader Set UserIDTaeed=" & My.Settings.ActiveUserID & ",DateTaeed='" & My.Settings.DateNow & "', TimeTaeed='" & GetNowTime() & "' Where DarkhastId=" & Val(txtDarkhastId.Text))
        CmbUserIDTaeed.SelectedValue = My.Settings.ActiveUserID
        txtDateTaeed.Text = My.Settings.DateNow
        txtTimeTaeed.Text = GetNowTime()
        Dim UpCmd As SqlCommandBuilder
        UpCmd = New SqlCommandBuilder(TaDgv)
        ' Lines are saved as part of confirming, so approved quantities edited in the grid are
        ' written along with the confirmation.
        UpCmd.DataAdapter.Update(DtDgv)
        Msg.Show("تایید درخواست ثبت شد", Msg.MsgType.OK, "سامانه انبار نمونه", Msg.MsgPicture.Information, True)
    End Sub

    Private Sub CmbAnbarId_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbAnbarId.SelectedValueChanged
        ' While a data source is being bound, SelectedValue can be the whole DataRowView instead
        ' of an id, so that case is ignored.
        If TypeOf CmbAnbarId.SelectedValue Is DataRowView Then
            Exit Sub
        End If
        If Val(CmbAnbarId.SelectedValue) > 0 Then 'medone kala hayi ke dar anbar hast
            DtKala1.Clear()
            ' Loads the services of the chosen warehouse section, renamed to KalaID and KalaName,
            ' so the combos' display and value members still match.
            Bdal.RunSelectQuery("select SrvId As KalaID,Srvname as KalaName From TblServices inner join " & _
                                "TblSection on TblServices.SectionId=TblSection.SecId where TblSection.AnbarSec='true' " _
                           & IIf(Val(CmbAnbarId.SelectedValue) = 0, "", " and TblSection.SecId=" & Val(CmbAnbarId.SelectedValue)) & _
                            " Order By Srvname", DtKala1)
            CmbKala.DataSource = DtKala1
            CmbKalaID.DataSource = DtKala1
            CmbKala.SelectedValue = 0
            CmbKalaID.SelectedValue = 0
        Else
            DtKala1.Clear()
            ' With no warehouse chosen, the full kala list from TblAnbarKala is loaded instead.
            Bdal.RunSelectQuery("Select KalaId,KalaName from TblAnbarKala Order By KalaName", DtKala1)
            CmbKala.DataSource = DtKala1
            CmbKalaID.DataSource = DtKala1
            CmbKala.SelectedValue = 0
            CmbKalaID.SelectedValue = 0
        End If

    End Sub


End Class
