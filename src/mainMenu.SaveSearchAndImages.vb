' Saves, looks up and checks asset records for the main form, and converts asset photos between
' images and byte arrays. saveAsset checks the entry fields in a fixed order, sends them to the
' ASSET_SAVE stored procedure, refreshes and refocuses the grid, and can prefill the next running
' asset code. searchByAssetCode reads one item together with its group and employee, then fills or
' clears every entry field; isExistAssetCode and IsExist only test whether a row exists. All
' database work shares the form's sqlconn, opening it at the start and closing it in a Finally
' block so that the next call can open it again. The remaining handlers load a photo file or open
' the sub-forms.
Imports System.Data.SqlClient
Imports DevExpress.XtraTab
Imports DevExpress.Utils
Imports NORRIREX.assetModule
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports System.IO
Imports System.IO.StreamReader


Partial Public Class mainMenu
    Inherits System.Windows.Forms.Form

#Region "Save Asset Item"

    'Save Subroutine
    Private Sub saveAsset()
        ' Gates the success message and the grid refresh. It becomes True only after
        ' ExecuteNonQuery returns without throwing.
        Dim isSaved As Boolean = False
        ' The checks run in this order and stop at the first one that fails. That check shows its
        ' message and usually moves focus to the field, and nothing is written unless every check
        ' passes.
        If LueAssetGroup.EditValue Is Nothing Then
            msgErr("ยังไม่ได้ระบุ หมวดทรัพย์สิน ที่ต้องการเพิ่ม")
            LueAssetGroup.Focus()

        ElseIf TbxDesc.Text = "" Then
            msgErr("กรุณาระบุชื่อหรือคำอธิบายทรัพย์สิน")
            TbxDesc.Focus()

        ElseIf TbxPrice.Text = "" Then
            msgErr("กรุณาระบุราคาทรัพย์สิน")
            TbxPrice.Focus()

        ElseIf TbxLife.Text = "" Then
            msgErr("กรุณาระบุอายุทรัพย์สิน")
            TbxLife.Focus()

        ElseIf TbxBuyDate.Text = "" Then
            msgErr("กรุณาระบุวันที่ซื้อทรัพย์สิน")
            TbxBuyDate.Focus()

        ElseIf TbxFirstUseDate.Text = "" Then
            msgErr("กรุณาระบุวันที่เริ่มใช้ทรัพย์สิน")
            TbxFirstUseDate.Focus()

        ElseIf TbxAssetCode.Text = "" Then
            msgErr("ยังไม่ได้ระบุ รหัสทรัพย์สินบริษัท ที่ต้องการเพิ่ม")
            TbxAssetCode.Focus()

        ElseIf TbxAssetCode.Text.Substring(9, 6) <> LueAssetGroup.EditValue Then
            msgErr("กรอกหมวดทรัพย์สินในรหัสทรัพย์สินไม่ถูกต้อง")
            TbxAssetCode.Focus()
            TbxAssetCode.Select(9, 6)

        ElseIf ((UserDEP = "purchase") Or (UserDEP = "normal")) And Department <> TbxAssetCode.Text.Substring(5, 3) Then
            msgErr("ไม่อนุญาติให้แก้ไขทรัพย์สินของแผนกอื่น")

        ElseIf CbxDestroyed.Checked = True And TbxEndDate.Text = "" Then
            MsgBox("กรุณากรอกวันหมดอายุ")
            TbxEndDate.Focus()
        Else

            ' The trimmed code is kept so that the same row can be found again after displayGrid
            ' rebuilds the grid.
            Dim AssetCode As String = TbxAssetCode.Text.Trim

            Try

                sqlconn.Open()

                Dim cmd As SqlCommand = sqlconn.CreateCommand
                cmd.CommandType = CommandType.StoredProcedure
                cmd.CommandText = "[ASSET_SAVE]"

                cmd.Parameters.AddWithValue("@ASSET_GROUP", LueAssetGroup.EditValue)
                ' The asset type comes from the active tab, as its zero-based index plus one. For
                ' example, with the second tab selected the value sent is "2".
                cmd.Parameters.AddWithValue("@ASSET_TYPE", (XtraTabControl1.SelectedTabPageIndex + 1).ToString)
                ' Optional text boxes that are empty are sent as DBNull rather than as an empty
                ' string.
                cmd.Parameters.AddWithValue("@AC_CODE", IIf(TbxACCode.Text = "", System.DBNull.Value, TbxACCode.Text))
                cmd.Parameters.AddWithValue("@ASSET_CODE", TbxAssetCode.Text)
                cmd.Parameters.AddWithValue("@PURCHASE_CODE", IIf(TbxPurchaseCode.Text = "", System.DBNull.Value, TbxPurchaseCode.Text))
                cmd.Parameters.AddWithValue("@DESCRIPTION", IIf(TbxDesc.Text = "", System.DBNull.Value, TbxDesc.Text))
                cmd.Parameters.AddWithValue("@MODEL", IIf(TbxModel.Text = "", System.DBNull.Value, TbxModel.Text))
                cmd.Parameters.AddWithValue("@QTY", IIf(TbxQty.Text = "", System.DBNull.Value, TbxQty.Text))
                cmd.Parameters.AddWithValue("@PRICE", IIf(TbxPrice.Text = "", System.DBNull.Value, TbxPrice.Text))
                cmd.Parameters.AddWithValue("@REF", IIf(TbxREF.Text = "", System.DBNull.Value, TbxREF.Text))
                ' Date boxes hold text in the form's display format, and convertTH2DB turns that
                ' text into the value stored in the database.
                cmd.Parameters.AddWithValue("@BUY_DATE", IIf(TbxBuyDate.Text = "", System.DBNull.Value, convertTH2DB(TbxBuyDate.Text)))
                cmd.Parameters.AddWithValue("@BEGIN_DATE", IIf(TbxFirstUseDate.Text = "", System.DBNull.Value, convertTH2DB(TbxFirstUseDate.Text)))
                cmd.Parameters.AddWithValue("@LIFE", IIf(TbxLife.Text = "", System.DBNull.Value, TbxLife.Text))
                cmd.Parameters.AddWithValue("@EXPIRE_DATE", IIf(TbxExpireDate.Text = "", System.DBNull.Value, convertTH2DB(TbxExpireDate.Text)))
                cmd.Parameters.AddWithValue("@END_DATE", IIf(TbxEndDate.Text = "", System.DBNull.Value, convertTH2DB(TbxEndDate.Text)))
                cmd.Parameters.AddWithValue("@TRANS_DATE", IIf(TbxTransDate.Text = "", System.DBNull.Value, convertTH2DB(TbxTransDate.Text)))
                cmd.Parameters.AddWithValue("@REMARK", IIf(TbxRemark.Text = "", System.DBNull.Value, TbxRemark.Text))
                ' Checkbox flags are stored as "*" when checked and NULL otherwise.
                ' searchByAssetCode tests for "*" to restore the boxes.
                cmd.Parameters.AddWithValue("@REPORT_DP_FLAG", IIf(CbxIsReportDisplay.Checked = True, "*", System.DBNull.Value))
                cmd.Parameters.AddWithValue("@DESTROY_FLAG", IIf(CbxDestroyed.Checked = True, "*", System.DBNull.Value))
                cmd.Parameters.AddWithValue("@LOCATION", IIf(TbxLocation.Text = "", System.DBNull.Value, TbxLocation.Text))
                ' These three fields test the trimmed text, so a box holding only spaces counts as
                ' empty, but the untrimmed text is what gets sent.
                cmd.Parameters.AddWithValue("@TRANSFER_TO", IIf(Not tbxTransTo.Text.Trim = "", tbxTransTo.Text, System.DBNull.Value))
                cmd.Parameters.AddWithValue("@TRANSFER_FROM", IIf(Not tbxTransFrom.Text.Trim = "", tbxTransFrom.Text, System.DBNull.Value))
                cmd.Parameters.AddWithValue("@DESTROY_NO", IIf(Not tbxDestroyNo.Text.Trim = "", tbxDestroyNo.Text, System.DBNull.Value))
                cmd.Parameters.AddWithValue("@DEPRE_FLAG", IIf(chkDepreFlag.Checked = True, "*", System.DBNull.Value))
                cmd.Parameters.AddWithValue("@EXT_BR_FLAG", IIf(ChkExtBr.Checked = True, "*", System.DBNull.Value))
                ' A photo is always sent. When no image is shown, ImageToStream substitutes a
                ' blank bitmap.
                cmd.Parameters.AddWithValue("@p_PHOTO_ASSET", ImageToStream(ImgAsset.Image))
                cmd.Parameters.AddWithValue("@EMP_CODE", IIf(LueEmpCode.EditValue Is Nothing, System.DBNull.Value, LueEmpCode.EditValue))
                cmd.Parameters.AddWithValue("@USER_ID", LoginUser)
                cmd.Parameters.AddWithValue("@FORM_FLAG", "*")

                cmd.ExecuteNonQuery()
                isSaved = True

            Catch ex As Exception
                ' On failure the error is shown and isSaved stays False, so the grid is not
                ' refreshed.
                msgErr(ex.Message)
            Finally
                sqlconn.Close()
            End Try

            If isSaved = True Then
                msgOK("บันทึกข้อมูลเรียบร้อย")
                displayGrid()
            End If

            'Locate Grid focus on current item
            Dim MyRow As Integer = FindGridRow(gridControl1, GridView1, "ASSET_CODE", AssetCode)
            ' FindGridRow returning -999999 means no match, and focus is then left alone. This
            ' lookup also runs after a failed save.
            If Not MyRow = -999999 Then GridView1.FocusedRowHandle = MyRow

            ' Set focus on TbxAssetCode
            TbxAssetCode.Focus()

            ' When CbxOption3 is checked, the code box is prefilled with the next running number.
            ' Transferred assets use 3 digits at position 18, and others use 4 digits at position
            ' 16. For example, if LastAssetCode returns a code whose characters 16 to 19 are
            ' "0041", Val gives 41, adding one gives 42, the old four characters are removed and
            ' "0042" is appended.
            If CbxOption3.Checked = True Then

                Dim gen As String = ""
                If CbxTransfered.Checked = True Then
                    gen = LastAssetCodeForTransfer()
                    ' gen is a String, so the sum is stored as text and passed through Val again
                    ' before being formatted with leading zeros.
                    gen = Val(gen.Substring(18, 3)) + 1
                    TbxAssetCode.Text = TbxAssetCode.Text.Remove(18, 3)
                    TbxAssetCode.Text = TbxAssetCode.Text + Val(gen).ToString("000")
                Else
                    gen = LastAssetCode()
                    gen = Val(gen.Substring(16, 4)) + 1
                    TbxAssetCode.Text = TbxAssetCode.Text.Remove(16, 4)
                    TbxAssetCode.Text = TbxAssetCode.Text + Val(gen).ToString("0000")
                End If

            End If

            'Select TbxAssetCode.Text 0001 only
            If CbxTransfered.Checked = True Then
                ' Selecting the running-number segment lets the user type over just that part of
                ' the code.
                TbxAssetCode.Select(18, 3)
            Else
                TbxAssetCode.Select(16, 4)
            End If

        End If

    End Sub

