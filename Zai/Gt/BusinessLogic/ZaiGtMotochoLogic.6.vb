' Builds rows for the motocho output from in-memory data tables. Each lookup here runs
' DataTable.Select with a filter string assembled in a StringBuilder, and reads only the first
' matching row. GetKamokuSpecificInfo reads one column of the M_ZaiKanjoKamoku master as a string.
' GetMotoZandaka turns one balance row into opening, movement and closing amounts by reading
' columns whose names hold the month number. HojoGokeiMeisaiDataOutput adds one row per call to
' the caller's C_ZaiMotoHojoGokei table. CreateTannitsuToMotocho is called first with setteimaisu
' 0 and then again, and the class-level tannitsuToMotochoKariKashiKbn carries the chosen side from
' the first call to the second.
Option Explicit On
Option Strict On

Imports System.Text
Imports System.Collections.ObjectModel
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Gt.DataAccess

Partial Public Class ZaiGtMotochoLogic
    Inherits BusinessLogicBase

#Region "科目取得"

    '--------------------------------------------------------------------------------
    'ProcedureName : GetKamokuSpecificInfo
    'Content       : 内部名称に該当する科目マスタ情報を取得する。
    'Argument      : Ignore
    'Return        : Ignore
    '--------------------------------------------------------------------------------
    Private Function GetKamokuSpecificInfo(ByVal userContext As UserContextData, _
                                           ByVal motochoLogicData As ZaiGtMotochoLogicData, _
                                           ByVal kamokuNaibuID As Integer, _
                                           ByVal kamokuCode As Integer, _
                                           ByVal yosoKbn As String, _
                                           ByVal dataKbn As Integer) As String

        ' Returns one column of the first matching M_ZaiKanjoKamoku row as a string, and dataKbn
        ' selects which column. The filter uses the first nonzero key in priority order:
        ' kamokuNaibuID, then kamokuCode, then yosoKbn. userContext is not read.
        Dim sRet As String = ""
        Dim strKamokuRow() As DataRow
        Dim strBuilder As New System.Text.StringBuilder

        'レコードを抽出する条件を設定
        If kamokuNaibuID <> 0 Then
            ' A nonzero kamokuNaibuID wins even when kamokuCode is also set. For example,
            ' arguments (5, 120, ...) filter on KamokuNaibuID = 5 only.
            strBuilder.Append("KamokuNaibuID = ")
            strBuilder.Append(kamokuNaibuID.ToString())
        ElseIf kamokuCode <> 0 Then
            strBuilder.Append("KamokuCode = ")
            strBuilder.Append(kamokuCode.ToString())
        Else
            ' This branch is reached only when both numeric keys are zero. yosoKbn must not be
            ' Nothing here, because ToString is called on it. Its value is placed inside single
            ' quotes as a string literal in the Select expression.
            strBuilder.Append("YosoKbn = '")
            strBuilder.Append(yosoKbn.ToString())
            strBuilder.Append("'")
        End If

        'レコードを抽出
        strKamokuRow = motochoLogicData.ZaiKanjoKamoku.M_ZaiKanjoKamoku.Select(strBuilder.ToString())

        ' On no match, KamokuCodeType, KamokuNaibuIDType and KazeiKbnType yield "0" and every
        ' other kind yields an empty string. Callers that convert these kinds to numbers therefore
        ' always receive a digit string.
        If strKamokuRow.Length = 0 Then
            If dataKbn.Equals(ZaiKanjoKamokuData.KamokuCodeType) OrElse dataKbn.Equals(ZaiKanjoKamokuData.KamokuNaibuIDType) _
               OrElse dataKbn.Equals(ZaiKanjoKamokuData.KazeiKbnType) Then
                sRet = "0"
            Else
                sRet = ""
            End If
        Else
            '予想区分、借貸区分、B/S・P/L区分、合計転記区分を追加
            Dim zKamoku As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = _
                                                  CType(strKamokuRow(0), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow)
            ' Only the first matching row is read, and any further matches are ignored. A dataKbn
            ' that matches no case falls to Case Else and returns an empty string.
            Select Case dataKbn
                Case ZaiKanjoKamokuData.KamokuCodeType
                    sRet = zKamoku.KamokuCode.ToString()
                Case ZaiKanjoKamokuData.YosoKbnType
                    sRet = zKamoku.YosoKbn
                Case ZaiKanjoKamokuData.KariKashiKbnType
                    sRet = zKamoku.KariKashiKbn
                Case ZaiKanjoKamokuData.BSPLKbnType
                    sRet = zKamoku.BSPLKbn
                Case ZaiKanjoKamokuData.TotalSeifuKbnType
                    sRet = zKamoku.TotalSeifuKbn
                Case ZaiKanjoKamokuData.GokeiTenkiKbnType
                    ' The Boolean GokeiTenkiKbn is rendered as "0" or "1". The inner test always
                    ' holds when the outer one fails, so one of the two values is always set.
                    If zKamoku.GokeiTenkiKbn = False Then
                        sRet = "0"
                    Else
                        If zKamoku.GokeiTenkiKbn = True Then
                            sRet = "1"
                        End If
                    End If
                Case ZaiKanjoKamokuData.KamokuNaibuIDType
                    sRet = zKamoku.KamokuNaibuID.ToString()

                'No.30152 ISV変更 20110315
                'Start
                Case ZaiKanjoKamokuData.KazeiKbnType
                    sRet = zKamoku.KazeiKbn.ToString()
                    'End

                Case Else
                    sRet = ""

            End Select
        End If

        '取得した値を返す
        Return sRet

    End Function

#End Region

