Partial Class AS08
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.tbxAccode = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.BtnClear = New DevExpress.XtraEditors.SimpleButton
        Me.btnView = New DevExpress.XtraEditors.SimpleButton
        Me.lblHeader = New DevExpress.XtraEditors.LabelControl
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton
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
        Me.DataColumn19 = New System.Data.DataColumn
        Me.DataColumn20 = New System.Data.DataColumn
        Me.DataColumn21 = New System.Data.DataColumn
        Me.DataColumn22 = New System.Data.DataColumn
        Me.DataColumn25 = New System.Data.DataColumn
        Me.DataColumn26 = New System.Data.DataColumn
        Me.DataColumn27 = New System.Data.DataColumn
        Me.DataColumn28 = New System.Data.DataColumn
        Me.AdvBandedGridView1 = New DevExpress.XtraGrid.Views.BandedGrid.AdvBandedGridView
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.colAC_CODE = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colASSET_CODE = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colDESCRIPTION = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colASSET_RATE = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colSTATUS = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.GridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Me.colDEPRE_YEAR = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colASSET_PRICE = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colDP1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colDP2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colDP3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colDP4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colDP5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colDP6 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colDP7 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colDP8 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colDP9 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colDP10 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colDP11 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colDP12 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.colAC_DEPRE = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
        Me.TextEdit14 = New DevExpress.XtraEditors.TextEdit
        Me.TbxPrice = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit8 = New DevExpress.XtraEditors.TextEdit
        Me.TbxDesc = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit4 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit3 = New DevExpress.XtraEditors.TextEdit
        Me.TbxAssetCode = New DevExpress.XtraEditors.TextEdit
        Me.tbxRATE = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit5 = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit2 = New DevExpress.XtraEditors.TextEdit
        Me.TbxStatus = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit6 = New DevExpress.XtraEditors.TextEdit
        Me.TbxDepreYear = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit7 = New DevExpress.XtraEditors.TextEdit
        Me.TbxJan = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit9 = New DevExpress.XtraEditors.TextEdit
        Me.TbxFeb = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit11 = New DevExpress.XtraEditors.TextEdit
        Me.TbxApr = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit13 = New DevExpress.XtraEditors.TextEdit
        Me.TbxMar = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit16 = New DevExpress.XtraEditors.TextEdit
        Me.TbxAug = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit18 = New DevExpress.XtraEditors.TextEdit
        Me.TbxJul = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit20 = New DevExpress.XtraEditors.TextEdit
        Me.TbxJun = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit22 = New DevExpress.XtraEditors.TextEdit
        Me.TbxMay = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit24 = New DevExpress.XtraEditors.TextEdit
        Me.TbxDec = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit26 = New DevExpress.XtraEditors.TextEdit
        Me.TbxNov = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit28 = New DevExpress.XtraEditors.TextEdit
        Me.TbxOct = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit30 = New DevExpress.XtraEditors.TextEdit
        Me.TbxSep = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit32 = New DevExpress.XtraEditors.TextEdit
        Me.TbxAc_depre = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit10 = New DevExpress.XtraEditors.TextEdit
        Me.TbxTotalPrice = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit12 = New DevExpress.XtraEditors.TextEdit
        Me.TbxTotalDepre = New DevExpress.XtraEditors.TextEdit
        Me.Panel1.SuspendLayout()
        CType(Me.tbxAccode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdvBandedGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit14.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPrice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDesc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxAssetCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxRATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDepreYear.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxJan.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxFeb.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxApr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit13.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit16.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxAug.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit18.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxJul.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit20.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxJun.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit22.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxMay.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit24.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDec.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit26.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxNov.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit28.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxOct.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit30.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxSep.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit32.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxAc_depre.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTotalPrice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTotalDepre.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources.NorriRex_Header_bg_2
        Me.Panel1.Controls.Add(Me.tbxAccode)
        Me.Panel1.Controls.Add(Me.LabelControl2)
        Me.Panel1.Controls.Add(Me.BtnClear)
        Me.Panel1.Controls.Add(Me.btnView)
        Me.Panel1.Controls.Add(Me.lblHeader)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1016, 72)
        Me.Panel1.TabIndex = 0
        '
        'tbxAccode
        '
        Me.tbxAccode.EnterMoveNextControl = True
        Me.tbxAccode.Location = New System.Drawing.Point(567, 25)
        Me.tbxAccode.Name = "tbxAccode"
        Me.tbxAccode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbxAccode.Properties.Appearance.Options.UseFont = True
        Me.tbxAccode.Properties.Mask.EditMask = "([0-9]{5})"
        Me.tbxAccode.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.tbxAccode.Size = New System.Drawing.Size(107, 22)
        Me.tbxAccode.TabIndex = 1
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Transparent
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(490, 29)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(71, 16)
        Me.LabelControl2.TabIndex = 0
        Me.LabelControl2.Text = "A/C Code :"
        '
        'BtnClear
        '
        Me.BtnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClear.Appearance.Options.UseFont = True
        Me.BtnClear.Image = My.Resources.Resources.refresh_32
        Me.BtnClear.Location = New System.Drawing.Point(793, 16)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(82, 41)
        Me.BtnClear.TabIndex = 3
        Me.BtnClear.Text = "Clear"
        Me.BtnClear.ToolTip = "Add to list"
        '
        'btnView
        '
        Me.btnView.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnView.Appearance.Options.UseFont = True
        Me.btnView.Image = My.Resources.Resources.AQUA_ICONS_APPLICATIONS_MEDIA_PLAYER_32
        Me.btnView.Location = New System.Drawing.Point(705, 16)
        Me.btnView.Name = "btnView"
        Me.btnView.Size = New System.Drawing.Size(82, 41)
        Me.btnView.TabIndex = 2
        Me.btnView.Text = "View"
        Me.btnView.ToolTip = "Add to list"
        '
        'lblHeader
        '
        Me.lblHeader.Appearance.Font = New System.Drawing.Font("BrowalliaUPC", 24.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lblHeader.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblHeader.Appearance.Options.UseFont = True
        Me.lblHeader.Appearance.Options.UseForeColor = True
        Me.lblHeader.Location = New System.Drawing.Point(13, 14)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(241, 41)
        Me.lblHeader.TabIndex = 1
        Me.lblHeader.Text = "Edit Asset Depreciation"
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Appearance.Options.UseFont = True
        Me.btnSave.Image = My.Resources.Resources.diskette_32
        Me.btnSave.Location = New System.Drawing.Point(897, 617)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(82, 41)
        Me.btnSave.TabIndex = 5
        Me.btnSave.Text = "Save"
        Me.btnSave.ToolTip = "Add to list"
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.GridControl1)
        Me.PanelControl1.Location = New System.Drawing.Point(0, 61)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1016, 550)
        Me.PanelControl1.TabIndex = 3
        Me.PanelControl1.Text = "PanelControl1"
        '
        'GridControl1
        '
        Me.GridControl1.DataMember = "Table1"
        Me.GridControl1.DataSource = Me.DataSet1
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(2, 2)
        Me.GridControl1.MainView = Me.AdvBandedGridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(1012, 546)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.AdvBandedGridView1})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12, Me.DataColumn13, Me.DataColumn14, Me.DataColumn15, Me.DataColumn16, Me.DataColumn17, Me.DataColumn18, Me.DataColumn19, Me.DataColumn20, Me.DataColumn21, Me.DataColumn22, Me.DataColumn25, Me.DataColumn26, Me.DataColumn27, Me.DataColumn28})
        Me.DataTable1.TableName = "Table1"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "ASSET_CODE"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "DESCRIPTION"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "MODEL"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "ASSET_PRICE"
        Me.DataColumn4.DataType = GetType(Decimal)
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "ASSET_RATE"
        Me.DataColumn5.DataType = GetType(Decimal)
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "AC_DEPRE"
        Me.DataColumn6.DataType = GetType(Decimal)
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "DEPRE_YEAR"
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "DP1"
        Me.DataColumn8.DataType = GetType(Decimal)
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "DP2"
        Me.DataColumn9.DataType = GetType(Decimal)
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "DP3"
        Me.DataColumn10.DataType = GetType(Decimal)
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "DP4"
        Me.DataColumn11.DataType = GetType(Decimal)
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "DP5"
        Me.DataColumn12.DataType = GetType(Decimal)
        '
        'DataColumn13
        '
        Me.DataColumn13.ColumnName = "DP6"
        Me.DataColumn13.DataType = GetType(Decimal)
        '
        'DataColumn14
        '
        Me.DataColumn14.ColumnName = "DP7"
        Me.DataColumn14.DataType = GetType(Decimal)
        '
        'DataColumn15
        '
        Me.DataColumn15.ColumnName = "DP8"
        Me.DataColumn15.DataType = GetType(Decimal)
        '
        'DataColumn16
        '
        Me.DataColumn16.ColumnName = "DP9"
        Me.DataColumn16.DataType = GetType(Decimal)
        '
        'DataColumn17
        '
        Me.DataColumn17.ColumnName = "DP10"
        Me.DataColumn17.DataType = GetType(Decimal)
        '
        'DataColumn18
        '
        Me.DataColumn18.ColumnName = "DP11"
        Me.DataColumn18.DataType = GetType(Decimal)
        '
        'DataColumn19
        '
        Me.DataColumn19.ColumnName = "DP12"
        Me.DataColumn19.DataType = GetType(Decimal)
        '
        'DataColumn20
        '
        Me.DataColumn20.ColumnName = "STATUS"
        '
        'DataColumn21
        '
        Me.DataColumn21.ColumnName = "END_DATE"
        '
        'DataColumn22
        '
        Me.DataColumn22.ColumnName = "DEPRE_DATE"
        '
        'DataColumn25
        '
        Me.DataColumn25.ColumnName = "EXPIRE_DATE"
        '
        'DataColumn26
        '
        Me.DataColumn26.ColumnName = "AC_CODE"
        '
        'DataColumn27
        '
        Me.DataColumn27.ColumnName = "BUY_DATE"
        '
        'DataColumn28
        '
        Me.DataColumn28.ColumnName = "BEGIN_DATE"
        '
        'AdvBandedGridView1
        '
        Me.AdvBandedGridView1.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand1, Me.GridBand2})
        Me.AdvBandedGridView1.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colAC_CODE, Me.colASSET_CODE, Me.colDESCRIPTION, Me.colASSET_PRICE, Me.colASSET_RATE, Me.colSTATUS, Me.colDEPRE_YEAR, Me.colDP1, Me.colDP2, Me.colDP3, Me.colDP4, Me.colDP5, Me.colDP6, Me.colDP7, Me.colDP8, Me.colDP9, Me.colDP10, Me.colDP11, Me.colDP12, Me.colAC_DEPRE})
        Me.AdvBandedGridView1.GridControl = Me.GridControl1
        Me.AdvBandedGridView1.Name = "AdvBandedGridView1"
        Me.AdvBandedGridView1.OptionsNavigation.EnterMoveNextColumn = True
        Me.AdvBandedGridView1.OptionsView.ColumnAutoWidth = True
        Me.AdvBandedGridView1.OptionsView.ShowGroupPanel = False
        '
        'GridBand1
        '
        Me.GridBand1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridBand1.AppearanceHeader.Options.UseFont = True
        Me.GridBand1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridBand1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridBand1.Caption = "รายการ"
        Me.GridBand1.Columns.Add(Me.colAC_CODE)
        Me.GridBand1.Columns.Add(Me.colASSET_CODE)
        Me.GridBand1.Columns.Add(Me.colDESCRIPTION)
        Me.GridBand1.Columns.Add(Me.colASSET_RATE)
        Me.GridBand1.Columns.Add(Me.colSTATUS)
        Me.GridBand1.Name = "GridBand1"
        Me.GridBand1.Width = 339
        '
        'colAC_CODE
        '
        Me.colAC_CODE.Caption = "A/C Code"
        Me.colAC_CODE.FieldName = "AC_CODE"
        Me.colAC_CODE.Name = "colAC_CODE"
        Me.colAC_CODE.OptionsColumn.AllowEdit = False
        Me.colAC_CODE.Visible = True
        Me.colAC_CODE.Width = 68
        '
        'colASSET_CODE
        '
        Me.colASSET_CODE.Caption = "รหัสทรัพย์สิน"
        Me.colASSET_CODE.FieldName = "ASSET_CODE"
        Me.colASSET_CODE.Name = "colASSET_CODE"
        Me.colASSET_CODE.OptionsColumn.AllowEdit = False
        Me.colASSET_CODE.Visible = True
        Me.colASSET_CODE.Width = 84
        '
        'colDESCRIPTION
        '
        Me.colDESCRIPTION.Caption = "รายการ"
        Me.colDESCRIPTION.FieldName = "DESCRIPTION"
        Me.colDESCRIPTION.Name = "colDESCRIPTION"
        Me.colDESCRIPTION.OptionsColumn.AllowEdit = False
        Me.colDESCRIPTION.Visible = True
        Me.colDESCRIPTION.Width = 89
        '
        'colASSET_RATE
        '
        Me.colASSET_RATE.Caption = "RATE"
        Me.colASSET_RATE.FieldName = "ASSET_RATE"
        Me.colASSET_RATE.Name = "colASSET_RATE"
        Me.colASSET_RATE.OptionsColumn.AllowEdit = False
        Me.colASSET_RATE.Visible = True
        Me.colASSET_RATE.Width = 46
        '
        'colSTATUS
        '
        Me.colSTATUS.Caption = "สถานะ"
        Me.colSTATUS.FieldName = "STATUS"
        Me.colSTATUS.Name = "colSTATUS"
        Me.colSTATUS.OptionsColumn.AllowEdit = False
        Me.colSTATUS.Visible = True
        Me.colSTATUS.Width = 52
        '
        'GridBand2
        '
        Me.GridBand2.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridBand2.AppearanceHeader.Options.UseFont = True
        Me.GridBand2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridBand2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridBand2.Caption = "ค่าเสื่อม"
        Me.GridBand2.Columns.Add(Me.colDEPRE_YEAR)
        Me.GridBand2.Columns.Add(Me.colASSET_PRICE)
        Me.GridBand2.Columns.Add(Me.colDP1)
        Me.GridBand2.Columns.Add(Me.colDP2)
        Me.GridBand2.Columns.Add(Me.colDP3)
        Me.GridBand2.Columns.Add(Me.colDP4)
        Me.GridBand2.Columns.Add(Me.colDP5)
        Me.GridBand2.Columns.Add(Me.colDP6)
        Me.GridBand2.Columns.Add(Me.colDP7)
        Me.GridBand2.Columns.Add(Me.colDP8)
        Me.GridBand2.Columns.Add(Me.colDP9)
        Me.GridBand2.Columns.Add(Me.colDP10)
        Me.GridBand2.Columns.Add(Me.colDP11)
        Me.GridBand2.Columns.Add(Me.colDP12)
        Me.GridBand2.Columns.Add(Me.colAC_DEPRE)
        Me.GridBand2.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Right
        Me.GridBand2.Name = "GridBand2"
        Me.GridBand2.Width = 724
        '
        'colDEPRE_YEAR
        '
        Me.colDEPRE_YEAR.Caption = "ปีค่าเสื่อม"
        Me.colDEPRE_YEAR.FieldName = "DEPRE_YEAR"
        Me.colDEPRE_YEAR.Name = "colDEPRE_YEAR"
        Me.colDEPRE_YEAR.OptionsColumn.AllowEdit = False
        Me.colDEPRE_YEAR.Visible = True
        Me.colDEPRE_YEAR.Width = 64
        '
        'colASSET_PRICE
        '
        Me.colASSET_PRICE.Caption = "ราคา"
        Me.colASSET_PRICE.DisplayFormat.FormatString = "#,##0.000000"
        Me.colASSET_PRICE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colASSET_PRICE.FieldName = "ASSET_PRICE"
        Me.colASSET_PRICE.Name = "colASSET_PRICE"
        Me.colASSET_PRICE.OptionsColumn.AllowEdit = False
        Me.colASSET_PRICE.Visible = True
        Me.colASSET_PRICE.Width = 61
        '
        'colDP1
        '
        Me.colDP1.Caption = "ม.ค."
        Me.colDP1.DisplayFormat.FormatString = "#,##0.000000"
        Me.colDP1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDP1.FieldName = "DP1"
        Me.colDP1.Name = "colDP1"
        Me.colDP1.Visible = True
        Me.colDP1.Width = 43
        '
        'colDP2
        '
        Me.colDP2.Caption = "ก.พ."
        Me.colDP2.DisplayFormat.FormatString = "#,##0.000000"
        Me.colDP2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDP2.FieldName = "DP2"
        Me.colDP2.Name = "colDP2"
        Me.colDP2.Visible = True
        Me.colDP2.Width = 43
        '
        'colDP3
        '
        Me.colDP3.Caption = "มี.ค."
        Me.colDP3.DisplayFormat.FormatString = "#,##0.000000"
        Me.colDP3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDP3.FieldName = "DP3"
        Me.colDP3.Name = "colDP3"
        Me.colDP3.Visible = True
        Me.colDP3.Width = 43
        '
        'colDP4
        '
        Me.colDP4.Caption = "เม.ย."
        Me.colDP4.DisplayFormat.FormatString = "#,##0.000000"
        Me.colDP4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDP4.FieldName = "DP4"
        Me.colDP4.Name = "colDP4"
        Me.colDP4.Visible = True
        Me.colDP4.Width = 45
        '
        'colDP5
        '
        Me.colDP5.Caption = "พ.ค."
        Me.colDP5.DisplayFormat.FormatString = "#,##0.000000"
        Me.colDP5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDP5.FieldName = "DP5"
        Me.colDP5.Name = "colDP5"
        Me.colDP5.Visible = True
        Me.colDP5.Width = 49
        '
        'colDP6
        '
        Me.colDP6.Caption = "มิ.ย."
        Me.colDP6.DisplayFormat.FormatString = "#,##0.000000"
        Me.colDP6.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDP6.FieldName = "DP6"
        Me.colDP6.Name = "colDP6"
        Me.colDP6.Visible = True
        Me.colDP6.Width = 43
        '
        'colDP7
        '
        Me.colDP7.Caption = "ก.ค."
        Me.colDP7.DisplayFormat.FormatString = "#,##0.000000"
        Me.colDP7.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDP7.FieldName = "DP7"
        Me.colDP7.Name = "colDP7"
        Me.colDP7.Visible = True
        Me.colDP7.Width = 43
        '
        'colDP8
        '
        Me.colDP8.Caption = "ส.ค."
        Me.colDP8.DisplayFormat.FormatString = "#,##0.000000"
        Me.colDP8.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDP8.FieldName = "DP8"
        Me.colDP8.Name = "colDP8"
        Me.colDP8.Visible = True
        Me.colDP8.Width = 43
        '
        'colDP9
        '
        Me.colDP9.Caption = "ก.ย."
        Me.colDP9.DisplayFormat.FormatString = "#,##0.000000"
        Me.colDP9.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDP9.FieldName = "DP9"
        Me.colDP9.Name = "colDP9"
        Me.colDP9.Visible = True
        Me.colDP9.Width = 43
        '
        'colDP10
        '
        Me.colDP10.Caption = "ต.ค."
        Me.colDP10.DisplayFormat.FormatString = "#,##0.000000"
        Me.colDP10.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDP10.FieldName = "DP10"
        Me.colDP10.Name = "colDP10"
        Me.colDP10.Visible = True
        Me.colDP10.Width = 43
        '
        'colDP11
        '
        Me.colDP11.Caption = "พ.ย."
        Me.colDP11.DisplayFormat.FormatString = "#,##0.000000"
        Me.colDP11.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDP11.FieldName = "DP11"
        Me.colDP11.Name = "colDP11"
        Me.colDP11.Visible = True
        Me.colDP11.Width = 43
        '
        'colDP12
        '
        Me.colDP12.Caption = "ธ.ค."
        Me.colDP12.DisplayFormat.FormatString = "#,##0.000000"
        Me.colDP12.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDP12.FieldName = "DP12"
        Me.colDP12.Name = "colDP12"
        Me.colDP12.Visible = True
        Me.colDP12.Width = 43
        '
        'colAC_DEPRE
        '
        Me.colAC_DEPRE.Caption = "ค่าเสื่อมรวม"
        Me.colAC_DEPRE.DisplayFormat.FormatString = "#,##0.00"
        Me.colAC_DEPRE.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAC_DEPRE.FieldName = "AC_DEPRE"
        Me.colAC_DEPRE.Name = "colAC_DEPRE"
        Me.colAC_DEPRE.OptionsColumn.AllowEdit = False
        Me.colAC_DEPRE.Visible = True
        '
        'TextEdit14
        '
        Me.TextEdit14.EditValue = "ราคา"
        Me.TextEdit14.Enabled = False
        Me.TextEdit14.Location = New System.Drawing.Point(708, 78)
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
        Me.TextEdit14.Size = New System.Drawing.Size(112, 22)
        Me.TextEdit14.TabIndex = 26
        Me.TextEdit14.Visible = False
        '
        'TbxPrice
        '
        Me.TbxPrice.EnterMoveNextControl = True
        Me.TbxPrice.Location = New System.Drawing.Point(708, 99)
        Me.TbxPrice.Name = "TbxPrice"
        Me.TbxPrice.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxPrice.Properties.Appearance.Options.UseFont = True
        Me.TbxPrice.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxPrice.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxPrice.Properties.Mask.EditMask = "f"
        Me.TbxPrice.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxPrice.Size = New System.Drawing.Size(112, 22)
        Me.TbxPrice.TabIndex = 25
        Me.TbxPrice.Visible = False
        '
        'TextEdit8
        '
        Me.TextEdit8.EditValue = "รายการ"
        Me.TextEdit8.Enabled = False
        Me.TextEdit8.Location = New System.Drawing.Point(288, 78)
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
        Me.TextEdit8.Size = New System.Drawing.Size(258, 22)
        Me.TextEdit8.TabIndex = 24
        Me.TextEdit8.Visible = False
        '
        'TbxDesc
        '
        Me.TbxDesc.EnterMoveNextControl = True
        Me.TbxDesc.Location = New System.Drawing.Point(288, 99)
        Me.TbxDesc.Name = "TbxDesc"
        Me.TbxDesc.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxDesc.Properties.Appearance.Options.UseFont = True
        Me.TbxDesc.Size = New System.Drawing.Size(258, 22)
        Me.TbxDesc.TabIndex = 23
        Me.TbxDesc.Visible = False
        '
        'TextEdit4
        '
        Me.TextEdit4.EditValue = "A/C Code"
        Me.TextEdit4.Enabled = False
        Me.TextEdit4.Location = New System.Drawing.Point(2, 78)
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
        Me.TextEdit4.Size = New System.Drawing.Size(85, 22)
        Me.TextEdit4.TabIndex = 22
        Me.TextEdit4.Visible = False
        '
        'TextEdit1
        '
        Me.TextEdit1.EnterMoveNextControl = True
        Me.TextEdit1.Location = New System.Drawing.Point(2, 99)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit1.Properties.Appearance.Options.UseFont = True
        Me.TextEdit1.Size = New System.Drawing.Size(85, 22)
        Me.TextEdit1.TabIndex = 21
        Me.TextEdit1.Visible = False
        '
        'TextEdit3
        '
        Me.TextEdit3.EditValue = "รหัสทรัพย์สินบริษัท"
        Me.TextEdit3.Enabled = False
        Me.TextEdit3.Location = New System.Drawing.Point(85, 78)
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
        Me.TextEdit3.Size = New System.Drawing.Size(205, 22)
        Me.TextEdit3.TabIndex = 20
        Me.TextEdit3.Visible = False
        '
        'TbxAssetCode
        '
        Me.TbxAssetCode.EnterMoveNextControl = True
        Me.TbxAssetCode.Location = New System.Drawing.Point(85, 99)
        Me.TbxAssetCode.Name = "TbxAssetCode"
        Me.TbxAssetCode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxAssetCode.Properties.Appearance.Options.UseFont = True
        Me.TbxAssetCode.Size = New System.Drawing.Size(205, 22)
        Me.TbxAssetCode.TabIndex = 19
        Me.TbxAssetCode.Visible = False
        '
        'tbxRATE
        '
        Me.tbxRATE.Enabled = False
        Me.tbxRATE.EnterMoveNextControl = True
        Me.tbxRATE.Location = New System.Drawing.Point(545, 99)
        Me.tbxRATE.Name = "tbxRATE"
        Me.tbxRATE.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbxRATE.Properties.Appearance.Options.UseFont = True
        Me.tbxRATE.Size = New System.Drawing.Size(53, 22)
        Me.tbxRATE.TabIndex = 58
        Me.tbxRATE.Visible = False
        '
        'TextEdit5
        '
        Me.TextEdit5.EditValue = "เรท"
        Me.TextEdit5.Enabled = False
        Me.TextEdit5.Location = New System.Drawing.Point(545, 78)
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
        Me.TextEdit5.Size = New System.Drawing.Size(53, 22)
        Me.TextEdit5.TabIndex = 57
        Me.TextEdit5.Visible = False
        '
        'TextEdit2
        '
        Me.TextEdit2.EditValue = "สถานะ"
        Me.TextEdit2.Enabled = False
        Me.TextEdit2.Location = New System.Drawing.Point(597, 78)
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
        Me.TextEdit2.Size = New System.Drawing.Size(112, 22)
        Me.TextEdit2.TabIndex = 60
        Me.TextEdit2.Visible = False
        '
        'TbxStatus
        '
        Me.TbxStatus.EnterMoveNextControl = True
        Me.TbxStatus.Location = New System.Drawing.Point(597, 99)
        Me.TbxStatus.Name = "TbxStatus"
        Me.TbxStatus.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxStatus.Properties.Appearance.Options.UseFont = True
        Me.TbxStatus.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxStatus.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxStatus.Properties.Mask.EditMask = "f"
        Me.TbxStatus.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxStatus.Size = New System.Drawing.Size(112, 22)
        Me.TbxStatus.TabIndex = 59
        Me.TbxStatus.Visible = False
        '
        'TextEdit6
        '
        Me.TextEdit6.EditValue = "ปีค่าเสื่อม"
        Me.TextEdit6.Enabled = False
        Me.TextEdit6.Location = New System.Drawing.Point(2, 122)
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
        Me.TextEdit6.Size = New System.Drawing.Size(85, 22)
        Me.TextEdit6.TabIndex = 62
        Me.TextEdit6.Visible = False
        '
        'TbxDepreYear
        '
        Me.TbxDepreYear.EnterMoveNextControl = True
        Me.TbxDepreYear.Location = New System.Drawing.Point(2, 143)
        Me.TbxDepreYear.Name = "TbxDepreYear"
        Me.TbxDepreYear.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxDepreYear.Properties.Appearance.Options.UseFont = True
        Me.TbxDepreYear.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxDepreYear.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxDepreYear.Properties.Mask.EditMask = "f"
        Me.TbxDepreYear.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxDepreYear.Size = New System.Drawing.Size(85, 22)
        Me.TbxDepreYear.TabIndex = 61
        Me.TbxDepreYear.Visible = False
        '
        'TextEdit7
        '
        Me.TextEdit7.EditValue = "ม.ค."
        Me.TextEdit7.Enabled = False
        Me.TextEdit7.Location = New System.Drawing.Point(85, 122)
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
        Me.TextEdit7.Size = New System.Drawing.Size(71, 22)
        Me.TextEdit7.TabIndex = 64
        Me.TextEdit7.Visible = False
        '
        'TbxJan
        '
        Me.TbxJan.EnterMoveNextControl = True
        Me.TbxJan.Location = New System.Drawing.Point(85, 143)
        Me.TbxJan.Name = "TbxJan"
        Me.TbxJan.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxJan.Properties.Appearance.Options.UseFont = True
        Me.TbxJan.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxJan.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxJan.Properties.Mask.EditMask = "f"
        Me.TbxJan.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxJan.Size = New System.Drawing.Size(71, 22)
        Me.TbxJan.TabIndex = 63
        Me.TbxJan.Visible = False
        '
        'TextEdit9
        '
        Me.TextEdit9.EditValue = "ก.พ."
        Me.TextEdit9.Enabled = False
        Me.TextEdit9.Location = New System.Drawing.Point(155, 122)
        Me.TextEdit9.Name = "TextEdit9"
        Me.TextEdit9.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit9.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit9.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit9.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit9.Properties.Appearance.Options.UseFont = True
        Me.TextEdit9.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit9.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit9.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit9.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit9.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit9.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit9.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit9.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit9.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit9.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit9.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit9.Size = New System.Drawing.Size(71, 22)
        Me.TextEdit9.TabIndex = 66
        Me.TextEdit9.Visible = False
        '
        'TbxFeb
        '
        Me.TbxFeb.EnterMoveNextControl = True
        Me.TbxFeb.Location = New System.Drawing.Point(155, 143)
        Me.TbxFeb.Name = "TbxFeb"
        Me.TbxFeb.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxFeb.Properties.Appearance.Options.UseFont = True
        Me.TbxFeb.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxFeb.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxFeb.Properties.Mask.EditMask = "f"
        Me.TbxFeb.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxFeb.Size = New System.Drawing.Size(71, 22)
        Me.TbxFeb.TabIndex = 65
        Me.TbxFeb.Visible = False
        '
        'TextEdit11
        '
        Me.TextEdit11.EditValue = "เม.ย."
        Me.TextEdit11.Enabled = False
        Me.TextEdit11.Location = New System.Drawing.Point(294, 122)
        Me.TextEdit11.Name = "TextEdit11"
        Me.TextEdit11.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit11.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit11.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit11.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit11.Properties.Appearance.Options.UseFont = True
        Me.TextEdit11.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit11.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit11.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit11.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit11.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit11.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit11.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit11.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit11.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit11.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit11.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit11.Size = New System.Drawing.Size(71, 22)
        Me.TextEdit11.TabIndex = 70
        Me.TextEdit11.Visible = False
        '
        'TbxApr
        '
        Me.TbxApr.EnterMoveNextControl = True
        Me.TbxApr.Location = New System.Drawing.Point(294, 143)
        Me.TbxApr.Name = "TbxApr"
        Me.TbxApr.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxApr.Properties.Appearance.Options.UseFont = True
        Me.TbxApr.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxApr.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxApr.Properties.Mask.EditMask = "f"
        Me.TbxApr.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxApr.Size = New System.Drawing.Size(71, 22)
        Me.TbxApr.TabIndex = 69
        Me.TbxApr.Visible = False
        '
        'TextEdit13
        '
        Me.TextEdit13.EditValue = "มี.ค."
        Me.TextEdit13.Enabled = False
        Me.TextEdit13.Location = New System.Drawing.Point(224, 122)
        Me.TextEdit13.Name = "TextEdit13"
        Me.TextEdit13.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit13.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit13.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit13.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit13.Properties.Appearance.Options.UseFont = True
        Me.TextEdit13.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit13.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit13.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit13.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit13.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit13.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit13.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit13.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit13.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit13.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit13.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit13.Size = New System.Drawing.Size(71, 22)
        Me.TextEdit13.TabIndex = 68
        Me.TextEdit13.Visible = False
        '
        'TbxMar
        '
        Me.TbxMar.EnterMoveNextControl = True
        Me.TbxMar.Location = New System.Drawing.Point(224, 143)
        Me.TbxMar.Name = "TbxMar"
        Me.TbxMar.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxMar.Properties.Appearance.Options.UseFont = True
        Me.TbxMar.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxMar.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxMar.Properties.Mask.EditMask = "f"
        Me.TbxMar.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxMar.Size = New System.Drawing.Size(71, 22)
        Me.TbxMar.TabIndex = 67
        Me.TbxMar.Visible = False
        '
        'TextEdit16
        '
        Me.TextEdit16.EditValue = "ส.ค."
        Me.TextEdit16.Enabled = False
        Me.TextEdit16.Location = New System.Drawing.Point(574, 122)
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
        Me.TextEdit16.Size = New System.Drawing.Size(71, 22)
        Me.TextEdit16.TabIndex = 78
        Me.TextEdit16.Visible = False
        '
        'TbxAug
        '
        Me.TbxAug.EnterMoveNextControl = True
        Me.TbxAug.Location = New System.Drawing.Point(574, 143)
        Me.TbxAug.Name = "TbxAug"
        Me.TbxAug.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxAug.Properties.Appearance.Options.UseFont = True
        Me.TbxAug.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxAug.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxAug.Properties.Mask.EditMask = "f"
        Me.TbxAug.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxAug.Size = New System.Drawing.Size(71, 22)
        Me.TbxAug.TabIndex = 77
        Me.TbxAug.Visible = False
        '
        'TextEdit18
        '
        Me.TextEdit18.EditValue = "ก.ค."
        Me.TextEdit18.Enabled = False
        Me.TextEdit18.Location = New System.Drawing.Point(504, 122)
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
        Me.TextEdit18.Size = New System.Drawing.Size(71, 22)
        Me.TextEdit18.TabIndex = 76
        Me.TextEdit18.Visible = False
        '
        'TbxJul
        '
        Me.TbxJul.EnterMoveNextControl = True
        Me.TbxJul.Location = New System.Drawing.Point(504, 143)
        Me.TbxJul.Name = "TbxJul"
        Me.TbxJul.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxJul.Properties.Appearance.Options.UseFont = True
        Me.TbxJul.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxJul.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxJul.Properties.Mask.EditMask = "f"
        Me.TbxJul.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxJul.Size = New System.Drawing.Size(71, 22)
        Me.TbxJul.TabIndex = 75
        Me.TbxJul.Visible = False
        '
        'TextEdit20
        '
        Me.TextEdit20.EditValue = "มิ.ย."
        Me.TextEdit20.Enabled = False
        Me.TextEdit20.Location = New System.Drawing.Point(434, 122)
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
        Me.TextEdit20.Size = New System.Drawing.Size(71, 22)
        Me.TextEdit20.TabIndex = 74
        Me.TextEdit20.Visible = False
        '
        'TbxJun
        '
        Me.TbxJun.EnterMoveNextControl = True
        Me.TbxJun.Location = New System.Drawing.Point(434, 143)
        Me.TbxJun.Name = "TbxJun"
        Me.TbxJun.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxJun.Properties.Appearance.Options.UseFont = True
        Me.TbxJun.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxJun.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxJun.Properties.Mask.EditMask = "f"
        Me.TbxJun.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxJun.Size = New System.Drawing.Size(71, 22)
        Me.TbxJun.TabIndex = 73
        Me.TbxJun.Visible = False
        '
        'TextEdit22
        '
        Me.TextEdit22.EditValue = "พ.ค."
        Me.TextEdit22.Enabled = False
        Me.TextEdit22.Location = New System.Drawing.Point(364, 122)
        Me.TextEdit22.Name = "TextEdit22"
        Me.TextEdit22.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit22.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit22.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit22.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit22.Properties.Appearance.Options.UseFont = True
        Me.TextEdit22.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit22.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit22.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit22.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit22.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit22.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit22.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit22.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit22.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit22.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit22.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit22.Size = New System.Drawing.Size(71, 22)
        Me.TextEdit22.TabIndex = 72
        Me.TextEdit22.Visible = False
        '
        'TbxMay
        '
        Me.TbxMay.EnterMoveNextControl = True
        Me.TbxMay.Location = New System.Drawing.Point(364, 143)
        Me.TbxMay.Name = "TbxMay"
        Me.TbxMay.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxMay.Properties.Appearance.Options.UseFont = True
        Me.TbxMay.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxMay.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxMay.Properties.Mask.EditMask = "f"
        Me.TbxMay.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxMay.Size = New System.Drawing.Size(71, 22)
        Me.TbxMay.TabIndex = 71
        Me.TbxMay.Visible = False
        '
        'TextEdit24
        '
        Me.TextEdit24.EditValue = "ธ.ค."
        Me.TextEdit24.Enabled = False
        Me.TextEdit24.Location = New System.Drawing.Point(854, 122)
        Me.TextEdit24.Name = "TextEdit24"
        Me.TextEdit24.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit24.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit24.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit24.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit24.Properties.Appearance.Options.UseFont = True
        Me.TextEdit24.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit24.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit24.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit24.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit24.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit24.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit24.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit24.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit24.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit24.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit24.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit24.Size = New System.Drawing.Size(71, 22)
        Me.TextEdit24.TabIndex = 86
        Me.TextEdit24.Visible = False
        '
        'TbxDec
        '
        Me.TbxDec.EnterMoveNextControl = True
        Me.TbxDec.Location = New System.Drawing.Point(854, 143)
        Me.TbxDec.Name = "TbxDec"
        Me.TbxDec.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxDec.Properties.Appearance.Options.UseFont = True
        Me.TbxDec.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxDec.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxDec.Properties.Mask.EditMask = "f"
        Me.TbxDec.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxDec.Size = New System.Drawing.Size(71, 22)
        Me.TbxDec.TabIndex = 85
        Me.TbxDec.Visible = False
        '
        'TextEdit26
        '
        Me.TextEdit26.EditValue = "พ.ย."
        Me.TextEdit26.Enabled = False
        Me.TextEdit26.Location = New System.Drawing.Point(784, 122)
        Me.TextEdit26.Name = "TextEdit26"
        Me.TextEdit26.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit26.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit26.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit26.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit26.Properties.Appearance.Options.UseFont = True
        Me.TextEdit26.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit26.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit26.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit26.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit26.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit26.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit26.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit26.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit26.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit26.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit26.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit26.Size = New System.Drawing.Size(71, 22)
        Me.TextEdit26.TabIndex = 84
        Me.TextEdit26.Visible = False
        '
        'TbxNov
        '
        Me.TbxNov.EnterMoveNextControl = True
        Me.TbxNov.Location = New System.Drawing.Point(784, 143)
        Me.TbxNov.Name = "TbxNov"
        Me.TbxNov.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxNov.Properties.Appearance.Options.UseFont = True
        Me.TbxNov.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxNov.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxNov.Properties.Mask.EditMask = "f"
        Me.TbxNov.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxNov.Size = New System.Drawing.Size(71, 22)
        Me.TbxNov.TabIndex = 83
        Me.TbxNov.Visible = False
        '
        'TextEdit28
        '
        Me.TextEdit28.EditValue = "ต.ค."
        Me.TextEdit28.Enabled = False
        Me.TextEdit28.Location = New System.Drawing.Point(714, 122)
        Me.TextEdit28.Name = "TextEdit28"
        Me.TextEdit28.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit28.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit28.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit28.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit28.Properties.Appearance.Options.UseFont = True
        Me.TextEdit28.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit28.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit28.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit28.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit28.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit28.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit28.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit28.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit28.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit28.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit28.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit28.Size = New System.Drawing.Size(71, 22)
        Me.TextEdit28.TabIndex = 82
        Me.TextEdit28.Visible = False
        '
        'TbxOct
        '
        Me.TbxOct.EnterMoveNextControl = True
        Me.TbxOct.Location = New System.Drawing.Point(714, 143)
        Me.TbxOct.Name = "TbxOct"
        Me.TbxOct.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxOct.Properties.Appearance.Options.UseFont = True
        Me.TbxOct.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxOct.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxOct.Properties.Mask.EditMask = "f"
        Me.TbxOct.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxOct.Size = New System.Drawing.Size(71, 22)
        Me.TbxOct.TabIndex = 81
        Me.TbxOct.Visible = False
        '
        'TextEdit30
        '
        Me.TextEdit30.EditValue = "ก.ย."
        Me.TextEdit30.Enabled = False
        Me.TextEdit30.Location = New System.Drawing.Point(644, 122)
        Me.TextEdit30.Name = "TextEdit30"
        Me.TextEdit30.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit30.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit30.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit30.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit30.Properties.Appearance.Options.UseFont = True
        Me.TextEdit30.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit30.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit30.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit30.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit30.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit30.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit30.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit30.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit30.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit30.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit30.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit30.Size = New System.Drawing.Size(71, 22)
        Me.TextEdit30.TabIndex = 80
        Me.TextEdit30.Visible = False
        '
        'TbxSep
        '
        Me.TbxSep.EnterMoveNextControl = True
        Me.TbxSep.Location = New System.Drawing.Point(644, 143)
        Me.TbxSep.Name = "TbxSep"
        Me.TbxSep.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxSep.Properties.Appearance.Options.UseFont = True
        Me.TbxSep.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxSep.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxSep.Properties.Mask.EditMask = "f"
        Me.TbxSep.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxSep.Size = New System.Drawing.Size(71, 22)
        Me.TbxSep.TabIndex = 79
        Me.TbxSep.Visible = False
        '
        'TextEdit32
        '
        Me.TextEdit32.EditValue = "ค่าเสื่อมรวม"
        Me.TextEdit32.Enabled = False
        Me.TextEdit32.Location = New System.Drawing.Point(924, 122)
        Me.TextEdit32.Name = "TextEdit32"
        Me.TextEdit32.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit32.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit32.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit32.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit32.Properties.Appearance.Options.UseFont = True
        Me.TextEdit32.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit32.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit32.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit32.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit32.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit32.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit32.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit32.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit32.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit32.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit32.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit32.Size = New System.Drawing.Size(92, 22)
        Me.TextEdit32.TabIndex = 88
        Me.TextEdit32.Visible = False
        '
        'TbxAc_depre
        '
        Me.TbxAc_depre.EnterMoveNextControl = True
        Me.TbxAc_depre.Location = New System.Drawing.Point(924, 143)
        Me.TbxAc_depre.Name = "TbxAc_depre"
        Me.TbxAc_depre.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxAc_depre.Properties.Appearance.Options.UseFont = True
        Me.TbxAc_depre.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxAc_depre.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxAc_depre.Properties.Mask.EditMask = "f"
        Me.TbxAc_depre.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxAc_depre.Size = New System.Drawing.Size(92, 22)
        Me.TbxAc_depre.TabIndex = 87
        Me.TbxAc_depre.Visible = False
        '
        'TextEdit10
        '
        Me.TextEdit10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextEdit10.EditValue = "ราคารวม"
        Me.TextEdit10.Enabled = False
        Me.TextEdit10.Location = New System.Drawing.Point(393, 627)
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
        Me.TextEdit10.Size = New System.Drawing.Size(112, 22)
        Me.TextEdit10.TabIndex = 1
        '
        'TbxTotalPrice
        '
        Me.TbxTotalPrice.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TbxTotalPrice.EnterMoveNextControl = True
        Me.TbxTotalPrice.Location = New System.Drawing.Point(505, 627)
        Me.TbxTotalPrice.Name = "TbxTotalPrice"
        Me.TbxTotalPrice.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxTotalPrice.Properties.Appearance.Options.UseFont = True
        Me.TbxTotalPrice.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxTotalPrice.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxTotalPrice.Properties.Mask.EditMask = "f"
        Me.TbxTotalPrice.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxTotalPrice.Size = New System.Drawing.Size(112, 22)
        Me.TbxTotalPrice.TabIndex = 2
        '
        'TextEdit12
        '
        Me.TextEdit12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextEdit12.EditValue = "ค่าเสื่อมรวม"
        Me.TextEdit12.Enabled = False
        Me.TextEdit12.Location = New System.Drawing.Point(657, 627)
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
        Me.TextEdit12.Size = New System.Drawing.Size(112, 22)
        Me.TextEdit12.TabIndex = 3
        '
        'TbxTotalDepre
        '
        Me.TbxTotalDepre.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TbxTotalDepre.EnterMoveNextControl = True
        Me.TbxTotalDepre.Location = New System.Drawing.Point(770, 627)
        Me.TbxTotalDepre.Name = "TbxTotalDepre"
        Me.TbxTotalDepre.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxTotalDepre.Properties.Appearance.Options.UseFont = True
        Me.TbxTotalDepre.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxTotalDepre.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxTotalDepre.Properties.Mask.EditMask = "f"
        Me.TbxTotalDepre.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxTotalDepre.Size = New System.Drawing.Size(112, 22)
        Me.TbxTotalDepre.TabIndex = 4
        '
        'AS08
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 666)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.TextEdit12)
        Me.Controls.Add(Me.TextEdit10)
        Me.Controls.Add(Me.TbxTotalDepre)
        Me.Controls.Add(Me.TbxTotalPrice)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.TextEdit32)
        Me.Controls.Add(Me.TbxAc_depre)
        Me.Controls.Add(Me.TextEdit24)
        Me.Controls.Add(Me.TbxDec)
        Me.Controls.Add(Me.TextEdit26)
        Me.Controls.Add(Me.TbxNov)
        Me.Controls.Add(Me.TextEdit28)
        Me.Controls.Add(Me.TbxOct)
        Me.Controls.Add(Me.TextEdit30)
        Me.Controls.Add(Me.TbxSep)
        Me.Controls.Add(Me.TextEdit16)
        Me.Controls.Add(Me.TbxAug)
        Me.Controls.Add(Me.TextEdit18)
        Me.Controls.Add(Me.TbxJul)
        Me.Controls.Add(Me.TextEdit20)
        Me.Controls.Add(Me.TbxJun)
        Me.Controls.Add(Me.TextEdit22)
        Me.Controls.Add(Me.TbxMay)
        Me.Controls.Add(Me.TextEdit11)
        Me.Controls.Add(Me.TbxApr)
        Me.Controls.Add(Me.TextEdit13)
        Me.Controls.Add(Me.TbxMar)
        Me.Controls.Add(Me.TextEdit9)
        Me.Controls.Add(Me.TbxFeb)
        Me.Controls.Add(Me.TextEdit7)
        Me.Controls.Add(Me.TbxJan)
        Me.Controls.Add(Me.TextEdit6)
        Me.Controls.Add(Me.TbxDepreYear)
        Me.Controls.Add(Me.TextEdit2)
        Me.Controls.Add(Me.TbxStatus)
        Me.Controls.Add(Me.tbxRATE)
        Me.Controls.Add(Me.TextEdit5)
        Me.Controls.Add(Me.TextEdit14)
        Me.Controls.Add(Me.TbxPrice)
        Me.Controls.Add(Me.TextEdit8)
        Me.Controls.Add(Me.TbxDesc)
        Me.Controls.Add(Me.TextEdit4)
        Me.Controls.Add(Me.TextEdit1)
        Me.Controls.Add(Me.TextEdit3)
        Me.Controls.Add(Me.TbxAssetCode)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "AS08"
        Me.Text = "AS08"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.tbxAccode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdvBandedGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit14.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPrice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDesc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxAssetCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxRATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDepreYear.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxJan.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxFeb.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxApr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit13.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit16.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxAug.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit18.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxJul.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit20.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxJun.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit22.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxMay.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit24.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDec.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit26.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxNov.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit28.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxOct.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit30.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxSep.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit32.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxAc_depre.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTotalPrice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTotalDepre.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
