' 連想摘要入力: .7.vb が使う列番号(RensoTekiyoColumn と同じ並び)
Partial Public Class frmZaiMsRensoTekiyoInput

    ''' <summary>
    ''' Values run 0 to 6, in the same order as RensoTekiyoColumn.
    ''' </summary>
    Private Enum TekiyoRensoColumn
        Tekiyo
        Furigana
        Kazei
        Zeiritsu
        Input
        Seikyu
        Tokurei
    End Enum

End Class
