<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AS07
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
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lblHeader = New DevExpress.XtraEditors.LabelControl
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.lblInfo = New DevExpress.XtraEditors.LabelControl
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.DataSet1 = New System.Data.DataSet
        Me.DataTable1 = New System.Data.DataTable
        Me.DataColumn1 = New System.Data.DataColumn
        Me.DataColumn2 = New System.Data.DataColumn
        Me.DataColumn3 = New System.Data.DataColumn
        Me.DataColumn4 = New System.Data.DataColumn
        Me.DataColumn5 = New System.Data.DataColumn
        Me.DataColumn6 = New System.Data.DataColumn
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colCANCEL = New DevExpress.XtraGrid.Columns.GridColumn
        Me.rpChkCancel = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.colASSET_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colAC_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDESCRIPTION = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTRANSFER_TO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.rpTbxDepartment = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.btnHelp = New DevExpress.XtraEditors.SimpleButton
        Me.btnList = New DevExpress.XtraEditors.SimpleButton
        Me.LueDepartCode = New DevExpress.XtraEditors.LookUpEdit
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit2 = New DevExpress.XtraEditors.TextEdit
        Me.LueAssetGroup = New DevExpress.XtraEditors.LookUpEdit
        Me.Panel1.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rpChkCancel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rpTbxDepartment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.LueDepartCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LueAssetGroup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.NorriRex_Header_bg_2
        Me.Panel1.Controls.Add(Me.lblHeader)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(829, 72)
        Me.Panel1.TabIndex = 2
        '
        'lblHeader
        '
        Me.lblHeader.Appearance.Font = New System.Drawing.Font("BrowalliaUPC", 24.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lblHeader.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblHeader.Appearance.Options.UseFont = True
        Me.lblHeader.Appearance.Options.UseForeColor = True
        Me.lblHeader.Location = New System.Drawing.Point(17, 16)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(143, 41)
        Me.lblHeader.TabIndex = 0
        Me.lblHeader.Text = "LabelControl1"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.lblInfo)
        Me.PanelControl1.Controls.Add(Me.btnSave)
        Me.PanelControl1.Controls.Add(Me.GridControl1)
        Me.PanelControl1.Controls.Add(Me.PanelControl2)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 72)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(829, 469)
        Me.PanelControl1.TabIndex = 3
        Me.PanelControl1.Text = "PanelControl1"
        '
        'lblInfo
        '
        Me.lblInfo.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo.Appearance.Options.UseFont = True
        Me.lblInfo.Location = New System.Drawing.Point(12, 65)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(89, 16)
        Me.lblInfo.TabIndex = 3
        Me.lblInfo.Text = "LabelControl1"
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Appearance.Options.UseFont = True
        Me.btnSave.Location = New System.Drawing.Point(721, 427)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(103, 37)
        Me.btnSave.TabIndex = 2
        Me.btnSave.Text = "บันทึก"
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.DataSource = Me.DataSet1
        '
        'GridControl1.EmbeddedNavigator
        '
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(6, 88)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.rpTbxDepartment, Me.rpChkCancel})
        Me.GridControl1.Size = New System.Drawing.Size(818, 333)
        Me.GridControl1.TabIndex = 1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6})
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "CANCEL"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "ASSET_CODE"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "AC_CODE"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "DESCRIPTION"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "TRANSFER_TO"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "TEMP_TRANS_FROM"
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCANCEL, Me.colASSET_CODE, Me.colAC_CODE, Me.colDESCRIPTION, Me.colTRANSFER_TO})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsCustomization.AllowColumnMoving = False
        Me.GridView1.OptionsCustomization.AllowColumnResizing = False
        Me.GridView1.OptionsView.ShowDetailButtons = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        Me.GridView1.OptionsView.ShowPreviewLines = False
        '
        'colCANCEL
        '
        Me.colCANCEL.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colCANCEL.AppearanceHeader.Options.UseFont = True
        Me.colCANCEL.AppearanceHeader.Options.UseTextOptions = True
        Me.colCANCEL.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCANCEL.Caption = "ยกเลิกโอน?"
        Me.colCANCEL.ColumnEdit = Me.rpChkCancel
        Me.colCANCEL.FieldName = "CANCEL"
        Me.colCANCEL.Name = "colCANCEL"
        Me.colCANCEL.Visible = True
        Me.colCANCEL.VisibleIndex = 0
        Me.colCANCEL.Width = 92
        '
        'rpChkCancel
        '
        Me.rpChkCancel.AutoHeight = False
        Me.rpChkCancel.Name = "rpChkCancel"
        Me.rpChkCancel.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.rpChkCancel.ValueChecked = "*"
        Me.rpChkCancel.ValueUnchecked = ""
        '
        'colASSET_CODE
        '
        Me.colASSET_CODE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colASSET_CODE.AppearanceHeader.Options.UseFont = True
        Me.colASSET_CODE.AppearanceHeader.Options.UseTextOptions = True
        Me.colASSET_CODE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colASSET_CODE.Caption = "รหัสทรัพย์สิน"
        Me.colASSET_CODE.FieldName = "ASSET_CODE"
        Me.colASSET_CODE.Name = "colASSET_CODE"
        Me.colASSET_CODE.OptionsColumn.AllowEdit = False
        Me.colASSET_CODE.Visible = True
        Me.colASSET_CODE.VisibleIndex = 1
        Me.colASSET_CODE.Width = 140
        '
        'colAC_CODE
        '
        Me.colAC_CODE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colAC_CODE.AppearanceHeader.Options.UseFont = True
        Me.colAC_CODE.AppearanceHeader.Options.UseTextOptions = True
        Me.colAC_CODE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAC_CODE.Caption = "AC Code"
        Me.colAC_CODE.FieldName = "AC_CODE"
        Me.colAC_CODE.Name = "colAC_CODE"
        Me.colAC_CODE.OptionsColumn.AllowEdit = False
        Me.colAC_CODE.Visible = True
        Me.colAC_CODE.VisibleIndex = 2
        Me.colAC_CODE.Width = 83
        '
        'colDESCRIPTION
        '
        Me.colDESCRIPTION.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colDESCRIPTION.AppearanceHeader.Options.UseFont = True
        Me.colDESCRIPTION.AppearanceHeader.Options.UseTextOptions = True
        Me.colDESCRIPTION.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDESCRIPTION.Caption = "คำอธิบาย"
        Me.colDESCRIPTION.FieldName = "DESCRIPTION"
        Me.colDESCRIPTION.Name = "colDESCRIPTION"
        Me.colDESCRIPTION.OptionsColumn.AllowEdit = False
        Me.colDESCRIPTION.Visible = True
        Me.colDESCRIPTION.VisibleIndex = 3
        Me.colDESCRIPTION.Width = 225
        '
        'colTRANSFER_TO
        '
        Me.colTRANSFER_TO.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colTRANSFER_TO.AppearanceHeader.Options.UseFont = True
        Me.colTRANSFER_TO.AppearanceHeader.Options.UseTextOptions = True
        Me.colTRANSFER_TO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTRANSFER_TO.Caption = "โอนไปแผนก"
        Me.colTRANSFER_TO.ColumnEdit = Me.rpTbxDepartment
        Me.colTRANSFER_TO.FieldName = "TRANSFER_TO"
        Me.colTRANSFER_TO.Name = "colTRANSFER_TO"
        Me.colTRANSFER_TO.Visible = True
        Me.colTRANSFER_TO.VisibleIndex = 4
        Me.colTRANSFER_TO.Width = 132
        '
        'rpTbxDepartment
        '
        Me.rpTbxDepartment.AutoHeight = False
        Me.rpTbxDepartment.Mask.EditMask = "[A-Z][0-9][0-9]"
        Me.rpTbxDepartment.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.rpTbxDepartment.Name = "rpTbxDepartment"
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.LabelControl1)
        Me.PanelControl2.Controls.Add(Me.btnHelp)
        Me.PanelControl2.Controls.Add(Me.btnList)
        Me.PanelControl2.Controls.Add(Me.LueDepartCode)
        Me.PanelControl2.Controls.Add(Me.TextEdit1)
        Me.PanelControl2.Controls.Add(Me.TextEdit2)
        Me.PanelControl2.Controls.Add(Me.LueAssetGroup)
        Me.PanelControl2.Location = New System.Drawing.Point(6, 5)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(818, 55)
        Me.PanelControl2.TabIndex = 0
        Me.PanelControl2.Text = "PanelControl2"
        '
        'LabelControl1
        '
        Me.LabelControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl1.Location = New System.Drawing.Point(651, 32)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(160, 13)
        Me.LabelControl1.TabIndex = 14
        Me.LabelControl1.Text = "คลิ้กปุ่มช่วยเหลือเพื่อดูวิธีการใช้งาน"
        '
        'btnHelp
        '
        Me.btnHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnHelp.Location = New System.Drawing.Point(738, 5)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(75, 23)
        Me.btnHelp.TabIndex = 4
        Me.btnHelp.Text = "ช่วยเหลือ"
        Me.btnHelp.ToolTip = "คลิ้กที่นี่เพื่อดูวิธีการใช้งาน"
        '
        'btnList
        '
        Me.btnList.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnList.Appearance.Options.UseFont = True
        Me.btnList.Location = New System.Drawing.Point(200, 5)
        Me.btnList.Name = "btnList"
        Me.btnList.Size = New System.Drawing.Size(170, 43)
        Me.btnList.TabIndex = 13
        Me.btnList.Text = "แสดงรายการที่อยู่ระหว่างการโอน"
        '
        'LueDepartCode
        '
        Me.LueDepartCode.EnterMoveNextControl = True
        Me.LueDepartCode.Location = New System.Drawing.Point(119, 26)
        Me.LueDepartCode.Name = "LueDepartCode"
        Me.LueDepartCode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LueDepartCode.Properties.Appearance.Options.UseFont = True
        Me.LueDepartCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LueDepartCode.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DEPARTMENT_ID", "ID", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DEPARTMENT_NAME", "Department", 120)})
        Me.LueDepartCode.Properties.NullText = ""
        Me.LueDepartCode.Size = New System.Drawing.Size(75, 22)
        Me.LueDepartCode.TabIndex = 12
        '
        'TextEdit1
        '
        Me.TextEdit1.EditValue = "หมวดทรัพย์สิน"
        Me.TextEdit1.Enabled = False
        Me.TextEdit1.Location = New System.Drawing.Point(6, 5)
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
        Me.TextEdit1.TabIndex = 9
        '
        'TextEdit2
        '
        Me.TextEdit2.EditValue = "แผนก"
        Me.TextEdit2.Enabled = False
        Me.TextEdit2.Location = New System.Drawing.Point(119, 5)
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
        Me.TextEdit2.TabIndex = 11
        '
        'LueAssetGroup
        '
        Me.LueAssetGroup.EnterMoveNextControl = True
        Me.LueAssetGroup.Location = New System.Drawing.Point(6, 26)
        Me.LueAssetGroup.Name = "LueAssetGroup"
        Me.LueAssetGroup.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LueAssetGroup.Properties.Appearance.Options.UseFont = True
        Me.LueAssetGroup.Properties.AutoSearchColumnIndex = 1
        Me.LueAssetGroup.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LueAssetGroup.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ASSET_GROUP", "Group", 70), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ASSET_GROUP_DESC", "Description", 150)})
        Me.LueAssetGroup.Properties.NullText = ""
        Me.LueAssetGroup.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.LueAssetGroup.Size = New System.Drawing.Size(114, 22)
        Me.LueAssetGroup.TabIndex = 10
        '
        'AS07
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(829, 541)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "AS07"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "AS07  Transfering Asset Management"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rpChkCancel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rpTbxDepartment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.LueDepartCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LueAssetGroup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblHeader As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LueDepartCode As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LueAssetGroup As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DataSet1 As System.Data.DataSet
    Friend WithEvents DataTable1 As System.Data.DataTable
    Friend WithEvents DataColumn1 As System.Data.DataColumn
    Friend WithEvents DataColumn2 As System.Data.DataColumn
    Friend WithEvents DataColumn3 As System.Data.DataColumn
    Friend WithEvents DataColumn4 As System.Data.DataColumn
    Friend WithEvents DataColumn5 As System.Data.DataColumn
    Friend WithEvents colCANCEL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colASSET_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAC_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDESCRIPTION As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTRANSFER_TO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents rpTbxDepartment As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents rpChkCancel As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents btnList As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblInfo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnHelp As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DataColumn6 As System.Data.DataColumn
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
End Class
