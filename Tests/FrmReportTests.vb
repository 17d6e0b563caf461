Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' The report jobs of FrmReport, clicked on its buttons, on two receipts into the central store 1
''' and one issue from store 1 to store 2 (the second receipt by user 2).
''' </summary>
<TestFixture>
Public Class FrmReportTests
    Private Frm As ZenraTiaDrugs.FrmReport

    <SetUp>
    Public Sub Open()
        Db.Fresh()
        ' Vouchers 1 and 2 receive into store 1 from store 0 (GardeshType 1, sums 1400 and 500,
        ' the second by user 2); voucher 3 issues 4 of item 1 and 3 of item 2 from store 1 to
        ' store 2 (GardeshType 2, sum 2500); item 3 never moves.
        Db.Sql("INSERT INTO TblUsers (UserID, UserName) VALUES (2, 'anbardar');" &
            "INSERT INTO TblServices (SrvID, SrvName, SectionId, AlarmTedad) VALUES (1, 'آسپرین', 1, 20), (2, 'پنی سیلین', 1, 5), (3, 'ویتامین ث', 2, 3);" &
            "INSERT INTO TblAnbarCustomer (CustomerName) VALUES ('شرکت پخش');" &
            "INSERT INTO TblAnbarGardeshHeader (SanadID, AnbarID, AnbarIDDestination, FactorNo, FactorDate, CustomerID, GardeshType, UserID, DateSabt, FactorSum) VALUES " &
            "(1, 0, 1, 1, '1403/01/05', 1, 1, 1, '1403/01/05', 1400), (2, 0, 1, 2, '1403/01/10', 1, 1, 2, '1403/01/10', 500), (3, 1, 2, 1, '1403/01/12', 1, 2, 1, '1403/01/12', 2500);" &
            "INSERT INTO TblAnbarGardeshDetails (SanadId, KalaId, Tedad, GheymatVahed, GheymatKol) VALUES " &
            "(1, 1, 10, 100, 1000), (1, 2, 8, 50, 400), (2, 1, 5, 100, 500), (3, 1, -4, 400, 1600), (3, 2, -3, 300, 900)")
        Frm = New ZenraTiaDrugs.FrmReport()
        Frm.Show()
    End Sub

    <TearDown>
    Public Sub Close()
        Frm.Close()
        Dialogs.Reset()
    End Sub

    Private ReadOnly Property Rpt As ReportDocument
        Get
            ' Each report button leaves a ReportDocument in the viewer; Rows and Param read that
            ' one.
            Return CType(Frm.CrvAnbar.ReportSource, ReportDocument)
        End Get
    End Property

    ''' <summary>The report's rows, each as the given columns joined by spaces (numbers as numbers).</summary>
    Private Function Rows(ParamArray Cols() As String) As String()
        ' Numeric values go through Double so that a decimal such as 1500.00 reads "1500",
        ' whatever the column's numeric type; other values are compared as their text.
        Return Rpt.DataSource.Rows.Cast(Of DataRow)().Select(Function(R) String.Join(" ", Cols.Select(Function(C) If(IsNumeric(R(C)), CDbl(R(C)).ToString(), R(C).ToString())))).ToArray()
    End Function

    Private Function Param(ByVal Name As String) As Object
        Return Rpt.ParameterValues(Name)
    End Function

    <Test>
    Public Sub StockPerStoreIsReceiptsMinusIssues()
        ' With the central store shown: item 1 is 10 + 5 received less 4 issued, 11; item 2 is 8
        ' less 3, 5.
        Frm.BtnRptMovjoodiAnbar.PerformClick()
        Assert.That(Rows("Anbar", "KalaName", "Movjoodi"), [Is].EqualTo({"انبار مرکزی آسپرین 11", "انبار مرکزی پنی سیلین 5"}))
        ' FarsiDate is the DateNow that Db.Fresh sets.
        Assert.That(Param("FarsiDate"), [Is].EqualTo("1403/01/15"))
        ' The key is given as a Byte; Equals does not match an Integer with a Byte of the same
        ' value.
        Frm.CmbAnbar.SelectedValue = CByte(2)
        Frm.BtnRptMovjoodiAnbar.PerformClick()
        ' Store 2 holds what the issue brought in, 4 of item 1 and 3 of item 2, though those lines
        ' are stored negative.
        Assert.That(Rows("Anbar", "KalaName", "Movjoodi"), [Is].EqualTo({"انبار داروخانه آسپرین 4", "انبار داروخانه پنی سیلین 3"}))
        Frm.CmbAnbar.SelectedValue = CByte(1)
        ' Filtering by user 1 leaves out voucher 2, which user 2 entered: item 1 becomes 10 less
        ' 4, 6, and item 2 stays 5.
        Frm.CmbUser.SelectedValue = 1
        Frm.BtnRptMovjoodiAnbar.PerformClick()
        Assert.That(Rows("KalaName", "Movjoodi"), [Is].EqualTo({"آسپرین 6", "پنی سیلین 5"}))
    End Sub

    <Test>
    Public Sub StockOverAllStoresSumsEveryLine()
        Frm.BtnRptMovjoodiAllAnbar.PerformClick()
        ' Over all stores each item sums its lines once: 10 + 5 - 4 = 11 and 8 - 3 = 5; the issue
        ' is not counted again as stock of store 2.
        Assert.That(Rows("KalaId", "KalaName", "Movjoodi"), [Is].EqualTo({"1 آسپرین 11", "2 پنی سیلین 5"}))
        Assert.That(Param("FarsiDate"), [Is].EqualTo("1403/01/15"))
    End Sub

    <Test>
    Public Sub ReceiptVouchersListTheLinesIntoTheStore()
        Frm.BtnRptAsnadVorood.PerformClick()
        ' Only the three receipt lines appear, each with the customer's name and the central store
        ' as destination.
        Assert.That(Rows("FactorNo", "KalaName", "Tedad", "Name", "AnbarDestination"), [Is].EquivalentTo({"1 آسپرین 10 شرکت پخش انبار مرکزی", "1 پنی سیلین 8 شرکت پخش انبار مرکزی", "2 آسپرین 5 شرکت پخش انبار مرکزی"}))
        ' SumOfFactorSum adds the receipt headers' sums, 1400 + 500 = 1900; FarsiWhere names the
        ' store filter.
        Assert.That({Param("FarsiDate"), Param("FarsiWhere"), Param("SumOfFactorSum")}, [Is].EqualTo({"1403/01/15", " نام انبار: انبار مرکزی", 1900}))
    End Sub

    <Test>
    Public Sub IssueVouchersListTheLinesOutOfTheStore()
        Frm.BtnRptAsnadKhorooj.PerformClick()
        Assert.That(Rows("FactorNo", "KalaName", "Tedad", "Anbar", "AnbarDestination"), [Is].EquivalentTo({"1 آسپرین -4 انبار مرکزی انبار داروخانه", "1 پنی سیلین -3 انبار مرکزی انبار داروخانه"}))
        ' Only voucher 3's two lines, with their quantities negative as stored; the sum is its
        ' header's 2500.
        Assert.That({Param("FarsiDate"), Param("FarsiWhere"), Param("SumOfFactorSum")}, [Is].EqualTo({"1403/01/15", " نام انبار: انبار مرکزی", 2500}))
    End Sub

    <Test>
    Public Sub DateRangeFiltersTheVouchers()
        Frm.txtFactorDateSt.Text = "1403/01/08"
        Frm.txtFactorDateEnd.Text = "1403/01/11"
        Frm.BtnRptAsnadVorood.PerformClick()
        ' Only voucher 2, dated 1403/01/10, falls between 1403/01/08 and 1403/01/11, so the sum is
        ' its 500 and FarsiWhere names both dates and the store.
        Assert.That(Rows("FactorNo", "FactorDate", "Tedad"), [Is].EqualTo({"2 1403/01/10 5"}))
        Assert.That({Param("FarsiWhere"), Param("SumOfFactorSum")}, [Is].EqualTo({" از فاکتور تاریخ : 1403/01/08 تا فاکتور تاریخ :1403/01/11 نام انبار: انبار مرکزی", 500}))
    End Sub

    <Test>
    Public Sub ItemMovementListsTheItemsLinesInEveryStore()
        Frm.CmbKala.SelectedValue = 1
        ' Clearing the store with index -1 lists item 1's lines in every store, and FarsiWhere
        ' names only the item.
        Frm.CmbAnbar.SelectedIndex = -1
        Frm.BtnRptGardeshKala.PerformClick()
        ' Item 1's three lines in date order: the two receipts, then the issue.
        Assert.That(Rows("FactorDate", "GardeshType", "Tedad"), [Is].EqualTo({"1403/01/05 1 10", "1403/01/10 1 5", "1403/01/12 2 -4"}))
        Assert.That({Param("FarsiDate"), Param("FarsiWhere")}, [Is].EqualTo({"1403/01/15", " نام کالا: آسپرین"}))
    End Sub

    <Test>
    Public Sub KardexSumsInOutAndStockPerItem()
        Frm.CmbAnbar.SelectedIndex = -1
        Frm.txtFactorDateEnd.Text = "1403/01/12"
        Frm.BtnKardexInOne.PerformClick()
        ' Vorood sums the receipts (10 + 5 = 15, valued 1000 + 500 = 1500) and Khorooj the issue
        ' (-4, valued 1600); Movjoodi is 15 - 4 = 11. Item 2 gives 8, -3, 400, 900 and stock 5.
        Assert.That(Rows("KalaName", "Movjoodi", "Vorood", "Khorooj", "GheymatKolVorood", "GheymatKolKhorooj"), [Is].EqualTo({"آسپرین 11 15 -4 1500 1600", "پنی سیلین 5 8 -3 400 900"}))
        ' With the store cleared, FarsiWhere carries only the end date.
        Assert.That({Param("FarsiDate"), Param("FarsiWhere")}, [Is].EqualTo({"1403/01/15", "تا تاریخ : 1403/01/12"}))
    End Sub

    <Test>
    Public Sub ProfitIsIssuesMinusReceipts()
        Frm.BtnSoodAnbar.PerformClick()
        ' Sales are the issue sum 2500, purchases the receipt sums 1400 + 500 = 1900, and profit
        ' their difference, 600; with no filter FarsiWhere is empty.
        Assert.That(Rows("SForoosh", "SKharid", "Sood"), [Is].EqualTo({"2500 1900 600"}))
        Assert.That({Param("FarsiDate"), Param("FarsiWhere")}, [Is].EqualTo({"1403/01/15", ""}))
    End Sub

    <Test>
    Public Sub StockAlarmSetsEachItemsAlarmBesideItsStock()
        Frm.BtnRptMojoodiAlarm.PerformClick()
        ' Every item is listed with its alarm beside its stock, item 3 too, with stock 0 though it
        ' never moved.
        Assert.That(Rows("KalaId", "KalaName", "AlarmTedad", "Movjoodi"), [Is].EquivalentTo({"1 آسپرین 20 11", "2 پنی سیلین 5 5", "3 ویتامین ث 3 0"}))
        Assert.That(Param("FarsiDate"), [Is].EqualTo("1403/01/15"))
        Frm.CmbKala.SelectedValue = 1
        Frm.txtFactorDateEnd.Text = "1403/01/10"
        Frm.BtnRptMojoodiAlarm.PerformClick()
        ' With item 1 chosen and an end date of 1403/01/10, the issue of 1403/01/12 falls outside,
        ' so the stock is 10 + 5 = 15.
        Assert.That(Rows("KalaId", "KalaName", "AlarmTedad", "Movjoodi"), [Is].EqualTo({"1 آسپرین 20 15"}))
    End Sub
End Class
