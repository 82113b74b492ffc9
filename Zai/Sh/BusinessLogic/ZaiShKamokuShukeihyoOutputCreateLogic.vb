' Builds the three datasets of the per-account summary report from detail rows: a one-row header,
' an account summary with group totals, and a breakdown of each summary row by tax-rate section.
' CreateReportData drives the steps in a fixed order. It loads master rows for a fixed ID list and
' turns them into a lookup table of output codes. It then picks four tax-rate slots, builds the
' header, converts each detail row, appends group totals, sorts, and finally splits each sorted
' row into per-section rows. The output code from the lookup table links the steps: total rows get
' codes in the gaps between ranges, sorting starts on that code, and the sale/purchase flag is
' forced from it. The header names the four rate columns and the breakdown fills them, both from
' the same four-entry list, so they stay aligned by position.
Option Strict On
Option Explicit On
Option Infer Off

Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Sh.DataAccess
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports Jalnorex.Ixvorio.Framework.Library.ConstValue
Imports Jalnorex.Ixvorio.Framework.Library.FrameworkUtil
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' Holds no instance fields of its own; each method works only on its arguments, its locals and the
''' constants below, so results depend only on what CreateReportData is given.
''' </summary>
<ClassVersion("11.1.0")> Public Class ZaiShKamokuShukeihyoOutputCreateLogic
    Inherits BusinessLogicBase

#Region "定数定義"
    '予想識別ID
    Private Const COLUMN_YOSO_SHIKIBETSU_ID As String = "YosoShikibetsuID"
    '計上区分
    Private Const COLUMN_YOSO_KBN As String = "YosoKbn"
    '表示判定フラグ
    Private Const COLUMN_JUDGMENT_FLG As String = "JudgmentFlg"
    '予想出力区分
    Private Const COLUMN_YOSO_OUTPUT_KBN As String = "YosoOutputKbn"
    '予想出力区分(表示レベル_売上)
    Private Const COLUMN_YOSO_OUTPUT_KBN_URIAGE As String = "YosoOutputKbnUriage"
    '予想出力区分(表示レベル_仕入)
    Private Const COLUMN_YOSO_OUTPUT_KBN_SHIIRE As String = "YosoOutputKbnShiire"
    '売上/仕入区分:売上
    Private Const URIAGE_SHIIRE_KBN_URIAGE As String = "0"
    '売上/仕入区分:仕入
    Private Const URIAGE_SHIIRE_KBN_SHIIRE As String = "1"
#End Region

#Region "コンストラクタ"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        MyBase.New()

    End Sub
#End Region

