' Builds per-month report data: a header dataset, a detail dataset, a balance check and a
' composite account check, all returned in one result object. CreateReportData stores the input,
' loads basicInfoData and runs CreateData, and stops if that reports no output. Otherwise it walks
' the report order rows of each HyoKbn section for each month. It reads account and aggregate
' balances from class-level fields and turns each output line into a detail row through helpers
' such as MakeMeisaiData, MakeKurikoshiRiekiJoyokin and MakeMeisaiHojoData. On paper style "2",
' the row produced after the ZeibikimaeTokiRieki line and the row produced after the
' TokubetsuRieki line are summed from aggregate ID lists collected before the loop. Output style
' flags decide whether all-zero rows are dropped, and KingakuTanni decides whether amounts are
' scaled to thousands; a Finally block then clears the shared fields chohyoOrderExData,
' kamokuZanData, gokeiKamokuZanData and basicInfoData.
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.Text
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw
Imports System.Data.OleDb

Partial Public Class ZaiGtHakushiShisanhyoOutputCreateLogic
    Inherits BusinessLogicBase

#Region " 監査用に作成 "
    ''' <summary>
    ''' Returns the object from CreateData unchanged when that reports no output. Otherwise
    ''' OutputDataFlg ends True, with the per-month datasets attached, only if at least one detail
    ''' row was added in some month. The input is also kept in shisanhyoInputData, and the loop
    ''' below reads that field rather than the parameter.
    ''' </summary>
    Public Function CreateReportData(ByVal userContext As UserContextData, ByVal shisanhyoInput As ZaiGtShisanhyoInputData) As ZaiGtShisanhyoHakushiOutputResultData

        ' Number of months built. It stays 0 when OutputRuiseki is neither 0 nor 1.
        Dim tsukisu As Integer
        ' One header dataset per month, indexed 0 to tsukisu - 1; index i holds month TsukisuFrom
        ' + i.
        Dim shisanhyoHakuHedDS() As CZaiShisanhyoHakushiHeaderData
        Dim shisanhyoHakuHedRow As CZaiShisanhyoHakushiHeaderData.C_ZaiShisanhyoHakushiHeaderRow
        ' One detail dataset per month, indexed the same way as the header array.
        Dim shisanhyoHakuMeiDS() As CZaiShisanhyoHakushiMeisaiData
        Dim shisanhyoHakuMeiRow As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow
        ' Each sub-account row built under the current parent detail row.
        Dim shimeiRowMei As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow
        ' Replaced each month until a month reports BalanceErrorKbn 1, so the result carries the
        ' first failing month's check, or the last month's when none fail.
        Dim balanceCheckRowDataset As CZaiBalanceCheckData
        Dim balanceCheckRow As CZaiBalanceCheckData.C_ZaiBalanceCheckRow
        ' Aggregate IDs whose amounts are summed into the row after the ZeibikimaeTokiRieki line,
        ' in the order UriageGenka, KengyoUriageGenka, Hankanhi, EigyogaiHiyo, TokubetsuSonshitsu,
        ' ZeibikimaeTokiRieki.
        Dim gokeiKamokuIDList As ArrayList
        ' Aggregate IDs summed into the row after the TokubetsuRieki line: JunUriageKei or
        ' JunUriage, then EigyogaiShueki, then TokubetsuRieki.
        Dim gokeiKamokuIDListSon As ArrayList
        ' Reused for every aggregate lookup below; only the first row of each result is read.
        Dim tsukisuGokeiKamokuData As ZaiGokeiKamokuData
        ' First decides whether the current order row yields a detail row, then is reused for the
        ' zero-amount and sub-account output decisions.
        Dim hasseiFlg As Boolean
        ' Starts False by default and is only ever set to True, once any detail row is added in
        ' any month; it alone decides the final OutputDataFlg.
        Dim meisaiOutputFlg As Boolean
        ' Denominators for Koseihi: koseihiDemoninatorShiSan serves HyoKbn 1 and 2,
        ' koseihiDemoninatorJunUriage serves HyoKbn 3 to 5; a zero denominator makes the ratio 0.
        Dim koseihiDemoninatorShiSan As Decimal
        Dim koseihiDemoninatorJunUriage As Decimal
        ' Number of HyoKbn sections walked per month: 3 when chohyoNumber is 5, otherwise 4.
        Dim chohyoShisanCount As Integer
        ' Balance rows found for kanjoKamokuFukugoKanjo and kanjoKamokuShokuchiKanjo, used by the
        ' per-month composite account check.
        Dim kanjoKamokuSisanFukugoKanjo() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
        Dim kanjoKamokuSisanShokuchiKanjo() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

        Dim gKamokuLogic As ZaiFwGokeiKamokuLogic
        Dim gKomokuData As ZaiGokeiKamokuData

        ' The Finally block clears the class-level data whether the method returns early, returns
        ' normally or throws.
        Try

            '********ローカル変数**********
            Dim ShisanhyoHakushiOutputResultDS As New ZaiGtShisanhyoHakushiOutputResultData
            '********************************

            shisanhyoInputData = shisanhyoInput

            '********貸借対照表　出力ヘッダーの取得**********
            basicInfoData = New ZaiFwBasicInfoLogic().GetBasicInfoData(userContext)
            '********************************************************

            ShisanhyoHakushiOutputResultDS = CreateData(userContext, shisanhyoInput, ShisanhyoHakushiOutputResultDS)

            ' CreateData hands back the same result object; a False flag means nothing to output,
            ' so it is returned before any month is processed.
            If ShisanhyoHakushiOutputResultDS.OutputDataFlg = False Then
                Return ShisanhyoHakushiOutputResultDS
            End If
            ' Cleared so that the flag ends True only if the month loop adds at least one detail
            ' row.
            ShisanhyoHakushiOutputResultDS.OutputDataFlg = False

            '月数（出力条件の累計区分が「１：２月以降」の場合は「1」）
            If shisanhyoInputData.OutputRuiseki = 0 Then
                ' Range mode. TsukisuFrom 4 and TsukisuTo 6 give 3, so months 4, 5 and 6 are
                ' built.
                tsukisu = shisanhyoInputData.TsukisuTo - shisanhyoInputData.TsukisuFrom + 1
            ElseIf shisanhyoInputData.OutputRuiseki = 1 Then
                ' Only month TsukisuFrom is built. For any other OutputRuiseki, tsukisu keeps its
                ' default 0, the arrays get no elements and the month loop does not run.
                tsukisu = 1
            End If

            ' An upper bound of tsukisu - 1 gives exactly tsukisu elements; 3 months give indexes
            ' 0 to 2.
            ReDim shisanhyoHakuHedDS(tsukisu - 1)
            ReDim shisanhyoHakuMeiDS(tsukisu - 1)

            ' Both error codes latch. Once a month sets 1, later months skip that check, and the 1
            ' is what the result carries.
            Dim totalBalanceErrorKbn As Integer = 0
            Dim totalFukugoErrorKbn As Integer = 0

            ' gKamokuLogic serves only the Fusaijunsisan lookup; gKChohyoOrderLogic below serves
            ' the aggregate ID lists.
            gKamokuLogic = New ZaiFwGokeiKamokuLogic

            '付随する集計科目データ
            gKomokuData = New ZaiGokeiKamokuData

            ' Declared outside the month and section loops, so a flag set on one produced row is
            ' consumed by the next produced row, wherever that row falls.
            Dim sonnekiFlg As Boolean = False           '当科目有りフラグ（経常損益計算書）
            Dim tokubetsuRiekiFlg As Boolean = False    '当科目有りフラグ（特別損益計算書）

            '付随する集計科目のIDを保持
            gKomokuData = gKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "Fusaijunsisan")
            ' When no Fusaijunsisan aggregate is defined, gokeiKamokuZandakaDataFusaiJunshisanRow
            ' keeps whatever it held.
            If gKomokuData Is Nothing OrElse gKomokuData.M_ZaiGokeiKamoku.Count = 0 Then
            Else
                ' Looks the aggregate up in gokeiKamokuZanData, a class-level dataset this method
                ' reads but never assigns.
                gokeiKamokuZandakaDataFusaiJunshisanRow = GetGokeiKamokuZanDataRow(gKomokuData, gokeiKamokuZanData)
            End If

            '**********経常損益科目集計用で使用する集計要素ID
            Dim gKChohyoOrderLogic As New ZaiFwGokeiKamokuLogic
            ' Each lookup below appends exactly one entry, -1 when the aggregate is not defined.
            ' The lists therefore always hold six and three entries in a fixed order.
            gokeiKamokuIDList = New ArrayList               '経常費用
            gokeiKamokuIDListSon = New ArrayList            '経常利益

            '売上原価
            tsukisuGokeiKamokuData = gKChohyoOrderLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "UriageGenka")
            If tsukisuGokeiKamokuData Is Nothing OrElse tsukisuGokeiKamokuData.M_ZaiGokeiKamoku.Count = 0 Then
                ' -1 keeps the slot. The later Selects on InyoKamokuNaibuID and GokeiNaibuID then
                ' only match rows carrying that ID.
                gokeiKamokuIDList.Add(-1)
            Else
                ' When several aggregates share the identifier, only the first one's GokeiNaibuID
                ' is kept.
                gokeiKamokuIDList.Add(tsukisuGokeiKamokuData.M_ZaiGokeiKamoku(0).GokeiNaibuID)
            End If

            '兼業売上原価
            tsukisuGokeiKamokuData = gKChohyoOrderLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "KengyoUriageGenka")
            If tsukisuGokeiKamokuData Is Nothing OrElse tsukisuGokeiKamokuData.M_ZaiGokeiKamoku.Count = 0 Then
                gokeiKamokuIDList.Add(-1)
            Else
                gokeiKamokuIDList.Add(tsukisuGokeiKamokuData.M_ZaiGokeiKamoku(0).GokeiNaibuID)
            End If

            '販管費
            tsukisuGokeiKamokuData = gKChohyoOrderLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "Hankanhi")
            If tsukisuGokeiKamokuData Is Nothing OrElse tsukisuGokeiKamokuData.M_ZaiGokeiKamoku.Count = 0 Then
                gokeiKamokuIDList.Add(-1)
            Else
                gokeiKamokuIDList.Add(tsukisuGokeiKamokuData.M_ZaiGokeiKamoku(0).GokeiNaibuID)
            End If

            '営業外費用
            tsukisuGokeiKamokuData = gKChohyoOrderLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "EigyogaiHiyo")
            If tsukisuGokeiKamokuData Is Nothing OrElse tsukisuGokeiKamokuData.M_ZaiGokeiKamoku.Count = 0 Then
                gokeiKamokuIDList.Add(-1)
            Else
                gokeiKamokuIDList.Add(tsukisuGokeiKamokuData.M_ZaiGokeiKamoku(0).GokeiNaibuID)
            End If

            '特別損失額
            tsukisuGokeiKamokuData = gKChohyoOrderLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "TokubetsuSonshitsu")
            If tsukisuGokeiKamokuData Is Nothing OrElse tsukisuGokeiKamokuData.M_ZaiGokeiKamoku.Count = 0 Then
                gokeiKamokuIDList.Add(-1)
            Else
                gokeiKamokuIDList.Add(tsukisuGokeiKamokuData.M_ZaiGokeiKamoku(0).GokeiNaibuID)
            End If

            '税引前当期利益
            tsukisuGokeiKamokuData = gKChohyoOrderLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "ZeibikimaeTokiRieki")
            If tsukisuGokeiKamokuData Is Nothing OrElse tsukisuGokeiKamokuData.M_ZaiGokeiKamoku.Count = 0 Then
                gokeiKamokuIDList.Add(-1)
            Else
                gokeiKamokuIDList.Add(tsukisuGokeiKamokuData.M_ZaiGokeiKamoku(0).GokeiNaibuID)
            End If

            '売上高（従来（営業目的）か競艇か？）
            If basicInfoData.M_ZaiBasicInfo(0).GyoshuKbn.Equals("2") Then
                tsukisuGokeiKamokuData = gKChohyoOrderLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "JunUriageKei")
            Else
                tsukisuGokeiKamokuData = gKChohyoOrderLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "JunUriage")
            End If
            If tsukisuGokeiKamokuData Is Nothing OrElse tsukisuGokeiKamokuData.M_ZaiGokeiKamoku.Count = 0 Then
                gokeiKamokuIDListSon.Add(-1)
            Else
                gokeiKamokuIDListSon.Add(tsukisuGokeiKamokuData.M_ZaiGokeiKamoku(0).GokeiNaibuID)
            End If

            '営業外収益
            tsukisuGokeiKamokuData = gKChohyoOrderLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "EigyogaiShueki")
            If tsukisuGokeiKamokuData Is Nothing OrElse tsukisuGokeiKamokuData.M_ZaiGokeiKamoku.Count = 0 Then
                gokeiKamokuIDListSon.Add(-1)
            Else
                gokeiKamokuIDListSon.Add(tsukisuGokeiKamokuData.M_ZaiGokeiKamoku(0).GokeiNaibuID)
            End If

            '特別利益額
            tsukisuGokeiKamokuData = gKChohyoOrderLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "TokubetsuRieki")
            If tsukisuGokeiKamokuData Is Nothing OrElse tsukisuGokeiKamokuData.M_ZaiGokeiKamoku.Count = 0 Then
                gokeiKamokuIDListSon.Add(-1)
            Else
                gokeiKamokuIDListSon.Add(tsukisuGokeiKamokuData.M_ZaiGokeiKamoku(0).GokeiNaibuID)
            End If

            ' One pass per month. Each pass builds its own header and detail dataset, then runs
            ' the balance and composite account checks for that month.
            For i As Integer = 0 To (tsukisu - 1)
                shisanhyoHakuHedDS(i) = New CZaiShisanhyoHakushiHeaderData()
                shisanhyoHakuMeiDS(i) = New CZaiShisanhyoHakushiMeisaiData()
                ' Months are numbered from TsukisuFrom, so with TsukisuFrom 4 the index 2 is month
                ' 6.
                Dim targetTsukisu As Integer = shisanhyoInputData.TsukisuFrom + i
                'ヘッダの出力
                shisanhyoHakuHedRow = shisanhyoHakuHedDS(i).C_ZaiShisanhyoHakushiHeader.NewC_ZaiShisanhyoHakushiHeaderRow()
                ' MakeHeaderData fills the new row for targetTsukisu, and it is added right after,
                ' so each header dataset holds one row.
                shisanhyoHakuHedRow = MakeHeaderData(userContext, targetTsukisu, shisanhyoHakuHedRow)
                shisanhyoHakuHedDS(i).C_ZaiShisanhyoHakushiHeader.AddC_ZaiShisanhyoHakushiHeaderRow(shisanhyoHakuHedRow)

                '売上高
                If gokeiKamokuDataShisan Is Nothing Then
                    ' With gokeiKamokuDataShisan missing, the denominator is 0 and every ratio
                    ' computed against it below is set to 0.
                    koseihiDemoninatorShiSan = 0
                Else
                    ' Recomputed per month because the denominator depends on targetTsukisu.
                    koseihiDemoninatorShiSan = GetKoseihiDenominatorSisan(targetTsukisu)
                End If

                '従来売上高
                If gokeiKamokuDataJunUriage Is Nothing Then
                    koseihiDemoninatorJunUriage = 0
                Else
                    ' Same per-month rule for the HyoKbn 3 to 5 denominator.
                    koseihiDemoninatorJunUriage = GetKoseihiDenominatorJunUriage(targetTsukisu)
                End If

                ' chohyoNumber is class-level and not assigned here. Report 5 walks HyoKbn 1 to 3;
                ' any other walks 1 to 4.
                If chohyoNumber = 5 Then
                    chohyoShisanCount = 3
                Else
                    chohyoShisanCount = 4
                End If

                ' Each section's order rows come sorted by GyoRenban then GyoKbn. Rows sharing a
                ' GyoRenban are therefore adjacent, which the skip at the end of the duplicate
                ' branch relies on.
                For hyoKbn As Integer = 1 To chohyoShisanCount
                    chohyoOrderExRowNN = Nothing
                    '帳票出力順序を取得（表区分＝試算区分、行連番順
                    chohyoOrderExRow = chohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format("HyoKbn = {0}", hyoKbn), _
                                                                                   "GyoRenban ASC, GyoKbn ASC")

                    '帳票出力順序の数だけループ
                    For kamokuCount As Integer = 0 To chohyoOrderExRow.Length - 1
                        '科目情報を変数へ格納
                        chohyoOrderExRowC = Nothing
                        ' Cleared for each order row, so a lookup that does not run for this row
                        ' leaves Nothing rather than the previous row's balances.
                        kamokuZanDataRow = Nothing
                        gokeiKamokuZanDataRow = Nothing
                        '科目出力オプション情報を取得
                        '注）消しと減額損益を処理するために、集計区分と科目区分が違っても同じ行連番のデータは持ってくる
                        chohyoOrderExRowNN = chohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format("HyoKbn = {0} AND GyoRenban = {1}", _
                                                                                                      hyoKbn, _
                                                                                                      chohyoOrderExRow(kamokuCount).GyoRenban), _
                                                                                         "GyoKbn ASC, GyoRenban ASC")

                        ' A group of one is a single line. GyoKbn "0" reads the account's own
                        ' balance row, with HojoNaibuID IS NULL excluding sub-accounts, and GyoKbn
                        ' "2" reads the aggregate balance. Any other GyoKbn reads neither but is
                        ' still output.
                        If chohyoOrderExRowNN.Length = 1 Then
                            If chohyoOrderExRowNN(0).GyoKbn.Equals("0") Then
                                'チェック用の科目方金額取得(試算表用データセット
                                kamokuZanDataRow = kamokuZanData.C_ZaiKamokuZandaka.Select(String.Format("KamokuNaibuID = {0} AND HojoNaibuID IS NULL", _
                                                                                                           chohyoOrderExRowNN(0).InyoKamokuNaibuID))
                                'チェック用に、試算表の残高を入れる
                                If kamokuZanDataRow IsNot Nothing AndAlso kamokuZanDataRow.Length <> 0 Then
                                    ' Only the first matching balance row passes through
                                    ' SetShisanhyoGensonSonshitu, and the returned row replaces
                                    ' that array element.
                                    kamokuZanDataRow(0) = SetShisanhyoGensonSonshitu(kamokuZanDataRow(0))
                                End If
                            ElseIf chohyoOrderExRowNN(0).GyoKbn.Equals("2") Then
                                '集計科目は別テーブルからデータが重複しないで持ってくる
                                gokeiKamokuZanDataRow = gokeiKamokuZanData.C_ZaiGokeiKamokuZandaka.Select(String.Format("GokeiNaibuID = {0}", _
                                                                                                               chohyoOrderExRowNN(0).InyoKamokuNaibuID))
                            End If
                            ' The single order row becomes the one the detail row is built from.
                            chohyoOrderExRowC = chohyoOrderExRowNN(0)
                            hasseiFlg = True

                            '科目が重複している場合（同じＡＣコードで複数個所に表示されている場合）
                        ElseIf chohyoOrderExRowNN.Length > 1 Then

                            ' Builds a DataTable filter over every account in the group. Accounts
                            ' 10 and 12 give (KamokuNaibuID = 10 OR KamokuNaibuID = 12) AND
                            ' HojoNaibuID IS NULL; the space after the closing parenthesis
                            ' separates it from AND.
                            Dim SqlSentence As New StringBuilder
                            SqlSentence.Append("(")
                            For loop_i As Integer = 0 To chohyoOrderExRowNN.Length - 1
                                SqlSentence.Append("KamokuNaibuID = ")
                                SqlSentence.Append(chohyoOrderExRowNN(loop_i).InyoKamokuNaibuID.ToString())
                                If loop_i = chohyoOrderExRowNN.Length - 1 Then
                                    ' The last account closes the parenthesis, and every earlier
                                    ' one is followed by OR.
                                    SqlSentence.Append(") ")
                                Else
                                    SqlSentence.Append(" OR ")
                                End If
                            Next

                            '重複科目の場合は内部科目コード順にソート
                            SqlSentence.Append("AND HojoNaibuID IS NULL")
                            'チェック用の科目方金額取得(試算表用データセット
                            kamokuZanDataRow = kamokuZanData.C_ZaiKamokuZandaka.Select(SqlSentence.ToString, _
                                                                                       "KamokuCodeChar ASC")

                            For loop_i As Integer = 0 To chohyoOrderExRowNN.Length - 1
                                ' Picks the order row whose account sorts first by
                                ' KamokuCodeChar. With no matching balance row, the first
                                ' order row is taken. If no order row matches,
                                ' chohyoOrderExRowC stays Nothing.
                                If kamokuZanDataRow.Length = 0 OrElse chohyoOrderExRowNN(loop_i).InyoKamokuNaibuID = kamokuZanDataRow(0).KamokuNaibuID Then
                                    chohyoOrderExRowC = chohyoOrderExRowNN(loop_i)
                                    Exit For
                                End If
                            Next

                            'チェック用に、試算表の残高を入れる
                            For loop_i As Integer = 0 To kamokuZanDataRow.Length - 1
                                ' Every balance row of the group passes through
                                ' SetShisanhyoGensonSonshitu, not only the first as in the
                                ' single-line case.
                                kamokuZanDataRow(loop_i) = SetShisanhyoGensonSonshitu(kamokuZanDataRow(loop_i))
                            Next

                            '補助科目も見る場合は、全ての補助科目を取得する
                            kamokuZanDataRow = MakeKamokuZanData(targetTsukisu)

                            '補助科目が１つもない場合は出力しない
                            If kamokuZanDataRow.Length = 0 Then
                                ' MakeKamokuZanData has just replaced kamokuZanDataRow for the
                                ' month. An empty result means this group yields no detail row.
                                hasseiFlg = False
                            Else
                                hasseiFlg = True
                            End If

                            ' Skips the rest of the group. A group of 3 starting at index 5 sets
                            ' kamokuCount to 7, and Next moves on to 8; this holds because the
                            ' sorted group is contiguous.
                            kamokuCount = kamokuCount + (chohyoOrderExRowNN.Length - 1)
                        Else
                            hasseiFlg = False
                        End If


                        ' A detail row is built in one of five ways. The ZeibikimaeTokiRieki line
                        ' and the TokubetsuRieki line on paper style "2" go through MakeMeisaiData
                        ' and arm a flag. The row produced next after each is filled field by
                        ' field and summed from an aggregate list. Every other row goes through
                        ' MakeMeisaiData.
                        If hasseiFlg = True Then
                            '貸借対照表明細データの行を追加する
                            shisanhyoHakuMeiRow = shisanhyoHakuMeiDS(i).C_ZaiShisanhyoHakushiMeisai.NewC_ZaiShisanhyoHakushiMeisaiRow()
                            '要素別科目集計定数IDが経常損益計算書科目であれば、当科目タグを挿入しないFlgをオン
                            If outputStyleRow.ShisanhyoPaperKbn.Equals("2") AndAlso chohyoOrderExRowC.HyoKbn = 3 _
                                AndAlso chohyoOrderExRowC.InyoKamokuNaibuID = gokeiKamokuIDZeibikimaeTokiRieki Then
                                ' Relies on outputStyleRow and gokeiKamokuIDZeibikimaeTokiRieki,
                                ' neither assigned in this method. Only HyoKbn 3 is compared.
                                shisanhyoHakuMeiRow = MakeMeisaiData(targetTsukisu, koseihiDemoninatorShiSan, koseihiDemoninatorJunUriage, shisanhyoHakuMeiRow)
                                ' Arms the flag, so the next produced row, in this section or a
                                ' later one, takes the summed branch below.
                                sonnekiFlg = True
                            ElseIf sonnekiFlg = True Then
                                ' Disarmed first, so each arming sends exactly one row down this
                                ' branch.
                                sonnekiFlg = False
                                ' The row is filled from the order row directly instead of through
                                ' MakeMeisaiData, so its amounts come only from the sums below.
                                shisanhyoHakuMeiRow.HyoKbn = chohyoOrderExRowC.HyoKbn
                                shisanhyoHakuMeiRow.GyoRenban = chohyoOrderExRowC.GyoRenban
                                shisanhyoHakuMeiRow.GyoKbn = chohyoOrderExRowC.GyoKbn
                                ' Integer.Parse throws on an empty or non-numeric KasenKbn,
                                ' whereas OutputKbn below maps an empty string to 0. AmikakeKbn
                                ' takes the same value.
                                shisanhyoHakuMeiRow.KasenKbn = Integer.Parse(chohyoOrderExRowC.KasenKbn)
                                shisanhyoHakuMeiRow.AmikakeKbn = shisanhyoHakuMeiRow.KasenKbn
                                shisanhyoHakuMeiRow.UchiwakeNumber = chohyoOrderExRowC.UchiwakeNumber
                                shisanhyoHakuMeiRow.UchiwakeHyodai = chohyoOrderExRowC.UchiwakeHyodai

                                ' An empty OutputKbn becomes 0; any other text must parse as an
                                ' integer.
                                If chohyoOrderExRowC.OutputKbn = "" Then
                                    shisanhyoHakuMeiRow.OutputKbn = 0
                                Else
                                    shisanhyoHakuMeiRow.OutputKbn = Integer.Parse(chohyoOrderExRowC.OutputKbn)
                                End If

                                '貸借対照表の場合は付随の順序列を取得
                                If chohyoOrderExRowC.HyoKbn = 2 Then
                                    ' fusaiKamokuNaibuID must have an order row, and the first one
                                    ' found gives the GyoRenban boundary. With a boundary of 40, a
                                    ' line at GyoRenban 35 gets 1 and one at 45 gets 2.
                                    Dim fusaiOutputRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow()
                                    Dim fusaiMaxGyoRenban As Integer
                                    fusaiOutputRow = chohyoOrderExData.V_ZaiChohyoOrderEx.Select("InyoKamokuNaibuID = " & fusaiKamokuNaibuID)
                                    fusaiMaxGyoRenban = fusaiOutputRow(0).GyoRenban
                                    '項目の行連番が付随の最終行連番以下であれば付随期首である
                                    If chohyoOrderExRowC.GyoRenban <= fusaiMaxGyoRenban Then
                                        shisanhyoHakuMeiRow.FusaiJunshisanKbn = 1
                                    Else
                                        '最終行連番より登録行が大きいなら付随期末
                                        shisanhyoHakuMeiRow.FusaiJunshisanKbn = 2
                                    End If
                                Else
                                    ' Rows outside HyoKbn 2 get 0.
                                    shisanhyoHakuMeiRow.FusaiJunshisanKbn = 0
                                End If

                                '●名称の括弧区分が『０：なし』の場合、項目名称は変更なし
                                '●名称の括弧区分が『１：【　】』の場合、項目名称の前に【を、後に】を表示
                                '●名称の括弧区分が『２：［　］』の場合、項目名称の前に［を、後に］を表示
                                '●名称の括弧区分が『３：（　）』の場合、項目名称の前に（を、後に）を表示
                                If chohyoOrderExRowC.NameKakkoKbn.Equals("0") Then
                                    ' A NameKakkoKbn outside "0" to "3" sets neither bracket, so
                                    ' the new row keeps its starting values.
                                    shisanhyoHakuMeiRow.MeishoKakkoHidari = ""
                                    shisanhyoHakuMeiRow.MeishoKakkoMigi = ""
                                ElseIf chohyoOrderExRowC.NameKakkoKbn.Equals("1") Then
                                    shisanhyoHakuMeiRow.MeishoKakkoHidari = "【"
                                    shisanhyoHakuMeiRow.MeishoKakkoMigi = "】"
                                ElseIf chohyoOrderExRowC.NameKakkoKbn.Equals("2") Then
                                    shisanhyoHakuMeiRow.MeishoKakkoHidari = "〔"
                                    shisanhyoHakuMeiRow.MeishoKakkoMigi = "〕"
                                ElseIf chohyoOrderExRowC.NameKakkoKbn.Equals("3") Then
                                    shisanhyoHakuMeiRow.MeishoKakkoHidari = "（"
                                    shisanhyoHakuMeiRow.MeishoKakkoMigi = "）"
                                End If

                                '名称区分を見て項目名の取得先を判定
                                '●名称区分が「０：集計科目名」の場合、集計科目名をそのまま用いる
                                '●名称区分が「１：指定表示名」の場合、残高が「０」または「正数」の場合には指定表示名「＋」を、
                                '残高が「負数」の場合には指定表示名「－」をそのまま用いる
                                Dim gokeiKamokuChohyoMeishoSonieki As String
                                If chohyoOrderExRowC.NameKbn.Equals("0") Then
                                    gokeiKamokuChohyoMeishoSonieki = chohyoOrderExRowC.GokeiHyojiName
                                ElseIf chohyoOrderExRowC.NameKbn.Equals("1") Then
                                    If 0 <= shisanhyoHakuMeiRow.TogetsuZandaka Then
                                        gokeiKamokuChohyoMeishoSonieki = chohyoOrderExRowC.ShiteiHyojiNameP
                                    Else
                                        gokeiKamokuChohyoMeishoSonieki = chohyoOrderExRowC.ShiteiHyojiNameM
                                    End If
                                End If
                                '科目名の半角スペース、全角スペースを削除
                                shisanhyoHakuMeiRow.KamokuName = Replace(Replace(gokeiKamokuChohyoMeishoSonieki, " ", ""), "　", "")
                                '経常損益数値指定科目が標示指定の場合
                                Dim chouhyoOrderSisanSonieki As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
                                ' Scratch dataset holding one computed row per listed aggregate
                                ' found both in the report order and in gokeiKamokuZanData. Its
                                ' rows are never added to the month output, only summed into
                                ' shisanhyoHakuMeiRow.
                                Dim temp As New CZaiShisanhyoHakushiMeisaiData()
                                ' Walks all six IDs in list order. An ID missing from either the
                                ' report order or the aggregate balances adds nothing.
                                For kamokuCounter As Integer = 0 To gokeiKamokuIDList.Count - 1


                                    Dim chouhyoOrderSonieki As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow()
                                    chouhyoOrderSonieki = chohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format(" InyoKamokuNaibuID = {0}", NullReplace.NInt(gokeiKamokuIDList(kamokuCounter))))
                                    If 0 < chouhyoOrderSonieki.Length Then
                                        ' Overwritten on each match, so the ratio step below uses
                                        ' the HyoKbn of the last listed aggregate that appears in
                                        ' the report order.
                                        chouhyoOrderSisanSonieki = chouhyoOrderSonieki(0)
                                        Dim gokeiKamokuGenpoRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
                                        gokeiKamokuGenpoRow = gokeiKamokuZanData.C_ZaiGokeiKamokuZandaka.Select(String.Format("GokeiNaibuID = {0}", NullReplace.NInt(gokeiKamokuIDList(kamokuCounter))))
                                        If 0 < gokeiKamokuGenpoRow.Length Then
                                            Dim shisanhyoHakuMeiSonieki As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow
                                            shisanhyoHakuMeiSonieki = temp.C_ZaiShisanhyoHakushiMeisai.NewC_ZaiShisanhyoHakushiMeisaiRow()
                                            ' MakeMeisaiDataGokei builds the row for targetTsukisu
                                            ' from the aggregate's order row and balance rows,
                                            ' using the same denominators as the month.
                                            shisanhyoHakuMeiSonieki = MakeMeisaiDataGokei(targetTsukisu, koseihiDemoninatorShiSan, koseihiDemoninatorJunUriage, shisanhyoHakuMeiSonieki, chouhyoOrderSisanSonieki, gokeiKamokuGenpoRow)
                                            temp.C_ZaiShisanhyoHakushiMeisai.AddC_ZaiShisanhyoHakushiMeisaiRow(shisanhyoHakuMeiSonieki)
                                        End If
                                    End If
                                Next
                                '経常損益数値指定科目が標示指定の場合
                                AddKamokuMeisaiByYosoShikibetsuID(userContext, YosoSonnekiChoseiShishutsu, temp, targetTsukisu, koseihiDemoninatorShiSan, koseihiDemoninatorJunUriage)
                                ' Adds the four amounts of every temp row onto this row, including
                                ' rows added for YosoSonnekiChoseiShishutsu. Rows with
                                ' TogetsuZandaka 300 and -120 add 180.
                                For kamokuCounter As Integer = 0 To temp.C_ZaiShisanhyoHakushiMeisai.Count - 1

                                    With shisanhyoHakuMeiRow
                                        .ZengetsuZandaka = .ZengetsuZandaka + temp.C_ZaiShisanhyoHakushiMeisai(kamokuCounter).ZengetsuZandaka
                                        .TogetsuZandaka = .TogetsuZandaka + temp.C_ZaiShisanhyoHakushiMeisai(kamokuCounter).TogetsuZandaka
                                        .KarikataHasseiGaku = .KarikataHasseiGaku + temp.C_ZaiShisanhyoHakushiMeisai(kamokuCounter).KarikataHasseiGaku
                                        .KashikataHasseiGaku = .KashikataHasseiGaku + temp.C_ZaiShisanhyoHakushiMeisai(kamokuCounter).KashikataHasseiGaku
                                    End With

                                Next
                                '構成比    
                                If shisanhyoInputData.ChohyoKbn = 0 Then
                                    ' ChohyoKbn 0 divides TogetsuZandaka and ChohyoKbn 1 divides
                                    ' ZengetsuZandaka. The denominator follows
                                    ' chouhyoOrderSisanSonieki.HyoKbn, not this row's HyoKbn. A
                                    ' balance of 2,500 over 10,000 gives 25 before RoundDown; any
                                    ' other ChohyoKbn, or a HyoKbn outside 1 to 5, skips the
                                    ' assignment.
                                    If chouhyoOrderSisanSonieki.HyoKbn = 1 OrElse chouhyoOrderSisanSonieki.HyoKbn = 2 Then
                                        If 0 <> koseihiDemoninatorShiSan Then
                                            shisanhyoHakuMeiRow.Koseihi = Math.RoundDown(shisanhyoHakuMeiRow.TogetsuZandaka / koseihiDemoninatorShiSan * 100, 2)
                                        Else
                                            shisanhyoHakuMeiRow.Koseihi = 0
                                        End If
                                    ElseIf chouhyoOrderSisanSonieki.HyoKbn = 3 OrElse chouhyoOrderSisanSonieki.HyoKbn = 4 OrElse chouhyoOrderSisanSonieki.HyoKbn = 5 Then
                                        If 0 <> koseihiDemoninatorJunUriage Then
                                            shisanhyoHakuMeiRow.Koseihi = Math.RoundDown(shisanhyoHakuMeiRow.TogetsuZandaka / koseihiDemoninatorJunUriage * 100, 2)
                                        Else
                                            shisanhyoHakuMeiRow.Koseihi = 0
                                        End If

                                    End If
                                ElseIf shisanhyoInputData.ChohyoKbn = 1 Then
                                    '前月構成比
                                    If chouhyoOrderSisanSonieki.HyoKbn = 1 OrElse chouhyoOrderSisanSonieki.HyoKbn = 2 Then
                                        If 0 <> koseihiDemoninatorShiSan Then
                                            shisanhyoHakuMeiRow.Koseihi = Math.RoundDown(shisanhyoHakuMeiRow.ZengetsuZandaka / koseihiDemoninatorShiSan * 100, 2)
                                        Else
                                            shisanhyoHakuMeiRow.Koseihi = 0
                                        End If
                                    ElseIf chouhyoOrderSisanSonieki.HyoKbn = 3 OrElse chouhyoOrderSisanSonieki.HyoKbn = 4 OrElse chouhyoOrderSisanSonieki.HyoKbn = 5 Then
                                        If 0 <> koseihiDemoninatorJunUriage Then
                                            shisanhyoHakuMeiRow.Koseihi = Math.RoundDown(shisanhyoHakuMeiRow.ZengetsuZandaka / koseihiDemoninatorJunUriage * 100, 2)
                                        Else
                                            shisanhyoHakuMeiRow.Koseihi = 0
                                        End If

                                    End If
                                End If
                            ElseIf outputStyleRow.ShisanhyoPaperKbn.Equals("2") AndAlso chohyoOrderExRowC.HyoKbn = 4 _
                                AndAlso chohyoOrderExRowC.InyoKamokuNaibuID = gokeiKamokuIDTokubetsuRieki Then
                                ' Mirror of the ZeibikimaeTokiRieki case for HyoKbn 4 and
                                ' gokeiKamokuIDTokubetsuRieki. Here the flag is set before
                                ' MakeMeisaiData, with the same effect on the next produced row.
                                tokubetsuRiekiFlg = True
                                shisanhyoHakuMeiRow = MakeMeisaiData(targetTsukisu, koseihiDemoninatorShiSan, koseihiDemoninatorJunUriage, shisanhyoHakuMeiRow)
                            ElseIf tokubetsuRiekiFlg = True Then
                                ' Same field copying as the summed branch above, but the sums come
                                ' from gokeiKamokuIDListSon and YosoSonnekiChoseiShunyu.
                                tokubetsuRiekiFlg = False
                                shisanhyoHakuMeiRow.HyoKbn = chohyoOrderExRowC.HyoKbn
                                shisanhyoHakuMeiRow.GyoRenban = chohyoOrderExRowC.GyoRenban
                                shisanhyoHakuMeiRow.GyoKbn = chohyoOrderExRowC.GyoKbn
                                ' Same parse rule as above: KasenKbn must be numeric, and
                                ' AmikakeKbn copies it.
                                shisanhyoHakuMeiRow.KasenKbn = Integer.Parse(chohyoOrderExRowC.KasenKbn)
                                shisanhyoHakuMeiRow.AmikakeKbn = shisanhyoHakuMeiRow.KasenKbn
                                shisanhyoHakuMeiRow.UchiwakeNumber = chohyoOrderExRowC.UchiwakeNumber
                                shisanhyoHakuMeiRow.UchiwakeHyodai = chohyoOrderExRowC.UchiwakeHyodai


                                If chohyoOrderExRowC.OutputKbn = "" Then
                                    shisanhyoHakuMeiRow.OutputKbn = 0
                                Else
                                    shisanhyoHakuMeiRow.OutputKbn = Integer.Parse(chohyoOrderExRowC.OutputKbn)
                                End If
                                '貸借対照表の場合は付随の順序列を取得
                                If chohyoOrderExRowC.HyoKbn = 2 Then
                                    Dim fusaiOutputRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow()
                                    Dim fusaiMaxGyoRenban As Integer
                                    fusaiOutputRow = chohyoOrderExData.V_ZaiChohyoOrderEx.Select("InyoKamokuNaibuID = " & fusaiKamokuNaibuID)
                                    fusaiMaxGyoRenban = fusaiOutputRow(0).GyoRenban
                                    '項目の行連番が付随の最終行連番以下であれば付随期首である
                                    If chohyoOrderExRowC.GyoRenban <= fusaiMaxGyoRenban Then
                                        shisanhyoHakuMeiRow.FusaiJunshisanKbn = 1
                                    Else
                                        '最終行連番より登録行が大きいなら付随期末
                                        shisanhyoHakuMeiRow.FusaiJunshisanKbn = 2
                                    End If
                                Else
                                    shisanhyoHakuMeiRow.FusaiJunshisanKbn = 0
                                End If

                                '●名称の括弧区分が『０：なし』の場合、項目名称は変更なし
                                '●名称の括弧区分が『１：【　】』の場合、項目名称の前に【を、後に】を表示
                                '●名称の括弧区分が『２：［　］』の場合、項目名称の前に［を、後に］を表示
                                '●名称の括弧区分が『３：（　）』の場合、項目名称の前に（を、後に）を表示
                                If chohyoOrderExRowC.NameKakkoKbn.Equals("0") Then
                                    shisanhyoHakuMeiRow.MeishoKakkoHidari = ""
                                    shisanhyoHakuMeiRow.MeishoKakkoMigi = ""
                                ElseIf chohyoOrderExRowC.NameKakkoKbn.Equals("1") Then
                                    shisanhyoHakuMeiRow.MeishoKakkoHidari = "【"
                                    shisanhyoHakuMeiRow.MeishoKakkoMigi = "】"
                                ElseIf chohyoOrderExRowC.NameKakkoKbn.Equals("2") Then
                                    shisanhyoHakuMeiRow.MeishoKakkoHidari = "〔"
                                    shisanhyoHakuMeiRow.MeishoKakkoMigi = "〕"
                                ElseIf chohyoOrderExRowC.NameKakkoKbn.Equals("3") Then
                                    shisanhyoHakuMeiRow.MeishoKakkoHidari = "（"
                                    shisanhyoHakuMeiRow.MeishoKakkoMigi = "）"
                                End If

                                '名称区分を見て項目名の取得先を判定
                                '●名称区分が「０：集計科目名」の場合、集計科目名をそのまま用いる
                                '●名称区分が「１：指定表示名」の場合、残高が「０」または「正数」の場合には指定表示名「＋」を、
                                '残高が「負数」の場合には指定表示名「－」をそのまま用いる
                                Dim gokeiKamokuChohyoMeishoSonieki As String
                                If chohyoOrderExRowC.NameKbn.Equals("0") Then
                                    gokeiKamokuChohyoMeishoSonieki = chohyoOrderExRowC.GokeiHyojiName
                                ElseIf chohyoOrderExRowC.NameKbn.Equals("1") Then
                                    If 0 <= shisanhyoHakuMeiRow.TogetsuZandaka Then
                                        gokeiKamokuChohyoMeishoSonieki = chohyoOrderExRowC.ShiteiHyojiNameP
                                    Else
                                        gokeiKamokuChohyoMeishoSonieki = chohyoOrderExRowC.ShiteiHyojiNameM
                                    End If
                                End If
                                '科目名の半角スペース、全角スペースを削除
                                shisanhyoHakuMeiRow.KamokuName = Replace(Replace(gokeiKamokuChohyoMeishoSonieki, " ", ""), "　", "")
                                '経常損益数値指定科目が標示指定の場合

                                Dim chouhyoOrderSisanSonieki As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
                                ' Scratch dataset for the three entries of gokeiKamokuIDListSon.
                                ' As above, its rows are only summed, never output.
                                Dim temp As New CZaiShisanhyoHakushiMeisaiData()
                                For kamokuCounter As Integer = 0 To gokeiKamokuIDListSon.Count - 1


                                    Dim chouhyoOrderSonieki As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow()
                                    chouhyoOrderSonieki = chohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format(" InyoKamokuNaibuID = {0}", NullReplace.NInt(gokeiKamokuIDListSon(kamokuCounter))))
                                    If 0 < chouhyoOrderSonieki.Length Then
                                        ' The last match decides which denominator this row's
                                        ' Koseihi uses.
                                        chouhyoOrderSisanSonieki = chouhyoOrderSonieki(0)
                                        Dim gokeiKamokuGenpoRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
                                        gokeiKamokuGenpoRow = gokeiKamokuZanData.C_ZaiGokeiKamokuZandaka.Select(String.Format("GokeiNaibuID = {0}", NullReplace.NInt(gokeiKamokuIDListSon(kamokuCounter))))
                                        If 0 < gokeiKamokuGenpoRow.Length Then
                                            Dim shisanhyoHakuMeiSonieki As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow
                                            shisanhyoHakuMeiSonieki = temp.C_ZaiShisanhyoHakushiMeisai.NewC_ZaiShisanhyoHakushiMeisaiRow()
                                            ' Built with the same month and denominators as the
                                            ' other summed branch.
                                            shisanhyoHakuMeiSonieki = MakeMeisaiDataGokei(targetTsukisu, koseihiDemoninatorShiSan, koseihiDemoninatorJunUriage, shisanhyoHakuMeiSonieki, chouhyoOrderSisanSonieki, gokeiKamokuGenpoRow)
                                            temp.C_ZaiShisanhyoHakushiMeisai.AddC_ZaiShisanhyoHakushiMeisaiRow(shisanhyoHakuMeiSonieki)
                                        End If
                                    End If
                                Next

                                '経常損益数値指定科目が標示指定の場合
                                AddKamokuMeisaiByYosoShikibetsuID(userContext, YosoSonnekiChoseiShunyu, temp, targetTsukisu, koseihiDemoninatorShiSan, koseihiDemoninatorJunUriage)
                                ' Adds the four amounts of every temp row, including any added for
                                ' YosoSonnekiChoseiShunyu, onto this row.
                                For kamokuCounter As Integer = 0 To temp.C_ZaiShisanhyoHakushiMeisai.Count - 1

                                    With shisanhyoHakuMeiRow
                                        .ZengetsuZandaka = .ZengetsuZandaka + temp.C_ZaiShisanhyoHakushiMeisai(kamokuCounter).ZengetsuZandaka
                                        .TogetsuZandaka = .TogetsuZandaka + temp.C_ZaiShisanhyoHakushiMeisai(kamokuCounter).TogetsuZandaka
                                        .KarikataHasseiGaku = .KarikataHasseiGaku + temp.C_ZaiShisanhyoHakushiMeisai(kamokuCounter).KarikataHasseiGaku
                                        .KashikataHasseiGaku = .KashikataHasseiGaku + temp.C_ZaiShisanhyoHakushiMeisai(kamokuCounter).KashikataHasseiGaku
                                    End With

                                Next

                                '構成比    
                                If shisanhyoInputData.ChohyoKbn = 0 Then
                                    ' Same ratio rule as the other summed branch: HyoKbn 1 or 2 of
                                    ' the last matched aggregate uses koseihiDemoninatorShiSan,
                                    ' and 3 to 5 uses koseihiDemoninatorJunUriage.
                                    If chouhyoOrderSisanSonieki.HyoKbn = 1 OrElse chouhyoOrderSisanSonieki.HyoKbn = 2 Then
                                        If 0 <> koseihiDemoninatorShiSan Then
                                            shisanhyoHakuMeiRow.Koseihi = Math.RoundDown(shisanhyoHakuMeiRow.TogetsuZandaka / koseihiDemoninatorShiSan * 100, 2)
                                        Else
                                            shisanhyoHakuMeiRow.Koseihi = 0
                                        End If
                                    ElseIf chouhyoOrderSisanSonieki.HyoKbn = 3 OrElse chouhyoOrderSisanSonieki.HyoKbn = 4 OrElse chouhyoOrderSisanSonieki.HyoKbn = 5 Then
                                        If 0 <> koseihiDemoninatorJunUriage Then
                                            shisanhyoHakuMeiRow.Koseihi = Math.RoundDown(shisanhyoHakuMeiRow.TogetsuZandaka / koseihiDemoninatorJunUriage * 100, 2)
                                        Else
                                            shisanhyoHakuMeiRow.Koseihi = 0
                                        End If

                                    End If
                                ElseIf shisanhyoInputData.ChohyoKbn = 1 Then
                                    '前月構成比
                                    If chouhyoOrderSisanSonieki.HyoKbn = 1 OrElse chouhyoOrderSisanSonieki.HyoKbn = 2 Then
                                        If 0 <> koseihiDemoninatorShiSan Then
                                            shisanhyoHakuMeiRow.Koseihi = Math.RoundDown(shisanhyoHakuMeiRow.ZengetsuZandaka / koseihiDemoninatorShiSan * 100, 2)
                                        Else
                                            shisanhyoHakuMeiRow.Koseihi = 0
                                        End If
                                    ElseIf chouhyoOrderSisanSonieki.HyoKbn = 3 OrElse chouhyoOrderSisanSonieki.HyoKbn = 4 OrElse chouhyoOrderSisanSonieki.HyoKbn = 5 Then
                                        If 0 <> koseihiDemoninatorJunUriage Then
                                            shisanhyoHakuMeiRow.Koseihi = Math.RoundDown(shisanhyoHakuMeiRow.ZengetsuZandaka / koseihiDemoninatorJunUriage * 100, 2)
                                        Else
                                            shisanhyoHakuMeiRow.Koseihi = 0
                                        End If

                                    End If
                                End If
                            Else
                                ' Ordinary lines are built here. This includes the
                                ' ZeibikimaeTokiRieki and TokubetsuRieki lines when the paper
                                ' style is not "2", since no flag is then armed.
                                shisanhyoHakuMeiRow = MakeMeisaiData(targetTsukisu, koseihiDemoninatorShiSan, koseihiDemoninatorJunUriage, shisanhyoHakuMeiRow)

                            End If

                            ' Applied to every detail row, whichever branch built it, before the
                            ' zero test and unit scaling.
                            shisanhyoHakuMeiRow = MakeKurikoshiRiekiJoyokin(targetTsukisu, shisanhyoHakuMeiRow)

                            ' Reset so the flag now records whether this row is actually added.
                            hasseiFlg = False
                            '試算表出力スタイル出力残高なし勘定科目区分の判定処理
                            If outputStyleRow.ShisanhyoZandakaNashiKamokuKbn = False Then
                                '持越利益剰余金と当期総利益金額の場合、ゼロでも必ず印字する
                                If shisanhyoHakuMeiRow.UchiwakeNumber = 1 AndAlso shisanhyoHakuMeiRow.OutputKbn = 1 _
                                    AndAlso (shisanhyoHakuMeiRow.GyoRenban = 1 OrElse shisanhyoHakuMeiRow.GyoRenban = 2) Then
                                Else
                                    ' With zero-balance output off, a row whose four amounts are
                                    ' all zero is dropped. Continue For then moves to the next
                                    ' order row, which also skips its sub-account rows and leaves
                                    ' meisaiOutputFlg unchanged. Lines with UchiwakeNumber 1,
                                    ' OutputKbn 1 and GyoRenban 1 or 2 are kept even when zero.
                                    If shisanhyoHakuMeiRow.ZengetsuZandaka = 0 AndAlso shisanhyoHakuMeiRow.KarikataHasseiGaku = 0 AndAlso shisanhyoHakuMeiRow.KashikataHasseiGaku = 0 AndAlso shisanhyoHakuMeiRow.TogetsuZandaka = 0 Then
                                        'すべての残高がゼロならゼロ行出力をしない
                                        hasseiFlg = False
                                        Continue For
                                    End If
                                End If
                                ' KingakuTanni 1 shows amounts in thousands, so 1,234,000 becomes
                                ' 1,234. Scaling comes after the zero test, so a row is judged on
                                ' its unscaled amounts.
                                If shisanhyoInputData.KingakuTanni = 1 Then
                                    '単位区分：千円の場合
                                    shisanhyoHakuMeiRow.ZengetsuZandaka = Math.RoundDown(shisanhyoHakuMeiRow.ZengetsuZandaka / 1000, 0)
                                    shisanhyoHakuMeiRow.KarikataHasseiGaku = Math.RoundDown(shisanhyoHakuMeiRow.KarikataHasseiGaku / 1000, 0)
                                    shisanhyoHakuMeiRow.KashikataHasseiGaku = Math.RoundDown(shisanhyoHakuMeiRow.KashikataHasseiGaku / 1000, 0)
                                    shisanhyoHakuMeiRow.TogetsuZandaka = Math.RoundDown(shisanhyoHakuMeiRow.TogetsuZandaka / 1000, 0)
                                End If
                                ' Added to month i's detail table, where its sub-account rows
                                ' follow immediately.
                                shisanhyoHakuMeiDS(i).C_ZaiShisanhyoHakushiMeisai.AddC_ZaiShisanhyoHakushiMeisaiRow(shisanhyoHakuMeiRow)
                                hasseiFlg = True
                            Else
                                ' With zero-balance output on, every built row is added after the
                                ' same thousands scaling.
                                If shisanhyoInputData.KingakuTanni = 1 Then
                                    '単位区分：千円の場合
                                    shisanhyoHakuMeiRow.ZengetsuZandaka = Math.RoundDown(shisanhyoHakuMeiRow.ZengetsuZandaka / 1000, 0)
                                    shisanhyoHakuMeiRow.KarikataHasseiGaku = Math.RoundDown(shisanhyoHakuMeiRow.KarikataHasseiGaku / 1000, 0)
                                    shisanhyoHakuMeiRow.KashikataHasseiGaku = Math.RoundDown(shisanhyoHakuMeiRow.KashikataHasseiGaku / 1000, 0)
                                    shisanhyoHakuMeiRow.TogetsuZandaka = Math.RoundDown(shisanhyoHakuMeiRow.TogetsuZandaka / 1000, 0)
                                End If
                                shisanhyoHakuMeiDS(i).C_ZaiShisanhyoHakushiMeisai.AddC_ZaiShisanhyoHakushiMeisaiRow(shisanhyoHakuMeiRow)
                                hasseiFlg = True
                            End If


                            ' Any added row in any month makes the whole result report output.
                            If hasseiFlg = True And meisaiOutputFlg = False Then
                                meisaiOutputFlg = True
                            End If

                            '補助科目表示スタイル(出力する)
                            If hasseiFlg = True AndAlso outputStyleRow.ShisanhyoHojoMeisaiKbn = True AndAlso _
                            shisanhyoHakuMeiRow.InyoKamokuNaibuID <> 0 Then

                                '補助科目残高なし科目に表示スタイルを適用
                                Dim kamokuZanDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
                                ' The block-local array declared here shadows the class-level
                                ' kamokuZanDataRow, so the field keeps what was set for the order
                                ' row. It selects the account's sub-account balance rows in
                                ' HojoCode order, which becomes their output order.
                                kamokuZanDataRow = kamokuZanData.C_ZaiKamokuZandaka.Select(String.Format("KamokuNaibuID = {0} AND (HojoNaibuID IS NOT NULL)", shisanhyoHakuMeiRow.InyoKamokuNaibuID), "HojoCode ASC")
                                If kamokuZanDataRow IsNot Nothing Then
                                    If 0 < kamokuZanDataRow.Length Then
                                        For kamokuCount1 As Integer = 0 To kamokuZanDataRow.Length - 1
                                            shimeiRowMei = shisanhyoHakuMeiDS(i).C_ZaiShisanhyoHakushiMeisai.NewC_ZaiShisanhyoHakushiMeisaiRow
                                            ' MakeMeisaiHojoData fills each sub-account row for
                                            ' targetTsukisu from its balance row and the parent
                                            ' detail row.
                                            shimeiRowMei = MakeMeisaiHojoData(targetTsukisu, kamokuZanDataRow(kamokuCount1), shimeiRowMei, shisanhyoHakuMeiRow)
                                            ' Same zero rule as the parent. With zero-balance
                                            ' output off, an all-zero sub-account row is marked
                                            ' not shown; with it on, every row is marked shown.
                                            If outputStyleRow.ShisanhyoZandakaNashiKamokuKbn = False Then
                                                If shimeiRowMei.ZengetsuZandaka = 0 AndAlso shimeiRowMei.KarikataHasseiGaku = 0 AndAlso shimeiRowMei.KashikataHasseiGaku = 0 AndAlso shimeiRowMei.TogetsuZandaka = 0 Then
                                                    hasseiFlg = False
                                                Else
                                                    hasseiFlg = True
                                                End If
                                            Else
                                                hasseiFlg = True
                                            End If
                                            '科目コードが'ZZZZZの場合、金額がゼロの時のみ行出力しない
                                            If hasseiFlg = True AndAlso shimeiRowMei.KamokuCode = "ZZZZZ" Then
                                                If shimeiRowMei.ZengetsuZandaka = 0 AndAlso shimeiRowMei.KarikataHasseiGaku = 0 AndAlso shimeiRowMei.KashikataHasseiGaku = 0 AndAlso shimeiRowMei.TogetsuZandaka = 0 Then
                                                    hasseiFlg = False
                                                End If
                                            End If
                                            Dim bNameSokei As Boolean = True
                                            '補助科目をコードゼロ場合,補助科目区分=1(表示する)の場合、金額ゼロ描写なし
                                            If kamokuZanDataRow(kamokuCount1).HojoNaibuID = 0 AndAlso chohyoOrderExRowC.KamokuSpaceHojoShiyoKbn = False AndAlso shimeiRowMei.ZengetsuZandaka = 0 AndAlso shimeiRowMei.KarikataHasseiGaku = 0 AndAlso shimeiRowMei.KashikataHasseiGaku = 0 AndAlso shimeiRowMei.TogetsuZandaka = 0 Then
                                                bNameSokei = False
                                                hasseiFlg = False
                                            End If
                                            '補助科目残高なし科目条件（＊所定の補助科目残高なし科目‘を適用する = 1）
                                            If hasseiFlg = True OrElse (outputStyleRow.ShisanhyoZandakaNashiHojoKbn = True AndAlso bNameSokei <> False) Then
                                                ' Reached when the row is still marked shown, or
                                                ' when ShisanhyoZandakaNashiHojoKbn is True and the
                                                ' HojoNaibuID 0 rule did not apply. That style thus
                                                ' restores all-zero rows the earlier zero rules
                                                ' dropped, "ZZZZZ" rows included, and scales them
                                                ' like any other.
                                                If shisanhyoInputData.KingakuTanni = 1 Then
                                                    '単位区分：千円の場合
                                                    shimeiRowMei.ZengetsuZandaka = Math.RoundDown(shimeiRowMei.ZengetsuZandaka / 1000, 0)
                                                    shimeiRowMei.KarikataHasseiGaku = Math.RoundDown(shimeiRowMei.KarikataHasseiGaku / 1000, 0)
                                                    shimeiRowMei.KashikataHasseiGaku = Math.RoundDown(shimeiRowMei.KashikataHasseiGaku / 1000, 0)
                                                    shimeiRowMei.TogetsuZandaka = Math.RoundDown(shimeiRowMei.TogetsuZandaka / 1000, 0)
                                                End If
                                                ' Unlike parent rows, sub-account rows never set
                                                ' meisaiOutputFlg.
                                                shisanhyoHakuMeiDS(i).C_ZaiShisanhyoHakushiMeisai.AddC_ZaiShisanhyoHakushiMeisaiRow(shimeiRowMei)
                                            End If
                                        Next
                                    End If
                                End If
                            End If
                        End If
                    Next

                Next
                ' Runs once per month until a month returns BalanceErrorKbn 1. A fresh dataset is
                ' made each time, so only the latest check is kept.
                If totalBalanceErrorKbn <> 1 Then
                    'BS,PLチェック
                    balanceCheckRowDataset = New CZaiBalanceCheckData
                    balanceCheckRow = balanceCheckRowDataset.C_ZaiBalanceCheck.NewC_ZaiBalanceCheckRow()
                    ' MakebalanceCheck fills the row for targetTsukisu, and its BalanceErrorKbn is
                    ' read back from row 0 of the new table.
                    balanceCheckRow = MakebalanceCheck(balanceCheckRow, targetTsukisu)
                    balanceCheckRowDataset.C_ZaiBalanceCheck.AddC_ZaiBalanceCheckRow(balanceCheckRow)
                    totalBalanceErrorKbn = balanceCheckRowDataset.C_ZaiBalanceCheck(0).BalanceErrorKbn
                End If

                ' Also latches at 1. The check runs only when ShisanhyoFukugokanjoKbn is False;
                ' otherwise this month's code is 0.
                If totalFukugoErrorKbn <> 1 Then
                    '試算表出力スタイル複合勘定　複合勘定の場合に残高をチェックする
                    If outputStyleRow.ShisanhyoFukugokanjoKbn = False Then
                        ' Finds the balance rows of kanjoKamokuFukugoKanjo.
                        ' kanjoKamokuShokuchiKanjo is looked up only when set; otherwise
                        ' kanjoKamokuSisanShokuchiKanjo keeps whatever it held before.
                        kanjoKamokuSisanFukugoKanjo = GetKamokuZanDataRow(kanjoKamokuFukugoKanjo, kamokuZanData)
                        If kanjoKamokuShokuchiKanjo Is Nothing Then
                        Else
                            kanjoKamokuSisanShokuchiKanjo = GetKamokuZanDataRow(kanjoKamokuShokuchiKanjo, kamokuZanData)
                        End If
                        If (kanjoKamokuSisanFukugoKanjo IsNot Nothing AndAlso 0 < kanjoKamokuSisanFukugoKanjo.Length) _
                            OrElse (kanjoKamokuSisanShokuchiKanjo IsNot Nothing AndAlso 0 < kanjoKamokuSisanShokuchiKanjo.Length) Then
                            ' GetKingakuFromKamoku reads Zandaka from targetTsukisu to TsukisuTo
                            ' on the first found row, and a nonzero amount sets error 1. The
                            ' second account is checked only when the first is missing or zero;
                            ' both missing or both zero give 0.
                            If kanjoKamokuSisanFukugoKanjo IsNot Nothing AndAlso 0 < kanjoKamokuSisanFukugoKanjo.Length AndAlso 0 <> GetKingakuFromKamoku(targetTsukisu, shisanhyoInputData.TsukisuTo, "Zandaka", kanjoKamokuSisanFukugoKanjo(0)) Then
                                totalFukugoErrorKbn = 1
                            ElseIf kanjoKamokuSisanShokuchiKanjo IsNot Nothing AndAlso 0 < kanjoKamokuSisanShokuchiKanjo.Length AndAlso 0 <> GetKingakuFromKamoku(targetTsukisu, shisanhyoInputData.TsukisuTo, "Zandaka", kanjoKamokuSisanShokuchiKanjo(0)) Then
                                totalFukugoErrorKbn = 1
                            Else
                                totalFukugoErrorKbn = 0
                            End If
                        Else
                            totalFukugoErrorKbn = 0
                        End If
                    Else
                        '試算表出力スタイル複合勘定<>1の場合
                        totalFukugoErrorKbn = 0
                    End If

                End If

            Next

            ' Checked after all months. With no detail row added anywhere, the result reports no
            ' output and carries no datasets.
            If meisaiOutputFlg = False Then
                ShisanhyoHakushiOutputResultDS.OutputDataFlg = False
            Else
                ShisanhyoHakushiOutputResultDS.OutputDataFlg = True
                ' The report number and output flags used to build the rows travel with the
                ' result.
                ShisanhyoHakushiOutputResultDS.ChohyoNumber = chohyoNumber
                ShisanhyoHakushiOutputResultDS.OutputTaiKbn = shisanhyoInputData.TaishakuOutputKbn
                ShisanhyoHakushiOutputResultDS.OutputSonKbn = shisanhyoInputData.SonnekiOutputKbn
                ShisanhyoHakushiOutputResultDS.OutputUchiKbn = shisanhyoInputData.UchiwakeOutputKbn
                ' The per-month arrays are handed over as built, one element per month, even when
                ' a month got no detail rows.
                ShisanhyoHakushiOutputResultDS.ShisanhyoHakushiHeaderDs = shisanhyoHakuHedDS
                ShisanhyoHakushiOutputResultDS.ShisanhyoHakushiMeisaiDs = shisanhyoHakuMeiDS
                ' The balance check kept by the month loop: the first failing month's, or else the
                ' last month's.
                ShisanhyoHakushiOutputResultDS.BalanceCheckDs = balanceCheckRowDataset
                ShisanhyoHakushiOutputResultDS.FukugoErrorKbn = totalFukugoErrorKbn
                ' fusenKbn is class-level and not assigned in this method.
                ShisanhyoHakushiOutputResultDS.FusenshiKbn = fusenKbn
            End If

            Return ShisanhyoHakushiOutputResultDS

        Finally

            ' Cleared on every exit path, so nothing in these fields outlives the call, and each
            ' call must have them set again before the loop reads them.
            chohyoOrderExData = Nothing
            chohyoOrderExRow = Nothing
            kamokuZanData = Nothing
            kamokuZanDataRow = Nothing
            gokeiKamokuZanData = Nothing
            gokeiKamokuZanDataRow = Nothing
            basicInfoData = Nothing

        End Try

    End Function
#End Region

End Class
