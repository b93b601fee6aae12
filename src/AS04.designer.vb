<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AS04
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lblHeader = New DevExpress.XtraEditors.LabelControl
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.TbxDesc = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit7 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit4 = New DevExpress.XtraEditors.TextEdit
        Me.TbxRunningStop = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit3 = New DevExpress.XtraEditors.TextEdit
        Me.TbxRunningStart = New DevExpress.XtraEditors.TextEdit
        Me.LueDepartCode = New DevExpress.XtraEditors.LookUpEdit
        Me.TextEdit2 = New DevExpress.XtraEditors.TextEdit
        Me.LueAssetGroup = New DevExpress.XtraEditors.LookUpEdit
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.BtnPreviewDefault = New DevExpress.XtraEditors.SimpleButton
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage
        Me.CrystalReportViewer1 = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.BtnPreview = New DevExpress.XtraEditors.SimpleButton
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage
        Me.lblStickerCount = New DevExpress.XtraEditors.LabelControl
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.DataSet1 = New System.Data.DataSet
        Me.DataTable1 = New System.Data.DataTable
        Me.DataColumn1 = New System.Data.DataColumn
        Me.DataColumn2 = New System.Data.DataColumn
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colASSET_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colAC_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton
        Me.BtnPrintA4Cont = New DevExpress.XtraEditors.SimpleButton
        Me.BtnAddPrint = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.NudScip = New DevExpress.XtraEditors.SpinEdit
        Me.BtnPrintA4 = New DevExpress.XtraEditors.SimpleButton
        Me.Panel1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.TbxDesc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRunningStop.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRunningStart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LueDepartCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LueAssetGroup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.NudScip.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources.NorriRex_Header_bg_2
        Me.Panel1.Controls.Add(Me.lblHeader)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(530, 72)
        Me.Panel1.TabIndex = 2
        '
        'lblHeader
        '
        Me.lblHeader.Appearance.Font = New System.Drawing.Font("BrowalliaUPC", 24.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lblHeader.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblHeader.Appearance.Options.UseFont = True
        Me.lblHeader.Appearance.Options.UseForeColor = True
        Me.lblHeader.Location = New System.Drawing.Point(13, 14)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(143, 41)
        Me.lblHeader.TabIndex = 1
        Me.lblHeader.Text = "LabelControl1"
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.TbxDesc)
        Me.GroupControl1.Controls.Add(Me.TextEdit7)
        Me.GroupControl1.Controls.Add(Me.TextEdit4)
        Me.GroupControl1.Controls.Add(Me.TbxRunningStop)
        Me.GroupControl1.Controls.Add(Me.TextEdit3)
        Me.GroupControl1.Controls.Add(Me.TbxRunningStart)
        Me.GroupControl1.Controls.Add(Me.LueDepartCode)
        Me.GroupControl1.Controls.Add(Me.TextEdit2)
        Me.GroupControl1.Controls.Add(Me.LueAssetGroup)
        Me.GroupControl1.Controls.Add(Me.TextEdit1)
        Me.GroupControl1.Location = New System.Drawing.Point(5, 77)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.ShowCaption = False
        Me.GroupControl1.Size = New System.Drawing.Size(520, 116)
        Me.GroupControl1.TabIndex = 3
        Me.GroupControl1.Text = "GroupControl1"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("BrowalliaUPC", 24.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(348, 19)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(7, 41)
        Me.LabelControl1.TabIndex = 2
        Me.LabelControl1.Text = "-"
        '
        'TbxDesc
        '
        Me.TbxDesc.EnterMoveNextControl = True
        Me.TbxDesc.Location = New System.Drawing.Point(27, 81)
        Me.TbxDesc.Name = "TbxDesc"
        Me.TbxDesc.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxDesc.Properties.Appearance.Options.UseFont = True
        Me.TbxDesc.Size = New System.Drawing.Size(463, 22)
        Me.TbxDesc.TabIndex = 55
        '
        'TextEdit7
        '
        Me.TextEdit7.EditValue = "รายการ"
        Me.TextEdit7.Enabled = False
        Me.TextEdit7.Location = New System.Drawing.Point(27, 60)
        Me.TextEdit7.Name = "TextEdit7"
        Me.TextEdit7.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit7.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit7.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit7.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit7.Properties.Appearance.Options.UseFont = True
        Me.TextEdit7.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit7.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit7.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit7.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit7.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit7.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit7.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit7.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit7.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit7.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit7.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit7.Size = New System.Drawing.Size(463, 22)
        Me.TextEdit7.TabIndex = 54
        '
        'TextEdit4
        '
        Me.TextEdit4.EditValue = "ถึงเลข Running"
        Me.TextEdit4.Enabled = False
        Me.TextEdit4.Location = New System.Drawing.Point(363, 11)
        Me.TextEdit4.Name = "TextEdit4"
        Me.TextEdit4.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit4.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit4.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit4.Properties.Appearance.Options.UseFont = True
        Me.TextEdit4.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit4.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit4.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit4.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit4.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit4.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit4.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit4.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit4.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit4.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit4.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit4.Size = New System.Drawing.Size(127, 22)
        Me.TextEdit4.TabIndex = 53
        '
        'TbxRunningStop
        '
        Me.TbxRunningStop.EnterMoveNextControl = True
        Me.TbxRunningStop.Location = New System.Drawing.Point(363, 32)
        Me.TbxRunningStop.Name = "TbxRunningStop"
        Me.TbxRunningStop.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxRunningStop.Properties.Appearance.Options.UseFont = True
        Me.TbxRunningStop.Size = New System.Drawing.Size(127, 22)
        Me.TbxRunningStop.TabIndex = 52
        '
        'TextEdit3
        '
        Me.TextEdit3.EditValue = "ตั้งแต่เลข Running"
        Me.TextEdit3.Enabled = False
        Me.TextEdit3.Location = New System.Drawing.Point(214, 11)
        Me.TextEdit3.Name = "TextEdit3"
        Me.TextEdit3.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit3.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit3.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit3.Properties.Appearance.Options.UseFont = True
        Me.TextEdit3.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit3.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit3.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit3.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit3.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit3.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit3.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit3.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit3.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit3.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit3.Size = New System.Drawing.Size(127, 22)
        Me.TextEdit3.TabIndex = 51
        '
        'TbxRunningStart
        '
        Me.TbxRunningStart.EnterMoveNextControl = True
        Me.TbxRunningStart.Location = New System.Drawing.Point(214, 32)
        Me.TbxRunningStart.Name = "TbxRunningStart"
        Me.TbxRunningStart.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxRunningStart.Properties.Appearance.Options.UseFont = True
        Me.TbxRunningStart.Size = New System.Drawing.Size(127, 22)
        Me.TbxRunningStart.TabIndex = 50
        '
        'LueDepartCode
        '
        Me.LueDepartCode.EnterMoveNextControl = True
        Me.LueDepartCode.Location = New System.Drawing.Point(140, 32)
        Me.LueDepartCode.Name = "LueDepartCode"
        Me.LueDepartCode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LueDepartCode.Properties.Appearance.Options.UseFont = True
        Me.LueDepartCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LueDepartCode.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DEPARTMENT_ID", "ID", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DEPARTMENT_NAME", "Department", 120)})
        Me.LueDepartCode.Properties.NullText = ""
        Me.LueDepartCode.Size = New System.Drawing.Size(75, 22)
        Me.LueDepartCode.TabIndex = 49
        '
        'TextEdit2
        '
        Me.TextEdit2.EditValue = "แผนก"
        Me.TextEdit2.Enabled = False
        Me.TextEdit2.Location = New System.Drawing.Point(140, 11)
        Me.TextEdit2.Name = "TextEdit2"
        Me.TextEdit2.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit2.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit2.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit2.Properties.Appearance.Options.UseFont = True
        Me.TextEdit2.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit2.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit2.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit2.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit2.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit2.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit2.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit2.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit2.Size = New System.Drawing.Size(75, 22)
        Me.TextEdit2.TabIndex = 48
        '
        'LueAssetGroup
        '
        Me.LueAssetGroup.EnterMoveNextControl = True
        Me.LueAssetGroup.Location = New System.Drawing.Point(27, 32)
        Me.LueAssetGroup.Name = "LueAssetGroup"
        Me.LueAssetGroup.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LueAssetGroup.Properties.Appearance.Options.UseFont = True
        Me.LueAssetGroup.Properties.AutoSearchColumnIndex = 1
        Me.LueAssetGroup.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LueAssetGroup.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ASSET_GROUP", "Group", 70), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ASSET_GROUP_DESC", "Description", 150)})
        Me.LueAssetGroup.Properties.NullText = ""
        Me.LueAssetGroup.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.LueAssetGroup.Size = New System.Drawing.Size(114, 22)
        Me.LueAssetGroup.TabIndex = 47
        '
        'TextEdit1
        '
        Me.TextEdit1.EditValue = "หมวดทรัพย์สิน"
        Me.TextEdit1.Enabled = False
        Me.TextEdit1.Location = New System.Drawing.Point(27, 11)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit1.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit1.Properties.Appearance.Options.UseFont = True
        Me.TextEdit1.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit1.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit1.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit1.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit1.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit1.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit1.Size = New System.Drawing.Size(114, 22)
        Me.TextEdit1.TabIndex = 46
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl1.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl1.AppearancePage.Header.Options.UseTextOptions = True
        Me.XtraTabControl1.AppearancePage.Header.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.XtraTabControl1.Location = New System.Drawing.Point(5, 199)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(520, 372)
        Me.XtraTabControl1.TabIndex = 4
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3})
        Me.XtraTabControl1.Text = "XtraTabControl1"
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.BtnPreviewDefault)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(511, 339)
        Me.XtraTabPage1.Text = " Print to barcode printer "
        '
        'BtnPreviewDefault
        '
        Me.BtnPreviewDefault.Appearance.Font = New System.Drawing.Font("Segoe UI", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPreviewDefault.Appearance.Options.UseFont = True
        Me.BtnPreviewDefault.Location = New System.Drawing.Point(109, 51)
        Me.BtnPreviewDefault.Name = "BtnPreviewDefault"
        Me.BtnPreviewDefault.Size = New System.Drawing.Size(291, 47)
        Me.BtnPreviewDefault.TabIndex = 0
        Me.BtnPreviewDefault.Text = "Preview ( Barcode printer )"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.CrystalReportViewer1)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl2)
        Me.XtraTabPage2.Controls.Add(Me.BtnPreview)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.PageVisible = False
        Me.XtraTabPage2.Size = New System.Drawing.Size(511, 339)
        Me.XtraTabPage2.Text = " Print to barcode printer "
        '
        'CrystalReportViewer1
        '
        Me.CrystalReportViewer1.ActiveViewIndex = -1
        Me.CrystalReportViewer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CrystalReportViewer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CrystalReportViewer1.DisplayBackgroundEdge = False
        Me.CrystalReportViewer1.DisplayGroupTree = False
        Me.CrystalReportViewer1.DisplayStatusBar = False
        Me.CrystalReportViewer1.DisplayToolbar = False
        Me.CrystalReportViewer1.Location = New System.Drawing.Point(3, 58)
        Me.CrystalReportViewer1.Name = "CrystalReportViewer1"
        Me.CrystalReportViewer1.SelectionFormula = ""
        Me.CrystalReportViewer1.Size = New System.Drawing.Size(505, 278)
        Me.CrystalReportViewer1.TabIndex = 3
        Me.CrystalReportViewer1.ViewTimeSelectionFormula = ""
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(277, 36)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(184, 16)
        Me.LabelControl2.TabIndex = 2
        Me.LabelControl2.Text = "สำหรับพิมพ์ผ่านเครื่องพิมพ์บาร์โค้ด"
        '
        'BtnPreview
        '
        Me.BtnPreview.Appearance.Font = New System.Drawing.Font("Segoe UI", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPreview.Appearance.Options.UseFont = True
        Me.BtnPreview.Location = New System.Drawing.Point(6, 5)
        Me.BtnPreview.Name = "BtnPreview"
        Me.BtnPreview.Size = New System.Drawing.Size(265, 47)
        Me.BtnPreview.TabIndex = 1
        Me.BtnPreview.Text = "Preview ( Barcode printer )"
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.lblStickerCount)
        Me.XtraTabPage3.Controls.Add(Me.GridControl1)
        Me.XtraTabPage3.Controls.Add(Me.BtnClear)
        Me.XtraTabPage3.Controls.Add(Me.BtnPrintA4Cont)
        Me.XtraTabPage3.Controls.Add(Me.BtnAddPrint)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl5)
        Me.XtraTabPage3.Controls.Add(Me.GroupControl2)
        Me.XtraTabPage3.Controls.Add(Me.BtnPrintA4)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(511, 339)
        Me.XtraTabPage3.Text = " Print to laser printer "
        '
        'lblStickerCount
        '
        Me.lblStickerCount.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lblStickerCount.Appearance.Options.UseFont = True
        Me.lblStickerCount.Location = New System.Drawing.Point(98, 312)
        Me.lblStickerCount.Name = "lblStickerCount"
        Me.lblStickerCount.Size = New System.Drawing.Size(224, 16)
        Me.lblStickerCount.TabIndex = 9
        Me.lblStickerCount.Text = "จำนวนสติ๊กเกอร์ที่เลือกไว้  0 ดวง = 0 หน้า"
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.DataSource = Me.DataSet1
        '
        '
        '
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(98, 87)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(410, 219)
        Me.GridControl1.TabIndex = 8
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1, Me.GridView2})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2})
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "ASSET_CODE"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "AC_CODE"
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colASSET_CODE, Me.colAC_CODE})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsCustomization.AllowColumnMoving = False
        Me.GridView1.OptionsCustomization.AllowColumnResizing = False
        Me.GridView1.OptionsView.ShowDetailButtons = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        Me.GridView1.OptionsView.ShowPreviewLines = False
        '
        'colASSET_CODE
        '
        Me.colASSET_CODE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.colASSET_CODE.AppearanceHeader.Options.UseFont = True
        Me.colASSET_CODE.AppearanceHeader.Options.UseTextOptions = True
        Me.colASSET_CODE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colASSET_CODE.Caption = "Asset Code"
        Me.colASSET_CODE.FieldName = "ASSET_CODE"
        Me.colASSET_CODE.Name = "colASSET_CODE"
        Me.colASSET_CODE.Visible = True
        Me.colASSET_CODE.VisibleIndex = 0
        Me.colASSET_CODE.Width = 255
        '
        'colAC_CODE
        '
        Me.colAC_CODE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.colAC_CODE.AppearanceHeader.Options.UseFont = True
        Me.colAC_CODE.AppearanceHeader.Options.UseTextOptions = True
        Me.colAC_CODE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAC_CODE.Caption = "AC Code"
        Me.colAC_CODE.FieldName = "AC_CODE"
        Me.colAC_CODE.Name = "colAC_CODE"
        Me.colAC_CODE.Visible = True
        Me.colAC_CODE.VisibleIndex = 1
        Me.colAC_CODE.Width = 151
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.GridControl1
        Me.GridView2.Name = "GridView2"
        '
        'BtnClear
        '
        Me.BtnClear.Appearance.Font = New System.Drawing.Font("Segoe UI", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClear.Appearance.Options.UseFont = True
        Me.BtnClear.Location = New System.Drawing.Point(5, 162)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(87, 36)
        Me.BtnClear.TabIndex = 7
        Me.BtnClear.Text = "Clear"
        '
        'BtnPrintA4Cont
        '
        Me.BtnPrintA4Cont.Appearance.Font = New System.Drawing.Font("Segoe UI", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrintA4Cont.Appearance.Options.UseFont = True
        Me.BtnPrintA4Cont.Location = New System.Drawing.Point(5, 125)
        Me.BtnPrintA4Cont.Name = "BtnPrintA4Cont"
        Me.BtnPrintA4Cont.Size = New System.Drawing.Size(87, 36)
        Me.BtnPrintA4Cont.TabIndex = 6
        Me.BtnPrintA4Cont.Text = "Print"
        '
        'BtnAddPrint
        '
        Me.BtnAddPrint.Appearance.Font = New System.Drawing.Font("Segoe UI", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAddPrint.Appearance.Options.UseFont = True
        Me.BtnAddPrint.Location = New System.Drawing.Point(5, 87)
        Me.BtnAddPrint.Name = "BtnAddPrint"
        Me.BtnAddPrint.Size = New System.Drawing.Size(87, 36)
        Me.BtnAddPrint.TabIndex = 5
        Me.BtnAddPrint.Text = "Add"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(5, 65)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(291, 16)
        Me.LabelControl5.TabIndex = 4
        Me.LabelControl5.Text = "สำหรับพิมพ์ใส่ A4 แบบรวมการพิมพ์หลายชุดเข้าด้วยกัน"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.LabelControl4)
        Me.GroupControl2.Controls.Add(Me.LabelControl3)
        Me.GroupControl2.Controls.Add(Me.NudScip)
        Me.GroupControl2.Location = New System.Drawing.Point(197, 3)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(311, 56)
        Me.GroupControl2.TabIndex = 3
        Me.GroupControl2.Text = " Option"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(171, 29)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(20, 16)
        Me.LabelControl4.TabIndex = 5
        Me.LabelControl4.Text = "ดวง"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(14, 28)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(83, 16)
        Me.LabelControl3.TabIndex = 4
        Me.LabelControl3.Text = "เว้นว่างส่วนบน :"
        '
        'NudScip
        '
        Me.NudScip.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.NudScip.Location = New System.Drawing.Point(103, 26)
        Me.NudScip.Name = "NudScip"
        Me.NudScip.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NudScip.Properties.Appearance.Options.UseFont = True
        Me.NudScip.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        CType(Me.NudScip.Properties, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit).Mask.EditMask = "d"
        Me.NudScip.Size = New System.Drawing.Size(62, 22)
        Me.NudScip.TabIndex = 0
        '
        'BtnPrintA4
        '
        Me.BtnPrintA4.Appearance.Font = New System.Drawing.Font("Segoe UI", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrintA4.Appearance.Options.UseFont = True
        Me.BtnPrintA4.Location = New System.Drawing.Point(3, 12)
        Me.BtnPrintA4.Name = "BtnPrintA4"
        Me.BtnPrintA4.Size = New System.Drawing.Size(188, 47)
        Me.BtnPrintA4.TabIndex = 2
        Me.BtnPrintA4.Text = "Print (A4 printer)"
        '
        'AS04
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(530, 574)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AS04"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "AS04  Print Sticker"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.TbxDesc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRunningStop.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRunningStart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LueDepartCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LueAssetGroup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage2.PerformLayout()
        Me.XtraTabPage3.ResumeLayout(False)
        Me.XtraTabPage3.PerformLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.NudScip.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblHeader As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LueDepartCode As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents TextEdit2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LueAssetGroup As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxRunningStop As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxRunningStart As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxDesc As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit7 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents BtnPreviewDefault As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BtnPreview As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CrystalReportViewer1 As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents BtnPrintA4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnAddPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents NudScip As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents BtnClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnPrintA4Cont As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblStickerCount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DataSet1 As System.Data.DataSet
    Friend WithEvents DataTable1 As System.Data.DataTable
    Friend WithEvents DataColumn1 As System.Data.DataColumn
    Friend WithEvents DataColumn2 As System.Data.DataColumn
    Friend WithEvents colASSET_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAC_CODE As DevExpress.XtraGrid.Columns.GridColumn
End Class
