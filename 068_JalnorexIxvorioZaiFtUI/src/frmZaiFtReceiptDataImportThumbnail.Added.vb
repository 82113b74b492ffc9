' 領収書サムネイル: 画像読込スレッドからサムネイルへ画像を設定するデリゲート(.designer.vb / .5.vb から)と、範囲選択の確定イベントの型(userControlMultiSelector.vb から)
Partial Public Class frmZaiFtReceiptDataImportThumbnail

    Private Delegate Sub delegateSetThumbnailContorlImage(ByVal obj As ZaiFtFintechThumbnailControl, ByVal isOverSize As Boolean, ByVal isLock As Boolean, ByVal img As System.Drawing.Image, ByVal imageHashValue As Byte())

    Public Delegate Sub SelectedControlEventHandler(ByVal targer As System.Collections.Generic.List(Of System.Windows.Forms.Control))

End Class
