''' <summary>
''' Goods requests of a store (FrmDarkhastKala): filled from low stock, approved and printed.
''' </summary>
<TestFixture>
Public Class FrmDarkhastKalaTests
    Private Frm As ZenraTiaDrugs.FrmDarkhastKala

    ''' <summary>Three drugs of store 2; an issue from the central store leaves 10 of the first (alarm 10) and 11 of the second (alarm 10) there; the third has no alarm.</summary>
    <SetUp>
    Public Sub Seed()
        Db.Fresh()
        Db.Sql("INSERT INTO TblAnbarInfoBasic (Id, TypeID, [Desc]) VALUES (1, 1, 'عدد');" &
               "INSERT INTO TblServices (SrvID, SrvName, SectionId, DrugUnitShomareshID, AlarmTedad, TedadDarkhasti) VALUES " &
               "(10001, 'آموکسی سیلین', 2, 1, 10, 50), (10002, 'استامینوفن', 2, 1, 10, 30), (10003, 'ژلوفن', 2, 1, 0, 20);" &
               "INSERT INTO TblAnbarGardeshHeader (SanadID, AnbarID, AnbarIDDestination, FactorNo, FactorDate, GardeshType) VALUES (1, 1, 2, 1, '1403/01/10', 2);" &
               "INSERT INTO TblAnbarGardeshDetails (SanadId, KalaId, Tedad) VALUES (1, 10001, -10), (1, 10002, -11)")
    End Sub

    <TearDown>
    Public Sub Close()
        If Frm IsNot Nothing Then Frm.Close()
        Dialogs.Reset()
    End Sub

    ''' <summary>A request of store 2 for 40 of the first drug and 20 of the second; approved by user 1 when Approver is 1.</summary>
    Private Sub SeedRequest(Optional Approver As Integer = 0)
        Db.Sql("INSERT INTO TblAnbarDarkhastHeader (Datedarkhast, TimeSabt, UserId, UserIDTaeed, DateTaeed, TimeTaeed, AnbarId) VALUES " &
               "('1403/01/12', '09:30', 1, " & Approver & ", '', '', 2);" &
               "INSERT INTO TblAnbarDarkhastDetails (DarkhastId, KalaId, TedadDarkhast, BuilderFactoryID, UnitID, TedadTaeed) VALUES " &
               "(1, 10001, 40, 0, 1, 40), (1, 10002, 20, 0, 1, 20)")
    End Sub

    Private Sub Open()
        Frm = New ZenraTiaDrugs.FrmDarkhastKala()
        Frm.Show()
    End Sub

    Private Sub Click(Name As String)
        Ctl(Of Button)(Frm.AliToolbar1, Name).PerformClick()
    End Sub

    Private Sub AddLine(KalaId As Integer, Tedad As String)
        Frm.CmbKala.SelectedValue = KalaId
        Frm.txtTedad.Text = Tedad
        Frm.BtnAdd.PerformClick()
    End Sub

    ''' <summary>The rows of a query, fields joined by "/" and rows by " ".</summary>
    Private Function Rows(Sql As String) As String
        Return String.Join(" ", Db.Sql(Sql).Rows.Cast(Of DataRow)().Select(Function(R) String.Join("/", R.ItemArray)))
    End Function

    Private Function Lines() As String
        Return Rows("Select KalaId, TedadDarkhast, TedadTaeed From TblAnbarDarkhastDetails Order By KalaId")
    End Function

    <Test>
    Public Sub NewRequestFillsFromLowStockTakesLinesAndOkSavesThem()
        Open()
        Click("btnNewPaz")
        Frm.CmbAnbarId.SelectedIndex = 0
        Assert.That(Frm.CmbKala.Text, [Is].Empty)
        Dialogs.Answer(DialogResult.OK)
        Frm.BtnSaveHeader.PerformClick()
        Assert.That(Frm.Dgv.Rows.Cast(Of DataGridViewRow)().Select(Function(R) R.Cells("KalaId").Value), [Is].EqualTo({10001}))
        AddLine(10001, "7")
        AddLine(10003, "5")
        ' A quantity with no drug chosen after a line is added adds or changes no line.
        Frm.txtTedad.Text = "9"
        Frm.BtnAdd.PerformClick()
        Click("btnOk")
        Assert.That(Lines(), [Is].EqualTo("10001/7/7 10003/5/5"))
        Assert.That(Rows("Select DarkhastId, Datedarkhast, UserId, UserIDTaeed, AnbarId From TblAnbarDarkhastHeader"), [Is].EqualTo("1/1403/01/15/1/0/2"))
    End Sub

    <Test>
    Public Sub EditReplacesALineAndSavesApprovedQuantities()
        SeedRequest()
        Open()
        Click("btnEdit")
        AddLine(10002, "25")
        ' Typed into the approved quantity of the first line, then the user moves to the next line.
        Frm.Dgv.Rows.Cast(Of DataGridViewRow)().First(Function(R) R.Cells("KalaId").Value = 10001).Cells("TedadTaeed").Value = 35
        Frm.Dgv.CurrentCell = Frm.Dgv.Rows(1).Cells("TedadTaeed")
        Click("btnOk")
        Assert.That(Lines(), [Is].EqualTo("10001/40/35 10002/25/25"))
        Click("btnEdit")
        AddLine(10001, "7")
        Click("btnCancel")
        Click("btnEdit")
        Click("btnOk")
        Assert.That(Lines(), [Is].EqualTo("10001/40/35 10002/25/25"), "cancel drops the changed line")
    End Sub

    <Test>
    Public Sub LineWithoutItemOrQuantityAddsNothing()
        SeedRequest()
        Open()
        Click("btnEdit")
        ' No item first: under Mono, clearing a combo whose shared list sits on another row moves it back to the first item.
        AddLine(0, "5")
        AddLine(10003, "")
        Assert.That(Frm.Dgv.Rows.Count, [Is].EqualTo(2))
    End Sub

    <Test>
    Public Sub DeleteAfterOk()
        SeedRequest()
        Open()
        Dialogs.Answer(DialogResult.OK)
        Click("btnDelPaz")
        Assert.That(Rows("Select * From TblAnbarDarkhastHeader"), [Is].Empty)
    End Sub

    <Test>
    Public Sub ApproveStampsApproverDateAndTime()
        SeedRequest()
        Open()
        Dialogs.Answer(DialogResult.OK)
        Frm.BtnTaeed.PerformClick()
        Assert.That(Rows("Select UserIDTaeed, DateTaeed, TimeTaeed From TblAnbarDarkhastHeader"), Does.Match("^1/1403/01/15/\d\d:\d\d$"))
        Assert.That(Frm.CmbUserIDTaeed.SelectedValue, [Is].EqualTo(1))
    End Sub

    <Test>
    Public Sub PrintIsRefusedBeforeApproval()
        SeedRequest()
        Open()
        Dialogs.Answer(DialogResult.OK)
        Click("btnPrint")
        Assert.That(Dialogs.Shown, [Is].EqualTo({"تا زمانی که درخواستی تایید نشود؛ امکان پرینت ندارد"}))
    End Sub

    <Test>
    Public Sub ApprovedRequestPrintsIntoFrmPrint()
        SeedRequest(1)
        Open()
        Dim Rpt As Object = Nothing
        Dim Dt As DataTable = Nothing
        Dialogs.Handle(Sub(F)
                           Rpt = CType(F, ZenraTiaDrugs.FrmPrint).CrvAnbar.ReportSource
                           Dt = Rpt.DataSource
                           F.Close()
                       End Sub)
        Click("btnPrint")
        Assert.That(Rpt, [Is].TypeOf(Of ZenraTiaDrugs.RptDarkhastKala))
        Assert.That(Dt.Rows.Cast(Of DataRow)().Select(Function(R) R("SrvName") & "/" & R("TedadDarkhast") & "/" & R("UserTaeed") & "/" & R("Anbar")),
                    [Is].EquivalentTo({"آموکسی سیلین/40/admin/انبار داروخانه", "استامینوفن/20/admin/انبار داروخانه"}))
    End Sub

    <Test>
    Public Sub PermissionSlots14To16HideDeleteEditAndApprove()
        Dim Shown = Function() {Ctl(Of Button)(Frm.AliToolbar1, "btnDelPaz").Visible, Ctl(Of Button)(Frm.AliToolbar1, "btnEdit").Visible, Frm.BtnTaeed.Visible}
        Open()
        Assert.That(Shown(), [Is].EqualTo({True, True, True}))
        Frm.Close()
        Db.Sql("UPDATE TblUsers SET UsPermAnbar='0000000000000111' WHERE UserID=1")
        Open()
        Assert.That(Shown(), [Is].EqualTo({False, False, False}))
    End Sub
End Class
