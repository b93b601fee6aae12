<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AS03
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
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.btnCheck = New DevExpress.XtraEditors.SimpleButton
        Me.TextEdit18 = New DevExpress.XtraEditors.TextEdit
        Me.TbxBuyDate = New DevExpress.XtraEditors.TextEdit
        Me.LueDepartCode = New DevExpress.XtraEditors.LookUpEdit
        Me.TextEdit2 = New DevExpress.XtraEditors.TextEdit
        Me.LueAssetGroup = New DevExpress.XtraEditors.LookUpEdit
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit
        Me.gridControl1 = New DevExpress.XtraGrid.GridControl
        Me.DataSet1 = New System.Data.DataSet
        Me.DataTable1 = New System.Data.DataTable
        Me.DataColumn1 = New System.Data.DataColumn
        Me.DataColumn2 = New System.Data.DataColumn
        Me.DataColumn3 = New System.Data.DataColumn
        Me.DataColumn4 = New System.Data.DataColumn
        Me.DataColumn5 = New System.Data.DataColumn
        Me.DataColumn6 = New System.Data.DataColumn
        Me.DataColumn7 = New System.Data.DataColumn
        Me.DataColumn8 = New System.Data.DataColumn
        Me.DataColumn9 = New System.Data.DataColumn
        Me.DataColumn10 = New System.Data.DataColumn
        Me.DataColumn11 = New System.Data.DataColumn
        Me.DataColumn12 = New System.Data.DataColumn
        Me.DataColumn13 = New System.Data.DataColumn
        Me.DataColumn14 = New System.Data.DataColumn
        Me.DataColumn15 = New System.Data.DataColumn
        Me.DataColumn16 = New System.Data.DataColumn
        Me.DataColumn17 = New System.Data.DataColumn
        Me.DataColumn18 = New System.Data.DataColumn
        Me.DataColumn19 = New System.Data.DataColumn
        Me.DataColumn20 = New System.Data.DataColumn
        Me.DataColumn21 = New System.Data.DataColumn
        Me.DataColumn22 = New System.Data.DataColumn
        Me.DataColumn23 = New System.Data.DataColumn
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colAC_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colASSET_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPURCHASE_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colASSET_GROUP_DESC = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMODEL = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colQTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPRICE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colREF = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colREMARK = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colBUY_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colLIFE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colEXPIRE_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colBEGIN_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colEND_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colLOCATION = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTRANS_FLAG = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTRANSFER_TO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTRANSFER_FROM = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCHECK_FLAG = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.btnSearch = New DevExpress.XtraEditors.SimpleButton
        Me.lblHeader = New DevExpress.XtraEditors.LabelControl
        Me.Panel1.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.TextEdit18.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBuyDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LueDepartCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LueAssetGroup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources.NorriRex_Header_bg_2
        Me.Panel1.Controls.Add(Me.lblHeader)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(848, 72)
        Me.Panel1.TabIndex = 1
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.btnSearch)
        Me.PanelControl1.Controls.Add(Me.btnCheck)
        Me.PanelControl1.Controls.Add(Me.TextEdit18)
        Me.PanelControl1.Controls.Add(Me.TbxBuyDate)
        Me.PanelControl1.Controls.Add(Me.LueDepartCode)
        Me.PanelControl1.Controls.Add(Me.TextEdit2)
        Me.PanelControl1.Controls.Add(Me.LueAssetGroup)
        Me.PanelControl1.Controls.Add(Me.TextEdit1)
        Me.PanelControl1.Controls.Add(Me.gridControl1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 72)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(848, 503)
        Me.PanelControl1.TabIndex = 2
        Me.PanelControl1.Text = "PanelControl1"
        '
        'btnCheck
        '
        Me.btnCheck.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCheck.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCheck.Appearance.Options.UseFont = True
        Me.btnCheck.Location = New System.Drawing.Point(753, 8)
        Me.btnCheck.Name = "btnCheck"
        Me.btnCheck.Size = New System.Drawing.Size(90, 44)
        Me.btnCheck.TabIndex = 48
        Me.btnCheck.Text = "บันทึก"
        '
        'TextEdit18
        '
        Me.TextEdit18.EditValue = "วันที่ซื้อ"
        Me.TextEdit18.Enabled = False
        Me.TextEdit18.Location = New System.Drawing.Point(196, 9)
        Me.TextEdit18.Name = "TextEdit18"
        Me.TextEdit18.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit18.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit18.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit18.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit18.Properties.Appearance.Options.UseFont = True
        Me.TextEdit18.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit18.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit18.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit18.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit18.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit18.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit18.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit18.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit18.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit18.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit18.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit18.Size = New System.Drawing.Size(94, 22)
        Me.TextEdit18.TabIndex = 47
        '
        'TbxBuyDate
        '
        Me.TbxBuyDate.EnterMoveNextControl = True
        Me.TbxBuyDate.Location = New System.Drawing.Point(196, 30)
        Me.TbxBuyDate.Name = "TbxBuyDate"
        Me.TbxBuyDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxBuyDate.Properties.Appearance.Options.UseFont = True
        Me.TbxBuyDate.Properties.Mask.EditMask = "([012]?[1-9]|[123]0|31)/(0?[1-9]|1[012])/([123][0-9])?[0-9][0-9]"
        Me.TbxBuyDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxBuyDate.Size = New System.Drawing.Size(94, 22)
        Me.TbxBuyDate.TabIndex = 46
        '
        'LueDepartCode
        '
        Me.LueDepartCode.EnterMoveNextControl = True
        Me.LueDepartCode.Location = New System.Drawing.Point(122, 30)
        Me.LueDepartCode.Name = "LueDepartCode"
        Me.LueDepartCode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LueDepartCode.Properties.Appearance.Options.UseFont = True
        Me.LueDepartCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LueDepartCode.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DEPARTMENT_ID", "ID", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DEPARTMENT_NAME", "Department", 120)})
        Me.LueDepartCode.Properties.NullText = ""
        Me.LueDepartCode.Size = New System.Drawing.Size(75, 22)
        Me.LueDepartCode.TabIndex = 45
        '
        'TextEdit2
        '
        Me.TextEdit2.EditValue = "แผนก"
        Me.TextEdit2.Enabled = False
        Me.TextEdit2.Location = New System.Drawing.Point(122, 9)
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
        Me.TextEdit2.TabIndex = 44
        '
        'LueAssetGroup
        '
        Me.LueAssetGroup.EnterMoveNextControl = True
        Me.LueAssetGroup.Location = New System.Drawing.Point(9, 30)
        Me.LueAssetGroup.Name = "LueAssetGroup"
        Me.LueAssetGroup.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LueAssetGroup.Properties.Appearance.Options.UseFont = True
        Me.LueAssetGroup.Properties.AutoSearchColumnIndex = 1
        Me.LueAssetGroup.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LueAssetGroup.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ASSET_GROUP", "Group", 70), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ASSET_GROUP_DESC", "Description", 150)})
        Me.LueAssetGroup.Properties.NullText = ""
        Me.LueAssetGroup.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.LueAssetGroup.Size = New System.Drawing.Size(114, 22)
        Me.LueAssetGroup.TabIndex = 43
        '
        'TextEdit1
        '
        Me.TextEdit1.EditValue = "หมวดทรัพย์สิน"
        Me.TextEdit1.Enabled = False
        Me.TextEdit1.Location = New System.Drawing.Point(9, 9)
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
        Me.TextEdit1.TabIndex = 42
        '
        'gridControl1
        '
        Me.gridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gridControl1.DataMember = "Table1"
        Me.gridControl1.DataSource = Me.DataSet1
        Me.gridControl1.EmbeddedNavigator.Name = ""
        Me.gridControl1.Location = New System.Drawing.Point(0, 58)
        Me.gridControl1.MainView = Me.GridView1
        Me.gridControl1.Name = "gridControl1"
        Me.gridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
        Me.gridControl1.Size = New System.Drawing.Size(848, 445)
        Me.gridControl1.TabIndex = 41
        Me.gridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn18, Me.DataColumn19, Me.DataColumn20, Me.DataColumn21, Me.DataColumn22, Me.DataColumn23})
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
        Me.DataColumn23.ColumnName = "CHECK_FLAG"
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAC_CODE, Me.colASSET_CODE, Me.colPURCHASE_CODE, Me.colASSET_GROUP_DESC, Me.colMODEL, Me.colQTY, Me.colPRICE, Me.colREF, Me.colREMARK, Me.colBUY_DATE, Me.colLIFE, Me.colEXPIRE_DATE, Me.colBEGIN_DATE, Me.colEND_DATE, Me.colLOCATION, Me.colTRANS_FLAG, Me.colTRANSFER_TO, Me.colTRANSFER_FROM, Me.colCHECK_FLAG})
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
        Me.colAC_CODE.VisibleIndex = 1
        Me.colAC_CODE.Width = 80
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
        Me.colASSET_CODE.VisibleIndex = 2
        Me.colASSET_CODE.Width = 203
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
        Me.colPURCHASE_CODE.VisibleIndex = 3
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
        Me.colASSET_GROUP_DESC.VisibleIndex = 4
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
        Me.colMODEL.VisibleIndex = 5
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
        Me.colQTY.VisibleIndex = 6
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
        Me.colPRICE.VisibleIndex = 7
        Me.colPRICE.Width = 132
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
        Me.colREF.VisibleIndex = 8
        Me.colREF.Width = 125
        '
        'colREMARK
        '
        Me.colREMARK.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colREMARK.AppearanceHeader.Options.UseFont = True
        Me.colREMARK.AppearanceHeader.Options.UseTextOptions = True
        Me.colREMARK.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colREMARK.Caption = "Remark"
        Me.colREMARK.FieldName = "REMARK"
        Me.colREMARK.Name = "colREMARK"
        Me.colREMARK.OptionsColumn.AllowEdit = False
        Me.colREMARK.Visible = True
        Me.colREMARK.VisibleIndex = 9
        Me.colREMARK.Width = 223
        '
        'colBUY_DATE
        '
        Me.colBUY_DATE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colBUY_DATE.AppearanceHeader.Options.UseFont = True
        Me.colBUY_DATE.AppearanceHeader.Options.UseTextOptions = True
        Me.colBUY_DATE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBUY_DATE.Caption = "Buy Date"
        Me.colBUY_DATE.FieldName = "BUY_DATE"
        Me.colBUY_DATE.Name = "colBUY_DATE"
        Me.colBUY_DATE.OptionsColumn.AllowEdit = False
        Me.colBUY_DATE.Visible = True
        Me.colBUY_DATE.VisibleIndex = 10
        Me.colBUY_DATE.Width = 83
        '
        'colLIFE
        '
        Me.colLIFE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colLIFE.AppearanceHeader.Options.UseFont = True
        Me.colLIFE.AppearanceHeader.Options.UseTextOptions = True
        Me.colLIFE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colLIFE.Caption = "Life"
        Me.colLIFE.FieldName = "LIFE"
        Me.colLIFE.Name = "colLIFE"
        Me.colLIFE.OptionsColumn.AllowEdit = False
        Me.colLIFE.Visible = True
        Me.colLIFE.VisibleIndex = 11
        Me.colLIFE.Width = 50
        '
        'colEXPIRE_DATE
        '
        Me.colEXPIRE_DATE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colEXPIRE_DATE.AppearanceHeader.Options.UseFont = True
        Me.colEXPIRE_DATE.AppearanceHeader.Options.UseTextOptions = True
        Me.colEXPIRE_DATE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colEXPIRE_DATE.Caption = "Expire Date"
        Me.colEXPIRE_DATE.FieldName = "EXPIRE_DATE"
        Me.colEXPIRE_DATE.Name = "colEXPIRE_DATE"
        Me.colEXPIRE_DATE.OptionsColumn.AllowEdit = False
        Me.colEXPIRE_DATE.Visible = True
        Me.colEXPIRE_DATE.VisibleIndex = 12
        Me.colEXPIRE_DATE.Width = 85
        '
        'colBEGIN_DATE
        '
        Me.colBEGIN_DATE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colBEGIN_DATE.AppearanceHeader.Options.UseFont = True
        Me.colBEGIN_DATE.AppearanceHeader.Options.UseTextOptions = True
        Me.colBEGIN_DATE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colBEGIN_DATE.Caption = "Begin Date"
        Me.colBEGIN_DATE.FieldName = "BEGIN_DATE"
        Me.colBEGIN_DATE.Name = "colBEGIN_DATE"
        Me.colBEGIN_DATE.OptionsColumn.AllowEdit = False
        Me.colBEGIN_DATE.Visible = True
        Me.colBEGIN_DATE.VisibleIndex = 13
        Me.colBEGIN_DATE.Width = 91
        '
        'colEND_DATE
        '
        Me.colEND_DATE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colEND_DATE.AppearanceHeader.Options.UseFont = True
        Me.colEND_DATE.AppearanceHeader.Options.UseTextOptions = True
        Me.colEND_DATE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colEND_DATE.Caption = "End Date"
        Me.colEND_DATE.FieldName = "END_DATE"
        Me.colEND_DATE.Name = "colEND_DATE"
        Me.colEND_DATE.OptionsColumn.AllowEdit = False
        Me.colEND_DATE.Visible = True
        Me.colEND_DATE.VisibleIndex = 14
        Me.colEND_DATE.Width = 90
        '
        'colLOCATION
        '
        Me.colLOCATION.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colLOCATION.AppearanceHeader.Options.UseFont = True
        Me.colLOCATION.AppearanceHeader.Options.UseTextOptions = True
        Me.colLOCATION.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colLOCATION.Caption = "Location"
        Me.colLOCATION.FieldName = "LOCATION"
        Me.colLOCATION.Name = "colLOCATION"
        Me.colLOCATION.OptionsColumn.AllowEdit = False
        Me.colLOCATION.Visible = True
        Me.colLOCATION.VisibleIndex = 15
        Me.colLOCATION.Width = 149
        '
        'colTRANS_FLAG
        '
        Me.colTRANS_FLAG.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colTRANS_FLAG.AppearanceHeader.Options.UseFont = True
        Me.colTRANS_FLAG.AppearanceHeader.Options.UseTextOptions = True
        Me.colTRANS_FLAG.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTRANS_FLAG.Caption = "Transfer Flag"
        Me.colTRANS_FLAG.FieldName = "TRANS_FLAG"
        Me.colTRANS_FLAG.Name = "colTRANS_FLAG"
        Me.colTRANS_FLAG.OptionsColumn.AllowEdit = False
        Me.colTRANS_FLAG.Visible = True
        Me.colTRANS_FLAG.VisibleIndex = 16
        Me.colTRANS_FLAG.Width = 100
        '
        'colTRANSFER_TO
        '
        Me.colTRANSFER_TO.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colTRANSFER_TO.AppearanceHeader.Options.UseFont = True
        Me.colTRANSFER_TO.AppearanceHeader.Options.UseTextOptions = True
        Me.colTRANSFER_TO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTRANSFER_TO.Caption = "Transfer To"
        Me.colTRANSFER_TO.FieldName = "TRANSFER_TO"
        Me.colTRANSFER_TO.Name = "colTRANSFER_TO"
        Me.colTRANSFER_TO.OptionsColumn.AllowEdit = False
        Me.colTRANSFER_TO.Visible = True
        Me.colTRANSFER_TO.VisibleIndex = 17
        Me.colTRANSFER_TO.Width = 85
        '
        'colTRANSFER_FROM
        '
        Me.colTRANSFER_FROM.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colTRANSFER_FROM.AppearanceHeader.Options.UseFont = True
        Me.colTRANSFER_FROM.AppearanceHeader.Options.UseTextOptions = True
        Me.colTRANSFER_FROM.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colTRANSFER_FROM.Caption = "Transfer From"
        Me.colTRANSFER_FROM.FieldName = "TRANSFER_FROM"
        Me.colTRANSFER_FROM.Name = "colTRANSFER_FROM"
        Me.colTRANSFER_FROM.OptionsColumn.AllowEdit = False
        Me.colTRANSFER_FROM.Visible = True
        Me.colTRANSFER_FROM.VisibleIndex = 18
        Me.colTRANSFER_FROM.Width = 165
        '
        'colCHECK_FLAG
        '
        Me.colCHECK_FLAG.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colCHECK_FLAG.AppearanceHeader.Options.UseFont = True
        Me.colCHECK_FLAG.AppearanceHeader.Options.UseTextOptions = True
        Me.colCHECK_FLAG.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCHECK_FLAG.Caption = "Check"
        Me.colCHECK_FLAG.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.colCHECK_FLAG.FieldName = "CHECK_FLAG"
        Me.colCHECK_FLAG.Name = "colCHECK_FLAG"
        Me.colCHECK_FLAG.Visible = True
        Me.colCHECK_FLAG.VisibleIndex = 0
        Me.colCHECK_FLAG.Width = 62
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        Me.RepositoryItemCheckEdit1.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.RepositoryItemCheckEdit1.ValueChecked = "*"
        Me.RepositoryItemCheckEdit1.ValueUnchecked = Nothing
        '
        'btnSearch
        '
        Me.btnSearch.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSearch.Appearance.Options.UseFont = True
        Me.btnSearch.Location = New System.Drawing.Point(293, 27)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(99, 28)
        Me.btnSearch.TabIndex = 49
        Me.btnSearch.Text = "แสดงรายการ"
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
        'AS03
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(848, 575)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "AS03"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " AS03  โปรแกรมตรวจเช็คข้อมูลทรัพย์สินสำหรับแผนกบัญชี"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.TextEdit18.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBuyDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LueDepartCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LueAssetGroup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents DataSet1 As System.Data.DataSet
    Friend WithEvents DataTable1 As System.Data.DataTable
    Friend WithEvents DataColumn1 As System.Data.DataColumn
    Friend WithEvents DataColumn2 As System.Data.DataColumn
    Friend WithEvents DataColumn3 As System.Data.DataColumn
    Friend WithEvents DataColumn4 As System.Data.DataColumn
    Friend WithEvents DataColumn5 As System.Data.DataColumn
    Friend WithEvents DataColumn6 As System.Data.DataColumn
    Friend WithEvents DataColumn7 As System.Data.DataColumn
    Friend WithEvents DataColumn8 As System.Data.DataColumn
    Friend WithEvents DataColumn9 As System.Data.DataColumn
    Friend WithEvents DataColumn10 As System.Data.DataColumn
    Friend WithEvents DataColumn11 As System.Data.DataColumn
    Friend WithEvents DataColumn12 As System.Data.DataColumn
    Friend WithEvents DataColumn13 As System.Data.DataColumn
    Friend WithEvents DataColumn14 As System.Data.DataColumn
    Friend WithEvents DataColumn15 As System.Data.DataColumn
    Friend WithEvents DataColumn16 As System.Data.DataColumn
    Friend WithEvents DataColumn17 As System.Data.DataColumn
    Friend WithEvents DataColumn18 As System.Data.DataColumn
    Friend WithEvents DataColumn19 As System.Data.DataColumn
    Friend WithEvents DataColumn20 As System.Data.DataColumn
    Friend WithEvents DataColumn21 As System.Data.DataColumn
    Friend WithEvents DataColumn22 As System.Data.DataColumn
    Friend WithEvents gridControl1 As DevExpress.XtraGrid.GridControl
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
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents colLOCATION As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTRANS_FLAG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTRANSFER_TO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTRANSFER_FROM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn23 As System.Data.DataColumn
    Friend WithEvents colCHECK_FLAG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LueDepartCode As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents TextEdit2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LueAssetGroup As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnCheck As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TextEdit18 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxBuyDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnSearch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblHeader As DevExpress.XtraEditors.LabelControl

End Class
