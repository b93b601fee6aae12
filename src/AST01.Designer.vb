<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AST01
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
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.btnClear = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.DataSet1 = New System.Data.DataSet()
        Me.DataTable1 = New System.Data.DataTable()
        Me.DataColumn1 = New System.Data.DataColumn()
        Me.DataColumn2 = New System.Data.DataColumn()
        Me.DataColumn3 = New System.Data.DataColumn()
        Me.DataColumn4 = New System.Data.DataColumn()
        Me.DataColumn5 = New System.Data.DataColumn()
        Me.DataColumn6 = New System.Data.DataColumn()
        Me.DataColumn7 = New System.Data.DataColumn()
        Me.DataColumn8 = New System.Data.DataColumn()
        Me.DataColumn9 = New System.Data.DataColumn()
        Me.DataColumn10 = New System.Data.DataColumn()
        Me.DataColumn11 = New System.Data.DataColumn()
        Me.DataColumn12 = New System.Data.DataColumn()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colASSET_CODE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDEPARTMENT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSTATUS = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCHECKER = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colASSET_GROUP_DESC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQTY = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPRICE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBUY_DATE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLIFE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEXPIRE_DATE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ResFlag = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.BtnGetData = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnLoadXML = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.TbeBrowse = New DevExpress.XtraEditors.ButtonEdit()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.TbxInputDate = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.SqlConn = New System.Data.SqlClient.SqlConnection()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResFlag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.TbeBrowse.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.TbxInputDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.LabelControl11)
        Me.PanelControl1.Controls.Add(Me.LabelControl9)
        Me.PanelControl1.Controls.Add(Me.btnClear)
        Me.PanelControl1.Controls.Add(Me.btnSave)
        Me.PanelControl1.Controls.Add(Me.GridControl1)
        Me.PanelControl1.Controls.Add(Me.PanelControl3)
        Me.PanelControl1.Controls.Add(Me.PanelControl2)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 78)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(903, 542)
        Me.PanelControl1.TabIndex = 5
        Me.PanelControl1.Text = "PanelControl1"
        '
        'LabelControl11
        '
        Me.LabelControl11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl11.Appearance.Options.UseForeColor = True
        Me.LabelControl11.Location = New System.Drawing.Point(10, 517)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(155, 13)
        Me.LabelControl11.TabIndex = 7
        Me.LabelControl11.Text = "DUT = Asset นี้ซ้ำกันภายในตาราง"
        '
        'LabelControl9
        '
        Me.LabelControl9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl9.Appearance.Options.UseForeColor = True
        Me.LabelControl9.Location = New System.Drawing.Point(10, 498)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(211, 13)
        Me.LabelControl9.TabIndex = 6
        Me.LabelControl9.Text = "DUP = Asset นี้ทำการกรอก Check Asset แล้ว"
        '
        'btnClear
        '
        Me.btnClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear.Appearance.Options.UseFont = True
        Me.btnClear.Location = New System.Drawing.Point(785, 498)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(113, 39)
        Me.btnClear.TabIndex = 4
        Me.btnClear.Text = "CLEAR"
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Appearance.Options.UseFont = True
        Me.btnSave.Location = New System.Drawing.Point(673, 498)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(106, 39)
        Me.btnSave.TabIndex = 3
        Me.btnSave.Text = "SAVE"
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataMember = "SOLDEVO"
        Me.GridControl1.DataSource = Me.DataSet1
        '
        '
        '
        Me.GridControl1.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.First.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.Last.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.Next.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.NextPage.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.Prev.Visible = False
        Me.GridControl1.EmbeddedNavigator.Buttons.PrevPage.Visible = False
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(5, 106)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ResFlag})
        Me.GridControl1.Size = New System.Drawing.Size(893, 386)
        Me.GridControl1.TabIndex = 2
        Me.GridControl1.UseEmbeddedNavigator = True
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "NewDataSet"
        Me.DataSet1.Tables.AddRange(New System.Data.DataTable() {Me.DataTable1})
        '
        'DataTable1
        '
        Me.DataTable1.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.DataColumn11, Me.DataColumn12})
        Me.DataTable1.TableName = "SOLDEVO"
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "ASSET_CODE"
        '
        'DataColumn2
        '
        Me.DataColumn2.ColumnName = "DEPARTMENT"
        '
        'DataColumn3
        '
        Me.DataColumn3.ColumnName = "CHECK_STATUS"
        '
        'DataColumn4
        '
        Me.DataColumn4.ColumnName = "CHECKER"
        '
        'DataColumn5
        '
        Me.DataColumn5.ColumnName = "INPUT_DATE"
        '
        'DataColumn6
        '
        Me.DataColumn6.ColumnName = "ASSET_GROUP_DESC"
        '
        'DataColumn7
        '
        Me.DataColumn7.ColumnName = "QTY"
        '
        'DataColumn8
        '
        Me.DataColumn8.ColumnName = "PRICE"
        '
        'DataColumn9
        '
        Me.DataColumn9.ColumnName = "BUY_DATE"
        '
        'DataColumn10
        '
        Me.DataColumn10.ColumnName = "LIFE"
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "EXPIRE_DATE"
        '
        'DataColumn12
        '
        Me.DataColumn12.ColumnName = "STATUS"
        '
        'GridView1
        '
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView1.Appearance.HeaderPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colASSET_CODE, Me.colDEPARTMENT, Me.colSTATUS, Me.colCHECKER, Me.colASSET_GROUP_DESC, Me.colQTY, Me.colPRICE, Me.colBUY_DATE, Me.colLIFE, Me.colEXPIRE_DATE})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsCustomization.AllowColumnMoving = False
        Me.GridView1.OptionsCustomization.AllowFilter = False
        Me.GridView1.OptionsCustomization.AllowGroup = False
        Me.GridView1.OptionsView.ShowDetailButtons = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.OptionsView.ShowIndicator = False
        '
        'colASSET_CODE
        '
        Me.colASSET_CODE.Caption = "Asset Code"
        Me.colASSET_CODE.FieldName = "ASSET_CODE"
        Me.colASSET_CODE.Name = "colASSET_CODE"
        Me.colASSET_CODE.Visible = True
        Me.colASSET_CODE.VisibleIndex = 1
        Me.colASSET_CODE.Width = 131
        '
        'colDEPARTMENT
        '
        Me.colDEPARTMENT.Caption = "Found on Department"
        Me.colDEPARTMENT.CustomizationCaption = "Found on Department"
        Me.colDEPARTMENT.FieldName = "DEPARTMENT"
        Me.colDEPARTMENT.Name = "colDEPARTMENT"
        Me.colDEPARTMENT.Visible = True
        Me.colDEPARTMENT.VisibleIndex = 2
        Me.colDEPARTMENT.Width = 140
        '
        'colSTATUS
        '
        Me.colSTATUS.AppearanceCell.BackColor = System.Drawing.Color.Ivory
        Me.colSTATUS.AppearanceCell.Options.UseBackColor = True
        Me.colSTATUS.Caption = "Check Status"
        Me.colSTATUS.FieldName = "CHECK_STATUS"
        Me.colSTATUS.Name = "colSTATUS"
        Me.colSTATUS.Visible = True
        Me.colSTATUS.VisibleIndex = 0
        Me.colSTATUS.Width = 84
        '
        'colCHECKER
        '
        Me.colCHECKER.Caption = "Checker"
        Me.colCHECKER.FieldName = "CHECKER"
        Me.colCHECKER.Name = "colCHECKER"
        Me.colCHECKER.Visible = True
        Me.colCHECKER.VisibleIndex = 3
        Me.colCHECKER.Width = 66
        '
        'colASSET_GROUP_DESC
        '
        Me.colASSET_GROUP_DESC.Caption = "Description"
        Me.colASSET_GROUP_DESC.FieldName = "ASSET_GROUP_DESC"
        Me.colASSET_GROUP_DESC.Name = "colASSET_GROUP_DESC"
        Me.colASSET_GROUP_DESC.OptionsColumn.AllowEdit = False
        Me.colASSET_GROUP_DESC.OptionsColumn.AllowFocus = False
        Me.colASSET_GROUP_DESC.Visible = True
        Me.colASSET_GROUP_DESC.VisibleIndex = 4
        Me.colASSET_GROUP_DESC.Width = 146
        '
        'colQTY
        '
        Me.colQTY.Caption = "Qty"
        Me.colQTY.FieldName = "QTY"
        Me.colQTY.Name = "colQTY"
        Me.colQTY.OptionsColumn.AllowEdit = False
        Me.colQTY.OptionsColumn.AllowFocus = False
        Me.colQTY.Visible = True
        Me.colQTY.VisibleIndex = 5
        Me.colQTY.Width = 52
        '
        'colPRICE
        '
        Me.colPRICE.Caption = "Price"
        Me.colPRICE.FieldName = "PRICE"
        Me.colPRICE.Name = "colPRICE"
        Me.colPRICE.OptionsColumn.AllowEdit = False
        Me.colPRICE.OptionsColumn.AllowFocus = False
        Me.colPRICE.Visible = True
        Me.colPRICE.VisibleIndex = 6
        Me.colPRICE.Width = 58
        '
        'colBUY_DATE
        '
        Me.colBUY_DATE.Caption = "Buy Date"
        Me.colBUY_DATE.FieldName = "BUY_DATE"
        Me.colBUY_DATE.Name = "colBUY_DATE"
        Me.colBUY_DATE.OptionsColumn.AllowEdit = False
        Me.colBUY_DATE.OptionsColumn.AllowFocus = False
        Me.colBUY_DATE.Visible = True
        Me.colBUY_DATE.VisibleIndex = 7
        Me.colBUY_DATE.Width = 67
        '
        'colLIFE
        '
        Me.colLIFE.Caption = "Life"
        Me.colLIFE.FieldName = "LIFE"
        Me.colLIFE.Name = "colLIFE"
        Me.colLIFE.OptionsColumn.AllowEdit = False
        Me.colLIFE.OptionsColumn.AllowFocus = False
        Me.colLIFE.Visible = True
        Me.colLIFE.VisibleIndex = 8
        Me.colLIFE.Width = 48
        '
        'colEXPIRE_DATE
        '
        Me.colEXPIRE_DATE.Caption = "Expire Date"
        Me.colEXPIRE_DATE.FieldName = "EXPIRE_DATE"
        Me.colEXPIRE_DATE.Name = "colEXPIRE_DATE"
        Me.colEXPIRE_DATE.OptionsColumn.AllowEdit = False
        Me.colEXPIRE_DATE.OptionsColumn.AllowFocus = False
        Me.colEXPIRE_DATE.Visible = True
        Me.colEXPIRE_DATE.VisibleIndex = 9
        Me.colEXPIRE_DATE.Width = 97
        '
        'ResFlag
        '
        Me.ResFlag.AutoHeight = False
        Me.ResFlag.Name = "ResFlag"
        Me.ResFlag.ValueChecked = "*"
        Me.ResFlag.ValueGrayed = "X"
        Me.ResFlag.ValueUnchecked = Nothing
        '
        'PanelControl3
        '
        Me.PanelControl3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl3.Controls.Add(Me.BtnGetData)
        Me.PanelControl3.Controls.Add(Me.BtnLoadXML)
        Me.PanelControl3.Controls.Add(Me.LabelControl6)
        Me.PanelControl3.Controls.Add(Me.LabelControl4)
        Me.PanelControl3.Controls.Add(Me.TbeBrowse)
        Me.PanelControl3.Location = New System.Drawing.Point(5, 48)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(893, 52)
        Me.PanelControl3.TabIndex = 1
        Me.PanelControl3.Text = "PanelControl3"
        '
        'BtnGetData
        '
        Me.BtnGetData.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnGetData.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnGetData.Appearance.Options.UseFont = True
        Me.BtnGetData.Location = New System.Drawing.Point(750, 5)
        Me.BtnGetData.Name = "BtnGetData"
        Me.BtnGetData.Size = New System.Drawing.Size(136, 39)
        Me.BtnGetData.TabIndex = 2
        Me.BtnGetData.Text = "Get Asset Data"
        '
        'BtnLoadXML
        '
        Me.BtnLoadXML.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnLoadXML.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnLoadXML.Appearance.Options.UseFont = True
        Me.BtnLoadXML.Location = New System.Drawing.Point(649, 5)
        Me.BtnLoadXML.Name = "BtnLoadXML"
        Me.BtnLoadXML.Size = New System.Drawing.Size(95, 39)
        Me.BtnLoadXML.TabIndex = 1
        Me.BtnLoadXML.Text = "Load XML"
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(126, 31)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(381, 13)
        Me.LabelControl6.TabIndex = 4
        Me.LabelControl6.Text = "Select Check Asset XML Data File From CS  Asset Check Mobile Program to Load"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(60, 7)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(60, 16)
        Me.LabelControl4.TabIndex = 3
        Me.LabelControl4.Text = "XML File :"
        '
        'TbeBrowse
        '
        Me.TbeBrowse.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TbeBrowse.Location = New System.Drawing.Point(126, 5)
        Me.TbeBrowse.Name = "TbeBrowse"
        Me.TbeBrowse.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "Browse", -1, True, True, False, DevExpress.Utils.HorzAlignment.Center, Nothing)})
        Me.TbeBrowse.Size = New System.Drawing.Size(517, 20)
        Me.TbeBrowse.TabIndex = 0
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.TbxInputDate)
        Me.PanelControl2.Controls.Add(Me.LabelControl12)
        Me.PanelControl2.Location = New System.Drawing.Point(5, 6)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(893, 36)
        Me.PanelControl2.TabIndex = 0
        Me.PanelControl2.Text = "PanelControl2"
        '
        'TbxInputDate
        '
        Me.TbxInputDate.EnterMoveNextControl = True
        Me.TbxInputDate.Location = New System.Drawing.Point(126, 7)
        Me.TbxInputDate.Name = "TbxInputDate"
        Me.TbxInputDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.TbxInputDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxInputDate.Properties.Mask.ShowPlaceHolders = False
        Me.TbxInputDate.Properties.ReadOnly = True
        Me.TbxInputDate.Size = New System.Drawing.Size(117, 20)
        Me.TbxInputDate.TabIndex = 3
        Me.TbxInputDate.TabStop = False
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Appearance.Options.UseTextOptions = True
        Me.LabelControl12.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl12.Location = New System.Drawing.Point(41, 9)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(79, 16)
        Me.LabelControl12.TabIndex = 43
        Me.LabelControl12.Text = "Input Date :"
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources.NorriRex_Header_bg_2
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.LabelControl1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(903, 78)
        Me.Panel1.TabIndex = 4
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Century Gothic", 20.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(12, 26)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(257, 33)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "AST01  Check Asset"
        '
        'SqlConn
        '
        Me.SqlConn.FireInfoMessageEventOnUserErrors = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        Me.OpenFileDialog1.Filter = "XML File|*.xml"
        '
        'AST01
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(903, 620)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "AST01"
        Me.Text = "AST01"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResFlag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.TbeBrowse.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.TbxInputDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colASSET_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDEPARTMENT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSTATUS As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCHECKER As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colASSET_GROUP_DESC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQTY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPRICE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBUY_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLIFE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEXPIRE_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ResFlag As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BtnGetData As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnLoadXML As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbeBrowse As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TbxInputDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SqlConn As System.Data.SqlClient.SqlConnection
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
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
End Class
