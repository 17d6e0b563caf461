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
        GridInput.AddRow(Frm.DgvCustomers, "CustomerName", "Pars Darou", "IsBuilderFactory", True)
        Ctl(Of Button)(Frm.TorlaliaToolbar1, "btnOk").PerformClick()
        Dim Rows = Db.Sql("SELECT CustomerName, CustTel, IsForooshande, IsBuilderFactory FROM TblAnbarCustomer ORDER BY CustomerId").Rows
        Assert.That(Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray)), [Is].EqualTo({"Darou Pakhsh|021-555|True|False", "Pars Darou|||True"}))
        Assert.That(Frm.TorlaliaToolbar1.ToolbarMode, [Is].EqualTo(BaseComponent.TorlaliaToolbar.Mode.Move))
    End Sub

    <Test>
    Public Sub CancelDropsTheGridsChangesBeforeTheNextOk()
        Ctl(Of Button)(Frm.TorlaliaToolbar1, "btnEdit").PerformClick()
        GridInput.TypeIn(Frm.DgvCustomers, "CustTel", "021-555", 0)
        Ctl(Of Button)(Frm.TorlaliaToolbar1, "btnCancel").PerformClick()
        Ctl(Of Button)(Frm.TorlaliaToolbar1, "btnEdit").PerformClick()
        GridInput.AddRow(Frm.DgvCustomers, "CustomerName", "Pars Darou")
        Ctl(Of Button)(Frm.TorlaliaToolbar1, "btnOk").PerformClick()
        Dim Rows = Db.Sql("SELECT CustomerName, CustTel FROM TblAnbarCustomer ORDER BY CustomerId").Rows
        Assert.That(Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray)), [Is].EqualTo({"Darou Pakhsh|", "Pars Darou|"}))
    End Sub

    <Test>
    Public Sub ChangeInTheCurrentRowThenAClickOnOkSaves()
        Dim Ok = Ctl(Of Button)(Frm.TorlaliaToolbar1, "btnOk")
        Ctl(Of Button)(Frm.TorlaliaToolbar1, "btnEdit").PerformClick()
        Frm.DgvCustomers.Focus()
        Frm.DgvCustomers.CurrentCell = Frm.DgvCustomers.Rows(0).Cells("CustomerName")
        Frm.DgvCustomers.BeginEdit(True)
        Frm.DgvCustomers.EditingControl.Text = "Darou Pakhsh Co"
        ' A click gives the button the focus before it clicks.
        Ok.Focus()
        Ok.PerformClick()
        Assert.That(Db.Sql("SELECT CustomerName FROM TblAnbarCustomer").Rows(0)(0), [Is].EqualTo("Darou Pakhsh Co"))
    End Sub
End Class

''' <summary>
''' Grid input as a user gives it: each value is typed into its cell through the cell's editing
''' control and committed.
''' </summary>
Public Module GridInput
    ''' <summary>Types the values (pairs of column name and value) into the grid's new row, its last.</summary>
    Public Sub AddRow(Grid As DataGridView, ParamArray ColumnValues() As Object)
        Dim Row = Grid.Rows.Count - 1
        For I = 0 To ColumnValues.Length - 1 Step 2
            TypeIn(Grid, CStr(ColumnValues(I)), ColumnValues(I + 1), Row)
        Next
    End Sub

    ''' <summary>Types Value into column Col of row Row and commits the row.</summary>
    Public Sub TypeIn(Grid As DataGridView, Col As String, Value As Object, Row As Integer)
        Grid.CurrentCell = Grid.Rows(Row).Cells(Col)
        Grid.BeginEdit(True)
        If Grid.EditingControl IsNot Nothing Then
            Grid.EditingControl.Text = CStr(Value)
        Else
            CType(Grid.CurrentCell, IDataGridViewEditingCell).EditingCellFormattedValue = Value
        End If
        Grid.EndEdit()
        Grid.BindingContext(Grid.DataSource, Grid.DataMember).EndCurrentEdit()
    End Sub
End Module
