' Builds the header row and the productivity detail rows of a management-survey output from
' headcount tables and amount tables for three consecutive periods (current, previous and the one
' before). SetKeieiNaiyoShirabeHeader fills one header row with the client, the submission era
' date and the per-category headcount for the processing month. SetKeieiSeisanseiMeisai totals
' headcounts per period and per category, then adds seven detail rows numbered 1 to 7. Six of
' those rows go through CalcKeieiSeisanseiMeisai; row 6 repeats the same per-person logic inline
' against a different table. Month 13 marks the settlement month, which reads "Zandaka13" columns
' instead of "HasseiGaku" plus the month.
Option Strict Off

Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Exceptions
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Kb.Data
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Framework.DataAccess

Partial Public Class ZaiKbKeieiNaiyoShirabeOutputCreateLogic
    Inherits BusinessLogicBase


#Region " クラス内変数 "


#End Region 'クラス内変数


#Region " プライベートメソッド "

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' [メソッド名]SetKeieiNaiyoShirabeHeader
    ''' [機能]経営内容調査表ヘッダーセット
    ''' [引数]userContext
    ''' [戻値]無し
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    Private Sub SetKeieiNaiyoShirabeHeader(ByVal userContext As UserContextData, _
ByVal naiyoShirabeHeader As CZaiKeieiNaiyoShirabeHeaderData, _
ByVal tokiZenshaNinzu As ZaiZenshaNinzuData, _
ByVal shoriTsuki As Integer, _
ByVal tsukisuData As CZaiTsukisuData)


        ' The header date comes from the period table: the first row whose KiKbn and YukoKbn are 1
        ' and whose Tsukisu equals shoriTsuki. The headcount comes from the "Tsuki" & shoriTsuki
        ' column of tokiZenshaNinzu, so shoriTsuki 6 reads column "Tsuki6".
        Dim naiyoShirabeHeaderRow As CZaiKeieiNaiyoShirabeHeaderData.C_ZaiKeieiNaiyoShirabeHeaderRow
        Dim tsukisuRows() As CZaiTsukisuData.C_ZaiTsukisuRow
        Dim teishutsuEra As String
        Dim teishutsuNen As Integer
        Dim teishutsuTsuki As Integer

        ' 対象期間取得
        tsukisuRows = DirectCast(tsukisuData.C_ZaiTsukisu.Select("KiKbn = 1 AND Tsukisu = " & shoriTsuki.ToString & " AND YukoKbn = 1"), CZaiTsukisuData.C_ZaiTsukisuRow())

        ' If no period row matches, the three submission variables keep their VB defaults (Nothing
        ' for the era string, 0 for year and month), and those defaults are what reach the header
        ' row.
        If tsukisuRows.Length <> 0 Then
            Dim dateUtil As New DateUtil
            Dim japaneseEra As JapaneseEra
            ' Only KikanTo, the end of the first matching row's period, is converted. The header
            ' therefore shows the era, year and month in which that period ends.
            japaneseEra = dateUtil.ToJapaneseEra(tsukisuRows(0).KikanTo)
            teishutsuEra = japaneseEra.Era
            teishutsuNen = japaneseEra.Year
            teishutsuTsuki = japaneseEra.Month
        End If

        ' ヘッダー項目セット
        naiyoShirabeHeaderRow = naiyoShirabeHeader.C_ZaiKeieiNaiyoShirabeHeader.NewC_ZaiKeieiNaiyoShirabeHeaderRow
        ' The new row is filled completely before it is added to the table at the end of the
        ' method.
        With naiyoShirabeHeaderRow
            .KomonsakiID = userContext.Komonsaki.KomonsakiID
            .KomonsakiName = userContext.Komonsaki.Name
            .TeishutsuEra = teishutsuEra
            .TeishutsuNen = teishutsuNen
            .TeishutsuTsuki = teishutsuTsuki

            ' Month 13 is shown as the settlement label 決算. Any other month n is shown as "n"
            ' followed by ヶ, so 6 becomes "6ヶ".
            If shoriTsuki <> 13 Then
                .Tsukisu = shoriTsuki.ToString & "ヶ"
            Else
                .Tsukisu = "決算"
            End If

            Dim i As Integer
            ' Rows are matched by SetteiKbn: "0" fills Yakuinsu, "1" fills Hanabaisu, "2" fills
            ' Seizousu, and other codes are ignored. Each match overwrites the field, so if two
            ' rows share a code, the later row wins. NullReplace.NDec turns a null cell into a
            ' Decimal.
            For i = 0 To tokiZenshaNinzu.M_ZaiZenshaNinzu.Count - 1
                If tokiZenshaNinzu.M_ZaiZenshaNinzu(i).SetteiKbn.Equals("0") Then
                    .Yakuinsu = NullReplace.NDec(tokiZenshaNinzu.M_ZaiZenshaNinzu(i)("Tsuki" & shoriTsuki.ToString))
                ElseIf tokiZenshaNinzu.M_ZaiZenshaNinzu(i).SetteiKbn.Equals("1") Then
                    .Hanabaisu = NullReplace.NDec(tokiZenshaNinzu.M_ZaiZenshaNinzu(i)("Tsuki" & shoriTsuki.ToString))
                ElseIf tokiZenshaNinzu.M_ZaiZenshaNinzu(i).SetteiKbn.Equals("2") Then
                    .Seizousu = NullReplace.NDec(tokiZenshaNinzu.M_ZaiZenshaNinzu(i)("Tsuki" & shoriTsuki.ToString))
                End If
            Next

            ' Zenshasu, the three era/year/month sets and the two ratio fields are all written as
            ' empty or zero here. No value from the inputs feeds them.
            .Zenshasu = 0
            .Era3 = ""
            .Nen3 = 0
            .Tsuki3 = 0
            .Era2 = ""
            .Nen2 = 0
            .Tsuki2 = 0
            .Era1 = ""
            .Nen1 = 0
            .Tsuki1 = 0
            .SuiAnbunritsu = 0
            .SuiChoseiritsu = 0
        End With
        ' The header table receives exactly one new row per call.
        naiyoShirabeHeader.C_ZaiKeieiNaiyoShirabeHeader.AddC_ZaiKeieiNaiyoShirabeHeaderRow(naiyoShirabeHeaderRow)
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' [メソッド名]SetKeieiSeisanseiMeisai
    ''' [機能]経営生産性明細を設定する
    ''' [引数]seisanseiMeisai, tokiZenshaNinzu, zenkiZenshaNinzu, zenzenkiZenshaNinzu, shoriTsuki
    ''' [戻値]なし
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    Private Sub SetKeieiSeisanseiMeisai(ByVal seisanseiMeisai As CZaiKeieiSeisanseiMeisaiData, _
        ByVal tokiZenshaNinzu As ZaiZenshaNinzuData, _
        ByVal zenkiZenshaNinzu As ZaiZenshaNinzuData, _
        ByVal zenzenkiZenshaNinzu As ZaiZenshaNinzuData, _
        ByVal shoriTsuki As Integer)
        ' The three ZaiZenshaNinzuData inputs share one layout: a row per SetteiKbn category, with
        ' monthly columns "Tsuki1" onward. shoriTsuki picks the same month column from each
        ' period.
        Dim seisanseiMeisaiRow As CZaiKeieiSeisanseiMeisaiData.C_ZaiKeieiSeisanseiMeisaiRow
        Dim tokiZenshainzu As Decimal
        Dim zenkiZenshainzu As Decimal
        Dim zenzenkiZenshainzu As Decimal
        Dim tokiYakuinZenshainzu As Decimal
        Dim tokiHanabaiZenshainzu As Decimal
        Dim tokiSeizouZenshainzu As Decimal
        Dim zenkiYakuinZenshainzu As Decimal
        Dim zenkiHanabaiZenshainzu As Decimal
        Dim zenkiSeizouZenshainzu As Decimal
        Dim zenzenkiYakuinZenshainzu As Decimal
        Dim zenzenkiHanabaiZenshainzu As Decimal
        Dim zenzenkiSeizouZenshainzu As Decimal
        ' The period totals start at zero, so a period with an empty headcount table ends with a
        ' total of 0. CalcKeieiSeisanseiMeisai treats a 0 divisor as "leave the amount unset".
        tokiZenshainzu = 0
        zenkiZenshainzu = 0
        zenzenkiZenshainzu = 0
        Dim zenzenkiKingaku As Decimal

        Dim i As Integer

        ' 全社員数[当期]				
        For i = 0 To tokiZenshaNinzu.M_ZaiZenshaNinzu.Count - 1
            ' The total adds the month column of every row whatever its SetteiKbn. For example,
            ' rows of 2, 5 and 3 give a period total of 10.
            tokiZenshainzu = tokiZenshainzu + _
                NullReplace.NDec(tokiZenshaNinzu.M_ZaiZenshaNinzu(i)("Tsuki" & shoriTsuki.ToString))
        Next
        ' 全社員数[前期]				
        For i = 0 To zenkiZenshaNinzu.M_ZaiZenshaNinzu.Count - 1
            zenkiZenshainzu = zenkiZenshainzu + _
                NullReplace.NDec(zenkiZenshaNinzu.M_ZaiZenshaNinzu(i)("Tsuki" & shoriTsuki.ToString))
        Next
        ' 全社員数[前前期]				
        For i = 0 To zenzenkiZenshaNinzu.M_ZaiZenshaNinzu.Count - 1
            zenzenkiZenshainzu = zenzenkiZenshainzu + _
                NullReplace.NDec(zenzenkiZenshaNinzu.M_ZaiZenshaNinzu(i)("Tsuki" & shoriTsuki.ToString))
        Next

        tokiYakuinZenshainzu = 0
        tokiHanabaiZenshainzu = 0
        tokiSeizouZenshainzu = 0

        ' 社員数[当期]				
        For i = 0 To tokiZenshaNinzu.M_ZaiZenshaNinzu.Count - 1
            ' Unlike the totals above, these per-category values are assigned, not added. The last
            ' row with each SetteiKbn sets the value, and codes other than "0", "1" and "2" do not
            ' count here.
            If tokiZenshaNinzu.M_ZaiZenshaNinzu(i).SetteiKbn.Equals("0") Then
                tokiYakuinZenshainzu = NullReplace.NDec(tokiZenshaNinzu.M_ZaiZenshaNinzu(i)("Tsuki" & shoriTsuki.ToString))
            ElseIf tokiZenshaNinzu.M_ZaiZenshaNinzu(i).SetteiKbn.Equals("1") Then
                tokiHanabaiZenshainzu = NullReplace.NDec(tokiZenshaNinzu.M_ZaiZenshaNinzu(i)("Tsuki" & shoriTsuki.ToString))
            ElseIf tokiZenshaNinzu.M_ZaiZenshaNinzu(i).SetteiKbn.Equals("2") Then
                tokiSeizouZenshainzu = NullReplace.NDec(tokiZenshaNinzu.M_ZaiZenshaNinzu(i)("Tsuki" & shoriTsuki.ToString))
            End If
        Next
        zenkiYakuinZenshainzu = 0
        zenkiHanabaiZenshainzu = 0
        zenkiSeizouZenshainzu = 0

        ' 社員数[前期]				
        For i = 0 To zenkiZenshaNinzu.M_ZaiZenshaNinzu.Count - 1
            If zenkiZenshaNinzu.M_ZaiZenshaNinzu(i).SetteiKbn.Equals("0") Then
                zenkiYakuinZenshainzu = NullReplace.NDec(zenkiZenshaNinzu.M_ZaiZenshaNinzu(i)("Tsuki" & shoriTsuki.ToString))
            ElseIf zenkiZenshaNinzu.M_ZaiZenshaNinzu(i).SetteiKbn.Equals("1") Then
                zenkiHanabaiZenshainzu = NullReplace.NDec(zenkiZenshaNinzu.M_ZaiZenshaNinzu(i)("Tsuki" & shoriTsuki.ToString))
            ElseIf zenkiZenshaNinzu.M_ZaiZenshaNinzu(i).SetteiKbn.Equals("2") Then
                zenkiSeizouZenshainzu = NullReplace.NDec(zenkiZenshaNinzu.M_ZaiZenshaNinzu(i)("Tsuki" & shoriTsuki.ToString))
            End If
        Next
        zenzenkiYakuinZenshainzu = 0
        zenzenkiHanabaiZenshainzu = 0
        zenzenkiSeizouZenshainzu = 0

        ' 社員数[前前期]				
        For i = 0 To zenzenkiZenshaNinzu.M_ZaiZenshaNinzu.Count - 1
            If zenzenkiZenshaNinzu.M_ZaiZenshaNinzu(i).SetteiKbn.Equals("0") Then
                zenzenkiYakuinZenshainzu = NullReplace.NDec(zenzenkiZenshaNinzu.M_ZaiZenshaNinzu(i)("Tsuki" & shoriTsuki.ToString))
            ElseIf zenzenkiZenshaNinzu.M_ZaiZenshaNinzu(i).SetteiKbn.Equals("1") Then
                zenzenkiHanabaiZenshainzu = NullReplace.NDec(zenzenkiZenshaNinzu.M_ZaiZenshaNinzu(i)("Tsuki" & shoriTsuki.ToString))
            ElseIf zenzenkiZenshaNinzu.M_ZaiZenshaNinzu(i).SetteiKbn.Equals("2") Then
                zenzenkiSeizouZenshainzu = NullReplace.NDec(zenzenkiZenshaNinzu.M_ZaiZenshaNinzu(i)("Tsuki" & shoriTsuki.ToString))
            End If
        Next

        '1.純売上高
        seisanseiMeisaiRow = seisanseiMeisai.C_ZaiKeieiSeisanseiMeisai.NewC_ZaiKeieiSeisanseiMeisaiRow
        ' Rows are numbered 1 to 7 in the order they are added. The amount fields are read from
        ' the instance fields for each period, and each row is fully computed before
        ' AddC_ZaiKeieiSeisanseiMeisaiRow is called.
        seisanseiMeisaiRow.KomokuNumber = 1
        ' Net sales per person uses the all-category headcount of each period as the divisor.
        Call CalcKeieiSeisanseiMeisai(shoriTsuki, _
                                      tokiZenshainzu, _
                                      zenkiZenshainzu, _
                                      zenzenkiZenshainzu, _
                                      seisanseiMeisaiRow, _
                                      Me.tokiJunUriage, _
                                      Me.zenkiJunUriage, _
                                      Me.zenzenkiJunUriage)
        seisanseiMeisai.C_ZaiKeieiSeisanseiMeisai.AddC_ZaiKeieiSeisanseiMeisaiRow(seisanseiMeisaiRow)
        '2当期製造原価
        seisanseiMeisaiRow = seisanseiMeisai.C_ZaiKeieiSeisanseiMeisai.NewC_ZaiKeieiSeisanseiMeisaiRow
        seisanseiMeisaiRow.KomokuNumber = 2
        ' Manufacturing cost per person divides only by the SetteiKbn "2" headcount of each
        ' period. If a period has no such headcount, that amount stays unset for that period.
        Call CalcKeieiSeisanseiMeisai(shoriTsuki, _
                                      tokiSeizouZenshainzu, _
                                      zenkiSeizouZenshainzu, _
                                      zenzenkiSeizouZenshainzu, _
                                      seisanseiMeisaiRow, _
                                      Me.tokiTokiSeizoGenka, _
                                      Me.zenkiTokiSeizoGenka, _
                                      Me.zenzenkiTokiSeizoGenka)
        seisanseiMeisai.C_ZaiKeieiSeisanseiMeisai.AddC_ZaiKeieiSeisanseiMeisaiRow(seisanseiMeisaiRow)
        '3売上総損益
        seisanseiMeisaiRow = seisanseiMeisai.C_ZaiKeieiSeisanseiMeisai.NewC_ZaiKeieiSeisanseiMeisaiRow
        seisanseiMeisaiRow.KomokuNumber = 3
        Call CalcKeieiSeisanseiMeisai(shoriTsuki, _
                                      tokiZenshainzu, _
                                      zenkiZenshainzu, _
                                      zenzenkiZenshainzu, _
                                      seisanseiMeisaiRow, _
                                      Me.tokiUriageSoSoneki, _
                                      Me.zenkiUriageSoSoneki, _
                                      Me.zenzenkiUriageSoSoneki)
        seisanseiMeisai.C_ZaiKeieiSeisanseiMeisai.AddC_ZaiKeieiSeisanseiMeisaiRow(seisanseiMeisaiRow)
        '9販売費及び一般管理費
        seisanseiMeisaiRow = seisanseiMeisai.C_ZaiKeieiSeisanseiMeisai.NewC_ZaiKeieiSeisanseiMeisaiRow
        seisanseiMeisaiRow.KomokuNumber = 4
        Call CalcKeieiSeisanseiMeisai(shoriTsuki, _
                                      tokiZenshainzu, _
                                      zenkiZenshainzu, _
                                      zenzenkiZenshainzu, _
                                      seisanseiMeisaiRow, _
                                      Me.tokiHankanhi, _
                                      Me.zenkiHankanhi, _
                                      Me.zenzenkiHankanhi)
        seisanseiMeisai.C_ZaiKeieiSeisanseiMeisai.AddC_ZaiKeieiSeisanseiMeisaiRow(seisanseiMeisaiRow)

        '10経常収支
        seisanseiMeisaiRow = seisanseiMeisai.C_ZaiKeieiSeisanseiMeisai.NewC_ZaiKeieiSeisanseiMeisaiRow
        seisanseiMeisaiRow.KomokuNumber = 5
        Call CalcKeieiSeisanseiMeisai(shoriTsuki, _
                                      tokiZenshainzu, _
                                      zenkiZenshainzu, _
                                      zenzenkiZenshainzu, _
                                      seisanseiMeisaiRow, _
                                      Me.tokiKeijoSoneki, _
                                      Me.zenkiKeijoSoneki, _
                                      Me.zenzenkiKeijoSoneki)
        seisanseiMeisai.C_ZaiKeieiSeisanseiMeisai.AddC_ZaiKeieiSeisanseiMeisaiRow(seisanseiMeisaiRow)

        '12上乗せ労務費
        seisanseiMeisaiRow = seisanseiMeisai.C_ZaiKeieiSeisanseiMeisai.NewC_ZaiKeieiSeisanseiMeisaiRow
        seisanseiMeisaiRow.KomokuNumber = 6
        ' Row 6 repeats the per-period pattern of CalcKeieiSeisanseiMeisai, but it reads the
        ' C_ZaiKamokuZandakaAndKoteihi table. It divides by the sales headcount plus the
        ' manufacturing headcount (SetteiKbn "1" and "2"), leaving out the officer count.
        If shoriTsuki <> 13 Then
            '当期
            If Me.tokiRangeHeikinKyuyo.C_ZaiKamokuZandakaAndKoteihi.Count = 0 OrElse (tokiHanabaiZenshainzu + tokiSeizouZenshainzu) = 0 Then
            Else

                ' Only the first row of the table is read. The column name is "HasseiGaku", then
                ' the month, then kessanAriNashi. For example, an amount of 9,000,000 with 4 sales
                ' and 6 manufacturing staff gives 900,000.
                seisanseiMeisaiRow.TogetsuKingaku = NullReplace.NDec(Me.tokiRangeHeikinKyuyo.C_ZaiKamokuZandakaAndKoteihi(0)("HasseiGaku" & shoriTsuki.ToString & Me.kessanAriNashi)) / (tokiHanabaiZenshainzu + tokiSeizouZenshainzu)

            End If

            '２．前期
            If Me.zenkiRangeHeikinKyuyo.C_ZaiKamokuZandakaAndKoteihi.Count = 0 OrElse (zenkiHanabaiZenshainzu + zenkiSeizouZenshainzu) = 0 Then
            Else
                ' An empty table or a zero divisor skips the assignment, so ZennenKingaku keeps
                ' whatever the new row holds. That value also decides below whether TogetsuTaihi
                ' is computed.
                seisanseiMeisaiRow.ZennenKingaku = NullReplace.NDec(Me.zenkiRangeHeikinKyuyo.C_ZaiKamokuZandakaAndKoteihi(0)("HasseiGaku" & shoriTsuki.ToString & Me.kessanAriNashi)) / (zenkiHanabaiZenshainzu + zenkiSeizouZenshainzu)
            End If
            ' ３．前前期
            If Me.zenzenkiRangeHeikinKyuyo.C_ZaiKamokuZandakaAndKoteihi.Count = 0 OrElse (zenzenkiHanabaiZenshainzu + zenzenkiSeizouZenshainzu) = 0 Then
            Else
                ' The amount two periods back is kept only in a local variable. It is used solely
                ' as the divisor for ZennenTaihi and is not stored on the row.
                zenzenkiKingaku = NullReplace.NDec(Me.zenzenkiRangeHeikinKyuyo.C_ZaiKamokuZandakaAndKoteihi(0)("HasseiGaku" & shoriTsuki.ToString & Me.kessanAriNashi)) / (zenzenkiHanabaiZenshainzu + zenzenkiSeizouZenshainzu)
            End If
        Else
            '当期
            If Me.tokiRangeHeikinKyuyo.C_ZaiKamokuZandakaAndKoteihi.Count = 0 OrElse (tokiHanabaiZenshainzu + tokiSeizouZenshainzu) = 0 Then
            Else
                ' In the settlement month the current-period value goes to NTogetsuKingaku rather
                ' than TogetsuKingaku. Its source is the "Zandaka13" column plus kessanAriNashi.
                seisanseiMeisaiRow.NTogetsuKingaku = NullReplace.NDec(Me.tokiRangeHeikinKyuyo.C_ZaiKamokuZandakaAndKoteihi(0)("Zandaka13" & Me.kessanAriNashi)) / (tokiHanabaiZenshainzu + tokiSeizouZenshainzu)
            End If
            '２．前期
            If Me.zenkiRangeHeikinKyuyo.C_ZaiKamokuZandakaAndKoteihi.Count = 0 OrElse (zenkiHanabaiZenshainzu + zenkiSeizouZenshainzu) = 0 Then
            Else
                seisanseiMeisaiRow.ZennenKingaku = NullReplace.NDec(Me.zenkiRangeHeikinKyuyo.C_ZaiKamokuZandakaAndKoteihi(0)("Zandaka13" & Me.kessanAriNashi)) / (zenkiHanabaiZenshainzu + zenkiSeizouZenshainzu)
            End If
            ' ３．前前期
            If Me.zenzenkiRangeHeikinKyuyo.C_ZaiKamokuZandakaAndKoteihi.Count = 0 OrElse (zenzenkiHanabaiZenshainzu + zenzenkiSeizouZenshainzu) = 0 Then
            Else
                zenzenkiKingaku = NullReplace.NDec(Me.zenzenkiRangeHeikinKyuyo.C_ZaiKamokuZandakaAndKoteihi(0)("Zandaka13" & Me.kessanAriNashi)) / (zenzenkiHanabaiZenshainzu + zenzenkiSeizouZenshainzu)
            End If
        End If

        ' TogetsuTaihi is the current amount as a percentage of the previous one, passed through
        ' Math.RoundDown at 2 digits. For example, 1,200,000 against 1,000,000 gives 120. When the
        ' previous amount is 0, no ratio is written.
        If seisanseiMeisaiRow.ZennenKingaku <> 0 Then
            seisanseiMeisaiRow.TogetsuTaihi = _
                Math.RoundDown(seisanseiMeisaiRow.TogetsuKingaku / seisanseiMeisaiRow.ZennenKingaku * 100, 2)
        End If
        ' ZennenTaihi compares the previous period with the one before in the same way. It is
        ' skipped when that older amount is 0, including when it was never computed.
        If zenzenkiKingaku <> 0 Then
            seisanseiMeisaiRow.ZennenTaihi = _
            Math.RoundDown(seisanseiMeisaiRow.ZennenKingaku / zenzenkiKingaku * 100, 2)
        End If


        ' Row 6 is added only after both ratios are set, so the ratios use the unscaled per-person
        ' amounts.
        seisanseiMeisai.C_ZaiKeieiSeisanseiMeisai.AddC_ZaiKeieiSeisanseiMeisaiRow(seisanseiMeisaiRow)
        '13人件費労務比
        seisanseiMeisaiRow = seisanseiMeisai.C_ZaiKeieiSeisanseiMeisai.NewC_ZaiKeieiSeisanseiMeisaiRow
        seisanseiMeisaiRow.KomokuNumber = 7
        Call CalcKeieiSeisanseiMeisai(shoriTsuki, _
                      tokiZenshainzu, _
                      zenkiZenshainzu, _
                      zenzenkiZenshainzu, _
                      seisanseiMeisaiRow, _
                      Me.tokiJinkenhiRomuhi, _
                      Me.zenkiJinkenhiRomuhi, _
                      Me.zenzenkiJinkenhiRomuhi)
        seisanseiMeisai.C_ZaiKeieiSeisanseiMeisai.AddC_ZaiKeieiSeisanseiMeisaiRow(seisanseiMeisaiRow)

        '端数処理
        Dim index As Integer
        ' This pass runs after every row is added and every ratio is computed. It divides
        ' TogetsuKingaku and ZennenKingaku of each row in the table by 1000 and applies
        ' Math.RoundDown at 0 digits. For example, 1,200,000 becomes 1200. NTogetsuKingaku and
        ' both ratio fields are not rescaled, and rows already in the table before this call are
        ' rescaled too.
        For index = 0 To seisanseiMeisai.C_ZaiKeieiSeisanseiMeisai.Count - 1
            seisanseiMeisai.C_ZaiKeieiSeisanseiMeisai.Item(index).TogetsuKingaku = Math.RoundDown(seisanseiMeisai.C_ZaiKeieiSeisanseiMeisai.Item(index).TogetsuKingaku / 1000, 0)
            seisanseiMeisai.C_ZaiKeieiSeisanseiMeisai.Item(index).ZennenKingaku = Math.RoundDown(seisanseiMeisai.C_ZaiKeieiSeisanseiMeisai.Item(index).ZennenKingaku / 1000, 0)
        Next
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' [メソッド名]CalcKeieiSeisanseiMeisai
    ''' [機能]経営生産性明細を設定する
    ''' [引数]shoriTsuki, tokiZenshaNinzuSu, zenkiZenshaNinzuSu, zenzenkiZenshaNinzuSu, rowKeieiSeisanseiMeisai, tokiGokeiKamoku, zenkiGokeiKamoku, zenzenkiGokeiKamoku
    ''' [戻値]なし
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    Private Sub CalcKeieiSeisanseiMeisai(ByVal shoriTsuki As Integer, _
                                         ByVal tokiZenshaNinzuSu As Decimal, _
                                         ByVal zenkiZenshaNinzuSu As Decimal, _
                                         ByVal zenzenkiZenshaNinzuSu As Decimal, _
                                         ByVal rowKeieiSeisanseiMeisai As CZaiKeieiSeisanseiMeisaiData.C_ZaiKeieiSeisanseiMeisaiRow, _
                                         ByVal tokiGokeiKamoku As CZaiGokeiKamokuZandakaData, _
                                         ByVal zenkiGokeiKamoku As CZaiGokeiKamokuZandakaData, _
                                         ByVal zenzenkiGokeiKamoku As CZaiGokeiKamokuZandakaData)


        ' For each period, the method divides the first row of the amount table by that period's
        ' headcount. It skips the period if the table is empty or the headcount is 0, which also
        ' avoids division by zero. Afterwards it derives the two period-to-period ratios on the
        ' same row.
        Dim zenzenkiKingaku As Decimal

        '年月
        If shoriTsuki <> 13 Then
            ' １．当期
            If tokiGokeiKamoku.C_ZaiGokeiKamokuZandaka.Count = 0 OrElse tokiZenshaNinzuSu = 0 Then
            Else
                ' For months 1 to 12 the column is "HasseiGaku" plus the month plus
                ' kessanAriNashi. For example, month 6 reads "HasseiGaku6" followed by that
                ' suffix.
                rowKeieiSeisanseiMeisai.TogetsuKingaku = NullReplace.NDec(tokiGokeiKamoku.C_ZaiGokeiKamokuZandaka(0)("HasseiGaku" + shoriTsuki.ToString & Me.kessanAriNashi)) / tokiZenshaNinzuSu
            End If

            '２．前期
            If zenkiGokeiKamoku.C_ZaiGokeiKamokuZandaka.Count = 0 OrElse zenkiZenshaNinzuSu = 0 Then
            Else
                rowKeieiSeisanseiMeisai.ZennenKingaku = NullReplace.NDec(zenkiGokeiKamoku.C_ZaiGokeiKamokuZandaka(0)("HasseiGaku" + shoriTsuki.ToString & Me.kessanAriNashi)) / zenkiZenshaNinzuSu
            End If
            ' ３．前前期
            If zenzenkiGokeiKamoku.C_ZaiGokeiKamokuZandaka.Count = 0 OrElse zenzenkiZenshaNinzuSu = 0 Then
            Else
                zenzenkiKingaku = NullReplace.NDec(zenzenkiGokeiKamoku.C_ZaiGokeiKamokuZandaka(0)("HasseiGaku" + shoriTsuki.ToString & Me.kessanAriNashi)) / zenzenkiZenshaNinzuSu
            End If
        Else
            ' １．当期
            If tokiGokeiKamoku.C_ZaiGokeiKamokuZandaka.Count = 0 OrElse tokiZenshaNinzuSu = 0 Then
            Else
                ' In the settlement month the current value is written to NTogetsuKingaku instead,
                ' from the "Zandaka13" column plus kessanAriNashi. TogetsuKingaku is not assigned
                ' on this path.
                rowKeieiSeisanseiMeisai.NTogetsuKingaku = (NullReplace.NDec(tokiGokeiKamoku.C_ZaiGokeiKamokuZandaka(0)("Zandaka13" & Me.kessanAriNashi)) / tokiZenshaNinzuSu)
            End If

            ' ２．前期
            If zenkiGokeiKamoku.C_ZaiGokeiKamokuZandaka.Count = 0 OrElse zenkiZenshaNinzuSu = 0 Then
            Else
                rowKeieiSeisanseiMeisai.ZennenKingaku = (NullReplace.NDec(zenkiGokeiKamoku.C_ZaiGokeiKamokuZandaka(0)("Zandaka13" & Me.kessanAriNashi)) / zenkiZenshaNinzuSu)
            End If

            ' ３．前前期
            If zenzenkiGokeiKamoku.C_ZaiGokeiKamokuZandaka.Count = 0 OrElse zenzenkiZenshaNinzuSu = 0 Then
            Else
                zenzenkiKingaku = (NullReplace.NDec(zenzenkiGokeiKamoku.C_ZaiGokeiKamokuZandaka(0)("Zandaka13" & Me.kessanAriNashi)) / zenzenkiZenshaNinzuSu)
            End If
        End If

        ' The ratio is TogetsuKingaku / ZennenKingaku * 100 through Math.RoundDown at 2 digits. It
        ' is computed only when the previous amount is non-zero. For example, 1,500,000 over
        ' 1,200,000 gives 125.
        If rowKeieiSeisanseiMeisai.ZennenKingaku <> 0 Then
            rowKeieiSeisanseiMeisai.TogetsuTaihi = _
                Math.RoundDown(rowKeieiSeisanseiMeisai.TogetsuKingaku / rowKeieiSeisanseiMeisai.ZennenKingaku * 100, 2)
        End If
        ' zenzenkiKingaku is a fresh local, 0 unless the third period produced a value.
        ' ZennenTaihi is therefore written only when that period had rows and a non-zero
        ' headcount.
        If zenzenkiKingaku <> 0 Then
            rowKeieiSeisanseiMeisai.ZennenTaihi = _
            Math.RoundDown(rowKeieiSeisanseiMeisai.ZennenKingaku / zenzenkiKingaku * 100, 2)
        End If


    End Sub

#End Region 'プライベートメソッド

End Class
