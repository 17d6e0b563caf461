Namespace DsAnbarTableAdapters

    ''' <summary>
    ''' Fills DsAnbar's TblAnbarGardeshHeader with the vouchers of one GardeshType, in SanadID order.
    ''' </summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)>
    Public Class TblAnbarGardeshHeaderTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private ReadOnly _adapter As New SqlDataAdapter(New SqlCommand(
            "Select SanadID, CustomerID, FactorDate From TblAnbarGardeshHeader Where GardeshType=@GardeshType Order By SanadID"))

        ''' <summary>
        ''' The connection to read from; the program's connection string when none was set.
        ''' </summary>
        Friend Property Connection() As SqlConnection
            Get
                If _adapter.SelectCommand.Connection Is Nothing Then _adapter.SelectCommand.Connection = New SqlConnection(My.Settings.DandanpezeshkiConnectionString)
                Return _adapter.SelectCommand.Connection
            End Get
            Set(ByVal value As SqlConnection)
                _adapter.SelectCommand.Connection = value
            End Set
        End Property

        Public Property ClearBeforeFill() As Boolean = True

        ''' <summary>
        ''' Reads the rows first and adds them once the reader is closed: the table's events move the
        ''' form's bindings, whose handlers query the same connection.
        ''' </summary>
        Public Overridable Function Fill(ByVal dataTable As DsAnbar.TblAnbarGardeshHeaderDataTable, ByVal GardeshType As Integer) As Integer
            Dim Rows As New DataTable
            _adapter.SelectCommand.Connection = Connection
            _adapter.SelectCommand.Parameters.Clear()
            _adapter.SelectCommand.Parameters.AddWithValue("@GardeshType", GardeshType)
            _adapter.Fill(Rows)
            If ClearBeforeFill Then dataTable.Clear()
            dataTable.Merge(Rows)
            Return Rows.Rows.Count
        End Function
    End Class
End Namespace
