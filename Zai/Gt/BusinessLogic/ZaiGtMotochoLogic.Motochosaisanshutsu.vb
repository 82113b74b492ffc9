Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Gt.Data

Partial Public Class ZaiGtMotochoLogic
    Inherits BusinessLogicBase

#Region "＜再計算＞"

    ''' <summary>
    ''' 再計算処理
    ''' </summary>
    ''' <param name="userContext">ログイン情報</param>
    ''' <param name="reCalcData">再計算データ</param>
    ''' <param name="komonsakiEarlyShohizeiInfoData">顧問先前倒し設定</param>
    ''' <returns>再計算結果</returns>
    ''' <remarks></remarks>
    Public Function ReCalcMotoZandaka(ByVal userContext As UserContextData, _
                                      ByVal reCalcData As ZaiGtMotoZanReCalcData, _
                                      ByVal komonsakiEarlyShohizeiInfoData As CmmKomonsakiEarlyShohizeiInfoData) _
                                    As ZaiGtMotoZanReCalcResultData

        ' Holds the month-table rows that match the new entry's date or closing flag; only row 0
        ' is used, and the array is released once the new month is fixed.
        Dim tsukisuURow() As CZaiTsukisuData.C_ZaiTsukisuRow

        ' GetTsukiInfo returns the month table for the period class in reCalcData.KiKbn; each row
        ' gives Tsukisu, Tsuki, KikanFrom and KikanTo, and only this method body reads it before
        ' it is disposed further down.
        Dim tsukisuLogic As New ZaiFwTsukisuCalcLogic()
        Dim tsukisuData As CZaiTsukisuData = tsukisuLogic.GetTsukiInfo(userContext, reCalcData.KiKbn)

        ' The eight amount holders split the edited entry's tax: names without After belong to the
        ' old entry and names with After to the new one, plain names carry KariBarai tax (tax rows
        ' 11/16), names with Temp carry KariUke tax (tax rows 12/15), and Kari or Kashi names the
        ' side of the entry it came from.
        Dim karibaraiShohizeiKariKingaku As Decimal = 0
        Dim karibaraiShohizeiKashiKingaku As Decimal = 0
        Dim karibaraiShohizeiKariKingakuTemp As Decimal = 0
        Dim karibaraiShohizeiKashiKingakuTemp As Decimal = 0
        Dim karibaraiShohizeiKariKingakuAfter As Decimal = 0
        Dim karibaraiShohizeiKashiKingakuAfter As Decimal = 0
        Dim karibaraiShohizeiKariKingakuTempAfter As Decimal = 0
        Dim karibaraiShohizeiKashiKingakuTempAfter As Decimal = 0
        ' Insertion state for the main loop: 0 until the new entry's rows have been placed, 1
        ' while the new tax rows and month-total row still wait to be placed, 2 once everything
        ' has been emitted.
        Dim k As Integer = 0
        ' Number of rows of MotochoAfterDs taken as the new entry (0, 1 or 2); it stays 0 when the
        ' edit deletes the entry or no month row matches the new date, and then no new rows are
        ' inserted.
        Dim afterCount As Integer = 0
        ' Becomes DenpyoMoveKbn of the result and is set only after all row edits, from how
        ' userTsukisuTemp compares with beforeTsukisuu.
        Dim i As Integer = 0
        ' These flags say which scratch rows are waiting to be emitted: a new KariUke or KariBarai
        ' tax row, a carry row for the new month (isChanged), a carry row for the old month
        ' (flgShorikaikeiJiChanged) and a month-total row for the new month (isFlgHonshiSet).
        Dim kariukeShohizeiFlg As Boolean = False
        Dim karibaraiShohizeiFlg As Boolean = False
        Dim isChanged As Boolean = False
        Dim flgShorikaikeiJiChanged As Boolean = False
        Dim isFlgHonshiSet As Boolean = False
        ' Running balance carried across every row the loop emits; it starts from the ledger's
        ' leading carry row if there is one, otherwise from 0.
        Dim tougetsuZandakaKingaku As Decimal = 0
        ' Debit and credit sums of the month being walked; they are cleared each time a
        ' month-total row is written, so each total covers one month only.
        Dim tougetsuKomonsakiKingaku As Decimal = 0
        Dim renketsuKanshi As Decimal = 0
        ' Month number (Tsukisu) of the new entry; it stays 0 when there is no new entry or no
        ' month row matched, and 0 keeps every "new month" branch below from running.
        Dim userTsukisuTemp As Integer = 0

        ' Start date, end date and calendar month of the new entry's month; generated carry and
        ' total rows take newDtTemp, new tax rows take newDt, and the total label prints newSn.
        Dim newDt As Date
        Dim newDtTemp As Date
        Dim newSn As Integer

        ' Months whose tax rows receive the old and the new entry's tax amounts; both are either
        ' the entry's own month or KessanTsuki, chosen further down.
        Dim karibaraiSyouhizeiTsukisu As Integer
        Dim karibaraiAfterSyouhizeiTsukisu As Integer
        Dim beforeTsukisuu As Integer = 0

        ' Clone copies only the schema of the old ledger, so this starts empty and receives every
        ' row in output order during the main loop.
        Dim motoResultDataTemp As CZaiMotochoResultData = CType(reCalcData.MotochoBeforeDs.Clone, CZaiMotochoResultData)
        ' The old entry's serial number is the key that finds its detail row and that the main
        ' loop uses to skip that row; TanitsuBeforeDs must hold at least one row or this line
        ' fails.
        Dim beforeSerialNumber = reCalcData.TanitsuBeforeDs.C_ZaiTannitsuInfo(0).SerialNumber
        Dim beforeShiwakeBangou = reCalcData.TanitsuBeforeDs.C_ZaiTannitsuInfo(0).InputSortNumber
        Dim beforeDenpyoDate = reCalcData.TanitsuBeforeDs.C_ZaiTannitsuInfo(0).DenpyoDate
        Dim beforeDenpyoNumber = reCalcData.TanitsuBeforeDs.C_ZaiTannitsuInfo(0).DenpyoNumber
        ' The ledger key: an entry side counts toward this ledger only when its account matches,
        ' and, depending on ShoriKbn, its hojo or bumon ID as well.
        Dim choboKamokuNaibuID = reCalcData.ChoboKamokuNaibuID
        Dim choboHojoNaibuID = reCalcData.ChoboHojoNaibuID
        Dim choboBumonNaibuID = reCalcData.ChoboBumonNaibuID
        Dim isBeforeOutsideData As Boolean = False
        ' The old detail row (Syubetsu 10) gives the month the entry was posted in and whether it
        ' was outside data. If that row is not found, beforeTsukisuu stays 0, and any after month
        ' then counts as a month change.
        Dim rows = CType(reCalcData.MotochoBeforeDs.C_ZaiMotochoResult.Select(String.Format("Syubetsu = 10 AND SerialNumber = {0}", beforeSerialNumber)), CZaiMotochoResultData.C_ZaiMotochoResultRow())
        If rows.Length > 0 Then
            beforeTsukisuu = rows(0).Tsukisuu
            isBeforeOutsideData = rows(0).IsOutsideData
        End If
        rows = Nothing

        ' Position of the new entry for the insertion test, seeded from the old entry; they are
        ' replaced from MotochoAfterDs row 0 only when a new entry exists, so otherwise the test
        ' compares against the old values.
        Dim afterShiwakeBangou = reCalcData.TanitsuBeforeDs.C_ZaiTannitsuInfo(0).InputSortNumber
        Dim afterDenpyoDate = reCalcData.TanitsuBeforeDs.C_ZaiTannitsuInfo(0).DenpyoDate
        Dim afterDenpyoNumber = reCalcData.TanitsuBeforeDs.C_ZaiTannitsuInfo(0).DenpyoNumber

        Dim isAfterOutsideData As Boolean = False
        ' A new entry exists only when MotochoAfterDs has rows and the new entry header is not
        ' marked deleted; AndAlso means TanitsuAfterDs row 0 is read only when MotochoAfterDs has
        ' rows.
        If 0 < reCalcData.MotochoAfterDs.C_ZaiMotochoResult.Count AndAlso _
            Not reCalcData.TanitsuAfterDs.C_ZaiTannitsuInfo(0).DeleteKbn Then
            afterShiwakeBangou = reCalcData.MotochoAfterDs.C_ZaiMotochoResult(0).InputSortNumber
            afterDenpyoDate = reCalcData.MotochoAfterDs.C_ZaiMotochoResult(0).DenpyoDate
            afterDenpyoNumber = reCalcData.MotochoAfterDs.C_ZaiMotochoResult(0).DenpyoNumber

            isAfterOutsideData = reCalcData.MotochoAfterDs.C_ZaiMotochoResult(0).IsOutsideData

            ' KessanKbn "2" always maps to month 13 whatever the date; any other entry takes the
            ' month, other than 13, whose KikanFrom..KikanTo range holds DenpyoDate, with the date
            ' put into the filter as a yyyy/MM/dd literal.
            If reCalcData.MotochoAfterDs.C_ZaiMotochoResult(0).KessanKbn.Equals("2") Then
                tsukisuURow = CType(tsukisuData.C_ZaiTsukisu.Select("Tsukisu = 13"), CZaiTsukisuData.C_ZaiTsukisuRow())
            Else
                tsukisuURow = CType(tsukisuData.C_ZaiTsukisu.Select(String.Format("KikanFrom <= '{0}' AND '{0}' <= KikanTo AND Tsukisu <> 13", reCalcData.MotochoAfterDs.C_ZaiMotochoResult(0).DenpyoDate.ToString("yyyy/MM/dd"))), CZaiTsukisuData.C_ZaiTsukisuRow())
            End If

            ' When no month row matches, afterCount and userTsukisuTemp stay 0 and the new entry
            ' is treated as having no month, so it is neither placed nor summed.
            If 0 < tsukisuURow.Length Then
                ' MotoYY receives the year of the month's end date as returned by ToJapaneseEra,
                ' not the calendar year of DenpyoDate.
                Dim afterYYLong As JapaneseEra = New DateUtil().ToJapaneseEra(tsukisuURow(0).KikanTo)
                Dim afterYears As Integer = afterYYLong.Year
                reCalcData.MotochoAfterDs.C_ZaiMotochoResult(0).Tsukisuu = tsukisuURow(0).Tsukisu
                userTsukisuTemp = tsukisuURow(0).Tsukisu
                newDtTemp = tsukisuURow(0).KikanFrom '起算日
                newDt = tsukisuURow(0).KikanTo '終期日
                newSn = tsukisuURow(0).Tsuki '月
                reCalcData.MotochoAfterDs.C_ZaiMotochoResult(0).MotoYY = afterYears
                ' Month and day are each right-aligned to two characters with a space and joined
                ' by a dot: month 3, day 7 gives " 3. 7" and month 12, day 25 gives "12.25".
                reCalcData.MotochoAfterDs.C_ZaiMotochoResult(0).MotoMMDD = Strings.Right(Space(1) & (Month(reCalcData.MotochoAfterDs.C_ZaiMotochoResult(0).DenpyoDate)).ToString, 2) & "." & Strings.Right(Space(1) & (Day(reCalcData.MotochoAfterDs.C_ZaiMotochoResult(0).DenpyoDate)).ToString, 2)
                reCalcData.MotochoAfterDs.C_ZaiMotochoResult(0).NFusenColorKbn = reCalcData.TanitsuAfterDs.C_ZaiTannitsuInfo(0).NFusenColorKbn
                afterCount = 1

                ' A second row of MotochoAfterDs gets the same month, year and tag color; both
                ' rows are later inserted together, row 0 first.
                If 1 < reCalcData.MotochoAfterDs.C_ZaiMotochoResult.Count Then
                    reCalcData.MotochoAfterDs.C_ZaiMotochoResult(1).Tsukisuu = tsukisuURow(0).Tsukisu
                    reCalcData.MotochoAfterDs.C_ZaiMotochoResult(1).MotoYY = afterYears
                    reCalcData.MotochoAfterDs.C_ZaiMotochoResult(1).MotoMMDD = Strings.Right(Space(1) & (Month(reCalcData.MotochoAfterDs.C_ZaiMotochoResult(1).DenpyoDate)).ToString, 2) & "." & Strings.Right(Space(1) & (Day(reCalcData.MotochoAfterDs.C_ZaiMotochoResult(1).DenpyoDate)).ToString, 2)
                    reCalcData.MotochoAfterDs.C_ZaiMotochoResult(1).NFusenColorKbn = reCalcData.TanitsuAfterDs.C_ZaiTannitsuInfo(0).NFusenColorKbn
                    afterCount = 2
                End If
            End If

            tsukisuURow = Nothing
        End If

        ' The month table is not needed after this point; newDt, newDtTemp, newSn and
        ' userTsukisuTemp already hold what later steps use.
        If tsukisuData IsNot Nothing Then
            tsukisuData.Dispose()
            tsukisuData = Nothing
        End If

        ' "0" makes the balance grow by debit minus credit and any other value by credit minus
        ' debit; the same code also decides which side a carry row shows its amount on.
        Dim tougetsuKubun As String = reCalcData.ChoboKamokuKariKashiKbn
        ' GetShohizeiSetting on this object returns the tax settings in force for a given date or
        ' fiscal year, built from client info, basic info and the early-adoption data passed in.
        Dim shohizeiSetting As New Jalnorex.Ixvorio.Zai.Fw.Data.ZaiShohizeiSetting(reCalcData.KomonsakiInfoDs, _
                                                                              reCalcData.BasicInfoDs, _
                                                                              komonsakiEarlyShohizeiInfoData)

        ' Settings for the new entry are read from its own date only when a new entry exists;
        ' otherwise the old settings are reused so the after flag below is well defined.
        Dim beforeShohizeiSetting As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiShohizeiSetting.ShohizeiInfo = _
            shohizeiSetting.GetShohizeiSetting(reCalcData.TanitsuBeforeDs.C_ZaiTannitsuInfo(0).DenpyoDate)
        Dim afterShohizeiSetting As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiShohizeiSetting.ShohizeiInfo
        If 0 < afterCount Then
            afterShohizeiSetting = shohizeiSetting.GetShohizeiSetting(reCalcData.TanitsuAfterDs.C_ZaiTannitsuInfo(0).DenpyoDate)
        Else
            afterShohizeiSetting = beforeShohizeiSetting
        End If

        ' Tax rows are adjusted only when DirectDebitKbn is not "0"; when KazeiKbn is "0",
        ' MenzeiShohizeiCalcKbn must also be true, so KazeiKbn "0" with that flag false gives
        ' False whatever DirectDebitKbn holds.
        Dim beforeShohizeiFlg As Boolean = False
        If beforeShohizeiSetting.KazeiKbn.Equals("0") Then
            If beforeShohizeiSetting.MenzeiShohizeiCalcKbn AndAlso _
                beforeShohizeiSetting.DirectDebitKbn.Equals("0") = False Then
                beforeShohizeiFlg = True
            End If
        Else
            If beforeShohizeiSetting.DirectDebitKbn.Equals("0") = False Then
                beforeShohizeiFlg = True
            End If
        End If

        ' Same decision as above for the new entry, using the settings for the new date.
        Dim afterShohizeiFlg As Boolean = False
        If afterShohizeiSetting.KazeiKbn.Equals("0") Then
            If afterShohizeiSetting.MenzeiShohizeiCalcKbn AndAlso _
                afterShohizeiSetting.DirectDebitKbn.Equals("0") = False Then
                afterShohizeiFlg = True
            End If
        Else
            If afterShohizeiSetting.DirectDebitKbn.Equals("0") = False Then
                afterShohizeiFlg = True
            End If
        End If
        ' Outside-data entries never move tax amounts, whatever the settings say.
        If isBeforeOutsideData Then
            beforeShohizeiFlg = False
        End If
        If isAfterOutsideData Then
            afterShohizeiFlg = False
        End If

        ' When the settings for the client's fiscal year have DirectDebitKbn "2", all tax amounts
        ' are booked in month KessanTsuki; otherwise the old and new amounts go to the old and new
        ' entry months.
        If shohizeiSetting.GetShohizeiSetting(userContext.Komonsaki.ToJigyoNendo).DirectDebitKbn.Equals("2") Then
            karibaraiSyouhizeiTsukisu = KessanTsuki
            karibaraiAfterSyouhizeiTsukisu = KessanTsuki
        Else
            karibaraiSyouhizeiTsukisu = beforeTsukisuu
            karibaraiAfterSyouhizeiTsukisu = userTsukisuTemp
        End If

        ' Account master rows for the KariBarai and KariUke accounts, looked up only when either
        ' entry moves tax; a new tax row copies its counter-account code and name from them.
        Dim karibaraiKamokurowsB() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Nothing
        Dim kariukeshohizeiKamokurowsB() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Nothing
        If True = beforeShohizeiFlg OrElse True = afterShohizeiFlg Then
            karibaraiKamokurowsB = _
                CType(reCalcData.KamokuDs.M_ZaiKanjoKamoku.Select(String.Format("KamokuNaibuID = {0}", reCalcData.KariBaraiNaibuID)), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
            kariukeshohizeiKamokurowsB = _
                CType(reCalcData.KamokuDs.M_ZaiKanjoKamoku.Select(String.Format("KamokuNaibuID = {0}", reCalcData.KariUkeNaibuID)), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
        End If
        ' Single-row scratch datasets: a new KariBarai tax row (11), a new KariUke tax row (12), a
        ' carry row for the new month, a carry row for the old month and a month-total row for the
        ' new month; each is filled by ImportRow and emitted by the loop at its place.
        Dim tougetsukarikingaku As New CZaiMotochoResultData
        Dim tougetsukashikingaku As New CZaiMotochoResultData
        Dim tougetsuzandaka As New CZaiMotochoResultData
        Dim tougetsukarikingakuCopy As New CZaiMotochoResultData
        Dim tougetsuKomonsaki As New CZaiMotochoResultData

        If True = beforeShohizeiFlg Then
            ' Tax amounts are only taken from an entry where at least one side has InputKbn "2".
            If reCalcData.TanitsuBeforeDs.C_ZaiTannitsuInfo(0).KariInputKbn = "2" OrElse _
                reCalcData.TanitsuBeforeDs.C_ZaiTannitsuInfo(0).KashiInputKbn = "2" Then
                With reCalcData.TanitsuBeforeDs.C_ZaiTannitsuInfo(0)
                    ' A debit-side KariBarai tax amount is taken when the debit account is this
                    ' ledger's account but not the KariBarai account itself; ShoriKbn 1 needs the
                    ' account only, 2 also the hojo, 3 also the bumon, 4 both, so ShoriKbn 3 with
                    ' another bumon leaves the amount at 0.
                    If Not 0 = .KariKariBaraiShohizei _
                    AndAlso .KariKamokuNaibuID = choboKamokuNaibuID _
                    AndAlso .KariKamokuNaibuID <> reCalcData.KariBaraiNaibuID Then
                        If reCalcData.ShoriKbn = 1 _
                        OrElse (reCalcData.ShoriKbn = 2 AndAlso .KariHojoNaibuID = choboHojoNaibuID) _
                        OrElse (reCalcData.ShoriKbn = 3 AndAlso .KariBumonNaibuID = choboBumonNaibuID) _
                        OrElse (reCalcData.ShoriKbn = 4 AndAlso .KariHojoNaibuID = choboHojoNaibuID AndAlso .KariBumonNaibuID = choboBumonNaibuID) Then
                            karibaraiShohizeiKariKingaku = .KariKariBaraiShohizei
                        End If
                    End If
                    ' Credit-side counterpart of the KariBarai check, using the credit account,
                    ' hojo and bumon.
                    If Not 0 = .KashiKariBaraiShohizei _
                    AndAlso .KashiKamokuNaibuID = choboKamokuNaibuID _
                    AndAlso .KashiKamokuNaibuID <> reCalcData.KariBaraiNaibuID Then
                        If reCalcData.ShoriKbn = 1 _
                        OrElse (reCalcData.ShoriKbn = 2 AndAlso .KashiHojoNaibuID = choboHojoNaibuID) _
                        OrElse (reCalcData.ShoriKbn = 3 AndAlso .KashiBumonNaibuID = choboBumonNaibuID) _
                        OrElse (reCalcData.ShoriKbn = 4 AndAlso .KashiHojoNaibuID = choboHojoNaibuID AndAlso .KashiBumonNaibuID = choboBumonNaibuID) Then
                            karibaraiShohizeiKashiKingaku = .KashiKariBaraiShohizei
                        End If
                    End If

                    ' The KariUke tax amounts go into the Temp holders, with the KariUke account
                    ' excluded instead of the KariBarai one.
                    If Not 0 = .KariKariUkeShohizei _
                    AndAlso .KariKamokuNaibuID = choboKamokuNaibuID _
                    AndAlso .KariKamokuNaibuID <> reCalcData.KariUkeNaibuID Then
                        If reCalcData.ShoriKbn = 1 _
                        OrElse (reCalcData.ShoriKbn = 2 AndAlso .KariHojoNaibuID = choboHojoNaibuID) _
                        OrElse (reCalcData.ShoriKbn = 3 AndAlso .KariBumonNaibuID = choboBumonNaibuID) _
                        OrElse (reCalcData.ShoriKbn = 4 AndAlso .KariHojoNaibuID = choboHojoNaibuID AndAlso .KariBumonNaibuID = choboBumonNaibuID) Then
                            karibaraiShohizeiKariKingakuTemp = .KariKariUkeShohizei
                        End If
                    End If
                    If Not 0 = .KashiKariUkeShohizei _
                    AndAlso .KashiKamokuNaibuID = choboKamokuNaibuID _
                    AndAlso .KashiKamokuNaibuID <> reCalcData.KariUkeNaibuID Then
                        If reCalcData.ShoriKbn = 1 _
                        OrElse (reCalcData.ShoriKbn = 2 AndAlso .KashiHojoNaibuID = choboHojoNaibuID) _
                        OrElse (reCalcData.ShoriKbn = 3 AndAlso .KashiBumonNaibuID = choboBumonNaibuID) _
                        OrElse (reCalcData.ShoriKbn = 4 AndAlso .KashiHojoNaibuID = choboHojoNaibuID AndAlso .KashiBumonNaibuID = choboBumonNaibuID) Then
                            karibaraiShohizeiKashiKingakuTemp = .KashiKariUkeShohizei
                        End If
                    End If

                    '元帳科目が仮払・仮受消費税の場合、反対仕訳として計上する
                    If beforeShohizeiSetting.DirectDebitKbn.Equals("0") = False AndAlso reCalcData.ShoriKbn = 1 Then
                        ' For ShoriKbn 1 on a KariUke or KariBarai ledger, the amounts found above
                        ' are overwritten with negated ones, and here a side needs only to not sit
                        ' on the tax account itself: a debit KariBarai tax of 80 becomes -80.
                        If choboKamokuNaibuID = reCalcData.KariUkeNaibuID OrElse _
                            choboKamokuNaibuID = reCalcData.KariBaraiNaibuID Then
                            If Not 0 = .KariKariBaraiShohizei AndAlso _
                                .KariKamokuNaibuID <> reCalcData.KariBaraiNaibuID Then
                                karibaraiShohizeiKariKingaku = .KariKariBaraiShohizei * -1
                            End If
                            If Not .KashiKariBaraiShohizei = 0 AndAlso _
                                .KashiKamokuNaibuID <> reCalcData.KariBaraiNaibuID Then
                                karibaraiShohizeiKashiKingaku = .KashiKariBaraiShohizei * -1
                            End If
                            If Not .KariKariUkeShohizei = 0 AndAlso _
                                .KariKamokuNaibuID <> reCalcData.KariUkeNaibuID Then
                                karibaraiShohizeiKariKingakuTemp = .KariKariUkeShohizei * -1
                            End If
                            If Not .KashiKariUkeShohizei = 0 AndAlso _
                                .KashiKamokuNaibuID <> reCalcData.KariUkeNaibuID Then
                                karibaraiShohizeiKashiKingakuTemp = .KashiKariUkeShohizei * -1
                            End If
                        End If
                    End If

                    ' The old entry's KariBarai tax is added to the first 11 or 16 row of its tax
                    ' month; a null side simply takes the amount, so a row with debit 500 and an
                    ' amount of 80 ends at 580. Nothing is changed when no such row exists.
                    If Decimal.Zero <> karibaraiShohizeiKariKingaku OrElse Decimal.Zero <> karibaraiShohizeiKashiKingaku Then
                        Dim rows2 As CZaiMotochoResultData.C_ZaiMotochoResultRow()
                        rows2 = _
                            CType(reCalcData.MotochoBeforeDs.C_ZaiMotochoResult.Select(String.Format("(Syubetsu = 11 OR Syubetsu = 16) AND Tsukisuu = {0}", karibaraiSyouhizeiTsukisu)), CZaiMotochoResultData.C_ZaiMotochoResultRow())
                        If 0 <> rows2.Length Then
                            If Not 0 = karibaraiShohizeiKariKingaku Then
                                If rows2(0).IsMotoKariKingakuNull Then
                                    rows2(0).MotoKariKingaku = karibaraiShohizeiKariKingaku
                                Else
                                    rows2(0).MotoKariKingaku += karibaraiShohizeiKariKingaku
                                End If
                            End If
                            If Not karibaraiShohizeiKashiKingaku = 0 Then
                                If rows2(0).IsMotoKashiKingakuNull Then
                                    rows2(0).MotoKashiKingaku = karibaraiShohizeiKashiKingaku
                                Else
                                    rows2(0).MotoKashiKingaku += karibaraiShohizeiKashiKingaku
                                End If
                            End If
                            '元帳科目データに変更があるかをチェック
                            If rows2(0).MotoKariKingaku = 0 AndAlso rows2(0).MotoKashiKingaku = 0 Then
                                ' A row whose two amounts both reach zero is deleted only when
                                ' basic info has DirectDebitKbn "1"; otherwise it stays with zero
                                ' amounts, and for DirectDebitKbn "2" the ISNULL cleanup further
                                ' down removes it.
                                If reCalcData.BasicInfoDs.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("1") Then
                                    rows2(0).Delete()
                                End If
                            Else
                                ' A side that is zero while the other is not is set to null, so it
                                ' shows blank rather than 0.
                                If rows2(0).MotoKariKingaku = 0 Then
                                    rows2(0).SetMotoKariKingakuNull()
                                End If
                                If rows2(0).MotoKashiKingaku = 0 Then
                                    rows2(0).SetMotoKashiKingakuNull()
                                End If
                            End If
                        End If
                        rows2 = Nothing
                        ' Committing removes the deleted row from the table; Select already skips
                        ' deleted rows, but the main loop enumerates every row and reading a
                        ' deleted one throws.
                        reCalcData.MotochoBeforeDs.AcceptChanges()
                    End If
                    ' Same handling for the old entry's KariUke tax against the first 12 or 15 row
                    ' of its tax month.
                    If Decimal.Zero <> karibaraiShohizeiKariKingakuTemp OrElse Decimal.Zero <> karibaraiShohizeiKashiKingakuTemp Then
                        Dim rows3() As CZaiMotochoResultData.C_ZaiMotochoResultRow
                        rows3 = CType(reCalcData.MotochoBeforeDs.C_ZaiMotochoResult.Select(String.Format("(Syubetsu = 12 OR Syubetsu = 15) AND Tsukisuu = {0}", karibaraiSyouhizeiTsukisu)), CZaiMotochoResultData.C_ZaiMotochoResultRow())
                        If 0 <> rows3.Length Then
                            If Not karibaraiShohizeiKariKingakuTemp = 0 Then
                                If rows3(0).IsMotoKariKingakuNull Then
                                    rows3(0).MotoKariKingaku = karibaraiShohizeiKariKingakuTemp
                                Else
                                    rows3(0).MotoKariKingaku += karibaraiShohizeiKariKingakuTemp
                                End If
                            End If
                            If Not karibaraiShohizeiKashiKingakuTemp = 0 Then
                                If rows3(0).IsMotoKashiKingakuNull Then
                                    rows3(0).MotoKashiKingaku = karibaraiShohizeiKashiKingakuTemp
                                Else
                                    rows3(0).MotoKashiKingaku += karibaraiShohizeiKashiKingakuTemp
                                End If
                            End If
                            '元帳科目データに変更があるかをチェック
                            If rows3(0).MotoKariKingaku = 0 AndAlso rows3(0).MotoKashiKingaku = 0 Then
                                If reCalcData.BasicInfoDs.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("1") Then
                                    rows3(0).Delete()
                                End If
                            Else
                                If rows3(0).MotoKariKingaku = 0 Then
                                    rows3(0).SetMotoKariKingakuNull()
                                End If
                                If rows3(0).MotoKashiKingaku = 0 Then
                                    rows3(0).SetMotoKashiKingakuNull()
                                End If
                            End If
                        End If
                        rows3 = Nothing
                        reCalcData.MotochoBeforeDs.AcceptChanges()
                    End If
                End With
            End If
        End If

        ' Only the new entry's tax, taken under the same side and ShoriKbn rules as the old entry,
        ' decides whether the new tax rows are adjusted or created.
        If 0 < afterCount Then
            With reCalcData.TanitsuAfterDs.C_ZaiTannitsuInfo(0)
                If .KariInputKbn = "2" OrElse .KashiInputKbn = "2" Then

                    If True = afterShohizeiFlg Then
                        If Not 0 = .KariKariBaraiShohizei _
                        AndAlso .KariKamokuNaibuID = choboKamokuNaibuID _
                        AndAlso .KariKamokuNaibuID <> reCalcData.KariBaraiNaibuID Then
                            If reCalcData.ShoriKbn = 1 _
                            OrElse (reCalcData.ShoriKbn = 2 AndAlso .KariHojoNaibuID = choboHojoNaibuID) _
                            OrElse (reCalcData.ShoriKbn = 3 AndAlso .KariBumonNaibuID = choboBumonNaibuID) _
                            OrElse (reCalcData.ShoriKbn = 4 AndAlso .KariHojoNaibuID = choboHojoNaibuID AndAlso .KariBumonNaibuID = choboBumonNaibuID) Then
                                karibaraiShohizeiKariKingakuAfter = .KariKariBaraiShohizei
                            End If
                        End If
                        If Not .KashiKariBaraiShohizei = 0 _
                        AndAlso .KashiKamokuNaibuID = choboKamokuNaibuID _
                        AndAlso .KashiKamokuNaibuID <> reCalcData.KariBaraiNaibuID Then
                            If reCalcData.ShoriKbn = 1 _
                            OrElse (reCalcData.ShoriKbn = 2 AndAlso .KashiHojoNaibuID = choboHojoNaibuID) _
                            OrElse (reCalcData.ShoriKbn = 3 AndAlso .KashiBumonNaibuID = choboBumonNaibuID) _
                            OrElse (reCalcData.ShoriKbn = 4 AndAlso .KashiHojoNaibuID = choboHojoNaibuID AndAlso .KashiBumonNaibuID = choboBumonNaibuID) Then
                                karibaraiShohizeiKashiKingakuAfter = .KashiKariBaraiShohizei
                            End If
                        End If
                        If Not .KariKariUkeShohizei = 0 _
                        AndAlso .KariKamokuNaibuID = choboKamokuNaibuID _
                        AndAlso .KariKamokuNaibuID <> reCalcData.KariUkeNaibuID Then
                            If reCalcData.ShoriKbn = 1 _
                            OrElse (reCalcData.ShoriKbn = 2 AndAlso .KariHojoNaibuID = choboHojoNaibuID) _
                            OrElse (reCalcData.ShoriKbn = 3 AndAlso .KariBumonNaibuID = choboBumonNaibuID) _
                            OrElse (reCalcData.ShoriKbn = 4 AndAlso .KariHojoNaibuID = choboHojoNaibuID AndAlso .KariBumonNaibuID = choboBumonNaibuID) Then
                                karibaraiShohizeiKariKingakuTempAfter = .KariKariUkeShohizei
                            End If
                        End If
                        If Not .KashiKariUkeShohizei = 0 _
                        AndAlso .KashiKamokuNaibuID = choboKamokuNaibuID _
                        AndAlso .KashiKamokuNaibuID <> reCalcData.KariUkeNaibuID Then
                            If reCalcData.ShoriKbn = 1 _
                            OrElse (reCalcData.ShoriKbn = 2 AndAlso .KashiHojoNaibuID = choboHojoNaibuID) _
                            OrElse (reCalcData.ShoriKbn = 3 AndAlso .KashiBumonNaibuID = choboBumonNaibuID) _
                            OrElse (reCalcData.ShoriKbn = 4 AndAlso .KashiHojoNaibuID = choboHojoNaibuID AndAlso .KashiBumonNaibuID = choboBumonNaibuID) Then
                                karibaraiShohizeiKashiKingakuTempAfter = .KashiKariUkeShohizei
                            End If
                        End If
                        '元帳科目が仮払・仮受消費税の場合、反対仕訳として計上する
                        If afterShohizeiSetting.DirectDebitKbn.Equals("0") = False AndAlso reCalcData.ShoriKbn = 1 Then
                            If choboKamokuNaibuID = reCalcData.KariUkeNaibuID OrElse _
                                choboKamokuNaibuID = reCalcData.KariBaraiNaibuID Then
                                If Not 0 = .KariKariBaraiShohizei AndAlso _
                                    .KariKamokuNaibuID <> reCalcData.KariBaraiNaibuID Then
                                    karibaraiShohizeiKariKingakuAfter = .KariKariBaraiShohizei * -1
                                End If
                                If Not .KashiKariBaraiShohizei = 0 AndAlso _
                                    .KashiKamokuNaibuID <> reCalcData.KariBaraiNaibuID Then
                                    karibaraiShohizeiKashiKingakuAfter = .KashiKariBaraiShohizei * -1
                                End If
                                If Not .KariKariUkeShohizei = 0 AndAlso _
                                    .KariKamokuNaibuID <> reCalcData.KariUkeNaibuID Then
                                    karibaraiShohizeiKariKingakuTempAfter = .KariKariUkeShohizei * -1
                                End If
                                If Not .KashiKariUkeShohizei = 0 AndAlso _
                                    .KashiKamokuNaibuID <> reCalcData.KariUkeNaibuID Then
                                    karibaraiShohizeiKashiKingakuTempAfter = .KashiKariUkeShohizei * -1
                                End If
                            End If
                        End If
                    End If

                    ' The new amounts are subtracted from the first 11 or 16 row of the new tax
                    ' month; a null side takes the negated amount, so a debit of 200 less 80 gives
                    ' 120 and a null debit gives -80.
                    If Decimal.Zero <> karibaraiShohizeiKariKingakuAfter OrElse Decimal.Zero <> karibaraiShohizeiKashiKingakuAfter Then
                        Dim rows2() As CZaiMotochoResultData.C_ZaiMotochoResultRow
                        rows2 = _
                            CType(reCalcData.MotochoBeforeDs.C_ZaiMotochoResult.Select(String.Format("(Syubetsu = 11 OR Syubetsu = 16) AND Tsukisuu = {0}", karibaraiAfterSyouhizeiTsukisu)), CZaiMotochoResultData.C_ZaiMotochoResultRow())
                        If 0 < rows2.Length Then
                            If Decimal.Zero <> karibaraiShohizeiKariKingakuAfter Then
                                If rows2(0).IsMotoKariKingakuNull Then
                                    rows2(0).MotoKariKingaku = karibaraiShohizeiKariKingakuAfter * -1
                                Else
                                    rows2(0).MotoKariKingaku -= karibaraiShohizeiKariKingakuAfter
                                End If
                            End If
                            If Decimal.Zero <> karibaraiShohizeiKashiKingakuAfter Then
                                If rows2(0).IsMotoKashiKingakuNull Then
                                    rows2(0).MotoKashiKingaku = karibaraiShohizeiKashiKingakuAfter * -1
                                Else
                                    rows2(0).MotoKashiKingaku -= karibaraiShohizeiKashiKingakuAfter
                                End If
                            End If
                            '元帳科目データに変更があるかをチェック
                            If rows2(0).MotoKariKingaku = 0 AndAlso rows2(0).MotoKashiKingaku = 0 Then
                                ' Unlike the old-entry step, a row that reaches zero on both sides
                                ' is deleted here whatever DirectDebitKbn holds, and the delete is
                                ' committed at once.
                                rows2(0).Delete()
                                reCalcData.MotochoBeforeDs.AcceptChanges()
                            Else
                                If rows2(0).MotoKariKingaku = 0 Then
                                    rows2(0).SetMotoKariKingakuNull()
                                End If
                                If rows2(0).MotoKashiKingaku = 0 Then
                                    rows2(0).SetMotoKashiKingakuNull()
                                End If
                            End If
                        Else
                            ' With no tax row in that month, one is built only when the new date's
                            ' DirectDebitKbn is "1": a copy of the new entry's row 0 is reset by
                            ' MotoCopyRowSetDefault and given the KariBarai counter-account, the
                            ' month end date, the tax month and the negated amounts, then held
                            ' until the loop places it.
                            If afterShohizeiSetting.DirectDebitKbn.Equals("1") Then
                                tougetsukarikingaku.C_ZaiMotochoResult.ImportRow(reCalcData.MotochoAfterDs.C_ZaiMotochoResult(0))
                                MotoCopyRowSetDefault(tougetsukarikingaku.C_ZaiMotochoResult(0))
                                tougetsukarikingaku.C_ZaiMotochoResult(0).Syubetsu = 11
                                tougetsukarikingaku.C_ZaiMotochoResult(0).AiteKamokuNaibuID = reCalcData.KariBaraiNaibuID
                                tougetsukarikingaku.C_ZaiMotochoResult(0).AiteKamokuCode = karibaraiKamokurowsB(0).KamokuCode
                                tougetsukarikingaku.C_ZaiMotochoResult(0).AiteKamokuCodeChar = karibaraiKamokurowsB(0).KamokuCodeChar
                                tougetsukarikingaku.C_ZaiMotochoResult(0).AiteHyojiName = karibaraiKamokurowsB(0).HyojiName
                                tougetsukarikingaku.C_ZaiMotochoResult(0).Tekiyo = TekiyoShohizeiTouFurikae
                                tougetsukarikingaku.C_ZaiMotochoResult(0).DenpyoDate = newDt
                                tougetsukarikingaku.C_ZaiMotochoResult(0).Tsukisuu = karibaraiAfterSyouhizeiTsukisu
                                ' The built row is marked as a closing row only when its tax month
                                ' equals KessanTsuki.
                                tougetsukarikingaku.C_ZaiMotochoResult(0).KessanKbn = If(karibaraiAfterSyouhizeiTsukisu = KessanTsuki, "2", "0")
                                tougetsukarikingaku.C_ZaiMotochoResult(0).IsOutsideData = False
                                tougetsukarikingaku.C_ZaiMotochoResult(0).IsFilterEdit = False
                                If Decimal.Zero = karibaraiShohizeiKariKingakuAfter Then
                                    tougetsukarikingaku.C_ZaiMotochoResult(0).SetMotoKariKingakuNull()
                                Else
                                    tougetsukarikingaku.C_ZaiMotochoResult(0).MotoKariKingaku = karibaraiShohizeiKariKingakuAfter * -1
                                End If
                                If Decimal.Zero = karibaraiShohizeiKashiKingakuAfter Then
                                    tougetsukarikingaku.C_ZaiMotochoResult(0).SetMotoKashiKingakuNull()
                                Else
                                    tougetsukarikingaku.C_ZaiMotochoResult(0).MotoKashiKingaku = karibaraiShohizeiKashiKingakuAfter * -1
                                End If
                                ' MotoMMDD uses the same two-character month and day layout as the
                                ' entry rows, built from the month end date newDt.
                                tougetsukarikingaku.C_ZaiMotochoResult(0).MotoMMDD = Strings.Right(Space(1) & (Month(newDt)).ToString, 2) & "." & Strings.Right(Space(1) & (Day(newDt)).ToString, 2)
                                karibaraiShohizeiFlg = True
                            End If
                        End If
                        rows2 = Nothing
                    End If
                    ' KariUke counterpart: the amounts are subtracted from the first 12 or 15 row
                    ' of the new tax month, or, for DirectDebitKbn "1" with no such row, a new 12
                    ' row is built.
                    If Decimal.Zero <> karibaraiShohizeiKariKingakuTempAfter OrElse Decimal.Zero <> karibaraiShohizeiKashiKingakuTempAfter Then
                        Dim rows3() As CZaiMotochoResultData.C_ZaiMotochoResultRow
                        rows3 = _
                            CType(reCalcData.MotochoBeforeDs.C_ZaiMotochoResult.Select(String.Format("(Syubetsu = 12 OR Syubetsu = 15) AND Tsukisuu = {0}", karibaraiAfterSyouhizeiTsukisu)), CZaiMotochoResultData.C_ZaiMotochoResultRow())
                        If 0 < rows3.Length Then
                            If Decimal.Zero <> karibaraiShohizeiKariKingakuTempAfter Then
                                If rows3(0).IsMotoKariKingakuNull Then
                                    rows3(0).MotoKariKingaku = karibaraiShohizeiKariKingakuTempAfter * -1
                                Else
                                    rows3(0).MotoKariKingaku -= karibaraiShohizeiKariKingakuTempAfter
                                End If
                            End If
                            If Decimal.Zero <> karibaraiShohizeiKashiKingakuTempAfter Then
                                If rows3(0).IsMotoKashiKingakuNull Then
                                    rows3(0).MotoKashiKingaku = karibaraiShohizeiKashiKingakuTempAfter * -1
                                Else
                                    rows3(0).MotoKashiKingaku -= karibaraiShohizeiKashiKingakuTempAfter
                                End If
                            End If
                            '元帳科目データに変更があるかをチェック
                            If rows3(0).MotoKariKingaku = 0 AndAlso rows3(0).MotoKashiKingaku = 0 Then
                                rows3(0).Delete()
                                reCalcData.MotochoBeforeDs.AcceptChanges()
                            Else
                                If rows3(0).MotoKariKingaku = 0 Then
                                    rows3(0).SetMotoKariKingakuNull()
                                End If
                                If rows3(0).MotoKashiKingaku = 0 Then
                                    rows3(0).SetMotoKashiKingakuNull()
                                End If
                            End If
                        Else
                            ' The built row takes the KariUke account as counter-account and the
                            ' negated KariUke amounts, and kariukeShohizeiFlg makes the loop emit
                            ' it after the KariBarai row.
                            If afterShohizeiSetting.DirectDebitKbn.Equals("1") Then
                                tougetsukashikingaku.C_ZaiMotochoResult.ImportRow(reCalcData.MotochoAfterDs.C_ZaiMotochoResult(0))
                                MotoCopyRowSetDefault(tougetsukashikingaku.C_ZaiMotochoResult(0))
                                tougetsukashikingaku.C_ZaiMotochoResult(0).Syubetsu = 12
                                tougetsukashikingaku.C_ZaiMotochoResult(0).AiteKamokuNaibuID = reCalcData.KariUkeNaibuID
                                tougetsukashikingaku.C_ZaiMotochoResult(0).AiteKamokuCode = kariukeshohizeiKamokurowsB(0).KamokuCode
                                tougetsukashikingaku.C_ZaiMotochoResult(0).AiteKamokuCodeChar = kariukeshohizeiKamokurowsB(0).KamokuCodeChar
                                tougetsukashikingaku.C_ZaiMotochoResult(0).AiteHyojiName = kariukeshohizeiKamokurowsB(0).HyojiName
                                tougetsukashikingaku.C_ZaiMotochoResult(0).Tekiyo = TekiyoShohizeiTouFurikae
                                tougetsukashikingaku.C_ZaiMotochoResult(0).DenpyoDate = newDt
                                tougetsukashikingaku.C_ZaiMotochoResult(0).Tsukisuu = karibaraiAfterSyouhizeiTsukisu
                                tougetsukashikingaku.C_ZaiMotochoResult(0).KessanKbn = If(karibaraiAfterSyouhizeiTsukisu = KessanTsuki, "2", "0")
                                tougetsukashikingaku.C_ZaiMotochoResult(0).IsOutsideData = False
                                tougetsukashikingaku.C_ZaiMotochoResult(0).IsFilterEdit = False
                                If Decimal.Zero = karibaraiShohizeiKariKingakuTempAfter Then
                                    tougetsukashikingaku.C_ZaiMotochoResult(0).SetMotoKariKingakuNull()
                                Else
                                    tougetsukashikingaku.C_ZaiMotochoResult(0).MotoKariKingaku = karibaraiShohizeiKariKingakuTempAfter * -1
                                End If
                                If Decimal.Zero = karibaraiShohizeiKashiKingakuTempAfter Then
                                    tougetsukashikingaku.C_ZaiMotochoResult(0).SetMotoKashiKingakuNull()
                                Else
                                    tougetsukashikingaku.C_ZaiMotochoResult(0).MotoKashiKingaku = karibaraiShohizeiKashiKingakuTempAfter * -1
                                End If
                                tougetsukashikingaku.C_ZaiMotochoResult(0).MotoMMDD = Strings.Right(Space(1) & (Month(newDt)).ToString, 2) & "." & Strings.Right(Space(1) & (Day(newDt)).ToString, 2)
                                kariukeShohizeiFlg = True
                            End If
                        End If
                        rows3 = Nothing
                    End If
                End If
            End With
        End If

        karibaraiKamokurowsB = Nothing
        kariukeshohizeiKamokurowsB = Nothing

        '先頭行が繰越行の場合、繰越残高を取得
        If reCalcData.MotochoBeforeDs.C_ZaiMotochoResult(0).Syubetsu = 1 Then
            ' The opening balance comes from a leading carry row; the copy kept in tougetsuzandaka
            ' is later re-dated and reused when the new month lacks a carry row. MotochoBeforeDs
            ' must have at least one row here.
            tougetsuZandakaKingaku = reCalcData.MotochoBeforeDs.C_ZaiMotochoResult(0).Zandaka
            tougetsuzandaka.C_ZaiMotochoResult.ImportRow(reCalcData.MotochoBeforeDs.C_ZaiMotochoResult(0))
        End If

        If reCalcData.BasicInfoDs.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("2") Then
            '金額のない消費税行を削除
            Dim rowsDel() As DataRow = reCalcData.MotochoBeforeDs.C_ZaiMotochoResult.Select(String.Format("(Syubetsu = 11 OR Syubetsu = 12 OR Syubetsu = 15 OR Syubetsu = 16) AND Tsukisuu = {0} AND ISNULL(MotoKariKingaku, 0) = 0 AND ISNULL(MotoKashiKingaku, 0) = 0", karibaraiAfterSyouhizeiTsukisu))
            For Each r As DataRow In rowsDel
                r.Delete()
            Next
            rowsDel = Nothing
            reCalcData.MotochoBeforeDs.AcceptChanges()

            '明細行がなくなった月の行を削除
            Dim rows2() As DataRow = reCalcData.MotochoBeforeDs.C_ZaiMotochoResult.Select(String.Format("(Syubetsu = 10 OR Syubetsu = 11 OR Syubetsu = 12 OR Syubetsu = 15 OR Syubetsu = 16) AND Tsukisuu = {0}", karibaraiAfterSyouhizeiTsukisu))
            ' With no detail or tax rows left in that month, every row of the month, carry and
            ' total rows included, is deleted; for example a month holding only a carry row and a
            ' total row is removed entirely.
            If 0 = rows2.Length Then
                Dim rows3() As DataRow = reCalcData.MotochoBeforeDs.C_ZaiMotochoResult.Select(String.Format("Tsukisuu = {0}", karibaraiAfterSyouhizeiTsukisu))
                For Each s As DataRow In rows3
                    s.Delete()
                Next
                rows3 = Nothing
                reCalcData.MotochoBeforeDs.AcceptChanges()
            End If
            rows2 = Nothing
        End If

        '変更前と後の転記月が異なる場合
        If beforeTsukisuu <> userTsukisuTemp Then
            '変更前の行を削除
            Dim rowsDel() As DataRow = reCalcData.MotochoBeforeDs.C_ZaiMotochoResult.Select( _
                String.Format("Syubetsu = 10 AND SerialNumber = {0}", beforeSerialNumber))
            ' When the month changes, the old detail row is deleted here; when it does not, the
            ' row stays and the loop skips it by serial number so the new rows take its place.
            For Each r As DataRow In rowsDel
                r.Delete()
            Next
            rowsDel = Nothing

            '変更前の月に明細行がなくなった場合、その月の行を削除
            Dim rows2() As DataRow = reCalcData.MotochoBeforeDs.C_ZaiMotochoResult.Select( _
                String.Format("(Syubetsu = 10 OR Syubetsu = 11 OR Syubetsu = 12 OR Syubetsu = 15 OR Syubetsu = 16) AND Tsukisuu = {0}", beforeTsukisuu))
            ' If the old month has no detail or tax rows left, its remaining carry and total rows
            ' are deleted too, so no empty month is shown.
            If 0 = rows2.Length Then
                Dim rows3() As DataRow = reCalcData.MotochoBeforeDs.C_ZaiMotochoResult.Select( _
                                   String.Format("Tsukisuu = {0}", beforeTsukisuu))
                For Each s As DataRow In rows3
                    s.Delete()
                Next
                rows3 = Nothing
            End If
            rows2 = Nothing
            ' One commit covers the deletes of this block before the carry and total checks below
            ' select rows again.
            reCalcData.MotochoBeforeDs.AcceptChanges()

            '変更後の月に繰越行がない場合、繰越行を作成
            If userTsukisuTemp <> 0 AndAlso 0 < tougetsuzandaka.C_ZaiMotochoResult.Count Then
                ' The carry row taken from the ledger head is re-dated to the new month's start;
                ' month 1 gets the prior-period carry text and any other month the prior-month
                ' carry text. Its amounts are filled in only when the loop places it.
                Dim rows4() As DataRow = reCalcData.MotochoBeforeDs.C_ZaiMotochoResult.Select( _
                    String.Format("Syubetsu = 1 AND Tsukisuu = {0}", userTsukisuTemp))
                If 0 = rows4.Length Then
                    tougetsuzandaka.C_ZaiMotochoResult(0).DenpyoDate = newDtTemp
                    tougetsuzandaka.C_ZaiMotochoResult(0).Tsukisuu = userTsukisuTemp
                    tougetsuzandaka.C_ZaiMotochoResult(0).KessanKbn = If((userTsukisuTemp = KessanTsuki), "2", "0")

                    If userTsukisuTemp = 1 Then
                        tougetsuzandaka.C_ZaiMotochoResult(0).Tekiyo = TekiyoZenkiKurikoshi
                    Else
                        tougetsuzandaka.C_ZaiMotochoResult(0).Tekiyo = TekiyoZengetsuKurikoshi
                    End If

                    ' If the first remaining row is still a carry row for a later month than the
                    ' new one, it no longer opens the ledger, so its text becomes the prior-month
                    ' carry text; a month 5 carry row with the entry moved to month 3 is
                    ' relabelled this way.
                    If 0 <> reCalcData.MotochoBeforeDs.C_ZaiMotochoResult.Count AndAlso _
                        1 = reCalcData.MotochoBeforeDs.C_ZaiMotochoResult(0).Syubetsu AndAlso _
                        reCalcData.MotochoBeforeDs.C_ZaiMotochoResult(0).Tsukisuu > userTsukisuTemp Then
                        reCalcData.MotochoBeforeDs.C_ZaiMotochoResult(0).Tekiyo = TekiyoZengetsuKurikoshi
                    End If
                    isChanged = True
                End If
                rows4 = Nothing

            ElseIf tougetsuzandaka.C_ZaiMotochoResult.Count = 0 AndAlso _
                userTsukisuTemp > beforeTsukisuu AndAlso _
                userTsukisuTemp <> 0 Then
                ' Without a leading carry row to copy, a moving-later entry gets a carry row built
                ' from its own row 0 with blank amounts and date, for a month that has none.
                Dim rows5() As DataRow = reCalcData.MotochoBeforeDs.C_ZaiMotochoResult.Select( _
                                    String.Format("Syubetsu = 1 AND Tsukisuu = {0}", userTsukisuTemp))

                If 0 = rows5.Length Then
                    tougetsuzandaka.C_ZaiMotochoResult.ImportRow(reCalcData.MotochoAfterDs.C_ZaiMotochoResult(0))
                    MotoCopyRowSetDefault(tougetsuzandaka.C_ZaiMotochoResult(0))
                    tougetsuzandaka.C_ZaiMotochoResult(0).Syubetsu = 1
                    tougetsuzandaka.C_ZaiMotochoResult(0).DenpyoDate = newDtTemp
                    tougetsuzandaka.C_ZaiMotochoResult(0).Tsukisuu = userTsukisuTemp
                    tougetsuzandaka.C_ZaiMotochoResult(0).KessanKbn = If((userTsukisuTemp = KessanTsuki), "2", "0")
                    tougetsuzandaka.C_ZaiMotochoResult(0).Tekiyo = TekiyoZengetsuKurikoshi
                    tougetsuzandaka.C_ZaiMotochoResult(0).SetMotoKariKingakuNull()
                    tougetsuzandaka.C_ZaiMotochoResult(0).SetMotoKashiKingakuNull()
                    tougetsuzandaka.C_ZaiMotochoResult(0).MotoMMDD = String.Empty
                    tougetsuzandaka.C_ZaiMotochoResult(0).IsOutsideData = False
                    tougetsuzandaka.C_ZaiMotochoResult(0).IsFilterEdit = False
                    isChanged = True
                End If
                rows5 = Nothing
            End If

            '前の月へ移動した場合、変更前の月に繰越行がなければ作成
            If userTsukisuTemp < beforeTsukisuu AndAlso 0 <> userTsukisuTemp Then
                ' Moving to an earlier month leaves the old month starting mid-ledger; a carry row
                ' is built only when the old month still has detail rows and no carry row, and it
                ' is emitted at the first remaining row of that month.
                Dim rows6() As DataRow = reCalcData.MotochoBeforeDs.C_ZaiMotochoResult.Select(String.Format("Syubetsu = 1 AND Tsukisuu = {0}", beforeTsukisuu))
                Dim rows7() As DataRow = reCalcData.MotochoBeforeDs.C_ZaiMotochoResult.Select(String.Format("Syubetsu = 10 AND Tsukisuu = {0}", beforeTsukisuu))
                If 0 = rows6.Length AndAlso 0 <> rows7.Length Then
                    tougetsukarikingakuCopy.C_ZaiMotochoResult.ImportRow(reCalcData.MotochoAfterDs.C_ZaiMotochoResult(0))
                    MotoCopyRowSetDefault(tougetsukarikingakuCopy.C_ZaiMotochoResult(0))
                    tougetsukarikingakuCopy.C_ZaiMotochoResult(0).Syubetsu = 1
                    tougetsukarikingakuCopy.C_ZaiMotochoResult(0).DenpyoDate = newDtTemp
                    tougetsukarikingakuCopy.C_ZaiMotochoResult(0).Tsukisuu = beforeTsukisuu
                    tougetsukarikingakuCopy.C_ZaiMotochoResult(0).KessanKbn = If((beforeTsukisuu = KessanTsuki), "2", "0")
                    tougetsukarikingakuCopy.C_ZaiMotochoResult(0).Tekiyo = TekiyoZengetsuKurikoshi
                    tougetsukarikingakuCopy.C_ZaiMotochoResult(0).SetMotoKariKingakuNull()
                    tougetsukarikingakuCopy.C_ZaiMotochoResult(0).SetMotoKashiKingakuNull()
                    tougetsukarikingakuCopy.C_ZaiMotochoResult(0).MotoMMDD = String.Empty
                    tougetsukarikingakuCopy.C_ZaiMotochoResult(0).IsOutsideData = False
                    tougetsukarikingakuCopy.C_ZaiMotochoResult(0).IsFilterEdit = False
                    flgShorikaikeiJiChanged = True
                End If
                rows6 = Nothing
                rows7 = Nothing
            End If

            '変更後の月に月計行がない場合、月計行を作成
            If 0 <> userTsukisuTemp Then
                ' The month-total row is built from the new entry's row; PadLeft(2) on newSn
                ' prints month 4 as " 4" in the label, and its sums are filled when the loop
                ' places it.
                Dim rows8() As DataRow = reCalcData.MotochoBeforeDs.C_ZaiMotochoResult.Select( _
                    String.Format("Syubetsu = 20 AND Tsukisuu = {0}", userTsukisuTemp))
                If 0 = rows8.Length Then
                    tougetsuKomonsaki.C_ZaiMotochoResult.ImportRow(reCalcData.MotochoAfterDs.C_ZaiMotochoResult(0))
                    MotoCopyRowSetDefault(tougetsuKomonsaki.C_ZaiMotochoResult(0))
                    tougetsuKomonsaki.C_ZaiMotochoResult(0).Syubetsu = 20
                    tougetsuKomonsaki.C_ZaiMotochoResult(0).DenpyoDate = newDtTemp
                    tougetsuKomonsaki.C_ZaiMotochoResult(0).Tsukisuu = userTsukisuTemp
                    tougetsuKomonsaki.C_ZaiMotochoResult(0).KessanKbn = If((userTsukisuTemp = KessanTsuki), "2", "0")
                    tougetsuKomonsaki.C_ZaiMotochoResult(0).Tekiyo = String.Format("　　　　　　　 {0} 月 計", newSn.ToString.PadLeft(2))
                    tougetsuKomonsaki.C_ZaiMotochoResult(0).SetMotoKariKingakuNull()
                    tougetsuKomonsaki.C_ZaiMotochoResult(0).SetMotoKashiKingakuNull()
                    tougetsuKomonsaki.C_ZaiMotochoResult(0).MotoMMDD = String.Empty
                    tougetsuKomonsaki.C_ZaiMotochoResult(0).IsOutsideData = False
                    tougetsuKomonsaki.C_ZaiMotochoResult(0).IsFilterEdit = False
                    isFlgHonshiSet = True
                End If
                rows8 = Nothing
            End If
        End If

        '月移動区分を値を設定
        If userTsukisuTemp = 0 Then
            '変更後の転記月なし
            i = 0
        ElseIf beforeTsukisuu = userTsukisuTemp Then
            '変更後の転記月は変更前の月と同じ
            i = 1
        ElseIf userTsukisuTemp < beforeTsukisuu Then
            '変更後の転記月は変更前の月より前
            i = 2
        Else
            '変更後の転記月は変更前の月より後
            i = 3
        End If

        ' The loop assumes rows are ordered by month and then by date, voucher number and input
        ' order, and it emits rows into motoResultDataTemp in that order.
        For Each motoResultRowTemp As CZaiMotochoResultData.C_ZaiMotochoResultRow In reCalcData.MotochoBeforeDs.C_ZaiMotochoResult

            '変更後の行を挿入する位置かをチェック
            If (beforeTsukisuu = userTsukisuTemp AndAlso motoResultRowTemp.SerialNumber = beforeSerialNumber) _
                OrElse (beforeTsukisuu <> userTsukisuTemp AndAlso motoResultRowTemp.Tsukisuu = userTsukisuTemp AndAlso _
                    (10 < motoResultRowTemp.Syubetsu OrElse _
                     (10 = motoResultRowTemp.Syubetsu AndAlso _
                      ((afterDenpyoDate = motoResultRowTemp.DenpyoDate AndAlso afterDenpyoNumber = motoResultRowTemp.DenpyoNumber AndAlso _
                        afterShiwakeBangou < motoResultRowTemp.InputSortNumber) OrElse _
                       (afterDenpyoDate = motoResultRowTemp.DenpyoDate AndAlso afterDenpyoNumber < motoResultRowTemp.DenpyoNumber) OrElse _
                       afterDenpyoDate < motoResultRowTemp.DenpyoDate)))) _
                OrElse userTsukisuTemp < motoResultRowTemp.Tsukisuu Then

                ' k moves to 1 so the insertion happens once even though later rows also pass the
                ' test.
                If k = 0 Then
                    k = 1

                    ' The pending carry row takes the balance reached so far, on the side picked
                    ' from its sign and tougetsuKubun, and is dropped when zero: with
                    ' tougetsuKubun "0" a balance of -300 shows 300 on the credit side with
                    ' Zandaka -300.
                    If isChanged Then
                        If (0 < tougetsuZandakaKingaku AndAlso tougetsuKubun.Equals("0")) OrElse _
                            (tougetsuZandakaKingaku < 0 AndAlso tougetsuKubun.Equals("1")) Then
                            tougetsuzandaka.C_ZaiMotochoResult(0).MotoKariKingaku = System.Math.Abs(tougetsuZandakaKingaku)
                            tougetsuzandaka.C_ZaiMotochoResult(0).SetMotoKashiKingakuNull()
                        Else
                            tougetsuzandaka.C_ZaiMotochoResult(0).MotoKashiKingaku = System.Math.Abs(tougetsuZandakaKingaku)
                            tougetsuzandaka.C_ZaiMotochoResult(0).SetMotoKariKingakuNull()
                        End If
                        tougetsuzandaka.C_ZaiMotochoResult(0).Zandaka = tougetsuZandakaKingaku
                        If Decimal.Zero <> tougetsuZandakaKingaku Then
                            motoResultDataTemp.C_ZaiMotochoResult.ImportRow(tougetsuzandaka.C_ZaiMotochoResult(0))
                        End If
                        isChanged = False
                    End If

                    ' Outside-data rows are inserted with a null balance and left out of the sums;
                    ' other rows add to the month sums and balance, so a balance of 1000 plus a
                    ' debit of 200 under tougetsuKubun "0" becomes 1200.
                    If 0 < afterCount Then
                        If reCalcData.MotochoAfterDs.C_ZaiMotochoResult(0).IsOutsideData = True Then
                            reCalcData.MotochoAfterDs.C_ZaiMotochoResult(0).SetZandakaNull()
                        Else
                            tougetsuKomonsakiKingaku += reCalcData.MotochoAfterDs.C_ZaiMotochoResult(0).MotoKariKingaku
                            renketsuKanshi += reCalcData.MotochoAfterDs.C_ZaiMotochoResult(0).MotoKashiKingaku
                            If tougetsuKubun.Equals("0") Then
                                tougetsuZandakaKingaku = tougetsuZandakaKingaku + (reCalcData.MotochoAfterDs.C_ZaiMotochoResult(0).MotoKariKingaku - reCalcData.MotochoAfterDs.C_ZaiMotochoResult(0).MotoKashiKingaku)
                            Else
                                tougetsuZandakaKingaku = tougetsuZandakaKingaku + (reCalcData.MotochoAfterDs.C_ZaiMotochoResult(0).MotoKashiKingaku - reCalcData.MotochoAfterDs.C_ZaiMotochoResult(0).MotoKariKingaku)
                            End If
                            reCalcData.MotochoAfterDs.C_ZaiMotochoResult(0).Zandaka = tougetsuZandakaKingaku
                        End If
                        motoResultDataTemp.C_ZaiMotochoResult.ImportRow(reCalcData.MotochoAfterDs.C_ZaiMotochoResult(0))
                    End If
                    If afterCount = 2 Then
                        If reCalcData.MotochoAfterDs.C_ZaiMotochoResult(1).IsOutsideData = True Then
                            reCalcData.MotochoAfterDs.C_ZaiMotochoResult(1).SetZandakaNull()
                        Else
                            tougetsuKomonsakiKingaku += reCalcData.MotochoAfterDs.C_ZaiMotochoResult(1).MotoKariKingaku
                            renketsuKanshi += reCalcData.MotochoAfterDs.C_ZaiMotochoResult(1).MotoKashiKingaku
                            If tougetsuKubun.Equals("0") Then
                                tougetsuZandakaKingaku = tougetsuZandakaKingaku + (reCalcData.MotochoAfterDs.C_ZaiMotochoResult(1).MotoKariKingaku - reCalcData.MotochoAfterDs.C_ZaiMotochoResult(1).MotoKashiKingaku)
                            Else
                                tougetsuZandakaKingaku = tougetsuZandakaKingaku + (reCalcData.MotochoAfterDs.C_ZaiMotochoResult(1).MotoKashiKingaku - reCalcData.MotochoAfterDs.C_ZaiMotochoResult(1).MotoKariKingaku)
                            End If
                            reCalcData.MotochoAfterDs.C_ZaiMotochoResult(1).Zandaka = tougetsuZandakaKingaku
                        End If
                        motoResultDataTemp.C_ZaiMotochoResult.ImportRow(reCalcData.MotochoAfterDs.C_ZaiMotochoResult(1))
                    End If
                End If
            End If

            ' The old entry's own row is never copied, which is how an unchanged month replaces it
            ' with the new rows.
            If motoResultRowTemp.SerialNumber <> beforeSerialNumber Then
                If k = 1 Then
                    ' Pending rows follow the new entry once the loop meets a tax or total row in
                    ' the new month or any row of a later month, in the order KariBarai tax row,
                    ' KariUke tax row, month total; k then becomes 2.
                    If (motoResultRowTemp.Tsukisuu = userTsukisuTemp AndAlso _
                       10 < motoResultRowTemp.Syubetsu) OrElse _
                       (userTsukisuTemp < motoResultRowTemp.Tsukisuu) Then

                        ' The new tax row adds to the month sums and balance like any detail row
                        ' and records the balance it reached.
                        If karibaraiShohizeiFlg Then
                            tougetsuKomonsakiKingaku = tougetsuKomonsakiKingaku + tougetsukarikingaku.C_ZaiMotochoResult(0).MotoKariKingaku
                            renketsuKanshi += tougetsukarikingaku.C_ZaiMotochoResult(0).MotoKashiKingaku
                            If tougetsuKubun.Equals("0") Then
                                tougetsuZandakaKingaku = tougetsuZandakaKingaku + (tougetsukarikingaku.C_ZaiMotochoResult(0).MotoKariKingaku - tougetsukarikingaku.C_ZaiMotochoResult(0).MotoKashiKingaku)
                            Else
                                tougetsuZandakaKingaku = tougetsuZandakaKingaku + (tougetsukarikingaku.C_ZaiMotochoResult(0).MotoKashiKingaku - tougetsukarikingaku.C_ZaiMotochoResult(0).MotoKariKingaku)
                            End If
                            tougetsukarikingaku.C_ZaiMotochoResult(0).Zandaka = tougetsuZandakaKingaku
                            motoResultDataTemp.C_ZaiMotochoResult.ImportRow(tougetsukarikingaku.C_ZaiMotochoResult(0))
                            karibaraiShohizeiFlg = False
                        End If
                        If kariukeShohizeiFlg Then
                            tougetsuKomonsakiKingaku = tougetsuKomonsakiKingaku + tougetsukashikingaku.C_ZaiMotochoResult(0).MotoKariKingaku
                            renketsuKanshi += tougetsukashikingaku.C_ZaiMotochoResult(0).MotoKashiKingaku
                            If tougetsuKubun.Equals("0") Then
                                tougetsuZandakaKingaku = tougetsuZandakaKingaku + (tougetsukashikingaku.C_ZaiMotochoResult(0).MotoKariKingaku - tougetsukashikingaku.C_ZaiMotochoResult(0).MotoKashiKingaku)
                            Else
                                tougetsuZandakaKingaku = tougetsuZandakaKingaku + (tougetsukashikingaku.C_ZaiMotochoResult(0).MotoKashiKingaku - tougetsukashikingaku.C_ZaiMotochoResult(0).MotoKariKingaku)
                            End If
                            tougetsukashikingaku.C_ZaiMotochoResult(0).Zandaka = tougetsuZandakaKingaku
                            motoResultDataTemp.C_ZaiMotochoResult.ImportRow(tougetsukashikingaku.C_ZaiMotochoResult(0))
                            kariukeShohizeiFlg = False
                        End If

                        ' The new month-total row takes the sums gathered since the month began,
                        ' including the new rows; sides that are zero stay null, and clearing the
                        ' sums closes that month.
                        If isFlgHonshiSet Then
                            If Decimal.Zero <> tougetsuKomonsakiKingaku Then tougetsuKomonsaki.C_ZaiMotochoResult(0).MotoKariKingaku = tougetsuKomonsakiKingaku
                            If Decimal.Zero <> renketsuKanshi Then tougetsuKomonsaki.C_ZaiMotochoResult(0).MotoKashiKingaku = renketsuKanshi

                            motoResultDataTemp.C_ZaiMotochoResult.ImportRow(tougetsuKomonsaki.C_ZaiMotochoResult(0))
                            tougetsuKomonsakiKingaku = 0
                            renketsuKanshi = 0
                            isFlgHonshiSet = False
                        End If

                        k = 2
                    End If
                End If

                ' The carry row for the old month is written ahead of that month's first remaining
                ' row, with the balance reached at that point on the side picked from its sign.
                If flgShorikaikeiJiChanged AndAlso motoResultRowTemp.Tsukisuu = beforeTsukisuu Then
                    If (0 < tougetsuZandakaKingaku AndAlso tougetsuKubun.Equals("0")) OrElse _
                    (tougetsuZandakaKingaku < 0 AndAlso tougetsuKubun.Equals("1")) Then
                        tougetsukarikingakuCopy.C_ZaiMotochoResult(0).MotoKariKingaku = System.Math.Abs(tougetsuZandakaKingaku)
                    Else
                        tougetsukarikingakuCopy.C_ZaiMotochoResult(0).MotoKashiKingaku = System.Math.Abs(tougetsuZandakaKingaku)
                    End If
                    tougetsukarikingakuCopy.C_ZaiMotochoResult(0).Zandaka = tougetsuZandakaKingaku
                    motoResultDataTemp.C_ZaiMotochoResult.ImportRow(tougetsukarikingakuCopy.C_ZaiMotochoResult(0))
                    flgShorikaikeiJiChanged = False
                End If

                ' Existing carry rows are recomputed from the running balance, so moving an entry
                ' shifts every later carry amount; a carry row whose balance is zero is not
                ' copied.
                If motoResultRowTemp.Syubetsu = 1 Then
                    If (0 < tougetsuZandakaKingaku AndAlso tougetsuKubun.Equals("0")) OrElse _
                    (tougetsuZandakaKingaku < 0 AndAlso tougetsuKubun.Equals("1")) Then
                        motoResultRowTemp.MotoKariKingaku = System.Math.Abs(tougetsuZandakaKingaku)
                        motoResultRowTemp.SetMotoKashiKingakuNull()
                    Else
                        motoResultRowTemp.SetMotoKariKingakuNull()
                        motoResultRowTemp.MotoKashiKingaku = System.Math.Abs(tougetsuZandakaKingaku)
                    End If
                    motoResultRowTemp.Zandaka = tougetsuZandakaKingaku
                    If Decimal.Zero <> tougetsuZandakaKingaku Then
                        motoResultDataTemp.C_ZaiMotochoResult.ImportRow(motoResultRowTemp)
                    End If
                End If

                ' Detail and tax rows (Syubetsu 10 to 19) are always copied; only those not marked
                ' outside data add to the month sums and the running balance.
                If 10 <= motoResultRowTemp.Syubetsu AndAlso motoResultRowTemp.Syubetsu < 20 Then
                    If motoResultRowTemp.IsOutsideData = False Then
                        tougetsuKomonsakiKingaku = tougetsuKomonsakiKingaku + motoResultRowTemp.MotoKariKingaku

                        renketsuKanshi = renketsuKanshi + motoResultRowTemp.MotoKashiKingaku

                        If tougetsuKubun.Equals("0") Then
                            tougetsuZandakaKingaku = tougetsuZandakaKingaku + (motoResultRowTemp.MotoKariKingaku - motoResultRowTemp.MotoKashiKingaku)
                        Else
                            tougetsuZandakaKingaku = tougetsuZandakaKingaku + (motoResultRowTemp.MotoKashiKingaku - motoResultRowTemp.MotoKariKingaku)
                        End If

                        If Not motoResultRowTemp.Syubetsu = KessanTsuki Then
                            motoResultRowTemp.Zandaka = tougetsuZandakaKingaku
                        End If
                    End If
                    motoResultDataTemp.C_ZaiMotochoResult.ImportRow(motoResultRowTemp)
                End If

                ' The running balance is not reset here, so it carries into the next month's carry
                ' row.
                If motoResultRowTemp.Syubetsu = 20 Then
                    '月計行に当月の借方・貸方合計を設定
                    If Decimal.Zero = tougetsuKomonsakiKingaku Then
                        motoResultRowTemp.SetMotoKariKingakuNull()
                    Else
                        motoResultRowTemp.MotoKariKingaku = tougetsuKomonsakiKingaku
                    End If

                    If Decimal.Zero = renketsuKanshi Then
                        motoResultRowTemp.SetMotoKashiKingakuNull()
                    Else
                        motoResultRowTemp.MotoKashiKingaku = renketsuKanshi
                    End If

                    motoResultDataTemp.C_ZaiMotochoResult.ImportRow(motoResultRowTemp)
                    tougetsuKomonsakiKingaku = 0
                    renketsuKanshi = 0
                End If

            End If
        Next
        ' If the loop never reached an insertion point, the new entry belongs after every
        ' remaining row and is appended here; this carry row is appended even when its balance is
        ' zero, unlike in the loop.
        If k < 2 Then
            If 0 = k Then
                k = 1
                If isChanged Then
                    If (0 < tougetsuZandakaKingaku AndAlso tougetsuKubun.Equals("0")) OrElse _
                        (tougetsuZandakaKingaku < 0 AndAlso tougetsuKubun.Equals("1")) Then
                        tougetsuzandaka.C_ZaiMotochoResult(0).MotoKariKingaku = System.Math.Abs(tougetsuZandakaKingaku)
                        tougetsuzandaka.C_ZaiMotochoResult(0).SetMotoKashiKingakuNull()
                    Else
                        tougetsuzandaka.C_ZaiMotochoResult(0).MotoKashiKingaku = System.Math.Abs(tougetsuZandakaKingaku)
                        tougetsuzandaka.C_ZaiMotochoResult(0).SetMotoKariKingakuNull()
                    End If
                    tougetsuzandaka.C_ZaiMotochoResult(0).Zandaka = tougetsuZandakaKingaku
                    motoResultDataTemp.C_ZaiMotochoResult.ImportRow(tougetsuzandaka.C_ZaiMotochoResult(0))
                    isChanged = False
                End If

                ' Appended new rows add to the sums and balance unless marked outside data;
                ' outside rows are appended without a change to their Zandaka.
                If 0 < afterCount Then
                    If reCalcData.MotochoAfterDs.C_ZaiMotochoResult(0).IsOutsideData = False Then
                        tougetsuKomonsakiKingaku = tougetsuKomonsakiKingaku + reCalcData.MotochoAfterDs.C_ZaiMotochoResult(0).MotoKariKingaku
                        renketsuKanshi += reCalcData.MotochoAfterDs.C_ZaiMotochoResult(0).MotoKashiKingaku
                        If tougetsuKubun.Equals("0") Then
                            tougetsuZandakaKingaku = tougetsuZandakaKingaku + (reCalcData.MotochoAfterDs.C_ZaiMotochoResult(0).MotoKariKingaku - reCalcData.MotochoAfterDs.C_ZaiMotochoResult(0).MotoKashiKingaku)
                        Else
                            tougetsuZandakaKingaku = tougetsuZandakaKingaku + (reCalcData.MotochoAfterDs.C_ZaiMotochoResult(0).MotoKashiKingaku - reCalcData.MotochoAfterDs.C_ZaiMotochoResult(0).MotoKariKingaku)
                        End If
                        reCalcData.MotochoAfterDs.C_ZaiMotochoResult(0).Zandaka = tougetsuZandakaKingaku
                    End If
                    motoResultDataTemp.C_ZaiMotochoResult.ImportRow(reCalcData.MotochoAfterDs.C_ZaiMotochoResult(0))
                End If
                If afterCount = 2 Then
                    If reCalcData.MotochoAfterDs.C_ZaiMotochoResult(1).IsOutsideData = False Then
                        tougetsuKomonsakiKingaku = tougetsuKomonsakiKingaku + reCalcData.MotochoAfterDs.C_ZaiMotochoResult(1).MotoKariKingaku
                        renketsuKanshi += reCalcData.MotochoAfterDs.C_ZaiMotochoResult(1).MotoKashiKingaku
                        If tougetsuKubun.Equals("0") Then
                            tougetsuZandakaKingaku = tougetsuZandakaKingaku + (reCalcData.MotochoAfterDs.C_ZaiMotochoResult(1).MotoKariKingaku - reCalcData.MotochoAfterDs.C_ZaiMotochoResult(1).MotoKashiKingaku)
                        Else
                            tougetsuZandakaKingaku = tougetsuZandakaKingaku + (reCalcData.MotochoAfterDs.C_ZaiMotochoResult(1).MotoKashiKingaku - reCalcData.MotochoAfterDs.C_ZaiMotochoResult(1).MotoKariKingaku)
                        End If
                        reCalcData.MotochoAfterDs.C_ZaiMotochoResult(1).Zandaka = tougetsuZandakaKingaku
                    End If
                    motoResultDataTemp.C_ZaiMotochoResult.ImportRow(reCalcData.MotochoAfterDs.C_ZaiMotochoResult(1))
                End If
            End If

            ' Pending tax and month-total rows are appended in the same order as in the loop, so
            ' they come after the new rows at the end of the ledger.
            If k = 1 Then
                If karibaraiShohizeiFlg Then
                    tougetsuKomonsakiKingaku = tougetsuKomonsakiKingaku + tougetsukarikingaku.C_ZaiMotochoResult(0).MotoKariKingaku
                    renketsuKanshi += tougetsukarikingaku.C_ZaiMotochoResult(0).MotoKashiKingaku
                    If tougetsuKubun.Equals("0") Then
                        tougetsuZandakaKingaku = tougetsuZandakaKingaku + (tougetsukarikingaku.C_ZaiMotochoResult(0).MotoKariKingaku - tougetsukarikingaku.C_ZaiMotochoResult(0).MotoKashiKingaku)
                    Else
                        tougetsuZandakaKingaku = tougetsuZandakaKingaku + (tougetsukarikingaku.C_ZaiMotochoResult(0).MotoKashiKingaku - tougetsukarikingaku.C_ZaiMotochoResult(0).MotoKariKingaku)
                    End If
                    tougetsukarikingaku.C_ZaiMotochoResult(0).Zandaka = tougetsuZandakaKingaku
                    motoResultDataTemp.C_ZaiMotochoResult.ImportRow(tougetsukarikingaku.C_ZaiMotochoResult(0))
                    karibaraiShohizeiFlg = False
                End If
                If kariukeShohizeiFlg Then
                    tougetsuKomonsakiKingaku = tougetsuKomonsakiKingaku + tougetsukashikingaku.C_ZaiMotochoResult(0).MotoKariKingaku
                    renketsuKanshi += tougetsukashikingaku.C_ZaiMotochoResult(0).MotoKashiKingaku
                    If tougetsuKubun.Equals("0") Then
                        tougetsuZandakaKingaku = tougetsuZandakaKingaku + (tougetsukashikingaku.C_ZaiMotochoResult(0).MotoKariKingaku - tougetsukashikingaku.C_ZaiMotochoResult(0).MotoKashiKingaku)
                    Else
                        tougetsuZandakaKingaku = tougetsuZandakaKingaku + (tougetsukashikingaku.C_ZaiMotochoResult(0).MotoKashiKingaku - tougetsukashikingaku.C_ZaiMotochoResult(0).MotoKariKingaku)
                    End If
                    tougetsukashikingaku.C_ZaiMotochoResult(0).Zandaka = tougetsuZandakaKingaku
                    motoResultDataTemp.C_ZaiMotochoResult.ImportRow(tougetsukashikingaku.C_ZaiMotochoResult(0))
                    kariukeShohizeiFlg = False
                End If

                If isFlgHonshiSet Then
                    If Decimal.Zero <> tougetsuKomonsakiKingaku Then tougetsuKomonsaki.C_ZaiMotochoResult(0).MotoKariKingaku = tougetsuKomonsakiKingaku
                    If Decimal.Zero <> renketsuKanshi Then tougetsuKomonsaki.C_ZaiMotochoResult(0).MotoKashiKingaku = renketsuKanshi

                    motoResultDataTemp.C_ZaiMotochoResult.ImportRow(tougetsuKomonsaki.C_ZaiMotochoResult(0))
                    tougetsuKomonsakiKingaku = 0
                    renketsuKanshi = 0
                    isFlgHonshiSet = False
                End If

                k = 2
            End If
        End If

        ' The result carries the rebuilt rows and the month-move code: 0 no new month, 1 same
        ' month, 2 earlier month, 3 later month.
        Dim motoresultdatareturn As ZaiGtMotoZanReCalcResultData = New ZaiGtMotoZanReCalcResultData
        motoresultdatareturn.MotoResultData = motoResultDataTemp

        motoresultdatareturn.DenpyoMoveKbn = i
        '値を返す
        Return motoresultdatareturn
    End Function

#End Region

End Class
