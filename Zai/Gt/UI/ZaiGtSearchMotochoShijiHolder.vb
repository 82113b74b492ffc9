Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst

''' <summary>
''' 仕訳元帳一覧生成　検索条件データをやり取りするためのホルダークラス
''' </summary>
''' <remarks>
''' </remarks>
Public Class ZaiGtSearchMotochoShijiHolder
    Inherits DataHolder

#Region "メンバー変数"
    '期区分
    Public Property KiKbn As KiKbn

    '出力月From
    Public Property OutputMonthFrom As Integer

    '出力月To
    Public Property OutputMonthTo As Integer

    '自月(From)
    Public Property MonthFrom As Integer

    '自日(From)
    Public Property DayFrom As Integer

    '至月(To)
    Public Property MonthTo As Integer

    '至日(To)
    Public Property DayTo As Integer

    ''' <summary>伝票番号(From)</summary>
    ''' <remarks></remarks>
    Public Property DenpyoNumberFrom As Integer = 0

    ''' <summary>伝票番号(To)</summary>
    ''' <remarks></remarks>
    Public Property DenpyoNumberTo As Integer = 0

    '科目内部ID(From)
    Public Property KamokuNaibuIDFrom As Integer = -1

    '補助内部ID(From)
    Public Property HojoNaibuIDFrom As Integer = -1

    '科目内部ID(To)
    Public Property KamokuNaibuIDTo As Integer = -1

    '補助内部ID(To)
    Public Property HojoNaibuIDTo As Integer = -1

    ''' <summary>貸借区分 </summary>
    ''' <remarks></remarks>
    Public Property KariKashiKbn As String = "0"

    '部門内部ID(From)
    Public Property BumonNaibuIDFrom As Integer = -1

    '部門内部ID(To)
    Public Property BumonNaibuIDTo As Integer = -1

    '科目コード(From)
    Public Property KamokuCodeFrom As Integer = -1

    '補助コード(From)
    Public Property HojoCodeFrom As String = String.Empty

    '科目コード(To)
    Public Property KamokuCodeTo As Integer = -1

    '補助コード(To)
    Public Property HojoCodeTo As String = String.Empty

    ''' <summary>部門コード(From)</summary>
    ''' <remarks></remarks>
    Public Property BumonCodeFrom As String = String.Empty

    ''' <summary>部門コード(To)</summary>
    ''' <remarks></remarks>
    Public Property BumonCodeTo As String = String.Empty

    ''' <summary>金額(From)</summary>
    ''' <remarks></remarks>
    Public Property KingakuFrom As Object = Nothing

    ''' <summary>金額(To)</summary>
    ''' <remarks></remarks>
    Public Property KingakuTo As Object = Nothing

    ''' <summary>入力区分</summary>
    ''' <remarks></remarks>
    Public Property InputKbn As String = String.Empty

    ''' <summary>税率区分</summary>
    ''' <remarks></remarks>
    Public Property ZeiritsuKbn As String = String.Empty

    ''' <summary>課税区分(From)内部コード</summary>
    ''' <remarks></remarks>
    Public Property KazeiKbnFrom As Integer = -1

    ''' <summary>課税区分(To)内部コード</summary>
    ''' <remarks></remarks>
    Public Property KazeiKbnTo As Integer = -1

    ''' <summary>請求書区分</summary>
    ''' <remarks></remarks>
    Public Property SeikyuKbn As String = String.Empty

    ''' <summary>税込30万区分</summary>
    ''' <remarks></remarks>
    Public Property ZeikomiSanmanKbn As Integer = 0

    ''' <summary>チェックマーク内部ID</summary>
    ''' <remarks></remarks>
    Public Property KakuninMarkNaibuID As Integer = 0

    ''' <summary>付箋色コード</summary>
    ''' <remarks></remarks>
    Public Property FusenColorKbn As ClipNoteColorType = ClipNoteColorType.DefaultNone

    ''' <summary>付箋テキスト（検索文字列）</summary>
    ''' <remarks></remarks>
    Public Property FusenText As String = String.Empty

    ''' <summary>内部取引区分</summary>
    Public Property NaibuTorihikiKbn As String = "0"

    ''' <summary>特例の名称</summary>
    ''' <remarks></remarks>
    Public Property TokureiName As String = String.Empty

#End Region

End Class
