''' <summary>
''' Answers the modal dialogs a job opens (Msg.Show, MsgBox, a form shown with ShowDialog), as a
''' user would: each queued handler takes the next new modal form, from a timer that ticks inside
''' the dialog's own message loop.
''' </summary>
Public Module Dialogs
    Private ReadOnly Pending As New Queue(Of Action(Of Form))
    Private ReadOnly Seen As New HashSet(Of Form)
    Private WithEvents Tick As Timer
    ''' <summary>Texts of the dialogs answered so far.</summary>
    Public ReadOnly Shown As New List(Of String)

    ''' <summary>Queues a handler for the next modal form that opens.</summary>
    Public Sub Handle(ByVal Act As Action(Of Form))
        If Tick Is Nothing Then Tick = New Timer With {.Interval = 30}
        For Each F As Form In Application.OpenForms
            Seen.Add(F)
        Next
        Pending.Enqueue(Act)
        Tick.Start()
    End Sub

    ''' <summary>Queues clicking the button that gives Result on the next dialog.</summary>
    Public Sub Answer(ByVal Result As DialogResult)
        Handle(Sub(F) AllControls(F).OfType(Of Button)().First(Function(B) B.DialogResult = Result OrElse B.Text.Replace("&", "") = Result.ToString()).PerformClick())
    End Sub

    Public Function AllControls(ByVal Parent As Control) As IEnumerable(Of Control)
        Return Parent.Controls.Cast(Of Control)().SelectMany(Function(C) {C}.Concat(AllControls(C)))
    End Function

    ''' <summary>Forgets handlers no dialog took.</summary>
    Public Sub Reset()
        Pending.Clear()
        Shown.Clear()
        If Tick IsNot Nothing Then Tick.Stop()
    End Sub

    Private Sub Tick_Tick(sender As Object, e As EventArgs) Handles Tick.Tick
        If Pending.Count = 0 Then Tick.Stop() : Return
        For Each F As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If F.Visible AndAlso F.Modal AndAlso Seen.Add(F) Then
                ' Mono's MessageBox (MsgBox) draws its text itself, from its field msgbox_text.
                Dim Text = F.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                Shown.Add(If(Text IsNot Nothing, CStr(Text.GetValue(F)), String.Join(" ", AllControls(F).Where(Function(C) TypeOf C Is Label).Select(Function(C) C.Text))))
                Pending.Dequeue()(F)
                Return
            End If
        Next
    End Sub
End Module
