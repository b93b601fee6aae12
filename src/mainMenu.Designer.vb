Partial Class mainMenu
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.TbxEmpName = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit11 = New DevExpress.XtraEditors.TextEdit
        Me.LueEmpCode = New DevExpress.XtraEditors.LookUpEdit
        Me.TextEdit9 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.lblTransDate = New DevExpress.XtraEditors.TextEdit
        Me.TbxTransDate = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.ChkExtBr = New DevExpress.XtraEditors.CheckEdit
        Me.BtxUploadImageAsset = New DevExpress.XtraEditors.ButtonEdit
        Me.LabelControl38 = New DevExpress.XtraEditors.LabelControl
        Me.ImgAsset = New DevExpress.XtraEditors.PictureEdit
        Me.TextEdit7 = New DevExpress.XtraEditors.TextEdit
        Me.tbxDestroyNo = New DevExpress.XtraEditors.TextEdit
        Me.chkDepreFlag = New DevExpress.XtraEditors.CheckEdit
        Me.tbxRATE = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit5 = New DevExpress.XtraEditors.TextEdit
        Me.PopupContainerControl1 = New DevExpress.XtraEditors.PopupContainerControl
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.CbxOption2 = New DevExpress.XtraEditors.CheckEdit
        Me.CbxOption1 = New DevExpress.XtraEditors.CheckEdit
        Me.CbxOption5 = New DevExpress.XtraEditors.CheckEdit
        Me.CbxOption4 = New DevExpress.XtraEditors.CheckEdit
        Me.CbxOption3 = New DevExpress.XtraEditors.CheckEdit
        Me.PopupContainerEdit1 = New DevExpress.XtraEditors.PopupContainerEdit
        Me.CbxDestroyed = New DevExpress.XtraEditors.CheckEdit
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.CbxTransfered = New DevExpress.XtraEditors.CheckEdit
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.lblAssetType = New DevExpress.XtraEditors.LabelControl
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage
        Me.XtraTabPage5 = New DevExpress.XtraTab.XtraTabPage
        Me.XtraTabPage6 = New DevExpress.XtraTab.XtraTabPage
        Me.XtraTabPage7 = New DevExpress.XtraTab.XtraTabPage
        Me.XtraTabPage8 = New DevExpress.XtraTab.XtraTabPage
        Me.XtraTabPage9 = New DevExpress.XtraTab.XtraTabPage
        Me.CbxIsReportDisplay = New DevExpress.XtraEditors.CheckEdit
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.BtnEditDP = New DevExpress.XtraEditors.SimpleButton
        Me.btnCheckacc_asset = New DevExpress.XtraEditors.SimpleButton
        Me.btnTransEdit = New DevExpress.XtraEditors.SimpleButton
        Me.btnProcessAll = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.btnUpdateStatus = New DevExpress.XtraEditors.SimpleButton
        Me.btnPrintSticker = New DevExpress.XtraEditors.SimpleButton
        Me.btnAccCheck = New DevExpress.XtraEditors.SimpleButton
        Me.BtnEditAssetGroup = New DevExpress.XtraEditors.SimpleButton
        Me.btnReport = New DevExpress.XtraEditors.SimpleButton
        Me.BtnTransOut = New DevExpress.XtraEditors.SimpleButton
        Me.tbxTransTo = New DevExpress.XtraEditors.TextEdit
        Me.lblTransTo = New DevExpress.XtraEditors.TextEdit
        Me.tbxTransFrom = New DevExpress.XtraEditors.TextEdit
        Me.lblTransFrom = New DevExpress.XtraEditors.TextEdit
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
        Me.DataColumn24 = New System.Data.DataColumn
        Me.DataColumn25 = New System.Data.DataColumn
        Me.DataColumn26 = New System.Data.DataColumn
        Me.DataColumn27 = New System.Data.DataColumn
        Me.DataColumn28 = New System.Data.DataColumn
        Me.DataColumn29 = New System.Data.DataColumn
        Me.DataColumn30 = New System.Data.DataColumn
        Me.DataColumn31 = New System.Data.DataColumn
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
        Me.tbxDateformat = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
        Me.colTRANS_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCANCEL_DATE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.colDELETE_FLAG = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colREPORT_DP_FLAG = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colLOCATION = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTRANS_FLAG = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTRANSFER_TO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colTRANSFER_FROM = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDESTROY_FLAG = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDEPRE_FLAG = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colEMP_CODE = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colEMP_NAME = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colDESTROY_NO = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colEXT_BR_FLAG = New DevExpress.XtraGrid.Columns.GridColumn
        Me.BtnEdit = New DevExpress.XtraEditors.SimpleButton
        Me.btnClear = New DevExpress.XtraEditors.SimpleButton
        Me.BtnDel = New DevExpress.XtraEditors.SimpleButton
        Me.btnSaveAll = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.TextEdit30 = New DevExpress.XtraEditors.TextEdit
        Me.TbxLocation = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit28 = New DevExpress.XtraEditors.TextEdit
        Me.TbxRemark = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit24 = New DevExpress.XtraEditors.TextEdit
        Me.TbxEndDate = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit26 = New DevExpress.XtraEditors.TextEdit
        Me.TbxExpireDate = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit22 = New DevExpress.XtraEditors.TextEdit
        Me.TbxLife = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit20 = New DevExpress.XtraEditors.TextEdit
        Me.TbxFirstUseDate = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit18 = New DevExpress.XtraEditors.TextEdit
        Me.TbxBuyDate = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit16 = New DevExpress.XtraEditors.TextEdit
        Me.TbxREF = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit14 = New DevExpress.XtraEditors.TextEdit
        Me.TbxPrice = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit12 = New DevExpress.XtraEditors.TextEdit
        Me.TbxQty = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit10 = New DevExpress.XtraEditors.TextEdit
        Me.TbxModel = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit8 = New DevExpress.XtraEditors.TextEdit
        Me.TbxDesc = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit6 = New DevExpress.XtraEditors.TextEdit
        Me.TbxPurchaseCode = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit4 = New DevExpress.XtraEditors.TextEdit
        Me.TbxACCode = New DevExpress.XtraEditors.TextEdit
        Me.TextEdit3 = New DevExpress.XtraEditors.TextEdit
        Me.TbxAssetCode = New DevExpress.XtraEditors.TextEdit
        Me.LueDepartCode = New DevExpress.XtraEditors.LookUpEdit
        Me.TextEdit2 = New DevExpress.XtraEditors.TextEdit
        Me.LueAssetGroup = New DevExpress.XtraEditors.LookUpEdit
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.lblversion = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.LblDatabase = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.lblLoginServer = New DevExpress.XtraEditors.LabelControl
        Me.lblLoginUser = New DevExpress.XtraEditors.LabelControl
        Me.lblHeader = New DevExpress.XtraEditors.LabelControl
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar
        Me.Bar2 = New DevExpress.XtraBars.Bar
        Me.mnumainProgram = New DevExpress.XtraBars.BarSubItem
        Me.mnuAS01 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuAS07 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuAS02 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuAS05 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuAS06 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuAS08 = New DevExpress.XtraBars.BarButtonItem
        Me.BarSubItem1 = New DevExpress.XtraBars.BarSubItem
        Me.mnuAS03 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuAS09 = New DevExpress.XtraBars.BarButtonItem
        Me.BarSubItem2 = New DevExpress.XtraBars.BarSubItem
        Me.mnuASR01 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuASR01_1 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuASR02 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuASR03 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuASR04 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuASR06 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuASR07 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuASR08 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuASR09 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuASR10 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuASR11 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuASR12 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuAS04 = New DevExpress.XtraBars.BarButtonItem
        Me.BarSubItem4 = New DevExpress.XtraBars.BarSubItem
        Me.mnuRP002_H = New DevExpress.XtraBars.BarButtonItem
        Me.mnuRDP003_H = New DevExpress.XtraBars.BarButtonItem
        Me.mnuRP002A_H = New DevExpress.XtraBars.BarButtonItem
        Me.mnuRP002B_H = New DevExpress.XtraBars.BarButtonItem
        Me.BarSubItem3 = New DevExpress.XtraBars.BarSubItem
        Me.mnuAST01 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuAST02 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuAST03 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuAST04 = New DevExpress.XtraBars.BarButtonItem
        Me.mnuAST05 = New DevExpress.XtraBars.BarButtonItem
        Me.Bar3 = New DevExpress.XtraBars.Bar
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem

        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.TbxEmpName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LueEmpCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTransDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxTransDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        CType(Me.ChkExtBr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BtxUploadImageAsset.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImgAsset.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxDestroyNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDepreFlag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxRATE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PopupContainerControl1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.CbxOption2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CbxOption1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CbxOption5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CbxOption4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CbxOption3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupContainerEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CbxDestroyed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.CbxTransfered.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        CType(Me.CbxIsReportDisplay.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.tbxTransTo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTransTo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxTransFrom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTransFrom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxDateformat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit30.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLocation.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit28.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxRemark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit24.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxEndDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit26.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxExpireDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit22.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxLife.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit20.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxFirstUseDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit18.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxBuyDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit16.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxREF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit14.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPrice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxModel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxDesc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxPurchaseCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxACCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbxAssetCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LueDepartCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LueAssetGroup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.TbxEmpName)
        Me.PanelControl1.Controls.Add(Me.TextEdit11)
        Me.PanelControl1.Controls.Add(Me.LueEmpCode)
        Me.PanelControl1.Controls.Add(Me.TextEdit9)
        Me.PanelControl1.Controls.Add(Me.LabelControl9)
        Me.PanelControl1.Controls.Add(Me.LabelControl8)
        Me.PanelControl1.Controls.Add(Me.lblTransDate)
        Me.PanelControl1.Controls.Add(Me.TbxTransDate)
        Me.PanelControl1.Controls.Add(Me.LabelControl7)
        Me.PanelControl1.Controls.Add(Me.LabelControl6)
        Me.PanelControl1.Controls.Add(Me.Panel5)
        Me.PanelControl1.Controls.Add(Me.BtxUploadImageAsset)
        Me.PanelControl1.Controls.Add(Me.LabelControl38)
        Me.PanelControl1.Controls.Add(Me.ImgAsset)
        Me.PanelControl1.Controls.Add(Me.TextEdit7)
        Me.PanelControl1.Controls.Add(Me.tbxDestroyNo)
        Me.PanelControl1.Controls.Add(Me.chkDepreFlag)
        Me.PanelControl1.Controls.Add(Me.tbxRATE)
        Me.PanelControl1.Controls.Add(Me.TextEdit5)
        Me.PanelControl1.Controls.Add(Me.PopupContainerControl1)
        Me.PanelControl1.Controls.Add(Me.PopupContainerEdit1)
        Me.PanelControl1.Controls.Add(Me.CbxDestroyed)
        Me.PanelControl1.Controls.Add(Me.Panel3)
        Me.PanelControl1.Controls.Add(Me.Panel2)
        Me.PanelControl1.Controls.Add(Me.XtraTabControl1)
        Me.PanelControl1.Controls.Add(Me.CbxIsReportDisplay)
        Me.PanelControl1.Controls.Add(Me.GroupControl1)
        Me.PanelControl1.Controls.Add(Me.tbxTransTo)
        Me.PanelControl1.Controls.Add(Me.lblTransTo)
        Me.PanelControl1.Controls.Add(Me.tbxTransFrom)
        Me.PanelControl1.Controls.Add(Me.lblTransFrom)
        Me.PanelControl1.Controls.Add(Me.gridControl1)
        Me.PanelControl1.Controls.Add(Me.BtnEdit)
        Me.PanelControl1.Controls.Add(Me.btnClear)
        Me.PanelControl1.Controls.Add(Me.BtnDel)
        Me.PanelControl1.Controls.Add(Me.btnSaveAll)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.TextEdit30)
        Me.PanelControl1.Controls.Add(Me.TbxLocation)
        Me.PanelControl1.Controls.Add(Me.TextEdit28)
        Me.PanelControl1.Controls.Add(Me.TbxRemark)
        Me.PanelControl1.Controls.Add(Me.TextEdit24)
        Me.PanelControl1.Controls.Add(Me.TbxEndDate)
        Me.PanelControl1.Controls.Add(Me.TextEdit26)
        Me.PanelControl1.Controls.Add(Me.TbxExpireDate)
        Me.PanelControl1.Controls.Add(Me.TextEdit22)
        Me.PanelControl1.Controls.Add(Me.TbxLife)
        Me.PanelControl1.Controls.Add(Me.TextEdit20)
        Me.PanelControl1.Controls.Add(Me.TbxFirstUseDate)
        Me.PanelControl1.Controls.Add(Me.TextEdit18)
        Me.PanelControl1.Controls.Add(Me.TbxBuyDate)
        Me.PanelControl1.Controls.Add(Me.TextEdit16)
        Me.PanelControl1.Controls.Add(Me.TbxREF)
        Me.PanelControl1.Controls.Add(Me.TextEdit14)
        Me.PanelControl1.Controls.Add(Me.TbxPrice)
        Me.PanelControl1.Controls.Add(Me.TextEdit12)
        Me.PanelControl1.Controls.Add(Me.TbxQty)
        Me.PanelControl1.Controls.Add(Me.TextEdit10)
        Me.PanelControl1.Controls.Add(Me.TbxModel)
        Me.PanelControl1.Controls.Add(Me.TextEdit8)
        Me.PanelControl1.Controls.Add(Me.TbxDesc)
        Me.PanelControl1.Controls.Add(Me.TextEdit6)
        Me.PanelControl1.Controls.Add(Me.TbxPurchaseCode)
        Me.PanelControl1.Controls.Add(Me.TextEdit4)
        Me.PanelControl1.Controls.Add(Me.TbxACCode)
        Me.PanelControl1.Controls.Add(Me.TextEdit3)
        Me.PanelControl1.Controls.Add(Me.TbxAssetCode)
        Me.PanelControl1.Controls.Add(Me.LueDepartCode)
        Me.PanelControl1.Controls.Add(Me.TextEdit2)
        Me.PanelControl1.Controls.Add(Me.LueAssetGroup)
        Me.PanelControl1.Controls.Add(Me.TextEdit1)
        Me.PanelControl1.Controls.Add(Me.Panel1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 49)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1018, 737)
        Me.PanelControl1.TabIndex = 0
        Me.PanelControl1.Text = "PanelControl1"
        '
        'TbxEmpName
        '
        Me.TbxEmpName.EnterMoveNextControl = True
        Me.TbxEmpName.Location = New System.Drawing.Point(380, 410)
        Me.TbxEmpName.Name = "TbxEmpName"
        Me.TbxEmpName.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxEmpName.Properties.Appearance.Options.UseFont = True
        Me.TbxEmpName.Size = New System.Drawing.Size(252, 22)
        Me.TbxEmpName.TabIndex = 49
        '
        'TextEdit11
        '
        Me.TextEdit11.EditValue = "ชื่อผู้รับผิดชอบ"
        Me.TextEdit11.Enabled = False
        Me.TextEdit11.Location = New System.Drawing.Point(380, 389)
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
        Me.TextEdit11.Size = New System.Drawing.Size(252, 22)
        Me.TextEdit11.TabIndex = 68
        '
        'LueEmpCode
        '
        Me.LueEmpCode.EnterMoveNextControl = True
        Me.LueEmpCode.Location = New System.Drawing.Point(267, 410)
        Me.LueEmpCode.Name = "LueEmpCode"
        Me.LueEmpCode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LueEmpCode.Properties.Appearance.Options.UseFont = True
        Me.LueEmpCode.Properties.AutoSearchColumnIndex = 1
        Me.LueEmpCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.LueEmpCode.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ASSET_GROUP", "Group", 70), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ASSET_GROUP_DESC", "Description", 150)})
        Me.LueEmpCode.Properties.NullText = ""
        Me.LueEmpCode.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.LueEmpCode.Size = New System.Drawing.Size(114, 22)
        Me.LueEmpCode.TabIndex = 48
        '
        'TextEdit9
        '
        Me.TextEdit9.EditValue = "รหัสผู้รับผิดชอบ"
        Me.TextEdit9.Enabled = False
        Me.TextEdit9.Location = New System.Drawing.Point(267, 389)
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
        Me.TextEdit9.Size = New System.Drawing.Size(114, 22)
        Me.TextEdit9.TabIndex = 66
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Options.UseTextOptions = True
        Me.LabelControl9.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl9.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl9.Location = New System.Drawing.Point(218, 433)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(388, 26)
        Me.LabelControl9.TabIndex = 50
        Me.LabelControl9.Text = "* กรณีรับโอนทรัพย์สินจากสาขาอื่น ให้ทำเครื่องหมายถูกที่ช่องนี้ กรอกวันที่ซื้อเป็น" & _
            "วันที่ซื้อจริงจากสาขาอื่น กรอกวันที่เริ่มใช้เป็นวันที่เริ่มใช้ที่สาขานี้ *"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseTextOptions = True
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl8.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl8.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl8.Location = New System.Drawing.Point(441, 348)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(201, 40)
        Me.LabelControl8.TabIndex = 51
        Me.LabelControl8.Text = "* ช่องวันที่ขาย/ทำลาย สำหรับขายทรัพย์สิน หรือโอนทรัพย์สิน ต่างสาขาเท่านั้น ระบบ" & _
            "จะคำนวณค่าเสื่อมถึงวันที่ขาย/โอน *"
        '
        'lblTransDate
        '
        Me.lblTransDate.EditValue = "วันที่โอน"
        Me.lblTransDate.Enabled = False
        Me.lblTransDate.Location = New System.Drawing.Point(543, 161)
        Me.lblTransDate.Name = "lblTransDate"
        Me.lblTransDate.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblTransDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransDate.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblTransDate.Properties.Appearance.Options.UseBackColor = True
        Me.lblTransDate.Properties.Appearance.Options.UseFont = True
        Me.lblTransDate.Properties.Appearance.Options.UseForeColor = True
        Me.lblTransDate.Properties.Appearance.Options.UseTextOptions = True
        Me.lblTransDate.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblTransDate.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblTransDate.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransDate.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.lblTransDate.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.lblTransDate.Properties.AppearanceDisabled.Options.UseFont = True
        Me.lblTransDate.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.lblTransDate.Properties.AppearanceDisabled.Options.UseTextOptions = True
        Me.lblTransDate.Properties.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblTransDate.Size = New System.Drawing.Size(89, 22)
        Me.lblTransDate.TabIndex = 6
        '
        'TbxTransDate
        '
        Me.TbxTransDate.EnterMoveNextControl = True
        Me.TbxTransDate.Location = New System.Drawing.Point(543, 182)
        Me.TbxTransDate.Name = "TbxTransDate"
        Me.TbxTransDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TbxTransDate.Properties.Appearance.Options.UseFont = True
        Me.TbxTransDate.Properties.Mask.EditMask = "([012]?[1-9]|[123]0|31)/(0?[1-9]|1[012])/([123][0-9])?[0-9][0-9]"
        Me.TbxTransDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        Me.TbxTransDate.Size = New System.Drawing.Size(89, 22)
        Me.TbxTransDate.TabIndex = 9
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Options.UseTextOptions = True
        Me.LabelControl7.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl7.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl7.Location = New System.Drawing.Point(639, 196)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(167, 32)
        Me.LabelControl7.TabIndex = 59
        Me.LabelControl7.Text = "* ปุ่มบันทึก สำหรับบันทึกการแก้ไข ทุกรายละเอียดของแต่ละทรัพย์สิน *"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Options.UseTextOptions = True
        Me.LabelControl6.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl6.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl6.Location = New System.Drawing.Point(639, 262)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(167, 32)
        Me.LabelControl6.TabIndex = 61
        Me.LabelControl6.Text = "*** ปุ่มบันทึกทั้งตาราง สำหรับบันทึก     การทำเครื่องหมายถูกในตารางเท่านั้น"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.ChkExtBr)
        Me.Panel5.Location = New System.Drawing.Point(9, 436)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(205, 22)
        Me.Panel5.TabIndex = 49
        '
        'ChkExtBr
        '
        Me.ChkExtBr.Location = New System.Drawing.Point(10, 0)
        Me.ChkExtBr.Name = "ChkExtBr"
        Me.ChkExtBr.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkExtBr.Properties.Appearance.ForeColor = System.Drawing.Color.Indigo
        Me.ChkExtBr.Properties.Appearance.Options.UseFont = True
        Me.ChkExtBr.Properties.Appearance.Options.UseForeColor = True
        Me.ChkExtBr.Properties.Caption = "รับโอนทรัพย์สินจากสาขาอื่น"
        Me.ChkExtBr.Size = New System.Drawing.Size(187, 21)
        Me.ChkExtBr.TabIndex = 0
        '
        'BtxUploadImageAsset
        '
        Me.BtxUploadImageAsset.Location = New System.Drawing.Point(812, 366)
        Me.BtxUploadImageAsset.Name = "BtxUploadImageAsset"
        Me.BtxUploadImageAsset.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "Browse", -1, True, True, False, DevExpress.Utils.HorzAlignment.Center, Nothing), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "Clear", -1, True, True, False, DevExpress.Utils.HorzAlignment.Center, Nothing)})
        Me.BtxUploadImageAsset.Size = New System.Drawing.Size(170, 20)
        ToolTipItem1.Text = "การลบรูป ให้กดปุ่ม Clear จากนั้นกดปุ่มบันทึกรายการ"
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.BtxUploadImageAsset.SuperTip = SuperToolTip1
        Me.BtxUploadImageAsset.TabIndex = 57
        '
        'LabelControl38
        '
        Me.LabelControl38.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl38.Appearance.Options.UseFont = True
        Me.LabelControl38.Appearance.Options.UseTextOptions = True
        Me.LabelControl38.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl38.Location = New System.Drawing.Point(812, 343)
        Me.LabelControl38.Name = "LabelControl38"
        Me.LabelControl38.Size = New System.Drawing.Size(91, 16)
        Me.LabelControl38.TabIndex = 56
        Me.LabelControl38.Text = "Asset Image :"
        '
        'ImgAsset
        '
        Me.ImgAsset.Location = New System.Drawing.Point(812, 167)
        Me.ImgAsset.Name = "ImgAsset"
        Me.ImgAsset.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImgAsset.Properties.Appearance.Options.UseFont = True
        Me.ImgAsset.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.ImgAsset.Size = New System.Drawing.Size(170, 166)
        Me.ImgAsset.TabIndex = 55
        '
        'TextEdit7
        '
        Me.TextEdit7.EditValue = "หมายเลขใบกำกับ/ทำลาย"
        Me.TextEdit7.Enabled = False
        Me.TextEdit7.Location = New System.Drawing.Point(10, 389)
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
        Me.TextEdit7.Size = New System.Drawing.Size(258, 22)
        Me.TextEdit7.TabIndex = 46
        '
        'tbxDestroyNo
        '
        Me.tbxDestroyNo.EnterMoveNextControl = True
        Me.tbxDestroyNo.Location = New System.Drawing.Point(10, 410)
        Me.tbxDestroyNo.Name = "tbxDestroyNo"
        Me.tbxDestroyNo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbxDestroyNo.Properties.Appearance.Options.UseFont = True
        Me.tbxDestroyNo.Size = New System.Drawing.Size(258, 22)
        Me.tbxDestroyNo.TabIndex = 47
        '
        'chkDepreFlag
        '
        Me.chkDepreFlag.Enabled = False
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
