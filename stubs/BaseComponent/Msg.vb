' Replacement for the Msg message box of the maker's BaseComponent control library (not to be had):
' a right-to-left modal dialog built in code. MsgType picks the buttons, MsgPicture the icon, and
' MsgResult tells which button was pressed. Buttons carry plain Text and DialogResult.

''' <summary>Right-to-left message dialog.</summary>
Public NotInheritable Class Msg

    ''' <summary>Buttons: OKCancel gives OK and Cancel, Question gives Yes and No, every other kind OK only.</summary>
    Public Enum MsgType
        OK
        OkOnly
        OKCancel
        Question
        Information
        Warning
        Exclamation
        Critical
    End Enum

    Public Enum MsgPicture
        None
        Information
        Info
        Warning
        Element
        Question
        [Error]
        Critical
    End Enum

    Public Enum MsgResult
        OK
        Cancel
        Yes
        No
    End Enum

    Private Sub New()
    End Sub

    ''' <summary>Shows <paramref name="text"/> modally and returns the button pressed.</summary>
    ''' <param name="sound">Accepted for the callers; this replacement plays no sound.</param>
    Public Shared Function Show(text As String, type As MsgType, caption As String,
                                Optional picture As MsgPicture = MsgPicture.None, Optional sound As Boolean = True) As MsgResult
        Dim Buttons As (Text As String, Result As DialogResult)()
        Select Case type
            Case MsgType.OKCancel : Buttons = {("تأیید", DialogResult.OK), ("انصراف", DialogResult.Cancel)}
            Case MsgType.Question : Buttons = {("بله", DialogResult.Yes), ("خیر", DialogResult.No)}
            Case Else : Buttons = {("تأیید", DialogResult.OK)}
        End Select

        Using F As New Form With {.Text = caption, .RightToLeft = RightToLeft.Yes, .RightToLeftLayout = True,
                                  .FormBorderStyle = FormBorderStyle.FixedDialog, .MaximizeBox = False, .MinimizeBox = False,
                                  .ShowInTaskbar = False, .StartPosition = FormStartPosition.CenterScreen, .Font = New Font("Tahoma", 9)}
            Dim X = 12
            Dim Icon = PictureIcon(picture)
            If Icon IsNot Nothing Then
                F.Controls.Add(New PictureBox With {.Image = Icon.ToBitmap(), .Size = New Size(32, 32), .Location = New Point(12, 12)})
                X = 56
            End If
            Dim TextSize = TextRenderer.MeasureText(text, F.Font, New Size(420, 0), TextFormatFlags.WordBreak)
            Dim L As New Label With {.Text = text, .Location = New Point(X, 12), .Size = TextSize + New Size(8, 4)}
            F.Controls.Add(L)

            Const BtnW = 84, BtnH = 28, Gap = 8
            Dim RowW = Buttons.Length * BtnW + (Buttons.Length - 1) * Gap
            Dim W = Math.Max(L.Right + 12, RowW + 24)
            Dim Y = Math.Max(L.Bottom, 44) + 16
            For I = 0 To Buttons.Length - 1
                Dim B As New Button With {.Text = Buttons(I).Text, .DialogResult = Buttons(I).Result,
                                          .Size = New Size(BtnW, BtnH), .Location = New Point((W - RowW) \ 2 + I * (BtnW + Gap), Y)}
                F.Controls.Add(B)
                If I = 0 Then F.AcceptButton = B
                If I = Buttons.Length - 1 Then F.CancelButton = B
            Next
            F.ClientSize = New Size(W, Y + BtnH + 12)

            Select Case F.ShowDialog()
                Case DialogResult.OK : Return MsgResult.OK
                Case DialogResult.Yes : Return MsgResult.Yes
                Case DialogResult.No : Return MsgResult.No
                Case Else ' closed from the title bar: the answer of the last (cancelling) button
                    Select Case type
                        Case MsgType.OKCancel : Return MsgResult.Cancel
                        Case MsgType.Question : Return MsgResult.No
                        Case Else : Return MsgResult.OK
                    End Select
            End Select
        End Using
    End Function

    Private Shared Function PictureIcon(picture As MsgPicture) As Icon
        Select Case picture
            Case MsgPicture.Information, MsgPicture.Info : Return SystemIcons.Information
            Case MsgPicture.Warning, MsgPicture.Element : Return SystemIcons.Warning
            Case MsgPicture.Question : Return SystemIcons.Question
            Case MsgPicture.Error, MsgPicture.Critical : Return SystemIcons.Error
            Case Else : Return Nothing
        End Select
    End Function
End Class
