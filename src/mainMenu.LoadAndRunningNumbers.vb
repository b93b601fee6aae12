' Sets up the main menu form on load and keeps the asset-code input mask and running number in
' step with the asset group and the transferred checkbox. On load it fills the version, user,
' server and database labels, applies department rules to controls and to the department SQL
' filter, builds the mask and fills the employee lookup. The mask is a regex built from every
' department id in the table, the chosen asset group and a suffix whose shape depends on the
' transferred state. When the group or transferred state changes, the handlers rebuild the mask
' and may replace the last four characters with the next free running number from the database.
' Every query opens and closes the shared sqlconn within the same call.
Imports System.Data.SqlClient

Partial Public Class mainMenu
    Inherits System.Windows.Forms.Form

    Private Sub GetProgramInfo()
        lblversion.Text = "Version : " & Application.ProductVersion
    End Sub

    Private Sub mainMenu_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        GetProgramInfo()

        DefaultLookAndFeel1.LookAndFeel.SkinName = "iMaginary"
        Me.Icon = My.Forms.loginForm.Icon

        lblLoginUser.Text = LoginUser

        lblLoginServer.Text = CFDataSource
        LblDatabase.Text = CFDatabase

        ' Only "account" and "manager" users get the asset-group edit button and see every
        ' department in depSqlStr.
        If UserDEP = "account" Or UserDEP = "manager" Then
            BtnEditAssetGroup.Visible = True
        Else
            BtnEditAssetGroup.Visible = False
        End If

        ' The mnuAS08 menu item stays enabled only when LoginAccountFlag is "*".
        If LoginAccountFlag <> "*" Then
            mnuAS08.Enabled = False
        End If

        sqlconn.ConnectionString = getSqlConnectionStr()
        If UserDEP = "account" Or UserDEP = "manager" Then
            '--- depSqlStr จะใช้ใน form จัดการหมวดหมู่
            depSqlStr = "SELECT DEPARTMENT_ID, DEPARTMENT_NAME FROM SOLDEVO_DEPARTMENT"
        Else
            ' Other users see only their own department's row.
            depSqlStr = ("SELECT DEPARTMENT_ID, DEPARTMENT_NAME FROM SOLDEVO_DEPARTMENT WHERE DEPARTMENT_ID = '" & Department & "'")
        End If

        ClearTbx()
        SetAssetCodeMask()

        setAssetTypeLabel()
        setTransferAssetCtl()
        setProgramPermission()

        fillLookup(sqlconn, "SELECT PCODE, PNAME FROM CS_EMPLOYEE WHERE CANCEL_FLAG IS NULL ORDER BY PCODE ASC ", LueEmpCode, "PCODE", "PNAME", "PCODE", "PCODE", False)
    End Sub

    ''' <summary>
    ''' End stops the whole application, so closing this form exits the program.
    ''' </summary>
    Private Sub mainMenu_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        End
    End Sub

    Private Sub SetAssetCodeMask()
        Dim dep As String = ""

        Try
            sqlconn.Open()
            Dim Reader As SqlDataReader
            Dim sqlCmd As SqlCommand
            sqlCmd = sqlconn.CreateCommand
            sqlCmd.CommandText = ("select department_id, department_name from soldevo_department")

            Reader = sqlCmd.ExecuteReader()
            While Reader.Read
                dep = dep & Reader.Item("department_id")
                dep = dep & "|"
            End While
            ' Drops the trailing "|" so the ids form a regex alternation such as "A|B|C".
            dep = dep.Remove(dep.Length - 1, 1)
            Reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        TbxAssetCode.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx

        ' Transferred codes end in W, N or S, then a letter and three digits; other codes end in
        ' four digits.
        If CbxTransfered.Checked = True Then
            If LueAssetGroup.Text <> "" Then
                TbxAssetCode.Properties.Mask.EditMask = "(\d\d[01]\d)-(" & dep & ")-(" & LueAssetGroup.Text & ")-([WNS][A-Z]\d\d\d)"
            Else
                ' With no group chosen, the third part accepts any six uppercase letters or
                ' digits.
                TbxAssetCode.Properties.Mask.EditMask = "(\d\d[01]\d)-(" & dep & ")-([A-Z0-9]{6})-([WNS][A-Z]\d\d\d)"
            End If
        Else
            If LueAssetGroup.Text <> "" Then
                TbxAssetCode.Properties.Mask.EditMask = "(\d\d[01]\d)-(" & dep & ")-(" & LueAssetGroup.Text & ")-(\d\d\d\d)"
            Else
                TbxAssetCode.Properties.Mask.EditMask = "(\d\d[01]\d)-(" & dep & ")-([A-Z0-9]{6})-(\d\d\d\d)"
            End If
        End If
    End Sub

    Private Sub CbxTransfered_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CbxTransfered.CheckStateChanged
        setTransferAssetCtl()
        SetAssetCodeMask()

        ' Without a selected asset group there is no grid or running number to refresh.
        If LueAssetGroup.EditValue Is Nothing Then Exit Sub
        displayGrid()
        ClearControl()
        If CbxTransfered.Checked = False And CbxOption4.Checked = True And TbxAssetCode.Text <> "" Then
            Dim tmpStr As String = ""
            tmpStr = LastAssetCode()

            If tmpStr <> "" Then
                ' The counter is characters 16–19 of the highest matching code, so "0041" becomes
                ' 41 + 1 = 42. It is written back as "0042" after the first 16 characters of the
                ' box.
                tmpStr = Val(tmpStr.Substring(16, 4)) + 1

                TbxAssetCode.Text = TbxAssetCode.Text.Remove(16, 4)
                TbxAssetCode.Text = TbxAssetCode.Text & Val(tmpStr).ToString("0000")
            End If
            ' Highlights the counter so the user can overtype it.
            TbxAssetCode.Select(16, 4)
        End If
    End Sub

    Private Sub XtraTabControl1_SelectedPageChanged(ByVal sender As Object, ByVal e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles XtraTabControl1.SelectedPageChanged
        ' Switching tabs discards the grid rows and entered values.
        DataTable1.Clear()
        ClearTbx()
        setAssetTypeLabel()
    End Sub

    Private Sub TbxACCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxACCode.Leave
    End Sub

    Private Function LastAssetCode() As String
        LastAssetCode = ""
        Try
            sqlconn.Open()
            Dim sqlCmd As SqlCommand
            sqlCmd = sqlconn.CreateCommand
            sqlCmd.CommandText = "select top 1 asset_code from soldevo_item where asset_code like @asset_code + '%' order by asset_code desc"
            ' The prefix is the first 16 characters, which assumes everything before the counter
            ' is that long. Because the counter is zero-padded, the text sort's top row is the
            ' highest number. The function returns "" when nothing matches or the query fails.
            sqlCmd.Parameters.AddWithValue("@asset_code", TbxAssetCode.Text.Remove(16, 4))
            Dim reader As SqlDataReader = sqlCmd.ExecuteReader
            If reader.Read Then
                LastAssetCode = reader("asset_code").ToString()
            End If
        Catch ex As Exception
            msgErr(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Function

    Private Function LastAssetCodeForTransfer() As String
        LastAssetCodeForTransfer = ""
        Try
            sqlconn.Open()
            Dim sqlCmd As SqlCommand
            sqlCmd = sqlconn.CreateCommand
            sqlCmd.CommandText = "select top 1 asset_code from soldevo_item where asset_code like @asset_code + '%' order by asset_code desc"
            ' Keeps the first 18 characters, the 16-character prefix plus the two suffix letters.
            ' This finds the highest transferred code that has the same letter pair.
            sqlCmd.Parameters.AddWithValue("@asset_code", TbxAssetCode.Text.Remove(18, 3))
            Dim reader As SqlDataReader = sqlCmd.ExecuteReader
            If reader.Read Then
                LastAssetCodeForTransfer = reader("asset_code").ToString()
            End If
        Catch ex As Exception
            msgErr(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Function

    Private Sub LueAssetGroup_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LueAssetGroup.Leave
        ' The group must be exactly six characters to fit the mask's group part.
        If LueAssetGroup.EditValue Is Nothing Or LueAssetGroup.Text.Length <> 6 Then Exit Sub

        displayGrid()
        setAutoDescription()
        SetAssetCodeMask()

        If TbxAssetCode.Text <> "" Then
            If CbxTransfered.Checked = False Then
                If CbxOption4.Checked = True And TbxAssetCode.Text <> "" Then

                    ' Uses the same next-number step as the transferred-checkbox handler, but only
                    ' after a valid group was left.
                    Dim tmpStr As String = LastAssetCode()

                    If tmpStr <> "" Then
                        tmpStr = Val(tmpStr.Substring(16, 4)) + 1
                        TbxAssetCode.Text = TbxAssetCode.Text.Remove(16, 4)
                        TbxAssetCode.Text = TbxAssetCode.Text & Val(tmpStr).ToString("0000")
                    End If
                End If
            End If
        End If
    End Sub

End Class
