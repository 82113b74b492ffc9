' Turns one client's account and total balances into printable datasets. For each output sheet it
' builds a header, the detail lines and a breakdown under lines that merge several accounts, and
' it also builds a balance check, a combined-account warning and a list from GetMishiteiKamoku.
' CreateReportData loads the master and balance data into members and filters the order rows.
' Then, for each sheet, it calls GetHeaderData, Getkoseihi and GetchohyoOrderData once per
' section. GetchohyoOrderData picks each line's balance row (merging shared lines through
' MakeKamokuZandakaData and ShoriKamokuZandakaData), fills it with MakeMeisaiData or
' MakeMeisaiDataGokei, and adjusts it in MakeKurikoshiRiekiJoyokin. These helpers pass the current
' order row, balance rows and counters through members, so they must run in this order.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports System.Text

''' <summary>
''' Builds one client's trial balance or financial-statement printout data. The helpers pass the
''' current line, its balance rows and counters through member fields, so one instance must not
''' build two reports at the same time. hasRecord and fusenKbn are only ever set to True and 1,
''' and CreateReportData does not reset them.
''' </summary>
Public Class ZaiGtShisanhyoFormOutputCreateLogic
    Inherits BusinessLogicBase

#Region "データ定数宣言"
    ''' <summary>報告書</summary>
    Private Const ChohyoHoukoku As Integer = 3

    ''' <summary>勘定別計算書</summary>
    Private Const ChohyoKanjo As Integer = 2

    ''' <summary>個人車両連動表</summary>
    Private Const ChohyoKojin As Integer = 4

    ''' <summary>収入に計上する</summary>
    Private Const KessanFukumu As Integer = 1

    ''' <summary>収入に計上しない</summary>
    Private Const KessanFukumaNai As Integer = 0

    ''' <summary>【財】財産表（財産表）</summary>
    Private Const ChohyoKbnShisanHyo As Integer = 0

    ''' <summary>【財】財産表（正味財産増減計算書）</summary>
    Private Const ChohyoKbnSeisanHyo As Integer = 1

    ''' <summary>増減に係る寄附金</summary>
    Private Const YosoSonnekiChoseiShunyu As String = "RangeSonnekiChoseiShunyu"

    ''' <summary>増減に係る寄附金の控除</summary>
    Private Const YosoSonnekiChoseiShishutsu As String = "RangeSonnekiChoseiShishutsu"

    ''' <summary>2.累積期間 なし(0)</summary>
    Private Const RuisekiKbnNashi As Integer = 0

    ''' <summary>2.累積期間 あり(1)</summary>
    Private Const RuisekiKbnRuiseki As Integer = 1

    ''' <summary>0:報告書の様式　報告書(0)</summary>
    Private Const HojinKojinKbnHojin As Integer = 0

    ''' <summary>0:報告書の様式　個人車両連動表(1)</summary>
    Private Const HojinKojinKbnKojin As Integer = 1

    ''' <summary>一般</summary>
    Private Const GyoshuKbnIppan As String = "0"

    ''' <summary>医療</summary>
    Private Const GyoshuKbnIgyo As String = "1"

    ''' <summary>建設</summary>
    Private Const GyoshuKbnKensetsu As String = "2"

#End Region

#Region "メンバー変数"

    ''' <summary>財産表（精算表）入力データ</summary>
    Private zaiShisanhyoInputData As ZaiGtShisanhyoInputData

    ''' <summary>出力スタイルデータ</summary>
    Private outputStyleRow As ZaiOutputStyleData.M_ZaiOutputStyleRow

    ''' <summary>帳票出力順序（PG連携用）データ行データ配列</summary>
    Private chohyoOrderExData As VZaiChohyoOrderExData

    ''' <summary>帳票出力順序（PG連携用）データ行データ配列（指定行）</summary>
    Private chohyoOrderExRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow

    ''' <summary>帳票出力順序（PG連携用）データ行</summary>
    Private chohyoOrderExRowC As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow

    ''' <summary>科目残高データ</summary>
    Private kamokuZandakaData As CZaiKamokuZandakaData

    ''' <summary>科目残高データ行データ配列</summary>
    Private kamokuZandakaDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

    ''' <summary>【財】合計科目残高データ</summary>
    Private gokeiKamokuZandakaData As CZaiGokeiKamokuZandakaData

    ''' <summary>【財】合計科目残高データ行データ配列</summary>
    Private gokeiKamokuZandakaDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

    ''' <summary>【財】合計科目残高データ行データ配列S</summary>
    Private gokeiKamokuZandakaDataRowS() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

    ''' <summary>【財】合計科目残高データ行データ配列J</summary>
    Private gokeiKamokuZandakaDataRowJ() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

    ''' <summary>【財】合計科目残高データ行データ配列負債の部 純資産</summary>
    Private gokeiKamokuZandakaDataFusaiJunshisanRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

    ''' <summary>合計科目マスター年々繰越増減内部ID１（繰越増減）</summary>
    Private gokeiKamokuDataKurikoshiRiekiJoyokinRow() As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow


    ''' <summary>帳票出力順序（PG連携用）データ行データ配列（合計名）</summary>
    Private chohyoOrderExRowNN() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow

    ''' <summary>決算出力フラグ</summary>
    Private kessanFlg As Boolean

    ''' <summary>帳票出力順序（PG連携用）データ行データ＿判定処理用</summary>
    Private hasRecord As Boolean

    '// 個別処理対応 >>>>>START SPR 122
    ''' <summary>名称集約フラグ</summary>
    Private syugouKbnFlag As Boolean
    '// 個別処理対応 >>>>>END SPR 122

    ''' <summary>帳票出力順序（PG連携用）データ行データカウント</summary>
    Private kamokuCount As Integer
    ''' <summary>
    ''' Copies of every account that shares the current line. ShoriKamokuZandakaData writes
    ''' them, and the breakdown reads them while kamokuCount is above 1.
    ''' </summary>
    Private kamokuZandakaData2 As CZaiKamokuZandakaData

    ''' <summary>内部ID退避配列</summary>
    Private naibuIDArray As ArrayList
    ''' <summary>
    ''' Set to 1 when any sheet's header finds sticky-note vouchers; it stays 1 for the rest of
    ''' the run.
    ''' </summary>
    Private fusenKbn As Integer = 0

    '// SPR-228 >>>>>START
    Private gyoShuKbn As String
    '// SPR-228 <<<<<END

#End Region
    ''' <summary>
    ''' Builds the header, detail and breakdown datasets, one per output sheet. There is one
    ''' sheet per month from TsukisuFrom to TsukisuTo, or a single sheet for the cumulative
    ''' range. Returns with OutputDataFlg False when the month, account balance or total balance
    ''' data is empty, or when no detail row was printed. It also returns False when both
    ''' sections go to breakdown accounts with UmeisaiOutputKbn 0 and no breakdown row exists.
    ''' </summary>
    Public Function CreateReportData(ByVal userContext As UserContextData, ByVal shisanhyoInputData As ZaiGtShisanhyoInputData) As ZaiGtShisanhyoFormOutputResultData

        ' Number of sheets to build; it sizes the header, detail and breakdown arrays below. It
        ' stays 0 when OutputRuiseki is neither 0 nor 1, so those arrays are empty and the sheet
        ' loop does not run.
        Dim dataTsukisu As Integer

        ' The result object is filled step by step and returned on every path; an early return
        ' leaves the later fields unset and OutputDataFlg False.
        Dim outputResultClass As New ZaiGtShisanhyoFormOutputResultData

        ' Kept in a member because the helpers read OutputRuiseki, TsukisuFrom, TsukisuTo,
        ' ChohyoKbn, KingakuTanni and the output flags from it instead of taking them as
        ' parameters.
        Me.zaiShisanhyoInputData = shisanhyoInputData

        ' Reset at the start of each run. MakeMeisaiData sets it when a merged line prints its
        ' code as ****, and it becomes OutputSyugouKbn.
        syugouKbnFlag = False

        Dim outputStyleDac As New ZaiOutputStyleDac
        ' The style row is the first row of this result, so the client needs at least one style
        ' record. Its flags drive the paper layout, whether combined and zero-balance accounts
        ' show, the sticky-note check and how movements are presented.
        outputResultClass.OutputStyleDs = outputStyleDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
        Me.outputStyleRow = outputResultClass.OutputStyleDs.M_ZaiOutputStyle.Rows(0)

        Dim jimushoInfoDac As New CmmJimushoInfoDac
        ' Office info feeds JimushoName in every header. ClearJimushoName is given the whole
        ' dataset before the first row is taken from it.
        Dim jimushoInfoData As CmmJimushoInfoData = jimushoInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
        ZaiFwCommonLogic.ClearJimushoName(userContext, jimushoInfoData)
        Dim jimushoInfoRow As CmmJimushoInfoData.M_CmmJimushoInfoRow = jimushoInfoData.M_CmmJimushoInfo.Rows(0)

        Dim basicInfoDac As New ZaiBasicInfoDac
        Dim basicinfoData As ZaiBasicInfoData = basicInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

        Dim basicInfoRow As ZaiBasicInfoData.M_ZaiBasicInfoRow

        ' Only the first basic-info row is used. Its GyoshuKbn selects the net sales total and the
        ' name-only lines, and is copied to the result.
        basicInfoRow = basicinfoData.M_ZaiBasicInfo(0)

        ' gyoShuKbn is kept for the name-only line checks in GetchohyoOrderData.
        gyoShuKbn = basicInfoRow.GyoshuKbn

        '帳票出力順序データの取得
        Dim vChohyoOrderExDac As New VZaiChohyoOrderExDac
        ' Maps the paper setting to the report number used by the order-row query,
        ' MishiteiKamokuCheck and the result's ChohyoNumber.
        Dim inputChohyoKbn As Integer

        ' inputChohyoKbn stays 0 when ShisanhyoPaperKbn is not 4, 5 or 6.
        If outputStyleRow.ShisanhyoPaperKbn.Equals("4") Then
            inputChohyoKbn = ChohyoHoukoku
        ElseIf outputStyleRow.ShisanhyoPaperKbn.Equals("5") Then
            inputChohyoKbn = ChohyoKanjo
        ElseIf outputStyleRow.ShisanhyoPaperKbn.Equals("6") Then
            inputChohyoKbn = ChohyoKojin
        End If

        ' Loads every order row for this report number. ShoriChohyoOrderExData filters it later,
        ' and until then this full set is what MishiteiKamokuCheck sees.
        chohyoOrderExData = vChohyoOrderExDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, inputChohyoKbn, Nothing, Nothing, 0)
        If chohyoOrderExData IsNot Nothing Then
            Me.chohyoOrderExRow = chohyoOrderExData.V_ZaiChohyoOrderEx.Select
        End If

        ' For example, months 4 to 6 give three sheets. Cumulative mode gives one sheet
        ' covering the range, and any other OutputRuiseki gives none.
        If zaiShisanhyoInputData.OutputRuiseki = RuisekiKbnNashi Then
            dataTsukisu = zaiShisanhyoInputData.TsukisuTo - zaiShisanhyoInputData.TsukisuFrom + 1
        ElseIf zaiShisanhyoInputData.OutputRuiseki = RuisekiKbnRuiseki Then
            dataTsukisu = 1
        End If
        Dim i As Integer
        Dim shisanhyoFormHeaderRow As CZaiShisanhyoFormHeaderData.C_ZaiShisanhyoFormHeaderRow

        Dim shisanhyoFormMeisaiRow As CZaiShisanhyoFormMeisaiData.C_ZaiShisanhyoFormMeisaiRow

        Dim balanceCheckData As CZaiBalanceCheckData
        Dim balanceCheckRow As CZaiBalanceCheckData.C_ZaiBalanceCheckRow

        Dim tsukisuLogic As New ZaiFwTsukisuCalcLogic
        Dim dataTsukisuDataRow() As CZaiTsukisuData.C_ZaiTsukisuRow
        Dim tsukisuFromDataRow As CZaiTsukisuData.C_ZaiTsukisuRow
        Dim tsukisuToDataRow As CZaiTsukisuData.C_ZaiTsukisuRow
        Dim tsukisuCurrentDataRow() As CZaiTsukisuData.C_ZaiTsukisuRow

        Dim getTsukisuDataResult As New CZaiTsukisuData
        ' GetTsukiInfo returns the month table for fiscal period KiKbn. Its rows carry Tsukisu,
        ' the calendar month Tsuki, KikanFrom, KikanTo and YukoKbn, which the header and the
        ' balance check read.
        getTsukisuDataResult = tsukisuLogic.GetTsukiInfo(userContext, zaiShisanhyoInputData.KiKbn)

        ' With no months for the period nothing can be dated, so the run ends with OutputDataFlg
        ' False before any balance data is read.
        If getTsukisuDataResult.C_ZaiTsukisu.Count.Equals(0) Then
            outputResultClass.OutputDataFlg = False
            Return outputResultClass
        Else
            Dim work As String
            ' Selects only valid months 1 to 12 in ascending order. The first and last rows
            ' give the fiscal year range in the header, and month 13 is left out of this list.
            work = String.Format("KiKbn = {0}  AND 1 <= Tsukisu AND Tsukisu <= 12 AND YukoKbn = True", zaiShisanhyoInputData.KiKbn)
            ' The selected rows are sorted by Tsukisu; MakebalanceCheck later searches this list
            ' for the calendar month of each sheet.
            dataTsukisuDataRow = getTsukisuDataResult.C_ZaiTsukisu.Select(work, "Tsukisu ASC")
            tsukisuFromDataRow = dataTsukisuDataRow(0)
            tsukisuToDataRow = dataTsukisuDataRow(dataTsukisuDataRow.Length - 1)

        End If

        ' The following lookups resolve element identifiers to internal IDs. Each takes only the
        ' first row found, and an ID keeps its preset value when nothing is found.
        Dim kanjoKamokuLogic As New ZaiFwKanjoKamokuLogic

        Dim fukugoKanjoData As ZaiKanjoKamokuData = New ZaiKanjoKamokuData
        Dim fukugoKanjoKamokuDataRow() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        Dim kanjoKamokuShokuchiKanjoRow() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        Dim shokuchiKanjoData As ZaiKanjoKamokuData
        Dim naibuIDKurikoshiRiekiJoyokin As Integer
        Dim naibuIDFukugoKanjo As Integer
        Dim naibuIDShokuchiKanjo As Integer


        fukugoKanjoData = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "KurikoshiRiekiJoyokin")
        If fukugoKanjoData IsNot Nothing AndAlso fukugoKanjoData.M_ZaiKanjoKamoku.Count <> 0 Then
            naibuIDKurikoshiRiekiJoyokin = fukugoKanjoData.M_ZaiKanjoKamoku(0).KamokuNaibuID
        End If
        ' fukugoKanjoData is reused. After this call it holds the combined accounts, whose rows go
        ' to ShoriChohyoOrderExData to hide them and to GetKamokuZandakaDataRow for the warning
        ' check.
        fukugoKanjoData = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "FukugoKanjo")
        If fukugoKanjoData IsNot Nothing AndAlso fukugoKanjoData.M_ZaiKanjoKamoku.Count <> 0 Then
            naibuIDFukugoKanjo = fukugoKanjoData.M_ZaiKanjoKamoku(0).KamokuNaibuID
        End If
        fukugoKanjoKamokuDataRow = fukugoKanjoData.M_ZaiKanjoKamoku.Select


        ' Suspense accounts are handled like combined accounts: they are hidden from the order
        ' rows and checked for a balance while combined accounts are hidden.
        shokuchiKanjoData = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "ShokuchiKanjo")
        If shokuchiKanjoData IsNot Nothing AndAlso shokuchiKanjoData.M_ZaiKanjoKamoku.Count <> 0 Then
            naibuIDShokuchiKanjo = shokuchiKanjoData.M_ZaiKanjoKamoku(0).KamokuNaibuID
        End If
        If shokuchiKanjoData IsNot Nothing Then
            kanjoKamokuShokuchiKanjoRow = shokuchiKanjoData.M_ZaiKanjoKamoku.Select
        End If

        Dim gokeiKamokuLogic As New ZaiFwGokeiKamokuLogic

        Dim gokeiKamokuData As New ZaiGokeiKamokuData   '//　勘定科目マスター取得用
        Dim gokeiKamokuData2 As New ZaiGokeiKamokuData   '//　科目マスター取得用
        Dim gokeiKamokuData3 As New ZaiGokeiKamokuData   '//　科目マスター取得用
        ' Rebuilt on each run. It holds the nine total IDs added below in a fixed order that
        ' MakeKurikoshiRiekiJoyokin reads by index.
        naibuIDArray = New ArrayList
        Dim naibuIDRiekiJoyokinKurikoshi As Integer
        Dim naibuIDShisan As Integer
        Dim naibuIDRiekiJoyokinShunyu As Integer
        Dim naibuIDRiekiJoyokinKurikoshiNado As Integer
        Dim naibuIDRiekiJoyokinShishutsu As Integer
        Dim naibuIDKurikoshiZandaka As Integer
        Dim naibuIDFusaiJunshisan As Integer
        Dim naibuIDJunshisan As Integer
        Dim naibuIDTokiJunsoneki As Integer
        Dim naibuIDShotokuKingakuBS As Integer
        Dim naibuIDShotokuKingakuPL As Integer
        ' The total IDs placed in naibuIDArray start at -1, so a total that is not found cannot
        ' match a real GokeiNaibuID in the selects that use them.
        naibuIDRiekiJoyokinKurikoshi = -1
        gokeiKamokuData = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "KurikoshiRiekiJoyokin")
        If gokeiKamokuData IsNot Nothing AndAlso gokeiKamokuData.M_ZaiGokeiKamoku.Count <> 0 Then
            naibuIDRiekiJoyokinKurikoshi = gokeiKamokuData.M_ZaiGokeiKamoku(0).GokeiNaibuID
        End If
        If gokeiKamokuData IsNot Nothing Then
            gokeiKamokuDataKurikoshiRiekiJoyokinRow = gokeiKamokuData.M_ZaiGokeiKamoku.Select
        End If

        naibuIDKurikoshiZandaka = -1
        gokeiKamokuData = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "UchiTokiJunSoneki")
        If gokeiKamokuData IsNot Nothing AndAlso gokeiKamokuData.M_ZaiGokeiKamoku.Count <> 0 Then
            naibuIDKurikoshiZandaka = gokeiKamokuData.M_ZaiGokeiKamoku(0).GokeiNaibuID
        End If

        ' The assets total is the base for the HyoKbn 1, 2 and 6 ratios. Through gokeiKamokuData2
        ' it is also the asset side of the balance check.
        gokeiKamokuData2 = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "Shisan")
        If gokeiKamokuData2 IsNot Nothing AndAlso gokeiKamokuData2.M_ZaiGokeiKamoku.Count <> 0 Then
            naibuIDShisan = gokeiKamokuData2.M_ZaiGokeiKamoku(0).GokeiNaibuID
        End If

        ' GyoshuKbn 2 uses JunUriageKei as the net sales total; other values use JunUriage.
        If basicInfoRow.GyoshuKbn.Equals("2") Then
            gokeiKamokuData3 = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "JunUriageKei")
        Else
            gokeiKamokuData3 = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "JunUriage")
        End If

        If gokeiKamokuData3 IsNot Nothing AndAlso gokeiKamokuData3.M_ZaiGokeiKamoku.Count <> 0 Then
            naibuIDRiekiJoyokinShunyu = gokeiKamokuData3.M_ZaiGokeiKamoku(0).GokeiNaibuID
        End If

        naibuIDFusaiJunshisan = -1
        gokeiKamokuData = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "Fusaijunsisan")
        If gokeiKamokuData IsNot Nothing AndAlso gokeiKamokuData.M_ZaiGokeiKamoku.Count <> 0 Then
            naibuIDFusaiJunshisan = gokeiKamokuData.M_ZaiGokeiKamoku(0).GokeiNaibuID
        End If

        naibuIDTokiJunsoneki = -1
        gokeiKamokuData = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "TokiJunsoneki")
        If gokeiKamokuData IsNot Nothing AndAlso gokeiKamokuData.M_ZaiGokeiKamoku.Count <> 0 Then
            naibuIDTokiJunsoneki = gokeiKamokuData.M_ZaiGokeiKamoku(0).GokeiNaibuID
        End If

        naibuIDRiekiJoyokinShishutsu = -1
        gokeiKamokuData = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "EtcRiekiJoyokin")
        If gokeiKamokuData IsNot Nothing AndAlso gokeiKamokuData.M_ZaiGokeiKamoku.Count <> 0 Then
            naibuIDRiekiJoyokinShishutsu = gokeiKamokuData.M_ZaiGokeiKamoku(0).GokeiNaibuID
        End If

        naibuIDRiekiJoyokinKurikoshiNado = -1
        gokeiKamokuData = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "RiekiJoyokin")
        If gokeiKamokuData IsNot Nothing AndAlso gokeiKamokuData.M_ZaiGokeiKamoku.Count <> 0 Then
            naibuIDRiekiJoyokinKurikoshiNado = gokeiKamokuData.M_ZaiGokeiKamoku(0).GokeiNaibuID
        End If

        naibuIDJunshisan = -1
        gokeiKamokuData = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "JunShisan")
        If gokeiKamokuData IsNot Nothing AndAlso gokeiKamokuData.M_ZaiGokeiKamoku.Count <> 0 Then
            naibuIDJunshisan = gokeiKamokuData.M_ZaiGokeiKamoku(0).GokeiNaibuID
        End If

        naibuIDShotokuKingakuBS = -1
        gokeiKamokuData = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "ShotokuKingakuBS")
        If gokeiKamokuData IsNot Nothing AndAlso gokeiKamokuData.M_ZaiGokeiKamoku.Count <> 0 Then
            naibuIDShotokuKingakuBS = gokeiKamokuData.M_ZaiGokeiKamoku(0).GokeiNaibuID
        End If

        naibuIDShotokuKingakuPL = -1
        ' ShotokuKingakuPL is looked up only when Komonsaki.Kubun is 1; otherwise it stays -1.
        If userContext.Komonsaki.Kubun = 1 Then
            gokeiKamokuData = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "ShotokuKingakuPL")
            If gokeiKamokuData IsNot Nothing AndAlso gokeiKamokuData.M_ZaiGokeiKamoku.Count <> 0 Then
                naibuIDShotokuKingakuPL = gokeiKamokuData.M_ZaiGokeiKamoku(0).GokeiNaibuID
            End If
        End If

        ' The order of these Add calls is a contract. MakeKurikoshiRiekiJoyokin treats indexes
        ' 0 to 6 as the lines that receive its adjustment, and reads indexes 7 and 8 as the
        ' profit totals whose movement is netted. An ID of -1 means the total was not found.
        naibuIDArray.Add(naibuIDRiekiJoyokinKurikoshi)
        naibuIDArray.Add(naibuIDKurikoshiZandaka)
        naibuIDArray.Add(naibuIDRiekiJoyokinShishutsu)
        naibuIDArray.Add(naibuIDRiekiJoyokinKurikoshiNado)
        naibuIDArray.Add(naibuIDJunshisan)
        naibuIDArray.Add(naibuIDFusaiJunshisan)
        naibuIDArray.Add(naibuIDShotokuKingakuBS)
        naibuIDArray.Add(naibuIDTokiJunsoneki)
        naibuIDArray.Add(naibuIDShotokuKingakuPL)

        Dim zandakaLogic As New ZaiFw2ZandakaLogic
        ' Account balances for the period. The Select filters below and the merge logic all read
        ' this dataset through the member, and it must not be empty.
        kamokuZandakaData = zandakaLogic.GetKamokuZandakaInfo(userContext, zaiShisanhyoInputData.KiKbn, Nothing, Nothing, 0)


        'エラーチェック（データ未存在）
        If kamokuZandakaData.C_ZaiKamokuZandaka.Count.Equals(0) Then
            outputResultClass.OutputDataFlg = False
            Return outputResultClass
        Else
            ' Starting value of the member; GetchohyoOrderData later replaces it with the rows of
            ' the line it is building.
            kamokuZandakaDataRow = kamokuZandakaData.C_ZaiKamokuZandaka.Select
        End If

        ' Runs before ShoriChohyoOrderExData, so it sees the unfiltered order data.
        outputResultClass.MishiteiKamokuListDs = MishiteiKamokuCheck(userContext, inputChohyoKbn, zaiShisanhyoInputData.TsukisuFrom, zaiShisanhyoInputData.TsukisuTo, zaiShisanhyoInputData.KessanShiwakeKbn = 1, zaiShisanhyoInputData.ChohyoKbn = ChohyoKbnSeisanHyo)

        '合計行の一覧取得
        gokeiKamokuZandakaData = zandakaLogic.GetGokeiKamokuInfoFukugokanjo(userContext, zaiShisanhyoInputData.KiKbn, outputStyleRow.ShisanhyoFukugokanjoKbn)

        'エラーチェック（データ未存在）

        If gokeiKamokuZandakaData.C_ZaiGokeiKamokuZandaka.Count.Equals(0) Then
            outputResultClass.OutputDataFlg = False
            Return outputResultClass
        End If

        ' Inputs to the balance check: the assets total rows here and the liabilities and net
        ' assets rows below. MakebalanceCheck skips either side whose array is Nothing or empty.
        If gokeiKamokuData2 IsNot Nothing Then
            gokeiKamokuZandakaDataRowS = Me.GetGokeiKamokuZandakaDataRow _
          (gokeiKamokuData2, gokeiKamokuZandakaData)
        End If
        If gokeiKamokuData3 IsNot Nothing Then
            gokeiKamokuZandakaDataRowJ = Me.GetGokeiKamokuZandakaDataRow _
            (gokeiKamokuData3, gokeiKamokuZandakaData)
        End If

        ' The liabilities and net assets total is looked up again so its balance rows can be kept
        ' for MakebalanceCheck.
        gokeiKamokuData = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "Fusaijunsisan")
        If gokeiKamokuData IsNot Nothing AndAlso gokeiKamokuData.M_ZaiGokeiKamoku.Count <> 0 Then
            gokeiKamokuZandakaDataFusaiJunshisanRow = Me.GetGokeiKamokuZandakaDataRow _
            (gokeiKamokuData, gokeiKamokuZandakaData)
        End If

        '帳票出力順序データ（PG連携用）　行数分繰り返し
        chohyoOrderExData = ShoriChohyoOrderExData(chohyoOrderExData, fukugoKanjoKamokuDataRow, kanjoKamokuShokuchiKanjoRow)
        ' The sorted list is only a starting value; Getkoseihi and GetchohyoOrderData overwrite
        ' this member with their own selections.
        chohyoOrderExRow = chohyoOrderExData.V_ZaiChohyoOrderEx.Select("", "HyoKbn ASC, GyoRenban ASC")

        Dim shisanhyoFormHeaderDs(dataTsukisu - 1) As CZaiShisanhyoFormHeaderData
        Dim shisanhyoFormMeisaiDs(dataTsukisu - 1) As CZaiShisanhyoFormMeisaiData
        ' failurekbn and failurekbnTaishaku carry across sheets, so the checks at the end of each
        ' pass can stop once a month fails.
        Dim failurekbn As Integer = 0
        Dim failurekbnTaishaku As Integer = 0
        Dim shisanhyoFormUchiMeisaiDs(dataTsukisu - 1) As CZaiShisanhyoFormUchiMeisaiData

        ' Each pass builds one sheet: i picks the dataset slot and shoriTsuki the month. In
        ' monthly mode with months 10 to 12, i runs from 0 to 2 and shoriTsuki from 10 to 12.
        For i = 0 To dataTsukisu - 1
            shisanhyoFormHeaderDs(i) = New CZaiShisanhyoFormHeaderData
            shisanhyoFormMeisaiDs(i) = New CZaiShisanhyoFormMeisaiData
            shisanhyoFormUchiMeisaiDs(i) = New CZaiShisanhyoFormUchiMeisaiData
            '２．ヘッダー行のセット

            Dim shoriTsuki As Integer
            ' In cumulative mode i is only 0, so shoriTsuki equals TsukisuFrom.
            shoriTsuki = zaiShisanhyoInputData.TsukisuFrom + i
            shisanhyoFormHeaderRow = _
            shisanhyoFormHeaderDs(i).C_ZaiShisanhyoFormHeader.NewC_ZaiShisanhyoFormHeaderRow
            shisanhyoFormHeaderRow = CType(shisanhyoFormHeaderDs(i).C_ZaiShisanhyoFormHeader.NewRow, CZaiShisanhyoFormHeaderData.C_ZaiShisanhyoFormHeaderRow)

            ' GetHeaderData fills the row from the month table and may set fusenKbn when it finds
            ' sticky-note vouchers.
            shisanhyoFormHeaderRow = Me.GetHeaderData(shisanhyoFormHeaderRow, tsukisuFromDataRow, tsukisuToDataRow, tsukisuCurrentDataRow, jimushoInfoRow, getTsukisuDataResult, userContext, shoriTsuki)

            'ヘッダー行の追加
            shisanhyoFormHeaderDs(i).C_ZaiShisanhyoFormHeader.AddC_ZaiShisanhyoFormHeaderRow(shisanhyoFormHeaderRow)

            '３．明細行のセット
            '決算入力画面の状態で仕訳伝票の取得先を変える
            '--決算情報（決算フラグ）の取得
            If zaiShisanhyoInputData.KessanShiwakeKbn = 1 Then
                kessanFlg = True
            ElseIf zaiShisanhyoInputData.KessanShiwakeKbn = 0 Then
                kessanFlg = False
            End If

            ' Ratio bases for this sheet, passed to every line as kingakuShisan and
            ' kingakuJyunuri.
            Dim koseihiShisan As Decimal = 0D
            Dim koseihiJyunuri As Decimal = 0D
            ' The ratio base is the assets total for HyoKbn 1, 2 and 6, and the net sales
            ' total for 3, 4 and 5. These IDs default to 0 when the total is missing, which
            ' gives a base of 0 and ratios of 0.
            If naibuIDShisan <> 0 Then
                ' Both bases are computed once per sheet and passed to every line, so all ratios
                ' on a sheet share the same denominator.
                koseihiShisan = Getkoseihi(naibuIDShisan, naibuIDRiekiJoyokinShunyu, shoriTsuki, 0)
            Else
                koseihiShisan = 0
            End If
            If naibuIDRiekiJoyokinShunyu <> 0 Then
                koseihiJyunuri = Getkoseihi(naibuIDShisan, naibuIDRiekiJoyokinShunyu, shoriTsuki, 1)
            Else
                koseihiJyunuri = 0
            End If

            Dim kingakuTokiJunsonekiKari As Decimal
            Dim kingakuTokiJunsonekiKashi As Decimal
            ' Takes the profit total's movement for this month, or for the whole range in
            ' cumulative mode. With an ID of -1 no row matches.
            Dim tsukiToJunsoneki As Integer = shoriTsuki
            If zaiShisanhyoInputData.OutputRuiseki = RuisekiKbnRuiseki Then
                tsukiToJunsoneki = zaiShisanhyoInputData.TsukisuTo
            End If
            gokeiKamokuZandakaDataRow = gokeiKamokuZandakaData.C_ZaiGokeiKamokuZandaka.Select(String.Format("GokeiNaibuID = {0}", naibuIDTokiJunsoneki))
            If 0 < gokeiKamokuZandakaDataRow.Length Then
                kingakuTokiJunsonekiKari = 0D
                kingakuTokiJunsonekiKashi = 0D
                ' Monthly mode runs this loop once, for shoriTsuki. Cumulative mode sums from
                ' TsukisuFrom to TsukisuTo, so months 4 to 6 add the columns for 4, 5 and 6.
                For t As Integer = shoriTsuki To tsukiToJunsoneki
                    If kessanFlg Then                       '決算（処理月の決算仕訳のみ）
                        kingakuTokiJunsonekiKari = kingakuTokiJunsonekiKari + NullReplace.NDec(gokeiKamokuZandakaDataRow(0).Item(String.Format("KarikataHasseiGaku{0}", t)))
                        kingakuTokiJunsonekiKashi = kingakuTokiJunsonekiKashi + NullReplace.NDec(gokeiKamokuZandakaDataRow(0).Item(String.Format("KashikataHasseiGaku{0}", t)))

                    Else                                    '通常（期末日までの仕訳）
                        kingakuTokiJunsonekiKari = kingakuTokiJunsonekiKari + NullReplace.NDec(gokeiKamokuZandakaDataRow(0).Item(String.Format("KarikataHasseiGaku{0}KessanNashi", t)))
                        kingakuTokiJunsonekiKashi = kingakuTokiJunsonekiKashi + NullReplace.NDec(gokeiKamokuZandakaDataRow(0).Item(String.Format("KashikataHasseiGaku{0}KessanNashi", t)))
                    End If
                Next
            End If

            Dim kingakuTokiJunsonekiKariChouseikin As Decimal
            Dim kingakuTokiJunsonekiKashiChouseikin As Decimal
            ' ShotokuKingakuPL stays -1 unless the client's Kubun is 1, and in that case this
            ' select finds nothing.
            gokeiKamokuZandakaDataRow = gokeiKamokuZandakaData.C_ZaiGokeiKamokuZandaka.Select(String.Format("GokeiNaibuID = {0}", naibuIDShotokuKingakuPL))
            If 0 < gokeiKamokuZandakaDataRow.Length Then
                kingakuTokiJunsonekiKariChouseikin = 0D
                kingakuTokiJunsonekiKashiChouseikin = 0D
                For t As Integer = shoriTsuki To tsukiToJunsoneki
                    If kessanFlg Then                       '決算（処理月の決算仕訳のみ）
                        kingakuTokiJunsonekiKariChouseikin = kingakuTokiJunsonekiKariChouseikin + NullReplace.NDec(gokeiKamokuZandakaDataRow(0).Item(String.Format("KarikataHasseiGaku{0}", t)))
                        kingakuTokiJunsonekiKashiChouseikin = kingakuTokiJunsonekiKashiChouseikin + NullReplace.NDec(gokeiKamokuZandakaDataRow(0).Item(String.Format("KashikataHasseiGaku{0}", t)))

                    Else                                    '通常（期末日までの仕訳）
                        kingakuTokiJunsonekiKariChouseikin = kingakuTokiJunsonekiKariChouseikin + NullReplace.NDec(gokeiKamokuZandakaDataRow(0).Item(String.Format("KarikataHasseiGaku{0}KessanNashi", t)))
                        kingakuTokiJunsonekiKashiChouseikin = kingakuTokiJunsonekiKashiChouseikin + NullReplace.NDec(gokeiKamokuZandakaDataRow(0).Item(String.Format("KashikataHasseiGaku{0}KessanNashi", t)))
                    End If
                Next
            End If
            ' Adds the ShotokuKingakuPL movement to the profit movement; the sum feeds the
            ' name-only line in GetchohyoOrderData.
            kingakuTokiJunsonekiKari = kingakuTokiJunsonekiKari + kingakuTokiJunsonekiKariChouseikin
            kingakuTokiJunsonekiKashi = kingakuTokiJunsonekiKashi + kingakuTokiJunsonekiKashiChouseikin

            'ソートは行連番で(外部キー)
            Dim cnt As Integer

            ' Only HyoKbn 1 to 4 are produced here. A section is produced unless it is set to
            ' KessanFukumu and UchiwakeOutputKbn is not 0, which mirrors the rows
            ' ShoriChohyoOrderExData drops.
            For cnt = 1 To 6
                If cnt = 1 OrElse cnt = 2 Then
                    If zaiShisanhyoInputData.TaishakuOutputKbn <> KessanFukumu OrElse zaiShisanhyoInputData.UchiwakeOutputKbn = KessanFukumaNai Then
                        ' GetchohyoOrderData adds its lines straight into shisanhyoFormMeisaiDs(i)
                        ' and shisanhyoFormUchiMeisaiDs(i) and sets hasRecord. The row it returns
                        ' only carries into the next call.
                        shisanhyoFormMeisaiRow = GetchohyoOrderData(shisanhyoFormMeisaiRow, shisanhyoFormMeisaiDs, shisanhyoFormUchiMeisaiDs, cnt, shoriTsuki, i, koseihiShisan, koseihiJyunuri, kingakuTokiJunsonekiKari, kingakuTokiJunsonekiKashi, userContext)
                    End If
                End If

                If cnt = 3 OrElse cnt = 4 Then
                    If zaiShisanhyoInputData.SonnekiOutputKbn <> KessanFukumu OrElse zaiShisanhyoInputData.UchiwakeOutputKbn = KessanFukumaNai Then
                        shisanhyoFormMeisaiRow = GetchohyoOrderData(shisanhyoFormMeisaiRow, shisanhyoFormMeisaiDs, shisanhyoFormUchiMeisaiDs, cnt, shoriTsuki, i, koseihiShisan, koseihiJyunuri, kingakuTokiJunsonekiKari, kingakuTokiJunsonekiKashi, userContext)
                    End If
                End If

            Next


            ' Once a month fails the balance check, later months are not checked.
            ' BalanceCheckDs therefore holds the first failing month, or the last month when
            ' every month balances.
            If failurekbn <> 1 Then
                balanceCheckData = New CZaiBalanceCheckData
                balanceCheckRow = balanceCheckData.C_ZaiBalanceCheck.NewC_ZaiBalanceCheckRow
                ' MakebalanceCheck reads the assets rows and the liabilities and net assets rows
                ' saved earlier, and uses dataTsukisuDataRow to fill in the calendar month.
                balanceCheckRow = Me.MakebalanceCheck(balanceCheckRow, dataTsukisuDataRow, shoriTsuki)
                balanceCheckData.C_ZaiBalanceCheck.AddC_ZaiBalanceCheckRow(balanceCheckRow)
                failurekbn = balanceCheckData.C_ZaiBalanceCheck(0).BalanceErrorKbn
            End If

            ' The combined-account warning is checked only while combined accounts are hidden.
            ' It sticks at 1 once any month shows a nonzero balance on the combined or
            ' suspense account.
            If failurekbnTaishaku <> 1 Then
                ' ShisanhyoFukugokanjoKbn False means combined accounts are hidden from the lines,
                ' so their balances are not printed as lines.
                If outputStyleRow.ShisanhyoFukugokanjoKbn = False Then
                    Dim kamokuZandakaDataRowFukugokanjo() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
                    Dim kamokuZandakaDataRowShokuchiKanjo() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
                    ' Balance rows of every combined account. GetKamokuZandakaDataRow returns an
                    ' empty array, not Nothing, when none match.
                    kamokuZandakaDataRowFukugokanjo = Me.GetKamokuZandakaDataRow(fukugoKanjoData, kamokuZandakaData)
                    If shokuchiKanjoData IsNot Nothing Then
                        kamokuZandakaDataRowShokuchiKanjo = Me.GetKamokuZandakaDataRow(shokuchiKanjoData, kamokuZandakaData)
                    End If

                    'データ存在エラーチェック
                    If (kamokuZandakaDataRowFukugokanjo IsNot Nothing AndAlso 0 < kamokuZandakaDataRowFukugokanjo.Length) OrElse (kamokuZandakaDataRowShokuchiKanjo IsNot Nothing AndAlso 0 < kamokuZandakaDataRowShokuchiKanjo.Length) Then

                        ' Only the first matching balance row of each kind is tested.
                        ' GetKingakuFromKamoku reads shoriTsuki in monthly mode and TsukisuTo in
                        ' cumulative mode, and follows kessanFlg.
                        If 0 < kamokuZandakaDataRowFukugokanjo.Length AndAlso GetKingakuFromKamoku(shoriTsuki, zaiShisanhyoInputData.TsukisuTo, "Zandaka", kamokuZandakaDataRowFukugokanjo(0)) <> 0 Then
                            failurekbnTaishaku = 1
                        ElseIf kamokuZandakaDataRowShokuchiKanjo IsNot Nothing AndAlso 0 < kamokuZandakaDataRowShokuchiKanjo.Length AndAlso GetKingakuFromKamoku(shoriTsuki, zaiShisanhyoInputData.TsukisuTo, "Zandaka", kamokuZandakaDataRowShokuchiKanjo(0)) <> 0 Then
                            failurekbnTaishaku = 1
                        Else
                            failurekbnTaishaku = 0
                        End If
                    Else
                        failurekbnTaishaku = 0
                    End If
                Else
                    failurekbnTaishaku = 0
                End If
            End If

        Next i

        ' Breakdown rows are sorted by OutputKbn, HyoKbn, GyoRenban and KamokuCode into a new
        ' dataset. Zero or one row needs no sort.
        For k As Integer = 0 To shisanhyoFormUchiMeisaiDs.Length - 1
            Dim tempShisanhyoFormUchiMeisaiData As New CZaiShisanhyoFormUchiMeisaiData
            Dim tempShisanhyoFormUchiMeisaiRows() As CZaiShisanhyoFormUchiMeisaiData.C_ZaiShisanhyoFormUchiMeisaiRow
            If 1 < shisanhyoFormUchiMeisaiDs(k).C_ZaiShisanhyoFormUchiMeisai.Count Then
                tempShisanhyoFormUchiMeisaiRows = shisanhyoFormUchiMeisaiDs(k).C_ZaiShisanhyoFormUchiMeisai.Select("", "OutputKbn ASC, HyoKbn ASC , GyoRenban ASC , KamokuCode ASC ")
                For m As Integer = 0 To tempShisanhyoFormUchiMeisaiRows.Length - 1
                    ' ImportRow copies each row into the new table in sorted order, because a row
                    ' taken from one DataTable cannot be added to another directly.
                    tempShisanhyoFormUchiMeisaiData.C_ZaiShisanhyoFormUchiMeisai.ImportRow(tempShisanhyoFormUchiMeisaiRows(m))
                Next
                shisanhyoFormUchiMeisaiDs(k) = tempShisanhyoFormUchiMeisaiData
            End If
        Next

        ' When nothing was printed, the datasets are still returned, but BalanceCheckDs,
        ' FukugoErrorKbn, ChohyoNumber and OutputSyugouKbn are not set.
        If Not hasRecord Then
            outputResultClass.OutputDataFlg = False
            outputResultClass.ShisanhyoFormHeaderDs = shisanhyoFormHeaderDs
            outputResultClass.ShisanhyoFormMeisaiDs = shisanhyoFormMeisaiDs
            outputResultClass.ShisanhyoFormUchiMeisaiDs = shisanhyoFormUchiMeisaiDs
            ' OutputTaiKbn, OutputSonKbn and OutputMeisaiKbn are echoed from the input on both
            ' paths, and the empty-breakdown test below reads them back from the result.
            outputResultClass.OutputTaiKbn = zaiShisanhyoInputData.TaishakuOutputKbn
            outputResultClass.OutputSonKbn = zaiShisanhyoInputData.SonnekiOutputKbn
            outputResultClass.OutputMeisaiKbn = zaiShisanhyoInputData.UmeisaiOutputKbn
            outputResultClass.GyoshuKbn = basicInfoRow.GyoshuKbn
            outputResultClass.FusenshiKbn = fusenKbn
        Else

            outputResultClass.ShisanhyoFormHeaderDs = shisanhyoFormHeaderDs
            outputResultClass.ShisanhyoFormMeisaiDs = shisanhyoFormMeisaiDs
            outputResultClass.ShisanhyoFormUchiMeisaiDs = shisanhyoFormUchiMeisaiDs
            outputResultClass.BalanceCheckDs = balanceCheckData
            outputResultClass.FukugoErrorKbn = failurekbnTaishaku
            ' ChohyoNumber is 0 when the paper setting was not 4, 5 or 6.
            outputResultClass.ChohyoNumber = inputChohyoKbn
            outputResultClass.OutputDataFlg = True
            '// 個別処理対応 >>>>>START SPR 122
            If syugouKbnFlag Then
                outputResultClass.OutputSyugouKbn = 1
            Else
                outputResultClass.OutputSyugouKbn = 0
            End If
            '// 個別処理対応 <<<<<END SPR 122
            outputResultClass.OutputTaiKbn = zaiShisanhyoInputData.TaishakuOutputKbn
            outputResultClass.OutputSonKbn = zaiShisanhyoInputData.SonnekiOutputKbn
            outputResultClass.OutputMeisaiKbn = zaiShisanhyoInputData.UmeisaiOutputKbn
            outputResultClass.GyoshuKbn = basicInfoRow.GyoshuKbn
            outputResultClass.FusenshiKbn = fusenKbn
        End If

        '対象明細データが全く存在しない場合、関知しない
        Dim existData As Boolean = False

        ' existData is True if any sheet has at least one breakdown row, whether an account row or
        ' the total row added under a merged line.
        For Each UchimeisaiData As CZaiShisanhyoFormUchiMeisaiData In shisanhyoFormUchiMeisaiDs
            If UchimeisaiData.C_ZaiShisanhyoFormUchiMeisai.Count > 0 Then
                existData = True
            End If
        Next
        ' When both sections go to breakdown accounts and UmeisaiOutputKbn is 0, an empty
        ' breakdown turns OutputDataFlg off even if detail rows exist.
        If outputResultClass.OutputTaiKbn = 1 AndAlso outputResultClass.OutputSonKbn = 1 AndAlso outputResultClass.OutputMeisaiKbn = 0 AndAlso Not existData Then
            outputResultClass.OutputDataFlg = False
        End If

        ' Drops the large datasets held in members so the instance does not keep them after
        ' returning.
        getTsukisuDataResult = Nothing
        chohyoOrderExData = Nothing
        chohyoOrderExRow = Nothing
        kamokuZandakaData = Nothing
        kamokuZandakaDataRow = Nothing
        gokeiKamokuZandakaData = Nothing
        gokeiKamokuZandakaDataRow = Nothing

        Return outputResultClass

    End Function

    ''' <summary>
    ''' ヘッダーデータを取得する
    ''' </summary>
    ''' <param name="shisanhyoFormHeaderRow"></param>
    ''' <param name="tsukisuFromDataRow"></param>
    ''' <param name="tsukisuToDataRow"></param>
    ''' <param name="tsukisuCurrentDataRow"></param>
    ''' <param name="jimushoInfoRow"></param>
    ''' <param name="tsukisuData"></param>
    ''' <param name="userContext"></param>
    ''' <param name="shoriTsuki"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetHeaderData(ByVal shisanhyoFormHeaderRow As CZaiShisanhyoFormHeaderData.C_ZaiShisanhyoFormHeaderRow, ByVal tsukisuFromDataRow As CZaiTsukisuData.C_ZaiTsukisuRow, ByVal tsukisuToDataRow As CZaiTsukisuData.C_ZaiTsukisuRow,
                                   ByVal tsukisuCurrentDataRow() As CZaiTsukisuData.C_ZaiTsukisuRow, ByVal jimushoInfoRow As CmmJimushoInfoData.M_CmmJimushoInfoRow,
                                   ByVal tsukisuData As CZaiTsukisuData, ByVal userContext As UserContextData, ByVal shoriTsuki As Integer) As CZaiShisanhyoFormHeaderData.C_ZaiShisanhyoFormHeaderRow


        ' The era dates come from the first and last valid months, so the fiscal year range
        ' prints the same on every sheet.
        Dim jn As JapaneseEra
        ' The converter returns an era value with Era, Year, Month and Day, and the header stores
        ' each part in its own field.
        Dim japaneseEraConverter As New DateUtil

        jn = japaneseEraConverter.ToJapaneseEra(tsukisuFromDataRow.KikanFrom)
        shisanhyoFormHeaderRow.FromJigyoNendoEra = jn.Era
        shisanhyoFormHeaderRow.FromJigyoNendoYear = jn.Year
        shisanhyoFormHeaderRow.FromJigyoNendoMonth = jn.Month
        shisanhyoFormHeaderRow.FromJigyoNendoDay = jn.Day

        jn = japaneseEraConverter.ToJapaneseEra(tsukisuToDataRow.KikanTo)
        shisanhyoFormHeaderRow.ToJigyoNendoEra = jn.Era
        shisanhyoFormHeaderRow.ToJigyoNendoYear = jn.Year
        shisanhyoFormHeaderRow.ToJigyoNendoMonth = jn.Month
        shisanhyoFormHeaderRow.ToJigyoNendoDay = jn.Day

        Dim jn1 As String
        Dim kikanFrom As Date
        ' Monthly mode dates the sheet by its own month. Cumulative mode below dates it by
        ' TsukisuTo and adds a printed range.
        If zaiShisanhyoInputData.OutputRuiseki.Equals(RuisekiKbnNashi) Then
            '	処理期間XXX

            jn1 = String.Format("KiKbn = {0} AND YukoKbn = 1 AND Tsukisu = {1}", zaiShisanhyoInputData.KiKbn, shoriTsuki)
            ' Finds the valid row for this month; the header then takes the era, year and month of
            ' that month's KikanTo.
            tsukisuCurrentDataRow = tsukisuData.C_ZaiTsukisu.Select(jn1)

            jn = japaneseEraConverter.ToJapaneseEra(tsukisuCurrentDataRow(0).KikanTo)
            shisanhyoFormHeaderRow.OutputEra = jn.Era
            shisanhyoFormHeaderRow.OutputNen = jn.Year
            shisanhyoFormHeaderRow.OutputTsuki = jn.Month

            ' Month 13 prints 決算 instead of a month count.
            If shoriTsuki <> 13 Then
                ' For example, Tsukisu 5 prints as 5ヶ.
                shisanhyoFormHeaderRow.OutputTsukisu = CStr(tsukisuCurrentDataRow(0).Tsukisu) & "ヶ"
            Else
                shisanhyoFormHeaderRow.OutputTsukisu = "決算"
            End If

            '//　付箋箋の出力可否
            If outputStyleRow.FusenCheckKbn Then
                kikanFrom = tsukisuCurrentDataRow(0).KikanFrom
                Dim kikanTo As Date = tsukisuCurrentDataRow(0).KikanTo
                Dim fusenColor As Integer
                fusenColor = outputStyleRow.ColorKbn
                Dim kessanShiwakeKbn As Integer
                kessanShiwakeKbn = zaiShisanhyoInputData.KessanShiwakeKbn
                Dim shiwakeDenpyoDac As New ZaiFw2ShiwakeDenpyoDac
                Dim fusenNum As Integer
                ' Counts sticky-note vouchers from this month's KikanFrom to KikanTo, using the
                ' style's ColorKbn and the input's KessanShiwakeKbn. Any nonzero count marks the
                ' header.
                fusenNum = shiwakeDenpyoDac.GetFusenDenpyoCount(userContext.JimushoID, userContext.Komonsaki.NaibuID, kikanFrom, kikanTo, fusenColor, kessanShiwakeKbn, shoriTsuki, 0, Nothing, Nothing, 0)
                If fusenNum <> 0 Then
                    shisanhyoFormHeaderRow.Fusen = "付箋あり"
                    fusenKbn = 1
                Else
                    shisanhyoFormHeaderRow.Fusen = String.Empty
                End If

            End If

        ElseIf zaiShisanhyoInputData.OutputRuiseki.Equals(RuisekiKbnRuiseki) Then
            '	累積期間出力
            Dim japaneseEraFrom, japaneseEraTo As String
            Dim OutputFrom As Date

            ' Cumulative mode dates the sheet by TsukisuTo and prints the range from the first
            ' day of TsukisuFrom to the last day of TsukisuTo.
            jn1 = String.Format("KiKbn = {0} AND YukoKbn = 1 AND Tsukisu = {1}", zaiShisanhyoInputData.KiKbn, zaiShisanhyoInputData.TsukisuTo)
            ' The header date comes from the TsukisuTo row, and that row's Tsukisu gives the
            ' printed month count.
            tsukisuCurrentDataRow = tsukisuData.C_ZaiTsukisu.Select(jn1)

            jn = japaneseEraConverter.ToJapaneseEra(tsukisuCurrentDataRow(0).KikanTo)
            shisanhyoFormHeaderRow.OutputEra = jn.Era
            shisanhyoFormHeaderRow.OutputNen = jn.Year
            shisanhyoFormHeaderRow.OutputTsuki = jn.Month

            If zaiShisanhyoInputData.TsukisuTo <> 13 Then
                shisanhyoFormHeaderRow.OutputTsukisu = CStr(tsukisuCurrentDataRow(0).Tsukisu) & "ヶ"
            Else
                shisanhyoFormHeaderRow.OutputTsukisu = "決算"
            End If

            ' The TsukisuFrom row supplies the start of the printed range and OutputFrom for the
            ' sticky-note count.
            jn1 = String.Format("KiKbn = {0} AND YukoKbn = 1 AND Tsukisu = {1}", zaiShisanhyoInputData.KiKbn, zaiShisanhyoInputData.TsukisuFrom)
            tsukisuCurrentDataRow = tsukisuData.C_ZaiTsukisu.Select(jn1)

            jn = japaneseEraConverter.ToJapaneseEra(tsukisuCurrentDataRow(0).KikanFrom)
            If tsukisuCurrentDataRow.Length <> 0 Then
                OutputFrom = tsukisuCurrentDataRow(0).KikanFrom
            End If
            ' Month and day are padded to two characters, and ChangeGannen prints year 1 as 元.
            japaneseEraFrom = String.Format("{0}{1}年{2,2}月{3,2}日～", jn.Era, ChangeGannen(jn.Year), jn.Month, jn.Day)

            ' tsukisuCurrentDataRow points at the TsukisuTo row again; the sticky-note count below
            ' reads its KikanTo.
            jn1 = String.Format("KiKbn = {0} AND YukoKbn = 1 AND Tsukisu = {1}", zaiShisanhyoInputData.KiKbn, zaiShisanhyoInputData.TsukisuTo)
            tsukisuCurrentDataRow = tsukisuData.C_ZaiTsukisu.Select(jn1)

            jn = japaneseEraConverter.ToJapaneseEra(tsukisuCurrentDataRow(0).KikanTo)

            japaneseEraTo = japaneseEraFrom & String.Format("{0}{1}年{2,2}月{3,2}日", jn.Era, ChangeGannen(jn.Year), jn.Month, jn.Day)
            ' RuisekiKbn2 holds the whole printed range, with the start and end joined by ～.
            shisanhyoFormHeaderRow.RuisekiKbn2 = japaneseEraTo


            '//　付箋箋の出力可否
            If outputStyleRow.FusenCheckKbn Then
                Dim kikanTo As Date = tsukisuCurrentDataRow(0).KikanTo
                Dim fusenColor As Integer
                fusenColor = outputStyleRow.ColorKbn
                Dim kessanShiwakeKbn As Integer
                kessanShiwakeKbn = zaiShisanhyoInputData.KessanShiwakeKbn
                Dim shiwakeDenpyoDac As New ZaiFw2ShiwakeDenpyoDac
                Dim fusenNum As Integer
                ' Passes shoriTsuki, which equals TsukisuFrom in cumulative mode.
                fusenNum = shiwakeDenpyoDac.GetFusenDenpyoCount(userContext.JimushoID, userContext.Komonsaki.NaibuID, OutputFrom, kikanTo, fusenColor, kessanShiwakeKbn, shoriTsuki, 0, Nothing, Nothing, 0)
                If fusenNum <> 0 Then
                    shisanhyoFormHeaderRow.Fusen = "付箋あり"
                    fusenKbn = 1
                Else
                    shisanhyoFormHeaderRow.Fusen = String.Empty
                End If
            End If
        End If


        '帳票区分
        shisanhyoFormHeaderRow.ChohyoKbn = zaiShisanhyoInputData.ChohyoKbn


        '累積期間割り当て
        '	    	累積期間無
        If zaiShisanhyoInputData.OutputRuiseki.Equals(RuisekiKbnNashi) Then
            ' RuisekiKbn1 is blank on monthly sheets and 累積期間 on the cumulative sheet, so the form
            ' can label the period.
            shisanhyoFormHeaderRow.RuisekiKbn1 = ""
            '	    	累積期間有
        ElseIf zaiShisanhyoInputData.OutputRuiseki.Equals(RuisekiKbnRuiseki) Then
            shisanhyoFormHeaderRow.RuisekiKbn1 = "累積期間"
        End If

        ' The client code and name come from the user context, not from the basic-info data.
        shisanhyoFormHeaderRow.KomonsakiCode = userContext.Komonsaki.KomonsakiID
        shisanhyoFormHeaderRow.KomonsakiName = userContext.Komonsaki.Name

        ' KingakuTanni 0 is yen and 1 is thousands; other values leave Tanni unset.
        If zaiShisanhyoInputData.KingakuTanni.Equals(0) Then
            shisanhyoFormHeaderRow.Tanni = "円"
        ElseIf zaiShisanhyoInputData.KingakuTanni.Equals(1) Then
            shisanhyoFormHeaderRow.Tanni = "千円"
        End If
        shisanhyoFormHeaderRow.JimushoName = jimushoInfoRow.JimushoName

        Return shisanhyoFormHeaderRow


    End Function
    '
    '
    '
    Private Function Getkoseihi(ByVal shisanKamokuNaibuID As Integer, ByVal junuriageKamokuNaibuID As Integer, ByVal shoriTsuki As Integer, ByVal shoriContents As Integer) As Decimal

        ' Returns the assets total (shoriContents 0) or the net sales total (1) as a ratio base
        ' for one sheet. The return value stays at the Decimal default of 0 when the total row is
        ' missing or shoriContents is neither value.
        Dim kingakuJyunuri As Decimal = 0D
        Dim kingakuShisan As Decimal = 0D

        If shoriContents = 0 Then
            kingakuShisan = 0D

            ' Overwrites the shared gokeiKamokuZandakaDataRow member. GetchohyoOrderData clears it
            ' before each line, so nothing carries over.
            gokeiKamokuZandakaDataRow = gokeiKamokuZandakaData.C_ZaiGokeiKamokuZandaka.Select(String.Format("GokeiNaibuID = {0}", shisanKamokuNaibuID))

            If 0 < gokeiKamokuZandakaDataRow.Length Then

                ' Months outside 1 to 13 leave the base at 0.
                If zaiShisanhyoInputData.OutputRuiseki.Equals(RuisekiKbnNashi) Then
                    ' Monthly mode takes the balance at the sheet's month, so month 7 reads
                    ' Zandaka7.
                    Select Case shoriTsuki
                        Case 1
                            kingakuShisan = gokeiKamokuZandakaDataRow(0).Zandaka1
                        Case 2
                            kingakuShisan = gokeiKamokuZandakaDataRow(0).Zandaka2
                        Case 3
                            kingakuShisan = gokeiKamokuZandakaDataRow(0).Zandaka3
                        Case 4
                            kingakuShisan = gokeiKamokuZandakaDataRow(0).Zandaka4
                        Case 5
                            kingakuShisan = gokeiKamokuZandakaDataRow(0).Zandaka5
                        Case 6
                            kingakuShisan = gokeiKamokuZandakaDataRow(0).Zandaka6
                        Case 7
                            kingakuShisan = gokeiKamokuZandakaDataRow(0).Zandaka7
                        Case 8
                            kingakuShisan = gokeiKamokuZandakaDataRow(0).Zandaka8
                        Case 9
                            kingakuShisan = gokeiKamokuZandakaDataRow(0).Zandaka9
                        Case 10
                            kingakuShisan = gokeiKamokuZandakaDataRow(0).Zandaka10
                        Case 11
                            kingakuShisan = gokeiKamokuZandakaDataRow(0).Zandaka11
                        Case 12
                            kingakuShisan = gokeiKamokuZandakaDataRow(0).Zandaka12
                        Case 13
                            kingakuShisan = gokeiKamokuZandakaDataRow(0).Zandaka13
                    End Select

                ElseIf zaiShisanhyoInputData.OutputRuiseki.Equals(RuisekiKbnRuiseki) Then
                    ' Cumulative mode takes the balance at the end of the range, so months 4 to 6
                    ' read Zandaka6.
                    Select Case (zaiShisanhyoInputData.TsukisuTo)
                        Case 1
                            kingakuShisan = gokeiKamokuZandakaDataRow(0).Zandaka1
                        Case 2
                            kingakuShisan = gokeiKamokuZandakaDataRow(0).Zandaka2
                        Case 3
                            kingakuShisan = gokeiKamokuZandakaDataRow(0).Zandaka3
                        Case 4
                            kingakuShisan = gokeiKamokuZandakaDataRow(0).Zandaka4
                        Case 5
                            kingakuShisan = gokeiKamokuZandakaDataRow(0).Zandaka5
                        Case 6
                            kingakuShisan = gokeiKamokuZandakaDataRow(0).Zandaka6
                        Case 7
                            kingakuShisan = gokeiKamokuZandakaDataRow(0).Zandaka7
                        Case 8
                            kingakuShisan = gokeiKamokuZandakaDataRow(0).Zandaka8
                        Case 9
                            kingakuShisan = gokeiKamokuZandakaDataRow(0).Zandaka9
                        Case 10
                            kingakuShisan = gokeiKamokuZandakaDataRow(0).Zandaka10
                        Case 11
                            kingakuShisan = gokeiKamokuZandakaDataRow(0).Zandaka11
                        Case 12
                            kingakuShisan = gokeiKamokuZandakaDataRow(0).Zandaka12
                        Case 13
                            kingakuShisan = gokeiKamokuZandakaDataRow(0).Zandaka13
                    End Select
                End If

                Dim seifuKbn As String

                ' Only the filtered order rows are searched, so if the total's row was not
                ' kept, no sign flip happens.
                chohyoOrderExRow = chohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format("InyoKamokuNaibuID = {0}", shisanKamokuNaibuID))

                If 0 < chohyoOrderExRow.Length Then
                    seifuKbn = chohyoOrderExRow(0).SeifuKbn

                    ' A total whose order row has SeifuKbn M is negated: a stored -8,000,000
                    ' becomes a base of 8,000,000. This matches the flip MakeMeisaiData applies to
                    ' that total's printed amounts.
                    If seifuKbn.Equals("M") Then
                        kingakuShisan = kingakuShisan * (-1)
                    End If
                End If

                Getkoseihi = kingakuShisan

            End If

        ElseIf shoriContents = 1 Then

            kingakuJyunuri = 0D

            ' Same steps as the assets branch, for the net sales total whose ID depends on
            ' GyoshuKbn.
            gokeiKamokuZandakaDataRow = gokeiKamokuZandakaData.C_ZaiGokeiKamokuZandaka.Select(String.Format("GokeiNaibuID = {0}", junuriageKamokuNaibuID))

            If 0 < gokeiKamokuZandakaDataRow.Length Then

                If zaiShisanhyoInputData.OutputRuiseki.Equals(RuisekiKbnNashi) Then
                    Select Case shoriTsuki
                        Case 1
                            kingakuJyunuri = gokeiKamokuZandakaDataRow(0).Zandaka1
                        Case 2
                            kingakuJyunuri = gokeiKamokuZandakaDataRow(0).Zandaka2
                        Case 3
                            kingakuJyunuri = gokeiKamokuZandakaDataRow(0).Zandaka3
                        Case 4
                            kingakuJyunuri = gokeiKamokuZandakaDataRow(0).Zandaka4
                        Case 5
                            kingakuJyunuri = gokeiKamokuZandakaDataRow(0).Zandaka5
                        Case 6
                            kingakuJyunuri = gokeiKamokuZandakaDataRow(0).Zandaka6
                        Case 7
                            kingakuJyunuri = gokeiKamokuZandakaDataRow(0).Zandaka7
                        Case 8
                            kingakuJyunuri = gokeiKamokuZandakaDataRow(0).Zandaka8
                        Case 9
                            kingakuJyunuri = gokeiKamokuZandakaDataRow(0).Zandaka9
                        Case 10
                            kingakuJyunuri = gokeiKamokuZandakaDataRow(0).Zandaka10
                        Case 11
                            kingakuJyunuri = gokeiKamokuZandakaDataRow(0).Zandaka11
                        Case 12
                            kingakuJyunuri = gokeiKamokuZandakaDataRow(0).Zandaka12
                        Case 13
                            kingakuJyunuri = gokeiKamokuZandakaDataRow(0).Zandaka13
                    End Select

                ElseIf zaiShisanhyoInputData.OutputRuiseki.Equals(RuisekiKbnRuiseki) Then
                    Select Case (zaiShisanhyoInputData.TsukisuTo)
                        Case 1
                            kingakuJyunuri = gokeiKamokuZandakaDataRow(0).Zandaka1
                        Case 2
                            kingakuJyunuri = gokeiKamokuZandakaDataRow(0).Zandaka2
                        Case 3
                            kingakuJyunuri = gokeiKamokuZandakaDataRow(0).Zandaka3
                        Case 4
                            kingakuJyunuri = gokeiKamokuZandakaDataRow(0).Zandaka4
                        Case 5
                            kingakuJyunuri = gokeiKamokuZandakaDataRow(0).Zandaka5
                        Case 6
                            kingakuJyunuri = gokeiKamokuZandakaDataRow(0).Zandaka6
                        Case 7
                            kingakuJyunuri = gokeiKamokuZandakaDataRow(0).Zandaka7
                        Case 8
                            kingakuJyunuri = gokeiKamokuZandakaDataRow(0).Zandaka8
                        Case 9
                            kingakuJyunuri = gokeiKamokuZandakaDataRow(0).Zandaka9
                        Case 10
                            kingakuJyunuri = gokeiKamokuZandakaDataRow(0).Zandaka10
                        Case 11
                            kingakuJyunuri = gokeiKamokuZandakaDataRow(0).Zandaka11
                        Case 12
                            kingakuJyunuri = gokeiKamokuZandakaDataRow(0).Zandaka12
                        Case 13
                            kingakuJyunuri = gokeiKamokuZandakaDataRow(0).Zandaka13
                    End Select
                End If

                chohyoOrderExRow = chohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format("InyoKamokuNaibuID = {0}", junuriageKamokuNaibuID))

                If 0 < chohyoOrderExRow.Length Then
                    Dim seifuKbn As String

                    seifuKbn = chohyoOrderExRow(0).SeifuKbn

                    If seifuKbn.Equals("M") Then
                        kingakuJyunuri = kingakuJyunuri * (-1)
                    End If
                End If

                Getkoseihi = kingakuJyunuri

            End If

        End If
    End Function
    '
    '
    '
    Private Function GetchohyoOrderData(ByVal shisanhyoFormMeisaiRow As CZaiShisanhyoFormMeisaiData.C_ZaiShisanhyoFormMeisaiRow, ByVal shisanhyoFormMeisaiDs() As CZaiShisanhyoFormMeisaiData, ByVal shisanhyoFormUchiDs() As CZaiShisanhyoFormUchiMeisaiData, ByVal hyoKbn As Integer, ByVal shoriTsuki As Integer, ByVal count As Integer, ByVal kingakuShisan As Decimal, ByVal kingakuJyunuri As Decimal, ByVal kariTokiJunsoneki As Decimal, ByVal kashiTokiJunsoneki As Decimal, ByVal userContext As UserContextData) As CZaiShisanhyoFormMeisaiData.C_ZaiShisanhyoFormMeisaiRow
        ' Clears the shared members so MakeMeisaiData reads nothing left over from the previous
        ' section or sheet.
        chohyoOrderExRowNN = Nothing
        kamokuZandakaDataRow = Nothing
        gokeiKamokuZandakaDataRow = Nothing
        chohyoOrderExRowC = Nothing
        ' Rows are taken in GyoRenban order, and the line skip below depends on that.
        chohyoOrderExRow = chohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format("HyoKbn = {0}", hyoKbn), "GyoRenban ASC")

        Dim chohyoOrderCount As Integer
        For chohyoOrderCount = 0 To chohyoOrderExRow.Length - 1
            chohyoOrderExRowC = Nothing
            kamokuZandakaDataRow = Nothing
            gokeiKamokuZandakaDataRow = Nothing
            ' sakujoKbnGyoKbn0 True means a line is built for this position; every branch below
            ' sets it.
            Dim sakujoKbnGyoKbn0 As Boolean
            ' kamokuCount stays 0 for single-row lines. Only ShoriKamokuZandakaData raises it, and
            ' that is what makes a breakdown print.
            kamokuCount = 0
            ' All order rows with this HyoKbn and GyoRenban form one printed line. More than
            ' one row means several accounts share the line, and their balances are merged
            ' below.
            chohyoOrderExRowNN = chohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format("HyoKbn = {0} AND GyoRenban = {1}", hyoKbn, chohyoOrderExRow(chohyoOrderCount).GyoRenban), "GyoKbn ASC, GyoRenban ASC, KamokuCodeChar ASC")
            ' A single order row reads account balances for GyoKbn 0 or total balances for GyoKbn
            ' 2. MakeMeisaiData uses element 0 of the array found.
            If chohyoOrderExRowNN.Length = 1 Then
                If chohyoOrderExRowNN(0).GyoKbn.Equals("0") Then
                    kamokuZandakaDataRow = kamokuZandakaData.C_ZaiKamokuZandaka.Select(String.Format("KamokuNaibuID = {0}", chohyoOrderExRowNN(0).InyoKamokuNaibuID))

                ElseIf chohyoOrderExRowNN(0).GyoKbn.Equals("2") Then
                    gokeiKamokuZandakaDataRow = gokeiKamokuZandakaData.C_ZaiGokeiKamokuZandaka.Select(String.Format("GokeiNaibuID = {0}", chohyoOrderExRowNN(0).InyoKamokuNaibuID))
                End If

                chohyoOrderExRowC = chohyoOrderExRowNN(0)
                ' The line is built even when no balance row matched; MakeMeisaiData then fills
                ' only HyoKbn, GyoRenban and GyoKbn.
                sakujoKbnGyoKbn0 = True

            ElseIf 1 < chohyoOrderExRowNN.Length Then
                ' Builds a filter such as "(KamokuNaibuID = 10 OR KamokuNaibuID = 11) " from
                ' the IDs on this line.
                Dim work As New System.Text.StringBuilder
                work.Append("(")
                Dim i As Integer
                For i = 0 To chohyoOrderExRowNN.Length - 1
                    work.Append("KamokuNaibuID = ")
                    work.Append(chohyoOrderExRowNN(i).InyoKamokuNaibuID.ToString)
                    If i = chohyoOrderExRowNN.Length - 1 Then
                        work.Append(") ")
                    Else
                        work.Append(" OR ")
                    End If
                Next

                ' The line's balance rows, sorted by KamokuCodeChar, are handed to
                ' MakeKamokuZandakaData through the kamokuZandakaDataRow member.
                kamokuZandakaDataRow = kamokuZandakaData.C_ZaiKamokuZandaka.Select(work.ToString, "KamokuCodeChar ASC")
                ' Replaces the matched rows with the merged or chosen row. An empty result
                ' drops the line.
                kamokuZandakaDataRow = MakeKamokuZandakaData(shoriTsuki)

                If kamokuZandakaDataRow.Length = 0 Then
                    sakujoKbnGyoKbn0 = False
                Else
                    sakujoKbnGyoKbn0 = True
                End If

                '複数件の場合は、行連番を１つ進める
                chohyoOrderCount = chohyoOrderCount + (chohyoOrderExRowNN.Length - 1)

            Else
                sakujoKbnGyoKbn0 = False
                'データなしのため何もしない

            End If

            If sakujoKbnGyoKbn0 Then
                '明細内容の作成
                shisanhyoFormMeisaiRow = shisanhyoFormMeisaiDs(count).C_ZaiShisanhyoFormMeisai.NewC_ZaiShisanhyoFormMeisaiRow
                '特別処理フラグ 名前のみの行のみ作成
                Dim outputName As Boolean = False

                ' Name-only lines apply only to corporate clients (Kubun 0) at these fixed
                ' positions.
                If userContext.Komonsaki.Kubun = 0 Then
                    '法人の正味財産増減計算書/** 「増減等の差額」**/
                    If gyoShuKbn.Equals(GyoshuKbnIppan) AndAlso outputStyleRow.ShisanhyoPaperKbn.Equals("4") AndAlso chohyoOrderExRowC.HyoKbn = 4 AndAlso chohyoOrderExRowC.GyoRenban = 15 Then
                        outputName = True
                        '医療法人の財産表         　/** 「正味財産の部」**/
                    ElseIf gyoShuKbn.Equals(GyoshuKbnIgyo) AndAlso outputStyleRow.ShisanhyoPaperKbn.Equals("4") AndAlso chohyoOrderExRowC.HyoKbn = 3 AndAlso chohyoOrderExRowC.GyoRenban = 62 Then
                        outputName = True
                    End If
                End If

                '名前首だけ更新処理
                If outputName Then
                    '個別処理
                    shisanhyoFormMeisaiRow.HyoKbn = chohyoOrderExRowC.HyoKbn
                    ' Name-only lines take their position fields from the order row, have no code
                    ' and zero balances, and get a ratio of 0.
                    shisanhyoFormMeisaiRow.GyoRenban = chohyoOrderExRowC.GyoRenban
                    shisanhyoFormMeisaiRow.GyoKbn = chohyoOrderExRowC.GyoKbn
                    ' Half-width and full-width spaces are removed from printed names.
                    shisanhyoFormMeisaiRow.KamokuName = Replace(Replace(chohyoOrderExRowC.KamokuHyojiName, " ", String.Empty), "　", String.Empty)
                    shisanhyoFormMeisaiRow.KamokuCode = String.Empty
                    shisanhyoFormMeisaiRow.ZengetsuZandaka = 0
                    ' Both movement columns show the larger of the two profit movements: debit
                    ' 500 and credit 300 put 500 in each. When the two are equal, the credit
                    ' figure is used.
                    If zaiShisanhyoInputData.ChohyoKbn = ChohyoKbnShisanHyo Then
                        If kashiTokiJunsoneki < kariTokiJunsoneki Then
                            shisanhyoFormMeisaiRow.KarikataHasseiGaku = kariTokiJunsoneki
                            shisanhyoFormMeisaiRow.KashikataHasseiGaku = kariTokiJunsoneki
                        Else
                            shisanhyoFormMeisaiRow.KarikataHasseiGaku = kashiTokiJunsoneki
                            shisanhyoFormMeisaiRow.KashikataHasseiGaku = kashiTokiJunsoneki
                        End If
                    ElseIf zaiShisanhyoInputData.ChohyoKbn = ChohyoKbnSeisanHyo Then
                        '正味財産増減計算書は0に固定
                        shisanhyoFormMeisaiRow.KarikataHasseiGaku = 0
                        shisanhyoFormMeisaiRow.KashikataHasseiGaku = 0
                    End If
                    shisanhyoFormMeisaiRow.TougetsuZandaka = 0
                    shisanhyoFormMeisaiRow.Kouseihi = 0
                ElseIf outputStyleRow.ShisanhyoPaperKbn.Equals("5") AndAlso chohyoOrderExRowC.HyoKbn = 3 AndAlso chohyoOrderExRowC.GyoRenban = 60 Then

                    'データセット
                    shisanhyoFormMeisaiRow.HyoKbn = chohyoOrderExRowC.HyoKbn
                    shisanhyoFormMeisaiRow.GyoRenban = chohyoOrderExRowC.GyoRenban
                    shisanhyoFormMeisaiRow.GyoKbn = chohyoOrderExRowC.GyoKbn
                    shisanhyoFormMeisaiRow.KamokuName = Replace(Replace(chohyoOrderExRowC.GokeiHyojiName, " ", String.Empty), "　", String.Empty)
                    shisanhyoFormMeisaiRow.KamokuCode = ""

                    ' Each element ID is resolved to a total ID. A missing one is stored as -1,
                    ' which matches no order row and is skipped in the loop below.
                    Dim gokeiKamokuLogic As New ZaiFwGokeiKamokuLogic
                    Dim gokeiKamokuData As ZaiGokeiKamokuData
                    Dim kurikoshiZoekiFuekiNaibuId As New ArrayList

                    gokeiKamokuData = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "UriageGenka")
                    If gokeiKamokuData IsNot Nothing AndAlso gokeiKamokuData.M_ZaiGokeiKamoku.Count <> 0 Then
                        kurikoshiZoekiFuekiNaibuId.Add(gokeiKamokuData.M_ZaiGokeiKamoku(0).GokeiNaibuID)
                    Else
                        kurikoshiZoekiFuekiNaibuId.Add(-1)
                    End If
                    gokeiKamokuData = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "KengyoUriageGenka")
                    If gokeiKamokuData IsNot Nothing AndAlso gokeiKamokuData.M_ZaiGokeiKamoku.Count <> 0 Then
                        kurikoshiZoekiFuekiNaibuId.Add(gokeiKamokuData.M_ZaiGokeiKamoku(0).GokeiNaibuID)
                    Else
                        kurikoshiZoekiFuekiNaibuId.Add(-1)
                    End If
                    gokeiKamokuData = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "Hankanhi")
                    If gokeiKamokuData IsNot Nothing AndAlso gokeiKamokuData.M_ZaiGokeiKamoku.Count <> 0 Then
                        kurikoshiZoekiFuekiNaibuId.Add(gokeiKamokuData.M_ZaiGokeiKamoku(0).GokeiNaibuID)
                    Else
                        kurikoshiZoekiFuekiNaibuId.Add(-1)
                    End If
                    gokeiKamokuData = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "EigyogaiHiyo")
                    If gokeiKamokuData IsNot Nothing AndAlso gokeiKamokuData.M_ZaiGokeiKamoku.Count <> 0 Then
                        kurikoshiZoekiFuekiNaibuId.Add(gokeiKamokuData.M_ZaiGokeiKamoku(0).GokeiNaibuID)
                    Else
                        kurikoshiZoekiFuekiNaibuId.Add(-1)
                    End If
                    gokeiKamokuData = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "TokubetsuSonshitsu")
                    If gokeiKamokuData IsNot Nothing AndAlso gokeiKamokuData.M_ZaiGokeiKamoku.Count <> 0 Then
                        kurikoshiZoekiFuekiNaibuId.Add(gokeiKamokuData.M_ZaiGokeiKamoku(0).GokeiNaibuID)
                    Else
                        kurikoshiZoekiFuekiNaibuId.Add(-1)
                    End If
                    gokeiKamokuData = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "ZeibikimaeTokiRieki")
                    If gokeiKamokuData IsNot Nothing AndAlso gokeiKamokuData.M_ZaiGokeiKamoku.Count <> 0 Then
                        kurikoshiZoekiFuekiNaibuId.Add(gokeiKamokuData.M_ZaiGokeiKamoku(0).GokeiNaibuID)
                    Else
                        kurikoshiZoekiFuekiNaibuId.Add(-1)
                    End If

                    '//　内訳行票データ
                    Dim shisanhyoFormMeisaiData As New CZaiShisanhyoFormMeisaiData
                    Dim shisanhyoFormMeisaiData2 As CZaiShisanhyoFormMeisaiData.C_ZaiShisanhyoFormMeisaiRow

                    For k As Integer = 0 To kurikoshiZoekiFuekiNaibuId.Count - 1
                        Dim naibuRow1 As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
                        Dim naibuRow1Array As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow()

                        ' Finds the total's order row in the filtered order data; its sign and
                        ' presentation flags are used to compute that total.
                        naibuRow1Array = chohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format(" InyoKamokuNaibuID = {0}", NullReplace.NInt(kurikoshiZoekiFuekiNaibuId(k))))
                        ' A total is included only if its row was kept by
                        ' ShoriChohyoOrderExData, so totals that were not kept add nothing.
                        If 0 < naibuRow1Array.Length Then
                            naibuRow1 = naibuRow1Array(0)
                        Else
                            Continue For
                        End If
                        Dim kamokuZandakaRows() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
                        kamokuZandakaRows = gokeiKamokuZandakaData.C_ZaiGokeiKamokuZandaka.Select(String.Format("GokeiNaibuID = {0}", NullReplace.NInt(kurikoshiZoekiFuekiNaibuId(k))))
                        If 0 < kamokuZandakaRows.Length Then
                            '　データ作成
                            shisanhyoFormMeisaiData2 = shisanhyoFormMeisaiData.C_ZaiShisanhyoFormMeisai.NewC_ZaiShisanhyoFormMeisaiRow

                            '　合計項目用データ作成処理
                            shisanhyoFormMeisaiData2 = MakeMeisaiDataGokei(shoriTsuki, kingakuShisan, kingakuJyunuri, shisanhyoFormMeisaiData2, naibuRow1, kamokuZandakaRows)
                            shisanhyoFormMeisaiData.C_ZaiShisanhyoFormMeisai.AddC_ZaiShisanhyoFormMeisaiRow(shisanhyoFormMeisaiData2)
                        End If
                    Next

                    ' Adds a row for each account tagged RangeSonnekiChoseiShishutsu that has both
                    ' an order row and a balance row with a null HojoNaibuID.
                    AddKamokuMeisaiByYosoShikibetsuID(userContext, YosoSonnekiChoseiShishutsu, shisanhyoFormMeisaiData, shoriTsuki, kingakuShisan, kingakuJyunuri)

                    ' 項目不統一対応 >>>>>START SPR 111
                    For k As Integer = 0 To shisanhyoFormMeisaiData.C_ZaiShisanhyoFormMeisai.Count - 1
                        ' The line's four amounts are plain sums of the component rows, each
                        ' already signed by its own order row. For example, component closing
                        ' balances of 6,000 and -1,500 give 4,500.
                        shisanhyoFormMeisaiRow.ZengetsuZandaka = shisanhyoFormMeisaiRow.ZengetsuZandaka + shisanhyoFormMeisaiData.C_ZaiShisanhyoFormMeisai(k).ZengetsuZandaka
                        shisanhyoFormMeisaiRow.TougetsuZandaka = shisanhyoFormMeisaiRow.TougetsuZandaka + shisanhyoFormMeisaiData.C_ZaiShisanhyoFormMeisai(k).TougetsuZandaka
                        shisanhyoFormMeisaiRow.KarikataHasseiGaku = shisanhyoFormMeisaiRow.KarikataHasseiGaku + shisanhyoFormMeisaiData.C_ZaiShisanhyoFormMeisai(k).KarikataHasseiGaku
                        shisanhyoFormMeisaiRow.KashikataHasseiGaku = shisanhyoFormMeisaiRow.KashikataHasseiGaku + shisanhyoFormMeisaiData.C_ZaiShisanhyoFormMeisai(k).KashikataHasseiGaku


                    Next
                    '今期残高構成比(財産)
                    If zaiShisanhyoInputData.ChohyoKbn = ChohyoKbnShisanHyo Then
                        If (chohyoOrderExRowC.HyoKbn = 1 OrElse chohyoOrderExRowC.HyoKbn = 2 OrElse chohyoOrderExRowC.HyoKbn = 6) Then
                            If 0 <> kingakuShisan Then
                                shisanhyoFormMeisaiRow.Kouseihi = Math.RoundDown(shisanhyoFormMeisaiRow.TougetsuZandaka / kingakuShisan * 100, 2)
                            Else
                                'ZAI-191   0割対応
                                shisanhyoFormMeisaiRow.Kouseihi = 0
                            End If
                        Else
                            '正味財産増減計算書の場合、正味財産増減額の構成比は計算式が異なる
                            'HDM-684 >>>>>START
                            If chohyoOrderExRowC.HyoKbn = 3 OrElse chohyoOrderExRowC.HyoKbn = 4 OrElse chohyoOrderExRowC.HyoKbn = 5 Then
                                'HDM-684 <<<<<END
                                If 0 <> kingakuJyunuri Then
                                    shisanhyoFormMeisaiRow.Kouseihi = Math.RoundDown(shisanhyoFormMeisaiRow.TougetsuZandaka / kingakuJyunuri * 100, 2)
                                Else
                                    'ZAI-191   0割対応
                                    shisanhyoFormMeisaiRow.Kouseihi = 0
                                End If
                            End If
                        End If
                    Else
                        '先月末残高構成比(正味財産増減計算書)
                        If zaiShisanhyoInputData.ChohyoKbn = ChohyoKbnSeisanHyo Then
                            If (chohyoOrderExRowC.HyoKbn = 1 OrElse chohyoOrderExRowC.HyoKbn = 2 OrElse chohyoOrderExRowC.HyoKbn = 6) Then
                                If 0 <> kingakuShisan Then
                                    shisanhyoFormMeisaiRow.Kouseihi = Math.RoundDown(shisanhyoFormMeisaiRow.ZengetsuZandaka / kingakuShisan * 100, 2)
                                Else
                                    shisanhyoFormMeisaiRow.Kouseihi = 0
                                End If
                            Else
                                '正味財産増減計算書の場合、正味財産増減額の構成比は計算式が異なる
                                'HDM-684 >>>>>START
                                If chohyoOrderExRowC.HyoKbn = 3 OrElse chohyoOrderExRowC.HyoKbn = 4 OrElse chohyoOrderExRowC.HyoKbn = 5 Then
                                    'HDM-684 <<<<<END
                                    If 0 <> kingakuJyunuri Then
                                        shisanhyoFormMeisaiRow.Kouseihi = Math.RoundDown(shisanhyoFormMeisaiRow.ZengetsuZandaka / kingakuJyunuri * 100, 2)
                                    Else
                                        shisanhyoFormMeisaiRow.Kouseihi = 0
                                    End If
                                End If
                            End If
                        End If
                    End If
                    ' 項目不統一対応 <<<<<END SPR 111

                ElseIf outputStyleRow.ShisanhyoPaperKbn.Equals("5") AndAlso chohyoOrderExRowC.HyoKbn = 4 AndAlso chohyoOrderExRowC.GyoRenban = 20 Then

                    'データセット
                    shisanhyoFormMeisaiRow.HyoKbn = chohyoOrderExRowC.HyoKbn
                    shisanhyoFormMeisaiRow.GyoRenban = chohyoOrderExRowC.GyoRenban
                    shisanhyoFormMeisaiRow.GyoKbn = chohyoOrderExRowC.GyoKbn
                    shisanhyoFormMeisaiRow.KamokuName = Replace(Replace(chohyoOrderExRowC.GokeiHyojiName, " ", String.Empty), "　", String.Empty)
                    shisanhyoFormMeisaiRow.KamokuCode = ""


                    Dim gokeiKamokuLogic As New ZaiFwGokeiKamokuLogic
                    Dim zaiFwGokeiKamokuData As ZaiGokeiKamokuData
                    Dim kurikoshiZoekiFuekiNaibuId As New ArrayList

                    ' GyoshuKbn is read again through ZaiFwBasicInfoLogic. As in CreateReportData,
                    ' code 2 picks JunUriageKei.
                    Dim basicInfoData As ZaiBasicInfoData = New ZaiFwBasicInfoLogic().GetBasicInfoData(userContext)

                    If basicInfoData.M_ZaiBasicInfo(0).GyoshuKbn.Equals("2") Then
                        zaiFwGokeiKamokuData = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "JunUriageKei")
                    Else
                        zaiFwGokeiKamokuData = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "JunUriage")
                    End If
                    If zaiFwGokeiKamokuData IsNot Nothing AndAlso zaiFwGokeiKamokuData.M_ZaiGokeiKamoku.Count <> 0 Then
                        kurikoshiZoekiFuekiNaibuId.Add(zaiFwGokeiKamokuData.M_ZaiGokeiKamoku(0).GokeiNaibuID)
                    Else
                        kurikoshiZoekiFuekiNaibuId.Add(-1)
                    End If

                    zaiFwGokeiKamokuData = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "KengyoUriagedaka")
                    If zaiFwGokeiKamokuData IsNot Nothing AndAlso zaiFwGokeiKamokuData.M_ZaiGokeiKamoku.Count <> 0 Then
                        kurikoshiZoekiFuekiNaibuId.Add(zaiFwGokeiKamokuData.M_ZaiGokeiKamoku(0).GokeiNaibuID)
                    Else
                        kurikoshiZoekiFuekiNaibuId.Add(-1)
                    End If

                    zaiFwGokeiKamokuData = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "EigyogaiShueki")
                    If zaiFwGokeiKamokuData IsNot Nothing AndAlso zaiFwGokeiKamokuData.M_ZaiGokeiKamoku.Count <> 0 Then
                        kurikoshiZoekiFuekiNaibuId.Add(zaiFwGokeiKamokuData.M_ZaiGokeiKamoku(0).GokeiNaibuID)
                    Else
                        kurikoshiZoekiFuekiNaibuId.Add(-1)
                    End If

                    zaiFwGokeiKamokuData = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "TokubetsuRieki")
                    If zaiFwGokeiKamokuData IsNot Nothing AndAlso zaiFwGokeiKamokuData.M_ZaiGokeiKamoku.Count <> 0 Then
                        kurikoshiZoekiFuekiNaibuId.Add(zaiFwGokeiKamokuData.M_ZaiGokeiKamoku(0).GokeiNaibuID)
                    Else
                        kurikoshiZoekiFuekiNaibuId.Add(-1)
                    End If


                    '//　内訳行票データ
                    Dim shisanhyoFormMeisaiData As New CZaiShisanhyoFormMeisaiData
                    Dim shisanhyoFormMeisaiData2 As CZaiShisanhyoFormMeisaiData.C_ZaiShisanhyoFormMeisaiRow

                    For k As Integer = 0 To kurikoshiZoekiFuekiNaibuId.Count - 1
                        Dim naibuRow1 As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
                        Dim naibuRow1Array As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow()

                        naibuRow1Array = chohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format(" InyoKamokuNaibuID = {0}", NullReplace.NInt(kurikoshiZoekiFuekiNaibuId(k))))
                        If 0 < naibuRow1Array.Length Then
                            naibuRow1 = naibuRow1Array(0)
                        Else
                            Continue For
                        End If
                        Dim kamokuZandakaRows() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
                        kamokuZandakaRows = gokeiKamokuZandakaData.C_ZaiGokeiKamokuZandaka.Select(String.Format("GokeiNaibuID = {0}", NullReplace.NInt(kurikoshiZoekiFuekiNaibuId(k))))
                        If 0 < kamokuZandakaRows.Length Then
                            '　データ作成
                            shisanhyoFormMeisaiData2 = shisanhyoFormMeisaiData.C_ZaiShisanhyoFormMeisai.NewC_ZaiShisanhyoFormMeisaiRow

                            '　合計項目用データ作成処理
                            shisanhyoFormMeisaiData2 = MakeMeisaiDataGokei(shoriTsuki, kingakuShisan, kingakuJyunuri, shisanhyoFormMeisaiData2, naibuRow1, kamokuZandakaRows)
                            shisanhyoFormMeisaiData.C_ZaiShisanhyoFormMeisai.AddC_ZaiShisanhyoFormMeisaiRow(shisanhyoFormMeisaiData2)
                        End If
                    Next

                    AddKamokuMeisaiByYosoShikibetsuID(userContext, YosoSonnekiChoseiShunyu, shisanhyoFormMeisaiData, shoriTsuki, kingakuShisan, kingakuJyunuri)

                    ' 項目不統一対応 >>>>>START SPR 111
                    For k As Integer = 0 To shisanhyoFormMeisaiData.C_ZaiShisanhyoFormMeisai.Count - 1
                        shisanhyoFormMeisaiRow.ZengetsuZandaka = shisanhyoFormMeisaiRow.ZengetsuZandaka + shisanhyoFormMeisaiData.C_ZaiShisanhyoFormMeisai(k).ZengetsuZandaka
                        shisanhyoFormMeisaiRow.TougetsuZandaka = shisanhyoFormMeisaiRow.TougetsuZandaka + shisanhyoFormMeisaiData.C_ZaiShisanhyoFormMeisai(k).TougetsuZandaka
                        shisanhyoFormMeisaiRow.KarikataHasseiGaku = shisanhyoFormMeisaiRow.KarikataHasseiGaku + shisanhyoFormMeisaiData.C_ZaiShisanhyoFormMeisai(k).KarikataHasseiGaku
                        shisanhyoFormMeisaiRow.KashikataHasseiGaku = shisanhyoFormMeisaiRow.KashikataHasseiGaku + shisanhyoFormMeisaiData.C_ZaiShisanhyoFormMeisai(k).KashikataHasseiGaku


                    Next

                    '今期残高構成比
                    If zaiShisanhyoInputData.ChohyoKbn = ChohyoKbnShisanHyo Then
                        If chohyoOrderExRowC.HyoKbn = 1 OrElse chohyoOrderExRowC.HyoKbn = 2 OrElse chohyoOrderExRowC.HyoKbn = 6 Then
                            If 0 <> kingakuShisan Then
                                shisanhyoFormMeisaiRow.Kouseihi = Math.RoundDown(shisanhyoFormMeisaiRow.TougetsuZandaka / kingakuShisan * 100, 2)
                            Else
                                'ZAI-191   0割対応
                                shisanhyoFormMeisaiRow.Kouseihi = 0
                            End If
                        ElseIf chohyoOrderExRowC.HyoKbn = 3 OrElse chohyoOrderExRowC.HyoKbn = 4 OrElse chohyoOrderExRowC.HyoKbn = 5 Then
                            If 0 <> kingakuJyunuri Then
                                shisanhyoFormMeisaiRow.Kouseihi = Math.RoundDown(shisanhyoFormMeisaiRow.TougetsuZandaka / kingakuJyunuri * 100, 2)
                            Else
                                'ZAI-191   0割対応
                                shisanhyoFormMeisaiRow.Kouseihi = 0
                            End If
                        End If
                    Else
                        '先月末残高構成比
                        If zaiShisanhyoInputData.ChohyoKbn = ChohyoKbnSeisanHyo Then
                            If chohyoOrderExRowC.HyoKbn = 1 OrElse chohyoOrderExRowC.HyoKbn = 2 OrElse chohyoOrderExRowC.HyoKbn = 6 Then
                                If 0 <> kingakuShisan Then
                                    shisanhyoFormMeisaiRow.Kouseihi = Math.RoundDown(shisanhyoFormMeisaiRow.ZengetsuZandaka / kingakuShisan * 100, 2)

                                Else
                                    shisanhyoFormMeisaiRow.Kouseihi = 0
                                End If
                            ElseIf chohyoOrderExRowC.HyoKbn = 3 OrElse chohyoOrderExRowC.HyoKbn = 4 OrElse chohyoOrderExRowC.HyoKbn = 5 Then
                                If 0 <> kingakuJyunuri Then
                                    shisanhyoFormMeisaiRow.Kouseihi = Math.RoundDown(shisanhyoFormMeisaiRow.ZengetsuZandaka / kingakuJyunuri * 100, 2)

                                Else
                                    shisanhyoFormMeisaiRow.Kouseihi = 0
                                End If
                            End If
                        End If
                    End If
                    ' 項目不統一対応 <<<<<END SPR 111

                Else

                    '前月末残高、当月末残高構成比
                    shisanhyoFormMeisaiRow = MakeMeisaiData(shoriTsuki, kingakuShisan, kingakuJyunuri, shisanhyoFormMeisaiRow, False)
                End If

                '倉越利益剰余金の対応。
                shisanhyoFormMeisaiRow = MakeKurikoshiRiekiJoyokin(shisanhyoFormMeisaiRow, shoriTsuki)

                Dim flgOutputMeisai As Boolean = False
                ' With zero-balance accounts hidden, a line whose four amounts are all zero is
                ' dropped. The test uses yen before the thousand conversion, so a line of 400
                ' yen is kept and prints 0 in thousands.
                If Not outputStyleRow.ShisanhyoZandakaNashiKamokuKbn Then
                    '前月末残高、仕訳データがない場合は表示しない
                    If shisanhyoFormMeisaiRow.ZengetsuZandaka = 0 AndAlso shisanhyoFormMeisaiRow.KarikataHasseiGaku = 0 AndAlso shisanhyoFormMeisaiRow.KashikataHasseiGaku = 0 AndAlso shisanhyoFormMeisaiRow.TougetsuZandaka = 0 Then
                        flgOutputMeisai = False
                    Else
                        '金額区分が千円表示の時は値を千円単位に書き換え
                        If zaiShisanhyoInputData.KingakuTanni = 1 Then
                            'HDM-888 >>>>>START
                            shisanhyoFormMeisaiRow.ZengetsuZandaka = Math.RoundDown(shisanhyoFormMeisaiRow.ZengetsuZandaka / 1000D, 0)
                            shisanhyoFormMeisaiRow.KarikataHasseiGaku = Math.RoundDown(shisanhyoFormMeisaiRow.KarikataHasseiGaku / 1000D, 0)
                            shisanhyoFormMeisaiRow.KashikataHasseiGaku = Math.RoundDown(shisanhyoFormMeisaiRow.KashikataHasseiGaku / 1000D, 0)
                            shisanhyoFormMeisaiRow.TougetsuZandaka = Math.RoundDown(shisanhyoFormMeisaiRow.TougetsuZandaka / 1000D, 0)
                            'HDM-888 <<<<<END
                        End If
                        shisanhyoFormMeisaiDs(count).C_ZaiShisanhyoFormMeisai.AddC_ZaiShisanhyoFormMeisaiRow(shisanhyoFormMeisaiRow)
                        flgOutputMeisai = True
                    End If
                Else
                    '金額区分が千円表示の時は値を千円単位に書き換え
                    If zaiShisanhyoInputData.KingakuTanni = 1 Then
                        'HDM-888 >>>>>START
                        shisanhyoFormMeisaiRow.ZengetsuZandaka = Math.RoundDown(shisanhyoFormMeisaiRow.ZengetsuZandaka / 1000D, 0)
                        shisanhyoFormMeisaiRow.KarikataHasseiGaku = Math.RoundDown(shisanhyoFormMeisaiRow.KarikataHasseiGaku / 1000D, 0)
                        shisanhyoFormMeisaiRow.KashikataHasseiGaku = Math.RoundDown(shisanhyoFormMeisaiRow.KashikataHasseiGaku / 1000D, 0)
                        shisanhyoFormMeisaiRow.TougetsuZandaka = Math.RoundDown(shisanhyoFormMeisaiRow.TougetsuZandaka / 1000D, 0)
                        'HDM-888 <<<<<END
                    End If
                    shisanhyoFormMeisaiDs(count).C_ZaiShisanhyoFormMeisai.AddC_ZaiShisanhyoFormMeisaiRow(shisanhyoFormMeisaiRow)
                    flgOutputMeisai = True
                End If

                '内訳列の作成
                Dim flgOutput As Boolean = False
                ' A breakdown is printed only when ShoriKamokuZandakaData left kamokuCount
                ' above 1 and the line itself was printed.
                If 1 < kamokuCount And flgOutputMeisai Then
                    ' Each copied source account gets one breakdown row. The copies include zero
                    ' accounts, so the zero test below decides again which ones print.
                    For rowIndex As Integer = 0 To kamokuZandakaData2.C_ZaiKamokuZandaka.Count - 1
                        flgOutput = True
                        Dim shisanhyoFormUchiMeisaiRow As CZaiShisanhyoFormUchiMeisaiData.C_ZaiShisanhyoFormUchiMeisaiRow
                        Dim uchiwakeMeisaiRow As CZaiShisanhyoFormMeisaiData.C_ZaiShisanhyoFormMeisaiRow
                        shisanhyoFormUchiMeisaiRow = shisanhyoFormUchiDs(count).C_ZaiShisanhyoFormUchiMeisai.NewC_ZaiShisanhyoFormUchiMeisaiRow
                        ' uchiwakeMeisaiRow is only a scratch row: its figures are copied into the
                        ' breakdown row and it is not added to the detail table.
                        uchiwakeMeisaiRow = shisanhyoFormMeisaiDs(count).C_ZaiShisanhyoFormMeisai.NewC_ZaiShisanhyoFormMeisaiRow
                        ' Points MakeMeisaiData at one source account by overwriting element 0
                        ' of the array returned by MakeKamokuZandakaData.
                        kamokuZandakaDataRow(0) = kamokuZandakaData2.C_ZaiKamokuZandaka(rowIndex)
                        ' uchiwakeFlg True skips the KamokuTotalSeifuKbn flip; in the merged
                        ' case the copies already carry that sign. The other settings come
                        ' from chohyoOrderExRowC, the order row chosen for the whole line.
                        uchiwakeMeisaiRow = MakeMeisaiData(shoriTsuki, kingakuShisan, kingakuJyunuri, uchiwakeMeisaiRow, True)
                        ' The adjustment is decided from chohyoOrderExRowC, so each breakdown row
                        ' gets the same adjustment as its line.
                        uchiwakeMeisaiRow = MakeKurikoshiRiekiJoyokin(uchiwakeMeisaiRow, shoriTsuki)
                        ' Breakdown rows use the same zero test and thousand conversion as the
                        ' line itself.
                        If Not outputStyleRow.ShisanhyoZandakaNashiKamokuKbn Then
                            '前月末残高、仕訳データがない場合は表示しない
                            If uchiwakeMeisaiRow.ZengetsuZandaka = 0 AndAlso uchiwakeMeisaiRow.KarikataHasseiGaku = 0 AndAlso uchiwakeMeisaiRow.KashikataHasseiGaku = 0 AndAlso uchiwakeMeisaiRow.TougetsuZandaka = 0 Then
                                flgOutput = False
                            Else
                                '金額区分が千円表示の時は値を千円単位に書き換え
                                If zaiShisanhyoInputData.KingakuTanni = 1 Then
                                    'HDM-888 >>>>>START
                                    uchiwakeMeisaiRow.ZengetsuZandaka = Math.RoundDown(uchiwakeMeisaiRow.ZengetsuZandaka / 1000D, 0)
                                    uchiwakeMeisaiRow.KarikataHasseiGaku = Math.RoundDown(uchiwakeMeisaiRow.KarikataHasseiGaku / 1000D, 0)
                                    uchiwakeMeisaiRow.KashikataHasseiGaku = Math.RoundDown(uchiwakeMeisaiRow.KashikataHasseiGaku / 1000D, 0)
                                    uchiwakeMeisaiRow.TougetsuZandaka = Math.RoundDown(uchiwakeMeisaiRow.TougetsuZandaka / 1000D, 0)
                                    'HDM-888 <<<<<END
                                End If
                                flgOutput = True
                            End If
                        Else
                            '金額区分が千円表示の時は値を千円単位に書き換え
                            If zaiShisanhyoInputData.KingakuTanni = 1 Then
                                'HDM-888 >>>>>START
                                uchiwakeMeisaiRow.ZengetsuZandaka = Math.RoundDown(uchiwakeMeisaiRow.ZengetsuZandaka / 1000D, 0)
                                uchiwakeMeisaiRow.KarikataHasseiGaku = Math.RoundDown(uchiwakeMeisaiRow.KarikataHasseiGaku / 1000D, 0)
                                uchiwakeMeisaiRow.KashikataHasseiGaku = Math.RoundDown(uchiwakeMeisaiRow.KashikataHasseiGaku / 1000D, 0)
                                uchiwakeMeisaiRow.TougetsuZandaka = Math.RoundDown(uchiwakeMeisaiRow.TougetsuZandaka / 1000D, 0)
                                'HDM-888 <<<<<END
                            End If
                        End If
                        If flgOutput Then
                            ' OutputKbn groups breakdown rows for sorting: 1 for HyoKbn 1, 2
                            ' and 6, 2 for HyoKbn 3 and 4, and 3 for HyoKbn 5.
                            If uchiwakeMeisaiRow.HyoKbn = 1 OrElse uchiwakeMeisaiRow.HyoKbn = 2 OrElse uchiwakeMeisaiRow.HyoKbn = 6 Then
                                shisanhyoFormUchiMeisaiRow.OutputKbn = 1
                            ElseIf uchiwakeMeisaiRow.HyoKbn = 3 OrElse uchiwakeMeisaiRow.HyoKbn = 4 Then
                                shisanhyoFormUchiMeisaiRow.OutputKbn = 2
                            ElseIf uchiwakeMeisaiRow.HyoKbn = 5 Then
                                shisanhyoFormUchiMeisaiRow.OutputKbn = 3
                            End If
                            shisanhyoFormUchiMeisaiRow.HyoKbn = uchiwakeMeisaiRow.HyoKbn
                            shisanhyoFormUchiMeisaiRow.GyoRenban = uchiwakeMeisaiRow.GyoRenban
                            shisanhyoFormUchiMeisaiRow.KamokuCode = uchiwakeMeisaiRow.KamokuCode
                            ' Names the row after its account's order row; if several rows
                            ' match, the last one wins.
                            For kamokuIndex As Integer = 0 To chohyoOrderExRowNN.Length - 1
                                If kamokuZandakaDataRow(0).KamokuNaibuID = chohyoOrderExRowNN(kamokuIndex).InyoKamokuNaibuID Then
                                    uchiwakeMeisaiRow.KamokuName = chohyoOrderExRowNN(kamokuIndex).KamokuHyojiName
                                End If
                            Next
                            ' The name has both space widths removed, like the line names.
                            shisanhyoFormUchiMeisaiRow.KamokuName = Replace(Replace(uchiwakeMeisaiRow.KamokuName, " ", String.Empty), "　", String.Empty)
                            shisanhyoFormUchiMeisaiRow.ZengetsuZandaka = uchiwakeMeisaiRow.ZengetsuZandaka
                            shisanhyoFormUchiMeisaiRow.KarikataHasseiGaku = uchiwakeMeisaiRow.KarikataHasseiGaku
                            shisanhyoFormUchiMeisaiRow.KashikataHasseiGaku = uchiwakeMeisaiRow.KashikataHasseiGaku
                            ' The breakdown table names this column TogetsuZandaka.
                            shisanhyoFormUchiMeisaiRow.TogetsuZandaka = uchiwakeMeisaiRow.TougetsuZandaka
                            shisanhyoFormUchiDs(count).C_ZaiShisanhyoFormUchiMeisai.AddC_ZaiShisanhyoFormUchiMeisaiRow(shisanhyoFormUchiMeisaiRow)
                        End If
                    Next
                    '合計のレコード
                    Dim shisanhyoFormUchiMeisaiRow2 As CZaiShisanhyoFormUchiMeisaiData.C_ZaiShisanhyoFormUchiMeisaiRow
                    ' Adds a total row for the line after its account rows. It has an empty
                    ' KamokuCode and the line's own figures, already converted to thousands when
                    ' KingakuTanni is 1.
                    shisanhyoFormUchiMeisaiRow2 = shisanhyoFormUchiDs(count).C_ZaiShisanhyoFormUchiMeisai.NewC_ZaiShisanhyoFormUchiMeisaiRow

                    ' The total row gets the same OutputKbn grouping as the account rows above it.
                    If shisanhyoFormMeisaiRow.HyoKbn = 1 OrElse shisanhyoFormMeisaiRow.HyoKbn = 2 OrElse shisanhyoFormMeisaiRow.HyoKbn = 6 Then
                        shisanhyoFormUchiMeisaiRow2.OutputKbn = 1
                    ElseIf shisanhyoFormMeisaiRow.HyoKbn = 3 OrElse shisanhyoFormMeisaiRow.HyoKbn = 4 Then
                        shisanhyoFormUchiMeisaiRow2.OutputKbn = 2
                    ElseIf shisanhyoFormMeisaiRow.HyoKbn = 5 Then
                        shisanhyoFormUchiMeisaiRow2.OutputKbn = 3
                    End If
                    shisanhyoFormUchiMeisaiRow2.HyoKbn = shisanhyoFormMeisaiRow.HyoKbn
                    shisanhyoFormUchiMeisaiRow2.GyoRenban = shisanhyoFormMeisaiRow.GyoRenban
                    shisanhyoFormUchiMeisaiRow2.KamokuCode = String.Empty
                    shisanhyoFormUchiMeisaiRow2.KamokuName = Replace(Replace(shisanhyoFormMeisaiRow.KamokuName, " ", String.Empty), "　", String.Empty)
                    shisanhyoFormUchiMeisaiRow2.ZengetsuZandaka = shisanhyoFormMeisaiRow.ZengetsuZandaka
                    shisanhyoFormUchiMeisaiRow2.KarikataHasseiGaku = shisanhyoFormMeisaiRow.KarikataHasseiGaku
                    shisanhyoFormUchiMeisaiRow2.KashikataHasseiGaku = shisanhyoFormMeisaiRow.KashikataHasseiGaku
                    shisanhyoFormUchiMeisaiRow2.TogetsuZandaka = shisanhyoFormMeisaiRow.TougetsuZandaka
                    shisanhyoFormUchiDs(count).C_ZaiShisanhyoFormUchiMeisai.AddC_ZaiShisanhyoFormUchiMeisaiRow(shisanhyoFormUchiMeisaiRow2)
                End If

                '値をセットする前に削除フラグを見る
                If flgOutputMeisai And Not hasRecord Then
                    hasRecord = True
                End If

            End If

        Next

    End Function
    ''' <summary>
    ''' 金額を科目残高データから取得する
    ''' </summary>
    ''' <param name="shoriTsuki">処理月</param>
    ''' <param name="toTsukisu">至 表示月数</param>
    ''' <param name="itemName">項目名</param>
    ''' <param name="kamokuZandakaDataRow">科目残高データ行</param>
    ''' <returns>金額</returns>
    ''' <remarks>処理月、表示月数、項目名から金額を取得する</remarks>
    Private Function GetKingakuFromKamoku(ByVal shoriTsuki As Integer, ByVal toTsukisu As Integer, ByVal itemName As String, ByVal kamokuZandakaDataRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow) As Decimal

        ' Builds the column name from itemName, the month and, when kessanFlg is False, the
        ' KessanNashi suffix. Monthly mode takes the month from shoriTsuki and cumulative mode
        ' from toTsukisu, so Zandaka with toTsukisu 6 and no closing entries reads
        ' Zandaka6KessanNashi. Any other OutputRuiseki returns 0.
        If zaiShisanhyoInputData.OutputRuiseki = RuisekiKbnNashi Then
            '表示月数
            If kessanFlg Then
                GetKingakuFromKamoku = NullReplace.NDec(kamokuZandakaDataRow.Item(itemName & shoriTsuki))
            Else
                GetKingakuFromKamoku = NullReplace.NDec(kamokuZandakaDataRow.Item(itemName & shoriTsuki & "KessanNashi"))
            End If

        ElseIf zaiShisanhyoInputData.OutputRuiseki = RuisekiKbnRuiseki Then
            '累積期間計算


            If kessanFlg Then
                GetKingakuFromKamoku = NullReplace.NDec(kamokuZandakaDataRow.Item(itemName & toTsukisu))
            Else
                GetKingakuFromKamoku = NullReplace.NDec(kamokuZandakaDataRow.Item(itemName & toTsukisu & "KessanNashi"))
            End If
        End If
    End Function

    ''' <summary>
    ''' 金額を科目残高データから取得する
    ''' </summary>
    ''' <param name="shoriTsuki">処理月</param>
    ''' <param name="toTsukisu">至 表示月数</param>
    ''' <param name="itemName">項目名</param>
    ''' <param name="gokeiKamokuZandakaDataRow">合計科目残高データ行</param>
    ''' <returns>金額</returns>
    ''' <remarks>処理月、表示月数、項目名から金額を取得する</remarks>
    Private Function GetKingakuFromGokei(ByVal shoriTsuki As Integer, ByVal toTsukisu As Integer, ByVal itemName As String, ByVal gokeiKamokuZandakaDataRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow) As Decimal

        ' Same column rule as GetKingakuFromKamoku, applied to a total balance row.
        If zaiShisanhyoInputData.OutputRuiseki = RuisekiKbnNashi Then
            '表示月数
            If kessanFlg Then
                GetKingakuFromGokei = NullReplace.NDec(gokeiKamokuZandakaDataRow.Item(itemName & shoriTsuki))
            Else
                GetKingakuFromGokei = NullReplace.NDec(gokeiKamokuZandakaDataRow.Item(itemName & shoriTsuki & "KessanNashi"))
            End If

        ElseIf zaiShisanhyoInputData.OutputRuiseki = RuisekiKbnRuiseki Then
            '累積期間計算

            If kessanFlg Then
                GetKingakuFromGokei = NullReplace.NDec(gokeiKamokuZandakaDataRow.Item(itemName & toTsukisu))
            Else
                GetKingakuFromGokei = NullReplace.NDec(gokeiKamokuZandakaDataRow.Item(itemName & toTsukisu & "KessanNashi"))
            End If
        End If
    End Function


    ''' <summary>
    ''' Copies the matched balance rows into a new table before ShoriKamokuZandakaData runs,
    ''' because that step flips signs in the rows it receives. The shared kamokuZandakaData
    ''' therefore keeps its stored values. Returns an empty array when no row matched. It reads
    ''' chohyoOrderExRowNN, so the caller must set that first.
    ''' </summary>
    Private Function MakeKamokuZandakaData(ByVal tsukisu As Integer) As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()

        Dim kamokuZandakaWork As CZaiKamokuZandakaData
        Dim kamokuZandakaRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
        Dim kamokuRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

        '取得した行が１件以上の場合
        If kamokuZandakaDataRow.Length <> 0 Then
            kamokuZandakaWork = New CZaiKamokuZandakaData

            Dim Index As Integer
            For Index = 0 To kamokuZandakaDataRow.Length - 1
                kamokuZandakaRow = kamokuZandakaWork.C_ZaiKamokuZandaka.NewC_ZaiKamokuZandakaRow
                ' Each matched balance row is copied into the work table.
                kamokuZandakaRow = CopyKamokuZandakaData(kamokuZandakaRow, kamokuZandakaDataRow(Index))
                kamokuZandakaWork.C_ZaiKamokuZandaka.AddC_ZaiKamokuZandakaRow(kamokuZandakaRow)
            Next Index
        Else
            kamokuZandakaWork = New CZaiKamokuZandakaData
        End If

        kamokuRow = kamokuZandakaWork.C_ZaiKamokuZandaka.Select
        '   データが存在する場合
        If kamokuRow.Length <> 0 Then
            ' All order rows in chohyoOrderExRowNN share one GyoRenban, so the first one supplies
            ' it.
            kamokuZandakaWork = ShoriKamokuZandakaData(kamokuZandakaWork, tsukisu, chohyoOrderExRowNN(0).GyoRenban)
            kamokuRow = kamokuZandakaWork.C_ZaiKamokuZandaka.Select
        End If

        ' The returned array becomes the caller's kamokuZandakaDataRow, and MakeMeisaiData reads
        ' its first element.
        Return kamokuRow

    End Function

    ''' <summary>
    ''' Decides how the accounts that share one line are printed. It counts the accounts with
    ''' any nonzero figure in failurekbn, remembers the one with the lowest KamokuCodeChar, and
    ''' sets kamokuCount, kamokuZandakaData2 and chohyoOrderExRowC for the caller. If no account
    ''' is nonzero, the lowest-code account stands for the line, but only when zero-balance
    ''' accounts are shown. If one is nonzero, that account alone is used. If several are
    ''' nonzero, one merged row is built whose Zandaka columns are summed with each account's
    ''' own sign.
    ''' </summary>
    Private Function ShoriKamokuZandakaData(ByVal kamokuZandakaData As CZaiKamokuZandakaData, ByVal tsukisu As Integer, ByVal gyoRenban As Integer) As CZaiKamokuZandakaData

        ' kamokuZandakaDataMin holds the lowest KamokuCodeChar seen so far; empty means none yet.
        Dim kamokuZandakaDataMin As String = String.Empty
        Dim kingakuZenzandaka As Decimal = 0D
        Dim kingakuKari As Decimal = 0D
        Dim kingakuKashi As Decimal = 0D
        Dim kingakuToZandaka As Decimal = 0D

        Dim cnt As Integer
        ' failurekbn counts the accounts with a nonzero figure, and failurekbnKingaku is the index
        ' of the lowest-code one among them.
        Dim failurekbn As Integer
        Dim failurekbnKingaku As Integer
        Dim kamokuZandakaDataResult As New CZaiKamokuZandakaData
        Dim kamokuZandakaDataRowMin As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
        Dim kamokuZandakaDataRowTemp As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
        Dim temp As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

        '現金は「金額」が同じでコードが一番小さいもののみ拾う
        '//　残高データレコードから、データ金額を返す
        Dim kamokuZandakaRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow = kamokuZandakaData.C_ZaiKamokuZandaka.Select

        For cnt = 0 To kamokuZandakaRow.Length - 1
            '財産表
            If zaiShisanhyoInputData.ChohyoKbn = ChohyoKbnShisanHyo Then
                '処理月=1のとき、または処理期間の最初の月（fromに指定された月）
                '//　 ケース1: 	処理月=1:			前月までの残高(kishu) == 表示月数(to)までの残高(kishu)
                '//				処理月<>1:			前月(処理月-1)までの残高 == 表示月数(to)までの残高(処理月-1)
                If zaiShisanhyoInputData.OutputRuiseki = RuisekiKbnNashi AndAlso tsukisu = 1 Then
                    kingakuZenzandaka = kamokuZandakaRow(cnt).KishuZandaka
                    kingakuKari = GetKingakuFromKamoku(tsukisu, zaiShisanhyoInputData.TsukisuTo, "KarikataHasseiGaku", kamokuZandakaRow(cnt))
                    kingakuKashi = GetKingakuFromKamoku(tsukisu, zaiShisanhyoInputData.TsukisuTo, "KashikataHasseiGaku", kamokuZandakaRow(cnt))
                    kingakuToZandaka = GetKingakuFromKamoku(tsukisu, zaiShisanhyoInputData.TsukisuTo, "Zandaka", kamokuZandakaRow(cnt))

                ElseIf zaiShisanhyoInputData.OutputRuiseki = RuisekiKbnNashi AndAlso tsukisu <> 1 Then
                    ' Monthly, other months: the previous balance is Zandaka of the month before,
                    ' so month 5 reads Zandaka4.
                    kingakuZenzandaka = GetKingakuFromKamoku(tsukisu - 1, zaiShisanhyoInputData.TsukisuTo, "Zandaka", kamokuZandakaRow(cnt))
                    kingakuKari = GetKingakuFromKamoku(tsukisu, zaiShisanhyoInputData.TsukisuTo, "KarikataHasseiGaku", kamokuZandakaRow(cnt))
                    kingakuKashi = GetKingakuFromKamoku(tsukisu, zaiShisanhyoInputData.TsukisuTo, "KashikataHasseiGaku", kamokuZandakaRow(cnt))
                    kingakuToZandaka = GetKingakuFromKamoku(tsukisu, zaiShisanhyoInputData.TsukisuTo, "Zandaka", kamokuZandakaRow(cnt))

                ElseIf zaiShisanhyoInputData.OutputRuiseki = RuisekiKbnRuiseki AndAlso zaiShisanhyoInputData.TsukisuFrom = 1 Then
                    ' A cumulative range from month 1 opens at KishuZandaka and sums the movements
                    ' of each month in the range.
                    kingakuZenzandaka = kamokuZandakaRow(cnt).KishuZandaka

                    kingakuKari = 0D
                    kingakuKashi = 0D
                    ' In cumulative mode the month comes from nCount, so months 1 to 3 add
                    ' KarikataHasseiGaku1, 2 and 3.
                    For nCount As Integer = zaiShisanhyoInputData.TsukisuFrom To zaiShisanhyoInputData.TsukisuTo
                        kingakuKari += GetKingakuFromKamoku(zaiShisanhyoInputData.TsukisuFrom, nCount, "KarikataHasseiGaku", kamokuZandakaRow(cnt))
                        kingakuKashi += GetKingakuFromKamoku(zaiShisanhyoInputData.TsukisuFrom, nCount, "KashikataHasseiGaku", kamokuZandakaRow(cnt))

                    Next
                    ' Closing balance at TsukisuTo, read through the second argument.
                    kingakuToZandaka = GetKingakuFromKamoku(zaiShisanhyoInputData.TsukisuFrom, zaiShisanhyoInputData.TsukisuTo, "Zandaka", kamokuZandakaRow(cnt))

                ElseIf zaiShisanhyoInputData.OutputRuiseki = RuisekiKbnRuiseki AndAlso zaiShisanhyoInputData.TsukisuFrom <> 1 Then
                    ' In cumulative mode GetKingakuFromKamoku reads the month from its second
                    ' argument, so this is the balance at TsukisuFrom - 1. For months 4 to 6
                    ' it reads Zandaka3 as the opening figure, sums the movements of months 4
                    ' to 6, and ends at Zandaka6.
                    kingakuZenzandaka = GetKingakuFromKamoku(zaiShisanhyoInputData.TsukisuFrom, zaiShisanhyoInputData.TsukisuFrom - 1, "Zandaka", kamokuZandakaRow(cnt))

                    kingakuKari = 0D
                    kingakuKashi = 0D
                    For nCount As Integer = zaiShisanhyoInputData.TsukisuFrom To zaiShisanhyoInputData.TsukisuTo
                        kingakuKari += GetKingakuFromKamoku(zaiShisanhyoInputData.TsukisuFrom, nCount, "KarikataHasseiGaku", kamokuZandakaRow(cnt))
                        kingakuKashi += GetKingakuFromKamoku(zaiShisanhyoInputData.TsukisuFrom, nCount, "KashikataHasseiGaku", kamokuZandakaRow(cnt))

                    Next
                    kingakuToZandaka = GetKingakuFromKamoku(zaiShisanhyoInputData.TsukisuFrom, zaiShisanhyoInputData.TsukisuTo, "Zandaka", kamokuZandakaRow(cnt))

                End If

                '//　 ケース2: 	期間残高(kishu) =0 and 前月までの発生額==0 and 当月までの発生額==0 and 期末残高==0
                If kingakuZenzandaka = 0 AndAlso kingakuKari = 0 AndAlso kingakuKashi = 0 AndAlso kingakuToZandaka = 0 Then
                    ' An empty account is remembered only while no nonzero account has been seen,
                    ' and only if its code is lower than the one kept so far.
                    If failurekbn = 0 AndAlso (kamokuZandakaDataMin.Equals(String.Empty) OrElse String.Compare(kamokuZandakaRow(cnt).KamokuCodeChar, kamokuZandakaDataMin) < 0) Then
                        kamokuZandakaDataRowMin = kamokuZandakaDataResult.C_ZaiKamokuZandaka.NewC_ZaiKamokuZandakaRow
                        kamokuZandakaDataMin = kamokuZandakaRow(cnt).KamokuCodeChar
                        kamokuZandakaDataRowMin = CopyKamokuZandakaData(kamokuZandakaDataRowMin, kamokuZandakaRow(cnt))

                        'ケース2: 	上記以外。
                    End If
                Else
                    ' Every nonzero account is copied into the result table; when only one is
                    ' nonzero, that row is the result.
                    kamokuZandakaDataRowTemp = kamokuZandakaDataResult.C_ZaiKamokuZandaka.NewC_ZaiKamokuZandakaRow
                    kamokuZandakaDataRowTemp = CopyKamokuZandakaData(kamokuZandakaDataRowTemp, kamokuZandakaRow(cnt))
                    kamokuZandakaDataResult.C_ZaiKamokuZandaka.AddC_ZaiKamokuZandakaRow(kamokuZandakaDataRowTemp)

                    ' The first nonzero account always takes the minimum, because the earlier
                    ' minimum may belong to an empty account. After that only a lower code
                    ' replaces it. Codes compare as strings with String.Compare, so "0100"
                    ' sorts before "0200".
                    If failurekbn = 0 OrElse String.Compare(kamokuZandakaRow(cnt).KamokuCodeChar, kamokuZandakaDataMin) < 0 Then
                        kamokuZandakaDataMin = kamokuZandakaRow(cnt).KamokuCodeChar
                        failurekbnKingaku = cnt
                    End If
                    failurekbn = failurekbn + 1
                End If

                '正味財産増減計算書
            ElseIf zaiShisanhyoInputData.ChohyoKbn = ChohyoKbnSeisanHyo Then
                ' The net assets statement looks only at the closing balance when deciding
                ' whether an account is empty.
                If zaiShisanhyoInputData.OutputRuiseki = RuisekiKbnNashi Then
                    kingakuToZandaka = GetKingakuFromKamoku(tsukisu, zaiShisanhyoInputData.TsukisuTo, "Zandaka", kamokuZandakaRow(cnt))

                ElseIf zaiShisanhyoInputData.OutputRuiseki = RuisekiKbnRuiseki Then
                    kingakuToZandaka = GetKingakuFromKamoku(tsukisu, zaiShisanhyoInputData.TsukisuTo, "Zandaka", kamokuZandakaRow(cnt))
                End If

                If kingakuToZandaka = 0 Then
                    If failurekbn = 0 AndAlso (kamokuZandakaDataMin.Equals(String.Empty) OrElse String.Compare(kamokuZandakaRow(cnt).KamokuCodeChar, kamokuZandakaDataMin) < 0) Then
                        kamokuZandakaDataRowMin = kamokuZandakaDataResult.C_ZaiKamokuZandaka.NewC_ZaiKamokuZandakaRow
                        kamokuZandakaDataMin = kamokuZandakaRow(cnt).KamokuCodeChar

                        kamokuZandakaDataRowMin = CopyKamokuZandakaData(kamokuZandakaDataRowMin, kamokuZandakaRow(cnt))
                    End If
                Else
                    kamokuZandakaDataRowTemp = kamokuZandakaDataResult.C_ZaiKamokuZandaka.NewC_ZaiKamokuZandakaRow
                    kamokuZandakaDataRowTemp = CopyKamokuZandakaData(kamokuZandakaDataRowTemp, kamokuZandakaRow(cnt))
                    kamokuZandakaDataResult.C_ZaiKamokuZandaka.AddC_ZaiKamokuZandakaRow(kamokuZandakaDataRowTemp)

                    If failurekbn = 0 OrElse String.Compare(kamokuZandakaRow(cnt).KamokuCodeChar, kamokuZandakaDataMin) < 0 Then
                        kamokuZandakaDataMin = kamokuZandakaRow(cnt).KamokuCodeChar
                        failurekbnKingaku = cnt
                    End If
                    failurekbn = failurekbn + 1
                End If

            End If

        Next cnt
        ' A kamokuCount above 1 makes the caller print a breakdown under the line. The
        ' branches below raise it to 2 when zero-balance accounts are shown, so that each
        ' account is listed.
        kamokuCount = failurekbn
        If failurekbn = 0 Then

            If outputStyleRow.ShisanhyoZandakaNashiKamokuKbn Then
                ' Only the lowest-code empty account stands for the line. When zero-balance
                ' accounts are hidden, the result stays empty and the caller drops the line.
                If Not kamokuZandakaDataRowMin Is Nothing Then

                    ' The empty minimum row is added to the result so the line can print with zero
                    ' amounts.
                    kamokuZandakaDataResult.C_ZaiKamokuZandaka.AddC_ZaiKamokuZandakaRow(kamokuZandakaDataRowMin)

                    Dim naibuRow1Array As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow()

                    ' Only the order row for this GyoRenban and account is used, so an account
                    ' that appears on two lines still resolves to the right one.
                    naibuRow1Array = chohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format("GyoRenban = {0} AND InyoKamokuNaibuID = {1}", gyoRenban.ToString, kamokuZandakaDataRowMin.KamokuNaibuID.ToString), "KamokuCodeChar ASC")

                    ' The line takes its name, signs and output settings from the order row of
                    ' the chosen account.
                    chohyoOrderExRowC = naibuRow1Array(0)

                    ' With more than one account on the line, all of them are copied for the
                    ' breakdown and kamokuCount is forced to 2.
                    If kamokuZandakaRow.Length > 1 Then
                        kamokuCount = 2
                        kamokuZandakaData2 = New CZaiKamokuZandakaData
                        Dim i As Integer
                        For i = 0 To kamokuZandakaRow.Length - 1
                            Dim kamokuZandakaRowTemp As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
                            kamokuZandakaRowTemp = kamokuZandakaData2.C_ZaiKamokuZandaka.NewC_ZaiKamokuZandakaRow
                            ' ItemArray moves the column values into a row owned by
                            ' kamokuZandakaData2.
                            kamokuZandakaRowTemp.ItemArray = kamokuZandakaRow(i).ItemArray
                            kamokuZandakaData2.C_ZaiKamokuZandaka.AddC_ZaiKamokuZandakaRow(kamokuZandakaRowTemp)

                        Next
                    End If
                End If
            End If
        ElseIf failurekbn = 1 Then

            Dim naibuRow1Array As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow()

            ' kamokuZandakaDataRowTemp is the only nonzero account here, so the line uses its
            ' order row.
            naibuRow1Array = chohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format("GyoRenban = {0} AND InyoKamokuNaibuID = {1}", gyoRenban.ToString, kamokuZandakaDataRowTemp.KamokuNaibuID.ToString), "KamokuCodeChar ASC")

            chohyoOrderExRowC = naibuRow1Array(0)

            ' With zero-balance accounts shown, every source account, including the empty ones, is
            ' listed under the single account's line.
            If outputStyleRow.ShisanhyoZandakaNashiKamokuKbn Then
                kamokuZandakaData2 = New CZaiKamokuZandakaData
                Dim i As Integer
                For i = 0 To kamokuZandakaRow.Length - 1
                    Dim kamokuZandakaRowTemp As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
                    kamokuZandakaRowTemp = kamokuZandakaData2.C_ZaiKamokuZandaka.NewC_ZaiKamokuZandakaRow
                    kamokuZandakaRowTemp.ItemArray = kamokuZandakaRow(i).ItemArray
                    kamokuZandakaData2.C_ZaiKamokuZandaka.AddC_ZaiKamokuZandakaRow(kamokuZandakaRowTemp)
                Next
                kamokuCount = 2
            End If

        ElseIf failurekbn > 1 Then

            '金額が0ではなかった場合

            If kamokuZandakaRow.Length > 1 Then

                ' Seifu_Sum is +1 or -1 for each account, taken from that account's own order row
                ' on this line.
                Dim Seifu_Sum As Integer

                Dim kamokuZandakaData3 As New CZaiKamokuZandakaData
                Dim naibuRow1Array As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow()

                ' temp collects the merged figures; the month columns are read through
                ' NullReplace.NDec before adding.
                temp = kamokuZandakaData3.C_ZaiKamokuZandaka.NewC_ZaiKamokuZandakaRow
                Dim i As Integer
                For i = 0 To kamokuZandakaRow.Length - 1
                    naibuRow1Array = chohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format("GyoRenban = {0} AND InyoKamokuNaibuID = {1}", gyoRenban.ToString, kamokuZandakaRow(i).KamokuNaibuID.ToString), "KamokuCodeChar ASC")

                    ' chohyoOrderExRowC moves to each account's order row while its sign is read,
                    ' and is set again after the loop.
                    chohyoOrderExRowC = naibuRow1Array(0)
                    Seifu_Sum = 1


                    ' Accounts whose KamokuTotalSeifuKbn is M are subtracted in the merged
                    ' balance. For example, account A with Zandaka3 of 1,000 and account B
                    ' marked M with 300 give 700.
                    If chohyoOrderExRowC.KamokuTotalSeifuKbn.Equals("M") Then
                        Seifu_Sum = -1
                    End If

                    'データ追加
                    '正負
                    kamokuZandakaRow(i).KishuZandaka = kamokuZandakaRow(i).KishuZandaka * Seifu_Sum
                    temp.KishuZandaka = temp.KishuZandaka + kamokuZandakaRow(i).KishuZandaka

                    Dim j As Integer
                    ' Months 1 to 13 are merged for both the KessanNashi and the plain column
                    ' sets, so either kessanFlg value reads merged figures.
                    For j = 1 To 13
                        '計上前
                        temp.Item("KarikataHasseiGaku" & j.ToString & "KessanNashi") = NullReplace.NDec(temp.Item("KarikataHasseiGaku" & j.ToString & "KessanNashi")) + NullReplace.NDec(kamokuZandakaRow(i).Item("KarikataHasseiGaku" & j.ToString & "KessanNashi"))
                        temp.Item("KashikataHasseiGaku" & j.ToString & "KessanNashi") = NullReplace.NDec(temp.Item("KashikataHasseiGaku" & j.ToString & "KessanNashi")) + NullReplace.NDec(kamokuZandakaRow(i).Item("KashikataHasseiGaku" & j.ToString & "KessanNashi"))
                        temp.Item("HasseiGaku" & j.ToString & "KessanNashi") = NullReplace.NDec(temp.Item("HasseiGaku" & j.ToString & "KessanNashi")) + NullReplace.NDec(kamokuZandakaRow(i).Item("HasseiGaku" & j.ToString & "KessanNashi"))
                        ' The sign is written back into the copied source row, so the
                        ' breakdown rows copied into kamokuZandakaData2 below carry the same
                        ' sign.
                        kamokuZandakaRow(i).Item("Zandaka" & j.ToString & "KessanNashi") = NullReplace.NDec(kamokuZandakaRow(i).Item("Zandaka" & j.ToString & "KessanNashi")) * Seifu_Sum
                        temp.Item("Zandaka" & j.ToString & "KessanNashi") = NullReplace.NDec(temp.Item("Zandaka" & j.ToString & "KessanNashi")) + NullReplace.NDec(kamokuZandakaRow(i).Item("Zandaka" & j.ToString & "KessanNashi"))

                        '計上後
                        temp.Item("KarikataHasseiGaku" & j.ToString) = NullReplace.NDec(temp.Item("KarikataHasseiGaku" & j.ToString)) + NullReplace.NDec(kamokuZandakaRow(i).Item("KarikataHasseiGaku" & j.ToString))
                        temp.Item("KashikataHasseiGaku" & j.ToString) = NullReplace.NDec(temp.Item("KashikataHasseiGaku" & j.ToString)) + NullReplace.NDec(kamokuZandakaRow(i).Item("KashikataHasseiGaku" & j.ToString))
                        temp.Item("HasseiGaku" & j.ToString) = NullReplace.NDec(temp.Item("HasseiGaku" & j.ToString)) + NullReplace.NDec(kamokuZandakaRow(i).Item("HasseiGaku" & j.ToString))
                        ' The plain balance columns are signed the same way as the KessanNashi
                        ' ones above.
                        kamokuZandakaRow(i).Item("Zandaka" & j.ToString) = NullReplace.NDec(kamokuZandakaRow(i).Item("Zandaka" & j.ToString)) * Seifu_Sum
                        temp.Item("Zandaka" & j.ToString) = NullReplace.NDec(temp.Item("Zandaka" & j.ToString)) + NullReplace.NDec(kamokuZandakaRow(i).Item("Zandaka" & j.ToString))
                    Next j

                Next

                ' Copies every source account, including the empty ones, as the breakdown
                ' under the merged line.
                kamokuZandakaData2 = New CZaiKamokuZandakaData
                Dim m As Integer
                For m = 0 To kamokuZandakaRow.Length - 1
                    Dim kamokuZandakaRowTemp As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
                    kamokuZandakaRowTemp = kamokuZandakaData2.C_ZaiKamokuZandaka.NewC_ZaiKamokuZandakaRow
                    kamokuZandakaRowTemp.ItemArray = kamokuZandakaRow(m).ItemArray
                    kamokuZandakaData2.C_ZaiKamokuZandaka.AddC_ZaiKamokuZandakaRow(kamokuZandakaRowTemp)
                Next

                ' At this point chohyoOrderExRowC is the order row of the last account in the
                ' loop. Code -9999 makes MakeMeisaiData print "****" and set syugouKbnFlag.
                If chohyoOrderExRowC.GyoKbn.Equals("0") Then
                    If chohyoOrderExRowC.CodeOutputKbn.Equals("0") Then
                        ' Code -9999 is used on account lines whose CodeOutputKbn is 0; other
                        ' lines keep the code of the lowest-code nonzero account.
                        temp.KamokuCode = -9999
                    Else
                        temp.KamokuCode = kamokuZandakaRow(failurekbnKingaku).KamokuCode
                    End If
                Else
                    temp.KamokuCode = kamokuZandakaRow(failurekbnKingaku).KamokuCode
                End If
                ' The merged row keeps the identity of the lowest-code nonzero account.
                temp.KamokuNaibuID = kamokuZandakaRow(failurekbnKingaku).KamokuNaibuID
                temp.HojoNaibuID = kamokuZandakaRow(failurekbnKingaku).HojoNaibuID
                temp.HojoCode = kamokuZandakaRow(failurekbnKingaku).HojoCode
                temp.KamokuHyojiName = kamokuZandakaRow(failurekbnKingaku).KamokuHyojiName
                temp.HojoHyojiName = kamokuZandakaRow(failurekbnKingaku).HojoHyojiName
                temp.YosoKbn = kamokuZandakaRow(failurekbnKingaku).YosoKbn
                temp.KariKashiKbn = kamokuZandakaRow(failurekbnKingaku).KariKashiKbn
                temp.BSPLKbn = kamokuZandakaRow(failurekbnKingaku).BSPLKbn

                ' The line's order row becomes that of the lowest-code nonzero account,
                ' replacing the one left over from the loop.
                naibuRow1Array = chohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format("GyoRenban = {0} AND InyoKamokuNaibuID = {1}", gyoRenban.ToString, kamokuZandakaRow(failurekbnKingaku).KamokuNaibuID.ToString), "KamokuCodeChar ASC")

                chohyoOrderExRowC = naibuRow1Array(0)

                ' The merged row alone is returned, and the nonzero copies added earlier to
                ' kamokuZandakaDataResult are dropped with that table.
                kamokuZandakaData3.C_ZaiKamokuZandaka.AddC_ZaiKamokuZandakaRow(temp)

                kamokuZandakaDataResult = kamokuZandakaData3

            End If

        End If


        ShoriKamokuZandakaData = kamokuZandakaDataResult

    End Function

    ''' <summary>
    ''' Builds a filter that joins each account ID with OR and closes the trailing OR with "1
    ''' = 0", so one ID of 10 gives "KamokuNaibuID = 10 OR 1 = 0". With no accounts the filter
    ''' is just "1 = 0" and no balance row matches.
    ''' </summary>
    Private Function GetKamokuZandakaDataRow(ByVal kanjokamokuData As ZaiKanjoKamokuData, ByVal kamokuZandakaData As CZaiKamokuZandakaData) As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()

        Dim kamokuZandakaDataRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()
        Dim kanjoKamokuRow() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        Dim i As Integer
        Dim work2 As New StringBuilder

        ' Every account row in kanjokamokuData is used, not just the first.
        kanjoKamokuRow = kanjokamokuData.M_ZaiKanjoKamoku.Select

        work2 = New System.Text.StringBuilder

        For i = 0 To kanjoKamokuRow.Length - 1
            work2.Append("KamokuNaibuID = ")
            work2.Append(kanjoKamokuRow(i).KamokuNaibuID & " OR ")
        Next i

        work2.Append("1 = 0")

        kamokuZandakaDataRow = kamokuZandakaData.C_ZaiKamokuZandaka.Select(work2.ToString)

        Return kamokuZandakaDataRow

    End Function
    '
    '
    '
    Private Function GetGokeiKamokuZandakaDataRow(ByVal gokeiKamokuData As ZaiGokeiKamokuData, ByVal gokeiKamokuZandakaData As CZaiGokeiKamokuZandakaData) As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow()
        Dim gokeiKamokuZandakaDataRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow()
        Dim gokeiKamokuRow() As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow
        Dim i As Integer
        Dim work2 As New StringBuilder
        gokeiKamokuRow = gokeiKamokuData.M_ZaiGokeiKamoku.Select

        work2 = New System.Text.StringBuilder

        ' IDs are joined with OR and no trailing clause, so IDs 5 and 7 give GokeiNaibuID = 5 OR
        ' GokeiNaibuID = 7. With no rows the filter is an empty string, and DataTable.Select then
        ' returns every row.
        For i = 0 To gokeiKamokuRow.Length - 1
            work2.Append("GokeiNaibuID = ")
            work2.Append(gokeiKamokuRow(i).GokeiNaibuID.ToString)
            If i < gokeiKamokuRow.Length - 1 Then
                work2.Append(" OR ")
            End If
        Next

        gokeiKamokuZandakaDataRow = gokeiKamokuZandakaData.C_ZaiGokeiKamokuZandaka.Select(work2.ToString)

        Return gokeiKamokuZandakaDataRow
    End Function
    '
    '
    '
    Private Function MakeMeisaiData(ByVal tsukisu As Integer, ByVal koseihiShisan As Decimal, ByVal koseihiJyunuri As Decimal, ByVal shisanhyoFormMeisaiRow As CZaiShisanhyoFormMeisaiData.C_ZaiShisanhyoFormMeisaiRow, Optional ByVal uchiwakeFlg As Boolean = False) As CZaiShisanhyoFormMeisaiData.C_ZaiShisanhyoFormMeisaiRow
        Dim tsukisuFrom As Integer
        Dim tsukisuTo As Integer

        ' Monthly sheets read one month. The cumulative sheet reads from the sheet's month, which
        ' is TsukisuFrom, to TsukisuTo.
        If zaiShisanhyoInputData.OutputRuiseki = RuisekiKbnNashi Then
            tsukisuFrom = tsukisu
            tsukisuTo = tsukisu
        ElseIf zaiShisanhyoInputData.OutputRuiseki = RuisekiKbnRuiseki Then
            tsukisuFrom = tsukisu
            tsukisuTo = zaiShisanhyoInputData.TsukisuTo
        End If

        ' The position fields are always set from chohyoOrderExRowC, even when no balance row is
        ' found and the amounts stay unset.
        shisanhyoFormMeisaiRow.HyoKbn = chohyoOrderExRowC.HyoKbn
        shisanhyoFormMeisaiRow.GyoRenban = chohyoOrderExRowC.GyoRenban
        shisanhyoFormMeisaiRow.GyoKbn = chohyoOrderExRowC.GyoKbn

        Dim kingakuKari As Decimal
        Dim kingakuKashi As Decimal
        Dim work As String
        Dim tsukisuiCount As Integer

        If chohyoOrderExRowC.GyoKbn.Equals("0") Then
            If Not kamokuZandakaDataRow Is Nothing AndAlso kamokuZandakaDataRow.Length <> 0 Then
                ' The printed name is the order row's display name, not the balance row's, with
                ' all spaces removed.
                work = chohyoOrderExRowC.KamokuHyojiName
                shisanhyoFormMeisaiRow.KamokuName = Replace(Replace(work, " ", String.Empty), "　", String.Empty)

                ' -9999 marks a merged line built by ShoriKamokuZandakaData.
                If kamokuZandakaDataRow(0).KamokuCode <> -9999 Then
                    shisanhyoFormMeisaiRow.KamokuCode = kamokuZandakaDataRow(0).KamokuCode.ToString
                Else
                    shisanhyoFormMeisaiRow.KamokuCode = "****"
                    '// 個別処理対応 >>>>>START SPR 122
                    syugouKbnFlag = True
                    '// 個別処理対応 <<<<<END SPR 122
                End If
                If zaiShisanhyoInputData.ChohyoKbn = ChohyoKbnShisanHyo Then

                    '//　 ケース1: 	処理月=1:	前月までの残高		( 今回出力対象の月-1～今回出力対象の月-1) kishu
                    '// 				処理月<>1:	当月1日→前月(処理月-1)        (処理月-1～処理月-1)
                    If tsukisuFrom = 1 Then
                        shisanhyoFormMeisaiRow.ZengetsuZandaka = kamokuZandakaDataRow(0).KishuZandaka
                    Else
                        shisanhyoFormMeisaiRow.ZengetsuZandaka = Me.GetKingakuFromKamoku(tsukisuFrom - 1, tsukisuFrom - 1, "Zandaka", kamokuZandakaDataRow(0))
                    End If

                    '請求対応：14.  前月までの残高欄はＭとなっている科目についてすべてマイナスでの表示をお願いしたい。
                    '請求対応：18.  正負区分「M」の科目で前月までの残高がある場合、マイナスで表示されるのは符号の入っている金額だけでなく合計残高もマイナス表示してほしい。


                    '// "****" の科目の時は、-付加は行わない
                    If shisanhyoFormMeisaiRow.KamokuCode <> "****" Then
                        If uchiwakeFlg = False Then     'uchiwakeFlg=Trueの場合、符号操作を行わない
                            If chohyoOrderExRowC.KamokuTotalSeifuKbn.Equals("M") Then
                                shisanhyoFormMeisaiRow.ZengetsuZandaka = shisanhyoFormMeisaiRow.ZengetsuZandaka * (-1)
                            End If
                        End If
                    End If

                    ' This flip runs after the KamokuTotalSeifuKbn flip, so an account with
                    ' both flags set to M ends with its stored sign: 1,000 becomes -1,000 and
                    ' then 1,000 again.
                    If chohyoOrderExRowC.SeifuKbn.Equals("M") Then
                        shisanhyoFormMeisaiRow.ZengetsuZandaka = shisanhyoFormMeisaiRow.ZengetsuZandaka * (-1)
                    End If

                    '// 金額計算
                    'この処理は決算フラグによって取得場所が変わる。//
                    If chohyoOrderExRowC.HasseiHyogenKbn.Equals("2") Then
                        '--当月借方発生額
                        kingakuKari = 0
                        ' In cumulative mode the loop counter selects the month, so months 4 to 6
                        ' add three months of movement; in monthly mode the loop runs once.
                        For tsukisuiCount = tsukisuFrom To tsukisuTo
                            kingakuKari = kingakuKari + (GetKingakuFromKamoku(tsukisuFrom, tsukisuiCount, "KashikataHasseiGaku", kamokuZandakaDataRow(0)) - GetKingakuFromKamoku(tsukisuFrom, tsukisuiCount, "KarikataHasseiGaku", kamokuZandakaDataRow(0)))
                        Next
                        shisanhyoFormMeisaiRow.KarikataHasseiGaku = kingakuKari
                        If shisanhyoFormMeisaiRow.KarikataHasseiGaku < 0 Then
                            shisanhyoFormMeisaiRow.KarikataHasseiGaku = 0
                        End If
                        '--当月貸方発生額
                        kingakuKashi = 0
                        For tsukisuiCount = tsukisuFrom To tsukisuTo
                            kingakuKashi = kingakuKashi + (GetKingakuFromKamoku(tsukisuFrom, tsukisuiCount, "KarikataHasseiGaku", kamokuZandakaDataRow(0)) - GetKingakuFromKamoku(tsukisuFrom, tsukisuiCount, "KashikataHasseiGaku", kamokuZandakaDataRow(0)))
                        Next
                        shisanhyoFormMeisaiRow.KashikataHasseiGaku = kingakuKashi
                        If shisanhyoFormMeisaiRow.KashikataHasseiGaku < 0 Then
                            shisanhyoFormMeisaiRow.KashikataHasseiGaku = 0
                        End If
                    ElseIf (chohyoOrderExRowC.HasseiHyogenKbn.Equals("0") AndAlso outputStyleRow.ShisanhyoSonekiKariKashiKbn.Equals("1")) OrElse chohyoOrderExRowC.HasseiHyogenKbn.Equals("1") Then
                        '--当月借方発生額

                        kingakuKari = 0
                        For tsukisuiCount = tsukisuFrom To tsukisuTo
                            kingakuKari = kingakuKari + GetKingakuFromKamoku(tsukisuFrom, tsukisuiCount, "KarikataHasseiGaku", kamokuZandakaDataRow(0))
                        Next
                        shisanhyoFormMeisaiRow.KarikataHasseiGaku = kingakuKari

                        '--当月貸方発生額
                        kingakuKashi = 0
                        For tsukisuiCount = tsukisuFrom To tsukisuTo
                            kingakuKashi = kingakuKashi + GetKingakuFromKamoku(tsukisuFrom, tsukisuiCount, "KashikataHasseiGaku", kamokuZandakaDataRow(0))
                        Next
                        shisanhyoFormMeisaiRow.KashikataHasseiGaku = kingakuKashi

                    ElseIf (chohyoOrderExRowC.HasseiHyogenKbn.Equals("0") AndAlso outputStyleRow.ShisanhyoSonekiKariKashiKbn.Equals("0")) OrElse chohyoOrderExRowC.HasseiHyogenKbn.Equals("3") Then
                        '--当月借方発生額
                        kingakuKari = 0
                        For tsukisuiCount = tsukisuFrom To tsukisuTo
                            kingakuKari = kingakuKari + (GetKingakuFromKamoku(tsukisuFrom, tsukisuiCount, "KarikataHasseiGaku", kamokuZandakaDataRow(0)) - GetKingakuFromKamoku(tsukisuFrom, tsukisuiCount, "KashikataHasseiGaku", kamokuZandakaDataRow(0)))
                        Next
                        shisanhyoFormMeisaiRow.KarikataHasseiGaku = kingakuKari
                        If shisanhyoFormMeisaiRow.KarikataHasseiGaku < 0 Then
                            shisanhyoFormMeisaiRow.KarikataHasseiGaku = 0
                        End If

                        '--当月貸方発生額
                        kingakuKashi = 0
                        For tsukisuiCount = tsukisuFrom To tsukisuTo
                            kingakuKashi = kingakuKashi + (GetKingakuFromKamoku(tsukisuFrom, tsukisuiCount, "KashikataHasseiGaku", kamokuZandakaDataRow(0)) - GetKingakuFromKamoku(tsukisuFrom, tsukisuiCount, "KarikataHasseiGaku", kamokuZandakaDataRow(0)))
                        Next
                        shisanhyoFormMeisaiRow.KashikataHasseiGaku = kingakuKashi
                        If shisanhyoFormMeisaiRow.KashikataHasseiGaku < 0 Then
                            shisanhyoFormMeisaiRow.KashikataHasseiGaku = 0
                        End If

                    End If

                    '--当月末残高
                    shisanhyoFormMeisaiRow.TougetsuZandaka = GetKingakuFromKamoku(tsukisuFrom, tsukisuTo, "Zandaka", kamokuZandakaDataRow(0))
                    If shisanhyoFormMeisaiRow.KamokuCode <> "****" Then
                        If uchiwakeFlg = False Then
                            If chohyoOrderExRowC.KamokuTotalSeifuKbn.Equals("M") Then
                                shisanhyoFormMeisaiRow.TougetsuZandaka = shisanhyoFormMeisaiRow.TougetsuZandaka * (-1)
                            End If
                        End If
                    End If
                    If chohyoOrderExRowC.SeifuKbn.Equals("M") Then
                        shisanhyoFormMeisaiRow.TougetsuZandaka = shisanhyoFormMeisaiRow.TougetsuZandaka * (-1)
                    End If

                    '// 今期残高構成比
                    If chohyoOrderExRowC.HyoKbn = 1 OrElse chohyoOrderExRowC.HyoKbn = 2 OrElse chohyoOrderExRowC.HyoKbn = 6 Then
                        If 0 <> koseihiShisan Then
                            shisanhyoFormMeisaiRow.Kouseihi = Math.RoundDown(shisanhyoFormMeisaiRow.TougetsuZandaka / koseihiShisan * 100, 2)
                        Else
                            'ZAI-191   0割対応
                            shisanhyoFormMeisaiRow.Kouseihi = 0
                        End If
                    ElseIf chohyoOrderExRowC.HyoKbn = 3 OrElse chohyoOrderExRowC.HyoKbn = 4 OrElse chohyoOrderExRowC.HyoKbn = 5 Then
                        If 0 <> koseihiJyunuri Then
                            shisanhyoFormMeisaiRow.Kouseihi = Math.RoundDown(shisanhyoFormMeisaiRow.TougetsuZandaka / koseihiJyunuri * 100, 2)
                        Else
                            'ZAI-191   0割対応
                            shisanhyoFormMeisaiRow.Kouseihi = 0
                        End If
                    End If

                ElseIf zaiShisanhyoInputData.ChohyoKbn = ChohyoKbnSeisanHyo Then
                    ' The net assets statement shows the period-end balance in the
                    ' previous-balance column.
                    shisanhyoFormMeisaiRow.ZengetsuZandaka = GetKingakuFromKamoku(tsukisuFrom, tsukisuTo, "Zandaka", kamokuZandakaDataRow(0))

                    '請求対応：18.  正負区分「M」の科目で前月までの残高がある場合、マイナスで表示されるのは符号の入っている金額だけでなく合計残高もマイナス表示してほしい。
                    '// "****" の科目の時は、-付加は行わない
                    If shisanhyoFormMeisaiRow.KamokuCode <> "****" Then
                        If uchiwakeFlg = False Then     'uchiwakeFlg=Trueの場合、符号操作を行わない
                            If chohyoOrderExRowC.KamokuTotalSeifuKbn.Equals("M") Then
                                shisanhyoFormMeisaiRow.ZengetsuZandaka = shisanhyoFormMeisaiRow.ZengetsuZandaka * (-1)
                            End If
                        End If
                    End If

                    If chohyoOrderExRowC.SeifuKbn.Equals("M") Then
                        shisanhyoFormMeisaiRow.ZengetsuZandaka = shisanhyoFormMeisaiRow.ZengetsuZandaka * (-1)
                    End If
                    shisanhyoFormMeisaiRow.KarikataHasseiGaku = 0
                    shisanhyoFormMeisaiRow.KashikataHasseiGaku = 0
                    shisanhyoFormMeisaiRow.TougetsuZandaka = 0

                    '先月末残高構成比
                    If chohyoOrderExRowC.HyoKbn = 1 OrElse chohyoOrderExRowC.HyoKbn = 2 OrElse chohyoOrderExRowC.HyoKbn = 6 Then
                        If 0 <> koseihiShisan Then
                            shisanhyoFormMeisaiRow.Kouseihi = Math.RoundDown(shisanhyoFormMeisaiRow.ZengetsuZandaka / koseihiShisan * 100, 2)
                        Else
                            'ZAI-191   0割対応
                            shisanhyoFormMeisaiRow.Kouseihi = 0
                        End If
                    ElseIf chohyoOrderExRowC.HyoKbn = 3 OrElse chohyoOrderExRowC.HyoKbn = 4 OrElse chohyoOrderExRowC.HyoKbn = 5 Then
                        If 0 <> koseihiJyunuri Then
                            shisanhyoFormMeisaiRow.Kouseihi = Math.RoundDown(shisanhyoFormMeisaiRow.ZengetsuZandaka / koseihiJyunuri * 100, 2)
                        Else
                            'ZAI-191   0割対応
                            shisanhyoFormMeisaiRow.Kouseihi = 0
                        End If
                    End If

                End If

            End If
        ElseIf chohyoOrderExRowC.GyoKbn.Equals("2") Then
            ' Total lines follow the same rules, using gokeiKamokuZandakaDataRow and the total's
            ' display name; KamokuCode is not set on this path.
            If Not gokeiKamokuZandakaDataRow Is Nothing AndAlso gokeiKamokuZandakaDataRow.Length <> 0 Then
                work = chohyoOrderExRowC.GokeiHyojiName
                shisanhyoFormMeisaiRow.KamokuName = Replace(Replace(work, " ", String.Empty), "　", String.Empty)
                If zaiShisanhyoInputData.ChohyoKbn = ChohyoKbnShisanHyo Then

                    '//　 ケース1: 	処理月=1:	前月までの残高		( 今回出力対象の月-1～今回出力対象の月-1) kishu
                    '// 				処理月<>1:	当月1日→前月(処理月-1)        (処理月-1～処理月-1)
                    If tsukisuFrom = 1 Then
                        ' Totals open at KishuZandaka in month 1 and at the prior month's balance
                        ' otherwise, as accounts do.
                        shisanhyoFormMeisaiRow.ZengetsuZandaka = gokeiKamokuZandakaDataRow(0).KishuZandaka
                    Else
                        shisanhyoFormMeisaiRow.ZengetsuZandaka = Me.GetKingakuFromGokei(tsukisuFrom - 1, tsukisuFrom - 1, "Zandaka", gokeiKamokuZandakaDataRow(0))
                    End If

                    '請求対応：14.  前月までの残高欄はＭとなっている科目についてすべてマイナスでの表示をお願いしたい。
                    '請求対応：18.  正負区分「M」の科目で前月までの残高がある場合、マイナスで表示されるのは符号の入っている金額だけでなく合計残高もマイナス表示してほしい。
                    If chohyoOrderExRowC.KamokuTotalSeifuKbn.Equals("M") Then
                        shisanhyoFormMeisaiRow.ZengetsuZandaka = shisanhyoFormMeisaiRow.ZengetsuZandaka * (-1)
                    End If

                    If chohyoOrderExRowC.SeifuKbn.Equals("M") Then
                        shisanhyoFormMeisaiRow.ZengetsuZandaka = shisanhyoFormMeisaiRow.ZengetsuZandaka * (-1)
                    End If

                    '// 金額計算
                    'この処理は決算フラグによって取得場所が変わる。//
                    If chohyoOrderExRowC.HasseiHyogenKbn.Equals("2") Then
                        '--当月借方発生額
                        kingakuKari = 0

                        For tsukisuiCount = tsukisuFrom To tsukisuTo
                            kingakuKari = kingakuKari + (GetKingakuFromGokei(tsukisuFrom, tsukisuiCount, "KashikataHasseiGaku", gokeiKamokuZandakaDataRow(0)) - GetKingakuFromGokei(tsukisuFrom, tsukisuiCount, "KarikataHasseiGaku", gokeiKamokuZandakaDataRow(0)))
                        Next
                        shisanhyoFormMeisaiRow.KarikataHasseiGaku = kingakuKari
                        If shisanhyoFormMeisaiRow.KarikataHasseiGaku < 0 Then
                            shisanhyoFormMeisaiRow.KarikataHasseiGaku = 0
                        End If

                        '--当月貸方発生額
                        kingakuKashi = 0

                        For tsukisuiCount = tsukisuFrom To tsukisuTo
                            kingakuKashi = kingakuKashi + (GetKingakuFromGokei(tsukisuFrom, tsukisuiCount, "KarikataHasseiGaku", gokeiKamokuZandakaDataRow(0)) - GetKingakuFromGokei(tsukisuFrom, tsukisuiCount, "KashikataHasseiGaku", gokeiKamokuZandakaDataRow(0)))
                        Next
                        shisanhyoFormMeisaiRow.KashikataHasseiGaku = kingakuKashi
                        If shisanhyoFormMeisaiRow.KashikataHasseiGaku < 0 Then
                            shisanhyoFormMeisaiRow.KashikataHasseiGaku = 0
                        End If
                    ElseIf (chohyoOrderExRowC.HasseiHyogenKbn.Equals("0") AndAlso outputStyleRow.ShisanhyoSonekiKariKashiKbn.Equals("1")) OrElse chohyoOrderExRowC.HasseiHyogenKbn.Equals("1") Then
                        '--当月借方発生額
                        kingakuKari = 0

                        For tsukisuiCount = tsukisuFrom To tsukisuTo
                            kingakuKari = kingakuKari + GetKingakuFromGokei(tsukisuFrom, tsukisuiCount, "KarikataHasseiGaku", gokeiKamokuZandakaDataRow(0))
                        Next
                        shisanhyoFormMeisaiRow.KarikataHasseiGaku = kingakuKari

                        '--当月貸方発生額
                        kingakuKashi = 0

                        For tsukisuiCount = tsukisuFrom To tsukisuTo
                            kingakuKashi = kingakuKashi + GetKingakuFromGokei(tsukisuFrom, tsukisuiCount, "KashikataHasseiGaku", gokeiKamokuZandakaDataRow(0))
                        Next
                        shisanhyoFormMeisaiRow.KashikataHasseiGaku = kingakuKashi

                    ElseIf (chohyoOrderExRowC.HasseiHyogenKbn.Equals("0") AndAlso outputStyleRow.ShisanhyoSonekiKariKashiKbn.Equals("0")) OrElse chohyoOrderExRowC.HasseiHyogenKbn.Equals("3") Then
                        '--当月借方発生額
                        kingakuKari = 0
                        For tsukisuiCount = tsukisuFrom To tsukisuTo
                            kingakuKari = kingakuKari + (GetKingakuFromGokei(tsukisuFrom, tsukisuiCount, "KarikataHasseiGaku", gokeiKamokuZandakaDataRow(0)) - GetKingakuFromGokei(tsukisuFrom, tsukisuiCount, "KashikataHasseiGaku", gokeiKamokuZandakaDataRow(0)))
                        Next
                        shisanhyoFormMeisaiRow.KarikataHasseiGaku = kingakuKari
                        If shisanhyoFormMeisaiRow.KarikataHasseiGaku < 0 Then
                            shisanhyoFormMeisaiRow.KarikataHasseiGaku = 0
                        End If

                        '--当月貸方発生額
                        kingakuKashi = 0

                        For tsukisuiCount = tsukisuFrom To tsukisuTo
                            kingakuKashi = kingakuKashi + (GetKingakuFromGokei(tsukisuFrom, tsukisuiCount, "KashikataHasseiGaku", gokeiKamokuZandakaDataRow(0)) - GetKingakuFromGokei(tsukisuFrom, tsukisuiCount, "KarikataHasseiGaku", gokeiKamokuZandakaDataRow(0)))
                        Next
                        shisanhyoFormMeisaiRow.KashikataHasseiGaku = kingakuKashi
                        If shisanhyoFormMeisaiRow.KashikataHasseiGaku < 0 Then
                            shisanhyoFormMeisaiRow.KashikataHasseiGaku = 0
                        End If

                    End If

                    '--当月末残高
                    shisanhyoFormMeisaiRow.TougetsuZandaka = GetKingakuFromGokei(tsukisuFrom, tsukisuTo, "Zandaka", gokeiKamokuZandakaDataRow(0))
                    If chohyoOrderExRowC.KamokuTotalSeifuKbn.Equals("M") Then
                        shisanhyoFormMeisaiRow.TougetsuZandaka = shisanhyoFormMeisaiRow.TougetsuZandaka * (-1)
                    End If
                    If chohyoOrderExRowC.SeifuKbn.Equals("M") Then
                        shisanhyoFormMeisaiRow.TougetsuZandaka = shisanhyoFormMeisaiRow.TougetsuZandaka * (-1)
                    End If

                    '// 今期残高構成比
                    If chohyoOrderExRowC.HyoKbn = 1 OrElse chohyoOrderExRowC.HyoKbn = 2 OrElse chohyoOrderExRowC.HyoKbn = 6 Then
                        If 0 <> koseihiShisan Then
                            shisanhyoFormMeisaiRow.Kouseihi = Math.RoundDown(shisanhyoFormMeisaiRow.TougetsuZandaka / koseihiShisan * 100, 2)
                        Else
                            'ZAI-191   0割対応
                            shisanhyoFormMeisaiRow.Kouseihi = 0
                        End If
                    ElseIf chohyoOrderExRowC.HyoKbn = 3 OrElse chohyoOrderExRowC.HyoKbn = 4 OrElse chohyoOrderExRowC.HyoKbn = 5 Then
                        If 0 <> koseihiJyunuri Then
                            shisanhyoFormMeisaiRow.Kouseihi = Math.RoundDown(shisanhyoFormMeisaiRow.TougetsuZandaka / koseihiJyunuri * 100, 2)
                        Else
                            'ZAI-191   0割対応
                            shisanhyoFormMeisaiRow.Kouseihi = 0
                        End If
                    End If

                ElseIf zaiShisanhyoInputData.ChohyoKbn = ChohyoKbnSeisanHyo Then
                    shisanhyoFormMeisaiRow.ZengetsuZandaka = GetKingakuFromGokei(tsukisuFrom, tsukisuTo, "Zandaka", gokeiKamokuZandakaDataRow(0))

                    '請求対応：18.  正負区分「M」の科目で前月までの残高がある場合、マイナスで表示されるのは符号の入っている金額だけでなく合計残高もマイナス表示してほしい。
                    If shisanhyoFormMeisaiRow.KamokuCode <> "****" Then
                        If chohyoOrderExRowC.KamokuTotalSeifuKbn.Equals("M") Then
                            shisanhyoFormMeisaiRow.ZengetsuZandaka = shisanhyoFormMeisaiRow.ZengetsuZandaka * (-1)
                        End If
                    End If

                    If chohyoOrderExRowC.SeifuKbn.Equals("M") Then
                        shisanhyoFormMeisaiRow.ZengetsuZandaka = shisanhyoFormMeisaiRow.ZengetsuZandaka * (-1)
                    End If
                    shisanhyoFormMeisaiRow.KarikataHasseiGaku = 0
                    shisanhyoFormMeisaiRow.KashikataHasseiGaku = 0
                    shisanhyoFormMeisaiRow.TougetsuZandaka = 0

                    '先月末残高構成比
                    If chohyoOrderExRowC.HyoKbn = 1 OrElse chohyoOrderExRowC.HyoKbn = 2 OrElse chohyoOrderExRowC.HyoKbn = 6 Then
                        If 0 <> koseihiShisan Then
                            shisanhyoFormMeisaiRow.Kouseihi = Math.RoundDown(shisanhyoFormMeisaiRow.ZengetsuZandaka / koseihiShisan * 100, 2)
                        Else
                            'ZAI-191   0割対応
                            shisanhyoFormMeisaiRow.Kouseihi = 0
                        End If
                    ElseIf chohyoOrderExRowC.HyoKbn = 3 OrElse chohyoOrderExRowC.HyoKbn = 4 OrElse chohyoOrderExRowC.HyoKbn = 5 Then
                        If 0 <> koseihiJyunuri Then
                            shisanhyoFormMeisaiRow.Kouseihi = Math.RoundDown(shisanhyoFormMeisaiRow.ZengetsuZandaka / koseihiJyunuri * 100, 2)
                        Else
                            'ZAI-191   0割対応
                            shisanhyoFormMeisaiRow.Kouseihi = 0
                        End If
                    End If

                End If
            End If
        End If

        Return shisanhyoFormMeisaiRow

    End Function

    '
    ' 倉越利益剰余金の対応
    '
    Private Function MakeKurikoshiRiekiJoyokin(ByVal shisanhyoFormMeisaiRow As CZaiShisanhyoFormMeisaiData.C_ZaiShisanhyoFormMeisaiRow, ByVal shoriTsuki As Integer) As CZaiShisanhyoFormMeisaiData.C_ZaiShisanhyoFormMeisaiRow

        ' Only the statement of position is adjusted; net assets rows are returned unchanged.
        If zaiShisanhyoInputData.ChohyoKbn = ChohyoKbnShisanHyo Then

            Dim kessanAri As Boolean = False
            Dim i As Integer
            ' Indexes 7 and 8 are the sources of the adjustment, not lines that receive it, so
            ' the search stops at 6.
            For i = 0 To 6
                ' Matches the line's referenced ID against the first seven IDs of naibuIDArray; an
                ' entry of -1 matches no real line.
                If chohyoOrderExRowC.InyoKamokuNaibuID = NullReplace.NInt(naibuIDArray(i)) Then
                    kessanAri = True
                    Exit For
                End If
            Next

            If kessanAri Then
                Dim kashiP As Decimal = 0D
                Dim kariP As Decimal = 0D
                Dim kamokuZandakaDataRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow()
                Dim work As String

                ' Uses the same column choice as GetKingakuFromGokei: the KessanNashi columns
                ' unless closing entries are included.
                If kessanFlg Then
                    work = ""
                Else
                    work = "KessanNashi"
                End If

                ' -1 marks a total that was not found, and its movement is then left out.
                If Not NullReplace.NInt(naibuIDArray(7)) = -1 Then
                    kamokuZandakaDataRow = gokeiKamokuZandakaData.C_ZaiGokeiKamokuZandaka.Select(String.Format("GokeiNaibuID = {0}", NullReplace.NInt(naibuIDArray(7))))
                    If 0 < kamokuZandakaDataRow.Length Then

                        If shoriTsuki > 0 Then
                            If zaiShisanhyoInputData.OutputRuiseki = RuisekiKbnNashi Then
                                ' In monthly mode the sheet's month picks the column, so month 5
                                ' without closing entries reads KarikataHasseiGaku5KessanNashi.
                                kariP = NullReplace.NDec(kamokuZandakaDataRow(0).Item(String.Format("KarikataHasseiGaku{0}{1}", shoriTsuki, work)))
                                kashiP = NullReplace.NDec(kamokuZandakaDataRow(0).Item(String.Format("KashikataHasseiGaku{0}{1}", shoriTsuki, work)))
                            ElseIf zaiShisanhyoInputData.OutputRuiseki = RuisekiKbnRuiseki Then
                                ' Cumulative mode sums the movement of every month from
                                ' TsukisuFrom to TsukisuTo, whatever shoriTsuki is.
                                For i = zaiShisanhyoInputData.TsukisuFrom To zaiShisanhyoInputData.TsukisuTo
                                    kariP = kariP + NullReplace.NDec(kamokuZandakaDataRow(0).Item(String.Format("KarikataHasseiGaku{0}{1}", i, work)))
                                    kashiP = kashiP + NullReplace.NDec(kamokuZandakaDataRow(0).Item(String.Format("KashikataHasseiGaku{0}{1}", i, work)))
                                Next
                            End If
                        End If

                    End If
                End If

                ' The ShotokuKingakuPL movement is added on top of the TokiJunsoneki movement read
                ' above.
                If Not NullReplace.NInt(naibuIDArray(8)) = -1 Then
                    kamokuZandakaDataRow = gokeiKamokuZandakaData.C_ZaiGokeiKamokuZandaka.Select(String.Format("GokeiNaibuID = {0}", NullReplace.NInt(naibuIDArray(8))))
                    If 0 < kamokuZandakaDataRow.Length Then

                        If shoriTsuki > 0 Then
                            If zaiShisanhyoInputData.OutputRuiseki = RuisekiKbnNashi Then
                                kariP = kariP + NullReplace.NDec(kamokuZandakaDataRow(0).Item(String.Format("KarikataHasseiGaku{0}{1}", shoriTsuki, work)))
                                kashiP = kashiP + NullReplace.NDec(kamokuZandakaDataRow(0).Item(String.Format("KashikataHasseiGaku{0}{1}", shoriTsuki, work)))
                            ElseIf zaiShisanhyoInputData.OutputRuiseki = RuisekiKbnRuiseki Then
                                For i = zaiShisanhyoInputData.TsukisuFrom To zaiShisanhyoInputData.TsukisuTo
                                    kariP = kariP + NullReplace.NDec(kamokuZandakaDataRow(0).Item(String.Format("KarikataHasseiGaku{0}{1}", i, work)))
                                    kashiP = kashiP + NullReplace.NDec(kamokuZandakaDataRow(0).Item(String.Format("KashikataHasseiGaku{0}{1}", i, work)))
                                Next
                            End If
                        End If

                    End If
                End If

                ' Removes the gross movement of the profit totals and puts back only the net. A
                ' line with debit 1,000 and credit 800, against kariP 300 and kashiP 500, first
                ' becomes 700 and 300; the credit side then gains 200 and the line ends at 700 and
                ' 500.
                shisanhyoFormMeisaiRow.KarikataHasseiGaku = shisanhyoFormMeisaiRow.KarikataHasseiGaku - kariP
                shisanhyoFormMeisaiRow.KashikataHasseiGaku = shisanhyoFormMeisaiRow.KashikataHasseiGaku - kashiP

                ' When the two sides are equal, 0 is added to the credit side.
                If kariP - kashiP > 0 Then
                    shisanhyoFormMeisaiRow.KarikataHasseiGaku = shisanhyoFormMeisaiRow.KarikataHasseiGaku + (kariP - kashiP)
                Else
                    shisanhyoFormMeisaiRow.KashikataHasseiGaku = shisanhyoFormMeisaiRow.KashikataHasseiGaku + (kashiP - kariP)
                End If
            End If

        End If

        Return shisanhyoFormMeisaiRow

    End Function
    ''' <summary>
    ''' 正負区分を考慮した金額を取得する
    ''' </summary>
    ''' <param name="chohyoOrderExData">帳票出力順序（PG連携用）</param>
    ''' <param name="kamokuNaibuID">科目内部ID</param>
    ''' <param name="kingaku">取得金額</param>
    ''' <returns>正負区分を考慮した金額</returns>
    ''' <remarks></remarks>
    Private Function GetSeifuKingaku(ByVal chohyoOrderExData As VZaiChohyoOrderExData, ByVal kamokuNaibuID As Integer, ByVal kingaku As Decimal) As Decimal
        Dim chohyoOrderExRowNaibuKingaku() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
        GetSeifuKingaku = kingaku
        ' The first order row that references the ID decides: SeifuKbn M turns 4,000 into -4,000,
        ' and no matching row returns the amount unchanged.
        chohyoOrderExRowNaibuKingaku = chohyoOrderExData.V_ZaiChohyoOrderEx.Select("InyoKamokuNaibuID = " & kamokuNaibuID)
        If chohyoOrderExRowNaibuKingaku.Length <> 0 Then
            If chohyoOrderExRowNaibuKingaku(0).SeifuKbn = "M" Then
                GetSeifuKingaku = kingaku * (-1)
            End If
        End If
    End Function

    ''' <summary>
    ''' 帳票出力順序（PG連携用）を作成する
    ''' </summary>
    ''' <param name="chohyoOrderExData">帳票出力順序（PG連携用）</param>
    ''' <param name="kanjoKamokuFukugoKanjoRow">勘定科目（仮）行データ配列・複合勘定</param>
    ''' <returns>帳票出力順序（PG連携用）</returns>
    ''' <remarks>帳票出力順序（PG連携用）にユーザが指定した表示・非表示を作成する</remarks>
    Private Function ShoriChohyoOrderExData(ByVal chohyoOrderExData As VZaiChohyoOrderExData, ByVal kanjoKamokuFukugoKanjoRow() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow, ByVal kanjoKamokuShokuchiKanjoRow() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow) As VZaiChohyoOrderExData
        ' Keeps only the rows that can print: accounts with KamokuShiyoKbn 1 and totals with
        ' GokeiShiyoKbn 1, never blank rows. While combined accounts are hidden, combined and
        ' suspense account rows are dropped too. HyoKbn 1 and 2, or 3 and 4, are dropped when
        ' their section is sent to breakdown accounts. Rows are copied, so the input dataset
        ' is untouched, and they keep their input order.
        ShoriChohyoOrderExData = New VZaiChohyoOrderExData

        Dim chohyoOrderExRow1() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
        chohyoOrderExRow1 = chohyoOrderExData.V_ZaiChohyoOrderEx.Select
        Dim chohyoOrderExRowI As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow

        Dim i As Integer
        Dim outputkbn As Boolean
        Dim j As Integer
        Dim k As Integer

        For i = 0 To chohyoOrderExRow1.Length - 1
            ' Each row starts as printable, and any failed test below drops it; a later test
            ' cannot bring it back.
            outputkbn = True

            '管理対象科目の場合、科目使用区分をチェック
            If chohyoOrderExRow1(i).GyoKbn.Equals("0") Then  '行区分 (GyoKbn)  0:科目
                If chohyoOrderExRow1(i).KamokuShiyoKbn <> "1" Then
                    '03.科目 使用区分(KamokuShiyoKbn) 1:使用/0：未使用
                    outputkbn = False                        'このレコードは出力しない
                End If

                '管理対象科目の場合、合計行使用区分をチェック
            ElseIf chohyoOrderExRow1(i).GyoKbn.Equals("2") Then  '行区分 (GyoKbn)  2:合計
                If chohyoOrderExRow1(i).GokeiShiyoKbn <> "1" Then
                    '04.合計使用区分(GokeiShiyoKbn) 1:使用
                    outputkbn = False                        'このレコードは出力しない
                End If
            Else
                '03.行区分 (GyoKbn)  1:空白
                outputkbn = False                            'このレコードは出力しない
            End If

            '複合勘定内部IDと照合して、複合勘定の行を消す
            If Not kanjoKamokuFukugoKanjoRow Is Nothing Then
                ' Combined and suspense accounts are matched by internal ID on account rows only,
                ' so total rows that include them still print.
                If outputStyleRow.ShisanhyoFukugokanjoKbn = False Then
                    If chohyoOrderExRow1(i).GyoKbn.Equals("0") Then  '行区分 (GyoKbn)  0:科目
                        For j = 0 To kanjoKamokuFukugoKanjoRow.Length - 1
                            If chohyoOrderExRow1(i).InyoKamokuNaibuID = kanjoKamokuFukugoKanjoRow(j).KamokuNaibuID Then
                                outputkbn = False
                                Exit For
                            End If
                        Next
                        If outputkbn = True Then
                            If Not kanjoKamokuShokuchiKanjoRow Is Nothing Then

                                For k = 0 To kanjoKamokuShokuchiKanjoRow.Length - 1
                                    If chohyoOrderExRow1(i).InyoKamokuNaibuID = kanjoKamokuShokuchiKanjoRow(k).KamokuNaibuID Then
                                        outputkbn = False
                                        Exit For
                                    End If
                                Next
                            End If
                        End If
                    End If
                End If
            End If
            ' The breakdown test uses the literal 1, the same condition CreateReportData checks
            ' before calling GetchohyoOrderData for HyoKbn 1 to 4.
            If zaiShisanhyoInputData.TaishakuOutputKbn = 1 AndAlso zaiShisanhyoInputData.UchiwakeOutputKbn = 1 Then '内訳科目に計上する場合で且つ
                If chohyoOrderExRow1(i).HyoKbn = 1 OrElse chohyoOrderExRow1(i).HyoKbn = 2 Then
                    outputkbn = False                        'このレコードは出力しない
                End If
            End If
            If zaiShisanhyoInputData.SonnekiOutputKbn = 1 AndAlso zaiShisanhyoInputData.UchiwakeOutputKbn = 1 Then '内訳科目に計上する場合で且つ
                If chohyoOrderExRow1(i).HyoKbn = 3 OrElse chohyoOrderExRow1(i).HyoKbn = 4 Then
                    outputkbn = False                        'このレコードは出力しない
                End If
            End If

            If outputkbn = True Then
                chohyoOrderExRowI = ShoriChohyoOrderExData.V_ZaiChohyoOrderEx.NewV_ZaiChohyoOrderExRow
                ' The copy belongs to the new dataset, so filtering does not change the loaded
                ' order data.
                chohyoOrderExRowI = CopychohyoOrderExRow(chohyoOrderExRowI, chohyoOrderExRow1(i))
                ShoriChohyoOrderExData.V_ZaiChohyoOrderEx.AddV_ZaiChohyoOrderExRow(chohyoOrderExRowI)
            End If
        Next
    End Function
    ''' <summary>
    ''' 帳票出力順序（PG連携用）のデータをコピーする
    ''' </summary>
    ''' <param name="targetRow">コピー先帳票出力順序（PG連携用）行データ</param>
    ''' <param name="sourceRow">コピー元帳票出力順序（PG連携用）行データ</param>
    ''' <returns>コピー先帳票出力順序（PG連携用）行データ</returns>
    ''' <remarks>帳票出力順序（PG連携用）のデータをコピーする</remarks>
    Private Function CopychohyoOrderExRow(ByVal targetRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow, ByVal sourceRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow) As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
        ' Setting ItemArray copies all column values by position, so both rows must come from
        ' tables with the same columns.
        targetRow.ItemArray = sourceRow.ItemArray
        CopychohyoOrderExRow = targetRow
    End Function
    ''' <summary>
    ''' Compares the assets total with the liabilities and net assets total at the start and the
    ''' end of the sheet's period, and any difference sets BalanceErrorKbn to 1. For example,
    ''' assets of 5,000,000 against 4,999,000 give a Sagaku of 1,000 and an error.
    ''' </summary>
    Private Function MakebalanceCheck(ByVal balanceCheckRow As CZaiBalanceCheckData.C_ZaiBalanceCheckRow, ByVal tsukisuDataRow() As CZaiTsukisuData.C_ZaiTsukisuRow, ByVal shoriTuki As Integer) As CZaiBalanceCheckData.C_ZaiBalanceCheckRow

        ' Each side is filled only when its total rows were found; otherwise that side's fields
        ' stay unset.
        If Not Me.gokeiKamokuZandakaDataRowS Is Nothing AndAlso Me.gokeiKamokuZandakaDataRowS.Length <> 0 Then

            ' The period opens with the opening balance at month 1. Otherwise it uses the
            ' balance at shoriTuki - 1 in monthly mode, or at TsukisuFrom - 1 in cumulative
            ' mode, since GetKingakuFromGokei reads the matching argument.
            If (zaiShisanhyoInputData.OutputRuiseki = RuisekiKbnNashi AndAlso shoriTuki = 1) OrElse (zaiShisanhyoInputData.OutputRuiseki = RuisekiKbnRuiseki AndAlso zaiShisanhyoInputData.TsukisuFrom = 1) Then
                ' Month 1, or a cumulative range that starts at month 1, opens at KishuZandaka.
                balanceCheckRow.Shisannobu1 = gokeiKamokuZandakaDataRowS(0).KishuZandaka
            Else
                ' Monthly mode reads the month before shoriTuki and cumulative mode the month
                ' before TsukisuFrom: month 5 reads Zandaka4, and months 4 to 6 read Zandaka3.
                balanceCheckRow.Shisannobu1 = GetKingakuFromGokei(shoriTuki - 1, zaiShisanhyoInputData.TsukisuFrom - 1, "Zandaka", gokeiKamokuZandakaDataRowS(0))
            End If
            ' The closing figure is at shoriTuki in monthly mode and at TsukisuTo in cumulative
            ' mode.
            balanceCheckRow.Shisannobu2 = GetKingakuFromGokei(shoriTuki, zaiShisanhyoInputData.TsukisuTo, "Zandaka", gokeiKamokuZandakaDataRowS(0))
        End If

        '--負債の部	純資産
        If Not Me.gokeiKamokuZandakaDataFusaiJunshisanRow Is Nothing AndAlso Me.gokeiKamokuZandakaDataFusaiJunshisanRow.Length <> 0 Then

            If (zaiShisanhyoInputData.OutputRuiseki = RuisekiKbnNashi AndAlso shoriTuki = 1) OrElse (zaiShisanhyoInputData.OutputRuiseki = RuisekiKbnRuiseki AndAlso zaiShisanhyoInputData.TsukisuFrom = 1) Then
                balanceCheckRow.FusaiJunshisannobu1 = gokeiKamokuZandakaDataFusaiJunshisanRow(0).KishuZandaka
            Else
                balanceCheckRow.FusaiJunshisannobu1 = GetKingakuFromGokei(shoriTuki - 1, zaiShisanhyoInputData.TsukisuFrom - 1, "Zandaka", gokeiKamokuZandakaDataFusaiJunshisanRow(0))
            End If
            balanceCheckRow.FusaiJunshisannobu2 = GetKingakuFromGokei(shoriTuki, zaiShisanhyoInputData.TsukisuTo, "Zandaka", gokeiKamokuZandakaDataFusaiJunshisanRow(0))
        End If

        '正負区分「M」の場合0からマイナス計算


        If Not Me.gokeiKamokuZandakaDataRowS Is Nothing AndAlso Me.gokeiKamokuZandakaDataRowS.Length <> 0 Then
            ' Signs follow each total's SeifuKbn in the filtered order data, the same flip the
            ' printed total lines get.
            balanceCheckRow.Shisannobu1 = GetSeifuKingaku(chohyoOrderExData, gokeiKamokuZandakaDataRowS(0).GokeiNaibuID, balanceCheckRow.Shisannobu1)
            balanceCheckRow.Shisannobu2 = GetSeifuKingaku(chohyoOrderExData, gokeiKamokuZandakaDataRowS(0).GokeiNaibuID, balanceCheckRow.Shisannobu2)

        End If
        '--負債の部	純資産
        If Not Me.gokeiKamokuZandakaDataFusaiJunshisanRow Is Nothing AndAlso Me.gokeiKamokuZandakaDataFusaiJunshisanRow.Length <> 0 Then
            balanceCheckRow.FusaiJunshisannobu1 = GetSeifuKingaku(chohyoOrderExData, gokeiKamokuZandakaDataFusaiJunshisanRow(0).GokeiNaibuID, balanceCheckRow.FusaiJunshisannobu1)
            balanceCheckRow.FusaiJunshisannobu2 = GetSeifuKingaku(chohyoOrderExData, gokeiKamokuZandakaDataFusaiJunshisanRow(0).GokeiNaibuID, balanceCheckRow.FusaiJunshisannobu2)
        End If
        ' Sagaku1 compares the opening figures and Sagaku2 the closing figures.
        balanceCheckRow.Sagaku1 = balanceCheckRow.Shisannobu1 - balanceCheckRow.FusaiJunshisannobu1
        balanceCheckRow.Sagaku2 = balanceCheckRow.Shisannobu2 - balanceCheckRow.FusaiJunshisannobu2

        If balanceCheckRow.Sagaku1 <> 0 OrElse balanceCheckRow.Sagaku2 <> 0 Then
            balanceCheckRow.BalanceErrorKbn = 1
        Else
            balanceCheckRow.BalanceErrorKbn = 0
        End If

        Dim i As Integer

        ' Tsuki is the calendar month taken from the list of months 1 to 12. Month 13 finds no
        ' match and leaves it unset.
        For i = 0 To tsukisuDataRow.Length - 1
            ' Monthly sheets look up the row by shoriTuki, and the cumulative sheet by TsukisuTo.
            If zaiShisanhyoInputData.OutputRuiseki.Equals(RuisekiKbnNashi) Then
                If tsukisuDataRow(i).Tsukisu = shoriTuki Then
                    balanceCheckRow.Tsuki = tsukisuDataRow(i).Tsuki
                End If
            ElseIf zaiShisanhyoInputData.OutputRuiseki.Equals(RuisekiKbnRuiseki) Then
                If tsukisuDataRow(i).Tsukisu = zaiShisanhyoInputData.TsukisuTo Then
                    balanceCheckRow.Tsuki = tsukisuDataRow(i).Tsuki
                End If
            End If
        Next

        Return balanceCheckRow
    End Function
    ''' <summary>
    ''' 科目残高データのデータをコピーする
    ''' </summary>
    ''' <param name="kamokuZandakaDataRowN">コピー先科目残高データ行</param>
    ''' <param name="kamokuZandakaDataRow">コピー元科目残高データ行</param>
    ''' <returns>コピー先科目残高データ行</returns>
    ''' <remarks>科目残高データのデータをコピーする</remarks>
    Private Function CopyKamokuZandakaData(ByVal kamokuZandakaDataRowN As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, ByVal kamokuZandakaDataRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow) As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
        ' Copies every column value from the source row into the new row by position; both rows
        ' come from CZaiKamokuZandakaData tables.
        kamokuZandakaDataRowN.ItemArray = kamokuZandakaDataRow.ItemArray
        CopyKamokuZandakaData = kamokuZandakaDataRowN
    End Function
    ''' <summary>
    ''' Produces the same figures as the total branch of MakeMeisaiData, but from the passed
    ''' order row and balance rows instead of the members, so it does not disturb the line being
    ''' built. Account rows (GyoKbn 0) get only their position fields.
    ''' </summary>
    Private Function MakeMeisaiDataGokei(ByVal tsukisu As Integer, ByVal koseihiShisan As Decimal, ByVal koseihiJyunuri As Decimal, ByVal shisanhyoFormMeisaiRow As CZaiShisanhyoFormMeisaiData.C_ZaiShisanhyoFormMeisaiRow, ByVal chohyoOrderExRowS As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow, ByVal gokeiKamokuZandaka2DataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow) As CZaiShisanhyoFormMeisaiData.C_ZaiShisanhyoFormMeisaiRow
        Dim tsukisuFrom As Integer
        Dim tsukisuTo As Integer

        ' The month range follows MakeMeisaiData: one month when monthly, and from the sheet's
        ' month to TsukisuTo when cumulative.
        If zaiShisanhyoInputData.OutputRuiseki = RuisekiKbnNashi Then
            tsukisuFrom = tsukisu
            tsukisuTo = tsukisu
        ElseIf zaiShisanhyoInputData.OutputRuiseki = RuisekiKbnRuiseki Then
            tsukisuFrom = tsukisu
            tsukisuTo = zaiShisanhyoInputData.TsukisuTo
        End If

        shisanhyoFormMeisaiRow.HyoKbn = chohyoOrderExRowS.HyoKbn
        shisanhyoFormMeisaiRow.GyoRenban = chohyoOrderExRowS.GyoRenban
        shisanhyoFormMeisaiRow.GyoKbn = chohyoOrderExRowS.GyoKbn
        ' An account order row gets its position fields only; the callers pass total rows from
        ' their total lists.
        If chohyoOrderExRowS.GyoKbn.Equals("0") Then

        ElseIf chohyoOrderExRowS.GyoKbn.Equals("2") Then
            If Not gokeiKamokuZandaka2DataRow Is Nothing AndAlso gokeiKamokuZandaka2DataRow.Length <> 0 Then
                Dim kingaku As Decimal
                Dim work As String
                work = chohyoOrderExRowS.GokeiHyojiName
                shisanhyoFormMeisaiRow.KamokuName = Replace(Replace(work, " ", String.Empty), "　", String.Empty)
                If zaiShisanhyoInputData.ChohyoKbn = ChohyoKbnShisanHyo Then

                    '//　 ケース1: 	処理月=1:	前月までの残高		( 今回出力対象の月-1～今回出力対象の月-1) kishu
                    '// 				処理月<>1:	当月1日→前月(処理月-1)        (処理月-1～処理月-1)
                    If tsukisuFrom = 1 Then
                        shisanhyoFormMeisaiRow.ZengetsuZandaka = gokeiKamokuZandaka2DataRow(0).KishuZandaka
                    Else
                        shisanhyoFormMeisaiRow.ZengetsuZandaka = Me.GetKingakuFromGokei(tsukisuFrom - 1, tsukisuFrom - 1, "Zandaka", gokeiKamokuZandaka2DataRow(0))
                    End If

                    '請求対応：14.  前月までの残高欄はＭとなっている科目についてすべてマイナスでの表示をお願いしたい。
                    '請求対応：18.  正負区分「M」の科目で前月までの残高がある場合、マイナスで表示されるのは符号の入っている金額だけでなく合計残高もマイナス表示してほしい。
                    If (shisanhyoFormMeisaiRow.KamokuCode <> "****") Then
                        If chohyoOrderExRowS.KamokuTotalSeifuKbn.Equals("M") Then
                            shisanhyoFormMeisaiRow.ZengetsuZandaka = shisanhyoFormMeisaiRow.ZengetsuZandaka * (-1)
                        End If
                    End If

                    If chohyoOrderExRowS.SeifuKbn.Equals("M") Then
                        shisanhyoFormMeisaiRow.ZengetsuZandaka = shisanhyoFormMeisaiRow.ZengetsuZandaka * (-1)
                    End If

                    '// 金額計算
                    'この処理は決算フラグによって取得場所が変わる。//
                    Dim tsukisuiCount As Integer
                    ' Movement columns follow HasseiHyogenKbn exactly as in MakeMeisaiData. 2
                    ' swaps the net sides, 1 (or 0 with SonekiKariKashiKbn 1) shows gross sums,
                    ' and 3 (or 0 with SonekiKariKashiKbn 0) shows the net side.
                    If chohyoOrderExRowS.HasseiHyogenKbn.Equals("2") Then
                        '--当月借方発生額
                        kingaku = 0

                        For tsukisuiCount = tsukisuFrom To tsukisuTo
                            kingaku = kingaku + (GetKingakuFromGokei(tsukisuFrom, tsukisuiCount, "KashikataHasseiGaku", gokeiKamokuZandaka2DataRow(0)) - GetKingakuFromGokei(tsukisuFrom, tsukisuiCount, "KarikataHasseiGaku", gokeiKamokuZandaka2DataRow(0)))
                        Next
                        shisanhyoFormMeisaiRow.KarikataHasseiGaku = kingaku
                        If shisanhyoFormMeisaiRow.KarikataHasseiGaku < 0 Then
                            shisanhyoFormMeisaiRow.KarikataHasseiGaku = 0
                        End If

                        '--当月貸方発生額
                        kingaku = 0

                        For tsukisuiCount = tsukisuFrom To tsukisuTo
                            kingaku = kingaku + (GetKingakuFromGokei(tsukisuFrom, tsukisuiCount, "KarikataHasseiGaku", gokeiKamokuZandaka2DataRow(0)) - GetKingakuFromGokei(tsukisuFrom, tsukisuiCount, "KashikataHasseiGaku", gokeiKamokuZandaka2DataRow(0)))
                        Next
                        shisanhyoFormMeisaiRow.KashikataHasseiGaku = kingaku
                        If shisanhyoFormMeisaiRow.KashikataHasseiGaku < 0 Then
                            shisanhyoFormMeisaiRow.KashikataHasseiGaku = 0
                        End If

                    ElseIf (chohyoOrderExRowS.HasseiHyogenKbn.Equals("0") AndAlso outputStyleRow.ShisanhyoSonekiKariKashiKbn.Equals("1")) OrElse chohyoOrderExRowS.HasseiHyogenKbn.Equals("1") Then
                        '--当月借方発生額
                        kingaku = 0

                        For tsukisuiCount = tsukisuFrom To tsukisuTo
                            kingaku = kingaku + GetKingakuFromGokei(tsukisuFrom, tsukisuiCount, "KarikataHasseiGaku", gokeiKamokuZandaka2DataRow(0))
                        Next
                        shisanhyoFormMeisaiRow.KarikataHasseiGaku = kingaku

                        '--当月貸方発生額
                        kingaku = 0

                        For tsukisuiCount = tsukisuFrom To tsukisuTo
                            kingaku = kingaku + GetKingakuFromGokei(tsukisuFrom, tsukisuiCount, "KashikataHasseiGaku", gokeiKamokuZandaka2DataRow(0))
                        Next
                        shisanhyoFormMeisaiRow.KashikataHasseiGaku = kingaku

                    ElseIf (chohyoOrderExRowS.HasseiHyogenKbn.Equals("0") AndAlso outputStyleRow.ShisanhyoSonekiKariKashiKbn.Equals("0")) OrElse chohyoOrderExRowS.HasseiHyogenKbn.Equals("3") Then
                        '--当月借方発生額
                        kingaku = 0
                        For tsukisuiCount = tsukisuFrom To tsukisuTo
                            kingaku = kingaku + (GetKingakuFromGokei(tsukisuFrom, tsukisuiCount, "KarikataHasseiGaku", gokeiKamokuZandaka2DataRow(0)) - GetKingakuFromGokei(tsukisuFrom, tsukisuiCount, "KashikataHasseiGaku", gokeiKamokuZandaka2DataRow(0)))
                        Next
                        shisanhyoFormMeisaiRow.KarikataHasseiGaku = kingaku
                        If shisanhyoFormMeisaiRow.KarikataHasseiGaku < 0 Then
                            shisanhyoFormMeisaiRow.KarikataHasseiGaku = 0
                        End If

                        '--当月貸方発生額
                        kingaku = 0

                        For tsukisuiCount = tsukisuFrom To tsukisuTo
                            kingaku = kingaku + (GetKingakuFromGokei(tsukisuFrom, tsukisuiCount, "KashikataHasseiGaku", gokeiKamokuZandaka2DataRow(0)) - GetKingakuFromGokei(tsukisuFrom, tsukisuiCount, "KarikataHasseiGaku", gokeiKamokuZandaka2DataRow(0)))
                        Next
                        shisanhyoFormMeisaiRow.KashikataHasseiGaku = kingaku
                        If shisanhyoFormMeisaiRow.KashikataHasseiGaku < 0 Then
                            shisanhyoFormMeisaiRow.KashikataHasseiGaku = 0
                        End If

                    End If

                    '--当月末残高
                    shisanhyoFormMeisaiRow.TougetsuZandaka = GetKingakuFromGokei(tsukisuFrom, tsukisuTo, "Zandaka", gokeiKamokuZandaka2DataRow(0))
                    If chohyoOrderExRowS.KamokuTotalSeifuKbn.Equals("M") Then
                        shisanhyoFormMeisaiRow.TougetsuZandaka = shisanhyoFormMeisaiRow.TougetsuZandaka * (-1)
                    End If
                    If chohyoOrderExRowS.SeifuKbn.Equals("M") Then
                        shisanhyoFormMeisaiRow.TougetsuZandaka = shisanhyoFormMeisaiRow.TougetsuZandaka * (-1)
                    End If

                    '今期残高構成比
                    If (chohyoOrderExRowS.HyoKbn = 1 OrElse chohyoOrderExRowS.HyoKbn = 2 OrElse chohyoOrderExRowS.HyoKbn = 6) Then
                        If 0 <> koseihiShisan Then
                            shisanhyoFormMeisaiRow.Kouseihi = Math.RoundDown(shisanhyoFormMeisaiRow.TougetsuZandaka / koseihiShisan * 100, 2)
                        Else
                            shisanhyoFormMeisaiRow.Kouseihi = 0
                        End If
                    ElseIf chohyoOrderExRowS.HyoKbn = 3 OrElse chohyoOrderExRowS.HyoKbn = 4 OrElse chohyoOrderExRowS.HyoKbn = 5 Then
                        If 0 <> koseihiJyunuri Then
                            shisanhyoFormMeisaiRow.Kouseihi = Math.RoundDown(shisanhyoFormMeisaiRow.TougetsuZandaka / koseihiJyunuri * 100, 2)
                        Else
                            shisanhyoFormMeisaiRow.Kouseihi = 0
                        End If
                    End If
                ElseIf zaiShisanhyoInputData.ChohyoKbn = ChohyoKbnSeisanHyo Then
                    ' For the net assets statement only the period-end balance is shown, in the
                    ' previous-balance column.
                    shisanhyoFormMeisaiRow.ZengetsuZandaka = GetKingakuFromGokei(tsukisuFrom, tsukisuTo, "Zandaka", gokeiKamokuZandaka2DataRow(0))
                    '請求対応：18.  正負区分「M」の科目で前月までの残高がある場合、マイナスで表示されるのは符号の入っている金額だけでなく合計残高もマイナス表示してほしい。
                    If chohyoOrderExRowS.KamokuTotalSeifuKbn.Equals("M") Then
                        shisanhyoFormMeisaiRow.ZengetsuZandaka = shisanhyoFormMeisaiRow.ZengetsuZandaka * (-1)
                    End If

                    If chohyoOrderExRowS.SeifuKbn.Equals("M") Then
                        shisanhyoFormMeisaiRow.ZengetsuZandaka = shisanhyoFormMeisaiRow.ZengetsuZandaka * (-1)
                    End If
                    shisanhyoFormMeisaiRow.KarikataHasseiGaku = 0
                    shisanhyoFormMeisaiRow.KashikataHasseiGaku = 0
                    shisanhyoFormMeisaiRow.TougetsuZandaka = 0

                    '先月末残高構成比
                    If (chohyoOrderExRowS.HyoKbn = 1 OrElse chohyoOrderExRowS.HyoKbn = 2 OrElse chohyoOrderExRowS.HyoKbn = 6) Then
                        If 0 <> koseihiShisan Then
                            shisanhyoFormMeisaiRow.Kouseihi = Math.RoundDown(shisanhyoFormMeisaiRow.ZengetsuZandaka / koseihiShisan * 100, 2)
                        Else
                            shisanhyoFormMeisaiRow.Kouseihi = 0
                        End If
                    ElseIf chohyoOrderExRowS.HyoKbn = 3 OrElse chohyoOrderExRowS.HyoKbn = 4 OrElse chohyoOrderExRowS.HyoKbn = 5 Then
                        If 0 <> koseihiJyunuri Then
                            shisanhyoFormMeisaiRow.Kouseihi = Math.RoundDown(shisanhyoFormMeisaiRow.ZengetsuZandaka / koseihiJyunuri * 100, 2)
                        Else
                            shisanhyoFormMeisaiRow.Kouseihi = 0
                        End If
                    End If
                End If
            End If
        End If

        Return shisanhyoFormMeisaiRow
    End Function

    ''' <summary>
    ''' Adds one detail row for each account tagged yosoID that appears in the order data, using
    ''' the account's own balance row (HojoNaibuID IS NULL). It repoints chohyoOrderExRowC and
    ''' kamokuZandakaDataRow for MakeMeisaiData, and restores only chohyoOrderExRowC. The caller
    ''' still reads that for the line's ratio and for MakeKurikoshiRiekiJoyokin.
    ''' </summary>
    Private Sub AddKamokuMeisaiByYosoShikibetsuID(ByVal userContext As UserContextData, ByVal yosoID As String, ByVal meisaiData As CZaiShisanhyoFormMeisaiData, ByVal shoriTsuki As Integer, ByVal kingakuShisan As Decimal, ByVal kingakuJyunuri As Decimal)

        ' 貸借対照表または正味財産増減計算書

        '//　勘定科目マスター取得用

        Dim kanjoKamokuLogic As New ZaiFwKanjoKamokuLogic
        Dim kanjoKamokuData As ZaiKanjoKamokuData
        Dim kanjoKamokuDataRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

        '//　科目データ取得

        kanjoKamokuData = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, yosoID)
        kanjoKamokuLogic = Nothing

        Dim shisanhyoFormMeisaiData2 As CZaiShisanhyoFormMeisaiData.C_ZaiShisanhyoFormMeisaiRow
        Dim chohyoOrderExRowForHojyo() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow

        If Not kanjoKamokuData Is Nothing Then
            ' The line's order row is saved, because MakeMeisaiData below needs chohyoOrderExRowC
            ' pointed at each account in turn.
            Dim temp As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow = chohyoOrderExRowC
            '//　科目内部ID、補助内部ID取得

            For Each kanjoKamokuDataRow In kanjoKamokuData.M_ZaiKanjoKamoku.Rows
                ' Accounts without an order row in the filtered data are skipped.
                chohyoOrderExRowForHojyo = Me.chohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format("InyoKamokuNaibuID = {0}", kanjoKamokuDataRow.KamokuNaibuID))
                If 0 < chohyoOrderExRowForHojyo.Length Then
                    chohyoOrderExRowC = chohyoOrderExRowForHojyo(0)
                    ' Keeps only this account's balance rows whose HojoNaibuID is null.
                    kamokuZandakaDataRow = kamokuZandakaData.C_ZaiKamokuZandaka.Select(String.Format("KamokuNaibuID = {0} AND HojoNaibuID IS NULL", kanjoKamokuDataRow.KamokuNaibuID))
                    If 0 < kamokuZandakaDataRow.Length Then
                        '　内訳項目用データ作成処理
                        shisanhyoFormMeisaiData2 = meisaiData.C_ZaiShisanhyoFormMeisai.NewC_ZaiShisanhyoFormMeisaiRow
                        ' uchiwakeFlg is False, so KamokuTotalSeifuKbn applies to these rows.
                        shisanhyoFormMeisaiData2 = MakeMeisaiData(shoriTsuki, kingakuShisan, kingakuJyunuri, shisanhyoFormMeisaiData2, False)
                        meisaiData.C_ZaiShisanhyoFormMeisai.AddC_ZaiShisanhyoFormMeisaiRow(shisanhyoFormMeisaiData2)
                    End If
                End If
            Next
            chohyoOrderExRowC = temp
        End If
    End Sub

    ''' <summary>
    ''' Lists every balance column the chosen months will read and passes the list, with the
    ''' balance and order data, to GetMishiteiKamoku. For the statement of position, each month
    ''' lists the previous balance (KishuZandaka for month 1), debit, credit and closing
    ''' balance; the net assets statement lists only the closing balance. Example for months 3
    ''' to 4 without closing entries: Zandaka2KessanNashi, KarikataHasseiGaku3KessanNashi,
    ''' KashikataHasseiGaku3KessanNashi and Zandaka3KessanNashi. Month 4's previous balance is
    ''' then already listed and is skipped.
    ''' </summary>
    Private Function MishiteiKamokuCheck(ByVal usercontext As UserContextData,
                                         ByVal chohyoNumber As Integer,
                                         ByVal tsukisuFrom As Integer,
                                         ByVal tsukisuTo As Integer,
                                         ByVal isKessan As Boolean,
                                         ByVal isSeisanhyo As Boolean) As CZaiChohyoMishiteiKamokuListData

        ' icpFields collects column names in the order they are first needed.
        Dim icpFields As New ArrayList
        Dim kessanSuffix As String = String.Empty
        Dim field As String
        Dim zandakaField As String

        ' Column names end in KessanNashi unless closing entries are included, matching
        ' GetKingakuFromKamoku.
        If Not isKessan Then
            kessanSuffix = "KessanNashi"
        End If

        ' Every month of the range is listed, including in cumulative mode.
        For i As Integer = tsukisuFrom To tsukisuTo
            If Not isSeisanhyo Then

                '//　貸借対照表の場合

                '//　前月末残高の項目設定
                If i = 1 Then
                    icpFields.Add("KishuZandaka")
                Else
                    zandakaField = String.Format("Zandaka{0}{1}", i - 1, kessanSuffix)
                    If Not icpFields.Contains(zandakaField) Then
                        icpFields.Add(zandakaField)
                    End If
                End If

                '//　当月借方発生額の項目
                field = String.Format("KarikataHasseiGaku{0}{1}", i, kessanSuffix)
                icpFields.Add(field)
                '//　当月貸方発生額の項目
                field = String.Format("KashikataHasseiGaku{0}{1}", i, kessanSuffix)
                icpFields.Add(field)
            End If
            '//　当月末残高の項目
            zandakaField = String.Format("Zandaka{0}{1}", i, kessanSuffix)
            ' The closing balance of every month is listed; on the statement of position it is
            ' also the next month's previous balance.
            icpFields.Add(zandakaField)
        Next

        ' Passes the member balance and order data. At this point the order data is still the full
        ' set loaded for the report number.
        Return New ZaiFw2OutputCommonLogic().GetMishiteiKamoku(usercontext, chohyoNumber, icpFields, kamokuZandakaData, chohyoOrderExData)
    End Function
    ''' <summary>
    ''' 年が１の場合は「元」と表記する
    ''' </summary>
    ''' <param name="val"></param>
    ''' <returns></returns>
    Protected Function ChangeGannen(ByVal val As Integer) As String
        ' 0 gives an empty string, and other years are right-aligned to width 2: 5 gives " 5" and
        ' 12 gives "12".
        Select Case val
            Case 1
                Return "元"
            Case 0
                Return String.Empty
            Case Else
                Return String.Format("{0,2}", val)
        End Select
    End Function

End Class
