' Prints the document whose SanadID is typed in txtSanadID. It loads the header row and the detail
' rows into two DataTables and picks one of three report classes. It binds the details to the
' report's first subreport and the header to the main report, then shows the report in a modal
' FrmPrint. BtnPrintA4 and BtnPrintA5 share one handler.
Partial Public Class FrmSabtGardeshAnbar
    Inherits System.Windows.Forms.Form


    Private Sub BtnPrintA5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrintA4.Click, BtnPrintA5.Click
        Dim dtA As New DataTable
        Dim dtB As New DataTable
        Dim Fr As FrmPrint
        Dim Adapter As SqlClient.SqlDataAdapter
        Dim Rpt
        ' Val turns empty or non-numeric text into 0, so the query then asks for SanadID 0. The
        ' left join keeps the header row even when no customer matches, leaving CustomerName null.
        Adapter = New SqlClient.SqlDataAdapter("SELECT     dbo.TblAnbarGardeshHeader.SanadID, dbo.TblAnbarGardeshHeader.FactorNo, dbo.TblAnbarGardeshHeader.FactorDate,  dbo.TblAnbarCustomer.CustomerName, dbo.TblAnbarGardeshHeader.GardeshType, dbo.TblAnbarGardeshHeader.Takhfif,   dbo.TblAnbarGardeshHeader.Maliat, dbo.TblAnbarGardeshHeader.FactorSum, dbo.TblAnbarGardeshHeader.Comments  FROM         dbo.TblAnbarGardeshHeader left Outer JOIN  dbo.TblAnbarCustomer ON dbo.TblAnbarGardeshHeader.CustomerID = dbo.TblAnbarCustomer.CustomerId  Where dbo.TblAnbarGardeshHeader.SanadID=" & Val(txtSanadID.Text), AnbarGlobalConnection.con)
        Adapter.Fill(dtA)

        ' Both branches alias the item column as KalaName, so the report field is the same whether
        ' or not Acc_ID is prefixed.
        Adapter = New SqlClient.SqlDataAdapter(" SELECT    " & IIf(PrintCodeAndNameInAnbar, " cast(dbo.TblAnbarKala.Acc_ID as varchar(10)) + ' - ' + dbo.TblAnbarKala.KalaName As KalaName", "dbo.TblAnbarKala.KalaName") & ", dbo.TblAnbarGardeshDetails.Tedad, dbo.TblAnbarGardeshDetails.GheymatVahed, " & _
                                               " dbo.TblAnbarGardeshDetails.GheymatKol, dbo.TblAnbarGardeshDetails.SanadId,dbo.TblAnbarKala.KalaID, dbo.TblAnbarInfoBasic.[Desc] AS UnitName " & _
                                               " FROM         dbo.TblAnbarInfoBasic RIGHT OUTER JOIN " & _
                                               "                   dbo.TblAnbarGardeshDetails ON dbo.TblAnbarInfoBasic.Id = dbo.TblAnbarGardeshDetails.UnitId LEFT OUTER JOIN " & _
                                               "                   dbo.TblAnbarKala ON dbo.TblAnbarGardeshDetails.KalaId = dbo.TblAnbarKala.KalaId  " & _
                                               " Where dbo.TblAnbarGardeshDetails.SanadID=" & Val(txtSanadID.Text), AnbarGlobalConnection.con)
        Adapter.Fill(dtB)

        ' WithOutPrice overrides the button choice. Otherwise only a sender named BtnPrintA5 gets
        ' the A5 layout.
        If WithOutPrice Then
            Rpt = New RptFactorWithoutPrice
        ElseIf sender.name = "BtnPrintA5" Then
            Rpt = New RptFactorA5
        Else
            Rpt = New RptFactor
        End If

        ' Rpt is untyped, so these calls are late-bound.
        Rpt.Subreports(0).SetDataSource(dtB)
        Rpt.SetDataSource(dtA)
        Dim Copy As String

        ' An error while setting MarkazName is swallowed, and printing goes on without it.
        Try
            Copy = My.Settings.MarkazName
            If Copy = "" Then Copy = "مرکز درمانی نمونه "
            Rpt.SetParameterValue("MarkazName", Copy)
        Catch ex As Exception

        End Try

        Fr = New FrmPrint
        Fr.CrvAnbar.ReportSource = Rpt
        ' ShowDialog blocks until the viewer closes, so the report is closed and disposed only
        ' after viewing.
        Fr.ShowDialog()
        Fr.Dispose()
        Rpt.Close()
        Rpt.Dispose()

    End Sub

    Enum GardeshType_ As Integer
        VoroodKala = 1
        KhoroojKala = 2
    End Enum

End Class
