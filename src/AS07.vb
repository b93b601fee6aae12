' Lists the assets that have a transfer flag set for a chosen asset group and department. The user
' can enter a destination department or mark a row as cancelled, and all rows are then written
' back in one transaction. Load fills both lookups and empties DataTable1. btnList checks both
' selections before getTransferAsset fills DataTable1, and btnSave reads the edited rows of that
' same table. Every database step opens and closes the shared sqlconn itself.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Public Class AS07

    ''' <summary>
    ''' Shared by the lookup fills, the list query and the save, so it must be closed again before
    ''' the next of these opens it.
    ''' </summary>
    Dim sqlconn As New SqlConnection
    Dim depSqlStr As String
    Dim groupSqlStr As String

    Private Sub AS07_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Turns these two main menu controls back on once this form closes.
        mainMenu.btnTransEdit.Enabled = True
        mainMenu.mnuAS07.Enabled = True
    End Sub

    Private Sub AS07_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = loginForm.Icon
        ' The connection string has to be set before fillLookup runs, because both lookup fills
        ' use sqlconn.
        sqlconn.ConnectionString = assetModule.getSqlConnectionStr
        lblHeader.Text = Me.Text

        depSqlStr = "SELECT DEPARTMENT_ID, DEPARTMENT_NAME FROM SOLDEVO_DEPARTMENT"
        groupSqlStr = "SELECT ASSET_GROUP, ASSET_GROUP_DESC FROM SOLDEVO_GROUP"
        assetModule.fillLookup(sqlconn, groupSqlStr, LueAssetGroup, "ASSET_GROUP", "ASSET_GROUP_DESC", "ASSET_GROUP", "ASSET_GROUP", False)
        assetModule.fillLookup(sqlconn, depSqlStr, LueDepartCode, "DEPARTMENT_ID", "DEPARTMENT_NAME", "DEPARTMENT_ID", "DEPARTMENT_ID", True)

        DataTable1.Clear()
        lblInfo.Text = ""
    End Sub

    Private Sub getTransferAsset()

        sqlconn.Open()

        Try
            Dim sqlCmd As SqlCommand = sqlconn.CreateCommand
            With sqlCmd
                ' The empty CANCEL column gives each grid row an editable slot for the cancel
                ' mark. Only rows whose TRANS_FLAG is not NULL are returned. The department is
                ' compared with characters 6 to 8 of ASSET_CODE, so "AB12-FIN01" is compared as
                ' "FIN".
                .CommandText = "SELECT '' [CANCEL], [ASSET_CODE], [AC_CODE], [DESCRIPTION], [TRANSFER_TO], [TEMP_TRANS_FROM] " & _
                                "FROM SOLDEVO_ITEM  WHERE TRANS_FLAG IS NOT NULL  " & _
                                "AND SUBSTRING(ASSET_CODE, 6, 3) = @P_DEP  " & _
                                "AND ASSET_GROUP = @P_GROUP  " & _
                                "ORDER BY ASSET_CODE, AC_CODE "
                .Parameters.AddWithValue("@P_DEP", LueDepartCode.EditValue)
                .Parameters.AddWithValue("@P_GROUP", LueAssetGroup.EditValue)
            End With

            Dim sqlDa As New SqlDataAdapter
            sqlDa.SelectCommand = sqlCmd

            ' Clearing first makes Fill replace the previous result instead of appending to it.
            DataTable1.Clear()

            sqlDa.Fill(DataTable1)

            lblInfo.Text = "รายการในตารางด้านล่างคือ ทรัพย์สินในหมวด " & LueAssetGroup.EditValue & " และในแผนก " & LueDepartCode.EditValue() & " ที่กำลังอยู่ระหว่างการโอนไปยังแผนกต่างๆและยังไม่ถูกกรอกรับ"

        Catch ex As Exception
            msgErr(ex.Message)
        Finally
            sqlconn.Close()
        End Try

    End Sub

    Private Sub btnList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnList.Click

        ' Both lookups need a value before the query runs, because it filters on both.
        If LueAssetGroup.EditValue = "" Then
            msgErr("กรุณาระบุหมวดทรัพย์สิน")
            LueAssetGroup.Focus()
            Exit Sub
        End If
        If LueDepartCode.EditValue = "" Then
            msgErr("กรุณาระบุแผนก")
            LueDepartCode.Focus()
            Exit Sub
        End If

        getTransferAsset()

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' With no listed rows there is nothing to save, so no connection or transaction is opened.
        If DataTable1.Rows.Count <= 0 Then
            Exit Sub
        End If

        Dim ok As Boolean = True
        Dim n As Integer = 1
        sqlconn.Open()
        Dim sqlTrans As SqlTransaction = sqlconn.BeginTransaction

        Try

            For Each row As DataRow In DataTable1.Rows
                ' Each row needs either a destination or the cancel mark, and the destination may
                ' not be the selected department. The first row that fails reports its 1-based
                ' position n and jumps to finish, so later rows and the commit are skipped.
                If row("TRANSFER_TO").ToString.Trim = "" And row("CANCEL").ToString.Trim = "" Then
                    msgErr("ในรายการที่ " & n & " หากไม่เช็คยกเลิกการโอน ต้องกรอกแผนกปลายทางของทรัพย์สินด้วย")
                    ok = False
                    GoTo finish
                ElseIf row("TRANSFER_TO").ToString.Trim <> "" And row("TRANSFER_TO").ToString.Trim() = LueDepartCode.EditValue.ToString.Trim Then
                    msgErr("ในรายการที่ " & n & " ไม่สามารถกรอกแผนกปลายทางให้เป็นแผนกเดียวกับแผนกด้านบนที่เลือกได้")
                    ok = False
                    GoTo finish
                End If

                Dim sqlCmd As SqlCommand = sqlconn.CreateCommand
                With sqlCmd
                    .CommandText = "UPDATE SOLDEVO_ITEM  " & _
                                    "SET TRANS_FLAG = @P_TRANS_FLAG  " & _
                                    ",TRANSFER_TO = @P_TRANSFER_TO  " & _
                                    ",TEMP_TRANS_FROM = @P_TRANSFER_FROM  " & _
                                    "WHERE ASSET_CODE = @P_ASSET_CODE "
                    ' If CANCEL is "*", the flag, the destination and TEMP_TRANS_FROM are all set
                    ' to NULL, which removes the asset from this list. Otherwise the flag becomes
                    ' "*" and the row's destination and origin are stored.
                    .Parameters.AddWithValue("@P_TRANS_FLAG", IIf(row("CANCEL").ToString.Trim = "*", DBNull.Value, "*"))
                    .Parameters.AddWithValue("@P_TRANSFER_TO", IIf(row("CANCEL").ToString.Trim = "*", DBNull.Value, row("TRANSFER_TO").ToString.Trim))
                    .Parameters.AddWithValue("@P_ASSET_CODE", row("ASSET_CODE").ToString.Trim)
                    .Parameters.AddWithValue("@P_TRANSFER_FROM", IIf(row("CANCEL").ToString.Trim = "*", DBNull.Value, row("TEMP_TRANS_FROM").ToString.Trim))
                    .Transaction = sqlTrans
                    .ExecuteNonQuery()

                End With

                n = n + 1
            Next
            ' The commit comes after the loop, so an exception on any row lets the Catch roll back
            ' every update made earlier in this save.
            sqlTrans.Commit()

        Catch ex As Exception
            ok = False
            sqlTrans.Rollback()
            msgErr(ex.Message)
        End Try

finish:
        sqlconn.Close()
        ' After a successful save, the grid and both lookups are reset, so the next listing starts
        ' from a fresh selection.
        If ok = True Then
            assetModule.msgOK("แก้ไขข้อมูลการโอนทรัพย์สินเรียบร้อย")
            DataTable1.Clear()

            LueAssetGroup.EditValue = ""
            LueDepartCode.EditValue = ""
            LueAssetGroup.ClosePopup()
            LueDepartCode.ClosePopup()
        End If
    End Sub

    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        Dim _frmHelp As New imageView("AS07 Help", My.Resources.AS07_help, 600, 1000)
        ' Show opens the help window without blocking this form.
        _frmHelp.Show()
    End Sub
End Class
