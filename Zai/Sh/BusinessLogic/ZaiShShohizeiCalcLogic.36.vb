' Computes, for one consumption-tax breakdown item ID, a Zeinuki amount and a Zeigaku amount per
' tax-rate class from rows of a CZaiShohizeiUchiwakeInfoData table. Each calculator walks
' listZeiritsuKbn and fetches the GyoKbn 1 row for the ID and class through
' SelectShohizeiUchiwakeRow. It then chooses a formula from flags on the first ZaiBasicInfoData
' row and, where passed, the judgement row, and returns a Dictionary keyed by ZeiritsuKbn.
' ShohizeiKeikasochiSanshutsu also scales tax by a ratio from GetKeikasochiWariai. GetKokuzeiSum
' totals rows and AddKazeiKamotsuKokuzeiRecord appends rows in that same table, so appended rows
' are visible to later lookups.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports Jalnorex.Ixvorio.Zai.Sh.Data.CZaiShohizeiUchiwakeInfoData

Partial Public Class ZaiShShohizeiCalcLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' 消費税通常方式における計上科目消費税内訳算出処理
    ''' </summary>
    ''' <param name="shohizeiUchiwakeInfo">在庫消費税内訳データ</param>
    ''' <param name="shohizeiUchiwakeID">消費税内訳項目ID</param>
    ''' <param name="listZeiritsuKbn">消費税内訳項目に対応した税率の区分リスト</param>
    ''' <returns>消費税内訳項目毎に算出した税抜額と消費税額</returns>
    Private Function ShohizeiUchiwakeID2Sanshutsu(basicinfo As ZaiBasicInfoData,
                                                shohizeiUchiwakeInfo As CZaiShohizeiUchiwakeInfoData,
                                                shohizeiUchiwakeID As String,
                                                listZeiritsuKbn As List(Of String),
                                                zaiDivideJudgementDataRow As CZaiDivideJudgementData.C_ZaiDivideJudgementRow)  _
                                As Dictionary(Of String, ZeinukiResult)
        ' Holds one ZeinukiResult per ZeiritsuKbn. A class gets an entry only when a matching row
        ' exists, so the dictionary may hold fewer entries than listZeiritsuKbn, or none when
        ' ShohizeiCalcMethodKbn or DirectDebitKbn has a value not tested below. A ZeiritsuKbn
        ' listed twice with a matching row makes Dictionary.Add throw ArgumentException.
        Dim result As New Dictionary(Of String, ZeinukiResult)
        ' Reassigned for each class; only element 0 is ever read, so any further rows matching the
        ' same ID and class are ignored.
        Dim uchiwakeRows As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow()
        ' Only the first M_ZaiBasicInfo row is read, so that table must hold at least one row.
        ' Values "1" and "2" share formulas that take tax out of the whole summed amount; "0" and
        ' "3" use the formulas further down, which start from the recorded tax fields.
        If basicinfo.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("1") OrElse
         basicinfo.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("2") Then
            ' DirectDebitKbn "0" leaves ZeikomiTorihikiFurikaeShohizei out of both figures; "1"
            ' and "2" add it into both.
            If basicinfo.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("0") Then
                '課税区分が非課税以外の場合
                For Each zeiritsuKbn In listZeiritsuKbn
                    ' Each call filters the whole table again, so work grows with table size times
                    ' the length of listZeiritsuKbn.
                    uchiwakeRows = SelectShohizeiUchiwakeRow(shohizeiUchiwakeInfo,
                                                                        shohizeiUchiwakeID,
                                                                        zeiritsuKbn)
                    ' An empty lookup skips the class rather than storing zeros, so callers must
                    ' treat a missing key as no data.
                    If Not uchiwakeRows.Length = 0 Then
                        ' Worked example: Kingaku 1000, Shohizei 100 and Zeikomi 1100 sum to
                        ' Zeinuki 2200; with NationalTexRate 7.8 and Zeiritsu 10, Zeigaku =
                        ' RoundDown(2200 × 7.8 / 110, 0) = 156.
                        Dim calcResult As New ZeinukiResult
                        '◆税抜額　= 税抜取引金額 ＋ 税抜取引消費税 ＋ 税込取引金額
                        calcResult.Zeinuki = uchiwakeRows(0).ZeinukiTorihikiKingaku _
                            + uchiwakeRows(0).ZeinukiTorihikiShohizei _
                            + uchiwakeRows(0).ZeikomiTorihikiKingaku
                        '◆消費税額　＝　（税抜取引金額　＋　税抜取引消費税　＋　税込取引金額）　×　税率（内、軽減対象分を計算した結果）÷　（実効税率　+　100）
                        calcResult.Zeigaku = Math.RoundDown(
                            ((uchiwakeRows(0).ZeinukiTorihikiKingaku _
                            + uchiwakeRows(0).ZeinukiTorihikiShohizei _
                            + uchiwakeRows(0).ZeikomiTorihikiKingaku) _
                            * uchiwakeRows(0).NationalTexRate) _
                            / (uchiwakeRows(0).Zeiritsu + 100), 0)
                        ' The key is the ZeiritsuKbn string from the caller's list; it equals the
                        ' row's value because the lookup filters on it.
                        result.Add(zeiritsuKbn, calcResult)
                    End If
                Next
            Else If basicinfo.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("1") _
                OrElse basicinfo.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("2") Then
                '課税区分が積上げの場合
                For Each zeiritsuKbn In listZeiritsuKbn
                    uchiwakeRows = SelectShohizeiUchiwakeRow(shohizeiUchiwakeInfo,
                                                                        shohizeiUchiwakeID,
                                                                        zeiritsuKbn)
                    If Not uchiwakeRows.Length = 0 Then
                        ' Same as the DirectDebitKbn "0" branch, but
                        ' ZeikomiTorihikiFurikaeShohizei joins the sum. Example: 1000 + 100 + 1100
                        ' + 50 = 2250, and with NationalTexRate 7.8 and Zeiritsu 10 the tax is
                        ' RoundDown(2250 × 7.8 / 110, 0) = RoundDown(159.54…, 0) = 159.
                        Dim calcResult As New ZeinukiResult
                        '◆税抜額　= 税抜取引金額 ＋ 税抜取引消費税 ＋ 税込取引金額 ＋ 税込取引振替消費税
                        calcResult.Zeinuki = uchiwakeRows(0).ZeinukiTorihikiKingaku _
                            + uchiwakeRows(0).ZeinukiTorihikiShohizei _
                            + uchiwakeRows(0).ZeikomiTorihikiKingaku _
                            + uchiwakeRows(0).ZeikomiTorihikiFurikaeShohizei

                        '◆消費税額　＝　（税抜取引金額　＋　税抜取引消費税　＋　税込取引金額　＋　税込取引振替消費税）　×　税率（内、軽減対象分を計算した結果）÷　（実効税率　+　100）
                        calcResult.Zeigaku = Math.RoundDown(
                            ((uchiwakeRows(0).ZeinukiTorihikiKingaku _
                                + uchiwakeRows(0).ZeinukiTorihikiShohizei _
                                + uchiwakeRows(0).ZeikomiTorihikiKingaku _
                                + uchiwakeRows(0).ZeikomiTorihikiFurikaeShohizei) _
                                * uchiwakeRows(0).NationalTexRate) _
                            / (uchiwakeRows(0).Zeiritsu + 100), 0)
                        result.Add(zeiritsuKbn, calcResult)
                    End If
                Next
            End If
        Else If basicinfo.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("0") _
                OrElse basicinfo.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("3") Then
            ' For ShohizeiCalcMethodKbn "0" and "3", each class picks one of two formulas by
            ' zaiDivideJudgementDataRow.DateTo, so that row must be supplied here. The "1"/"2"
            ' path never reads it.
            If basicinfo.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("0") Then
                '課税区分が非課税以外の場合
                For Each zeiritsuKbn In listZeiritsuKbn
                    uchiwakeRows = SelectShohizeiUchiwakeRow(shohizeiUchiwakeInfo,
                                                             shohizeiUchiwakeID,
                                                             zeiritsuKbn)
                    If Not uchiwakeRows.Length = 0 Then
                        ' Both arms below fill the same two fields; only the set of summed fields
                        ' and the tax formula differ.
                        Dim calcResult As New ZeinukiResult
                        ' This arm is taken when DateTo falls on or before the fixed cutoff
                        ' literal. Tax here is two separately rounded parts: the recorded
                        ' ZeinukiTorihikiShohizei scaled by NationalTexRate / Zeiritsu, plus the
                        ' tax inside ZeikomiTorihikiKingaku. For example, Shohizei 100, Zeikomi
                        ' 1100, NationalTexRate 7.8 and Zeiritsu 10 give 78 + RoundDown(1100 × 7.8
                        ' / 110, 0) = 156. The else arm taxes only Shohizei plus
                        ' ZeikomiTorihikiFurikaeShohizei, e.g. RoundDown((100 + 50) × 0.78, 0) =
                        ' 117, and its Zeinuki also adds the transfer field.
                        If #9/30/2023# >= zaiDivideJudgementDataRow.DateTo Then
                            '新税率適用後の１仕訳1科目入力（3方向分割判定するため税率が必要）の時
                            '◆税抜額　= 税抜取引金額 ＋ 税抜取引消費税 ＋ 税込取引金額
                            calcResult.Zeinuki = uchiwakeRows(0).ZeinukiTorihikiKingaku _
                            + uchiwakeRows(0).ZeinukiTorihikiShohizei _
                            + uchiwakeRows(0).ZeikomiTorihikiKingaku
                            '◆消費税額　＝　固定資産税原価データの消費税額　
                            calcResult.Zeigaku = Math.RoundDown(
                            uchiwakeRows(0).ZeinukiTorihikiShohizei _
                            * (uchiwakeRows(0).NationalTexRate / uchiwakeRows(0).Zeiritsu), 0) _
                            + Math.RoundDown(
                            (uchiwakeRows(0).ZeikomiTorihikiKingaku _
                            * uchiwakeRows(0).NationalTexRate) _
                            / (uchiwakeRows(0).Zeiritsu + 100), 0)
                        Else
                            '◆税抜額　= 税抜取引金額 ＋ 税抜取引消費税 ＋ 税込取引金額 ＋ 税込取引振替消費税
                            calcResult.Zeinuki = uchiwakeRows(0).ZeinukiTorihikiKingaku _
                             + uchiwakeRows(0).ZeinukiTorihikiShohizei _
                             + uchiwakeRows(0).ZeikomiTorihikiKingaku _
                             + uchiwakeRows(0).ZeikomiTorihikiFurikaeShohizei
                            '◆消費税額　＝　（税抜取引消費税　＋税込取引振替消費税）　×　税率（内、軽減対象分を計算した結果）÷　標準税率
                            calcResult.Zeigaku = Math.RoundDown(
                            (uchiwakeRows(0).ZeinukiTorihikiShohizei _
                            + uchiwakeRows(0).ZeikomiTorihikiFurikaeShohizei) _
                            * (uchiwakeRows(0).NationalTexRate / uchiwakeRows(0).Zeiritsu), 0)
                        End If
                        ' Whichever arm ran has filled calcResult before this single Add, so each
                        ' matched class yields exactly one entry.
                        result.Add(zeiritsuKbn, calcResult)
                    End If
                Next
            Else If basicinfo.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("1") _
                OrElse basicinfo.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("2") Then
                '課税区分が積上げの場合
                For Each zeiritsuKbn In listZeiritsuKbn
                    uchiwakeRows = SelectShohizeiUchiwakeRow(shohizeiUchiwakeInfo,
                                                             shohizeiUchiwakeID,
                                                             zeiritsuKbn)
                    If Not uchiwakeRows.Length = 0 Then
                        Dim calcResult As New ZeinukiResult
                        ' On or before the cutoff, the tax-included part now also counts
                        ' ZeikomiTorihikiFurikaeShohizei. For example, Shohizei 100, Zeikomi 1100,
                        ' Furikae 110, NationalTexRate 7.8 and Zeiritsu 10 give 78 +
                        ' RoundDown(1210 × 7.8 / 110, 0) = 78 + 85 = 163. After the cutoff, the
                        ' else arm taxes only Shohizei + Furikae: RoundDown(210 × 0.78, 0) = 163.
                        ' Both arms use the same four-field Zeinuki.
                        If #9/30/2023# >= zaiDivideJudgementDataRow.DateTo Then
                            '新税率適用後の１仕訳1科目入力（3方向分割判定するため税率が必要）の時
                            '◆税抜額　= 税抜取引金額 ＋ 税抜取引消費税 ＋ 税込取引金額 ＋ 税込取引振替消費税
                            calcResult.Zeinuki = uchiwakeRows(0).ZeinukiTorihikiKingaku _
                                + uchiwakeRows(0).ZeinukiTorihikiShohizei _
                                + uchiwakeRows(0).ZeikomiTorihikiKingaku _
                                + uchiwakeRows(0).ZeikomiTorihikiFurikaeShohizei

                            '◆消費税額　＝　固定資産税原価データの消費税額　
                            '              ※取引の区分が非課税の場合、標準税率の消費税は全額、軽減税率の消費税は（公庫残金額×8/108）
                            calcResult.Zeigaku = Math.RoundDown(
                                uchiwakeRows(0).ZeinukiTorihikiShohizei _
                                * (uchiwakeRows(0).NationalTexRate / uchiwakeRows(0).Zeiritsu), 0) _
                            + Math.RoundDown(
                                ((uchiwakeRows(0).ZeikomiTorihikiKingaku _
                                + uchiwakeRows(0).ZeikomiTorihikiFurikaeShohizei) _
                                * uchiwakeRows(0).NationalTexRate) _
                                / (uchiwakeRows(0).Zeiritsu + 100), 0)
                        Else
                            '◆税抜額　= 税抜取引金額 ＋ 税抜取引消費税 ＋ 税込取引金額 ＋ 税込取引振替消費税
                            calcResult.Zeinuki = uchiwakeRows(0).ZeinukiTorihikiKingaku _
                                + uchiwakeRows(0).ZeinukiTorihikiShohizei _
                                + uchiwakeRows(0).ZeikomiTorihikiKingaku _
                                + uchiwakeRows(0).ZeikomiTorihikiFurikaeShohizei

                            '◆消費税額　＝　（税抜取引消費税　＋　税込取引振替消費税）　×　税率（内、軽減対象分を計算した結果）／　標準税率
                            '              ※取引の区分が非課税の場合、標準税率の消費税は全額、軽減税率の消費税は（公庫残金額×8/108）
                            calcResult.Zeigaku = Math.RoundDown(
                                (uchiwakeRows(0).ZeinukiTorihikiShohizei _
                                + uchiwakeRows(0).ZeikomiTorihikiFurikaeShohizei) _
                                * (uchiwakeRows(0).NationalTexRate / uchiwakeRows(0).Zeiritsu), 0)
                        End If
                        result.Add(zeiritsuKbn, calcResult)
                    End If
                Next
            End If
        End If

        ' Flag values outside those tested fall through to here and return an empty dictionary
        ' rather than raising an error.
        Return result
    End Function

    ''' <summary>
    ''' 消費税通常方式における計上科目消費税内訳算出処理
    ''' </summary>
    ''' <param name="shohizeiUchiwakeInfo">在庫消費税内訳データ</param>
    ''' <param name="shohizeiUchiwakeID">消費税内訳項目ID</param>
    ''' <param name="listZeiritsuKbn">消費税内訳項目に対応した税率の区分リスト</param>
    ''' <returns>消費税内訳項目毎に算出した税抜額と消費税額</returns>
    Private Function ShohizeiUchiwakeID3Sanshutsu(basicinfo As ZaiBasicInfoData,
                                                         shohizeiUchiwakeInfo As CZaiShohizeiUchiwakeInfoData,
                                                         shohizeiUchiwakeID As String,
                                                         listZeiritsuKbn As List(Of String)) As Dictionary(Of String, ZeinukiResult)
        ' Unlike the other two calculators, this one reads neither ShohizeiCalcMethodKbn nor a
        ' judgement row. Only DirectDebitKbn chooses the formula, and no DateTo cutoff applies.
        Dim result As New Dictionary(Of String, ZeinukiResult)
        Dim uchiwakeRows As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow()
        ' "0" uses ZeikomiTorihikiKingaku alone as the tax-included base; "1" and "2" use it plus
        ' ZeikomiTorihikiFurikaeShohizei. Any other value returns an empty dictionary.
        If basicinfo.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("0") Then
            '課税区分が非課税以外の場合
            For Each zeiritsuKbn In listZeiritsuKbn
                uchiwakeRows = SelectShohizeiUchiwakeRow(shohizeiUchiwakeInfo, shohizeiUchiwakeID, zeiritsuKbn)
                If Not uchiwakeRows.Length = 0 Then
                    ' Zeinuki here takes the tax out of the tax-included amount instead of adding
                    ' it, and leaves ZeinukiTorihikiShohizei out. For example, Kingaku 1000 and
                    ' Zeikomi 1100 at Zeiritsu 10 give 1000 + RoundDown(1100 × 100 / 110, 0) =
                    ' 2000. Zeigaku is the two-part sum: Shohizei 100 with NationalTexRate 7.8
                    ' gives 78 + RoundDown(1100 × 7.8 / 110, 0) = 156.
                    Dim calcResult As New ZeinukiResult
                    '◆税抜額　=　固定資産税原価データの税抜取引金額　＋　（税込取引額　÷　（10％税率　＋　100）　×　100）
                    calcResult.Zeinuki = uchiwakeRows(0).ZeinukiTorihikiKingaku _
                        + Math.RoundDown(
                        (uchiwakeRows(0).ZeikomiTorihikiKingaku * 100) _
                        / (uchiwakeRows(0).Zeiritsu + 100), 0)
                    '◆消費税額　＝　固定資産税原価データの消費税額　×　区分消費税額割合
                    calcResult.Zeigaku = Math.RoundDown(
                    uchiwakeRows(0).ZeinukiTorihikiShohizei _
                    * (uchiwakeRows(0).NationalTexRate / uchiwakeRows(0).Zeiritsu), 0) _
                    + Math.RoundDown(
                    (uchiwakeRows(0).ZeikomiTorihikiKingaku _
                    * uchiwakeRows(0).NationalTexRate) _
                    / (uchiwakeRows(0).Zeiritsu + 100), 0)
                    result.Add(zeiritsuKbn, calcResult)
                End If
            Next
        Else If basicinfo.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("1") _
            OrElse basicinfo.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("2") Then
            '課税区分が積上げの場合
            For Each zeiritsuKbn In listZeiritsuKbn
                uchiwakeRows = SelectShohizeiUchiwakeRow(shohizeiUchiwakeInfo, shohizeiUchiwakeID, zeiritsuKbn)
                If Not uchiwakeRows.Length = 0 Then
                    Dim calcResult As New ZeinukiResult
                    ' Summed once so that Zeinuki and Zeigaku use the same tax-included base. For
                    ' example, Zeikomi 1100 plus Furikae 110 gives 1210, so Zeinuki = Kingaku +
                    ' RoundDown(121000 / 110, 0) = Kingaku + 1100, and the second tax part is
                    ' RoundDown(1210 × 7.8 / 110, 0) = 85.
                    Dim totalKingaku As Decimal _
                        = uchiwakeRows(0).ZeikomiTorihikiKingaku + uchiwakeRows(0).ZeikomiTorihikiFurikaeShohizei
                    '◆税抜額　=　固定資産税原価データの税抜取引金額　＋　（税込取引額　÷　（10％税率　＋　100）　×　100）
                    calcResult.Zeinuki = uchiwakeRows(0).ZeinukiTorihikiKingaku _
                    + Math.RoundDown(
                    (totalKingaku * 100) _
                    / (uchiwakeRows(0).Zeiritsu + 100), 0)
                    '◆消費税額　＝　固定資産税原価データの消費税額　×　区分消費税額割合
                    calcResult.Zeigaku = Math.RoundDown(
                        uchiwakeRows(0).ZeinukiTorihikiShohizei _
                        * (uchiwakeRows(0).NationalTexRate / uchiwakeRows(0).Zeiritsu), 0) _
                    + Math.RoundDown(
                        (totalKingaku _
                        * uchiwakeRows(0).NationalTexRate) _
                        / (uchiwakeRows(0).Zeiritsu + 100), 0)
                    result.Add(zeiritsuKbn, calcResult)
                End If
            Next
        End If

        ' Returns an empty dictionary when DirectDebitKbn is not "0", "1" or "2".
        Return result
    End Function

    ''' <summary>
    ''' 消費税通常方式における計上科目消費税内訳算出処理
    ''' </summary>
    ''' <param name="shohizeiUchiwakeInfo">在庫消費税内訳データ</param>
    ''' <param name="shohizeiUchiwakeID">消費税内訳項目ID</param>
    ''' <param name="listZeiritsuKbn">消費税内訳項目に対応した税率の区分リスト</param>
    ''' <returns>消費税内訳項目毎に算出した税抜額と消費税額</returns>
    Private Function ShohizeiKeikasochiSanshutsu(basicinfo As ZaiBasicInfoData,
                                                shohizeiUchiwakeInfo As CZaiShohizeiUchiwakeInfoData,
                                                shohizeiUchiwakeID As String,
                                                listZeiritsuKbn As List(Of String),
                                                zaiDivideJudgementDataRow As CZaiDivideJudgementData.C_ZaiDivideJudgementRow) As Dictionary(Of String, ZeinukiResult)
        ' The formula choice here depends on zaiDivideJudgementDataRow.ShohizeiShoriHoho and
        ' DirectDebitKbn; ShohizeiCalcMethodKbn is not read.
        Dim result As New Dictionary(Of String, ZeinukiResult)
        Dim uchiwakeRows As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow()

        Dim wariai As Decimal  '減価率
        ' The ratio depends only on the breakdown ID. shohizeiUchiwakeID reaches
        ' SelectShohizeiUchiwakeRow as text but is converted with NullReplace.NInt for this
        ' lookup, so it must be numeric text for both to refer to the same ID. IDs that
        ' GetKeikasochiWariai does not list give 1, which leaves the tax unscaled.
        wariai = GetKeikasochiWariai(NullReplace.NInt(shohizeiUchiwakeID))

        ' ShohizeiShoriHoho "1" and "2" apply wariai; "0" and "3" compute tax without it, so the
        ' ratio affects only this first branch.
        If zaiDivideJudgementDataRow.ShohizeiShoriHoho.Equals("1") _
            OrElse zaiDivideJudgementDataRow.ShohizeiShoriHoho.Equals("2") Then
            '消費税処理方法が本則／事業用買上の場合
            If basicinfo.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("0") Then
                '課税区分が非課税以外の場合
                For Each zeiritsuKbn In listZeiritsuKbn
                    uchiwakeRows = SelectShohizeiUchiwakeRow(shohizeiUchiwakeInfo, shohizeiUchiwakeID, zeiritsuKbn)
                    If Not uchiwakeRows.Length = 0 Then
                        ' Rounding happens twice: the base tax is rounded down first, then scaled
                        ' and rounded again. For example, sum 2200, NationalTexRate 7.8 and
                        ' Zeiritsu 10 give 156; with wariai 0.8 (ID 8) the tax is RoundDown(124.8,
                        ' 0) = 124. Rounding only once can differ: an unrounded base of 156.9 ×
                        ' 0.8 would give 125.
                        Dim calcResult As New ZeinukiResult
                        '◆税抜額　=　固定資産税原価データの税抜取引金額　＋　固定資産税原価データの税抜取引消費税　＋　固定資産税原価データの税込取引金額
                        calcResult.Zeinuki = uchiwakeRows(0).ZeinukiTorihikiKingaku _
                        + uchiwakeRows(0).ZeinukiTorihikiShohizei _
                        + uchiwakeRows(0).ZeikomiTorihikiKingaku
                        '◆消費税額　=　（取引の消費税額　×　割合）　×　（税率内、軽減対象分を計算した結果）　×　減価率
                        calcResult.Zeigaku = Math.RoundDown(
                            Math.RoundDown((uchiwakeRows(0).ZeinukiTorihikiKingaku _
                            + uchiwakeRows(0).ZeinukiTorihikiShohizei _
                            + uchiwakeRows(0).ZeikomiTorihikiKingaku) _
                            * uchiwakeRows(0).NationalTexRate _
                            / (100 + uchiwakeRows(0).Zeiritsu), 0) _
                            * wariai, 0)
                        result.Add(zeiritsuKbn, calcResult)
                    End If
                Next
            Else If basicinfo.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("1") _
                OrElse basicinfo.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("2") Then
                '課税区分が積上げの場合
                For Each zeiritsuKbn In listZeiritsuKbn
                    uchiwakeRows = SelectShohizeiUchiwakeRow(shohizeiUchiwakeInfo, shohizeiUchiwakeID, zeiritsuKbn)
                    If Not uchiwakeRows.Length = 0 Then
                        ' The same double rounding, with ZeikomiTorihikiFurikaeShohizei added to
                        ' both sums. For example, 2200 + 110 = 2310 gives RoundDown(2310 × 7.8 /
                        ' 110, 0) = 163, then RoundDown(163 × 0.5, 0) = 81 for an ID whose ratio
                        ' is 0.5.
                        Dim calcResult As New ZeinukiResult
                        '◆税抜額　=　固定資産税原価データの税抜取引金額　＋　固定資産税原価データの税抜取引消費税　＋　固定資産税原価データの税込取引金額　＋　固定資産税原価データの税込取引振替消費税
                        calcResult.Zeinuki = uchiwakeRows(0).ZeinukiTorihikiKingaku _
                            + uchiwakeRows(0).ZeinukiTorihikiShohizei _
                            + uchiwakeRows(0).ZeikomiTorihikiKingaku _
                            + uchiwakeRows(0).ZeikomiTorihikiFurikaeShohizei
                        '◆消費税額　=　（（取引の消費税額　＋　取引の振替消費税額）　×　割合）　×　（税率内、軽減対象分を計算した結果）　×　減価率
                        calcResult.Zeigaku = Math.RoundDown(
                            Math.RoundDown(((uchiwakeRows(0).ZeinukiTorihikiKingaku _
                            + uchiwakeRows(0).ZeinukiTorihikiShohizei _
                            + uchiwakeRows(0).ZeikomiTorihikiKingaku _
                            + uchiwakeRows(0).ZeikomiTorihikiFurikaeShohizei) _
                            * uchiwakeRows(0).NationalTexRate _
                            / (100 + uchiwakeRows(0).Zeiritsu)), 0) _
                            * wariai, 0)
                        result.Add(zeiritsuKbn, calcResult)
                    End If
                Next
            End If
        Else If zaiDivideJudgementDataRow.ShohizeiShoriHoho.Equals("0") _
         OrElse zaiDivideJudgementDataRow.ShohizeiShoriHoho.Equals("3") Then
            '消費税処理方法が別掲計算／簡易課税の場合
            If basicinfo.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("0") Then
                '課税区分が非課税以外の場合
                For Each zeiritsuKbn In listZeiritsuKbn
                    uchiwakeRows = SelectShohizeiUchiwakeRow(shohizeiUchiwakeInfo, shohizeiUchiwakeID, zeiritsuKbn)
                    If Not uchiwakeRows.Length = 0 Then
                        Dim calcResult As New ZeinukiResult
                        ' Both arms here compute the same Zeinuki and Zeigaku, so DateTo does not
                        ' change the result in this branch. Tax is (ZeinukiTorihikiShohizei +
                        ' ZeikomiTorihikiFurikaeShohizei) × (NationalTexRate / Zeiritsu), rounded
                        ' down; e.g. (100 + 50) × 0.78 = 117. Zeinuki includes the transfer field
                        ' even under DirectDebitKbn "0".
                        If #9/30/2023# >= zaiDivideJudgementDataRow.DateTo Then
                            '新税率適用後の１仕訳1科目入力（3方向分割判定するため税率が必要）の時
                            '◆税抜額　=　固定資産税原価データの税抜取引金額　＋　固定資産税原価データの税抜取引消費税　＋　固定資産税原価データの税込取引金額　＋　固定資産税原価データの税込取引振替消費税
                            calcResult.Zeinuki = uchiwakeRows(0).ZeinukiTorihikiKingaku _
                            + uchiwakeRows(0).ZeinukiTorihikiShohizei _
                            + uchiwakeRows(0).ZeikomiTorihikiKingaku _
                            + uchiwakeRows(0).ZeikomiTorihikiFurikaeShohizei
                            '◆消費税額　=　（取引の消費税額　＋　取引の振替消費税額）　×　割合（1）　×　（税率内、軽減対象分を計算した結果）　÷　（標準税率）
                            calcResult.Zeigaku = Math.RoundDown(
                            (uchiwakeRows(0).ZeinukiTorihikiShohizei _
                            + uchiwakeRows(0).ZeikomiTorihikiFurikaeShohizei) _
                            * (uchiwakeRows(0).NationalTexRate / uchiwakeRows(0).Zeiritsu), 0)
                        Else
                            '◆税抜額　=　固定資産税原価データの税抜取引金額　＋　固定資産税原価データの税抜取引消費税　＋　固定資産税原価データの税込取引金額　＋　固定資産税原価データの税込取引振替消費税
                            calcResult.Zeinuki = uchiwakeRows(0).ZeinukiTorihikiKingaku _
                            + uchiwakeRows(0).ZeinukiTorihikiShohizei _
                            + uchiwakeRows(0).ZeikomiTorihikiKingaku _
                            + uchiwakeRows(0).ZeikomiTorihikiFurikaeShohizei
                            '◆消費税額　※取引の区分が非課税の場合、標準税率の消費税は全額、軽減税率の消費税は（公庫残金額×8/108）
                            '◆消費税額　=　（取引の消費税額　＋　取引の振替消費税額）　×　割合（1）　×　（税率内、軽減対象分を計算した結果）　÷　（標準税率）
                            calcResult.Zeigaku = Math.RoundDown(
                            (uchiwakeRows(0).ZeinukiTorihikiShohizei _
                            + uchiwakeRows(0).ZeikomiTorihikiFurikaeShohizei) _
                            * (uchiwakeRows(0).NationalTexRate / uchiwakeRows(0).Zeiritsu), 0)
                        End If
                        result.Add(zeiritsuKbn, calcResult)
                    End If
                Next
            Else If basicinfo.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("1") _
                OrElse basicinfo.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("2") Then
                '課税区分が積上げの場合
                For Each zeiritsuKbn In listZeiritsuKbn
                    uchiwakeRows = SelectShohizeiUchiwakeRow(shohizeiUchiwakeInfo, shohizeiUchiwakeID, zeiritsuKbn)
                    If Not uchiwakeRows.Length = 0 Then
                        Dim calcResult As New ZeinukiResult
                        ' As in the DirectDebitKbn "0" branch above, both arms are identical, and
                        ' they also match that branch. Under ShohizeiShoriHoho "0"/"3", the
                        ' figures therefore depend only on the row values, provided DirectDebitKbn
                        ' is "0", "1" or "2".
                        If #9/30/2023# >= zaiDivideJudgementDataRow.DateTo Then
                            '新税率適用後の１仕訳1科目入力（3方向分割判定するため税率が必要）の時
                            '◆税抜額　=　固定資産税原価データの税抜取引金額　＋　固定資産税原価データの税抜取引消費税　＋　固定資産税原価データの税込取引金額　＋　固定資産税原価データの税込取引振替消費税
                            calcResult.Zeinuki = uchiwakeRows(0).ZeinukiTorihikiKingaku _
                                + uchiwakeRows(0).ZeinukiTorihikiShohizei _
                                + uchiwakeRows(0).ZeikomiTorihikiKingaku _
                                + uchiwakeRows(0).ZeikomiTorihikiFurikaeShohizei
                            '◆消費税額　=　（取引の消費税額　＋　取引の振替消費税額）　×　割合（1）　×　（税率内、軽減対象分を計算した結果）　÷　（標準税率）
                            '              ※取引の区分が非課税の場合、標準税率の消費税は全額、軽減税率の消費税は（公庫残金額×8/108）
                            calcResult.Zeigaku = Math.RoundDown(
                                (uchiwakeRows(0).ZeinukiTorihikiShohizei _
                                + uchiwakeRows(0).ZeikomiTorihikiFurikaeShohizei) _
                                * (uchiwakeRows(0).NationalTexRate / uchiwakeRows(0).Zeiritsu), 0)
                        Else
                            '◆税抜額　=　固定資産税原価データの税抜取引金額　＋　固定資産税原価データの税抜取引消費税　＋　固定資産税原価データの税込取引金額　＋　固定資産税原価データの税込取引振替消費税
                            calcResult.Zeinuki = uchiwakeRows(0).ZeinukiTorihikiKingaku _
                                + uchiwakeRows(0).ZeinukiTorihikiShohizei _
                                + uchiwakeRows(0).ZeikomiTorihikiKingaku _
                                + uchiwakeRows(0).ZeikomiTorihikiFurikaeShohizei
                            '◆消費税額　=　（取引の消費税額　＋　取引の振替消費税額）　×　割合（1）　×　（税率内、軽減対象分を計算した結果）　÷　（標準税率）
                            '              ※取引の区分が非課税の場合、標準税率の消費税は全額、軽減税率の消費税は（公庫残金額×8/108）
                            calcResult.Zeigaku = Math.RoundDown(
                                (uchiwakeRows(0).ZeinukiTorihikiShohizei _
                                + uchiwakeRows(0).ZeikomiTorihikiFurikaeShohizei) _
                                * (uchiwakeRows(0).NationalTexRate / uchiwakeRows(0).Zeiritsu), 0)
                        End If
                        result.Add(zeiritsuKbn, calcResult)
                    End If
                Next
            End If
        End If

            ' Returns an empty dictionary when ShohizeiShoriHoho is not "0" to "3" or
            ' DirectDebitKbn is not "0" to "2".
            Return result
    End Function

    Private Function GetKeikasochiWariai(shohizeiUchiwakeID As Integer) As Decimal

        ' Maps a breakdown ID to the share of tax that ShohizeiKeikasochiSanshutsu keeps. The
        ' initial 1 is returned for every ID that no case lists.
        Dim wariai As Decimal = 1
        '消費税内訳ＩＤに対応する計上科目状況のある固定資産の減価率を設定する。

        Select Case shohizeiUchiwakeID

            ' Each of the four cases lists eight IDs, and no ID appears in two cases, so case
            ' order does not matter. The D suffix keeps the ratios exact Decimal values. Example:
            ' ID 87 yields 0.8, so a base tax of 156 becomes RoundDown(124.8, 0) = 124 in the
            ' caller.
            Case 8, 9, 86, 87, 88, 89, 90, 91
                ' 機械及び装置　２年償却資産（耐用年数：９～１０年）	    80%に対する割合＝8/10
                ' 器具及び備品　２年償却資産（耐用年数：６～７年 他）	    80%に対する割合＝8/10
                ' リース資産	    耐用年数　１０年以上	80%に対する割合＝8/10
                ' リース資産	    耐用年数　９年以下	 80%に対する割合＝8/10
                '構築物	2年償却資産（耐用年数：１１～２０年）	80%に対する割合＝8/10
                '建物・建物付属設備　2年償却資産(耐用年数：１１～１６年28未満)	80%に対する割合＝8/10
                '建物・建物付属設備　2年償却資産(耐用年数：１７年以上)	80%に対する割合＝8/10
                wariai = 0.8D
            ' Ratio 0.7: a base tax of 156 becomes RoundDown(109.2, 0) = 109.
            Case 12, 13, 98, 99, 100, 101, 102, 103

                'リース資産	耐用年数　１１～１９年	80%に対する割合＝7/10
                'リース資産	耐用年数  ２０年以上	80%に対する割合＝7/10
                '２年償却２０年後開始資産で購入年度の３年後１月１日となる場合
                wariai = 0.7D
            ' Ratio 0.5: a base tax of 156 becomes 78.
            Case 10, 11, 92, 93, 94, 95, 96, 97

                ' 構築物	定期償却資産（耐用年数：６年以上１０年未満）	50%に対する割合＝5/10
                '構築物	定期償却資産（耐用年数：２１年以上）	50%に対する割合＝5/10
                'リース資産	耐用年数　９年	50%に対する割合＝5/10
                'リース資産	耐用年数　５年以上８年以下50%に対する割合＝5/10
                wariai = 0.5D
            ' Ratio 0.3: a base tax of 156 becomes RoundDown(46.8, 0) = 46.
            Case 14, 15, 104, 105, 106, 107, 108, 109
                ' 構築物	        定期償却資産（耐用年数：６年未満）	    30%に対する割合＝3/10
                'リース資産	    耐用年数　４年以下	30%に対する割合＝3/10
                wariai = 0.3D
        End Select
        Return wariai
    End Function

    ''' <summary>
    ''' 引数情報と一致する消費税内訳データのレコードを取得します。
    ''' </summary>
    ''' <returns>引数情報と一致する消費税内訳データのレコード群</returns>
    Private Function SelectShohizeiUchiwakeRow(shohizeiUchiwakeInfo As CZaiShohizeiUchiwakeInfoData, shohizeiUchiwakeID As String,
                                         zeiritsuKbn As String) As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow()
        ' DataTable.Select filters rows by expression. shohizeiUchiwakeID is spliced in unquoted,
        ' so it must be numeric text to form a valid comparison, while zeiritsuKbn is quoted as a
        ' string, and only GyoKbn 1 rows match. No match yields an empty array, which callers test
        ' through Length. The cast to the typed row array lets callers read the typed columns.
        Return CType(shohizeiUchiwakeInfo.C_ZaiShohizeiUchiwakeInfo.Select(
                                    "ShohizeiUchiwakeID = " & shohizeiUchiwakeID _
                                    & " AND ZeiritsuKbn = '" & zeiritsuKbn & "' AND GyoKbn = 1"),
                     CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow())
    End Function

    ''' <summary>
    ''' 引数情報から算出する消費税額の合計を取得します。
    ''' </summary>
    Private Function GetKokuzeiSum(shohizeiUchiwakeInfo As CZaiShohizeiUchiwakeInfoData,
                                   zeiritsuKbn As String) As Decimal
        ' Totals ZeinukiTorihikiShohizei over GyoKbn 1 rows whose ShohizeiUchiwakeID is 80, 81 or
        ' 82 and whose ZeiritsuKbn matches; rows with other IDs are excluded. DataTable.Compute
        ' yields DBNull when no row qualifies, and that result passes through NullReplace.NDec
        ' before it is returned as Decimal. Example: rows 80 and 82 holding 30 and 20 give 50.
        Return NullReplace.NDec(shohizeiUchiwakeInfo.C_ZaiShohizeiUchiwakeInfo.Compute(
                          "sum(ZeinukiTorihikiShohizei)",
                          String.Format("ShohizeiUchiwakeID in({0},{1},{2}) AND ZeiritsuKbn = '{3}' AND GyoKbn = 1", CStr(80), CStr(81), CStr(82), zeiritsuKbn)))
    End Function

    ''' <summary>
    ''' Appends one GyoKbn 1 row under ShohizeiUchiwakeID 3 carrying the given rate fields and tax
    ''' amount. A later SelectShohizeiUchiwakeRow call for ID 3 with the same ZeiritsuKbn therefore
    ''' finds it.
    ''' </summary>
    Private Sub AddKazeiKamotsuKokuzeiRecord(shohizeiUchiwakeInfo As CZaiShohizeiUchiwakeInfoData,
                                             zeiritsu As Integer,
                                             zeritsuKbn As String,
                                             nationalTexRate As Decimal,
                                             isReducedTax As Boolean,
                                             zeigaku As Decimal)
        ' NewC_ZaiShohizeiUchiwakeInfoRow creates a detached row with the table's schema. It joins
        ' the table, and becomes visible to Select and Compute, only at the Add below.
        Dim row As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow _
                            = shohizeiUchiwakeInfo.C_ZaiShohizeiUchiwakeInfo.NewC_ZaiShohizeiUchiwakeInfoRow()
        ' The row has ID 3, so GetKokuzeiSum, which sums only IDs 80 to 82, never counts it.
        row.ShohizeiUchiwakeID = 3
        row.Zeiritsu = zeiritsu
        ' The zeritsuKbn argument becomes the ZeiritsuKbn that SelectShohizeiUchiwakeRow later
        ' filters on.
        row.ZeiritsuKbn = zeritsuKbn
        row.NationalTexRate = nationalTexRate
        row.IsReducedTax = isReducedTax
        row.GyoKbn = 1
        ' zeigaku is stored in Shohizeigaku, not ZeinukiTorihikiShohizei, so none of the formulas
        ' above, which read ZeinukiTorihikiShohizei, include it.
        row.Shohizeigaku = zeigaku
        shohizeiUchiwakeInfo.C_ZaiShohizeiUchiwakeInfo.AddC_ZaiShohizeiUchiwakeInfoRow(row)
    End Sub
End Class
