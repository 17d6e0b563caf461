' Loads customer rows into the grid through one shared adapter and table; Cancel discards unsaved
' edits, and OK writes them back before returning the toolbar to move mode.
Imports System.Data.SqlClient
Public Class FrmCustomers

#Region "Variables"
    Dim DtCustomers As New DataTable
    ''' <summary>
    ''' The command builder in OK generates its write commands from this single-table select.
    ''' </summary>
    Dim TaCustomers As SqlDataAdapter = New SqlDataAdapter("Select * from TblAnbarCustomer Order by CustomerName ", AnbarGlobalConnection.con)
#End Region

#Region "Form"
    Private Sub FrmCustomers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DtCustomers.Clear()
        TaCustomers.Fill(DtCustomers)
        DgvCustomers.DataSource = DtCustomers
        MonoGrid.BlankNewRow(DgvCustomers, TaCustomers)
    End Sub

    Private Sub TorlaliaToolbar1_BtnCancel_Click() Handles TorlaliaToolbar1.BtnCancel_Click
        ' This reverts rows in memory only; the database is untouched.
        DtCustomers.RejectChanges()
        TorlaliaToolbar1.ToolbarMode = BaseComponent.TorlaliaToolbar.Mode.Move
    End Sub

    Private Sub TorlaliaToolbar1_BtnEdit_Click() Handles TorlaliaToolbar1.BtnEdit_Click
        TorlaliaToolbar1.ToolbarMode = BaseComponent.TorlaliaToolbar.Mode.Edit
    End Sub

    Private Sub TorlaliaToolbar1_BtnOK_Click() Handles TorlaliaToolbar1.BtnOK_Click
        Try

            Dim CommandBuilder As New SqlCommandBuilder(TaCustomers)
            ' On failure the message is shown and the toolbar stays in edit mode.
            CommandBuilder.DataAdapter.Update(DtCustomers)
            TorlaliaToolbar1.ToolbarMode = BaseComponent.TorlaliaToolbar.Mode.Move

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region

End Class
