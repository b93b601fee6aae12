Imports NORRIREX

''' <summary>The report paths: ReportViewerForm, reportForm, AST02-AST05, ASR11 and the AS04 stickers.</summary>
Public Class ReportTests

    ' Group RPT with two assets of its own; Code 128 (set B) of their codes worked out by hand:
    ' start B 104; R=50*1, P=48*2, T=52*3, 0=16*4, 1=17*5: 104+50+96+156+64+85 = 555, 555 mod 103 = 40,
    ' printed as Chr(40+32) = "H"; "RPT02" ends 2=18*5, 560 mod 103 = 45 = "M"; stop 106 = Chr(206).
    Private Shared ReadOnly Barcode01 As String = ChrW(204) & "RPT01H" & ChrW(206)
    Private Shared ReadOnly Barcode02 As String = ChrW(204) & "RPT02M" & ChrW(206)

    ''' <summary>
    ''' Items are deleted before the group. RPT01 and RPT02 differ in buy date, 2009-03-05 and
    ''' 2010-07-01, which the ASR11 date filter splits.
    ''' </summary>
    Private Shared Sub SeedAssets()
        Query("DELETE FROM SOLDEVO_ITEM WHERE ASSET_GROUP = 'RPT'")
        Query("DELETE FROM SOLDEVO_GROUP WHERE ASSET_GROUP = 'RPT'")
        Query("INSERT INTO SOLDEVO_GROUP (ASSET_GROUP, ASSET_TYPE, ASSET_GROUP_DESC) VALUES ('RPT', '5', 'Report test group')")
        Query("INSERT INTO SOLDEVO_ITEM (ASSET_CODE, ASSET_GROUP, ASSET_TYPE, AC_CODE, DESCRIPTION, BUY_DATE) VALUES " &
              "('RPT01', 'RPT', '5', '1250-RPT', 'Report test desk', '2009-03-05'), ('RPT02', 'RPT', '5', '1250-RPT', 'Report test chair', '2010-07-01')")
    End Sub

    ''' <summary>
    ''' Works depth-first, each child followed by all its descendants, so controls nested inside
    ''' panels are found too.
    ''' </summary>
    Private Shared Function Descendants(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(Descendants(c)))
    End Function

    ''' <summary>Runs the action, which opens a save dialog, and clicks the dialog's Save button.</summary>
    Private Shared Sub ClickingSave(ByVal action As Action)
        Watching(Sub(watch)
                     ' The dialog is found by its type name. Until it is open, the callback
                     ' returns without stopping the watch.
                     Dim dialog = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType().Name = "DialogForm")
                     If dialog Is Nothing Then Return
                     watch.Stop()
                     ' Removing "&" lets a mnemonic caption such as "&Save" still match.
                     Descendants(dialog).OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = "Save").PerformClick()
                 End Sub, action)
    End Sub

    ''' <summary>Runs the action, which opens a modal XtraReport preview; returns its label text and rows, and closes it.</summary>
    Private Shared Function Preview(ByVal action As Action) As Tuple(Of String, DataTable)
        ' Stays Nothing if no matching window is ever found.
        Dim result As Tuple(Of String, DataTable) = Nothing
        Watching(Sub(watch)
                     ' The preview is recognised by its ReportRows control and by being modal, so
                     ' a non-modal form holding the same control is skipped.
                     Dim window = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Controls.ContainsKey("ReportRows") AndAlso f.Modal)
                     If window Is Nothing Then Return
                     Dim rows = CType(window.Controls("ReportRows"), DataGridView).DataSource
                     result = Tuple.Create(window.Controls("ReportText").Text, CType(rows, DataTable))
                     ' Closing the modal window ends its ShowDialog, which lets the action return.
                     window.Close()
                 End Sub, action)
        Return result
    End Function

    ''' <summary>
    ''' Logs in, opens the viewer from the given menu item and hides the menu. The viewer stays open
    ''' for the caller to close.
    ''' </summary>
    Private Shared Function ReportViewerFor(ByVal menuItem As Func(Of mainMenu, DevExpress.XtraBars.BarItem)) As ReportViewerForm
        Dim menu = LogIn("account", "acc123")
        Dim form = OpenFromMenu(Of ReportViewerForm)(menu, menuItem(menu))
        menu.Hide()
        Return form
    End Function

    Private Shared Sub TypeParameter(ByVal viewer As ReportViewer, ByVal paramId As String, ByVal value As String)
        Dim table = CType(viewer.GridParameter.DataSource, DataTable)
        ' Finds the parameter by Param_id in the DataTable and uses its index as the grid row, so
        ' it relies on the grid keeping the table's row order. Select(...)(0) throws if the id is
        ' absent.
        Dim row = table.Rows.IndexOf(table.Select("Param_id = '" & paramId & "'")(0))
        viewer.GridViewParameter.SetRowCellValue(row, viewer.coldefault, value)
    End Sub

    <Fact>
    Public Sub MainMenuReportItemOpensTheViewerWhichHandsOnTheCheckedParameters()
        Dim form = ReportViewerFor(Function(m) m.mnuASR04)
        Assert.Same(Global.NORRIREX.My.MyProject.Forms.reportMainMenu, form.MdiParent)
        Dim viewer = form.ReportViewer1
        ' Dates are typed as ddMMyyyy without separators; 01012009 becomes 2009-01-01 in the
        ' report text.
        TypeParameter(viewer, "BDATE", "01012009")
        TypeParameter(viewer, "EDATE", "31122009")
        Assert.Empty(Messages(Sub() viewer.BtnViewReport.PerformClick()))
        ' AC_CODE_FROM and AC_CODE_TO were not typed, so they are passed as 0.
        Assert.Equal({"Report: ASR04 (ASR04.rpt)", "AC_CODE_FROM = 0", "AC_CODE_TO = 0", "BDATE = 2009-01-01", "EDATE = 2009-12-31"},
                     viewer.CrystalReportViewer1.ReportText.Lines)
        form.Close()
    End Sub

    <Fact>
    Public Sub DateParameterInAnotherFormIsRefused()
        Dim form = ReportViewerFor(Function(m) m.mnuASR10)
        Dim viewer = form.ReportViewer1
        ' With slashes, 01/01/2009 is not an accepted date form, so no report is produced and its
        ' text stays empty.
        TypeParameter(viewer, "BDATE", "01/01/2009")
        TypeParameter(viewer, "EDATE", "31122009")
        Assert.Equal({"กรุณากรอกข้อมูลในรูปแบบวันที่"}, Messages(Sub() viewer.BtnViewReport.PerformClick()))
        Assert.Equal("", viewer.CrystalReportViewer1.ReportText.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub ReportMenuAssetOpensReportFormWhichHandsOnTheParameters()
        ' The report window opens with the first report chosen from the main menu.
        Dim first = ReportViewerFor(Function(m) m.mnuASR01)
        ' The viewer's MDI parent is the report window. The first viewer is then closed, so only
        ' reportForm is tested.
        Dim reports = CType(first.MdiParent, reportMainMenu)
        first.Close()
        Dim form = OpenFromMenu(Of reportForm)(reports, reports.mnuAsset)
        Assert.Equal("รายงานทะเบียนทรัพย์สิน", form.lblReportHeader.Text)
        Dim assetType = form.DataTable1.Rows.IndexOf(form.DataTable1.Select("PARAM_ID = 'AssetType'")(0))
        ' "1a" is refused because AssetType takes digits only. The cell is cleared before the next
        ' click.
        form.GridView1.SetRowCellValue(assetType, form.colDEFAULT, "1a")
        Assert.Equal({"กรุณากรอกค่า ประเภททรัพย์สิน ในรูปแบบตัวเลขเท่านั้น"}, Messages(Sub() form.SimpleButton1.PerformClick()))
        form.GridView1.SetRowCellValue(assetType, form.colDEFAULT, "")
        ' reportForm takes dd/MM/yyyy, so 05/03/2009 becomes 2009-03-05. BeginDate keeps its
        ' 2000-01-01 default and AcCode stays empty.
        form.GridView1.SetRowCellValue(form.DataTable1.Rows.IndexOf(form.DataTable1.Select("PARAM_ID = 'BDate'")(0)), form.colDEFAULT, "05/03/2009")
        Assert.Empty(Messages(Sub() form.SimpleButton1.PerformClick()))
        Dim lines = form.CrystalReportViewer1.ReportText.Lines
        Assert.Equal("Report: asset (asset.rpt)", lines(0))
        Assert.Contains("BeginDate = 2000-01-01", lines)
        Assert.Contains("BDate = 2009-03-05", lines)
        Assert.Contains("AcCode = ", lines)
        form.Close()
        reports.Close()
    End Sub

    <Fact>
    Public Sub AST02To05ViewTheirReportWithOnlyTheLastDepartmentAndStockDate()
        Dim menu = LogIn("account", "acc123")
        Dim forms As Form() = {OpenFromMenu(Of AST02)(menu, menu.mnuAST02), OpenFromMenu(Of AST03)(menu, menu.mnuAST03),
                               OpenFromMenu(Of AST04)(menu, menu.mnuAST04), OpenFromMenu(Of AST05)(menu, menu.mnuAST05)}
        menu.Hide()
        For Each form In forms
            ' The four forms share control names but not a type, so each control is found by name.
            Dim find = Function(name As String) form.Controls.Find(name, True)(0)
            Dim viewer = CType(find("CrystalReportViewer1"), CrystalDecisions.Windows.Forms.CrystalReportViewer)
            Dim viewReport = CType(find("BtnViewReport"), Button)
            ' The first view uses S01 and 15/12/2026. The second view replaces them, and only the
            ' second values may appear in the report text.
            find("TbxDepCode").Text = "S01"
            find("TbxStockDate").Text = "15/12/2026"
            Assert.Empty(Messages(Sub() viewReport.PerformClick()))
            find("TbxDepCode").Text = ""
            find("TbxStockDate").Text = "05/03/2009"
            Assert.Empty(Messages(Sub() viewReport.PerformClick()))
            ' The blank department is passed as 0, and the report file is the form name plus
            ' "_Report".
            Assert.Equal({"Report: " & form.Name & "_Report (" & form.Name & "_Report.rpt)", "@DEP_CODE = 0", "@STOCK_DATE = 2009-03-05"},
                         viewer.ReportText.Lines)
            form.Close()
        Next
    End Sub

    <Fact>
    Public Sub ASR11ListsTheAssetsFromTheProcedureAndPrintsThem()
        Dim menu = LogIn("account", "acc123")
        SeedAssets()
        Dim form = OpenFromMenu(Of ASR11)(menu, menu.mnuASR11)
        menu.Hide()
        ' "RPT0" matches both seeded codes, but a buy date from 01/01/2010 keeps only RPT02
        ' (bought 2010-07-01) and drops RPT01 (2009-03-05).
        form.TbxAssetCode.Text = "RPT0"
        form.TbxBuyDateFrom.Text = "01/01/2010"
        Assert.Empty(Messages(Sub() form.BtnSearch.PerformClick()))
        Assert.Equal({"RPT02"}, form.DataTable1.Rows.Cast(Of DataRow).Select(Function(r) r("ASSET_CODE").ToString()))
        Assert.Equal("01/07/2010", form.DataTable1.Rows(0)("BUY_DATE").ToString())
        Assert.Equal(1, form.GridView1.RowCount)

        ' The printed preview carries the buy-date range in its text and RPT02 as its first row.
        Dim printed = Preview(Sub() form.btnPrint.PerformClick())
        Assert.Contains("วันที่ซื้อ : ตั้งแต่วันที่ 01/01/2010 เป็นต้นไป", printed.Item1)
        Assert.Equal("RPT02", printed.Item2.Rows(0)("ASSET_CODE"))

        form.SaveFileDialog1.FileName = IO.Path.Combine(IO.Path.GetTempPath(), "norrirex-asr11.xls")
        ' Deleting the file first makes the check below read only what this export wrote.
        IO.File.Delete(form.SaveFileDialog1.FileName)
        ' The export opens a save dialog, which ClickingSave confirms, and then shows the saved
        ' message.
        Assert.Equal({"บันทึกข้อมูลเรียบร้อยแล้ว"}, Messages(Sub() ClickingSave(Sub() form.BtnExport.PerformClick())))
        Assert.Contains("RPT02", IO.File.ReadAllText(form.SaveFileDialog1.FileName))
        form.Close()
    End Sub

    <Fact>
    Public Sub AS04PrintsBarcodeA4AndSingleStickers()
        Dim menu = LogIn("account", "acc123")
        SeedAssets()
        Dim form = OpenFromMenu(Of AS04)(menu, menu.mnuAS04)
        menu.Hide()
        form.LueAssetGroup.Text = "RPT"

        ' The designer hides the Crystal sticker page (PageVisible = False); shown here to reach its Code 128 path.
        form.XtraTabPage2.PageVisible = True
        form.XtraTabControl1.SelectedTabPage = form.XtraTabPage2
        Assert.Empty(Messages(Sub() form.BtnPreview.PerformClick()))
        ' The rows fed to the sticker report carry ASSET_CODE_BARCODE, compared here with the
        ' hand-worked Code 128 strings.
        Dim rows = CType(form.CrystalReportViewer1.ReportRows.DataSource, DataTable)
        Assert.Equal({Barcode01, Barcode02}, rows.Rows.Cast(Of DataRow).Select(Function(r) r("ASSET_CODE_BARCODE").ToString()))
        Assert.StartsWith("Report: BarCodeSticker", form.CrystalReportViewer1.ReportText.Text)

        form.XtraTabControl1.SelectedTabPage = form.XtraTabPage3
        ' Skipping one label puts one empty row before the assets, so the A4 rows are "", RPT01,
        ' RPT02.
        form.NudScip.Value = 1
        Dim a4 = Preview(Sub() form.BtnPrintA4.PerformClick())
        Assert.Equal({"", "RPT01", "RPT02"}, a4.Item2.Rows.Cast(Of DataRow).Select(Function(r) r("ASSET_CODE").ToString()))

        form.XtraTabControl1.SelectedTabPage = form.XtraTabPage1
        Dim one = Preview(Sub() form.BtnPreviewDefault.PerformClick())
        ' The single-sticker preview has one row per asset in the group, two here.
        Assert.Equal(2, one.Item2.Rows.Count)
        form.Close()
    End Sub

    <Fact>
    Public Sub Code128CheckCharacterAboveNinetyFourUsesTheHighFontCharacters()
        ' "~" is value 94: (104 + 94*1) mod 103 = 95, printed as Chr(95+100).
        Assert.Equal(ChrW(204) & "~" & ChrW(195) & ChrW(206), New BarcodeConvertData().Code128("~", 0))
    End Sub
End Class
