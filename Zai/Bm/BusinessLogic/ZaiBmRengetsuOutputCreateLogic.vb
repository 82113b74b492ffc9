' Builds the data for a report that shows, per department, month-by-month figures from either
' actual balances or budgets. CreateReportData loads month periods, fiscal years, departments,
' figures, headcounts, output style and report line order, and returns early with OutputDataFlg
' False whenever a required set is empty. For each requested month and department it builds the
' header rows first and then the detail rows, because the detail builder reads that header to
' decide which month columns to fill. Detail rows come from copied, filtered, sign-adjusted or
' merged source rows. A final pass adjusts KasenKbn between neighbouring rows and scales amounts
' when Tanni is 1.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Ms.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports System.Text
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess

''' <summary>
''' 部門日並月報検索のBusiness Logic
''' </summary>
''' <remarks></remarks>
Public Class ZaiBmRengetsuOutputCreateLogic

    Inherits BusinessLogicBase

#Region " 定数定義 "
    ''' <summary>ヘッダー出力明細フラグ</summary>
    ''' <remarks></remarks>
    Private Const OutputMeisaiFlg1 As Integer = 1
    ''' <summary>
    ''' Flags 1 to 4 are chosen when HyojiKingaku is 1 and steer the balance helpers
    ''' GokeiZandakaData, GetZandakaData, SaisyuGetKingaku and SaisyuGetKingakuedaban. Flags 5 to 8
    ''' are chosen when HyojiKingaku is 2 and steer SaisyuGetKingakuYosan. Odd values come from
    ''' KessanShiwake 1 and even values from KessanShiwake 0. Flags 1, 2, 5 and 6 come from
    ''' ShutsuKingaku 1 and the rest from ShutsuKingaku 2.
    ''' </summary>
    Private Const OutputMeisaiFlg2 As Integer = 2
    Private Const OutputMeisaiFlg3 As Integer = 3
    Private Const OutputMeisaiFlg4 As Integer = 4
    Private Const OutputMeisaiFlg5 As Integer = 5
    Private Const OutputMeisaiFlg6 As Integer = 6
    Private Const OutputMeisaiFlg7 As Integer = 7
    Private Const OutputMeisaiFlg8 As Integer = 8

    ''' <summary>汎用フラグの定数</summary>
    Private Const HanyouFlg As Integer = 1

    Private Const SonekiKeisan As Integer = 0

    Private Const SeizouGenka As Integer = 1

