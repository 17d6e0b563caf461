' Fills a grid-bound table from TblPartAnbar, and toolbar buttons switch to edit mode and then
' either discard the table's pending changes or save them through the same adapter.
Imports System.Data.SqlClient
Imports Msg = BaseComponent.Msg
Public Class FrmPartAnbar
    Dim TaPartAnbar As New SqlDataAdapter("Select * from TblPartAnbar", AnbarGlobalConnection.con)
    Dim DtPartAnbar As New DataTable
    Private Sub FrmAnbar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TaPartAnbar.Fill(DtPartAnbar)
        DgvPartAnbar.DataSource = DtPartAnbar
        MonoGrid.BlankNewRow(DgvPartAnbar, TaPartAnbar)
    End Sub

    Private Sub TorlaliaToolbar1_BtnCancel_Click() Handles TorlaliaToolbar1.BtnCancel_Click
        ' Undoes edits and deletes, and drops added rows, since the last fill or successful save.
        DtPartAnbar.RejectChanges()
        TorlaliaToolbar1.ToolbarMode = BaseComponent.TorlaliaToolbar.Mode.Move
    End Sub

    Private Sub TorlaliaToolbar1_BtnEdit_Click() Handles TorlaliaToolbar1.BtnEdit_Click
        TorlaliaToolbar1.ToolbarMode = BaseComponent.TorlaliaToolbar.Mode.Edit
    End Sub

    Private Sub TorlaliaToolbar1_BtnOK_Click() Handles TorlaliaToolbar1.BtnOK_Click
        Try
            ' The builder derives insert, update and delete commands from the select query, which
            ' Update needs.
            Dim CB As New SqlCommandBuilder(TaPartAnbar)
            CB.DataAdapter.Update(DtPartAnbar)
            TorlaliaToolbar1.ToolbarMode = BaseComponent.TorlaliaToolbar.Mode.Move
        Catch ex As Exception
            ' On error the toolbar mode is left unchanged and the pending rows stay unsaved.
            Msg.Show(ex.Message, BaseComponent.Msg.MsgType.information, "شرکت نمونه", BaseComponent.Msg.MsgPicture.Information, True)
        End Try

    End Sub


End Class
