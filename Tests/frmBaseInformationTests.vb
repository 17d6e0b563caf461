''' <summary>
''' The base information form (frmBaseInformation) as the main menu opens it, with the units
''' (category 1: entries 1 and 2) and a second category 2 holding entry 3.
''' </summary>
<TestFixture>
Public Class frmBaseInformationTests
    ''' <summary>
    ''' The form under test, built fresh in Open for each test.
    ''' </summary>
    Private Frm As ZenraTiaDrugs.frmBaseInformation

    <SetUp>
    Public Sub Open()
        Db.Fresh()
        ' Category 1 already exists after Db.Fresh, since the tests pick it by name without
        ' inserting it. Only category 2 is added here.
        Db.Sql("INSERT INTO TblAnbarTypeBasicInfo (TypeID, [Desc]) VALUES (2, 'گروه کالا')")
        ' The entry IDs are given explicitly, so a new entry traces to ID 4.
        Db.Sql("INSERT INTO TblAnbarInfoBasic (Id, TypeID, [Desc]) VALUES (1, 1, 'عدد'), (2, 1, 'جعبه'), (3, 2, 'دارویی')")
        Frm = New ZenraTiaDrugs.frmBaseInformation()
        Frm.Show()
        Application.DoEvents()
    End Sub

    <TearDown>
    Public Sub Close()
        Frm.Close()
        Dialogs.Reset()
    End Sub

    Private Sub Click(name As String)
        Ctl(Of Button)(Frm.AliToolbar1, name).PerformClick()
    End Sub

    Private Function Entries() As String()
        Return Db.Sql("SELECT Id, TypeID, [Desc] FROM TblAnbarInfoBasic ORDER BY Id").Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray)).ToArray()
    End Function

    <Test>
    Public Sub ChooseCategoryAndAdd()
        Frm.lstType.SelectedIndex = Frm.lstType.FindStringExact("گروه کالا")
        ' lstInfo lists only the chosen category's entries: one for category 2.
        Assert.That(Frm.lstInfo.Items.Count, [Is].EqualTo(1))
        Click("btnNewPaz")
        Frm.tbNewDesc.Text = "آرایشی"
        Click("btnOk")
        ' The new entry gets ID 4, one above the highest ID, 3, and goes into the selected
        ' category, 2.
        Assert.That(Entries().Last(), [Is].EqualTo("4|2|آرایشی"))
        ' The list grows from one entry to two.
        Assert.That(Frm.lstInfo.Items.Count, [Is].EqualTo(2))
    End Sub

    <Test>
    Public Sub EmptyNameIsRefused()
        Frm.lstType.SelectedIndex = Frm.lstType.FindStringExact("واحد شمارش")
        Click("btnNewPaz")
        ' OK is queued as the reply to the refusal message.
        Dialogs.Answer(DialogResult.OK)
        Click("btnOk")
        Assert.That(Dialogs.Shown.Single(), Does.Contain("لطفاً نام مورد نظر را در کنترل مشخص شده وارد کنید"))
        ' The table still holds the three seeded entries.
        Assert.That(Entries().Length, [Is].EqualTo(3))
    End Sub

    <Test>
    Public Sub EditSavesTheName()
        Frm.lstType.SelectedIndex = Frm.lstType.FindStringExact("واحد شمارش")
        Frm.lstInfo.SelectedIndex = Frm.lstInfo.FindStringExact("جعبه")
        Click("btnEdit")
        Frm.tbNewDesc.Text = "بسته"
        Click("btnOk")
        ' The edited entry keeps its ID 2 and category 1, and only its name changes.
        Assert.That(Entries(), [Is].EqualTo({"1|1|عدد", "2|1|بسته", "3|2|دارویی"}))
    End Sub

    <Test>
    Public Sub DeleteRemovesTheEntry()
        Frm.lstType.SelectedIndex = Frm.lstType.FindStringExact("واحد شمارش")
        Frm.lstInfo.SelectedIndex = Frm.lstInfo.FindStringExact("جعبه")
        Click("btnDelPaz")
        Assert.That(Entries(), [Is].EqualTo({"1|1|عدد", "3|2|دارویی"}))
        ' Category 1 is left with one entry.
        Assert.That(Frm.lstInfo.Items.Count, [Is].EqualTo(1))
    End Sub
End Class
