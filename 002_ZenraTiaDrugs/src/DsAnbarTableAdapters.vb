Namespace DsAnbarTableAdapters

    ''' <summary>
    ''' Fills DsAnbar's TblAnbarGardeshHeader with the vouchers of one GardeshType, in SanadID order.
    ''' </summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)>
    Public Class TblAnbarGardeshHeaderTableAdapter
        Inherits TableAdapterBase

        ''' <summary>
        ''' Reads the rows first and adds them once the reader is closed: the table's events move the
        ''' form's bindings, whose handlers query the same connection.
        ''' </summary>
        Public Overridable Function Fill(ByVal dataTable As DsAnbar.TblAnbarGardeshHeaderDataTable, ByVal GardeshType As Integer) As Integer
            Dim Rows As New DataTable
            Call New SqlDataAdapter(Command("Select SanadID, CustomerID, FactorDate From TblAnbarGardeshHeader Where GardeshType=@GardeshType Order By SanadID",
                                            "@GardeshType", GardeshType)).Fill(Rows)
            If ClearBeforeFill Then dataTable.Clear()
            dataTable.Merge(Rows)
            Return Rows.Rows.Count
        End Function
    End Class
End Namespace