#Region "科目別残高取得"

    '--------------------------------------------------------------------------------
    'ProcedureName : GetMotoZandaka()
    'Content       : 科目別残高情報を作成する
    'Argument      : 
    '--------------------------------------------------------------------------------
    Private Function GetMotoZandaka(ByVal userContext As UserContextData,
                                    ByVal motochoLogicData As ZaiGtMotochoLogicData,
                                    ByVal tsukisu As Integer,
                                    ByVal zandakaKbn As Integer,
                                    ByVal ruikeiKbn As String,
                                    ByVal kamokuNaibuID As Integer, _
                                    ByVal hojoNaibuID As Integer, _
                                    ByVal bumonNaibuID As Integer, _
                                    ByVal zandakaTable As DataTable) As ZaiGtMotoZandakaData

        ' All amounts start at zero. If no row matches the filter, this zeroed object is returned
        ' as is, while a zandakaKbn outside 1 to 3 returns Nothing instead.
        Dim zGetMotoZandaka As New ZaiGtMotoZandakaData
        Dim stBuilder As New System.Text.StringBuilder
        Dim zAddTmpRows() As DataRow
        Dim kessanKbn As String
        Dim intTmpMonth As Integer
        zGetMotoZandaka.ZenkiZengetsuZandaka = Decimal.Zero
        zGetMotoZandaka.KariHassei = Decimal.Zero
        zGetMotoZandaka.KashiHassei = Decimal.Zero
        zGetMotoZandaka.Hassei = Decimal.Zero
        zGetMotoZandaka.Zandaka = Decimal.Zero

        kessanKbn = ""
        intTmpMonth = 1

        ' zandakaKbn sets the row key. Value 1 filters by kamoku only, 2 by kamoku and hojo, and 3
        ' by bumon and kamoku.
        Select Case zandakaKbn
            Case 1
                stBuilder.Append("KamokuNaibuID = ")
                stBuilder.Append(kamokuNaibuID.ToString())

            Case 2
                stBuilder.Append("KamokuNaibuID = ")
                stBuilder.Append(kamokuNaibuID.ToString())
                stBuilder.Append(" AND HojoNaibuID = ")
                stBuilder.Append(hojoNaibuID.ToString())

            Case 3
                stBuilder.Append("BumonNaibuID = ")
                stBuilder.Append(bumonNaibuID.ToString())
                stBuilder.Append(" AND KamokuNaibuID = ")
                stBuilder.Append(kamokuNaibuID.ToString())

            Case Else
                ' Callers must handle a Nothing result here, unlike the zero-filled result
                ' returned when no row matches.
                Return Nothing

        End Select

        ' Only zAddTmpRows(0) is read below, so the key built above is expected to identify a
        ' single row.
        zAddTmpRows = zandakaTable.Select(stBuilder.ToString())

        If zAddTmpRows.Length <> 0 Then
            ' 税込・税抜き区分を判定
            If ((0 < tsukisu) And (tsukisu < 14)) And (motochoLogicData.KessanShiwakeKbn = 1) Then
                ' For tsukisu 1 to 13 with KessanShiwakeKbn = 1, every month column name gets the
                ' "KessanNashi" suffix. Month 3 then reads Zandaka3KessanNashi instead of
                ' Zandaka3. Outside that range the suffix stays empty.
                kessanKbn = "KessanNashi"
            End If
            ' KariKashiKbn is copied from the row and also decides below which side receives the
            ' opening balance in cumulative mode.
            zGetMotoZandaka.KariKashiKbn = NullReplace.NStr(zAddTmpRows(0)("KariKashiKbn"))

            ' KishuZandaka becomes the previous balance only for zandakaKbn 1 and 2, and only when
            ' tsukisu is 0 or 1 or the mode is cumulative. Type 3 never reads it, so its previous
            ' balance stays zero unless a month column sets it.
            If (zandakaKbn.Equals(1) OrElse zandakaKbn.Equals(2)) Then
                If tsukisu.Equals(0) OrElse tsukisu.Equals(1) OrElse ruikeiKbn.Equals("1") Then
                    zGetMotoZandaka.ZenkiZengetsuZandaka = NullReplace.NDec(zAddTmpRows(0)("KishuZandaka"))
                End If
            End If

            If (zandakaKbn.Equals(1) OrElse zandakaKbn.Equals(2)) Then
                ' For tsukisu 0, types 1 and 2 report the closing balance equal to KishuZandaka,
                ' with all movements zero.
                If tsukisu.Equals(0) Then
                    zGetMotoZandaka.Zandaka = zGetMotoZandaka.ZenkiZengetsuZandaka
                End If
            End If

            '前月残高計を計算する
            If ruikeiKbn.Equals("1") Then
                ' In cumulative mode the opening balance seeds one movement total by its sign and
                ' KariKashiKbn. "0" with a positive balance or "1" with a negative one goes to
                ' KariHassei as an absolute value, and the opposite pairings go to KashiHassei.
                ' For example, KariKashiKbn "1" with KishuZandaka -500 gives KariHassei 500. A
                ' zero balance seeds nothing.
                If (NullReplace.NStr(zAddTmpRows(0)("KariKashiKbn")).Equals("0") AndAlso _
                    (0 < zGetMotoZandaka.ZenkiZengetsuZandaka)) OrElse _
                   (NullReplace.NStr(zAddTmpRows(0)("KariKashiKbn")).Equals("1") AndAlso _
                    (zGetMotoZandaka.ZenkiZengetsuZandaka < 0)) Then
                    zGetMotoZandaka.KariHassei = System.Math.Abs(zGetMotoZandaka.ZenkiZengetsuZandaka)
                ElseIf (NullReplace.NStr(zAddTmpRows(0)("KariKashiKbn")).Equals("0") AndAlso _
                        (zGetMotoZandaka.ZenkiZengetsuZandaka < 0)) OrElse _
                       (NullReplace.NStr(zAddTmpRows(0)("KariKashiKbn")).Equals("1") AndAlso _
                        (0 < zGetMotoZandaka.ZenkiZengetsuZandaka)) Then
                    zGetMotoZandaka.KashiHassei = System.Math.Abs(zGetMotoZandaka.ZenkiZengetsuZandaka)
                End If
            End If

            ' Single-month mode reads the four columns of month tsukisu directly. For example,
            ' tsukisu 4 with no suffix reads KarikataHasseiGaku4, KashikataHasseiGaku4,
            ' HasseiGaku4 and Zandaka4. Months outside 1 to 13 leave the defaults set above.
            If ruikeiKbn.Equals("0") Then
                If (0 < tsukisu) AndAlso (tsukisu < 14) Then
                    zGetMotoZandaka.KariHassei = NullReplace.NDec(zAddTmpRows(0)("KarikataHasseiGaku" & tsukisu.ToString() & kessanKbn))
                    zGetMotoZandaka.KashiHassei = NullReplace.NDec(zAddTmpRows(0)("KashikataHasseiGaku" & tsukisu.ToString() & kessanKbn))
                    zGetMotoZandaka.Hassei = NullReplace.NDec(zAddTmpRows(0)("HasseiGaku" & tsukisu.ToString() & kessanKbn))
                    zGetMotoZandaka.Zandaka = NullReplace.NDec(zAddTmpRows(0)("Zandaka" & tsukisu.ToString() & kessanKbn))

                    ' From month 2 onward, the previous balance is the prior month's Zandaka
                    ' column, for example Zandaka3 for tsukisu 4. For month 1 it keeps
                    ' KishuZandaka for types 1 and 2, or zero for type 3.
                    If 1 < tsukisu Then
                        zGetMotoZandaka.ZenkiZengetsuZandaka = NullReplace.NDec(zAddTmpRows(0)("Zandaka" & CStr(tsukisu - 1) & kessanKbn))
                    End If
                End If
            End If

            If ruikeiKbn.Equals("1") Then
                If (0 < tsukisu) AndAlso (tsukisu < 14) Then
                    ' Cumulative mode adds months 1 through tsukisu on top of the opening-balance
                    ' seed. For tsukisu 3: KariHassei = seed + KarikataHasseiGaku1 + 2 + 3. Hassei
                    ' is not set in this mode and stays zero.
                    While intTmpMonth <= tsukisu
                        zGetMotoZandaka.KariHassei += NullReplace.NDec(zAddTmpRows(0)("KarikataHasseiGaku" & intTmpMonth.ToString() & kessanKbn))
                        zGetMotoZandaka.KashiHassei += NullReplace.NDec(zAddTmpRows(0)("KashikataHasseiGaku" & intTmpMonth.ToString() & kessanKbn))
                        intTmpMonth += 1
                    End While

                    ' In cumulative mode the previous balance also switches from KishuZandaka to
                    ' the prior month's Zandaka column once tsukisu exceeds 1. The seed above was
                    ' already computed from KishuZandaka before this overwrite.
                    If 1 < tsukisu Then
                        zGetMotoZandaka.ZenkiZengetsuZandaka = NullReplace.NDec(zAddTmpRows(0)("Zandaka" & CStr(tsukisu - 1) & kessanKbn))
                    End If
                    If 0 < tsukisu Then
                        ' The closing balance is the Zandaka column of month tsukisu itself, with
                        ' the same suffix rule as the movement columns.
                        zGetMotoZandaka.Zandaka = NullReplace.NDec(zAddTmpRows(0)("Zandaka" & CStr(tsukisu) & kessanKbn))
                    End If
                End If
            End If
        End If

        '情報を返す
        Return zGetMotoZandaka

    End Function

