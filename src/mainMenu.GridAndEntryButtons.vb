' Handlers for an asset register form. Selecting a grid row copies that row into the entry
' controls. Leaving some fields fills in derived values such as the expiry date, the rate and the
' next asset number. The Edit and Delete buttons check the login flags before calling the save
' routines or a delete stored procedure. All handlers share DataTable1, which backs GridView1, the
' sqlconn connection, which is opened and closed around each use, and CbxTransfered, which
' switches between normal and transfer mode.
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Imports System.Globalization
Partial Public Class mainMenu
    Inherits System.Windows.Forms.Form

    Private Sub GridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridView1.Click
        ' The grid-focus check means row changes made while the grid lacks focus, for example when
        ' the table is reloaded, leave the entry fields untouched.
        If gridControl1.IsFocused Then
            If DataTable1.Rows.Count > 0 Then
                TbxAssetCode.Text = GridView1.GetFocusedRowCellValue("ASSET_CODE").ToString
                TbxACCode.Text = GridView1.GetFocusedRowCellValue("AC_CODE").ToString
                TbxPurchaseCode.Text = GridView1.GetFocusedRowCellValue("PURCHASE_CODE").ToString
                TbxDesc.Text = GridView1.GetFocusedRowCellValue("ASSET_GROUP_DESC").ToString
                TbxModel.Text = GridView1.GetFocusedRowCellValue("MODEL").ToString
                TbxQty.Text = GridView1.GetFocusedRowCellValue("QTY").ToString
                TbxPrice.Text = GridView1.GetFocusedRowCellValue("PRICE").ToString
                TbxREF.Text = GridView1.GetFocusedRowCellValue("REF").ToString
                TbxBuyDate.Text = GridView1.GetFocusedRowCellValue("BUY_DATE").ToString
                TbxFirstUseDate.Text = GridView1.GetFocusedRowCellValue("BEGIN_DATE").ToString
                TbxLife.Text = GridView1.GetFocusedRowCellValue("LIFE").ToString
                TbxExpireDate.Text = GridView1.GetFocusedRowCellValue("EXPIRE_DATE").ToString
                TbxEndDate.Text = GridView1.GetFocusedRowCellValue("END_DATE").ToString
                TbxTransDate.Text = GridView1.GetFocusedRowCellValue("TRANS_DATE").ToString
                TbxRemark.Text = GridView1.GetFocusedRowCellValue("REMARK").ToString
                TbxLocation.Text = GridView1.GetFocusedRowCellValue("LOCATION").ToString
                tbxTransFrom.Text = GridView1.GetFocusedRowCellValue("TEMP_TRANS_FROM").ToString
                tbxTransTo.Text = GridView1.GetFocusedRowCellValue("TRANSFER_TO").ToString
                ' A flag column counts as set only when it holds exactly "*". Any other text,
                ' including an empty value, unchecks the box.
                CbxIsReportDisplay.Checked = IIf(GridView1.GetFocusedRowCellValue("REPORT_DP_FLAG").ToString = "*", True, False)
                CbxDestroyed.Checked = IIf(GridView1.GetFocusedRowCellValue("DESTROY_FLAG").ToString = "*", True, False)
                ' The rate is rounded to a whole number before it gets two decimals. A life of 3
                ' gives "33.00", and a life of 8 gives 12.5, which rounds to even as 12 and shows
                ' "12.00". TbxLife_Leave shows the unrounded "33.33".
                tbxRATE.Text = (Math.Round(100 / CInt(TbxLife.Text))).ToString("0.00")
                chkDepreFlag.Checked = IIf(GridView1.GetFocusedRowCellValue("DEPRE_FLAG").ToString = "*", True, False)
                ChkExtBr.Checked = IIf(GridView1.GetFocusedRowCellValue("EXT_BR_FLAG").ToString = "*", True, False)
                tbxDestroyNo.Text = GridView1.GetFocusedRowCellValue("DESTROY_NO").ToString
                ' ImageFromStream turns the PHOTO_ASSET cell value into the picture shown.
                ImgAsset.Image = ImageFromStream(GridView1.GetFocusedRowCellValue("PHOTO_ASSET"))
                LueEmpCode.EditValue = GridView1.GetFocusedRowCellValue("EMP_CODE").ToString()
                TbxEmpName.Text = GridView1.GetFocusedRowCellValue("EMP_NAME").ToString()

            End If
        End If
    End Sub
    ''' <summary>
    ''' The body is line for line the same as GridView1_Click, so keyboard navigation fills the form
    ''' just as a click does. A column change must be made in both handlers.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged

        If gridControl1.IsFocused Then
            If DataTable1.Rows.Count > 0 Then
                TbxAssetCode.Text = GridView1.GetFocusedRowCellValue("ASSET_CODE").ToString
                TbxACCode.Text = GridView1.GetFocusedRowCellValue("AC_CODE").ToString
                TbxPurchaseCode.Text = GridView1.GetFocusedRowCellValue("PURCHASE_CODE").ToString
                TbxDesc.Text = GridView1.GetFocusedRowCellValue("ASSET_GROUP_DESC").ToString
                TbxModel.Text = GridView1.GetFocusedRowCellValue("MODEL").ToString
                TbxQty.Text = GridView1.GetFocusedRowCellValue("QTY").ToString
                TbxPrice.Text = GridView1.GetFocusedRowCellValue("PRICE").ToString
                TbxREF.Text = GridView1.GetFocusedRowCellValue("REF").ToString
                TbxBuyDate.Text = GridView1.GetFocusedRowCellValue("BUY_DATE").ToString
                TbxFirstUseDate.Text = GridView1.GetFocusedRowCellValue("BEGIN_DATE").ToString
                TbxLife.Text = GridView1.GetFocusedRowCellValue("LIFE").ToString
                TbxExpireDate.Text = GridView1.GetFocusedRowCellValue("EXPIRE_DATE").ToString
                TbxEndDate.Text = GridView1.GetFocusedRowCellValue("END_DATE").ToString
                TbxTransDate.Text = GridView1.GetFocusedRowCellValue("TRANS_DATE").ToString
                TbxRemark.Text = GridView1.GetFocusedRowCellValue("REMARK").ToString
                TbxLocation.Text = GridView1.GetFocusedRowCellValue("LOCATION").ToString
                tbxTransFrom.Text = GridView1.GetFocusedRowCellValue("TEMP_TRANS_FROM").ToString
                tbxTransTo.Text = GridView1.GetFocusedRowCellValue("TRANSFER_TO").ToString
                CbxIsReportDisplay.Checked = IIf(GridView1.GetFocusedRowCellValue("REPORT_DP_FLAG").ToString = "*", True, False)
                CbxDestroyed.Checked = IIf(GridView1.GetFocusedRowCellValue("DESTROY_FLAG").ToString = "*", True, False)
                tbxRATE.Text = (Math.Round(100 / CInt(TbxLife.Text))).ToString("0.00")
                chkDepreFlag.Checked = IIf(GridView1.GetFocusedRowCellValue("DEPRE_FLAG").ToString = "*", True, False)
                ChkExtBr.Checked = IIf(GridView1.GetFocusedRowCellValue("EXT_BR_FLAG").ToString = "*", True, False)
                tbxDestroyNo.Text = GridView1.GetFocusedRowCellValue("DESTROY_NO").ToString
                ImgAsset.Image = ImageFromStream(GridView1.GetFocusedRowCellValue("PHOTO_ASSET"))
                LueEmpCode.EditValue = GridView1.GetFocusedRowCellValue("EMP_CODE").ToString()
                TbxEmpName.Text = GridView1.GetFocusedRowCellValue("EMP_NAME").ToString()
            End If

        End If
    End Sub
    Private Sub LueDepartCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LueDepartCode.Leave
        Dim SumResult As String

        ' Nothing happens until a department is chosen. Choosing one reloads the grid for it.
        If LueDepartCode.EditValue Is Nothing Then Exit Sub

        displayGrid()


        If Not CbxTransfered.Checked Then
            ' Auto-numbering runs only in normal mode, with CbxOption4 checked and an asset code
            ' already typed.
            If CbxOption4.Checked And TbxAssetCode.Text <> "" Then
                ' อ่านเลขสุดท้าย
                SumResult = LastAssetCode()
                If SumResult <> "" Then
                    ' Characters 17 to 20 of the last stored code are read as a number and
                    ' increased, so "0041" becomes 42 and is written back as "0042". The typed
                    ' code must be at least 20 characters long. The new digits are appended to the
                    ' end, so they land in place of the old ones only when the code is exactly 20
                    ' characters.
                    SumResult = Val(SumResult.Substring(16, 4)) + 1
                    TbxAssetCode.Text = TbxAssetCode.Text.Remove(16, 4)

                    With TbxAssetCode
                        .Text = .Text + Val(SumResult).ToString("0000")
                    End With

                End If
            End If
        End If

    End Sub
    Private Sub BtnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnEdit.Click
        ' Users with LoginAccountFlag "*" or group "50" skip these checks. For anyone else, the
        ' first two checks leave only one path to saving: an asset code that already exists,
        ' entered in transfer mode.
        If LoginAccountFlag <> "*" AndAlso LoginUserGroup <> "50" Then

            If Not isExistAssetCode() Then
                MsgBox("ผู้ใช้แผนกอื่น นอกจากแผนกบัญชี ห้ามทำรายการเพิ่ม")
                Exit Sub
            End If


            If (Not CbxTransfered.Checked) And isExistAssetCode() Then
                MsgBox("ผู้ใช้แผนกอื่น นอกจากแผนกบัญชี ห้ามทำรายการแก้ไข")
                Exit Sub
            End If

            If Not CbxTransfered.Checked And TbxACCode.Text.Trim <> "" Then
                MsgBox("ผู้ใช้แผนกอื่น นอกจากแผนกบัญชี ห้ามกรอก A/C Code")
                Exit Sub
            End If

        End If

        ' Transfer mode saves through saveTransferAsset and then clears the controls. Normal mode
        ' calls saveAsset and leaves the entries on screen.
        If CbxTransfered.CheckState = CheckState.Checked Then
            saveTransferAsset()
            ClearControl()
        Else
            saveAsset()
        End If


    End Sub

    Private Sub TbxAssetCode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TbxAssetCode.KeyDown
        If CbxOption5.Checked Then

            ' With CbxOption5 on, Ctrl+Right jumps straight from the asset code to the employee
            ' name.
            If e.Control And e.KeyCode = Keys.Right Then
                TbxEmpName.Focus()
            End If

        End If
    End Sub

    Private Sub TbxAssetCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxAssetCode.Leave
        Dim status As Boolean = False
        ' If the typed code is not found, the A/C code is blanked, so it is not carried over from
        ' a previous asset.
        status = isExistAssetCode()

        If Not status Then
            TbxACCode.Text = ""
        End If

        If CbxTransfered.CheckState = CheckState.Unchecked Then
            ' In normal mode with CbxOption1 checked, leaving the field searches by the trimmed
            ' code and refreshes the grid.
            If CbxOption1.Checked Then
                status = searchByAssetCode(TbxAssetCode.Text.Trim, True)
                displayGrid()
            End If
        End If
    End Sub
    Private Sub TbxLife_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxLife.Leave

        If TbxBuyDate.Text <> "" And TbxLife.Text <> "" Then
            ' The Thai-format purchase date is converted and then parsed with en-US rules. The
            ' expiry date is one day before the purchase date plus the life in years, so a
            ' purchase on the first of a month with a 5-year life expires on the last day of the
            ' previous month, five years later.
            Dim BuyDate As DateTime = DateTime.Parse(convertTH2DB(TbxBuyDate.Text), New CultureInfo("en-US"))
            Dim ExpireDate As DateTime = BuyDate.AddDays(-1)
            ExpireDate = ExpireDate.AddYears(CInt(Val(TbxLife.Text)))
            ' The expiry date is written as dd/MM/yyyy with the Gregorian calendar of en-US.
            TbxExpireDate.Text = ExpireDate.ToString("dd/MM/yyyy", New CultureInfo("en-US"))

        End If

        If TbxLife.Text <> "" Then
            With tbxRATE
                ' The rate here is not rounded first. "N" gives two decimals in the current
                ' culture, so a life of 3 shows "33.33".
                .Text = (Val((100 / CInt(TbxLife.Text)))).ToString("N")
            End With
        Else
            ' Clearing the life also clears the rate, so no rate from an earlier value is left
            ' showing.
            tbxRATE.Text = ""
        End If
    End Sub
    Private Sub BtnDel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnDel.Click
        Dim dtr As DataRow
        Dim sqlCmd As SqlCommand

        ' Only users whose LoginAccountFlag is "*" may delete.
        If LoginAccountFlag <> "*" Then
            MsgBox("ผู้ใช้แผนกอื่น นอกจากแผนกบัญชี ห้ามใช้คำสั่งนี้")
            Exit Sub
        End If

        If CbxTransfered.CheckState = CheckState.Checked Then
            msgErr("ปุ่มบันทึกสถานะทั้งตารางไม่สามารถใช้บันทึกข้อมูลทรัพย์สินที่ถูกโอนมาได้ กรุณาใช้ปุ่มบันทึกรายการธรรมดาแทน")
            Exit Sub
        End If

        ' The asset code box only has to be non-empty to get past this check. The rows actually
        ' deleted are the ones marked in the grid below.
        If TbxAssetCode.Text = "" Then
            MsgBox("ยังไม่ได้ระบุ รหัสทรัพย์สิน ที่ต้องการลบ")
            Exit Sub
        End If

        If msgQA("ต้องการลบข้อมูลนี้หรือไม่") <> Windows.Forms.DialogResult.Yes Then
            Exit Sub
        End If

        Try
            sqlconn.Open()
            ' Each row whose DELETE_FLAG is "*" gets its own ASSET_DELETE call, with no shared
            ' transaction. If one call fails, the rows already deleted stay deleted and the rest
            ' are skipped.
            For Each dtr In DataTable1.Rows
                If dtr("DELETE_FLAG").ToString = "*" Then
                    sqlCmd = sqlconn.CreateCommand
                    sqlCmd.CommandType = CommandType.StoredProcedure
                    sqlCmd.CommandText = "[ASSET_DELETE]"
                    ' The asset type is the selected tab index plus one, so the first tab sends
                    ' "1".
                    sqlCmd.Parameters.AddWithValue("@ASSET_TYPE", (XtraTabControl1.SelectedTabPageIndex + 1).ToString)
                    sqlCmd.Parameters.AddWithValue("@ASSET_CODE", dtr("ASSET_CODE").ToString)
                    sqlCmd.Parameters.AddWithValue("@USER_ID", LoginUser)
                    sqlCmd.ExecuteNonQuery()
                End If
            Next
            msgOK("ลบข้อมูลเรียบร้อยแล้ว")

        Catch ex As Exception
            msgErr(ex.Message)
        Finally
            ' The connection is closed whether or not a delete failed. The grid is then reloaded
            ' either way.
            sqlconn.Close()
        End Try

        displayGrid()
    End Sub

    Private Sub btnReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        Dim repMainMenu As New reportMainMenu
        ' The report button is disabled once the report window opens. Nothing in this handler
        ' enables it again.
        btnReport.Enabled = False
        repMainMenu.Show()
    End Sub


    Private Sub btnClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClear.Click
        ' Both lookups are refilled after clearing. The asset groups come from getGroupQryStr, and
        ' the employee list includes only employees whose CANCEL_FLAG is null, ordered by PCODE.
        DataTable1.Clear()
        ClearTbx()
        fillLookup(sqlconn, getGroupQryStr(), LueAssetGroup, "ASSET_GROUP", "ASSET_GROUP_DESC", "ASSET_GROUP", "ASSET_GROUP", False)
        fillLookup(sqlconn, "SELECT PCODE, PNAME FROM CS_EMPLOYEE WHERE CANCEL_FLAG IS NULL ORDER BY PCODE ASC ", LueEmpCode, "PCODE", "PNAME", "PCODE", "PCODE", False)
        LueAssetGroup.Focus()
    End Sub

End Class
