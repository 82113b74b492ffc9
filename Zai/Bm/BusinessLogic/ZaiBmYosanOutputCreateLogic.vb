' Builds the print data for a per-department budget list from three sources: the report layout
' rows for ChohyoNumber, the period's month table and each department's budget rows.
' CreateReportData first fetches the departments in range and the layout (fetched twice and
' merged). It then fills one shared header row whose month slots mark the valid months. For each
' department it walks a fresh copy of the layout and turns each line, or each group of lines
' sharing a GyoRenban, into at most one detail row. A line that stands alone goes through
' SetYosanMeisaiData, which scales, signs, names and brackets one budget row; a group is summed
' inside CreateReportData. Finally underline marks are carried back one line per department, and
' the header, details, output style and report number are stored in the result.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports ZaiFwData = Jalnorex.Ixvorio.Zai.Fw.Data
Imports ZaiFw2Data = Jalnorex.Ixvorio.Zai.Fw2.Data
Imports ZaiMsData = Jalnorex.Ixvorio.Zai.Ms.Data
Imports ZaiMsBusinessLogic = Jalnorex.Ixvorio.Zai.Ms.BusinessLogic

''' <summary>
''' Builds the print data for the per-department budget list. Each department gets the yearly
''' and monthly budget of every layout line, scaled to yen or thousands, with signs, brackets
''' and underline marks applied.
''' </summary>
<Framework.Library.Attribute.ClassVersion("1.7.0")> _
Public Class ZaiBmYosanOutputCreateLogic
    Inherits Framework.BusinessLogic.BusinessLogicBase

#Region "定数"

    ''' <summary>帳票のNo</summary>
    ''' <remarks></remarks>
    Private Const ChohyoNumber As Integer = 1

#End Region


    ''' <summary>
    ''' 帳票データ作成
    ''' </summary>
    ''' <param name="userContext">ログインユーザーの情報</param>
    ''' <param name="kiKbn">期区分</param>
    ''' <param name="kingakuTanni">金額単位</param>
    ''' <param name="fromBumonCode">部門範囲（From)</param>
    ''' <param name="toBumonCode">部門範囲(To)</param>
    ''' <returns>帳票データセット</returns>
    ''' <remarks></remarks>
    Public Function CreateReportData(ByVal userContext As Framework.Data.UserContextData _
                                     , ByVal kiKbn As Integer _
                                     , ByVal kingakuTanni As Integer _
                                     , ByVal fromBumonCode As String _
                                     , ByVal toBumonCode As String) As ZaiBmYosanOutputResultData

        '帳票データ
        Dim printDs As New ZaiBmYosanOutputResultData

        '部門情報データセットDB変数
        Dim cmmZaiKomonsakiBumonInfoDs As CmmZaiKomonsakiBumonInfoData

        '出力対象有無
        Dim outputFlg As Boolean

        '日付クラス
        Dim dateUtil As Framework.Library.DateUtil

        ' i is reused. It first indexes the month table in the header loop, then indexes the
        ' sorted department array in the main loop. The header loop has finished before the main
        ' loop sets it again.
        Dim i As Integer

        '対象月情報
        Dim ZaiTsukisuDs As CZaiTsukisuData
        ' The current row of the period's month table; it is read only while the header row is
        ' being filled.
        Dim ZaiTsukisuRow As CZaiTsukisuData.C_ZaiTsukisuRow

        '予算明細
        Dim bumonYosanMeisaiDs As CZaiBumonYosanMeisaiData
        Dim bumonYosanMeisaiRow As CZaiBumonYosanMeisaiData.C_ZaiBumonYosanMeisaiRow

        '予算見出し
        Dim bumonYosanHeaderDs As CZaiBumonYosanHeaderData
        Dim bumonYosanHeaderRow As CZaiBumonYosanHeaderData.C_ZaiBumonYosanHeaderRow

        ' Holds one group's running sums: index 0 is the yearly total and 1 to 12 are the months.
        ' It is cleared before each group. Array.Clear over 13 elements resets indexes 0 to 12,
        ' which are the only ones read.
        Dim nenGakuYosanTemp() As Decimal
        ' Used only to fetch the budget rows of one department at a time, inside the department
        ' loop.
        Dim zaiMsYosanLogic As ZaiMsBusinessLogic.ZaiMsYosanLogic
        ' Replaced on each department by GetGokeiBumonYosanInfo. Every budget lookup below filters
        ' this table with a DataTable.Select string, and every string repeats the department's
        ' BumonNaibuID.
        Dim zaiBumonGokeiKamokuYosanDs As ZaiMsData.CZaiBumonGokeiKamokuYosanData
        ' Receives the budget rows matched for a line that stands alone. Only element 0 is ever
        ' read from it.
        Dim zaiBumonGokeiKamokuYosanRow As ZaiMsData.CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow()

        'V_ZaiChohyoOrderEx(計算科目行取込後)
        Dim zaiVChohyoOrderExAllDs As VZaiChohyoOrderExData

        'V_ZaiChohyoOrderEx(部門毎の作業用コピー)
        Dim zaiVChohyoOrderExCalDs As VZaiChohyoOrderExData
        ' The layout line at position k in the department's working copy. Because rows are deleted
        ' during the loop, position k does not stay tied to one layout line.
        Dim zaiVChohyoOrderExCalRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow

        'V_ZaiChohyoOrderEx(項付計取込後)
        Dim zaiVChohyoOrderExOrgDs As VZaiChohyoOrderExData

        Dim skipFlg As Boolean

        ' The filter string used for budget lookups on the group path. It is rebuilt for each row
        ' of the group.
        Dim whereClause As String

        ' The rows sharing the current line's GyoRenban and HyoKbn group, sorted by GyoRenban,
        ' KamokuCodeChar and GokeiCodeChar. After the sort, element 0 is the row whose layout
        ' attributes a summed line takes.
        Dim arrDr() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
        ' The department rows sorted by BumonCode. The main loop reads departments from this
        ' array, not from the table itself.
        Dim bumonRows() As DataRow

        ' Budget rows for the surviving single row of a group, and later for the code lookup of a
        ' summed line.
        Dim bumonGokeiKamokuYosanRows As ZaiMsData.CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow()
        ' The bracket kind code copied from NameKakkoKbn; it selects the pair of bracket
        ' characters.
        Dim ymKbn As String

        '要素数
        Dim cnt As Integer

        ' The group filter string. It is kept so that the second Select, run after deletions, uses
        ' exactly the same filter as the first.
        Dim sYM As String

        '出力対象のデータのループ
        Dim k As Integer
        ' j is first a once-only flag in the header loop: it stays 0 until the first valid month
        ' has set the era, year and unit. It is then reused as the month index 1 to 12 in the
        ' summing and sign-flip loops.
        Dim j As Integer

        ' Used only for the two layout fetches. It is released right after the rows are merged.
        Dim chohyoOrderExDac As Jalnorex.Ixvorio.Zai.Fw2.DataAccess.ZaiFw2VChohyoOrderExDac

        ' The output style is fetched after the detail check, so it is attached whether or not any
        ' detail row was built.
        Dim ZaiOutputStyleDs As ZaiFwData.ZaiOutputStyleData

        ' The current department. The main loop sets it by DirectCast from the sorted array, and
        ' the underline pass sets it again as a For Each variable over the unsorted table.
        Dim bumonInfoRow As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow
        ' Index into one department's detail rows. Each row at i2 is compared with the row at i2 +
        ' 1.
        Dim i2 As Integer

        ' The detail rows of one department, selected by BumonCode for the underline pass.
        Dim YosanMeisaiRowArr() As CZaiBumonYosanMeisaiData.C_ZaiBumonYosanMeisaiRow

        '部門情報データセット作成
        cmmZaiKomonsakiBumonInfoDs = New Jalnorex.Ixvorio.Zai.Fw2.DataAccess.CmmFw2ZaiKomonsakiBumonInfoDac() _
            .SelectInfoFw2BumonLevelAndKyotsuhiBumonAndBumonCode(userContext.JimushoID _
                                                                    , userContext.Komonsaki.NaibuID _
                                                                    , "0" _
                                                                    , "0" _
                                                                    , fromBumonCode _
                                                                    , toBumonCode _
                                                                    , Nothing _
                                                                    , Nothing _
                                                                    , 0)

        '出力対象有無を判定する
        outputFlg = True
        ' With no department in the range, nothing below runs, and the output flag is decided
        ' by the detail count alone.
        If cmmZaiKomonsakiBumonInfoDs.M_CmmZaiKomonsakiBumonInfo.Count = 0 Then
            ' outputFlg is read only once, to skip the whole build. The report number and output
            ' style are still set after it.
            outputFlg = False
        End If

        '出力対象が１件存在していれば
        If outputFlg Then

            '項付計取込後
            chohyoOrderExDac = New Jalnorex.Ixvorio.Zai.Fw2.DataAccess.ZaiFw2VChohyoOrderExDac

            '計算科目行取込後を作る
            zaiVChohyoOrderExAllDs = chohyoOrderExDac.SelectInfoFw2VChohyoOrderExYosanIchiran(userContext.JimushoID _
                                                                                           , userContext.Komonsaki.NaibuID _
                                                                                           , ChohyoNumber _
                                                                                           , True _
                                                                                           , Nothing _
                                                                                           , Nothing _
                                                                                           , 0)

            ' The same layout is fetched again with the flag False. Both results are merged
            ' into zaiVChohyoOrderExAllDs below.
            zaiVChohyoOrderExOrgDs = chohyoOrderExDac.SelectInfoFw2VChohyoOrderExYosanIchiran(userContext.JimushoID _
                                                                                           , userContext.Komonsaki.NaibuID _
                                                                                           , ChohyoNumber _
                                                                                           , False _
                                                                                           , Nothing _
                                                                                           , Nothing _
                                                                                           , 0)

            ' Loop variable for copying rows from the second layout fetch.
            Dim dr As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow

            ' The rows from the second fetch are appended to those of the first. The working
            ' table then holds both sets, which are later matched by HyoKbn and GyoRenban.
            For Each dr In zaiVChohyoOrderExOrgDs.V_ZaiChohyoOrderEx
                ' ImportRow adds a copy of each row to the first fetch's table. The source dataset
                ' can therefore be disposed afterwards without affecting the imported rows.
                zaiVChohyoOrderExAllDs.V_ZaiChohyoOrderEx.ImportRow(dr)
            Next

            ' The second dataset is disposed only after all its rows were imported into
            ' zaiVChohyoOrderExAllDs.
            zaiVChohyoOrderExOrgDs.Dispose()
            ' The data access object is not needed after the two fetches.
            chohyoOrderExDac = Nothing

            '部門対象月作成
            '部門単位に求める必要はない！
            'ループの外で求める
            '予算見出し作成
            bumonYosanHeaderDs = New CZaiBumonYosanHeaderData
            ' A single header row is created before the department loop and shared by all
            ' departments. SetYosanMeisaiData and the group path both read its month slots to
            ' decide which months print 0.
            bumonYosanHeaderRow = bumonYosanHeaderDs. _
                C_ZaiBumonYosanHeader.NewC_ZaiBumonYosanHeaderRow

            ' The client code and name come from the login context, so the header is the same for
            ' every department.
            bumonYosanHeaderRow.KomonsakiCode = userContext.Komonsaki.KomonsakiID
            bumonYosanHeaderRow.KomonsakiName = userContext.Komonsaki.Name

            ' GetTsukiInfo returns the period's month rows for kiKbn. Each row carries the
            ' SortNumber, Tsukisu, Tsuki, YukoKbn and KikanFrom values read below.
            ZaiTsukisuDs = New Jalnorex.Ixvorio.Zai.Fw.BusinessLogic.ZaiFwTsukisuCalcLogic(). _
                    GetTsukiInfo(userContext, kiKbn)

            ' Used only once, to turn KikanFrom of the first valid month into a Japanese era and
            ' year.
            dateUtil = New Framework.Library.DateUtil

            'ループのための変数
            j = 0

            ' Month rows are taken in table order. The first row with SortNumber up to 12 and
            ' YukoKbn True decides the era, year and unit. For example, if the first two rows are
            ' not valid and the third is, the era and year come from the third row's KikanFrom.
            For i = 0 To ZaiTsukisuDs.C_ZaiTsukisu.Count - 1
                ' Rows are read by index, so the table order decides which valid month counts as
                ' the first.
                ZaiTsukisuRow = ZaiTsukisuDs.C_ZaiTsukisu.Item(i)

                ' Only rows with SortNumber up to 12 are considered, since the header has
                ' twelve month slots.
                If ZaiTsukisuRow.SortNumber <= 12 Then

                    ' YukoKbn gates only the once-only block. The slot filling below runs for
                    ' months that are not valid too, so that their slots are set to null.
                    If ZaiTsukisuRow.YukoKbn = True Then

                        'FROM作成
                        If j = 0 Then

                            ' The header shows Gengo and Nen from the first valid month only, even
                            ' if later months fall in another year.
                            Dim jpNengappiFrom As Framework.Library.JapaneseEra
                            'FromDateを求める
                            jpNengappiFrom = dateUtil.ToJapaneseEra(ZaiTsukisuRow.KikanFrom)
                            'FromDateのYearを使い和暦にする
                            bumonYosanHeaderRow.Gengo = jpNengappiFrom.Era
                            'Dateから年を求める（和暦の年）
                            bumonYosanHeaderRow.Nen = jpNengappiFrom.Year

                            '金額単位を求める
                            If kingakuTanni = 0 Then
                                ' Only units 0 and 1 set Tanni; any other value leaves it
                                ' unassigned.
                                bumonYosanHeaderRow.Tanni = "円"

                            ElseIf kingakuTanni = 1 Then
                                ' kingakuTanni 1 means thousands. The same value later selects the
                                ' divide-by-1000 paths in both amount builders.
                                bumonYosanHeaderRow.Tanni = "千円"

                            End If

                            ' Setting j to 1 makes every later valid month skip the era, year and
                            ' unit block.
                            j = 1

                        End If

                    End If

                    ' Tsukisu picks the header slot. A month that is not valid gets a null
                    ' slot, and every later step turns a null slot into an amount of 0 for
                    ' that month. Tsukisu values outside 1 to 12 fill no slot.
                    Select Case ZaiTsukisuRow.Tsukisu
                        'bumonYosanHeaderRowに月を設定
                        Case 1
                            ' Each case writes the row's Tsuki into the slot numbered by Tsukisu,
                            ' not by loop position. For example, a row with Tsukisu 4 fills Tsuki4
                            ' even if it is the first row of the table.
                            If ZaiTsukisuRow.YukoKbn = True Then
                                bumonYosanHeaderRow.Tsuki1 = ZaiTsukisuRow.Tsuki
                            Else
                                ' A null slot is what IsTsuki1Null tests later; a slot never
                                ' reached by any row is checked the same way.
                                bumonYosanHeaderRow.SetTsuki1Null()
                            End If
                        Case 2
                            If ZaiTsukisuRow.YukoKbn = True Then
                                bumonYosanHeaderRow.Tsuki2 = ZaiTsukisuRow.Tsuki
                            Else
                                bumonYosanHeaderRow.SetTsuki2Null()
                            End If
                        Case 3
                            If ZaiTsukisuRow.YukoKbn = True Then
                                bumonYosanHeaderRow.Tsuki3 = ZaiTsukisuRow.Tsuki
                            Else
                                bumonYosanHeaderRow.SetTsuki3Null()
                            End If
                        Case 4
                            If ZaiTsukisuRow.YukoKbn = True Then
                                bumonYosanHeaderRow.Tsuki4 = ZaiTsukisuRow.Tsuki
                            Else
                                bumonYosanHeaderRow.SetTsuki4Null()
                            End If
                        Case 5
                            If ZaiTsukisuRow.YukoKbn = True Then
                                bumonYosanHeaderRow.Tsuki5 = ZaiTsukisuRow.Tsuki
                            Else
                                bumonYosanHeaderRow.SetTsuki5Null()
                            End If
                        Case 6
                            If ZaiTsukisuRow.YukoKbn = True Then
                                bumonYosanHeaderRow.Tsuki6 = ZaiTsukisuRow.Tsuki
                            Else
                                bumonYosanHeaderRow.SetTsuki6Null()
                            End If
                        Case 7
                            If ZaiTsukisuRow.YukoKbn = True Then
                                bumonYosanHeaderRow.Tsuki7 = ZaiTsukisuRow.Tsuki
                            Else
                                bumonYosanHeaderRow.SetTsuki7Null()
                            End If
                        Case 8
                            If ZaiTsukisuRow.YukoKbn = True Then
                                bumonYosanHeaderRow.Tsuki8 = ZaiTsukisuRow.Tsuki
                            Else
                                bumonYosanHeaderRow.SetTsuki8Null()
                            End If
                        Case 9
                            If ZaiTsukisuRow.YukoKbn = True Then
                                bumonYosanHeaderRow.Tsuki9 = ZaiTsukisuRow.Tsuki
                            Else
                                bumonYosanHeaderRow.SetTsuki9Null()
                            End If
                        Case 10
                            If ZaiTsukisuRow.YukoKbn = True Then
                                bumonYosanHeaderRow.Tsuki10 = ZaiTsukisuRow.Tsuki
                            Else
                                bumonYosanHeaderRow.SetTsuki10Null()
                            End If
                        Case 11
                            If ZaiTsukisuRow.YukoKbn = True Then
                                bumonYosanHeaderRow.Tsuki11 = ZaiTsukisuRow.Tsuki
                            Else
                                bumonYosanHeaderRow.SetTsuki11Null()
                            End If
                        Case 12
                            If ZaiTsukisuRow.YukoKbn = True Then
                                bumonYosanHeaderRow.Tsuki12 = ZaiTsukisuRow.Tsuki
                            Else
                                bumonYosanHeaderRow.SetTsuki12Null()
                            End If
                    End Select
                End If
            Next

            ' One detail table collects the lines of all departments, so its row order is
            ' department order, then layout order.
            bumonYosanMeisaiDs = New CZaiBumonYosanMeisaiData
            ' Created once. Its GetGokeiBumonYosanInfo is called once per department.
            zaiMsYosanLogic = New ZaiMsBusinessLogic.ZaiMsYosanLogic
            ' This empty instance is replaced by the first department's fetch before any lookup
            ' reads it.
            zaiBumonGokeiKamokuYosanDs = New ZaiMsData.CZaiBumonGokeiKamokuYosanData

            ' ReDim(13) gives indexes 0 to 13. Index 0 holds the yearly sum and 1 to 12 the
            ' monthly sums.
            ReDim nenGakuYosanTemp(13)
            ' Departments are processed in BumonCode order, so detail rows are added
            ' department by department in code order. The sorted array has the same length as
            ' the table that bounds the loop.
            bumonRows = DirectCast(cmmZaiKomonsakiBumonInfoDs.M_CmmZaiKomonsakiBumonInfo _
                        , DataTable).Select("", "BumonCode")

            ' The loop bound is the table count, which equals the length of the sorted array taken
            ' from that same table.
            For i = 0 To cmmZaiKomonsakiBumonInfoDs.M_CmmZaiKomonsakiBumonInfo.Count - 1

                ' The DirectCast to the typed row works because the Select ran on the typed
                ' department table.
                bumonInfoRow = DirectCast(bumonRows(i), ZaiFwData.CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow)

                '部門合計科目予算データセットの取得
                zaiBumonGokeiKamokuYosanDs = zaiMsYosanLogic.GetGokeiBumonYosanInfo(userContext _
                                                                        , New Integer() {bumonInfoRow.BumonNaibuID} _
                                                                        , kiKbn)

                'Copy処理
                zaiVChohyoOrderExCalDs = DirectCast(zaiVChohyoOrderExAllDs.Copy, Jalnorex.Ixvorio.Zai.Fw.Data.VZaiChohyoOrderExData)

                ' The For upper bound is evaluated once, before the first pass. Because rows are
                ' deleted along the way, the loop relies on the check at its end to stop before k
                ' passes the shrunken table.
                For k = 0 To zaiVChohyoOrderExCalDs.V_ZaiChohyoOrderEx.Count - 1

                    skipFlg = False

                    ' Lines with GyoKbn "0" and KamokuShiyoKbn "0", or GyoKbn "2" and
                    ' GokeiShiyoKbn "0", are dropped with no detail row. Lines of any other GyoKbn
                    ' are never dropped by this test.
                    zaiVChohyoOrderExCalRow = zaiVChohyoOrderExCalDs.V_ZaiChohyoOrderEx.Item(k)

                    '摘要行もしくは記入行なのか
                    If (zaiVChohyoOrderExCalRow.GyoKbn.Equals("0") AndAlso zaiVChohyoOrderExCalRow.KamokuShiyoKbn.Equals("0")) _
                        OrElse (zaiVChohyoOrderExCalRow.GyoKbn.Equals("2") AndAlso zaiVChohyoOrderExCalRow.GokeiShiyoKbn.Equals("0")) Then

                        'Dr削除
                        zaiVChohyoOrderExCalDs.V_ZaiChohyoOrderEx.RemoveV_ZaiChohyoOrderExRow(zaiVChohyoOrderExCalRow)
                        skipFlg = True
                        ' Step k back after a removal, because the next row has shifted into
                        ' index k; without this, the For increment would pass over that row
                        ' unchecked.
                        k = k - 1

                    Else

                        '項付計取込後を作成
                        bumonYosanMeisaiRow = bumonYosanMeisaiDs.C_ZaiBumonYosanMeisai.NewC_ZaiBumonYosanMeisaiRow

                        ' HyoKbn 3 and 4 are grouped as one table here, so rows of either with
                        ' the same GyoRenban are summed together. Other HyoKbn values group
                        ' only with themselves.
                        If zaiVChohyoOrderExCalRow.HyoKbn = 3 Or _
                           zaiVChohyoOrderExCalRow.HyoKbn = 4 Then

                            ' For example, a line with HyoKbn 4 and GyoRenban 12 gives "(HyoKbn =
                            ' 3 Or HyoKbn = 4) AND GyoRenban = 12", which also picks up HyoKbn 3
                            ' rows with GyoRenban 12.
                            sYM = "(HyoKbn = 3 Or HyoKbn = 4) AND GyoRenban = " & zaiVChohyoOrderExCalRow.GyoRenban
                        Else
                            ' For example, HyoKbn 1 and GyoRenban 5 give "HyoKbn = 1 And GyoRenban
                            ' = 5". The numbers are concatenated without quotes.
                            sYM = "HyoKbn = " & zaiVChohyoOrderExCalRow.HyoKbn & " And GyoRenban = " & zaiVChohyoOrderExCalRow.GyoRenban
                        End If

                        ' The sort has no HyoKbn key. In a 3 and 4 group, element 0 can therefore
                        ' come from either HyoKbn, depending on the code columns.
                        arrDr = DirectCast(zaiVChohyoOrderExCalDs.V_ZaiChohyoOrderEx _
                                        , VZaiChohyoOrderExData.V_ZaiChohyoOrderExDataTable). _
                                Select(sYM _
                                    , "GyoRenban ASC, KamokuCodeChar ASC, GokeiCodeChar ASC")

                        '要素数を求める
                        cnt = arrDr.Length

                        ' The current row always matches its own HyoKbn/GyoRenban filter, so
                        ' cnt is at least 1. This branch is a line with no siblings, and the
                        ' Else branch handles two or more rows sharing one GyoRenban.
                        If cnt.Equals(1) Then
                            ' Local to the path for a line that stands alone. The group path
                            ' builds its own filter in whereClause.
                            Dim whereClouse As String = Nothing

                            ' Budget rows are matched by the line's InyoKamokuNaibuID against
                            ' GokeiNaibuID for this department only. GyoKbn "0" lines look for
                            ' KamokuKbn 0 and GyoKbn "2" lines for KamokuKbn 1. Any other
                            ' GyoKbn gets no KamokuKbn condition.
                            whereClouse = "GokeiNaibuID = " & zaiVChohyoOrderExCalRow.InyoKamokuNaibuID _
                                          & " AND BumonNaibuID = " & bumonInfoRow.BumonNaibuID
                            ' An example of a full filter for a GyoKbn "0" line: "GokeiNaibuID = 7
                            ' AND BumonNaibuID = 3 AND KamokuKbn = 0 AND NenYosanGaku <> 0". Only
                            ' the first matching budget row is used.
                            If zaiVChohyoOrderExCalRow.GyoKbn = "0" Then
                                ' A budget row whose yearly amount is 0 is never matched, even
                                ' if some of its monthly amounts are not zero.
                                whereClouse = whereClouse & " AND KamokuKbn = 0 AND NenYosanGaku <> 0"
                            ElseIf zaiVChohyoOrderExCalRow.GyoKbn = "2" Then
                                ' GyoKbn "2" lines look for KamokuKbn 1 rows, with the same
                                ' non-zero yearly condition.
                                whereClouse = whereClouse & " AND KamokuKbn = 1 AND NenYosanGaku <> 0"
                            End If

                            ' This is the same department-scoped lookup the group path uses, but
                            ' its KamokuKbn condition depends on GyoKbn.
                            zaiBumonGokeiKamokuYosanRow = DirectCast(zaiBumonGokeiKamokuYosanDs.C_ZaiBumonGokeiKamokuYosan _
                                     , DataTable).Select(whereClouse)

                            'データが存在していれば
                            If 1 <= zaiBumonGokeiKamokuYosanRow.Length Then
                                '項付計取込後を設定
                                bumonYosanMeisaiRow = SetYosanMeisaiData(userContext _
                                                                        , bumonYosanMeisaiRow _
                                                                        , bumonYosanHeaderRow _
                                                                        , DirectCast(arrDr _
                                                                        , VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())(0) _
                                                                        , zaiBumonGokeiKamokuYosanRow _
                                                                        , kingakuTanni _
                                                                        , bumonInfoRow.BumonCode _
                                                                        , bumonInfoRow.BumonName)

                                ' SetYosanMeisaiData returns Nothing when every amount in the
                                ' budget row is zero. The freshly created row is then dropped and
                                ' never added.
                                If Not bumonYosanMeisaiRow Is Nothing Then
                                    '項付計取込後を追加
                                    bumonYosanMeisaiDs.C_ZaiBumonYosanMeisai.AddC_ZaiBumonYosanMeisaiRow(bumonYosanMeisaiRow)

                                End If

                            End If
                        Else
                            ' Index over the rows of the group in arrDr.
                            Dim y As Integer

                            '集計用金額のクリア
                            Array.Clear(nenGakuYosanTemp, 0, 13)

                            ' Worked example: a group has three GyoKbn "0" rows. One has a yearly
                            ' budget of 300000, one an "M" budget of 100000, and one has no budget
                            ' row. The sum is 200000, and the third row is deleted from the
                            ' working copy.
                            For y = 0 To arrDr.Length - 1

                                whereClause = Nothing

                                ' Only GyoKbn "0" rows add to the sum or get removed. Rows of
                                ' any other GyoKbn in the group are left in place untouched.
                                If (arrDr(y).GyoKbn.Equals("0")) Then
                                    ' This filter matches the one used for a line that stands
                                    ' alone with GyoKbn "0", including the non-zero yearly
                                    ' condition.
                                    whereClause = "GokeiNaibuID = " & arrDr(y).InyoKamokuNaibuID _
                                                    & " AND BumonNaibuID = " & bumonInfoRow.BumonNaibuID _
                                                    & " AND KamokuKbn = 0 AND NenYosanGaku <> 0"

                                    ' Only the first matched budget row of each source row adds to
                                    ' the sum.
                                    Dim yosanRow As ZaiMsData.CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow() = _
                                                    DirectCast(zaiBumonGokeiKamokuYosanDs.C_ZaiBumonGokeiKamokuYosan, DataTable). _
                                                    Select(whereClause)

                                    'データが存在していれば
                                    If 1 <= yosanRow.Length Then
                                        ' Each source row is signed by its own
                                        ' KamokuTotalSeifuKbn before adding, so a group can
                                        ' mix rows added and subtracted. For example, 300000
                                        ' plus an "M" row of 100000 gives 200000.
                                        If (arrDr(y).KamokuTotalSeifuKbn.Equals("M")) Then
                                            '貸借金額（年度）
                                            nenGakuYosanTemp(0) += (yosanRow(0).NenYosanGaku * -1)

                                            '貸借金額（月次）
                                            For j = 1 To 12
                                                ' Item returns an Object that may be DBNull, so each
                                                ' month is read through NDec before being summed.
                                                nenGakuYosanTemp(j) += (Framework.Library.NullReplace.NDec((yosanRow(0).Item("YosanGaku" & j))) * -1)
                                            Next
                                        Else
                                            '貸借金額（年度）
                                            nenGakuYosanTemp(0) += yosanRow(0).NenYosanGaku

                                            '貸借金額（月次）
                                            For j = 1 To 12
                                                ' The months are read by column name, "YosanGaku1"
                                                ' to "YosanGaku12", so the budget table's columns
                                                ' must follow that pattern.
                                                nenGakuYosanTemp(j) += (Framework.Library.NullReplace.NDec((yosanRow(0).Item("YosanGaku" & j))))
                                            Next
                                        End If
                                    Else
                                        '予算のない行は削除
                                        zaiVChohyoOrderExCalDs.V_ZaiChohyoOrderEx.RemoveV_ZaiChohyoOrderExRow(arrDr(y))

                                        '該当行をスキップ
                                        skipFlg = True

                                    End If
                                End If
                            Next

                            '削除後の行を再取得
                            arrDr = DirectCast(zaiVChohyoOrderExCalDs.V_ZaiChohyoOrderEx _
                                        , VZaiChohyoOrderExData.V_ZaiChohyoOrderExDataTable). _
                                Select(sYM _
                                    , "GyoRenban ASC, KamokuCodeChar ASC, GokeiCodeChar ASC")

                            ' If exactly one GyoKbn "0" row survived the removals, it is
                            ' printed from its own budget row through SetYosanMeisaiData, and
                            ' the sum built in nenGakuYosanTemp is not used.
                            If (arrDr.Length.Equals(1) AndAlso arrDr(0).GyoKbn.Equals("0")) Then
                                ' This survivor passed its own lookup in the loop above, so the
                                ' repeated lookup below finds at least one budget row for
                                ' SetYosanMeisaiData.
                                whereClause = Nothing
                                ' Cleared so that rows from an earlier line cannot be passed by
                                ' mistake.
                                bumonGokeiKamokuYosanRows = Nothing

                                whereClause = "GokeiNaibuID = " & arrDr(0).InyoKamokuNaibuID _
                                             & " AND BumonNaibuID = " & bumonInfoRow.BumonNaibuID _
                                             & " AND KamokuKbn = 0 AND NenYosanGaku <> 0"

                                ' A survivor keeps its own signs and brackets through
                                ' SetYosanMeisaiData, exactly like a line that stands alone.
                                bumonGokeiKamokuYosanRows = DirectCast(zaiBumonGokeiKamokuYosanDs.C_ZaiBumonGokeiKamokuYosan, DataTable) _
                                                    .Select(whereClause)

                                ' The row created for the current line is filled here. The sums in
                                ' nenGakuYosanTemp are left unused.
                                bumonYosanMeisaiRow = SetYosanMeisaiData(userContext _
                                                                         , bumonYosanMeisaiRow _
                                                                         , bumonYosanHeaderRow _
                                                                         , arrDr(0) _
                                                                         , bumonGokeiKamokuYosanRows _
                                                                         , kingakuTanni _
                                                                         , bumonInfoRow.BumonCode _
                                                                         , bumonInfoRow.BumonName)

                                If Not bumonYosanMeisaiRow Is Nothing Then
                                    ' In any case not covered by this branch or the next, such as
                                    ' no rows left or a first row that is not GyoKbn "0", nothing
                                    ' is printed for the group.
                                    bumonYosanMeisaiDs.C_ZaiBumonYosanMeisai.AddC_ZaiBumonYosanMeisaiRow(bumonYosanMeisaiRow)

                                End If

                            ElseIf (arrDr.Length >= 2) AndAlso arrDr(0).GyoKbn.Equals("0") Then

                                '項付計取込後の金額を反映する
                                Dim flg As Boolean = True


                                '金額単位
                                If kingakuTanni.Equals(0) Then
                                    '年金額
                                    bumonYosanMeisaiRow.NenYosanGaku = nenGakuYosanTemp(0)
                                    '月（1月）金額
                                    If bumonYosanHeaderRow.IsTsuki1Null Then
                                        ' flg starts True and means that no month printed. In yen,
                                        ' the yearly sum is stored without any condition. Any
                                        ' month that is valid in the header sets flg to False,
                                        ' even when its sum is 0, so a group that sums to 0 still
                                        ' prints in yen if one month is valid.
                                        bumonYosanMeisaiRow.YosanGaku1 = 0
                                    Else
                                        bumonYosanMeisaiRow.YosanGaku1 = nenGakuYosanTemp(1)
                                        flg = False
                                    End If
                                    '月（2月）金額
                                    If bumonYosanHeaderRow.IsTsuki2Null Then
                                        bumonYosanMeisaiRow.YosanGaku2 = 0
                                    Else
                                        bumonYosanMeisaiRow.YosanGaku2 = nenGakuYosanTemp(2)
                                        flg = False
                                    End If
                                    '月（3月）金額
                                    If bumonYosanHeaderRow.IsTsuki3Null Then
                                        bumonYosanMeisaiRow.YosanGaku3 = 0
                                    Else
                                        bumonYosanMeisaiRow.YosanGaku3 = nenGakuYosanTemp(3)
                                        flg = False
                                    End If
                                    '月（4月）金額
                                    If bumonYosanHeaderRow.IsTsuki4Null Then
                                        bumonYosanMeisaiRow.YosanGaku4 = 0
                                    Else
                                        bumonYosanMeisaiRow.YosanGaku4 = nenGakuYosanTemp(4)
                                        flg = False
                                    End If
                                    '月（5月）金額
                                    If bumonYosanHeaderRow.IsTsuki5Null Then
                                        bumonYosanMeisaiRow.YosanGaku5 = 0
                                    Else
                                        bumonYosanMeisaiRow.YosanGaku5 = nenGakuYosanTemp(5)
                                        flg = False
                                    End If
                                    '月（6月）金額
                                    If bumonYosanHeaderRow.IsTsuki6Null Then
                                        bumonYosanMeisaiRow.YosanGaku6 = 0
                                    Else
                                        bumonYosanMeisaiRow.YosanGaku6 = nenGakuYosanTemp(6)
                                        flg = False
                                    End If
                                    '月（7月）金額
                                    If bumonYosanHeaderRow.IsTsuki7Null Then
                                        bumonYosanMeisaiRow.YosanGaku7 = 0
                                    Else
                                        bumonYosanMeisaiRow.YosanGaku7 = nenGakuYosanTemp(7)
                                        flg = False
                                    End If
                                    '月（8月）金額
                                    If bumonYosanHeaderRow.IsTsuki8Null Then
                                        bumonYosanMeisaiRow.YosanGaku8 = 0
                                    Else
                                        bumonYosanMeisaiRow.YosanGaku8 = nenGakuYosanTemp(8)
                                        flg = False
                                    End If
                                    '月（9月）金額
                                    If bumonYosanHeaderRow.IsTsuki9Null Then
                                        bumonYosanMeisaiRow.YosanGaku9 = 0
                                    Else
                                        bumonYosanMeisaiRow.YosanGaku9 = nenGakuYosanTemp(9)
                                        flg = False
                                    End If
                                    '月（10月）金額
                                    If bumonYosanHeaderRow.IsTsuki10Null Then
                                        bumonYosanMeisaiRow.YosanGaku10 = 0
                                    Else
                                        bumonYosanMeisaiRow.YosanGaku10 = nenGakuYosanTemp(10)
                                        flg = False
                                    End If
                                    '月（11月）金額
                                    If bumonYosanHeaderRow.IsTsuki11Null Then
                                        bumonYosanMeisaiRow.YosanGaku11 = 0
                                    Else
                                        bumonYosanMeisaiRow.YosanGaku11 = nenGakuYosanTemp(11)
                                        flg = False
                                    End If
                                    '月（12月）金額
                                    If bumonYosanHeaderRow.IsTsuki12Null Then
                                        bumonYosanMeisaiRow.YosanGaku12 = 0
                                    Else
                                        bumonYosanMeisaiRow.YosanGaku12 = nenGakuYosanTemp(12)
                                        flg = False
                                    End If
                                Else

                                    '年金額
                                    If Not nenGakuYosanTemp(0).Equals(0D) Then
                                        ' Amounts are divided by 1000 and rounded down to
                                        ' whole thousands, e.g. 1234567 yen becomes 1234.
                                        bumonYosanMeisaiRow.NenYosanGaku = Framework.Library.Math.RoundDown(nenGakuYosanTemp(0) / 1000D, 0)
                                    End If

                                    '月（1月）金額
                                    If bumonYosanHeaderRow.IsTsuki1Null OrElse nenGakuYosanTemp(1).Equals(0) Then
                                        ' In thousands, a yearly sum of 0 leaves NenYosanGaku
                                        ' unassigned. A month clears flg only when it is valid and
                                        ' its sum is not zero. For example, a sum of 999 rounds
                                        ' down to 0 yet still clears flg, so the line prints with
                                        ' 0 in that month.
                                        bumonYosanMeisaiRow.YosanGaku1 = 0
                                    Else
                                        bumonYosanMeisaiRow.YosanGaku1 = Framework.Library.Math.RoundDown(nenGakuYosanTemp(1) / 1000D, 0)
                                        flg = False
                                    End If

                                    '月（2月）金額
                                    If bumonYosanHeaderRow.IsTsuki2Null OrElse nenGakuYosanTemp(2).Equals(0) Then
                                        bumonYosanMeisaiRow.YosanGaku2 = 0
                                    Else
                                        bumonYosanMeisaiRow.YosanGaku2 = Framework.Library.Math.RoundDown(nenGakuYosanTemp(2) / 1000D, 0)
                                        flg = False
                                    End If

                                    '月（3月）金額
                                    If bumonYosanHeaderRow.IsTsuki3Null OrElse nenGakuYosanTemp(3).Equals(0) Then
                                        bumonYosanMeisaiRow.YosanGaku3 = 0
                                    Else
                                        bumonYosanMeisaiRow.YosanGaku3 = Framework.Library.Math.RoundDown(nenGakuYosanTemp(3) / 1000D, 0)
                                        flg = False
                                    End If
                                    '月（4月）金額
                                    If bumonYosanHeaderRow.IsTsuki4Null OrElse nenGakuYosanTemp(4).Equals(0) Then
                                        bumonYosanMeisaiRow.YosanGaku4 = 0
                                    Else
                                        bumonYosanMeisaiRow.YosanGaku4 = Framework.Library.Math.RoundDown(nenGakuYosanTemp(4) / 1000D, 0)
                                        flg = False
                                    End If
                                    '月（5月）金額
                                    If bumonYosanHeaderRow.IsTsuki5Null OrElse nenGakuYosanTemp(5).Equals(0) Then
                                        bumonYosanMeisaiRow.YosanGaku5 = 0
                                    Else
                                        bumonYosanMeisaiRow.YosanGaku5 = Framework.Library.Math.RoundDown(nenGakuYosanTemp(5) / 1000D, 0)
                                        flg = False
                                    End If
                                    '月（6月）金額
                                    If bumonYosanHeaderRow.IsTsuki6Null OrElse nenGakuYosanTemp(6).Equals(0) Then
                                        bumonYosanMeisaiRow.YosanGaku6 = 0
                                    Else
                                        bumonYosanMeisaiRow.YosanGaku6 = Framework.Library.Math.RoundDown(nenGakuYosanTemp(6) / 1000D, 0)
                                        flg = False
                                    End If
                                    '月（7月）金額
                                    If bumonYosanHeaderRow.IsTsuki7Null OrElse nenGakuYosanTemp(7).Equals(0) Then
                                        bumonYosanMeisaiRow.YosanGaku7 = 0
                                    Else
                                        bumonYosanMeisaiRow.YosanGaku7 = Framework.Library.Math.RoundDown(nenGakuYosanTemp(7) / 1000D, 0)
                                        flg = False
                                    End If
                                    '月（8月）金額
                                    If bumonYosanHeaderRow.IsTsuki8Null OrElse nenGakuYosanTemp(8).Equals(0) Then
                                        bumonYosanMeisaiRow.YosanGaku8 = 0
                                    Else
                                        bumonYosanMeisaiRow.YosanGaku8 = Framework.Library.Math.RoundDown(nenGakuYosanTemp(8) / 1000D, 0)
                                        flg = False
                                    End If

                                    '月（9月）金額
                                    If bumonYosanHeaderRow.IsTsuki9Null OrElse nenGakuYosanTemp(9).Equals(0) Then
                                        bumonYosanMeisaiRow.YosanGaku9 = 0
                                    Else
                                        bumonYosanMeisaiRow.YosanGaku9 = Framework.Library.Math.RoundDown(nenGakuYosanTemp(9) / 1000D, 0)
                                        flg = False
                                    End If
                                    '月（10月）金額
                                    If bumonYosanHeaderRow.IsTsuki10Null OrElse nenGakuYosanTemp(10).Equals(0) Then
                                        bumonYosanMeisaiRow.YosanGaku10 = 0
                                    Else
                                        bumonYosanMeisaiRow.YosanGaku10 = Framework.Library.Math.RoundDown(nenGakuYosanTemp(10) / 1000D, 0)
                                        flg = False
                                    End If
                                    '月（11月）金額
                                    If bumonYosanHeaderRow.IsTsuki11Null OrElse nenGakuYosanTemp(11).Equals(0) Then
                                        bumonYosanMeisaiRow.YosanGaku11 = 0
                                    Else
                                        bumonYosanMeisaiRow.YosanGaku11 = Framework.Library.Math.RoundDown(nenGakuYosanTemp(11) / 1000D, 0)
                                        flg = False
                                    End If
                                    '月（12月）金額
                                    If bumonYosanHeaderRow.IsTsuki12Null OrElse nenGakuYosanTemp(12).Equals(0) Then
                                        bumonYosanMeisaiRow.YosanGaku12 = 0
                                    Else
                                        bumonYosanMeisaiRow.YosanGaku12 = Framework.Library.Math.RoundDown(nenGakuYosanTemp(12) / 1000D, 0)
                                        flg = False
                                    End If

                                End If

                                '月のすべての金額が０の時は行を作らない
                                If flg.Equals(True) Then

                                    ' With no printing month, the group yields no detail row. Its
                                    ' extra rows are still deleted below.
                                    bumonYosanMeisaiRow = Nothing

                                Else
                                    '負の貸借金額だったら年度、月次の金額を符号反転
                                    If (zaiVChohyoOrderExCalRow.SeifuKbn.Equals("M")) Then
                                        ' This flip uses the current line's SeifuKbn. Each source
                                        ' row's KamokuTotalSeifuKbn was already applied while
                                        ' summing. For example, a sum of 200000 on a line whose
                                        ' SeifuKbn is "M" prints -200000.
                                        bumonYosanMeisaiRow.NenYosanGaku = bumonYosanMeisaiRow.NenYosanGaku * -1
                                        ' The months are written back by column name, so the same
                                        ' "YosanGaku" naming applies to the detail table.
                                        For j = 1 To 12
                                            ' Item returns an Object, so each month is read
                                            ' through NDec before the sign is flipped.
                                            bumonYosanMeisaiRow.Item("YosanGaku" & j) = Framework.Library.NullReplace.NDec((bumonYosanMeisaiRow.Item("YosanGaku" & j))) * -1
                                        Next
                                    End If


                                    ' The department code set here is what the underline pass
                                    ' later filters on.
                                    bumonYosanMeisaiRow.BumonCode = bumonInfoRow.BumonCode
                                    bumonYosanMeisaiRow.BumonName = bumonInfoRow.BumonName


                                    ' For a 3 and 4 group, the printed HyoKbn is that of the first
                                    ' row in sort order, which can be either value.
                                    bumonYosanMeisaiRow.HyoKbn = arrDr(0).HyoKbn

                                    ' GyoRenban is the same for every row of the group, so element
                                    ' 0 gives the shared value.
                                    bumonYosanMeisaiRow.GyoRenban = arrDr(0).GyoRenban
                                    ' Here RowKbn always receives "0", because this branch
                                    ' requires arrDr(0).GyoKbn "0".
                                    bumonYosanMeisaiRow.RowKbn = arrDr(0).GyoKbn

                                    ymKbn = arrDr(0).NameKakkoKbn
                                    ' NameKakkoKbn values other than "0" to "3" leave both
                                    ' bracket fields unassigned.
                                    Select Case ymKbn
                                        ' The bracket mapping matches the one in
                                        ' SetYosanMeisaiData.
                                        Case "0" '非表示
                                            bumonYosanMeisaiRow.MeishoKakkoKbnHidari = ""

                                            bumonYosanMeisaiRow.MeishoKakkoKbnMigi = ""

                                        Case "1" '【】

                                            bumonYosanMeisaiRow.MeishoKakkoKbnHidari = "【"

                                            bumonYosanMeisaiRow.MeishoKakkoKbnMigi = "】"

                                        Case "2" '[]

                                            bumonYosanMeisaiRow.MeishoKakkoKbnHidari = "〔"

                                            bumonYosanMeisaiRow.MeishoKakkoKbnMigi = "〕"

                                        Case "3" '()

                                            bumonYosanMeisaiRow.MeishoKakkoKbnHidari = "（"

                                            bumonYosanMeisaiRow.MeishoKakkoKbnMigi = "）"

                                    End Select

                                    ' This test always holds on this path because the ElseIf
                                    ' already required it. The detail row is added only inside it.
                                    If (arrDr(0).GyoKbn.Equals("0")) Then

                                        '項名称
                                        If (arrDr(0).NameKbn.Equals("0")) Then
                                            ' A summed line writes the N-prefixed name, code and
                                            ' mark fields, while SetYosanMeisaiData writes the
                                            ' fields without the prefix.
                                            bumonYosanMeisaiRow.NKamokuName = arrDr(0).KamokuHyojiName
                                        Else
                                            bumonYosanMeisaiRow.NKamokuName = arrDr(0).ShiteiHyojiNameH
                                        End If

                                        '項コード
                                        If (arrDr(0).CodeOutputKbn.Equals("1")) Then
                                            ' The code lookup here matches GokeiNaibuID and
                                            ' BumonNaibuID only, with no KamokuKbn or
                                            ' NenYosanGaku condition. If no row matches,
                                            ' NKamokuCode stays unassigned.
                                            bumonGokeiKamokuYosanRows = DirectCast(zaiBumonGokeiKamokuYosanDs.C_ZaiBumonGokeiKamokuYosan, DataTable). _
                                                                Select("GokeiNaibuID = " & arrDr(0).InyoKamokuNaibuID & " And BumonNaibuID = " & bumonInfoRow.BumonNaibuID)
                                            If 0 < bumonGokeiKamokuYosanRows.Length Then
                                                ' The first matching budget row gives the printed
                                                ' code. Its yearly amount and KamokuKbn are not
                                                ' checked.
                                                bumonYosanMeisaiRow.NKamokuCode = bumonGokeiKamokuYosanRows(0).GokeiCode
                                            End If
                                        Else
                                            ' When code output is off, the code column prints
                                            ' the fixed text "****" instead of a code.
                                            bumonYosanMeisaiRow.NKamokuCode = "****"
                                        End If

                                        bumonYosanMeisaiRow.NKasenKbn = arrDr(0).KasenKbn
                                        ' The shading mark takes the underline value as well, as
                                        ' SetYosanMeisaiData does for its own fields.
                                        bumonYosanMeisaiRow.NAmikakeKbn = arrDr(0).KasenKbn

                                        '項付計取込後を追加
                                        bumonYosanMeisaiDs.C_ZaiBumonYosanMeisai.AddC_ZaiBumonYosanMeisaiRow(bumonYosanMeisaiRow)

                                    End If

                                End If

                            End If

                            '2行目以降は項付計取込後にない行なので、項付計計算後から削除
                            For y = 1 To arrDr.Length - 1
                                ' The extra rows are deleted so that the outer loop does not build
                                ' a separate line for each of them. Element 0 stays in the working
                                ' copy. In a 3 and 4 group, rows of the other HyoKbn are deleted
                                ' too.
                                zaiVChohyoOrderExCalDs.V_ZaiChohyoOrderEx.RemoveV_ZaiChohyoOrderExRow(arrDr(y))
                            Next

                        End If

                    End If

                    ' The row is cleared after every line, so a row built for one group is
                    ' never reused for the next.
                    bumonYosanMeisaiRow = Nothing

                    '残りの行がなければ終了
                    If zaiVChohyoOrderExCalDs.V_ZaiChohyoOrderEx.Count - 1 <= k Then
                        ' This check is needed because the For bound was fixed before deletions.
                        ' For example, with 10 rows of which 3 were deleted, the loop stops when k
                        ' reaches 6, since 7 - 1 <= 6.
                        Exit For
                    End If
                Next
            Next

            '部門毎に、次の行の下線区分が大きい場合は引き継ぐ
            For Each bumonInfoRow In cmmZaiKomonsakiBumonInfoDs.M_CmmZaiKomonsakiBumonInfo

                ' The department's code is embedded as a quoted string literal in the filter.
                YosanMeisaiRowArr = DirectCast(bumonYosanMeisaiDs.C_ZaiBumonYosanMeisai, DataTable). _
                    Select("BumonCode = " & "'" & bumonInfoRow.BumonCode & "'")

                ' The loop runs to Length - 2 because each line is compared with its
                ' successor. A department with zero or one detail line is left unchanged.
                For i2 = 0 To YosanMeisaiRowArr.Length - 2

                    ' Each line is compared with its successor's value before that successor is
                    ' changed, so a mark moves back by one line only. For example, KasenKbn values
                    ' 0, 0, 2 become 0, 2, 2, not 2, 2, 2.
                    If (YosanMeisaiRowArr(i2).KasenKbn < YosanMeisaiRowArr(i2 + 1).KasenKbn) Then

                        ' The mark is only raised, never lowered.
                        YosanMeisaiRowArr(i2).KasenKbn = YosanMeisaiRowArr(i2 + 1).KasenKbn

                    End If

                Next

            Next

            '予算見出し作成
            bumonYosanHeaderDs.C_ZaiBumonYosanHeader.AddC_ZaiBumonYosanHeaderRow(bumonYosanHeaderRow)
            ' One header row serves every department. It is added only after all departments
            ' are processed, because its month slots decide which amounts were zeroed.
            printDs.BumonYosanHeaderDs = bumonYosanHeaderDs

            '項付計取込後
            printDs.BumonYosanMeisaiDs = bumonYosanMeisaiDs


            ' The working copy disposed here is the one left from the last department; earlier
            ' copies were replaced without disposal.
            zaiVChohyoOrderExCalDs.Dispose()
            ' The merged layout table can go, since every department's working copy has already
            ' been made.
            zaiVChohyoOrderExAllDs.Dispose()
            ' This disposes the last department's budget dataset only.
            zaiBumonGokeiKamokuYosanDs.Dispose()

        End If

        ' 明細件数ゼロ判定
        If printDs.BumonYosanMeisaiDs.C_ZaiBumonYosanMeisai.Count = 0 Then

            '明細件数ゼロの場合、
            '帳票出力フラグにFalseを設定
            printDs.OutputDataFlg = False

        Else

            '帳票出力フラグにTrueを設定
            printDs.OutputDataFlg = True

        End If

        '出力書式検索
        ZaiOutputStyleDs = New Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiOutputStyleDac(). _
            SelectInfo(userContext.JimushoID _
                , userContext.Komonsaki.NaibuID _
                , Nothing _
                , Nothing _
                , 0)

        ' The output style is attached even when no department was found or no detail was built.
        printDs.OutputStyleDs = ZaiOutputStyleDs

        ' ChohyoNumber is the same constant used to select the layout rows above.
        printDs.ChohyoNumber = ChohyoNumber

        ' OutputDataFlg is True exactly when at least one detail row was added.
        Return printDs

    End Function

    ''' <summary>
    ''' 予算データ設定処理
    ''' </summary>
    ''' <param name="userContext">ログインユーザーの情報</param>
    ''' <param name="yosanMeisaiRow">予算明細行</param>
    ''' <param name="yosanHeaderRow">予算見出し行</param>
    ''' <param name="gyoRenbanRow">行連番行</param>
    ''' <param name="yosanRow">項付計取込後データ</param>
    ''' <param name="kinGakuTanni">金額単位</param>
    ''' <param name="bumonCode">部門コード</param>
    ''' <param name="bumonName">部門名</param>
    ''' <returns>予算明細行</returns>
    ''' <remarks></remarks>
    Private Function SetYosanMeisaiData(ByVal userContext As Framework.Data.UserContextData _
                                , ByVal yosanMeisaiRow As zaiFw2Data.CZaiBumonYosanMeisaiData.C_ZaiBumonYosanMeisaiRow _
                                , ByVal yosanHeaderRow As zaiFw2Data.CZaiBumonYosanHeaderData.C_ZaiBumonYosanHeaderRow _
                                , ByVal gyoRenbanRow As zaiFwData.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow _
                                , ByVal yosanRow As zaiMsData.CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow() _
                                , ByVal kinGakuTanni As Integer _
                                , ByVal bumonCode As String _
                                , ByVal bumonName As String) As zaiFw2Data.CZaiBumonYosanMeisaiData.C_ZaiBumonYosanMeisaiRow

        ' The bracket kind code for this line.
        Dim ymKbn As String

        ' Builds one detail line from the first budget row in yosanRow. It returns Nothing
        ' when yosanRow is empty or when the yearly and all twelve monthly amounts are zero.
        ' The caller adds the row only when it is not Nothing.
        If Not yosanRow.Length.Equals(0) Then


            '全てが０の時は処理を行わない、また次の行へ
            If yosanRow(0).NenYosanGaku.Equals(0) AndAlso _
               yosanRow(0).YosanGaku1.Equals(0) AndAlso _
                yosanRow(0).YosanGaku2.Equals(0) AndAlso _
                yosanRow(0).YosanGaku3.Equals(0) AndAlso _
                yosanRow(0).YosanGaku4.Equals(0) AndAlso _
                yosanRow(0).YosanGaku5.Equals(0) AndAlso _
                yosanRow(0).YosanGaku6.Equals(0) AndAlso _
                yosanRow(0).YosanGaku7.Equals(0) AndAlso _
                yosanRow(0).YosanGaku8.Equals(0) AndAlso _
                yosanRow(0).YosanGaku9.Equals(0) AndAlso _
                yosanRow(0).YosanGaku10.Equals(0) AndAlso _
                yosanRow(0).YosanGaku11.Equals(0) AndAlso _
                yosanRow(0).YosanGaku12.Equals(0) Then

                '計算行の値がすべて０は念のため行わない
                yosanMeisaiRow = Nothing

            Else

                '金額単位
                If kinGakuTanni.Equals(0) Then
                    '年金額
                    yosanMeisaiRow.NenYosanGaku = yosanRow(0).NenYosanGaku
                    '月（1月）金額
                    If yosanHeaderRow.IsTsuki1Null Then
                        ' In yen, a month the header marks invalid prints 0; valid months are
                        ' copied unchanged.
                        yosanMeisaiRow.YosanGaku1 = 0
                    Else
                        ' In yen, a valid month is copied as is, including a zero amount.
                        yosanMeisaiRow.YosanGaku1 = yosanRow(0).YosanGaku1
                    End If
                    '月（2月）金額
                    If yosanHeaderRow.IsTsuki2Null Then
                        yosanMeisaiRow.YosanGaku2 = 0
                    Else
                        yosanMeisaiRow.YosanGaku2 = yosanRow(0).YosanGaku2
                    End If
                    '月（3月）金額
                    If yosanHeaderRow.IsTsuki3Null Then
                        yosanMeisaiRow.YosanGaku3 = 0
                    Else
                        yosanMeisaiRow.YosanGaku3 = yosanRow(0).YosanGaku3
                    End If
                    '月（4月）金額
                    If yosanHeaderRow.IsTsuki4Null Then
                        yosanMeisaiRow.YosanGaku4 = 0
                    Else
                        yosanMeisaiRow.YosanGaku4 = yosanRow(0).YosanGaku4
                    End If
                    '月（5月）金額
                    If yosanHeaderRow.IsTsuki5Null Then
                        yosanMeisaiRow.YosanGaku5 = 0
                    Else
                        yosanMeisaiRow.YosanGaku5 = yosanRow(0).YosanGaku5
                    End If
                    '月（6月）金額
                    If yosanHeaderRow.IsTsuki6Null Then
                        yosanMeisaiRow.YosanGaku6 = 0
                    Else
                        yosanMeisaiRow.YosanGaku6 = yosanRow(0).YosanGaku6
                    End If
                    '月（7月）金額
                    If yosanHeaderRow.IsTsuki7Null Then
                        yosanMeisaiRow.YosanGaku7 = 0
                    Else
                        yosanMeisaiRow.YosanGaku7 = yosanRow(0).YosanGaku7
                    End If
                    '月（8月）金額
                    If yosanHeaderRow.IsTsuki8Null Then
                        yosanMeisaiRow.YosanGaku8 = 0
                    Else
                        yosanMeisaiRow.YosanGaku8 = yosanRow(0).YosanGaku8
                    End If
                    '月（9月）金額
                    If yosanHeaderRow.IsTsuki9Null Then
                        yosanMeisaiRow.NYosanGaku9 = 0
                    Else
                        yosanMeisaiRow.YosanGaku9 = yosanRow(0).YosanGaku9
                    End If
                    '月（10月）金額
                    If yosanHeaderRow.IsTsuki10Null Then
                        yosanMeisaiRow.NYosanGaku10 = 0
                    Else
                        yosanMeisaiRow.YosanGaku10 = yosanRow(0).YosanGaku10
                    End If
                    '月（11月）金額
                    If yosanHeaderRow.IsTsuki11Null Then
                        yosanMeisaiRow.YosanGaku11 = 0
                    Else
                        yosanMeisaiRow.YosanGaku11 = yosanRow(0).YosanGaku11
                    End If
                    '月（12月）金額
                    If yosanHeaderRow.IsTsuki12Null Then
                        yosanMeisaiRow.YosanGaku12 = 0
                    Else
                        yosanMeisaiRow.YosanGaku12 = yosanRow(0).YosanGaku12
                    End If
                Else

                    '年金額
                    If yosanRow(0).IsNenYosanGakuNull OrElse yosanRow(0).NenYosanGaku.Equals(0) Then
                        yosanMeisaiRow.NenYosanGaku = 0
                    Else
                        ' In thousands, amounts round down to whole thousands, e.g. 2500500
                        ' becomes 2500. A null or zero yearly amount prints 0.
                        yosanMeisaiRow.NenYosanGaku = Framework.Library.Math.RoundDown(yosanRow(0).NenYosanGaku / 1000, 0)
                    End If

                    '月（1月）金額
                    If yosanHeaderRow.IsTsuki1Null OrElse yosanRow(0).YosanGaku1.Equals(0) Then
                        ' In thousands, a month that is not valid or has a zero amount prints 0.
                        ' Any other month is divided by 1000 and rounded down.
                        yosanMeisaiRow.YosanGaku1 = 0
                    Else
                        ' For example, 1999 becomes 1, and 999 becomes 0.
                        yosanMeisaiRow.YosanGaku1 = Framework.Library.Math.RoundDown(yosanRow(0).YosanGaku1 / 1000, 0)
                    End If
                    '月（2月）金額
                    If yosanHeaderRow.IsTsuki2Null OrElse yosanRow(0).YosanGaku2.Equals(0) Then
                        yosanMeisaiRow.YosanGaku2 = 0
                    Else
                        yosanMeisaiRow.YosanGaku2 = Framework.Library.Math.RoundDown(yosanRow(0).YosanGaku2 / 1000, 0)
                    End If
                    '月（3月）金額
                    If yosanHeaderRow.IsTsuki3Null OrElse yosanRow(0).YosanGaku3.Equals(0) Then
                        yosanMeisaiRow.YosanGaku3 = 0
                    Else
                        yosanMeisaiRow.YosanGaku3 = Framework.Library.Math.RoundDown(yosanRow(0).YosanGaku3 / 1000, 0)
                    End If
                    '月（4月）金額
                    If yosanHeaderRow.IsTsuki4Null OrElse yosanRow(0).YosanGaku4.Equals(0) Then
                        yosanMeisaiRow.YosanGaku4 = 0
                    Else
                        yosanMeisaiRow.YosanGaku4 = Framework.Library.Math.RoundDown(yosanRow(0).YosanGaku4 / 1000, 0)
                    End If
                    '月（5月）金額
                    If yosanHeaderRow.IsTsuki5Null OrElse yosanRow(0).YosanGaku5.Equals(0) Then
                        yosanMeisaiRow.YosanGaku5 = 0
                    Else
                        yosanMeisaiRow.YosanGaku5 = Framework.Library.Math.RoundDown(yosanRow(0).YosanGaku5 / 1000, 0)
                    End If
                    '月（6月）金額
                    If yosanHeaderRow.IsTsuki6Null OrElse yosanRow(0).YosanGaku6.Equals(0) Then
                        yosanMeisaiRow.YosanGaku6 = 0
                    Else
                        yosanMeisaiRow.YosanGaku6 = Framework.Library.Math.RoundDown(yosanRow(0).YosanGaku6 / 1000, 0)
                    End If
                    '月（7月）金額
                    If yosanHeaderRow.IsTsuki7Null OrElse yosanRow(0).YosanGaku7.Equals(0) Then
                        yosanMeisaiRow.YosanGaku7 = 0
                    Else
                        yosanMeisaiRow.YosanGaku7 = Framework.Library.Math.RoundDown(yosanRow(0).YosanGaku7 / 1000, 0)
                    End If
                    '月（8月）金額
                    If yosanHeaderRow.IsTsuki8Null OrElse yosanRow(0).YosanGaku8.Equals(0) Then
                        yosanMeisaiRow.YosanGaku8 = 0
                    Else
                        yosanMeisaiRow.YosanGaku8 = Framework.Library.Math.RoundDown(yosanRow(0).YosanGaku8 / 1000, 0)
                    End If
                    '月（9月）金額
                    If yosanHeaderRow.IsTsuki9Null OrElse yosanRow(0).YosanGaku9.Equals(0) Then
                        yosanMeisaiRow.YosanGaku9 = 0
                    Else
                        yosanMeisaiRow.YosanGaku9 = Framework.Library.Math.RoundDown(yosanRow(0).YosanGaku9 / 1000, 0)
                    End If
                    '月（10月）金額
                    If yosanHeaderRow.IsTsuki10Null OrElse yosanRow(0).YosanGaku10.Equals(0) Then
                        yosanMeisaiRow.YosanGaku10 = 0
                    Else
                        yosanMeisaiRow.YosanGaku10 = Framework.Library.Math.RoundDown(yosanRow(0).YosanGaku10 / 1000, 0)
                    End If
                    '月（11月）金額
                    If yosanHeaderRow.IsTsuki11Null OrElse yosanRow(0).YosanGaku11.Equals(0) Then
                        yosanMeisaiRow.YosanGaku11 = 0
                    Else
                        yosanMeisaiRow.YosanGaku11 = Framework.Library.Math.RoundDown(yosanRow(0).YosanGaku11 / 1000, 0)
                    End If
                    '月（12月）金額
                    If yosanHeaderRow.IsTsuki12Null OrElse yosanRow(0).YosanGaku12.Equals(0) Then
                        yosanMeisaiRow.YosanGaku12 = 0
                    Else
                        yosanMeisaiRow.YosanGaku12 = Framework.Library.Math.RoundDown(yosanRow(0).YosanGaku12 / 1000, 0)
                    End If
                End If
                '貸借符号反転
                '貸借金額（年度）
                If gyoRenbanRow.KamokuTotalSeifuKbn.Equals("M") Then
                    ' The line's KamokuTotalSeifuKbn flips every sign first.
                    yosanMeisaiRow.NenYosanGaku = yosanMeisaiRow.NenYosanGaku * -1
                    '貸借金額（月次）
                    yosanMeisaiRow.YosanGaku1 = yosanMeisaiRow.YosanGaku1 * -1
                    ' All twelve months and the year are flipped together, so the signs within one
                    ' line stay consistent with each other.
                    yosanMeisaiRow.YosanGaku2 = yosanMeisaiRow.YosanGaku2 * -1
                    yosanMeisaiRow.YosanGaku3 = yosanMeisaiRow.YosanGaku3 * -1
                    yosanMeisaiRow.YosanGaku4 = yosanMeisaiRow.YosanGaku4 * -1
                    yosanMeisaiRow.YosanGaku5 = yosanMeisaiRow.YosanGaku5 * -1
                    yosanMeisaiRow.YosanGaku6 = yosanMeisaiRow.YosanGaku6 * -1
                    yosanMeisaiRow.YosanGaku7 = yosanMeisaiRow.YosanGaku7 * -1
                    yosanMeisaiRow.YosanGaku8 = yosanMeisaiRow.YosanGaku8 * -1
                    yosanMeisaiRow.YosanGaku9 = yosanMeisaiRow.YosanGaku9 * -1
                    yosanMeisaiRow.YosanGaku10 = yosanMeisaiRow.YosanGaku10 * -1
                    yosanMeisaiRow.YosanGaku11 = yosanMeisaiRow.YosanGaku11 * -1
                    yosanMeisaiRow.YosanGaku12 = yosanMeisaiRow.YosanGaku12 * -1
                End If
                '貸借逆符号
                If gyoRenbanRow.SeifuKbn.Equals("M") Then
                    ' SeifuKbn flips again, so when both are "M" the amounts keep their
                    ' original sign.
                    yosanMeisaiRow.NenYosanGaku = yosanMeisaiRow.NenYosanGaku * -1
                    '貸借金額（月次）
                    yosanMeisaiRow.YosanGaku1 = yosanMeisaiRow.YosanGaku1 * -1
                    ' Example: an amount of 5000 with only KamokuTotalSeifuKbn "M" prints -5000,
                    ' with only SeifuKbn "M" it prints -5000, and with both it prints 5000.
                    yosanMeisaiRow.YosanGaku2 = yosanMeisaiRow.YosanGaku2 * -1
                    yosanMeisaiRow.YosanGaku3 = yosanMeisaiRow.YosanGaku3 * -1
                    yosanMeisaiRow.YosanGaku4 = yosanMeisaiRow.YosanGaku4 * -1
                    yosanMeisaiRow.YosanGaku5 = yosanMeisaiRow.YosanGaku5 * -1
                    yosanMeisaiRow.YosanGaku6 = yosanMeisaiRow.YosanGaku6 * -1
                    yosanMeisaiRow.YosanGaku7 = yosanMeisaiRow.YosanGaku7 * -1
                    yosanMeisaiRow.YosanGaku8 = yosanMeisaiRow.YosanGaku8 * -1
                    yosanMeisaiRow.YosanGaku9 = yosanMeisaiRow.YosanGaku9 * -1
                    yosanMeisaiRow.YosanGaku10 = yosanMeisaiRow.YosanGaku10 * -1
                    yosanMeisaiRow.YosanGaku11 = yosanMeisaiRow.YosanGaku11 * -1
                    yosanMeisaiRow.YosanGaku12 = yosanMeisaiRow.YosanGaku12 * -1

                End If

                ' The department code and name come from the caller's arguments, not from the
                ' budget row.
                yosanMeisaiRow.BumonCode = bumonCode
                yosanMeisaiRow.BumonName = bumonName

                '表区分
                yosanMeisaiRow.HyoKbn = gyoRenbanRow.HyoKbn
                '行連番
                yosanMeisaiRow.GyoRenban = gyoRenbanRow.GyoRenban
                '行区分
                yosanMeisaiRow.RowKbn = gyoRenbanRow.GyoKbn

                ' This uses the same bracket mapping as the summed-line path in CreateReportData.
                ymKbn = gyoRenbanRow.NameKakkoKbn
                Select Case ymKbn
                    Case "0" '非表示
                        yosanMeisaiRow.MeishoKakkoKbnHidari = ""

                        yosanMeisaiRow.MeishoKakkoKbnMigi = ""

                    Case "1" '【】

                        yosanMeisaiRow.MeishoKakkoKbnHidari = "【"

                        yosanMeisaiRow.MeishoKakkoKbnMigi = "】"

                    Case "2" '[]

                        yosanMeisaiRow.MeishoKakkoKbnHidari = "〔"

                        yosanMeisaiRow.MeishoKakkoKbnMigi = "〕"

                    Case "3" '()

                        yosanMeisaiRow.MeishoKakkoKbnHidari = "（"

                        yosanMeisaiRow.MeishoKakkoKbnMigi = "）"

                End Select

                '項名称
                '項コード
                If gyoRenbanRow.GyoKbn.Equals("0") Then
                    '項名称
                    If gyoRenbanRow.NameKbn.Equals("0") Then
                        ' Only GyoKbn "0" lines get a code, taken from the budget row's
                        ' GokeiCode. Other lines show GokeiHyojiName, or the specified name,
                        ' with a null code.
                        yosanMeisaiRow.KamokuName = gyoRenbanRow.KamokuHyojiName
                    Else
                        ' When NameKbn is not "0", the specified name is used for both kinds of
                        ' line.
                        yosanMeisaiRow.KamokuName = gyoRenbanRow.ShiteiHyojiNameH
                    End If
                    '項コード
                    yosanMeisaiRow.KamokuCode = yosanRow(0).GokeiCode.ToString()
                Else
                    '項名称
                    If gyoRenbanRow.NameKbn.Equals("0") Then
                        ' Lines that are not GyoKbn "0" print GokeiHyojiName when NameKbn is "0".
                        yosanMeisaiRow.KamokuName = gyoRenbanRow.GokeiHyojiName
                    Else
                        ' This is the same specified-name field used for GyoKbn "0" lines.
                        yosanMeisaiRow.KamokuName = gyoRenbanRow.ShiteiHyojiNameH
                    End If
                    '項コード
                    yosanMeisaiRow.SetKamokuCodeNull()
                End If

                '下線区分
                yosanMeisaiRow.KasenKbn = gyoRenbanRow.KasenKbn
                '網掛区分（下線区分を設定）
                yosanMeisaiRow.AmikakeKbn = gyoRenbanRow.KasenKbn


            End If

            '項付計取込後データより件数が０件は行を作らない
        Else

            ' No matching budget row means no line is printed.
            yosanMeisaiRow = Nothing

        End If

        ' Returns either Nothing or the same row object that was passed in, now filled in place.
        ' The caller assigns the result back to its own variable and adds the row only when it is
        ' not Nothing.
        Return yosanMeisaiRow
    End Function

End Class
