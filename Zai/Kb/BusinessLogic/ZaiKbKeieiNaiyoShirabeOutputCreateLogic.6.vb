' Builds ten financial-ratio rows from balance totals held in class-level datasets and appends
' them to the caller's CZaiKeieiZaimuNaiyoMeisaiData. For each item the code takes the first row
' of one or more balance tables. It reads the current-period column, whose name is built from
' shoriTsuki and kessanAriNashi, and for some items the previous-period column Zandaka13. From
' these it stores a percentage, a difference divided by 1000, or a Kanou/KentouYou verdict as
' text. An empty source table or a zero divisor leaves that figure unassigned. A final pass over
' the table then truncates the numeric text, choosing the precision by item number.
#Region "  Option/Imports   "
Option Explicit On
Option Strict On
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Kb.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

#End Region

#Region "  NameSpace宣言 "
#End Region

#Region "  クラス定義 "
#Region "ZaiKbKeieiNaiyoShirabeOutputCreateLogic"
Partial Public Class ZaiKbKeieiNaiyoShirabeOutputCreateLogic
    Inherits BusinessLogicBase

#Region "定数定義・変数定義"

#End Region

    '------------------------------------------------------
    ' ZaiKeieiZaimuNaiyoMeisaiの取得
    '------------------------------------------------------
