' Builds and shows Crystal warehouse reports from filter controls on the form. Load fills the
' combo boxes and hides buttons by permission. Each report button then puts its filters into the
' shared WhereStr and, where the report shows them, into the Persian caption FarsiStr. It then
' runs the resulting SQL through a fresh TaRpt, binds the four date parameters, and fills the
' shared DtRpt. Last, it hands a new report document to CrvAnbar after ReleaseReport has closed
' the previous one. WhereStr and FarsiStr are rebuilt on every click, so no filter carries over
' from an earlier report.
Imports System.Data.SqlClient
Public Class FrmReport
    ''' <summary>
    ''' Shared by every report button. Clear removes only rows, so columns that an earlier query
    ''' added stay in the table and are left empty by later fills.
    ''' </summary>
    Dim DtRpt As New DataTable
    ''' <summary>
    ''' Replaced by a new adapter on each click, so parameters bound by AddDateParameters always
    ''' belong to the current query.
    ''' </summary>
    Dim TaRpt As New SqlDataAdapter
    Dim Dac_User As New Dac_Users
    ''' <summary>
    ''' SQL condition text without the leading Where; empty means no filter, and callers then omit
    ''' the Where keyword.
    ''' </summary>
    Dim WhereStr As String
    ''' <summary>
    ''' Persian caption listing the chosen filters, passed to the reports that take a FarsiWhere
    ''' parameter.
    ''' </summary>
    Dim FarsiStr As String
    Dim Bdal As New BDAL
    Private Sub FrmReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Must run before FillCombos, which loads the anbar combo through Bdal.
        Bdal.BaseConnection = AnbarGlobalConnection.Con
        FillCombos()
        ' A false check with 10 hides the document and movement report buttons; a separate check
        ' with 11 hides the two per-anbar stock buttons.
        If Not Dac_User.UserPermAnbar(10) Then
            BtnRptAsnadKhorooj.Visible = False
            BtnRptAsnadVorood.Visible = False
            BtnRptGardeshAnbar.Visible = False
            TorlaliaButton1.Visible = False
        End If
        If Not Dac_User.UserPermAnbar(11) Then
            BtnRptMovjoodiAnbar.Visible = False
            BtnRptMovjoodiAnbarSmall.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Each combo is bound to an id/name table and then set to value 0. The report code treats a
    ''' selected value of 0 as no filter for that field.
    ''' </summary>
    Private Sub FillCombos()
        Dim DtUser As New DataTable, TaUser As New SqlDataAdapter("Select UserID,UserName From TblUsers", AnbarGlobalConnection.Con)
        Dim DtKala As DataTable, TaKala As SqlDataAdapter
        Dim DtAnbar As DataTable
        Dim DtCustomer As DataTable, TaCustomer As SqlDataAdapter
        TaUser.Fill(DtUser)
        CmbUser.DataSource = DtUser
        CmbUser.ValueMember = "UserID"
        CmbUser.DisplayMember = "UserName"
        CmbUser.SelectedValue = 0
        DtKala = New DataTable
        TaKala = New SqlDataAdapter("Select KalaId,KalaName from TblAnbarKala", AnbarGlobalConnection.Con)
        TaKala.Fill(DtKala)
        CmbKala.DataSource = DtKala
        CmbKala.DisplayMember = "KalaName"
        CmbKala.ValueMember = "KalaID"
        CmbKala.SelectedValue = 0
        'Fill Customers
        DtCustomer = New DataTable
        TaCustomer = New SqlDataAdapter("Select Id, Name From ViewAllCustAndTecnecian", AnbarGlobalConnection.Con)
        TaCustomer.Fill(DtCustomer)
        CmbCustomer.DataSource = DtCustomer
        CmbCustomer.ValueMember = "ID"
        CmbCustomer.DisplayMember = "Name"
        CmbCustomer.SelectedValue = 0

        DtAnbar = New DataTable

        ' Unlike the other combos, this one is loaded through Bdal. It lists only sections flagged
        ' as anbar and excludes the central one, sorted by name.
        Bdal.RunSelectQuery("Select SecID,SecName From TblSection Where AnbarSec='True' And IsAnbarMarkazi='False' order by SecName", DtAnbar)
        CmbAnbar.DataSource = DtAnbar
        CmbAnbar.DisplayMember = "SecName"
        CmbAnbar.ValueMember = "SecID"
        CmbAnbar.SelectedValue = 0
    End Sub
    ''' <summary>
    ''' Binds all four date boxes on every call, even those that are empty or not referenced by the
    ''' SQL. Only conditions that name a parameter use its value. Must be called after TaRpt is
    ''' recreated for the current query and before Fill.
    ''' </summary>
    Private Sub AddDateParameters()
        TaRpt.SelectCommand.Parameters.AddWithValue("@FactorDateSt", txtFactorDateSt.Text)
        TaRpt.SelectCommand.Parameters.AddWithValue("@FactorDateEnd", txtFactorDateEnd.Text)
        TaRpt.SelectCommand.Parameters.AddWithValue("@DateSabtSt", txtDateSabtSt.Text)
        TaRpt.SelectCommand.Parameters.AddWithValue("@DateSabtEnd", txtDateSabtEnd.Text)
    End Sub
    ''' <summary>
    ''' Takes the current report off the viewer and closes it, so its report engine job is freed.
    ''' </summary>
    Private Sub ReleaseReport()
        Dim OldRpt As CrystalDecisions.CrystalReports.Engine.ReportDocument = _
            TryCast(CrvAnbar.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
        ' Detaching first keeps the viewer from holding a document that is about to be closed.
        CrvAnbar.ReportSource = Nothing
        If OldRpt IsNot Nothing Then
            OldRpt.Close()
            OldRpt.Dispose()
        End If
    End Sub
    Private Sub SetWhereString()
        WhereStr = ""
        FarsiStr = ""
        If txtFactorDateSt.Text <> "" Then
            WhereStr = " ViewAnbarGardesh.FactorDate>=@FactorDateSt"
            FarsiStr = " از فاکتور تاریخ : " & txtFactorDateSt.Text
        End If
        If txtFactorDateEnd.Text <> "" Then
            WhereStr = WhereStr & IIf(WhereStr = "", " ViewAnbarGardesh.FactorDate<=@FactorDateEnd", " And ViewAnbarGardesh.FactorDate<=@FactorDateEnd")
            FarsiStr = FarsiStr & " تا فاکتور تاریخ :" & txtFactorDateEnd.Text
        End If
        If txtDateSabtSt.Text <> "" Then
            WhereStr = WhereStr & IIf(WhereStr = "", " ViewAnbarGardesh.DateSabt>=@DateSabtSt", " And ViewAnbarGardesh.DateSabt>=@DateSabtSt")
            FarsiStr = FarsiStr & "  از تاریخ ثبت : " & txtDateSabtSt.Text
        End If
        If txtDateSabtEnd.Text <> "" Then
            WhereStr = WhereStr & IIf(WhereStr = "", " ViewAnbarGardesh.DateSabt<=@DateSabtEnd", " And ViewAnbarGardesh.DateSabt<=@DateSabtEnd")
            FarsiStr = FarsiStr & "  تا تاریخ ثبت : " & txtDateSabtEnd.Text
        End If
        ' Val turns the bound value into a number, so an id of 0 leaves the field unfiltered.
        If Val(CmbCustomer.SelectedValue) <> 0 Then
            WhereStr = WhereStr & IIf(WhereStr = "", " ViewAnbarGardesh.CustomerID=" & Val(CmbCustomer.SelectedValue), " And ViewAnbarGardesh.CustomerID=" & Val(CmbCustomer.SelectedValue))
            FarsiStr = FarsiStr & " طرف حساب: " & CmbCustomer.Text
        End If

        If Val(CmbKala.SelectedValue) <> 0 Then
            WhereStr = WhereStr & IIf(WhereStr = "", " ViewAnbarGardesh.KalaID=" & Val(CmbKala.SelectedValue), " And ViewAnbarGardesh.KalaID=" & Val(CmbKala.SelectedValue))
            FarsiStr = FarsiStr & " نام کالا: " & CmbKala.Text
        End If
        If Val(CmbUser.SelectedValue) <> 0 Then
            WhereStr = WhereStr & IIf(WhereStr = "", " ViewAnbarGardesh.UserID=" & Val(CmbUser.SelectedValue), " And ViewAnbarGardesh.UserId=" & Val(CmbUser.SelectedValue))
            FarsiStr = FarsiStr & " کاربر: " & CmbUser.Text
        End If
    End Sub
    ''' <summary>
    ''' Per-anbar stock. Rows from the outgoing view and the incoming view are merged, and Tedad is
    ''' summed per anbar and item. Only the end factor date applies, so the totals run up to that
    ''' date.
    ''' </summary>
    Private Sub BtnRptMovjoodiAnbar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRptMovjoodiAnbar.Click
        WhereStr = ""
        FarsiStr = ""
        ' Column names stay unqualified because the filter is applied to the derived table T, not
        ' to a view.
        If txtFactorDateEnd.Text <> "" Then WhereStr = " FactorDate<=@FactorDateEnd"
        If Val(CmbAnbar.SelectedValue) <> 0 Then
            ' AnbarID in T is the source anbar for outgoing rows and the destination anbar for
            ' incoming rows, so one filter covers both directions.
            WhereStr = WhereStr & IIf(WhereStr = "", "", " And ") & " AnbarID=" & Val(CmbAnbar.SelectedValue)
        End If


        If Val(CmbKala.SelectedValue) <> 0 Then
            WhereStr = WhereStr & IIf(WhereStr = "", " KalaID=" & Val(CmbKala.SelectedValue), " And KalaID=" & Val(CmbKala.SelectedValue))
        End If
        If Val(CmbUser.SelectedValue) <> 0 Then
            WhereStr = WhereStr & IIf(WhereStr = "", " UserID=" & Val(CmbUser.SelectedValue), " And UserID=" & Val(CmbUser.SelectedValue))
        End If

        DtRpt.Clear()
        ' Frees the previous report before the new query runs.
        ReleaseReport()
        TaRpt = New SqlDataAdapter(" SELECT      Anbar, KalaName, Sum(Tedad) As Movjoodi " &
                                    " FROM         (SELECT     FactorDate, AnbarID, Anbar,KalaID, KalaName, Tedad, UserID " &
                                    "                         FROM         dbo.ViewAnbarAsnadKhorooji " &
                                    "                         UNION ALL " &
                                    "                         SELECT     FactorDate, AnbarIDDestination AS AnbarID, AnbarDestination AS Anbar,KalaID, KalaName, Tedad, UserID " &
                                    "                         FROM         dbo.ViewAnbarAsnadVoroodi) AS T " & IIf(WhereStr <> "", " Where " + WhereStr, "") &
                                    " GROUP BY Anbar, KalaName Order By KalaName ", AnbarGlobalConnection.Con)
        AddDateParameters()
        TaRpt.Fill(DtRpt)
        Dim Rpt As New RptAnbarMovjoodi
        Rpt.SetDataSource(DtRpt)
        Rpt.SetParameterValue("FarsiDate", My.Settings.DateNow)
        CrvAnbar.ReportSource = Rpt
    End Sub

    ''' <summary>
    ''' One handler for three buttons; sender.name picks the variant. Incoming adds GardeshType=1
    ''' and filters the destination anbar. Outgoing adds GardeshType=2 and filters the source anbar.
    ''' The movement button adds neither, so it lists both types for every anbar. All three share
    ''' the RptAsnad layout.
    ''' </summary>
    Private Sub BtnRptAsnadVorood_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
BtnRptAsnadVorood.Click, BtnRptAsnadKhorooj.Click, BtnRptGardeshAnbar.Click

        SetWhereString()

        Dim GardeshTypeStr As String = ""
        ReleaseReport()
        ' Late-bound access to the sender's Name property; a button with any other name takes
        ' neither branch.
        If sender.name = "BtnRptAsnadVorood" Then
            If WhereStr = "" Then
                WhereStr = "GardeshType=1"
            Else
                WhereStr &= " And GardeshType=1"
            End If
            GardeshTypeStr = "GardeshType=1"
            If val(cmbanbar.selectedvalue) <> 0 then
                ' Incoming documents are tied to an anbar through their destination, so
                ' AnbarIDDestination is matched here.
                WhereStr = WhereStr & IIf(WhereStr = "", "", " And ") & " AnbarIDDestination=" & val(cmbanbar.selectedvalue)
                FarsiStr = FarsiStr & " نام انبار: " & cmbanbar.Text
            end if
        ElseIf sender.name = "BtnRptAsnadKhorooj" Then
            If WhereStr = "" Then
                WhereStr = "GardeshType=2"
            Else
                WhereStr &= " And GardeshType=2"
            End If
            GardeshTypeStr = "GardeshType=2"
            If val(cmbanbar.selectedvalue) <> 0 then
                ' Outgoing documents are matched on their source AnbarID.
                WhereStr = WhereStr & IIf(WhereStr = "", "", " And ") & " AnbarID=" & val(cmbanbar.selectedvalue)
                FarsiStr = FarsiStr & " نام انبار: " & cmbanbar.Text
            end if
        End If

        DtRpt.Clear()



        ' Ordering by factor date and then factor number lists documents in date order, with a
        ' stable order within one day.
        TaRpt = New SqlDataAdapter("SELECT     dbo.ViewAnbarGardesh.FactorDate, dbo.ViewAnbarGardesh.FactorNo, dbo.ViewAnbarGardesh.GardeshType, dbo.ViewAnbarGardesh.Tedad, " & _
                                   "                      dbo.ViewAnbarGardesh.GheymatKol, dbo.ViewAnbarGardesh.GheymatVahed, dbo.ViewAnbarGardesh.KalaName, dbo.ViewAnbarGardesh.UserName, dbo.ViewAnbarGardesh.CustomerName As Name,  " & _
                                   "                     dbo.ViewAnbarGardesh.SanadID, dbo.ViewAnbarGardesh.FactorSum,  ViewAnbarGardesh.Anbar FROM         dbo.ViewAnbarGardesh " & IIf(WhereStr <> "", " Where " + WhereStr, "") & " Order By dbo.ViewAnbarGardesh.FactorDate,dbo.ViewAnbarGardesh.FactorNo" _
                                    , AnbarGlobalConnection.Con)
        AddDateParameters()
        TaRpt.Fill(DtRpt)

        Dim Rpt As New RptAsnad
        Rpt.SetDataSource(DtRpt)
        Rpt.SetParameterValue("FarsiDate", My.Settings.DateNow)
        ' FarsiStr now includes the anbar caption added above, when one was chosen.
        Rpt.SetParameterValue("FarsiWhere", FarsiStr)
        CrvAnbar.ReportSource = Rpt
    End Sub

    ''' <summary>
    ''' Same query and filters as BtnRptMovjoodiAnbar_Click; only the report layout
    ''' RptAnbarMovjoodiSmall differs.
    ''' </summary>
    Private Sub BtnRptMovjoodiAnbarSmall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRptMovjoodiAnbarSmall.Click
        WhereStr = ""
        FarsiStr = ""
        If txtFactorDateEnd.Text <> "" Then WhereStr = " FactorDate<=@FactorDateEnd"
        If Val(CmbAnbar.SelectedValue) <> 0 Then
            WhereStr = WhereStr & IIf(WhereStr = "", "", " And ") & " AnbarID=" & Val(CmbAnbar.SelectedValue)
        End If


        If Val(CmbKala.SelectedValue) <> 0 Then
            WhereStr = WhereStr & IIf(WhereStr = "", " KalaID=" & Val(CmbKala.SelectedValue), " And KalaID=" & Val(CmbKala.SelectedValue))
        End If
        If Val(CmbUser.SelectedValue) <> 0 Then
            WhereStr = WhereStr & IIf(WhereStr = "", " UserID=" & Val(CmbUser.SelectedValue), " And UserID=" & Val(CmbUser.SelectedValue))
        End If

        DtRpt.Clear()
        ReleaseReport()
        TaRpt = New SqlDataAdapter(" SELECT      Anbar, KalaName, Sum(Tedad) As Movjoodi " &
                                   " FROM         (SELECT     FactorDate, AnbarID, Anbar,KalaID, KalaName, Tedad, UserID " &
                                   "                         FROM         dbo.ViewAnbarAsnadKhorooji " &
                                   "                         UNION ALL " &
                                   "                         SELECT     FactorDate, AnbarIDDestination AS AnbarID, AnbarDestination AS Anbar,KalaID, KalaName, Tedad, UserID " &
                                   "                         FROM         dbo.ViewAnbarAsnadVoroodi) AS T " & IIf(WhereStr <> "", " Where " + WhereStr, "") &
                                   " GROUP BY Anbar, KalaName Order By KalaName ", AnbarGlobalConnection.Con)
        AddDateParameters()
        TaRpt.Fill(DtRpt)
        Dim Rpt As New RptAnbarMovjoodiSmall
        Rpt.SetDataSource(DtRpt)
        Rpt.SetParameterValue("FarsiDate", My.Settings.DateNow)
        CrvAnbar.ReportSource = Rpt
    End Sub

    ''' <summary>
    ''' Stock summed across all anbars. No anbar filter is added, and the grouping is by item only,
    ''' so each item gives one row with its total Tedad from ViewAnbarGardesh up to the end factor
    ''' date.
    ''' </summary>
    Private Sub BtnRptMovjoodiAllAnbar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRptMovjoodiAllAnbar.Click

        WhereStr = ""
        FarsiStr = ""
        If txtFactorDateEnd.Text <> "" Then WhereStr = " ViewAnbarGardesh.FactorDate<=@FactorDateEnd"


        If Val(CmbKala.SelectedValue) <> 0 Then
            WhereStr = WhereStr & IIf(WhereStr = "", " ViewAnbarGardesh.KalaID=" & Val(CmbKala.SelectedValue), " And ViewAnbarGardesh.KalaID=" & Val(CmbKala.SelectedValue))
        End If
        If Val(CmbUser.SelectedValue) <> 0 Then
            WhereStr = WhereStr & IIf(WhereStr = "", " ViewAnbarGardesh.UserID=" & Val(CmbUser.SelectedValue), " And ViewAnbarGardesh.UserID=" & Val(CmbUser.SelectedValue))
        End If

        DtRpt.Clear()
        ReleaseReport()
        TaRpt = New SqlDataAdapter("SELECT     SUM(dbo.ViewAnbarGardesh.Tedad) AS Movjoodi, dbo.ViewAnbarGardesh.KalaId, dbo.ViewAnbarGardesh.KalaName " &
                                    " FROM         dbo.ViewAnbarGardesh " & IIf(WhereStr <> "", " Where " + WhereStr, "") &
                                    " GROUP BY dbo.ViewAnbarGardesh.KalaId, dbo.ViewAnbarGardesh.KalaName Order By dbo.ViewAnbarGardesh.KalaName ", AnbarGlobalConnection.Con)
        AddDateParameters()
        TaRpt.Fill(DtRpt)
        Dim Rpt As New RptAnbarMovjoodiAllAnbar
        Rpt.SetDataSource(DtRpt)
        Rpt.SetParameterValue("FarsiDate", My.Settings.DateNow)
        CrvAnbar.ReportSource = Rpt
    End Sub

    ''' <summary>
    ''' Starts from the shared filters, then adds an anbar filter that matches a row if the anbar is
    ''' either its source or its destination.
    ''' </summary>
    Private Sub BtnRptGardeshKala_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRptGardeshKala.Click
        SetWhereString()
        If Val(CmbAnbar.SelectedValue) <> 0 Then
            ' The parentheses keep the OR inside one And term. With anbar 5 and a customer filter,
            ' the text becomes "... CustomerID=7 And (AnbarID=5 OR AnbarIDDestination=5)".
            WhereStr = WhereStr & IIf(WhereStr = "", "", " And ") & " (AnbarID=" & Val(CmbAnbar.SelectedValue) & " OR AnbarIDDestination=" & Val(CmbAnbar.SelectedValue) & ")"
            FarsiStr = FarsiStr & " نام انبار: " & CmbAnbar.Text
        End If


        DtRpt.Clear()
        ReleaseReport()


        TaRpt = New SqlDataAdapter("SELECT     dbo.ViewAnbarGardesh.FactorDate, dbo.ViewAnbarGardesh.FactorNo, dbo.ViewAnbarGardesh.GardeshType, dbo.ViewAnbarGardesh.Tedad, " & _
                                   "                      dbo.ViewAnbarGardesh.GheymatKol, dbo.ViewAnbarGardesh.GheymatVahed, dbo.ViewAnbarGardesh.KalaName, dbo.ViewAnbarGardesh.UserName, dbo.ViewAnbarGardesh.CustomerName As Name,  " & _
                                   "                     dbo.ViewAnbarGardesh.SanadID, dbo.ViewAnbarGardesh.FactorSum,  ViewAnbarGardesh.Anbar FROM         dbo.ViewAnbarGardesh " & IIf(WhereStr <> "", " Where " + WhereStr, "") & " Order By dbo.ViewAnbarGardesh.FactorDate,dbo.ViewAnbarGardesh.FactorNo" _
                                    , AnbarGlobalConnection.Con)
        AddDateParameters()
        TaRpt.Fill(DtRpt)

        Dim Rpt As New RptAnbarGardesh
        Rpt.SetDataSource(DtRpt)
        Rpt.SetParameterValue("FarsiDate", My.Settings.DateNow)
        Rpt.SetParameterValue("FarsiWhere", FarsiStr)
        CrvAnbar.ReportSource = Rpt


    End Sub

    ''' <summary>
    ''' Compares each item's alarm quantity with its stock. One branch of the union yields
    ''' AlarmTedad per service in anbar sections, with Movjoodi 0. The other yields summed Tedad per
    ''' item from ViewAnbarGardesh, with AlarmTedad 0. The outer group by then sums both onto one
    ''' row. For example, alarm 10 and movements summing to 4 give AlarmTedad 10 and Movjoodi 4,
    ''' while an item with no movements gets Movjoodi 0.
    ''' </summary>
    Private Sub BtnRptMojoodiAlarm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRptMojoodiAlarm.Click
        WhereStr = ""
        FarsiStr = ""
        If txtFactorDateEnd.Text <> "" Then WhereStr = " ViewAnbarGardesh.FactorDate<=@FactorDateEnd"


        If Val(CmbKala.SelectedValue) <> 0 Then
            WhereStr = WhereStr & IIf(WhereStr = "", " ViewAnbarGardesh.KalaID=" & Val(CmbKala.SelectedValue), " And ViewAnbarGardesh.KalaID=" & Val(CmbKala.SelectedValue))
        End If
        If Val(CmbUser.SelectedValue) <> 0 Then
            WhereStr = WhereStr & IIf(WhereStr = "", " ViewAnbarGardesh.UserID=" & Val(CmbUser.SelectedValue), " And ViewAnbarGardesh.UserID=" & Val(CmbUser.SelectedValue))
        End If

        DtRpt.Clear()
        ReleaseReport()
        ' srvid and SrvName are aliased to KalaId and KalaName so the outer group by can merge
        ' rows only where both id and name match.
        TaRpt = New SqlDataAdapter(" select sum(AlarmTedad) as AlarmTedad,sum(Movjoodi) As Movjoodi,KalaId,KalaName from ( " &
            " select AlarmTedad,0 as Movjoodi,srvid as KalaId,SrvName as KalaName From tblservices where sectionid in (select secid from tblsection where anbarsec='true') " &
            " union all " &
            " SELECT     0 As AlarmTedad,SUM(dbo.ViewAnbarGardesh.Tedad) AS Movjoodi, dbo.ViewAnbarGardesh.KalaId, dbo.ViewAnbarGardesh.KalaName   " &
            " FROM         dbo.ViewAnbarGardesh   " & IIf(WhereStr <> "", " Where " + WhereStr, "") &
            "  GROUP BY dbo.ViewAnbarGardesh.KalaId, dbo.ViewAnbarGardesh.KalaName ) as t " &
            IIf(Val(CmbKala.SelectedValue) <> 0, " Where KalaId=" & Val(CmbKala.SelectedValue), "") & "  group by kalaid,kalaname ", AnbarGlobalConnection.Con)
        AddDateParameters()
        TaRpt.Fill(DtRpt)

        Dim Rpt As New RptMojoodiAlarm
        Rpt.SetDataSource(DtRpt)
        Rpt.SetParameterValue("FarsiDate", My.Settings.DateNow)
        ' This report takes only the date parameter, so the FarsiStr reset above is not displayed.
        CrvAnbar.ReportSource = Rpt

    End Sub
End Class
