Imports Valrador

' The login window's jobs, each through frmLogin's own handlers on a started install.
<Collection("Program")>
Public Class LoginTests
    ' A company made and its first start done (the machine recorded, the trial begun).
    Private Sub Installed()
        FreshCompany()
        ' The codes are set in the start database before the first window opens, so that start
        ' runs for this company. Clearing Messages leaves each test only its own prompts.
        getSQLResultStart("Update tblUser set SoftCode='Soft1',YearCode='2026'")
        StartLogin().Close()
        Messages.Clear()
    End Sub

    Private Function StartLogin() As frmLogin
        ' Cleared so each window starts with no main window marked shown. A new frmLogin is made
        ' each time, not the default instance, so every call gets a fresh window.
        MdiShow = False
        Dim f As New frmLogin
        f.Show()
        Return f
    End Function

    ' Types the user and password and clicks Login; True when the main window opened.
    Private Function LogIn(f As frmLogin, user As String, pass As String) As Boolean
        Dim opened As Boolean
        ' opened is set only inside this hook, which also closes the main window it catches, so
        ' the result stays False when the login is refused.
        WhenShown(Of MDIForm)(Sub(m)
                                  opened = True
                                  m.Close()
                              End Sub)
        f.txtUserName.Text = user
        f.txtPassword.Text = pass
        f.cmdLogin.PerformClick()
        ForgetPending()
        Return opened
    End Function

    <Fact>
    Public Sub WrongUserOrPasswordIsRefusedAndHighSecurityPasswordLogsIn()
        Installed()
        Dim f = StartLogin()
        ' Four tries on one window, in order: an unknown user, an empty password, a wrong
        ' password, then the high security password admin2. That last one logs in, sets
        ' SecurityAlert to Yes and writes exactly one tblUserLog row.
        Assert.False(LogIn(f, "Nobody", "admin"))
        Assert.Equal("Invalid User Name", LastMessage())
        Assert.False(LogIn(f, "Admin", ""))
        Assert.Equal("Please enter password.", LastMessage())
        Assert.False(LogIn(f, "Admin", "wrong"))
        Assert.Equal("Invalid Password", LastMessage())
        Assert.True(LogIn(f, "Admin", "admin2"), String.Join("|", Messages))
        Assert.Equal("Yes", SecurityAlert)
        Assert.Equal(1, getSQLResultStart("Select * from tblUserLog").Rows.Count)
    End Sub

    <Fact>
    Public Sub UnregisteredSoftCodeAndMissingDatabaseAreRefused()
        Installed()
        Dim f = StartLogin()
        ' Soft2 is not the registered soft code. With Soft1 restored, year 2027 has no database
        ' file, since the install made Soft1 2026.
        f.txtSoftCode.Text = "Soft2"
        Assert.False(LogIn(f, "Admin", "admin"))
        Assert.Equal("Soft Code is not Registered.", LastMessage())
        f.txtSoftCode.Text = "Soft1"
        f.txtYearCode.Text = "2027"
        Assert.False(LogIn(f, "Admin", "admin"))
        Assert.Equal("Database file does not exist.", LastMessage())
    End Sub

    <Fact>
    Public Sub SavedPasswordAndLastUserComeBackAtNextStart()
        Installed()
        ' A second user, Clerk, plus LoginStatus 'Last User'. After a login with Save Password
        ' ticked, the next window fills in Clerk and c1 and keeps the box ticked.
        getSQLResultStart("Insert into tblUserMaster (UserId,UserName,Category,Password1,Password2,LockingDate) values ('U0000002','Clerk','User','c1','c2','31-Dec-2099')")
        getSQLResultStart("Update tblUser set LoginStatus='Last User'")
        Dim f = StartLogin()
        f.ChkSavePassword.Checked = True
        Assert.True(LogIn(f, "Clerk", "c1"))
        Dim again = StartLogin()
        Assert.Equal("Clerk", again.txtUserName.Text)
        Assert.Equal("c1", again.txtPassword.Text)
        Assert.True(again.ChkSavePassword.Checked)
    End Sub

    <Fact>
    Public Sub TrialRules()
        Installed()
        ' Within the trial the login is open and the days left are counted.
        Assert.False(StartLogin().Panel1.Visible)
        Assert.Equal(15L, ExpiryDays)
        ' Past the validity date: the expired panel with Activate, and the lock recorded.
        getSQLResultStart("Update tblUser set VDate='" & Format(Today.AddDays(-1), "dd-MMM-yy") & "'")
        Dim f = StartLogin()
        Assert.True(f.Panel1.Visible)
        Assert.True(f.cmdActivate.Visible)
        Assert.Equal("Y", getSQLResultStart("Select Lock from tblUser").Rows(0)(0))
        ' A clock set before the activation date.
        getSQLResultStart("Update tblUser set Lock='T',ADate='" & Format(Today.AddDays(3), "dd-MMM-yy") & "',VDate='" & Format(Today.AddDays(10), "dd-MMM-yy") & "'")
        f = StartLogin()
        Assert.True(f.Panel1.Visible)
        Assert.EndsWith("(101)", f.lblMsg.Text)
    End Sub

    <Fact>
    Public Sub ExpiredTrialDoesNotLogInFromThePasswordField()
        Installed()
        getSQLResultStart("Update tblUser set VDate='" & Format(Today.AddDays(-1), "dd-MMM-yy") & "'")
        Dim f = StartLogin()
        Dim opened As Boolean
        WhenShown(Of MDIForm)(Sub(m)
                                  opened = True
                                  m.Close()
                              End Sub)
        f.txtUserName.Text = "Admin"
        f.txtPassword.Text = "admin"
        ' Enter in the password box is raised through its handler by name. On an expired trial it
        ' opens no main window and writes no log row.
        Invoke(f, "txtPassword_KeyDown", f.txtPassword, New KeyEventArgs(Keys.Enter))
        ForgetPending()
        Assert.False(opened)
        Assert.Equal(0, getSQLResultStart("Select * from tblUserLog").Rows.Count)
    End Sub

    <Fact>
    Public Sub ActivationIsRefusedAndRegisterLaterReturnsToTheLogin()
        Installed()
        Dim f = DefaultForm(Of frmLogin)()
        f.Show()
        ' The activation window types a key and tries Register Now, which is refused with
        ' LicenceServer.Refusal, then clicks Register Later. Back on the login, Opacity is 1.0 and
        ' RNo stays empty.
        WhenShown(Of frmActivation)(Sub(a)
                                         a.txtSerialKey.Text = "ABCD-1234"
                                         a.cmdRegisteredNow.PerformClick()
                                         a.cmdRegisteredLater.PerformClick()
                                     End Sub)
        f.cmdRegisteredNow.PerformClick()
        Assert.Equal(LicenceServer.Refusal, LastMessage())
        Assert.Equal(1.0, f.Opacity)
        Assert.Equal("", getSQLResultStart("Select RNo from tblUser").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub RegisteredSoftwareShowsSettingsWithoutKeyFields()
        Installed()
        ' With RNo set, the login button reads Settings and the activation window hides both the
        ' key box and Register Now.
        getSQLResultStart("Update tblUser set RNo='R-100'")
        Dim f = DefaultForm(Of frmLogin)()
        f.Show()
        Assert.Equal("Settings", f.cmdRegisteredNow.Text)
        Dim keyShown As Boolean = True
        WhenShown(Of frmActivation)(Sub(a)
                                         keyShown = a.txtSerialKey.Visible Or a.cmdRegisteredNow.Visible
                                         a.Close()
                                     End Sub)
        f.cmdRegisteredNow.PerformClick()
        Assert.False(keyShown)
        ' The default activation instance is disposed so later tests start from a new one.
        DefaultForm(Of frmActivation)().Dispose()
    End Sub

    <Fact>
    Public Sub ForgotPasswordSetsANewPasswordWithTheHighSecurityPassword()
        Installed()
        Dim f = StartLogin()
        ' The first Change uses a wrong high security password and gives the first message. The
        ' second, with admin2, sets new1, which then logs in.
        WhenShown(Of frmForgotPassword)(Sub(p)
                                             p.txtUserName.Text = "Admin"
                                             p.txtHighSecurity.Text = "wrong"
                                             p.txtNewPassword.Text = "new1"
                                             p.cmdChange.PerformClick()
                                             p.txtHighSecurity.Text = "admin2"
                                             p.cmdChange.PerformClick()
                                         End Sub)
        Invoke(f, "lblForgotPassword_Click", f, EventArgs.Empty)
        Assert.Equal("Invalid User Name or High Security Password", Messages(0))
        Assert.True(LogIn(f, "Admin", "new1"))
    End Sub

    <Fact>
    Public Sub ExitAsksFirstWhenTheSettingSaysSo()
        Installed()
        ' With ExitAlert True, Exit asks first: No keeps the window and Yes disposes it. The
        ' global is reset afterwards.
        ExitAlert = "True"
        Dim f = StartLogin()
        MessageAnswer = DialogResult.No
        f.cmdExit.PerformClick()
        Assert.Equal("Do you want to exit ?", LastMessage())
        Assert.True(f.Visible)
        MessageAnswer = DialogResult.Yes
        f.cmdExit.PerformClick()
        Assert.True(f.IsDisposed)
        ExitAlert = ""
    End Sub
End Class
