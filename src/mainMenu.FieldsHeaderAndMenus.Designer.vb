Partial Class mainMenu
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim SuperToolTip13 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipItem13 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip14 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipItem14 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip15 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipItem15 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip17 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipItem17 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip18 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipItem18 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip16 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipItem16 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim Location As System.Drawing.Point
        Dim Size As System.Drawing.Size
        Dim Buttons As DevExpress.XtraEditors.Controls.EditorButton()
        Dim Columns As DevExpress.XtraEditors.Controls.LookUpColumnInfo()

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
        Me.TextEdit12.Size = New System.Drawing.Size(76, 22)
        Me.TextEdit12.TabIndex = 22
        '
        'TbxQty
        '
        Me.TbxQty.EnterMoveNextControl = True
        Me.TbxQty.Location = New System.Drawing.Point(445, 277)
        Me.TbxQty.Name = "TbxQty"
        Me.TbxQty.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxQty.Properties.Appearance.Options.UseFont = True
        Me.TbxQty.Size = New System.Drawing.Size(76, 22)
        Me.TbxQty.TabIndex = 26
        '
        'TextEdit10
        '
        Me.TextEdit10.EditValue = "ขนาด/ยี่ห้อ/รุ่น"
        Me.TextEdit10.Enabled = False
        Me.TextEdit10.Location = New System.Drawing.Point(268, 256)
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
        Me.TextEdit10.Size = New System.Drawing.Size(178, 22)
        Me.TextEdit10.TabIndex = 21
        '
        'TbxModel
        '
        Me.TbxModel.EnterMoveNextControl = True
        Me.TbxModel.Location = New System.Drawing.Point(268, 277)
        Me.TbxModel.Name = "TbxModel"
        Me.TbxModel.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxModel.Properties.Appearance.Options.UseFont = True
        Me.TbxModel.Size = New System.Drawing.Size(178, 22)
        Me.TbxModel.TabIndex = 25
        '
        'TextEdit8
        '
        Me.TextEdit8.EditValue = "รายการ"
        Me.TextEdit8.Enabled = False
        Me.TextEdit8.Location = New System.Drawing.Point(11, 256)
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
        Me.TextEdit8.TabIndex = 20
        '
        'TbxDesc
        '
        Me.TbxDesc.EnterMoveNextControl = True
        Me.TbxDesc.Location = New System.Drawing.Point(11, 277)
        Me.TbxDesc.Name = "TbxDesc"
        Me.TbxDesc.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxDesc.Properties.Appearance.Options.UseFont = True
        Me.TbxDesc.Size = New System.Drawing.Size(258, 22)
        Me.TbxDesc.TabIndex = 24
        '
        'TextEdit6
        '
        Me.TextEdit6.EditValue = "รหัสของจัดซื้อ"
        Me.TextEdit6.Enabled = False
        Me.TextEdit6.Location = New System.Drawing.Point(486, 211)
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
        Me.TextEdit6.Size = New System.Drawing.Size(146, 22)
        Me.TextEdit6.TabIndex = 14
        '
        'TbxPurchaseCode
        '
        Me.TbxPurchaseCode.EnterMoveNextControl = True
        Me.TbxPurchaseCode.Location = New System.Drawing.Point(486, 232)
        Me.TbxPurchaseCode.Name = "TbxPurchaseCode"
        Me.TbxPurchaseCode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxPurchaseCode.Properties.Appearance.Options.UseFont = True
        Me.TbxPurchaseCode.Size = New System.Drawing.Size(146, 22)
        Me.TbxPurchaseCode.TabIndex = 19
        '
        'TextEdit4
        '
        Me.TextEdit4.EditValue = "A/C Code"
        Me.TextEdit4.Enabled = False
        Me.TextEdit4.Location = New System.Drawing.Point(402, 211)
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
        Me.TextEdit4.TabIndex = 13
        '
        'TbxACCode
        '
        Me.TbxACCode.EnterMoveNextControl = True
        Me.TbxACCode.Location = New System.Drawing.Point(402, 232)
        Me.TbxACCode.Name = "TbxACCode"
        Me.TbxACCode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxACCode.Properties.Appearance.Options.UseFont = True
        Me.TbxACCode.Size = New System.Drawing.Size(85, 22)
        Me.TbxACCode.TabIndex = 18
        '
        'TextEdit3
        '
        Me.TextEdit3.EditValue = "รหัสทรัพย์สินบริษัท"
        Me.TextEdit3.Enabled = False
        Me.TextEdit3.Location = New System.Drawing.Point(198, 211)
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
        Me.TextEdit3.TabIndex = 12
        '
        'TbxAssetCode
        '
        Me.TbxAssetCode.EnterMoveNextControl = True
        Me.TbxAssetCode.Location = New System.Drawing.Point(198, 232)
        Me.TbxAssetCode.Name = "TbxAssetCode"
        Me.TbxAssetCode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxAssetCode.Properties.Appearance.Options.UseFont = True
        Me.TbxAssetCode.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxAssetCode.Properties.Mask.ShowPlaceHolders = False
        Me.TbxAssetCode.Size = New System.Drawing.Size(205, 22)
        Me.TbxAssetCode.TabIndex = 17
        '
        'LueDepartCode
        '
        Me.LueDepartCode.EnterMoveNextControl = True
        Me.LueDepartCode.Location = New System.Drawing.Point(124, 232)
        Me.LueDepartCode.Name = "LueDepartCode"
        Me.LueDepartCode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LueDepartCode.Properties.Appearance.Options.UseFont = True
        Me.LueDepartCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LueDepartCode.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DEPARTMENT_ID", "ID", 20, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("DEPARTMENT_NAME", "Department", 120)})
        Me.LueDepartCode.Properties.NullText = ""
        Me.LueDepartCode.Size = New System.Drawing.Size(75, 22)
        Me.LueDepartCode.TabIndex = 16
        '
        'TextEdit2
        '
        Me.TextEdit2.EditValue = "แผนก"
        Me.TextEdit2.Enabled = False
        Me.TextEdit2.Location = New System.Drawing.Point(124, 211)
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
        Me.LueAssetGroup.Location = New System.Drawing.Point(11, 232)
        Me.LueAssetGroup.Name = "LueAssetGroup"
        Me.LueAssetGroup.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LueAssetGroup.Properties.Appearance.Options.UseFont = True
        Me.LueAssetGroup.Properties.AutoSearchColumnIndex = 1
        Me.LueAssetGroup.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LueAssetGroup.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ASSET_GROUP", "Group", 70), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ASSET_GROUP_DESC", "Description", 150)})
        Me.LueAssetGroup.Properties.NullText = ""
        Me.LueAssetGroup.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.LueAssetGroup.Size = New System.Drawing.Size(114, 22)
        Me.LueAssetGroup.TabIndex = 15
        '
        'TextEdit1
        '
        Me.TextEdit1.EditValue = "หมวดทรัพย์สิน"
        Me.TextEdit1.Enabled = False
        Me.TextEdit1.Location = New System.Drawing.Point(11, 211)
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
        Me.TextEdit1.TabIndex = 10
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = Global.NORRIREX.My.Resources.Resources.NorriRex_Header_bg_2
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Controls.Add(Me.lblHeader)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(2, 2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1014, 72)
        Me.Panel1.TabIndex = 0
        '
        'Panel4
        '
        Me.Panel4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel4.Controls.Add(Me.lblversion)
        Me.Panel4.Controls.Add(Me.LabelControl11)
        Me.Panel4.Controls.Add(Me.LabelControl3)
        Me.Panel4.Controls.Add(Me.LblDatabase)
        Me.Panel4.Controls.Add(Me.LabelControl2)
        Me.Panel4.Controls.Add(Me.lblLoginServer)
        Me.Panel4.Controls.Add(Me.lblLoginUser)
        Me.Panel4.Location = New System.Drawing.Point(750, 3)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(261, 66)
        Me.Panel4.TabIndex = 2
        '
        'lblversion
        '
        Me.lblversion.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblversion.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblversion.Appearance.Options.UseFont = True
        Me.lblversion.Appearance.Options.UseForeColor = True
        Me.lblversion.Location = New System.Drawing.Point(7, 45)
        Me.lblversion.Name = "lblversion"
        Me.lblversion.Size = New System.Drawing.Size(95, 13)
        Me.lblversion.TabIndex = 4
        Me.lblversion.Text = "Version : 1.0.0.45"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Appearance.Options.UseForeColor = True
        Me.LabelControl11.Appearance.Options.UseTextOptions = True
        Me.LabelControl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl11.Location = New System.Drawing.Point(3, 29)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(67, 13)
        Me.LabelControl11.TabIndex = 3
        Me.LabelControl11.Text = "Database :"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl3.Location = New System.Drawing.Point(3, 14)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(67, 13)
        Me.LabelControl3.TabIndex = 3
        Me.LabelControl3.Text = "Server :"
        '
        'LblDatabase
        '
        Me.LblDatabase.Appearance.ForeColor = System.Drawing.Color.White
        Me.LblDatabase.Appearance.Options.UseForeColor = True
        Me.LblDatabase.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LblDatabase.Location = New System.Drawing.Point(76, 29)
        Me.LblDatabase.Name = "LblDatabase"
        Me.LblDatabase.Size = New System.Drawing.Size(178, 13)
        Me.LblDatabase.TabIndex = 1
        Me.LblDatabase.Text = "LabelControl2"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Appearance.Options.UseTextOptions = True
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl2.Location = New System.Drawing.Point(3, 0)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(67, 13)
        Me.LabelControl2.TabIndex = 2
        Me.LabelControl2.Text = "User :"
        '
        'lblLoginServer
        '
        Me.lblLoginServer.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblLoginServer.Appearance.Options.UseForeColor = True
        Me.lblLoginServer.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblLoginServer.Location = New System.Drawing.Point(76, 14)
        Me.lblLoginServer.Name = "lblLoginServer"
        Me.lblLoginServer.Size = New System.Drawing.Size(178, 13)
        Me.lblLoginServer.TabIndex = 1
        Me.lblLoginServer.Text = "LabelControl2"
        '
        'lblLoginUser
        '
        Me.lblLoginUser.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblLoginUser.Appearance.Options.UseForeColor = True
        Me.lblLoginUser.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblLoginUser.Location = New System.Drawing.Point(76, 0)
        Me.lblLoginUser.Name = "lblLoginUser"
        Me.lblLoginUser.Size = New System.Drawing.Size(178, 13)
        Me.lblLoginUser.TabIndex = 0
        Me.lblLoginUser.Text = "LabelControl2"
        '
        'lblHeader
        '
        Me.lblHeader.Appearance.Font = New System.Drawing.Font("BrowalliaUPC", 27.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.lblHeader.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblHeader.Appearance.Options.UseFont = True
        Me.lblHeader.Appearance.Options.UseForeColor = True
        Me.lblHeader.Location = New System.Drawing.Point(15, 10)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(272, 46)
        Me.lblHeader.TabIndex = 1
        Me.lblHeader.Text = "CS Asset Manager 2009"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        Me.OpenFileDialog1.Filter = "Bitmap|*.bmp|Jpeg|*.jpeg|Jpg|*.jpg|Gif|*.gif|Png|*.png"
        '
        'BarManager1
        '
        Me.BarManager1.AllowCustomization = False
        Me.BarManager1.AllowMoveBarOnToolbar = False
        Me.BarManager1.AllowQuickCustomization = False
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1, Me.Bar2, Me.Bar3})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.mnumainProgram, Me.BarSubItem2, Me.mnuASR01, Me.mnuASR02, Me.mnuASR03, Me.mnuASR04, Me.mnuASR06, Me.mnuASR07, Me.mnuASR08, Me.mnuASR09, Me.mnuASR10, Me.mnuAS01, Me.mnuAS07, Me.mnuAS02, Me.BarButtonItem10, Me.BarSubItem1, Me.mnuAS03, Me.mnuAS04, Me.mnuAS05, Me.mnuAS06, Me.mnuAS09, Me.mnuAS08, Me.BarButtonItem1, Me.BarSubItem3, Me.mnuAST01, Me.mnuAST02, Me.mnuAST03, Me.mnuAST04, Me.mnuAST05, Me.mnuASR11, Me.mnuASR01_1, Me.mnuASR12, Me.BarSubItem4, Me.mnuRP002_H, Me.mnuRDP003_H, Me.mnuRP002A_H, Me.mnuRP002B_H})
        Me.BarManager1.MainMenu = Me.Bar2
        Me.BarManager1.MaxItemId = 38
        Me.BarManager1.ShowScreenTipsInToolbars = False
        Me.BarManager1.StatusBar = Me.Bar3
        '
        'Bar1
        '
        Me.Bar1.BarName = "Custom 2"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 1
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.Text = "Custom 2"
        Me.Bar1.Visible = False
        '
        'Bar2
        '
        Me.Bar2.BarName = "Custom 3"
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnumainProgram), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem4), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem3)})
        Me.Bar2.OptionsBar.MultiLine = True
        Me.Bar2.OptionsBar.UseWholeRow = True
        Me.Bar2.Text = "Custom 3"
        '
        'mnumainProgram
        '
        Me.mnumainProgram.Caption = "Main Program"
        Me.mnumainProgram.Id = 0
        Me.mnumainProgram.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAS01), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAS07), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAS02), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAS05), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAS06), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAS08)})
        Me.mnumainProgram.Name = "mnumainProgram"
        '
        'mnuAS01
        '
        Me.mnuAS01.Caption = "AS01 Transfer Asset (ทำรายการโอนออก)"
        Me.mnuAS01.Id = 12
        Me.mnuAS01.Name = "mnuAS01"
        ToolTipItem13.Text = "ทำรายการโอนย้ายทรัพย์สินไปยังแผนกอื่นๆ"
        SuperToolTip13.Items.Add(ToolTipItem13)
        Me.mnuAS01.SuperTip = SuperToolTip13
        '
        'mnuAS07
        '
        Me.mnuAS07.Caption = "AS07 Edit Transfer Asset (แก้ไขรายการโอน)"
        Me.mnuAS07.Id = 13
        Me.mnuAS07.Name = "mnuAS07"
        ToolTipItem14.Text = "ทำรายการโอนย้ายทรัพย์สินไปยังแผนกอื่นๆ"
        SuperToolTip14.Items.Add(ToolTipItem14)
        Me.mnuAS07.SuperTip = SuperToolTip14
        '
        'mnuAS02
        '
        Me.mnuAS02.Caption = "AS02 Edit Asset Group (แก้ไขกลุ่มทรัพย์สิน)"
        Me.mnuAS02.Id = 14
        Me.mnuAS02.Name = "mnuAS02"
        ToolTipItem15.Text = "แก้ไขข้อมูลกลุ่มหรือหมวดทรัพย์สิน"
        SuperToolTip15.Items.Add(ToolTipItem15)
        Me.mnuAS02.SuperTip = SuperToolTip15
        '
        'mnuAS05
        '
        Me.mnuAS05.Caption = "AS05 Update Asset Status (ปรับปรุงสถานะทรัพย์สิน)"
        Me.mnuAS05.Id = 19
        Me.mnuAS05.Name = "mnuAS05"
        ToolTipItem17.Text = "อัพเดทสถานะการคิดค่าเสื่อมราคาของทรัพย์สิน" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "หากต้องการดูรายงาน" & _
            "ที่เกี่ยวกับสถานะทรัพย์สิน" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "แนะนำให้กดอัพเดทสถานะทรัพย์สิน" & _
            "ก่อนที่จะ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ทำการแสดงและพิมพ์รายงาน"
        SuperToolTip17.Items.Add(ToolTipItem17)
        Me.mnuAS05.SuperTip = SuperToolTip17
        '
        'mnuAS06
        '
        Me.mnuAS06.Caption = "AS06 Process Asset Depreciation (ประมวลผลค่าเสื่อมราคา)"
        Me.mnuAS06.Id = 20
        Me.mnuAS06.Name = "mnuAS06"
        ToolTipItem18.Text = "ประมวลผลค่าเสื่อมราคาทรัพย์สินที่ยังไม่ได้ถูกประมวลผลทั้งหมด"
        SuperToolTip18.Items.Add(ToolTipItem18)
        Me.mnuAS06.SuperTip = SuperToolTip18
        '
        'mnuAS08
        '
        Me.mnuAS08.Caption = "AS08 Edit Asset Depreciation (แก้ไขค่าเสื่อมราคา)"
        Me.mnuAS08.Id = 22
        Me.mnuAS08.Name = "mnuAS08"
        '
        'BarSubItem1
        '
        Me.BarSubItem1.Caption = "Asset Check"
        Me.BarSubItem1.Id = 16
        Me.BarSubItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAS03), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAS09)})
        Me.BarSubItem1.Name = "BarSubItem1"
        '
        'mnuAS03
        '
        Me.mnuAS03.Caption = "AS03 Asset Check (ตรวจสอบทรัพย์สินสำหรับแผนกบัญชี)"
        Me.mnuAS03.Id = 17
        Me.mnuAS03.Name = "mnuAS03"
        ToolTipItem16.Text = "ตรวจเช็ครายการทรัพย์สินสำหรับแผนกบัญชีโดยยึด" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ถือใบเสร็จหรือใบรายการจากแต่ละแผน" & _
            "กเป็นหลัก"
        SuperToolTip16.Items.Add(ToolTipItem16)
        Me.mnuAS03.SuperTip = SuperToolTip16
        '
        'mnuAS09
        '
        Me.mnuAS09.Caption = "AS09 ตรวจสอบค่าเสื่อม Account และ Asset (Check Asset Depre Between Account - Ass" & _
            "et Program)"
        Me.mnuAS09.Id = 21
        Me.mnuAS09.Name = "mnuAS09"
        '
        'BarSubItem2
        '
        Me.BarSubItem2.Caption = "Report"
        Me.BarSubItem2.Id = 1
        Me.BarSubItem2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuASR01), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuASR01_1), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuASR02), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuASR03), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuASR04), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuASR06), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuASR07), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuASR08), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuASR09), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuASR10), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuASR11), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuASR12), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAS04)})
        Me.BarSubItem2.Name = "BarSubItem2"
        '
        'mnuASR01
        '
        Me.mnuASR01.Caption = "ASR01  รายงานทรัพย์สิน"
        Me.mnuASR01.Id = 2
        Me.mnuASR01.Name = "mnuASR01"
        '
        'mnuASR01_1
        '
        Me.mnuASR01_1.Caption = "ASR01_1 รายงานทรัพย์สิน เรียงตาม AC CODE"
        Me.mnuASR01_1.Id = 31
        Me.mnuASR01_1.Name = "mnuASR01_1"
        '
        'mnuASR02
        '
        Me.mnuASR02.Caption = "ASR02  รายงานกลุ่มทรัพย์สิน"
        Me.mnuASR02.Id = 3
        Me.mnuASR02.Name = "mnuASR02"
        '
        'mnuASR03
        '
        Me.mnuASR03.Caption = "ASR03  รายงานค่าเสื่อมราคาล่วงหน้า"
        Me.mnuASR03.Id = 4
        Me.mnuASR03.Name = "mnuASR03"
        '
        'mnuASR04
        '
        Me.mnuASR04.Caption = "ASR04  รายงานค่าเสื่อมราคา"
        Me.mnuASR04.Id = 6
        Me.mnuASR04.Name = "mnuASR04"
        '
        'mnuASR06
        '
        Me.mnuASR06.Caption = "ASR06  รายงานทรัพย์สินเลือกสถานะได้"
        Me.mnuASR06.Id = 7
        Me.mnuASR06.Name = "mnuASR06"
        '
        'mnuASR07
        '
        Me.mnuASR07.Caption = "ASR07  รายงานกลุ่มทรัพย์สิน"
    End Sub

End Class
