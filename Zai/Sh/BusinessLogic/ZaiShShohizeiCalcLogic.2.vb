' Computes taxable sales and national consumption tax by business category (1 to 5) for each of
' three tax-rate classes, working from per-voucher totals. It then works out the deductible
' purchase-tax candidates and picks one. Client info and basic info supply the classification
' flags and the calculation-method code. Three loops over the rate classes follow: the first
' builds one result row per rate and sums cross-rate sales into an accumulator row, the second
' computes the general, single-category and two-category credits and sums them into the
' accumulator, and the third chooses one method from those sums. The second and third loops read
' result rows back by index, so they depend on the first loop's add order. When business
' classification is off, the caller's input table is rewritten so that each rate's sale and return
' rows collapse into one category's total row.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports Jalnorex.Ixvorio.Framework.Library.Math
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

Partial Public Class ZaiShShohizeiCalcLogic
  Inherits BusinessLogicBase

#Region "Public Method"

  ''' <summary>
  ''' 事業分類別消費税計算処理
  ''' </summary>
  ''' <param name="userContext">ログインユーザ情報</param>
  ''' <param name="totalShohizeiDenpyoKekkaInfoData">個別税計算結果情報（全伝票）</param>
  ''' <returns>事業分類別消費税計算結果情報</returns>
  Public Function JigyoBunruiCalc(ByVal userContext As UserContextData, ByVal totalShohizeiDenpyoKekkaInfoData As CZaiTotalShohizeiDenpyoKekkaInfoData) As CZaiJigyoBunruiCalcKekkaInfoData

    ' Row for the rate currently being processed. The first loop creates and adds it; the second
    ' and third loops re-point it at the stored row with the same index and update it in place.
    Dim addRowJigyoBunruiCalcKekkaInfo As CZaiJigyoBunruiCalcKekkaInfoData.C_ZaiJigyoBunruiCalcKekkaInfoRow

    ' Result dataset returned to the caller; the first loop adds exactly one row per rate class to
    ' its table, so it ends with three rows.
    Dim jigyoBunruiCalcKekkaInfoData As New CZaiJigyoBunruiCalcKekkaInfoData

    ' 顧問先情報
    Dim komonsakiInfoDac As New CmmKomonsakiInfoDac
    ' Only row 0 of the client table is read, for JigyobunruiKbn and the JigyoKbn1–JigyoKbn5
    ' flags, so the lookup must return at least one row.
    Dim komonsakiInfoData As CmmKomonsakiInfoData = _
       CType(komonsakiInfoDac.SelectInfo(userContext.JimushoID _
          , userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), CmmKomonsakiInfoData)
    ' Only the local reference to the data-access object is dropped; the loaded data set stays in
    ' use.
    komonsakiInfoDac = Nothing

    ' 基本情報
    Dim basicInfoDac As New ZaiBasicInfoDac
    ' Only ShohizeiCalcMethodKbn from row 0 is used. It selects between the "0"/"1" and "2"/"3"
    ' conversion formulas throughout the method.
    Dim basicInfoData As ZaiBasicInfoData = _
       CType(basicInfoDac.SelectInfo(userContext.JimushoID _
          , userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiBasicInfoData)
    ' Only the local reference to the data-access object is dropped here.
    basicInfoDac = Nothing

    ' 消費税額計算方式区分
    Dim kojoZeigakuHoushikiData As String = basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn

    ' 最大課税事業者区分取得
    Dim whereSai As String
    ' Checked from category 5 down to 1, each pair being the sale and return KazeiKbn for one
    ' category. The first pair with any row gives the highest category present. Unclassified
    ' sales (KazeiKbn 10/20) are later added to that category.
    Dim whereSaiInfo() As String = {"15, 25", "14, 24", "13, 23", "12, 22", "11, 21"}
    ' Highest category that has any sale or return row. It stays 0 only if the search finds
    ' nothing and is then set to 4, so by the time it is used it is always between 1 and 5.
    Dim cSaiKazei As Integer = 0
    ' Reused as the holder for every row-filter result in the method, so each new Select replaces
    ' the previous array.
    Dim drsZeikominame() As CZaiTotalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfoRow

    ' The search stops at the first match, so the array order decides which category wins. For
    ' example, if rows exist for 12 and 24, the pair "14, 24" matches first and the result is 4.
    For cSai As Integer = 0 To whereSaiInfo.Length - 1
      ' For the first element this produces the filter "KazeiKbn IN (15, 25)".
      whereSai = String.Format("KazeiKbn IN ({0})", whereSaiInfo(cSai))
      drsZeikominame = CType(totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Select(whereSai), CZaiTotalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfoRow())
      If drsZeikominame.Length > 0 Then
        ' cSai 0 matches "15, 25", so 5 - 0 gives category 5; cSai 4 gives category 1.
        cSaiKazei = 5 - cSai
        Exit For
      End If
    Next

    ' 該当なしの場合は第４種事業
    If cSaiKazei = 0 Then
      ' No category row exists for any category, so unclassified sales default to category 4.
      cSaiKazei = 4
    End If

    ' 存在する事業区分の数
    Dim cKeisan As Integer

    ' Filter for this rate's sale rows (the KazeiUriageKazeiKbn list), used by the loops and by
    ' every Compute call that sums sales.
    Dim strZeiritsuKbn As String
    ' 消費税率（国税分）
    Dim shohizeiritsu As Decimal
    ' 税額のうち国税分の割合
    Dim kokuzeiWariai As Decimal
    ' 税込換算率（100＋税率）
    Dim zeikomiRitsu As Decimal

    ' Set by the category selection when classification is off.
    Dim cKazeiKbn As Integer

    ' Holds a column name such as "KazeiUriage3" or "Shohizei3" in the clamp loop, not a row
    ' filter.
    Dim strWhere As String

    Dim drCheck As CZaiTotalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfoRow
    Dim drTotal As CZaiTotalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfoRow

    ' Filter combining sale and return rows for one rate; its rows drive the per-row conversion
    ' loops.
    Dim strWhereZeiritsuKbn As String
    ' In the third loop this holds the largest two-category credit found so far across the
    ' accumulator's Sanshutsu20–Sanshutsu29.
    Dim dtZeikomiKingaku As Decimal
    ' In the third loop this holds the candidate Sanshutsu value being compared against the
    ' current maximum.
    Dim dtZeinukiKingaku As Decimal
    ' Sanshutsu number (20–29) of the largest two-category credit, or 0 when none is positive.
    Dim targetKazeiKbn As Integer
    ' Running totals for the collapse step. They are reset for the sale rows and again for the
    ' return rows of each rate.
    Dim totalZeikomiKingaku As Decimal
    Dim totalZeinukiKingaku As Decimal
    Dim totalZeigakuKingaku As Decimal
    Dim totalFurikaegozeinukiKingaku As Decimal
    Dim totalFurikaeshohizeiKingaku As Decimal
    Dim totalSonotaKingakku As Decimal
    ' Filter for this rate's return rows (the TaikaHenkanKazeiKbn list). Its sums are deducted
    ' from total sales and used for the return tax.
    Dim strTkKazei_Dat_Uriage As String

    ' The four arrays are indexed in parallel: index i handles ZeiritsuKbn "i+1", so their order
    ' must stay aligned.
    Dim taishokikan(2) As String
    ' These strings are quoted into the ZeiritsuKbn filters, so they must match the stored
    ' ZeiritsuKbn text exactly.
    taishokikan(0) = "1"
    taishokikan(1) = "2"
    taishokikan(2) = "3"

    ' National consumption-tax rate in percent for each ZeiritsuKbn.
    Dim addShohizeiRitsu(2) As Decimal
    addShohizeiRitsu(0) = 3D
    addShohizeiRitsu(1) = 4D
    addShohizeiRitsu(2) = 6.3D

    ' National share of stated tax: 3 / 3 = 1, 4 / 5 = 0.8, 6.3 / 8 = 0.7875.
    Dim addKokuzeiWariai(2) As Decimal
    addKokuzeiWariai(0) = 1D
    addKokuzeiWariai(1) = 0.8D
    addKokuzeiWariai(2) = 0.7875D

    ' 100 plus the total rate; dividing a tax-included amount by this and multiplying by 100
    ' gives the tax-excluded amount.
    Dim addZeikomiRitsu(2) As Decimal
    addZeikomiRitsu(0) = 103D
    addZeikomiRitsu(1) = 105D
    addZeikomiRitsu(2) = 108D

    ' Tax-excluded sales for one rate before returns are deducted. It is reset for each rate.
    Dim resGoukei As Decimal

    ' Current ZeiritsuKbn string ("1", "2" or "3"). It is written to the result row and embedded
    ' in every filter for this rate.
    Dim resTmpStr As String

    ' KazeiKbn of the category's sales total row (for example 12). Every sale row for the rate is
    ' folded into this row.
    Dim cKazeiKbnTotalUriage As Integer
    ' KazeiKbn of the category's returns total row (for example 22). Every return row for the rate
    ' is folded into this row.
    Dim cKazeiKbnTotalUriageZero As Integer

    ' This accumulator row is never added to the result table; it only carries sums across the
    ' three rates for the share tests and the method choice.
    Dim cZaiJigyoBunruiCalcKekkaInfoDataTotal As CZaiJigyoBunruiCalcKekkaInfoData.C_ZaiJigyoBunruiCalcKekkaInfoRow
    ' The row is created from the result table, so it has the same columns and the by-name Item
    ' access and typed properties used below work on it as on the real rows.
    cZaiJigyoBunruiCalcKekkaInfoDataTotal = jigyoBunruiCalcKekkaInfoData.C_ZaiJigyoBunruiCalcKekkaInfo.NewC_ZaiJigyoBunruiCalcKekkaInfoRow
    ' Counts categories whose cross-rate sales are 1 or more. It is filled after the first loop
    ' and gates the single-category and two-category credits.
    cKeisan = 0

    Dim mei As String

    ' First pass: for each rate, convert source rows into category sales and tax, fold in
    ' unclassified amounts, clamp, compute shares and add the row to the result.
    For cCalc = 0 To taishokikan.Length - 1
      ' Each of the four parallel arrays is read at the same index, so rate class "3" uses 6.3,
      ' 0.7875 and 108 together.
      resTmpStr = taishokikan(cCalc)
      shohizeiritsu = addShohizeiRitsu(cCalc)
      kokuzeiWariai = addKokuzeiWariai(cCalc)
      zeikomiRitsu = addZeikomiRitsu(cCalc)

      ' ZeiritsuKbn is compared as a string, so its values must be quoted.
      strZeiritsuKbn = String.Format("KazeiKbn IN ({0}) AND ZeiritsuKbn = '{1}'", KazeiUriageKazeiKbn, resTmpStr)
      ' Same shape as the sales filter but over the return codes, so sales and returns for one
      ' rate can be summed separately.
      strTkKazei_Dat_Uriage = String.Format("KazeiKbn IN ({0}) AND ZeiritsuKbn = '{1}'", TaikaHenkanKazeiKbn, resTmpStr)

      ' 早期終了対応　St
      ' 事業分類区分を使用しない場合、選択された事業区分に集計する
      If komonsakiInfoData.M_CmmKomonsakiInfo(0).JigyobunruiKbn = False Then
        ' nsns is always True, so each Case below matches when its JigyoKbn flag is True.
        Dim nsns As Boolean

        nsns = True

        ' Select Case on True: the first JigyoKbn flag that is True decides the category,
        ' checked in order 1 to 5. If no flag is set, the amounts go to category 2.
        Select Case nsns

          Case komonsakiInfoData.M_CmmKomonsakiInfo(0).JigyoKbn1

            ' 事業区分１
            cKazeiKbn = 1
            ' 事業区分別課税区分ALL
            cKazeiKbnTotalUriage = 11
            cKazeiKbnTotalUriageZero = 21

          Case komonsakiInfoData.M_CmmKomonsakiInfo(0).JigyoKbn2

            ' 事業区分2
            cKazeiKbn = 2
            ' 事業区分別課税区分ALL
            cKazeiKbnTotalUriage = 12
            cKazeiKbnTotalUriageZero = 22

          Case komonsakiInfoData.M_CmmKomonsakiInfo(0).JigyoKbn3

            ' 事業区分3
            cKazeiKbn = 3
            ' 事業区分別課税区分ALL
            cKazeiKbnTotalUriage = KessanTsuki
            cKazeiKbnTotalUriageZero = 23

          Case komonsakiInfoData.M_CmmKomonsakiInfo(0).JigyoKbn4

            ' 事業区分4
            cKazeiKbn = 4
            ' 事業区分別課税区分ALL
            cKazeiKbnTotalUriage = 14
            cKazeiKbnTotalUriageZero = 24

          Case komonsakiInfoData.M_CmmKomonsakiInfo(0).JigyoKbn5

            ' 事業区分5
            cKazeiKbn = 5
            ' 事業区分別課税区分ALL
            cKazeiKbnTotalUriage = 15
            cKazeiKbnTotalUriageZero = 25

          Case Else

            ' 事業区分2
            cKazeiKbn = 2
            ' 事業区分別課税区分ALL
            cKazeiKbnTotalUriage = 12
            cKazeiKbnTotalUriageZero = 22

        End Select

        ' 合計行集計
        drsZeikominame = CType(totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Select(strZeiritsuKbn), CZaiTotalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfoRow())

        ' Nothing on a Decimal is 0, so each total starts from zero for every rate.
        totalZeikomiKingaku = Nothing
        ' Every total must restart at zero for each rate; otherwise the previous rate's amounts
        ' would land in this rate's total row.
        totalZeinukiKingaku = Nothing
        totalZeigakuKingaku = Nothing
        totalFurikaegozeinukiKingaku = Nothing
        totalFurikaeshohizeiKingaku = Nothing
        totalSonotaKingakku = Nothing

        ' Each row is summed before it is zeroed. The target ALL row may be among these rows; it
        ' is rewritten with the total below.
        For Each drCheck In drsZeikominame
          ' All six amount columns are summed, so the total row carries the full amounts and not
          ' only the ones the conversion reads.
          totalZeikomiKingaku += drCheck.ZeikomiKingaku
          totalZeinukiKingaku += drCheck.ZeinukiKingaku
          totalZeigakuKingaku += drCheck.ZeigakuKingaku
          totalFurikaegozeinukiKingaku += drCheck.FurikaegozeinukiKingaku
          totalFurikaeshohizeiKingaku += drCheck.FurikaeshohizeiKingaku
          totalSonotaKingakku += drCheck.SonotaKingakku
          ' 合計行のみ残す（事業区分個別行の金額はゼロにする）
          drCheck.ZeikomiKingaku = 0
          ' Zeroing keeps the rows in the table, but they then add nothing to later loops or
          ' Compute sums, which avoids counting the amounts twice.
          drCheck.ZeinukiKingaku = 0
          drCheck.ZeigakuKingaku = 0
          drCheck.FurikaegozeinukiKingaku = 0
          drCheck.FurikaeshohizeiKingaku = 0
          drCheck.SonotaKingakku = 0

        Next

        ' 課税区分ALL行 を取得
        drsZeikominame = CType( _
            totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Select( _
              String.Format("KazeiKbn = {0} AND ZeiritsuKbn = '{1}'", cKazeiKbnTotalUriage, resTmpStr)) _
            , CZaiTotalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfoRow())
        ' 課税区分ALL行 がなければ新規作成
        If drsZeikominame.Length = 0 Then
          ' The new ALL row is added to the caller's table so later Select and Compute calls in
          ' this method see it.
          drCheck = totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.NewC_ZaiTotalShohizeiDenpyoKekkaInfoRow
          ' The new row only has KazeiKbn and ZeiritsuKbn set here; the amount columns are filled
          ' just below.
          drCheck.KazeiKbn = cKazeiKbnTotalUriage
          drCheck.ZeiritsuKbn = resTmpStr
          ' Because the row is added before the amounts are set, later filters over this rate's
          ' sale codes can find it, provided its code falls inside KazeiUriageKazeiKbn.
          totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.AddC_ZaiTotalShohizeiDenpyoKekkaInfoRow(drCheck)
        Else
          ' If several rows match the code and rate, only the first one receives the total.
          drCheck = drsZeikominame(0)
        End If

        ' 合計
        drCheck.ZeikomiKingaku = totalZeikomiKingaku
        drCheck.ZeinukiKingaku = totalZeinukiKingaku
        drCheck.ZeigakuKingaku = totalZeigakuKingaku
        drCheck.FurikaegozeinukiKingaku = totalFurikaegozeinukiKingaku
        drCheck.FurikaeshohizeiKingaku = totalFurikaeshohizeiKingaku
        drCheck.SonotaKingakku = totalSonotaKingakku


        ' 合計行集計
        drsZeikominame = CType(totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Select(strTkKazei_Dat_Uriage), CZaiTotalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfoRow())

        ' Restart from zero so that the sale totals just written are not carried into the returns
        ' total.
        totalZeikomiKingaku = Nothing
        totalZeinukiKingaku = Nothing
        totalZeigakuKingaku = Nothing
        totalFurikaegozeinukiKingaku = Nothing
        totalFurikaeshohizeiKingaku = Nothing
        totalSonotaKingakku = Nothing

        ' Same collapse for returns: every return row for this rate is summed into the chosen
        ' category's returns row, then zeroed.
        For Each drCheck In drsZeikominame
          totalZeikomiKingaku += drCheck.ZeikomiKingaku
          totalZeinukiKingaku += drCheck.ZeinukiKingaku
          totalZeigakuKingaku += drCheck.ZeigakuKingaku
          totalFurikaegozeinukiKingaku += drCheck.FurikaegozeinukiKingaku
          totalFurikaeshohizeiKingaku += drCheck.FurikaeshohizeiKingaku
          totalSonotaKingakku += drCheck.SonotaKingakku
          ' 合計行のみ残す（事業区分個別行の金額はゼロにする）
          drCheck.ZeikomiKingaku = 0
          drCheck.ZeinukiKingaku = 0
          drCheck.ZeigakuKingaku = 0
          drCheck.FurikaegozeinukiKingaku = 0
          drCheck.FurikaeshohizeiKingaku = 0
          drCheck.SonotaKingakku = 0

        Next

        ' 課税区分ALL行 を取得
        drsZeikominame = CType( _
            totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Select( _
              String.Format("KazeiKbn = {0} AND ZeiritsuKbn = '{1}'", cKazeiKbnTotalUriageZero, resTmpStr)) _
            , CZaiTotalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfoRow())
        ' 課税区分ALL行 がなければ新規作成
        If drsZeikominame.Length = 0 Then
          ' A returns total row is created only when none exists for this category and rate.
          drCheck = totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.NewC_ZaiTotalShohizeiDenpyoKekkaInfoRow
          ' 課税区分
          drCheck.KazeiKbn = cKazeiKbnTotalUriageZero
          ' 税率区分
          drCheck.ZeiritsuKbn = resTmpStr
          ' Adding the row to the caller's table lets the return filters and Compute calls below
          ' see it.
          totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.AddC_ZaiTotalShohizeiDenpyoKekkaInfoRow(drCheck)
        Else
          ' Only the first matching returns row takes the total.
          drCheck = drsZeikominame(0)
        End If

        ' The returns total overwrites whatever amounts the target row held; those were already
        ' counted in the sum above.
        drCheck.ZeikomiKingaku = totalZeikomiKingaku
        drCheck.ZeinukiKingaku = totalZeinukiKingaku
        drCheck.ZeigakuKingaku = totalZeigakuKingaku
        drCheck.FurikaegozeinukiKingaku = totalFurikaegozeinukiKingaku
        drCheck.FurikaeshohizeiKingaku = totalFurikaeshohizeiKingaku
        drCheck.SonotaKingakku = totalSonotaKingakku

      End If
      ' 早期終了対応　Ed

      addRowJigyoBunruiCalcKekkaInfo = jigyoBunruiCalcKekkaInfoData.C_ZaiJigyoBunruiCalcKekkaInfo.NewC_ZaiJigyoBunruiCalcKekkaInfoRow
      ' $CUSTOM (Start Block)
      strWhereZeiritsuKbn = String.Format("KazeiKbn IN ({0}, {1}) AND ZeiritsuKbn = '{2}'", KazeiUriageKazeiKbn, TaikaHenkanKazeiKbn, resTmpStr)
      ' Rows are sorted by KazeiKbn because the 11–15 cases assign the category's sales and tax
      ' rather than add to them. Each 1x sale row must therefore be written before the 2x return
      ' rows that deduct from it. Without the sort, a sale row processed after its return would
      ' overwrite the deduction.
      drsZeikominame = CType( _
          totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Select(strWhereZeiritsuKbn, "KazeiKbn") _
          , CZaiTotalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfoRow())

      ' JimushoID and NaibuID come from the login context, so every result row belongs to the
      ' current client.
      addRowJigyoBunruiCalcKekkaInfo.JimushoID = userContext.JimushoID
      addRowJigyoBunruiCalcKekkaInfo.NaibuID = userContext.Komonsaki.NaibuID
      ' ZeiritsuKbn identifies the row's rate; the later passes rely on index order rather than on
      ' this value.
      addRowJigyoBunruiCalcKekkaInfo.ZeiritsuKbn = resTmpStr

      ' Methods "0"/"1" convert only the tax-included column and take stated tax at its national
      ' share. Methods "2"/"3" treat the sum of all three columns as tax-included. Any other
      ' code skips both branches.
      If kojoZeigakuHoushikiData.Equals("0") _
      OrElse kojoZeigakuHoushikiData.Equals("1") _
      Then

        ' Sale rows come first in KazeiKbn order (10, 11–15), then returns (20, 21–25), so
        ' deductions apply to values already written.
        For Each drTotal In drsZeikominame
          ' mei is only updated for category codes. For 10 and 20 it keeps its previous value,
          ' which those cases never read.
          If 11 <= drTotal.KazeiKbn AndAlso drTotal.KazeiKbn <= 15 _
          OrElse 21 <= drTotal.KazeiKbn Then
            ' The category digit is the last digit of KazeiKbn: 13 and 23 both give "3", naming
            ' the KazeiUriage3 and Shohizei3 columns.
            mei = Right(NStr(drTotal.KazeiKbn), 1)
          End If
          Select Case drTotal.KazeiKbn

            Case 10

              ' Method 0/1 example at rate index 2: ZeikomiKingaku 10,800 gives 10,800 × 100 /
              ' 108 = 10,000 in sales and 10,800 × 6.3 / 108 = 630 in tax. ZeinukiKingaku is
              ' added as is, and ZeigakuKingaku 800 gives 800 × 0.7875 = 630.
              addRowJigyoBunruiCalcKekkaInfo.SonotaKazeiUriage = _
                  addRowJigyoBunruiCalcKekkaInfo.SonotaKazeiUriage _
                  + RoundDown((drTotal.ZeikomiKingaku * 100) / zeikomiRitsu, 0) + drTotal.ZeinukiKingaku

              ' Tax-included amounts are converted at the national rate; separately stated tax is
              ' scaled by the national share. Each part is truncated separately before the two are
              ' added.
              addRowJigyoBunruiCalcKekkaInfo.SonotaShohizei = _
                  addRowJigyoBunruiCalcKekkaInfo.SonotaShohizei _
                  + RoundDown((drTotal.ZeikomiKingaku * shohizeiritsu) / zeikomiRitsu, 0) + RoundDown(drTotal.ZeigakuKingaku * kokuzeiWariai, 0)

            ' These cases assign rather than add, so the category's sales and tax come from this
            ' row alone, on top of the same-rate formula used for code 10.
            Case 11, 12, 13, 14, 15
              addRowJigyoBunruiCalcKekkaInfo.Item("KazeiUriage" & mei) _
                  = RoundDown((drTotal.ZeikomiKingaku * 100) / zeikomiRitsu, 0) + drTotal.ZeinukiKingaku
              addRowJigyoBunruiCalcKekkaInfo.Item("Shohizei" & mei) _
                  = RoundDown((drTotal.ZeikomiKingaku * shohizeiritsu) / zeikomiRitsu, 0) + RoundDown(drTotal.ZeigakuKingaku * kokuzeiWariai, 0)

            ' Returns convert all three columns as tax-included even under method 0/1. Example at
            ' index 2: ZeikomiKingaku 1,080 reduces Sonota sales by 1,000 and Sonota tax by 63.
            Case 20
              addRowJigyoBunruiCalcKekkaInfo.SonotaKazeiUriage = _
                  addRowJigyoBunruiCalcKekkaInfo.SonotaKazeiUriage _
                  - RoundDown(((drTotal.ZeikomiKingaku + drTotal.ZeinukiKingaku + drTotal.ZeigakuKingaku) * 100) / zeikomiRitsu, 0)

              addRowJigyoBunruiCalcKekkaInfo.SonotaShohizei = _
                  addRowJigyoBunruiCalcKekkaInfo.SonotaShohizei _
                  - RoundDown(((drTotal.ZeikomiKingaku + drTotal.ZeinukiKingaku + drTotal.ZeigakuKingaku) * shohizeiritsu) / zeikomiRitsu, 0)

            ' NDec covers a category column that no sale row has set yet, so a return without a
            ' matching sale gives a negative value, which the clamp later raises to zero.
            Case 21, 22, 23, 24, 25
              addRowJigyoBunruiCalcKekkaInfo.Item("KazeiUriage" & mei) _
                  = NDec(addRowJigyoBunruiCalcKekkaInfo.Item("KazeiUriage" & mei)) _
                  - RoundDown(((drTotal.ZeikomiKingaku + drTotal.ZeinukiKingaku + drTotal.ZeigakuKingaku) * 100) / zeikomiRitsu, 0)
              addRowJigyoBunruiCalcKekkaInfo.Item("Shohizei" & mei) _
                  = NDec(addRowJigyoBunruiCalcKekkaInfo.Item("Shohizei" & mei)) _
                  - RoundDown(((drTotal.ZeikomiKingaku + drTotal.ZeinukiKingaku + drTotal.ZeigakuKingaku) * shohizeiritsu) / zeikomiRitsu, 0)

          End Select
        Next

        ' Standard-tax base: converted tax-included sales truncated to thousands, then
        ' multiplied by the national rate. Example: 1,234,567 becomes 1,234,000 × 6.3% = 77,742.
        ' Separately stated tax is added at its national share. Only sale rows count here;
        ' returns are deducted later via UriageTaikaHenkan.
        addRowJigyoBunruiCalcKekkaInfo.KazeiHyojunShohizei _
            = RoundDown( _
                RoundDown( _
                  (NDec(totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Compute("Sum(ZeikomiKingaku)", strZeiritsuKbn)) * 100) / zeikomiRitsu, -3) _
                * shohizeiritsu * 0.01D _
              , 0) _
            + RoundDown(NDec(totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Compute("Sum(ZeigakuKingaku)", strZeiritsuKbn)) * kokuzeiWariai, 0)

      ElseIf kojoZeigakuHoushikiData.Equals("2") _
      OrElse kojoZeigakuHoushikiData.Equals("3") _
      Then

        ' Same row walk as the method 0/1 branch; only the conversion differs, summing all three
        ' amount columns as tax-included.
        For Each drTotal In drsZeikominame
          If 11 <= drTotal.KazeiKbn AndAlso drTotal.KazeiKbn <= 15 _
          OrElse 21 <= drTotal.KazeiKbn Then
            ' The last digit of KazeiKbn names the column, as in the other branch.
            mei = Right(NStr(drTotal.KazeiKbn), 1)
          End If
          Select Case drTotal.KazeiKbn
            ' Example at index 0: amounts 1,030, 0 and 0 give 1,030 × 100 / 103 = 1,000 in sales
            ' and 1,030 × 3 / 103 = 30 in tax.
            Case 10

              ' (1円未満切捨て)　（税込額＋税抜額＋税額）×１００／税込換算率
              addRowJigyoBunruiCalcKekkaInfo.SonotaKazeiUriage _
                  = addRowJigyoBunruiCalcKekkaInfo.SonotaKazeiUriage _
                  + RoundDown( _
                    ((drTotal.ZeikomiKingaku _
                    + drTotal.ZeinukiKingaku _
                    + drTotal.ZeigakuKingaku) * 100) / zeikomiRitsu _
                  , 0)

              ' (1円未満切捨て)　（税込額＋税抜額＋税額）×消費税率／税込換算率
              addRowJigyoBunruiCalcKekkaInfo.SonotaShohizei _
                  = addRowJigyoBunruiCalcKekkaInfo.SonotaShohizei _
                  + RoundDown( _
                    ((drTotal.ZeikomiKingaku _
                    + drTotal.ZeinukiKingaku _
                    + drTotal.ZeigakuKingaku) * shohizeiritsu) / zeikomiRitsu _
                  , 0)

            ' Example at index 2: a total of 5,400 gives 5,400 × 100 / 108 = 5,000 in sales and
            ' 5,400 × 6.3 / 108 = 315 in tax, assigned to the category.
            Case 11, 12, 13, 14, 15
              ' (1円未満切捨て)　（税込額＋税抜額＋税額）×１００／税込換算率
              addRowJigyoBunruiCalcKekkaInfo.Item("KazeiUriage" & mei) _
                  = RoundDown( _
                    ((drTotal.ZeikomiKingaku _
                    + drTotal.ZeinukiKingaku _
                    + drTotal.ZeigakuKingaku) * 100) / zeikomiRitsu _
                  , 0)
              ' (1円未満切捨て)　（税込額＋税抜額＋税額）×消費税率／税込換算率
              addRowJigyoBunruiCalcKekkaInfo.Item("Shohizei" & mei) _
                  = RoundDown( _
                    ((drTotal.ZeikomiKingaku _
                    + drTotal.ZeinukiKingaku _
                    + drTotal.ZeigakuKingaku) * shohizeiritsu) / zeikomiRitsu _
                  , 0)

            ' Unclassified returns reduce the Sonota figures, which are then folded into the
            ' highest category.
            Case 20
              ' 対価の返還等を控除
              addRowJigyoBunruiCalcKekkaInfo.SonotaKazeiUriage _
                  = addRowJigyoBunruiCalcKekkaInfo.SonotaKazeiUriage _
                  - RoundDown( _
                    ((drTotal.ZeikomiKingaku _
                    + drTotal.ZeinukiKingaku _
                    + drTotal.ZeigakuKingaku) * 100) / zeikomiRitsu _
                  , 0)
              addRowJigyoBunruiCalcKekkaInfo.SonotaShohizei _
                  = addRowJigyoBunruiCalcKekkaInfo.SonotaShohizei _
                  - RoundDown( _
                    ((drTotal.ZeikomiKingaku _
                    + drTotal.ZeinukiKingaku _
                    + drTotal.ZeigakuKingaku) * shohizeiritsu) / zeikomiRitsu _
                  , 0)

            ' The same conversion as the sale case is subtracted from the category value already
            ' written for this rate.
            Case 21, 22, 23, 24, 25
              ' 対価の返還等を控除
              addRowJigyoBunruiCalcKekkaInfo.Item("KazeiUriage" & mei) _
                  = NDec(addRowJigyoBunruiCalcKekkaInfo.Item("KazeiUriage" & mei)) _
                  - RoundDown( _
                    ((drTotal.ZeikomiKingaku _
                    + drTotal.ZeinukiKingaku _
                    + drTotal.ZeigakuKingaku) * 100) / zeikomiRitsu _
                  , 0)
              addRowJigyoBunruiCalcKekkaInfo.Item("Shohizei" & mei) _
                  = NDec(addRowJigyoBunruiCalcKekkaInfo.Item("Shohizei" & mei)) _
                  - RoundDown( _
                    ((drTotal.ZeikomiKingaku _
                    + drTotal.ZeinukiKingaku _
                    + drTotal.ZeigakuKingaku) * shohizeiritsu) / zeikomiRitsu _
                  , 0)

          End Select

        Next

        ' In methods 2/3 the tax-included, tax-excluded and tax columns are all treated as
        ' tax-included before the thousand truncation.
        addRowJigyoBunruiCalcKekkaInfo.KazeiHyojunShohizei _
            = RoundDown( _
                RoundDown( _
                  ((NDec(totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Compute("Sum(ZeikomiKingaku)", strZeiritsuKbn)) _
                  + NDec(totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Compute("Sum(ZeinukiKingaku)", strZeiritsuKbn)) _
                  + NDec(totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Compute("Sum(ZeigakuKingaku)", strZeiritsuKbn))) * 100) / zeikomiRitsu, -3) _
                * shohizeiritsu * 0.01D _
              , 0)

      End If

      ' Unclassified sales and tax are folded into the highest category found above. This
      ' happens before the clamps below, so a negative Sonota total lowers that category before
      ' both are floored at zero.
      Select Case cSaiKazei

        ' cSaiKazei is always between 1 and 5 at this point, so exactly one of these cases runs
        ' for every rate.
        Case 5
          addRowJigyoBunruiCalcKekkaInfo.KazeiUriage5 = _
              addRowJigyoBunruiCalcKekkaInfo.KazeiUriage5 + addRowJigyoBunruiCalcKekkaInfo.SonotaKazeiUriage
          addRowJigyoBunruiCalcKekkaInfo.Shohizei5 = _
              addRowJigyoBunruiCalcKekkaInfo.Shohizei5 + addRowJigyoBunruiCalcKekkaInfo.SonotaShohizei

        Case 4
          addRowJigyoBunruiCalcKekkaInfo.KazeiUriage4 = _
              addRowJigyoBunruiCalcKekkaInfo.KazeiUriage4 + addRowJigyoBunruiCalcKekkaInfo.SonotaKazeiUriage
          addRowJigyoBunruiCalcKekkaInfo.Shohizei4 = _
              addRowJigyoBunruiCalcKekkaInfo.Shohizei4 + addRowJigyoBunruiCalcKekkaInfo.SonotaShohizei

        Case 3
          addRowJigyoBunruiCalcKekkaInfo.KazeiUriage3 = _
              addRowJigyoBunruiCalcKekkaInfo.KazeiUriage3 + addRowJigyoBunruiCalcKekkaInfo.SonotaKazeiUriage
          addRowJigyoBunruiCalcKekkaInfo.Shohizei3 = _
              addRowJigyoBunruiCalcKekkaInfo.Shohizei3 + addRowJigyoBunruiCalcKekkaInfo.SonotaShohizei

        Case 2
          addRowJigyoBunruiCalcKekkaInfo.KazeiUriage2 = _
              addRowJigyoBunruiCalcKekkaInfo.KazeiUriage2 + addRowJigyoBunruiCalcKekkaInfo.SonotaKazeiUriage
          addRowJigyoBunruiCalcKekkaInfo.Shohizei2 = _
              addRowJigyoBunruiCalcKekkaInfo.Shohizei2 + addRowJigyoBunruiCalcKekkaInfo.SonotaShohizei

        Case 1
          addRowJigyoBunruiCalcKekkaInfo.KazeiUriage1 = _
              addRowJigyoBunruiCalcKekkaInfo.KazeiUriage1 + addRowJigyoBunruiCalcKekkaInfo.SonotaKazeiUriage
          addRowJigyoBunruiCalcKekkaInfo.Shohizei1 = _
              addRowJigyoBunruiCalcKekkaInfo.Shohizei1 + addRowJigyoBunruiCalcKekkaInfo.SonotaShohizei

      End Select

      ' Categories are floored at zero after returns and unclassified amounts are applied.
      For cKazeiKbnTmp = 1 To 5
        ' 課税売上額
        strWhere = String.Format("KazeiUriage{0}", cKazeiKbnTmp)

        ' NDec also covers a category column that was never assigned for this rate, so it is read
        ' as a number before the comparison.
        If NDec(addRowJigyoBunruiCalcKekkaInfo.Item(strWhere)) < 0 Then
          addRowJigyoBunruiCalcKekkaInfo.Item(strWhere) = 0D
        End If

        ' 消費税額
        strWhere = String.Format("Shohizei{0}", cKazeiKbnTmp)
        If NDec(addRowJigyoBunruiCalcKekkaInfo.Item(strWhere)) < 0 Then
          addRowJigyoBunruiCalcKekkaInfo.Item(strWhere) = 0D
        End If
      Next

      ' Sonota is floored only after being folded into a category above.
      If NDec(addRowJigyoBunruiCalcKekkaInfo.SonotaKazeiUriage) < 0 Then
        ' Sonota is kept on the row for display; its amount is already part of the chosen
        ' category.
        addRowJigyoBunruiCalcKekkaInfo.SonotaKazeiUriage = 0
      End If
      If NDec(addRowJigyoBunruiCalcKekkaInfo.SonotaShohizei) < 0 Then
        addRowJigyoBunruiCalcKekkaInfo.SonotaShohizei = 0
      End If

      ' Assigning Nothing resets the Decimal to 0. With a method code other than "0" to "3" it
      ' stays 0, so total sales become minus the returns, floored to 0 below.
      resGoukei = Nothing

      If kojoZeigakuHoushikiData.Equals("0") _
      OrElse kojoZeigakuHoushikiData.Equals("1") _
      Then
        ' Compute returns DBNull when no row matches, so NDec is applied before the arithmetic.
        resGoukei = RoundDown( _
            (NDec(totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Compute("Sum(ZeikomiKingaku)", strZeiritsuKbn)) * 100) / zeikomiRitsu _
            , 0) _
          + NDec(totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Compute("Sum(ZeinukiKingaku)", strZeiritsuKbn))

      ElseIf kojoZeigakuHoushikiData.Equals("2") _
      OrElse kojoZeigakuHoushikiData.Equals("3") _
      Then
        ' Under method 2/3 the stated tax column is part of the tax-included base, matching the
        ' per-row conversion used above.
        resGoukei = RoundDown( _
            ((NDec(totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Compute("Sum(ZeikomiKingaku)", strZeiritsuKbn)) _
            + NDec(totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Compute("Sum(ZeinukiKingaku)", strZeiritsuKbn)) _
            + NDec(totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Compute("Sum(ZeigakuKingaku)", strZeiritsuKbn))) * 100) / zeikomiRitsu _
            , 0)
      End If

      ' The total is recomputed from the source rows (sales less returns for this rate), not
      ' summed from the five categories. The category shares below therefore need not add up to
      ' 100.
      addRowJigyoBunruiCalcKekkaInfo.GokeiKazeiUriage = resGoukei _
      - RoundDown( _
          ( _
            ( _
              NDec(totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Compute("Sum(ZeikomiKingaku)", strTkKazei_Dat_Uriage)) _
              + NDec(totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Compute("Sum(ZeinukiKingaku)", strTkKazei_Dat_Uriage)) _
              + NDec(totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Compute("Sum(ZeigakuKingaku)", strTkKazei_Dat_Uriage)) _
            ) * 100 _
          ) / zeikomiRitsu _
        , 0)

      ' The floor keeps the category shares from being computed against a negative total.
      If addRowJigyoBunruiCalcKekkaInfo.GokeiKazeiUriage < 0 Then
        addRowJigyoBunruiCalcKekkaInfo.GokeiKazeiUriage = 0
      End If


      ' $CUSTOM (End Block)

      ' 売上割合小数点第２位以下切り捨て
      If addRowJigyoBunruiCalcKekkaInfo.GokeiKazeiUriage <> 0 Then
        ' Share as a percentage truncated to one decimal: 2,345 / 10,000 × 100 = 23.45, stored
        ' as 23.4.
        addRowJigyoBunruiCalcKekkaInfo.UriageRate1 = RoundDown((addRowJigyoBunruiCalcKekkaInfo.KazeiUriage1 / addRowJigyoBunruiCalcKekkaInfo.GokeiKazeiUriage) * 100, 1)
        ' Each category is divided by the same total, and the shares are truncated separately, so
        ' their sum can fall below 100.
        addRowJigyoBunruiCalcKekkaInfo.UriageRate2 = RoundDown((addRowJigyoBunruiCalcKekkaInfo.KazeiUriage2 / addRowJigyoBunruiCalcKekkaInfo.GokeiKazeiUriage) * 100, 1)
        addRowJigyoBunruiCalcKekkaInfo.UriageRate3 = RoundDown((addRowJigyoBunruiCalcKekkaInfo.KazeiUriage3 / addRowJigyoBunruiCalcKekkaInfo.GokeiKazeiUriage) * 100, 1)
        addRowJigyoBunruiCalcKekkaInfo.UriageRate4 = RoundDown((addRowJigyoBunruiCalcKekkaInfo.KazeiUriage4 / addRowJigyoBunruiCalcKekkaInfo.GokeiKazeiUriage) * 100, 1)
        addRowJigyoBunruiCalcKekkaInfo.UriageRate5 = RoundDown((addRowJigyoBunruiCalcKekkaInfo.KazeiUriage5 / addRowJigyoBunruiCalcKekkaInfo.GokeiKazeiUriage) * 100, 1)
      Else
        ' A zero total would divide by zero, so all shares are set to 0 instead.
        addRowJigyoBunruiCalcKekkaInfo.UriageRate1 = 0
        addRowJigyoBunruiCalcKekkaInfo.UriageRate2 = 0
        addRowJigyoBunruiCalcKekkaInfo.UriageRate3 = 0
        addRowJigyoBunruiCalcKekkaInfo.UriageRate4 = 0
        addRowJigyoBunruiCalcKekkaInfo.UriageRate5 = 0
      End If
      ' Fixed at 100 even though the truncated category shares can sum to less.
      addRowJigyoBunruiCalcKekkaInfo.GokeiUriageRate = 100

      ' Total tax after the clamps; it is the divisor in the weighted credits, which are skipped
      ' when it is zero.
      addRowJigyoBunruiCalcKekkaInfo.GokeiShouhizei = _
          addRowJigyoBunruiCalcKekkaInfo.Shohizei1 _
          + addRowJigyoBunruiCalcKekkaInfo.Shohizei2 _
          + addRowJigyoBunruiCalcKekkaInfo.Shohizei3 _
          + addRowJigyoBunruiCalcKekkaInfo.Shohizei4 _
          + addRowJigyoBunruiCalcKekkaInfo.Shohizei5

      ' Only sales and total sales are accumulated here. Cross-rate shares and category counts use
      ' these sums, so a category's sales in any rate count toward its 75% tests.
      With cZaiJigyoBunruiCalcKekkaInfoDataTotal
        .KazeiUriage1 = .KazeiUriage1 + addRowJigyoBunruiCalcKekkaInfo.KazeiUriage1
        .KazeiUriage2 = .KazeiUriage2 + addRowJigyoBunruiCalcKekkaInfo.KazeiUriage2
        .KazeiUriage3 = .KazeiUriage3 + addRowJigyoBunruiCalcKekkaInfo.KazeiUriage3
        .KazeiUriage4 = .KazeiUriage4 + addRowJigyoBunruiCalcKekkaInfo.KazeiUriage4
        .KazeiUriage5 = .KazeiUriage5 + addRowJigyoBunruiCalcKekkaInfo.KazeiUriage5
        .GokeiKazeiUriage = .GokeiKazeiUriage + addRowJigyoBunruiCalcKekkaInfo.GokeiKazeiUriage
      End With

      ' Rows are added in taishokikan order. The later passes fetch them by this index, so no rows
      ' may be added or reordered in between.
      jigyoBunruiCalcKekkaInfoData.C_ZaiJigyoBunruiCalcKekkaInfo.AddC_ZaiJigyoBunruiCalcKekkaInfoRow(addRowJigyoBunruiCalcKekkaInfo)

    Next

    ' 売上割合小数点第２位以下切り捨て
    If cZaiJigyoBunruiCalcKekkaInfoDataTotal.GokeiKazeiUriage <> 0 Then
      ' The shares are the same truncated percentage as on each rate row, but over the sums for
      ' all three rates. When total sales are zero they keep the values the new row had.
      cZaiJigyoBunruiCalcKekkaInfoDataTotal.UriageRate1 = RoundDown((cZaiJigyoBunruiCalcKekkaInfoDataTotal.KazeiUriage1 / cZaiJigyoBunruiCalcKekkaInfoDataTotal.GokeiKazeiUriage) * 100, 1)
      cZaiJigyoBunruiCalcKekkaInfoDataTotal.UriageRate2 = RoundDown((cZaiJigyoBunruiCalcKekkaInfoDataTotal.KazeiUriage2 / cZaiJigyoBunruiCalcKekkaInfoDataTotal.GokeiKazeiUriage) * 100, 1)
      cZaiJigyoBunruiCalcKekkaInfoDataTotal.UriageRate3 = RoundDown((cZaiJigyoBunruiCalcKekkaInfoDataTotal.KazeiUriage3 / cZaiJigyoBunruiCalcKekkaInfoDataTotal.GokeiKazeiUriage) * 100, 1)
      cZaiJigyoBunruiCalcKekkaInfoDataTotal.UriageRate4 = RoundDown((cZaiJigyoBunruiCalcKekkaInfoDataTotal.KazeiUriage4 / cZaiJigyoBunruiCalcKekkaInfoDataTotal.GokeiKazeiUriage) * 100, 1)
      cZaiJigyoBunruiCalcKekkaInfoDataTotal.UriageRate5 = RoundDown((cZaiJigyoBunruiCalcKekkaInfoDataTotal.KazeiUriage5 / cZaiJigyoBunruiCalcKekkaInfoDataTotal.GokeiKazeiUriage) * 100, 1)
    End If


    ' 該当行が存在するか
    For cKazeiKbnTmp = 1 To 5
      ' 課税売上額が存在すれば
      If 1 <= NDec(cZaiJigyoBunruiCalcKekkaInfoDataTotal.Item(String.Format("KazeiUriage{0}", cKazeiKbnTmp))) Then
        ' 存在する事業区分のカウント
        cKeisan += 1
      End If

    Next

    ' Second pass: rows are fetched back by index, so the row order matches taishokikan, which
    ' is the order in which they were added.
    For cCalc = 0 To taishokikan.Length - 1
      ' kokuzeiWariai is not refreshed here because this pass only converts return and bad-debt
      ' totals at the national rate.
      resTmpStr = taishokikan(cCalc)
      shohizeiritsu = addShohizeiRitsu(cCalc)
      ' zeikomiRitsu and shohizeiritsu must match this rate's row, because the bad-debt and return
      ' tax below are converted with them.
      zeikomiRitsu = addZeikomiRitsu(cCalc)

      ' The returns filter is rebuilt because strTkKazei_Dat_Uriage still holds the last rate's
      ' value from the first pass.
      strTkKazei_Dat_Uriage = String.Format("KazeiKbn IN ({0}) AND ZeiritsuKbn = '{1}'", TaikaHenkanKazeiKbn, resTmpStr)
      ' Index cCalc is the row added for the same rate in the first loop.
      addRowJigyoBunruiCalcKekkaInfo = jigyoBunruiCalcKekkaInfoData.C_ZaiJigyoBunruiCalcKekkaInfo(cCalc)

      ' 貸倒回収に係る消費税額
      drsZeikominame = CType( _
      totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Select( _
          String.Format("KazeiKbn = 37 AND ZeiritsuKbn = '{0}'", resTmpStr)), CZaiTotalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfoRow())
      ' Only the first KazeiKbn 37 row for this rate is used.
      If 0 < drsZeikominame.Length Then
        ' Example at index 2: a total of 21,600 gives 21,600 × 6.3 / 108 = 1,260 in recovered
        ' bad-debt tax.
        drCheck = drsZeikominame(0)
        ' Tax on recovered bad debts: (tax-included + tax-excluded + tax) × national rate /
        ' tax-inclusive rate, truncated to yen.
        addRowJigyoBunruiCalcKekkaInfo.KasidaoreKaishuShohizei = _
        RoundDown( _
        ( _
            ( _
                drCheck.ZeikomiKingaku + drCheck.ZeinukiKingaku + drCheck.ZeigakuKingaku _
            ) * shohizeiritsu _
            / zeikomiRitsu _
        ), 0)
      End If

      ' 売上対価の返還等に係る消費税額
      addRowJigyoBunruiCalcKekkaInfo.UriageTaikaHenkan = RoundDown( _
      ( _
          ( _
              NDec(totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Compute("Sum(ZeikomiKingaku)", strTkKazei_Dat_Uriage)) _
              + NDec(totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Compute("Sum(ZeinukiKingaku)", strTkKazei_Dat_Uriage)) _
              + NDec(totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Compute("Sum(ZeigakuKingaku)", strTkKazei_Dat_Uriage)) _
          ) * shohizeiritsu _
          / zeikomiRitsu _
      ), 0)

      ' 控除対象仕入税額の計算の基礎となる消費税額
      addRowJigyoBunruiCalcKekkaInfo.KojoTaishouShiireZeigakuShohizei _
          = addRowJigyoBunruiCalcKekkaInfo.KazeiHyojunShohizei _
          + addRowJigyoBunruiCalcKekkaInfo.KasidaoreKaishuShohizei _
          - addRowJigyoBunruiCalcKekkaInfo.UriageTaikaHenkan

      ' A base below zero is floored so no credit turns negative.
      If addRowJigyoBunruiCalcKekkaInfo.KojoTaishouShiireZeigakuShohizei < 0 Then
        ' Example: base tax 100,000 plus bad-debt tax 0 minus return tax 120,000 would give
        ' -20,000, so the base is stored as 0.
        addRowJigyoBunruiCalcKekkaInfo.KojoTaishouShiireZeigakuShohizei = 0
      End If

      ' みなし仕入率による控除対象仕入税額（原則計算）
      If komonsakiInfoData.M_CmmKomonsakiInfo(0).JigyobunruiKbn = False Then
        ' After collapsing into one category, the general credit is the first category (1 to 5)
        ' whose total-sales share is 75 or more, at its deemed rate of 90/80/70/60/50%. If no
        ' share reaches 75, GensokuKeisanZeigaku is not set here.
        Select Case True
          ' This uses the accumulator's cross-rate shares, so every rate row takes the same deemed
          ' rate. Example: UriageRate2 at 80 with a base of 50,000 gives 40,000.
          Case 75 <= cZaiJigyoBunruiCalcKekkaInfoDataTotal.UriageRate1
            addRowJigyoBunruiCalcKekkaInfo.GensokuKeisanZeigaku = RoundDown(addRowJigyoBunruiCalcKekkaInfo.KojoTaishouShiireZeigakuShohizei * 0.9D, 0)
          Case 75 <= cZaiJigyoBunruiCalcKekkaInfoDataTotal.UriageRate2
            addRowJigyoBunruiCalcKekkaInfo.GensokuKeisanZeigaku = RoundDown(addRowJigyoBunruiCalcKekkaInfo.KojoTaishouShiireZeigakuShohizei * 0.8D, 0)
          Case 75 <= cZaiJigyoBunruiCalcKekkaInfoDataTotal.UriageRate3
            addRowJigyoBunruiCalcKekkaInfo.GensokuKeisanZeigaku = RoundDown(addRowJigyoBunruiCalcKekkaInfo.KojoTaishouShiireZeigakuShohizei * 0.7D, 0)
          Case 75 <= cZaiJigyoBunruiCalcKekkaInfoDataTotal.UriageRate4
            addRowJigyoBunruiCalcKekkaInfo.GensokuKeisanZeigaku = RoundDown(addRowJigyoBunruiCalcKekkaInfo.KojoTaishouShiireZeigakuShohizei * 0.6D, 0)
          Case 75 <= cZaiJigyoBunruiCalcKekkaInfoDataTotal.UriageRate5
            addRowJigyoBunruiCalcKekkaInfo.GensokuKeisanZeigaku = RoundDown(addRowJigyoBunruiCalcKekkaInfo.KojoTaishouShiireZeigakuShohizei * 0.5D, 0)
        End Select
      ElseIf addRowJigyoBunruiCalcKekkaInfo.GokeiShouhizei <> 0 Then
        ' Weighted general credit: the base is multiplied by each category's tax at its deemed
        ' rate and divided by the total tax. Example: base 100,000, Shohizei1 30,000, Shohizei4
        ' 70,000 gives 27,000 + 42,000 = 69,000, so the credit is 100,000 × 69,000 / 100,000 =
        ' 69,000.
        addRowJigyoBunruiCalcKekkaInfo.GensokuKeisanZeigaku _
        = RoundDown( _
            addRowJigyoBunruiCalcKekkaInfo.KojoTaishouShiireZeigakuShohizei * ( _
              RoundDown(addRowJigyoBunruiCalcKekkaInfo.Shohizei1 * 0.9D, 0) _
              + RoundDown(addRowJigyoBunruiCalcKekkaInfo.Shohizei2 * 0.8D, 0) _
              + RoundDown(addRowJigyoBunruiCalcKekkaInfo.Shohizei3 * 0.7D, 0) _
              + RoundDown(addRowJigyoBunruiCalcKekkaInfo.Shohizei4 * 0.6D, 0) _
              + RoundDown(addRowJigyoBunruiCalcKekkaInfo.Shohizei5 * 0.5D, 0) _
            ) _
            / addRowJigyoBunruiCalcKekkaInfo.GokeiShouhizei _
          , 0)
      Else
        ' ゼロ除算対応
        addRowJigyoBunruiCalcKekkaInfo.GensokuKeisanZeigaku = 0
      End If

      ' 売上割合が75％以上となる事業区分
      Select Case True
        ' The first category whose cross-rate share is 75 or more is recorded; if none qualifies
        ' the field is null.
        Case 75 <= cZaiJigyoBunruiCalcKekkaInfoDataTotal.UriageRate1
          ' The recorded category comes from the cross-rate shares, so all three rate rows get the
          ' same value.
          addRowJigyoBunruiCalcKekkaInfo.TekiyoMinashiShiireRate = "1"
        Case 75 <= cZaiJigyoBunruiCalcKekkaInfoDataTotal.UriageRate2
          addRowJigyoBunruiCalcKekkaInfo.TekiyoMinashiShiireRate = "2"
        Case 75 <= cZaiJigyoBunruiCalcKekkaInfoDataTotal.UriageRate3
          addRowJigyoBunruiCalcKekkaInfo.TekiyoMinashiShiireRate = "3"
        Case 75 <= cZaiJigyoBunruiCalcKekkaInfoDataTotal.UriageRate4
          addRowJigyoBunruiCalcKekkaInfo.TekiyoMinashiShiireRate = "4"
        Case 75 <= cZaiJigyoBunruiCalcKekkaInfoDataTotal.UriageRate5
          addRowJigyoBunruiCalcKekkaInfo.TekiyoMinashiShiireRate = "5"
        Case Else
          ' Null marks that no single category reaches 75%.
          addRowJigyoBunruiCalcKekkaInfo.SetTekiyoMinashiShiireRateNull()
      End Select

      ' 1種類の事業で75％以上を占める場合の控除対象仕入税額
      If 1 < cKeisan Then
        ' The single-category credit is offered only when more than one category has sales. With
        ' one category the general credit already uses that category's rate.
        Select Case True
          Case 75 <= cZaiJigyoBunruiCalcKekkaInfoDataTotal.UriageRate1
            ' Example: base 10,000 with category 1 at 80% gives 9,000. The 75% test uses
            ' cross-rate shares, and the base comes from this rate row.
            addRowJigyoBunruiCalcKekkaInfo.Sanshutsu19 = RoundDown(addRowJigyoBunruiCalcKekkaInfo.KojoTaishouShiireZeigakuShohizei * 0.9D, 0)
          Case 75 <= cZaiJigyoBunruiCalcKekkaInfoDataTotal.UriageRate2
            addRowJigyoBunruiCalcKekkaInfo.Sanshutsu19 = RoundDown(addRowJigyoBunruiCalcKekkaInfo.KojoTaishouShiireZeigakuShohizei * 0.8D, 0)
          Case 75 <= cZaiJigyoBunruiCalcKekkaInfoDataTotal.UriageRate3
            addRowJigyoBunruiCalcKekkaInfo.Sanshutsu19 = RoundDown(addRowJigyoBunruiCalcKekkaInfo.KojoTaishouShiireZeigakuShohizei * 0.7D, 0)
          Case 75 <= cZaiJigyoBunruiCalcKekkaInfoDataTotal.UriageRate4
            addRowJigyoBunruiCalcKekkaInfo.Sanshutsu19 = RoundDown(addRowJigyoBunruiCalcKekkaInfo.KojoTaishouShiireZeigakuShohizei * 0.6D, 0)
          Case 75 <= cZaiJigyoBunruiCalcKekkaInfoDataTotal.UriageRate5
            addRowJigyoBunruiCalcKekkaInfo.Sanshutsu19 = RoundDown(addRowJigyoBunruiCalcKekkaInfo.KojoTaishouShiireZeigakuShohizei * 0.5D, 0)
          Case Else
            ' Null here is summed into the accumulator's Sanshutsu19 in the block below.
            addRowJigyoBunruiCalcKekkaInfo.SetSanshutsu19Null()
        End Select
      Else
        ' Null when only one category, or none, has sales.
        addRowJigyoBunruiCalcKekkaInfo.SetSanshutsu19Null()
      End If

      ' 2種類の事業で75％以上を占める場合の控除対象仕入税額
      If 2 < cKeisan Then
        ' The 75% test uses sales summed over all rates, while the credit uses this rate row's
        ' own tax figures. A pair counts only when both of its categories have nonzero total
        ' sales.
        If 0 <> cZaiJigyoBunruiCalcKekkaInfoDataTotal.GokeiKazeiUriage Then
          ' 第１種事業と第２種事業
          If 0 <> cZaiJigyoBunruiCalcKekkaInfoDataTotal.KazeiUriage1 _
          AndAlso 0 <> cZaiJigyoBunruiCalcKekkaInfoDataTotal.KazeiUriage2 _
          AndAlso 0.75D <= (cZaiJigyoBunruiCalcKekkaInfoDataTotal.KazeiUriage1 + cZaiJigyoBunruiCalcKekkaInfoDataTotal.KazeiUriage2) / cZaiJigyoBunruiCalcKekkaInfoDataTotal.GokeiKazeiUriage Then
            ' 消費税額がゼロ以外の時
            If 0 <> addRowJigyoBunruiCalcKekkaInfo.GokeiShouhizei Then
              ' The pair's higher-rate category keeps its own rate, and all remaining tax is
              ' credited at the other category's rate. Example for 1 and 2: base 100,000,
              ' Shohizei1 60,000, GokeiShouhizei 100,000 gives 54,000 + 32,000 = 86,000, so the
              ' credit is 100,000 × 86,000 / 100,000 = 86,000.
              addRowJigyoBunruiCalcKekkaInfo.Sanshutsu20 _
              = RoundDown( _
                  addRowJigyoBunruiCalcKekkaInfo.KojoTaishouShiireZeigakuShohizei * ( _
                    RoundDown(addRowJigyoBunruiCalcKekkaInfo.Shohizei1 * 0.9D, 0) _
                    + RoundDown((addRowJigyoBunruiCalcKekkaInfo.GokeiShouhizei - addRowJigyoBunruiCalcKekkaInfo.Shohizei1) * 0.8D, 0) _
                  ) _
                  / addRowJigyoBunruiCalcKekkaInfo.GokeiShouhizei _
                , 0)
            End If
          Else
            ' Zero, rather than null, marks that the pair failed the nonzero or 75% test, so the
            ' maximum search in the third pass skips it.
            addRowJigyoBunruiCalcKekkaInfo.Sanshutsu20 = 0
          End If
          ' 第１種事業と第３種事業
          If 0 <> cZaiJigyoBunruiCalcKekkaInfoDataTotal.KazeiUriage1 _
          AndAlso 0 <> cZaiJigyoBunruiCalcKekkaInfoDataTotal.KazeiUriage3 _
          AndAlso 0.75D <= (cZaiJigyoBunruiCalcKekkaInfoDataTotal.KazeiUriage1 + cZaiJigyoBunruiCalcKekkaInfoDataTotal.KazeiUriage3) / cZaiJigyoBunruiCalcKekkaInfoDataTotal.GokeiKazeiUriage Then
            ' 消費税額がゼロ以外の時
            If 0 <> addRowJigyoBunruiCalcKekkaInfo.GokeiShouhizei Then
              ' Same pattern with category 3's rate for the rest. Example: base 100,000, Shohizei1
              ' 60,000, GokeiShouhizei 100,000 gives 54,000 + 28,000 = 82,000, so the credit is
              ' 82,000.
              addRowJigyoBunruiCalcKekkaInfo.Sanshutsu21 _
              = RoundDown( _
                  addRowJigyoBunruiCalcKekkaInfo.KojoTaishouShiireZeigakuShohizei * ( _
                    RoundDown(addRowJigyoBunruiCalcKekkaInfo.Shohizei1 * 0.9D, 0) _
                    + RoundDown((addRowJigyoBunruiCalcKekkaInfo.GokeiShouhizei - addRowJigyoBunruiCalcKekkaInfo.Shohizei1) * 0.7D, 0) _
                  ) _
                  / addRowJigyoBunruiCalcKekkaInfo.GokeiShouhizei _
                , 0)
            End If
          Else
            addRowJigyoBunruiCalcKekkaInfo.Sanshutsu21 = 0
          End If
          ' 第１種事業と第４種事業
          If 0 <> cZaiJigyoBunruiCalcKekkaInfoDataTotal.KazeiUriage1 _
          AndAlso 0 <> cZaiJigyoBunruiCalcKekkaInfoDataTotal.KazeiUriage4 _
          AndAlso 0.75D <= (cZaiJigyoBunruiCalcKekkaInfoDataTotal.KazeiUriage1 + cZaiJigyoBunruiCalcKekkaInfoDataTotal.KazeiUriage4) / cZaiJigyoBunruiCalcKekkaInfoDataTotal.GokeiKazeiUriage Then
            ' 消費税額がゼロ以外の時
            If 0 <> addRowJigyoBunruiCalcKekkaInfo.GokeiShouhizei Then
              ' Category 1 stays at 90% and the rest is credited at 60%; the remainder includes
              ' the tax of every other category, not only category 4.
              addRowJigyoBunruiCalcKekkaInfo.Sanshutsu22 _
              = RoundDown( _
                  addRowJigyoBunruiCalcKekkaInfo.KojoTaishouShiireZeigakuShohizei * ( _
                    RoundDown(addRowJigyoBunruiCalcKekkaInfo.Shohizei1 * 0.9D, 0) _
                    + RoundDown((addRowJigyoBunruiCalcKekkaInfo.GokeiShouhizei - addRowJigyoBunruiCalcKekkaInfo.Shohizei1) * 0.6D, 0) _
                  ) _
                  / addRowJigyoBunruiCalcKekkaInfo.GokeiShouhizei _
                , 0)
            End If
          Else
            addRowJigyoBunruiCalcKekkaInfo.Sanshutsu22 = 0
          End If
          ' 第１種事業と第５種事業
          If 0 <> cZaiJigyoBunruiCalcKekkaInfoDataTotal.KazeiUriage1 _
          AndAlso 0 <> cZaiJigyoBunruiCalcKekkaInfoDataTotal.KazeiUriage5 _
          AndAlso 0.75D <= (cZaiJigyoBunruiCalcKekkaInfoDataTotal.KazeiUriage1 + cZaiJigyoBunruiCalcKekkaInfoDataTotal.KazeiUriage5) / cZaiJigyoBunruiCalcKekkaInfoDataTotal.GokeiKazeiUriage Then
            ' 消費税額がゼロ以外の時
            If 0 <> addRowJigyoBunruiCalcKekkaInfo.GokeiShouhizei Then
              ' Category 1 at 90% and all other tax at 50%, scaled by the share of this rate's
              ' base.
              addRowJigyoBunruiCalcKekkaInfo.Sanshutsu23 _
              = RoundDown( _
                  addRowJigyoBunruiCalcKekkaInfo.KojoTaishouShiireZeigakuShohizei * ( _
                    RoundDown(addRowJigyoBunruiCalcKekkaInfo.Shohizei1 * 0.9D, 0) _
                    + RoundDown((addRowJigyoBunruiCalcKekkaInfo.GokeiShouhizei - addRowJigyoBunruiCalcKekkaInfo.Shohizei1) * 0.5D, 0) _
                  ) _
                  / addRowJigyoBunruiCalcKekkaInfo.GokeiShouhizei _
                , 0)
            End If
          Else
            addRowJigyoBunruiCalcKekkaInfo.Sanshutsu23 = 0
          End If
          ' 第２種事業と第３種事業
          If 0 <> cZaiJigyoBunruiCalcKekkaInfoDataTotal.KazeiUriage2 _
          AndAlso 0 <> cZaiJigyoBunruiCalcKekkaInfoDataTotal.KazeiUriage3 _
          AndAlso 0.75D <= (cZaiJigyoBunruiCalcKekkaInfoDataTotal.KazeiUriage2 + cZaiJigyoBunruiCalcKekkaInfoDataTotal.KazeiUriage3) / cZaiJigyoBunruiCalcKekkaInfoDataTotal.GokeiKazeiUriage Then
            ' 消費税額がゼロ以外の時
            If 0 <> addRowJigyoBunruiCalcKekkaInfo.GokeiShouhizei Then
              ' Category 2 keeps 80%, and everything except category 2's tax is credited at 70%,
              ' including any category 1 tax.
              addRowJigyoBunruiCalcKekkaInfo.Sanshutsu24 _
              = RoundDown( _
                  addRowJigyoBunruiCalcKekkaInfo.KojoTaishouShiireZeigakuShohizei * ( _
                    RoundDown(addRowJigyoBunruiCalcKekkaInfo.Shohizei2 * 0.8D, 0) _
                    + RoundDown((addRowJigyoBunruiCalcKekkaInfo.GokeiShouhizei - addRowJigyoBunruiCalcKekkaInfo.Shohizei2) * 0.7D, 0) _
                  ) _
                  / addRowJigyoBunruiCalcKekkaInfo.GokeiShouhizei _
                , 0)
            End If
          Else
            addRowJigyoBunruiCalcKekkaInfo.Sanshutsu24 = 0
          End If
          ' 第２種事業と第４種事業
          If 0 <> cZaiJigyoBunruiCalcKekkaInfoDataTotal.KazeiUriage2 _
          AndAlso 0 <> cZaiJigyoBunruiCalcKekkaInfoDataTotal.KazeiUriage4 _
          AndAlso 0.75D <= (cZaiJigyoBunruiCalcKekkaInfoDataTotal.KazeiUriage2 + cZaiJigyoBunruiCalcKekkaInfoDataTotal.KazeiUriage4) / cZaiJigyoBunruiCalcKekkaInfoDataTotal.GokeiKazeiUriage Then
            ' 消費税額がゼロ以外の時
            If 0 <> addRowJigyoBunruiCalcKekkaInfo.GokeiShouhizei Then
              ' Category 2 at 80% and the rest at 60%, with the same pair test on cross-rate
              ' sales.
              addRowJigyoBunruiCalcKekkaInfo.Sanshutsu25 _
              = RoundDown( _
                  addRowJigyoBunruiCalcKekkaInfo.KojoTaishouShiireZeigakuShohizei * ( _
                    RoundDown(addRowJigyoBunruiCalcKekkaInfo.Shohizei2 * 0.8D, 0) _
                    + RoundDown((addRowJigyoBunruiCalcKekkaInfo.GokeiShouhizei - addRowJigyoBunruiCalcKekkaInfo.Shohizei2) * 0.6D, 0) _
                  ) _
                  / addRowJigyoBunruiCalcKekkaInfo.GokeiShouhizei _
                , 0)
            End If
          Else
            addRowJigyoBunruiCalcKekkaInfo.Sanshutsu25 = 0
          End If
          ' 第２種事業と第５種事業
          If 0 <> cZaiJigyoBunruiCalcKekkaInfoDataTotal.KazeiUriage2 _
          AndAlso 0 <> cZaiJigyoBunruiCalcKekkaInfoDataTotal.KazeiUriage5 _
          AndAlso 0.75D <= (cZaiJigyoBunruiCalcKekkaInfoDataTotal.KazeiUriage2 + cZaiJigyoBunruiCalcKekkaInfoDataTotal.KazeiUriage5) / cZaiJigyoBunruiCalcKekkaInfoDataTotal.GokeiKazeiUriage Then
            ' 消費税額がゼロ以外の時
            If 0 <> addRowJigyoBunruiCalcKekkaInfo.GokeiShouhizei Then
              ' Category 2 at 80% and the rest at 50%.
              addRowJigyoBunruiCalcKekkaInfo.Sanshutsu26 _
              = RoundDown( _
                  addRowJigyoBunruiCalcKekkaInfo.KojoTaishouShiireZeigakuShohizei * ( _
                    RoundDown(addRowJigyoBunruiCalcKekkaInfo.Shohizei2 * 0.8D, 0) _
                    + RoundDown((addRowJigyoBunruiCalcKekkaInfo.GokeiShouhizei - addRowJigyoBunruiCalcKekkaInfo.Shohizei2) * 0.5D, 0) _
                  ) _
                  / addRowJigyoBunruiCalcKekkaInfo.GokeiShouhizei _
                , 0)
            End If
          Else
            addRowJigyoBunruiCalcKekkaInfo.Sanshutsu26 = 0
          End If
          ' 第３種事業と第４種事業
          If 0 <> cZaiJigyoBunruiCalcKekkaInfoDataTotal.KazeiUriage3 _
          AndAlso 0 <> cZaiJigyoBunruiCalcKekkaInfoDataTotal.KazeiUriage4 _
          AndAlso 0.75D <= (cZaiJigyoBunruiCalcKekkaInfoDataTotal.KazeiUriage3 + cZaiJigyoBunruiCalcKekkaInfoDataTotal.KazeiUriage4) / cZaiJigyoBunruiCalcKekkaInfoDataTotal.GokeiKazeiUriage Then
            ' 消費税額がゼロ以外の時
            If 0 <> addRowJigyoBunruiCalcKekkaInfo.GokeiShouhizei Then
              ' Example: base 50,000, Shohizei3 20,000, GokeiShouhizei 40,000 gives 14,000 +
              ' 12,000 = 26,000, so the credit is 50,000 × 26,000 / 40,000 = 32,500.
              addRowJigyoBunruiCalcKekkaInfo.Sanshutsu27 _
              = RoundDown( _
                  addRowJigyoBunruiCalcKekkaInfo.KojoTaishouShiireZeigakuShohizei * ( _
                    RoundDown(addRowJigyoBunruiCalcKekkaInfo.Shohizei3 * 0.7D, 0) _
                    + RoundDown((addRowJigyoBunruiCalcKekkaInfo.GokeiShouhizei - addRowJigyoBunruiCalcKekkaInfo.Shohizei3) * 0.6D, 0) _
                  ) _
                  / addRowJigyoBunruiCalcKekkaInfo.GokeiShouhizei _
                , 0)
            End If
          Else
            addRowJigyoBunruiCalcKekkaInfo.Sanshutsu27 = 0
          End If
          ' 第３種事業と第５種事業
          If 0 <> cZaiJigyoBunruiCalcKekkaInfoDataTotal.KazeiUriage3 _
          AndAlso 0 <> cZaiJigyoBunruiCalcKekkaInfoDataTotal.KazeiUriage5 _
          AndAlso 0.75D <= (cZaiJigyoBunruiCalcKekkaInfoDataTotal.KazeiUriage3 + cZaiJigyoBunruiCalcKekkaInfoDataTotal.KazeiUriage5) / cZaiJigyoBunruiCalcKekkaInfoDataTotal.GokeiKazeiUriage Then
            ' 消費税額がゼロ以外の時
            If 0 <> addRowJigyoBunruiCalcKekkaInfo.GokeiShouhizei Then
              ' Category 3 at 70% and the rest at 50%.
              addRowJigyoBunruiCalcKekkaInfo.Sanshutsu28 _
              = RoundDown( _
                  addRowJigyoBunruiCalcKekkaInfo.KojoTaishouShiireZeigakuShohizei * ( _
                    RoundDown(addRowJigyoBunruiCalcKekkaInfo.Shohizei3 * 0.7D, 0) _
                    + RoundDown((addRowJigyoBunruiCalcKekkaInfo.GokeiShouhizei - addRowJigyoBunruiCalcKekkaInfo.Shohizei3) * 0.5D, 0) _
                  ) _
                  / addRowJigyoBunruiCalcKekkaInfo.GokeiShouhizei _
                , 0)
            End If
          Else
            addRowJigyoBunruiCalcKekkaInfo.Sanshutsu28 = 0
          End If
          ' 第４種事業と第５種事業
          If 0 <> cZaiJigyoBunruiCalcKekkaInfoDataTotal.KazeiUriage4 _
          AndAlso 0 <> cZaiJigyoBunruiCalcKekkaInfoDataTotal.KazeiUriage5 _
          AndAlso 0.75D <= (cZaiJigyoBunruiCalcKekkaInfoDataTotal.KazeiUriage4 + cZaiJigyoBunruiCalcKekkaInfoDataTotal.KazeiUriage5) / cZaiJigyoBunruiCalcKekkaInfoDataTotal.GokeiKazeiUriage Then
            ' 消費税額がゼロ以外の時
            If 0 <> addRowJigyoBunruiCalcKekkaInfo.GokeiShouhizei Then
              ' Category 4 at 60% and the rest at 50%.
              addRowJigyoBunruiCalcKekkaInfo.Sanshutsu29 _
              = RoundDown( _
                  addRowJigyoBunruiCalcKekkaInfo.KojoTaishouShiireZeigakuShohizei * ( _
                    RoundDown(addRowJigyoBunruiCalcKekkaInfo.Shohizei4 * 0.6D, 0) _
                    + RoundDown((addRowJigyoBunruiCalcKekkaInfo.GokeiShouhizei - addRowJigyoBunruiCalcKekkaInfo.Shohizei4) * 0.5D, 0) _
                  ) _
                  / addRowJigyoBunruiCalcKekkaInfo.GokeiShouhizei _
                , 0)
            End If
          Else
            addRowJigyoBunruiCalcKekkaInfo.Sanshutsu29 = 0
          End If
        End If
      Else
        ' With two or fewer categories having sales, all ten pair credits are nulled. The
        ' single-category credit then decides whenever one category reaches 75%.
        addRowJigyoBunruiCalcKekkaInfo.SetSanshutsu20Null()
        addRowJigyoBunruiCalcKekkaInfo.SetSanshutsu21Null()
        addRowJigyoBunruiCalcKekkaInfo.SetSanshutsu22Null()
        addRowJigyoBunruiCalcKekkaInfo.SetSanshutsu23Null()
        addRowJigyoBunruiCalcKekkaInfo.SetSanshutsu24Null()
        addRowJigyoBunruiCalcKekkaInfo.SetSanshutsu25Null()
        addRowJigyoBunruiCalcKekkaInfo.SetSanshutsu26Null()
        addRowJigyoBunruiCalcKekkaInfo.SetSanshutsu27Null()
        addRowJigyoBunruiCalcKekkaInfo.SetSanshutsu28Null()
        addRowJigyoBunruiCalcKekkaInfo.SetSanshutsu29Null()
      End If
      ' Per-rate credits are summed into the accumulator so the method choice is made once for
      ' the whole return.
      With cZaiJigyoBunruiCalcKekkaInfoDataTotal
        ' The accumulator sums each rate's credits, so the choice in the next pass compares
        ' whole-return amounts rather than per-rate ones.
        .GensokuKeisanZeigaku = .GensokuKeisanZeigaku + addRowJigyoBunruiCalcKekkaInfo.GensokuKeisanZeigaku
        .Sanshutsu19 = .Sanshutsu19 + addRowJigyoBunruiCalcKekkaInfo.Sanshutsu19
        .Sanshutsu20 = .Sanshutsu20 + addRowJigyoBunruiCalcKekkaInfo.Sanshutsu20
        .Sanshutsu21 = .Sanshutsu21 + addRowJigyoBunruiCalcKekkaInfo.Sanshutsu21
        .Sanshutsu22 = .Sanshutsu22 + addRowJigyoBunruiCalcKekkaInfo.Sanshutsu22
        .Sanshutsu23 = .Sanshutsu23 + addRowJigyoBunruiCalcKekkaInfo.Sanshutsu23
        .Sanshutsu24 = .Sanshutsu24 + addRowJigyoBunruiCalcKekkaInfo.Sanshutsu24
        .Sanshutsu25 = .Sanshutsu25 + addRowJigyoBunruiCalcKekkaInfo.Sanshutsu25
        .Sanshutsu26 = .Sanshutsu26 + addRowJigyoBunruiCalcKekkaInfo.Sanshutsu26
        .Sanshutsu27 = .Sanshutsu27 + addRowJigyoBunruiCalcKekkaInfo.Sanshutsu27
        .Sanshutsu28 = .Sanshutsu28 + addRowJigyoBunruiCalcKekkaInfo.Sanshutsu28
        .Sanshutsu29 = .Sanshutsu29 + addRowJigyoBunruiCalcKekkaInfo.Sanshutsu29
      End With
    Next

    ' $CUSTOM (Start Block)
    For cCalc = 0 To taishokikan.Length - 1
      ' Same index mapping as above: one row per rate, in taishokikan order.
      addRowJigyoBunruiCalcKekkaInfo = jigyoBunruiCalcKekkaInfoData.C_ZaiJigyoBunruiCalcKekkaInfo(cCalc)

      ' These are reset for each row, but they are read from the accumulator, so every row finds
      ' the same maximum and the same pair.
      dtZeikomiKingaku = Nothing
      dtZeinukiKingaku = Nothing
      targetKazeiKbn = 0

      ' 2種類の事業による計算結果の中で最も大きい金額を設定する
      For sanshutsuNo = 20 To 29
        ' Reads the cross-rate sum for pair code sanshutsuNo from the accumulator by column name.
        dtZeinukiKingaku = NDec(cZaiJigyoBunruiCalcKekkaInfoDataTotal.Item(String.Format("Sanshutsu{0}", sanshutsuNo)))

        ' Strict less-than keeps the first, lowest-numbered pair on ties. Starting from 0 means
        ' only a positive total can be chosen.
        If dtZeikomiKingaku < dtZeinukiKingaku Then
          dtZeikomiKingaku = dtZeinukiKingaku
          targetKazeiKbn = sanshutsuNo
        End If
      Next

      ' 該当なし
      If dtZeikomiKingaku = 0 Then
        ' No pair had a positive total, so no two-category credit applies.
        addRowJigyoBunruiCalcKekkaInfo.NJigyo1 = 0
        ' Zeroing the pair fields and the credit means a row with no qualifying pair shows no
        ' two-category result.
        addRowJigyoBunruiCalcKekkaInfo.NJigyo2 = 0
        addRowJigyoBunruiCalcKekkaInfo.KojoShohizei = 0
      Else
        ' Pair codes 20–29 map to category pairs in order: (1,2), (1,3), (1,4), (1,5), (2,3),
        ' (2,4), (2,5), (3,4), (3,5), (4,5).
        Select Case targetKazeiKbn
          ' The pair is chosen from cross-rate totals, but KojoShohizei takes this rate row's own
          ' Sanshutsu value, which may be null or 0 for this rate.
          Case 20
            addRowJigyoBunruiCalcKekkaInfo.NJigyo1 = 1
            addRowJigyoBunruiCalcKekkaInfo.NJigyo2 = 2
            addRowJigyoBunruiCalcKekkaInfo.KojoShohizei = addRowJigyoBunruiCalcKekkaInfo.Sanshutsu20
          Case 21
            addRowJigyoBunruiCalcKekkaInfo.NJigyo1 = 1
            addRowJigyoBunruiCalcKekkaInfo.NJigyo2 = 3
            addRowJigyoBunruiCalcKekkaInfo.KojoShohizei = addRowJigyoBunruiCalcKekkaInfo.Sanshutsu21
          Case 22
            addRowJigyoBunruiCalcKekkaInfo.NJigyo1 = 1
            addRowJigyoBunruiCalcKekkaInfo.NJigyo2 = 4
            addRowJigyoBunruiCalcKekkaInfo.KojoShohizei = addRowJigyoBunruiCalcKekkaInfo.Sanshutsu22
          Case 23
            addRowJigyoBunruiCalcKekkaInfo.NJigyo1 = 1
            addRowJigyoBunruiCalcKekkaInfo.NJigyo2 = 5
            addRowJigyoBunruiCalcKekkaInfo.KojoShohizei = addRowJigyoBunruiCalcKekkaInfo.Sanshutsu23
          Case 24
            addRowJigyoBunruiCalcKekkaInfo.NJigyo1 = 2
            addRowJigyoBunruiCalcKekkaInfo.NJigyo2 = 3
            addRowJigyoBunruiCalcKekkaInfo.KojoShohizei = addRowJigyoBunruiCalcKekkaInfo.Sanshutsu24
          Case 25
            addRowJigyoBunruiCalcKekkaInfo.NJigyo1 = 2
            addRowJigyoBunruiCalcKekkaInfo.NJigyo2 = 4
            addRowJigyoBunruiCalcKekkaInfo.KojoShohizei = addRowJigyoBunruiCalcKekkaInfo.Sanshutsu25
          Case 26
            addRowJigyoBunruiCalcKekkaInfo.NJigyo1 = 2
            addRowJigyoBunruiCalcKekkaInfo.NJigyo2 = 5
            addRowJigyoBunruiCalcKekkaInfo.KojoShohizei = addRowJigyoBunruiCalcKekkaInfo.Sanshutsu26
          Case 27
            addRowJigyoBunruiCalcKekkaInfo.NJigyo1 = 3
            addRowJigyoBunruiCalcKekkaInfo.NJigyo2 = 4
            addRowJigyoBunruiCalcKekkaInfo.KojoShohizei = addRowJigyoBunruiCalcKekkaInfo.Sanshutsu27
          Case 28
            addRowJigyoBunruiCalcKekkaInfo.NJigyo1 = 3
            addRowJigyoBunruiCalcKekkaInfo.NJigyo2 = 5
            addRowJigyoBunruiCalcKekkaInfo.KojoShohizei = addRowJigyoBunruiCalcKekkaInfo.Sanshutsu28
          Case 29
            addRowJigyoBunruiCalcKekkaInfo.NJigyo1 = 4
            addRowJigyoBunruiCalcKekkaInfo.NJigyo2 = 5
            addRowJigyoBunruiCalcKekkaInfo.KojoShohizei = addRowJigyoBunruiCalcKekkaInfo.Sanshutsu29
        End Select

      End If

      ' The method is chosen from the cross-rate totals, so all three rate rows get the same
      ' method; each row then takes its own amount. Ties favour the general calculation (1),
      ' then the single-category credit (2); the two-category credit (3) is used only when it is
      ' strictly larger than both.
      If cZaiJigyoBunruiCalcKekkaInfoDataTotal.Sanshutsu19 <= cZaiJigyoBunruiCalcKekkaInfoDataTotal.GensokuKeisanZeigaku _
      AndAlso dtZeikomiKingaku <= cZaiJigyoBunruiCalcKekkaInfoDataTotal.GensokuKeisanZeigaku _
      Then
        ' Ties go to the general calculation. Example: totals of 80,000 (general), 80,000 (single)
        ' and 70,000 (pair) give method 1.
        addRowJigyoBunruiCalcKekkaInfo.NTekiyoKojoTaishoShiireZeigakuKbn = 1
        addRowJigyoBunruiCalcKekkaInfo.TekiyoKojoTaishoShiireZeigaku = addRowJigyoBunruiCalcKekkaInfo.GensokuKeisanZeigaku
      ElseIf cZaiJigyoBunruiCalcKekkaInfoDataTotal.GensokuKeisanZeigaku < cZaiJigyoBunruiCalcKekkaInfoDataTotal.Sanshutsu19 _
      AndAlso dtZeikomiKingaku <= cZaiJigyoBunruiCalcKekkaInfoDataTotal.Sanshutsu19 _
      Then
        ' The single-category credit wins when it is strictly above the general credit and at
        ' least as large as the pair maximum.
        addRowJigyoBunruiCalcKekkaInfo.NTekiyoKojoTaishoShiireZeigakuKbn = 2
        addRowJigyoBunruiCalcKekkaInfo.TekiyoKojoTaishoShiireZeigaku = addRowJigyoBunruiCalcKekkaInfo.Sanshutsu19
      ElseIf cZaiJigyoBunruiCalcKekkaInfoDataTotal.GensokuKeisanZeigaku < dtZeikomiKingaku _
      AndAlso cZaiJigyoBunruiCalcKekkaInfoDataTotal.Sanshutsu19 < dtZeikomiKingaku _
      Then
        ' The three conditions together cover every ordering of the three totals, so one method is
        ' always assigned to each row.
        addRowJigyoBunruiCalcKekkaInfo.NTekiyoKojoTaishoShiireZeigakuKbn = 3
        ' KojoShohizei was set just above from this row's own pair value, or to 0 when no pair was
        ' found.
        addRowJigyoBunruiCalcKekkaInfo.TekiyoKojoTaishoShiireZeigaku = addRowJigyoBunruiCalcKekkaInfo.KojoShohizei
      End If

    Next
    ' $CUSTOM (End Block)

    Return jigyoBunruiCalcKekkaInfoData

  End Function

#End Region

End Class