#End Region

#Region "Search By Asset Code And TextEdit Event Handler"

#Region "TextEdit Asset Code TextChanged Event"

    ''' <summary>
    ''' Returns True when a row exists for the trimmed TbxAssetCode. The inner join with
    ''' SOLDEVO_GROUP means an item whose group row is absent counts as not found. No columns are
    ''' read. On an error it shows the message and returns False.
    ''' </summary>
    Private Function isExistAssetCode() As Boolean
        isExistAssetCode = False

        Try

            sqlconn.Open()
            Dim cmd As SqlCommand = sqlconn.CreateCommand

            cmd.CommandText = " SELECT " _
                & "CONVERT(VARCHAR(10),BUY_DATE,103) BUY_DATE, " _
                & " CONVERT(VARCHAR(10),EXPIRE_DATE,103) EXPIRE_DATE, " _
                & " CONVERT(VARCHAR(10),BEGIN_DATE,103) BEGIN_DATE, " _
                & " CONVERT(VARCHAR(10),END_DATE,103) END_DATE, " _
                & " AI.ASSET_CODE, AI.ASSET_GROUP, AI.ASSET_TYPE, " _
                & " AI.AC_CODE, AG.ASSET_GROUP_DESC, AI.PURCHASE_CODE, " _
                & " AI.MODEL, AI.QTY, AI.PRICE, AI.REF, AI.LIFE, AI.REMARK, " _
                & " AI.CANCEL_FLAG, AI.REPORT_DP_FLAG, AI.LOCATION, " _
                & " AI.TRANS_FLAG, AI.TRANSFER_FROM, AI.TRANSFER_TO, AI.DESTROY_FLAG, " _
                & " AI.DEPRE_FLAG, AI.DESTROY_NO, CASE WHEN AI.PHOTO_ASSET IS NULL THEN AG.PHOTO_ASSET ELSE AI.PHOTO_ASSET END PHOTO_ASSET, AI.EXT_BR_FLAG " _
                & " FROM SOLDEVO_ITEM AI, SOLDEVO_GROUP AG WHERE AI.ASSET_GROUP = AG.ASSET_GROUP " _
                & " AND AI.ASSET_CODE = @asset_code "

            cmd.Parameters.AddWithValue("@asset_code", TbxAssetCode.Text.Trim)

            Dim rd As SqlDataReader = cmd.ExecuteReader

            If rd.Read Then
                isExistAssetCode = True

            Else
                isExistAssetCode = False

            End If

            rd.Close()
        Catch ex As Exception
            msgErr(ex.Message)

        Finally
            sqlconn.Close()
        End Try

    End Function

    ''' <summary>
    ''' Loads the item whose code equals assetCode into the entry fields and returns True, or clears
    ''' them all and returns False when there is no such item. A database error shows a message and
    ''' returns False without clearing anything.
    ''' </summary>
    Private Function searchByAssetCode(ByVal assetCode As String, ByVal changeAssetCode As Boolean) As Boolean
        searchByAssetCode = False

        Try
            Try
                sqlconn.Open()
                Dim cmd As SqlCommand = sqlconn.CreateCommand

                ' Dates come back as dd/mm/yyyy strings (style 103). The LEFT JOINs keep the item
                ' even without a matching group or employee. The photo falls back to the group's
                ' photo when the item has none.
                cmd.CommandText = " SELECT " _
                    & "CONVERT(VARCHAR(10),BUY_DATE,103) BUY_DATE, " _
                    & " CONVERT(VARCHAR(10),EXPIRE_DATE,103) EXPIRE_DATE, " _
                    & " CONVERT(VARCHAR(10),BEGIN_DATE,103) BEGIN_DATE, " _
                    & " CONVERT(VARCHAR(10),END_DATE,103) END_DATE, " _
                    & " CONVERT(VARCHAR(10),TRANS_DATE,103) TRANS_DATE, " _
                    & " AI.ASSET_CODE, AI.ASSET_GROUP, AI.ASSET_TYPE, " _
                    & " AI.AC_CODE, AI.DESCRIPTION, AI.PURCHASE_CODE, " _
                    & " AI.MODEL, AI.QTY, AI.PRICE, AI.REF, AI.LIFE, AI.REMARK, " _
                    & " AI.CANCEL_FLAG, AI.REPORT_DP_FLAG, AI.LOCATION, " _
                    & " AI.TRANS_FLAG, AI.TRANSFER_FROM, AI.TRANSFER_TO, AI.DESTROY_FLAG, " _
                    & " AI.DEPRE_FLAG, AI.DESTROY_NO, CASE WHEN AI.PHOTO_ASSET IS NULL THEN AG.PHOTO_ASSET ELSE AI.PHOTO_ASSET END PHOTO_ASSET, AI.EXT_BR_FLAG, AI.EMP_CODE, E.PCODE EMP_NAME " _
                    & " FROM SOLDEVO_ITEM AI LEFT JOIN SOLDEVO_GROUP AG ON AI.ASSET_GROUP = AG.ASSET_GROUP " _
                    & " LEFT JOIN CS_EMPLOYEE E ON AI.EMP_CODE = E.PCODE " _
                    & " WHERE AI.ASSET_CODE = @asset_code "

                cmd.Parameters.AddWithValue("@asset_code", assetCode)

                Dim rd As SqlDataReader = cmd.ExecuteReader

                If rd.Read Then
                    ' With changeAssetCode False, the code box keeps what the user typed, and only
                    ' the other fields are replaced.
                    If changeAssetCode = True Then TbxAssetCode.Text = rd("ASSET_CODE").ToString
                    TbxACCode.Text = rd("AC_CODE").ToString
                    TbxPurchaseCode.Text = rd("PURCHASE_CODE").ToString
                    TbxDesc.Text = rd("DESCRIPTION").ToString
                    TbxModel.Text = rd("MODEL").ToString
                    TbxQty.Text = rd("QTY").ToString
                    TbxPrice.Text = rd("PRICE").ToString
                    TbxREF.Text = rd("REF").ToString
                    TbxBuyDate.Text = rd("BUY_DATE").ToString
                    TbxFirstUseDate.Text = rd("BEGIN_DATE").ToString
                    TbxLife.Text = rd("LIFE").ToString
                    TbxExpireDate.Text = rd("EXPIRE_DATE").ToString
                    TbxEndDate.Text = rd("END_DATE").ToString
                    TbxTransDate.Text = rd("TRANS_DATE").ToString
                    TbxRemark.Text = rd("REMARK").ToString
                    TbxLocation.Text = rd("LOCATION").ToString
                    tbxTransFrom.Text = rd("TRANSFER_FROM").ToString
                    tbxTransTo.Text = rd("TRANSFER_TO").ToString
                    CbxIsReportDisplay.Checked = IIf(rd("REPORT_DP_FLAG").ToString = "*", True, False)
                    CbxDestroyed.Checked = IIf(rd("DESTROY_FLAG").ToString = "*", True, False)
                    ' The rate is 100 divided by the life, rounded to two places. For example, a
                    ' life of 3 gives 33.33 and a life of 8 gives 12.50. It reads TbxLife, which
                    ' was filled a few lines above.
                    tbxRATE.Text = Math.Round(100 / CInt(TbxLife.Text), 2).ToString("0.00")
                    chkDepreFlag.Checked = IIf(rd("DEPRE_FLAG").ToString = "*", True, False)
                    ChkExtBr.Checked = IIf(rd("EXT_BR_FLAG").ToString = "*", True, False)
                    tbxDestroyNo.Text = rd("DESTROY_NO").ToString
                    ' The raw column value is assigned here, so a NULL EMP_CODE arrives as DBNull
                    ' rather than Nothing.
                    LueEmpCode.EditValue = rd("EMP_CODE")
                    TbxEmpName.Text = rd("EMP_NAME").ToString
                    ' ImageFromStream returns Nothing for a NULL photo, which leaves the picture
                    ' empty.
                    ImgAsset.Image = ImageFromStream(rd("PHOTO_ASSET"))
                    searchByAssetCode = True


                Else
                    ' When no row matches, every field is cleared, including the asset code
                    ' itself.
                    TbxAssetCode.Text = ""
                    TbxACCode.Text = ""
                    TbxPurchaseCode.Text = ""
                    TbxDesc.Text = ""
                    TbxModel.Text = ""
                    TbxQty.Text = ""
                    TbxPrice.Text = ""
                    TbxREF.Text = ""
                    TbxBuyDate.Text = ""
                    TbxFirstUseDate.Text = ""
                    TbxLife.Text = ""
                    tbxRATE.Text = ""
                    TbxExpireDate.Text = ""
                    TbxEndDate.Text = ""
                    TbxTransDate.Text = ""
                    TbxRemark.Text = ""
                    TbxLocation.Text = ""
                    tbxTransFrom.Text = ""
                    tbxTransTo.Text = ""
                    CbxIsReportDisplay.Checked = False
                    CbxDestroyed.Checked = False
                    chkDepreFlag.Checked = False
                    ChkExtBr.Checked = False
                    tbxDestroyNo.Text = ""
                    ImgAsset.Image = Nothing
                    LueEmpCode.EditValue = Nothing
                    TbxEmpName.Text = ""

                    searchByAssetCode = False
                End If

                ' The reader is closed before the Finally block closes the shared connection.
                rd.Close()
            Catch ex As Exception
                msgErr(ex.Message)

            End Try

        Finally
            ' The outer Finally closes the connection whether the search succeeded, found nothing
            ' or failed.
            sqlconn.Close()
        End Try


    End Function

