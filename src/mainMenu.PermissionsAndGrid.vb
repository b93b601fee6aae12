' Runs the asset screen of mainMenu. It works out the user's role, shows or hides the editing
' controls to match, loads the asset rows for the selected tab into the grid, and copies the
' focused row into the entry fields. setProgramPermission writes the shared UserDEP string
' ("manager", "account", "purchase" or "normal"), and ClearControl and setTransferAssetCtl read
' whatever UserDEP holds when they run. The selected tab's index plus one is the asset type in
' both getGroupQryStr and displayGrid, so the group lookup and the grid query always use the same
' type. displayGrid and setAutoDescription share sqlconn and close it when they finish.
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraReports.UI
Imports CrystalDecisions.CrystalReports.Engine
Imports NORRIREX.assetModule

Partial Public Class mainMenu
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Empties the entry fields only when UserDEP is neither "normal" nor "purchase", for example
    ''' for manager and account users or before any role is set. For normal and purchase users it
    ''' does nothing, so their fields keep what they hold. It leaves CbxDestroyed, the transfer
    ''' boxes and both lookups other than the employee one untouched.
    ''' </summary>
    Private Sub ClearControl()
        If Not (UserDEP = "normal" Or UserDEP = "purchase") Then
            TbxACCode.Text = ""
            TbxAssetCode.Text = ""
            TbxPurchaseCode.Text = ""
            TbxDesc.Text = ""
            TbxModel.Text = ""
            TbxQty.Text = ""
            TbxPrice.Text = ""
            TbxREF.Text = ""
            TbxBuyDate.Text = ""
            TbxFirstUseDate.Text = ""
            TbxEndDate.Text = ""
            TbxTransDate.Text = ""
            TbxLife.Text = ""
            tbxRATE.Text = ""
            TbxExpireDate.Text = ""
            TbxRemark.Text = ""
            CbxIsReportDisplay.Checked = False
            TbxLocation.Text = ""
            tbxDestroyNo.Text = ""
            chkDepreFlag.Checked = False
            ChkExtBr.Checked = False
            ImgAsset.Image = Nothing
            BtxUploadImageAsset.Text = ""

            LueEmpCode.EditValue = Nothing
            TbxEmpName.Text = ""
        End If
    End Sub

    Private Sub setTransferAssetCtl()
        ' Checking the box shows the from/to transfer fields and locks the account code and the
        ' depreciation flag. Both branches blank the transfer boxes, so toggling the box discards
        ' whatever was typed into them or loaded from the grid.
        If CbxTransfered.CheckState = CheckState.Checked Then
            lblTransFrom.Visible = True
            lblTransTo.Visible = True
            tbxTransFrom.Text = ""
            tbxTransTo.Text = ""
            tbxTransFrom.Visible = True
            tbxTransTo.Visible = True

            TbxACCode.Enabled = False
            chkDepreFlag.Enabled = False
        Else
            lblTransFrom.Visible = False
            lblTransTo.Visible = False
            tbxTransFrom.Text = ""
            tbxTransTo.Text = ""
            tbxTransFrom.Visible = False
            tbxTransTo.Visible = False

            ' Unchecking enables TbxACCode only for the roles that setProgramPermission
            ' allows to edit it.
            TbxACCode.Enabled = (UserDEP = "manager" Or UserDEP = "account")
            chkDepreFlag.Enabled = True
        End If
    End Sub

    'เปลี่ยน Label ชนิดของ Asset ให้ตรงตาม Tab ที่ Active
    Public Sub setAssetTypeLabel()
        lblAssetType.Text = XtraTabControl1.SelectedTabPage.Text
        ' The query from getGroupQryStr limits the groups to the asset type of the newly selected
        ' tab, so the group list is rebuilt on every tab change.
        fillLookup(sqlconn, getGroupQryStr(), LueAssetGroup, "ASSET_GROUP", "ASSET_GROUP_DESC", "ASSET_GROUP", "ASSET_GROUP", False)

        fillLookup(sqlconn, depSqlStr, LueDepartCode, "DEPARTMENT_ID", "DEPARTMENT_NAME", "DEPARTMENT_ID", "DEPARTMENT_ID", True)

    End Sub

    ''' <summary>
    ''' Builds the group query for the current tab. The zero-based tab index plus one becomes
    ''' ASSET_TYPE, so the third tab (index 2) gives ASSET_TYPE = '3'. The value comes from an
    ''' integer, not from typed text.
    ''' </summary>
    Private Function getGroupQryStr() As String
        getGroupQryStr = "SELECT ASSET_GROUP, ASSET_GROUP_DESC from SOLDEVO_GROUP where ASSET_TYPE = '" & _
        (XtraTabControl1.SelectedTabPageIndex + 1).ToString & "' ORDER BY ASSET_GROUP ASC"

    End Function

    ''' <summary>
    ''' Searches GridCtr's main view from row 0 for the first row whose ColumnName cell equals
    ''' SearchText, focuses it in GridViewCtr and returns its row handle. The search runs in
    ''' GridCtr.MainView but focus is set on GridViewCtr, so the focused row is the one found only
    ''' when both are the same view. If anything throws, for instance the cast of MainView, the
    ''' message is shown and 0, the starting value, is returned.
    ''' </summary>
    Private Function FindGridRow(ByVal GridCtr As DevExpress.XtraGrid.GridControl, _
                          ByVal GridViewCtr As DevExpress.XtraGrid.Views.Grid.GridView, _
                          ByVal ColumnName As String, _
                          ByVal SearchText As String) As Integer

        Dim FindView As DevExpress.XtraGrid.Views.Base.ColumnView = CType(GridCtr.MainView, DevExpress.XtraGrid.Views.Base.ColumnView)
        Dim FindCol As DevExpress.XtraGrid.Columns.GridColumn
        Dim FindRow As Integer = 0

        Try
            FindCol = FindView.Columns(ColumnName)
            FindRow = FindView.LocateByValue(0, FindCol, SearchText)
            ' When nothing matches, the handle LocateByValue gives for "no match" is still
            ' assigned to FocusedRowHandle and returned to the caller.
            GridViewCtr.FocusedRowHandle = FindRow
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Return FindRow
    End Function
    ''' <summary>
    ''' Picks the role in a fixed order: the manager flag beats the account flag, which beats the
    ''' department test, and every other user becomes "normal". Manager and account get identical
    ''' rights: editable grid, delete, account check, process-all, status update, group and transfer
    ''' editing, and account code entry. Purchase and normal get the same restricted set, and their
    ''' department lookup is set to their own Department.
    ''' </summary>
    Private Sub setProgramPermission()
        ' Disabled first so that only the manager and account branches switch it back on.
        TbxACCode.Enabled = False

        If LoginManagerFlag.ToString = "*" Then 'ผ่านตรวจแล้วเป็น * ให้เข้าได้หมด
            UserDEP = "manager"
            BtnEditAssetGroup.Enabled = True
            BtnTransOut.Visible = True
            BtnDel.Visible = True
            btnAccCheck.Visible = True

            GridView1.OptionsBehavior.Editable = True

            btnProcessAll.Visible = True
            btnUpdateStatus.Visible = True

            TbxACCode.Enabled = True

            btnTransEdit.Enabled = True

        ElseIf LoginAccountFlag.ToString = "*" Then
            UserDEP = "account"
            BtnEditAssetGroup.Enabled = True
            BtnTransOut.Visible = True
            BtnDel.Visible = True
            btnAccCheck.Visible = True

            GridView1.OptionsBehavior.Editable = True

            btnProcessAll.Visible = True
            btnUpdateStatus.Visible = True

            TbxACCode.Enabled = True

            btnTransEdit.Enabled = True

        ElseIf Department = "B33" Or Department = "N05" Or Department = "H04" Then
            UserDEP = "purchase"
            ' Non-privileged users get their own department preselected, and displayGrid reads
            ' this lookup as its department filter.
            LueDepartCode.EditValue = Department.ToString
            BtnEditAssetGroup.Enabled = False
            BtnTransOut.Visible = True

            BtnDel.Visible = False

            btnAccCheck.Visible = False

            GridView1.OptionsBehavior.Editable = False

            btnProcessAll.Visible = False
            btnUpdateStatus.Visible = False

            TbxACCode.Enabled = False

            btnTransEdit.Enabled = False
        Else
            UserDEP = "normal"
            LueDepartCode.EditValue = Department.ToString
            BtnEditAssetGroup.Enabled = False
            BtnTransOut.Visible = True

            BtnDel.Visible = False

            btnAccCheck.Visible = False

            GridView1.OptionsBehavior.Editable = False

            btnProcessAll.Visible = False
            btnUpdateStatus.Visible = False

            TbxACCode.Enabled = False

            btnTransEdit.Enabled = False

        End If

    End Sub


    ''' <summary>
    ''' Reloads the grid data for the current tab, group and department. The connection is opened
    ''' only if it is closed, but Finally closes it in every case, even if it was already open on
    ''' entry. An error after DataSet1.Clear is shown in a message box and leaves the data empty.
    ''' </summary>
    Private Sub displayGrid()

        Try
            Dim assetGroup As String
            Dim assetType As String
            Dim deptCode As String
            Dim sqlCmd As SqlCommand
            Dim sqlAdtr As SqlDataAdapter
            Dim whereCode As String

            ' Emptied before refilling so rows from the previous filter do not remain next to the
            ' new result.
            DataSet1.Clear()

            If sqlconn.State = ConnectionState.Closed Then
                sqlconn.Open()
            End If

            sqlCmd = sqlconn.CreateCommand
            sqlAdtr = New SqlDataAdapter

            assetType = CStr(XtraTabControl1.SelectedTabPageIndex + 1)
            ' CType of a Nothing EditValue gives Nothing, and VB string comparison treats Nothing
            ' as equal to "". An unset lookup therefore counts as "no filter" in the tests below.
            assetGroup = CType(LueAssetGroup.EditValue, String)
            deptCode = CType(LueDepartCode.EditValue, String)

            ' Two filter modes. With "transferred" checked, rows must carry TRANS_FLAG '*' and be
            ' transferred to the chosen department. Otherwise the department is matched against
            ' characters 6 to 8 of ASSET_CODE, and an empty @deptCode turns that test off.
            ' Example: SUBSTRING('12345B3301',6,3) is 'B33', so that code matches department B33.
            ' The fragment ends in AND so each branch can append its own conditions.
            whereCode = CType(IIf(CbxTransfered.Checked, "AI.TRANS_FLAG = '*' and AI.TRANSFER_TO = @transferTo AND ", "(@deptCode = '' OR SUBSTRING(AI.ASSET_CODE,6,3) = @deptCode) AND "), String)

            ' Concatenating with "" turns a Nothing EditValue into an empty string, so no
            ' parameter value is null. @transferTo and @deptCode both come from the department
            ' lookup.
            sqlCmd.Parameters.AddWithValue("@transferTo", "" & LueDepartCode.EditValue)
            sqlCmd.Parameters.AddWithValue("@deptCode", "" & deptCode)
            sqlCmd.Parameters.AddWithValue("@assetType", assetType)
            sqlCmd.Parameters.AddWithValue("@assetGroup", "" & assetGroup)

            ' The four branches share one SELECT and differ only in whether AI.ASSET_GROUP =
            ' @assetGroup is appended. The department test travels in whereCode in every branch,
            ' so the first and third texts are identical, as are the second and fourth. Dates come
            ' back as dd/mm/yyyy text (style 103). *= is the old left outer join syntax, so items
            ' with no matching group or employee still appear. PHOTO_ASSET falls back to the
            ' group's photo, and TRANSFER_FROM falls back to TEMP_TRANS_FROM.
            If assetGroup = "" And deptCode = "" Then

                sqlCmd.CommandText = " SELECT CONVERT(VARCHAR(20),AI.BUY_DATE,103) BUY_DATE, CONVERT(VARCHAR(20),AI.EXPIRE_DATE,103) EXPIRE_DATE, CONVERT(VARCHAR(20),AI.BEGIN_DATE,103) BEGIN_DATE, CONVERT(VARCHAR(20),AI.END_DATE,103) END_DATE, CONVERT(VARCHAR(20),AI.TRANS_DATE,103) TRANS_DATE, AI.ASSET_CODE, AI.ASSET_GROUP, AI.ASSET_TYPE, AI.AC_CODE " & _
                " , AI.DESCRIPTION [ASSET_GROUP_DESC] " & _
                " , AI.PURCHASE_CODE,AI.MODEL,AI.QTY,AI.PRICE,AI.REF,isnull(AI.LIFE,0) LIFE,AI.REMARK, AI.CANCEL_FLAG, AI.REPORT_DP_FLAG, AI.LOCATION, AI.TRANS_FLAG, CASE WHEN AI.TRANSFER_FROM IS NOT NULL THEN AI.TRANSFER_FROM ELSE AI.TEMP_TRANS_FROM END [TRANSFER_FROM], AI.TRANSFER_TO, AI.DESTROY_FLAG, AI.DEPRE_FLAG, AI.DESTROY_NO, AI.TEMP_TRANS_FROM, CASE WHEN AI.PHOTO_ASSET IS NULL THEN AG.PHOTO_ASSET ELSE AI.PHOTO_ASSET END PHOTO_ASSET, AI.EXT_BR_FLAG " & _
                " , AI.EMP_CODE, E.PNAME EMP_NAME " & _
                " FROM SOLDEVO_ITEM AI, SOLDEVO_GROUP AG ,CS_EMPLOYEE E " & _
                " WHERE AI.ASSET_GROUP *= AG.ASSET_GROUP AND AI.ASSET_TYPE *= AG.ASSET_TYPE AND AI.EMP_CODE *= E.PCODE AND " & _
                whereCode & " AI.ASSET_TYPE = @assetType" & _
                " ORDER BY AI.ASSET_GROUP, AI.ASSET_CODE, AI.AC_CODE ASC"

            ElseIf Not assetGroup = "" And deptCode = "" Then
                sqlCmd.CommandText = " SELECT CONVERT(VARCHAR(20),AI.BUY_DATE,103) BUY_DATE, CONVERT(VARCHAR(20),AI.EXPIRE_DATE,103) EXPIRE_DATE, CONVERT(VARCHAR(20),AI.BEGIN_DATE,103) BEGIN_DATE, CONVERT(VARCHAR(20),AI.END_DATE,103) END_DATE, CONVERT(VARCHAR(20),AI.TRANS_DATE,103) TRANS_DATE, AI.ASSET_CODE, AI.ASSET_GROUP, AI.ASSET_TYPE, AI.AC_CODE " & _
                " , AI.DESCRIPTION [ASSET_GROUP_DESC] " & _
                " , AI.PURCHASE_CODE,AI.MODEL,AI.QTY,AI.PRICE,AI.REF,isnull(AI.LIFE,0) LIFE,AI.REMARK, AI.CANCEL_FLAG, AI.REPORT_DP_FLAG, AI.LOCATION, AI.TRANS_FLAG, CASE WHEN AI.TRANSFER_FROM IS NOT NULL THEN AI.TRANSFER_FROM ELSE AI.TEMP_TRANS_FROM END [TRANSFER_FROM], AI.TRANSFER_TO, AI.DESTROY_FLAG, AI.DEPRE_FLAG, AI.DESTROY_NO, AI.TEMP_TRANS_FROM, CASE WHEN AI.PHOTO_ASSET IS NULL THEN AG.PHOTO_ASSET ELSE AI.PHOTO_ASSET END PHOTO_ASSET, AI.EXT_BR_FLAG " & _
                " , AI.EMP_CODE, E.PNAME EMP_NAME " & _
                " FROM SOLDEVO_ITEM AI, SOLDEVO_GROUP AG,CS_EMPLOYEE E " & _
                " WHERE AI.ASSET_GROUP *= AG.ASSET_GROUP AND AI.ASSET_TYPE *= AG.ASSET_TYPE AND AI.EMP_CODE *= E.PCODE AND " & _
                 whereCode & " AI.ASSET_TYPE = @assetType AND AI.ASSET_GROUP = @assetGroup" & _
                 " ORDER BY AI.ASSET_GROUP, AI.ASSET_CODE, AI.AC_CODE ASC"

            ElseIf assetGroup = "" And Not deptCode = "" Then
                sqlCmd.CommandText = " SELECT CONVERT(VARCHAR(20),AI.BUY_DATE,103) BUY_DATE, CONVERT(VARCHAR(20),AI.EXPIRE_DATE,103) EXPIRE_DATE, CONVERT(VARCHAR(20),AI.BEGIN_DATE,103) BEGIN_DATE, CONVERT(VARCHAR(20),AI.END_DATE,103) END_DATE, CONVERT(VARCHAR(20),AI.TRANS_DATE,103) TRANS_DATE, AI.ASSET_CODE, AI.ASSET_GROUP, AI.ASSET_TYPE, AI.AC_CODE " & _
                " , AI.DESCRIPTION [ASSET_GROUP_DESC] " & _
                " , AI.PURCHASE_CODE,AI.MODEL,AI.QTY,AI.PRICE,AI.REF,isnull(AI.LIFE,0) LIFE,AI.REMARK, AI.CANCEL_FLAG, AI.REPORT_DP_FLAG, AI.LOCATION, AI.TRANS_FLAG, CASE WHEN AI.TRANSFER_FROM IS NOT NULL THEN AI.TRANSFER_FROM ELSE AI.TEMP_TRANS_FROM END [TRANSFER_FROM], AI.TRANSFER_TO, AI.DESTROY_FLAG, AI.DEPRE_FLAG, AI.DESTROY_NO, AI.TEMP_TRANS_FROM, CASE WHEN AI.PHOTO_ASSET IS NULL THEN AG.PHOTO_ASSET ELSE AI.PHOTO_ASSET END PHOTO_ASSET, AI.EXT_BR_FLAG " & _
                " , AI.EMP_CODE, E.PNAME EMP_NAME " & _
                " FROM SOLDEVO_ITEM AI, SOLDEVO_GROUP AG,CS_EMPLOYEE E " & _
                " WHERE AI.ASSET_GROUP *= AG.ASSET_GROUP AND AI.ASSET_TYPE *= AG.ASSET_TYPE AND AI.EMP_CODE *= E.PCODE AND " & _
                whereCode & " AI.ASSET_TYPE = @assetType" & _
                " ORDER BY AI.ASSET_GROUP, AI.ASSET_CODE, AI.AC_CODE ASC"

            Else
                sqlCmd.CommandText = " SELECT CONVERT(VARCHAR(20),AI.BUY_DATE,103) BUY_DATE, CONVERT(VARCHAR(20),AI.EXPIRE_DATE,103) EXPIRE_DATE, CONVERT(VARCHAR(20),AI.BEGIN_DATE,103) BEGIN_DATE, CONVERT(VARCHAR(20),AI.END_DATE,103) END_DATE, CONVERT(VARCHAR(20),AI.TRANS_DATE,103) TRANS_DATE, AI.ASSET_CODE, AI.ASSET_GROUP, AI.ASSET_TYPE, AI.AC_CODE " & _
                " , AI.DESCRIPTION [ASSET_GROUP_DESC] " & _
                " , AI.PURCHASE_CODE,AI.MODEL,AI.QTY,AI.PRICE,AI.REF,isnull(AI.LIFE,0) LIFE,AI.REMARK, AI.CANCEL_FLAG, AI.REPORT_DP_FLAG, AI.LOCATION, AI.TRANS_FLAG, CASE WHEN AI.TRANSFER_FROM IS NOT NULL THEN AI.TRANSFER_FROM ELSE AI.TEMP_TRANS_FROM END [TRANSFER_FROM], AI.TRANSFER_TO, AI.DESTROY_FLAG, AI.DEPRE_FLAG, AI.DESTROY_NO, AI.TEMP_TRANS_FROM, CASE WHEN AI.PHOTO_ASSET IS NULL THEN AG.PHOTO_ASSET ELSE AI.PHOTO_ASSET END PHOTO_ASSET, AI.EXT_BR_FLAG " & _
                " , AI.EMP_CODE, E.PNAME EMP_NAME " & _
                " FROM SOLDEVO_ITEM AI, SOLDEVO_GROUP AG,CS_EMPLOYEE E " & _
                " WHERE AI.ASSET_GROUP *= AG.ASSET_GROUP AND AI.ASSET_TYPE *= AG.ASSET_TYPE AND AI.EMP_CODE *= E.PCODE AND " & _
                whereCode & " AI.ASSET_TYPE = @assetType AND AI.ASSET_GROUP = @assetGroup" & _
                " ORDER BY AI.ASSET_GROUP, AI.ASSET_CODE, AI.AC_CODE ASC"

            End If

            sqlAdtr.SelectCommand = sqlCmd
            sqlAdtr.Fill(DataTable1)

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Closes even a connection that was open before the call, so callers cannot rely on
            ' sqlconn staying open afterwards.
            sqlconn.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Copies the chosen group's description into TbxDesc. If the group has no row, TbxDesc keeps
    ''' its current text. Open is called without checking State, so an already open sqlconn raises
    ''' an error that msgErr reports, and Finally then closes the connection.
    ''' </summary>
    Private Sub setAutoDescription()
        Dim sqlCmd As SqlCommand
        Dim sqlDtr As SqlDataReader

        Try
            sqlconn.Open()

            sqlCmd = sqlconn.CreateCommand
            sqlCmd.CommandText = "SELECT ASSET_GROUP_DESC FROM SOLDEVO_GROUP WHERE ASSET_GROUP = @assetGroup "
            sqlCmd.Parameters.AddWithValue("@assetGroup", "" & LueAssetGroup.EditValue)
            sqlDtr = sqlCmd.ExecuteReader

            If sqlDtr.Read Then
                TbxDesc.Text = sqlDtr("ASSET_GROUP_DESC").ToString
            End If
            sqlDtr.Close()

        Catch ex As Exception
            msgErr(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Loads the focused row into the entry fields only when the grid has rows and exactly one row
    ''' is selected. Otherwise it blanks the same fields except TbxDesc, whatever the role, unlike
    ''' ClearControl. Values are read from the focused row; the selection count only decides which
    ''' branch runs.
    ''' </summary>
    Private Sub getSlctRowDetailFromGrid()

        If GridView1.RowCount > 0 And GridView1.SelectedRowsCount = 1 Then

            TbxAssetCode.Text = GridView1.GetFocusedRowCellValue("ASSET_CODE").ToString
            TbxACCode.Text = GridView1.GetFocusedRowCellValue("AC_CODE").ToString
            TbxPurchaseCode.Text = GridView1.GetFocusedRowCellValue("PURCHASE_CODE").ToString
            TbxDesc.Text = GridView1.GetFocusedRowCellValue("ASSET_GROUP_DESC").ToString
            TbxModel.Text = GridView1.GetFocusedRowCellValue("MODEL").ToString
            TbxQty.Text = GridView1.GetFocusedRowCellValue("QTY").ToString
            TbxPrice.Text = GridView1.GetFocusedRowCellValue("PRICE").ToString
            TbxREF.Text = GridView1.GetFocusedRowCellValue("REF").ToString
            ' Dates already arrive as dd/mm/yyyy text from displayGrid's query, so no conversion
            ' happens here.
            TbxBuyDate.Text = GridView1.GetFocusedRowCellValue("BUY_DATE").ToString
            TbxFirstUseDate.Text = GridView1.GetFocusedRowCellValue("BEGIN_DATE").ToString
            TbxLife.Text = GridView1.GetFocusedRowCellValue("LIFE").ToString

            TbxExpireDate.Text = GridView1.GetFocusedRowCellValue("EXPIRE_DATE").ToString
            TbxEndDate.Text = GridView1.GetFocusedRowCellValue("END_DATE").ToString
            TbxTransDate.Text = GridView1.GetFocusedRowCellValue("TRANS_DATE").ToString

            TbxRemark.Text = GridView1.GetFocusedRowCellValue("REMARK").ToString
            TbxLocation.Text = GridView1.GetFocusedRowCellValue("LOCATION").ToString

            ' The From box is filled from TEMP_TRANS_FROM, not from the TRANSFER_FROM column that
            ' the query builds with a fallback.
            tbxTransFrom.Text = GridView1.GetFocusedRowCellValue("TEMP_TRANS_FROM").ToString
            tbxTransTo.Text = GridView1.GetFocusedRowCellValue("TRANSFER_TO").ToString

            ' Flag columns hold '*' when set. Any other value, including DBNull (whose ToString is
            ' ""), leaves the box unchecked.
            CbxIsReportDisplay.Checked = IIf(GridView1.GetFocusedRowCellValue("REPORT_DP_FLAG").ToString = "*", True, False)
            CbxDestroyed.Checked = IIf(GridView1.GetFocusedRowCellValue("DESTROY_FLAG").ToString = "*", True, False)
            ' Rate is 100 divided by LIFE, rounded to a whole number before two decimals are
            ' shown. LIFE 3 gives 33.33, rounded to 33, shown as "33.00". LIFE 8 gives 12.5, which
            ' Math.Round's default to-even rounding turns into 12, shown as "12.00". Because / is
            ' floating division, a LIFE of 0 (the query maps null to 0) gives infinity rather than
            ' an exception.
            tbxRATE.Text = Math.Round(100 / CInt(TbxLife.Text)).ToString("0.00")
            chkDepreFlag.Checked = IIf(GridView1.GetFocusedRowCellValue("DEPRE_FLAG").ToString = "*", True, False)

            ChkExtBr.Checked = IIf(GridView1.GetFocusedRowCellValue("EXT_BR_FLAG").ToString = "*", True, False)

            tbxDestroyNo.Text = GridView1.GetFocusedRowCellValue("DESTROY_NO").ToString
            ImgAsset.Image = ImageFromStream(GridView1.GetFocusedRowCellValue("PHOTO_ASSET"))

            ' ToString turns a missing employee into "" here, whereas the clearing branch sets the
            ' lookup to Nothing.
            LueEmpCode.EditValue = GridView1.GetFocusedRowCellValue("EMP_CODE").ToString
            TbxEmpName.Text = GridView1.GetFocusedRowCellValue("EMP_NAME").ToString

        Else
            'clear
            TbxACCode.Text = ""
            TbxAssetCode.Text = ""
            TbxPurchaseCode.Text = ""
            TbxModel.Text = ""
            TbxQty.Text = ""
            TbxPrice.Text = ""
            TbxREF.Text = ""
            TbxBuyDate.Text = ""
            TbxFirstUseDate.Text = ""
            TbxLife.Text = ""
            TbxExpireDate.Text = ""
            TbxEndDate.Text = ""
            TbxTransDate.Text = ""
            TbxRemark.Text = ""
            TbxLocation.Text = ""
            tbxTransFrom.Text = ""
            tbxTransTo.Text = ""
            tbxRATE.Text = ""
            CbxIsReportDisplay.CheckState = CheckState.Unchecked
            CbxDestroyed.CheckState = CheckState.Unchecked
            chkDepreFlag.Checked = False
            ChkExtBr.Checked = False
            tbxDestroyNo.Text = ""
            ImgAsset.Image = Nothing

            LueEmpCode.EditValue = Nothing
            TbxEmpName.Text = ""
        End If

    End Sub

End Class
