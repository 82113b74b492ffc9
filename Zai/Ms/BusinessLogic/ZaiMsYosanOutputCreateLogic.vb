Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Ms.Data

''' <summary>
''' RptZaiMsYosanOutputCreateのロジッククラス
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("1.0.6")> _
Public Class ZaiMsYosanOutputCreateLogic
    Inherits BusinessLogicBase

#Region "メソッド"
    ''' <summary>
    ''' 帳票作成対象データを作成します。
    ''' </summary>
    ''' <param name="userContext">共通利用データクラス</param>
    ''' <param name="kiKbn"></param>
    ''' <param name="kingakuTanni"></param>
    ''' <returns>ZaiMsYosanOutputResultData</returns>
    ''' <remarks></remarks>
    Public Function CreateReportData(ByVal userContext As UserContextData, ByVal kiKbn As Integer, _
                                      ByVal kingakuTanni As Integer) _
                                 As ZaiMsYosanOutputResultData
        Dim vYosan As ZaiFw2VChohyoOrderExDac
        ' vChohyoOrderEx is the working table of layout rows that the main loop walks and shrinks;
        ' vChohyoOrderExFull only supplies extra rows to be appended to it.
        Dim vChohyoOrderEx, vChohyoOrderExFull As VZaiChohyoOrderExData
        Dim vChohyoOrderExTime As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
        Dim colName As String
        Dim dd As DateUtil
        Dim Chk1 As Boolean
        Dim firstYearKamokuYosan As CZaiGokeiKamokuYosanData
        ' Holds the layout rows of the current group, sorted by GyoRenban, KamokuCodeChar and
        ' GokeiCodeChar, so element 0 is the row whose kind and names decide how the group line is
        ' printed.
        Dim filterRow As DataRow()
        Dim Era As JapaneseEra
        Dim allYearKamokuYosan As CZaiKamokuYosanData
        ' Holds the budget rows found for the current layout row; only its first element is ever
        ' read, so duplicate matches are ignored.
        Dim ZaiOutputSelectRow As DataRow()
        Dim Tekiyo As String
        Dim i As Integer
        Dim strFilter As String
        Dim strFilter1 As String
        Dim strFilter2 As String
        Dim strFilter3 As String
        ' Reused for two counts: the number of valid month rows for one month number, and later
        ' the number of layout rows in the current group.
        Dim MaxTekiyosu As Integer
        Dim tsukisuCalcLogic As ZaiFwTsukisuCalcLogic
        Dim CZaiTsukisuRow As CZaiTsukisuData
        Dim CZaiTsukisuRowArray As DataRow()
        Dim ZaiYosanMeisaiRow As CZaiYosanMeisaiData.C_ZaiYosanMeisaiRow
        Dim ZaiYosanHeader As CZaiYosanHeaderData
        Dim CZaiYosanHeaderDs As CZaiYosanHeaderData.C_ZaiYosanHeaderRow
        ' Running sums for a multi-row group: slot 0 gets the yearly amount and slots 1 to 12 the
        ' monthly amounts.
        Dim YosanGakuGokei As Decimal()
        Dim v As Integer
        Dim ZaiLogic As ZaiMsYosanLogic
        Dim ZaiMsHankanKbn As Boolean
        Dim ZaiYosanMeisai As CZaiYosanMeisaiData
        Dim zaiYosamMeisaiDrRow As CZaiYosanMeisaiData.C_ZaiYosanMeisaiRow
        Dim ZaiOutputResultData As New ZaiMsYosanOutputResultData

        '---
        ZaiYosanHeader = New CZaiYosanHeaderData
        ' The header row stays detached while its columns are filled and is added to its table
        ' only after all twelve month columns are set.
        CZaiYosanHeaderDs = ZaiYosanHeader.C_ZaiYosanHeader.NewC_ZaiYosanHeaderRow

        '---
        CZaiYosanHeaderDs.KomonsakiCode = userContext.Komonsaki.KomonsakiID
        CZaiYosanHeaderDs.KomonsakiName = userContext.Komonsaki.Name

        '---
        'ヘッダー
        tsukisuCalcLogic = New ZaiFwTsukisuCalcLogic
        ' Only rows with YukoKbn True and the requested kiKbn are used, sorted by Tsukisu so that
        ' the first row is the earliest month of the period.
        CZaiTsukisuRow = tsukisuCalcLogic.GetTsukiInfo(userContext, kiKbn)
        '2011/01/07 #377 ---------------------------------------------------------------------- START
        strFilter = "YukoKbn = True AND kiKbn = " & kiKbn
        '2011/01/07 #377 ---------------------------------------------------------------------- END
        '2011/01/07 #377 ---------------------------------------------------------------------- START
        CZaiTsukisuRowArray = CZaiTsukisuRow.C_ZaiTsukisu.Select(strFilter, "Tsukisu ASC")
        '2011/01/07 #377 ---------------------------------------------------------------------- End
        dd = New DateUtil
        ' Needs at least one valid month row for kiKbn; with none, indexing element 0 throws
        ' IndexOutOfRangeException before any report data is built. The era year and era name come
        ' from that first month's KikanFrom.
        Era = dd.ToJapaneseEra(CType(CZaiTsukisuRowArray(0).Item("KikanFrom"), Date))
        CZaiYosanHeaderDs.Nen = Era.Year
        CZaiYosanHeaderDs.Gengo = Era.Era

        '単位
        If kingakuTanni.Equals(0) Then
            ' Any kingakuTanni other than 0 is treated as thousands, both for this label and for
            ' every amount calculation below.
            CZaiYosanHeaderDs.Tanni = "円"
        Else
            CZaiYosanHeaderDs.Tanni = "千円"
        End If

        '月
        i = 1
        Do
            ' Fills Tsuki1 to Tsuki12 in turn. A month number with no valid row gets a null
            ' column, and a null month column later forces that month's amount to 0 in every
            ' detail row; for example, if Tsukisu 12 has no valid row, every YosanGaku12 on the
            ' report is 0.
            strFilter1 = "Tsukisu = " & i & " AND kiKbn = " & kiKbn & " AND YukoKbn = True "
            CZaiTsukisuRowArray = CZaiTsukisuRow.C_ZaiTsukisu.Select(strFilter1)

            MaxTekiyosu = CZaiTsukisuRowArray.Length
            If MaxTekiyosu.Equals(0) Then
                colName = "Tsuki" + i.ToString
                CZaiYosanHeaderDs(colName) = DBNull.Value
            Else
                colName = "Tsuki" + i.ToString
                ' When several valid rows share a month number, only the first one's Tsuki is
                ' used.
                CZaiYosanHeaderDs(colName) = CZaiTsukisuRowArray(0).Item("Tsuki")
            End If
            strFilter1 = Nothing
            CZaiTsukisuRowArray = Nothing
            i = i + 1
        Loop Until i > 12

        '---
        ZaiYosanHeader.C_ZaiYosanHeader.AddC_ZaiYosanHeaderRow(CZaiYosanHeaderDs)
        'ヘッダ終わり

        '---
        ZaiYosanMeisai = New CZaiYosanMeisaiData

        '---
        vYosan = New ZaiFw2VChohyoOrderExDac
        ' The two reads differ only in their Boolean argument. Rows of the second read are
        ' appended after those of the first, so the walk handles the first set before the second.
        vChohyoOrderEx = CType(vYosan.SelectInfoFw2VChohyoOrderExYosanIchiran(userContext.JimushoID, userContext.Komonsaki.NaibuID, 1, True, Nothing, Nothing, 0), VZaiChohyoOrderExData)
        vChohyoOrderExFull = CType(vYosan.SelectInfoFw2VChohyoOrderExYosanIchiran(userContext.JimushoID, userContext.Komonsaki.NaibuID, 1, False, Nothing, Nothing, 0), VZaiChohyoOrderExData)

        ' ImportRow copies each row into vChohyoOrderEx, which is why the source data set can be
        ' disposed right after.
        For Each vChohyoOrderExTime In vChohyoOrderExFull.V_ZaiChohyoOrderEx.Rows
            vChohyoOrderEx.V_ZaiChohyoOrderEx.ImportRow(vChohyoOrderExTime)
        Next
        vChohyoOrderExFull.Dispose()

        ZaiLogic = New ZaiMsYosanLogic

        '当該年度科目予算
        allYearKamokuYosan = New CZaiKamokuYosanData
        ' Account lines (GyoKbn "0") are priced from these rows by KamokuNaibuID; both budget sets
        ' are matched on the layout row's InyoKamokuNaibuID.
        allYearKamokuYosan = ZaiLogic.GetKamokuYosanInfo(userContext, kiKbn)


        '初年度の任意科目、合計科目予算のデータを取得
        firstYearKamokuYosan = New CZaiGokeiKamokuYosanData
        ' Single lines that are not account rows are priced from these rows by GokeiNaibuID.
        firstYearKamokuYosan = ZaiLogic.GetGokeiKamokuYosanInfo(userContext, kiKbn)

        ' Slot 0 is the yearly sum and slots 1 to 12 are the months; the array is shared by every
        ' multi-row group and cleared before each group.
        YosanGakuGokei = New Decimal(13) {}

        ' The upper bound is fixed when the loop starts, but rows are removed inside the body, so
        ' the exit test at the bottom of the body is what keeps the index inside the shrinking
        ' table.
        For ZaiLogicRecordCnt As Integer = 0 To vChohyoOrderEx.V_ZaiChohyoOrderEx.Count - 1
            ZaiMsHankanKbn = False
            ' The row at the current index changes after removals, because later rows move up into
            ' the freed positions.
            vChohyoOrderExTime = vChohyoOrderEx.V_ZaiChohyoOrderEx(ZaiLogicRecordCnt)

            ' Account rows whose KamokuShiyoKbn is "0" and GyoKbn "2" rows whose GokeiShiyoKbn is
            ' "0" are dropped from the working table; every other row goes on to be printed.
            If vChohyoOrderExTime.GyoKbn.Equals("0") AndAlso vChohyoOrderExTime.KamokuShiyoKbn.Equals("0") Then
                'GyoKbn = 0 AND KamokuShiyoKbn = 0
            ElseIf vChohyoOrderExTime.GyoKbn.Equals("2") AndAlso vChohyoOrderExTime.GokeiShiyoKbn.Equals("0") Then
                'GyoKbn = 2 AND GokeiShiyoKbn = 0
            Else
                GoTo l_Begin
            End If
            ' After removal the next row moves into this index, so the counter steps back by one
            ' and the loop's increment lands on that row instead of skipping it. For example,
            ' removing the row at index 4 sets the counter to 3, and Next brings it back to 4.
            vChohyoOrderEx.V_ZaiChohyoOrderEx.RemoveV_ZaiChohyoOrderExRow(vChohyoOrderExTime)
            ZaiLogicRecordCnt = ZaiLogicRecordCnt - 1
            ZaiMsHankanKbn = True
            ' Jumps past the printing code but still reaches the exit test, which stops the loop
            ' when the removal has left no rows after the current index.
            GoTo l_End

