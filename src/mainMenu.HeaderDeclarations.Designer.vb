Partial Class mainMenu
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblHeader As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblLoginServer As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblLoginUser As DevExpress.XtraEditors.LabelControl
End Class
