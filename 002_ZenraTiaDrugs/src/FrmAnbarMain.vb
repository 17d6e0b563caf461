' Main menu form for the warehouse section. On load it points a shared connection at ConStr and
' hands that connection to a BDAL instance. Once shown, it hides buttons according to
' Dac_Users.UserPermAnbar checks, and it closes itself when check 17 fails. Each button opens a
' child form modally and disposes it afterwards. Three properties also copy their values into
' My.Settings. ConStr must be set before the form loads.
Imports BaseComponent

Public Class FrmAnbarMain
    Private _MarkazName As String
    Private _DateNow As String
    Private _ActiveUserId As Integer

    Public Property ConStr As String
    ''' <summary>
    ''' The setter also writes My.Settings.MarkazName. The getter reads only the field, so it
    ''' returns Nothing until the property is set, even if settings already hold a value.
    ''' </summary>
    Public Property MarkazName As String
        Set(value As String)
            _MarkazName = value
            My.Settings.MarkazName = value
        End Set
        Get
            Return _MarkazName
        End Get
    End Property
    ''' <summary>
    ''' Same pattern as MarkazName, backed by My.Settings.DateNow.
    ''' </summary>
    Public Property DateNow As String
        Set(value As String)
            _DateNow = value
            My.Settings.DateNow = value
        End Set
        Get
            Return _DateNow
        End Get
    End Property

    ''' <summary>
    ''' Same pattern, backed by My.Settings.ActiveUserID.
    ''' </summary>
    Public Property ActiveUserId As Integer
        Set(value As Integer)
            _ActiveUserId = value
            My.Settings.ActiveUserID = value
        End Set
        Get
            Return _ActiveUserId
        End Get
    End Property

    ''' <summary>
    ''' Gets its BaseConnection in the Load handler, so it has no connection before the form loads.
    ''' </summary>
    Dim Bdal As New BDAL
    ''' <summary>
    ''' Closes the shared AnbarGlobalConnection.con, so other code using that connection loses it
    ''' when this form closes, including when the Shown handler closes the form.
    ''' </summary>
    Private Sub FrmAnbarMain_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        AnbarGlobalConnection.con.Close()
    End Sub

    ''' <summary>
    ''' Runs after Load, so the connection is already set up when the checks are made. Each failed
    ''' check hides one button; buttons without a check stay visible.
    ''' </summary>
    Private Sub FrmAnbarMain_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Dim u = New Dac_Users()
        If u.UserPermAnbar(1) = False Then
            Me.BtnVorood.Visible = False
        End If
        If u.UserPermAnbar(5) = False Then
            Me.BtnKhorooj.Visible = False
        End If
        If u.UserPermAnbar(9) = False Then
            Me.BtnReport.Visible = False
        End If
        If u.UserPermAnbar(12) = False Then
            Me.BtnCustomers.Visible = False
        End If
        If u.UserPermAnbar(13) = False Then
            Me.BtnDarkhastKala.Visible = False
        End If
        ' Checked last, so the other buttons are already hidden when the warning appears. Closing
        ' here still fires FormClosing and closes the shared connection.
        If u.UserPermAnbar(17) = False Then
            Msg.Show("کاربر گرامی! به انبار مرکزی دسترسی ندارید", Msg.MsgType.Warning, "شرکت نمونه", Msg.MsgPicture.None, True)
            Me.Close()
        End If
    End Sub

    Private Sub FrmAnbarMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection string is replaced only while the connection is closed. If it is already
        ' open, its existing string stays and ConStr is ignored.
        If AnbarGlobalConnection.con.State = ConnectionState.Closed Then
            AnbarGlobalConnection.con.ConnectionString = ConStr
            AnbarGlobalConnection.OpenConnection()
        End If
        Bdal.BaseConnection = AnbarGlobalConnection.con
    End Sub

    Private Sub PictureBoxVorood_Click(sender As Object, e As EventArgs) Handles BtnVorood.Click
        ' ShowDialog blocks until the child closes. A form shown with ShowDialog is not disposed
        ' on close, so Dispose releases it here. The other button handlers follow the same
        ' pattern.
        Dim VorForm As New FrmSabtGardeshAnbar()
        VorForm.GardeshType = FrmSabtGardeshAnbar.GardeshType_.VoroodKala
        VorForm.ShowDialog()
        VorForm.Dispose()
    End Sub
    Private Sub PictureBoxKhorooj_Click(sender As Object, e As EventArgs) Handles BtnKhorooj.Click
        ' Opens the same form as the entry button and differs only in GardeshType.
        Dim KhForm As New FrmSabtGardeshAnbar()
        KhForm.GardeshType = FrmSabtGardeshAnbar.GardeshType_.KhoroojKala
        KhForm.ShowDialog()
        KhForm.Dispose()
    End Sub
    Private Sub PictureBoxDefKala_Click(sender As Object, e As EventArgs) Handles BtnDefKala.Click
        Dim DefForm As New FrmSrvDrugs()
        DefForm.ShowDialog()
        DefForm.Dispose()
    End Sub
    Private Sub PictureBoxCustomers_Click(sender As Object, e As EventArgs) Handles BtnCustomers.Click
        Dim NewForm As New FrmCustomers()
        NewForm.ShowDialog()
        NewForm.Dispose()
    End Sub
    Private Sub PictureBoxReport_Click(sender As Object, e As EventArgs) Handles BtnReport.Click
        Dim RepForm As New FrmReport()
        RepForm.ShowDialog()
        RepForm.Dispose()
    End Sub
    Private Sub PictureBoxUsers_Click(sender As Object, e As EventArgs) Handles BtnUsers.Click
        Dim UserForm As New FrmUsers()
        UserForm.ShowDialog()
        UserForm.Dispose()
    End Sub
    Private Sub BtnAnbarDef_Click(sender As Object, e As EventArgs) Handles BtnAnbarDef.Click
        Dim AnbarForm As New FrmKala()
        AnbarForm.ShowDialog()
        AnbarForm.Dispose()
    End Sub
    Private Sub BtnPartAnbar_Click(sender As Object, e As EventArgs) Handles BtnPartAnbar.Click
        Dim PartAnbarForm As New FrmPartAnbar()
        PartAnbarForm.ShowDialog()
        PartAnbarForm.Dispose()
    End Sub
    Private Sub BtnExit_Click(sender As Object, e As EventArgs) Handles BtnExit.Click
        ' Triggers FormClosing, which closes the shared connection.
        Me.Close()
    End Sub
    Private Sub BtnBasicInfo_Click(sender As Object, e As EventArgs) Handles BtnBasicInfo.Click
        Dim frm = New frmBaseInformation()
        frm.ShowDialog()
        frm.Dispose()
    End Sub
    Private Sub BtnSettings_Click(sender As Object, e As EventArgs) Handles BtnSettings.Click
        Dim ss = New FrmAnbarSetting()
        ss.ShowDialog()
        ss.Dispose()
    End Sub

    Private Sub BtnDarkhastKala_Click(sender As Object, e As EventArgs) Handles BtnDarkhastKala.Click
        Dim d = New FrmDarkhastKala()
        d.ShowDialog()
        d.Dispose()
    End Sub
End Class
