<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AS02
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
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.BtxUploadImageAsset = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl38 = New DevExpress.XtraEditors.LabelControl()
        Me.ImgAsset = New DevExpress.XtraEditors.PictureEdit()
        Me.BtnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.TbxAssetGroup = New DevExpress.XtraEditors.TextEdit()
        Me.TbxDesc = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit3 = New DevExpress.XtraEditors.TextEdit()
        Me.TextEdit2 = New DevExpress.XtraEditors.TextEdit()
        Me.BtnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.DataSet1 = New System.Data.DataSet()
        Me.DataTable1 = New System.Data.DataTable()
        Me.DataColumn1 = New System.Data.DataColumn()
        Me.DataColumn2 = New System.Data.DataColumn()
        Me.DataColumn3 = New System.Data.DataColumn()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colASSET_GROUP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colASSET_GROUP_DESC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cmbType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblHeader = New DevExpress.XtraEditors.LabelControl()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.BtxUploadImageAsset.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImgAsset.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxAssetGroup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDesc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.BtxUploadImageAsset)
        Me.PanelControl1.Controls.Add(Me.LabelControl38)
        Me.PanelControl1.Controls.Add(Me.ImgAsset)
        Me.PanelControl1.Controls.Add(Me.BtnDelete)
        Me.PanelControl1.Controls.Add(Me.TbxAssetGroup)
        Me.PanelControl1.Controls.Add(Me.TbxDesc)
        Me.PanelControl1.Controls.Add(Me.TextEdit3)
        Me.PanelControl1.Controls.Add(Me.TextEdit2)
        Me.PanelControl1.Controls.Add(Me.BtnSave)
        Me.PanelControl1.Controls.Add(Me.GridControl1)
        Me.PanelControl1.Controls.Add(Me.cmbType)
        Me.PanelControl1.Controls.Add(Me.TextEdit1)
        Me.PanelControl1.Controls.Add(Me.Panel1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(919, 462)
        Me.PanelControl1.TabIndex = 0
        Me.PanelControl1.Text = "PanelControl1"
        '
        'BtxUploadImageAsset
        '
        Me.BtxUploadImageAsset.Location = New System.Drawing.Point(732, 294)
        Me.BtxUploadImageAsset.Name = "BtxUploadImageAsset"
        Me.BtxUploadImageAsset.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(Global.DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "Browse", -1, True, True, False, DevExpress.Utils.HorzAlignment.Center, Nothing), New DevExpress.XtraEditors.Controls.EditorButton(Global.DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "Clear", -1, True, True, False, DevExpress.Utils.HorzAlignment.Center, Nothing)})
        Me.BtxUploadImageAsset.Size = New System.Drawing.Size(170, 20)
        ToolTipItem1.Text = "การลบรูป ให้กดปุ่ม Clear จากนั้นกดปุ่มบันทึกรายการ"
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.BtxUploadImageAsset.SuperTip = SuperToolTip1
        Me.BtxUploadImageAsset.TabIndex = 59
        '
        'LabelControl38
        '
        Me.LabelControl38.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl38.Appearance.Options.UseFont = True
        Me.LabelControl38.Appearance.Options.UseTextOptions = True
        Me.LabelControl38.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl38.Location = New System.Drawing.Point(732, 263)
        Me.LabelControl38.Name = "LabelControl38"
        Me.LabelControl38.Size = New System.Drawing.Size(91, 16)
        Me.LabelControl38.TabIndex = 58
        Me.LabelControl38.Text = "Asset Image :"
        '
        'ImgAsset
        '
        Me.ImgAsset.Location = New System.Drawing.Point(732, 80)
        Me.ImgAsset.Name = "ImgAsset"
        Me.ImgAsset.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImgAsset.Properties.Appearance.Options.UseFont = True
        Me.ImgAsset.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.ImgAsset.Size = New System.Drawing.Size(170, 166)
        Me.ImgAsset.TabIndex = 56
        '
        'BtnDelete
        '
        Me.BtnDelete.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDelete.Appearance.Options.UseFont = True
        Me.BtnDelete.Image = My.Resources.Resources.Critical24
        Me.BtnDelete.Location = New System.Drawing.Point(653, 117)
        Me.BtnDelete.Name = "BtnDelete"
        Me.BtnDelete.Size = New System.Drawing.Size(62, 40)
        Me.BtnDelete.TabIndex = 8
        Me.BtnDelete.Text = "ลบ"
        '
        'TbxAssetGroup
        '
        Me.TbxAssetGroup.EnterMoveNextControl = True
        Me.TbxAssetGroup.Location = New System.Drawing.Point(9, 135)
        Me.TbxAssetGroup.Name = "TbxAssetGroup"
        Me.TbxAssetGroup.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxAssetGroup.Properties.Appearance.Options.UseFont = True
        Me.TbxAssetGroup.Properties.Mask.EditMask = "[A-Z0-9]{6}"
        Me.TbxAssetGroup.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxAssetGroup.Size = New System.Drawing.Size(139, 22)
        Me.TbxAssetGroup.TabIndex = 5
        '
        'TbxDesc
        '
        Me.TbxDesc.EnterMoveNextControl = True
        Me.TbxDesc.Location = New System.Drawing.Point(147, 135)
        Me.TbxDesc.Name = "TbxDesc"
        Me.TbxDesc.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxDesc.Properties.Appearance.Options.UseFont = True
        Me.TbxDesc.Size = New System.Drawing.Size(402, 22)
        Me.TbxDesc.TabIndex = 6
        '
        'TextEdit3
        '
        Me.TextEdit3.EditValue = "รายละเอียดกลุ่มทรัพย์สิน"
        Me.TextEdit3.Enabled = False
        Me.TextEdit3.Location = New System.Drawing.Point(147, 114)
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
        Me.TextEdit3.Size = New System.Drawing.Size(402, 22)
        Me.TextEdit3.TabIndex = 4
        '
        'TextEdit2
        '
        Me.TextEdit2.EditValue = "กลุ่มทรัพย์สิน"
        Me.TextEdit2.Enabled = False
        Me.TextEdit2.Location = New System.Drawing.Point(9, 114)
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
        Me.TextEdit2.Size = New System.Drawing.Size(139, 22)
        Me.TextEdit2.TabIndex = 3
        '
        'BtnSave
        '
        Me.BtnSave.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSave.Appearance.Options.UseFont = True
        Me.BtnSave.Image = My.Resources.Resources.diskette_24
        Me.BtnSave.Location = New System.Drawing.Point(555, 117)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(96, 40)
        Me.BtnSave.TabIndex = 7
        Me.BtnSave.Text = "เพิ่ม"
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.DataSource = Me.DataSet1
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(6, 163)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(709, 294)
        Me.GridControl1.TabIndex = 9
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3})
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "ASSET_GROUP"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "ASSET_GROUP_DESC"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "PHOTO_ASSET"
        Me.DataColumn3.DataType = GetType(Byte())
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colASSET_GROUP, Me.colASSET_GROUP_DESC})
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
        'colASSET_GROUP
        '
        Me.colASSET_GROUP.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colASSET_GROUP.AppearanceCell.Options.UseFont = True
        Me.colASSET_GROUP.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colASSET_GROUP.AppearanceHeader.Options.UseFont = True
        Me.colASSET_GROUP.AppearanceHeader.Options.UseTextOptions = True
        Me.colASSET_GROUP.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colASSET_GROUP.Caption = "Asset Group"
        Me.colASSET_GROUP.FieldName = "ASSET_GROUP"
        Me.colASSET_GROUP.Name = "colASSET_GROUP"
        Me.colASSET_GROUP.Visible = True
        Me.colASSET_GROUP.VisibleIndex = 0
        Me.colASSET_GROUP.Width = 140
        '
        'colASSET_GROUP_DESC
        '
        Me.colASSET_GROUP_DESC.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colASSET_GROUP_DESC.AppearanceCell.Options.UseFont = True
        Me.colASSET_GROUP_DESC.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colASSET_GROUP_DESC.AppearanceHeader.Options.UseFont = True
        Me.colASSET_GROUP_DESC.AppearanceHeader.Options.UseTextOptions = True
        Me.colASSET_GROUP_DESC.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colASSET_GROUP_DESC.Caption = "Description"
        Me.colASSET_GROUP_DESC.FieldName = "ASSET_GROUP_DESC"
        Me.colASSET_GROUP_DESC.Name = "colASSET_GROUP_DESC"
        Me.colASSET_GROUP_DESC.Visible = True
        Me.colASSET_GROUP_DESC.VisibleIndex = 1
        Me.colASSET_GROUP_DESC.Width = 562
        '
        'cmbType
        '
        Me.cmbType.EditValue = "1. ที่ดินและส่วนต่อเติม"
        Me.cmbType.Location = New System.Drawing.Point(170, 86)
        Me.cmbType.Name = "cmbType"
        Me.cmbType.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbType.Properties.Appearance.Options.UseFont = True
        Me.cmbType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbType.Properties.Items.AddRange(New Object() {"1. ที่ดินและส่วนต่อเติม", "2. อาคารโรงงานและสิ่งปลูกสร้าง", "3. เครื่องจักร", "4. อุปกรณ์และเครื่องมือใช้ในโรงงาน", "5. อุปกรณ์สำนักงาน", "6. เครื่องตกแต่ง เฟอร์นิเจอร์", "7. ยานหาพนะ", "8. โปรแกรมคอมพิวเตอร์", "9. ทรัพย์สินรอดำเนินการ"})
        Me.cmbType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cmbType.Size = New System.Drawing.Size(260, 22)
        Me.cmbType.TabIndex = 2
        '
        'TextEdit1
        '
        Me.TextEdit1.EditValue = "เลือกประเภททรัพย์สิน"
        Me.TextEdit1.Enabled = False
        Me.TextEdit1.Location = New System.Drawing.Point(9, 86)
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
        Me.TextEdit1.Size = New System.Drawing.Size(162, 22)
        Me.TextEdit1.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources.NorriRex_Header_bg_2
        Me.Panel1.Controls.Add(Me.lblHeader)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(2, 2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(915, 72)
        Me.Panel1.TabIndex = 0
        '
        'lblHeader
        '
        Me.lblHeader.Appearance.Font = New System.Drawing.Font("BrowalliaUPC", 24.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lblHeader.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblHeader.Appearance.Options.UseFont = True
        Me.lblHeader.Appearance.Options.UseForeColor = True
        Me.lblHeader.Location = New System.Drawing.Point(10, 14)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(143, 41)
        Me.lblHeader.TabIndex = 2
        Me.lblHeader.Text = "LabelControl1"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        Me.OpenFileDialog1.Filter = "Bitmap|*.bmp|Jpeg|*.jpeg|Jpg|*.jpg|Gif|*.gif|Png|*.png"
        '
        'AS02
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(919, 462)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "AS02"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " AS02  แก้ไขกลุ่มทรัพย์สิน"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.BtxUploadImageAsset.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImgAsset.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxAssetGroup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDesc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cmbType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents DataSet1 As System.Data.DataSet
    Friend WithEvents DataTable1 As System.Data.DataTable
    Friend WithEvents DataColumn1 As System.Data.DataColumn
    Friend WithEvents DataColumn2 As System.Data.DataColumn
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colASSET_GROUP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colASSET_GROUP_DESC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BtnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TextEdit2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxAssetGroup As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxDesc As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BtnDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblHeader As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ImgAsset As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents BtxUploadImageAsset As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl38 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents DataColumn3 As System.Data.DataColumn
End Class
