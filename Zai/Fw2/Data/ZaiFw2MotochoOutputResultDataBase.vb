' Base result for ledger output that carries output flags and an output-style data set as
' auto-properties. Every flag starts False except isDuplexBackBlankPrint, which starts True, and
' OutputStyleDs is Nothing until assigned.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class ZaiFw2MotochoOutputResultDataBase
    Inherits ResultData

    ''' <summary>出力データフラグ</summary>
    Public Property OutputDataFlg As Boolean = False
    ''' <summary>出力スタイルデータセット</summary>
    Public Property OutputStyleDs As ZaiOutputStyleData = Nothing
    Public Property AnMatchUmuFlg As Boolean = False
    ''' <summary>部門管理使用有無を判断する</summary>
    Public Property BumonKanriShiyoKbn As Boolean = False
    ''' <summary>プロジェクト管理使用区分 </summary>
    Public Property ProjectKanriShiyoKbn As Boolean = False
    Public Property isDuplex As Boolean = False
    ''' <summary>両面印刷時の裏表紙の空白出力有無</summary>
    Public Property isDuplexBackBlankPrint As Boolean = True
    ''' <summary>電子帳簿使用区分</summary>
    Public Property DenshiChoboShiyoKbn As Boolean

End Class
