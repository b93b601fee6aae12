''' <summary>
''' Hosts the program's report windows and opens one on each menu click. Most handlers follow the
''' same three steps: an empty Hashtable for parameters, a new instance of the report class, and a
''' ReportViewerForm given the report's code, that instance, the table and the menu item's caption.
''' The two asset handlers instead wrap a new object in a reportForm with a fixed key. Every window
''' opened becomes an MDI child of this form. Closing this form re-enables the report button on the
''' default mainMenu instance.
''' </summary>
Public Class reportMainMenu

    ''' <summary>
    ''' Runs on every close, however the form was closed, so mainMenu.btnReport is enabled again
    ''' even when this form is closed by other code.
    ''' </summary>
    Private Sub reportMainMenu_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        mainMenu.btnReport.Enabled = True
    End Sub

    Private Sub mnuASR01_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuASR01.ItemClick

        ' Nothing is added to prmDic before it is handed to the viewer, so the report gets no
        ' preset parameter values from this menu.
        Dim prmDic As New Hashtable
        Dim rpt As New ASR01
        ' The first argument repeats the report class name as a string, so renaming a report class
        ' needs this literal changed too; the caption makes the window title follow the menu text.
        Dim frm As New ReportViewerForm("ASR01", rpt, prmDic, mnuASR01.Caption)
        ' WinForms throws ArgumentException when MdiParent is set to a form that is not an MDI
        ' container, so this form must keep IsMdiContainer on for every handler here.
        frm.MdiParent = Me
        frm.Show()


    End Sub

    Private Sub mnuASR02_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuASR02.ItemClick

        Dim prmDic As New Hashtable
        Dim rpt As New ASR02
        Dim frm As New ReportViewerForm("ASR02", rpt, prmDic, mnuASR02.Caption)
        frm.MdiParent = Me
        frm.Show()


    End Sub

    Private Sub reportMainMenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Copies the icon from the default loginForm instance at load time, so this window shows
        ' the same icon as the login screen.
        Me.Icon = loginForm.Icon
    End Sub

    Private Sub mnuASR03_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuASR03.ItemClick

        Dim prmDic As New Hashtable
        Dim rpt As New ASR03
        Dim frm As New ReportViewerForm("ASR03", rpt, prmDic, mnuASR03.Caption)
        frm.MdiParent = Me
        frm.Show()

    End Sub

    Private Sub mnuASR04_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuASR04.ItemClick

        Dim prmDic As New Hashtable
        Dim rpt As New ASR04
        Dim frm As New ReportViewerForm("ASR04", rpt, prmDic, mnuASR04.Caption)
        frm.MdiParent = Me
        frm.Show()

    End Sub

    Private Sub mnuASR06_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuASR06.ItemClick

        Dim prmDic As New Hashtable
        Dim rpt As New ASR06
        Dim frm As New ReportViewerForm("ASR06", rpt, prmDic, mnuASR06.Caption)
        frm.MdiParent = Me
        frm.Show()

    End Sub

    Private Sub mnuASR07_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuASR07.ItemClick

        Dim prmDic As New Hashtable
        Dim rpt As New ASR07
        Dim frm As New ReportViewerForm("ASR07", rpt, prmDic, mnuASR07.Caption)
        frm.MdiParent = Me
        frm.Show()

    End Sub

    Private Sub mnuASR08_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuASR08.ItemClick

        Dim prmDic As New Hashtable
        Dim rpt As New ASR08
        Dim frm As New ReportViewerForm("ASR08", rpt, prmDic, mnuASR08.Caption)
        frm.MdiParent = Me
        frm.Show()

    End Sub

    Private Sub mnuASR09_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuASR09.ItemClick

        Dim prmDic As New Hashtable
        Dim rpt As New ASR09
        Dim frm As New ReportViewerForm("ASR09", rpt, prmDic, mnuASR09.Caption)
        frm.MdiParent = Me
        frm.Show()

    End Sub

    Private Sub mnuASR10_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuASR10.ItemClick

        Dim prmDic As New Hashtable
        Dim rpt As New ASR10
        Dim frm As New ReportViewerForm("ASR10", rpt, prmDic, mnuASR10.Caption)
        frm.MdiParent = Me
        frm.Show()

    End Sub

    Private Sub mnuAsset_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAsset.ItemClick

        Dim f As New asset
        ' This path uses reportForm with a fixed key instead of ReportViewerForm, and it passes no
        ' parameter table or caption.
        Dim frm As New reportForm(f, "ASSET")
        frm.MdiParent = Me
        frm.Show()

    End Sub

    Private Sub mnuAssetReport_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAssetReport.ItemClick

        Dim f As New asset_report
        ' The key here is "AssetReport" in mixed case, while the handler above uses "ASSET" in
        ' capitals, so any lookup on these keys must match each string exactly.
        Dim frm As New reportForm(f, "AssetReport")
        frm.MdiParent = Me
        frm.Show()

    End Sub

    Private Sub mnuASR12_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuASR12.ItemClick
 
        Dim prmDic As New Hashtable
        Dim rpt As New ASR12
        Dim frm As New ReportViewerForm("ASR12", rpt, prmDic, mnuASR12.Caption)
        frm.MdiParent = Me
        frm.Show()

    End Sub

    Private Sub mnuASR01_1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuASR01_1.ItemClick

        Dim prmDic As New Hashtable
        Dim rpt As New ASR01_1
        ' Each click builds a new report and viewer, so clicking the same item twice opens two
        ' separate windows.
        Dim frm As New ReportViewerForm("ASR01_1", rpt, prmDic, mnuASR01_1.Caption)
        frm.MdiParent = Me
        frm.Show()

    End Sub

    Private Sub mnuRP002_H_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuRP002_H.ItemClick

        Dim prmDic As New Hashtable
        Dim rpt As New RP002_H
        ' Handlers whose codes end in _H, here and below, follow the same three steps as the ASR
        ' handlers.
        Dim frm As New ReportViewerForm("RP002_H", rpt, prmDic, mnuRP002_H.Caption)
        frm.MdiParent = Me
        frm.Show()


    End Sub

    Private Sub mnuRDP003_H_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuRDP003_H.ItemClick
        Dim prmDic As New Hashtable
        Dim rpt As New RDP003_H
        ' Only this handler and the two after it have no blank line after the Sub line; the steps
        ' are the same.
        Dim frm As New ReportViewerForm("RDP003_H", rpt, prmDic, mnuRDP003_H.Caption)
        frm.MdiParent = Me
        frm.Show()

    End Sub

    Private Sub mnuRP002A_H_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuRP002A_H.ItemClick
        Dim prmDic As New Hashtable
        Dim rpt As New RP002A_H
        Dim frm As New ReportViewerForm("RP002A_H", rpt, prmDic, mnuRP002A_H.Caption)
        frm.MdiParent = Me
        frm.Show()

    End Sub

    Private Sub mnuRP002B_H_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuRP002B_H.ItemClick
        Dim prmDic As New Hashtable
        Dim rpt As New RP002B_H
        ' The viewer is shown modeless with Show, so the handler returns at once and the menu
        ' stays usable while the report is open.
        Dim frm As New ReportViewerForm("RP002B_H", rpt, prmDic, mnuRP002B_H.Caption)
        frm.MdiParent = Me
        frm.Show()


    End Sub
End Class