#Region "Private SetKeieiZaimuNaiyoMeisai データセットの設定(ZaiKeieiZaimuNaiyoMeisai)"
    ''' <summary>
    ''' Appends rows with KomokuNumber 1 to 10, in that order, to zaimuNaiyoMeisai. shoriTsuki
    ''' selects the current-period balance column, and the two headcounts are used only as divisors
    ''' for item 10. The rounding loop at the end walks the whole table, so any rows that were
    ''' already present with those item numbers are reformatted as well.
    ''' </summary>
    Private Sub SetKeieiZaimuNaiyoMeisai(zaimuNaiyoMeisai As CZaiKeieiZaimuNaiyoMeisaiData, _
                                    tokiZenshaNinzuSu As Decimal, zenkiZenshaNinzuSu As Decimal, shoriTsuki As Integer)

        '-------------
        '【１】流動比率(％)
        '-------------
        Dim Row As CZaiKeieiZaimuNaiyoMeisaiData.C_ZaiKeieiZaimuNaiyoMeisaiRow
        ' A single Row variable is reused: each item gets a fresh detached row from
        ' NewC_ZaiKeieiZaimuNaiyoMeisaiRow, which only becomes part of the table when
        ' AddC_ZaiKeieiZaimuNaiyoMeisaiRow is called at the end of its block.
        Row = zaimuNaiyoMeisai.C_ZaiKeieiZaimuNaiyoMeisai.NewC_ZaiKeieiZaimuNaiyoMeisaiRow

        '項目№
        Row.KomokuNumber = 1

        '今期
        If tokiRyudoShisan.C_ZaiGokeiKamokuZandaka.Count = 0 Then
        ElseIf tokiRyudoFusai.C_ZaiGokeiKamokuZandaka.Count = 0 Then
        ElseIf NullReplace.NDec((CType(tokiRyudoFusai.C_ZaiGokeiKamokuZandaka.Item(0), DataRow)).Item("Zandaka" & shoriTsuki.ToString & kessanAriNashi)) = 0 Then
        Else
            ' Only Item(0) of each table is read. With tokiRyudoShisan 1,500,000 and
            ' tokiRyudoFusai 1,000,000 in column "Zandaka" & shoriTsuki & kessanAriNashi, the
            ' ratio is 1.5 × 100, which is stored as "150" text. The ElseIf above skips the
            ' division when the divisor is 0.
            Row.TogetsuKingaku = ((NullReplace.NDec((CType(tokiRyudoShisan.C_ZaiGokeiKamokuZandaka.Item(0), DataRow)).Item("Zandaka" & shoriTsuki.ToString & kessanAriNashi)) _
                    / NullReplace.NDec((CType(tokiRyudoFusai.C_ZaiGokeiKamokuZandaka.Item(0), DataRow)).Item("Zandaka" & shoriTsuki.ToString & kessanAriNashi))) * 100).ToString
        End If

        '前期末
        If zenkiRyudoShisan.C_ZaiGokeiKamokuZandaka.Count = 0 Then
        ElseIf zenkiRyudoFusai.C_ZaiGokeiKamokuZandaka.Count = 0 Then
        ElseIf (NullReplace.NDec((CType(zenkiRyudoFusai.C_ZaiGokeiKamokuZandaka.Item(0), DataRow)).Item("Zandaka13" & kessanAriNashi)) * 100) = 0 Then
        Else
            ' The previous period always reads the fixed column Zandaka13 & kessanAriNashi,
            ' whatever shoriTsuki is. Multiplying by 100 in the zero test above does not change
            ' which values count as zero.
            Row.ZenkimatsuKingaku = ((NullReplace.NDec((CType(zenkiRyudoShisan.C_ZaiGokeiKamokuZandaka.Item(0), DataRow)).Item("Zandaka13" & kessanAriNashi)) _
                                            / NullReplace.NDec((CType(zenkiRyudoFusai.C_ZaiGokeiKamokuZandaka.Item(0), DataRow)).Item("Zandaka13" & kessanAriNashi))) * 100).ToString
        End If

        ' ZaiKeieiZaimuNaiyoMeisaiにRowの追加
        zaimuNaiyoMeisai.C_ZaiKeieiZaimuNaiyoMeisai.AddC_ZaiKeieiZaimuNaiyoMeisaiRow(Row)

        '-------------
        '【２】正味運転資本（百万円）
        '-------------
        Row = zaimuNaiyoMeisai.C_ZaiKeieiZaimuNaiyoMeisai.NewC_ZaiKeieiZaimuNaiyoMeisaiRow
        ' Item 2 is a difference, not a ratio. It needs no zero-divisor guard, only both tables
        ' having a row.
        Row.KomokuNumber = 2

        '今期
        If (tokiRyudoShisan.C_ZaiGokeiKamokuZandaka.Count = 0) Then
        ElseIf (tokiRyudoFusai.C_ZaiGokeiKamokuZandaka.Count = 0) Then
        Else
            ' Example: (5,000,000 − 3,200,000) / 1000 gives "1800". The previous-period figure for
            ' this item is always the literal "0".
            Row.TogetsuKingaku = ((NullReplace.NDec((CType(tokiRyudoShisan.C_ZaiGokeiKamokuZandaka.Item(0), DataRow)).Item("Zandaka" & shoriTsuki.ToString & kessanAriNashi)) _
            - NullReplace.NDec((CType(tokiRyudoFusai.C_ZaiGokeiKamokuZandaka.Item(0), DataRow)).Item("Zandaka" & shoriTsuki.ToString & kessanAriNashi))) / 1000).ToString()
        End If
        '前期末
        Row.ZenkimatsuKingaku = "0"

        ' ZaiKeieiZaimuNaiyoMeisaiにRowの追加
        zaimuNaiyoMeisai.C_ZaiKeieiZaimuNaiyoMeisai.AddC_ZaiKeieiZaimuNaiyoMeisaiRow(Row)

        '-------------
        '【３】当座比率(％)
        '-------------
        Row = zaimuNaiyoMeisai.C_ZaiKeieiZaimuNaiyoMeisai.NewC_ZaiKeieiZaimuNaiyoMeisaiRow
        ' Items 3 and 4 take their numerator from tokiRangeTozashisan, whose rows live in
        ' C_ZaiKamokuZandakaAndKoteihi rather than C_ZaiGokeiKamokuZandaka. The same column name
        ' is still looked up in it.
        Row.KomokuNumber = 3
        '今期

        If (tokiRangeTozashisan.C_ZaiKamokuZandakaAndKoteihi.Count = 0) Then
        ElseIf (tokiRyudoFusai.C_ZaiGokeiKamokuZandaka.Count = 0) Then
        ElseIf (NullReplace.NDec((CType(tokiRyudoFusai.C_ZaiGokeiKamokuZandaka.Item(0), DataRow)).Item("Zandaka" & shoriTsuki.ToString & kessanAriNashi)) = 0) Then
        Else
            ' Computed like item 1, but with tokiRangeTozashisan as the numerator. Example:
            ' 800,000 / 1,000,000 × 100 gives "80".
            Row.TogetsuKingaku = ((NullReplace.NDec((CType(tokiRangeTozashisan.C_ZaiKamokuZandakaAndKoteihi.Item(0), DataRow)).Item("Zandaka" & shoriTsuki.ToString & kessanAriNashi)) _
            / NullReplace.NDec((CType(tokiRyudoFusai.C_ZaiGokeiKamokuZandaka.Item(0), DataRow)).Item("Zandaka" & shoriTsuki.ToString & kessanAriNashi))) * 100).ToString()
        End If

        '前期末
        If (zenkiRangeTozashisan.C_ZaiKamokuZandakaAndKoteihi.Count = 0) Then
        ElseIf (zenkiRyudoFusai.C_ZaiGokeiKamokuZandaka.Count = 0) Then
        ElseIf (NullReplace.NDec((CType(zenkiRyudoFusai.C_ZaiGokeiKamokuZandaka.Item(0), DataRow)).Item("Zandaka13" & kessanAriNashi)) * 100 = 0) Then
        Else
            ' The previous-period quick figure uses Zandaka13 from zenkiRangeTozashisan and
            ' zenkiRyudoFusai. It is skipped when either table is empty or the divisor is zero.
            Row.ZenkimatsuKingaku = ((NullReplace.NDec((CType(zenkiRangeTozashisan.C_ZaiKamokuZandakaAndKoteihi.Item(0), DataRow)).Item("Zandaka13" & kessanAriNashi)) _
            / NullReplace.NDec((CType(zenkiRyudoFusai.C_ZaiGokeiKamokuZandaka.Item(0), DataRow)).Item("Zandaka13" & kessanAriNashi))) * 100).ToString()
        End If

        ' ZaiKeieiZaimuNaiyoMeisaiにRowの追加
        zaimuNaiyoMeisai.C_ZaiKeieiZaimuNaiyoMeisai.AddC_ZaiKeieiZaimuNaiyoMeisaiRow(Row)

        '-------------
        '【４】当座資産－流動負債（百万円）
        '-------------
        Row = zaimuNaiyoMeisai.C_ZaiKeieiZaimuNaiyoMeisai.NewC_ZaiKeieiZaimuNaiyoMeisaiRow
        ' Item 4 pairs with item 3 as a difference, following the pattern of item 2 paired with
        ' item 1.
        Row.KomokuNumber = 4
        '今期
        If (tokiRangeTozashisan.C_ZaiKamokuZandakaAndKoteihi.Count = 0) Then
        ElseIf (tokiRyudoFusai.C_ZaiGokeiKamokuZandaka.Count = 0) Then
        Else
            ' Example: (800,000 − 1,000,000) / 1000 gives "-200". Negative results are kept, and
            ' the later truncation works on the signed value.
            Row.TogetsuKingaku = ((NullReplace.NDec((CType(tokiRangeTozashisan.C_ZaiKamokuZandakaAndKoteihi.Item(0), DataRow)).Item("Zandaka" & shoriTsuki.ToString & kessanAriNashi)) _
            - NullReplace.NDec((CType(tokiRyudoFusai.C_ZaiGokeiKamokuZandaka.Item(0), DataRow)).Item("Zandaka" & shoriTsuki.ToString & kessanAriNashi))) / 1000).ToString()
        End If

        '前期末
        Row.ZenkimatsuKingaku = "0"

        ' ZaiKeieiZaimuNaiyoMeisaiにRowの追加
        zaimuNaiyoMeisai.C_ZaiKeieiZaimuNaiyoMeisai.AddC_ZaiKeieiZaimuNaiyoMeisaiRow(Row)

        '------------
        '【５】　リ－ス、割賦購入による中長期投資可能額     (¥)
        '------------
        Row = zaimuNaiyoMeisai.C_ZaiKeieiZaimuNaiyoMeisai.NewC_ZaiKeieiZaimuNaiyoMeisaiRow
        ' Item 5 stores a verdict rather than a number. Its previous-period value is String.Empty,
        ' and the rounding loop does not touch item 5, so that text is left as is.
        Row.KomokuNumber = 5
        '今期
        '純資産
        If (tokiJunShisan.C_ZaiGokeiKamokuZandaka.Count = 0) Then
        ElseIf (tokiKoteiShisan.C_ZaiGokeiKamokuZandaka.Count = 0) Then
        Else
            '純資産 - 固定資産
            If 0 <= (NullReplace.NDec((CType(tokiJunShisan.C_ZaiGokeiKamokuZandaka.Item(0), DataRow)).Item("Zandaka" & shoriTsuki.ToString & kessanAriNashi)) _
                - NullReplace.NDec((CType(tokiKoteiShisan.C_ZaiGokeiKamokuZandaka.Item(0), DataRow)).Item("Zandaka" & shoriTsuki.ToString & kessanAriNashi))) / 1000 Then
                ' Dividing by 1000 does not change the sign, so this test holds exactly when
                ' tokiJunShisan ≥ tokiKoteiShisan. Example: 3,000,000 − 2,500,000 = 500,000, which
                ' is ≥ 0, so the value is Kanou.
                Row.TogetsuKingaku = Kanou
            Else
                ' Reached when the difference is negative, for example 2,000,000 − 2,500,000.
                Row.TogetsuKingaku = KentouYou
            End If
        End If
        '前期末
        Row.ZenkimatsuKingaku = String.Empty

        ' ZaiKeieiZaimuNaiyoMeisaiにRowの追加
        zaimuNaiyoMeisai.C_ZaiKeieiZaimuNaiyoMeisai.AddC_ZaiKeieiZaimuNaiyoMeisaiRow(Row)

        '------------
        '【６】　割賦販売による中長期投資可能額２   (¥)
        '------------
        Row = zaimuNaiyoMeisai.C_ZaiKeieiZaimuNaiyoMeisai.NewC_ZaiKeieiZaimuNaiyoMeisaiRow
        ' Item 6 gives the amount behind item 5's verdict, using the same two tables. Example:
        ' (3,000,000 − 2,500,000) / 1000 gives "500".
        Row.KomokuNumber = 6
        '今期
        '純資産
        If (tokiJunShisan.C_ZaiGokeiKamokuZandaka.Count = 0) Then
        ElseIf (tokiKoteiShisan.C_ZaiGokeiKamokuZandaka.Count = 0) Then
        Else
            '純資産 - 固定資産
            Row.TogetsuKingaku = ((NullReplace.NDec((CType(tokiJunShisan.C_ZaiGokeiKamokuZandaka.Item(0), DataRow)).Item("Zandaka" & shoriTsuki.ToString & kessanAriNashi)) _
            - NullReplace.NDec((CType(tokiKoteiShisan.C_ZaiGokeiKamokuZandaka.Item(0), DataRow)).Item("Zandaka" & shoriTsuki.ToString & kessanAriNashi))) / 1000).ToString
        End If
        '前期末
        Row.ZenkimatsuKingaku = "0"

        ' ZaiKeieiZaimuNaiyoMeisaiにRowの追加
        zaimuNaiyoMeisai.C_ZaiKeieiZaimuNaiyoMeisai.AddC_ZaiKeieiZaimuNaiyoMeisaiRow(Row)

        '------------
        '【７】　割賦販売・ＥＳによる中長期投資可能額１    (¥)
        '------------
        Row = zaimuNaiyoMeisai.C_ZaiKeieiZaimuNaiyoMeisai.NewC_ZaiKeieiZaimuNaiyoMeisaiRow
        ' Item 7 needs all four tables to have a row. If any one is empty, TogetsuKingaku stays
        ' unassigned rather than being computed from partial data.
        Row.KomokuNumber = 7
        '今期
        If (tokiJunShisan.C_ZaiGokeiKamokuZandaka.Count = 0) Then
        ElseIf (tokiRangeEigyogaiShiharaiTegata.C_ZaiKamokuZandakaAndKoteihi.Count = 0) Then
        ElseIf (tokiRangeChokikariirekin.C_ZaiKamokuZandakaAndKoteihi.Count = 0) Then
        ElseIf (tokiKoteiShisan.C_ZaiGokeiKamokuZandaka.Count = 0) Then
        Else
            '純資産 + 営業外支払手形 + 長期借入金 - 固定資産
            If 0 <= (((NullReplace.NDec((CType(tokiJunShisan.C_ZaiGokeiKamokuZandaka.Item(0), DataRow)).Item("Zandaka" & shoriTsuki.ToString & kessanAriNashi)) _
                + NullReplace.NDec((CType(tokiRangeEigyogaiShiharaiTegata.C_ZaiKamokuZandakaAndKoteihi.Item(0), DataRow)).Item("Zandaka" & shoriTsuki.ToString & kessanAriNashi))) _
                + NullReplace.NDec((CType(tokiRangeChokikariirekin.C_ZaiKamokuZandakaAndKoteihi.Item(0), DataRow)).Item("Zandaka" & shoriTsuki.ToString & kessanAriNashi))) _
                - NullReplace.NDec((CType(tokiKoteiShisan.C_ZaiGokeiKamokuZandaka.Item(0), DataRow)).Item("Zandaka" & shoriTsuki.ToString & kessanAriNashi))) / 1000 Then
                ' Kanou when tokiJunShisan + tokiRangeEigyogaiShiharaiTegata +
                ' tokiRangeChokikariirekin − tokiKoteiShisan ≥ 0. Example: 2,000,000 + 300,000 +
                ' 400,000 − 2,500,000 = 200,000, so the value is Kanou.
                Row.TogetsuKingaku = Kanou
            Else
                Row.TogetsuKingaku = KentouYou
            End If
        End If
        '前期末
        Row.ZenkimatsuKingaku = String.Empty

        ' ZaiKeieiZaimuNaiyoMeisaiにRowの追加
        zaimuNaiyoMeisai.C_ZaiKeieiZaimuNaiyoMeisai.AddC_ZaiKeieiZaimuNaiyoMeisaiRow(Row)

        '------------
        '【８】　割賦販売・ＥＳによる中長期投資可能額２   (¥)
        '------------
        Row = zaimuNaiyoMeisai.C_ZaiKeieiZaimuNaiyoMeisai.NewC_ZaiKeieiZaimuNaiyoMeisaiRow
        ' Item 8 gives the numeric amount behind item 7's verdict. It has the same four-table
        ' guard and a previous-period value of "0".
        Row.KomokuNumber = 8
        '今期

        If (tokiJunShisan.C_ZaiGokeiKamokuZandaka.Count = 0) Then
        ElseIf (tokiRangeEigyogaiShiharaiTegata.C_ZaiKamokuZandakaAndKoteihi.Count = 0) Then
        ElseIf (tokiRangeChokikariirekin.C_ZaiKamokuZandakaAndKoteihi.Count = 0) Then
        ElseIf (tokiKoteiShisan.C_ZaiGokeiKamokuZandaka.Count = 0) Then
        Else
            '純資産 + 営業外支払手形 + 長期借入金 - 固定資産
            Row.TogetsuKingaku = ((((NullReplace.NDec((CType(tokiJunShisan.C_ZaiGokeiKamokuZandaka.Item(0), DataRow)).Item("Zandaka" & shoriTsuki.ToString & kessanAriNashi)) _
                + NullReplace.NDec((CType(tokiRangeEigyogaiShiharaiTegata.C_ZaiKamokuZandakaAndKoteihi.Item(0), DataRow)).Item("Zandaka" & shoriTsuki.ToString & kessanAriNashi))) _
                + NullReplace.NDec((CType(tokiRangeChokikariirekin.C_ZaiKamokuZandakaAndKoteihi.Item(0), DataRow)).Item("Zandaka" & shoriTsuki.ToString & kessanAriNashi))) _
                - NullReplace.NDec((CType(tokiKoteiShisan.C_ZaiGokeiKamokuZandaka.Item(0), DataRow)).Item("Zandaka" & shoriTsuki.ToString & kessanAriNashi))) / 1000).ToString
        End If

        '前期末
        Row.ZenkimatsuKingaku = "0"

        ' ZaiKeieiZaimuNaiyoMeisaiにRowの追加
        zaimuNaiyoMeisai.C_ZaiKeieiZaimuNaiyoMeisai.AddC_ZaiKeieiZaimuNaiyoMeisaiRow(Row)

        '------------
        '【９】　自己資本比率（％）
        '------------
        Row = zaimuNaiyoMeisai.C_ZaiKeieiZaimuNaiyoMeisai.NewC_ZaiKeieiZaimuNaiyoMeisaiRow
        ' Item 9 is a percentage of tokiJunShisan over tokiShisan, with both a current and a
        ' previous-period value.
        Row.KomokuNumber = 9
        '今期

        If (tokiJunShisan.C_ZaiGokeiKamokuZandaka.Count = 0) Then
        ElseIf (tokiShisan.C_ZaiGokeiKamokuZandaka.Count = 0) Then
        ElseIf NullReplace.NDec((CType(tokiShisan.C_ZaiGokeiKamokuZandaka.Item(0), DataRow)).Item("Zandaka" & shoriTsuki.ToString & kessanAriNashi)) = 0 Then
        Else
            ' Example: 2,000,000 / 8,000,000 × 100 gives "25". The zero check on tokiShisan above
            ' prevents division by zero.
            Row.TogetsuKingaku = ((NullReplace.NDec((CType(tokiJunShisan.C_ZaiGokeiKamokuZandaka.Item(0), DataRow)).Item("Zandaka" & shoriTsuki.ToString & kessanAriNashi)) _
            / NullReplace.NDec((CType(tokiShisan.C_ZaiGokeiKamokuZandaka.Item(0), DataRow)).Item("Zandaka" & shoriTsuki.ToString & kessanAriNashi))) * 100).ToString
        End If

        '前期末
        If (zenkiJunShisan.C_ZaiGokeiKamokuZandaka.Count = 0) Then
        ElseIf (zenkiShisan.C_ZaiGokeiKamokuZandaka.Count = 0) Then
        ElseIf NullReplace.NDec((CType(zenkiShisan.C_ZaiGokeiKamokuZandaka.Item(0), DataRow)).Item("Zandaka13" & kessanAriNashi)) = 0 Then
        Else
            ' Previous-period counterpart using Zandaka13 and the zenki tables.
            Row.ZenkimatsuKingaku = ((NullReplace.NDec((CType(zenkiJunShisan.C_ZaiGokeiKamokuZandaka.Item(0), DataRow)).Item("Zandaka13" & kessanAriNashi)) _
            / NullReplace.NDec((CType(zenkiShisan.C_ZaiGokeiKamokuZandaka.Item(0), DataRow)).Item("Zandaka13" & kessanAriNashi))) * 100).ToString
        End If

        ' ZaiKeieiZaimuNaiyoMeisaiにRowの追加
        zaimuNaiyoMeisai.C_ZaiKeieiZaimuNaiyoMeisai.AddC_ZaiKeieiZaimuNaiyoMeisaiRow(Row)

        '------------------------
        '【１０】  1人当たりの有形固定資産（千円）
        '------------------------
        Row = zaimuNaiyoMeisai.C_ZaiKeieiZaimuNaiyoMeisai.NewC_ZaiKeieiZaimuNaiyoMeisaiRow
        ' Item 10 divides by the headcount parameters instead of by a balance. A zero headcount
        ' skips the figure.
        Row.KomokuNumber = 10
        '今期
        If (tokiYukeiKoteiShisan.C_ZaiGokeiKamokuZandaka.Count = 0) Then
        ElseIf (tokiZenshaNinzuSu = 0) Then
        Else
            ' Example: 12,000,000 / 8 = 1,500,000, then / 1000 gives "1500". The division order
            ' does not change the result.
            Row.TogetsuKingaku = ((NullReplace.NDec((CType(tokiYukeiKoteiShisan.C_ZaiGokeiKamokuZandaka.Item(0), DataRow)).Item("Zandaka" & shoriTsuki.ToString & kessanAriNashi)) _
            / tokiZenshaNinzuSu) / 1000).ToString()
        End If
        '前期末
        If (zenkiYukeiKoteiShisan.C_ZaiGokeiKamokuZandaka.Count = 0) Then
        ElseIf (zenkiZenshaNinzuSu = 0) Then
        Else
            ' Uses zenkiZenshaNinzuSu for the previous period, so the two periods can have
            ' different headcounts.
            Row.ZenkimatsuKingaku = ((NullReplace.NDec((CType(zenkiYukeiKoteiShisan.C_ZaiGokeiKamokuZandaka.Item(0), DataRow)).Item("Zandaka13" & kessanAriNashi)) _
            / zenkiZenshaNinzuSu) / 1000).ToString()
        End If

        ' ZaiKeieiZaimuNaiyoMeisaiにRowの追加
        zaimuNaiyoMeisai.C_ZaiKeieiZaimuNaiyoMeisai.AddC_ZaiKeieiZaimuNaiyoMeisaiRow(Row)

        '----------------------------------------------------------------------------
        '各項目の切り捨て
        '----------------------------------------------------------------------------
        For i As Integer = 0 To zaimuNaiyoMeisai.C_ZaiKeieiZaimuNaiyoMeisai.Count - 1
            ' Selects the precision by KomokuNumber: ratio items 1, 3 and 9 keep 2 decimals;
            ' amount items 2, 4, 6, 8 and 10 keep 0 decimals. Items 5 and 7 are left alone because
            ' their text is a verdict, not a number.
            If zaimuNaiyoMeisai.C_ZaiKeieiZaimuNaiyoMeisai.Item(i).KomokuNumber = 1 OrElse _
                    zaimuNaiyoMeisai.C_ZaiKeieiZaimuNaiyoMeisai.Item(i).KomokuNumber = 3 OrElse _
                    zaimuNaiyoMeisai.C_ZaiKeieiZaimuNaiyoMeisai.Item(i).KomokuNumber = 9 Then
                ' The stored text is parsed back to Decimal through NullReplace.NDec, passed to
                ' RoundDown with 2 decimals, and written back as text. For example, 33.3333
                ' becomes 33.33.
                zaimuNaiyoMeisai.C_ZaiKeieiZaimuNaiyoMeisai.Item(i).TogetsuKingaku = Framework.Library.Math.RoundDown(NullReplace.NDec(zaimuNaiyoMeisai.C_ZaiKeieiZaimuNaiyoMeisai.Item(i).TogetsuKingaku), 2).ToString
                ' The same treatment for the previous-period column.
                zaimuNaiyoMeisai.C_ZaiKeieiZaimuNaiyoMeisai.Item(i).ZenkimatsuKingaku = Framework.Library.Math.RoundDown(NullReplace.NDec(zaimuNaiyoMeisai.C_ZaiKeieiZaimuNaiyoMeisai.Item(i).ZenkimatsuKingaku), 2).ToString

            ElseIf zaimuNaiyoMeisai.C_ZaiKeieiZaimuNaiyoMeisai.Item(i).KomokuNumber = 2 OrElse _
                    zaimuNaiyoMeisai.C_ZaiKeieiZaimuNaiyoMeisai.Item(i).KomokuNumber = 4 OrElse _
                    zaimuNaiyoMeisai.C_ZaiKeieiZaimuNaiyoMeisai.Item(i).KomokuNumber = 6 OrElse _
                    zaimuNaiyoMeisai.C_ZaiKeieiZaimuNaiyoMeisai.Item(i).KomokuNumber = 8 OrElse _
                    zaimuNaiyoMeisai.C_ZaiKeieiZaimuNaiyoMeisai.Item(i).KomokuNumber = 10 Then
                ' Zero decimal places, so the value is cut to a whole number. For example, 1800.5
                ' becomes 1800.
                zaimuNaiyoMeisai.C_ZaiKeieiZaimuNaiyoMeisai.Item(i).TogetsuKingaku = Framework.Library.Math.RoundDown(NullReplace.NDec(zaimuNaiyoMeisai.C_ZaiKeieiZaimuNaiyoMeisai.Item(i).TogetsuKingaku), 0).ToString
                ' The same treatment for the previous-period column. For items 2, 4, 6 and 8 this
                ' column holds "0".
                zaimuNaiyoMeisai.C_ZaiKeieiZaimuNaiyoMeisai.Item(i).ZenkimatsuKingaku = Framework.Library.Math.RoundDown(NullReplace.NDec(zaimuNaiyoMeisai.C_ZaiKeieiZaimuNaiyoMeisai.Item(i).ZenkimatsuKingaku), 0).ToString
            End If
        Next
        '----------------------------------------------------------------------------

    End Sub
#End Region

End Class
#End Region
#End Region
#Region "  NameSpace終端 "
#End Region
