' Builds the consumption-tax calculation table split by business class (1 to 5) and by tax-rate
' code from totalled voucher rows, returning one result row per rate code "1", "2" and "3" plus a
' grand-total row with rate code "0". JigyoBunruiCalc1 first reads the client and basic-settings
' records. When the client is not flagged for per-class amounts, it merges the caller's sales and
' return rows into one business class, which changes the passed-in table. It then converts each
' rate's amounts into taxable sales and tax per class. The grand-total row accumulates every rate
' row and drives the class-share tests, and each row then gets deduction amounts under the
' single-ratio, 75 percent and pairwise rules. The method picks the winning amount on the total
' row and copies the same column from each rate row.
Option Strict On
Option Explicit On

Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Library.File
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Math
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports Jalnorex.Ixvorio.Framework.Common.ApplicationMetadata
Imports Jalnorex.Ixvorio.Framework.Common.ObjectMapping
Imports Jalnorex.Ixvorio.Framework.Common.CustomAttribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library.Xml
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Common2.DataAccess
Imports Common2.Data
Imports Jalnorex.Ixvorio.Zai.Sh.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sh.Data

'2018/02該当様式の改正 2018.09.13
'''<summary>
'''支出事業分類別消費税額計算表(4)を計算するロジッククラス
'''</summary>
'''<remarks></remarks>

Partial Public Class ZaiShShohizeiCalcLogic
    Inherits Jalnorex.Ixvorio.Framework.BusinessLogic.BusinessLogicBase

