Partial Class mainMenu
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextEdit7 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents tbxDestroyNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblversion As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BtxUploadImageAsset As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl38 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ImgAsset As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents ChkExtBr As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents mnumainProgram As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarSubItem2 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuASR01 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuASR02 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuASR03 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuASR04 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuASR06 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuASR07 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuASR08 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuASR09 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuAS01 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuASR10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuAS07 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuAS02 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem1 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuAS03 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuAS04 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuAS05 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuAS06 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuAS09 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuAS08 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTransDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxTransDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl

End Class
