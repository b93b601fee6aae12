Imports System.Data.SqlClient
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class mainMenu
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BarSubItem3 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuAST01 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuAST02 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuAST03 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuAST04 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuAST05 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents LueEmpCode As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents TextEdit9 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit11 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents mnuASR11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuASR01_1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblDatabase As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxEmpName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents mnuASR12 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem4 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuRP002_H As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuRDP003_H As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuRP002A_H As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuRP002B_H As DevExpress.XtraBars.BarButtonItem

    ''' <summary>
    ''' Class-level Dim fields are Private to this class. sqlconn is the one connection that this
    ''' form's queries share.
    ''' </summary>
    Dim sqlconn As New SqlConnection
    ''' <summary>
    ''' depSqlStr is Private and Nothing until assigned. String concatenation treats Nothing as an
    ''' empty string, but calling a method on it throws.
    ''' </summary>
    Dim depSqlStr As String
    ''' <summary>
    ''' DefaultLookAndFeel1 is declared without WithEvents, so no Handles clause can bind to it.
    ''' </summary>
    Dim DefaultLookAndFeel1 As New DevExpress.LookAndFeel.DefaultLookAndFeel

End Class
