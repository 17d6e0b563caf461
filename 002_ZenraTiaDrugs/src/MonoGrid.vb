''' <summary>
''' Mends for Mono's DataGridView, whose combo columns and new row fail where .NET's work. They act
''' only on Mono.
''' </summary>
Friend Module MonoGrid
    Private ReadOnly OnMono As Boolean = Type.GetType("Mono.Runtime") IsNot Nothing

    ''' <summary>
    ''' Mono's combo cell shows the stored value instead of its DisplayMember, parses the chosen name
    ''' as the value and opens its list on the first item; its column's list reaches only the rows
    ''' made after it is set. The grids' combo columns get a cell that does what .NET's does. Call
    ''' before the grid gets its rows.
    ''' </summary>
    Public Sub NamedCombos(ByVal ParamArray Grids() As DataGridView)
        If Not OnMono Then Exit Sub
        For Each Col In Grids.SelectMany(Function(G) G.Columns.OfType(Of DataGridViewComboBoxColumn)())
            Col.CellTemplate = New NamedComboCell With {.DataSource = Col.DataSource, .DisplayMember = Col.DisplayMember, .ValueMember = Col.ValueMember}
        Next
    End Sub

    ''' <summary>A combo cell that shows and takes the names of its column's list.</summary>
    Private Class NamedComboCell
        Inherits DataGridViewComboBoxCell

        Private ReadOnly Property Col As DataGridViewComboBoxColumn
            Get
                Return TryCast(OwningColumn, DataGridViewComboBoxColumn)
            End Get
        End Property

        ''' <summary>The item of the column's list whose Member is Value, or Nothing.</summary>
        Private Function Find(ByVal Member As String, ByVal Value As Object) As DataRowView
            If Col Is Nothing OrElse Col.DataSource Is Nothing OrElse Value Is Nothing OrElse IsDBNull(Value) Then Return Nothing
            Return CType(ListBindingHelper.GetList(Col.DataSource), IList).Cast(Of DataRowView)().FirstOrDefault(Function(R) CStr(R(Member)) = CStr(Value))
        End Function

        Protected Overrides Function GetFormattedValue(ByVal Value As Object, ByVal RowIndex As Integer, ByRef CellStyle As DataGridViewCellStyle, ByVal ValueTypeConverter As ComponentModel.TypeConverter, ByVal FormattedValueTypeConverter As ComponentModel.TypeConverter, ByVal Context As DataGridViewDataErrorContexts) As Object
            Dim Item = Find(Col?.ValueMember, Value)
            If Item IsNot Nothing Then Return CStr(Item(Col.DisplayMember))
            Return MyBase.GetFormattedValue(Value, RowIndex, CellStyle, ValueTypeConverter, FormattedValueTypeConverter, Context)
        End Function

        Public Overrides Function ParseFormattedValue(ByVal FormattedValue As Object, ByVal CellStyle As DataGridViewCellStyle, ByVal FormattedValueTypeConverter As ComponentModel.TypeConverter, ByVal ValueTypeConverter As ComponentModel.TypeConverter) As Object
            If CStr(FormattedValue) = "" Then Return DBNull.Value
            Dim Item = Find(Col?.DisplayMember, FormattedValue)
            If Item IsNot Nothing Then Return Item(Col.ValueMember)
            Return MyBase.ParseFormattedValue(FormattedValue, CellStyle, FormattedValueTypeConverter, ValueTypeConverter)
        End Function

        Public Overrides Sub InitializeEditingControl(ByVal RowIndex As Integer, ByVal InitialFormattedValue As Object, ByVal CellStyle As DataGridViewCellStyle)
            MyBase.InitializeEditingControl(RowIndex, InitialFormattedValue, CellStyle)
            Dim Combo = CType(DataGridView.EditingControl, ComboBox)
            Combo.SelectedIndex = Combo.FindStringExact(CStr(InitialFormattedValue))
        End Sub
    End Class

    ''' <summary>
    ''' Mono's grid can't add a row to its table through its new row: entering it adds two or three
    ''' blank rows, and a cell typed into it throws when left. On Mono the grid has no new row and its
    ''' table ends with a blank row instead: a value typed into it makes it a row of the table and
    ''' another blank row follows. Rows left blank are not saved by Adapter. Call after each fill.
    ''' </summary>
    Public Sub BlankNewRow(ByVal Grid As DataGridView, ByVal Adapter As SqlDataAdapter)
        If Not OnMono Then Exit Sub
        Grid.AllowUserToAddRows = False
        ' Removing first keeps the handlers single when the form fills again.
        RemoveHandler Grid.CellValueChanged, AddressOf AddBlankRow
        AddHandler Grid.CellValueChanged, AddressOf AddBlankRow
        RemoveHandler Adapter.RowUpdating, AddressOf SkipBlankRow
        AddHandler Adapter.RowUpdating, AddressOf SkipBlankRow
        RemoveHandler Grid.ControlRemoved, AddressOf TakeFocusBack
        AddHandler Grid.ControlRemoved, AddressOf TakeFocusBack
        RemoveHandler Grid.Leave, AddressOf EndRowEdit
        AddHandler Grid.Leave, AddressOf EndRowEdit
        Dim View = CType(Grid.DataSource, DataTable).DefaultView
        RemoveHandler View.ListChanged, AddressOf PutBlankRowBack
        AddHandler View.ListChanged, AddressOf PutBlankRowBack
        AddBlankRow(View.Table)
    End Sub

    ''' <summary>
    ''' Esc in a cell makes Mono's grid remove the editing box that has the keyboard, and no key
    ''' reaches the form after it: the grid takes the keyboard back.
    ''' </summary>
    Private Sub TakeFocusBack(ByVal sender As Object, ByVal e As ControlEventArgs)
        If e.Control.Focused Then CType(sender, Control).Focus()
    End Sub

    ''' <summary>
    ''' .NET's grid ends the current row's edit when it loses the focus, so the toolbar's OK saves the
    ''' row; Mono's commits the cell but leaves the row in edit, and the adapter doesn't see it.
    ''' </summary>
    Private Sub EndRowEdit(ByVal sender As Object, ByVal e As EventArgs)
        Dim Grid = CType(sender, DataGridView)
        Grid.BindingContext(Grid.DataSource, Grid.DataMember).EndCurrentEdit()
    End Sub

    Private Sub AddBlankRow(ByVal sender As Object, ByVal e As EventArgs)
        AddBlankRow(CType(CType(sender, DataGridView).DataSource, DataTable))
    End Sub

    ''' <summary>The Delete key takes the blank row away too: another takes its place.</summary>
    Private Sub PutBlankRowBack(ByVal sender As Object, ByVal e As ComponentModel.ListChangedEventArgs)
        If e.ListChangedType = ComponentModel.ListChangedType.ItemDeleted Then AddBlankRow(CType(sender, DataView).Table)
    End Sub

    ''' <summary>Adds a blank row when the last row of the table is not blank.</summary>
    Private Sub AddBlankRow(ByVal Table As DataTable)
        Dim View = Table.DefaultView
        If View.Count = 0 OrElse Not IsBlank(View(View.Count - 1).Row) Then Table.Rows.Add(Table.NewRow())
    End Sub

    Private Sub SkipBlankRow(ByVal sender As Object, ByVal e As SqlRowUpdatingEventArgs)
        If e.StatementType = StatementType.Insert AndAlso IsBlank(e.Row) Then e.Status = UpdateStatus.SkipCurrentRow
    End Sub

    ''' <summary>True when every column of the row holds its default, as a new row does.</summary>
    Private Function IsBlank(ByVal Row As DataRow) As Boolean
        Return Row.Table.Columns.Cast(Of DataColumn)().All(Function(C) Row(C).Equals(C.DefaultValue))
    End Function
End Module