#Region "支出事業分類別消費税額計算表(4)計算ロジック"
    ''' <summary>
    ''' 支出事業分類別消費税額計算表(4)データを計算し、データを返す
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="totalShohizeiDenpyoKekkaInfoData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function JigyoBunruiCalc1(ByVal userContext As UserContextData, ByVal totalShohizeiDenpyoKekkaInfoData As CZaiTotalShohizeiDenpyoKekkaInfoData) _
     As CZaiJigyoBunruiCalcKekkaInfoData


        ' Receives the three rate rows during the main loop (positions 0 to 2) and the grand-total
        ' row last (position 3). The second loop and the final copy loop index
        ' C_ZaiJigyoBunruiCalcKekkaInfo by position, so they rely on this order.
        Dim result As New CZaiJigyoBunruiCalcKekkaInfoData

        ' Only the first M_CmmKomonsakiInfo row is read later. Its JigyobunruiKbn flag chooses
        ' between merging everything into one business class and keeping per-class amounts. Its
        ' JigyoKbn1 to JigyoKbn5 flags choose the class that receives the merge.
        Dim sKomonsakiInfoDac As New Zai.Fw.DataAccess.CmmKomonsakiInfoDac
        ' SelectInfo gets the office and internal ID from userContext, and DirectCast raises
        ' InvalidCastException if the returned object is of another type.
        Dim sKomomsakiInfoData As Zai.Fw.Data.CmmKomonsakiInfoData = DirectCast(sKomonsakiInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), Zai.Fw.Data.CmmKomonsakiInfoData)
        sKomonsakiInfoDac = Nothing

        ' The first M_ZaiBasicInfo row supplies ShohizeiCalcMethodKbn, which selects the
        ' conversion formulas in both branches of the main loop. A value outside "0" to "3"
        ' matches neither branch, so the per-class conversion and the standard-amount tax are
        ' skipped for every rate.
        Dim sZaiBasicInfoDac As Zai.Fw.DataAccess.ZaiBasicInfoDac = New Zai.Fw.DataAccess.ZaiBasicInfoDac()
        Dim sZaiBasicInfoData As Zai.Fw.Data.ZaiBasicInfoData =
            DirectCast(sZaiBasicInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), Zai.Fw.Data.ZaiBasicInfoData)
        sZaiBasicInfoDac = Nothing

        Dim jigyobunruiKbn As Integer


        '============================================================
        '2017/08/29
        '軽減税率対応 Start
        '============================================================

        '事業分類別消費税額計算表用 変数
        Dim drJigyouBunrui As CZaiJigyoBunruiCalcKekkaInfoData.C_ZaiJigyoBunruiCalcKekkaInfoRow      '結果テーブル用データロー
        ' Reused for every DataTable.Select result in this method; each new Select replaces the
        ' array, so nothing relies on an earlier query's rows after the next one runs.
        Dim rowsTotalShohizeiDenpyoKekka() As CZaiTotalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfoRow
        Dim drTotalShouhizei As CZaiTotalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfoRow
        ' strFilter selects the current rate's sales rows (KazeiKbn in KazeiUriageKazeiKbn) and
        ' strFilter2 its return rows (KazeiKbn in TaikaHenkanKazeiKbn). Both are rebuilt for every
        ' rate code and feed several Compute sums below.
        Dim strFilter As String
        Dim strFilter2 As String
        Dim strKazeiKbnFilter2 As String
        Dim zeiritsuKbnKey As String

        '消費税計算方式区分
        '0は原則法・一般、1は原則法・簡易、2は合計法・一般、3は合計法・簡易
        Dim shouhizeiKeisanHouhou As String = sZaiBasicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn

        '集計処理用変数
        Dim declZeikomi As Decimal
        Dim declZeinuki As Decimal
        Dim declZeigaku As Decimal
        Dim declFurikaegozeinuki As Decimal
        Dim declFurikaeshohizei As Decimal
        Dim declSonota As Decimal
        Dim declHenkanZeikomi As Decimal
        Dim declHenkanZeinuki As Decimal
        Dim declHenkanZeigaku As Decimal
        Dim declHenkanFurikaegozeinuki As Decimal
        Dim declHenkanFurikaeshohizei As Decimal
        Dim declHenkanSonota As Decimal
        Dim declGokeiKazeiUriage As Decimal
        Dim declZeiritsu As Decimal
        Dim declKeigenZeiritsu As Decimal
        Dim declZeikomiRitsu As Decimal
        ' intKazeiKbnUriage and intKazeiKbnHenkan hold the sales and return KazeiKbn of the class
        ' that receives the merged amounts when the client is not flagged for per-class amounts.
        Dim intKazeiKbnUriage As Integer
        Dim intKazeiKbnHenkan As Integer
        ' Holds the last digit of the current row's KazeiKbn and is used to build column names
        ' such as KazeiUriage3 or Shohizei3; for example, KazeiKbn 23 gives "3".
        Dim strNDec As String
        ' Ends up holding the largest positive value among the total row's Sanshutsu20 to
        ' Sanshutsu29, while intMinGyouNo holds the number of the column it came from (20 to 29),
        ' or 0 when none is positive.
        Dim declMinKojoShouhizeigaku As Decimal
        Dim declSanshutsu As Decimal
        Dim intMinGyouNo As Integer

        Dim arrKazeiKbn() As String
        ' Sales and return KazeiKbn pairs per business class, ordered from class 5 down to class
        ' 1, so that the first pair with any row decides intJigyoPatternNo.
        arrKazeiKbn = {"15, 25", "14, 24", "13, 23", "12, 22", "11, 21"}
        Dim strTmp As String
        Dim intJigyoPatternNo As Integer = 0
        ' Example: rows exist with KazeiKbn 12 and 14 but none with 15 or 25. Then i = 0 finds
        ' nothing, i = 1 matches "14, 24", and intJigyoPatternNo = 5 - 1 = 4. The rows found here
        ' are not used further; only the class number is kept.
        For i As Integer = 0 To arrKazeiKbn.Length - 1
            strTmp = String.Format("KazeiKbn IN ({0})", arrKazeiKbn(i))
            rowsTotalShohizeiDenpyoKekka = CType(totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Select(strTmp), CZaiTotalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfoRow())
            If rowsTotalShohizeiDenpyoKekka.Length > 0 Then
                intJigyoPatternNo = 5 - i
                Exit For
            End If
        Next
        ' With no class rows at all, the "other" amounts (KazeiKbn 10 and 20) are later folded
        ' into class 4.
        If intJigyoPatternNo = 0 Then intJigyoPatternNo = 4

        '消費税率3%、5%、8%用に配列を取得
        Dim arrZeiritsuKbn() As String = {"1", "2", "3"}
        ' Adds "0" as a fourth key so that the second loop also visits the grand-total row at
        ' result position 3. The first three keys line up by index with arrZeiritsu,
        ' arrKeigenZeiritsu and arrZeikomiRitsu.
        Dim arrKeigenZeiritsuKbn() As String = {"1", "2", "3", "0"}

        '2016/2/17
        '消費税率10%以下用に変更
        Dim arrZeiritsu() As Decimal = {3D, 4D, 6.3D}
        ' Index i of arrZeiritsu, arrKeigenZeiritsu and arrZeikomiRitsu belongs to rate code
        ' arrZeiritsuKbn(i); for example, code "3" uses 6.3, 0.7875 and 108. A tax-included amount
        ' becomes net sales as amount * 100 / ZeikomiRitsu and tax as amount * Zeiritsu /
        ' ZeikomiRitsu.
        Dim arrKeigenZeiritsu() As Decimal = {1D, 0.8D, 0.7875D}

        Dim arrZeikomiRitsu() As Decimal = {103D, 105D, 108D}

        ' The grand-total row is built up across all rate codes. It is created here but added to
        ' result only after the main loop, which places it after the three rate rows.
        Dim drGT As CZaiJigyoBunruiCalcKekkaInfoData.C_ZaiJigyoBunruiCalcKekkaInfoRow = result.C_ZaiJigyoBunruiCalcKekkaInfo.NewC_ZaiJigyoBunruiCalcKekkaInfoRow
        ' intFutaiTaishouCnt counts the business classes that have non-zero taxable sales in any
        ' rate row, and blnFlgFutaiTaishou records this per class (keys 1 to 5). Both gate the 75
        ' percent and the pairwise calculations in the second loop.
        Dim intFutaiTaishouCnt As Integer = 0
        Dim blnFlgFutaiTaishou As Dictionary(Of Integer, Boolean) = New Dictionary(Of Integer, Boolean)
        ' Becomes True once any rate row fails the sign checks near the end of the second loop. It
        ' is never reset, and while True it blocks the N-prefixed summary columns on the total
        ' row.
        Dim blnFuka As Boolean = False
        ' Hold the names of the columns finally chosen on the total row, and the closing loop
        ' reads the same columns from each rate row. strKojoSanshutsu stays empty when no pairwise
        ' amount is positive.
        Dim strKojoSanshutsu As String = String.Empty
        Dim strTekiyoKojo As String = String.Empty

        '各事業分類の仮受消費額を集計
        For intZeiritsuIdx As Integer = 0 To arrZeiritsuKbn.Length - 1

            ' Loads the rate-specific constants for this pass; the rest of the loop body works
            ' only on rows of this ZeiritsuKbn.
            zeiritsuKbnKey = arrZeiritsuKbn(intZeiritsuIdx)
            declZeiritsu = arrZeiritsu(intZeiritsuIdx)
            declKeigenZeiritsu = arrKeigenZeiritsu(intZeiritsuIdx)
            declZeikomiRitsu = arrZeikomiRitsu(intZeiritsuIdx)
            ' The rate code is quoted in the filter because ZeiritsuKbn is a string column in the
            ' DataTable expression.
            strFilter = String.Format("KazeiKbn IN ({0}) AND ZeiritsuKbn = '{1}'", KazeiUriageKazeiKbn, zeiritsuKbnKey)

            '仮払対象
            strFilter2 = String.Format("KazeiKbn IN ({0}) AND ZeiritsuKbn = '{1}'", TaikaHenkanKazeiKbn, zeiritsuKbnKey)


            ' When the client is not flagged for per-class amounts, every sales row and return row
            ' of this rate is gathered into one target row per kind before any calculation, and
            ' the source rows are zeroed. The target class is the first JigyoKbn flag that is
            ' True, checked from 1 to 5. This step writes into the caller's
            ' totalShohizeiDenpyoKekkaInfoData.
            If sKomomsakiInfoData.M_CmmKomonsakiInfo(0).JigyobunruiKbn = False Then

                '課税売上がある事業分類を探す
                If sKomomsakiInfoData.M_CmmKomonsakiInfo(0).JigyoKbn1 = True Then
                    '事業区分が「第一種事業」の時
                    jigyobunruiKbn = 1
                    intKazeiKbnUriage = 11
                    intKazeiKbnHenkan = 21
                ElseIf sKomomsakiInfoData.M_CmmKomonsakiInfo(0).JigyoKbn2 = True Then
                    '事業区分が「第二種事業」の時
                    jigyobunruiKbn = 2
                    intKazeiKbnUriage = 12
                    intKazeiKbnHenkan = 22
                ElseIf sKomomsakiInfoData.M_CmmKomonsakiInfo(0).JigyoKbn3 = True Then
                    '事業区分が「第三種事業」の時
                    jigyobunruiKbn = 3
                    intKazeiKbnUriage = KessanTsuki
                    intKazeiKbnHenkan = 23
                ElseIf sKomomsakiInfoData.M_CmmKomonsakiInfo(0).JigyoKbn4 = True Then
                    '事業区分が「第四種事業」の時
                    jigyobunruiKbn = 4
                    intKazeiKbnUriage = 14
                    intKazeiKbnHenkan = 24
                ElseIf sKomomsakiInfoData.M_CmmKomonsakiInfo(0).JigyoKbn5 = True Then
                    '事業区分が「第五種事業」の時
                    jigyobunruiKbn = 5
                    intKazeiKbnUriage = 15
                    intKazeiKbnHenkan = 25
                Else
                    ' No JigyoKbn flag is set, so class 2 (KazeiKbn 12 for sales, 22 for returns)
                    ' receives the merged amounts.
                    jigyobunruiKbn = 2
                    intKazeiKbnUriage = 12
                    intKazeiKbnHenkan = 22
                End If

                ' Each matching sales row is added to the running sums and then zeroed. Later
                ' Compute sums over strFilter still match these rows, so clearing the sources
                ' ensures those sums see the amounts only once, on the target row.
                rowsTotalShohizeiDenpyoKekka = CType(totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Select(strFilter), CZaiTotalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfoRow())

                '初期化
                declZeikomi = 0
                declZeinuki = 0
                declZeigaku = 0
                declFurikaegozeinuki = 0
                declFurikaeshohizei = 0
                declSonota = 0

                For j As Integer = 0 To rowsTotalShohizeiDenpyoKekka.Length - 1
                    drTotalShouhizei = rowsTotalShohizeiDenpyoKekka(j)
                    declZeikomi += drTotalShouhizei.ZeikomiKingaku
                    declZeinuki += drTotalShouhizei.ZeinukiKingaku
                    declZeigaku += drTotalShouhizei.ZeigakuKingaku
                    declFurikaegozeinuki += drTotalShouhizei.FurikaegozeinukiKingaku
                    declFurikaeshohizei += drTotalShouhizei.FurikaeshohizeiKingaku
                    declSonota += drTotalShouhizei.SonotaKingakku

                    drTotalShouhizei.ZeikomiKingaku = 0
                    drTotalShouhizei.ZeinukiKingaku = 0
                    drTotalShouhizei.ZeigakuKingaku = 0
                    drTotalShouhizei.FurikaegozeinukiKingaku = 0
                    drTotalShouhizei.FurikaeshohizeiKingaku = 0
                    drTotalShouhizei.SonotaKingakku = 0
                Next

                'データを取得できない場合の処理
                rowsTotalShohizeiDenpyoKekka = CType(totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Select(String.Format("KazeiKbn = {0} AND ZeiritsuKbn = '{1}'", intKazeiKbnUriage, zeiritsuKbnKey)), CZaiTotalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfoRow())
                ' The target row (KazeiKbn intKazeiKbnUriage for this rate) is reused when
                ' present. Otherwise a new row is added with only KazeiKbn and ZeiritsuKbn set,
                ' and the lines below fill its amounts.
                If rowsTotalShohizeiDenpyoKekka.Length = 0 Then

                    drTotalShouhizei = totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.NewC_ZaiTotalShohizeiDenpyoKekkaInfoRow
                    drTotalShouhizei.KazeiKbn = intKazeiKbnUriage
                    drTotalShouhizei.ZeiritsuKbn = zeiritsuKbnKey
                    totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.AddC_ZaiTotalShohizeiDenpyoKekkaInfoRow(drTotalShouhizei)
                Else

                    drTotalShouhizei = rowsTotalShohizeiDenpyoKekka(0)

                End If
                ' Example: two matching sales rows holding 50000 and 58000 in ZeikomiKingaku are
                ' zeroed, and the target row ends with ZeikomiKingaku 108000. The other five
                ' amount columns are moved the same way.
                drTotalShouhizei.ZeikomiKingaku = declZeikomi
                drTotalShouhizei.ZeinukiKingaku = declZeinuki
                drTotalShouhizei.ZeigakuKingaku = declZeigaku

                drTotalShouhizei.FurikaegozeinukiKingaku = declFurikaegozeinuki
                drTotalShouhizei.FurikaeshohizeiKingaku = declFurikaeshohizei
                drTotalShouhizei.SonotaKingakku = declSonota


                '返還対象金額
                rowsTotalShohizeiDenpyoKekka = CType(totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Select(strFilter2), CZaiTotalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfoRow())

                '初期化
                declHenkanZeikomi = 0
                declHenkanZeinuki = 0
                declHenkanZeigaku = 0
                declHenkanFurikaegozeinuki = 0
                declHenkanFurikaeshohizei = 0
                declHenkanSonota = 0

                ' This is the same gather-and-zero step as for sales, applied to the return rows
                ' matched by strFilter2.
                For k As Integer = 0 To rowsTotalShohizeiDenpyoKekka.Length - 1

                    drTotalShouhizei = rowsTotalShohizeiDenpyoKekka(k)

                    declHenkanZeikomi = declHenkanZeikomi + drTotalShouhizei.ZeikomiKingaku   '合計【税込金額】
                    declHenkanZeinuki = declHenkanZeinuki + drTotalShouhizei.ZeinukiKingaku   '合計【税抜金額】
                    declHenkanZeigaku = declHenkanZeigaku + drTotalShouhizei.ZeigakuKingaku   '合計【消費税額】
                    declHenkanFurikaegozeinuki = declHenkanFurikaegozeinuki + drTotalShouhizei.FurikaegozeinukiKingaku
                    declHenkanFurikaeshohizei = declHenkanFurikaeshohizei + drTotalShouhizei.FurikaeshohizeiKingaku
                    declHenkanSonota = declHenkanSonota + drTotalShouhizei.SonotaKingakku

                    drTotalShouhizei.ZeikomiKingaku = 0
                    drTotalShouhizei.ZeinukiKingaku = 0
                    drTotalShouhizei.ZeigakuKingaku = 0
                    drTotalShouhizei.FurikaegozeinukiKingaku = 0
                    drTotalShouhizei.FurikaeshohizeiKingaku = 0
                    drTotalShouhizei.SonotaKingakku = 0
                Next

                'データを取得できない場合の処理
                rowsTotalShohizeiDenpyoKekka = CType(totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Select(String.Format("KazeiKbn = {0} AND ZeiritsuKbn = '{1}'", intKazeiKbnHenkan, zeiritsuKbnKey)), CZaiTotalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfoRow())
                ' As for sales, the existing return target row is reused, or a new one with
                ' KazeiKbn intKazeiKbnHenkan is added before its amounts are written.
                If rowsTotalShohizeiDenpyoKekka.Length = 0 Then

                    drTotalShouhizei = totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.NewC_ZaiTotalShohizeiDenpyoKekkaInfoRow
                    drTotalShouhizei.KazeiKbn = intKazeiKbnHenkan
                    drTotalShouhizei.ZeiritsuKbn = zeiritsuKbnKey
                    totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.AddC_ZaiTotalShohizeiDenpyoKekkaInfoRow(drTotalShouhizei)
                Else

                    drTotalShouhizei = rowsTotalShohizeiDenpyoKekka(0)

                End If
                drTotalShouhizei.ZeikomiKingaku = declHenkanZeikomi
                drTotalShouhizei.ZeinukiKingaku = declHenkanZeinuki
                drTotalShouhizei.ZeigakuKingaku = declHenkanZeigaku
                drTotalShouhizei.FurikaegozeinukiKingaku = declHenkanFurikaegozeinuki
                drTotalShouhizei.FurikaeshohizeiKingaku = declHenkanFurikaeshohizei
                drTotalShouhizei.SonotaKingakku = declHenkanSonota

            End If '不課税ここまで

            ' One result row is created per rate code. Its class columns are filled from the
            ' sorted rows below, and it is added to result at the end of this pass.
            drJigyouBunrui = result.C_ZaiJigyoBunruiCalcKekkaInfo.NewC_ZaiJigyoBunruiCalcKekkaInfoRow

            strKazeiKbnFilter2 = String.Format("KazeiKbn IN ({0}, {1}) AND ZeiritsuKbn = '{2}'", KazeiUriageKazeiKbn, TaikaHenkanKazeiKbn, zeiritsuKbnKey)
            ' Sorting by KazeiKbn processes codes 10 to 15 before 20 to 25. The order matters:
            ' case 11-15 assigns KazeiUriageN and ShohizeiN outright, while case 21-25 subtracts
            ' from the current value, so a return row handled first would be overwritten by the
            ' sales row for the same class.
            rowsTotalShohizeiDenpyoKekka = CType(totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Select(strKazeiKbnFilter2, "KazeiKbn"), CZaiTotalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfoRow())

            drJigyouBunrui.JimushoID = userContext.JimushoID   '事務所ID
            drJigyouBunrui.NaibuID = userContext.Komonsaki.NaibuID   '内部ID
            drJigyouBunrui.ZeiritsuKbn = zeiritsuKbnKey

            ' For codes "0" and "1", tax-included amounts are converted to net, tax-excluded
            ' amounts count as net unchanged, and separately entered tax is scaled by
            ' declKeigenZeiritsu. Example for rate "3": ZeikomiKingaku 108000 gives sales 108000 *
            ' 100 / 108 = 100000 and tax 108000 * 6.3 / 108 = 6300.
            If (shouhizeiKeisanHouhou.Equals("0") OrElse shouhizeiKeisanHouhou.Equals("1")) Then

                '原則のデータ整形
                For e As Integer = 0 To rowsTotalShohizeiDenpyoKekka.Length - 1
                    drTotalShouhizei = rowsTotalShohizeiDenpyoKekka(e)

                    '課税売上税額
                    '消費税の税率
                    If (11 <= drTotalShouhizei.KazeiKbn AndAlso drTotalShouhizei.KazeiKbn <= 15) OrElse (21 <= drTotalShouhizei.KazeiKbn) Then
                        ' This applies only to class codes 11-15 and 21 and above. For codes 10
                        ' and 20, strNDec keeps its previous value, which those cases do not read.
                        strNDec = Right(NullReplace.NStr(drTotalShouhizei.KazeiKbn), 1)
                    End If

                    Select Case drTotalShouhizei.KazeiKbn

                        ' Code 10 amounts have no class of their own; they gather in the Sonota
                        ' columns with +=, so their position in the sorted order does not matter.
                        Case 10 'その他

                            '課税売上額
                            '「税込金額」を課税標準額にする場合
                            drJigyouBunrui.SonotaKazeiUriage += RoundDown(drTotalShouhizei.ZeikomiKingaku * 100 / declZeikomiRitsu, 0) + drTotalShouhizei.ZeinukiKingaku

                            '消費税額
                            drJigyouBunrui.SonotaShohizei += RoundDown(drTotalShouhizei.ZeikomiKingaku * declZeiritsu / declZeikomiRitsu, 0) _
                                                                    + RoundDown(drTotalShouhizei.ZeigakuKingaku * declKeigenZeiritsu, 0)

                        Case 11, 12, 13, 14, 15

                            ' This assigns the class column from this row's amounts. The matching
                            ' return row (21-25) is subtracted afterwards, because the sort puts
                            ' it later.
                            drJigyouBunrui(String.Format("KazeiUriage{0}", strNDec)) = RoundDown(drTotalShouhizei.ZeikomiKingaku * 100 / declZeikomiRitsu, 0) + drTotalShouhizei.ZeinukiKingaku
                            drJigyouBunrui(String.Format("Shohizei{0}", strNDec)) = RoundDown(drTotalShouhizei.ZeikomiKingaku * declZeiritsu / declZeikomiRitsu, 0) _
                                                                   + RoundDown(drTotalShouhizei.ZeigakuKingaku * declKeigenZeiritsu, 0)

                        ' For returns with code 20, all three amounts are treated as tax-included
                        ' and subtracted from the "other" sales and tax.
                        Case 20

                            '課税売上額
                            drJigyouBunrui.SonotaKazeiUriage -= RoundDown((drTotalShouhizei.ZeikomiKingaku + drTotalShouhizei.ZeinukiKingaku + drTotalShouhizei.ZeigakuKingaku) * 100 / declZeikomiRitsu, 0)

                            '消費税額
                            drJigyouBunrui.SonotaShohizei -= RoundDown((drTotalShouhizei.ZeikomiKingaku + drTotalShouhizei.ZeinukiKingaku + drTotalShouhizei.ZeigakuKingaku) * declZeiritsu / declZeikomiRitsu, 0)

                        Case 21, 22, 23, 24, 25

                            ' This subtracts from the class column already set by the sales row.
                            ' The read goes through NullReplace.NDec because no sales row may have
                            ' set the column for this class.
                            drJigyouBunrui(String.Format("KazeiUriage{0}", strNDec)) = NullReplace.NDec(drJigyouBunrui(String.Format("KazeiUriage{0}", strNDec))) - RoundDown((drTotalShouhizei.ZeikomiKingaku + drTotalShouhizei.ZeinukiKingaku + drTotalShouhizei.ZeigakuKingaku) * 100 / declZeikomiRitsu, 0)
                            drJigyouBunrui(String.Format("Shohizei{0}", strNDec)) = NullReplace.NDec(drJigyouBunrui(String.Format("Shohizei{0}", strNDec))) - RoundDown((drTotalShouhizei.ZeikomiKingaku + drTotalShouhizei.ZeinukiKingaku + drTotalShouhizei.ZeigakuKingaku) * declZeiritsu / declZeikomiRitsu, 0)


                        Case Else

                    End Select

                Next
                ' Tax on the standard amount for this rate. The summed tax-included sales are
                ' converted to net, rounded down at -3 digits, and then multiplied by declZeiritsu
                ' percent; separately entered tax is added after scaling by declKeigenZeiritsu.
                ' Example for rate "3": Sum(ZeikomiKingaku) 108000 with no ZeigakuKingaku gives
                ' 100000, then 100000 * 6.3 * 0.01 = 6300.
                drJigyouBunrui.KazeiHyojunShohizei = RoundDown(RoundDown(NullReplace.NDec(totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Compute("Sum(ZeikomiKingaku)", strFilter)) * 100 / declZeikomiRitsu, -3) * declZeiritsu * 0.01D, 0) _
                                                              + RoundDown(NullReplace.NDec(totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Compute("Sum(ZeigakuKingaku)", strFilter)) * declKeigenZeiritsu, 0)
                '合計の税額を再計算
                drGT.KazeiHyojunShohizei = drGT.KazeiHyojunShohizei + drJigyouBunrui.KazeiHyojunShohizei
            ElseIf (shouhizeiKeisanHouhou.Equals("2") OrElse shouhizeiKeisanHouhou.Equals("3")) Then

                '税法のデータ整形
                For e As Integer = 0 To rowsTotalShohizeiDenpyoKekka.Length - 1
                    ' For codes "2" and "3", the three amount columns are added together, and the
                    ' whole sum is treated as tax-included for both sales and returns.
                    drTotalShouhizei = rowsTotalShohizeiDenpyoKekka(e)

                    '課税売上税額
                    '消費税の税率
                    If (11 <= drTotalShouhizei.KazeiKbn AndAlso drTotalShouhizei.KazeiKbn <= 15) OrElse (21 <= drTotalShouhizei.KazeiKbn) Then
                        strNDec = Right(NullReplace.NStr(drTotalShouhizei.KazeiKbn), 1)
                    End If

                    Select Case rowsTotalShohizeiDenpyoKekka(e).KazeiKbn

                        Case 10 'その他

                            '課税売上額
                            drJigyouBunrui.SonotaKazeiUriage += RoundDown((drTotalShouhizei.ZeikomiKingaku + drTotalShouhizei.ZeinukiKingaku + drTotalShouhizei.ZeigakuKingaku) * 100 / declZeikomiRitsu, 0)

                            '消費税額
                            drJigyouBunrui.SonotaShohizei += RoundDown((drTotalShouhizei.ZeikomiKingaku + drTotalShouhizei.ZeinukiKingaku + drTotalShouhizei.ZeigakuKingaku) * declZeiritsu / declZeikomiRitsu, 0)

                        Case 11, 12, 13, 14, 15

                            ' Example for rate "2": ZeikomiKingaku 100000, ZeinukiKingaku 5000 and
                            ' ZeigakuKingaku 0 give sales 105000 * 100 / 105 = 100000 and tax
                            ' 105000 * 4 / 105 = 4000.
                            drJigyouBunrui(String.Format("KazeiUriage{0}", strNDec)) = RoundDown((drTotalShouhizei.ZeikomiKingaku + drTotalShouhizei.ZeinukiKingaku + drTotalShouhizei.ZeigakuKingaku) * 100 / declZeikomiRitsu, 0)
                            drJigyouBunrui(String.Format("Shohizei{0}", strNDec)) = RoundDown((drTotalShouhizei.ZeikomiKingaku + drTotalShouhizei.ZeinukiKingaku + drTotalShouhizei.ZeigakuKingaku) * declZeiritsu / declZeikomiRitsu, 0)

                        Case 20

                            drJigyouBunrui.SonotaKazeiUriage -= RoundDown((drTotalShouhizei.ZeikomiKingaku + drTotalShouhizei.ZeinukiKingaku + drTotalShouhizei.ZeigakuKingaku) * 100 / declZeikomiRitsu, 0)
                            drJigyouBunrui.SonotaShohizei -= RoundDown((drTotalShouhizei.ZeikomiKingaku + drTotalShouhizei.ZeinukiKingaku + drTotalShouhizei.ZeigakuKingaku) * declZeiritsu / declZeikomiRitsu, 0)

                        Case 21, 22, 23, 24, 25

                            drJigyouBunrui(String.Format("KazeiUriage{0}", strNDec)) = NullReplace.NDec(drJigyouBunrui(String.Format("KazeiUriage{0}", strNDec))) - RoundDown((drTotalShouhizei.ZeikomiKingaku + drTotalShouhizei.ZeinukiKingaku + drTotalShouhizei.ZeigakuKingaku) * 100 / declZeikomiRitsu, 0)
                            drJigyouBunrui(String.Format("Shohizei{0}", strNDec)) = NullReplace.NDec(drJigyouBunrui(String.Format("Shohizei{0}", strNDec))) - RoundDown((drTotalShouhizei.ZeikomiKingaku + drTotalShouhizei.ZeinukiKingaku + drTotalShouhizei.ZeigakuKingaku) * declZeiritsu / declZeikomiRitsu, 0)

                        Case Else
                    End Select
                Next

                ' This is the same standard-amount tax as in the first branch, but it starts from
                ' the sum of all three columns treated as tax-included, with no separate scaling
                ' of ZeigakuKingaku.
                drJigyouBunrui.KazeiHyojunShohizei = RoundDown(RoundDown((NullReplace.NDec(totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Compute("Sum(ZeikomiKingaku)", strFilter)) _
                                                                           + NullReplace.NDec(totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Compute("Sum(ZeinukiKingaku)", strFilter)) _
                                                                           + NullReplace.NDec(totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Compute("Sum(ZeigakuKingaku)", strFilter))) * 100 / declZeikomiRitsu, -3) * declZeiritsu * 0.01D, 0)
                '合計の税額を再計算
                drGT.KazeiHyojunShohizei = drGT.KazeiHyojunShohizei + drJigyouBunrui.KazeiHyojunShohizei
            End If

            ' Folds the "other" sales and tax into the class chosen before the loop (the highest
            ' class having any row, default 4). The Sonota columns keep their values, so the total
            ' row still shows them separately.
            Select Case intJigyoPatternNo
                Case 5
                    drJigyouBunrui.KazeiUriage5 = drJigyouBunrui.KazeiUriage5 + drJigyouBunrui.SonotaKazeiUriage
                    drJigyouBunrui.Shohizei5 = drJigyouBunrui.Shohizei5 + drJigyouBunrui.SonotaShohizei
                Case 4
                    drJigyouBunrui.KazeiUriage4 = drJigyouBunrui.KazeiUriage4 + drJigyouBunrui.SonotaKazeiUriage
                    drJigyouBunrui.Shohizei4 = drJigyouBunrui.Shohizei4 + drJigyouBunrui.SonotaShohizei
                Case 3
                    drJigyouBunrui.KazeiUriage3 = drJigyouBunrui.KazeiUriage3 + drJigyouBunrui.SonotaKazeiUriage
                    drJigyouBunrui.Shohizei3 = drJigyouBunrui.Shohizei3 + drJigyouBunrui.SonotaShohizei
                Case 2
                    drJigyouBunrui.KazeiUriage2 = drJigyouBunrui.KazeiUriage2 + drJigyouBunrui.SonotaKazeiUriage
                    drJigyouBunrui.Shohizei2 = drJigyouBunrui.Shohizei2 + drJigyouBunrui.SonotaShohizei
                Case 1
                    drJigyouBunrui.KazeiUriage1 = drJigyouBunrui.KazeiUriage1 + drJigyouBunrui.SonotaKazeiUriage
                    drJigyouBunrui.Shohizei1 = drJigyouBunrui.Shohizei1 + drJigyouBunrui.SonotaShohizei
            End Select

            ' Reset for every rate, so that a calculation method outside "0" to "3" yields zero
            ' minus returns instead of the previous rate's total.
            declGokeiKazeiUriage = 0

            '原則
            If (shouhizeiKeisanHouhou.Equals("0") OrElse shouhizeiKeisanHouhou.Equals("1")) Then
                ' Total taxable sales for this rate, using the same conversion as the matching
                ' branch above but taken from Compute sums over strFilter rather than from the
                ' per-class columns.
                declGokeiKazeiUriage = RoundDown(NullReplace.NDec(totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Compute("Sum(ZeikomiKingaku)", strFilter)) * 100 / declZeikomiRitsu, 0) _
                               + NullReplace.NDec(totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Compute("Sum(ZeinukiKingaku)", strFilter))

                '合計法
            ElseIf shouhizeiKeisanHouhou.Equals("2") OrElse shouhizeiKeisanHouhou.Equals("3") Then
                declGokeiKazeiUriage = RoundDown((NullReplace.NDec(totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Compute("Sum(ZeikomiKingaku)", strFilter)) _
                                                                    + NullReplace.NDec(totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Compute("Sum(ZeinukiKingaku)", strFilter)) _
                                                                    + NullReplace.NDec(totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Compute("Sum(ZeigakuKingaku)", strFilter))) * 100 / declZeikomiRitsu, 0)

            End If

            ' Return amounts matched by strFilter2 are treated as tax-included and subtracted from
            ' the total. Example for rate "3": a sales total of 100000 and returns summing to
            ' 10800 give 100000 - 10000 = 90000.
            drJigyouBunrui.GokeiKazeiUriage = declGokeiKazeiUriage - RoundDown((NullReplace.NDec(totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Compute("Sum(ZeikomiKingaku)", strFilter2)) _
                                                                                                + NullReplace.NDec(totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Compute("Sum(ZeinukiKingaku)", strFilter2)) _
                                                                                                + NullReplace.NDec(totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Compute("Sum(ZeigakuKingaku)", strFilter2))) * 100 / declZeikomiRitsu, 0)


            ' Class shares are percentages rounded down at one decimal place; for example,
            ' KazeiUriage2 30000 of 90000 gives 33.3. A zero total sets every share to 0 instead
            ' of dividing by zero.
            If (drJigyouBunrui.GokeiKazeiUriage <> 0) Then
                drJigyouBunrui.UriageRate1 = RoundDown(drJigyouBunrui.KazeiUriage1 / drJigyouBunrui.GokeiKazeiUriage * 100, 1)
                drJigyouBunrui.UriageRate2 = RoundDown(drJigyouBunrui.KazeiUriage2 / drJigyouBunrui.GokeiKazeiUriage * 100, 1)
                drJigyouBunrui.UriageRate3 = RoundDown(drJigyouBunrui.KazeiUriage3 / drJigyouBunrui.GokeiKazeiUriage * 100, 1)
                drJigyouBunrui.UriageRate4 = RoundDown(drJigyouBunrui.KazeiUriage4 / drJigyouBunrui.GokeiKazeiUriage * 100, 1)
                drJigyouBunrui.UriageRate5 = RoundDown(drJigyouBunrui.KazeiUriage5 / drJigyouBunrui.GokeiKazeiUriage * 100, 1)
            Else
                drJigyouBunrui.UriageRate1 = 0
                drJigyouBunrui.UriageRate2 = 0
                drJigyouBunrui.UriageRate3 = 0
                drJigyouBunrui.UriageRate4 = 0
                drJigyouBunrui.UriageRate5 = 0
            End If

            drJigyouBunrui.GokeiUriageRate = 100 '合計なので100固定

            ' Only positive class taxes enter GokeiShouhizei; for example, Shohizei1 to Shohizei5
            ' of 500, -200, 300, 0 and 0 give 800. The weighted and pairwise formulas later divide
            ' by this total.
            For Each chkShohizei As Decimal In {drJigyouBunrui.Shohizei1, drJigyouBunrui.Shohizei2, drJigyouBunrui.Shohizei3, drJigyouBunrui.Shohizei4, drJigyouBunrui.Shohizei5}
                If 0 < chkShohizei Then
                    drJigyouBunrui.GokeiShouhizei += chkShohizei
                End If
            Next

            ' Each rate row is added into the grand-total row with its signed values. Negative
            ' totals are floored only after the loop, on the total row.
            drGT.KazeiUriage1 = drGT.KazeiUriage1 + drJigyouBunrui.KazeiUriage1
            drGT.KazeiUriage2 = drGT.KazeiUriage2 + drJigyouBunrui.KazeiUriage2
            drGT.KazeiUriage3 = drGT.KazeiUriage3 + drJigyouBunrui.KazeiUriage3
            drGT.KazeiUriage4 = drGT.KazeiUriage4 + drJigyouBunrui.KazeiUriage4
            drGT.KazeiUriage5 = drGT.KazeiUriage5 + drJigyouBunrui.KazeiUriage5
            drGT.GokeiKazeiUriage = drGT.GokeiKazeiUriage + drJigyouBunrui.GokeiKazeiUriage
            drGT.SonotaKazeiUriage = drGT.SonotaKazeiUriage + drJigyouBunrui.SonotaKazeiUriage

            drGT.Shohizei1 = drGT.Shohizei1 + drJigyouBunrui.Shohizei1
            drGT.Shohizei2 = drGT.Shohizei2 + drJigyouBunrui.Shohizei2
            drGT.Shohizei3 = drGT.Shohizei3 + drJigyouBunrui.Shohizei3
            drGT.Shohizei4 = drGT.Shohizei4 + drJigyouBunrui.Shohizei4
            drGT.Shohizei5 = drGT.Shohizei5 + drJigyouBunrui.Shohizei5
            drGT.GokeiShouhizei = drGT.GokeiShouhizei + drJigyouBunrui.GokeiShouhizei
            drGT.SonotaShohizei = drGT.SonotaShohizei + drJigyouBunrui.SonotaShohizei

            ' The row is added only after all its columns are set, so its position in result
            ' equals intZeiritsuIdx.
            result.C_ZaiJigyoBunruiCalcKekkaInfo.AddC_ZaiJigyoBunruiCalcKekkaInfoRow(drJigyouBunrui)
        Next

        '事業区分ごとの消費税額を集計
        For intJigyoKbnNo As Integer = 1 To 5
            ' Negative class totals are floored at zero on the grand-total row only; the rate rows
            ' keep their signed values.
            If NullReplace.NDec(drGT(String.Format("KazeiUriage{0}", intJigyoKbnNo))) < 0 Then
                drGT(String.Format("KazeiUriage{0}", intJigyoKbnNo)) = 0D
            End If
            If NullReplace.NDec(drGT(String.Format("Shohizei{0}", intJigyoKbnNo))) < 0 Then
                drGT(String.Format("Shohizei{0}", intJigyoKbnNo)) = 0D
            End If

            '課税売上のある事業区分の数を出す
            If 0 < NullReplace.NInt(result.C_ZaiJigyoBunruiCalcKekkaInfo.Compute("COUNT(ZeiritsuKbn)", String.Format("KazeiUriage{0} <> 0", intJigyoKbnNo))) Then
                '課税売上のある事業区分には、事業区分ごとにTrueを設定
                blnFlgFutaiTaishou(intJigyoKbnNo) = True
                ' A class counts when any of the three rate rows has a non-zero KazeiUriage column
                ' for it, even a negative one. The total row is not in result yet, so it cannot
                ' affect this count.
                intFutaiTaishouCnt = intFutaiTaishouCnt + 1
            Else
                blnFlgFutaiTaishou(intJigyoKbnNo) = False
            End If
        Next

        'その他
        If drGT.SonotaKazeiUriage < 0 Then
            ' The same zero floor applies to the remaining totals. GokeiKazeiUriage must be
            ' floored before the share calculation below divides by it.
            drGT.SonotaKazeiUriage = 0
        End If
        If drGT.GokeiShouhizei < 0 Then
            drGT.GokeiShouhizei = 0
        End If
        If drGT.SonotaShohizei < 0 Then
            drGT.SonotaShohizei = 0
        End If
        If drGT.GokeiKazeiUriage < 0 Then
            drGT.GokeiKazeiUriage = 0
        End If
        For intRateNo As Integer = 1 To 5
            ' Shares on the total row use the floored values and are capped at 100, since a class
            ' total can exceed the floored overall total. Example: KazeiUriage1 80000 of
            ' GokeiKazeiUriage 100000 gives 80.0, which passes the 75 tests in the second loop.
            If NullReplace.NDec(drGT(String.Format("KazeiUriage{0}", intRateNo))) <> 0 AndAlso drGT.GokeiKazeiUriage <> 0 Then
                drGT(String.Format("UriageRate{0}", intRateNo)) = RoundDown(NullReplace.NDec(drGT(String.Format("KazeiUriage{0}", intRateNo))) / drGT.GokeiKazeiUriage * 100, 1)
                If 100 < NullReplace.NDec(drGT(String.Format("UriageRate{0}", intRateNo))) Then
                    drGT(String.Format("UriageRate{0}", intRateNo)) = 100D
                End If
            Else
                drGT(String.Format("UriageRate{0}", intRateNo)) = 0D
            End If
        Next
        ' GokeiUriageRate matches the rate rows' fixed 100, except that an empty total shows 0.
        If drGT.GokeiKazeiUriage = 0 Then
            drGT.GokeiUriageRate = 0
        Else
            drGT.GokeiUriageRate = 100
        End If

        ' The total row receives the same office and internal IDs as the rate rows before it is
        ' added.
        drGT.JimushoID = userContext.JimushoID   '事務所ID
        drGT.NaibuID = userContext.Komonsaki.NaibuID   '内部ID
        ' Rate code "0" marks the total row, and the Compute filters below use ZeiritsuKbn <> '0'
        ' to leave it out.
        drGT.ZeiritsuKbn = "0"
        result.C_ZaiJigyoBunruiCalcKekkaInfo.AddC_ZaiJigyoBunruiCalcKekkaInfoRow(drGT)

        ' Second pass over all four result rows, with the total row last. Rows are taken by
        ' position, so result must still hold the three rate rows followed by the total row.
        For intKekkaIdx As Integer = 0 To arrKeigenZeiritsuKbn.Length - 1
            zeiritsuKbnKey = arrKeigenZeiritsuKbn(intKekkaIdx)
            '仮払対象
            strFilter2 = String.Format("KazeiKbn IN ({0}) AND ZeiritsuKbn = '{1}'", TaikaHenkanKazeiKbn, zeiritsuKbnKey)
            ' Each pass works on the result row at the same position as its rate key, so key "0"
            ' pairs with the total row.
            drJigyouBunrui = result.C_ZaiJigyoBunruiCalcKekkaInfo(intKekkaIdx)
            ' The total row skips the bad-debt and return calculations. Its
            ' KasidaoreKaishuShohizei and UriageTaikaHenkan are the sums added from the three rate
            ' rows, which are processed before it.
            If Not zeiritsuKbnKey.Equals("0") Then

                ' Only the rate rows reload the rate constants; nothing below uses them for the
                ' total row.
                declZeiritsu = arrZeiritsu(intKekkaIdx)
                declZeikomiRitsu = arrZeikomiRitsu(intKekkaIdx)

                rowsTotalShohizeiDenpyoKekka = CType(totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Select(String.Format("KazeiKbn = 37 AND ZeiritsuKbn = '{0}'", zeiritsuKbnKey)), CZaiTotalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfoRow())
                If 0 < rowsTotalShohizeiDenpyoKekka.Length Then

                    drTotalShouhizei = rowsTotalShohizeiDenpyoKekka(0)

                    ' Only the first row with KazeiKbn 37 for this rate is used, and its three
                    ' amounts are treated as tax-included; for example, 10800 at rate "3" gives
                    ' 10800 * 6.3 / 108 = 630.
                    drJigyouBunrui.KasidaoreKaishuShohizei = RoundDown((drTotalShouhizei.ZeikomiKingaku + drTotalShouhizei.ZeinukiKingaku + drTotalShouhizei.ZeigakuKingaku) * declZeiritsu / declZeikomiRitsu, 0)
                    drGT.KasidaoreKaishuShohizei = drGT.KasidaoreKaishuShohizei + drJigyouBunrui.KasidaoreKaishuShohizei
                End If

                '返還対象金額
                drJigyouBunrui.UriageTaikaHenkan = RoundDown((NullReplace.NDec(totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Compute("Sum(ZeikomiKingaku)", strFilter2)) _
                                                              + NullReplace.NDec(totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Compute("Sum(ZeinukiKingaku)", strFilter2)) _
                                                              + NullReplace.NDec(totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Compute("Sum(ZeigakuKingaku)", strFilter2))) * declZeiritsu / declZeikomiRitsu, 0)
                ' The return tax is computed like the bad-debt tax; for example, returns totalling
                ' 10800 at rate "3" give 630, which is also added to the total row.
                drGT.UriageTaikaHenkan = drGT.UriageTaikaHenkan + drJigyouBunrui.UriageTaikaHenkan

            End If

            '控除対象仕入税額に対する消費税額
            drJigyouBunrui.KojoTaishouShiireZeigakuShohizei = (drJigyouBunrui.KazeiHyojunShohizei + drJigyouBunrui.KasidaoreKaishuShohizei) - drJigyouBunrui.UriageTaikaHenkan

            ' KojoTaishouShiireZeigakuShohizei is the standard-amount tax plus bad-debt recovery
            ' minus return tax, floored at zero; for example, 6300 + 0 - 630 = 5670. Every
            ' deduction amount below is derived from this value.
            If drJigyouBunrui.KojoTaishouShiireZeigakuShohizei < 0 Then
                drJigyouBunrui.KojoTaishouShiireZeigakuShohizei = 0
            End If

            ' For a client not flagged for per-class amounts, a single ratio applies: 0.9 down to
            ' 0.5 for the first class (1 to 5) whose total-row share is at least 75. With no such
            ' class, GensokuKeisanZeigaku is not assigned. Example: a class 1 share of 80.0 with
            ' 5670 gives 5670 * 0.9 = 5103.
            If (sKomomsakiInfoData.M_CmmKomonsakiInfo(0).JigyobunruiKbn = False) Then
                If (75 <= drGT.UriageRate1) Then
                    drJigyouBunrui.GensokuKeisanZeigaku = RoundDown(drJigyouBunrui.KojoTaishouShiireZeigakuShohizei * 0.9D, 0)
                ElseIf (75 <= drGT.UriageRate2) Then
                    drJigyouBunrui.GensokuKeisanZeigaku = RoundDown(drJigyouBunrui.KojoTaishouShiireZeigakuShohizei * 0.8D, 0)
                ElseIf (75 <= drGT.UriageRate3) Then
                    drJigyouBunrui.GensokuKeisanZeigaku = RoundDown(drJigyouBunrui.KojoTaishouShiireZeigakuShohizei * 0.7D, 0)
                ElseIf (75 <= drGT.UriageRate4) Then
                    drJigyouBunrui.GensokuKeisanZeigaku = RoundDown(drJigyouBunrui.KojoTaishouShiireZeigakuShohizei * 0.6D, 0)
                ElseIf (75 <= drGT.UriageRate5) Then
                    drJigyouBunrui.GensokuKeisanZeigaku = RoundDown(drJigyouBunrui.KojoTaishouShiireZeigakuShohizei * 0.5D, 0)
                End If
            Else
                ' Per-class weighting: each class's tax, passed through minusToZero, is multiplied
                ' by its ratio (0.9 down to 0.5) and rounded down; the weighted sum is then
                ' divided by GokeiShouhizei. Example: Shohizei1 1000, Shohizei2 1000,
                ' GokeiShouhizei 2000 and 5670 give 5670 * (900 + 800) / 2000 = 4819. A zero total
                ' gives 0 instead of dividing.
                If Not (minusToZero(drJigyouBunrui.GokeiShouhizei) = 0) Then
                    drJigyouBunrui.GensokuKeisanZeigaku = RoundDown(drJigyouBunrui.KojoTaishouShiireZeigakuShohizei * (RoundDown(minusToZero(drJigyouBunrui.Shohizei1) * 0.9D, 0) + RoundDown(minusToZero(drJigyouBunrui.Shohizei2) * 0.8D, 0) + _
                                                                 RoundDown(minusToZero(drJigyouBunrui.Shohizei3) * 0.7D, 0) + RoundDown(minusToZero(drJigyouBunrui.Shohizei4) * 0.6D, 0) + _
                                                                 RoundDown(minusToZero(drJigyouBunrui.Shohizei5) * 0.5D, 0)) / minusToZero(drJigyouBunrui.GokeiShouhizei), 0)
                Else
                    drJigyouBunrui.GensokuKeisanZeigaku = 0
                End If

            End If

            '④適用税率による控除対象仕入税額
            '②-①<0の時、「なし」と表示となるため、初期化が無い場合前回のデータが残ってしまう。
            If (75 <= drGT.UriageRate1) Then
                ' Records which class passed the 75 test, using the same first-match order as the
                ' single-ratio choice above.
                drJigyouBunrui.TekiyoMinashiShiireRate = "1"

            ElseIf (75 <= drGT.UriageRate2) Then
                drJigyouBunrui.TekiyoMinashiShiireRate = "2"

            ElseIf (75 <= drGT.UriageRate3) Then
                drJigyouBunrui.TekiyoMinashiShiireRate = "3"

            ElseIf (75 <= drGT.UriageRate4) Then
                drJigyouBunrui.TekiyoMinashiShiireRate = "4"

            ElseIf (75 <= drGT.UriageRate5) Then
                drJigyouBunrui.TekiyoMinashiShiireRate = "5"
            Else
                drJigyouBunrui.SetTekiyoMinashiShiireRateNull()
            End If

            '②＋③の時
            If intFutaiTaishouCnt > 1 Then
                '26.適用控除額
                If (75 <= drGT.UriageRate1) Then
                    ' This runs only when more than one class has sales. It uses the same first
                    ' class with a total-row share of at least 75 and the same ratios as the
                    ' single-ratio case; when no class qualifies, the column is stored as null.
                    drJigyouBunrui.Sanshutsu19 = RoundDown(drJigyouBunrui.KojoTaishouShiireZeigakuShohizei * 0.9D, 0)
                ElseIf (75 <= drGT.UriageRate2) Then
                    drJigyouBunrui.Sanshutsu19 = RoundDown(drJigyouBunrui.KojoTaishouShiireZeigakuShohizei * 0.8D, 0)
                ElseIf (75 <= drGT.UriageRate3) Then
                    drJigyouBunrui.Sanshutsu19 = RoundDown(drJigyouBunrui.KojoTaishouShiireZeigakuShohizei * 0.7D, 0)
                ElseIf (75 <= drGT.UriageRate4) Then
                    drJigyouBunrui.Sanshutsu19 = RoundDown(drJigyouBunrui.KojoTaishouShiireZeigakuShohizei * 0.6D, 0)
                ElseIf (75 <= drGT.UriageRate5) Then
                    drJigyouBunrui.Sanshutsu19 = RoundDown(drJigyouBunrui.KojoTaishouShiireZeigakuShohizei * 0.5D, 0)
                Else
                    drJigyouBunrui.SetSanshutsu19Null()
                End If
            Else
                '計算しない
                drJigyouBunrui.SetSanshutsu19Null()
            End If

            '控除対象仕入税額に対する消費税額
            If intFutaiTaishouCnt > 2 Then

                ' Pairwise amounts need at least three classes with sales and a non-zero total;
                ' with a zero total, Sanshutsu20 to Sanshutsu29 are left untouched. Pair shares
                ' are compared here as fractions, so 0.75 corresponds to the 75 used with
                ' UriageRate.
                If (drGT.GokeiKazeiUriage <> 0) Then

                    '事業区分1&2
                    If (blnFlgFutaiTaishou(1) = True AndAlso blnFlgFutaiTaishou(2) = True) _
                            AndAlso (((drGT.KazeiUriage1 + drGT.KazeiUriage2) / drGT.GokeiKazeiUriage) >= 0.75D) Then
                        ' In each pair, the lower-numbered class keeps its own ratio, and all
                        ' other positive tax (GokeiShouhizei minus that class) gets the second
                        ' class's ratio. Example for pair 1 and 2: Shohizei1 600, GokeiShouhizei
                        ' 1000 and 5670 give 5670 * (540 + 320) / 1000 = 4876. With GokeiShouhizei
                        ' 0, the column keeps its prior value.
                        If (drJigyouBunrui.GokeiShouhizei <> 0) Then
                            drJigyouBunrui.Sanshutsu20 = RoundDown(drJigyouBunrui.KojoTaishouShiireZeigakuShohizei * (RoundDown(minusToZero(drJigyouBunrui.Shohizei1) * 0.9D, 0) + _
                                                                                        RoundDown((drJigyouBunrui.GokeiShouhizei - minusToZero(drJigyouBunrui.Shohizei1)) * 0.8D, 0)) / drJigyouBunrui.GokeiShouhizei, 0)

                        End If '0除算
                    Else
                        ' Pairs that fail the class test or the 75 percent test store 0 rather
                        ' than null, so they still take part in the summing and in the maximum
                        ' search on the total row.
                        drJigyouBunrui.Sanshutsu20 = 0
                    End If

                    '事業区分1&3
                    If (blnFlgFutaiTaishou(1) = True AndAlso blnFlgFutaiTaishou(3) = True) _
                        AndAlso (((drGT.KazeiUriage1 + drGT.KazeiUriage3) / drGT.GokeiKazeiUriage) >= 0.75D) Then

                        If (drJigyouBunrui.GokeiShouhizei <> 0) Then

                            drJigyouBunrui.Sanshutsu21 = RoundDown(drJigyouBunrui.KojoTaishouShiireZeigakuShohizei * (RoundDown(minusToZero(drJigyouBunrui.Shohizei1) * 0.9D, 0) + _
                                                                                        RoundDown((drJigyouBunrui.GokeiShouhizei - minusToZero(drJigyouBunrui.Shohizei1)) * 0.7D, 0)) / drJigyouBunrui.GokeiShouhizei, 0)

                        End If '0除算
                    Else
                        drJigyouBunrui.Sanshutsu21 = 0
                    End If

                    '事業区分1&4
                    If (blnFlgFutaiTaishou(1) = True AndAlso blnFlgFutaiTaishou(4) = True) _
                            AndAlso (((drGT.KazeiUriage1 + drGT.KazeiUriage4) / drGT.GokeiKazeiUriage) >= 0.75D) Then
                        If (drJigyouBunrui.GokeiShouhizei <> 0) Then

                            drJigyouBunrui.Sanshutsu22 = RoundDown(drJigyouBunrui.KojoTaishouShiireZeigakuShohizei * (RoundDown(minusToZero(drJigyouBunrui.Shohizei1) * 0.9D, 0) + _
                                                                               RoundDown((drJigyouBunrui.GokeiShouhizei - minusToZero(drJigyouBunrui.Shohizei1)) * 0.6D, 0)) / drJigyouBunrui.GokeiShouhizei, 0)
                        End If '0除算

                    Else
                        drJigyouBunrui.Sanshutsu22 = 0
                    End If

                    '事業区分1&5
                    If (blnFlgFutaiTaishou(1) = True AndAlso blnFlgFutaiTaishou(5) = True) _
                               AndAlso (((drGT.KazeiUriage1 + drGT.KazeiUriage5) / drGT.GokeiKazeiUriage) >= 0.75D) Then
                        If (drJigyouBunrui.GokeiShouhizei <> 0) Then

                            drJigyouBunrui.Sanshutsu23 = RoundDown(drJigyouBunrui.KojoTaishouShiireZeigakuShohizei * (RoundDown(minusToZero(drJigyouBunrui.Shohizei1) * 0.9D, 0) + _
                                                                              RoundDown((drJigyouBunrui.GokeiShouhizei - minusToZero(drJigyouBunrui.Shohizei1)) * 0.5D, 0)) / drJigyouBunrui.GokeiShouhizei, 0)
                        End If '0除算

                    Else
                        drJigyouBunrui.Sanshutsu23 = 0
                    End If

                    '事業区分2&3
                    If (blnFlgFutaiTaishou(2) = True AndAlso blnFlgFutaiTaishou(3) = True) _
                             AndAlso (((drGT.KazeiUriage2 + drGT.KazeiUriage3) / drGT.GokeiKazeiUriage) >= 0.75D) Then

                        If (drJigyouBunrui.GokeiShouhizei <> 0) Then

                            ' Pairs starting with class 2 follow the same pattern: class 2 keeps
                            ' 0.8, and the rest gets the second class's ratio.
                            drJigyouBunrui.Sanshutsu24 = RoundDown(drJigyouBunrui.KojoTaishouShiireZeigakuShohizei * (RoundDown(minusToZero(drJigyouBunrui.Shohizei2) * 0.8D, 0) + _
                                                                              RoundDown((drJigyouBunrui.GokeiShouhizei - minusToZero(drJigyouBunrui.Shohizei2)) * 0.7D, 0)) / drJigyouBunrui.GokeiShouhizei, 0)
                        End If '0除算
                    Else
                        drJigyouBunrui.Sanshutsu24 = 0
                    End If

                    '事業区分2&4
                    If (blnFlgFutaiTaishou(2) = True AndAlso blnFlgFutaiTaishou(4) = True) _
                            AndAlso (((drGT.KazeiUriage2 + drGT.KazeiUriage4) / drGT.GokeiKazeiUriage) >= 0.75D) Then

                        If (drJigyouBunrui.GokeiShouhizei <> 0) Then

                            drJigyouBunrui.Sanshutsu25 = RoundDown(drJigyouBunrui.KojoTaishouShiireZeigakuShohizei * (RoundDown(minusToZero(drJigyouBunrui.Shohizei2) * 0.8D, 0) + _
                                                                              RoundDown((drJigyouBunrui.GokeiShouhizei - minusToZero(drJigyouBunrui.Shohizei2)) * 0.6D, 0)) / drJigyouBunrui.GokeiShouhizei, 0)
                        End If '0除算
                    Else
                        drJigyouBunrui.Sanshutsu25 = 0
                    End If

                    '事業区分2&5
                    If (blnFlgFutaiTaishou(2) = True AndAlso blnFlgFutaiTaishou(5) = True) _
                    AndAlso (((drGT.KazeiUriage2 + drGT.KazeiUriage5) / drGT.GokeiKazeiUriage) >= 0.75D) Then
                        If (drJigyouBunrui.GokeiShouhizei <> 0) Then
                            drJigyouBunrui.Sanshutsu26 = RoundDown(drJigyouBunrui.KojoTaishouShiireZeigakuShohizei * (RoundDown(minusToZero(drJigyouBunrui.Shohizei2) * 0.8D, 0) + _
                                                                              RoundDown((drJigyouBunrui.GokeiShouhizei - minusToZero(drJigyouBunrui.Shohizei2)) * 0.5D, 0)) / drJigyouBunrui.GokeiShouhizei, 0)
                        End If '0除算
                    Else
                        drJigyouBunrui.Sanshutsu26 = 0
                    End If

                    '事業区分3&4
                    If (blnFlgFutaiTaishou(3) = True AndAlso blnFlgFutaiTaishou(4) = True) _
                            AndAlso (((drGT.KazeiUriage3 + drGT.KazeiUriage4) / drGT.GokeiKazeiUriage) >= 0.75D) Then

                        If (drJigyouBunrui.GokeiShouhizei <> 0) Then

                            ' Pairs starting with class 3 keep 0.7 for class 3, and pair 4 and 5
                            ' keeps 0.6 for class 4, with the rest at the second class's ratio.
                            drJigyouBunrui.Sanshutsu27 = RoundDown(drJigyouBunrui.KojoTaishouShiireZeigakuShohizei * (RoundDown(minusToZero(drJigyouBunrui.Shohizei3) * 0.7D, 0) + _
                                                                              RoundDown((drJigyouBunrui.GokeiShouhizei - minusToZero(drJigyouBunrui.Shohizei3)) * 0.6D, 0)) / drJigyouBunrui.GokeiShouhizei, 0)
                        End If '0除算
                    Else
                        drJigyouBunrui.Sanshutsu27 = 0
                    End If
                    '事業区分3&5
                    If (blnFlgFutaiTaishou(3) = True AndAlso blnFlgFutaiTaishou(5) = True) _
                        AndAlso (((drGT.KazeiUriage3 + drGT.KazeiUriage5) / drGT.GokeiKazeiUriage) >= 0.75D) Then

                        If (drJigyouBunrui.GokeiShouhizei <> 0) Then
                            drJigyouBunrui.Sanshutsu28 = RoundDown(drJigyouBunrui.KojoTaishouShiireZeigakuShohizei * (RoundDown(minusToZero(drJigyouBunrui.Shohizei3) * 0.7D, 0) + _
                                                                             RoundDown((drJigyouBunrui.GokeiShouhizei - minusToZero(drJigyouBunrui.Shohizei3)) * 0.5D, 0)) / drJigyouBunrui.GokeiShouhizei, 0)
                        End If '0除算

                    Else
                        drJigyouBunrui.Sanshutsu28 = 0
                    End If

                    '事業区分4&5
                    If (blnFlgFutaiTaishou(4) = True AndAlso blnFlgFutaiTaishou(5) = True) _
                            AndAlso (((drGT.KazeiUriage4 + drGT.KazeiUriage5) / drGT.GokeiKazeiUriage) >= 0.75D) Then

                        If (drJigyouBunrui.GokeiShouhizei <> 0) Then

                            drJigyouBunrui.Sanshutsu29 = RoundDown(drJigyouBunrui.KojoTaishouShiireZeigakuShohizei * (RoundDown(minusToZero(drJigyouBunrui.Shohizei4) * 0.6D, 0) + _
                                                                              RoundDown((drJigyouBunrui.GokeiShouhizei - minusToZero(drJigyouBunrui.Shohizei4)) * 0.5D, 0)) / drJigyouBunrui.GokeiShouhizei, 0)
                        End If '0除算

                    Else
                        drJigyouBunrui.Sanshutsu29 = 0
                    End If

                End If      '0除算

            Else
                ' With two or fewer classes having sales, every pairwise column on this row is set
                ' to null.
                drJigyouBunrui.SetSanshutsu20Null()
                drJigyouBunrui.SetSanshutsu21Null()
                drJigyouBunrui.SetSanshutsu22Null()
                drJigyouBunrui.SetSanshutsu23Null()
                drJigyouBunrui.SetSanshutsu24Null()
                drJigyouBunrui.SetSanshutsu25Null()
                drJigyouBunrui.SetSanshutsu26Null()
                drJigyouBunrui.SetSanshutsu27Null()
                drJigyouBunrui.SetSanshutsu28Null()
                drJigyouBunrui.SetSanshutsu29Null()
            End If

            If Not zeiritsuKbnKey.Equals("0") Then

                ' Only the three rate rows are checked. The first failure sets blnFuka, and later
                ' rows cannot clear it, so a single failing rate blocks the summary columns for
                ' the whole result.
                If blnFuka = False Then
                    '66.課税標準額に対する消費税額値=0以上 AND 仮受・簡易繰戻額値=0以上 AND 課税売上割合・特例計算分子 >=0 
                    '「計算しない」表示
                    If ((drJigyouBunrui.KazeiHyojunShohizei >= 0) AndAlso (drJigyouBunrui.KazeiUriage1 >= 0) AndAlso (drJigyouBunrui.KazeiUriage2 >= 0) AndAlso _
                        (drJigyouBunrui.KazeiUriage3 >= 0) AndAlso (drJigyouBunrui.KazeiUriage4 >= 0) AndAlso (drJigyouBunrui.KazeiUriage5 >= 0) AndAlso _
                        ((drJigyouBunrui.KazeiHyojunShohizei + drJigyouBunrui.KasidaoreKaishuShohizei - drJigyouBunrui.UriageTaikaHenkan) >= 0) AndAlso _
                         (drJigyouBunrui.KasidaoreKaishuShohizei = 0)) Then
                    Else
                        '66.控除対象仕入税額に対する消費税額が計算できない
                        blnFuka = True   '計算しない
                    End If
                End If


            End If

        Next

        If blnFuka = False Then
            ' Stores the rate rows' sums in the N-prefixed columns of the total row; the filter
            ' ZeiritsuKbn <> '0' leaves out the total row's own values. These columns are not
            ' written while blnFuka is True.
            drGT.NGensokuKeisanZeigaku = result.C_ZaiJigyoBunruiCalcKekkaInfo.Compute("SUM(GensokuKeisanZeigaku)", "ZeiritsuKbn <> '0'")
            drGT.NSanshutsu19 = result.C_ZaiJigyoBunruiCalcKekkaInfo.Compute("SUM(Sanshutsu19)", "ZeiritsuKbn <> '0'")
            drGT.NSanshutsu20 = result.C_ZaiJigyoBunruiCalcKekkaInfo.Compute("SUM(Sanshutsu20)", "ZeiritsuKbn <> '0'")
            drGT.NSanshutsu21 = result.C_ZaiJigyoBunruiCalcKekkaInfo.Compute("SUM(Sanshutsu21)", "ZeiritsuKbn <> '0'")
            drGT.NSanshutsu22 = result.C_ZaiJigyoBunruiCalcKekkaInfo.Compute("SUM(Sanshutsu22)", "ZeiritsuKbn <> '0'")
            drGT.NSanshutsu23 = result.C_ZaiJigyoBunruiCalcKekkaInfo.Compute("SUM(Sanshutsu23)", "ZeiritsuKbn <> '0'")
            drGT.NSanshutsu24 = result.C_ZaiJigyoBunruiCalcKekkaInfo.Compute("SUM(Sanshutsu24)", "ZeiritsuKbn <> '0'")
            drGT.NSanshutsu25 = result.C_ZaiJigyoBunruiCalcKekkaInfo.Compute("SUM(Sanshutsu25)", "ZeiritsuKbn <> '0'")
            drGT.NSanshutsu26 = result.C_ZaiJigyoBunruiCalcKekkaInfo.Compute("SUM(Sanshutsu26)", "ZeiritsuKbn <> '0'")
            drGT.NSanshutsu27 = result.C_ZaiJigyoBunruiCalcKekkaInfo.Compute("SUM(Sanshutsu27)", "ZeiritsuKbn <> '0'")
            drGT.NSanshutsu28 = result.C_ZaiJigyoBunruiCalcKekkaInfo.Compute("SUM(Sanshutsu28)", "ZeiritsuKbn <> '0'")
            drGT.NSanshutsu29 = result.C_ZaiJigyoBunruiCalcKekkaInfo.Compute("SUM(Sanshutsu29)", "ZeiritsuKbn <> '0'")
        End If

        ' From here on, drJigyouBunrui refers to the grand-total row, so assignments through
        ' either variable change the same row.
        drJigyouBunrui = drGT


        'Sanshutsu20からSanshutsu29の中から一番大きい値を取り出す

        declMinKojoShouhizeigaku = 0
        declSanshutsu = 0
        intMinGyouNo = 0

        ' The strict comparison keeps the first column on ties and ignores zero or negative
        ' values; for example, Sanshutsu21 4000 and Sanshutsu24 4000 select 21. Null columns are
        ' read through NullReplace.NDec.
        For intGyouNo As Integer = 20 To 29
            declSanshutsu = NullReplace.NDec(drGT(String.Format("Sanshutsu{0}", intGyouNo)))
            If declMinKojoShouhizeigaku < declSanshutsu Then
                declMinKojoShouhizeigaku = declSanshutsu
                intMinGyouNo = intGyouNo
            End If
        Next

        '金額が0の時は前の年度のデータが残る可能性があるので初期化を行う
        If declMinKojoShouhizeigaku = 0 Then
            drJigyouBunrui.NJigyo1 = 0
            drJigyouBunrui.NJigyo2 = 0
            drJigyouBunrui.KojoShohizei = 0
        Else
            ' Maps the winning column to its class pair (NJigyo1, NJigyo2), matching the pairs
            ' used when the columns were filled, and remembers the column name for the per-rate
            ' copy.
            Select Case intMinGyouNo
                Case 20
                    drJigyouBunrui.NJigyo1 = 1
                    drJigyouBunrui.NJigyo2 = 2
                    drJigyouBunrui.KojoShohizei = drJigyouBunrui.Sanshutsu20
                    strKojoSanshutsu = "Sanshutsu20"

                Case 21
                    drJigyouBunrui.NJigyo1 = 1
                    drJigyouBunrui.NJigyo2 = 3
                    drJigyouBunrui.KojoShohizei = drJigyouBunrui.Sanshutsu21
                    strKojoSanshutsu = "Sanshutsu21"

                Case 22
                    drJigyouBunrui.NJigyo1 = 1
                    drJigyouBunrui.NJigyo2 = 4
                    drJigyouBunrui.KojoShohizei = drJigyouBunrui.Sanshutsu22
                    strKojoSanshutsu = "Sanshutsu22"

                Case 23
                    drJigyouBunrui.NJigyo1 = 1
                    drJigyouBunrui.NJigyo2 = 5
                    drJigyouBunrui.KojoShohizei = drJigyouBunrui.Sanshutsu23
                    strKojoSanshutsu = "Sanshutsu23"

                Case 24
                    drJigyouBunrui.NJigyo1 = 2
                    drJigyouBunrui.NJigyo2 = 3
                    drJigyouBunrui.KojoShohizei = drJigyouBunrui.Sanshutsu24
                    strKojoSanshutsu = "Sanshutsu24"

                Case 25
                    drJigyouBunrui.NJigyo1 = 2
                    drJigyouBunrui.NJigyo2 = 4
                    drJigyouBunrui.KojoShohizei = drJigyouBunrui.Sanshutsu25
                    strKojoSanshutsu = "Sanshutsu25"

                Case 26
                    drJigyouBunrui.NJigyo1 = 2
                    drJigyouBunrui.NJigyo2 = 5
                    drJigyouBunrui.KojoShohizei = drJigyouBunrui.Sanshutsu26
                    strKojoSanshutsu = "Sanshutsu26"

                Case 27
                    drJigyouBunrui.NJigyo1 = 3
                    drJigyouBunrui.NJigyo2 = 4
                    drJigyouBunrui.KojoShohizei = drJigyouBunrui.Sanshutsu27
                    strKojoSanshutsu = "Sanshutsu27"

                Case 28
                    drJigyouBunrui.NJigyo1 = 3
                    drJigyouBunrui.NJigyo2 = 5
                    drJigyouBunrui.KojoShohizei = drJigyouBunrui.Sanshutsu28
                    strKojoSanshutsu = "Sanshutsu28"

                Case 29
                    drJigyouBunrui.NJigyo1 = 4
                    drJigyouBunrui.NJigyo2 = 5
                    drJigyouBunrui.KojoShohizei = drJigyouBunrui.Sanshutsu29
                    strKojoSanshutsu = "Sanshutsu29"

                Case Else

            End Select
        End If
        'Sanshutsu19＜＝19.控除対象仕入税額の控除額明細書①と②の計算小さい方、
        'AND(SanshutsuX＜＝19.控除対象仕入税額の控除額明細書①と②の計算小さい方)のとき）
        If (drGT.Sanshutsu19 <= drGT.GensokuKeisanZeigaku) AndAlso (declMinKojoShouhizeigaku <= drGT.GensokuKeisanZeigaku) Then

            ' Chooses, on the total row, between the single or weighted amount (1), the 75 percent
            ' amount (2) and the best pairwise amount (3), picking the largest. Ties favour 1,
            ' then 2. Example: GensokuKeisanZeigaku 4819, Sanshutsu19 5103 and best pair 4876 give
            ' choice 2.
            drJigyouBunrui.NTekiyoKojoTaishoShiireZeigakuKbn = 1
            drJigyouBunrui.TekiyoKojoTaishoShiireZeigaku = drJigyouBunrui.GensokuKeisanZeigaku
            strTekiyoKojo = "GensokuKeisanZeigaku"

        ElseIf (drGT.GensokuKeisanZeigaku < drGT.Sanshutsu19) AndAlso (declMinKojoShouhizeigaku <= drGT.Sanshutsu19) Then

            drJigyouBunrui.NTekiyoKojoTaishoShiireZeigakuKbn = 2
            drJigyouBunrui.TekiyoKojoTaishoShiireZeigaku = drJigyouBunrui.Sanshutsu19
            strTekiyoKojo = "Sanshutsu19"

        ElseIf (drGT.GensokuKeisanZeigaku < declMinKojoShouhizeigaku) AndAlso (drGT.Sanshutsu19 < declMinKojoShouhizeigaku) Then

            drJigyouBunrui.NTekiyoKojoTaishoShiireZeigakuKbn = 3
            drJigyouBunrui.TekiyoKojoTaishoShiireZeigaku = drJigyouBunrui.KojoShohizei
            strTekiyoKojo = "KojoShohizei"
        End If


        ' For the three rate rows only, copies each row's own value of the columns chosen on the
        ' total row, so the per-rate figures follow the same method as the total. With no positive
        ' pairwise amount, NKojoShohizei is 0.
        For intRowIdx As Integer = 0 To arrZeiritsuKbn.Length - 1

            drJigyouBunrui = result.C_ZaiJigyoBunruiCalcKekkaInfo(intRowIdx)

            drJigyouBunrui.NKojoShohizei = If(strKojoSanshutsu.Equals(String.Empty), 0D, drJigyouBunrui(strKojoSanshutsu))
            drJigyouBunrui.NTekiyoKojoTaishoShiireZeigaku = drJigyouBunrui(strTekiyoKojo)
        Next

        ' The result holds the three rate rows followed by the total row. When the client is not
        ' flagged for per-class amounts, the caller's input table has also been changed by the
        ' merge.
        Return result

    End Function
#End Region

End Class
