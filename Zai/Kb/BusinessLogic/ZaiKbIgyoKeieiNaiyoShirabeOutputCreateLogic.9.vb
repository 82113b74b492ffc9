' Builds two detail tables for a medical-business review report. The first is a thirteen-row
' monthly revenue sheet that mixes actual months with forecasts scaled from the prior period. The
' second is a seven-row estimated-income sheet that splits amounts into insurance, self-pay and
' total columns. Both methods read shared class-level rows (current and prior period balances, the
' month table, output style, allocation rates), each read at index 0, so those rows must hold at
' least one row. Each method appends rows to the table it is given and returns it, and may set the
' shared isOutputFlag to True; neither resets it.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Math = Jalnorex.Ixvorio.Framework.Library.Math

'-------------------------------------------------------------------------------
'-- 関数名：ZaiKbIgyoKeieiNaiyoShirabeOutputCreateLogic
'-- 機能：クラス定義
'-- 戻り値：
'-- 備考：
'-------------------------------------------------------------------------------
Partial Public Class ZaiKbIgyoKeieiNaiyoShirabeOutputCreateLogic
  Inherits BusinessLogicBase

#Region "参照用基礎テーブル変数属性"
#End Region

#Region "出力条件変数属性"
#End Region

#Region "帳票出力用基礎テーブル変数属性"
#End Region

