''' <summary>The store rooms form (FrmPartAnbar) as the main menu opens it.</summary>
<TestFixture>
Public Class FrmPartAnbarTests
    Private Frm As ZenraTiaDrugs.FrmPartAnbar

    <SetUp>
    Public Sub Open()
        Db.Fresh()
        ' The room exists before the form loads, so it is row 0 of the grid.
        Db.Sql("INSERT INTO TblPartAnbar (PartAnbarID, PartAnbarName) VALUES (1, 'Room A')")
        Frm = New ZenraTiaDrugs.FrmPartAnbar()
        Frm.Show()
    End Sub

    <TearDown>
    Public Sub Close()
        Frm.Close()
        Dialogs.Reset()
    End Sub

    <Test>
    Public Sub AddAndChangeRoomsThenOkSaves()
        Ctl(Of Button)(Frm.TorlaliaToolbar1, "btnEdit").PerformClick()
        ' Renames room 1 through the editing control of row 0.
        GridInput.TypeIn(Frm.DgvPartAnbar, "PartAnbarName", "Cold room", 0)
        ' The new row takes its PartAnbarId from what is typed; the saved rows show it kept as 2.
        GridInput.AddRow(Frm.DgvPartAnbar, "PartAnbarId", 2, "PartAnbarName", "Shelf B")
        Ctl(Of Button)(Frm.TorlaliaToolbar1, "btnOk").PerformClick()
        Dim Rows = Db.Sql("SELECT PartAnbarID, PartAnbarName FROM TblPartAnbar ORDER BY PartAnbarID").Rows
        Assert.That(Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray)), [Is].EqualTo({"1|Cold room", "2|Shelf B"}))
        ' After OK the toolbar is back in Move mode, out of editing.
        Assert.That(Frm.TorlaliaToolbar1.ToolbarMode, [Is].EqualTo(BaseComponent.TorlaliaToolbar.Mode.Move))
    End Sub

    <Test>
    Public Sub CancelDropsTheGridsChangesBeforeTheNextOk()
        Ctl(Of Button)(Frm.TorlaliaToolbar1, "btnEdit").PerformClick()
        GridInput.TypeIn(Frm.DgvPartAnbar, "PartAnbarName", "Cold room", 0)
        ' Cancel must drop the rename of row 0 even though TypeIn already committed it to the
        ' binding.
        Ctl(Of Button)(Frm.TorlaliaToolbar1, "btnCancel").PerformClick()
        Ctl(Of Button)(Frm.TorlaliaToolbar1, "btnEdit").PerformClick()
        GridInput.AddRow(Frm.DgvPartAnbar, "PartAnbarId", 2, "PartAnbarName", "Shelf B")
        Ctl(Of Button)(Frm.TorlaliaToolbar1, "btnOk").PerformClick()
        Dim Rows = Db.Sql("SELECT PartAnbarID, PartAnbarName FROM TblPartAnbar ORDER BY PartAnbarID").Rows
        ' Room 1 keeps its seeded name "Room A"; only the row added after the second Edit reaches
        ' the table.
        Assert.That(Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray)), [Is].EqualTo({"1|Room A", "2|Shelf B"}))
    End Sub
End Class