#End Region

    ''' <summary>
    ''' コンストラクタ。
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' 部門日並月報データの取得
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキストデータ</param>
    ''' <param name="bumonRengetsuInputData">部門日並月報入力データ</param>
    ''' <returns>部門日並月報出力データ</returns>
    ''' <remarks></remarks>
    Public Function CreateReportData(ByVal userContext As UserContextData, _
                                     ByVal bumonRengetsuInputData As ZaiBumonRengetsuInputData) _
                                     As ZaiBmRengetsuOutputResultData

        ' Every early return below sets only OutputDataFlg to False on this object. The header and
        ' detail arrays are assigned to it only after every lookup has found rows and the month
        ' and department loops have run.
        Dim resultData As New ZaiBmRengetsuOutputResultData   ' 部門日並月報出力Data

        ' 出力明細フラグ
        ' ・当期等+発生額+決算仕訳有
        ' ・当期等+発生額+決算仕訳無
        ' ・当期等+累積額+決算仕訳有
        ' ・当期等+累積額+決算仕訳無
        ' ・構成比+発生額+決算仕訳有
        ' ・構成比+発生額+決算仕訳無
        ' ・構成比+累積額+決算仕訳有
        ' ・構成比+累積額+決算仕訳無
        Dim outputMeisaiFlg As Integer

        ' The nested tests compute outputMeisaiFlg = 4 × (HyojiKingaku − 1) + 2 × (ShutsuKingaku −
        ' 1) + (1 when KessanShiwake is 1, 2 when it is 0). Example: HyojiKingaku 2, ShutsuKingaku
        ' 1 and KessanShiwake 0 give 4 + 0 + 2 = 6. Any value outside 1 or 2 for the first two
        ' fields, or outside 0 or 1 for the third, leaves outputMeisaiFlg at its default of 0.
        If bumonRengetsuInputData.HyojiKingaku = 1 Then
            If bumonRengetsuInputData.ShutsuKingaku = 1 Then
                If bumonRengetsuInputData.KessanShiwake = 1 Then
                    outputMeisaiFlg = OutputMeisaiFlg1
                ElseIf bumonRengetsuInputData.KessanShiwake = 0 Then
                    outputMeisaiFlg = OutputMeisaiFlg2
                End If
            ElseIf bumonRengetsuInputData.ShutsuKingaku = 2 Then
                If bumonRengetsuInputData.KessanShiwake = 1 Then
                    outputMeisaiFlg = OutputMeisaiFlg3
                ElseIf bumonRengetsuInputData.KessanShiwake = 0 Then
                    outputMeisaiFlg = OutputMeisaiFlg4
                End If
            End If
        ElseIf bumonRengetsuInputData.HyojiKingaku = 2 Then
            If bumonRengetsuInputData.ShutsuKingaku = 1 Then
                If bumonRengetsuInputData.KessanShiwake = 1 Then
                    outputMeisaiFlg = OutputMeisaiFlg5
                ElseIf bumonRengetsuInputData.KessanShiwake = 0 Then
                    outputMeisaiFlg = OutputMeisaiFlg6
                End If
            ElseIf bumonRengetsuInputData.ShutsuKingaku = 2 Then
                If bumonRengetsuInputData.KessanShiwake = 1 Then
                    outputMeisaiFlg = OutputMeisaiFlg7
                ElseIf bumonRengetsuInputData.KessanShiwake = 0 Then
                    outputMeisaiFlg = OutputMeisaiFlg8
                End If
            End If
        End If

        '帳票出力順データの操作
        Dim chohyoOrderExDs As VZaiChohyoOrderExData
        ' One month-count logic object serves both the month table and the fiscal-year lookup. It
        ' is released only after both calls have returned.
        Dim tsukiInfoLogic As New ZaiFwTsukisuCalcLogic
        ' 月数データ取得
        Dim tsukiInfoDs As CZaiTsukisuData
        ' HanyouFlg (1) is passed here as the period-kind argument, and it is passed again to the
        ' balance, budget and report-order queries. The Select filters in the month loop write
        ' KiKbn = 1 literally rather than using the constant.
        tsukiInfoDs = tsukiInfoLogic.GetTsukiInfo(userContext, HanyouFlg)

        ' With no month rows there are no periods to label the header or to filter on. The method
        ' stops here, before any department, figure or order query runs.
        If tsukiInfoDs.C_ZaiTsukisu.Count = 0 Then
            ' OutputDataFlg False tells the caller there is nothing to print.
            ' RengetsuOutputHeaderDs, RengetsuOutputMeisaiDs and OutputStyleDs are not assigned on
            ' this path.
            resultData.OutputDataFlg = False
            Return resultData
        End If

        ' 事業年度情報の取得
        Dim jigyoNendoInfo As ZaiFw6JigyoNendoData()
        ' jigyoNendoInfo is an array of fiscal-year entries. The scan after the output arrays are
        ' sized picks the entry whose KiKbn equals HanyouFlg, and its FromJigyoNendo and
        ' ToJigyoNendo become the period printed in every header.
        jigyoNendoInfo = tsukiInfoLogic.GetJigyoNendo(userContext)
        tsukiInfoLogic = Nothing

        '部門データを取得して並び順データと取得した部門データの部門コードをキーに並び順データに部門データをマージした
        '帳票出力順データ拡張Data
        Dim bumonNaibuIDObj As Integer()
        ' 部門情報データ取得
        Dim bumonInfoData As CmmZaiKomonsakiBumonInfoData

        ' Departments are limited to the FromBumonCode to ToBumonCode range and to the kind string
        ' that GetBumonData derives from BumonKbn. The row order of the result fixes the
        ' department order inside every month of the output arrays.
        bumonInfoData = GetBumonData(userContext, bumonRengetsuInputData.FromBumonCode, _
                                     bumonRengetsuInputData.ToBumonCode, _
                                     bumonRengetsuInputData.BumonKbn)

        ' With no department in range there is nothing to report. The balance and budget queries,
        ' which need the list of internal department IDs, are never reached.
        If bumonInfoData.M_CmmZaiKomonsakiBumonInfo.Count = 0 Then
            resultData.OutputDataFlg = False
            Return resultData
        End If

        ' bumonNaibuIDObj holds the internal IDs in the same order as the rows of
        ' M_CmmZaiKomonsakiBumonInfo. Index bumonCount therefore names the same department in
        ' bumonInfoData, which the header uses, and in bumonNaibuIDObj, which the details use.
        ' Example: three department rows give an array of length 3 with indices 0 to 2.
        ReDim bumonNaibuIDObj(bumonInfoData.M_CmmZaiKomonsakiBumonInfo.Count - 1)

        For i As Integer = 0 To bumonInfoData.M_CmmZaiKomonsakiBumonInfo.Count - 1

            bumonNaibuIDObj(i) = bumonInfoData.M_CmmZaiKomonsakiBumonInfo(i).BumonNaibuID

        Next

        ' Only one of these two sets is filled, depending on HyojiKingaku, and the other stays
        ' Nothing. The actual-figures branch of BumonRengetsuOutputMeisai reads only the balance
        ' set, and its budget branch reads only the budget set.
        Dim bumonGokeiZandakaDs As CZaiBumonGokeiZandakaData
        Dim bumonGokeiKamokuYosanDs As CZaiBumonGokeiKamokuYosanData

        ' 実績の場合
        If bumonRengetsuInputData.HyojiKingaku = 1 Then
            ' HaifuGakuSettei 1 turns this Boolean on and 0 keeps it off. Any other value also
            ' leaves it False because of the initializer. The same input later picks the label of
            ' the allocation sub-row in BumonRengetsuOutputMeisai.
            Dim kessanShiwakeFlg As Boolean = False
            If bumonRengetsuInputData.HaifuGakuSettei = 0 Then
                kessanShiwakeFlg = False
            ElseIf bumonRengetsuInputData.HaifuGakuSettei = 1 Then
                kessanShiwakeFlg = True
            End If

            ' 部門別月別貸借残高データの取得
            ' 画面からパラメーター指定された場合は、こちらを使用
            Dim bumonGokeiZandakaLogic As New Zai.Fw2.BusinessLogic.ZaiFw2ZandakaLogic
            ' The balance query receives the department IDs collected above, KessanShiwake as a
            ' string and the Boolean derived from HaifuGakuSettei. The returned table is fetched
            ' once. It is then filtered in memory by GokeiNaibuID, BumonNaibuID and KamokuKbn for
            ' every month, department and report line, and all changes are made on copies.
            bumonGokeiZandakaDs = bumonGokeiZandakaLogic.GetGokeiBumonZandakaInfo(userContext, HanyouFlg, _
                                                                bumonNaibuIDObj, bumonRengetsuInputData.KessanShiwake.ToString, _
                                                                kessanShiwakeFlg)

            ' An empty balance set means no department in the range has any actual figures.
            ' Nothing further is built, and the output style is not loaded.
            If bumonGokeiZandakaDs.C_ZaiBumonGokeiZandaka.Count = 0 Then
                resultData.OutputDataFlg = False
                Return resultData
            End If

            ' 予算の場合
        ElseIf bumonRengetsuInputData.HyojiKingaku = 2 Then

            ' 部門別月別勘定科目予算データの取得
            Dim bumonGokeiKamokuYosanLogic As New ZaiMsYosanLogic
            ' Budget rows for all selected departments come back in one call.
            ' BumonRengetsuOutputMeisai and GetKingakuUriageYosan later filter them per
            ' department, per total ID and per KamokuKbn.
            bumonGokeiKamokuYosanDs = bumonGokeiKamokuYosanLogic.GetGokeiBumonYosanInfo(userContext, bumonNaibuIDObj, HanyouFlg)

            ' An empty budget set ends the run in the same way as an empty balance set does for
            ' actual figures.
            If bumonGokeiKamokuYosanDs.C_ZaiBumonGokeiKamokuYosan.Count = 0 Then

                resultData.OutputDataFlg = False
                Return resultData

            End If

        End If

        '帳票出力属性
        Dim ChohyoOutputStyle As ZaiOutputStyleData
        ' The output-style data access runs only after the figures have been found.
        Dim ChohyoOutputStyleDac As New ZaiOutputStyleDac


        ' The output style is stored on the result and also handed to BumonRengetsuOutputHeader.
        ' That method reads ShosaiSeizogenkaHyodai from the first style row as the title of the
        ' TitleKbn 2 header.
        ChohyoOutputStyle = ChohyoOutputStyleDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, _
                                                                Nothing, Nothing, 0)

        resultData.OutputStyleDs = ChohyoOutputStyle


        ' 部門人員面積のデータ取得
        Dim bumonNinzuMensekiLogic As New ZaiFw2BumonLogic
        Dim bumonNinzuMensekiDs As ZaiBumonNinzuMensekiData
        ' Headcount rows for all departments are fetched once. BumonRengetsuOutputHeader filters
        ' them by BumonNaibuID and by SetteiKbn 1 or 2 for each department it builds a header for.
        bumonNinzuMensekiDs = bumonNinzuMensekiLogic.GetBumonNinzuInfo(userContext, bumonNaibuIDObj)

        ' GetChohyoOrderData returns the report lines for whichever statements SonnekiKeisan and
        ' SeizoGenka select. If neither input is 1, the table is empty and the method ends here.
        chohyoOrderExDs = GetChohyoOrderData(userContext, bumonRengetsuInputData)

        ' An empty order table means no line could be built. The method returns with OutputStyleDs
        ' already set but no header or detail arrays.
        If chohyoOrderExDs.V_ZaiChohyoOrderEx.Count = 0 Then

            resultData.OutputDataFlg = False

            Return resultData
        End If

        '==============================================================
        '     売上高集計科目論理の呼び出し
        '==============================================================
        Dim gokeiKamokuLogic As New Zai.Fw.BusinessLogic.ZaiFwGokeiKamokuLogic
        Dim gokeiKamokuDs As ZaiGokeiKamokuData

        ' The first total returned for the key "JunUriage" supplies the denominator account for
        ' every Koseihi ratio. Its ID reaches GetKingakuUriage and GetKingakuUriageYosan through
        ' the koseihiNaibuID parameter.
        gokeiKamokuDs = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "JunUriage")

        Dim uriageGokeiNaibuID As Integer

        ' When the lookup returns Nothing, or a table with no rows, uriageGokeiNaibuID is 0. Only
        ' the first row's GokeiNaibuID is used, even if several are returned.
        If gokeiKamokuDs IsNot Nothing Then
            If 0 < gokeiKamokuDs.M_ZaiGokeiKamoku.Count Then
                uriageGokeiNaibuID = gokeiKamokuDs.M_ZaiGokeiKamoku(0).GokeiNaibuID
            Else
                uriageGokeiNaibuID = 0
            End If
        Else
            uriageGokeiNaibuID = 0
        End If

        '==============================================================
        '     中分類共通費の初期化と集計科目の呼び出し
        '==============================================================
        Dim arr As New ArrayList

        ' The totals returned for "RangeKyotsuhiOutput" become the ID list passed as edabanID. A
        ' GyoKbn "2" line whose merged row carries one of these IDs may get an extra allocation
        ' sub-row with Edaban 1.
        gokeiKamokuDs = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "RangeKyotsuhiOutput")


        gokeiKamokuLogic = Nothing


        If gokeiKamokuDs IsNot Nothing Then
            ' Every returned GokeiNaibuID is kept in result order. Duplicates are kept as well;
            ' the list is only ever searched with Array.IndexOf.
            For Each row As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow In gokeiKamokuDs.M_ZaiGokeiKamoku
                arr.Add(row.GokeiNaibuID)
            Next
            ' The dataset is disposed only after all of its IDs have been copied into arr. The
            ' lookup object itself was released just before this block.
            gokeiKamokuDs.Dispose()
            gokeiKamokuDs = Nothing
        End If

        Dim kyotsuhiGokeiNaibuID As Integer()

        ' ArrayList.ToArray with the Integer type produces the ID array. When the lookup returned
        ' Nothing or no rows, the array is empty and no allocation sub-row can be produced.
        kyotsuhiGokeiNaibuID = arr.ToArray(GetType(Integer))
        arr = Nothing

        ' 初期化
        Dim hairetsuKensuu As Integer = 0                            ' 配列件数
        Dim tsukisu As Integer                                       ' 月数
        Dim bumonCount As Integer                                    ' 部門数

        ' 情報数 = 出力月数 * 明細数
        Dim infoCount As Integer = _
            (bumonRengetsuInputData.TsukisuTo - bumonRengetsuInputData.TsukisuFrom + 1) * _
            bumonInfoData.M_CmmZaiKomonsakiBumonInfo.Count

        ' infoCount gives one slot per month and department, and both arrays are sized to it.
        ' Example: TsukisuFrom 4, TsukisuTo 6 and three departments give (6 − 4 + 1) × 3 = 9
        ' slots, indices 0 to 8. Slots are filled month by month, with the departments in order
        ' inside each month, so slot 3 is month 5 of the first department.
        Dim bumonRengetsuOutputHeaderDs(infoCount - 1) As CZaiBumonRengetsuOutputHeaderData
        Dim bumonRengetsuOutputMeisaiDs(infoCount - 1) As CZaiBumonRengetsuOutputMeisaiData

        Dim j As Integer
        ' jigyoNedoCount ends at the last index whose KiKbn equals HanyouFlg, because the loop
        ' never exits early.
        Dim jigyoNedoCount As Integer = -1
        For j = 0 To jigyoNendoInfo.Length - 1
            If jigyoNendoInfo(j).KiKbn = HanyouFlg Then
                jigyoNedoCount = j
            End If
        Next

        Dim dateUtility As New DateUtil
        ' jnFr and jnTo are converted to Japanese era form once. The same values are written into
        ' every header row as the fiscal-year start and end, split into era, year, month and day.
        Dim jnFr As JapaneseEra = dateUtility.ToJapaneseEra(jigyoNendoInfo(jigyoNedoCount).FromJigyoNendo)
        Dim jnTo As JapaneseEra = dateUtility.ToJapaneseEra(jigyoNendoInfo(jigyoNedoCount).ToJigyoNendo)

        ' i counts from 0, so tsukisu runs from TsukisuFrom to TsukisuTo inclusive. Example:
        ' TsukisuFrom 11 and TsukisuTo 13 give tsukisu 11, 12 and 13.
        For i As Integer = 0 To bumonRengetsuInputData.TsukisuTo - bumonRengetsuInputData.TsukisuFrom

            ' tsukisu is the month number inside the period, and it is passed to every helper as
            ' the report month. Values 12 and 13 change how column 12 and RuikeiKingaku are read
            ' in the SaisyuGetKingaku helpers and how the headcount for column 12 is taken.
            tsukisu = bumonRengetsuInputData.TsukisuFrom + i

            ' 毎回
            '　部門日並月報に必要な情報が取得できない場合、
            '　NothingなBumonRengetsuOutputDsを返す
            'table絞込み
            Dim selectedRows As DataRow() = tsukiInfoDs.C_ZaiTsukisu.Select( _
                                   String.Format("KiKbn = 1 And Tsukisu = {0} And YukoKbn = True ", tsukisu))

            ' selectedRows holds the valid KiKbn 1 entry for exactly this month. Its KikanTo
            ' becomes the output month, printed as TeishutsuGengo, TeishutsuNen and
            ' TeishutsuTsuki. Element 0 is read without a count check, so the month table must
            ' hold such a row for every month in the requested range.
            Dim oJpnEraTokiTo As JapaneseEra = dateUtility.ToJapaneseEra( _
                                                    DirectCast(selectedRows(0), CZaiTsukisuData.C_ZaiTsukisuRow).KikanTo)

            ' selectedRows2 holds every valid entry up to and including this month. Example:
            ' tsukisu 3 yields months 1, 2 and 3. The header then fills columns 1 to 3 and leaves
            ' 4 to 12 Null, and that in turn makes the detail amounts for months 4 to 12 Null.
            Dim selectedRows2 As DataRow() = tsukiInfoDs.C_ZaiTsukisu.Select( _
                                    String.Format("KiKbn = 1 And Tsukisu <= {0} And YukoKbn = True ", tsukisu))

            ' A slot's header must be built before its details. BumonRengetsuOutputMeisai looks up
            ' bumonRengetsuOutputHeaderDs(hairetsuKensuu) to copy Tsukisu and BumonCode and to
            ' test which month columns are Null. The Copy results are what get stored in the two
            ' arrays.
            For bumonCount = 0 To bumonInfoData.M_CmmZaiKomonsakiBumonInfo.Rows.Count - 1
                ' 1.ヘッダー情報の取得
                bumonRengetsuOutputHeaderDs(hairetsuKensuu) = _
                        DirectCast(BumonRengetsuOutputHeader(bumonRengetsuInputData, selectedRows2, _
                                                              bumonNinzuMensekiDs, _
                                                              bumonInfoData, jnFr, jnTo, oJpnEraTokiTo, tsukisu, _
                                                              bumonCount, ChohyoOutputStyle), CZaiBumonRengetsuOutputHeaderData).Copy

                ' 2.明細データの取得
                bumonRengetsuOutputMeisaiDs(hairetsuKensuu) = _
                        DirectCast(BumonRengetsuOutputMeisai(bumonRengetsuInputData, bumonGokeiZandakaDs, _
                                                              bumonGokeiKamokuYosanDs, _
                                                              chohyoOrderExDs, bumonNaibuIDObj, bumonCount, tsukisu, _
                                                              outputMeisaiFlg, uriageGokeiNaibuID, hairetsuKensuu, bumonRengetsuOutputHeaderDs, kyotsuhiGokeiNaibuID), CZaiBumonRengetsuOutputMeisaiData).Copy

                ' hairetsuKensuu advances once per department per month. It therefore reaches
                ' infoCount exactly when the last department of the last month has been processed.
                hairetsuKensuu = hairetsuKensuu + 1

            Next

        Next

        ' The arrays are stored as built. The pass below changes the detail rows in place through
        ' resultData, which refers to the same datasets.
        resultData.RengetsuOutputHeaderDs = bumonRengetsuOutputHeaderDs

        resultData.RengetsuOutputMeisaiDs = bumonRengetsuOutputMeisaiDs

        Dim chohyoOrderExCount As Integer

        ' This pass visits every slot's detail rows in their insertion order. OutputDataFlg
        ' becomes True as soon as any slot has a row; if every slot is empty, this pass does not
        ' set it.
        For i As Integer = 0 To bumonRengetsuOutputMeisaiDs.Length - 1

            If resultData.RengetsuOutputMeisaiDs(i).C_ZaiBumonRengetsuOutputMeisai.Count = 0 Then
            Else
                resultData.OutputDataFlg = True
            End If

            For chohyoOrderExCount = 0 To resultData.RengetsuOutputMeisaiDs(i).C_ZaiBumonRengetsuOutputMeisai.Count - 1

                ' Every row except the last is compared with the row that follows it in the same
                ' slot. Both the slot and the row order come from BumonRengetsuOutputMeisai, where
                ' a main line is always added before its allocation sub-row.
                If chohyoOrderExCount <> resultData.RengetsuOutputMeisaiDs(i).C_ZaiBumonRengetsuOutputMeisai.Count - 1 Then
                    If Not (resultData.RengetsuOutputMeisaiDs(i).C_ZaiBumonRengetsuOutputMeisai(chohyoOrderExCount).IsKasenKbnNull) _
                   AndAlso Not (resultData.RengetsuOutputMeisaiDs(i).C_ZaiBumonRengetsuOutputMeisai(chohyoOrderExCount + 1).IsKasenKbnNull) Then

                        ' When both rows carry KasenKbn, the current row takes the larger of the
                        ' two. Example: 1 followed by 3 becomes 3, and 3 followed by 1 stays 3.
                        ' Only the current row changes; the next row is handled when the loop
                        ' reaches it.
                        If resultData.RengetsuOutputMeisaiDs(i).C_ZaiBumonRengetsuOutputMeisai(chohyoOrderExCount).KasenKbn < _
                            resultData.RengetsuOutputMeisaiDs(i).C_ZaiBumonRengetsuOutputMeisai(chohyoOrderExCount + 1).KasenKbn Then

                            resultData.RengetsuOutputMeisaiDs(i).C_ZaiBumonRengetsuOutputMeisai(chohyoOrderExCount).KasenKbn = _
                            resultData.RengetsuOutputMeisaiDs(i).C_ZaiBumonRengetsuOutputMeisai(chohyoOrderExCount + 1).KasenKbn

                        End If

                    End If

                    ' When the current Edaban is less than the next row's, as with a main line (0)
                    ' followed by its sub-row (1), the current KasenKbn is cleared to Null. The
                    ' sub-row copies the main line's KasenKbn, so the main line loses its value
                    ' and the sub-row keeps it. AmikakeKbn is not touched.
                    If resultData.RengetsuOutputMeisaiDs(i).C_ZaiBumonRengetsuOutputMeisai(chohyoOrderExCount).Edaban < _
                        resultData.RengetsuOutputMeisaiDs(i).C_ZaiBumonRengetsuOutputMeisai(chohyoOrderExCount + 1).Edaban Then

                        resultData.RengetsuOutputMeisaiDs(i).C_ZaiBumonRengetsuOutputMeisai(chohyoOrderExCount).SetKasenKbnNull()

                    End If

                End If

                ' With Tanni 1, every non-Null monthly amount is divided by 1000 and passed to
                ' Math.RoundDown with 0 digits. Example: 1,234,567 becomes 1,234. Null columns
                ' stay Null. Koseihi is not rescaled, because BumonRengetsuOutputMeisai already
                ' computed it from the full amounts.
                If bumonRengetsuInputData.Tanni = 1 Then

                    If Not (resultData.RengetsuOutputMeisaiDs(i).C_ZaiBumonRengetsuOutputMeisai(chohyoOrderExCount).IsKingaku1Null) Then
                        resultData.RengetsuOutputMeisaiDs(i).C_ZaiBumonRengetsuOutputMeisai(chohyoOrderExCount).Kingaku1 = _
                        Math.RoundDown(resultData.RengetsuOutputMeisaiDs(i).C_ZaiBumonRengetsuOutputMeisai(chohyoOrderExCount).Kingaku1 / _
                        1000, 0)

                    End If


                    If Not (resultData.RengetsuOutputMeisaiDs(i).C_ZaiBumonRengetsuOutputMeisai(chohyoOrderExCount).IsKingaku2Null) Then
                        resultData.RengetsuOutputMeisaiDs(i).C_ZaiBumonRengetsuOutputMeisai(chohyoOrderExCount).Kingaku2 = _
                        Math.RoundDown(resultData.RengetsuOutputMeisaiDs(i).C_ZaiBumonRengetsuOutputMeisai(chohyoOrderExCount).Kingaku2 / _
                        1000, 0)
                    End If

                    If Not (resultData.RengetsuOutputMeisaiDs(i).C_ZaiBumonRengetsuOutputMeisai(chohyoOrderExCount).IsKingaku3Null) Then
                        resultData.RengetsuOutputMeisaiDs(i).C_ZaiBumonRengetsuOutputMeisai(chohyoOrderExCount).Kingaku3 = _
                        Math.RoundDown(resultData.RengetsuOutputMeisaiDs(i).C_ZaiBumonRengetsuOutputMeisai(chohyoOrderExCount).Kingaku3 / _
                        1000, 0)
                    End If

                    If Not (resultData.RengetsuOutputMeisaiDs(i).C_ZaiBumonRengetsuOutputMeisai(chohyoOrderExCount).IsKingaku4Null) Then
                        resultData.RengetsuOutputMeisaiDs(i).C_ZaiBumonRengetsuOutputMeisai(chohyoOrderExCount).Kingaku4 = _
                        Math.RoundDown(resultData.RengetsuOutputMeisaiDs(i).C_ZaiBumonRengetsuOutputMeisai(chohyoOrderExCount).Kingaku4 / _
                        1000, 0)
                    End If

                    If Not (resultData.RengetsuOutputMeisaiDs(i).C_ZaiBumonRengetsuOutputMeisai(chohyoOrderExCount).IsKingaku5Null) Then
                        resultData.RengetsuOutputMeisaiDs(i).C_ZaiBumonRengetsuOutputMeisai(chohyoOrderExCount).Kingaku5 = _
                        Math.RoundDown(resultData.RengetsuOutputMeisaiDs(i).C_ZaiBumonRengetsuOutputMeisai(chohyoOrderExCount).Kingaku5 / _
                        1000, 0)
                    End If

                    If Not (resultData.RengetsuOutputMeisaiDs(i).C_ZaiBumonRengetsuOutputMeisai(chohyoOrderExCount).IsKingaku6Null) Then
                        resultData.RengetsuOutputMeisaiDs(i).C_ZaiBumonRengetsuOutputMeisai(chohyoOrderExCount).Kingaku6 = _
                        Math.RoundDown(resultData.RengetsuOutputMeisaiDs(i).C_ZaiBumonRengetsuOutputMeisai(chohyoOrderExCount).Kingaku6 / _
                        1000, 0)
                    End If

                    If Not (resultData.RengetsuOutputMeisaiDs(i).C_ZaiBumonRengetsuOutputMeisai(chohyoOrderExCount).IsKingaku7Null) Then
                        resultData.RengetsuOutputMeisaiDs(i).C_ZaiBumonRengetsuOutputMeisai(chohyoOrderExCount).Kingaku7 = _
                        Math.RoundDown(resultData.RengetsuOutputMeisaiDs(i).C_ZaiBumonRengetsuOutputMeisai(chohyoOrderExCount).Kingaku7 / _
                        1000, 0)
                    End If

                    If Not (resultData.RengetsuOutputMeisaiDs(i).C_ZaiBumonRengetsuOutputMeisai(chohyoOrderExCount).IsKingaku8Null) Then
                        resultData.RengetsuOutputMeisaiDs(i).C_ZaiBumonRengetsuOutputMeisai(chohyoOrderExCount).Kingaku8 = _
                        Math.RoundDown(resultData.RengetsuOutputMeisaiDs(i).C_ZaiBumonRengetsuOutputMeisai(chohyoOrderExCount).Kingaku8 / _
                        1000, 0)
                    End If

                    If Not (resultData.RengetsuOutputMeisaiDs(i).C_ZaiBumonRengetsuOutputMeisai(chohyoOrderExCount).IsKingaku9Null) Then
                        resultData.RengetsuOutputMeisaiDs(i).C_ZaiBumonRengetsuOutputMeisai(chohyoOrderExCount).Kingaku9 = _
                        Math.RoundDown(resultData.RengetsuOutputMeisaiDs(i).C_ZaiBumonRengetsuOutputMeisai(chohyoOrderExCount).Kingaku9 / _
                        1000, 0)
                    End If

                    If Not (resultData.RengetsuOutputMeisaiDs(i).C_ZaiBumonRengetsuOutputMeisai(chohyoOrderExCount).IsKingaku10Null) Then
                        resultData.RengetsuOutputMeisaiDs(i).C_ZaiBumonRengetsuOutputMeisai(chohyoOrderExCount).Kingaku10 = _
                        Math.RoundDown(resultData.RengetsuOutputMeisaiDs(i).C_ZaiBumonRengetsuOutputMeisai(chohyoOrderExCount).Kingaku10 / _
                        1000, 0)
                    End If

                    If Not (resultData.RengetsuOutputMeisaiDs(i).C_ZaiBumonRengetsuOutputMeisai(chohyoOrderExCount).IsKingaku11Null) Then
                        resultData.RengetsuOutputMeisaiDs(i).C_ZaiBumonRengetsuOutputMeisai(chohyoOrderExCount).Kingaku11 = _
                        Math.RoundDown(resultData.RengetsuOutputMeisaiDs(i).C_ZaiBumonRengetsuOutputMeisai(chohyoOrderExCount).Kingaku11 / _
                        1000, 0)
                    End If

                    If Not (resultData.RengetsuOutputMeisaiDs(i).C_ZaiBumonRengetsuOutputMeisai(chohyoOrderExCount).IsKingaku12Null) Then
                        resultData.RengetsuOutputMeisaiDs(i).C_ZaiBumonRengetsuOutputMeisai(chohyoOrderExCount).Kingaku12 = _
                        Math.RoundDown(resultData.RengetsuOutputMeisaiDs(i).C_ZaiBumonRengetsuOutputMeisai(chohyoOrderExCount).Kingaku12 / _
                        1000, 0)
                    End If

                    ' RuikeiKingaku is scaled in the same way as the monthly columns. The
                    ' cumulative figure therefore stays in the same unit as the months on its row.
                    If Not (resultData.RengetsuOutputMeisaiDs(i).C_ZaiBumonRengetsuOutputMeisai(chohyoOrderExCount).IsRuikeiKingakuNull) Then
                        resultData.RengetsuOutputMeisaiDs(i).C_ZaiBumonRengetsuOutputMeisai(chohyoOrderExCount).RuikeiKingaku = _
                        Math.RoundDown(resultData.RengetsuOutputMeisaiDs(i).C_ZaiBumonRengetsuOutputMeisai(chohyoOrderExCount).RuikeiKingaku / _
                        1000, 0)
                    End If

                End If

            Next

        Next

        ' resultData.Tanni is reduced to 1 or 0. Any input other than 1, for example 2, is
        ' reported as 0, which matches the fact that only Tanni 1 triggered the division above.
        If bumonRengetsuInputData.Tanni = 1 Then
            resultData.Tanni = 1
        Else
            resultData.Tanni = 0
        End If

        Return resultData

    End Function

    ''' <summary>
    ''' 部門データを取得する。
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキストデータ</param>
    ''' <param name="fromBumonCode">部門コード(From)</param>
    ''' <param name="toBumonCode">部門コード(To)</param>
    ''' <param name="bumonKbn">部門区分</param>
    ''' <returns>部門データ</returns> 
    ''' <remarks></remarks>
    Private Function GetBumonData(ByVal userContext As UserContextData, ByVal fromBumonCode As String, _
                              ByVal toBumonCode As String, ByVal bumonKbn As Integer) _
                              As CmmZaiKomonsakiBumonInfoData

        ' bumonKbnString maps BumonKbn 2 to "2" and every other value, including 1, to "0".
        ' Together with the code range, it is the only selection criterion this method adds.
        Dim bumonKbnString As String = "0"

        If bumonKbn = 1 Then
            bumonKbnString = "0"
        ElseIf bumonKbn = 2 Then
            bumonKbnString = "2"
        End If

        Dim zaiKomonsakiBumonInfoData As CmmZaiKomonsakiBumonInfoData

        Dim bumonInfoDac As New Zai.Fw2.DataAccess.CmmFw2ZaiKomonsakiBumonInfoDac

        ' The two Nothing arguments and the trailing 0 are passed exactly as shown. The rows come
        ' back in the order the data access returns them, and that order fixes the department
        ' order in the report.
        zaiKomonsakiBumonInfoData = bumonInfoDac.SelectInfoFw2BumonForRengetsuOutput( _
            userContext.JimushoID, userContext.Komonsaki.NaibuID, _
          bumonKbnString, fromBumonCode, toBumonCode, Nothing, Nothing, _
            0)

        Return zaiKomonsakiBumonInfoData

    End Function

    ''' <summary>
    ''' ヘッダー出力明細の部門人数の値取得処理を行う
    ''' </summary>
    ''' <param name="bumonNinzu">部門人数データ</param>
    ''' <param name="tsuki">月数</param>
    ''' <returns>月ごとの人数</returns>
    ''' <remarks></remarks>
    Private Function GetBumonNinzu(ByVal bumonNinzu As ZaiBumonNinzuMensekiData.M_ZaiBumonNinzuMensekiRow(), _
                                    ByVal tsuki As Integer) As Decimal

        ' Only the first row of the array is read. tsuki 1 to 13 picks Tsuki1 to Tsuki13. Example:
        ' tsuki 13 reads Tsuki13, which BumonRengetsuOutputHeader uses for column 12 in report
        ' month 13.
        If 0 < bumonNinzu.Length Then
            '値取得
            Select Case tsuki
                Case 1
                    Return bumonNinzu(0).Tsuki1
                Case 2
                    Return bumonNinzu(0).Tsuki2
                Case 3
                    Return bumonNinzu(0).Tsuki3
                Case 4
                    Return bumonNinzu(0).Tsuki4
                Case 5
                    Return bumonNinzu(0).Tsuki5
                Case 6
                    Return bumonNinzu(0).Tsuki6
                Case 7
                    Return bumonNinzu(0).Tsuki7
                Case 8
                    Return bumonNinzu(0).Tsuki8
                Case 9
                    Return bumonNinzu(0).Tsuki9
                Case 10
                    Return bumonNinzu(0).Tsuki10
                Case 11
                    Return bumonNinzu(0).Tsuki11
                Case 12
                    Return bumonNinzu(0).Tsuki12
                Case 13
                    Return bumonNinzu(0).Tsuki13
            End Select
        End If
        ' An empty array, or any month outside 1 to 13, gives 0. A department with no row for one
        ' SetteiKbn therefore adds nothing to the sums in BumonRengetsuOutputHeader.
        Return 0
    End Function

    ''' <summary>
    ''' 合計科目の残高額を取得する処理を行う
    ''' </summary>
    ''' <param name="bumonGokeiZandakaDataRow">取得した値を格納する行</param>
    ''' <param name="outputMeisaiFlg">出力明細フラグ</param>
    ''' <returns>取得した残高額</returns>
    ''' <remarks></remarks>
    Private Function GokeiZandakaData(ByVal tsukisuu As Integer,
                                      ByVal outputMeisaiFlg As Integer,
                                      ByVal chohyoOrderExRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow(), _
                                      ByVal bumonGokeiZandakaDataRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow()) _
                                      As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow()
        '出力対象かどうか
        Dim isOutput As Boolean
        ' Results go into a fresh local dataset, so the rows passed in, which belong to the shared
        ' balance table, are never modified. The return is empty when nothing passes the zero
        ' check; otherwise it is one row, either a sign-adjusted copy of the only input or one
        ' merged row for several inputs.
        Dim bumonGokeiZandakaData As New CZaiBumonGokeiZandakaData
        Dim bumonGokeiZandakaDataRows As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow()
        isOutput = True
        Dim zeroFlag As Boolean = False
        Dim bumonGokeiZandakaRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow
        ' A single input is output if the column chosen by outputMeisaiFlg is non-zero in any
        ' month from 1 to tsukisuu: HasseiGaku for flag 1, HasseiGaku…KessanNashi for flag 2,
        ' Zandaka for flag 3 and Zandaka…KessanNashi for flag 4. Flags 5 to 8 never match.
        ' Example: flag 3, tsukisuu 4 and Zandaka3 = 500 make the row output at month 3.
        If bumonGokeiZandakaDataRow.Length = 1 Then


            '合計科目の出力判定
            isOutput = False

            For i As Integer = 1 To tsukisuu

                '0チェック
                If Not GetKingaku(i, "HasseiGaku", bumonGokeiZandakaDataRow(0)) = 0 AndAlso
                   outputMeisaiFlg = 1 OrElse
                   Not GetKingakuKessanNashi(i, "HasseiGaku", bumonGokeiZandakaDataRow(0)) = 0 AndAlso
                   outputMeisaiFlg = 2 OrElse
                   Not GetKingaku(i, "Zandaka", bumonGokeiZandakaDataRow(0)) = 0 AndAlso
                   outputMeisaiFlg = 3 OrElse
                   Not GetKingakuKessanNashi(i, "Zandaka", bumonGokeiZandakaDataRow(0)) = 0 AndAlso
                   outputMeisaiFlg = 4 Then
                    isOutput = True
                    Exit For
                End If
                ' For a total line, where the first order row has GyoKbn "2", a month whose plain
                ' figure is zero can still count if its allocation column is non-zero. Flags 1 and
                ' 2 test HaifuHasseiGaku, and flags 3 and 4 test HaifuRuikeiGaku. Account lines
                ' get no such second test.
                If isOutput = False Then
                    If chohyoOrderExRow(0).GyoKbn.Equals("2") Then
                        If Not GetKingaku(i, "HaifuHasseiGaku", bumonGokeiZandakaDataRow(0)) = 0 AndAlso
                   outputMeisaiFlg = 1 OrElse
                   Not GetKingakuKessanNashi(i, "HaifuHasseiGaku", bumonGokeiZandakaDataRow(0)) = 0 AndAlso
                   outputMeisaiFlg = 2 OrElse
                   Not GetKingaku(i, "HaifuRuikeiGaku", bumonGokeiZandakaDataRow(0)) = 0 AndAlso
                   outputMeisaiFlg = 3 OrElse
                   Not GetKingakuKessanNashi(i, "HaifuRuikeiGaku", bumonGokeiZandakaDataRow(0)) = 0 AndAlso
                   outputMeisaiFlg = 4 Then
                            isOutput = True
                            Exit For
                        End If
                    End If
                End If
            Next
            If isOutput Then
                ' The output row is a detached copy made by CreateBumonGokeiZandakaData. The sign
                ' change below affects only this copy and never the shared source row.
                bumonGokeiZandakaRow = bumonGokeiZandakaData.C_ZaiBumonGokeiZandaka.NewC_ZaiBumonGokeiZandakaRow
                bumonGokeiZandakaRow = CreateBumonGokeiZandakaData(bumonGokeiZandakaRow, bumonGokeiZandakaDataRow(0))

                ' For an account line (GyoKbn "0") whose KamokuTotalSeifuKbn is "M", every amount
                ' column for months 1 to 13 is multiplied by −1. This covers the debit, credit,
                ' occurrence, balance and allocation groups, in both their KessanNashi and
                ' unsuffixed forms. Example: Zandaka5 = 1,200 becomes −1,200. Total lines are
                ' copied unchanged.
                If chohyoOrderExRow(0).GyoKbn.Equals("0") Then
                    If chohyoOrderExRow(0).KamokuTotalSeifuKbn.Equals("M") Then
                        bumonGokeiZandakaRow.KarikataHasseiGaku1KessanNashi = bumonGokeiZandakaRow.KarikataHasseiGaku1KessanNashi * -1

                        bumonGokeiZandakaRow.KarikataHasseiGaku2KessanNashi = bumonGokeiZandakaRow.KarikataHasseiGaku2KessanNashi * -1

                        bumonGokeiZandakaRow.KarikataHasseiGaku3KessanNashi = bumonGokeiZandakaRow.KarikataHasseiGaku3KessanNashi * -1

                        bumonGokeiZandakaRow.KarikataHasseiGaku4KessanNashi = bumonGokeiZandakaRow.KarikataHasseiGaku4KessanNashi * -1

                        bumonGokeiZandakaRow.KarikataHasseiGaku5KessanNashi = bumonGokeiZandakaRow.KarikataHasseiGaku5KessanNashi * -1

                        bumonGokeiZandakaRow.KarikataHasseiGaku6KessanNashi = bumonGokeiZandakaRow.KarikataHasseiGaku6KessanNashi * -1

                        bumonGokeiZandakaRow.KarikataHasseiGaku7KessanNashi = bumonGokeiZandakaRow.KarikataHasseiGaku7KessanNashi * -1

                        bumonGokeiZandakaRow.KarikataHasseiGaku8KessanNashi = bumonGokeiZandakaRow.KarikataHasseiGaku8KessanNashi * -1

                        bumonGokeiZandakaRow.KarikataHasseiGaku9KessanNashi = bumonGokeiZandakaRow.KarikataHasseiGaku9KessanNashi * -1

                        bumonGokeiZandakaRow.KarikataHasseiGaku10KessanNashi = bumonGokeiZandakaRow.KarikataHasseiGaku10KessanNashi * -1

                        bumonGokeiZandakaRow.KarikataHasseiGaku11KessanNashi = bumonGokeiZandakaRow.KarikataHasseiGaku11KessanNashi * -1

                        bumonGokeiZandakaRow.KarikataHasseiGaku12KessanNashi = bumonGokeiZandakaRow.KarikataHasseiGaku12KessanNashi * -1

                        bumonGokeiZandakaRow.KarikataHasseiGaku13KessanNashi = bumonGokeiZandakaRow.KarikataHasseiGaku13KessanNashi * -1

                        bumonGokeiZandakaRow.KashikataHasseiGaku1KessanNashi = bumonGokeiZandakaRow.KashikataHasseiGaku1KessanNashi * -1

                        bumonGokeiZandakaRow.KashikataHasseiGaku2KessanNashi = bumonGokeiZandakaRow.KashikataHasseiGaku2KessanNashi * -1

                        bumonGokeiZandakaRow.KashikataHasseiGaku3KessanNashi = bumonGokeiZandakaRow.KashikataHasseiGaku3KessanNashi * -1

                        bumonGokeiZandakaRow.KashikataHasseiGaku4KessanNashi = bumonGokeiZandakaRow.KashikataHasseiGaku4KessanNashi * -1

                        bumonGokeiZandakaRow.KashikataHasseiGaku5KessanNashi = bumonGokeiZandakaRow.KashikataHasseiGaku5KessanNashi * -1

                        bumonGokeiZandakaRow.KashikataHasseiGaku6KessanNashi = bumonGokeiZandakaRow.KashikataHasseiGaku6KessanNashi * -1

                        bumonGokeiZandakaRow.KashikataHasseiGaku7KessanNashi = bumonGokeiZandakaRow.KashikataHasseiGaku7KessanNashi * -1

                        bumonGokeiZandakaRow.KashikataHasseiGaku8KessanNashi = bumonGokeiZandakaRow.KashikataHasseiGaku8KessanNashi * -1

                        bumonGokeiZandakaRow.KashikataHasseiGaku9KessanNashi = bumonGokeiZandakaRow.KashikataHasseiGaku9KessanNashi * -1

                        bumonGokeiZandakaRow.KashikataHasseiGaku10KessanNashi = bumonGokeiZandakaRow.KashikataHasseiGaku10KessanNashi * -1

                        bumonGokeiZandakaRow.KashikataHasseiGaku11KessanNashi = bumonGokeiZandakaRow.KashikataHasseiGaku11KessanNashi * -1

                        bumonGokeiZandakaRow.KashikataHasseiGaku12KessanNashi = bumonGokeiZandakaRow.KashikataHasseiGaku12KessanNashi * -1

                        bumonGokeiZandakaRow.KashikataHasseiGaku13KessanNashi = bumonGokeiZandakaRow.KashikataHasseiGaku13KessanNashi * -1

                        bumonGokeiZandakaRow.HasseiGaku1KessanNashi = bumonGokeiZandakaRow.HasseiGaku1KessanNashi * -1

                        bumonGokeiZandakaRow.HasseiGaku2KessanNashi = bumonGokeiZandakaRow.HasseiGaku2KessanNashi * -1

                        bumonGokeiZandakaRow.HasseiGaku3KessanNashi = bumonGokeiZandakaRow.HasseiGaku3KessanNashi * -1

                        bumonGokeiZandakaRow.HasseiGaku4KessanNashi = bumonGokeiZandakaRow.HasseiGaku4KessanNashi * -1

                        bumonGokeiZandakaRow.HasseiGaku5KessanNashi = bumonGokeiZandakaRow.HasseiGaku5KessanNashi * -1

                        bumonGokeiZandakaRow.HasseiGaku6KessanNashi = bumonGokeiZandakaRow.HasseiGaku6KessanNashi * -1

                        bumonGokeiZandakaRow.HasseiGaku7KessanNashi = bumonGokeiZandakaRow.HasseiGaku7KessanNashi * -1

                        bumonGokeiZandakaRow.HasseiGaku8KessanNashi = bumonGokeiZandakaRow.HasseiGaku8KessanNashi * -1

                        bumonGokeiZandakaRow.HasseiGaku9KessanNashi = bumonGokeiZandakaRow.HasseiGaku9KessanNashi * -1

                        bumonGokeiZandakaRow.HasseiGaku10KessanNashi = bumonGokeiZandakaRow.HasseiGaku10KessanNashi * -1

                        bumonGokeiZandakaRow.HasseiGaku11KessanNashi = bumonGokeiZandakaRow.HasseiGaku11KessanNashi * -1

                        bumonGokeiZandakaRow.HasseiGaku12KessanNashi = bumonGokeiZandakaRow.HasseiGaku12KessanNashi * -1

                        bumonGokeiZandakaRow.HasseiGaku13KessanNashi = bumonGokeiZandakaRow.HasseiGaku13KessanNashi * -1

                        bumonGokeiZandakaRow.Zandaka1KessanNashi = bumonGokeiZandakaRow.Zandaka1KessanNashi * -1

                        bumonGokeiZandakaRow.Zandaka2KessanNashi = bumonGokeiZandakaRow.Zandaka2KessanNashi * -1

                        bumonGokeiZandakaRow.Zandaka3KessanNashi = bumonGokeiZandakaRow.Zandaka3KessanNashi * -1

                        bumonGokeiZandakaRow.Zandaka4KessanNashi = bumonGokeiZandakaRow.Zandaka4KessanNashi * -1

                        bumonGokeiZandakaRow.Zandaka5KessanNashi = bumonGokeiZandakaRow.Zandaka5KessanNashi * -1

                        bumonGokeiZandakaRow.Zandaka6KessanNashi = bumonGokeiZandakaRow.Zandaka6KessanNashi * -1

                        bumonGokeiZandakaRow.Zandaka7KessanNashi = bumonGokeiZandakaRow.Zandaka7KessanNashi * -1

                        bumonGokeiZandakaRow.Zandaka8KessanNashi = bumonGokeiZandakaRow.Zandaka8KessanNashi * -1

                        bumonGokeiZandakaRow.Zandaka9KessanNashi = bumonGokeiZandakaRow.Zandaka9KessanNashi * -1

                        bumonGokeiZandakaRow.Zandaka10KessanNashi = bumonGokeiZandakaRow.Zandaka10KessanNashi * -1

                        bumonGokeiZandakaRow.Zandaka11KessanNashi = bumonGokeiZandakaRow.Zandaka11KessanNashi * -1

                        bumonGokeiZandakaRow.Zandaka12KessanNashi = bumonGokeiZandakaRow.Zandaka12KessanNashi * -1

                        bumonGokeiZandakaRow.Zandaka13KessanNashi = bumonGokeiZandakaRow.Zandaka13KessanNashi * -1
                        '------------配賦額------------
                        bumonGokeiZandakaRow.HaifuHasseiGaku1KessanNashi = bumonGokeiZandakaRow.HaifuHasseiGaku1KessanNashi * -1

                        ' The HaifuHasseiGaku and HaifuRuikeiGaku columns are flipped together
                        ' with the plain ones. As a result, SaisyuGetKingakuedaban later reads
                        ' allocation figures with the same sign as the main line's figures.
                        bumonGokeiZandakaRow.HaifuHasseiGaku2KessanNashi = bumonGokeiZandakaRow.HaifuHasseiGaku2KessanNashi * -1

                        bumonGokeiZandakaRow.HaifuHasseiGaku3KessanNashi = bumonGokeiZandakaRow.HaifuHasseiGaku3KessanNashi * -1

                        bumonGokeiZandakaRow.HaifuHasseiGaku4KessanNashi = bumonGokeiZandakaRow.HaifuHasseiGaku4KessanNashi * -1

                        bumonGokeiZandakaRow.HaifuHasseiGaku5KessanNashi = bumonGokeiZandakaRow.HaifuHasseiGaku5KessanNashi * -1

                        bumonGokeiZandakaRow.HaifuHasseiGaku6KessanNashi = bumonGokeiZandakaRow.HaifuHasseiGaku6KessanNashi * -1

                        bumonGokeiZandakaRow.HaifuHasseiGaku7KessanNashi = bumonGokeiZandakaRow.HaifuHasseiGaku7KessanNashi * -1

                        bumonGokeiZandakaRow.HaifuHasseiGaku8KessanNashi = bumonGokeiZandakaRow.HaifuHasseiGaku8KessanNashi * -1

                        bumonGokeiZandakaRow.HaifuHasseiGaku9KessanNashi = bumonGokeiZandakaRow.HaifuHasseiGaku9KessanNashi * -1

                        bumonGokeiZandakaRow.HaifuHasseiGaku10KessanNashi = bumonGokeiZandakaRow.HaifuHasseiGaku10KessanNashi * -1

                        bumonGokeiZandakaRow.HaifuHasseiGaku11KessanNashi = bumonGokeiZandakaRow.HaifuHasseiGaku11KessanNashi * -1

                        bumonGokeiZandakaRow.HaifuHasseiGaku12KessanNashi = bumonGokeiZandakaRow.HaifuHasseiGaku12KessanNashi * -1

                        bumonGokeiZandakaRow.HaifuHasseiGaku13KessanNashi = bumonGokeiZandakaRow.HaifuHasseiGaku13KessanNashi * -1

                        bumonGokeiZandakaRow.HaifuRuikeiGaku1KessanNashi = bumonGokeiZandakaRow.HaifuRuikeiGaku1KessanNashi * -1

                        bumonGokeiZandakaRow.HaifuRuikeiGaku2KessanNashi = bumonGokeiZandakaRow.HaifuRuikeiGaku2KessanNashi * -1

                        bumonGokeiZandakaRow.HaifuRuikeiGaku3KessanNashi = bumonGokeiZandakaRow.HaifuRuikeiGaku3KessanNashi * -1

                        bumonGokeiZandakaRow.HaifuRuikeiGaku4KessanNashi = bumonGokeiZandakaRow.HaifuRuikeiGaku4KessanNashi * -1

                        bumonGokeiZandakaRow.HaifuRuikeiGaku5KessanNashi = bumonGokeiZandakaRow.HaifuRuikeiGaku5KessanNashi * -1

                        bumonGokeiZandakaRow.HaifuRuikeiGaku6KessanNashi = bumonGokeiZandakaRow.HaifuRuikeiGaku6KessanNashi * -1

                        bumonGokeiZandakaRow.HaifuRuikeiGaku7KessanNashi = bumonGokeiZandakaRow.HaifuRuikeiGaku7KessanNashi * -1

                        bumonGokeiZandakaRow.HaifuRuikeiGaku8KessanNashi = bumonGokeiZandakaRow.HaifuRuikeiGaku8KessanNashi * -1

                        bumonGokeiZandakaRow.HaifuRuikeiGaku9KessanNashi = bumonGokeiZandakaRow.HaifuRuikeiGaku9KessanNashi * -1

                        bumonGokeiZandakaRow.HaifuRuikeiGaku10KessanNashi = bumonGokeiZandakaRow.HaifuRuikeiGaku10KessanNashi * -1

                        bumonGokeiZandakaRow.HaifuRuikeiGaku11KessanNashi = bumonGokeiZandakaRow.HaifuRuikeiGaku11KessanNashi * -1

                        bumonGokeiZandakaRow.HaifuRuikeiGaku12KessanNashi = bumonGokeiZandakaRow.HaifuRuikeiGaku12KessanNashi * -1

                        bumonGokeiZandakaRow.HaifuRuikeiGaku13KessanNashi = bumonGokeiZandakaRow.HaifuRuikeiGaku13KessanNashi * -1
                        '----------------ここまで-------------------

                        bumonGokeiZandakaRow.KarikataHasseiGaku1 = bumonGokeiZandakaRow.KarikataHasseiGaku1 * -1

                        ' Each unsuffixed column is multiplied by −1 exactly once, so the order of
                        ' these assignments does not affect the result.
                        bumonGokeiZandakaRow.KarikataHasseiGaku2 = bumonGokeiZandakaRow.KarikataHasseiGaku2 * -1

                        bumonGokeiZandakaRow.KarikataHasseiGaku3 = bumonGokeiZandakaRow.KarikataHasseiGaku3 * -1

                        bumonGokeiZandakaRow.KarikataHasseiGaku4 = bumonGokeiZandakaRow.KarikataHasseiGaku4 * -1

                        bumonGokeiZandakaRow.KarikataHasseiGaku5 = bumonGokeiZandakaRow.KarikataHasseiGaku5 * -1

                        bumonGokeiZandakaRow.KarikataHasseiGaku6 = bumonGokeiZandakaRow.KarikataHasseiGaku6 * -1

                        bumonGokeiZandakaRow.KarikataHasseiGaku7 = bumonGokeiZandakaRow.KarikataHasseiGaku7 * -1

                        bumonGokeiZandakaRow.KarikataHasseiGaku8 = bumonGokeiZandakaRow.KarikataHasseiGaku8 * -1

                        bumonGokeiZandakaRow.KarikataHasseiGaku9 = bumonGokeiZandakaRow.KarikataHasseiGaku9 * -1

                        bumonGokeiZandakaRow.KarikataHasseiGaku10 = bumonGokeiZandakaRow.KarikataHasseiGaku10 * -1

                        bumonGokeiZandakaRow.KarikataHasseiGaku11 = bumonGokeiZandakaRow.KarikataHasseiGaku11 * -1

                        bumonGokeiZandakaRow.KarikataHasseiGaku12 = bumonGokeiZandakaRow.KarikataHasseiGaku12 * -1

                        bumonGokeiZandakaRow.KarikataHasseiGaku13 = bumonGokeiZandakaRow.KarikataHasseiGaku13 * -1

                        bumonGokeiZandakaRow.KashikataHasseiGaku1 = bumonGokeiZandakaRow.KashikataHasseiGaku1 * -1

                        bumonGokeiZandakaRow.KashikataHasseiGaku2 = bumonGokeiZandakaRow.KashikataHasseiGaku2 * -1

                        bumonGokeiZandakaRow.KashikataHasseiGaku3 = bumonGokeiZandakaRow.KashikataHasseiGaku3 * -1

                        bumonGokeiZandakaRow.KashikataHasseiGaku4 = bumonGokeiZandakaRow.KashikataHasseiGaku4 * -1

                        bumonGokeiZandakaRow.KashikataHasseiGaku5 = bumonGokeiZandakaRow.KashikataHasseiGaku5 * -1

                        bumonGokeiZandakaRow.KashikataHasseiGaku6 = bumonGokeiZandakaRow.KashikataHasseiGaku6 * -1

                        bumonGokeiZandakaRow.KashikataHasseiGaku7 = bumonGokeiZandakaRow.KashikataHasseiGaku7 * -1

                        bumonGokeiZandakaRow.KashikataHasseiGaku8 = bumonGokeiZandakaRow.KashikataHasseiGaku8 * -1

                        bumonGokeiZandakaRow.KashikataHasseiGaku9 = bumonGokeiZandakaRow.KashikataHasseiGaku9 * -1

                        bumonGokeiZandakaRow.KashikataHasseiGaku10 = bumonGokeiZandakaRow.KashikataHasseiGaku10 * -1

                        bumonGokeiZandakaRow.KashikataHasseiGaku11 = bumonGokeiZandakaRow.KashikataHasseiGaku11 * -1

                        bumonGokeiZandakaRow.KashikataHasseiGaku12 = bumonGokeiZandakaRow.KashikataHasseiGaku12 * -1

                        bumonGokeiZandakaRow.KashikataHasseiGaku13 = bumonGokeiZandakaRow.KashikataHasseiGaku13 * -1

                        bumonGokeiZandakaRow.HasseiGaku1 = bumonGokeiZandakaRow.HasseiGaku1 * -1

                        bumonGokeiZandakaRow.HasseiGaku2 = bumonGokeiZandakaRow.HasseiGaku2 * -1

                        bumonGokeiZandakaRow.HasseiGaku3 = bumonGokeiZandakaRow.HasseiGaku3 * -1

                        bumonGokeiZandakaRow.HasseiGaku4 = bumonGokeiZandakaRow.HasseiGaku4 * -1

                        bumonGokeiZandakaRow.HasseiGaku5 = bumonGokeiZandakaRow.HasseiGaku5 * -1

                        bumonGokeiZandakaRow.HasseiGaku6 = bumonGokeiZandakaRow.HasseiGaku6 * -1

                        bumonGokeiZandakaRow.HasseiGaku7 = bumonGokeiZandakaRow.HasseiGaku7 * -1

                        bumonGokeiZandakaRow.HasseiGaku8 = bumonGokeiZandakaRow.HasseiGaku8 * -1

                        bumonGokeiZandakaRow.HasseiGaku9 = bumonGokeiZandakaRow.HasseiGaku9 * -1

                        bumonGokeiZandakaRow.HasseiGaku10 = bumonGokeiZandakaRow.HasseiGaku10 * -1

                        bumonGokeiZandakaRow.HasseiGaku11 = bumonGokeiZandakaRow.HasseiGaku11 * -1

                        bumonGokeiZandakaRow.HasseiGaku12 = bumonGokeiZandakaRow.HasseiGaku12 * -1

                        bumonGokeiZandakaRow.HasseiGaku13 = bumonGokeiZandakaRow.HasseiGaku13 * -1

                        bumonGokeiZandakaRow.Zandaka1 = bumonGokeiZandakaRow.Zandaka1 * -1

                        bumonGokeiZandakaRow.Zandaka2 = bumonGokeiZandakaRow.Zandaka2 * -1

                        bumonGokeiZandakaRow.Zandaka3 = bumonGokeiZandakaRow.Zandaka3 * -1

                        bumonGokeiZandakaRow.Zandaka4 = bumonGokeiZandakaRow.Zandaka4 * -1

                        bumonGokeiZandakaRow.Zandaka5 = bumonGokeiZandakaRow.Zandaka5 * -1

                        bumonGokeiZandakaRow.Zandaka6 = bumonGokeiZandakaRow.Zandaka6 * -1

                        bumonGokeiZandakaRow.Zandaka7 = bumonGokeiZandakaRow.Zandaka7 * -1

                        bumonGokeiZandakaRow.Zandaka8 = bumonGokeiZandakaRow.Zandaka8 * -1

                        bumonGokeiZandakaRow.Zandaka9 = bumonGokeiZandakaRow.Zandaka9 * -1

                        bumonGokeiZandakaRow.Zandaka10 = bumonGokeiZandakaRow.Zandaka10 * -1

                        bumonGokeiZandakaRow.Zandaka11 = bumonGokeiZandakaRow.Zandaka11 * -1

                        bumonGokeiZandakaRow.Zandaka12 = bumonGokeiZandakaRow.Zandaka12 * -1

                        bumonGokeiZandakaRow.Zandaka13 = bumonGokeiZandakaRow.Zandaka13 * -1
                        '------------配賦額------------
                        bumonGokeiZandakaRow.HaifuHasseiGaku1 = bumonGokeiZandakaRow.HaifuHasseiGaku1 * -1

                        bumonGokeiZandakaRow.HaifuHasseiGaku2 = bumonGokeiZandakaRow.HaifuHasseiGaku2 * -1

                        bumonGokeiZandakaRow.HaifuHasseiGaku3 = bumonGokeiZandakaRow.HaifuHasseiGaku3 * -1

                        bumonGokeiZandakaRow.HaifuHasseiGaku4 = bumonGokeiZandakaRow.HaifuHasseiGaku4 * -1

                        bumonGokeiZandakaRow.HaifuHasseiGaku5 = bumonGokeiZandakaRow.HaifuHasseiGaku5 * -1

                        bumonGokeiZandakaRow.HaifuHasseiGaku6 = bumonGokeiZandakaRow.HaifuHasseiGaku6 * -1

                        bumonGokeiZandakaRow.HaifuHasseiGaku7 = bumonGokeiZandakaRow.HaifuHasseiGaku7 * -1

                        bumonGokeiZandakaRow.HaifuHasseiGaku8 = bumonGokeiZandakaRow.HaifuHasseiGaku8 * -1

                        bumonGokeiZandakaRow.HaifuHasseiGaku9 = bumonGokeiZandakaRow.HaifuHasseiGaku9 * -1

                        bumonGokeiZandakaRow.HaifuHasseiGaku10 = bumonGokeiZandakaRow.HaifuHasseiGaku10 * -1

                        bumonGokeiZandakaRow.HaifuHasseiGaku11 = bumonGokeiZandakaRow.HaifuHasseiGaku11 * -1

                        bumonGokeiZandakaRow.HaifuHasseiGaku12 = bumonGokeiZandakaRow.HaifuHasseiGaku12 * -1

                        bumonGokeiZandakaRow.HaifuHasseiGaku13 = bumonGokeiZandakaRow.HaifuHasseiGaku13 * -1

                        bumonGokeiZandakaRow.HaifuRuikeiGaku1 = bumonGokeiZandakaRow.HaifuRuikeiGaku1 * -1

                        bumonGokeiZandakaRow.HaifuRuikeiGaku2 = bumonGokeiZandakaRow.HaifuRuikeiGaku2 * -1

                        bumonGokeiZandakaRow.HaifuRuikeiGaku3 = bumonGokeiZandakaRow.HaifuRuikeiGaku3 * -1

                        bumonGokeiZandakaRow.HaifuRuikeiGaku4 = bumonGokeiZandakaRow.HaifuRuikeiGaku4 * -1

                        bumonGokeiZandakaRow.HaifuRuikeiGaku5 = bumonGokeiZandakaRow.HaifuRuikeiGaku5 * -1

                        bumonGokeiZandakaRow.HaifuRuikeiGaku6 = bumonGokeiZandakaRow.HaifuRuikeiGaku6 * -1

                        bumonGokeiZandakaRow.HaifuRuikeiGaku7 = bumonGokeiZandakaRow.HaifuRuikeiGaku7 * -1

                        bumonGokeiZandakaRow.HaifuRuikeiGaku8 = bumonGokeiZandakaRow.HaifuRuikeiGaku8 * -1

                        bumonGokeiZandakaRow.HaifuRuikeiGaku9 = bumonGokeiZandakaRow.HaifuRuikeiGaku9 * -1

                        bumonGokeiZandakaRow.HaifuRuikeiGaku10 = bumonGokeiZandakaRow.HaifuRuikeiGaku10 * -1

                        bumonGokeiZandakaRow.HaifuRuikeiGaku11 = bumonGokeiZandakaRow.HaifuRuikeiGaku11 * -1

                        bumonGokeiZandakaRow.HaifuRuikeiGaku12 = bumonGokeiZandakaRow.HaifuRuikeiGaku12 * -1

                        bumonGokeiZandakaRow.HaifuRuikeiGaku13 = bumonGokeiZandakaRow.HaifuRuikeiGaku13 * -1
                        '----------------ここまで-------------------
                    End If
                End If

                ' The copy joins the local table only after any sign change. zeroFlag records that
                ' a row now exists; this branch returns through the final Select either way.
                bumonGokeiZandakaData.C_ZaiBumonGokeiZandaka.AddC_ZaiBumonGokeiZandakaRow(bumonGokeiZandakaRow)
                zeroFlag = True
            End If
        ElseIf bumonGokeiZandakaDataRow.Length > 1 Then
            ' With several inputs, a single work row gathers them all. Its descriptive N-prefixed
            ' columns come from inputs that share an ID with the order row matched to the smallest
            ' GokeiCodeChar. Every input that passes the zero check is added into its amounts by
            ' JoinBumonGokeiZandakaData, with a sign of −1 or 1.
            Dim bumonGokeiZandakaWork As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow
            bumonGokeiZandakaWork = bumonGokeiZandakaData.C_ZaiBumonGokeiZandaka.NewC_ZaiBumonGokeiZandakaRow
            Dim minGokeiCode As String = String.Empty
            Dim minIndex As Integer
            Dim matchIndex As Integer
            ' minIndex points at the input with the smallest GokeiCodeChar under string
            ' comparison, and the empty-string test seeds the search with the first row. Example:
            ' the codes "0520", "0310" and "0415" give minIndex 1.
            For i As Integer = 0 To bumonGokeiZandakaDataRow.Length - 1
                If String.Empty.Equals(minGokeiCode) OrElse
                    bumonGokeiZandakaDataRow(i).GokeiCodeChar < minGokeiCode Then
                    minGokeiCode = bumonGokeiZandakaDataRow(i).GokeiCodeChar
                    minIndex = i
                End If
            Next
            ' matchIndex is the last order row whose InyoKamokuNaibuID equals that input's
            ' GokeiNaibuID, because the loop has no early exit. It stays 0 when no order row
            ' matches.
            For i As Integer = 0 To chohyoOrderExRow.Length - 1
                If bumonGokeiZandakaDataRow(minIndex).GokeiNaibuID = chohyoOrderExRow(i).InyoKamokuNaibuID Then
                    matchIndex = i
                End If
            Next

            ' Each input with the matched ID overwrites the work row's N-prefixed columns. If
            ' several inputs share that ID, the last one wins. Inputs with other IDs contribute
            ' only through the join.
            For i As Integer = 0 To bumonGokeiZandakaDataRow.Length - 1
                If bumonGokeiZandakaDataRow(i).GokeiNaibuID = chohyoOrderExRow(matchIndex).InyoKamokuNaibuID Then
                    bumonGokeiZandakaWork.NBumonNaibuID = bumonGokeiZandakaDataRow(i).NBumonNaibuID

                    bumonGokeiZandakaWork.NBumonCode = bumonGokeiZandakaDataRow(i).NBumonCode

                    bumonGokeiZandakaWork.NKamokuKbn = bumonGokeiZandakaDataRow(i).NKamokuKbn

                    bumonGokeiZandakaWork.NGokeiNaibuID = bumonGokeiZandakaDataRow(i).NGokeiNaibuID

                    bumonGokeiZandakaWork.NGokeiCode = bumonGokeiZandakaDataRow(i).NGokeiCode

                    bumonGokeiZandakaWork.NGokeiHyojiName = bumonGokeiZandakaDataRow(i).NGokeiHyojiName

                    bumonGokeiZandakaWork.NHyoKbn = bumonGokeiZandakaDataRow(i).NHyoKbn

                    bumonGokeiZandakaWork.NLevelKbn = bumonGokeiZandakaDataRow(i).NLevelKbn

                    bumonGokeiZandakaWork.NSeifuKbn = bumonGokeiZandakaDataRow(i).NSeifuKbn

                    bumonGokeiZandakaWork.NShukeisakiNaibuID = bumonGokeiZandakaDataRow(i).NShukeisakiNaibuID
                End If
                ' Unlike the single-input branch, only the plain columns chosen by outputMeisaiFlg
                ' are tested here. Allocation columns alone do not make an input count.
                isOutput = False
                For j As Integer = 1 To tsukisuu

                    '0チェック
                    If Not GetKingaku(j, "HasseiGaku", bumonGokeiZandakaDataRow(i)) = 0 AndAlso
                   outputMeisaiFlg = 1 OrElse
                   Not GetKingakuKessanNashi(j, "HasseiGaku", bumonGokeiZandakaDataRow(i)) = 0 AndAlso
                   outputMeisaiFlg = 2 OrElse
                   Not GetKingaku(j, "Zandaka", bumonGokeiZandakaDataRow(i)) = 0 AndAlso
                   outputMeisaiFlg = 3 OrElse
                   Not GetKingakuKessanNashi(j, "Zandaka", bumonGokeiZandakaDataRow(i)) = 0 AndAlso
                   outputMeisaiFlg = 4 Then

                        isOutput = True
                        Exit For

                    End If

                Next
                ' Each qualifying input is copied first, so the join reads a detached row. The
                ' copy is then added into the work row, and zeroFlag marks that at least one input
                ' contributed.
                If isOutput Then
                    bumonGokeiZandakaRow = bumonGokeiZandakaData.C_ZaiBumonGokeiZandaka.NewC_ZaiBumonGokeiZandakaRow
                    bumonGokeiZandakaRow = CreateBumonGokeiZandakaData(bumonGokeiZandakaRow, bumonGokeiZandakaDataRow(i))
                    bumonGokeiZandakaWork = JoinBumonGokeiZandakaData(bumonGokeiZandakaWork, bumonGokeiZandakaRow, chohyoOrderExRow)
                    zeroFlag = True
                End If
            Next
            ' The work row joins the table only if some input passed the zero check. The caller
            ' therefore receives either one merged row or none.
            If zeroFlag Then
                bumonGokeiZandakaData.C_ZaiBumonGokeiZandaka.AddC_ZaiBumonGokeiZandakaRow(bumonGokeiZandakaWork)
            End If
        End If
        ' Select with no filter returns the rows of the local table as a typed array, holding zero
        ' or one row in every path above.
        bumonGokeiZandakaDataRows = _
            DirectCast(bumonGokeiZandakaData.C_ZaiBumonGokeiZandaka.Select(), CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow())

        Return bumonGokeiZandakaDataRows
    End Function

    ''' <summary>
    ''' 金額を取得する処理を行う
    ''' </summary>
    ''' <param name="tsukiCount">計算対象月数</param>
    ''' <param name="itemName">取得する列名</param>
    ''' <param name="bumonGokeiZandakaDataRow">取得したデータ</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetKingaku(ByVal tsukiCount As Integer, _
                                 ByVal itemName As String, _
                                 ByVal bumonGokeiZandakaDataRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow) As Decimal
        ' The column name is itemName followed by the month number. Example: ("Zandaka", 3) reads
        ' Zandaka3, and month 13 reads Zandaka13. The cell value goes through NullReplace.NDec
        ' before it is returned as a Decimal.
        Dim kingaku As Decimal = _
                NullReplace.NDec(bumonGokeiZandakaDataRow(itemName + tsukiCount.ToString))

        Return kingaku
    End Function


    ''' <summary>
    ''' This is the same by-name lookup as GetKingaku, with the suffix KessanNashi added after the
    ''' month number.
    ''' </summary>
    Private Function GetKingakuKessanNashi(ByVal tsukiCount As Integer, _
                                         ByVal itemName As String, _
                                         ByVal bumonGokeiZandakaDataRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow) As Decimal
        ' Example: ("HasseiGaku", 12) reads HasseiGaku12KessanNashi. GokeiZandakaData and
        ' GetZandakaData use this lookup for flags 2 and 4.
        Dim kingaku As Decimal = _
                NullReplace.NDec(bumonGokeiZandakaDataRow(itemName + tsukiCount.ToString() + "KessanNashi"))

        Return kingaku
    End Function

    ''' <summary>
    ''' 合計科目残高行に追加を行う
    ''' </summary>
    ''' <param name="sakiRow">追加先行</param>
    ''' <param name="motoRow">追加する行</param>
    ''' <returns>追加後の行</returns>
    ''' <remarks></remarks>
    Private Function CreateBumonGokeiZandakaData(ByVal sakiRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow,
                                    ByVal motoRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow) _
                                    As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow
        ' ItemArray copies every column value from motoRow into sakiRow, which stays detached
        ' until the caller adds it. motoRow is left unchanged, so later sign flips and sums never
        ' reach the shared source table.
        sakiRow.ItemArray = motoRow.ItemArray
        Return sakiRow
    End Function

    ''' <summary>
    ''' 合計科目残高行に追加を行う(合算)
    ''' </summary>
    ''' <param name="sakiRow">追加先行</param>
    ''' <param name="motoRow">追加する行</param>
    ''' <returns>追加後の行</returns>
    ''' <remarks></remarks>
    Private Function JoinBumonGokeiZandakaData(ByVal sakiRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow,
                                    ByVal motoRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow,
                                    ByVal chohyoOrderExRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow()) _
                                    As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow
        ' sign is −1 when an account order row (GyoKbn "0") for motoRow's ID has
        ' KamokuTotalSeifuKbn "M", and 1 otherwise. The same factor applies to every plain,
        ' KessanNashi and allocation column. Example: adding 300 with sign −1 to 1,000
        ' gives 700.
        Dim sign As Decimal = 1
        ' The search stops at the first order row that has GyoKbn "0", an InyoKamokuNaibuID equal
        ' to motoRow's GokeiNaibuID and KamokuTotalSeifuKbn "M". Order rows with any other GyoKbn
        ' are skipped by the outer test.
        For i As Integer = 0 To chohyoOrderExRow.Length - 1
            If chohyoOrderExRow(i).GyoKbn.Equals("0") Then
                If motoRow.GokeiNaibuID = chohyoOrderExRow(i).InyoKamokuNaibuID Then
                    If chohyoOrderExRow(i).GyoKbn.Equals("0") Then
                        If chohyoOrderExRow(i).KamokuTotalSeifuKbn.Equals("M") Then
                            sign = -1
                            Exit For
                        End If
                    Else
                        If chohyoOrderExRow(i).GokeiSeifuKbn.Equals("M") Then
                            sign = -1
                            Exit For
                        End If
                    End If
                End If
            End If
        Next

        ' sakiRow is changed in place and then returned. motoRow is only read, so the copy the
        ' caller made is the row that is scaled by sign.
        sakiRow.KarikataHasseiGaku1KessanNashi = sakiRow.KarikataHasseiGaku1KessanNashi + (motoRow.KarikataHasseiGaku1KessanNashi * sign)

        sakiRow.KarikataHasseiGaku2KessanNashi = sakiRow.KarikataHasseiGaku2KessanNashi + (motoRow.KarikataHasseiGaku2KessanNashi * sign)

        sakiRow.KarikataHasseiGaku3KessanNashi = sakiRow.KarikataHasseiGaku3KessanNashi + (motoRow.KarikataHasseiGaku3KessanNashi * sign)

        sakiRow.KarikataHasseiGaku4KessanNashi = sakiRow.KarikataHasseiGaku4KessanNashi + (motoRow.KarikataHasseiGaku4KessanNashi * sign)

        sakiRow.KarikataHasseiGaku5KessanNashi = sakiRow.KarikataHasseiGaku5KessanNashi + (motoRow.KarikataHasseiGaku5KessanNashi * sign)

        sakiRow.KarikataHasseiGaku6KessanNashi = sakiRow.KarikataHasseiGaku6KessanNashi + (motoRow.KarikataHasseiGaku6KessanNashi * sign)

        sakiRow.KarikataHasseiGaku7KessanNashi = sakiRow.KarikataHasseiGaku7KessanNashi + (motoRow.KarikataHasseiGaku7KessanNashi * sign)

        sakiRow.KarikataHasseiGaku8KessanNashi = sakiRow.KarikataHasseiGaku8KessanNashi + (motoRow.KarikataHasseiGaku8KessanNashi * sign)

        sakiRow.KarikataHasseiGaku9KessanNashi = sakiRow.KarikataHasseiGaku9KessanNashi + (motoRow.KarikataHasseiGaku9KessanNashi * sign)

        sakiRow.KarikataHasseiGaku10KessanNashi = sakiRow.KarikataHasseiGaku10KessanNashi + (motoRow.KarikataHasseiGaku10KessanNashi * sign)

        sakiRow.KarikataHasseiGaku11KessanNashi = sakiRow.KarikataHasseiGaku11KessanNashi + (motoRow.KarikataHasseiGaku11KessanNashi * sign)

        sakiRow.KarikataHasseiGaku12KessanNashi = sakiRow.KarikataHasseiGaku12KessanNashi + (motoRow.KarikataHasseiGaku12KessanNashi * sign)

        sakiRow.KarikataHasseiGaku13KessanNashi = sakiRow.KarikataHasseiGaku13KessanNashi + (motoRow.KarikataHasseiGaku13KessanNashi * sign)

        sakiRow.KashikataHasseiGaku1KessanNashi = sakiRow.KashikataHasseiGaku1KessanNashi + (motoRow.KashikataHasseiGaku1KessanNashi * sign)

        sakiRow.KashikataHasseiGaku2KessanNashi = sakiRow.KashikataHasseiGaku2KessanNashi + (motoRow.KashikataHasseiGaku2KessanNashi * sign)

        sakiRow.KashikataHasseiGaku3KessanNashi = sakiRow.KashikataHasseiGaku3KessanNashi + (motoRow.KashikataHasseiGaku3KessanNashi * sign)

        sakiRow.KashikataHasseiGaku4KessanNashi = sakiRow.KashikataHasseiGaku4KessanNashi + (motoRow.KashikataHasseiGaku4KessanNashi * sign)

        sakiRow.KashikataHasseiGaku5KessanNashi = sakiRow.KashikataHasseiGaku5KessanNashi + (motoRow.KashikataHasseiGaku5KessanNashi * sign)

        sakiRow.KashikataHasseiGaku6KessanNashi = sakiRow.KashikataHasseiGaku6KessanNashi + (motoRow.KashikataHasseiGaku6KessanNashi * sign)

        sakiRow.KashikataHasseiGaku7KessanNashi = sakiRow.KashikataHasseiGaku7KessanNashi + (motoRow.KashikataHasseiGaku7KessanNashi * sign)

        sakiRow.KashikataHasseiGaku8KessanNashi = sakiRow.KashikataHasseiGaku8KessanNashi + (motoRow.KashikataHasseiGaku8KessanNashi * sign)

        sakiRow.KashikataHasseiGaku9KessanNashi = sakiRow.KashikataHasseiGaku9KessanNashi + (motoRow.KashikataHasseiGaku9KessanNashi * sign)

        sakiRow.KashikataHasseiGaku10KessanNashi = sakiRow.KashikataHasseiGaku10KessanNashi + (motoRow.KashikataHasseiGaku10KessanNashi * sign)

        sakiRow.KashikataHasseiGaku11KessanNashi = sakiRow.KashikataHasseiGaku11KessanNashi + (motoRow.KashikataHasseiGaku11KessanNashi * sign)

        sakiRow.KashikataHasseiGaku12KessanNashi = sakiRow.KashikataHasseiGaku12KessanNashi + (motoRow.KashikataHasseiGaku12KessanNashi * sign)

        sakiRow.KashikataHasseiGaku13KessanNashi = sakiRow.KashikataHasseiGaku13KessanNashi + (motoRow.KashikataHasseiGaku13KessanNashi * sign)

        sakiRow.HasseiGaku1KessanNashi = sakiRow.HasseiGaku1KessanNashi + (motoRow.HasseiGaku1KessanNashi * sign)

        sakiRow.HasseiGaku2KessanNashi = sakiRow.HasseiGaku2KessanNashi + (motoRow.HasseiGaku2KessanNashi * sign)

        sakiRow.HasseiGaku3KessanNashi = sakiRow.HasseiGaku3KessanNashi + (motoRow.HasseiGaku3KessanNashi * sign)

        sakiRow.HasseiGaku4KessanNashi = sakiRow.HasseiGaku4KessanNashi + (motoRow.HasseiGaku4KessanNashi * sign)

        sakiRow.HasseiGaku5KessanNashi = sakiRow.HasseiGaku5KessanNashi + (motoRow.HasseiGaku5KessanNashi * sign)

        sakiRow.HasseiGaku6KessanNashi = sakiRow.HasseiGaku6KessanNashi + (motoRow.HasseiGaku6KessanNashi * sign)

        sakiRow.HasseiGaku7KessanNashi = sakiRow.HasseiGaku7KessanNashi + (motoRow.HasseiGaku7KessanNashi * sign)

        sakiRow.HasseiGaku8KessanNashi = sakiRow.HasseiGaku8KessanNashi + (motoRow.HasseiGaku8KessanNashi * sign)

        sakiRow.HasseiGaku9KessanNashi = sakiRow.HasseiGaku9KessanNashi + (motoRow.HasseiGaku9KessanNashi * sign)

        sakiRow.HasseiGaku10KessanNashi = sakiRow.HasseiGaku10KessanNashi + (motoRow.HasseiGaku10KessanNashi * sign)

        sakiRow.HasseiGaku11KessanNashi = sakiRow.HasseiGaku11KessanNashi + (motoRow.HasseiGaku11KessanNashi * sign)

        sakiRow.HasseiGaku12KessanNashi = sakiRow.HasseiGaku12KessanNashi + (motoRow.HasseiGaku12KessanNashi * sign)

        sakiRow.HasseiGaku13KessanNashi = sakiRow.HasseiGaku13KessanNashi + (motoRow.HasseiGaku13KessanNashi * sign)

        sakiRow.Zandaka1KessanNashi = sakiRow.Zandaka1KessanNashi + (motoRow.Zandaka1KessanNashi * sign)

        sakiRow.Zandaka2KessanNashi = sakiRow.Zandaka2KessanNashi + (motoRow.Zandaka2KessanNashi * sign)

        sakiRow.Zandaka3KessanNashi = sakiRow.Zandaka3KessanNashi + (motoRow.Zandaka3KessanNashi * sign)

        sakiRow.Zandaka4KessanNashi = sakiRow.Zandaka4KessanNashi + (motoRow.Zandaka4KessanNashi * sign)

        sakiRow.Zandaka5KessanNashi = sakiRow.Zandaka5KessanNashi + (motoRow.Zandaka5KessanNashi * sign)

        sakiRow.Zandaka6KessanNashi = sakiRow.Zandaka6KessanNashi + (motoRow.Zandaka6KessanNashi * sign)

        sakiRow.Zandaka7KessanNashi = sakiRow.Zandaka7KessanNashi + (motoRow.Zandaka7KessanNashi * sign)

        sakiRow.Zandaka8KessanNashi = sakiRow.Zandaka8KessanNashi + (motoRow.Zandaka8KessanNashi * sign)

        sakiRow.Zandaka9KessanNashi = sakiRow.Zandaka9KessanNashi + (motoRow.Zandaka9KessanNashi * sign)

        sakiRow.Zandaka10KessanNashi = sakiRow.Zandaka10KessanNashi + (motoRow.Zandaka10KessanNashi * sign)

        sakiRow.Zandaka11KessanNashi = sakiRow.Zandaka11KessanNashi + (motoRow.Zandaka11KessanNashi * sign)

        sakiRow.Zandaka12KessanNashi = sakiRow.Zandaka12KessanNashi + (motoRow.Zandaka12KessanNashi * sign)

        sakiRow.Zandaka13KessanNashi = sakiRow.Zandaka13KessanNashi + (motoRow.Zandaka13KessanNashi * sign)
        '------------配賦額------------

        sakiRow.HaifuHasseiGaku1KessanNashi = sakiRow.HaifuHasseiGaku1KessanNashi + (motoRow.HaifuHasseiGaku1KessanNashi * sign)

        sakiRow.HaifuHasseiGaku2KessanNashi = sakiRow.HaifuHasseiGaku2KessanNashi + (motoRow.HaifuHasseiGaku2KessanNashi * sign)

        sakiRow.HaifuHasseiGaku3KessanNashi = sakiRow.HaifuHasseiGaku3KessanNashi + (motoRow.HaifuHasseiGaku3KessanNashi * sign)

        sakiRow.HaifuHasseiGaku4KessanNashi = sakiRow.HaifuHasseiGaku4KessanNashi + (motoRow.HaifuHasseiGaku4KessanNashi * sign)

        sakiRow.HaifuHasseiGaku5KessanNashi = sakiRow.HaifuHasseiGaku5KessanNashi + (motoRow.HaifuHasseiGaku5KessanNashi * sign)

        sakiRow.HaifuHasseiGaku6KessanNashi = sakiRow.HaifuHasseiGaku6KessanNashi + (motoRow.HaifuHasseiGaku6KessanNashi * sign)

        sakiRow.HaifuHasseiGaku7KessanNashi = sakiRow.HaifuHasseiGaku7KessanNashi + (motoRow.HaifuHasseiGaku7KessanNashi * sign)

        sakiRow.HaifuHasseiGaku8KessanNashi = sakiRow.HaifuHasseiGaku8KessanNashi + (motoRow.HaifuHasseiGaku8KessanNashi * sign)

        sakiRow.HaifuHasseiGaku9KessanNashi = sakiRow.HaifuHasseiGaku9KessanNashi + (motoRow.HaifuHasseiGaku9KessanNashi * sign)

        sakiRow.HaifuHasseiGaku10KessanNashi = sakiRow.HaifuHasseiGaku10KessanNashi + (motoRow.HaifuHasseiGaku10KessanNashi * sign)

        sakiRow.HaifuHasseiGaku11KessanNashi = sakiRow.HaifuHasseiGaku11KessanNashi + (motoRow.HaifuHasseiGaku11KessanNashi * sign)

        sakiRow.HaifuHasseiGaku12KessanNashi = sakiRow.HaifuHasseiGaku12KessanNashi + (motoRow.HaifuHasseiGaku12KessanNashi * sign)

        sakiRow.HaifuHasseiGaku13KessanNashi = sakiRow.HaifuHasseiGaku13KessanNashi + (motoRow.HaifuHasseiGaku13KessanNashi * sign)

        sakiRow.HaifuRuikeiGaku1KessanNashi = sakiRow.HaifuRuikeiGaku1KessanNashi + (motoRow.HaifuRuikeiGaku1KessanNashi * sign)

        sakiRow.HaifuRuikeiGaku2KessanNashi = sakiRow.HaifuRuikeiGaku2KessanNashi + (motoRow.HaifuRuikeiGaku2KessanNashi * sign)

        sakiRow.HaifuRuikeiGaku3KessanNashi = sakiRow.HaifuRuikeiGaku3KessanNashi + (motoRow.HaifuRuikeiGaku3KessanNashi * sign)

        sakiRow.HaifuRuikeiGaku4KessanNashi = sakiRow.HaifuRuikeiGaku4KessanNashi + (motoRow.HaifuRuikeiGaku4KessanNashi * sign)

        sakiRow.HaifuRuikeiGaku5KessanNashi = sakiRow.HaifuRuikeiGaku5KessanNashi + (motoRow.HaifuRuikeiGaku5KessanNashi * sign)

        sakiRow.HaifuRuikeiGaku6KessanNashi = sakiRow.HaifuRuikeiGaku6KessanNashi + (motoRow.HaifuRuikeiGaku6KessanNashi * sign)

        sakiRow.HaifuRuikeiGaku7KessanNashi = sakiRow.HaifuRuikeiGaku7KessanNashi + (motoRow.HaifuRuikeiGaku7KessanNashi * sign)

        sakiRow.HaifuRuikeiGaku8KessanNashi = sakiRow.HaifuRuikeiGaku8KessanNashi + (motoRow.HaifuRuikeiGaku8KessanNashi * sign)

        sakiRow.HaifuRuikeiGaku9KessanNashi = sakiRow.HaifuRuikeiGaku9KessanNashi + (motoRow.HaifuRuikeiGaku9KessanNashi * sign)

        sakiRow.HaifuRuikeiGaku10KessanNashi = sakiRow.HaifuRuikeiGaku10KessanNashi + (motoRow.HaifuRuikeiGaku10KessanNashi * sign)

        sakiRow.HaifuRuikeiGaku11KessanNashi = sakiRow.HaifuRuikeiGaku11KessanNashi + (motoRow.HaifuRuikeiGaku11KessanNashi * sign)

        sakiRow.HaifuRuikeiGaku12KessanNashi = sakiRow.HaifuRuikeiGaku12KessanNashi + (motoRow.HaifuRuikeiGaku12KessanNashi * sign)

        sakiRow.HaifuRuikeiGaku13KessanNashi = sakiRow.HaifuRuikeiGaku13KessanNashi + (motoRow.HaifuRuikeiGaku13KessanNashi * sign)
        '----------------ここまで-------------------

        sakiRow.KarikataHasseiGaku1 = sakiRow.KarikataHasseiGaku1 + (motoRow.KarikataHasseiGaku1 * sign)

        sakiRow.KarikataHasseiGaku2 = sakiRow.KarikataHasseiGaku2 + (motoRow.KarikataHasseiGaku2 * sign)

        sakiRow.KarikataHasseiGaku3 = sakiRow.KarikataHasseiGaku3 + (motoRow.KarikataHasseiGaku3 * sign)

        sakiRow.KarikataHasseiGaku4 = sakiRow.KarikataHasseiGaku4 + (motoRow.KarikataHasseiGaku4 * sign)

        sakiRow.KarikataHasseiGaku5 = sakiRow.KarikataHasseiGaku5 + (motoRow.KarikataHasseiGaku5 * sign)

        sakiRow.KarikataHasseiGaku6 = sakiRow.KarikataHasseiGaku6 + (motoRow.KarikataHasseiGaku6 * sign)

        sakiRow.KarikataHasseiGaku7 = sakiRow.KarikataHasseiGaku7 + (motoRow.KarikataHasseiGaku7 * sign)

        sakiRow.KarikataHasseiGaku8 = sakiRow.KarikataHasseiGaku8 + (motoRow.KarikataHasseiGaku8 * sign)

        sakiRow.KarikataHasseiGaku9 = sakiRow.KarikataHasseiGaku9 + (motoRow.KarikataHasseiGaku9 * sign)

        sakiRow.KarikataHasseiGaku10 = sakiRow.KarikataHasseiGaku10 + (motoRow.KarikataHasseiGaku10 * sign)

        sakiRow.KarikataHasseiGaku11 = sakiRow.KarikataHasseiGaku11 + (motoRow.KarikataHasseiGaku11 * sign)

        sakiRow.KarikataHasseiGaku12 = sakiRow.KarikataHasseiGaku12 + (motoRow.KarikataHasseiGaku12 * sign)

        sakiRow.KarikataHasseiGaku13 = sakiRow.KarikataHasseiGaku13 + (motoRow.KarikataHasseiGaku13 * sign)

        sakiRow.KashikataHasseiGaku1 = sakiRow.KashikataHasseiGaku1 + (motoRow.KashikataHasseiGaku1 * sign)

        sakiRow.KashikataHasseiGaku2 = sakiRow.KashikataHasseiGaku2 + (motoRow.KashikataHasseiGaku2 * sign)

        sakiRow.KashikataHasseiGaku3 = sakiRow.KashikataHasseiGaku3 + (motoRow.KashikataHasseiGaku3 * sign)

        sakiRow.KashikataHasseiGaku4 = sakiRow.KashikataHasseiGaku4 + (motoRow.KashikataHasseiGaku4 * sign)

        sakiRow.KashikataHasseiGaku5 = sakiRow.KashikataHasseiGaku5 + (motoRow.KashikataHasseiGaku5 * sign)

        sakiRow.KashikataHasseiGaku6 = sakiRow.KashikataHasseiGaku6 + (motoRow.KashikataHasseiGaku6 * sign)

        sakiRow.KashikataHasseiGaku7 = sakiRow.KashikataHasseiGaku7 + (motoRow.KashikataHasseiGaku7 * sign)

        sakiRow.KashikataHasseiGaku8 = sakiRow.KashikataHasseiGaku8 + (motoRow.KashikataHasseiGaku8 * sign)

        sakiRow.KashikataHasseiGaku9 = sakiRow.KashikataHasseiGaku9 + (motoRow.KashikataHasseiGaku9 * sign)

        sakiRow.KashikataHasseiGaku10 = sakiRow.KashikataHasseiGaku10 + (motoRow.KashikataHasseiGaku10 * sign)

        sakiRow.KashikataHasseiGaku11 = sakiRow.KashikataHasseiGaku11 + (motoRow.KashikataHasseiGaku11 * sign)

        sakiRow.KashikataHasseiGaku12 = sakiRow.KashikataHasseiGaku12 + (motoRow.KashikataHasseiGaku12 * sign)

        sakiRow.KashikataHasseiGaku13 = sakiRow.KashikataHasseiGaku13 + (motoRow.KashikataHasseiGaku13 * sign)

        sakiRow.HasseiGaku1 = sakiRow.HasseiGaku1 + (motoRow.HasseiGaku1 * sign)

        sakiRow.HasseiGaku2 = sakiRow.HasseiGaku2 + (motoRow.HasseiGaku2 * sign)

        sakiRow.HasseiGaku3 = sakiRow.HasseiGaku3 + (motoRow.HasseiGaku3 * sign)

        sakiRow.HasseiGaku4 = sakiRow.HasseiGaku4 + (motoRow.HasseiGaku4 * sign)

        sakiRow.HasseiGaku5 = sakiRow.HasseiGaku5 + (motoRow.HasseiGaku5 * sign)

        sakiRow.HasseiGaku6 = sakiRow.HasseiGaku6 + (motoRow.HasseiGaku6 * sign)

        sakiRow.HasseiGaku7 = sakiRow.HasseiGaku7 + (motoRow.HasseiGaku7 * sign)

        sakiRow.HasseiGaku8 = sakiRow.HasseiGaku8 + (motoRow.HasseiGaku8 * sign)

        sakiRow.HasseiGaku9 = sakiRow.HasseiGaku9 + (motoRow.HasseiGaku9 * sign)

        sakiRow.HasseiGaku10 = sakiRow.HasseiGaku10 + (motoRow.HasseiGaku10 * sign)

        sakiRow.HasseiGaku11 = sakiRow.HasseiGaku11 + (motoRow.HasseiGaku11 * sign)

        sakiRow.HasseiGaku12 = sakiRow.HasseiGaku12 + (motoRow.HasseiGaku12 * sign)

        sakiRow.HasseiGaku13 = sakiRow.HasseiGaku13 + (motoRow.HasseiGaku13 * sign)

        sakiRow.Zandaka1 = sakiRow.Zandaka1 + (motoRow.Zandaka1 * sign)

        sakiRow.Zandaka2 = sakiRow.Zandaka2 + (motoRow.Zandaka2 * sign)

        sakiRow.Zandaka3 = sakiRow.Zandaka3 + (motoRow.Zandaka3 * sign)

        sakiRow.Zandaka4 = sakiRow.Zandaka4 + (motoRow.Zandaka4 * sign)

        sakiRow.Zandaka5 = sakiRow.Zandaka5 + (motoRow.Zandaka5 * sign)

        sakiRow.Zandaka6 = sakiRow.Zandaka6 + (motoRow.Zandaka6 * sign)

        sakiRow.Zandaka7 = sakiRow.Zandaka7 + (motoRow.Zandaka7 * sign)

        sakiRow.Zandaka8 = sakiRow.Zandaka8 + (motoRow.Zandaka8 * sign)

        sakiRow.Zandaka9 = sakiRow.Zandaka9 + (motoRow.Zandaka9 * sign)

        sakiRow.Zandaka10 = sakiRow.Zandaka10 + (motoRow.Zandaka10 * sign)

        sakiRow.Zandaka11 = sakiRow.Zandaka11 + (motoRow.Zandaka11 * sign)

        sakiRow.Zandaka12 = sakiRow.Zandaka12 + (motoRow.Zandaka12 * sign)

        sakiRow.Zandaka13 = sakiRow.Zandaka13 + (motoRow.Zandaka13 * sign)

        '------------配賦額------------
        sakiRow.HaifuHasseiGaku1 = sakiRow.HaifuHasseiGaku1 + (motoRow.HaifuHasseiGaku1 * sign)

        sakiRow.HaifuHasseiGaku2 = sakiRow.HaifuHasseiGaku2 + (motoRow.HaifuHasseiGaku2 * sign)

        sakiRow.HaifuHasseiGaku3 = sakiRow.HaifuHasseiGaku3 + (motoRow.HaifuHasseiGaku3 * sign)

        sakiRow.HaifuHasseiGaku4 = sakiRow.HaifuHasseiGaku4 + (motoRow.HaifuHasseiGaku4 * sign)

        sakiRow.HaifuHasseiGaku5 = sakiRow.HaifuHasseiGaku5 + (motoRow.HaifuHasseiGaku5 * sign)

        sakiRow.HaifuHasseiGaku6 = sakiRow.HaifuHasseiGaku6 + (motoRow.HaifuHasseiGaku6 * sign)

        sakiRow.HaifuHasseiGaku7 = sakiRow.HaifuHasseiGaku7 + (motoRow.HaifuHasseiGaku7 * sign)

        sakiRow.HaifuHasseiGaku8 = sakiRow.HaifuHasseiGaku8 + (motoRow.HaifuHasseiGaku8 * sign)

        sakiRow.HaifuHasseiGaku9 = sakiRow.HaifuHasseiGaku9 + (motoRow.HaifuHasseiGaku9 * sign)

        sakiRow.HaifuHasseiGaku10 = sakiRow.HaifuHasseiGaku10 + (motoRow.HaifuHasseiGaku10 * sign)

        sakiRow.HaifuHasseiGaku11 = sakiRow.HaifuHasseiGaku11 + (motoRow.HaifuHasseiGaku11 * sign)

        sakiRow.HaifuHasseiGaku12 = sakiRow.HaifuHasseiGaku12 + (motoRow.HaifuHasseiGaku12 * sign)

        sakiRow.HaifuHasseiGaku13 = sakiRow.HaifuHasseiGaku13 + (motoRow.HaifuHasseiGaku13 * sign)

        sakiRow.HaifuRuikeiGaku1 = sakiRow.HaifuRuikeiGaku1 + (motoRow.HaifuRuikeiGaku1 * sign)

        sakiRow.HaifuRuikeiGaku2 = sakiRow.HaifuRuikeiGaku2 + (motoRow.HaifuRuikeiGaku2 * sign)

        sakiRow.HaifuRuikeiGaku3 = sakiRow.HaifuRuikeiGaku3 + (motoRow.HaifuRuikeiGaku3 * sign)

        sakiRow.HaifuRuikeiGaku4 = sakiRow.HaifuRuikeiGaku4 + (motoRow.HaifuRuikeiGaku4 * sign)

        sakiRow.HaifuRuikeiGaku5 = sakiRow.HaifuRuikeiGaku5 + (motoRow.HaifuRuikeiGaku5 * sign)

        sakiRow.HaifuRuikeiGaku6 = sakiRow.HaifuRuikeiGaku6 + (motoRow.HaifuRuikeiGaku6 * sign)

        sakiRow.HaifuRuikeiGaku7 = sakiRow.HaifuRuikeiGaku7 + (motoRow.HaifuRuikeiGaku7 * sign)

        sakiRow.HaifuRuikeiGaku8 = sakiRow.HaifuRuikeiGaku8 + (motoRow.HaifuRuikeiGaku8 * sign)

        sakiRow.HaifuRuikeiGaku9 = sakiRow.HaifuRuikeiGaku9 + (motoRow.HaifuRuikeiGaku9 * sign)

        sakiRow.HaifuRuikeiGaku10 = sakiRow.HaifuRuikeiGaku10 + (motoRow.HaifuRuikeiGaku10 * sign)

        sakiRow.HaifuRuikeiGaku11 = sakiRow.HaifuRuikeiGaku11 + (motoRow.HaifuRuikeiGaku11 * sign)

        sakiRow.HaifuRuikeiGaku12 = sakiRow.HaifuRuikeiGaku12 + (motoRow.HaifuRuikeiGaku12 * sign)

        sakiRow.HaifuRuikeiGaku13 = sakiRow.HaifuRuikeiGaku13 + (motoRow.HaifuRuikeiGaku13 * sign)
        '----------------ここまで-------------------

        Return sakiRow
    End Function

    ''' <summary>
    ''' 最終版の金額を取得する
    ''' </summary>
    ''' <param name="tsuki">計算月数</param>
    ''' <param name="outputMeisaiFlg">出力明細フラグ</param>
    ''' <param name="bumonGokeiZandakaDataRow">中間Data</param>
    ''' <returns>最終金額</returns>
    ''' <remarks></remarks>
    Private Function SaisyuGetKingaku(ByVal tsukiCount As Integer, _
                                      ByVal tsuki As Integer, _
                                      ByVal outputMeisaiFlg As Integer, _
                                      ByVal bumonGokeiZandakaDataRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow) _
                                      As Decimal


        ' kingaku keeps its default of 0 when outputMeisaiFlg is not 1 to 4, because no case
        ' assigns it.
        Dim kingaku As Decimal

        ' tsukiCount is the column being filled: 1 to 12 for the monthly columns, or the report
        ' month when RuikeiKingaku is computed. tsuki is the report month. Columns other than 12
        ' and 13 always read their own month. Example: flag 3 and column 5 read Zandaka5.
        If tsukiCount <> 12 AndAlso tsukiCount <> 13 Then

            Select Case outputMeisaiFlg
                Case 1
                    kingaku = NullReplace.NDec(bumonGokeiZandakaDataRow("HasseiGaku" + tsukiCount.ToString))

                Case 2
                    kingaku = NullReplace.NDec(bumonGokeiZandakaDataRow("HasseiGaku" + tsukiCount.ToString + "KessanNashi"))

                Case 3
                    kingaku = NullReplace.NDec(bumonGokeiZandakaDataRow("Zandaka" + tsukiCount.ToString))

                Case 4
                    kingaku = NullReplace.NDec(bumonGokeiZandakaDataRow("Zandaka" + tsukiCount.ToString + "KessanNashi"))
            End Select
        Else

            ' In report month 12, column 12 or 13 reads that column directly. Example: flag 1 and
            ' column 12 read HasseiGaku12.
            If tsuki = 12 Then
                Select Case outputMeisaiFlg
                    Case 1
                        kingaku = NullReplace.NDec(bumonGokeiZandakaDataRow("HasseiGaku" + tsukiCount.ToString))

                    Case 2
                        kingaku = NullReplace.NDec(bumonGokeiZandakaDataRow("HasseiGaku" + tsukiCount.ToString + "KessanNashi"))

                    Case 3
                        kingaku = NullReplace.NDec(bumonGokeiZandakaDataRow("Zandaka" + tsukiCount.ToString))

                    Case 4
                        kingaku = NullReplace.NDec(bumonGokeiZandakaDataRow("Zandaka" + tsukiCount.ToString + "KessanNashi"))
                End Select
            Else
                ' This branch is reached for column 12, and for RuikeiKingaku, when the report
                ' month is 13. Flags 1 and 2 add the month-12 and month-13 occurrence columns, and
                ' flags 3 and 4 take the balance at 13. Example: HasseiGaku12 = 800 and
                ' HasseiGaku13 = 200 give 1,000 under flag 1.
                Select Case outputMeisaiFlg
                    Case 1
                        kingaku = NullReplace.NDec(bumonGokeiZandakaDataRow("HasseiGaku12")) + _
                                    NullReplace.NDec(bumonGokeiZandakaDataRow("HasseiGaku13"))

                    Case 2
                        kingaku = NullReplace.NDec(bumonGokeiZandakaDataRow("HasseiGaku12KessanNashi")) + _
                                    NullReplace.NDec(bumonGokeiZandakaDataRow("HasseiGaku13KessanNashi"))

                    Case 3
                        kingaku = NullReplace.NDec(bumonGokeiZandakaDataRow("Zandaka13"))

                    Case 4
                        kingaku = NullReplace.NDec(bumonGokeiZandakaDataRow("Zandaka13KessanNashi"))
                End Select
            End If
        End If
        Return kingaku
    End Function
    ''' <summary>
    ''' 最終版の金額を取得する(枝番)
    ''' </summary>
    ''' <param name="tsuki">計算月数</param>
    ''' <param name="outputMeisaiFlg">出力明細フラグ</param>
    ''' <param name="bumonGokeiZandakaDataRow">中間Data</param>
    ''' <returns>最終金額</returns>
    ''' <remarks></remarks>
    Private Function SaisyuGetKingakuedaban(ByVal tsukiCount As Integer, _
                                      ByVal tsuki As Integer, _
                                      ByVal outputMeisaiFlg As Integer, _
                                      ByVal bumonGokeiZandakaDataRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow) As Decimal


        ' This mirrors SaisyuGetKingaku but reads the allocation columns: HaifuHasseiGaku for
        ' flags 1 and 2, HaifuRuikeiGaku for flags 3 and 4. The month-12 and month-13 handling is
        ' the same. Example: report month 13, column 12 and flag 1 give HaifuHasseiGaku12 +
        ' HaifuHasseiGaku13. Other flags return 0.
        Dim kingaku As Decimal
        If tsukiCount <> 12 AndAlso tsukiCount <> 13 Then

            Select Case outputMeisaiFlg
                Case 1
                    kingaku = NullReplace.NDec(bumonGokeiZandakaDataRow("HaifuHasseiGaku" + tsukiCount.ToString))

                Case 2
                    kingaku = NullReplace.NDec(bumonGokeiZandakaDataRow("HaifuHasseiGaku" + tsukiCount.ToString + "KessanNashi"))

                Case 3
                    kingaku = NullReplace.NDec(bumonGokeiZandakaDataRow("HaifuRuikeiGaku" + tsukiCount.ToString))

                Case 4
                    kingaku = NullReplace.NDec(bumonGokeiZandakaDataRow("HaifuRuikeiGaku" + tsukiCount.ToString + "KessanNashi"))
            End Select
        Else

            ' In report month 12 the requested column is read as is, just as in SaisyuGetKingaku.
            If tsuki = 12 Then
                Select Case outputMeisaiFlg
                    Case 1
                        kingaku = NullReplace.NDec(bumonGokeiZandakaDataRow("HaifuHasseiGaku" + tsukiCount.ToString))

                    Case 2
                        kingaku = NullReplace.NDec(bumonGokeiZandakaDataRow("HaifuHasseiGaku" + tsukiCount.ToString + "KessanNashi"))

                    Case 3
                        kingaku = NullReplace.NDec(bumonGokeiZandakaDataRow("HaifuRuikeiGaku" + tsukiCount.ToString))

                    Case 4
                        kingaku = NullReplace.NDec(bumonGokeiZandakaDataRow("HaifuRuikeiGaku" + tsukiCount.ToString + "KessanNashi"))
                End Select
            Else
                ' For report month 13, column 12 combines the allocation occurrences of months 12
                ' and 13, or takes the cumulative allocation at 13 for flags 3 and 4.
                Select Case outputMeisaiFlg
                    Case 1
                        kingaku = NullReplace.NDec(bumonGokeiZandakaDataRow("HaifuHasseiGaku12")) + _
                                    NullReplace.NDec(bumonGokeiZandakaDataRow("HaifuHasseiGaku13"))

                    Case 2
                        kingaku = NullReplace.NDec(bumonGokeiZandakaDataRow("HaifuHasseiGaku12KessanNashi")) + _
                                    NullReplace.NDec(bumonGokeiZandakaDataRow("HaifuHasseiGaku13KessanNashi"))

                    Case 3
                        kingaku = NullReplace.NDec(bumonGokeiZandakaDataRow("HaifuRuikeiGaku13"))

                    Case 4
                        kingaku = NullReplace.NDec(bumonGokeiZandakaDataRow("HaifuRuikeiGaku13KessanNashi"))
                End Select
            End If
        End If
        Return kingaku
    End Function

    ''' <summary>
    ''' 売上高を取得する
    ''' </summary>
    ''' <param name="gokeID">集計科目ID</param>
    ''' <param name="bumonNaibuID">対象部門内部</param>
    ''' <param name="bumonGokeiZandakaData">貸借残高データ</param>
    ''' <returns>売上高を取得する</returns>
    ''' <remarks></remarks>
    Private Function GetKingakuUriage(ByVal tsuki As Integer, _
                                      ByVal gokeID As Integer, _
                                      ByVal bumonNaibuID As Integer, _
                                      ByVal bumonGokeiZandakaData As CZaiBumonGokeiZandakaData) As Decimal

        ' The result is the sales total's balance for one department, taken from the report
        ' month's Zandaka column. Example: month 13 reads Zandaka13. A zero result makes the
        ' caller set Koseihi to 0 instead of dividing.
        Dim retKingaku As Decimal = 0

        If IsNothing(gokeID) Then

            Return 0

        End If

        Dim selectStr As String

        ' KamokuKbn 1 is the same value BumonRengetsuOutputMeisai uses when it looks up a single
        ' GyoKbn "2" line. The denominator is therefore read from a total row, not an account row.
        selectStr = String.Format("BumonNaibuID = {0} And KamokuKbn = 1 And GokeiNaibuID = {1}", bumonNaibuID, gokeID)

        Dim bumonGokeiZandakaDataRows As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow()

        bumonGokeiZandakaDataRows = DirectCast(bumonGokeiZandakaData.C_ZaiBumonGokeiZandaka.Select(selectStr), CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow())

        ' Only the first matching row is read. With no match, retKingaku keeps its initial 0.
        If 0 < bumonGokeiZandakaDataRows.Length Then

            retKingaku = NullReplace.NDec(bumonGokeiZandakaDataRows(0).Item(String.Format("Zandaka{0}", tsuki)))

        End If

        Return retKingaku
    End Function
    ''' <summary>
    ''' 売上高を取得する
    ''' </summary>
    ''' <param name="gokeID">集計科目ID</param>
    ''' <param name="bumonNaibuID">対象部門内部</param>
    ''' <param name="bumonGokeiKamokuYosanData">予算データ</param>
    ''' <returns>売上高を取得する</returns>
    ''' <remarks></remarks>
    Private Function GetKingakuUriageYosan(ByVal tsuki As Integer, _
                                     ByVal gokeID As Integer, _
                                     ByVal bumonNaibuID As Integer, _
                                     ByVal bumonGokeiKamokuYosanData As CZaiBumonGokeiKamokuYosanData) As Decimal

        ' This is the budget counterpart of GetKingakuUriage, filtering on the same department,
        ' KamokuKbn 1 and total ID.
        Dim retKingaku As Decimal = 0

        If IsNothing(gokeID) Then

            Return 0

        End If

        Dim selectStr As String

        selectStr = String.Format("BumonNaibuID = {0} And KamokuKbn = 1 And GokeiNaibuID = {1}", bumonNaibuID, gokeID)

        Dim bumonGokeiKamokuYosanDataRows As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow()

        bumonGokeiKamokuYosanDataRows = DirectCast(bumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosan.Select(selectStr), CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow())


        ' Months other than 13 read YosanGaku for that month, and month 13 reads NenYosanGaku.
        ' Example: report month 6 reads YosanGaku6 of the first matching row. With no row the
        ' result is 0.
        If 0 < bumonGokeiKamokuYosanDataRows.Length AndAlso 13 <> tsuki Then

            retKingaku = NullReplace.NDec(bumonGokeiKamokuYosanDataRows(0).Item(String.Format("YosanGaku{0}", tsuki)))

        ElseIf 0 < bumonGokeiKamokuYosanDataRows.Length AndAlso 13 = tsuki Then

            retKingaku = bumonGokeiKamokuYosanDataRows(0).NenYosanGaku

        End If

        Return retKingaku
    End Function
    ''' <summary>
    ''' 合計科目予算の予算額を取得する処理を行う
    ''' </summary>
    ''' <param name="bumonGokeiKamokuYosanDataRow">取得した値を格納する行</param>
    ''' <param name="outputMeisaiFlg">出力明細フラグ</param>
    ''' <returns>取得した予算額</returns>
    ''' <remarks></remarks>
    Private Function GokeiYosanData(ByVal tsukisuu As Integer,
                                      ByVal outputMeisaiFlg As Integer,
                                      ByVal chohyoOrderExRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow(), _
                                      ByVal bumonGokeiKamokuYosanDataRow As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow()) _
                                      As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow()
        '出力対象かどうか
        Dim isOutput As Boolean
        ' This is the budget counterpart of GokeiZandakaData. Results go into a new local dataset,
        ' so shared budget rows are never modified. The return is empty, one sign-adjusted copy,
        ' or one merged row.
        Dim bumonGokeiZandakaData As New CZaiBumonGokeiKamokuYosanData
        Dim bumonGokeiZandakaDataRows As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow()
        isOutput = True
        Dim zeroFlag As Boolean = False
        Dim bumonGokeiZandakaRow As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow
        ' A single row is output if any YosanGaku from month 1 to tsukisuu is non-zero;
        ' GetKingakuYosan reads month 13 as month 12. outputMeisaiFlg plays no part in this test.
        If bumonGokeiKamokuYosanDataRow.Length = 1 Then


            '合計科目の出力判定
            isOutput = False

            For i As Integer = 1 To tsukisuu

                '0チェック
                If Not GetKingakuYosan(i, "YosanGaku", bumonGokeiKamokuYosanDataRow(0)) = 0 Then
                    isOutput = True
                    Exit For
                End If
            Next
            If isOutput Then
                bumonGokeiZandakaRow = bumonGokeiZandakaData.C_ZaiBumonGokeiKamokuYosan.NewC_ZaiBumonGokeiKamokuYosanRow
                bumonGokeiZandakaRow = CreateBumonGokeiKamokuYosanData(bumonGokeiZandakaRow, bumonGokeiKamokuYosanDataRow(0))

                ' For an account line with KamokuTotalSeifuKbn "M", only YosanGaku1 to YosanGaku12
                ' are negated. NenYosanGaku, which RuikeiKingaku uses in report month 13, keeps
                ' the source row's sign here. Example: YosanGaku4 = 300 becomes −300.
                If chohyoOrderExRow(0).GyoKbn.Equals("0") Then
                    If chohyoOrderExRow(0).KamokuTotalSeifuKbn.Equals("M") Then
                        bumonGokeiZandakaRow.YosanGaku1 = bumonGokeiZandakaRow.YosanGaku1 * -1

                        bumonGokeiZandakaRow.YosanGaku2 = bumonGokeiZandakaRow.YosanGaku2 * -1

                        bumonGokeiZandakaRow.YosanGaku3 = bumonGokeiZandakaRow.YosanGaku3 * -1

                        bumonGokeiZandakaRow.YosanGaku4 = bumonGokeiZandakaRow.YosanGaku4 * -1

                        bumonGokeiZandakaRow.YosanGaku5 = bumonGokeiZandakaRow.YosanGaku5 * -1

                        bumonGokeiZandakaRow.YosanGaku6 = bumonGokeiZandakaRow.YosanGaku6 * -1

                        bumonGokeiZandakaRow.YosanGaku7 = bumonGokeiZandakaRow.YosanGaku7 * -1

                        bumonGokeiZandakaRow.YosanGaku8 = bumonGokeiZandakaRow.YosanGaku8 * -1

                        bumonGokeiZandakaRow.YosanGaku9 = bumonGokeiZandakaRow.YosanGaku9 * -1

                        bumonGokeiZandakaRow.YosanGaku10 = bumonGokeiZandakaRow.YosanGaku10 * -1

                        bumonGokeiZandakaRow.YosanGaku11 = bumonGokeiZandakaRow.YosanGaku11 * -1

                        bumonGokeiZandakaRow.YosanGaku12 = bumonGokeiZandakaRow.YosanGaku12 * -1

                    End If
                End If

                ' The possibly negated copy is added, and zeroFlag is set, exactly as in the
                ' balance version.
                bumonGokeiZandakaData.C_ZaiBumonGokeiKamokuYosan.AddC_ZaiBumonGokeiKamokuYosanRow(bumonGokeiZandakaRow)
                zeroFlag = True
            End If
        ElseIf bumonGokeiKamokuYosanDataRow.Length > 1 Then
            ' Several rows are merged into one work row exactly as in GokeiZandakaData. The
            ' smallest GokeiCodeChar selects the matching order row, inputs with that ID supply
            ' the N-prefixed columns, and each non-zero input is copied and added by
            ' JoinBumonGokeiKamokuYosanData.
            Dim bumonGokeiZandakaWork As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow
            bumonGokeiZandakaWork = bumonGokeiZandakaData.C_ZaiBumonGokeiKamokuYosan.NewC_ZaiBumonGokeiKamokuYosanRow
            Dim minGokeiCode As String = String.Empty
            Dim minIndex As Integer
            Dim matchIndex As Integer
            ' The empty-string test makes the first row the initial minimum. Any later row with a
            ' smaller GokeiCodeChar replaces it.
            For i As Integer = 0 To bumonGokeiKamokuYosanDataRow.Length - 1
                If String.Empty.Equals(minGokeiCode) OrElse
                    bumonGokeiKamokuYosanDataRow(i).GokeiCodeChar < minGokeiCode Then
                    minGokeiCode = bumonGokeiKamokuYosanDataRow(i).GokeiCodeChar
                    minIndex = i
                End If
            Next
            ' The last order row whose InyoKamokuNaibuID matches the minimum row's GokeiNaibuID is
            ' kept. The index stays 0 when none matches.
            For i As Integer = 0 To chohyoOrderExRow.Length - 1
                If bumonGokeiKamokuYosanDataRow(minIndex).GokeiNaibuID = chohyoOrderExRow(i).InyoKamokuNaibuID Then
                    matchIndex = i
                End If
            Next

            ' The N-prefixed columns come from the inputs that share the matched ID. The budget
            ' version copies NHyojiName, where the balance version copies NGokeiHyojiName.
            For i As Integer = 0 To bumonGokeiKamokuYosanDataRow.Length - 1
                If bumonGokeiKamokuYosanDataRow(i).GokeiNaibuID = chohyoOrderExRow(matchIndex).InyoKamokuNaibuID Then
                    bumonGokeiZandakaWork.NBumonNaibuID = bumonGokeiKamokuYosanDataRow(i).NBumonNaibuID

                    bumonGokeiZandakaWork.NBumonCode = bumonGokeiKamokuYosanDataRow(i).NBumonCode

                    bumonGokeiZandakaWork.NKamokuKbn = bumonGokeiKamokuYosanDataRow(i).NKamokuKbn

                    bumonGokeiZandakaWork.NGokeiNaibuID = bumonGokeiKamokuYosanDataRow(i).NGokeiNaibuID

                    bumonGokeiZandakaWork.NGokeiCode = bumonGokeiKamokuYosanDataRow(i).NGokeiCode

                    bumonGokeiZandakaWork.NHyojiName = bumonGokeiKamokuYosanDataRow(i).NHyojiName

                    bumonGokeiZandakaWork.NHyoKbn = bumonGokeiKamokuYosanDataRow(i).NHyoKbn

                    bumonGokeiZandakaWork.NLevelKbn = bumonGokeiKamokuYosanDataRow(i).NLevelKbn

                    bumonGokeiZandakaWork.NSeifuKbn = bumonGokeiKamokuYosanDataRow(i).NSeifuKbn

                    bumonGokeiZandakaWork.NShukeisakiNaibuID = bumonGokeiKamokuYosanDataRow(i).NShukeisakiNaibuID

                End If
                ' The zero test here also uses only YosanGaku for months 1 to tsukisuu, with 13
                ' read as 12.
                isOutput = False
                For j As Integer = 1 To tsukisuu

                    '0チェック
                    If Not GetKingakuYosan(j, "YosanGaku", bumonGokeiKamokuYosanDataRow(i)) = 0 Then
                        isOutput = True
                        Exit For
                    End If
                Next
                ' Each qualifying input is copied before the join, so its source row stays
                ' untouched.
                If isOutput Then
                    bumonGokeiZandakaRow = bumonGokeiZandakaData.C_ZaiBumonGokeiKamokuYosan.NewC_ZaiBumonGokeiKamokuYosanRow
                    bumonGokeiZandakaRow = CreateBumonGokeiKamokuYosanData(bumonGokeiZandakaRow, bumonGokeiKamokuYosanDataRow(i))
                    bumonGokeiZandakaWork = JoinBumonGokeiKamokuYosanData(bumonGokeiZandakaWork, bumonGokeiZandakaRow, chohyoOrderExRow)
                    zeroFlag = True
                End If
            Next
            ' The work row is added only when at least one input contributed. Otherwise the caller
            ' receives an empty array and builds no detail row.
            If zeroFlag Then
                bumonGokeiZandakaData.C_ZaiBumonGokeiKamokuYosan.AddC_ZaiBumonGokeiKamokuYosanRow(bumonGokeiZandakaWork)
            End If
        End If
        ' The result holds zero or one row in every path.
        bumonGokeiZandakaDataRows = DirectCast(bumonGokeiZandakaData.C_ZaiBumonGokeiKamokuYosan.Select(), CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow())

        Return bumonGokeiZandakaDataRows
    End Function

    ''' <summary>
    ''' 金額を取得する処理を行う
    ''' </summary>
    ''' <param name="tsukiCount">計算対象月数</param>
    ''' <param name="itemName">取得する列名</param>
    ''' <param name="bumonGokeiKamokuYosanDataRow">取得したデータ</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetKingakuYosan(ByVal tsukiCount As Integer, _
                                 ByVal itemName As String, _
                                 ByVal bumonGokeiKamokuYosanDataRow As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow) As Decimal
        ' Month 13 maps to 12. Example: (13, "YosanGaku") reads YosanGaku12, and all other months
        ' read their own column.
        If tsukiCount = 13 Then
            tsukiCount = 12
        End If
        Dim kingaku As Decimal = _
                NullReplace.NDec(bumonGokeiKamokuYosanDataRow(itemName + tsukiCount.ToString))

        Return kingaku
    End Function

    ''' <summary>
    ''' 合計科目予算行に追加を行う
    ''' </summary>
    ''' <param name="sakiRow">追加先行</param>
    ''' <param name="motoRow">追加する行</param>
    ''' <returns>追加後の行</returns>
    ''' <remarks></remarks>
    Private Function CreateBumonGokeiKamokuYosanData(ByVal sakiRow As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow,
                                    ByVal motoRow As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow) _
                                    As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow
        ' All column values are copied into the detached sakiRow, leaving the source budget row
        ' unchanged.
        sakiRow.ItemArray = motoRow.ItemArray
        Return sakiRow
    End Function

    ''' <summary>
    ''' 合計科目予算行に追加を行う(合算)
    ''' </summary>
    ''' <param name="sakiRow">追加先行</param>
    ''' <param name="motoRow">追加する行</param>
    ''' <returns>追加後の行</returns>
    ''' <remarks></remarks>
    Private Function JoinBumonGokeiKamokuYosanData(ByVal sakiRow As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow,
                                    ByVal motoRow As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow,
                                    ByVal chohyoOrderExRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow()) _
                                    As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow
        ' sign is −1 when the first order row with GyoKbn "0" and an InyoKamokuNaibuID equal to
        ' motoRow's GokeiNaibuID has KamokuTotalSeifuKbn "M", and 1 otherwise. Only YosanGaku1 to
        ' YosanGaku12 accumulate. Example: 500 + (200 × −1) = 300. NenYosanGaku is not summed
        ' here.
        Dim sign As Decimal = 1
        For i As Integer = 0 To chohyoOrderExRow.Length - 1
            If chohyoOrderExRow(i).GyoKbn.Equals("0") Then
                If motoRow.GokeiNaibuID = chohyoOrderExRow(i).InyoKamokuNaibuID Then
                    If chohyoOrderExRow(i).GyoKbn.Equals("0") Then
                        If chohyoOrderExRow(i).KamokuTotalSeifuKbn.Equals("M") Then
                            sign = -1
                            Exit For
                        End If
                    Else
                        If chohyoOrderExRow(i).GokeiSeifuKbn.Equals("M") Then
                            sign = -1
                            Exit For
                        End If
                    End If
                End If
            End If
        Next


        sakiRow.YosanGaku1 = sakiRow.YosanGaku1 + (motoRow.YosanGaku1 * sign)

        sakiRow.YosanGaku2 = sakiRow.YosanGaku2 + (motoRow.YosanGaku2 * sign)

        sakiRow.YosanGaku3 = sakiRow.YosanGaku3 + (motoRow.YosanGaku3 * sign)

        sakiRow.YosanGaku4 = sakiRow.YosanGaku4 + (motoRow.YosanGaku4 * sign)

        sakiRow.YosanGaku5 = sakiRow.YosanGaku5 + (motoRow.YosanGaku5 * sign)

        sakiRow.YosanGaku6 = sakiRow.YosanGaku6 + (motoRow.YosanGaku6 * sign)

        sakiRow.YosanGaku7 = sakiRow.YosanGaku7 + (motoRow.YosanGaku7 * sign)

        sakiRow.YosanGaku8 = sakiRow.YosanGaku8 + (motoRow.YosanGaku8 * sign)

        sakiRow.YosanGaku9 = sakiRow.YosanGaku9 + (motoRow.YosanGaku9 * sign)

        sakiRow.YosanGaku10 = sakiRow.YosanGaku10 + (motoRow.YosanGaku10 * sign)

        sakiRow.YosanGaku11 = sakiRow.YosanGaku11 + (motoRow.YosanGaku11 * sign)

        sakiRow.YosanGaku12 = sakiRow.YosanGaku12 + (motoRow.YosanGaku12 * sign)

        Return sakiRow
    End Function

    ''' <summary>
    ''' 最終版の金額を取得する
    ''' </summary>
    ''' <param name="tsuki">計算月数</param>
    ''' <param name="outputMeisaiFlg">出力明細フラグ</param>
    ''' <param name="bumonGokeiKamokuYosanDataRow">中間Data</param>
    ''' <returns>最終金額</returns>
    ''' <remarks></remarks>
    Private Function SaisyuGetKingakuYosan(ByVal tsukiCount As Integer, _
                                      ByVal tsuki As Integer, _
                                      ByVal outputMeisaiFlg As Integer, _
                                      ByVal bumonGokeiKamokuYosanDataRow As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow) _
                                      As Decimal
        ' kingaku starts at 0, and flags other than 5 to 8 leave it there.
        Dim kingaku As Decimal

        Select Case outputMeisaiFlg
            ' Flags 5 and 6 show each month's own budget. Flags 7 and 8 show the running sum from
            ' month 1. Example: YosanGaku1 to YosanGaku3 of 100, 200 and 300 give 300 for column 3
            ' under flag 5 and 600 under flag 7.
            Case 5, 6
                kingaku = NullReplace.NDec(bumonGokeiKamokuYosanDataRow("YosanGaku" + tsukiCount.ToString))
            Case 7, 8
                ' The loop reads YosanGaku1 up to YosanGaku at tsukiCount. Example: tsukiCount 4
                ' sums four columns.
                For i As Integer = 1 To tsukiCount
                    kingaku = kingaku + NullReplace.NDec(bumonGokeiKamokuYosanDataRow("YosanGaku" + i.ToString))
                Next
        End Select
        Return kingaku
    End Function
    ''' <summary>
    ''' 帳票出力順データを取得する。
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト情報</param>
    ''' <param name="bumonRengetsuInputData">入力データ</param>
    ''' <returns>帳票出力順データ</returns>
    ''' <remarks></remarks>
    Private Function GetChohyoOrderData(ByVal userContext As UserContextData, ByVal bumonRengetsuInputData As ZaiBumonRengetsuInputData) As VZaiChohyoOrderExData
        ' The result table starts empty and gathers rows from up to two queries. Choosing both
        ' statements yields lines for HyoKbn 3, 4 and 5 in one table, and choosing neither returns
        ' an empty table.
        Dim chohyoOrderEx As New VZaiChohyoOrderExData
        Dim chohyoOrderDac As New Zai.Fw2.DataAccess.ZaiFw2VChohyoOrderExDac
        ' For SonnekiKeisan 1 the order view is queried with True as its fourth argument. The
        ' SeizoGenka query below passes False.
        If 1 = bumonRengetsuInputData.SonnekiKeisan Then
            '損益計算書
            Dim zaiChohyoOrderEx As VZaiChohyoOrderExData = chohyoOrderDac.SelectInfoFw2VChohyoOrderExYosanIchiran(userContext.JimushoID, _
                                                                                                                 userContext.Komonsaki.NaibuID, _
                                                                                                                              HanyouFlg, _
                                                                                                                                   True, _
                                                                                                                                   Nothing, _
                                                                                                                                   Nothing, _
                                                                                                                                   0)
            Dim chohyoOrderExRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow()
            ' Rows with GyoKbn 0 and KamokuShiyoKbn 0, and rows with GyoKbn 2 and GokeiShiyoKbn 0,
            ' are removed from the fetched table first. The Select that follows can then no longer
            ' return them.
            chohyoOrderExRow = zaiChohyoOrderEx.V_ZaiChohyoOrderEx.Select(" (GyoKbn = 0 And KamokuShiyoKbn = 0) OR (GyoKbn = 2 And GokeiShiyoKbn = 0) ")

            For i As Integer = 0 To chohyoOrderExRow.Length - 1
                zaiChohyoOrderEx.V_ZaiChohyoOrderEx.RemoveV_ZaiChohyoOrderExRow(chohyoOrderExRow(i))
            Next

            '全てのレコードをコピー
            Dim chohyoOrderSonekiExRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow()
            ' Rows with HyoKbn 3 or 4 are selected in GyoRenban, KamokuCodeChar and GokeiCodeChar
            ' order. BumonRengetsuOutputMeisai later selects from the combined table again with
            ' the same sort and filter.
            chohyoOrderSonekiExRow = zaiChohyoOrderEx.V_ZaiChohyoOrderEx.Select("(HyoKbn = 3 OR HyoKbn = 4)", _
                                                                          "GyoRenban ASC, KamokuCodeChar ASC, GokeiCodeChar ASC")

            For i As Integer = 0 To chohyoOrderSonekiExRow.Length - 1
                ' ImportRow copies each row, values included, into the result table. The fetched
                ' dataset is then no longer needed.
                chohyoOrderEx.V_ZaiChohyoOrderEx.ImportRow(chohyoOrderSonekiExRow(i))
            Next
        End If
        ' The SeizoGenka part removes the same rows, keeps HyoKbn 5 and appends to the same result
        ' table. It runs independently of the SonnekiKeisan part.
        If 1 = bumonRengetsuInputData.SeizoGenka Then
            '製造原価報告書
            Dim zaiChohyoOrderEx As VZaiChohyoOrderExData = chohyoOrderDac.SelectInfoFw2VChohyoOrderExYosanIchiran(userContext.JimushoID, _
                                                                                                                  userContext.Komonsaki.NaibuID, _
                                                                                                                              HanyouFlg, _
                                                                                                                                  False, _
                                                                                                                                   Nothing, _
                                                                                                                                   Nothing, _
                                                                                                                                   0)


            Dim chohyoOrderExRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow()
            chohyoOrderExRow = zaiChohyoOrderEx.V_ZaiChohyoOrderEx.Select(" (GyoKbn = 0 And KamokuShiyoKbn = 0) OR (GyoKbn = 2 And GokeiShiyoKbn = 0) ")

            For i As Integer = 0 To chohyoOrderExRow.Length - 1
                zaiChohyoOrderEx.V_ZaiChohyoOrderEx.RemoveV_ZaiChohyoOrderExRow(chohyoOrderExRow(i))
            Next

            '全てのレコードをコピー
            Dim chohyoOrderSeizoExRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow()
            ' Only HyoKbn 5 rows are kept here. BumonRengetsuOutputMeisai uses the same filter for
            ' its TitleKbn 2 pass.
            chohyoOrderSeizoExRow = zaiChohyoOrderEx.V_ZaiChohyoOrderEx.Select("HyoKbn = 5", _
                                                                         "GyoRenban ASC, KamokuCodeChar ASC, GokeiCodeChar ASC")

            For i As Integer = 0 To chohyoOrderSeizoExRow.Length - 1
                chohyoOrderEx.V_ZaiChohyoOrderEx.ImportRow(chohyoOrderSeizoExRow(i))
            Next
        End If

        chohyoOrderDac = Nothing
        Return chohyoOrderEx
    End Function

    ''' <summary>
    ''' ヘッダー出力明細の部門名及び人数・面積データの取得処理を行う
    ''' </summary>
    ''' <param name="bumonRengetsuInputData">部門日並月報入力データ</param>
    ''' <param name="tsukiInfoRow">月数情報データの配列</param>
    ''' <param name="bumonNinzuMensekiInfo">部門人数面積データ</param>
    ''' <param name="bumonInfoData">部門情報データ</param>
    ''' <param name="oJpnEraTokiFr">期間(自)和暦</param>
    ''' <param name="oJpnEraTokiTo">期間(至)和暦</param>
    ''' <param name="oJpnEraOutput">出力月和暦</param>
    ''' <param name="tsukisu">月数</param>
    ''' <param name="bumonCount">部門数</param>
    ''' <param name="zaiOutputStyle">帳票出力属性Data</param>
    ''' <returns>ヘッダー出力名データ</returns>
    ''' <remarks></remarks>
    Private Function BumonRengetsuOutputHeader(ByVal bumonRengetsuInputData As ZaiBumonRengetsuInputData, ByVal tsukiInfoRow As DataRow(), _
                                ByVal bumonNinzuMensekiInfo As ZaiBumonNinzuMensekiData, ByVal bumonInfoData As CmmZaiKomonsakiBumonInfoData, _
                                ByVal oJpnEraTokiFr As JapaneseEra, ByVal oJpnEraTokiTo As JapaneseEra, _
                                ByVal oJpnEraOutput As JapaneseEra, ByVal tsukisu As Integer, ByVal bumonCount As Integer, _
                                ByVal zaiOutputStyle As ZaiOutputStyleData) _
                                As CZaiBumonRengetsuOutputHeaderData
        ' The header dataset returned holds zero, one or two rows, one for each statement chosen
        ' in the input.
        Dim dateUtility As New DateUtil
        Dim tsukiInfo As CZaiTsukisuData.C_ZaiTsukisuRow() = _
                        DirectCast(tsukiInfoRow, CZaiTsukisuData.C_ZaiTsukisuRow())
        ' jinin is switched between the two selections for each header kind. The TitleKbn 1 header
        ' nevertheless reads jininHaifun and jininUriage directly.
        Dim jinin As ZaiBumonNinzuMensekiData.M_ZaiBumonNinzuMensekiRow()
        Dim jininHaifun As ZaiBumonNinzuMensekiData.M_ZaiBumonNinzuMensekiRow() = _
            DirectCast(bumonNinzuMensekiInfo.M_ZaiBumonNinzuMenseki.Select( _
                        " SetteiKbn = 1 And BumonNaibuID = " & _
                        bumonInfoData.M_CmmZaiKomonsakiBumonInfo(bumonCount).BumonNaibuID.ToString), ZaiBumonNinzuMensekiData.M_ZaiBumonNinzuMensekiRow())
        ' The SetteiKbn 1 and SetteiKbn 2 selections are both filtered on the internal ID of
        ' department row bumonCount.
        Dim jininUriage As ZaiBumonNinzuMensekiData.M_ZaiBumonNinzuMensekiRow() = _
            DirectCast(bumonNinzuMensekiInfo.M_ZaiBumonNinzuMenseki.Select( _
                        " SetteiKbn = 2 And BumonNaibuID = " & _
                        bumonInfoData.M_CmmZaiKomonsakiBumonInfo(bumonCount).BumonNaibuID.ToString), ZaiBumonNinzuMensekiData.M_ZaiBumonNinzuMensekiRow())

        Dim headerData As New CZaiBumonRengetsuOutputHeaderData
        Dim cZaiBumonRengetsuOutputHeaderRow As CZaiBumonRengetsuOutputHeaderData.C_ZaiBumonRengetsuOutputHeaderRow
        Dim hyoIndex As Integer

        ' At most two header rows are made: index 0 when SonnekiKeisan is 1 and index 1 when
        ' SeizoGenka is 1. A run with only SeizoGenka therefore yields one row with TitleKbn 2.
        ' BumonRengetsuOutputMeisai finds its header by TitleKbn, not by position.
        For hyoIndex = 0 To 1
            If hyoIndex = 0 Then
                jinin = jininHaifun
            Else
                jinin = jininUriage
            End If
            ' And binds tighter than OrElse, so the test reads (index 0 and SonnekiKeisan 1) or
            ' (index 1 and SeizoGenka 1).
            If hyoIndex = 0 And bumonRengetsuInputData.SonnekiKeisan = 1 OrElse _
                hyoIndex = 1 And bumonRengetsuInputData.SeizoGenka = 1 Then
                ' The department code and name come from row bumonCount of the department data,
                ' matching bumonNaibuIDObj(bumonCount) used for the details. The fiscal-year dates
                ' are split into era, year, month and day fields.
                cZaiBumonRengetsuOutputHeaderRow = headerData.C_ZaiBumonRengetsuOutputHeader.NewC_ZaiBumonRengetsuOutputHeaderRow
                cZaiBumonRengetsuOutputHeaderRow.Tsukisu = tsukisu
                cZaiBumonRengetsuOutputHeaderRow.BumonCode = bumonInfoData.M_CmmZaiKomonsakiBumonInfo(bumonCount).BumonCode
                cZaiBumonRengetsuOutputHeaderRow.BumonName = bumonInfoData.M_CmmZaiKomonsakiBumonInfo(bumonCount).BumonName
                cZaiBumonRengetsuOutputHeaderRow.FromJigyoNendoGGG = oJpnEraTokiFr.Era
                cZaiBumonRengetsuOutputHeaderRow.FromJigyoNendoYY = oJpnEraTokiFr.Year
                cZaiBumonRengetsuOutputHeaderRow.FromJigyoNendoMM = oJpnEraTokiFr.Month
                cZaiBumonRengetsuOutputHeaderRow.FromJigyoNendoDD = oJpnEraTokiFr.Day
                cZaiBumonRengetsuOutputHeaderRow.ToJigyoNendoGGG = oJpnEraTokiTo.Era
                cZaiBumonRengetsuOutputHeaderRow.ToJigyoNendoYY = oJpnEraTokiTo.Year
                cZaiBumonRengetsuOutputHeaderRow.ToJigyoNendoMM = oJpnEraTokiTo.Month
                cZaiBumonRengetsuOutputHeaderRow.ToJigyoNendoDD = oJpnEraTokiTo.Day
                ' The output month comes from the KikanTo of the report month's own period,
                ' converted in CreateReportData. It is split into era, year and month.
                cZaiBumonRengetsuOutputHeaderRow.TeishutsuGengo = oJpnEraOutput.Era
                cZaiBumonRengetsuOutputHeaderRow.TeishutsuNen = oJpnEraOutput.Year
                cZaiBumonRengetsuOutputHeaderRow.TeishutsuTsuki = oJpnEraOutput.Month


                '実績か予算か判定する
                If bumonRengetsuInputData.HyojiKingaku = 1 Then

                    '実績の場合
                    cZaiBumonRengetsuOutputHeaderRow.Jisseki = "実績"

                ElseIf bumonRengetsuInputData.HyojiKingaku = 2 Then

                    '予算の場合
                    cZaiBumonRengetsuOutputHeaderRow.Jisseki = "予算"

                End If
                '発生額か累積額か判定する
                If bumonRengetsuInputData.ShutsuKingaku = 1 Then

                    '発生額の場合
                    cZaiBumonRengetsuOutputHeaderRow.HaifuGakuKbn = "発生"

                ElseIf bumonRengetsuInputData.ShutsuKingaku = 2 Then

                    '累積額の場合
                    cZaiBumonRengetsuOutputHeaderRow.HaifuGakuKbn = "累積"

                End If

                ' Each month row up to the report month fills the column of its Tsukisu. Era and
                ' year come from its KikanTo, and the month from its Tsuki. Example: report month
                ' 3 fills Era1 to Era3, Nen1 to Nen3 and Tsuki1 to Tsuki3, and columns 4 to 12
                ' stay Null.
                For i As Integer = 0 To tsukiInfoRow.Length - 1

                    If tsukisu >= tsukiInfo(i).Tsukisu Then
                        ' The era conversion runs only for rows that pass the month test.
                        Dim jpnEraKikanTo As JapaneseEra = dateUtility.ToJapaneseEra(tsukiInfo(i).KikanTo)

                        ' Only Tsukisu 1 to 12 have columns, so a month-13 row sets nothing here.
                        Select Case tsukiInfo(i).Tsukisu
                            Case 1
                                cZaiBumonRengetsuOutputHeaderRow.Era1 = jpnEraKikanTo.Era
                                cZaiBumonRengetsuOutputHeaderRow.Nen1 = jpnEraKikanTo.Year
                                cZaiBumonRengetsuOutputHeaderRow.Tsuki1 = tsukiInfo(i).Tsuki
                            Case 2
                                cZaiBumonRengetsuOutputHeaderRow.Era2 = jpnEraKikanTo.Era
                                cZaiBumonRengetsuOutputHeaderRow.Nen2 = jpnEraKikanTo.Year
                                cZaiBumonRengetsuOutputHeaderRow.Tsuki2 = tsukiInfo(i).Tsuki
                            Case 3
                                cZaiBumonRengetsuOutputHeaderRow.Era3 = jpnEraKikanTo.Era
                                cZaiBumonRengetsuOutputHeaderRow.Nen3 = jpnEraKikanTo.Year
                                cZaiBumonRengetsuOutputHeaderRow.Tsuki3 = tsukiInfo(i).Tsuki
                            Case 4
                                cZaiBumonRengetsuOutputHeaderRow.Era4 = jpnEraKikanTo.Era
                                cZaiBumonRengetsuOutputHeaderRow.Nen4 = jpnEraKikanTo.Year
                                cZaiBumonRengetsuOutputHeaderRow.Tsuki4 = tsukiInfo(i).Tsuki
                            Case 5
                                cZaiBumonRengetsuOutputHeaderRow.Era5 = jpnEraKikanTo.Era
                                cZaiBumonRengetsuOutputHeaderRow.Nen5 = jpnEraKikanTo.Year
                                cZaiBumonRengetsuOutputHeaderRow.Tsuki5 = tsukiInfo(i).Tsuki
                            Case 6
                                cZaiBumonRengetsuOutputHeaderRow.Era6 = jpnEraKikanTo.Era
                                cZaiBumonRengetsuOutputHeaderRow.Nen6 = jpnEraKikanTo.Year
                                cZaiBumonRengetsuOutputHeaderRow.Tsuki6 = tsukiInfo(i).Tsuki
                            Case 7
                                cZaiBumonRengetsuOutputHeaderRow.Era7 = jpnEraKikanTo.Era
                                cZaiBumonRengetsuOutputHeaderRow.Nen7 = jpnEraKikanTo.Year
                                cZaiBumonRengetsuOutputHeaderRow.Tsuki7 = tsukiInfo(i).Tsuki
                            Case 8
                                cZaiBumonRengetsuOutputHeaderRow.Era8 = jpnEraKikanTo.Era
                                cZaiBumonRengetsuOutputHeaderRow.Nen8 = jpnEraKikanTo.Year
                                cZaiBumonRengetsuOutputHeaderRow.Tsuki8 = tsukiInfo(i).Tsuki
                            Case 9
                                cZaiBumonRengetsuOutputHeaderRow.Era9 = jpnEraKikanTo.Era
                                cZaiBumonRengetsuOutputHeaderRow.Nen9 = jpnEraKikanTo.Year
                                cZaiBumonRengetsuOutputHeaderRow.Tsuki9 = tsukiInfo(i).Tsuki
                            Case 10
                                cZaiBumonRengetsuOutputHeaderRow.Era10 = jpnEraKikanTo.Era
                                cZaiBumonRengetsuOutputHeaderRow.Nen10 = jpnEraKikanTo.Year
                                cZaiBumonRengetsuOutputHeaderRow.Tsuki10 = tsukiInfo(i).Tsuki
                            Case 11
                                cZaiBumonRengetsuOutputHeaderRow.Era11 = jpnEraKikanTo.Era
                                cZaiBumonRengetsuOutputHeaderRow.Nen11 = jpnEraKikanTo.Year
                                cZaiBumonRengetsuOutputHeaderRow.Tsuki11 = tsukiInfo(i).Tsuki
                            Case 12
                                cZaiBumonRengetsuOutputHeaderRow.Era12 = jpnEraKikanTo.Era
                                cZaiBumonRengetsuOutputHeaderRow.Nen12 = jpnEraKikanTo.Year
                                cZaiBumonRengetsuOutputHeaderRow.Tsuki12 = tsukiInfo(i).Tsuki

                        End Select

                    End If
                Next
                '1月
                If cZaiBumonRengetsuOutputHeaderRow.IsNen1Null Then

                    ' A month with no filled column, which means a month after the report month,
                    ' also gets Null headcount. This matches the Null amounts that detail rows get
                    ' for that month.
                    cZaiBumonRengetsuOutputHeaderRow.SetNinzuTsuki1Null()
                Else
                    ' The TitleKbn 1 header (index 0) shows the SetteiKbn 1 count plus the
                    ' SetteiKbn 2 count, while the TitleKbn 2 header shows only the SetteiKbn 2
                    ' count through jinin. Example: 4 and 6 people give 10 and 6. GetBumonNinzu
                    ' returns 0 for a missing row.
                    If hyoIndex = 0 Then
                        ' 配賦だけの処理
                        cZaiBumonRengetsuOutputHeaderRow.NinzuTsuki1 = GetBumonNinzu(jininHaifun, 1) + GetBumonNinzu(jininUriage, 1)
                    Else
                        '売上だけの処理
                        cZaiBumonRengetsuOutputHeaderRow.NinzuTsuki1 = GetBumonNinzu(jinin, 1)
                    End If
                End If

                '2月
                If cZaiBumonRengetsuOutputHeaderRow.IsNen2Null Then

                    cZaiBumonRengetsuOutputHeaderRow.SetNinzuTsuki2Null()
                Else
                    If hyoIndex = 0 Then
                        ' 配賦だけの処理
                        cZaiBumonRengetsuOutputHeaderRow.NinzuTsuki2 = GetBumonNinzu(jininHaifun, 2) + GetBumonNinzu(jininUriage, 2)
                    Else
                        '売上だけの処理
                        cZaiBumonRengetsuOutputHeaderRow.NinzuTsuki2 = GetBumonNinzu(jinin, 2)
                    End If
                End If

                '3月
                If cZaiBumonRengetsuOutputHeaderRow.IsNen3Null Then

                    cZaiBumonRengetsuOutputHeaderRow.SetNinzuTsuki3Null()
                Else
                    If hyoIndex = 0 Then
                        ' 配賦だけの処理
                        cZaiBumonRengetsuOutputHeaderRow.NinzuTsuki3 = GetBumonNinzu(jininHaifun, 3) + GetBumonNinzu(jininUriage, 3)
                    Else
                        '売上だけの処理
                        cZaiBumonRengetsuOutputHeaderRow.NinzuTsuki3 = GetBumonNinzu(jinin, 3)
                    End If
                End If

                '4月
                If cZaiBumonRengetsuOutputHeaderRow.IsNen4Null Then

                    cZaiBumonRengetsuOutputHeaderRow.SetNinzuTsuki4Null()
                Else
                    If hyoIndex = 0 Then
                        ' 配賦だけの処理
                        cZaiBumonRengetsuOutputHeaderRow.NinzuTsuki4 = GetBumonNinzu(jininHaifun, 4) + GetBumonNinzu(jininUriage, 4)
                    Else
                        '売上だけの処理
                        cZaiBumonRengetsuOutputHeaderRow.NinzuTsuki4 = GetBumonNinzu(jinin, 4)
                    End If
                End If

                '5月
                If cZaiBumonRengetsuOutputHeaderRow.IsNen5Null Then

                    cZaiBumonRengetsuOutputHeaderRow.SetNinzuTsuki5Null()
                Else
                    If hyoIndex = 0 Then
                        ' 配賦だけの処理
                        cZaiBumonRengetsuOutputHeaderRow.NinzuTsuki5 = GetBumonNinzu(jininHaifun, 5) + GetBumonNinzu(jininUriage, 5)
                    Else
                        '売上だけの処理
                        cZaiBumonRengetsuOutputHeaderRow.NinzuTsuki5 = GetBumonNinzu(jinin, 5)
                    End If
                End If

                '6月
                If cZaiBumonRengetsuOutputHeaderRow.IsNen6Null Then

                    cZaiBumonRengetsuOutputHeaderRow.SetNinzuTsuki6Null()
                Else
                    If hyoIndex = 0 Then
                        ' 配賦だけの処理
                        cZaiBumonRengetsuOutputHeaderRow.NinzuTsuki6 = GetBumonNinzu(jininHaifun, 6) + GetBumonNinzu(jininUriage, 6)
                    Else
                        '売上だけの処理
                        cZaiBumonRengetsuOutputHeaderRow.NinzuTsuki6 = GetBumonNinzu(jinin, 6)
                    End If
                End If

                '7月
                If cZaiBumonRengetsuOutputHeaderRow.IsNen7Null Then

                    cZaiBumonRengetsuOutputHeaderRow.SetNinzuTsuki7Null()
                Else
                    If hyoIndex = 0 Then
                        ' 配賦だけの処理
                        cZaiBumonRengetsuOutputHeaderRow.NinzuTsuki7 = GetBumonNinzu(jininHaifun, 7) + GetBumonNinzu(jininUriage, 7)
                    Else
                        '売上だけの処理
                        cZaiBumonRengetsuOutputHeaderRow.NinzuTsuki7 = GetBumonNinzu(jinin, 7)
                    End If
                End If

                '8月
                If cZaiBumonRengetsuOutputHeaderRow.IsNen8Null Then

                    cZaiBumonRengetsuOutputHeaderRow.SetNinzuTsuki8Null()
                Else
                    If hyoIndex = 0 Then
                        ' 配賦だけの処理
                        cZaiBumonRengetsuOutputHeaderRow.NinzuTsuki8 = GetBumonNinzu(jininHaifun, 8) + GetBumonNinzu(jininUriage, 8)
                    Else
                        '売上だけの処理
                        cZaiBumonRengetsuOutputHeaderRow.NinzuTsuki8 = GetBumonNinzu(jinin, 8)
                    End If
                End If

                '9月
                If cZaiBumonRengetsuOutputHeaderRow.IsNen9Null Then

                    cZaiBumonRengetsuOutputHeaderRow.SetNinzuTsuki9Null()
                Else
                    If hyoIndex = 0 Then
                        ' 配賦だけの処理
                        cZaiBumonRengetsuOutputHeaderRow.NinzuTsuki9 = GetBumonNinzu(jininHaifun, 9) + GetBumonNinzu(jininUriage, 9)
                    Else
                        '売上だけの処理
                        cZaiBumonRengetsuOutputHeaderRow.NinzuTsuki9 = GetBumonNinzu(jinin, 9)
                    End If
                End If

                '10月
                If cZaiBumonRengetsuOutputHeaderRow.IsNen10Null Then

                    cZaiBumonRengetsuOutputHeaderRow.SetNinzuTsuki10Null()
                Else
                    If hyoIndex = 0 Then
                        ' 配賦だけの処理
                        cZaiBumonRengetsuOutputHeaderRow.NinzuTsuki10 = GetBumonNinzu(jininHaifun, 10) + GetBumonNinzu(jininUriage, 10)
                    Else
                        '売上だけの処理
                        cZaiBumonRengetsuOutputHeaderRow.NinzuTsuki10 = GetBumonNinzu(jinin, 10)
                    End If
                End If

                '11月
                If cZaiBumonRengetsuOutputHeaderRow.IsNen11Null Then

                    cZaiBumonRengetsuOutputHeaderRow.SetNinzuTsuki11Null()
                Else
                    If hyoIndex = 0 Then
                        ' 配賦だけの処理
                        cZaiBumonRengetsuOutputHeaderRow.NinzuTsuki11 = GetBumonNinzu(jininHaifun, 11) + GetBumonNinzu(jininUriage, 11)
                    Else
                        '売上だけの処理
                        cZaiBumonRengetsuOutputHeaderRow.NinzuTsuki11 = GetBumonNinzu(jinin, 11)
                    End If
                End If

                '12月
                If cZaiBumonRengetsuOutputHeaderRow.IsNen12Null Then

                    cZaiBumonRengetsuOutputHeaderRow.SetNinzuTsuki12Null()
                Else
                    ' In report month 13, column 12 shows the month-13 headcount. This matches
                    ' SaisyuGetKingaku, where column 12 then holds the month-12 and month-13
                    ' figures together. In other months column 12 shows month 12.
                    If 13 = tsukisu Then
                        If hyoIndex = 0 Then
                            ' 配賦だけの処理
                            cZaiBumonRengetsuOutputHeaderRow.NinzuTsuki12 = GetBumonNinzu(jininHaifun, 13) + GetBumonNinzu(jininUriage, 13)
                        Else
                            '売上だけの処理
                            cZaiBumonRengetsuOutputHeaderRow.NinzuTsuki12 = GetBumonNinzu(jinin, 13)
                        End If
                    Else
                        If hyoIndex = 0 Then
                            ' 配賦だけの処理
                            cZaiBumonRengetsuOutputHeaderRow.NinzuTsuki12 = GetBumonNinzu(jininHaifun, 12) + GetBumonNinzu(jininUriage, 12)
                        Else
                            '売上だけの処理
                            cZaiBumonRengetsuOutputHeaderRow.NinzuTsuki12 = GetBumonNinzu(jinin, 12)
                        End If
                    End If
                End If

                ' TitleKbn 1 gets the fixed title "損益計算書". TitleKbn 2 gets a title taken from the
                ' output style.
                If hyoIndex = 0 Then
                    cZaiBumonRengetsuOutputHeaderRow.TitleKbn = 1
                    cZaiBumonRengetsuOutputHeaderRow.ShoTitle = "損益計算書"
                Else
                    cZaiBumonRengetsuOutputHeaderRow.TitleKbn = 2
                    ' The title is read from the first output-style row and trimmed. The style
                    ' table must therefore hold at least one row whenever SeizoGenka is 1.
                    cZaiBumonRengetsuOutputHeaderRow.ShoTitle = zaiOutputStyle.M_ZaiOutputStyle(0).ShosaiSeizogenkaHyodai.Trim
                End If


                ' The row is added only after every column has been set.
                headerData.C_ZaiBumonRengetsuOutputHeader.AddC_ZaiBumonRengetsuOutputHeaderRow(cZaiBumonRengetsuOutputHeaderRow)


            End If
        Next

        Return headerData

    End Function

    ''' <summary>
    ''' 部門日並月報明細データを取得する
    ''' </summary>
    ''' <param name="bumonRengetsuInputData">部門日並月報入力データ(実績 or 予算選択/発生額累積額の有無/百万円単位表示の有無)</param>
    ''' <param name="bumonGokeiZandakaData">部門別勘定科目計残高一覧データ</param>
    ''' <param name="chohyoOrderExData">帳票出力順データ拡張</param>
    ''' <param name="bumonNaibuID">部門内部ID</param>
    ''' <param name="tsukisuu">月数</param>
    ''' <param name="outputMeisaiFlg">出力明細フラグ</param>
    ''' <param name="koseihiNaibuID">構成比基準項目内部ID</param>
    ''' <param name="hairetsuKensuu">配列件数</param>
    ''' <param name="bumonRengetsuOutputHeaderDs">ヘッダー出力</param>
    ''' <returns>部門日並月報明細DataSet</returns>
    ''' <remarks></remarks>
    Private Function BumonRengetsuOutputMeisai(ByVal bumonRengetsuInputData As ZaiBumonRengetsuInputData, _
                                                 ByVal bumonGokeiZandakaData As CZaiBumonGokeiZandakaData, _
                                                 ByVal bumonGokeiKamokuYosanData As CZaiBumonGokeiKamokuYosanData, _
                                                 ByVal chohyoOrderExData As VZaiChohyoOrderExData, _
                                                 ByVal bumonNaibuID As Integer(), _
                                                 ByVal bumonCount As Integer, _
                                                 ByVal tsukisuu As Integer, _
                                                 ByVal outputMeisaiFlg As Integer, _
                                                 ByVal koseihiNaibuID As Integer, _
                                                 ByVal hairetsuKensuu As Integer, _
                                                 ByVal bumonRengetsuOutputHeaderDs As CZaiBumonRengetsuOutputHeaderData(), _
                                                 ByVal edabanID As Integer() _
                                                 ) _
                                                        As CZaiBumonRengetsuOutputMeisaiData
        Dim bumonGokeiKamokuYosanRows As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow()
        Dim bumonGokeiZandakaDataRows As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow()
        Dim cZaiBumonRengetsuOutputMeisaiRow As CZaiBumonRengetsuOutputMeisaiData.C_ZaiBumonRengetsuOutputMeisaiRow
        Dim meisaiData As New CZaiBumonRengetsuOutputMeisaiData
        Dim chohyoOrderExRows As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow()
        Dim zeiJikoOutputMeisaiFlgIndex As Integer
        Dim kamokuKubun As Integer
        ' dupliZaiBmGokei says whether the current line group has source rows to build from.
        ' zaiBmGokeiZandakaCount says whether more than one non-zero source row fed a multi-line
        ' group; this switches the account code to "****" when CodeOutputKbn is "0".
        Dim dupliZaiBmGokei As Boolean = False
        Dim zaiBmGokeiZandakaCount As Boolean = False
        Dim whereString As String
        Dim chohyoOrderExlist As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow()
        Dim headerRow As CZaiBumonRengetsuOutputHeaderData.C_ZaiBumonRengetsuOutputHeaderRow
        ' Pass 0 builds TitleKbn 1 details from HyoKbn 3 and 4 lines when SonnekiKeisan is 1. Pass
        ' 1 builds TitleKbn 2 details from HyoKbn 5 lines when SeizoGenka is 1. Both passes write
        ' into the same meisaiData, pass 0 first.
        For ii As Integer = 0 To 1
            zeiJikoOutputMeisaiFlgIndex = 0
            ' And binds tighter than Or, so this reads (ii = 0 And SonnekiKeisan = 1) Or (ii = 1
            ' And SeizoGenka = 1). It is the same test BumonRengetsuOutputHeader uses to decide
            ' which headers to create.
            If (ii = 0 And bumonRengetsuInputData.SonnekiKeisan = 1 Or _
               ii = 1 And bumonRengetsuInputData.SeizoGenka = 1) Then
                If ii = 0 Then
                    ' headerRow becomes this slot's header row with TitleKbn 1. Its Tsukisu and
                    ' BumonCode are copied into every detail row, and its Null month columns
                    ' decide which amounts are Null.
                    For j As Integer = 0 To bumonRengetsuOutputHeaderDs(hairetsuKensuu).C_ZaiBumonRengetsuOutputHeader.Rows.Count - 1
                        headerRow = bumonRengetsuOutputHeaderDs(hairetsuKensuu).C_ZaiBumonRengetsuOutputHeader(j)
                        If headerRow.TitleKbn = 1 Then
                            Exit For
                        End If
                    Next
                Else
                    For j As Integer = 0 To bumonRengetsuOutputHeaderDs(hairetsuKensuu).C_ZaiBumonRengetsuOutputHeader.Rows.Count - 1
                        headerRow = bumonRengetsuOutputHeaderDs(hairetsuKensuu).C_ZaiBumonRengetsuOutputHeader(j)
                        If headerRow.TitleKbn = 2 Then
                            Exit For
                        End If
                    Next
                End If
                '帳票出力順に検索
                If ii = 0 Then
                    ' zeiJikoOutputMeisaiFlgIndex becomes the TitleKbn of the detail rows, which
                    ' ties each detail row to the header of the same kind.
                    whereString = "(HyoKbn = 3 OR HyoKbn = 4)"
                    zeiJikoOutputMeisaiFlgIndex = 1

                Else
                    whereString = "(HyoKbn = 5)"
                    zeiJikoOutputMeisaiFlgIndex = 2

                End If
                '実績か予算か判定する
                If bumonRengetsuInputData.HyojiKingaku = 1 Then

                    '実績の場合
                    dupliZaiBmGokei = False
                    zaiBmGokeiZandakaCount = False
                    cZaiBumonRengetsuOutputMeisaiRow = meisaiData.C_ZaiBumonRengetsuOutputMeisai.NewC_ZaiBumonRengetsuOutputMeisaiRow

                    ' Lines are taken in GyoRenban order, so all lines that share a GyoRenban sit
                    ' next to each other. The index skip at the end of the multi-line case depends
                    ' on that order.
                    chohyoOrderExRows = chohyoOrderExData.V_ZaiChohyoOrderEx.Select(whereString, "GyoRenban ASC, KamokuCodeChar ASC, GokeiCodeChar ASC")
                    For i As Integer = 0 To chohyoOrderExRows.Length - 1

                        '全科目
                        chohyoOrderExlist = chohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format("{0} AND GyoRenban = {1}", whereString, chohyoOrderExRows(i).GyoRenban), "GyoRenban ASC, KamokuCodeChar ASC, GokeiCodeChar ASC")

                        ' chohyoOrderExlist holds every line of this pass with the current
                        ' GyoRenban. One entry is an ordinary line, and several entries are merged
                        ' into one detail row.
                        dupliZaiBmGokei = False

                        If chohyoOrderExlist.Length = 1 Then

                            ' A single account line (GyoKbn "0") is searched with KamokuKbn 0, and
                            ' a single total line (GyoKbn "2") with KamokuKbn 1. The balance rows
                            ' are also filtered on this department's internal ID and sorted by
                            ' GokeiCodeChar.
                            If chohyoOrderExlist(0).GyoKbn.Equals("0") Then

                                kamokuKubun = 0

                            ElseIf chohyoOrderExlist(0).GyoKbn.Equals("2") Then

                                kamokuKubun = 1

                            End If
                            ' 部門・集計科目ID・科目区分で検索
                            bumonGokeiZandakaDataRows = DirectCast(bumonGokeiZandakaData.C_ZaiBumonGokeiZandaka.Select(String.Format("GokeiNaibuID = {0} AND BumonNaibuID = {1} AND KamokuKbn = {2}", chohyoOrderExlist(0).InyoKamokuNaibuID, bumonNaibuID(bumonCount), kamokuKubun), "GokeiCodeChar ASC"), CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow())

                            ' Length converts to True when non-zero, so any matching row marks the
                            ' group. The zero test happens later, in GokeiZandakaData.
                            If bumonGokeiZandakaDataRows.Length Then
                                '0チェック
                                dupliZaiBmGokei = True

                                zaiBmGokeiZandakaCount = False

                            End If

                        ElseIf 1 < chohyoOrderExlist.Length Then

                            ' For several lines, the filter ORs their IDs and then limits it to
                            ' the department and KamokuKbn 0. Example: IDs 11 and 12 for
                            ' department 7 give "(GokeiNaibuID = 11 OR GokeiNaibuID = 12)  AND
                            ' BumonNaibuID = 7 AND KamokuKbn = 0".
                            Dim sql As New StringBuilder
                            sql.Append("(")
                            For j As Integer = 0 To chohyoOrderExlist.Length - 1
                                sql.AppendFormat("GokeiNaibuID = {0}", chohyoOrderExlist(j).InyoKamokuNaibuID)
                                If j = chohyoOrderExlist.Length - 1 Then
                                    sql.Append(") ")
                                Else
                                    sql.Append(" OR ")
                                End If
                            Next
                            sql.AppendFormat(" AND BumonNaibuID = {0} AND KamokuKbn = 0", bumonNaibuID(bumonCount))

                            bumonGokeiZandakaDataRows = DirectCast(bumonGokeiZandakaData.C_ZaiBumonGokeiZandaka.Select(sql.ToString, "GokeiCodeChar ASC"), CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow())

                            ' GetZandakaData keeps only source rows that are non-zero in some
                            ' month for the chosen flag.
                            If 0 < bumonGokeiZandakaDataRows.Length Then

                                bumonGokeiZandakaDataRows = GetZandakaData(tsukisuu, outputMeisaiFlg, bumonGokeiZandakaDataRows)

                            End If

                            ' If more than one source row remains, zaiBmGokeiZandakaCount is set,
                            ' which affects the account code shown. A single remaining row keeps
                            ' the real code.
                            If 0 < bumonGokeiZandakaDataRows.Length Then

                                dupliZaiBmGokei = True

                                If 1 < bumonGokeiZandakaDataRows.Length Then
                                    zaiBmGokeiZandakaCount = True
                                Else
                                    zaiBmGokeiZandakaCount = False
                                End If

                            End If

                            ' The rest of the group is skipped so that its other lines are not
                            ' built again. Example: a three-line group found at i = 4 sets i to 6,
                            ' and Next moves on to 7.
                            i = i + (chohyoOrderExlist.Length - 1)

                        Else
                            dupliZaiBmGokei = False
                        End If

                        ' GokeiZandakaData reduces the group to at most one row: a sign-adjusted
                        ' copy for a single source row, or a merged row for several.
                        If dupliZaiBmGokei Then
                            '中間Data
                            bumonGokeiZandakaDataRows = GokeiZandakaData(tsukisuu, outputMeisaiFlg, _
                                                                          chohyoOrderExlist, bumonGokeiZandakaDataRows)
                            ' An empty result, where all figures are zero, yields no detail row
                            ' for this line.
                            If bumonGokeiZandakaDataRows.Length Then

                                'indexをずらないため
                                Dim chohyoOrderExIndex = 0
                                cZaiBumonRengetsuOutputMeisaiRow = meisaiData.C_ZaiBumonRengetsuOutputMeisai.NewC_ZaiBumonRengetsuOutputMeisaiRow

                                ' chohyoOrderExIndex picks the order row whose ID equals the
                                ' result row's GokeiNaibuID. With no match it stays 0, the
                                ' group's first row. The name, brackets, code, SeifuKbn and
                                ' KasenKbn all come from that row.
                                For z As Integer = 0 To chohyoOrderExlist.Length - 1

                                    If bumonGokeiZandakaDataRows(0).GokeiNaibuID = chohyoOrderExlist(z).InyoKamokuNaibuID Then
                                        chohyoOrderExIndex = z
                                        Exit For
                                    End If

                                Next

                                ' Tsukisu and BumonCode are copied from this slot's header row.
                                ' Edaban 0 marks the main line.
                                cZaiBumonRengetsuOutputMeisaiRow.Tsukisu = headerRow.Tsukisu

                                cZaiBumonRengetsuOutputMeisaiRow.BumonCode = headerRow.BumonCode

                                ' TitleKbn is 1 in pass 0 and 2 in pass 1.
                                cZaiBumonRengetsuOutputMeisaiRow.TitleKbn = zeiJikoOutputMeisaiFlgIndex

                                ' 行連番
                                cZaiBumonRengetsuOutputMeisaiRow.GyoRenban = chohyoOrderExlist(chohyoOrderExIndex).GyoRenban

                                ' 枝番
                                cZaiBumonRengetsuOutputMeisaiRow.Edaban = 0

                                ' 行区分
                                cZaiBumonRengetsuOutputMeisaiRow.GyoKbn = chohyoOrderExlist(chohyoOrderExIndex).GyoKbn

                                ' 表示名_括弧区分
                                If chohyoOrderExlist(chohyoOrderExIndex).NameKakkoKbn.Equals("0") Then
                                    ' NameKakkoKbn "0" to "3" give either no brackets or one of
                                    ' three bracket pairs around the name. Other values leave
                                    ' Kakko1 and Kakko2 unset.
                                    cZaiBumonRengetsuOutputMeisaiRow.Kakko1 = ""
                                    cZaiBumonRengetsuOutputMeisaiRow.Kakko2 = ""
                                ElseIf chohyoOrderExlist(chohyoOrderExIndex).NameKakkoKbn.Equals("1") Then
                                    cZaiBumonRengetsuOutputMeisaiRow.Kakko1 = "【"
                                    cZaiBumonRengetsuOutputMeisaiRow.Kakko2 = "】"
                                ElseIf chohyoOrderExlist(chohyoOrderExIndex).NameKakkoKbn.Equals("2") Then
                                    cZaiBumonRengetsuOutputMeisaiRow.Kakko1 = "〔"
                                    cZaiBumonRengetsuOutputMeisaiRow.Kakko2 = "〕"
                                ElseIf chohyoOrderExlist(chohyoOrderExIndex).NameKakkoKbn.Equals("3") Then
                                    cZaiBumonRengetsuOutputMeisaiRow.Kakko1 = "（"
                                    cZaiBumonRengetsuOutputMeisaiRow.Kakko2 = "）"
                                End If

                                '表示名称区分
                                If chohyoOrderExlist(chohyoOrderExIndex).NameKbn.Equals("0") Then
                                    '科目表示名
                                    '集計科目表示名
                                    If chohyoOrderExlist(chohyoOrderExIndex).GyoKbn.Equals("0") Then
                                        '行区分：0(科目)の場合は科目集計項目テーブルの科目表示名に置き換える
                                        cZaiBumonRengetsuOutputMeisaiRow.KamokuName = _
                                        Replace(Replace(chohyoOrderExlist(chohyoOrderExIndex).KamokuHyojiName, " ", ""), "　", "")

                                    Else
                                        '行区分：2(集計科目)の場合は集計科目項目テーブルの 集計表示名に置き換える
                                        cZaiBumonRengetsuOutputMeisaiRow.KamokuName = _
                                        Replace(Replace(chohyoOrderExlist(chohyoOrderExIndex).GokeiHyojiName, " ", ""), "　", "")

                                    End If

                                ElseIf chohyoOrderExlist(chohyoOrderExIndex).NameKbn.Equals("1") Then
                                    '指定表示名_標準

                                    cZaiBumonRengetsuOutputMeisaiRow.KamokuName = _
                                    Replace(Replace(chohyoOrderExlist(chohyoOrderExIndex).ShiteiHyojiNameH, " ", ""), "　", "")

                                End If

                                '科目コード
                                If chohyoOrderExlist(chohyoOrderExIndex).GyoKbn.Equals("0") Then
                                    ' For an account line the code is shown as is, unless several
                                    ' source rows were merged. In that case CodeOutputKbn "0"
                                    ' replaces the code with "****", and any other CodeOutputKbn
                                    ' keeps it.
                                    If Not zaiBmGokeiZandakaCount Then
                                        cZaiBumonRengetsuOutputMeisaiRow.KamokuCode = _
                                        chohyoOrderExlist(chohyoOrderExIndex).KamokuCode.ToString

                                    ElseIf chohyoOrderExlist(chohyoOrderExIndex).CodeOutputKbn.Equals("0") Then
                                        cZaiBumonRengetsuOutputMeisaiRow.KamokuCode = _
                                        "****"
                                    Else
                                        cZaiBumonRengetsuOutputMeisaiRow.KamokuCode = _
                                        chohyoOrderExlist(chohyoOrderExIndex).KamokuCode.ToString
                                    End If

                                Else
                                    ' Total lines get a Null account code.
                                    cZaiBumonRengetsuOutputMeisaiRow.SetKamokuCodeNull()

                                End If


                                '1月
                                If headerRow.IsTsuki1Null Then
                                    cZaiBumonRengetsuOutputMeisaiRow.SetKingaku1Null()
                                Else
                                    ' Each month column is Null when the header's month is Null.
                                    ' Otherwise SaisyuGetKingaku reads the merged row for that
                                    ' column, using the report month and the flag.
                                    cZaiBumonRengetsuOutputMeisaiRow.Kingaku1 = SaisyuGetKingaku(1, tsukisuu, outputMeisaiFlg, bumonGokeiZandakaDataRows(0))
                                End If
                                '2月
                                If headerRow.IsTsuki2Null Then
                                    cZaiBumonRengetsuOutputMeisaiRow.SetKingaku2Null()
                                Else
                                    cZaiBumonRengetsuOutputMeisaiRow.Kingaku2 = SaisyuGetKingaku(2, tsukisuu, outputMeisaiFlg, bumonGokeiZandakaDataRows(0))
                                End If
                                '3月
                                If headerRow.IsTsuki3Null Then
                                    cZaiBumonRengetsuOutputMeisaiRow.SetKingaku3Null()
                                Else
                                    cZaiBumonRengetsuOutputMeisaiRow.Kingaku3 = SaisyuGetKingaku(3, tsukisuu, outputMeisaiFlg, bumonGokeiZandakaDataRows(0))
                                End If

                                '4月
                                If headerRow.IsTsuki4Null Then
                                    cZaiBumonRengetsuOutputMeisaiRow.SetKingaku4Null()
                                Else
                                    cZaiBumonRengetsuOutputMeisaiRow.Kingaku4 = SaisyuGetKingaku(4, tsukisuu, outputMeisaiFlg, bumonGokeiZandakaDataRows(0))
                                End If
                                '5月
                                If headerRow.IsTsuki5Null Then
                                    cZaiBumonRengetsuOutputMeisaiRow.SetKingaku5Null()
                                Else
                                    cZaiBumonRengetsuOutputMeisaiRow.Kingaku5 = SaisyuGetKingaku(5, tsukisuu, outputMeisaiFlg, bumonGokeiZandakaDataRows(0))
                                End If
                                '6月
                                If headerRow.IsTsuki6Null Then
                                    cZaiBumonRengetsuOutputMeisaiRow.SetKingaku6Null()
                                Else
                                    cZaiBumonRengetsuOutputMeisaiRow.Kingaku6 = SaisyuGetKingaku(6, tsukisuu, outputMeisaiFlg, bumonGokeiZandakaDataRows(0))
                                End If
                                '7月
                                If headerRow.IsTsuki7Null Then
                                    cZaiBumonRengetsuOutputMeisaiRow.SetKingaku7Null()
                                Else
                                    cZaiBumonRengetsuOutputMeisaiRow.Kingaku7 = SaisyuGetKingaku(7, tsukisuu, outputMeisaiFlg, bumonGokeiZandakaDataRows(0))
                                End If
                                '8月
                                If headerRow.IsTsuki8Null Then
                                    cZaiBumonRengetsuOutputMeisaiRow.SetKingaku8Null()
                                Else
                                    cZaiBumonRengetsuOutputMeisaiRow.Kingaku8 = SaisyuGetKingaku(8, tsukisuu, outputMeisaiFlg, bumonGokeiZandakaDataRows(0))
                                End If
                                '9月
                                If headerRow.IsTsuki9Null Then
                                    cZaiBumonRengetsuOutputMeisaiRow.SetKingaku9Null()
                                Else
                                    cZaiBumonRengetsuOutputMeisaiRow.Kingaku9 = SaisyuGetKingaku(9, tsukisuu, outputMeisaiFlg, bumonGokeiZandakaDataRows(0))
                                End If
                                '10月
                                If headerRow.IsTsuki10Null Then
                                    cZaiBumonRengetsuOutputMeisaiRow.SetKingaku10Null()
                                Else
                                    cZaiBumonRengetsuOutputMeisaiRow.Kingaku10 = SaisyuGetKingaku(10, tsukisuu, outputMeisaiFlg, bumonGokeiZandakaDataRows(0))
                                End If
                                '11月
                                If headerRow.IsTsuki11Null Then
                                    cZaiBumonRengetsuOutputMeisaiRow.SetKingaku11Null()
                                Else
                                    cZaiBumonRengetsuOutputMeisaiRow.Kingaku11 = SaisyuGetKingaku(11, tsukisuu, outputMeisaiFlg, bumonGokeiZandakaDataRows(0))
                                End If
                                '12月
                                If headerRow.IsTsuki12Null Then
                                    cZaiBumonRengetsuOutputMeisaiRow.SetKingaku12Null()
                                Else
                                    ' In report month 13, column 12 holds the month-12 and
                                    ' month-13 figures together, as worked out in
                                    ' SaisyuGetKingaku.
                                    cZaiBumonRengetsuOutputMeisaiRow.Kingaku12 = SaisyuGetKingaku(12, tsukisuu, outputMeisaiFlg, bumonGokeiZandakaDataRows(0))
                                End If

                                '累計金額
                                cZaiBumonRengetsuOutputMeisaiRow.RuikeiKingaku = 0
                                ' RuikeiKingaku always uses the cumulative balance at the report
                                ' month: Zandaka for flags 1 and 3, and Zandaka…KessanNashi for
                                ' flags 2 and 4. Example: report month 5 with flag 1 reads
                                ' Zandaka5, and report month 13 reads Zandaka13.
                                Select Case outputMeisaiFlg
                                    Case 1, 3
                                        cZaiBumonRengetsuOutputMeisaiRow.RuikeiKingaku = SaisyuGetKingaku(tsukisuu, tsukisuu, 3, bumonGokeiZandakaDataRows(0))
                                    Case 2, 4
                                        cZaiBumonRengetsuOutputMeisaiRow.RuikeiKingaku = SaisyuGetKingaku(tsukisuu, tsukisuu, 4, bumonGokeiZandakaDataRows(0))
                                End Select

                                '符号区分で判定する
                                If chohyoOrderExlist(chohyoOrderExIndex).SeifuKbn.Equals("M") Then

                                    ' A line with SeifuKbn "M" has every non-Null month and its
                                    ' RuikeiKingaku negated. This flip is separate from the
                                    ' KamokuTotalSeifuKbn flip in GokeiZandakaData, and both apply
                                    ' when both fields are "M".
                                    If Not cZaiBumonRengetsuOutputMeisaiRow.IsKingaku1Null Then cZaiBumonRengetsuOutputMeisaiRow.Kingaku1 = cZaiBumonRengetsuOutputMeisaiRow.Kingaku1 * -1

                                    If Not cZaiBumonRengetsuOutputMeisaiRow.IsKingaku2Null Then cZaiBumonRengetsuOutputMeisaiRow.Kingaku2 = cZaiBumonRengetsuOutputMeisaiRow.Kingaku2 * -1

                                    If Not cZaiBumonRengetsuOutputMeisaiRow.IsKingaku3Null Then cZaiBumonRengetsuOutputMeisaiRow.Kingaku3 = cZaiBumonRengetsuOutputMeisaiRow.Kingaku3 * -1

                                    If Not cZaiBumonRengetsuOutputMeisaiRow.IsKingaku4Null Then cZaiBumonRengetsuOutputMeisaiRow.Kingaku4 = cZaiBumonRengetsuOutputMeisaiRow.Kingaku4 * -1

                                    If Not cZaiBumonRengetsuOutputMeisaiRow.IsKingaku5Null Then cZaiBumonRengetsuOutputMeisaiRow.Kingaku5 = cZaiBumonRengetsuOutputMeisaiRow.Kingaku5 * -1

                                    If Not cZaiBumonRengetsuOutputMeisaiRow.IsKingaku6Null Then cZaiBumonRengetsuOutputMeisaiRow.Kingaku6 = cZaiBumonRengetsuOutputMeisaiRow.Kingaku6 * -1

                                    If Not cZaiBumonRengetsuOutputMeisaiRow.IsKingaku7Null Then cZaiBumonRengetsuOutputMeisaiRow.Kingaku7 = cZaiBumonRengetsuOutputMeisaiRow.Kingaku7 * -1

                                    If Not cZaiBumonRengetsuOutputMeisaiRow.IsKingaku8Null Then cZaiBumonRengetsuOutputMeisaiRow.Kingaku8 = cZaiBumonRengetsuOutputMeisaiRow.Kingaku8 * -1

                                    If Not cZaiBumonRengetsuOutputMeisaiRow.IsKingaku9Null Then cZaiBumonRengetsuOutputMeisaiRow.Kingaku9 = cZaiBumonRengetsuOutputMeisaiRow.Kingaku9 * -1

                                    If Not cZaiBumonRengetsuOutputMeisaiRow.IsKingaku10Null Then cZaiBumonRengetsuOutputMeisaiRow.Kingaku10 = cZaiBumonRengetsuOutputMeisaiRow.Kingaku10 * -1

                                    If Not cZaiBumonRengetsuOutputMeisaiRow.IsKingaku11Null Then cZaiBumonRengetsuOutputMeisaiRow.Kingaku11 = cZaiBumonRengetsuOutputMeisaiRow.Kingaku11 * -1

                                    If Not cZaiBumonRengetsuOutputMeisaiRow.IsKingaku12Null Then cZaiBumonRengetsuOutputMeisaiRow.Kingaku12 = cZaiBumonRengetsuOutputMeisaiRow.Kingaku12 * -1

                                    ' RuikeiKingaku is always set above, so it is negated without
                                    ' a Null test.
                                    cZaiBumonRengetsuOutputMeisaiRow.RuikeiKingaku = cZaiBumonRengetsuOutputMeisaiRow.RuikeiKingaku * -1

                                End If


                                '構成比
                                If GetKingakuUriage(tsukisuu, koseihiNaibuID, bumonNaibuID(bumonCount), bumonGokeiZandakaData) Then
                                    ' Koseihi divides the signed RuikeiKingaku by the department's
                                    ' sales balance at the report month, multiplies by 100 and
                                    ' passes the result to Math.RoundDown with 2 digits. Example:
                                    ' 1 / 3 gives 33.33. The If converts the Decimal to Boolean,
                                    ' so a zero balance gives Koseihi 0.
                                    cZaiBumonRengetsuOutputMeisaiRow.Koseihi = cZaiBumonRengetsuOutputMeisaiRow.RuikeiKingaku / GetKingakuUriage(tsukisuu, koseihiNaibuID, bumonNaibuID(bumonCount), bumonGokeiZandakaData)
                                    cZaiBumonRengetsuOutputMeisaiRow.Koseihi = Math.RoundDown(cZaiBumonRengetsuOutputMeisaiRow.Koseihi * 100, 2)

                                Else
                                    ' Koseihi 0 is also what GetEdabanFlag treats as empty for a
                                    ' sub-row.
                                    cZaiBumonRengetsuOutputMeisaiRow.Koseihi = 0
                                End If


                                ' KasenKbn is stored as an Integer and copied into AmikakeKbn.
                                ' CreateReportData may later raise or clear KasenKbn, but it
                                ' leaves AmikakeKbn as set here.
                                cZaiBumonRengetsuOutputMeisaiRow.KasenKbn = CInt(chohyoOrderExlist(chohyoOrderExIndex).KasenKbn)

                                cZaiBumonRengetsuOutputMeisaiRow.AmikakeKbn = cZaiBumonRengetsuOutputMeisaiRow.KasenKbn


                                ' The main line is added before any sub-row, so a sub-row directly
                                ' follows its main line. The Edaban comparison in CreateReportData
                                ' relies on that order.
                                meisaiData.C_ZaiBumonRengetsuOutputMeisai.AddC_ZaiBumonRengetsuOutputMeisaiRow(cZaiBumonRengetsuOutputMeisaiRow)


                                Dim blnEdabanFlag As Boolean = False
                                ' A sub-row is considered only for a total line (GyoKbn "2") whose
                                ' merged row's GokeiNaibuID appears in edabanID.
                                If chohyoOrderExlist(chohyoOrderExIndex).GyoKbn.Equals("2") AndAlso 0 <= Array.IndexOf(Of Integer)(edabanID, bumonGokeiZandakaDataRows(0).GokeiNaibuID) Then

                                    blnEdabanFlag = True

                                End If

                                ' The sub-row repeats the main line's Tsukisu, BumonCode,
                                ' TitleKbn, GyoRenban and GyoKbn, with Edaban 1, Null brackets and
                                ' a Null code.
                                If blnEdabanFlag Then
                                    ' 配賦額
                                    cZaiBumonRengetsuOutputMeisaiRow = meisaiData.C_ZaiBumonRengetsuOutputMeisai.NewC_ZaiBumonRengetsuOutputMeisaiRow

                                    cZaiBumonRengetsuOutputMeisaiRow.Tsukisu = headerRow.Tsukisu

                                    cZaiBumonRengetsuOutputMeisaiRow.BumonCode = headerRow.BumonCode

                                    cZaiBumonRengetsuOutputMeisaiRow.TitleKbn = zeiJikoOutputMeisaiFlgIndex

                                    cZaiBumonRengetsuOutputMeisaiRow.GyoRenban = chohyoOrderExlist(chohyoOrderExIndex).GyoRenban

                                    ' Edaban 1 is what lets CreateReportData recognize this row as
                                    ' following a main line with Edaban 0.
                                    cZaiBumonRengetsuOutputMeisaiRow.Edaban = 1

                                    cZaiBumonRengetsuOutputMeisaiRow.GyoKbn = chohyoOrderExlist(chohyoOrderExIndex).GyoKbn

                                    cZaiBumonRengetsuOutputMeisaiRow.SetKakko1Null()
                                    cZaiBumonRengetsuOutputMeisaiRow.SetKakko2Null()

                                    ' HaifuGakuSettei 0 labels the row "(共通費配賦額)", and any other
                                    ' value labels it "(内共通費配賦額)". The same input chose the
                                    ' Boolean passed to the balance query.
                                    If bumonRengetsuInputData.HaifuGakuSettei = 0 Then
                                        cZaiBumonRengetsuOutputMeisaiRow.KamokuName = "(共通費配賦額)"
                                    Else
                                        cZaiBumonRengetsuOutputMeisaiRow.KamokuName = "(内共通費配賦額)"
                                    End If

                                    cZaiBumonRengetsuOutputMeisaiRow.SetKamokuCodeNull()

                                    '1月
                                    If headerRow.IsTsuki1Null Then
                                        cZaiBumonRengetsuOutputMeisaiRow.SetKingaku1Null()
                                    Else
                                        ' Sub-row months read the allocation columns through
                                        ' SaisyuGetKingakuedaban. They follow the same Null rule
                                        ' and the same month-12/13 handling as the main line.
                                        cZaiBumonRengetsuOutputMeisaiRow.Kingaku1 = SaisyuGetKingakuedaban(1, tsukisuu, outputMeisaiFlg, bumonGokeiZandakaDataRows(0))
                                    End If
                                    '2月
                                    If headerRow.IsTsuki2Null Then
                                        cZaiBumonRengetsuOutputMeisaiRow.SetKingaku2Null()
                                    Else
                                        cZaiBumonRengetsuOutputMeisaiRow.Kingaku2 = SaisyuGetKingakuedaban(2, tsukisuu, outputMeisaiFlg, bumonGokeiZandakaDataRows(0))
                                    End If
                                    '3月
                                    If headerRow.IsTsuki3Null Then
                                        cZaiBumonRengetsuOutputMeisaiRow.SetKingaku3Null()
                                    Else
                                        cZaiBumonRengetsuOutputMeisaiRow.Kingaku3 = SaisyuGetKingakuedaban(3, tsukisuu, outputMeisaiFlg, bumonGokeiZandakaDataRows(0))
                                    End If

                                    '4月
                                    If headerRow.IsTsuki4Null Then
                                        cZaiBumonRengetsuOutputMeisaiRow.SetKingaku4Null()
                                    Else
                                        cZaiBumonRengetsuOutputMeisaiRow.Kingaku4 = SaisyuGetKingakuedaban(4, tsukisuu, outputMeisaiFlg, bumonGokeiZandakaDataRows(0))
                                    End If

                                    '5月
                                    If headerRow.IsTsuki5Null Then
                                        cZaiBumonRengetsuOutputMeisaiRow.SetKingaku5Null()
                                    Else
                                        cZaiBumonRengetsuOutputMeisaiRow.Kingaku5 = SaisyuGetKingakuedaban(5, tsukisuu, outputMeisaiFlg, bumonGokeiZandakaDataRows(0))
                                    End If

                                    '6月
                                    If headerRow.IsTsuki6Null Then
                                        cZaiBumonRengetsuOutputMeisaiRow.SetKingaku6Null()
                                    Else
                                        cZaiBumonRengetsuOutputMeisaiRow.Kingaku6 = SaisyuGetKingakuedaban(6, tsukisuu, outputMeisaiFlg, bumonGokeiZandakaDataRows(0))
                                    End If
                                    '7月
                                    If headerRow.IsTsuki7Null Then
                                        cZaiBumonRengetsuOutputMeisaiRow.SetKingaku7Null()
                                    Else
                                        cZaiBumonRengetsuOutputMeisaiRow.Kingaku7 = SaisyuGetKingakuedaban(7, tsukisuu, outputMeisaiFlg, bumonGokeiZandakaDataRows(0))
                                    End If
                                    '8月
                                    If headerRow.IsTsuki8Null Then
                                        cZaiBumonRengetsuOutputMeisaiRow.SetKingaku8Null()
                                    Else
                                        cZaiBumonRengetsuOutputMeisaiRow.Kingaku8 = SaisyuGetKingakuedaban(8, tsukisuu, outputMeisaiFlg, bumonGokeiZandakaDataRows(0))
                                    End If
                                    '9月
                                    If headerRow.IsTsuki9Null Then
                                        cZaiBumonRengetsuOutputMeisaiRow.SetKingaku9Null()
                                    Else
                                        cZaiBumonRengetsuOutputMeisaiRow.Kingaku9 = SaisyuGetKingakuedaban(9, tsukisuu, outputMeisaiFlg, bumonGokeiZandakaDataRows(0))
                                    End If
                                    '10月
                                    If headerRow.IsTsuki10Null Then
                                        cZaiBumonRengetsuOutputMeisaiRow.SetKingaku10Null()
                                    Else
                                        cZaiBumonRengetsuOutputMeisaiRow.Kingaku10 = SaisyuGetKingakuedaban(10, tsukisuu, outputMeisaiFlg, bumonGokeiZandakaDataRows(0))
                                    End If
                                    '11月
                                    If headerRow.IsTsuki11Null Then
                                        cZaiBumonRengetsuOutputMeisaiRow.SetKingaku11Null()
                                    Else
                                        cZaiBumonRengetsuOutputMeisaiRow.Kingaku11 = SaisyuGetKingakuedaban(11, tsukisuu, outputMeisaiFlg, bumonGokeiZandakaDataRows(0))
                                    End If
                                    '12月
                                    If headerRow.IsTsuki12Null Then
                                        cZaiBumonRengetsuOutputMeisaiRow.SetKingaku12Null()
                                    Else
                                        cZaiBumonRengetsuOutputMeisaiRow.Kingaku12 = SaisyuGetKingakuedaban(12, tsukisuu, outputMeisaiFlg, bumonGokeiZandakaDataRows(0))
                                    End If
                                    '累計金額
                                    cZaiBumonRengetsuOutputMeisaiRow.RuikeiKingaku = 0
                                    ' RuikeiKingaku reads HaifuRuikeiGaku for flags 1 and 3, and
                                    ' HaifuRuikeiGaku…KessanNashi for flags 2 and 4, at the report
                                    ' month.
                                    Select Case outputMeisaiFlg
                                        Case 1, 3
                                            cZaiBumonRengetsuOutputMeisaiRow.RuikeiKingaku = SaisyuGetKingakuedaban(tsukisuu, tsukisuu, 3, bumonGokeiZandakaDataRows(0))
                                        Case 2, 4
                                            cZaiBumonRengetsuOutputMeisaiRow.RuikeiKingaku = SaisyuGetKingakuedaban(tsukisuu, tsukisuu, 4, bumonGokeiZandakaDataRows(0))
                                    End Select
                                    '符号区分で判定する
                                    If chohyoOrderExlist(chohyoOrderExIndex).SeifuKbn.Equals("M") Then

                                        ' The sub-row follows the main line's SeifuKbn, so both
                                        ' rows use the same sign convention.
                                        If Not cZaiBumonRengetsuOutputMeisaiRow.IsKingaku1Null Then cZaiBumonRengetsuOutputMeisaiRow.Kingaku1 = cZaiBumonRengetsuOutputMeisaiRow.Kingaku1 * -1

                                        If Not cZaiBumonRengetsuOutputMeisaiRow.IsKingaku2Null Then cZaiBumonRengetsuOutputMeisaiRow.Kingaku2 = cZaiBumonRengetsuOutputMeisaiRow.Kingaku2 * -1

                                        If Not cZaiBumonRengetsuOutputMeisaiRow.IsKingaku3Null Then cZaiBumonRengetsuOutputMeisaiRow.Kingaku3 = cZaiBumonRengetsuOutputMeisaiRow.Kingaku3 * -1

                                        If Not cZaiBumonRengetsuOutputMeisaiRow.IsKingaku4Null Then cZaiBumonRengetsuOutputMeisaiRow.Kingaku4 = cZaiBumonRengetsuOutputMeisaiRow.Kingaku4 * -1

                                        If Not cZaiBumonRengetsuOutputMeisaiRow.IsKingaku5Null Then cZaiBumonRengetsuOutputMeisaiRow.Kingaku5 = cZaiBumonRengetsuOutputMeisaiRow.Kingaku5 * -1

                                        If Not cZaiBumonRengetsuOutputMeisaiRow.IsKingaku6Null Then cZaiBumonRengetsuOutputMeisaiRow.Kingaku6 = cZaiBumonRengetsuOutputMeisaiRow.Kingaku6 * -1

                                        If Not cZaiBumonRengetsuOutputMeisaiRow.IsKingaku7Null Then cZaiBumonRengetsuOutputMeisaiRow.Kingaku7 = cZaiBumonRengetsuOutputMeisaiRow.Kingaku7 * -1

                                        If Not cZaiBumonRengetsuOutputMeisaiRow.IsKingaku8Null Then cZaiBumonRengetsuOutputMeisaiRow.Kingaku8 = cZaiBumonRengetsuOutputMeisaiRow.Kingaku8 * -1

                                        If Not cZaiBumonRengetsuOutputMeisaiRow.IsKingaku9Null Then cZaiBumonRengetsuOutputMeisaiRow.Kingaku9 = cZaiBumonRengetsuOutputMeisaiRow.Kingaku9 * -1

                                        If Not cZaiBumonRengetsuOutputMeisaiRow.IsKingaku10Null Then cZaiBumonRengetsuOutputMeisaiRow.Kingaku10 = cZaiBumonRengetsuOutputMeisaiRow.Kingaku10 * -1

                                        If Not cZaiBumonRengetsuOutputMeisaiRow.IsKingaku11Null Then cZaiBumonRengetsuOutputMeisaiRow.Kingaku11 = cZaiBumonRengetsuOutputMeisaiRow.Kingaku11 * -1

                                        If Not cZaiBumonRengetsuOutputMeisaiRow.IsKingaku12Null Then cZaiBumonRengetsuOutputMeisaiRow.Kingaku12 = cZaiBumonRengetsuOutputMeisaiRow.Kingaku12 * -1

                                        cZaiBumonRengetsuOutputMeisaiRow.RuikeiKingaku = cZaiBumonRengetsuOutputMeisaiRow.RuikeiKingaku * -1

                                    End If


                                    '構成比
                                    If GetKingakuUriage(tsukisuu, koseihiNaibuID, bumonNaibuID(bumonCount), bumonGokeiZandakaData) Then
                                        ' The sub-row's Koseihi uses the same sales denominator as
                                        ' the main line. Example: an allocation total of 50,000
                                        ' against sales of 1,000,000 gives 5.00.
                                        cZaiBumonRengetsuOutputMeisaiRow.Koseihi = cZaiBumonRengetsuOutputMeisaiRow.RuikeiKingaku / GetKingakuUriage(tsukisuu, koseihiNaibuID, bumonNaibuID(bumonCount), bumonGokeiZandakaData)
                                        cZaiBumonRengetsuOutputMeisaiRow.Koseihi = Math.RoundDown(cZaiBumonRengetsuOutputMeisaiRow.Koseihi * 100, 2)

                                    Else
                                        cZaiBumonRengetsuOutputMeisaiRow.Koseihi = 0
                                    End If


                                    ' The sub-row copies the main line's KasenKbn.
                                    ' CreateReportData then clears the main line's KasenKbn and
                                    ' keeps the sub-row's.
                                    cZaiBumonRengetsuOutputMeisaiRow.KasenKbn = CInt(chohyoOrderExlist(chohyoOrderExIndex).KasenKbn)

                                    cZaiBumonRengetsuOutputMeisaiRow.AmikakeKbn = cZaiBumonRengetsuOutputMeisaiRow.KasenKbn


                                    ' GetEdabanFlag drops a sub-row whose months, RuikeiKingaku
                                    ' and Koseihi are all zero. The main line then stays followed
                                    ' by the next line's row.
                                    If GetEdabanFlag(cZaiBumonRengetsuOutputMeisaiRow) Then
                                        meisaiData.C_ZaiBumonRengetsuOutputMeisai.AddC_ZaiBumonRengetsuOutputMeisaiRow(cZaiBumonRengetsuOutputMeisaiRow)
                                    End If
                                End If
                            End If


                        End If


                    Next
                Else
                    '予算の場合
                    dupliZaiBmGokei = False
                    ' The budget branch resets the two flags and then groups lines by GyoRenban
                    ' exactly like the actual-figures branch. It uses GetYosanData and
                    ' GokeiYosanData and never adds an allocation sub-row.
                    zaiBmGokeiZandakaCount = False
                    cZaiBumonRengetsuOutputMeisaiRow = meisaiData.C_ZaiBumonRengetsuOutputMeisai.NewC_ZaiBumonRengetsuOutputMeisaiRow

                    chohyoOrderExRows = chohyoOrderExData.V_ZaiChohyoOrderEx.Select(whereString, "GyoRenban ASC, KamokuCodeChar ASC, GokeiCodeChar ASC")
                    ' The same skip over merged lines applies here, so the GyoRenban sort of the
                    ' Select is needed in this branch too.
                    For i As Integer = 0 To chohyoOrderExRows.Length - 1

                        '全科目
                        chohyoOrderExlist = chohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format("{0} AND GyoRenban = {1}", whereString, chohyoOrderExRows(i).GyoRenban), "GyoRenban ASC, KamokuCodeChar ASC, GokeiCodeChar ASC")

                        dupliZaiBmGokei = False

                        If chohyoOrderExlist.Length = 1 Then

                            If chohyoOrderExlist(0).GyoKbn.Equals("0") Then

                                kamokuKubun = 0

                            ElseIf chohyoOrderExlist(0).GyoKbn.Equals("2") Then

                                kamokuKubun = 1

                            End If

                            ' This Select passes no sort order. For a single line, only the first
                            ' returned row is used later.
                            bumonGokeiKamokuYosanRows = DirectCast(bumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosan.Select(String.Format("GokeiNaibuID = {0} AND BumonNaibuID = {1} AND KamokuKbn = {2}", chohyoOrderExlist(0).InyoKamokuNaibuID, bumonNaibuID(bumonCount), kamokuKubun)), CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow())

                            ' Any matching budget row marks the line. The zero test happens later,
                            ' in GokeiYosanData.
                            If bumonGokeiKamokuYosanRows.Length Then
                                '0チェック
                                dupliZaiBmGokei = True

                                zaiBmGokeiZandakaCount = False

                            End If

                        ElseIf 1 < chohyoOrderExlist.Length Then

                            ' The OR filter is built as in the actual-figures branch, for example
                            ' "(GokeiNaibuID = 11 OR GokeiNaibuID = 12)  AND BumonNaibuID = 7 AND
                            ' KamokuKbn = 0".
                            Dim sql As New StringBuilder
                            sql.Append("(")
                            For j As Integer = 0 To chohyoOrderExlist.Length - 1
                                sql.AppendFormat("GokeiNaibuID = {0}", chohyoOrderExlist(j).InyoKamokuNaibuID)
                                If j = chohyoOrderExlist.Length - 1 Then
                                    sql.Append(") ")
                                Else
                                    sql.Append(" OR ")
                                End If
                            Next


                            sql.AppendFormat(" AND BumonNaibuID = {0} AND KamokuKbn = 0", bumonNaibuID(bumonCount))


                            ' No sort is given. GokeiYosanData finds the smallest GokeiCodeChar by
                            ' scanning, so the row order does not decide which order row is
                            ' matched.
                            bumonGokeiKamokuYosanRows = DirectCast(bumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosan.Select(sql.ToString), CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow())

                            If 0 < bumonGokeiKamokuYosanRows.Length Then

                                ' GetYosanData keeps budget rows that have a non-zero YosanGaku in
                                ' months 1 to tsukisuu.
                                bumonGokeiKamokuYosanRows = GetYosanData(tsukisuu, outputMeisaiFlg, bumonGokeiKamokuYosanRows)

                            End If

                            If 0 < bumonGokeiKamokuYosanRows.Length Then

                                dupliZaiBmGokei = True

                                If 1 < bumonGokeiKamokuYosanRows.Length Then
                                    zaiBmGokeiZandakaCount = True
                                Else
                                    zaiBmGokeiZandakaCount = False
                                End If

                            End If

                            ' This is the same skip as in the actual-figures branch: the group's
                            ' other lines have already been merged.
                            i = i + (chohyoOrderExlist.Length - 1)

                        Else
                            dupliZaiBmGokei = False
                        End If

                        If dupliZaiBmGokei Then
                            '中間Data
                            bumonGokeiKamokuYosanRows = GokeiYosanData(tsukisuu, outputMeisaiFlg, _
                                                                          chohyoOrderExlist, bumonGokeiKamokuYosanRows)
                            ' An empty result yields no row for this line.
                            If bumonGokeiKamokuYosanRows.Length Then

                                'indexをずらないため
                                Dim chohyoOrderExIndex = 0
                                cZaiBumonRengetsuOutputMeisaiRow = meisaiData.C_ZaiBumonRengetsuOutputMeisai.NewC_ZaiBumonRengetsuOutputMeisaiRow

                                For z As Integer = 0 To chohyoOrderExlist.Length - 1

                                    ' The existing matching rule applies here: with no match, the
                                    ' name, brackets, code, SeifuKbn and KasenKbn come from the
                                    ' group's first row.
                                    If bumonGokeiKamokuYosanRows(0).GokeiNaibuID = chohyoOrderExlist(z).InyoKamokuNaibuID Then
                                        chohyoOrderExIndex = z
                                        Exit For
                                    End If

                                Next

                                cZaiBumonRengetsuOutputMeisaiRow.Tsukisu = headerRow.Tsukisu

                                cZaiBumonRengetsuOutputMeisaiRow.BumonCode = headerRow.BumonCode

                                cZaiBumonRengetsuOutputMeisaiRow.TitleKbn = zeiJikoOutputMeisaiFlgIndex

                                ' 行連番
                                cZaiBumonRengetsuOutputMeisaiRow.GyoRenban = chohyoOrderExlist(chohyoOrderExIndex).GyoRenban

                                ' 枝番
                                cZaiBumonRengetsuOutputMeisaiRow.Edaban = 0

                                ' 行区分
                                cZaiBumonRengetsuOutputMeisaiRow.GyoKbn = chohyoOrderExlist(chohyoOrderExIndex).GyoKbn

                                ' 表示名_括弧区分
                                If chohyoOrderExlist(chohyoOrderExIndex).NameKakkoKbn.Equals("0") Then
                                    cZaiBumonRengetsuOutputMeisaiRow.Kakko1 = ""
                                    cZaiBumonRengetsuOutputMeisaiRow.Kakko2 = ""
                                ElseIf chohyoOrderExlist(chohyoOrderExIndex).NameKakkoKbn.Equals("1") Then
                                    cZaiBumonRengetsuOutputMeisaiRow.Kakko1 = "【"
                                    cZaiBumonRengetsuOutputMeisaiRow.Kakko2 = "】"
                                ElseIf chohyoOrderExlist(chohyoOrderExIndex).NameKakkoKbn.Equals("2") Then
                                    cZaiBumonRengetsuOutputMeisaiRow.Kakko1 = "〔"
                                    cZaiBumonRengetsuOutputMeisaiRow.Kakko2 = "〕"
                                ElseIf chohyoOrderExlist(chohyoOrderExIndex).NameKakkoKbn.Equals("3") Then
                                    cZaiBumonRengetsuOutputMeisaiRow.Kakko1 = "（"
                                    cZaiBumonRengetsuOutputMeisaiRow.Kakko2 = "）"
                                End If

                                '表示名称区分
                                If chohyoOrderExlist(chohyoOrderExIndex).NameKbn.Equals("0") Then
                                    '科目表示名
                                    '集計科目表示名
                                    If chohyoOrderExlist(chohyoOrderExIndex).GyoKbn.Equals("0") Then
                                        '行区分：0(科目)の場合は科目集計項目テーブルの科目表示名に置き換える
                                        cZaiBumonRengetsuOutputMeisaiRow.KamokuName = _
                                        Replace(Replace(chohyoOrderExlist(chohyoOrderExIndex).KamokuHyojiName, " ", ""), "　", "")

                                    Else
                                        '行区分：2(集計科目)の場合は集計科目項目テーブルの 集計表示名に置き換える
                                        cZaiBumonRengetsuOutputMeisaiRow.KamokuName = _
                                        Replace(Replace(chohyoOrderExlist(chohyoOrderExIndex).GokeiHyojiName, " ", ""), "　", "")

                                    End If

                                ElseIf chohyoOrderExlist(chohyoOrderExIndex).NameKbn.Equals("1") Then
                                    '指定表示名_標準

                                    cZaiBumonRengetsuOutputMeisaiRow.KamokuName = _
                                    Replace(Replace(chohyoOrderExlist(chohyoOrderExIndex).ShiteiHyojiNameH, " ", ""), "　", "")

                                End If

                                '科目コード
                                If chohyoOrderExlist(chohyoOrderExIndex).GyoKbn.Equals("0") Then
                                    ' The "****" rule for merged account lines is the same as in
                                    ' the actual-figures branch.
                                    If Not zaiBmGokeiZandakaCount Then
                                        cZaiBumonRengetsuOutputMeisaiRow.KamokuCode = _
                                        chohyoOrderExlist(chohyoOrderExIndex).KamokuCode.ToString

                                    ElseIf chohyoOrderExlist(chohyoOrderExIndex).CodeOutputKbn.Equals("0") Then
                                        cZaiBumonRengetsuOutputMeisaiRow.KamokuCode = _
                                        "****"
                                    Else
                                        cZaiBumonRengetsuOutputMeisaiRow.KamokuCode = _
                                        chohyoOrderExlist(chohyoOrderExIndex).KamokuCode.ToString
                                    End If

                                Else
                                    cZaiBumonRengetsuOutputMeisaiRow.SetKamokuCodeNull()

                                End If


                                '1月
                                If headerRow.IsTsuki1Null Then
                                    cZaiBumonRengetsuOutputMeisaiRow.SetKingaku1Null()
                                Else
                                    ' Monthly budget columns follow the flag: flags 5 and 6 show
                                    ' each month's own YosanGaku, and flags 7 and 8 show the sum
                                    ' from month 1. Example: column 4 under flag 7 is YosanGaku1 +
                                    ' YosanGaku2 + YosanGaku3 + YosanGaku4.
                                    cZaiBumonRengetsuOutputMeisaiRow.Kingaku1 = SaisyuGetKingakuYosan(1, tsukisuu, outputMeisaiFlg, bumonGokeiKamokuYosanRows(0))
                                End If
                                '2月
                                If headerRow.IsTsuki2Null Then
                                    cZaiBumonRengetsuOutputMeisaiRow.SetKingaku2Null()
                                Else
                                    cZaiBumonRengetsuOutputMeisaiRow.Kingaku2 = SaisyuGetKingakuYosan(2, tsukisuu, outputMeisaiFlg, bumonGokeiKamokuYosanRows(0))
                                End If
                                '3月
                                If headerRow.IsTsuki3Null Then
                                    cZaiBumonRengetsuOutputMeisaiRow.SetKingaku3Null()
                                Else
                                    cZaiBumonRengetsuOutputMeisaiRow.Kingaku3 = SaisyuGetKingakuYosan(3, tsukisuu, outputMeisaiFlg, bumonGokeiKamokuYosanRows(0))
                                End If

                                '4月
                                If headerRow.IsTsuki4Null Then
                                    cZaiBumonRengetsuOutputMeisaiRow.SetKingaku4Null()
                                Else
                                    cZaiBumonRengetsuOutputMeisaiRow.Kingaku4 = SaisyuGetKingakuYosan(4, tsukisuu, outputMeisaiFlg, bumonGokeiKamokuYosanRows(0))
                                End If
                                '5月
                                If headerRow.IsTsuki5Null Then
                                    cZaiBumonRengetsuOutputMeisaiRow.SetKingaku5Null()
                                Else
                                    cZaiBumonRengetsuOutputMeisaiRow.Kingaku5 = SaisyuGetKingakuYosan(5, tsukisuu, outputMeisaiFlg, bumonGokeiKamokuYosanRows(0))
                                End If
                                '6月
                                If headerRow.IsTsuki6Null Then
                                    cZaiBumonRengetsuOutputMeisaiRow.SetKingaku6Null()
                                Else
                                    cZaiBumonRengetsuOutputMeisaiRow.Kingaku6 = SaisyuGetKingakuYosan(6, tsukisuu, outputMeisaiFlg, bumonGokeiKamokuYosanRows(0))
                                End If
                                '7月
                                If headerRow.IsTsuki7Null Then
                                    cZaiBumonRengetsuOutputMeisaiRow.SetKingaku7Null()
                                Else
                                    cZaiBumonRengetsuOutputMeisaiRow.Kingaku7 = SaisyuGetKingakuYosan(7, tsukisuu, outputMeisaiFlg, bumonGokeiKamokuYosanRows(0))
                                End If
                                '8月
                                If headerRow.IsTsuki8Null Then
                                    cZaiBumonRengetsuOutputMeisaiRow.SetKingaku8Null()
                                Else
                                    cZaiBumonRengetsuOutputMeisaiRow.Kingaku8 = SaisyuGetKingakuYosan(8, tsukisuu, outputMeisaiFlg, bumonGokeiKamokuYosanRows(0))
                                End If
                                '9月
                                If headerRow.IsTsuki9Null Then
                                    cZaiBumonRengetsuOutputMeisaiRow.SetKingaku9Null()
                                Else
                                    cZaiBumonRengetsuOutputMeisaiRow.Kingaku9 = SaisyuGetKingakuYosan(9, tsukisuu, outputMeisaiFlg, bumonGokeiKamokuYosanRows(0))
                                End If
                                '10月
                                If headerRow.IsTsuki10Null Then
                                    cZaiBumonRengetsuOutputMeisaiRow.SetKingaku10Null()
                                Else
                                    cZaiBumonRengetsuOutputMeisaiRow.Kingaku10 = SaisyuGetKingakuYosan(10, tsukisuu, outputMeisaiFlg, bumonGokeiKamokuYosanRows(0))
                                End If
                                '11月
                                If headerRow.IsTsuki11Null Then
                                    cZaiBumonRengetsuOutputMeisaiRow.SetKingaku11Null()
                                Else
                                    cZaiBumonRengetsuOutputMeisaiRow.Kingaku11 = SaisyuGetKingakuYosan(11, tsukisuu, outputMeisaiFlg, bumonGokeiKamokuYosanRows(0))
                                End If
                                '12月
                                If headerRow.IsTsuki12Null Then
                                    cZaiBumonRengetsuOutputMeisaiRow.SetKingaku12Null()
                                Else
                                    ' Column 12 reads YosanGaku12 under flag 5 or 6, or the sum of
                                    ' months 1 to 12 under flag 7 or 8. There is no month-13
                                    ' handling for budgets.
                                    cZaiBumonRengetsuOutputMeisaiRow.Kingaku12 = SaisyuGetKingakuYosan(12, tsukisuu, outputMeisaiFlg, bumonGokeiKamokuYosanRows(0))
                                End If

                                '累計金額
                                cZaiBumonRengetsuOutputMeisaiRow.RuikeiKingaku = 0

                                ' RuikeiKingaku sums YosanGaku1 through the report month by
                                ' passing flag 7, whatever the actual flag is. Example: report
                                ' month 6 sums months 1 to 6.
                                If 13 > tsukisuu Then
                                    cZaiBumonRengetsuOutputMeisaiRow.RuikeiKingaku = SaisyuGetKingakuYosan(tsukisuu, tsukisuu, 7, bumonGokeiKamokuYosanRows(0))

                                Else
                                    ' Report month 13 takes NenYosanGaku from the result row
                                    ' instead of summing the months.
                                    cZaiBumonRengetsuOutputMeisaiRow.RuikeiKingaku = bumonGokeiKamokuYosanRows(0).NenYosanGaku

                                End If
                                '符号区分で判定する
                                If chohyoOrderExlist(chohyoOrderExIndex).SeifuKbn.Equals("M") Then

                                    ' SeifuKbn "M" negates the non-Null budget months and
                                    ' RuikeiKingaku, including a RuikeiKingaku taken from
                                    ' NenYosanGaku.
                                    If Not cZaiBumonRengetsuOutputMeisaiRow.IsKingaku1Null Then cZaiBumonRengetsuOutputMeisaiRow.Kingaku1 = cZaiBumonRengetsuOutputMeisaiRow.Kingaku1 * -1

                                    If Not cZaiBumonRengetsuOutputMeisaiRow.IsKingaku2Null Then cZaiBumonRengetsuOutputMeisaiRow.Kingaku2 = cZaiBumonRengetsuOutputMeisaiRow.Kingaku2 * -1

                                    If Not cZaiBumonRengetsuOutputMeisaiRow.IsKingaku3Null Then cZaiBumonRengetsuOutputMeisaiRow.Kingaku3 = cZaiBumonRengetsuOutputMeisaiRow.Kingaku3 * -1

                                    If Not cZaiBumonRengetsuOutputMeisaiRow.IsKingaku4Null Then cZaiBumonRengetsuOutputMeisaiRow.Kingaku4 = cZaiBumonRengetsuOutputMeisaiRow.Kingaku4 * -1

                                    If Not cZaiBumonRengetsuOutputMeisaiRow.IsKingaku5Null Then cZaiBumonRengetsuOutputMeisaiRow.Kingaku5 = cZaiBumonRengetsuOutputMeisaiRow.Kingaku5 * -1

                                    If Not cZaiBumonRengetsuOutputMeisaiRow.IsKingaku6Null Then cZaiBumonRengetsuOutputMeisaiRow.Kingaku6 = cZaiBumonRengetsuOutputMeisaiRow.Kingaku6 * -1

                                    If Not cZaiBumonRengetsuOutputMeisaiRow.IsKingaku7Null Then cZaiBumonRengetsuOutputMeisaiRow.Kingaku7 = cZaiBumonRengetsuOutputMeisaiRow.Kingaku7 * -1

                                    If Not cZaiBumonRengetsuOutputMeisaiRow.IsKingaku8Null Then cZaiBumonRengetsuOutputMeisaiRow.Kingaku8 = cZaiBumonRengetsuOutputMeisaiRow.Kingaku8 * -1

                                    If Not cZaiBumonRengetsuOutputMeisaiRow.IsKingaku9Null Then cZaiBumonRengetsuOutputMeisaiRow.Kingaku9 = cZaiBumonRengetsuOutputMeisaiRow.Kingaku9 * -1

                                    If Not cZaiBumonRengetsuOutputMeisaiRow.IsKingaku10Null Then cZaiBumonRengetsuOutputMeisaiRow.Kingaku10 = cZaiBumonRengetsuOutputMeisaiRow.Kingaku10 * -1

                                    If Not cZaiBumonRengetsuOutputMeisaiRow.IsKingaku11Null Then cZaiBumonRengetsuOutputMeisaiRow.Kingaku11 = cZaiBumonRengetsuOutputMeisaiRow.Kingaku11 * -1

                                    If Not cZaiBumonRengetsuOutputMeisaiRow.IsKingaku12Null Then cZaiBumonRengetsuOutputMeisaiRow.Kingaku12 = cZaiBumonRengetsuOutputMeisaiRow.Kingaku12 * -1

                                    cZaiBumonRengetsuOutputMeisaiRow.RuikeiKingaku = cZaiBumonRengetsuOutputMeisaiRow.RuikeiKingaku * -1

                                End If


                                '構成比
                                If GetKingakuUriageYosan(tsukisuu, koseihiNaibuID, bumonNaibuID(bumonCount), bumonGokeiKamokuYosanData) Then
                                    ' The budget Koseihi uses GetKingakuUriageYosan for its
                                    ' denominator: the report month's YosanGaku, or NenYosanGaku
                                    ' in month 13. The result is passed to Math.RoundDown with 2
                                    ' digits after multiplying by 100.
                                    cZaiBumonRengetsuOutputMeisaiRow.Koseihi = _
                                                cZaiBumonRengetsuOutputMeisaiRow.RuikeiKingaku / _
                                                GetKingakuUriageYosan(tsukisuu, koseihiNaibuID, bumonNaibuID(bumonCount), bumonGokeiKamokuYosanData)
                                    cZaiBumonRengetsuOutputMeisaiRow.Koseihi = Math.RoundDown(cZaiBumonRengetsuOutputMeisaiRow.Koseihi * 100, 2)

                                Else
                                    ' A zero denominator, or a missing sales row, gives Koseihi 0.
                                    cZaiBumonRengetsuOutputMeisaiRow.Koseihi = 0
                                End If


                                cZaiBumonRengetsuOutputMeisaiRow.KasenKbn = CInt(chohyoOrderExlist(chohyoOrderExIndex).KasenKbn)

                                cZaiBumonRengetsuOutputMeisaiRow.AmikakeKbn = cZaiBumonRengetsuOutputMeisaiRow.KasenKbn

                                ' The budget row is added with no allocation sub-row after it.
                                meisaiData.C_ZaiBumonRengetsuOutputMeisai.AddC_ZaiBumonRengetsuOutputMeisaiRow(cZaiBumonRengetsuOutputMeisaiRow)
                            End If
                        End If
                    Next
                End If
            End If
        Next
        ' meisaiData is empty when every line of both passes was all zero or had no source rows.
        ' CreateReportData then does not set OutputDataFlg for this slot.
        Return meisaiData
    End Function


    ''' <summary>
    ''' 残額データを取得する
    ''' </summary>
    ''' <param name="tsukisuu">月数</param>
    ''' <param name="outputMeisaiFlg">出力明細フラグ</param>
    ''' <param name="bumonGokeiZandakaDataRow">部門別集計科目残高データ</param>
    ''' <returns>残額データ</returns>
    ''' <remarks></remarks>
    Private Function GetZandakaData(ByVal tsukisuu As Integer,
                                      ByVal outputMeisaiFlg As Integer,
                                      ByVal bumonGokeiZandakaDataRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow()) _
                                      As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow()
        '出力対象かどうか
        Dim isOutput As Boolean
        ' Every input row whose flag column is non-zero in some month from 1 to tsukisuu is copied
        ' into a fresh table, and the copies are returned in input order. Example: with flag 1 and
        ' tsukisuu 3, a row with HasseiGaku2 = 40 is kept, and a row whose HasseiGaku1 to
        ' HasseiGaku3 are all 0 is dropped.
        Dim bumonGokeiZandakaData As New CZaiBumonGokeiZandakaData
        Dim bumonGokeiZandakaDataRows As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow()
        isOutput = True
        Dim bumonGokeiZandakaRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow

        For i As Integer = 0 To bumonGokeiZandakaDataRow.Length - 1

            isOutput = False
            ' The flag picks the tested column as in GokeiZandakaData. Flags 5 to 8 drop every
            ' row.
            For j As Integer = 1 To tsukisuu

                '0チェック
                If Not GetKingaku(j, "HasseiGaku", bumonGokeiZandakaDataRow(i)) = 0 AndAlso
               outputMeisaiFlg = 1 OrElse
               Not GetKingakuKessanNashi(j, "HasseiGaku", bumonGokeiZandakaDataRow(i)) = 0 AndAlso
               outputMeisaiFlg = 2 OrElse
               Not GetKingaku(j, "Zandaka", bumonGokeiZandakaDataRow(i)) = 0 AndAlso
               outputMeisaiFlg = 3 OrElse
               Not GetKingakuKessanNashi(j, "Zandaka", bumonGokeiZandakaDataRow(i)) = 0 AndAlso
               outputMeisaiFlg = 4 Then

                    isOutput = True
                    Exit For

                End If

            Next

            If isOutput Then

                ' The copies are detached from the shared balance table, so the later sign changes
                ' and sums in GokeiZandakaData never reach it.
                bumonGokeiZandakaRow = bumonGokeiZandakaData.C_ZaiBumonGokeiZandaka.NewC_ZaiBumonGokeiZandakaRow
                bumonGokeiZandakaRow = CreateBumonGokeiZandakaData(bumonGokeiZandakaRow, bumonGokeiZandakaDataRow(i))
                bumonGokeiZandakaData.C_ZaiBumonGokeiZandaka.AddC_ZaiBumonGokeiZandakaRow(bumonGokeiZandakaRow)

            End If


        Next

        ' The returned count is what makes the caller set zaiBmGokeiZandakaCount when more than
        ' one row remains.
        bumonGokeiZandakaDataRows = DirectCast(bumonGokeiZandakaData.C_ZaiBumonGokeiZandaka.Select(), CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow())

        Return bumonGokeiZandakaDataRows
    End Function

    ''' <summary>
    ''' 予算データを取得する
    ''' </summary>
    ''' <param name="tsukisuu">月数</param>
    ''' <param name="outputMeisaiFlg">出力明細フラグ</param>
    ''' <param name="bumonGokeiKamokuYosanDataRow">部門別集計科目予算データ</param>
    ''' <returns>予算データ</returns>
    ''' <remarks></remarks>
    Private Function GetYosanData(ByVal tsukisuu As Integer,
                                      ByVal outputMeisaiFlg As Integer,
                                      ByVal bumonGokeiKamokuYosanDataRow As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow()) _
                                      As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow()
        '出力対象かどうか
        Dim isOutput As Boolean
        ' Each budget row with a non-zero YosanGaku in some month from 1 to tsukisuu is kept and
        ' copied into a new table. Month 13 is read as month 12. Rows come back in input order.
        Dim bumonGokeiZandakaData As New CZaiBumonGokeiKamokuYosanData
        Dim bumonGokeiKamokuYosanDataRows As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow()
        isOutput = True

        Dim bumonGokeiZandakaRow As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow

        For i As Integer = 0 To bumonGokeiKamokuYosanDataRow.Length - 1

            isOutput = False
            ' The first non-zero month ends the test for that row.
            For j As Integer = 1 To tsukisuu

                '0チェック
                If Not GetKingakuYosan(j, "YosanGaku", bumonGokeiKamokuYosanDataRow(i)) = 0 Then

                    isOutput = True
                    Exit For

                End If

            Next

            If isOutput Then

                bumonGokeiZandakaRow = bumonGokeiZandakaData.C_ZaiBumonGokeiKamokuYosan.NewC_ZaiBumonGokeiKamokuYosanRow
                ' Copying leaves the shared budget rows untouched for the following months and
                ' departments.
                bumonGokeiZandakaRow = CreateBumonGokeiKamokuYosanData(bumonGokeiZandakaRow, bumonGokeiKamokuYosanDataRow(i))
                bumonGokeiZandakaData.C_ZaiBumonGokeiKamokuYosan.AddC_ZaiBumonGokeiKamokuYosanRow(bumonGokeiZandakaRow)

            End If


        Next

        bumonGokeiKamokuYosanDataRows = DirectCast(bumonGokeiZandakaData.C_ZaiBumonGokeiKamokuYosan.Select(), CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow())

        Return bumonGokeiKamokuYosanDataRows
    End Function
    '''<summary>枝番行を行うかどうか</summary>
    ''' <param name="bumonRengetsuOutputMeisaiRow">対象行</param>
    ''' <remarks></remarks>
    Private Function GetEdabanFlag(ByVal bumonRengetsuOutputMeisaiRow As CZaiBumonRengetsuOutputMeisaiData.C_ZaiBumonRengetsuOutputMeisaiRow) As Boolean
        ' The result is True at the first non-zero value among Kingaku1 to Kingaku12, each read by
        ' name through NullReplace.NDec. Example: only Kingaku7 = 15 gives True at the seventh
        ' column.
        Dim retFlag As Boolean = False
        For ii As Integer = 1 To 12
            If Not NullReplace.NDec(bumonRengetsuOutputMeisaiRow("Kingaku" + ii.ToString)) = 0 Then
                retFlag = True
                Return retFlag
            End If
        Next
        ' If all twelve months are zero, a non-zero RuikeiKingaku or Koseihi still keeps the row;
        ' both are always set on the sub-row before this call.
        If Not bumonRengetsuOutputMeisaiRow.RuikeiKingaku = 0 OrElse
           Not bumonRengetsuOutputMeisaiRow.Koseihi = 0 Then
            retFlag = True
            Return retFlag
        End If
        Return retFlag
    End Function
End Class
