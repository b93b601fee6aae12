Imports NORRIREX

Public Class LoginTests
    ''' <summary>
    ''' This is the test output folder, where CFG_MULTISERVER.INI is expected. Tests that change the
    ''' current directory point it back here.
    ''' </summary>
    Private Shared ReadOnly ProgramFolder As String = AppDomain.CurrentDomain.BaseDirectory

    <Fact>
    Public Sub ServerListComesFromTheIniFile()
        ' The server list depends on the current directory, as the next test shows by pointing it
        ' at an empty folder.
        Environment.CurrentDirectory = ProgramFolder
        ' This is the default instance from My.Forms, the same one the login job test expects to
        ' be hidden after a successful login.
        Dim login As loginForm = Global.NORRIREX.My.MyProject.Forms.loginForm
        login.Show()
        Dim servers = login.cmbServerList.Properties.Items.Cast(Of Object)().Select(Function(item) item.ToString()).ToList()
        ' Both entries come from the INI, and the first is selected by default.
        Assert.Equal({"NORRIREX (this machine)", "NORRIREX TEST (this machine)"}, servers)
        Assert.Equal(0, login.cmbServerList.SelectedIndex)
        login.Close()
    End Sub

    <Fact>
    Public Sub MissingIniFileSaysSoAndListsNoServer()
        ' An empty folder in the temp path, so no INI is there to be found.
        Dim empty As String = IO.Path.Combine(IO.Path.GetTempPath(), "norrirex-no-ini")
        IO.Directory.CreateDirectory(empty)
        Environment.CurrentDirectory = empty
        Dim login As New loginForm
        ' Showing the form is what raises the message, so the list is read when the form is shown.
        Dim shown = Messages(Sub() login.Show())
        Assert.Equal({"ไม่พบไฟล์ CFG_MULTISERVER.INI ในโฟลเดอร์โปรแกรม"}, shown)
        Assert.Equal(0, login.cmbServerList.Properties.Items.Count)
        login.Close()
        ' Restores the folder so later tests find the INI again.
        Environment.CurrentDirectory = ProgramFolder
    End Sub
End Class

Public Class LoginJobTests
    <Fact>
    Public Sub SeededUserLogsInAndTheMainMenuOpens()
        Dim menu = LogIn("account", "acc123")
        Assert.Equal("account", assetModule.LoginUser)
        Assert.Equal("สมศรี บัญชี", assetModule.LoginName)
        Assert.Equal("account", assetModule.UserDEP)
        Assert.False(Global.NORRIREX.My.MyProject.Forms.loginForm.Visible)
        menu.Hide()
    End Sub

    <Fact>
    Public Sub WrongPasswordIsRefusedAndTheLoginStays()
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        Dim login As New loginForm
        login.Show()
        login.tbxUsername.Text = "account"
        login.tbxPassword.Text = "wrong"
        Assert.Equal({"รหัสผู้ใช้งานไม่ถูกต้อง ไม่สามารถเข้าสู่ระบบได้"}, Messages(Sub() login.btnLogin.PerformClick()))
        Assert.True(login.Visible)
        ' A refused password is cleared from its box while the form stays open.
        Assert.Equal("", login.tbxPassword.Text)
        login.Close()
    End Sub

    <Fact>
    Public Sub EmptyUserNameIsCaughtBeforeAnyQuery()
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        Dim login As New loginForm
        login.Show()
        login.tbxPassword.Text = "acc123"
        ' The empty user name alone gives this message, even though a password is typed.
        Assert.Equal({"กรุณากรอกชื่อผู้ใช้"}, Messages(Sub() login.btnLogin.PerformClick()))
        Assert.True(login.Visible)
        login.Close()
    End Sub
End Class
