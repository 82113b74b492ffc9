Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Kb.Data
Imports Jalnorex.Ixvorio.Zai.Kb.DataAccess
Imports System.Text

''' <summary>
''' Builds the header and detail datasets for one client over a range of months. The per-line
''' arrays (bHyoKbn to dataHantei) are indexed by GyoRenban, from 0 to 48, and only 1 to 48 are
''' ever printed. kingaku1 holds the oldest period (kikbn 5) and kingaku5 the current one (kikbn
''' 1). All of this state lives on the instance; of it, only dataHantei is cleared for each month
''' of one CreateReportData call.
''' </summary>
Public Class ZaiKbYoyakuGokiBSPLOutputCreateLogic
    Inherits BusinessLogicBase

    ''' <summary>出力設定データ</summary>
    Private outputStyleData As ZaiOutputStyleData
    ''' <summary>出力設定データ行</summary>
    Private outputStyleDataRow As ZaiOutputStyleData.M_ZaiOutputStyleRow
    ''' <summary>設定人数データ</summary>
    Private zenshaNinzuData As ZaiZenshaNinzuData
    ''' <summary>帳票個別設定データ</summary>
    Private chohyoOrderExData As VZaiChohyoOrderExData
    ''' <summary>帳票個別設定データ行</summary>
    Private chohyoOrderExDataRowNN() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
    ''' <summary>帳票個別設定データ行</summary>
    Private chohyoOrderExRowRowC As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
    ''' <summary>帳票番号</summary>
    Private chohyoNumber As Integer
    ''' <summary>集計科目残高データ</summary>
    Private kamokuZandakaDataShisan As ZaiGokeiKamokuData
    ''' <summary>集計科目残高データ行</summary>
    Private kamokuZandakaDataRowShisan() As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow
    ''' <summary>集計科目残高データ</summary>
    Private kamokuZandakaDataJunUriage As ZaiGokeiKamokuData
    ''' <summary>集計科目残高データ行</summary>
    Private kamokuZandakaDataRowJunUriage() As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow
    ''' <summary>Mapし対象期間データ</summary>
    Private tsukisuData As CZaiTsukisuData
    ''' <summary>Mapし対象期間データ行</summary>
    Private tsukisuDataRow() As CZaiTsukisuData.C_ZaiTsukisuRow
    ''' <summary>各期集計科目データ</summary>
    Private gokeiKamokuZandakaTokiData As CZaiGokeiKamokuZandakaData
    ''' <summary>
    ''' Together with the Toki field above and the three below, these hold total-account balances
    ''' for kikbn 1 (Toki) through 5 (4kimae). Each is filled once by GetData, and
    ''' GetGokeiKamokuZandakaDataRow and SetMeisaiData pick one of them by kikbn.
    ''' </summary>
    Private gokeiKamokuZandakaZenkiData As CZaiGokeiKamokuZandakaData
    Private gokeiKamokuZandakaZenzenkiData As CZaiGokeiKamokuZandakaData
    Private gokeiKamokuZandaka3kimaeData As CZaiGokeiKamokuZandakaData
    Private gokeiKamokuZandaka4kimaeData As CZaiGokeiKamokuZandakaData
    ''' <summary>各期集計科目データ行</summary>
    Private gokeiKamokuZandakaTokiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
    Private gokeiKamokuZandakaZenkiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
    Private gokeiKamokuZandakaZenzenkiDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
    Private gokeiKamokuZandaka3kimaeDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
    Private gokeiKamokuZandaka4kimaeDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
    ''' <summary>各期科目データ</summary>
    Private kamokuZandakaTokiData As CZaiKamokuZandakaData
    ''' <summary>
    ''' Account-level balances for kikbn 2; with the Toki field above and the fields below they
    ''' cover kikbn 1 to 5. SetMeisaiData selects from them for lines whose GyoKbn is "0".
    ''' </summary>
    Private kamokuZandakaZenkiData As CZaiKamokuZandakaData
    Private kamokuZandakaZenzenkiData As CZaiKamokuZandakaData
    Private kamokuZandaka3kimaeData As CZaiKamokuZandakaData
    Private kamokuZandaka4kimaeData As CZaiKamokuZandakaData
    ''' <summary>
    ''' Indexed by kikbn 1 to 5, and index 0 is never written. GetKoseihiShisan stores the signed
    ''' total of the Shisan total account for each period here. SetMeisaiKoumokuData divides lines
    ''' whose bKouseihi is 0 by it. An entry is overwritten only when its period has a matching
    ''' balance row, so otherwise the previous month's value stays.
    ''' </summary>
    Dim koseihiShisan() As Decimal = New Decimal(5) {}
    ''' <summary>
    ''' Same layout as koseihiShisan, filled by GetKoseihiJunUriage from the JunUriage or
    ''' JunUriageKei total account. It serves as the denominator for lines whose bKouseihi is 1.
    ''' </summary>
    Dim koseihiJunUriage() As Decimal = New Decimal(5) {}

    ''' <summary>表区分</summary>
    Dim bHyoKbn() As Integer = New Integer(48) {}
    ''' <summary>行連番</summary>
    Dim bGyoRenban() As Integer = New Integer(48) {}
    ''' <summary>行区分</summary>
    Dim bGyoKbn() As String = New String(48) {}
    ''' <summary>科目名</summary>
    Dim bKamokuName() As String = New String(48) {}
    ''' <summary>括弧区分</summary>
    Dim bKakkoKbn() As String = New String(48) {}
    ''' <summary>金額１</summary>
    Dim kingaku1() As Decimal = New Decimal(48) {}
    ''' <summary>金額２</summary>
    Dim kingaku2() As Decimal = New Decimal(48) {}
    ''' <summary>金額３</summary>
    Dim kingaku3() As Decimal = New Decimal(48) {}
    ''' <summary>金額４</summary>
    Dim kingaku4() As Decimal = New Decimal(48) {}
    ''' <summary>金額５</summary>
    Dim kingaku5() As Decimal = New Decimal(48) {}

    ''' <summary>可洗区分</summary>
    Dim bKasenKbn() As String = New String(48) {}
    ''' <summary>構成比</summary>
    Dim bKouseihi() As Integer = New Integer(48) {}
    ''' <summary>出力する行なのか判定する変数</summary>
    Dim dataHantei() As Integer = New Integer(48) {}
    ''' <summary>印刷データ有無フラグ</summary>
    Dim isOutputFlag As Boolean = False

    ''' <summary>
    ''' 帳票データを作成する
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="tsukisuFrom">月数</param>
    ''' <param name="tsukisuTo">月数</param>
    ''' <returns>帳票データセット</returns>
    Public Function CreateReportData(ByVal userContext As UserContextData, ByVal tsukisuFrom As Integer, ByVal tsukisuTo As Integer) As ZaiKbYoyakuGokiBSPLOutputResultData
        Dim outputData As New ZaiKbYoyakuGokiBSPLOutputResultData
        Dim count As Integer
        ' chohyoNumber must be set before GetData, which passes it to
        ' VZaiChohyoOrderExDac.SelectInfo to load this report's line settings. It is also returned
        ' as ChohyoNumber.
        chohyoNumber = 11

        'データの取得
        GetData(userContext)

        ' Number of months, inclusive: tsukisuFrom 4 and tsukisuTo 6 give 3. When tsukisuTo equals
        ' tsukisuFrom - 1 the count is 0, the arrays below are empty and the loop never runs.
        count = tsukisuTo - tsukisuFrom + 1

        ' One header dataset and one detail dataset per month; index i holds month tsukisuFrom +
        ' i.
        Dim yoyakuGokiBSPLHeaderData(count - 1) As CZaiYoyakuGokiBSPLHeaderData
        Dim yoyakuGokiBSPLHeaderDataRow As CZaiYoyakuGokiBSPLHeaderData.C_ZaiYoyakuGokiBSPLHeaderRow

        Dim yoyakuGokiBSPLMeisaiData(count - 1) As CZaiYoyakuGokiBSPLMeisaiData

        Dim tsukisu As Integer
        ' Each pass creates fresh datasets for its month, so rows never mix between months. The
        ' instance arrays used by SetMeisaiData are shared across passes, however.
        For i As Integer = 0 To count - 1
            yoyakuGokiBSPLHeaderData(i) = New CZaiYoyakuGokiBSPLHeaderData
            yoyakuGokiBSPLMeisaiData(i) = New CZaiYoyakuGokiBSPLMeisaiData

            tsukisu = tsukisuFrom + i
            ' The row is created from month i's header table, filled by SetHeaderData, and only
            ' then added to that same table.
            yoyakuGokiBSPLHeaderDataRow = yoyakuGokiBSPLHeaderData(i).C_ZaiYoyakuGokiBSPLHeader.NewC_ZaiYoyakuGokiBSPLHeaderRow
            '帳票ヘッダー情報の設定
            yoyakuGokiBSPLHeaderDataRow = SetHeaderData(userContext, tsukisu, yoyakuGokiBSPLHeaderDataRow)
            yoyakuGokiBSPLHeaderData(i).C_ZaiYoyakuGokiBSPLHeader.AddC_ZaiYoyakuGokiBSPLHeaderRow(yoyakuGokiBSPLHeaderDataRow)

            '構成比の計算
            GetKoseihiShisan(tsukisu)
            ' Both denominators must be refreshed for this month before SetMeisaiData runs,
            ' because SetMeisaiKoumokuData reads koseihiShisan and koseihiJunUriage when it
            ' computes the Koseihi columns.
            GetKoseihiJunUriage(tsukisu)

            '帳票明細データの設定
            yoyakuGokiBSPLMeisaiData(i) = SetMeisaiData(userContext, tsukisu, i, yoyakuGokiBSPLMeisaiData)

        Next

        outputData.YoyakuGokiBSPLHeaderDs = yoyakuGokiBSPLHeaderData
        outputData.YoyakuGokiBSPLMeisaiDs = yoyakuGokiBSPLMeisaiData

        ' isOutputFlag becomes True inside SetMeisaiData as soon as a line in any month has a
        ' non-zero amount. Nothing in this class sets it back to False, so this simply copies
        ' whether any printable line was found.
        If (isOutputFlag = False) Then
            outputData.OutputDataFlg = False
        ElseIf (isOutputFlag = True) Then
            outputData.OutputDataFlg = True
        End If

        ' The whole output-style dataset loaded by GetData is returned alongside the per-month
        ' datasets.
        outputData.OutputStyleDs = outputStyleData
        outputData.ChohyoNumber = chohyoNumber

        Return outputData

    End Function

    ''' <summary>
    ''' データを取得する
    ''' </summary>
    Private Sub GetData(ByVal userContext As UserContextData)

        '出力設定情報データを取得
        Dim outputStyleDac As New ZaiOutputStyleDac
        ' Only row 0 of the output-style result is kept. Every column choice in this class reads
        ' this row (KbYoyaku5kiZennnenOutput, KbYoyaku5kiKessanShiwakeKbn,
        ' KbYoyaku5kiSuseiKijunNen), so the query must return at least one row.
        outputStyleData = CType(outputStyleDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiOutputStyleData)
        outputStyleDataRow = outputStyleData.M_ZaiOutputStyle(0)

        '全社人数を取得
        Dim zenshaNinzuDac As New ZaiFw2ZenshaNinzuDac
        ' The Fw2 data access object is cast to ZaiZenshaNinzuDac and SelectInfo is called through
        ' that type. The result feeds the per-period headcount sums in SetHeaderData.
        zenshaNinzuData = CType(CType(zenshaNinzuDac, ZaiZenshaNinzuDac).SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiZenshaNinzuData)

        'あらかじめ帳票個別設定の情報を取得
        Dim chohyoOrderExDac As New VZaiChohyoOrderExDac
        ' Line settings for report chohyoNumber. This table drives the detail loop in
        ' SetMeisaiData and supplies the sign flags read by GetSeifuKingaku and
        ' ShoriKamokuZandakaData.
        chohyoOrderExData = CType(chohyoOrderExDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, chohyoNumber, Nothing, Nothing, 0), VZaiChohyoOrderExData)

        Dim gokeiKamokuLogic As New ZaiFwGokeiKamokuLogic

        '集計科目残高データを取得（資産の部）
        kamokuZandakaDataShisan = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "Shisan")
        ' The row array is filled only when data came back. GetKoseihiShisan later reads element 0
        ' of it, so the Shisan total account must exist; the same applies to the JunUriage array
        ' below.
        If (kamokuZandakaDataShisan IsNot Nothing) Then
            kamokuZandakaDataRowShisan = CType(kamokuZandakaDataShisan.M_ZaiGokeiKamoku.Select, ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow())
        End If

        Dim basicInfoLogic As New ZaiFwBasicInfoLogic
        Dim basicInfoData As ZaiBasicInfoData
        ' Only the first basic-info row is consulted, and only for its GyoshuKbn.
        basicInfoData = basicInfoLogic.GetBasicInfoData(userContext)

        Dim yosoShikibetsuID As String
        '集計科目残高データを取得（純売上高）
        If (basicInfoData.M_ZaiBasicInfo(0).GyoshuKbn.Equals("2")) Then
            ' When GyoshuKbn is "2", the denominator for lines whose bKouseihi is 1 comes from the
            ' JunUriageKei total account; otherwise it comes from JunUriage.
            yosoShikibetsuID = "JunUriageKei"
        Else
            yosoShikibetsuID = "JunUriage"
        End If
        kamokuZandakaDataJunUriage = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, yosoShikibetsuID)
        If (kamokuZandakaDataJunUriage IsNot Nothing) Then
            kamokuZandakaDataRowJunUriage = CType(kamokuZandakaDataJunUriage.M_ZaiGokeiKamoku.Select, ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow())
        End If

        ' Total-account balances are loaded for kikbn 1 to 5, where kikbn 1 feeds kingaku5 and
        ' kikbn 5 feeds kingaku1. They serve lines whose GyoKbn is "2" and both ratio
        ' denominators.
        Dim zandakaLogic As New ZaiFw2ZandakaLogic
        gokeiKamokuZandakaTokiData = zandakaLogic.GetGokeiKamokuZandakaInfo(userContext, 1)
        gokeiKamokuZandakaZenkiData = zandakaLogic.GetGokeiKamokuZandakaInfo(userContext, 2)
        gokeiKamokuZandakaZenzenkiData = zandakaLogic.GetGokeiKamokuZandakaInfo(userContext, 3)
        gokeiKamokuZandaka3kimaeData = zandakaLogic.GetGokeiKamokuZandakaInfo(userContext, 4)
        gokeiKamokuZandaka4kimaeData = zandakaLogic.GetGokeiKamokuZandakaInfo(userContext, 5)

        ' Account balances for the same five periods serve lines whose GyoKbn is "0", including
        ' the multi-account merge in ShoriKamokuZandakaData.
        kamokuZandakaTokiData = zandakaLogic.GetKamokuZandakaInfo(userContext, 1, Nothing, Nothing, 0)
        kamokuZandakaZenkiData = zandakaLogic.GetKamokuZandakaInfo(userContext, 2, Nothing, Nothing, 0)
        kamokuZandakaZenzenkiData = zandakaLogic.GetKamokuZandakaInfo(userContext, 3, Nothing, Nothing, 0)
        kamokuZandaka3kimaeData = zandakaLogic.GetKamokuZandakaInfo(userContext, 4, Nothing, Nothing, 0)
        kamokuZandaka4kimaeData = zandakaLogic.GetKamokuZandakaInfo(userContext, 5, Nothing, Nothing, 0)

    End Sub

    ''' <summary>
    ''' ヘッダーレコードの情報をセットする
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="tsukisu">月数</param>
    ''' <param name="YoyakuGokiBSPLHeaderDataRow">ヘッダーレコード</param>
    ''' <returns>セットされた後のヘッダーレコード</returns>
    Private Function SetHeaderData(ByVal userContext As UserContextData, ByVal tsukisu As Integer, ByVal yoyakuGokiBSPLHeaderDataRow As CZaiYoyakuGokiBSPLHeaderData.C_ZaiYoyakuGokiBSPLHeaderRow) As CZaiYoyakuGokiBSPLHeaderData.C_ZaiYoyakuGokiBSPLHeaderRow
        ' Fills one header row for month tsukisu with: the client ID and name; the end date of
        ' that month in the current period; and, for each of the five periods, a date label and a
        ' summed headcount.
        Dim dtUtil As New DateUtil
        Dim tsukisu13 As Integer
        Dim ninzu5zennen As Decimal
        Dim ninzu4zennen As Decimal
        Dim ninzu3zennen As Decimal
        Dim eraDate As JapaneseEra

        yoyakuGokiBSPLHeaderDataRow.KomonsakiID = userContext.Komonsaki.KomonsakiID
        yoyakuGokiBSPLHeaderDataRow.KomonsakiName = userContext.Komonsaki.Name

        ' The month table for kikbn 1 is filtered to the requested month with YukoKbn True.
        ' Element 0 is read next, so that month must exist and be flagged YukoKbn.
        Dim tsukisuLogic As New ZaiFwTsukisuCalcLogic
        tsukisuData = tsukisuLogic.GetTsukiInfo(userContext, 1)
        tsukisuDataRow = CType(tsukisuData.C_ZaiTsukisu.Select(String.Format("KiKbn = 1 AND Tsukisu = {0} AND YukoKbn = True", tsukisu)), CZaiTsukisuData.C_ZaiTsukisuRow())

        '末日を出力
        tsukisu13 = tsukisuDataRow(0).Tsukisu
        ' Because the filter matched on Tsukisu, tsukisu13 equals tsukisu. KikanTo of that month
        ' gives the Teishutsu era, year, month and day.
        eraDate = dtUtil.ToJapaneseEra(tsukisuDataRow(0).KikanTo)
        yoyakuGokiBSPLHeaderDataRow.TeishutsuGengo = eraDate.Era
        yoyakuGokiBSPLHeaderDataRow.TeishutsuNen = eraDate.Year
        yoyakuGokiBSPLHeaderDataRow.TeishutsuTsuki = eraDate.Month
        Dim nendoTsukisu13 As Integer = eraDate.Month
        ' nendoTsukisu13 is the calendar month of that end date and is reused for every "月期" label
        ' below. If KikanTo falls in March, labels read "3月期".
        yoyakuGokiBSPLHeaderDataRow.TeishutsuHi = eraDate.Day

        Dim sumNinzu13 As Decimal
        Dim nendo5Tsukisu13() As ZaiZenshaNinzuData.M_ZaiZenshaNinzuRow
        Dim nendo5Tsukisu13Eigyo() As ZaiZenshaNinzuData.M_ZaiZenshaNinzuRow
        Dim nendo5Tsukisu13Seizo() As ZaiZenshaNinzuData.M_ZaiZenshaNinzuRow

        '期ごとに全社人数を取得（13月決算の場合1月～13月）
        For kikbn As Integer = 5 To 1 Step -1                               '決算期区分が1から始まる場合、-1へ修正
            ' Runs from the oldest period (kikbn 5) to the current one, reloading the month table
            ' for each kikbn. Header columns are reversed against kikbn: kikbn 1 fills the Nendo5
            ' and Ninzu5 fields, and kikbn 5 fills the Nendo1 and Ninzu1 fields.
            tsukisuData = tsukisuLogic.GetTsukiInfo(userContext, kikbn)

            'テンプレートにより末日時の13月を取得する
            If (outputStyleDataRow.KbYoyaku5kiZennnenOutput = "0") Then
                ' With KbYoyaku5kiZennnenOutput "0", the current period is dated by the requested
                ' month and past periods by month 13. With "1", every period uses the requested
                ' month. For any other value, tsukisuDataRow keeps the rows from the previous
                ' select.
                If (kikbn = 1) Then
                    tsukisuDataRow = CType(tsukisuData.C_ZaiTsukisu.Select(String.Format("KiKbn = {0} AND Tsukisu = {1} ", kikbn, tsukisu)), CZaiTsukisuData.C_ZaiTsukisuRow())
                Else
                    tsukisuDataRow = CType(tsukisuData.C_ZaiTsukisu.Select(String.Format("KiKbn = {0} AND Tsukisu = 13 ", kikbn)), CZaiTsukisuData.C_ZaiTsukisuRow())
                End If
            ElseIf (outputStyleDataRow.KbYoyaku5kiZennnenOutput = "1") Then
                tsukisuDataRow = CType(tsukisuData.C_ZaiTsukisu.Select(String.Format("KiKbn = {0} AND Tsukisu = {1} ", kikbn, tsukisu)), CZaiTsukisuData.C_ZaiTsukisuRow())
            End If

            ' KikanTo of the first matching row dates the column, so a row for this kikbn and
            ' month must exist.
            eraDate = dtUtil.ToJapaneseEra(tsukisuDataRow(0).KikanTo)
            Select Case kikbn
                Case 1
                    yoyakuGokiBSPLHeaderDataRow.Nendo5Gengo = eraDate.Era
                    yoyakuGokiBSPLHeaderDataRow.Nendo5Nen = eraDate.Year

                    ' The current column is labelled "期末累計" only for month 13. Below 13 it shows
                    ' the month of the requested end date. For tsukisu above 13, Nendo5 is not
                    ' set.
                    If (tsukisu = 13) Then
                        yoyakuGokiBSPLHeaderDataRow.Nendo5 = "期末累計"
                    ElseIf (tsukisu < 13) Then
                        yoyakuGokiBSPLHeaderDataRow.Nendo5 = nendoTsukisu13.ToString() + "月期"
                    End If
                Case 2
                    yoyakuGokiBSPLHeaderDataRow.Nendo4Gengo = eraDate.Era
                    yoyakuGokiBSPLHeaderDataRow.Nendo4Nen = eraDate.Year
                    ' Past columns follow the style flag rather than tsukisu. "0" labels them
                    ' "期末累計", matching the month-13 row chosen above. "1" reuses nendoTsukisu13
                    ' from the current period's end date.
                    If (outputStyleDataRow.KbYoyaku5kiZennnenOutput = "0") Then
                        yoyakuGokiBSPLHeaderDataRow.Nendo4 = "期末累計"
                    ElseIf (outputStyleDataRow.KbYoyaku5kiZennnenOutput = "1") Then
                        yoyakuGokiBSPLHeaderDataRow.Nendo4 = nendoTsukisu13.ToString() + "月期"
                    End If
                Case 3
                    yoyakuGokiBSPLHeaderDataRow.Nendo3Gengo = eraDate.Era
                    yoyakuGokiBSPLHeaderDataRow.Nendo3Nen = eraDate.Year
                    If (outputStyleDataRow.KbYoyaku5kiZennnenOutput = "0") Then
                        yoyakuGokiBSPLHeaderDataRow.Nendo3 = "期末累計"
                    ElseIf (outputStyleDataRow.KbYoyaku5kiZennnenOutput = "1") Then
                        yoyakuGokiBSPLHeaderDataRow.Nendo3 = nendoTsukisu13.ToString() + "月期"
                    End If
                Case 4
                    yoyakuGokiBSPLHeaderDataRow.Nendo2Gengo = eraDate.Era
                    yoyakuGokiBSPLHeaderDataRow.Nendo2Nen = eraDate.Year
                    If (outputStyleDataRow.KbYoyaku5kiZennnenOutput = "0") Then
                        yoyakuGokiBSPLHeaderDataRow.Nendo2 = "期末累計"
                    ElseIf (outputStyleDataRow.KbYoyaku5kiZennnenOutput = "1") Then
                        yoyakuGokiBSPLHeaderDataRow.Nendo2 = nendoTsukisu13.ToString() + "月期"
                    End If
                Case 5
                    yoyakuGokiBSPLHeaderDataRow.Nendo1Gengo = eraDate.Era
                    yoyakuGokiBSPLHeaderDataRow.Nendo1Nen = eraDate.Year
                    If (outputStyleDataRow.KbYoyaku5kiZennnenOutput = "0") Then
                        yoyakuGokiBSPLHeaderDataRow.Nendo1 = "期末累計"
                    ElseIf (outputStyleDataRow.KbYoyaku5kiZennnenOutput = "1") Then
                        yoyakuGokiBSPLHeaderDataRow.Nendo1 = nendoTsukisu13.ToString() + "月期"
                    End If
            End Select


            '期ごとの設定人数を取得
            nendo5Tsukisu13 = CType(zenshaNinzuData.M_ZaiZenshaNinzu.Select(String.Format("Kikbn = '{0}' AND SetteiKbn = '0'", kikbn)), ZaiZenshaNinzuData.M_ZaiZenshaNinzuRow())
            ' Three headcount rows are looked up for each kikbn, one each for SetteiKbn "0", "1"
            ' and "2". Only the first row of each is read, and a missing row counts as 0.
            nendo5Tsukisu13Eigyo = CType(zenshaNinzuData.M_ZaiZenshaNinzu.Select(String.Format("Kikbn = '{0}' AND SetteiKbn = '1'", kikbn)), ZaiZenshaNinzuData.M_ZaiZenshaNinzuRow())
            nendo5Tsukisu13Seizo = CType(zenshaNinzuData.M_ZaiZenshaNinzu.Select(String.Format("Kikbn = '{0}' AND SetteiKbn = '2'", kikbn)), ZaiZenshaNinzuData.M_ZaiZenshaNinzuRow())
            ' These are reset for every period, so a missing SetteiKbn row adds 0 rather than the
            ' previous period's value.
            ninzu5zennen = 0
            ninzu4zennen = 0
            ninzu3zennen = 0

            '前々期以前でテンプレートに表示区分が「0」の場合かつ末日時の場合
            If kikbn > 1 And outputStyleDataRow.KbYoyaku5kiZennnenOutput = "0" Then
                ' Past periods under style "0" read the Tsuki13 column, matching the month-13 date
                ' used for their label.
                If (nendo5Tsukisu13.Length <> 0) Then ninzu5zennen = NullReplace.NDec(nendo5Tsukisu13(0)("Tsuki13"))
                If (nendo5Tsukisu13Eigyo.Length <> 0) Then ninzu4zennen = NullReplace.NDec(nendo5Tsukisu13Eigyo(0)("Tsuki13"))
                If (nendo5Tsukisu13Seizo.Length <> 0) Then ninzu3zennen = NullReplace.NDec(nendo5Tsukisu13Seizo(0)("Tsuki13"))
                '期首期末設定区分が「0」の場合かつ末日時の場合
            ElseIf kikbn = 1 Or outputStyleDataRow.KbYoyaku5kiZennnenOutput = "1" Then
                ' The current period, and every period under style "1", reads the column named
                ' Tsuki plus the requested month, e.g. Tsuki6 when tsukisu is 6.
                If (nendo5Tsukisu13.Length <> 0) Then ninzu5zennen = NullReplace.NDec(nendo5Tsukisu13(0)("Tsuki" + tsukisu13.ToString()))
                If (nendo5Tsukisu13Eigyo.Length <> 0) Then ninzu4zennen = NullReplace.NDec(nendo5Tsukisu13Eigyo(0)("Tsuki" + tsukisu13.ToString()))
                If (nendo5Tsukisu13Seizo.Length <> 0) Then ninzu3zennen = NullReplace.NDec(nendo5Tsukisu13Seizo(0)("Tsuki" + tsukisu13.ToString()))
            End If

            ' The header headcount is the sum of the three values. For example, 10 + 3 + 0 gives
            ' 13 when the SetteiKbn "2" row is missing.
            sumNinzu13 = ninzu5zennen + ninzu4zennen + ninzu3zennen

            ' Same reversed mapping as the labels: kikbn 1 goes to Ninzu5, and kikbn 5 goes to
            ' Ninzu1.
            Select Case kikbn
                Case 1
                    yoyakuGokiBSPLHeaderDataRow.Ninzu5 = sumNinzu13
                Case 2
                    yoyakuGokiBSPLHeaderDataRow.Ninzu4 = sumNinzu13
                Case 3
                    yoyakuGokiBSPLHeaderDataRow.Ninzu3 = sumNinzu13
                Case 4
                    yoyakuGokiBSPLHeaderDataRow.Ninzu2 = sumNinzu13
                Case 5
                    yoyakuGokiBSPLHeaderDataRow.Ninzu1 = sumNinzu13
            End Select
        Next

        ' The row passed in was changed in place and is returned so the caller can add it to its
        ' table.
        Return yoyakuGokiBSPLHeaderDataRow

    End Function

    ''' <summary>
    ''' 構成比算出（資産）
    ''' </summary>
    ''' <param name="tsukisu">月数</param>
    Private Sub GetKoseihiShisan(ByVal tsukisu As Integer)
        ' For each of the five periods, sums the signed balance of the Shisan total account for
        ' month tsukisu and stores it in koseihiShisan(kikbn).
        Dim junUriage As Decimal
        Dim kamokuKingaku As Decimal
        Dim gokeiKamokuZandakaDataRowShisan() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

        junUriage = 0
        kamokuKingaku = 0

        For i As Integer = 5 To 1 Step -1                               '決算期区分が1から始まる場合、-1へ修正
            ' Both accumulators are reset per period so one period's total never carries into the
            ' next.
            junUriage = 0
            kamokuKingaku = 0

            ' 集計科目内部ID　資産の部当期末残高取得
            gokeiKamokuZandakaDataRowShisan = GetGokeiKamokuZandakaDataRow(i, kamokuZandakaDataRowShisan(0).GokeiNaibuID)

            ' When the period has no balance row for that GokeiNaibuID, koseihiShisan(i) is not
            ' written. It keeps what the previous month or call left, starting at 0.
            If (gokeiKamokuZandakaDataRowShisan.Length <> 0) Then
                For j As Integer = 0 To gokeiKamokuZandakaDataRowShisan.Length - 1
                    ' 出力する金額を求める
                    kamokuKingaku = GetKingakuFromGokei(tsukisu, i, gokeiKamokuZandakaDataRowShisan(j))
                    ' The sign is looked up by the total account's ID among the line settings'
                    ' InyoKamokuNaibuID. An "M" entry negates the amount, e.g. -2,000,000 becomes
                    ' 2,000,000.
                    kamokuKingaku = GetSeifuKingaku(chohyoOrderExData, kamokuZandakaDataRowShisan(0).GokeiNaibuID, kamokuKingaku)
                    junUriage += kamokuKingaku
                Next
                'グローバル変数への代入

                koseihiShisan(i) = junUriage
            End If

        Next
    End Sub

    ''' <summary>
    ''' 構成比算出（純売上）
    ''' </summary>
    ''' <param name="tsukisu">月数</param>
    Private Sub GetKoseihiJunUriage(ByVal tsukisu As Integer)

        ' Same procedure as GetKoseihiShisan, applied to the JunUriage or JunUriageKei total
        ' account that GetData chose. Results go to koseihiJunUriage.
        Dim junUriage As Decimal
        Dim kamokuKingaku As Decimal
        Dim gokeiKamokuZandakaDataRowJunUriage() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

        junUriage = 0
        kamokuKingaku = 0

        For i As Integer = 5 To 1 Step -1                           '決算期区分が1から始まる場合、-1へ修正
            junUriage = 0
            kamokuKingaku = 0

            ' 集計科目内部ID　純売上の当期末残高取得
            gokeiKamokuZandakaDataRowJunUriage = GetGokeiKamokuZandakaDataRow(i, kamokuZandakaDataRowJunUriage(0).GokeiNaibuID)

            ' As in GetKoseihiShisan, a period without a balance row keeps its earlier
            ' denominator.
            If (gokeiKamokuZandakaDataRowJunUriage.Length <> 0) Then
                For j As Integer = 0 To gokeiKamokuZandakaDataRowJunUriage.Length - 1
                    ' 出力する金額を求める
                    kamokuKingaku = GetKingakuFromGokei(tsukisu, i, gokeiKamokuZandakaDataRowJunUriage(j))
                    kamokuKingaku = GetSeifuKingaku(chohyoOrderExData, kamokuZandakaDataRowJunUriage(0).GokeiNaibuID, kamokuKingaku)
                    junUriage += kamokuKingaku
                Next
                'グローバル変数への代入
                koseihiJunUriage(i) = junUriage
            End If

        Next

    End Sub

    ''' <summary>
    ''' 集計科目残高を取得
    ''' </summary>
    ''' <param name="kikbn">決算期区分</param>
    ''' <param name="gokeiNaibuID">科目内部ID</param>
    ''' <returns>集計科目残高データ</returns>
    Private Function GetGokeiKamokuZandakaDataRow(ByVal kikbn As Integer, ByVal gokeiNaibuID As Integer) As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow()
        ' Selects every total-account balance row with the given GokeiNaibuID from the dataset of
        ' the given kikbn. kikbn 1 reads the Toki data and 5 reads the 4kimae data. For any kikbn
        ' outside 1 to 5, no branch runs and Nothing is returned.
        Dim gokeiKamokuZandakaDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
        Dim filter As StringBuilder = New StringBuilder()

        ' Produces a filter such as "GokeiNaibuID = 120".
        filter.Append("GokeiNaibuID = ")
        filter.Append(gokeiNaibuID.ToString())

        If (kikbn = 1) Then
            gokeiKamokuZandakaDataRow = CType(gokeiKamokuZandakaTokiData.C_ZaiGokeiKamokuZandaka.Select(filter.ToString()), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        ElseIf (kikbn = 2) Then
            gokeiKamokuZandakaDataRow = CType(gokeiKamokuZandakaZenkiData.C_ZaiGokeiKamokuZandaka.Select(filter.ToString()), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        ElseIf (kikbn = 3) Then
            gokeiKamokuZandakaDataRow = CType(gokeiKamokuZandakaZenzenkiData.C_ZaiGokeiKamokuZandaka.Select(filter.ToString()), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        ElseIf (kikbn = 4) Then
            gokeiKamokuZandakaDataRow = CType(gokeiKamokuZandaka3kimaeData.C_ZaiGokeiKamokuZandaka.Select(filter.ToString()), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        ElseIf (kikbn = 5) Then
            gokeiKamokuZandakaDataRow = CType(gokeiKamokuZandaka4kimaeData.C_ZaiGokeiKamokuZandaka.Select(filter.ToString()), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        End If

        Return gokeiKamokuZandakaDataRow
    End Function

    ''' <summary>
    ''' 科目内部IDから残高を取得して計算する
    ''' </summary>
    ''' <param name="tsukisu">月数</param>
    ''' <param name="kikbn">決算区分</param>
    ''' <param name="gokeiKamokuZandakaDataRow">残高データ行</param>
    ''' <returns>構成比に出力する金額</returns>
    Private Function GetKingakuFromGokei(ByVal tsukisu As Integer, _
                                                ByVal kikbn As Integer, _
                                                ByVal gokeiKamokuZandakaDataRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow) As Decimal

        ' Chooses which balance column of a total-account row counts for period kikbn. Under style
        ' "0", past periods read month 13 and the current period reads month tsukisu. Under style
        ' "1", every period reads month tsukisu. KbYoyaku5kiKessanShiwakeKbn True picks the plain
        ' column and False the one ending in KessanNashi. Example: style "0", kikbn 3, flag False
        ' gives Zandaka13KessanNashi; style "1", tsukisu 6, flag True gives Zandaka6.
        Dim kamokuKingaku As Decimal
        kamokuKingaku = 0

        ' If KbYoyaku5kiZennnenOutput is neither "0" nor "1", no branch runs and 0 is returned.
        If (outputStyleDataRow.KbYoyaku5kiZennnenOutput = "0") Then
            If kikbn > 1 Then
                If outputStyleDataRow.KbYoyaku5kiKessanShiwakeKbn = True Then
                    kamokuKingaku = NullReplace.NDec(gokeiKamokuZandakaDataRow("Zandaka13"))
                ElseIf outputStyleDataRow.KbYoyaku5kiKessanShiwakeKbn = False Then
                    kamokuKingaku = NullReplace.NDec(gokeiKamokuZandakaDataRow("Zandaka13KessanNashi"))
                End If
            ElseIf (kikbn = 1) Then
                If outputStyleDataRow.KbYoyaku5kiKessanShiwakeKbn = True Then
                    ' The column name is built from tsukisu, so the current period reads the
                    ' requested month even when past periods read month 13.
                    kamokuKingaku = NullReplace.NDec(gokeiKamokuZandakaDataRow("Zandaka" + tsukisu.ToString()))
                ElseIf outputStyleDataRow.KbYoyaku5kiKessanShiwakeKbn = False Then
                    kamokuKingaku = NullReplace.NDec(gokeiKamokuZandakaDataRow("Zandaka" + tsukisu.ToString() + "KessanNashi"))
                End If
            End If
        ElseIf (outputStyleDataRow.KbYoyaku5kiZennnenOutput = "1") Then
            If outputStyleDataRow.KbYoyaku5kiKessanShiwakeKbn = True Then
                kamokuKingaku = NullReplace.NDec(gokeiKamokuZandakaDataRow("Zandaka" + tsukisu.ToString()))
            ElseIf outputStyleDataRow.KbYoyaku5kiKessanShiwakeKbn = False Then
                kamokuKingaku = NullReplace.NDec(gokeiKamokuZandakaDataRow("Zandaka" + tsukisu.ToString() + "KessanNashi"))
            End If
        End If


        Return kamokuKingaku

    End Function

    ''' <summary>
    ''' 金額の正負を変える
    ''' </summary>
    ''' <param name="chohyoOrderExData">帳票個別設定データ</param>
    ''' <param name="kamokuNaibuID">科目内部ID</param>
    ''' <param name="kingaku">金額</param>
    ''' <returns>変えた後の金額</returns>
    Private Function GetSeifuKingaku(ByVal chohyoOrderExData As VZaiChohyoOrderExData, _
                                             ByVal kamokuNaibuID As Integer, _
                                             ByVal kingaku As Decimal) As Decimal

        ' Negates an amount when the first line-setting row whose InyoKamokuNaibuID equals the
        ' given ID has SeifuKbn "M". With no such row, or any other SeifuKbn, the amount passes
        ' through unchanged.
        Dim chohyoOrderExDataRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
        Dim retKingaku As Decimal

        retKingaku = kingaku
        ' The parameter hides the field of the same name; both callers pass the field itself.
        chohyoOrderExDataRow = CType(chohyoOrderExData.V_ZaiChohyoOrderEx.Select("InyoKamokuNaibuID = " + kamokuNaibuID.ToString), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())
        If chohyoOrderExDataRow.Length <> 0 Then
            If (chohyoOrderExDataRow(0).SeifuKbn.Equals("M")) Then
                ' For example, 1,500 becomes -1,500.
                retKingaku = retKingaku * (-1)
            End If
        End If

        Return retKingaku
    End Function

    ''' <summary>
    ''' 帳票明細データをセットする
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="tsukisu">月数</param>
    ''' <param name="count">データセットの添字</param>
    ''' <param name="yoyakuGokiBSPLMeisaiData">セットするデータセット</param>
    ''' <returns>セット後のデータセット</returns>
    Private Function SetMeisaiData(ByVal userContext As UserContextData, _
                                        ByVal tsukisu As Integer, _
                                        ByVal count As Integer, _
                                        ByVal yoyakuGokiBSPLMeisaiData() As CZaiYoyakuGokiBSPLMeisaiData) _
                                        As CZaiYoyakuGokiBSPLMeisaiData

        ' gyoRenban here is a position in the line-settings table, not a GyoRenban value. Each
        ' position is used to read that row's GyoRenban, and all amounts and flags are written at
        ' indexes given by those GyoRenban values.
        Dim gyoRenban As Integer

        ' 集計科目当期末残高取得用変数
        ' 最新の帳票定義に合わせて科目の数が変わる可能性があるため
        ' データの数は動的に変化
        Dim gokeiKamokuZandakaDataRowC() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
        Dim gokeiKamokuZandakaDataRowZ() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
        Dim gokeiKamokuZandakaDataRowZZ() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
        Dim gokeiKamokuZandakaDataRowZZZ() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
        Dim gokeiKamokuZandakaDataRowZZZZ() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
        Dim kamokuZandakaDataRowC() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
        Dim kamokuZandakaDataRowZ() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
        Dim kamokuZandakaDataRowZZ() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
        Dim kamokuZandakaDataRowZZZ() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
        Dim kamokuZandakaDataRowZZZZ() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

        '帳票個別設定データの数だけループ
        Dim i As Integer = 1
        ' Slots 1 to 5 stand for kikbn 1 to 5. For a multi-account line, they hold the code and ID
        ' of the first row MakeKamokuZandakaData returned for each period.
        Dim mikanRenban As String()
        ReDim mikanRenban(5)
        Dim mikanNaibuID As Integer()
        ReDim mikanNaibuID(5)

        'DataRow()のあとGyorenbanの値を格納している
        Dim gyoRenbanRows As System.Data.DataRow()

        ' hantei is declared outside the loop. A branch that does not assign it leaves the value
        ' from the previous line.
        Dim hantei As Boolean

        ' Clearing dataHantei at the start of each month means only lines accepted in this call
        ' reach SetMeisaiKoumokuData, even though the amount and display arrays still hold older
        ' values.
        Array.Clear(dataHantei, 0, dataHantei.Length)

        ' The upper bound is evaluated once. Adding to gyoRenban inside the loop moves the cursor
        ' forward past rows already handled.
        For gyoRenban = 0 To chohyoOrderExData.V_ZaiChohyoOrderEx.Count - 1

            ' For the GyoRenban at this position, keeps only rows with HyoKbn 1 whose account or
            ' total is in use (KamokuShiyoKbn or GokeiShiyoKbn is 1). One match means the line has
            ' a single source; several mean several accounts share the line.
            chohyoOrderExDataRowNN = CType(chohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format("GyoRenban = {0} AND HyoKbn = 1 AND (KamokuShiyoKbn = 1 OR GokeiShiyoKbn = 1)", chohyoOrderExData.V_ZaiChohyoOrderEx(gyoRenban).GyoRenban), "GyoRenban ASC"), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())
            ' 科目科目ID重複行を取得
            gyoRenbanRows = chohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format("GyoRenban = {0}", chohyoOrderExData.V_ZaiChohyoOrderEx(gyoRenban).GyoRenban))

            If (chohyoOrderExDataRowNN.Length = 1) Then

                ' Lines with GyoKbn "0" take account balances. The first matching row of each of
                ' the five period datasets is read, so every period needs a balance row for
                ' InyoKamokuNaibuID. Past periods use shoriKbn 0 and the current period uses
                ' shoriKbn 1, which always reads month tsukisu.
                If (chohyoOrderExDataRowNN(0).GyoKbn = "0") Then
                    kamokuZandakaDataRowC = CType(kamokuZandakaTokiData.C_ZaiKamokuZandaka.Select(String.Format("KamokuNaibuID = {0}", chohyoOrderExDataRowNN(0).InyoKamokuNaibuID)), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
                    kamokuZandakaDataRowZ = CType(kamokuZandakaZenkiData.C_ZaiKamokuZandaka.Select(String.Format("KamokuNaibuID = {0}", chohyoOrderExDataRowNN(0).InyoKamokuNaibuID)), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
                    kamokuZandakaDataRowZZ = CType(kamokuZandakaZenzenkiData.C_ZaiKamokuZandaka.Select(String.Format("KamokuNaibuID = {0}", chohyoOrderExDataRowNN(0).InyoKamokuNaibuID)), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
                    kamokuZandakaDataRowZZZ = CType(kamokuZandaka3kimaeData.C_ZaiKamokuZandaka.Select(String.Format("KamokuNaibuID = {0}", chohyoOrderExDataRowNN(0).InyoKamokuNaibuID)), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
                    kamokuZandakaDataRowZZZZ = CType(kamokuZandaka4kimaeData.C_ZaiKamokuZandaka.Select(String.Format("KamokuNaibuID = {0}", chohyoOrderExDataRowNN(0).InyoKamokuNaibuID)), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())

                    kingaku1(chohyoOrderExDataRowNN(0).GyoRenban) = SetKamokuKingakuData(kamokuZandakaDataRowZZZZ(0), tsukisu, 0)
                    kingaku2(chohyoOrderExDataRowNN(0).GyoRenban) = SetKamokuKingakuData(kamokuZandakaDataRowZZZ(0), tsukisu, 0)
                    kingaku3(chohyoOrderExDataRowNN(0).GyoRenban) = SetKamokuKingakuData(kamokuZandakaDataRowZZ(0), tsukisu, 0)
                    kingaku4(chohyoOrderExDataRowNN(0).GyoRenban) = SetKamokuKingakuData(kamokuZandakaDataRowZ(0), tsukisu, 0)
                    kingaku5(chohyoOrderExDataRowNN(0).GyoRenban) = SetKamokuKingakuData(kamokuZandakaDataRowC(0), tsukisu, 1)

                    ' KamokuTotalSeifuKbn "M" negates all five periods here. The line's SeifuKbn
                    ' is applied separately once the line is accepted, so a line with both flags
                    ' "M" keeps its stored sign: 800 becomes -800 and then 800 again.
                    If chohyoOrderExDataRowNN(0).KamokuTotalSeifuKbn = "M" Then
                        kingaku1(chohyoOrderExDataRowNN(0).GyoRenban) *= -1
                        kingaku2(chohyoOrderExDataRowNN(0).GyoRenban) *= -1
                        kingaku3(chohyoOrderExDataRowNN(0).GyoRenban) *= -1
                        kingaku4(chohyoOrderExDataRowNN(0).GyoRenban) *= -1
                        kingaku5(chohyoOrderExDataRowNN(0).GyoRenban) *= -1
                    End If
                ElseIf (chohyoOrderExDataRowNN(0).GyoKbn = "2") Then
                    ' Lines with GyoKbn "2" take total-account balances, selected by GokeiNaibuID
                    ' equal to InyoKamokuNaibuID, and have no KamokuTotalSeifuKbn step. For any
                    ' other GyoKbn, the five slots are not recomputed and keep earlier values.
                    gokeiKamokuZandakaDataRowC = CType(gokeiKamokuZandakaTokiData.C_ZaiGokeiKamokuZandaka.Select(String.Format("GokeiNaibuID = {0}", chohyoOrderExDataRowNN(0).InyoKamokuNaibuID)), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
                    gokeiKamokuZandakaDataRowZ = CType(gokeiKamokuZandakaZenkiData.C_ZaiGokeiKamokuZandaka.Select(String.Format("GokeiNaibuID = {0}", chohyoOrderExDataRowNN(0).InyoKamokuNaibuID)), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
                    gokeiKamokuZandakaDataRowZZ = CType(gokeiKamokuZandakaZenzenkiData.C_ZaiGokeiKamokuZandaka.Select(String.Format("GokeiNaibuID = {0}", chohyoOrderExDataRowNN(0).InyoKamokuNaibuID)), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
                    gokeiKamokuZandakaDataRowZZZ = CType(gokeiKamokuZandaka3kimaeData.C_ZaiGokeiKamokuZandaka.Select(String.Format("GokeiNaibuID = {0}", chohyoOrderExDataRowNN(0).InyoKamokuNaibuID)), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
                    gokeiKamokuZandakaDataRowZZZZ = CType(gokeiKamokuZandaka4kimaeData.C_ZaiGokeiKamokuZandaka.Select(String.Format("GokeiNaibuID = {0}", chohyoOrderExDataRowNN(0).InyoKamokuNaibuID)), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())

                    kingaku1(chohyoOrderExDataRowNN(0).GyoRenban) = SetGokeiKingakuData(gokeiKamokuZandakaDataRowZZZZ(0), tsukisu, 0)
                    kingaku2(chohyoOrderExDataRowNN(0).GyoRenban) = SetGokeiKingakuData(gokeiKamokuZandakaDataRowZZZ(0), tsukisu, 0)
                    kingaku3(chohyoOrderExDataRowNN(0).GyoRenban) = SetGokeiKingakuData(gokeiKamokuZandakaDataRowZZ(0), tsukisu, 0)
                    kingaku4(chohyoOrderExDataRowNN(0).GyoRenban) = SetGokeiKingakuData(gokeiKamokuZandakaDataRowZ(0), tsukisu, 0)
                    ' As with accounts, only the current period uses shoriKbn 1; past periods
                    ' follow the style flag.
                    kingaku5(chohyoOrderExDataRowNN(0).GyoRenban) = SetGokeiKingakuData(gokeiKamokuZandakaDataRowC(0), tsukisu, 1)
                End If

                '金額が全てゼロの場合は、そのレコードは出力しない

                If kingaku1(chohyoOrderExDataRowNN(0).GyoRenban) = 0 And _
                   kingaku2(chohyoOrderExDataRowNN(0).GyoRenban) = 0 And _
                   kingaku3(chohyoOrderExDataRowNN(0).GyoRenban) = 0 And _
                   kingaku4(chohyoOrderExDataRowNN(0).GyoRenban) = 0 And _
                   kingaku5(chohyoOrderExDataRowNN(0).GyoRenban) = 0 Then

                    hantei = False

                Else

                    hantei = True
                    ' This is the only place, along with the multi-account branch, that makes
                    ' CreateReportData report printable data.
                    isOutputFlag = True
                    chohyoOrderExRowRowC = chohyoOrderExDataRowNN(0)

                End If

                ' Skips the other rows that share this GyoRenban so the line is handled once.
                ' Example: GyoRenban values 1, 2, 2, 2, 3 at positions 0 to 4. At position 1,
                ' gyoRenbanRows has 3 rows, gyoRenban becomes 3, and Next moves to position 4.
                ' This requires rows with equal GyoRenban to be adjacent in the table.
                gyoRenban += (gyoRenbanRows.Length - 1)

            ElseIf (chohyoOrderExDataRowNN.Length > 1) Then
                Dim tmpMikanRenban As String
                Dim kamokuNaibuID As Integer
                Dim kamokuCode As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow()

                tmpMikanRenban = String.Empty
                ' tmpMikanRenban starts empty so the first period's code is always taken in the
                ' lowest-code search below.
                kamokuNaibuID = 0

                ' 科目コードの初期化
                For j As Integer = 1 To 5
                    ' "9999" and -1 mark a period for which MakeKamokuZandakaData returned no row.
                    ' They are reset for every multi-account line.
                    mikanRenban(j) = "9999"
                    mikanNaibuID(j) = -1
                Next

                ' Only GyoKbn "0" has a multi-row path. For other GyoKbn nothing is computed here,
                ' but the skip after this block still runs.
                If (chohyoOrderExDataRowNN(0).GyoKbn = "0") Then
                    Dim selectStrKamokuNaibuID As StringBuilder
                    selectStrKamokuNaibuID = New StringBuilder()
                    ' 科目内部ID値の取得
                    selectStrKamokuNaibuID.Append("(")
                    ' Builds one OR filter over all matching line settings. IDs 10 and 20 give
                    ' "(KamokuNaibuID = 10 OR KamokuNaibuID = 20) ".
                    For j As Integer = 0 To chohyoOrderExDataRowNN.Length - 1

                        selectStrKamokuNaibuID.Append("KamokuNaibuID = ")
                        selectStrKamokuNaibuID.Append(chohyoOrderExDataRowNN(j).InyoKamokuNaibuID.ToString())
                        If (j = chohyoOrderExDataRowNN.Length - 1) Then
                            selectStrKamokuNaibuID.Append(")")
                            selectStrKamokuNaibuID.Append(" ")
                        Else
                            selectStrKamokuNaibuID.Append(" OR ")
                        End If

                    Next
                    '最新の帳票個別データをもとに残高データを取得し、科目コードの昇順に並び替え
                    kamokuZandakaDataRowC = CType(kamokuZandakaTokiData.C_ZaiKamokuZandaka.Select(selectStrKamokuNaibuID.ToString(), "KamokuCodeChar ASC"), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
                    ' Each period's account balances are selected with that filter and ordered by
                    ' KamokuCodeChar.
                    kamokuZandakaDataRowZ = CType(kamokuZandakaZenkiData.C_ZaiKamokuZandaka.Select(selectStrKamokuNaibuID.ToString(), "KamokuCodeChar ASC"), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
                    kamokuZandakaDataRowZZ = CType(kamokuZandakaZenzenkiData.C_ZaiKamokuZandaka.Select(selectStrKamokuNaibuID.ToString(), "KamokuCodeChar ASC"), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
                    kamokuZandakaDataRowZZZ = CType(kamokuZandaka3kimaeData.C_ZaiKamokuZandaka.Select(selectStrKamokuNaibuID.ToString(), "KamokuCodeChar ASC"), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
                    kamokuZandakaDataRowZZZZ = CType(kamokuZandaka4kimaeData.C_ZaiKamokuZandaka.Select(selectStrKamokuNaibuID.ToString(), "KamokuCodeChar ASC"), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())

                    ' The five slots are zeroed first because ShoriKamokuZandakaData writes a
                    ' period's slot only when some account is non-zero there. Otherwise the slot
                    ' must read 0 for the all-zero test below.
                    kingaku1(chohyoOrderExDataRowNN(0).GyoRenban) = 0
                    kingaku2(chohyoOrderExDataRowNN(0).GyoRenban) = 0
                    kingaku3(chohyoOrderExDataRowNN(0).GyoRenban) = 0
                    kingaku4(chohyoOrderExDataRowNN(0).GyoRenban) = 0
                    kingaku5(chohyoOrderExDataRowNN(0).GyoRenban) = 0

                    'データが取れた場合は1件のみ科目コードに保管する
                    kamokuZandakaDataRowC = MakeKamokuZandakaData(tsukisu, chohyoOrderExDataRowNN(0).GyoRenban, kamokuZandakaDataRowC, 1)
                    ' MakeKamokuZandakaData returns the non-zero rows, or their merged row, for
                    ' kikbn 1. When any account is non-zero it has already written kingaku5 as a
                    ' side effect. The first returned row's code and ID are remembered for this
                    ' period.
                    If (kamokuZandakaDataRowC.Length <> 0) Then
                        mikanRenban(1) = kamokuZandakaDataRowC(0).KamokuCodeChar
                        mikanNaibuID(1) = kamokuZandakaDataRowC(0).KamokuNaibuID
                    End If
                    ' Same for kikbn 2, which writes kingaku4; kikbn 3, 4 and 5 follow and write
                    ' kingaku3, kingaku2 and kingaku1.
                    kamokuZandakaDataRowZ = MakeKamokuZandakaData(tsukisu, chohyoOrderExDataRowNN(0).GyoRenban, kamokuZandakaDataRowZ, 2)
                    If (kamokuZandakaDataRowZ.Length <> 0) Then
                        mikanRenban(2) = kamokuZandakaDataRowZ(0).KamokuCodeChar
                        mikanNaibuID(2) = kamokuZandakaDataRowZ(0).KamokuNaibuID
                    End If
                    kamokuZandakaDataRowZZ = MakeKamokuZandakaData(tsukisu, chohyoOrderExDataRowNN(0).GyoRenban, kamokuZandakaDataRowZZ, 3)
                    If (kamokuZandakaDataRowZZ.Length <> 0) Then
                        mikanRenban(3) = kamokuZandakaDataRowZZ(0).KamokuCodeChar
                        mikanNaibuID(3) = kamokuZandakaDataRowZZ(0).KamokuNaibuID
                    End If
                    kamokuZandakaDataRowZZZ = MakeKamokuZandakaData(tsukisu, chohyoOrderExDataRowNN(0).GyoRenban, kamokuZandakaDataRowZZZ, 4)
                    If (kamokuZandakaDataRowZZZ.Length <> 0) Then
                        mikanRenban(4) = kamokuZandakaDataRowZZZ(0).KamokuCodeChar
                        mikanNaibuID(4) = kamokuZandakaDataRowZZZ(0).KamokuNaibuID
                    End If
                    kamokuZandakaDataRowZZZZ = MakeKamokuZandakaData(tsukisu, chohyoOrderExDataRowNN(0).GyoRenban, kamokuZandakaDataRowZZZZ, 5)
                    If (kamokuZandakaDataRowZZZZ.Length <> 0) Then
                        mikanRenban(5) = kamokuZandakaDataRowZZZZ(0).KamokuCodeChar
                        mikanNaibuID(5) = kamokuZandakaDataRowZZZZ(0).KamokuNaibuID
                    End If

                    ' 金額が全てゼロの場合は、そのレコードは出力しない
                    If kingaku1(chohyoOrderExDataRowNN(0).GyoRenban) = 0 And _
                       kingaku2(chohyoOrderExDataRowNN(0).GyoRenban) = 0 And _
                       kingaku3(chohyoOrderExDataRowNN(0).GyoRenban) = 0 And _
                       kingaku4(chohyoOrderExDataRowNN(0).GyoRenban) = 0 And _
                       kingaku5(chohyoOrderExDataRowNN(0).GyoRenban) = 0 Then

                        hantei = False
                    Else
                        hantei = True
                        isOutputFlag = True

                        ' 科目コードの最も若い科目区分を探す
                        For j As Integer = 1 To 5

                            ' Picks the lowest code among the five periods using String.Compare.
                            ' Example: codes "1120", "9999", "1110", "9999", "9999" yield "1110"
                            ' and its ID. A placeholder "9999" is chosen only if it compares lower
                            ' than every real code.
                            If (tmpMikanRenban.Equals(String.Empty) OrElse String.Compare(mikanRenban(j), tmpMikanRenban) < 0) Then
                                tmpMikanRenban = mikanRenban(j)
                                kamokuNaibuID = mikanNaibuID(j)
                            End If
                        Next
                        ' 科目コードの最も若い科目の情報を格納
                        kamokuCode = CType(chohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format("GyoRenban = {0} AND InyoKamokuNaibuID = {1}", chohyoOrderExDataRowNN(0).GyoRenban, kamokuNaibuID)), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())
                        ' The chosen account's line setting replaces element 0. The name, sign,
                        ' kind and other fields written below then come from that account's row.
                        ' The chosen ID must have a row under this GyoRenban.
                        chohyoOrderExDataRowNN(0) = kamokuCode(0)
                        ' 科目コードが最も若い科目を印刷する
                        chohyoOrderExRowRowC = chohyoOrderExDataRowNN(0)
                    End If
                End If
                ' Same skip over rows sharing this GyoRenban as in the single-row case.
                gyoRenban += (gyoRenbanRows.Length - 1)

            Else
                ' 該当するデータがなかった場合
                hantei = False
            End If

            If hantei = True Then
                ' HyoKbn
                bHyoKbn(chohyoOrderExDataRowNN(0).GyoRenban) = chohyoOrderExDataRowNN(0).HyoKbn
                ' The per-line arrays are filled from chohyoOrderExDataRowNN(0). For multi-account
                ' lines, this is the row of the lowest-code account chosen above.
                bGyoRenban(chohyoOrderExDataRowNN(0).GyoRenban) = chohyoOrderExDataRowNN(0).GyoRenban
                ' GyoKbn
                bGyoKbn(chohyoOrderExDataRowNN(0).GyoRenban) = chohyoOrderExDataRowNN(0).GyoKbn
                ' KakkoKbn
                bKakkoKbn(chohyoOrderExDataRowNN(0).GyoRenban) = chohyoOrderExDataRowNN(0).NameKakkoKbn
                ' NameKbn

                If chohyoOrderExDataRowNN(0).NameKbn = "0" Then
                    If chohyoOrderExDataRowNN(0).GyoKbn = "0" Then
                        ' Half-width spaces and ChrW(12288), the full-width ideographic space, are
                        ' both removed from the name. NameKbn "0" takes the account or total
                        ' display name according to GyoKbn, and "1" takes ShiteiHyojiNameH. Any
                        ' other value leaves the previous name.
                        bKamokuName(chohyoOrderExDataRowNN(0).GyoRenban) = Replace(Replace(chohyoOrderExDataRowNN(0).KamokuHyojiName, " ", ""), ChrW(12288), "")
                    ElseIf chohyoOrderExDataRowNN(0).GyoKbn = "2" Then
                        bKamokuName(chohyoOrderExDataRowNN(0).GyoRenban) = Replace(Replace(chohyoOrderExDataRowNN(0).GokeiHyojiName, " ", ""), ChrW(12288), "")
                    End If
                ElseIf chohyoOrderExDataRowNN(0).NameKbn = "1" Then
                    bKamokuName(chohyoOrderExDataRowNN(0).GyoRenban) = Replace(Replace(chohyoOrderExDataRowNN(0).ShiteiHyojiNameH, " ", ""), ChrW(12288), "")
                End If
                ' KamokuBSPLKbn
                If bGyoKbn(chohyoOrderExDataRowNN(0).GyoRenban) = "0" Then
                    ' bKouseihi later picks the ratio denominator: 0 (B) uses koseihiShisan and 1
                    ' (P) uses koseihiJunUriage. The B/P flag comes from the account fields for
                    ' GyoKbn "0" and from the total fields for "2"; any other value leaves the
                    ' previous bKouseihi.
                    If chohyoOrderExDataRowNN(0).KamokuBSPLKbn = "B" Then
                        bKouseihi(chohyoOrderExDataRowNN(0).GyoRenban) = 0
                    ElseIf chohyoOrderExDataRowNN(0).KamokuBSPLKbn = "P" Then
                        bKouseihi(chohyoOrderExDataRowNN(0).GyoRenban) = 1
                    End If
                ElseIf bGyoKbn(chohyoOrderExDataRowNN(0).GyoRenban) = "2" Then
                    If chohyoOrderExDataRowNN(0).GokeiBSPLKbn = "B" Then
                        bKouseihi(chohyoOrderExDataRowNN(0).GyoRenban) = 0
                    ElseIf chohyoOrderExDataRowNN(0).GokeiBSPLKbn = "P" Then
                        bKouseihi(chohyoOrderExDataRowNN(0).GyoRenban) = 1
                    End If
                End If

                ' KasenKbn
                bKasenKbn(chohyoOrderExDataRowNN(0).GyoRenban) = chohyoOrderExDataRowNN(0).KasenKbn
                ' SeifuKbn
                Dim tmpSeifuKbn As Integer
                ' SeifuKbn "M" flips all five amounts, e.g. 500,000 becomes -500,000; any other
                ' value keeps them. This line-level sign is applied after any KamokuTotalSeifuKbn
                ' flip made earlier.
                If chohyoOrderExDataRowNN(0).SeifuKbn = "M" Then
                    tmpSeifuKbn = -1
                Else
                    tmpSeifuKbn = 1
                End If

                kingaku1(chohyoOrderExDataRowNN(0).GyoRenban) = kingaku1(chohyoOrderExDataRowNN(0).GyoRenban) * tmpSeifuKbn
                kingaku2(chohyoOrderExDataRowNN(0).GyoRenban) = kingaku2(chohyoOrderExDataRowNN(0).GyoRenban) * tmpSeifuKbn
                kingaku3(chohyoOrderExDataRowNN(0).GyoRenban) = kingaku3(chohyoOrderExDataRowNN(0).GyoRenban) * tmpSeifuKbn
                kingaku4(chohyoOrderExDataRowNN(0).GyoRenban) = kingaku4(chohyoOrderExDataRowNN(0).GyoRenban) * tmpSeifuKbn
                kingaku5(chohyoOrderExDataRowNN(0).GyoRenban) = kingaku5(chohyoOrderExDataRowNN(0).GyoRenban) * tmpSeifuKbn

                ' Only lines flagged here become detail rows in SetMeisaiKoumokuData.
                dataHantei(chohyoOrderExDataRowNN(0).GyoRenban) = 1

            End If

        Next

        ' 帳票明細項目情報を設定する
        yoyakuGokiBSPLMeisaiData(count) = SetMeisaiKoumokuData(yoyakuGokiBSPLMeisaiData(count))

        ' The detail dataset for this month is filled in the array slot passed in and also
        ' returned, and the caller assigns it to the same slot.
        Return yoyakuGokiBSPLMeisaiData(count)

    End Function

    ''' <summary>
    ''' 科目残高から金額を取得する
    ''' </summary>
    ''' <param name="kamokuZandakaDataRow">科目残高データ行</param>
    ''' <param name="tsukisu">指定月数</param>
    ''' <param name="shoriKbn">処理区分</param>
    ''' <returns>科目の金額</returns>
    Private Function SetKamokuKingakuData(ByVal kamokuZandakaDataRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, _
                                                    ByVal tsukisu As Integer, _
                                                    ByVal shoriKbn As Integer _
                                                    ) As Decimal

        ' Returns one balance of an account row. shoriKbn 0 serves past periods and follows
        ' KbYoyaku5kiZennnenOutput: "0" reads month 13 and "1" reads month tsukisu. shoriKbn 1
        ' serves the current period and always reads month tsukisu. KbYoyaku5kiKessanShiwakeKbn
        ' False switches to the KessanNashi column. Example: shoriKbn 0, style "0", flag True
        ' gives Zandaka13.
        Dim kamokuKingaku As Decimal = 0

        ' Any other shoriKbn, or an unknown style with shoriKbn 0, returns 0.
        If shoriKbn = 0 Then
            If (outputStyleDataRow.KbYoyaku5kiZennnenOutput = "0") Then
                If outputStyleDataRow.KbYoyaku5kiKessanShiwakeKbn = True Then
                    kamokuKingaku = NullReplace.NDec(kamokuZandakaDataRow("Zandaka13"))
                ElseIf outputStyleDataRow.KbYoyaku5kiKessanShiwakeKbn = False Then
                    kamokuKingaku = NullReplace.NDec(kamokuZandakaDataRow("Zandaka13KessanNashi"))
                End If
            ElseIf (outputStyleDataRow.KbYoyaku5kiZennnenOutput = "1") Then
                If outputStyleDataRow.KbYoyaku5kiKessanShiwakeKbn = True Then
                    kamokuKingaku = NullReplace.NDec(kamokuZandakaDataRow("Zandaka" + tsukisu.ToString()))
                ElseIf outputStyleDataRow.KbYoyaku5kiKessanShiwakeKbn = False Then
                    kamokuKingaku = NullReplace.NDec(kamokuZandakaDataRow("Zandaka" + tsukisu.ToString() + "KessanNashi"))
                End If
            End If
        ElseIf shoriKbn = 1 Then
            If outputStyleDataRow.KbYoyaku5kiKessanShiwakeKbn = True Then
                kamokuKingaku = NullReplace.NDec(kamokuZandakaDataRow("Zandaka" + tsukisu.ToString()))
            ElseIf outputStyleDataRow.KbYoyaku5kiKessanShiwakeKbn = False Then
                kamokuKingaku = NullReplace.NDec(kamokuZandakaDataRow("Zandaka" + tsukisu.ToString() + "KessanNashi"))
            End If
        End If

        Return kamokuKingaku
    End Function

    ''' <summary>
    ''' 集計科目残高のデータをから金額を取得する 
    ''' </summary>
    ''' <param name="gokeiKamokuZandakaDataRow">集計科目残高</param>
    ''' <param name="tsukisu">指定月数</param>
    ''' <param name="shoriKbn">処理区分</param>
    ''' <returns>科目の金額</returns>
    Private Function SetGokeiKingakuData(ByVal gokeiKamokuZandakaDataRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow, _
                                                   ByVal tsukisu As Integer,
                                                   ByVal shoriKbn As Integer) As Decimal

        ' Same column rule as SetKamokuKingakuData, applied to a total-account row.
        ' GetKingakuFromGokei expresses the same rule by kikbn instead of shoriKbn.
        Dim kamokuKingaku As Decimal = 0

        If shoriKbn = 0 Then
            If (outputStyleDataRow.KbYoyaku5kiZennnenOutput = "0") Then
                If outputStyleDataRow.KbYoyaku5kiKessanShiwakeKbn = True Then
                    kamokuKingaku = NullReplace.NDec(gokeiKamokuZandakaDataRow("Zandaka13"))
                ElseIf outputStyleDataRow.KbYoyaku5kiKessanShiwakeKbn = False Then
                    kamokuKingaku = NullReplace.NDec(gokeiKamokuZandakaDataRow("Zandaka13KessanNashi"))
                End If
            ElseIf (outputStyleDataRow.KbYoyaku5kiZennnenOutput = "1") Then
                If outputStyleDataRow.KbYoyaku5kiKessanShiwakeKbn = True Then
                    kamokuKingaku = NullReplace.NDec(gokeiKamokuZandakaDataRow("Zandaka" + tsukisu.ToString()))
                ElseIf outputStyleDataRow.KbYoyaku5kiKessanShiwakeKbn = False Then
                    kamokuKingaku = NullReplace.NDec(gokeiKamokuZandakaDataRow("Zandaka" + tsukisu.ToString() + "KessanNashi"))
                End If
            End If
        ElseIf shoriKbn = 1 Then
            If outputStyleDataRow.KbYoyaku5kiKessanShiwakeKbn = True Then
                kamokuKingaku = NullReplace.NDec(gokeiKamokuZandakaDataRow("Zandaka" + tsukisu.ToString()))
            ElseIf outputStyleDataRow.KbYoyaku5kiKessanShiwakeKbn = False Then
                kamokuKingaku = NullReplace.NDec(gokeiKamokuZandakaDataRow("Zandaka" + tsukisu.ToString() + "KessanNashi"))
            End If
        End If

        Return kamokuKingaku
    End Function

    ''' <summary>
    ''' 科目コードの昇順に並び替え科目残高データを取得する
    ''' </summary>
    ''' <param name="tsukisu">月数</param>
    ''' <param name="gyoRenban">行連番</param>
    ''' <param name="kamokuZandakaDataRow">残高データ行</param>
    ''' <param name="kikbn">決算期区分</param>
    ''' <returns>科目残高データ
    ''' </returns>
    Private Function MakeKamokuZandakaData(ByVal tsukisu As Integer, ByVal gyoRenban As Integer, ByVal kamokuZandakaDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, ByVal kikbn As Integer) As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()
        ' Copies one period's selected rows into a new CZaiKamokuZandakaData so
        ' ShoriKamokuZandakaData works on a separate table, then returns what that method leaves.
        ' Empty input gives an empty array without calling ShoriKamokuZandakaData, so the caller's
        ' zeroed kingaku slot stays 0.
        Dim kamokuZandakaData As CZaiKamokuZandakaData
        Dim kamokuZandakaDataRowC As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
        Dim retData() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

        If (kamokuZandakaDataRow.Length <> 0) Then
            kamokuZandakaData = New CZaiKamokuZandakaData

            For i As Integer = 0 To kamokuZandakaDataRow.Length - 1
                kamokuZandakaDataRowC = kamokuZandakaData.C_ZaiKamokuZandaka.NewC_ZaiKamokuZandakaRow
                ' The new row belongs to the new table and takes its values from
                ' CopyKamokuZandakaData before it is added.
                kamokuZandakaDataRowC = CopyKamokuZandakaData(kamokuZandakaDataRowC, kamokuZandakaDataRow(i))
                kamokuZandakaData.C_ZaiKamokuZandaka.AddC_ZaiKamokuZandakaRow(kamokuZandakaDataRowC)
            Next
        Else
            kamokuZandakaData = New CZaiKamokuZandakaData
        End If

        retData = CType(kamokuZandakaData.C_ZaiKamokuZandaka.Select(), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())

        If (retData.Length <> 0) Then
            ' gyoRenban and kikbn tell ShoriKamokuZandakaData which line and which kingaku array
            ' to write.
            kamokuZandakaData = ShoriKamokuZandakaData(kamokuZandakaData, tsukisu, gyoRenban, kikbn)
            retData = CType(kamokuZandakaData.C_ZaiKamokuZandaka.Select(), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        End If
        Return retData

    End Function

    ''' <summary>
    ''' 科目残高データの全ての値をコピーする
    ''' </summary>
    ''' <param name="kamokuZandakaDataRowC">コピー先の科目残高データ行</param>
    ''' <param name="kamokuZandakaDataRow">コピー元の科目残高データ行</param>
    ''' <returns>コピー後の科目残高データ行</returns>
    Private Function CopyKamokuZandakaData(ByVal kamokuZandakaDataRowC As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, ByVal kamokuZandakaDataRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow) As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

        ' 全ての値をコピーする
        kamokuZandakaDataRowC.ItemArray = kamokuZandakaDataRow.ItemArray
        ' ItemArray copies all column values at once, so both rows must share the
        ' CZaiKamokuZandakaData layout. The same target row is returned.
        Return kamokuZandakaDataRowC

    End Function

    ''' <summary>
    ''' 行連番ごとの科目数により異なる処理を行う
    ''' </summary>
    ''' <param name="kamokuZandakaData">残高データ</param>
    ''' <param name="tsukisu">月数</param>
    ''' <param name="gyoRenban">行連番</param>
    ''' <param name="kikbn">決算期区分</param>
    ''' <returns>処理後の残高データ</returns>
    Private Function ShoriKamokuZandakaData(ByVal kamokuZandakaData As CZaiKamokuZandakaData, ByVal tsukisu As Integer, ByVal gyoRenban As Integer, ByVal kikbn As Integer) As CZaiKamokuZandakaData

        ' Sorts one period's rows into zero and non-zero amounts and writes that period's kingaku
        ' slot for line gyoRenban. With one non-zero account, it writes that account's amount,
        ' negated when its KamokuTotalSeifuKbn is "M". With several, it writes one merged row that
        ' sums every row with per-account signs. With none, nothing is written and an empty table
        ' is returned.
        Dim tmpKamokuCode As String = String.Empty            ' 科目コード
        Dim mikanHantei As Boolean
        Dim kamokuZandakaDataRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
        ' kingaku holds only the sign factor, +1 or -1, for the merge below.
        Dim kingaku As Integer
        Dim retKamokuZandakaData As New CZaiKamokuZandakaData
        Dim kamokuZandakaDataRowFil() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow = CType(kamokuZandakaData.C_ZaiKamokuZandaka.Select(), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Dim kamokuZandakaDataRowC2 As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
        Dim kamokuZandakaDataRowC As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
        Dim dataCount As Integer
        Dim kamokuZandakaDataC As CZaiKamokuZandakaData

        For i As Integer = 0 To kamokuZandakaDataRowFil.Length - 1
            ' mikanHantei is True when the row's amount is zero. kikbn 1 checks month tsukisu
            ' through SetKamokuKingakuData with shoriKbn 1; other periods use ChkKingaku, which
            ' follows the style flag.
            mikanHantei = If(kikbn = 1, SetKamokuKingakuData(kamokuZandakaDataRowFil(i), tsukisu, 1) = 0, ChkKingaku(tsukisu, kamokuZandakaDataRowFil(i)))
            If mikanHantei = True Then
                ' Zero rows are left out of the result table; among them, the lowest
                ' KamokuCodeChar is tracked in tmpKamokuCode.
                If tmpKamokuCode.Equals(String.Empty) OrElse String.Compare(kamokuZandakaDataRowFil(i).KamokuCodeChar, tmpKamokuCode) < 0 Then
                    kamokuZandakaDataRowC = retKamokuZandakaData.C_ZaiKamokuZandaka.NewC_ZaiKamokuZandakaRow()
                    tmpKamokuCode = kamokuZandakaDataRowFil(i).KamokuCodeChar
                    kamokuZandakaDataRowC = CopyKamokuZandakaData(kamokuZandakaDataRowC, kamokuZandakaDataRowFil(i))
                End If
            Else
                ' Non-zero rows are copied into the result table and counted. After the loop,
                ' kamokuZandakaDataRowC2 is the last one copied.
                kamokuZandakaDataRowC2 = retKamokuZandakaData.C_ZaiKamokuZandaka.NewC_ZaiKamokuZandakaRow()
                kamokuZandakaDataRowC2 = CopyKamokuZandakaData(kamokuZandakaDataRowC2, kamokuZandakaDataRowFil(i))
                retKamokuZandakaData.C_ZaiKamokuZandaka.AddC_ZaiKamokuZandakaRow(kamokuZandakaDataRowC2)
                dataCount += 1
            End If
        Next

        ' 全てのデータが未完了ではない場合
        If dataCount <> 0 Then
            ' 科目数１個の場合
            If dataCount = 1 Then

                ' With exactly one non-zero account, kamokuZandakaDataRowC2 is that account. Its
                ' line setting under this GyoRenban supplies KamokuTotalSeifuKbn and must exist.
                kamokuZandakaDataRow = CType(chohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format("GyoRenban = {0} AND InyoKamokuNaibuID = {1}", gyoRenban.ToString(), kamokuZandakaDataRowC2.KamokuNaibuID.ToString()), "KamokuCodeChar ASC"), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())

                ' kikbn 5 writes kingaku1 and kikbn 1 writes kingaku5; only kikbn 1 uses shoriKbn
                ' 1.
                If kikbn = 5 Then
                    kingaku1(kamokuZandakaDataRow(0).GyoRenban) = SetKamokuKingakuData(kamokuZandakaDataRowC2, tsukisu, 0)
                ElseIf kikbn = 4 Then
                    kingaku2(kamokuZandakaDataRow(0).GyoRenban) = SetKamokuKingakuData(kamokuZandakaDataRowC2, tsukisu, 0)
                ElseIf kikbn = 3 Then
                    kingaku3(kamokuZandakaDataRow(0).GyoRenban) = SetKamokuKingakuData(kamokuZandakaDataRowC2, tsukisu, 0)
                ElseIf kikbn = 2 Then
                    kingaku4(kamokuZandakaDataRow(0).GyoRenban) = SetKamokuKingakuData(kamokuZandakaDataRowC2, tsukisu, 0)
                ElseIf kikbn = 1 Then
                    kingaku5(kamokuZandakaDataRow(0).GyoRenban) = SetKamokuKingakuData(kamokuZandakaDataRowC2, tsukisu, 1)
                End If

                ' Example: KamokuTotalSeifuKbn "M" with 40,000 in kikbn 2 gives kingaku4 =
                ' -40,000.
                If kamokuZandakaDataRow(0).KamokuTotalSeifuKbn = "M" Then
                    If kikbn = 5 Then
                        kingaku1(kamokuZandakaDataRow(0).GyoRenban) *= -1
                    ElseIf kikbn = 4 Then
                        kingaku2(kamokuZandakaDataRow(0).GyoRenban) *= -1
                    ElseIf kikbn = 3 Then
                        kingaku3(kamokuZandakaDataRow(0).GyoRenban) *= -1
                    ElseIf kikbn = 2 Then
                        kingaku4(kamokuZandakaDataRow(0).GyoRenban) *= -1
                    ElseIf kikbn = 1 Then
                        kingaku5(kamokuZandakaDataRow(0).GyoRenban) *= -1
                    End If
                End If

                ' 科目数が1より上かつ対象月でない場合
            ElseIf dataCount > 1 Then
                ' Several non-zero accounts are merged into one row. All input rows are summed,
                ' including zero ones, which add nothing to the balance columns.
                If kamokuZandakaDataRowFil.Length > 1 Then
                    kamokuZandakaDataC = New CZaiKamokuZandakaData

                    kamokuZandakaDataRowC = kamokuZandakaDataC.C_ZaiKamokuZandaka.NewC_ZaiKamokuZandakaRow()
                    For i As Integer = 0 To kamokuZandakaDataRowFil.Length - 1

                        ' Each account's sign comes from its own line setting under this
                        ' GyoRenban: "M" gives -1 and anything else gives 1.
                        kamokuZandakaDataRow = CType(chohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format("GyoRenban = {0} AND InyoKamokuNaibuID = {1}", gyoRenban.ToString(), kamokuZandakaDataRowFil(i).KamokuNaibuID.ToString()), "KamokuCodeChar ASC"), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())

                        If kamokuZandakaDataRow(0).KamokuTotalSeifuKbn.Equals("M") Then
                            kingaku = -1
                        Else
                            kingaku = 1
                        End If

                        With kamokuZandakaDataRowC
                            ' KishuZandaka, HasseiGaku and Zandaka are multiplied by the sign;
                            ' KarikataHasseiGaku and KashikataHasseiGaku are added unsigned.
                            ' Example for month 6: account A has Zandaka6 of 1,000 with sign 1 and
                            ' account B has 300 with sign -1, giving a merged Zandaka6 of 700.
                            .KishuZandaka += (kamokuZandakaDataRowFil(i).KishuZandaka * kingaku)         ' 期首残高
                            For mon As Integer = 1 To 13
                                ' Months 1 to 13 are summed for both the plain and the KessanNashi
                                ' columns, so whichever column SetKamokuKingakuData picks holds
                                ' the merged total. NullReplace.NDec is applied to the merged
                                ' row's own cells as well as to the source cells.
                                kamokuZandakaDataRowC.Item("KarikataHasseiGaku" + mon.ToString() + "KessanNashi") = NullReplace.NDec(kamokuZandakaDataRowC.Item("KarikataHasseiGaku" + mon.ToString() + "KessanNashi")) + NullReplace.NDec((kamokuZandakaDataRowFil(i).Item("KarikataHasseiGaku" + mon.ToString() + "KessanNashi")))
                                kamokuZandakaDataRowC.Item("KashikataHasseiGaku" + mon.ToString() + "KessanNashi") = NullReplace.NDec(kamokuZandakaDataRowC.Item("KashikataHasseiGaku" + mon.ToString() + "KessanNashi")) + NullReplace.NDec(kamokuZandakaDataRowFil(i).Item("KashikataHasseiGaku" + mon.ToString() + "KessanNashi"))
                                kamokuZandakaDataRowC.Item("HasseiGaku" + mon.ToString() + "KessanNashi") = NullReplace.NDec(kamokuZandakaDataRowC.Item("HasseiGaku" + mon.ToString() + "KessanNashi")) + NullReplace.NDec(kamokuZandakaDataRowFil(i).Item("HasseiGaku" + mon.ToString() + "KessanNashi")) * kingaku
                                kamokuZandakaDataRowC.Item("Zandaka" + mon.ToString() + "KessanNashi") = NullReplace.NDec(kamokuZandakaDataRowC.Item("Zandaka" + mon.ToString() + "KessanNashi")) + NullReplace.NDec(kamokuZandakaDataRowFil(i).Item("Zandaka" + mon.ToString() + "KessanNashi")) * kingaku
                                kamokuZandakaDataRowC.Item("KarikataHasseiGaku" + mon.ToString()) = NullReplace.NDec(kamokuZandakaDataRowC.Item("KarikataHasseiGaku" + mon.ToString())) + NullReplace.NDec(kamokuZandakaDataRowFil(i).Item("KarikataHasseiGaku" + mon.ToString()))
                                kamokuZandakaDataRowC.Item("KashikataHasseiGaku" + mon.ToString()) = NullReplace.NDec(kamokuZandakaDataRowC.Item("KashikataHasseiGaku" + mon.ToString())) + NullReplace.NDec(kamokuZandakaDataRowFil(i).Item("KashikataHasseiGaku" + mon.ToString()))
                                kamokuZandakaDataRowC.Item("HasseiGaku" + mon.ToString()) = NullReplace.NDec(kamokuZandakaDataRowC.Item("HasseiGaku" + mon.ToString())) + NullReplace.NDec(kamokuZandakaDataRowFil(i).Item("HasseiGaku" + mon.ToString())) * kingaku
                                kamokuZandakaDataRowC.Item("Zandaka" + mon.ToString()) = NullReplace.NDec(kamokuZandakaDataRowC.Item("Zandaka" + mon.ToString())) + NullReplace.NDec(kamokuZandakaDataRowFil(i).Item("Zandaka" + mon.ToString())) * kingaku
                            Next


                            ' 1目のデータ時の処理
                            If i = 0 Then
                                ' Identity fields come from the first input row only; the other
                                ' rows contribute amounts but no identity.
                                kamokuZandakaDataRowC.KamokuNaibuID = kamokuZandakaDataRowFil(i).KamokuNaibuID
                                kamokuZandakaDataRowC.HojoNaibuID = kamokuZandakaDataRowFil(i).HojoNaibuID
                                kamokuZandakaDataRowC.KamokuCode = kamokuZandakaDataRowFil(i).KamokuCode
                                kamokuZandakaDataRowC.KamokuCodeChar = kamokuZandakaDataRowFil(i).KamokuCodeChar
                                kamokuZandakaDataRowC.HojoCode = kamokuZandakaDataRowFil(i).HojoCode
                                kamokuZandakaDataRowC.KamokuHyojiName = kamokuZandakaDataRowFil(i).KamokuHyojiName
                                kamokuZandakaDataRowC.HojoHyojiName = kamokuZandakaDataRowFil(i).HojoHyojiName
                                kamokuZandakaDataRowC.YosoKbn = kamokuZandakaDataRowFil(i).YosoKbn
                                kamokuZandakaDataRowC.KariKashiKbn = kamokuZandakaDataRowFil(i).KariKashiKbn
                                kamokuZandakaDataRowC.BSPLKbn = kamokuZandakaDataRowFil(i).BSPLKbn
                                kamokuZandakaDataRowC.TotalHyoKbn = kamokuZandakaDataRowFil(i).TotalHyoKbn
                                kamokuZandakaDataRowC.TotalLevelKbn = kamokuZandakaDataRowFil(i).TotalLevelKbn
                                kamokuZandakaDataRowC.TotalSeifuKbn = kamokuZandakaDataRowFil(i).TotalSeifuKbn
                                kamokuZandakaDataRowC.ShukeisakiNaibuID = kamokuZandakaDataRowFil(i).ShukeisakiNaibuID
                            End If

                        End With

                    Next

                    ' The merged row is placed in its own table so the caller receives it through
                    ' Select. Signs were already applied per account, so there is no
                    ' KamokuTotalSeifuKbn step afterwards. kamokuZandakaDataRow(0) is the last
                    ' account's line setting, which has the same GyoRenban as the others.
                    kamokuZandakaDataC.C_ZaiKamokuZandaka.AddC_ZaiKamokuZandakaRow(kamokuZandakaDataRowC)

                    If kikbn = 5 Then
                        kingaku1(kamokuZandakaDataRow(0).GyoRenban) = SetKamokuKingakuData(kamokuZandakaDataRowC, tsukisu, 0)
                    ElseIf kikbn = 4 Then
                        kingaku2(kamokuZandakaDataRow(0).GyoRenban) = SetKamokuKingakuData(kamokuZandakaDataRowC, tsukisu, 0)
                    ElseIf kikbn = 3 Then
                        kingaku3(kamokuZandakaDataRow(0).GyoRenban) = SetKamokuKingakuData(kamokuZandakaDataRowC, tsukisu, 0)
                    ElseIf kikbn = 2 Then
                        kingaku4(kamokuZandakaDataRow(0).GyoRenban) = SetKamokuKingakuData(kamokuZandakaDataRowC, tsukisu, 0)
                    ElseIf kikbn = 1 Then
                        kingaku5(kamokuZandakaDataRow(0).GyoRenban) = SetKamokuKingakuData(kamokuZandakaDataRowC, tsukisu, 1)
                    End If

                    ' The caller then sees a single merged row whose code and ID are those of the
                    ' first input row.
                    retKamokuZandakaData = kamokuZandakaDataC
                End If
            End If
        End If

        ' When dataCount is 0, the empty result table created at the start is returned.
        Return retKamokuZandakaData

    End Function

    ''' <summary>
    ''' 処理対象の月以外が未完工かどうか
    ''' </summary>
    ''' <param name="tsukisu">月数</param>
    ''' <param name="kamokuZandakaDataRow">科目残高データ行</param>
    ''' <returns>フラグ</returns>
    Private Function ChkKingaku(ByVal tsukisu As Integer, ByVal kamokuZandakaDataRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow) As Boolean
        ' Returns True when the row's past-period amount is zero, reading the same column as
        ' SetKamokuKingakuData with shoriKbn 0. An unknown style value leaves the amount at 0 and
        ' so returns True.
        Dim flg As Boolean
        Dim kingaku As Decimal

        flg = True
        kingaku = 0

        If (outputStyleDataRow.KbYoyaku5kiZennnenOutput = "0") Then
            If outputStyleDataRow.KbYoyaku5kiKessanShiwakeKbn = True Then
                kingaku = NullReplace.NDec(kamokuZandakaDataRow("Zandaka13"))
            ElseIf outputStyleDataRow.KbYoyaku5kiKessanShiwakeKbn = False Then
                kingaku = NullReplace.NDec(kamokuZandakaDataRow("Zandaka13KessanNashi"))
            End If
        ElseIf (outputStyleDataRow.KbYoyaku5kiZennnenOutput = "1") Then
            If outputStyleDataRow.KbYoyaku5kiKessanShiwakeKbn = True Then
                kingaku = NullReplace.NDec(kamokuZandakaDataRow("Zandaka" + tsukisu.ToString()))
            ElseIf outputStyleDataRow.KbYoyaku5kiKessanShiwakeKbn = False Then
                kingaku = NullReplace.NDec(kamokuZandakaDataRow("Zandaka" + tsukisu.ToString() + "KessanNashi"))
            End If
        End If

        If kingaku <> 0 Then
            flg = False
        End If

        Return flg

    End Function

    ''' <summary>
    ''' 帳票明細項目情報をセットする
    ''' </summary>
    ''' <param name="yoyakuGokiBSPLMeisaiData">帳票明細項目</param>
    ''' <returns>セット後の帳票明細項目</returns>
    Private Function SetMeisaiKoumokuData(ByVal yoyakuGokiBSPLMeisaiData As CZaiYoyakuGokiBSPLMeisaiData) _
                        As CZaiYoyakuGokiBSPLMeisaiData

        ' Turns each flagged line into a detail row with: amounts in thousands; ratios to the
        ' period denominators; indices against a base year; and the difference and ratio between
        ' the current and previous periods.
        Dim susei As Decimal = 0
        Dim gyoRenban As Integer
        ' allKouseihi uses slots 1 to 5 like koseihiShisan, with slot 1 as the current period.
        Dim allKouseihi As Decimal() = New Decimal(5) {}
        Dim YoyakuGokiBSPLMeisaiDataRow As CZaiYoyakuGokiBSPLMeisaiData.C_ZaiYoyakuGokiBSPLMeisaiRow
        Dim hantei As Boolean

        ' 1～48行目
        For gyoRenban = 1 To 48

            ' 出力するかしないか
            If dataHantei(gyoRenban) = 1 Then
                hantei = True
            Else
                hantei = False
            End If

            If hantei = True Then
                ' The row is created from, and later added to, the same table of this month's
                ' dataset.
                YoyakuGokiBSPLMeisaiDataRow = yoyakuGokiBSPLMeisaiData.C_ZaiYoyakuGokiBSPLMeisai.NewC_ZaiYoyakuGokiBSPLMeisaiRow()
                Dim kingakuKijunNen As Decimal

                ' Base year for the Susei indices: "0" uses kingaku4 (kikbn 2), "1" uses kingaku3,
                ' "2" uses kingaku2, and "3" uses kingaku1 (the oldest).
                If (outputStyleDataRow.KbYoyaku5kiSuseiKijunNen = "0") Then
                    kingakuKijunNen = kingaku4(gyoRenban)
                ElseIf (outputStyleDataRow.KbYoyaku5kiSuseiKijunNen = "1") Then
                    kingakuKijunNen = kingaku3(gyoRenban)
                ElseIf (outputStyleDataRow.KbYoyaku5kiSuseiKijunNen = "2") Then
                    kingakuKijunNen = kingaku2(gyoRenban)
                ElseIf (outputStyleDataRow.KbYoyaku5kiSuseiKijunNen = "3") Then
                    kingakuKijunNen = kingaku1(gyoRenban)
                End If


                ' 構成比の選別
                For i As Integer = 1 To 5
                    ' bKouseihi is only ever set to 0 or 1 in this class and defaults to 0, so
                    ' each line copies all five denominators from one of the two arrays.
                    If bKouseihi(gyoRenban) = 0 Then
                        allKouseihi(i) = koseihiShisan(i)
                    ElseIf bKouseihi(gyoRenban) = 1 Then
                        allKouseihi(i) = koseihiJunUriage(i)
                    End If
                Next

                ' 表示区分
                YoyakuGokiBSPLMeisaiDataRow.HyoKbn = bHyoKbn(gyoRenban)
                ' 行連番
                YoyakuGokiBSPLMeisaiDataRow.GyoRenban = bGyoRenban(gyoRenban)
                ' 行区分
                YoyakuGokiBSPLMeisaiDataRow.GyoKbn = bGyoKbn(gyoRenban)
                ' 科目名
                YoyakuGokiBSPLMeisaiDataRow.KamokuName = bKamokuName(gyoRenban)

                ' 括弧区分
                If bKakkoKbn(gyoRenban) = "0" Then              ' なし
                    ' Kakko1 and Kakko2 wrap the name: "1" gives 【】, "2" gives 〔〕, "3" gives （）,
                    ' and "0" gives none. Other values leave both fields unset.
                    YoyakuGokiBSPLMeisaiDataRow.Kakko1 = ""
                    YoyakuGokiBSPLMeisaiDataRow.Kakko2 = ""
                ElseIf bKakkoKbn(gyoRenban) = "1" Then          ' 隅付き
                    YoyakuGokiBSPLMeisaiDataRow.Kakko1 = "【"
                    YoyakuGokiBSPLMeisaiDataRow.Kakko2 = "】"
                ElseIf bKakkoKbn(gyoRenban) = "2" Then          ' 亀甲
                    YoyakuGokiBSPLMeisaiDataRow.Kakko1 = "〔"
                    YoyakuGokiBSPLMeisaiDataRow.Kakko2 = "〕"
                ElseIf bKakkoKbn(gyoRenban) = "3" Then          ' 丸
                    YoyakuGokiBSPLMeisaiDataRow.Kakko1 = "（"
                    YoyakuGokiBSPLMeisaiDataRow.Kakko2 = "）"
                End If

                ' 金額１
                YoyakuGokiBSPLMeisaiDataRow.Kingaku1 = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(kingaku1(gyoRenban) / 1000, 0)
                ' 構成比１
                If allKouseihi(5) = 0 Then
                    ' Kingaku1 is kingaku1 divided by 1000 and passed to RoundDown with 0 places;
                    ' 1,234,567 becomes 1,234.567 before rounding. Its ratio divides by
                    ' allKouseihi(5), the oldest denominator, because kingaku1 holds kikbn 5. A
                    ' zero denominator prints 0.
                    YoyakuGokiBSPLMeisaiDataRow.Koseihi1 = 0
                Else
                    ' Example: 250,000 over a denominator of 1,000,000 gives 25, kept to 2
                    ' decimals by RoundDown.
                    YoyakuGokiBSPLMeisaiDataRow.Koseihi1 = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(kingaku1(gyoRenban) / allKouseihi(5) * 100, 2)
                End If

                ' 指数１
                If kingakuKijunNen <> 0 Then
                    ' Index against the base year: 300 over 120 gives 250. Results of 10000 or
                    ' more print 9999.99. When the base is 0, Susei1 is not set.
                    susei = kingaku1(gyoRenban) / kingakuKijunNen * 100
                    If susei >= 10000 Then
                        susei = 9999.99D
                    End If
                    YoyakuGokiBSPLMeisaiDataRow.Susei1 = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(susei, 2)
                End If

                ' 金額２
                YoyakuGokiBSPLMeisaiDataRow.Kingaku2 = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(kingaku2(gyoRenban) / 1000, 0)
                ' 構成比２
                If allKouseihi(4) = 0 Then
                    YoyakuGokiBSPLMeisaiDataRow.Koseihi2 = 0
                Else
                    ' Columns 2 to 5 repeat the pattern, pairing kingaku2 to kingaku5 with
                    ' allKouseihi(4) down to allKouseihi(1).
                    YoyakuGokiBSPLMeisaiDataRow.Koseihi2 = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(kingaku2(gyoRenban) / allKouseihi(4) * 100, 2)
                End If

                ' 指数2
                If kingakuKijunNen <> 0 Then
                    susei = kingaku2(gyoRenban) / kingakuKijunNen * 100
                    If susei >= 10000 Then
                        susei = 9999.99D
                    End If
                    YoyakuGokiBSPLMeisaiDataRow.Susei2 = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(susei, 2)
                End If

                ' 金額3
                YoyakuGokiBSPLMeisaiDataRow.Kingaku3 = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(kingaku3(gyoRenban) / 1000, 0)
                ' 構成比3
                If allKouseihi(3) = 0 Then
                    YoyakuGokiBSPLMeisaiDataRow.Koseihi3 = 0
                Else
                    YoyakuGokiBSPLMeisaiDataRow.Koseihi3 = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(kingaku3(gyoRenban) / allKouseihi(3) * 100, 2)
                End If

                ' 指数3
                If kingakuKijunNen <> 0 Then
                    susei = kingaku3(gyoRenban) / kingakuKijunNen * 100
                    If susei >= 10000 Then
                        susei = 9999.99D
                    End If
                    YoyakuGokiBSPLMeisaiDataRow.Susei3 = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(susei, 2)
                End If

                ' 金額4
                YoyakuGokiBSPLMeisaiDataRow.Kingaku4 = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(kingaku4(gyoRenban) / 1000, 0)
                ' 構成比4
                If allKouseihi(2) = 0 Then
                    YoyakuGokiBSPLMeisaiDataRow.Koseihi4 = 0
                Else
                    YoyakuGokiBSPLMeisaiDataRow.Koseihi4 = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(kingaku4(gyoRenban) / allKouseihi(2) * 100, 2)
                End If

                ' 指数4
                If kingakuKijunNen <> 0 Then
                    susei = kingaku4(gyoRenban) / kingakuKijunNen * 100
                    If susei >= 10000 Then
                        susei = 9999.99D
                    End If
                    YoyakuGokiBSPLMeisaiDataRow.Susei4 = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(susei, 2)
                End If

                ' 金額5
                YoyakuGokiBSPLMeisaiDataRow.Kingaku5 = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(kingaku5(gyoRenban) / 1000, 0)
                ' 構成比5
                If allKouseihi(1) = 0 Then
                    YoyakuGokiBSPLMeisaiDataRow.Koseihi5 = 0
                Else
                    ' The current column uses allKouseihi(1), the kikbn 1 denominator.
                    YoyakuGokiBSPLMeisaiDataRow.Koseihi5 = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(kingaku5(gyoRenban) / allKouseihi(1) * 100, 2)
                End If

                ' 指数5
                If kingakuKijunNen <> 0 Then
                    susei = kingaku5(gyoRenban) / kingakuKijunNen * 100
                    If susei >= 10000 Then
                        susei = 9999.99D
                    End If
                    YoyakuGokiBSPLMeisaiDataRow.Susei5 = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(susei, 2)
                End If

                ' 金額6
                YoyakuGokiBSPLMeisaiDataRow.Kingaku6 = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown((kingaku5(gyoRenban) - kingaku4(gyoRenban)) / 1000, 0)
                ' 比率
                If kingaku4(gyoRenban) <> 0 Then
                    ' Kingaku6 is kingaku5 minus kingaku4 in thousands. Hiritsu is the current
                    ' period as a percentage of the previous one: 150 over 120 gives 125. It is
                    ' capped at 9999.99 and left unset when the previous amount is 0.
                    susei = kingaku5(gyoRenban) / kingaku4(gyoRenban) * 100
                    If susei >= 10000 Then
                        susei = 9999.99D
                    End If
                    YoyakuGokiBSPLMeisaiDataRow.Hiritsu = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(susei, 2)
                End If

                ' 可洗区分
                YoyakuGokiBSPLMeisaiDataRow.KasenKbn = CInt(bKasenKbn(gyoRenban))
                ' 可洗区分
                YoyakuGokiBSPLMeisaiDataRow.KasenKbn = CInt(bKasenKbn(gyoRenban))

                ' Lines not flagged in dataHantei produce no row, so the table receives rows in
                ' GyoRenban order from 1 to 48.
                yoyakuGokiBSPLMeisaiData.C_ZaiYoyakuGokiBSPLMeisai.AddC_ZaiYoyakuGokiBSPLMeisaiRow(YoyakuGokiBSPLMeisaiDataRow)

            End If

        Next

        ' The same dataset passed in is returned with its new rows.
        Return yoyakuGokiBSPLMeisaiData

    End Function
End Class
