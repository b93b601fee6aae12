Imports NORRIREX

''' <summary>AS01 transfer out, AS02 asset groups, AS03 accounting check, AS07 edit transfer: each job from the main menu.</summary>
Public Class TransferAndGroupTests

    ''' <summary>Every job here starts from the main menu of a manager.</summary>
    Public Sub New()
        ' Each test gets its own login; this user name comes back later as the USER_ID of a saved
        ' group.
        LogIn("manager", "mgr123")
    End Sub

    ' Asset codes read the department from characters 6-8 and the group from 10-15.
    Private Shared Function Code(ByVal dep As String, ByVal group As String, ByVal n As Integer) As String
        ' Code("A01", "TSA1S1", 1) gives EV-01A01-TSA1S1-0001; the count is padded to four digits,
        ' so 12 becomes 0012.
        Return "EV-01" & dep & "-" & group & "-" & n.ToString("0000")
    End Function

    ''' <summary>A group of type 3 with one asset per department given, after removing what an earlier run left.</summary>
    Private Shared Sub Arrange(ByVal group As String, ByVal ParamArray deps() As String)
        ' Both tables are cleared first, so rows left by a failed earlier run cannot add to the
        ' lists or clash with the inserts below.
        Query("DELETE FROM SOLDEVO_ITEM WHERE ASSET_GROUP = @p0", group)
        Query("DELETE FROM SOLDEVO_GROUP WHERE ASSET_GROUP = @p0", group)
        Query("INSERT INTO SOLDEVO_GROUP (ASSET_GROUP, ASSET_TYPE, ASSET_GROUP_DESC) VALUES (@p0, '3', @p1)", group, "test " & group)
        For i As Integer = 0 To deps.Length - 1
            ' Assets are numbered from 1 in the order the departments are given, so Arrange(g,
            ' "A01", "P01") makes EV-01A01-g-0001 and EV-01P01-g-0002, all bought 2020-05-14.
            Query("INSERT INTO SOLDEVO_ITEM (ASSET_CODE, ASSET_GROUP, ASSET_TYPE, DESCRIPTION, QTY, PRICE, BUY_DATE) " &
                  "VALUES (@p0, @p1, '3', 'item', 1, 1000, '2020-05-14')", Code(deps(i), group, i + 1), group)
        Next
    End Sub

    ''' <summary>Clicks the screen's entry in the main menu and returns the screen it opened.</summary>
    Private Shared Function Open(Of T As Form)(ByVal entry As Func(Of mainMenu, DevExpress.XtraBars.BarItem)) As T
        ' The entry is clicked on the default main menu instance, the one LogIn hid, not the new
        ' one it showed.
        Dim menu = Global.NORRIREX.My.MyProject.Forms.mainMenu
        Dim screen As T = Nothing
        ' Messages runs the lambda at once, so screen is set before it returns; an empty result
        ' means opening showed no message box.
        Assert.Empty(Messages(Sub() screen = OpenFromMenu(Of T)(menu, entry(menu))))
        Return screen
    End Function

    ''' <summary>Moves the focus into the control and out again, as a user tabbing through it.</summary>
    Private Shared Sub TypeAndLeave(ByVal box As Control, ByVal text As String, ByVal nextBox As Control)
        ' Setting the text between the two focus moves lets the control's Leave handling see the
        ' new value, as after a user types and tabs on.
        box.Focus()
        box.Text = text
        nextBox.Focus()
    End Sub

    ' ---- AS01 ----

    <Fact>
    Public Sub AS01_SearchByGroupThenDepartmentListsThoseAssets()
        Arrange("TSA1S1", "A01", "P01")
        Dim screen = Open(Of AS01)(Function(m) m.mnuAS01)
        Assert.Empty(Messages(Sub() TypeAndLeave(screen.LueAssetGroup, "TSA1S1", screen.LueDepartCode)))
        ' The sequence compare also fixes the order: the A01 asset, then the P01 one.
        Assert.Equal({Code("A01", "TSA1S1", 1), Code("P01", "TSA1S1", 2)}, screen.DataTable1.Rows.Cast(Of DataRow).Select(Function(r) r("ASSET_CODE").ToString()))
        ' With the group still set, leaving the department box with P01 narrows the list to the
        ' second asset.
        Assert.Empty(Messages(Sub() TypeAndLeave(screen.LueDepartCode, "P01", screen.TbxTransTo)))
        Assert.Equal({Code("P01", "TSA1S1", 2)}, screen.DataTable1.Rows.Cast(Of DataRow).Select(Function(r) r("ASSET_CODE").ToString()))
        screen.Close()
    End Sub

    <Fact>
    Public Sub AS01_TransferOutMovesTheListedAssets()
        Arrange("TSA1T1", "A01")
        Dim screen = Open(Of AS01)(Function(m) m.mnuAS01)
        Assert.Empty(Messages(Sub() TypeAndLeave(screen.LueAssetGroup, "TSA1T1", screen.LueDepartCode)))
        ' Adding all puts the one listed asset into the transfer list, which the label counts.
        screen.btnAddAll.PerformClick()
        Assert.Equal("ทั้งหมด 1 รายการ", screen.lblTotalList.Text)
        screen.TbxTransTo.Text = "B33"
        ' The transfer shows exactly one message and then empties the transfer list.
        Assert.Equal({"ทำรายการโอนเรียบร้อย"}, Messages(Sub() screen.BtnTransOut.PerformClick()))
        Assert.Equal(0, screen.transferList.Items.Count)
        ' CONCAT joins the two columns with a bar so one scalar checks both: flag * and target
        ' B33.
        Assert.Equal("*|B33", Scalar("SELECT CONCAT(TRANS_FLAG, '|', TRANSFER_TO) FROM SOLDEVO_ITEM WHERE ASSET_CODE = @p0", Code("A01", "TSA1T1", 1)))
        screen.Close()
    End Sub

    <Fact>
    Public Sub AS01_EmptyTargetDepartmentIsRefused()
        Dim screen = Open(Of AS01)(Function(m) m.mnuAS01)
        Assert.Equal({"กรุณากรอกแผนกที่จะโอน"}, Messages(Sub() screen.BtnTransOut.PerformClick()))
        screen.Close()
    End Sub

    ' ---- AS02 ----

    Private Shared Function OpenGroups(ByVal typeIndex As Integer) As AS02
        Dim screen = Open(Of AS02)(Function(m) m.mnuAS02)
        ' Changing the index reloads DataTable1 for that type, which must show no box.
        Assert.Empty(Messages(Sub() screen.cmbType.SelectedIndex = typeIndex))
        Return screen
    End Function

    <Fact>
    Public Sub AS02_ListsTheGroupsOfTheChosenType()
        Arrange("TSA2L1")
        Dim screen = OpenGroups(2)
        Assert.Contains("TSA2L1", screen.DataTable1.Rows.Cast(Of DataRow).Select(Function(r) r("ASSET_GROUP").ToString()))
        ' Index 3 is another type, so the type-3 group from Arrange drops out.
        Assert.Empty(Messages(Sub() screen.cmbType.SelectedIndex = 3))
        Assert.DoesNotContain("TSA2L1", screen.DataTable1.Rows.Cast(Of DataRow).Select(Function(r) r("ASSET_GROUP").ToString()))
        screen.Close()
    End Sub

    <Fact>
    Public Sub AS02_AddsAGroup()
        Query("DELETE FROM SOLDEVO_GROUP WHERE ASSET_GROUP = 'TSA2A1'")
        Dim screen = OpenGroups(2)
        screen.TbxAssetGroup.Text = "TSA2A1"
        screen.TbxDesc.Text = "เครื่องทดสอบ"
        Assert.Equal({"เพิ่มข้อมูลเรียบร้อย"}, Messages(Sub() screen.BtnSave.PerformClick()))
        ' The saved row carries type '3' for index 2 and the user of the constructor's login.
        Assert.Equal("เครื่องทดสอบ|manager", Scalar("SELECT CONCAT(ASSET_GROUP_DESC, '|', USER_ID) FROM SOLDEVO_GROUP WHERE ASSET_GROUP = 'TSA2A1' AND ASSET_TYPE = '3'"))
        Assert.Equal("TSA2A1", screen.GridView1.GetFocusedRowCellValue("ASSET_GROUP"))
        screen.Close()
    End Sub

    <Fact>
    Public Sub AS02_EditsAGroup()
        Arrange("TSA2E1")
        Dim screen = OpenGroups(2)
        ' Focusing the group's row loads its description and switches the save button to edit
        ' mode, both checked before the description changes.
        screen.GridView1.FocusedRowHandle = screen.GridView1.LocateByValue(0, screen.GridView1.Columns("ASSET_GROUP"), "TSA2E1")
        Assert.Equal("test TSA2E1", screen.TbxDesc.Text)
        Assert.Equal("แก้ไข", screen.BtnSave.Text)
        screen.TbxDesc.Text = "แก้ไขแล้ว"
        Assert.Equal({"แก้ไขข้อมูลเรียบร้อย"}, Messages(Sub() screen.BtnSave.PerformClick()))
        Assert.Equal("แก้ไขแล้ว", Scalar("SELECT ASSET_GROUP_DESC FROM SOLDEVO_GROUP WHERE ASSET_GROUP = 'TSA2E1'"))
        screen.Close()
    End Sub

    <Fact>
    Public Sub AS02_DeletesAnUnusedGroup()
        Arrange("TSA2D1")
        Dim screen = OpenGroups(2)
        screen.TbxAssetGroup.Text = "TSA2D1"
        screen.TbxDesc.Text = "test TSA2D1"
        ' Answering gives Yes to every box, the confirmation naming the group and then the result;
        ' this group has no assets because Arrange got no departments.
        Assert.Equal({"ยืนยันการลบกลุ่มทรัพย์สิน TSA2D1 หรือไม่?", "ลบข้อมูลเรียบร้อย"}, Answering(DialogResult.Yes, Sub() screen.BtnDelete.PerformClick()))
        Assert.Equal(0L, Convert.ToInt64(Scalar("SELECT COUNT(*) FROM SOLDEVO_GROUP WHERE ASSET_GROUP = 'TSA2D1'")))
        screen.Close()
    End Sub

    <Fact>
    Public Sub AS02_GroupInUseIsNotDeleted()
        Arrange("TSA2U1", "A01")
        Dim screen = OpenGroups(2)
        screen.TbxAssetGroup.Text = "TSA2U1"
        screen.TbxDesc.Text = "test TSA2U1"
        Assert.Equal({"ยืนยันการลบกลุ่มทรัพย์สิน TSA2U1 หรือไม่?", "มีทรัพย์สินบางรายการอยู่ในกลุ่มทรัพย์สินนี้   ไม่สามารถลบกลุ่มทรัพย์สินนี้ได้"},
                     Answering(DialogResult.Yes, Sub() screen.BtnDelete.PerformClick()))
        Assert.Equal(1L, Convert.ToInt64(Scalar("SELECT COUNT(*) FROM SOLDEVO_GROUP WHERE ASSET_GROUP = 'TSA2U1'")))
        screen.Close()
    End Sub

    <Fact>
    Public Sub AS02_EmptyGroupCodeIsRefused()
        Dim screen = OpenGroups(2)
        screen.TbxAssetGroup.Text = ""
        Assert.Equal({"กรุณากรอกรหัสกลุ่มทรัพย์สิน"}, Messages(Sub() screen.BtnSave.PerformClick()))
        screen.Close()
    End Sub

    ' ---- AS03 ----

    <Fact>
    Public Sub AS03_SearchByGroupAndBuyDate()
        Arrange("TSA3S1", "A01", "P01")
        ' Moving the P01 asset's buy date off 2020-05-14 leaves only the A01 asset matching the
        ' 14/05/2020 typed below.
        Query("UPDATE SOLDEVO_ITEM SET BUY_DATE = '2021-01-02' WHERE ASSET_CODE = @p0", Code("P01", "TSA3S1", 2))
        Dim screen = Open(Of AS03)(Function(m) m.mnuAS03)
        screen.LueAssetGroup.Text = "TSA3S1"
        screen.TbxBuyDate.Text = "14/05/2020"
        Assert.Empty(Messages(Sub() screen.btnSearch.PerformClick()))
        Assert.Equal({Code("A01", "TSA3S1", 1)}, screen.DataTable1.Rows.Cast(Of DataRow).Select(Function(r) r("ASSET_CODE").ToString()))
        Assert.Equal("14/05/2020", screen.DataTable1.Rows(0)("BUY_DATE"))
        screen.Close()
    End Sub

    <Fact>
    Public Sub AS03_MarksTheTickedAssetsChecked()
        Arrange("TSA3C1", "A01", "P01")
        Dim screen = Open(Of AS03)(Function(m) m.mnuAS03)
        screen.LueAssetGroup.Text = "TSA3C1"
        Assert.Empty(Messages(Sub() screen.btnSearch.PerformClick()))
        ' ClickCell raises a mouse down and up at the middle of row 1's CHECK_FLAG cell, ticking
        ' only the P01 asset.
        ClickCell(screen.gridControl1, 1, "CHECK_FLAG")
        Assert.Equal({"บันทึกข้อมูลเรียบร้อย"}, Messages(Sub() screen.btnCheck.PerformClick()))
        Assert.Equal(DBNull.Value, Scalar("SELECT CHECK_FLAG FROM SOLDEVO_ITEM WHERE ASSET_CODE = @p0", Code("A01", "TSA3C1", 1)))
        Assert.Equal("*", Scalar("SELECT CHECK_FLAG FROM SOLDEVO_ITEM WHERE ASSET_CODE = @p0", Code("P01", "TSA3C1", 2)))
        Assert.Equal(0, screen.DataTable1.Rows.Count)
        screen.Close()
    End Sub

    ' ---- AS07 ----

    ''' <summary>Both assets of the group are waiting in department A01's transfer list, going to B33.</summary>
    Private Shared Function OpenTransfers(ByVal group As String) As AS07
        ' Both assets are in A01, numbered 0001 and 0002.
        Arrange(group, "A01", "A01")
        Query("UPDATE SOLDEVO_ITEM SET TRANS_FLAG = '*', TRANSFER_TO = 'B33', TEMP_TRANS_FROM = ASSET_CODE WHERE ASSET_GROUP = @p0", group)
        Dim screen = Open(Of AS07)(Function(m) m.mnuAS07)
        screen.LueAssetGroup.EditValue = group
        screen.LueDepartCode.EditValue = "A01"
        Assert.Empty(Messages(Sub() screen.btnList.PerformClick()))
        Return screen
    End Function

    <Fact>
    Public Sub AS07_ListsTheAssetsBeingTransferred()
        Dim screen = OpenTransfers("TSA7L1")
        Assert.Equal({Code("A01", "TSA7L1", 1), Code("A01", "TSA7L1", 2)}, screen.DataTable1.Rows.Cast(Of DataRow).Select(Function(r) r("ASSET_CODE").ToString()))
        Assert.Equal("B33", screen.GridView1.GetRowCellValue(0, "TRANSFER_TO"))
        screen.Close()
    End Sub

    <Fact>
    Public Sub AS07_CancelsOneTransferAndRedirectsTheOther()
        Dim screen = OpenTransfers("TSA7C1")
        ' Row 0 is cancelled while row 1 gets a new target, so one save covers both kinds of edit.
        ClickCell(screen.GridControl1, 0, "CANCEL")
        screen.GridView1.SetRowCellValue(1, "TRANSFER_TO", "P01")
        Assert.Equal({"แก้ไขข้อมูลการโอนทรัพย์สินเรียบร้อย"}, Messages(Sub() screen.btnSave.PerformClick()))
        ' The cancelled asset has flag and target both cleared, which reads as a lone bar.
        Assert.Equal("|", Scalar("SELECT CONCAT(IFNULL(TRANS_FLAG, ''), '|', IFNULL(TRANSFER_TO, '')) FROM SOLDEVO_ITEM WHERE ASSET_CODE = @p0", Code("A01", "TSA7C1", 1)))
        Assert.Equal("*|P01", Scalar("SELECT CONCAT(TRANS_FLAG, '|', TRANSFER_TO) FROM SOLDEVO_ITEM WHERE ASSET_CODE = @p0", Code("A01", "TSA7C1", 2)))
        screen.Close()
    End Sub

    <Fact>
    Public Sub AS07_HelpShowsThePicture()
        Dim screen = Open(Of AS07)(Function(m) m.mnuAS07)
        screen.btnHelp.PerformClick()
        ' The help form is the last imageView open; it is closed before the screen so it does not
        ' stay open into later tests.
        Dim help = Application.OpenForms.OfType(Of imageView)().Last()
        Assert.Equal("AS07 Help", help.Text)
        Assert.NotNull(help.PictureEdit1.Image)
        help.Close()
        screen.Close()
    End Sub

    <Fact>
    Public Sub AS07_EmptyGroupIsRefused()
        Dim screen = Open(Of AS07)(Function(m) m.mnuAS07)
        Assert.Equal({"กรุณาระบุหมวดทรัพย์สิน"}, Messages(Sub() screen.btnList.PerformClick()))
        screen.Close()
    End Sub
End Class
