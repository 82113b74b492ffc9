' Builds the printable data for a summary of journal amounts by tax class for selected accounts
' over a range of months: one detail row per journal side that touches a selected account, plus
' subtotal rows per account, ZeiritsuKbn and SeikyuRemarks. CreateReportData loads the masters,
' the month table and the journal view, and returns an emptied result through MakeErrorResultData
' as soon as a required set is empty. Otherwise it runs a debit pass and then a credit pass
' through ShKamokuOutputKariMeisai and ShKamokuOutputKashiMeisai. The detail rows are sorted,
' summed by ShKamokuOutputGokei and reshaped by AshikomuShKamokuOutputGokei. IsUnknownTax,
' GetHurikaeShohizei and SetSeikyuInfo are shared by both passes, so changing them affects debit
' and credit rows alike.
Imports System.Collections.ObjectModel
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sh.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sh.Data

''' <summary>
''' 資産管理 消費税区分集計表処理用ロジッククラス
''' </summary>
''' <remarks></remarks>
Public Class ZaiShKamokuOutputCreateLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' 資産管理 消費税区分集計表データ作成処理
    ''' </summary>
    ''' <param name="userContext">ユーザログインデータクラス</param>
    ''' <param name="kiKbn">機区分</param>
    ''' <param name="tsukisuFrom">対象月数FROM</param>
    ''' <param name="tsukisuTo">対象月数TO</param>
    ''' <param name="kessanShiwakeKbn">決算仕訳区分</param>
    ''' <param name="kazeiShiireDenpyo">課税仕入伝票</param>
    ''' <param name="jigyoType">事業区分</param>
    ''' <returns>帳票出力データ</returns>
    ''' <remarks></remarks>
    Public Function CreateReportData(ByVal userContext As UserContextData, ByVal kiKbn As Integer, ByVal tsukisuFrom As Integer, ByVal tsukisuTo As Integer, _
        ByVal kessanShiwakeKbn As Integer, ByVal kazeiShiireDenpyo As Integer, ByVal jigyoType As Integer, _
        ByVal kamokuHani As Integer, ByVal kamokuCodeFrom As String, ByVal kamokuCodeTo As String, ByVal shiteiKamokuDs As DataSet) As ZaiShKamokuOutputResultData
        '==================================
        '出力スタイル取得
        Dim resultData As New ZaiShKamokuOutputResultData
        Dim outputStyleDac As New ZaiOutputStyleDac
        resultData.OutputStyleDs = outputStyleDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID)
        ' The style row is read before any of the emptiness checks below, so the style query must
        ' return at least one row. On every error path MakeErrorResultData later replaces
        ' OutputStyleDs with an empty set.
        Dim outputStyleData As ZaiOutputStyleData.M_ZaiOutputStyleRow = resultData.OutputStyleDs.M_ZaiOutputStyle(0)

        '==================================
        '資産管理科目Dac生成
        Dim kanjoKamokuData As ZaiKanjoKamokuData = GetKanjoKamokuData(userContext)
        ' Each master lookup below follows the same rule. An empty result ends the run through
        ' MakeErrorResultData, which leaves OutputDataFlg False and every data set empty.
        If kanjoKamokuData.M_ZaiKanjoKamoku.Count = 0 Then
            resultData = MakeErrorResultData(resultData)
            Return resultData
        End If

        '==================================
        '資産管理課税区分Dac生成
        Dim kazeiKbnData As ZaiKazeiKbnData = GetKazeiKbnData(userContext)
        ' Both detail builders later search this KazeiKbn master to decide which Zeiritsu and
        ' Seikyu fields a detail row shows.
        If kazeiKbnData.M_ZaiKazeiKbn.Count = 0 Then
            resultData = MakeErrorResultData(resultData)
            Return resultData
        End If

        '==================================
        '資産管理高問先情報取得
        Dim KomonsakiData As CmmKomonsakiInfoData = GetKomonsakiInfoData(userContext)
        Dim komonsakiRow() As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow = _
                                DirectCast(KomonsakiData.M_CmmKomonsakiInfo.Select, _
                                CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow())

        ' At least one client row is required because ZaiShohizeiSetting is built from this data
        ' below.
        If KomonsakiData.M_CmmKomonsakiInfo.Count = 0 Then
            resultData = MakeErrorResultData(resultData)
            Return resultData
        End If

        '==================================
        '資産管理　高問先別早期消費税情報取得
        Dim zaiFwKomonsakiEarlyShohizeiInfoLogic As New ZaiFwKomonsakiEarlyShohizeiInfoLogic
        ' Unlike the lookups around it, this result is not checked for rows. It goes straight into
        ' ZaiShohizeiSetting together with the client and basic info.
        Dim komonsakiEarlyShohizeiInfoData As CmmKomonsakiEarlyShohizeiInfoData _
                                        = zaiFwKomonsakiEarlyShohizeiInfoLogic.GetKomonsakiEarlyShohizeiInfoData(userContext)

        '==================================
        '資産管理　招聘基本情報取得
        Dim basicInfoData As ZaiBasicInfoData = GetBasicInfoData(userContext)
        Dim basicInfoRow() As ZaiBasicInfoData.M_ZaiBasicInfoRow = _
                                DirectCast(basicInfoData.M_ZaiBasicInfo.Select, _
                                ZaiBasicInfoData.M_ZaiBasicInfoRow())

        ' This check guarantees the basicInfoRow(0) read further down, where DirectDebitKbn and
        ' ShiwakeFirstInputKbn are taken from it.
        If basicInfoData.M_ZaiBasicInfo.Count = 0 Then
            resultData = MakeErrorResultData(resultData)
            Return resultData
        End If

        '==================================
        '消費税設定クラス生成
        Dim shohizeiSetting As New ZaiShohizeiSetting(KomonsakiData, basicInfoData, komonsakiEarlyShohizeiInfoData)
        '==================================

        Dim zaiFw2KanjoKamokuLogic As New ZaiFwKanjoKamokuLogic
        ' These two account lookups are passed into the account selection. Later they mark the two
        ' accounts whose subtotals AshikomuShKamokuOutputGokei treats differently. That method
        ' reads row 0 of each, so both lookups must return a row.
        Dim kariukeShohizei As ZaiKanjoKamokuData = zaiFw2KanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "KariukeShohizei")
        Dim karibaraiShohizei As ZaiKanjoKamokuData = zaiFw2KanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "KaribaraiShohizei")

        ' The account list that drives both passes comes from ZaiShKazeiKbnDac, filtered by the
        ' code range, kamokuHani and shiteiKamokuDs.
        Dim outputiKamoku As CZaiOutputiKamokuData = GetOutputiKamokuData(userContext, kamokuCodeFrom, kamokuCodeTo, kamokuHani, shiteiKamokuDs, kanjoKamokuData, kazeiKbnData, kariukeShohizei, karibaraiShohizei)
        ' 科目コード順に並べ替え
        Dim outputiKamokuRow() As CZaiOutputiKamokuData.C_ZaiOutputiKamokuRow = DirectCast(outputiKamoku.C_ZaiOutputiKamoku.Select("", "KamokuCodeChar ASC"), CZaiOutputiKamokuData.C_ZaiOutputiKamokuRow())
        ' SetDirectDebitKbn folds DirectDebitKbn and NenIkkatsuKeisanType into one number from 0
        ' to 3. The detail builders use that number to decide whether HurikaeShohizei is
        ' subtracted in Gokei, which happens only for 1 and 2.
        resultData.DirectDebitKbn = SetDirectDebitKbn(basicInfoRow(0))
        ' The flag is converted through NullReplace.NBool before it is stored as a Boolean on the
        ' result.
        resultData.ShiwakeFirstInputKbn = NullReplace.NBool(basicInfoRow(0).Item("ShiwakeFirstInputKbn"))

        '==================================
        '月数情報取得
        Dim tsukisuCalcLogic As New ZaiFwTsukisuCalcLogic
        ' This is the month table for period class kiKbn. GetTsukiData filters it by month number,
        ' so an empty table ends the run here.
        Dim tsukisuData As CZaiTsukisuData = tsukisuCalcLogic.GetTsukiInfo(userContext, kiKbn)
        If tsukisuData.C_ZaiTsukisu.Count = 0 Then
            resultData = MakeErrorResultData(resultData)
            Return resultData
        End If
        '==================================
        Dim tsukiDataFrom() As CZaiTsukisuData.C_ZaiTsukisuRow = GetTsukiData(userContext, kiKbn, tsukisuFrom, tsukisuData)
        ' Both lookups keep only rows with matching Tsuki and KiKbn and with YukoKbn True. The
        ' code below reads element 0 of each, so tsukisuFrom and tsukisuTo must each match a valid
        ' month.
        Dim tsukiDataTo() As CZaiTsukisuData.C_ZaiTsukisuRow = GetTsukiData(userContext, kiKbn, tsukisuTo, tsukisuData)
        '==================================
        Dim dataUtil As New DateUtil
        Dim japaneseEra As JapaneseEra
        ' The printed period runs from KikanFrom of the first month to KikanTo of the last month.
        ' Each date is converted to Japanese era parts for the header fields.
        japaneseEra = dataUtil.ToJapaneseEra(tsukiDataFrom(0).KikanFrom)
        resultData.FromGengo = japaneseEra.Era
        resultData.FromYear = japaneseEra.Year
        resultData.FromMonth = japaneseEra.Month
        resultData.FromDay = japaneseEra.Day
        japaneseEra = dataUtil.ToJapaneseEra(tsukiDataTo(0).KikanTo)
        resultData.ToGengo = japaneseEra.Era
        resultData.ToYear = japaneseEra.Year
        resultData.ToMonth = japaneseEra.Month
        resultData.ToDay = japaneseEra.Day

        '==================================
        Dim shKamokuOutputMeisaiData As New CZaiKamokuOutputMeisaiData
        Dim shKamokuOutputGokeiData As New CZaiKamokuOutputGokeiData

        '==================================
        'VIEWごとに該当データを抽出

        Dim shiwakeDenpyoDac As New ZaiFw2VShiwakeDenpyoOutputBaseDac
        ' The journal view is filtered in the query by the month numbers, the same period dates,
        ' kessanShiwakeKbn, kazeiShiireDenpyo and jigyoType. The two passes below then filter it
        ' in memory by account.
        Dim shiwakeDenpyoData As VZaiShiwakeDenpyoData = _
        DirectCast(shiwakeDenpyoDac.SelectInfoOutputShiwakeDenpyoInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, tsukisuFrom, tsukisuTo, tsukiDataFrom(0).KikanFrom, tsukiDataTo(0).KikanTo, kessanShiwakeKbn, kazeiShiireDenpyo, jigyoType), VZaiShiwakeDenpyoData)

        ' Without any journal rows there is nothing to report, so the emptied result is returned.
        If shiwakeDenpyoData.V_ZaiShiwakeDenpyo.Count = 0 Then
            resultData = MakeErrorResultData(resultData)
            Return resultData
        End If

        '==================================
        'メインループ 借方
        'データセットをShKamokuOutputMeisaiDataに格納

        For i As Integer = 0 To outputiKamoku.C_ZaiOutputiKamoku.Rows.Count - 1
            ' Index i walks the code-sorted array. That array has the same length as the table
            ' because Select("") applies no filter, so accounts are processed in KamokuCodeChar
            ' order.
            Dim outputiKamokuRow1 As CZaiOutputiKamokuData.C_ZaiOutputiKamokuRow = outputiKamokuRow(i)
            ' The debit pass takes entries whose debit account is this account, ordered by date,
            ' slip number and input order. If the credit account of the same journal row is also
            ' selected, the credit pass picks that row up again, giving one detail row per side.
            Dim shiwakeDenpyoRow() As VZaiShiwakeDenpyoData.V_ZaiShiwakeDenpyoRow = DirectCast(shiwakeDenpyoData.V_ZaiShiwakeDenpyo.Select(String.Format("KariKamokuNaibuID = {0}", outputiKamokuRow1.KamokuNaibuID), "DenpyoDate ASC, DenpyoNumber ASC, InputSortNumber ASC"), VZaiShiwakeDenpyoData.V_ZaiShiwakeDenpyoRow())
            If shiwakeDenpyoRow.Length <> 0 Then
                For p As Integer = 0 To shiwakeDenpyoRow.Length - 1
                    Dim shiwakeDenpyoRow2 As VZaiShiwakeDenpyoData.V_ZaiShiwakeDenpyoRow = shiwakeDenpyoRow(p)
                    ' Each new row is created from the detail table and filled by
                    ' ShKamokuOutputKariMeisai before Rows.Add attaches it. directDebitKbn comes
                    ' from basic info, while the tax setting used inside is looked up per slip
                    ' date.
                    shKamokuOutputMeisaiData.C_ZaiKamokuOutputMeisai.Rows.Add(ShKamokuOutputKariMeisai(userContext, outputiKamoku, outputiKamokuRow1, kazeiKbnData, shiwakeDenpyoRow2, shiwakeDenpyoData, shKamokuOutputMeisaiData.C_ZaiKamokuOutputMeisai.NewC_ZaiKamokuOutputMeisaiRow, shohizeiSetting, resultData.DirectDebitKbn))
                Next
            End If
        Next

        '==================================
        'メインループ　貸方
        'データセットをShKamokuOutputMeisaiDataに格納
        For i As Integer = 0 To outputiKamoku.C_ZaiOutputiKamoku.Rows.Count - 1
            Dim outputiKamokuRow1 As CZaiOutputiKamokuData.C_ZaiOutputiKamokuRow = outputiKamokuRow(i)
            ' The credit pass makes the same selection on KashiKamokuNaibuID. Its rows land in the
            ' same table after all debit rows, so table order does not become report order until
            ' the sort below.
            Dim shiwakeDenpyoRow() As VZaiShiwakeDenpyoData.V_ZaiShiwakeDenpyoRow = DirectCast(shiwakeDenpyoData.V_ZaiShiwakeDenpyo.Select(String.Format("KashiKamokuNaibuID = {0}", outputiKamokuRow1.KamokuNaibuID), "DenpyoDate ASC, DenpyoNumber ASC, InputSortNumber ASC"), VZaiShiwakeDenpyoData.V_ZaiShiwakeDenpyoRow())
            If shiwakeDenpyoRow.Length <> 0 Then
                For p As Integer = 0 To shiwakeDenpyoRow.Length - 1
                    Dim shiwakeDenpyoRow2 As VZaiShiwakeDenpyoData.V_ZaiShiwakeDenpyoRow = shiwakeDenpyoRow(p)
                    shKamokuOutputMeisaiData.Tables(0).Rows.Add(ShKamokuOutputKashiMeisai(userContext, outputiKamoku, outputiKamokuRow1, kazeiKbnData, shiwakeDenpyoRow2, shiwakeDenpyoData, shKamokuOutputMeisaiData.C_ZaiKamokuOutputMeisai.NewC_ZaiKamokuOutputMeisaiRow, shohizeiSetting, resultData.DirectDebitKbn))
                Next
            End If
        Next
        ' ソート用データセット作成
        Dim outputMeisaiData As New CZaiKamokuOutputMeisaiData
        ' DataTable.Select returns a sorted array but leaves the table order unchanged. The rows
        ' are therefore copied by ItemArray into a new set whose physical order is account code,
        ' date, slip number and input order, and that copy becomes the detail output.
        Dim shKamokuOutputMeisaiRow2() As CZaiKamokuOutputMeisaiData.C_ZaiKamokuOutputMeisaiRow = _
            DirectCast(shKamokuOutputMeisaiData.C_ZaiKamokuOutputMeisai.Select("", "KamokuCodeChar ASC, " & _
                                                                                   "DenpyoDate ASC, DenpyoNumber ASC, InputSortNumber ASC"), CZaiKamokuOutputMeisaiData.C_ZaiKamokuOutputMeisaiRow())
        For i As Integer = 0 To shKamokuOutputMeisaiRow2.Length - 1
            Dim outputMeisaiRow As CZaiKamokuOutputMeisaiData.C_ZaiKamokuOutputMeisaiRow = outputMeisaiData.C_ZaiKamokuOutputMeisai.NewC_ZaiKamokuOutputMeisaiRow()
            outputMeisaiRow.ItemArray = shKamokuOutputMeisaiRow2(i).ItemArray
            outputMeisaiData.C_ZaiKamokuOutputMeisai.AddC_ZaiKamokuOutputMeisaiRow(outputMeisaiRow)
        Next

        '==================================
        '帳票出力用データセット作成
        Dim shKamokuOutputMeisaiRow() As CZaiKamokuOutputMeisaiData.C_ZaiKamokuOutputMeisaiRow = _
            DirectCast(shKamokuOutputMeisaiData.C_ZaiKamokuOutputMeisai.Select("", "KamokuCodeChar ASC, " & _
                                                                                   "ZeiritsuKbn DESC, SeikyuRemarks DESC"), CZaiKamokuOutputMeisaiData.C_ZaiKamokuOutputMeisaiRow())
        ' ShKamokuOutputGokei needs this second ordering: account code, then ZeiritsuKbn and
        ' SeikyuRemarks descending. It keeps the rows of each subtotal group contiguous, which the
        ' method relies on when it skips forward by group size.
        shKamokuOutputGokeiData = ShKamokuOutputGokei(userContext, outputiKamoku, shKamokuOutputMeisaiRow, shKamokuOutputMeisaiData, kamokuHani)

        Dim ashikomuShKamokuOutputGokei As New CZaiKamokuOutputGokeiData
        ' The raw subtotals are reshaped here: unknown-rate subtotals are merged, amounts are
        ' carried to the last row of each account, and surplus zero-rate rows are dropped.
        ashikomuShKamokuOutputGokei = Me.AshikomuShKamokuOutputGokei(shKamokuOutputGokeiData, kamokuHani, kariukeShohizei, karibaraiShohizei)

        Dim ashikomuShKamokuOutputData As New CZaiKamokuOutputMeisaiData
        Dim ashikomuShKamokuOutputRow As CZaiKamokuOutputMeisaiData.C_ZaiKamokuOutputMeisaiRow
        ' The detail rows are copied once more into the set returned as ShKamokuOutputMeisaiDs,
        ' keeping the date order built above.
        For p As Integer = 0 To outputMeisaiData.Tables(0).Rows.Count - 1
            ashikomuShKamokuOutputRow = ashikomuShKamokuOutputData.C_ZaiKamokuOutputMeisai.NewC_ZaiKamokuOutputMeisaiRow
            ashikomuShKamokuOutputRow.ItemArray = outputMeisaiData.C_ZaiKamokuOutputMeisai(p).ItemArray
            ashikomuShKamokuOutputData.C_ZaiKamokuOutputMeisai.AddC_ZaiKamokuOutputMeisaiRow(ashikomuShKamokuOutputRow)
        Next

        resultData.ShKamokuOutputMeisaiDs = ashikomuShKamokuOutputData
        resultData.ShKamokuOutputGokeiDs = ashikomuShKamokuOutputGokei
        ' OutputDataFlg depends only on whether detail rows exist, not on the subtotals.
        If ashikomuShKamokuOutputData.Tables(0).Select().Length <> 0 Then
            resultData.OutputDataFlg = True
        Else
            resultData.OutputDataFlg = False
        End If

        ' The journal set is needed only by the passes above and is disposed before the result is
        ' returned.
        shiwakeDenpyoData.Dispose()

        Return resultData
    End Function

    ''' <summary>
    ''' エラー時の出力データ作成
    ''' </summary>
    ''' <param name="resultData">出力データセット</param>
    ''' <remarks></remarks>
    Private Function MakeErrorResultData(ByVal resultData As ZaiShKamokuOutputResultData) As ZaiShKamokuOutputResultData

        ' This method changes and returns the same object it receives. All three data sets are
        ' replaced with new empty ones, including the style loaded at the start, and the era
        ' fields are blanked, so no partial data from the run remains in the result.
        resultData.ShKamokuOutputGokeiDs = New CZaiKamokuOutputGokeiData
        resultData.ShKamokuOutputMeisaiDs = New CZaiKamokuOutputMeisaiData
        resultData.OutputStyleDs = New ZaiOutputStyleData

        resultData.FromGengo = ""
        resultData.FromYear = 0
        resultData.FromMonth = 0
        resultData.FromDay = 0
        resultData.ToGengo = ""
        resultData.ToYear = 0
        resultData.ToMonth = 0
        resultData.ToDay = 0

        resultData.OutputDataFlg = False

        Return resultData

    End Function

    ''' <summary>
    ''' 資産管理　科目取得処理
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <returns>科目データ</returns>
    ''' <remarks></remarks>
    Private Function GetKanjoKamokuData(ByVal userContext As UserContextData) As ZaiKanjoKamokuData
        ' SelectInfo is called through a DirectCast to ZaiKanjoKamokuDac, so the call binds to the
        ' member as declared on that type. An overriding member in the Fw2 class would still run;
        ' a shadowing one would not.
        Dim kanjoKamokuDac As New ZaiFw2KanjoKamokuDac
        Dim kanjoKamokuData As ZaiKanjoKamokuData = _
                                DirectCast(kanjoKamokuDac, ZaiKanjoKamokuDac).SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID)
        Return kanjoKamokuData
    End Function

    ''' <summary>
    ''' 資産管理　課税区分取得処理
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <returns>課税区分データ</returns>
    ''' <remarks></remarks>
    Private Function GetKazeiKbnData(ByVal userContext As UserContextData) As ZaiKazeiKbnData
        ' This uses the same cast pattern as GetKanjoKamokuData, so SelectInfo binds as declared
        ' on ZaiKazeiKbnDac.
        Dim kazeiKbnDac As New ZaiFw2KazeiKbnDac
        Dim kazeiKbnData As ZaiKazeiKbnData = _
                            DirectCast(kazeiKbnDac, ZaiKazeiKbnDac).SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID)

        Return kazeiKbnData
    End Function

    ''' <summary>
    ''' 資産管理 高問先取得処理
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <returns>高問先データ</returns>
    ''' <remarks></remarks>
    Private Function GetKomonsakiInfoData(ByVal userContext As UserContextData) As CmmKomonsakiInfoData
        Dim komonsakiInfoDac As New CmmKomonsakiInfoDac
        Dim komonsakiInfoData As CmmKomonsakiInfoData = _
            komonsakiInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID)

        Return komonsakiInfoData
    End Function

    ''' <summary>
    ''' 資産管理　招聘基本情報データ取得処理
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <returns>基本情報データ</returns>
    ''' <remarks></remarks>
    Private Function GetBasicInfoData(ByVal userContext As UserContextData) As ZaiBasicInfoData
        Dim basicInfoDac As New ZaiFw2BasicInfoDac
        ' The inner cast binds SelectInfo through ZaiBasicInfoDac. The outer DirectCast narrows
        ' the result to ZaiBasicInfoData and throws InvalidCastException if another data set type
        ' comes back.
        Dim basicInfoData As ZaiBasicInfoData = _
        DirectCast(DirectCast(basicInfoDac, ZaiBasicInfoDac).SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID), ZaiBasicInfoData)
        Return basicInfoData
    End Function

    ''' <summary>
    ''' 資産管理　勘定科目データ取得処理
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="kamokuCodeFrom">科目コードFrom</param>
    ''' <param name="kamokuCodeTo">科目コードTo</param>
    ''' <param name="kamokuHani">出力単位</param>
    ''' <param name="shiteiKamokuData">出力単位 指定科目選択</param>
    ''' <param name="kanjoKamokuData">勘定科目情報</param>
    ''' <param name="kazeiKbnData">課税区分情報</param>
    ''' <param name="kariukeShohizei"></param>
    ''' <param name="karibaraiShohizei"></param>
    ''' <returns>勘定科目単位情報</returns>
    ''' <remarks></remarks>
    Private Function GetOutputiKamokuData(userContext As UserContextData, kamokuCodeFrom As String, kamokuCodeTo As String, _
                                      kamokuHani As Integer, shiteiKamokuData As DataSet, _
                                      kanjoKamokuData As ZaiKanjoKamokuData, kazeiKbnData As ZaiKazeiKbnData, _
                                      kariukeShohizei As ZaiKanjoKamokuData, karibaraiShohizei As ZaiKanjoKamokuData) As CZaiOutputiKamokuData
        '==================================
        '消費税区分集計表出力用、勘定科目データ生成
        Dim outputiZaiShKazeiKbnDac As New ZaiShKazeiKbnDac
        ' The code range, kamokuHani, the chosen-account set and the two tax accounts are passed
        ' to the DAC, and its result is cast to CZaiOutputiKamokuData.
        Dim outputiKamokuData As CZaiOutputiKamokuData = _
        DirectCast(outputiZaiShKazeiKbnDac.SelectInfoCyusyutsuKamokuInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, _
                                                kamokuCodeFrom, kamokuCodeTo, kamokuHani, shiteiKamokuData, kariukeShohizei, karibaraiShohizei), _
                                                CZaiOutputiKamokuData)

        Return outputiKamokuData
    End Function

    ''' <summary>
    ''' 資産管理　月数情報取得処理
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="kiKbn">機区分</param>
    ''' <param name="tsukisu">月数</param>
    ''' <param name="tsukisuData">月数データ</param>
    ''' <returns>月数/期区分が一致する月数データ配列</returns>
    ''' <remarks></remarks>
    Private Function GetTsukiData(ByVal userContext As UserContextData, ByVal kiKbn As Integer, ByVal tsukisu As Integer, ByVal tsukisuData As CZaiTsukisuData) As CZaiTsukisuData.C_ZaiTsukisuRow()
        '==================================
        '月数データから期区分が引数と一致するものを抽出
        Dim kiKbnCorrespondence() As CZaiTsukisuData.C_ZaiTsukisuRow = _
            DirectCast(tsukisuData.C_ZaiTsukisu.Select(String.Format("Tsuki = {0} AND KiKbn = {1} AND YukoKbn = True", tsukisu, kiKbn)), CZaiTsukisuData.C_ZaiTsukisuRow())
        ' When nothing matches, the array comes back empty. CreateReportData takes element 0 as
        ' the month row.
        Return kiKbnCorrespondence
    End Function

    ''' <summary>
    ''' 消費税区分集計表 借方部分の出力データの作成
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="outputiKamokuData"></param>
    ''' <param name="outputiKamokuRow"></param>
    ''' <param name="kazeiKbnData"></param>
    ''' <param name="shiwakeDenpyoRow"></param>
    ''' <param name="shiwakeDenpyoData"></param>
    ''' <param name="kamokuOutputMeisaiRow"></param>
    ''' <param name="shohizeiSetting"></param>
    ''' <param name="directDebitKbn"></param>
    ''' <returns>消費税区分集計表 借方部分 明細行データ</returns>
    ''' <remarks></remarks>
    Private Function ShKamokuOutputKariMeisai(ByVal userContext As UserContextData, ByVal outputiKamokuData As CZaiOutputiKamokuData, _
                                              ByVal outputiKamokuRow As CZaiOutputiKamokuData.C_ZaiOutputiKamokuRow, _
                                              ByVal kazeiKbnData As ZaiKazeiKbnData, ByVal shiwakeDenpyoRow As VZaiShiwakeDenpyoData.V_ZaiShiwakeDenpyoRow, _
                                              ByVal shiwakeDenpyoData As VZaiShiwakeDenpyoData, _
                                              ByVal kamokuOutputMeisaiRow As CZaiKamokuOutputMeisaiData.C_ZaiKamokuOutputMeisaiRow, _
                                              ByVal shohizeiSetting As ZaiShohizeiSetting, ByVal directDebitKbn As Integer) As CZaiKamokuOutputMeisaiData.C_ZaiKamokuOutputMeisaiRow
        ' The consumption tax setting is looked up by slip date, so entries on either side of a
        ' setting change within one period can be treated differently below.
        Dim denpyoDate As Date = shiwakeDenpyoRow.DenpyoDate
        Dim shohizeiSettingRow As ZaiShohizeiSetting.ShohizeiInfo = shohizeiSetting.GetShohizeiSetting(denpyoDate)

        ' This row describes the debit side: its own account comes from the Kari columns and the
        ' counter-account (Aite) from the Kashi columns.
        kamokuOutputMeisaiRow.KamokuCode = shiwakeDenpyoRow.KariKamokuCode
        kamokuOutputMeisaiRow.KamokuCodeChar = shiwakeDenpyoRow.KariKamokuCodeChar
        kamokuOutputMeisaiRow.KamokuName = shiwakeDenpyoRow.KariHyojiName
        ' For IsMenzei entries the account's KazeiKbn and KazeiName stay null instead of being
        ' copied from the selected-account row.
        If shiwakeDenpyoRow.IsMenzei Then
            kamokuOutputMeisaiRow.SetKamokuKazeiKbnNull()
        Else
            kamokuOutputMeisaiRow.NKamokuKazeiKbn = outputiKamokuRow.NKazeiKbn
        End If
        If shiwakeDenpyoRow.IsMenzei Then
            kamokuOutputMeisaiRow.SetKamokuKazeiNameNull()
        Else
            kamokuOutputMeisaiRow.KamokuKazeiName = outputiKamokuRow.KamokuKazeiName
        End If
        kamokuOutputMeisaiRow.DenpyoNumber = shiwakeDenpyoRow.DenpyoNumber
        kamokuOutputMeisaiRow.DenpyoDate = shiwakeDenpyoRow.DenpyoDate
        kamokuOutputMeisaiRow.AiteKamokuCode = shiwakeDenpyoRow.KashiKamokuCode
        ' Both half-width and full-width spaces are stripped from the counter-account and
        ' sub-account names, so padded display names print without gaps.
        kamokuOutputMeisaiRow.AiteKamokuName = _
        Replace(Replace(shiwakeDenpyoRow.KashiHyojiName, " ", ""), "　", "")
        kamokuOutputMeisaiRow.AiteHojoCode = shiwakeDenpyoRow.KashiHojoCode
        kamokuOutputMeisaiRow.AiteHojoName = _
        Replace(Replace(shiwakeDenpyoRow.KashiHojoHyojiName, " ", ""), "　", "")
        kamokuOutputMeisaiRow.Tekiyo = shiwakeDenpyoRow.Tekiyo


        ' When the debit ZeiritsuKbn is "9", neither amount column is filled. The block below then
        ' always puts such an entry into Hikazei, through the Case Else.
        If IsUnknownTax(shiwakeDenpyoRow, 1) Then
            kamokuOutputMeisaiRow.SetZeikomiKingakuNull()
            kamokuOutputMeisaiRow.SetZeinukiKingakuNull()
        Else
            If Not shiwakeDenpyoRow.IsMenzei() Then
                ' Input class "2" fills ZeikomiKingaku with Hasseigaku plus both tax columns,
                ' while class "1" fills ZeinukiKingaku with Hasseigaku alone. The debit side is
                ' negated when the account's KariKashiKbn is "1". Example: Hasseigaku 10000 with
                ' KariBaraiShohizei 1000 gives ZeikomiKingaku 11000 on a "0" account and -11000 on
                ' a "1" account.
                If shiwakeDenpyoRow.KariInputKbn.Equals("2") Then
                    kamokuOutputMeisaiRow.ZeikomiKingaku = (shiwakeDenpyoRow.KariHasseigaku + shiwakeDenpyoRow.KariKariUkeShohizei + shiwakeDenpyoRow.KariKariBaraiShohizei) * If(outputiKamokuRow.KariKashiKbn = "1", -1, 1)
                Else
                    kamokuOutputMeisaiRow.SetZeikomiKingakuNull()
                End If
                If shiwakeDenpyoRow.KariInputKbn.Equals("1") Then
                    kamokuOutputMeisaiRow.ZeinukiKingaku = (shiwakeDenpyoRow.KariHasseigaku) * If(outputiKamokuRow.KariKashiKbn = "1", -1, 1)
                Else
                    kamokuOutputMeisaiRow.SetZeinukiKingakuNull()
                End If
            End If
        End If

        ' HurikaeShohizei is computed unless the setting in force on the slip date has
        ' DirectDebitKbn "2" without NenIkkatsuKeisanType. GetHurikaeShohizei itself returns
        ' DBNull unless the debit input class is "2".
        If Not shiwakeDenpyoRow.IsMenzei() Then
            If Not (shohizeiSettingRow.DirectDebitKbn = "2" AndAlso Not shohizeiSettingRow.NenIkkatsuKeisanType) Then
                kamokuOutputMeisaiRow.NHurikaeShohizei = GetHurikaeShohizei(userContext, shiwakeDenpyoData, outputiKamokuRow, shiwakeDenpyoRow, 1)
            End If
        End If

        Dim kazeiKbn As Integer = shiwakeDenpyoRow.KariKazeiKbn()
        ' The Hikazei and Sonota columns apply to input class "0", unknown-rate entries and
        ' IsMenzei entries. KazeiKbn 0, 34 and the listed set go to Hikazei, as do unknown-rate
        ' entries; every other class goes to Sonota. Both columns take Kingaku rather than
        ' Hasseigaku. Example: class 0 with Kingaku 5000 on a "1" account gives Hikazei -5000.
        If shiwakeDenpyoRow.KariInputKbn.Equals("0") OrElse IsUnknownTax(shiwakeDenpyoRow, 1) OrElse shiwakeDenpyoRow.IsMenzei Then
            Dim hikazeiFlg As Boolean
            Select Case kazeiKbn
                Case 0, 34                                      '非課税
                    hikazeiFlg = True
                Case 35, 36, 42, 43, 52, 53, 62, 63, 72         '免税第一項
                    hikazeiFlg = True
                Case Else
                    hikazeiFlg = IsUnknownTax(shiwakeDenpyoRow, 1)
            End Select

            If hikazeiFlg Then
                ' Only KariKashiKbn "0" and "1" are handled here. Any other value leaves Hikazei
                ' or Sonota as the new row had it.
                If outputiKamokuRow.KariKashiKbn.Equals("1") Then
                    kamokuOutputMeisaiRow.Hikazei = shiwakeDenpyoRow.Kingaku * (-1)
                ElseIf outputiKamokuRow.KariKashiKbn.Equals("0") Then
                    kamokuOutputMeisaiRow.Hikazei = shiwakeDenpyoRow.Kingaku
                End If
            Else
                If outputiKamokuRow.KariKashiKbn.Equals("1") Then
                    kamokuOutputMeisaiRow.Sonota = shiwakeDenpyoRow.Kingaku * (-1)
                ElseIf outputiKamokuRow.KariKashiKbn.Equals("0") Then
                    kamokuOutputMeisaiRow.Sonota = shiwakeDenpyoRow.Kingaku
                End If
            End If
        Else
            ' Rows outside the cases above carry their amount in ZeikomiKingaku or ZeinukiKingaku,
            ' so Hikazei and Sonota are set to null.
            kamokuOutputMeisaiRow.SetSonotaNull()
            kamokuOutputMeisaiRow.SetHikazeiNull()
        End If

        ' Gokei adds up the row's amount columns and subtracts HurikaeShohizei only when
        ' directDebitKbn is 1 or 2. Example: ZeikomiKingaku 11000 and HurikaeShohizei 1000 give
        ' 10000 from those two columns with directDebitKbn 1, but 11000 with directDebitKbn 0 or
        ' 3.
        kamokuOutputMeisaiRow.Gokei = kamokuOutputMeisaiRow.ZeikomiKingaku + _
        kamokuOutputMeisaiRow.ZeinukiKingaku - If(directDebitKbn <> 0 AndAlso directDebitKbn <> 3, kamokuOutputMeisaiRow.HurikaeShohizei, 0) + kamokuOutputMeisaiRow.Hikazei _
                + kamokuOutputMeisaiRow.Sonota

        ' The Zeiritsu and Seikyu fields are cleared first. A row whose KazeiKbn has no master
        ' entry therefore shows none of them; the loop below overwrites them at the first matching
        ' master row.
        kamokuOutputMeisaiRow.SetInputKbnName3Null()
        kamokuOutputMeisaiRow.SetZeiritsuNull()
        kamokuOutputMeisaiRow.ZeiritsuKbn = String.Empty
        kamokuOutputMeisaiRow.ZeiritsuName = String.Empty
        kamokuOutputMeisaiRow.SetSeikyuKbnNameNull()
        ' This is a linear search of the KazeiKbn master for the debit KazeiKbn. KazeiYukoKbn
        ' decides whether the Zeiritsu details are copied, SeikyuYukoKbn decides whether
        ' SeikyuKbnName is, and SetSeikyuInfo then fills SeikyuRemarks. When no master row
        ' matches, SetSeikyuInfo is not called for the row.
        For i As Integer = 0 To kazeiKbnData.M_ZaiKazeiKbn.Count - 1
            If shiwakeDenpyoRow.KariKazeiKbn = kazeiKbnData.M_ZaiKazeiKbn(i).KazeiKbn Then
                If kazeiKbnData.M_ZaiKazeiKbn(i).KazeiYukoKbn = True Then
                    kamokuOutputMeisaiRow.InputKbnName3 = shiwakeDenpyoRow.KariInputKbnName3
                    kamokuOutputMeisaiRow.NZeiritsu = shiwakeDenpyoRow.NKariZeiritsu
                    kamokuOutputMeisaiRow.ZeiritsuKbn = shiwakeDenpyoRow.KariZeiritsuKbn
                    kamokuOutputMeisaiRow.ZeiritsuName = _
                    shiwakeDenpyoRow.KariZeiritsuName
                Else
                    kamokuOutputMeisaiRow.SetInputKbnName3Null()
                    kamokuOutputMeisaiRow.SetZeiritsuNull()
                    kamokuOutputMeisaiRow.ZeiritsuKbn = String.Empty
                    kamokuOutputMeisaiRow.ZeiritsuName = String.Empty
                End If
                If kazeiKbnData.M_ZaiKazeiKbn(i).SeikyuYukoKbn = True Then
                    kamokuOutputMeisaiRow.NSeikyuKbnName = shiwakeDenpyoRow.NKariSeikyuKbnName
                Else
                    kamokuOutputMeisaiRow.SetSeikyuKbnNameNull()
                End If

                ' SetSeikyuInfo reads DenpyoDate from the row, so that date must already be set,
                ' as it is above.
                kamokuOutputMeisaiRow = SetSeikyuInfo(userContext, shiwakeDenpyoRow.KariSeikyuKbn, kamokuOutputMeisaiRow)

                Exit For
            End If
        Next
        ' JigyoKbn follows the last digit of KazeiKbn 10-16 and 20-26, so 23 gives 3 and 10 gives
        ' 0. Any other class leaves JigyoKbn unset.
        kamokuOutputMeisaiRow.KazeiKbn = shiwakeDenpyoRow.KariKazeiKbn
        If shiwakeDenpyoRow.KariKazeiKbn = 10 OrElse shiwakeDenpyoRow.KariKazeiKbn = 20 Then
            kamokuOutputMeisaiRow.JigyoKbn = 0
        ElseIf shiwakeDenpyoRow.KariKazeiKbn = 11 OrElse shiwakeDenpyoRow.KariKazeiKbn = 21 Then
            kamokuOutputMeisaiRow.JigyoKbn = 1
        ElseIf shiwakeDenpyoRow.KariKazeiKbn = 12 OrElse shiwakeDenpyoRow.KariKazeiKbn = 22 Then
            kamokuOutputMeisaiRow.JigyoKbn = 2
        ElseIf shiwakeDenpyoRow.KariKazeiKbn = 13 OrElse shiwakeDenpyoRow.KariKazeiKbn = 23 Then
            kamokuOutputMeisaiRow.JigyoKbn = 3
        ElseIf shiwakeDenpyoRow.KariKazeiKbn = 14 OrElse shiwakeDenpyoRow.KariKazeiKbn = 24 Then
            kamokuOutputMeisaiRow.JigyoKbn = 4
        ElseIf shiwakeDenpyoRow.KariKazeiKbn = 15 OrElse shiwakeDenpyoRow.KariKazeiKbn = 25 Then
            kamokuOutputMeisaiRow.JigyoKbn = 5
        ElseIf shiwakeDenpyoRow.KariKazeiKbn = 16 OrElse shiwakeDenpyoRow.KariKazeiKbn = 26 Then
            kamokuOutputMeisaiRow.JigyoKbn = 6
        End If

        ' HojoShiyoKbn is taken from the credit side, in line with the counter-account fields
        ' filled above.
        kamokuOutputMeisaiRow.HojoShiyoKbn = shiwakeDenpyoRow.KashiHojoShiyoKbn
        kamokuOutputMeisaiRow.InputSortNumber = shiwakeDenpyoRow.InputSortNumber
        Return kamokuOutputMeisaiRow

    End Function

    ''' <summary>
    ''' 消費税区分集計表 貸方部分出力データ作成
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="outputiKamokuData"></param>
    ''' <param name="outputiKamokuRow"></param>
    ''' <param name="kazeiKbnData"></param>
    ''' <param name="shiwakeDenpyoRow"></param>
    ''' <param name="shiwakeDenpyoData"></param>
    ''' <param name="kamokuOutputMeisaiRow"></param>
    ''' <param name="shohizeiSetting"></param>
    ''' <param name="directDebitKbn"></param>
    ''' <returns>消費税区分集計表 貸方部分 明細行データ</returns>
    ''' <remarks></remarks>
    Private Function ShKamokuOutputKashiMeisai(ByVal userContext As UserContextData, ByVal outputiKamokuData As CZaiOutputiKamokuData, ByVal outputiKamokuRow As CZaiOutputiKamokuData.C_ZaiOutputiKamokuRow, _
                         ByVal kazeiKbnData As ZaiKazeiKbnData, ByVal shiwakeDenpyoRow As VZaiShiwakeDenpyoData.V_ZaiShiwakeDenpyoRow, _
                         ByVal shiwakeDenpyoData As VZaiShiwakeDenpyoData, ByVal kamokuOutputMeisaiRow As CZaiKamokuOutputMeisaiData.C_ZaiKamokuOutputMeisaiRow, _
                         ByVal shohizeiSetting As ZaiShohizeiSetting, ByVal directDebitKbn As Integer) As CZaiKamokuOutputMeisaiData.C_ZaiKamokuOutputMeisaiRow

        ' This mirrors ShKamokuOutputKariMeisai for the credit side. The own account comes from
        ' the Kashi columns and the counter-account from the Kari columns, and IsUnknownTax and
        ' GetHurikaeShohizei are called with 0.
        Dim denpyoDate As Date = shiwakeDenpyoRow.DenpyoDate
        Dim shohizeiSettingRow As ZaiShohizeiSetting.ShohizeiInfo = shohizeiSetting.GetShohizeiSetting(denpyoDate)

        kamokuOutputMeisaiRow.KamokuCode = shiwakeDenpyoRow.KashiKamokuCode
        kamokuOutputMeisaiRow.KamokuCodeChar = shiwakeDenpyoRow.KashiKamokuCodeChar
        kamokuOutputMeisaiRow.KamokuName = shiwakeDenpyoRow.KashiHyojiName
        If shiwakeDenpyoRow.IsMenzei() Then
            kamokuOutputMeisaiRow.SetKamokuKazeiKbnNull()
        Else
            kamokuOutputMeisaiRow.KamokuKazeiKbn = outputiKamokuRow.KazeiKbn
        End If
        If shiwakeDenpyoRow.IsMenzei() Then
            kamokuOutputMeisaiRow.SetKamokuKazeiNameNull()
        Else
            kamokuOutputMeisaiRow.KamokuKazeiName = outputiKamokuRow.KamokuKazeiName
        End If
        kamokuOutputMeisaiRow.DenpyoNumber = shiwakeDenpyoRow.DenpyoNumber
        kamokuOutputMeisaiRow.DenpyoDate = shiwakeDenpyoRow.DenpyoDate
        kamokuOutputMeisaiRow.AiteKamokuCode = shiwakeDenpyoRow.KariKamokuCode
        kamokuOutputMeisaiRow.AiteKamokuName = _
        Replace(Replace(shiwakeDenpyoRow.KariHyojiName, " ", ""), "　", "")
        kamokuOutputMeisaiRow.AiteHojoCode = shiwakeDenpyoRow.KariHojoCode
        kamokuOutputMeisaiRow.AiteHojoName = _
        Replace(Replace(shiwakeDenpyoRow.KariHojoHyojiName, " ", ""), "　", "")
        kamokuOutputMeisaiRow.Tekiyo = shiwakeDenpyoRow.Tekiyo

        If IsUnknownTax(shiwakeDenpyoRow, 0) Then
            kamokuOutputMeisaiRow.SetZeikomiKingakuNull()
            kamokuOutputMeisaiRow.SetZeinukiKingakuNull()
        Else
            If Not shiwakeDenpyoRow.IsMenzei() Then
                ' The sign is the reverse of the debit side: amounts stay positive on a
                ' KariKashiKbn "1" account and are negated on any other. Example: KashiHasseigaku
                ' 5000 with input class "1" gives ZeinukiKingaku 5000 on a "1" account and -5000
                ' on a "0" account.
                If shiwakeDenpyoRow.KashiInputKbn.Equals("2") Then
                    kamokuOutputMeisaiRow.ZeikomiKingaku = (shiwakeDenpyoRow.KashiHasseigaku + shiwakeDenpyoRow.KashiKariUkeShohizei + shiwakeDenpyoRow.KashiKariBaraiShohizei) * _
                    If(outputiKamokuRow.KariKashiKbn = "1", 1, -1)
                Else
                    kamokuOutputMeisaiRow.SetZeikomiKingakuNull()
                End If
                If shiwakeDenpyoRow.KashiInputKbn.Equals("1") Then
                    kamokuOutputMeisaiRow.ZeinukiKingaku = (shiwakeDenpyoRow.KashiHasseigaku) * _
                    If(outputiKamokuRow.KariKashiKbn = "1", 1, -1)
                Else
                    kamokuOutputMeisaiRow.SetZeinukiKingakuNull()
                End If
            End If
        End If

        ' The condition matches the debit side. The tax setting is taken for the slip date, and
        ' only a credit input class of "2" yields an amount.
        If Not shiwakeDenpyoRow.IsMenzei() Then
            If Not (shohizeiSettingRow.DirectDebitKbn = "2" AndAlso Not shohizeiSettingRow.NenIkkatsuKeisanType) Then
                kamokuOutputMeisaiRow.NHurikaeShohizei = GetHurikaeShohizei(userContext, shiwakeDenpyoData, outputiKamokuRow, shiwakeDenpyoRow, 0)
            End If
        End If

        Dim kazeiKbn As Integer = shiwakeDenpyoRow.KashiKazeiKbn()
        ' This is the same Hikazei and Sonota classification as the debit side, with the sign
        ' reversed. Kingaku is negated on a KariKashiKbn "0" account and kept on a "1" account;
        ' other values leave the column unset.
        If shiwakeDenpyoRow.KashiInputKbn.Equals("0") OrElse IsUnknownTax(shiwakeDenpyoRow, 0) OrElse shiwakeDenpyoRow.IsMenzei() Then
            Dim hikazeiFlg As Boolean
            Select Case kazeiKbn
                Case 0, 34                                      '非課税
                    hikazeiFlg = True
                Case 35, 36, 42, 43, 52, 53, 62, 63, 72         '免税第一項
                    hikazeiFlg = True
                Case Else
                    hikazeiFlg = IsUnknownTax(shiwakeDenpyoRow, 0)
            End Select

            If hikazeiFlg Then
                If outputiKamokuRow.KariKashiKbn.Equals("0") Then
                    kamokuOutputMeisaiRow.Hikazei = shiwakeDenpyoRow.Kingaku * (-1)
                ElseIf outputiKamokuRow.KariKashiKbn.Equals("1") Then
                    kamokuOutputMeisaiRow.Hikazei = shiwakeDenpyoRow.Kingaku
                End If
            Else
                If outputiKamokuRow.KariKashiKbn.Equals("0") Then
                    kamokuOutputMeisaiRow.Sonota = shiwakeDenpyoRow.Kingaku * (-1)
                ElseIf outputiKamokuRow.KariKashiKbn.Equals("1") Then
                    kamokuOutputMeisaiRow.Sonota = shiwakeDenpyoRow.Kingaku
                End If
            End If
        Else
            kamokuOutputMeisaiRow.SetSonotaNull()
            kamokuOutputMeisaiRow.SetHikazeiNull()
        End If

        ' Gokei uses the same formula as the debit side; the signs set above already reflect the
        ' credit side.
        kamokuOutputMeisaiRow.Gokei = kamokuOutputMeisaiRow.ZeikomiKingaku + _
            kamokuOutputMeisaiRow.ZeinukiKingaku - If(directDebitKbn <> 0 AndAlso directDebitKbn <> 3, kamokuOutputMeisaiRow.HurikaeShohizei, 0) + kamokuOutputMeisaiRow.Hikazei _
                    + kamokuOutputMeisaiRow.Sonota

        kamokuOutputMeisaiRow.SetInputKbnName3Null()
        kamokuOutputMeisaiRow.SetZeiritsuNull()
        kamokuOutputMeisaiRow.ZeiritsuKbn = String.Empty
        kamokuOutputMeisaiRow.ZeiritsuName = String.Empty
        kamokuOutputMeisaiRow.SetSeikyuKbnNameNull()
        ' The master lookup is the same as on the debit side, using KashiKazeiKbn and the Kashi
        ' Zeiritsu and Seikyu columns.
        For i As Integer = 0 To kazeiKbnData.M_ZaiKazeiKbn.Count - 1
            If shiwakeDenpyoRow.KashiKazeiKbn = kazeiKbnData.M_ZaiKazeiKbn(i).KazeiKbn Then
                If kazeiKbnData.M_ZaiKazeiKbn(i).KazeiYukoKbn = True Then
                    kamokuOutputMeisaiRow.InputKbnName3 = shiwakeDenpyoRow.KashiInputKbnName3
                    kamokuOutputMeisaiRow.Zeiritsu = shiwakeDenpyoRow.KashiZeiritsu
                    kamokuOutputMeisaiRow.ZeiritsuKbn = shiwakeDenpyoRow.KashiZeiritsuKbn
                    kamokuOutputMeisaiRow.ZeiritsuName = _
                    shiwakeDenpyoRow.KashiZeiritsuName
                Else
                    kamokuOutputMeisaiRow.SetInputKbnName3Null()
                    kamokuOutputMeisaiRow.SetZeiritsuNull()
                    kamokuOutputMeisaiRow.ZeiritsuKbn = String.Empty
                    kamokuOutputMeisaiRow.ZeiritsuName = String.Empty
                End If
                If kazeiKbnData.M_ZaiKazeiKbn(i).SeikyuYukoKbn = True Then
                    kamokuOutputMeisaiRow.SeikyuKbnName = shiwakeDenpyoRow.KashiSeikyuKbnName
                Else
                    kamokuOutputMeisaiRow.SetSeikyuKbnNameNull()
                End If

                kamokuOutputMeisaiRow = SetSeikyuInfo(userContext, shiwakeDenpyoRow.KashiSeikyuKbn, kamokuOutputMeisaiRow)

                Exit For
            End If
        Next
        ' JigyoKbn uses the same last-digit mapping as the debit side, applied to KashiKazeiKbn.
        kamokuOutputMeisaiRow.KazeiKbn = shiwakeDenpyoRow.KashiKazeiKbn
        If shiwakeDenpyoRow.KashiKazeiKbn = 10 OrElse shiwakeDenpyoRow.KashiKazeiKbn = 20 Then
            kamokuOutputMeisaiRow.JigyoKbn = 0
        ElseIf shiwakeDenpyoRow.KashiKazeiKbn = 11 OrElse shiwakeDenpyoRow.KashiKazeiKbn = 21 Then
            kamokuOutputMeisaiRow.JigyoKbn = 1
        ElseIf shiwakeDenpyoRow.KashiKazeiKbn = 12 OrElse shiwakeDenpyoRow.KashiKazeiKbn = 22 Then
            kamokuOutputMeisaiRow.JigyoKbn = 2
        ElseIf shiwakeDenpyoRow.KashiKazeiKbn = 13 OrElse shiwakeDenpyoRow.KashiKazeiKbn = 23 Then
            kamokuOutputMeisaiRow.JigyoKbn = 3
        ElseIf shiwakeDenpyoRow.KashiKazeiKbn = 14 OrElse shiwakeDenpyoRow.KashiKazeiKbn = 24 Then
            kamokuOutputMeisaiRow.JigyoKbn = 4
        ElseIf shiwakeDenpyoRow.KashiKazeiKbn = 15 OrElse shiwakeDenpyoRow.KashiKazeiKbn = 25 Then
            kamokuOutputMeisaiRow.JigyoKbn = 5
        ElseIf shiwakeDenpyoRow.KashiKazeiKbn = 16 OrElse shiwakeDenpyoRow.KashiKazeiKbn = 26 Then
            kamokuOutputMeisaiRow.JigyoKbn = 6
        End If

        ' HojoShiyoKbn comes from the debit side, which is the counter-account side for a credit
        ' row.
        kamokuOutputMeisaiRow.HojoShiyoKbn = shiwakeDenpyoRow.KariHojoShiyoKbn
        kamokuOutputMeisaiRow.InputSortNumber = shiwakeDenpyoRow.InputSortNumber
        Return kamokuOutputMeisaiRow
    End Function

    ''' <summary>
    ''' 消費税区分集計表 合計データ作成
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="outputiKamokuData"></param>
    ''' <param name="kamokuOutputMeisaiRow"></param>
    ''' <param name="kamokuOutputMeisaiData"></param>
    ''' <param name="kamokuHani"></param>
    ''' <returns>消費税区分集計表 合計データ</returns>
    ''' <remarks></remarks>
    Private Function ShKamokuOutputGokei(ByVal userContext As UserContextData, ByVal outputiKamokuData As CZaiOutputiKamokuData, _
                                         ByVal kamokuOutputMeisaiRow() As CZaiKamokuOutputMeisaiData.C_ZaiKamokuOutputMeisaiRow, _
                                         ByVal kamokuOutputMeisaiData As CZaiKamokuOutputMeisaiData, ByVal kamokuHani As Integer) _
                As CZaiKamokuOutputGokeiData
        ' The three Before variables hold the key (KamokuCode, ZeiritsuKbn, SeikyuRemarks) of the
        ' last group whose heading was written. A row with the same key skips the heading fields.
        Dim kamokuCodeBefore As Integer = 0
        Dim shubetsuKamokuMeisaiRow() As CZaiKamokuOutputMeisaiData.C_ZaiKamokuOutputMeisaiRow
        Dim zeiritsuKbnBefore As String = String.Empty
        Dim remarksBefore As String = String.Empty

        Dim kamokuOutputGokeiRow02() As CZaiKamokuOutputMeisaiData.C_ZaiKamokuOutputMeisaiRow

        Dim shKamokuOutputGokeiData As New CZaiKamokuOutputGokeiData
        Dim shKamokuOutputGokeiRow As CZaiKamokuOutputGokeiData.C_ZaiKamokuOutputGokeiRow

        ' The input is the detail array sorted by account code, then by ZeiritsuKbn and
        ' SeikyuRemarks descending, so each group's rows are contiguous. Each visited index
        ' produces one subtotal row, and the skip at the end of the loop jumps past the rest of
        ' the group.
        For i As Integer = 0 To kamokuOutputMeisaiRow.Length - 1
            shKamokuOutputGokeiRow = shKamokuOutputGokeiData.C_ZaiKamokuOutputGokei.NewC_ZaiKamokuOutputGokeiRow
            If kamokuCodeBefore = kamokuOutputMeisaiRow(i).KamokuCode AndAlso zeiritsuKbnBefore = kamokuOutputMeisaiRow(i).ZeiritsuKbn _
            AndAlso remarksBefore = kamokuOutputMeisaiRow(i).SeikyuRemarks Then

            Else
                shKamokuOutputGokeiRow.NKamokuCode = kamokuOutputMeisaiRow(i).NKamokuCode
                shKamokuOutputGokeiRow.NKamokuCodeChar = kamokuOutputMeisaiRow(i).NKamokuCodeChar
                shKamokuOutputGokeiRow.NKamokuName = kamokuOutputMeisaiRow(i).KamokuName
                shKamokuOutputGokeiRow.NZeiritsu = kamokuOutputMeisaiRow(i).NZeiritsu
                shKamokuOutputGokeiRow.ZeiritsuKbn = kamokuOutputMeisaiRow(i).ZeiritsuKbn
                shubetsuKamokuMeisaiRow = DirectCast(kamokuOutputMeisaiData.C_ZaiKamokuOutputMeisai.Select("KamokuCode = " & _
                kamokuOutputMeisaiRow(i).KamokuCode), CZaiKamokuOutputMeisaiData.C_ZaiKamokuOutputMeisaiRow())
                ' GokeiKensu counts every detail row of the account across all ZeiritsuKbn and
                ' SeikyuRemarks groups, not only the rows of this group.
                kamokuOutputGokeiRow02 = DirectCast(kamokuOutputMeisaiData.C_ZaiKamokuOutputMeisai.Select( _
                                                String.Format("KamokuCode ={0}", kamokuOutputMeisaiRow(i).KamokuCode)), CZaiKamokuOutputMeisaiData.C_ZaiKamokuOutputMeisaiRow())
                shKamokuOutputGokeiRow.GokeiKensu = kamokuOutputGokeiRow02.Length
                shKamokuOutputGokeiRow.SeikyuRemarks = NullReplace.NInt(kamokuOutputMeisaiRow(i).SeikyuRemarks)

                zeiritsuKbnBefore = kamokuOutputMeisaiRow(i).ZeiritsuKbn
                remarksBefore = kamokuOutputMeisaiRow(i).SeikyuRemarks
                ' ".00" is removed from ZeiritsuName. Unless SeikyuRemarks is "100", the remark
                ' and SeikyuRyakusho are appended; "100" is what SetSeikyuInfo stores when no
                ' SeikyuKbn matches or its Remarks is blank. Example: "8.00" with remarks "100"
                ' gives "8"; with remarks "80" it gives "880" followed by the Ryakusho.
                Dim zeiritsuNameTmp As String = kamokuOutputMeisaiRow(i).ZeiritsuName.Replace(".00", "")
                shKamokuOutputGokeiRow.ZeiritsuName = CStr(IIf(remarksBefore.Equals("100"), zeiritsuNameTmp, zeiritsuNameTmp & remarksBefore.ToString() & kamokuOutputMeisaiRow(i).SeikyuRyakusho))
                kamokuCodeBefore = kamokuOutputMeisaiRow(i).KamokuCode
            End If

            ' The group is selected again by key. Rows with a null Zeiritsu are matched by
            ' Zeiritsu IS NULL instead of by ZeiritsuKbn, and SeikyuRemarks is quoted as a string
            ' in both filters.
            If kamokuOutputMeisaiRow(i).IsZeiritsuNull Then
                shubetsuKamokuMeisaiRow = DirectCast(kamokuOutputMeisaiData.C_ZaiKamokuOutputMeisai.Select(String.Format("KamokuCode = {0} AND Zeiritsu IS NULL AND SeikyuRemarks = '{1}'", kamokuOutputMeisaiRow(i).KamokuCode, kamokuOutputMeisaiRow(i).SeikyuRemarks.ToString())), CZaiKamokuOutputMeisaiData.C_ZaiKamokuOutputMeisaiRow())

            Else
                shubetsuKamokuMeisaiRow = DirectCast(kamokuOutputMeisaiData.C_ZaiKamokuOutputMeisai.Select( _
        String.Format("KamokuCode = {0} AND ZeiritsuKbn = '{1}' AND SeikyuRemarks = '{2}'", kamokuOutputMeisaiRow(i).KamokuCode, kamokuOutputMeisaiRow(i).ZeiritsuKbn, kamokuOutputMeisaiRow(i).SeikyuRemarks)), _
                  CZaiKamokuOutputMeisaiData.C_ZaiKamokuOutputMeisaiRow())
            End If

            ' Each column total starts as null, and only non-null detail values are added to it.
            ' Gokei starts at 0 and takes the Gokei of every detail row.
            shKamokuOutputGokeiRow.SetZeikomiKingakuGokeiNull()
            shKamokuOutputGokeiRow.SetZeinukiKingakuGokeiNull()
            shKamokuOutputGokeiRow.SetHurikaeShohizeiGokeiNull()
            shKamokuOutputGokeiRow.SetHikazeiGokeiNull()
            shKamokuOutputGokeiRow.SetSonotaGokeiNull()
            shKamokuOutputGokeiRow.Gokei = 0
            For p As Integer = 0 To shubetsuKamokuMeisaiRow.Length - 1
                If Not shubetsuKamokuMeisaiRow(p).IsZeikomiKingakuNull Then
                    shKamokuOutputGokeiRow.ZeikomiKingakuGokei = shKamokuOutputGokeiRow.ZeikomiKingakuGokei + shubetsuKamokuMeisaiRow(p).ZeikomiKingaku
                End If
                If Not shubetsuKamokuMeisaiRow(p).IsZeinukiKingakuNull Then
                    shKamokuOutputGokeiRow.ZeinukiKingakuGokei = shKamokuOutputGokeiRow.ZeinukiKingakuGokei + shubetsuKamokuMeisaiRow(p).ZeinukiKingaku
                End If
                If Not shubetsuKamokuMeisaiRow(p).IsHurikaeShohizeiNull Then
                    shKamokuOutputGokeiRow.HurikaeShohizeiGokei = shKamokuOutputGokeiRow.HurikaeShohizeiGokei + shubetsuKamokuMeisaiRow(p).HurikaeShohizei
                End If
                If Not shubetsuKamokuMeisaiRow(p).IsHikazeiNull Then
                    shKamokuOutputGokeiRow.HikazeiGokei = shKamokuOutputGokeiRow.HikazeiGokei + shubetsuKamokuMeisaiRow(p).Hikazei
                End If
                If Not shubetsuKamokuMeisaiRow(p).IsSonotaNull Then
                    shKamokuOutputGokeiRow.SonotaGokei = shKamokuOutputGokeiRow.SonotaGokei + shubetsuKamokuMeisaiRow(p).Sonota
                End If
                shKamokuOutputGokeiRow.Gokei = shKamokuOutputGokeiRow.Gokei + shubetsuKamokuMeisaiRow(p).Gokei
            Next
            'iを行の数に更新
            If 0 < shubetsuKamokuMeisaiRow.Length Then
                ' This advances i past the rest of the group, and the loop's own increment then
                ' lands on the first row after it. Example: a 3-row group starting at i = 4 sets i
                ' to 6, and Next moves to 7. The jump lands correctly only while the rows returned
                ' by Select are exactly the contiguous run in the sorted array.
                i = i + (shubetsuKamokuMeisaiRow.Length - 1)
            End If

            shKamokuOutputGokeiData.Tables(0).Rows.Add(shKamokuOutputGokeiRow)
        Next

        Return shKamokuOutputGokeiData

    End Function

    ''' <summary>
    ''' 控除対象外消費税取得処理
    ''' </summary>
    ''' <param name="UserContext">実行者の情報</param>
    ''' <param name="shiwakeDenpyoData">仕訳伝票情報</param>
    ''' <param name="outputiKamokuRow">集計する対象の科目・補助科目のデータ</param>
    ''' <param name="shiwakeDenpyoRow">仕訳伝票データ</param>
    ''' <param name="kariKbn">借方or貸方区分(0:貸方 or 1:借方)</param>
    ''' <returns>控除対象外消費税金額</returns>
    ''' <remarks> </remarks>
    Private Function GetHurikaeShohizei(ByVal UserContext As UserContextData, _
                                        ByVal shiwakeDenpyoData As VZaiShiwakeDenpyoData, _
                                        ByVal outputiKamokuRow As CZaiOutputiKamokuData.C_ZaiOutputiKamokuRow, _
                                        ByVal shiwakeDenpyoRow As VZaiShiwakeDenpyoData.V_ZaiShiwakeDenpyoRow, _
                                        ByVal kariKbn As Integer) As Object

        ' The return type is Object so callers can store DBNull.Value in NHurikaeShohizei;
        ' otherwise the value is a Decimal.
        Dim retValue As Decimal

        ' Only a side with input class "2" carries HurikaeShohizei. Class "0" or "1" on the
        ' requested side returns DBNull, as does an unknown-rate side.
        If (shiwakeDenpyoRow.KariInputKbn.Equals("2") AndAlso kariKbn = 1) OrElse _
           (shiwakeDenpyoRow.KashiInputKbn.Equals("2") AndAlso kariKbn = 0) Then
            If IsUnknownTax(shiwakeDenpyoRow, kariKbn) Then
                Return DBNull.Value
            Else
                If kariKbn = 1 Then
                    ' The amount is the side's KariBaraiShohizei plus KariUkeShohizei. It is
                    ' negated on the debit side for a KariKashiKbn "1" account and on the credit
                    ' side for a "0" account, which for these two values matches the callers'
                    ' ZeikomiKingaku sign. The NaibuID test holds in both callers because each
                    ' journal row was selected by that ID. Example: debit tax 800 on a "1" account
                    ' returns -800.
                    retValue = shiwakeDenpyoRow.KariKariBaraiShohizei + shiwakeDenpyoRow.KariKariUkeShohizei
                    If shiwakeDenpyoRow.KariKamokuNaibuID = outputiKamokuRow.KamokuNaibuID AndAlso outputiKamokuRow.KariKashiKbn = "1" Then
                        retValue = retValue * (-1)
                    End If
                ElseIf kariKbn = 0 Then
                    retValue = shiwakeDenpyoRow.KashiKariBaraiShohizei + shiwakeDenpyoRow.KashiKariUkeShohizei
                    If shiwakeDenpyoRow.KashiKamokuNaibuID = outputiKamokuRow.KamokuNaibuID AndAlso outputiKamokuRow.KariKashiKbn = "0" Then
                        retValue = retValue * (-1)
                    End If
                End If
                Return retValue
            End If
        Else
            Return DBNull.Value
        End If

    End Function

    ''' <summary>
    ''' 消費税区分集計表 合計データ表示用整形データ作成
    ''' </summary>
    ''' <param name="shKamokuOutputGokeiDs">消費税区分集計表 合計データ</param>
    ''' <param name="kamokuHani">出力単位</param>
    ''' <param name="kariukeShohizei"></param>
    ''' <param name="karibaraiShohizei"></param>
    ''' <returns>消費税区分集計表 合計データ</returns>
    ''' <remarks></remarks>
    Private Function AshikomuShKamokuOutputGokei(ByVal shKamokuOutputGokeiDs As CZaiKamokuOutputGokeiData, ByVal kamokuHani As Integer,
             kariukeShohizei As ZaiKanjoKamokuData, karibaraiShohizei As ZaiKanjoKamokuData) As CZaiKamokuOutputGokeiData


        '表示用データに整形する処理
        Dim kamokuCodeTmp As Integer = -1
        ' The three accumulators start as DBNull, so "nothing carried" stays distinct from a
        ' carried zero. hurikaeSonota carries HikazeiGokei and karibaraiHikazei carries
        ' SonotaGokei, and each is written back to the column it came from.
        Dim karibaraiHikazei As Object = DBNull.Value
        Dim hurikaeSonota As Object = DBNull.Value
        Dim hurikaeGokei As Object = DBNull.Value
        Dim knownTaxRowList As List(Of CZaiKamokuOutputGokeiData.C_ZaiKamokuOutputGokeiRow) = Nothing
        Dim unknownTaxRow As CZaiKamokuOutputGokeiData.C_ZaiKamokuOutputGokeiRow
        Dim mainRowList As New List(Of CZaiKamokuOutputGokeiData.C_ZaiKamokuOutputGokeiRow)
        unknownTaxRow = Nothing
        knownTaxRowList = New List(Of CZaiKamokuOutputGokeiData.C_ZaiKamokuOutputGokeiRow)

        '分類
        Dim adjustAndAddRows As Action(Of List(Of CZaiKamokuOutputGokeiData.C_ZaiKamokuOutputGokeiRow), _
              CZaiKamokuOutputGokeiData.C_ZaiKamokuOutputGokeiRow, _
              List(Of CZaiKamokuOutputGokeiData.C_ZaiKamokuOutputGokeiRow)) = _
              Sub(main, unknownRow, knownList)
                  ' This is the per-account flush. An unknown-rate ("9") subtotal is folded into
                  ' the account's known row with ZeiritsuKbn "" and Zeiritsu 0 if one exists,
                  ' adding only its non-null totals. Otherwise the subtotal is relabelled as that
                  ' zero row and placed ahead of the known rows. Example: unknown Gokei 300 plus
                  ' an existing zero row with Gokei 200 leaves one row with Gokei 500.
                  If unknownRow IsNot Nothing Then
                      Dim existsRow As CZaiKamokuOutputGokeiData.C_ZaiKamokuOutputGokeiRow = _
                          knownList.Find(Function(x)
                                             Return x.ZeiritsuKbn = "" AndAlso _
                                               x.Zeiritsu = 0
                                         End Function)
                      If existsRow IsNot Nothing Then
                          With unknownRow
                              If Not .IsZeikomiKingakuGokeiNull Then
                                  existsRow.ZeikomiKingakuGokei += .ZeikomiKingakuGokei
                              End If
                              If Not .IsZeinukiKingakuGokeiNull Then
                                  existsRow.ZeinukiKingakuGokei += .ZeinukiKingakuGokei
                              End If
                              If Not .IsHurikaeShohizeiGokeiNull Then
                                  existsRow.HurikaeShohizeiGokei += .HurikaeShohizeiGokei
                              End If
                              If Not .IsHikazeiGokeiNull Then
                                  existsRow.HikazeiGokei += .HikazeiGokei
                              End If
                              If Not .IsSonotaGokeiNull Then
                                  existsRow.SonotaGokei += .SonotaGokei
                              End If
                              If Not .IsGokeiNull Then
                                  existsRow.Gokei += .Gokei
                              End If
                          End With
                      Else
                          unknownRow.Zeiritsu = 0
                          unknownRow.ZeiritsuKbn = ""
                          unknownRow.ZeiritsuName = String.Empty
                          main.Add(unknownRow)
                      End If
                  End If
                  ' Known rows keep the ZeiritsuKbn ascending order in which the loop below
                  ' collected them.
                  If knownList.Count > 0 Then
                      main.AddRange(knownList)
                  End If
              End Sub


        ' Rows are visited by KamokuCodeChar, ZeiritsuKbn and SeikyuRemarks ascending, and a new
        ' account is detected by a change of KamokuCode. The starting value -1 makes the first row
        ' flush an empty state, which adds nothing.
        For Each gokeiRow As CZaiKamokuOutputGokeiData.C_ZaiKamokuOutputGokeiRow In _
            shKamokuOutputGokeiDs.C_ZaiKamokuOutputGokei.Select("", "KamokuCodeChar ASC, ZeiritsuKbn ASC, SeikyuRemarks ASC")

            If kamokuCodeTmp <> gokeiRow.KamokuCode Then
                adjustAndAddRows(mainRowList, unknownTaxRow, knownTaxRowList)
                kamokuCodeTmp = gokeiRow.KamokuCode
                unknownTaxRow = Nothing
                knownTaxRowList = New List(Of CZaiKamokuOutputGokeiData.C_ZaiKamokuOutputGokeiRow)
            End If

            ' Only one "9" row is kept per account; when there are several, the last one visited
            ' replaces the earlier ones.
            If gokeiRow.ZeiritsuKbn = "9" Then
                unknownTaxRow = gokeiRow
            Else
                knownTaxRowList.Add(gokeiRow)
            End If
        Next
        ' This is the final flush, for the last account.
        adjustAndAddRows(mainRowList, unknownTaxRow, knownTaxRowList)

        '----------------

        shKamokuOutputGokeiDs = New CZaiKamokuOutputGokeiData
        ' ImportRow copies each row into the fresh table, because the rows still belong to the
        ' original table and Rows.Add would reject them.
        For Each gokeiRow As CZaiKamokuOutputGokeiData.C_ZaiKamokuOutputGokeiRow In mainRowList
            shKamokuOutputGokeiDs.Tables(0).ImportRow(gokeiRow)
        Next

        ' Each row is compared with the next, so the pass stops at the second-to-last index. With
        ' fewer than two rows it does not run at all.
        Dim gokeiMaxRowIndex As Integer = shKamokuOutputGokeiDs.Tables(0).Rows.Count - 2
        Dim dataExistsFlg As Boolean = False
        For i As Integer = 0 To gokeiMaxRowIndex
            Dim kamokuCode As Integer = shKamokuOutputGokeiDs.C_ZaiKamokuOutputGokei(i).KamokuCode
            Dim nextRowKamokuCode As Integer = shKamokuOutputGokeiDs.C_ZaiKamokuOutputGokei(i + 1).KamokuCode
            Dim zeiritsuKbn As String = shKamokuOutputGokeiDs.C_ZaiKamokuOutputGokei(i).ZeiritsuKbn
            Dim nextRowZeiritsuKbn As String = shKamokuOutputGokeiDs.C_ZaiKamokuOutputGokei(i + 1).ZeiritsuKbn
            Dim zeiritsuName As String = shKamokuOutputGokeiDs.C_ZaiKamokuOutputGokei(i).ZeiritsuName
            Dim nextRowZeiritsuName As String = shKamokuOutputGokeiDs.C_ZaiKamokuOutputGokei(i + 1).ZeiritsuName

            ' For ordinary accounts, a row whose next row is in the same account with a different
            ' ZeiritsuName has its HikazeiGokei, SonotaGokei and Gokei nulled. Those amounts are
            ' carried forward and added to the account's last row. Example: an account with Gokei
            ' 300 and 700 on two rates ends with the first row's Gokei null and the last row's
            ' Gokei 1000.
            If (kamokuCode <> karibaraiShohizei.M_ZaiKanjoKamoku(0).KamokuCode AndAlso _
                kamokuCode <> kariukeShohizei.M_ZaiKanjoKamoku(0).KamokuCode) Then
                If (kamokuCode = nextRowKamokuCode AndAlso zeiritsuName <> nextRowZeiritsuName) Then
                    If Not shKamokuOutputGokeiDs.C_ZaiKamokuOutputGokei(i).IsHikazeiGokeiNull Then
                        hurikaeSonota = NullReplace.NDec(hurikaeSonota) + shKamokuOutputGokeiDs.C_ZaiKamokuOutputGokei(i).HikazeiGokei
                    End If
                    If Not shKamokuOutputGokeiDs.C_ZaiKamokuOutputGokei(i).IsSonotaGokeiNull Then
                        karibaraiHikazei = NullReplace.NDec(karibaraiHikazei) + shKamokuOutputGokeiDs.C_ZaiKamokuOutputGokei(i).SonotaGokei
                    End If
                    If Not shKamokuOutputGokeiDs.C_ZaiKamokuOutputGokei(i).IsGokeiNull Then
                        hurikaeGokei = NullReplace.NDec(hurikaeGokei) + shKamokuOutputGokeiDs.C_ZaiKamokuOutputGokei(i).Gokei
                    End If
                    shKamokuOutputGokeiDs.C_ZaiKamokuOutputGokei(i).SetHikazeiGokeiNull()
                    shKamokuOutputGokeiDs.C_ZaiKamokuOutputGokei(i).SetSonotaGokeiNull()
                    shKamokuOutputGokeiDs.C_ZaiKamokuOutputGokei(i).SetGokeiNull()
                    dataExistsFlg = True
                    ' The table's last row is never the current row in this pass, so when it
                    ' follows a carrying row the carry is written into it here and the
                    ' accumulators are reset.
                    If i = gokeiMaxRowIndex Then
                        If Not IsDBNull(hurikaeSonota) Then
                            shKamokuOutputGokeiDs.C_ZaiKamokuOutputGokei(i + 1).HikazeiGokei = shKamokuOutputGokeiDs.C_ZaiKamokuOutputGokei(i + 1).HikazeiGokei + NullReplace.NDec(hurikaeSonota)
                        End If
                        If Not IsDBNull(karibaraiHikazei) Then
                            shKamokuOutputGokeiDs.C_ZaiKamokuOutputGokei(i + 1).SonotaGokei = shKamokuOutputGokeiDs.C_ZaiKamokuOutputGokei(i + 1).SonotaGokei + NullReplace.NDec(karibaraiHikazei)
                        End If
                        shKamokuOutputGokeiDs.C_ZaiKamokuOutputGokei(i + 1).Gokei = shKamokuOutputGokeiDs.C_ZaiKamokuOutputGokei(i + 1).Gokei + NullReplace.NDec(hurikaeGokei)

                        dataExistsFlg = False
                        hurikaeSonota = DBNull.Value
                        karibaraiHikazei = DBNull.Value
                        hurikaeGokei = DBNull.Value
                    End If
                ElseIf kamokuCode <> nextRowKamokuCode Then
                    ' At the last row of an account, the carried amounts are added onto that row
                    ' and the accumulators are reset for the next account.
                    If dataExistsFlg = True Then
                        If Not IsDBNull(hurikaeSonota) Then
                            shKamokuOutputGokeiDs.C_ZaiKamokuOutputGokei(i).HikazeiGokei = shKamokuOutputGokeiDs.C_ZaiKamokuOutputGokei(i).HikazeiGokei + NullReplace.NDec(hurikaeSonota)
                        End If
                        If Not IsDBNull(karibaraiHikazei) Then
                            shKamokuOutputGokeiDs.C_ZaiKamokuOutputGokei(i).SonotaGokei = shKamokuOutputGokeiDs.C_ZaiKamokuOutputGokei(i).SonotaGokei + NullReplace.NDec(karibaraiHikazei)
                        End If
                        If Not IsDBNull(hurikaeGokei) Then
                            shKamokuOutputGokeiDs.C_ZaiKamokuOutputGokei(i).Gokei = shKamokuOutputGokeiDs.C_ZaiKamokuOutputGokei(i).Gokei + NullReplace.NDec(hurikaeGokei)
                        End If
                        hurikaeSonota = DBNull.Value
                        karibaraiHikazei = DBNull.Value
                        hurikaeGokei = DBNull.Value
                        dataExistsFlg = False
                    End If
                End If
            Else
                ' For the kariuke and karibarai shohizei accounts only Gokei is carried; their
                ' HikazeiGokei and SonotaGokei stay on their own rows.
                If (kamokuCode = nextRowKamokuCode AndAlso zeiritsuName <> nextRowZeiritsuName) Then
                    If Not shKamokuOutputGokeiDs.C_ZaiKamokuOutputGokei(i).IsGokeiNull Then
                        hurikaeGokei = NullReplace.NDec(hurikaeGokei) + shKamokuOutputGokeiDs.C_ZaiKamokuOutputGokei(i).Gokei
                    End If
                    shKamokuOutputGokeiDs.C_ZaiKamokuOutputGokei(i).SetGokeiNull()
                    dataExistsFlg = True
                    If i = gokeiMaxRowIndex Then
                        shKamokuOutputGokeiDs.C_ZaiKamokuOutputGokei(i + 1).Gokei = shKamokuOutputGokeiDs.C_ZaiKamokuOutputGokei(i + 1).Gokei + NullReplace.NDec(hurikaeGokei)

                        dataExistsFlg = False
                        hurikaeGokei = DBNull.Value
                    End If
                ElseIf kamokuCode <> nextRowKamokuCode Then
                    If dataExistsFlg = True Then
                        If Not IsDBNull(hurikaeGokei) Then
                            shKamokuOutputGokeiDs.C_ZaiKamokuOutputGokei(i).Gokei = shKamokuOutputGokeiDs.C_ZaiKamokuOutputGokei(i).Gokei + NullReplace.NDec(hurikaeGokei)
                        End If
                        hurikaeGokei = DBNull.Value
                        dataExistsFlg = False
                    End If
                End If
            End If
        Next

        '控除対象外消費税、その他控除対象外小計の箇所で「不課税」の空行が出力されてしまうのを消す処理の追加（STNET同様）
        Dim dataSetTmp As New CZaiKamokuOutputGokeiData

        ' A row with Zeiritsu 0 is copied only when its account has a single row. A zero-rate row
        ' is dropped whenever the same account has another row, along with whatever totals it
        ' still holds at this point.
        For i As Integer = 0 To shKamokuOutputGokeiDs.Tables(0).Select.Length - 1
            Dim kamokuCodeTmp2 As Integer = shKamokuOutputGokeiDs.C_ZaiKamokuOutputGokei(i).KamokuCode

            '消費税率0の行が出力されて、「不課税」の空行ができてしまっている場合はその空行を表示しない
            If shKamokuOutputGokeiDs.C_ZaiKamokuOutputGokei(i).Zeiritsu = 0 Then
                If shKamokuOutputGokeiDs.C_ZaiKamokuOutputGokei.Select("KamokuCode = " & kamokuCodeTmp2.ToString).Length < 2 Then
                    Dim gokeiRow As CZaiKamokuOutputGokeiData.C_ZaiKamokuOutputGokeiRow
                    gokeiRow = dataSetTmp.C_ZaiKamokuOutputGokei.NewC_ZaiKamokuOutputGokeiRow
                    gokeiRow.ItemArray = shKamokuOutputGokeiDs.Tables(0).Rows(i).ItemArray
                    dataSetTmp.Tables(0).Rows.Add(gokeiRow)
                End If
            Else
                Dim gokeiRow As CZaiKamokuOutputGokeiData.C_ZaiKamokuOutputGokeiRow
                gokeiRow = dataSetTmp.C_ZaiKamokuOutputGokei.NewC_ZaiKamokuOutputGokeiRow
                gokeiRow.ItemArray = shKamokuOutputGokeiDs.Tables(0).Rows(i).ItemArray
                dataSetTmp.Tables(0).Rows.Add(gokeiRow)
            End If
        Next

        Dim kamokuOutputGokei As New CZaiKamokuOutputGokeiData

        ' The final order is account code, then ZeiritsuKbn and SeikyuRemarks descending, the same
        ' order the detail subtotals used. Copying by ItemArray makes the table's physical order
        ' match it.
        Dim gokeiMeisaiRow() As CZaiKamokuOutputGokeiData.C_ZaiKamokuOutputGokeiRow = _
            DirectCast(dataSetTmp.C_ZaiKamokuOutputGokei.Select("", "KamokuCodeChar ASC, " & _
            "ZeiritsuKbn DESC, SeikyuRemarks DESC"), CZaiKamokuOutputGokeiData.C_ZaiKamokuOutputGokeiRow())

        For ii As Integer = 0 To gokeiMeisaiRow.Length - 1
            Dim gokeiRow As CZaiKamokuOutputGokeiData.C_ZaiKamokuOutputGokeiRow
            gokeiRow = kamokuOutputGokei.C_ZaiKamokuOutputGokei.NewC_ZaiKamokuOutputGokeiRow
            gokeiRow.ItemArray = gokeiMeisaiRow(ii).ItemArray
            kamokuOutputGokei.Tables(0).Rows.Add(gokeiRow)
        Next

        dataSetTmp = kamokuOutputGokei
        Return dataSetTmp

    End Function

    ''' <summary>
    ''' 消費税区分集計表  消費税額不明のデータの判定処理
    ''' </summary>
    ''' <param name="shiwakeDenpyoRow">仕訳伝票データ</param>
    ''' <param name="kariKbn">借方or貸方区分(0:貸方 or 1:借方)</param>
    ''' <returns>消費税額不明の場合Trueを返す</returns>
    ''' <remarks></remarks>
    Private Function IsUnknownTax(shiwakeDenpyoRow As VZaiShiwakeDenpyoData.V_ZaiShiwakeDenpyoRow, kariKbn As Integer) As Boolean
        ' The ZeiritsuKbn on the requested side is compared with "9". kariKbn 1 selects the debit
        ' side and 0 the credit side; any other value returns False.
        If (shiwakeDenpyoRow.KariZeiritsuKbn.Equals("9") AndAlso kariKbn = 1) OrElse _
           (shiwakeDenpyoRow.KashiZeiritsuKbn.Equals("9") AndAlso kariKbn = 0) Then
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Setting Direct Debit Kbn
    ''' </summary>
    ''' <param name="zaiBIRow"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function SetDirectDebitKbn(zaiBIRow As ZaiBasicInfoData.M_ZaiBasicInfoRow) As Integer
        ' "0" maps to 0 and "1" to 1. "2" maps to 3 when NenIkkatsuKeisanType is set and to 2
        ' otherwise, and unknown codes fall back to 0. The detail Gokei subtracts HurikaeShohizei
        ' only for 1 and 2.
        Select Case zaiBIRow.DirectDebitKbn
            Case "0"
                Return 0
            Case "1"
                Return 1
            Case "2"
                If zaiBIRow.NenIkkatsuKeisanType Then
                    Return 3
                Else
                    Return 2
                End If
            Case Else
                Return 0
        End Select
    End Function

    ''' <summary>
    ''' Set Seikyu Info
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="seikyuKbn"></param>
    ''' <param name="kamokuOutputMeisaiRow"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function SetSeikyuInfo(userContext As UserContextData, seikyuKbn As String, kamokuOutputMeisaiRow As CZaiKamokuOutputMeisaiData.C_ZaiKamokuOutputMeisaiRow _
                                   ) As CZaiKamokuOutputMeisaiData.C_ZaiKamokuOutputMeisaiRow
        Dim zaiFwSeikyuKbnData As ZaiFwSeikyuKbnData
        Dim zaiFwSeikyuKbnLogic As New ZaiFwSeikyuKbnLogic
        ' GetSeikyuKbn is called again for every row with the row's DenpyoDate, so the result
        ' depends on that date having been set by the caller. The two True arguments are passed as
        ' they stand.
        Dim zaiFwSeikyuKbnList As ReadOnlyCollection(Of ZaiFwSeikyuKbnData) = _
            zaiFwSeikyuKbnLogic.GetSeikyuKbn(userContext, kamokuOutputMeisaiRow.DenpyoDate, True, True)

        ' This takes the first list item whose SeikyuKbn equals the row's value, or Nothing when
        ' none does.
        zaiFwSeikyuKbnData = (From item As ZaiFwSeikyuKbnData
                              In zaiFwSeikyuKbnList
                              Where item.SeikyuKbn = seikyuKbn).FirstOrDefault

        ' "100" is the marker ShKamokuOutputGokei checks before appending a remark to
        ' ZeiritsuName. It is stored both when no SeikyuKbn matches and when the match has blank
        ' Remarks; on no match, SeikyuRyakusho is left as it was.
        If zaiFwSeikyuKbnData Is Nothing Then
            kamokuOutputMeisaiRow.SeikyuRemarks = "100"
        Else
            kamokuOutputMeisaiRow.SeikyuRyakusho = zaiFwSeikyuKbnData.Ryakusho
            kamokuOutputMeisaiRow.SeikyuRemarks = NullReplace.NStr(IIf(zaiFwSeikyuKbnData.Remarks.Trim.Length = 0, "100", zaiFwSeikyuKbnData.Remarks))
        End If
        Return kamokuOutputMeisaiRow
    End Function

End Class