#Region "科目別集計表作成"

    ''' <summary>
    ''' The call order matters. The rate list must exist before both the header and the breakdown.
    ''' Totals must be appended before sorting so that each total row, whose output code sits just
    ''' past its range, lands after the rows it sums. kiKbn, fromTsuki and toTsuki feed only the
    ''' header period; every amount comes from kamokuShukeiMeisaiData.
    ''' </summary>
    Public Function CreateReportData(ByVal userContext As UserContextData, ByVal kiKbn As Integer, _
        ByVal fromTsuki As Integer, ByVal toTsuki As Integer,
        ByVal kamokuShukeiMeisaiData As CZaiShKamokuShukeiMeisaiData) As ZaiShKamokuShukeiResultData

        ' 予想識別マスタから帳票で使用する予想識別一覧を取得する
        Dim yosoShikibetsuIDs As String() = GetYosoShikibetsuIDList()
        ' Each ID from the fixed list is looked up in the master for the user's office and
        ' sub-system version. CreateYosoShikibetsuData expects at least one master row per ID,
        ' because it reads rows(0) without checking the length.
        Dim yosoShikibetsuData As System.Data.DataTable = CreateYosoShikibetsuData(yosoShikibetsuIDs, _
                    CType(New ZaiFw2YosoShikibetsuDac().SelectInfoFw2ByYosoShikibetsuID(userContext.JimushoID, yosoShikibetsuIDs, Nothing, Nothing, userContext.SubSystemVersion), ZaiYosoShikibetsuData))

        '指定された期に応じた出力用事業年度を取得する
        Dim outputJigyoNendoData As ZaiFw2OutputJigyoNendoInfoData = New ZaiFw2OutputCommonLogic().GetOutputJigyoNendo(userContext, kiKbn)

        ' 金額が発生している消費税率一覧を取得する
        Dim zeiritsuList As List(Of Zeiritsu) = GetZeiritsuListByHasseiAri(kamokuShukeiMeisaiData)

        '科目集計用ヘッダーデータを作成する
        Dim kamokuShukeiHeaderData As CZaiShKamokuShukeiHeaderData = CreateKamokuShukeiHeader(userContext, kiKbn, fromTsuki, toTsuki, outputJigyoNendoData, zeiritsuList)

        '科目集計に集計データを加算する
        Dim kamokuShukeiData As CZaiShKamokuShukeiData = CreateKamokuShukei(kamokuShukeiMeisaiData, yosoShikibetsuData)

        '科目集計に合計データを加算する
        kamokuShukeiData = CreateTotalKamokuShukei(kamokuShukeiData)

        '科目集計をソートする
        Dim sortKamokuShukeiData As CZaiShKamokuShukeiData = SortKamokuShukei(kamokuShukeiData)

        '科目集計(税別)を作成する
        Dim kamokuShukeiZeiBetsuData As CZaiShKamokuShukeiZeiBetsuData = CreateKamokuShukeiZeiBetsu(sortKamokuShukeiData, zeiritsuList)

        '返却値を作成する
        Dim resultData As ZaiShKamokuShukeiResultData = New ZaiShKamokuShukeiResultData()
        ' OutputDataFlg(0) reports whether the sorted summary has rows, and OutputDataFlg(1)
        ' whether the per-section breakdown has rows. An empty detail set gives False for both,
        ' since no summary, total or breakdown row is then created.
        If 1 <= sortKamokuShukeiData.C_ZaiShKamokuShukei.Rows.Count Then
            resultData.OutputDataFlg(0) = True
        Else
            resultData.OutputDataFlg(0) = False
        End If

        If 1 <= kamokuShukeiZeiBetsuData.C_ZaiShKamokuShukeiZeiBetsu.Rows.Count Then
            resultData.OutputDataFlg(1) = True
        Else
            resultData.OutputDataFlg(1) = False
        End If

        resultData.KamokuShukeiHeaderDs = kamokuShukeiHeaderData
        resultData.KamokuShukeiDs = sortKamokuShukeiData    '科目集計をソートしたデータを渡す必要がある
        resultData.KamokuShukeiZeiBetsuDs = kamokuShukeiZeiBetsuData

        Return resultData

    End Function

    ''' <summary>
    ''' 予想識別IDリストを返却します。
    ''' </summary>
    ''' <returns>予想識別ID配列</returns>
    ''' <remarks></remarks>
    Private Function GetYosoShikibetsuIDList() As String()
        '予想識別IDリスト
        Dim idList As New ArrayList

        ' The order of this list is significant. CreateYosoShikibetsuData numbers output codes by
        ' walking it in sequence, and GetYosoOutputKbn takes the first row, in this order, whose
        ' YosoKbn is a prefix of the detail's value.
        idList.Add("RangeUriage")
        idList.Add("RangeKengyoUriagedaka")
        idList.Add("RangeSonnekiChosei")
        idList.Add("RangeEigyogaiRieki")
        idList.Add("RangeTokubetsuRieki")
        idList.Add("RangeRyudoShisan")
        idList.Add("RangeYukeiKoteiShisan")
        idList.Add("RangeMukeiKoteiShisan")
        idList.Add("RangeToshiSonotaShisan")
        idList.Add("KoteiShisan")
        idList.Add("RangeKurinobeShisan")
        idList.Add("RangeJigyonushiKashi")
        idList.Add("RangeJigyonushiKari")
        idList.Add("RangeKyuyohi")
        idList.Add("RangeZairyohi")
        idList.Add("RangeRomuhi")
        idList.Add("RangeGaichuhi")
        idList.Add("RangeKeihi")
        idList.Add("RangeTokiSeizoHiyo")
        idList.Add("RangeSeizoGenkaMatsubi")
        idList.Add("TokiSeizoGenka")
        idList.Add("RangeUriagegenka")
        idList.Add("RangeKengyoUriageGenka")
        idList.Add("RangeHankanhi")
        idList.Add("RangeEigyogaiHiyo")
        idList.Add("RangeTokubetsuSonshitsu")

        ' ToArray with a type argument returns an Array, which must be cast back to String() under
        ' Option Strict.
        Return CType(idList.ToArray(GetType(String)), String())
    End Function

    ''' <summary>
    ''' 予想識別データを作成する
    ''' </summary>
    ''' <param name="yosoShikibetsuIDList">予想識別ID一覧</param>
    ''' <param name="yosoShikibetsuData">予想識別データ</param>
    ''' <returns>予想識別一覧テーブル</returns>
    ''' <remarks></remarks>
    Private Function CreateYosoShikibetsuData( _
    ByVal yosoShikibetsuIDList As String(), _
    ByVal yosoShikibetsuData As ZaiYosoShikibetsuData) As DataTable

        '-----------------------------------------------------------------
        ' 1. データセットテーブル設計 
        '================================================
        'フィールド名               内容

        '■YosoShikibetsuID:         予想識別ID
        '■YosoKbn                   計上区分
        '■JudgmentFlg               表示判定フラグ
        '■YosoOutputKbn             予想出力区分

        '-----------------------------------------------------------------
        ' 2. データテーブル作成
        '-----------------------------------------------------------------

        ' 表示判定を行う予想識別ID一覧
        Dim targetYosoShikibetsuIDs As String() = New String() { _
            "RangeRyudoShisan", _
            "RangeYukeiKoteiShisan", _
            "RangeMukeiKoteiShisan", _
            "RangeToshiSonotaShisan", _
            "KoteiShisan", _
            "RangeKurinobeShisan", _
            "RangeJigyonushiKashi", _
            "RangeJigyonushiKari" _
            }

        ' The table gets one row per requested ID, in list order. IDs in targetYosoShikibetsuIDs
        ' get separate sale and purchase codes and a null single code. All other IDs get a single
        ' code and null sale and purchase codes. JudgmentFlg records which case applies, and
        ' GetYosoOutputKbn reads it to choose the column.
        Dim yosoShikibetsuDt As New DataTable
        yosoShikibetsuDt.Columns.Add(COLUMN_YOSO_SHIKIBETSU_ID, GetType(String))
        yosoShikibetsuDt.Columns.Add(COLUMN_YOSO_KBN, GetType(String))
        yosoShikibetsuDt.Columns.Add(COLUMN_JUDGMENT_FLG, GetType(Boolean))
        yosoShikibetsuDt.Columns.Add(COLUMN_YOSO_OUTPUT_KBN, GetType(Integer))
        yosoShikibetsuDt.Columns.Add(COLUMN_YOSO_OUTPUT_KBN_URIAGE, GetType(Integer))
        yosoShikibetsuDt.Columns.Add(COLUMN_YOSO_OUTPUT_KBN_SHIIRE, GetType(Integer))

        ' Traced over the fixed list: the first five IDs get codes 1 to 5. The eight judgment IDs
        ' get sale codes 7 to 14 and purchase codes 31 to 38. RangeKyuyohi resets the single code
        ' to 17, so it and the twelve IDs after it get 17 to 29. The unused values 6, 15, 16, 30,
        ' 39 and 40 are the codes CreateTotalKamokuShukei gives its total rows.
        Dim yosoOutputKbn As Integer = 1            '予想出力区分
        Dim hankanhiYosoOutputKbn As Integer = 7    '表示判定を行う場合の予想出力区分(売上)
        Dim shisanYosoOutputKbn As Integer = 31     '表示判定を行う場合の予想出力区分(仕入)

        For Each yosoShikibetsuID As String In yosoShikibetsuIDList

            Dim dr As DataRow = yosoShikibetsuDt.NewRow

            ' The ID is embedded in quotes inside the filter expression, and only the first
            ' matching master row is used for the ID and YosoKbn.
            Dim rows() As ZaiYosoShikibetsuData.M_ZaiYosoShikibetsuRow = _
               CType(yosoShikibetsuData.M_ZaiYosoShikibetsu.Select(String.Format("YosoShikibetsuID = '{0}'", yosoShikibetsuID)),  _
               ZaiYosoShikibetsuData.M_ZaiYosoShikibetsuRow())

            dr(COLUMN_YOSO_SHIKIBETSU_ID) = rows(0).YosoShikibetsuID
            dr(COLUMN_YOSO_KBN) = rows(0).YosoKbn

            ' Membership is tested against the requested ID, so the numbering below follows the
            ' fixed list even if the master rows come back in another order.
            If Array.IndexOf(targetYosoShikibetsuIDs, yosoShikibetsuID) <> -1 Then

                '表示判定を行う場合
                dr(COLUMN_JUDGMENT_FLG) = True
                dr(COLUMN_YOSO_OUTPUT_KBN) = DBNull.Value
                dr(COLUMN_YOSO_OUTPUT_KBN_URIAGE) = hankanhiYosoOutputKbn
                dr(COLUMN_YOSO_OUTPUT_KBN_SHIIRE) = shisanYosoOutputKbn

                ' The sale and purchase counters advance together. The third judgment ID,
                ' RangeMukeiKoteiShisan, therefore gets 9 and 33, after 7/31 and 8/32 for the two
                ' before it.
                hankanhiYosoOutputKbn += 1
                shisanYosoOutputKbn += 1

            Else

                '表示判定を行わない場合
                If "RangeKyuyohi".Equals(yosoShikibetsuID) Then
                    ' The jump to 17 happens before this row is filled, so RangeKyuyohi itself
                    ' takes 17. The counter had reached 6 after the first five IDs and is not used
                    ' by the judgment IDs in between, so 6 stays free for a total row.
                    yosoOutputKbn = 17
                End If
                dr(COLUMN_JUDGMENT_FLG) = False
                dr(COLUMN_YOSO_OUTPUT_KBN) = yosoOutputKbn
                dr(COLUMN_YOSO_OUTPUT_KBN_URIAGE) = DBNull.Value
                dr(COLUMN_YOSO_OUTPUT_KBN_SHIIRE) = DBNull.Value

                ' Only non-judgment rows advance the single code; judgment rows leave it where it
                ' was.
                yosoOutputKbn += 1

            End If

            yosoShikibetsuDt.Rows.Add(dr)

        Next

        Return yosoShikibetsuDt

    End Function

    ''' <summary>
    ''' 科目集計ヘッダーを作成する
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキストデータ</param>
    ''' <param name="kiKbn">指定された期</param>
    ''' <param name="fromTsuki">指定された開始月</param>
    ''' <param name="toTsuki">指定された終了月</param>
    ''' <param name="outputJigyoNendoData">出力用事業年度</param>
    ''' <param name="zeiritsuList">消費税率一覧</param>
    ''' <returns>科目集計ヘッダー</returns>
    ''' <remarks></remarks>
    Private Function CreateKamokuShukeiHeader( _
        ByVal userContext As UserContextData, _
        ByVal kiKbn As Integer, _
        ByVal fromTsuki As Integer, _
        ByVal toTsuki As Integer, _
        ByVal outputJigyoNendoData As ZaiFw2OutputJigyoNendoInfoData, _
        ByVal zeiritsuList As List(Of Zeiritsu)) _
    As CZaiShKamokuShukeiHeaderData

        ' Exactly one header row is produced, holding the client, the period bounds and the four
        ' rate column names.
        Dim kamokuShukeiHeaderData As New CZaiShKamokuShukeiHeaderData

        '指定された期からデータを取得する
        Dim outputTsukisuRows As CZaiOutputTsukisuData.C_ZaiOutputTsukisuRow() =
            CType(outputJigyoNendoData.OutputTsukisuData.C_ZaiOutputTsukisu.Select(
            String.Format("KiKbn = {0} AND Tsuki = {1} AND YukoKbn = True", kiKbn, fromTsuki)),
            CZaiOutputTsukisuData.C_ZaiOutputTsukisuRow())

        ' The from-date parts come from the valid month row for fromTsuki, and the to-date parts
        ' from the valid month row for toTsuki; each uses the first match. When a month has no
        ' valid row in the given period, its date fields are left unset rather than raising an
        ' error.
        Dim outputTsukisuRows2 As CZaiOutputTsukisuData.C_ZaiOutputTsukisuRow() =
            CType(outputJigyoNendoData.OutputTsukisuData.C_ZaiOutputTsukisu.Select(
            String.Format("KiKbn = {0} AND Tsuki = {1} AND YukoKbn = True", kiKbn, toTsuki)),
            CZaiOutputTsukisuData.C_ZaiOutputTsukisuRow())

        Dim kamokuShukeiHeaderRow As CZaiShKamokuShukeiHeaderData.C_ZaiShKamokuShukeiHeaderRow = kamokuShukeiHeaderData.C_ZaiShKamokuShukeiHeader.NewC_ZaiShKamokuShukeiHeaderRow

        kamokuShukeiHeaderRow.NKomonsakiCode = userContext.Komonsaki.KomonsakiID
        kamokuShukeiHeaderRow.NKomonsakiName = userContext.Komonsaki.Name

        If outputTsukisuRows.Length <> 0 Then
            kamokuShukeiHeaderRow.NFromShutsuryokuGengo = outputTsukisuRows(0).NKikanFromEra
            kamokuShukeiHeaderRow.NFromShutsuryokuYear = outputTsukisuRows(0).NKikanFromYear
            kamokuShukeiHeaderRow.NFromShutsuryokuMonth = outputTsukisuRows(0).NKikanFromMonth
            kamokuShukeiHeaderRow.NFromShutsuryokuDay = outputTsukisuRows(0).NKikanFromDay
        End If

        If outputTsukisuRows2.Length <> 0 Then
            kamokuShukeiHeaderRow.NToShutsuryokuGengo = outputTsukisuRows2(0).NKikanToEra
            kamokuShukeiHeaderRow.NToShutsuryokuYear = outputTsukisuRows2(0).NKikanToYear
            kamokuShukeiHeaderRow.NToShutsuryokuMonth = outputTsukisuRows2(0).NKikanToMonth
            kamokuShukeiHeaderRow.NToShutsuryokuDay = outputTsukisuRows2(0).NKikanToDay
        End If

        ' The rate names are assigned after the row is added. A typed row stays writable once it
        ' is in its table, so this order does not change what is stored.
        kamokuShukeiHeaderData.C_ZaiShKamokuShukeiHeader.AddC_ZaiShKamokuShukeiHeaderRow(kamokuShukeiHeaderRow)

        ' Indexes 0 to 3 always exist because GetZeiritsuListByHasseiAri returns exactly four
        ' entries. A None entry gives an empty column name, and the breakdown leaves that column
        ' null.
        kamokuShukeiHeaderRow.NKaizei1Name = GetZeiritsuName(zeiritsuList(0))
        kamokuShukeiHeaderRow.NKaizei2Name = GetZeiritsuName(zeiritsuList(1))
        kamokuShukeiHeaderRow.NKaizei3Name = GetZeiritsuName(zeiritsuList(2))
        kamokuShukeiHeaderRow.NKaizei4Name = GetZeiritsuName(zeiritsuList(3))

        Return kamokuShukeiHeaderData

    End Function

    ''' <summary>
    ''' 科目集計に集計データを加算する
    ''' </summary>
    ''' <param name="kamokuShukeiMeisaiData">科目集計(明細)データ</param>
    ''' <param name="yosoShikibetsuData">予想識別一覧テーブル</param>
    ''' <returns>科目集計データ</returns>
    ''' <remarks></remarks>
    Private Function CreateKamokuShukei( _
    ByVal kamokuShukeiMeisaiData As CZaiShKamokuShukeiMeisaiData, _
    ByVal yosoShikibetsuData As DataTable) _
    As CZaiShKamokuShukeiData

        '-----------------------------------------------------------------
        ' データ集計
        '-----------------------------------------------------------------

        Dim kamokuShukeiData As New CZaiShKamokuShukeiData

        ' 科目集計(明細)の行数だけループする
        For Each kamokuShukeiMeisaiRow As CZaiShKamokuShukeiMeisaiData.C_ZaiShKamokuShukeiMeisaiRow In kamokuShukeiMeisaiData.C_ZaiShKamokuShukeiMeisai.Rows

            ' One summary row is produced for each detail row, in detail order; no grouping
            ' happens at this stage.
            Dim kamokuShukeiRow As CZaiShKamokuShukeiData.C_ZaiShKamokuShukeiRow = kamokuShukeiData.C_ZaiShKamokuShukei.NewC_ZaiShKamokuShukeiRow

            kamokuShukeiRow.NHyoKbn = kamokuShukeiMeisaiRow.NHyoKbn                   '表区分           
            kamokuShukeiRow.NGyoRenban = kamokuShukeiMeisaiRow.NGyoRenban             '行連番           

            '括弧文字取得区分
            If "0".Equals(kamokuShukeiMeisaiRow.NameKakkoKbn) Then
                ' Bracket codes "0" to "3" map to none, 【】, 〔〕 and （）. Any other code leaves both
                ' bracket columns untouched.
                kamokuShukeiRow.NNameKakkoL = String.Empty
                kamokuShukeiRow.NNameKakkoR = String.Empty
            ElseIf "1".Equals(kamokuShukeiMeisaiRow.NameKakkoKbn) Then
                kamokuShukeiRow.NNameKakkoL = "【"
                kamokuShukeiRow.NNameKakkoR = "】"
            ElseIf "2".Equals(kamokuShukeiMeisaiRow.NameKakkoKbn) Then
                kamokuShukeiRow.NNameKakkoL = "〔"
                kamokuShukeiRow.NNameKakkoR = "〕"
            ElseIf "3".Equals(kamokuShukeiMeisaiRow.NameKakkoKbn) Then
                kamokuShukeiRow.NNameKakkoL = "（"
                kamokuShukeiRow.NNameKakkoR = "）"
            End If

            kamokuShukeiRow.NKasenKbn = kamokuShukeiMeisaiRow.NKasenKbn               '下線区分           
            kamokuShukeiRow.NAmikakeKbn = kamokuShukeiMeisaiRow.NKasenKbn             '網掛区分           

            ' The detail's UriageShiireKbn matters here only for judgment IDs, where it selects
            ' the sale code or the purchase code. A detail whose YosoKbn matches no master row
            ' gets code 0.
            kamokuShukeiRow.NYosoOutputKbn = GetYosoOutputKbn(kamokuShukeiMeisaiRow.YosoKbn, kamokuShukeiMeisaiRow.UriageShiireKbn, yosoShikibetsuData)

            kamokuShukeiRow.NKamokuKbn = kamokuShukeiMeisaiRow.NKamokuKbn             '科目区分           
            kamokuShukeiRow.NGokeiKamokuKbn = kamokuShukeiMeisaiRow.NGokeiKamokuKbn   '合計科目区分       

            ' The detail's own flag is copied first and then overridden. Any row whose output code
            ' falls in 17 to 29, the block starting at RangeKyuyohi, becomes purchase ("1")
            ' whatever the detail says. A row with code 0 keeps the detail's flag.
            kamokuShukeiRow.NUriageShiireKbn = kamokuShukeiMeisaiRow.NUriageShiireKbn '売上仕入区分       
            If Not kamokuShukeiRow.IsYosoOutputKbnNull AndAlso _
               17 <= kamokuShukeiRow.YosoOutputKbn AndAlso kamokuShukeiRow.YosoOutputKbn <= 29 Then
                '支出の部場合、売上/仕入区分は仕入を設定する
                kamokuShukeiRow.NUriageShiireKbn = URIAGE_SHIIRE_KBN_SHIIRE
            End If

            If "1".Equals(kamokuShukeiMeisaiRow.KamokuKbn) Then
                '補助科目の場合

                kamokuShukeiRow.NHyojiName = kamokuShukeiMeisaiRow.HojoHyojiName.Replace("　", " ").Replace(" ", String.Empty)

            Else

                '科目の場合

                If "0".Equals(kamokuShukeiMeisaiRow.NameKbn) Then

                    ' 科目の表示名を設定
                    If "0".Equals(kamokuShukeiMeisaiRow.GokeiKamokuKbn) Then
                        '合計科目区分 ＝ '0(科目)'の場合、科目の表示名
                        kamokuShukeiRow.NHyojiName = kamokuShukeiMeisaiRow.HyojiName.Replace("　", " ").Replace(" ", String.Empty)
                    ElseIf "1".Equals(kamokuShukeiMeisaiRow.GokeiKamokuKbn) Then
                        '合計科目区分 ＝ '1(合計科目)'の場合、合計科目の表示名
                        kamokuShukeiRow.NHyojiName = kamokuShukeiMeisaiRow.GokeiHyojiName.Replace("　", " ").Replace(" ", String.Empty)
                    End If

                ElseIf "1".Equals(kamokuShukeiMeisaiRow.NameKbn) Then
                    '指定表示名の場合

                    kamokuShukeiRow.NHyojiName = kamokuShukeiMeisaiRow.ShiteiHyojiNameH.Replace("　", " ").Replace(" ", String.Empty)

                End If

            End If

            kamokuShukeiRow.NKamokuCode = kamokuShukeiMeisaiRow.NKamokuCodeChar       '科目コード         
            kamokuShukeiRow.NHojoCode = kamokuShukeiMeisaiRow.NHojoCode               '補助コード         
            ' The amounts from here on are copied column by column. The tax-free pair below
            ' branches on the summary row's flag, so it sees the purchase override applied above.
            kamokuShukeiRow.NZogenGaku = kamokuShukeiMeisaiRow.NKichuZogengaku        '期中増減額    

            '課否取引
            If "0".Equals(kamokuShukeiRow.UriageShiireKbn) Then
                '売上/仕入区分 = "0:売上"のとき、不課税取引・非課税取引の金額を設定する

                kamokuShukeiRow.NFukazeiGaku = kamokuShukeiMeisaiRow.NFukazeiTorihiki '不課税取引金額		
                kamokuShukeiRow.NHikazeiGaku = kamokuShukeiMeisaiRow.NHikazeiTorihiki '非課税取引金額		

            Else
                '売上/仕入区分 = "1:仕入"のとき、不課税取引と非課税取引の合計を設定する
                kamokuShukeiRow.NFukazeiGaku = kamokuShukeiMeisaiRow.FukazeiTorihiki + kamokuShukeiMeisaiRow.HikazeiTorihiki '不課税取引金額(不課税＋非課税)
                ' Any flag other than "0" reaches this branch, including rows forced to purchase.
                ' The exempt amount has already been folded into FukazeiGaku (300 non-taxable and
                ' 200 exempt give 500), so the exempt column is nulled and the purchase side shows
                ' one combined figure.
                kamokuShukeiRow.SetHikazeiGakuNull()    '非課税取引金額(NULL)
            End If

            kamokuShukeiRow.NYushutsuGaku = kamokuShukeiMeisaiRow.NYushutsuTorihiki   '輸出取引等金額    

            'I.課税取引
            kamokuShukeiRow.NTokuteiKazeiShiire = kamokuShukeiMeisaiRow.NTokuteiKazeiShiire       '特定課税仕入
            ' The 3 and 4 percent rates have no TokuteiKazeiShiire columns. GetZeigaku accordingly
            ' returns null for them in the specific-purchase section.
            kamokuShukeiRow.NKazeiTorihikiTotal = kamokuShukeiMeisaiRow.NKazeiTorihikiTotal       '課税取引合計
            kamokuShukeiRow.NKazeiTorihiki3percent = kamokuShukeiMeisaiRow.NKazeiTorihiki3percent '課税売上3パーセント
            kamokuShukeiRow.NKazeiTorihiki4percent = kamokuShukeiMeisaiRow.NKazeiTorihiki4percent '課税売上4パーセント

            kamokuShukeiRow.NKazeiTorihiki6_3percent = kamokuShukeiMeisaiRow.NKazeiTorihiki6_3percent     '課税売上6.3パーセント
            kamokuShukeiRow.NKazeiTorihiki6_24percent = kamokuShukeiMeisaiRow.NKazeiTorihiki6_24percent   '課税売上6.24パーセント
            kamokuShukeiRow.NKazeiTorihiki7_8percent = kamokuShukeiMeisaiRow.NKazeiTorihiki7_8percent     '課税売上7.8パーセント

            'II.課税仕入
            kamokuShukeiRow.NKazeiKamotsuTotal = kamokuShukeiMeisaiRow.NKazeiKamotsuTotal   '課税貨物(課税仕入合計)
            kamokuShukeiRow.NKazeiKamotsu3percent = kamokuShukeiMeisaiRow.NKazeiKamotsu3percent     '課税貨物(課税仕入3パーセント)
            kamokuShukeiRow.NKazeiKamotsu4percent = kamokuShukeiMeisaiRow.NKazeiKamotsu4percent     '課税貨物(課税仕入4パーセント)
            kamokuShukeiRow.NKazeiKamotsu6_3percent = kamokuShukeiMeisaiRow.NKazeiKamotsu6_3percent   '課税貨物(課税仕入6.3パーセント)
            kamokuShukeiRow.NKazeiKamotsu6_24percent = kamokuShukeiMeisaiRow.NKazeiKamotsu6_24percent '課税貨物(課税仕入6.24パーセント)
            kamokuShukeiRow.NKazeiKamotsu7_8percent = kamokuShukeiMeisaiRow.NKazeiKamotsu7_8percent   '課税貨物(課税仕入7.8パーセント)

            kamokuShukeiRow.NKazeiShiireTotal = kamokuShukeiMeisaiRow.NKazeiShiireTotal     '課税仕入合計
            kamokuShukeiRow.NKazeiShiire3percent = kamokuShukeiMeisaiRow.NKazeiShiire3percent       '課税仕入3パーセント
            kamokuShukeiRow.NKazeiShiire4percent = kamokuShukeiMeisaiRow.NKazeiShiire4percent       '課税仕入4パーセント

            kamokuShukeiRow.NKazeiShiire6_3percent = kamokuShukeiMeisaiRow.NKazeiShiire6_3percent   '課税仕入6.3パーセント
            kamokuShukeiRow.NKazeiShiire6_24percent = kamokuShukeiMeisaiRow.NKazeiShiire6_24percent '課税仕入6.24パーセント
            kamokuShukeiRow.NKazeiShiire7_8percent = kamokuShukeiMeisaiRow.NKazeiShiire7_8percent   '課税仕入7.8パーセント

            kamokuShukeiRow.NTokuteiKazeiShiireTotal = kamokuShukeiMeisaiRow.NTokuteiKazeiShiireTotal     '特定課税仕入合計
            kamokuShukeiRow.NTokuteiKazeiShiire6_3percent = kamokuShukeiMeisaiRow.NTokuteiKazeiShiire6_3percent     '特定課税仕入6.3パーセント
            kamokuShukeiRow.NTokuteiKazeiShiire6_24percent = kamokuShukeiMeisaiRow.NTokuteiKazeiShiire6_24percent   '特定課税仕入6.24パーセント
            kamokuShukeiRow.NTokuteiKazeiShiire7_8percent = kamokuShukeiMeisaiRow.NTokuteiKazeiShiire7_8percent     '特定課税仕入7.8パーセント

            kamokuShukeiData.C_ZaiShKamokuShukei.AddC_ZaiShKamokuShukeiRow(kamokuShukeiRow)

        Next

        Return kamokuShukeiData

    End Function

    ''' <summary>
    ''' 予想区分から予想出力区分を取得する
    ''' </summary>
    ''' <param name="yosoKbn">予想区分</param>
    ''' <param name="uriageShiireKbn">売上仕入区分</param>
    ''' <param name="yosoShikibetsuData">予想識別一覧テーブル</param>
    ''' <returns>予想出力区分</returns>
    ''' <remarks></remarks>
    Private Function GetYosoOutputKbn( _
    ByVal yosoKbn As String, _
    ByVal uriageShiireKbn As String, _
    ByVal yosoShikibetsuData As DataTable) As Integer

        ' Stays 0 when no row matches. It also stays 0 when every matching row is a judgment row
        ' and the flag is neither "0" nor "1". Code 0 lies outside every total range, so such rows
        ' are counted in no total.
        Dim returnValue As Integer

        For Each yosoShikibetsuRow As DataRow In yosoShikibetsuData.Rows

            ' The match is a prefix test in table order. The first master row whose YosoKbn forms
            ' the leading part of the detail's YosoKbn wins, so a shorter code listed earlier
            ' takes precedence over a longer one listed later.
            If yosoKbn.StartsWith(NStr(yosoShikibetsuRow(COLUMN_YOSO_KBN))) Then

                ' For a judgment row with a flag other than "0" or "1", no branch exits, and the
                ' search moves on to later rows.
                If Not NBool(yosoShikibetsuRow(COLUMN_JUDGMENT_FLG)) Then

                    '表示判定を行わない場合
                    returnValue = NInt(yosoShikibetsuRow(COLUMN_YOSO_OUTPUT_KBN))
                    Exit For

                ElseIf "0".Equals(uriageShiireKbn) Then

                    '表示判定を行う場合
                    returnValue = NInt(yosoShikibetsuRow(COLUMN_YOSO_OUTPUT_KBN_URIAGE))
                    Exit For

                ElseIf "1".Equals(uriageShiireKbn) Then

                    '表示判定を行う場合
                    returnValue = NInt(yosoShikibetsuRow(COLUMN_YOSO_OUTPUT_KBN_SHIIRE))
                    Exit For

                End If
            End If

        Next

        Return returnValue

    End Function

    ''' <summary>
    ''' 科目集計に合計データを加算する
    ''' </summary>
    ''' <param name="kamokuShukeiData">科目集計データ</param>
    ''' <returns>科目集計データ</returns>
    ''' <remarks></remarks>
    Private Function CreateTotalKamokuShukei( _
    ByVal kamokuShukeiData As CZaiShKamokuShukeiData) _
    As CZaiShKamokuShukeiData

        ' Works on a copy so the input dataset is not changed. Totals are appended to the copy,
        ' while rows are always selected from the original, so a new total row is never counted in
        ' a later group.
        Dim resultData As CZaiShKamokuShukeiData = _
            CType(kamokuShukeiData.Copy, CZaiShKamokuShukeiData)

        ' The three arrays are parallel by index: entry i gives a total's output code, its label
        ' and the filter for the codes it sums. Each total code sits just past its range: 6 after
        ' 1-5, 15 after 7-14, 30 after 17-29 and 39 after 31-38. The grand totals 16 and 40 cover
        ' both ranges on their side, so sorting by code places every total below its rows.
        Dim yosoOutputKbnList As Integer() = New Integer() {6, 15, 16, 30, 39, 40}
        Dim totalNameList As String() = New String() {"収入（損益）計", "固定資産等譲渡計", "売上要素合計", "支出（損益）計", "固定資産等取得計", "仕入要素合計"}
        Dim yosoOutputKbnCondition As String() = New String() {
            "1 <= YosoOutputKbn AND YosoOutputKbn <= 5", _
            "7 <= YosoOutputKbn AND YosoOutputKbn <= 14", _
            "((1 <= YosoOutputKbn AND YosoOutputKbn <= 5) OR (7 <= YosoOutputKbn AND YosoOutputKbn <= 14))", _
            "17 <= YosoOutputKbn AND YosoOutputKbn <= 29", _
            "31 <= YosoOutputKbn AND YosoOutputKbn <= 38", _
            "((17 <= YosoOutputKbn AND YosoOutputKbn <= 29) OR (31 <= YosoOutputKbn AND YosoOutputKbn <= 38))"
            }

        ' An empty input returns the empty copy, and no total rows are created.
        If kamokuShukeiData.C_ZaiShKamokuShukei.Rows.Count = 0 Then
            Return resultData
        End If

        ' Only plain account rows are summed: GokeiKamokuKbn '0' and KamokuKbn '0' exclude total
        ' accounts and sub-accounts, so no amount is counted twice. Example: a row with code 2 and
        ' ZogenGaku 100 plus a row with code 9 and ZogenGaku 50 give totals of 100 (code 6), 50
        ' (code 15) and 150 (code 16). A group with no matching row gets no total row.
        For tempCntIdx As Integer = 0 To 5
            '各予想出力区分に応じて集計を分ける
            Dim rows As CZaiShKamokuShukeiData.C_ZaiShKamokuShukeiRow() =
                CType(kamokuShukeiData.C_ZaiShKamokuShukei.Select(String.Format("GokeiKamokuKbn = '0' AND KamokuKbn = '0' AND {0}", yosoOutputKbnCondition(tempCntIdx))),
                     CZaiShKamokuShukeiData.C_ZaiShKamokuShukeiRow())

            Dim resultRow As CZaiShKamokuShukeiData.C_ZaiShKamokuShukeiRow
            Dim sumZogen As Decimal = 0
            Dim sumFukazei As Decimal = 0
            Dim sumHikazei As Decimal = 0
            Dim sumYushutsu As Decimal = 0
            Dim sumTokuteiKazei As Decimal = 0
            Dim sumKazeiTorihikiTotal As Decimal = 0
            Dim sumKazeiTorihiki3par As Decimal = 0
            Dim sumKazeiTorihiki4par As Decimal = 0
            Dim sumKazeiTorihiki63par As Decimal = 0
            Dim sumKazeiTorihiki624par As Decimal = 0
            Dim sumKazeiTorihiki78par As Decimal = 0
            Dim sumKazeiKamotsuTotal As Decimal = 0
            Dim sumKazeiKamotsu3par As Decimal = 0
            Dim sumKazeiKamotsu4par As Decimal = 0
            Dim sumKazeiKamotsu63par As Decimal = 0
            Dim sumKazeiKamotsu624par As Decimal = 0
            Dim sumKazeiKamotsu78par As Decimal = 0
            Dim sumKazeishiireTotal As Decimal = 0
            Dim sumKazeishiire3par As Decimal = 0
            Dim sumKazeishiire4par As Decimal = 0
            Dim sumKazeishiire63par As Decimal = 0
            Dim sumKazeishiire624par As Decimal = 0
            Dim sumKazeishiire78par As Decimal = 0
            Dim sumTokuteiKazeishiireTotal As Decimal = 0
            Dim sumTokuteiKazeishiire63par As Decimal = 0
            Dim sumTokuteiKazeishiire624par As Decimal = 0
            Dim sumTokuteiKazeishiire78par As Decimal = 0

            If rows.Length <> 0 Then
                '行が存在する場合

                resultRow = resultData.C_ZaiShKamokuShukei.NewC_ZaiShKamokuShukeiRow()

                For Each row As CZaiShKamokuShukeiData.C_ZaiShKamokuShukeiRow In rows
                    '各金額集計
                    sumZogen = sumZogen + row.ZogenGaku
                    sumFukazei = sumFukazei + row.FukazeiGaku
                    sumHikazei = sumHikazei + row.HikazeiGaku
                    sumYushutsu = sumYushutsu + row.YushutsuGaku
                    sumTokuteiKazei = sumTokuteiKazei + row.TokuteiKazeiShiire
                    sumKazeiTorihikiTotal = sumKazeiTorihikiTotal + row.KazeiTorihikiTotal
                    sumKazeiTorihiki3par = sumKazeiTorihiki3par + row.KazeiTorihiki3percent
                    sumKazeiTorihiki4par = sumKazeiTorihiki4par + row.KazeiTorihiki4percent

                    sumKazeiTorihiki63par = sumKazeiTorihiki63par + row.KazeiTorihiki6_3percent
                    sumKazeiTorihiki624par = sumKazeiTorihiki624par + row.KazeiTorihiki6_24percent
                    sumKazeiTorihiki78par = sumKazeiTorihiki78par + row.KazeiTorihiki7_8percent

                    sumKazeiKamotsuTotal = sumKazeiKamotsuTotal + row.KazeiKamotsuTotal
                    sumKazeiKamotsu3par = sumKazeiKamotsu3par + row.KazeiKamotsu3percent
                    sumKazeiKamotsu4par = sumKazeiKamotsu4par + row.KazeiKamotsu4percent
                    sumKazeiKamotsu63par = sumKazeiKamotsu63par + row.KazeiKamotsu6_3percent
                    sumKazeiKamotsu624par = sumKazeiKamotsu624par + row.KazeiKamotsu6_24percent
                    sumKazeiKamotsu78par = sumKazeiKamotsu78par + row.KazeiKamotsu7_8percent

                    sumKazeishiireTotal = sumKazeishiireTotal + row.KazeiShiireTotal
                    sumKazeishiire3par = sumKazeishiire3par + row.KazeiShiire3percent
                    sumKazeishiire4par = sumKazeishiire4par + row.KazeiShiire4percent
                    sumKazeishiire63par = sumKazeishiire63par + row.KazeiShiire6_3percent
                    sumKazeishiire624par = sumKazeishiire624par + row.KazeiShiire6_24percent
                    sumKazeishiire78par = sumKazeishiire78par + row.KazeiShiire7_8percent

                    sumTokuteiKazeishiireTotal = sumTokuteiKazeishiireTotal + row.TokuteiKazeiShiireTotal
                    sumTokuteiKazeishiire63par = sumTokuteiKazeishiire63par + row.TokuteiKazeiShiire6_3percent
                    sumTokuteiKazeishiire624par = sumTokuteiKazeishiire624par + row.TokuteiKazeiShiire6_24percent
                    sumTokuteiKazeishiire78par = sumTokuteiKazeishiire78par + row.TokuteiKazeiShiire7_8percent

                Next

                '列設定
                resultRow.NHyoKbn = 1
                resultRow.NGyoRenban = 1
                resultRow.NNameKakkoL = "【"
                resultRow.NNameKakkoR = "】"
                ' Total rows get underline and shading "2" and the 【】 brackets. KamokuKbn is null
                ' and GokeiKamokuKbn is "1", so these rows never satisfy the selection filter
                ' above.
                resultRow.NKasenKbn = "2"
                resultRow.NAmikakeKbn = "2"
                resultRow.NYosoOutputKbn = yosoOutputKbnList(tempCntIdx)
                resultRow.SetKamokuKbnNull()
                resultRow.NGokeiKamokuKbn = "1"

                ' Indexes 0 to 2 are the sale-side totals and 3 to 5 the purchase-side totals.
                ' This matches the purchase flag that CreateKamokuShukei forces for codes 17 to
                ' 29.
                If tempCntIdx < 3 Then
                    resultRow.NUriageShiireKbn = "0"
                Else
                    resultRow.NUriageShiireKbn = "1"
                End If

                resultRow.NHyojiName = totalNameList(tempCntIdx)

                resultRow.SetKamokuCodeNull()     '科目コード         
                resultRow.SetHojoCodeNull()       '補助コード

                '集計金額の設定
                resultRow.NZogenGaku = sumZogen
                resultRow.NFukazeiGaku = sumFukazei
                resultRow.NHikazeiGaku = sumHikazei
                resultRow.NYushutsuGaku = sumYushutsu

                resultRow.NTokuteiKazeiShiire = sumTokuteiKazei
                resultRow.NKazeiTorihikiTotal = sumKazeiTorihikiTotal
                resultRow.NKazeiTorihiki3percent = sumKazeiTorihiki3par
                resultRow.NKazeiTorihiki4percent = sumKazeiTorihiki4par

                resultRow.NKazeiTorihiki6_3percent = sumKazeiTorihiki63par
                resultRow.NKazeiTorihiki6_24percent = sumKazeiTorihiki624par
                resultRow.NKazeiTorihiki7_8percent = sumKazeiTorihiki78par

                resultRow.NKazeiKamotsuTotal = sumKazeiKamotsuTotal
                resultRow.NKazeiKamotsu3percent = sumKazeiKamotsu3par
                resultRow.NKazeiKamotsu4percent = sumKazeiKamotsu4par
                resultRow.NKazeiKamotsu6_3percent = sumKazeiKamotsu63par
                resultRow.NKazeiKamotsu6_24percent = sumKazeiKamotsu624par
                resultRow.NKazeiKamotsu7_8percent = sumKazeiKamotsu78par

                resultRow.NKazeiShiireTotal = sumKazeishiireTotal
                resultRow.NKazeiShiire3percent = sumKazeishiire3par
                resultRow.NKazeiShiire4percent = sumKazeishiire4par
                resultRow.NKazeiShiire6_3percent = sumKazeishiire63par
                resultRow.NKazeiShiire6_24percent = sumKazeishiire624par
                resultRow.NKazeiShiire7_8percent = sumKazeishiire78par

                resultRow.NTokuteiKazeiShiireTotal = sumTokuteiKazeishiireTotal
                resultRow.NTokuteiKazeiShiire6_3percent = sumTokuteiKazeishiire63par
                resultRow.NTokuteiKazeiShiire6_24percent = sumTokuteiKazeishiire624par
                resultRow.NTokuteiKazeiShiire7_8percent = sumTokuteiKazeishiire78par

                resultData.C_ZaiShKamokuShukei.AddC_ZaiShKamokuShukeiRow(resultRow)

            End If
        Next

        Return resultData

    End Function

    ''' <summary>
    ''' 科目集計をソートする
    ''' </summary>
    ''' <param name="kamokuShukeiData">科目集計テーブル</param>
    ''' <returns>科目集計テーブル</returns>
    ''' <remarks></remarks>
    Private Function SortKamokuShukei(ByVal kamokuShukeiData As CZaiShKamokuShukeiData) As CZaiShKamokuShukeiData

        Dim rowsSort As CZaiShKamokuShukeiData.C_ZaiShKamokuShukeiRow()
        Dim returnRowSort As CZaiShKamokuShukeiData.C_ZaiShKamokuShukeiRow
        Dim returnData As New CZaiShKamokuShukeiData

        If kamokuShukeiData.C_ZaiShKamokuShukei.Rows.Count = 0 Then
            Return returnData
        End If

        ' The sort keys run from output code down to sub-account code, so each total row, which
        ' has a code of its own, follows the rows it sums. Select only returns an ordered array,
        ' so the rows are copied into a new dataset to fix that order in the table.
        rowsSort = CType(kamokuShukeiData.C_ZaiShKamokuShukei.Select(String.Empty, _
            "YosoOutputKbn, HyoKbn, GyoRenban, KamokuCode, KamokuKbn, HojoCode"), _
            CZaiShKamokuShukeiData.C_ZaiShKamokuShukeiRow())

        For i As Integer = 0 To rowsSort.Length - 1
            returnRowSort = returnData.C_ZaiShKamokuShukei.NewC_ZaiShKamokuShukeiRow
            ' ItemArray copies every column value, including KasenKbn, before the underline
            ' adjustment below may change it.
            returnRowSort.ItemArray = rowsSort(i).ItemArray

            '次の行と売上/仕入区分が同じで、下線区分が次の行より小さい場合は次の行の下線区分を設定する
            If i <> rowsSort.Length - 1 AndAlso rowsSort(i).UriageShiireKbn.Equals(rowsSort(i + 1).UriageShiireKbn) AndAlso rowsSort(i).KasenKbn.CompareTo(rowsSort(i + 1).KasenKbn) < 0 Then

                ' Only the next row in sorted order is consulted, and its original value is used,
                ' so a raise does not chain. For example, KasenKbn "0", "1", "2" on three
                ' same-side rows become "1", "2", "2". Rows whose next row is on the other side
                ' are not changed, and neither is the last row.
                returnRowSort.NKasenKbn = rowsSort(i + 1).KasenKbn

            End If

            returnData.C_ZaiShKamokuShukei.AddC_ZaiShKamokuShukeiRow(returnRowSort)
        Next
        Return returnData

    End Function

    ''' <summary>
    ''' 科目集計(税別)を作成する
    ''' </summary>
    ''' <param name="kamokuShukeiData">科目集計データ</param>
    ''' <param name="zeiritsuList">消費税率一覧</param>
    ''' <returns>科目集計(税別)データ</returns>
    ''' <remarks></remarks>
    Private Function CreateKamokuShukeiZeiBetsu( _
        ByVal kamokuShukeiData As CZaiShKamokuShukeiData, _
        ByVal zeiritsuList As List(Of Zeiritsu)) _
    As CZaiShKamokuShukeiZeiBetsuData

        '作業用の科目集計(税別)データ
        Dim kamokuShukeiZeiBetsuTempData As New CZaiShKamokuShukeiZeiBetsuData
        ' Rows are built in a scratch dataset and then copied into this one in sorted order, so
        ' the returned table's row order is the report order.
        Dim kamokuShukeiZeiBetsuData As New CZaiShKamokuShukeiZeiBetsuData
        Dim kamokuShukeiZeiBetsuRow As CZaiShKamokuShukeiZeiBetsuData.C_ZaiShKamokuShukeiZeiBetsuRow

        Dim kamokuShukeiRow As CZaiShKamokuShukeiData.C_ZaiShKamokuShukeiRow
        Dim kamokuShukeiZeiBetsuTokuteikazeiRow As CZaiShKamokuShukeiZeiBetsuData.C_ZaiShKamokuShukeiZeiBetsuRow
        Dim kamokuShukeiZeiBetsuSumRow As CZaiShKamokuShukeiZeiBetsuData.C_ZaiShKamokuShukeiZeiBetsuRow

        Dim existTokuteiKazeShiire As Boolean = False
        Dim existKazeKamotsu As Boolean

        ' Whether the TokuteiKazeiShiire and KazeiKamotsu sections exist is decided once for the
        ' whole table. If any purchase row has a nonzero total, every purchase row gets that
        ' section, even rows whose own amounts are zero or null.
        If 0 < kamokuShukeiData.C_ZaiShKamokuShukei.Select( _
                "UriageShiireKbn ='1' and (TokuteiKazeiShiireTotal is not null and TokuteiKazeiShiireTotal <> 0)").Length Then
            existTokuteiKazeShiire = True
        End If

        '   existKazeKamotsu = True　でなければ課税貨物は作らない
        Dim kamokuShukeiKazeKamotsuRows As CZaiShKamokuShukeiData.C_ZaiShKamokuShukeiRow()
        kamokuShukeiKazeKamotsuRows = CType( _
            kamokuShukeiData.C_ZaiShKamokuShukei.Select( _
            "UriageShiireKbn ='1' and (KazeiKamotsuTotal is not null  and  KazeiKamotsuTotal <> 0)", ""), _
            CZaiShKamokuShukeiData.C_ZaiShKamokuShukeiRow())

        existKazeKamotsu = False
        If Not kamokuShukeiKazeKamotsuRows Is Nothing Then
            If kamokuShukeiKazeKamotsuRows.Length > 0 Then
                existKazeKamotsu = True
            End If
        End If

        ' Each summary row, totals included, yields one section-0 row if it is a sale row. A
        ' purchase row yields a section-1 row plus the optional section-2 and section-3 rows. A
        ' row with any other flag is built but never added.
        For Each kamokuShukeiRow In kamokuShukeiData.C_ZaiShKamokuShukei.Rows

            '集計表区分
            '0=課税取引
            kamokuShukeiZeiBetsuRow = kamokuShukeiZeiBetsuTempData.C_ZaiShKamokuShukeiZeiBetsu.NewC_ZaiShKamokuShukeiZeiBetsuRow

            kamokuShukeiZeiBetsuRow.NHyoKbn = kamokuShukeiRow.NHyoKbn                   '表区分           
            kamokuShukeiZeiBetsuRow.NGyoRenban = kamokuShukeiRow.NGyoRenban             '行連番           
            kamokuShukeiZeiBetsuRow.NNameKakkoL = kamokuShukeiRow.NNameKakkoL           '名称括弧(左)     
            kamokuShukeiZeiBetsuRow.NNameKakkoR = kamokuShukeiRow.NNameKakkoR           '名称括弧(右)     
            kamokuShukeiZeiBetsuRow.NKasenKbn = kamokuShukeiRow.NKasenKbn               '下線区分           
            kamokuShukeiZeiBetsuRow.NAmikakeKbn = kamokuShukeiRow.NAmikakeKbn           '網掛区分
            kamokuShukeiZeiBetsuRow.NYosoOutputKbn = kamokuShukeiRow.NYosoOutputKbn     '予想出力区分       
            kamokuShukeiZeiBetsuRow.NKamokuKbn = kamokuShukeiRow.NKamokuKbn             '科目区分           
            kamokuShukeiZeiBetsuRow.NGokeiKamokuKbn = kamokuShukeiRow.NGokeiKamokuKbn   '合計科目区分       
            kamokuShukeiZeiBetsuRow.NUriageShiireKbn = kamokuShukeiRow.NUriageShiireKbn '売上仕入区分       
            kamokuShukeiZeiBetsuRow.NHyojiName = kamokuShukeiRow.NHyojiName             '名称(表示)       
            kamokuShukeiZeiBetsuRow.NKamokuCode = kamokuShukeiRow.NKamokuCode           '科目コード         
            kamokuShukeiZeiBetsuRow.NHojoCode = kamokuShukeiRow.NHojoCode               '補助コード         

            '売上／仕入区分ごと(売上の場合は課税取引データを作成する)
            If "0".Equals(kamokuShukeiRow.UriageShiireKbn) Then

                ' Each rate column takes the amount for the rate at the same position in
                ' zeiritsuList, so the four columns line up with the four names in the header.
                kamokuShukeiZeiBetsuRow.ShukeiHyoKbn = "0"
                kamokuShukeiZeiBetsuRow.NKaizeiTotal = kamokuShukeiRow.NKazeiTorihikiTotal
                kamokuShukeiZeiBetsuRow.NKaizei1 = GetZeigaku(kamokuShukeiRow, "0", zeiritsuList(0))
                kamokuShukeiZeiBetsuRow.NKaizei2 = GetZeigaku(kamokuShukeiRow, "0", zeiritsuList(1))
                kamokuShukeiZeiBetsuRow.NKaizei3 = GetZeigaku(kamokuShukeiRow, "0", zeiritsuList(2))
                kamokuShukeiZeiBetsuRow.NKaizei4 = GetZeigaku(kamokuShukeiRow, "0", zeiritsuList(3))
                kamokuShukeiZeiBetsuTempData.C_ZaiShKamokuShukeiZeiBetsu.AddC_ZaiShKamokuShukeiZeiBetsuRow(kamokuShukeiZeiBetsuRow)

            ElseIf "1".Equals(kamokuShukeiRow.UriageShiireKbn) Then
                '仕入の場合は課税仕入、特定課税仕入、課税貨物のデータを作成する

                '仕入(共通部分をコピーしておく)
                kamokuShukeiZeiBetsuTokuteikazeiRow = kamokuShukeiZeiBetsuTempData.C_ZaiShKamokuShukeiZeiBetsu.NewC_ZaiShKamokuShukeiZeiBetsuRow
                ' The copies are taken before any section-specific column is set. The section-2
                ' and section-3 rows therefore start with only the shared columns and never
                ' inherit section 1's amounts.
                kamokuShukeiZeiBetsuTokuteikazeiRow.ItemArray = kamokuShukeiZeiBetsuRow.ItemArray

                kamokuShukeiZeiBetsuSumRow = kamokuShukeiZeiBetsuTempData.C_ZaiShKamokuShukeiZeiBetsu.NewC_ZaiShKamokuShukeiZeiBetsuRow
                kamokuShukeiZeiBetsuSumRow.ItemArray = kamokuShukeiZeiBetsuRow.ItemArray

                '１・課税仕入
                kamokuShukeiZeiBetsuRow.ShukeiHyoKbn = "1"

                kamokuShukeiZeiBetsuRow.NKaizeiTotal = kamokuShukeiRow.NKazeiShiireTotal
                kamokuShukeiZeiBetsuRow.NKaizei1 = GetZeigaku(kamokuShukeiRow, "1", zeiritsuList(0))
                kamokuShukeiZeiBetsuRow.NKaizei2 = GetZeigaku(kamokuShukeiRow, "1", zeiritsuList(1))
                kamokuShukeiZeiBetsuRow.NKaizei3 = GetZeigaku(kamokuShukeiRow, "1", zeiritsuList(2))
                kamokuShukeiZeiBetsuRow.NKaizei4 = GetZeigaku(kamokuShukeiRow, "1", zeiritsuList(3))
                kamokuShukeiZeiBetsuTempData.C_ZaiShKamokuShukeiZeiBetsu.AddC_ZaiShKamokuShukeiZeiBetsuRow(kamokuShukeiZeiBetsuRow)

                '２・特定課税仕入
                If existTokuteiKazeShiire Then
                    kamokuShukeiZeiBetsuTokuteikazeiRow.ShukeiHyoKbn = "2"
                    kamokuShukeiZeiBetsuTokuteikazeiRow.NKaizeiTotal = kamokuShukeiRow.NTokuteiKazeiShiireTotal
                    kamokuShukeiZeiBetsuTokuteikazeiRow.NKaizei1 = GetZeigaku(kamokuShukeiRow, "2", zeiritsuList(0))
                    kamokuShukeiZeiBetsuTokuteikazeiRow.NKaizei2 = GetZeigaku(kamokuShukeiRow, "2", zeiritsuList(1))
                    kamokuShukeiZeiBetsuTokuteikazeiRow.NKaizei3 = GetZeigaku(kamokuShukeiRow, "2", zeiritsuList(2))
                    kamokuShukeiZeiBetsuTokuteikazeiRow.NKaizei4 = GetZeigaku(kamokuShukeiRow, "2", zeiritsuList(3))
                    kamokuShukeiZeiBetsuTempData.C_ZaiShKamokuShukeiZeiBetsu.AddC_ZaiShKamokuShukeiZeiBetsuRow(kamokuShukeiZeiBetsuTokuteikazeiRow)
                End If

                '３・課税貨物
                If existKazeKamotsu Then
                    kamokuShukeiZeiBetsuSumRow.ShukeiHyoKbn = "3"
                    kamokuShukeiZeiBetsuSumRow.NKaizeiTotal = kamokuShukeiRow.NKazeiKamotsuTotal
                    kamokuShukeiZeiBetsuSumRow.NKaizei1 = GetZeigaku(kamokuShukeiRow, "3", zeiritsuList(0))
                    kamokuShukeiZeiBetsuSumRow.NKaizei2 = GetZeigaku(kamokuShukeiRow, "3", zeiritsuList(1))
                    kamokuShukeiZeiBetsuSumRow.NKaizei3 = GetZeigaku(kamokuShukeiRow, "3", zeiritsuList(2))
                    kamokuShukeiZeiBetsuSumRow.NKaizei4 = GetZeigaku(kamokuShukeiRow, "3", zeiritsuList(3))
                    kamokuShukeiZeiBetsuTempData.C_ZaiShKamokuShukeiZeiBetsu.AddC_ZaiShKamokuShukeiZeiBetsuRow(kamokuShukeiZeiBetsuSumRow)

                End If

            End If

        Next

        '並び替えて返却データに設定する
        Dim kamokuShukeiZeiBetsuTempRows As CZaiShKamokuShukeiZeiBetsuData.C_ZaiShKamokuShukeiZeiBetsuRow()
        ' Sorting by ShukeiHyoKbn first groups the rows into sections 0, 1, 2 and 3. Within each
        ' section the rows keep the same key order as the summary.
        kamokuShukeiZeiBetsuTempRows = CType( _
                        kamokuShukeiZeiBetsuTempData.C_ZaiShKamokuShukeiZeiBetsu.Select(String.Empty, "ShukeiHyoKbn, YosoOutputKbn, HyoKbn, GyoRenban, KamokuCode, KamokuKbn, HojoCode"), _
                        CZaiShKamokuShukeiZeiBetsuData.C_ZaiShKamokuShukeiZeiBetsuRow())

        For Each row As CZaiShKamokuShukeiZeiBetsuData.C_ZaiShKamokuShukeiZeiBetsuRow In kamokuShukeiZeiBetsuTempRows
            kamokuShukeiZeiBetsuRow = kamokuShukeiZeiBetsuData.C_ZaiShKamokuShukeiZeiBetsu.NewC_ZaiShKamokuShukeiZeiBetsuRow

            kamokuShukeiZeiBetsuRow.ItemArray = row.ItemArray
            kamokuShukeiZeiBetsuData.C_ZaiShKamokuShukeiZeiBetsu.AddC_ZaiShKamokuShukeiZeiBetsuRow(kamokuShukeiZeiBetsuRow)
        Next

        Return kamokuShukeiZeiBetsuData

    End Function

    ''' <summary>
    ''' 科目集計(明細)で金額が発生している消費税率一覧を取得する
    ''' </summary>
    ''' <param name="kamokuShukeiMeisaiData">科目集計(明細)データ</param>
    ''' <returns>消費税率一覧</returns>
    ''' <remarks></remarks>
    Private Function GetZeiritsuListByHasseiAri(ByVal kamokuShukeiMeisaiData As CZaiShKamokuShukeiMeisaiData) As List(Of Zeiritsu)

        ' Each test counts detail rows where any of up to four rate columns is nonzero. For 3 and
        ' 4 percent the fourth slot is the literal 0, which gives "0<>0" and is never true, so
        ' only three columns are checked. The later rates also check their TokuteiKazeiShiire
        ' column.
        Const paramFormat As String = "{0}<>0 OR {1}<>0 OR {2}<>0 OR {3}<>0"
        Dim existsValue As Boolean
        Dim zeiritsuListAll As New List(Of KeyValuePair(Of Zeiritsu, Boolean))

        With kamokuShukeiMeisaiData.C_ZaiShKamokuShukeiMeisai
            ' Compute returns the number of matching rows, and NBool turns that count into the
            ' flag stored for the rate.
            existsValue = NBool(.Compute("Count(YosoKbn)",
                    String.Format(paramFormat, "KazeiTorihiki3percent", "KazeiKamotsu3percent", "KazeiShiire3percent", 0)))
            zeiritsuListAll.Add(New KeyValuePair(Of Zeiritsu, Boolean)(Zeiritsu.per3, existsValue))

            existsValue = NBool(.Compute("Count(YosoKbn)",
                    String.Format(paramFormat, "KazeiTorihiki4percent", "KazeiKamotsu4percent", "KazeiShiire4percent", 0)))
            ' The 4 percent columns are recorded under per5, and GetZeigaku reads them back under
            ' per5.
            zeiritsuListAll.Add(New KeyValuePair(Of Zeiritsu, Boolean)(Zeiritsu.per5, existsValue))

            existsValue = NBool(.Compute("Count(YosoKbn)",
                    String.Format(paramFormat, "KazeiTorihiki6_3percent", "KazeiKamotsu6_3percent", "KazeiShiire6_3percent", "TokuteiKazeiShiire6_3percent")))
            zeiritsuListAll.Add(New KeyValuePair(Of Zeiritsu, Boolean)(Zeiritsu.per8, existsValue))

            existsValue = NBool(.Compute("Count(YosoKbn)",
                    String.Format(paramFormat, "KazeiTorihiki6_24percent", "KazeiKamotsu6_24percent", "KazeiShiire6_24percent", "TokuteiKazeiShiire6_24percent")))
            zeiritsuListAll.Add(New KeyValuePair(Of Zeiritsu, Boolean)(Zeiritsu.perK8, existsValue))

            existsValue = NBool(.Compute("Count(YosoKbn)",
                    String.Format(paramFormat, "KazeiTorihiki7_8percent", "KazeiKamotsu7_8percent", "KazeiShiire7_8percent", "TokuteiKazeiShiire7_8percent")))
            zeiritsuListAll.Add(New KeyValuePair(Of Zeiritsu, Boolean)(Zeiritsu.per10, existsValue))
        End With

        Dim zeiritsuList As List(Of Zeiritsu)
        ' When all five rates carry amounts, 3 and 4 percent share one slot (per3 Or per5) to keep
        ' the list at four entries. Otherwise the rates with amounts are kept in ascending order
        ' and padded with None. At most four flags can be true in that branch, so the result
        ' always has exactly four entries. Example: amounts only at 6.24 and 7.8 percent give
        ' perK8, per10, None, None.
        If Not zeiritsuListAll.Exists(Function(x) x.Value = False) Then
            zeiritsuList = New List(Of Zeiritsu)
            zeiritsuList.AddRange({Zeiritsu.per3 Or Zeiritsu.per5, Zeiritsu.per8, Zeiritsu.perK8, Zeiritsu.per10})
        Else
            zeiritsuList = zeiritsuListAll.FindAll(Function(x) x.Value = True).ConvertAll(Function(x) x.Key)
            While zeiritsuList.Count < 4
                zeiritsuList.Add(Zeiritsu.None)
            End While

        End If
        Return zeiritsuList

    End Function

    ''' <summary>
    ''' 消費税率から消費税率名称を取得する
    ''' </summary>
    ''' <param name="value">消費税率</param>
    ''' <returns>消費税率名称</returns>
    ''' <remarks></remarks>
    Private Function GetZeiritsuName(ByVal value As Zeiritsu) As String

        Dim displayString As String

        ' Because Zeiritsu is a flags enum, per3 Or per5 is the distinct value 3 and matches only
        ' the combined case, never per3 or per5 alone. None and any other combination give an
        ' empty name.
        Select Case value

            Case Zeiritsu.per3 Or Zeiritsu.per5
                displayString = "3%、5%(4%)分"

            Case Zeiritsu.per3
                displayString = "3%分"

            Case Zeiritsu.per5
                displayString = "5%(4%)分"

            Case Zeiritsu.per8
                displayString = "8%(6.3%)分"

            Case Zeiritsu.perK8
                displayString = "軽8%(6.24%)分"

            Case Zeiritsu.per10
                displayString = "10%(7.8%)分"

            Case Else
                displayString = ""

        End Select

        Return displayString

    End Function

    ''' <summary>
    ''' 科目集計行から税額を取得する
    ''' </summary>
    ''' <param name="row">科目集計行</param>
    ''' <param name="shukeiHyoKbn">集計表区分</param>
    ''' <param name="targetZeiritsu">消費税率</param>
    ''' <returns>税額</returns>
    ''' <remarks></remarks>
    Private Function GetZeigaku( _
        ByVal row As CZaiShKamokuShukeiData.C_ZaiShKamokuShukeiRow, _
        ByVal shukeiHyoKbn As String, _
        ByVal targetZeiritsu As Zeiritsu) _
    As Object

        ' Starts as DBNull, so unmatched combinations leave the cell null rather than zero. This
        ' covers None and any rate a section does not carry.
        Dim returnValue As Object = DBNull.Value

        ' shukeiHyoKbn selects the column family: "0" reads KazeiTorihiki, "1" KazeiShiire, "2"
        ' TokuteiKazeiShiire and "3" KazeiKamotsu. These are the same codes
        ' CreateKamokuShukeiZeiBetsu stores in ShukeiHyoKbn.
        Select Case shukeiHyoKbn
            Case "0"

                'I.課税取引
                Select Case targetZeiritsu
                    Case Zeiritsu.per3 Or Zeiritsu.per5
                        ' The combined slot adds the 3 and 4 percent amounts through the plain
                        ' accessors, so 1,000 and 2,000 give 3,000. A single rate returns the
                        ' N-prefixed accessor's value as it is.
                        returnValue = row.KazeiTorihiki3percent + row.KazeiTorihiki4percent

                    Case Zeiritsu.per3
                        returnValue = row.NKazeiTorihiki3percent
                    Case Zeiritsu.per5
                        returnValue = row.NKazeiTorihiki4percent

                    Case Zeiritsu.per8
                        returnValue = row.NKazeiTorihiki6_3percent
                    Case Zeiritsu.perK8
                        returnValue = row.NKazeiTorihiki6_24percent
                    Case Zeiritsu.per10
                        returnValue = row.NKazeiTorihiki7_8percent
                End Select

            Case "1"

                'II.課税仕入
                Select Case targetZeiritsu
                    Case Zeiritsu.per3 Or Zeiritsu.per5
                        returnValue = row.KazeiShiire3percent + row.KazeiShiire4percent

                    Case Zeiritsu.per3
                        returnValue = row.NKazeiShiire3percent
                    Case Zeiritsu.per5
                        returnValue = row.NKazeiShiire4percent

                    Case Zeiritsu.per8
                        returnValue = row.NKazeiShiire6_3percent
                    Case Zeiritsu.perK8
                        returnValue = row.NKazeiShiire6_24percent
                    Case Zeiritsu.per10
                        returnValue = row.NKazeiShiire7_8percent
                End Select

            Case "2"
                '特定課税仕入
                Select Case targetZeiritsu
                    ' This family has only the three later rates. The combined slot, per3, per5
                    ' and None all stay DBNull.
                    Case Zeiritsu.per8
                        returnValue = row.NTokuteiKazeiShiire6_3percent
                    Case Zeiritsu.perK8
                        returnValue = row.NTokuteiKazeiShiire6_24percent
                    Case Zeiritsu.per10
                        returnValue = row.NTokuteiKazeiShiire7_8percent
                End Select

            Case "3"
                '課税貨物
                Select Case targetZeiritsu
                    Case Zeiritsu.per3 Or Zeiritsu.per5
                        returnValue = row.KazeiKamotsu3percent + row.KazeiKamotsu4percent

                    Case Zeiritsu.per3
                        returnValue = row.NKazeiKamotsu3percent
                    Case Zeiritsu.per5
                        returnValue = row.NKazeiKamotsu4percent

                    Case Zeiritsu.per8
                        returnValue = row.NKazeiKamotsu6_3percent
                    Case Zeiritsu.perK8
                        returnValue = row.NKazeiKamotsu6_24percent
                    Case Zeiritsu.per10
                        returnValue = row.NKazeiKamotsu7_8percent
                End Select

        End Select

        Return returnValue

    End Function

    ''' <summary>
    ''' 消費税率
    ''' </summary>
    ''' <remarks></remarks>
    <Flags()> _
    Private Enum Zeiritsu
        ''' <summary>
        ''' Each rate has its own bit so that rates can be joined with Or. The value 3, per3 Or
        ''' per5, is the only combination the code builds.
        ''' </summary>
        None = &H0
        per3 = &H1
        per5 = &H2
        per8 = &H4
        perK8 = &H8
        per10 = &H10
    End Enum

#End Region

End Class
