' A screen that filters asset items by group, department and buy date, loads the matching rows
' into DataTable1, and then sends each loaded row to a stored procedure inside one transaction.
' Every operation uses the single sqlconn field, opening it before the work and closing it
' afterwards. Load sets the connection string and the two lookup queries before clearItem uses
' them. The search runs from the button or when either lookup is left holding a value.
Imports System.Data.SqlClient
Public Class AS03
    ''' <summary>
    ''' One connection is shared by all handlers, so a handler must not open it while another still
    ''' holds it open.
    ''' </summary>
    Dim sqlconn As SqlClient.SqlConnection = New System.Data.SqlClient.SqlConnection
    Private depSqlStr As String
    Private groupSqlStr As String
    ''' <summary>
    ''' Turns the main menu's check button and menu item back on when this form closes.
    ''' </summary>
    Private Sub AS03_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        mainMenu.btnAccCheck.Enabled = True
        mainMenu.mnuAS03.Enabled = True
    End Sub

    ''' <summary>
    ''' The connection string and both lookup queries must be set before clearItem runs, because
    ''' clearItem fills both lookups from them.
    ''' </summary>
    Private Sub AS03_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = loginForm.Icon
        sqlconn.ConnectionString = getSqlConnectionStr()
        lblHeader.Text = Me.Text
        depSqlStr = "SELECT DEPARTMENT_ID, DEPARTMENT_NAME FROM SOLDEVO_DEPARTMENT"
        groupSqlStr = "SELECT ASSET_GROUP, ASSET_GROUP_DESC FROM SOLDEVO_GROUP"
        clearItem()
    End Sub

    Private Sub displayGrid(ByVal sqlconnect As SqlClient.SqlConnection)

        Dim strAssetGroup As String
        Dim strDepartment As String
        Dim buyDateFilter As String

        Dim mycommand As SqlClient.SqlCommand = sqlconnect.CreateCommand
        Dim dataadapter As SqlClient.SqlDataAdapter = New SqlClient.SqlDataAdapter()

        strAssetGroup = LueAssetGroup.Text
        strDepartment = LueDepartCode.Text
        Dim strAccCheck As String = ""
        ' BUY_DATE is formatted with style 120 ('yyyy-mm-dd'), so @BUY_DATE must be exactly that
        ' text to match.
        buyDateFilter = IIf(TbxBuyDate.Text.Trim = "", "", " AND CONVERT(VARCHAR(10), AI.BUY_DATE, 120) = @BUY_DATE ")

        ' An empty lookup text means no filter on that field.
        If strAssetGroup = "" And strDepartment = "" Then
            mycommand.CommandText = " SELECT CONVERT(VARCHAR(20),BUY_DATE,103) BUY_DATE, CONVERT(VARCHAR(20),EXPIRE_DATE,103) EXPIRE_DATE, CONVERT(VARCHAR(20),BEGIN_DATE,103) BEGIN_DATE, CONVERT(VARCHAR(20),END_DATE,103) END_DATE, AI.ASSET_CODE, AI.ASSET_GROUP, AI.ASSET_TYPE, AI.AC_CODE,AG.ASSET_GROUP_DESC,AI.PURCHASE_CODE,AI.MODEL,AI.QTY,AI.PRICE,AI.REF,AI.LIFE,AI.REMARK, AI.CANCEL_FLAG, AI.REPORT_DP_FLAG, AI.LOCATION, AI.TRANS_FLAG, AI.TRANSFER_FROM, AI.TRANSFER_TO, AI.DESTROY_FLAG, AI.CHECK_FLAG " & _
                                    " FROM SOLDEVO_ITEM AI, SOLDEVO_GROUP AG WHERE " & strAccCheck & " SUBSTRING(AI.ASSET_CODE,10,6) = AG.ASSET_GROUP " & buyDateFilter & " ORDER BY AI.ASSET_CODE ASC"
        ElseIf Not strAssetGroup = "" And strDepartment = "" Then
            mycommand.CommandText = " SELECT CONVERT(VARCHAR(20),BUY_DATE,103) BUY_DATE, CONVERT(VARCHAR(20),EXPIRE_DATE,103) EXPIRE_DATE, CONVERT(VARCHAR(20),BEGIN_DATE,103) BEGIN_DATE, CONVERT(VARCHAR(20),END_DATE,103) END_DATE,  AI.ASSET_CODE, AI.ASSET_GROUP, AI.ASSET_TYPE, AI.AC_CODE,AG.ASSET_GROUP_DESC,AI.PURCHASE_CODE,AI.MODEL,AI.QTY,AI.PRICE,AI.REF,AI.LIFE,AI.REMARK, AI.CANCEL_FLAG, AI.REPORT_DP_FLAG, AI.LOCATION, AI.TRANS_FLAG, AI.TRANSFER_FROM, AI.TRANSFER_TO, AI.DESTROY_FLAG, AI.CHECK_FLAG " & _
                                    " FROM SOLDEVO_ITEM  AI, SOLDEVO_GROUP AG WHERE " & strAccCheck & " SUBSTRING(AI.ASSET_CODE,10,6) = AG.ASSET_GROUP AND AI.ASSET_GROUP = @ASSET_GROUP " & buyDateFilter & " ORDER BY AI.ASSET_CODE ASC"
        ElseIf strAssetGroup = "" And Not strDepartment = "" Then
            mycommand.CommandText = " SELECT CONVERT(VARCHAR(20),BUY_DATE,103) BUY_DATE, CONVERT(VARCHAR(20),EXPIRE_DATE,103) EXPIRE_DATE, CONVERT(VARCHAR(20),BEGIN_DATE,103) BEGIN_DATE, CONVERT(VARCHAR(20),END_DATE,103) END_DATE,  AI.ASSET_CODE, AI.ASSET_GROUP, AI.ASSET_TYPE, AI.AC_CODE,AG.ASSET_GROUP_DESC,AI.PURCHASE_CODE,AI.MODEL,AI.QTY,AI.PRICE,AI.REF,AI.LIFE,AI.REMARK, AI.CANCEL_FLAG, AI.REPORT_DP_FLAG, AI.LOCATION, AI.TRANS_FLAG, AI.TRANSFER_FROM, AI.TRANSFER_TO, AI.DESTROY_FLAG, AI.CHECK_FLAG " & _
                                    " FROM SOLDEVO_ITEM  AI, SOLDEVO_GROUP AG WHERE " & strAccCheck & " SUBSTRING(AI.ASSET_CODE,10,6) = AG.ASSET_GROUP AND SUBSTRING(AI.ASSET_CODE,6,3) = @DEPARTMENT " & buyDateFilter & " ORDER BY AI.ASSET_CODE ASC"
        Else
            mycommand.CommandText = " SELECT CONVERT(VARCHAR(20),BUY_DATE,103) BUY_DATE, CONVERT(VARCHAR(20),EXPIRE_DATE,103) EXPIRE_DATE, CONVERT(VARCHAR(20),BEGIN_DATE,103) BEGIN_DATE, CONVERT(VARCHAR(20),END_DATE,103) END_DATE,  AI.ASSET_CODE, AI.ASSET_GROUP, AI.ASSET_TYPE, AI.AC_CODE,AG.ASSET_GROUP_DESC,AI.PURCHASE_CODE,AI.MODEL,AI.QTY,AI.PRICE,AI.REF,AI.LIFE,AI.REMARK, AI.CANCEL_FLAG, AI.REPORT_DP_FLAG, AI.LOCATION, AI.TRANS_FLAG, AI.TRANSFER_FROM, AI.TRANSFER_TO, AI.DESTROY_FLAG, AI.CHECK_FLAG " & _
                                    " FROM SOLDEVO_ITEM  AI, SOLDEVO_GROUP AG WHERE " & strAccCheck & " SUBSTRING(AI.ASSET_CODE,10,6) = AG.ASSET_GROUP AND AI.ASSET_GROUP = @ASSET_GROUP AND SUBSTRING(AI.ASSET_CODE,6,3) = @DEPARTMENT " & buyDateFilter & " ORDER BY AI.ASSET_CODE ASC"
        End If
        ' Both parameters are added in every branch, even when the chosen query text does not
        ' reference them.
        mycommand.Parameters.AddWithValue("@ASSET_GROUP", strAssetGroup)
        mycommand.Parameters.AddWithValue("@DEPARTMENT", strDepartment)
        If TbxBuyDate.Text.Trim <> "" Then
            ' The converted date is stripped of spaces and surrounding single quotes before
            ' binding.
            mycommand.Parameters.AddWithValue("@BUY_DATE", convertTH2DB(TbxBuyDate.Text).Trim().Trim("'"c))
        End If

        dataadapter.SelectCommand = mycommand
        ' Clearing before Fill replaces the grid rows instead of appending to them.
        DataSet1.Clear()
        dataadapter.Fill(DataTable1)
    End Sub

    ''' <summary>
    ''' Leaving the lookup with a value reruns the search. An empty value exits so that clearing the
    ''' lookup does not query.
    ''' </summary>
    Private Sub LueAssetGroup_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LueAssetGroup.Leave
        If LueAssetGroup.Text = "" Then
            Exit Sub
        End If

        ' Open sits outside Try, so a failed Open never reaches the Close in Finally.
        sqlconn.Open()
        Try
            displayGrid(sqlconn)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub LueDepartCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LueDepartCode.Leave
        If LueDepartCode.Text = "" Then
            Exit Sub
        End If

        sqlconn.Open()
        Try
            displayGrid(sqlconn)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Runs with whatever filters are set. With all of them empty, every item is returned.
    ''' </summary>
    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        sqlconn.Open()
        Try
            displayGrid(sqlconn)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Does nothing when the grid is empty. Otherwise it passes each row's ASSET_CODE and
    ''' CHECK_FLAG to the stored procedure.
    ''' </summary>
    Private Sub btnCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheck.Click
        If (DataTable1.Rows.Count > 0) Then
            Dim flag = False
            sqlconn.Open()
            ' Each command must be given this transaction, because SqlClient rejects commands on a
            ' connection with a pending transaction that are not enlisted in it.
            Dim tran As SqlTransaction = sqlconn.BeginTransaction
            Try
                For Each dr As DataRow In DataTable1.Rows
                    Dim cmd As SqlCommand = sqlconn.CreateCommand
                    cmd.CommandText = "[ASSET_ACC_CHECK]"
                    cmd.CommandType = CommandType.StoredProcedure
                    ' The timeout is 1000 seconds per row's call.
                    cmd.CommandTimeout = 1000
                    cmd.Transaction = tran

                    cmd.Parameters.AddWithValue("@P_ASSET_CODE", dr("ASSET_CODE").ToString.Trim)
                    cmd.Parameters.AddWithValue("@P_CHECK_FLAG", dr("CHECK_FLAG").ToString.Trim)
                    cmd.Parameters.AddWithValue("@P_USER_ID", LoginUser)

                    cmd.ExecuteNonQuery()

                Next

                ' Commits only after every row succeeds. Any exception rolls back all rows, shows
                ' the error and leaves the grid as it was.
                tran.Commit()
                ' The flag is set only after Commit, so the success message and reset appear only
                ' when the whole batch is saved.
                flag = True
            Catch ex As Exception
                tran.Rollback()
                msgErr(ex.Message)
            Finally
                sqlconn.Close()
            End Try
            ' The connection is already closed here, which lets clearItem reload the lookups.
            If flag Then
                msgOK("บันทึกข้อมูลเรียบร้อย")
                clearItem()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Reloads both lookups from the stored queries, empties the grid and all filters, and returns
    ''' focus to the group lookup.
    ''' </summary>
    Private Sub clearItem()
        fillLookup(sqlconn, groupSqlStr, LueAssetGroup, "ASSET_GROUP", "ASSET_GROUP_DESC", "ASSET_GROUP", "ASSET_GROUP", False)
        fillLookup(sqlconn, depSqlStr, LueDepartCode, "DEPARTMENT_ID", "DEPARTMENT_NAME", "DEPARTMENT_ID", "DEPARTMENT_ID", True)
        DataTable1.Clear()
        LueAssetGroup.Text = ""
        LueDepartCode.Text = ""
        LueAssetGroup.ClosePopup()
        LueDepartCode.ClosePopup()
        TbxBuyDate.Text = ""
        LueAssetGroup.Focus()
    End Sub

End Class
