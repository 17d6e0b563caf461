Imports ZenraTiaDrugs

''' <summary>
''' The start and the main menu: FrmAnbarMain made by the start's own path on a fresh database.
''' </summary>
<TestFixture>
Public Class MainMenuTests
    ''' <summary>
    ''' The menu is built in Open but shown only by ShowMenu, so a test can change the user row
    ''' before the menu reads it.
    ''' </summary>
    Private Menu As FrmAnbarMain

    <SetUp>
    Public Sub Open()
        Db.Fresh()
        ' NewMainForm builds the menu the way the program's start does.
        Menu = Program.NewMainForm()
    End Sub

    <TearDown>
    Public Sub Close()
        Dialogs.Reset()
        Menu.Dispose()
    End Sub

    Private Sub ShowMenu()
        Menu.Show()
        Application.DoEvents()
    End Sub

    <Test>
    Public Sub TheStartGivesTheMenuTodayAndTheUser()
        ShowMenu()
        ' The date is yyyy/MM/dd with a year of 13xx or 14xx, as Shamsi years run.
        Assert.That(Menu.DateNow, Does.Match("^1[34]\d\d/[01]\d/[0-3]\d$"))
        Assert.That(ZenraTiaDrugs.My.MySettings.Default.DateNow, [Is].EqualTo(Menu.DateNow))
        Assert.That(Menu.ActiveUserId, [Is].EqualTo(1))
        ' The start leaves the shared connection open.
        Assert.That(AnbarGlobalConnection.con.State, [Is].EqualTo(ConnectionState.Open))
    End Sub

    <Test>
    Public Sub DeniedSlotsHideTheirButtons()
        ' The string has five '1' characters, and five buttons are hidden below while the other
        ' five stay visible.
        Db.Sql("UPDATE TblUsers SET UsPermAnbar = '10001000100110000' WHERE UserID = 1")
        ShowMenu()
        Assert.That({Menu.BtnVorood.Visible, Menu.BtnKhorooj.Visible, Menu.BtnReport.Visible, Menu.BtnCustomers.Visible, Menu.BtnDarkhastKala.Visible}, [Is].All.False)
        Assert.That({Menu.BtnDefKala.Visible, Menu.BtnPartAnbar.Visible, Menu.BtnBasicInfo.Visible, Menu.BtnSettings.Visible, Menu.BtnExit.Visible}, [Is].All.True)
    End Sub

    <Test>
    Public Sub NoAccessToTheStoreClosesTheMenuAndTheConnection()
        ' A '1' only in the 17th character denies access to the store as a whole.
        Db.Sql("UPDATE TblUsers SET UsPermAnbar = '00000000000000001' WHERE UserID = 1")
        ' The answer is queued before showing, because the refusal message comes up while the menu
        ' is being shown.
        Dialogs.Answer(DialogResult.OK)
        ShowMenu()
        Assert.That(Dialogs.Shown.Single(), Does.Contain("دسترسی ندارید"))
        Assert.That(Menu.Visible, [Is].False)
        ' The refusal also closes the shared connection.
        Assert.That(AnbarGlobalConnection.con.State, [Is].EqualTo(ConnectionState.Closed))
    End Sub

    <Test>
    Public Sub ReceiptAndIssueButtonsOpenTheVoucherFormInTheirMode()
        Dim Modes As New List(Of FrmSabtGardeshAnbar.GardeshType_)
        ShowMenu()
        For Each Btn In {Menu.BtnVorood, Menu.BtnKhorooj}
            ' A new handler is registered before each click, and it records the voucher form's
            ' mode and closes the form.
            Dialogs.Handle(Sub(F)
                               Modes.Add(CType(F, FrmSabtGardeshAnbar).GardeshType)
                               F.Close()
                           End Sub)
            Btn.PerformClick()
        Next
        ' The modes are recorded in click order: receipt first, then issue.
        Assert.That(Modes, [Is].EqualTo({FrmSabtGardeshAnbar.GardeshType_.VoroodKala, FrmSabtGardeshAnbar.GardeshType_.KhoroojKala}))
    End Sub
End Class
