''' <summary>The store settings form (FrmAnbarSetting) as the main menu opens it, over the seed settings row.</summary>
<TestFixture>
Public Class FrmAnbarSettingTests
    ''' <summary>
    ''' Each test opens a new form over the fresh database from Db.Fresh, so no test sees settings
    ''' another test saved.
    ''' </summary>
    Private Frm As ZenraTiaDrugs.FrmAnbarSetting

    <SetUp>
    Public Sub Open()
        Db.Fresh()
        Frm = New ZenraTiaDrugs.FrmAnbarSetting()
        Frm.Show()
    End Sub

    <TearDown>
    Public Sub Close()
        Frm.Close()
        Dialogs.Reset()
    End Sub

    <Test>
    Public Sub ShowEditOkSavesAndCloses()
        ' The seed settings row gives the central store's name, last-price costing chosen and
        ' without-price off; the edits below change each of these.
        Assert.That({Frm.txtAnbarName.Text, Frm.RbLastPrice.Checked, Frm.ChkWithoutPrice.Checked}, [Is].EqualTo({"انبار مرکزی", True, False}))
        Ctl(Of Button)(Frm.TorlaliaToolbar1, "btnEdit").PerformClick()
        Frm.txtAnbarName.Text = "انبار دارو"
        Frm.txtAnbarTel.Text = "021-1234"
        Frm.txtPercent.Text = "12"
        Frm.ChkWithoutPrice.Checked = True
        Frm.RbAvgPrice.Checked = True
        Ctl(Of Button)(Frm.TorlaliaToolbar1, "btnOk").PerformClick()
        Dim Row = Db.Sql("SELECT AnbarName, AnbarTel, PercentAddForSale, WithOutPrice, AvgPrice, LastPrice FROM TblAnbarSettings").Rows.Cast(Of DataRow).Single()
        ' Choosing the average-price radio saves AvgPrice as true and clears LastPrice, so the two
        ' bit columns hold a single choice; the markup text "12" comes back as the number 12.
        Assert.That(Row.ItemArray, [Is].EqualTo({"انبار دارو", "021-1234", 12, True, True, False}))
        ' A successful OK closes and disposes the form.
        Assert.That(Frm.IsDisposed, [Is].True)
    End Sub

    <Test>
    Public Sub CancelShowsTheStoredSettingsAndTheNextOkKeepsThem()
        Ctl(Of Button)(Frm.TorlaliaToolbar1, "btnEdit").PerformClick()
        Frm.txtAnbarName.Text = "انبار دارو"
        Ctl(Of Button)(Frm.TorlaliaToolbar1, "btnCancel").PerformClick()
        ' Cancel reloads the stored name into the box, not only the toolbar's mode.
        Assert.That(Frm.txtAnbarName.Text, [Is].EqualTo("انبار مرکزی"))
        Ctl(Of Button)(Frm.TorlaliaToolbar1, "btnEdit").PerformClick()
        Frm.txtAnbarTel.Text = "021-1234"
        Ctl(Of Button)(Frm.TorlaliaToolbar1, "btnOk").PerformClick()
        ' The cancelled name stays out of the next save: only the telephone typed after the second
        ' Edit is stored, beside the seeded name.
        Assert.That(Db.Sql("SELECT AnbarName, AnbarTel FROM TblAnbarSettings").Rows(0).ItemArray, [Is].EqualTo({"انبار مرکزی", "021-1234"}))
    End Sub
End Class
