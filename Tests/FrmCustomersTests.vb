''' <summary>The buyers, sellers and manufacturers form (FrmCustomers) as the main menu opens it.</summary>
<TestFixture>
Public Class FrmCustomersTests
    Private Frm As ZenraTiaDrugs.FrmCustomers

    <SetUp>
    Public Sub Open()
        Db.Fresh()
        Db.Sql("INSERT INTO TblAnbarCustomer (CustomerName, IsKharidar, IsForooshande, IsTahvilGirande, IsAnbarDar, IsBuilderFactory) VALUES ('Darou Pakhsh', 0, 1, 0, 0, 0)")
        Frm = New ZenraTiaDrugs.FrmCustomers()
        Frm.Show()
    End Sub

    <TearDown>
    Public Sub Close()
        Frm.Close()
        Dialogs.Reset()
    End Sub

    <Test>
    Public Sub AddAndChangeInTheGridThenOkSaves()
        Ctl(Of Button)(Frm.TorlaliaToolbar1, "btnEdit").PerformClick()
        GridInput.TypeIn(Frm.DgvCustomers, "CustTel", "021-555", 0)
        GridInput.TypeIn(Frm.DgvCustomers, "CustomerName", "Pars Darou")
        GridInput.TypeIn(Frm.DgvCustomers, "IsBuilderFactory", True, 1)
        Ctl(Of Button)(Frm.TorlaliaToolbar1, "btnOk").PerformClick()
        Dim Rows = Db.Sql("SELECT CustomerName, CustTel, IsForooshande, IsBuilderFactory FROM TblAnbarCustomer ORDER BY CustomerId").Rows
        Assert.That(Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray)), [Is].EqualTo({"Darou Pakhsh|021-555|True|False", "Pars Darou||False|True"}))
        Assert.That(Frm.TorlaliaToolbar1.ToolbarMode, [Is].EqualTo(BaseComponent.TorlaliaToolbar.Mode.Move))
    End Sub
End Class

''' <summary>
''' Typing into a grid cell as a user does: a new row is begun as the grid begins it (through its
''' binding manager: Mono's grid, entered on its new-row line, adds two rows), the cell is edited
''' in its editing control and the row is committed.
''' </summary>
Public Module GridInput
    ''' <summary>Types Value (for a list cell: the item's text) into column Col of row Row, or of a new row when Row is omitted.</summary>
    Public Sub TypeIn(Grid As DataGridView, Col As String, Value As Object, Optional Row As Integer = -1)
        Dim Manager = Grid.BindingContext(Grid.DataSource, Grid.DataMember)
        If Row < 0 Then Manager.AddNew() : Row = Manager.Position
        Grid.CurrentCell = Grid.Rows(Row).Cells(Col)
        Grid.BeginEdit(True)
        If TypeOf Grid.EditingControl Is ComboBox Then
            Dim Box = CType(Grid.EditingControl, ComboBox)
            Box.SelectedIndex = Box.FindStringExact(CStr(Value))
        ElseIf Grid.EditingControl IsNot Nothing Then
            Grid.EditingControl.Text = CStr(Value)
        Else
            Grid.CurrentCell.Value = Value
        End If
        Grid.EndEdit()
        Manager.EndCurrentEdit()
    End Sub
End Module
