Partial Class mainMenu
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        ' 
        ' colREMARK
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
        Me.colREMARK.VisibleIndex = 13
        Me.colREMARK.Width = 207
        ' 
        ' colBUY_DATE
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
        Me.colBUY_DATE.VisibleIndex = 14
        Me.colBUY_DATE.Width = 83
        ' 
        ' colLIFE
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
        Me.colLIFE.VisibleIndex = 16
        Me.colLIFE.Width = 50
        ' 
        ' colEXPIRE_DATE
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
        Me.colEXPIRE_DATE.VisibleIndex = 17
        Me.colEXPIRE_DATE.Width = 85
        ' 
        ' colBEGIN_DATE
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
        Me.colBEGIN_DATE.VisibleIndex = 18
        Me.colBEGIN_DATE.Width = 81
        ' 
        ' colEND_DATE
        ' 
        Me.colEND_DATE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colEND_DATE.AppearanceHeader.Options.UseFont = True
        Me.colEND_DATE.AppearanceHeader.Options.UseTextOptions = True
        Me.colEND_DATE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colEND_DATE.Caption = "วันที่ขาย/ทำลาย"
        Me.colEND_DATE.ColumnEdit = Me.tbxDateformat
        Me.colEND_DATE.FieldName = "END_DATE"
        Me.colEND_DATE.Name = "colEND_DATE"
        Me.colEND_DATE.Visible = True
        Me.colEND_DATE.VisibleIndex = 19
        Me.colEND_DATE.Width = 78
        ' 
        ' tbxDateformat
        ' 
        Me.tbxDateformat.AutoHeight = False
        Me.tbxDateformat.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
        Me.tbxDateformat.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.tbxDateformat.Mask.UseMaskAsDisplayFormat = True
        Me.tbxDateformat.Name = "tbxDateformat"
        ' 
        ' colTRANS_DATE
        ' 
        Me.colTRANS_DATE.Caption = "TRANFER DATE"
        Me.colTRANS_DATE.FieldName = "TRANS_DATE"
        Me.colTRANS_DATE.Name = "colTRANS_DATE"
        Me.colTRANS_DATE.Visible = True
        Me.colTRANS_DATE.VisibleIndex = 15
        Me.colTRANS_DATE.Width = 82
        ' 
        ' colCANCEL_DATE
        ' 
        Me.colCANCEL_DATE.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colCANCEL_DATE.AppearanceHeader.Options.UseFont = True
        Me.colCANCEL_DATE.AppearanceHeader.Options.UseTextOptions = True
        Me.colCANCEL_DATE.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colCANCEL_DATE.Caption = "Cancel?"
        Me.colCANCEL_DATE.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.colCANCEL_DATE.FieldName = "CANCEL_FLAG"
        Me.colCANCEL_DATE.Name = "colCANCEL_DATE"
        Me.colCANCEL_DATE.Visible = True
        Me.colCANCEL_DATE.VisibleIndex = 4
        Me.colCANCEL_DATE.Width = 67
        ' 
        ' RepositoryItemCheckEdit1
        ' 
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        Me.RepositoryItemCheckEdit1.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.RepositoryItemCheckEdit1.ValueChecked = "*"
        Me.RepositoryItemCheckEdit1.ValueUnchecked = Nothing
        ' 
        ' colDELETE_FLAG
        ' 
        Me.colDELETE_FLAG.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colDELETE_FLAG.AppearanceHeader.Options.UseFont = True
        Me.colDELETE_FLAG.AppearanceHeader.Options.UseTextOptions = True
        Me.colDELETE_FLAG.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDELETE_FLAG.Caption = "Delete?"
        Me.colDELETE_FLAG.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.colDELETE_FLAG.FieldName = "DELETE_FLAG"
        Me.colDELETE_FLAG.Name = "colDELETE_FLAG"
        Me.colDELETE_FLAG.Visible = True
        Me.colDELETE_FLAG.VisibleIndex = 2
        Me.colDELETE_FLAG.Width = 65
        ' 
        ' colREPORT_DP_FLAG
        ' 
        Me.colREPORT_DP_FLAG.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colREPORT_DP_FLAG.AppearanceHeader.Options.UseFont = True
        Me.colREPORT_DP_FLAG.AppearanceHeader.Options.UseTextOptions = True
        Me.colREPORT_DP_FLAG.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colREPORT_DP_FLAG.Caption = "No Report?"
        Me.colREPORT_DP_FLAG.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.colREPORT_DP_FLAG.FieldName = "REPORT_DP_FLAG"
        Me.colREPORT_DP_FLAG.Name = "colREPORT_DP_FLAG"
        Me.colREPORT_DP_FLAG.Visible = True
        Me.colREPORT_DP_FLAG.VisibleIndex = 1
        Me.colREPORT_DP_FLAG.Width = 83
        ' 
        ' colLOCATION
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
        Me.colLOCATION.VisibleIndex = 20
        Me.colLOCATION.Width = 130
        ' 
        ' colTRANS_FLAG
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
        Me.colTRANS_FLAG.VisibleIndex = 21
        Me.colTRANS_FLAG.Width = 100
        ' 
        ' colTRANSFER_TO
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
        Me.colTRANSFER_TO.VisibleIndex = 22
        Me.colTRANSFER_TO.Width = 85
        ' 
        ' colTRANSFER_FROM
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
        Me.colTRANSFER_FROM.VisibleIndex = 23
        Me.colTRANSFER_FROM.Width = 165
        ' 
        ' colDESTROY_FLAG
        ' 
        Me.colDESTROY_FLAG.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colDESTROY_FLAG.AppearanceHeader.Options.UseFont = True
        Me.colDESTROY_FLAG.AppearanceHeader.Options.UseTextOptions = True
        Me.colDESTROY_FLAG.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDESTROY_FLAG.Caption = "Destroy?"
        Me.colDESTROY_FLAG.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.colDESTROY_FLAG.FieldName = "DESTROY_FLAG"
        Me.colDESTROY_FLAG.Name = "colDESTROY_FLAG"
        Me.colDESTROY_FLAG.Visible = True
        Me.colDESTROY_FLAG.VisibleIndex = 3
        Me.colDESTROY_FLAG.Width = 74
        ' 
        ' colDEPRE_FLAG
        ' 
        Me.colDEPRE_FLAG.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colDEPRE_FLAG.AppearanceHeader.Options.UseFont = True
        Me.colDEPRE_FLAG.AppearanceHeader.Options.UseTextOptions = True
        Me.colDEPRE_FLAG.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDEPRE_FLAG.Caption = "Depre?"
        Me.colDEPRE_FLAG.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.colDEPRE_FLAG.FieldName = "DEPRE_FLAG"
        Me.colDEPRE_FLAG.Name = "colDEPRE_FLAG"
        Me.colDEPRE_FLAG.Visible = True
        Me.colDEPRE_FLAG.VisibleIndex = 0
        Me.colDEPRE_FLAG.Width = 61
        ' 
        ' colEMP_CODE
        ' 
        Me.colEMP_CODE.Caption = "รหัสผู้รับผิดชอบ"
        Me.colEMP_CODE.FieldName = "EMP_CODE"
        Me.colEMP_CODE.Name = "colEMP_CODE"
        Me.colEMP_CODE.Visible = True
        Me.colEMP_CODE.VisibleIndex = 25
        Me.colEMP_CODE.Width = 102
        ' 
        ' colEMP_NAME
        ' 
        Me.colEMP_NAME.Caption = "ชื่อผู้รับผิดชอบ"
        Me.colEMP_NAME.FieldName = "EMP_NAME"
        Me.colEMP_NAME.Name = "colEMP_NAME"
        Me.colEMP_NAME.Visible = True
        Me.colEMP_NAME.VisibleIndex = 26
        Me.colEMP_NAME.Width = 97
        ' 
        ' colDESTROY_NO
        ' 
        Me.colDESTROY_NO.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.colDESTROY_NO.AppearanceHeader.Options.UseFont = True
        Me.colDESTROY_NO.AppearanceHeader.Options.UseTextOptions = True
        Me.colDESTROY_NO.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDESTROY_NO.Caption = "Destroy #"
        Me.colDESTROY_NO.FieldName = "DESTROY_NO"
        Me.colDESTROY_NO.Name = "colDESTROY_NO"
        Me.colDESTROY_NO.Visible = True
        Me.colDESTROY_NO.VisibleIndex = 24
        Me.colDESTROY_NO.Width = 150
        ' 
        ' colEXT_BR_FLAG
        ' 
        Me.colEXT_BR_FLAG.Caption = "รับโอนจากสาขาอื่น"
        Me.colEXT_BR_FLAG.FieldName = "EXT_BR_FLAG"
        Me.colEXT_BR_FLAG.Name = "colEXT_BR_FLAG"
        Me.colEXT_BR_FLAG.Visible = True
        Me.colEXT_BR_FLAG.VisibleIndex = 27
        ' 
        ' BtnEdit
        ' 
        Me.BtnEdit.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEdit.Appearance.Options.UseFont = True
        Me.BtnEdit.Image = My.Resources.Resources.diskette_24
        Me.BtnEdit.Location = New System.Drawing.Point(648, 161)
        Me.BtnEdit.LookAndFeel.SkinName = "iMaginary"
        Me.BtnEdit.Name = "BtnEdit"
        Me.BtnEdit.Size = New System.Drawing.Size(147, 34)
        Dim SuperToolTip9 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem9 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        ToolTipItem9.Text = "กดปุ่มนี้เพื่อบันทึกข้อมูลต่างๆของทรัพย์สินที่กำลังแก้ไขอยู่ในขณะนั้น" & vbCrLf & "เพียงทรัพย์สินเดียว โดยไม่ส่งผลถึงข้อมูลใดๆในตาราง"
        SuperToolTip9.Items.Add(ToolTipItem9)
        Me.BtnEdit.SuperTip = SuperToolTip9
        Me.BtnEdit.TabIndex = 58
        Me.BtnEdit.Text = "บันทึกรายการ"
        ' 
        ' btnClear
        ' 
        Me.btnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear.Appearance.Options.UseFont = True
        Me.btnClear.Image = My.Resources.Resources._001_49
        Me.btnClear.Location = New System.Drawing.Point(648, 329)
        Me.btnClear.LookAndFeel.SkinName = "iMaginary"
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(147, 34)
        Dim SuperToolTip43 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem43 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        ToolTipItem43.Text = "ล้างข้อมูลในช่องทุกช่อง"
        SuperToolTip43.Items.Add(ToolTipItem43)
        Me.btnClear.SuperTip = SuperToolTip43
        Me.btnClear.TabIndex = 63
        Me.btnClear.Text = "ล้างข้อมูล"
        ' 
        ' BtnDel
        ' 
        Me.BtnDel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDel.Appearance.Options.UseFont = True
        Me.BtnDel.Image = My.Resources.Resources.Critical24
        Me.BtnDel.Location = New System.Drawing.Point(648, 295)
        Me.BtnDel.LookAndFeel.SkinName = "iMaginary"
        Me.BtnDel.Name = "BtnDel"
        Me.BtnDel.Size = New System.Drawing.Size(147, 33)
        Dim SuperToolTip53 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem53 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        ToolTipItem53.Text = "คลิ้กเลือกรายการที่ต้องการลบในตารางโดยเช็คครื่องหมายถูกในตารางหน้ารายการที่ต้อง" & _
            "การลบแล้วกดปุ่มนี้"
        SuperToolTip53.Items.Add(ToolTipItem53)
        Me.BtnDel.SuperTip = SuperToolTip53
        Me.BtnDel.TabIndex = 62
        Me.BtnDel.Text = "ลบรายการ"
        ' 
        ' btnSaveAll
        ' 
        Me.btnSaveAll.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSaveAll.Appearance.Options.UseFont = True
        Me.btnSaveAll.Image = My.Resources.Resources.diskette_24
        Me.btnSaveAll.Location = New System.Drawing.Point(648, 228)
        Me.btnSaveAll.LookAndFeel.SkinName = "iMaginary"
        Me.btnSaveAll.Name = "btnSaveAll"
        Me.btnSaveAll.Size = New System.Drawing.Size(147, 35)
        Dim SuperToolTip56 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem56 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        ToolTipItem56.Text = "หากมีการเปลี่ยนแปลงสถานะโดยการคลิ้กในตารางครั้งละหลายรายการ" & vbCrLf & "ให้คลิ้กที่ปุ่ม" & _
            "นี้เพื่อบันทึกเฉพาะค่าสถานะต่างๆเช่นการไม่แสดงบน" & vbCrLf & "รายงาน,ทำลายหรือยกเลิกโดยจะไม่ส่" & _
            "งผลถึงข้อมูลทรัพย์สินในส่วนอื่น"
        SuperToolTip56.Items.Add(ToolTipItem56)
        Me.btnSaveAll.SuperTip = SuperToolTip56
        Me.btnSaveAll.TabIndex = 60
        Me.btnSaveAll.Text = "บันทึก (ทั้งตาราง)"
        ' 
        ' LabelControl1
        ' 
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LabelControl1.Location = New System.Drawing.Point(854, 427)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(133, 26)
        Me.LabelControl1.TabIndex = 48
        Me.LabelControl1.Text = "* กด Enter ที่ช่องสถานที่เก็บ " & vbCrLf & "   ข้อมูลจะถูกเพิ่มใหม่ทันที"
        ' 
        ' TextEdit30
        ' 
        Me.TextEdit30.EditValue = "* สถานที่เก็บ"
        Me.TextEdit30.Enabled = False
        Me.TextEdit30.Location = New System.Drawing.Point(268, 345)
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
        Me.TextEdit30.Size = New System.Drawing.Size(167, 22)
        Me.TextEdit30.TabIndex = 43
        ' 
        ' TbxLocation
        ' 
        Me.TbxLocation.EnterMoveNextControl = True
        Me.TbxLocation.Location = New System.Drawing.Point(268, 366)
        Me.TbxLocation.Name = "TbxLocation"
        Me.TbxLocation.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxLocation.Properties.Appearance.Options.UseFont = True
        Me.TbxLocation.Size = New System.Drawing.Size(167, 22)
        Me.TbxLocation.TabIndex = 45
        ' 
        ' TextEdit28
        ' 
        Me.TextEdit28.EditValue = "หมายเหตุ"
        Me.TextEdit28.Enabled = False
        Me.TextEdit28.Location = New System.Drawing.Point(11, 345)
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
        Me.TextEdit28.Size = New System.Drawing.Size(258, 22)
        Me.TextEdit28.TabIndex = 42
        ' 
        ' TbxRemark
        ' 
        Me.TbxRemark.EnterMoveNextControl = True
        Me.TbxRemark.Location = New System.Drawing.Point(11, 366)
        Me.TbxRemark.Name = "TbxRemark"
        Me.TbxRemark.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxRemark.Properties.Appearance.Options.UseFont = True
        Me.TbxRemark.Size = New System.Drawing.Size(258, 22)
        Me.TbxRemark.TabIndex = 44
        ' 
        ' TextEdit24
        ' 
        Me.TextEdit24.EditValue = "*วันที่ขาย/ทำลาย*"
        Me.TextEdit24.Enabled = False
        Me.TextEdit24.Location = New System.Drawing.Point(526, 301)
        Me.TextEdit24.Name = "TextEdit24"
        Me.TextEdit24.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit24.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit24.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.TextEdit24.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit24.Properties.Appearance.Options.UseFont = True
        Me.TextEdit24.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit24.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit24.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit24.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TextEdit24.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.TextEdit24.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextEdit24.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit24.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.TextEdit24.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit24.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit24.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit24.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.TextEdit24.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TextEdit24.Properties.AutoHeight = False
        Me.TextEdit24.Size = New System.Drawing.Size(106, 22)
        Me.TextEdit24.TabIndex = 34
        ' 
        ' TbxEndDate
        ' 
        Me.TbxEndDate.EnterMoveNextControl = True
        Me.TbxEndDate.Location = New System.Drawing.Point(526, 322)
        Me.TbxEndDate.Name = "TbxEndDate"
        Me.TbxEndDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxEndDate.Properties.Appearance.Options.UseFont = True
        Me.TbxEndDate.Properties.Mask.EditMask = "([012]?[1-9]|[123]0|31)/(0?[1-9]|1[012])/([123][0-9])?[0-9][0-9]"
        Me.TbxEndDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxEndDate.Size = New System.Drawing.Size(106, 22)
        Me.TbxEndDate.TabIndex = 41
        ' 
        ' TextEdit26
        ' 
        Me.TextEdit26.EditValue = "วันหมดอายุ"
        Me.TextEdit26.Enabled = False
        Me.TextEdit26.Location = New System.Drawing.Point(433, 301)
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
        Me.TextEdit26.Size = New System.Drawing.Size(94, 22)
        Me.TextEdit26.TabIndex = 33
        ' 
        ' TbxExpireDate
        ' 
        Me.TbxExpireDate.Enabled = False
        Me.TbxExpireDate.EnterMoveNextControl = True
        Me.TbxExpireDate.Location = New System.Drawing.Point(433, 322)
        Me.TbxExpireDate.Name = "TbxExpireDate"
        Me.TbxExpireDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxExpireDate.Properties.Appearance.Options.UseFont = True
        Me.TbxExpireDate.Size = New System.Drawing.Size(94, 22)
        Me.TbxExpireDate.TabIndex = 40
        ' 
        ' TextEdit22
        ' 
        Me.TextEdit22.EditValue = "อายุ"
        Me.TextEdit22.Enabled = False
        Me.TextEdit22.Location = New System.Drawing.Point(319, 301)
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
        Me.TextEdit22.Size = New System.Drawing.Size(63, 22)
        Me.TextEdit22.TabIndex = 31
        ' 
        ' TbxLife
        ' 
        Me.TbxLife.EnterMoveNextControl = True
        Me.TbxLife.Location = New System.Drawing.Point(319, 322)
        Me.TbxLife.Name = "TbxLife"
        Me.TbxLife.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxLife.Properties.Appearance.Options.UseFont = True
        Me.TbxLife.Properties.Mask.EditMask = "\d+"
        Me.TbxLife.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxLife.Size = New System.Drawing.Size(63, 22)
        Me.TbxLife.TabIndex = 38
        Me.TbxLife.ToolTip = "  กรอกอายุ แล้วเรทจะขึ้นโดยอัตโนมัติ จากการคำนวณค่าเสื่อมแบบเส้นตรง  100/อายุ(ปี" & _
    ")   ค่าที่ได้มีหน่วยเป็นเปอร์เซ็นต์  "
        ' 
        ' TextEdit20
        ' 
        Me.TextEdit20.EditValue = "วันที่เริ่มใช้"
        Me.TextEdit20.Enabled = False
        Me.TextEdit20.Location = New System.Drawing.Point(226, 301)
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
        Me.TextEdit20.TabIndex = 30
        ' 
        ' TbxFirstUseDate
        ' 
        Me.TbxFirstUseDate.EnterMoveNextControl = True
        Me.TbxFirstUseDate.Location = New System.Drawing.Point(226, 322)
        Me.TbxFirstUseDate.Name = "TbxFirstUseDate"
        Me.TbxFirstUseDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxFirstUseDate.Properties.Appearance.Options.UseFont = True
        Me.TbxFirstUseDate.Properties.Mask.EditMask = "([012]?[1-9]|[123]0|31)/(0?[1-9]|1[012])/([123][0-9])?[0-9][0-9]"
        Me.TbxFirstUseDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxFirstUseDate.Size = New System.Drawing.Size(94, 22)
        Me.TbxFirstUseDate.TabIndex = 37
        ' 
        ' TextEdit18
        ' 
        Me.TextEdit18.EditValue = "วันที่ซื้อ"
        Me.TextEdit18.Enabled = False
        Me.TextEdit18.Location = New System.Drawing.Point(133, 301)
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
        Me.TextEdit18.TabIndex = 29
        ' 
        ' TbxBuyDate
        ' 
        Me.TbxBuyDate.EnterMoveNextControl = True
        Me.TbxBuyDate.Location = New System.Drawing.Point(133, 322)
        Me.TbxBuyDate.Name = "TbxBuyDate"
        Me.TbxBuyDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxBuyDate.Properties.Appearance.Options.UseFont = True
        Me.TbxBuyDate.Properties.Mask.EditMask = "([012]?[1-9]|[123]0|31)/(0?[1-9]|1[012])/([123][0-9])?[0-9][0-9]"
        Me.TbxBuyDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxBuyDate.Size = New System.Drawing.Size(94, 22)
        Me.TbxBuyDate.TabIndex = 36
        ' 
        ' TextEdit16
        ' 
        Me.TextEdit16.EditValue = "ผู้เบิก/ทะเบียนรถ"
        Me.TextEdit16.Enabled = False
        Me.TextEdit16.Location = New System.Drawing.Point(11, 301)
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
        Me.TextEdit16.Size = New System.Drawing.Size(123, 22)
        Me.TextEdit16.TabIndex = 28
        ' 
        ' TbxREF
        ' 
        Me.TbxREF.EnterMoveNextControl = True
        Me.TbxREF.Location = New System.Drawing.Point(11, 322)
        Me.TbxREF.Name = "TbxREF"
        Me.TbxREF.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxREF.Properties.Appearance.Options.UseFont = True
        Me.TbxREF.Size = New System.Drawing.Size(123, 22)
        Me.TbxREF.TabIndex = 35
        ' 
        ' TextEdit14
        ' 
        Me.TextEdit14.EditValue = "ราคา"
        Me.TextEdit14.Enabled = False
        Me.TextEdit14.Location = New System.Drawing.Point(520, 256)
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
        Me.TextEdit14.TabIndex = 23
        ' 
        ' TbxPrice
        ' 
        Me.TbxPrice.EnterMoveNextControl = True
        Me.TbxPrice.Location = New System.Drawing.Point(520, 277)
        Me.TbxPrice.Name = "TbxPrice"
        Me.TbxPrice.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxPrice.Properties.Appearance.Options.UseFont = True
        Me.TbxPrice.Properties.Appearance.Options.UseTextOptions = True
        Me.TbxPrice.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.TbxPrice.Properties.Mask.EditMask = "f"
        Me.TbxPrice.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.TbxPrice.Size = New System.Drawing.Size(112, 22)
        Me.TbxPrice.TabIndex = 27
        ' 
        ' TextEdit12
        ' 
        Me.TextEdit12.EditValue = "จำนวน"
        Me.TextEdit12.Enabled = False
        Me.TextEdit12.Location = New System.Drawing.Point(445, 256)
        Me.TextEdit12.Name = "TextEdit12"
        Me.TextEdit12.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
    End Sub

End Class
