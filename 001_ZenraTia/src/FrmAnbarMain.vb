''' <summary>
''' Main menu form whose picture-box buttons open the other screens. When the form is shown, it
''' points the shared AnbarGlobalConnection.con at ConStr (only if that connection is closed) and
''' opens it. It then gives every button its index-0 image and hides the buttons whose UserPermAnbar
''' check returns False. Each button shows image 1 of its ImageList while hovered and image 0
''' otherwise. A click opens a modal form and disposes it once that form returns, while closing this
''' form closes the shared connection. ConStr has to be set before the form is shown, because Shown
''' reads it; the other three properties copy each assigned value into My.Settings.
''' </summary>
Public Class FrmAnbarMain

    Private _ConStr As String
    ''' <summary>
    ''' Shown reads this only when the shared connection is closed, so assigning it after the form
    ''' is shown, or while the connection is open, has no effect.
    ''' </summary>
    Public Property ConStr() As String
        Get
            Return _ConStr
        End Get
        Set(ByVal value As String)
            _ConStr = value
        End Set
    End Property

    Private _DateNow As String
    Public Property DateNow() As String
        Get
            Return _DateNow
        End Get
        Set(ByVal value As String)
            _DateNow = value
            ' The value is also written to My.Settings so that code reading the setting sees it,
            ' but the getter still returns only the field; a value placed straight into
            ' My.Settings is not read back here.
            My.Settings.DateNow = value

        End Set
    End Property

    Private _ActiveUserId As Integer
    Public Property ActiveUserId() As Integer
        Get
            Return _ActiveUserId
        End Get
        Set(ByVal value As Integer)
            _ActiveUserId = value
            ' The same mirroring as DateNow: the field and My.Settings.ActiveUserID are both set
            ' on each assignment.
            My.Settings.ActiveUserID = value

        End Set
    End Property

    Private _AnbarMarkaziisActive As Boolean
    Public Property AnbarMarkaziIsActive() As Boolean
        Get
            Return _AnbarMarkaziisActive
        End Get
        Set(ByVal value As Boolean)
            _AnbarMarkaziisActive = value
            ' Kept in step with My.Settings.AnbarMarkaziIsActive in the same way as the two
            ' properties above.
            My.Settings.AnbarMarkaziIsActive = value
        End Set
    End Property

    Private Sub FrmAnbarMain_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' This closes the connection shared through AnbarGlobalConnection, so any other code using
        ' con after this form closes finds it closed.
        AnbarGlobalConnection.con.Close()
    End Sub

    Private Sub FrmAnbarMain_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' An already open connection keeps its current connection string, because ConStr is
        ' applied only when the state is Closed.
        If AnbarGlobalConnection.con.State = ConnectionState.Closed Then
            AnbarGlobalConnection.con.ConnectionString = ConStr
        End If
        ' The connection is opened after the string is set, so ConStr must hold a usable string on
        ' the first show.
        AnbarGlobalConnection.OpenConnection()
        ' In each ImageList, index 0 is the idle image and index 1 the hover image, so every list
        ' needs at least two images or Item throws here or on hover.
        PictureBoxVorood.Image = ImageListVorood.Images.Item(0)
        PictureBoxKhorooj.Image = ImageListKorooj.Images.Item(0)
        PictureBoxCustomers.Image = ImageListCust.Images.Item(0)
        PictureBoxExit.Image = ImageListExit.Images.Item(0)
        PictureBoxDefKala.Image = ImageListKala.Images.Item(0)
        PictureBoxReport.Image = ImageListReport.Images.Item(0)
        Dim UsersClass As New Dac_Users
        ' Each number passed to UserPermAnbar gates one button. A False result hides that button,
        ' and any other result leaves it visible; the Exit button is never gated.
        If UsersClass.UserPermAnbar(1) = False Then
            PictureBoxVorood.Visible = False
        End If
        If UsersClass.UserPermAnbar(5) = False Then
            PictureBoxKhorooj.Visible = False
        End If
        If UsersClass.UserPermAnbar(9) = False Then
            PictureBoxReport.Visible = False
        End If
        If UsersClass.UserPermAnbar(12) = False Then
            PictureBoxCustomers.Visible = False
        End If
        If UsersClass.UserPermAnbar(13) = False Then
            PictureBoxDefKala.Visible = False
        End If

    End Sub

    Private Sub PictureBoxVorood_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxVorood.Click

        ' The same dialog form serves both buttons. GardeshType must be set before ShowDialog, and
        ' here it is VoroodKala, while the Khorooj button uses KhoroojKala.
        Dim FrmVorood As New FrmSabtGardeshAnbar
        FrmVorood.GardeshType = FrmSabtGardeshAnbar.GardeshType_.VoroodKala
        FrmVorood.ShowDialog()
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here
        ' after the modal call returns.
        FrmVorood.Dispose()

    End Sub
    Private Sub PictureBoxVorood_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxVorood.MouseEnter
        ' The hover image is set on enter and restored on leave; a button hidden in Shown raises
        ' neither event.
        PictureBoxVorood.Image = ImageListVorood.Images.Item(1)
    End Sub

    Private Sub PictureBoxVorood_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxVorood.MouseLeave
        PictureBoxVorood.Image = ImageListVorood.Images.Item(0)
    End Sub

    Private Sub PictureBoxKhorooj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxKhorooj.Click

        Dim FrmKhorooj As New FrmSabtGardeshAnbar
        FrmKhorooj.GardeshType = FrmSabtGardeshAnbar.GardeshType_.KhoroojKala
        FrmKhorooj.ShowDialog()
        FrmKhorooj.Dispose()

    End Sub

    Private Sub PictureBoxKhorooj_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxKhorooj.MouseEnter
        PictureBoxKhorooj.Image = ImageListKorooj.Images.Item(1)
    End Sub

    Private Sub PictureBoxKhorooj_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxKhorooj.MouseLeave
        PictureBoxKhorooj.Image = ImageListKorooj.Images.Item(0)
    End Sub

    Private Sub PictureBoxExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxExit.Click
        ' Close raises FormClosing, which closes the shared connection.
        Me.Close()
    End Sub

    Private Sub PictureBoxExit_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxExit.MouseEnter
        PictureBoxExit.Image = ImageListExit.Images.Item(1)
    End Sub

    Private Sub PictureBoxExit_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxExit.MouseLeave
        PictureBoxExit.Image = ImageListExit.Images.Item(0)
    End Sub

    Private Sub PictureBoxDefKala_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxDefKala.Click
        ' This opens modally and is then disposed, like the other buttons.
        Dim Frm As New FrmDarkhastKala
        Frm.ShowDialog()
        Frm.Dispose()
    End Sub

    Private Sub PictureBoxDefKala_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxDefKala.MouseEnter
        PictureBoxDefKala.Image = ImageListKala.Images.Item(1)
    End Sub
    Private Sub PictureBoxDefKala_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxDefKala.MouseLeave
        PictureBoxDefKala.Image = ImageListKala.Images.Item(0)
    End Sub


    Private Sub PictureBoxCustomers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxCustomers.Click
        Dim Frm As New FrmCustomers
        Frm.ShowDialog()
        Frm.Dispose()
    End Sub

    Private Sub PictureBoxCustomers_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxCustomers.MouseEnter
        PictureBoxCustomers.Image = ImageListCust.Images.Item(1)
    End Sub
    Private Sub PictureBoxCustomers_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxCustomers.MouseLeave
        PictureBoxCustomers.Image = ImageListCust.Images.Item(0)
    End Sub

    Private Sub PictureBoxReport_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxReport.MouseEnter
        PictureBoxReport.Image = ImageListReport.Images.Item(1)
    End Sub
    Private Sub PictureBoxReport_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxReport.MouseLeave
        PictureBoxReport.Image = ImageListReport.Images.Item(0)
    End Sub


    Private Sub PictureBoxReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxReport.Click
        Dim Frm As New FrmReport
        Frm.ShowDialog()
        Frm.Dispose()
    End Sub
End Class
