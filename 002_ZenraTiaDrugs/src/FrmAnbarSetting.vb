''' <summary>
''' Shows the settings kept in TblAnbarSettings and writes edits back to that table. Load sets the
''' connection, reads the table and fills the text boxes, check boxes and price radio buttons. The
''' toolbar switches between Move and Edit modes. OK saves every control in one UPDATE and closes
''' the form, and Cancel reruns Load to restore the stored values.
''' </summary>
Public Class FrmAnbarSetting

    Dim DtSett As New DataTable
    Dim BdalObj As New BDAL

    Private Sub FrmAnbarSetting_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        BdalObj.BaseConnection = AnbarGlobalConnection.con
        ' Rows from an earlier read, such as one made on Cancel, are removed before the table is
        ' filled again.
        DtSett.Clear()
        BdalObj.RunSelectQuery("Select * from TblAnbarSettings", DtSett)
        ' Only the first row is read, and this indexer throws if the table has no rows.
        With DtSett.Rows(0)
            txtAnbarName.Text = .Item("AnbarName").ToString
            txtAnbarTel.Text = .Item("AnbarTel").ToString
            txtAnbarMobile.Text = .Item("AnbarMobile").ToString
            txtAnbarFax.Text = .Item("AnbarFax").ToString
            txtAnbarAddress.Text = .Item("AnbarAddress").ToString
            txtPercent.Text = .Item("PercentAddForSale").ToString
            ' Flags are stored as the text "True" or "False", which CBool converts back to a
            ' Boolean.
            ChkWithoutPrice.Checked = CBool(.Item("WithOutPrice").ToString)
            ChkDontShowCntOnUnit.Checked = CBool(.Item("DontShowCntOnUnit").ToString)
            ChkDontShowCodeAmval.Checked = CBool(.Item("DontShowCodeAmval").ToString)
            ChkPrintCodeAndNameInAnbar.Checked = CBool(.Item("PrintCodeAndNameInAnbar").ToString)
            RbAvgPrice.Checked = CBool(.Item("AvgPrice").ToString)
            RbLastPrice.Checked = CBool(.Item("LastPrice").ToString)
        End With
    End Sub

    Private Sub TorlaliaToolbar1_BtnCancel_Click() Handles TorlaliaToolbar1.BtnCancel_Click
        ' The stored settings are shown again, so the next OK doesn't write the cancelled ones.
        FrmAnbarSetting_Load(Me, EventArgs.Empty)
        TorlaliaToolbar1.ToolbarMode = BaseComponent.TorlaliaToolbar.Mode.Move
    End Sub

    Private Sub TorlaliaToolbar1_BtnEdit_Click() Handles TorlaliaToolbar1.BtnEdit_Click
        TorlaliaToolbar1.ToolbarMode = BaseComponent.TorlaliaToolbar.Mode.Edit
    End Sub

    Private Sub TorlaliaToolbar1_BtnOK_Click() Handles TorlaliaToolbar1.BtnOK_Click
        Try
            ' Single quotes are doubled so text such as it's stays inside its literal. Val turns
            ' "12.5%" into 12.5 and empty text into 0. The Checked values are concatenated as True
            ' or False, matching what Load reads. With no WHERE clause, every row is set.
            BdalObj.RunUpdateQuery(" Update TblAnbarSettings Set AnbarName='" & Replace(txtAnbarName.Text, "'", "''") & "',AnbarTel='" & Replace(txtAnbarTel.Text, "'", "''") & "',AnbarMobile='" & Replace(txtAnbarMobile.Text, "'", "''") & "',AnbarFax='" & Replace(txtAnbarFax.Text, "'", "''") & "',AnbarAddress='" & Replace(txtAnbarAddress.Text, "'", "''") & "',PercentAddForSale=" & Val(txtPercent.Text) & ",WithOutPrice='" & ChkWithoutPrice.Checked & "',DontShowCodeAmval='" & ChkDontShowCodeAmval.Checked & "',DontShowCntOnUnit='" & ChkDontShowCntOnUnit.Checked & "',PrintCodeAndNameInAnbar='" & ChkPrintCodeAndNameInAnbar.Checked & "',AvgPrice='" & RbAvgPrice.Checked & "', LastPrice='" & RbLastPrice.Checked & "'")
            TorlaliaToolbar1.ToolbarMode = BaseComponent.TorlaliaToolbar.Mode.Move
            Me.Close()
        Catch ex As Exception
            ' After a failure the form stays open in Edit mode, so the values can be corrected and
            ' OK pressed again.
            BaseComponent.Msg.Show("در زمان ثبت خطای زیر رخداده است" & vbCrLf & ex.Message, BaseComponent.Msg.MsgType.Exclamation, "سامانه انبارداری", BaseComponent.Msg.MsgPicture.Element, True)
            Exit Sub
        End Try
    End Sub

End Class