#End Region

#End Region

#Region "Check If Item Exist"

    ''' <summary>
    ''' Tests whether a row with this type and code exists. The row must also have TRANS_FLAG set to
    ''' "*" when CbxTransfered is checked, or TRANS_FLAG NULL when it is not. On an error it shows
    ''' the message and returns False.
    ''' </summary>
    Private Function IsExist(ByVal AssetType As String, ByVal RunningAssetCode As String) As Boolean

        ' The filter is one of two fixed literals chosen by the checkbox, appended to the SQL. The
        ' type and code values themselves are passed as parameters.
        Dim transFlagFilter As String = IIf(CbxTransfered.Checked = True, "and TRANS_FLAG = '*'", "and TRANS_FLAG is null")

        Try

            sqlconn.Open()

            Dim cmd As SqlCommand = sqlconn.CreateCommand

            cmd.CommandText = " SELECT ASSET_TYPE, ASSET_CODE FROM SOLDEVO_ITEM " _
                            & " WHERE ASSET_TYPE = @ASSET_TYPE  " _
                            & "  and ASSET_CODE = @ASSET_CODE " + transFlagFilter

            cmd.Parameters.AddWithValue("@ASSET_TYPE", AssetType)
            cmd.Parameters.AddWithValue("@ASSET_CODE", RunningAssetCode)

            Dim rd As SqlDataReader = cmd.ExecuteReader

            If rd.Read Then
                IsExist = True
            Else
                IsExist = False
            End If

        Catch ex As Exception
            msgErr(ex.Message)
            ' The Finally block still closes the connection after this early return.
            Return False
        Finally
            sqlconn.Close()
        End Try

        Return IsExist

    End Function

#End Region

#Region "Method for Image Upload Control"

    ''' <summary>
    ''' Turns a byte array into an image, or returns Nothing for DBNull. The argument is late-bound,
    ''' so it works for both database columns and File.ReadAllBytes output.
    ''' </summary>
    Private Function ImageFromStream(ByVal DataStream As Object) As Image

        If DataStream Is System.DBNull.Value Then Return Nothing

        ' The stream is not disposed here, because an Image created by FromStream needs its stream
        ' for as long as the image lives.
        Dim mstream As New System.IO.MemoryStream(DataStream, 0, DataStream.Length)

        ImageFromStream = Bitmap.FromStream(mstream)

    End Function

    ''' <summary>
    ''' Encodes an image as PNG bytes for storage. A missing image becomes the Blank resource
    ''' encoded as BMP, so the result is never an empty array.
    ''' </summary>
    Private Function ImageToStream(ByVal InputImage As Image) As Byte()

        Dim mstream As New System.IO.MemoryStream()

        If InputImage Is Nothing Then
            My.Resources.Blank.Save(mstream, System.Drawing.Imaging.ImageFormat.Bmp)
        Else
            InputImage.Save(mstream, System.Drawing.Imaging.ImageFormat.Png)

        End If


        ImageToStream = mstream.ToArray

    End Function

#End Region

    ''' <summary>
    ''' The first editor button picks a file and shows it as the asset photo, and the second clears
    ''' both the path and the picture.
    ''' </summary>
    Private Sub BtxUploadImageAsset_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles BtxUploadImageAsset.ButtonClick
        If e.Button Is BtxUploadImageAsset.Properties.Buttons(0) Then
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                BtxUploadImageAsset.Text = OpenFileDialog1.FileName
                Dim oldImage As Image = ImgAsset.Image
                ImgAsset.Image = ImageFromStream(File.ReadAllBytes(OpenFileDialog1.FileName))
                ' The previous image is disposed only after the new one is assigned, which frees
                ' its resources without leaving the control pointing at a disposed image.
                If oldImage IsNot Nothing Then oldImage.Dispose()
            End If
        ElseIf e.Button Is BtxUploadImageAsset.Properties.Buttons(1) Then
            BtxUploadImageAsset.Text = ""
            ' A cleared picture is later saved as the blank bitmap by ImageToStream.
            ImgAsset.Image = Nothing
        End If
    End Sub


    ''' <summary>
    ''' Each menu item opens a new instance of its form and disables both itself and the matching
    ''' button, so neither can open a second copy from here.
    ''' </summary>
    Private Sub mnuAS01_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAS01.ItemClick
        Dim myForm As New AS01
        BtnTransOut.Enabled = False
        mnuAS01.Enabled = False
        myForm.Show()
    End Sub
    ''' <summary>
    ''' The button variants disable only the button, not the matching menu item.
    ''' </summary>
    Private Sub BtnTransOut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnTransOut.Click
        Dim myForm As New AS01
        BtnTransOut.Enabled = False
        myForm.Show()
    End Sub

    Private Sub mnuAS07_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAS07.ItemClick
        Dim myForm As New AS07
        btnTransEdit.Enabled = False
        mnuAS07.Enabled = False
        myForm.Show()
    End Sub


    Private Sub btnTransEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTransEdit.Click
        Dim myform As New AS07
        btnTransEdit.Enabled = False
        myform.Show()
    End Sub

    Private Sub mnuAS02_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAS02.ItemClick
        Dim myform As New AS02
        BtnEditAssetGroup.Enabled = False
        mnuAS02.Enabled = False
        myform.Show()
    End Sub
    Private Sub BtnEditAssetGroup_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnEditAssetGroup.Click
        Dim myform As New AS02
        BtnEditAssetGroup.Enabled = False
        myform.Show()
    End Sub

    Private Sub mnuAS03_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAS03.ItemClick
        Dim myform As New AS03
        btnAccCheck.Enabled = False
        mnuAS03.Enabled = False
        myform.Show()

    End Sub
    Private Sub btnAccCheck_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAccCheck.Click
        Dim myform As New AS03
        btnAccCheck.Enabled = False
        myform.Show()
    End Sub
End Class
