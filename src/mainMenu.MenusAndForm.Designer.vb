Partial Class mainMenu
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.mnuASR07.Id = 8
        Me.mnuASR07.Name = "mnuASR07"
        Me.mnuASR08.Caption = "ASR08  รายงานค่าเสื่อมราคาตามปีและรหัสบัญชีทรัพย์สิน"
        Me.mnuASR08.Id = 9
        Me.mnuASR08.Name = "mnuASR08"
        Me.mnuASR09.Caption = "ASR09  รายงานค่าเสื่อมราคาตามปี (แสดงแบบรายเดือน)"
        Me.mnuASR09.Id = 10
        Me.mnuASR09.Name = "mnuASR09"
        Me.mnuASR10.Caption = "ASR10  รายงานค่าเสื่อมราคาแบบจัดกลุ่ม"
        Me.mnuASR10.Id = 11
        Me.mnuASR10.Name = "mnuASR10"
        Me.mnuASR11.Caption = "ASR11 รายงานทรัพย์สินทุกสาขา"
        Me.mnuASR11.Id = 30
        Me.mnuASR11.Name = "mnuASR11"
        Me.mnuASR12.Caption = "ASR12  DEPRECIATION SCHEDULE"
        Me.mnuASR12.Id = 32
        Me.mnuASR12.Name = "mnuASR12"
        Me.mnuAS04.Caption = "AS04 พิมพ์สติ๊กเกอร์"
        Me.mnuAS04.Id = 18
        Me.mnuAS04.Name = "mnuAS04"
        Me.BarSubItem4.Caption = "Report History"
        Me.BarSubItem4.Id = 33
        Me.BarSubItem4.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuRP002_H), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuRDP003_H), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuRP002A_H), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuRP002B_H)})
        Me.BarSubItem4.Name = "BarSubItem4"
        Me.mnuRP002_H.Caption = "RP002_H พิมพ์รายงานค่าเสื่อมราคา"
        Me.mnuRP002_H.Id = 34
        Me.mnuRP002_H.Name = "mnuRP002_H"
        Me.mnuRDP003_H.Caption = "RDP003_H พิมพ์บัญชีค่าเสื่อมราคา"
        Me.mnuRDP003_H.Id = 35
        Me.mnuRDP003_H.Name = "mnuRDP003_H"
        Me.mnuRP002A_H.Caption = "RP002A_H พิมพ์สรุปค่าเสื่อมราคา ENG"
        Me.mnuRP002A_H.Id = 36
        Me.mnuRP002A_H.Name = "mnuRP002A_H"
        Me.mnuRP002B_H.Caption = "RP002B_H พิมพ์สรุปค่าเสื่อมราคา THAI"
        Me.mnuRP002B_H.Id = 37
        Me.mnuRP002B_H.Name = "mnuRP002B_H"
        Me.BarSubItem3.Caption = "Asset Check Stock"
        Me.BarSubItem3.Id = 24
        Me.BarSubItem3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAST01), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAST02), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAST03), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAST04), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAST05)})
        Me.BarSubItem3.Name = "BarSubItem3"
        Me.mnuAST01.Caption = "AST01 Check Asset"
        Me.mnuAST01.Id = 25
        Me.mnuAST01.Name = "mnuAST01"
        Me.mnuAST02.Caption = "AST02 Asset Loss"
        Me.mnuAST02.Id = 26
        Me.mnuAST02.Name = "mnuAST02"
        Me.mnuAST03.Caption = "AST03 Asset Gain"
        Me.mnuAST03.Id = 27
        Me.mnuAST03.Name = "mnuAST03"
        Me.mnuAST04.Caption = "AST04 Asset Wrong Department"
        Me.mnuAST04.Id = 28
        Me.mnuAST04.Name = "mnuAST04"
        Me.mnuAST05.Caption = "AST05 Asset List"
        Me.mnuAST05.Id = 29
        Me.mnuAST05.Name = "mnuAST05"
        Me.Bar3.BarName = "Custom 4"
        Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Custom 4"
        Me.BarButtonItem10.Caption = "Asset Check"
        Me.BarButtonItem10.Id = 15
        Me.BarButtonItem10.Name = "BarButtonItem10"
        Me.BarButtonItem1.Caption = "Asset Check Stock"
        Me.BarButtonItem1.Id = 23
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'mainMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1018, 808)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.IsMdiContainer = True
        Me.Name = "mainMenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CS Asset Manager 2009 ©"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.TbxEmpName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LueEmpCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTransDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxTransDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        CType(Me.ChkExtBr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BtxUploadImageAsset.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImgAsset.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxDestroyNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDepreFlag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxRATE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PopupContainerControl1.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.CbxOption2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CbxOption1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CbxOption5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CbxOption4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CbxOption3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupContainerEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CbxDestroyed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.CbxTransfered.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        CType(Me.CbxIsReportDisplay.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.tbxTransTo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTransTo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxTransFrom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTransFrom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxDateformat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit30.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLocation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit28.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxRemark.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit24.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxEndDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit26.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxExpireDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit22.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxLife.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit20.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxFirstUseDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit18.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxBuyDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit16.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxREF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit14.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPrice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxModel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxDesc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxPurchaseCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxACCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbxAssetCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LueDepartCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LueAssetGroup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
