Imports NORRIREX

Public Class LoginTests
    Private Shared ReadOnly ProgramFolder As String = IO.Path.GetDirectoryName(GetType(loginForm).Assembly.Location)

    <Fact>
    Public Sub ServerListComesFromTheIniFile()
        Environment.CurrentDirectory = ProgramFolder
        Dim login As loginForm = Global.NORRIREX.My.MyProject.Forms.loginForm
        login.Show()
        Dim servers = login.cmbServerList.Properties.Items.Cast(Of Object)().Select(Function(item) item.ToString()).ToList()
        Assert.Equal({"NORRIREX (this machine)", "NORRIREX TEST (this machine)"}, servers)
        Assert.Equal(0, login.cmbServerList.SelectedIndex)
        login.Close()
    End Sub

    <Fact>
    Public Sub MissingIniFileSaysSoAndListsNoServer()
        Dim empty As String = IO.Path.Combine(IO.Path.GetTempPath(), "norrirex-no-ini")
        IO.Directory.CreateDirectory(empty)
        Environment.CurrentDirectory = empty
        Dim login As New loginForm
        Dim shown = Messages(Sub() login.Show())
        Assert.Equal({"ไม่พบไฟล์ CFG_MULTISERVER.INI ในโฟลเดอร์โปรแกรม"}, shown)
        Assert.Equal(0, login.cmbServerList.Properties.Items.Count)
        login.Close()
        Environment.CurrentDirectory = ProgramFolder
    End Sub
End Class
