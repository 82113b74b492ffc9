' Builds three summary rows of monthly borrowing, deposit and interest averages from per-month
' account balance data. The method walks back twelve months from the current month number held in
' the class field tsukisu, looking up each month's period row and recording it in the class-level
' shori arrays (slot 1 is newest, slot 12 oldest). A second pass reads, for every usable slot,
' borrowing, deposit and paid and received interest amounts from the period data picked by that
' slot's KiKbn. These amounts are then averaged over the latest 3, 6 and 12 slots, turned into net
' figures and a rate, scaled to thousands and appended to the caller's data set. The field
' tsukisu, the account range fields and gokeiZanData must be set before the call, and the shori
' arrays are written before they are read.
Option Strict On

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Kb.Data
Imports Jalnorex.Ixvorio.Zai.Kb.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic

''' <summary>
''' 実質金利計算処理（元本平均額計算処理２）処理 のサマリの業務処理クラス
''' </summary>
Partial Public Class ZaiKbShikinguriJikokinyu2OutputCreateLogic
    Inherits BusinessLogicBase

#Region "メンバー変数領域"
    ' 月数情報
    ' 計算対象となる月数情報
    ' 計算月数

    '科目残高データ
    '合計科目残高データ


#Region "金額項目:勘定科目データ"


#End Region

#Region "金額項目:合計勘定科目データ"



#End Region

#End Region


#Region "対象処理期間を設定"

#End Region



#Region "実質金利計算処理（元本平均額計算処理２）"
    ''' <summary>
    ''' 明細データ作成
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="tsukisuData">月数データ</param>
    ''' <param name="kamokuZanData">科目残高データ</param>
    ''' <param name="kinyukikanJisshitsukinri2MeisaiDs">金融機関実質金利（２）明細データ</param>
    ''' <remarks>
    ''' 科目残高データから、明細データを作成する.
    ''' </remarks>
    Private Function MakeMeisaiKinriData(ByVal userContext As UserContextData, _
                                                  ByVal tsukisuData As CZaiTsukisuData(),
                                                      ByVal kamokuZanData As CZaiKamokuZandakaData(), _
                                                        ByVal kinyukikanJisshitsukinri2MeisaiDs As CZaiKinyukikanJisshitsukinri2MeisaiData) As CZaiKinyukikanJisshitsukinri2MeisaiData

        ' Used only in the second loop, to split each slot's period end date into era, year and
        ' month for the output rows.
        Dim dtUtil As New DateUtil
        Dim wareki As JapaneseEra

        ' Month-number cursor: starts at the current month number and moves back one step per slot
        ' in the first loop, wrapping into the previous period's numbering.
        Dim sysDate As Integer

        ' Taken from the class field tsukisu, so that field must hold the current month number
        ' before this method runs, and a KiKbn 1 row with that Tsukisu must exist or the lookup
        ' below fails.
        sysDate = tsukisu
        Dim i As Integer


        ' Count of usable months from slot 1 backwards. It starts at 1 for the current month
        ' (whatever that row's YukoKbn) and grows only while tInt stays True, so slots 2..cnt are
        ' exactly the usable ones and cnt ranges from 1 to 12. It becomes the divisor when a
        ' window holds fewer usable months than its length.
        Dim cnt As Integer
        cnt = 1
        Dim sb As New System.Text.StringBuilder

        '*RENNUMを１からセットして処理をする
        'レコードは１ｽﾀｰﾄ

        'お話
        'レコード番号１　対象当月　使用（その他　無視）
        'レコード番号２　期首月　無視
        'レコード番号３　当月の前月　無視　（※分子のデータは対象当月（F）から取る）
        '３つのレコードはかならず作成する


        sb = New System.Text.StringBuilder
        ' The filter picks the current-period (KiKbn 1) row whose Tsukisu equals the starting
        ' month number, e.g. "KiKbn = 1 AND Tsukisu = 3".
        sb.Append("KiKbn = 1")
        sb.Append(" AND Tsukisu = ")
        sb.Append(sysDate)
        ' DataTable.Select returns an empty array when nothing matches, so indexing (0) below
        ' throws in that case; only the first element of tsukisuData is searched here.
        shoriTsukisuDataRow = CType(tsukisuData(0).C_ZaiTsukisu.Select(sb.ToString), CZaiTsukisuData.C_ZaiTsukisuRow())
        ' Slot 1 of the shared shori arrays is the current month. The arrays are filled from index
        ' 1 to 12, newest to oldest, and index 0 is never written here.
        shoriKiKbn(1) = shoriTsukisuDataRow(0).KiKbn
        ' shoriTsukisu(i) is later passed to each aggregation helper to pick this slot's month
        ' within the period data.
        shoriTsukisu(1) = shoriTsukisuDataRow(0).Tsukisu
        shoriTsuki(1) = shoriTsukisuDataRow(0).Tsuki
        ' KikanTo of each slot later supplies the from date of the window that ends at that slot,
        ' and KikanTo of slot 1 supplies every to date.
        shoriKikanTo(1) = shoriTsukisuDataRow(0).KikanTo
        shoriKikanFrom(1) = shoriTsukisuDataRow(0).KikanFrom
        ' Unlike later slots, slot 1 keeps the row's own YukoKbn. If it is False, the current
        ' month's amounts are zeroed below while cnt still counts it.
        shoriYukoKbn(1) = shoriTsukisuDataRow(0).YukoKbn


        ' Period selector for the walk: 1 while still in the current period's months, 2 after
        ' stepping back past month 1 or after the fallback below.
        Dim wkKiKbn As Integer
        wkKiKbn = 1
        ' tInt stays True until the first current-period month whose YukoKbn is False. Once False
        ' it is never reset, so every later slot is treated as unusable and cnt stops growing.
        Dim tInt As Boolean


        tInt = True
        ' Fills slots 2 to 12 with the eleven preceding months. Trace for tsukisu = 3: slot 2 =
        ' month 2, slot 3 = month 1, slot 4 = KiKbn 2 month 13, slot 5 = 11, then 10, 9 and so on
        ' down to slot 12 = month 4.
        For i = 2 To 12


            'レコード作成する　１２
            '１２処理をした場合、末転記を１デクリメントする
            'その際に０になった場合は期末を作成し１２欄に買えて処理する

            sysDate = sysDate - 1
            ' Stepping below month 1 leaves the current period, and the walk continues in KiKbn 2
            ' from month number 13. Starting from 13, ten more steps reach at most 2, so the
            ' cursor cannot hit 0 a second time within the loop.
            If sysDate = 0 Then
                '--------------------------------------------
                '期首月（旧第３月：３ケ月前）
                '--------------------------------------------
                wkKiKbn = 2
                sysDate = 13
            ElseIf sysDate = 12 Then
                ' The step after 13 lands on 12, which is replaced by 11, so month number 12 is
                ' never requested after the wrap: 13 then 11 then 10. The same jump happens in
                ' KiKbn 1 if the starting month number is 13.
                sysDate = 11

            End If
            '------------------------------------------------------------
            '経過期間毎の月テーブルデータから期間ＦＲＯＭ、期間ＴＯ、
            '月及び対象月をセットする。
            '------------------------------------------------------------

            shoriTsukisuDataRow = GetTsukisuRow(sysDate, wkKiKbn, tsukisuData)
            ' The YukoKbn check runs only for current-period rows. KiKbn 2 rows, whether reached
            ' by wrapping or by the fallback, are taken without checking it.
            If wkKiKbn = 1 Then
                If shoriTsukisuDataRow(0).YukoKbn = False Then
                    '期首データが無い場合は期末データを参照
                    wkKiKbn = 2
                    ' When a current-period month is unusable, the walk jumps straight to KiKbn 2
                    ' month 13 and clears tInt. This slot and all remaining slots then carry
                    ' period dates but zero amounts; the fallback row is fetched only to fill
                    ' those dates.
                    sysDate = 13
                    tInt = False
                    shoriTsukisuDataRow = GetTsukisuRow(sysDate, wkKiKbn, tsukisuData)

                End If

            End If

            ' Counting after the check means the slot that triggered the fallback is not counted.
            ' For example, a fallback at slot 8 leaves cnt = 7.
            If tInt Then
                cnt = cnt + 1
            End If


            ' The KiKbn stored here decides, in the second loop, which period's balance data is
            ' read for the slot.
            shoriKiKbn(i) = shoriTsukisuDataRow(0).KiKbn
            shoriTsukisu(i) = shoriTsukisuDataRow(0).Tsukisu
            shoriTsuki(i) = shoriTsukisuDataRow(0).Tsuki
            shoriKikanTo(i) = shoriTsukisuDataRow(0).KikanTo
            shoriKikanFrom(i) = shoriTsukisuDataRow(0).KikanFrom
            ' Stores tInt rather than the fetched row's YukoKbn, so a slot is usable only if no
            ' earlier slot failed the check.
            shoriYukoKbn(i) = tInt

        Next

        ' Per-slot working arrays sized 0..12, with index 0 unused. The from arrays hold each
        ' slot's own period end, the to arrays the current month's, and the four Decimal arrays
        ' the monthly amounts.
        Dim tsukisuArray() As String
        ReDim tsukisuArray(12)
        Dim yyArray() As Integer
        ReDim yyArray(12)
        Dim mmArray() As Integer
        ReDim mmArray(12)
        Dim toTsukisuArray() As String
        ReDim toTsukisuArray(12)
        Dim toYYArray() As Integer
        ReDim toYYArray(12)
        Dim toMMArray() As Integer
        ReDim toMMArray(12)
        Dim kariiregakuJitsusuArray() As Decimal
        ReDim kariiregakuJitsusuArray(12)
        Dim yokinJitsusuArray() As Decimal
        ReDim yokinJitsusuArray(12)
        Dim uketoriRisokuZandakaArray() As Decimal
        ReDim uketoriRisokuZandakaArray(12)
        Dim shiharaiRisokuZandakaArray() As Decimal
        ReDim shiharaiRisokuZandakaArray(12)


        ' Second pass over all twelve slots. It converts the dates and, for usable slots only,
        ' gathers the four monthly amounts from the balance data of that slot's period.
        For i = 1 To 12


            'システム日付　こっちが前月末
            wareki = dtUtil.ToJapaneseEra(shoriKikanTo(i))
            ' tsukisuArray holds the era string returned by ToJapaneseEra, not a month count; it
            ' becomes FromNengetsuEra of the window that ends at this slot.
            tsukisuArray(i) = wareki.Era
            yyArray(i) = wareki.Year
            mmArray(i) = wareki.Month


            'システム日付　こっちが前月末
            wareki = dtUtil.ToJapaneseEra(shoriKikanTo(1))
            toTsukisuArray(i) = wareki.Era
            toYYArray(i) = wareki.Year
            toMMArray(i) = wareki.Month

            ' Unusable slots skip every lookup and get zeros, which keeps them out of the window
            ' sums below.
            If shoriYukoKbn(i) Then

                Dim rangeTankiKariirekinZandaka As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()
                Dim waribikiTegataZandaka As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()
                Dim rangeChokikariirekinZandaka As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()
                Dim rangeShiharaiRisokuZandaka As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()
                Dim rangeUketoriRisokuZandaka As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()


                Dim gokeiKoteiseiYokinZandaka As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow()


                ' KiKbn 1 slots read index 1 of kamokuZanData and gokeiZanData. Any other KiKbn
                ' reads index 2 of both, so both arrays need a third element whenever a usable
                ' slot lies in the previous period. Index 0 of kamokuZanData is not used here.
                If shoriKiKbn(i) = 1 Then
                    rangeTankiKariirekinZandaka = Me.GetKamokuZanDataRow( _
                                                                                     rangeTankiKariirekin, _
                                                                                        kamokuZanData(1))

                    waribikiTegataZandaka = Me.GetKamokuZanDataRow( _
                                                                                    waribikiTegata, _
                                                                                        kamokuZanData(1))
                    rangeChokikariirekinZandaka = Me.GetKamokuZanDataRow( _
                                                                                    rangeChokikariirekin, _
                                                                                        kamokuZanData(1))
                    rangeShiharaiRisokuZandaka = Me.GetKamokuZanDataRow( _
                                                                                    rangeShiharaiRisoku, _
                                                                                        kamokuZanData(1))
                    rangeUketoriRisokuZandaka = Me.GetKamokuZanDataRow( _
                                                                                    rangeUketoriRisoku, _
                                                                                        kamokuZanData(1))
                    ' The deposit figure comes from the total-account data gokeiZanData, not from
                    ' kamokuZanData like the other four groups.
                    gokeiKoteiseiYokinZandaka = Me.GetGokeiKamokuZanData(gokeiKoteiseiYokin, gokeiZanData(1))


                Else
                    ' Same six lookups as the branch above, taken from the previous period's data
                    ' at index 2.
                    rangeTankiKariirekinZandaka = Me.GetKamokuZanDataRow( _
                                                                                     rangeTankiKariirekin, _
                                                                                        kamokuZanData(2))

                    waribikiTegataZandaka = Me.GetKamokuZanDataRow( _
                                                                                    waribikiTegata, _
                                                                                        kamokuZanData(2))
                    rangeChokikariirekinZandaka = Me.GetKamokuZanDataRow( _
                                                                                    rangeChokikariirekin, _
                                                                                        kamokuZanData(2))
                    rangeShiharaiRisokuZandaka = Me.GetKamokuZanDataRow( _
                                                                                    rangeShiharaiRisoku, _
                                                                                        kamokuZanData(2))
                    rangeUketoriRisokuZandaka = Me.GetKamokuZanDataRow( _
                                                                                    rangeUketoriRisoku, _
                                                                                        kamokuZanData(2))
                    gokeiKoteiseiYokinZandaka = Me.GetGokeiKamokuZanData(gokeiKoteiseiYokin, gokeiZanData(2))

                End If


                '金融機関実質金利（２）明細データの項目取得
                ' kariiregakuJitsusu
                Dim tmpKariiregakuJitsusu1 As Decimal = Me.KinriKanjoKamokuZandakaShukei(rangeTankiKariirekinZandaka, shoriTsukisu(i))
                ' Monthly borrowing is the sum of three groups, each aggregated for this slot's
                ' month number: the first range, waribikiTegata and the second range. The two
                ' interest groups use the other helper, KinriKanjoKamokuHasseiShukei, and deposits
                ' use KinriGokeiKamokuZandakaShukei.
                Dim tmpKariiregakuJitsusu2 As Decimal = Me.KinriKanjoKamokuZandakaShukei(waribikiTegataZandaka, shoriTsukisu(i))
                Dim tmpKariiregakuJitsusu3 As Decimal = Me.KinriKanjoKamokuZandakaShukei(rangeChokikariirekinZandaka, shoriTsukisu(i))


                ' kariiregakuJitsusu
                kariiregakuJitsusuArray(i) = (tmpKariiregakuJitsusu1 + tmpKariiregakuJitsusu2 + tmpKariiregakuJitsusu3)

                ' shiharaiRisokuZandaka
                shiharaiRisokuZandakaArray(i) = Me.KinriKanjoKamokuHasseiShukei(rangeShiharaiRisokuZandaka, shoriTsukisu(i))

                ' yokinJitsusu
                yokinJitsusuArray(i) = Me.KinriGokeiKamokuZandakaShukei(gokeiKoteiseiYokinZandaka, shoriTsukisu(i))

                ' uketoriRisokuZandaka
                uketoriRisokuZandakaArray(i) = Me.KinriKanjoKamokuHasseiShukei(rangeUketoriRisokuZandaka, shoriTsukisu(i))




            Else
                ' Zeros rather than skipped entries, because each window sums fixed slot ranges
                ' and relies on these zeros while dividing only by the usable count.
                kariiregakuJitsusuArray(i) = 0
                yokinJitsusuArray(i) = 0
                uketoriRisokuZandakaArray(i) = 0
                shiharaiRisokuZandakaArray(i) = 0

            End If
        Next

        '***********************************************'
        '                                               '
        '    第３四半期から算出する処理                 '
        '                                               '
        '***********************************************'      
        Dim kinyukikanJisshitsukinri2MeisaiRow As CZaiKinyukikanJisshitsukinri2MeisaiData.C_ZaiKinyukikanJisshitsukinri2MeisaiRow

        ' Three rows are appended in the order NGyoKbn 3, 2, 1, covering the latest 3, 6 and 12
        ' slots. Each starts as a new row of the table in the caller's data set, so its fields
        ' begin at that table's initial values.
        kinyukikanJisshitsukinri2MeisaiRow = kinyukikanJisshitsukinri2MeisaiDs.C_ZaiKinyukikanJisshitsukinri2Meisai.NewC_ZaiKinyukikanJisshitsukinri2MeisaiRow
        kinyukikanJisshitsukinri2MeisaiRow.NGyoKbn = 3
        ' The from date is the window's oldest slot, slot 3; for tsukisu = 3 that is month 1 of
        ' the current period.
        kinyukikanJisshitsukinri2MeisaiRow.FromNengetsuEra = tsukisuArray(3)
        kinyukikanJisshitsukinri2MeisaiRow.NFromNengetsuYY = yyArray(3)
        kinyukikanJisshitsukinri2MeisaiRow.NFromNengetsuMM = mmArray(3)
        kinyukikanJisshitsukinri2MeisaiRow.ToNengetsuEra = toTsukisuArray(3)
        kinyukikanJisshitsukinri2MeisaiRow.NToNengetsuYY = toYYArray(3)
        kinyukikanJisshitsukinri2MeisaiRow.NToNengetsuMM = toMMArray(3)
        ' Divides by 3 when more than three months are usable, else by cnt. Because only slots
        ' 2..cnt can be usable, this averages just the usable months: with cnt = 2, slots 1 and 2
        ' are summed, slot 3 is zero and the sum is halved. With cnt = 3 both branches divide by
        ' 3.
        If 3 < cnt Then

            ' Example: monthly borrowings of 9,000,000, 12,000,000 and 15,000,000 average to
            ' 12,000,000.
            kinyukikanJisshitsukinri2MeisaiRow.NKariirekin = (kariiregakuJitsusuArray(1) + kariiregakuJitsusuArray(2) + kariiregakuJitsusuArray(3)) / 3
            kinyukikanJisshitsukinri2MeisaiRow.NHeikinShiharaiRisoku = (shiharaiRisokuZandakaArray(1) _
                                                                                                 + shiharaiRisokuZandakaArray(2) _
                                                                                                 + shiharaiRisokuZandakaArray(3)) / 3
            kinyukikanJisshitsukinri2MeisaiRow.NYokin = (yokinJitsusuArray(1) _
                                                                            + yokinJitsusuArray(2) _
                                                                            + yokinJitsusuArray(3)) / 3
            kinyukikanJisshitsukinri2MeisaiRow.NHeikinUketoriRisoku = (uketoriRisokuZandakaArray(1) _
                                                                                                 + uketoriRisokuZandakaArray(2) _
                                                                                                 + uketoriRisokuZandakaArray(3)) / 3


            ' Net borrowing is average borrowing minus average deposits, and net interest is
            ' average paid minus average received. Both are computed from the unrounded averages.
            kinyukikanJisshitsukinri2MeisaiRow.NJitsuKariiregaku = NullReplace.NDec(kinyukikanJisshitsukinri2MeisaiRow.NKariirekin) - NullReplace.NDec(kinyukikanJisshitsukinri2MeisaiRow.NYokin)
            kinyukikanJisshitsukinri2MeisaiRow.NJitsuShiharaiRisoku = NullReplace.NDec(kinyukikanJisshitsukinri2MeisaiRow.NHeikinShiharaiRisoku) - NullReplace.NDec(kinyukikanJisshitsukinri2MeisaiRow.NHeikinUketoriRisoku)

            ' The rate is set only when net borrowing is non-zero. Otherwise the field keeps the
            ' new row's initial value, which the rounding step later reads through
            ' NullReplace.NDec.
            If NullReplace.NDec(kinyukikanJisshitsukinri2MeisaiRow.NJitsuKariiregaku) <> 0 Then
                ' Rate = net interest / net borrowing × 1200, computed before the amounts are
                ' scaled to thousands. Example: net interest 50,000 over net borrowing 10,000,000
                ' gives 0.005 × 1200 = 6.
                kinyukikanJisshitsukinri2MeisaiRow.NShiharaiRisokuRitsu = (NullReplace.NDec(kinyukikanJisshitsukinri2MeisaiRow.NJitsuShiharaiRisoku) / NullReplace.NDec(kinyukikanJisshitsukinri2MeisaiRow.NJitsuKariiregaku)) * 1200
            End If

        Else

            ' Three or fewer usable months: dividing by cnt averages only the usable ones, since
            ' unusable slots hold zeros. cnt is at least 1, so this never divides by zero.
            kinyukikanJisshitsukinri2MeisaiRow.NKariirekin = (kariiregakuJitsusuArray(1) + kariiregakuJitsusuArray(2) + kariiregakuJitsusuArray(3)) / cnt
            kinyukikanJisshitsukinri2MeisaiRow.NHeikinShiharaiRisoku = (shiharaiRisokuZandakaArray(1) _
                                                                                                 + shiharaiRisokuZandakaArray(2) _
                                                                                                 + shiharaiRisokuZandakaArray(3)) / cnt
            kinyukikanJisshitsukinri2MeisaiRow.NYokin = (yokinJitsusuArray(1) _
                                                                            + yokinJitsusuArray(2) _
                                                                            + yokinJitsusuArray(3)) / cnt
            kinyukikanJisshitsukinri2MeisaiRow.NHeikinUketoriRisoku = (uketoriRisokuZandakaArray(1) _
                                                                                                 + uketoriRisokuZandakaArray(2) _
                                                                                                 + uketoriRisokuZandakaArray(3)) / cnt

            kinyukikanJisshitsukinri2MeisaiRow.NJitsuKariiregaku = NullReplace.NDec(kinyukikanJisshitsukinri2MeisaiRow.NKariirekin) - NullReplace.NDec(kinyukikanJisshitsukinri2MeisaiRow.NYokin)
            kinyukikanJisshitsukinri2MeisaiRow.NJitsuShiharaiRisoku = NullReplace.NDec(kinyukikanJisshitsukinri2MeisaiRow.NHeikinShiharaiRisoku) - NullReplace.NDec(kinyukikanJisshitsukinri2MeisaiRow.NHeikinUketoriRisoku)
            If NullReplace.NDec(kinyukikanJisshitsukinri2MeisaiRow.NJitsuKariiregaku) <> 0 Then
                kinyukikanJisshitsukinri2MeisaiRow.NShiharaiRisokuRitsu = (NullReplace.NDec(kinyukikanJisshitsukinri2MeisaiRow.NJitsuShiharaiRisoku) / NullReplace.NDec(kinyukikanJisshitsukinri2MeisaiRow.NJitsuKariiregaku)) * 1200
            End If
        End If

        ' Amounts are divided by 1000 and passed to Math.RoundDown with 0 digits, each on its own.
        ' The stored net borrowing can therefore differ by one from stored borrowing minus stored
        ' deposits: 1,234,100 and 234,900 give 1234 and 234, but their difference 999,200 gives
        ' 999.
        kinyukikanJisshitsukinri2MeisaiRow.NKariirekin = Math.RoundDown(NullReplace.NDec(kinyukikanJisshitsukinri2MeisaiRow.NKariirekin) / 1000, 0)

        kinyukikanJisshitsukinri2MeisaiRow.NHeikinShiharaiRisoku = Math.RoundDown(NullReplace.NDec(kinyukikanJisshitsukinri2MeisaiRow.NHeikinShiharaiRisoku) / 1000, 0)
        kinyukikanJisshitsukinri2MeisaiRow.NYokin = Math.RoundDown(NullReplace.NDec(kinyukikanJisshitsukinri2MeisaiRow.NYokin) / 1000, 0)
        kinyukikanJisshitsukinri2MeisaiRow.NJitsuKariiregaku = Math.RoundDown(NullReplace.NDec(kinyukikanJisshitsukinri2MeisaiRow.NJitsuKariiregaku) / 1000, 0)

        kinyukikanJisshitsukinri2MeisaiRow.NHeikinUketoriRisoku = Math.RoundDown(NullReplace.NDec(kinyukikanJisshitsukinri2MeisaiRow.NHeikinUketoriRisoku) / 1000, 0)
        kinyukikanJisshitsukinri2MeisaiRow.NJitsuShiharaiRisoku = Math.RoundDown(NullReplace.NDec(kinyukikanJisshitsukinri2MeisaiRow.NJitsuShiharaiRisoku) / 1000, 0)
        ' The rate is not divided by 1000; it is only cut to two decimal places.
        kinyukikanJisshitsukinri2MeisaiRow.NShiharaiRisokuRitsu = Math.RoundDown(NullReplace.NDec(kinyukikanJisshitsukinri2MeisaiRow.NShiharaiRisokuRitsu), 2)
        ' The finished row goes into the table of the data set passed in, which is also the return
        ' value.
        kinyukikanJisshitsukinri2MeisaiDs.C_ZaiKinyukikanJisshitsukinri2Meisai.AddC_ZaiKinyukikanJisshitsukinri2MeisaiRow(kinyukikanJisshitsukinri2MeisaiRow)


        '***********************************************'
        '                                               '
        '    第２-四半期データでセットする              '
        '                                               '
        '***********************************************'

        kinyukikanJisshitsukinri2MeisaiRow = kinyukikanJisshitsukinri2MeisaiDs.C_ZaiKinyukikanJisshitsukinri2Meisai.NewC_ZaiKinyukikanJisshitsukinri2MeisaiRow
        ' Six-slot window: the same steps as the three-slot row, over slots 1 to 6.
        kinyukikanJisshitsukinri2MeisaiRow.NGyoKbn = 2
        ' Dated from slot 6; for tsukisu = 3 that is KiKbn 2 month 10, so this window reaches into
        ' the previous period.
        kinyukikanJisshitsukinri2MeisaiRow.FromNengetsuEra = tsukisuArray(6)
        kinyukikanJisshitsukinri2MeisaiRow.NFromNengetsuYY = yyArray(6)
        kinyukikanJisshitsukinri2MeisaiRow.NFromNengetsuMM = mmArray(6)
        kinyukikanJisshitsukinri2MeisaiRow.ToNengetsuEra = toTsukisuArray(6)
        kinyukikanJisshitsukinri2MeisaiRow.NToNengetsuYY = toYYArray(6)
        kinyukikanJisshitsukinri2MeisaiRow.NToNengetsuMM = toMMArray(6)
        ' Divides by 6 when more than six months are usable, else by cnt. Example: with cnt = 4,
        ' slots 1 to 4 are summed (slots 5 and 6 are zero) and the sum is divided by 4, not 6.
        If 6 < cnt Then

            kinyukikanJisshitsukinri2MeisaiRow.NKariirekin = (kariiregakuJitsusuArray(1) _
                                                                            + kariiregakuJitsusuArray(2) _
                                                                            + kariiregakuJitsusuArray(3) _
                                                                            + kariiregakuJitsusuArray(4) _
                                                                            + kariiregakuJitsusuArray(5) _
                                                                            + kariiregakuJitsusuArray(6)) / 6

            kinyukikanJisshitsukinri2MeisaiRow.NHeikinShiharaiRisoku = (shiharaiRisokuZandakaArray(1) _
                                                                                                 + shiharaiRisokuZandakaArray(2) _
                                                                                                 + shiharaiRisokuZandakaArray(3) _
                                                                                                 + shiharaiRisokuZandakaArray(4) _
                                                                                                 + shiharaiRisokuZandakaArray(5) _
                                                                                                 + shiharaiRisokuZandakaArray(6)) / 6

            kinyukikanJisshitsukinri2MeisaiRow.NYokin = (yokinJitsusuArray(1) _
                                                                            + yokinJitsusuArray(2) _
                                                                            + yokinJitsusuArray(3) _
                                                                            + yokinJitsusuArray(4) _
                                                                            + yokinJitsusuArray(5) _
                                                                            + yokinJitsusuArray(6)) / 6
            kinyukikanJisshitsukinri2MeisaiRow.NHeikinUketoriRisoku = (uketoriRisokuZandakaArray(1) _
                                                                                                 + uketoriRisokuZandakaArray(2) _
                                                                                                 + uketoriRisokuZandakaArray(3) _
                                                                                                 + uketoriRisokuZandakaArray(4) _
                                                                                                 + uketoriRisokuZandakaArray(5) _
                                                                                                 + uketoriRisokuZandakaArray(6)) / 6

            ' Net figures and the rate follow the same rule as the three-slot row, now over the
            ' six-slot averages, and the rate is again skipped when net borrowing is zero.
            kinyukikanJisshitsukinri2MeisaiRow.NJitsuKariiregaku = NullReplace.NDec(kinyukikanJisshitsukinri2MeisaiRow.NKariirekin) - NullReplace.NDec(kinyukikanJisshitsukinri2MeisaiRow.NYokin)
            kinyukikanJisshitsukinri2MeisaiRow.NJitsuShiharaiRisoku = NullReplace.NDec(kinyukikanJisshitsukinri2MeisaiRow.NHeikinShiharaiRisoku) - NullReplace.NDec(kinyukikanJisshitsukinri2MeisaiRow.NHeikinUketoriRisoku)
            If NullReplace.NDec(kinyukikanJisshitsukinri2MeisaiRow.NJitsuKariiregaku) <> 0 Then
                kinyukikanJisshitsukinri2MeisaiRow.NShiharaiRisokuRitsu = (NullReplace.NDec(kinyukikanJisshitsukinri2MeisaiRow.NJitsuShiharaiRisoku) / NullReplace.NDec(kinyukikanJisshitsukinri2MeisaiRow.NJitsuKariiregaku)) * 1200
            End If

        Else
            ' Here cnt is at most 6; with cnt = 6 the result equals the other branch.
            kinyukikanJisshitsukinri2MeisaiRow.NKariirekin = (kariiregakuJitsusuArray(1) _
                                                                            + kariiregakuJitsusuArray(2) _
                                                                            + kariiregakuJitsusuArray(3) _
                                                                            + kariiregakuJitsusuArray(4) _
                                                                            + kariiregakuJitsusuArray(5) _
                                                                            + kariiregakuJitsusuArray(6)) / cnt

            kinyukikanJisshitsukinri2MeisaiRow.NHeikinShiharaiRisoku = (shiharaiRisokuZandakaArray(1) _
                                                                                                 + shiharaiRisokuZandakaArray(2) _
                                                                                                 + shiharaiRisokuZandakaArray(3) _
                                                                                                 + shiharaiRisokuZandakaArray(4) _
                                                                                                 + shiharaiRisokuZandakaArray(5) _
                                                                                                 + shiharaiRisokuZandakaArray(6)) / cnt

            kinyukikanJisshitsukinri2MeisaiRow.NYokin = (yokinJitsusuArray(1) _
                                                                            + yokinJitsusuArray(2) _
                                                                            + yokinJitsusuArray(3) _
                                                                            + yokinJitsusuArray(4) _
                                                                            + yokinJitsusuArray(5) _
                                                                            + yokinJitsusuArray(6)) / cnt
            kinyukikanJisshitsukinri2MeisaiRow.NHeikinUketoriRisoku = (uketoriRisokuZandakaArray(1) _
                                                                                                 + uketoriRisokuZandakaArray(2) _
                                                                                                 + uketoriRisokuZandakaArray(3) _
                                                                                                 + uketoriRisokuZandakaArray(4) _
                                                                                                 + uketoriRisokuZandakaArray(5) _
                                                                                                 + uketoriRisokuZandakaArray(6)) / cnt

            kinyukikanJisshitsukinri2MeisaiRow.NJitsuKariiregaku = NullReplace.NDec(kinyukikanJisshitsukinri2MeisaiRow.NKariirekin) - NullReplace.NDec(kinyukikanJisshitsukinri2MeisaiRow.NYokin)
            kinyukikanJisshitsukinri2MeisaiRow.NJitsuShiharaiRisoku = NullReplace.NDec(kinyukikanJisshitsukinri2MeisaiRow.NHeikinShiharaiRisoku) - NullReplace.NDec(kinyukikanJisshitsukinri2MeisaiRow.NHeikinUketoriRisoku)
            If NullReplace.NDec(kinyukikanJisshitsukinri2MeisaiRow.NJitsuKariiregaku) <> 0 Then
                kinyukikanJisshitsukinri2MeisaiRow.NShiharaiRisokuRitsu = (NullReplace.NDec(kinyukikanJisshitsukinri2MeisaiRow.NJitsuShiharaiRisoku) / NullReplace.NDec(kinyukikanJisshitsukinri2MeisaiRow.NJitsuKariiregaku)) * 1200
            End If
        End If

        ' Same scaling to thousands and two-decimal rate as the first row. It runs after the rate
        ' is computed, so the rate always uses full-precision amounts.
        kinyukikanJisshitsukinri2MeisaiRow.NKariirekin = Math.RoundDown(NullReplace.NDec(kinyukikanJisshitsukinri2MeisaiRow.NKariirekin) / 1000, 0)
        kinyukikanJisshitsukinri2MeisaiRow.NHeikinShiharaiRisoku = Math.RoundDown(NullReplace.NDec(kinyukikanJisshitsukinri2MeisaiRow.NHeikinShiharaiRisoku) / 1000, 0)
        kinyukikanJisshitsukinri2MeisaiRow.NYokin = Math.RoundDown(NullReplace.NDec(kinyukikanJisshitsukinri2MeisaiRow.NYokin) / 1000, 0)
        kinyukikanJisshitsukinri2MeisaiRow.NJitsuKariiregaku = Math.RoundDown(NullReplace.NDec(kinyukikanJisshitsukinri2MeisaiRow.NJitsuKariiregaku) / 1000, 0)
        kinyukikanJisshitsukinri2MeisaiRow.NHeikinUketoriRisoku = Math.RoundDown(NullReplace.NDec(kinyukikanJisshitsukinri2MeisaiRow.NHeikinUketoriRisoku) / 1000, 0)
        kinyukikanJisshitsukinri2MeisaiRow.NJitsuShiharaiRisoku = Math.RoundDown(NullReplace.NDec(kinyukikanJisshitsukinri2MeisaiRow.NJitsuShiharaiRisoku) / 1000, 0)
        kinyukikanJisshitsukinri2MeisaiRow.NShiharaiRisokuRitsu = Math.RoundDown(NullReplace.NDec(kinyukikanJisshitsukinri2MeisaiRow.NShiharaiRisokuRitsu), 2)

        ' Second row appended, directly after the NGyoKbn 3 row.
        kinyukikanJisshitsukinri2MeisaiDs.C_ZaiKinyukikanJisshitsukinri2Meisai.AddC_ZaiKinyukikanJisshitsukinri2MeisaiRow(kinyukikanJisshitsukinri2MeisaiRow)

        '***********************************************'
        '                                               '
        '    第4-四半期(当月)データでセットする         '
        '                                               '
        '***********************************************' 

        kinyukikanJisshitsukinri2MeisaiRow = kinyukikanJisshitsukinri2MeisaiDs.C_ZaiKinyukikanJisshitsukinri2Meisai.NewC_ZaiKinyukikanJisshitsukinri2MeisaiRow
        ' Full twelve-slot window, dated from the oldest slot 12 (month 4 of KiKbn 2 when tsukisu
        ' = 3).
        kinyukikanJisshitsukinri2MeisaiRow.NGyoKbn = 1
        kinyukikanJisshitsukinri2MeisaiRow.FromNengetsuEra = tsukisuArray(12)
        kinyukikanJisshitsukinri2MeisaiRow.NFromNengetsuYY = yyArray(12)
        kinyukikanJisshitsukinri2MeisaiRow.NFromNengetsuMM = mmArray(12)
        kinyukikanJisshitsukinri2MeisaiRow.ToNengetsuEra = toTsukisuArray(12)
        kinyukikanJisshitsukinri2MeisaiRow.NToNengetsuYY = toYYArray(12)
        kinyukikanJisshitsukinri2MeisaiRow.NToNengetsuMM = toMMArray(12)

        ' cnt never exceeds 12, so this test picks the full-year case and any shortfall divides by
        ' cnt. Example: a yearly borrowing total of 144,000,000 with cnt = 12 averages to
        ' 12,000,000.
        If 12 = cnt Then

            kinyukikanJisshitsukinri2MeisaiRow.NKariirekin = (kariiregakuJitsusuArray(1) _
                                                                            + kariiregakuJitsusuArray(2) _
                                                                            + kariiregakuJitsusuArray(3) _
                                                                            + kariiregakuJitsusuArray(4) _
                                                                            + kariiregakuJitsusuArray(5) _
                                                                            + kariiregakuJitsusuArray(6) _
                                                                            + kariiregakuJitsusuArray(7) _
                                                                            + kariiregakuJitsusuArray(8) _
                                                                            + kariiregakuJitsusuArray(9) _
                                                                            + kariiregakuJitsusuArray(10) _
                                                                            + kariiregakuJitsusuArray(11) _
                                                                            + kariiregakuJitsusuArray(12)) / 12

            kinyukikanJisshitsukinri2MeisaiRow.NHeikinShiharaiRisoku = (shiharaiRisokuZandakaArray(1) _
                                                                                                 + shiharaiRisokuZandakaArray(2) _
                                                                                                 + shiharaiRisokuZandakaArray(3) _
                                                                                                 + shiharaiRisokuZandakaArray(4) _
                                                                                                 + shiharaiRisokuZandakaArray(5) _
                                                                                                 + shiharaiRisokuZandakaArray(6) _
                                                                                                 + shiharaiRisokuZandakaArray(7) _
                                                                                                 + shiharaiRisokuZandakaArray(8) _
                                                                                                 + shiharaiRisokuZandakaArray(9) _
                                                                                                 + shiharaiRisokuZandakaArray(10) _
                                                                                                 + shiharaiRisokuZandakaArray(11) _
                                                                                                 + shiharaiRisokuZandakaArray(12)) / 12

            kinyukikanJisshitsukinri2MeisaiRow.NYokin = (yokinJitsusuArray(1) _
                                                                            + yokinJitsusuArray(2) _
                                                                            + yokinJitsusuArray(3) _
                                                                            + yokinJitsusuArray(4) _
                                                                            + yokinJitsusuArray(5) _
                                                                            + yokinJitsusuArray(6) _
                                                                            + yokinJitsusuArray(7) _
                                                                            + yokinJitsusuArray(8) _
                                                                            + yokinJitsusuArray(9) _
                                                                            + yokinJitsusuArray(10) _
                                                                            + yokinJitsusuArray(11) _
                                                                            + yokinJitsusuArray(12)) / 12
            kinyukikanJisshitsukinri2MeisaiRow.NHeikinUketoriRisoku = (uketoriRisokuZandakaArray(1) _
                                                                                                 + uketoriRisokuZandakaArray(2) _
                                                                                                 + uketoriRisokuZandakaArray(3) _
                                                                                                 + uketoriRisokuZandakaArray(4) _
                                                                                                 + uketoriRisokuZandakaArray(5) _
                                                                                                 + uketoriRisokuZandakaArray(6) _
                                                                                                 + uketoriRisokuZandakaArray(7) _
                                                                                                 + uketoriRisokuZandakaArray(8) _
                                                                                                 + uketoriRisokuZandakaArray(9) _
                                                                                                 + uketoriRisokuZandakaArray(10) _
                                                                                                 + uketoriRisokuZandakaArray(11) _
                                                                                                 + uketoriRisokuZandakaArray(12)) / 12

            ' Example: averages of 12,000,000 borrowed, 2,000,000 deposited, 60,000 paid and
            ' 10,000 received give net borrowing 10,000,000, net interest 50,000 and rate 6 before
            ' scaling.
            kinyukikanJisshitsukinri2MeisaiRow.NJitsuKariiregaku = NullReplace.NDec(kinyukikanJisshitsukinri2MeisaiRow.NKariirekin) - NullReplace.NDec(kinyukikanJisshitsukinri2MeisaiRow.NYokin)
            kinyukikanJisshitsukinri2MeisaiRow.NJitsuShiharaiRisoku = NullReplace.NDec(kinyukikanJisshitsukinri2MeisaiRow.NHeikinShiharaiRisoku) - NullReplace.NDec(kinyukikanJisshitsukinri2MeisaiRow.NHeikinUketoriRisoku)
            If NullReplace.NDec(kinyukikanJisshitsukinri2MeisaiRow.NJitsuKariiregaku) <> 0 Then
                kinyukikanJisshitsukinri2MeisaiRow.NShiharaiRisokuRitsu = (NullReplace.NDec(kinyukikanJisshitsukinri2MeisaiRow.NJitsuShiharaiRisoku) / NullReplace.NDec(kinyukikanJisshitsukinri2MeisaiRow.NJitsuKariiregaku)) * 1200
            End If

        Else

            ' Fewer than twelve usable months, e.g. cnt = 7 when slot 8 holds a current-period
            ' month with YukoKbn False: slots 8 to 12 are zero and the sum is divided by 7.
            kinyukikanJisshitsukinri2MeisaiRow.NKariirekin = (kariiregakuJitsusuArray(1) _
                                                                            + kariiregakuJitsusuArray(2) _
                                                                            + kariiregakuJitsusuArray(3) _
                                                                            + kariiregakuJitsusuArray(4) _
                                                                            + kariiregakuJitsusuArray(5) _
                                                                            + kariiregakuJitsusuArray(6) _
                                                                            + kariiregakuJitsusuArray(7) _
                                                                            + kariiregakuJitsusuArray(8) _
                                                                            + kariiregakuJitsusuArray(9) _
                                                                            + kariiregakuJitsusuArray(10) _
                                                                            + kariiregakuJitsusuArray(11) _
                                                                            + kariiregakuJitsusuArray(12)) / cnt

            kinyukikanJisshitsukinri2MeisaiRow.NHeikinShiharaiRisoku = (shiharaiRisokuZandakaArray(1) _
                                                                                                 + shiharaiRisokuZandakaArray(2) _
                                                                                                 + shiharaiRisokuZandakaArray(3) _
                                                                                                 + shiharaiRisokuZandakaArray(4) _
                                                                                                 + shiharaiRisokuZandakaArray(5) _
                                                                                                 + shiharaiRisokuZandakaArray(6) _
                                                                                                 + shiharaiRisokuZandakaArray(7) _
                                                                                                 + shiharaiRisokuZandakaArray(8) _
                                                                                                 + shiharaiRisokuZandakaArray(9) _
                                                                                                 + shiharaiRisokuZandakaArray(10) _
                                                                                                 + shiharaiRisokuZandakaArray(11) _
                                                                                                 + shiharaiRisokuZandakaArray(12)) / cnt

            kinyukikanJisshitsukinri2MeisaiRow.NYokin = (yokinJitsusuArray(1) _
                                                                            + yokinJitsusuArray(2) _
                                                                            + yokinJitsusuArray(3) _
                                                                            + yokinJitsusuArray(4) _
                                                                            + yokinJitsusuArray(5) _
                                                                            + yokinJitsusuArray(6) _
                                                                            + yokinJitsusuArray(7) _
                                                                            + yokinJitsusuArray(8) _
                                                                            + yokinJitsusuArray(9) _
                                                                            + yokinJitsusuArray(10) _
                                                                            + yokinJitsusuArray(11) _
                                                                            + yokinJitsusuArray(12)) / cnt
            kinyukikanJisshitsukinri2MeisaiRow.NHeikinUketoriRisoku = (uketoriRisokuZandakaArray(1) _
                                                                                                 + uketoriRisokuZandakaArray(2) _
                                                                                                 + uketoriRisokuZandakaArray(3) _
                                                                                                 + uketoriRisokuZandakaArray(4) _
                                                                                                 + uketoriRisokuZandakaArray(5) _
                                                                                                 + uketoriRisokuZandakaArray(6) _
                                                                                                 + uketoriRisokuZandakaArray(7) _
                                                                                                 + uketoriRisokuZandakaArray(8) _
                                                                                                 + uketoriRisokuZandakaArray(9) _
                                                                                                 + uketoriRisokuZandakaArray(10) _
                                                                                                 + uketoriRisokuZandakaArray(11) _
                                                                                                 + uketoriRisokuZandakaArray(12)) / cnt

            kinyukikanJisshitsukinri2MeisaiRow.NJitsuKariiregaku = NullReplace.NDec(kinyukikanJisshitsukinri2MeisaiRow.NKariirekin) - NullReplace.NDec(kinyukikanJisshitsukinri2MeisaiRow.NYokin)
            kinyukikanJisshitsukinri2MeisaiRow.NJitsuShiharaiRisoku = NullReplace.NDec(kinyukikanJisshitsukinri2MeisaiRow.NHeikinShiharaiRisoku) - NullReplace.NDec(kinyukikanJisshitsukinri2MeisaiRow.NHeikinUketoriRisoku)
            If NullReplace.NDec(kinyukikanJisshitsukinri2MeisaiRow.NJitsuKariiregaku) <> 0 Then
                kinyukikanJisshitsukinri2MeisaiRow.NShiharaiRisokuRitsu = (NullReplace.NDec(kinyukikanJisshitsukinri2MeisaiRow.NJitsuShiharaiRisoku) / NullReplace.NDec(kinyukikanJisshitsukinri2MeisaiRow.NJitsuKariiregaku)) * 1200
            End If

        End If

        ' After scaling, the example's net borrowing 10,000,000 and net interest 50,000 become
        ' 10000 and 50, while the rate of 6 is kept as is.
        kinyukikanJisshitsukinri2MeisaiRow.NKariirekin = Math.RoundDown(NullReplace.NDec(kinyukikanJisshitsukinri2MeisaiRow.NKariirekin) / 1000, 0)
        kinyukikanJisshitsukinri2MeisaiRow.NHeikinShiharaiRisoku = Math.RoundDown(NullReplace.NDec(kinyukikanJisshitsukinri2MeisaiRow.NHeikinShiharaiRisoku) / 1000, 0)
        kinyukikanJisshitsukinri2MeisaiRow.NYokin = Math.RoundDown(NullReplace.NDec(kinyukikanJisshitsukinri2MeisaiRow.NYokin) / 1000, 0)
        kinyukikanJisshitsukinri2MeisaiRow.NJitsuKariiregaku = Math.RoundDown(NullReplace.NDec(kinyukikanJisshitsukinri2MeisaiRow.NJitsuKariiregaku) / 1000, 0)
        kinyukikanJisshitsukinri2MeisaiRow.NHeikinUketoriRisoku = Math.RoundDown(NullReplace.NDec(kinyukikanJisshitsukinri2MeisaiRow.NHeikinUketoriRisoku) / 1000, 0)
        kinyukikanJisshitsukinri2MeisaiRow.NJitsuShiharaiRisoku = Math.RoundDown(NullReplace.NDec(kinyukikanJisshitsukinri2MeisaiRow.NJitsuShiharaiRisoku) / 1000, 0)
        kinyukikanJisshitsukinri2MeisaiRow.NShiharaiRisokuRitsu = Math.RoundDown(NullReplace.NDec(kinyukikanJisshitsukinri2MeisaiRow.NShiharaiRisokuRitsu), 2)

        ' Third and last row; the table now ends with NGyoKbn 3, 2 and 1 in that order, after any
        ' rows it already held.
        kinyukikanJisshitsukinri2MeisaiDs.C_ZaiKinyukikanJisshitsukinri2Meisai.AddC_ZaiKinyukikanJisshitsukinri2MeisaiRow(kinyukikanJisshitsukinri2MeisaiRow)

        ' Returns the same data set object that was passed in, now holding the three added rows.
        Return kinyukikanJisshitsukinri2MeisaiDs

    End Function

#End Region

End Class
