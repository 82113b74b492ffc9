' Fills one header row of a business-content report from the period, staff-count and balance data
' the class already holds, and returns that same row. The month count drives every part of it. It
' picks the submission date, the three earlier months shown in Era1 to Tsuki3, the "Tsuki" staff
' column and the "Zandaka" balance columns. Along the way it overwrites the class fields
' tsukisuData, tsukisuDataRow and tokiZenshaNinzuDataRow and sets anbunritsu and choseiritsu, so
' code that reads those fields afterwards sees what the last step here left. zenshaNinzuData,
' outputStyleDataRow, basicInfoData and the five revenue row arrays must be loaded before the
' call.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Kb.DataAccess

Partial Public Class ZaiKbIgyoKeieiNaiyoShirabeOutputCreateLogic
    Inherits BusinessLogicBase

#Region "パーシャルメソッド"
    ''' <summary>
    ''' ヘッダ部を設定します。
    ''' </summary>
    Private Function SetHeaderData(ByVal userContext As UserContextData, _
                                   ByVal tsukisu As Integer, _
                                   ByVal keieiNaiyoShirabeHeaderDataRow _
                                   As CZaiKeieiNaiyoShirabeHeaderData. _
                                   C_ZaiKeieiNaiyoShirabeHeaderRow) _
        As CZaiKeieiNaiyoShirabeHeaderData.C_ZaiKeieiNaiyoShirabeHeaderRow

        ' One DateUtil instance serves every era conversion below. Each lookup that finds a row
        ' converts that row's KikanTo date into an era, a year and a month.
        Dim dateUtil As New DateUtil

        '顧問先
        keieiNaiyoShirabeHeaderDataRow.KomonsakiID = userContext.Komonsaki.KomonsakiID
        ' The client ID and name are copied straight from the user context, so
        ' userContext.Komonsaki must be set before this method runs.
        keieiNaiyoShirabeHeaderDataRow.KomonsakiName = userContext.Komonsaki.Name

        '三表
        Dim zaiFwTsukisuCalcLogic As New ZaiFwTsukisuCalcLogic
        ' Only KiKbn 1 rows are selected from this result, and only valid rows (YukoKbn =
        ' True); the first match is used.
        Me.tsukisuData = zaiFwTsukisuCalcLogic.GetTsukiInfo(userContext, 1)

        ' The filter text is built by formatting the integer month count into it, so tsukisu 5
        ' gives "KiKbn = 1 AND Tsukisu = 5 AND YukoKbn = True". The result goes into the shared
        ' field tsukisuDataRow, which each later lookup overwrites.
        Me.tsukisuDataRow = CType(Me.tsukisuData. _
                                      C_ZaiTsukisu.Select _
                                      (String.Format("KiKbn = 1 AND Tsukisu = {0} AND YukoKbn = True", _
                                                     tsukisu)), _
                                      CZaiTsukisuData.C_ZaiTsukisuRow())

        ' With no matching row, TeishutsuEra, TeishutsuNen and TeishutsuTsuki keep whatever
        ' the passed-in row already held.
        If Me.tsukisuDataRow.Length <> 0 Then
            ' The submission date comes from the KikanTo date of the selected period. It uses the
            ' raw tsukisu, so month 13 looks for a row whose Tsukisu is 13, while the three header
            ' months below work from 12.
            Dim nendo As JapaneseEra = _
                dateUtil.ToJapaneseEra(Me.tsukisuDataRow(0).KikanTo)

            ' Only these three submission fields come from this lookup; the other date fields on
            ' the header come from the separate lookups that follow.
            keieiNaiyoShirabeHeaderDataRow.TeishutsuEra = nendo.Era
            keieiNaiyoShirabeHeaderDataRow.TeishutsuNen = nendo.Year
            keieiNaiyoShirabeHeaderDataRow.TeishutsuTsuki = nendo.Month
        End If

        '月数で元年度/前々年度/前年度を取得するための調整
        Dim tsukiSuForNendo As Integer
        ' Month count 13 is the closing settlement. For the period-date lookups it is treated
        ' as month 12, but staff counts and balances below still read the "13" columns.
        If tsukisu = 13 Then
            ' For example, tsukisu 13 becomes 12 here, which sends it to the final branch below.
            tsukiSuForNendo = tsukisu - 1
        Else
            ' Every other value passes through unchanged, including values outside 1 to 13.
            tsukiSuForNendo = tsukisu
        End If

        Dim era1 As String
        Dim nen1 As Integer
        Dim tsuki1 As Integer
        Dim era2 As String
        Dim nen2 As Integer
        Dim tsuki2 As Integer
        Dim era3 As String
        Dim nen3 As Integer
        Dim tsuki3 As Integer

        ' The header shows the three months before tsukiSuForNendo. For months 1 to 3 some of
        ' them fall in KiKbn 2 data, so its months 10 to 12 are used. Slots 1 to 3 stay in
        ' time order, oldest first.
        If tsukiSuForNendo = 1 Then
            ' This replaces the tsukisuData loaded above with the KiKbn 2 set. Nothing in this
            ' branch reloads KiKbn 1, so for month 1 the field ends the method holding KiKbn 2
            ' data.
            Me.tsukisuData = zaiFwTsukisuCalcLogic.GetTsukiInfo(userContext, 2)

            '前々年度 10月,11月,12月
            Dim tsukisuForPreNendo As Integer = 10

            Me.tsukisuDataRow = _
                CType(Me.tsukisuData.C_ZaiTsukisu.Select _
                      (String.Format("KiKbn = 2 AND Tsukisu = {0} AND YukoKbn = True", _
                                     tsukisuForPreNendo)), CZaiTsukisuData. _
                      C_ZaiTsukisuRow())

            ' If a lookup finds no row, its Era slot stays Nothing and its Nen and Tsuki slots
            ' stay 0, and those values are written to the header unchanged.
            If Me.tsukisuDataRow.Length <> 0 Then
                Dim nendoForPreNendo As JapaneseEra = _
                    dateUtil.ToJapaneseEra(Me.tsukisuDataRow(0).KikanTo)

                era1 = nendoForPreNendo.Era
                nen1 = nendoForPreNendo.Year
                tsuki1 = nendoForPreNendo.Month
            End If

            ' The same variable is reused for the next month. Each assignment must come before its
            ' Select, because the filter is built from the variable's current value.
            tsukisuForPreNendo = 11
            Me.tsukisuDataRow = CType(Me.tsukisuData.C_ZaiTsukisu. _
                                                Select(String.Format("KiKbn = 2 AND Tsukisu = {0} " & _
                                                                      "AND YukoKbn = True", _
                                                                      tsukisuForPreNendo)), _
                                               CZaiTsukisuData. _
                                                C_ZaiTsukisuRow())

            ' Each slot's lookup stands alone. A missing month 11 leaves slot 2 empty but does not
            ' stop slots 1 and 3 from being filled.
            If Me.tsukisuDataRow.Length <> 0 Then
                Dim nendoForPreNendo As JapaneseEra = _
                    dateUtil.ToJapaneseEra(Me.tsukisuDataRow(0).KikanTo)

                era2 = nendoForPreNendo.Era
                nen2 = nendoForPreNendo.Year
                tsuki2 = nendoForPreNendo.Month
            End If

            tsukisuForPreNendo = 12
            Me.tsukisuDataRow = CType(Me.tsukisuData. _
                                              C_ZaiTsukisu.Select _
                                                  (String.Format("KiKbn = 2 AND Tsukisu = {0} " & _
                                                                 "AND YukoKbn = True", _
                                                                 tsukisuForPreNendo)), _
                                              CZaiTsukisuData. _
                                                  C_ZaiTsukisuRow())

            If Me.tsukisuDataRow.Length <> 0 Then
                Dim nendoForPreNendo As JapaneseEra = _
                    dateUtil.ToJapaneseEra(Me.tsukisuDataRow(0).KikanTo)

                era3 = nendoForPreNendo.Era
                nen3 = nendoForPreNendo.Year
                tsuki3 = nendoForPreNendo.Month
            End If

        ElseIf tsukiSuForNendo = 2 Then
            ' Month 2 takes KiKbn 2 months 11 and 12, then KiKbn 1 month 1.
            Me.tsukisuData = zaiFwTsukisuCalcLogic.GetTsukiInfo(userContext, 2)

            '前々年度 11月,12月
            Dim tsukisuForPreNendo As Integer = 11

            ' This branch follows the month-1 branch but starts one month later, so it makes only
            ' two KiKbn 2 lookups before switching data sets.
            Me.tsukisuDataRow = _
                CType(Me.tsukisuData.C_ZaiTsukisu.Select _
                      (String.Format("KiKbn = 2 AND Tsukisu = {0} AND YukoKbn = True", _
                                     tsukisuForPreNendo)), CZaiTsukisuData. _
                      C_ZaiTsukisuRow())

            If Me.tsukisuDataRow.Length <> 0 Then
                Dim nendoForPreNendo As JapaneseEra = _
                    dateUtil.ToJapaneseEra(Me.tsukisuDataRow(0).KikanTo)

                era1 = nendoForPreNendo.Era
                nen1 = nendoForPreNendo.Year
                tsuki1 = nendoForPreNendo.Month
            End If

            tsukisuForPreNendo = 12
            Me.tsukisuDataRow = CType(Me.tsukisuData. _
                                                C_ZaiTsukisu.Select _
                                                    (String.Format("KiKbn = 2 AND Tsukisu = {0} " & _
                                                                   "AND YukoKbn = True", _
                                                                   tsukisuForPreNendo)), _
                                               CZaiTsukisuData. _
                                                C_ZaiTsukisuRow())

            If Me.tsukisuDataRow.Length <> 0 Then
                Dim nendoForPreNendo As JapaneseEra = _
                    dateUtil.ToJapaneseEra(Me.tsukisuDataRow(0).KikanTo)

                era2 = nendoForPreNendo.Era
                nen2 = nendoForPreNendo.Year
                tsuki2 = nendoForPreNendo.Month
            End If

            '前年度 1月
            Me.tsukisuData = zaiFwTsukisuCalcLogic.GetTsukiInfo(userContext, 1)

            ' Reloading KiKbn 1 here overwrites the KiKbn 2 set that filled slots 1 and 2, so
            ' those lookups must come first. The month is passed as the literal 1 rather than
            ' through a variable.
            Me.tsukisuDataRow = _
                CType(Me.tsukisuData.C_ZaiTsukisu.Select _
                      (String.Format("KiKbn = 1 AND Tsukisu = {0} AND YukoKbn = True", 1)), _
                       CZaiTsukisuData.C_ZaiTsukisuRow())

            ' Month 1 of KiKbn 1 is the newest of the three months shown for month count 2, so it
            ' goes into slot 3.
            If Me.tsukisuDataRow.Length <> 0 Then
                Dim nendoForPreNendo As JapaneseEra = _
                    dateUtil.ToJapaneseEra(Me.tsukisuDataRow(0).KikanTo)

                era3 = nendoForPreNendo.Era
                nen3 = nendoForPreNendo.Year
                tsuki3 = nendoForPreNendo.Month
            End If

        ElseIf tsukiSuForNendo = 3 Then
            ' Month 3 takes KiKbn 2 month 12, then KiKbn 1 months 1 and 2.
            Me.tsukisuData = zaiFwTsukisuCalcLogic.GetTsukiInfo(userContext, 2)

            '前々年度 12月
            Dim tsukisuForPreNendo As Integer = 12

            ' A single KiKbn 2 lookup fills slot 1 before the data set is swapped for KiKbn 1.
            Me.tsukisuDataRow = _
                CType(Me.tsukisuData.C_ZaiTsukisu.Select _
                      (String.Format("KiKbn = 2 AND Tsukisu = {0} AND YukoKbn = True", _
                                     tsukisuForPreNendo)), CZaiTsukisuData. _
                      C_ZaiTsukisuRow())

            If Me.tsukisuDataRow.Length <> 0 Then
                Dim nendoForPreNendo As JapaneseEra = _
                    dateUtil.ToJapaneseEra(Me.tsukisuDataRow(0).KikanTo)

                era1 = nendoForPreNendo.Era
                nen1 = nendoForPreNendo.Year
                tsuki1 = nendoForPreNendo.Month
            End If

            '前年度 1月,2月
            Me.tsukisuData = zaiFwTsukisuCalcLogic.GetTsukiInfo(userContext, 1)

            Dim tsukisuForCurNendo As Integer

            tsukisuForCurNendo = 1
            Me.tsukisuDataRow = CType(Me.tsukisuData.C_ZaiTsukisu. _
                                           Select(String.Format("KiKbn = 1 AND Tsukisu = {0} " & _
                                                                "AND YukoKbn = True", _
                                                                tsukisuForCurNendo)), _
                                           CZaiTsukisuData.C_ZaiTsukisuRow())

            ' KiKbn 1 has just been reloaded, so this check sees the row for month 1 of KiKbn 1,
            ' not the KiKbn 2 data used for slot 1.
            If Me.tsukisuDataRow.Length <> 0 Then
                Dim nendoForNendo As JapaneseEra = _
                       dateUtil.ToJapaneseEra(Me.tsukisuDataRow(0).KikanTo)

                era2 = nendoForNendo.Era
                nen2 = nendoForNendo.Year
                tsuki2 = nendoForNendo.Month
            End If

            tsukisuForCurNendo = 2
            Me.tsukisuDataRow = CType(Me.tsukisuData.C_ZaiTsukisu. _
                                           Select(String.Format("KiKbn = 1 AND Tsukisu = {0} " & _
                                                                 "AND YukoKbn = True", _
                                                                 tsukisuForCurNendo)), _
                                           CZaiTsukisuData.C_ZaiTsukisuRow())

            If Me.tsukisuDataRow.Length <> 0 Then
                Dim nendoForNendo As JapaneseEra = _
                       dateUtil.ToJapaneseEra(Me.tsukisuDataRow(0).KikanTo)

                era3 = nendoForNendo.Era
                nen3 = nendoForNendo.Year
                tsuki3 = nendoForNendo.Month
            End If

            '許可年度以降
        Else
            ' From month 4 on, all three months come from KiKbn 1. For example, tsukisu 5
            ' gives months 2, 3 and 4, and tsukisu 13 (treated as 12) gives months 9, 10 and
            ' 11.
            Me.tsukisuData = zaiFwTsukisuCalcLogic.GetTsukiInfo(userContext, 1)

            '許可年度-3
            Dim tsukisuForNendoPreAft As Integer = tsukiSuForNendo - 3
            ' Any tsukiSuForNendo below 1 also reaches this branch and asks for month counts below
            ' 1 in these filters. For example, tsukisu 4 asks for months 1, 2 and 3.
            Me.tsukisuDataRow = _
                CType(Me.tsukisuData.C_ZaiTsukisu.Select _
                      (String.Format("KiKbn = 1 AND Tsukisu = {0} AND YukoKbn = True", _
                                     tsukisuForNendoPreAft)), _
                       CZaiTsukisuData.C_ZaiTsukisuRow())

            If Me.tsukisuDataRow.Length <> 0 Then
                Dim nendoForNendoPreAft As JapaneseEra = _
                    dateUtil.ToJapaneseEra(Me.tsukisuDataRow(0).KikanTo)

                era1 = nendoForNendoPreAft.Era
                nen1 = nendoForNendoPreAft.Year
                tsuki1 = nendoForNendoPreAft.Month
            End If

            '許可年度-2
            tsukisuForNendoPreAft = tsukiSuForNendo - 2
            ' With tsukiSuForNendo 12, this lookup asks for month 10, which fills the middle slot.
            Me.tsukisuDataRow = CType(Me.tsukisuData.C_ZaiTsukisu. _
                                                 Select(String.Format("KiKbn = 1 " & _
                                                                       "AND Tsukisu = {0} AND YukoKbn = True", _
                                                                       tsukisuForNendoPreAft)), _
                                              CZaiTsukisuData.C_ZaiTsukisuRow())

            If Me.tsukisuDataRow.Length <> 0 Then
                Dim nendoForNendoPreAft As JapaneseEra = _
                    dateUtil.ToJapaneseEra(Me.tsukisuDataRow(0).KikanTo)

                era2 = nendoForNendoPreAft.Era
                nen2 = nendoForNendoPreAft.Year
                tsuki2 = nendoForNendoPreAft.Month
            End If

            '許可年度-1
            tsukisuForNendoPreAft = tsukiSuForNendo - 1
            ' In every branch the newest slot is the month just before tsukiSuForNendo, so the
            ' reported month itself is never one of the three.
            Me.tsukisuDataRow = CType(Me.tsukisuData.C_ZaiTsukisu. _
                                                Select(String.Format("KiKbn = 1 " & _
                                                                     "AND Tsukisu = {0} AND YukoKbn = True", _
                                                                     tsukisuForNendoPreAft)), _
                                              CZaiTsukisuData.C_ZaiTsukisuRow())

            If Me.tsukisuDataRow.Length <> 0 Then
                Dim nendoForNendoPreAft As JapaneseEra = _
                    dateUtil.ToJapaneseEra(Me.tsukisuDataRow(0).KikanTo)

                era3 = nendoForNendoPreAft.Era
                nen3 = nendoForNendoPreAft.Year
                tsuki3 = nendoForNendoPreAft.Month
            End If
        End If

        ' Staff counts come from the column "Tsuki" followed by the raw month count, e.g.
        ' "Tsuki13" at closing. SetteiKbn '0', '1' and '2' fill yakuinsu, hanabaisu and
        ' seizousu. A missing row counts as 0.
        Me.tokiZenshaNinzuDataRow = _
            CType(Me.zenshaNinzuData.M_ZaiZenshaNinzu. _
                  Select("Kikbn = '1' AND " & _
                         "SetteiKbn = '0'"), ZaiZenshaNinzuData.M_ZaiZenshaNinzuRow())

        Dim yakuinsu As Decimal
        Dim hanabaisu As Decimal
        Dim seizousu As Decimal

        If Me.tokiZenshaNinzuDataRow.Length <> 0 Then
            ' The column is chosen by name at run time, so a month count with no matching "Tsuki"
            ' column makes the row indexer throw. Only the first row with SetteiKbn '0' is read,
            ' and its value passes through NullReplace.NDec before use.
            yakuinsu = NullReplace.NDec(Me.tokiZenshaNinzuDataRow(0)("Tsuki" & tsukisu.ToString()))
        Else
            yakuinsu = 0
        End If

        ' tokiZenshaNinzuDataRow is reused for each category, so each result must be read before
        ' the next Select replaces it.
        Me.tokiZenshaNinzuDataRow = CType(Me.zenshaNinzuData.M_ZaiZenshaNinzu. _
                  Select("Kikbn = '1' AND " & _
                         "SetteiKbn = '1'"), ZaiZenshaNinzuData.M_ZaiZenshaNinzuRow())

        If Me.tokiZenshaNinzuDataRow.Length <> 0 Then
            hanabaisu = NullReplace.NDec(Me.tokiZenshaNinzuDataRow(0)("Tsuki" & tsukisu.ToString()))
        Else
            hanabaisu = 0
        End If

        ' SetteiKbn '2' is the last of the three categories and fills seizousu, which completes
        ' the Zenshasu total below.
        Me.tokiZenshaNinzuDataRow = CType(Me.zenshaNinzuData.M_ZaiZenshaNinzu. _
                  Select("Kikbn = '1' AND " & _
                         "SetteiKbn = '2'"), ZaiZenshaNinzuData.M_ZaiZenshaNinzuRow())

        If Me.tokiZenshaNinzuDataRow.Length <> 0 Then
            seizousu = NullReplace.NDec(Me.tokiZenshaNinzuDataRow(0)("Tsuki" & tsukisu.ToString()))
        Else
            seizousu = 0
        End If

        ' Month count 13 prints as the closing label. Any other value prints as the number
        ' plus "ヶ", e.g. "5ヶ".
        If tsukisu = 13 Then
            keieiNaiyoShirabeHeaderDataRow.Tsukisu = "決算"
        Else
            ' No range check is made here, so tsukisu 0 would print as "0ヶ".
            keieiNaiyoShirabeHeaderDataRow.Tsukisu = tsukisu.ToString() & "ヶ"
        End If


        keieiNaiyoShirabeHeaderDataRow.Yakuinsu = yakuinsu

        keieiNaiyoShirabeHeaderDataRow.Hanabaisu = hanabaisu


        keieiNaiyoShirabeHeaderDataRow.Seizousu = seizousu

        ' Total staff is the sum of the three role counts, e.g. 2 + 3 + 10 = 15.
        keieiNaiyoShirabeHeaderDataRow.Zenshasu = yakuinsu + hanabaisu + seizousu

        keieiNaiyoShirabeHeaderDataRow.Era1 = era1
        keieiNaiyoShirabeHeaderDataRow.Nen1 = nen1
        keieiNaiyoShirabeHeaderDataRow.Tsuki1 = tsuki1
        keieiNaiyoShirabeHeaderDataRow.Era2 = era2
        keieiNaiyoShirabeHeaderDataRow.Nen2 = nen2
        keieiNaiyoShirabeHeaderDataRow.Tsuki2 = tsuki2
        keieiNaiyoShirabeHeaderDataRow.Era3 = era3
        keieiNaiyoShirabeHeaderDataRow.Nen3 = nen3
        keieiNaiyoShirabeHeaderDataRow.Tsuki3 = tsuki3

        '********************************************************
        '* 前頁結転表示出力しない場合は、後ろに「KessanNashi」を
        '* つける
        '********************************************************
        Dim moji As String

        ' This choice sets the balance column names used below. With the flag False, month 13
        ' reads "Zandaka13KessanNashi". With it True, it reads "Zandaka13".
        If outputStyleDataRow.KbKeieiShirabeKessanShiwakeKbn = False Then
            ' outputStyleDataRow.KbKeieiShirabeKessanShiwakeKbn is a Boolean, so one of these two
            ' branches always runs and moji holds one of the two suffixes before any balance
            ' column is named.
            moji = "KessanNashi"
        ElseIf outputStyleDataRow.KbKeieiShirabeKessanShiwakeKbn = True Then
            moji = ""
        End If

        '保険診療【入院】
        Dim tokiRangeZandakaHokenNyuin As Decimal
        ' Only row 0 of each balance array is read, so every array must be non-empty before
        ' this point.
        tokiRangeZandakaHokenNyuin = NullReplace.NDec( _
                                    (Me.tokiRangeIgyoHokenshinryoNyuinDataRow(0) _
                                    ("Zandaka" & tsukisu.ToString() & moji)))

        '保険診療【外来】
        Dim tokiRangeZandakaHokenGairai As Decimal
        ' With tsukisu 5 and the flag True, this reads column "Zandaka5". With the flag False, it
        ' reads "Zandaka5KessanNashi".
        tokiRangeZandakaHokenGairai = NullReplace.NDec( _
                                    (Me.tokiRangeIgyoHokenshinryoGairaiDataRow(0) _
                                    ("Zandaka" & tsukisu.ToString() & moji)))


        ' The balances are Decimal, so these sums are exact and have no binary rounding error.
        Dim tokiRangeHokenShinryoZandaka As Decimal
        ' Insurance revenue is inpatient plus outpatient, e.g. 3,000,000 + 1,000,000 =
        ' 4,000,000.
        tokiRangeHokenShinryoZandaka = tokiRangeZandakaHokenNyuin + _
                                      tokiRangeZandakaHokenGairai

        'その他収益
        Dim tokiRangeZandakaSonotaShueki As Decimal
        ' All five balances use the same column name, each from a different row array, so every
        ' array must have that Zandaka column.
        tokiRangeZandakaSonotaShueki = NullReplace.NDec( _
                                    (Me.tokiRangeIgyoSonotaShuekiDataRow(0) _
                                    ("Zandaka" & tsukisu.ToString() & moji)))

        '自由診療【外来】
        Dim tokiRangeZandakaJiyuuGairai As Decimal
        ' The self-paid outpatient and inpatient balances are not added to insurance revenue. They
        ' are summed with other revenue below.
        tokiRangeZandakaJiyuuGairai = NullReplace.NDec( _
                                    (Me.tokiRangeIgyoJiyushinryoGairaiDataRow(0) _
                                    ("Zandaka" & tsukisu.ToString() & moji)))

        '自由診療【入院】
        Dim tokiRangeZandakaJiyuuNyuin As Decimal
        tokiRangeZandakaJiyuuNyuin = NullReplace.NDec( _
                                    (Me.tokiRangeIgyoJiyushinryoNyuinDataRow(0) _
                                    ("Zandaka" & tsukisu.ToString() & moji)))

        'その他収益＋自由診療
        Dim tokiRangeJiyuuShinryoZandaka As Decimal
        ' Other revenue is counted together with self-paid revenue, so this total is the
        ' numerator of the share below.
        tokiRangeJiyuuShinryoZandaka = tokiRangeZandakaSonotaShueki + tokiRangeZandakaJiyuuNyuin + _
                                      tokiRangeZandakaJiyuuGairai

        '診療収益
        Dim tokiRangeShinryoZandaka As Decimal
        ' Total medical revenue is insurance revenue plus the self-paid and other total, e.g.
        ' 4,000,000 + 1,234,567 = 5,234,567.
        tokiRangeShinryoZandaka = tokiRangeHokenShinryoZandaka + _
                                      tokiRangeJiyuuShinryoZandaka

        '安分率計算(小数点第2位まで)
        If tokiRangeShinryoZandaka = 0 Then
            ' anbunritsu is a class field, not a local, so the value set here can still be read
            ' after the method returns.
            anbunritsu = 0
        Else
            ' The share is a percentage, (self-paid + other) × 100 / total, cut to two
            ' decimals. For example, 1,234,567 × 100 / 5,234,567 = 23.5848… gives 23.58. A
            ' zero total skips the division and reports 0.
            anbunritsu = Math.RoundDown(((tokiRangeZandakaSonotaShueki + tokiRangeZandakaJiyuuNyuin + _
                tokiRangeZandakaJiyuuGairai) * 100) / tokiRangeShinryoZandaka, 2)
        End If

        ' The header gets the same truncated share that is kept in the anbunritsu field.
        keieiNaiyoShirabeHeaderDataRow.SuiAnbunritsu = anbunritsu

        '調整率
        choseiritsu = Me.basicInfoData.M_ZaiBasicInfo(0).JiyuShinryoChoseiRitsu
        ' choseiritsu is read from the first M_ZaiBasicInfo row and stored on the header
        ' unchanged, with no rounding.
        keieiNaiyoShirabeHeaderDataRow.SuiChoseiritsu = choseiritsu

        ' The row passed in is changed in place and returned as the same object, so the caller's
        ' reference and the return value point to one row.
        Return keieiNaiyoShirabeHeaderDataRow
    End Function

#End Region
End Class
