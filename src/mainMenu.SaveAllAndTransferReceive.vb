' Handles the accounting side of the asset register form: saving the whole grid at once, receiving
' assets that another department has flagged for transfer, filling in employee names and clearing
' the entry fields. The bulk save walks DataTable1 and sends each live row to ASSET_SAVE inside
' one SqlTransaction, then reloads the grid and puts focus back on the same asset code. Receiving
' has two steps. Leaving tbxTransFrom checks SOLDEVO_ITEM for a transfer pending to the selected
' department and can propose a new code, and saveTransferAsset posts the transfer to
' ASSET_TR_SAVE. Every method opens and closes the shared form-level sqlconn for its own work, and
' all of them expect asset codes with the department at characters 5–7, the group at 9–14 and the
' running number at 16–19.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Math

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI

Partial Public Class mainMenu
    Inherits System.Windows.Forms.Form


    Private Sub btnSaveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveAll.Click

        ' The block applies only when both tests fail, so a user whose account flag is "*" or
        ' whose group is "50" may run the bulk save.
        If LoginAccountFlag <> "*" AndAlso LoginUserGroup <> "50" Then
            MsgBox("ผู้ใช้แผนกอื่น นอกจากแผนกบัญชี ห้ามใช้คำสั่งนี้")

        ElseIf CbxTransfered.CheckState = Windows.Forms.CheckState.Checked Then
            msgErr("ปุ่มบันทึกสถานะทั้งตารางไม่สามารถใช้บันทึกข้อมูลทรัพย์สินที่ถูกโอนมาได้ กรุณาใช้ปุ่มบันทึกรายการธรรมดาแทน")

        Else
            ' This check runs before any connection is opened. If any live row is marked destroyed
            ' with an empty END_DATE, the whole save stops and nothing is written. Deleted rows
            ' are skipped because reading Item on a Deleted DataRow throws.
            If DataTable1.Rows.Count > 0 Then
                Dim j As Integer
                For j = 0 To DataTable1.Rows.Count - 1
                    If DataTable1.Rows(j).RowState <> DataRowState.Deleted Then
                        If DataTable1.Rows(j).Item("DESTROY_FLAG").ToString = "*" And DataTable1.Rows(j).Item("END_DATE").ToString = "" Then
                            MsgBox("กรุณากรอก [วันที่ขาย/ทำลาย] ในตารางให้ครบถ้วน")
                            Exit Sub
                        End If

                    End If
                Next
            End If

            ' The focused asset code is remembered only when exactly one row is selected, because
            ' displayGrid reloads the grid and loses the focus. The code is looked up again after
            ' a successful save.
            Dim FocusAssetCode As String = ""
            If GridView1.SelectedRowsCount = 1 Then
                FocusAssetCode = GridView1.GetFocusedRowCellValue("ASSET_CODE").ToString
            End If

            Dim _Result As Boolean = False

            Try
                sqlconn.Open()
                ' All rows go through one transaction. If any ExecuteNonQuery throws, control
                ' jumps to Catch before Commit, so none of the rows in this batch are committed.
                Dim sqlT As SqlTransaction = sqlconn.BeginTransaction
                If DataTable1.Rows.Count > 0 Then
                    For Each dr As DataRow In DataTable1.Rows
                        If dr.RowState = DataRowState.Deleted Then Continue For
                        Dim sqlcmT As SqlCommand = sqlconn.CreateCommand
                        sqlcmT.CommandType = CommandType.StoredProcedure
                        sqlcmT.Transaction = sqlT
                        sqlcmT.CommandText = "[ASSET_SAVE]"
                        sqlcmT.Parameters.AddWithValue("@ASSET_GROUP", dr("ASSET_GROUP").ToString)
                        ' The asset type comes from the active tab, not from the row: the first
                        ' tab gives "1", the second gives "2", and so on.
                        sqlcmT.Parameters.AddWithValue("@ASSET_TYPE", (XtraTabControl1.SelectedTabPageIndex + 1).ToString)
                        ' Each optional text column becomes DBNull when it is empty, so the
                        ' procedure receives NULL rather than an empty string.
                        sqlcmT.Parameters.AddWithValue("@AC_CODE", IIf(dr("AC_CODE").ToString = "", DBNull.Value, dr("AC_CODE").ToString))
                        sqlcmT.Parameters.AddWithValue("@ASSET_CODE", dr("ASSET_CODE").ToString)
                        sqlcmT.Parameters.AddWithValue("@PURCHASE_CODE", IIf(dr("PURCHASE_CODE").ToString = "", DBNull.Value, dr("PURCHASE_CODE").ToString))
                        sqlcmT.Parameters.AddWithValue("@DESCRIPTION", IIf(dr("ASSET_GROUP_DESC").ToString = "", DBNull.Value, dr("ASSET_GROUP_DESC").ToString))
                        sqlcmT.Parameters.AddWithValue("@MODEL", IIf(dr("MODEL").ToString = "", DBNull.Value, dr("MODEL").ToString))
                        sqlcmT.Parameters.AddWithValue("@QTY", IIf(dr("QTY").ToString = "", DBNull.Value, dr("QTY").ToString))
                        sqlcmT.Parameters.AddWithValue("@PRICE", IIf(dr("PRICE").ToString = "", DBNull.Value, dr("PRICE").ToString))
                        sqlcmT.Parameters.AddWithValue("@REF", IIf(dr("REF").ToString = "", DBNull.Value, dr("REF").ToString))
                        sqlcmT.Parameters.AddWithValue("@BUY_DATE", IIf(dr("BUY_DATE").ToString = "", DBNull.Value, convertTH2DB(dr("BUY_DATE").ToString)))
                        sqlcmT.Parameters.AddWithValue("@BEGIN_DATE", IIf(dr("BEGIN_DATE").ToString = "", DBNull.Value, convertTH2DB(dr("BEGIN_DATE").ToString)))
                        sqlcmT.Parameters.AddWithValue("@LIFE", IIf(dr("LIFE").ToString = "", DBNull.Value, dr("LIFE").ToString))
                        sqlcmT.Parameters.AddWithValue("@EXPIRE_DATE", IIf(dr("EXPIRE_DATE").ToString = "", DBNull.Value, convertTH2DB(dr("EXPIRE_DATE").ToString)))
                        sqlcmT.Parameters.AddWithValue("@END_DATE", IIf(dr("END_DATE").ToString = "", DBNull.Value, convertTH2DB(dr("END_DATE").ToString)))
                        sqlcmT.Parameters.AddWithValue("@TRANS_DATE", IIf(dr("TRANS_DATE").ToString = "", DBNull.Value, convertTH2DB(dr("TRANS_DATE").ToString)))
                        sqlcmT.Parameters.AddWithValue("@REMARK", IIf(dr("REMARK").ToString = "", DBNull.Value, dr("REMARK").ToString))
                        ' Flag columns are normalised. REPORT_DP_FLAG and DESTROY_FLAG pass "*"
                        ' only when they hold exactly "*", and DEPRE_FLAG and EXT_BR_FLAG below
                        ' become "*" for any non-empty value.
                        sqlcmT.Parameters.AddWithValue("@REPORT_DP_FLAG", IIf(dr("REPORT_DP_FLAG").ToString = "*", "*", DBNull.Value))
                        sqlcmT.Parameters.AddWithValue("@DESTROY_FLAG", IIf(dr("DESTROY_FLAG").ToString = "*", "*", DBNull.Value))
                        sqlcmT.Parameters.AddWithValue("@LOCATION", IIf(dr("LOCATION").ToString = "", DBNull.Value, dr("LOCATION").ToString))
                        sqlcmT.Parameters.AddWithValue("@TRANSFER_TO", IIf(dr("TRANSFER_TO").ToString = "", DBNull.Value, dr("TRANSFER_TO").ToString))
                        sqlcmT.Parameters.AddWithValue("@TRANSFER_FROM", IIf(dr("TRANSFER_FROM").ToString = "", DBNull.Value, dr("TRANSFER_FROM").ToString))
                        sqlcmT.Parameters.AddWithValue("@DEPRE_FLAG", IIf(dr("DEPRE_FLAG").ToString = "", DBNull.Value, "*"))
                        sqlcmT.Parameters.AddWithValue("@DESTROY_NO", IIf(dr("DESTROY_NO").ToString <> "", dr("DESTROY_NO").ToString, DBNull.Value))
                        sqlcmT.Parameters.AddWithValue("@EXT_BR_FLAG", IIf(dr("EXT_BR_FLAG").ToString = "", DBNull.Value, "*"))
                        ' The photo is typed explicitly as VarBinary and takes the row value
                        ' directly, so a DBNull in the row goes through as NULL.
                        sqlcmT.Parameters.Add("@p_PHOTO_ASSET", SqlDbType.VarBinary)
                        sqlcmT.Parameters("@p_PHOTO_ASSET").Value = dr("PHOTO_ASSET")
                        sqlcmT.Parameters.AddWithValue("@USER_ID", LoginUser)
                        ' The bulk save always sends FORM_FLAG as NULL.
                        sqlcmT.Parameters.AddWithValue("@FORM_FLAG", DBNull.Value)
                        sqlcmT.Parameters.AddWithValue("@EMP_CODE", IIf(dr("EMP_CODE").ToString = "", DBNull.Value, dr("EMP_CODE").ToString))
                        sqlcmT.ExecuteNonQuery()
                    Next
                End If
                sqlT.Commit()
                _Result = True
            Catch ex As Exception
                _Result = False
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
            ' The grid is refreshed only after a successful commit. FindGridRow returning -999999
            ' is treated as not found, and focus is then left where the reload put it.
            If _Result Then
                msgOK("ข้อมูลทั้งตารางถูกบันทึกเรียบร้อย")
                displayGrid()

                If FocusAssetCode <> "" Then
                    Dim ii As Integer = FindGridRow(gridControl1, GridView1, "ASSET_CODE", FocusAssetCode)
                    If ii <> -999999 Then
                        GridView1.FocusedRowHandle = ii
                    End If
                End If
            End If


        End If

    End Sub


    ''' <summary>
    ''' An empty box does nothing. Otherwise the asset must be flagged with TRANS_FLAG "*" in
    ''' SOLDEVO_ITEM and be waiting for the currently selected department before a new code is
    ''' proposed.
    ''' </summary>
    Private Sub tbxTransFrom_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxTransFrom.Leave

        If tbxTransFrom.Text.Trim = "" Then

        Else
            Dim _CanCreateNewAsset As Boolean = False
            Dim _IsTransferedAsset As Boolean = False
            Dim _DepTransferedto As String = ""

            ''Check เป็นทรัพย์สินที่ถูกตั้งให้แผนกนี้รับโอนจริงหรือไม่
            sqlconn.Open()
            Try
                Dim sqlcm As SqlCommand = sqlconn.CreateCommand
                sqlcm.CommandText = "SELECT TRANS_FLAG, TRANSFER_TO FROM SOLDEVO_ITEM " & _
                                    "WHERE ASSET_CODE = @ASSET_CODE "
                sqlcm.Parameters.AddWithValue("@ASSET_CODE", tbxTransFrom.Text.Trim)
                Dim sdr As SqlDataReader = sqlcm.ExecuteReader
                ' If no SOLDEVO_ITEM row matches, the flags keep their False defaults and the same
                ' rejection branch is taken.
                If sdr.Read Then
                    If sdr("TRANS_FLAG").ToString = "*" Then
                        _IsTransferedAsset = True
                        _DepTransferedto = sdr("TRANSFER_TO").ToString

                    Else
                        _IsTransferedAsset = False
                    End If
                End If
                sdr.Close()
            Catch ex As Exception
                msgErr(ex.Message)
            Finally
                sqlconn.Close()
            End Try

            If _IsTransferedAsset Then ''ใช่ ทรัพย์สินนี้คือทรัพย์สินที่แผนกนี้จะทำการรับโอน
                ' Both the group and the department must be chosen first, because each one becomes
                ' part of the generated code.
                If LueDepartCode.EditValue Is Nothing Or LueAssetGroup.EditValue Is Nothing Then
                    msgErr("กรุณาเลือกกลุ่มทรัพย์สินและแผนกใหม่ของทรัพย์สินที่ต้องการกรอกรับโอนเสียก่อน")
                    tbxTransFrom.Text = ""

                ElseIf _DepTransferedto <> LueDepartCode.Text Then
                    msgErr("ทรัพย์สินนี้ไม่ได้ถูกตั้งโอนมาเพื่อแผนกที่กำลังถูกเลือกอยู่   ทรัพย์สินนี้กำลังรอถูกโอนไปยังแผนก " & _DepTransferedto)
                    tbxTransFrom.Text = ""

                Else
                    searchByAssetCode(tbxTransFrom.Text.Trim, False)

                    _CanCreateNewAsset = True
                    ' When option 4 is checked, the running number in characters 16–19 is raised
                    ' by one. For example, "...-0007" becomes "...-0008", and the Remove and
                    ' append keep it at four digits. The code must be at least 20 characters long.
                    If TbxAssetCode.Text <> "" Then

                        If CbxOption4.Checked And TbxAssetCode.Text <> "" Then
                            Dim _i As Integer = CInt(Val(TbxAssetCode.Text.Substring(16, 4)) + 1)
                            TbxAssetCode.Text = TbxAssetCode.Text.Remove(16, 4)
                            TbxAssetCode.Text += _i.ToString("0000")

                        End If

                    End If
                End If


            Else ''ไม่ใช่ ไม่ควรทำการกรอกรับโอนทรัพย์สินนี้
                msgErr("ทรัพย์สินนี้ไม่ใช่ทรัพย์สินที่ถูกโอนมา")
                tbxTransFrom.Text = ""

            End If


            If _CanCreateNewAsset Then ''หลังจัดการ TextBox ของ ทรัพย์สินที่ต้องการโอน และ ทรัพย์สินใหม่แล้ว ใหัถาม User ว่าต้องการให้ระบบ gen code ให้ไหม

                ' Yes builds a code from the old code's first five characters, then the new
                ' department, the group and "-0001". No clears TbxAssetCode so the user types
                ' their own code.
                If msgQA("ต้องการให้ระบบสร้างรหัสใหม่ให้หรือไม่?" & vbCrLf & "(หากเลือก No ผู้ใช้ต้องทำการสร้างรหัสทรัพย์สินใหม่เอง)") = Windows.Forms.DialogResult.Yes Then
                    Dim _NewID As String = (tbxTransFrom.Text.Substring(0, 5) & LueDepartCode.EditValue & "-" & LueAssetGroup.EditValue & "-0001") ''แผนกเก่า + แผนกใหม่ + หมวด + 0001

                    Dim _IsNewIdFree = False
                    ' The loop keeps raising the running number until IsExist reports the code
                    ' free for the current tab's type. For example, if "XXXXX100-GRP001-0001"
                    ' exists, characters 16–19 give 1, so the next try is "-0002". This assumes a
                    ' 3-character department and a 6-character group so the number stays at 16–19.
                    While _IsNewIdFree = False
                        If Not IsExist((XtraTabControl1.SelectedTabPageIndex + 1).ToString, _NewID) Then

                            _IsNewIdFree = True
                        Else
                            _NewID = (tbxTransFrom.Text.Substring(0, 5) & LueDepartCode.EditValue & "-" & LueAssetGroup.EditValue & "-") & (Convert.ToInt16(_NewID.Substring(16, 4)) + 1).ToString.PadLeft(4, "0"c)

                        End If
                    End While
                    TbxAssetCode.Text = _NewID
                Else
                    TbxAssetCode.Text = ""
                End If

            End If


        End If

    End Sub


    ''' <summary>
    ''' The employee code is looked up in CS_EMPLOYEE. If there is no match, TbxEmpName keeps its
    ''' previous text and is not cleared.
    ''' </summary>
    Private Sub LueEmpCode_Leave(sender As Object, e As EventArgs) Handles LueEmpCode.Leave
        If LueEmpCode.EditValue Is Nothing Then


        Else

            Try
                sqlconn.Open()
                Dim sqlcm As SqlCommand = sqlconn.CreateCommand
                sqlcm.CommandText = " SELECT PCODE, PNAME FROM CS_EMPLOYEE " & _
                                     " WHERE PCODE = @PCODE "
                sqlcm.Parameters.AddWithValue("@PCODE", LueEmpCode.EditValue)
                Dim sdr As SqlDataReader = sqlcm.ExecuteReader

                If sdr.Read Then
                    TbxEmpName.Text = sdr("PNAME").ToString
                End If


            Catch ex As Exception
                msgErr(ex.Message)
            Finally
                sqlconn.Close()

            End Try

        End If

    End Sub


    ''' <summary>
    ''' The checks run in order and stop at the first failure. The group-in-code check reads
    ''' characters 9–14, so the code must be at least 15 characters long before it can pass.
    ''' </summary>
    Private Sub saveTransferAsset()
        If LueAssetGroup.EditValue Is Nothing Then
            msgErr("ยังไม่ได้ระบุ หมวดทรัพย์สิน ที่ต้องการเพิ่ม")
            LueAssetGroup.Focus()

        ElseIf TbxAssetCode.Text = "" Then
            msgErr("ยังไม่ได้ระบุ รหัสทรัพย์สินบริษัท ที่ต้องการเพิ่ม")
            TbxAssetCode.Focus()


        ElseIf TbxAssetCode.Text.Substring(9, 6) <> LueAssetGroup.Text Then
            msgErr("กรอกหมวดทรัพย์สินในรหัสทรัพย์สินไม่ถูกต้อง")
            TbxAssetCode.Focus()
            TbxAssetCode.Select(9, 6)

        ElseIf (UserDEP = "purchase" Or UserDEP = "normal") And Department <> TbxAssetCode.Text.Substring(5, 3) Then
            msgErr("ไม่อนุญาติให้แก้ไขทรัพย์สินของแผนกอื่น")

        Else
            Dim _IsSaved As Boolean = False

            Dim OldASSET_CODE As String = GridView1.GetFocusedRowCellValue("ASSET_CODE").ToString
            ' The proposed code takes the focused row's TRANSFER_FROM and replaces every
            ' occurrence of the old department code with the selected department. For example,
            ' with old department "200" and new "100", "XXXXX200-GRP001-0003" becomes
            ' "XXXXX100-GRP001-0003".
            Dim NewAssetCode As String = GridView1.GetFocusedRowCellValue("TRANSFER_FROM").ToString.Replace(OldASSET_CODE.Substring(5, 3), LueDepartCode.EditValue.ToString)

            Dim _msgNotice As String = "ระบบกำลังจะทำการรับทรัพย์สิน" & vbCrLf & vbCrLf & "จากเดิมรหัส " & OldASSET_CODE & " และมาจากแผนก " & OldASSET_CODE.Substring(5, 3) & vbCrLf & vbCrLf & "และเปลี่ยนรหัสไปเป็น " & NewAssetCode & " เพื่อโอนเข้ามายังแผนก " & LueDepartCode.EditValue & vbCrLf & vbCrLf & "ยืนยันการกรอกรับโอนหรือไม่? " & vbCrLf & vbCrLf & "(หากรหัสทรัพย์สินใหม่ซ้ำกับที่มีอยู่แล้วในแผนกใหม่ ระบบจะเปลี่ยนเลขรันนิ่งให้อัตโนมัติ)"

            If msgQA(_msgNotice) = Windows.Forms.DialogResult.Yes Then

                Dim GridViewTextNewCode As String = TbxAssetCode.Text.Substring(0, 5) & LueDepartCode.EditValue & TbxAssetCode.Text.Substring(8, 12)
                sqlconn.Open()
                Dim sqlt As SqlTransaction = sqlconn.BeginTransaction
                Try
                    Dim sqlcm As SqlCommand = sqlconn.CreateCommand
                    sqlcm.Transaction = sqlt
                    sqlcm.CommandText = "[ASSET_TR_SAVE]"
                    sqlcm.CommandType = CommandType.StoredProcedure
                    ' TRANSFER_TO is cleared and TRANSFER_FROM records the code typed by the user.
                    sqlcm.Parameters.AddWithValue("@ASSET_CODE", NewAssetCode.Trim)
                    sqlcm.Parameters.AddWithValue("@TRANSFER_TO", DBNull.Value)
                    sqlcm.Parameters.AddWithValue("@TRANSFER_FROM", tbxTransFrom.Text.Trim)
                    sqlcm.Parameters.AddWithValue("@TRANS_DATE", IIf(TbxTransDate.Text = "", DBNull.Value, convertTH2DB(TbxTransDate.Text)))
                    sqlcm.Parameters.AddWithValue("@USER_ID", LoginUser)

                    sqlcm.Parameters.Add("@O_ASSET_CODE", SqlDbType.VarChar, 50)
                    sqlcm.Parameters("@O_ASSET_CODE").Direction = ParameterDirection.Output
                    sqlcm.ExecuteNonQuery()
                    ' The code actually saved is whatever the procedure returns in @O_ASSET_CODE.
                    ' It replaces the proposed value, and both the success message and the row
                    ' search below use it.
                    NewAssetCode = CStr(sqlcm.Parameters("@O_ASSET_CODE").Value)
                    sqlt.Commit()
                    _IsSaved = True
                Catch ex As Exception
                    ' Unlike the bulk save, this path rolls back explicitly before the connection
                    ' is closed.
                    sqlt.Rollback()
                    msgErr(ex.Message)
                Finally
                    sqlconn.Close()

                End Try

                If _IsSaved Then
                    msgOK("ทรัพย์สินถูกโอนไปยังรหัส " & NewAssetCode & " เรียบร้อย")
                    displayGrid()

                End If

                ' The grid is searched even when the save failed. A handle is used only if it is
                ' neither the -999999 not-found value nor negative.
                Dim i As Integer = FindGridRow(gridControl1, GridView1, "ASSET_CODE", NewAssetCode)
                If i <> -999999 Then
                    If i > -1 Then
                        GridView1.FocusedRowHandle = i

                    End If
                End If

                ' The running-number characters 16–19 are selected so the user can overtype them
                ' directly.
                TbxAssetCode.Select(16, 4)

            End If

        End If


    End Sub


    Private Sub ClearTbx()
        ' Users in the "normal" and "purchase" groups keep their department selected, since
        ' saveTransferAsset limits them to their own department anyway.
        If Not (UserDEP = "normal" Or UserDEP = "purchase") Then
            LueDepartCode.EditValue = Nothing

        End If
        LueAssetGroup.EditValue = Nothing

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

        ' The transferred and destroyed boxes are reset to Unchecked. Clearing CbxTransfered also
        ' lets btnSaveAll pass its transferred-asset check again.
        CbxTransfered.CheckState = Windows.Forms.CheckState.Unchecked
        CbxDestroyed.CheckState = Windows.Forms.CheckState.Unchecked
        ImgAsset.Image = Nothing
        BtxUploadImageAsset.Text = ""
        LueEmpCode.EditValue = Nothing
        TbxEmpName.Text = ""

        ' SetAssetCodeMask is called last, after the department and group have been reset.
        SetAssetCodeMask()

    End Sub


End Class
