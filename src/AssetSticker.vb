Imports DevExpress.XtraReports.UI

''' <summary>
''' One asset sticker per row, for the sticker printer. AS04 fills or replaces DataTable1 (ASSET_CODE, AC_CODE) and sets the margins.
''' </summary>
Public Class AssetSticker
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
