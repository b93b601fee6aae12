Imports System.Data.SqlClient
Imports NORRIREX

' AS05 status, AS06 depreciation run, AS08 depreciation edit, AS09 CheckACC_ASSET and AST01 stock
' check, each opened from the main menu as the program does. Assets here use codes *-ZB*-*.
Public Class DepreciationAndCheckTests

    ' A fresh asset ready for depreciation (DEPRE_FLAG '*'), optionally already processed as AS06 does.
    Private Shared Sub NewAsset(ByVal code As String, ByVal acCode As String, ByVal price As Decimal, ByVal life As Integer, ByVal begin As Date, ByVal processed As Boolean)
        ' Rows in SOLDEVO_DEPRE are deleted before the item row. Each run therefore starts from a
        ' fresh asset, whatever an earlier run left, with DEPRE_FLAG '*' and no depreciation rows.
        Query("DELETE FROM SOLDEVO_DEPRE WHERE ASSET_CODE = @p0", code)
        Query("DELETE FROM SOLDEVO_ITEM WHERE ASSET_CODE = @p0", code)
        ' BUY_DATE and BEGIN_DATE both take @p3, so depreciation starts in the month the asset was
        ' bought. LIFE is in years: a life of 5 is 60 months.
        Query("INSERT INTO SOLDEVO_ITEM (ASSET_CODE, ASSET_GROUP, ASSET_TYPE, AC_CODE, DESCRIPTION, QTY, PRICE, BUY_DATE, BEGIN_DATE, LIFE, DEPRE_FLAG) " &
            "VALUES (@p0, 'ZBGRP1', '5', @p1, 'ZB test asset', 1, @p2, @p3, @p3, @p4, '*')", code, acCode, price, begin, life)
        ' When processed is True, the stored procedure is called directly with the begin date as
        ' yyyy-MM-dd. The AS05, AS08 and AS09 tests get depreciation rows this way without going
        ' through the AS06 screen.
        If processed Then
            Using conn As New SqlConnection(assetModule.getSqlConnectionStr())
                conn.Open()
                Dim cmd As New SqlCommand("ASSET_ITEM_DEPRE_PROCESS", conn) With {.CommandType = CommandType.StoredProcedure}
                cmd.Parameters.AddWithValue("@BCODE", code)
                cmd.Parameters.AddWithValue("@DEPRE_DATE", begin.ToString("yyyy-MM-dd"))
                cmd.Parameters.AddWithValue("@USER_ID", "account")
                cmd.ExecuteNonQuery()
            End Using
        End If
    End Sub

    <Fact>
    Public Sub AS06RunsDepreciationForTheRangeAndRecordsThePeriod()
        Dim menu = LogIn("account", "acc123")
        ' processed is False, so the asset still waits for AS06 and its account code falls inside
        ' the ZB6 range typed below.
        NewAsset("2001-A01-ZBDEP6-0001", "ZB6-0001", 12000D, 5, #1/15/2020#, False)
        Dim screen = OpenFromMenu(Of AS06)(menu, menu.mnuAS06)
        screen.tbxBEGIN_CODE.Text = "ZB6-0000"
        screen.tbxEND_CODE.Text = "ZB6-9999"
        ' Leaving the end code makes the screen count the assets in the range. Only ZB6-0001 lies
        ' between ZB6-0000 and ZB6-9999, so the count is 1.
        LeaveControl(screen.tbxEND_CODE)
        Assert.Equal("มีรายการทรัพย์สินทั้งหมด 1 รายการที่สามารถประมวลผลได้", screen.lblRecord.Text)
        ' The invariant culture keeps the year Gregorian whatever calendar the thread culture
        ' uses, so the text is a plain dd/MM/yyyy date.
        Dim period As String = Date.Today.ToString("dd/MM/yyyy", Globalization.CultureInfo.InvariantCulture)
        screen.tbxDEPRE_DATE.Text = period
        Assert.Empty(Messages(Sub() LeaveControl(screen.tbxDEPRE_DATE)))

        ' The Yes answer confirms the run, and exactly one dialog is expected for the whole click.
        Dim shown = Answering(DialogResult.Yes, Sub() screen.btnUpdate.PerformClick())

        Assert.Single(shown)
        Assert.Equal("เสร็จสิ้นการประมวลผล", screen.lblRecord.Text)
        ' 12,000 over 60 months from January 2020: 200 a month, 2,400 a year, 2020 to 2024.
        Assert.Equal(5L, CLng(Scalar("SELECT COUNT(*) FROM SOLDEVO_DEPRE WHERE ASSET_CODE = '2001-A01-ZBDEP6-0001' AND AC_DEPRE = 2400 AND DP1 = 200 AND DP12 = 200")))
        ' A begin date of January 2020 with a 5-year life runs to December 2024, so the last year
        ' row is 2024.
        Assert.Equal(2024, CInt(Scalar("SELECT MAX(DEPRE_YEAR) FROM SOLDEVO_DEPRE WHERE ASSET_CODE = '2001-A01-ZBDEP6-0001'")))
        ' The period recorded is today's month and year, the value typed into tbxDEPRE_DATE, not
        ' the asset's begin date.
        Assert.Equal("account", Scalar("SELECT USER_ID FROM CS_DEPRE_MONTH_YEAR WHERE DP_MONTH = @p0 AND DP_YEAR = @p1", Date.Today.ToString("MM"), Date.Today.ToString("yyyy")))
        ' Processed assets are no longer offered.
        LeaveControl(screen.tbxBEGIN_CODE)
        Assert.False(screen.btnUpdate.Enabled)
        screen.Close()
        menu.Hide()
    End Sub

    <Fact>
    Public Sub AS06RefusesAPeriodBeforeTheLastOneProcessed()
        Dim menu = LogIn("account", "acc123")
        ' The INSERT selects from CS_USER, so it adds a row only when the account user exists, and
        ' NOT EXISTS stops it duplicating today's period. Today's period is then on file, so
        ' 15/01/2000 is earlier than the latest one.
        Query("INSERT INTO CS_DEPRE_MONTH_YEAR SELECT @p0, @p1, 'account', NOW(), '*' FROM CS_USER WHERE ID = 'account' " &
            "AND NOT EXISTS (SELECT 1 FROM CS_DEPRE_MONTH_YEAR WHERE DP_MONTH = @p0 AND DP_YEAR = @p1)", Date.Today.ToString("MM"), Date.Today.ToString("yyyy"))
        ' CONCAT puts the year before the month, e.g. "202406". Substring(4) gives the month "06"
        ' and Substring(0, 4) the year "2024", which is how the expected message is built below.
        Dim latest As String = CStr(Scalar("SELECT MAX(CONCAT(DP_YEAR, DP_MONTH)) FROM CS_DEPRE_MONTH_YEAR"))
        Dim screen = OpenFromMenu(Of AS06)(menu, menu.mnuAS06)
        screen.tbxDEPRE_DATE.Text = "15/01/2000"

        Dim shown = Messages(Sub() LeaveControl(screen.tbxDEPRE_DATE))

        Assert.Equal({"ต้องกรอกงวดที่ประมวลผลให้มากกว่าหรือเท่ากับงวดของเดือน " & latest.Substring(4) & " และปี " & latest.Substring(0, 4)}, shown)
        ' A refused period also clears the text box.
        Assert.Equal("", screen.tbxDEPRE_DATE.Text)
        screen.Close()
        menu.Hide()
    End Sub

    <Fact>
    Public Sub AS05MarksAnAssetSoldInJuneClosedAndDropsItsLaterMonths()
        Dim menu = LogIn("account", "acc123")
        ' A 1-year life on 12,000 gives 1,000 a month from January 2021.
        NewAsset("2101-A01-ZBDEP5-0001", "ZB5-0001", 12000D, 1, #1/1/2021#, True)
        ' Ending on 30 June 2021 keeps January to June: 6 × 1,000 = 6,000, the AC_DEPRE checked
        ' below. STATUS '@' is the closed mark the test expects.
        Query("UPDATE SOLDEVO_ITEM SET END_DATE = '2021-06-30' WHERE ASSET_CODE = '2101-A01-ZBDEP5-0001'")
        Dim screen = OpenFromMenu(Of AS05)(menu, menu.mnuAS05)
        screen.tbxMONTH.Text = Date.Today.Month.ToString()
        screen.tbxYear.Text = Date.Today.Year.ToString()

        Dim shown = Messages(Sub() screen.btnProcess.PerformClick())

        Assert.Equal({"ปรับปรุงสถานะทรัพย์สินเรียบร้อยแล้ว"}, shown)
        Assert.Equal("@", Scalar("SELECT STATUS FROM SOLDEVO_DEPRE WHERE ASSET_CODE = '2101-A01-ZBDEP5-0001'"))
        Assert.Equal(6000D, CDec(Scalar("SELECT AC_DEPRE FROM SOLDEVO_DEPRE WHERE ASSET_CODE = '2101-A01-ZBDEP5-0001'")))
        screen.Close()
        menu.Hide()
    End Sub

    <Fact>
    Public Sub AS05RefusesAnEmptyMonth()
        Dim menu = LogIn("account", "acc123")
        Dim screen = OpenFromMenu(Of AS05)(menu, menu.mnuAS05)
        screen.tbxYear.Text = "2021"
        Assert.Equal({"กรุณากรอกเดือน"}, Messages(Sub() screen.btnProcess.PerformClick()))
        screen.Close()
        menu.Hide()
    End Sub

    <Fact>
    Public Sub AS08EditsAMonthRecomputesTheTotalsAndSaves()
        Dim menu = LogIn("account", "acc123")
        ' 12,000 over 12 months from January 2022 gives one year row of 1,000 a month, 12,000 in
        ' total.
        NewAsset("2201-A01-ZBDEP8-0001", "ZB8-0001", 12000D, 1, #1/1/2022#, True)
        Dim screen = OpenFromMenu(Of AS08)(menu, menu.mnuAS08)
        screen.tbxAccode.Text = "ZB8-0001"
        screen.btnView.PerformClick()
        Assert.Equal(1, screen.AdvBandedGridView1.RowCount)
        Assert.Equal(12000D, CDec(screen.TbxTotalPrice.Text))
        Assert.Equal(12000D, CDec(screen.TbxTotalDepre.EditValue))

        ' The user types 500 into March.
        Dim cells = screen.GridControl1.Controls.OfType(Of DataGridView)().Single()
        ' The column is found by its bound field DP3 rather than by position, so reordered columns
        ' do not break the test.
        Dim march = cells.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.DataPropertyName = "DP3")
        cells.Rows(0).Cells(march.Index).Value = 500D
        ' Replacing March's 1,000 with 500 gives 12,000 − 1,000 + 500 = 11,500. The total is
        ' recomputed as soon as the cell changes, before any save.
        Assert.Equal(11500D, CDec(screen.TbxTotalDepre.EditValue))

        Assert.Equal({"บันทึกข้อมูลเรียบร้อยแล้ว"}, Messages(Sub() screen.btnSave.PerformClick()))
        Assert.Equal(11500D, CDec(Scalar("SELECT AC_DEPRE FROM SOLDEVO_DEPRE WHERE ASSET_CODE = '2201-A01-ZBDEP8-0001' AND DP3 = 500")))
        screen.Close()
        menu.Hide()
    End Sub

    <Fact>
    Public Sub AS08RefusesAnEmptyAccountCode()
        Dim menu = LogIn("account", "acc123")
        Dim screen = OpenFromMenu(Of AS08)(menu, menu.mnuAS08)
        Assert.Equal({"กรุณากรอกรหัสบัญชีที่ต้องการแก้ไขค่าเสื่อมราคา"}, Messages(Sub() screen.btnView.PerformClick()))
        screen.Close()
        menu.Hide()
    End Sub

    <Fact>
    Public Sub AS09ListsAnAccountCodeWhoseBookedDepreciationDiffers()
        Dim menu = LogIn("account", "acc123")
        ' IFNULL falls back to the current year when no period has been processed. The asset
        ' starts on 1 January of that year, so its one year row lines up with the latest processed
        ' period.
        Dim year As Integer = CInt(Scalar("SELECT IFNULL(MAX(DP_YEAR), YEAR(CURDATE())) FROM CS_DEPRE_MONTH_YEAR"))
        NewAsset("2301-A01-ZBDEP9-0001", "ZB9-0001", 12000D, 1, New Date(year, 1, 1), True)
        ' Only the booked March value changes, to 700. Price and life still give 12,000 / 12 =
        ' 1,000, the ASSET_DP expected below.
        Query("UPDATE SOLDEVO_DEPRE SET DP3 = 700 WHERE ASSET_CODE = '2301-A01-ZBDEP9-0001'")
        Dim screen = OpenFromMenu(Of CheckACC_ASSET)(menu, menu.mnuAS09)
        ' Month 3 selects the DP3 column that was overwritten.
        screen.tbxMonth.Text = "3"

        Assert.Empty(Messages(Sub() screen.btnView.PerformClick()))

        Dim row As DataRow = screen.DataTable1.Select("code = 'ZB9-0001'").Single()
        Assert.Equal(700D, CDec(row("ACCOUNT_DP")))
        Assert.Equal(1000D, CDec(row("ASSET_DP")))
        screen.Close()
        menu.Hide()
    End Sub

    <Fact>
    Public Sub AS09RefusesAnEmptyMonth()
        Dim menu = LogIn("account", "acc123")
        Dim screen = OpenFromMenu(Of CheckACC_ASSET)(menu, menu.mnuAS09)
        Assert.Equal({"กรุณากรอกเดือนที่ต้องการตรวจสอบค่าเสื่อมระหว่างโปรแกรม Account และโปรแกรม Asset"}, Messages(Sub() screen.btnView.PerformClick()))
        screen.Close()
        menu.Hide()
    End Sub

    <Fact>
    Public Sub AST01LoadsACountChecksItAndSavesIt()
        Dim menu = LogIn("account", "acc123")
        ' Deleting every ZBCHK1 check first makes the count of exactly 2 below depend only on this
        ' run.
        Query("DELETE FROM SOLDEVO_CHECK WHERE ASSET_CODE LIKE '%-ZBCHK1-%'")
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), "norrirex-ast01.xml")
        ' The two SOLDEVO elements become the two rows expected after loading. Their STATUS values
        ' differ, yet both rows are expected to check as OK.
        IO.File.WriteAllText(file, "<NewDataSet>" &
            "<SOLDEVO><ASSET_CODE>2401-A01-ZBCHK1-0001</ASSET_CODE><DEPARTMENT>A01</DEPARTMENT><CHECKER>E0002</CHECKER><STATUS>ปกติ</STATUS></SOLDEVO>" &
            "<SOLDEVO><ASSET_CODE>2401-A01-ZBCHK1-0002</ASSET_CODE><DEPARTMENT>A01</DEPARTMENT><CHECKER>E0002</CHECKER><STATUS>ชำรุด</STATUS></SOLDEVO>" &
            "</NewDataSet>")
        Dim screen = OpenFromMenu(Of AST01)(menu, menu.mnuAST01)
        screen.TbeBrowse.Text = file

        Assert.Empty(Messages(Sub() screen.BtnLoadXML.PerformClick()))
        Assert.Equal(2, screen.DataTable1.Rows.Count)
        Assert.Empty(Messages(Sub() screen.BtnGetData.PerformClick()))
        Assert.Equal({"OK", "OK"}, screen.DataTable1.Rows.Cast(Of DataRow)().Select(Function(r) r("CHECK_STATUS").ToString()))
        Assert.Equal({"บันทึกข้อมูลเรียบร้อยแล้ว"}, Messages(Sub() screen.btnSave.PerformClick()))

        ' A successful save empties the table.
        Assert.Equal(0, screen.DataTable1.Rows.Count)
        Assert.Equal(2L, CLng(Scalar("SELECT COUNT(*) FROM SOLDEVO_CHECK WHERE ASSET_CODE LIKE '%-ZBCHK1-%' AND USER_ID = 'account' AND INPUT_DATE = CURDATE()")))
        ' Another file loaded is not saved before it is checked.
        Assert.Empty(Messages(Sub() screen.BtnLoadXML.PerformClick()))
        ' Save stays off for freshly loaded rows until Get Data has checked them.
        Assert.False(screen.btnSave.Enabled)
        screen.Close()
        menu.Hide()
    End Sub

    <Fact>
    Public Sub AST01RefusesToLoadWithoutAFile()
        Dim menu = LogIn("account", "acc123")
        Dim screen = OpenFromMenu(Of AST01)(menu, menu.mnuAST01)
        ' Without a path in TbeBrowse, the load stops with this message.
        Assert.Equal({"Please select XML File first."}, Messages(Sub() screen.BtnLoadXML.PerformClick()))
        screen.Close()
        menu.Hide()
    End Sub
End Class
