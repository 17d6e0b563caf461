''' <summary>
''' Mends for Mono's DataGridView, whose combo columns fail where .NET's work. They act only on
''' Mono.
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
End Module
