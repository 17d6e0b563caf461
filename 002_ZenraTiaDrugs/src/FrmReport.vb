''' <summary>
''' Builds inventory reports for a Crystal Reports viewer from the filters chosen on the form. On
''' load it looks up the section flagged as central store, and only if one is found does it fill the
''' user, item, customer and store combos. Most report buttons compose a SQL WHERE text in the
''' shared WhereStr field, often through SetWhereString, and a Persian caption in FarsiStr. They
''' then release the viewer's previous report, fill the shared DtRpt table through an adapter whose
''' date placeholders AddDateParameters binds, and give CrvAnbar a new report object with its
''' parameters. A combo value of 0 or an empty date box means no filter.
''' </summary>
Public Class FrmReport
    ''' <summary>
    ''' Result table shared by every report button; each handler clears or resets it before
    ''' refilling, so rows from the previous report never mix into the next one.
    ''' </summary>
    Dim DtRpt As New DataTable
    ''' <summary>
    ''' Replaced with a new adapter on each report run; only its SelectCommand is used, to carry the
    ''' date parameters.
    ''' </summary>
    Dim TaRpt As New SqlClient.SqlDataAdapter
    ''' <summary>
    ''' Filled once in FillCombos. It feeds both the customer combo and the per-customer loop in
    ''' btnAmalkardOnOneView_Click, so that report has no rows to work from if loading stopped
    ''' before FillCombos.
    ''' </summary>
    Dim DtCust As New DataTable
    Dim BaseDal As New BDAL
    ''' <summary>
    ''' Scratch state shared between SetWhereString and the click handlers: WhereStr is the SQL
    ''' filter text without the Where keyword, and FarsiStr is the matching caption passed to
    ''' reports as FarsiWhere.
    ''' </summary>
    Dim WhereStr, FarsiStr As String
    ''' <summary>
    ''' Section ID of the central store, found on load. The Kardex and item-movement reports compare
    ''' the selected store against it to choose a stricter store filter.
    ''' </summary>
    Private AnbarMarkaziID As Byte
    Private Sub FrmReport_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BaseDal.BaseConnection = AnbarGlobalConnection.con
        ' AnbarMarkaziID is expected to come back from this lookup; the check below treats 0 as no
        ' section marked both central store and store section.
        BaseDal.DLookField("TblSection", "SecID", AnbarMarkaziID, 0, "IsAnbarMarkazi='True' And AnbarSec='True'")
        If AnbarMarkaziID = 0 Then
            ' With no central store defined, the form only shows this error and leaves every combo
            ' empty, so the filters and reports work on empty lists.
            BaseComponent.Msg.Show("بخشی با قابلیت انبار مرکزی معرفی نشده است!" & vbCrLf & vbCrLf & _
                                   "لطفا از قسمت معرفی بخشها، بخش انبار مرکزی را تیک بزنید", BaseComponent.Msg.MsgType.Critical, _
                                   "سامانه انبارداری", BaseComponent.Msg.MsgPicture.Error, True)
        Else
            FillCombos()
            ' Preselects the central store only after FillCombos has bound CmbAnbar; set earlier,
            ' there would be no data source to match the value against.
            CmbAnbar.SelectedValue = AnbarMarkaziID
        End If
    End Sub
    Private Sub FillCombos()
        Dim Dt As New DataTable
        Dim Tadapter As New SqlClient.SqlDataAdapter("Select UserID,UserName From TblUsers", AnbarGlobalConnection.con)
        Tadapter.Fill(Dt)
        CmbUser.DataSource = Dt
        CmbUser.ValueMember = "UserID"
        CmbUser.DisplayMember = "UserName"
        ' Setting SelectedValue to 0 leaves the combo on the no-filter value; every filter builder
        ' skips a combo whose Val(SelectedValue) is 0.
        CmbUser.SelectedValue = 0

        Dim DtKala As New DataTable
        Dim TaKala As New SqlClient.SqlDataAdapter( _
        "Select KalaId,KalaName from TblAnbarKala order by KalaName", AnbarGlobalConnection.con)
        TaKala.Fill(DtKala)
        CmbKala.DataSource = DtKala
        CmbKala.DisplayMember = "KalaName"
        CmbKala.ValueMember = "KalaID"
        CmbKala.SelectedValue = 0

        Dim TaCust As New SqlClient.SqlDataAdapter( _
        "Select Id,Name From ViewAllCustAndTecnecian Order By Name ", AnbarGlobalConnection.con)
        TaCust.Fill(DtCust)
        CmbCustomer.DataSource = DtCust
        CmbCustomer.ValueMember = "ID"
        CmbCustomer.DisplayMember = "Name"
        CmbCustomer.SelectedValue = 0

        Dim DtAnbar As New DataTable
        ' Only sections flagged as store sections are offered as stores, the same condition the
        ' stock-alarm report uses for its item list.
        BaseDal.RunSelectQuery("Select SecId,Secname from TblSection where AnbarSec='True'", DtAnbar)
        CmbAnbar.DataSource = DtAnbar
        CmbAnbar.DisplayMember = "SecName"
        CmbAnbar.ValueMember = "SecID"
        CmbAnbar.SelectedValue = 0
    End Sub
    ''' <summary>
    ''' Binds all four date placeholders from the text boxes on every report command, whether or not
    ''' the WHERE text uses them; SQL Server ignores parameters the query text never references, so
    ''' callers need not track which date filters were set. The text is passed unchanged, so
    ''' comparison follows the column types in the database.
    ''' </summary>
    Private Sub AddDateParameters(ByVal Cmd As SqlClient.SqlCommand)
        Cmd.Parameters.AddWithValue("@FactorDateSt", txtFactorDateSt.Text)
        Cmd.Parameters.AddWithValue("@FactorDateEnd", txtFactorDateEnd.Text)
        Cmd.Parameters.AddWithValue("@DateSabtSt", txtDateSabtSt.Text)
        Cmd.Parameters.AddWithValue("@DateSabtEnd", txtDateSabtEnd.Text)
    End Sub
    ''' <summary>
    ''' Takes the current report off the viewer and closes it, so its report engine job is freed.
    ''' </summary>
    Private Sub ReleaseReport()
        ' TryCast returns Nothing when the viewer holds no report yet (first click) or holds
        ' something that is not a ReportDocument, and the Close/Dispose step is then skipped.
        Dim OldRpt As CrystalDecisions.CrystalReports.Engine.ReportDocument = _
            TryCast(CrvAnbar.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
        CrvAnbar.ReportSource = Nothing
        If OldRpt IsNot Nothing Then
            OldRpt.Close()
            OldRpt.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Builds the common filter from the two date ranges, customer, item and user, joining clauses
    ''' with And and prefixing And only after the first clause. Example: only customer 5 and user 3
    ''' chosen gives WhereStr " CustomerID=5 And UserId=3". Dates go in as @ placeholders, IDs as
    ''' literal numbers. Store filtering is left to each caller because the column differs per
    ''' report.
    ''' </summary>
    Private Sub SetWhereString()
        WhereStr = ""
        FarsiStr = ""
        If txtFactorDateSt.Text <> "" Then
            WhereStr = " FactorDate>=@FactorDateSt"
            FarsiStr = " از فاکتور تاریخ : " & txtFactorDateSt.Text
        End If
        If txtFactorDateEnd.Text <> "" Then
            WhereStr &= IIf(WhereStr = "", " FactorDate<=@FactorDateEnd", _
                            " And FactorDate<=@FactorDateEnd")
            FarsiStr &= " تا فاکتور تاریخ :" & txtFactorDateEnd.Text
        End If
        If txtDateSabtSt.Text <> "" Then
            WhereStr &= IIf(WhereStr = "", " DateSabt>=@DateSabtSt", _
                             " And DateSabt>=@DateSabtSt")
            FarsiStr &= "  از تاریخ ثبت : " & txtDateSabtSt.Text
        End If
        If txtDateSabtEnd.Text <> "" Then
            WhereStr &= IIf(WhereStr = "", " DateSabt<=@DateSabtEnd", _
                             " And DateSabt<=@DateSabtEnd")
            FarsiStr &= "  تا تاریخ ثبت : " & txtDateSabtEnd.Text
        End If
        If Val(CmbCustomer.SelectedValue) <> 0 Then
            WhereStr &= IIf(WhereStr = "", " CustomerID=" & Val(CmbCustomer.SelectedValue), _
                            " And CustomerID=" & Val(CmbCustomer.SelectedValue))
            FarsiStr &= " طرف حساب: " & CmbCustomer.Text
        End If
        If Val(CmbKala.SelectedValue) <> 0 Then
            WhereStr &= IIf(WhereStr = "", " KalaID=" & Val(CmbKala.SelectedValue), _
                            " And KalaID=" & Val(CmbKala.SelectedValue))
            FarsiStr &= " نام کالا: " & CmbKala.Text
        End If
        If Val(CmbUser.SelectedValue) <> 0 Then
            WhereStr &= IIf(WhereStr = "", " UserID=" & Val(CmbUser.SelectedValue), _
                            " And UserId=" & Val(CmbUser.SelectedValue))
            FarsiStr &= " کاربر: " & CmbUser.Text
        End If
    End Sub
    Private Sub BtnRptMovjoodiAnbar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRptMovjoodiAnbar.Click
        ' Stock report: only the end date applies, so the result is stock as of that date rather
        ' than movement within a range; FarsiStr stays empty.
        WhereStr = "" : FarsiStr = ""
        If txtFactorDateEnd.Text <> "" Then WhereStr = " FactorDate<=@FactorDateEnd"

        ' IDs from Val are numeric, so the literal inserted into the SQL is a plain number.
        If Val(CmbAnbar.SelectedValue) <> 0 Then WhereStr = WhereStr & IIf(WhereStr = "", "", " And ") & _
            " AnbarID=" & Val(CmbAnbar.SelectedValue)

        If Val(CmbKala.SelectedValue) <> 0 Then WhereStr = WhereStr & IIf(WhereStr = "", _
              " KalaID=" & Val(CmbKala.SelectedValue), " And KalaID=" & _
             Val(CmbKala.SelectedValue))
        If Val(CmbUser.SelectedValue) <> 0 Then WhereStr = WhereStr & IIf(WhereStr = "", _
             " UserID=" & Val(CmbUser.SelectedValue), " And UserID=" & Val(CmbUser.SelectedValue))

        DtRpt.Clear()
        ReleaseReport()
        ' Unions outgoing documents under their source store with incoming documents under their
        ' destination store (renamed to AnbarID/Anbar), so the outer WHERE on AnbarID and the
        ' Sum(Tedad) per store and item cover both directions of movement.
        TaRpt = New SqlClient.SqlDataAdapter(" SELECT      Anbar, KalaName, Sum(Tedad) As Movjoodi  FROM         " & _
                                            "(SELECT     FactorDate, AnbarID, Anbar,KalaID, KalaName, Tedad, UserID  " & _
                                            "       FROM         dbo.ViewAnbarAsnadKhorooji                         UNION ALL  " & _
                                            "                        SELECT     FactorDate, AnbarIDDestination AS AnbarID, AnbarDestination AS Anbar,KalaID, KalaName, Tedad, UserID " & _
                                            "                        FROM         dbo.ViewAnbarAsnadVoroodi) AS T " & _
                   IIf(WhereStr <> "", " Where " & WhereStr, "") & _
                    " GROUP BY Anbar, KalaName Order By KalaName ", AnbarGlobalConnection.con)
        AddDateParameters(TaRpt.SelectCommand)
        TaRpt.Fill(DtRpt)
        Dim Rpt As New RptAnbarMovjoodi
        Rpt.SetDataSource(DtRpt)
        Rpt.SetParameterValue("FarsiDate", My.Settings.DateNow)
        CrvAnbar.ReportSource = Rpt
    End Sub
    ''' <summary>
    ''' Serves three buttons; sender.name picks the branch. For BtnRptGardeshAnbar neither branch
    ''' runs, so no GardeshType or store filter is added and WhereSumStr starts empty.
    ''' </summary>
    Private Sub BtnRptAsnadVorood_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRptAsnadVorood.Click, BtnRptAsnadKhorooj.Click, BtnRptGardeshAnbar.Click
        SetWhereString()
        Dim WhereSumStr As String = ""
        ReleaseReport()
        If sender.name = "BtnRptAsnadVorood" Then
            ' GardeshType 1 selects incoming documents and 2 outgoing, matching the purchase/sale
            ' split used in BtnSoodAnbar_Click.
            If WhereStr = "" Then WhereStr = "GardeshType=1" Else WhereStr &= " And GardeshType=1"
            WhereSumStr = "GardeshType=1"
            ' For incoming documents the store is the destination, so the filter is on
            ' AnbarIDDestination; the outgoing branch filters on AnbarID instead.
            If Val(CmbAnbar.SelectedValue) <> 0 Then
                WhereStr &= IIf(WhereStr = "", "", " And ") & _
                    " AnbarIDDestination=" & Val(CmbAnbar.SelectedValue)
                FarsiStr &= " نام انبار: " & CmbAnbar.Text
            End If
        ElseIf sender.name = "BtnRptAsnadKhorooj" Then
            If WhereStr = "" Then WhereStr = "GardeshType=2" Else WhereStr &= " And GardeshType=2"
            WhereSumStr = "GardeshType=2"
            If Val(CmbAnbar.SelectedValue) <> 0 Then
                WhereStr &= IIf(WhereStr = "", "", " And ") & " AnbarID=" & Val(CmbAnbar.SelectedValue)
                FarsiStr &= " نام انبار: " & CmbAnbar.Text
            End If
        End If
        ' WhereSumStr holds only the document type and item, without dates, customer or user, and
        ' is used only for the item-level total below.
        If Val(CmbKala.SelectedValue) > 0 Then WhereSumStr &= IIf(WhereSumStr = "", "", " And ") & "KalaID=" & Val(CmbKala.SelectedValue)
        DtRpt.Clear()
        TaRpt = New SqlClient.SqlDataAdapter( _
       "SELECT     dbo.ViewAnbarGardesh.FactorDate, dbo.ViewAnbarGardesh.FactorNo, dbo.ViewAnbarGardesh.GardeshType, dbo.ViewAnbarGardesh.Tedad," & _
                     "                      dbo.ViewAnbarGardesh.GheymatKol, dbo.ViewAnbarGardesh.GheymatVahed, dbo.ViewAnbarGardesh.KalaName, dbo.ViewAnbarGardesh.UserName, dbo.ViewAnbarGardesh.CustomerName As Name," & _
                     "                      dbo.ViewAnbarGardesh.SanadID, dbo.ViewAnbarGardesh.FactorSum,  ViewAnbarGardesh.Anbar,AnbarDestination" & _
                      " FROM         dbo.ViewAnbarGardesh " & _
                   IIf(WhereStr <> "", " Where " & WhereStr, "") & _
                   " Order By dbo.ViewAnbarGardesh.FactorDate,dbo.ViewAnbarGardesh.FactorNo", AnbarGlobalConnection.con)
        AddDateParameters(TaRpt.SelectCommand)
        TaRpt.Fill(DtRpt)
        Dim SumOfFactorSum As Double
        ' With an item chosen, the total is summed from detail-level GheymatKol so it covers only
        ' that item. Otherwise the header-level FactorSum is summed with the same WhereStr as the
        ' listing.
        If Val(CmbKala.SelectedValue) <> 0 Then
            BaseDal.DSum("ViewAnbarAsnadHeadAndDetails", "GheymatKol", SumOfFactorSum, 0, WhereSumStr)
        Else
            Dim DtSum As New DataTable
            Dim TaSum As New SqlClient.SqlDataAdapter("Select Sum(FactorSum) From ViewAnbarHeadAsnad" & _
                   IIf(WhereStr <> "", " Where " & WhereStr, ""), AnbarGlobalConnection.con)
            AddDateParameters(TaSum.SelectCommand)
            TaSum.Fill(DtSum)
            ' SUM over no matching rows returns DBNull, so the guard leaves SumOfFactorSum at 0
            ' instead of failing in CDbl.
            If DtSum.Rows.Count > 0 AndAlso Not IsDBNull(DtSum.Rows(0)(0)) Then SumOfFactorSum = CDbl(DtSum.Rows(0)(0))
        End If
        Dim Rpt As New RptAsnad
        Rpt.SetDataSource(DtRpt)
        Rpt.SetParameterValue("FarsiDate", My.Settings.DateNow)
        Rpt.SetParameterValue("FarsiWhere", FarsiStr)
        Rpt.SetParameterValue("SumOfFactorSum", SumOfFactorSum)
        CrvAnbar.ReportSource = Rpt
    End Sub
    Private Sub btnAmalkardOnOneView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAmalkardOnOneView.Click
        ReleaseReport()
        ' Reset, not Clear, drops the columns left from earlier reports so the table has only the
        ' four columns defined here.
        DtRpt.Reset()
        Dim col1 As New DataColumn("Daryafti")
        Dim col2 As New DataColumn("foroosh")
        Dim col3 As New DataColumn("Mande")
        Dim col4 As New DataColumn("CustomerName")
        DtRpt.Columns.Add(col1)
        DtRpt.Columns.Add(col2)
        DtRpt.Columns.Add(col4)
        DtRpt.Columns.Add(col3)
        Dim Dt As New DataTable
        Dim SumForosh, SumMande, SumDaryafti As Long
        ' Issues one query per customer in DtCust, so run time grows with the number of customers.
        For Each Rowx As DataRow In DtCust.Rows
            Dim newrow As DataRow = DtRpt.NewRow
            Dt.Clear()
            ' Unions a sales row (GardeshType 2 headers for this customer, excluding returns) with
            ' a receipts row (TblDaryaft where DocID equals the customer ID). Summing the union
            ' gives both totals in one row, and Mande is sales minus receipts.
            BaseDal.RunSelectQuery( _
            " select  cast(sum(t.foroosh) as real) as foroosh , cast(sum(t.daryafti) as real) as daryafti , " & _
            "cast((sum(t.foroosh) - sum(t.daryafti)) as real)  As Mande from " & _
            " (select cast(0 as real) as Daryafti,sum(FactorSum) As Foroosh from dbo.TblAnbarGardeshHeader " & _
            "where  GardeshType=2 and customerid=" & Rowx("ID").ToString() & " And IsMarjooee='False' " & _
            " union all " & _
            " select sum(Mablagh) As Daryafti,cast(0 as real) as Foroosh from dbo.TblDaryaft where DocID=" & _
            Rowx("ID").ToString() & ") as t ", Dt)

            ' Customers with no sales are dropped: a NULL sum reads as an empty string and Val
            ' gives 0. Example: sales 500 and receipts 200 give Mande 300 and a row; no sales at
            ' all gives no row, even if receipts exist.
            If Val(Dt.Rows(0)("foroosh").ToString()) > 0 Then
                newrow("foroosh") = Val(Dt.Rows(0)("foroosh").ToString())
                newrow("Daryafti") = Val(Dt.Rows(0)("Daryafti").ToString())
                newrow("Mande") = Val(Dt.Rows(0)("Mande").ToString())
                newrow("CustomerName") = Rowx("Name").ToString()
                DtRpt.Rows.Add(newrow)
                ' Running totals across the added rows only; they are passed as report parameters.
                SumForosh += Val(Dt.Rows(0)("foroosh").ToString())
                SumMande += Val(Dt.Rows(0)("Mande").ToString())
                SumDaryafti += Val(Dt.Rows(0)("Daryafti").ToString())
            End If
        Next

        Dim Rpt As New RptAmalkarCustomersInOneView
        Rpt.SetDataSource(DtRpt)
        Rpt.SetParameterValue("FarsiDate", My.Settings.DateNow)
        Rpt.SetParameterValue("SForoosh", SumForosh)
        Rpt.SetParameterValue("SDaryafti", SumDaryafti)
        Rpt.SetParameterValue("SMande", SumMande)
        CrvAnbar.ReportSource = Rpt
    End Sub
    Private Sub BtnSoodAnbar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSoodAnbar.Click
        ReleaseReport()
        DtRpt.Clear()
        SetWhereString()
        ' Profit report: purchases (GardeshType 1) and sales (GardeshType 2) are each summed from
        ' the document headers under the same SetWhereString filter. Unioned and summed, they give
        ' one row with Sood = sales minus purchases. Example: purchases 800 and sales 1000 give
        ' Sood 200.
        Dim TaSood As New SqlClient.SqlDataAdapter(" select sum(t.foroosh) as SForoosh,sum(t.kharid) As SKharid, sum(t.foroosh)  - sum(t.kharid) as Sood from" & _
                    " (select sum(factorsum) as kharid,0 as foroosh from dbo.TblAnbarGardeshHeader " & _
                     " where GardeshType=1   " & IIf(WhereStr = "", "", " And " & WhereStr) & " union all " & _
                     " select 0 as kharid,sum(factorsum) as foroosh from dbo.TblAnbarGardeshHeader " & _
                     " where GardeshType=2  " & IIf(WhereStr = "", "", " And " & WhereStr) & " ) as T ", AnbarGlobalConnection.con)
        AddDateParameters(TaSood.SelectCommand)
        TaSood.Fill(DtRpt)
        Dim Rpt As New RptSood
        Rpt.SetDataSource(DtRpt)
        Rpt.SetParameterValue("FarsiDate", My.Settings.DateNow)
        Rpt.SetParameterValue("FarsiWhere", FarsiStr)
        CrvAnbar.ReportSource = Rpt
    End Sub
    Private Sub BtnKardexInOne_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnKardexInOne.Click
        ' Kardex filters are built here instead of in SetWhereString because every column must be
        ' qualified with ViewAnbarGardesh.
        WhereStr = "" : FarsiStr = ""
        If txtFactorDateSt.Text <> "" Then
            WhereStr = " ViewAnbarGardesh.FactorDate>=@FactorDateSt"
            FarsiStr = "از تاریخ : " & txtFactorDateSt.Text
        End If
        If txtFactorDateEnd.Text <> "" Then
            WhereStr = IIf(WhereStr = "", " ViewAnbarGardesh.FactorDate<=@FactorDateEnd", WhereStr & " And  ViewAnbarGardesh.FactorDate<=@FactorDateEnd")
            FarsiStr = IIf(FarsiStr = "", "تا تاریخ : " & txtFactorDateEnd.Text, FarsiStr & "تا تاریخ : " & txtFactorDateEnd.Text)
        End If
        If Val(CmbKala.SelectedValue) <> 0 Then WhereStr &= IIf(WhereStr = "", " ViewAnbarGardesh.KalaID=" & Val(CmbKala.SelectedValue), " And ViewAnbarGardesh.KalaID=" & Val(CmbKala.SelectedValue))
        If Val(CmbUser.SelectedValue) <> 0 Then WhereStr &= IIf(WhereStr = "", " ViewAnbarGardesh.UserID=" & Val(CmbUser.SelectedValue), " And ViewAnbarGardesh.UserID=" & Val(CmbUser.SelectedValue))
        If Val(CmbAnbar.SelectedValue) <> 0 Then
            ' For the central store, only rows where it is one side and the other side is 0 count.
            ' Any other store matches on either side. Example with store 3 not central: (AnbarID=3
            ' OR AnbarIDDestination=3).
            If Val(CmbAnbar.SelectedValue) = AnbarMarkaziID Then
                WhereStr &= IIf(WhereStr = "", "", " And ") & " ((AnbarID=" & Val(CmbAnbar.SelectedValue) & " And AnbarIDDestination=0) " & _
                            "OR (AnbarIDDestination=" & Val(CmbAnbar.SelectedValue) & " And AnbarID=0))"
                FarsiStr &= " نام انبار: " & CmbAnbar.Text
            Else
                WhereStr &= IIf(WhereStr = "", "", " And ") & " (AnbarID=" & Val(CmbAnbar.SelectedValue) & _
                            " OR AnbarIDDestination=" & Val(CmbAnbar.SelectedValue) & ")"
                FarsiStr &= " نام انبار: " & CmbAnbar.Text
            End If
        End If
        DtRpt.Clear()
        ReleaseReport()
        ' The inner query groups by item, date and Tedad itself, so each group has one sign of
        ' Tedad and the CASE can put positive sums in Vorood and negative sums in Khorooj.
        ' Example: Tedad 10, 10 and -4 for one item on one date give inner rows (20, Vorood 20)
        ' and (-4, Khorooj -4); the outer sum gives Movjoodi 16, Vorood 20 and Khorooj -4. ISNULL
        ' turns a missing side into 0.
        TaRpt = New SqlClient.SqlDataAdapter("select sum(Movjoodi) As Movjoodi, isnull(Sum(Vorood) ,0) As Vorood, " & _
                                            "isnull(Sum (Khorooj),0) as Khorooj,KalaID,KalaName,sum(GheymatKolVorood) As GheymatKolVorood," & _
                                            "Sum(GheymatKolKhorooj) As GheymatKolKhorooj" & _
                                            " From (  SELECT     SUM(dbo.ViewAnbarGardesh.Tedad) AS Movjoodi, " & _
                                            " Case when dbo.ViewAnbarGardesh.Tedad>0 then Sum(dbo.ViewAnbarGardesh.Tedad) end  As Vorood, " & _
                                            " Case when dbo.ViewAnbarGardesh.Tedad<0 then Sum(dbo.ViewAnbarGardesh.Tedad) end  As Khorooj ," & _
                                            " dbo.ViewAnbarGardesh.KalaId, dbo.ViewAnbarGardesh.KalaName ,ViewAnbarGardesh.FactorDate  ," & _
                                            "Case when dbo.ViewAnbarGardesh.Tedad>0 then Sum(dbo.ViewAnbarGardesh.GheymatKol) end  As GheymatKolVorood,  " & _
                                            " Case when dbo.ViewAnbarGardesh.Tedad<0 then Sum(dbo.ViewAnbarGardesh.GheymatKol) end  As GheymatKolKhorooj " & _
                                            "                 FROM         dbo.ViewAnbarGardesh " & _
            IIf(WhereStr <> "", " Where " & WhereStr, "") & " GROUP BY dbo.ViewAnbarGardesh.KalaId, dbo.ViewAnbarGardesh.KalaName,ViewAnbarGardesh." & _
            "FactorDate,dbo.ViewAnbarGardesh.Tedad " & _
            " ) As T " & " Group By KalaID,KalaName Order By KalaName ", AnbarGlobalConnection.con)
        AddDateParameters(TaRpt.SelectCommand)
        TaRpt.Fill(DtRpt)
        Dim Rpt As New RptKardexInOne
        Rpt.SetDataSource(DtRpt)
        Rpt.SetParameterValue("FarsiDate", My.Settings.DateNow)
        Rpt.SetParameterValue("FarsiWhere", FarsiStr)
        CrvAnbar.ReportSource = Rpt
    End Sub
    Private Sub BtnRptMovjoodiAllAnbar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRptMovjoodiAllAnbar.Click
        ' Stock across all stores: no store filter, only the end date, item and user, summed per
        ' item.
        WhereStr = "" : FarsiStr = ""

        If txtFactorDateEnd.Text <> "" Then WhereStr = " ViewAnbarGardesh.FactorDate<=@FactorDateEnd"
        If Val(CmbKala.SelectedValue) <> 0 Then WhereStr &= IIf(WhereStr = "", " ViewAnbarGardesh.KalaID=" & Val(CmbKala.SelectedValue), " And ViewAnbarGardesh.KalaID=" & Val(CmbKala.SelectedValue))
        If Val(CmbUser.SelectedValue) <> 0 Then WhereStr &= IIf(WhereStr = "", " ViewAnbarGardesh.UserID=" & Val(CmbUser.SelectedValue), " And ViewAnbarGardesh.UserID=" & Val(CmbUser.SelectedValue))

        DtRpt.Clear()
        ReleaseReport()
        TaRpt = New SqlClient.SqlDataAdapter("SELECT     SUM(dbo.ViewAnbarGardesh.Tedad) AS Movjoodi, dbo.ViewAnbarGardesh.KalaId, dbo.ViewAnbarGardesh.KalaName " & _
                                            " FROM         dbo.ViewAnbarGardesh  " & _
                       IIf(WhereStr <> "", " Where " & WhereStr, "") & " GROUP BY dbo.ViewAnbarGardesh.KalaId, dbo.ViewAnbarGardesh.KalaName Order By dbo.ViewAnbarGardesh.KalaName ", AnbarGlobalConnection.con)
        AddDateParameters(TaRpt.SelectCommand)
        TaRpt.Fill(DtRpt)
        Dim Rpt As New RptAnbarMovjoodiAllAnbar
        Rpt.SetDataSource(DtRpt)
        Rpt.SetParameterValue("FarsiDate", My.Settings.DateNow)
        CrvAnbar.ReportSource = Rpt
    End Sub
    Private Sub BtnRptGardeshKala_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRptGardeshKala.Click
        ' Uses the common filters plus the same central-store rule as the Kardex report, then
        ' lists each movement row in date and document-number order.
        SetWhereString()
        If Val(CmbAnbar.SelectedValue) <> 0 Then
            If Val(CmbAnbar.SelectedValue) = AnbarMarkaziID Then
                WhereStr &= IIf(WhereStr = "", "", " And ") & " ((AnbarID=" & Val(CmbAnbar.SelectedValue) & " And AnbarIDDestination=0) " & _
                            "OR (AnbarIDDestination=" & Val(CmbAnbar.SelectedValue) & " And AnbarID=0))"
                FarsiStr &= " نام انبار: " & CmbAnbar.Text
            Else
                WhereStr &= IIf(WhereStr = "", "", " And ") & " (AnbarID=" & Val(CmbAnbar.SelectedValue) & _
                            " OR AnbarIDDestination=" & Val(CmbAnbar.SelectedValue) & ")"
                FarsiStr &= " نام انبار: " & CmbAnbar.Text
            End If
        End If
        DtRpt.Clear()
        ReleaseReport()
        TaRpt = New SqlClient.SqlDataAdapter( _
       "SELECT     dbo.ViewAnbarGardesh.FactorDate, dbo.ViewAnbarGardesh.FactorNo, dbo.ViewAnbarGardesh.GardeshType, dbo.ViewAnbarGardesh.Tedad," & _
                     "                      dbo.ViewAnbarGardesh.GheymatKol, dbo.ViewAnbarGardesh.GheymatVahed, dbo.ViewAnbarGardesh.KalaName, dbo.ViewAnbarGardesh.UserName, dbo.ViewAnbarGardesh.CustomerName As Name," & _
                     "                      dbo.ViewAnbarGardesh.SanadID, dbo.ViewAnbarGardesh.FactorSum,  ViewAnbarGardesh.Anbar,ViewAnbarGardesh.AnbarDestination" & _
                     " FROM         dbo.ViewAnbarGardesh " & _
         IIf(WhereStr <> "", " Where " & WhereStr, "") & " Order By dbo.ViewAnbarGardesh.FactorDate,dbo.ViewAnbarGardesh.FactorNo", AnbarGlobalConnection.con)
        AddDateParameters(TaRpt.SelectCommand)
        TaRpt.Fill(DtRpt)
        Dim Rpt As New RptAnbarGardesh
        Rpt.SetDataSource(DtRpt)
        Rpt.SetParameterValue("FarsiDate", My.Settings.DateNow)
        Rpt.SetParameterValue("FarsiWhere", FarsiStr)
        CrvAnbar.ReportSource = Rpt
    End Sub
    Private Sub BtnRptMojoodiAlarm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRptMojoodiAlarm.Click
        ' Alarm report: filters are built the same way as the all-stores stock report.
        WhereStr = "" : FarsiStr = ""

        If txtFactorDateEnd.Text <> "" Then WhereStr = " ViewAnbarGardesh.FactorDate<=@FactorDateEnd"
        If Val(CmbKala.SelectedValue) <> 0 Then WhereStr &= IIf(WhereStr = "", " ViewAnbarGardesh.KalaID=" & Val(CmbKala.SelectedValue), " And ViewAnbarGardesh.KalaID=" & Val(CmbKala.SelectedValue))
        If Val(CmbUser.SelectedValue) <> 0 Then WhereStr &= IIf(WhereStr = "", " ViewAnbarGardesh.UserID=" & Val(CmbUser.SelectedValue), " And ViewAnbarGardesh.UserID=" & Val(CmbUser.SelectedValue))

        DtRpt.Clear()
        ReleaseReport()
        ' Unions each store item's alarm quantity (Movjoodi 0) with its summed stock (AlarmTedad
        ' 0), then groups by item so each row carries both figures. The item filter is repeated on
        ' the outer query because the services branch is not covered by WhereStr.
        TaRpt = New SqlClient.SqlDataAdapter(" select sum(AlarmTedad) as AlarmTedad,sum(Movjoodi) As Movjoodi,KalaId,KalaName from ( " & _
                    " select AlarmTedad,0 as Movjoodi,srvid as KalaId,SrvName as KalaName From tblservices where sectionid in (select secid from tblsection where anbarsec='true') " & _
                    " union all " & _
                    " SELECT     0 As AlarmTedad,SUM(dbo.ViewAnbarGardesh.Tedad) AS Movjoodi, dbo.ViewAnbarGardesh.KalaId, dbo.ViewAnbarGardesh.KalaName " & _
                    "   FROM         dbo.ViewAnbarGardesh  " & _
                    IIf(WhereStr <> "", " Where " & WhereStr, "") & _
                    "   GROUP BY dbo.ViewAnbarGardesh.KalaId, dbo.ViewAnbarGardesh.KalaName ) as t " & _
           IIf(Val(CmbKala.SelectedValue) <> 0, " Where KalaId=" & Val(CmbKala.SelectedValue), "") & "  group by kalaid,kalaname ", AnbarGlobalConnection.con)
        AddDateParameters(TaRpt.SelectCommand)
        TaRpt.Fill(DtRpt)
        Dim Rpt As New RptMojoodiAlarm1
        Rpt.SetDataSource(DtRpt)
        Rpt.SetParameterValue("FarsiDate", My.Settings.DateNow)
        CrvAnbar.ReportSource = Rpt
    End Sub
End Class
