' Builds the data behind a trial-balance (shisanhyo) output and its header row. CreateData loads
' the output style, office info, report display order, month table, account balances and
' total-account balances into class-level fields. It returns early with OutputDataFlg False when
' the month, balance or total-account table is empty. It then gathers total-account internal IDs
' and filters the display order through SetChohyoOrderExData and CopychohyoOrderExRow.
' MakeHeaderData and SetShisanhyoGensonSonshitu read the fields CreateData fills (outputStyleRow,
' tsukisuData, tsukiSuFromDataRow, tsukiSuToDataRow, jimushoInfoRow, chohyoOrderExData,
' kamokuZanData), so they depend on a successful CreateData call first.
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
Imports System.Data.SqlClient

Partial Public Class ZaiGtHakushiShisanhyoOutputCreateLogic
    Inherits BusinessLogicBase

#Region "変数"

#End Region

#Region "関数"

    ''' <summary>
    '''     作成処理
    ''' </summary>
    ''' <param name="userContext">ユーザ操作コンテキスト</param>
    ''' <param name="shisanhyoInput">試算表出力入力情報格納オブジェクト</param>
    ''' <remarks></remarks>
    Private Function CreateData(userContext As UserContextData, shisanhyoInput As ZaiGtShisanhyoInputData,
  outputData As ZaiGtShisanhyoHakushiOutputResultData) _
     As ZaiGtShisanhyoHakushiOutputResultData

        ' naibuIDArray is replaced on each call, so IDs from an earlier run do not pile up. The
        ' nine Add calls further down fill it by position, and later readers depend on that order.
        naibuIDArray = New ArrayList

        '---出力スタイルテーブル取得処理
        Dim dacOutputStyle As New ZaiOutputStyleDac
        ' Row 0 of the returned style table is read with no count check, so at least one
        ' output-style row must exist for this office and client.
        outputData.OutputStyleDs = dacOutputStyle.SelectInfo(userContext.JimushoID,
                                                             userContext.Komonsaki.NaibuID,
                                                             Nothing, Nothing, 0)
        '---出力スタイルテーブルをデータに格納
        outputStyleRow = outputData.OutputStyleDs.M_ZaiOutputStyle(0)

        '--帳票番号設定
        If outputStyleRow.ShisanhyoPaperKbn.Equals("1") Then
            ' A paper kubun of "1" gives report number 5 and "2" gives 6. Any other value leaves
            ' chohyoNumber as it was, and that value is what the display-order query below
            ' receives.
            chohyoNumber = 5
        ElseIf outputStyleRow.ShisanhyoPaperKbn.Equals("2") Then
            chohyoNumber = 6
        End If

        '---事務所情報テーブル取得処理
        Dim dacJimushoInfo As New CmmJimushoInfoDac
        ' The office data is passed through ClearJimushoName before row 0 is taken. The
        ' JimushoName later written into the header is therefore the value left after that call.
        jimushoInfoData = dacJimushoInfo.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID,
                                                    Nothing, Nothing, 0)
        ZaiFwCommonLogic.ClearJimushoName(userContext, jimushoInfoData)
        jimushoInfoRow = jimushoInfoData.M_CmmJimushoInfo(0)

        '---帳票表示順テーブル取得処理
        Dim dacChohyoOrderEx As New VZaiChohyoOrderExDac
        ' The display order is fetched for the report number chosen above. These rows are later
        ' filtered and re-sorted before CreateData returns.
        chohyoOrderExData = dacChohyoOrderEx.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID,
                                                        chohyoNumber, Nothing, Nothing, 0)

        ' This row array is only provisional. It is replaced near the end of CreateData by the
        ' filtered set, sorted by HyoKbn, GyoKbn and GyoRenban.
        If chohyoOrderExData IsNot Nothing Then
            '---帳票表示順データをデータセットから取得
            chohyoOrderExRow = chohyoOrderExData.V_ZaiChohyoOrderEx.Select()
        End If


        '月数データテーブルその他を作成・取得
        Dim bizTsukisu As New ZaiFwTsukisuCalcLogic
        ' The period kubun comes from the shisanhyoInputData field, not from the shisanhyoInput
        ' parameter, so the caller must set that field before calling.
        tsukisuData = bizTsukisu.GetTsukiInfo(userContext, shisanhyoInputData.KiKbn)

        ' An empty month table ends the build with OutputDataFlg False. Fields assigned before
        ' this point keep their new values.
        If tsukisuData.C_ZaiTsukisu.Count = 0 Then
            outputData.OutputDataFlg = False
            Return outputData
        End If

        ' Only valid months 1 to 12 are kept, in ascending order, and the first and last become
        ' the From and To rows. For example, valid months 1 to 12 give From = month 1 and To =
        ' month 12. A month 13 row is excluded here. Row 0 is read without a check, so at least
        ' one match is required.
        tsukiSuDataRow = tsukisuData.C_ZaiTsukisu.Select(String.Format(
                                                                           "KiKbn = {0} AND YukoKbn = 1 AND Tsukisu >= 1 AND Tsukisu <= 12",
                                                                           shisanhyoInputData.KiKbn), _
                                                                           "Tsukisu ASC")

        '開始月数データ行の作成
        tsukiSuFromDataRow = CType(tsukiSuDataRow(0), CZaiTsukisuData.C_ZaiTsukisuRow)

        '終了月数データ行の作成
        tsukiSuToDataRow = CType(tsukiSuDataRow(tsukiSuDataRow.Length - 1), CZaiTsukisuData.C_ZaiTsukisuRow)

        ' A single ZaiFw2ZandakaLogic instance supplies both the account/sub-account balances and
        ' the total-account balances below.
        Dim bizZandaka As New ZaiFw2ZandakaLogic
        '勘定残高テーブル、補助残高テーブル作成(日付指定なし)
        kamokuZanData = bizZandaka.CreateKanjoAndHojoZandakaTableEx(userContext, shisanhyoInputData.KiKbn)

        ' Same early exit as for the month table, here when no account balances exist for the
        ' period.
        If kamokuZanData.C_ZaiKamokuZandaka.Count = 0 Then
            outputData.OutputDataFlg = False
            Return outputData
        End If

        ' Unlike MishiteiKamokuCheck and the header code, which use the parameter, this section
        ' reads the period from the shisanhyoInputData field. The two boolean arguments are True
        ' only when KessanShiwakeKbn or ChohyoKbn equals exactly 1.
        kamokuZanDataRow = kamokuZanData.C_ZaiKamokuZandaka.Select
        outputData.MishiteiKamokuListDs = MishiteiKamokuCheck(userContext,
                                                              shisanhyoInput.TsukisuFrom,
                                                              shisanhyoInput.TsukisuTo,
                                                              shisanhyoInput.KessanShiwakeKbn = 1,
                                                              shisanhyoInput.ChohyoKbn = 1)
        '合計科目残高テーブル作成
        gokeiKamokuZanData = bizZandaka.GetGokeiKamokuInfoFukugokanjo(userContext, shisanhyoInputData.KiKbn, outputStyleRow.ShisanhyoFukugokanjoKbn)
        ' The total-account balances depend on the style's compound-account kubun. No rows again
        ' means OutputDataFlg False and an early return.
        If gokeiKamokuZanData.C_ZaiGokeiKamokuZandaka.Count = 0 Then
            outputData.OutputDataFlg = False
            Return outputData
        End If
        gokeiKamokuZanDataRow = gokeiKamokuZanData.C_ZaiGokeiKamokuZandaka.Select

        ' Each lookup below returns a dataset or Nothing. When it is Nothing, the matching
        ' row-array field is not assigned here and keeps its earlier value.
        Dim bizKanjoKamoku As New ZaiFwKanjoKamokuLogic

        '-----勘定科目取得部分-----
        kanjoKamokuKurikoshiRiekiJoyokin = bizKanjoKamoku.GetKamokuDataByYosoShikibetsuID(userContext,
                                                                                          "KurikoshiRiekiJoyokin")
        ' The retained-earnings account rows are selected only when the lookup returned data.
        If Not kanjoKamokuKurikoshiRiekiJoyokin Is Nothing Then
            kanjoKamokuKurikoshiRow = kanjoKamokuKurikoshiRiekiJoyokin.M_ZaiKanjoKamoku.Select()
        End If

        ' These compound-account rows are passed to SetChohyoOrderExData. A Nothing value there
        ' switches off both the compound and the sundry-account exclusion.
        kanjoKamokuFukugoKanjo = bizKanjoKamoku.GetKamokuDataByYosoShikibetsuID(userContext, "FukugoKanjo")
        If Not kanjoKamokuFukugoKanjo Is Nothing Then
            kanjoKamokuFukugoKanjoRow = kanjoKamokuFukugoKanjo.M_ZaiKanjoKamoku.Select()
        End If

        ' The sundry-account rows are checked by SetChohyoOrderExData only after a row has passed
        ' the compound-account check.
        kanjoKamokuShokuchiKanjo = bizKanjoKamoku.GetKamokuDataByYosoShikibetsuID(userContext, "ShokuchiKanjo")
        If Not kanjoKamokuShokuchiKanjo Is Nothing Then
            kanjoKamokuShokuchiKanjoRow = kanjoKamokuShokuchiKanjo.M_ZaiKanjoKamoku.Select()
        End If

        ' The total-account IDs below follow one pattern. Each starts at -1 and takes the first
        ' row's GokeiNaibuID only when the lookup returns at least one row, so -1 marks an account
        ' that was not found.
        Dim gokeiKamokuLogic As New ZaiFwGokeiKamokuLogic

        Dim gokeiKamokuNaibuID As Integer

        Dim gokeiKamokuNaibuIDFusaiJunsisan As Integer

        '-----合計科目その他取得部分-----
        '各合計科目内部ID取得処理
        gokeiKamokuNaibuID = -1
        ' The retained-earnings total account supplies position 0 of naibuIDArray.
        gokeiKamokuDataKurikoshi = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext,
                                                                                         "KurikoshiRiekiJoyokin")
        If Not gokeiKamokuDataKurikoshi Is Nothing Then
            gokeiKamokuDataKurikoshiRow = gokeiKamokuDataKurikoshi.M_ZaiGokeiKamoku.Select
            If gokeiKamokuDataKurikoshiRow.Length <> 0 Then
                gokeiKamokuNaibuID = gokeiKamokuDataKurikoshiRow(0).GokeiNaibuID
            End If
        End If

        ' This is the "of which, current-period net profit/loss" total account. It supplies
        ' position 1 of naibuIDArray.
        Dim gokeiKamokuNaibuIDUchiTokiJunSoneki As Integer = -1
        gokeiKamokuDataUchiTokiJunSoneki =
            gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "UchiTokiJunSoneki")
        If Not gokeiKamokuDataUchiTokiJunSoneki Is Nothing Then
            gokeiKamokuDataUchiTokiJunSonekiRow = gokeiKamokuDataUchiTokiJunSoneki.M_ZaiGokeiKamoku.Select
            If gokeiKamokuDataUchiTokiJunSonekiRow.Length <> 0 Then
                gokeiKamokuNaibuIDUchiTokiJunSoneki = gokeiKamokuDataUchiTokiJunSonekiRow(0).GokeiNaibuID
            End If
        End If

        ' Only the rows are kept for the asset total. No ID is extracted from it.
        gokeiKamokuDataShisan = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "Shisan")
        If Not gokeiKamokuDataShisan Is Nothing Then
            gokeiKamokuDataShisanRow = gokeiKamokuDataShisan.M_ZaiGokeiKamoku.Select
        End If

        ' Row 0 of basicInfoData is read without a check, so that field must already be loaded.
        ' GyoshuKbn "2" selects the JunUriageKei element, and every other value selects JunUriage.
        If basicInfoData.M_ZaiBasicInfo(0).GyoshuKbn.Equals("2") Then

            gokeiKamokuDataJunUriage =
                gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "JunUriageKei")
        Else

            gokeiKamokuDataJunUriage =
                gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "JunUriage")
        End If


        ' The rows are stored only when the lookup returned data. Otherwise
        ' gokeiKamokuDataJunUriageRow keeps its earlier value.
        If Not gokeiKamokuDataJunUriage Is Nothing Then
            gokeiKamokuDataJunUriageRow = gokeiKamokuDataJunUriage.M_ZaiGokeiKamoku.Select

        End If

        ' This reset matters because a missing liabilities-and-net-assets total must leave -1 at
        ' position 5 of the array.
        gokeiKamokuNaibuIDFusaiJunsisan = -1
        gokeiKamokuDataFusaiJunshisan =
            gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "Fusaijunsisan")

        If Not gokeiKamokuDataFusaiJunshisan Is Nothing Then
            gokeiKamokuDataFusaiJunshisanRow = gokeiKamokuDataFusaiJunshisan.M_ZaiGokeiKamoku.Select()
            If gokeiKamokuDataFusaiJunshisanRow.Length <> 0 Then
                gokeiKamokuNaibuIDFusaiJunsisan = gokeiKamokuDataFusaiJunshisanRow(0).GokeiNaibuID
            End If

        End If
        '----負債---------
        gokeiKamokuDataFusai = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "Fusai")

        ' The liability rows are stored whenever the dataset exists, even if it is empty.
        If Not gokeiKamokuDataFusai Is Nothing Then
            gokeiKamokuDataFusaiRow = gokeiKamokuDataFusai.M_ZaiGokeiKamoku.Select

        End If

        ' fusaiKamokuNaibuID is assigned only when a liability row exists. It is not reset to -1
        ' here, so otherwise it keeps whatever it held before.
        If Not gokeiKamokuDataFusai Is Nothing AndAlso gokeiKamokuDataFusai.M_ZaiGokeiKamoku.Count <> 0 Then
            fusaiKamokuNaibuID = gokeiKamokuDataFusai.M_ZaiGokeiKamoku(0).GokeiNaibuID
        End If

        ' The current-period net profit/loss ID goes to position 7 of the array.
        Dim gokeiKamokuNaibuIDTokiJunsoneki As Integer = -1
        '----当期純損益---------
        Dim gokeiKamokuDataTokiJunsoneki As ZaiGokeiKamokuData
        gokeiKamokuDataTokiJunsoneki = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "TokiJunsoneki")
        If Not gokeiKamokuDataTokiJunsoneki Is Nothing AndAlso gokeiKamokuDataTokiJunsoneki.M_ZaiGokeiKamoku.Count <> 0 Then
            gokeiKamokuNaibuIDTokiJunsoneki = gokeiKamokuDataTokiJunsoneki.M_ZaiGokeiKamoku(0).GokeiNaibuID
        End If

        ' The other-retained-earnings ID goes to position 2 of the array.
        Dim gokeiKamokuNaibuIDEtcRiekiJoyokin As Integer = -1
        '----その他利益剰余金---------
        Dim gokeiKamokuDataEtcRiekiJoyokin As ZaiGokeiKamokuData
        gokeiKamokuDataEtcRiekiJoyokin = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "EtcRiekiJoyokin")
        If Not gokeiKamokuDataEtcRiekiJoyokin Is Nothing AndAlso gokeiKamokuDataEtcRiekiJoyokin.M_ZaiGokeiKamoku.Count <> 0 Then
            gokeiKamokuNaibuIDEtcRiekiJoyokin = gokeiKamokuDataEtcRiekiJoyokin.M_ZaiGokeiKamoku(0).GokeiNaibuID
        End If

        ' The retained-earnings ID goes to position 3 of the array.
        Dim gokeiKamokuNaibuIDRiekiJoyokin As Integer = -1
        '----利益剰余金---------
        Dim gokeiKamokuDataRiekiJoyokin As ZaiGokeiKamokuData
        gokeiKamokuDataRiekiJoyokin = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "RiekiJoyokin")
        If Not gokeiKamokuDataRiekiJoyokin Is Nothing AndAlso gokeiKamokuDataRiekiJoyokin.M_ZaiGokeiKamoku.Count <> 0 Then
            gokeiKamokuNaibuIDRiekiJoyokin = gokeiKamokuDataRiekiJoyokin.M_ZaiGokeiKamoku(0).GokeiNaibuID
        End If

        ' The net-assets ID goes to position 4 of the array.
        Dim gokeiKamokuNaibuIDJunShisan As Integer = -1
        '----純資産---------
        Dim gokeiKamokuDataJunShisan As ZaiGokeiKamokuData
        gokeiKamokuDataJunShisan = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "JunShisan")
        If Not gokeiKamokuDataJunShisan Is Nothing AndAlso gokeiKamokuDataJunShisan.M_ZaiGokeiKamoku.Count <> 0 Then
            gokeiKamokuNaibuIDJunShisan = gokeiKamokuDataJunShisan.M_ZaiGokeiKamoku(0).GokeiNaibuID
        End If

        ' The balance-sheet income amount ID goes to position 6 of the array.
        Dim gokeiKamokuNaibuIDShotokuKingakuBS As Integer = -1
        '----所得金額（貸借対照表用）---------
        Dim gokeiKamokuDataShotokuKingakuBS As ZaiGokeiKamokuData
        gokeiKamokuDataShotokuKingakuBS = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "ShotokuKingakuBS")
        If Not gokeiKamokuDataShotokuKingakuBS Is Nothing AndAlso gokeiKamokuDataShotokuKingakuBS.M_ZaiGokeiKamoku.Count <> 0 Then
            gokeiKamokuNaibuIDShotokuKingakuBS = gokeiKamokuDataShotokuKingakuBS.M_ZaiGokeiKamoku(0).GokeiNaibuID
        End If

        Dim gokeiKamokuNaibuIDShotokuKingakuPL As Integer = -1
        ' The income-statement income amount is looked up only when the client's Kubun is 1. For
        ' any other Kubun, position 8 of the array stays -1.
        If userContext.Komonsaki.Kubun = 1 Then
            '----所得金額（損益計算書用）---------
            Dim gokeiKamokuDataShotokuKingakuPL As ZaiGokeiKamokuData
            gokeiKamokuDataShotokuKingakuPL = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext,
                                                                                                     "ShotokuKingakuPL")
            If Not gokeiKamokuDataShotokuKingakuPL Is Nothing AndAlso
               gokeiKamokuDataShotokuKingakuPL.M_ZaiGokeiKamoku.Count <> 0 Then
                gokeiKamokuNaibuIDShotokuKingakuPL = gokeiKamokuDataShotokuKingakuPL.M_ZaiGokeiKamoku(0).
                    GokeiNaibuID
            End If
        End If

        '　項目その他
        naibuIDArray.Add(gokeiKamokuNaibuID) '繰越利益剰余金 
        ' The array order is fixed at positions 0 to 8, with position 0 added just above. Entries
        ' of -1 keep their positions, so an index always refers to the same account whether or not
        ' that account was found.
        naibuIDArray.Add(gokeiKamokuNaibuIDUchiTokiJunSoneki) '内　当期純損益 
        naibuIDArray.Add(gokeiKamokuNaibuIDEtcRiekiJoyokin) 'その他利益剰余金 
        naibuIDArray.Add(gokeiKamokuNaibuIDRiekiJoyokin) '利益剰余金 
        naibuIDArray.Add(gokeiKamokuNaibuIDJunShisan) '純資産 
        naibuIDArray.Add(gokeiKamokuNaibuIDFusaiJunsisan) '負債純資産 
        naibuIDArray.Add(gokeiKamokuNaibuIDShotokuKingakuBS) '所得金額（貸借対照表用）
        naibuIDArray.Add(gokeiKamokuNaibuIDTokiJunsoneki) '当期純損益
        naibuIDArray.Add(gokeiKamokuNaibuIDShotokuKingakuPL) '所得金額（損益計算書用）

        ' This ID and the special-profit ID below are stored in fields rather than in
        ' naibuIDArray. Each is -1 when no row is found.
        gokeiKamokuIDZeibikimaeTokiRieki = -1
        Dim gokeiKamokuDataZeibikimaeTokiRieki As ZaiGokeiKamokuData
        gokeiKamokuDataZeibikimaeTokiRieki = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "ZeibikimaeTokiRieki")
        If Not gokeiKamokuDataZeibikimaeTokiRieki Is Nothing AndAlso
                gokeiKamokuDataZeibikimaeTokiRieki.M_ZaiGokeiKamoku.Count <> 0 Then
            gokeiKamokuIDZeibikimaeTokiRieki = _
                gokeiKamokuDataZeibikimaeTokiRieki.M_ZaiGokeiKamoku(0).GokeiNaibuID
        End If

        ' This works the same way as the pre-tax profit lookup: the field stays -1 unless the
        ' TokubetsuRieki lookup returns a row.
        gokeiKamokuIDTokubetsuRieki = -1
        Dim gokeiKamokuDataTokubetsuRieki As ZaiGokeiKamokuData
        gokeiKamokuDataTokubetsuRieki = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "TokubetsuRieki")
        If Not gokeiKamokuDataTokubetsuRieki Is Nothing AndAlso
                gokeiKamokuDataTokubetsuRieki.M_ZaiGokeiKamoku.Count <> 0 Then
            gokeiKamokuIDTokubetsuRieki = _
                gokeiKamokuDataTokubetsuRieki.M_ZaiGokeiKamoku(0).GokeiNaibuID
        End If

        ' The display order is replaced by its filtered copy and then re-selected in sorted order.
        ' From here on, chohyoOrderExData and chohyoOrderExRow hold only the kept rows.
        chohyoOrderExData = Me.SetChohyoOrderExData(chohyoOrderExData, kanjoKamokuFukugoKanjoRow,
                                                    kanjoKamokuShokuchiKanjoRow)
        '---帳票表示順データをデータセットから取得
        chohyoOrderExRow = chohyoOrderExData.V_ZaiChohyoOrderEx.Select("", "HyoKbn ASC, GyoKbn ASC, GyoRenban ASC")

        ' OutputDataFlg is True only on this path, after every required table was found non-empty.
        outputData.OutputDataFlg = True
        Return outputData
    End Function

    ''' <summary>
    ''' 帳票表示順テーブルで不要と判定された科目を削除して返却する関数
    ''' </summary>
    ''' <param name="chohyoOrderExData"></param>
    ''' <param name="kanjoKamokuFukugoKanjoRow"></param>
    ''' <param name="kanjoKamokuShokuchiKanjoRow"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function SetChohyoOrderExData(chohyoOrderExData As VZaiChohyoOrderExData, _
                                          kanjoKamokuFukugoKanjoRow() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow, _
                                          kanjoKamokuShokuchiKanjoRow() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow) _
                                                As VZaiChohyoOrderExData

        ' The result is a new dataset that holds only the kept rows. The input dataset is left
        ' unchanged, and the impairment lookup further down still searches it in full.
        Dim targetData As New VZaiChohyoOrderExData
        Dim targetRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
        Dim sourceRows() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
        sourceRows = chohyoOrderExData.V_ZaiChohyoOrderEx.Select()

        ' Each row starts as kept, and any check below can drop it. A dropped row cannot be
        ' restored by a later check.
        For i As Integer = 0 To sourceRows.Length - 1
            Dim flg As Boolean = True

            ' Account rows (GyoKbn "0") are kept only when KamokuShiyoKbn is "1", and total rows
            ' ("2") only when GokeiShiyoKbn is "1". Rows with any other GyoKbn pass this step.
            If sourceRows(i).GyoKbn.Equals("0") Then
                If Not sourceRows(i).KamokuShiyoKbn = "1" Then
                    flg = False
                End If
            ElseIf sourceRows(i).GyoKbn.Equals("2") Then
                If Not sourceRows(i).GokeiShiyoKbn = "1" Then
                    flg = False
                End If
            End If

            ' With no compound-account rows, both the compound and the sundry exclusion are
            ' skipped, even when sundry rows exist.
            If Not kanjoKamokuFukugoKanjoRow Is Nothing Then
                '出力スタイル.残高試算表複合勘定区分が設定されていない時に、複合勘定科目・諸口勘定科目を除く
                If Not outputStyleRow.ShisanhyoFukugokanjoKbn Then
                    ' Only account rows are compared. A row is dropped when its referenced account
                    ' matches any compound-account row, and the loop stops at the first match.
                    If sourceRows(i).GyoKbn.Equals("0") Then
                        For j As Integer = 0 To kanjoKamokuFukugoKanjoRow.Length - 1
                            If sourceRows(i).InyoKamokuNaibuID = kanjoKamokuFukugoKanjoRow(j).KamokuNaibuID Then
                                flg = False
                                Exit For
                            End If
                        Next
                        ' The sundry-account comparison runs only for rows that survived the
                        ' compound check, and it drops the row on the first matching account.
                        If flg = True Then
                            If Not kanjoKamokuShokuchiKanjoRow Is Nothing Then
                                For j As Integer = 0 To kanjoKamokuShokuchiKanjoRow.Length - 1
                                    If sourceRows(i).InyoKamokuNaibuID = kanjoKamokuShokuchiKanjoRow(j).
                                        KamokuNaibuID Then
                                        flg = False
                                        Exit For
                                    End If
                                Next
                            End If
                        End If
                    End If
                End If
            End If

            '【出力スタイル】.試算表減損損失区分が設定されている場合、対応する行が存在する減損損失科目の行は除く
            If flg AndAlso outputStyleRow.ShisanhyoGensonSonshituKbn Then
                '科目行で科目要素区分の末尾が3の行のみ対象
                If sourceRows(i).GyoKbn.Equals("0") AndAlso Right(sourceRows(i).KamokuYosoKbn, 1).Equals("3") Then
                    ' The trailing "3" is replaced with "2" to form the partner element kubun. For
                    ' example, "A13" becomes "A12". The Right check above guarantees a length of
                    ' at least 1 here.
                    Dim youso As String
                    youso = Left(sourceRows(i).KamokuYosoKbn, sourceRows(i).KamokuYosoKbn.Length - 1) & "2"

                    '末尾を2とした科目要素区分の行が存在する場合は非表示
                    Dim hiddenRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
                    ' The search runs on the unfiltered source table. A partner "2" row therefore
                    ' hides this "3" row even if the "2" row was itself dropped earlier in this
                    ' loop.
                    hiddenRow = chohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format(
                                                                            "KamokuYosoKbn = '{0}'",
                                                                            youso))

                    ' Any partner row, whatever its own flags, is enough to hide the "3" row.
                    If 0 < hiddenRow.Length Then
                        flg = False
                    End If
                End If
            End If

            If flg Then
                ' The new row is created from the target table, filled by copying, and then added,
                ' so rows keep the source order.
                targetRow = targetData.V_ZaiChohyoOrderEx.NewV_ZaiChohyoOrderExRow
                targetRow = CopychohyoOrderExRow(targetRow, sourceRows(i))
                targetData.V_ZaiChohyoOrderEx.AddV_ZaiChohyoOrderExRow(targetRow)
            End If
        Next

        ' The caller re-selects from this dataset with an explicit sort, so the order of the
        ' copied rows is not relied on.
        Return targetData
    End Function

    ''' <summary>
    ''' 帳票表示順テーブルの行をコピーする関数
    ''' </summary>
    ''' <param name="targetRow">コピー先行オブジェクト</param>
    ''' <param name="sourceRow">コピー元行オブジェクト</param>
    ''' <remarks>   帳票表示順テーブルの行をコピーする関数</remarks>
    Private Function CopychohyoOrderExRow(targetRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow, _
                                          sourceRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow) _
                                                As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow

        ' ItemArray copies every column value by position. This works because both rows come from
        ' the same V_ZaiChohyoOrderEx table type. The target stays detached until the caller adds
        ' it.
        targetRow.ItemArray = sourceRow.ItemArray
        Return targetRow

    End Function

    ''' <summary>
    '''     ヘッダーデータ行格納処理(試算表ヘッダ)
    ''' </summary>
    ''' <param name="userContext">ユーザオペレーションコンテキスト情報オブジェクト</param>
    ''' <param name="shisanhyoHakushiHeaderRow">白紙用試算表ヘッダ行オブジェクト</param>
    ''' <remarks></remarks>
    Private Function MakeHeaderData(userContext As UserContextData, tsukisu As Integer, _
                                    shisanhyoHakushiHeaderRow As CZaiShisanhyoHakushiHeaderData.C_ZaiShisanhyoHakushiHeaderRow _
                                   ) _
        As CZaiShisanhyoHakushiHeaderData.C_ZaiShisanhyoHakushiHeaderRow

        '開始・終了月数データより事業年度の日付を設定
        shisanhyoHakushiHeaderRow = SetJigyoNendoGengoFrom(shisanhyoHakushiHeaderRow, tsukiSuFromDataRow.KikanFrom)
        ' The fiscal-year range runs from the first valid month's KikanFrom to the last valid
        ' month's KikanTo, both of which are set in CreateData.
        shisanhyoHakushiHeaderRow = SetJigyoNendoGengoTo(shisanhyoHakushiHeaderRow, tsukiSuToDataRow.KikanTo)

        '出力対象の月数を決定
        Dim taishoTsukiSu As Integer

        ' OutputRuiseki 0 uses the tsukisu argument, and any other value uses TsukisuTo. For
        ' example, tsukisu 3 with TsukisuTo 6 targets month 3 for single-month output and month 6
        ' for cumulative output.
        If shisanhyoInputData.OutputRuiseki = 0 Then
            '個月分出力  
            taishoTsukiSu = tsukisu
        Else
            '累計
            taishoTsukiSu = shisanhyoInputData.TsukisuTo
        End If



        ' This overwrites the tsukiSuDataRow field set in CreateData with the single row for
        ' taishoTsukiSu. Row (0) is read without a count check, so taishoTsukiSu must be a
        ' valid month for KiKbn.
        tsukiSuDataRow = tsukisuData.C_ZaiTsukisu.Select(String.Format(
                                                                     "KiKbn = {0} AND YukoKbn = 1 AND Tsukisu = {1}",
                                                                     shisanhyoInputData.KiKbn, _
                                                                     taishoTsukiSu))

        ' The output date is the end of the target month's period.
        shisanhyoHakushiHeaderRow = SetJigyoNendoGengoOut(shisanhyoHakushiHeaderRow,
                                                          tsukiSuDataRow(0).KikanTo)


        ' A target month of 13 sets Kessan to 1, and every other month sets it to 0.
        If taishoTsukiSu = 13 Then

            shisanhyoHakushiHeaderRow.Kessan = 1

        Else
            shisanhyoHakushiHeaderRow.Kessan = 0
        End If

        ' If no assignment below reaches these Date variables, they keep the Date default. In
        ' cumulative mode, that happens to the start date when no row exists for tsukisu.
        Dim fusenKaishiHizuke As Date
        Dim fusenSyuryoHIzuke As Date


        ' Sticky-note detection runs only when the style's FusenCheckKbn is set. Otherwise Fusen
        ' is not touched here.
        If outputStyleRow.FusenCheckKbn Then
            '付箋の取得処理 

            '　選択された月数指定に応じて付箋設定　＠12月時点という場合には、その月数の日付における付箋のみを管理　
            '（指定月ではない）

            '累計・個月分で対応が異なる
            If shisanhyoInputData.OutputRuiseki = 0 Then
                ' For single-month output, the note search covers exactly the target month's own
                ' period.
                fusenKaishiHizuke = tsukiSuDataRow(0).KikanFrom
                fusenSyuryoHIzuke = tsukiSuDataRow(0).KikanTo
            Else
                '@累計　の場合には　会計年度開始から指定月数終了時点までの期間に、綴り込まれている付箋を取得
                fusenSyuryoHIzuke = tsukiSuDataRow(0).KikanTo
                ' The start date comes from the row for the tsukisu argument and the end date
                ' from the taishoTsukiSu row. For example, tsukisu 1 with TsukisuTo 6 covers
                ' the start of month 1 to the end of month 6.
                fusenTukiSuDataRow = tsukisuData.C_ZaiTsukisu.Select(
                    String.Format("KiKbn = {0} AND YukoKbn = 1 AND Tsukisu = {1}", shisanhyoInputData.KiKbn,
                                  tsukisu))
                ' If tsukisu has no valid row, the start date is not assigned in this branch.
                If Not fusenTukiSuDataRow.Length = 0 Then
                    fusenKaishiHizuke = fusenTukiSuDataRow(0).KikanFrom
                End If
            End If


            '色区分指定
            Dim colorEx As Integer = CInt(outputStyleRow.ColorKbn)
            '決算振替区分指定
            Dim kessanFurikaeExKbn As Integer = shisanhyoInputData.KessanShiwakeKbn

            '付箋が綴り込まれている伝票データレコード数データの取得
            Dim fusenDenpyoDac As New ZaiFw2ShiwakeDenpyoDac
            ' The count uses the style's colour kubun, the closing-entry kubun and the tsukisu
            ' argument together with the date range built above.
            Dim fusenDenpyoCount As Integer = fusenDenpyoDac.GetFusenDenpyoCount(userContext.JimushoID,
                                                                                 userContext.Komonsaki.NaibuID,
                                                                                 fusenKaishiHizuke,
                                                                                 fusenSyuryoHIzuke, colorEx,
                                                                                 kessanFurikaeExKbn, tsukisu,
                                                                                 0, Nothing, Nothing, 0)
            ' A non-zero count sets the header text and sets the fusenKbn field to 1. Nothing in
            ' this method resets fusenKbn to 0.
            If Not fusenDenpyoCount = 0 Then
                shisanhyoHakushiHeaderRow.Fusen = "付箋あり"
                fusenKbn = 1
            Else
                ' With no notes, the header text is set to an empty string while fusenKbn is left
                ' untouched.
                shisanhyoHakushiHeaderRow.Fusen = ""


            End If
        End If

        ' SetRuisekiKikan receives the row after the dates, Kessan and note fields are set. Its
        ' result replaces the row before the remaining fields are filled.
        shisanhyoHakushiHeaderRow = SetRuisekiKikan(shisanhyoHakushiHeaderRow)

        ' The report kubun and the cumulative kubun are copied unchanged from the input field.
        shisanhyoHakushiHeaderRow.ChohyoKbn = shisanhyoInputData.ChohyoKbn
        shisanhyoHakushiHeaderRow.OutputRuiseki = shisanhyoInputData.OutputRuiseki

        shisanhyoHakushiHeaderRow.KomonsakiCode = userContext.Komonsaki.KomonsakiID
        shisanhyoHakushiHeaderRow.KomonsakiName = userContext.Komonsaki.Name

        '単位設定
        If shisanhyoInputData.KingakuTanni = 0 Then
            ' KingakuTanni 0 gives yen and 1 gives thousands of yen. Any other value leaves Tanni
            ' unchanged.
            shisanhyoHakushiHeaderRow.Tanni = "円"
        ElseIf shisanhyoInputData.KingakuTanni = 1 Then
            shisanhyoHakushiHeaderRow.Tanni = "千円"
        End If

        ' The office name comes from the row read in CreateData after ClearJimushoName has run.
        shisanhyoHakushiHeaderRow.JimushoName = jimushoInfoRow.JimushoName

        ' The same row object is returned after being updated through each Set* helper.
        Return shisanhyoHakushiHeaderRow
    End Function

    ''' <summary>
    ''' 対応する減損損失科目の残高を加算した科目残高行を返す
    ''' </summary>
    ''' <param name="sourceRow"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function SetShisanhyoGensonSonshitu _
        (sourceRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow) _
        As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

        Dim targetRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
        ' The impairment is added into a copy, so the shared balance row is not changed and a
        ' later month does not add it again.
        targetRow = CopyKamokuZandakaData(New CZaiKamokuZandakaData().C_ZaiKamokuZandaka.NewC_ZaiKamokuZandakaRow(), sourceRow)

        '出力スタイル.試算表減損損失区分が設定されている場合
        If outputStyleRow.ShisanhyoGensonSonshituKbn Then

            ' The loop scans the chohyoOrderExRowNN field for account rows whose element kubun
            ' ends in "2". Each such row can add the balance of its "3" counterpart.
            For chohyoRowIndex As Integer = 0 To chohyoOrderExRowNN.Length - 1
                '科目行で科目要素区分の末尾が2の行
                If chohyoOrderExRowNN(chohyoRowIndex).GyoKbn.Equals("0") AndAlso _
                                            Right(chohyoOrderExRowNN(chohyoRowIndex).KamokuYosoKbn, 1).Equals("2") _
                    Then

                    Dim gensonSonshitsuYosoKbn As String

                    ' The "2" is replaced with "3" to find the impairment element. For example,
                    ' "A12" becomes "A13".
                    gensonSonshitsuYosoKbn = Left(chohyoOrderExRowNN(chohyoRowIndex).KamokuYosoKbn, _
                                                  chohyoOrderExRowNN(chohyoRowIndex).KamokuYosoKbn.Length - 1) & "3"

                    '減損損失の科目要素区分に該当する補助なし科目を取得
                    Dim rows() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
                    ' Only balance rows without a sub-account (HojoNaibuID null) and with the
                    ' impairment element are collected. The result can be empty.
                    rows = kamokuZanData.C_ZaiKamokuZandaka.Select(String.Format(
                                                                   "HojoNaibuID IS NULL AND YosoKbn = '{0}'",
                                                                   gensonSonshitsuYosoKbn))

                    Dim chohyoGensonSonshitsu() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
                    ' chohyoOrderExData holds the filtered set assigned in CreateData. When no row
                    ' with this element remains, the sign kubun passed on below is the empty
                    ' string.
                    chohyoGensonSonshitsu = chohyoOrderExData.V_ZaiChohyoOrderEx.Select(
                                                        "KamokuYosoKbn = '" & gensonSonshitsuYosoKbn & "'")

                    Dim gensonsonshitsuTotalSeifuKbn As String
                    gensonsonshitsuTotalSeifuKbn = ""
                    If chohyoGensonSonshitsu.Length <> 0 Then
                        gensonsonshitsuTotalSeifuKbn = chohyoGensonSonshitsu(0).KamokuTotalSeifuKbn
                    End If

                    '対象行の科目が帳票表示順の引用科目と一致する場合に残高を加算
                    If targetRow.KamokuNaibuID = chohyoOrderExRowNN(chohyoRowIndex).InyoKamokuNaibuID Then
                        ' The helper's return value replaces targetRow, so each addition builds on
                        ' the previous one.
                        targetRow = AddKensonKamokuZandakaData(targetRow, rows, gensonsonshitsuTotalSeifuKbn)
                    End If
                End If
            Next

        End If
        ' When the impairment kubun is off, the result is an unaltered copy of the source row.
        Return targetRow
    End Function

#End Region

End Class
