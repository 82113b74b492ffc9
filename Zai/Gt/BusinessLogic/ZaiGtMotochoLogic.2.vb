' Builds general-ledger (motocho) result tables for display or printing, and also fetches the
' account and sub-account index for depreciation amounts. CreateMotochoList loads the output
' style, account, sub-account, department and month data, and returns Nothing if any of them is
' missing. It then queries the ledger rows and picks one of two paths by output class. Classes 2
' and 3 go through PageControl and are re-sorted by MotochoSortKey. Every other class goes through
' SetGamenZandaka, which computes running balances per grouping unit and folds tax-separation rows
' into the row before them.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Gt.DataAccess
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Partial Public Class ZaiGtMotochoLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' 減価償却費発生額の科目補助科目一覧を取得する。
    ''' </summary>
    ''' <param name="usercontext">ユーザーコンテキスト</param>
    ''' <param name="fromDate">出力範囲開始年月日</param>
    ''' <param name="toDate">出力範囲終了年月日</param>
    ''' <param name="kessanKbnConditions">決算区分条件</param>
    ''' <returns>データセット</returns>
    Public Function GetKamokuIndexGenkaHassei(ByVal usercontext As _
                                            Framework.Data.UserContextData, _
                                            ByVal fromDate As Date, _
                                            ByVal toDate As Date, _
                                            ByVal kessanKbnConditions As _
                                            String) As DataSet


        ' The office ID and the client's internal ID come from the user context; the last three
        ' arguments are passed as Nothing, Nothing and 0.
        Dim ResultDac As New ZaiGtMotochoResultDac
        Return ResultDac.GetKamokuIndexGenkaHassei(usercontext.JimushoID, _
                                                    usercontext.Komonsaki.NaibuID, _
                                                    fromDate, _
                                                    toDate, _
                                                    kessanKbnConditions, _
                                                    Nothing, _
                                                    Nothing, _
                                                    0)
    End Function


    ''' <summary>
    ''' リストを作成します
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="syoriKbn">処理区分</param>
    ''' <param name="outputKbn">出力区分</param>
    ''' <param name="pageGyosu">１ページ行数</param>
    ''' <param name="zaiGtMotocho">元帳条件データ</param>
    ''' <param name="dataFlg">データフラグ</param>
    ''' <remarks></remarks>
    Private Function CreateMotochoList(ByVal userContext As Framework.Data.UserContextData, _
                                       ByVal syoriKbn As Integer, _
                                       ByVal outputKbn As Integer, _
                                       ByVal pageGyosu As Integer, _
                                       ByVal zaiGtMotocho As ZaiGtMotochoData, _
                                       ByVal dataFlg As Boolean) _
    As CZaiMotochoResultData

        ''-------------------------------------------------------------------------
        '' 出力一覧表用印刷パターン取得
        ''-------------------------------------------------------------------------
        Dim ZaiOutputStyleData As ZaiOutputStyleData
        Dim zaiOutputStyleDac As New ZaiOutputStyleDac()

        ' Every Moto* style setting further down reads row 0 of this result, so at least one
        ' output style row must exist for the office and client.
        ZaiOutputStyleData = zaiOutputStyleDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

        ''-------------------------------------------------------------------------
        '' 勘定科目・補助科目・部門データを取得
        ''-------------------------------------------------------------------------
        Dim ZaiFwKanjoKamokuLogic As New ZaiFwKanjoKamokuLogic()
        Dim zaiKanjoKamoku As ZaiKanjoKamokuData
        ' Each master lookup here and below ends the whole list build with Nothing when it yields
        ' no data, so callers must treat Nothing as "no list".
        zaiKanjoKamoku = ZaiFwKanjoKamokuLogic.GetKanjoKamoku(userContext)

        If zaiKanjoKamoku Is Nothing Then
            Return Nothing
        End If

        Dim ZaiFwHojoKamokuLogic As New ZaiFwHojoKamokuLogic()
        Dim zaiHojoKamoku As ZaiHojoKamokuData
        zaiHojoKamoku = ZaiFwHojoKamokuLogic.GetHojoKamoku(userContext)

        If zaiHojoKamoku Is Nothing Then
            Return Nothing
        End If

        Dim cmmZaiKomonsakiBumonInfo As CmmZaiKomonsakiBumonInfoData
        Dim bumonLogic As New ZaiFwBumonLogic()
        cmmZaiKomonsakiBumonInfo = bumonLogic.GetKomonsakiBumonInfo(userContext)

        If cmmZaiKomonsakiBumonInfo Is Nothing Then
            Return Nothing
        End If

        ''-------------------------------------------------------------------------
        '' 月数データの抽出
        ''-------------------------------------------------------------------------
        Dim zaiFwTsukisuLogic As New ZaiFwTsukisuCalcLogic()
        Dim cZaiTsukisu As CZaiTsukisuData
        ' Month data depends on the period class chosen in the ledger conditions.
        cZaiTsukisu = zaiFwTsukisuLogic.GetTsukiInfo(userContext, zaiGtMotocho.KiKbn)

        If cZaiTsukisu Is Nothing Then
            Return Nothing
        End If

        '元帳データ処理ロジッククラスの作成
        Dim zaiGtMotochoLogicData As New ZaiGtMotochoLogicData

        '処理区分
        zaiGtMotochoLogicData.SyoriKbn = syoriKbn

        '出力区分
        zaiGtMotochoLogicData.OutputKbn = outputKbn

        'データフラグ
        zaiGtMotochoLogicData.DataFlg = dataFlg

        '期区分
        zaiGtMotochoLogicData.KiKbn = zaiGtMotocho.KiKbn

        '決算仕訳区分
        zaiGtMotochoLogicData.KessanShiwakeKbn = zaiGtMotocho.KessanShiwakeKbn

        '累計区分
        zaiGtMotochoLogicData.MotoRuikeiKbn = ZaiOutputStyleData.M_ZaiOutputStyle(0).MotoRuikeiKbn

        '複合勘定区分
        zaiGtMotochoLogicData.MotoFukugoKanjoKbn = ZaiOutputStyleData.M_ZaiOutputStyle(0).MotoFukugoKanjoKbn
        zaiGtMotochoLogicData.MotoFukugoKanjoKbn = ZaiOutputStyleData.M_ZaiOutputStyle(0).MotoFukugoKanjoKbn

        '振替明細区分
        zaiGtMotochoLogicData.MotoFurikaeMeisaiKbn = ZaiOutputStyleData.M_ZaiOutputStyle(0).MotoFurikaeMeisaiKbn

        '取引なし時科目区分
        zaiGtMotochoLogicData.MotoTorihikiNashiKamokuKbn = ZaiOutputStyleData.M_ZaiOutputStyle(0).MotoTorihikiNashiKamokuKbn

        '取引なし時補助区分
        zaiGtMotochoLogicData.MotoTorihikiNashiHojoKbn = ZaiOutputStyleData.M_ZaiOutputStyle(0).MotoTorihikiNashiHojoKbn

        '月ごとの改ページ区分
        zaiGtMotochoLogicData.MotoChangePageMonthlyKbn = ZaiOutputStyleData.M_ZaiOutputStyle(0).MotoChangePageMonthlyKbn

        'ページ連番区分
        zaiGtMotochoLogicData.MotoPageRenbanKbn = ZaiOutputStyleData.M_ZaiOutputStyle(0).MotoPageRenbanKbn

        '部門コード区分
        zaiGtMotochoLogicData.MotoBumonCodeKbn = ZaiOutputStyleData.M_ZaiOutputStyle(0).MotoBumonCodeKbn

        '勘定科目
        zaiGtMotochoLogicData.ZaiKanjoKamoku = zaiKanjoKamoku
        '補助科目
        zaiGtMotochoLogicData.ZaiHojoKamoku = zaiHojoKamoku
        '部門
        zaiGtMotochoLogicData.CmmZaiKomonsakiBumonInfo = cmmZaiKomonsakiBumonInfo

        ' This settings object carries the master data and style flags into PageControl or
        ' SetGamenZandaka.
        zaiGtMotochoLogicData.CZaiTsukisu = cZaiTsukisu

        ''-------------------------------------------------------------------------
        '' データ取得
        ''-------------------------------------------------------------------------
        Dim cZaiMotochoResult As CZaiMotochoResultData
        cZaiMotochoResult = New CZaiMotochoResultData


        Dim zaiMotochoResultDac As New ZaiGtMotochoResultDac()


        ' Output class 4 is queried exactly like class 1, so both fetch the same rows; class 4
        ' differs only later, where SetGamenZandaka does not fold tax-separation rows for it.
        cZaiMotochoResult = zaiMotochoResultDac.SelectInfoGtMotocho(userContext, _
                                    syoriKbn, _
                                    If(outputKbn = 4, 1, outputKbn), _
                                    zaiGtMotocho, Nothing, Nothing, 0, True)

        ''-------------------------------------------------------------------------
        '' 戻り値用のリストの宣言
        ''-------------------------------------------------------------------------
        Dim cZaiMotochoResult_ As CZaiMotochoResultData
        ' A separate table receives the sorted rows on the class 2 and 3 path, so the rows come
        ' out in key order whatever order PageControl left them in.
        cZaiMotochoResult_ = New CZaiMotochoResultData

        ''-------------------------------------------------------------------------
        '' 対象データ0件の場合は処理を抜ける
        ''-------------------------------------------------------------------------
        If cZaiMotochoResult.C_ZaiMotochoResult.Rows.Count = 0 Then
            ' An empty query result returns Nothing rather than an empty table, the same signal as
            ' a missing master.
            Return Nothing
        End If

        If outputKbn = 2 OrElse outputKbn = 3 Then

            ' PageControl receives the page row count and the style settings, and its result
            ' replaces the fetched table before sorting.
            cZaiMotochoResult = PageControl(userContext, zaiGtMotocho, zaiGtMotochoLogicData, pageGyosu, outputKbn, cZaiMotochoResult)

            ' An empty filter selects every row, sorted ascending by MotochoSortKey.
            Dim rows As DataRow() = cZaiMotochoResult.C_ZaiMotochoResult.Select("", "MotochoSortKey")

            For Each row As DataRow In rows
                'ソートされたデータをインポート
                cZaiMotochoResult_.C_ZaiMotochoResult.ImportRow(row)
            Next

            ' Class 3 also appends one extra row with Syubetsu 71 at the very end. This row is
            ' safe to build because the empty case has already returned.
            If outputKbn = 3 Then
                Dim befRow As CZaiMotochoResultData.C_ZaiMotochoResultRow
                Dim two As CZaiMotochoResultData.C_ZaiMotochoResultRow
                ' The final sorted row supplies the office, client and account keys that the
                ' appended row copies; its amount fields stay unset.
                befRow = CType(cZaiMotochoResult_.C_ZaiMotochoResult.Rows(cZaiMotochoResult_.C_ZaiMotochoResult.Rows.Count - 1), CZaiMotochoResultData.C_ZaiMotochoResultRow)
                two = cZaiMotochoResult_.C_ZaiMotochoResult.NewC_ZaiMotochoResultRow
                two.JimushoID = befRow.JimushoID
                two.NaibuID = befRow.NaibuID
                two.JiKamokuCode = befRow.JiKamokuCode
                two.JiKamokuNaibuID = befRow.JiKamokuNaibuID
                two.Syubetsu = 71
                cZaiMotochoResult_.C_ZaiMotochoResult.AddC_ZaiMotochoResultRow(two)
            End If

            ' Classes 2 and 3 return here and never reach the balance calculation.
            Return cZaiMotochoResult_
        End If

        ''-------------------------------------------------------------------------
        '' 表示用データに残高を設定する
        ''-------------------------------------------------------------------------
        cZaiMotochoResult = SetGamenZandaka(userContext, outputKbn, zaiGtMotocho, zaiGtMotochoLogicData, cZaiMotochoResult)

        ' Every class other than 2 and 3 returns rows with Zandaka filled in by SetGamenZandaka.
        Return cZaiMotochoResult

    End Function

    ''' <summary>
    ''' 表示用データに残高の設定を行う
    ''' </summary>
    ''' <param name="outputKbn">出力区分</param>
    ''' <param name="motochoLogicData">元帳データ処理ロジッククラスData</param>
    ''' <param name="cZaiMotochoResult">元帳結果データ</param>
    ''' <returns> 残高を設定した結果
    ''' </returns>
    ''' <remarks></remarks>
    Private Function SetGamenZandaka(ByVal userContext As Framework.Data.UserContextData, ByVal outputKbn As Integer, ByVal zaiGtMotocho As ZaiGtMotochoData, ByVal motochoLogicData As ZaiGtMotochoLogicData, ByVal cZaiMotochoResult As CZaiMotochoResultData) As CZaiMotochoResultData

        Dim zaiYosoShikibetsuDac As New ZaiYosoShikibetsuDac
        Dim ZaiYosoShikibetsuData As ZaiYosoShikibetsuData

        ' The element-identification rows are searched for the two separation accounts that need
        ' special handling below.
        ZaiYosoShikibetsuData = zaiYosoShikibetsuDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

        Dim kanjoKamoku As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        ' These IDs stay 0 when no matching identification row or account row exists.
        Dim zeinukiSepalationKamokuNaibuId As Integer = 0
        Dim zeikomiSepalationKamokuNaibuId As Integer = 0

        ' 税抜経理区分分離科目内部ID取得
        Dim zaiYosoShikibetsuZeinuki = ZaiYosoShikibetsuData.M_ZaiYosoShikibetsu.FirstOrDefault(Function(row As ZaiYosoShikibetsuData.M_ZaiYosoShikibetsuRow) IsZeinukiSepalationKanjoKamoku(row))

        ' The helper predicate picks the first identification row, and the account table is then
        ' searched with IsSelectKanjoKamoku to turn it into an account internal ID.
        If Not zaiYosoShikibetsuZeinuki Is Nothing Then
            kanjoKamoku = motochoLogicData.ZaiKanjoKamoku.M_ZaiKanjoKamoku.FirstOrDefault(Function(row As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow) IsSelectKanjoKamoku(zaiYosoShikibetsuZeinuki, row))

            If Not kanjoKamoku Is Nothing Then
                zeinukiSepalationKamokuNaibuId = kanjoKamoku.KamokuNaibuID
            End If
        End If

        ' 税込経理区分分離科目内部ID取得
        Dim zaiYosoShikibetsuZeikomi = ZaiYosoShikibetsuData.M_ZaiYosoShikibetsu.FirstOrDefault(Function(row As ZaiYosoShikibetsuData.M_ZaiYosoShikibetsuRow) IsZeikomiSepalationKanjoKamoku(row))

        ' The same lookup is repeated for the tax-included separation account. It reuses the
        ' kanjoKamoku variable, which is safe because the tax-excluded ID was already copied out.
        If Not zaiYosoShikibetsuZeikomi Is Nothing Then
            kanjoKamoku = motochoLogicData.ZaiKanjoKamoku.M_ZaiKanjoKamoku.FirstOrDefault(Function(row As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow) IsSelectKanjoKamoku(zaiYosoShikibetsuZeikomi, row))

            If Not kanjoKamoku Is Nothing Then
                zeikomiSepalationKamokuNaibuId = kanjoKamoku.KamokuNaibuID
            End If
        End If

        ' These variables hold the key of the current grouping unit. tmpSyoriKbn holds the account
        ' code despite its name.
        Dim tmpSyoriKbn As Integer = 0
        Dim tmpHojoCode As String = ""
        Dim tmpBumonCode As String = ""
        Dim tmpZandaka As Decimal
        Dim enzanKbn As String
        ' This flag is set only for a Syubetsu 1 row when MotoRuikeiKbn is False and the row is
        ' not the first row; it makes that single row be skipped during import.
        Dim isLastRowZeinukiNashi As Boolean = False
        ' The first row is always imported even when cumulative display is off, because of this
        ' flag.
        Dim isFirstLoop As Boolean = True

        Dim cZaiMotochoResult_ As New CZaiMotochoResultData
        Dim tmpKamokuNaibuid As Integer
        Dim tmpTsukisu As Integer = 0

        ' Rows are expected to arrive grouped by the key fields used below, because the balance
        ' resets whenever the key changes.
        For Each rowC_ZaiMotochoResult As CZaiMotochoResultData.C_ZaiMotochoResultRow In cZaiMotochoResult.C_ZaiMotochoResult
            Select Case motochoLogicData.SyoriKbn
                Case 1
                    ' For process class 1 the unit is account code plus month count. A change
                    ' resets the balance to 0 and fetches the calculation class that decides the
                    ' balance sign.
                    If rowC_ZaiMotochoResult.JiKamokuCode <> tmpSyoriKbn OrElse rowC_ZaiMotochoResult.Tsukisuu <> tmpTsukisu Then

                        tmpSyoriKbn = rowC_ZaiMotochoResult.JiKamokuCode
                        tmpKamokuNaibuid = rowC_ZaiMotochoResult.JiKamokuNaibuID
                        tmpTsukisu = rowC_ZaiMotochoResult.Tsukisuu
                        tmpZandaka = 0
                        enzanKbn = GetKamokuSpecificInfo(userContext, motochoLogicData, tmpKamokuNaibuid, 0, "", 2)
                    End If
                Case 2
                    ' For process class 2 the sub-account code is added to the key.
                    If rowC_ZaiMotochoResult.JiKamokuCode <> tmpSyoriKbn OrElse rowC_ZaiMotochoResult.JiHojoCode <> tmpHojoCode OrElse rowC_ZaiMotochoResult.Tsukisuu <> tmpTsukisu Then
                        tmpSyoriKbn = rowC_ZaiMotochoResult.JiKamokuCode
                        tmpHojoCode = rowC_ZaiMotochoResult.JiHojoCode
                        tmpKamokuNaibuid = rowC_ZaiMotochoResult.JiKamokuNaibuID
                        tmpTsukisu = rowC_ZaiMotochoResult.Tsukisuu
                        tmpZandaka = 0
                        enzanKbn = GetKamokuSpecificInfo(userContext, motochoLogicData, tmpKamokuNaibuid, 0, "", 2)
                    End If
                Case 3
                    ' For process class 3 the unit is department, account and month count.
                    If rowC_ZaiMotochoResult.JiBumonCode <> tmpBumonCode OrElse rowC_ZaiMotochoResult.JiKamokuCode <> tmpSyoriKbn OrElse rowC_ZaiMotochoResult.Tsukisuu <> tmpTsukisu Then
                        tmpSyoriKbn = rowC_ZaiMotochoResult.JiKamokuCode
                        tmpBumonCode = rowC_ZaiMotochoResult.JiBumonCode
                        tmpKamokuNaibuid = rowC_ZaiMotochoResult.JiKamokuNaibuID
                        tmpTsukisu = rowC_ZaiMotochoResult.Tsukisuu
                        tmpZandaka = 0
                        enzanKbn = GetKamokuSpecificInfo(userContext, motochoLogicData, tmpKamokuNaibuid, 0, "", 2)
                    End If
                Case 4
                    ' For process class 4 the unit is department, account, sub-account and month
                    ' count.
                    If rowC_ZaiMotochoResult.JiBumonCode <> tmpBumonCode OrElse rowC_ZaiMotochoResult.JiKamokuCode <> tmpSyoriKbn OrElse rowC_ZaiMotochoResult.JiHojoCode <> tmpHojoCode OrElse rowC_ZaiMotochoResult.Tsukisuu <> tmpTsukisu Then
                        '集計単位が変わったとき
                        tmpSyoriKbn = rowC_ZaiMotochoResult.JiKamokuCode
                        tmpHojoCode = rowC_ZaiMotochoResult.JiHojoCode
                        tmpBumonCode = rowC_ZaiMotochoResult.JiBumonCode
                        tmpKamokuNaibuid = rowC_ZaiMotochoResult.JiKamokuNaibuID
                        tmpTsukisu = rowC_ZaiMotochoResult.Tsukisuu
                        tmpZandaka = 0
                        enzanKbn = GetKamokuSpecificInfo(userContext, motochoLogicData, tmpKamokuNaibuid, 0, "", 2)
                    End If
            End Select
            ' A Syubetsu 1 row replaces the running balance outright instead of adding to it. For
            ' example, with class "0", debit 1000 and credit 200 give 800.
            If rowC_ZaiMotochoResult.Syubetsu = 1 Then
                If enzanKbn.Equals("0") Then
                    ' A calculation class of "0" means debit minus credit; any other value means
                    ' credit minus debit.
                    tmpZandaka = rowC_ZaiMotochoResult.MotoKariKingaku - rowC_ZaiMotochoResult.MotoKashiKingaku
                Else
                    tmpZandaka = rowC_ZaiMotochoResult.MotoKashiKingaku - rowC_ZaiMotochoResult.MotoKariKingaku
                End If
                ' When cumulative display is off, every Syubetsu 1 row after the first still seeds
                ' the balance but is not copied to the output.
                If motochoLogicData.MotoRuikeiKbn = False AndAlso Not isFirstLoop Then
                    isLastRowZeinukiNashi = True
                End If
            End If

            Dim isSepalationKamoku As Boolean = False
            ' A tax-excluded separation row of Syubetsu 10 is treated as part of the previous row,
            ' except on output class 4. Because tmpSyoriKbn was just synced to this row's account,
            ' the exception really depends on process class 1 together with the row's account
            ' being one of the two separation accounts.
            If Not outputKbn = 4 AndAlso _
                rowC_ZaiMotochoResult.IsZeinukiSeparation AndAlso _
                rowC_ZaiMotochoResult.Syubetsu = 10 Then
                '出力区分が4以外で、税抜分離行の時
                '処理区分が1で分離科目自身の行である場合を除く
                If Not (motochoLogicData.SyoriKbn = 1 AndAlso _
                        rowC_ZaiMotochoResult.JiKamokuCode = tmpSyoriKbn AndAlso _
                        (rowC_ZaiMotochoResult.JiKamokuNaibuID = zeinukiSepalationKamokuNaibuId OrElse rowC_ZaiMotochoResult.JiKamokuNaibuID = zeikomiSepalationKamokuNaibuId)) Then

                    isSepalationKamoku = True
                End If
            End If

            ' Syubetsu values 10 through 19 are movement rows that add to the balance. For
            ' example, a running balance of 800 with class "0" and a credit of 300 becomes 500.
            If 9 < rowC_ZaiMotochoResult.Syubetsu AndAlso rowC_ZaiMotochoResult.Syubetsu < 20 Then
                If enzanKbn.Equals("0") Then
                    tmpZandaka = tmpZandaka + (rowC_ZaiMotochoResult.MotoKariKingaku - rowC_ZaiMotochoResult.MotoKashiKingaku)
                Else
                    tmpZandaka = tmpZandaka + (rowC_ZaiMotochoResult.MotoKashiKingaku - rowC_ZaiMotochoResult.MotoKariKingaku)
                End If
            End If

            ' Rows with Syubetsu 20 or above, and rows equal to KessanTsuki, keep whatever Zandaka
            ' the query returned.
            If rowC_ZaiMotochoResult.Syubetsu < 20 AndAlso rowC_ZaiMotochoResult.Syubetsu <> KessanTsuki Then
                rowC_ZaiMotochoResult.Zandaka = tmpZandaka
            End If
            ' Imported rows are copies, so later changes to lastRow act on the output table and
            ' not on the source.
            If isLastRowZeinukiNashi = False AndAlso isSepalationKamoku = False Then
                cZaiMotochoResult_.C_ZaiMotochoResult.ImportRow(rowC_ZaiMotochoResult)
            Else
                ' A separation row is dropped rather than imported. If nothing has been imported
                ' yet, it leaves no trace apart from its effect on the balance.
                If isSepalationKamoku AndAlso _
                    cZaiMotochoResult_.C_ZaiMotochoResult.Rows.Count > 0 Then

                    Dim lastRow As CZaiMotochoResultData.C_ZaiMotochoResultRow = cZaiMotochoResult_.C_ZaiMotochoResult(cZaiMotochoResult_.C_ZaiMotochoResult.Rows.Count - 1)
                    ' Only a previous row with the same SerialNumber takes the separated row's
                    ' effect. That row's balance is overwritten with the total including the
                    ' separated amount.
                    If lastRow.SerialNumber = rowC_ZaiMotochoResult.SerialNumber Then
                        lastRow.Zandaka = tmpZandaka
                        ' Amounts are merged only for input class "0" rows on the same account,
                        ' and additionally on the same sub-account or department as the process
                        ' class requires.
                        If rowC_ZaiMotochoResult.JiInputKbn = "0" AndAlso _
                            lastRow.JiKamokuCode = rowC_ZaiMotochoResult.JiKamokuCode Then

                            If (motochoLogicData.SyoriKbn = 1) OrElse _
                                (motochoLogicData.SyoriKbn = 2 AndAlso lastRow.JiHojoCode = rowC_ZaiMotochoResult.JiHojoCode) OrElse _
                                (motochoLogicData.SyoriKbn = 3 AndAlso lastRow.JiBumonCode = rowC_ZaiMotochoResult.JiBumonCode) OrElse _
                                (motochoLogicData.SyoriKbn = 4 AndAlso lastRow.JiHojoCode = rowC_ZaiMotochoResult.JiHojoCode AndAlso lastRow.JiBumonCode = rowC_ZaiMotochoResult.JiBumonCode) Then

                                ' Each side is added only when both the previous row and this row
                                ' carry a value, so a null side on either row stays unchanged.
                                If Not lastRow.IsMotoKariKingakuNull AndAlso Not rowC_ZaiMotochoResult.IsMotoKariKingakuNull Then
                                    lastRow.MotoKariKingaku += rowC_ZaiMotochoResult.MotoKariKingaku
                                End If
                                If Not lastRow.IsMotoKashiKingakuNull AndAlso Not rowC_ZaiMotochoResult.IsMotoKashiKingakuNull Then
                                    lastRow.MotoKashiKingaku += rowC_ZaiMotochoResult.MotoKashiKingaku
                                End If
                            End If
                        End If
                    End If
                End If

            End If
            ' The skip flag covers only the current row, so it is cleared before the next row.
            isLastRowZeinukiNashi = False
            isFirstLoop = False
        Next rowC_ZaiMotochoResult

        ' The returned table holds only the imported rows, in source order, with separation rows
        ' merged into the rows before them.
        Return cZaiMotochoResult_

    End Function

End Class