#Region "Privateメソッド"

  '-------------------------------------------------------------------------------
  '-- 機能：医業収益計画経過及び今後見込み明細に項目をセットする
  '-- 戻り値：医業収益計画経過及び今後見込み明細 As CZaiIgyoShuekiKeikatoMikomiMeisaiData
  '-- 備考：
  '-------------------------------------------------------------------------------
  Private Function SetIgyoShuekiKeikatoMikomiMeisaiData(ByVal userContext As UserContextData, _
   ByVal tsukisu As Integer, ByVal igyoShuekiKeikatoMikomiMeisaiData As CZaiIgyoShuekiKeikatoMikomiMeisaiData) As CZaiIgyoShuekiKeikatoMikomiMeisaiData

    ' Fills rows 1 to 13 of the revenue sheet: rows 1 to 12 are months and row 13 is their
    ' average. tsukisu is the number of actual months, and months after it are forecast from the
    ' prior period's pattern. The arrays run from 0 to 13, so index 0 holds the forecast full-year
    ' total and indexes 1 to 13 match the row numbers.
    Const JUNBI_KOMOKU_KAZU As Integer = 13
    Dim dateUtility As New DateUtil
    '経過月総額
    Dim keikaToGetsuKingaku(JUNBI_KOMOKU_KAZU) As Decimal
    '経過項見込額
    Dim keikaMikomiKingaku(JUNBI_KOMOKU_KAZU) As Decimal
    '経過項前期
    Dim keikaZenKingaku(JUNBI_KOMOKU_KAZU) As Decimal
    '経過項累計金額
    Dim keikaRuiKinaku(JUNBI_KOMOKU_KAZU) As Decimal
    '経過項前期累計
    Dim keikaZenRuiKinaku(JUNBI_KOMOKU_KAZU) As Decimal
    '経過項前期対比
    Dim keikaZenTaihi(JUNBI_KOMOKU_KAZU) As Decimal
    '経過項累計対比
    Dim keikaZenRuiTaihi(JUNBI_KOMOKU_KAZU) As Decimal
    '決算仕訳の有無による列名の接尾語
    Dim gokeiKingaku As String
    Dim keikaToGetsu As CZaiIgyoShuekiKeikatoMikomiMeisaiData.C_ZaiIgyoShuekiKeikatoMikomiMeisaiRow
    '月平均算出の月数
    Dim sum As Integer

    ' Column names are built as prefix + month number + this suffix, so "Zandaka6KessanNashi" is
    ' read when the setting is False and "Zandaka6" when it is True.
    If outputStyleDataRow.KbKeieiShirabeKessanShiwakeKbn = False Then
      gokeiKingaku = "KessanNashi"
    ElseIf outputStyleDataRow.KbKeieiShirabeKessanShiwakeKbn = True Then
      gokeiKingaku = ""
    End If

    ' (1-1)[1]当期発生額   1月は[1]　　　2月は[2]　　　3月は[3]　　　　　　　・・・　　　12月は[12]
    ' (2-1)[3]前期発生額　  2月は  1月を直接転記　　  3月は[2]　　　4月は[3]         12月は[11]　　　1月は[12]
    ' (3-1)[1], [12]　同月、翌月累計額　※税引き前利益が算出されている場合のみ、　一部上記(1-1)の計算がみなし計算に変わる場合がある
    ' (4-1)[1]　同月発生額を直接転記
    ' (5-1)[2]、[12]　同月、翌月累計額  （当期発生額累計)　[2] = [1] + [2]　[3] = [2] + [3]
    ' (6-1)[1]　同月発生額を直接転記
    ' (7)[3]前期比較額

    If NDec(zenkiJunUriageDataRow(0).Item("Zandaka" + tsukisu.ToString + gokeiKingaku)) <> 0 Then
      ' 　≪【⑩実績】上記④同月累計額の当期発生額 ÷ 　　　　　　　　　　　 【⑧前期】上記⑥累計額の当期発生額累計　　 ×　　【④前期】上記末日残　　≫　　⇒[1]
      ' 　≪【⑩実績】[1] ÷ 　　　　　　　　　　　 【 ⑧前期】[2]　　 ×　　【④前期】[3]　　≫
      keikaMikomiKingaku(0) = Math.RoundDown(NDec(zenkiJunUriageDataRow(0).Item("Zandaka13" + gokeiKingaku)) * NDec(tokiJunUriageDataRow(0).Item("Zandaka" + tsukisu.ToString + gokeiKingaku)) / NDec(zenkiJunUriageDataRow(0).Item("Zandaka" + tsukisu.ToString + gokeiKingaku)), 0)
    Else
      keikaMikomiKingaku(0) = 0
    End If

    ' keikaMikomiKingaku(0) is the forecast full-year total: the prior full-year balance × the
    ' current cumulative ÷ the prior cumulative, truncated. For example, 1,200 × 660 ÷ 600 =
    ' 1,320. When that total is 0, every monthly forecast below is 0.
    If keikaMikomiKingaku(0) = 0 Then
      For i As Integer = 1 To JUNBI_KOMOKU_KAZU
        keikaMikomiKingaku(i) = 0
      Next
    Else
      ' Each month gets a share of the still-unearned forecast, in proportion to that month's
      ' prior-period amount over the prior period's remaining total. Continuing the example, with
      ' a prior month 7 of 100: (1,320 − 660) × 100 ÷ (1,200 − 600) = 110. Forecasts are also
      ' computed for months up to tsukisu, but those are replaced by actuals below.
      For i As Integer = 1 To JUNBI_KOMOKU_KAZU
        ' (2)([11],累計)×　　【⑩実績】上記④同月累計額の当期発生額　－　【⑧前期】上記⑥累計額の当期発生額累計　　　　　　　　　　　÷　　　　　　12－実績月
        ' (2-1)(3-1)　≪ 【 ⑧前期】[3]×【②実績】同月発生額 － 【⑩実績】[1]（同月累計額 － 　当期発生額　　　　　　　　　　　 　　　　　　　 ÷　　　最新月－実績月　⇒[2]
        ' (3-1)　≪ 【 ⑧前期】[3]×【②実績】１－３月発生額（３月までの計）－ 【⑩実績】[1] ( 同月累計額12月累計額 － 　当期発生額　　　　　　　　　　　 　　　　　　　 ÷　　　最新月－実績月　　《2014.09.16 START 1-1_連番 330　対応》
        If NDec(zenkiJunUriageDataRow(0).Item("Zandaka13" + gokeiKingaku)) - NDec(zenkiJunUriageDataRow(0).Item("Zandaka" + tsukisu.ToString + gokeiKingaku)) <> 0 Then
          ' 【 ⑧前期】([11],累計)×【②実績】(([1]+[2]月までの計)月まで－　　　（[11]累計－[12]累計)
          keikaMikomiKingaku(i) = Math.RoundDown( _
           (keikaMikomiKingaku(0) - NDec(tokiJunUriageDataRow(0).Item("Zandaka" + tsukisu.ToString + gokeiKingaku))) * _
             NDec(zenkiJunUriageDataRow(0).Item("HasseiGaku" + i.ToString + gokeiKingaku)) / _
              (NDec(zenkiJunUriageDataRow(0).Item("Zandaka13" + gokeiKingaku)) - NDec(zenkiJunUriageDataRow(0).Item("Zandaka" + tsukisu.ToString + gokeiKingaku))) _
               , 0)

        Else
          ' When the prior full-year balance equals the prior cumulative, the prior period had
          ' nothing left to spread, so the forecast is 0.
          keikaMikomiKingaku(i) = 0
        End If
      Next
    End If

    ' sum is the divisor for the row-13 average. It is 12 when the prior period has a full-year
    ' figure or tsukisu is 13. Otherwise the forecasts are 0, so only the tsukisu actual months
    ' are averaged: for example, 8 actual months summing 800 give 100.
    If NDec(zenkiJunUriageDataRow(0).Item("Zandaka13" + gokeiKingaku)) <> 0 OrElse tsukisu = 13 Then
      sum = 12
    Else
      sum = tsukisu
    End If

    For i As Integer = 1 To JUNBI_KOMOKU_KAZU
      ' Each pass builds one new row and appends it at the end of the loop body, so rows are added
      ' in order 1 to 13.
      keikaToGetsu = igyoShuekiKeikatoMikomiMeisaiData.C_ZaiIgyoShuekiKeikatoMikomiMeisai.NewC_ZaiIgyoShuekiKeikatoMikomiMeisaiRow()

      '項目No
      keikaToGetsu.KomokuNumber = i

      ' Looks up the active month-table row for period 1 and month i. When none is found, rows 1
      ' to 12 get no era and their amounts are zeroed further down, while row 13 is always filled.
      tsukisuDataRow = CType(tokiTsukisuData.C_ZaiTsukisu.Select(String.Format("KiKbn = 1 AND Tsukisu = {0} AND YukoKbn = True", i)), CZaiTsukisuData.C_ZaiTsukisuRow())

      Select Case i
        Case 13
          keikaToGetsu.KeikaEra = String.Empty
          keikaToGetsu.KeikaNen = 0
          keikaToGetsu.KeikaTsuki = 0
        Case Else
          If tsukisuDataRow.Length <> 0 Then
            ' Era, year and month are taken from the month's end date (KikanTo) converted to the
            ' Japanese calendar.
            Dim era As Framework.Library.JapaneseEra = dateUtility.ToJapaneseEra(tsukisuDataRow(0).KikanTo)
            keikaToGetsu.KeikaEra = era.Era
            keikaToGetsu.KeikaNen = era.Year
            keikaToGetsu.KeikaTsuki = era.Month
          End If
      End Select

      Select Case i
        Case 1
          '　　　　(1-1)	(4-1) [1]当期発生額  同月発生額を直接転記
          keikaToGetsuKingaku(i) = NDec(tokiJunUriageDataRow(0).Item("HasseiGaku1" + gokeiKingaku))
          keikaToGetsu.KeikaToGetsuKingaku = keikaToGetsuKingaku(i)
        ' Month 12 also absorbs period 13. With 11 or fewer actual months it is forecast 12 plus
        ' forecast 13. At 13 actual months it is actual 12 plus actual 13, and at exactly 12 it is
        ' actual 12 alone.
        Case 12
          If tsukisu <= 11 Then
            '値引当期発生額と同様の方法で算出
            keikaToGetsuKingaku(i) = keikaMikomiKingaku(12) + keikaMikomiKingaku(13)
          ElseIf tsukisu = 12 Then
            keikaToGetsuKingaku(i) = NDec(tokiJunUriageDataRow(0).Item("HasseiGaku12" + gokeiKingaku))
          ElseIf tsukisu = 13 Then
            keikaToGetsuKingaku(i) = NDec(tokiJunUriageDataRow(0).Item("HasseiGaku12" + gokeiKingaku)) + _
             NDec(tokiJunUriageDataRow(0).Item("HasseiGaku13" + gokeiKingaku))
          End If
          keikaToGetsu.KeikaToGetsuKingaku = keikaToGetsuKingaku(i)
        Case 13
          ' Row 13 averages the twelve month values already stored in this loop, so it relies on
          ' rows 1 to 12 being processed first. Month values zeroed for lack of a month-table row
          ' are averaged as 0.
          keikaToGetsuKingaku(i) = (keikaToGetsuKingaku(1) + keikaToGetsuKingaku(2) + keikaToGetsuKingaku(3) + _
            keikaToGetsuKingaku(4) + keikaToGetsuKingaku(5) + keikaToGetsuKingaku(6) + _
             keikaToGetsuKingaku(7) + keikaToGetsuKingaku(8) + keikaToGetsuKingaku(9) + _
              keikaToGetsuKingaku(10) + keikaToGetsuKingaku(11) + keikaToGetsuKingaku(12)) / _
               New Decimal(sum)
          keikaToGetsu.KeikaToGetsuKingaku = keikaToGetsuKingaku(i)
        Case Else
          If i <= tsukisu Then
            ' Month amounts come from the per-month HasseiGaku columns, while the cumulative
            ' column below reads the Zandaka balances.
            keikaToGetsuKingaku(i) = NDec(tokiJunUriageDataRow(0).Item("HasseiGaku" + i.ToString + gokeiKingaku))
          Else
            keikaToGetsuKingaku(i) = keikaMikomiKingaku(i)
          End If
          keikaToGetsu.KeikaToGetsuKingaku = keikaToGetsuKingaku(i)
      End Select

      ' The zeroing also clears the array entry, so the row-13 average, the ratio and isOutputFlag
      ' all see 0 for months with no month-table row.
      If i <> 13 AndAlso tsukisuDataRow.Length = 0 Then
        '月情報を読んでいない場合は表示項目なしとする
        keikaToGetsuKingaku(i) = 0
        keikaToGetsu.KeikaToGetsuKingaku = Decimal.Zero
      End If


      '------------------------------------------------------------------------------------------------
      Select Case i
        ' The prior-period month 12 likewise includes period 13.
        Case 12
          '   (3)(4-1)　(5-1)　 [12],終わり
          '前期値の読込
          keikaZenKingaku(i) = NDec(zenkiJunUriageDataRow(0).Item("HasseiGaku12" + gokeiKingaku)) + NDec(zenkiJunUriageDataRow(0).Item("HasseiGaku13" + gokeiKingaku))
          '項目　前期発生額　値設定
          keikaToGetsu.KeikaZenKingaku = keikaZenKingaku(i)
        ' The prior-period average always divides by 12, unlike the current-period average, which
        ' may divide by tsukisu.
        Case 13
          '   (3)(4-1)　(5-1)　 [13],終わり
          keikaZenKingaku(i) = (keikaZenKingaku(1) + keikaZenKingaku(2) + keikaZenKingaku(3) + _
           keikaZenKingaku(4) + keikaZenKingaku(5) + keikaZenKingaku(6) + _
            keikaZenKingaku(7) + keikaZenKingaku(8) + keikaZenKingaku(9) + _
             keikaZenKingaku(10) + keikaZenKingaku(11) + keikaZenKingaku(12)) / _
              New Decimal(12)
          '項目　前期発生額　値設定
          keikaToGetsu.KeikaZenKingaku = keikaZenKingaku(i)
        Case Else
          '前期値の読込
          keikaZenKingaku(i) = NDec(zenkiJunUriageDataRow(0).Item("HasseiGaku" + i.ToString + gokeiKingaku))
          '項目　前期発生額　値設定
          keikaToGetsu.KeikaZenKingaku = keikaZenKingaku(i)
      End Select

      If i <> 13 AndAlso tsukisuDataRow.Length = 0 Then
        '月情報を読んでいない場合は表示項目なしとする
        keikaZenKingaku(i) = 0
        keikaToGetsu.KeikaZenKingaku = Decimal.Zero
      End If

      ' (5-1)
      '(1)[14]経過項前期対比
      If keikaZenKingaku(i) = 0 Then
        ' When the prior month amount is 0, the ratio keeps its array default of 0.
        keikaZenKingaku(i) = 0
      Else
        ' The ratio is a percentage truncated to two decimals and capped at 9999.99. For example,
        ' 150 against 100 gives 150.00, and 25,000 against 2 gives 1,250,000, which is shown as
        ' 9999.99.
        keikaZenTaihi(i) = Math.RoundDown(keikaToGetsuKingaku(i) * 100 / keikaZenKingaku(i), 2)
        If 10000 <= keikaZenTaihi(i) Then
          keikaZenTaihi(i) = 9999.99D
        End If
      End If
      keikaToGetsu.KeikaZenTaihi = keikaZenTaihi(i)

      ' The cumulative column holds actual balances up to tsukisu. After that it is a running
      ' total of the previous cumulative plus the month's forecast, but only when the prior
      ' full-year figure is nonzero; otherwise it is 0. For example, a cumulative of 660 at month
      ' 6 plus a forecast of 110 gives 770 for month 7.
      Select Case i
        Case 1
          '　・１～［実績月数］月まで（4-1）
          '４－１．実績月の場合

          ''経過項累計金額
          keikaRuiKinaku(i) = NDec(tokiJunUriageDataRow(0).Item("Zandaka" + i.ToString + gokeiKingaku))

          '項目　累計金額　値設定
          keikaToGetsu.KeikaRuiKinaku = keikaRuiKinaku(i)
        ' Within the actual months, month 12 reads the balance for tsukisu, so at 13 actual months
        ' it reads Zandaka13 and includes period 13.
        Case 12
          '　・［実績月数］月までと［実績月数＋１］月からの［12月］
          If i <= tsukisu Then
            ''経過項累計金額
            keikaRuiKinaku(i) = NDec(tokiJunUriageDataRow(0).Item("Zandaka" + tsukisu.ToString + gokeiKingaku))
          Else
            '　・［実績月数＋１］月からの［12月］（4-1）
            If Decimal.Zero <> NDec(zenkiJunUriageDataRow(0).Item("Zandaka13" + gokeiKingaku)) AndAlso tsukisu < i Then
              ''経過項累計金額
              keikaRuiKinaku(i) = keikaRuiKinaku(i - 1) + keikaToGetsuKingaku(i)
            Else
              keikaRuiKinaku(i) = 0
            End If
          End If

          '項目　累計金額　値設定
          keikaToGetsu.KeikaRuiKinaku = keikaRuiKinaku(i)
        ' Row 13 is an average row and carries no cumulative amount, so its cumulative ratio also
        ' ends up 0.
        Case 13
          '項目　累計金額　値設定
          keikaToGetsu.KeikaRuiKinaku = Decimal.Zero
        Case Else
          '　・［実績月数］月までと［実績月数＋１］月からの［12月］
          If i <= tsukisu Then
            ''経過項累計金額
            keikaRuiKinaku(i) = NDec(tokiJunUriageDataRow(0).Item("Zandaka" + i.ToString + gokeiKingaku))
          Else
            '　・［実績月数＋１］月からの［12月］（4-1）
            If Decimal.Zero <> NDec(zenkiJunUriageDataRow(0).Item("Zandaka13" + gokeiKingaku)) AndAlso tsukisu < i Then
              ''経過項累計金額
              keikaRuiKinaku(i) = keikaRuiKinaku(i - 1) + keikaToGetsuKingaku(i)
            Else
              keikaRuiKinaku(i) = 0
            End If
          End If

          '項目　累計金額　値設定
          keikaToGetsu.KeikaRuiKinaku = keikaRuiKinaku(i)
      End Select

      If i <> 13 AndAlso tsukisuDataRow.Length = 0 Then
        '月情報を読んでいない場合は表示項目なしとする
        keikaRuiKinaku(i) = 0
        keikaToGetsu.KeikaRuiKinaku = Decimal.Zero
      End If


      '(7-1)　累計前期比較額
      ''項目　累計前期　値設定
      If i <> 13 AndAlso tsukisuDataRow.Length = 0 Then
        ' For the prior cumulative, month 12 takes the prior full-year balance Zandaka13, row 13
        ' is 0, and other months take the prior balance for that month.
        keikaZenRuiKinaku(i) = 0
        keikaToGetsu.KeikaZenRuiKinaku = Decimal.Zero
      ElseIf i = 12 Then
        keikaZenRuiKinaku(i) = NDec(zenkiJunUriageDataRow(0).Item("Zandaka13" + gokeiKingaku))
        keikaToGetsu.KeikaZenRuiKinaku = keikaZenRuiKinaku(i)
      ElseIf i = 13 Then
        keikaZenRuiKinaku(i) = 0
        keikaToGetsu.KeikaZenRuiKinaku = Decimal.Zero
      Else
        keikaZenRuiKinaku(i) = NDec(zenkiJunUriageDataRow(0).Item("Zandaka" + i.ToString + gokeiKingaku))
        keikaToGetsu.KeikaZenRuiKinaku = keikaZenRuiKinaku(i)
      End If

      '(6)項目　累計前期対比
      If keikaZenRuiKinaku(i) = 0 Then
        keikaZenRuiTaihi(i) = 0
      Else
        ' Uses the same truncation to two decimals and the same 9999.99 cap as the monthly ratio.
        keikaZenRuiTaihi(i) = Math.RoundDown(keikaRuiKinaku(i) * 100 / keikaZenRuiKinaku(i), 2)
        If 10000 <= keikaZenRuiTaihi(i) Then
          keikaZenRuiTaihi(i) = 9999.99D
        End If
      End If
      keikaToGetsu.KeikaZenRuiTaihi = keikaZenRuiTaihi(i)

      '「*」マークの読込
      If i <> 13 AndAlso tsukisuDataRow.Length = 0 Then
        keikaToGetsu.MikomiKbn = String.Empty
      Else
        ' "*" marks months shown as forecasts: only months 1 to 12 after tsukisu, and only when
        ' the prior full-year figure is nonzero. This is the same condition under which forecast
        ' cumulatives are built.
        If Decimal.Zero <> NDec(zenkiJunUriageDataRow(0).Item("Zandaka13" + gokeiKingaku)) AndAlso i <= 12 AndAlso tsukisu < i Then
          keikaToGetsu.MikomiKbn = "*"
        Else
          keikaToGetsu.MikomiKbn = String.Empty
        End If
      End If


      '項目データセット処理
      igyoShuekiKeikatoMikomiMeisaiData.C_ZaiIgyoShuekiKeikatoMikomiMeisai.AddC_ZaiIgyoShuekiKeikatoMikomiMeisaiRow(keikaToGetsu)
    Next

    ' Sets the shared isOutputFlag when any of the four amount columns is nonzero in any row. Once
    ' True it stays True, including through the second method.
    For i As Integer = 1 To JUNBI_KOMOKU_KAZU
      If isOutputFlag = False Then
        If keikaToGetsuKingaku(i) = 0 Then
        Else
          isOutputFlag = True
        End If
        If keikaZenKingaku(i) = 0 Then
        Else
          isOutputFlag = True
        End If
        If keikaRuiKinaku(i) = 0 Then
        Else
          isOutputFlag = True
        End If
        If keikaZenRuiKinaku(i) = 0 Then
        Else
          isOutputFlag = True
        End If
      End If
    Next

    ' Returns the same table that was passed in, now holding thirteen more rows.
    Return igyoShuekiKeikatoMikomiMeisaiData
  End Function

  '-------------------------------------------------------------------------------
  '-- 機能：医業推定所得算出明細に項目をセットする
  '-- 戻り値：医業推定所得算出明細 As CZaiIgyoSuiteiShotokuKeisanMeisaiData
  '-- 備考：
  '-------------------------------------------------------------------------------
  Private Function SetIgyoSuiteiShotokuKeisanMeisaiData(ByVal userContext As UserContextData, _
   ByVal tsukisu As Integer, ByVal igyoSuiteiShotokuKeisanMeisaiData As CZaiIgyoSuiteiShotokuKeisanMeisaiData) As CZaiIgyoSuiteiShotokuKeisanMeisaiData

    ' Fills seven rows of the estimated-income sheet, each with insurance, self-pay and total
    ' columns. The loop must run in order, because later rows read array entries and the tier
    ' values set by earlier rows. Array index 0 is unused.
    Const JUNBI_KOMOKU_KAZU As Integer = 7

    Dim suiHokenKingaku(JUNBI_KOMOKU_KAZU) As Decimal
    Dim suiJiyuKingaku(JUNBI_KOMOKU_KAZU) As Decimal
    Dim suiGokeiKingaku(JUNBI_KOMOKU_KAZU) As Decimal
    Dim hyojunKoDokufuHikiKingaku As Decimal
    Dim tsumits As Decimal
    Dim gokeiKingaku As String
    Dim suiItem As CZaiIgyoSuiteiShotokuKeisanMeisaiData.C_ZaiIgyoSuiteiShotokuKeisanMeisaiRow

    ' Same column-suffix rule as the revenue sheet.
    If outputStyleDataRow.KbKeieiShirabeKessanShiwakeKbn = False Then
      gokeiKingaku = "KessanNashi"
    ElseIf outputStyleDataRow.KbKeieiShirabeKessanShiwakeKbn = True Then
      gokeiKingaku = ""
    End If

    Dim tokiRangeIgyoSonotaShuekiDtlTougetsuZandaka As Decimal = NDec(tokiRangeIgyoSonotaShuekiDataRow(0).Item("Zandaka" + tsukisu.ToString + gokeiKingaku))
    Dim zenkiRangeIgyoSonotaShuekiDtlTougetsuZandaka As Decimal = NDec(zenkiRangeIgyoSonotaShuekiDataRow(0).Item("Zandaka" + tsukisu.ToString + gokeiKingaku))
    Dim zenkiRangeIgyoSonotaShuekiDtlMasshyuZandaka As Decimal = NDec(zenkiRangeIgyoSonotaShuekiDataRow(0).Item("Zandaka13" + gokeiKingaku))
    ' The self-pay base is other income plus self-pay inpatient and outpatient. It is taken as the
    ' current cumulative to tsukisu (tokiKeisanm), the prior cumulative to tsukisu (zenkikeisanm)
    ' and the prior full year (zenkikeisannm).
    Dim tokiKeisanm As Decimal = tokiRangeIgyoSonotaShuekiDtlTougetsuZandaka + _
    NDec(tokiRangeIgyoJiyushinryoNyuinDataRow(0).Item("Zandaka" + tsukisu.ToString + gokeiKingaku)) + _
     NDec(tokiRangeIgyoJiyushinryoGairaiDataRow(0).Item("Zandaka" + tsukisu.ToString + gokeiKingaku))
    Dim zenkikeisanm As Decimal = zenkiRangeIgyoSonotaShuekiDtlTougetsuZandaka + _
    NDec(zenkiRangeIgyoJiyushinryoNyuinDataRow(0).Item("Zandaka" + tsukisu.ToString + gokeiKingaku)) + _
     NDec(zenkiRangeIgyoJiyushinryoGairaiDataRow(0).Item("Zandaka" + tsukisu.ToString + gokeiKingaku))
    Dim zenkikeisannm As Decimal = zenkiRangeIgyoSonotaShuekiDtlMasshyuZandaka + _
     NDec(zenkiRangeIgyoJiyushinryoNyuinDataRow(0).Item("Zandaka13" + gokeiKingaku)) + _
      NDec(zenkiRangeIgyoJiyushinryoGairaiDataRow(0).Item("Zandaka13" + gokeiKingaku))

    ' bunsi, bunbo and bunnsi are the same three figures for a broader base, other income plus
    ' JunUriage, and feed the total column of row 2.
    Dim bunsi As Decimal = NDec(tokiRangeIgyoSonotaShuekiDataRow(0).Item("Zandaka" + tsukisu.ToString + gokeiKingaku)) + _
        NDec(tokiJunUriageDataRow(0).Item("Zandaka" + tsukisu.ToString + gokeiKingaku))
    Dim bunbo As Decimal = NDec(zenkiRangeIgyoSonotaShuekiDataRow(0).Item("Zandaka" + tsukisu.ToString + gokeiKingaku)) + _
        NDec(zenkiJunUriageDataRow(0).Item("Zandaka" + tsukisu.ToString + gokeiKingaku))
    Dim bunnsi As Decimal = NDec(zenkiRangeIgyoSonotaShuekiDataRow(0).Item("Zandaka13" + gokeiKingaku)) + _
        NDec(zenkiJunUriageDataRow(0).Item("Zandaka13" + gokeiKingaku))

    For i As Integer = 1 To JUNBI_KOMOKU_KAZU
      suiItem = igyoSuiteiShotokuKeisanMeisaiData.C_ZaiIgyoSuiteiShotokuKeisanMeisai.NewC_ZaiIgyoSuiteiShotokuKeisanMeisaiRow()

      '項目No
      suiItem.KomokuNumber = i

      ' Row 1 holds current cumulative actuals: insurance from the two insurance rows, self-pay
      ' from the three self-pay rows, and the total is their sum.
      If i = 1 Then
        suiHokenKingaku(1) = NDec(tokiRangeIgyoHokenshinryoNyuinDataRow(0).Item("Zandaka" + tsukisu.ToString + gokeiKingaku)) + _
         NDec(tokiRangeIgyoHokenshinryoGairaiDataRow(0).Item("Zandaka" + tsukisu.ToString + gokeiKingaku))
        '項目　水保険額　値設定
        suiItem.SuiHokenKingaku = suiHokenKingaku(1)

        suiJiyuKingaku(1) = _
          NDec(tokiRangeIgyoSonotaShuekiDataRow(0).Item("Zandaka" + tsukisu.ToString + gokeiKingaku)) + _
           NDec(tokiRangeIgyoJiyushinryoNyuinDataRow(0).Item("Zandaka" + tsukisu.ToString + gokeiKingaku)) + _
            NDec(tokiRangeIgyoJiyushinryoGairaiDataRow(0).Item("Zandaka" + tsukisu.ToString + gokeiKingaku))
        '項目　水自由額　値設定
        suiItem.SuiJiyuKingaku = suiJiyuKingaku(1)

        '(1)-1　水合計額
        suiGokeiKingaku(1) = suiHokenKingaku(1) + suiJiyuKingaku(1)
        '項目　水合計額　値設定
        suiItem.SuiGokeiKingaku = suiGokeiKingaku(1)

      ElseIf i = 2 Then
        ' Row 2 projects to a full year: the prior full year × the current cumulative ÷ the prior
        ' cumulative, truncated. For example, 12,000,000 × 7,000,000 ÷ 6,000,000 = 14,000,000. A
        ' zero prior cumulative gives 0.
        If zenkikeisanm <> 0 Then
          '(2)同月対前期同月比較によるものは当月発生計 ÷ 前期発生計 〔（前期発生計－前月発生計）÷前期発生計〕
          suiJiyuKingaku(2) = Math.RoundDown(zenkikeisannm * tokiKeisanm / zenkikeisanm, 0)
        Else
          suiJiyuKingaku(2) = 0
        End If
        '項目　水自由額　値設定
        suiItem.SuiJiyuKingaku = suiJiyuKingaku(2)

        If bunbo <> 0 Then
          '(2-1)同月対前期同月比較によるものは当月発生計 ÷ 前期発生計 〔（前期発生計－前月発生計）÷前期発生計〕
          suiGokeiKingaku(2) = Math.RoundDown(bunnsi * bunsi / bunbo, 0)
        Else
          suiGokeiKingaku(2) = 0
        End If
        '項目　水合計額　値設定
        suiItem.SuiGokeiKingaku = suiGokeiKingaku(2)

        ' Insurance for row 2 is derived as total minus self-pay rather than being projected
        ' separately.
        suiHokenKingaku(i) = suiGokeiKingaku(2) - suiJiyuKingaku(2)
        '項目　水保険額　値設定
        suiItem.SuiHokenKingaku = suiHokenKingaku(2)

        '項目　水保険額　（2-2）自賠責・社保との比較
        If suiGokeiKingaku(2) < 25000000 Then
          '２５，０００千円未満 ７２
          hyojunKoDokufuHikiKingaku = 72
          ' The band is chosen from the projected row-2 total, giving a rate and a fixed sum. For
          ' example, 35,000,000 falls in the third band, giving 62 and 2,900,000. A negative total
          ' falls in the first band.
          tsumits = 0
        ElseIf 25000000 <= suiGokeiKingaku(2) AndAlso suiGokeiKingaku(2) < 30000000 Then
          '２５，０００千円～２９，９９９千円 ７０ ５００千円
          hyojunKoDokufuHikiKingaku = 70
          tsumits = 500000
        ElseIf 30000000 <= suiGokeiKingaku(2) AndAlso suiGokeiKingaku(2) < 40000000 Then
          '３０，０００千円～３９，９９９千円 ６２ ２，９００千円
          hyojunKoDokufuHikiKingaku = 62
          tsumits = 2900000
        ElseIf 40000000 <= suiGokeiKingaku(2) AndAlso suiGokeiKingaku(2) < 50000000 Then
          '４０，０００千円～４９，９９９千円 ５７ ４，９００千円
          hyojunKoDokufuHikiKingaku = 57
          tsumits = 4900000
        ElseIf 50000000 <= suiGokeiKingaku(2) Then
          '５０，０００千円以上 ５２ ７，４００千円
          hyojunKoDokufuHikiKingaku = 52
          ' The rate and fixed sum live outside the loop so that row 6 can use them. Row 6
          ' insurance is RoundDown(row-2 insurance × rate ÷ 100) + fixed sum: for example,
          ' 10,000,000 × 62% + 2,900,000 = 9,100,000. Row 6 self-pay is 0, and its total is that
          ' insurance plus row-4 self-pay.
          tsumits = 7400000
        End If

      ElseIf i = 3 Then
        '(3)第１象限事業に係る収入項目 (当月経過計）÷（実績月数で除したもの）

        suiGokeiKingaku(3) = _
          NDec(tokiUriageGenkaDataRow(0).Item("Zandaka" + tsukisu.ToString + gokeiKingaku)) + _
          NDec(tokiEigyogaiHiyoDataRow(0).Item("Zandaka" + tsukisu.ToString + gokeiKingaku)) + _
          NDec(tokiTokubetsuSonshitsuDataRow(0).Item("Zandaka" + tsukisu.ToString + gokeiKingaku))
        '項目　水合計額　値設定
        suiItem.SuiGokeiKingaku = suiGokeiKingaku(3)

        '(3-1) 水自由額
        suiJiyuKingaku(3) = Math.RoundDown((suiGokeiKingaku(3) * (anbunritsu / 100) * (choseiritsu / 100)), 0)
        '項目　水自由額　値設定
        suiItem.SuiJiyuKingaku = suiJiyuKingaku(3)

        '(3-2) 水保険額
        suiHokenKingaku(3) = suiGokeiKingaku(3) - suiJiyuKingaku(3)
        '項目　水保険額　値設定
        suiItem.SuiHokenKingaku = suiHokenKingaku(3)

      ElseIf i = 4 Then
        '(4)自賠責等による割合により配分する項目　上記(2)及び(3)の水自由額を入力する。
        '　理論値の計算
        '(4-1)水自由額
        If suiJiyuKingaku(1) <> 0 Then
          ' Row 3, set above, takes its total from three current cumulative balances and its
          ' self-pay as total × anbunritsu% × choseiritsu%: for example, 1,000,000 × 40% × 50% =
          ' 200,000. Row 4 scales row 3 by the row-2 over row-1 factor in each column. For
          ' example, self-pay of 200,000 with row 2 at 1,500,000 and row 1 at 1,000,000 gives
          ' 300,000.
          suiJiyuKingaku(4) = Math.RoundDown(suiJiyuKingaku(2) * suiJiyuKingaku(3) / suiJiyuKingaku(1), 0)
        Else
          suiJiyuKingaku(4) = 0
        End If
        '項目　水自由額　値設定
        suiItem.SuiJiyuKingaku = suiJiyuKingaku(4)

        '　(4-2)水合計額
        If suiGokeiKingaku(1) <> 0 Then
          ' A zero row-1 total gives 0 instead of dividing; insurance is then total minus
          ' self-pay.
          suiGokeiKingaku(4) = Math.RoundDown(suiGokeiKingaku(2) * suiGokeiKingaku(3) / suiGokeiKingaku(1), 0)
        Else
          suiGokeiKingaku(4) = 0
        End If
        '項目　水合計額　値設定
        suiItem.SuiGokeiKingaku = suiGokeiKingaku(4)


        '　(4-3)水保険額
        suiHokenKingaku(4) = suiGokeiKingaku(4) - suiJiyuKingaku(4)
        '項目　水保険額　値設定
        suiItem.SuiHokenKingaku = suiHokenKingaku(4)

      ElseIf i = 5 Then
        '(5)自賠責保険等を除く全保険に係る収入項目（医療収益、　保険外併用療養費収益、　未収入金、　前受金、　特別避算定入院収益、感染症指定医療機関運営費を除く。）　（１）の自由診療額と②　（４）③を控除した額

        '(2)の水保険額から(4)の水保険額を差し引いた額とする。
        suiHokenKingaku(5) = suiHokenKingaku(2) - suiHokenKingaku(4)
        '項目　水保険額　値設定
        suiItem.SuiHokenKingaku = suiHokenKingaku(5)

        ' Row 5 is row 2 minus row 4 in each column.
        suiJiyuKingaku(5) = suiJiyuKingaku(2) - suiJiyuKingaku(4)
        '項目　水自由額　値設定
        suiItem.SuiJiyuKingaku = suiJiyuKingaku(5)

        '(5-1)　水合計額
        suiGokeiKingaku(5) = suiGokeiKingaku(2) - suiGokeiKingaku(4)
        '項目　水合計額　値設定
        suiItem.SuiGokeiKingaku = suiGokeiKingaku(5)
      ElseIf i = 6 Then
        ''(6)自賠責保険等による収入項目（医療収益、　保険外併用療養費収益、　未収入金、　前受金、　特別減額調整前文自由診療収益、特別住宅調整前文期間収益、集団楽収入及び感染指定医療機関運営費につき（１）の自由診療額と②（４）③记除した項目に（2-2）の経費案分率を乗じた額）
        ''　(1)項目　水保険額に(4)水保険額に経費案分率を乗じた額と、　(2-2)に掲げる額とを加算する。
        suiHokenKingaku(6) = Math.RoundDown(suiHokenKingaku(2) * (hyojunKoDokufuHikiKingaku / 100), 0) + tsumits
        '項目　水保険額　値設定
        suiItem.SuiHokenKingaku = suiHokenKingaku(6)

        '(2)(1)につき、水自由診療収益としての理論値を求める際、　該当計算額が合理性をもつ場合にはその額を用い、　その額が合理性を有しないときには、（２－１）記載の自己負担金及び無保険者の額の合計額を計上する。（１）についての水合計額
        suiJiyuKingaku(6) = 0
        '項目　水自由額　値設定
        suiItem.SuiJiyuKingaku = suiJiyuKingaku(6)

        '(6-1)　水合計額
        suiGokeiKingaku(6) = suiHokenKingaku(6) + suiJiyuKingaku(4)
        '項目　水合計額　値設定
        suiItem.SuiGokeiKingaku = suiGokeiKingaku(6)

      ElseIf i = 7 Then
        '差引推定額
        '水保険額
        suiHokenKingaku(i) = suiHokenKingaku(2) - suiHokenKingaku(6)
        '項目　水保険額　値設定
        suiItem.SuiHokenKingaku = suiHokenKingaku(i)

        '水自由額
        suiJiyuKingaku(i) = suiJiyuKingaku(2) - suiJiyuKingaku(4)
        '項目　水自由額　値設定
        suiItem.SuiJiyuKingaku = suiJiyuKingaku(i)

        '差引推定額
        suiGokeiKingaku(i) = suiGokeiKingaku(2) - suiGokeiKingaku(6)
        '項目　水合計額　値設定
        suiItem.SuiGokeiKingaku = suiGokeiKingaku(i)
      End If

      '項目データセット処理
      igyoSuiteiShotokuKeisanMeisaiData.C_ZaiIgyoSuiteiShotokuKeisanMeisai.AddC_ZaiIgyoSuiteiShotokuKeisanMeisaiRow(suiItem)
    Next

    ' Before this loop, row 7 is filled as row 2 minus row 6 for insurance and total, and row 2
    ' minus row 4 for self-pay. This loop then sets the shared isOutputFlag when any row's total
    ' column is nonzero.
    For i As Integer = 1 To JUNBI_KOMOKU_KAZU
      If isOutputFlag = False Then
        If suiGokeiKingaku(i) = 0 Then
        Else
          isOutputFlag = True
        End If
      End If
    Next

    ' Returns the table that was passed in, with seven rows appended.
    Return igyoSuiteiShotokuKeisanMeisaiData
  End Function
#End Region

End Class
