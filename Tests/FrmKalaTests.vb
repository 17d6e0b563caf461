''' <summary>
''' The warehouse drugs (FrmKala): their alarm level and sale markup, kept in TblServices.
''' </summary>
<TestFixture>
Public Class FrmKalaTests
    Private Frm As ZenraTiaDrugs.FrmKala

    <SetUp>
    Public Sub Seed()
        Db.Fresh()
        ' Section 3 is added with AnbarSec 0, and its service 50001 is the one the grid must leave
        ' out; items 5 and 10001, in sections 1 and 2, are the ones listed.
        Db.Sql("INSERT INTO TblSection (SecId, SecName, AnbarSec, IsAnbarMarkazi) VALUES (3, 'ویزیت', 0, 0);" &
               "INSERT INTO TblServices (SrvID, SrvName, SectionId, AlarmTedad, PercentAddForSale) VALUES " &
               "(5, 'سرم', 1, 0, 0), (10001, 'آموکسی سیلین', 2, 10, 5), (50001, 'ویزیت عمومی', 3, 0, 0)")
    End Sub

    <TearDown>
    Public Sub Close()
        If Frm IsNot Nothing Then Frm.Close()
        Dialogs.Reset()
    End Sub

    <Test>
    Public Sub ListsWarehouseDrugsAndOkSavesAlarmAndMarkupEditedInTheGrid()
        Frm = New ZenraTiaDrugs.FrmKala()
        Frm.Show()
        Dim Rows = Frm.DgvKala.Rows.Cast(Of DataGridViewRow)()
        ' EquivalentTo ignores the grid's row order.
        Assert.That(Rows.Select(Function(R) R.Cells("KalaName").Value), [Is].EquivalentTo({"سرم", "آموکسی سیلین"}))
        Ctl(Of Button)(Frm.TorlaliaToolbar1, "btnEdit").PerformClick()
        Dim Row = Rows.First(Function(R) R.Cells("KalaID").Value = 10001)
        ' Values go straight into the cells after Edit, with no editing control involved; OK must
        ' still carry them to TblServices.
        Row.Cells("AlarmTedad").Value = 15
        Row.Cells("PercentAddForSale").Value = 12.5
        Ctl(Of Button)(Frm.TorlaliaToolbar1, "btnOk").PerformClick()
        ' 15 and 12.5 replace the seeded alarm 10 and markup 5 of item 10001.
        Assert.That(Db.Sql("Select AlarmTedad, PercentAddForSale From TblServices Where SrvID=10001").Rows(0).ItemArray, [Is].EqualTo({15, 12.5}))
    End Sub

    <Test>
    Public Sub CancelDropsTheGridsChangesBeforeTheNextOk()
        Frm = New ZenraTiaDrugs.FrmKala()
        Frm.Show()
        Dim Row = Frm.DgvKala.Rows.Cast(Of DataGridViewRow)().First(Function(R) R.Cells("KalaID").Value = 10001)
        Ctl(Of Button)(Frm.TorlaliaToolbar1, "btnEdit").PerformClick()
        Row.Cells("AlarmTedad").Value = 99
        Ctl(Of Button)(Frm.TorlaliaToolbar1, "btnCancel").PerformClick()
        Ctl(Of Button)(Frm.TorlaliaToolbar1, "btnEdit").PerformClick()
        Row.Cells("PercentAddForSale").Value = 7
        Ctl(Of Button)(Frm.TorlaliaToolbar1, "btnOk").PerformClick()
        ' The alarm is back at its seeded 10 after Cancel, while the markup 7 set after the second
        ' Edit is saved.
        Assert.That(Db.Sql("Select AlarmTedad, PercentAddForSale From TblServices Where SrvID=10001").Rows(0).ItemArray, [Is].EqualTo({10, 7}))
    End Sub

    <Test>
    Public Sub SearchByNameTakesBracketsAsText()
        Frm = New ZenraTiaDrugs.FrmKala()
        Frm.Show()
        Frm.txtKalaNameSearch.Text = "سرم"
        Frm.BtnSearchKala.PerformClick()
        Assert.That(Frm.DgvKala.Rows.Count, [Is].EqualTo(1))
        ' In a SQL LIKE pattern a bracket opens a character class; taken as text, no name contains
        ' "[", so no row is found, while the plain name found one row above.
        Frm.txtKalaNameSearch.Text = "[سرم"
        Frm.BtnSearchKala.PerformClick()
        Assert.That(Frm.DgvKala.Rows.Count, [Is].EqualTo(0))
    End Sub
End Class
