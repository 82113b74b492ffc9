' Builds the column headers for a vertical-layout department common-cost report, with one header
' dataset for each month in the requested range. For each month, BumonKamokuYosanHeader walks that
' month's department groups and places each department in a numbered column slot on a header row.
' It starts a new row, numbered through RenBan, whenever maxKesu slots are filled. SetHeaderBumon
' writes one department's code, name, headcount and ratio label into a slot, and SetOtherHeader
' fills the row's remaining fields. Headcounts come from the SetteiKbn rows of the supplied
' headcount table, and when headerFlag is 1 that table is changed in place. In the company-total
' case, slot 1 holds "全社計" and an "その他" slot is placed at an index read from m_sonotaInfoList.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Bm.Data

Partial Public Class ZaiBmSonnekiOutputCreateLogic
    Inherits BusinessLogicBase

#Region "縦持ちフォーマット 部門共通費"

    ''' <summary>部門基本情報設定(項目名出力用)</summary>
    ''' <param name="maxKesu">最大列数</param>
    ''' <param name="bmSonnekiInputData">部門別損益情報計算入力データセット</param>
    ''' <param name="bumonNinzu">部門共通費テーブルデータセット</param>
    ''' <param name="headerFlag">ヘッダーフラグ</param>
    ''' <param name="tsukisuData">改頁用行数算出</param>
    ''' <param name="nendoData">事業年度</param>
    ''' <param name="outputStyleDacData">帳票レイアウトデータセット</param>
    ''' <param name="bumonInfoList">部門情報リスト</param>
    Private Function BumonKamokuYosanHeader(ByVal maxKesu As Integer, _
                                            ByVal bmSonnekiInputData As ZaiBmSonnekiInputData, _
                                            ByVal bumonNinzu As ZaiBumonNinzuMensekiData, _
                                            ByVal headerFlag As Integer, _
                                            ByVal tsukisuData As CZaiTsukisuData, _
                                            ByVal nendoData() As ZaiFw6JigyoNendoData, _
                                            ByVal outputStyleDacData As ZaiOutputStyleData, _
                                            ByVal bumonInfoList As System.Collections.ArrayList) As CZaiBumonSonnekiOutputHeaderData()
        ' Returns an array with one header dataset per month, where element i covers month
        ' TsukisuFrom + i and holds rows in the order they were added.
        Dim bumonNinzuMenseki As ZaiBumonNinzuMensekiData.M_ZaiBumonNinzuMensekiRow()
        Dim zenshaNinzuMenseki As ZaiBumonNinzuMensekiData.M_ZaiBumonNinzuMensekiRow()
        Dim allZenshaNinzuMenseki As ZaiBumonNinzuMensekiData.M_ZaiBumonNinzuMensekiRow()
        Dim bumonSonnekiHeader() As CZaiBumonSonnekiOutputHeaderData
        Dim kesuCount As Integer

        ' kesuCount is the month count minus one, so the array bound is inclusive: TsukisuFrom 4
        ' and TsukisuTo 6 give kesuCount 2 and three datasets, for months 4, 5 and 6.
        kesuCount = bmSonnekiInputData.TsukisuTo - bmSonnekiInputData.TsukisuFrom
        ReDim bumonSonnekiHeader(kesuCount)
        Dim n As Integer = 0
        ' Assigning Nothing to a Decimal gives 0, so the Tsuki13 sum starts from zero.
        Dim all13Ninzu As Decimal = Nothing
        Dim i As Integer
        Dim bumonHeader As CZaiBumonSonnekiOutputHeaderData.C_ZaiBumonSonnekiOutputHeaderRow
        ' Each month needs its own dataset first, because every header row is created by, and
        ' added to, the dataset of the month being built.
        For i = 0 To kesuCount
            bumonSonnekiHeader(i) = New CZaiBumonSonnekiOutputHeaderData()
        Next

        Dim monthCount As Integer
        Dim childCount As Integer

        Dim renCount As Integer
        Dim bumonInfo As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow
        Dim bumonCount As Integer
        Dim zenshaNinzu As Decimal
        Dim bumonCount2 As Integer
        Dim bumonColl As Integer
        Dim tmpBumonList As System.Collections.ArrayList
        Dim headerSet As Boolean
        Dim kesuCount1 As Integer
        Dim header7 As CZaiBumonSonnekiOutputHeaderData.C_ZaiBumonSonnekiOutputHeaderRow
        Dim skipCount As Integer
        Dim tmpHeader As CZaiBumonSonnekiOutputHeaderData.C_ZaiBumonSonnekiOutputHeaderRow

        '期首月をセット
        monthCount = bmSonnekiInputData.TsukisuFrom

        ' Both sums below cover every row of this SetteiKbn. zenshaNinzu is taken for each
        ' month inside the month loop, skipping DBNull months; all13Ninzu is taken here.
        allZenshaNinzuMenseki = bumonNinzu.M_ZaiBumonNinzuMenseki.Select("SetteiKbn = " & headerFlag)
        For n = 0 To allZenshaNinzuMenseki.Length - 1
            all13Ninzu = all13Ninzu + allZenshaNinzuMenseki(n).Tsuki13
        Next

        '初期化
        renCount = 1
        skipCount = 0

        ' The loop index is also the month offset, and monthCount advances in step at the loop's
        ' end, so bumonCount 0 is month TsukisuFrom.
        For bumonCount = 0 To kesuCount
            zenshaNinzu = 0
            For n = 0 To allZenshaNinzuMenseki.Length - 1
                If Not allZenshaNinzuMenseki(n)("Tsuki" & monthCount) Is DBNull.Value Then
                    zenshaNinzu = zenshaNinzu + DirectCast(allZenshaNinzuMenseki(n)("Tsuki" & monthCount), Decimal)
                End If
            Next
            'クラス初期化
            bumonInfoList = New ArrayList

            '取得したその他の値取得
            bumonInfoList = m_bumonInfoList(bumonCount)
            ' The department groups and the slot index for "その他" come from the class fields
            ' m_bumonInfoList and m_sonotaInfoList, indexed by month offset, so both need an entry
            ' for every offset from 0 to kesuCount. The bumonInfoList argument is replaced here
            ' and its passed value is not read.
            skipCount = m_sonotaInfoList(bumonCount)

            ' A fresh row is started for each month, and the first department group keeps filling
            ' this same row, so the total column written below shares it with that group's
            ' departments.
            bumonHeader = bumonSonnekiHeader(bumonCount).C_ZaiBumonSonnekiOutputHeader.NewC_ZaiBumonSonnekiOutputHeaderRow
            ' zenshaFlag is a class-level field reset for each month; it becomes 1 only when the
            ' total column is written, and that later turns on the "その他" slot at the end of each
            ' group.
            zenshaFlag = 0
            renCount = 1
            ' Column 1 becomes the company total only when BumonKbn is 2 and OyaBumonLevel is 9.
            If bmSonnekiInputData.BumonKbn = 2 AndAlso bmSonnekiInputData.OyaBumonLevel = 9 Then
                '全社だけの金額を改持ちフォーマットにセット
                bumonHeader.SetBumonCode1Null()
                bumonHeader.BumonName1 = "全社計"
                For bumonCount2 = 0 To bumonInfoList.Count - 1
                    tmpBumonList = bumonInfoList(bumonCount2)

                    For bumonColl = 0 To tmpBumonList.Count - 1
                        bumonInfo = tmpBumonList(bumonColl)
                        ' Every department of every group is looked up by SetteiKbn and
                        ' BumonNaibuID; when headerFlag is 1, its SetteiKbn 2 row is looked up as
                        ' well so both values are added together.
                        bumonNinzuMenseki = bumonNinzu.M_ZaiBumonNinzuMenseki.Select("SetteiKbn = " & headerFlag & " AND BumonNaibuID = " & bumonInfo.BumonNaibuID)
                        If Not bumonNinzuMenseki Is Nothing AndAlso headerFlag = 1 Then
                            zenshaNinzuMenseki = bumonNinzu.M_ZaiBumonNinzuMenseki.Select("SetteiKbn = " & 2 & " AND BumonNaibuID = " & bumonInfo.BumonNaibuID)
                        Else
                            zenshaNinzuMenseki = Nothing
                        End If

                        Dim ninzu1 As Decimal = 0
                        If Not bumonNinzuMenseki Is Nothing Then
                            ' KiKbn 1 takes the current month's column and any other value takes
                            ' Tsuki13, summed into Ninzu1 across all departments. Example:
                            ' departments with 30 and 50 for the month, plus a SetteiKbn 2 value
                            ' of 10 on the first, give Ninzu1 = 90.
                            If bmSonnekiInputData.KiKbn = 1 Then
                                If Not bumonNinzuMenseki Is Nothing AndAlso Not zenshaNinzuMenseki Is Nothing Then
                                    ninzu1 = NDec(bumonNinzuMenseki(0)("Tsuki" & monthCount)) + NDec(zenshaNinzuMenseki(0)("Tsuki" & monthCount))
                                ElseIf Not bumonNinzuMenseki Is Nothing Then
                                    ninzu1 = NDec(bumonNinzuMenseki(0)("Tsuki" & monthCount))
                                ElseIf Not zenshaNinzuMenseki Is Nothing Then
                                    ninzu1 = NDec(zenshaNinzuMenseki(0)("Tsuki" & monthCount))
                                End If
                                With bumonHeader
                                    .Ninzu1 = .Ninzu1 + ninzu1
                                End With
                            Else
                                If Not bumonNinzuMenseki Is Nothing AndAlso Not zenshaNinzuMenseki Is Nothing Then
                                    ninzu1 = NDec(bumonNinzuMenseki(0).Tsuki13) + NDec(zenshaNinzuMenseki(0).Tsuki13)
                                ElseIf Not bumonNinzuMenseki Is Nothing Then
                                    ninzu1 = NDec(bumonNinzuMenseki(0).Tsuki13)
                                ElseIf Not zenshaNinzuMenseki Is Nothing Then
                                    ninzu1 = NDec(zenshaNinzuMenseki(0).Tsuki13)
                                End If
                                With bumonHeader
                                    .Ninzu1 = .Ninzu1 + ninzu1
                                End With
                            End If
                        End If
                    Next
                Next

                '比率のセット
                If bmSonnekiInputData.ShutsuHiritsu = 1 Then
                    bumonHeader.Hiritsu1 = "部門％"
                Else
                    bumonHeader.Hiritsu1 = "売上比"
                End If
                ' Setting zenshaFlag to 1 and renCount to 2 makes the department columns start at
                ' slot 2, after the total.
                zenshaFlag = zenshaFlag + 1
                renCount = renCount + 1
            End If
            ' childCount is the RenBan row number within this month; it grows with each new group
            ' and with each overflow row.
            childCount = 1
            For bumonCount2 = 0 To bumonInfoList.Count - 1
                headerSet = False

                tmpBumonList = bumonInfoList(bumonCount2)

                ' Each group after the first starts a new row at column 1, so two groups never
                ' share a row.
                If bumonCount2 > 0 Then
                    childCount = childCount + 1
                    renCount = 1
                    bumonHeader = bumonSonnekiHeader(bumonCount).C_ZaiBumonSonnekiOutputHeader.NewC_ZaiBumonSonnekiOutputHeaderRow
                End If

                For bumonColl = 0 To tmpBumonList.Count - 1
                    bumonInfo = tmpBumonList(bumonColl)
                    bumonNinzuMenseki = bumonNinzu.M_ZaiBumonNinzuMenseki.Select("SetteiKbn = " & headerFlag & " AND BumonNaibuID = " & bumonInfo.BumonNaibuID)
                    ' With headerFlag 1, the SetteiKbn 2 value for this month is added into the
                    ' SetteiKbn 1 row itself, changing the caller's table. The total above was
                    ' summed before this step for the same month, so it counts the SetteiKbn 2
                    ' part once; moving that total after this loop would count it twice.
                    If Not bumonNinzuMenseki Is Nothing AndAlso headerFlag = 1 Then
                        zenshaNinzuMenseki = bumonNinzu.M_ZaiBumonNinzuMenseki.Select("SetteiKbn = " & 2 & " AND BumonNaibuid = " & bumonInfo.BumonNaibuID)
                        If Not zenshaNinzuMenseki Is Nothing Then
                            bumonNinzuMenseki(0)("Tsuki" & monthCount) = NDec(bumonNinzuMenseki(0)("Tsuki" & monthCount)) + NDec(zenshaNinzuMenseki(0)("Tsuki" & monthCount))
                        End If
                    End If

                    ' headerSet turns True once this group's first row reaches maxKesu slots;
                    ' after that, departments go into tmpHeader overflow rows.
                    If headerSet = True Then
                        ' renCount exceeds maxKesu only right after a row fills, so the next
                        ' department opens a new row at slot 1 under the next RenBan.
                        If maxKesu < renCount Then
                            tmpHeader = bumonSonnekiHeader(bumonCount).C_ZaiBumonSonnekiOutputHeader.NewC_ZaiBumonSonnekiOutputHeaderRow
                            renCount = 1
                            childCount = childCount + 1
                        End If

                        tmpHeader = SetOtherHeader(tmpHeader, bmSonnekiInputData, tsukisuData, nendoData, monthCount)
                        tmpHeader = SetHeaderBumon(tmpHeader, bmSonnekiInputData, bumonInfo, bumonNinzuMenseki(0), monthCount, renCount)
                        tmpHeader.RenBan = childCount

                        If zenshaFlag = 1 AndAlso bumonColl = tmpBumonList.Count - 1 Then
                            'その他のヘッダーに移る
                            kesuCount1 = (bumonColl + 2) Mod maxKesu
                            If kesuCount1 <> 0 Then
                                ' SetHeaderBumon is called at skipCount to set that slot's Hiritsu
                                ' label; the code, name and headcount it writes there are
                                ' overwritten on the next lines.
                                tmpHeader = SetHeaderBumon(tmpHeader, bmSonnekiInputData, bumonInfo, bumonNinzuMenseki(0), monthCount, skipCount)
                                If bmSonnekiInputData.KiKbn = 1 Then
                                    tmpHeader("Ninzu" & skipCount) = 0
                                Else
                                    tmpHeader("Ninzu" & skipCount) = 0
                                End If
                                tmpHeader("BumonCode" & skipCount) = System.DBNull.Value
                                tmpHeader("BumonName" & skipCount) = "その他"
                            Else
                                'ヘッダーに書き出し
                                header7 = bumonSonnekiHeader(bumonCount).C_ZaiBumonSonnekiOutputHeader.NewC_ZaiBumonSonnekiOutputHeaderRow
                                header7 = SetHeaderBumon(header7, bmSonnekiInputData, bumonInfo, bumonNinzuMenseki(0), monthCount, skipCount)

                                If bmSonnekiInputData.KiKbn = 1 Then
                                    header7("Ninzu" & skipCount) = 0
                                Else
                                    header7("Ninzu" & skipCount) = 0
                                End If
                                header7("BumonCode" & skipCount) = System.DBNull.Value
                                header7("BumonName" & skipCount) = "その他"
                                header7 = SetOtherHeader(header7, bmSonnekiInputData, tsukisuData, nendoData, monthCount)
                                header7.RenBan = childCount + 1
                                bumonSonnekiHeader(bumonCount).C_ZaiBumonSonnekiOutputHeader.AddC_ZaiBumonSonnekiOutputHeaderRow(header7)
                            End If
                        End If

                        ' An overflow row is added when it is full or the group ends; a row that
                        ' is still filling stays in tmpHeader for the next department.
                        If tmpBumonList.Count - 1 = bumonColl OrElse maxKesu <= renCount Then
                            bumonSonnekiHeader(bumonCount).C_ZaiBumonSonnekiOutputHeader.AddC_ZaiBumonSonnekiOutputHeaderRow(tmpHeader)
                        End If
                    Else
                        bumonHeader = SetOtherHeader(bumonHeader, bmSonnekiInputData, tsukisuData, nendoData, monthCount)
                        bumonHeader = SetHeaderBumon(bumonHeader, bmSonnekiInputData, bumonInfo, bumonNinzuMenseki(0), monthCount, renCount)

                        bumonHeader.RenBan = childCount

                        ' The first row is added when it fills exactly. Without a total column,
                        ' the last department of a group also closes a partly filled row; with
                        ' zenshaFlag 1, a partial row is added instead by the "その他" step below.
                        If maxKesu = renCount Then
                            headerSet = True
                            bumonSonnekiHeader(bumonCount).C_ZaiBumonSonnekiOutputHeader.AddC_ZaiBumonSonnekiOutputHeaderRow(bumonHeader)
                        ElseIf bumonColl = tmpBumonList.Count - 1 AndAlso zenshaFlag = 0 Then
                            'このロジックを使用している処理において当処理部分は使用していないためelse文が設定されていない
                            'elseを設定すると使用料年報で数値上の問題が発生するため
                            bumonSonnekiHeader(bumonCount).C_ZaiBumonSonnekiOutputHeader.AddC_ZaiBumonSonnekiOutputHeaderRow(bumonHeader)
                        End If

                        If zenshaFlag = 1 AndAlso bumonColl = tmpBumonList.Count - 1 Then
                            'その他のヘッダーに移る
                            If renCount < maxKesu Then
                                bumonHeader = SetHeaderBumon(bumonHeader, bmSonnekiInputData, bumonInfo, bumonNinzuMenseki(0), monthCount, skipCount)
                                If bmSonnekiInputData.KiKbn = 1 Then
                                    bumonHeader("Ninzu" & skipCount) = 0
                                Else
                                    bumonHeader("Ninzu" & skipCount) = 0
                                End If
                                bumonHeader("BumonCode" & skipCount) = System.DBNull.Value
                                bumonHeader("BumonName" & skipCount) = "その他"
                                bumonSonnekiHeader(bumonCount).C_ZaiBumonSonnekiOutputHeader.AddC_ZaiBumonSonnekiOutputHeaderRow(bumonHeader)
                            Else
                                'ヘッダーに書き出し
                                header7 = bumonSonnekiHeader(bumonCount).C_ZaiBumonSonnekiOutputHeader.NewC_ZaiBumonSonnekiOutputHeaderRow
                                header7 = SetHeaderBumon(header7, bmSonnekiInputData, bumonInfo, bumonNinzuMenseki(0), monthCount, skipCount)

                                If bmSonnekiInputData.KiKbn = 1 Then
                                    ' With KiKbn 1 the remainder is the company total less
                                    ' zenshaNinzu, which holds the sum for the current month.
                                    ' Example: a total of 120 against 100
                                    ' gives 20 for "その他".
                                    header7("Ninzu" & skipCount) = bumonHeader.Ninzu1 - zenshaNinzu
                                Else
                                    ' For KiKbn values other than 1, the remainder subtracts the
                                    ' Tsuki13 sum taken once before the month loop.
                                    header7("Ninzu" & skipCount) = bumonHeader.Ninzu1 - all13Ninzu
                                End If
                                header7("BumonCode" & skipCount) = System.DBNull.Value
                                header7("BumonName" & skipCount) = "その他"
                                header7 = SetOtherHeader(header7, bmSonnekiInputData, tsukisuData, nendoData, monthCount)
                                header7.RenBan = childCount + 1
                                bumonSonnekiHeader(bumonCount).C_ZaiBumonSonnekiOutputHeader.AddC_ZaiBumonSonnekiOutputHeaderRow(header7)
                            End If
                        End If
                    End If
                    ' renCount advances after every department, whichever row it went into, so it
                    ' always points at the next free slot.
                    renCount = renCount + 1
                Next
            Next
            ' Moving to the next month keeps monthCount aligned with the dataset index bumonCount.
            monthCount = monthCount + 1
        Next

        Return bumonSonnekiHeader
    End Function

    ''' <summary>
    ''' 部門別収支計算のヘッダーをセットする
    ''' </summary>
    Private Function SetHeaderBumon(ByVal bumonSonnekiOutputHeaderRow As CZaiBumonSonnekiOutputHeaderData.C_ZaiBumonSonnekiOutputHeaderRow, _
                                     ByVal bmSonnekiInputData As ZaiBmSonnekiInputData, _
                                     ByVal childBumonRow As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow, _
                                     ByVal bumonNinzuRow As ZaiBumonNinzuMensekiData.M_ZaiBumonNinzuMensekiRow, _
                                     ByVal kesuCount As Integer, _
                                     ByVal childCount As Integer) As _
                                      CZaiBumonSonnekiOutputHeaderData.C_ZaiBumonSonnekiOutputHeaderRow

        ' Writes one department into column set childCount of the row, so slot 3 fills BumonCode3,
        ' BumonName3, Ninzu3 and Hiritsu3. Here kesuCount carries the month number and picks
        ' Tsuki{month} when KiKbn is 1, otherwise Tsuki13. The row passed in is changed and
        ' returned as it is.
        bumonSonnekiOutputHeaderRow("BumonCode" & childCount) = childBumonRow.BumonCode
        bumonSonnekiOutputHeaderRow("BumonName" & childCount) = childBumonRow.BumonName
        If bmSonnekiInputData.KiKbn = 1 Then
            bumonSonnekiOutputHeaderRow("Ninzu" & childCount) = bumonNinzuRow("Tsuki" & kesuCount)
        Else
            bumonSonnekiOutputHeaderRow("Ninzu" & childCount) = bumonNinzuRow.Tsuki13
        End If
        ' ShutsuHiritsu 1 labels the slot "部門％" and any other value "売上比", the same rule the total
        ' column follows.
        If bmSonnekiInputData.ShutsuHiritsu = 1 Then
            bumonSonnekiOutputHeaderRow("Hiritsu" & childCount) = "部門％"
        Else
            bumonSonnekiOutputHeaderRow("Hiritsu" & childCount) = "売上比"
        End If

        Return bumonSonnekiOutputHeaderRow
    End Function

#End Region

End Class
