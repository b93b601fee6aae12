<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ASR11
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
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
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
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colASSET_TYPE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDESC_THAI = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDESC_ENG = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colAC_CODE_GROUP = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colASSET_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colBUY_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPURCHASE_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDESCRIPTION = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colLIFE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colEXPIRE_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMODEL = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colAC_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colQTY = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPRICE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colREF = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colREMARK = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colEMP_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colBRANCH_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.BtnExport = New DevExpress.XtraEditors.SimpleButton
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.TextEdit6 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit7 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit8 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit9 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit10 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit11 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit12 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit13 = New DevExpress.XtraEditors.TextEdit
        Me.LookUpEdit1 = New DevExpress.XtraEditors.LookUpEdit
        Me.LookUpEdit2 = New DevExpress.XtraEditors.LookUpEdit
        Me.TextEdit14 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit15 = New DevExpress.XtraEditors.TextEdit
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.TbxEmpName = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit16 = New DevExpress.XtraEditors.TextEdit
        Me.ChkDestroyed = New DevExpress.XtraEditors.CheckEdit
        Me.TextEdit20 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit5 = New DevExpress.XtraEditors.TextEdit
        Me.BtnSearch = New DevExpress.XtraEditors.SimpleButton
        Me.TbxBuyDateTo = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit18 = New DevExpress.XtraEditors.TextEdit
        Me.TbxBuyDateFrom = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit17 = New DevExpress.XtraEditors.TextEdit
        Me.TbxACCodeTo = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit4 = New DevExpress.XtraEditors.TextEdit
        Me.TbxACCodeFrom = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit3 = New DevExpress.XtraEditors.TextEdit
        Me.TbxAssetCode = New DevExpress.XtraEditors.TextEdit
        Me.LueAssetType = New DevExpress.XtraEditors.LookUpEdit
        Me.LueDepartCode = New DevExpress.XtraEditors.LookUpEdit
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit2 = New DevExpress.XtraEditors.TextEdit
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.Panel1.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.TextEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit13.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit14.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit15.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.TbxEmpName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit16.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkDestroyed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit20.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBuyDateTo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit18.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBuyDateFrom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit17.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxACCodeTo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxACCodeFrom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxAssetCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LueAssetType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LueDepartCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources.NorriRex_Header_bg_2
        Me.Panel1.Controls.Add(Me.lblHeader)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(809, 72)
        Me.Panel1.TabIndex = 0
        '
        'lblHeader
        '
        Me.lblHeader.Appearance.Font = New System.Drawing.Font("BrowalliaUPC", 24.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lblHeader.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblHeader.Appearance.Options.UseFont = True
        Me.lblHeader.Appearance.Options.UseForeColor = True
        Me.lblHeader.Location = New System.Drawing.Point(17, 16)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(247, 41)
        Me.lblHeader.TabIndex = 0
        Me.lblHeader.Text = "ASR11 Asset All Branch"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.GridControl1)
        Me.PanelControl1.Controls.Add(Me.BtnExport)
        Me.PanelControl1.Controls.Add(Me.btnPrint)
        Me.PanelControl1.Controls.Add(Me.PanelControl3)
        Me.PanelControl1.Controls.Add(Me.PanelControl2)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 72)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(809, 537)
        Me.PanelControl1.TabIndex = 4
        Me.PanelControl1.Text = "PanelControl1"
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.DataSource = Me.DataSet1
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(5, 122)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(799, 367)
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
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn18})
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "ASSET_TYPE"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "DESC_THAI"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "DESC_ENG"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "AC_CODE_GROUP"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "ASSET_CODE"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "BUY_DATE"
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "PURCHASE_CODE"
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "DESCRIPTION"
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "LIFE"
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "EXPIRE_DATE"
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "MODEL"
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "AC_CODE"
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "QTY"
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "PRICE"
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "REF"
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "REMARK"
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "EMP_CODE"
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "BRANCH_CODE"
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colASSET_TYPE, Me.colDESC_THAI, Me.colDESC_ENG, Me.colAC_CODE_GROUP, Me.colASSET_CODE, Me.colBUY_DATE, Me.colPURCHASE_CODE, Me.colDESCRIPTION, Me.colLIFE, Me.colEXPIRE_DATE, Me.colMODEL, Me.colAC_CODE, Me.colQTY, Me.colPRICE, Me.colREF, Me.colREMARK, Me.colEMP_CODE, Me.colBRANCH_CODE})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsPrint.AutoWidth = False
        Me.GridView1.OptionsPrint.ExpandAllDetails = True
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.ColumnAutoWidth = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        '
        'colASSET_TYPE
        '
        Me.colASSET_TYPE.Caption = "หมวดทรัพย์สิน"
        Me.colASSET_TYPE.FieldName = "ASSET_TYPE"
        Me.colASSET_TYPE.Name = "colASSET_TYPE"
        Me.colASSET_TYPE.Visible = True
        Me.colASSET_TYPE.VisibleIndex = 1
        Me.colASSET_TYPE.Width = 105
        '
        'colDESC_THAI
        '
        Me.colDESC_THAI.Caption = "คำอธิบาย (ไทย)"
        Me.colDESC_THAI.FieldName = "DESC_THAI"
        Me.colDESC_THAI.Name = "colDESC_THAI"
        Me.colDESC_THAI.Visible = True
        Me.colDESC_THAI.VisibleIndex = 2
        Me.colDESC_THAI.Width = 134
        '
        'colDESC_ENG
        '
        Me.colDESC_ENG.Caption = "คำอธิบาย (อังกฤษ)"
        Me.colDESC_ENG.FieldName = "DESC_ENG"
        Me.colDESC_ENG.Name = "colDESC_ENG"
        Me.colDESC_ENG.Visible = True
        Me.colDESC_ENG.VisibleIndex = 3
        Me.colDESC_ENG.Width = 138
        '
        'colAC_CODE_GROUP
        '
        Me.colAC_CODE_GROUP.Caption = "A/C Code Group"
        Me.colAC_CODE_GROUP.FieldName = "AC_CODE_GROUP"
        Me.colAC_CODE_GROUP.Name = "colAC_CODE_GROUP"
        Me.colAC_CODE_GROUP.Visible = True
        Me.colAC_CODE_GROUP.VisibleIndex = 4
        Me.colAC_CODE_GROUP.Width = 114
        '
        'colASSET_CODE
        '
        Me.colASSET_CODE.Caption = "รหัสทรัพย์สิน"
        Me.colASSET_CODE.FieldName = "ASSET_CODE"
        Me.colASSET_CODE.Name = "colASSET_CODE"
        Me.colASSET_CODE.Visible = True
        Me.colASSET_CODE.VisibleIndex = 5
        Me.colASSET_CODE.Width = 165
        '
        'colBUY_DATE
        '
        Me.colBUY_DATE.Caption = "วันที่ซื้อ"
        Me.colBUY_DATE.FieldName = "BUY_DATE"
        Me.colBUY_DATE.Name = "colBUY_DATE"
        Me.colBUY_DATE.Visible = True
        Me.colBUY_DATE.VisibleIndex = 6
        Me.colBUY_DATE.Width = 83
        '
        'colPURCHASE_CODE
        '
        Me.colPURCHASE_CODE.Caption = "รหัสของจัดซื้อ"
        Me.colPURCHASE_CODE.FieldName = "PURCHASE_CODE"
        Me.colPURCHASE_CODE.Name = "colPURCHASE_CODE"
        Me.colPURCHASE_CODE.Visible = True
        Me.colPURCHASE_CODE.VisibleIndex = 7
        Me.colPURCHASE_CODE.Width = 120
        '
        'colDESCRIPTION
        '
        Me.colDESCRIPTION.Caption = "รายการ"
        Me.colDESCRIPTION.FieldName = "DESCRIPTION"
        Me.colDESCRIPTION.Name = "colDESCRIPTION"
        Me.colDESCRIPTION.Visible = True
        Me.colDESCRIPTION.VisibleIndex = 8
        Me.colDESCRIPTION.Width = 146
        '
        'colLIFE
        '
        Me.colLIFE.Caption = "อายุ"
        Me.colLIFE.FieldName = "LIFE"
        Me.colLIFE.Name = "colLIFE"
        Me.colLIFE.Visible = True
        Me.colLIFE.VisibleIndex = 9
        Me.colLIFE.Width = 42
        '
        'colEXPIRE_DATE
        '
        Me.colEXPIRE_DATE.Caption = "วันที่หมดอายุ"
        Me.colEXPIRE_DATE.FieldName = "EXPIRE_DATE"
        Me.colEXPIRE_DATE.Name = "colEXPIRE_DATE"
        Me.colEXPIRE_DATE.Visible = True
        Me.colEXPIRE_DATE.VisibleIndex = 10
        Me.colEXPIRE_DATE.Width = 99
        '
        'colMODEL
        '
        Me.colMODEL.Caption = "ขนาด/ยี่ห้อ/รุ่น"
        Me.colMODEL.FieldName = "MODEL"
        Me.colMODEL.Name = "colMODEL"
        Me.colMODEL.Visible = True
        Me.colMODEL.VisibleIndex = 11
        Me.colMODEL.Width = 120
        '
        'colAC_CODE
        '
        Me.colAC_CODE.Caption = "A/C Code"
        Me.colAC_CODE.FieldName = "AC_CODE"
        Me.colAC_CODE.Name = "colAC_CODE"
        Me.colAC_CODE.Visible = True
        Me.colAC_CODE.VisibleIndex = 12
        Me.colAC_CODE.Width = 85
        '
        'colQTY
        '
        Me.colQTY.Caption = "จำนวน"
        Me.colQTY.FieldName = "QTY"
        Me.colQTY.Name = "colQTY"
        Me.colQTY.Visible = True
        Me.colQTY.VisibleIndex = 13
        Me.colQTY.Width = 64
        '
        'colPRICE
        '
        Me.colPRICE.Caption = "ราคา"
        Me.colPRICE.FieldName = "PRICE"
        Me.colPRICE.Name = "colPRICE"
        Me.colPRICE.Visible = True
        Me.colPRICE.VisibleIndex = 14
        Me.colPRICE.Width = 85
        '
        'colREF
        '
        Me.colREF.Caption = "ผู้เบิก/ทะเบียนรถ"
        Me.colREF.FieldName = "REF"
        Me.colREF.Name = "colREF"
        Me.colREF.Visible = True
        Me.colREF.VisibleIndex = 15
        Me.colREF.Width = 76
        '
        'colREMARK
        '
        Me.colREMARK.Caption = "หมายเหตุ"
        Me.colREMARK.FieldName = "REMARK"
        Me.colREMARK.Name = "colREMARK"
        Me.colREMARK.Visible = True
        Me.colREMARK.VisibleIndex = 16
        Me.colREMARK.Width = 145
        '
        'colEMP_CODE
        '
        Me.colEMP_CODE.Caption = "รหัสพนักงาน"
        Me.colEMP_CODE.FieldName = "EMP_CODE"
        Me.colEMP_CODE.Name = "colEMP_CODE"
        Me.colEMP_CODE.Visible = True
        Me.colEMP_CODE.VisibleIndex = 17
        Me.colEMP_CODE.Width = 110
        '
        'colBRANCH_CODE
        '
        Me.colBRANCH_CODE.Caption = "สาขา"
        Me.colBRANCH_CODE.FieldName = "BRANCH_CODE"
        Me.colBRANCH_CODE.Name = "colBRANCH_CODE"
        Me.colBRANCH_CODE.Visible = True
        Me.colBRANCH_CODE.VisibleIndex = 0
        Me.colBRANCH_CODE.Width = 120
        '
        'BtnExport
        '
        Me.BtnExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnExport.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExport.Appearance.Options.UseFont = True
        Me.BtnExport.Location = New System.Drawing.Point(592, 495)
        Me.BtnExport.Name = "BtnExport"
        Me.BtnExport.Size = New System.Drawing.Size(103, 37)
        Me.BtnExport.TabIndex = 2
        Me.BtnExport.Text = "Export"
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.Appearance.Options.UseFont = True
        Me.btnPrint.Location = New System.Drawing.Point(701, 495)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(103, 37)
        Me.btnPrint.TabIndex = 3
        Me.btnPrint.Text = "Print"
        '
        'PanelControl3
        '
        Me.PanelControl3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl3.Controls.Add(Me.TextEdit6)
        Me.PanelControl3.Controls.Add(Me.TextEdit7)
        Me.PanelControl3.Controls.Add(Me.TextEdit8)
        Me.PanelControl3.Controls.Add(Me.TextEdit9)
        Me.PanelControl3.Controls.Add(Me.TextEdit10)
        Me.PanelControl3.Controls.Add(Me.TextEdit11)
        Me.PanelControl3.Controls.Add(Me.TextEdit12)
        Me.PanelControl3.Controls.Add(Me.TextEdit13)
        Me.PanelControl3.Controls.Add(Me.LookUpEdit1)
        Me.PanelControl3.Controls.Add(Me.LookUpEdit2)
        Me.PanelControl3.Controls.Add(Me.TextEdit14)
        Me.PanelControl3.Controls.Add(Me.TextEdit15)
        Me.PanelControl3.Location = New System.Drawing.Point(5, -463)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(798, 101)
        Me.PanelControl3.TabIndex = 0
        Me.PanelControl3.Text = "PanelControl2"
        '
        'TextEdit6
        '
        Me.TextEdit6.EditValue = "ถึงวันที่"
        Me.TextEdit6.Enabled = False
        Me.TextEdit6.Location = New System.Drawing.Point(658, 17)
        Me.TextEdit6.Name = "TextEdit6"
        Me.TextEdit6.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit6.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit6.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit6.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit6.Properties.Appearance.Options.UseFont = True
        Me.TextEdit6.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit6.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit6.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit6.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit6.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit6.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit6.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit6.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit6.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit6.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit6.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit6.Size = New System.Drawing.Size(94, 22)
        Me.TextEdit6.TabIndex = 43
        '
        'TextEdit7
        '
        Me.TextEdit7.EnterMoveNextControl = True
        Me.TextEdit7.Location = New System.Drawing.Point(658, 38)
        Me.TextEdit7.Name = "TextEdit7"
        Me.TextEdit7.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit7.Properties.Appearance.Options.UseFont = True
        Me.TextEdit7.Properties.Mask.EditMask = "([012]?[1-9]|[123]0|31)/(0?[1-9]|1[012])/([123][0-9])?[0-9][0-9]"
        Me.TextEdit7.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TextEdit7.Size = New System.Drawing.Size(94, 22)
        Me.TextEdit7.TabIndex = 44
        '
        'TextEdit8
        '
        Me.TextEdit8.EditValue = "วันที่ซื้อตั้งแต่"
        Me.TextEdit8.Enabled = False
        Me.TextEdit8.Location = New System.Drawing.Point(565, 17)
        Me.TextEdit8.Name = "TextEdit8"
        Me.TextEdit8.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit8.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit8.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit8.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit8.Properties.Appearance.Options.UseFont = True
        Me.TextEdit8.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit8.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit8.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit8.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit8.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit8.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit8.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit8.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit8.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit8.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit8.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit8.Size = New System.Drawing.Size(94, 22)
        Me.TextEdit8.TabIndex = 43
        '
        'TextEdit9
        '
        Me.TextEdit9.EnterMoveNextControl = True
        Me.TextEdit9.Location = New System.Drawing.Point(565, 38)
        Me.TextEdit9.Name = "TextEdit9"
        Me.TextEdit9.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit9.Properties.Appearance.Options.UseFont = True
        Me.TextEdit9.Properties.Mask.EditMask = "([012]?[1-9]|[123]0|31)/(0?[1-9]|1[012])/([123][0-9])?[0-9][0-9]"
        Me.TextEdit9.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TextEdit9.Size = New System.Drawing.Size(94, 22)
        Me.TextEdit9.TabIndex = 44
        '
        'TextEdit10
        '
        Me.TextEdit10.EditValue = "A/C Code"
        Me.TextEdit10.Enabled = False
        Me.TextEdit10.Location = New System.Drawing.Point(481, 17)
        Me.TextEdit10.Name = "TextEdit10"
        Me.TextEdit10.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit10.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit10.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit10.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit10.Properties.Appearance.Options.UseFont = True
        Me.TextEdit10.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit10.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit10.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit10.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit10.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit10.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit10.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit10.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit10.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit10.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit10.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit10.Size = New System.Drawing.Size(85, 22)
        Me.TextEdit10.TabIndex = 39
        '
        'TextEdit11
        '
        Me.TextEdit11.EnterMoveNextControl = True
        Me.TextEdit11.Location = New System.Drawing.Point(481, 38)
        Me.TextEdit11.Name = "TextEdit11"
        Me.TextEdit11.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit11.Properties.Appearance.Options.UseFont = True
        Me.TextEdit11.Size = New System.Drawing.Size(85, 22)
        Me.TextEdit11.TabIndex = 42
        '
        'TextEdit12
        '
        Me.TextEdit12.EditValue = "รหัสทรัพย์สินบริษัท"
        Me.TextEdit12.Enabled = False
        Me.TextEdit12.Location = New System.Drawing.Point(277, 17)
        Me.TextEdit12.Name = "TextEdit12"
        Me.TextEdit12.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit12.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit12.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit12.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit12.Properties.Appearance.Options.UseFont = True
        Me.TextEdit12.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit12.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit12.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit12.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit12.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit12.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit12.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit12.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit12.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit12.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit12.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit12.Size = New System.Drawing.Size(205, 22)
        Me.TextEdit12.TabIndex = 38
        '
        'TextEdit13
        '
        Me.TextEdit13.EnterMoveNextControl = True
        Me.TextEdit13.Location = New System.Drawing.Point(277, 38)
        Me.TextEdit13.Name = "TextEdit13"
        Me.TextEdit13.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit13.Properties.Appearance.Options.UseFont = True
        Me.TextEdit13.Size = New System.Drawing.Size(205, 22)
        Me.TextEdit13.TabIndex = 41
        '
        'LookUpEdit1
        '
        Me.LookUpEdit1.EnterMoveNextControl = True
        Me.LookUpEdit1.Location = New System.Drawing.Point(11, 38)
        Me.LookUpEdit1.Name = "LookUpEdit1"
        Me.LookUpEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LookUpEdit1.Properties.Appearance.Options.UseFont = True
        Me.LookUpEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEdit1.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ASSET_TYPE", "Asset Type", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ASSET_TYPE_NAME", "Name", 300)})
        Me.LookUpEdit1.Properties.NullText = ""
        Me.LookUpEdit1.Size = New System.Drawing.Size(178, 22)
        Me.LookUpEdit1.TabIndex = 40
        '
        'LookUpEdit2
        '
        Me.LookUpEdit2.EnterMoveNextControl = True
        Me.LookUpEdit2.Location = New System.Drawing.Point(188, 38)
        Me.LookUpEdit2.Name = "LookUpEdit2"
        Me.LookUpEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LookUpEdit2.Properties.Appearance.Options.UseFont = True
        Me.LookUpEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpEdit2.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DEPARTMENT_ID", "ID", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DEPARTMENT_NAME", "Department", 120)})
        Me.LookUpEdit2.Properties.NullText = ""
        Me.LookUpEdit2.Size = New System.Drawing.Size(90, 22)
        Me.LookUpEdit2.TabIndex = 40
        '
        'TextEdit14
        '
        Me.TextEdit14.EditValue = "หมวดทรัพย์สิน"
        Me.TextEdit14.Enabled = False
        Me.TextEdit14.Location = New System.Drawing.Point(11, 17)
        Me.TextEdit14.Name = "TextEdit14"
        Me.TextEdit14.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit14.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit14.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit14.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit14.Properties.Appearance.Options.UseFont = True
        Me.TextEdit14.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit14.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit14.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit14.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit14.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit14.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit14.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit14.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit14.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit14.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit14.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit14.Size = New System.Drawing.Size(178, 22)
        Me.TextEdit14.TabIndex = 37
        '
        'TextEdit15
        '
        Me.TextEdit15.EditValue = "แผนก"
        Me.TextEdit15.Enabled = False
        Me.TextEdit15.Location = New System.Drawing.Point(188, 17)
        Me.TextEdit15.Name = "TextEdit15"
        Me.TextEdit15.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit15.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit15.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit15.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit15.Properties.Appearance.Options.UseFont = True
        Me.TextEdit15.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit15.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit15.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit15.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit15.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit15.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit15.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit15.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit15.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit15.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit15.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit15.Size = New System.Drawing.Size(90, 22)
        Me.TextEdit15.TabIndex = 37
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.TbxEmpName)
        Me.PanelControl2.Controls.Add(Me.TextEdit16)
        Me.PanelControl2.Controls.Add(Me.ChkDestroyed)
        Me.PanelControl2.Controls.Add(Me.TextEdit20)
        Me.PanelControl2.Controls.Add(Me.TextEdit5)
        Me.PanelControl2.Controls.Add(Me.BtnSearch)
        Me.PanelControl2.Controls.Add(Me.TbxBuyDateTo)
        Me.PanelControl2.Controls.Add(Me.TextEdit18)
        Me.PanelControl2.Controls.Add(Me.TbxBuyDateFrom)
        Me.PanelControl2.Controls.Add(Me.TextEdit17)
        Me.PanelControl2.Controls.Add(Me.TbxACCodeTo)
        Me.PanelControl2.Controls.Add(Me.TextEdit4)
        Me.PanelControl2.Controls.Add(Me.TbxACCodeFrom)
        Me.PanelControl2.Controls.Add(Me.TextEdit3)
        Me.PanelControl2.Controls.Add(Me.TbxAssetCode)
        Me.PanelControl2.Controls.Add(Me.LueAssetType)
        Me.PanelControl2.Controls.Add(Me.LueDepartCode)
        Me.PanelControl2.Controls.Add(Me.TextEdit1)
        Me.PanelControl2.Controls.Add(Me.TextEdit2)
        Me.PanelControl2.Location = New System.Drawing.Point(6, 5)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(798, 111)
        Me.PanelControl2.TabIndex = 0
        Me.PanelControl2.Text = "PanelControl2"
        '
        'TbxEmpName
        '
        Me.TbxEmpName.EnterMoveNextControl = True
        Me.TbxEmpName.Location = New System.Drawing.Point(416, 79)
        Me.TbxEmpName.Name = "TbxEmpName"
        Me.TbxEmpName.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxEmpName.Properties.Appearance.Options.UseFont = True
        Me.TbxEmpName.Size = New System.Drawing.Size(151, 22)
        Me.TbxEmpName.TabIndex = 7
        '
        'TextEdit16
        '
        Me.TextEdit16.EditValue = "ผู้รับผิดชอบ"
        Me.TextEdit16.Enabled = False
        Me.TextEdit16.Location = New System.Drawing.Point(416, 58)
        Me.TextEdit16.Name = "TextEdit16"
        Me.TextEdit16.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit16.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit16.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit16.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit16.Properties.Appearance.Options.UseFont = True
        Me.TextEdit16.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit16.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit16.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit16.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit16.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit16.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit16.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit16.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit16.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit16.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit16.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit16.Size = New System.Drawing.Size(151, 22)
        Me.TextEdit16.TabIndex = 70
        '
        'ChkDestroyed
        '
        Me.ChkDestroyed.Location = New System.Drawing.Point(589, 80)
        Me.ChkDestroyed.Name = "ChkDestroyed"
        Me.ChkDestroyed.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkDestroyed.Properties.Appearance.Options.UseFont = True
        Me.ChkDestroyed.Properties.Caption = "ใช่"
        Me.ChkDestroyed.Size = New System.Drawing.Size(54, 21)
        Me.ChkDestroyed.TabIndex = 8
        '
        'TextEdit20
        '
        Me.TextEdit20.EditValue = "ทำลายแล้ว"
        Me.TextEdit20.Enabled = False
        Me.TextEdit20.Location = New System.Drawing.Point(566, 58)
        Me.TextEdit20.Name = "TextEdit20"
        Me.TextEdit20.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit20.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit20.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit20.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit20.Properties.Appearance.Options.UseFont = True
        Me.TextEdit20.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit20.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit20.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit20.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit20.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit20.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit20.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit20.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit20.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit20.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit20.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit20.Size = New System.Drawing.Size(94, 22)
        Me.TextEdit20.TabIndex = 43
        '
        'TextEdit5
        '
        Me.TextEdit5.EditValue = "ถึงวันที่"
        Me.TextEdit5.Enabled = False
        Me.TextEdit5.Location = New System.Drawing.Point(323, 58)
        Me.TextEdit5.Name = "TextEdit5"
        Me.TextEdit5.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit5.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit5.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit5.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit5.Properties.Appearance.Options.UseFont = True
        Me.TextEdit5.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit5.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit5.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit5.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit5.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit5.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit5.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit5.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit5.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit5.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit5.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit5.Size = New System.Drawing.Size(94, 22)
        Me.TextEdit5.TabIndex = 43
        '
        'BtnSearch
        '
        Me.BtnSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnSearch.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSearch.Appearance.Options.UseFont = True
        Me.BtnSearch.Location = New System.Drawing.Point(709, 12)
        Me.BtnSearch.Name = "BtnSearch"
        Me.BtnSearch.Size = New System.Drawing.Size(84, 37)
        Me.BtnSearch.TabIndex = 9
        Me.BtnSearch.Text = "ค้นหา"
        '
        'TbxBuyDateTo
        '
        Me.TbxBuyDateTo.EnterMoveNextControl = True
        Me.TbxBuyDateTo.Location = New System.Drawing.Point(323, 79)
        Me.TbxBuyDateTo.Name = "TbxBuyDateTo"
        Me.TbxBuyDateTo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxBuyDateTo.Properties.Appearance.Options.UseFont = True
        Me.TbxBuyDateTo.Properties.Mask.EditMask = "([012]?[1-9]|[123]0|31)/(0?[1-9]|1[012])/([123][0-9])?[0-9][0-9]"
        Me.TbxBuyDateTo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxBuyDateTo.Size = New System.Drawing.Size(94, 22)
        Me.TbxBuyDateTo.TabIndex = 6
        '
        'TextEdit18
        '
        Me.TextEdit18.EditValue = "วันที่ซื้อตั้งแต่"
        Me.TextEdit18.Enabled = False
        Me.TextEdit18.Location = New System.Drawing.Point(230, 58)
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
        Me.TextEdit18.TabIndex = 43
        '
        'TbxBuyDateFrom
        '
        Me.TbxBuyDateFrom.EnterMoveNextControl = True
        Me.TbxBuyDateFrom.Location = New System.Drawing.Point(230, 79)
        Me.TbxBuyDateFrom.Name = "TbxBuyDateFrom"
        Me.TbxBuyDateFrom.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxBuyDateFrom.Properties.Appearance.Options.UseFont = True
        Me.TbxBuyDateFrom.Properties.Mask.EditMask = "([012]?[1-9]|[123]0|31)/(0?[1-9]|1[012])/([123][0-9])?[0-9][0-9]"
        Me.TbxBuyDateFrom.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxBuyDateFrom.Size = New System.Drawing.Size(94, 22)
        Me.TbxBuyDateFrom.TabIndex = 5
        '
        'TextEdit17
        '
        Me.TextEdit17.EditValue = "To A/C Code"
        Me.TextEdit17.Enabled = False
        Me.TextEdit17.Location = New System.Drawing.Point(136, 58)
        Me.TextEdit17.Name = "TextEdit17"
        Me.TextEdit17.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit17.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit17.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit17.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit17.Properties.Appearance.Options.UseFont = True
        Me.TextEdit17.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit17.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit17.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit17.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit17.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit17.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit17.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit17.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit17.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit17.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit17.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit17.Size = New System.Drawing.Size(95, 22)
        Me.TextEdit17.TabIndex = 39
        '
        'TbxACCodeTo
        '
        Me.TbxACCodeTo.EnterMoveNextControl = True
        Me.TbxACCodeTo.Location = New System.Drawing.Point(136, 79)
        Me.TbxACCodeTo.Name = "TbxACCodeTo"
        Me.TbxACCodeTo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxACCodeTo.Properties.Appearance.Options.UseFont = True
        Me.TbxACCodeTo.Size = New System.Drawing.Size(95, 22)
        Me.TbxACCodeTo.TabIndex = 4
        '
        'TextEdit4
        '
        Me.TextEdit4.EditValue = "A/C Code From"
        Me.TextEdit4.Enabled = False
        Me.TextEdit4.Location = New System.Drawing.Point(23, 58)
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
        Me.TextEdit4.Size = New System.Drawing.Size(114, 22)
        Me.TextEdit4.TabIndex = 39
        '
        'TbxACCodeFrom
        '
        Me.TbxACCodeFrom.EnterMoveNextControl = True
        Me.TbxACCodeFrom.Location = New System.Drawing.Point(23, 79)
        Me.TbxACCodeFrom.Name = "TbxACCodeFrom"
        Me.TbxACCodeFrom.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxACCodeFrom.Properties.Appearance.Options.UseFont = True
        Me.TbxACCodeFrom.Size = New System.Drawing.Size(114, 22)
        Me.TbxACCodeFrom.TabIndex = 3
        '
        'TextEdit3
        '
        Me.TextEdit3.EditValue = "รหัสทรัพย์สินบริษัท"
        Me.TextEdit3.Enabled = False
        Me.TextEdit3.Location = New System.Drawing.Point(289, 9)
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
        Me.TextEdit3.Size = New System.Drawing.Size(169, 22)
        Me.TextEdit3.TabIndex = 38
        '
        'TbxAssetCode
        '
        Me.TbxAssetCode.EnterMoveNextControl = True
        Me.TbxAssetCode.Location = New System.Drawing.Point(289, 30)
        Me.TbxAssetCode.Name = "TbxAssetCode"
        Me.TbxAssetCode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxAssetCode.Properties.Appearance.Options.UseFont = True
        Me.TbxAssetCode.Size = New System.Drawing.Size(169, 22)
        Me.TbxAssetCode.TabIndex = 2
        '
        'LueAssetType
        '
        Me.LueAssetType.EnterMoveNextControl = True
        Me.LueAssetType.Location = New System.Drawing.Point(23, 30)
        Me.LueAssetType.Name = "LueAssetType"
        Me.LueAssetType.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LueAssetType.Properties.Appearance.Options.UseFont = True
        Me.LueAssetType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LueAssetType.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ASSET_TYPE", "Asset Type", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ASSET_TYPE_NAME", "Name", 300)})
        Me.LueAssetType.Properties.NullText = ""
        Me.LueAssetType.Size = New System.Drawing.Size(178, 22)
        Me.LueAssetType.TabIndex = 0
        '
        'LueDepartCode
        '
        Me.LueDepartCode.EnterMoveNextControl = True
        Me.LueDepartCode.Location = New System.Drawing.Point(200, 30)
        Me.LueDepartCode.Name = "LueDepartCode"
        Me.LueDepartCode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LueDepartCode.Properties.Appearance.Options.UseFont = True
        Me.LueDepartCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LueDepartCode.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DEPARTMENT_ID", "ID", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DEPARTMENT_NAME", "Department", 120)})
        Me.LueDepartCode.Properties.NullText = ""
        Me.LueDepartCode.Size = New System.Drawing.Size(90, 22)
        Me.LueDepartCode.TabIndex = 1
        '
        'TextEdit1
        '
        Me.TextEdit1.EditValue = "หมวดทรัพย์สิน"
        Me.TextEdit1.Enabled = False
        Me.TextEdit1.Location = New System.Drawing.Point(23, 9)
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
        Me.TextEdit1.Size = New System.Drawing.Size(178, 22)
        Me.TextEdit1.TabIndex = 37
        '
        'TextEdit2
        '
        Me.TextEdit2.EditValue = "แผนก"
        Me.TextEdit2.Enabled = False
        Me.TextEdit2.Location = New System.Drawing.Point(200, 9)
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
        Me.TextEdit2.Size = New System.Drawing.Size(90, 22)
        Me.TextEdit2.TabIndex = 37
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.DefaultExt = "xls"
        Me.SaveFileDialog1.Filter = "Excel|*.xls"
        '
        'ASR11
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(809, 609)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "ASR11"
        Me.Text = "ASR11  Asset All Branch"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.TextEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit13.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit14.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit15.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.TbxEmpName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit16.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkDestroyed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit20.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBuyDateTo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit18.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBuyDateFrom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit17.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxACCodeTo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxACCodeFrom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxAssetCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LueAssetType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LueDepartCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblHeader As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TextEdit5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxBuyDateTo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit18 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxBuyDateFrom As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxACCodeFrom As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxAssetCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LueDepartCode As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents TextEdit2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LueAssetType As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BtnExport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TextEdit6 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit7 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit8 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit9 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit10 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit11 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit12 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit13 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LookUpEdit1 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LookUpEdit2 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents TextEdit14 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit15 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BtnSearch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TextEdit17 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxACCodeTo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit20 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ChkDestroyed As DevExpress.XtraEditors.CheckEdit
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
    Friend WithEvents colASSET_TYPE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDESC_THAI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDESC_ENG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAC_CODE_GROUP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colASSET_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBUY_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPURCHASE_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDESCRIPTION As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLIFE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEXPIRE_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMODEL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAC_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQTY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPRICE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colREF As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colREMARK As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEMP_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBRANCH_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TbxEmpName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit16 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
End Class
