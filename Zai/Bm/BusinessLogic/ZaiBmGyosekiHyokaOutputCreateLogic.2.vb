' Builds the header and detail data sets for a department performance report over a range of
' months in one fiscal period. CreateReportData first loads the report style, the month list, the
' fiscal-year entry for the requested period, office information, the special item order and the
' account and total-account balances and budgets. It returns a result from MakeErrorResultData
' when the month list, the matching fiscal-year entry or the item order is missing. It then picks
' the departments for the chosen aggregation mode and, for each month, builds detail and header
' rows through the class's Make methods. For the company-total layout it adds an その他 column, then
' scales amounts down by 1000 and drops empty Edaban 1 lines. On the way it sets the class-level
' members kyoutuuhiGokeiKamokuNaibuID, gyousekiGokeiKamokuNaibuID, kessanFlg and
' shukesakiArrayList, which are not passed as arguments to the later Make calls.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Bm.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Ms.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic

Partial Public Class ZaiBmGyosekiHyokaOutputCreateLogic
    Inherits BusinessLogicBase

#Region "帳票出力データ作成処理"
    ''' <summary>
    ''' 帳票出力データ作成処理
    ''' </summary>
    Public Function CreateReportData(ByVal userContext As UserContextData, ByVal gyosekiHyokaInputData As ZaiBmGyosekiHyokaInputData) As ZaiBmGyosekiHyokaOutputResultData
        ' One result object is carried through the whole method. Every early exit passes it to
        ' MakeErrorResultData or MakeNoBumonResultData and returns what comes back, so the style
        ' data set loaded first stays available to those helpers.
        Dim gyosekiHyokaOutputResultData As New ZaiBmGyosekiHyokaOutputResultData

        '帳票スタイル情報取得処理
        Dim zaiOutputStyleDac As New ZaiOutputStyleDac
        ' The style lookup uses only the office ID and the client's internal ID from the user
        ' context. The two Nothing arguments and the 0 are passed unchanged to
        ' ZaiOutputStyleDac.SelectInfo.
        gyosekiHyokaOutputResultData.OutputStyleDs = _
             zaiOutputStyleDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, _
                Nothing, Nothing, 0)

        ' OutputDataFlg starts False and is set True only by the per-month scan further down. If
        ' no month has a non-zero amount, the method ends through MakeNoBumonResultData instead of
        ' returning detail rows.
        gyosekiHyokaOutputResultData.OutputDataFlg = False

        '対象月数を取得する
        Dim zaiFwTsukisuCalcLogic As New ZaiFwTsukisuCalcLogic
        Dim zaiTsukisuData As CZaiTsukisuData = zaiFwTsukisuCalcLogic.GetTsukiInfo(userContext, gyosekiHyokaInputData.KiKbn)
        ' An empty month table for the requested period ends the method at once, before any
        ' balance or budget data is read.
        If zaiTsukisuData.C_ZaiTsukisu.Count = 0 Then
            gyosekiHyokaOutputResultData = _
                Me.MakeErrorResultData(gyosekiHyokaOutputResultData)
            Return gyosekiHyokaOutputResultData
        End If

        '会計期間マスタから対象の会計期間の情報を取得する
        Dim zaiFw6JigyoNendoData() As ZaiFw6JigyoNendoData = zaiFwTsukisuCalcLogic.GetJigyoNendo(userContext)
        ' Both a Nothing array and an empty array are treated as no fiscal-year data and produce
        ' the error result.
        If zaiFw6JigyoNendoData Is Nothing OrElse zaiFw6JigyoNendoData.Length = 0 Then
            gyosekiHyokaOutputResultData = _
                Me.MakeErrorResultData(gyosekiHyokaOutputResultData)
            Return gyosekiHyokaOutputResultData
        End If

        Dim jigyoNendoData As ZaiFw6JigyoNendoData = Nothing
        Dim index As Integer
        ' Linear search for the first fiscal-year entry whose KiKbn equals the requested one.
        ' Later entries with the same KiKbn are ignored because of the Exit For.
        For index = 0 To zaiFw6JigyoNendoData.Length - 1
            '会計区分より対象の会計期間を判定
            If zaiFw6JigyoNendoData(index).KiKbn = gyosekiHyokaInputData.KiKbn Then
                jigyoNendoData = zaiFw6JigyoNendoData(index)
                Exit For
            End If
        Next

        ' Reaching here with Nothing means no fiscal-year entry carries the requested KiKbn, which
        ' is also reported as an error.
        If jigyoNendoData Is Nothing Then
            gyosekiHyokaOutputResultData = _
                Me.MakeErrorResultData(gyosekiHyokaOutputResultData)
            Return gyosekiHyokaOutputResultData
        End If

        '事業所情報マスタ取得
        Dim cmmJimushoInfoDac As CmmJimushoInfoDac = New CmmJimushoInfoDac
        Dim cmmJimushoInfoData As CmmJimushoInfoData
        cmmJimushoInfoData = cmmJimushoInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, _
                                                    Nothing, Nothing, 0)
        ' ClearJimushoName is given the user context and the office record just read, before the
        ' record is passed on to the header and no-data builders.
        ZaiFwCommonLogic.ClearJimushoName(userContext, cmmJimushoInfoData)

        '帳票特別項目並び順>を取得する
        Dim vzaiChohyoOrderExData = GetChohyoOrderExData(userContext)

        ' The special item order is required. With no rows the report cannot be laid out, so the
        ' error result is returned.
        If vzaiChohyoOrderExData.V_ZaiChohyoOrderEx.Count = 0 Then
            gyosekiHyokaOutputResultData = _
                Me.MakeErrorResultData(gyosekiHyokaOutputResultData)
            Return gyosekiHyokaOutputResultData
        End If

        '（科目残高)科目累計残高情報取得
        Dim zaiFw2ZandakaLogic As New ZaiFw2ZandakaLogic
        ' Separate logic instances fetch the account balances, the per-office total-account
        ' balances and the matching budgets, all for the same KiKbn. These four data sets are
        ' passed unchanged to every MakeGyosekiHyokaOutputMeisai call.
        Dim cZaiKamokuZandakaData As CZaiKamokuZandakaData = zaiFw2ZandakaLogic.CreateKanjoAndHojoZandakaTable _
                                                                      (userContext, gyosekiHyokaInputData.KiKbn)

        '（事業所毎合計科目残高)合計科目累計残高情報取得
        Dim zaiFw2ZandakaLogic2 As New ZaiFw2ZandakaLogic
        Dim cZaiGokeiKamokuZandakaData As CZaiGokeiKamokuZandakaData = zaiFw2ZandakaLogic2.GetGokeiKamokuZandakaInfo _
                                                              (userContext, gyosekiHyokaInputData.KiKbn)

        '（科目予算）科目予算データを取得する
        Dim zaiMsYosanLogic As New ZaiMsYosanLogic
        Dim zaiKamokuYosanData As CZaiKamokuYosanData = zaiMsYosanLogic.GetKamokuYosanInfo(userContext, gyosekiHyokaInputData.KiKbn)

        '（事業所毎合計科目予算）科目予算データを取得する
        Dim zaiMsYosanLogic2 As New ZaiMsYosanLogic
        Dim zaiGokeiKamokuYosanData As CZaiGokeiKamokuYosanData = zaiMsYosanLogic2.GetGokeiKamokuYosanInfo(userContext, gyosekiHyokaInputData.KiKbn)

        'モジュールレベル変数取得処理
        Dim zaiGokeiKamokuData As ZaiGokeiKamokuData
        'EigyogaiHiyo

        Dim i As Integer
        ' The total accounts for EigyogaiHiyo, TokubetsuSonshitsu, EigyogaiShueki and
        ' TokubetsuRieki are added to kyoutuuhiGokeiKamokuNaibuID, and EigyoSonneki to
        ' gyousekiGokeiKamokuNaibuID. This method only appends to these class-level lists and
        ' never clears them. A lookup that returns Nothing just adds nothing.
        zaiGokeiKamokuData = Me.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "EigyogaiHiyo")
        If zaiGokeiKamokuData IsNot Nothing Then
            For i = 0 To zaiGokeiKamokuData.M_ZaiGokeiKamoku.Count - 1
                kyoutuuhiGokeiKamokuNaibuID.Add(zaiGokeiKamokuData.M_ZaiGokeiKamoku(i).GokeiNaibuID)
            Next
        End If
        'TokubetsuSonshitsu
        zaiGokeiKamokuData = Me.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "TokubetsuSonshitsu")
        If zaiGokeiKamokuData IsNot Nothing Then
            For i = 0 To zaiGokeiKamokuData.M_ZaiGokeiKamoku.Count - 1
                kyoutuuhiGokeiKamokuNaibuID.Add(zaiGokeiKamokuData.M_ZaiGokeiKamoku(i).GokeiNaibuID)
            Next
        End If

        'EigyoSonneki
        zaiGokeiKamokuData = Me.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "EigyoSonneki")
        ' EigyoSonneki is the only identifier here whose total accounts go into
        ' gyousekiGokeiKamokuNaibuID rather than the shared list.
        If zaiGokeiKamokuData IsNot Nothing Then
            For i = 0 To zaiGokeiKamokuData.M_ZaiGokeiKamoku.Count - 1
                gyousekiGokeiKamokuNaibuID.Add(zaiGokeiKamokuData.M_ZaiGokeiKamoku(i).GokeiNaibuID)
            Next
        End If
        'EigyogaiShueki
        zaiGokeiKamokuData = Me.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "EigyogaiShueki")
        If zaiGokeiKamokuData IsNot Nothing Then
            For i = 0 To zaiGokeiKamokuData.M_ZaiGokeiKamoku.Count - 1
                kyoutuuhiGokeiKamokuNaibuID.Add(zaiGokeiKamokuData.M_ZaiGokeiKamoku(i).GokeiNaibuID)
            Next
        End If
        'TokubetsuRieki
        zaiGokeiKamokuData = Me.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "TokubetsuRieki")
        If zaiGokeiKamokuData IsNot Nothing Then
            For i = 0 To zaiGokeiKamokuData.M_ZaiGokeiKamoku.Count - 1
                kyoutuuhiGokeiKamokuNaibuID.Add(zaiGokeiKamokuData.M_ZaiGokeiKamoku(i).GokeiNaibuID)
            Next
        End If

        'UriageGenka
        Dim uriageGenkaGokeiKamokuData As ZaiGokeiKamokuData = _
            Me.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "UriageGenka")
        '販管費計科目内部ID
        Dim hankanhiGokeiKamokuData As ZaiGokeiKamokuData = _
            Me.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "Hankanhi")
        '当期製造原価
        Dim tokiSeizoGenkaGokeiKamokuData As ZaiGokeiKamokuData = _
            GetGokeiKamokuDataByYosoShikibetsuID(userContext, "TokiSeizoGenka")
        ' kessanFlg is set only for KessanShiwake values 1 and 0. Any other value leaves the
        ' class-level flag as it was before the call.
        If gyosekiHyokaInputData.KessanShiwake = 1 Then
            kessanFlg = True
        ElseIf gyosekiHyokaInputData.KessanShiwake = 0 Then
            kessanFlg = False
        End If

        'グローバルな部門一覧取得処理

        '階層配列
        Dim zaiFw2BumonLogic As New ZaiFw2BumonLogic


        '指定された部門配列を各部門の子部門の配列に変換もしくは指定された部門配列を格納する

        'モジュールレベル変数取得処理
        Dim shukeiHoho As Integer

        '　単一集計の場合
        If gyosekiHyokaInputData.BumonKbn = 1 Then
            ' shukeiHoho encodes the aggregation mode. 1 is a single flat range (BumonKbn 1), 2 is
            ' parent and child levels (BumonKbn 2 with OyaBumonLevel other than 9), and 3 is
            ' company total (BumonKbn 2 with OyaBumonLevel 9). Any other combination leaves it at
            ' the Integer default of 0.
            shukeiHoho = 1
            '　二種集計の場合
        ElseIf gyosekiHyokaInputData.BumonKbn = 2 AndAlso gyosekiHyokaInputData.OyaBumonLevel <> 9 Then
            shukeiHoho = 2
            '　二種集計で全社計の場合
        ElseIf gyosekiHyokaInputData.BumonKbn = 2 AndAlso gyosekiHyokaInputData.OyaBumonLevel = 9 Then
            shukeiHoho = 3
        End If

        ' cmmZaiKomonsakiBumonInfoData receives the final department list in report order for
        ' whichever mode applies. bumonData holds only the departments selected by code range or
        ' level.
        Dim cmmZaiKomonsakiBumonInfoData As CmmZaiKomonsakiBumonInfoData

        Dim bumonData As CmmZaiKomonsakiBumonInfoData
        'グローバルな部門一覧を取得する
        If shukeiHoho = 1 Then
            '単一集計
            bumonData = GetBumonDataNinishuukei(userContext, gyosekiHyokaInputData.FromBumonCode, gyosekiHyokaInputData.ToBumonCode)

        ElseIf shukeiHoho = 2 Then
            '二種集計
            bumonData = GetBumonDataOyaBumon(userContext, gyosekiHyokaInputData.OyaBumonLevel.ToString, gyosekiHyokaInputData.FromBumonCode, _
                                              gyosekiHyokaInputData.ToBumonCode)

        ElseIf shukeiHoho = 3 Then
            '全社計
            bumonData = GetBumonDataZenshakei(userContext, gyosekiHyokaInputData.KoBumonLevel.ToString)

        End If
        ' When the selection finds no department, the method stops here. It builds the
        ' no-department result with the month, fiscal-year and office data already loaded.
        If bumonData.M_CmmZaiKomonsakiBumonInfo.Count = 0 Then
            gyosekiHyokaOutputResultData = MakeNoBumonResultData(userContext, gyosekiHyokaInputData, zaiTsukisuData, _
                                                    jigyoNendoData, cmmJimushoInfoData, gyosekiHyokaOutputResultData)
            Return gyosekiHyokaOutputResultData
        ElseIf shukeiHoho = 1 Then
            ' Mode 1 pages each selected department together with its children, six departments
            ' per page. The first pass only counts pages so that shukesakiAl can be sized. The
            ' second pass fills the pages and rebuilds the department list from scratch.
            cmmZaiKomonsakiBumonInfoData = New CmmZaiKomonsakiBumonInfoData
            Dim maxPage As Integer = 0
            Dim rowcount As Integer = 0
            ' The level "0" is passed to GetChildBumon in both passes of mode 1.
            Dim bumonCodeTemp As String = "0"
            Dim tempBumonData As CmmZaiKomonsakiBumonInfoData

            Dim shukesakiAl As ArrayList() = Nothing
            ' Pages needed per selected department: one if it has no children. Otherwise it is the
            ' number of child rows, minus one if the department itself is among them, plus one for
            ' the department, divided by six and rounded up.
            For i = 0 To bumonData.M_CmmZaiKomonsakiBumonInfo.Count - 1
                tempBumonData = zaiFw2BumonLogic.GetChildBumon(userContext, bumonData.M_CmmZaiKomonsakiBumonInfo(i).BumonNaibuID, bumonCodeTemp)
                If tempBumonData.M_CmmZaiKomonsakiBumonInfo.Count = 0 Then
                    maxPage += 1
                Else
                    cmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfo.ImportRow(bumonData.M_CmmZaiKomonsakiBumonInfo(i))
                    Dim rows() As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow = _
                        CType(tempBumonData.M_CmmZaiKomonsakiBumonInfo.Select("", "BumonCode ASC"), _
                                CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow())
                    ' GetChildBumon may return the parent itself among the children. The loop
                    ' below removes it from the count so it is not counted twice.
                    rowcount = rows.Length
                    For childIndex As Integer = 0 To rows.Length - 1
                        If rows(childIndex).BumonNaibuID = bumonData.M_CmmZaiKomonsakiBumonInfo(i).BumonNaibuID Then
                            rowcount = rowcount - 1
                            Exit For
                        End If
                    Next

                    ' The added one is the parent, which heads its own first page.
                    rowcount = rowcount + 1

                    ' (rowcount + 5) \ 6 is integer ceiling division by six. For example, 7
                    ' children plus the parent give rowcount 8, and (8 + 5) \ 6 = 2 pages.
                    maxPage = maxPage + (rowcount + 5) \ 6

                End If
            Next

            '階層の部門内部ID+子階層の部門内部IDの配列に６つずつ入れる
            '最大ページ数分配列を定義
            ReDim shukesakiAl(maxPage - 1)
            ' Each page slot gets its own ArrayList before the second pass adds department IDs to
            ' it by page index.
            For i = 0 To shukesakiAl.Length - 1
                shukesakiAl(i) = New ArrayList
            Next

            ' The list is replaced here, so the rows imported in the counting pass are discarded.
            ' The second pass imports every department again in page order.
            cmmZaiKomonsakiBumonInfoData = New CmmZaiKomonsakiBumonInfoData
            maxPage = 0
            Dim shukeisaki_kaisou_bu As Integer = 0
            ' maxPage is reused as a running page counter. Each selected department opens a new
            ' page headed by its own BumonNaibuID, and shukeisaki_kaisou_bu counts the IDs already
            ' on the current page.
            For i = 0 To bumonData.M_CmmZaiKomonsakiBumonInfo.Count - 1
                tempBumonData = zaiFw2BumonLogic.GetChildBumon(userContext, bumonData.M_CmmZaiKomonsakiBumonInfo(i).BumonNaibuID, bumonCodeTemp)
                If tempBumonData.M_CmmZaiKomonsakiBumonInfo.Count = 0 Then
                    cmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfo.ImportRow(bumonData.M_CmmZaiKomonsakiBumonInfo(i))
                    maxPage = maxPage + 1
                    shukesakiAl(maxPage - 1).Add(bumonData.M_CmmZaiKomonsakiBumonInfo(i).BumonNaibuID)
                Else
                    cmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfo.ImportRow(bumonData.M_CmmZaiKomonsakiBumonInfo(i))
                    maxPage = maxPage + 1
                    shukesakiAl(maxPage - 1).Add(bumonData.M_CmmZaiKomonsakiBumonInfo(i).BumonNaibuID)
                    ' The parent occupies the first slot, so its first page holds the parent plus
                    ' up to five children.
                    shukeisaki_kaisou_bu = 1
                    Dim rows() As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow = _
                        CType(tempBumonData.M_CmmZaiKomonsakiBumonInfo.Select("", "BumonCode ASC"), _
                                CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow())
                    For childIndex As Integer = 0 To rows.Length - 1
                        If rows(childIndex).BumonNaibuID <> bumonData.M_CmmZaiKomonsakiBumonInfo(i).BumonNaibuID Then
                            ' A child is imported into the department list only if no row with the
                            ' same JimushoID, NaibuID and BumonNaibuID is already there. A child
                            ' reached from two selected parents therefore appears once in the list
                            ' but on both parents' pages.
                            Dim rows2() As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow = _
                                    CType(cmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfo.Select _
                                    (String.Format("JimushoID = '{0}' AND NaibuID = {1} AND BumonNaibuID = {2}", _
                                                                        rows(childIndex).JimushoID, rows(childIndex).NaibuID, rows(childIndex).BumonNaibuID)), _
                                            CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow())
                            If rows2.Length = 0 Then
                                cmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfo.ImportRow(rows(childIndex))
                            End If
                            ' Children are added in ascending BumonCode order because of the
                            ' sorted Select above.
                            shukesakiAl(maxPage - 1).Add(rows(childIndex).BumonNaibuID)
                            shukeisaki_kaisou_bu = shukeisaki_kaisou_bu + 1
                        End If
                        ' When the current page reaches six IDs and more children follow, a new
                        ' page is opened and the counter is reset to 0. Later pages therefore hold
                        ' six children each. For example, a parent with 7 children gives page one
                        ' (parent plus children 1 to 5) and page two (children 6 and 7), which
                        ' matches the two pages counted earlier.
                        If shukeisaki_kaisou_bu Mod 6 = 0 AndAlso childIndex < rows.Length - 1 Then
                            maxPage = maxPage + 1
                            shukeisaki_kaisou_bu = 0
                        End If
                    Next

                End If
            Next

            ' The paged ID lists are kept in the class-level shukesakiArrayList; no call in this
            ' method is passed them.
            shukesakiArrayList = shukesakiAl

        ElseIf shukeiHoho = 2 Then
            '二種集計
            cmmZaiKomonsakiBumonInfoData = New CmmZaiKomonsakiBumonInfoData
            ' Mode 2 lists each selected parent followed by its children at KoBumonLevel, in
            ' ascending BumonCode order.
            Dim level As String = gyosekiHyokaInputData.KoBumonLevel.ToString
            For i = 0 To bumonData.M_CmmZaiKomonsakiBumonInfo.Count - 1
                Dim tempBumonData = zaiFw2BumonLogic.GetChildBumon(userContext, bumonData.M_CmmZaiKomonsakiBumonInfo(i).BumonNaibuID, level)
                If tempBumonData.M_CmmZaiKomonsakiBumonInfo.Count = 0 Then
                    cmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfo.ImportRow(bumonData.M_CmmZaiKomonsakiBumonInfo(i))
                Else
                    cmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfo.ImportRow(bumonData.M_CmmZaiKomonsakiBumonInfo(i))

                    Dim rows() As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow = _
                        CType(tempBumonData.M_CmmZaiKomonsakiBumonInfo.Select("", "BumonCode ASC"), _
                                CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow())

                    For childIndex As Integer = 0 To rows.Length - 1
                        ' The parent is skipped among its own children, since it was imported just
                        ' before. Unlike mode 1, there is no duplicate check against earlier
                        ' parents here.
                        If rows(childIndex).BumonNaibuID <> bumonData.M_CmmZaiKomonsakiBumonInfo(i).BumonNaibuID Then
                            cmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfo.ImportRow(rows(childIndex))
                        End If
                    Next

                End If
            Next
        ElseIf shukeiHoho = 3 Then
            ' Mode 3 takes the company-total department selection as it is, without expanding
            ' children.
            cmmZaiKomonsakiBumonInfoData = bumonData
        End If

        '全社計、部門毎内部ID一覧作成
        Dim bumonNaibuIDList(cmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfo.Count - 1) As Integer
        ' The array holds every department's BumonNaibuID in final list order. It selects which
        ' department balances and budgets are loaded next.
        Dim j2 As Integer
        For j2 = 0 To cmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfo.Count - 1
            bumonNaibuIDList(j2) = cmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfo(j2).BumonNaibuID
        Next

        '部門科目残高を取得
        Dim zaiFw2ZandakaLogic3 As New ZaiFw2ZandakaLogic
        ' Department total balances are read for the listed departments with the closing-entry
        ' choice passed as a string and the allocation setting HaifuGakuSettei.
        Dim cZaiBumonGokeiZandakaData As CZaiBumonGokeiZandakaData = zaiFw2ZandakaLogic3.GetGokeiBumonZandakaInfo _
                                                              (userContext, gyosekiHyokaInputData.KiKbn, bumonNaibuIDList, _
                                                               gyosekiHyokaInputData.KessanShiwake.ToString, _
                                                               gyosekiHyokaInputData.HaifuGakuSettei)

        '部門科目予算を取得
        Dim zaiMsYosanLogic3 As New ZaiMsYosanLogic
        Dim cZaiBumonGokeiKamokuYosanData As CZaiBumonGokeiKamokuYosanData = zaiMsYosanLogic3.GetGokeiBumonYosanInfo _
                                                              (userContext, bumonNaibuIDList, gyosekiHyokaInputData.KiKbn)

        ' headeri is the upper bound, not the length. For example, TsukisuFrom 4 and TsukisuTo 6
        ' give headeri 2, so each array below has three slots, indexed 0 to 2, one per month.
        Dim headeri As Integer = gyosekiHyokaInputData.TsukisuTo - gyosekiHyokaInputData.TsukisuFrom

        Dim cZaiBumonGyosekiHyokaOutputHeaderData(headeri) As CZaiBumonGyosekiHyokaOutputHeaderData
        Dim cZaiBumonGyosekiHyokaOutputMeisaiData(headeri) As CZaiBumonGyosekiHyokaOutputMeisaiData
        ' MakeBumonLayout turns the final department list and mode into the column layout that the
        ' first detail build of each month uses.
        Dim arrBumonLayout As ArrayList() = MakeBumonLayout(cmmZaiKomonsakiBumonInfoData, gyosekiHyokaInputData, shukeiHoho)
        Dim bumonName As String = String.Empty
        Dim hasSonotaRow As Boolean = False


        Dim newRenban As Integer = 0
        Dim bFirst As Boolean = True
        Dim j As Integer = 0
        ' The JunUriage total-account data is read once and passed to every detail build.
        Dim zaiKamokuData As ZaiGokeiKamokuData = Me.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "JunUriage")

        For i = gyosekiHyokaInputData.TsukisuFrom To gyosekiHyokaInputData.TsukisuTo
            bFirst = True
            ' j maps month number i to its array slot, counting from 0 at TsukisuFrom.
            j = i - gyosekiHyokaInputData.TsukisuFrom

            ' The details are built twice per month. The first build, with the full layout, feeds
            ' MakeBumonDataLayout, which derives a new layout from it. The details are then
            ' rebuilt with that layout, and the header is built from the same layout, so the
            ' header and detail columns match.
            cZaiBumonGyosekiHyokaOutputMeisaiData(j) = MakeGyosekiHyokaOutputMeisai(userContext, arrBumonLayout, gyosekiHyokaInputData, _
                                                   i, cmmZaiKomonsakiBumonInfoData, vzaiChohyoOrderExData, cZaiKamokuZandakaData, cZaiGokeiKamokuZandakaData, zaiKamokuYosanData, zaiGokeiKamokuYosanData, _
                                                                                                    cZaiBumonGokeiZandakaData, _
                                                                                                    cZaiBumonGokeiKamokuYosanData, shukeiHoho, _
                                               uriageGenkaGokeiKamokuData, hankanhiGokeiKamokuData, tokiSeizoGenkaGokeiKamokuData, zaiKamokuData)

            '全社計の部門内部ID一覧を再作成
            Dim bumonLayout() As ArrayList = MakeBumonDataLayout(cZaiBumonGyosekiHyokaOutputMeisaiData(j), arrBumonLayout)
            cZaiBumonGyosekiHyokaOutputMeisaiData(j) = MakeGyosekiHyokaOutputMeisai(userContext, bumonLayout, gyosekiHyokaInputData, _
                                                   i, cmmZaiKomonsakiBumonInfoData, vzaiChohyoOrderExData, cZaiKamokuZandakaData, cZaiGokeiKamokuZandakaData, zaiKamokuYosanData, _
                                                    zaiGokeiKamokuYosanData, _
                                                                                                    cZaiBumonGokeiZandakaData, _
                                                                                                    cZaiBumonGokeiKamokuYosanData, shukeiHoho, _
                                               uriageGenkaGokeiKamokuData, hankanhiGokeiKamokuData, tokiSeizoGenkaGokeiKamokuData, zaiKamokuData)

            cZaiBumonGyosekiHyokaOutputHeaderData(j) = MakeGyosekiHyokaOutputHeader(userContext, bumonLayout, gyosekiHyokaInputData, cmmZaiKomonsakiBumonInfoData, zaiTsukisuData, _
                                        i, jigyoNendoData, cmmJimushoInfoData)

            ' bumonName is declared outside the month loop. If a month's layout is empty, the name
            ' from the previous month is reused.
            If 0 < bumonLayout.Length Then
                bumonName = CType(bumonLayout(0)(0), String)
            End If

            ' The その他 column is only built when the first layout entry is named 全社計. It holds the
            ' company total minus the amounts of all department columns on every page.
            If bumonName.Equals("全社計") Then
                Dim renban As Integer = -1
                ' The Renban 1 rows, sorted by GyoRenban, are the report lines of the first page.
                ' Each one drives the calculation of one その他 line.
                Dim meisai() As CZaiBumonGyosekiHyokaOutputMeisaiData.C_ZaiBumonGyosekiHyokaOutputMeisaiRow = _
                    CType(cZaiBumonGyosekiHyokaOutputMeisaiData(j).C_ZaiBumonGyosekiHyokaOutputMeisai.Select(String.Format("Renban = {0}", _
                                                                                                                            1), _
                                                                                                                            "GyoRenban ASC"), _
                                                    CZaiBumonGyosekiHyokaOutputMeisaiData.C_ZaiBumonGyosekiHyokaOutputMeisaiRow())
                For k = 0 To meisai.Length - 1
                    Dim m As CZaiBumonGyosekiHyokaOutputMeisaiData.C_ZaiBumonGyosekiHyokaOutputMeisaiRow()

                    ' For each handled Edaban (0 to 4), m receives every page's row for the same
                    ' GyoRenban and Edaban, which are the same report line across pages.
                    Select Case meisai(k).Edaban
                        Case 0, 1
                            m = CType(cZaiBumonGyosekiHyokaOutputMeisaiData(j).C_ZaiBumonGyosekiHyokaOutputMeisai.Select(String.Format("GyoRenban = {0} And Edaban = {1}", _
                                                                                                                meisai(k).GyoRenban, _
                                                                                                                meisai(k).Edaban)), _
                                                                                CZaiBumonGyosekiHyokaOutputMeisaiData.C_ZaiBumonGyosekiHyokaOutputMeisaiRow())
                        Case 2
                            m = CType(cZaiBumonGyosekiHyokaOutputMeisaiData(j).C_ZaiBumonGyosekiHyokaOutputMeisai.Select(String.Format("GyoRenban = {0} And Edaban = {1}", _
                                                                                                                    meisai(k).GyoRenban, _
                                                                                  2)), _
                                                                                CZaiBumonGyosekiHyokaOutputMeisaiData.C_ZaiBumonGyosekiHyokaOutputMeisaiRow())
                        Case 3
                            m = CType(cZaiBumonGyosekiHyokaOutputMeisaiData(j).C_ZaiBumonGyosekiHyokaOutputMeisai.Select(String.Format("GyoRenban = {0} And Edaban = {1}", _
                                                            meisai(k).GyoRenban, _
                                                                                  3)), _
                                                                                CZaiBumonGyosekiHyokaOutputMeisaiData.C_ZaiBumonGyosekiHyokaOutputMeisaiRow())
                        Case 4
                            m = CType(cZaiBumonGyosekiHyokaOutputMeisaiData(j).C_ZaiBumonGyosekiHyokaOutputMeisai.Select(String.Format("GyoRenban = {0} And Edaban = {1}", _
                                                            meisai(k).GyoRenban, _
                                                                                  4)), _
                                                                                CZaiBumonGyosekiHyokaOutputMeisaiData.C_ZaiBumonGyosekiHyokaOutputMeisaiRow())
                    End Select

                    ' togetsuHenshu and ruikeKari2 hold the total for the month and the cumulative
                    ' total. The two Hojo variables collect the department amounts to subtract
                    ' from them.
                    Dim togetsuHenshu As Decimal = 0
                    Dim ruikeKari2 As Decimal = 0
                    Dim togetsuHenshuHojo As Decimal = 0
                    Dim ruikeKariHojo2 As Decimal = 0

                    For l = 0 To m.Length - 1
                        ' The Renban 1 row gives the total from column 1 and starts the deduction
                        ' with its columns 2 to 6. Every other page's row adds all six of its
                        ' columns to the deduction.
                        If m(l).Renban = 1 Then
                            togetsuHenshu = m(l).TogetsuKingaku1
                            ruikeKari2 = m(l).RuikeiKingaku1
                            togetsuHenshuHojo = m(l).TogetsuKingaku2 + m(l).TogetsuKingaku3 + m(l).TogetsuKingaku4 + m(l).TogetsuKingaku5 + m(l).TogetsuKingaku6
                            ruikeKariHojo2 = m(l).RuikeiKingaku2 + m(l).RuikeiKingaku3 + m(l).RuikeiKingaku4 + m(l).RuikeiKingaku5 + m(l).RuikeiKingaku6


                        Else
                            ' For example, with column 1 at 1000 on page one, columns 2 to 6
                            ' summing to 500, and a second page summing to 300, the その他 amount is
                            ' 1000 - 800 = 200.
                            togetsuHenshuHojo = togetsuHenshuHojo + (m(l).TogetsuKingaku1 + m(l).TogetsuKingaku2 + m(l).TogetsuKingaku3 + m(l).TogetsuKingaku4 + m(l).TogetsuKingaku5 + m(l).TogetsuKingaku6)
                            ruikeKariHojo2 = ruikeKariHojo2 + (m(l).RuikeiKingaku1 + m(l).RuikeiKingaku2 + m(l).RuikeiKingaku3 + m(l).RuikeiKingaku4 + m(l).RuikeiKingaku5 + m(l).RuikeiKingaku6)
                        End If
                    Next

                    Dim togetsuKingaku As Decimal = 0
                    Dim ruikeiKingaku As Decimal = 0
                    togetsuKingaku = togetsuHenshu - togetsuHenshuHojo
                    ruikeiKingaku = ruikeKari2 - ruikeKariHojo2

                    ' Once one non-zero その他 line is written, hasSonotaRow stays True, including for
                    ' later months. Every following line is then written even when it is zero.
                    If hasSonotaRow OrElse togetsuKingaku <> 0 OrElse ruikeiKingaku <> 0 Then
                        ' The header row used is the last one for this month. Its RenBan sets the
                        ' starting value of renban, which is reset to -1 for each month.
                        Dim gyosekihyokaHeaderRow As CZaiBumonGyosekiHyokaOutputHeaderData.C_ZaiBumonGyosekiHyokaOutputHeaderRow = _
                                cZaiBumonGyosekiHyokaOutputHeaderData(i - gyosekiHyokaInputData.TsukisuFrom).C_ZaiBumonGyosekiHyokaOutputHeader( _
                                cZaiBumonGyosekiHyokaOutputHeaderData(i - gyosekiHyokaInputData.TsukisuFrom).C_ZaiBumonGyosekiHyokaOutputHeader.Rows.Count - 1)
                        If renban = -1 Then
                            renban = gyosekihyokaHeaderRow.RenBan
                        End If
                        ' When the department count in m_bumonNaibuID is a multiple of six, the
                        ' last page has no free column. その他 then gets a page of its own. Otherwise
                        ' it goes into the next free column of the last page.
                        If m_bumonNaibuID.Count Mod 6 = 0 Then
                            If bFirst Then
                                ' The new page header is created only once per month (bFirst). It
                                ' copies the last header row, clears all six department code and
                                ' name columns, names column 1 その他 and takes the next RenBan.
                                Dim gyosekiheaderrow As CZaiBumonGyosekiHyokaOutputHeaderData.C_ZaiBumonGyosekiHyokaOutputHeaderRow = _
                                    cZaiBumonGyosekiHyokaOutputHeaderData(j).C_ZaiBumonGyosekiHyokaOutputHeader.NewC_ZaiBumonGyosekiHyokaOutputHeaderRow
                                gyosekiheaderrow.ItemArray = gyosekihyokaHeaderRow.ItemArray
                                gyosekiheaderrow.SetBumonCode2Null()
                                gyosekiheaderrow.SetBumonName2Null()
                                gyosekiheaderrow.SetBumonCode3Null()
                                gyosekiheaderrow.SetBumonName3Null()
                                gyosekiheaderrow.SetBumonCode4Null()
                                gyosekiheaderrow.SetBumonName4Null()
                                gyosekiheaderrow.SetBumonCode5Null()
                                gyosekiheaderrow.SetBumonName5Null()
                                gyosekiheaderrow.SetBumonCode6Null()
                                gyosekiheaderrow.SetBumonName6Null()
                                gyosekiheaderrow.SetBumonCode1Null()
                                gyosekiheaderrow.BumonName1 = "その他"
                                renban = gyosekihyokaHeaderRow.RenBan + 1
                                gyosekiheaderrow.RenBan = renban

                                bFirst = False
                                cZaiBumonGyosekiHyokaOutputHeaderData(j).C_ZaiBumonGyosekiHyokaOutputHeader.AddC_ZaiBumonGyosekiHyokaOutputHeaderRow(gyosekiheaderrow)
                            End If

                            ' Each その他 line gets a new detail row on the new page. Columns 2 to 6
                            ' and their Kigo are set to null so that only column 1 carries an
                            ' amount.
                            Dim gyosekiMeisaiRow As CZaiBumonGyosekiHyokaOutputMeisaiData.C_ZaiBumonGyosekiHyokaOutputMeisaiRow = _
                                cZaiBumonGyosekiHyokaOutputMeisaiData(j).C_ZaiBumonGyosekiHyokaOutputMeisai.NewC_ZaiBumonGyosekiHyokaOutputMeisaiRow
                            gyosekiMeisaiRow.SetTogetsuKingaku2Null()
                            gyosekiMeisaiRow.SetRuikeiKingaku2Null()
                            gyosekiMeisaiRow.SetKigo2Null()
                            gyosekiMeisaiRow.SetTogetsuKingaku3Null()
                            gyosekiMeisaiRow.SetRuikeiKingaku3Null()
                            gyosekiMeisaiRow.SetKigo3Null()
                            gyosekiMeisaiRow.SetTogetsuKingaku4Null()
                            gyosekiMeisaiRow.SetRuikeiKingaku4Null()
                            gyosekiMeisaiRow.SetKigo4Null()
                            gyosekiMeisaiRow.SetTogetsuKingaku5Null()
                            gyosekiMeisaiRow.SetRuikeiKingaku5Null()
                            gyosekiMeisaiRow.SetKigo5Null()
                            gyosekiMeisaiRow.SetTogetsuKingaku6Null()
                            gyosekiMeisaiRow.SetRuikeiKingaku6Null()
                            gyosekiMeisaiRow.SetKigo6Null()
                            ' Month, Edaban, GyoRenban and account name are copied from the
                            ' page-one line so that the row lines up with the same report line on
                            ' the other pages.
                            gyosekiMeisaiRow.Tsukisu = i
                            gyosekiMeisaiRow.Edaban = meisai(k).Edaban
                            gyosekiMeisaiRow.GyoRenban = meisai(k).GyoRenban
                            gyosekiMeisaiRow.KamokuName = meisai(k).KamokuName
                            gyosekiMeisaiRow.Renban = renban

                            gyosekiMeisaiRow.TogetsuKingaku1 = togetsuKingaku
                            gyosekiMeisaiRow.RuikeiKingaku1 = ruikeiKingaku
                            cZaiBumonGyosekiHyokaOutputMeisaiData(j).C_ZaiBumonGyosekiHyokaOutputMeisai.AddC_ZaiBumonGyosekiHyokaOutputMeisaiRow(gyosekiMeisaiRow)


                            ' The first time a non-zero その他 line is written, placeholder rows with
                            ' no amounts are added for every earlier line k. This gives the new
                            ' page a row for each line above this one.
                            If Not hasSonotaRow Then
                                hasSonotaRow = True
                                For m2 = 0 To k - 1
                                    gyosekiMeisaiRow = cZaiBumonGyosekiHyokaOutputMeisaiData(j).C_ZaiBumonGyosekiHyokaOutputMeisai.NewC_ZaiBumonGyosekiHyokaOutputMeisaiRow
                                    gyosekiMeisaiRow.Tsukisu = i
                                    gyosekiMeisaiRow.Edaban = meisai(m2).Edaban
                                    gyosekiMeisaiRow.GyoRenban = meisai(m2).GyoRenban
                                    gyosekiMeisaiRow.KamokuName = meisai(m2).KamokuName
                                    gyosekiMeisaiRow.Renban = renban
                                    cZaiBumonGyosekiHyokaOutputMeisaiData(j).C_ZaiBumonGyosekiHyokaOutputMeisai.AddC_ZaiBumonGyosekiHyokaOutputMeisaiRow(gyosekiMeisaiRow)
                                Next
                            End If

                            ' newRenban records the page that holds その他. After the loop, that
                            ' page's account names are rewritten from page one.
                            newRenban = renban
                        Else
                            ' num is the first free column on the last page. For example, 8
                            ' departments give 8 Mod 6 = 2, so その他 goes into column 3.
                            Dim num As Integer = m_bumonNaibuID.Count Mod 6
                            num = num + 1
                            ' Only the header name of column num is set. The column's department
                            ' code is left as it is.
                            cZaiBumonGyosekiHyokaOutputHeaderData(j).C_ZaiBumonGyosekiHyokaOutputHeader( _
                            cZaiBumonGyosekiHyokaOutputHeaderData(j).C_ZaiBumonGyosekiHyokaOutputHeader.Rows.Count - 1)(String.Format("BumonName{0}", num)) = "その他"

                            ' The row for this line on the last page is found by its RenBan, taken
                            ' as m.Length, the number of pages that carry this line. The その他
                            ' amounts are written into column num of that row.
                            Dim gyosekiMeisaiRow() As CZaiBumonGyosekiHyokaOutputMeisaiData.C_ZaiBumonGyosekiHyokaOutputMeisaiRow = _
                                CType(cZaiBumonGyosekiHyokaOutputMeisaiData(j).C_ZaiBumonGyosekiHyokaOutputMeisai.Select(String.Format("GyoRenban = {0} And Edaban = {1} And RenBan={2}", _
                                                                                                                    meisai(k).GyoRenban, _
                                                                                                                    meisai(k).Edaban, _
                                                                                                                    m.Length)), _
                                                                                CZaiBumonGyosekiHyokaOutputMeisaiData.C_ZaiBumonGyosekiHyokaOutputMeisaiRow())
                            If 0 < gyosekiMeisaiRow.Length Then
                                gyosekiMeisaiRow(0)(String.Format("TogetsuKingaku{0}", num)) = _
                                        togetsuKingaku
                                gyosekiMeisaiRow(0)(String.Format("RuikeiKingaku{0}", num)) = _
                                        ruikeiKingaku
                            End If
                            newRenban = gyosekiMeisaiRow(0).Renban
                        End If

                    End If

                Next
                ' When an その他 page or column was written, the rows of that page are given the
                ' page-one account names line by line, matched by position in GyoRenban order.
                If newRenban <> 0 Then
                    Dim rows() As CZaiBumonGyosekiHyokaOutputMeisaiData.C_ZaiBumonGyosekiHyokaOutputMeisaiRow = _
                                CType(cZaiBumonGyosekiHyokaOutputMeisaiData(j).C_ZaiBumonGyosekiHyokaOutputMeisai.Select(String.Format("Renban = {0}", _
                                                                                                            newRenban), _
                                                                                                            "GyoRenban ASC"), _
                                                                CZaiBumonGyosekiHyokaOutputMeisaiData.C_ZaiBumonGyosekiHyokaOutputMeisaiRow())
                    For k = 0 To meisai.Length - 1
                        rows(k).KamokuName = meisai(k).KamokuName
                    Next
                End If
            End If

            ' Every non-zero amount in all six columns is divided by 1000 and passed to
            ' Math.RoundDown with 0 digits. For example, 1,234,567 becomes 1234.567 before
            ' rounding. Zero cells are skipped, and cells are read through NullReplace.NDec.
            For Each cZaiBumonGyosekiHyokaOutputMeisaiRow As DataRow In cZaiBumonGyosekiHyokaOutputMeisaiData(j).C_ZaiBumonGyosekiHyokaOutputMeisai.Rows
                For k2 As Integer = 1 To 6
                    If NullReplace.NDec(cZaiBumonGyosekiHyokaOutputMeisaiRow.Item(String.Format("TogetsuKingaku{0}", k2))) <> 0 Then
                        '単位に合わせて金額を調整する
                        cZaiBumonGyosekiHyokaOutputMeisaiRow.Item(String.Format("TogetsuKingaku{0}", k2)) = Math.RoundDown(NullReplace.NDec(cZaiBumonGyosekiHyokaOutputMeisaiRow.Item(String.Format("TogetsuKingaku{0}", k2))) / 1000, 0)
                    End If

                    If NullReplace.NDec(cZaiBumonGyosekiHyokaOutputMeisaiRow.Item(String.Format("RuikeiKingaku{0}", k2))) <> 0 Then
                        '単位に合わせて金額を調整する
                        cZaiBumonGyosekiHyokaOutputMeisaiRow.Item(String.Format("RuikeiKingaku{0}", k2)) = Math.RoundDown(NullReplace.NDec(cZaiBumonGyosekiHyokaOutputMeisaiRow.Item(String.Format("RuikeiKingaku{0}", k2))) / 1000, 0)
                    End If
                Next
            Next

            ' Once a month with data is found, the flag stays True and later months are no longer
            ' scanned. The check runs on the amounts already scaled by 1000.
            If gyosekiHyokaOutputResultData.OutputDataFlg = False Then
                Dim rows() As CZaiBumonGyosekiHyokaOutputMeisaiData.C_ZaiBumonGyosekiHyokaOutputMeisaiRow = _
                    CType(cZaiBumonGyosekiHyokaOutputMeisaiData(j).C_ZaiBumonGyosekiHyokaOutputMeisai.Select(), _
                            CZaiBumonGyosekiHyokaOutputMeisaiData.C_ZaiBumonGyosekiHyokaOutputMeisaiRow())
                Dim rowIndex As Integer
                For rowIndex = 0 To rows.Length - 1
                    ' A row counts as data when any of its twelve amount columns converts to a
                    ' non-zero Int32. The scan stops at the first such row.
                    If Convert.ToInt32(rows(rowIndex).TogetsuKingaku1) <> 0 OrElse _
                            Convert.ToInt32(rows(rowIndex).RuikeiKingaku1) <> 0 OrElse _
                            Convert.ToInt32(rows(rowIndex).TogetsuKingaku2) <> 0 OrElse _
                            Convert.ToInt32(rows(rowIndex).RuikeiKingaku2) <> 0 OrElse _
                            Convert.ToInt32(rows(rowIndex).TogetsuKingaku3) <> 0 OrElse _
                            Convert.ToInt32(rows(rowIndex).RuikeiKingaku3) <> 0 OrElse _
                            Convert.ToInt32(rows(rowIndex).TogetsuKingaku4) <> 0 OrElse _
                            Convert.ToInt32(rows(rowIndex).RuikeiKingaku4) <> 0 OrElse _
                            Convert.ToInt32(rows(rowIndex).TogetsuKingaku5) <> 0 OrElse _
                            Convert.ToInt32(rows(rowIndex).RuikeiKingaku5) <> 0 OrElse _
                            Convert.ToInt32(rows(rowIndex).TogetsuKingaku6) <> 0 OrElse _
                            Convert.ToInt32(rows(rowIndex).RuikeiKingaku6) <> 0 Then
                        gyosekiHyokaOutputResultData.OutputDataFlg = True
                        Exit For
                    End If
                Next

            End If
        Next
        '帳票データセット作成処理
        gyosekiHyokaOutputResultData.GyosekiHyokaOutputHeaderDs = cZaiBumonGyosekiHyokaOutputHeaderData


        ' In every month, Edaban 1 lines whose twelve amount columns are all null or zero are
        ' removed. Select returns an array, so removing rows inside the loop does not disturb the
        ' iteration.
        For ii = 0 To cZaiBumonGyosekiHyokaOutputMeisaiData.Length - 1

            Dim rows() As CZaiBumonGyosekiHyokaOutputMeisaiData.C_ZaiBumonGyosekiHyokaOutputMeisaiRow = _
                        CType(cZaiBumonGyosekiHyokaOutputMeisaiData(ii).C_ZaiBumonGyosekiHyokaOutputMeisai.Select("Edaban = 1"), _
                                CZaiBumonGyosekiHyokaOutputMeisaiData.C_ZaiBumonGyosekiHyokaOutputMeisaiRow())
            For rowIndex As Integer = 0 To rows.Length - 1
                Dim row As CZaiBumonGyosekiHyokaOutputMeisaiData.C_ZaiBumonGyosekiHyokaOutputMeisaiRow = rows(rowIndex)
                Dim broken As Boolean = False
                For kamokuIndex = 1 To 6
                    ' A DBNull cell is treated like zero, and the first non-zero cell keeps the
                    ' row.
                    If Not row("TogetsuKingaku" & CStr(kamokuIndex)) Is DBNull.Value AndAlso DirectCast(row("TogetsuKingaku" & CStr(kamokuIndex)), Decimal) <> 0 Then
                        broken = True
                        Exit For
                    End If
                    If Not row("RuikeiKingaku" & CStr(kamokuIndex)) Is DBNull.Value AndAlso DirectCast(row("RuikeiKingaku" & CStr(kamokuIndex)), Decimal) <> 0 Then
                        broken = True
                        Exit For
                    End If
                Next
                If Not broken Then
                    cZaiBumonGyosekiHyokaOutputMeisaiData(ii).C_ZaiBumonGyosekiHyokaOutputMeisai.RemoveC_ZaiBumonGyosekiHyokaOutputMeisaiRow(row)
                End If
            Next
        Next

        ' With no data in any month, the header data set assigned above is handed to
        ' MakeNoBumonResultData together with the rest of the result, and the detail data sets are
        ' not attached.
        If Not gyosekiHyokaOutputResultData.OutputDataFlg Then
            gyosekiHyokaOutputResultData = _
              MakeNoBumonResultData(userContext, gyosekiHyokaInputData, zaiTsukisuData, _
                                     jigyoNendoData, cmmJimushoInfoData, gyosekiHyokaOutputResultData)
        Else
            gyosekiHyokaOutputResultData.GyosekiHyokaOutputMeisaiDs = cZaiBumonGyosekiHyokaOutputMeisaiData
        End If
        Return gyosekiHyokaOutputResultData
    End Function
#End Region


End Class
