Imports NORRIREX

''' <summary>The asset register in mainMenu, run as the account user on the office-equipment tab.</summary>
Public Class MainMenuTests
    ''' <summary>
    ''' xUnit builds the class once per test, so every test starts logged in as account with group
    ''' TST001 freshly recreated and empty.
    ''' </summary>
    Private ReadOnly menu As mainMenu

    Public Sub New()
        menu = LogIn("account", "acc123")
        ' Items are deleted before the group so no item is left pointing at a deleted group; the
        ' group is then inserted again with its description.
        Query("DELETE FROM SOLDEVO_ITEM WHERE ASSET_GROUP = 'TST001'")
        Query("DELETE FROM SOLDEVO_GROUP WHERE ASSET_GROUP = 'TST001'")
        Query("INSERT INTO SOLDEVO_GROUP (ASSET_GROUP, ASSET_TYPE, ASSET_GROUP_DESC) VALUES ('TST001', '5', @p0)", "โต๊ะทดสอบ")
        ' Selecting page 0 first makes the move to page 4 a real change even when page 4 was
        ' already selected.
        menu.XtraTabControl1.SelectedTabPageIndex = 0
        menu.XtraTabControl1.SelectedTabPageIndex = 4
        menu.LueDepartCode.EditValue = "A01"
        menu.LueAssetGroup.EditValue = "TST001"
        ' Leaving the group lookup fills TbxDesc from the group, which the first test reads back.
        LeaveControl(menu.LueAssetGroup)
    End Sub

    ''' <summary>
    ''' Fills the fields a save needs and returns the texts shown by BtnEdit. Callers that ignore
    ''' the result rely on the save having worked.
    ''' </summary>
    Private Function NewAsset(ByVal code As String) As List(Of String)
        menu.TbxAssetCode.Text = code
        menu.TbxPrice.Text = "12000"
        menu.TbxLife.Text = "5"
        ' Buy and first-use dates are both 1 December 2024. With a 5-year life, that gives the
        ' 30/11/2029 expiry and 20.00 rate checked in later tests.
        menu.TbxBuyDate.Text = "01/12/2024"
        menu.TbxFirstUseDate.Text = "01/12/2024"
        Return Messages(Sub() menu.BtnEdit.PerformClick())
    End Function

    <Fact>
    Public Sub TwoNewAssetsInARowTakeTheNextRunningNumber()
        Assert.Equal("โต๊ะทดสอบ", menu.TbxDesc.Text)
        Assert.Equal({"บันทึกข้อมูลเรียบร้อย"}, NewAsset("2412-A01-TST001-0001"))
        ' After a save, the code box moves on to the next running number under the same prefix,
        ' from 0001 to 0002.
        Assert.Equal("2412-A01-TST001-0002", menu.TbxAssetCode.Text)
        Assert.Equal({"บันทึกข้อมูลเรียบร้อย"}, NewAsset(menu.TbxAssetCode.Text))
        Assert.Equal({"2412-A01-TST001-0001", "2412-A01-TST001-0002"},
                     Query("SELECT ASSET_CODE FROM SOLDEVO_ITEM WHERE ASSET_GROUP = 'TST001' ORDER BY ASSET_CODE").Rows.Cast(Of DataRow).Select(Function(row) row(0).ToString()))
        Assert.Equal(2, menu.GridView1.RowCount)
    End Sub

    <Fact>
    Public Sub AnAssetIsFoundByItsCode()
        ' A description typed before saving replaces the one filled from the group.
        menu.TbxDesc.Text = "โต๊ะตัวที่ 1"
        NewAsset("2412-A01-TST001-0001")
        ' With CbxOption1 ticked, leaving the code box loads the saved asset back into the fields
        ' cleared just before.
        menu.CbxOption1.Checked = True
        menu.TbxPrice.Text = ""
        menu.TbxDesc.Text = ""
        menu.TbxAssetCode.Text = "2412-A01-TST001-0001"
        LeaveControl(menu.TbxAssetCode)
        ' The rate is 100 / 5 years = 20.00. The expiry is the buy date plus 5 years less a day:
        ' 01/12/2024 gives 30/11/2029.
        Assert.Equal("12000.00", menu.TbxPrice.Text)
        Assert.Equal("โต๊ะตัวที่ 1", menu.TbxDesc.Text)
        Assert.Equal("โต๊ะตัวที่ 1", menu.GridView1.GetRowCellValue(0, "ASSET_GROUP_DESC"))
        Assert.Equal("01/12/2024", menu.TbxBuyDate.Text)
        Assert.Equal("30/11/2029", menu.TbxExpireDate.Text)
        Assert.Equal("20.00", menu.tbxRATE.Text)
        ' Save all writes the grid back, and the table still holds the description typed before
        ' the first save.
        Assert.Equal({"ข้อมูลทั้งตารางถูกบันทึกเรียบร้อย"}, Messages(Sub() menu.btnSaveAll.PerformClick()))
        Assert.Equal("โต๊ะตัวที่ 1", Scalar("SELECT DESCRIPTION FROM SOLDEVO_ITEM WHERE ASSET_CODE = '2412-A01-TST001-0001'"))
    End Sub

    <Fact>
    Public Sub AnEditedFieldIsSavedAndReadBack()
        NewAsset("2412-A01-TST001-0001")
        ' Saving under an existing code updates that row rather than adding another.
        menu.TbxAssetCode.Text = "2412-A01-TST001-0001"
        menu.TbxModel.Text = "TS-900"
        Assert.Equal({"บันทึกข้อมูลเรียบร้อย"}, Messages(Sub() menu.BtnEdit.PerformClick()))
        Assert.Equal("TS-900", Query("SELECT MODEL FROM SOLDEVO_ITEM WHERE ASSET_CODE = '2412-A01-TST001-0001'").Rows(0)(0))
        Assert.Equal("TS-900", menu.GridView1.GetRowCellValue(0, "MODEL"))
    End Sub

    <Fact>
    Public Sub AnAssetTickedInTheGridIsDeleted()
        NewAsset("2412-A01-TST001-0001")
        NewAsset("2412-A01-TST001-0002")
        ' Ticks DELETE_FLAG on the first grid row, which is 0001, as the row left below shows.
        ClickCell(menu.gridControl1, 0, "DELETE_FLAG")
        ' Two dialogs appear: the confirmation, answered Yes, then the done message.
        Assert.Equal({"ต้องการลบข้อมูลนี้หรือไม่", "ลบข้อมูลเรียบร้อยแล้ว"}, Answering(DialogResult.Yes, Sub() menu.BtnDel.PerformClick()))
        Assert.Equal({"2412-A01-TST001-0002"}, Query("SELECT ASSET_CODE FROM SOLDEVO_ITEM WHERE ASSET_GROUP = 'TST001'").Rows.Cast(Of DataRow).Select(Function(row) row(0).ToString()))
        Assert.Equal(1, menu.GridView1.RowCount)
    End Sub

    <Fact>
    Public Sub APictureIsStoredWithTheAssetAndShownAgain()
        ' A 7 × 3 bitmap has a size no other image here has, so the image read back can be
        ' recognised by its size alone.
        menu.ImgAsset.Image = New Bitmap(7, 3)
        NewAsset("2412-A01-TST001-0001")
        ' Clears the picture so that only the stored copy can bring it back.
        menu.ImgAsset.Image = Nothing
        menu.CbxOption1.Checked = True
        menu.TbxAssetCode.Text = "2412-A01-TST001-0001"
        LeaveControl(menu.TbxAssetCode)
        Assert.Equal(New Size(7, 3), menu.ImgAsset.Image.Size)
    End Sub

    <Fact>
    Public Sub ATypedLifeThatIsNotANumberIsHeldBackUntilItIsOne()
        menu.TbxBuyDate.Text = "01/12/2024"
        ' Setting SelectedText types into the box as a user would, so "abc" reaches the leave
        ' handler.
        menu.TbxLife.SelectedText = "abc"
        LeaveControl(menu.TbxLife)
        ' A life that is not a number leaves the rate empty instead of failing.
        Assert.Equal("", menu.tbxRATE.Text)
        menu.TbxLife.SelectAll()
        menu.TbxLife.SelectedText = "5"
        LeaveControl(menu.TbxLife)
        Assert.Equal("20.00", menu.tbxRATE.Text)
        Assert.Equal("30/11/2029", menu.TbxExpireDate.Text)
    End Sub

    <Fact>
    Public Sub AnAssetWithoutAPriceIsNotSaved()
        menu.TbxAssetCode.Text = "2412-A01-TST001-0001"
        menu.TbxLife.Text = "5"
        menu.TbxBuyDate.Text = "01/12/2024"
        menu.TbxFirstUseDate.Text = "01/12/2024"
        Assert.Equal({"กรุณาระบุราคาทรัพย์สิน"}, Messages(Sub() menu.BtnEdit.PerformClick()))
        ' No row was saved for the group.
        Assert.Equal(0, Query("SELECT ASSET_CODE FROM SOLDEVO_ITEM WHERE ASSET_GROUP = 'TST001'").Rows.Count)
    End Sub

    <Fact>
    Public Sub AnAssetTransferredToTheDepartmentIsReceivedUnderANewCode()
        NewAsset("2412-A01-TST001-0001")
        ' The transfer out goes straight through the ASSET_TRANSFER procedure, with S01 as the
        ' target department.
        Using connection As New SqlClient.SqlConnection(assetModule.getSqlConnectionStr())
            connection.Open()
            Dim transferOut As New SqlClient.SqlCommand("ASSET_TRANSFER", connection) With {.CommandType = CommandType.StoredProcedure}
            transferOut.Parameters.AddWithValue("@P_ASSET_CODE", "2412-A01-TST001-0001")
            transferOut.Parameters.AddWithValue("@P_TRANSFER_TO", "S01")
            transferOut.Parameters.AddWithValue("@P_USER_ID", "account")
            transferOut.ExecuteNonQuery()
        End Using
        ' With CbxTransfered ticked and S01 chosen, the grid lists the one asset waiting to be
        ' received there.
        menu.CbxTransfered.Checked = True
        menu.LueDepartCode.EditValue = "S01"
        LeaveControl(menu.LueDepartCode)
        Assert.Equal(1, menu.GridView1.RowCount)
        ' A new code needs both the department and the group.
        menu.LueAssetGroup.EditValue = Nothing
        menu.tbxTransFrom.Text = "2412-A01-TST001-0001"
        Assert.Equal({"กรุณาเลือกกลุ่มทรัพย์สินและแผนกใหม่ของทรัพย์สินที่ต้องการกรอกรับโอนเสียก่อน"}, Messages(Sub() LeaveControl(menu.tbxTransFrom)))
        Assert.Equal("", menu.tbxTransFrom.Text)
        menu.LueAssetGroup.EditValue = "TST001"
        menu.tbxTransFrom.Text = "2412-A01-TST001-0001"
        Assert.Equal({"ต้องการให้ระบบสร้างรหัสใหม่ให้หรือไม่?" & vbCrLf & "(หากเลือก No ผู้ใช้ต้องทำการสร้างรหัสทรัพย์สินใหม่เอง)"},
                     Answering(DialogResult.Yes, Sub() LeaveControl(menu.tbxTransFrom)))
        ' The generated code keeps the old code's parts but puts S01 in the department place, with
        ' running number 0001.
        Assert.Equal("2412-S01-TST001-0001", menu.TbxAssetCode.Text)
        Dim shown = Answering(DialogResult.Yes, Sub() menu.BtnEdit.PerformClick())
        Assert.Equal("ทรัพย์สินถูกโอนไปยังรหัส 2412-S01-TST001-0001 เรียบร้อย", shown.Last())
        ' The received row records the code it came from, TRANS_FLAG is null, and USER_ID is the
        ' user who saved it.
        Dim received = Query("SELECT TRANSFER_FROM, TRANS_FLAG, USER_ID FROM SOLDEVO_ITEM WHERE ASSET_CODE = '2412-S01-TST001-0001'").Rows(0)
        Assert.Equal("2412-A01-TST001-0001", received("TRANSFER_FROM"))
        Assert.Equal(DBNull.Value, received("TRANS_FLAG"))
        Assert.Equal("account", received("USER_ID"))
    End Sub

    <Fact>
    Public Sub ANormalUserWorksOnlyInTheOwnDepartment()
        ' The normal user lands in department P01 and cannot edit the account code, open AS08 or
        ' edit the grid.
        Dim screen = LogIn("normal", "nor123")
        Assert.Equal("normal", assetModule.UserDEP)
        Assert.Equal("P01", screen.LueDepartCode.EditValue)
        Assert.False(screen.TbxACCode.Enabled)
        Assert.False(screen.mnuAS08.Enabled)
        Assert.False(screen.GridView1.OptionsBehavior.Editable)
        screen.Hide()
    End Sub
End Class
