Option Strict On
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.BusinessLogic.Util
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

''' <summary>
''' 帳票出力作成処理のロジッククラスです
''' </summary>
''' <remarks>帳票出力作成処理のロジッククラスです</remarks>
Partial Public Class ZaiGtHakushiShisanhyoOutputCreateLogic
    Inherits BusinessLogicBase

#Region "定数宣言"
    ''' <summary>帳票報告タイトル列挙体</summary>
    Private Const ChohyoHoukoku As Integer = 5

    ''' <summary>帳票管理タイトル列挙体</summary>
    Private Const ChohyoKanjo As Integer = 6

    ''' <summary>予測値　収支　へ入力します。建設利息等</summary>
    ''' <remarks>2010/06/14追加</remarks>
    Private Const YosoSonnekiChoseiShunyu As String = "RangeSonnekiChoseiShunyu"

    ''' <summary>予測値収支　へ入力します。建設利息等</summary>
    ''' <remarks>2010/06/14追加</remarks>
    Private Const YosoSonnekiChoseiShishutsu As String = "RangeSonnekiChoseiShishutsu"

    ''' <summary>累積区分(引数　なし）</summary>
    Private Const RuisekiKbnNashi As Integer = 0
    ''' <summary>累積区分(引数　累積) </summary>
    Private Const RuisekiKbnRuiseki As Integer = 1

    ''' <summary>法人個人区分(引数　法人) </summary>
    Private Const HojinKojinKbnHojin As Integer = 0
    ''' <summary>法人個人区分(引数　個人) </summary>
    Private Const HojinKojinKbnKojin As Integer = 1

#End Region

#Region "メンバー変数宣言"

    ''' <summary>財産目的データクラス  </summary>
    Private shisanhyoInputData As ZaiGtShisanhyoInputData

    ''' <summary>帳票出力形式　データポインタ</summary>
    Private outputStyleRow As ZaiOutputStyleData.M_ZaiOutputStyleRow

    ''' <summary> 構成団体情報データ（（市町村）情報データ） DataClass </summary>
    Private jimushoInfoData As CmmJimushoInfoData

    ''' <summary> 構成団体情報データ （（市町村）情報データ） Row </summary>
    Private jimushoInfoRow As CmmJimushoInfoData.M_CmmJimushoInfoRow

    ''' <summary>帳票順序取得用データセット(パタン含む)</summary>
    Private chohyoOrderExData As VZaiChohyoOrderExData

    ''' <summary>帳票順序取得用データ(パタン含む)</summary>
    Private chohyoOrderExRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow()

    ''' <summary>帳票順序取得用データ(NULL)</summary>
    Private chohyoOrderExRowNN As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow()

    ''' <summary>帳票順序取得用データ(合計)</summary>
    Private chohyoOrderExRowC As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow

    ''' <summary>期間用データクラス</summary>
    Private tsukisuData As CZaiTsukisuData
    ''' <summary>期間用データポインタ</summary>
    Private tsukiSuDataRow() As CZaiTsukisuData.C_ZaiTsukisuRow
    ''' <summary>期間用データポインタ</summary>
    Private fusenTukiSuDataRow() As CZaiTsukisuData.C_ZaiTsukisuRow
    ''' <summary>期間用データポインタ</summary>
    Private tsukiSuFromDataRow As CZaiTsukisuData.C_ZaiTsukisuRow
    ''' <summary>期間用データポインタ</summary>
    Private tsukiSuToDataRow As CZaiTsukisuData.C_ZaiTsukisuRow

    ''' <summary>科目残データクラス</summary>
    Private kamokuZanData As CZaiKamokuZandakaData
    ''' <summary>科目残データ取得用データ</summary>
    Private kamokuZanDataRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()

    ''' <summary>科目残データクラス</summary>
    Private gokeiKamokuZanData As CZaiGokeiKamokuZandakaData

    ''' <summary>科目残データ取得用データ</summary>
    Private gokeiKamokuZanDataRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow()

    ''' <summary>科目残データ取得用データ</summary>
    Private gokeiKamokuZanDataRowS As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow()

    ''' <summary>(基本財産計データ取得用データ) </summary>
    Private gokeiKamokuZanDataRowJ As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow()

    ''' <summary>（累計の基本財産計を求めるため基本財産計データ取得用データ）</summary>
    Private gokeiKamokuZandakaDataFusaiJunshisanRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow()

    ''' <summary>勘定科目データクラス</summary>
    Private kanjoKamokuKurikoshiRiekiJoyokin As ZaiKanjoKamokuData
    ''' <summary>勘定科目データ取得用データ</summary>
    Private kanjoKamokuKurikoshiRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow()

    ''' <summary>勘定科目データクラス</summary>
    Private kanjoKamokuFukugoKanjo As ZaiKanjoKamokuData
    ''' <summary>勘定科目データ取得用データ</summary>
    Private kanjoKamokuFukugoKanjoRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow()

    ''' <summary>勘定科目データクラス</summary>
    Private kanjoKamokuShokuchiKanjo As ZaiKanjoKamokuData
    ''' <summary>勘定科目データ取得用データ</summary>
    Private kanjoKamokuShokuchiKanjoRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow()

    ''' <summary>合計科目データクラス</summary>
    Private gokeiKamokuDataKurikoshi As ZaiGokeiKamokuData

    ''' <summary>合計科目データ取得用データ</summary>
    Private gokeiKamokuDataKurikoshiRow As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow()

    ''' <summary>合計科目データクラス</summary>
    Private gokeiKamokuDataUchiTokiJunSoneki As ZaiGokeiKamokuData

    ''' <summary>合計科目データ取得用データ</summary>
    Private gokeiKamokuDataUchiTokiJunSonekiRow As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow()

    ''' <summary>合計科目データクラス</summary>
    Private gokeiKamokuDataShisan As ZaiGokeiKamokuData

    ''' <summary>合計科目データ取得用データ</summary>
    Private gokeiKamokuDataShisanRow As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow()

    ''' <summary>合計科目データクラス</summary>
    Private gokeiKamokuDataJunUriage As ZaiGokeiKamokuData

    ''' <summary>合計科目データ取得用データ</summary>
    Private gokeiKamokuDataJunUriageRow As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow()

    ''' <summary>合計科目データクラス</summary>
    Private gokeiKamokuDataFusaiJunshisan As ZaiGokeiKamokuData

    ''' <summary>合計科目データ取得用データ(累計の基本財産計を求める)</summary>
    Private gokeiKamokuDataFusaiJunshisanRow As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow()


    ''' <summary>合計科目データクラス</summary>
    Private gokeiKamokuDataFusai As ZaiGokeiKamokuData

    ''' <summary>合計科目データ取得用データ</summary>
    Private gokeiKamokuDataFusaiRow As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow()

    ''' <summary>帳票出力番号</summary>
    Private chohyoNumber As Integer

    ''' <summary>引当金戻入額内部ID（科目）</summary>
    Private fusaiKamokuNaibuID As Integer

    ''' <summary>ロジックにて作成する掛け指定するためのデータ保管用ArrayList</summary>
    Private naibuIDArray As ArrayList

    ''' <summary>合計科目名称用内部ID（科目）</summary>
    Private gokeiKamokuIDZeibikimaeTokiRieki As Integer

    ''' <summary>合計科目名称用内部ID（科目）</summary>
    Private gokeiKamokuIDTokubetsuRieki As Integer

    ''' <summary>附船基金特別会計  </summary>
    Private fusenKbn As Integer = 0

    '''<summary>基本情報取得用データセット</summary>
    Private basicInfoData As ZaiBasicInfoData

#End Region

End Class
