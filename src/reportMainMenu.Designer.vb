<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class reportMainMenu
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.XtraTabbedMdiManager1 = New DevExpress.XtraTabbedMdi.XtraTabbedMdiManager(Me.components)
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar2 = New DevExpress.XtraBars.Bar
        Me.BarSubItem1 = New DevExpress.XtraBars.BarSubItem
        Me.mnuASR01 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuASR01_1 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuASR02 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuASR03 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuASR04 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuASR06 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuASR07 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuASR08 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuASR09 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuASR10 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuASR12 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuAsset = New DevExpress.XtraBars.BarButtonItem
        Me.mnuAssetReport = New DevExpress.XtraBars.BarButtonItem
        Me.BarSubItem2 = New DevExpress.XtraBars.BarSubItem
        Me.mnuRP002_H = New DevExpress.XtraBars.BarButtonItem
        Me.mnuRDP003_H = New DevExpress.XtraBars.BarButtonItem
        Me.mnuRP002A_H = New DevExpress.XtraBars.BarButtonItem
        Me.mnuRP002B_H = New DevExpress.XtraBars.BarButtonItem
        Me.Bar3 = New DevExpress.XtraBars.Bar
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl
        Me.mnuASR11 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuAS04 = New DevExpress.XtraBars.BarButtonItem
        CType(Me.XtraTabbedMdiManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'XtraTabbedMdiManager1
        '
        Me.XtraTabbedMdiManager1.MdiParent = Me
        '
        'BarManager1
        '
        Me.BarManager1.AllowCustomization = False
        Me.BarManager1.AllowQuickCustomization = False
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar2, Me.Bar3})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarSubItem1, Me.mnuASR01, Me.mnuASR02, Me.mnuASR03, Me.mnuASR04, Me.mnuASR06, Me.mnuASR07, Me.mnuASR08, Me.mnuASR09, Me.mnuASR10, Me.mnuAsset, Me.mnuAssetReport, Me.mnuASR11, Me.mnuAS04, Me.mnuASR01_1, Me.mnuASR12, Me.BarSubItem2, Me.mnuRP002_H, Me.mnuRDP003_H, Me.mnuRP002A_H, Me.mnuRP002B_H})
        Me.BarManager1.MainMenu = Me.Bar2
        Me.BarManager1.MaxItemId = 21
        Me.BarManager1.StatusBar = Me.Bar3
        '
        'Bar2
        '
        Me.Bar2.BarName = "Custom 3"
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem2)})
        Me.Bar2.OptionsBar.MultiLine = True
        Me.Bar2.OptionsBar.UseWholeRow = True
        Me.Bar2.Text = "Custom 3"
        '
        'BarSubItem1
        '
        Me.BarSubItem1.Caption = "เลือกรายงาน"
        Me.BarSubItem1.Id = 0
        Me.BarSubItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuASR01), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuASR01_1), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuASR02), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuASR03), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuASR04), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuASR06), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuASR07), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuASR08), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuASR09), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuASR10), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuASR12), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAsset), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAssetReport)})
        Me.BarSubItem1.Name = "BarSubItem1"
        '
        'mnuASR01
        '
        Me.mnuASR01.Caption = "ASR01  รายงานทรัพย์สิน"
        Me.mnuASR01.Id = 1
        Me.mnuASR01.Name = "mnuASR01"
        '
        'mnuASR01_1
        '
        Me.mnuASR01_1.Caption = "ASR01_1 รายงานทรัพย์สิน เรียงตาม AC CODE"
        Me.mnuASR01_1.Id = 14
        Me.mnuASR01_1.Name = "mnuASR01_1"
        '
        'mnuASR02
        '
        Me.mnuASR02.Caption = "ASR02  รายงานกลุ่มทรัพย์สิน"
        Me.mnuASR02.Id = 2
        Me.mnuASR02.Name = "mnuASR02"
        '
        'mnuASR03
        '
        Me.mnuASR03.Caption = "ASR03  รายงานค่าเสื่อมราคาล่วงหน้า"
        Me.mnuASR03.Id = 3
        Me.mnuASR03.Name = "mnuASR03"
        '
        'mnuASR04
        '
        Me.mnuASR04.Caption = "ASR04  รายงานค่าเสื่อมราคา"
        Me.mnuASR04.Id = 4
        Me.mnuASR04.Name = "mnuASR04"
        '
        'mnuASR06
        '
        Me.mnuASR06.Caption = "ASR06  รายงานทรัพย์สินเลือกสถานะได้"
        Me.mnuASR06.Id = 5
        Me.mnuASR06.Name = "mnuASR06"
        '
        'mnuASR07
        '
        Me.mnuASR07.Caption = "ASR07  รายงานกลุ่มทรัพย์สิน"
        Me.mnuASR07.Id = 6
        Me.mnuASR07.Name = "mnuASR07"
        '
        'mnuASR08
        '
        Me.mnuASR08.Caption = "ASR08  รายงานค่าเสื่อมราคาตามปีและรหัสบัญชีทรัพย์สิน"
        Me.mnuASR08.Id = 7
        Me.mnuASR08.Name = "mnuASR08"
        '
        'mnuASR09
        '
        Me.mnuASR09.Caption = "ASR09  รายงานค่าเสื่อมราคาตามปี (แสดงแบบรายเดือน)"
        Me.mnuASR09.Id = 8
        Me.mnuASR09.Name = "mnuASR09"
        '
        'mnuASR10
        '
        Me.mnuASR10.Caption = "ASR10  รายงานค่าเสื่อมราคาแบบจัดกลุ่ม"
        Me.mnuASR10.Id = 9
        Me.mnuASR10.Name = "mnuASR10"
        '
        'mnuASR12
        '
        Me.mnuASR12.Caption = "ASR12  DEPRECIATION SCHEDULE"
        Me.mnuASR12.Id = 15
        Me.mnuASR12.Name = "mnuASR12"
        '
        'mnuAsset
        '
        Me.mnuAsset.Caption = "ASSET รายงานทรัพย์สิน เรียงตามรหัสทรัพย์สิน"
        Me.mnuAsset.Id = 10
        Me.mnuAsset.Name = "mnuAsset"
        Me.mnuAsset.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'mnuAssetReport
        '
        Me.mnuAssetReport.Caption = "ASSET REPORT รายละเอียดทรัพย์สิน"
        Me.mnuAssetReport.Id = 11
        Me.mnuAssetReport.Name = "mnuAssetReport"
        Me.mnuAssetReport.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BarSubItem2
        '
        Me.BarSubItem2.Caption = "Report History"
        Me.BarSubItem2.Id = 16
        Me.BarSubItem2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuRP002_H), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuRDP003_H), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuRP002A_H), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuRP002B_H)})
        Me.BarSubItem2.Name = "BarSubItem2"
        '
        'mnuRP002_H
        '
        Me.mnuRP002_H.Caption = "RP002_H พิมพ์รายงานค่าเสื่อมราคา"
        Me.mnuRP002_H.Id = 17
        Me.mnuRP002_H.Name = "mnuRP002_H"
        '
        'mnuRDP003_H
        '
        Me.mnuRDP003_H.Caption = "RDP003_H พิมพ์บัญชีค่าเสื่อมราคา"
        Me.mnuRDP003_H.Id = 18
        Me.mnuRDP003_H.Name = "mnuRDP003_H"
        '
        'mnuRP002A_H
        '
        Me.mnuRP002A_H.Caption = "RP002A_H พิมพ์สรุปค่าเสื่อมราคา ENG"
        Me.mnuRP002A_H.Id = 19
        Me.mnuRP002A_H.Name = "mnuRP002A_H"
        '
        'mnuRP002B_H
        '
        Me.mnuRP002B_H.Caption = "RP002B_H พิมพ์สรุปค่าเสื่อมราคา THAI"
        Me.mnuRP002B_H.Id = 20
        Me.mnuRP002B_H.Name = "mnuRP002B_H"
        '
        'Bar3
        '
        Me.Bar3.BarName = "Custom 4"
        Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Custom 4"
        '
        'mnuASR11
        '
        Me.mnuASR11.Caption = "ASR11 รายงานทรัพย์สินทุกสาขา"
        Me.mnuASR11.Id = 12
        Me.mnuASR11.Name = "mnuASR11"
        '
        'mnuAS04
        '
        Me.mnuAS04.Caption = "AS04 พิมพ์สติ๊กเกอร์"
        Me.mnuAS04.Id = 13
        Me.mnuAS04.Name = "mnuAS04"
        '
        'reportMainMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(850, 588)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.IsMdiContainer = True
        Me.Name = "reportMainMenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " การแสดงรายงาน : เมนูหลัก"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.XtraTabbedMdiManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents XtraTabbedMdiManager1 As DevExpress.XtraTabbedMdi.XtraTabbedMdiManager
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarSubItem1 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuASR01 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuASR02 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuASR03 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuASR04 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuASR06 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuASR07 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuASR08 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuASR09 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuASR10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuAsset As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuAssetReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuASR11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuAS04 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuASR01_1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuASR12 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem2 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuRP002_H As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuRDP003_H As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuRP002A_H As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuRP002B_H As DevExpress.XtraBars.BarButtonItem
End Class
