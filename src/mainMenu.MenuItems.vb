' Wires the main menu's bar items and buttons to the screens and reports they open, as part of the
' mainMenu form. Each form handler builds a fresh instance, disables the control that was used and
' shows the new window modelessly, so the menu stays usable while that window is open. Each report
' handler builds an empty parameter Hashtable and a new report object. It passes both to a
' ReportViewerForm with a report key and the clicked item's caption, then opens that viewer as an
' MDI child of reportMainMenu. The Enter-key handler on TbxEmpName runs a duplicate check through
' IsExist before it calls saveAsset.
Imports System
Imports System.Data.SqlClient
Imports System.Security.Cryptography

Partial Public Class mainMenu
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Disables both the toolbar button and this menu item before showing AS04, so neither entry
    ''' point can open a second copy from here. Show is modeless, so the handler returns at once and
    ''' both controls stay disabled after it.
    ''' </summary>
    Private Sub mnuAS04_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAS04.ItemClick
        Dim AssetAs04 As New AS04

        btnPrintSticker.Enabled = False
        mnuAS04.Enabled = False

        AssetAs04.Show()
    End Sub

    ''' <summary>
    ''' Unlike the menu handler, this turns off only btnPrintSticker, so mnuAS04 can still create
    ''' another AS04 after the button was used.
    ''' </summary>
    Private Sub btnPrintSticker_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintSticker.Click
        Dim AssetAs04 As New AS04

        btnPrintSticker.Enabled = False

        AssetAs04.Show()
    End Sub

    ''' <summary>
    ''' Follows the same pattern as mnuAS04: the paired button btnUpdateStatus and the menu item are
    ''' both disabled before AS05 appears.
    ''' </summary>
    Private Sub mnuAS05_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAS05.ItemClick
        Dim AssetAs05 As New AS05

        btnUpdateStatus.Enabled = False
        mnuAS05.Enabled = False

        AssetAs05.Show()
    End Sub

    ''' <summary>
    ''' Leaves mnuAS05 enabled, so a later menu click still builds a separate AS05 instance.
    ''' </summary>
    Private Sub btnUpdateStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdateStatus.Click
        Dim AssetAs05 As New AS05

        btnUpdateStatus.Enabled = False

        AssetAs05.Show()
    End Sub

    ''' <summary>
    ''' Pairs mnuAS06 with btnProcessAll: both are disabled, then a new AS06 is shown without
    ''' waiting for it to close.
    ''' </summary>
    Private Sub mnuAS06_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAS06.ItemClick
        Dim AssetAs06 As New AS06

        btnProcessAll.Enabled = False
        mnuAS06.Enabled = False

        AssetAs06.Show()
    End Sub

    ''' <summary>
    ''' Only the button is disabled, so mnuAS06 can still open another AS06.
    ''' </summary>
    Private Sub btnProcessAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProcessAll.Click
        Dim AssetAs06 As New AS06

        btnProcessAll.Enabled = False

        AssetAs06.Show()
    End Sub

    ''' <summary>
    ''' This is the menu side of the CheckACC_ASSET pair, and it turns off both entry points before
    ''' showing the form.
    ''' </summary>
    Private Sub mnuAS09_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAS09.ItemClick

        Dim ACC_ASSET As New CheckACC_ASSET
        btnCheckacc_asset.Enabled = False
        mnuAS09.Enabled = False
        ACC_ASSET.Show()
    End Sub

    ''' <summary>
    ''' Only the button is disabled, so mnuAS09 can still open another CheckACC_ASSET.
    ''' </summary>
    Private Sub btnCheckacc_asset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheckacc_asset.Click
        Dim ACC_ASSET As New CheckACC_ASSET
        btnCheckacc_asset.Enabled = False
        ACC_ASSET.Show()
    End Sub



    ''' <summary>
    ''' Disables BtnEditDP and mnuAS08 together. The variable is local, so this form keeps no
    ''' reference to the AS08 window once it is shown.
    ''' </summary>
    Private Sub mnuAS08_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAS08.ItemClick

        Dim AssetAs08 As New AS08
        BtnEditDP.Enabled = False
        mnuAS08.Enabled = False

        AssetAs08.Show()
    End Sub

    ''' <summary>
    ''' Only BtnEditDP is disabled here, so mnuAS08 can still open another AS08.
    ''' </summary>
    Private Sub BtnEditDP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnEditDP.Click

        Dim AssetAs08 As New AS08
        BtnEditDP.Enabled = False
        AssetAs08.Show()

    End Sub

    ''' <summary>
    ''' Only the menu item is disabled and no button is touched, unlike the paired AS handlers
    ''' above.
    ''' </summary>
    Private Sub mnuAST01_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAST01.ItemClick
        Dim AssetAst01 As New AST01
        mnuAST01.Enabled = False
        AssetAst01.Show()
    End Sub

    ''' <summary>
    ''' Every report handler has the same shape. The Hashtable stays empty, so the viewer gets no
    ''' parameter values from here, and the first argument is a string key spelled like the report
    ''' class name.
    ''' </summary>
    Private Sub mnuASR01_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuASR01.ItemClick
        Dim param As New System.Collections.Hashtable()
        Dim rpt As New ASR01

        Dim reportView As ReportViewerForm
        ' The clicked item's caption is passed along, so the viewer can be labelled with the text
        ' the menu shows.
        reportView = New ReportViewerForm("ASR01", rpt, param, mnuASR01.Caption)
        ' MdiParent is set before Show so the viewer opens inside reportMainMenu. WinForms
        ' requires reportMainMenu to be an MDI container at this point, or the assignment throws
        ' an ArgumentException.
        reportView.MdiParent = reportMainMenu
        ' The parent is shown before the child so the container is visible when the viewer
        ' appears. Report items are never disabled, so each click adds another viewer window.
        reportMainMenu.Show()
        reportView.Show()

        
    End Sub

    ''' <summary>
    ''' Uses the same steps as ASR01, with key "ASR01_1" and its own report class.
    ''' </summary>
    Private Sub mnuASR01_1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuASR01_1.ItemClick
        Dim param As New System.Collections.Hashtable()
        Dim rpt As New ASR01_1

        Dim reportView As ReportViewerForm
        reportView = New ReportViewerForm("ASR01_1", rpt, param, mnuASR01_1.Caption)
        reportView.MdiParent = reportMainMenu
        reportMainMenu.Show()
        reportView.Show()

        
    End Sub

    ''' <summary>
    ''' The key string and the class are written separately in each handler, so renaming a report
    ''' means changing both lines together.
    ''' </summary>
    Private Sub mnuASR02_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuASR02.ItemClick
        Dim param As New System.Collections.Hashtable()
        Dim rpt As New ASR02

        Dim reportView As ReportViewerForm
        reportView = New ReportViewerForm("ASR02", rpt, param, mnuASR02.Caption)
        reportView.MdiParent = reportMainMenu
        reportMainMenu.Show()
        reportView.Show()

        
    End Sub

    ''' <summary>
    ''' The key, class and caption follow the ASR02 pattern. No parameters are supplied.
    ''' </summary>
    Private Sub mnuASR03_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuASR03.ItemClick
        Dim param As New System.Collections.Hashtable()
        Dim rpt As New ASR03

        Dim reportView As ReportViewerForm
        reportView = New ReportViewerForm("ASR03", rpt, param, mnuASR03.Caption)
        reportView.MdiParent = reportMainMenu
        reportMainMenu.Show()
        reportView.Show()

        
    End Sub

    ''' <summary>
    ''' Each report handler passes a new empty Hashtable, so nothing set by one viewer can leak into
    ''' another.
    ''' </summary>
    Private Sub mnuASR04_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuASR04.ItemClick
        Dim param As New System.Collections.Hashtable()
        Dim rpt As New ASR04


        Dim reportView As ReportViewerForm
        reportView = New ReportViewerForm("ASR04", rpt, param, mnuASR04.Caption)
        reportView.MdiParent = reportMainMenu
        reportMainMenu.Show()
        reportView.Show()

        
    End Sub

    ''' <summary>
    ''' This opens the ASR06 report in its own viewer under reportMainMenu.
    ''' </summary>
    Private Sub mnuASR06_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuASR06.ItemClick
        Dim param As New System.Collections.Hashtable()
        Dim rpt As New ASR06


        Dim reportView As ReportViewerForm
        reportView = New ReportViewerForm("ASR06", rpt, param, mnuASR06.Caption)
        reportView.MdiParent = reportMainMenu
        reportMainMenu.Show()
        reportView.Show()

    End Sub

    ''' <summary>
    ''' Calling reportMainMenu.Show again when it is already open just keeps it visible, so repeated
    ''' clicks are harmless to the parent.
    ''' </summary>
    Private Sub mnuASR07_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuASR07.ItemClick
        Dim param As New System.Collections.Hashtable()
        Dim rpt As New ASR07


        Dim reportView As ReportViewerForm
        reportView = New ReportViewerForm("ASR07", rpt, param, mnuASR07.Caption)
        reportView.MdiParent = reportMainMenu
        reportMainMenu.Show()
        reportView.Show()

    End Sub

    
    ''' <summary>
    ''' This handler repeats the report pattern for ASR08.
    ''' </summary>
    Private Sub mnuASR08_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuASR08.ItemClick
        Dim param As New System.Collections.Hashtable()
        Dim rpt As New ASR08
        Dim reportView As ReportViewerForm
        reportView = New ReportViewerForm("ASR08", rpt, param, mnuASR08.Caption)
        reportView.MdiParent = reportMainMenu
        reportMainMenu.Show()
        reportView.Show()


    End Sub

    ''' <summary>
    ''' This handler repeats the report pattern for ASR09.
    ''' </summary>
    Private Sub mnuASR09_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuASR09.ItemClick
        Dim param As New System.Collections.Hashtable()
        Dim rpt As New ASR09
        Dim reportView As ReportViewerForm
        reportView = New ReportViewerForm("ASR09", rpt, param, mnuASR09.Caption)
        reportView.MdiParent = reportMainMenu
        reportMainMenu.Show()
        reportView.Show()


    End Sub

    ''' <summary>
    ''' This handler repeats the report pattern for ASR10.
    ''' </summary>
    Private Sub mnuASR10_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuASR10.ItemClick
        Dim param As New System.Collections.Hashtable()
        Dim rpt As New ASR10
        Dim reportView As ReportViewerForm
        reportView = New ReportViewerForm("ASR10", rpt, param, mnuASR10.Caption)
        reportView.MdiParent = reportMainMenu
        reportMainMenu.Show()
        reportView.Show()

    End Sub

    ''' <summary>
    ''' This handler repeats the report pattern for ASR12.
    ''' </summary>
    Private Sub mnuASR12_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuASR12.ItemClick
        Dim param As New System.Collections.Hashtable()
        Dim rpt As New ASR12
        Dim reportView As ReportViewerForm
        reportView = New ReportViewerForm("ASR12", rpt, param, mnuASR12.Caption)
        reportView.MdiParent = reportMainMenu
        reportMainMenu.Show()
        reportView.Show()

    End Sub

    ''' <summary>
    ''' The RP and RDP handlers reuse the ASR pattern, and their key strings keep the trailing _H of
    ''' their class names.
    ''' </summary>
    Private Sub mnuRP002_H_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuRP002_H.ItemClick
        Dim param As New System.Collections.Hashtable()
        Dim rpt As New RP002_H


        Dim reportView As ReportViewerForm
        reportView = New ReportViewerForm("RP002_H", rpt, param, mnuRP002_H.Caption)
        reportView.MdiParent = reportMainMenu
        reportMainMenu.Show()
        reportView.Show()
    End Sub

    Private Sub mnuRDP003_H_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuRDP003_H.ItemClick
        Dim param As New System.Collections.Hashtable()
        Dim rpt As New RDP003_H


        Dim reportView As ReportViewerForm
        reportView = New ReportViewerForm("RDP003_H", rpt, param, mnuRDP003_H.Caption)
        reportView.MdiParent = reportMainMenu
        reportMainMenu.Show()
        reportView.Show()
    End Sub

    Private Sub mnuRP002A_H_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuRP002A_H.ItemClick
        Dim param As New System.Collections.Hashtable()
        Dim rpt As New RP002A_H


        Dim reportView As ReportViewerForm
        reportView = New ReportViewerForm("RP002A_H", rpt, param, mnuRP002A_H.Caption)
        reportView.MdiParent = reportMainMenu
        reportMainMenu.Show()
        reportView.Show()
    End Sub

    Private Sub mnuRP002B_H_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuRP002B_H.ItemClick
        Dim param As New System.Collections.Hashtable()
        Dim rpt As New RP002B_H


        Dim reportView As ReportViewerForm
        reportView = New ReportViewerForm("RP002B_H", rpt, param, mnuRP002B_H.Caption)
        reportView.MdiParent = reportMainMenu
        reportMainMenu.Show()
        reportView.Show()
    End Sub

    ''' <summary>
    ''' AST02 to AST05 repeat the AST01 pattern: a new form, only the menu item disabled, then a
    ''' modeless Show.
    ''' </summary>
    Private Sub mnuAST02_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAST02.ItemClick
        Dim AssetAst02 As New AST02
        mnuAST02.Enabled = False
        AssetAst02.Show()
    End Sub

    Private Sub mnuAST03_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAST03.ItemClick
        Dim AssetAst03 As New AST03
        mnuAST03.Enabled = False
        AssetAst03.Show()
    End Sub

    Private Sub mnuAST04_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAST04.ItemClick
        Dim AssetAst04 As New AST04
        mnuAST04.Enabled = False
        AssetAst04.Show()
    End Sub

    Private Sub mnuAST05_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAST05.ItemClick
        Dim AssetAst05 As New AST05
        mnuAST05.Enabled = False
        AssetAst05.Show()
    End Sub

    

    ''' <summary>
    ''' ASR11 is opened as a plain form with Show rather than through ReportViewerForm, and it is
    ''' not made an MDI child of reportMainMenu. Only mnuASR11 is disabled.
    ''' </summary>
    Private Sub mnuASR11_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuASR11.ItemClick

        Dim AssetAsr11 As New ASR11
        mnuASR11.Enabled = False

        AssetAsr11.Show()
    End Sub



    ''' <summary>
    ''' Starts the save path from the name box when Enter is pressed. Any other key does nothing
    ''' here.
    ''' </summary>
    Private Sub TbxEmpName_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TbxEmpName.KeyDown

        ' Keys.Enter and Keys.Return are the same enum value, so either test alone would match. Or
        ' evaluates both sides, which has no effect on the result.
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Return Then
            ' The zero-based tab index is shifted to one-based and passed as text, so the third
            ' tab (index 2) gives "3". With TbxAssetCode.Text, it is what IsExist checks. A True
            ' result rejects the entry.
            If IsExist(CStr(Me.XtraTabControl1.SelectedTabPageIndex + 1), TbxAssetCode.Text) Then
                msgErr("กรอกข้อมูลซ้ำกับรายการเดิมที่มีอยู่แล้วในฐานข้อมูล")
                ' Focus returns to the asset code box rather than the name box, because the asset
                ' code is the value that was passed to IsExist.
                TbxAssetCode.Focus()
                Exit Sub
            Else
                ' saveAsset is reached only when IsExist returns False for the current tab number
                ' and asset code.
                saveAsset()
            End If
        End If

    End Sub

End Class