l_Begin:
            ' Both new rows are detached; zaiYosamMeisaiDrRow is the one filled and added, either
            ' by SetYosanMeisaiData or by the group-sum code.
            zaiYosamMeisaiDrRow = ZaiYosanMeisai.C_ZaiYosanMeisai.NewC_ZaiYosanMeisaiRow
            ZaiYosanMeisaiRow = ZaiYosanMeisai.C_ZaiYosanMeisai.NewC_ZaiYosanMeisaiRow

            ' HyoKbn 3 and 4 are grouped together, so rows of either kind with the same GyoRenban
            ' form one group; any other HyoKbn is grouped only with itself.
            If (vChohyoOrderExTime.HyoKbn = 3 Or vChohyoOrderExTime.HyoKbn = 4) Then
                strFilter = "(HyoKbn = 3 Or HyoKbn = 4) AND GyoRenban = " & vChohyoOrderExTime.GyoRenban
            Else
                strFilter = "HyoKbn = " & vChohyoOrderExTime.HyoKbn & " And GyoRenban = " & vChohyoOrderExTime.GyoRenban
            End If

            ' The group always includes the current row, so its length is at least 1.
            filterRow = vChohyoOrderEx.V_ZaiChohyoOrderEx.Select(strFilter, "GyoRenban ASC,KamokuCodeChar ASC,GokeiCodeChar ASC")
            MaxTekiyosu = filterRow.Length

            If MaxTekiyosu.Equals(1) Then
                'Row is 1 -2011/08-------------------------------------
                'GyoKbn = 0(Kamoku Row) AND KamokuNaibuID = InyoKamokuNaibuID
                If CType(filterRow(0), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow).GyoKbn.Equals("0") Then
                    '---
                    strFilter3 = Nothing
                    '2011/01/07 #377 ---------------------------------------------------------------------- START
                    strFilter3 = "KamokuNaibuID =  " & DirectCast(filterRow(0).Item("InyoKamokuNaibuID"), Integer)

                    'Chk6
                    ZaiOutputSelectRow = allYearKamokuYosan.C_ZaiKamokuYosan.Select(strFilter3)

                    ' The sign flip is written into a detached copy of the allYearKamokuYosan row.
                    ' SetYosanMeisaiData reads the flipped amounts from the copy, and later
                    ' rows with the same KamokuNaibuID in this call see the stored amounts.
                    If ZaiOutputSelectRow.Length >= 1 Then
                        ' This pre-flip depends on KamokuTotalSeifuKbn, while SetYosanMeisaiData
                        ' flips again on SeifuKbn. In yen units an account of 50,000 with both
                        ' flags "M" therefore prints as 50,000, and with only this flag as
                        ' -50,000.
                        If CType(filterRow(0), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow).KamokuTotalSeifuKbn.Equals("M") Then
                            'Minus sign
                            Dim minusRow As DataRow = allYearKamokuYosan.C_ZaiKamokuYosan.NewRow()
                            minusRow.ItemArray = ZaiOutputSelectRow(0).ItemArray
                            ZaiOutputSelectRow = New DataRow() {minusRow}
                            ZaiOutputSelectRow(0).Item("NenYosanGaku") = (NullReplace.NDec(ZaiOutputSelectRow(0).Item("NenYosanGaku"))) * -1
                            For v = 1 To 12 Step 1
                                ZaiOutputSelectRow(0).Item("YosanGaku" & v.ToString) = _
                                    (NullReplace.NDec(ZaiOutputSelectRow(0).Item("YosanGaku" & v.ToString))) * -1
                            Next
                        End If
                        '-----
                        ZaiYosanMeisaiRow = SetYosanMeisaiData(userContext, zaiYosamMeisaiDrRow, _
                                                               CZaiYosanHeaderDs, filterRow(0), _
                                                               ZaiOutputSelectRow, kingakuTanni)
                        ' A Nothing result means the budget row held only zero amounts, so such
                        ' accounts print no line.
                        If Not ZaiYosanMeisaiRow Is Nothing Then
                            ZaiYosanMeisai.C_ZaiYosanMeisai.AddC_ZaiYosanMeisaiRow(ZaiYosanMeisaiRow)
                        End If
                    End If
                Else
                    'GokeiNaibuID = InyoKamokuNaibuID
                    '2011/01/07 #377 ---------------------------------------------------------------------- START
                    strFilter2 = "GokeiNaibuID =  " & DirectCast(filterRow(0).Item("InyoKamokuNaibuID"), Integer)
                    '2011/01/07 #377 ---------------------------------------------------------------------- END
                    ZaiOutputSelectRow = firstYearKamokuYosan.C_ZaiGokeiKamokuYosan.Select(strFilter2)
                    ' Unlike the multi-row path, this lookup has no non-zero filter; all-zero rows
                    ' are dropped inside SetYosanMeisaiData instead.
                    If ZaiOutputSelectRow.Length >= 1 Then
                        ZaiYosanMeisaiRow = SetYosanMeisaiData(userContext, zaiYosamMeisaiDrRow, _
                                                               CZaiYosanHeaderDs, filterRow(0), _
                                                               ZaiOutputSelectRow, kingakuTanni)
                        If Not ZaiYosanMeisaiRow Is Nothing Then
                            ZaiYosanMeisai.C_ZaiYosanMeisai.AddC_ZaiYosanMeisaiRow(ZaiYosanMeisaiRow)
                        End If
                    End If
                End If
                'Row is 1 -2011/08-------------------------------------
            Else
                '----
                Array.Clear(YosanGakuGokei, 0, 13)

                ' Only account rows (GyoKbn "0") take part in the sum; rows of other kinds are
                ' neither summed nor removed in this loop.
                For ZaiDataRowCnt As Integer = 0 To filterRow.Length - 1
                    strFilter3 = Nothing
                    ZaiOutputSelectRow = Nothing

                    'Chk5
                    '2011/01/07 #377 ---------------------------------------------------------------------- START
                    If CType(filterRow(ZaiDataRowCnt), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow).GyoKbn.Equals("0") Then
                        ' The non-zero clause means an account whose yearly and monthly amounts
                        ' are all zero finds no match, so its layout row is removed below and adds
                        ' nothing to the sums.
                        strFilter3 = "KamokuNaibuID =  " & DirectCast(filterRow(ZaiDataRowCnt).Item("InyoKamokuNaibuID"), Integer) & " AND (NenYosanGaku <> 0 OR YosanGaku1 <> 0 OR YosanGaku2 <> 0 OR YosanGaku3 <> 0 OR YosanGaku4 <> 0 OR YosanGaku5 <> 0 OR YosanGaku6 <> 0 OR YosanGaku7 <> 0 OR YosanGaku8 <> 0 OR YosanGaku9 <> 0 OR YosanGaku10 <> 0 OR YosanGaku11 <> 0 OR YosanGaku12 <> 0 )"
                        ZaiOutputSelectRow = allYearKamokuYosan.C_ZaiKamokuYosan.Select(strFilter3)
                        '2011/01/07 #377 ---------------------------------------------------------------------- END
                        If ZaiOutputSelectRow.Length >= 1 Then
                            ' The group's amounts are summed into YosanGakuGokei, with "M" rows
                            ' subtracted. For example, an account of 120,000 plus an "M"
                            ' account of 30,000 gives 90,000 in that slot.
                            If CType(filterRow(ZaiDataRowCnt), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow).KamokuTotalSeifuKbn.Equals("M") Then
                                'Minus sign
                                YosanGakuGokei(0) = YosanGakuGokei(0) + _
                                    ((NullReplace.NDec(ZaiOutputSelectRow(0).Item("NenYosanGaku"))) * -1)
                                For t As Integer = 1 To 12 Step 1
                                    YosanGakuGokei(t) = YosanGakuGokei(t) + _
                                        ((NullReplace.NDec(ZaiOutputSelectRow(0).Item("YosanGaku" & t.ToString))) * -1)
                                Next
                            Else
                                YosanGakuGokei(0) = YosanGakuGokei(0) + NullReplace.NDec(ZaiOutputSelectRow(0).Item("NenYosanGaku"))
                                For t As Integer = 1 To 12 Step 1
                                    YosanGakuGokei(t) = YosanGakuGokei(t) + NullReplace.NDec(ZaiOutputSelectRow(0).Item("YosanGaku" & t.ToString))
                                Next
                            End If
                        Else
                            ' IndexOf is read before removal: a row at or before the current index
                            ' shifts the current row up by one, so the counter follows it. With
                            ' the current row at 5, removing index 3 sets the counter to 4;
                            ' removing index 7 changes nothing; removing the current row itself
                            ' sets it to 4 so the next pass reaches the row that followed.
                            If vChohyoOrderEx.V_ZaiChohyoOrderEx.Rows.IndexOf(filterRow(ZaiDataRowCnt)) <= ZaiLogicRecordCnt Then
                                ZaiLogicRecordCnt = ZaiLogicRecordCnt - 1
                            End If
                            ' Removing the account row here also keeps it out of the re-selected
                            ' group below, so an account without any non-zero budget never prints.
                            vChohyoOrderEx.V_ZaiChohyoOrderEx.RemoveV_ZaiChohyoOrderExRow(CType(filterRow(ZaiDataRowCnt), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow))
                            ZaiMsHankanKbn = True
                        End If
                    End If
                Next

                ' The group is read again after the removals. One surviving account row is printed
                ' on its own; two or more, led by an account row, are printed as one summed line;
                ' any other outcome prints nothing for the group.
                filterRow = vChohyoOrderEx.V_ZaiChohyoOrderEx.Select(strFilter, "GyoRenban ASC,KamokuCodeChar ASC,GokeiCodeChar ASC")

                'Chk7-------------------
                If filterRow.Length = 1 AndAlso CType(filterRow(0), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow).GyoKbn.Equals("0") Then
                    '---
                    strFilter3 = Nothing
                    ZaiOutputSelectRow = Nothing
                    '2011/01/07 #377 ---------------------------------------------------------------------- START
                    strFilter3 = "KamokuNaibuID =  " & DirectCast(filterRow(0).Item("InyoKamokuNaibuID"), Integer) & " AND (NenYosanGaku <> 0 OR YosanGaku1 <> 0 OR YosanGaku2 <> 0 OR YosanGaku3 <> 0 OR YosanGaku4 <> 0 OR YosanGaku5 <> 0 OR YosanGaku6 <> 0 OR YosanGaku7 <> 0 OR YosanGaku8 <> 0 OR YosanGaku9 <> 0 OR YosanGaku10 <> 0 OR YosanGaku11 <> 0 OR YosanGaku12 <> 0 )"
                    ' The survivor passed the non-zero lookup in the summing loop, so this lookup
                    ' is expected to find its budget row again.
                    ZaiOutputSelectRow = allYearKamokuYosan.C_ZaiKamokuYosan.Select(strFilter3)
                    '2011/01/07 #377 ---------------------------------------------------------------------- END

                    ZaiYosanMeisaiRow = SetYosanMeisaiData(userContext, zaiYosamMeisaiDrRow, CZaiYosanHeaderDs, filterRow(0), ZaiOutputSelectRow, kingakuTanni)
                    If Not ZaiYosanMeisaiRow Is Nothing Then
                        ZaiYosanMeisai.C_ZaiYosanMeisai.AddC_ZaiYosanMeisaiRow(ZaiYosanMeisaiRow)
                    End If
                ElseIf filterRow.Length >= 2 AndAlso CType(filterRow(0), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow).GyoKbn.Equals("0") Then
                    '------------------
                    Chk1 = True

                    ' In yen units each month with a header label takes the sum even when it is 0,
                    ' and each such month marks the line as having data.
                    If kingakuTanni.Equals(0) Then
                        ' The yearly sum is written without any header check.
                        zaiYosamMeisaiDrRow.NenYosanGaku = YosanGakuGokei(0)

                        If CZaiYosanHeaderDs.IsTsuki1Null Then
                            zaiYosamMeisaiDrRow.YosanGaku1 = 0
                        Else
                            zaiYosamMeisaiDrRow.YosanGaku1 = YosanGakuGokei(1)
                            Chk1 = False
                        End If

                        If CZaiYosanHeaderDs.IsTsuki2Null Then
                            zaiYosamMeisaiDrRow.YosanGaku2 = 0
                        Else
                            zaiYosamMeisaiDrRow.YosanGaku2 = YosanGakuGokei(2)
                            Chk1 = False
                        End If

                        If CZaiYosanHeaderDs.IsTsuki3Null Then
                            zaiYosamMeisaiDrRow.YosanGaku3 = 0
                        Else
                            zaiYosamMeisaiDrRow.YosanGaku3 = YosanGakuGokei(3)
                            Chk1 = False
                        End If

                        If CZaiYosanHeaderDs.IsTsuki4Null Then
                            zaiYosamMeisaiDrRow.YosanGaku4 = 0
                        Else
                            zaiYosamMeisaiDrRow.YosanGaku4 = YosanGakuGokei(4)
                            Chk1 = False
                        End If

                        If CZaiYosanHeaderDs.IsTsuki5Null Then
                            zaiYosamMeisaiDrRow.YosanGaku5 = 0
                        Else
                            zaiYosamMeisaiDrRow.YosanGaku5 = YosanGakuGokei(5)
                            Chk1 = False
                        End If

                        If CZaiYosanHeaderDs.IsTsuki6Null Then
                            zaiYosamMeisaiDrRow.YosanGaku6 = 0
                        Else
                            zaiYosamMeisaiDrRow.YosanGaku6 = YosanGakuGokei(6)
                            Chk1 = False
                        End If

                        If CZaiYosanHeaderDs.IsTsuki7Null Then
                            zaiYosamMeisaiDrRow.YosanGaku7 = 0
                        Else
                            zaiYosamMeisaiDrRow.YosanGaku7 = YosanGakuGokei(7)
                            Chk1 = False
                        End If

                        If CZaiYosanHeaderDs.IsTsuki8Null Then
                            zaiYosamMeisaiDrRow.YosanGaku8 = 0
                        Else
                            zaiYosamMeisaiDrRow.YosanGaku8 = YosanGakuGokei(8)
                            Chk1 = False
                        End If

                        If CZaiYosanHeaderDs.IsTsuki9Null Then
                            zaiYosamMeisaiDrRow.YosanGaku9 = 0
                        Else
                            zaiYosamMeisaiDrRow.YosanGaku9 = YosanGakuGokei(9)
                            Chk1 = False
                        End If

                        If CZaiYosanHeaderDs.IsTsuki10Null Then
                            zaiYosamMeisaiDrRow.YosanGaku10 = 0
                        Else
                            zaiYosamMeisaiDrRow.YosanGaku10 = YosanGakuGokei(10)
                            Chk1 = False
                        End If

                        If CZaiYosanHeaderDs.IsTsuki11Null Then
                            zaiYosamMeisaiDrRow.YosanGaku11 = 0
                        Else
                            zaiYosamMeisaiDrRow.YosanGaku11 = YosanGakuGokei(11)
                            Chk1 = False
                        End If

                        If CZaiYosanHeaderDs.IsTsuki12Null Then
                            zaiYosamMeisaiDrRow.YosanGaku12 = 0
                        Else
                            zaiYosamMeisaiDrRow.YosanGaku12 = YosanGakuGokei(12)
                            Chk1 = False
                        End If
                    Else 'If 千円
                        ' In thousands, a zero yearly sum leaves NenYosanGaku at whatever value
                        ' the new row already holds.
                        If YosanGakuGokei(0).Equals(0) Then
                        Else
                            ' Summing happens before scaling: accounts of 1,500 and 1,600 give
                            ' 3,100, and 3.1 is handed to Math.RoundDown, whereas scaling each
                            ' line first would hand over 1.5 and 1.6.
                            zaiYosamMeisaiDrRow.NenYosanGaku = Math.RoundDown((YosanGakuGokei(0) / 1000), 0)
                        End If

                        ' In thousands a month counts as data only if it has a header label and a
                        ' non-zero sum; both zero and unlabelled months become 0.
                        If CZaiYosanHeaderDs.IsTsuki1Null OrElse YosanGakuGokei(1).Equals(0) Then
                            zaiYosamMeisaiDrRow.YosanGaku1 = 0
                        Else
                            zaiYosamMeisaiDrRow.YosanGaku1 = Math.RoundDown((YosanGakuGokei(1) / 1000), 0)
                            Chk1 = False
                        End If

                        If CZaiYosanHeaderDs.IsTsuki2Null OrElse YosanGakuGokei(2).Equals(0) Then
                            zaiYosamMeisaiDrRow.YosanGaku2 = 0
                        Else
                            zaiYosamMeisaiDrRow.YosanGaku2 = Math.RoundDown((YosanGakuGokei(2) / 1000), 0)
                            Chk1 = False
                        End If

                        If CZaiYosanHeaderDs.IsTsuki3Null OrElse YosanGakuGokei(3).Equals(0) Then
                            zaiYosamMeisaiDrRow.YosanGaku3 = 0
                        Else
                            zaiYosamMeisaiDrRow.YosanGaku3 = Math.RoundDown((YosanGakuGokei(3) / 1000), 0)
                            Chk1 = False
                        End If

                        If CZaiYosanHeaderDs.IsTsuki4Null OrElse YosanGakuGokei(4).Equals(0) Then
                            zaiYosamMeisaiDrRow.YosanGaku4 = 0
                        Else
                            zaiYosamMeisaiDrRow.YosanGaku4 = Math.RoundDown((YosanGakuGokei(4) / 1000), 0)
                            Chk1 = False
                        End If

                        If CZaiYosanHeaderDs.IsTsuki5Null OrElse YosanGakuGokei(5).Equals(0) Then
                            zaiYosamMeisaiDrRow.YosanGaku5 = 0
                        Else
                            zaiYosamMeisaiDrRow.YosanGaku5 = Math.RoundDown((YosanGakuGokei(5) / 1000), 0)
                            Chk1 = False
                        End If

                        If CZaiYosanHeaderDs.IsTsuki6Null OrElse YosanGakuGokei(6).Equals(0) Then
                            zaiYosamMeisaiDrRow.YosanGaku6 = 0
                        Else
                            zaiYosamMeisaiDrRow.YosanGaku6 = Math.RoundDown((YosanGakuGokei(6) / 1000), 0)
                            Chk1 = False
                        End If

                        If CZaiYosanHeaderDs.IsTsuki7Null OrElse YosanGakuGokei(7).Equals(0) Then
                            zaiYosamMeisaiDrRow.YosanGaku7 = 0
                        Else
                            zaiYosamMeisaiDrRow.YosanGaku7 = Math.RoundDown((YosanGakuGokei(7) / 1000), 0)
                            Chk1 = False
                        End If

                        If CZaiYosanHeaderDs.IsTsuki8Null OrElse YosanGakuGokei(8).Equals(0) Then
                            zaiYosamMeisaiDrRow.YosanGaku8 = 0
                        Else
                            zaiYosamMeisaiDrRow.YosanGaku8 = Math.RoundDown((YosanGakuGokei(8) / 1000), 0)
                            Chk1 = False
                        End If

                        If CZaiYosanHeaderDs.IsTsuki9Null OrElse YosanGakuGokei(9).Equals(0) Then
                            zaiYosamMeisaiDrRow.YosanGaku9 = 0
                        Else
                            zaiYosamMeisaiDrRow.YosanGaku9 = Math.RoundDown((YosanGakuGokei(9) / 1000), 0)
                            Chk1 = False
                        End If

                        If CZaiYosanHeaderDs.IsTsuki10Null OrElse YosanGakuGokei(10).Equals(0) Then
                            zaiYosamMeisaiDrRow.YosanGaku10 = 0
                        Else
                            zaiYosamMeisaiDrRow.YosanGaku10 = Math.RoundDown((YosanGakuGokei(10) / 1000), 0)
                            Chk1 = False
                        End If

                        If CZaiYosanHeaderDs.IsTsuki11Null OrElse YosanGakuGokei(11).Equals(0) Then
                            zaiYosamMeisaiDrRow.YosanGaku11 = 0
                        Else
                            zaiYosamMeisaiDrRow.YosanGaku11 = Math.RoundDown((YosanGakuGokei(11) / 1000), 0)
                            Chk1 = False
                        End If

                        If CZaiYosanHeaderDs.IsTsuki12Null OrElse YosanGakuGokei(12).Equals(0) Then
                            zaiYosamMeisaiDrRow.YosanGaku12 = 0
                        Else
                            zaiYosamMeisaiDrRow.YosanGaku12 = Math.RoundDown((YosanGakuGokei(12) / 1000), 0)
                            Chk1 = False
                        End If
                    End If

                    ' Chk1 is still True only when no month column received a value, in which case
                    ' the summed line is discarded. In yen units that happens only if all twelve
                    ' header months are null; in thousands also when every monthly sum is zero.
                    If Chk1.Equals(True) Then
                        zaiYosamMeisaiDrRow = Nothing
                    Else
                        '2011/01/07 #377 ---------------------------------------------------------------------- START
                        zaiYosamMeisaiDrRow.HyoKbn = DirectCast(filterRow(0).Item("HyoKbn"), Integer)
                        ' The summed line takes its position and kind from the first row of the
                        ' sorted group.
                        zaiYosamMeisaiDrRow.GyoRenban = DirectCast(filterRow(0).Item("GyoRenban"), Integer)
                        zaiYosamMeisaiDrRow.RowKbn = DirectCast(filterRow(0).Item("GyoKbn"), String)
                        ' NameKakkoKbn "0" to "3" pick no brackets or one of three bracket pairs;
                        ' any other value leaves both bracket columns unassigned.
                        Tekiyo = CType(filterRow(0), _
                                       VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow).NameKakkoKbn
                        If Tekiyo = "0" Then
                            zaiYosamMeisaiDrRow.MeishoKakkoKbnHidari = ""
                            zaiYosamMeisaiDrRow.MeishoKakkoKbnMigi = ""
                        ElseIf Tekiyo = "1" Then
                            zaiYosamMeisaiDrRow.MeishoKakkoKbnHidari = "【"
                            zaiYosamMeisaiDrRow.MeishoKakkoKbnMigi = "】"
                        ElseIf Tekiyo = "2" Then
                            zaiYosamMeisaiDrRow.MeishoKakkoKbnHidari = "〔"
                            zaiYosamMeisaiDrRow.MeishoKakkoKbnMigi = "〕"
                        ElseIf Tekiyo = "3" Then
                            zaiYosamMeisaiDrRow.MeishoKakkoKbnHidari = "（"
                            zaiYosamMeisaiDrRow.MeishoKakkoKbnMigi = "）"
                        End If
                        '---

                        If CType(filterRow(0), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow).GyoKbn.Equals("0") Then

                            If CType(filterRow(0), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow).NameKbn.Equals("0") Then
                                ' The summed line fills the N-prefixed name and code columns,
                                ' while lines built by SetYosanMeisaiData fill KamokuName and
                                ' KamokuCode.
                                zaiYosamMeisaiDrRow.NKamokuName = NullReplace.NStr(filterRow(0).Item("KamokuHyojiName"))
                            Else 'If NameKbn is 1:ShiteiHyojiNameH 
                                zaiYosamMeisaiDrRow.NKamokuName = NullReplace.NStr(filterRow(0).Item("ShiteiHyojiNameH"))
                            End If

                            'kamoku code
                            If CType(filterRow(0), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow).CodeOutputKbn.Equals("1") Then
                                zaiYosamMeisaiDrRow.NKamokuCode = NullReplace.NStr(filterRow(0).Item("KamokuCode"))
                            Else
                                ' When CodeOutputKbn is not "1", the code column shows a fixed
                                ' mask in place of the account code.
                                zaiYosamMeisaiDrRow.NKamokuCode = "****"
                            End If

                            zaiYosamMeisaiDrRow.NKasenKbn = NullReplace.NStr(filterRow(0).Item("KasenKbn"))
                            zaiYosamMeisaiDrRow.NAmikakeKbn = NullReplace.NStr(filterRow(0).Item("KasenKbn"))
                            ' The enclosing check repeats the ElseIf condition, so every summed
                            ' line that passed the Chk1 test is added here.
                            ZaiYosanMeisai.C_ZaiYosanMeisai.AddC_ZaiYosanMeisaiRow(zaiYosamMeisaiDrRow)
                        End If
                    End If
                End If

                ' Every row of the group except the row at the current index is removed, so
                ' later passes do not build the same line again. Only that row stays in the
                ' table, and the index steps back for each removed row at or before it.
                For u As Integer = 0 To filterRow.Length - 1
                    'Chk Current Sort
                    If Not filterRow(u) Is vChohyoOrderExTime Then
                        If vChohyoOrderEx.V_ZaiChohyoOrderEx.Rows.IndexOf(filterRow(u)) <= ZaiLogicRecordCnt Then
                            ZaiLogicRecordCnt = ZaiLogicRecordCnt - 1
                        End If
                        ' Each removed row is deleted by reference, so the positions taken from
                        ' IndexOf just before stay valid for the counter adjustment.
                        vChohyoOrderEx.V_ZaiChohyoOrderEx.RemoveV_ZaiChohyoOrderExRow(CType(filterRow(u), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow))
                    End If
                Next
            End If