#End Region

#Region "法人税就額メモ内訳、内訳補助科目別出力"

    '--------------------------------------------------------------------------------
    'ProcedureName : HojoGokeiMeisaiDataOutput
    'Content       : 補助科目別内訳出力
    'Argument      : 
    '--------------------------------------------------------------------------------
    Private Function HojoGokeiMeisaiDataOutput(ByVal userContext As UserContextData, _
                                               ByVal zaiGtMotoHojoGokeiLogicOut As ZaiGtMotoHojoGokeiLogicOutData, _
                                               ByVal motochoLogicData As ZaiGtMotochoLogicData, _
                                               ByVal zaiGtMotocho As ZaiGtMotochoData, _
                                               ByVal cZaiMotochoHojoGokei As CZaiMotochoHojoGokeiData) As CZaiMotochoHojoGokeiData

        ' Adds at most one C_ZaiMotoHojoGokei row, built from zaiGtMotoHojoGokeiLogicOut and the
        ' master lookups, to the dataset passed in, and returns that same dataset. The caller
        ' therefore accumulates rows across repeated calls.
        Dim kamokuCode As Integer
        Dim kamokuHyojiName As String
        Dim hojoCode As String
        Dim hojoHyojiName As String
        Dim outputFlg As Boolean

        Dim kamokuRow() As DataRow
        Dim hojoKamokuRow() As DataRow
        Dim tsukisuRow() As DataRow
        Dim strBuilder As StringBuilder
        Dim KikanTo As Date
        Dim sMotoMMDD As String
        Dim nMotoYY As Integer

        'ページ指定により、どうかを判断する
        Dim pageOutputFlg As Boolean
        ' Pages are filtered only when OutPutKamoku = 1 and JiPageFrom is positive. A page outside
        ' JiPageFrom..JiPageTo is dropped: with From 3 and To 5, page 7 adds no row. The upper
        ' bound is compared as given.
        pageOutputFlg = True

        '月計表ならば
        If zaiGtMotocho.OutPutKamoku = 1 Then
            If 0 < zaiGtMotocho.JiPageFrom _
               AndAlso (zaiGtMotoHojoGokeiLogicOut.Page < zaiGtMotocho.JiPageFrom _
                         OrElse zaiGtMotocho.JiPageTo < zaiGtMotoHojoGokeiLogicOut.Page) Then
                pageOutputFlg = False
            End If
        End If

        'ページ指定により、全件出力の場合
        If pageOutputFlg = True Then

            ' These defaults stand whenever a lookup below is skipped or finds nothing. kamokuCode
            ' is 0 and the names are empty.
            kamokuCode = 0
            hojoCode = ""
            kamokuHyojiName = ""
            hojoHyojiName = ""
            outputFlg = False
            strBuilder = New StringBuilder

            ' 科目マスタより情報を取得
            'No.21597 ISV修正 20091012
            'Start
            If zaiGtMotoHojoGokeiLogicOut.KamokuNaibuID <> 0 Then
                ' The kamoku lookup runs only for a nonzero KamokuNaibuID. HojoShiyoKbn from the
                ' found row becomes outputFlg, which gates the hojo lookup below.
                strBuilder.Append("KamokuNaibuID = ")
                strBuilder.Append(zaiGtMotoHojoGokeiLogicOut.KamokuNaibuID)
                kamokuRow = motochoLogicData.ZaiKanjoKamoku.M_ZaiKanjoKamoku.Select(strBuilder.ToString())
                If kamokuRow.Length <> 0 Then
                    Dim kamokuRowData As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = _
                        DirectCast(kamokuRow(0), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow)

                    kamokuCode = kamokuRowData.KamokuCode
                    kamokuHyojiName = kamokuRowData.HyojiName
                    outputFlg = kamokuRowData.HojoShiyoKbn
                Else
                    kamokuCode = 0
                    ' Padding the empty name yields 16 spaces, so a missing kamoku still gives a
                    ' fixed-width name.
                    kamokuHyojiName = kamokuHyojiName.PadLeft(16)
                End If
                kamokuRow = Nothing
            End If

            ' 補助科目マスタより情報を取得
            strBuilder = New StringBuilder
            If zaiGtMotoHojoGokeiLogicOut.KamokuNaibuID <> 0 Then
                If outputFlg AndAlso _
                zaiGtMotoHojoGokeiLogicOut.Syubetsu < 20 Then
                    ' The hojo lookup also needs a found kamoku with HojoShiyoKbn set and a
                    ' Syubetsu below 20. Otherwise hojoCode and hojoHyojiName keep their empty
                    ' defaults.
                    strBuilder.Append("KamokuNaibuID = ")
                    strBuilder.Append(zaiGtMotoHojoGokeiLogicOut.KamokuNaibuID)
                    strBuilder.Append(" AND HojoNaibuID = ")
                    strBuilder.Append(zaiGtMotoHojoGokeiLogicOut.HojoNaibuID)
                    hojoKamokuRow = motochoLogicData.ZaiHojoKamoku.M_ZaiHojoKamoku.Select(strBuilder.ToString())
                    If hojoKamokuRow.Length <> 0 Then
                        Dim hojoKamokuRowData As ZaiHojoKamokuData.M_ZaiHojoKamokuRow = _
                            DirectCast(hojoKamokuRow(0), ZaiHojoKamokuData.M_ZaiHojoKamokuRow)
                        hojoCode = hojoKamokuRowData.HojoCode
                        hojoHyojiName = hojoKamokuRowData.HojoName
                    Else
                        ' A miss here gives a 3-space code and a 16-space name, unlike the empty
                        ' strings left when the lookup is skipped.
                        hojoCode = hojoCode.PadLeft(3)
                        hojoHyojiName = hojoHyojiName.PadLeft(16)
                    End If
                    hojoKamokuRow = Nothing
                End If
            End If
            'End

            ' 月度情報を取得
            strBuilder = New StringBuilder
            ' The period row is matched on KiKbn, Tsukisuu and YukoKbn = 1. Its KikanTo supplies
            ' both the era year and the month-day text below.
            strBuilder.Append("KiKbn = ")
            strBuilder.Append(motochoLogicData.KiKbn)
            strBuilder.Append(" AND Tsukisu = ")
            strBuilder.Append(zaiGtMotoHojoGokeiLogicOut.Tsukisuu)
            strBuilder.Append(" AND YukoKbn = 1")

            tsukisuRow = motochoLogicData.CZaiTsukisu.C_ZaiTsukisu.Select(strBuilder.ToString())
            If tsukisuRow.Length.Equals(0) Then
                ' With no matching period, the year is 0 and KikanTo keeps the Date default of
                ' January 1.
                nMotoYY = 0
            Else
                KikanTo = DirectCast(tsukisuRow(0), CZaiTsukisuData.C_ZaiTsukisuRow).KikanTo
                Dim dateUtility As DateUtil = New DateUtil
                Dim eraInfo As JapaneseEra
                ' nMotoYY is the Japanese-era year of KikanTo, as returned by
                ' DateUtil.ToJapaneseEra, not the Gregorian year.
                eraInfo = dateUtility.ToJapaneseEra(KikanTo)
                nMotoYY = eraInfo.Year
            End If
            tsukisuRow = Nothing

            ' MotoMMDD is blank for Syubetsu below 10, for 20, and for 29 and above. For 10 to 19
            ' and 21 to 28 it is either the ditto mark or a right-aligned "M.D" pair. A KikanTo of
            ' March 5 gives " 3. 5", and an unmatched period gives " 1. 1".
            If (zaiGtMotoHojoGokeiLogicOut.Syubetsu < 10) _
                OrElse zaiGtMotoHojoGokeiLogicOut.Syubetsu.Equals(20) _
                OrElse zaiGtMotoHojoGokeiLogicOut.Syubetsu.Equals(29) _
                OrElse 29 < zaiGtMotoHojoGokeiLogicOut.Syubetsu Then
                sMotoMMDD = ""
            Else
                '日付が同じならデータ出力しない修正
                If zaiGtMotoHojoGokeiLogicOut.DateDittoFlg Then
                    sMotoMMDD = " 〃"
                Else
                    sMotoMMDD = Strings.Right(Space(1) & Month(KikanTo).ToString(), 2) _
                              & "." & Strings.Right(Space(1) & Day(KikanTo).ToString(), 2)
                End If
            End If

            'No.4626 ISV Upd 20101222
            '摘要上書き対応 Start
            '伝票摘要の内容に変更がある場合はその内容を入れる
            'データ修正
            If zaiGtMotoHojoGokeiLogicOut.HojoNameTekiyo <> "" Then
                ' A non-empty HojoNameTekiyo replaces the hojo name, even when no hojo lookup took
                ' place.
                hojoHyojiName = zaiGtMotoHojoGokeiLogicOut.HojoNameTekiyo
            End If
            'End

        End If

        ' Rows for pages dropped by the page filter never reach the table, and the dataset is
        ' returned unchanged.
        If pageOutputFlg = True Then
            '行を作成する
            Dim cZaiMotoHojoGokeiRow As CZaiMotochoHojoGokeiData.C_ZaiMotoHojoGokeiRow
            cZaiMotoHojoGokeiRow = cZaiMotochoHojoGokei.C_ZaiMotoHojoGokei.NewC_ZaiMotoHojoGokeiRow()
            cZaiMotoHojoGokeiRow.Syubetsu = zaiGtMotoHojoGokeiLogicOut.Syubetsu
            cZaiMotoHojoGokeiRow.Tsukisuu = zaiGtMotoHojoGokeiLogicOut.Tsukisuu

            '月度の転記時には年度を入れる
            cZaiMotoHojoGokeiRow.MotoYY = nMotoYY
            cZaiMotoHojoGokeiRow.MotoMMDD = sMotoMMDD

            cZaiMotoHojoGokeiRow.KamokuCode = kamokuCode
            cZaiMotoHojoGokeiRow.HyojiName = kamokuHyojiName
            cZaiMotoHojoGokeiRow.HojoCode = hojoCode
            cZaiMotoHojoGokeiRow.HojoHyojiName = hojoHyojiName

            ' Each amount that is DBNull is stored as a null column rather than zero. Other values
            ' go through NullReplace.NDec.
            If IsDBNull(zaiGtMotoHojoGokeiLogicOut.Zenzan) Then
                cZaiMotoHojoGokeiRow.SetZenzanNull()
            Else
                cZaiMotoHojoGokeiRow.Zenzan = NullReplace.NDec(zaiGtMotoHojoGokeiLogicOut.Zenzan)
            End If

            If IsDBNull(zaiGtMotoHojoGokeiLogicOut.KariKingaku) Then
                cZaiMotoHojoGokeiRow.SetKariKingakuNull()
            Else
                cZaiMotoHojoGokeiRow.KariKingaku = NullReplace.NDec(zaiGtMotoHojoGokeiLogicOut.KariKingaku)
            End If

            If IsDBNull(zaiGtMotoHojoGokeiLogicOut.KashiKingaku) Then
                cZaiMotoHojoGokeiRow.SetKashiKingakuNull()
            Else
                cZaiMotoHojoGokeiRow.KashiKingaku = NullReplace.NDec(zaiGtMotoHojoGokeiLogicOut.KashiKingaku)
            End If

            If IsDBNull(zaiGtMotoHojoGokeiLogicOut.Zandaka) Then
                cZaiMotoHojoGokeiRow.SetZandakaNull()
            Else
                cZaiMotoHojoGokeiRow.Zandaka = NullReplace.NDec(zaiGtMotoHojoGokeiLogicOut.Zandaka)
            End If

            'No.20978 ISV Add 20091210
            '累計残高の際に科目・補助科目コードで名称を取得するために、追加
            '他の処理と影響が無い事を確認済み

            cZaiMotoHojoGokeiRow.AnMatchKbn = zaiGtMotoHojoGokeiLogicOut.AnMatchKbn
            cZaiMotoHojoGokeiRow.Page = zaiGtMotoHojoGokeiLogicOut.Page
            ' KamokuCodeChar is the code left-aligned in four characters. For example, 12 gives
            ' "12  ", and a failed kamoku lookup gives "0   ".
            cZaiMotoHojoGokeiRow.KamokuCodeChar = kamokuCode.ToString().PadRight(4)

            ' The row is appended to the caller's dataset, which is also the return value.
            cZaiMotochoHojoGokei.C_ZaiMotoHojoGokei.AddC_ZaiMotoHojoGokeiRow(cZaiMotoHojoGokeiRow)
        End If

        Return cZaiMotochoHojoGokei

    End Function

