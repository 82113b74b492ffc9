' Builds the detail rows of the department performance evaluation for one month count, all in one
' typed table that the method returns. The report order is sorted by GyoRenban and handled one
' GyoRenban group at a time. For each group, the code fetches balance and budget rows with
' Get...Row helpers and shapes them for the month with Make...Data helpers. It then passes them to
' Set... helpers, which return the detached row that is later added. Class fields carry part of
' the state: kamokuFirstFlag is reset before each column pass, kamokuName is read into the row
' afterwards, and two ID lists decide which lines get extra rows. The closing rows of a layout
' read the already added row of GyoRenban 6 back from the table, so they can only be built after
' that layout's line loop has finished.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library

Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Ms.BusinessLogic

Partial Public Class ZaiBmGyosekiHyokaOutputCreateLogic
    Inherits BusinessLogicBase

#Region "経機評価データの作成 - 明細データの作成(３段目のみ)"

    ''' <summary>
    ''' Builds every detail row for one tsukisu. For each layout in bumonLayout (Renban = index + 1)
    ''' and each report line in GyoRenban order, it adds a D row (Edaban 0) with amounts per column.
    ''' A line that uses a common-cost total also gets an allocation row (Edaban 1). A line that
    ''' uses a performance total gets an E2 row (Edaban 2), plus, when HyojiKingaku is 1, an E3
    ''' difference row and an E4 ratio row (Edaban 3 and 4). After the lines it adds the closing
    ''' rows 11, 50 and 12 and their allocation rows. HyojiKingaku 1 fills the amounts from
    ''' balances; 2 fills them from budgets.
    ''' </summary>
    Private Function MakeGyosekiHyokaOutputMeisai(ByVal userContext As Framework.Data.UserContextData, ByVal bumonLayout() As ArrayList, ByVal gyosekiHyokaInputData As Data.ZaiBmGyosekiHyokaInputData, ByVal tsukisu As Integer, ByVal komonsakiBumonInfoData As Fw.Data.CmmZaiKomonsakiBumonInfoData, ByVal chohyoOrderExData As Fw.Data.VZaiChohyoOrderExData, ByVal kamokuZandakaData As Fw2.Data.CZaiKamokuZandakaData, ByVal gokeiKamokuZandakaData As Fw2.Data.CZaiGokeiKamokuZandakaData, ByVal kamokuYosanData As Ms.Data.CZaiKamokuYosanData, ByVal gokeiKamokuYosanData As Ms.Data.CZaiGokeiKamokuYosanData, ByVal bumonGokeiZandakaData As Fw2.Data.CZaiBumonGokeiZandakaData, ByVal bumonGokeiKamokuYosanData As Ms.Data.CZaiBumonGokeiKamokuYosanData, ByVal syoriKbn As Integer, _
            ByVal uriageGenkaData As Fw.Data.ZaiGokeiKamokuData, _
            ByVal hankanhiData As Fw.Data.ZaiGokeiKamokuData, _
            ByVal tokiSeizoGenkaData As Fw.Data.ZaiGokeiKamokuData, _
            ByVal junUriageData As Fw.Data.ZaiGokeiKamokuData _
        ) As Fw2.Data.CZaiBumonGyosekiHyokaOutputMeisaiData

        ' Every row of every layout goes into this one table. Tsukisu, Renban, GyoRenban and
        ' Edaban tell the rows apart.
        Dim resultData As New Fw2.Data.CZaiBumonGyosekiHyokaOutputMeisaiData

        '３段目のみ
        Dim resultData2 As New Fw2.Data.CZaiBumonGyosekiHyokaOutputMeisaiData

        ' 帳票順序の取得
        Dim chohyoOrderExDr() As Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow = _
            chohyoOrderExData.V_ZaiChohyoOrderEx.Select("", "GyoRenban ASC")

        ' 残高・予算額の作成結果
        Dim junZaiKamokuZandakaData() As Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow = Nothing
        ' These arrays live for the whole method. Each line refreshes only the one that matches
        ' its type (account or total), and the balance arrays only when HyojiKingaku is 1.
        ' Otherwise a Set call gets whatever an earlier line left, or Nothing.
        Dim junZaiGokeiKamokuZandakaData() As Fw2.Data.CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow = Nothing
        ' The two budget arrays are rebuilt in the company-total branch of a line whatever
        ' HyojiKingaku is. So in a layout that has a company-total column, SetZenSyaMeisaiData and
        ' SetZenSyaMeisaiE2Data receive budgets made for the current line in the array that
        ' matches its type.
        Dim zaiKamokuYosanData() As Ms.Data.CZaiKamokuYosanData.C_ZaiKamokuYosanRow = Nothing
        Dim zaiGokeiKamokuYosanData() As Ms.Data.CZaiGokeiKamokuYosanData.C_ZaiGokeiKamokuYosanRow = Nothing
        Dim junZaiBumonGokeiZandakaData() As Fw2.Data.CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow = Nothing
        ' This array has no initializer. The department branches of the D, allocation and E2
        ' passes each assign it from MakeBumonGokeiKamokuYosanData right before passing it on. So
        ' every read sees a value made for the current line and department.
        Dim zaiBumonGokeiKamokuYosanData() As Ms.Data.CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow

        ' ３段目は、部門数分、同じデータを繰り返し出力する。
        For renban As Integer = 0 To bumonLayout.Length - 1

            ' Walks the report order sorted by GyoRenban. The index is also advanced at the end of
            ' the body to skip a line's remaining rows.
            For renban2 As Integer = 0 To chohyoOrderExDr.Length - 1

                ' All report-order rows sharing this GyoRenban form one output line. The set is
                ' never empty, because row renban2 itself matches. Its first row decides the line
                ' type.
                Dim hyojiKamokuDr() As Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow =
                    chohyoOrderExData.V_ZaiChohyoOrderEx.Select("GyoRenban = " & chohyoOrderExDr(renban2).GyoRenban.ToString(), "GyoRenban ASC")

                ' 行区分
                Dim gyoKbn As Integer
                ' gyoKbn is 0 for GyoKbn "0" and 1 for any other value; the department lookups
                ' receive it.
                If hyojiKamokuDr(0).GyoKbn.Equals("0") Then
                    gyoKbn = 0
                Else
                    gyoKbn = 1
                End If

                'データの作成
                '明細０
                Dim zaiBumonGyosekiHyokaOutputMeisaiDRow As Fw2.Data.CZaiBumonGyosekiHyokaOutputMeisaiData.C_ZaiBumonGyosekiHyokaOutputMeisaiRow
                ' The row stays detached until it is added further down. The E rows copy its
                ' values whether or not it is added.
                zaiBumonGyosekiHyokaOutputMeisaiDRow = resultData.C_ZaiBumonGyosekiHyokaOutputMeisai.NewC_ZaiBumonGyosekiHyokaOutputMeisaiRow

                With zaiBumonGyosekiHyokaOutputMeisaiDRow
                    .Tsukisu = tsukisu
                    ' Renban is the 1-based position of the layout in bumonLayout. The closing
                    ' rows and the read-back of row 6 later use the same renban + 1, so the three
                    ' must stay in step.
                    .Renban = renban + 1
                    ' Every row in hyojiKamokuDr has this GyoRenban because the Select filtered on
                    ' it. Index 0 is used only because the set cannot be empty.
                    .GyoRenban = hyojiKamokuDr(0).GyoRenban
                    ' Edaban 0 marks the main row of a line. The allocation, performance,
                    ' difference and ratio rows of the same line use 1 to 4 and share its Tsukisu,
                    ' Renban and GyoRenban.
                    .Edaban = 0
                End With

                ' kamokuFirstFlag is class state; it is set to True before each line's column
                ' pass.
                kamokuFirstFlag = True

                ' 部門総数分まわす
                For renban3 As Integer = 0 To bumonLayout(renban).Count - 1

                    ' Each layout entry is a column heading. Its position goes to SetMeisaiData,
                    ' and its text goes to the department lookups as the department name.
                    Dim bumonName As String = CStr(bumonLayout(renban)(renban3))

                    ' String.Equals compares ordinally and case-sensitively, so only an exact
                    ' "全社計" entry takes the company-total branch. Every other entry is handled as
                    ' a department column.
                    If bumonName.Equals("全社計") Then

                        ' Balances are read only when HyojiKingaku is 1.
                        If gyosekiHyokaInputData.HyojiKingaku = 1 Then

                            ' 純売上高項目による科目残高情報取得
                            Dim junKamokuZandakaDr() As Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow = Nothing
                            Dim junGokeiKamokuZandakaDr() As Fw2.Data.CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow = Nothing

                            '純売上高の残高情報の取得
                            If hyojiKamokuDr(0).GyoKbn.Equals("0") Then

                                ' 科目の場合
                                junKamokuZandakaDr = GetKamokuZandakaRow(hyojiKamokuDr, kamokuZandakaData)
                                ' The result is kept in the method-level array, not a local. The
                                ' E2 pass further down reads it again for the same line without
                                ' fetching balances.
                                junZaiKamokuZandakaData = MakeKamokuZandakaData(tsukisu, hyojiKamokuDr, junKamokuZandakaDr)

                            Else
                                ' 集計の場合
                                junGokeiKamokuZandakaDr = GetGokeiKamokuZandakaRow(hyojiKamokuDr, gokeiKamokuZandakaData)
                                ' Total lines fill only junZaiGokeiKamokuZandakaData.
                                ' junZaiKamokuZandakaData keeps what an earlier account line left,
                                ' and SetZenSyaMeisaiData receives both.
                                junZaiGokeiKamokuZandakaData = MakeGokeiKamokuZandakaData(tsukisu, hyojiKamokuDr, junGokeiKamokuZandakaDr)

                            End If

                        End If

                        '全社計の場合（Ｔ～Ｗ列）
                        Dim kamokuYosanDr() As Ms.Data.CZaiKamokuYosanData.C_ZaiKamokuYosanRow = Nothing
                        Dim gokeiKamokuYosanDr() As Ms.Data.CZaiGokeiKamokuYosanData.C_ZaiGokeiKamokuYosanRow = Nothing

                        ' Budgets are fetched whatever HyojiKingaku is.
                        If hyojiKamokuDr(0).GyoKbn.Equals("0") Then
                            ' 科目の場合
                            kamokuYosanDr = GetKamokuYosanDataRow(hyojiKamokuDr, kamokuYosanData)
                            ' Account lines look up their budget rows through the group's own
                            ' report-order rows. The array shaped for month tsukisu replaces the
                            ' one left by the previous line.
                            zaiKamokuYosanData = MakeKamokuYosanData(tsukisu, hyojiKamokuDr, kamokuYosanDr)
                        Else
                            gokeiKamokuYosanDr = GetGokeiKamokuYosanDataRow(hyojiKamokuDr, gokeiKamokuYosanData)
                            zaiGokeiKamokuYosanData = MakeGokeiKamokuYosanData(tsukisu, hyojiKamokuDr, gokeiKamokuYosanDr)
                        End If

                        ' The Set methods return the row, and the local reference is replaced by
                        ' what they return. The name assignment and the ItemArray copies below use
                        ' that returned row.
                        zaiBumonGyosekiHyokaOutputMeisaiDRow _
                                = SetZenSyaMeisaiData(tsukisu, _
                                gyosekiHyokaInputData, _
                                  hyojiKamokuDr, _
                                  junZaiKamokuZandakaData, _
                                  junZaiGokeiKamokuZandakaData, _
                                  zaiKamokuYosanData, _
                                  zaiGokeiKamokuYosanData, _
                                zaiBumonGyosekiHyokaOutputMeisaiDRow)


                    Else

                        ' 残高データの取得
                        Dim bumonGokeiZandakaDr() As Fw2.Data.CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow = Nothing
                        Dim bumonGokeiKamokuYosanDr() As Ms.Data.CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow = Nothing

                        ' 残高表示の場合のみ
                        If gyosekiHyokaInputData.HyojiKingaku = 1 Then

                            ' 純売上高
                            bumonGokeiZandakaDr = _
                                 GetGokeiKamokuYosanDataRow(bumonName, gyoKbn, hyojiKamokuDr, bumonGokeiZandakaData)
                            ' This is skipped unless HyojiKingaku is 1. In that case SetMeisaiData
                            ' gets the array as last assigned, which is Nothing until the
                            ' allocation-row pass below assigns it.
                            junZaiBumonGokeiZandakaData = _
                                MakeBumonGokeiZandakaData(tsukisu, hyojiKamokuDr, bumonGokeiZandakaDr)

                        End If

                        '予算額の取得
                        bumonGokeiKamokuYosanDr = _
                            GetBumonGokeiKamokuYosanDataRow(bumonName, gyoKbn, hyojiKamokuDr, bumonGokeiKamokuYosanData)
                        ' Department budgets are fetched whatever HyojiKingaku is, as in the
                        ' company-total branch. The lookup receives the department name, gyoKbn
                        ' and the whole group of report-order rows.
                        zaiBumonGokeiKamokuYosanData = _
                            MakeBumonGokeiKamokuYosanData(tsukisu, hyojiKamokuDr, bumonGokeiKamokuYosanDr)

                        '部門別の場合（Ｉ～Ｒ列）
                        zaiBumonGyosekiHyokaOutputMeisaiDRow _
                             = SetMeisaiData(tsukisu, _
                             renban3, _
                             gyosekiHyokaInputData, _
                              hyojiKamokuDr, _
                              junZaiBumonGokeiZandakaData, _
                              zaiBumonGokeiKamokuYosanData, _
                              zaiBumonGyosekiHyokaOutputMeisaiDRow)

                    End If

                Next

                ' KamokuName comes from the class field kamokuName, with half-width and full-width
                ' spaces removed. The field is cleared after each line.
                zaiBumonGyosekiHyokaOutputMeisaiDRow.KamokuName _
                    = Replace(Replace(kamokuName, " ", ""), "　", "")
                ' 明細データの追加
                If gyosekiHyokaInputData.HyojiKingaku = 1 OrElse gyosekiHyokaInputData.HyojiKingaku = 2 AndAlso zaiBumonGyosekiHyokaOutputMeisaiDRow.GyoRenban <> 51 Then
                    ' AndAlso binds tighter than OrElse. The row is therefore added when
                    ' HyojiKingaku is 1, or when it is 2 and GyoRenban is not 51. With any other
                    ' HyojiKingaku it is not added. For example, HyojiKingaku 2 with GyoRenban 51
                    ' leaves the row detached, yet the E rows below still copy its values.
                    resultData.C_ZaiBumonGyosekiHyokaOutputMeisai.AddC_ZaiBumonGyosekiHyokaOutputMeisaiRow(zaiBumonGyosekiHyokaOutputMeisaiDRow)
                End If

                '********************************
                '*********明細１(E列)***************
                '********************************
                Dim existBumon As Boolean = False
                ' The line gets an allocation row when any of its rows' InyoKamokuNaibuID is in
                ' kyoutuuhiGokeiKamokuNaibuID. Exit For leaves only the inner loop, hence the
                ' second check. Each list entry goes through CInt, so an entry that cannot convert
                ' throws.
                For j As Integer = 0 To hyojiKamokuDr.Length - 1

                    ' CInt turns each list entry into an Integer before the comparison, so entries
                    ' held as numeric strings such as "101" match an InyoKamokuNaibuID of 101.
                    For i2 As Integer = 0 To kyoutuuhiGokeiKamokuNaibuID.Count - 1
                        ' Example: with list entries "101" and "205", a group whose second row has
                        ' InyoKamokuNaibuID 205 sets existBumon at j = 1. Both loops then stop
                        ' there.
                        If hyojiKamokuDr(j).InyoKamokuNaibuID = CInt(kyoutuuhiGokeiKamokuNaibuID(i2)) Then
                            existBumon = True
                            Exit For
                        End If
                    Next

                    If existBumon = True Then
                        Exit For
                    End If

                Next

                ' 　区分=12は発生額の4列と残高の行
                If hyojiKamokuDr(0).GyoKbn.Equals("12") OrElse hyojiKamokuDr(0).GyoKbn.Equals("50") Then
                    ' Lines with GyoKbn 12 or 50 get the allocation row even without a match.
                    existBumon = True
                End If

                ' The allocation row is built once per layout and line. In a layout without a
                ' company-total column, slot 1 is not cleared. It keeps the value copied from D
                ' unless SetMeisaiEData writes it.
                If existBumon = True Then

                    Dim zaiBumonGyosekiHyokaOutputMeisaiERow As Fw2.Data.CZaiBumonGyosekiHyokaOutputMeisaiData.C_ZaiBumonGyosekiHyokaOutputMeisaiRow
                    ' The row is made from the same table as D, so the ItemArray copy below lines
                    ' up column for column.
                    zaiBumonGyosekiHyokaOutputMeisaiERow = resultData.C_ZaiBumonGyosekiHyokaOutputMeisai.NewC_ZaiBumonGyosekiHyokaOutputMeisaiRow

                    With zaiBumonGyosekiHyokaOutputMeisaiERow
                        ' ItemArray copies every column of D, including Tsukisu, Renban, GyoRenban
                        ' and all amounts. Only Edaban and the label tell the two rows apart. The
                        ' copied company-total amounts are the reason that column is nulled below.
                        .ItemArray = zaiBumonGyosekiHyokaOutputMeisaiDRow.ItemArray
                        ' Edaban must be changed after the copy, which brought over D's 0. The
                        ' later read-back of row 6 filters on Edaban=0 and takes the first match,
                        ' so a leftover 0 here would be picked up as a D row.
                        .Edaban = 1

                        ' The label depends on HaifuGakuSettei. The amounts are filled per
                        ' department below.
                        If gyosekiHyokaInputData.HaifuGakuSettei = True Then
                            .KamokuName = "(内共通費配賦額)"
                        Else
                            .KamokuName = "(共通費配賦額)"
                        End If

                    End With

                    '部門別の場合（Ｉ～Ｒ列）
                    For c As Integer = 0 To bumonLayout(renban).Count - 1

                        ' This is the same column walk as in the D pass. The position c goes to
                        ' SetMeisaiEData, which returns the row that replaces the local reference.
                        Dim bumonName As String = CStr(bumonLayout(renban)(c))
                        If bumonName.Equals("全社計") Then

                            ' Only slot 1 is cleared, whatever position the company-total column
                            ' has in the layout. This matches the E3 and E4 rows further down,
                            ' where the company total always writes slot 1.
                            zaiBumonGyosekiHyokaOutputMeisaiERow.SetTogetsuKingaku1Null()
                            ' Nulling rather than zeroing leaves the company-total cells of the
                            ' allocation row empty. The month amount, cumulative amount and mark
                            ' of slot 1 are cleared together.
                            zaiBumonGyosekiHyokaOutputMeisaiERow.SetRuikeiKingaku1Null()
                            ' Clearing Kigo1 also removes any mark the copy brought over from D's
                            ' slot 1.
                            zaiBumonGyosekiHyokaOutputMeisaiERow.SetKigo1Null()

                        Else

                            ' 残高データの取得
                            Dim bumonGokeiZandakaDr() As Fw2.Data.CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow = Nothing
                            Dim bumonGokeiKamokuYosanDr() As Ms.Data.CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow = Nothing

                            ' 純売上高
                            bumonGokeiZandakaDr = _
                                 GetGokeiKamokuYosanDataRow(bumonName, gyoKbn, hyojiKamokuDr, bumonGokeiZandakaData)
                            ' Unlike the D pass, balances are fetched here whatever HyojiKingaku
                            ' is.
                            junZaiBumonGokeiZandakaData = _
                                MakeBumonGokeiZandakaData(tsukisu, hyojiKamokuDr, bumonGokeiZandakaDr)

                            '予算額（下計の予算額）の取得
                            bumonGokeiKamokuYosanDr = _
                                GetBumonGokeiKamokuYosanDataRow(bumonName, gyoKbn, hyojiKamokuDr, bumonGokeiKamokuYosanData)
                            ' Budgets are rebuilt per department here, as in the D pass.
                            ' SetMeisaiEData therefore receives balance and budget arrays made for
                            ' this department and line.
                            zaiBumonGokeiKamokuYosanData = _
                                MakeBumonGokeiKamokuYosanData(tsukisu, hyojiKamokuDr, bumonGokeiKamokuYosanDr)

                            '部門別の共通費配賦額の場合
                            zaiBumonGyosekiHyokaOutputMeisaiERow _
                                 = SetMeisaiEData(tsukisu, _
                                 c, _
                                 gyosekiHyokaInputData, _
                                 hyojiKamokuDr, _
                                 junZaiBumonGokeiZandakaData, _
                                 zaiBumonGokeiKamokuYosanData, _
                                 zaiBumonGyosekiHyokaOutputMeisaiERow)


                        End If

                    Next

                    ' The allocation row is added whenever it was built, whatever HyojiKingaku is.
                    ' So with HyojiKingaku 2 and GyoRenban 51, the table can hold Edaban 1 without
                    ' the Edaban 0 row it was copied from.
                    resultData.C_ZaiBumonGyosekiHyokaOutputMeisai.AddC_ZaiBumonGyosekiHyokaOutputMeisaiRow(zaiBumonGyosekiHyokaOutputMeisaiERow)

                End If


                '********************************
                '*********明細２(F～K)列***************
                '********************************

                ' 経機評価表（Ｆ～Ｋ列)
                existBumon = False
                ' The E2 to E4 rows depend only on gyousekiGokeiKamokuNaibuID; GyoKbn 12 and 50
                ' are not forced here.
                For j As Integer = 0 To hyojiKamokuDr.Length - 1

                    For i2 As Integer = 0 To gyousekiGokeiKamokuNaibuID.Count - 1
                        ' This is the same CInt match as above, but against the performance-total
                        ' ID list. A line found in both lists gets Edaban 1 through 4.
                        If hyojiKamokuDr(j).InyoKamokuNaibuID = CInt(gyousekiGokeiKamokuNaibuID(i2)) Then
                            existBumon = True
                            Exit For
                        End If
                    Next

                    If existBumon = True Then
                        Exit For
                    End If

                Next

                ' E2 to E4 are built only for matched lines. Each stays a detached row until the
                ' adds after the column loop.
                If existBumon = True Then

                    Dim zaiBumonGyosekiHyokaOutputMeisaiE2Row As Fw2.Data.CZaiBumonGyosekiHyokaOutputMeisaiData.C_ZaiBumonGyosekiHyokaOutputMeisaiRow
                    Dim zaiBumonGyosekiHyokaOutputMeisaiE3Row As Fw2.Data.CZaiBumonGyosekiHyokaOutputMeisaiData.C_ZaiBumonGyosekiHyokaOutputMeisaiRow
                    Dim zaiBumonGyosekiHyokaOutputMeisaiE4Row As Fw2.Data.CZaiBumonGyosekiHyokaOutputMeisaiData.C_ZaiBumonGyosekiHyokaOutputMeisaiRow

                    ' All three come from the result table, so they share D's column layout for
                    ' the ItemArray copies below.
                    zaiBumonGyosekiHyokaOutputMeisaiE2Row = resultData.C_ZaiBumonGyosekiHyokaOutputMeisai.NewC_ZaiBumonGyosekiHyokaOutputMeisaiRow
                    zaiBumonGyosekiHyokaOutputMeisaiE3Row = resultData.C_ZaiBumonGyosekiHyokaOutputMeisai.NewC_ZaiBumonGyosekiHyokaOutputMeisaiRow
                    zaiBumonGyosekiHyokaOutputMeisaiE4Row = resultData.C_ZaiBumonGyosekiHyokaOutputMeisai.NewC_ZaiBumonGyosekiHyokaOutputMeisaiRow

                    With zaiBumonGyosekiHyokaOutputMeisaiE2Row
                        ' The copy includes the KamokuName that was written to D after its column
                        ' pass, which is why E2's name is nulled next.
                        .ItemArray = zaiBumonGyosekiHyokaOutputMeisaiDRow.ItemArray
                        ' E2 keeps D's amounts but no name; the Set calls below overwrite the
                        ' columns they set.
                        .Edaban = 2
                        .SetKamokuNameNull()
                    End With

                    ' E3 and E4 are copied from E2 before E2 is filled below, so they start with
                    ' D's amounts and no KamokuName. Any slot the loop does not overwrite keeps
                    ' D's value.
                    With zaiBumonGyosekiHyokaOutputMeisaiE3Row
                        .ItemArray = zaiBumonGyosekiHyokaOutputMeisaiE2Row.ItemArray
                        .Edaban = 3
                    End With

                    With zaiBumonGyosekiHyokaOutputMeisaiE4Row
                        .ItemArray = zaiBumonGyosekiHyokaOutputMeisaiE2Row.ItemArray
                        .Edaban = 4
                    End With

                    ' 部門分だけループを行う
                    For renban3 As Integer = 0 To bumonLayout(renban).Count - 1

                        ' Position renban3 chooses the E3 and E4 slot in the Select Case below and
                        ' is also passed to SetMeisaiE2Data.
                        Dim bumonName As String = CStr(bumonLayout(renban)(renban3))

                        ' In the company-total column, the E3 and E4 arithmetic writes slot 1
                        ' whatever position the column has. This matches the slot-1 clearing on
                        ' the allocation row.
                        If bumonName.Equals("全社計") Then

                            ' 科目の場合
                            Dim kamokuYosanDr() As Ms.Data.CZaiKamokuYosanData.C_ZaiKamokuYosanRow = Nothing
                            Dim gokeiKamokuYosanDr() As Ms.Data.CZaiGokeiKamokuYosanData.C_ZaiGokeiKamokuYosanRow = Nothing
                            ' This repeats the D-pass budget fetch for this line. The balance
                            ' arrays are not fetched again.
                            If hyojiKamokuDr(0).GyoKbn.Equals("0") Then
                                kamokuYosanDr = GetKamokuYosanDataRow(hyojiKamokuDr, kamokuYosanData)
                                zaiKamokuYosanData = MakeKamokuYosanData(tsukisu, hyojiKamokuDr, kamokuYosanDr)
                            Else
                                gokeiKamokuYosanDr = GetGokeiKamokuYosanDataRow(hyojiKamokuDr, gokeiKamokuYosanData)
                                zaiGokeiKamokuYosanData = MakeGokeiKamokuYosanData(tsukisu, hyojiKamokuDr, gokeiKamokuYosanDr)
                            End If

                            ' The company-total E2 reuses the balance arrays set in this line's D
                            ' pass; only the budget arrays are fetched again.
                            zaiBumonGyosekiHyokaOutputMeisaiE2Row _
                              = SetZenSyaMeisaiE2Data(tsukisu, _
                              gyosekiHyokaInputData, _
                              hyojiKamokuDr, junZaiKamokuZandakaData, _
                              junZaiGokeiKamokuZandakaData, _
                              zaiKamokuYosanData, _
                              zaiGokeiKamokuYosanData, _
                              zaiBumonGyosekiHyokaOutputMeisaiE2Row)

                            '全社計の場合
                            With zaiBumonGyosekiHyokaOutputMeisaiE3Row
                                ' E3 is D minus E2. E4 is D divided by E2 times 100, passed to
                                ' Math.RoundDown with 2 digits. When E2 is 0 the ratio is left
                                ' null instead of dividing. Example: D 1,500 and E2 1,200 give E3
                                ' 300 and E4 125. The D and E2 values read here must not be null,
                                ' because a typed row getter throws StrongTypingException on
                                ' DBNull.
                                .TogetsuKingaku1 = _
                                zaiBumonGyosekiHyokaOutputMeisaiDRow.TogetsuKingaku1 - zaiBumonGyosekiHyokaOutputMeisaiE2Row.TogetsuKingaku1
                                .RuikeiKingaku1 = _
                                zaiBumonGyosekiHyokaOutputMeisaiDRow.RuikeiKingaku1 - zaiBumonGyosekiHyokaOutputMeisaiE2Row.RuikeiKingaku1
                            End With

                            ' Example: D 900 and E2 600 give E3 300 and E4 150. D 900 and E2 0
                            ' give E3 900 and a null E4.
                            If zaiBumonGyosekiHyokaOutputMeisaiE2Row.TogetsuKingaku1 = 0 Then
                                ' Null rather than 0 keeps a missing comparison apart from a true
                                ' ratio of 0, which comes out when D is 0 and E2 is not.
                                zaiBumonGyosekiHyokaOutputMeisaiE4Row.SetTogetsuKingaku1Null()
                            Else
                                zaiBumonGyosekiHyokaOutputMeisaiE4Row.TogetsuKingaku1 = _
                                Math.RoundDown(zaiBumonGyosekiHyokaOutputMeisaiDRow.TogetsuKingaku1 / zaiBumonGyosekiHyokaOutputMeisaiE2Row.TogetsuKingaku1 * 100, 2)
                            End If

                            ' The cumulative ratio is checked on its own. A zero month in E2 with
                            ' a non-zero cumulative still yields a cumulative ratio, and the
                            ' reverse also holds.
                            If zaiBumonGyosekiHyokaOutputMeisaiE2Row.RuikeiKingaku1 = 0 Then
                                zaiBumonGyosekiHyokaOutputMeisaiE4Row.SetRuikeiKingaku1Null()
                            Else
                                zaiBumonGyosekiHyokaOutputMeisaiE4Row.RuikeiKingaku1 = _
                                Math.RoundDown(zaiBumonGyosekiHyokaOutputMeisaiDRow.RuikeiKingaku1 / zaiBumonGyosekiHyokaOutputMeisaiE2Row.RuikeiKingaku1 * 100, 2)
                            End If

                            ' The difference and ratio rows carry no trend mark.
                            zaiBumonGyosekiHyokaOutputMeisaiE3Row.SetKigo1Null()
                            ' Both marks of slot 1 are cleared because E3 and E4 were copied from
                            ' D through E2 and would otherwise carry D's mark.
                            zaiBumonGyosekiHyokaOutputMeisaiE4Row.SetKigo1Null()

                        Else

                            Dim bumonGokeiZandakaDr() As Fw2.Data.CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow = Nothing
                            Dim bumonGokeiKamokuYosanDr() As Ms.Data.CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow = Nothing

                            ' 予算額の取得
                            bumonGokeiKamokuYosanDr = _
                                GetBumonGokeiKamokuYosanDataRow(bumonName, gyoKbn, hyojiKamokuDr, bumonGokeiKamokuYosanData)
                            ' Only the budget side is rebuilt for E2 in department columns. The
                            ' balance array passed alongside comes from an earlier pass.
                            zaiBumonGokeiKamokuYosanData = _
                                MakeBumonGokeiKamokuYosanData(tsukisu, hyojiKamokuDr, bumonGokeiKamokuYosanDr)

                            ' No balance lookup happens in this loop. SetMeisaiE2Data gets
                            ' junZaiBumonGokeiZandakaData as last assigned by an earlier pass.
                            zaiBumonGyosekiHyokaOutputMeisaiE2Row _
                               = SetMeisaiE2Data(tsukisu, _
                               renban3, _
                               gyosekiHyokaInputData, _
                               hyojiKamokuDr, _
                               junZaiBumonGokeiZandakaData, _
                               zaiBumonGokeiKamokuYosanData, _
                               zaiBumonGyosekiHyokaOutputMeisaiE2Row)

                            ' Department position 0 to 5 fills slot 1 to 6 of E3 and E4, with the
                            ' same difference and ratio rule as the company-total branch. A
                            ' position above 5 leaves those rows with the amounts copied from D.
                            Select Case renban3

                                ' Position 0 fills slot 1. Each case reads D and E2 at its slot
                                ' after SetMeisaiE2Data has returned E2 for this department.
                                Case 0 '製造業売上原価

                                    '集計行への配賦差額の設定
                                    With zaiBumonGyosekiHyokaOutputMeisaiE3Row
                                        .TogetsuKingaku1 = _
                                        zaiBumonGyosekiHyokaOutputMeisaiDRow.TogetsuKingaku1 - zaiBumonGyosekiHyokaOutputMeisaiE2Row.TogetsuKingaku1
                                        .RuikeiKingaku1 = _
                                        zaiBumonGyosekiHyokaOutputMeisaiDRow.RuikeiKingaku1 - zaiBumonGyosekiHyokaOutputMeisaiE2Row.RuikeiKingaku1
                                    End With

                                    ' Example in slot 1: a D month amount of 2,400 and an E2 month
                                    ' amount of 3,000 give E3 -600 and E4 80.
                                    If zaiBumonGyosekiHyokaOutputMeisaiE2Row.TogetsuKingaku1 = 0 Then
                                        zaiBumonGyosekiHyokaOutputMeisaiE4Row.SetTogetsuKingaku1Null()
                                    Else
                                        zaiBumonGyosekiHyokaOutputMeisaiE4Row.TogetsuKingaku1 = _
                                        Math.RoundDown(zaiBumonGyosekiHyokaOutputMeisaiDRow.TogetsuKingaku1 / zaiBumonGyosekiHyokaOutputMeisaiE2Row.TogetsuKingaku1 * 100, 2)
                                    End If

                                    If zaiBumonGyosekiHyokaOutputMeisaiE2Row.RuikeiKingaku1 = 0 Then
                                        zaiBumonGyosekiHyokaOutputMeisaiE4Row.SetRuikeiKingaku1Null()
                                    Else
                                        zaiBumonGyosekiHyokaOutputMeisaiE4Row.RuikeiKingaku1 = _
                                        Math.RoundDown(zaiBumonGyosekiHyokaOutputMeisaiDRow.RuikeiKingaku1 / zaiBumonGyosekiHyokaOutputMeisaiE2Row.RuikeiKingaku1 * 100, 2)
                                    End If

                                    ' Only the marks of this slot are cleared, so marks that E3
                                    ' and E4 copied from D stay in slots that no case reached.
                                    zaiBumonGyosekiHyokaOutputMeisaiE3Row.SetKigo1Null()
                                    zaiBumonGyosekiHyokaOutputMeisaiE4Row.SetKigo1Null()


                                ' Position 1 fills slot 2 with the same three steps: the
                                ' difference into E3, the ratio into E4 guarded against a zero E2,
                                ' and cleared marks.
                                Case 1 '販売費及び一般管理費

                                    '集計行への配賦差額の設定
                                    With zaiBumonGyosekiHyokaOutputMeisaiE3Row
                                        .TogetsuKingaku2 = _
                                        zaiBumonGyosekiHyokaOutputMeisaiDRow.TogetsuKingaku2 - zaiBumonGyosekiHyokaOutputMeisaiE2Row.TogetsuKingaku2
                                        .RuikeiKingaku2 = _
                                        zaiBumonGyosekiHyokaOutputMeisaiDRow.RuikeiKingaku2 - zaiBumonGyosekiHyokaOutputMeisaiE2Row.RuikeiKingaku2
                                    End With

                                    ' Example in slot 2: D 0 and E2 500 give E3 -500 and E4 0,
                                    ' which is a real ratio and not null.
                                    If zaiBumonGyosekiHyokaOutputMeisaiE2Row.TogetsuKingaku2 = 0 Then
                                        zaiBumonGyosekiHyokaOutputMeisaiE4Row.SetTogetsuKingaku2Null()
                                    Else
                                        zaiBumonGyosekiHyokaOutputMeisaiE4Row.TogetsuKingaku2 = _
                                        Math.RoundDown(zaiBumonGyosekiHyokaOutputMeisaiDRow.TogetsuKingaku2 / zaiBumonGyosekiHyokaOutputMeisaiE2Row.TogetsuKingaku2 * 100, 2)
                                    End If

                                    If zaiBumonGyosekiHyokaOutputMeisaiE2Row.RuikeiKingaku2 = 0 Then
                                        zaiBumonGyosekiHyokaOutputMeisaiE4Row.SetRuikeiKingaku2Null()
                                    Else
                                        zaiBumonGyosekiHyokaOutputMeisaiE4Row.RuikeiKingaku2 = _
                                        Math.RoundDown(zaiBumonGyosekiHyokaOutputMeisaiDRow.RuikeiKingaku2 / zaiBumonGyosekiHyokaOutputMeisaiE2Row.RuikeiKingaku2 * 100, 2)
                                    End If

                                    zaiBumonGyosekiHyokaOutputMeisaiE3Row.SetKigo2Null()
                                    zaiBumonGyosekiHyokaOutputMeisaiE4Row.SetKigo2Null()

                                ' Position 2 fills slot 3. The cumulative ratio is guarded
                                ' separately from the month ratio, as in the other cases.
                                Case 2 'ﾌﾟﾛｾｽｾﾝﾀｰ加工費

                                    With zaiBumonGyosekiHyokaOutputMeisaiE3Row
                                        .TogetsuKingaku3 = _
                                        zaiBumonGyosekiHyokaOutputMeisaiDRow.TogetsuKingaku3 - zaiBumonGyosekiHyokaOutputMeisaiE2Row.TogetsuKingaku3
                                        .RuikeiKingaku3 = _
                                        zaiBumonGyosekiHyokaOutputMeisaiDRow.RuikeiKingaku3 - zaiBumonGyosekiHyokaOutputMeisaiE2Row.RuikeiKingaku3
                                    End With

                                    If zaiBumonGyosekiHyokaOutputMeisaiE2Row.TogetsuKingaku3 = 0 Then
                                        zaiBumonGyosekiHyokaOutputMeisaiE4Row.SetTogetsuKingaku3Null()
                                    Else
                                        zaiBumonGyosekiHyokaOutputMeisaiE4Row.TogetsuKingaku3 = _
                                        Math.RoundDown(zaiBumonGyosekiHyokaOutputMeisaiDRow.TogetsuKingaku3 / zaiBumonGyosekiHyokaOutputMeisaiE2Row.TogetsuKingaku3 * 100, 2)
                                    End If

                                    If zaiBumonGyosekiHyokaOutputMeisaiE2Row.RuikeiKingaku3 = 0 Then
                                        zaiBumonGyosekiHyokaOutputMeisaiE4Row.SetRuikeiKingaku3Null()
                                    Else
                                        zaiBumonGyosekiHyokaOutputMeisaiE4Row.RuikeiKingaku3 = _
                                        Math.RoundDown(zaiBumonGyosekiHyokaOutputMeisaiDRow.RuikeiKingaku3 / zaiBumonGyosekiHyokaOutputMeisaiE2Row.RuikeiKingaku3 * 100, 2)
                                    End If

                                    zaiBumonGyosekiHyokaOutputMeisaiE3Row.SetKigo3Null()
                                    zaiBumonGyosekiHyokaOutputMeisaiE4Row.SetKigo3Null()

                                ' Position 3 fills slot 4 by the same rule.
                                Case 3 'ﾌﾟﾛｾｽｾﾝﾀｰ販管費

                                    With zaiBumonGyosekiHyokaOutputMeisaiE3Row
                                        .TogetsuKingaku4 = _
                                        zaiBumonGyosekiHyokaOutputMeisaiDRow.TogetsuKingaku4 - zaiBumonGyosekiHyokaOutputMeisaiE2Row.TogetsuKingaku4
                                        .RuikeiKingaku4 = _
                                        zaiBumonGyosekiHyokaOutputMeisaiDRow.RuikeiKingaku4 - zaiBumonGyosekiHyokaOutputMeisaiE2Row.RuikeiKingaku4
                                    End With

                                    ' Example in slot 4: D -150 and E2 300 give E3 -450 and E4
                                    ' -50, so differences and ratios can be negative.
                                    If zaiBumonGyosekiHyokaOutputMeisaiE2Row.TogetsuKingaku4 = 0 Then
                                        zaiBumonGyosekiHyokaOutputMeisaiE4Row.SetTogetsuKingaku4Null()
                                    Else
                                        zaiBumonGyosekiHyokaOutputMeisaiE4Row.TogetsuKingaku4 = _
                                        Math.RoundDown(zaiBumonGyosekiHyokaOutputMeisaiDRow.TogetsuKingaku4 / zaiBumonGyosekiHyokaOutputMeisaiE2Row.TogetsuKingaku4 * 100, 2)
                                    End If

                                    If zaiBumonGyosekiHyokaOutputMeisaiE2Row.RuikeiKingaku4 = 0 Then
                                        zaiBumonGyosekiHyokaOutputMeisaiE4Row.SetRuikeiKingaku4Null()
                                    Else
                                        zaiBumonGyosekiHyokaOutputMeisaiE4Row.RuikeiKingaku4 = _
                                        Math.RoundDown(zaiBumonGyosekiHyokaOutputMeisaiDRow.RuikeiKingaku4 / zaiBumonGyosekiHyokaOutputMeisaiE2Row.RuikeiKingaku4 * 100, 2)
                                    End If

                                    zaiBumonGyosekiHyokaOutputMeisaiE3Row.SetKigo4Null()
                                    zaiBumonGyosekiHyokaOutputMeisaiE4Row.SetKigo4Null()

                                ' Position 4 fills slot 5 by the same rule.
                                Case 4 '梱包運送業売上原価

                                    With zaiBumonGyosekiHyokaOutputMeisaiE3Row
                                        .TogetsuKingaku5 = _
                                        zaiBumonGyosekiHyokaOutputMeisaiDRow.TogetsuKingaku5 - zaiBumonGyosekiHyokaOutputMeisaiE2Row.TogetsuKingaku5
                                        .RuikeiKingaku5 = _
                                        zaiBumonGyosekiHyokaOutputMeisaiDRow.RuikeiKingaku5 - zaiBumonGyosekiHyokaOutputMeisaiE2Row.RuikeiKingaku5
                                    End With

                                    If zaiBumonGyosekiHyokaOutputMeisaiE2Row.TogetsuKingaku5 = 0 Then
                                        zaiBumonGyosekiHyokaOutputMeisaiE4Row.SetTogetsuKingaku5Null()
                                    Else
                                        zaiBumonGyosekiHyokaOutputMeisaiE4Row.TogetsuKingaku5 = _
                                        Math.RoundDown(zaiBumonGyosekiHyokaOutputMeisaiDRow.TogetsuKingaku5 / zaiBumonGyosekiHyokaOutputMeisaiE2Row.TogetsuKingaku5 * 100, 2)
                                    End If

                                    If zaiBumonGyosekiHyokaOutputMeisaiE2Row.RuikeiKingaku5 = 0 Then
                                        zaiBumonGyosekiHyokaOutputMeisaiE4Row.SetRuikeiKingaku5Null()
                                    Else
                                        zaiBumonGyosekiHyokaOutputMeisaiE4Row.RuikeiKingaku5 = _
                                        Math.RoundDown(zaiBumonGyosekiHyokaOutputMeisaiDRow.RuikeiKingaku5 / zaiBumonGyosekiHyokaOutputMeisaiE2Row.RuikeiKingaku5 * 100, 2)
                                    End If

                                    zaiBumonGyosekiHyokaOutputMeisaiE3Row.SetKigo5Null()
                                    zaiBumonGyosekiHyokaOutputMeisaiE4Row.SetKigo5Null()

                                ' Position 5 fills slot 6. No case handles positions 6 and above,
                                ' so for such columns only SetMeisaiE2Data touches the rows.
                                Case 5 '梱包運送業販管費

                                    With zaiBumonGyosekiHyokaOutputMeisaiE3Row
                                        .TogetsuKingaku6 = _
                                        zaiBumonGyosekiHyokaOutputMeisaiDRow.TogetsuKingaku6 - zaiBumonGyosekiHyokaOutputMeisaiE2Row.TogetsuKingaku6
                                        .RuikeiKingaku6 = _
                                        zaiBumonGyosekiHyokaOutputMeisaiDRow.RuikeiKingaku6 - zaiBumonGyosekiHyokaOutputMeisaiE2Row.RuikeiKingaku6
                                    End With

                                    If zaiBumonGyosekiHyokaOutputMeisaiE2Row.TogetsuKingaku6 = 0 Then
                                        zaiBumonGyosekiHyokaOutputMeisaiE4Row.SetTogetsuKingaku6Null()
                                    Else
                                        zaiBumonGyosekiHyokaOutputMeisaiE4Row.TogetsuKingaku6 = _
                                        Math.RoundDown(zaiBumonGyosekiHyokaOutputMeisaiDRow.TogetsuKingaku6 / zaiBumonGyosekiHyokaOutputMeisaiE2Row.TogetsuKingaku6 * 100, 2)
                                    End If

                                    If zaiBumonGyosekiHyokaOutputMeisaiE2Row.RuikeiKingaku6 = 0 Then
                                        zaiBumonGyosekiHyokaOutputMeisaiE4Row.SetRuikeiKingaku6Null()
                                    Else
                                        zaiBumonGyosekiHyokaOutputMeisaiE4Row.RuikeiKingaku6 = _
                                        Math.RoundDown(zaiBumonGyosekiHyokaOutputMeisaiDRow.RuikeiKingaku6 / zaiBumonGyosekiHyokaOutputMeisaiE2Row.RuikeiKingaku6 * 100, 2)
                                    End If

                                    zaiBumonGyosekiHyokaOutputMeisaiE3Row.SetKigo6Null()
                                    zaiBumonGyosekiHyokaOutputMeisaiE4Row.SetKigo6Null()

                            End Select

                        End If

                    Next

                    ' E2 is added whatever HyojiKingaku is; E3 and E4 only when it is 1.
                    resultData.C_ZaiBumonGyosekiHyokaOutputMeisai.AddC_ZaiBumonGyosekiHyokaOutputMeisaiRow(zaiBumonGyosekiHyokaOutputMeisaiE2Row)

                    ' 残高の場合のみ以降のデータを作成
                    If gyosekiHyokaInputData.HyojiKingaku = 1 Then
                        ' E3 and E4 go in right after E2, so a line's added rows sit in the table
                        ' in Edaban order: D, then 1, 2, 3 and 4 where present.
                        resultData.C_ZaiBumonGyosekiHyokaOutputMeisai.AddC_ZaiBumonGyosekiHyokaOutputMeisaiRow(zaiBumonGyosekiHyokaOutputMeisaiE3Row)
                        resultData.C_ZaiBumonGyosekiHyokaOutputMeisai.AddC_ZaiBumonGyosekiHyokaOutputMeisaiRow(zaiBumonGyosekiHyokaOutputMeisaiE4Row)
                    End If

                End If

                ' Rows sharing a GyoRenban sit next to each other because chohyoOrderExDr is
                ' sorted by GyoRenban, and they were all handled together as hyojiKamokuDr. This
                ' jump skips the rest of that group so each report line is output once. Example:
                ' three rows with GyoRenban 4 at positions 5 to 7 give renban2 = 5 + 3 - 1 = 7,
                ' and the Next moves on to 8.
                renban2 = renban2 + hyojiKamokuDr.Length - 1
                ' Cleared so the next line does not inherit this line's name.
                kamokuName = ""
            Next

            '3段目
            '営業利益と営業利益率のデータを出力
            Dim GyosekiHyokaOutputMeisai3Row As Fw2.Data.CZaiBumonGyosekiHyokaOutputMeisaiData.C_ZaiBumonGyosekiHyokaOutputMeisaiRow
            Dim routGyosekiHyokaOutputMeisai3Row As Fw2.Data.CZaiBumonGyosekiHyokaOutputMeisaiData.C_ZaiBumonGyosekiHyokaOutputMeisaiRow
            Dim hankanhiGyosekiHyokaOutputMeisai3Row As Fw2.Data.CZaiBumonGyosekiHyokaOutputMeisaiData.C_ZaiBumonGyosekiHyokaOutputMeisaiRow

            ' The three closing rows are new for each layout and stay detached until the adds at
            ' the end of the layout. Their slots are filled column by column below.
            GyosekiHyokaOutputMeisai3Row = resultData.C_ZaiBumonGyosekiHyokaOutputMeisai.NewC_ZaiBumonGyosekiHyokaOutputMeisaiRow
            routGyosekiHyokaOutputMeisai3Row = resultData.C_ZaiBumonGyosekiHyokaOutputMeisai.NewC_ZaiBumonGyosekiHyokaOutputMeisaiRow
            hankanhiGyosekiHyokaOutputMeisai3Row = resultData.C_ZaiBumonGyosekiHyokaOutputMeisai.NewC_ZaiBumonGyosekiHyokaOutputMeisaiRow

            ' Reads the D row of GyoRenban 6 for this layout back out of the table. It is found
            ' only if that line was added in the loop above, because rows made with New...Row are
            ' not seen by Select until they are added. With no match, row 12 becomes the negated
            ' row 11 amount.
            Dim legalPayMeisaiDr() As Fw2.Data.CZaiBumonGyosekiHyokaOutputMeisaiData.C_ZaiBumonGyosekiHyokaOutputMeisaiRow = _
                resultData.C_ZaiBumonGyosekiHyokaOutputMeisai.Select(String.Format("Tsukisu = {0} And Renban = {1} And GyoRenban=6 And Edaban=0", tsukisu, renban + 1))

            With GyosekiHyokaOutputMeisai3Row
                .Tsukisu = tsukisu
                .Renban = renban + 1
                ' These are the closing rows of this layout. Row 11 takes the I/J figures, row 50
                ' the M/N figures, and row 12 is row 6 minus row 11. The allocation rows share
                ' GyoRenban 12 and 50 with Edaban 1.
                .GyoRenban = 11
                .Edaban = 0
            End With

            ' Row 12 holds, slot by slot, row 6's amount minus row 11's amount for this layout.
            With routGyosekiHyokaOutputMeisai3Row
                .Tsukisu = tsukisu
                .Renban = renban + 1
                .GyoRenban = 12
                .Edaban = 0
            End With

            ' Row 50 holds the M/N figures, which combine the hankanhiData and tokiSeizoGenkaData
            ' totals.
            With hankanhiGyosekiHyokaOutputMeisai3Row
                .Tsukisu = tsukisu
                .Renban = renban + 1
                .GyoRenban = 50
                .Edaban = 0
            End With

            ' 共通費配賦額の行
            Dim GyosekiHyokaOutputMeisai3Row_E3_1 As Fw2.Data.CZaiBumonGyosekiHyokaOutputMeisaiData.C_ZaiBumonGyosekiHyokaOutputMeisaiRow
            Dim GyosekiHyokaOutputMeisai3Row_E3_2 As Fw2.Data.CZaiBumonGyosekiHyokaOutputMeisaiData.C_ZaiBumonGyosekiHyokaOutputMeisaiRow

            ' These two allocation rows use GyoRenban 12 and 50 with Edaban 1. Row 11 has no
            ' allocation row.
            GyosekiHyokaOutputMeisai3Row_E3_1 = resultData.C_ZaiBumonGyosekiHyokaOutputMeisai.NewC_ZaiBumonGyosekiHyokaOutputMeisaiRow
            GyosekiHyokaOutputMeisai3Row_E3_2 = resultData.C_ZaiBumonGyosekiHyokaOutputMeisai.NewC_ZaiBumonGyosekiHyokaOutputMeisaiRow

            ' Unlike the line allocation rows, these are not copied from another row. Any slot
            ' that no column writes keeps the column's default value.
            GyosekiHyokaOutputMeisai3Row_E3_1.Tsukisu = tsukisu
            GyosekiHyokaOutputMeisai3Row_E3_1.Renban = renban + 1
            GyosekiHyokaOutputMeisai3Row_E3_1.GyoRenban = 12
            GyosekiHyokaOutputMeisai3Row_E3_1.Edaban = 1

            GyosekiHyokaOutputMeisai3Row_E3_2.Tsukisu = tsukisu
            GyosekiHyokaOutputMeisai3Row_E3_2.Renban = renban + 1
            GyosekiHyokaOutputMeisai3Row_E3_2.GyoRenban = 50
            GyosekiHyokaOutputMeisai3Row_E3_2.Edaban = 1

            ' When HyojiKingaku is 2 the allocation labels are left empty. Otherwise the label
            ' depends on HaifuGakuSettei, as on the line allocation rows.
            If gyosekiHyokaInputData.HyojiKingaku = 2 Then
                ' With HyojiKingaku 2 the labels are empty strings, not null, and the amounts are
                ' still written below. The department allocation figures stay 0 then, because they
                ' are read only from balances.
                GyosekiHyokaOutputMeisai3Row_E3_1.KamokuName = ""
                GyosekiHyokaOutputMeisai3Row_E3_2.KamokuName = ""
            Else
                If gyosekiHyokaInputData.HaifuGakuSettei = True Then
                    GyosekiHyokaOutputMeisai3Row_E3_1.KamokuName = "(内共通費配賦額)"
                    GyosekiHyokaOutputMeisai3Row_E3_2.KamokuName = "(内共通費配賦額)"

                Else
                    GyosekiHyokaOutputMeisai3Row_E3_1.KamokuName = "(共通費配賦額)"
                    GyosekiHyokaOutputMeisai3Row_E3_2.KamokuName = "(共通費配賦額)"

                End If
            End If

            ' These are the report-order rows of GyoRenban 6. Their budgets for month tsukisu feed
            ' uriageKoseiHi, the budget side of row 12's trend mark.
            Dim legalPayGokeiDr() As Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow = _
                            chohyoOrderExData.V_ZaiChohyoOrderEx.Select("GyoRenban=6")

            ' 全社計の算出
            ' 全社発生額 = 生産高に対する項目の発生額 - 生産高増減に対する項目の発生額（売上原価内で計算）
            For c As Integer = 0 To bumonLayout(renban).Count - 1

                ' These are reset to 0 for every column. I/J (row 11) = the uriageGenkaData total
                ' minus the tokiSeizoGenkaData total. M/N (row 50) = the hankanhiData total plus
                ' the tokiSeizoGenkaData total. Example: 10,000 - 4,000 gives 6,000 on row 11, and
                ' 2,000 + 4,000 gives 6,000 on row 50. Department columns use the same signs.
                Dim bumonToUriageTogetsuKingaku As Decimal = 0      ' (I列）発生額
                Dim bumonToUriageRuikeiKingaku As Decimal = 0       ' （J列）発生額
                Dim bumonHankanhiTogetsuKingaku As Decimal = 0      ' (M列）発生額
                Dim bumonHankanhiRuikeiKingaku As Decimal = 0       ' （N列）発生額

                ' These allocated amounts are filled only in department columns when HyojiKingaku
                ' is 1. bumonUriageJunRieki = junUriageData - uriageGenkaData + tokiSeizoGenkaData
                ' allocated amounts, and goes to row 12. bumonSyunyuJunRieki = hankanhiData +
                ' tokiSeizoGenkaData allocated amounts, and goes to row 50. Example: 900 - 300 +
                ' 100 = 700, and 200 + 100 = 300. The company-total column leaves both at 0.
                Dim bumonUriageJunRieki As Decimal = 0              ' 純売上高基準の配賦額
                Dim bumonUriageJunRiekiRuikei As Decimal = 0
                Dim bumonSyunyuJunRieki As Decimal = 0
                Dim bumonSyunyuJunRiekiRuikei As Decimal = 0

                ' These three are reset to 0 for every column, like the accumulators above, so
                ' each column's trend marks and budget basis use only that column's budgets.
                Dim zenSyaHyoyoKingakuTogetsu As Decimal = 0
                ' zenSyaHyoyoKingakuTogetsu is the budget basis for row 11's mark, and
                ' zenSyaHankanhiYosanGaku is the basis for row 50's. Both stay 0 when tsukisu is
                ' 13, since they are summed only below 13.
                Dim zenSyaHankanhiYosanGaku As Decimal = 0
                Dim uriageKoseiHi As Decimal = 0

                ' 列が全社計の場合
                If CStr(bumonLayout(renban)(c)).Equals("全社計") Then
                    ' 予算額の取得
                    If legalPayGokeiDr.Length > 0 Then

                        ' The company total reads row 6's budgets from the total-budget table,
                        ' passing all report-order rows of GyoRenban 6 at once.
                        Dim legalPayGokeiKamokuYosanDr() As Ms.Data.CZaiGokeiKamokuYosanData.C_ZaiGokeiKamokuYosanRow
                        legalPayGokeiKamokuYosanDr = GetGokeiKamokuYosanDataRow(legalPayGokeiDr, gokeiKamokuYosanData)

                        ' An empty result adds nothing. uriageKoseiHi then stays 0, and row 12's
                        ' basis becomes 0 minus row 11's basis. For example, a row 11 basis of
                        ' 3,000 gives -3,000.
                        If legalPayGokeiKamokuYosanDr.Length > 0 Then
                            For c2 As Integer = 0 To legalPayGokeiKamokuYosanDr.Length - 1

                                ' Each budget row adds its YosanGaku for month tsukisu. For
                                ' example, two rows holding 1,200 and 800 give uriageKoseiHi
                                ' 2,000.
                                uriageKoseiHi += GetKingakuFromGokeiKamokuYosan(tsukisu, "YosanGaku", legalPayGokeiKamokuYosanDr(c2), False)

                            Next
                        End If

                    End If

                    ' With HyojiKingaku 1 the amounts come from actual balances. HasseiGaku gives
                    ' the month figure and Zandaka the cumulative, both read through
                    ' GetKingakuFromGokeiKamokuZandaka.
                    If gyosekiHyokaInputData.HyojiKingaku = 1 Then

                        Dim uriageGenkaKamokuZandakaDr() As Fw2.Data.CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

                        '売上高
                        uriageGenkaKamokuZandakaDr = GetGokeiKamokuZandakaRow(uriageGenkaData, gokeiKamokuZandakaData)
                        ' A total with no balance rows adds nothing and leaves its share of the
                        ' amounts at 0.
                        If uriageGenkaKamokuZandakaDr.Length > 0 Then
                            For c2 As Integer = 0 To uriageGenkaKamokuZandakaDr.Length - 1
                                ' Example for the cumulative: Zandaka 30,000 on uriageGenkaData
                                ' and 12,000 on tokiSeizoGenkaData give J 18,000. With Zandaka
                                ' 7,000 on hankanhiData, N becomes 19,000.
                                bumonToUriageTogetsuKingaku += GetKingakuFromGokeiKamokuZandaka(tsukisu, "HasseiGaku", uriageGenkaKamokuZandakaDr(c2))
                                bumonToUriageRuikeiKingaku += GetKingakuFromGokeiKamokuZandaka(tsukisu, "Zandaka", uriageGenkaKamokuZandakaDr(c2))
                            Next
                        End If

                        '販管費
                        uriageGenkaKamokuZandakaDr = Nothing
                        ' The hankanhiData total adds to the M/N side only.
                        uriageGenkaKamokuZandakaDr = GetGokeiKamokuZandakaRow(hankanhiData, gokeiKamokuZandakaData)
                        If uriageGenkaKamokuZandakaDr.Length > 0 Then
                            For c2 As Integer = 0 To uriageGenkaKamokuZandakaDr.Length - 1
                                bumonHankanhiTogetsuKingaku += GetKingakuFromGokeiKamokuZandaka(tsukisu, "HasseiGaku", uriageGenkaKamokuZandakaDr(c2))
                                bumonHankanhiRuikeiKingaku += GetKingakuFromGokeiKamokuZandaka(tsukisu, "Zandaka", uriageGenkaKamokuZandakaDr(c2))
                            Next
                        End If

                        '当期製造費
                        uriageGenkaKamokuZandakaDr = Nothing
                        ' The tokiSeizoGenkaData total moves between the two sides: it is taken
                        ' off I/J and put onto M/N. So rows 11 and 50 together equal
                        ' uriageGenkaData plus hankanhiData.
                        uriageGenkaKamokuZandakaDr = GetGokeiKamokuZandakaRow(tokiSeizoGenkaData, gokeiKamokuZandakaData)
                        If uriageGenkaKamokuZandakaDr.Length > 0 Then
                            For c2 As Integer = 0 To uriageGenkaKamokuZandakaDr.Length - 1
                                bumonToUriageTogetsuKingaku -= GetKingakuFromGokeiKamokuZandaka(tsukisu, "HasseiGaku", uriageGenkaKamokuZandakaDr(c2))
                                bumonToUriageRuikeiKingaku -= GetKingakuFromGokeiKamokuZandaka(tsukisu, "Zandaka", uriageGenkaKamokuZandakaDr(c2))
                                bumonHankanhiTogetsuKingaku += GetKingakuFromGokeiKamokuZandaka(tsukisu, "HasseiGaku", uriageGenkaKamokuZandakaDr(c2))
                                bumonHankanhiRuikeiKingaku += GetKingakuFromGokeiKamokuZandaka(tsukisu, "Zandaka", uriageGenkaKamokuZandakaDr(c2))
                            Next
                        End If

                    End If

                    '売上高予算額
                    Dim uriageGenkaKamokuYosanDr() As Ms.Data.CZaiGokeiKamokuYosanData.C_ZaiGokeiKamokuYosanRow
                    ' Budgets are read whatever HyojiKingaku is. With 1 they only feed the
                    ' trend-mark totals, since the amounts come from the balances above.
                    uriageGenkaKamokuYosanDr = GetGokeiKamokuYosanDataRow(uriageGenkaData, gokeiKamokuYosanData)
                    ' With HyojiKingaku 1 this loop adds nothing to the amounts and only builds
                    ' the mark basis. With 2 the amounts start at 0, because the balance block was
                    ' skipped, and come from budgets alone.
                    If uriageGenkaKamokuYosanDr.Length > 0 Then
                        For c2 As Integer = 0 To uriageGenkaKamokuYosanDr.Length - 1
                            ' When HyojiKingaku is 2 and tsukisu is 13, the month slot stays 0 and
                            ' the cumulative takes the annual budget (NenYosanGaku, read with
                            ' month 0). Otherwise the month slot takes that month's budget and the
                            ' cumulative sums the budgets of months 1 to tsukisu. Example: tsukisu
                            ' 3 sums YosanGaku for months 1, 2 and 3.
                            If gyosekiHyokaInputData.HyojiKingaku = 2 Then

                                If tsukisu = 13 Then
                                    ' The month amount is set to 0 on every budget row rather than
                                    ' summed. For tsukisu 13 the month cells of rows 11 and 50
                                    ' therefore end at 0.
                                    bumonToUriageTogetsuKingaku = 0
                                    ' Example with HyojiKingaku 2 and tsukisu 13: annual budgets
                                    ' of 120,000 on uriageGenkaData and 48,000 on
                                    ' tokiSeizoGenkaData give a row 11 cumulative of 72,000.
                                    bumonToUriageRuikeiKingaku += GetKingakuFromGokeiKamokuYosan(0, "NenYosanGaku", uriageGenkaKamokuYosanDr(c2), False)
                                Else
                                    bumonToUriageTogetsuKingaku += GetKingakuFromGokeiKamokuYosan(tsukisu, "YosanGaku", uriageGenkaKamokuYosanDr(c2), False)

                                    ' For tsukisu 12 this sums twelve monthly budgets per row. The
                                    ' cumulative grows with the month count, while the month
                                    ' amount holds a single month.
                                    For i2 As Integer = 1 To tsukisu
                                        bumonToUriageRuikeiKingaku += GetKingakuFromGokeiKamokuYosan(i2, "YosanGaku", uriageGenkaKamokuYosanDr(c2), False)
                                    Next
                                End If
                            End If

                            '予算額を集計
                            If tsukisu < 13 Then
                                ' The trend-mark basis uses only the budget of month tsukisu, and
                                ' only when tsukisu is below 13. It keeps the same signs as the
                                ' amounts: plus uriageGenkaData and minus tokiSeizoGenkaData for
                                ' row 11, plus hankanhiData and tokiSeizoGenkaData for row 50.
                                zenSyaHyoyoKingakuTogetsu += GetKingakuFromGokeiKamokuYosan(tsukisu, "YosanGaku", uriageGenkaKamokuYosanDr(c2), False)

                            End If
                        Next
                    End If

                    '販管費予算額
                    uriageGenkaKamokuYosanDr = Nothing
                    ' The hankanhiData budgets follow the same month rules and add to M/N. Their
                    ' month budget also feeds zenSyaHankanhiYosanGaku.
                    uriageGenkaKamokuYosanDr = GetGokeiKamokuYosanDataRow(hankanhiData, gokeiKamokuYosanData)
                    If uriageGenkaKamokuYosanDr.Length > 0 Then
                        For c2 As Integer = 0 To uriageGenkaKamokuYosanDr.Length - 1
                            If gyosekiHyokaInputData.HyojiKingaku = 2 Then
                                If tsukisu = 13 Then
                                    bumonHankanhiTogetsuKingaku = 0
                                    bumonHankanhiRuikeiKingaku += GetKingakuFromGokeiKamokuYosan(0, "NenYosanGaku", uriageGenkaKamokuYosanDr(c2), False)
                                Else
                                    bumonHankanhiTogetsuKingaku += GetKingakuFromGokeiKamokuYosan(tsukisu, "YosanGaku", uriageGenkaKamokuYosanDr(c2), False)
                                    For i2 As Integer = 1 To tsukisu
                                        bumonHankanhiRuikeiKingaku += GetKingakuFromGokeiKamokuYosan(i2, "YosanGaku", uriageGenkaKamokuYosanDr(c2), False)
                                    Next
                                End If

                            End If

                            '予算額を集計
                            If tsukisu < 13 Then
                                zenSyaHankanhiYosanGaku += GetKingakuFromGokeiKamokuYosan(tsukisu, "YosanGaku", uriageGenkaKamokuYosanDr(c2), False)
                            End If
                        Next
                    End If

                    '当期製造額
                    uriageGenkaKamokuYosanDr = Nothing
                    ' The tokiSeizoGenkaData budget is subtracted from I/J and added to M/N,
                    ' matching the balance side. Its month budget moves both mark bases in the
                    ' same directions.
                    uriageGenkaKamokuYosanDr = GetGokeiKamokuYosanDataRow(tokiSeizoGenkaData, gokeiKamokuYosanData)
                    If uriageGenkaKamokuYosanDr.Length > 0 Then
                        For c2 As Integer = 0 To uriageGenkaKamokuYosanDr.Length - 1

                            If gyosekiHyokaInputData.HyojiKingaku = 2 Then
                                If tsukisu = 13 Then
                                    ' For tsukisu 13 both month amounts are reset to 0 again, and
                                    ' the annual budget is taken off J and added to N.
                                    bumonToUriageTogetsuKingaku = 0
                                    bumonToUriageRuikeiKingaku -= GetKingakuFromGokeiKamokuYosan(0, "NenYosanGaku", uriageGenkaKamokuYosanDr(c2), False)
                                    bumonHankanhiTogetsuKingaku = 0
                                    bumonHankanhiRuikeiKingaku += GetKingakuFromGokeiKamokuYosan(0, "NenYosanGaku", uriageGenkaKamokuYosanDr(c2), False)
                                Else
                                    bumonToUriageTogetsuKingaku -= GetKingakuFromGokeiKamokuYosan(tsukisu, "YosanGaku", uriageGenkaKamokuYosanDr(c2), False)
                                    bumonHankanhiTogetsuKingaku += GetKingakuFromGokeiKamokuYosan(tsukisu, "YosanGaku", uriageGenkaKamokuYosanDr(c2), False)
                                    For i2 As Integer = 1 To tsukisu
                                        bumonToUriageRuikeiKingaku -= GetKingakuFromGokeiKamokuYosan(i2, "YosanGaku", uriageGenkaKamokuYosanDr(c2), False)
                                        bumonHankanhiRuikeiKingaku += GetKingakuFromGokeiKamokuYosan(i2, "YosanGaku", uriageGenkaKamokuYosanDr(c2), False)
                                    Next
                                End If

                            End If

                            '予算額を集計
                            If tsukisu < 13 Then
                                ' Example: month budgets of 6,000 on uriageGenkaData, 2,000 on
                                ' hankanhiData and 1,500 here give a row 11 basis of 4,500 and a
                                ' row 50 basis of 3,500.
                                zenSyaHyoyoKingakuTogetsu -= GetKingakuFromGokeiKamokuYosan(tsukisu, "YosanGaku", uriageGenkaKamokuYosanDr(c2), False)
                                zenSyaHankanhiYosanGaku += GetKingakuFromGokeiKamokuYosan(tsukisu, "YosanGaku", uriageGenkaKamokuYosanDr(c2), False)
                            End If

                        Next
                    End If

                Else
                    '売上高利益額
                    Dim uriageGenkaKamokuRiekiDr() As Ms.Data.CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow

                    ' Department lookups here always pass 1 as the line kind.
                    If legalPayGokeiDr.Length > 0 Then
                        ' In department columns, row 6's budgets come from the department budget
                        ' table, and the column heading itself is passed as the department name.
                        uriageGenkaKamokuRiekiDr = GetBumonGokeiKamokuYosanDataRow(CStr(bumonLayout(renban)(c)), 1, legalPayGokeiDr, bumonGokeiKamokuYosanData)
                        ' If the department has no row 6 budget, uriageKoseiHi stays 0 for this
                        ' column.
                        If uriageGenkaKamokuRiekiDr.Length > 0 Then
                            For c2 As Integer = 0 To uriageGenkaKamokuRiekiDr.Length - 1

                                uriageKoseiHi += GetKingakuFromBumonGokeiKamokuYosan(tsukisu, "YosanGaku", uriageGenkaKamokuRiekiDr(c2), False)

                            Next
                        End If
                    End If

                    ' Department balances are read only with HyojiKingaku 1. With 2 the allocation
                    ' accumulators stay 0, so the closing allocation rows show 0 for departments.
                    If gyosekiHyokaInputData.HyojiKingaku = 1 Then

                        Dim uriageGenkaDr() As Fw2.Data.CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow
                        ' This overload returns department balance rows. HaifuHasseiGaku and
                        ' HaifuRuikeiGaku give the allocated month and cumulative amounts;
                        ' HasseiGaku and Zandaka give the actual ones.
                        uriageGenkaDr = GetGokeiKamokuYosanDataRow(CStr(bumonLayout(renban)(c)), 1, junUriageData, bumonGokeiZandakaData)

                        ' junUriageData contributes only to the allocation figure that goes to row
                        ' 12. It does not change the row 11 or row 50 amounts.
                        If uriageGenkaDr.Length > 0 Then
                            For c2 As Integer = 0 To uriageGenkaDr.Length - 1
                                bumonUriageJunRieki += GetKingakuFromBumonGokeiZandaka(tsukisu, "HaifuHasseiGaku", uriageGenkaDr(c2))
                                bumonUriageJunRiekiRuikei += GetKingakuFromBumonGokeiZandaka(tsukisu, "HaifuRuikeiGaku", uriageGenkaDr(c2))
                            Next
                        End If

                        '売上高 発生額（実績）
                        uriageGenkaDr = GetGokeiKamokuYosanDataRow(CStr(bumonLayout(renban)(c)), 1, uriageGenkaData, bumonGokeiZandakaData)
                        ' The uriageGenkaData total adds its actual amounts to I/J and takes its
                        ' allocated amounts off the row-12 allocation figure.
                        If uriageGenkaDr.Length > 0 Then
                            For c2 As Integer = 0 To uriageGenkaDr.Length - 1
                                bumonToUriageTogetsuKingaku += GetKingakuFromBumonGokeiZandaka(tsukisu, "HasseiGaku", uriageGenkaDr(c2))
                                bumonToUriageRuikeiKingaku += GetKingakuFromBumonGokeiZandaka(tsukisu, "Zandaka", uriageGenkaDr(c2))
                                bumonUriageJunRieki -= GetKingakuFromBumonGokeiZandaka(tsukisu, "HaifuHasseiGaku", uriageGenkaDr(c2))
                                bumonUriageJunRiekiRuikei -= GetKingakuFromBumonGokeiZandaka(tsukisu, "HaifuRuikeiGaku", uriageGenkaDr(c2))
                            Next
                        End If

                        ' 販管費 発生額（実績）
                        uriageGenkaDr = Nothing
                        uriageGenkaDr = GetGokeiKamokuYosanDataRow(CStr(bumonLayout(renban)(c)), 1, hankanhiData, bumonGokeiZandakaData)
                        ' The hankanhiData total adds its actual amounts to M/N and its allocated
                        ' amounts to the row-50 allocation figure.
                        If uriageGenkaDr.Length > 0 Then
                            For c2 As Integer = 0 To uriageGenkaDr.Length - 1
                                bumonHankanhiTogetsuKingaku += GetKingakuFromBumonGokeiZandaka(tsukisu, "HasseiGaku", uriageGenkaDr(c2))
                                bumonHankanhiRuikeiKingaku += GetKingakuFromBumonGokeiZandaka(tsukisu, "Zandaka", uriageGenkaDr(c2))
                                bumonSyunyuJunRieki += GetKingakuFromBumonGokeiZandaka(tsukisu, "HaifuHasseiGaku", uriageGenkaDr(c2))
                                bumonSyunyuJunRiekiRuikei += GetKingakuFromBumonGokeiZandaka(tsukisu, "HaifuRuikeiGaku", uriageGenkaDr(c2))
                            Next
                        End If


                        uriageGenkaDr = Nothing
                        ' The tokiSeizoGenkaData total is the only one that touches all four kinds
                        ' of figures. Its actual amounts leave I/J and join M/N, and its allocated
                        ' amounts join both allocation figures.
                        uriageGenkaDr = GetGokeiKamokuYosanDataRow(CStr(bumonLayout(renban)(c)), 1, tokiSeizoGenkaData, bumonGokeiZandakaData)
                        If uriageGenkaDr.Length > 0 Then
                            For c2 As Integer = 0 To uriageGenkaDr.Length - 1
                                ' Example: HasseiGaku 8,000 on uriageGenkaData, 1,500 on
                                ' hankanhiData and 3,000 here give I 5,000 and M 4,500 for this
                                ' department.
                                bumonToUriageTogetsuKingaku -= GetKingakuFromBumonGokeiZandaka(tsukisu, "HasseiGaku", uriageGenkaDr(c2))
                                bumonToUriageRuikeiKingaku -= GetKingakuFromBumonGokeiZandaka(tsukisu, "Zandaka", uriageGenkaDr(c2))

                                bumonUriageJunRieki += GetKingakuFromBumonGokeiZandaka(tsukisu, "HaifuHasseiGaku", uriageGenkaDr(c2))
                                bumonUriageJunRiekiRuikei += GetKingakuFromBumonGokeiZandaka(tsukisu, "HaifuRuikeiGaku", uriageGenkaDr(c2))

                                bumonHankanhiTogetsuKingaku += GetKingakuFromBumonGokeiZandaka(tsukisu, "HasseiGaku", uriageGenkaDr(c2))
                                bumonHankanhiRuikeiKingaku += GetKingakuFromBumonGokeiZandaka(tsukisu, "Zandaka", uriageGenkaDr(c2))

                                bumonSyunyuJunRieki += GetKingakuFromBumonGokeiZandaka(tsukisu, "HaifuHasseiGaku", uriageGenkaDr(c2))
                                bumonSyunyuJunRiekiRuikei += GetKingakuFromBumonGokeiZandaka(tsukisu, "HaifuRuikeiGaku", uriageGenkaDr(c2))

                            Next
                        End If
                    End If

                    '（予算）売上高
                    Dim uriageGenkaKamokuYosanDr() As Ms.Data.CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow
                    ' Department budgets are fetched whatever HyojiKingaku is. With 1 they only
                    ' feed the mark bases.
                    uriageGenkaKamokuYosanDr = GetBumonGokeiKamokuYosanDataRow(CStr(bumonLayout(renban)(c)), 1, uriageGenkaData, bumonGokeiKamokuYosanData)

                    ' Department budgets follow the same tsukisu 13 and month-sum rules as the
                    ' company total.
                    If uriageGenkaKamokuYosanDr.Length > 0 Then
                        For c2 As Integer = 0 To uriageGenkaKamokuYosanDr.Length - 1
                            If gyosekiHyokaInputData.HyojiKingaku = 2 Then

                                If tsukisu = 13 Then
                                    bumonToUriageTogetsuKingaku = 0
                                    bumonToUriageRuikeiKingaku += GetKingakuFromBumonGokeiKamokuYosan(0, "NenYosanGaku", uriageGenkaKamokuYosanDr(c2), False)
                                Else
                                    bumonToUriageTogetsuKingaku += GetKingakuFromBumonGokeiKamokuYosan(tsukisu, "YosanGaku", uriageGenkaKamokuYosanDr(c2), False)
                                    For i2 As Integer = 1 To tsukisu
                                        bumonToUriageRuikeiKingaku += GetKingakuFromBumonGokeiKamokuYosan(i2, "YosanGaku", uriageGenkaKamokuYosanDr(c2), False)
                                    Next
                                End If
                            End If

                            '予算額を集計
                            If tsukisu < 13 Then
                                zenSyaHyoyoKingakuTogetsu += GetKingakuFromBumonGokeiKamokuYosan(tsukisu, "YosanGaku", uriageGenkaKamokuYosanDr(c2), False)
                            End If
                        Next
                    End If

                    ' 販管費（予算額）
                    uriageGenkaKamokuYosanDr = Nothing
                    ' The department hankanhiData budgets add to M/N and to
                    ' zenSyaHankanhiYosanGaku, with the same tsukisu rules as the company total.
                    uriageGenkaKamokuYosanDr = GetBumonGokeiKamokuYosanDataRow(CStr(bumonLayout(renban)(c)), 1, hankanhiData, bumonGokeiKamokuYosanData)
                    If uriageGenkaKamokuYosanDr.Length > 0 Then
                        For c2 As Integer = 0 To uriageGenkaKamokuYosanDr.Length - 1
                            If gyosekiHyokaInputData.HyojiKingaku = 2 Then
                                If tsukisu = 13 Then
                                    bumonHankanhiTogetsuKingaku = 0
                                    bumonHankanhiRuikeiKingaku += GetKingakuFromBumonGokeiKamokuYosan(0, "NenYosanGaku", uriageGenkaKamokuYosanDr(c2), False)
                                Else
                                    bumonHankanhiTogetsuKingaku += GetKingakuFromBumonGokeiKamokuYosan(tsukisu, "YosanGaku", uriageGenkaKamokuYosanDr(c2), False)
                                    For i2 As Integer = 1 To tsukisu
                                        bumonHankanhiRuikeiKingaku += GetKingakuFromBumonGokeiKamokuYosan(i2, "YosanGaku", uriageGenkaKamokuYosanDr(c2), False)
                                    Next
                                End If

                            End If

                            '予算額を集計
                            If tsukisu < 13 Then
                                zenSyaHankanhiYosanGaku += GetKingakuFromBumonGokeiKamokuYosan(tsukisu, "YosanGaku", uriageGenkaKamokuYosanDr(c2), False)
                            End If

                        Next
                    End If

                    uriageGenkaKamokuYosanDr = Nothing
                    ' The sign pattern matches the company-total tokiSeizoGenkaData budget: off
                    ' I/J and onto M/N.
                    uriageGenkaKamokuYosanDr = GetBumonGokeiKamokuYosanDataRow(CStr(bumonLayout(renban)(c)), 1, tokiSeizoGenkaData, bumonGokeiKamokuYosanData)

                    If uriageGenkaKamokuYosanDr.Length > 0 Then
                        For c2 As Integer = 0 To uriageGenkaKamokuYosanDr.Length - 1
                            If gyosekiHyokaInputData.HyojiKingaku = 2 Then

                                If tsukisu = 13 Then
                                    bumonToUriageTogetsuKingaku = 0
                                    bumonToUriageRuikeiKingaku -= GetKingakuFromBumonGokeiKamokuYosan(0, "NenYosanGaku", uriageGenkaKamokuYosanDr(c2), False)

                                    bumonHankanhiTogetsuKingaku = 0
                                    bumonHankanhiRuikeiKingaku += GetKingakuFromBumonGokeiKamokuYosan(0, "NenYosanGaku", uriageGenkaKamokuYosanDr(c2), False)
                                Else
                                    bumonToUriageTogetsuKingaku -= GetKingakuFromBumonGokeiKamokuYosan(tsukisu, "YosanGaku", uriageGenkaKamokuYosanDr(c2), False)
                                    bumonHankanhiTogetsuKingaku += GetKingakuFromBumonGokeiKamokuYosan(tsukisu, "YosanGaku", uriageGenkaKamokuYosanDr(c2), False)

                                    For i2 As Integer = 1 To tsukisu
                                        bumonToUriageRuikeiKingaku -= GetKingakuFromBumonGokeiKamokuYosan(i2, "YosanGaku", uriageGenkaKamokuYosanDr(c2), False)
                                        bumonHankanhiRuikeiKingaku += GetKingakuFromBumonGokeiKamokuYosan(i2, "YosanGaku", uriageGenkaKamokuYosanDr(c2), False)
                                    Next
                                End If

                            End If

                            '予算額を集計
                            If tsukisu < 13 Then
                                zenSyaHankanhiYosanGaku += GetKingakuFromBumonGokeiKamokuYosan(tsukisu, "YosanGaku", uriageGenkaKamokuYosanDr(c2), False)
                                ' The two basis updates come in the opposite order to the
                                ' company-total branch. The result is the same, because each one
                                ' adds or subtracts on its own.
                                zenSyaHyoyoKingakuTogetsu -= GetKingakuFromBumonGokeiKamokuYosan(tsukisu, "YosanGaku", uriageGenkaKamokuYosanDr(c2), False)

                            End If

                        Next
                    End If

                End If

                '全社営業利益発生額
                Dim routYosanHasseigaku As Decimal = uriageKoseiHi - zenSyaHyoyoKingakuTogetsu

                ' Column position c picks slot 1 to 6 of the three closing rows and the two
                ' allocation rows. Position 6 wraps back to slot 1 and overwrites it, and c = 7
                ' writes slot 2.
                Select Case c Mod 6
                    Case 0
                        GyosekiHyokaOutputMeisai3Row.TogetsuKingaku1 = _
                            bumonToUriageTogetsuKingaku
                        GyosekiHyokaOutputMeisai3Row.RuikeiKingaku1 = _
                            bumonToUriageRuikeiKingaku

                        hankanhiGyosekiHyokaOutputMeisai3Row.TogetsuKingaku1 = _
                            bumonHankanhiTogetsuKingaku
                        hankanhiGyosekiHyokaOutputMeisai3Row.RuikeiKingaku1 = _
                            bumonHankanhiRuikeiKingaku

                        ' Row 12 is the row 6 amount minus the row 11 amount in the same slot.
                        ' Example: row 6 holds 5,000 and row 11 holds 3,200 for this month, so row
                        ' 12 gets 1,800.
                        If legalPayMeisaiDr.Length > 0 Then
                            ' Only the first match is used. The Edaban=0 filter excludes the E
                            ' rows of row 6, which share its Tsukisu, Renban and GyoRenban. Each
                            ' layout adds at most one D row per GyoRenban.
                            routGyosekiHyokaOutputMeisai3Row.TogetsuKingaku1 = _
                                legalPayMeisaiDr(0).TogetsuKingaku1 - GyosekiHyokaOutputMeisai3Row.TogetsuKingaku1
                            routGyosekiHyokaOutputMeisai3Row.RuikeiKingaku1 = _
                                legalPayMeisaiDr(0).RuikeiKingaku1 - GyosekiHyokaOutputMeisai3Row.RuikeiKingaku1

                        Else
                            ' Without a row 6, the result is 0 minus row 11. For example, row 11
                            ' at 3,200 gives row 12 -3,200.
                            routGyosekiHyokaOutputMeisai3Row.TogetsuKingaku1 = 0 - GyosekiHyokaOutputMeisai3Row.TogetsuKingaku1
                            routGyosekiHyokaOutputMeisai3Row.RuikeiKingaku1 = 0 - GyosekiHyokaOutputMeisai3Row.RuikeiKingaku1

                        End If

                        ' 共通費配賦額
                        GyosekiHyokaOutputMeisai3Row_E3_1.TogetsuKingaku1 = _
                            bumonUriageJunRieki
                        GyosekiHyokaOutputMeisai3Row_E3_1.RuikeiKingaku1 = _
                            bumonUriageJunRiekiRuikei
                        GyosekiHyokaOutputMeisai3Row_E3_2.TogetsuKingaku1 = _
                            bumonSyunyuJunRieki
                        GyosekiHyokaOutputMeisai3Row_E3_2.RuikeiKingaku1 = _
                            bumonSyunyuJunRiekiRuikei

                    ' Column position 1, and position 7 in a longer layout, fills slot 2 in the
                    ' same pattern.
                    Case 1
                        GyosekiHyokaOutputMeisai3Row.TogetsuKingaku2 = _
                            bumonToUriageTogetsuKingaku
                        GyosekiHyokaOutputMeisai3Row.RuikeiKingaku2 = _
                            bumonToUriageRuikeiKingaku

                        hankanhiGyosekiHyokaOutputMeisai3Row.TogetsuKingaku2 = _
                            bumonHankanhiTogetsuKingaku
                        hankanhiGyosekiHyokaOutputMeisai3Row.RuikeiKingaku2 = _
                            bumonHankanhiRuikeiKingaku

                        ' Row 12's slot 2 subtracts row 11's slot 2 as just written, so row 11
                        ' must be filled before this step within each case.
                        If legalPayMeisaiDr.Length > 0 Then
                            routGyosekiHyokaOutputMeisai3Row.TogetsuKingaku2 = _
                                legalPayMeisaiDr(0).TogetsuKingaku2 - GyosekiHyokaOutputMeisai3Row.TogetsuKingaku2
                            routGyosekiHyokaOutputMeisai3Row.RuikeiKingaku2 = _
                                legalPayMeisaiDr(0).RuikeiKingaku2 - GyosekiHyokaOutputMeisai3Row.RuikeiKingaku2

                        Else
                            routGyosekiHyokaOutputMeisai3Row.TogetsuKingaku2 = 0 - GyosekiHyokaOutputMeisai3Row.TogetsuKingaku2
                            routGyosekiHyokaOutputMeisai3Row.RuikeiKingaku2 = 0 - GyosekiHyokaOutputMeisai3Row.RuikeiKingaku2

                        End If

                        ' 共通費配賦額
                        GyosekiHyokaOutputMeisai3Row_E3_1.TogetsuKingaku2 = _
                            bumonUriageJunRieki
                        GyosekiHyokaOutputMeisai3Row_E3_1.RuikeiKingaku2 = _
                            bumonUriageJunRiekiRuikei
                        GyosekiHyokaOutputMeisai3Row_E3_2.TogetsuKingaku2 = _
                            bumonSyunyuJunRieki
                        GyosekiHyokaOutputMeisai3Row_E3_2.RuikeiKingaku2 = _
                            bumonSyunyuJunRiekiRuikei

                    ' Column position 2 fills slot 3 of all five closing rows.
                    Case 2
                        GyosekiHyokaOutputMeisai3Row.TogetsuKingaku3 = _
                            bumonToUriageTogetsuKingaku
                        GyosekiHyokaOutputMeisai3Row.RuikeiKingaku3 = _
                            bumonToUriageRuikeiKingaku

                        hankanhiGyosekiHyokaOutputMeisai3Row.TogetsuKingaku3 = _
                            bumonHankanhiTogetsuKingaku
                        hankanhiGyosekiHyokaOutputMeisai3Row.RuikeiKingaku3 = _
                            bumonHankanhiRuikeiKingaku

                        If legalPayMeisaiDr.Length > 0 Then
                            routGyosekiHyokaOutputMeisai3Row.TogetsuKingaku3 = _
                                legalPayMeisaiDr(0).TogetsuKingaku3 - GyosekiHyokaOutputMeisai3Row.TogetsuKingaku3
                            routGyosekiHyokaOutputMeisai3Row.RuikeiKingaku3 = _
                                legalPayMeisaiDr(0).RuikeiKingaku3 - GyosekiHyokaOutputMeisai3Row.RuikeiKingaku3

                        Else
                            routGyosekiHyokaOutputMeisai3Row.TogetsuKingaku3 = 0 - GyosekiHyokaOutputMeisai3Row.TogetsuKingaku3
                            routGyosekiHyokaOutputMeisai3Row.RuikeiKingaku3 = 0 - GyosekiHyokaOutputMeisai3Row.RuikeiKingaku3

                        End If

                        ' 共通費配賦額
                        GyosekiHyokaOutputMeisai3Row_E3_1.TogetsuKingaku3 = _
                            bumonUriageJunRieki
                        GyosekiHyokaOutputMeisai3Row_E3_1.RuikeiKingaku3 = _
                            bumonUriageJunRiekiRuikei
                        GyosekiHyokaOutputMeisai3Row_E3_2.TogetsuKingaku3 = _
                            bumonSyunyuJunRieki
                        GyosekiHyokaOutputMeisai3Row_E3_2.RuikeiKingaku3 = _
                            bumonSyunyuJunRiekiRuikei

                    ' Column position 3 fills slot 4 of all five closing rows.
                    Case 3
                        GyosekiHyokaOutputMeisai3Row.TogetsuKingaku4 = _
                            bumonToUriageTogetsuKingaku
                        GyosekiHyokaOutputMeisai3Row.RuikeiKingaku4 = _
                            bumonToUriageRuikeiKingaku

                        hankanhiGyosekiHyokaOutputMeisai3Row.TogetsuKingaku4 = _
                            bumonHankanhiTogetsuKingaku
                        hankanhiGyosekiHyokaOutputMeisai3Row.RuikeiKingaku4 = _
                            bumonHankanhiRuikeiKingaku

                        If legalPayMeisaiDr.Length > 0 Then
                            routGyosekiHyokaOutputMeisai3Row.TogetsuKingaku4 = _
                                legalPayMeisaiDr(0).TogetsuKingaku4 - GyosekiHyokaOutputMeisai3Row.TogetsuKingaku4
                            routGyosekiHyokaOutputMeisai3Row.RuikeiKingaku4 = _
                                legalPayMeisaiDr(0).RuikeiKingaku4 - GyosekiHyokaOutputMeisai3Row.RuikeiKingaku4

                        Else
                            routGyosekiHyokaOutputMeisai3Row.TogetsuKingaku4 = 0 - GyosekiHyokaOutputMeisai3Row.TogetsuKingaku4
                            routGyosekiHyokaOutputMeisai3Row.RuikeiKingaku4 = 0 - GyosekiHyokaOutputMeisai3Row.RuikeiKingaku4

                        End If

                        ' 共通費配賦額
                        GyosekiHyokaOutputMeisai3Row_E3_1.TogetsuKingaku4 = _
                            bumonUriageJunRieki
                        GyosekiHyokaOutputMeisai3Row_E3_1.RuikeiKingaku4 = _
                            bumonUriageJunRiekiRuikei
                        GyosekiHyokaOutputMeisai3Row_E3_2.TogetsuKingaku4 = _
                            bumonSyunyuJunRieki
                        GyosekiHyokaOutputMeisai3Row_E3_2.RuikeiKingaku4 = _
                            bumonSyunyuJunRiekiRuikei

                    ' Column position 4 fills slot 5 of all five closing rows.
                    Case 4
                        GyosekiHyokaOutputMeisai3Row.TogetsuKingaku5 = _
                            bumonToUriageTogetsuKingaku
                        GyosekiHyokaOutputMeisai3Row.RuikeiKingaku5 = _
                            bumonToUriageRuikeiKingaku

                        hankanhiGyosekiHyokaOutputMeisai3Row.TogetsuKingaku5 = _
                            bumonHankanhiTogetsuKingaku
                        hankanhiGyosekiHyokaOutputMeisai3Row.RuikeiKingaku5 = _
                            bumonHankanhiRuikeiKingaku

                        If legalPayMeisaiDr.Length > 0 Then
                            routGyosekiHyokaOutputMeisai3Row.TogetsuKingaku5 = _
                                legalPayMeisaiDr(0).TogetsuKingaku5 - GyosekiHyokaOutputMeisai3Row.TogetsuKingaku5
                            routGyosekiHyokaOutputMeisai3Row.RuikeiKingaku5 = _
                                legalPayMeisaiDr(0).RuikeiKingaku5 - GyosekiHyokaOutputMeisai3Row.RuikeiKingaku5

                        Else
                            routGyosekiHyokaOutputMeisai3Row.TogetsuKingaku5 = 0 - GyosekiHyokaOutputMeisai3Row.TogetsuKingaku5
                            routGyosekiHyokaOutputMeisai3Row.RuikeiKingaku5 = 0 - GyosekiHyokaOutputMeisai3Row.RuikeiKingaku5

                        End If

                        ' 共通費配賦額
                        GyosekiHyokaOutputMeisai3Row_E3_1.TogetsuKingaku5 = _
                            bumonUriageJunRieki
                        GyosekiHyokaOutputMeisai3Row_E3_1.RuikeiKingaku5 = _
                            bumonUriageJunRiekiRuikei
                        GyosekiHyokaOutputMeisai3Row_E3_2.TogetsuKingaku5 = _
                            bumonSyunyuJunRieki
                        GyosekiHyokaOutputMeisai3Row_E3_2.RuikeiKingaku5 = _
                            bumonSyunyuJunRiekiRuikei

                    ' Column position 5 fills slot 6 of all five closing rows.
                    Case 5
                        GyosekiHyokaOutputMeisai3Row.TogetsuKingaku6 = _
                            bumonToUriageTogetsuKingaku
                        GyosekiHyokaOutputMeisai3Row.RuikeiKingaku6 = _
                            bumonToUriageRuikeiKingaku

                        hankanhiGyosekiHyokaOutputMeisai3Row.TogetsuKingaku6 = _
                            bumonHankanhiTogetsuKingaku
                        hankanhiGyosekiHyokaOutputMeisai3Row.RuikeiKingaku6 = _
                            bumonHankanhiRuikeiKingaku

                        If legalPayMeisaiDr.Length > 0 Then
                            routGyosekiHyokaOutputMeisai3Row.TogetsuKingaku6 = _
                                legalPayMeisaiDr(0).TogetsuKingaku6 - GyosekiHyokaOutputMeisai3Row.TogetsuKingaku6
                            routGyosekiHyokaOutputMeisai3Row.RuikeiKingaku6 = _
                                legalPayMeisaiDr(0).RuikeiKingaku6 - GyosekiHyokaOutputMeisai3Row.RuikeiKingaku6

                        Else
                            routGyosekiHyokaOutputMeisai3Row.TogetsuKingaku6 = 0 - GyosekiHyokaOutputMeisai3Row.TogetsuKingaku6
                            routGyosekiHyokaOutputMeisai3Row.RuikeiKingaku6 = 0 - GyosekiHyokaOutputMeisai3Row.RuikeiKingaku6

                        End If

                        ' 共通費配賦額
                        GyosekiHyokaOutputMeisai3Row_E3_1.TogetsuKingaku6 = _
                            bumonUriageJunRieki
                        GyosekiHyokaOutputMeisai3Row_E3_1.RuikeiKingaku6 = _
                            bumonUriageJunRiekiRuikei
                        GyosekiHyokaOutputMeisai3Row_E3_2.TogetsuKingaku6 = _
                            bumonSyunyuJunRieki
                        GyosekiHyokaOutputMeisai3Row_E3_2.RuikeiKingaku6 = _
                            bumonSyunyuJunRiekiRuikei

                End Select

                ' 残高の場合のみ設定する
                If gyosekiHyokaInputData.HyojiKingaku = 1 Then
                    ' Trend marks are set only when HyojiKingaku is 1. With tsukisu 13 only slot 1
                    ' of the marks is nulled. SetKigo gets the budget basis for column c, and the
                    ' row it returns is kept.
                    If tsukisu = 13 Then
                        ' For tsukisu 13 only the slot-1 marks are cleared. The mark slots of
                        ' other columns are not touched here.
                        GyosekiHyokaOutputMeisai3Row.SetKigo1Null()
                        routGyosekiHyokaOutputMeisai3Row.SetKigo1Null()
                        hankanhiGyosekiHyokaOutputMeisai3Row.SetKigo1Null()
                    Else
                        ' SetKigo receives the column position c and the basis for that column.
                        ' The row it returns replaces the local reference, so later columns and
                        ' the final add use it.
                        GyosekiHyokaOutputMeisai3Row = SetKigo(GyosekiHyokaOutputMeisai3Row, zenSyaHyoyoKingakuTogetsu, c)
                        ' Row 12's basis is routYosanHasseigaku, that is, row 6's budget minus row
                        ' 11's basis for this column.
                        routGyosekiHyokaOutputMeisai3Row = SetKigo(routGyosekiHyokaOutputMeisai3Row, routYosanHasseigaku, c)
                        hankanhiGyosekiHyokaOutputMeisai3Row = SetKigo(hankanhiGyosekiHyokaOutputMeisai3Row, zenSyaHankanhiYosanGaku, c)
                    End If

                End If

            Next


            ' The closing rows go in after all report lines of this layout, in the order 11, 50,
            ' 12, then the allocation rows 12/1 and 50/1. They are added whatever HyojiKingaku is.
            resultData.C_ZaiBumonGyosekiHyokaOutputMeisai.AddC_ZaiBumonGyosekiHyokaOutputMeisaiRow(GyosekiHyokaOutputMeisai3Row)
            resultData.C_ZaiBumonGyosekiHyokaOutputMeisai.AddC_ZaiBumonGyosekiHyokaOutputMeisaiRow(hankanhiGyosekiHyokaOutputMeisai3Row)
            resultData.C_ZaiBumonGyosekiHyokaOutputMeisai.AddC_ZaiBumonGyosekiHyokaOutputMeisaiRow(routGyosekiHyokaOutputMeisai3Row)
            ' The allocation rows are added even when HyojiKingaku is 2, in which case they carry
            ' the empty labels set above.
            resultData.C_ZaiBumonGyosekiHyokaOutputMeisai.AddC_ZaiBumonGyosekiHyokaOutputMeisaiRow(GyosekiHyokaOutputMeisai3Row_E3_1)
            resultData.C_ZaiBumonGyosekiHyokaOutputMeisai.AddC_ZaiBumonGyosekiHyokaOutputMeisaiRow(GyosekiHyokaOutputMeisai3Row_E3_2)

        Next

        ' The table holds every layout's rows in add order. For each layout come its report lines
        ' in GyoRenban order, each followed by its added Edaban rows, and then the five closing
        ' rows.
        Return resultData

    End Function

#End Region


End Class
