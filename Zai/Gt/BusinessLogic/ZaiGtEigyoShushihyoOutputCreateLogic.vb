' Builds the data for two operating income and expenditure reports (営業収支表 and 営業収支表２) and combines
' their results. The single method loads the month table, office information, fiscal years, report
' order rows and the output style. It then picks the order rows for report number 10, turns the
' requested start and end months into month counts and builds three balance datasets with
' CreateEigyoShushiZandaka. Those datasets and extra per-account and total-account balances fill
' two input objects, which are passed to the report builders selected by the two output flags
' before their flags are merged into the returned object.
Option Strict On
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Gt.DataAccess

''' <summary>
''' 営業収支表出力処理
''' </summary>
''' <remarks></remarks>
Partial Public Class ZaiGtEigyoShushihyoOutputCreateLogic
    Inherits BusinessLogicBase

#Region "メンバー変数"



#End Region

#Region "コンストラクタ(既定)"


#End Region

#Region "ストアドプロシージャ呼出"

#End Region

#Region "パブリック関数(レポート)"
    ''' <summary>
    ''' 営業収支表出力データの作成
    ''' </summary>
    ''' <param name="userContext">ログユーザー情報</param>
    ''' <param name="kiKbn">期区分</param>
    ''' <param name="outputMonthFrom">出力期間　開始月</param>
    ''' <param name="outputMonthTo">出力期間　終了月</param>
    ''' <param name="kessanShiwakeKbn">決算仕訳区分:0.主管課仕訳 1.会計課仕訳(初年度返還金・負担金の主管課返還金→会計課返還金)</param>
    ''' <param name="kingakuTanni">金額単位</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function CreateReportData(ByVal userContext As UserContextData, ByVal kiKbn As Integer, ByVal outputMonthFrom As Integer, ByVal outputMonthTo As Integer, ByVal kessanShiwakeKbn As Integer, ByVal kingakuTanni As Integer, ByVal eigyoShushihyoOutputKbn As Integer, ByVal eigyoShushihyo2OutputKbn As Integer) As ZaiGtEigyoShushihyoOutputResultData
        '出力データ
        Dim reportResultOutputData As New ZaiGtEigyoShushihyoOutputResultData

        '情報操作クラス
        Dim zaiFwTsukisuCalcLogic As New ZaiFwTsukisuCalcLogic
        ' Supplies the per-account and total-account balances that are loaded for 営業収支表２ only.
        Dim zaiFwZandakaLogic As New ZaiFw2ZandakaLogic
        Dim zaiFwJimushoInfoLogic As New ZaiFwJimushoInfoLogic

        '取得
        Dim tsukiData As CZaiTsukisuData = zaiFwTsukisuCalcLogic.GetTsukiInfo(userContext, kiKbn)
        ' The office information, month table and fiscal year data fetched here are shared by
        ' reference by both report input objects.
        Dim jimushoInfoDs As CmmJimushoInfoData = zaiFwJimushoInfoLogic.GetJimushoInfoData(userContext)
        Dim jigyoNendoData As ZaiFw6JigyoNendoData() = zaiFwTsukisuCalcLogic.GetJigyoNendo(userContext)

        '帳票順序情報
        Dim zaiChohyoOrderExDac As New VZaiChohyoOrderExDac
        ' The order rows are loaded once for the office and client, then filtered in memory below,
        ' so every branch reads the same table.
        Dim zaiChohyoOrderExData As VZaiChohyoOrderExData = CType(zaiChohyoOrderExDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), VZaiChohyoOrderExData)

        '出力方法設定の取得
        Dim zaiOutputStyleDac As New ZaiOutputStyleDac
        Dim ozaiOutputStyle As ZaiOutputStyleData
        ' Row 0 of this setting decides how rows are filtered below, and the whole dataset is also
        ' handed to both reports and to the result.
        ozaiOutputStyle = CType(zaiOutputStyleDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiOutputStyleData)

        '対象帳票行情報を順序情報より抽出
        Dim chohyoOrderSelectRow() As DataRow

        '複合会計対応
        If ozaiOutputStyle.M_ZaiOutputStyle.Item(0).ShisanhyoFukugokanjoKbn = False Then

            '複合勘定　科目内部ID取得
            Dim sKamLogic As New ZaiFwKanjoKamokuLogic
            Dim dtKamokuData As ZaiKanjoKamokuData

            '複合勘定の科目内部ID
            Dim fukugokanjoID As Integer = 0

            '食地勘定の科目内部ID
            Dim shokuchiID As Integer = 0

            '複合勘定&食地勘定データの取得
            dtKamokuData = sKamLogic.GetKamokuDataByYosoShikibetsuID(userContext, "FukugoKanjo")
            ' If no account data comes back the ID stays 0, and an ID of 0 is treated below as
            ' "nothing to exclude". When data is returned, only its first account row is used.
            If Not dtKamokuData Is Nothing Then
                fukugokanjoID = dtKamokuData.M_ZaiKanjoKamoku(0).KamokuNaibuID
            End If
            dtKamokuData = sKamLogic.GetKamokuDataByYosoShikibetsuID(userContext, "ShokuchiKanjo")
            If Not dtKamokuData Is Nothing Then
                shokuchiID = dtKamokuData.M_ZaiKanjoKamoku(0).KamokuNaibuID
            End If

            ' All three filters share the same base condition: report 10, account rows (GyoKbn
            ' '0') with KamokuShiyoKbn = 1 or total rows (GyoKbn '2') with GokeiShiyoKbn = 1,
            ' sorted by HyoKbn, GyoRenban, GyoKbn, KamokuCodeChar. They differ only in how many
            ' account IDs are excluded: two, none or one.
            If fukugokanjoID <> 0 AndAlso shokuchiID <> 0 Then
                chohyoOrderSelectRow = zaiChohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format(
                                                                        "ChohyoNumber = 10 AND " & _
                                                                        "InyoKamokuNaibuID <> {0} AND " & _
                                                                        "InyoKamokuNaibuID <> {1} AND " & _
                                                                        "((GyoKbn = '0' AND KamokuShiyoKbn = 1) OR " & _
                                                                        "(GyoKbn = '2' AND GokeiShiyoKbn = 1))", _
                                                                         fukugokanjoID, shokuchiID), "HyoKbn,GyoRenban,GyoKbn,KamokuCodeChar")
            Else
                If fukugokanjoID = 0 AndAlso shokuchiID = 0 Then
                    chohyoOrderSelectRow = zaiChohyoOrderExData.V_ZaiChohyoOrderEx.Select(
                                                                        "ChohyoNumber = 10 AND " & _
                                                                        "((GyoKbn = '0' AND KamokuShiyoKbn = 1) OR " & _
                                                                        "(GyoKbn = '2' AND GokeiShiyoKbn = 1))", _
                                                                        "HyoKbn,GyoRenban,GyoKbn,KamokuCodeChar")
                Else
                    ' Example: fukugokanjoID = 15 and shokuchiID = 0 gives tmpKanjoID = 15, so the
                    ' filter adds "InyoKamokuNaibuID <> 15". This avoids a "<> 0" term.
                    Dim tmpKanjoID As Integer 'どちらかが0でどちらかが値だったら、値が入っている方を代入する
                    If fukugokanjoID = 0 Then
                        tmpKanjoID = shokuchiID
                    Else
                        tmpKanjoID = fukugokanjoID
                    End If
                    chohyoOrderSelectRow = zaiChohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format(
                                                                        "ChohyoNumber = 10 AND " & _
                                                                        "InyoKamokuNaibuID <> {0} AND " & _
                                                                        "((GyoKbn = '0' AND KamokuShiyoKbn = 1) OR " & _
                                                                        "(GyoKbn = '2' AND GokeiShiyoKbn = 1))", _
                                                                         tmpKanjoID), "HyoKbn,GyoRenban,GyoKbn,KamokuCodeChar")
                End If
            End If
        Else
            '複合会計してるならいままでどおり
            chohyoOrderSelectRow = zaiChohyoOrderExData.V_ZaiChohyoOrderEx.Select(
                                                                        "ChohyoNumber = 10 AND " & _
                                                                        "((GyoKbn = '0' AND KamokuShiyoKbn = 1) OR " & _
                                                                        "(GyoKbn = '2' AND GokeiShiyoKbn = 1))", _
                                                                        "HyoKbn,GyoRenban,GyoKbn,KamokuCodeChar")
        End If

        ' Maps the calendar start month to its month count within the chosen period, using only
        ' rows with YukoKbn = 1. If several rows match, the first one is used.
        Dim tsukiRow() As DataRow = tsukiData.C_ZaiTsukisu.Select(String.Format("KiKbn = {0} " & _
                                                                                " AND YukoKbn = 1 " & _
                                                                                " AND Tsuki = {1}", _
                                                                                kiKbn, _
                                                                                outputMonthFrom))

        ' If no row matches, this keeps the Integer default of 0, and that 0 is passed on as the
        ' start month count.
        Dim tsukisuTsukiFrom As Integer
        If tsukiRow IsNot Nothing Then
            If tsukiRow.Length <> 0 Then
                Dim tsukiTmp As CZaiTsukisuData.C_ZaiTsukisuRow = CType(tsukiRow(0), CZaiTsukisuData.C_ZaiTsukisuRow)
                tsukisuTsukiFrom = tsukiTmp.Tsukisu
            End If
        End If
        ' The same array variable is reused for the end-month lookup, which works exactly like the
        ' start-month lookup.
        tsukiRow = Nothing
        tsukiRow = tsukiData.C_ZaiTsukisu.Select(String.Format("KiKbn = {0} " & _
                                                                " AND YukoKbn = 1 " & _
                                                                " AND Tsuki = {1}", _
                                                                kiKbn, _
                                                                outputMonthTo))
        ' Stays 0 when outputMonthTo has no valid row in the month table for this kiKbn.
        Dim tsukisuTsukiTo As Integer
        If tsukiRow IsNot Nothing Then
            If tsukiRow.Length <> 0 Then
                Dim tsukiTmp As CZaiTsukisuData.C_ZaiTsukisuRow = CType(tsukiRow(0), CZaiTsukisuData.C_ZaiTsukisuRow)
                tsukisuTsukiTo = tsukiTmp.Tsukisu
            End If
        End If
        '営業収支表用データ取得


        Dim eigyoShushihyoZandakaDs As CZaiEigyoShushihyoZandakaData = CreateEigyoShushiZandaka(userContext, kiKbn, kessanShiwakeKbn, 0, tsukisuTsukiFrom, tsukisuTsukiTo, chohyoOrderSelectRow, zaiChohyoOrderExData, reportResultOutputData)
        Dim eigyoShushihyoZandakaZenDs As CZaiEigyoShushihyoZandakaData = CreateEigyoShushiZandaka(userContext, kiKbn, kessanShiwakeKbn, 1, tsukisuTsukiFrom, tsukisuTsukiTo, chohyoOrderSelectRow, zaiChohyoOrderExData, reportResultOutputData)
        Dim eigyoShushihyoZandakaZenzenDs As CZaiEigyoShushihyoZandakaData = CreateEigyoShushiZandaka(userContext, kiKbn, kessanShiwakeKbn, 2, tsukisuTsukiFrom, tsukisuTsukiTo, chohyoOrderSelectRow, zaiChohyoOrderExData, reportResultOutputData)


        '営業収支表
        Dim eigyoShushihyoNaibuInputData As New ZaiGtEigyoShushihyoNaibuInputData
        ' 営業収支表 receives only the current and Zen balance datasets. The Zenzen dataset is given
        ' only to 営業収支表２.
        eigyoShushihyoNaibuInputData.EigyoShushihyoZandakaDs = eigyoShushihyoZandakaDs
        eigyoShushihyoNaibuInputData.EigyoShushihyoZandakaZenDs = eigyoShushihyoZandakaZenDs
        eigyoShushihyoNaibuInputData.JimushoInfoDs = jimushoInfoDs
        eigyoShushihyoNaibuInputData.OutputStyleDs = ozaiOutputStyle
        eigyoShushihyoNaibuInputData.TsukisuDs = tsukiData
        eigyoShushihyoNaibuInputData.JigyoNendoData = jigyoNendoData

        ' The raw calendar months are passed here, not the month counts derived above.
        eigyoShushihyoNaibuInputData.KiKbn = kiKbn
        eigyoShushihyoNaibuInputData.OutputMonthFrom = outputMonthFrom
        eigyoShushihyoNaibuInputData.OutputMonthTo = outputMonthTo
        eigyoShushihyoNaibuInputData.KingakuTanni = kingakuTanni
        eigyoShushihyoNaibuInputData.KessanShiwakeKbn = kessanShiwakeKbn

        '営業収支表２
        Dim eigyoShushihyo2NaibuInputData As New ZaiGtEigyoShushihyo2NaibuInputData
        eigyoShushihyo2NaibuInputData.EigyoShushihyoZandakaDs = eigyoShushihyoZandakaDs
        eigyoShushihyo2NaibuInputData.EigyoShushihyoZandakaZenDs = eigyoShushihyoZandakaZenDs
        eigyoShushihyo2NaibuInputData.EigyoShushihyoZandakaZenzenDs = eigyoShushihyoZandakaZenzenDs

        '各科目残高情報の取得
        Dim kamokuZandakaInfo As CZaiKamokuZandakaData = zaiFwZandakaLogic.GetKamokuZandakaInfo(userContext, kiKbn, Nothing, Nothing, 0)
        eigyoShushihyo2NaibuInputData.KamokuZandakaDs = kamokuZandakaInfo
        ' One local variable is reused for all three fetches. This only works because each result
        ' is stored in the input object before the next fetch replaces it.
        If kiKbn = 0 Then
            kamokuZandakaInfo = zaiFwZandakaLogic.GetKamokuZandakaInfo(userContext, 1, Nothing, Nothing, 0)
        Else
            kamokuZandakaInfo = zaiFwZandakaLogic.GetKamokuZandakaInfo(userContext, 2, Nothing, Nothing, 0)
        End If
        eigyoShushihyo2NaibuInputData.KamokuZandakaZenDs = kamokuZandakaInfo
        If kiKbn = 0 Then
            kamokuZandakaInfo = zaiFwZandakaLogic.GetKamokuZandakaInfo(userContext, 2, Nothing, Nothing, 0)
        Else
            kamokuZandakaInfo = zaiFwZandakaLogic.GetKamokuZandakaInfo(userContext, 3, Nothing, Nothing, 0)
        End If
        eigyoShushihyo2NaibuInputData.KamokuZandakaZenzenDs = kamokuZandakaInfo

        '合計科目残高情報の取得
        Dim gokeiKamokuZandakaInfo As CZaiGokeiKamokuZandakaData = zaiFwZandakaLogic.GetGokeiKamokuZandakaInfo(userContext, kiKbn)
        eigyoShushihyo2NaibuInputData.GokeiKamokuZandakaDs = gokeiKamokuZandakaInfo
        If kiKbn = 0 Then
            gokeiKamokuZandakaInfo = zaiFwZandakaLogic.GetGokeiKamokuZandakaInfo(userContext, 1)
        Else
            gokeiKamokuZandakaInfo = zaiFwZandakaLogic.GetGokeiKamokuZandakaInfo(userContext, 2)
        End If
        eigyoShushihyo2NaibuInputData.GokeiKamokuZandakaZenDs = gokeiKamokuZandakaInfo
        If kiKbn = 0 Then
            gokeiKamokuZandakaInfo = zaiFwZandakaLogic.GetGokeiKamokuZandakaInfo(userContext, 2)
        Else
            gokeiKamokuZandakaInfo = zaiFwZandakaLogic.GetGokeiKamokuZandakaInfo(userContext, 3)
        End If
        eigyoShushihyo2NaibuInputData.GokeiKamokuZandakaZenzenDs = gokeiKamokuZandakaInfo


        ' The remaining settings match those given to 営業収支表, so both reports use the same office,
        ' style, months, unit and 決算仕訳区分.
        eigyoShushihyo2NaibuInputData.JimushoInfoDs = jimushoInfoDs
        eigyoShushihyo2NaibuInputData.OutputStyleDs = ozaiOutputStyle
        eigyoShushihyo2NaibuInputData.TsukisuDs = tsukiData
        eigyoShushihyo2NaibuInputData.JigyoNendoData = jigyoNendoData

        eigyoShushihyo2NaibuInputData.KiKbn = kiKbn
        eigyoShushihyo2NaibuInputData.OutputMonthFrom = outputMonthFrom
        eigyoShushihyo2NaibuInputData.OutputMonthTo = outputMonthTo
        eigyoShushihyo2NaibuInputData.KingakuTanni = kingakuTanni
        eigyoShushihyo2NaibuInputData.KessanShiwakeKbn = kessanShiwakeKbn

        '出力データの取得
        Dim eigyoShushihyoNaibuResultData As ZaiGtEigyoShushihyoNaibuResultData
        Dim eigyoShushihyo2NaibuResultData As ZaiGtEigyoShushihyo2NaibuResultData

        '営業収支表出力
        If eigyoShushihyoOutputKbn = 0 Then
            eigyoShushihyoNaibuResultData = CreateEigyoShushihyoReportData(userContext, eigyoShushihyoNaibuInputData)
            reportResultOutputData.EigyoShushihyoNaibuResultDs = eigyoShushihyoNaibuResultData
        Else
            eigyoShushihyoNaibuResultData = New ZaiGtEigyoShushihyoNaibuResultData
            eigyoShushihyoNaibuResultData.OutputDataFlg = False
        End If

        '営業収支表２出力
        If eigyoShushihyo2OutputKbn = 0 Then
            eigyoShushihyo2NaibuResultData = CreateEigyoShushihyo2ReportData(userContext, eigyoShushihyo2NaibuInputData)
            reportResultOutputData.EigyoShushihyo2NaibuResultDs = eigyoShushihyo2NaibuResultData
        Else
            eigyoShushihyo2NaibuResultData = New ZaiGtEigyoShushihyo2NaibuResultData
            eigyoShushihyo2NaibuResultData.OutputDataFlg = False
        End If


        If eigyoShushihyoNaibuResultData.OutputDataFlg = False AndAlso eigyoShushihyo2NaibuResultData.OutputDataFlg = False Then
            reportResultOutputData.OutputDataFlg = False '出力データ無
        Else
            reportResultOutputData.OutputDataFlg = True '出力データ有
        End If

        ' FusenshiKbn is 0 only when both results are 0. A skipped report keeps the default value
        ' of a new result object, so the combined value then depends on the other report alone.
        If eigyoShushihyoNaibuResultData.FusenshiKbn = 0 AndAlso eigyoShushihyo2NaibuResultData.FusenshiKbn = 0 Then '0.不明または別紙情報なし
            reportResultOutputData.FusenshiKbn = 0
        Else
            reportResultOutputData.FusenshiKbn = 1
        End If

        reportResultOutputData.OutputStyleDs = ozaiOutputStyle
        ' The report number is fixed at 10, the same number used to filter the order rows above.
        reportResultOutputData.ChohyoNumber = 10
        ' Both request flags are copied back so the caller can tell which of the two result fields
        ' were filled.
        reportResultOutputData.EigyoShushihyoOutputKbn = eigyoShushihyoOutputKbn
        reportResultOutputData.EigyoShushihyo2OutputKbn = eigyoShushihyo2OutputKbn

        Return reportResultOutputData
    End Function

#End Region
End Class
