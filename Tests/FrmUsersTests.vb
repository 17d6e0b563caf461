''' <summary>
''' The users of the program and their permission flags (FrmUsers).
''' </summary>
<TestFixture>
Public Class FrmUsersTests
    ''' <summary>
    ''' Frm stays Nothing until a test calls Open, which is why Close checks it first.
    ''' </summary>
    Private Frm As ZenraTiaDrugs.FrmUsers

    <SetUp>
    Public Sub Seed()
        Db.Fresh()
        ' The seeded user 2 has only the last of 20 permission characters set and Manager 0. User
        ' 1 comes from Db.Fresh, as DeleteAfterYes shows.
        Db.Sql("INSERT INTO TblUsers (UserID, UserName, PassWord, Name, UsPerm, Manager, UsPermAnbar) VALUES (2, 'ali', '1', 'علی', '00000000000000000001', 0, '')")
    End Sub

    <TearDown>
    Public Sub Close()
        If Frm IsNot Nothing Then Frm.Close()
        Dialogs.Reset()
    End Sub

    Private Sub Open()
        Frm = New ZenraTiaDrugs.FrmUsers()
        Frm.Show()
    End Sub

    Private Sub Click(Name As String)
        Ctl(Of Button)(Frm.AliToolbar1, Name).PerformClick()
    End Sub

    Private Function User(Id As Integer) As String
        Return String.Join("/", Db.Sql("Select UserName, PassWord, Name, UsPerm, Manager From TblUsers Where UserID=" & Id).Rows(0).ItemArray)
    End Function

    <Test>
    Public Sub AddUserWithPermissionsFromTheCheckBoxes()
        Open()
        Click("btnNewPaz")
        ' The proposed ID is 3, one above the highest existing user, 2.
        Assert.That(Frm.txtUserID.Text, [Is].EqualTo("3"))
        Frm.txtName.Text = "رضا"
        Frm.txtUserName.Text = "reza"
        Frm.txtPassWord.Text = "secret"
        Frm.CheckBox1.Checked = True
        Frm.CheckBox14.Checked = True
        Frm.CheckBox16.Checked = True
        Click("btnOk")
        ' CheckBox1 sets Manager to True. CheckBox14 sets the 20th permission character, as the
        ' seeded user shows, so CheckBox16 accounts for the 18th.
        Assert.That(User(3), [Is].EqualTo("reza/secret/رضا/00000000000000000101/True"))
        ' The grid lists user 1, ali and the new user.
        Assert.That(Frm.DGVUsers.Rows.Count, [Is].EqualTo(3))
    End Sub

    <Test>
    Public Sub EditUser()
        Open()
        ' Nlast moves to the last record, user 2.
        Ctl(Of Button)(Frm.AliToolbar1, "Nlast").PerformClick()
        Assert.That(Frm.CheckBox14.Checked, [Is].True)
        Click("btnEdit")
        Frm.txtName.Text = "علی رضایی"
        Frm.CheckBox14.Checked = False
        Frm.CheckBox21.Checked = True
        Click("btnOk")
        ' Clearing CheckBox14 empties the 20th character, and CheckBox21 sets the 13th.
        Assert.That(User(2), [Is].EqualTo("ali/1/علی رضایی/00000000000010000000/False"))
    End Sub

    <Test>
    Public Sub DeleteAfterYes()
        Open()
        Ctl(Of Button)(Frm.AliToolbar1, "Nlast").PerformClick()
        Dialogs.Answer(DialogResult.Yes)
        Click("btnDelPaz")
        Assert.That(Db.Sql("Select UserID From TblUsers").Rows.Cast(Of DataRow)().Select(Function(R) R(0)), [Is].EqualTo({1}))
        ' The grid drops to the one user left.
        Assert.That(Frm.DGVUsers.Rows.Count, [Is].EqualTo(1))
    End Sub
End Class