' Both joins of the loop body meet here; the working rows are cleared so no detached row carries
' over into the next pass.
l_End:
            '-----
            zaiYosamMeisaiDrRow = Nothing
            ZaiYosanMeisaiRow = Nothing


            ' Stops once the counter reaches the last remaining row, because the fixed upper bound
            ' no longer matches the table after removals. With 10 rows left and the counter at 9
            ' the loop ends; with the counter at 8, the loop's increment processes index 9 first.
            If vChohyoOrderEx.V_ZaiChohyoOrderEx.Count - 1 <= ZaiLogicRecordCnt Then Exit For
        Next
        ' The detail rows live in ZaiYosanMeisai, a separate data set, so the working table and
        ' both budget sets can be released here.
        vChohyoOrderEx.Dispose()

        allYearKamokuYosan.Dispose()
        firstYearKamokuYosan.Dispose()

        'データ処理
        If ZaiYosanMeisai.C_ZaiYosanMeisai.Count.Equals(0) Then
            ' With no detail rows, only this flag is set; the header, detail and output style
            ' members of the result stay unassigned.
            ZaiOutputResultData.OutputDataFlg = False
        Else
            ' Walks forward, giving each row the larger of its own KasenKbn and the next row's
            ' original value. For example, "0", "1", "0" becomes "1", "1", "0"; the last row is
            ' never changed.
            For outputIndex As Integer = 0 To ZaiYosanMeisai.C_ZaiYosanMeisai.Count - 2
                If ZaiYosanMeisai.C_ZaiYosanMeisai(outputIndex).KasenKbn < _
                   ZaiYosanMeisai.C_ZaiYosanMeisai(outputIndex + 1).KasenKbn Then
                    ZaiYosanMeisai.C_ZaiYosanMeisai(outputIndex).KasenKbn = _
                        ZaiYosanMeisai.C_ZaiYosanMeisai(outputIndex + 1).KasenKbn
                End If
            Next

            ' The header data set is returned together with the details, so the month labels and
            ' unit travel with the amounts they describe.
            ZaiOutputResultData.OutputDataFlg = True
            ZaiOutputResultData.ChohyoNumber = 1
            ZaiOutputResultData.YosanHeaderDs = ZaiYosanHeader
            ZaiOutputResultData.YosanMeisaiDs = ZaiYosanMeisai

            Dim ZaiOutputResult As New ZaiOutputStyleData
            Dim ZaiOutputAcc As New ZaiOutputStyleDac
            ' The output style is read for the same office and client as the layout rows and only
            ' when there is data to print.
            ZaiOutputResult = _
                CType(ZaiOutputAcc.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiOutputStyleData)
            ZaiOutputResultData.OutputStyleDs = ZaiOutputResult
        End If
        '-----
        Return ZaiOutputResultData
    End Function

    ''' <summary>
    ''' SetYosanMeisaiDataメソッド
    ''' vChohyoOrderEx objectの値をZaiOutputData object暫用変数に移します
    ''' </summary>
    ''' <param name="yosanMeisaiRow"></param>
    ''' <param name="yosanHeaderRow"></param>
    ''' <param name="gyoRenbanRow"></param>
    ''' <param name="yosanRow"></param>
    ''' <param name="kinGakuTanni"></param>
    ''' <returns>CZaiYosanMeisaiData.C_ZaiYosanMeisaiRow</returns>
    ''' <remarks></remarks>
    Private Overloads Function SetYosanMeisaiData(ByVal userContext As UserContextData, _
                                                  ByVal yosanMeisaiRow As CZaiYosanMeisaiData.C_ZaiYosanMeisaiRow, _
                                   ByVal yosanHeaderRow As CZaiYosanHeaderData.C_ZaiYosanHeaderRow, _
                                   ByVal gyoRenbanRow As DataRow, _
                                   ByVal yosanRow As DataRow(), _
                                   ByVal kinGakuTanni As Integer) As CZaiYosanMeisaiData.C_ZaiYosanMeisaiRow

        ' An empty budget array gives Nothing, so the caller adds no line.
        If Not yosanRow.Length.Equals(0) Then
            ' A budget row whose yearly and twelve monthly amounts all come out as zero through
            ' NullReplace.NDec also gives Nothing.
            If (NullReplace.NDec(yosanRow(0).Item("NenYosanGaku")) = 0 _
                AndAlso NullReplace.NDec(yosanRow(0).Item("YosanGaku1")) = 0 _
                AndAlso NullReplace.NDec(yosanRow(0).Item("YosanGaku2")) = 0 _
                AndAlso NullReplace.NDec(yosanRow(0).Item("YosanGaku3")) = 0 _
                AndAlso NullReplace.NDec(yosanRow(0).Item("YosanGaku4")) = 0 _
                AndAlso NullReplace.NDec(yosanRow(0).Item("YosanGaku5")) = 0 _
                AndAlso NullReplace.NDec(yosanRow(0).Item("YosanGaku6")) = 0 _
                AndAlso NullReplace.NDec(yosanRow(0).Item("YosanGaku7")) = 0 _
                AndAlso NullReplace.NDec(yosanRow(0).Item("YosanGaku8")) = 0 _
                AndAlso NullReplace.NDec(yosanRow(0).Item("YosanGaku9")) = 0 _
                AndAlso NullReplace.NDec(yosanRow(0).Item("YosanGaku10")) = 0 _
                AndAlso NullReplace.NDec(yosanRow(0).Item("YosanGaku11")) = 0 _
                AndAlso NullReplace.NDec(yosanRow(0).Item("YosanGaku12")) = 0) Then
                yosanMeisaiRow = Nothing
            Else
                ' Yen branch: amounts are copied as read, except that a month without a header
                ' label is forced to 0.
                If kinGakuTanni.Equals(0) Then
                    yosanMeisaiRow.NenYosanGaku = NullReplace.NDec(yosanRow(0).Item("NenYosanGaku"))

                    ' Each month is tied to the header's month column of the same number, so a
                    ' month absent from the period shows 0 even when the budget row has an amount.
                    If yosanHeaderRow.IsTsuki1Null Then
                        yosanMeisaiRow.YosanGaku1 = 0
                    Else
                        yosanMeisaiRow.YosanGaku1 = NullReplace.NDec(yosanRow(0).Item("YosanGaku1"))
                    End If

                    If yosanHeaderRow.IsTsuki2Null Then
                        yosanMeisaiRow.YosanGaku2 = 0
                    Else
                        yosanMeisaiRow.YosanGaku2 = NullReplace.NDec(yosanRow(0).Item("YosanGaku2"))
                    End If

                    If yosanHeaderRow.IsTsuki3Null Then
                        yosanMeisaiRow.YosanGaku3 = 0
                    Else
                        yosanMeisaiRow.YosanGaku3 = NullReplace.NDec(yosanRow(0).Item("YosanGaku3"))
                    End If

                    If yosanHeaderRow.IsTsuki4Null Then
                        yosanMeisaiRow.YosanGaku4 = 0
                    Else
                        yosanMeisaiRow.YosanGaku4 = NullReplace.NDec(yosanRow(0).Item("YosanGaku4"))
                    End If

                    If yosanHeaderRow.IsTsuki5Null Then
                        yosanMeisaiRow.YosanGaku5 = 0
                    Else
                        yosanMeisaiRow.YosanGaku5 = NullReplace.NDec(yosanRow(0).Item("YosanGaku5"))
                    End If

                    If yosanHeaderRow.IsTsuki6Null Then
                        yosanMeisaiRow.YosanGaku6 = 0
                    Else
                        yosanMeisaiRow.YosanGaku6 = NullReplace.NDec(yosanRow(0).Item("YosanGaku6"))
                    End If

                    If yosanHeaderRow.IsTsuki7Null Then
                        yosanMeisaiRow.YosanGaku7 = 0
                    Else
                        yosanMeisaiRow.YosanGaku7 = NullReplace.NDec(yosanRow(0).Item("YosanGaku7"))
                    End If

                    If yosanHeaderRow.IsTsuki8Null Then
                        yosanMeisaiRow.YosanGaku8 = 0
                    Else
                        yosanMeisaiRow.YosanGaku8 = NullReplace.NDec(yosanRow(0).Item("YosanGaku8"))
                    End If

                    If yosanHeaderRow.IsTsuki9Null Then
                        yosanMeisaiRow.NYosanGaku9 = 0
                    Else
                        yosanMeisaiRow.YosanGaku9 = NullReplace.NDec(yosanRow(0).Item("YosanGaku9"))
                    End If


                    If yosanHeaderRow.IsTsuki10Null Then
                        yosanMeisaiRow.NYosanGaku10 = 0
                    Else
                        yosanMeisaiRow.YosanGaku10 = NullReplace.NDec(yosanRow(0).Item("YosanGaku10"))
                    End If

                    If yosanHeaderRow.IsTsuki11Null Then
                        yosanMeisaiRow.YosanGaku11 = 0
                    Else
                        yosanMeisaiRow.YosanGaku11 = NullReplace.NDec(yosanRow(0).Item("YosanGaku11"))
                    End If

                    If yosanHeaderRow.IsTsuki12Null Then
                        yosanMeisaiRow.YosanGaku12 = 0
                    Else
                        yosanMeisaiRow.YosanGaku12 = NullReplace.NDec(yosanRow(0).Item("YosanGaku12"))
                    End If
                Else
                    '20110521  #RM0000831 UPD START
                    If yosanRow(0).Item("NenYosanGaku") Is DBNull.Value OrElse _
                         DirectCast(yosanRow(0).Item("NenYosanGaku"), Decimal).Equals(0) Then
                        ' Thousands branch: a DBNull or zero yearly amount becomes 0; otherwise
                        ' the amount divided by 1000 is passed to Math.RoundDown with zero digits.
                        yosanMeisaiRow.NenYosanGaku = 0
                    Else
                        ' DirectCast requires the column to hold a boxed Decimal; any other stored
                        ' type throws InvalidCastException.
                        yosanMeisaiRow.NenYosanGaku = Math.RoundDown((DirectCast(yosanRow(0).Item("NenYosanGaku"), Decimal) / 1000), 0)
                    End If


                    ' A month becomes 0 when its header label is missing or its amount is DBNull
                    ' or zero; otherwise it is scaled like the yearly amount, so 1,234,567 hands
                    ' 1234.567 to Math.RoundDown.
                    If yosanHeaderRow.IsTsuki1Null OrElse yosanRow(0).Item("YosanGaku1") Is DBNull.Value OrElse _
                        DirectCast(yosanRow(0).Item("YosanGaku1"), Decimal).Equals(0) Then
                        yosanMeisaiRow.YosanGaku1 = 0
                    Else
                        yosanMeisaiRow.YosanGaku1 = Math.RoundDown((DirectCast(yosanRow(0).Item("YosanGaku1"), Decimal) / 1000), 0)
                    End If

                    If yosanHeaderRow.IsTsuki2Null OrElse yosanRow(0).Item("YosanGaku2") Is DBNull.Value OrElse _
                         DirectCast(yosanRow(0).Item("YosanGaku2"), Decimal).Equals(0) Then
                        yosanMeisaiRow.YosanGaku2 = 0
                    Else
                        yosanMeisaiRow.YosanGaku2 = Math.RoundDown((DirectCast(yosanRow(0).Item("YosanGaku2"), Decimal) / 1000), 0)
                    End If

                    If yosanHeaderRow.IsTsuki3Null OrElse yosanRow(0).Item("YosanGaku3") Is DBNull.Value OrElse _
                         DirectCast(yosanRow(0).Item("YosanGaku3"), Decimal).Equals(0) Then
                        yosanMeisaiRow.YosanGaku3 = 0
                    Else
                        yosanMeisaiRow.YosanGaku3 = Math.RoundDown((DirectCast(yosanRow(0).Item("YosanGaku3"), Decimal) / 1000), 0)
                    End If

                    If yosanHeaderRow.IsTsuki4Null OrElse yosanRow(0).Item("YosanGaku4") Is DBNull.Value OrElse _
                         DirectCast(yosanRow(0).Item("YosanGaku4"), Decimal).Equals(0) Then
                        yosanMeisaiRow.YosanGaku4 = 0
                    Else
                        yosanMeisaiRow.YosanGaku4 = Math.RoundDown((DirectCast(yosanRow(0).Item("YosanGaku4"), Decimal) / 1000), 0)
                    End If

                    If yosanHeaderRow.IsTsuki5Null OrElse yosanRow(0).Item("YosanGaku5") Is DBNull.Value OrElse _
                        DirectCast(yosanRow(0).Item("YosanGaku5"), Decimal).Equals(0) Then
                        yosanMeisaiRow.YosanGaku5 = 0
                    Else
                        yosanMeisaiRow.YosanGaku5 = Math.RoundDown((DirectCast(yosanRow(0).Item("YosanGaku5"), Decimal) / 1000), 0)
                    End If

                    If yosanHeaderRow.IsTsuki6Null OrElse yosanRow(0).Item("YosanGaku6") Is DBNull.Value OrElse _
                       DirectCast(yosanRow(0).Item("YosanGaku6"), Decimal).Equals(0) Then
                        yosanMeisaiRow.YosanGaku6 = 0
                    Else
                        yosanMeisaiRow.YosanGaku6 = Math.RoundDown((DirectCast(yosanRow(0).Item("YosanGaku6"), Decimal) / 1000), 0)
                    End If

                    If yosanHeaderRow.IsTsuki7Null OrElse yosanRow(0).Item("YosanGaku7") Is DBNull.Value OrElse _
                      DirectCast(yosanRow(0).Item("YosanGaku7"), Decimal).Equals(0) Then
                        yosanMeisaiRow.YosanGaku7 = 0
                    Else
                        yosanMeisaiRow.YosanGaku7 = Math.RoundDown((DirectCast(yosanRow(0).Item("YosanGaku7"), Decimal) / 1000), 0)
                    End If

                    If yosanHeaderRow.IsTsuki8Null OrElse yosanRow(0).Item("YosanGaku8") Is DBNull.Value OrElse _
                     DirectCast(yosanRow(0).Item("YosanGaku8"), Decimal).Equals(0) Then
                        yosanMeisaiRow.YosanGaku8 = 0
                    Else
                        yosanMeisaiRow.YosanGaku8 = Math.RoundDown((DirectCast(yosanRow(0).Item("YosanGaku8"), Decimal) / 1000), 0)
                    End If

                    If yosanHeaderRow.IsTsuki9Null OrElse yosanRow(0).Item("YosanGaku9") Is DBNull.Value OrElse _
                     DirectCast(yosanRow(0).Item("YosanGaku9"), Decimal).Equals(0) Then
                        yosanMeisaiRow.YosanGaku9 = 0
                    Else
                        yosanMeisaiRow.YosanGaku9 = Math.RoundDown((DirectCast(yosanRow(0).Item("YosanGaku9"), Decimal) / 1000), 0)
                    End If

                    If yosanHeaderRow.IsTsuki10Null OrElse yosanRow(0).Item("YosanGaku10") Is DBNull.Value OrElse _
                     DirectCast(yosanRow(0).Item("YosanGaku10"), Decimal).Equals(0) Then
                        yosanMeisaiRow.YosanGaku10 = 0
                    Else
                        yosanMeisaiRow.YosanGaku10 = Math.RoundDown((DirectCast(yosanRow(0).Item("YosanGaku10"), Decimal) / 1000), 0)
                    End If

                    If yosanHeaderRow.IsTsuki11Null OrElse yosanRow(0).Item("YosanGaku11") Is DBNull.Value OrElse _
                     DirectCast(yosanRow(0).Item("YosanGaku11"), Decimal).Equals(0) Then
                        yosanMeisaiRow.YosanGaku11 = 0
                    Else
                        yosanMeisaiRow.YosanGaku11 = Math.RoundDown((DirectCast(yosanRow(0).Item("YosanGaku11"), Decimal) / 1000), 0)
                    End If

                    If yosanHeaderRow.IsTsuki12Null OrElse yosanRow(0).Item("YosanGaku12") Is DBNull.Value OrElse _
                     DirectCast(yosanRow(0).Item("YosanGaku12"), Decimal).Equals(0) Then
                        yosanMeisaiRow.YosanGaku12 = 0
                    Else
                        yosanMeisaiRow.YosanGaku12 = Math.RoundDown((DirectCast(yosanRow(0).Item("YosanGaku12"), Decimal) / 1000), 0)
                    End If
                    '20110521  #RM0000831 UPD END
                End If

                'rm0003374 13-02-2012 START
                If CType(gyoRenbanRow, VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow).SeifuKbn.Equals("M") Then
                    ' The sign flip on SeifuKbn "M" runs after scaling, so in thousands it applies
                    ' to the value already returned by Math.RoundDown.
                    yosanMeisaiRow.NenYosanGaku = yosanMeisaiRow.NenYosanGaku * -1
                    yosanMeisaiRow.YosanGaku1 = yosanMeisaiRow.YosanGaku1 * -1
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

                ' Position and kind come from the layout row, which lets the report order and
                ' format lines independently of the budget row.
                yosanMeisaiRow.HyoKbn = DirectCast(gyoRenbanRow.Item("HyoKbn"), Integer)
                yosanMeisaiRow.GyoRenban = DirectCast(gyoRenbanRow.Item("GyoRenban"), Integer)
                yosanMeisaiRow.RowKbn = DirectCast(gyoRenbanRow.Item("GyoKbn"), String)
                ' Same bracket rule as the summed line: "0" to "3" select no brackets or one of
                ' three pairs, and any other value leaves both columns unassigned.
                Dim Tekiyo As String = CType(gyoRenbanRow, VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow).NameKakkoKbn
                If Tekiyo = "0" Then
                    yosanMeisaiRow.MeishoKakkoKbnHidari = ""
                    yosanMeisaiRow.MeishoKakkoKbnMigi = ""
                ElseIf Tekiyo = "1" Then
                    yosanMeisaiRow.MeishoKakkoKbnHidari = "【"
                    yosanMeisaiRow.MeishoKakkoKbnMigi = "】"
                ElseIf Tekiyo = "2" Then
                    yosanMeisaiRow.MeishoKakkoKbnHidari = "〔"
                    yosanMeisaiRow.MeishoKakkoKbnMigi = "〕"
                ElseIf Tekiyo = "3" Then
                    yosanMeisaiRow.MeishoKakkoKbnHidari = "（"
                    yosanMeisaiRow.MeishoKakkoKbnMigi = "）"
                End If

                If CType(gyoRenbanRow, VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow).GyoKbn.Equals("0") Then
                    ' For account rows NameKbn "0" uses KamokuHyojiName and any other value uses
                    ' ShiteiHyojiNameH.
                    If CType(gyoRenbanRow, VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow).NameKbn.Equals("0") Then
                        yosanMeisaiRow.KamokuName = NullReplace.NStr(gyoRenbanRow.Item("KamokuHyojiName"))
                    Else
                        yosanMeisaiRow.KamokuName = NullReplace.NStr(gyoRenbanRow.Item("ShiteiHyojiNameH"))
                    End If
                    ' Unlike the summed line, this path always writes the account code without
                    ' masking it.
                    yosanMeisaiRow.KamokuCode = NullReplace.NStr(gyoRenbanRow.Item("KamokuCode"))
                Else
                    If CType(gyoRenbanRow, VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow).NameKbn.Equals("0") Then
                        ' For total rows NameKbn "0" uses GokeiHyojiName and any other value uses
                        ' ShiteiHyojiNameH.
                        yosanMeisaiRow.KamokuName = NullReplace.NStr(gyoRenbanRow.Item("GokeiHyojiName"))
                    Else
                        yosanMeisaiRow.KamokuName = NullReplace.NStr(gyoRenbanRow.Item("ShiteiHyojiNameH"))
                    End If
                    ' Total rows carry no account code, so the column is set to null.
                    yosanMeisaiRow.SetKamokuCodeNull()
                End If

                ' Both KasenKbn and AmikakeKbn of the detail row are filled from the layout row's
                ' KasenKbn column.
                yosanMeisaiRow.KasenKbn = NullReplace.NStr(gyoRenbanRow.Item("KasenKbn"))
                yosanMeisaiRow.AmikakeKbn = NullReplace.NStr(gyoRenbanRow.Item("KasenKbn"))
            End If
        Else
            ' Same outcome as the all-zero case: the caller receives Nothing and adds no line.
            yosanMeisaiRow = Nothing
        End If

        ' On success this is the same detached row the caller passed in, now filled; adding it to
        ' the detail table is left to the caller.
        Return yosanMeisaiRow

    End Function

#End Region

End Class
