' 補助科目入力: 列番号の定数と請求区分の制御区分(呼び出し元 .9.vb / .10.vb から)
Partial Public Class frmZaiMsHojoKamokuInput

    ''' <summary>補助科目グリッドの列番号(HojoColumn と同じ並び)</summary>
    Private Const ColumnIndexHojoCode As Integer = HojoColumn.HojoCode
    ''' <summary>
    ''' Each constant copies the HojoColumn member of the same name, so these indexes move with
    ''' HojoColumn if it is reordered. There is no separate numbering to keep in step.
    ''' </summary>
    Private Const ColumnIndexHojoName As Integer = HojoColumn.HojoName
    Private Const ColumnIndexHyojiName As Integer = HojoColumn.HyojiName
    Private Const ColumnIndexFurigana As Integer = HojoColumn.Furigana
    Private Const ColumnIndexKazeiKbn As Integer = HojoColumn.KazeiKbn
    ''' <summary>
    ''' OnLoad sizes the template to TokureiName + 1 columns, so this index is the grid's last
    ''' column.
    ''' </summary>
    Private Const ColumnIndexTokureiName As Integer = HojoColumn.TokureiName

    ''' <summary>請求区分マスタの制御区分(ZaiFwSeikyuKbnData.ControlKbn)</summary>
    Private NotInheritable Class SeikyuKbnCtrlKbn
        ''' <summary>1:特例選択(特例名称を入力できる)</summary>
        Public Const SEIKYU_KBNCTRL_TOKUREI As String = "1"
    End Class

End Class
