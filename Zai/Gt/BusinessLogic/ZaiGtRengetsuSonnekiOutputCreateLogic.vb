' Builds the data for a month-by-month profit-and-loss report: one header dataset and one detail
' dataset for each month from the input's TsukisuFrom to TsukisuTo. CreateReportData loads
' balances for period codes 1, 2 and 3, the report line order and the output style, and fills the
' inventory account list. It then calls RengetsuSonnekiOutputMeisai to build the detail rows, and
' afterwards rewrites paired inventory lines with recalculated debit and credit amounts, drops
' all-zero rows, sorts, removes tables the input switches off, aligns rule types and, when
' KingakuTanni is not 0, scales amounts to thousands. Instance fields carry state between these
' steps, so the order matters: tanaoroshiKamokuList must exist before the detail build, and the
' recalculation arrays can be read only after it.
Imports Jalnorex.Ixvorio.Framework.Library

''' <summary>
''' 月次損益計算資料出力ロジッククラス
''' </summary>
Public Class ZaiGtRengetsuSonnekiOutputCreateLogic
    Inherits Framework.BusinessLogic.BusinessLogicBase

#Region "定数"

    ''' <summary>
    ''' Copied into the result's ChohyoNumber near the end of CreateReportData, so every result
    ''' built on the normal path carries 1; the early-return path through MakeErrorResultData does
    ''' not set it.
    ''' </summary>
    Const ChohyoNumber As Integer = 1

    ' 期区分
    Const Zenki As Integer = 2
    ''' <summary>
    ''' Zenki and Zenzenki are the period codes tested in IsValidZandakaDataRH; they equal the kiKbn
    ''' values 2 and 3 that RengetsuSonnekiOutputMeisai passes to SelectKamokuZandaka for the
    ''' previous and pre-previous period balances, and the codes given to GetKamokuZandakaInfo
    ''' below.
    ''' </summary>
    Const Zenzenki As Integer = 3

#End Region

