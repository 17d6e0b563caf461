Imports ZenraTiaDrugs
Imports GT = ZenraTiaDrugs.FrmSabtGardeshAnbar.GardeshType_

''' <summary>
''' Receipts and issues (FrmSabtGardeshAnbar), opened as FrmAnbarMain opens it, on a fresh database
''' with two items in the central store's section.
''' </summary>
<TestFixture>
Public Class FrmSabtGardeshAnbarTests
    ''' <summary>
    ''' Set by Open; the teardown closes it only when a test opened one.
    ''' </summary>
    Private F As FrmSabtGardeshAnbar

    <SetUp>
    Public Sub Fresh()
        Db.Fresh()
        ' Items 1 and 2 are the only drugs; every line and stock check below uses them.
        Db.Sql("Insert Into TblServices (SrvID, SrvName, SectionId) Values (1, 'آسپرین', 1); Insert Into TblServices (SrvID, SrvName, SectionId) Values (2, 'ژلوفن', 1)")
    End Sub

    <TearDown>
    Public Sub Done()
        If F IsNot Nothing Then F.Close()
        Dialogs.Reset()
    End Sub

    Private Sub Open(Type As GT)
        F = New FrmSabtGardeshAnbar()
        ' The movement type is set before Show, in the order FrmAnbarMain uses.
        F.GardeshType = Type
        F.Show()
    End Sub

    ''' <summary>A receipt into the central store with one line, as the form saves it.</summary>
    Private Sub Receipt(Id As Integer, FactorDate As String, Kala As Integer, Tedad As Integer, Price As Integer)
        ' Store 0 as source, store 1 as destination and GardeshType 1 make a receipt into the
        ' central store, and FactorNo repeats the voucher id. Placeholders {4} and {5} are the
        ' line total and the unit price: Receipt(1, "1403/01/01", 1, 10, 100) stores Tedad 10,
        ' GheymatVahed 100, GheymatKol 1000 and a header FactorSum of 1000.
        Db.Sql(String.Format("Insert Into TblAnbarGardeshHeader (SanadID, AnbarID, AnbarIDDestination, FactorNo, FactorDate, CustomerID, GardeshType, UserID, FactorSum) " &
            "Values ({0}, 0, 1, {0}, '{1}', 0, 1, 1, {4}); Insert Into TblAnbarGardeshDetails (SanadId, KalaId, Tedad, GheymatVahed, GheymatKol) Values ({0}, {2}, {3}, {5}, {4})",
            Id, FactorDate, Kala, Tedad, Tedad * Price, Price))
    End Sub

    Private Sub Click(Name As String)
        Ctl(Of Button)(F.TorlaliaToolbar1, Name).PerformClick()
    End Sub

    ''' <summary>Add, the header with a factor date, Save Header.</summary>
    Private Sub NewVoucher()
        Click("btnNewPaz")
        F.txtFactorDate.Text = "1403/01/12"
        ' The header is saved before any line is added; on an empty table the new voucher is
        ' SanadID 1.
        F.BtnSaveHeader.PerformClick()
    End Sub

    Private Sub Line(Kala As Integer, Tedad As Integer, Price As Integer)
        F.CmbKala.SelectedValue = Kala
        F.txtTedad.Text = Tedad
        F.txtGheymatVahed.Text = Price
        ' The total is typed too, as the test computes it: Line(1, 2, 100) enters 200.
        F.txtGheymatKol.Text = Tedad * Price
        F.BtnAdd.PerformClick()
    End Sub

    Private Function Lines() As DataTable
        ' The detail grid is bound to a DataTable, read here as the voucher's current lines, saved
        ' or not.
        Return CType(F.DgvDetails.DataSource, DataTable)
    End Function

    <Test>
    Public Sub ReceiptWithTwoLinesIsSaved()
        Open(GT.VoroodKala)
        NewVoucher()
        Line(1, 2, 100)
        Line(2, 3, 50)
        ' Lines of 2 * 100 and 3 * 50 give 350, shown both as the first total and as the factor
        ' sum.
        Assert.That({F.txtJameAvalie.Text, F.txtFactorSum.Text}, [Is].EqualTo({"350", "350"}))
        Click("btnOk")
        Dim H = Db.Sql("Select SanadID, FactorNo, FactorDate, GardeshType, AnbarIDDestination, FactorSum From TblAnbarGardeshHeader").Rows
        Assert.That(H.Count, [Is].EqualTo(1))
        ' The new voucher is SanadID 1 with FactorNo 1, a receipt (GardeshType 1) into store 1,
        ' saved with its 350 total.
        Assert.That({H(0)(0), H(0)(1), H(0)(2), H(0)(3), H(0)(4), H(0)(5)}, [Is].EqualTo({1, 1, "1403/01/12", 1, 1, 350}))
        Dim D = Db.Sql("Select KalaId, Tedad, GheymatKol From TblAnbarGardeshDetails Where SanadId=1 Order By KalaId").Rows
        ' Val on each value's text makes decimal and integer columns compare alike, e.g. 200.00 as
        ' 200.
        Assert.That(D.Cast(Of DataRow).Select(Function(R) String.Join(" ", R.ItemArray.Select(Function(V) Val(V.ToString)))), [Is].EqualTo({"1 2 200", "2 3 150"}))
    End Sub

    <Test>
    Public Sub LineShowsTheDrugsName()
        Open(GT.VoroodKala)
        NewVoucher()
        Line(2, 1, 100)
        ' The KalaId cell holds the id 2 but formats as the drug's name.
        Assert.That(F.DgvDetails.Rows(0).Cells("KalaId").FormattedValue, [Is].EqualTo("ژلوفن"))
    End Sub

    ''' <summary>Ten of item 1 received at 100, then a new issue to the pharmacy store with its header saved.</summary>
    Private Sub NewIssue()
        ' The receipt takes SanadID 1, so the issue saved here becomes voucher 2.
        Receipt(1, "1403/01/01", 1, 10, 100)
        Open(GT.KhoroojKala)
        Click("btnNewPaz")
        PickStore()
        F.txtFactorDate.Text = "1403/01/12"
        F.BtnSaveHeader.PerformClick()
    End Sub

    Private Sub PickStore()
        ' The store is chosen by its shown name, not by value, so the pick does not depend on the
        ' type of the combo's values.
        F.CmbAnbarIdDestination.SelectedIndex = F.CmbAnbarIdDestination.FindStringExact("انبار داروخانه")
    End Sub

    <Test>
    Public Sub IssueToAStoreIsSavedNegativeAndLowersCentralStock()
        NewIssue()
        ' The issue is saved from store 1 to store 2 with GardeshType 2.
        Assert.That(Db.Sql("Select AnbarID, AnbarIDDestination, GardeshType From TblAnbarGardeshHeader Where SanadID=2").Rows(0).ItemArray, [Is].EqualTo({1, 2, 2}))
        F.CmbKala.SelectedValue = 1
        ' Choosing the item puts its stock, 10, in the quantity box's Tag and its last receipt
        ' price, 100, in the unit price.
        Assert.That({F.txtTedad.Tag, Val(F.txtGheymatVahed.Text)}, [Is].EqualTo({10, 100}), "stock and last price hints")
        F.txtTedad.Text = 4
        F.txtGheymatKol.Text = 400
        F.BtnAdd.PerformClick()
        ' Mono's ComboBox finds SelectedValue with Equals, so the Double FillControls gives leaves the store unselected.
        PickStore()
        Click("btnOk")
        Assert.That(Db.Sql("Select AnbarIDDestination From TblAnbarGardeshHeader Where SanadID=2").Rows(0)(0), [Is].EqualTo(2))
        ' Issue quantities are stored negative: 4 typed, -4 saved.
        Assert.That(Val(Db.Sql("Select Tedad From TblAnbarGardeshDetails Where SanadId=2").Rows(0)(0).ToString), [Is].EqualTo(-4))
        ' Item 1's stock is now 10 received less 4 issued, 6.
        Assert.That(New ClsTools().GetMovjoodi(1, 1), [Is].EqualTo(6))
    End Sub

    <Test>
    Public Sub KeysInCombosReachTheFormOnce()
        Receipt(1, "1403/01/01", 1, 10, 100)
        Open(GT.KhoroojKala)
        KeyIn(F.CmbAnbarIdDestination, Keys.F6)
        ' A single row after F6 shows one new voucher started; a key handled twice would add a
        ' second.
        Assert.That(F.TblAnbarGardeshHeaderBindingSource.Count, [Is].EqualTo(1))
        PickStore()
        F.txtFactorDate.Text = "1403/01/12"
        F.BtnSaveHeader.PerformClick()
        Line(1, 4, 100)
        ' The store is chosen again after Add, for the same reason as in the issue test above.
        PickStore()
        KeyIn(F.CmbKala, Keys.F2)
        ' F2 in the combo saved the voucher, with the 4 * 100 line total, 400, as its FactorSum.
        Assert.That(Val(Db.Sql("Select FactorSum From TblAnbarGardeshHeader Where SanadID=2").Rows(0)(0).ToString), [Is].EqualTo(400))
    End Sub

    <Test>
    Public Sub IssueLineAboveStockIsRefused()
        NewIssue()
        ' The answer is queued before the click that raises the message, since the dialog blocks
        ' until answered.
        Dialogs.Answer(DialogResult.OK)
        Line(1, 15, 100)
        ' 15 asked against 10 in stock: the refusal names the stock on hand.
        Assert.That(Dialogs.Shown.Single(), Does.Contain("تعداد درخواستی در انبار موجود نمی باشد").And.Contain("10"))
        ' The refused line is not added to the voucher's lines.
        Assert.That(Lines().Rows.Count, [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub OkWithoutFactorDateIsRefused()
        Open(GT.VoroodKala)
        Click("btnNewPaz")
        Dialogs.Answer(DialogResult.OK)
        Click("btnOk")
        Assert.That(Dialogs.Shown.Single(), Does.Contain("وارد کردن تاریخ الزامی است"))
        ' The refused OK writes no header.
        Assert.That(Db.Sql("Select * From TblAnbarGardeshHeader").Rows.Count, [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub NewIssueWithoutAStoreIsRefusedAfterAVoucherWasShown()
        ' The voucher shown names the second store of the list.
        Db.Sql("Insert Into TblSection (SecID, SecName, AnbarSec, IsAnbarMarkazi) Values (3, 'انبار اورژانس', 1, 0);" &
               "Insert Into TblAnbarGardeshHeader (SanadID, AnbarID, AnbarIDDestination, FactorNo, FactorDate, GardeshType) Values (1, 1, 2, 1, '1403/01/10', 2)")
        Open(GT.KhoroojKala)
        Click("btnNewPaz")
        F.txtFactorDate.Text = "1403/01/12"
        F.txtFactorNo.Text = "2"
        Dialogs.Answer(DialogResult.OK)
        ' The new issue has no store chosen, although the voucher shown before Add names one.
        Click("btnOk")
        Assert.That(Dialogs.Shown.Single(), Does.Contain("وارد کردن انبار الزامی است"))
        ' Only the seeded voucher remains.
        Assert.That(Db.Sql("Select * From TblAnbarGardeshHeader").Rows.Count, [Is].EqualTo(1))
    End Sub

    <Test>
    Public Sub FirstVoucherKeepsItsLinesAfterOkAndItsTotalAfterAnEdit()
        Open(GT.VoroodKala)
        NewVoucher()
        Line(1, 2, 100)
        Click("btnOk")
        ' After OK the first voucher still shows its one line and its total of 200.
        Assert.That({Lines().Rows.Count, Val(F.txtFactorSum.Text)}, [Is].EqualTo({1, 200}))
        Click("btnEdit")
        Click("btnOk")
        ' Edit then OK with no change saves the same total, 200.
        Assert.That(Val(Db.Sql("Select FactorSum From TblAnbarGardeshHeader").Rows(0)(0).ToString), [Is].EqualTo(200))
    End Sub

    <Test>
    Public Sub EditAVouchersLine()
        Receipt(1, "1403/01/01", 1, 2, 100)
        Open(GT.VoroodKala)
        Click("btnEdit")
        ' Adding item 1 again replaces the voucher's line instead of adding one: 5 * 100 = 500 in
        ' place of 2 * 100.
        Line(1, 5, 100)
        Click("btnOk")
        Dim D = Db.Sql("Select KalaId, Tedad, GheymatKol From TblAnbarGardeshDetails Where SanadId=1").Rows
        Assert.That(D.Count, [Is].EqualTo(1))
        Assert.That(D(0).ItemArray.Select(Function(V) Val(V.ToString)), [Is].EqualTo({1, 5, 500}))
        Assert.That(Val(Db.Sql("Select FactorSum From TblAnbarGardeshHeader").Rows(0)(0).ToString), [Is].EqualTo(500))
        Click("btnEdit")
        Line(1, 9, 100)
        Click("btnCancel")
        ' Cancel restores the saved line and total, 5 and 500, not the unsaved 9.
        Assert.That({Val(Lines().Rows(0)("Tedad").ToString), Val(F.txtFactorSum.Text)}, [Is].EqualTo({5, 500}), "cancel drops the changed line")
        Click("btnEdit")
        Click("btnOk")
        ' The OK after a cancelled edit saves the stored line, not the dropped one.
        Assert.That(Val(Db.Sql("Select Tedad From TblAnbarGardeshDetails").Rows(0)(0).ToString), [Is].EqualTo(5))
    End Sub

    <Test>
    Public Sub DeleteAfterYes()
        Receipt(1, "1403/01/01", 1, 2, 100)
        Receipt(2, "1403/01/02", 2, 3, 50)
        Open(GT.VoroodKala)
        ' The form opens on the last voucher, 2.
        Assert.That(F.txtSanadID.Text, [Is].EqualTo("2"))
        Dialogs.Answer(DialogResult.Yes)
        Click("btnDelPaz")
        Assert.That(Dialogs.Shown.Single(), Does.Contain("از حذف این سند اطمینان"))
        ' Voucher 2's header and line are gone; voucher 1's header and its one line remain, giving
        ' 1 and 1.
        Assert.That(Db.Sql("Select SanadID From TblAnbarGardeshHeader Union All Select SanadId From TblAnbarGardeshDetails").Rows.Cast(Of DataRow).Select(Function(R) Val(R(0).ToString)), [Is].EqualTo({1, 1}))
        Assert.That(F.TblAnbarGardeshHeaderBindingSource.Count, [Is].EqualTo(1))
    End Sub

    <Test>
    Public Sub SearchByVoucherNumberThenShowAll()
        Receipt(1, "1403/01/01", 1, 2, 100)
        Receipt(2, "1403/01/02", 2, 3, 50)
        Receipt(3, "1403/01/03", 1, 1, 100)
        Open(GT.VoroodKala)
        Dim B = F.TblAnbarGardeshHeaderBindingSource
        F.txtSanandNoSearch.Text = "2"
        F.BtnSearch.PerformClick()
        ' A number search filters the binding source to voucher 2 and switches the button to its
        ' show-all caption.
        Assert.That({B.Count.ToString, CType(B.List(0), DataRowView)("SanadID").ToString, F.BtnSearch.Text}, [Is].EqualTo({"1", "2", "نمایش همه"}))
        Assert.That({F.txtSanadID.Text, F.txtFactorDate.Text, Lines().Rows(0)("KalaId").ToString}, [Is].EqualTo({"2", "1403/01/02", "2"}), "the found voucher is shown")
        ' The second click clears the filter, shows all three vouchers and brings the search
        ' caption back.
        F.BtnSearch.PerformClick()
        Assert.That({B.Count.ToString, F.BtnSearch.Text}, [Is].EqualTo({"3", "جستجو"}))
        ' The number is cleared so that only the date range filters.
        F.txtSanandNoSearch.Text = ""
        F.txtFactorDateStSearch.Text = "1403/01/02"
        F.txtFactorDateEndSearch.Text = "1403/01/02"
        F.BtnSearch.PerformClick()
        Assert.That({B.Count.ToString, F.txtSanadID.Text}, [Is].EqualTo({"1", "2"}), "a one-day range finds that day's voucher")
    End Sub

    <Test>
    Public Sub RenumberVouchersByFactorDate()
        Receipt(1, "1403/01/10", 1, 2, 100)
        Receipt(2, "1403/01/05", 2, 3, 50)
        Open(GT.VoroodKala)
        ' Renumbering orders vouchers by factor date: the voucher of 1403/01/05, with item 2,
        ' becomes 1 and that of 1403/01/10 becomes 2, each keeping its own lines.
        F.BtnSortAsnad.PerformClick()
        Dim R = Db.Sql("Select h.SanadID, h.FactorDate, d.KalaId From TblAnbarGardeshHeader h Inner Join TblAnbarGardeshDetails d On d.SanadId=h.SanadID Order By h.SanadID").Rows
        Assert.That(R.Cast(Of DataRow).Select(Function(X) X(0).ToString & " " & X(1).ToString & " " & X(2).ToString), [Is].EqualTo({"1 1403/01/05 2", "2 1403/01/10 1"}))
    End Sub

    <Test>
    Public Sub PrintA5AndA4ShowTheVoucherAndItsLines()
        Receipt(1, "1403/01/01", 1, 2, 100)
        Open(GT.VoroodKala)
        Click("btnPrint")
        Dim Shown As New List(Of Object)
        Dim Heads As New List(Of DataTable)
        For Each Btn In {F.BtnPrintA5, F.BtnPrintA4}
            ' Each print opens FrmPrint modally; the handler queued for each button keeps the
            ' report and its header table, then closes the form so the click returns.
            Dialogs.Handle(Sub(P)
                               Shown.Add(CType(P, FrmPrint).CrvAnbar.ReportSource)
                               ' Shown.Last() is an Object, so its DataSource is read late-bound.
                               Heads.Add(Shown.Last().DataSource)
                               P.Close()
                           End Sub)
            Btn.PerformClick()
        Next
        ' A5 prints with RptFactorA5 and A4 with RptFactor.
        Assert.That(Shown.Select(Function(R) R.GetType().Name), [Is].EqualTo({"RptFactorA5", "RptFactor"}))
        For Each Rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument In Shown
            Assert.That(Heads(Shown.IndexOf(Rpt)).Rows(0)("SanadID").ToString, [Is].EqualTo("1"))
            ' The voucher's lines reach the report through its first subreport, not the main data
            ' source.
            Dim D = Rpt.Subreports(0).DataSource.Rows
            Assert.That({D.Count.ToString, D(0)("KalaName").ToString, Val(D(0)("Tedad").ToString).ToString}, [Is].EqualTo({"1", "آسپرین", "2"}))
        Next
    End Sub

    <Test>
    Public Sub ToolbarNavigatorShowsAndStepsVouchers()
        Receipt(1, "1403/01/01", 1, 2, 100)
        Receipt(2, "1403/01/02", 2, 3, 50)
        Receipt(3, "1403/01/03", 1, 1, 100)
        Open(GT.VoroodKala)
        Dim Nav = Ctl(Of Control)(F.TorlaliaToolbar1, "Navigator")
        ' The navigator's screen rectangle, mapped into the toolbar, must lie inside the toolbar's
        ' client area, so it is not drawn off the visible row.
        Assert.That(F.TorlaliaToolbar1.ClientRectangle.Contains(F.TorlaliaToolbar1.RectangleToClient(Nav.RectangleToScreen(Nav.ClientRectangle))), [Is].True, "navigator within the toolbar's visible row")
        ' The form opens on the last voucher, 3; Nprev steps to 2 with its own line, and Nnext
        ' back to 3.
        Click("Nprev")
        Assert.That({F.txtSanadID.Text, F.txtFactorDate.Text, Lines().Rows(0)("KalaId").ToString}, [Is].EqualTo({"2", "1403/01/02", "2"}))
        Click("Nnext")
        Assert.That({F.txtSanadID.Text, F.txtFactorDate.Text, Lines().Rows(0)("KalaId").ToString}, [Is].EqualTo({"3", "1403/01/03", "1"}))
    End Sub

    <Test>
    Public Sub UserDeniedSlot2SeesNoDeleteOnReceipts()
        ' In UsPermAnbar '01' the second character, the test's slot 2, is 1; receipts then hide
        ' Delete and keep Edit.
        Db.Sql("Update TblUsers Set UsPermAnbar='01' Where UserID=1")
        Open(GT.VoroodKala)
        Assert.That({Ctl(Of Button)(F.TorlaliaToolbar1, "btnDelPaz").Visible, Ctl(Of Button)(F.TorlaliaToolbar1, "btnEdit").Visible}, [Is].EqualTo({False, True}))
    End Sub
End Class
