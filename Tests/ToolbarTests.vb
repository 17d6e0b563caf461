''' <summary>
''' The toolbar's jobs, on a form hosting it as the program's forms do.
''' </summary>
<TestFixture>
Public Class ToolbarTests
    ''' <summary>
    ''' A plain Form hosts the toolbar, as the program's forms do.
    ''' </summary>
    Private Frm As Form
    ''' <summary>
    ''' The toolbar is declared WithEvents, so the Handles subs below record its events into Raised.
    ''' </summary>
    Private WithEvents Bar As BaseComponent.TorlaliaToolbar
    ''' <summary>
    ''' NUnit keeps one fixture instance for all tests, so Open clears this list.
    ''' </summary>
    Private Raised As New List(Of String)

    <SetUp>
    Public Sub Open()
        Frm = New Form()
        Bar = New BaseComponent.TorlaliaToolbar()
        Frm.Controls.Add(Bar)
        Frm.Show()
        ' The list is cleared after Show, so anything the toolbar raised while being built and
        ' shown does not count.
        Raised.Clear()
    End Sub

    <TearDown>
    Public Sub Close()
        Frm.Close()
    End Sub

    Private Sub Bar_BtnAdd_Click() Handles Bar.BtnAdd_Click
        Raised.Add("Add")
    End Sub
    Private Sub Bar_BtnDel_Click() Handles Bar.BtnDel_Click
        Raised.Add("Del")
    End Sub
    Private Sub Bar_BtnOK_Click() Handles Bar.BtnOK_Click
        Raised.Add("OK")
    End Sub
    Private Sub Bar_ModeChanged(m As BaseComponent.TorlaliaToolbar.Mode) Handles Bar.ModeChanged
        Raised.Add("Mode " & m.ToString())
    End Sub

    Private Function Enabled(name As String) As Boolean
        ' Ctl searches child controls by name at any depth, and First throws if none is found.
        Return Ctl(Of Control)(Bar, name).Enabled
    End Function

    <Test>
    Public Sub ModesEnableButtonsAsChangeModeSays()
        Bar.ToolbarMode = BaseComponent.TorlaliaToolbar.Mode.Move
        ' In Move mode, OK and Cancel are off while new, edit and delete are on.
        Assert.That({Enabled("btnOk"), Enabled("btnCancel"), Enabled("btnNewPaz"), Enabled("btnEdit"), Enabled("btnDelPaz")}, [Is].EqualTo({False, False, True, True, True}))
        Bar.ToolbarMode = BaseComponent.TorlaliaToolbar.Mode.Edit
        ' Edit mode turns new, edit and print off but keeps BtnNewRadif on.
        Assert.That({Enabled("btnOk"), Enabled("btnCancel"), Enabled("btnNewPaz"), Enabled("btnEdit"), Enabled("btnPrint"), Enabled("BtnNewRadif")}, [Is].EqualTo({True, True, False, False, False, True}))
        Bar.ToolbarMode = BaseComponent.TorlaliaToolbar.Mode.Add
        ' Add mode disables delete and the navigator.
        Assert.That({Enabled("btnOk"), Enabled("btnDelPaz"), Enabled("Navigator")}, [Is].EqualTo({True, False, False}))
        Bar.ToolbarMode = BaseComponent.TorlaliaToolbar.Mode.Non
        ' Non mode leaves every checked button enabled.
        Assert.That({Enabled("btnOk"), Enabled("btnCancel"), Enabled("btnNewPaz"), Enabled("btnDelPaz")}, [Is].EqualTo({True, True, True, True}))
    End Sub

    <Test>
    Public Sub NavigatorShowsAndMovesItsBindingSource()
        Dim Bs As New BindingSource()
        Bar.BindingSource = Bs
        Bar.ToolbarMode = BaseComponent.TorlaliaToolbar.Mode.Move
        ' OK is queued so that any dialog Enter raised would be answered and recorded. Shown must
        ' still be empty afterwards.
        Dialogs.Answer(DialogResult.OK)
        Press(Frm, Keys.Enter)
        Assert.That(Dialogs.Shown, [Is].Empty, "Enter with no records shows no dialog")
        ' Reset drops the answer that went unused.
        Dialogs.Reset()
        Bs.DataSource = New List(Of String) From {"a", "b", "c"}
        ' Setting the data source afterwards updates the record count to 3. The position starts at
        ' 0, so Nprev is disabled.
        Assert.That(Ctl(Of Control)(Bar, "NRecCnt").Text, [Is].EqualTo("3"))
        Assert.That(Enabled("Nprev"), [Is].False)
        Ctl(Of Button)(Bar, "Nlast").PerformClick()
        Assert.That(Bs.Position, [Is].EqualTo(2))
        ' The position box is 1-based: Position 2 shows "3".
        Assert.That(Ctl(Of Control)(Bar, "TxtNrecPos").Text, [Is].EqualTo("3"))
        Assert.That(Enabled("Nnext"), [Is].False)
        Ctl(Of Button)(Bar, "Nprev").PerformClick()
        Assert.That(Ctl(Of Control)(Bar, "TxtNrecPos").Text, [Is].EqualTo("2"))
        Ctl(Of Button)(Bar, "Nfirst").PerformClick()
        Assert.That(Bs.Position, [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub ShortcutsFireOnlyWhileTheirButtonIsUsable()
        Bar.ToolbarMode = BaseComponent.TorlaliaToolbar.Mode.Move
        Press(Frm, Keys.F6)
        Press(Frm, Keys.F2)
        Bar.ToolbarMode = BaseComponent.TorlaliaToolbar.Mode.Add
        Press(Frm, Keys.F6)
        Press(Frm, Keys.F2)
        ' In Move mode F6 raised Add and F2 raised nothing. After the switch to Add mode, F6
        ' raised nothing and F2 raised OK.
        Assert.That(Raised, [Is].EqualTo({"Mode Move", "Add", "Mode Add", "OK"}))
    End Sub

    <Test>
    Public Sub HiddenDeleteTakesItsKeyLabelAndKeyAway()
        Bar.ToolbarMode = BaseComponent.TorlaliaToolbar.Mode.Move
        Bar.ButtonDelete_Visible = False
        ' Hiding delete also hides its F8 label.
        Assert.That(Ctl(Of Control)(Bar, "btnDelPaz").Visible Or Ctl(Of Control)(Bar, "F8").Visible, [Is].False)
        Press(Frm, Keys.F8)
        ' F8 raises no Del once delete is hidden.
        Assert.That(Raised, Does.Not.Contain("Del"))
    End Sub
End Class
