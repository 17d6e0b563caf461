' Handles the item lines of a stock-movement document on this form, along with its search and
' renumbering tools. Picking an item in CmbKala or CmbKalaID calls txtTedad_Enter, which reads the
' central-warehouse stock into txtTedad.Tag and suggests a unit price. BtnAdd_Click then checks
' the quantity against that Tag and puts the line into DtGardeshDetails. Adding or removing lines
' runs CalcFactorSum, which hands off to txtTakhfif_Leave to produce the final total, so both
' totals stay in step with the grid.
Imports System.Runtime.InteropServices.Marshal
Imports InitOra
Imports BaseComponent
Imports System.Data.OleDb

Partial Public Class FrmSabtGardeshAnbar
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' For documents that are not VoroodKala, checks an edited quantity against central-warehouse
    ''' stock. Edits in column 3 are skipped. The alarm check only runs after the stock check
    ''' passes. It warns only when an alarm quantity is set (non-zero) and stock has fallen to it or
    ''' below.
    ''' </summary>
    Private Sub DgvDetails_CellEndEdit(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DgvDetails.CellEndEdit
        If GardeshType = GardeshType_.VoroodKala Or e.ColumnIndex = 3 Then Exit Sub
        Dim dr As DataGridViewRow = DgvDetails.CurrentRow
        Dim Tedad As Decimal = dr.Cells("Tedad").Value
        Dim KalaCode As Integer = dr.Cells("KalaID").Value
        Dim MovjoodiAnbar As Decimal = ClsTools.GetMovjoodi(KalaCode, AnbarMarkaziID)
        If MovjoodiAnbar < Tedad Then
            MsgBox("موجودی انبار کمتر از تعداد انتخاب شده است" & vbNewLine & "تعداد اقلام موجود برابر   " & MovjoodiAnbar)
            Exit Sub
        End If
        Dim AlarmTedad As Decimal = ClsTools.GetAlarmTedad(KalaCode)
        If AlarmTedad <> 0 AndAlso AlarmTedad >= MovjoodiAnbar Then MsgBox("تعداد کالای موجود در انبار از حداقل کمتر شده است، نیاز به خرید کالا دارد!!!!")
    End Sub


    ''' <summary>
    ''' The button toggles. With no filter active it builds one from the filled-in boxes, joining
    ''' them with And, and relabels itself. With a filter active it removes the filter and restores
    ''' its label. If every box is empty, only the label changes.
    ''' </summary>
    Private Sub BtnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSearch.Click
        If TblAnbarGardeshHeaderBindingSource.Filter = String.Empty Then
            BtnSearch.Text = "نمایش همه"
            Dim Filter As String = ""
            If txtSanandNoSearch.Text <> "" Then Filter = "SanadID=" & Val(txtSanandNoSearch.Text)
            If txtFactorDateStSearch.Text <> "" Then
                If Filter = "" Then
                    ' Dates are compared as text with inclusive bounds, so documents on the start
                    ' or end date are included.
                    Filter = "FactorDate>='" & txtFactorDateStSearch.Text & "'"
                Else
                    Filter &= " And FactorDate>='" & txtFactorDateStSearch.Text & "'"
                End If
            End If
            If txtFactorDateEndSearch.Text <> "" Then
                If Filter = "" Then
                    Filter = "FactorDate<='" & txtFactorDateEndSearch.Text & "'"
                Else
                    Filter &= " And FactorDate<='" & txtFactorDateEndSearch.Text & "'"
                End If
            End If


            ' A SelectedValue of 0 means no customer was chosen, so no customer condition is
            ' added.
            If CmbCustomerSearch.SelectedValue <> 0 Then Filter = IIf(Filter = "", " CustomerId=" & Val(CmbCustomerSearch.SelectedValue), Filter & " And CustomerId=" & Val(CmbCustomerSearch.SelectedValue))

            ' Mono keeps the position when a filter leaves fewer rows, past the rows found; .NET moves to one
            ' of them. From the first row Mono shows the first one found.
            If Filter <> String.Empty Then TblAnbarGardeshHeaderBindingSource.MoveFirst()
            If Filter <> String.Empty Then TblAnbarGardeshHeaderBindingSource.Filter = Filter
        Else
            BtnSearch.Text = "جستجو"
            TblAnbarGardeshHeaderBindingSource.RemoveFilter()
        End If
    End Sub


    ''' <summary>
    ''' Leaving the item or the quantity at zero sends focus to the discount box and adds nothing.
    ''' </summary>
    Private Sub BtnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAdd.Click
        If Val(CmbKala.SelectedValue) = 0 OrElse Val(txtTedad.Text) = 0 Then
            txtTakhfif.Select()
            Exit Sub
        End If
        ' txtTedad.Tag holds the stock that txtTedad_Enter stored for the selected item. For
        ' KhoroojKala documents, a quantity larger than that stock is refused.
        If Val(txtTedad.Text) > Val(txtTedad.Tag) And GardeshType = GardeshType_.KhoroojKala Then
            Msg.Show("تعداد درخواستی در انبار موجود نمی باشد" & vbNewLine & "موحودی فعلی انبار مرکزی: " & vbNewLine & Val(txtTedad.Tag), Msg.MsgType.Ok, "خطایابی آروین", Msg.MsgPicture.Warning, True)
            Exit Sub
        End If
        Dim NewRow As DataRow
        NewRow = DtGardeshDetails.NewRow
        NewRow("SanadId") = Val(txtSanadID.Text)
        NewRow("BuilderFactoryId") = Val(CmbBuilderFactoryId.SelectedValue)
        NewRow("GheymatVahed") = Val(txtGheymatVahed.Text)
        NewRow("tedad") = Val(txtTedad.Text)
        NewRow("GheymatKol") = Val(txtGheymatKol.Text)
        NewRow("KalaId") = Val(CmbKala.SelectedValue)
        NewRow("UnitId") = Val(CmbUnitID.SelectedValue)
        NewRow("ExpireDate") = txtExpireDate.Text
        Dim Flag As Boolean = False
        ' Any existing grid line for the same item is deleted first, so adding an item again
        ' replaces its line. The rows are copied with ToList before the loop, so deleting during
        ' the loop does not change the collection being walked.
        For Each dg As DataGridViewRow In DgvDetails.Rows.Cast(Of DataGridViewRow).ToList()
            If Val(dg.Cells("KalaId").Value) = Val(CmbKala.SelectedValue) Then
                CType(dg.DataBoundItem, DataRowView).Delete()
            End If
        Next

        ' Adding the row and each earlier deletion (through RowsRemoved) both recalculate the
        ' totals.
        DtGardeshDetails.Rows.Add(NewRow)
        CalcFactorSum()
        txtTedad.Text = 0
        txtGheymatKol.Text = 0
        txtGheymatVahed.Text = 0
        CmbKala.SelectedValue = 0
        CmbBuilderFactoryId.SelectedValue = 0
        txtExpireDate.Text = ""
        CmbKalaID.Select()
    End Sub

    ''' <summary>
    ''' Sums the GheymatKol of every grid row into txtJameAvalie, then recomputes the final total
    ''' from it.
    ''' </summary>
    Private Sub CalcFactorSum()
        txtJameAvalie.Text = 0
        For Each dr As DataGridViewRow In DgvDetails.Rows
            txtJameAvalie.Text = Val(txtJameAvalie.Text) + Val(dr.Cells("GheymatKol").Value.ToString)
        Next
        txtTakhfif_Leave(txtTakhfif, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Skipped for VoroodKala documents and when no item is chosen. The stock is stored in Tag for
    ''' the check in BtnAdd_Click. The unit price then comes from one of two sources. When the
    ''' AvgPrice setting is on, it is the average price over detail rows with a positive quantity,
    ''' plus the sale percentage. Otherwise it is the unit price the item had on its
    ''' highest-numbered document.
    ''' </summary>
    Private Sub txtTedad_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTedad.Enter
        If Val(CmbKala.SelectedValue) = 0 Or GardeshType = GardeshType_.VoroodKala Then Exit Sub
        Dim Tedad As Decimal = Val(txtTedad.Text)
        Dim ID As Integer = Val(CmbKala.SelectedValue)
        Dim MovjoodiAnbar As Decimal = ClsTools.GetMovjoodi(ID, AnbarMarkaziID)
        txtTedad.ToolTipText = "موجودی فعلی : " & MovjoodiAnbar
        Label15.Text = "نام دارو" & "    موجودی فعلی:" & MovjoodiAnbar
        txtTedad.Tag = MovjoodiAnbar

        Dim PercentAddForSale As Decimal
        Bdal.DLookField("TblAnbarSettings", "PercentAddForSale", PercentAddForSale, 0, "")
        Dim AvgPrice As Boolean

        Bdal.DLookField("TblAnbarSettings", "AvgPrice", AvgPrice, 0, "")
        If AvgPrice Then

            Dim GheymatKol As Decimal
            Bdal.DSum("TblAnbarGardeshDetails", "GheymatKol", GheymatKol, 0, "KalaId=" & Val(CmbKalaID.Text) & " And tedad>0")
            Dim TediadKol As Decimal
            Bdal.DSum("TblAnbarGardeshDetails", "tedad", TediadKol, 0, "KalaId=" & Val(CmbKalaID.Text) & " And tedad>0")

            ' With no positive-quantity history, the price box is left as it was.
            If TediadKol = 0 Or GheymatKol = 0 Then Exit Sub

            ' The average is rounded to a whole number: 1050 over 4 units gives 262.5, which rounds
            ' to 262. With PercentAddForSale 10 the unit price becomes round(262 +
            ' 26.2) = 288.
            GheymatKol = Math.Abs(Math.Round(GheymatKol / TediadKol, 0))

            If PercentAddForSale <> 0 Then
                txtGheymatVahed.Text = Math.Round(GheymatKol + GheymatKol * PercentAddForSale / 100, 0)
            Else
                txtGheymatVahed.Text = Math.Round(GheymatKol, 0)
            End If
        Else
            Dim LastSanadID As Integer
            Bdal.DMax("ViewAnbarGardesh", "SanadID", LastSanadID, 0, " KalaId=" & Val(CmbKala.SelectedValue))
            Bdal.DLookField("ViewAnbarGardesh", "GheymatVahed", txtGheymatVahed.Text, 0, " SanadId=" & LastSanadID & " And KalaId=" & Val(CmbKala.SelectedValue))
        End If
    End Sub


    ''' <summary>
    ''' Runs only for VoroodKala documents, the case txtTedad_Enter skips, so entries still show
    ''' current stock but store no Tag and suggest no price.
    ''' </summary>
    Private Sub txtTedad_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTedad.Leave
        If GardeshType <> GardeshType_.VoroodKala OrElse Val(CmbKala.SelectedValue) = 0 Then Exit Sub
        Dim Tedad As Decimal = Val(txtTedad.Text)
        Dim ID As Integer = Val(CmbKala.SelectedValue)

        Dim MovjoodiAnbar As Decimal = ClsTools.GetMovjoodi(ID, AnbarMarkaziID)

        txtTedad.ToolTipText = "موجودی فعلی : " & MovjoodiAnbar
        Label15.Text = "نام دارو" & "    موجودی فعلی:" & MovjoodiAnbar

    End Sub

    Private Sub txtGheymatKol_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGheymatKol.Enter
        ' The quantity's absolute value is used, so a quantity of -3 at a unit price of 288 gives
        ' 864, the same as 3.
        txtGheymatKol.Text = Val(txtGheymatVahed.Text) * Math.Abs(Val(txtTedad.Text))
    End Sub

    ''' <summary>
    ''' Runs on both a new data source and row removal, so the totals follow deletions as well as a
    ''' reload.
    ''' </summary>
    Private Sub DgvDetails_DataSourceChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DgvDetails.DataSourceChanged, DgvDetails.RowsRemoved
        CalcFactorSum()
    End Sub

    ''' <summary>
    ''' Shared by the discount, tax and returns boxes. For example, a subtotal of 1000 with discount
    ''' 50, tax 90 and returns 40 gives 1000 - 50 + 90 - 40 = 1000.
    ''' </summary>
    Private Sub txtTakhfif_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTakhfif.Leave, txtMaliat.Leave, txtMarjooee.Leave
        txtFactorSum.Text = Val(txtJameAvalie.Text) - Val(txtTakhfif.Text) + Val(txtMaliat.Text) - Val(txtMarjooee.Text)
    End Sub

    Private Sub CmbKala_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmbKala.Leave
    End Sub


    ''' <summary>
    ''' Shows or hides the print panel on each press.
    ''' </summary>
    Private Sub TorlaliaToolbar1_BtnPrint_Click() Handles TorlaliaToolbar1.BtnPrinting_Click
        PanelPrint.Visible = Not PanelPrint.Visible
    End Sub


    ''' <summary>
    ''' Only in Add mode with an item chosen, the unit is read from TblAnbarKala for that item.
    ''' </summary>
    Private Sub CmbUnitID_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmbUnitID.Enter
        If TorlaliaToolbar1.ToolbarMode = TorlaliaToolbar.Mode.Add Then
            If Val(CmbKala.SelectedValue) > 0 Then
                Bdal.DLookField("TblAnbarKala", "DrugUnitShomareshID", CmbUnitID.SelectedValue, 0, " KAlaId=" & Val(CmbKala.SelectedValue))
            End If
        End If

    End Sub

    ''' <summary>
    ''' Function keys and Escape call the same handlers as the toolbar buttons.
    ''' </summary>
    Private Sub FrmSabtGardeshAnbar_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                TorlaliaToolbar1_BtnCancel_Click()
            Case Keys.F2
                TorlaliaToolbar1_BtnOK_Click()
            Case Keys.F6
                TorlaliaToolbar1_BtnAdd_Click()
            Case Keys.F7
                TorlaliaToolbar1_BtnEdit_Click()
            Case Keys.F8
                TorlaliaToolbar1_BtnDel_Click()
        End Select
    End Sub

    ''' <summary>
    ''' Having a handler keeps the grid from showing its default error dialog for bad cell values.
    ''' </summary>
    Private Sub DgvDetails_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DgvDetails.DataError
        e.Cancel = True
    End Sub

    ''' <summary>
    ''' Moves focus straight to the quantity once an item code has been chosen.
    ''' </summary>
    Private Sub CmbKalaID_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmbKalaID.Leave
        If Val(sender.SelectedValue) > 0 Then txtTedad.Select()
    End Sub



    ''' <summary>
    ''' While the list is being bound, SelectedValue is still the row object, so the handler waits
    ''' until it holds an ID. It then refreshes stock and price as if the quantity box were entered,
    ''' and reads the unit from tblServices.
    ''' </summary>
    Private Sub CmbKala_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmbKala.SelectedValueChanged
        If TypeOf CmbKala.SelectedValue Is DataRowView Then Exit Sub
        txtTedad_Enter(txtTedad, EventArgs.Empty)
        Bdal.DLookField("tblServices", "DrugUnitShomareshID", CmbUnitID.SelectedValue, 0, " SrvId=" & Val(CmbKala.SelectedValue))

    End Sub


    ''' <summary>
    ''' Renumbers every document in FactorDate order, with SanadID breaking ties, in both the header
    ''' and detail tables. Documents first get 500000, 500001 and so on, then 499999 is subtracted,
    ''' giving 1, 2, 3 and so on. The large offset keeps the temporary numbers from clashing with
    ''' existing ones while they are reassigned, as long as existing numbers are below 500000.
    ''' </summary>
    Private Sub BtnSortAsnad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSortAsnad.Click
        Bdal.RunUpdateQuery(" DECLARE Insert_cursor CURSOR FOR    SELECT SanadID " & _
    " FROM  dbo.TblAnbarGardeshHeader  Order By FactorDate,SanadID;     OPEN Insert_cursor   " & _
    " declare @SanadID as int,@Cnt as int; " & _
    " FETCH NEXT FROM Insert_cursor" & _
    "     INTO @SanadID " & _
    " Set @Cnt=500000   " & _
    " WHILE @@FETCH_STATUS = 0   " & _
    " BEGIN   " & _
    "	update dbo.TblAnbarGardeshHeader Set SanadId=@cnt Where SanadID=@SanadID " & _
    "	update dbo.TblAnbarGardeshDetails Set SanadId=@cnt  Where SanadID=@SanadID " & _
    "	Set @Cnt=@Cnt+1   " & _
    " FETCH NEXT FROM Insert_cursor     " & _
    " INTO @SanadID" & _
    " END   " & _
    " CLOSE Insert_cursor;  " & _
    " DEALLOCATE Insert_cursor;   " & _
    "	update dbo.TblAnbarGardeshHeader Set SanadId=SanadID-499999  " & _
    "	update dbo.TblAnbarGardeshDetails Set SanadId=SanadID-499999  " & _
    "")
    End Sub

    ''' <summary>
    ''' Draws a 1-based row number for each grid row. It is placed 40 pixels in from the form's
    ''' width, measured from the row's left edge.
    ''' </summary>
    Private Sub DgvDetails_RowPostPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles DgvDetails.RowPostPaint
        Using b As SolidBrush = New SolidBrush(DgvDetails.RowHeadersDefaultCellStyle.ForeColor)
            e.Graphics.DrawString((e.RowIndex + 1).ToString(), DgvDetails.DefaultCellStyle.Font, b, e.RowBounds.Location.X + Me.Size.Width - 40, e.RowBounds.Location.Y)
        End Using
    End Sub

    ''' <summary>
    ''' Loads the items of warehouse sections, limited to the chosen section unless the value is 0,
    ''' sorted by name. The list is shared by the name combo and the code combo, and both are then
    ''' reset to no selection.
    ''' </summary>
    Private Sub CmbAnbarFilter_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmbAnbarFilter.SelectedValueChanged
        If TypeOf CmbAnbarFilter.SelectedValue Is DataRowView Then Exit Sub
        Dim dt As New DataTable
        Bdal.RunSelectQuery("select SrvId As KalaID,Srvname as KalaName From TblServices inner join TblSection on TblServices.SectionId=TblSection.SecId where TblSection.AnbarSec='true' " & IIf(Val(CmbAnbarFilter.SelectedValue) = 0, "", " and TblSection.SecId=" & Val(CmbAnbarFilter.SelectedValue)) & " Order By Srvname", dt)
        CmbKala.DataSource = dt
        CmbKalaID.DataSource = dt
        CmbKala.SelectedValue = 0
        CmbKalaID.SelectedValue = 0
    End Sub

    Private Sub DgvDetails_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DgvDetails.CellContentClick

    End Sub
End Class
