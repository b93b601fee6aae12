Imports System.Data
Imports System.Data.SqlClient
Imports DevExpress

''' <summary>
''' Presents a login dialog that lists database servers from an INI file, loads the chosen server's
''' connection settings into shared values, and checks the entered credentials against the CS_USER
''' table. On load, the server numbers from assetModule.getServerList fill the combo box in the same
''' order, so a combo index maps straight to a position in serverList. Selecting or leaving the
''' combo runs setServer, which fills the CF settings. IsExist then connects through
''' getSqlConnectionStr. A successful check stores the user's identity and role in shared values,
''' shows mainMenu and hides this form.
''' </summary>
Public Class loginForm
    Public iniPath As String = ".\CFG_MULTISERVER.INI"
    Dim sqlconn As New SqlConnection
    Dim objIniFile As New IniFile(iniPath)

    ''' <summary>
    ''' Server numbers in combo order: combo item i describes serverList(i).
    ''' </summary>
    Dim serverList As ArrayList

    Private Sub btnLogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLogin.Click
        doLogin()
    End Sub


    Private Sub GetProgramInfo()
        lblVersion.Text = "Version : " & Application.ProductVersion
    End Sub

    Private Sub loginForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GetProgramInfo()
        setServerList()
    End Sub

    Private Sub setServerList()
        Dim serverNo As Integer

        serverList = assetModule.getServerList
        cmbServerList.Properties.Items.Clear()
        ' With no servers the combo stays empty and SelectedIndex stays -1, so doLogin stops at
        ' its first check.
        If serverList.Count = 0 Then
            Exit Sub
        End If
        For Each serverNo In serverList
            ' The section name pads the number to two digits, so server 3 reads section
            ' DATABASE_03.
            cmbServerList.Properties.Items.Add(objIniFile.GetString("DATABASE_" & serverNo.ToString("00"), "DESCRIPTION", ""))
        Next
        ' Selecting the first item lets the SelectedIndexChanged handler run setServer when the
        ' index changes.
        cmbServerList.SelectedIndex = 0
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        End
    End Sub

    ''' <summary>
    ''' Checks run in order: server, then username, then password. Each failure focuses the
    ''' offending control and stops before any database call.
    ''' </summary>
    Private Sub doLogin()
        If cmbServerList.SelectedIndex = -1 Then
            msgErr("กรุณาเลือก Server")
            cmbServerList.Focus()
            Exit Sub
        End If
        If tbxUsername.Text = "" Then
            msgErr("กรุณากรอกชื่อผู้ใช้")
            tbxUsername.Focus()
            Exit Sub
        End If
        If tbxPassword.Text = "" Then
            msgErr("กรุณากรอกรหัสผ่าน")
            tbxPassword.Focus()
            Exit Sub
        End If
        ' IsExist also returns False after showing a database error, so a failed connection ends
        ' here too.
        If Me.IsExist(tbxUsername.Text, tbxPassword.Text) = False Then
            MessageBox.Show("รหัสผู้ใช้งานไม่ถูกต้อง ไม่สามารถเข้าสู่ระบบได้")
            tbxUsername.Focus()
            tbxPassword.Text = ""
        Else
            mainMenu.Show()
            Me.Hide()
        End If
    End Sub

    Private Function IsExist(ByVal ID As String, ByVal Pwd As String) As Boolean
        ' The connection string is reassigned on every attempt, so a server picked after an
        ' earlier try is used.
        sqlconn.ConnectionString = getSqlConnectionStr()
        Dim sqlComm As SqlCommand = sqlconn.CreateCommand
        Dim sqlQuery As String = "SELECT ID,[NAME],LEVEL " & _
                                 " , MANAGER_FLAG, ACCOUNT_FLAG, DEP, GROUP_ID " & _
                                 " FROM CS_USER WHERE ID = @ID AND PASSWORD = @PASSWORD"
        Dim res As Boolean = False
        sqlComm.CommandText = sqlQuery
        sqlComm.Parameters.AddWithValue("@ID", ID.Replace("'", ""))
        sqlComm.Parameters.AddWithValue("@PASSWORD", Pwd.Replace("'", ""))

        Try
            sqlconn.Open()
            Dim rdReader As SqlDataReader = sqlComm.ExecuteReader
            ' Only the first matching row is read; its columns fill the shared login values.
            If rdReader.Read = True Then
                res = True

                LoginUser = ID
                LoginName = rdReader("NAME")
                LoginLevel = rdReader("LEVEL")
                LoginUserGroup = rdReader("GROUP_ID")
                ' A NULL flag becomes an empty string, so the "*" comparisons below work without
                ' null checks.
                LoginManagerFlag = IIf(rdReader("MANAGER_FLAG") Is DBNull.Value, "", rdReader("MANAGER_FLAG").ToString)
                LoginAccountFlag = IIf(rdReader("ACCOUNT_FLAG") Is DBNull.Value, "", rdReader("ACCOUNT_FLAG").ToString)
                Department = rdReader("DEP").ToString

                ' Account outranks manager. With both flags "*", UserDEP ends as "account". With
                ' only the manager flag, the ElseIf is skipped and "manager" stays. With neither
                ' flag, department N05 gives "purchase" and any other gives "normal".
                If LoginManagerFlag.ToString = "*" Then
                    UserDEP = "manager"
                End If
                If LoginAccountFlag.ToString = "*" Then
                    UserDEP = "account"
                ElseIf LoginManagerFlag.ToString <> "*" Then
                    If Department = "B33" Or Department = "N05" Or Department = "H04" Then
                        UserDEP = "purchase"
                    Else
                        UserDEP = "normal"
                    End If
                End If

            Else
                res = False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Finally closes the connection on both success and error, so the shared sqlconn can
            ' be reopened on the next attempt.
            sqlconn.Close()
        End Try
        Return res
    End Function

    Private Sub tbxPassword_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxPassword.KeyDown
        ' Pressing Enter in the password box submits, just as clicking the login button does.
        If e.KeyCode = Keys.Enter Then
            doLogin()
        End If
    End Sub

    Private Sub cmbServerList_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbServerList.Leave
        setServer()
    End Sub

    Private Sub cmbServerList_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbServerList.SelectedIndexChanged
        setServer()
    End Sub

    ''' <summary>
    ''' Both event handlers ignore the returned flag; the values it assigns are what matter.
    ''' </summary>
    Private Function setServer() As Boolean
        Dim serverNo As Integer
        Dim rev As Boolean = False

        If cmbServerList.SelectedIndex <> -1 Then
            Dim oIni As New IniFile(iniPath)
            If serverList.Count > 0 Then
                ' If serverList is empty, serverNo stays 0 and section DATABASE_00 is read.
                serverNo = serverList(cmbServerList.SelectedIndex)
            End If

            CFDescription = oIni.GetString("DATABASE_" & serverNo.ToString("00"), "DESCRIPTION", "")
            ' Keys missing from the section fall back to the third argument of each GetString
            ' call.
            CFDataSource = oIni.GetString("DATABASE_" & serverNo.ToString("00"), "DATASOURCE", "dbserver.example")
            CFDatabase = oIni.GetString("DATABASE_" & serverNo.ToString("00"), "DATABASE_ACCOUNT", "CS_ACCOUNT_EVDANO")
            CFFactoryDatabase = oIni.GetString("DATABASE_" & serverNo.ToString("00"), "DATABASE_FACTORY", "AlviRex_EVDANO")
            CFUser = oIni.GetString("DATABASE_" & serverNo.ToString("00"), "SQLUSER", "")
            CFPassword = oIni.GetString("DATABASE_" & serverNo.ToString("00"), "SQLPASSWD", "")
            rev = True
        Else
            msgErr("กรุณาเลือก Server ก่อน")
            rev = False
        End If
        Return rev
    End Function

End Class
