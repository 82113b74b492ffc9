' Builds the detail rows of a funding-use statement: twenty items, with items 1 to 12 measured
' against item 12 and items 13 to 20 against item 20, each given an amount and a percentage share
' for three months plus two change columns. A backward walk over the month master fills the
' class-level shori arrays for slot 0 (the current month) and slots 1 to 12 (the twelve months
' before it), moving into the previous period (KiKbn 2) once the current one runs out. Slots 0, 6
' and 12 then pick which account-balance and total-balance tables are read. Each of those three
' passes adds twenty rows with order codes 3, 2 and 1 and keeps the unscaled amounts in result0,
' result6 and result12. Two final passes add current-minus-twelve-back rows (code 4) and
' current-minus-six-back rows (code 5) from those arrays. A nonzero item 12 or 20 amount raises
' the class-level isOutputDataFlg, and each added row's amount is cut to thousands only after that
' check.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Math
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports System.Text


Partial Public Class ZaiKbShikinguriJikokinyu2OutputCreateLogic
  Inherits BusinessLogicBase

  ''' <summary>
  ''' 資金繰り自己金融明細作成
  ''' </summary>
  ''' <param name="userContext">ログインユーザーの情報</param>
  ''' <param name="tsukisuData">月数マスタ</param>
  ''' <param name="kamokuZanData">科目残高マスタ</param>
  ''' <param name="jikokinyuShikintsukaimichi2MeisaiDs">資金繰り表明細登録用DS</param>
  ''' <returns>資金繰り表明細登録用DS</returns>
  Private Function MakeMeisaiTukaimichiData(ByVal userContext As UserContextData, _
                                    ByVal tsukisuData() As CZaiTsukisuData, _
                                    ByVal kamokuZanData() As CZaiKamokuZandakaData, _
                                    ByVal jikokinyuShikintsukaimichi2MeisaiDs As CZaiJikokinyuShikintsukaimichi2MeisaiData) As CZaiJikokinyuShikintsukaimichi2MeisaiData

    ' drs holds only the row being built: each pass creates a fresh row, fills it and adds it to
    ' the table before the next one is made.
    Dim drs As CZaiJikokinyuShikintsukaimichi2MeisaiData.C_ZaiJikokinyuShikintsukaimichi2MeisaiRow
    ' Walking month counter: it starts at tsukisu, counts down, jumps to 14 after 0 and skips 12,
    ' so month numbers 13 and 11 follow each other across the period boundary.
    Dim wkTsukisu As Integer

    Dim dtUtil As New DateUtil

    Dim sb As New StringBuilder
    ' Filter text for DataTable.Select; it is reused by setting Length to 0 before each new
    ' condition is appended.
    Dim sbJoken As StringBuilder
    sbJoken = New StringBuilder(30)

    ' Rows taken from the total-balance tables in gokeiZanData; they are refetched for each of the
    ' three periods.
    Dim gokei_EigyoSaiken() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
    Dim gokei_Fusai() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
    Dim gokei_JunShisan() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
    Dim gokei_KoteiseiYokin() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
    Dim gokei_KoteiShisan() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
    Dim gokei_RyudoseiYokin() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
    Dim gokei_Shisan() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
    Dim gokei_TanaoroshiShisan() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

    Dim wareki As JapaneseEra

    ' Scratch terms for one item; they are reset before each item so a case that uses fewer terms
    ' never picks up a value left from the previous item.
    Dim keisan1 As Decimal
    Dim keisan2 As Decimal
    Dim keisan3 As Decimal
    Dim keisan4 As Decimal

    ' Unscaled amounts by item number (index 0 unused) for the current, six-back and twelve-back
    ' periods; the two change passes at the end read them after all three periods are built.
    Dim result0() As Decimal
    Dim result6() As Decimal
    Dim result12() As Decimal

    ' Rows taken from the account-balance table of the period being built, chosen through the
    ' range fields; they are refetched for each period.
    Dim Choukikariirekin() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
    Dim EigyogaiShiharaiTegata() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
    Dim GenkaShokyaku() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
    Dim Genkin() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
    Dim GensonSonshitsuRuikei() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
    Dim Kaikakekin() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
    Dim KoteiShisanAsshuku() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
    Dim Mibaraikin() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
    Dim Mishukin() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
    Dim ShiharaiRisoku() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
    Dim Shiharaitegata() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
    Dim ShihonkinMotoirekin() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
    Dim SknGenkinAndRyudoseiYokin() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
    Dim TankiKariirekin() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
    Dim UketoriRisoku() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
    Dim Uketoritegata() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
    Dim Urikakekin() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
    Dim WaribikiTegataRows() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

    ' Share bases for the two change columns: the change in item 12 and the change in item 20
    ' between the periods compared.
    Dim koseihiBunbo1 As Decimal
    Dim koseihiBunbo2 As Decimal

    ' A month count of 13 has no row of its own in this lookup, so the walk starts from month 12
    ' of period 1, while slot 0 still records 13 as its month count (see below). For example,
    ' tsukisu 13 reads the month-12 row, stores Tsukisu 13, and takes Tsuki and KikanTo from month
    ' 12.
    wkTsukisu = tsukisu
    If wkTsukisu <> 13 Then
      sbJoken.AppendFormat("KiKbn = 1 AND Tsukisu = {0}", wkTsukisu)
      ' The code reads element (0) of the Select result right away, so the month master must
      ' contain a period-1 row for this month count.
      shoriTsukisuDataRow = CType(tsukisuData(0).C_ZaiTsukisu.Select(sbJoken.ToString), CZaiTsukisuData.C_ZaiTsukisuRow())
    Else
      wkTsukisu -= 1
      sbJoken.AppendFormat("KiKbn = 1 AND Tsukisu = {0}", wkTsukisu)
      shoriTsukisuDataRow = CType(tsukisuData(0).C_ZaiTsukisu.Select(sbJoken.ToString), CZaiTsukisuData.C_ZaiTsukisuRow())
    End If
    ' The filter fixes KiKbn at 1, so slot 0 always belongs to the current period.
    shoriKiKbn(0) = shoriTsukisuDataRow(0).KiKbn


    If tsukisu = 13 Then
      ' Keeping 13 here means every balance total for the current column is summed at month count
      ' 13, not 12.
      shoriTsukisu(0) = tsukisu
    Else
      shoriTsukisu(0) = shoriTsukisuDataRow(0).Tsukisu
    End If

    shoriTsuki(0) = shoriTsukisuDataRow(0).Tsuki
    shoriKikanTo(0) = shoriTsukisuDataRow(0).KikanTo
    shoriKikanFrom(0) = shoriTsukisuDataRow(0).KikanFrom
    ' Seeds the validity chain: a slot is valid only if the slot before it is valid, so one False
    ' value marks every later slot False.
    shoriYukoKbn(0) = shoriTsukisuDataRow(0).YukoKbn

    ' Each step moves one month back. Where the body does i -= 1 and Continue For, the For
    ' statement adds 1 again, so the same slot is filled on the next step. Trace for tsukisu 5:
    ' slots 1 to 4 get months 4, 3, 2, 1; 0 becomes 14 and then 13 (slot 5); 12 is skipped; slots
    ' 6 to 12 get 11 down to 5. The shori arrays therefore need at least 13 entries.
    For i As Integer = 1 To 12
      wkTsukisu -= 1
      Select Case wkTsukisu
        Case 0

          ' Passing below month 1 jumps to 14, so the next decrement lands on 13, the first month
          ' read from the previous period; no slot is used up here.
          wkTsukisu = 14
          i -= 1
          Continue For
        Case 12

          ' Month 12 is passed over without using a slot. When tsukisu is 13 or less, the walk
          ' starts at 12 or lower and decrements before it checks, so this case is reached only
          ' after the wrap to 14.
          i -= 1
          Continue For
        Case Else
          ' Months below tsukisu before the wrap still belong to the current period. The last slot
          ' (i = 12) always goes to the previous-period branch, whatever the month.
          If wkTsukisu < tsukisu AndAlso i <> 12 Then
            sbJoken.Length = 0
            sbJoken.AppendFormat("KiKbn = 1 AND Tsukisu = {0}", wkTsukisu)
            shoriTsukisuDataRow = CType(tsukisuData(0).C_ZaiTsukisu.Select(sbJoken.ToString), CZaiTsukisuData.C_ZaiTsukisuRow())
            ' An invalid month in the current period is dropped and the slot is refilled from the
            ' next earlier month, so gaps never appear as rows.
            If shoriTsukisuDataRow(0).YukoKbn = False Then
              i -= 1
              Continue For
            End If
            shoriKiKbn(i) = shoriTsukisuDataRow(0).KiKbn
            shoriTsukisu(i) = shoriTsukisuDataRow(0).Tsukisu
            shoriTsuki(i) = shoriTsukisuDataRow(0).Tsuki
            shoriKikanTo(i) = shoriTsukisuDataRow(0).KikanTo
            shoriKikanFrom(i) = shoriTsukisuDataRow(0).KikanFrom
            ' Carries the validity chain forward from the slot before.
            If shoriYukoKbn(i - 1) = False Then
              shoriYukoKbn(i) = False
            Else
              shoriYukoKbn(i) = True
            End If
          Else
            ' Previous-period months are read from the second month table with KiKbn 2, so
            ' tsukisuData must hold at least two elements.
            sbJoken.Length = 0
            sbJoken.AppendFormat("KiKbn = 2 AND Tsukisu = {0}", wkTsukisu)
            shoriTsukisuDataRow = CType(tsukisuData(1).C_ZaiTsukisu.Select(sbJoken.ToString), CZaiTsukisuData.C_ZaiTsukisuRow())
            ' Unlike the current period, an invalid previous-period month still fills its slot,
            ' but it is marked False.
            If shoriTsukisuDataRow(0).YukoKbn = False Then
              shoriKiKbn(i) = shoriTsukisuDataRow(0).KiKbn
              shoriTsukisu(i) = shoriTsukisuDataRow(0).Tsukisu
              ' The calendar month is derived from the slot before instead of the row: one less,
              ' with 0 wrapping to 12. For example, a slot with Tsuki 1 makes the next slot Tsuki
              ' 12.
              shoriTsuki(i) = shoriTsuki(i - 1) - 1
              If shoriTsuki(i) = 0 Then shoriTsuki(i) = 12
              shoriKikanTo(i) = shoriTsukisuDataRow(0).KikanTo
              shoriKikanFrom(i) = shoriTsukisuDataRow(0).KikanFrom
              shoriYukoKbn(i) = False
            Else
              shoriKiKbn(i) = shoriTsukisuDataRow(0).KiKbn
              shoriTsukisu(i) = shoriTsukisuDataRow(0).Tsukisu
              ' Same month derivation as in the invalid case.
              shoriTsuki(i) = shoriTsuki(i - 1) - 1
              If shoriTsuki(i) = 0 Then shoriTsuki(i) = 12
              shoriKikanTo(i) = shoriTsukisuDataRow(0).KikanTo
              shoriKikanFrom(i) = shoriTsukisuDataRow(0).KikanFrom
              ' Carries the validity chain forward from the slot before.
              If shoriYukoKbn(i - 1) = False Then
                shoriYukoKbn(i) = False
              Else
                shoriYukoKbn(i) = True
              End If
            End If
          End If
      End Select
    Next

    ' Twenty-one zeroed slots each, so items 1 to 20 can be indexed by their own numbers.
    ReDim result0(20)
    ReDim result6(20)
    ReDim result12(20)

    ' Step 6 visits only slots 0, 6 and 12. shoriKiKbn of the slot (1 or 2) indexes both
    ' kamokuZanData and gokeiZanData, so each needs elements at indexes 1 and 2.
    For i As Integer = 0 To 12 Step 6

      '科目残高マスタから対象データを取得
      Genkin = GetKamokuZanDataRow(rangeGenkin, kamokuZanData(shoriKiKbn(i)))

      Uketoritegata = GetKamokuZanDataRow(rangeUketoritegata, kamokuZanData(shoriKiKbn(i)))

      Urikakekin = GetKamokuZanDataRow(rangeUrikakekin, kamokuZanData(shoriKiKbn(i)))

      Mishukin = GetKamokuZanDataRow(rangeMishukin, kamokuZanData(shoriKiKbn(i)))

      ' These depreciation rows are sign-flipped for item 2 and subtracted as they stand in items
      ' 13, 19 and 20.
      GenkaShokyaku = GetKamokuZanDataRow(rangeGenkaShokyakuRuikei, kamokuZanData(shoriKiKbn(i)))

      Shiharaitegata = GetKamokuZanDataRow(rangeShiharaitegata, kamokuZanData(shoriKiKbn(i)))

      EigyogaiShiharaiTegata = GetKamokuZanDataRow(rangeEigyogaiShiharaiTegata, kamokuZanData(shoriKiKbn(i)))

      Kaikakekin = GetKamokuZanDataRow(rangekaikakekin, kamokuZanData(shoriKiKbn(i)))

      TankiKariirekin = GetKamokuZanDataRow(rangeTankiKariirekin, kamokuZanData(shoriKiKbn(i)))

      Mibaraikin = GetKamokuZanDataRow(rangeMibaraikin, kamokuZanData(shoriKiKbn(i)))

      WaribikiTegataRows = GetKamokuZanDataRow(waribikiTegata, kamokuZanData(shoriKiKbn(i)))

      Choukikariirekin = GetKamokuZanDataRow(rangeChokikariirekin, kamokuZanData(shoriKiKbn(i)))

      ShihonkinMotoirekin = GetKamokuZanDataRow(rangeShihonkinMotoirekin, kamokuZanData(shoriKiKbn(i)))

      ShiharaiRisoku = GetKamokuZanDataRow(rangeShiharaiRisoku, kamokuZanData(shoriKiKbn(i)))

      UketoriRisoku = GetKamokuZanDataRow(rangeUketoriRisoku, kamokuZanData(shoriKiKbn(i)))

      KoteiShisanAsshuku = GetKamokuZanDataRow(rangeKoteiShisanAsshuku, kamokuZanData(shoriKiKbn(i)))

      GensonSonshitsuRuikei = GetKamokuZanDataRow(rangeGensonSonshitsuRuikei, kamokuZanData(shoriKiKbn(i)))

      SknGenkinAndRyudoseiYokin = GetKamokuZanDataRow(rangeSknGenkinAndRyudoseiYokin, kamokuZanData(shoriKiKbn(i)))

      '集計科目残高マスタから対象データを取得
      gokei_RyudoseiYokin = GetGokeiKamokuZanData(gokeiRyudoseiYokin, gokeiZanData(shoriKiKbn(i)))

      gokei_KoteiseiYokin = GetGokeiKamokuZanData(gokeiKoteiseiYokin, gokeiZanData(shoriKiKbn(i)))

      gokei_TanaoroshiShisan = GetGokeiKamokuZanData(gokeiTanaoroshiShisan, gokeiZanData(shoriKiKbn(i)))

      gokei_KoteiShisan = GetGokeiKamokuZanData(gokeiKoteiShisan, gokeiZanData(shoriKiKbn(i)))

      gokei_Shisan = GetGokeiKamokuZanData(gokeiShisan, gokeiZanData(shoriKiKbn(i)))

      gokei_Fusai = GetGokeiKamokuZanData(gokeiFusai, gokeiZanData(shoriKiKbn(i)))

      gokei_JunShisan = GetGokeiKamokuZanData(gokeiJunShisan, gokeiZanData(shoriKiKbn(i)))

      gokei_EigyoSaiken = GetGokeiKamokuZanData(gokeiEigyoSaiken, gokeiZanData(shoriKiKbn(i)))

      '変数初期化
      keisan1 = 0
      keisan2 = 0
      keisan3 = 0
      keisan4 = 0

      ' Items 12 and 20 are the bases for the shares of items 1-11 and 13-19, but their own
      ' cases come last in the row loop, so they are worked out here first. For item 12 the two
      ' ShihonkinMotoirekin terms cancel, leaving JunShisan, minus GenkaShokyaku, plus Fusai,
      ' which is the same as item 4 plus item 11. Item 20 is Shisan less GenkaShokyaku,
      ' KoteiShisanAsshuku and GensonSonshitsuRuikei, which equals items 13 to 17 plus item 19.
      If i = 0 Then

        keisan1 = GokeiKamokuZandakaShukei(gokei_JunShisan, shoriTsukisu(i))
        keisan2 = KanjoKamokuZandakaShukei(ShihonkinMotoirekin, shoriTsukisu(i))
        keisan3 = KanjoKamokuZandakaShukei(GenkaShokyaku, shoriTsukisu(i)) * -1
        keisan4 = GokeiKamokuZandakaShukei(gokei_Fusai, shoriTsukisu(i))
        ' Take JunShisan 5,000,000, ShihonkinMotoirekin 1,000,000, GenkaShokyaku -800,000 and
        ' Fusai 3,000,000. Then item 1 = 4,000,000, item 2 = 800,000, item 3 = 1,000,000, item 4
        ' = 5,800,000, item 11 = 3,000,000 and item 12 = 8,800,000. Item 1's share is then
        ' 45.45.
        result0(12) = keisan1 - keisan2 + keisan3 + keisan2 + keisan4

        ' Totals here, as in every item below, are summed at the slot's own month count from
        ' shoriTsukisu.
        keisan1 = GokeiKamokuZandakaShukei(gokei_Shisan, shoriTsukisu(i))
        keisan2 = KanjoKamokuZandakaShukei(GenkaShokyaku, shoriTsukisu(i))
        keisan3 = KanjoKamokuZandakaShukei(KoteiShisanAsshuku, shoriTsukisu(i))
        keisan4 = KanjoKamokuZandakaShukei(GensonSonshitsuRuikei, shoriTsukisu(i))
        result0(20) = keisan1 - keisan2 - keisan3 - keisan4

      ElseIf i = 6 Then

        ' Same two bases as for slot 0, taken from the six-back period's rows.
        keisan1 = GokeiKamokuZandakaShukei(gokei_JunShisan, shoriTsukisu(i))
        keisan2 = KanjoKamokuZandakaShukei(ShihonkinMotoirekin, shoriTsukisu(i))
        keisan3 = KanjoKamokuZandakaShukei(GenkaShokyaku, shoriTsukisu(i)) * -1
        keisan4 = GokeiKamokuZandakaShukei(gokei_Fusai, shoriTsukisu(i))
        result6(12) = keisan1 - keisan2 + keisan3 + keisan2 + keisan4

        keisan1 = GokeiKamokuZandakaShukei(gokei_Shisan, shoriTsukisu(i))
        keisan2 = KanjoKamokuZandakaShukei(GenkaShokyaku, shoriTsukisu(i))
        keisan3 = KanjoKamokuZandakaShukei(KoteiShisanAsshuku, shoriTsukisu(i))
        keisan4 = KanjoKamokuZandakaShukei(GensonSonshitsuRuikei, shoriTsukisu(i))
        result6(20) = keisan1 - keisan2 - keisan3 - keisan4

      ElseIf i = 12 Then

        ' Same two bases again, taken from the twelve-back period's rows.
        keisan1 = GokeiKamokuZandakaShukei(gokei_JunShisan, shoriTsukisu(i))
        keisan2 = KanjoKamokuZandakaShukei(ShihonkinMotoirekin, shoriTsukisu(i))
        keisan3 = KanjoKamokuZandakaShukei(GenkaShokyaku, shoriTsukisu(i)) * -1
        keisan4 = GokeiKamokuZandakaShukei(gokei_Fusai, shoriTsukisu(i))
        result12(12) = keisan1 - keisan2 + keisan3 + keisan2 + keisan4

        keisan1 = GokeiKamokuZandakaShukei(gokei_Shisan, shoriTsukisu(i))
        keisan2 = KanjoKamokuZandakaShukei(GenkaShokyaku, shoriTsukisu(i))
        keisan3 = KanjoKamokuZandakaShukei(KoteiShisanAsshuku, shoriTsukisu(i))
        keisan4 = KanjoKamokuZandakaShukei(GensonSonshitsuRuikei, shoriTsukisu(i))
        result12(20) = keisan1 - keisan2 - keisan3 - keisan4

      End If

      ' The cases must run in ascending order because later items read earlier results of the same
      ' pass: 4 from 1 to 3, 8 from 5 to 7, 10 from 8 and 9, 18 from 16 and 17, and 19 from 13 to
      ' 17.
      For dateRow As Integer = 1 To 20
        If i = 0 Then

          ' Order code 3 marks the current column, 2 the six-back column and 1 the twelve-back
          ' column, so the codes run from oldest to newest.
          drs = jikokinyuShikintsukaimichi2MeisaiDs.C_ZaiJikokinyuShikintsukaimichi2Meisai.NewC_ZaiJikokinyuShikintsukaimichi2MeisaiRow

          drs.NRetsuKbn = 3                                '並び区分
          drs.NKomokuNumber = dateRow                               '項目No

          '年月を設定
          wareki = dtUtil.ToJapaneseEra(shoriKikanTo(0))
          drs.Era = wareki.Era                 '元号
          drs.Nen = wareki.Year                '年
          drs.Tsuki = shoriTsuki(0)                   '月

        ElseIf i = 6 Then
          drs = jikokinyuShikintsukaimichi2MeisaiDs.C_ZaiJikokinyuShikintsukaimichi2Meisai.NewC_ZaiJikokinyuShikintsukaimichi2MeisaiRow

          drs.NRetsuKbn = 2                                '並び区分
          drs.NKomokuNumber = dateRow                               '項目No

          '年月を設定
          wareki = dtUtil.ToJapaneseEra(shoriKikanTo(6))
          drs.Era = wareki.Era                 '元号
          drs.Nen = wareki.Year               '年
          drs.Tsuki = shoriTsuki(i)                   '月

        ElseIf i = 12 Then
          drs = jikokinyuShikintsukaimichi2MeisaiDs.C_ZaiJikokinyuShikintsukaimichi2Meisai.NewC_ZaiJikokinyuShikintsukaimichi2MeisaiRow

          drs.NRetsuKbn = 1                                '並び区分
          drs.NKomokuNumber = dateRow                               '項目No

          '年月を設定
          wareki = dtUtil.ToJapaneseEra(shoriKikanTo(12))
          drs.Era = wareki.Era                 '元号
          drs.Nen = wareki.Year                '年
          drs.Tsuki = shoriTsuki(12)                   '月
        End If

        '変数初期化
        keisan1 = 0
        keisan2 = 0
        keisan3 = 0
        keisan4 = 0

        Select Case dateRow
          Case 1
            keisan1 = GokeiKamokuZandakaShukei(gokei_JunShisan, shoriTsukisu(i))

            keisan2 = KanjoKamokuZandakaShukei(ShihonkinMotoirekin, shoriTsukisu(i))

            ' Item 1 is net assets without ShihonkinMotoirekin, which comes back as item 3, so
            ' items 1 and 3 together equal the JunShisan total.
            drs.Kingaku = keisan1 - keisan2
            If i = 0 Then
              result0(1) = drs.Kingaku
              ' Every share follows this pattern: the item divided by its base times 100, passed
              ' to RoundDown with 2 decimals. When the base is zero, Koseihi is left as the new
              ' row has it.
              If result0(12) <> 0 Then drs.Koseihi = RoundDown(result0(1) / result0(12) * 100, 2)

            ElseIf i = 6 Then
              result6(1) = drs.Kingaku
              If result6(12) <> 0 Then drs.Koseihi = RoundDown(result6(1) / result6(12) * 100, 2)

            ElseIf i = 12 Then
              result12(1) = drs.Kingaku
              If result12(12) <> 0 Then drs.Koseihi = RoundDown(result12(1) / result12(12) * 100, 2)
            End If

          Case 2
            keisan1 = KanjoKamokuZandakaShukei(GenkaShokyaku, shoriTsukisu(i))
            ' The depreciation balance is sign-flipped, so a -800,000 balance shows as 800,000.
            drs.Kingaku = keisan1 * -1
            If i = 0 Then
              result0(2) = drs.Kingaku
              If result0(12) <> 0 Then drs.Koseihi = RoundDown(result0(2) / result0(12) * 100, 2)

            ElseIf i = 6 Then
              result6(2) = drs.Kingaku
              If result6(12) <> 0 Then drs.Koseihi = RoundDown(result6(2) / result6(12) * 100, 2)

            ElseIf i = 12 Then
              result12(2) = drs.Kingaku
              If result12(12) <> 0 Then drs.Koseihi = RoundDown(result12(2) / result12(12) * 100, 2)
            End If

          Case 3
            drs.Kingaku = KanjoKamokuZandakaShukei(ShihonkinMotoirekin, shoriTsukisu(i))

            If i = 0 Then
              result0(3) = drs.Kingaku
              If result0(12) <> 0 Then drs.Koseihi = RoundDown(result0(3) / result0(12) * 100, 2)

            ElseIf i = 6 Then
              result6(3) = drs.Kingaku
              If result6(12) <> 0 Then drs.Koseihi = RoundDown(result6(3) / result6(12) * 100, 2)

            ElseIf i = 12 Then
              result12(3) = drs.Kingaku
              If result12(12) <> 0 Then drs.Koseihi = RoundDown(result12(3) / result12(12) * 100, 2)
            End If

          Case 4
            If i = 0 Then
              ' Subtotal of items 1 to 3, taken from result values that the earlier cases stored
              ' in this pass.
              drs.Kingaku = result0(1) + result0(2) + result0(3)
              result0(4) = drs.Kingaku
              If result0(12) <> 0 Then drs.Koseihi = RoundDown(result0(4) / result0(12) * 100, 2)

            ElseIf i = 6 Then
              drs.Kingaku = result6(1) + result6(2) + result6(3)
              result6(4) = drs.Kingaku
              If result6(12) <> 0 Then drs.Koseihi = RoundDown(result6(4) / result6(12) * 100, 2)

            ElseIf i = 12 Then
              drs.Kingaku = result12(1) + result12(2) + result12(3)
              result12(4) = drs.Kingaku
              If result12(12) <> 0 Then drs.Koseihi = RoundDown(result12(4) / result12(12) * 100, 2)
            End If

          Case 5
            drs.Kingaku = KanjoKamokuZandakaShukei(WaribikiTegataRows, shoriTsukisu(i))

            If i = 0 Then
              result0(5) = drs.Kingaku
              If result0(12) <> 0 Then drs.Koseihi = RoundDown(result0(5) / result0(12) * 100, 2)

            ElseIf i = 6 Then
              result6(5) = drs.Kingaku
              If result6(12) <> 0 Then drs.Koseihi = RoundDown(result6(5) / result6(12) * 100, 2)

            ElseIf i = 12 Then
              result12(5) = drs.Kingaku
              If result12(12) <> 0 Then drs.Koseihi = RoundDown(result12(5) / result12(12) * 100, 2)
            End If

          Case 6
            drs.Kingaku = KanjoKamokuZandakaShukei(TankiKariirekin, shoriTsukisu(i))

            If i = 0 Then
              result0(6) = drs.Kingaku
              If result0(12) <> 0 Then drs.Koseihi = RoundDown(result0(6) / result0(12) * 100, 2)

            ElseIf i = 6 Then
              result6(6) = drs.Kingaku
              If result6(12) <> 0 Then drs.Koseihi = RoundDown(result6(6) / result6(12) * 100, 2)

            ElseIf i = 12 Then
              result12(6) = drs.Kingaku
              If result12(12) <> 0 Then drs.Koseihi = RoundDown(result12(6) / result12(12) * 100, 2)
            End If

          Case 7
            keisan1 = KanjoKamokuZandakaShukei(Choukikariirekin, shoriTsukisu(i))

            drs.Kingaku = keisan1

            If i = 0 Then
              result0(7) = drs.Kingaku
              If result0(12) <> 0 Then drs.Koseihi = RoundDown(result0(7) / result0(12) * 100, 2)

            ElseIf i = 6 Then
              result6(7) = drs.Kingaku
              If result6(12) <> 0 Then drs.Koseihi = RoundDown(result6(7) / result6(12) * 100, 2)

            ElseIf i = 12 Then
              result12(7) = drs.Kingaku
              If result12(12) <> 0 Then drs.Koseihi = RoundDown(result12(7) / result12(12) * 100, 2)
            End If

          Case 8
            ' Each branch below sets the subtotal from the result array of the period being built.
            drs.Kingaku = result0(5) + result0(6) + result0(7)
            If i = 0 Then
              drs.Kingaku = result0(5) + result0(6) + result0(7)
              result0(8) = drs.Kingaku
              If result0(12) <> 0 Then drs.Koseihi = RoundDown(result0(8) / result0(12) * 100, 2)

            ElseIf i = 6 Then
              drs.Kingaku = result6(5) + result6(6) + result6(7)
              result6(8) = drs.Kingaku
              If result6(12) <> 0 Then drs.Koseihi = RoundDown(result6(8) / result6(12) * 100, 2)

            ElseIf i = 12 Then
              drs.Kingaku = result12(5) + result12(6) + result12(7)
              result12(8) = drs.Kingaku
              If result12(12) <> 0 Then drs.Koseihi = RoundDown(result12(8) / result12(12) * 100, 2)
            End If

          Case 9
            keisan1 = KanjoKamokuZandakaShukei(Shiharaitegata, shoriTsukisu(i))
            keisan2 = KanjoKamokuZandakaShukei(EigyogaiShiharaiTegata, shoriTsukisu(i))
            keisan3 = KanjoKamokuZandakaShukei(Kaikakekin, shoriTsukisu(i))
            keisan4 = KanjoKamokuZandakaShukei(Mibaraikin, shoriTsukisu(i))

            ' Item 9 adds the two bill balances, Kaikakekin and Mibaraikin.
            drs.Kingaku = keisan1 + keisan2 + keisan3 + keisan4

            If i = 0 Then
              result0(9) = drs.Kingaku
              If result0(12) <> 0 Then drs.Koseihi = RoundDown(result0(9) / result0(12) * 100, 2)

            ElseIf i = 6 Then
              result6(9) = drs.Kingaku
              If result6(12) <> 0 Then drs.Koseihi = RoundDown(result6(9) / result6(12) * 100, 2)

            ElseIf i = 12 Then
              result12(9) = drs.Kingaku
              If result12(12) <> 0 Then drs.Koseihi = RoundDown(result12(9) / result12(12) * 100, 2)
            End If

          Case 10
            keisan1 = GokeiKamokuZandakaShukei(gokei_Fusai, shoriTsukisu(i))

            If i = 0 Then
              ' Item 10 is the part of the liability total not already covered by items 8 and 9.
              ' For example, Fusai 3,000,000 with item 8 at 1,200,000 and item 9 at 900,000 gives
              ' 900,000, so items 8, 9 and 10 add up to item 11.
              drs.Kingaku = keisan1 - result0(8) - result0(9)
              result0(10) = drs.Kingaku
              If result0(12) <> 0 Then drs.Koseihi = RoundDown(result0(10) / result0(12) * 100, 2)

            ElseIf i = 6 Then
              drs.Kingaku = keisan1 - result6(8) - result6(9)
              result6(10) = drs.Kingaku
              If result6(12) <> 0 Then drs.Koseihi = RoundDown(result6(10) / result6(12) * 100, 2)

            ElseIf i = 12 Then
              drs.Kingaku = keisan1 - result12(8) - result12(9)
              result12(10) = drs.Kingaku
              If result12(12) <> 0 Then drs.Koseihi = RoundDown(result12(10) / result12(12) * 100, 2)
            End If

          Case 11
            keisan1 = GokeiKamokuZandakaShukei(gokei_Fusai, shoriTsukisu(i))

            drs.Kingaku = keisan1

            If i = 0 Then
              result0(11) = drs.Kingaku
              If result0(12) <> 0 Then drs.Koseihi = RoundDown(result0(11) / result0(12) * 100, 2)

            ElseIf i = 6 Then
              result6(11) = drs.Kingaku
              If result6(12) <> 0 Then drs.Koseihi = RoundDown(result6(11) / result6(12) * 100, 2)

            ElseIf i = 12 Then
              result12(11) = drs.Kingaku
              If result12(12) <> 0 Then drs.Koseihi = RoundDown(result12(11) / result12(12) * 100, 2)
            End If

          Case 12
            If i = 0 Then
              ' For slot 0 the value is stored again, and it equals the precomputed base. For
              ' slots 6 and 12 the precomputed base stays in the array. When the base is nonzero,
              ' the share of item 12 is always 100.
              drs.Kingaku = result0(4) + result0(11)
              result0(12) = drs.Kingaku
              If result0(12) <> 0 Then drs.Koseihi = RoundDown(result0(12) / result0(12) * 100, 2)

            ElseIf i = 6 Then
              drs.Kingaku = result6(4) + result6(11)
              If result6(12) <> 0 Then drs.Koseihi = RoundDown(result6(12) / result6(12) * 100, 2)

            ElseIf i = 12 Then
              drs.Kingaku = result12(4) + result12(11)
              If result12(12) <> 0 Then drs.Koseihi = RoundDown(result12(12) / result12(12) * 100, 2)
            End If

          Case 13
            keisan1 = GokeiKamokuZandakaShukei(gokei_KoteiShisan, shoriTsukisu(i))
            keisan2 = KanjoKamokuZandakaShukei(GenkaShokyaku, shoriTsukisu(i))
            keisan3 = KanjoKamokuZandakaShukei(KoteiShisanAsshuku, shoriTsukisu(i))
            keisan4 = KanjoKamokuZandakaShukei(GensonSonshitsuRuikei, shoriTsukisu(i))

            ' Fixed assets net of the three deductions that are also taken off the asset total for
            ' item 20.
            drs.Kingaku = keisan1 - keisan2 - keisan3 - keisan4

            If i = 0 Then
              result0(13) = drs.Kingaku
              If result0(20) <> 0 Then drs.Koseihi = RoundDown(result0(13) / result0(20) * 100, 2)

            ElseIf i = 6 Then
              result6(13) = drs.Kingaku
              If result6(20) <> 0 Then drs.Koseihi = RoundDown(result6(13) / result6(20) * 100, 2)

            ElseIf i = 12 Then
              result12(13) = drs.Kingaku
              If result12(20) <> 0 Then drs.Koseihi = RoundDown(result12(13) / result12(20) * 100, 2)
            End If

          Case 14
            keisan1 = GokeiKamokuZandakaShukei(gokei_TanaoroshiShisan, shoriTsukisu(i))

            drs.Kingaku = keisan1

            If i = 0 Then
              result0(14) = drs.Kingaku
              If result0(20) <> 0 Then drs.Koseihi = RoundDown(result0(14) / result0(20) * 100, 2)

            ElseIf i = 6 Then
              result6(14) = drs.Kingaku
              If result6(20) <> 0 Then drs.Koseihi = RoundDown(result6(14) / result6(20) * 100, 2)

            ElseIf i = 12 Then
              result12(14) = drs.Kingaku
              If result12(20) <> 0 Then drs.Koseihi = RoundDown(result12(14) / result12(20) * 100, 2)
            End If

          Case 15
            keisan1 = GokeiKamokuZandakaShukei(gokei_EigyoSaiken, shoriTsukisu(i))
            keisan2 = KanjoKamokuZandakaShukei(Mishukin, shoriTsukisu(i))

            ' Item 15 adds the Mishukin balance to the EigyoSaiken total.
            drs.Kingaku = keisan1 + keisan2

            If i = 0 Then
              result0(15) = drs.Kingaku
              If result0(20) <> 0 Then drs.Koseihi = RoundDown(result0(15) / result0(20) * 100, 2)

            ElseIf i = 6 Then
              result6(15) = drs.Kingaku
              If result6(20) <> 0 Then drs.Koseihi = RoundDown(result6(15) / result6(20) * 100, 2)

            ElseIf i = 12 Then
              result12(15) = drs.Kingaku
              If result12(20) <> 0 Then drs.Koseihi = RoundDown(result12(15) / result12(20) * 100, 2)
            End If

          Case 16
            keisan1 = KanjoKamokuZandakaShukei(Genkin, shoriTsukisu(i))
            keisan2 = GokeiKamokuZandakaShukei(gokei_RyudoseiYokin, shoriTsukisu(i))

            ' Item 16 adds cash to the RyudoseiYokin total; item 17 holds the KoteiseiYokin total
            ' alone, and item 18 adds the two.
            drs.Kingaku = keisan1 + keisan2

            If i = 0 Then
              result0(16) = drs.Kingaku
              If result0(20) <> 0 Then drs.Koseihi = RoundDown(result0(16) / result0(20) * 100, 2)

            ElseIf i = 6 Then
              result6(16) = drs.Kingaku
              If result6(20) <> 0 Then drs.Koseihi = RoundDown(result6(16) / result6(20) * 100, 2)

            ElseIf i = 12 Then
              result12(16) = drs.Kingaku
              If result12(20) <> 0 Then drs.Koseihi = RoundDown(result12(16) / result12(20) * 100, 2)
            End If

          Case 17
            keisan1 = GokeiKamokuZandakaShukei(gokei_KoteiseiYokin, shoriTsukisu(i))

            drs.Kingaku = keisan1

            If i = 0 Then
              result0(17) = drs.Kingaku
              If result0(20) <> 0 Then drs.Koseihi = RoundDown(result0(17) / result0(20) * 100, 2)

            ElseIf i = 6 Then
              result6(17) = drs.Kingaku
              If result6(20) <> 0 Then drs.Koseihi = RoundDown(result6(17) / result6(20) * 100, 2)

            ElseIf i = 12 Then
              result12(17) = drs.Kingaku
              If result12(20) <> 0 Then drs.Koseihi = RoundDown(result12(17) / result12(20) * 100, 2)
            End If

          Case 18
            If i = 0 Then
              drs.Kingaku = result0(16) + result0(17)
              result0(18) = drs.Kingaku
              If result0(20) <> 0 Then drs.Koseihi = RoundDown(result0(18) / result0(20) * 100, 2)

            ElseIf i = 6 Then
              drs.Kingaku = result6(16) + result6(17)
              result6(18) = drs.Kingaku
              If result6(20) <> 0 Then drs.Koseihi = RoundDown(result6(18) / result6(20) * 100, 2)

            ElseIf i = 12 Then
              drs.Kingaku = result12(16) + result12(17)
              result12(18) = drs.Kingaku
              If result12(20) <> 0 Then drs.Koseihi = RoundDown(result12(18) / result12(20) * 100, 2)
            End If

          Case 19
            keisan1 = GokeiKamokuZandakaShukei(gokei_Shisan, shoriTsukisu(i))
            keisan2 = KanjoKamokuZandakaShukei(GenkaShokyaku, shoriTsukisu(i))
            keisan3 = KanjoKamokuZandakaShukei(KoteiShisanAsshuku, shoriTsukisu(i))
            keisan4 = KanjoKamokuZandakaShukei(GensonSonshitsuRuikei, shoriTsukisu(i))

            If i = 0 Then
              ' Item 19 is the remainder of net assets after items 13 to 17. Item 18 is not
              ' subtracted because it is items 16 and 17 again. For example, 9,000,000 after
              ' deductions, less 7,200,000 for items 13 to 17, gives 1,800,000 and a share of
              ' 20.00.
              drs.Kingaku = keisan1 - keisan2 - keisan3 - keisan4 - (result0(13) + result0(14) + result0(15) + result0(16) + result0(17))
              result0(19) = drs.Kingaku
              If result0(20) <> 0 Then drs.Koseihi = RoundDown(result0(19) / result0(20) * 100, 2)

            ElseIf i = 6 Then
              drs.Kingaku = keisan1 - keisan2 - keisan3 - keisan4 - (result6(13) + result6(14) + result6(15) + result6(16) + result6(17))
              result6(19) = drs.Kingaku
              If result6(20) <> 0 Then drs.Koseihi = RoundDown(result6(19) / result6(20) * 100, 2)

            ElseIf i = 12 Then
              drs.Kingaku = keisan1 - keisan2 - keisan3 - keisan4 - (result12(13) + result12(14) + result12(15) + result12(16) + result12(17))
              result12(19) = drs.Kingaku
              If result12(20) <> 0 Then drs.Koseihi = RoundDown(result12(19) / result12(20) * 100, 2)
            End If

          Case 20
            If i = 0 Then
              ' Item 20 uses the base worked out before the loop, so its share is 100 whenever it
              ' is nonzero.
              drs.Kingaku = result0(20)
              If result0(20) <> 0 Then drs.Koseihi = RoundDown(result0(20) / result0(20) * 100, 2)

            ElseIf i = 6 Then
              drs.Kingaku = result6(20)
              If result6(20) <> 0 Then drs.Koseihi = RoundDown(result6(20) / result6(20) * 100, 2)

            ElseIf i = 12 Then
              drs.Kingaku = result12(20)
              If result12(20) <> 0 Then drs.Koseihi = RoundDown(result12(20) / result12(20) * 100, 2)
            End If

        End Select
        ' The check runs before the scaling below, so it sees full amounts: an item 12 of 400
        ' raises the flag even though its stored amount becomes 0. This method only ever sets the
        ' flag to True, so its value on entry carries over.
        If isOutputDataFlg = False Then
          If drs.KomokuNumber = 12 OrElse drs.KomokuNumber = 20 Then
            If 0 <> drs.Kingaku Then
              isOutputDataFlg = True
            End If
          End If
        End If

        ' Amounts are stored in thousands, rounded down to whole numbers. The result arrays
        ' already hold the unscaled figure, so later differences use full values.
        drs.Kingaku = RoundDown(NullReplace.NDec(drs.Kingaku) / 1000, 0)

        jikokinyuShikintsukaimichi2MeisaiDs.C_ZaiJikokinyuShikintsukaimichi2Meisai.AddC_ZaiJikokinyuShikintsukaimichi2MeisaiRow(drs)

      Next
    Next

    koseihiBunbo1 = 0
    koseihiBunbo2 = 0

    ' Base for the twelve-month change: the change in item 12 serves items 1 to 12, and the change
    ' in item 20 serves items 13 to 20.
    koseihiBunbo1 = result0(12) - result12(12)
    koseihiBunbo2 = result0(20) - result12(20)


    For dateRow As Integer = 1 To 20

      drs = jikokinyuShikintsukaimichi2MeisaiDs.C_ZaiJikokinyuShikintsukaimichi2Meisai.NewC_ZaiJikokinyuShikintsukaimichi2MeisaiRow

      keisan1 = 0

      drs.NRetsuKbn = 4                                '並び区分
      drs.NKomokuNumber = dateRow                               '項目No

      ' A change column has no single month, so the era is empty and the year and month are zero.
      drs.Era = String.Empty                 '元号
      drs.Nen = 0                '年
      drs.Tsuki = 0                   '月

      ' Differences use the unscaled values and are scaled only afterwards. For example, 1,500 now
      ' and 600 twelve months back show as 1 and 0 in their columns, but the change of 900 shows
      ' as 0.
      keisan1 = result0(dateRow) - result12(dateRow)

      drs.Kingaku = keisan1

      ' The item 12 and item 20 change rows divide by their own bases, so their shares are 100
      ' whenever those bases are nonzero.
      If dateRow < 13 Then
        If 0 <> koseihiBunbo1 Then drs.Koseihi = RoundDown(keisan1 / koseihiBunbo1 * 100, 2)
      Else
        If 0 <> koseihiBunbo2 Then drs.Koseihi = RoundDown(keisan1 / koseihiBunbo2 * 100, 2)
      End If


      ' A nonzero change in item 12 or 20 also raises the flag, again before scaling.
      If isOutputDataFlg = False Then
        If drs.KomokuNumber = 12 OrElse drs.KomokuNumber = 20 Then
          If 0 <> drs.Kingaku Then
            isOutputDataFlg = True
          End If
        End If
      End If

      drs.Kingaku = RoundDown(NullReplace.NDec(drs.Kingaku) / 1000, 0)

      jikokinyuShikintsukaimichi2MeisaiDs.C_ZaiJikokinyuShikintsukaimichi2Meisai.AddC_ZaiJikokinyuShikintsukaimichi2MeisaiRow(drs)

    Next

    koseihiBunbo1 = 0
    koseihiBunbo2 = 0

    ' Base for the six-month change, built the same way from the current and six-back results.
    koseihiBunbo1 = result0(12) - result6(12)
    koseihiBunbo2 = result0(20) - result6(20)

    For dateRow As Integer = 1 To 20

      drs = jikokinyuShikintsukaimichi2MeisaiDs.C_ZaiJikokinyuShikintsukaimichi2Meisai.NewC_ZaiJikokinyuShikintsukaimichi2MeisaiRow

      keisan1 = 0

      ' Order code 5 marks the current-minus-six-back column.
      drs.NRetsuKbn = 5                                '並び区分
      drs.NKomokuNumber = dateRow                               '項目No

      drs.Era = String.Empty                 '元号
      drs.Nen = 0                '年
      drs.Tsuki = 0                   '月

      keisan1 = result0(dateRow) - result6(dateRow)

      drs.Kingaku = keisan1

      If dateRow < 13 Then
        If 0 <> koseihiBunbo1 Then drs.Koseihi = RoundDown(keisan1 / koseihiBunbo1 * 100, 2)
      Else
        If 0 <> koseihiBunbo2 Then drs.Koseihi = RoundDown(keisan1 / koseihiBunbo2 * 100, 2)
      End If


      If isOutputDataFlg = False Then
        If drs.KomokuNumber = 12 OrElse drs.KomokuNumber = 20 Then
          If 0 <> drs.Kingaku Then
            isOutputDataFlg = True
          End If
        End If
      End If

      drs.Kingaku = RoundDown(NullReplace.NDec(drs.Kingaku) / 1000, 0)

      jikokinyuShikintsukaimichi2MeisaiDs.C_ZaiJikokinyuShikintsukaimichi2Meisai.AddC_ZaiJikokinyuShikintsukaimichi2MeisaiRow(drs)
    Next

    ' Returns the same data set it was given, with exactly 100 rows added: three period passes and
    ' two change passes of twenty rows each.
    Return jikokinyuShikintsukaimichi2MeisaiDs

  End Function

End Class
