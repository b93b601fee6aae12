Imports DevExpress.XtraReports.UI

''' <summary>
''' Asset stickers on A4 sheets, 24 to a page; blank rows leave a label position empty. AS04 fills or replaces DataTable1 (ASSET_CODE, AC_CODE) and sets the margins.
''' </summary>
Public Class AssetStickerA4
    Inherits XtraReport

    Public Sub New()
        Dim table As New DataTable("DataTable1")
        table.Columns.Add("ASSET_CODE")
        table.Columns.Add("AC_CODE")
        DataTable1 = table
    End Sub

    Friend Property DataTable1 As DataTable
        Get
            Return CType(DataSource, DataTable)
        End Get
        Set(ByVal value As DataTable)
            DataSource = value
        End Set
    End Property
End Class