#End Region

#Region "単一データから元帳作成"

    '--------------------------------------------------------------------------------
    'ProcedureName : CreateTannitsuToMotocho
    'Content       : 単一データから元帳作成 
    'Argument      : 
    '--------------------------------------------------------------------------------
    Private Function CreateTannitsuToMotocho(ByVal userContext As UserContextData, _
                                             ByVal setteimaisu As Integer, _
                                             ByVal shoriKbn As Integer, _
                                             ByVal hasseiKijun As String, _
                                             ByVal choBoKamoku As Integer, _
                                             ByVal choBoHojoKamoku As Integer, _
                                             ByVal choBoBumon As Integer, _
                                             ByVal IsMenzei As Boolean, ByVal shireKojoAnbunKbn As Boolean, _
                                             ByVal cZaiTannitsuInfo As CZaiTannitsuInfoData, _
                                             ByVal cZaiMotochoResult As CZaiMotochoResultData, _
                                             ByVal outputStyleDs As ZaiOutputStyleData, _
                                             ByVal colorSearchShiji As ZaiFwColorSearchShijiData,
                                             ByVal kanjokamoku As ZaiKanjoKamokuData, _
                                             ByVal hojoKamoku As ZaiHojoKamokuData, _
                                             ByVal zaiBumon As CmmZaiKomonsakiBumonInfoData, _
                                             ByVal zaiZeiritsu As ZaiZeiritsuData, _
                                             ByVal zaiKazeiKbn As ZaiKazeiKbnData, _
                                             ByVal inputKbnNameData As ZaiKbnNameInfoData, _
                                             ByVal basicDs As ZaiBasicInfoData, _
                                             ByVal fusenColorNameData As ZaiKbnNameInfoData, _
                                             ByVal seikyuKbnData As ReadOnlyCollection(Of Zai.Fw.Data.ZaiFwSeikyuKbnData)) As CZaiMotochoResultData

        ' Only the first C_ZaiTannitsuInfo row is read. Row 0 of cZaiMotochoResult is filled when
        ' setteimaisu is 0, and row 1 otherwise. Row 1 takes the side opposite to the one recorded
        ' in tannitsuToMotochoKariKashiKbn by the earlier call.
        Dim cZaiTannitsuInfoRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow
        cZaiTannitsuInfoRow = cZaiTannitsuInfo.C_ZaiTannitsuInfo(0)

        Dim cZaiMotochoResultRowMoto As CZaiMotochoResultData.C_ZaiMotochoResultRow      'No.20800 ISV Du 20091028
        Dim cZaiMotochoResultRowSaki As CZaiMotochoResultData.C_ZaiMotochoResultRow      'No.20800 ISV Du 20091028
        Dim outputFlg As Boolean                'No.20800 ISV Du 20091028


        Dim kariKingakuInputFlg As Boolean                  ' No.13490
        Dim zeiKingakuInputFlg As Boolean                  ' No.13490
        ' kariKingakuInputFlg is set when either side's input kbn is "1". zeiKingakuInputFlg
        ' additionally requires IsZeigakuDenpyoOmit. Both flags gate the amount choices further
        ' down.
        If (cZaiTannitsuInfoRow.KariInputKbn = "1") OrElse _
            (cZaiTannitsuInfoRow.KashiInputKbn = "1") Then
            kariKingakuInputFlg = True                      ' No.13490
        Else
            kariKingakuInputFlg = False                     ' No.13490
        End If
        If (cZaiTannitsuInfoRow.IsZeigakuDenpyoOmit = True) AndAlso
            (kariKingakuInputFlg = True) Then
            zeiKingakuInputFlg = True                      ' No.13490
        Else
            zeiKingakuInputFlg = False                     ' No.13490
        End If

        ' When no entry matches KariSeikyuKbn or KashiSeikyuKbn, a new default instance replaces
        ' the result of FirstOrDefault. The ControlKbn comparisons below then run against that
        ' default instance.
        Dim KariSeikyuKbnData As Zai.Fw.Data.ZaiFwSeikyuKbnData =
            seikyuKbnData.FirstOrDefault(Function(data) data.SeikyuKbn = cZaiTannitsuInfoRow.KariSeikyuKbn)
        If CObj(KariSeikyuKbnData) Is Nothing Then
            KariSeikyuKbnData = New Zai.Fw.Data.ZaiFwSeikyuKbnData()
        End If

        Dim KashiSeikyuKbnData As Zai.Fw.Data.ZaiFwSeikyuKbnData =
            seikyuKbnData.FirstOrDefault(Function(data) data.SeikyuKbn = cZaiTannitsuInfoRow.KashiSeikyuKbn)
        If CObj(KashiSeikyuKbnData) Is Nothing Then
            KashiSeikyuKbnData = New Zai.Fw.Data.ZaiFwSeikyuKbnData()
        End If

        ' The setteimaisu 0 path must run before the other path in the same instance, because only
        ' it sets tannitsuToMotochoKariKashiKbn.
        If setteimaisu.Equals(0) Then
            cZaiMotochoResultRowMoto = cZaiMotochoResult.C_ZaiMotochoResult(0)

            '決算区分
            cZaiMotochoResultRowMoto.KessanKbn = cZaiTannitsuInfoRow.KessanKbn
            '内部取引区分
            cZaiMotochoResultRowMoto.NaibuTorihikiKbn = cZaiTannitsuInfoRow.NaibuTorihikiKbn
            '伝票番号
            cZaiMotochoResultRowMoto.DenpyoNumber = cZaiTannitsuInfoRow.DenpyoNumber
            '伝票日付
            cZaiMotochoResultRowMoto.NDenpyoDate = cZaiTannitsuInfoRow.NDenpyoDate
            '摘要
            cZaiMotochoResultRowMoto.Tekiyo = cZaiTannitsuInfoRow.Tekiyo
            '確認マーク
            cZaiMotochoResultRowMoto.NKakuninMarkNaibuID = cZaiTannitsuInfoRow.NKakuninMarkNaibuID


            'No.17616 ISV Add 2009/03/23
            cZaiMotochoResultRowMoto.IsMenzei = IsMenzei

            'No.20800 ISV Update 20091028
            If cZaiTannitsuInfoRow.KariKamokuNaibuID.Equals(
                cZaiTannitsuInfoRow.KashiKamokuNaibuID) = True AndAlso _
                cZaiTannitsuInfoRow.KariHojoNaibuID.Equals(
                cZaiTannitsuInfoRow.KashiHojoNaibuID) = True AndAlso _
                cZaiTannitsuInfoRow.KariBumonNaibuID.Equals(
                cZaiTannitsuInfoRow.KashiBumonNaibuID) = True Then

                ' When both sides share kamoku, hojo and bumon, matching cannot pick a side. With
                ' exactly two result rows, a nonzero MotoKariKingaku already in row 0 picks side 0
                ' and otherwise side 1 is used. Otherwise hasseiKijun equal to Hassei picks side 0
                ' and any other value picks side 1.
                If cZaiMotochoResult.C_ZaiMotochoResult.Count = 2 Then
                    If cZaiMotochoResultRowMoto.MotoKariKingaku <> 0 Then
                        SetMotochoRow(True, cZaiMotochoResultRowMoto, cZaiTannitsuInfoRow, KariSeikyuKbnData, KashiSeikyuKbnData)
                        tannitsuToMotochoKariKashiKbn = 0
                    Else
                        SetMotochoRow(False, cZaiMotochoResultRowMoto, cZaiTannitsuInfoRow, KariSeikyuKbnData, KashiSeikyuKbnData)
                        tannitsuToMotochoKariKashiKbn = 1
                    End If
                ElseIf hasseiKijun.Equals(Hassei) Then
                    '計上日付順ならば発生=借方
                    SetMotochoRow(True, cZaiMotochoResultRowMoto, cZaiTannitsuInfoRow, KariSeikyuKbnData, KashiSeikyuKbnData)
                    tannitsuToMotochoKariKashiKbn = 0
                Else
                    '計上日付順でない場合
                    SetMotochoRow(False, cZaiMotochoResultRowMoto, cZaiTannitsuInfoRow, KariSeikyuKbnData, KashiSeikyuKbnData)
                    tannitsuToMotochoKariKashiKbn = 1
                End If
            Else
                ' When the sides differ, side 0 is chosen only if the Kari keys match the
                ' requested ledger keys for shoriKbn 1 to 4. A shoriKbn outside 1 to 4 leaves
                ' outputFlg False, so side 1 is used.
                outputFlg = False

                Select Case shoriKbn
                    Case 1
                        '科目で抽出
                        If choBoKamoku.Equals(cZaiTannitsuInfoRow.KariKamokuNaibuID) Then
                            outputFlg = True
                        End If

                    Case 2
                        '科目＆補助科目で抽出
                        If (choBoKamoku.Equals(cZaiTannitsuInfoRow.KariKamokuNaibuID)) _
                            AndAlso (choBoHojoKamoku.Equals(cZaiTannitsuInfoRow.KariHojoNaibuID)) Then
                            outputFlg = True
                        End If

                    Case 3
                        '科目＆部門で抽出
                        If (choBoKamoku.Equals(cZaiTannitsuInfoRow.KariKamokuNaibuID)) _
                            AndAlso (choBoBumon.Equals(cZaiTannitsuInfoRow.KariBumonNaibuID)) Then
                            outputFlg = True
                        End If

                    Case 4
                        '科目＆補助科目＆部門で抽出
                        If (choBoKamoku.Equals(cZaiTannitsuInfoRow.KariKamokuNaibuID)) _
                            AndAlso (choBoHojoKamoku.Equals(cZaiTannitsuInfoRow.KariHojoNaibuID)) _
                            AndAlso (choBoBumon.Equals(cZaiTannitsuInfoRow.KariBumonNaibuID)) Then
                            outputFlg = True
                        End If
                End Select

                If outputFlg Then
                    SetMotochoRow(True, cZaiMotochoResultRowMoto, cZaiTannitsuInfoRow, KariSeikyuKbnData, KashiSeikyuKbnData)
                    tannitsuToMotochoKariKashiKbn = 0
                Else
                    SetMotochoRow(False, cZaiMotochoResultRowMoto, cZaiTannitsuInfoRow, KariSeikyuKbnData, KashiSeikyuKbnData)
                    tannitsuToMotochoKariKashiKbn = 1
                End If
            End If

            ' On side 0 the Kashi amount is nulled. MotoKariKingaku is KariHasseigaku when the
            ' flag is set and KariInputKbn is "1", or else Kingaku. With KariInputKbn "0" and the
            ' flag set, the Kashi-side tax amounts are added when zeiKingakuInputFlg is set or
            ' Kashi ControlKbn is "2". Kingaku 1000 with KashiKariUkeShohizei 80 and
            ' KashiKariBaraiShohizei 0 gives 1080.
            If tannitsuToMotochoKariKashiKbn = 0 Then
                cZaiMotochoResultRowMoto.SetMotoKashiKingakuNull()
                If kariKingakuInputFlg = True AndAlso _
                        cZaiTannitsuInfoRow.KariInputKbn = "1" Then
                    cZaiMotochoResultRowMoto.MotoKariKingaku = cZaiTannitsuInfoRow.KariHasseigaku
                Else
                    cZaiMotochoResultRowMoto.MotoKariKingaku = cZaiTannitsuInfoRow.Kingaku
                    If kariKingakuInputFlg = True AndAlso _
                        cZaiTannitsuInfoRow.KariInputKbn = "0" Then
                        ' [ｽﾘｯﾌﾟ元帳][税抜][業務処理設定｢納品書に税込み金額入力｣᛫ｽﾘｯﾌﾟ2ο区分｢当座｣]、
                        ' または「税込」集計以外で、仮受・仮払消費税を科目に集計する場合(KashiKariUkeShohizei + KashiKariBaraiShohizeiを借方に加算)
                        If zeiKingakuInputFlg = True OrElse KashiSeikyuKbnData.ControlKbn = "2" Then
                            cZaiMotochoResultRowMoto.MotoKariKingaku += (cZaiTannitsuInfoRow.KashiKariUkeShohizei _
                                + cZaiTannitsuInfoRow.KashiKariBaraiShohizei)
                        End If
                    End If
                End If
            Else
                ' This mirrors side 0 with the roles swapped. The Kari amount is nulled, and
                ' MotoKashiKingaku comes from KashiHasseigaku or from Kingaku plus the Kari-side
                ' tax amounts, under the Kari ControlKbn test.
                cZaiMotochoResultRowMoto.SetMotoKariKingakuNull()
                If kariKingakuInputFlg = True AndAlso _
                        cZaiTannitsuInfoRow.KashiInputKbn = "1" Then
                    cZaiMotochoResultRowMoto.MotoKashiKingaku = cZaiTannitsuInfoRow.KashiHasseigaku
                Else
                    cZaiMotochoResultRowMoto.MotoKashiKingaku = cZaiTannitsuInfoRow.Kingaku
                    If kariKingakuInputFlg = True AndAlso _
                        cZaiTannitsuInfoRow.KashiInputKbn = "0" Then
                        ' [ｽﾘｯﾌﾟ元帳][税抜][業務処理設定｢納品書に税込み金額入力｣᛫ｽﾘｯﾌﾟ2ο区分｢当座｣]、
                        ' または「税込」集計以外で、仮受・仮払消費税を科目に集計する場合(KariKariUkeShohizei + KariKariBaraiShohizeiを貸方に加算)
                        If zeiKingakuInputFlg = True OrElse KariSeikyuKbnData.ControlKbn = "2" Then
                            cZaiMotochoResultRowMoto.MotoKashiKingaku += (cZaiTannitsuInfoRow.KariKariUkeShohizei _
                                                          + cZaiTannitsuInfoRow.KariKariBaraiShohizei)
                        End If
                    End If
                End If
            End If
        Else
            ' The second call fills row 1 on the side opposite to the one stored by the
            ' setteimaisu 0 call. A row 1 must exist in cZaiMotochoResult for this path.
            cZaiMotochoResultRowSaki = cZaiMotochoResult.C_ZaiMotochoResult(1)

            '決算区分
            cZaiMotochoResultRowSaki.KessanKbn = cZaiTannitsuInfoRow.KessanKbn
            '内部取引区分
            cZaiMotochoResultRowSaki.NaibuTorihikiKbn = cZaiTannitsuInfoRow.NaibuTorihikiKbn
            '伝票番号
            cZaiMotochoResultRowSaki.DenpyoNumber = cZaiTannitsuInfoRow.DenpyoNumber
            '伝票日付
            cZaiMotochoResultRowSaki.NDenpyoDate = cZaiTannitsuInfoRow.NDenpyoDate
            '摘要
            cZaiMotochoResultRowSaki.Tekiyo = cZaiTannitsuInfoRow.Tekiyo
            '確認マーク
            cZaiMotochoResultRowSaki.NKakuninMarkNaibuID = cZaiTannitsuInfoRow.NKakuninMarkNaibuID

            'No.17616 ISV Add 2009/03/23
            cZaiMotochoResultRowSaki.IsMenzei = IsMenzei

            '前回の値が発生ならば
            If tannitsuToMotochoKariKashiKbn = 0 Then
                '今回は相手側に作成する
                SetMotochoRow(False, cZaiMotochoResultRowSaki, cZaiTannitsuInfoRow, KariSeikyuKbnData, KashiSeikyuKbnData)
                ' Row 0 went to side 0, so row 1 is filled on side 1 with the same amount rules
                ' used for side 1 above.
                cZaiMotochoResultRowSaki.SetMotoKariKingakuNull()
                If kariKingakuInputFlg = True AndAlso _
                        cZaiTannitsuInfoRow.KashiInputKbn = "1" Then
                    cZaiMotochoResultRowSaki.MotoKashiKingaku = cZaiTannitsuInfoRow.KashiHasseigaku
                Else
                    cZaiMotochoResultRowSaki.MotoKashiKingaku = cZaiTannitsuInfoRow.Kingaku
                    If kariKingakuInputFlg = True AndAlso _
                        cZaiTannitsuInfoRow.KashiInputKbn = "0" Then
                        ' [ｽﾘｯﾌﾟ元帳][税抜][業務処理設定｢納品書に税込み金額入力｣᛫ｽﾘｯﾌﾟ2ο区分｢当座｣]、
                        ' または「税込」集計以外で、仮受・仮払消費税を科目に集計する場合(KariKariUkeShohizei + KariKariBaraiShohizeiを貸方に加算)
                        If zeiKingakuInputFlg = True OrElse KariSeikyuKbnData.ControlKbn = "2" Then
                            cZaiMotochoResultRowSaki.MotoKashiKingaku += (cZaiTannitsuInfoRow.KariKariUkeShohizei _
                                + cZaiTannitsuInfoRow.KariKariBaraiShohizei)
                        End If
                    End If
                End If
            Else
                '前回の値が貸方なら今回は発生
                SetMotochoRow(True, cZaiMotochoResultRowSaki, cZaiTannitsuInfoRow, KariSeikyuKbnData, KashiSeikyuKbnData)
                ' Row 0 went to side 1, so row 1 is filled on side 0 with the same amount rules
                ' used for side 0 above.
                cZaiMotochoResultRowSaki.SetMotoKashiKingakuNull()
                If kariKingakuInputFlg = True AndAlso _
                        cZaiTannitsuInfoRow.KariInputKbn = "1" Then
                    cZaiMotochoResultRowSaki.MotoKariKingaku = cZaiTannitsuInfoRow.KariHasseigaku
                Else
                    cZaiMotochoResultRowSaki.MotoKariKingaku = cZaiTannitsuInfoRow.Kingaku
                    If kariKingakuInputFlg = True AndAlso _
                        cZaiTannitsuInfoRow.KariInputKbn = "0" Then
                        ' [ｽﾘｯﾌﾟ元帳][税抜][業務処理設定｢納品書に税込み金額入力｣᛫ｽﾘｯﾌﾟ2ο区分｢当座｣]、
                        ' または「税込」集計以外で、仮受・仮払消費税を科目に集計する場合(KashiKariUkeShohizei + KashiKariBaraiShohizeiを借方に加算)
                        If zeiKingakuInputFlg = True OrElse KashiSeikyuKbnData.ControlKbn = "2" Then
                            cZaiMotochoResultRowSaki.MotoKariKingaku += (cZaiTannitsuInfoRow.KashiKariUkeShohizei _
                                + cZaiTannitsuInfoRow.KashiKariBaraiShohizei)
                        End If
                    End If
                End If
            End If
        End If
        ' Both paths finish with SetMotochoOtherColumn, which receives the whole result dataset
        ' after the amounts are set.
        SetMotochoOtherColumn(userContext, setteimaisu, shoriKbn, _
                        choBoKamoku, choBoHojoKamoku, choBoBumon, IsMenzei, shireKojoAnbunKbn, _
                        cZaiMotochoResult, outputStyleDs, colorSearchShiji, _
                        kanjokamoku, hojoKamoku, zaiBumon, zaiZeiritsu, zaiKazeiKbn, inputKbnNameData, basicDs, fusenColorNameData, seikyuKbnData)

        ' The dataset passed in is returned, with its rows modified in place.
        Return cZaiMotochoResult

    End Function

#End Region

End Class
