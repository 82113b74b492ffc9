' Builds the result data for a departmental profit-and-loss report. First it groups the selected
' departments, either as each parent with its child departments or as one flat list, depending on
' BumonKbn and OyaBumonLevel. It then flattens all their internal IDs into one distinct array and
' uses that array to fetch department balances or budgets, headcounts and the account totals the
' helpers need. BumonKamokuYosanMeisai runs twice, once to set the instance's m_bumonInfoList
' layout and once for the real detail sets. Those sets are copied, pruned of zero rows, scaled to
' the chosen unit and given their KasenKbn markers. BumonKamokuYosanHeader then builds the
' profit-and-loss headers and the manufacturing-cost headers, and the second set is merged into
' the first. The method returns early through MakeErrorResultData when no departments match or
' when no report order rows exist.
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Ms.BusinessLogic

Partial Public Class ZaiBmSonnekiOutputCreateLogic
    Inherits BusinessLogicBase

#Region "変数定義"
#End Region

#Region "CreateReportData  帳票データ取得"

    ''' <summary>
    ''' 帳票データ取得
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="bmSonnekiInputData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function CreateReportData(ByVal userContext As UserContextData, _
                                     ByVal bmSonnekiInputData As ZaiBmSonnekiInputData) As ZaiBmSonnekiOutputResultData

        ' kessan is not declared locally, so it is kept on the instance: empty when KessanShiwake
        ' is 1 and "KessanNashi" for any other value.
        If bmSonnekiInputData.KessanShiwake = 1 Then
            kessan = ""
        Else
            kessan = "KessanNashi"
        End If

        Dim basicInfoData As ZaiBasicInfoData
        Dim BumonGokeiKamokuYosanData As CZaiBumonGokeiKamokuYosanData

        '部門小計除く合計残高データ
        Dim BumonGokeiZandakaData As CZaiBumonGokeiZandakaData

        '合計部門の残高を取得
        Dim bumonInfoList As ArrayList
        ' Created only in the branches that walk parent departments for children, and created
        ' again further down before the headcount lookup.
        Dim fw2BumonLogic As ZaiFw2BumonLogic 'Fw2BumonLogic
        Dim matomeBumonArray() As Integer '部門内部コード
        ' Holds one ArrayList per group; each inner list holds department rows, with the parent
        ' first and its children after it, in the order the report lays them out.
        Dim bumonInfoData As ArrayList '部門ごとの部門内部コード格納
        Dim ninzuMensekiData As ZaiBumonNinzuMensekiData '部門人数面積データ


        Dim headerData As CZaiBumonSonnekiOutputHeaderData
        Dim sonnekiOutputHeaderData() As CZaiBumonSonnekiOutputHeaderData
        Dim seizoHeaderData() As CZaiBumonSonnekiOutputHeaderData
        Dim bumonKamokuMeisai() As CZaiBumonSonnekiOutputMeisaiData
        Dim sonnekiOutputMeisaiData() As CZaiBumonSonnekiOutputMeisaiData
        Dim chohyoOrderExData As VZaiChohyoOrderExData
        ' One data-access object serves all three department queries below; only one of them runs,
        ' chosen by BumonKbn and OyaBumonLevel.
        Dim dacBumon As New CmmFw2ZaiKomonsakiBumonInfoDac
        Dim cmmZaiKomonsakiBumonInfoData As CmmZaiKomonsakiBumonInfoData '回付部門内部コード取得のため追加

        Dim junUriageGokeiKamokuDs As ZaiGokeiKamokuData
        '説明文用売上高合計科目取得（卓連・一般）
        Dim uriageGokeiKamokuData As ZaiFwGokeiKamokuLogic

        '説明文用範囲共通費科目取得
        Dim rangeKyotsuhiKamokuData As ZaiGokeiKamokuData
        Dim rangeKyotsuhiKamokuInternalIDList As New ArrayList

        '説明文用スタイル取得
        Dim naibuIDcondition As StringBuilder
        '決算時事業年度(根っこbug-15630対応)
        Dim jigyoNendoData() As ZaiFw6JigyoNendoData

        '基本情報のデータ取得ロジック 財務システム管理業種
        Dim zaiBasicInfoLogic As ZaiFwBasicInfoLogic 'ZaiFwBasicInfoLogic
        Dim gyoushuKbn As String

        ' Created before any lookup so that every early exit can hand the same instance to
        ' MakeErrorResultData.
        Dim sonnekiOutputResultData As New ZaiBmSonnekiOutputResultData

        '出力書式データテーブルの取得
        Dim outputStyleDac As ZaiOutputStyleDac
        Dim outputStyleData As ZaiOutputStyleData


        bumonInfoData = New ArrayList
        ' Counts every department row placed into a group. For example, a parent with children A,
        ' B and the parent itself returned by GetChildBumon adds 1 + 2 = 3.
        Dim SheetCount As Integer = 0

        '内訳仕訳の場合－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－
        If bmSonnekiInputData.BumonKbn = 1 Then

            ' BumonKbn 1 takes every department whose code lies between FromBumonCode and
            ' ToBumonCode, with no level filter, and treats each one as a parent of its own group.
            cmmZaiKomonsakiBumonInfoData = DirectCast(dacBumon.SelectInfoFw2KyotsuhiBumonAndBumonCode( _
                                                  userContext.JimushoID, _
                                                  userContext.Komonsaki.NaibuID, _
                                                  bmSonnekiInputData.FromBumonCode, _
                                                  bmSonnekiInputData.ToBumonCode, _
                                                  Nothing, _
                                                  Nothing, _
                                                  0 _
                                                    ), _
                                CmmZaiKomonsakiBumonInfoData)

            ' An empty range ends the report at once with an error result, before any balance or
            ' budget lookup runs.
            If cmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfo.Count = 0 Then
                sonnekiOutputResultData = MakeErrorResultData(sonnekiOutputResultData)
                Return sonnekiOutputResultData
            End If

            fw2BumonLogic = New ZaiFw2BumonLogic

            For i As Integer = 0 To cmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfo.Count - 1

                bumonInfoList = New ArrayList
                Dim oyaBumonRow As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow = cmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfo(i)

                bumonInfoList.Add(oyaBumonRow)
                SheetCount = SheetCount + 1

                ' Children are requested at KoBumonLevel, passed as a string, under the current
                ' parent's internal ID.
                Dim koBumonData As CmmZaiKomonsakiBumonInfoData = fw2BumonLogic.GetChildBumon(userContext _
                                                      , oyaBumonRow.BumonNaibuID _
                                                      , CStr(bmSonnekiInputData.KoBumonLevel) _
                                                    )
                ' Sorting by BumonCode fixes the left-to-right order of the child columns within
                ' the group.
                Dim koBumonRows() As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow = DirectCast(koBumonData.M_CmmZaiKomonsakiBumonInfo.Select("", "BumonCode ASC"), CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow())

                For ii As Integer = 0 To koBumonRows.Length - 1
                    ' GetChildBumon can return the parent row itself, so it is skipped here;
                    ' otherwise the parent would appear twice in the group and be counted twice.
                    If koBumonRows(ii).BumonNaibuID <> oyaBumonRow.BumonNaibuID Then
                        bumonInfoList.Add(koBumonRows(ii))
                        SheetCount = SheetCount + 1
                    End If
                Next

                bumonInfoData.Add(bumonInfoList)
            Next

        ElseIf bmSonnekiInputData.BumonKbn = 2 AndAlso bmSonnekiInputData.OyaBumonLevel <> 9 Then
            ' Same grouping as BumonKbn 1, but the parents in the code range are also limited to
            ' OyaBumonLevel. Level 9 is handled separately below.
            cmmZaiKomonsakiBumonInfoData = DirectCast(dacBumon.SelectInfoFw2KyotsuhiBumonAndBumonLevelAndBumonCode( _
                                          userContext.JimushoID, _
                                          userContext.Komonsaki.NaibuID, _
                                          CStr(bmSonnekiInputData.OyaBumonLevel), _
                                          bmSonnekiInputData.FromBumonCode, _
                                          bmSonnekiInputData.ToBumonCode, _
                                          Nothing, _
                                          Nothing, _
                                          0 _
                                          ), _
                            CmmZaiKomonsakiBumonInfoData)

            If cmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfo.Count = 0 Then
                sonnekiOutputResultData = MakeErrorResultData(sonnekiOutputResultData)
                Return sonnekiOutputResultData
            End If

            fw2BumonLogic = New ZaiFw2BumonLogic

            ' Each parent yields one group, so N parents give N inner lists in bumonInfoData.
            For i As Integer = 0 To cmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfo.Count - 1

                bumonInfoList = New ArrayList
                Dim oyaBumonRow As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow = cmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfo(i)

                bumonInfoList.Add(oyaBumonRow)
                SheetCount = SheetCount + 1

                Dim koBumonData As CmmZaiKomonsakiBumonInfoData = fw2BumonLogic.GetChildBumon(userContext _
                                                  , oyaBumonRow.BumonNaibuID _
                                                  , CStr(bmSonnekiInputData.KoBumonLevel) _
                                                )
                Dim koBumonRows() As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow = DirectCast(koBumonData.M_CmmZaiKomonsakiBumonInfo.Select("", "BumonCode ASC"), CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow())

                For ii As Integer = 0 To koBumonRows.Length - 1
                    If koBumonRows(ii).BumonNaibuID <> oyaBumonRow.BumonNaibuID Then
                        bumonInfoList.Add(koBumonRows(ii))
                        SheetCount = SheetCount + 1
                    End If
                Next

                bumonInfoData.Add(bumonInfoList)
            Next
        ElseIf bmSonnekiInputData.BumonKbn = 2 AndAlso bmSonnekiInputData.OyaBumonLevel = 9 Then

            ' With OyaBumonLevel 9 there are no parent groups: every department at KoBumonLevel
            ' goes into one single list, and the code range is not applied.
            bumonInfoList = New ArrayList

            cmmZaiKomonsakiBumonInfoData = DirectCast(dacBumon.SelectInfoFw2KyotsuhiBumonAndBumonLevel( _
                                          userContext.JimushoID, _
                                          userContext.Komonsaki.NaibuID, _
                                          CStr(bmSonnekiInputData.KoBumonLevel), _
                                          Nothing, _
                                          Nothing, _
                                          0 _
                                          ), _
                            CmmZaiKomonsakiBumonInfoData)

            If cmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfo.Count = 0 Then
                sonnekiOutputResultData = MakeErrorResultData(sonnekiOutputResultData)
                Return sonnekiOutputResultData
            End If

            For i As Integer = 0 To cmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfo.Count - 1

                bumonInfoList.Add(cmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfo(i))
                SheetCount = SheetCount + 1

            Next

            ' bumonInfoData therefore holds exactly one group in this mode. For any BumonKbn other
            ' than 1 or 2 it stays empty.
            bumonInfoData.Add(bumonInfoList)
        End If

        '合計作る用配列-----
        Dim matomeList As New ArrayList

        ' Flattens all groups into a list of distinct internal IDs, keeping first-seen order.
        ' Groups [10, 11, 12] and [20, 11] give 10, 11, 12, 20.
        For i As Integer = 0 To bumonInfoData.Count - 1
            Dim bumonInfoList2 As ArrayList = DirectCast(bumonInfoData(i), ArrayList)
            For j As Integer = 0 To bumonInfoList2.Count - 1

                Dim flg As Boolean = True

                Dim bumonInfo As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow
                bumonInfo = CType(bumonInfoList2(j), CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow)

                ' A linear scan over what has been collected so far; a department that appears in
                ' more than one group is summed only once in the totals.
                For k As Integer = 0 To matomeList.Count - 1
                    Dim bumonNaibuID As Integer = CInt(matomeList(k))
                    If bumonNaibuID = bumonInfo.BumonNaibuID Then
                        '配列に追加しない
                        flg = False
                        Exit For
                    End If
                Next

                If flg = True Then
                    matomeList.Add(bumonInfo.BumonNaibuID)
                End If
            Next
        Next

        '合計に入れる部門の配列
        ReDim matomeBumonArray(matomeList.Count - 1)
        ' When bumonInfoData is empty, ReDim with an upper bound of -1 leaves a zero-length array,
        ' and this loop does not run.
        For m As Integer = 0 To matomeList.Count - 1
            matomeBumonArray(m) = CInt(matomeList(m))
        Next

        '表示金額
        If bmSonnekiInputData.HyojiKingaku = 1 Then
            Dim fw2ZandakaLogic As New ZaiFw2ZandakaLogic
            ' HyojiKingaku 1 selects actual balances for the chosen period KiKbn, passing the
            ' settlement option as text together with HaifuGakuSette.
            BumonGokeiZandakaData = fw2ZandakaLogic.GetGokeiBumonZandakaInfo(userContext _
                                                                     , bmSonnekiInputData.KiKbn _
                                                                     , matomeBumonArray _
                                                                     , bmSonnekiInputData.KessanShiwake.ToString _
                                                                     , bmSonnekiInputData.HaifuGakuSette)
        ElseIf bmSonnekiInputData.HyojiKingaku = 2 Then
            ' HyojiKingaku 2 selects budgets instead. For any other value, both department
            ' datasets stay Nothing and are still passed on to the detail builder.
            Dim msZaiYosanLogic As New ZaiMsYosanLogic
            BumonGokeiKamokuYosanData = msZaiYosanLogic.GetGokeiBumonYosanInfo(userContext _
                                                                       , matomeBumonArray _
                                                                       , bmSonnekiInputData.KiKbn)
        End If

        '●2014/02/06 add,se #10580 重複-----
        Dim KanjoKamokuYosanData As CZaiKamokuYosanData
        Dim GokeiKamokuYosanData As CZaiGokeiKamokuYosanData
        Dim GokeiKamokuZandakaData As CZaiGokeiKamokuZandakaData
        Dim KanjoKamokuZandakaData As CZaiKamokuZandakaData
        ' Account-level and total-level balances and budgets are loaded only when OyaBumonLevel is
        ' 9, whatever BumonKbn is; otherwise all four stay Nothing.
        If bmSonnekiInputData.OyaBumonLevel = 9 Then
            Dim fw2ZandakaLogic As New ZaiFw2ZandakaLogic
            KanjoKamokuZandakaData = fw2ZandakaLogic.CreateKanjoAndHojoZandakaTable(userContext _
                                                                    , bmSonnekiInputData.KiKbn)

            GokeiKamokuZandakaData = fw2ZandakaLogic.GetGokeiKamokuZandakaInfo(userContext _
                                                                             , bmSonnekiInputData.KiKbn)

            Dim msZaiYosanLogic As New ZaiMsYosanLogic

            KanjoKamokuYosanData = msZaiYosanLogic.GetKamokuYosanInfo(userContext _
                                                    , bmSonnekiInputData.KiKbn)
            GokeiKamokuYosanData = msZaiYosanLogic.GetGokeiKamokuYosanInfo(userContext _
                                                    , bmSonnekiInputData.KiKbn)
        End If
        '●2014/02/06 add,se #10580 重複-----

        '月数取得
        Dim tsukisuCalcLogic As New ZaiFwTsukisuCalcLogic 'ZaiFwTsukisuCalcLogic
        ' Month information for KiKbn feeds both the detail builder and the header builder.
        Dim tsukisuData As CZaiTsukisuData = tsukisuCalcLogic.GetTsukiInfo(userContext _
                                                                        , bmSonnekiInputData.KiKbn)
        '事業年度取得部分追加 AddStart-----------------------------------20110702********************************
        jigyoNendoData = tsukisuCalcLogic.GetJigyoNendo(userContext)
        '事業年度取得部分追加 AddEnd-------------------------------------20110702********************************

        '出力書式データテーブルの取得
        outputStyleDac = New ZaiOutputStyleDac
        ' The output style rows are used both for the header text and as the style dataset
        ' returned with the result.
        outputStyleData = DirectCast(outputStyleDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiOutputStyleData)

        chohyoOrderExData = GetChohyoOrderExData(userContext)

        ' Without report order rows no line layout is possible, so the method returns an error
        ' result even though balances were already fetched.
        If chohyoOrderExData.V_ZaiChohyoOrderEx.Count = 0 Then
            sonnekiOutputResultData = MakeErrorResultData(sonnekiOutputResultData)
            Return sonnekiOutputResultData
        End If

        'Fw2BumonLogicクラスのインスタンス作成
        fw2BumonLogic = New ZaiFw2BumonLogic

        zaiBasicInfoLogic = New ZaiFwBasicInfoLogic
        '部門人数を取得
        ninzuMensekiData = fw2BumonLogic.GetBumonNinzuInfo(userContext, matomeBumonArray)

        basicInfoData = zaiBasicInfoLogic.GetBasicInfoData(userContext)
        ' Takes the first basic-info row, so at least one row must exist; its GyoshuKbn chooses
        ' which sales total is looked up below.
        gyoushuKbn = basicInfoData.M_ZaiBasicInfo.Item(0).GyoshuKbn


        '売上高合計科目の内部部門コードを取得
        If gyoushuKbn.Equals("2") Then
            'ColumnHeaderが売上高 add start 2011/02/07
            uriageGokeiKamokuData = New ZaiFwGokeiKamokuLogic
            ' GyoshuKbn "2" uses the "JunUriageKei" total; any other value uses "JunUriage".
            junUriageGokeiKamokuDs = uriageGokeiKamokuData.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "JunUriageKei")

        Else
            'ColumnHeaderが売上高 add start 2011/02/07
            uriageGokeiKamokuData = New ZaiFwGokeiKamokuLogic
            junUriageGokeiKamokuDs = uriageGokeiKamokuData.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "JunUriage")

        End If

        '部門人数説明文
        naibuIDcondition = New StringBuilder

        ' Builds a filter such as "GokeiNaibuID = 57" from the first total row, so a non-null
        ' dataset must hold at least one row. When the dataset is Nothing, the builder stays
        ' empty.
        If junUriageGokeiKamokuDs IsNot Nothing Then
            Dim drs() As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow = DirectCast(junUriageGokeiKamokuDs.M_ZaiGokeiKamoku.Select(), ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow())
            naibuIDcondition.Append("GokeiNaibuID = ")
            naibuIDcondition.Append(drs(0).GokeiNaibuID.ToString())
        End If

        '【範囲共通費】のtoreceの合計科目内部コード追加
        rangeKyotsuhiKamokuData = uriageGokeiKamokuData.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "RangeKyotsuhiOutput")

        uriageGokeiKamokuData = Nothing

        ' Every matching total's internal ID is kept in the list, and the dataset is then disposed
        ' because only the IDs are needed afterwards.
        If rangeKyotsuhiKamokuData IsNot Nothing Then
            For Each m_rangeKyotsuhi As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow In rangeKyotsuhiKamokuData.M_ZaiGokeiKamoku
                rangeKyotsuhiKamokuInternalIDList.Add(m_rangeKyotsuhi.GokeiNaibuID)
            Next
            rangeKyotsuhiKamokuData.Dispose()
            rangeKyotsuhiKamokuData = Nothing
        End If
        '------------------------------------


        '部門単位
        '(明細データの出力単位)
        '0:円 1:千円
        Dim BumonKamokuYosanHeaderKeta As Integer
        Dim Tanni As Integer '単位
        '部門の金額の桁数 1:円 2:千円
        If bmSonnekiInputData.ShutsuKingaku = 1 OrElse bmSonnekiInputData.ShutsuKingaku = 2 Then
            ' ShutsuKingaku 1 or 2 gives six amount columns per row; any other value gives four.
            ' This count also bounds the HasseiKingaku and RuikeiKingaku column loops below.
            BumonKamokuYosanHeaderKeta = 6
        Else
            BumonKamokuYosanHeaderKeta = 4
        End If
        '単位の選択が0の場合
        If bmSonnekiInputData.Tanni = 0 Then
            ' Tanni is the divisor applied to the amounts: 0 keeps yen (divide by 1), and any
            ' other choice divides by 1000.
            Tanni = 1
        Else
            Tanni = 1000
        End If

        '部門科目別
        bumonKamokuMeisai = BumonKamokuYosanMeisai(BumonKamokuYosanHeaderKeta _
                                                     , bmSonnekiInputData _
                                                     , chohyoOrderExData _
                                                     , KanjoKamokuZandakaData _
                                                     , GokeiKamokuZandakaData _
                                                     , BumonGokeiZandakaData _
                                                     , matomeBumonArray _
                                                     , bumonInfoData _
                                                     , KanjoKamokuYosanData _
                                                     , GokeiKamokuYosanData _
                                                     , tsukisuData _
                                                     , rangeKyotsuhiKamokuInternalIDList _
                                                     , naibuIDcondition _
                                                     , BumonGokeiKamokuYosanData _
                                                     , True _
                                                     )
        'Call Set Bumon Data Layout
        m_bumonInfoList = MakeBumonDataLayout(bumonKamokuMeisai, bumonInfoData, BumonKamokuYosanHeaderKeta)
        ' Second, real call with the final flag False, made after m_bumonInfoList has been set on
        ' the instance. Its result replaces the first pass's result, which was used only to build
        ' that layout.
        bumonKamokuMeisai = BumonKamokuYosanMeisai(BumonKamokuYosanHeaderKeta _
                                                    , bmSonnekiInputData _
                                                    , chohyoOrderExData _
                                                    , KanjoKamokuZandakaData _
                                                    , GokeiKamokuZandakaData _
                                                    , BumonGokeiZandakaData _
                                                    , matomeBumonArray _
                                                    , bumonInfoData _
                                                    , KanjoKamokuYosanData _
                                                    , GokeiKamokuYosanData _
                                                    , tsukisuData _
                                                    , rangeKyotsuhiKamokuInternalIDList _
                                                    , naibuIDcondition _
                                                    , BumonGokeiKamokuYosanData _
                                                    , False _
                                                    )


        ' One output dataset per detail set, with the same index, so set i lines up with header
        ' set i.
        sonnekiOutputMeisaiData = New CZaiBumonSonnekiOutputMeisaiData(bumonKamokuMeisai.Length - 1) {}

        For i As Integer = 0 To sonnekiOutputMeisaiData.Length - 1
            sonnekiOutputMeisaiData(i) = New CZaiBumonSonnekiOutputMeisaiData

        Next


        Dim rows() As CZaiBumonSonnekiOutputMeisaiData.C_ZaiBumonSonnekiOutputMeisaiRow
        For i As Integer = 0 To bumonKamokuMeisai.Length - 1

            ' Rows are copied through ItemArray, sorted by RenBan then TitleKbn, because a DataRow
            ' cannot be added to a second table. Each output table therefore gets that order as
            ' insertion order.
            rows = DirectCast(bumonKamokuMeisai(i).C_ZaiBumonSonnekiOutputMeisai.Select("", "RenBan, TitleKbn ASC"), CZaiBumonSonnekiOutputMeisaiData.C_ZaiBumonSonnekiOutputMeisaiRow())
            For j As Integer = 0 To rows.Length - 1

                Dim newData As CZaiBumonSonnekiOutputMeisaiData.C_ZaiBumonSonnekiOutputMeisaiRow
                newData = sonnekiOutputMeisaiData(i).C_ZaiBumonSonnekiOutputMeisai.NewC_ZaiBumonSonnekiOutputMeisaiRow
                newData.ItemArray = rows(j).ItemArray
                sonnekiOutputMeisaiData(i).C_ZaiBumonSonnekiOutputMeisai.AddC_ZaiBumonSonnekiOutputMeisaiRow(newData)

            Next
        Next

        For i As Integer = 0 To sonnekiOutputMeisaiData.Length - 1
            Dim rowsZero() As CZaiBumonSonnekiOutputMeisaiData.C_ZaiBumonSonnekiOutputMeisaiRow
            ' First pruning pass: a branch row (Edaban 1) is dropped when every HasseiKingaku and
            ' RuikeiKingaku column up to the column count is zero or null. The filter returns a
            ' fixed array, so removing rows while iterating over it is safe.
            rowsZero = DirectCast(sonnekiOutputMeisaiData(i).C_ZaiBumonSonnekiOutputMeisai.Select("Edaban = 1"), CZaiBumonSonnekiOutputMeisaiData.C_ZaiBumonSonnekiOutputMeisaiRow())
            For Each rowZero As CZaiBumonSonnekiOutputMeisaiData.C_ZaiBumonSonnekiOutputMeisaiRow In rowsZero

                Dim check As Boolean = False
                For j As Integer = 1 To BumonKamokuYosanHeaderKeta
                    If NullReplace.NDec(rowZero.Item(String.Format("HasseiKingaku{0}", j))) <> 0 OrElse NullReplace.NDec(rowZero.Item(String.Format("RuikeiKingaku{0}", j))) <> 0 Then
                        check = True
                        Exit For
                    End If
                Next
                If check = False Then
                    sonnekiOutputMeisaiData(i).C_ZaiBumonSonnekiOutputMeisai.RemoveC_ZaiBumonSonnekiOutputMeisaiRow(rowZero)
                End If
            Next
            ' Walks backwards so that removing a row does not shift the index of rows not yet
            ' visited.
            For org As Integer = sonnekiOutputMeisaiData(i).C_ZaiBumonSonnekiOutputMeisai.Count - 1 To 0 Step -1
                Dim rowZero As CZaiBumonSonnekiOutputMeisaiData.C_ZaiBumonSonnekiOutputMeisaiRow = sonnekiOutputMeisaiData(i).C_ZaiBumonSonnekiOutputMeisai.Item(org)
                Dim check As Boolean = False
                For j As Integer = 1 To BumonKamokuYosanHeaderKeta
                    ' check records whether the original amount is non-zero, before division. A
                    ' 500-yen row shown in thousands still counts as having data even though 500 /
                    ' 1000 rounds to 0.
                    If NullReplace.NDec(rowZero.Item(String.Format("HasseiKingaku{0}", j))) <> 0 Then
                        check = True
                        ' With Tanni 1000, an amount of 1234567 becomes 1234.567 here before
                        ' Math.RoundDown with 0 digits.
                        rowZero.Item(String.Format("HasseiKingaku{0}", j)) = Math.RoundDown(Convert.ToDecimal(rowZero.Item(String.Format("HasseiKingaku{0}", j))) / CDec(Tanni), 0)
                    End If
                    If NullReplace.NDec(rowZero.Item(String.Format("RuikeiKingaku{0}", j))) <> 0 Then
                        check = True
                        rowZero.Item(String.Format("RuikeiKingaku{0}", j)) = Math.RoundDown(Convert.ToDecimal(rowZero.Item(String.Format("RuikeiKingaku{0}", j))) / CDec(Tanni), 0)
                    End If
                Next
                ' A main row (Edaban 0) with all-zero amounts is kept while a branch row with the
                ' same Tsukisu, Renban, TitleKbn and GyoRenban still exists, so the branch never
                ' loses its heading row.
                If rowZero.Edaban = 0 AndAlso check = False Then
                    If NullReplace.NInt(sonnekiOutputMeisaiData(i).C_ZaiBumonSonnekiOutputMeisai.Compute("COUNT(Edaban)", String.Format("Tsukisu = {0} AND Renban = {1} AND TitleKbn = {2} AND GyoRenban = {3} AND Edaban = 1", rowZero.Tsukisu, rowZero.Renban, rowZero.TitleKbn, rowZero.GyoRenban))) = 0 Then
                        sonnekiOutputMeisaiData(i).C_ZaiBumonSonnekiOutputMeisai.RemoveC_ZaiBumonSonnekiOutputMeisaiRow(rowZero)
                    End If
                End If
            Next

        Next

        '累計がある場合に行を出力する。（枝番が３つ以降が累計を出力しない）
        '区画枝番があるか


        For i As Integer = 0 To sonnekiOutputMeisaiData.Length - 1
            Dim rows2() As CZaiBumonSonnekiOutputMeisaiData.C_ZaiBumonSonnekiOutputMeisaiRow
            ' The pass compares each row with the next one in table order, as left by the copy and
            ' pruning above; the last row is never changed.
            rows2 = DirectCast(sonnekiOutputMeisaiData(i).C_ZaiBumonSonnekiOutputMeisai.Select(), CZaiBumonSonnekiOutputMeisaiData.C_ZaiBumonSonnekiOutputMeisaiRow())
            For j As Integer = 0 To rows2.Length - 1
                Dim row As CZaiBumonSonnekiOutputMeisaiData.C_ZaiBumonSonnekiOutputMeisaiRow = rows2(j)

                If j < rows2.Length - 1 Then
                    Dim con As Integer
                    ' con is 0 only when both this row and the next have a KasenKbn.
                    If Not row.IsKasenKbnNull AndAlso Not rows2(j + 1).IsKasenKbnNull Then
                        con = 0
                    Else
                        con = 1
                    End If
                    '区画枝番が0の場合と数値が小さいなら上の区画枝番に代入する。
                    If con = 0 AndAlso row.KasenKbn < rows2(j + 1).KasenKbn Then
                        ' Raises this row's marker to the next row's larger value. For example, 1
                        ' followed by 2 becomes 2, so a block carries the highest marker within
                        ' it.
                        row.KasenKbn = rows2(j + 1).KasenKbn
                    End If
                    '枝番が小さいなら区画枝番をNullにする。
                    If row.Edaban < rows2(j + 1).Edaban Then
                        ' When the next row has a higher Edaban, this row's marker is cleared even
                        ' if it was just raised. An Edaban 0 row followed by an Edaban 1 row ends
                        ' with KasenKbn null.
                        row.SetKasenKbnNull()
                    End If
                End If


            Next
        Next


        '明細データをセット
        sonnekiOutputResultData.SonnekiOutputMeisaiDs = sonnekiOutputMeisaiData

        ' Header kind 1 builds the main header sets, one per group, including headcounts and
        ' ratios; these sets receive the merged rows below.
        sonnekiOutputHeaderData = BumonKamokuYosanHeader(BumonKamokuYosanHeaderKeta _
                                                   , bmSonnekiInputData _
                                                   , ninzuMensekiData _
                                                   , 1 _
                                                   , tsukisuData _
                                                   , jigyoNendoData _
                                                   , outputStyleData _
                                                   , bumonInfoData)

        '2013/11/28 add------------------------------------------------=>
        Dim MStyleRow() As ZaiOutputStyleData.M_ZaiOutputStyleRow = DirectCast(outputStyleData.M_ZaiOutputStyle.Select, ZaiOutputStyleData.M_ZaiOutputStyleRow())

        ' Header kind 2 builds the manufacturing-cost header sets from the same inputs.
        seizoHeaderData = BumonKamokuYosanHeader(BumonKamokuYosanHeaderKeta _
                                                          , bmSonnekiInputData _
                                                          , ninzuMensekiData _
                                                          , 2 _
                                                          , tsukisuData _
                                                          , jigyoNendoData _
                                                          , outputStyleData _
                                                          , bumonInfoData)


        ' Set i of the manufacturing headers is merged into main set i, so the main array must be
        ' at least as long as this one.
        For i As Integer = 0 To seizoHeaderData.Length - 1

            Dim seizoHeader As CZaiBumonSonnekiOutputHeaderData = seizoHeaderData(i)
            Dim headerRows As CZaiBumonSonnekiOutputHeaderData.C_ZaiBumonSonnekiOutputHeaderRow() = _
                            DirectCast(seizoHeader.C_ZaiBumonSonnekiOutputHeader.Select(), CZaiBumonSonnekiOutputHeaderData.C_ZaiBumonSonnekiOutputHeaderRow())


            headerData = sonnekiOutputHeaderData(i)

            For j As Integer = 0 To headerRows.Length - 1
                Dim row As CZaiBumonSonnekiOutputHeaderData.C_ZaiBumonSonnekiOutputHeaderRow

                row = headerData.C_ZaiBumonSonnekiOutputHeader.NewC_ZaiBumonSonnekiOutputHeaderRow

                ' Each copied row is marked TitleKbn 2 and given the style's manufacturing-cost
                ' title before its values are copied. The source row is changed in place as well.
                headerRows(j).TitleKbn = 2
                headerRows(j).Title = MStyleRow(0).ShosaiSeizogenkaHyodai
                row.ItemArray = headerRows(j).ItemArray
                headerData.C_ZaiBumonSonnekiOutputHeader.AddC_ZaiBumonSonnekiOutputHeaderRow(row)


            Next

        Next
        '2013/11/28 add<=------------------------------------------------
        '「その他」削除処理追加
        '2010.08.31 性能改善対応 ・前倒し-------------start
        Dim Index As Integer = 0
        ' "その他" columns are cleared only in the flat level-9 mode, the same mode that builds a
        ' single group.
        If bmSonnekiInputData.BumonKbn = 2 AndAlso bmSonnekiInputData.OyaBumonLevel = 9 Then

            For i As Integer = 0 To sonnekiOutputHeaderData.Length - 1
                ' sonotaFlag(i) and m_sonotaInfoList(i) are read per header set; when the flag is
                ' False, the list entry selects which of the six department columns may hold
                ' "その他".
                If sonotaFlag(i) = False Then
                    Index = m_sonotaInfoList(i)


                    Dim sonotaRows() As CZaiBumonSonnekiOutputHeaderData.C_ZaiBumonSonnekiOutputHeaderRow
                    headerData = sonnekiOutputHeaderData(i)
                    sonotaRows = DirectCast(headerData.C_ZaiBumonSonnekiOutputHeader.Select(), CZaiBumonSonnekiOutputHeaderData.C_ZaiBumonSonnekiOutputHeaderRow())
                    For j As Integer = 0 To sonotaRows.Length - 1
                        ' Index 1 to 6 maps to the numbered BumonCode, BumonName, Ninzu and
                        ' Hiritsu columns; any other value leaves the rows unchanged.
                        Select Case Index
                            Case 1
                                ' Only a row whose name in that column equals "その他" exactly has
                                ' the code, name, headcount and ratio of that column set to null.
                                If sonotaRows(j).BumonName1.Equals("その他") Then
                                    sonotaRows(j).SetBumonCode1Null()
                                    sonotaRows(j).SetBumonName1Null()
                                    sonotaRows(j).SetNinzu1Null()
                                    sonotaRows(j).SetHiritsu1Null()
                                End If
                            Case 2
                                If sonotaRows(j).BumonName2.Equals("その他") Then
                                    sonotaRows(j).SetBumonCode2Null()
                                    sonotaRows(j).SetBumonName2Null()
                                    sonotaRows(j).SetNinzu2Null()
                                    sonotaRows(j).SetHiritsu2Null()
                                End If
                            Case 3
                                If sonotaRows(j).BumonName3.Equals("その他") Then
                                    sonotaRows(j).SetBumonCode3Null()
                                    sonotaRows(j).SetBumonName3Null()
                                    sonotaRows(j).SetNinzu3Null()
                                    sonotaRows(j).SetHiritsu3Null()
                                End If
                            Case 4
                                If sonotaRows(j).BumonName4.Equals("その他") Then
                                    sonotaRows(j).SetBumonCode4Null()
                                    sonotaRows(j).SetBumonName4Null()
                                    sonotaRows(j).SetNinzu4Null()
                                    sonotaRows(j).SetHiritsu4Null()
                                End If
                            Case 5
                                If sonotaRows(j).BumonName5.Equals("その他") Then
                                    sonotaRows(j).SetBumonCode5Null()
                                    sonotaRows(j).SetBumonName5Null()
                                    sonotaRows(j).SetNinzu5Null()
                                    sonotaRows(j).SetHiritsu5Null()
                                End If
                            Case 6
                                If sonotaRows(j).BumonName6.Equals("その他") Then
                                    sonotaRows(j).SetBumonCode6Null()
                                    sonotaRows(j).SetBumonName6Null()
                                    sonotaRows(j).SetNinzu6Null()
                                    sonotaRows(j).SetHiritsu6Null()
                                End If
                        End Select
                    Next
                End If
            Next
        End If
        '2010.08.31 性能改善対応 ・前倒し-------------end
        '部門人数ヘッダ
        sonnekiOutputResultData.SonnekiOutputHeaderDs = sonnekiOutputHeaderData
        '書式・出力データテーブル
        sonnekiOutputResultData.OutputStyleDs = outputStyleData
        ' Only the values 1, 2 and 3 are copied; any other ShutsuKingaku leaves the result's own
        ' value unchanged.
        If bmSonnekiInputData.ShutsuKingaku = 1 Then
            sonnekiOutputResultData.ShutsuKingaku = 1
        ElseIf bmSonnekiInputData.ShutsuKingaku = 2 Then
            sonnekiOutputResultData.ShutsuKingaku = 2
        ElseIf bmSonnekiInputData.ShutsuKingaku = 3 Then
            sonnekiOutputResultData.ShutsuKingaku = 3
        End If

        Dim hasOutputData As Boolean = False

        ' OutputDataFlg becomes True when at least one detail set still has a row after pruning;
        ' otherwise it keeps its default.
        For i As Integer = 0 To sonnekiOutputResultData.SonnekiOutputMeisaiDs.Length - 1
            Dim meisai() As CZaiBumonSonnekiOutputMeisaiData.C_ZaiBumonSonnekiOutputMeisaiRow = DirectCast(sonnekiOutputResultData.SonnekiOutputMeisaiDs(i).C_ZaiBumonSonnekiOutputMeisai.Select, CZaiBumonSonnekiOutputMeisaiData.C_ZaiBumonSonnekiOutputMeisaiRow())
            If meisai.Length <> 0 Then
                hasOutputData = True
            End If
        Next
        If hasOutputData = True Then
            sonnekiOutputResultData.OutputDataFlg = True
        End If

        ' The same instance carries the details, headers, style dataset, amount mode and data flag
        ' back to the caller.
        Return sonnekiOutputResultData

    End Function

#End Region


End Class
