Imports System.Data.SqlClient
Imports System.DBNull
Imports System.Math
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.ViewInfo
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraTab
Partial Class mainMenu
    Inherits System.Windows.Forms.Form

    Friend WithEvents chkDepreFlag As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents tbxRATE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PopupContainerControl1 As DevExpress.XtraEditors.PopupContainerControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents CbxOption2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CbxOption1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CbxOption5 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CbxOption4 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CbxOption3 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents PopupContainerEdit1 As DevExpress.XtraEditors.PopupContainerEdit
    Friend WithEvents CbxDestroyed As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CbxTransfered As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lblAssetType As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage4 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage5 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage6 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage7 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage8 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage9 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents CbxIsReportDisplay As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents BtnEditDP As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCheckacc_asset As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnTransEdit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnProcessAll As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnUpdateStatus As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrintSticker As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAccCheck As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnEditAssetGroup As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnReport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnTransOut As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents tbxTransTo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblTransTo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents tbxTransFrom As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblTransFrom As DevExpress.XtraEditors.TextEdit
    Friend WithEvents gridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents tbxDateformat As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Private WithEvents DataSet1 As System.Data.DataSet
    Private WithEvents DataTable1 As System.Data.DataTable
    Private WithEvents DataColumn1 As System.Data.DataColumn
    Private WithEvents DataColumn2 As System.Data.DataColumn
    Private WithEvents DataColumn3 As System.Data.DataColumn
    Private WithEvents DataColumn4 As System.Data.DataColumn
    Private WithEvents DataColumn5 As System.Data.DataColumn
    Private WithEvents DataColumn6 As System.Data.DataColumn
    Private WithEvents DataColumn7 As System.Data.DataColumn
    Private WithEvents DataColumn8 As System.Data.DataColumn
    Private WithEvents DataColumn9 As System.Data.DataColumn
    Private WithEvents DataColumn10 As System.Data.DataColumn
    Private WithEvents DataColumn11 As System.Data.DataColumn
    Private WithEvents DataColumn12 As System.Data.DataColumn
    Private WithEvents DataColumn13 As System.Data.DataColumn
    Private WithEvents DataColumn14 As System.Data.DataColumn
    Private WithEvents DataColumn15 As System.Data.DataColumn
    Private WithEvents DataColumn16 As System.Data.DataColumn
    Private WithEvents DataColumn17 As System.Data.DataColumn
    Private WithEvents DataColumn18 As System.Data.DataColumn
    Private WithEvents DataColumn19 As System.Data.DataColumn
    Private WithEvents DataColumn20 As System.Data.DataColumn
    Private WithEvents DataColumn21 As System.Data.DataColumn
    Private WithEvents DataColumn22 As System.Data.DataColumn
    Private WithEvents DataColumn23 As System.Data.DataColumn
    Private WithEvents DataColumn24 As System.Data.DataColumn
    Private WithEvents DataColumn25 As System.Data.DataColumn
    Private WithEvents DataColumn26 As System.Data.DataColumn
    Private WithEvents DataColumn27 As System.Data.DataColumn
    Private WithEvents DataColumn28 As System.Data.DataColumn
    Private WithEvents DataColumn29 As System.Data.DataColumn
    Private WithEvents DataColumn30 As System.Data.DataColumn
    Private WithEvents DataColumn31 As System.Data.DataColumn
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colAC_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colASSET_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPURCHASE_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colASSET_GROUP_DESC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMODEL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQTY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPRICE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colREF As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colREMARK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBUY_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLIFE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEXPIRE_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBEGIN_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEND_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTRANS_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCANCEL_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDELETE_FLAG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colREPORT_DP_FLAG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLOCATION As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTRANS_FLAG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTRANSFER_TO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTRANSFER_FROM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDESTROY_FLAG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDEPRE_FLAG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEMP_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEMP_NAME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDESTROY_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEXT_BR_FLAG As DevExpress.XtraGrid.Columns.GridColumn

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip5 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipItem5 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip6 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipItem6 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip7 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipItem7 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip8 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipItem8 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip9 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipItem9 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        '
        'chkDepreFlag
        '
        Me.chkDepreFlag.Location = New System.Drawing.Point(646, 432)
        Me.chkDepreFlag.Name = "chkDepreFlag"
        Me.chkDepreFlag.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDepreFlag.Properties.Appearance.ForeColor = System.Drawing.Color.Indigo
        Me.chkDepreFlag.Properties.Appearance.Options.UseFont = True
        Me.chkDepreFlag.Properties.Appearance.Options.UseForeColor = True
        Me.chkDepreFlag.Properties.Caption = "คิดค่าเสื่อมราคาในทรัพย์สินนี้"
        Me.chkDepreFlag.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.chkDepreFlag.Size = New System.Drawing.Size(201, 21)
        Me.chkDepreFlag.TabIndex = 54
        '
        'tbxRATE
        '
        Me.tbxRATE.Enabled = False
        Me.tbxRATE.EnterMoveNextControl = True
        Me.tbxRATE.Location = New System.Drawing.Point(381, 322)
        Me.tbxRATE.Name = "tbxRATE"
        Me.tbxRATE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbxRATE.Properties.Appearance.Options.UseFont = True
        Me.tbxRATE.Size = New System.Drawing.Size(53, 22)
        Me.tbxRATE.TabIndex = 39
        '
        'TextEdit5
        '
        Me.TextEdit5.EditValue = "เรท"
        Me.TextEdit5.Enabled = False
        Me.TextEdit5.Location = New System.Drawing.Point(381, 301)
        Me.TextEdit5.Name = "TextEdit5"
        Me.TextEdit5.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.TextEdit5.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit5.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit5.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit5.Properties.Appearance.Options.UseFont = True
        Me.TextEdit5.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit5.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit5.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit5.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.TextEdit5.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit5.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit5.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit5.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit5.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit5.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit5.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit5.Size = New System.Drawing.Size(53, 22)
        Me.TextEdit5.TabIndex = 32
        '
        'PopupContainerControl1
        '
        Me.PopupContainerControl1.Controls.Add(Me.GroupControl2)
        Me.PopupContainerControl1.Location = New System.Drawing.Point(17, 538)
        Me.PopupContainerControl1.Name = "PopupContainerControl1"
        Me.PopupContainerControl1.Size = New System.Drawing.Size(482, 131)
        Me.PopupContainerControl1.TabIndex = 54
        Me.PopupContainerControl1.Text = "PopupContainerControl1"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.CbxOption2)
        Me.GroupControl2.Controls.Add(Me.CbxOption1)
        Me.GroupControl2.Controls.Add(Me.CbxOption5)
        Me.GroupControl2.Controls.Add(Me.CbxOption4)
        Me.GroupControl2.Controls.Add(Me.CbxOption3)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.ShowCaption = False
        Me.GroupControl2.Size = New System.Drawing.Size(482, 131)
        Me.GroupControl2.TabIndex = 0
        Me.GroupControl2.Text = "GroupControl2"
        '
        'CbxOption2
        '
        Me.CbxOption2.Location = New System.Drawing.Point(6, 106)
        Me.CbxOption2.Name = "CbxOption2"
        Me.CbxOption2.Properties.Caption = "ล้างช่องกรอกข้อมูลเมื่อค้นหาตามรหัสทรัพย์สินไม่พบ"
        Me.CbxOption2.Size = New System.Drawing.Size(412, 19)
        Me.CbxOption2.TabIndex = 4
        '
        'CbxOption1
        '
        Me.CbxOption1.Location = New System.Drawing.Point(6, 81)
        Me.CbxOption1.Name = "CbxOption1"
        Me.CbxOption1.Properties.Caption = "สามารถค้นหาข้อมูลจากการป้อนรหัสทรัพย์สินได้"
        Me.CbxOption1.Size = New System.Drawing.Size(273, 19)
        Me.CbxOption1.TabIndex = 3
        '
        'CbxOption5
        '
        Me.CbxOption5.EditValue = True
        Me.CbxOption5.Location = New System.Drawing.Point(6, 56)
        Me.CbxOption5.Name = "CbxOption5"
        Me.CbxOption5.Properties.Caption = "สามารถ กด Ctrl+Right ที่ช่องรหัสทรัพย์สิน เพื่อกระโดดมายังช่องชื่อผู้รับผิดชอบได้"
        Me.CbxOption5.Size = New System.Drawing.Size(412, 19)
        Me.CbxOption5.TabIndex = 2
        '
        'CbxOption4
        '
        Me.CbxOption4.EditValue = True
        Me.CbxOption4.Location = New System.Drawing.Point(6, 31)
        Me.CbxOption4.Name = "CbxOption4"
        Me.CbxOption4.Properties.Caption = "เพิ่มเลข Running ในช่องกรอกรหัสทรัพย์สินบริษัทให้อัตโนมัติหลังจากกรอกหมวดทรัพย์สินถูกต้อง"
        Me.CbxOption4.Size = New System.Drawing.Size(476, 19)
        Me.CbxOption4.TabIndex = 1
        '
        'CbxOption3
        '
        Me.CbxOption3.EditValue = True
        Me.CbxOption3.Location = New System.Drawing.Point(6, 6)
        Me.CbxOption3.Name = "CbxOption3"
        Me.CbxOption3.Properties.Caption = "เพิ่มเลข Running ในช่องกรอกรหัสทรัพย์สินบริษัทให้อัตโนมัติหลังจากเพิ่มข้อมูลใหม่"
        Me.CbxOption3.Size = New System.Drawing.Size(412, 19)
        Me.CbxOption3.TabIndex = 0
        '
        'PopupContainerEdit1
        '
        Me.PopupContainerEdit1.EditValue = "ตัวเลือก"
        Me.PopupContainerEdit1.Location = New System.Drawing.Point(648, 366)
        Me.PopupContainerEdit1.Name = "PopupContainerEdit1"
        Me.PopupContainerEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopupContainerEdit1.Properties.Appearance.Options.UseFont = True
        Me.PopupContainerEdit1.Properties.Appearance.Options.UseTextOptions = True
        Me.PopupContainerEdit1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.PopupContainerEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.PopupContainerEdit1.Properties.PopupControl = Me.PopupContainerControl1
        Me.PopupContainerEdit1.Size = New System.Drawing.Size(147, 22)
        Me.PopupContainerEdit1.TabIndex = 64
        '
        'CbxDestroyed
        '
        Me.CbxDestroyed.Location = New System.Drawing.Point(646, 397)
        Me.CbxDestroyed.Name = "CbxDestroyed"
        Me.CbxDestroyed.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbxDestroyed.Properties.Appearance.ForeColor = System.Drawing.Color.Indigo
        Me.CbxDestroyed.Properties.Appearance.Options.UseFont = True
        Me.CbxDestroyed.Properties.Appearance.Options.UseForeColor = True
        Me.CbxDestroyed.Properties.Caption = "ทำลาย?"
        Me.CbxDestroyed.Size = New System.Drawing.Size(81, 21)
        Me.CbxDestroyed.TabIndex = 52
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.PowderBlue
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.LabelControl5)
        Me.Panel3.Controls.Add(Me.CbxTransfered)
        Me.Panel3.Location = New System.Drawing.Point(11, 161)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(217, 43)
        Me.Panel3.TabIndex = 3
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Indigo
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Appearance.Options.UseForeColor = True
        Me.LabelControl5.Location = New System.Drawing.Point(21, 24)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(170, 16)
        Me.LabelControl5.TabIndex = 1
        Me.LabelControl5.Text = "แผนกอื่นภายในสาขาเดียวกัน"
        '
        'CbxTransfered
        '
        Me.CbxTransfered.Location = New System.Drawing.Point(3, 2)
        Me.CbxTransfered.Name = "CbxTransfered"
        Me.CbxTransfered.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbxTransfered.Properties.Appearance.ForeColor = System.Drawing.Color.Indigo
        Me.CbxTransfered.Properties.Appearance.Options.UseFont = True
        Me.CbxTransfered.Properties.Appearance.Options.UseForeColor = True
        Me.CbxTransfered.Properties.Caption = "ทำรายการทรัพย์สินที่โอนมาจาก"
        Me.CbxTransfered.Size = New System.Drawing.Size(209, 21)
        Me.CbxTransfered.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.Anchor = (System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right
        Me.Panel2.BackgroundImage = My.Resources.type_bg_tile
        Me.Panel2.Controls.Add(Me.lblAssetType)
        Me.Panel2.Location = New System.Drawing.Point(2, 109)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1014, 50)
        Me.Panel2.TabIndex = 2
        '
        'lblAssetType
        '
        Me.lblAssetType.Appearance.Font = New System.Drawing.Font("BrowalliaUPC", 21.75!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lblAssetType.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblAssetType.Appearance.Options.UseFont = True
        Me.lblAssetType.Appearance.Options.UseForeColor = True
        Me.lblAssetType.Location = New System.Drawing.Point(15, 8)
        Me.lblAssetType.Name = "lblAssetType"
        Me.lblAssetType.Size = New System.Drawing.Size(130, 36)
        Me.lblAssetType.TabIndex = 0
        Me.lblAssetType.Text = "LabelControl2"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = (System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right
        Me.XtraTabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl1.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl1.Location = New System.Drawing.Point(2, 80)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(1014, 28)
        Me.XtraTabControl1.TabIndex = 1
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3, Me.XtraTabPage4, Me.XtraTabPage5, Me.XtraTabPage6, Me.XtraTabPage7, Me.XtraTabPage8, Me.XtraTabPage9})
        Me.XtraTabControl1.Text = "XtraTabControl1"
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(1005, 0)
        Me.XtraTabPage1.Text = " 1. ที่ดินและส่วนปรับปรุงที่ดิน "
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(1005, 0)
        Me.XtraTabPage2.Text = " 2. อาคารโรงงานและสิ่งปลูกสร้าง "
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(1005, 0)
        Me.XtraTabPage3.Text = " 3. เครื่องจักร "
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(1005, 0)
        Me.XtraTabPage4.Text = " 4. อุปกรณ์และเครื่องมือใช้ในโรงงาน "
        '
        'XtraTabPage5
        '
        Me.XtraTabPage5.Name = "XtraTabPage5"
        Me.XtraTabPage5.Size = New System.Drawing.Size(1005, 0)
        Me.XtraTabPage5.Text = " 5. อุปกรณ์สำนักงาน "
        '
        'XtraTabPage6
        '
        Me.XtraTabPage6.Name = "XtraTabPage6"
        Me.XtraTabPage6.Size = New System.Drawing.Size(1005, 0)
        Me.XtraTabPage6.Text = " 6. เครื่องตกแต่ง เฟอร์นิเจอร์ "
        '
        'XtraTabPage7
        '
        Me.XtraTabPage7.Name = "XtraTabPage7"
        Me.XtraTabPage7.Size = New System.Drawing.Size(1005, 0)
        Me.XtraTabPage7.Text = " 7. ยานพาหนะ "
        '
        'XtraTabPage8
        '
        Me.XtraTabPage8.Name = "XtraTabPage8"
        Me.XtraTabPage8.Size = New System.Drawing.Size(1005, 0)
        Me.XtraTabPage8.Text = " 8. โปรแกรมคอมพิวเตอร์ "
        '
        'XtraTabPage9
        '
        Me.XtraTabPage9.Name = "XtraTabPage9"
        Me.XtraTabPage9.Size = New System.Drawing.Size(1005, 0)
        Me.XtraTabPage9.Text = " 9. ทรัพย์สินรอดำเนินการ "
        '
        'CbxIsReportDisplay
        '
        Me.CbxIsReportDisplay.Location = New System.Drawing.Point(646, 414)
        Me.CbxIsReportDisplay.Name = "CbxIsReportDisplay"
        Me.CbxIsReportDisplay.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CbxIsReportDisplay.Properties.Appearance.ForeColor = System.Drawing.Color.Indigo
        Me.CbxIsReportDisplay.Properties.Appearance.Options.UseFont = True
        Me.CbxIsReportDisplay.Properties.Appearance.Options.UseForeColor = True
        Me.CbxIsReportDisplay.Properties.Caption = "ไม่แสดงทรัพย์สินนี้ในรายงาน"
        Me.CbxIsReportDisplay.Size = New System.Drawing.Size(199, 21)
        Me.CbxIsReportDisplay.TabIndex = 53
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = (System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.Controls.Add(Me.BtnEditDP)
        Me.GroupControl1.Controls.Add(Me.btnCheckacc_asset)
        Me.GroupControl1.Controls.Add(Me.btnTransEdit)
        Me.GroupControl1.Controls.Add(Me.btnProcessAll)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.btnUpdateStatus)
        Me.GroupControl1.Controls.Add(Me.btnPrintSticker)
        Me.GroupControl1.Controls.Add(Me.btnAccCheck)
        Me.GroupControl1.Controls.Add(Me.BtnEditAssetGroup)
        Me.GroupControl1.Controls.Add(Me.btnReport)
        Me.GroupControl1.Controls.Add(Me.BtnTransOut)
        Me.GroupControl1.Location = New System.Drawing.Point(1001, 168)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(11, 289)
        Me.GroupControl1.TabIndex = 46
        Me.GroupControl1.Text = "  Sub program"
        Me.GroupControl1.Visible = False
        '
        'BtnEditDP
        '
        Me.BtnEditDP.Location = New System.Drawing.Point(5, 257)
        Me.BtnEditDP.Name = "BtnEditDP"
        Me.BtnEditDP.Size = New System.Drawing.Size(253, 26)
        Me.BtnEditDP.TabIndex = 61
        Me.BtnEditDP.Text = "แก้ไขค่าเสื่อมราคา"
        '
        'btnCheckacc_asset
        '
        Me.btnCheckacc_asset.Location = New System.Drawing.Point(5, 231)
        Me.btnCheckacc_asset.Name = "btnCheckacc_asset"
        Me.btnCheckacc_asset.Size = New System.Drawing.Size(253, 26)
        ToolTipItem1.Text = "ประมวลผลค่าเสื่อมราคาทรัพย์สินที่ยังไม่ได้ถูกประมวลผลทั้งหมด" & vbCrLf
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.btnCheckacc_asset.SuperTip = SuperToolTip1
        Me.btnCheckacc_asset.TabIndex = 60
        Me.btnCheckacc_asset.Text = "ตรวจสอบค่าเสื่อม Account และ Asset Program"
        '
        'btnTransEdit
        '
        Me.btnTransEdit.Location = New System.Drawing.Point(5, 50)
        Me.btnTransEdit.Name = "btnTransEdit"
        Me.btnTransEdit.Size = New System.Drawing.Size(254, 26)
        ToolTipItem2.Text = "ทำรายการโอนย้ายทรัพย์สินไปยังแผนกอื่นๆ"
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.btnTransEdit.SuperTip = SuperToolTip2
        Me.btnTransEdit.TabIndex = 59
        Me.btnTransEdit.Text = "แก้ไขรายการโอน"
        '
        'btnProcessAll
        '
        Me.btnProcessAll.Location = New System.Drawing.Point(5, 205)
        Me.btnProcessAll.Name = "btnProcessAll"
        Me.btnProcessAll.Size = New System.Drawing.Size(253, 26)
        ToolTipItem3.Text = "ประมวลผลค่าเสื่อมราคาทรัพย์สินที่ยังไม่ได้ถูกประมวลผลทั้งหมด" & vbCrLf
        SuperToolTip3.Items.Add(ToolTipItem3)
        Me.btnProcessAll.SuperTip = SuperToolTip3
        Me.btnProcessAll.TabIndex = 58
        Me.btnProcessAll.Text = "ประมวลผลค่าเสื่อมราคา"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Location = New System.Drawing.Point(5, 310)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(192, 13)
        Me.LabelControl4.TabIndex = 57
        Me.LabelControl4.Text = "Tips : นำเม้าส์ชี้ค้างไว้ที่ปุ่ม เพื่อดูคำอธิบาย"
        '
        'btnUpdateStatus
        '
        Me.btnUpdateStatus.Location = New System.Drawing.Point(5, 179)
        Me.btnUpdateStatus.Name = "btnUpdateStatus"
        Me.btnUpdateStatus.Size = New System.Drawing.Size(254, 26)
        ToolTipItem4.Text = "อัพเดทสถานะการคิดค่าเสื่อมราคาของทรัพย์สิน" & vbCrLf & "หากต้องการดูรายงานที่เกี่ยวกับสถานะทรัพย์สิน" & vbCrLf & "แนะนำให้กดอัพเดทสถานะทรัพย์สินก่อนที่จะ" & vbCrLf & "ทำการแสดงและพิมพ์รายงาน"
        SuperToolTip4.Items.Add(ToolTipItem4)
        Me.btnUpdateStatus.SuperTip = SuperToolTip4
        Me.btnUpdateStatus.TabIndex = 53
        Me.btnUpdateStatus.Text = "อัพเดทสถานะทรัพย์สิน"
        '
        'btnPrintSticker
        '
        Me.btnPrintSticker.Location = New System.Drawing.Point(5, 154)
        Me.btnPrintSticker.Name = "btnPrintSticker"
        Me.btnPrintSticker.Size = New System.Drawing.Size(254, 26)
        ToolTipItem5.Text = "พิมพ์สติ๊กเกอร์เพื่อติดลงบนทรัพย์สิน"
        SuperToolTip5.Items.Add(ToolTipItem5)
        Me.btnPrintSticker.SuperTip = SuperToolTip5
        Me.btnPrintSticker.TabIndex = 52
        Me.btnPrintSticker.Text = "พิมพ์สติ๊กเกอร์"
        '
        'btnAccCheck
        '
        Me.btnAccCheck.Location = New System.Drawing.Point(5, 103)
        Me.btnAccCheck.Name = "btnAccCheck"
        Me.btnAccCheck.Size = New System.Drawing.Size(254, 26)
        ToolTipItem6.Text = "ตรวจเช็ครายการทรัพย์สินสำหรับแผนกบัญชีโดยยึด" & vbCrLf & "ถือใบเสร็จหรือใบรายการจากแต่ละแผนกเป็นหลัก"
        SuperToolTip6.Items.Add(ToolTipItem6)
        Me.btnAccCheck.SuperTip = SuperToolTip6
        Me.btnAccCheck.TabIndex = 51
        Me.btnAccCheck.Text = "ตรวจเช็คทรัพย์สินสำหรับแผนกบัญชี"
        '
        'BtnEditAssetGroup
        '
        Me.BtnEditAssetGroup.Location = New System.Drawing.Point(5, 77)
        Me.BtnEditAssetGroup.Name = "BtnEditAssetGroup"
        Me.BtnEditAssetGroup.Size = New System.Drawing.Size(253, 26)
        ToolTipItem7.Text = "แก้ไขข้อมูลกลุ่มหรือหมวดทรัพย์สิน"
        SuperToolTip7.Items.Add(ToolTipItem7)
        Me.BtnEditAssetGroup.SuperTip = SuperToolTip7
        Me.BtnEditAssetGroup.TabIndex = 50
        Me.BtnEditAssetGroup.Text = "แก้ไขกลุ่มทรัพย์สิน"
        '
        'btnReport
        '
        Me.btnReport.Location = New System.Drawing.Point(5, 128)
        Me.btnReport.Name = "btnReport"
        Me.btnReport.Size = New System.Drawing.Size(253, 26)
        ToolTipItem8.Text = "หน้าจอแสดงรายงานเกี่ยวกับทรัพย์สิน"
        SuperToolTip8.Items.Add(ToolTipItem8)
        Me.btnReport.SuperTip = SuperToolTip8
        Me.btnReport.TabIndex = 49
        Me.btnReport.Text = "แสดงรายงาน"
        '
        'BtnTransOut
        '
        Me.BtnTransOut.Location = New System.Drawing.Point(5, 23)
        Me.BtnTransOut.Name = "BtnTransOut"
        Me.BtnTransOut.Size = New System.Drawing.Size(254, 26)
        ToolTipItem9.Text = "ทำรายการโอนย้ายทรัพย์สินไปยังแผนกอื่นๆ"
        SuperToolTip9.Items.Add(ToolTipItem9)
        Me.BtnTransOut.SuperTip = SuperToolTip9
        Me.BtnTransOut.TabIndex = 47
        Me.BtnTransOut.Text = "ทำรายการโอนออก"
        '
        'tbxTransTo
        '
        Me.tbxTransTo.Enabled = False
        Me.tbxTransTo.EnterMoveNextControl = True
        Me.tbxTransTo.Location = New System.Drawing.Point(472, 182)
        Me.tbxTransTo.Name = "tbxTransTo"
        Me.tbxTransTo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbxTransTo.Properties.Appearance.Options.UseFont = True
        Me.tbxTransTo.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.tbxTransTo.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbxTransTo.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.tbxTransTo.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.tbxTransTo.Properties.AppearanceDisabled.Options.UseFont = True
        Me.tbxTransTo.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.tbxTransTo.Size = New System.Drawing.Size(72, 22)
        Me.tbxTransTo.TabIndex = 8
        '
        'lblTransTo
        '
        Me.lblTransTo.EditValue = "โอนไปที่"
        Me.lblTransTo.Enabled = False
        Me.lblTransTo.Location = New System.Drawing.Point(472, 161)
        Me.lblTransTo.Name = "lblTransTo"
        Me.lblTransTo.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.lblTransTo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransTo.Properties.Appearance.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblTransTo.Properties.Appearance.Options.UseBackColor = True
        Me.lblTransTo.Properties.Appearance.Options.UseFont = True
        Me.lblTransTo.Properties.Appearance.Options.UseForeColor = True
        Me.lblTransTo.Properties.Appearance.Options.UseTextOptions = True
        Me.lblTransTo.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblTransTo.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.lblTransTo.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransTo.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblTransTo.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.lblTransTo.Properties.AppearanceDisabled.Options.UseFont = True
        Me.lblTransTo.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.lblTransTo.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.lblTransTo.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblTransTo.Size = New System.Drawing.Size(72, 22)
        Me.lblTransTo.TabIndex = 5
        '
        'tbxTransFrom
        '
        Me.tbxTransFrom.Enabled = False
        Me.tbxTransFrom.EnterMoveNextControl = True
        Me.tbxTransFrom.Location = New System.Drawing.Point(231, 182)
        Me.tbxTransFrom.Name = "tbxTransFrom"
        Me.tbxTransFrom.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbxTransFrom.Properties.Appearance.Options.UseFont = True
        Me.tbxTransFrom.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.tbxTransFrom.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbxTransFrom.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.tbxTransFrom.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.tbxTransFrom.Properties.AppearanceDisabled.Options.UseFont = True
        Me.tbxTransFrom.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.tbxTransFrom.Size = New System.Drawing.Size(242, 22)
        Me.tbxTransFrom.TabIndex = 7
        '
        'lblTransFrom
        '
        Me.lblTransFrom.EditValue = "โอนมาจาก"
        Me.lblTransFrom.Enabled = False
        Me.lblTransFrom.Location = New System.Drawing.Point(231, 161)
        Me.lblTransFrom.Name = "lblTransFrom"
        Me.lblTransFrom.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.lblTransFrom.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransFrom.Properties.Appearance.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblTransFrom.Properties.Appearance.Options.UseBackColor = True
        Me.lblTransFrom.Properties.Appearance.Options.UseFont = True
        Me.lblTransFrom.Properties.Appearance.Options.UseForeColor = True
        Me.lblTransFrom.Properties.Appearance.Options.UseTextOptions = True
        Me.lblTransFrom.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblTransFrom.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.lblTransFrom.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransFrom.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblTransFrom.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.lblTransFrom.Properties.AppearanceDisabled.Options.UseFont = True
        Me.lblTransFrom.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.lblTransFrom.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.lblTransFrom.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblTransFrom.Size = New System.Drawing.Size(242, 22)
        Me.lblTransFrom.TabIndex = 4
        '
        'gridControl1
        '
        Me.gridControl1.Anchor = ((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right
        Me.gridControl1.DataMember = "Table1"
        Me.gridControl1.DataSource = Me.DataSet1
        Me.gridControl1.EmbeddedNavigator.Name = ""
        Me.gridControl1.Location = New System.Drawing.Point(7, 463)
        Me.gridControl1.MainView = Me.GridView1
        Me.gridControl1.Name = "gridControl1"
        Me.gridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1, Me.tbxDateformat})
        Me.gridControl1.Size = New System.Drawing.Size(1005, 268)
        Me.gridControl1.TabIndex = 65
        Me.gridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn18, Me.DataColumn19, Me.DataColumn20, Me.DataColumn21, Me.DataColumn22, Me.DataColumn23, Me.DataColumn24, Me.DataColumn25, Me.DataColumn26, Me.DataColumn27, Me.DataColumn28, Me.DataColumn29, Me.DataColumn30, Me.DataColumn31})
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "AC_CODE"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "ASSET_CODE"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "PURCHASE_CODE"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "ASSET_GROUP_DESC"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "MODEL"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "QTY"
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "PRICE"
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "REF"
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "REMARK"
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "BUY_DATE"
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "LIFE"
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "EXPIRE_DATE"
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "BEGIN_DATE"
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "END_DATE"
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "CANCEL_FLAG"
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "DELETE_FLAG"
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "REPORT_DP_FLAG"
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "LOCATION"
        '
        'DataColumn19
        '
        Me.DataColumn19.ColumnName = "TRANS_FLAG"
        '
        'DataColumn20
        '
        Me.DataColumn20.ColumnName = "TRANSFER_TO"
        '
        'DataColumn21
        '
        Me.DataColumn21.ColumnName = "TRANSFER_FROM"
        '
        'DataColumn22
        '
        Me.DataColumn22.ColumnName = "DESTROY_FLAG"
        '
        'DataColumn23
        '
        Me.DataColumn23.ColumnName = "DEPRE_FLAG"
        '
        'DataColumn24
        '
        Me.DataColumn24.ColumnName = "DESTROY_NO"
        '
        'DataColumn25
        '
        Me.DataColumn25.ColumnName = "TEMP_TRANS_FROM"
        '
        'DataColumn26
        '
        Me.DataColumn26.ColumnName = "PHOTO_ASSET"
        Me.DataColumn26.DataType = GetType(Byte())
        '
        'DataColumn27
        '
        Me.DataColumn27.ColumnName = "EXT_BR_FLAG"
        '
        'DataColumn28
        '
        Me.DataColumn28.ColumnName = "TRANS_DATE"
        '
        'DataColumn29
        '
        Me.DataColumn29.ColumnName = "ASSET_GROUP"
        '
        'DataColumn30
        '
        Me.DataColumn30.ColumnName = "EMP_CODE"
        '
        'DataColumn31
        '
        Me.DataColumn31.ColumnName = "EMP_NAME"
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAC_CODE, Me.colASSET_CODE, Me.colPURCHASE_CODE, Me.colASSET_GROUP_DESC, Me.colMODEL, Me.colQTY, Me.colPRICE, Me.colREF, Me.colREMARK, Me.colBUY_DATE, Me.colLIFE, Me.colEXPIRE_DATE, Me.colBEGIN_DATE, Me.colEND_DATE, Me.colTRANS_DATE, Me.colCANCEL_DATE, Me.colDELETE_FLAG, Me.colREPORT_DP_FLAG, Me.colLOCATION, Me.colTRANS_FLAG, Me.colTRANSFER_TO, Me.colTRANSFER_FROM, Me.colDESTROY_FLAG, Me.colDEPRE_FLAG, Me.colEMP_CODE, Me.colEMP_NAME, Me.colDESTROY_NO, Me.colEXT_BR_FLAG})
        Me.GridView1.GridControl = Me.gridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.ShowDetailButtons = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        Me.GridView1.OptionsView.ShowPreviewLines = False
        '
        'colAC_CODE
        '
        Me.colAC_CODE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colAC_CODE.AppearanceHeader.Options.UseFont = True
        Me.colAC_CODE.AppearanceHeader.Options.UseTextOptions = True
        Me.colAC_CODE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAC_CODE.Caption = "AC Code"
        Me.colAC_CODE.FieldName = "AC_CODE"
        Me.colAC_CODE.Name = "colAC_CODE"
        Me.colAC_CODE.OptionsColumn.AllowEdit = False
        Me.colAC_CODE.Visible = True
        Me.colAC_CODE.VisibleIndex = 5
        Me.colAC_CODE.Width = 73
        '
        'colASSET_CODE
        '
        Me.colASSET_CODE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colASSET_CODE.AppearanceHeader.Options.UseFont = True
        Me.colASSET_CODE.AppearanceHeader.Options.UseTextOptions = True
        Me.colASSET_CODE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colASSET_CODE.Caption = "Asset Code"
        Me.colASSET_CODE.FieldName = "ASSET_CODE"
        Me.colASSET_CODE.Name = "colASSET_CODE"
        Me.colASSET_CODE.OptionsColumn.AllowEdit = False
        Me.colASSET_CODE.Visible = True
        Me.colASSET_CODE.VisibleIndex = 6
        Me.colASSET_CODE.Width = 143
        '
        'colPURCHASE_CODE
        '
        Me.colPURCHASE_CODE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colPURCHASE_CODE.AppearanceHeader.Options.UseFont = True
        Me.colPURCHASE_CODE.AppearanceHeader.Options.UseTextOptions = True
        Me.colPURCHASE_CODE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPURCHASE_CODE.Caption = "Purchase Code"
        Me.colPURCHASE_CODE.FieldName = "PURCHASE_CODE"
        Me.colPURCHASE_CODE.Name = "colPURCHASE_CODE"
        Me.colPURCHASE_CODE.OptionsColumn.AllowEdit = False
        Me.colPURCHASE_CODE.Visible = True
        Me.colPURCHASE_CODE.VisibleIndex = 7
        Me.colPURCHASE_CODE.Width = 116
        '
        'colASSET_GROUP_DESC
        '
        Me.colASSET_GROUP_DESC.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colASSET_GROUP_DESC.AppearanceHeader.Options.UseFont = True
        Me.colASSET_GROUP_DESC.AppearanceHeader.Options.UseTextOptions = True
        Me.colASSET_GROUP_DESC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colASSET_GROUP_DESC.Caption = "Description"
        Me.colASSET_GROUP_DESC.FieldName = "ASSET_GROUP_DESC"
        Me.colASSET_GROUP_DESC.Name = "colASSET_GROUP_DESC"
        Me.colASSET_GROUP_DESC.OptionsColumn.AllowEdit = False
        Me.colASSET_GROUP_DESC.Visible = True
        Me.colASSET_GROUP_DESC.VisibleIndex = 8
        Me.colASSET_GROUP_DESC.Width = 239
        '
        'colMODEL
        '
        Me.colMODEL.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colMODEL.AppearanceHeader.Options.UseFont = True
        Me.colMODEL.AppearanceHeader.Options.UseTextOptions = True
        Me.colMODEL.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colMODEL.Caption = "Model"
        Me.colMODEL.FieldName = "MODEL"
        Me.colMODEL.Name = "colMODEL"
        Me.colMODEL.OptionsColumn.AllowEdit = False
        Me.colMODEL.Visible = True
        Me.colMODEL.VisibleIndex = 9
        Me.colMODEL.Width = 150
        '
        'colQTY
        '
        Me.colQTY.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colQTY.AppearanceHeader.Options.UseFont = True
        Me.colQTY.AppearanceHeader.Options.UseTextOptions = True
        Me.colQTY.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colQTY.Caption = "Qty"
        Me.colQTY.FieldName = "QTY"
        Me.colQTY.Name = "colQTY"
        Me.colQTY.OptionsColumn.AllowEdit = False
        Me.colQTY.Visible = True
        Me.colQTY.VisibleIndex = 10
        Me.colQTY.Width = 61
        '
        'colPRICE
        '
        Me.colPRICE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colPRICE.AppearanceHeader.Options.UseFont = True
        Me.colPRICE.AppearanceHeader.Options.UseTextOptions = True
        Me.colPRICE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPRICE.Caption = "Price"
        Me.colPRICE.FieldName = "PRICE"
        Me.colPRICE.Name = "colPRICE"
        Me.colPRICE.OptionsColumn.AllowEdit = False
        Me.colPRICE.Visible = True
        Me.colPRICE.VisibleIndex = 11
        Me.colPRICE.Width = 116
        '
        'colREF
        '
        Me.colREF.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colREF.AppearanceHeader.Options.UseFont = True
        Me.colREF.AppearanceHeader.Options.UseTextOptions = True
        Me.colREF.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colREF.Caption = "Reference"
        Me.colREF.FieldName = "REF"
        Me.colREF.Name = "colREF"
        Me.colREF.OptionsColumn.AllowEdit = False
        Me.colREF.Visible = True
        Me.colREF.VisibleIndex = 12
        Me.colREF.Width = 106
    End Sub

End Class
