''' <summary>
''' The drug definition form (FrmSrvDrugs) as the main menu opens it, against a fresh database
''' holding drugs 5 and 6 in section 1 (codes 1..9999) and 10004 in section 2 (10000..19999).
''' </summary>
<TestFixture>
Public Class FrmSrvDrugsTests
    ''' <summary>
    ''' The form under test. Open builds a new one before each test and Close closes it afterwards,
    ''' so no form state carries from one test to the next.
    ''' </summary>
    Private Frm As ZenraTiaDrugs.FrmSrvDrugs

    <SetUp>
    Public Sub Open()
        ' The database is made fresh first, so the inserts below land in an empty table. The form
        ' then loads exactly these three drugs: 5 and 6 in section 1, and 10004 in section 2.
        Db.Fresh()
        ' The bound flags hold values, as in rows the form saves (Mono's binding can't show NULL in a check box).
        Db.Sql("INSERT INTO TblServices (SrvID, SrvPazCode, SrvName, SectionId, MojoodiAnbar, Deleted, DrugIsTarkibi, DrugIsHospitaly) VALUES (5, '5', 'Aspirin', 1, 0, 0, 0, 0), (10004, '10004', 'Amoxicillin', 2, 0, 0, 0, 0), (6, '6', 'Brufen', 1, 0, 0, 0, 0)")
        ' Only drug 6 gets a form category. ShowsTheStoredFormAndEditStoresAnother reads this
        ' value 3 back as the combo's text.
        Db.Sql("UPDATE TblServices SET DrugTypeCategoryID = 3 WHERE SrvID = 6")
        Frm = New ZenraTiaDrugs.FrmSrvDrugs()
        ' The form is shown and DoEvents is pumped, so its load handlers and bindings have run
        ' before any test reads or sets a control.
        Frm.Show()
        Application.DoEvents()
    End Sub

    <TearDown>
    Public Sub Close()
        Frm.Close()
        ' Dialogs.Reset drops queued answers and recorded messages, so one test's dialogs cannot
        ' answer or count in the next.
        Dialogs.Reset()
    End Sub

    Private Sub Click(name As String)
        Ctl(Of Button)(Frm.AliToolbar1, name).PerformClick()
    End Sub

    Private Sub SearchCode(srvId As Integer)
        Frm.txtSearchSrvId.Text = srvId.ToString()
        ' Setting Text alone raises no Leave. OnLeave is invoked by reflection to raise the Leave
        ' event the tests rely on to bring the form to the typed code.
        GetType(Control).GetMethod("OnLeave", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Frm.txtSearchSrvId, {EventArgs.Empty})
    End Sub

    Private Function Drug(srvId As Integer) As DataTable
        ' The query returns no rows for a missing code, so a Rows.Count of 0 means the drug is not
        ' stored.
        Return Db.Sql("SELECT SrvPazCode, SrvName, SectionId FROM TblServices WHERE SrvID = " & srvId)
    End Function

    <Test>
    Public Sub TheMenuOpensItListingTheDrugs()
        Dim Menu = ZenraTiaDrugs.Program.NewMainForm()
        Dim Count As Integer
        Menu.Show()
        Application.DoEvents()
        ' The handler receives the form that the menu opens. It reads the grid's row count and
        ' then closes the form, and Count is asserted only after the click.
        Dialogs.Handle(Sub(F)
                           Count = CType(F, ZenraTiaDrugs.FrmSrvDrugs).DGVServices.Rows.Count
                           F.Close()
                       End Sub)
        Menu.BtnDefKala.PerformClick()
        Menu.Dispose()
        ' 3 is the number of drugs seeded in Open.
        Assert.That(Count, [Is].EqualTo(3))
    End Sub

    <Test>
    Public Sub AddProposesCodeFromSectionRangeAndSaves()
        Click("btnNewPaz")
        Frm.cmbSectionId.SelectedIndex = Frm.cmbSectionId.FindStringExact("انبار داروخانه")
        ' Section 2 covers 10000..19999 and holds only 10004, so the proposed code is 10005. That
        ' is one above the highest code in the chosen section's range.
        Assert.That(Frm.tbSrvId.Text, [Is].EqualTo("10005"))
        Frm.tbSrvName.Text = "Cefixime"
        Frm.txtSrvPazCode.Text = "C1"
        Click("btnOk")
        ' SectionId 2 shows that the chosen item is section 2. The typed admission code is stored
        ' as SrvPazCode "C1".
        Assert.That(Drug(10005).Rows(0).ItemArray, [Is].EqualTo({"C1", "Cefixime", 2}))
        ' After a save the toolbar is back in Move mode.
        Assert.That(Frm.AliToolbar1.ToolbarMode, [Is].EqualTo(BaseComponent.TorlaliaToolbar.Mode.Move))
    End Sub

    <Test>
    Public Sub SecondDrugAddedKeepsItsOwnValues()
        ' Two adds run in a row, one into each section. The expected IDs trace as 10005 (next
        ' after 10004 in section 2) and 7 (next after 6 in section 1).
        For Each NewDrug In {({"انبار داروخانه", "Cefixime"}), ({"انبار مرکزی", "Zinc"})}
            Click("btnNewPaz")
            Frm.cmbSectionId.SelectedIndex = Frm.cmbSectionId.FindStringExact(NewDrug(0))
            Frm.tbSrvName.Text = NewDrug(1)
            Frm.txtSrvPazCode.Text = NewDrug(1)
            ' A barcode is set on the first drug only. An empty BarCode on the second row proves
            ' that the first add's values did not carry over.
            If NewDrug(1) = "Cefixime" Then Frm.txtBarCode.Text = "111"
            ' ValidateChildren makes the bound boxes write their text into the data before OK is
            ' pressed.
            Frm.ValidateChildren()
            Click("btnOk")
        Next
        ' Each row is joined with "|". A missing BarCode shows as nothing after the last pipe.
        Assert.That(Db.Sql("SELECT SrvID, SrvName, BarCode FROM TblServices ORDER BY SrvID").Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray)),
                    [Is].EqualTo({"5|Aspirin|", "6|Brufen|", "7|Zinc|", "10004|Amoxicillin|", "10005|Cefixime|111"}))
    End Sub

    <Test>
    Public Sub EmptyAdmissionCodeIsRefused()
        Click("btnNewPaz")
        Frm.cmbSectionId.SelectedIndex = Frm.cmbSectionId.FindStringExact("انبار داروخانه")
        Frm.tbSrvName.Text = "Cefixime"
        ' OK is queued as the reply to the refusal message that the click below shows.
        Dialogs.Answer(DialogResult.OK)
        Click("btnOk")
        ' Single requires exactly one message to have been shown.
        Assert.That(Dialogs.Shown.Single(), Does.Contain("کد پذیرش سرویس الزامی است"))
        ' 10005 is the code that would have been proposed. No row under it means nothing was
        ' saved.
        Assert.That(Drug(10005).Rows.Count, [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub EditSavesTheChanges()
        SearchCode(6)
        Click("btnEdit")
        Frm.tbSrvName.Text = "Brufen 400"
        Frm.txtSrvPazCode.Text = "B400"
        Click("btnOk")
        ' SectionId stays 1 when only the name and admission code are edited.
        Assert.That(Drug(6).Rows(0).ItemArray, [Is].EqualTo({"B400", "Brufen 400", 1}))
        Assert.That(Db.Sql("SELECT AlarmTedad FROM TblServices WHERE SrvID = 6").Rows(0)(0), [Is].EqualTo(0), "the blank alarm box as SaveSrv wrote it, not again from the data set")
    End Sub

    <Test>
    Public Sub ShowsTheStoredFormAndEditStoresAnother()
        SearchCode(6)
        ' The stored category ID 3 shows as that category's text in the combo.
        Assert.That(Frm.CmbDrugTypeCategoryID.Text, [Is].EqualTo("شربت"))
        Click("btnEdit")
        ' The value is passed as a Byte. TorlaliaCombo.SelectedValue converts it to each item
        ' value's type before comparing, so the item with value 4 is selected.
        Frm.CmbDrugTypeCategoryID.SelectedValue = CByte(4)
        Click("btnOk")
        Assert.That(Db.Sql("SELECT DrugTypeCategoryID FROM TblServices WHERE SrvID = 6").Rows(0)(0), [Is].EqualTo(4))
    End Sub

    <Test>
    Public Sub DeleteAfterYes()
        SearchCode(6)
        ' Yes is queued as the reply to the delete confirmation.
        Dialogs.Answer(DialogResult.Yes)
        Click("btnDelPaz")
        Assert.That(Drug(6).Rows.Count, [Is].EqualTo(0))
        ' The binding source goes from three drugs to two, so the deleted row is gone from the
        ' form as well as from the table.
        Assert.That(Frm.TblServicesBind.Count, [Is].EqualTo(2))
    End Sub

    <Test>
    Public Sub DeleteOfDrugUsedByAnAdmissionIsRefused()
        ' An admission row that refers to drug 6 puts the drug in use.
        Db.Sql("INSERT INTO TblPaziresh (SrvID) VALUES (6)")
        SearchCode(6)
        Dialogs.Answer(DialogResult.OK)
        Click("btnDelPaz")
        Assert.That(Dialogs.Shown.Single(), Does.Contain("پذیرش"))
        ' The row is still there after the refusal.
        Assert.That(Drug(6).Rows.Count, [Is].EqualTo(1))
    End Sub

    <Test>
    Public Sub SearchByNameCodeAndSection()
        Frm.txtSearchSrvName.Text = "Amox"
        ' "Amox" matches one name only, and the form moves to that drug, 10004.
        Assert.That(Frm.TblServicesBind.Count, [Is].EqualTo(1))
        Assert.That(Frm.tbSrvId.Text, [Is].EqualTo("10004"))
        ' A bracket is special in a LIKE pattern. The test expects this text to match no drug, and
        ' to raise no error.
        Frm.txtSearchSrvName.Text = "[5"
        Assert.That(Frm.TblServicesBind.Count, [Is].EqualTo(0))
        ' The name filter is cleared before the code search, so the two filters do not combine.
        Frm.txtSearchSrvName.Text = ""
        SearchCode(6)
        Assert.That(Frm.tbSrvName.Text, [Is].EqualTo("Brufen"))
        Frm.CmbSearchSecId.SelectedIndex = Frm.CmbSearchSecId.FindStringExact("انبار مرکزی")
        Frm.BtnFilterForSecId.PerformClick()
        ' Filtering to the section picked here leaves 2 rows: drugs 5 and 6, the drugs of section
        ' 1.
        Assert.That(Frm.TblServicesBind.Count, [Is].EqualTo(2))
    End Sub

    <Test>
    Public Sub AssignToOtherSectionsAndSave()
        SearchCode(6)
        Frm.btnOpenSetSrvSecs.PerformClick()
        ' GridInput.AddRow adds a grid row and picks the section by its display text in the named
        ' column.
        GridInput.AddRow(Frm.DgvSecSrvSecs, "SecIdOnSetSrvSecs", "انبار داروخانه")
        Frm.BtnSaveSetSrvSec.PerformClick()
        ' Drug 6 ends up assigned to section 2 only.
        Assert.That(Db.Sql("SELECT SecID FROM TblSetSrvOnOtherSec WHERE SrvID = 6").Rows.Cast(Of DataRow).Select(Function(r) CInt(r(0))), [Is].EqualTo({2}))
    End Sub
End Class
