''' <summary>
''' Asset stickers on A4 sheets, 24 to a page; blank rows leave a label position empty. AS04 fills or replaces DataTable1 (ASSET_CODE, AC_CODE) and sets the margins.
''' </summary>
Public Class AssetStickerA4
    Inherits AssetSticker
End Class
