' Computes cash-book balances from journal data. Two list methods fetch entry rows through
' ZaiFw2ShiwakeDenpyoDac: one filters by serial numbers, the other by row version.
' GetSuitochoKaishiZandaka builds a starting balance in two parts. It takes a stored opening
' balance, from ZaiFw2ZandakaLogic or the project-balance DAC when a department is given, and adds
' matching in-memory entries dated before the target month. SuitochoGenzaiZandakaUpdateCalc
' rewrites the running GenzaiZandaka column of a cash-book dataset, from a given row to the end.
' Both decide per entry whether its tax amount counts, using IsZeigakuAdd and IsZeigakuAddMain,
' which re-read the billing-category list for each entry's date; the class keeps no state between
' calls besides its constants.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports System.Collections.ObjectModel
Imports System.Data.SqlClient

''' <summary>
''' Holds no instance fields, so calls do not affect one another; every method creates the DAC or
''' logic objects it needs for that call.
''' </summary>
Public Class ZaiSwSuitochoInputLogic
    Inherits Framework.BusinessLogic.BusinessLogicBase

    ''' <summary>予算期区分　：　予算期</summary>
    Const KiKbnYokuki As Integer = 0
    ''' <summary>予算期区分　：　当初予算期</summary>
    Const KiKbnTouki As Integer = 1

    ''' <summary>処理区分　：　科目残高（計算処理で予算科目全体の計算の場合は本定数)</summary>
    Const ProcessKbnKanjoukamokuZandaka As Integer = 0
    ''' <summary>処理区分　：　補助科目残高（計算処理で補助科目残高の計算の場合は本定数)</summary>
    Const ProcessKbnHojokamokuZandaka As Integer = 1

    ''' <summary>決算月　13ヶ月目</summary>
    Const KessanTsuki As Integer = 13

    ''' <summary>
    ''' 登録番号指定による出納帳リスト情報の取得
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="fromDate"></param>
    ''' <param name="toDate"></param>
    ''' <param name="inputKbn"></param>
    ''' <param name="basicInfoDs"></param>
    ''' <param name="serialNumber"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetShiwakeListBySerialNumber(userContext As UserContextData, fromDate As Date, toDate As Date, inputKbn As Integer, basicInfoDs As ZaiBasicInfoData, serialNumber() As Integer) As CZaiTannitsuInfoData
        ' Uses the office and client IDs from userContext and the ShiwakeSortNumber of the first
        ' M_ZaiBasicInfo row, so basicInfoDs must contain at least one row. Only the serial-number
        ' filter is supplied; the row-version and the last two filters are Nothing.
        Return New ZaiFw2ShiwakeDenpyoDac().SelectInfoFw2ZaiTannitsuInfo(userContext.JimushoID,
                                                                         userContext.Komonsaki.NaibuID,
                                                                         fromDate, toDate,
                                                                         inputKbn,
                                                                         basicInfoDs.M_ZaiBasicInfo(0).ShiwakeSortNumber,
                                                                         serialNumber,
                                                                         Nothing, Nothing, Nothing,
                                                                         userContext.SubSystemVersion)
    End Function

    ''' <summary>
    ''' 列単位リロード分の出納帳リスト情報の取得
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="fromDate"></param>
    ''' <param name="toDate"></param>
    ''' <param name="inputKbn"></param>
    ''' <param name="basicInfoDs"></param>
    ''' <param name="rowVersion"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetUpdateShiwakeList(userContext As UserContextData, fromDate As Date, toDate As Date, inputKbn As Integer, basicInfoDs As ZaiBasicInfoData, rowVersion As String) As CZaiTannitsuInfoData
        ' Makes the same call as GetShiwakeListBySerialNumber, except that the serial-number
        ' argument is Nothing and rowVersion is passed instead. Only rows selected by that version
        ' are returned.
        Return New ZaiFw2ShiwakeDenpyoDac().SelectInfoFw2ZaiTannitsuInfo(userContext.JimushoID,
                                                                         userContext.Komonsaki.NaibuID,
                                                                         fromDate, toDate,
                                                                         inputKbn,
                                                                         basicInfoDs.M_ZaiBasicInfo(0).ShiwakeSortNumber,
                                                                         Nothing,
                                                                         rowVersion,
                                                                         Nothing, Nothing,
                                                                         userContext.SubSystemVersion)
    End Function

    ''' <summary>
    ''' 出納帳の月時点の累計残高を取得
    ''' </summary>
    ''' <param name="userContext">ユーザー情報</param>
    ''' <param name="choboKamokuNaibuID">勘定科目内部ID</param>
    ''' <param name="choboHojoNaibuID">補助科目内部ID</param>
    ''' <param name="choboBumonNaibuID">部門内部ID</param>
    ''' <param name="kiKbn">期区分</param>
    ''' <param name="tsukisu">月数</param>
    ''' <param name="tannitsuDs">取得した単一式の情報</param>
    ''' <param name="komonsakiInfoData">対象校校舎の情報</param>
    ''' <param name="basicInfoData">ワークスペースの基本情報</param>
    ''' <param name="komonsakiEaryShohizeiInfoData">一括納付対象校の情報</param>
    ''' <returns>起算月の指定情報</returns>
    ''' <remarks></remarks>
    Public Function GetSuitochoKaishiZandaka(userContext As UserContextData, choboKamokuNaibuID As Integer, choboHojoNaibuID As Integer, choboBumonNaibuID As Integer, kiKbn As Integer, tsukisu As Integer, kariKashiKbn As String, suitouchoIchiranDispKbn As String, tannitsuDs As CZaiTannitsuInfoData, komonsakiInfoData As CmmKomonsakiInfoData, basicInfoData As ZaiBasicInfoData, komonsakiEaryShohizeiInfoData As CmmKomonsakiEarlyShohizeiInfoData) As Decimal

        ' This month table serves two purposes: it gives the previous month count for the opening
        ' balance, and it gives the start date that bounds which entries are summed below.
        Dim tsukiData As CZaiTsukisuData = New ZaiFwTsukisuCalcLogic().GetTsukiInfo(userContext, kiKbn)
        ' Built once and reused for every entry row, so the tax settings are looked up per entry
        ' date without rebuilding the setting object.
        Dim ShohizeiSetting As New ZaiShohizeiSetting(komonsakiInfoData, basicInfoData, komonsakiEaryShohizeiInfoData)
        Dim rows() As DataRow

        ' 当初予算期の場合は前月分の起算月日と月数を取得しておく
        ' （消費税繰越後初月の前月は翌期のため、月数を取得する必要がある）
        Dim zenTsukisu As Integer
        ' Only assigned in the KiKbnYokuki path below. If no matching month row is found there, it
        ' keeps DateTime's default value, and the lower date bound then admits every earlier
        ' entry.
        Dim zenKikanFrom As DateTime
        If kiKbn = KiKbnTouki Then
            ' Finds the month row whose calendar month equals the configured input-start month,
            ' and reads its month count within the period.
            rows = tsukiData.C_ZaiTsukisu.Select(String.Format("KiKbn={0} AND Tsuki={1}", kiKbn, basicInfoData.M_ZaiBasicInfo(0).ShiwakeInputKaishiTsuki))
            If rows.Length > 0 Then
                Dim kaishiTsukisu As Integer = CType(rows(0), CZaiTsukisuData.C_ZaiTsukisuRow).Tsukisu
                ' Looks for the valid month just before the start month. For example, a start
                ' month with Tsukisu 4 leads to a search for Tsukisu 3; if that row exists and
                ' YukoKbn is True, zenTsukisu becomes 3, otherwise 0.
                rows = tsukiData.C_ZaiTsukisu.Select(String.Format("KiKbn={0} AND Tsukisu={1} AND YukoKbn=True", kiKbn, kaishiTsukisu - 1))
                If rows IsNot Nothing AndAlso rows.Length > 0 Then
                    zenTsukisu = CType(rows(0), CZaiTsukisuData.C_ZaiTsukisuRow).Tsukisu
                Else
                    zenTsukisu = 0
                End If
            End If
        End If

        Dim tsukiDataRow As CZaiTsukisuData.C_ZaiTsukisuRow
        Dim kikanFrom As DateTime
        Dim sql As String = Nothing
        ' Takes the first row whose period kind and month count both match. If none matches,
        ' kikanFrom keeps its default value and sql stays Nothing, so no settlement filter is
        ' added.
        For Each tsukiDataRow In tsukiData.C_ZaiTsukisu.Rows
            If tsukiDataRow.KiKbn.Equals(kiKbn) AndAlso tsukiDataRow.Tsukisu = tsukisu Then
                ' For an ordinary month, the window ends at that month's first day, so only
                ' earlier entries count. For month 13 or later, it ends the day after KikanTo, so
                ' the whole month is included apart from KessanKbn '2' rows.
                If tsukisu < KessanTsuki Then
                    kikanFrom = tsukiDataRow.KikanFrom
                Else
                    kikanFrom = tsukiDataRow.KikanTo.AddDays(1)
                    sql = " AND KessanKbn <> '2'"
                End If
                Exit For
            End If
        Next

        ' 起算月における科目金額抽出処理指定情報を取得
        Dim ZaiFwZandakaData As ZaiFw2AppointZandakaData = New ZaiFw2AppointZandakaData()
        Dim appointmentZandaka As ZaiFw2AppointZandakaResultData = Nothing

        ' Account-only selection asks for an account-level balance; account plus sub-account asks
        ' for a sub-account balance. When a department is given, neither branch runs, because the
        ' department path below does not use this request object.
        If choboKamokuNaibuID <> -1 AndAlso choboHojoNaibuID = -1 AndAlso choboBumonNaibuID = -1 Then
            ZaiFwZandakaData.ProcessKbn = ProcessKbnKanjoukamokuZandaka
            ' KiKbnTouki uses the month before the input-start month, as computed above;
            ' KiKbnYokuki always asks for month 0, the period opening.
            If kiKbn = KiKbnTouki Then
                ZaiFwZandakaData.Tsukisu = zenTsukisu
            ElseIf kiKbn = KiKbnYokuki Then
                ZaiFwZandakaData.Tsukisu = 0
            End If
            ZaiFwZandakaData.KiKbn = kiKbn
            ZaiFwZandakaData.KanjyoNaibuID = choboKamokuNaibuID
            ZaiFwZandakaData.HojoNaibuID = 0
            ZaiFwZandakaData.BumonNaibuID = 0
            ' Both branches set BalanceAppoint to True, and HojoNaibuID and BumonNaibuID are sent
            ' as 0 when not part of the selection.
            ZaiFwZandakaData.BalanceAppoint = True
        ElseIf choboKamokuNaibuID <> -1 AndAlso choboHojoNaibuID <> -1 AndAlso choboBumonNaibuID = -1 Then
            ZaiFwZandakaData.ProcessKbn = ProcessKbnHojokamokuZandaka
            If kiKbn = KiKbnTouki Then
                ZaiFwZandakaData.Tsukisu = zenTsukisu
            ElseIf kiKbn = KiKbnYokuki Then
                ZaiFwZandakaData.Tsukisu = 0
            End If
            ZaiFwZandakaData.KiKbn = kiKbn
            ZaiFwZandakaData.KanjyoNaibuID = choboKamokuNaibuID
            ZaiFwZandakaData.HojoNaibuID = choboHojoNaibuID
            ZaiFwZandakaData.BumonNaibuID = 0
            ZaiFwZandakaData.BalanceAppoint = True
        End If

        Dim IsDefault As Boolean = False
        ' Only when no department is given does the general balance logic run. With a department,
        ' the sub-account and department are not passed to GetZandakaInfo at all.
        If choboBumonNaibuID = -1 Then
            '起算月における残高を取得
            appointmentZandaka = New ZaiFw2ZandakaLogic().GetZandakaInfo(userContext, ZaiFwZandakaData)
        Else
            '部門指定がある場合、（項目、補助を無視して）部門初期残高を取得
            appointmentZandaka = New ZaiFw2AppointZandakaResultData()
            ' A department together with a sub-account gives an opening balance of 0, so the
            ' result then comes entirely from the entries summed below.
            If choboHojoNaibuID = -1 Then
                ' ProjectCalcHoho selects between two inputs: the caller's period kind with
                ' zenTsukisu, or KiKbnTouki at month 0. The second case marks the balance as a
                ' default so that the date window below is not narrowed.
                If basicInfoData.M_ZaiBasicInfo(0).ProjectCalcHoho Then
                    appointmentZandaka.AppointmentZandaka = New ZaiFw2ProjectKamokuZandakaDac().SelectProjectKaishiZabdaka(userContext, CStr(kiKbn), zenTsukisu, False, choboBumonNaibuID, choboKamokuNaibuID, Nothing, Nothing, 0)
                Else
                    appointmentZandaka.AppointmentZandaka = New ZaiFw2ProjectKamokuZandakaDac().SelectProjectKaishiZabdaka(userContext, CStr(KiKbnTouki), 0, False, choboBumonNaibuID, choboKamokuNaibuID, Nothing, Nothing, 0)
                    IsDefault = True
                End If
            Else
                appointmentZandaka.AppointmentZandaka = 0D
            End If
        End If

        ' Opening balance before adding this period's entries; every path above leaves
        ' appointmentZandaka non-Nothing when a department is given.
        Dim KisanZandaka As Decimal = appointmentZandaka.AppointmentZandaka

        'カーソル行の指定勘定科目による金額加算
        Dim ChoboKamokuKingaku As Decimal = 0D
        Dim ChoboKamokuAiteKingaku As Decimal = 0D

        ' With month count 0, no entries are summed and the method returns the opening balance
        ' unchanged.
        If tsukisu <> 0 Then
            '-- レコード取得 --
            Dim sortSql As String
            Dim sqlWhere As String
            Dim sqlSortItem As String = Nothing
            Dim sqlBumonBalanceOver As String

            ' KiKbnYokuki without a default balance sums only entries from the first month of the
            ' other period up to the target month. Every other case sums all entries dated before
            ' the target month.
            If kiKbn = KiKbnYokuki AndAlso IsDefault = False Then

                Dim tsukisu1Data As CZaiTsukisuData = New ZaiFwTsukisuCalcLogic().GetTsukiInfo(userContext, KiKbnTouki)

                Dim tsukiDataRows() As DataRow
                ' The filter is written with KiKbn = 0 even though the table was fetched for
                ' KiKbnTouki. Only the first matching row's KikanFrom is used.
                tsukiDataRows = tsukisu1Data.C_ZaiTsukisu.Select("KiKbn = 0 AND Tsukisu = 1")
                If tsukiDataRows.Length <> 0 Then
                    zenKikanFrom = (CType(tsukiDataRows(0), CZaiTsukisuData.C_ZaiTsukisuRow)).KikanFrom
                End If

                ' 当初予算期１月の開始月を消費税入力   1/1 ～ 起算月の前月末日までの取引
                sortSql = $"'{zenKikanFrom.ToString("yyyy/MM/dd 00:00:00")}' <= DenpyoDate AND DenpyoDate < '{kikanFrom.ToString("yyyy/MM/dd 00:00:00")}' "
            Else
                sortSql = $"DenpyoDate < '{kikanFrom.ToString("yyyy/MM/dd 00:00:00")}' "
            End If


            ' Encodes which dimensions the entries must match: "0" account only, "1" account and
            ' sub-account, "2" account and department, "3" all three. For example, sub-account 5
            ' with department -1 gives "1".
            Dim conditionType As String = "0"
            If choboHojoNaibuID <> -1 AndAlso choboBumonNaibuID = -1 Then
                sqlWhere = $" AND ((KariKamokuNaibuID = {choboKamokuNaibuID} AND KariHojoNaibuID = {choboHojoNaibuID}) OR (KashiKamokuNaibuID = {choboKamokuNaibuID} AND KashiHojoNaibuID = {choboHojoNaibuID}))"
                conditionType = "1"
            ElseIf choboHojoNaibuID = -1 AndAlso choboBumonNaibuID <> -1 Then
                sqlWhere = $" AND ((KariKamokuNaibuID = {choboKamokuNaibuID} AND KariBumonNaibuID = {choboBumonNaibuID}) OR (KashiKamokuNaibuID = {choboKamokuNaibuID} AND KashiBumonNaibuID = {choboBumonNaibuID}))"
                conditionType = "2"
            ElseIf choboHojoNaibuID <> -1 AndAlso choboBumonNaibuID <> -1 Then
                sqlWhere = $" AND ((KariKamokuNaibuID = {choboKamokuNaibuID} AND KariHojoNaibuID = {choboHojoNaibuID} AND KariBumonNaibuID = {choboBumonNaibuID}) OR (KashiKamokuNaibuID = {choboKamokuNaibuID} AND KashiHojoNaibuID = {choboHojoNaibuID} AND KashiBumonNaibuID = {choboBumonNaibuID}))"
                conditionType = "3"
            Else
                ' Account only: an entry qualifies if the account appears on either its debit or
                ' its credit side.
                sqlWhere = $" AND (KariKamokuNaibuID = {choboKamokuNaibuID} OR KashiKamokuNaibuID = {choboKamokuNaibuID})"
            End If

            '出納帳のリスト入力画面の場合
            If "1".Equals(suitouchoIchiranDispKbn) Then
                sqlSortItem = " AND InputStyleKbn = '1'"
            End If

            ' Deleted rows are left out of the sum.
            sqlBumonBalanceOver = " AND DeleteKbn = FALSE"

            ' Joins the five filter fragments with spaces; Nothing fragments format as empty
            ' strings. The empty sort argument leaves the rows in table order, and order does not
            ' affect the sums.
            Dim dRows() As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow =
                DirectCast(tannitsuDs.C_ZaiTannitsuInfo.Select(String.Format("{0} {1} {2} {3} {4}", sortSql, sqlWhere, sqlSortItem, sqlBumonBalanceOver, sql), ""),
                     CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow())

            ' In every case, kariKashiKbn "0" adds debit-side matches to ChoboKamokuKingaku and
            ' credit-side matches to ChoboKamokuAiteKingaku, and "1" swaps the sides. Any other
            ' value adds nothing. An entry that matches on both sides is added to both totals and
            ' so nets to zero.
            Select Case conditionType
                Case "0"
                    'マッチするデータだけ計上
                    If kariKashiKbn.Equals("0") Then
                        ' Example with kariKashiKbn "0" and account 100. A debit row of 1000 with
                        ' tax 80, where tax is added, raises Kingaku to 1080. A credit row of 300
                        ' without tax raises Aite to 300. The result is the opening balance plus
                        ' 1080 minus 300.
                        For Each dr As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow In dRows
                            Dim shohizeiInfo As ZaiShohizeiSetting. _
                                ShohizeiInfo = ShohizeiSetting.GetShohizeiSetting(dr.DenpyoDate)
                            ' Tax counts if either side of the entry qualifies, because this
                            ' overload checks the debit side and then the credit side.
                            Dim zeigakuAdd As Boolean = IsZeigakuAdd(userContext, dr, shohizeiInfo)

                            ' ID columns go through NullReplace.NInt and the amount through
                            ' NullReplace.NDec before use. ShohizeiKingaku below is added as read.
                            If choboKamokuNaibuID.Equals(NullReplace.NInt(dr.KariKamokuNaibuID)) Then
                                ChoboKamokuKingaku = ChoboKamokuKingaku + NullReplace.NDec(dr.Kingaku)
                                If zeigakuAdd Then
                                    ChoboKamokuKingaku = ChoboKamokuKingaku + dr.ShohizeiKingaku
                                End If
                            End If
                            If choboKamokuNaibuID.Equals(NullReplace.NInt(dr.KashiKamokuNaibuID)) Then
                                ChoboKamokuAiteKingaku = ChoboKamokuAiteKingaku + NullReplace.NDec(dr.Kingaku)
                                If zeigakuAdd Then
                                    ChoboKamokuAiteKingaku = ChoboKamokuAiteKingaku + dr.ShohizeiKingaku
                                End If
                            End If
                        Next dr
                    ElseIf kariKashiKbn.Equals("1") Then
                        For Each dr As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow In dRows
                            Dim shohizeiInfo As ZaiShohizeiSetting. _
                                ShohizeiInfo = ShohizeiSetting.GetShohizeiSetting(dr.DenpyoDate)
                            Dim zeigakuAdd As Boolean = IsZeigakuAdd(userContext, dr, shohizeiInfo)

                            If choboKamokuNaibuID.Equals(NullReplace.NInt(dr.KashiKamokuNaibuID)) Then
                                ChoboKamokuKingaku = ChoboKamokuKingaku + NullReplace.NDec(dr.Kingaku)
                                If zeigakuAdd Then
                                    ChoboKamokuKingaku = ChoboKamokuKingaku + dr.ShohizeiKingaku
                                End If
                            End If
                            If choboKamokuNaibuID.Equals(NullReplace.NInt(dr.KariKamokuNaibuID)) Then
                                ChoboKamokuAiteKingaku = ChoboKamokuAiteKingaku + NullReplace.NDec(dr.Kingaku)
                                If zeigakuAdd Then
                                    ChoboKamokuAiteKingaku = ChoboKamokuAiteKingaku + dr.ShohizeiKingaku
                                End If
                            End If
                        Next dr
                    End If
                Case "1"
                    If kariKashiKbn.Equals("0") Then
                        'マッチするデータだけ計上
                        For Each dr As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow In dRows
                            Dim shohizeiInfo As ZaiShohizeiSetting. _
                                ShohizeiInfo = ShohizeiSetting.GetShohizeiSetting(dr.DenpyoDate)
                            Dim zeigakuAdd As Boolean = IsZeigakuAdd(userContext, dr, shohizeiInfo)

                            ' The sub-account must match on the same side as the account; a
                            ' debit-side account paired with a credit-side sub-account does not
                            ' count.
                            If choboKamokuNaibuID.Equals(NullReplace.NInt(dr.KariKamokuNaibuID)) AndAlso
                                    choboHojoNaibuID.Equals(NullReplace.NInt(dr.KariHojoNaibuID)) Then
                                ChoboKamokuKingaku = ChoboKamokuKingaku + NullReplace.NDec(dr.Kingaku)
                                If zeigakuAdd Then
                                    ChoboKamokuKingaku = ChoboKamokuKingaku + dr.ShohizeiKingaku
                                End If
                            End If
                            If choboKamokuNaibuID.Equals(NullReplace.NInt(dr.KashiKamokuNaibuID)) AndAlso
                               choboHojoNaibuID.Equals(NullReplace.NInt(dr.KashiHojoNaibuID)) Then
                                ChoboKamokuAiteKingaku = ChoboKamokuAiteKingaku + NullReplace.NDec(dr.Kingaku)
                                If zeigakuAdd Then
                                    ChoboKamokuAiteKingaku = ChoboKamokuAiteKingaku + dr.ShohizeiKingaku
                                End If
                            End If
                        Next dr
                    ElseIf kariKashiKbn.Equals("1") Then
                        For Each dr As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow In dRows
                            Dim shohizeiInfo As ZaiShohizeiSetting. _
                                ShohizeiInfo = ShohizeiSetting.GetShohizeiSetting(dr.DenpyoDate)
                            Dim zeigakuAdd As Boolean = IsZeigakuAdd(userContext, dr, shohizeiInfo)

                            If choboKamokuNaibuID.Equals(NullReplace.NInt(dr.KashiKamokuNaibuID)) AndAlso
                               choboHojoNaibuID.Equals(NullReplace.NInt(dr.KashiHojoNaibuID)) Then
                                ChoboKamokuKingaku = ChoboKamokuKingaku + NullReplace.NDec(dr.Kingaku)
                                If zeigakuAdd Then
                                    ChoboKamokuKingaku = ChoboKamokuKingaku + dr.ShohizeiKingaku
                                End If
                            End If
                            If choboKamokuNaibuID.Equals(NullReplace.NInt(dr.KariKamokuNaibuID)) AndAlso
                               choboHojoNaibuID.Equals(NullReplace.NInt(dr.KariHojoNaibuID)) Then
                                ChoboKamokuAiteKingaku = ChoboKamokuAiteKingaku + NullReplace.NDec(dr.Kingaku)
                                If zeigakuAdd Then
                                    ChoboKamokuAiteKingaku = ChoboKamokuAiteKingaku + dr.ShohizeiKingaku
                                End If
                            End If
                        Next dr
                    End If
                Case "2"
                    If kariKashiKbn.Equals("0") Then
                        'マッチするデータだけ計上
                        For Each dr As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow In dRows
                            Dim shohizeiInfo As ZaiShohizeiSetting. _
                                ShohizeiInfo = ShohizeiSetting.GetShohizeiSetting(dr.DenpyoDate)
                            Dim zeigakuAdd As Boolean = IsZeigakuAdd(userContext, dr, shohizeiInfo)

                            ' Same as the sub-account case, but the department is compared on the
                            ' same side as the account.
                            If choboKamokuNaibuID.Equals(NullReplace.NInt(dr.KariKamokuNaibuID)) AndAlso
                               choboBumonNaibuID.Equals(NullReplace.NInt(dr.KariBumonNaibuID)) Then
                                ChoboKamokuKingaku = ChoboKamokuKingaku + NullReplace.NDec(dr.Kingaku)
                                If zeigakuAdd Then
                                    ChoboKamokuKingaku = ChoboKamokuKingaku + dr.ShohizeiKingaku
                                End If
                            End If
                            If choboKamokuNaibuID.Equals(NullReplace.NInt(dr.KashiKamokuNaibuID)) AndAlso
                               choboBumonNaibuID.Equals(NullReplace.NInt(dr.KashiBumonNaibuID)) Then
                                ChoboKamokuAiteKingaku = ChoboKamokuAiteKingaku + NullReplace.NDec(dr.Kingaku)
                                If zeigakuAdd Then
                                    ChoboKamokuAiteKingaku = ChoboKamokuAiteKingaku + dr.ShohizeiKingaku
                                End If
                            End If
                        Next dr
                    ElseIf kariKashiKbn.Equals("1") Then
                        '部門指定の場合（部門基準）
                        For Each dr As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow In dRows
                            Dim shohizeiInfo As ZaiShohizeiSetting. _
                                ShohizeiInfo = ShohizeiSetting.GetShohizeiSetting(dr.DenpyoDate)
                            Dim zeigakuAdd As Boolean = IsZeigakuAdd(userContext, dr, shohizeiInfo)

                            If choboKamokuNaibuID.Equals(NullReplace.NInt(dr.KashiKamokuNaibuID)) AndAlso
                                choboBumonNaibuID.Equals(NullReplace.NInt(dr.KashiBumonNaibuID)) Then
                                ChoboKamokuKingaku = ChoboKamokuKingaku + NullReplace.NDec(dr.Kingaku)
                                If zeigakuAdd Then
                                    ChoboKamokuKingaku = ChoboKamokuKingaku + dr.ShohizeiKingaku
                                End If
                            End If
                            If choboKamokuNaibuID.Equals(NullReplace.NInt(dr.KariKamokuNaibuID)) AndAlso
                                choboBumonNaibuID.Equals(NullReplace.NInt(dr.KariBumonNaibuID)) Then
                                ChoboKamokuAiteKingaku = ChoboKamokuAiteKingaku + NullReplace.NDec(dr.Kingaku)
                                If zeigakuAdd Then
                                    ChoboKamokuAiteKingaku = ChoboKamokuAiteKingaku + dr.ShohizeiKingaku
                                End If
                            End If
                        Next dr
                    End If
                Case "3"
                    If kariKashiKbn.Equals("0") Then
                        'マッチするデータだけ計上
                        For Each dr As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow In dRows
                            Dim shohizeiInfo As ZaiShohizeiSetting. _
                                ShohizeiInfo = ShohizeiSetting.GetShohizeiSetting(dr.DenpyoDate)
                            Dim zeigakuAdd As Boolean = IsZeigakuAdd(userContext, dr, shohizeiInfo)

                            ' All three IDs must match on one side for that side's amount to
                            ' count.
                            If choboKamokuNaibuID.Equals(NullReplace.NInt(dr.KariKamokuNaibuID)) AndAlso
                               choboHojoNaibuID.Equals(NullReplace.NInt(dr.KariHojoNaibuID)) AndAlso
                               choboBumonNaibuID.Equals(NullReplace.NInt(dr.KariBumonNaibuID)) Then
                                ChoboKamokuKingaku = ChoboKamokuKingaku + NullReplace.NDec(dr.Kingaku)
                                If zeigakuAdd Then
                                    ChoboKamokuKingaku = ChoboKamokuKingaku + dr.ShohizeiKingaku
                                End If
                            End If
                            If choboKamokuNaibuID.Equals(NullReplace.NInt(dr.KashiKamokuNaibuID)) AndAlso
                               choboHojoNaibuID.Equals(NullReplace.NInt(dr.KashiHojoNaibuID)) AndAlso
                               choboBumonNaibuID.Equals(NullReplace.NInt(dr.KashiBumonNaibuID)) Then
                                ChoboKamokuAiteKingaku = ChoboKamokuAiteKingaku + NullReplace.NDec(dr.Kingaku)
                                If zeigakuAdd Then
                                    ChoboKamokuAiteKingaku = ChoboKamokuAiteKingaku + dr.ShohizeiKingaku
                                End If
                            End If
                        Next dr
                    ElseIf kariKashiKbn.Equals("1") Then
                        'マッチするデータだけ計上
                        For Each dr As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow In dRows
                            Dim shohizeiInfo As ZaiShohizeiSetting. _
                                ShohizeiInfo = ShohizeiSetting.GetShohizeiSetting(dr.DenpyoDate)
                            Dim zeigakuAdd As Boolean = IsZeigakuAdd(userContext, dr, shohizeiInfo)

                            If choboKamokuNaibuID.Equals(NullReplace.NInt(dr.KashiKamokuNaibuID)) AndAlso
                               choboHojoNaibuID.Equals(NullReplace.NInt(dr.KashiHojoNaibuID)) AndAlso
                               choboBumonNaibuID.Equals(NullReplace.NInt(dr.KashiBumonNaibuID)) Then
                                ChoboKamokuKingaku = ChoboKamokuKingaku + NullReplace.NDec(dr.Kingaku)
                                If zeigakuAdd Then
                                    ChoboKamokuKingaku = ChoboKamokuKingaku + dr.ShohizeiKingaku
                                End If
                            End If
                            If choboKamokuNaibuID.Equals(NullReplace.NInt(dr.KariKamokuNaibuID)) AndAlso
                               choboHojoNaibuID.Equals(NullReplace.NInt(dr.KariHojoNaibuID)) AndAlso
                               choboBumonNaibuID.Equals(NullReplace.NInt(dr.KariBumonNaibuID)) Then
                                ChoboKamokuAiteKingaku = ChoboKamokuAiteKingaku + NullReplace.NDec(dr.Kingaku)
                                If zeigakuAdd Then
                                    ChoboKamokuAiteKingaku = ChoboKamokuAiteKingaku + dr.ShohizeiKingaku
                                End If
                            End If
                        Next dr
                    End If
            End Select
        End If

        ' Disposes the dataset the caller passed in, so the caller must not use tannitsuDs after
        ' this method returns normally.
        tannitsuDs.Dispose()
        ' Starting balance = opening balance + amounts on the counting side − amounts on the
        ' opposite side, each including tax where it applies.
        Return KisanZandaka + ChoboKamokuKingaku - ChoboKamokuAiteKingaku
    End Function

    ''' <summary>
    ''' 出納帳の現在の総括残高の更新処理
    ''' </summary>
    ''' <param name="userContext">ユーザー情報</param>
    ''' <param name="kaishiZandaka">開始残高</param>
    ''' <param name="kanriID">出納帳の識別</param>
    ''' <param name="choboInfo">出納帳情報セット</param>
    ''' <param name="choboKamokuNaibuId">更新の科目内部ID</param>
    ''' <param name="choboHojoNaibuId">更新の補助内部ID</param>
    ''' <param name="choboBumonNaibuId">更新の部門内部ID</param>
    ''' <param name="komonsakiInfoData">対象校校舎の情報</param>
    ''' <param name="basicInfoData">ワークスペースの基本情報</param>
    ''' <param name="komonsakiEaryShohizeiInfoData">一括納付対象校の情報</param>
    ''' <returns>出納帳現在残高</returns>
    ''' <remarks></remarks>
    Public Function SuitochoGenzaiZandakaUpdateCalc(userContext As UserContextData, kaishiZandaka As Decimal, kanriID As Integer, choboInfo As CZaiChoboInfoData _
        , choboKamokuNaibuId As Integer, choboHojoNaibuId As Integer, choboBumonNaibuId As Integer, komonsakiInfoData As CmmKomonsakiInfoData, basicInfoData As ZaiBasicInfoData, komonsakiEaryShohizeiInfoData As CmmKomonsakiEarlyShohizeiInfoData) As CZaiChoboInfoData
        ' Running balance, carried from row to row through the forward pass at the end of the
        ' method.
        Dim zandaka As Decimal
        Dim ShohizeiSetting As New ZaiShohizeiSetting(komonsakiInfoData, basicInfoData, komonsakiEaryShohizeiInfoData)

        Dim startRowIndex As Integer
        ' kanriID 0 starts at row 0 from kaishiZandaka. kanriID -1 also starts at row 0, but
        ' replaces kaishiZandaka with row 0's stored balance and later takes the no-recalculation
        ' branch. Any other value starts at the first row whose ChoboUIKanriID equals it.
        If kanriID = 0 Then
            'レコード設定がない出納帳
            startRowIndex = 0
        ElseIf kanriID = -1 Then
            'レコード設定がない出納帳だけど期首残高がある場合（入力中のまま画面遷移している場合あり）
            kaishiZandaka = choboInfo.C_ZaiChoboInfo(0).GenzaiZandaka
            startRowIndex = 0
        Else
            startRowIndex = 0
            For Each row As CZaiChoboInfoData.C_ZaiChoboInfoRow In choboInfo.C_ZaiChoboInfo
                If row.ChoboUIKanriID = kanriID Then
                    Exit For
                End If
                startRowIndex = startRowIndex + 1
            Next
        End If

        Dim hasMatchRows As Boolean = False
        ' Only a live start row reached by a real kanriID has its own balance computed here, from
        ' the previous balance. A deleted start row, or kanriID -1, takes the Else branch, which
        ' only picks a base balance.
        If choboInfo.C_ZaiChoboInfo(startRowIndex).DeleteKbn = False AndAlso kanriID <> -1 Then
            '更新対象行までの残高計算
            If startRowIndex = 0 Then
                ' An entry whose counter account matches this cash book's own account does not
                ' move the balance, so the previous balance carries over.
                If CheckChoboKamokuAiteMatch(choboInfo.C_ZaiChoboInfo(0), choboKamokuNaibuId, choboHojoNaibuId, choboBumonNaibuId) Then
                    zandaka = kaishiZandaka
                Else
                    Dim shohizeiInfo As ZaiShohizeiSetting. _
                        ShohizeiInfo = ShohizeiSetting.GetShohizeiSetting(choboInfo.C_ZaiChoboInfo(startRowIndex).DenpyoDate)
                    Dim zeigakuAdd As Boolean = IsZeigakuAdd(userContext, choboInfo.C_ZaiChoboInfo(0), shohizeiInfo)
                    ' Deposit is checked first, so a row with both amounts set is treated as a
                    ' deposit. Example: 10000 opening, deposit 3000, and tax 240 that is added
                    ' gives 13240.
                    If choboInfo.C_ZaiChoboInfo(startRowIndex).IsNyukinKingakuNull = False Then
                        zandaka = kaishiZandaka + choboInfo.C_ZaiChoboInfo(startRowIndex).NyukinKingaku
                        If zeigakuAdd Then
                            zandaka = zandaka + choboInfo.C_ZaiChoboInfo(0).ShohizeiKingaku
                        End If
                    ElseIf choboInfo.C_ZaiChoboInfo(startRowIndex).IsShukkinKingakuNull = False Then
                        zandaka = kaishiZandaka - choboInfo.C_ZaiChoboInfo(0).ShukkinKingaku
                        If zeigakuAdd Then
                            zandaka = zandaka - choboInfo.C_ZaiChoboInfo(startRowIndex).ShohizeiKingaku
                        End If
                    End If
                End If
                choboInfo.C_ZaiChoboInfo(startRowIndex).GenzaiZandaka = zandaka
                ' Row 0 is settled, so the forward pass continues from row 1.
                startRowIndex = 1
            Else
                hasMatchRows = False
                ' Walks back to find the nearest live row before the start row, stopping at row 1,
                ' and uses that row's stored balance as the base. Only the first one found is
                ' used.
                For i As Integer = startRowIndex - 1 To 1 Step -1
                    If choboInfo.C_ZaiChoboInfo(i).DeleteKbn = False Then

                        ' The counter-account check and the amounts come from the start row
                        ' itself; the earlier row supplies only the base balance.
                        If CheckChoboKamokuAiteMatch(choboInfo.C_ZaiChoboInfo(startRowIndex), choboKamokuNaibuId, choboHojoNaibuId, choboBumonNaibuId) Then
                            zandaka = choboInfo.C_ZaiChoboInfo(i).GenzaiZandaka
                        Else
                            Dim shohizeiInfo As ZaiShohizeiSetting. _
                                ShohizeiInfo = ShohizeiSetting.GetShohizeiSetting(choboInfo.C_ZaiChoboInfo(startRowIndex).DenpyoDate)
                            Dim zeigakuAdd As Boolean = IsZeigakuAdd(userContext, choboInfo.C_ZaiChoboInfo(startRowIndex), shohizeiInfo)

                            If choboInfo.C_ZaiChoboInfo(startRowIndex).IsNyukinKingakuNull = False Then
                                zandaka = choboInfo.C_ZaiChoboInfo(i).GenzaiZandaka + choboInfo.C_ZaiChoboInfo(startRowIndex).NyukinKingaku
                                If zeigakuAdd Then
                                    zandaka = zandaka + choboInfo.C_ZaiChoboInfo(startRowIndex).ShohizeiKingaku
                                End If
                            ElseIf choboInfo.C_ZaiChoboInfo(startRowIndex).IsShukkinKingakuNull = False Then
                                zandaka = choboInfo.C_ZaiChoboInfo(i).GenzaiZandaka - choboInfo.C_ZaiChoboInfo(startRowIndex).ShukkinKingaku
                                If zeigakuAdd Then
                                    zandaka = zandaka - choboInfo.C_ZaiChoboInfo(startRowIndex).ShohizeiKingaku
                                End If
                            End If
                        End If
                        choboInfo.C_ZaiChoboInfo(startRowIndex).GenzaiZandaka = zandaka
                        hasMatchRows = True
                        ' The start row now holds a fresh balance, so the forward pass begins
                        ' after it.
                        startRowIndex = startRowIndex + 1
                        Exit For
                    End If
                Next

                ' If rows 1 through start−1 are all deleted, row 0's stored balance becomes the
                ' base. startRowIndex is not advanced, so the start row is recalculated in the
                ' forward pass.
                If hasMatchRows = False Then
                    zandaka = choboInfo.C_ZaiChoboInfo(0).GenzaiZandaka
                End If
            End If

        Else
            ' Start row deleted, or kanriID -1. From row 0, kaishiZandaka is the base and row 0
            ' keeps its stored value; the pass starts at row 1.
            If startRowIndex = 0 Then
                zandaka = kaishiZandaka
                startRowIndex = 1
            Else
                zandaka = 0
                ' Otherwise, uses the nearest earlier row with a non-zero stored balance,
                ' searching down to row 0. If every earlier row is zero, the base is 0.
                For i As Integer = startRowIndex - 1 To 0 Step -1
                    zandaka = choboInfo.C_ZaiChoboInfo(i).GenzaiZandaka
                    If zandaka <> 0 Then
                        Exit For
                    End If
                Next
            End If
        End If

        ' Rewrites the balance of every live row from startRowIndex to the end. Deleted rows keep
        ' their stored balance and do not change the running total. The dataset is modified in
        ' place and the same object is returned.
        For j As Integer = startRowIndex To choboInfo.C_ZaiChoboInfo.Count - 1
            If choboInfo.C_ZaiChoboInfo(j).DeleteKbn = False Then

                ' A matching counter account leaves the running balance as it is, as for the start
                ' row above.
                If CheckChoboKamokuAiteMatch(choboInfo.C_ZaiChoboInfo(j), choboKamokuNaibuId, choboHojoNaibuId, choboBumonNaibuId) Then
                    zandaka = zandaka
                Else
                    Dim shohizeiInfo As ZaiShohizeiSetting. _
                        ShohizeiInfo = ShohizeiSetting.GetShohizeiSetting(choboInfo.C_ZaiChoboInfo(j).DenpyoDate)
                    Dim zeigakuAdd As Boolean = IsZeigakuAdd(userContext, choboInfo.C_ZaiChoboInfo(j), shohizeiInfo)

                    ' Deposits add and withdrawals subtract, each with the entry's tax when
                    ' IsZeigakuAdd allows it. If both amounts are null, the balance passes through
                    ' unchanged.
                    If choboInfo.C_ZaiChoboInfo(j).IsNyukinKingakuNull = False Then
                        zandaka = zandaka + choboInfo.C_ZaiChoboInfo(j).NyukinKingaku
                        If zeigakuAdd Then
                            zandaka = zandaka + choboInfo.C_ZaiChoboInfo(j).ShohizeiKingaku
                        End If
                    ElseIf choboInfo.C_ZaiChoboInfo(j).IsShukkinKingakuNull = False Then
                        zandaka = zandaka - choboInfo.C_ZaiChoboInfo(j).ShukkinKingaku
                        If zeigakuAdd Then
                            zandaka = zandaka - choboInfo.C_ZaiChoboInfo(j).ShohizeiKingaku
                        End If
                    End If
                End If
                choboInfo.C_ZaiChoboInfo(j).GenzaiZandaka = zandaka
            End If
        Next
        Return choboInfo
    End Function

    ''' <summary>
    ''' 消費税額を加算するか否かの判断
    ''' </summary>
    ''' <param name="usercontext">ユーザー情報</param>
    ''' <param name="row">出納帳データオブジェクト</param>
    ''' <param name="shohizeiData">消費税設定データオブジェクト</param>
    ''' <returns>消費税額を加算するならTrue</returns>
    ''' <remarks></remarks>
    Private Function IsZeigakuAdd(usercontext As UserContextData, row As CZaiChoboInfoData.C_ZaiChoboInfoRow, shohizeiData As ZaiShohizeiSetting.ShohizeiInfo) As Boolean
        ' Tax-exempt settings return False at once, without loading billing categories.
        If shohizeiData.IsMenzei Then
            Return False
        End If

        ' The billing-category list is fetched for this entry's date on every call, so each row
        ' processed costs one lookup.
        Dim seikyukbnData As ReadOnlyCollection(Of ZaiFwSeikyuKbnData) = New ZaiFwSeikyuKbnLogic().GetSeikyuKbn(usercontext, row.DenpyoDate, True, True)

        ' Cash-book rows are judged by their counter-side input kind and billing category only.
        Return IsZeigakuAddMain(usercontext, row.DenpyoDate, row.AiteInputKbn, row.AiteSeikyuKbn, row.IsZeigakuDenpyoOmit, seikyukbnData)
    End Function

    ''' <summary>
    ''' 消費税額を加算するか否かの判断
    ''' </summary>
    ''' <param name="usercontext">ユーザー情報</param>
    ''' <param name="row">出納帳データオブジェクト</param>
    ''' <param name="shohizeiData">消費税設定データオブジェクト</param>
    ''' <returns>消費税額を加算するならTrue</returns>
    ''' <remarks></remarks>
    Private Function IsZeigakuAdd(usercontext As UserContextData, row As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow, shohizeiData As ZaiShohizeiSetting.ShohizeiInfo) As Boolean

        If shohizeiData.IsMenzei Then
            Return False
        End If

        Dim isAdd As Boolean
        Dim seikyuKbnData As ReadOnlyCollection(Of ZaiFwSeikyuKbnData) = New ZaiFwSeikyuKbnLogic().GetSeikyuKbn(usercontext, row.DenpyoDate, True, True)

        ' The debit side is checked first; the credit side is checked only when the debit side
        ' does not qualify, so either side alone is enough.
        isAdd = IsZeigakuAddMain(usercontext, row.DenpyoDate, row.KariInputKbn, row.KariSeikyuKbn, row.IsZeigakuDenpyoOmit, seikyuKbnData)
        If isAdd = False Then
            isAdd = IsZeigakuAddMain(usercontext, row.DenpyoDate, row.KashiInputKbn, row.KashiSeikyuKbn, row.IsZeigakuDenpyoOmit, seikyuKbnData)
        End If

        Return isAdd

    End Function

    ''' <summary>
    ''' 消費税額を加算するか否かの判断
    ''' </summary>
    ''' <param name="usercontext">ユーザー情報</param>
    ''' <param name="denpyoDate">伝票日付</param>
    ''' <param name="inputeKbn">入力区分(借方/貸方)</param>
    ''' <param name="seikyuKbn">請求区分コード</param>
    ''' <param name="isZeigakuDenpyoOmit">納付印自動入力有無</param>
    ''' <param name="seikyuKbnData">請求区分情報</param>
    ''' <returns>消費税額を加算するならTrue</returns>
    ''' <remarks></remarks>
    Private Function IsZeigakuAddMain(usercontext As UserContextData, denpyoDate As Date, inputeKbn As String, seikyuKbn As String, isZeigakuDenpyoOmit As Boolean, seikyuKbnData As ReadOnlyCollection(Of ZaiFwSeikyuKbnData)) As Boolean

        ' Only input kind "1" can give True; any other value returns False whatever the other
        ' arguments are.
        If inputeKbn = "1" Then
            ' The omit flag alone is enough once the input kind is "1"; the billing categories are
            ' then not consulted.
            If isZeigakuDenpyoOmit Then
                Return True
            Else
                ' Takes the first category whose code equals seikyuKbn. With no match, seikyuRow
                ' is Nothing and the method returns False.
                Dim seikyuRow As ZaiFwSeikyuKbnData =
                    seikyuKbnData.FirstOrDefault(Function(x)
                                                     Return x.SeikyuKbn = seikyuKbn
                                                 End Function)

                ' Among matched categories, only ControlKbn "2" gives True.
                If (Not seikyuRow Is Nothing AndAlso seikyuRow.ControlKbn = "2") Then
                    Return True
                End If
            End If
        End If
        Return False

    End Function

    ''' <summary>
    ''' 出納帳の総括比較対象相手先と今のする出納帳の相手先が一致するか確認する
    ''' 
    ''' </summary>
    ''' <param name="row">出納帳データ</param>
    ''' <param name="choboKamokuNaibuId">比較の科目内部ID</param>
    ''' <param name="choboHojoNaibuId">比較の補助内部IDj</param>
    ''' <param name="choboBumonNaibuId">比較の部門内部ID</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CheckChoboKamokuAiteMatch(row As CZaiChoboInfoData.C_ZaiChoboInfoRow, choboKamokuNaibuId As Integer, choboHojoNaibuId As Integer, choboBumonNaibuId As Integer) As Boolean
        ' The account must match exactly, while a sub-account or department of -1 matches
        ' anything. Example: account 100, sub-account -1, department 7 matches a row with counter
        ' 100/any/7, but not one whose counter department is 8.
        If row.AiteKamokuNaibuID = choboKamokuNaibuId Then
            If choboHojoNaibuId = -1 OrElse row.AiteHojoNaibuID = choboHojoNaibuId Then
                If choboBumonNaibuId = -1 OrElse row.AiteBumonNaibuID = choboBumonNaibuId Then
                    Return True
                End If
            End If
        End If
        Return False
    End Function
End Class