#Region "メンバ変数"

    ''' <summary>
    ''' 帳票順の行が各期で同一科目に特定できた事を示すフラグ
    ''' </summary>
    Private chohyoOrderExDataFlg As Boolean = False

    ''' <summary>
    ''' 月次損益計算資料の範囲指定合計科目の要素区分
    ''' </summary>
    Private rangeRengetsuPLZenkitaihiYoso As New ArrayList

    ''' <summary>
    ''' 棚卸項目勘定科目リスト取得用リスト
    ''' </summary>
    Private tanaoroshiKamokuList As List(Of Integer)

    ''' <summary>
    ''' 借方発生高（再計算結果格納用）
    ''' </summary>
    Private kariHasseiReCalcMeisai() As Fw2.Data.CZaiRengetsuSonnekiOutputMeisaiData

    ''' <summary>
    ''' 貸方発生高（再計算結果格納用）
    ''' </summary>
    Private kashiHasseiReCalcMeisai() As Fw2.Data.CZaiRengetsuSonnekiOutputMeisaiData

#End Region

#Region "パブリックメソッド"

    ''' <summary>
    ''' 業務固有帳票用データの作成を行う
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト情報</param>
    ''' <param name="rengetsuSonnekiInputData">画面上の入力項目データ</param>
    ''' <returns>業務固有帳票用データ</returns>
    Public Function CreateReportData(ByVal userContext As Framework.Data.UserContextData, ByVal rengetsuSonnekiInputData As Gt.Data.ZaiGtRengetsuSonnekiInputData) As Gt.Data.ZaiGtRengetsuSonnekiResultData

        ' Starts empty; it is filled either by MakeErrorResultData when no report line is in use,
        ' or by the rest of this method with header, detail, style and the echoed input
        ' selections.
        Dim resultData As New Gt.Data.ZaiGtRengetsuSonnekiResultData

        '範囲指定合計科目の要素区分を取得
        Dim gokeiKamokuLogic As New Fw.BusinessLogic.ZaiFwGokeiKamokuLogic
        Dim seizoGenkaGokeiKamokuData As Fw.Data.ZaiGokeiKamokuData
        ' The YosoKbn values of the totals registered under "RangeRengetsuPLSeizoGenka" go into
        ' the rangeRengetsuPLZenkitaihiYoso field. RengetsuSonnekiOutputMeisai compares each total
        ' line's GokeiYosoKbn with this list to decide whether the total's name is written to
        ' KamokuName with account-style lines or to GokeiName with a total rule.
        seizoGenkaGokeiKamokuData = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "RangeRengetsuPLSeizoGenka")
        If seizoGenkaGokeiKamokuData IsNot Nothing Then
            For i As Integer = 0 To seizoGenkaGokeiKamokuData.M_ZaiGokeiKamoku.Count - 1
                ' Rows with a null YosoKbn are skipped, and a Nothing result leaves the list as it
                ' is, so every total is then laid out as a plain total.
                If Not seizoGenkaGokeiKamokuData.M_ZaiGokeiKamoku(i).IsYosoKbnNull() Then
                    rangeRengetsuPLZenkitaihiYoso.Add(seizoGenkaGokeiKamokuData.M_ZaiGokeiKamoku(i).YosoKbn)
                End If
            Next
        End If

        '残高情報取得
        Dim zandakaLogic As New Fw2.BusinessLogic.ZaiFw2ZandakaLogic
        ' The account balance tables are read by column name later: Zandaka{n}, HasseiGaku{n},
        ' KarikataHasseiGaku{n} and KashikataHasseiGaku{n} for n from 1 to 13, each also with a
        ' KessanNashi suffix chosen by the input's KessanShiwake.
        Dim kamokuTokiZandakaData As Fw2.Data.CZaiKamokuZandakaData = Nothing
        Dim kamokuZenkiZandakaData As Fw2.Data.CZaiKamokuZandakaData = Nothing
        Dim kamokuZenzenkiZandakaData As Fw2.Data.CZaiKamokuZandakaData = Nothing
        ' Period codes 1, 2 and 3 load the current, previous and pre-previous period account
        ' balances; the same codes are later passed as kiKbn to SelectKamokuZandaka to decide
        ' which rows of each period take part.
        kamokuTokiZandakaData = zandakaLogic.GetKamokuZandakaInfo(userContext, 1, Nothing, Nothing, 0)
        kamokuZenkiZandakaData = zandakaLogic.GetKamokuZandakaInfo(userContext, 2, Nothing, Nothing, 0)
        kamokuZenzenkiZandakaData = zandakaLogic.GetKamokuZandakaInfo(userContext, 3, Nothing, Nothing, 0)

        Dim gokeiKamokuTokiZandakaData As Fw2.Data.CZaiGokeiKamokuZandakaData = Nothing
        Dim gokeiKamokuZenkiZandakaData As Fw2.Data.CZaiGokeiKamokuZandakaData = Nothing
        Dim gokeiKamokuZenzenkiZandakaData As Fw2.Data.CZaiGokeiKamokuZandakaData = Nothing
        ' Total-account balances for the same three periods; total lines are summed from these
        ' tables, matched by GokeiNaibuID, instead of being summed from account balances.
        gokeiKamokuTokiZandakaData = zandakaLogic.GetGokeiKamokuZandakaInfo(userContext, 1)
        gokeiKamokuZenkiZandakaData = zandakaLogic.GetGokeiKamokuZandakaInfo(userContext, 2)
        gokeiKamokuZenzenkiZandakaData = zandakaLogic.GetGokeiKamokuZandakaInfo(userContext, 3)

        '月数情報取得
        Dim tsukisuLogic As New Fw.BusinessLogic.ZaiFwTsukisuCalcLogic
        Dim tsukisuData As Fw.Data.CZaiTsukisuData = Nothing
        ' Month information for period code 1 only; RengetsuSonnekiOutputHeader filters it by
        ' KiKbn 1, Tsukisu and YukoKbn to get the KikanTo date of each month.
        tsukisuData = tsukisuLogic.GetTsukiInfo(userContext, 1)

        ' 帳票出力順序を取得
        Dim chohyoOrderExData As Fw.Data.VZaiChohyoOrderExData = Me.GetChohyoOrderExData(userContext)

        ' GetChohyoOrderExData already removed tables 1 and 2 and unused lines. With nothing left
        ' there is no report to build, so the method returns at once.
        If chohyoOrderExData.V_ZaiChohyoOrderEx.Count = 0 Then
            ' The error result has one-element header and detail arrays whose element is Nothing
            ' and OutputDataFlg False; none of the later steps run.
            resultData = MakeErrorResultData(resultData)

            Return resultData
        End If

        '出力スタイル情報取得
        Dim outputStyleDac As New Fw.DataAccess.ZaiOutputStyleDac
        Dim outputStyleDacData As Fw.Data.ZaiOutputStyleData
        ' Output style rows for the office and client. RengetsuSonnekiOutputMeisai reads
        ' outputStyleRows(0) for the RengetsuPLKessanKingakuOutput and
        ' RengetsuPLSeizoGenkaKoseihiBunbo flags, so the style table needs at least one row.
        outputStyleDacData = DirectCast(outputStyleDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), Fw.Data.ZaiOutputStyleData)

        '棚卸科目の勘定科目行を格納する
        Dim kanjoKamokuDataArray As New ArrayList
        Dim kanjoKamokuLogic As New Fw.BusinessLogic.ZaiFwKanjoKamokuLogic
        Dim seihinTanaoroshiKengenKanjoKamokuData As Fw.Data.ZaiKanjoKamokuData
        ' Inventory accounts are gathered from the element IDs RangeSeihinTanaoroshi,
        ' RangeShohinTanaoroshi, RangeKengyoGenkaTanaoroshi, RangeZairyoTanaoroshi and
        ' RangeShikakarihinTanaoroshi in that fixed order. kanjoKamokuDataArray keeps the
        ' concatenated order, repeats included, because the pairing loop below takes its entries
        ' two at a time by position.
        seihinTanaoroshiKengenKanjoKamokuData = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeSeihinTanaoroshi")

        If (seihinTanaoroshiKengenKanjoKamokuData IsNot Nothing) Then
            Dim kamokuTanaoroshiRows() As Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
            ' Select with an empty filter and a sort string returns every row of the group ordered
            ' by KamokuNaibuID ascending, so within one group the lower ID is the first account of
            ' each pair.
            kamokuTanaoroshiRows = DirectCast(seihinTanaoroshiKengenKanjoKamokuData.M_ZaiKanjoKamoku.Select("", "KamokuNaibuID ASC"), Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
            For i As Integer = 0 To kamokuTanaoroshiRows.Length - 1
                kanjoKamokuDataArray.Add(kamokuTanaoroshiRows(i))
            Next
        End If

        Dim shohinTanaoroshiKengenKanjoKamokuData As Fw.Data.ZaiKanjoKamokuData
        ' Appended directly after the previous group. A group with an odd row count shifts the
        ' pairing into the next group, e.g. IDs 101, 102, 103 followed by 201 form the pairs
        ' (101,102) and (103,201).
        shohinTanaoroshiKengenKanjoKamokuData = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeShohinTanaoroshi")
        If (shohinTanaoroshiKengenKanjoKamokuData IsNot Nothing) Then
            Dim kamokuTanaoroshiRows() As Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
            kamokuTanaoroshiRows = DirectCast(shohinTanaoroshiKengenKanjoKamokuData.M_ZaiKanjoKamoku.Select("", "KamokuNaibuID ASC"), Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
            For i As Integer = 0 To kamokuTanaoroshiRows.Length - 1
                kanjoKamokuDataArray.Add(kamokuTanaoroshiRows(i))
            Next
        End If

        Dim kengyoGenkaTanaoroshiKengenKanjoKamokuData As Fw.Data.ZaiKanjoKamokuData
        kengyoGenkaTanaoroshiKengenKanjoKamokuData = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeKengyoGenkaTanaoroshi")
        If (kengyoGenkaTanaoroshiKengenKanjoKamokuData IsNot Nothing) Then
            Dim kamokuTanaoroshiRows() As Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
            kamokuTanaoroshiRows = DirectCast(kengyoGenkaTanaoroshiKengenKanjoKamokuData.M_ZaiKanjoKamoku.Select("", "KamokuNaibuID ASC"), Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
            For i As Integer = 0 To kamokuTanaoroshiRows.Length - 1
                kanjoKamokuDataArray.Add(kamokuTanaoroshiRows(i))
            Next
        End If

        Dim zairyoTanaoroshiKengenKanjoKamokuData As Fw.Data.ZaiKanjoKamokuData
        zairyoTanaoroshiKengenKanjoKamokuData = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeZairyoTanaoroshi")
        If (zairyoTanaoroshiKengenKanjoKamokuData IsNot Nothing) Then
            Dim kamokuTanaoroshiRows() As Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
            kamokuTanaoroshiRows = DirectCast(zairyoTanaoroshiKengenKanjoKamokuData.M_ZaiKanjoKamoku.Select("", "KamokuNaibuID ASC"), Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
            For i As Integer = 0 To kamokuTanaoroshiRows.Length - 1
                kanjoKamokuDataArray.Add(kamokuTanaoroshiRows(i))
            Next
        End If

        Dim shikakarihinTanaoroshiKengenKanjoKamokuData As Fw.Data.ZaiKanjoKamokuData
        shikakarihinTanaoroshiKengenKanjoKamokuData = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeShikakarihinTanaoroshi")
        If (shikakarihinTanaoroshiKengenKanjoKamokuData IsNot Nothing) Then
            Dim kamokuTanaoroshiRows() As Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
            kamokuTanaoroshiRows = DirectCast(shikakarihinTanaoroshiKengenKanjoKamokuData.M_ZaiKanjoKamoku.Select("", "KamokuNaibuID ASC"), Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
            For i As Integer = 0 To kamokuTanaoroshiRows.Length - 1
                kanjoKamokuDataArray.Add(kamokuTanaoroshiRows(i))
            Next
        End If

        '重複要素を除く
        tanaoroshiKamokuList = New List(Of Integer)
        For Each kanjoKamokuRow As Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow In kanjoKamokuDataArray
            ' tanaoroshiKamokuList is the de-duplicated set of these IDs. It must be built before
            ' RengetsuSonnekiOutputMeisai runs, because that method and SelectKamokuZandaka both
            ' consult it: inventory accounts are kept even without balances and receive
            ' recalculated debit and credit rows.
            If Not tanaoroshiKamokuList.Contains(kanjoKamokuRow.KamokuNaibuID) Then
                tanaoroshiKamokuList.Add(kanjoKamokuRow.KamokuNaibuID)
            End If
        Next

        '月次損益計算資料用明細データをセットする
        Dim rengetsuSonnekiOutputMeisaiDs() As Fw2.Data.CZaiRengetsuSonnekiOutputMeisaiData
        ' Returns one detail dataset per month from TsukisuFrom to TsukisuTo. As a side effect it
        ' replaces the kariHasseiReCalcMeisai and kashiHasseiReCalcMeisai fields with recalculated
        ' debit and credit rows for inventory accounts, index for index with the returned array,
        ' which the pairing loop below reads.
        rengetsuSonnekiOutputMeisaiDs = Me.RengetsuSonnekiOutputMeisai(userContext, outputStyleDacData, kamokuTokiZandakaData, _
                                            kamokuZenkiZandakaData, kamokuZenzenkiZandakaData, _
                                            gokeiKamokuTokiZandakaData, gokeiKamokuZenkiZandakaData, gokeiKamokuZenzenkiZandakaData, _
                                            chohyoOrderExData, rengetsuSonnekiInputData, tsukisuData)

        '一般科目の行を抽出
        Dim syoriChohyoOrderExRow() As Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
        ' Only account lines (GyoKbn '0') can refer to an inventory account ID, so the pairing
        ' loop scans just these lines.
        syoriChohyoOrderExRow = DirectCast(chohyoOrderExData.V_ZaiChohyoOrderEx.Select("GyoKbn = '0'"), Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())

        Dim tokiTsukisu As Integer
        ' tokiTsukisu is the month number of dataset i: it starts at TsukisuFrom and rises by one
        ' at the end of each outer pass, so dataset 0 is month TsukisuFrom, dataset 1 the
        ' following month, and so on.
        tokiTsukisu = rengetsuSonnekiInputData.TsukisuFrom
        Dim outputStyleRows() As Fw.Data.ZaiOutputStyleData.M_ZaiOutputStyleRow '出力スタイル
        outputStyleRows = DirectCast(outputStyleDacData.M_ZaiOutputStyle.Select(), Fw.Data.ZaiOutputStyleData.M_ZaiOutputStyleRow())

        ' Declared outside the loops so that the rows detached inside the search loop are still
        ' reachable by the checkFlg block that fills and re-adds them.
        Dim newKariMeisaiRowSymae As Fw2.Data.CZaiRengetsuSonnekiOutputMeisaiData.C_ZaiRengetsuSonnekiOutputMeisaiRow = Nothing
        Dim newKariMeisaiRowStsugi As Fw2.Data.CZaiRengetsuSonnekiOutputMeisaiData.C_ZaiRengetsuSonnekiOutputMeisaiRow = Nothing

        '明細生成後、棚卸科目の組が存在する場合は発生高で金額を置き換える
        For i As Integer = 0 To rengetsuSonnekiOutputMeisaiDs.Length - 1
            ' Inventory accounts are taken two at a time by position. The first account of a pair
            ' (symae) receives the combined debit occurrence of both accounts, the second (stsugi)
            ' the combined credit occurrence of both.
            For intKamokuCnt As Integer = 0 To kanjoKamokuDataArray.Count - 1 Step 2
                Dim symaeKamokuNaibuId As Integer = 0 '前の科目
                Dim stsugiKamokuNaibuId As Integer = 0 '次の科目
                Dim checkFlg As Boolean = False '前の科目と次の科目が見つかったか判定するフラグ
                ' Both signs start at 1 for every pair and turn to -1 only when the sign rule
                ' below applies to that account's first account line.
                Dim symaeOutputKbn As Integer = 1 '前の科目の符号
                Dim stsugiOutputKbn As Integer = 1 '次の科目の符号
                ' When the list has an odd count the last step has no partner; both IDs stay 0, so
                ' only a line whose InyoKamokuNaibuID is 0 could match.
                If intKamokuCnt < kanjoKamokuDataArray.Count - 1 Then
                    symaeKamokuNaibuId = DirectCast(kanjoKamokuDataArray(intKamokuCnt), Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow).KamokuNaibuID
                    stsugiKamokuNaibuId = DirectCast(kanjoKamokuDataArray(intKamokuCnt + 1), Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow).KamokuNaibuID
                End If

                For intCount As Integer = 0 To syoriChohyoOrderExRow.Length - 1
                    ' Work begins at the first account line that refers to either account of the
                    ' pair; after handling it the search stops, so each pair is processed at most
                    ' once per month.
                    If syoriChohyoOrderExRow(intCount).InyoKamokuNaibuID = symaeKamokuNaibuId OrElse _
                       syoriChohyoOrderExRow(intCount).InyoKamokuNaibuID = stsugiKamokuNaibuId Then '該当科目が前の科目又は次の科目であるか確認
                        Dim chohyoOrderExRow() As Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
                        ' Sign for the first account: -1 when exactly one of KamokuTotalSeifuKbn
                        ' and SeifuKbn on its first account line is 'M', otherwise 1. For example
                        ' 'M' with any other value gives -1, and 'M' with 'M' gives 1. If the
                        ' account has no account line, the sign stays 1.
                        chohyoOrderExRow = DirectCast(chohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format("GyoKbn = '0' AND InyoKamokuNaibuID = {0}", symaeKamokuNaibuId)), Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())
                        If 0 < chohyoOrderExRow.Length Then '前の科目
                            If chohyoOrderExRow(0).KamokuTotalSeifuKbn.Equals("M") AndAlso Not (chohyoOrderExRow(0).SeifuKbn.Equals("M")) Then
                                symaeOutputKbn = -1
                            ElseIf Not chohyoOrderExRow(0).KamokuTotalSeifuKbn.Equals("M") AndAlso chohyoOrderExRow(0).SeifuKbn.Equals("M") Then
                                symaeOutputKbn = -1
                            End If
                        End If
                        ' Same sign rule, applied to the second account of the pair.
                        chohyoOrderExRow = DirectCast(chohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format("GyoKbn = '0' AND InyoKamokuNaibuID = {0}", stsugiKamokuNaibuId)), Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())
                        If 0 < chohyoOrderExRow.Length Then '次の科目
                            If chohyoOrderExRow(0).KamokuTotalSeifuKbn.Equals("M") AndAlso Not (chohyoOrderExRow(0).SeifuKbn.Equals("M")) Then
                                stsugiOutputKbn = -1
                            ElseIf Not chohyoOrderExRow(0).KamokuTotalSeifuKbn.Equals("M") AndAlso chohyoOrderExRow(0).SeifuKbn.Equals("M") Then
                                stsugiOutputKbn = -1
                            End If
                        End If
                        ' Both accounts' detail rows in dataset i are looked up by KamokuNaibuID;
                        ' RengetsuSonnekiOutputMeisai sets that column from the line row chosen by
                        ' CheckChohyoOrderExRow.
                        Dim kariMeisaiRowSymae() As Fw2.Data.CZaiRengetsuSonnekiOutputMeisaiData.C_ZaiRengetsuSonnekiOutputMeisaiRow = DirectCast(rengetsuSonnekiOutputMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai.Select(String.Format("KamokuNaibuID = {0}", symaeKamokuNaibuId)), Fw2.Data.CZaiRengetsuSonnekiOutputMeisaiData.C_ZaiRengetsuSonnekiOutputMeisaiRow())
                        Dim kariMeisaiRowStsugi() As Fw2.Data.CZaiRengetsuSonnekiOutputMeisaiData.C_ZaiRengetsuSonnekiOutputMeisaiRow = DirectCast(rengetsuSonnekiOutputMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai.Select(String.Format("KamokuNaibuID = {0}", stsugiKamokuNaibuId)), Fw2.Data.CZaiRengetsuSonnekiOutputMeisaiData.C_ZaiRengetsuSonnekiOutputMeisaiRow())
                        ' If either row is absent the Exit For leaves the search with checkFlg
                        ' still False, so this pair is left unchanged for this month.
                        If kariMeisaiRowSymae.Length = 0 OrElse kariMeisaiRowStsugi.Length = 0 Then Exit For '該当科目が1つでも無ければ処理はしない

                        '追加用新規行取得
                        newKariMeisaiRowSymae = rengetsuSonnekiOutputMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai.NewC_ZaiRengetsuSonnekiOutputMeisaiRow()
                        newKariMeisaiRowStsugi = rengetsuSonnekiOutputMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai.NewC_ZaiRengetsuSonnekiOutputMeisaiRow()

                        ' The current rows are copied into fresh rows and the originals removed.
                        ' The copies are filled with new month amounts and appended again below,
                        ' so they end up at the end of the table until the later sort puts them
                        ' back among their lines.
                        newKariMeisaiRowSymae.ItemArray = kariMeisaiRowSymae(0).ItemArray
                        newKariMeisaiRowStsugi.ItemArray = kariMeisaiRowStsugi(0).ItemArray

                        rengetsuSonnekiOutputMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai.RemoveC_ZaiRengetsuSonnekiOutputMeisaiRow(kariMeisaiRowSymae(0))
                        rengetsuSonnekiOutputMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai.RemoveC_ZaiRengetsuSonnekiOutputMeisaiRow(kariMeisaiRowStsugi(0))
                        ' checkFlg is set only after both rows were found and detached, which
                        ' guarantees that the block below re-adds exactly these two rows.
                        checkFlg = True

                        Exit For
                    End If
                Next
                If checkFlg Then
                    '借方発生高（再計算分）を取得
                    Dim kariHasseiReCalcMeisaiSymae() As Fw2.Data.CZaiRengetsuSonnekiOutputMeisaiData.C_ZaiRengetsuSonnekiOutputMeisaiRow = DirectCast(kariHasseiReCalcMeisai(i).C_ZaiRengetsuSonnekiOutputMeisai.Select(String.Format("HyoKbn = {0} AND GyoRenban = {1} AND GyoKbn = 0 AND KamokuNaibuID = {2}", newKariMeisaiRowSymae.HyoKbn, newKariMeisaiRowSymae.GyoRenban, symaeKamokuNaibuId)), Fw2.Data.CZaiRengetsuSonnekiOutputMeisaiData.C_ZaiRengetsuSonnekiOutputMeisaiRow())
                    Dim kariHasseiReCalcMeisaiStsugi() As Fw2.Data.CZaiRengetsuSonnekiOutputMeisaiData.C_ZaiRengetsuSonnekiOutputMeisaiRow = DirectCast(kariHasseiReCalcMeisai(i).C_ZaiRengetsuSonnekiOutputMeisai.Select(String.Format("HyoKbn = {0} AND GyoRenban = {1} AND GyoKbn = 0 AND KamokuNaibuID = {2}", newKariMeisaiRowStsugi.HyoKbn, newKariMeisaiRowStsugi.GyoRenban, stsugiKamokuNaibuId)), Fw2.Data.CZaiRengetsuSonnekiOutputMeisaiData.C_ZaiRengetsuSonnekiOutputMeisaiRow())
                    '貸方発生高（再計算分）を取得
                    Dim kashiHasseiReCalcMeisaiSymae() As Fw2.Data.CZaiRengetsuSonnekiOutputMeisaiData.C_ZaiRengetsuSonnekiOutputMeisaiRow = DirectCast(kashiHasseiReCalcMeisai(i).C_ZaiRengetsuSonnekiOutputMeisai.Select(String.Format("HyoKbn = {0} AND GyoRenban = {1} AND GyoKbn = 0 AND KamokuNaibuID = {2}", newKariMeisaiRowSymae.HyoKbn, newKariMeisaiRowSymae.GyoRenban, symaeKamokuNaibuId)), Fw2.Data.CZaiRengetsuSonnekiOutputMeisaiData.C_ZaiRengetsuSonnekiOutputMeisaiRow())
                    Dim kashiHasseiReCalcMeisaiStsugi() As Fw2.Data.CZaiRengetsuSonnekiOutputMeisaiData.C_ZaiRengetsuSonnekiOutputMeisaiRow = DirectCast(kashiHasseiReCalcMeisai(i).C_ZaiRengetsuSonnekiOutputMeisai.Select(String.Format("HyoKbn = {0} AND GyoRenban = {1} AND GyoKbn = 0 AND KamokuNaibuID = {2}", newKariMeisaiRowStsugi.HyoKbn, newKariMeisaiRowStsugi.GyoRenban, stsugiKamokuNaibuId)), Fw2.Data.CZaiRengetsuSonnekiOutputMeisaiData.C_ZaiRengetsuSonnekiOutputMeisaiRow())
                    ' For each month from 1 to this dataset's month number the Kingaku cells are
                    ' rewritten; months after tokiTsukisu keep the values copied from the original
                    ' rows.
                    For intCount As Integer = 1 To tokiTsukisu
                        Dim columnName As String = String.Format("Kingaku{0}", intCount)

                        ' First account: both accounts' debits times its sign. Example: debits 300
                        ' and 200 with sign 1 give 500. Values are read through NullReplace.NDec,
                        ' and no RoundDown is applied here, unlike the other Kingaku cells; the
                        ' later thousand scaling still applies.
                        newKariMeisaiRowSymae(columnName) = (NullReplace.NDec(kariHasseiReCalcMeisaiSymae(0)(columnName)) + NullReplace.NDec(kariHasseiReCalcMeisaiStsugi(0)(columnName))) * symaeOutputKbn
                        ' Second account: both accounts' credits times its own sign. Example:
                        ' credits 50 and 0 with sign -1 give -50.
                        newKariMeisaiRowStsugi(columnName) = (NullReplace.NDec(kashiHasseiReCalcMeisaiSymae(0)(columnName)) + NullReplace.NDec(kashiHasseiReCalcMeisaiStsugi(0)(columnName))) * stsugiOutputKbn
                    Next
                    ' Re-added to the same month's table, so the filter and sort steps below treat
                    ' them like any other row.
                    rengetsuSonnekiOutputMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai.AddC_ZaiRengetsuSonnekiOutputMeisaiRow(newKariMeisaiRowSymae)
                    rengetsuSonnekiOutputMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai.AddC_ZaiRengetsuSonnekiOutputMeisaiRow(newKariMeisaiRowStsugi)

                End If
            Next

            ' Moves to the next month number in step with dataset index i.
            tokiTsukisu += 1
        Next

        '月次損益計算資料ヘッダーデータセット
        resultData.RengetsuSonnekiOutputHeaderDs = Me.RengetsuSonnekiOutputHeader(userContext, rengetsuSonnekiInputData, tsukisuData)

        '新しい配列を用意し、出力対象の行のみ追加
        Dim retakeMeisaiKariHasseiMeisaiDs(rengetsuSonnekiOutputMeisaiDs.Length - 1) As Fw2.Data.CZaiRengetsuSonnekiOutputMeisaiData
        ' One empty dataset per month receives only the rows that have something to print; the
        ' source datasets are left untouched.
        For i As Integer = 0 To retakeMeisaiKariHasseiMeisaiDs.Length - 1
            retakeMeisaiKariHasseiMeisaiDs(i) = New Fw2.Data.CZaiRengetsuSonnekiOutputMeisaiData
        Next

        For outputMeisainum As Integer = 0 To rengetsuSonnekiOutputMeisaiDs.Length - 1
            Dim meisaiRows() As Fw2.Data.CZaiRengetsuSonnekiOutputMeisaiData.C_ZaiRengetsuSonnekiOutputMeisaiRow
            ' The code assumes an OutputKbn 3 row is directly followed by its OutputKbn 4 and
            ' OutputKbn 5 rows, the order in which RengetsuSonnekiOutputMeisai adds them; the
            ' inventory rewrite above moves only OutputKbn 0 rows.
            meisaiRows = DirectCast(rengetsuSonnekiOutputMeisaiDs(outputMeisainum).C_ZaiRengetsuSonnekiOutputMeisai.Select(), Fw2.Data.CZaiRengetsuSonnekiOutputMeisaiData.C_ZaiRengetsuSonnekiOutputMeisaiRow())

            For kariOutputMeisainum As Integer = 0 To meisaiRows.Length - 1
                Dim kariMeisaiRow As Fw2.Data.CZaiRengetsuSonnekiOutputMeisaiData.C_ZaiRengetsuSonnekiOutputMeisaiRow = meisaiRows(kariOutputMeisainum)
                ' Decides whether the row is kept; IsNotAllKingakuZero looks at month amounts,
                ' Ruikei and, depending on KingakuTanni, the averages and previous-year
                ' cumulative.
                Dim hyojiSetteiTaishogaiCheck As Boolean = False

                '金額が設定されているか確認
                hyojiSetteiTaishogaiCheck = IsNotAllKingakuZero(kariMeisaiRow, rengetsuSonnekiInputData.KingakuTanni)

                ' An OutputKbn 3 total that is all zero is still kept when either of its two
                ' following rows, the previous-year row or the comparison row, has a non-zero
                ' value.
                If kariMeisaiRow.OutputKbn = 3 AndAlso hyojiSetteiTaishogaiCheck = False Then
                    hyojiSetteiTaishogaiCheck = IsNotAllKingakuZero(meisaiRows(kariOutputMeisainum + 1), rengetsuSonnekiInputData.KingakuTanni)

                    If hyojiSetteiTaishogaiCheck = False Then
                        hyojiSetteiTaishogaiCheck = IsNotAllKingakuZero(meisaiRows(kariOutputMeisainum + 2), rengetsuSonnekiInputData.KingakuTanni)
                    End If
                End If

                ' A kept row is copied by ItemArray into the month's new dataset, which has the
                ' same table type.
                If hyojiSetteiTaishogaiCheck Then
                    Dim newKariMeisaiRow As Fw2.Data.CZaiRengetsuSonnekiOutputMeisaiData.C_ZaiRengetsuSonnekiOutputMeisaiRow
                    newKariMeisaiRow = retakeMeisaiKariHasseiMeisaiDs(outputMeisainum).C_ZaiRengetsuSonnekiOutputMeisai.NewC_ZaiRengetsuSonnekiOutputMeisaiRow()
                    newKariMeisaiRow.ItemArray = kariMeisaiRow.ItemArray
                    retakeMeisaiKariHasseiMeisaiDs(outputMeisainum).C_ZaiRengetsuSonnekiOutputMeisai.AddC_ZaiRengetsuSonnekiOutputMeisaiRow(newKariMeisaiRow)

                    ' For an OutputKbn 3 total the two following rows are copied as well, so the
                    ' three rows are always kept together.
                    If kariMeisaiRow.OutputKbn = 3 Then
                        Dim newKariMeisaiRowZennenKoseihi As Fw2.Data.CZaiRengetsuSonnekiOutputMeisaiData.C_ZaiRengetsuSonnekiOutputMeisaiRow
                        newKariMeisaiRowZennenKoseihi = retakeMeisaiKariHasseiMeisaiDs(outputMeisainum).C_ZaiRengetsuSonnekiOutputMeisai.NewC_ZaiRengetsuSonnekiOutputMeisaiRow()

                        Dim newKariMeisaiRowKoseihi As Fw2.Data.CZaiRengetsuSonnekiOutputMeisaiData.C_ZaiRengetsuSonnekiOutputMeisaiRow
                        newKariMeisaiRowKoseihi = retakeMeisaiKariHasseiMeisaiDs(outputMeisainum).C_ZaiRengetsuSonnekiOutputMeisai.NewC_ZaiRengetsuSonnekiOutputMeisaiRow()

                        newKariMeisaiRowZennenKoseihi.ItemArray = meisaiRows(kariOutputMeisainum + 1).ItemArray
                        newKariMeisaiRowKoseihi.ItemArray = meisaiRows(kariOutputMeisainum + 2).ItemArray
                        retakeMeisaiKariHasseiMeisaiDs(outputMeisainum).C_ZaiRengetsuSonnekiOutputMeisai.AddC_ZaiRengetsuSonnekiOutputMeisaiRow(newKariMeisaiRowZennenKoseihi)
                        retakeMeisaiKariHasseiMeisaiDs(outputMeisainum).C_ZaiRengetsuSonnekiOutputMeisai.AddC_ZaiRengetsuSonnekiOutputMeisaiRow(newKariMeisaiRowKoseihi)

                        ' Advancing the loop index by 2 skips the rows already copied, so they are
                        ' not tested again on their own.
                        kariOutputMeisainum += 2
                    End If
                Else
                    ' A dropped triple is skipped as a whole in the same way, so its OutputKbn 4
                    ' and 5 rows never survive without their total.
                    If kariMeisaiRow.OutputKbn = 3 Then
                        kariOutputMeisainum += 2
                    End If
                End If
            Next
        Next

        '表区分、行連番、行区分、科目コード順に並べ替える
        Dim sortedMeisaiDs(retakeMeisaiKariHasseiMeisaiDs.Length - 1) As Fw2.Data.CZaiRengetsuSonnekiOutputMeisaiData
        ' The filtered rows are copied once more, this time in HyoKbn, GyoRenban, GyoKbn and
        ' KamokuCode order; this also returns the re-added inventory rows to their place among the
        ' lines.
        For i As Integer = 0 To sortedMeisaiDs.Length - 1
            sortedMeisaiDs(i) = New Fw2.Data.CZaiRengetsuSonnekiOutputMeisaiData
        Next
        For i As Integer = 0 To retakeMeisaiKariHasseiMeisaiDs.Length - 1
            Dim sortedRows() As Fw2.Data.CZaiRengetsuSonnekiOutputMeisaiData.C_ZaiRengetsuSonnekiOutputMeisaiRow
            ' KamokuCode is a string column, so the last sort key compares codes as text,
            ' including the "****" code of merged lines.
            sortedRows = DirectCast(retakeMeisaiKariHasseiMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai.Select("", "HyoKbn ASC, GyoRenban ASC, GyoKbn ASC, KamokuCode ASC"), Fw2.Data.CZaiRengetsuSonnekiOutputMeisaiData.C_ZaiRengetsuSonnekiOutputMeisaiRow())
            For sortedRowsCount As Integer = 0 To sortedRows.Length - 1
                Dim newKariMeisaiRow As Fw2.Data.CZaiRengetsuSonnekiOutputMeisaiData.C_ZaiRengetsuSonnekiOutputMeisaiRow
                newKariMeisaiRow = sortedMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai.NewC_ZaiRengetsuSonnekiOutputMeisaiRow()
                newKariMeisaiRow.ItemArray = sortedRows(sortedRowsCount).ItemArray
                sortedMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai.AddC_ZaiRengetsuSonnekiOutputMeisaiRow(newKariMeisaiRow)
            Next
        Next

        '出力しない表区分の行を削除する
        For i As Integer = 0 To sortedMeisaiDs.Length - 1
            ' Input value 1 removes whole tables: HyoKbn 3 when SonnekiKeisanshoKbn is 1, HyoKbn 4
            ' only when SonnekiKeisanshoKbn and HanbaiIppankanrihiKbn are both 1, and HyoKbn 5
            ' when SeizoGenkaKbn is 1.
            If rengetsuSonnekiInputData.SonnekiKeisanshoKbn = 1 Then
                Dim kyoRows() As Fw2.Data.CZaiRengetsuSonnekiOutputMeisaiData.C_ZaiRengetsuSonnekiOutputMeisaiRow
                ' Rows are collected with Select first and removed afterwards, so removal does not
                ' disturb the iteration.
                kyoRows = DirectCast(sortedMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai.Select("HyoKbn = 3"), Fw2.Data.CZaiRengetsuSonnekiOutputMeisaiData.C_ZaiRengetsuSonnekiOutputMeisaiRow())
                For ColumnCount As Integer = 0 To kyoRows.Length - 1
                    sortedMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai.RemoveC_ZaiRengetsuSonnekiOutputMeisaiRow(kyoRows(ColumnCount))
                Next
            End If
            If rengetsuSonnekiInputData.SonnekiKeisanshoKbn = 1 AndAlso rengetsuSonnekiInputData.HanbaiIppankanrihiKbn = 1 Then
                Dim kyoRows() As Fw2.Data.CZaiRengetsuSonnekiOutputMeisaiData.C_ZaiRengetsuSonnekiOutputMeisaiRow
                kyoRows = DirectCast(sortedMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai.Select("HyoKbn = 4"), Fw2.Data.CZaiRengetsuSonnekiOutputMeisaiData.C_ZaiRengetsuSonnekiOutputMeisaiRow())
                For ColumnCount As Integer = 0 To kyoRows.Length - 1
                    sortedMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai.RemoveC_ZaiRengetsuSonnekiOutputMeisaiRow(kyoRows(ColumnCount))
                Next
            End If
            If rengetsuSonnekiInputData.SeizoGenkaKbn = 1 Then
                Dim kyoRows() As Fw2.Data.CZaiRengetsuSonnekiOutputMeisaiData.C_ZaiRengetsuSonnekiOutputMeisaiRow
                kyoRows = DirectCast(sortedMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai.Select("HyoKbn = 5"), Fw2.Data.CZaiRengetsuSonnekiOutputMeisaiData.C_ZaiRengetsuSonnekiOutputMeisaiRow())
                For ColumnCount As Integer = 0 To kyoRows.Length - 1
                    sortedMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai.RemoveC_ZaiRengetsuSonnekiOutputMeisaiRow(kyoRows(ColumnCount))
                Next
            End If
        Next

        ' beforeOutPutKbn holds a row's OutputKbn, nowOutPutKbn the same row's KasenKbn, and
        ' nowKasenKbn the next row's KasenKbn.
        Dim beforeOutPutKbn As Integer = 0 '出力区分
        Dim nowOutPutKbn As Integer = 0 '加線区分
        Dim nowKasenKbn As Integer = 0 '次行の加線区分
        For i As Integer = 0 To sortedMeisaiDs.Length - 1
            '合計行の加線区分を次行に合わせる
            If sortedMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai.Count > 1 Then
                ' Stops at Count - 2 because each row is compared with the one after it; the last
                ' row has no follower and keeps its value, and tables with fewer than two rows are
                ' not examined.
                For OutputMeisaiCount As Integer = 0 To sortedMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai.Count - 2
                    beforeOutPutKbn = sortedMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai(OutputMeisaiCount).OutputKbn
                    nowOutPutKbn = sortedMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai(OutputMeisaiCount).KasenKbn
                    nowKasenKbn = sortedMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai(OutputMeisaiCount + 1).KasenKbn
                    ' A plain total (OutputKbn 2) whose KasenKbn is lower than the next row's is
                    ' raised to match it, e.g. KasenKbn 1 followed by 3 becomes 3 followed by 3.
                    ' AmikakeKbn is not changed here.
                    If beforeOutPutKbn = 2 AndAlso nowOutPutKbn < nowKasenKbn Then
                        sortedMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai(OutputMeisaiCount).KasenKbn = nowKasenKbn
                    End If
                Next
            End If
        Next

        '明細データ設定
        resultData.RengetsuSonnekiOutputMeisaiDs = sortedMeisaiDs

        '書式情報設定
        resultData.OutputStyle = outputStyleDacData

        '帳票連番設定
        resultData.ChohyoNumber = ChohyoNumber

        ' 個々の項目を設定
        resultData.KingakuTanni = rengetsuSonnekiInputData.KingakuTanni

        ' The input selections are echoed into the result next to the data they shaped, so the
        ' output side receives range, table and unit choices together.
        resultData.TsukisuFrom = rengetsuSonnekiInputData.TsukisuFrom
        resultData.TsukisuTo = rengetsuSonnekiInputData.TsukisuTo
        resultData.SonnekiKeisanshoKbn = rengetsuSonnekiInputData.SonnekiKeisanshoKbn
        resultData.HanbaiIppankanrihiKbn = rengetsuSonnekiInputData.HanbaiIppankanrihiKbn
        resultData.SeizoGenkaKbn = rengetsuSonnekiInputData.SeizoGenkaKbn

        ' dataCountCheck turns True as soon as any month has at least one row; when every month is
        ' empty neither the scaling nor the OutputDataFlg assignment runs.
        Dim dataCountCheck As Boolean = False
        For i As Integer = 0 To resultData.RengetsuSonnekiOutputMeisaiDs.Length - 1
            If resultData.RengetsuSonnekiOutputMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai.Select.Length = 0 Then
            Else
                dataCountCheck = True
            End If
        Next
        If dataCountCheck Then
            '金額単位区分が0以外の場合、千円単位で切り捨てる
            If rengetsuSonnekiInputData.KingakuTanni <> 0 Then
                ' Every amount column is divided by 1000 and passed to RoundDown at 0 decimals,
                ' e.g. 1,234,567 becomes 1,234. Koseihi, ZennenKoseihi and the ZenkiTaihi ratios
                ' are not touched, since they were computed from the full amounts earlier.
                For i As Integer = 0 To resultData.RengetsuSonnekiOutputMeisaiDs.Length - 1
                    For intRowCnt As Integer = 0 To resultData.RengetsuSonnekiOutputMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai.Count - 1
                        ' Null cells are skipped, so columns cleared on OutputKbn 4 and 5 rows
                        ' remain null after scaling.
                        If Not resultData.RengetsuSonnekiOutputMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai(intRowCnt).IsZenzenkiHeikinNull() Then
                            resultData.RengetsuSonnekiOutputMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai(intRowCnt).ZenzenkiHeikin = Math.RoundDown(resultData.RengetsuSonnekiOutputMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai(intRowCnt).ZenzenkiHeikin / 1000, 0)
                        End If
                        If Not resultData.RengetsuSonnekiOutputMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai(intRowCnt).IsZenkiHeikinNull() Then
                            resultData.RengetsuSonnekiOutputMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai(intRowCnt).ZenkiHeikin = Math.RoundDown(resultData.RengetsuSonnekiOutputMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai(intRowCnt).ZenkiHeikin / 1000, 0)
                        End If
                        If Not resultData.RengetsuSonnekiOutputMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai(intRowCnt).IsTokiHeikinNull() Then
                            resultData.RengetsuSonnekiOutputMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai(intRowCnt).TokiHeikin = Math.RoundDown(resultData.RengetsuSonnekiOutputMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai(intRowCnt).TokiHeikin / 1000, 0)
                        End If
                        If Not resultData.RengetsuSonnekiOutputMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai(intRowCnt).IsKingaku1Null() Then
                            resultData.RengetsuSonnekiOutputMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai(intRowCnt).Kingaku1 = Math.RoundDown(resultData.RengetsuSonnekiOutputMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai(intRowCnt).Kingaku1 / 1000, 0)
                        End If
                        If Not resultData.RengetsuSonnekiOutputMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai(intRowCnt).IsKingaku2Null() Then
                            resultData.RengetsuSonnekiOutputMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai(intRowCnt).Kingaku2 = Math.RoundDown(resultData.RengetsuSonnekiOutputMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai(intRowCnt).Kingaku2 / 1000, 0)
                        End If
                        If Not resultData.RengetsuSonnekiOutputMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai(intRowCnt).IsKingaku3Null() Then
                            resultData.RengetsuSonnekiOutputMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai(intRowCnt).Kingaku3 = Math.RoundDown(resultData.RengetsuSonnekiOutputMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai(intRowCnt).Kingaku3 / 1000, 0)
                        End If
                        If Not resultData.RengetsuSonnekiOutputMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai(intRowCnt).IsKingaku4Null() Then
                            resultData.RengetsuSonnekiOutputMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai(intRowCnt).Kingaku4 = Math.RoundDown(resultData.RengetsuSonnekiOutputMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai(intRowCnt).Kingaku4 / 1000, 0)
                        End If
                        If Not resultData.RengetsuSonnekiOutputMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai(intRowCnt).IsKingaku5Null() Then
                            resultData.RengetsuSonnekiOutputMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai(intRowCnt).Kingaku5 = Math.RoundDown(resultData.RengetsuSonnekiOutputMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai(intRowCnt).Kingaku5 / 1000, 0)
                        End If
                        If Not resultData.RengetsuSonnekiOutputMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai(intRowCnt).IsKingaku6Null() Then
                            resultData.RengetsuSonnekiOutputMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai(intRowCnt).Kingaku6 = Math.RoundDown(resultData.RengetsuSonnekiOutputMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai(intRowCnt).Kingaku6 / 1000, 0)
                        End If
                        If Not resultData.RengetsuSonnekiOutputMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai(intRowCnt).IsKingaku7Null() Then
                            resultData.RengetsuSonnekiOutputMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai(intRowCnt).Kingaku7 = Math.RoundDown(resultData.RengetsuSonnekiOutputMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai(intRowCnt).Kingaku7 / 1000, 0)
                        End If
                        If Not resultData.RengetsuSonnekiOutputMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai(intRowCnt).IsKingaku8Null() Then
                            resultData.RengetsuSonnekiOutputMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai(intRowCnt).Kingaku8 = Math.RoundDown(resultData.RengetsuSonnekiOutputMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai(intRowCnt).Kingaku8 / 1000, 0)
                        End If
                        If Not resultData.RengetsuSonnekiOutputMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai(intRowCnt).IsKingaku9Null() Then
                            resultData.RengetsuSonnekiOutputMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai(intRowCnt).Kingaku9 = Math.RoundDown(resultData.RengetsuSonnekiOutputMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai(intRowCnt).Kingaku9 / 1000, 0)
                        End If
                        If Not resultData.RengetsuSonnekiOutputMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai(intRowCnt).IsKingaku10Null() Then
                            resultData.RengetsuSonnekiOutputMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai(intRowCnt).Kingaku10 = Math.RoundDown(resultData.RengetsuSonnekiOutputMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai(intRowCnt).Kingaku10 / 1000, 0)
                        End If
                        If Not resultData.RengetsuSonnekiOutputMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai(intRowCnt).IsKingaku11Null() Then
                            resultData.RengetsuSonnekiOutputMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai(intRowCnt).Kingaku11 = Math.RoundDown(resultData.RengetsuSonnekiOutputMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai(intRowCnt).Kingaku11 / 1000, 0)
                        End If
                        If Not resultData.RengetsuSonnekiOutputMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai(intRowCnt).IsKingaku12Null() Then
                            resultData.RengetsuSonnekiOutputMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai(intRowCnt).Kingaku12 = Math.RoundDown(resultData.RengetsuSonnekiOutputMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai(intRowCnt).Kingaku12 / 1000, 0)
                        End If
                        If Not resultData.RengetsuSonnekiOutputMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai(intRowCnt).IsKingaku13Null() Then
                            resultData.RengetsuSonnekiOutputMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai(intRowCnt).Kingaku13 = Math.RoundDown(resultData.RengetsuSonnekiOutputMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai(intRowCnt).Kingaku13 / 1000, 0)
                        End If
                        ' Ruikei and ZennenRuikei are scaled as well; ZenkiTaihiRuikei, computed
                        ' from the unscaled values, keeps its value.
                        If Not resultData.RengetsuSonnekiOutputMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai(intRowCnt).IsRuikeiNull() Then
                            resultData.RengetsuSonnekiOutputMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai(intRowCnt).Ruikei = Math.RoundDown(resultData.RengetsuSonnekiOutputMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai(intRowCnt).Ruikei / 1000, 0)
                        End If
                        If Not resultData.RengetsuSonnekiOutputMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai(intRowCnt).IsZennenRuikeiNull() Then
                            resultData.RengetsuSonnekiOutputMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai(intRowCnt).ZennenRuikei = Math.RoundDown(resultData.RengetsuSonnekiOutputMeisaiDs(i).C_ZaiRengetsuSonnekiOutputMeisai(intRowCnt).ZennenRuikei / 1000, 0)
                        End If
                    Next
                Next
            End If
            ' Set only when at least one row survived filtering; with KingakuTanni 0 the amounts
            ' stay in whole units as computed.
            resultData.OutputDataFlg = True

        End If

        Return resultData

    End Function

#End Region

#Region "プライベートメソッド"

    ''' <summary>
    ''' 月次損益計算資料ヘッダーのデータをセットする
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト情報</param>
    ''' <param name="rengetsuSonnekiInputData">画面上の入力項目データ</param>
    ''' <param name="tsukisuData">月数情報</param>
    ''' <returns>月次損益計算資料ヘッダーのデータ配列</returns>
    Private Function RengetsuSonnekiOutputHeader(ByVal userContext As Framework.Data.UserContextData, _
                                                       ByVal rengetsuSonnekiInputData As Gt.Data.ZaiGtRengetsuSonnekiInputData, _
                                                       ByVal tsukisuData As Fw.Data.CZaiTsukisuData _
                                                       ) As Fw2.Data.CZaiRengetsuSonnekiOutputHeaderData()

        ' tukisutokiFrom walks upward from TsukisuFrom, one month per header dataset.
        Dim tukisutokiFrom As Integer = 0
        Dim i As Integer

        ' tokiTsukisu here is the span To minus From, used as the upper array bound, so the array
        ' has span + 1 elements; From 4 and To 6 give three datasets for months 4, 5 and 6. If To
        ' is below From the bound is -1, the array is empty and neither loop runs.
        Dim tokiTsukisu As Integer

        '月数の差を求める
        tokiTsukisu = rengetsuSonnekiInputData.TsukisuTo - rengetsuSonnekiInputData.TsukisuFrom

        'データ格納に必要な大きさの配列を作成する
        Dim rengetsuSonnekiOutputHeaderData(tokiTsukisu) As Fw2.Data.CZaiRengetsuSonnekiOutputHeaderData

        '配列インスタンス生成
        For i = 0 To tokiTsukisu
            rengetsuSonnekiOutputHeaderData(i) = New Fw2.Data.CZaiRengetsuSonnekiOutputHeaderData()
        Next

        '各行にデータをセットする
        tukisutokiFrom = rengetsuSonnekiInputData.TsukisuFrom
        ' Each dataset gets exactly one header row holding the client, the fiscal year start and
        ' end in Japanese era form, the submission month and the end dates of months 1 to 12.
        For i = 0 To tokiTsukisu

            Dim rengetsuSonnekiOutputHeaderRow As Fw2.Data.CZaiRengetsuSonnekiOutputHeaderData.C_ZaiRengetsuSonnekiOutputHeaderRow
            rengetsuSonnekiOutputHeaderRow = rengetsuSonnekiOutputHeaderData(i).C_ZaiRengetsuSonnekiOutputHeader.NewC_ZaiRengetsuSonnekiOutputHeaderRow()

            rengetsuSonnekiOutputHeaderRow.KomonsakiID = userContext.Komonsaki.KomonsakiID
            rengetsuSonnekiOutputHeaderRow.KomonsakiName = userContext.Komonsaki.Name

            '期首
            Dim dateUtil As New Framework.Library.DateUtil
            ' The era conversion is done through DateUtil.ToJapaneseEra for each date; era and
            ' year come from its result while month and day come from the Date itself.
            Dim Era As Framework.Library.JapaneseEra

            ' The fiscal year start and end come from the user context's client, so they are the
            ' same in every header dataset.
            Era = dateUtil.ToJapaneseEra(userContext.Komonsaki.FromJigyoNendo)
            rengetsuSonnekiOutputHeaderRow.FromJigyoNendoGGG = Era.Era    '期間開始日（元号）
            rengetsuSonnekiOutputHeaderRow.FromJigyoNendoYY = Era.Year    '期間開始日（年）
            rengetsuSonnekiOutputHeaderRow.FromJigyoNendoMM = userContext.Komonsaki.FromJigyoNendo.Month  '期間開始日（月）
            rengetsuSonnekiOutputHeaderRow.FromJigyoNendoDD = userContext.Komonsaki.FromJigyoNendo.Day    '期間開始日（日）
            '期末
            Era = dateUtil.ToJapaneseEra(userContext.Komonsaki.ToJigyoNendo)
            rengetsuSonnekiOutputHeaderRow.ToJigyoNendoGGG = Era.Era   '期間終了日（元号）
            rengetsuSonnekiOutputHeaderRow.ToJigyoNendoYY = Era.Year   '期間終了日（年）
            rengetsuSonnekiOutputHeaderRow.ToJigyoNendoMM = userContext.Komonsaki.ToJigyoNendo.Month    '期間終了日（月）
            rengetsuSonnekiOutputHeaderRow.ToJigyoNendoDD = userContext.Komonsaki.ToJigyoNendo.Day      '期間終了日（日）

            '提出期間
            Dim row() As Fw.Data.CZaiTsukisuData.C_ZaiTsukisuRow
            ' The submission month is the KikanTo of the effective period-1 month row whose
            ' Tsukisu equals this dataset's month number.
            row = DirectCast(tsukisuData.C_ZaiTsukisu.Select(String.Concat("KiKbn = 1 AND Tsukisu = ", tukisutokiFrom, " AND YukoKbn = true ")), Fw.Data.CZaiTsukisuData.C_ZaiTsukisuRow())
            ' If no such row exists the submission era, year, month and Tsukisu are left unset for
            ' this header.
            If Not row.Length = 0 Then
                Era = dateUtil.ToJapaneseEra(row(0).KikanTo)
                rengetsuSonnekiOutputHeaderRow.TeishutsuGengo = Era.Era '提出月（元号）
                rengetsuSonnekiOutputHeaderRow.TeishutsuNen = Era.Year  '提出月（年）
                rengetsuSonnekiOutputHeaderRow.TeishutsuTsuki = Era.Month   '提出月（月）
                rengetsuSonnekiOutputHeaderRow.Tsukisu = tukisutokiFrom
            End If

            Dim tsukisuCount As Integer
            ' Months 1 to 12 always get Era, Abbreviation, Nen and Tsuki columns whatever range
            ' was requested, so a report for months 4 to 6 still labels all twelve month columns.
            ' Month 13 has no such columns here.
            For tsukisuCount = 1 To 12
                Dim row2() As Fw.Data.CZaiTsukisuData.C_ZaiTsukisuRow
                row2 = DirectCast(tsukisuData.C_ZaiTsukisu.Select(String.Concat("KiKbn = 1 AND Tsukisu = ", tsukisuCount, " AND YukoKbn = true ")), Fw.Data.CZaiTsukisuData.C_ZaiTsukisuRow())
                ' A missing or non-effective month row writes DBNull into all four columns of that
                ' month instead of leaving them unset.
                If Not row2.Length = 0 Then
                    Era = dateUtil.ToJapaneseEra(row2(0).KikanTo)
                    rengetsuSonnekiOutputHeaderRow(String.Concat("Era", tsukisuCount)) = Era.Era   '期間終了日（元号）
                    rengetsuSonnekiOutputHeaderRow(String.Concat("Abbreviation", tsukisuCount)) = Era.Abbreviation '期間終了日（元号略称）
                    rengetsuSonnekiOutputHeaderRow(String.Concat("Nen", tsukisuCount)) = Era.Year   '期間終了日（年）
                    rengetsuSonnekiOutputHeaderRow(String.Concat("Tsuki", tsukisuCount)) = Era.Month   '期間終了日（月）
                Else
                    rengetsuSonnekiOutputHeaderRow(String.Concat("Era", tsukisuCount)) = DBNull.Value   '期間終了日（元号）
                    rengetsuSonnekiOutputHeaderRow(String.Concat("Abbreviation", tsukisuCount)) = DBNull.Value   '期間終了日（元号略称）
                    rengetsuSonnekiOutputHeaderRow(String.Concat("Nen", tsukisuCount)) = DBNull.Value   '期間終了日（年）
                    rengetsuSonnekiOutputHeaderRow(String.Concat("Tsuki", tsukisuCount)) = DBNull.Value   '期間終了日（月）
                End If

            Next

            ' The row is added to its own dataset, so header dataset i pairs with detail dataset
            ' i.
            rengetsuSonnekiOutputHeaderData(i).C_ZaiRengetsuSonnekiOutputHeader.AddC_ZaiRengetsuSonnekiOutputHeaderRow(rengetsuSonnekiOutputHeaderRow)
            ' Advances the month number in step with index i.
            tukisutokiFrom += 1

        Next

        Return rengetsuSonnekiOutputHeaderData

    End Function

    ''' <summary>
    ''' 月次損益計算資料明細のデータをセットする
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト情報</param>
    ''' <param name="outputStyleDacData">出力スタイル情報</param>
    ''' <param name="kamokuZandakaData1">当期科目残高</param>
    ''' <param name="kamokuZandakaData2">前期科目残高</param>
    ''' <param name="kamokuZandakaData3">前々期科目残高</param>
    ''' <param name="gokeiKamokuZandakaData1">当期合計科目残高</param>
    ''' <param name="gokeiKamokuZandakaData2">前期合計科目残高</param>
    ''' <param name="gokeiKamokuZandakaData3">前々期合計科目残高</param>
    ''' <param name="chohyoOrderExData">抽出項目明細</param>
    ''' <param name="rengetsuSonnekiInputData">画面上の入力項目データ</param>
    ''' <param name="tsukisuData">月数情報</param>
    ''' <returns>月次損益計算資料明細のデータ配列</returns>
    Private Function RengetsuSonnekiOutputMeisai(ByVal userContext As Framework.Data.UserContextData, _
                                                 ByVal outputStyleDacData As Fw.Data.ZaiOutputStyleData, _
                                                 ByVal kamokuZandakaData1 As Fw2.Data.CZaiKamokuZandakaData, _
                                                 ByVal kamokuZandakaData2 As Fw2.Data.CZaiKamokuZandakaData, _
                                                 ByVal kamokuZandakaData3 As Fw2.Data.CZaiKamokuZandakaData, _
                                                 ByVal gokeiKamokuZandakaData1 As Fw2.Data.CZaiGokeiKamokuZandakaData, _
                                                 ByVal gokeiKamokuZandakaData2 As Fw2.Data.CZaiGokeiKamokuZandakaData, _
                                                 ByVal gokeiKamokuZandakaData3 As Fw2.Data.CZaiGokeiKamokuZandakaData, _
                                                 ByVal chohyoOrderExData As Fw.Data.VZaiChohyoOrderExData, _
                                                 ByVal rengetsuSonnekiInputData As Gt.Data.ZaiGtRengetsuSonnekiInputData, _
                                                 ByVal tsukisuData As Fw.Data.CZaiTsukisuData _
                                                ) As Fw2.Data.CZaiRengetsuSonnekiOutputMeisaiData()

        Dim chohyoOrderExRows() As Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
        Dim hyoKbnWhere As String
        Dim gokeiKamokuDataRows1() As Fw2.Data.CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
        Dim gokeiKamokuDataRows2() As Fw2.Data.CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
        Dim gokeiKamokuDataRows3() As Fw2.Data.CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

        '月数の差を求める
        Dim tsukisuKeisan As Integer
        ' tsukisuKeisan is the month span; the arrays below have tsukisuKeisan + 1 elements, one
        ' per month, and ColumnCount indexes them.
        tsukisuKeisan = rengetsuSonnekiInputData.TsukisuTo - rengetsuSonnekiInputData.TsukisuFrom

        'データ格納に必要な大きさの配列を作成する
        Dim rengetsuSonnekiOutputMeisaiData(tsukisuKeisan) As Fw2.Data.CZaiRengetsuSonnekiOutputMeisaiData
        ' The recalculation fields are replaced on every call, so CreateReportData can read them
        ' only after this method returns; their indexes line up with the returned array.
        kariHasseiReCalcMeisai = New Fw2.Data.CZaiRengetsuSonnekiOutputMeisaiData(tsukisuKeisan) {}
        kashiHasseiReCalcMeisai = New Fw2.Data.CZaiRengetsuSonnekiOutputMeisaiData(tsukisuKeisan) {}

        '配列インスタンス生成
        For i As Integer = 0 To tsukisuKeisan
            rengetsuSonnekiOutputMeisaiData(i) = New Fw2.Data.CZaiRengetsuSonnekiOutputMeisaiData()
            kariHasseiReCalcMeisai(i) = New Fw2.Data.CZaiRengetsuSonnekiOutputMeisaiData()
            kashiHasseiReCalcMeisai(i) = New Fw2.Data.CZaiRengetsuSonnekiOutputMeisaiData()
        Next

        '帳票順設定
        chohyoOrderExRows = DirectCast(chohyoOrderExData.V_ZaiChohyoOrderEx.Select(), Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())

        '出力スタイル行
        Dim outputStyleRows() As Fw.Data.ZaiOutputStyleData.M_ZaiOutputStyleRow
        ' Only outputStyleRows(0) is read in this method.
        outputStyleRows = DirectCast(outputStyleDacData.M_ZaiOutputStyle.Select(), Fw.Data.ZaiOutputStyleData.M_ZaiOutputStyleRow())

        ' kamokuNaibuKubun is the per-account sign, -1 when the account's KamokuTotalSeifuKbn on
        ' its line row is 'M'; reCalcMeisaiKunibun is the per-line sign, -1 when the line's first
        ' row has SeifuKbn 'M'. Balances are summed with the first and results multiplied by the
        ' second, so a negated account on a negated line comes out positive.
        Dim kamokuNaibuKubun As Integer = 1
        Dim reCalcMeisaiKunibun As Integer = 1

        Dim tokiTsukisu As Integer
        ' tokiTsukisu is the month number of the dataset being filled; it rises by one per
        ' ColumnCount pass.
        tokiTsukisu = rengetsuSonnekiInputData.TsukisuFrom

        '構成比の分母となる合計科目の残高行を取得する
        Dim gokeiKamokuLogic As New Fw.BusinessLogic.ZaiFwGokeiKamokuLogic
        Dim basicInfoLogic As New Fw.BusinessLogic.ZaiFwBasicInfoLogic
        ' The basic info's first row decides which sales total is used as the denominator of the
        ' composition ratios.
        Dim basicInfoData As Fw.Data.ZaiBasicInfoData = basicInfoLogic.GetBasicInfoData(userContext)

        Dim uriageGokeiKamokuData As Fw.Data.ZaiGokeiKamokuData
        ' Clients whose GyoshuKbn is '2' use the "JunUriageKei" total, all others "JunUriage".
        If basicInfoData.M_ZaiBasicInfo(0).GyoshuKbn.Equals("2") Then
            uriageGokeiKamokuData = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "JunUriageKei")
        Else
            uriageGokeiKamokuData = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "JunUriage")
        End If

        Dim uriageZandakaRows1() As Fw2.Data.CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow = Nothing
        Dim uriageZandakaRows2() As Fw2.Data.CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow = Nothing
        If uriageGokeiKamokuData IsNot Nothing Then
            Dim uriageGokeiKamokuRows() As Fw.Data.ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow
            uriageGokeiKamokuRows = DirectCast(uriageGokeiKamokuData.M_ZaiGokeiKamoku.Select(), Fw.Data.ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow())
            Dim uriageWhere As New System.Text.StringBuilder
            uriageWhere.Append("GokeiNaibuID = ")
            ' Only the first returned total account's GokeiNaibuID is used to find its balance
            ' rows.
            uriageWhere.Append(uriageGokeiKamokuRows(0).GokeiNaibuID.ToString())
            ' Current and previous period balance rows of the sales total; the balance at each
            ' pass's month taken from them is the denominator of Koseihi and ZennenKoseihi.
            uriageZandakaRows1 = DirectCast(gokeiKamokuZandakaData1.C_ZaiGokeiKamokuZandaka.Select(uriageWhere.ToString()), Fw2.Data.CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
            uriageZandakaRows2 = DirectCast(gokeiKamokuZandakaData2.C_ZaiGokeiKamokuZandaka.Select(uriageWhere.ToString()), Fw2.Data.CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        End If

        Dim seizoGenkaGokeiKamokuData As Fw.Data.ZaiGokeiKamokuData
        ' The "TokiSeizoGenka" total gives the alternative denominator, used for HyoKbn 5 lines
        ' when the style's RengetsuPLSeizoGenkaKoseihiBunbo is not '0'.
        seizoGenkaGokeiKamokuData = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "TokiSeizoGenka")
        Dim seizoGenkaZandakaRows1() As Fw2.Data.CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow = Nothing
        Dim seizoGenkaZandakaRows2() As Fw2.Data.CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow = Nothing
        ' When the total is not registered the arrays stay Nothing, the denominators below stay 0
        ' and ratios that depend on them are not set.
        If seizoGenkaGokeiKamokuData IsNot Nothing Then
            Dim seizoGenkaGokeiKamokuRows() As Fw.Data.ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow
            seizoGenkaGokeiKamokuRows = DirectCast(seizoGenkaGokeiKamokuData.M_ZaiGokeiKamoku.Select(), Fw.Data.ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow())
            Dim seizoGenkaWhere As New System.Text.StringBuilder
            seizoGenkaWhere.Append("GokeiNaibuID = ")
            seizoGenkaWhere.Append(seizoGenkaGokeiKamokuRows(0).GokeiNaibuID.ToString())
            seizoGenkaZandakaRows1 = DirectCast(gokeiKamokuZandakaData1.C_ZaiGokeiKamokuZandaka.Select(seizoGenkaWhere.ToString()), Fw2.Data.CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
            seizoGenkaZandakaRows2 = DirectCast(gokeiKamokuZandakaData2.C_ZaiGokeiKamokuZandaka.Select(seizoGenkaWhere.ToString()), Fw2.Data.CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        End If

        '前期対比を出力する合計科目
        Dim zenkitaihiGokeiKamokuData As Fw.Data.ZaiGokeiKamokuData
        ' Totals registered under "RangeRengetsuPLZenkitaihi" are the ones that get two extra
        ' rows: the previous period's amounts (OutputKbn 4) and the current-to-previous comparison
        ' (OutputKbn 5).
        zenkitaihiGokeiKamokuData = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "RangeRengetsuPLZenkitaihi")
        Dim gokeiKamokuDataRow() As Fw.Data.ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow = Nothing
        If zenkitaihiGokeiKamokuData IsNot Nothing Then
            gokeiKamokuDataRow = DirectCast(zenkitaihiGokeiKamokuData.M_ZaiGokeiKamoku.Select(), Fw.Data.ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow())
        End If

        Dim kingakuTanni As Integer
        ' Both branches set 1, so every division by kingakuTanni below leaves the value unchanged;
        ' thousands are applied later in CreateReportData.
        If rengetsuSonnekiInputData.KingakuTanni = 0 Then
            kingakuTanni = 1
        Else
            kingakuTanni = 1
        End If

        ' One pass per month dataset. The denominators are read at this pass's month, so a row for
        ' month 6 is measured against the Zandaka6 balance of the sales or manufacturing-cost
        ' total.
        For ColumnCount As Integer = 0 To tsukisuKeisan
            Dim uriageZandaka As Decimal = 0
            Dim seizoGenkaZandaka As Decimal = 0
            Dim zenkiUriageZandaka As Decimal = 0
            Dim zenkiSeizoGenkaZandaka As Decimal = 0

            ' KessanShiwake 0 reads the KessanNashi variant of every column; any other value reads
            ' the plain columns. A missing row or a null cell leaves a denominator at 0.
            If rengetsuSonnekiInputData.KessanShiwake = 0 Then
                If uriageZandakaRows1 IsNot Nothing AndAlso uriageZandakaRows1.Length > 0 AndAlso uriageZandakaRows1(0)("Zandaka" & tokiTsukisu & "KessanNashi") IsNot DBNull.Value Then
                    uriageZandaka = DirectCast(uriageZandakaRows1(0)("Zandaka" & tokiTsukisu & "KessanNashi"), Decimal)
                End If
                If uriageZandakaRows2 IsNot Nothing AndAlso uriageZandakaRows2.Length > 0 AndAlso uriageZandakaRows2(0)("Zandaka" & tokiTsukisu & "KessanNashi") IsNot DBNull.Value Then
                    zenkiUriageZandaka = DirectCast(uriageZandakaRows2(0)("Zandaka" & tokiTsukisu & "KessanNashi"), Decimal)
                End If
                If seizoGenkaZandakaRows1 IsNot Nothing AndAlso seizoGenkaZandakaRows1.Length > 0 AndAlso seizoGenkaZandakaRows1(0)("Zandaka" & tokiTsukisu & "KessanNashi") IsNot DBNull.Value Then
                    seizoGenkaZandaka = DirectCast(seizoGenkaZandakaRows1(0)("Zandaka" & tokiTsukisu & "KessanNashi"), Decimal)
                End If
                If seizoGenkaZandakaRows2 IsNot Nothing AndAlso seizoGenkaZandakaRows2.Length > 0 AndAlso seizoGenkaZandakaRows2(0)("Zandaka" & tokiTsukisu & "KessanNashi") IsNot DBNull.Value Then
                    zenkiSeizoGenkaZandaka = DirectCast(seizoGenkaZandakaRows2(0)("Zandaka" & tokiTsukisu & "KessanNashi"), Decimal)
                End If
            Else
                If uriageZandakaRows1 IsNot Nothing AndAlso uriageZandakaRows1.Length > 0 AndAlso uriageZandakaRows1(0)("Zandaka" & tokiTsukisu) IsNot DBNull.Value Then
                    uriageZandaka = DirectCast(uriageZandakaRows1(0)("Zandaka" & tokiTsukisu), Decimal)
                End If
                If uriageZandakaRows2 IsNot Nothing AndAlso uriageZandakaRows2.Length > 0 AndAlso uriageZandakaRows2(0)("Zandaka" & tokiTsukisu) IsNot DBNull.Value Then
                    zenkiUriageZandaka = DirectCast(uriageZandakaRows2(0)("Zandaka" & tokiTsukisu), Decimal)
                End If
                If seizoGenkaZandakaRows1 IsNot Nothing AndAlso seizoGenkaZandakaRows1.Length > 0 AndAlso seizoGenkaZandakaRows1(0)("Zandaka" & tokiTsukisu) IsNot DBNull.Value Then
                    seizoGenkaZandaka = DirectCast(seizoGenkaZandakaRows1(0)("Zandaka" & tokiTsukisu), Decimal)
                End If
                If seizoGenkaZandakaRows2 IsNot Nothing AndAlso seizoGenkaZandakaRows2.Length > 0 AndAlso seizoGenkaZandakaRows2(0)("Zandaka" & tokiTsukisu) IsNot DBNull.Value Then
                    zenkiSeizoGenkaZandaka = DirectCast(seizoGenkaZandakaRows2(0)("Zandaka" & tokiTsukisu), Decimal)
                End If
            End If

            '項目セットのループ
            'i = 1 は損益計算書・販売費及び一般管理費、i = 2 は製造原価報告書
            For i As Integer = 1 To 2

                ' Pass 1 takes tables 3 and 4 together and pass 2 takes table 5; rows are visited
                ' in GyoRenban order, so detail rows are added in report order.
                If i = 1 Then
                    hyoKbnWhere = "(HyoKbn = 3 OR HyoKbn = 4)"
                Else
                    hyoKbnWhere = "HyoKbn = 5"
                End If
                chohyoOrderExRows = DirectCast(chohyoOrderExData.V_ZaiChohyoOrderEx.Select(hyoKbnWhere, "GyoRenban ASC"), Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())

                For chohyoOrderExRowsCount As Integer = 0 To chohyoOrderExRows.Length - 1
                    ' A fresh row is created for every visited line, but it is added to the table
                    ' only where the code below fills it.
                    Dim meisaiRow As Fw2.Data.CZaiRengetsuSonnekiOutputMeisaiData.C_ZaiRengetsuSonnekiOutputMeisaiRow = rengetsuSonnekiOutputMeisaiData(ColumnCount).C_ZaiRengetsuSonnekiOutputMeisai.NewC_ZaiRengetsuSonnekiOutputMeisaiRow()

                    '一般科目（前々期）
                    Dim zenzenkiZandaka13 As Decimal = 0
                    Dim zenzenkiZandaka13KessanNashi As Decimal = 0
                    '一般科目（前期）
                    Dim zenkiZandaka13 As Decimal = 0
                    Dim zenkiZandaka13KessanNashi As Decimal = 0
                    Dim zenkiZandakaTsukisu As Decimal = 0
                    Dim zenkiZandakaTsukisuKessanNashi As Decimal = 0
                    '一般科目（当期）
                    Dim tokiZandaka13 As Decimal = 0
                    ' The accumulators restart at 0 for every line. Names ending in 13 hold period
                    ' 13 values, which the month-12 rules fold into December or show separately;
                    ' Tsukisu names hold the balance at this pass's month.
                    Dim tokiZandaka13KessanNashi As Decimal = 0
                    Dim tokiZandakaTsukisu As Decimal = 0
                    Dim tokiZandakaTsukisuKessanNashi As Decimal = 0
                    Dim tokiHasseiGaku13 As Decimal = 0
                    Dim tokiHasseiGaku13KessanNashi As Decimal = 0
                    Dim karikataHasseiGaku13 As Decimal = 0
                    Dim kashikataHasseiGaku13 As Decimal = 0
                    '合計科目（前々期）
                    Dim zenzenkiGokeiZandaka13 As Decimal = 0
                    Dim zenzenkiGokeiZandaka13KessanNashi As Decimal = 0
                    '合計科目（前期）
                    Dim zenkiGokeiZandaka13 As Decimal = 0
                    Dim zenkiGokeiZandaka13KessanNashi As Decimal = 0
                    Dim zenkiGokeiZandakaTsukisu As Decimal = 0
                    Dim zenkiGokeiZandakaTsukisuKessanNashi As Decimal = 0
                    Dim zenkiGokeiHasseiGaku13 As Decimal = 0
                    Dim zenkiGokeiHasseiGaku13KessanNashi As Decimal = 0
                    '合計科目（当期）
                    Dim tokiGokeiZandaka13 As Decimal = 0
                    Dim tokiGokeiZandaka13KessanNashi As Decimal = 0
                    Dim tokiGokeiZandakaTsukisu As Decimal = 0
                    Dim tokiGokeiZandakaTsukisuKessanNashi As Decimal = 0
                    Dim tokiGokeiHasseiGaku13 As Decimal = 0
                    Dim tokiGokeiHasseiGaku13KessanNashi As Decimal = 0

                    Dim gokeiKamokuDataRows() As Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
                    ' Every row of the same table group with this GyoRenban belongs to one report
                    ' line; a line can list several accounts or totals and they are summed into a
                    ' single detail row. The loop index is advanced past the extra rows at the end
                    ' of the iteration.
                    gokeiKamokuDataRows = DirectCast(chohyoOrderExData.V_ZaiChohyoOrderEx.Select(hyoKbnWhere & " AND GyoRenban = " & chohyoOrderExRows(chohyoOrderExRowsCount).GyoRenban.ToString, "GyoRenban ASC"), Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())

                    ' The line sign is taken from the first row of the group only.
                    If gokeiKamokuDataRows(0).SeifuKbn.Equals("M") Then
                        reCalcMeisaiKunibun = -1
                    Else
                        reCalcMeisaiKunibun = 1
                    End If

                    ' GyoKbn '0' is an account line built from account balances; any other GyoKbn
                    ' is handled as a total line built from total-account balances.
                    If gokeiKamokuDataRows(0).GyoKbn.Equals("0") Then
                        '一般科目
                        Dim zandakaCheck As Boolean = False
                        ' The filter ORs every account ID of the line, e.g. "(KamokuNaibuID = 10
                        ' OR KamokuNaibuID = 20) ".
                        Dim selectWhere As String = Me.SetWhereCondition("KamokuNaibuID = ", gokeiKamokuDataRows)
                        ' SelectKamokuZandaka keeps, per period, only rows with relevant amounts
                        ' for this month and the KingakuTanni setting, plus inventory accounts.
                        Dim kamokuZandaka1 As Fw2.Data.CZaiKamokuZandakaData = Me.SelectKamokuZandaka(rengetsuSonnekiInputData, kamokuZandakaData1, selectWhere, 1, tokiTsukisu)
                        Dim kamokuZandaka2 As Fw2.Data.CZaiKamokuZandakaData = Me.SelectKamokuZandaka(rengetsuSonnekiInputData, kamokuZandakaData2, selectWhere, 2, tokiTsukisu)
                        Dim kamokuZandaka3 As Fw2.Data.CZaiKamokuZandakaData = Me.SelectKamokuZandaka(rengetsuSonnekiInputData, kamokuZandakaData3, selectWhere, 3, tokiTsukisu)

                        ' If no period has a usable row, this line produces no detail row at all
                        ' for this month.
                        If 0 < kamokuZandaka1.C_ZaiKamokuZandaka.Count OrElse 0 < kamokuZandaka2.C_ZaiKamokuZandaka.Count _
                            OrElse 0 < kamokuZandaka3.C_ZaiKamokuZandaka.Count Then
                            zandakaCheck = True
                        End If

                        If zandakaCheck Then
                            '当期
                            For Each kamokuZandakaRow As Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow In kamokuZandaka1.C_ZaiKamokuZandaka.Rows
                                Dim reCalcMeisaiList() As Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
                                ' The account's sign comes from its own row on this line; every
                                ' balance row selected here belongs to one of the line's accounts
                                ' because the filter above was built from them.
                                reCalcMeisaiList = DirectCast(chohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format("GyoRenban = {0} AND InyoKamokuNaibuID = {1}", chohyoOrderExRows(chohyoOrderExRowsCount).GyoRenban, kamokuZandakaRow.KamokuNaibuID)), Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())

                                '項目群の場合マイナス補正するため
                                kamokuNaibuKubun = 1
                                If reCalcMeisaiList(0).KamokuTotalSeifuKbn.Equals("M") Then
                                    kamokuNaibuKubun = -1
                                End If

                                ' Current period sums: period 13 balance and occurrence, the
                                ' balance at this month, and the period 13 debit and credit
                                ' occurrence chosen by KessanShiwake, all signed per account.
                                tokiZandaka13 += kamokuZandakaRow.Zandaka13 * kamokuNaibuKubun
                                tokiZandaka13KessanNashi += kamokuZandakaRow.Zandaka13KessanNashi * kamokuNaibuKubun
                                tokiHasseiGaku13 += kamokuZandakaRow.HasseiGaku13 * kamokuNaibuKubun
                                tokiHasseiGaku13KessanNashi += kamokuZandakaRow.HasseiGaku13KessanNashi * kamokuNaibuKubun
                                tokiZandakaTsukisu += NullReplace.NDec(kamokuZandakaRow(String.Format("Zandaka{0}", tokiTsukisu))) * kamokuNaibuKubun
                                tokiZandakaTsukisuKessanNashi += NullReplace.NDec(kamokuZandakaRow(String.Format("Zandaka{0}KessanNashi", tokiTsukisu))) * kamokuNaibuKubun

                                ' The debit and credit period 13 totals are kept only in the
                                ' variant KessanShiwake selects, because they are used solely in
                                ' the inventory recalculation below.
                                If rengetsuSonnekiInputData.KessanShiwake = 0 Then
                                    '決算なしの場合
                                    karikataHasseiGaku13 += kamokuZandakaRow.KarikataHasseiGaku13KessanNashi * kamokuNaibuKubun
                                    kashikataHasseiGaku13 += kamokuZandakaRow.KashikataHasseiGaku13KessanNashi * kamokuNaibuKubun
                                Else
                                    karikataHasseiGaku13 += kamokuZandakaRow.KarikataHasseiGaku13 * kamokuNaibuKubun
                                    kashikataHasseiGaku13 += kamokuZandakaRow.KashikataHasseiGaku13 * kamokuNaibuKubun
                                End If
                            Next

                            '前期
                            For Each kamokuZandakaRow As Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow In kamokuZandaka2.C_ZaiKamokuZandaka.Rows
                                Dim reCalcMeisaiList() As Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
                                reCalcMeisaiList = DirectCast(chohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format("GyoRenban = {0} AND InyoKamokuNaibuID = {1}", chohyoOrderExRows(chohyoOrderExRowsCount).GyoRenban, kamokuZandakaRow.KamokuNaibuID)), Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())

                                '項目群の場合マイナス補正するため
                                kamokuNaibuKubun = 1
                                If reCalcMeisaiList(0).KamokuTotalSeifuKbn.Equals("M") Then
                                    kamokuNaibuKubun = -1
                                End If

                                ' The previous period keeps its period 13 balance for ZenkiHeikin
                                ' and its balance at the same month number for ZennenRuikei.
                                zenkiZandaka13 += kamokuZandakaRow.Zandaka13 * kamokuNaibuKubun
                                zenkiZandaka13KessanNashi += kamokuZandakaRow.Zandaka13KessanNashi * kamokuNaibuKubun
                                zenkiZandakaTsukisu += NullReplace.NDec(kamokuZandakaRow(String.Format("Zandaka{0}", tokiTsukisu))) * kamokuNaibuKubun
                                zenkiZandakaTsukisuKessanNashi += NullReplace.NDec(kamokuZandakaRow(String.Format("Zandaka{0}KessanNashi", tokiTsukisu))) * kamokuNaibuKubun
                            Next

                            '前々期
                            For Each kamokuZandakaRow As Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow In kamokuZandaka3.C_ZaiKamokuZandaka.Rows
                                Dim reCalcMeisaiList() As Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
                                reCalcMeisaiList = DirectCast(chohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format("GyoRenban = {0} AND InyoKamokuNaibuID = {1}", chohyoOrderExRows(chohyoOrderExRowsCount).GyoRenban, kamokuZandakaRow.KamokuNaibuID)), Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())

                                '項目群の場合マイナス補正するため
                                kamokuNaibuKubun = 1
                                If reCalcMeisaiList(0).KamokuTotalSeifuKbn.Equals("M") Then
                                    kamokuNaibuKubun = -1
                                End If

                                ' The pre-previous period contributes only its period 13 balance,
                                ' used for ZenzenkiHeikin.
                                zenzenkiZandaka13 += kamokuZandakaRow.Zandaka13 * kamokuNaibuKubun
                                zenzenkiZandaka13KessanNashi += kamokuZandakaRow.Zandaka13KessanNashi * kamokuNaibuKubun
                            Next

                            Dim reChohyoOrderExRow As Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow

                            ' When several accounts share the line, CheckChohyoOrderExRow picks
                            ' the row that supplies labels and KamokuNaibuID, and sets
                            ' chohyoOrderExDataFlg True only when every counted period points to
                            ' the same single account.
                            reChohyoOrderExRow = Me.CheckChohyoOrderExRow(gokeiKamokuDataRows, rengetsuSonnekiInputData, kamokuZandaka1, kamokuZandaka2, kamokuZandaka3)

                            meisaiRow.HyoKbn = reChohyoOrderExRow.HyoKbn
                            meisaiRow.GyoRenban = reChohyoOrderExRow.GyoRenban
                            meisaiRow.GyoKbn = CInt(reChohyoOrderExRow.GyoKbn)

                            ' OutputKbn 0 marks an account row; CreateReportData's filter and rule
                            ' alignment use 2 to 5 for total rows.
                            meisaiRow.OutputKbn = 0
                            meisaiRow.SetKamokuNameLeftKakkoNull()
                            meisaiRow.KamokuVarLine = 1
                            meisaiRow.KamokuHorLine = 1

                            ' NameKbn '0' takes KamokuHyojiName and '1' ShiteiHyojiNameH, with
                            ' half-width and full-width spaces removed; any other NameKbn leaves
                            ' KamokuName unset.
                            If reChohyoOrderExRow.NameKbn.Equals("0") Then
                                meisaiRow.KamokuName = Replace(Replace(reChohyoOrderExRow.KamokuHyojiName, " ", ""), "　", "")
                            ElseIf reChohyoOrderExRow.NameKbn.Equals("1") Then
                                meisaiRow.KamokuName = Replace(Replace(reChohyoOrderExRow.ShiteiHyojiNameH, " ", ""), "　", "")
                            End If

                            ' KamokuNaibuID is what CreateReportData matches against the inventory
                            ' pairs and what the inventory check below uses, so it is the chosen
                            ' candidate's account.
                            meisaiRow.KamokuNaibuID = reChohyoOrderExRow.InyoKamokuNaibuID

                            ' A line with several accounts shows "****" as its code when
                            ' CodeOutputKbn is '0' and CheckChohyoOrderExRow could not pin it to
                            ' one account; otherwise the chosen row's KamokuCode is shown.
                            If reChohyoOrderExRow.CodeOutputKbn.Equals("0") AndAlso 1 < gokeiKamokuDataRows.Length AndAlso Me.chohyoOrderExDataFlg = False Then
                                meisaiRow.KamokuCode = "****"
                            Else
                                meisaiRow.KamokuCode = reChohyoOrderExRow.KamokuCode.ToString()
                            End If

                            meisaiRow.SetGokeiHorLineNull()
                            meisaiRow.SetGokeiNameNull()
                            meisaiRow.SetKamokuNameRightKakkoNull()

                            If rengetsuSonnekiInputData.KessanShiwake = 0 Then
                                ' Previous and pre-previous averages divide the period 13 balance
                                ' by 12 and apply the line sign, e.g. 2,400,000 gives 200,000,
                                ' then RoundDown to a whole number.
                                meisaiRow.ZenzenkiHeikin = Math.RoundDown(zenzenkiZandaka13KessanNashi / 12 * reCalcMeisaiKunibun / kingakuTanni, 0)
                                meisaiRow.ZenkiHeikin = Math.RoundDown(zenkiZandaka13KessanNashi / 12 * reCalcMeisaiKunibun / kingakuTanni, 0)
                            Else
                                meisaiRow.ZenzenkiHeikin = Math.RoundDown(zenzenkiZandaka13 / 12 * reCalcMeisaiKunibun / kingakuTanni, 0)
                                meisaiRow.ZenkiHeikin = Math.RoundDown(zenkiZandaka13 / 12 * reCalcMeisaiKunibun / kingakuTanni, 0)
                            End If

                            ' For month 13 the current average also divides the period 13 balance
                            ' by 12.
                            If tokiTsukisu = 13 Then
                                If rengetsuSonnekiInputData.KessanShiwake = 0 Then
                                    meisaiRow.TokiHeikin = Math.RoundDown(tokiZandaka13KessanNashi / 12 * reCalcMeisaiKunibun / kingakuTanni, 0)
                                Else
                                    meisaiRow.TokiHeikin = Math.RoundDown(tokiZandaka13 / 12 * reCalcMeisaiKunibun / kingakuTanni, 0)
                                End If
                            ElseIf rengetsuSonnekiInputData.KessanShiwake = 0 Then
                                ' For other months the balance at month m is divided by m, e.g.
                                ' month 6 with a balance of 1,200,000 gives 200,000.
                                meisaiRow.TokiHeikin = Math.RoundDown(tokiZandakaTsukisuKessanNashi / tokiTsukisu * reCalcMeisaiKunibun / kingakuTanni, 0)
                            Else
                                meisaiRow.TokiHeikin = Math.RoundDown(tokiZandakaTsukisu / tokiTsukisu * reCalcMeisaiKunibun / kingakuTanni, 0)
                            End If

                            '棚卸項目なら発生高再計算を行う
                            If tanaoroshiKamokuList.Contains(meisaiRow.KamokuNaibuID) Then
                                ' Inventory accounts get a debit row and a credit row cloned from
                                ' this detail row, whose month amounts become summed debit and
                                ' credit occurrences. The clones are taken before this row's
                                ' Kingaku cells are filled, so only the months written in the loop
                                ' below carry amounts.
                                Dim kariHasseiReCalcMeisaiRow As Fw2.Data.CZaiRengetsuSonnekiOutputMeisaiData.C_ZaiRengetsuSonnekiOutputMeisaiRow = kariHasseiReCalcMeisai(ColumnCount).C_ZaiRengetsuSonnekiOutputMeisai.NewC_ZaiRengetsuSonnekiOutputMeisaiRow()
                                Dim kashiHasseiReCalcMeisaiRow As Fw2.Data.CZaiRengetsuSonnekiOutputMeisaiData.C_ZaiRengetsuSonnekiOutputMeisaiRow = kashiHasseiReCalcMeisai(ColumnCount).C_ZaiRengetsuSonnekiOutputMeisai.NewC_ZaiRengetsuSonnekiOutputMeisaiRow()
                                kariHasseiReCalcMeisaiRow.ItemArray = meisaiRow.ItemArray
                                kashiHasseiReCalcMeisaiRow.ItemArray = meisaiRow.ItemArray
                                ' Each month from 1 to this pass's month is summed over all the
                                ' line's current-period rows, each signed per account.
                                For tsukiCount As Integer = 1 To tokiTsukisu
                                    Dim karikataSum As Decimal = 0
                                    Dim kashikataSum As Decimal = 0

                                    For Each kamokuZandakaRow As Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow In kamokuZandaka1.C_ZaiKamokuZandaka.Rows
                                        Dim reCalcMeisaiList() As Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
                                        reCalcMeisaiList = DirectCast(chohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format("GyoRenban = {0} AND InyoKamokuNaibuID = {1}", chohyoOrderExRows(chohyoOrderExRowsCount).GyoRenban, kamokuZandakaRow.KamokuNaibuID)), Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())

                                        '項目群の場合マイナス補正するため
                                        kamokuNaibuKubun = 1
                                        If reCalcMeisaiList(0).KamokuTotalSeifuKbn.Equals("M") Then
                                            kamokuNaibuKubun = -1
                                        End If

                                        If rengetsuSonnekiInputData.KessanShiwake = 0 Then
                                            '決算なしの場合
                                            karikataSum += NullReplace.NDec(kamokuZandakaRow("KarikataHasseiGaku" & tsukiCount & "KessanNashi")) * kamokuNaibuKubun
                                            kashikataSum += NullReplace.NDec(kamokuZandakaRow("KashikataHasseiGaku" & tsukiCount & "KessanNashi")) * kamokuNaibuKubun
                                        Else
                                            karikataSum += NullReplace.NDec(kamokuZandakaRow("KarikataHasseiGaku" & tsukiCount)) * kamokuNaibuKubun
                                            kashikataSum += NullReplace.NDec(kamokuZandakaRow("KashikataHasseiGaku" & tsukiCount)) * kamokuNaibuKubun
                                        End If
                                    Next

                                    ' Month 12 stays plain when the style's
                                    ' RengetsuPLKessanKingakuOutput is '0' or this dataset is
                                    ' month 12. Otherwise the period 13 debit or credit total is
                                    ' added, e.g. month-12 debits 800 plus 150 give Kingaku12 950.
                                    If tsukiCount = 12 Then
                                        If outputStyleRows(0).RengetsuPLKessanKingakuOutput.Equals("0") _
                                        OrElse tokiTsukisu = 12 Then
                                            kariHasseiReCalcMeisaiRow.Kingaku12 = karikataSum * reCalcMeisaiKunibun
                                            kashiHasseiReCalcMeisaiRow.Kingaku12 = kashikataSum * reCalcMeisaiKunibun
                                        Else
                                            '12月に決算整理分を含める
                                            kariHasseiReCalcMeisaiRow.Kingaku12 = (karikataSum + karikataHasseiGaku13) * reCalcMeisaiKunibun
                                            kashiHasseiReCalcMeisaiRow.Kingaku12 = (kashikataSum + kashikataHasseiGaku13) * reCalcMeisaiKunibun
                                        End If
                                    ElseIf tsukiCount = 13 Then
                                        ' Month 13 shows its own sums only when the style flag is
                                        ' '0'; otherwise it is written as 0, so the period 13
                                        ' amount appears either inside month 12 or in its own
                                        ' column, not in both.
                                        If outputStyleRows(0).RengetsuPLKessanKingakuOutput.Equals("0") Then
                                            kariHasseiReCalcMeisaiRow.Kingaku13 = karikataSum * reCalcMeisaiKunibun
                                            kashiHasseiReCalcMeisaiRow.Kingaku13 = kashikataSum * reCalcMeisaiKunibun
                                        Else
                                            '非表示のため0
                                            kariHasseiReCalcMeisaiRow.Kingaku13 = 0
                                            kashiHasseiReCalcMeisaiRow.Kingaku13 = 0
                                        End If
                                    Else
                                        ' Months other than 12 and 13 take the month sums
                                        ' directly, signed by the line.
                                        kariHasseiReCalcMeisaiRow("Kingaku" & tsukiCount) = karikataSum * reCalcMeisaiKunibun
                                        kashiHasseiReCalcMeisaiRow("Kingaku" & tsukiCount) = kashikataSum * reCalcMeisaiKunibun
                                    End If
                                Next

                                ' Added to the dataset of the same month index, which is where
                                ' CreateReportData looks for them through
                                ' kariHasseiReCalcMeisai(i) and kashiHasseiReCalcMeisai(i).
                                kariHasseiReCalcMeisai(ColumnCount).C_ZaiRengetsuSonnekiOutputMeisai.AddC_ZaiRengetsuSonnekiOutputMeisaiRow(kariHasseiReCalcMeisaiRow)
                                kashiHasseiReCalcMeisai(ColumnCount).C_ZaiRengetsuSonnekiOutputMeisai.AddC_ZaiRengetsuSonnekiOutputMeisaiRow(kashiHasseiReCalcMeisaiRow)
                            End If

                            ' Month amounts are the line's monthly occurrence (HasseiGaku). Null
                            ' cells are skipped, so a month without data sums to 0.
                            For tsukiCount As Integer = 1 To tokiTsukisu
                                Dim Sum As Decimal = 0
                                Dim SumKessanNashi As Decimal = 0

                                For kamokuZandakaRowCount As Integer = 0 To kamokuZandaka1.C_ZaiKamokuZandaka.Count - 1
                                    Dim reCalcMeisaiList() As Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
                                    reCalcMeisaiList = DirectCast(chohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format("GyoRenban = {0} AND InyoKamokuNaibuID = {1}", chohyoOrderExRows(chohyoOrderExRowsCount).GyoRenban, kamokuZandaka1.C_ZaiKamokuZandaka(kamokuZandakaRowCount).KamokuNaibuID)), Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())

                                    '項目群の場合マイナス補正するため
                                    kamokuNaibuKubun = 1
                                    If reCalcMeisaiList(0).KamokuTotalSeifuKbn.Equals("M") Then
                                        kamokuNaibuKubun = -1
                                    End If

                                    'データがあるかチェック
                                    If kamokuZandaka1.C_ZaiKamokuZandaka(kamokuZandakaRowCount)("HasseiGaku" & tsukiCount) IsNot DBNull.Value Then
                                        ' Both the plain and the KessanNashi sum are built;
                                        ' KessanShiwake decides below which one is written.
                                        Sum += DirectCast(kamokuZandaka1.C_ZaiKamokuZandaka(kamokuZandakaRowCount)("HasseiGaku" & tsukiCount), Decimal) * kamokuNaibuKubun
                                    End If

                                    'データがあるかチェック
                                    If kamokuZandaka1.C_ZaiKamokuZandaka(kamokuZandakaRowCount)("HasseiGaku" & tsukiCount & "KessanNashi") IsNot DBNull.Value Then
                                        SumKessanNashi += DirectCast(kamokuZandaka1.C_ZaiKamokuZandaka(kamokuZandakaRowCount)("HasseiGaku" & tsukiCount & "KessanNashi"), Decimal) * kamokuNaibuKubun
                                    End If
                                Next

                                ' Same period 13 folding rule as the inventory rows, here with the
                                ' HasseiGaku13 totals; e.g. 1,000 in month 12 plus 200 from period
                                ' 13 gives Kingaku12 1,200 when folding applies.
                                If tsukiCount = 12 Then
                                    If outputStyleRows(0).RengetsuPLKessanKingakuOutput.Equals("0") _
                                    OrElse tokiTsukisu = 12 Then
                                        If rengetsuSonnekiInputData.KessanShiwake = 0 Then
                                            meisaiRow.Kingaku12 = Math.RoundDown(SumKessanNashi * reCalcMeisaiKunibun / kingakuTanni, 0)
                                        Else
                                            meisaiRow.Kingaku12 = Math.RoundDown(Sum * reCalcMeisaiKunibun / kingakuTanni, 0)
                                        End If
                                    ElseIf rengetsuSonnekiInputData.KessanShiwake = 0 Then
                                        '期末 = 12月 + 決算整理仕訳
                                        meisaiRow.Kingaku12 = Math.RoundDown((SumKessanNashi + tokiHasseiGaku13KessanNashi) * reCalcMeisaiKunibun / kingakuTanni, 0)
                                    Else
                                        meisaiRow.Kingaku12 = Math.RoundDown((Sum + tokiHasseiGaku13) * reCalcMeisaiKunibun / kingakuTanni, 0)
                                    End If
                                ElseIf tsukiCount = 13 Then
                                    ' With folding off, month 13 shows its own sum; with folding
                                    ' on it is always 0.
                                    If outputStyleRows(0).RengetsuPLKessanKingakuOutput.Equals("0") Then
                                        If rengetsuSonnekiInputData.KessanShiwake = 0 Then
                                            meisaiRow.Kingaku13 = Math.RoundDown(SumKessanNashi * reCalcMeisaiKunibun / kingakuTanni, 0)
                                        Else
                                            meisaiRow.Kingaku13 = Math.RoundDown(Sum * reCalcMeisaiKunibun / kingakuTanni, 0)
                                        End If
                                    Else
                                        '「しない」は常に0
                                        meisaiRow.Kingaku13 = 0
                                    End If
                                ElseIf rengetsuSonnekiInputData.KessanShiwake = 0 Then
                                    meisaiRow("Kingaku" & tsukiCount) = Math.RoundDown(SumKessanNashi * reCalcMeisaiKunibun / kingakuTanni, 0)
                                Else
                                    meisaiRow("Kingaku" & tsukiCount) = Math.RoundDown(Sum * reCalcMeisaiKunibun / kingakuTanni, 0)
                                End If
                            Next

                            ' Ruikei is the balance at this month, signed by the line; it stays
                            ' unscaled until the ratios below have been computed from it.
                            If rengetsuSonnekiInputData.KessanShiwake = 0 Then
                                meisaiRow.Ruikei = tokiZandakaTsukisuKessanNashi * reCalcMeisaiKunibun
                            Else
                                meisaiRow.Ruikei = tokiZandakaTsukisu * reCalcMeisaiKunibun
                            End If

                            '構成比計算
                            If reChohyoOrderExRow.HyoKbn = 3 OrElse reChohyoOrderExRow.HyoKbn = 4 Then
                                ' Koseihi is Ruikei as a percentage of the sales total's balance
                                ' at this month, RoundDown to 2 decimals, e.g. 250,000 of
                                ' 1,000,000 gives 25.00. A zero denominator leaves Koseihi unset.
                                If uriageZandaka <> 0 Then
                                    meisaiRow.Koseihi = Math.RoundDown(meisaiRow.Ruikei / uriageZandaka * 100, 2)
                                End If
                            ElseIf outputStyleRows(0).RengetsuPLSeizoGenkaKoseihiBunbo.Equals("0") Then
                                ' Table 5 lines use the sales denominator when the style's
                                ' RengetsuPLSeizoGenkaKoseihiBunbo is '0' and the
                                ' manufacturing-cost total otherwise.
                                If uriageZandaka <> 0 Then
                                    meisaiRow.Koseihi = Math.RoundDown(meisaiRow.Ruikei / uriageZandaka * 100, 2)
                                End If
                            ElseIf seizoGenkaZandaka <> 0 Then
                                meisaiRow.Koseihi = Math.RoundDown(meisaiRow.Ruikei / seizoGenkaZandaka * 100, 2)
                            End If

                            ' ZennenRuikei is the previous period's balance at the same month;
                            ' ZennenKoseihi uses the previous period's denominators under the same
                            ' rules and is likewise left unset on a zero denominator.
                            If rengetsuSonnekiInputData.KessanShiwake = 0 Then
                                meisaiRow.ZennenRuikei = zenkiZandakaTsukisuKessanNashi * reCalcMeisaiKunibun
                            Else
                                meisaiRow.ZennenRuikei = zenkiZandakaTsukisu * reCalcMeisaiKunibun
                            End If

                            If reChohyoOrderExRow.HyoKbn = 3 OrElse reChohyoOrderExRow.HyoKbn = 4 Then
                                If zenkiUriageZandaka <> 0 Then
                                    meisaiRow.ZennenKoseihi = Math.RoundDown(meisaiRow.ZennenRuikei / zenkiUriageZandaka * 100, 2)
                                End If
                            ElseIf outputStyleRows(0).RengetsuPLSeizoGenkaKoseihiBunbo.Equals("0") Then
                                If zenkiUriageZandaka <> 0 Then
                                    meisaiRow.ZennenKoseihi = Math.RoundDown(meisaiRow.ZennenRuikei / zenkiUriageZandaka * 100, 2)
                                End If
                            ElseIf zenkiSeizoGenkaZandaka <> 0 Then
                                meisaiRow.ZennenKoseihi = Math.RoundDown(meisaiRow.ZennenRuikei / zenkiSeizoGenkaZandaka * 100, 2)
                            End If

                            ' Scaling by kingakuTanni comes after the ratios, so ratios always use
                            ' the full values.
                            meisaiRow.Ruikei = Math.RoundDown(meisaiRow.Ruikei / kingakuTanni, 0)
                            meisaiRow.ZennenRuikei = Math.RoundDown(meisaiRow.ZennenRuikei / kingakuTanni, 0)

                            ' AmikakeKbn is filled from KasenKbn too; CreateReportData may later
                            ' raise KasenKbn on total rows but leaves AmikakeKbn as set here.
                            meisaiRow.KasenKbn = CInt(reChohyoOrderExRow.KasenKbn)
                            meisaiRow.AmikakeKbn = CInt(reChohyoOrderExRow.KasenKbn)
                            rengetsuSonnekiOutputMeisaiData(ColumnCount).C_ZaiRengetsuSonnekiOutputMeisai.AddC_ZaiRengetsuSonnekiOutputMeisaiRow(meisaiRow)
                        End If

                    Else
                        '合計科目
                        Dim rangeRengetsuPLZenkitaihiFlg As Boolean = False
                        ' A total whose GokeiYosoKbn is among the YosoKbn values collected in
                        ' CreateReportData is laid out like an account row: name in KamokuName,
                        ' account lines and KasenKbn 0. Other totals keep their name in GokeiName
                        ' with a total rule.
                        For Count As Integer = 0 To rangeRengetsuPLZenkitaihiYoso.Count - 1
                            Dim ZenkitaihiYoso As String = DirectCast(rangeRengetsuPLZenkitaihiYoso(Count), String)

                            If ZenkitaihiYoso.Equals(gokeiKamokuDataRows(0).GokeiYosoKbn) Then
                                rangeRengetsuPLZenkitaihiFlg = True
                                Exit For
                            End If

                        Next

                        '当期
                        gokeiKamokuDataRows1 = DirectCast(gokeiKamokuZandakaData1.C_ZaiGokeiKamokuZandaka.Select(Me.SetWhereCondition("GokeiNaibuID = ", gokeiKamokuDataRows)), Fw2.Data.CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
                        ' Total-account balances are matched by GokeiNaibuID equal to each line
                        ' row's InyoKamokuNaibuID and summed without per-account signs; only the
                        ' line sign is applied later.
                        For gokeiKamokuDataRows1Count As Integer = 0 To gokeiKamokuDataRows1.Length - 1
                            tokiGokeiZandaka13 += gokeiKamokuDataRows1(gokeiKamokuDataRows1Count).Zandaka13
                            tokiGokeiZandaka13KessanNashi += gokeiKamokuDataRows1(gokeiKamokuDataRows1Count).Zandaka13KessanNashi
                            tokiGokeiHasseiGaku13 += gokeiKamokuDataRows1(gokeiKamokuDataRows1Count).HasseiGaku13
                            tokiGokeiHasseiGaku13KessanNashi += gokeiKamokuDataRows1(gokeiKamokuDataRows1Count).HasseiGaku13KessanNashi

                            ' Null month balances are skipped, so a total without a value for this
                            ' month contributes 0.
                            If gokeiKamokuDataRows1(gokeiKamokuDataRows1Count)("Zandaka" & tokiTsukisu) IsNot DBNull.Value Then
                                tokiGokeiZandakaTsukisu += DirectCast(gokeiKamokuDataRows1(gokeiKamokuDataRows1Count)("Zandaka" & tokiTsukisu), Decimal)
                            End If
                            If gokeiKamokuDataRows1(gokeiKamokuDataRows1Count)("Zandaka" & tokiTsukisu & "KessanNashi") IsNot DBNull.Value Then
                                tokiGokeiZandakaTsukisuKessanNashi += DirectCast(gokeiKamokuDataRows1(gokeiKamokuDataRows1Count)("Zandaka" & tokiTsukisu & "KessanNashi"), Decimal)
                            End If
                        Next

                        '前期
                        gokeiKamokuDataRows2 = DirectCast(gokeiKamokuZandakaData2.C_ZaiGokeiKamokuZandaka.Select(Me.SetWhereCondition("GokeiNaibuID = ", gokeiKamokuDataRows)), Fw2.Data.CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
                        ' The previous period contributes occurrences for the OutputKbn 4 row and
                        ' the comparison, and balances for ZenkiHeikin and ZennenRuikei.
                        For gokeiKamokuDataRows2Count As Integer = 0 To gokeiKamokuDataRows2.Length - 1
                            zenkiGokeiHasseiGaku13 += gokeiKamokuDataRows2(gokeiKamokuDataRows2Count).HasseiGaku13
                            zenkiGokeiHasseiGaku13KessanNashi += gokeiKamokuDataRows2(gokeiKamokuDataRows2Count).HasseiGaku13KessanNashi
                            zenkiGokeiZandaka13 += gokeiKamokuDataRows2(gokeiKamokuDataRows2Count).Zandaka13
                            zenkiGokeiZandaka13KessanNashi += gokeiKamokuDataRows2(gokeiKamokuDataRows2Count).Zandaka13KessanNashi
                            If gokeiKamokuDataRows2(gokeiKamokuDataRows2Count)("Zandaka" & tokiTsukisu) IsNot DBNull.Value Then
                                zenkiGokeiZandakaTsukisu += DirectCast(gokeiKamokuDataRows2(gokeiKamokuDataRows2Count)("Zandaka" & tokiTsukisu), Decimal)
                            End If
                            If gokeiKamokuDataRows2(gokeiKamokuDataRows2Count)("Zandaka" & tokiTsukisu & "KessanNashi") IsNot DBNull.Value Then
                                zenkiGokeiZandakaTsukisuKessanNashi += DirectCast(gokeiKamokuDataRows2(gokeiKamokuDataRows2Count)("Zandaka" & tokiTsukisu & "KessanNashi"), Decimal)
                            End If
                        Next

                        '前々期
                        gokeiKamokuDataRows3 = DirectCast(gokeiKamokuZandakaData3.C_ZaiGokeiKamokuZandaka.Select(Me.SetWhereCondition("GokeiNaibuID = ", gokeiKamokuDataRows)), Fw2.Data.CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
                        ' The pre-previous period contributes only period 13 balances, for
                        ' ZenzenkiHeikin.
                        For gokeiKamokuDataRows3Count As Integer = 0 To gokeiKamokuDataRows3.Length - 1
                            zenzenkiGokeiZandaka13 += gokeiKamokuDataRows3(gokeiKamokuDataRows3Count).Zandaka13
                            zenzenkiGokeiZandaka13KessanNashi += gokeiKamokuDataRows3(gokeiKamokuDataRows3Count).Zandaka13KessanNashi
                        Next

                        Dim zenkitaihiKamokuCheck As Boolean = False

                        '合計科目が前期対比を出力する科目か
                        If Not gokeiKamokuDataRow Is Nothing Then
                            ' Only the line's first total is compared with the
                            ' "RangeRengetsuPLZenkitaihi" totals.
                            For i1 As Integer = 0 To gokeiKamokuDataRow.Length - 1
                                If gokeiKamokuDataRows(0).InyoKamokuNaibuID = gokeiKamokuDataRow(i1).GokeiNaibuID Then
                                    zenkitaihiKamokuCheck = True
                                    Exit For
                                End If
                            Next
                        End If

                        meisaiRow.HyoKbn = gokeiKamokuDataRows(0).HyoKbn
                        meisaiRow.GyoRenban = gokeiKamokuDataRows(0).GyoRenban

                        ' An empty GyoKbn leaves the cell unset instead of being converted to an
                        ' integer.
                        If Not gokeiKamokuDataRows(0).GyoKbn.Equals("") Then
                            meisaiRow.GyoKbn = CInt(gokeiKamokuDataRows(0).GyoKbn)
                        End If

                        ' OutputKbn 3 marks a total followed by its OutputKbn 4 and 5 rows, 2 a
                        ' plain total; CreateReportData uses this to keep or drop the three rows
                        ' together.
                        If zenkitaihiKamokuCheck Then
                            meisaiRow.OutputKbn = 3
                        Else
                            meisaiRow.OutputKbn = 2
                        End If

                        ' NameKakkoKbn '1', '2' and '3' select the bracket pair placed on both
                        ' sides of the name; any other value leaves both bracket cells unset.
                        If gokeiKamokuDataRows(0).NameKakkoKbn.Equals("1") Then
                            meisaiRow.KamokuNameLeftKakko = "【"
                        ElseIf gokeiKamokuDataRows(0).NameKakkoKbn.Equals("2") Then
                            meisaiRow.KamokuNameLeftKakko = "〔"
                        ElseIf gokeiKamokuDataRows(0).NameKakkoKbn.Equals("3") Then
                            meisaiRow.KamokuNameLeftKakko = "（"
                        End If

                        meisaiRow.GokeiHorLine = 1
                        ' Element-listed totals write their name into KamokuName and clear
                        ' GokeiName; other totals do the reverse, which the layout switch further
                        ' down matches.
                        If rangeRengetsuPLZenkitaihiFlg Then

                            If gokeiKamokuDataRows(0).NameKbn.Equals("0") Then
                                meisaiRow.KamokuName = Replace(Replace(gokeiKamokuDataRows(0).GokeiHyojiName, " ", ""), "　", "")
                            ElseIf gokeiKamokuDataRows(0).NameKbn.Equals("1") Then
                                meisaiRow.KamokuName = Replace(Replace(gokeiKamokuDataRows(0).ShiteiHyojiNameH, " ", ""), "　", "")
                            End If
                            meisaiRow.SetGokeiNameNull()
                        Else
                            If gokeiKamokuDataRows(0).NameKbn.Equals("0") Then
                                meisaiRow.GokeiName = Replace(Replace(gokeiKamokuDataRows(0).GokeiHyojiName, " ", ""), "　", "")
                            ElseIf gokeiKamokuDataRows(0).NameKbn.Equals("1") Then
                                meisaiRow.GokeiName = Replace(Replace(gokeiKamokuDataRows(0).ShiteiHyojiNameH, " ", ""), "　", "")
                            End If
                            meisaiRow.SetKamokuNameNull()
                        End If

                        If gokeiKamokuDataRows(0).NameKakkoKbn.Equals("1") Then
                            meisaiRow.KamokuNameRightKakko = "】"
                        ElseIf gokeiKamokuDataRows(0).NameKakkoKbn.Equals("2") Then
                            meisaiRow.KamokuNameRightKakko = "〕"
                        ElseIf gokeiKamokuDataRows(0).NameKakkoKbn.Equals("3") Then
                            meisaiRow.KamokuNameRightKakko = "）"
                        End If

                        ' Averages follow the account-line rules: period 13 balance over 12 for
                        ' the past periods and for month 13, the balance at month m over m for
                        ' other months.
                        If rengetsuSonnekiInputData.KessanShiwake = 0 Then
                            meisaiRow.ZenzenkiHeikin = Math.RoundDown(zenzenkiGokeiZandaka13KessanNashi / 12 * reCalcMeisaiKunibun / kingakuTanni, 0)
                            meisaiRow.ZenkiHeikin = Math.RoundDown(zenkiGokeiZandaka13KessanNashi / 12 * reCalcMeisaiKunibun / kingakuTanni, 0)
                        Else
                            meisaiRow.ZenzenkiHeikin = Math.RoundDown(zenzenkiGokeiZandaka13 / 12 * reCalcMeisaiKunibun / kingakuTanni, 0)
                            meisaiRow.ZenkiHeikin = Math.RoundDown(zenkiGokeiZandaka13 / 12 * reCalcMeisaiKunibun / kingakuTanni, 0)
                        End If

                        If tokiTsukisu = 13 Then
                            If rengetsuSonnekiInputData.KessanShiwake = 0 Then
                                meisaiRow.TokiHeikin = Math.RoundDown(tokiGokeiZandaka13KessanNashi / 12 * reCalcMeisaiKunibun / kingakuTanni, 0)
                            Else
                                meisaiRow.TokiHeikin = Math.RoundDown(tokiGokeiZandaka13 / 12 * reCalcMeisaiKunibun / kingakuTanni, 0)
                            End If
                        ElseIf rengetsuSonnekiInputData.KessanShiwake = 0 Then
                            meisaiRow.TokiHeikin = Math.RoundDown(tokiGokeiZandakaTsukisuKessanNashi / tokiTsukisu * reCalcMeisaiKunibun / kingakuTanni, 0)
                        Else
                            meisaiRow.TokiHeikin = Math.RoundDown(tokiGokeiZandakaTsukisu / tokiTsukisu * reCalcMeisaiKunibun / kingakuTanni, 0)
                        End If

                        ' Monthly amounts sum HasseiGaku over the matched total rows and use the
                        ' same period 13 folding rule as account lines, with the total's
                        ' HasseiGaku13 values.
                        For tsukiCount As Integer = 1 To tokiTsukisu
                            Dim Sum As Decimal = 0
                            Dim SumKessanNashi As Decimal = 0

                            For rowCount As Integer = 0 To gokeiKamokuDataRows1.Length - 1
                                If gokeiKamokuDataRows1(rowCount)("HasseiGaku" & tsukiCount) IsNot DBNull.Value Then
                                    Sum += DirectCast(gokeiKamokuDataRows1(rowCount)("HasseiGaku" & tsukiCount), Decimal)
                                End If
                                If gokeiKamokuDataRows1(rowCount)("HasseiGaku" & tsukiCount & "KessanNashi") IsNot DBNull.Value Then
                                    SumKessanNashi += DirectCast(gokeiKamokuDataRows1(rowCount)("HasseiGaku" & tsukiCount & "KessanNashi"), Decimal)
                                End If
                            Next

                            If tsukiCount = 12 Then
                                If outputStyleRows(0).RengetsuPLKessanKingakuOutput.Equals("0") _
                                OrElse tokiTsukisu = 12 Then
                                    If rengetsuSonnekiInputData.KessanShiwake = 0 Then
                                        meisaiRow.Kingaku12 = Math.RoundDown(SumKessanNashi * reCalcMeisaiKunibun / kingakuTanni, 0)
                                    Else
                                        meisaiRow.Kingaku12 = Math.RoundDown(Sum * reCalcMeisaiKunibun / kingakuTanni, 0)
                                    End If
                                ElseIf rengetsuSonnekiInputData.KessanShiwake = 0 Then
                                    meisaiRow.Kingaku12 = Math.RoundDown((SumKessanNashi + tokiGokeiHasseiGaku13KessanNashi) * reCalcMeisaiKunibun / kingakuTanni, 0)
                                Else
                                    meisaiRow.Kingaku12 = Math.RoundDown((Sum + tokiGokeiHasseiGaku13) * reCalcMeisaiKunibun / kingakuTanni, 0)
                                End If
                            ElseIf tsukiCount = 13 Then
                                If outputStyleRows(0).RengetsuPLKessanKingakuOutput.Equals("0") Then
                                    If rengetsuSonnekiInputData.KessanShiwake = 0 Then
                                        meisaiRow.Kingaku13 = Math.RoundDown(SumKessanNashi * reCalcMeisaiKunibun / kingakuTanni, 0)
                                    Else
                                        meisaiRow.Kingaku13 = Math.RoundDown(Sum * reCalcMeisaiKunibun / kingakuTanni, 0)
                                    End If
                                Else
                                    meisaiRow.Kingaku13 = 0
                                End If
                            ElseIf rengetsuSonnekiInputData.KessanShiwake = 0 Then
                                meisaiRow("Kingaku" & tsukiCount) = Math.RoundDown(SumKessanNashi * reCalcMeisaiKunibun / kingakuTanni, 0)
                            Else
                                meisaiRow("Kingaku" & tsukiCount) = Math.RoundDown(Sum * reCalcMeisaiKunibun / kingakuTanni, 0)
                            End If
                        Next

                        ' Ruikei, Koseihi, ZennenRuikei and ZennenKoseihi follow the account-line
                        ' rules with the same denominators, and a zero denominator again leaves
                        ' the ratio unset.
                        If rengetsuSonnekiInputData.KessanShiwake = 0 Then
                            meisaiRow.Ruikei = tokiGokeiZandakaTsukisuKessanNashi * reCalcMeisaiKunibun
                        Else
                            meisaiRow.Ruikei = tokiGokeiZandakaTsukisu * reCalcMeisaiKunibun
                        End If

                        '構成比計算
                        If gokeiKamokuDataRows(0).HyoKbn = 3 OrElse gokeiKamokuDataRows(0).HyoKbn = 4 Then
                            If uriageZandaka <> 0 Then
                                meisaiRow.Koseihi = Math.RoundDown(meisaiRow.Ruikei / uriageZandaka * 100, 2)
                            End If
                        ElseIf outputStyleRows(0).RengetsuPLSeizoGenkaKoseihiBunbo.Equals("0") Then
                            If uriageZandaka <> 0 Then
                                meisaiRow.Koseihi = Math.RoundDown(meisaiRow.Ruikei / uriageZandaka * 100, 2)
                            End If
                        ElseIf seizoGenkaZandaka <> 0 Then
                            meisaiRow.Koseihi = Math.RoundDown(meisaiRow.Ruikei / seizoGenkaZandaka * 100, 2)
                        End If

                        If rengetsuSonnekiInputData.KessanShiwake = 0 Then
                            meisaiRow.ZennenRuikei = zenkiGokeiZandakaTsukisuKessanNashi * reCalcMeisaiKunibun
                        Else
                            meisaiRow.ZennenRuikei = zenkiGokeiZandakaTsukisu * reCalcMeisaiKunibun
                        End If

                        If gokeiKamokuDataRows(0).HyoKbn = 3 OrElse gokeiKamokuDataRows(0).HyoKbn = 4 Then
                            If zenkiUriageZandaka <> 0 Then
                                meisaiRow.ZennenKoseihi = Math.RoundDown(meisaiRow.ZennenRuikei / zenkiUriageZandaka * 100, 2)
                            End If
                        ElseIf outputStyleRows(0).RengetsuPLSeizoGenkaKoseihiBunbo.Equals("0") Then
                            If zenkiUriageZandaka <> 0 Then
                                meisaiRow.ZennenKoseihi = Math.RoundDown(meisaiRow.ZennenRuikei / zenkiUriageZandaka * 100, 2)
                            End If
                        ElseIf zenkiSeizoGenkaZandaka <> 0 Then
                            meisaiRow.ZennenKoseihi = Math.RoundDown(meisaiRow.ZennenRuikei / zenkiSeizoGenkaZandaka * 100, 2)
                        End If

                        meisaiRow.Ruikei = Math.RoundDown(meisaiRow.Ruikei / kingakuTanni, 0)
                        meisaiRow.ZennenRuikei = Math.RoundDown(meisaiRow.ZennenRuikei / kingakuTanni, 0)

                        meisaiRow.KasenKbn = CInt(gokeiKamokuDataRows(0).KasenKbn)
                        meisaiRow.AmikakeKbn = CInt(gokeiKamokuDataRows(0).KasenKbn)

                        ' Line style: an element-listed total is shown with account lines and
                        ' KasenKbn 0 and no total rule; the rest get the total horizontal rule and
                        ' no account lines.
                        If rangeRengetsuPLZenkitaihiFlg Then
                            meisaiRow.KamokuVarLine = 1
                            meisaiRow.KamokuHorLine = 1
                            meisaiRow.SetGokeiHorLineNull()
                            meisaiRow.KasenKbn = 0
                        Else
                            meisaiRow.SetKamokuVarLineNull()
                            meisaiRow.SetKamokuHorLineNull()
                            meisaiRow.GokeiHorLine = 1
                        End If
                        ' The total row is added before its OutputKbn 4 and 5 rows so the three
                        ' are in sequence in the table.
                        rengetsuSonnekiOutputMeisaiData(ColumnCount).C_ZaiRengetsuSonnekiOutputMeisai.AddC_ZaiRengetsuSonnekiOutputMeisaiRow(meisaiRow)

                        If zenkitaihiKamokuCheck Then
                            '前年行
                            Dim meisaiRowZennenKoseihi As Fw2.Data.CZaiRengetsuSonnekiOutputMeisaiData.C_ZaiRengetsuSonnekiOutputMeisaiRow = rengetsuSonnekiOutputMeisaiData(ColumnCount).C_ZaiRengetsuSonnekiOutputMeisai.NewC_ZaiRengetsuSonnekiOutputMeisaiRow()

                            ' OutputKbn 4 row: a copy of the total row reused for the previous
                            ' period's figures. Brackets and GokeiName are blanked and averages
                            ' cleared; KamokuName is kept as copied.
                            meisaiRowZennenKoseihi.ItemArray = meisaiRow.ItemArray

                            meisaiRowZennenKoseihi.OutputKbn = 4

                            meisaiRowZennenKoseihi.KamokuNameLeftKakko = ""
                            meisaiRowZennenKoseihi.GokeiName = ""
                            meisaiRowZennenKoseihi.KamokuNameRightKakko = ""
                            meisaiRowZennenKoseihi.SetZenzenkiHeikinNull()
                            meisaiRowZennenKoseihi.SetZenkiHeikinNull()
                            meisaiRowZennenKoseihi.SetTokiHeikinNull()

                            ' Monthly amounts come from the previous period's total rows with the
                            ' same period 13 folding rule, using the previous period's
                            ' HasseiGaku13 totals.
                            For tsukiCount As Integer = 1 To tokiTsukisu
                                Dim Sum As Decimal = 0
                                Dim SumKessanNashi As Decimal = 0

                                For rowCount As Integer = 0 To gokeiKamokuDataRows2.Length - 1
                                    If gokeiKamokuDataRows2(rowCount)("HasseiGaku" & tsukiCount) IsNot DBNull.Value Then
                                        Sum += DirectCast(gokeiKamokuDataRows2(rowCount)("HasseiGaku" & tsukiCount), Decimal)
                                    End If
                                    If gokeiKamokuDataRows2(rowCount)("HasseiGaku" & tsukiCount & "KessanNashi") IsNot DBNull.Value Then
                                        SumKessanNashi += DirectCast(gokeiKamokuDataRows2(rowCount)("HasseiGaku" & tsukiCount & "KessanNashi"), Decimal)
                                    End If
                                Next

                                If tsukiCount = 12 Then
                                    If outputStyleRows(0).RengetsuPLKessanKingakuOutput.Equals("0") _
                                    OrElse tokiTsukisu = 12 Then
                                        If rengetsuSonnekiInputData.KessanShiwake = 0 Then
                                            meisaiRowZennenKoseihi.Kingaku12 = Math.RoundDown(SumKessanNashi * reCalcMeisaiKunibun / kingakuTanni, 0)
                                        Else
                                            meisaiRowZennenKoseihi.Kingaku12 = Math.RoundDown(Sum * reCalcMeisaiKunibun / kingakuTanni, 0)
                                        End If
                                    ElseIf rengetsuSonnekiInputData.KessanShiwake = 0 Then
                                        meisaiRowZennenKoseihi.Kingaku12 = Math.RoundDown((SumKessanNashi + zenkiGokeiHasseiGaku13KessanNashi) * reCalcMeisaiKunibun / kingakuTanni, 0)
                                    Else
                                        meisaiRowZennenKoseihi.Kingaku12 = Math.RoundDown((Sum + zenkiGokeiHasseiGaku13) * reCalcMeisaiKunibun / kingakuTanni, 0)
                                    End If
                                ElseIf tsukiCount = 13 Then
                                    If outputStyleRows(0).RengetsuPLKessanKingakuOutput.Equals("0") Then
                                        If rengetsuSonnekiInputData.KessanShiwake = 0 Then
                                            meisaiRowZennenKoseihi.Kingaku13 = Math.RoundDown(SumKessanNashi * reCalcMeisaiKunibun / kingakuTanni, 0)
                                        Else
                                            meisaiRowZennenKoseihi.Kingaku13 = Math.RoundDown(Sum * reCalcMeisaiKunibun / kingakuTanni, 0)
                                        End If
                                    Else
                                        meisaiRowZennenKoseihi.Kingaku13 = 0
                                    End If
                                ElseIf rengetsuSonnekiInputData.KessanShiwake = 0 Then
                                    meisaiRowZennenKoseihi("Kingaku" & tsukiCount) = Math.RoundDown(SumKessanNashi * reCalcMeisaiKunibun / kingakuTanni, 0)
                                Else
                                    meisaiRowZennenKoseihi("Kingaku" & tsukiCount) = Math.RoundDown(Sum * reCalcMeisaiKunibun / kingakuTanni, 0)
                                End If
                            Next

                            ' Ruikei is the previous period's balance at this month.
                            If rengetsuSonnekiInputData.KessanShiwake = 0 Then
                                meisaiRowZennenKoseihi.Ruikei = zenkiGokeiZandakaTsukisuKessanNashi * reCalcMeisaiKunibun
                            Else
                                meisaiRowZennenKoseihi.Ruikei = zenkiGokeiZandakaTsukisu * reCalcMeisaiKunibun
                            End If

                            ' Koseihi is measured against the previous period's denominators;
                            ' unlike the main rows, a zero denominator writes 0 instead of leaving
                            ' the cell unset.
                            If gokeiKamokuDataRows(0).HyoKbn = 3 OrElse gokeiKamokuDataRows(0).HyoKbn = 4 Then
                                If zenkiUriageZandaka <> 0 Then
                                    meisaiRowZennenKoseihi.Koseihi = Math.RoundDown(meisaiRowZennenKoseihi.Ruikei / zenkiUriageZandaka * 100, 2)
                                Else
                                    meisaiRowZennenKoseihi.Koseihi = 0
                                End If
                            ElseIf outputStyleRows(0).RengetsuPLSeizoGenkaKoseihiBunbo.Equals("0") Then
                                If zenkiUriageZandaka <> 0 Then
                                    meisaiRowZennenKoseihi.Koseihi = Math.RoundDown(meisaiRowZennenKoseihi.Ruikei / zenkiUriageZandaka * 100, 2)
                                Else
                                    meisaiRowZennenKoseihi.Koseihi = 0
                                End If
                            ElseIf zenkiSeizoGenkaZandaka <> 0 Then
                                meisaiRowZennenKoseihi.Koseihi = Math.RoundDown(meisaiRowZennenKoseihi.Ruikei / zenkiSeizoGenkaZandaka * 100, 2)
                            Else
                                meisaiRowZennenKoseihi.Koseihi = 0
                            End If

                            ' Scaled only after its Koseihi was computed, as on the main rows.
                            meisaiRowZennenKoseihi.Ruikei = Math.RoundDown(meisaiRowZennenKoseihi.Ruikei / kingakuTanni, 0)

                            ' The previous-year columns are cleared because this row itself shows
                            ' the previous year.
                            meisaiRowZennenKoseihi.SetZennenRuikeiNull()
                            meisaiRowZennenKoseihi.SetZennenKoseihiNull()

                            rengetsuSonnekiOutputMeisaiData(ColumnCount).C_ZaiRengetsuSonnekiOutputMeisai.AddC_ZaiRengetsuSonnekiOutputMeisaiRow(meisaiRowZennenKoseihi)

                            '前期対比行
                            Dim meisaiRowZenkitaihi As Fw2.Data.CZaiRengetsuSonnekiOutputMeisaiData.C_ZaiRengetsuSonnekiOutputMeisaiRow = rengetsuSonnekiOutputMeisaiData(ColumnCount).C_ZaiRengetsuSonnekiOutputMeisai.NewC_ZaiRengetsuSonnekiOutputMeisaiRow()
                            ' OutputKbn 5 row: a copy of the total row that carries only the
                            ' per-month ZenkiTaihi ratios and ZenkiTaihiRuikei; every amount,
                            ' average and ratio column of the copy is cleared below.
                            meisaiRowZenkitaihi.ItemArray = meisaiRow.ItemArray

                            meisaiRowZenkitaihi.OutputKbn = 5

                            meisaiRowZenkitaihi.KamokuNameLeftKakko = ""
                            meisaiRowZenkitaihi.GokeiName = ""
                            meisaiRowZenkitaihi.KamokuNameRightKakko = ""
                            meisaiRowZenkitaihi.SetZenzenkiHeikinNull()
                            meisaiRowZenkitaihi.SetZenkiHeikinNull()
                            meisaiRowZenkitaihi.SetTokiHeikinNull()

                            ' Kingaku1 to Kingaku13 are all nulled, so IsNotAllKingakuZero skips
                            ' them when this row is tested.
                            For i1 As Integer = 1 To 13
                                meisaiRowZenkitaihi("Kingaku" & i1) = DBNull.Value
                            Next
                            meisaiRowZenkitaihi.SetRuikeiNull()
                            meisaiRowZenkitaihi.SetKoseihiNull()
                            meisaiRowZenkitaihi.SetZennenRuikeiNull()
                            meisaiRowZenkitaihi.SetZennenKoseihiNull()

                            ' For each month, current and previous occurrences are summed over the
                            ' matched total rows.
                            For tsukiCount As Integer = 1 To tokiTsukisu
                                Dim tokiHasseiGaku As Decimal = 0
                                Dim tokiHasseiGakuKessanNashi As Decimal = 0
                                For rowCount As Integer = 0 To gokeiKamokuDataRows1.Length - 1
                                    If gokeiKamokuDataRows1(rowCount)("HasseiGaku" & tsukiCount) IsNot DBNull.Value Then
                                        '決算整理を12月に含める場合は12月と決算の合計とする
                                        If tsukiCount = 12 AndAlso outputStyleRows(0).RengetsuPLKessanKingakuOutput.Equals("1") AndAlso tokiTsukisu = 13 Then
                                            ' With style '1' on the month-13 dataset, month 12
                                            ' adds the HasseiGaku13 value, so the comparison for
                                            ' December includes period 13.
                                            tokiHasseiGaku += (DirectCast(gokeiKamokuDataRows1(rowCount)("HasseiGaku12"), Decimal) + DirectCast(gokeiKamokuDataRows1(rowCount)("HasseiGaku13"), Decimal))
                                        Else
                                            tokiHasseiGaku += DirectCast(gokeiKamokuDataRows1(rowCount)("HasseiGaku" & tsukiCount), Decimal)
                                        End If
                                    End If

                                    If gokeiKamokuDataRows1(rowCount)("HasseiGaku" & tsukiCount & "KessanNashi") IsNot DBNull.Value Then
                                        If tsukiCount = 12 AndAlso outputStyleRows(0).RengetsuPLKessanKingakuOutput.Equals("1") AndAlso tokiTsukisu = 13 Then
                                            tokiHasseiGakuKessanNashi += (DirectCast(gokeiKamokuDataRows1(rowCount)("HasseiGaku12KessanNashi"), Decimal) + DirectCast(gokeiKamokuDataRows1(rowCount)("HasseiGaku13KessanNashi"), Decimal))
                                        Else
                                            tokiHasseiGakuKessanNashi += DirectCast(gokeiKamokuDataRows1(rowCount)("HasseiGaku" & tsukiCount & "KessanNashi"), Decimal)
                                        End If
                                    End If
                                Next

                                Dim zenkiHasseiGaku As Decimal = 0
                                Dim zenkiHasseiGakuKessanNashi As Decimal = 0
                                For rowCount As Integer = 0 To gokeiKamokuDataRows2.Length - 1
                                    If gokeiKamokuDataRows2(rowCount)("HasseiGaku" & tsukiCount) IsNot DBNull.Value Then
                                        If tsukiCount = 12 AndAlso outputStyleRows(0).RengetsuPLKessanKingakuOutput.Equals("1") AndAlso tokiTsukisu = 13 Then
                                            zenkiHasseiGaku += (DirectCast(gokeiKamokuDataRows2(rowCount)("HasseiGaku12"), Decimal) + DirectCast(gokeiKamokuDataRows2(rowCount)("HasseiGaku13"), Decimal))
                                        Else
                                            zenkiHasseiGaku += DirectCast(gokeiKamokuDataRows2(rowCount)("HasseiGaku" & tsukiCount), Decimal)
                                        End If
                                    End If
                                    If gokeiKamokuDataRows2(rowCount)("HasseiGaku" & tsukiCount & "KessanNashi") IsNot DBNull.Value Then
                                        If tsukiCount = 12 AndAlso outputStyleRows(0).RengetsuPLKessanKingakuOutput.Equals("1") AndAlso tokiTsukisu = 13 Then
                                            zenkiHasseiGakuKessanNashi += (DirectCast(gokeiKamokuDataRows2(rowCount)("HasseiGaku12KessanNashi"), Decimal) + DirectCast(gokeiKamokuDataRows2(rowCount)("HasseiGaku13KessanNashi"), Decimal))
                                        Else
                                            zenkiHasseiGakuKessanNashi += DirectCast(gokeiKamokuDataRows2(rowCount)("HasseiGaku" & tsukiCount & "KessanNashi"), Decimal)
                                        End If
                                    End If
                                Next

                                ' ZenkiTaihi is current over previous times 100, RoundDown to 2
                                ' decimals: 1,500 over 1,000 gives 150.00. KessanShiwake chooses
                                ' between the KessanNashi and plain sums.
                                If rengetsuSonnekiInputData.KessanShiwake = 0 Then
                                    If zenkiHasseiGakuKessanNashi <> 0 Then
                                        ' A ratio above 100 (more than 10,000 percent) is written
                                        ' as 9999.99, e.g. 250,000 over 2,000; a zero previous
                                        ' amount gives 0.
                                        If tokiHasseiGakuKessanNashi / zenkiHasseiGakuKessanNashi > 100 Then
                                            meisaiRowZenkitaihi("ZenkiTaihi" & tsukiCount) = 9999.99
                                        Else
                                            meisaiRowZenkitaihi("ZenkiTaihi" & tsukiCount) = _
                                                Math.RoundDown(tokiHasseiGakuKessanNashi / zenkiHasseiGakuKessanNashi * 100, 2)
                                        End If
                                    Else
                                        meisaiRowZenkitaihi("ZenkiTaihi" & tsukiCount) = 0D
                                    End If
                                ElseIf zenkiHasseiGaku <> 0 Then
                                    If 100 < tokiHasseiGaku / zenkiHasseiGaku Then
                                        meisaiRowZenkitaihi("ZenkiTaihi" & tsukiCount) = 9999.99
                                    Else
                                        meisaiRowZenkitaihi("ZenkiTaihi" & tsukiCount) = _
                                            Math.RoundDown(tokiHasseiGaku / zenkiHasseiGaku * 100, 2)
                                    End If
                                Else
                                    meisaiRowZenkitaihi("ZenkiTaihi" & tsukiCount) = 0D
                                End If

                                ' With style '1' month 13 is folded into month 12, so its own
                                ' ratio is forced to 0.
                                If tsukiCount = 13 AndAlso outputStyleRows(0).RengetsuPLKessanKingakuOutput.Equals("1") Then
                                    meisaiRowZenkitaihi("ZenkiTaihi13") = 0
                                End If

                            Next
                            ' ZenkiTaihiRuikei compares the total row's Ruikei with the OutputKbn
                            ' 4 row's Ruikei, both already divided by kingakuTanni; it is 0 when
                            ' the previous value is 0.
                            If meisaiRowZennenKoseihi.Ruikei <> 0 Then
                                meisaiRowZenkitaihi.ZenkiTaihiRuikei = _
                                    Math.RoundDown(meisaiRow.Ruikei / meisaiRowZennenKoseihi.Ruikei * 100, 2)
                            Else
                                meisaiRowZenkitaihi.ZenkiTaihiRuikei = 0
                            End If

                            ' Added last, directly after the OutputKbn 4 row, completing the
                            ' triple that CreateReportData expects.
                            rengetsuSonnekiOutputMeisaiData(ColumnCount).C_ZaiRengetsuSonnekiOutputMeisai.AddC_ZaiRengetsuSonnekiOutputMeisaiRow(meisaiRowZenkitaihi)
                        End If

                    End If

                    '同じ行連番の行を読み飛ばす
                    chohyoOrderExRowsCount += gokeiKamokuDataRows.Length - 1
                Next

            Next

            ' Moves to the next month so pass ColumnCount k reads month TsukisuFrom + k.
            tokiTsukisu += 1

        Next

        Return rengetsuSonnekiOutputMeisaiData

    End Function

    ''' <summary>
    ''' 帳票順の行の候補から、残高が存在する科目の行を特定して返す
    ''' </summary>
    ''' <param name="syoriChohyoOrderExRow">行の候補</param>
    ''' <param name="rengetsuSonnekiInputData">画面上の入力項目データ</param>
    ''' <param name="kamokuZandakaRow1">当期の科目残高</param>
    ''' <param name="kamokuZandakaRow2">前期の科目残高</param>
    ''' <param name="kamokuZandakaRow3">前々期の科目残高</param>
    ''' <returns>特定した行</returns>
    Private Function CheckChohyoOrderExRow(ByVal syoriChohyoOrderExRow() As Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow, _
                                           ByVal rengetsuSonnekiInputData As Gt.Data.ZaiGtRengetsuSonnekiInputData, _
                                           ByVal kamokuZandakaRow1 As Fw2.Data.CZaiKamokuZandakaData, _
                                           ByVal kamokuZandakaRow2 As Fw2.Data.CZaiKamokuZandakaData, _
                                           ByVal kamokuZandakaRow3 As Fw2.Data.CZaiKamokuZandakaData) As Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow

        ' The flag is cleared on every call and set only in the branch that finds one common
        ' account, so the caller must read it right after this call, before the next line is
        ' processed.
        chohyoOrderExDataFlg = False
        ' A line with a single row needs no choice, and the flag stays False.
        If syoriChohyoOrderExRow.Length = 1 Then
            Return syoriChohyoOrderExRow(0)
        End If
        Dim chohyoOrderExData1 As New Fw.Data.VZaiChohyoOrderExData
        Dim chohyoOrderExData2 As New Fw.Data.VZaiChohyoOrderExData
        Dim chohyoOrderExData3 As New Fw.Data.VZaiChohyoOrderExData

        Dim chohyOrderList As New ArrayList

        ' For each period, each selected balance row is mapped to the first candidate row with the
        ' same account and imported into that period's table, so a table holds one row per
        ' matching balance row.
        For Each kamokuRowIndex1 As Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow In kamokuZandakaRow1.C_ZaiKamokuZandaka.Rows
            For Each chohyo As Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow In syoriChohyoOrderExRow
                If chohyo.InyoKamokuNaibuID = kamokuRowIndex1.KamokuNaibuID Then
                    chohyoOrderExData1.V_ZaiChohyoOrderEx.ImportRow(chohyo)
                    Exit For
                End If
            Next
        Next
        For Each kamokuRowIndex2 As Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow In kamokuZandakaRow2.C_ZaiKamokuZandaka.Rows
            For Each chohyo As Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow In syoriChohyoOrderExRow
                If chohyo.InyoKamokuNaibuID = kamokuRowIndex2.KamokuNaibuID Then
                    chohyoOrderExData2.V_ZaiChohyoOrderEx.ImportRow(chohyo)
                    Exit For
                End If
            Next
        Next
        For Each kamokuRowIndex3 As Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow In kamokuZandakaRow3.C_ZaiKamokuZandaka.Rows
            For Each chohyo As Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow In syoriChohyoOrderExRow
                If chohyo.InyoKamokuNaibuID = kamokuRowIndex3.KamokuNaibuID Then
                    chohyoOrderExData3.V_ZaiChohyoOrderEx.ImportRow(chohyo)
                    Exit For
                End If
            Next
        Next
        ' KingakuTanni chooses which periods count: 0 only the current, 1 the current and
        ' previous, any other value all three. Periods without rows are left out.
        If rengetsuSonnekiInputData.KingakuTanni = 0 Then
            If chohyoOrderExData1.V_ZaiChohyoOrderEx.Count <> 0 Then
                chohyOrderList.Add(chohyoOrderExData1)
            End If
        ElseIf rengetsuSonnekiInputData.KingakuTanni = 1 Then
            If chohyoOrderExData1.V_ZaiChohyoOrderEx.Count <> 0 Then
                chohyOrderList.Add(chohyoOrderExData1)
            End If
            If chohyoOrderExData2.V_ZaiChohyoOrderEx.Count <> 0 Then
                chohyOrderList.Add(chohyoOrderExData2)
            End If
        Else
            If chohyoOrderExData1.V_ZaiChohyoOrderEx.Count <> 0 Then
                chohyOrderList.Add(chohyoOrderExData1)
            End If
            If chohyoOrderExData2.V_ZaiChohyoOrderEx.Count <> 0 Then
                chohyOrderList.Add(chohyoOrderExData2)
            End If
            If chohyoOrderExData3.V_ZaiChohyoOrderEx.Count <> 0 Then
                chohyOrderList.Add(chohyoOrderExData3)
            End If
        End If

        '存在しない場合は処理終了
        If chohyOrderList.Count = 0 Then
            ' With no balance in any counted period the first candidate is returned.
            Return syoriChohyoOrderExRow(0)
        End If

        ' samevalueCheck stays True only if every counted period maps to exactly one row.
        Dim samevalueCheck As Boolean = True
        '複数行ある場合：すべて行数が１行かをチェック
        For index As Integer = 0 To chohyOrderList.Count - 1
            Dim chohyoOrderExData As Fw.Data.VZaiChohyoOrderExData = DirectCast(chohyOrderList(index), Fw.Data.VZaiChohyoOrderExData)
            '１行でない場合
            If chohyoOrderExData.V_ZaiChohyoOrderEx.Count <> 1 Then
                samevalueCheck = False
                Exit For
            End If
        Next

        If samevalueCheck Then
            Dim checkflg As Boolean = True
            ' Neighbouring periods are compared pairwise; all must share the same account.
            ' Example: current and previous both map only to account B, so B's row is returned
            ' with the flag set and the caller prints B's real code.
            For index As Integer = 0 To chohyOrderList.Count - 1
                Dim chohyoOrderExData As Fw.Data.VZaiChohyoOrderExData = DirectCast(chohyOrderList(index), Fw.Data.VZaiChohyoOrderExData)
                Dim chohyoOrderExRows() As Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
                chohyoOrderExRows = DirectCast(chohyoOrderExData.V_ZaiChohyoOrderEx.Select(), Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())
                If index <> chohyOrderList.Count - 1 Then
                    Dim nextChohyoOrderExData As Fw.Data.VZaiChohyoOrderExData = DirectCast(chohyOrderList(index + 1), Fw.Data.VZaiChohyoOrderExData)
                    Dim nextChohyoOrderExRows() As Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
                    nextChohyoOrderExRows = DirectCast(nextChohyoOrderExData.V_ZaiChohyoOrderEx.Select(), Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())

                    If chohyoOrderExRows(0).InyoKamokuNaibuID <> nextChohyoOrderExRows(0).InyoKamokuNaibuID Then
                        checkflg = False
                        Exit For
                    End If
                End If
            Next
            If checkflg Then
                ' The returned row is the imported copy from the first counted period's table, not
                ' the candidate row itself; both carry the same values.
                Dim chohyoOrderExData As Fw.Data.VZaiChohyoOrderExData = DirectCast(chohyOrderList(0), Fw.Data.VZaiChohyoOrderExData)
                Dim chohyoOrderExRows() As Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
                chohyoOrderExRows = DirectCast(chohyoOrderExData.V_ZaiChohyoOrderEx.Select(), Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())
                Me.chohyoOrderExDataFlg = True
                Return chohyoOrderExRows(0)
            Else
                '各期１行で科目が異なる場合は、科目コードが最小の行を返す
                Dim KamokuCode As String = String.Empty
                ' Periods disagree, e.g. current maps to A with code "5110" and previous to B with
                ' "5120": the smallest KamokuCodeChar by String.Compare wins, here "5110", and the
                ' first candidate with that code is returned. The flag stays False, so the caller
                ' may print "****".
                For index As Integer = 0 To chohyOrderList.Count - 1

                    Dim chohyoOrderExData As Fw.Data.VZaiChohyoOrderExData = DirectCast(chohyOrderList(index), Fw.Data.VZaiChohyoOrderExData)

                    Dim chohyoOrderExRows() As Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
                    chohyoOrderExRows = DirectCast(chohyoOrderExData.V_ZaiChohyoOrderEx.Select(), Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())
                    If index = 0 Then
                        KamokuCode = chohyoOrderExRows(0).KamokuCodeChar
                    End If

                    If 0 > String.Compare(chohyoOrderExRows(0).KamokuCodeChar, KamokuCode) Then
                        KamokuCode = chohyoOrderExRows(0).KamokuCodeChar
                    End If
                Next

                '該当する行を探す
                Dim kamokuCount As Integer = 0
                ' kamokuCount defaults to 0; the code being searched always came from a candidate
                ' row, so a match is found.
                For i As Integer = 0 To syoriChohyoOrderExRow.Length - 1
                    If (syoriChohyoOrderExRow(i).KamokuCodeChar.Equals(KamokuCode)) Then
                        kamokuCount = i
                        Exit For
                    End If
                Next

                Return syoriChohyoOrderExRow(kamokuCount)
            End If
        Else
            '複数行の期がある場合は、科目コードが最小の行を返す
            Dim KamokuCode As String = String.Empty
            ' When some period maps to several rows, the minimum code is taken over every row of
            ' every counted period, and the flag stays False.
            For index As Integer = 0 To chohyOrderList.Count - 1
                Dim chohyoOrderExData As Fw.Data.VZaiChohyoOrderExData = DirectCast(chohyOrderList(index), Fw.Data.VZaiChohyoOrderExData)
                Dim chohyoOrderExRows() As Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
                chohyoOrderExRows = DirectCast(chohyoOrderExData.V_ZaiChohyoOrderEx.Select(), Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())

                For i2 As Integer = 0 To chohyoOrderExRows.Length - 1
                    If index = 0 AndAlso i2 = 0 Then
                        KamokuCode = chohyoOrderExRows(i2).KamokuCodeChar
                    End If

                    If 0 > String.Compare(chohyoOrderExRows(i2).KamokuCodeChar, KamokuCode) Then
                        KamokuCode = chohyoOrderExRows(i2).KamokuCodeChar
                    End If
                Next
            Next

            '該当する行を探す
            Dim kamokuCount As Integer = 0
            For index As Integer = 0 To syoriChohyoOrderExRow.Length - 1
                If syoriChohyoOrderExRow(index).KamokuCodeChar.Equals(KamokuCode) Then
                    kamokuCount = index
                    Exit For
                End If
            Next
            Return syoriChohyoOrderExRow(kamokuCount)
        End If

    End Function

    ''' <summary>
    ''' 行の候補の内部IDをOR条件で連結した抽出条件を生成して返す
    ''' </summary>
    ''' <param name="kamokuName">条件の列名部分</param>
    ''' <param name="syoriChohyoOrderExRow">行の候補</param>
    ''' <returns>抽出条件</returns>
    Private Function SetWhereCondition(ByVal kamokuName As String, ByVal syoriChohyoOrderExRow() As Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow) As String
        ' Builds "(" then kamokuName plus each ID joined by " OR ", closed by ") ". For IDs 10 and
        ' 20 with "GokeiNaibuID = " it returns "(GokeiNaibuID = 10 OR GokeiNaibuID = 20) ". An
        ' empty array would give just "("; callers pass groups selected by an existing row's
        ' GyoRenban, so each holds at least that row.
        Dim sb As New System.Text.StringBuilder

        sb.Append("(")
        For intCount As Integer = 0 To syoriChohyoOrderExRow.Length - 1
            sb.Append(kamokuName)
            sb.Append(syoriChohyoOrderExRow(intCount).InyoKamokuNaibuID.ToString())

            If intCount = syoriChohyoOrderExRow.Length - 1 Then
                sb.Append(") ")
            Else
                sb.Append(" OR ")
            End If

        Next
        Return sb.ToString()
    End Function

    ''' <summary>
    ''' DBから抽出項目明細（帳票順）データを取得し、出力対象の行のみを返す
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト情報</param>
    ''' <returns>帳票順設定データ</returns>
    Private Function GetChohyoOrderExData(ByVal userContext As Framework.Data.UserContextData) As Fw.Data.VZaiChohyoOrderExData

        'DBから抽出項目明細（帳票順）データを取得する
        Dim chohyoOrderExDac As New Fw.DataAccess.VZaiChohyoOrderExDac
        Dim chohyoOrderExData As Fw.Data.VZaiChohyoOrderExData

        ' Fetches the report order rows for the office and client in the user context.
        chohyoOrderExData = DirectCast(chohyoOrderExDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, 1, Nothing, Nothing, 0), Fw.Data.VZaiChohyoOrderExData)

        '表区分ごとに行連番順に並べ替える
        Dim chohyoOrderExRows() As Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
        Dim chohyoOrderExRow As Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
        Dim wkChohyoOrderExData As New Fw.Data.VZaiChohyoOrderExData
        Dim hyoKbnWhere As String
        ' syorikey walks 1, 2, 3, 5: at 3 tables 3 and 4 are taken together and the key jumps past
        ' 4, so their rows are merged in GyoRenban order instead of kept apart. Rows whose HyoKbn
        ' is outside 1 to 5 are never selected and drop out here.
        Dim syorikey As Integer = 1
        Do
            If syorikey = 3 Then
                hyoKbnWhere = "HyoKbn = 3 OR HyoKbn = 4"
                syorikey += 1
            Else
                hyoKbnWhere = "HyoKbn = " & syorikey
            End If

            chohyoOrderExRows = DirectCast(chohyoOrderExData.V_ZaiChohyoOrderEx.Select(hyoKbnWhere, "GyoRenban ASC"), Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())
            ' Rows are copied into a new dataset in the new order; each copy is made through
            ' CopychohyoOrderExRow.
            For i As Integer = 0 To chohyoOrderExRows.Length - 1
                chohyoOrderExRow = wkChohyoOrderExData.V_ZaiChohyoOrderEx.NewV_ZaiChohyoOrderExRow()
                chohyoOrderExRow = Me.CopychohyoOrderExRow(chohyoOrderExRow, chohyoOrderExRows(i))
                wkChohyoOrderExData.V_ZaiChohyoOrderEx.AddV_ZaiChohyoOrderExRow(chohyoOrderExRow)

            Next
            syorikey += 1
        Loop While syorikey <= 5
        ' From here on the reordered copy replaces the fetched data.
        chohyoOrderExData = wkChohyoOrderExData

        chohyoOrderExRows = DirectCast(chohyoOrderExData.V_ZaiChohyoOrderEx.Select(), Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())
        Dim resultChohyoOrderExData As New Fw.Data.VZaiChohyoOrderExData

        '使用区分に従い出力対象の行のみを抽出する
        For i As Integer = 0 To chohyoOrderExRows.Length - 1
            ' Tables 1 and 2 are excluded. Account lines need KamokuShiyoKbn '1' and total lines
            ' (GyoKbn '2') GokeiShiyoKbn '1'; rows with any other GyoKbn in tables 3 to 5 are
            ' kept, and RengetsuSonnekiOutputMeisai treats them as total lines.
            Dim valueCheckflg As Boolean = True
            If chohyoOrderExRows(i).HyoKbn = 1 OrElse chohyoOrderExRows(i).HyoKbn = 2 Then
                '損益計算の対象外の表
                valueCheckflg = False
            ElseIf chohyoOrderExRows(i).GyoKbn.Equals("0") Then
                '一般行
                If Not chohyoOrderExRows(i).KamokuShiyoKbn.Equals("1") Then
                    valueCheckflg = False
                End If
            ElseIf chohyoOrderExRows(i).GyoKbn.Equals("2") Then
                '合計行
                If Not chohyoOrderExRows(i).GokeiShiyoKbn.Equals("1") Then
                    valueCheckflg = False
                End If
            End If
            ' Surviving rows are copied again into the returned dataset, keeping the order built
            ' above.
            If valueCheckflg Then
                chohyoOrderExRow = resultChohyoOrderExData.V_ZaiChohyoOrderEx.NewV_ZaiChohyoOrderExRow()
                chohyoOrderExRow = Me.CopychohyoOrderExRow(chohyoOrderExRow, chohyoOrderExRows(i))
                resultChohyoOrderExData.V_ZaiChohyoOrderEx.AddV_ZaiChohyoOrderExRow(chohyoOrderExRow)
            End If
        Next

        Return resultChohyoOrderExData

    End Function

    ''' <summary>
    ''' 一つの行から他の行にデータを移し替える
    ''' </summary>
    ''' <param name="copySakiRow">データコピー先</param>
    ''' <param name="copyMotoRow">データコピー元</param>
    ''' <returns>データコピー後</returns>
    Private Function CopychohyoOrderExRow(ByVal copySakiRow As Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow, _
                                          ByVal copyMotoRow As Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow _
                                         ) As Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
        ' Copies every column value; both rows are V_ZaiChohyoOrderEx rows, so the column layouts
        ' agree. Returns the same destination row it was given.
        copySakiRow.ItemArray = copyMotoRow.ItemArray

        Return copySakiRow
    End Function

    ''' <summary>
    ''' 出力データが無い場合の返却用データを作成する
    ''' </summary>
    ''' <param name="resultData">返却用データ</param>
    ''' <returns>出力データが無い事を示す返却用データ</returns>
    Private Function MakeErrorResultData(ByVal resultData As Gt.Data.ZaiGtRengetsuSonnekiResultData) As Gt.Data.ZaiGtRengetsuSonnekiResultData

        ' Both arrays get one element that is left Nothing, so callers receive arrays of length 1
        ' rather than Nothing; OutputDataFlg False tells them there is nothing to print.
        Dim rengetsuSonnekiOutputHeaderData() As Fw2.Data.CZaiRengetsuSonnekiOutputHeaderData
        Dim rengetsuSonnekiOutputMeisaiData() As Fw2.Data.CZaiRengetsuSonnekiOutputMeisaiData

        '配列生成
        ReDim rengetsuSonnekiOutputHeaderData(0)
        ReDim rengetsuSonnekiOutputMeisaiData(0)

        resultData.RengetsuSonnekiOutputHeaderDs = rengetsuSonnekiOutputHeaderData
        resultData.RengetsuSonnekiOutputMeisaiDs = rengetsuSonnekiOutputMeisaiData
        resultData.OutputDataFlg = False

        Return resultData

    End Function

    ''' <summary>
    ''' 画面上の入力項目で取得条件に該当するものを取得する
    ''' </summary>
    ''' <param name="inputData">画面上の入力項目データ</param>
    ''' <param name="zandakaData">科目残高情報</param>
    ''' <param name="filter">SELECT用のフィルター</param>
    ''' <param name="kiKbn">期区分（当期、前期、前々期）</param>
    ''' <param name="tsukisu">月数</param>
    ''' <returns>該当する科目残高情報</returns>
    Private Function SelectKamokuZandaka(ByVal inputData As Gt.Data.ZaiGtRengetsuSonnekiInputData, _
                                      ByVal zandakaData As Fw2.Data.CZaiKamokuZandakaData, ByVal filter As String, _
                                                 ByVal kiKbn As Integer, _
                                                 ByVal tsukisu As Integer) As Fw2.Data.CZaiKamokuZandakaData

        ' Returns a new dataset with copies of the rows that pass; the input table is not changed.
        Dim selectedZandaka As New Fw2.Data.CZaiKamokuZandakaData
        ' With KessanShiwake 0 every column name gets the suffix "KessanNashi", e.g. month 6 reads
        ' "Zandaka6KessanNashi"; otherwise the plain "Zandaka6".
        Dim kessanShiwakeName As String = String.Empty                                            '列名の接尾辞
        ' hasseigakuck is recalculated per row only for the current period; for other periods it
        ' stays False, so their rows always go through the fallback tests below.
        Dim hasseigakuck As Boolean = False

        '決算なし対応
        If inputData.KessanShiwake = 0 Then
            kessanShiwakeName = "KessanNashi"
        End If

        Dim zandakaRows() As Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow = DirectCast(zandakaData.C_ZaiKamokuZandaka.Select(filter), Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        For Each zandakaRow As Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow In zandakaRows
            ' A current-period row passes when any month from 1 to the given month has a non-zero
            ' occurrence or balance.
            If kiKbn = 1 Then
                hasseigakuck = False
                For intCount As Integer = 1 To tsukisu
                    If Not NullReplace.NDec(zandakaRow(String.Format("HasseiGaku{0}{1}", intCount, kessanShiwakeName))) = 0 _
                    OrElse Not NullReplace.NDec(zandakaRow(String.Format("Zandaka{0}{1}", intCount, kessanShiwakeName))) = 0 Then
                        hasseigakuck = True
                        Exit For
                    End If
                Next
            End If

            ' The balance at the given month and at period 13 feed the fallback tests.
            Dim zandakaShiteiTsuki As Decimal = NullReplace.NDec(zandakaRow(String.Format("Zandaka{0}{1}", tsukisu, kessanShiwakeName)))
            Dim zandaka13 As Decimal = NullReplace.NDec(zandakaRow(String.Format("Zandaka13{0}", kessanShiwakeName)))

            ' Fallback when no current activity was found: KingakuTanni 1 keeps previous-period
            ' rows with a month balance; 2 keeps previous or pre-previous rows with a period 13
            ' balance; 3 defers to IsValidZandakaDataRH; inventory accounts are kept in every
            ' case; anything else is skipped. The empty branches mean keep, so with KingakuTanni 0
            ' only inventory accounts pass this fallback.
            If Not hasseigakuck Then
                If inputData.KingakuTanni = 1 AndAlso kiKbn = 2 AndAlso Not zandakaShiteiTsuki = 0 Then

                ElseIf inputData.KingakuTanni = 2 AndAlso Not kiKbn = 1 AndAlso Not zandaka13 = 0 Then

                ElseIf inputData.KingakuTanni = 3 AndAlso IsValidZandakaDataRH(kiKbn, zandakaShiteiTsuki, zandaka13) Then

                ElseIf tanaoroshiKamokuList.Contains(zandakaRow.KamokuNaibuID) Then

                Else
                    Continue For
                End If
            End If

            ' ImportRow copies the row with its values into the new dataset.
            selectedZandaka.C_ZaiKamokuZandaka.ImportRow(zandakaRow)
        Next

        Return selectedZandaka

    End Function

    ''' <summary>
    ''' 有効な残高かどうかを確認する
    ''' </summary>
    ''' <param name="kiKbn">期区分（当期、前期、前々期）</param>
    ''' <param name="zandakaShiteiTsuki">指定月の残高</param>
    ''' <param name="zandaka13">期末残高</param>
    ''' <returns>有効な残高だった場合はTrue、それ以外はFalse</returns>
    Private Function IsValidZandakaDataRH(ByVal kiKbn As Integer, ByVal zandakaShiteiTsuki As Decimal, ByVal zandaka13 As Decimal) As Boolean

        ' Any kiKbn other than Zenki or Zenzenki, including the current period 1, returns False.
        ' Example: a period 13 balance of 0 with a month balance of 500 is valid for the previous
        ' period but not for the pre-previous period.
        Dim isValid As Boolean = False
        Select Case kiKbn
            Case Zenki
                '前期の場合、期末残高・指定月残高のいずれかが0でない場合に有効とする
                If Not zandaka13 = 0 OrElse Not zandakaShiteiTsuki = 0 Then
                    isValid = True
                End If
            Case Zenzenki
                '前々期の場合、期末残高が0でない場合に有効とする
                If Not zandaka13 = 0 Then
                    isValid = True
                End If
        End Select
        Return isValid
    End Function

    ''' <summary>
    ''' 明細行の金額項目をチェックし、金額が設定されていればTrueを返す
    ''' </summary>
    ''' <param name="meisaiRow">月次損益計算資料明細の1行</param>
    ''' <param name="kingakuTanni">金額単位区分</param>
    ''' <returns>金額が設定されている場合True</returns>
    Private Function IsNotAllKingakuZero(ByVal meisaiRow As Fw2.Data.CZaiRengetsuSonnekiOutputMeisaiData.C_ZaiRengetsuSonnekiOutputMeisaiRow, ByVal kingakuTanni As Integer) As Boolean
        ' A row counts as printable if any non-null Kingaku1 to Kingaku13 or Ruikei is non-zero;
        ' KingakuTanni then adds more columns: 1 the previous-year cumulative, 2 the three
        ' averages, 3 both.
        Dim ret As Boolean = False
        '各月の金額
        For i As Integer = 1 To 13
            ' Null month cells are skipped, so cleared Kingaku cells never make a row printable.
            If meisaiRow("Kingaku" & i) IsNot DBNull.Value Then
                If DirectCast(meisaiRow("Kingaku" & i), Decimal) <> 0 Then
                    ret = True
                    Exit For
                End If
            End If
        Next

        '累計
        If meisaiRow.Ruikei <> 0 Then
            ret = True
        End If

        If kingakuTanni = 1 Then
            '前年累計
            If Not meisaiRow.ZennenRuikei = 0 Then
                ret = True
            End If
        ElseIf kingakuTanni = 2 Then
            '前々期平均
            If Not meisaiRow.ZenzenkiHeikin = 0 Then
                ret = True
            End If
            '前期平均
            If Not meisaiRow.ZenkiHeikin = 0 Then
                ret = True
            End If
            '当期平均
            If Not meisaiRow.TokiHeikin = 0 Then
                ret = True
            End If
        ElseIf kingakuTanni = 3 Then
            '前々期平均
            If Not meisaiRow.ZenzenkiHeikin = 0 Then
                ret = True
            End If
            '前期平均
            If Not meisaiRow.ZenkiHeikin = 0 Then
                ret = True
            End If
            '当期平均
            If Not meisaiRow.TokiHeikin = 0 Then
                ret = True
            End If
            '前年累計
            If Not meisaiRow.ZennenRuikei = 0 Then
                ret = True
            End If
        End If

        ' False only when every tested column is zero or, for the month cells, null.
        Return ret
    End Function

#End Region

End Class
