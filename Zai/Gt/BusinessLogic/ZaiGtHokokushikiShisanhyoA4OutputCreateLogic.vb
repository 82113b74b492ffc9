' Builds the data for an A4 trial-balance report. The output holds one header dataset and one
' detail dataset per page, plus a debit/credit balance check, a compound-account error flag, a
' sticky-note flag and a list of unassigned accounts. CreateReportData first calls CreateData,
' which loads the style, office, print-order, month and balance tables into fields and filters the
' print order. It then walks each page month through table kinds 1 to 5 and turns grouped
' print-order rows into detail and subaccount rows. Helpers read fields the loop sets just before
' calling them, so call order inside the loop matters.
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Gt.Data

''' <summary>
''' Instance fields hold the state of one report run and are overwritten on every CreateReportData
''' call, so two calls running at once on the same instance would share and clobber them.
''' </summary>
Public Class ZaiGtHokokushikiShisanhyoA4OutputCreateLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' Passed to the print-order view query in CreateData and copied into the result's
    ''' ChohyoNumber, so both the layout rows read and the result returned refer to the same report
    ''' number.
    ''' </summary>
    Private Const ChohyoNumber As Integer = 1
    '累積区分
    Private Const RuisekiKbnNashi As Integer = 0
    ''' <summary>
    ''' OutputRuiseki compares against these two values: with 0 CreateReportData builds one page per
    ''' month from TsukisuFrom to TsukisuTo; with 1 it builds a single page whose amounts run
    ''' cumulatively up to TsukisuTo.
    ''' </summary>
    Private Const RuisekiKbnRuiseki As Integer = 1

    '法人個人区分
    Private Const HojinKojinKbnHojin As Integer = 0
    Private Const HojinKojinKbnKojin As Integer = 1

    '試算表入力設定データ
    Private shisanhyoInputData As ZaiGtShisanhyoInputData
    '出力スタイルデータ
    Private outputStyleRow As ZaiOutputStyleData.M_ZaiOutputStyleRow
    '基本情報データ(C_JimushoInfo)
    Private jimushoInfoData As CmmJimushoInfoData
    ''' <summary>
    ''' First office-info row after ClearJimushoName has adjusted the name; MakeHeaderData copies
    ''' its JimushoName into every page header.
    ''' </summary>
    Private jimushoInfoRow As CmmJimushoInfoData.M_CmmJimushoInfoRow
    '帳票印刷順データ
    Private chohyoOrderExData As VZaiChohyoOrderExData
    ''' <summary>
    ''' Print-order rows of the table kind being processed, sorted by GyoRenban then GyoKbn; the
    ''' inner loop index m walks this array and jumps over rows already handled as part of a group.
    ''' </summary>
    Private chohyoOrderExRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
    ''' <summary>
    ''' The group of print-order rows sharing the current GyoRenban. SetShisanhyoGensonSonshitu,
    ''' MakeKamokuZandakaData and SetKamokuZandakaData all read it, so CreateReportData must assign
    ''' it before calling them.
    ''' </summary>
    Private chohyoOrderExRowNN() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
    ''' <summary>
    ''' The print-order row that defines the detail line being built; set from the group in
    ''' CreateReportData or replaced by SetKamokuZandakaData, then read by MakeMeisaiData,
    ''' MakeMeisaiHojoData, MakeKurikoshiRiekiJoyokin and the subaccount checks.
    ''' </summary>
    Private chohyoOrderExRowC As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
    '月数データ
    Private tsukisuData As CZaiTsukisuData
    '月数選択キー配列
    Private tsukiSuDataRow() As CZaiTsukisuData.C_ZaiTsukisuRow
    '付箋月数データ
    Private fusenTsukiSuDataRow() As CZaiTsukisuData.C_ZaiTsukisuRow
    ''' <summary>
    ''' First valid month row among months 1 to 12; MakeHeaderData takes its KikanFrom as the
    ''' fiscal-period start printed on every page.
    ''' </summary>
    Private tsukiSuFromDataRow As CZaiTsukisuData.C_ZaiTsukisuRow '開始月数行
    ''' <summary>
    ''' Last valid month row among months 1 to 12; its KikanTo is printed as the fiscal-period end.
    ''' </summary>
    Private tsukiSuToDataRow As CZaiTsukisuData.C_ZaiTsukisuRow '終了月数行

    'カスタムDataTable（科目残高表）
    Private kamokuZandakaData As CZaiKamokuZandakaData
    ''' <summary>
    ''' Balance rows for the detail line currently being built; MakeMeisaiData reads only element 0,
    ''' so whichever row the selection or aggregation puts first supplies the amounts.
    ''' </summary>
    Private kamokuZandakaDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
    Private gokeiKamokuZandakaData As CZaiGokeiKamokuZandakaData
    Private gokeiKamokuZandakaDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
    ''' <summary>
    ''' Rows of the asset total accounts, set by GetKoseihiDenominatorSisan and read later by
    ''' MakebalanceCheck; if that method was not run for the page, the asset side of the balance
    ''' check stays 0.
    ''' </summary>
    Private gokeiKamokuZandakaDataRowS() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
    Private gokeiKamokuZandakaDataRowJ() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
    ''' <summary>
    ''' Rows of the liabilities-and-net-assets totals, refreshed at the start of each page and read
    ''' by MakebalanceCheck for its second side.
    ''' </summary>
    Private gokeiKamokuZandakaDataFusaiJunshisanRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

    '科目データ（繰越利益剰余金）
    Private kanjoKamokuKurikoshiRiekiJoyokin As ZaiKanjoKamokuData
    Private kanjoKamokuKurikoshiRiekiJoyokinRow() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

    '科目データ（複合勘定）
    Private kanjoKamokuFukugoKanjo As ZaiKanjoKamokuData
    '科目データ（飲食／飲食費）
    Private kanjoKamokuShokuchiKanjo As ZaiKanjoKamokuData
    Private kanjoKamokuFukugoKanjoRow() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
    Private kanjoKamokuShokuchiKanjoRow() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

    '合計データ
    Private gokeiKamokuDataKurikoshiRiekiJoyokin As ZaiGokeiKamokuData
    Private gokeiKamokuDataKurikoshiRiekiJoyokinRow() As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow
    Private gokeiKamokuDataUchiTokiJunSoneki As ZaiGokeiKamokuData
    Private gokeiKamokuDataUchiTokiJunSonekiRow() As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow
    Private gokeiKamokuDataShisan As ZaiGokeiKamokuData
    Private gokeiKamokuDataShisanRow() As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow
    Private gokeiKamokuDataJunUriage As ZaiGokeiKamokuData
    Private gokeiKamokuDataJunUriageRow() As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow
    Private gokeiKamokuDataFusaiJunshisan As ZaiGokeiKamokuData
    Private gokeiKamokuDataFusaiJunshisanRow() As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow
    ''' <summary>
    ''' Nine total-account IDs added by CreateData in a fixed order; index 7 and 8 are read by
    ''' position in MakeKurikoshiRiekiJoyokin, and -1 stands for an ID that was not found.
    ''' </summary>
    Private naibuIDArray As ArrayList '内部ID配列
    ''' <summary>
    ''' Set to 1 by MakeHeaderData when any page has sticky-noted vouchers; nothing in this class
    ''' sets it back to 0, so it reports whether any page of any run on this instance had one.
    ''' </summary>
    Private fusenKbn As Integer = 0

    '帳票出力データの作成
    Public Function CreateReportData(ByVal userContext As UserContextData, ByVal shisanhyoInput As ZaiGtShisanhyoInputData) As ZaiGtHokokushikiShisanhyoA4OutputResultData

        Dim shisanhyoBalanceCheckData As CZaiBalanceCheckData           '（戻し用）試算表貸借認証データ
        Dim balanceErrorKbn As Integer                                  '（戻し用）貸借エラー区分
        Dim fukugoErrorKbn As Integer                                   '（戻し用）複合勘定エラー区分
        Dim isData As Boolean                                           '科目残高データが存在しているか
        Dim reportDataFlg As Boolean                                    '帳票出力データが存在しているか
        Try
            Dim shisanhyoHakushiA4HeaderRow As CZaiShisanhyoHakushiA4HeaderData.C_ZaiShisanhyoHakushiA4HeaderRow
            Dim shisanhyoHakushiA4MeisaiRow As CZaiShisanhyoHakushiA4MeisaiData.C_ZaiShisanhyoHakushiA4MeisaiRow
            Dim shisanhyoHakushiA4MeisaiRowH As CZaiShisanhyoHakushiA4MeisaiData.C_ZaiShisanhyoHakushiA4MeisaiRow
            Dim i As Integer

            Dim outputData As New ZaiGtHokokushikiShisanhyoA4OutputResultData

            '試算表入力設定データの初期化
            Me.shisanhyoInputData = shisanhyoInput

            '帳票出力データの作成
            outputData = CreateData(userContext, shisanhyoInput, outputData)

            ' CreateData returns the flag False when the month table, the account balance table or
            ' the total balance table is empty; no page is built then.
            If outputData.OutputDataFlg = False Then
                Return outputData
            End If

            ' The flag is cleared again and only set True at the end once at least one detail row
            ' has been kept.
            outputData.OutputDataFlg = False
            Dim tuki As Integer
            If Me.shisanhyoInputData.OutputRuiseki = ZaiGtHokokushikiShisanhyoA4OutputCreateLogic.RuisekiKbnNashi Then
                ' Example: TsukisuFrom 4 and TsukisuTo 6 give 6 - 4 + 1 = 3 pages, one each for
                ' months 4, 5 and 6.
                tuki = Me.shisanhyoInputData.TsukisuTo - Me.shisanhyoInputData.TsukisuFrom + 1

            ElseIf Me.shisanhyoInputData.OutputRuiseki = ZaiGtHokokushikiShisanhyoA4OutputCreateLogic.RuisekiKbnRuiseki Then
                ' Cumulative mode builds one page only; its amounts are summed up to TsukisuTo by
                ' the helper methods.
                tuki = 1

            End If

            '帳票データの再設定
            Dim shisanhyoHakushiA4HeaderDs(tuki - 1) As CZaiShisanhyoHakushiA4HeaderData
            ' Both arrays have tuki elements. If OutputRuiseki is neither 0 nor 1, tuki stays 0,
            ' the arrays are empty, the page loop does not run and the method returns with no data
            ' because reportDataFlg is still False.
            Dim shisanhyoHakushiA4MeisaiDs(tuki - 1) As CZaiShisanhyoHakushiA4MeisaiData

            Dim balanceCheckRow As CZaiBalanceCheckData.C_ZaiBalanceCheckRow

            ' Both error flags start at 0 and are only recomputed while they are 0, so once a page
            ' sets one of them to 1 later pages no longer change it.
            balanceErrorKbn = 0
            fukugoErrorKbn = 0

            Dim gokeiKamokuLogic As New ZaiFwGokeiKamokuLogic
            Dim gokeiKamokuDataTemp As New ZaiGokeiKamokuData

            ' Each iteration builds one complete page: header row, detail rows for table kinds 1
            ' to 5, underline adjustment, balance check and compound-account check.
            For j As Integer = 0 To tuki - 1

                shisanhyoHakushiA4HeaderDs(j) = New CZaiShisanhyoHakushiA4HeaderData
                shisanhyoHakushiA4MeisaiDs(j) = New CZaiShisanhyoHakushiA4MeisaiData

                '選択月数の決定
                Dim tsukisu As Integer
                ' With cumulative mode j only takes 0, so tsukisu equals TsukisuFrom; the
                ' cumulative helpers then run from this month to TsukisuTo.
                tsukisu = Me.shisanhyoInputData.TsukisuFrom + j

                '**************************試算表表紙設定*************************
                '帳票ヘッダー部の値を設定
                shisanhyoHakushiA4HeaderRow = shisanhyoHakushiA4HeaderDs(j).C_ZaiShisanhyoHakushiA4Header.NewC_ZaiShisanhyoHakushiA4HeaderRow()
                ' Besides filling the header, MakeHeaderData reassigns the field tsukiSuDataRow to
                ' the row of the page month, which MakebalanceCheck reads later for this page's
                ' Tsuki, so the header must be built first.
                shisanhyoHakushiA4HeaderRow = MakeHeaderData(userContext, tsukisu, shisanhyoHakushiA4HeaderRow)

                shisanhyoHakushiA4HeaderDs(j).C_ZaiShisanhyoHakushiA4Header.AddC_ZaiShisanhyoHakushiA4HeaderRow(shisanhyoHakushiA4HeaderRow)

                Dim koseihiDenominatorS As Decimal
                Dim koseihiDenominatorJ As Decimal
                '構成比分母値（試算）の計算
                If gokeiKamokuDataShisan IsNot Nothing Then
                    ' GetKoseihiDenominatorSisan also stores the asset total rows in
                    ' gokeiKamokuZandakaDataRowS, which the balance check below relies on.
                    koseihiDenominatorS = GetKoseihiDenominatorSisan(tsukisu)
                Else
                    koseihiDenominatorS = 0
                End If

                '構成比分母値（純売上）の計算
                If gokeiKamokuDataJunUriage IsNot Nothing Then
                    ' Denominator for composition ratios of table kinds 3 to 5; left at 0 when no
                    ' net-sales total account was found, and MakeMeisaiData then sets the ratio to
                    ' 0 instead of dividing.
                    koseihiDenominatorJ = GetKoseihiDenominatorJunUriage(tsukisu)
                Else
                    koseihiDenominatorJ = 0
                End If


                '**************************試算表表紙貸借チェックリスト設定*************************
                '貸借チェックリスト作成対象の科目の取得
                gokeiKamokuDataTemp = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "Fusaijunsisan")
                ' The liabilities-and-net-assets total rows are looked up again for each page; if
                ' none exist the field keeps its previous value, which is Nothing on the first
                ' page.
                If gokeiKamokuDataTemp IsNot Nothing AndAlso gokeiKamokuDataTemp.M_ZaiGokeiKamoku.Count <> 0 Then

                    '科目残高データから対象の科目を探す
                    gokeiKamokuZandakaDataFusaiJunshisanRow = GetGokeiKamokuZandakaDataRow(gokeiKamokuDataTemp, gokeiKamokuZandakaData)
                End If

                '**************************試算表本体部分の設定*************************
                For k As Integer = 1 To 5 '表区分ごとの処理

                    chohyoOrderExRowNN = Nothing

                    '帳票印刷順から行を抽出（表区分3の場合は表区分4も合わせて抽出）
                    If k = 3 Then
                        ' Table kinds 3 and 4 are processed together as one sequence ordered by
                        ' GyoRenban, and kind 4 is skipped afterwards.
                        chohyoOrderExRow = chohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format("HyoKbn = {0} OR HyoKbn = {1}", k, k + 1), "GyoRenban ASC, GyoKbn ASC")
                    Else
                        chohyoOrderExRow = chohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format("HyoKbn = {0}", k), "GyoRenban ASC, GyoKbn ASC")
                    End If

                    ' max is fixed before the loop; skipping inside the loop only moves m forward,
                    ' so rows already consumed as a group are not processed again.
                    Dim max As Integer = chohyoOrderExRow.Length - 1

                    For m As Integer = 0 To max

                        '内部帳票行順テーブルの初期化
                        chohyoOrderExRowC = Nothing

                        kamokuZandakaDataRow = Nothing
                        gokeiKamokuZandakaDataRow = Nothing
                        '帳票印刷順から指定行を抽出（同じ行連番の行を全て抽出）
                        If k = 3 Then
                            ' Collects every print-order row with the same GyoRenban as the
                            ' current row; one row gives a simple line, several rows give a line
                            ' built from the combined accounts.
                            chohyoOrderExRowNN = chohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format("(HyoKbn = {0} OR HyoKbn = {1}) AND GyoRenban = {2}", k, k + 1, chohyoOrderExRow(m).GyoRenban), "GyoRenban ASC, GyoKbn ASC")
                        Else
                            chohyoOrderExRowNN = chohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format("HyoKbn = {0} AND GyoRenban = {1}", k, chohyoOrderExRow(m).GyoRenban), "GyoRenban ASC, GyoKbn ASC")
                        End If

                        '条件に一致する行が１つの時
                        If chohyoOrderExRowNN.Length = 1 Then
                            ' GyoKbn "0" marks an account line and "2" a total line; for any other
                            ' value both balance arrays stay Nothing and MakeMeisaiData fills no
                            ' amounts.
                            If chohyoOrderExRowNN(0).GyoKbn.Equals("0") Then
                                'データ行の場合

                                '科目残高データから対象の科目を探す
                                kamokuZandakaDataRow = kamokuZandakaData.C_ZaiKamokuZandaka.Select(String.Format("KamokuNaibuID = {0} AND HojoNaibuID IS NULL", chohyoOrderExRowNN(0).InyoKamokuNaibuID))

                                'データが存在する場合
                                If kamokuZandakaDataRow IsNot Nothing AndAlso kamokuZandakaDataRow.Length <> 0 Then

                                    '試算表出力スタイルにより金額を再設定する
                                    kamokuZandakaDataRow(0) = SetShisanhyoGensonSonshitu(kamokuZandakaDataRow(0))
                                End If
                            ElseIf chohyoOrderExRowNN(0).GyoKbn.Equals("2") Then
                                '合計行の場合

                                '合計科目残高データから対象の科目を探す
                                gokeiKamokuZandakaDataRow = gokeiKamokuZandakaData.C_ZaiGokeiKamokuZandaka.Select(String.Format("GokeiNaibuID = {0}", chohyoOrderExRowNN(0).InyoKamokuNaibuID))

                            End If

                            ' isData is set True even when no balance row was found;
                            ' MakeMeisaiData then leaves the amounts at their zero defaults and
                            ' the zero-balance rule below decides whether the line is kept.
                            chohyoOrderExRowC = chohyoOrderExRowNN(0)
                            isData = True

                        ElseIf chohyoOrderExRowNN.Length > 1 Then
                            '複数行選択されている場合
                            '計算対象レコード条件設定.
                            Dim sb As New System.Text.StringBuilder
                            ' Builds a filter such as "(KamokuNaibuID = 10 OR KamokuNaibuID = 12)
                            ' AND HojoNaibuID IS NULL" so only the main rows of every account in
                            ' the group are selected, not their subaccount rows.
                            sb.Append("(")
                            For n As Integer = 0 To chohyoOrderExRowNN.Length - 1
                                sb.Append("KamokuNaibuID = ")
                                sb.Append(chohyoOrderExRowNN(n).InyoKamokuNaibuID.ToString())
                                If (n = chohyoOrderExRowNN.Length - 1) Then
                                    sb.Append(") ")
                                Else
                                    sb.Append(" OR ")
                                End If
                            Next
                            sb.Append("AND HojoNaibuID IS NULL")
                            '科目残高データから対象の科目を探す
                            kamokuZandakaDataRow = kamokuZandakaData.C_ZaiKamokuZandaka.Select(sb.ToString())

                            ' Each selected row is replaced by a copy carrying any impairment
                            ' amounts, so the shared balance table itself is not changed.
                            For i1 As Integer = 0 To kamokuZandakaDataRow.Length - 1
                                '試算表出力スタイルにより金額を再設定する
                                kamokuZandakaDataRow(i1) = SetShisanhyoGensonSonshitu(kamokuZandakaDataRow(i1))
                            Next

                            '科目残高データの再設定
                            kamokuZandakaDataRow = Me.MakeKamokuZandakaData(tsukisu)

                            ' MakeKamokuZandakaData returns an empty array when all accounts in
                            ' the group are zero and the style hides zero-balance accounts; the
                            ' line is then dropped.
                            If kamokuZandakaDataRow.Length = 0 Then
                                isData = False
                            Else
                                isData = True
                            End If
                            ' Skips the rest of the group: with 3 rows sharing a GyoRenban at m =
                            ' 4, m becomes 6 and the Next moves on to 7.
                            m = m + (chohyoOrderExRowNN.Length - 1)
                        Else
                            ' No print-order row matched, so nothing is produced for this
                            ' position.
                            isData = False
                        End If

                        '科目残高データに該当の科目のデータがある場合
                        If isData = True Then
                            '**************************試算表の値を設定*************************
                            shisanhyoHakushiA4MeisaiRow = shisanhyoHakushiA4MeisaiDs(j).C_ZaiShisanhyoHakushiA4Meisai.NewC_ZaiShisanhyoHakushiA4MeisaiRow()

                            '試算表データの再編成
                            shisanhyoHakushiA4MeisaiRow = MakeMeisaiData(tsukisu, koseihiDenominatorS, koseihiDenominatorJ, shisanhyoHakushiA4MeisaiRow)

                            '試算表データの再編成（繰越利益剰余金の場合）
                            shisanhyoHakushiA4MeisaiRow = MakeKurikoshiRiekiJoyokin(tsukisu, shisanhyoHakushiA4MeisaiRow)

                            '試算表出力スタイルにより残高がゼロの場合非表示とする
                            If Me.outputStyleRow.ShisanhyoZandakaNashiKamokuKbn = False AndAlso shisanhyoHakushiA4MeisaiRow.ZengetsuZandaka = 0 AndAlso shisanhyoHakushiA4MeisaiRow.KarikataHasseiGaku = 0 AndAlso shisanhyoHakushiA4MeisaiRow.KashikataHasseiGaku = 0 AndAlso shisanhyoHakushiA4MeisaiRow.TogetsuZandaka = 0 Then
                                ' With the style flag for zero-balance accounts off, a line whose
                                ' four amounts are all zero is not added, and no subaccounts are
                                ' listed under it.
                                isData = False
                            Else
                                '金額単位による変換
                                If isData = True Then
                                    ' KingakuTanni 1 shows thousands: 1,234,567 divided by 1000
                                    ' and rounded down to 0 places gives 1234. The header shows
                                    ' the matching unit text.
                                    If Me.shisanhyoInputData.KingakuTanni = 1 Then
                                        shisanhyoHakushiA4MeisaiRow.ZengetsuZandaka = Math.RoundDown(shisanhyoHakushiA4MeisaiRow.ZengetsuZandaka / 1000, 0)
                                        shisanhyoHakushiA4MeisaiRow.KarikataHasseiGaku = Math.RoundDown(shisanhyoHakushiA4MeisaiRow.KarikataHasseiGaku / 1000, 0)
                                        shisanhyoHakushiA4MeisaiRow.KashikataHasseiGaku = Math.RoundDown(shisanhyoHakushiA4MeisaiRow.KashikataHasseiGaku / 1000, 0)
                                        shisanhyoHakushiA4MeisaiRow.TogetsuZandaka = Math.RoundDown(shisanhyoHakushiA4MeisaiRow.TogetsuZandaka / 1000, 0)
                                    End If
                                    shisanhyoHakushiA4MeisaiDs(j).C_ZaiShisanhyoHakushiA4Meisai.AddC_ZaiShisanhyoHakushiA4MeisaiRow(shisanhyoHakushiA4MeisaiRow)
                                    isData = True
                                Else
                                    shisanhyoHakushiA4MeisaiDs(j).C_ZaiShisanhyoHakushiA4Meisai.AddC_ZaiShisanhyoHakushiA4MeisaiRow(shisanhyoHakushiA4MeisaiRow)
                                    isData = True
                                End If
                            End If
                            '科目明細データが取得できている場合フラグの更新
                            If isData And Not reportDataFlg Then
                                reportDataFlg = True
                            End If
                            '補助科目の処理
                            '試算表出力スタイルにより補助科目残高がゼロの場合非表示とする
                            If isData AndAlso outputStyleRow.ShisanhyoHojoMeisaiKbn AndAlso shisanhyoHakushiA4MeisaiRow.InyoKamokuNaibuID <> 0 Then
                                '補助科目残高データから引用科目内部IDが一致するデータを抽出
                                Dim kamokuZandakaDataRowH() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
                                ' Subaccount rows share the parent's KamokuNaibuID and have a
                                ' non-null HojoNaibuID; they are listed in HojoCode order under
                                ' the parent line.
                                kamokuZandakaDataRowH = kamokuZandakaData.C_ZaiKamokuZandaka.Select(String.Format("KamokuNaibuID = {0} AND (HojoNaibuID IS NOT NULL)", shisanhyoHakushiA4MeisaiRow.InyoKamokuNaibuID), "HojoCode ASC")
                                'データが存在する場合
                                If kamokuZandakaDataRowH IsNot Nothing AndAlso 0 < kamokuZandakaDataRowH.Length Then
                                    For h As Integer = 0 To kamokuZandakaDataRowH.Length - 1
                                        '試算表データの再編成(補助科目)
                                        shisanhyoHakushiA4MeisaiRowH = shisanhyoHakushiA4MeisaiDs(j).C_ZaiShisanhyoHakushiA4Meisai.NewC_ZaiShisanhyoHakushiA4MeisaiRow()
                                        ' MakeMeisaiHojoData copies layout fields from the parent
                                        ' line just built and takes the amounts from the
                                        ' subaccount row.
                                        shisanhyoHakushiA4MeisaiRowH = MakeMeisaiHojoData(tsukisu, kamokuZandakaDataRowH(h), shisanhyoHakushiA4MeisaiRowH, shisanhyoHakushiA4MeisaiRow)
                                        ' The same zero-balance rule as for parent lines decides
                                        ' the initial visibility of each subaccount.
                                        If Me.outputStyleRow.ShisanhyoZandakaNashiKamokuKbn = False AndAlso shisanhyoHakushiA4MeisaiRowH.ZengetsuZandaka = 0 AndAlso shisanhyoHakushiA4MeisaiRowH.KarikataHasseiGaku = 0 AndAlso shisanhyoHakushiA4MeisaiRowH.KashikataHasseiGaku = 0 AndAlso shisanhyoHakushiA4MeisaiRowH.TogetsuZandaka = 0 Then
                                            isData = False
                                        Else
                                            isData = True
                                        End If
                                        'ダミー科目でゼロの場合は非表示
                                        If isData AndAlso shisanhyoHakushiA4MeisaiRowH.KamokuCode = "ZZZZZ" AndAlso shisanhyoHakushiA4MeisaiRowH.ZengetsuZandaka = 0 AndAlso shisanhyoHakushiA4MeisaiRowH.KarikataHasseiGaku = 0 AndAlso shisanhyoHakushiA4MeisaiRowH.KashikataHasseiGaku = 0 AndAlso shisanhyoHakushiA4MeisaiRowH.TogetsuZandaka = 0 Then
                                            ' Subaccounts whose code is "ZZZZZ" are hidden when
                                            ' all four amounts are zero, even if the style shows
                                            ' zero-balance accounts.
                                            isData = False
                                        End If
                                        Dim hojicodeNotblank As Boolean = True
                                        ' A subaccount with HojoNaibuID 0 and all-zero amounts is
                                        ' hidden when the current print-order row does not allow
                                        ' blank subaccounts; clearing hojicodeNotblank also stops
                                        ' the subaccount style flag below from adding it back.
                                        If kamokuZandakaDataRowH(h).HojoNaibuID = 0 AndAlso chohyoOrderExRowC.KamokuSpaceHojoShiyoKbn = False AndAlso shisanhyoHakushiA4MeisaiRowH.ZengetsuZandaka = 0 AndAlso shisanhyoHakushiA4MeisaiRowH.KarikataHasseiGaku = 0 AndAlso shisanhyoHakushiA4MeisaiRowH.KashikataHasseiGaku = 0 AndAlso shisanhyoHakushiA4MeisaiRowH.TogetsuZandaka = 0 Then
                                            hojicodeNotblank = False
                                            isData = False
                                        End If
                                        '金額単位による変換
                                        If isData = True Then
                                            If Me.shisanhyoInputData.KingakuTanni = 1 Then
                                                shisanhyoHakushiA4MeisaiRowH.ZengetsuZandaka = Math.RoundDown(shisanhyoHakushiA4MeisaiRowH.ZengetsuZandaka / 1000, 0)
                                                shisanhyoHakushiA4MeisaiRowH.KarikataHasseiGaku = Math.RoundDown(shisanhyoHakushiA4MeisaiRowH.KarikataHasseiGaku / 1000, 0)
                                                shisanhyoHakushiA4MeisaiRowH.KashikataHasseiGaku = Math.RoundDown(shisanhyoHakushiA4MeisaiRowH.KashikataHasseiGaku / 1000, 0)
                                                shisanhyoHakushiA4MeisaiRowH.TogetsuZandaka = Math.RoundDown(shisanhyoHakushiA4MeisaiRowH.TogetsuZandaka / 1000, 0)
                                            End If
                                        End If
                                        '試算表データに追加
                                        If isData = True OrElse (Me.outputStyleRow.ShisanhyoZandakaNashiHojoKbn AndAlso hojicodeNotblank <> False) Then
                                            ' A hidden zero subaccount is still added when the
                                            ' subaccount zero-balance style flag is on, unless the
                                            ' HojoNaibuID 0 rule above excluded it.
                                            shisanhyoHakushiA4MeisaiDs(j).C_ZaiShisanhyoHakushiA4Meisai.AddC_ZaiShisanhyoHakushiA4MeisaiRow(shisanhyoHakushiA4MeisaiRowH)
                                        End If
                                    Next
                                End If
                            End If
                        End If
                    Next
                    '表区分3の処理後は表区分4を飛ばす
                    If k = 3 Then
                        ' Raising k here together with the Next step moves straight from 3 to 5,
                        ' because kind 4 was already handled with kind 3.
                        k = k + 1
                    End If
                Next
                '下線区分の調整
                For i = 0 To shisanhyoHakushiA4MeisaiDs(j).C_ZaiShisanhyoHakushiA4Meisai.Count - 2
                    Dim kasKbn1 As Integer
                    kasKbn1 = shisanhyoHakushiA4MeisaiDs(j).C_ZaiShisanhyoHakushiA4Meisai.Item(i).KasenKbn
                    If kasKbn1 < shisanhyoHakushiA4MeisaiDs(j).C_ZaiShisanhyoHakushiA4Meisai.Item(i + 1).KasenKbn Then
                        shisanhyoHakushiA4MeisaiDs(j).C_ZaiShisanhyoHakushiA4Meisai.Item(i).KasenKbn = shisanhyoHakushiA4MeisaiDs(j).C_ZaiShisanhyoHakushiA4Meisai.Item(i + 1).KasenKbn
                    End If
                Next

                '貸借チェックリストの作成
                If balanceErrorKbn <> 1 Then
                    '貸借チェックデータの試算表貸借バランスを設定
                    shisanhyoBalanceCheckData = New CZaiBalanceCheckData
                    ' A new balance-check dataset is built per page while no error has been found;
                    ' once a page reports 1, the dataset of that page is the one returned.
                    balanceCheckRow = shisanhyoBalanceCheckData.C_ZaiBalanceCheck.NewC_ZaiBalanceCheckRow()
                    balanceCheckRow = MakebalanceCheck(balanceCheckRow, tsukisu)
                    shisanhyoBalanceCheckData.C_ZaiBalanceCheck.AddC_ZaiBalanceCheckRow(balanceCheckRow)
                    ' The error flag is read back from the row just added; MakebalanceCheck sets
                    ' it to 1 when either difference is nonzero.
                    balanceErrorKbn = shisanhyoBalanceCheckData.C_ZaiBalanceCheck(0).BalanceErrorKbn
                End If

                '複合勘定エラーチェック
                If fukugoErrorKbn <> 1 Then
                    '試算表出力スタイルにより複合勘定がゼロの場合エラー扱いとしない
                    If outputStyleRow.ShisanhyoFukugokanjoKbn = False Then
                        '複合科目データから対象の科目を探す
                        Dim kamokuZandakaDataRowF() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
                        ' Only the first matching compound row and the first dining row are
                        ' tested. Either account data may be missing, and then only the other is.
                        If kanjoKamokuFukugoKanjo IsNot Nothing Then
                            kamokuZandakaDataRowF = GetKamokuZandakaDataRow(kanjoKamokuFukugoKanjo, kamokuZandakaData)
                        End If

                        '飲食／飲食費科目データから対象の科目を探す
                        Dim kamokuZandakaDataRowS() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

                        ' Once fukugoErrorKbn is 1 this whole block is skipped for later pages.
                        ' The amount tested below is the page month's balance, or TsukisuTo's in
                        ' cumulative mode, read through GetKingakuFromKamoku.
                        If kanjoKamokuShokuchiKanjo IsNot Nothing Then
                            kamokuZandakaDataRowS = GetKamokuZandakaDataRow(kanjoKamokuShokuchiKanjo, kamokuZandakaData)
                        End If

                        '内部ID一致行が存在する場合
                        If ((kamokuZandakaDataRowF IsNot Nothing) AndAlso (0 < kamokuZandakaDataRowF.Length)) OrElse ((kamokuZandakaDataRowS IsNot Nothing) AndAlso (0 < kamokuZandakaDataRowS.Length)) Then

                            'データが存在する場合
                            If (kamokuZandakaDataRowF IsNot Nothing) AndAlso (0 < kamokuZandakaDataRowF.Length) AndAlso (GetKingakuFromKamoku(tsukisu, Me.shisanhyoInputData.TsukisuTo, "Zandaka", kamokuZandakaDataRowF(0))) <> 0 Then
                                '複合科目の残高が0でない場合、エラーとする
                                fukugoErrorKbn = 1
                            ElseIf (kamokuZandakaDataRowS IsNot Nothing) AndAlso (0 < kamokuZandakaDataRowS.Length) AndAlso (GetKingakuFromKamoku(tsukisu, Me.shisanhyoInputData.TsukisuTo, "Zandaka", kamokuZandakaDataRowS(0))) <> 0 Then
                                '飲食／飲食費科目の残高が0でない場合、エラーとする
                                fukugoErrorKbn = 1
                            Else
                                '複合科目の残高、飲食／飲食費科目共にゼロの場合の処理（エラー処理を行わない）
                                fukugoErrorKbn = 0
                            End If
                        Else
                            'データが存在しない場合
                            '複合科目、飲食／飲食費科目のデータ無しの処理（エラー処理を行わない）
                            fukugoErrorKbn = 0
                        End If
                    Else

                        'エラーフラグをクリアする（エラー処理を行わない）
                        fukugoErrorKbn = 0
                    End If
                End If
            Next

            '帳票出力データに追加
            If reportDataFlg = False Then
                ' No page kept any detail line, so the result carries only the style and
                ' unassigned-account data set by CreateData.
                outputData.OutputDataFlg = False
                Return outputData
            End If
            outputData.OutputDataFlg = True
            outputData.ChohyoNumber = ChohyoNumber
            outputData.ShisanhyoHakushiA4HeaderDs = shisanhyoHakushiA4HeaderDs
            outputData.ShisanhyoHakushiA4MeisaiDs = shisanhyoHakushiA4MeisaiDs
            ' The balance data of the last page checked; with an imbalance it belongs to the first
            ' page that showed one.
            outputData.BalanceCheckDs = shisanhyoBalanceCheckData
            outputData.FukugoErrorKbn = fukugoErrorKbn
            ' 1 if any page found sticky-noted vouchers in MakeHeaderData.
            outputData.FusenshiKbn = fusenKbn

            Return outputData
        Finally
            '明細DataRow
            chohyoOrderExData = Nothing
            ' The large tables and row arrays are released whether the method returns or throws; a
            ' later call reloads them through CreateData.
            chohyoOrderExRow = Nothing
            kamokuZandakaData = Nothing
            kamokuZandakaDataRow = Nothing
            gokeiKamokuZandakaData = Nothing
            gokeiKamokuZandakaDataRow = Nothing
        End Try

    End Function

    '帳票出力データの作成
    Private Function CreateData(ByVal userContext As UserContextData, ByVal shisanhyoInput As ZaiGtShisanhyoInputData, ByVal outputData As ZaiGtHokokushikiShisanhyoA4OutputResultData) As ZaiGtHokokushikiShisanhyoA4OutputResultData

        ' Rebuilt on each run and filled in a fixed order at the end of this method, so index
        ' positions stay stable for MakeKurikoshiRiekiJoyokin.
        naibuIDArray = New ArrayList

        '試算表出力スタイルデータの取得

        Dim oZaiOutputStyleDac As New ZaiOutputStyleDac
        outputData.OutputStyleDs = oZaiOutputStyleDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
        ' The first output-style row is used; the code expects the query to return at least one
        ' row.
        outputStyleRow = outputData.OutputStyleDs.M_ZaiOutputStyle(0)
        '基本情報データの取得
        Dim jimushoInfoDac As New CmmJimushoInfoDac
        '事務所基本情報取得
        jimushoInfoData = jimushoInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
        '事務所名を事務所の状態に応じてデフォルト値に戻す
        ZaiFwCommonLogic.ClearJimushoName(userContext, jimushoInfoData)

        ' The first office-info row supplies the office name printed in the header.
        jimushoInfoRow = CType(jimushoInfoData.M_CmmJimushoInfo.Rows(0), CmmJimushoInfoData.M_CmmJimushoInfoRow)

        '帳票印刷順データの取得
        Dim chohyoOrderExDac As New VZaiChohyoOrderExDac
        '帳票印刷順ビューの取得
        chohyoOrderExData = chohyoOrderExDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, ChohyoNumber, Nothing, Nothing, 0)
        ' The rows read here are replaced at the end of this method by the filtered and sorted
        ' print order.
        If Not chohyoOrderExData Is Nothing Then
            'レコードを取得
            chohyoOrderExRow = CType(chohyoOrderExData.V_ZaiChohyoOrderEx.Select(), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())
        End If

        '月数データ取得
        Dim tsukisuCalcLogic As New ZaiFwTsukisuCalcLogic
        '指定会計期間の月数データを取得。
        'これにより、月数データには指定会計期間に有効な月数のみがFrom-To番号順で設定される。
        tsukisuData = tsukisuCalcLogic.GetTsukiInfo(userContext, shisanhyoInputData.KiKbn)

        ' Without month data no page can be built, so the method returns with OutputDataFlg False.
        If tsukisuData.C_ZaiTsukisu.Count = 0 Then
            'データが存在しない場合
            outputData.OutputDataFlg = False
            Return outputData
        End If

        ' Only valid months 1 to 12 of the chosen period are kept, sorted ascending; the first and
        ' last rows give the fiscal-period start and end shown in the header.
        tsukiSuDataRow = CType(tsukisuData.C_ZaiTsukisu.Select(String.Format("KiKbn = {0} AND YukoKbn = 1 AND Tsukisu >= 1 AND Tsukisu <= 12", Me.shisanhyoInputData.KiKbn), "Tsukisu ASC"), CZaiTsukisuData.C_ZaiTsukisuRow())


        '抽出されたデータにより、開始月数行を設定
        tsukiSuFromDataRow = tsukiSuDataRow(0)
        '抽出されたデータにより、終了月数行を設定
        tsukiSuToDataRow = tsukiSuDataRow(tsukiSuDataRow.Length - 1)

        '取得した月数データを基に科目残高テーブル作成
        Dim zandakaLogic As New ZaiFw2ZandakaLogic
        ' Builds the balance table of accounts and subaccounts for the period; an empty table
        ' stops the run because there is nothing to print.
        kamokuZandakaData = zandakaLogic.CreateKanjoAndHojoZandakaTableEx(userContext, shisanhyoInputData.KiKbn)
        If kamokuZandakaData.C_ZaiKamokuZandaka.Count = 0 Then
            'データが存在しない場合
            outputData.OutputDataFlg = False
            Return outputData
        End If

        ' Keeps every balance row in the field; the page loop replaces this array with narrower
        ' selections.
        kamokuZandakaDataRow = CType(kamokuZandakaData.C_ZaiKamokuZandaka.Select(), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())

        '未指定科目リストの作成
        outputData.MishiteiKamokuListDs = MishiteiKamokuCheck(userContext,
                shisanhyoInput.TsukisuFrom,
                shisanhyoInput.TsukisuTo,
                shisanhyoInput.KessanShiwakeKbn = 1,
                shisanhyoInput.ChohyoKbn = 1)

        '合計科目残高テーブル
        gokeiKamokuZandakaData = zandakaLogic.GetGokeiKamokuInfoFukugokanjo(userContext, Me.shisanhyoInputData.KiKbn, Me.outputStyleRow.ShisanhyoFukugokanjoKbn)
        ' An empty total-account balance table also stops the run; the ShisanhyoFukugokanjoKbn
        ' style flag is passed in to control compound accounts in these totals.
        If gokeiKamokuZandakaData.C_ZaiGokeiKamokuZandaka.Count = 0 Then
            'データが存在しない場合
            outputData.OutputDataFlg = False
            Return outputData
        End If
        ' Keeps every total-balance row; total lines in the page loop later select their own rows
        ' by GokeiNaibuID.
        gokeiKamokuZandakaDataRow = CType(gokeiKamokuZandakaData.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())

        '勘定科目処理クラス
        Dim kanjoKamokuLogic As New ZaiFwKanjoKamokuLogic

        '科目データ（繰越利益剰余金）の取得
        kanjoKamokuKurikoshiRiekiJoyokin = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "KurikoshiRiekiJoyokin")
        '科目データが取得された場合
        If kanjoKamokuKurikoshiRiekiJoyokin IsNot Nothing Then
            '科目基本テーブルの全てのレコードを配列に格納
            kanjoKamokuKurikoshiRiekiJoyokinRow = CType(kanjoKamokuKurikoshiRiekiJoyokin.M_ZaiKanjoKamoku.Select(), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
        End If

        '科目データ（複合勘定）の取得
        kanjoKamokuFukugoKanjo = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "FukugoKanjo")
        '科目データが取得された場合
        If kanjoKamokuFukugoKanjo IsNot Nothing Then
            '科目基本テーブルの全てのレコードを配列に格納
            kanjoKamokuFukugoKanjoRow = CType(kanjoKamokuFukugoKanjo.M_ZaiKanjoKamoku.Select(), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
        End If

        '科目データ（飲食／飲食費）の取得
        kanjoKamokuShokuchiKanjo = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "ShokuchiKanjo")
        '科目データが取得された場合
        If kanjoKamokuShokuchiKanjo IsNot Nothing Then
            '科目基本テーブルの全てのレコードを配列に格納
            kanjoKamokuShokuchiKanjoRow = CType(kanjoKamokuShokuchiKanjo.M_ZaiKanjoKamoku.Select(), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
        End If

        '合計科目処理クラスのインスタンスを生成
        Dim gokeiKamokuLogic As New ZaiFwGokeiKamokuLogic

        '内部IDの設定　（貸借チェックリストを作成する科目内部IDを設定する）
        Dim KurikoshiRiekiJoyokinNaibuID As Integer '内部ID：　繰越利益剰余金
        Dim UchiTokiJunSonekiNaibuID As Integer     '内部ID：　うち当期純損益
        Dim EtcRiekiJoyokinNaibuID As Integer       '内部ID：　その他利益剰余金
        Dim RiekiJoyokinNaibuID As Integer          '内部ID：　利益剰余金
        Dim JunShisanNaibuID As Integer             '内部ID：　純資産
        Dim FusaiJunshisanNaibuID As Integer        '内部ID：　負債・純資産
        Dim ShotokuKingakuBSNaibuID As Integer      '内部ID：　所得金額（貸借対照表）
        Dim TokiJunsonekiNaibuID As Integer         '内部ID：　当期純損益
        Dim ShotokuKingakuPLNaibuID As Integer      '内部ID：　所得金額（損益計算書）

        '繰越利益剰余金の場合
        KurikoshiRiekiJoyokinNaibuID = -1
        ' Each special total account is looked up by its element identifier; its ID stays -1 when
        ' the lookup returns Nothing or no rows.
        gokeiKamokuDataKurikoshiRiekiJoyokin = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "KurikoshiRiekiJoyokin")
        '合計科目データが取得された場合
        If gokeiKamokuDataKurikoshiRiekiJoyokin IsNot Nothing Then
            '合計科目基本テーブルの全てのレコードを配列に格納
            gokeiKamokuDataKurikoshiRiekiJoyokinRow =
                CType(gokeiKamokuDataKurikoshiRiekiJoyokin.M_ZaiGokeiKamoku.Select(), ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow())
            If gokeiKamokuDataKurikoshiRiekiJoyokinRow.Length <> 0 Then
                KurikoshiRiekiJoyokinNaibuID = gokeiKamokuDataKurikoshiRiekiJoyokinRow(0).GokeiNaibuID
            End If
        End If

        'うち当期純損益の場合
        UchiTokiJunSonekiNaibuID = -1
        ' The ID found here is stored at index 1 of naibuIDArray.
        gokeiKamokuDataUchiTokiJunSoneki = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "UchiTokiJunSoneki")
        '合計科目データが取得された場合
        If gokeiKamokuDataUchiTokiJunSoneki IsNot Nothing Then
            '合計科目基本テーブルの全てのレコードを配列に格納
            gokeiKamokuDataUchiTokiJunSonekiRow =
                CType(gokeiKamokuDataUchiTokiJunSoneki.M_ZaiGokeiKamoku.Select(), ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow())
            If gokeiKamokuDataUchiTokiJunSonekiRow.Length <> 0 Then
                UchiTokiJunSonekiNaibuID = gokeiKamokuDataUchiTokiJunSonekiRow(0).GokeiNaibuID
            End If
        End If
        '資産の場合
        gokeiKamokuDataShisan = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "Shisan")
        '合計科目データが取得された場合
        If gokeiKamokuDataShisan IsNot Nothing Then
            '合計科目基本テーブルの全てのレコードを配列に格納
            gokeiKamokuDataShisanRow =
                CType(gokeiKamokuDataShisan.M_ZaiGokeiKamoku.Select(), ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow())
        End If

        '基本情報データの取得
        Dim basicInfoData As ZaiBasicInfoData
        basicInfoData = New ZaiFwBasicInfoLogic().GetBasicInfoData(userContext)
        ' GyoshuKbn "2" makes the composition ratio of table kinds 3 to 5 use the JunUriageKei
        ' total; any other value uses JunUriage.
        If basicInfoData.M_ZaiBasicInfo(0).GyoshuKbn.Equals("2") Then
            '純売上計の場合
            gokeiKamokuDataJunUriage = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "JunUriageKei")
        Else
            '純売上の場合
            gokeiKamokuDataJunUriage = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "JunUriage")
        End If
        '合計科目データが取得された場合
        If gokeiKamokuDataJunUriage IsNot Nothing Then
            '合計科目基本テーブルの全てのレコードを配列に格納
            gokeiKamokuDataJunUriageRow =
                CType(gokeiKamokuDataJunUriage.M_ZaiGokeiKamoku.Select(), ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow())
        End If

        '負債・純資産の場合
        FusaiJunshisanNaibuID = -1
        ' The ID found here goes to index 5 of naibuIDArray; the data object itself is not used
        ' again in this class.
        gokeiKamokuDataFusaiJunshisan = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "Fusaijunsisan")
        '合計科目データが取得された場合
        If gokeiKamokuDataFusaiJunshisan IsNot Nothing Then
            '合計科目基本テーブルの全てのレコードを配列に格納
            gokeiKamokuDataFusaiJunshisanRow =
                CType(gokeiKamokuDataFusaiJunshisan.M_ZaiGokeiKamoku.Select(), ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow())
            If gokeiKamokuDataFusaiJunshisanRow.Length <> 0 Then
                FusaiJunshisanNaibuID = gokeiKamokuDataFusaiJunshisanRow(0).GokeiNaibuID
            End If
        End If

        '当期純損益の場合
        Dim gokeiKamokuDataTemp As New ZaiGokeiKamokuData
        TokiJunsonekiNaibuID = -1
        ' gokeiKamokuDataTemp is reused for each lookup below; only the first row's GokeiNaibuID
        ' is kept from each.
        gokeiKamokuDataTemp = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "TokiJunsoneki")
        '合計科目データが取得された場合
        If gokeiKamokuDataTemp IsNot Nothing Then
            If gokeiKamokuDataTemp.M_ZaiGokeiKamoku.Count <> 0 Then
                '合計科目内部IDを設定
                TokiJunsonekiNaibuID = gokeiKamokuDataTemp.M_ZaiGokeiKamoku(0).GokeiNaibuID
            End If
        End If

        'その他利益剰余金の場合
        EtcRiekiJoyokinNaibuID = -1
        gokeiKamokuDataTemp = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "EtcRiekiJoyokin")
        '合計科目データが取得された場合
        If gokeiKamokuDataTemp IsNot Nothing Then
            If gokeiKamokuDataTemp.M_ZaiGokeiKamoku.Count <> 0 Then
                '合計科目内部IDを設定
                EtcRiekiJoyokinNaibuID = gokeiKamokuDataTemp.M_ZaiGokeiKamoku(0).GokeiNaibuID
            End If

        End If

        '利益剰余金の場合
        RiekiJoyokinNaibuID = -1
        gokeiKamokuDataTemp = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "RiekiJoyokin")
        '合計科目データが取得された場合
        If gokeiKamokuDataTemp IsNot Nothing Then
            If gokeiKamokuDataTemp.M_ZaiGokeiKamoku.Count <> 0 Then
                '合計科目内部IDを設定
                RiekiJoyokinNaibuID = gokeiKamokuDataTemp.M_ZaiGokeiKamoku(0).GokeiNaibuID
            End If

        End If

        '純資産の場合
        JunShisanNaibuID = -1
        gokeiKamokuDataTemp = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "JunShisan")
        '合計科目データが取得された場合
        If gokeiKamokuDataTemp IsNot Nothing Then
            If gokeiKamokuDataTemp.M_ZaiGokeiKamoku.Count <> 0 Then
                '合計科目内部IDを設定
                JunShisanNaibuID = gokeiKamokuDataTemp.M_ZaiGokeiKamoku(0).GokeiNaibuID
            End If
        End If

        '所得金額（貸借対照表) の場合
        ShotokuKingakuBSNaibuID = -1
        gokeiKamokuDataTemp = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "ShotokuKingakuBS")
        '合計科目データが取得された場合
        If gokeiKamokuDataTemp IsNot Nothing Then
            If gokeiKamokuDataTemp.M_ZaiGokeiKamoku.Count <> 0 Then
                '合計科目内部IDを設定
                ShotokuKingakuBSNaibuID = gokeiKamokuDataTemp.M_ZaiGokeiKamoku(0).GokeiNaibuID
            End If
        End If

        '所得金額（損益計算書) の場合
        ShotokuKingakuPLNaibuID = -1
        ' The ShotokuKingakuPL total is looked up only when Komonsaki.Kubun is 1; otherwise index
        ' 8 stays -1 and MakeKurikoshiRiekiJoyokin skips it.
        If userContext.Komonsaki.Kubun = 1 Then
            gokeiKamokuDataTemp = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "ShotokuKingakuPL")
            '合計科目データが取得された場合
            If gokeiKamokuDataTemp IsNot Nothing Then
                If gokeiKamokuDataTemp.M_ZaiGokeiKamoku.Count <> 0 Then
                    '合計科目内部IDを設定
                    ShotokuKingakuPLNaibuID = gokeiKamokuDataTemp.M_ZaiGokeiKamoku(0).GokeiNaibuID
                End If
            End If
        End If


        '配列に値を設定
        naibuIDArray.Add(KurikoshiRiekiJoyokinNaibuID)
        ' Index order: 0 KurikoshiRiekiJoyokin, 1 UchiTokiJunSoneki, 2 EtcRiekiJoyokin, 3
        ' RiekiJoyokin, 4 JunShisan, 5 FusaiJunshisan, 6 ShotokuKingakuBS, 7 TokiJunsoneki, 8
        ' ShotokuKingakuPL.
        naibuIDArray.Add(UchiTokiJunSonekiNaibuID)
        naibuIDArray.Add(EtcRiekiJoyokinNaibuID)
        naibuIDArray.Add(RiekiJoyokinNaibuID)
        naibuIDArray.Add(JunShisanNaibuID)
        naibuIDArray.Add(FusaiJunshisanNaibuID)
        naibuIDArray.Add(ShotokuKingakuBSNaibuID)
        naibuIDArray.Add(TokiJunsonekiNaibuID)
        naibuIDArray.Add(ShotokuKingakuPLNaibuID)

        '帳票出力順の設定
        chohyoOrderExData = SetChohyoOrderExData(chohyoOrderExData, kanjoKamokuFukugoKanjoRow, kanjoKamokuShokuchiKanjoRow)
        ' From here on chohyoOrderExData holds only the rows that passed SetChohyoOrderExData, so
        ' every later lookup in the run sees the filtered print order.
        chohyoOrderExRow = CType(chohyoOrderExData.V_ZaiChohyoOrderEx.Select("", "HyoKbn ASC, GyoRenban ASC, GyoKbn ASC"), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())

        ' Reaching this line means all required tables were found; CreateReportData then builds
        ' the pages.
        outputData.OutputDataFlg = True
        Return outputData

    End Function

    '作業用帳票印刷順データの設定
    Private Function SetChohyoOrderExData(chohyoOrderExData As VZaiChohyoOrderExData, kanjoKamokuFukugoKanjoRow() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow,
                                          kanjoKamokuShokuchiKanjoRow() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow) As VZaiChohyoOrderExData
        '帳票出力用データテーブル
        Dim tmpOrderData As VZaiChohyoOrderExData
        Dim tmpOrderExRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
        Dim orderExRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
        '行出力条件
        Dim rowOutputJoken As Boolean
        Dim i, j, k As Integer

        ' A new table receives only the rows that pass every check below; the source table is left
        ' unchanged.
        tmpOrderData = New VZaiChohyoOrderExData
        orderExRow = CType(chohyoOrderExData.V_ZaiChohyoOrderEx.Select(), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())

        For i = 0 To orderExRow.Length - 1
            'デフォルト出力行判定値設定
            rowOutputJoken = True

            ' Account lines need KamokuShiyoKbn "1" and total lines GokeiShiyoKbn "1" to be
            ' printed; other line kinds are not checked here.
            If orderExRow(i).GyoKbn.Equals("0") Then
                '仕訳行の場合
                If orderExRow(i).KamokuShiyoKbn <> "1" Then
                    'データが使用不可の場合
                    rowOutputJoken = False
                End If
            ElseIf orderExRow(i).GyoKbn.Equals("2") Then
                '合計行の場合
                If orderExRow(i).GokeiShiyoKbn <> "1" Then
                    'データが使用不可の場合
                    rowOutputJoken = False
                End If
            End If

            '複合科目対象科目と指定されている場合
            If kanjoKamokuFukugoKanjoRow IsNot Nothing AndAlso outputStyleRow.ShisanhyoFukugokanjoKbn = False AndAlso orderExRow(i).GyoKbn.Equals("0") Then
                ' When the style flag for compound accounts is off, account lines citing a
                ' compound or dining account are dropped; the dining list is checked only if the
                ' compound list did not already drop the row.
                For j = 0 To kanjoKamokuFukugoKanjoRow.Length - 1
                    If orderExRow(i).InyoKamokuNaibuID = kanjoKamokuFukugoKanjoRow(j).KamokuNaibuID Then
                        'データが使用不可の場合
                        rowOutputJoken = False
                        Exit For
                    End If
                Next

                '飲食／飲食費科目と指定されている場合
                If rowOutputJoken AndAlso kanjoKamokuShokuchiKanjoRow IsNot Nothing Then
                    For k = 0 To kanjoKamokuShokuchiKanjoRow.Length - 1
                        If orderExRow(i).InyoKamokuNaibuID = kanjoKamokuShokuchiKanjoRow(k).KamokuNaibuID Then
                            'データが使用不可の場合
                            rowOutputJoken = False
                            Exit For
                        End If
                    Next

                End If
            End If

            '科目出力区分による出力データの制御
            If shisanhyoInputData.TaishakuOutputKbn = 1 Then
                ' TaishakuOutputKbn 1 drops table kinds 1 and 2; SonnekiOutputKbn and
                ' UchiwakeOutputKbn below drop kinds 3 and 4, and kind 5, the same way.
                If orderExRow(i).HyoKbn = 1 OrElse orderExRow(i).HyoKbn = 2 Then
                    'データが使用不可の場合
                    rowOutputJoken = False
                End If
            End If
            '科目出力区分による出力データの制御
            If shisanhyoInputData.SonnekiOutputKbn = 1 Then
                If orderExRow(i).HyoKbn = 3 OrElse orderExRow(i).HyoKbn = 4 Then
                    'データが使用不可の場合
                    rowOutputJoken = False
                End If
            End If

            '科目出力区分による出力データの制御
            If shisanhyoInputData.UchiwakeOutputKbn = 1 Then
                If orderExRow(i).HyoKbn = 5 Then
                    'データが使用不可の場合
                    rowOutputJoken = False
                End If
            End If

            '試算表出力スタイル（減損損失）の場合
            '要素区分の末尾が「3」の仕訳行は、末尾を「2」とした要素区分の行が存在すれば出力しない
            If rowOutputJoken AndAlso outputStyleRow.ShisanhyoGensonSonshituKbn AndAlso orderExRow(i).GyoKbn.Equals("0") Then
                If Right(orderExRow(i).KamokuYosoKbn, 1).Equals("3") Then
                    ' Example: a KamokuYosoKbn of "X13" gives the key "X12"; if any print-order
                    ' row carries "X12", the "X13" row is dropped because its amounts are added
                    ' into the "X12" line by SetShisanhyoGensonSonshitu.
                    Dim key As String = Left(orderExRow(i).KamokuYosoKbn, orderExRow(i).KamokuYosoKbn.Length - 1) & "2"
                    ' The lookup runs on the unfiltered source table, so an "X12" row suppresses
                    ' the "X13" row even if the "X12" row was itself dropped by an earlier check.
                    Dim tOrderExRow() As DataRow = chohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format("KamokuYosoKbn = '{0}'", key))
                    If tOrderExRow.Length <> 0 Then
                        rowOutputJoken = False
                    End If
                End If
            End If

            If rowOutputJoken Then

                tmpOrderExRow = tmpOrderData.V_ZaiChohyoOrderEx.NewV_ZaiChohyoOrderExRow()
                ' A row belongs to one DataTable, so values are copied into a new row of the
                ' target table through ItemArray before it is added.
                tmpOrderExRow = CopychohyoOrderExRow(tmpOrderExRow, orderExRow(i))

                tmpOrderData.V_ZaiChohyoOrderEx.AddV_ZaiChohyoOrderExRow(tmpOrderExRow)
            End If
        Next

        Return tmpOrderData
    End Function

    '事業年度（元号あり）　「from」項目のセット
    Private Function SetJigyoNendoGengoFrom(ByVal shisanhyoHakushiA4HeaderRow As CZaiShisanhyoHakushiA4HeaderData.C_ZaiShisanhyoHakushiA4HeaderRow, ByVal kikanFrom As Date) As CZaiShisanhyoHakushiA4HeaderData.C_ZaiShisanhyoHakushiA4HeaderRow
        Dim du As New DateUtil

        '和暦期間
        Dim jikikanFrom As JapaneseEra

        '和暦に編集する(from)
        jikikanFrom = du.ToJapaneseEra(kikanFrom)
        ' DateUtil converts the Gregorian date to era, year, month and day, which fill the four
        ' "From" header fields separately.
        shisanhyoHakushiA4HeaderRow.FromJigyoNendoGengo = jikikanFrom.Era
        shisanhyoHakushiA4HeaderRow.FromJigyoNendoNen = jikikanFrom.Year
        shisanhyoHakushiA4HeaderRow.FromJigyoNendoTsuki = jikikanFrom.Month
        shisanhyoHakushiA4HeaderRow.FromJigyoNendoHi = jikikanFrom.Day

        Return shisanhyoHakushiA4HeaderRow
    End Function

    '事業年度（元号あり）　「to」項目のセット
    Private Function SetJigyoNendoGengoTo(ByVal shisanhyoHakushiA4HeaderRow As CZaiShisanhyoHakushiA4HeaderData.C_ZaiShisanhyoHakushiA4HeaderRow, ByVal kikanTo As Date) As CZaiShisanhyoHakushiA4HeaderData.C_ZaiShisanhyoHakushiA4HeaderRow
        Dim du As New DateUtil

        '和暦期間
        Dim jikikanTo As JapaneseEra

        '和暦に編集する(to)
        jikikanTo = du.ToJapaneseEra(kikanTo)
        ' Same conversion as the "From" fields, applied to the fiscal-period end date.
        shisanhyoHakushiA4HeaderRow.ToJigyoNendoGengo = jikikanTo.Era
        shisanhyoHakushiA4HeaderRow.ToJigyoNendoNen = jikikanTo.Year
        shisanhyoHakushiA4HeaderRow.ToJigyoNendoTsuki = jikikanTo.Month
        shisanhyoHakushiA4HeaderRow.ToJigyoNendoHi = jikikanTo.Day

        Return shisanhyoHakushiA4HeaderRow
    End Function

    '事業年度（元号あり）　出力年月日の項目セット
    Private Function SetJigyoNendoGengoOut(ByVal shisanhyoHakushiA4HeaderRow As CZaiShisanhyoHakushiA4HeaderData.C_ZaiShisanhyoHakushiA4HeaderRow, ByVal kikan As Date) As CZaiShisanhyoHakushiA4HeaderData.C_ZaiShisanhyoHakushiA4HeaderRow
        Dim du As New DateUtil


        '和暦期間
        Dim jikikanTo As JapaneseEra


        '和暦に編集する(出力年月日)
        jikikanTo = du.ToJapaneseEra(kikan)
        ' Era fields for the output date; MakeHeaderData passes the KikanTo of the page month, or
        ' of TsukisuTo in cumulative mode.
        shisanhyoHakushiA4HeaderRow.OutputGengo = jikikanTo.Era
        shisanhyoHakushiA4HeaderRow.OutputNen = jikikanTo.Year
        shisanhyoHakushiA4HeaderRow.OutputTsuki = jikikanTo.Month
        shisanhyoHakushiA4HeaderRow.OutputHi = jikikanTo.Day

        Return shisanhyoHakushiA4HeaderRow
    End Function

    'ヘッダー部「累積期間」設定
    Private Function SetRuisekiKikan(ByVal shisanhyoHakushiA4HeaderRow As CZaiShisanhyoHakushiA4HeaderData.C_ZaiShisanhyoHakushiA4HeaderRow) As CZaiShisanhyoHakushiA4HeaderData.C_ZaiShisanhyoHakushiA4HeaderRow
        '累積表示区分が「累積」だった場合

        If shisanhyoInputData.OutputRuiseki = RuisekiKbnRuiseki Then
            Dim du As New DateUtil
            Dim ruisekiKikanFrom As Date
            Dim ruisekiKikanTo As Date
            Dim fromTekiyoStr As String
            Dim toTekiyoStr As String
            ' 累積期間最初を取得
            Dim tsukiSuDataRowNen() As CZaiTsukisuData.C_ZaiTsukisuRow
            ' The first-month row is found by TsukisuFrom; the code expects a valid row for it in
            ' the month table.
            tsukiSuDataRowNen = CType(tsukisuData.C_ZaiTsukisu.Select(String.Format("KiKbn = {0} AND YukoKbn = 1 AND Tsukisu = {1}", Me.shisanhyoInputData.KiKbn, Me.shisanhyoInputData.TsukisuFrom)), CZaiTsukisuData.C_ZaiTsukisuRow())
            ruisekiKikanFrom = tsukiSuDataRowNen(0).KikanFrom

            '累積期間最後を取得
            tsukiSuDataRowNen = CType(tsukisuData.C_ZaiTsukisu.Select(String.Format("KiKbn = {0} AND YukoKbn = 1 AND Tsukisu = {1}", Me.shisanhyoInputData.KiKbn, Me.shisanhyoInputData.TsukisuTo)), CZaiTsukisuData.C_ZaiTsukisuRow())
            ruisekiKikanTo = tsukiSuDataRowNen(0).KikanTo

            '画面項目の設定----------------------------------------------------------------------
            '累積期間をDATEUTILで編集する(from)
            Dim jikikanFrom As JapaneseEra
            jikikanFrom = du.ToJapaneseEra(ruisekiKikanFrom)

            '元年表示に変換
            Dim tmpChangeGannen As String
            tmpChangeGannen = ChangeGannen(jikikanFrom.Year)

            ' Month and day are right-aligned to width 2 and the year goes through ChangeGannen,
            ' giving for example "<era>  5年 4月 1日～" for era year 5, April 1.
            fromTekiyoStr = String.Format("{0} {1}年{2,2}月{3,2}日～", jikikanFrom.Era, tmpChangeGannen, jikikanFrom.Month, jikikanFrom.Day)

            '累積期間をDATEUTILで編集する(to)
            Dim jikikanTo As JapaneseEra
            jikikanTo = du.ToJapaneseEra(ruisekiKikanTo)
            tmpChangeGannen = ChangeGannen(jikikanTo.Year)

            ' The end date text is appended after the "～" of the start text, so RuisekiKbn2 holds
            ' the whole range in one string.
            toTekiyoStr = fromTekiyoStr & String.Format("{0} {1}年{2,2}月{3,2}日", jikikanTo.Era, tmpChangeGannen, jikikanTo.Month, jikikanTo.Day)
            shisanhyoHakushiA4HeaderRow.RuisekiKbn2 = toTekiyoStr

        End If

        Return shisanhyoHakushiA4HeaderRow
    End Function

    'ヘッダー部の再編成
    Private Function MakeHeaderData(userContext As UserContextData, tsukisu As Integer, shisanhyoHakushiA4HeaderRow As CZaiShisanhyoHakushiA4HeaderData.C_ZaiShisanhyoHakushiA4HeaderRow) As CZaiShisanhyoHakushiA4HeaderData.C_ZaiShisanhyoHakushiA4HeaderRow

        ' The fiscal-period dates printed in the header come from the first and last valid months,
        ' not from the selected range.
        shisanhyoHakushiA4HeaderRow = SetJigyoNendoGengoFrom(shisanhyoHakushiA4HeaderRow, tsukiSuFromDataRow.KikanFrom)
        shisanhyoHakushiA4HeaderRow = SetJigyoNendoGengoTo(shisanhyoHakushiA4HeaderRow, tsukiSuToDataRow.KikanTo)
        '処理月数を改めてセットする事が必要。

        Dim tsukisuSelect As Integer
        ' Non-cumulative pages use their own month; the cumulative page uses TsukisuTo. The filter
        ' here does not limit months to 1 to 12, so month 13 can be selected.
        tsukisuSelect = If(Me.shisanhyoInputData.OutputRuiseki = 0, tsukisu, Me.shisanhyoInputData.TsukisuTo)
        tsukiSuDataRow = CType(tsukisuData.C_ZaiTsukisu.Select(String.Format("KiKbn = {0} AND YukoKbn = 1 AND Tsukisu = {1}", Me.shisanhyoInputData.KiKbn, tsukisuSelect)), CZaiTsukisuData.C_ZaiTsukisuRow())
        ' The output date printed is the end date of the selected month; tsukiSuDataRow is also
        ' left pointing at this row for MakebalanceCheck.
        shisanhyoHakushiA4HeaderRow = SetJigyoNendoGengoOut(shisanhyoHakushiA4HeaderRow, tsukiSuDataRow(0).KikanTo)

        ' Only month number 13 marks the page as a closing-period page.
        If tsukisuSelect <> 13 Then
            shisanhyoHakushiA4HeaderRow.Kessan = 0
        Else
            shisanhyoHakushiA4HeaderRow.Kessan = 1
        End If

        '付箋の有無の決定
        If outputStyleRow.FusenCheckKbn Then
            Dim tsukiSuDataRowC As Date
            Dim tsukiSuDataRowD As Date
            ' Non-cumulative pages count sticky notes within the page month. In cumulative mode
            ' the range runs from the start of the page month, which is TsukisuFrom, to the end of
            ' TsukisuTo.
            If shisanhyoInputData.OutputRuiseki = 0 Then
                tsukiSuDataRowC = tsukiSuDataRow(0).KikanFrom
                tsukiSuDataRowD = tsukiSuDataRow(0).KikanTo
            Else
                fusenTsukiSuDataRow = CType(tsukisuData.C_ZaiTsukisu.Select(String.Format("KiKbn = {0} AND YukoKbn = 1 AND Tsukisu = {1}", Me.shisanhyoInputData.KiKbn, tsukisu)), CZaiTsukisuData.C_ZaiTsukisuRow())
                ' If the first month row is missing, the start date stays the Date default value.
                tsukiSuDataRowC = If(fusenTsukiSuDataRow.Length <> 0, fusenTsukiSuDataRow(0).KikanFrom, tsukiSuDataRowC)
                tsukiSuDataRowD = tsukiSuDataRow(0).KikanTo
            End If
            Dim colorKbn As Integer
            Dim kessanShiwakeKbn As Integer
            Dim shiwakeDenpyoDac As ZaiFw2ShiwakeDenpyoDac
            colorKbn = CInt(outputStyleRow.ColorKbn)
            kessanShiwakeKbn = shisanhyoInputData.KessanShiwakeKbn
            shiwakeDenpyoDac = New ZaiFw2ShiwakeDenpyoDac
            ' The voucher count depends on the style's color setting and on whether closing
            ' entries are included.
            Dim fusenCount As Integer = shiwakeDenpyoDac.GetFusenDenpyoCount(userContext.JimushoID, userContext.Komonsaki.NaibuID, tsukiSuDataRowC, tsukiSuDataRowD, colorKbn, kessanShiwakeKbn, tsukisu, 0, Nothing, Nothing, 0)
            If fusenCount <> 0 Then
                shisanhyoHakushiA4HeaderRow.Fusen = "付箋あり"
                ' The flag for the whole run is raised, but the text is set only on this page;
                ' pages without notes get an empty string.
                fusenKbn = 1
            Else
                shisanhyoHakushiA4HeaderRow.Fusen = ""
            End If
        End If


        'Excel出力区分=1(Excel)
        '尚且つ　選択開始月数=終了月数は　累積期間は未編集とする
        If shisanhyoInputData.ExcelOutputKbn = 1 AndAlso shisanhyoInputData.TsukisuFrom = shisanhyoInputData.TsukisuTo Then
            shisanhyoHakushiA4HeaderRow.IsRuisekiKbn2Null()
        Else
            shisanhyoHakushiA4HeaderRow = SetRuisekiKikan(shisanhyoHakushiA4HeaderRow)
        End If

        '計算書区分
        shisanhyoHakushiA4HeaderRow.ChohyoKbn = shisanhyoInputData.ChohyoKbn

        '累積表示区分
        shisanhyoHakushiA4HeaderRow.OutputRuiseki = shisanhyoInputData.OutputRuiseki

        '顧問先コード(メインタブで選択されている顧問先)
        shisanhyoHakushiA4HeaderRow.KomonsakiCode = userContext.Komonsaki.KomonsakiID

        '顧問先（メインタブで選択されている）
        shisanhyoHakushiA4HeaderRow.KomonsakiName = userContext.Komonsaki.Name

        '金額単位に応じた表示
        If shisanhyoInputData.KingakuTanni = 0 Then
            ' Unit text matches the division by 1000 applied to amounts when KingakuTanni is 1.
            shisanhyoHakushiA4HeaderRow.Tanni = "円"
        ElseIf shisanhyoInputData.KingakuTanni = 1 Then
            shisanhyoHakushiA4HeaderRow.Tanni = "千円"
        End If
        '事務所名
        shisanhyoHakushiA4HeaderRow.ZeirishiName = jimushoInfoRow.JimushoName

        Return shisanhyoHakushiA4HeaderRow
    End Function

    '構成比分母値（試算）の取得
    Private Function GetKoseihiDenominatorSisan(ByVal tsukisu As Integer) As Decimal
        Dim kingakuWork As Decimal
        Dim kingakuKoseihiDenominator As Decimal = 0

        '科目残高データから対象の科目を探す
        gokeiKamokuZandakaDataRowS = GetGokeiKamokuZandakaDataRow(gokeiKamokuDataShisan, gokeiKamokuZandakaData)

        ' Sums the balances of every asset total row; each amount is first negated when the print
        ' order marks its ID with SeifuKbn "M".
        If gokeiKamokuZandakaDataRowS.Length <> 0 Then
            'データが存在するならば
            For i As Integer = 0 To gokeiKamokuZandakaDataRowS.Length - 1
                kingakuWork = GetKingakuFromGokei(tsukisu, Me.shisanhyoInputData.TsukisuTo, "Zandaka", gokeiKamokuZandakaDataRowS(i))
                ' GetSeifuKingaku looks the total's ID up in the InyoKamokuNaibuID column of the
                ' print order, where total lines keep their GokeiNaibuID.
                kingakuWork = GetSeifuKingaku(chohyoOrderExData, gokeiKamokuZandakaDataRowS(i).GokeiNaibuID, kingakuWork)
                kingakuKoseihiDenominator = kingakuKoseihiDenominator + kingakuWork
            Next
        End If

        Return kingakuKoseihiDenominator

    End Function

    '構成比分母値（純売上）の取得
    Private Function GetKoseihiDenominatorJunUriage(ByVal tsukisu As Integer) As Decimal
        Dim kingakuWork As Decimal
        Dim kingakuKoseihiDenominator As Decimal = 0

        '科目残高データから対象の科目を探す
        gokeiKamokuZandakaDataRowJ = GetGokeiKamokuZandakaDataRow(gokeiKamokuDataJunUriage, gokeiKamokuZandakaData)

        If gokeiKamokuZandakaDataRowJ.Length <> 0 Then
            'データが存在するならば
            For i As Integer = 0 To gokeiKamokuZandakaDataRowJ.Length - 1
                ' Same summing as for assets; the result is the base for ratios of table kinds 3
                ' to 5.
                kingakuWork = GetKingakuFromGokei(tsukisu, Me.shisanhyoInputData.TsukisuTo, "Zandaka", gokeiKamokuZandakaDataRowJ(i))
                kingakuWork = GetSeifuKingaku(chohyoOrderExData, gokeiKamokuZandakaDataRowJ(i).GokeiNaibuID, kingakuWork)
                kingakuKoseihiDenominator = kingakuKoseihiDenominator + kingakuWork
            Next
        End If

        Return kingakuKoseihiDenominator

    End Function

    '科目残高テーブルから条件にあった金額を取得
    'return Decimal 条件にあった科目の金額
    'param tsukisuRuisekiNashi 対象処理月数（累積なし）
    'param tsukisuRuisekiAri 対象処理月数（累積）
    'param itemName 項目名
    'param kamokuZandakaDataRow 科目残高テーブルの行データ
    Private Function GetKingakuFromKamoku(ByVal tsukisuRuisekiNashi As Integer, ByVal tsukisuRuisekiAri As Integer, ByVal itemName As String, ByVal kamokuZandakaDataRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow) As Decimal

        Dim ret As Decimal
        '必要なフラグの取得
        'kessanShiwakeKbn=1の場合決算仕訳データ込
        Dim kessanShiwakeKbn As Boolean                 '決算仕訳区分

        ' KessanShiwakeKbn 1 reads the columns that include closing entries; any other value reads
        ' the "KessanNashi" columns.
        If shisanhyoInputData.KessanShiwakeKbn = 1 Then
            kessanShiwakeKbn = True
        Else
            kessanShiwakeKbn = False
        End If

        ' The column name is itemName plus a month plus an optional suffix, for example
        ' "Zandaka6KessanNashi". Non-cumulative mode uses the first month argument and cumulative
        ' mode the second, so callers pass both.
        If shisanhyoInputData.OutputRuiseki = RuisekiKbnNashi Then
            '累積表示区分が「なし」
            If kessanShiwakeKbn = True Then
                '決算仕訳区分が「表示」
                ret = NullReplace.NDec(kamokuZandakaDataRow.Item(itemName + tsukisuRuisekiNashi.ToString()))
            Else
                '決算仕訳区分が「非表示」
                ret = NullReplace.NDec(kamokuZandakaDataRow.Item(itemName + tsukisuRuisekiNashi.ToString() + "KessanNashi"))
            End If
        ElseIf shisanhyoInputData.OutputRuiseki = RuisekiKbnRuiseki Then
            '累積表示区分が「累積」
            If kessanShiwakeKbn = True Then
                '決算仕訳区分が「表示」
                ret = NullReplace.NDec(kamokuZandakaDataRow.Item(itemName + tsukisuRuisekiAri.ToString()))
            Else
                '決算仕訳区分が「非表示」
                ret = NullReplace.NDec(kamokuZandakaDataRow.Item(itemName + tsukisuRuisekiAri.ToString() + "KessanNashi"))
            End If
        End If

        Return ret

    End Function

    '合計科目残高テーブルから条件にあった金額を取得
    'return Decimal 条件にあった合計科目の金額
    'param tsukisuRuisekiNashi 対象処理月数（累積なし）
    'param tsukisuRuisekiAri 対象処理月数（累積）
    'param itemName 項目名
    'param gokeiKamokuZandakaDataRow 合計科目残高テーブルの行データ
    Private Function GetKingakuFromGokei(ByVal tsukisuRuisekiNashi As Integer, ByVal tsukisuRuisekiAri As Integer, ByVal itemName As String, ByVal gokeiKamokuZandakaDataRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow) As Decimal

        Dim ret As Decimal
        '必要なフラグの取得
        Dim kessanShiwakeKbn As Boolean

        If shisanhyoInputData.KessanShiwakeKbn = 1 Then
            kessanShiwakeKbn = True
        Else
            kessanShiwakeKbn = False
        End If


        ' Same column naming and month choice as GetKingakuFromKamoku, applied to a total-account
        ' balance row.
        If shisanhyoInputData.OutputRuiseki = RuisekiKbnNashi Then
            '累積表示区分が「なし」
            If kessanShiwakeKbn = True Then
                '決算仕訳区分が「表示」
                ret = NullReplace.NDec(gokeiKamokuZandakaDataRow.Item(itemName + tsukisuRuisekiNashi.ToString()))
            Else
                '決算仕訳区分が「非表示」
                ret = NullReplace.NDec(gokeiKamokuZandakaDataRow.Item(itemName + tsukisuRuisekiNashi.ToString() + "KessanNashi"))
            End If
        ElseIf shisanhyoInputData.OutputRuiseki = RuisekiKbnRuiseki Then
            '累積表示区分が「累積」
            If kessanShiwakeKbn = True Then
                '決算仕訳区分が「表示」
                ret = NullReplace.NDec(gokeiKamokuZandakaDataRow.Item(itemName + tsukisuRuisekiAri.ToString()))
            Else
                '決算仕訳区分が「非表示」
                ret = NullReplace.NDec(gokeiKamokuZandakaDataRow.Item(itemName + tsukisuRuisekiAri.ToString() + "KessanNashi"))
            End If
        End If

        Return ret

    End Function

    '帳票印刷順テーブルの正負区分により金額の符号を設定
    'return Decimal 符号設定後の金額
    'param chohyoOrderExData 帳票印刷順データ
    'param kamokuNaibuID 科目内部ID
    'param kingaku 金額
    Private Function GetSeifuKingaku(ByVal chohyoOrderExData As VZaiChohyoOrderExData, ByVal kamokuNaibuID As Integer, ByVal kingaku As Decimal) As Decimal

        Dim ret As Decimal
        Dim foundRowExOrder() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow

        ret = kingaku
        ' Only the first print-order row citing the ID decides the sign; with no matching row the
        ' amount is returned unchanged.
        foundRowExOrder = CType(chohyoOrderExData.V_ZaiChohyoOrderEx.Select("InyoKamokuNaibuID = " + kamokuNaibuID.ToString()), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())

        If foundRowExOrder.Length <> 0 AndAlso foundRowExOrder(0).SeifuKbn.Equals("M") Then
            ret = kingaku * -1
        End If
        Return ret

    End Function

    '科目残高テーブルから条件にあった行を取得(勘定科目)
    'return DataRow 科目残高テーブルの行データ
    'param kanjokamokuData 科目データ
    'param kamokuZandakaData 科目残高データ
    Private Function GetKamokuZandakaDataRow(ByVal kanjokamokuData As ZaiKanjoKamokuData, ByVal kamokuZandakaData As CZaiKamokuZandakaData) As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()
        Dim sb As New System.Text.StringBuilder
        Dim kanjoKamokuRow() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        Dim kamokuZandakaDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

        kanjoKamokuRow = CType(kanjokamokuData.M_ZaiKanjoKamoku.Select(), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())

        sb = New System.Text.StringBuilder

        ' Builds a filter such as "KamokuNaibuID = 5 OR KamokuNaibuID = 9" from every account in
        ' the data; subaccount rows of those accounts also match because HojoNaibuID is not
        ' tested.
        For i As Integer = 0 To kanjoKamokuRow.Length - 1
            sb.Append("KamokuNaibuID = ")
            sb.Append(kanjoKamokuRow(i).KamokuNaibuID.ToString)
            If i < kanjoKamokuRow.Length - 1 Then
                sb.Append(" OR ")
            End If
        Next

        kamokuZandakaDataRow = CType(kamokuZandakaData.C_ZaiKamokuZandaka.Select(sb.ToString), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())

        Return kamokuZandakaDataRow

    End Function

    '合計科目残高テーブルから条件にあった行を取得(合計科目)
    'return DataRow 合計科目残高テーブルの行データ
    'param gokeiKamokuData 合計科目データ
    'param gokeiKamokuZandakaData 合計科目残高データ
    Private Function GetGokeiKamokuZandakaDataRow(ByVal gokeiKamokuData As ZaiGokeiKamokuData, ByVal gokeiKamokuZandakaData As CZaiGokeiKamokuZandakaData) As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow()
        Dim sb As New System.Text.StringBuilder
        Dim gokeiKamokuRow() As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow
        Dim gokeiKamokuZandakaDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

        gokeiKamokuRow = CType(gokeiKamokuData.M_ZaiGokeiKamoku.Select(), ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow())

        sb = New System.Text.StringBuilder

        ' Same OR filter built on GokeiNaibuID for total-account rows.
        For i As Integer = 0 To gokeiKamokuRow.Length - 1
            sb.Append("GokeiNaibuID = ")
            sb.Append(gokeiKamokuRow(i).GokeiNaibuID.ToString)
            If i < gokeiKamokuRow.Length - 1 Then
                sb.Append(" OR ")
            End If
        Next

        gokeiKamokuZandakaDataRow = CType(gokeiKamokuZandakaData.C_ZaiGokeiKamokuZandaka.Select(sb.ToString), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())

        Return gokeiKamokuZandakaDataRow

    End Function

    '試算表出力スタイル（減損損失）により、対応する科目の金額を加算する
    Private Function SetShisanhyoGensonSonshitu(ByVal sourceRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow) As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
        Dim targetRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

        ' The impairment is added into a copy, so the shared balance row is not changed and a
        ' later page does not add it again.
        targetRow = CopyKamokuZandakaData(New CZaiKamokuZandakaData().C_ZaiKamokuZandaka.NewC_ZaiKamokuZandakaRow(), sourceRow)

        ' Without the impairment style flag the copy is returned unchanged. With it, each account
        ' line of the current group whose KamokuYosoKbn ends in "2" pulls in the rows ending in
        ' "3".
        If outputStyleRow.ShisanhyoGensonSonshituKbn Then
            For i As Integer = 0 To chohyoOrderExRowNN.Length - 1
                Dim foundRowAmount() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
                If chohyoOrderExRowNN(i).GyoKbn.Equals("0") AndAlso Right(chohyoOrderExRowNN(i).KamokuYosoKbn, 1).Equals("2") Then
                    Dim strGenka As String
                    Dim foundOrderRowExAmount() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
                    Dim TotalMarkGenka As String
                    ' Example: a line with "X12" collects main balance rows whose YosoKbn is
                    ' "X13", together with the print-order row carrying "X13".
                    strGenka = Left(chohyoOrderExRowNN(i).KamokuYosoKbn, chohyoOrderExRowNN(i).KamokuYosoKbn.Length - 1) & "3"
                    foundRowAmount = CType(kamokuZandakaData.C_ZaiKamokuZandaka.Select(String.Format("HojoNaibuID IS NULL AND YosoKbn = '{0}'", strGenka)), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
                    foundOrderRowExAmount = CType(chohyoOrderExData.V_ZaiChohyoOrderEx.Select("KamokuYosoKbn = '" & strGenka & "'"), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())
                    TotalMarkGenka = ""
                    ' When no print-order row carries the "3" code, TotalMarkGenka stays empty and
                    ' the amounts are added with a plus sign.
                    If foundOrderRowExAmount.Length <> 0 Then
                        TotalMarkGenka = foundOrderRowExAmount(0).KamokuTotalSeifuKbn
                    End If

                    ' Only the copy belonging to the "2" line's own account receives the amounts;
                    ' other rows in the group pass through unchanged.
                    If targetRow.KamokuNaibuID = chohyoOrderExRowNN(i).InyoKamokuNaibuID Then
                        targetRow = AddKensonKamokuZandakaData(targetRow, foundRowAmount, TotalMarkGenka)

                    End If
                End If
            Next
        End If

        Return targetRow

    End Function

    '科目残高データの再設定
    Private Function MakeKamokuZandakaData(ByVal tsukisu As Integer) As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()
        Dim writeKamokuZandakaData As CZaiKamokuZandakaData
        Dim writeKamokuZandakaDataRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
        Dim findKamokuZandakaDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

        ' The source is the field kamokuZandakaDataRow, just selected for the current group by
        ' CreateReportData; it is copied into a fresh table so SetKamokuZandakaData can work on
        ' it.
        If kamokuZandakaDataRow.Length <> 0 Then
            '取得データの残高テーブルへの転記

            writeKamokuZandakaData = New CZaiKamokuZandakaData

            For i As Integer = 0 To kamokuZandakaDataRow.Length - 1

                writeKamokuZandakaDataRow = writeKamokuZandakaData.C_ZaiKamokuZandaka.NewC_ZaiKamokuZandakaRow

                writeKamokuZandakaDataRow = CopyKamokuZandakaData(writeKamokuZandakaDataRow, kamokuZandakaDataRow(i))

                writeKamokuZandakaData.C_ZaiKamokuZandaka.AddC_ZaiKamokuZandakaRow(writeKamokuZandakaDataRow)
            Next
        Else
            writeKamokuZandakaData = New CZaiKamokuZandakaData
        End If

        findKamokuZandakaDataRow = CType(writeKamokuZandakaData.C_ZaiKamokuZandaka.Select(), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        '科目残高テーブルの更新（集計データの設定）
        writeKamokuZandakaData = SetKamokuZandakaData(writeKamokuZandakaData, tsukisu, chohyoOrderExRowNN(0).GyoRenban)

        ' The rows returned are those of the table SetKamokuZandakaData built: none, one chosen
        ' account, or one aggregated row.
        findKamokuZandakaDataRow = CType(writeKamokuZandakaData.C_ZaiKamokuZandaka.Select(), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())

        Return findKamokuZandakaDataRow
    End Function

    '帳票印刷順テーブルの行データを複写
    '補助処理
    'param targetRow 転記先行
    'param sourceRow 転記元行
    Private Function CopychohyoOrderExRow(ByVal targetRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow, ByVal sourceRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow) As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
        '帳票印刷順データの複写
        targetRow.ItemArray = sourceRow.ItemArray

        Return targetRow
    End Function

    '科目残高テーブルデータを設定
    '補助処理
    'param kamokuZandakaData 科目残高テーブル
    'param tsukisu 処理月数
    'param gyoRenban 帳票印刷順の行連番
    'return 更新された科目残高テーブル
    Private Function SetKamokuZandakaData(ByVal kamokuZandakaData As CZaiKamokuZandakaData, ByVal tsukisu As Integer, ByVal gyoRenban As Integer) As CZaiKamokuZandakaData
        Dim retkamokuZandakaData As CZaiKamokuZandakaData
        Dim kamokuZandkaDataRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow = Nothing
        Dim findKamokuZandakaRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
        Dim findChohyoOrderExDataRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
        Dim kamokuNaibuID As Integer
        Dim kamokuCode As String = String.Empty
        Dim kishuZandaka As Decimal
        Dim karikataHasseiGaku As Decimal
        Dim kashikataHasseiGaku As Decimal
        Dim zandaka As Decimal
        Dim i As Integer
        Dim plusKamokuCnt As Integer
        plusKamokuCnt = 0

        retkamokuZandakaData = New CZaiKamokuZandakaData
        findKamokuZandakaRow = CType(kamokuZandakaData.C_ZaiKamokuZandaka.Select(), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        ' With no balance rows at all, the print-order row with the smallest KamokuCodeChar
        ' becomes the current line; an empty table is returned and the caller drops the line.
        If findKamokuZandakaRow.Length = 0 Then
            '科目残高データが無い場合は、科目コードが最小の印刷順行を使用
            For j As Integer = 0 To chohyoOrderExRowNN.Length - 1
                If kamokuCode.Equals(String.Empty) OrElse String.Compare(chohyoOrderExRowNN(j).KamokuCodeChar, kamokuCode) < 0 Then
                    kamokuCode = chohyoOrderExRowNN(j).KamokuCodeChar
                    chohyoOrderExRowC = chohyoOrderExRowNN(j)
                End If
            Next
        End If

        For i = 0 To findKamokuZandakaRow.Length - 1
            If shisanhyoInputData.ChohyoKbn = 0 Then
                ' The four amounts read in each branch only decide whether an account counts as
                ' nonzero; the row itself is copied whole. Month 1 without cumulation takes
                ' KishuZandaka as opening balance.
                If shisanhyoInputData.OutputRuiseki = 0 AndAlso tsukisu = 1 Then
                    kishuZandaka = findKamokuZandakaRow(i).KishuZandaka
                    karikataHasseiGaku = GetKingakuFromKamoku(tsukisu, shisanhyoInputData.TsukisuTo, "KarikataHasseiGaku", findKamokuZandakaRow(i))
                    kashikataHasseiGaku = GetKingakuFromKamoku(tsukisu, shisanhyoInputData.TsukisuTo, "KashikataHasseiGaku", findKamokuZandakaRow(i))
                    zandaka = GetKingakuFromKamoku(tsukisu, shisanhyoInputData.TsukisuTo, "Zandaka", findKamokuZandakaRow(i))
                ElseIf shisanhyoInputData.OutputRuiseki = 0 AndAlso Not tsukisu = 1 Then
                    ' Other single months take the previous month's balance as opening, for
                    ' example Zandaka3 for month 4.
                    kishuZandaka = GetKingakuFromKamoku(tsukisu - 1, shisanhyoInputData.TsukisuTo, "Zandaka", findKamokuZandakaRow(i))
                    karikataHasseiGaku = GetKingakuFromKamoku(tsukisu, shisanhyoInputData.TsukisuTo, "KarikataHasseiGaku", findKamokuZandakaRow(i))
                    kashikataHasseiGaku = GetKingakuFromKamoku(tsukisu, shisanhyoInputData.TsukisuTo, "KashikataHasseiGaku", findKamokuZandakaRow(i))
                    zandaka = GetKingakuFromKamoku(tsukisu, shisanhyoInputData.TsukisuTo, "Zandaka", findKamokuZandakaRow(i))
                ElseIf shisanhyoInputData.OutputRuiseki = 1 AndAlso shisanhyoInputData.TsukisuFrom = 1 Then
                    kishuZandaka = findKamokuZandakaRow(i).KishuZandaka
                    karikataHasseiGaku = Decimal.Zero
                    kashikataHasseiGaku = Decimal.Zero
                    For j As Integer = shisanhyoInputData.TsukisuFrom To shisanhyoInputData.TsukisuTo
                        ' Cumulative mode passes the loop month as the second argument, so for
                        ' months 4 to 6 it adds the columns for months 4, 5 and 6; the closing
                        ' balance is that of TsukisuTo.
                        karikataHasseiGaku = karikataHasseiGaku + GetKingakuFromKamoku(shisanhyoInputData.TsukisuFrom, j, "KarikataHasseiGaku", findKamokuZandakaRow(i))
                        kashikataHasseiGaku = kashikataHasseiGaku + GetKingakuFromKamoku(shisanhyoInputData.TsukisuFrom, j, "KashikataHasseiGaku", findKamokuZandakaRow(i))
                    Next
                    zandaka = GetKingakuFromKamoku(shisanhyoInputData.TsukisuFrom, shisanhyoInputData.TsukisuTo, "Zandaka", findKamokuZandakaRow(i))
                ElseIf shisanhyoInputData.OutputRuiseki = 1 AndAlso Not shisanhyoInputData.TsukisuFrom = 1 Then
                    ' Cumulative ranges not starting at month 1 read Zandaka of the month before
                    ' TsukisuFrom as opening balance.
                    kishuZandaka = GetKingakuFromKamoku(shisanhyoInputData.TsukisuFrom, shisanhyoInputData.TsukisuFrom - 1, "Zandaka", findKamokuZandakaRow(i))
                    karikataHasseiGaku = Decimal.Zero
                    kashikataHasseiGaku = Decimal.Zero
                    For j As Integer = shisanhyoInputData.TsukisuFrom To shisanhyoInputData.TsukisuTo
                        karikataHasseiGaku = karikataHasseiGaku + GetKingakuFromKamoku(shisanhyoInputData.TsukisuFrom, j, "KarikataHasseiGaku", findKamokuZandakaRow(i))
                        kashikataHasseiGaku = kashikataHasseiGaku + GetKingakuFromKamoku(shisanhyoInputData.TsukisuFrom, j, "KashikataHasseiGaku", findKamokuZandakaRow(i))
                    Next
                    zandaka = GetKingakuFromKamoku(shisanhyoInputData.TsukisuFrom, shisanhyoInputData.TsukisuTo, "Zandaka", findKamokuZandakaRow(i))
                End If


                If kishuZandaka = 0 AndAlso karikataHasseiGaku = 0 AndAlso kashikataHasseiGaku = 0 AndAlso zandaka = 0 Then
                    ' Among all-zero accounts only the one with the smallest code is remembered,
                    ' and only while no nonzero account has appeared; it is not added to the table
                    ' here.
                    If plusKamokuCnt = 0 AndAlso (kamokuCode.Equals(String.Empty) OrElse String.Compare(findKamokuZandakaRow(i).KamokuCodeChar, kamokuCode) < 0) Then
                        'データがない場合は、科目コードが最小のものを使用
                        kamokuZandkaDataRow = retkamokuZandakaData.C_ZaiKamokuZandaka.NewC_ZaiKamokuZandakaRow()
                        kamokuCode = findKamokuZandakaRow(i).KamokuCodeChar
                        kamokuZandkaDataRow = CopyKamokuZandakaData(kamokuZandkaDataRow, findKamokuZandakaRow(i))
                    End If
                Else
                    ' Every nonzero account is copied into the result table, so with one nonzero
                    ' account the table holds exactly that row.
                    kamokuZandkaDataRow = retkamokuZandakaData.C_ZaiKamokuZandaka.NewC_ZaiKamokuZandakaRow()
                    kamokuZandkaDataRow = CopyKamokuZandakaData(kamokuZandkaDataRow, findKamokuZandakaRow(i))
                    retkamokuZandakaData.C_ZaiKamokuZandaka.AddC_ZaiKamokuZandakaRow(kamokuZandkaDataRow)
                    ' String.Compare orders codes as text: with nonzero codes "0300" then "0150",
                    ' the index moves to the row with "0150".
                    If plusKamokuCnt = 0 OrElse String.Compare(findKamokuZandakaRow(i).KamokuCodeChar, kamokuCode) < 0 Then
                        '科目コードが最小のものを使用
                        kamokuCode = findKamokuZandakaRow(i).KamokuCodeChar
                        ' kamokuNaibuID holds the array index of the chosen row, which the
                        ' aggregation below uses to copy identity fields.
                        kamokuNaibuID = i
                    End If
                    plusKamokuCnt = plusKamokuCnt + 1
                End If
            ElseIf shisanhyoInputData.ChohyoKbn = 1 Then
                ' For ChohyoKbn 1 only the balance decides whether an account counts as nonzero;
                ' both branches read the same balance.
                If shisanhyoInputData.OutputRuiseki = 0 Then
                    zandaka = GetKingakuFromKamoku(tsukisu, shisanhyoInputData.TsukisuTo, "Zandaka", findKamokuZandakaRow(i))
                ElseIf shisanhyoInputData.OutputRuiseki = 1 Then
                    zandaka = GetKingakuFromKamoku(tsukisu, shisanhyoInputData.TsukisuTo, "Zandaka", findKamokuZandakaRow(i))
                End If

                If zandaka = 0 Then
                    If plusKamokuCnt = 0 AndAlso (kamokuCode.Equals(String.Empty) OrElse String.Compare(findKamokuZandakaRow(i).KamokuCodeChar, kamokuCode) < 0) Then
                        'データがない場合は、科目コードが最小のものを使用
                        kamokuZandkaDataRow = retkamokuZandakaData.C_ZaiKamokuZandaka.NewC_ZaiKamokuZandakaRow()
                        kamokuCode = findKamokuZandakaRow(i).KamokuCodeChar
                        kamokuZandkaDataRow = CopyKamokuZandakaData(kamokuZandkaDataRow, findKamokuZandakaRow(i))
                    End If
                Else
                    kamokuZandkaDataRow = retkamokuZandakaData.C_ZaiKamokuZandaka.NewC_ZaiKamokuZandakaRow()
                    kamokuZandkaDataRow = CopyKamokuZandakaData(kamokuZandkaDataRow, findKamokuZandakaRow(i))
                    retkamokuZandakaData.C_ZaiKamokuZandaka.AddC_ZaiKamokuZandakaRow(kamokuZandkaDataRow)
                    If plusKamokuCnt = 0 OrElse String.Compare(findKamokuZandakaRow(i).KamokuCodeChar, kamokuCode) < 0 Then
                        '科目コードが最小のものを使用
                        kamokuCode = findKamokuZandakaRow(i).KamokuCodeChar
                        kamokuNaibuID = i
                    End If
                    plusKamokuCnt = plusKamokuCnt + 1
                End If
            End If
        Next

        ' All accounts were zero: the smallest-code zero row is added only when the style shows
        ' zero-balance accounts; otherwise the empty table makes the caller drop the line.
        If plusKamokuCnt = 0 Then
            '残高ゼロ科目を使用する.
            If outputStyleRow.ShisanhyoZandakaNashiKamokuKbn Then
                If kamokuZandkaDataRow IsNot Nothing Then
                    retkamokuZandakaData.C_ZaiKamokuZandaka.AddC_ZaiKamokuZandakaRow(kamokuZandkaDataRow)
                    findChohyoOrderExDataRow = CType(chohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format("GyoRenban = {0} AND InyoKamokuNaibuID = {1}", gyoRenban.ToString, kamokuZandkaDataRow.KamokuNaibuID.ToString), "KamokuCodeChar ASC"), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())
                    chohyoOrderExRowC = findChohyoOrderExDataRow(0)
                End If
            End If
        ElseIf plusKamokuCnt = 1 Then
            '1科目だけの場合
            findChohyoOrderExDataRow = CType(chohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format("GyoRenban = {0} AND InyoKamokuNaibuID = {1}", gyoRenban.ToString, kamokuZandkaDataRow.KamokuNaibuID.ToString), "KamokuCodeChar ASC"), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())
            ' The current print-order row becomes the one citing the single nonzero account within
            ' this GyoRenban.
            chohyoOrderExRowC = findChohyoOrderExDataRow(0)
        ElseIf 1 < plusKamokuCnt AndAlso 1 < findKamokuZandakaRow.Length Then
            '複数の場合
            Dim editKamokuZandakaData As CZaiKamokuZandakaData
            Dim editKamokuZandakaDataRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
            Dim j As Integer
            Dim isMinus As Integer

            editKamokuZandakaData = New CZaiKamokuZandakaData
            ' All balance rows of the group are summed into one new row, including zero-balance
            ' ones, and the result replaces the individual rows.
            editKamokuZandakaDataRow = editKamokuZandakaData.C_ZaiKamokuZandaka.NewC_ZaiKamokuZandakaRow

            For i = 0 To findKamokuZandakaRow.Length - 1

                findChohyoOrderExDataRow = CType(chohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format("GyoRenban = {0} AND InyoKamokuNaibuID = {1}", gyoRenban.ToString, findKamokuZandakaRow(i).KamokuNaibuID.ToString), "KamokuCodeChar ASC"), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())
                chohyoOrderExRowC = findChohyoOrderExDataRow(0)

                '集計科目の金額を設定
                isMinus = 1
                ' An account whose print-order row has KamokuTotalSeifuKbn "M" is subtracted from
                ' the balance columns; debit and credit amounts are always added.
                If chohyoOrderExRowC.KamokuTotalSeifuKbn.Equals("M") Then
                    isMinus = -1
                End If
                '期首残高
                editKamokuZandakaDataRow.KishuZandaka = editKamokuZandakaDataRow.KishuZandaka + findKamokuZandakaRow(i).KishuZandaka
                ' Months 1 to 13 are summed in both column sets. Example: balances 500 and 200,
                ' the second marked "M", give a combined Zandaka of 500 - 200 = 300.
                For j = 1 To 13
                    '借方発生額（決算なし）
                    editKamokuZandakaDataRow.Item("KarikataHasseiGaku" & j.ToString & "KessanNashi") _
                        = NullReplace.NDec(editKamokuZandakaDataRow.Item("KarikataHasseiGaku" & j.ToString & "KessanNashi")) + NullReplace.NDec(findKamokuZandakaRow(i).Item("KarikataHasseiGaku" & j.ToString & "KessanNashi"))
                    '貸方発生額（決算なし）
                    editKamokuZandakaDataRow.Item("KashikataHasseiGaku" & j.ToString & "KessanNashi") _
                        = NullReplace.NDec(editKamokuZandakaDataRow.Item("KashikataHasseiGaku" & j.ToString & "KessanNashi")) + NullReplace.NDec(findKamokuZandakaRow(i).Item("KashikataHasseiGaku" & j.ToString & "KessanNashi"))
                    '発生額（決算なし）
                    editKamokuZandakaDataRow.Item("HasseiGaku" & j.ToString & "KessanNashi") _
                        = NullReplace.NDec(editKamokuZandakaDataRow.Item("HasseiGaku" & j.ToString & "KessanNashi")) + NullReplace.NDec(findKamokuZandakaRow(i).Item("HasseiGaku" & j.ToString & "KessanNashi"))
                    '残高（決算なし）
                    editKamokuZandakaDataRow.Item("Zandaka" & j.ToString & "KessanNashi") _
                        = NullReplace.NDec(editKamokuZandakaDataRow.Item("Zandaka" & j.ToString & "KessanNashi")) + NullReplace.NDec(findKamokuZandakaRow(i).Item("Zandaka" & j.ToString & "KessanNashi")) * isMinus
                    '借方発生額（決算込）
                    editKamokuZandakaDataRow.Item("KarikataHasseiGaku" & j.ToString()) _
                    = NullReplace.NDec(editKamokuZandakaDataRow.Item("KarikataHasseiGaku" & j.ToString)) + NullReplace.NDec(findKamokuZandakaRow(i).Item("KarikataHasseiGaku" & j.ToString))
                    '貸方発生額（決算込）
                    editKamokuZandakaDataRow.Item("KashikataHasseiGaku" & j.ToString()) _
                    = NullReplace.NDec(editKamokuZandakaDataRow.Item("KashikataHasseiGaku" & j.ToString)) + NullReplace.NDec(findKamokuZandakaRow(i).Item("KashikataHasseiGaku" & j.ToString))
                    '発生額（決算込）
                    editKamokuZandakaDataRow.Item("HasseiGaku" & j.ToString()) _
                    = NullReplace.NDec(editKamokuZandakaDataRow.Item("HasseiGaku" & j.ToString)) + NullReplace.NDec(findKamokuZandakaRow(i).Item("HasseiGaku" & j.ToString))
                    '残高（決算込）
                    editKamokuZandakaDataRow.Item("Zandaka" & j.ToString()) _
                    = NullReplace.NDec(editKamokuZandakaDataRow.Item("Zandaka" & j.ToString)) + NullReplace.NDec(findKamokuZandakaRow(i).Item("Zandaka" & j.ToString)) * isMinus

                Next
            Next

            If chohyoOrderExRowC.GyoKbn.Equals("0") Then
                If chohyoOrderExRowC.CodeOutputKbn.Equals("0") Then
                    ' -9999 marks an aggregated account line whose code is not to be printed;
                    ' MakeMeisaiData turns it into "****" and clears the cited account ID.
                    editKamokuZandakaDataRow.KamokuCode = -9999
                Else
                    editKamokuZandakaDataRow.KamokuCode = findKamokuZandakaRow(kamokuNaibuID).KamokuCode
                End If
            Else
                editKamokuZandakaDataRow.KamokuCode = findKamokuZandakaRow(kamokuNaibuID).KamokuCode
            End If
            ' Identity fields come from the smallest-code nonzero account, so the aggregated line
            ' carries that account's names and classification.
            editKamokuZandakaDataRow.KamokuNaibuID = findKamokuZandakaRow(kamokuNaibuID).KamokuNaibuID
            editKamokuZandakaDataRow.HojoNaibuID = findKamokuZandakaRow(kamokuNaibuID).HojoNaibuID
            editKamokuZandakaDataRow.HojoCode = findKamokuZandakaRow(kamokuNaibuID).HojoCode
            editKamokuZandakaDataRow.KamokuHyojiName = findKamokuZandakaRow(kamokuNaibuID).KamokuHyojiName
            editKamokuZandakaDataRow.HojoHyojiName = findKamokuZandakaRow(kamokuNaibuID).HojoHyojiName
            editKamokuZandakaDataRow.YosoKbn = findKamokuZandakaRow(kamokuNaibuID).YosoKbn
            editKamokuZandakaDataRow.KariKashiKbn = findKamokuZandakaRow(kamokuNaibuID).KariKashiKbn
            editKamokuZandakaDataRow.BSPLKbn = findKamokuZandakaRow(kamokuNaibuID).BSPLKbn
            ' The current print-order row is switched to the one citing the representative
            ' account, so names, brackets and signs in MakeMeisaiData come from it.
            findChohyoOrderExDataRow = CType(chohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format("GyoRenban = {0} AND InyoKamokuNaibuID = {1}", gyoRenban.ToString, findKamokuZandakaRow(kamokuNaibuID).KamokuNaibuID.ToString), "KamokuCodeChar ASC"), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())
            chohyoOrderExRowC = findChohyoOrderExDataRow(0)
            editKamokuZandakaData.C_ZaiKamokuZandaka.AddC_ZaiKamokuZandakaRow(editKamokuZandakaDataRow)

            Return editKamokuZandakaData
        End If

        Return retkamokuZandakaData
    End Function

    '科目残高テーブルの行データを複写
    '補助処理
    'param targetRow 転記先行
    'param sourceRow 転記元行
    Private Function CopyKamokuZandakaData(ByVal targetRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, ByVal sourceRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow) As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
        ' ItemArray copies every column value into a row of another table, because one DataRow
        ' cannot belong to two tables.
        targetRow.ItemArray = sourceRow.ItemArray

        Return targetRow
    End Function


    '試算表テーブル作成処理

    '試算表テーブルデータの各項目を設定
    '補助処理
    'param tsukisu 処理月数
    'param koseihiDenominatorS 構成比分母値（試算）
    'param koseihiDenominatorJ 構成比分母値（純売上）
    'param shisanhyoHakushiA4MeisaiRow 設定対象の行
    'return 設定された試算表明細の行
    Private Function MakeMeisaiData(ByVal tsukisu As Integer,
                                    ByVal koseihiDenominatorS As Decimal,
                                    ByVal koseihiDenominatorJ As Decimal,
                                    ByVal shisanhyoHakushiA4MeisaiRow As CZaiShisanhyoHakushiA4MeisaiData.C_ZaiShisanhyoHakushiA4MeisaiRow) As CZaiShisanhyoHakushiA4MeisaiData.C_ZaiShisanhyoHakushiA4MeisaiRow
        Dim reportKamokuName As String
        Dim sokei As Decimal
        Dim kaishiTsukisu As Integer, shuryoTsukisu As Integer '集計開始月数、集計終了月数
        ' Non-cumulative pages cover a single month; cumulative pages run from the page month to
        ' TsukisuTo.
        If shisanhyoInputData.OutputRuiseki = 0 Then
            kaishiTsukisu = tsukisu
            shuryoTsukisu = tsukisu
        ElseIf shisanhyoInputData.OutputRuiseki = 1 Then
            kaishiTsukisu = tsukisu
            shuryoTsukisu = shisanhyoInputData.TsukisuTo
        End If


        '科目名称には「試算表科目名称」を設定（名称区分により変更するケースあり）
        If chohyoOrderExRowC.GyoKbn.Equals("0") Then

            '仕訳行の場合
            '参照先科目内部ID,内部ID,科目コードの設定()
            shisanhyoHakushiA4MeisaiRow.HyoKbn = chohyoOrderExRowC.HyoKbn                       '表区分
            shisanhyoHakushiA4MeisaiRow.GyoRenban = chohyoOrderExRowC.GyoRenban                 '行連番
            shisanhyoHakushiA4MeisaiRow.GyoKbn = chohyoOrderExRowC.GyoKbn                       '行区分
            ' KasenKbn is stored as text in the print order and parsed to an integer here;
            ' AmikakeKbn reuses the same value.
            shisanhyoHakushiA4MeisaiRow.KasenKbn = Integer.Parse(chohyoOrderExRowC.KasenKbn)      '下線区分
            shisanhyoHakushiA4MeisaiRow.AmikakeKbn = shisanhyoHakushiA4MeisaiRow.KasenKbn      '網掛区分
            shisanhyoHakushiA4MeisaiRow.InyoKamokuNaibuID = chohyoOrderExRowC.InyoKamokuNaibuID '引用科目内部ID
            ' NameKakkoKbn values 0 to 3 select no brackets or one of three bracket pairs; any
            ' other value leaves both bracket fields unset.
            If chohyoOrderExRowC.NameKakkoKbn.Equals("0") Then
                '科目名称カッコ区分＝なしの場合
                shisanhyoHakushiA4MeisaiRow.MeishoKakkoHidari = ""                    '左側カッコ
                shisanhyoHakushiA4MeisaiRow.MeishoKakkoMigi = ""                     '右側カッコ
            ElseIf chohyoOrderExRowC.NameKakkoKbn.Equals("1") Then
                '科目名称カッコ区分＝隅付きカッコの場合
                shisanhyoHakushiA4MeisaiRow.MeishoKakkoHidari = "【"             '左側カッコ
                shisanhyoHakushiA4MeisaiRow.MeishoKakkoMigi = "】"              '右側カッコ
            ElseIf chohyoOrderExRowC.NameKakkoKbn.Equals("2") Then
                '科目名称カッコ区分＝亀甲カッコの場合
                shisanhyoHakushiA4MeisaiRow.MeishoKakkoHidari = "〔"            '左側カッコ
                shisanhyoHakushiA4MeisaiRow.MeishoKakkoMigi = "〕"             '右側カッコ
            ElseIf chohyoOrderExRowC.NameKakkoKbn.Equals("3") Then
                '科目名称カッコ区分＝丸カッコの場合
                shisanhyoHakushiA4MeisaiRow.MeishoKakkoHidari = "（"               '左側カッコ
                shisanhyoHakushiA4MeisaiRow.MeishoKakkoMigi = "）"              '右側カッコ
            End If

            shisanhyoHakushiA4MeisaiRow.InyoKamokuNaibuID = chohyoOrderExRowC.InyoKamokuNaibuID '内部ID
            shisanhyoHakushiA4MeisaiRow.KamokuCode = chohyoOrderExRowC.KamokuCode.ToString() '科目コード

            '初期化
            shisanhyoHakushiA4MeisaiRow.ZengetsuZandaka = 0     '前月残高
            shisanhyoHakushiA4MeisaiRow.KarikataHasseiGaku = 0  '借方発生額
            shisanhyoHakushiA4MeisaiRow.KashikataHasseiGaku = 0 '貸方発生額
            shisanhyoHakushiA4MeisaiRow.TogetsuZandaka = 0      '当月残高
            shisanhyoHakushiA4MeisaiRow.Koseihi = 0             '構成比

            '計算書区分により金額設定先を振り分ける
            If Not kamokuZandakaDataRow Is Nothing AndAlso 0 < kamokuZandakaDataRow.Length Then
                'データが存在する場合

                '集計科目の場合、ダミーの科目コードを設定
                If kamokuZandakaDataRow(0).KamokuCode = -9999 Then
                    ' Aggregated lines print "****" instead of an account code and have no cited
                    ' account ID.
                    shisanhyoHakushiA4MeisaiRow.SetInyoKamokuNaibuIDNull()
                    shisanhyoHakushiA4MeisaiRow.KamokuCode = "****"
                End If

                If shisanhyoInputData.ChohyoKbn = 0 Then
                    ' Opening balance of the first month is the period-start balance.
                    If kaishiTsukisu = 1 Then
                        shisanhyoHakushiA4MeisaiRow.ZengetsuZandaka = kamokuZandakaDataRow(0).KishuZandaka
                    Else
                        ' Both arguments are kaishiTsukisu - 1, so in either mode the column read
                        ' is the previous month's balance, for example Zandaka3 when the page
                        ' starts at month 4.
                        shisanhyoHakushiA4MeisaiRow.ZengetsuZandaka = GetKingakuFromKamoku(kaishiTsukisu - 1, kaishiTsukisu - 1, "Zandaka", kamokuZandakaDataRow(0))
                    End If
                    ' Aggregated "****" lines skip the KamokuTotalSeifuKbn flip because
                    ' SetKamokuZandakaData already applied that sign per account to the balance
                    ' columns.
                    If Not shisanhyoHakushiA4MeisaiRow.KamokuCode = "****" AndAlso chohyoOrderExRowC.KamokuTotalSeifuKbn.Equals("M") Then
                        shisanhyoHakushiA4MeisaiRow.ZengetsuZandaka = shisanhyoHakushiA4MeisaiRow.ZengetsuZandaka * -1
                    End If
                    ' Each "M" flag negates once, so a row with both flags set to "M" keeps its
                    ' original sign.
                    If chohyoOrderExRowC.SeifuKbn.Equals("M") Then
                        shisanhyoHakushiA4MeisaiRow.ZengetsuZandaka = shisanhyoHakushiA4MeisaiRow.ZengetsuZandaka * -1
                    End If

                    '発生額表現区分が「2」の場合
                    If chohyoOrderExRowC.HasseiHyogenKbn.Equals("2") Then
                        ' HasseiHyogenKbn "2" shows the net on the opposite side: debit 100 and
                        ' credit 30 give a debit column of max(0, 30 - 100) = 0 and a credit
                        ' column of 100 - 30 = 70.
                        sokei = 0
                        For k0 As Integer = kaishiTsukisu To shuryoTsukisu
                            sokei += GetKingakuFromKamoku(kaishiTsukisu, k0, "KashikataHasseiGaku", kamokuZandakaDataRow(0)) _
                            - GetKingakuFromKamoku(kaishiTsukisu, k0, "KarikataHasseiGaku", kamokuZandakaDataRow(0))    '借方発生額
                        Next
                        shisanhyoHakushiA4MeisaiRow.KarikataHasseiGaku = sokei
                        If shisanhyoHakushiA4MeisaiRow.KarikataHasseiGaku < 0 Then
                            shisanhyoHakushiA4MeisaiRow.KarikataHasseiGaku = 0
                        End If

                        sokei = 0
                        For k1 As Integer = kaishiTsukisu To shuryoTsukisu
                            sokei += GetKingakuFromKamoku(kaishiTsukisu, k1, "KarikataHasseiGaku", kamokuZandakaDataRow(0)) _
                            - GetKingakuFromKamoku(kaishiTsukisu, k1, "KashikataHasseiGaku", kamokuZandakaDataRow(0))    '貸方発生額
                        Next
                        shisanhyoHakushiA4MeisaiRow.KashikataHasseiGaku = sokei
                        If shisanhyoHakushiA4MeisaiRow.KashikataHasseiGaku < 0 Then
                            shisanhyoHakushiA4MeisaiRow.KashikataHasseiGaku = 0
                        End If

                        '借方・貸方の発生額をそのまま表示する場合
                    ElseIf (chohyoOrderExRowC.HasseiHyogenKbn.Equals("0") AndAlso Me.outputStyleRow.ShisanhyoSonekiKariKashiKbn.Equals("1")) _
                      OrElse (chohyoOrderExRowC.HasseiHyogenKbn.Equals("1")) Then

                        ' Kind "1", or kind "0" with the style set to "1", prints the gross debit
                        ' and credit sums unchanged. For any kind other than 0 to 3 both stay 0.
                        sokei = 0
                        For k2 As Integer = kaishiTsukisu To shuryoTsukisu
                            sokei += GetKingakuFromKamoku(kaishiTsukisu, k2, "KarikataHasseiGaku", kamokuZandakaDataRow(0))
                        Next
                        shisanhyoHakushiA4MeisaiRow.KarikataHasseiGaku = sokei

                        sokei = 0
                        For k3 As Integer = kaishiTsukisu To shuryoTsukisu
                            sokei += GetKingakuFromKamoku(kaishiTsukisu, k3, "KashikataHasseiGaku", kamokuZandakaDataRow(0))
                        Next
                        shisanhyoHakushiA4MeisaiRow.KashikataHasseiGaku = sokei

                        '借方・貸方の発生額を相殺して表示する場合
                    ElseIf (chohyoOrderExRowC.HasseiHyogenKbn.Equals("0") AndAlso Me.outputStyleRow.ShisanhyoSonekiKariKashiKbn.Equals("0")) _
                      OrElse (chohyoOrderExRowC.HasseiHyogenKbn.Equals("3")) Then

                        ' Kind "3", or kind "0" with the style set to "0", nets on the same side:
                        ' debit 100 and credit 30 give 70 in the debit column and 0 in the credit
                        ' column.
                        sokei = 0
                        For k4 As Integer = kaishiTsukisu To shuryoTsukisu
                            sokei += GetKingakuFromKamoku(kaishiTsukisu, k4, "KarikataHasseiGaku", kamokuZandakaDataRow(0)) _
                            - GetKingakuFromKamoku(kaishiTsukisu, k4, "KashikataHasseiGaku", kamokuZandakaDataRow(0))

                        Next
                        shisanhyoHakushiA4MeisaiRow.KarikataHasseiGaku = sokei
                        If shisanhyoHakushiA4MeisaiRow.KarikataHasseiGaku < 0 Then
                            shisanhyoHakushiA4MeisaiRow.KarikataHasseiGaku = 0
                        End If

                        sokei = 0
                        For k5 As Integer = kaishiTsukisu To shuryoTsukisu
                            sokei += GetKingakuFromKamoku(kaishiTsukisu, k5, "KashikataHasseiGaku", kamokuZandakaDataRow(0)) _
                            - GetKingakuFromKamoku(kaishiTsukisu, k5, "KarikataHasseiGaku", kamokuZandakaDataRow(0))

                        Next
                        shisanhyoHakushiA4MeisaiRow.KashikataHasseiGaku = sokei
                        If shisanhyoHakushiA4MeisaiRow.KashikataHasseiGaku < 0 Then
                            shisanhyoHakushiA4MeisaiRow.KashikataHasseiGaku = 0
                        End If
                    End If
                    ' In cumulative mode this reads the balance of shuryoTsukisu, that is
                    ' TsukisuTo; otherwise the page month's balance.
                    shisanhyoHakushiA4MeisaiRow.TogetsuZandaka = GetKingakuFromKamoku(kaishiTsukisu, shuryoTsukisu, "Zandaka", kamokuZandakaDataRow(0))

                    If Not shisanhyoHakushiA4MeisaiRow.KamokuCode = "****" AndAlso chohyoOrderExRowC.KamokuTotalSeifuKbn.Equals("M") Then
                        shisanhyoHakushiA4MeisaiRow.TogetsuZandaka = shisanhyoHakushiA4MeisaiRow.TogetsuZandaka * -1
                    End If
                    If chohyoOrderExRowC.SeifuKbn.Equals("M") Then
                        shisanhyoHakushiA4MeisaiRow.TogetsuZandaka = shisanhyoHakushiA4MeisaiRow.TogetsuZandaka * -1
                    End If
                    '構成比と構成比分母値（試算）
                    '構成比と構成比分母値（純売上）
                    '表区分が1または2の場合
                    If chohyoOrderExRowC.HyoKbn = 1 OrElse chohyoOrderExRowC.HyoKbn = 2 Then
                        If koseihiDenominatorS <> 0 Then
                            ' Ratio of balance to denominator in percent, rounded down to two
                            ' places: 12,345 over 100,000 gives 12.345, shown as 12.34.
                            shisanhyoHakushiA4MeisaiRow.Koseihi = Math.RoundDown(shisanhyoHakushiA4MeisaiRow.TogetsuZandaka / koseihiDenominatorS * 100, 2)
                        Else
                            shisanhyoHakushiA4MeisaiRow.Koseihi = 0
                        End If

                        '表区分が3、4、5の場合
                    ElseIf chohyoOrderExRowC.HyoKbn = 3 OrElse chohyoOrderExRowC.HyoKbn = 4 OrElse chohyoOrderExRowC.HyoKbn = 5 Then
                        If koseihiDenominatorJ <> 0 Then
                            shisanhyoHakushiA4MeisaiRow.Koseihi = Math.RoundDown(shisanhyoHakushiA4MeisaiRow.TogetsuZandaka / koseihiDenominatorJ * 100, 2)
                        Else
                            shisanhyoHakushiA4MeisaiRow.Koseihi = 0
                        End If
                    End If
                ElseIf shisanhyoInputData.ChohyoKbn = 1 Then
                    '残高
                    shisanhyoHakushiA4MeisaiRow.ZengetsuZandaka = GetKingakuFromKamoku(kaishiTsukisu, shuryoTsukisu, "Zandaka", kamokuZandakaDataRow(0))

                    If Not shisanhyoHakushiA4MeisaiRow.KamokuCode = "****" AndAlso chohyoOrderExRowC.KamokuTotalSeifuKbn.Equals("M") Then
                        shisanhyoHakushiA4MeisaiRow.ZengetsuZandaka = shisanhyoHakushiA4MeisaiRow.ZengetsuZandaka * -1
                    End If
                    If chohyoOrderExRowC.SeifuKbn.Equals("M") Then
                        shisanhyoHakushiA4MeisaiRow.ZengetsuZandaka = shisanhyoHakushiA4MeisaiRow.ZengetsuZandaka * -1
                    End If

                    ' For ChohyoKbn 1 only the balance is kept, and it sits in the ZengetsuZandaka
                    ' column; the other amounts are zero and the ratio is based on that balance.
                    shisanhyoHakushiA4MeisaiRow.KarikataHasseiGaku = 0
                    shisanhyoHakushiA4MeisaiRow.KashikataHasseiGaku = 0
                    shisanhyoHakushiA4MeisaiRow.TogetsuZandaka = 0

                    '構成比と構成比分母値（試算）
                    '構成比と構成比分母値（純売上）
                    '表区分が1または2の場合
                    If chohyoOrderExRowC.HyoKbn = 1 OrElse chohyoOrderExRowC.HyoKbn = 2 Then
                        If koseihiDenominatorS <> 0 Then
                            shisanhyoHakushiA4MeisaiRow.Koseihi = Math.RoundDown(shisanhyoHakushiA4MeisaiRow.ZengetsuZandaka / koseihiDenominatorS * 100, 2)
                        Else
                            shisanhyoHakushiA4MeisaiRow.Koseihi = 0
                        End If

                        '表区分が3、4、5の場合
                    ElseIf chohyoOrderExRowC.HyoKbn = 3 OrElse chohyoOrderExRowC.HyoKbn = 4 OrElse chohyoOrderExRowC.HyoKbn = 5 Then
                        If koseihiDenominatorJ <> 0 Then
                            shisanhyoHakushiA4MeisaiRow.Koseihi = Math.RoundDown(shisanhyoHakushiA4MeisaiRow.ZengetsuZandaka / koseihiDenominatorJ * 100, 2)
                        Else
                            shisanhyoHakushiA4MeisaiRow.Koseihi = 0
                        End If
                    End If
                End If

            End If

            '試算表科目
            If chohyoOrderExRowC.NameKbn.Equals("0") Then
                '科目表示名称の場合
                reportKamokuName = chohyoOrderExRowC.KamokuHyojiName
            ElseIf chohyoOrderExRowC.NameKbn.Equals("1") Then
                '指定表示名称の場合
                If 0 <= shisanhyoHakushiA4MeisaiRow.TogetsuZandaka Then
                    ' The name shown depends on the sign of the closing balance; for ChohyoKbn 1
                    ' the closing balance is 0, so the positive-case name is always chosen.
                    reportKamokuName = chohyoOrderExRowC.ShiteiHyojiNameP
                Else
                    reportKamokuName = chohyoOrderExRowC.ShiteiHyojiNameM
                End If
            End If

            ' Removes half-width and full-width spaces from the name before printing.
            shisanhyoHakushiA4MeisaiRow.KamokuName = Replace(Replace(reportKamokuName, " ", ""), "　", "")

        ElseIf chohyoOrderExRowC.GyoKbn.Equals("2") Then

            '合計行の場合
            shisanhyoHakushiA4MeisaiRow.HyoKbn = chohyoOrderExRowC.HyoKbn   '表区分
            shisanhyoHakushiA4MeisaiRow.GyoRenban = chohyoOrderExRowC.GyoRenban    '行連番
            shisanhyoHakushiA4MeisaiRow.GyoKbn = chohyoOrderExRowC.GyoKbn                       '行区分
            shisanhyoHakushiA4MeisaiRow.KasenKbn = Integer.Parse(chohyoOrderExRowC.KasenKbn)      '下線区分
            shisanhyoHakushiA4MeisaiRow.AmikakeKbn = shisanhyoHakushiA4MeisaiRow.KasenKbn      '網掛区分
            If chohyoOrderExRowC.NameKakkoKbn.Equals("0") Then
                '科目名称カッコ区分＝なしの場合
                shisanhyoHakushiA4MeisaiRow.MeishoKakkoHidari = ""                    '左側カッコ
                shisanhyoHakushiA4MeisaiRow.MeishoKakkoMigi = ""                     '右側カッコ
            ElseIf chohyoOrderExRowC.NameKakkoKbn.Equals("1") Then
                '科目名称カッコ区分＝隅付きカッコの場合
                shisanhyoHakushiA4MeisaiRow.MeishoKakkoHidari = "【"             '左側カッコ
                shisanhyoHakushiA4MeisaiRow.MeishoKakkoMigi = "】"              '右側カッコ
            ElseIf chohyoOrderExRowC.NameKakkoKbn.Equals("2") Then
                '科目名称カッコ区分＝亀甲カッコの場合
                shisanhyoHakushiA4MeisaiRow.MeishoKakkoHidari = "〔"            '左側カッコ
                shisanhyoHakushiA4MeisaiRow.MeishoKakkoMigi = "〕"             '右側カッコ
            ElseIf chohyoOrderExRowC.NameKakkoKbn.Equals("3") Then
                '科目名称カッコ区分＝丸カッコの場合
                shisanhyoHakushiA4MeisaiRow.MeishoKakkoHidari = "（"               '左側カッコ
                shisanhyoHakushiA4MeisaiRow.MeishoKakkoMigi = "）"              '右側カッコ
            End If

            '初期化
            shisanhyoHakushiA4MeisaiRow.ZengetsuZandaka = 0     '前月残高
            shisanhyoHakushiA4MeisaiRow.KarikataHasseiGaku = 0  '借方発生額
            shisanhyoHakushiA4MeisaiRow.KashikataHasseiGaku = 0 '貸方発生額
            shisanhyoHakushiA4MeisaiRow.TogetsuZandaka = 0      '当月残高
            shisanhyoHakushiA4MeisaiRow.Koseihi = 0             '構成比

            '計算書区分により金額設定先を振り分ける
            If Not gokeiKamokuZandakaDataRow Is Nothing AndAlso 0 < gokeiKamokuZandakaDataRow.Length Then
                If shisanhyoInputData.ChohyoKbn = 0 Then
                    If kaishiTsukisu = 1 Then
                        shisanhyoHakushiA4MeisaiRow.ZengetsuZandaka = gokeiKamokuZandakaDataRow(0).KishuZandaka
                    Else
                        shisanhyoHakushiA4MeisaiRow.ZengetsuZandaka = GetKingakuFromGokei(kaishiTsukisu - 1, kaishiTsukisu - 1, "Zandaka", gokeiKamokuZandakaDataRow(0))
                    End If

                    ' Total lines apply both sign flags without the "****" exception used for
                    ' account lines.
                    If chohyoOrderExRowC.KamokuTotalSeifuKbn.Equals("M") Then
                        shisanhyoHakushiA4MeisaiRow.ZengetsuZandaka = shisanhyoHakushiA4MeisaiRow.ZengetsuZandaka * -1
                    End If
                    If chohyoOrderExRowC.SeifuKbn.Equals("M") Then
                        shisanhyoHakushiA4MeisaiRow.ZengetsuZandaka = shisanhyoHakushiA4MeisaiRow.ZengetsuZandaka * -1
                    End If

                    '発生額表現区分が「2」の場合
                    If chohyoOrderExRowC.HasseiHyogenKbn.Equals("2") Then

                        sokei = 0
                        For k0 As Integer = kaishiTsukisu To shuryoTsukisu
                            sokei += GetKingakuFromGokei(kaishiTsukisu, k0, "KashikataHasseiGaku", gokeiKamokuZandakaDataRow(0)) _
                                   - GetKingakuFromGokei(kaishiTsukisu, k0, "KarikataHasseiGaku", gokeiKamokuZandakaDataRow(0))    '借方発生額
                        Next
                        shisanhyoHakushiA4MeisaiRow.KarikataHasseiGaku = sokei
                        If shisanhyoHakushiA4MeisaiRow.KarikataHasseiGaku < 0 Then
                            shisanhyoHakushiA4MeisaiRow.KarikataHasseiGaku = 0
                        End If

                        sokei = 0
                        For k1 As Integer = kaishiTsukisu To shuryoTsukisu
                            sokei += GetKingakuFromGokei(kaishiTsukisu, k1, "KarikataHasseiGaku", gokeiKamokuZandakaDataRow(0)) _
                                   - GetKingakuFromGokei(kaishiTsukisu, k1, "KashikataHasseiGaku", gokeiKamokuZandakaDataRow(0))    '貸方発生額
                        Next
                        shisanhyoHakushiA4MeisaiRow.KashikataHasseiGaku = sokei
                        If shisanhyoHakushiA4MeisaiRow.KashikataHasseiGaku < 0 Then
                            shisanhyoHakushiA4MeisaiRow.KashikataHasseiGaku = 0
                        End If

                        '借方・貸方の発生額をそのまま表示する場合
                    ElseIf (chohyoOrderExRowC.HasseiHyogenKbn.Equals("0") AndAlso Me.outputStyleRow.ShisanhyoSonekiKariKashiKbn.Equals("1")) _
                      OrElse (chohyoOrderExRowC.HasseiHyogenKbn.Equals("1")) Then
                        sokei = 0
                        For k2 As Integer = kaishiTsukisu To shuryoTsukisu
                            sokei += GetKingakuFromGokei(kaishiTsukisu, k2, "KarikataHasseiGaku", gokeiKamokuZandakaDataRow(0))
                        Next
                        shisanhyoHakushiA4MeisaiRow.KarikataHasseiGaku = sokei

                        sokei = 0
                        For k3 As Integer = kaishiTsukisu To shuryoTsukisu
                            sokei += GetKingakuFromGokei(kaishiTsukisu, k3, "KashikataHasseiGaku", gokeiKamokuZandakaDataRow(0))
                        Next
                        shisanhyoHakushiA4MeisaiRow.KashikataHasseiGaku = sokei

                        '借方・貸方の発生額を相殺して表示する場合
                    ElseIf (chohyoOrderExRowC.HasseiHyogenKbn.Equals("0") AndAlso Me.outputStyleRow.ShisanhyoSonekiKariKashiKbn.Equals("0")) _
                        OrElse (chohyoOrderExRowC.HasseiHyogenKbn.Equals("3")) Then

                        sokei = 0
                        For k4 As Integer = kaishiTsukisu To shuryoTsukisu
                            sokei += GetKingakuFromGokei(kaishiTsukisu, k4, "KarikataHasseiGaku", gokeiKamokuZandakaDataRow(0)) _
                                   - GetKingakuFromGokei(kaishiTsukisu, k4, "KashikataHasseiGaku", gokeiKamokuZandakaDataRow(0))
                        Next
                        shisanhyoHakushiA4MeisaiRow.KarikataHasseiGaku = sokei
                        If shisanhyoHakushiA4MeisaiRow.KarikataHasseiGaku < 0 Then
                            shisanhyoHakushiA4MeisaiRow.KarikataHasseiGaku = 0
                        End If

                        sokei = 0
                        For k5 As Integer = kaishiTsukisu To shuryoTsukisu
                            sokei += GetKingakuFromGokei(kaishiTsukisu, k5, "KashikataHasseiGaku", gokeiKamokuZandakaDataRow(0)) _
                                   - GetKingakuFromGokei(kaishiTsukisu, k5, "KarikataHasseiGaku", gokeiKamokuZandakaDataRow(0))
                        Next
                        shisanhyoHakushiA4MeisaiRow.KashikataHasseiGaku = sokei
                        If shisanhyoHakushiA4MeisaiRow.KashikataHasseiGaku < 0 Then
                            shisanhyoHakushiA4MeisaiRow.KashikataHasseiGaku = 0
                        End If
                    End If

                    ' Closing balance of the total, read the same way as for account lines: the
                    ' page month, or TsukisuTo in cumulative mode.
                    shisanhyoHakushiA4MeisaiRow.TogetsuZandaka = GetKingakuFromGokei(kaishiTsukisu, shuryoTsukisu, "Zandaka", gokeiKamokuZandakaDataRow(0))

                    If chohyoOrderExRowC.KamokuTotalSeifuKbn.Equals("M") Then
                        shisanhyoHakushiA4MeisaiRow.TogetsuZandaka = shisanhyoHakushiA4MeisaiRow.TogetsuZandaka * -1
                    End If
                    If chohyoOrderExRowC.SeifuKbn.Equals("M") Then
                        shisanhyoHakushiA4MeisaiRow.TogetsuZandaka = shisanhyoHakushiA4MeisaiRow.TogetsuZandaka * -1
                    End If

                    '構成比と構成比分母値（試算）
                    '構成比と構成比分母値（純売上）
                    '表区分が1または2の場合
                    If chohyoOrderExRowC.HyoKbn = 1 OrElse chohyoOrderExRowC.HyoKbn = 2 Then

                        If koseihiDenominatorS <> 0 Then
                            shisanhyoHakushiA4MeisaiRow.Koseihi = Math.RoundDown(shisanhyoHakushiA4MeisaiRow.TogetsuZandaka / koseihiDenominatorS * 100, 2)
                        Else
                            shisanhyoHakushiA4MeisaiRow.Koseihi = 0
                        End If

                        '表区分が3、4、5の場合
                    ElseIf chohyoOrderExRowC.HyoKbn = 3 OrElse chohyoOrderExRowC.HyoKbn = 4 OrElse chohyoOrderExRowC.HyoKbn = 5 Then

                        If koseihiDenominatorJ <> 0 Then
                            shisanhyoHakushiA4MeisaiRow.Koseihi = Math.RoundDown(shisanhyoHakushiA4MeisaiRow.TogetsuZandaka / koseihiDenominatorJ * 100, 2)
                        Else
                            shisanhyoHakushiA4MeisaiRow.Koseihi = 0
                        End If
                    End If
                ElseIf shisanhyoInputData.ChohyoKbn = 1 Then
                    '残高
                    shisanhyoHakushiA4MeisaiRow.ZengetsuZandaka = GetKingakuFromGokei(kaishiTsukisu, shuryoTsukisu, "Zandaka", gokeiKamokuZandakaDataRow(0))

                    If chohyoOrderExRowC.KamokuTotalSeifuKbn.Equals("M") Then
                        shisanhyoHakushiA4MeisaiRow.ZengetsuZandaka = shisanhyoHakushiA4MeisaiRow.ZengetsuZandaka * -1
                    End If
                    If chohyoOrderExRowC.SeifuKbn.Equals("M") Then
                        shisanhyoHakushiA4MeisaiRow.ZengetsuZandaka = shisanhyoHakushiA4MeisaiRow.ZengetsuZandaka * -1
                    End If


                    shisanhyoHakushiA4MeisaiRow.KarikataHasseiGaku = 0
                    shisanhyoHakushiA4MeisaiRow.KashikataHasseiGaku = 0
                    shisanhyoHakushiA4MeisaiRow.TogetsuZandaka = 0

                    '構成比と構成比分母値（試算）
                    '構成比と構成比分母値（純売上）
                    '表区分が1または2の場合
                    If chohyoOrderExRowC.HyoKbn = 1 OrElse chohyoOrderExRowC.HyoKbn = 2 Then
                        If koseihiDenominatorS <> 0 Then
                            shisanhyoHakushiA4MeisaiRow.Koseihi = Math.RoundDown(shisanhyoHakushiA4MeisaiRow.ZengetsuZandaka / koseihiDenominatorS * 100, 2)
                        Else
                            shisanhyoHakushiA4MeisaiRow.Koseihi = 0
                        End If

                        '表区分が3、4、5の場合
                    ElseIf chohyoOrderExRowC.HyoKbn = 3 OrElse chohyoOrderExRowC.HyoKbn = 4 OrElse chohyoOrderExRowC.HyoKbn = 5 Then
                        If koseihiDenominatorJ <> 0 Then
                            shisanhyoHakushiA4MeisaiRow.Koseihi = Math.RoundDown(shisanhyoHakushiA4MeisaiRow.ZengetsuZandaka / koseihiDenominatorJ * 100, 2)
                        Else
                            shisanhyoHakushiA4MeisaiRow.Koseihi = 0
                        End If
                    End If
                End If

            End If


            '試算表科目
            If chohyoOrderExRowC.NameKbn.Equals("0") Then
                '合計表示名称の場合
                reportKamokuName = chohyoOrderExRowC.GokeiHyojiName
            ElseIf chohyoOrderExRowC.NameKbn.Equals("1") Then
                '指定表示名称の場合
                If 0 <= shisanhyoHakushiA4MeisaiRow.TogetsuZandaka Then
                    reportKamokuName = chohyoOrderExRowC.ShiteiHyojiNameP
                Else
                    reportKamokuName = chohyoOrderExRowC.ShiteiHyojiNameM
                End If
            End If

            shisanhyoHakushiA4MeisaiRow.KamokuName = Replace(Replace(reportKamokuName, " ", ""), "　", "")
        End If

        Return shisanhyoHakushiA4MeisaiRow
    End Function

    '試算表テーブルデータの各項目を設定（補助科目）
    '補助処理
    'param tsukisu 処理月数
    'param kamokuZandakaDataRowH 科目残高テーブルの補助科目の行データ
    'param shisanhyoHakushiA4MeisaiRowH 設定対象の補助科目の行
    'param shisanhyoHakushiA4MeisaiRow 親科目の試算表明細の行
    'return 設定された補助科目の行
    Private Function MakeMeisaiHojoData(ByVal tsukisu As Integer, ByVal kamokuZandakaDataRowH As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, ByVal shisanhyoHakushiA4MeisaiRowH As CZaiShisanhyoHakushiA4MeisaiData.C_ZaiShisanhyoHakushiA4MeisaiRow, ByVal shisanhyoHakushiA4MeisaiRow As CZaiShisanhyoHakushiA4MeisaiData.C_ZaiShisanhyoHakushiA4MeisaiRow) As CZaiShisanhyoHakushiA4MeisaiData.C_ZaiShisanhyoHakushiA4MeisaiRow

        Dim kaishiTsukisu As Integer, shuryoTsukisu As Integer '集計開始月数、集計終了月数
        If shisanhyoInputData.OutputRuiseki = 0 Then
            kaishiTsukisu = tsukisu
            shuryoTsukisu = tsukisu
        ElseIf shisanhyoInputData.OutputRuiseki = 1 Then
            kaishiTsukisu = tsukisu
            shuryoTsukisu = shisanhyoInputData.TsukisuTo
        End If

        shisanhyoHakushiA4MeisaiRowH.HyoKbn = shisanhyoHakushiA4MeisaiRow.HyoKbn                    '表区分
        shisanhyoHakushiA4MeisaiRowH.GyoRenban = shisanhyoHakushiA4MeisaiRow.GyoRenban              '行連番
        ' GyoKbn "1" marks the line as a subaccount; layout fields are copied from the parent line
        ' so it prints under it.
        shisanhyoHakushiA4MeisaiRowH.GyoKbn = "1"                                                   '行区分
        shisanhyoHakushiA4MeisaiRowH.MeishoKakkoHidari = shisanhyoHakushiA4MeisaiRow.MeishoKakkoHidari  '左側カッコ
        shisanhyoHakushiA4MeisaiRowH.MeishoKakkoMigi = shisanhyoHakushiA4MeisaiRow.MeishoKakkoMigi      '右側カッコ
        shisanhyoHakushiA4MeisaiRowH.HojoName = kamokuZandakaDataRowH.HojoHyojiName                 '補助科目名称
        shisanhyoHakushiA4MeisaiRowH.KamokuCode = kamokuZandakaDataRowH.HojoCode '補助科目コード
        shisanhyoHakushiA4MeisaiRowH.Koseihi = 0                                                    '構成比
        shisanhyoHakushiA4MeisaiRowH.KasenKbn = shisanhyoHakushiA4MeisaiRow.KasenKbn                '下線区分
        shisanhyoHakushiA4MeisaiRowH.AmikakeKbn = shisanhyoHakushiA4MeisaiRow.AmikakeKbn                      '網掛区分

        '計算書区分により金額設定先を振り分ける
        If shisanhyoInputData.ChohyoKbn = 0 Then
            If kaishiTsukisu = 1 Then
                ' Opening balance follows the parent rule: period-start balance for month 1,
                ' otherwise the previous month's balance.
                shisanhyoHakushiA4MeisaiRowH.ZengetsuZandaka = kamokuZandakaDataRowH.KishuZandaka
            Else
                shisanhyoHakushiA4MeisaiRowH.ZengetsuZandaka = GetKingakuFromKamoku(kaishiTsukisu - 1, kaishiTsukisu - 1, "Zandaka", kamokuZandakaDataRowH)
            End If

            ' Signs come from the parent's current print-order row, so a subaccount is negated
            ' exactly as its parent is.
            If chohyoOrderExRowC.KamokuTotalSeifuKbn.Equals("M") Then
                shisanhyoHakushiA4MeisaiRowH.ZengetsuZandaka = shisanhyoHakushiA4MeisaiRowH.ZengetsuZandaka * -1
            End If
            If chohyoOrderExRowC.SeifuKbn.Equals("M") Then
                shisanhyoHakushiA4MeisaiRowH.ZengetsuZandaka = shisanhyoHakushiA4MeisaiRowH.ZengetsuZandaka * -1
            End If

            '対象月の発生額を加算していく
            Dim sokei As Decimal = 0
            ' Subaccounts always show gross debit and credit sums; the HasseiHyogenKbn netting
            ' used for parent lines is not applied here.
            For k0 As Integer = kaishiTsukisu To shuryoTsukisu
                sokei = sokei + GetKingakuFromKamoku(kaishiTsukisu, k0, "KarikataHasseiGaku", kamokuZandakaDataRowH)

            Next
            shisanhyoHakushiA4MeisaiRowH.KarikataHasseiGaku = sokei    '借方発生額

            sokei = 0
            For k1 As Integer = kaishiTsukisu To shuryoTsukisu
                sokei = sokei + GetKingakuFromKamoku(kaishiTsukisu, k1, "KashikataHasseiGaku", kamokuZandakaDataRowH)
            Next
            shisanhyoHakushiA4MeisaiRowH.KashikataHasseiGaku = sokei    '貸方発生額

            '当月残高
            shisanhyoHakushiA4MeisaiRowH.TogetsuZandaka = GetKingakuFromKamoku(tsukisu, Me.shisanhyoInputData.TsukisuTo, "Zandaka", kamokuZandakaDataRowH)

            ' The closing balance just read is Zandaka of the page month, or of TsukisuTo in
            ' cumulative mode, and gets the same two sign flips as the opening balance.
            If chohyoOrderExRowC.KamokuTotalSeifuKbn.Equals("M") Then
                shisanhyoHakushiA4MeisaiRowH.TogetsuZandaka = shisanhyoHakushiA4MeisaiRowH.TogetsuZandaka * -1
            End If
            If chohyoOrderExRowC.SeifuKbn.Equals("M") Then
                shisanhyoHakushiA4MeisaiRowH.TogetsuZandaka = shisanhyoHakushiA4MeisaiRowH.TogetsuZandaka * -1
            End If
        Else

            ' ChohyoKbn other than 0 keeps only the balance, placed in the ZengetsuZandaka column
            ' like parent lines.
            shisanhyoHakushiA4MeisaiRowH.ZengetsuZandaka = GetKingakuFromKamoku(tsukisu, Me.shisanhyoInputData.TsukisuTo, "Zandaka", kamokuZandakaDataRowH)

            If chohyoOrderExRowC.KamokuTotalSeifuKbn.Equals("M") Then
                shisanhyoHakushiA4MeisaiRowH.ZengetsuZandaka = shisanhyoHakushiA4MeisaiRowH.ZengetsuZandaka * -1
            End If
            If chohyoOrderExRowC.SeifuKbn.Equals("M") Then
                shisanhyoHakushiA4MeisaiRowH.ZengetsuZandaka = shisanhyoHakushiA4MeisaiRowH.ZengetsuZandaka * -1
            End If

            shisanhyoHakushiA4MeisaiRowH.KarikataHasseiGaku = 0
            shisanhyoHakushiA4MeisaiRowH.KashikataHasseiGaku = 0
            shisanhyoHakushiA4MeisaiRowH.TogetsuZandaka = 0
        End If

        Return shisanhyoHakushiA4MeisaiRowH

    End Function

    '科目残高テーブルデータに金額を加算
    '補助処理
    'param targetRow 加算先行
    'param sourceRow 加算元行
    'param seifuKbn 正負区分
    Private Function AddKensonKamokuZandakaData(ByVal targetRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, ByVal sourceRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow(), ByVal seifuKbn As String) As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
        Dim flg As Integer

        ' SeifuKbn "M" subtracts the source amounts; any other value, including an empty string,
        ' adds them.
        If seifuKbn.Equals("M") Then
            flg = -1
        Else
            flg = 1
        End If
        '加算用項目名
        For i As Integer = 0 To sourceRow.Length - 1
            ' Every source row is added field by field into the target: the period-start balance
            ' and all 13 months of both column sets.
            targetRow.KishuZandaka = targetRow.KishuZandaka + sourceRow(i).KishuZandaka * flg
            targetRow.KarikataHasseiGaku1KessanNashi = targetRow.KarikataHasseiGaku1KessanNashi + sourceRow(i).KarikataHasseiGaku1KessanNashi * flg
            targetRow.KashikataHasseiGaku1KessanNashi = targetRow.KashikataHasseiGaku1KessanNashi + sourceRow(i).KashikataHasseiGaku1KessanNashi * flg
            targetRow.HasseiGaku1KessanNashi = targetRow.HasseiGaku1KessanNashi + sourceRow(i).HasseiGaku1KessanNashi * flg
            targetRow.Zandaka1KessanNashi = targetRow.Zandaka1KessanNashi + sourceRow(i).Zandaka1KessanNashi * flg
            targetRow.KarikataHasseiGaku2KessanNashi = targetRow.KarikataHasseiGaku2KessanNashi + sourceRow(i).KarikataHasseiGaku2KessanNashi * flg
            targetRow.KashikataHasseiGaku2KessanNashi = targetRow.KashikataHasseiGaku2KessanNashi + sourceRow(i).KashikataHasseiGaku2KessanNashi * flg
            targetRow.HasseiGaku2KessanNashi = targetRow.HasseiGaku2KessanNashi + sourceRow(i).HasseiGaku2KessanNashi * flg
            targetRow.Zandaka2KessanNashi = targetRow.Zandaka2KessanNashi + sourceRow(i).Zandaka2KessanNashi * flg
            targetRow.KarikataHasseiGaku3KessanNashi = targetRow.KarikataHasseiGaku3KessanNashi + sourceRow(i).KarikataHasseiGaku3KessanNashi * flg
            targetRow.KashikataHasseiGaku3KessanNashi = targetRow.KashikataHasseiGaku3KessanNashi + sourceRow(i).KashikataHasseiGaku3KessanNashi * flg
            targetRow.HasseiGaku3KessanNashi = targetRow.HasseiGaku3KessanNashi + sourceRow(i).HasseiGaku3KessanNashi * flg
            targetRow.Zandaka3KessanNashi = targetRow.Zandaka3KessanNashi + sourceRow(i).Zandaka3KessanNashi * flg
            targetRow.KarikataHasseiGaku4KessanNashi = targetRow.KarikataHasseiGaku4KessanNashi + sourceRow(i).KarikataHasseiGaku4KessanNashi * flg
            targetRow.KashikataHasseiGaku4KessanNashi = targetRow.KashikataHasseiGaku4KessanNashi + sourceRow(i).KashikataHasseiGaku4KessanNashi * flg
            targetRow.HasseiGaku4KessanNashi = targetRow.HasseiGaku4KessanNashi + sourceRow(i).HasseiGaku4KessanNashi * flg
            targetRow.Zandaka4KessanNashi = targetRow.Zandaka4KessanNashi + sourceRow(i).Zandaka4KessanNashi * flg
            targetRow.KarikataHasseiGaku5KessanNashi = targetRow.KarikataHasseiGaku5KessanNashi + sourceRow(i).KarikataHasseiGaku5KessanNashi * flg
            targetRow.KashikataHasseiGaku5KessanNashi = targetRow.KashikataHasseiGaku5KessanNashi + sourceRow(i).KashikataHasseiGaku5KessanNashi * flg
            targetRow.HasseiGaku5KessanNashi = targetRow.HasseiGaku5KessanNashi + sourceRow(i).HasseiGaku5KessanNashi * flg
            targetRow.Zandaka5KessanNashi = targetRow.Zandaka5KessanNashi + sourceRow(i).Zandaka5KessanNashi * flg
            targetRow.KarikataHasseiGaku6KessanNashi = targetRow.KarikataHasseiGaku6KessanNashi + sourceRow(i).KarikataHasseiGaku6KessanNashi * flg
            targetRow.KashikataHasseiGaku6KessanNashi = targetRow.KashikataHasseiGaku6KessanNashi + sourceRow(i).KashikataHasseiGaku6KessanNashi * flg
            targetRow.HasseiGaku6KessanNashi = targetRow.HasseiGaku6KessanNashi + sourceRow(i).HasseiGaku6KessanNashi * flg
            targetRow.Zandaka6KessanNashi = targetRow.Zandaka6KessanNashi + sourceRow(i).Zandaka6KessanNashi * flg
            targetRow.KarikataHasseiGaku7KessanNashi = targetRow.KarikataHasseiGaku7KessanNashi + sourceRow(i).KarikataHasseiGaku7KessanNashi * flg
            targetRow.KashikataHasseiGaku7KessanNashi = targetRow.KashikataHasseiGaku7KessanNashi + sourceRow(i).KashikataHasseiGaku7KessanNashi * flg
            targetRow.HasseiGaku7KessanNashi = targetRow.HasseiGaku7KessanNashi + sourceRow(i).HasseiGaku7KessanNashi * flg
            targetRow.Zandaka7KessanNashi = targetRow.Zandaka7KessanNashi + sourceRow(i).Zandaka7KessanNashi * flg
            targetRow.KarikataHasseiGaku8KessanNashi = targetRow.KarikataHasseiGaku8KessanNashi + sourceRow(i).KarikataHasseiGaku8KessanNashi * flg
            targetRow.KashikataHasseiGaku8KessanNashi = targetRow.KashikataHasseiGaku8KessanNashi + sourceRow(i).KashikataHasseiGaku8KessanNashi * flg
            targetRow.HasseiGaku8KessanNashi = targetRow.HasseiGaku8KessanNashi + sourceRow(i).HasseiGaku8KessanNashi * flg
            targetRow.Zandaka8KessanNashi = targetRow.Zandaka8KessanNashi + sourceRow(i).Zandaka8KessanNashi * flg
            targetRow.KarikataHasseiGaku9KessanNashi = targetRow.KarikataHasseiGaku9KessanNashi + sourceRow(i).KarikataHasseiGaku9KessanNashi * flg
            targetRow.KashikataHasseiGaku9KessanNashi = targetRow.KashikataHasseiGaku9KessanNashi + sourceRow(i).KashikataHasseiGaku9KessanNashi * flg
            targetRow.HasseiGaku9KessanNashi = targetRow.HasseiGaku9KessanNashi + sourceRow(i).HasseiGaku9KessanNashi * flg
            targetRow.Zandaka9KessanNashi = targetRow.Zandaka9KessanNashi + sourceRow(i).Zandaka9KessanNashi * flg
            targetRow.KarikataHasseiGaku10KessanNashi = targetRow.KarikataHasseiGaku10KessanNashi + sourceRow(i).KarikataHasseiGaku10KessanNashi * flg
            targetRow.KashikataHasseiGaku10KessanNashi = targetRow.KashikataHasseiGaku10KessanNashi + sourceRow(i).KashikataHasseiGaku10KessanNashi * flg
            targetRow.HasseiGaku10KessanNashi = targetRow.HasseiGaku10KessanNashi + sourceRow(i).HasseiGaku10KessanNashi * flg
            targetRow.Zandaka10KessanNashi = targetRow.Zandaka10KessanNashi + sourceRow(i).Zandaka10KessanNashi * flg
            targetRow.KarikataHasseiGaku11KessanNashi = targetRow.KarikataHasseiGaku11KessanNashi + sourceRow(i).KarikataHasseiGaku11KessanNashi * flg
            targetRow.KashikataHasseiGaku11KessanNashi = targetRow.KashikataHasseiGaku11KessanNashi + sourceRow(i).KashikataHasseiGaku11KessanNashi * flg
            targetRow.HasseiGaku11KessanNashi = targetRow.HasseiGaku11KessanNashi + sourceRow(i).HasseiGaku11KessanNashi * flg
            targetRow.Zandaka11KessanNashi = targetRow.Zandaka11KessanNashi + sourceRow(i).Zandaka11KessanNashi * flg
            targetRow.KarikataHasseiGaku12KessanNashi = targetRow.KarikataHasseiGaku12KessanNashi + sourceRow(i).KarikataHasseiGaku12KessanNashi * flg
            targetRow.KashikataHasseiGaku12KessanNashi = targetRow.KashikataHasseiGaku12KessanNashi + sourceRow(i).KashikataHasseiGaku12KessanNashi * flg
            targetRow.HasseiGaku12KessanNashi = targetRow.HasseiGaku12KessanNashi + sourceRow(i).HasseiGaku12KessanNashi * flg
            targetRow.Zandaka12KessanNashi = targetRow.Zandaka12KessanNashi + sourceRow(i).Zandaka12KessanNashi * flg
            targetRow.KarikataHasseiGaku13KessanNashi = targetRow.KarikataHasseiGaku13KessanNashi + sourceRow(i).KarikataHasseiGaku13KessanNashi * flg
            targetRow.KashikataHasseiGaku13KessanNashi = targetRow.KashikataHasseiGaku13KessanNashi + sourceRow(i).KashikataHasseiGaku13KessanNashi * flg
            targetRow.HasseiGaku13KessanNashi = targetRow.HasseiGaku13KessanNashi + sourceRow(i).HasseiGaku13KessanNashi * flg
            targetRow.Zandaka13KessanNashi = targetRow.Zandaka13KessanNashi + sourceRow(i).Zandaka13KessanNashi * flg

            targetRow.KarikataHasseiGaku1 = targetRow.KarikataHasseiGaku1 + sourceRow(i).KarikataHasseiGaku1 * flg
            targetRow.KashikataHasseiGaku1 = targetRow.KashikataHasseiGaku1 + sourceRow(i).KashikataHasseiGaku1 * flg
            targetRow.HasseiGaku1 = targetRow.HasseiGaku1 + sourceRow(i).HasseiGaku1 * flg
            targetRow.Zandaka1 = targetRow.Zandaka1 + sourceRow(i).Zandaka1 * flg
            targetRow.KarikataHasseiGaku2 = targetRow.KarikataHasseiGaku2 + sourceRow(i).KarikataHasseiGaku2 * flg
            targetRow.KashikataHasseiGaku2 = targetRow.KashikataHasseiGaku2 + sourceRow(i).KashikataHasseiGaku2 * flg
            targetRow.HasseiGaku2 = targetRow.HasseiGaku2 + sourceRow(i).HasseiGaku2 * flg
            targetRow.Zandaka2 = targetRow.Zandaka2 + sourceRow(i).Zandaka2 * flg
            targetRow.KarikataHasseiGaku3 = targetRow.KarikataHasseiGaku3 + sourceRow(i).KarikataHasseiGaku3 * flg
            targetRow.KashikataHasseiGaku3 = targetRow.KashikataHasseiGaku3 + sourceRow(i).KashikataHasseiGaku3 * flg
            targetRow.HasseiGaku3 = targetRow.HasseiGaku3 + sourceRow(i).HasseiGaku3 * flg
            targetRow.Zandaka3 = targetRow.Zandaka3 + sourceRow(i).Zandaka3 * flg
            targetRow.KarikataHasseiGaku4 = targetRow.KarikataHasseiGaku4 + sourceRow(i).KarikataHasseiGaku4 * flg
            targetRow.KashikataHasseiGaku4 = targetRow.KashikataHasseiGaku4 + sourceRow(i).KashikataHasseiGaku4 * flg
            targetRow.HasseiGaku4 = targetRow.HasseiGaku4 + sourceRow(i).HasseiGaku4 * flg
            targetRow.Zandaka4 = targetRow.Zandaka4 + sourceRow(i).Zandaka4 * flg
            targetRow.KarikataHasseiGaku5 = targetRow.KarikataHasseiGaku5 + sourceRow(i).KarikataHasseiGaku5 * flg
            targetRow.KashikataHasseiGaku5 = targetRow.KashikataHasseiGaku5 + sourceRow(i).KashikataHasseiGaku5 * flg
            targetRow.HasseiGaku5 = targetRow.HasseiGaku5 + sourceRow(i).HasseiGaku5 * flg
            targetRow.Zandaka5 = targetRow.Zandaka5 + sourceRow(i).Zandaka5 * flg
            targetRow.KarikataHasseiGaku6 = targetRow.KarikataHasseiGaku6 + sourceRow(i).KarikataHasseiGaku6 * flg
            targetRow.KashikataHasseiGaku6 = targetRow.KashikataHasseiGaku6 + sourceRow(i).KashikataHasseiGaku6 * flg
            targetRow.HasseiGaku6 = targetRow.HasseiGaku6 + sourceRow(i).HasseiGaku6 * flg
            targetRow.Zandaka6 = targetRow.Zandaka6 + sourceRow(i).Zandaka6 * flg
            targetRow.KarikataHasseiGaku7 = targetRow.KarikataHasseiGaku7 + sourceRow(i).KarikataHasseiGaku7 * flg
            targetRow.KashikataHasseiGaku7 = targetRow.KashikataHasseiGaku7 + sourceRow(i).KashikataHasseiGaku7 * flg
            targetRow.HasseiGaku7 = targetRow.HasseiGaku7 + sourceRow(i).HasseiGaku7 * flg
            targetRow.Zandaka7 = targetRow.Zandaka7 + sourceRow(i).Zandaka7 * flg
            targetRow.KarikataHasseiGaku8 = targetRow.KarikataHasseiGaku8 + sourceRow(i).KarikataHasseiGaku8 * flg
            targetRow.KashikataHasseiGaku8 = targetRow.KashikataHasseiGaku8 + sourceRow(i).KashikataHasseiGaku8 * flg
            targetRow.HasseiGaku8 = targetRow.HasseiGaku8 + sourceRow(i).HasseiGaku8 * flg
            targetRow.Zandaka8 = targetRow.Zandaka8 + sourceRow(i).Zandaka8 * flg
            targetRow.KarikataHasseiGaku9 = targetRow.KarikataHasseiGaku9 + sourceRow(i).KarikataHasseiGaku9 * flg
            targetRow.KashikataHasseiGaku9 = targetRow.KashikataHasseiGaku9 + sourceRow(i).KashikataHasseiGaku9 * flg
            targetRow.HasseiGaku9 = targetRow.HasseiGaku9 + sourceRow(i).HasseiGaku9 * flg
            targetRow.Zandaka9 = targetRow.Zandaka9 + sourceRow(i).Zandaka9 * flg
            targetRow.KarikataHasseiGaku10 = targetRow.KarikataHasseiGaku10 + sourceRow(i).KarikataHasseiGaku10 * flg
            targetRow.KashikataHasseiGaku10 = targetRow.KashikataHasseiGaku10 + sourceRow(i).KashikataHasseiGaku10 * flg
            targetRow.HasseiGaku10 = targetRow.HasseiGaku10 + sourceRow(i).HasseiGaku10 * flg
            targetRow.Zandaka10 = targetRow.Zandaka10 + sourceRow(i).Zandaka10 * flg
            targetRow.KarikataHasseiGaku11 = targetRow.KarikataHasseiGaku11 + sourceRow(i).KarikataHasseiGaku11 * flg
            targetRow.KashikataHasseiGaku11 = targetRow.KashikataHasseiGaku11 + sourceRow(i).KashikataHasseiGaku11 * flg
            targetRow.HasseiGaku11 = targetRow.HasseiGaku11 + sourceRow(i).HasseiGaku11 * flg
            targetRow.Zandaka11 = targetRow.Zandaka11 + sourceRow(i).Zandaka11 * flg
            targetRow.KarikataHasseiGaku12 = targetRow.KarikataHasseiGaku12 + sourceRow(i).KarikataHasseiGaku12 * flg
            targetRow.KashikataHasseiGaku12 = targetRow.KashikataHasseiGaku12 + sourceRow(i).KashikataHasseiGaku12 * flg
            targetRow.HasseiGaku12 = targetRow.HasseiGaku12 + sourceRow(i).HasseiGaku12 * flg
            targetRow.Zandaka12 = targetRow.Zandaka12 + sourceRow(i).Zandaka12 * flg
            targetRow.KarikataHasseiGaku13 = targetRow.KarikataHasseiGaku13 + sourceRow(i).KarikataHasseiGaku13 * flg
            targetRow.KashikataHasseiGaku13 = targetRow.KashikataHasseiGaku13 + sourceRow(i).KashikataHasseiGaku13 * flg
            targetRow.HasseiGaku13 = targetRow.HasseiGaku13 + sourceRow(i).HasseiGaku13 * flg
            targetRow.Zandaka13 = targetRow.Zandaka13 + sourceRow(i).Zandaka13 * flg
        Next

        Return targetRow
    End Function

    '試算表テーブルデータの各項目を設定(繰越利益剰余金等の場合）
    '補助処理
    'param tsukisu 処理月数
    'param shisanhyoHakushiA4MeisaiRow 設定先の行
    'return 設定された試算表明細の行
    Private Function MakeKurikoshiRiekiJoyokin(ByVal tsukisu As Integer, ByVal shisanhyoHakushiA4MeisaiRow As CZaiShisanhyoHakushiA4MeisaiData.C_ZaiShisanhyoHakushiA4MeisaiRow) As CZaiShisanhyoHakushiA4MeisaiData.C_ZaiShisanhyoHakushiA4MeisaiRow

        '計算書区分が「試算」の場合
        If shisanhyoInputData.ChohyoKbn = 0 Then
            '引用科目内部IDが対象の内部IDと一致する場合

            Dim isKurikoshi As Boolean = False

            Dim i As Integer = 0
            Do

                ' Only the first seven IDs, indexes 0 to 6, are compared, so the extra handling
                ' applies when the current line cites one of those totals; the loop stops at the
                ' first match.
                If chohyoOrderExRowC.InyoKamokuNaibuID = NullReplace.NInt(naibuIDArray.Item(i)) Then
                    isKurikoshi = True
                    Exit Do
                End If
                i = i + 1
            Loop Until i > 6

            If isKurikoshi Then
                '初期化
                Dim moto_KarikataHasseiGaku As Decimal = 0
                Dim moto_KashikataHasseiGaku As Decimal = 0


                '残高項目の接尾辞
                Dim strKessan_Nashi As String

                '必要なフラグの取得
                If shisanhyoInputData.KessanShiwakeKbn = 1 Then
                    '決算仕訳区分が「表示」
                    strKessan_Nashi = ""
                Else
                    '決算仕訳区分が「非表示」
                    strKessan_Nashi = "KessanNashi"
                End If

                Dim findGokeiKamokuZandakaDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
                Dim findGokeiKamokuZandakaDataRow2() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

                '当期純損益の処理
                If NullReplace.NInt(naibuIDArray.Item(7)) <> -1 Then

                    findGokeiKamokuZandakaDataRow = CType(gokeiKamokuZandakaData.C_ZaiGokeiKamokuZandaka.Select(String.Format("GokeiNaibuID = {0}", NullReplace.NInt(naibuIDArray.Item(7)))), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())

                    ' Month 0 or below is skipped; in cumulative mode the amounts are summed from
                    ' TsukisuFrom to TsukisuTo.
                    If 0 < findGokeiKamokuZandakaDataRow.Length AndAlso 0 < tsukisu Then
                        If shisanhyoInputData.OutputRuiseki = RuisekiKbnNashi Then
                            '累積表示区分なしの場合
                            moto_KarikataHasseiGaku = NullReplace.NDec(findGokeiKamokuZandakaDataRow(0).Item(String.Format("KarikataHasseiGaku{0}{1}", tsukisu, strKessan_Nashi)))
                            moto_KashikataHasseiGaku = NullReplace.NDec(findGokeiKamokuZandakaDataRow(0).Item(String.Format("KashikataHasseiGaku{0}{1}", tsukisu, strKessan_Nashi)))

                        ElseIf shisanhyoInputData.OutputRuiseki = RuisekiKbnRuiseki Then
                            '累積表示区分が累積の場合
                            For j As Integer = shisanhyoInputData.TsukisuFrom To shisanhyoInputData.TsukisuTo
                                ' Column names follow the pattern
                                ' KarikataHasseiGaku{month}{suffix}, for example
                                ' KarikataHasseiGaku5KessanNashi when closing entries are
                                ' excluded.
                                moto_KarikataHasseiGaku = moto_KarikataHasseiGaku + NullReplace.NDec(findGokeiKamokuZandakaDataRow(0).Item(String.Format("KarikataHasseiGaku{0}{1}", j, strKessan_Nashi)))
                                moto_KashikataHasseiGaku = moto_KashikataHasseiGaku + NullReplace.NDec(findGokeiKamokuZandakaDataRow(0).Item(String.Format("KashikataHasseiGaku{0}{1}", j, strKessan_Nashi)))
                            Next
                        End If
                    End If
                End If

                '所得金額（損益計算書）の処理
                If NullReplace.NInt(naibuIDArray.Item(8)) <> -1 Then
                    findGokeiKamokuZandakaDataRow2 = CType(gokeiKamokuZandakaData.C_ZaiGokeiKamokuZandaka.Select(String.Format("GokeiNaibuID = {0}", NullReplace.NInt(naibuIDArray.Item(8)))), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())

                    ' The ShotokuKingakuPL amounts are added to the TokiJunsoneki amounts already
                    ' collected.
                    If 0 < findGokeiKamokuZandakaDataRow2.Length AndAlso 0 < tsukisu Then
                        If shisanhyoInputData.OutputRuiseki = RuisekiKbnNashi Then
                            '累積表示区分なしの場合
                            moto_KarikataHasseiGaku = moto_KarikataHasseiGaku + NullReplace.NDec(findGokeiKamokuZandakaDataRow2(0).Item(String.Format("KarikataHasseiGaku{0}{1}", tsukisu, strKessan_Nashi)))
                            moto_KashikataHasseiGaku = moto_KashikataHasseiGaku + NullReplace.NDec(findGokeiKamokuZandakaDataRow2(0).Item(String.Format("KashikataHasseiGaku{0}{1}", tsukisu, strKessan_Nashi)))

                        ElseIf shisanhyoInputData.OutputRuiseki = RuisekiKbnRuiseki Then
                            '累積表示区分が累積の場合
                            For j As Integer = shisanhyoInputData.TsukisuFrom To shisanhyoInputData.TsukisuTo
                                moto_KarikataHasseiGaku = moto_KarikataHasseiGaku + NullReplace.NDec(findGokeiKamokuZandakaDataRow2(0).Item(String.Format("KarikataHasseiGaku{0}{1}", j, strKessan_Nashi)))
                                moto_KashikataHasseiGaku = moto_KashikataHasseiGaku + NullReplace.NDec(findGokeiKamokuZandakaDataRow2(0).Item(String.Format("KashikataHasseiGaku{0}{1}", j, strKessan_Nashi)))
                            Next
                        End If
                    End If
                End If

                ' The collected gross amounts are removed from the line first and then only their
                ' net is added back below.
                shisanhyoHakushiA4MeisaiRow.KarikataHasseiGaku = shisanhyoHakushiA4MeisaiRow.KarikataHasseiGaku - moto_KarikataHasseiGaku
                shisanhyoHakushiA4MeisaiRow.KashikataHasseiGaku = shisanhyoHakushiA4MeisaiRow.KashikataHasseiGaku - moto_KashikataHasseiGaku

                ' Example: line debit 500 and credit 800, collected debit 200 and credit 50. After
                ' subtracting, 300 and 750; the net 150 is positive, so debit becomes 450 and
                ' credit stays 750.
                If moto_KarikataHasseiGaku - moto_KashikataHasseiGaku > 0 Then
                    shisanhyoHakushiA4MeisaiRow.KarikataHasseiGaku = shisanhyoHakushiA4MeisaiRow.KarikataHasseiGaku + moto_KarikataHasseiGaku - moto_KashikataHasseiGaku
                Else
                    shisanhyoHakushiA4MeisaiRow.KashikataHasseiGaku = shisanhyoHakushiA4MeisaiRow.KashikataHasseiGaku + moto_KashikataHasseiGaku - moto_KarikataHasseiGaku
                End If

            End If
        End If

        Return shisanhyoHakushiA4MeisaiRow
    End Function

    '貸借チェックデータの作成
    Private Function MakebalanceCheck(ByVal balanceCheckRow As CZaiBalanceCheckData.C_ZaiBalanceCheckRow, ByVal shoriTuki As Integer) As CZaiBalanceCheckData.C_ZaiBalanceCheckRow
        Dim ret As CZaiBalanceCheckData.C_ZaiBalanceCheckRow
        ret = balanceCheckRow

        ' Without asset total rows the asset fields keep the default values of the new row.
        If Not gokeiKamokuZandakaDataRowS Is Nothing AndAlso gokeiKamokuZandakaDataRowS.Length <> 0 Then
            'データが存在する場合

            '＜資産＞の（1行目）＝
            '(1)対象月が期首の場合、期首残高
            '(2)以外の場合、対象月の前月の残高
            If (Me.shisanhyoInputData.OutputRuiseki = 0 AndAlso shoriTuki = 1) OrElse
               (Me.shisanhyoInputData.OutputRuiseki = 1 AndAlso Me.shisanhyoInputData.TsukisuFrom = 1) Then
                ' The opening figure is the period-start balance when the page or the cumulative
                ' range starts at month 1.
                ret.Shisannobu1 = gokeiKamokuZandakaDataRowS(0).KishuZandaka
            Else
                ' Non-cumulative mode reads the balance of the month before the page; cumulative
                ' mode reads the balance of the month before TsukisuFrom.
                ret.Shisannobu1 = GetKingakuFromGokei(shoriTuki - 1, Me.shisanhyoInputData.TsukisuFrom - 1, "Zandaka", gokeiKamokuZandakaDataRowS(0))
            End If

            '＜資産＞の（2行目）＝
            '指定された月
            ret.Shisannobu2 = GetKingakuFromGokei(shoriTuki, Me.shisanhyoInputData.TsukisuTo, "Zandaka", gokeiKamokuZandakaDataRowS(0))
        End If
        If Not gokeiKamokuZandakaDataFusaiJunshisanRow Is Nothing AndAlso gokeiKamokuZandakaDataFusaiJunshisanRow.Length <> 0 Then
            'データが存在する場合

            '＜負債・純資産＞の（1行目）＝
            '(1)対象月が期首の場合、期首残高
            '(2)以外の場合、対象月の前月の残高
            If (Me.shisanhyoInputData.OutputRuiseki = 0 AndAlso shoriTuki = 1) OrElse
               (Me.shisanhyoInputData.OutputRuiseki = 1 AndAlso Me.shisanhyoInputData.TsukisuFrom = 1) Then
                ret.FusaiJunshisannobu1 = gokeiKamokuZandakaDataFusaiJunshisanRow(0).KishuZandaka
            Else
                ret.FusaiJunshisannobu1 = GetKingakuFromGokei(shoriTuki - 1, Me.shisanhyoInputData.TsukisuFrom - 1, "Zandaka", gokeiKamokuZandakaDataFusaiJunshisanRow(0))
            End If

            '＜負債・純資産＞の（2行目）＝
            '指定された月
            ret.FusaiJunshisannobu2 = GetKingakuFromGokei(shoriTuki, Me.shisanhyoInputData.TsukisuTo, "Zandaka", gokeiKamokuZandakaDataFusaiJunshisanRow(0))
        End If

        '正負区分がマイナスの場合、金額の符号を逆にする。
        If (Not gokeiKamokuZandakaDataRowS Is Nothing) AndAlso 0 < gokeiKamokuZandakaDataRowS.Length Then
            ' Both sides get the same print-order sign handling as the composition-ratio
            ' denominators, so the comparison uses printed signs.
            ret.Shisannobu1 = GetSeifuKingaku(chohyoOrderExData, gokeiKamokuZandakaDataRowS(0).GokeiNaibuID, ret.Shisannobu1)
            ret.Shisannobu2 = GetSeifuKingaku(chohyoOrderExData, gokeiKamokuZandakaDataRowS(0).GokeiNaibuID, ret.Shisannobu2)
        End If
        If (Not gokeiKamokuZandakaDataFusaiJunshisanRow Is Nothing) AndAlso 0 < gokeiKamokuZandakaDataFusaiJunshisanRow.Length Then
            ret.FusaiJunshisannobu1 = GetSeifuKingaku(chohyoOrderExData, gokeiKamokuZandakaDataFusaiJunshisanRow(0).GokeiNaibuID, ret.FusaiJunshisannobu1)
            ret.FusaiJunshisannobu2 = GetSeifuKingaku(chohyoOrderExData, gokeiKamokuZandakaDataFusaiJunshisanRow(0).GokeiNaibuID, ret.FusaiJunshisannobu2)
        End If

        '＜差額＞＝＜資産＞－＜負債・純資産＞
        ret.Sagaku1 = ret.Shisannobu1 - ret.FusaiJunshisannobu1
        ' Example: assets 1,000 and liabilities plus net assets 990 give a difference of 10, which
        ' marks the page as unbalanced.
        ret.Sagaku2 = ret.Shisannobu2 - ret.FusaiJunshisannobu2


        ' An imbalance on either the opening or the closing figure sets the error.
        If ret.Sagaku1 <> 0 OrElse ret.Sagaku2 <> 0 Then
            ret.BalanceErrorKbn = 1
        Else
            ret.BalanceErrorKbn = 0
        End If

        ' tsukiSuDataRow is the month row that MakeHeaderData selected for this page, so this
        ' relies on the header being built first.
        ret.Tsuki = tsukiSuDataRow(0).Tsuki
        Return ret
    End Function

    '未指定科目リストの作成
    Private Function MishiteiKamokuCheck(ByVal usercontext As UserContextData, ByVal tsukisuFrom As Integer, ByVal tsukisuTo As Integer, ByVal isKessan As Boolean, ByVal isSeisanhyo As Boolean) As CZaiChohyoMishiteiKamokuListData

        '残高項目の接尾辞
        Dim strKessan_Nashi As String
        Dim listZandakaKomokuIn As ArrayList = New ArrayList

        '必要なフラグの取得
        '決算仕訳区分が「表示」
        strKessan_Nashi = String.Empty
        ' The suffix selects columns with or without closing entries, matching what
        ' GetKingakuFromKamoku reads for the same setting.
        If Not isKessan Then
            '決算仕訳区分が「非表示」
            strKessan_Nashi = "KessanNashi"
        End If

        ' Lists the balance columns the report will read. Example: months 1 to 2 without closing
        ' entries give KishuZandaka, the month 1 debit, credit and balance, then the month 2
        ' debit, credit and balance.
        For tuki As Integer = tsukisuFrom To tsukisuTo
            If Not isSeisanhyo Then
                '期首残高の場合
                If tuki = 1 Then
                    listZandakaKomokuIn.Add("KishuZandaka")
                Else
                    ' The opening balance of a later month equals the previous month's balance
                    ' already listed, so the Contains check avoids adding it twice.
                    Dim komokuKey As String = String.Format("{0}{1}{2}", "Zandaka", tuki - 1, strKessan_Nashi)
                    If Not listZandakaKomokuIn.Contains(komokuKey) Then
                        listZandakaKomokuIn.Add(komokuKey)
                    End If
                End If
                '借方発生額
                listZandakaKomokuIn.Add(String.Format("{0}{1}{2}", "KarikataHasseiGaku", tuki, strKessan_Nashi))
                '貸方発生額
                listZandakaKomokuIn.Add(String.Format("{0}{1}{2}", "KashikataHasseiGaku", tuki, strKessan_Nashi))
            End If
            '残高
            listZandakaKomokuIn.Add(String.Format("{0}{1}{2}", "Zandaka", tuki, strKessan_Nashi))
        Next

        Dim result As CZaiChohyoMishiteiKamokuListData
        Dim outputCommonLogic As New ZaiFw2OutputCommonLogic
        ' The collected column names are checked by the shared logic against the account balance
        ' table and the filtered print order.
        result = outputCommonLogic.GetMishiteiKamoku(usercontext, 1, listZandakaKomokuIn, kamokuZandakaData, chohyoOrderExData)
        Return result
    End Function

    '和暦の年を表示用文字列に変換（1年は「元」）
    Protected Function ChangeGannen(ByVal val As Integer) As String
        Dim ret As String

        ret = String.Empty

        ' Era year 1 is shown as "元"; 0 gives an empty string.
        If val = 1 Then
            ret = "元"
        ElseIf val = 0 Then
            ret = String.Empty
        Else
            ' Other years are right-aligned to width 2, so 5 becomes " 5" and 12 stays "12".
            ret = String.Format("{0,2}", val)
        End If

        Return ret
    End Function
End Class
