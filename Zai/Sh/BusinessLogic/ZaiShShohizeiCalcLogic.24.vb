' Computes the general-taxation consumption tax schedules for one client and returns what the tax
' subsystem makes of them. Voucher totals are summed per column, tax code and rate code by
' TotalShohizeiDenpyoCalc. They are converted with rate-specific multipliers and divisors and
' written into row 0 of each schedule table in a dataset first fetched from and initialised by the
' subsystem. The sales ratio and its below-95% flag are worked out before any schedule row is
' touched, because every schedule reads them. Copies of the client info, base table and schedule
' tables then go to the subsystem's IppanAll step, and copies of its output are packed into a
' ZaiShHonsokuCalcData.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Math
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports Jalnorex.Ixvorio.Zai.Sh.DataAccess


Partial Public Class ZaiShShohizeiCalcLogic
    Inherits BusinessLogicBase


#Region "10 一般 消費税計算"
    ''' <summary>
    ''' 10% 一般 消費税計算処理
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト情報</param>
    ''' <param name="totalShohizeiDenpyoKekkaInfoData">消費税伝票結果情報データ(再計算しない)</param>
    ''' <param name="shinkokushoKbn">申告書区分</param>
    ''' <param name="fromMonth">選択開始月</param>
    ''' <param name="toMonth">選択終了月</param>
    ''' <param name="isZeigakuOutput">消費税額を表示するか否か</param>
    ''' <param name="shohizeiBaseTable">消費税基本テーブル</param>
    ''' <param name="shzUserContext">消費税・計算処理向けユーザーコンテキスト情報</param>
    ''' <returns>本則課税 計算結果データ</returns>
    Public Function Honsoku10PerCalc(ByVal userContext As UserContextData, ByVal totalShohizeiDenpyoKekkaInfoData As CZaiTotalShohizeiDenpyoKekkaInfoData, ByVal shinkokushoKbn As Integer, ByVal fromMonth As Integer, ByVal toMonth As Integer, ByVal isZeigakuOutput As Boolean, ByVal shohizeiBaseTable As DataTable, ByVal shzUserContext As UserContextData) As ZaiShHonsokuCalcData

        ' The schedules are filled in turn: 付表2-2, 付表2-1, 付表1-2, 付表1-1 and then the main form,
        ' which are handed to the tax subsystem. Each schedule is recomputed from the voucher
        ' totals. What passes between them is tmpAmount, tmpJogaiAmou, the two method flags
        ' and the sales ratio. Row 0 of the client info must exist, and its KazeiKbn is forced
        ' to "2" before it goes into the subsystem input.
        Dim komonsakiInfoData As CmmKomonsakiInfoData = New CmmKomonsakiInfoDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
        '消費税区分は「2」にする
        komonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn = "2"

        ' Row 0 must exist. Its ShohizeiCalcMethodKbn chooses the stacked or non-stacked
        ' method separately for sales and for purchases.
        Dim zaiBasicInfoData As ZaiBasicInfoData = New ZaiBasicInfoDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
        ' This data may be empty; its row count is checked before it is used on the main form.
        Dim zaiZenkiZenzenkiShohizeigakuData As ZaiZenkiZenzenkiShohizeigakuData = New ZaiZenkiZenzenkiShohizeigakuDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, "3", Nothing, Nothing, 0)
        ' The rate data is only handed to GetZeiritsuKbn, which turns each percentage into the
        ' rate code used by every later filter and dictionary key.
        Dim zaiZeiritsuData As ZaiZeiritsuData = New ZaiZeiritsuDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

        '消費税用DSに基本テーブルをセットする
        Dim DsShz10PerIppan As DataSet = Me.GetShohizeiSubSystemData(shzUserContext, AssemblyNameBaseShzBL, "ShzZaimuLogic", "GetShzTableIppan")
        ' The init runs on the freshly fetched tables. The base table is then cleared and
        ' refilled from shohizeiBaseTable, so only the caller's base rows reach the subsystem.
        Me.InitShz10PerIppanData(shzUserContext, DsShz10PerIppan)

        '基本テーブルクリア
        DsShz10PerIppan.Tables.Item(TableNameShzBase).Clear()
        '基本テーブルセット(消費税用DSに設定)
        DsShz10PerIppan.Merge(shohizeiBaseTable)

        '課税期間
        DsShz10PerIppan = SetKazeiKikan(userContext, True, DsShz10PerIppan, shinkokushoKbn, fromMonth, toMonth)

        '売上の消費税額を積上げ計算方式で算出するか否か
        Dim isShohizeiSanshutsuParamUriage As Boolean = Me.IsUriageShohizeiSanshutsuTsumiageKeisanHosiki(zaiBasicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn)
        '仕入の消費税額を積上げ計算方式で算出するか否か
        Dim isShohizeiSanshutsuParamShiire As Boolean = Me.IsShiireShohizeiSanshutsuTsumiageKeisanHosiki(zaiBasicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn)

        ' These five values are only passed to GetZeiritsuKbn. None of them is used later as a
        ' multiplier, because the multipliers below are written out as literals for each rate.
        Const zeiritsuNumber3 As Decimal = 3   '税率3%
        Const zeiritsuNumber5 As Decimal = 5   '税率5%
        Const zeiritsuNumber8 As Decimal = 8   '税率8%
        Const onlyKeigenZeiritsuNumber8 As Decimal = 8   '軽減税率8%
        Const zeiritsuNumber10 As Decimal = 10  '税率10%

        '税率区分コードの取得
        Dim zeiritsuKbn3 As String = Me.GetZeiritsuKbn(userContext, zaiZeiritsuData, zeiritsuNumber3, False)                        '税率区分-3%
        ' The 3% and 5% codes matter only for 1DA and 2DA, for the columns A and B of 付表2-2 and
        ' 付表1-2, and for the article totals in tmpJogaiAmou.
        Dim zeiritsuKbn5 As String = Me.GetZeiritsuKbn(userContext, zaiZeiritsuData, zeiritsuNumber5, False)                        '税率区分-5%
        ' The standard 8% code also selects the rows read into the 付表2-2 work dictionary and
        ' filters the specified-purchase totals written to 付表1-2.
        Dim zeiritsuKbn8 As String = Me.GetZeiritsuKbn(userContext, zaiZeiritsuData, zeiritsuNumber8, False)                        '税率区分-8%
        ' 8% and reduced 8% share the number 8; only the Boolean passed to GetZeiritsuKbn
        ' tells them apart.
        Dim zeiritsuKbn8Keigen As String = Me.GetZeiritsuKbn(userContext, zaiZeiritsuData, onlyKeigenZeiritsuNumber8, True)    '税率区分-8%(軽減)
        ' The 10% code and the reduced 8% code drive 付表2-1 and 付表1-1. Only the 10% code filters
        ' the specified-purchase totals on those two schedules.
        Dim zeiritsuKbn10 As String = Me.GetZeiritsuKbn(userContext, zaiZeiritsuData, zeiritsuNumber10, False)                      '税率区分-10%

        ' 計算作業用金額リスト
        '1DA-5DA:課税売上高(税抜)の各税率ごとの計算結果
        '6DA    :30F-31F
        '7DA    :32F-33F
        '8DA    :34F-35F+36Fの5%
        '9DA    :課税売上割合（％）※100%を超える場合、100になります。
        Dim tmpAmount As New Dictionary(Of String, Decimal) From {
            {"1DA", 0D},
            {"2DA", 0D},
            {"3DA", 0D},
            {"4DA", 0D},
            {"5DA", 0D},
            {"6DA", 0D},
            {"7DA", 0D},
            {"8DA", 0D},
            {"9DA", 0D}
        }

        '条文番号ごとのその他金額
        Dim tmpJogaiAmou As New Dictionary(Of String, Decimal) From {
            {"30F", 0D},
            {"31F", 0D},
            {"32F", 0D},
            {"33F", 0D},
            {"34F", 0D},
            {"35F", 0D},
            {"36F", 0D},
            {"81F", 0D},
            {"82F", 0D}
        }
        ' Each article's SonotaKingakku is summed over all five rate codes, so tmpJogaiAmou
        ' holds one figure per article whatever the rate. If two rate codes came back equal,
        ' that code's amounts would be counted twice.
        For Each kazeiKbn In New String() {zeiritsuKbn3, zeiritsuKbn5, zeiritsuKbn8, zeiritsuKbn8Keigen, zeiritsuKbn10}
            ' Every article number here must have a matching "F" key in tmpJogaiAmou. The += reads
            ' the entry before writing it, so a number without a key throws KeyNotFoundException.
            For Each jo In New Integer() {30, 31, 32, 33, 34, 35, 36, 81, 82}
                ' The article number goes in as a single code string and only the SonotaKingakku
                ' column is summed. With 200,000 at 8% and 300,000 at 10% for article 30, the 30F
                ' entry ends at 500,000.
                tmpJogaiAmou($"{jo}F") += Me.TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", jo.ToString, kazeiKbn)
            Next
        Next

        '課税売上高の計算 ※キー：計算作業用金額リストのキー、値：税率区分
        Dim tmpShohizeiGakuKari As New Dictionary(Of String, String) From {
            {"1DA", zeiritsuKbn3},        '3%
            {"2DA", zeiritsuKbn5},        '5%
            {"3DA", zeiritsuKbn8},        '8%
            {"4DA", zeiritsuKbn8Keigen},  '8%(軽減)
            {"5DA", zeiritsuKbn10}        '10%
            }

        '税込金額から税抜金額を求める割合
        Dim dicChihoRate As New Dictionary(Of String, Decimal) From {
            {"1DA", 103},
            {"2DA", 105},
            {"3DA", 108},
            {"4DA", 108},
            {"5DA", 110}
        }

        ' chihoRate is 100 plus the rate, so at 10% the tax-excluded amount is the
        ' tax-included amount × 100 / 110.
        For Each key In tmpShohizeiGakuKari.Keys

            ' Both results are declared inside the loop, so each rate starts from zero and nothing
            ' carries over from the previous key.
            Dim tmpShohizeiGakuKariAns As Decimal = 0
            Dim tmpShohizeiGakuKashiAns As Decimal = 0
            ' dicChihoRate must hold every key of tmpShohizeiGakuKari, otherwise this lookup
            ' throws KeyNotFoundException.
            Dim chihoRate As Decimal = dicChihoRate(key)

            ' work is the rate code that filters every total in this iteration. The tax codes
            ' KazeiUriageKazeiKbn6Shu and TaikaHenkanKazeiKbn6Shu choose the sales and the returns
            ' that are read at that rate.
            Dim work As String = tmpShohizeiGakuKari(key)

            ' The flag comes from ShohizeiCalcMethodKbn of basic-info row 0 and is fixed for the
            ' whole method, so every rate here, and the sales columns of 付表1-2 and 付表1-1, follow
            ' the same sales method.
            If isShohizeiSanshutsuParamUriage Then

                ' Under the stacked method only tax-included totals are converted (×100 /
                ' rate, rounded down), and tax-excluded totals are added as they are. Recorded
                ' tax amounts stay out of the base. Example at 10%: 110,000 tax-included plus
                ' 50,000 tax-excluded gives 100,000 + 50,000 = 150,000.
                tmpShohizeiGakuKariAns = RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiUriageKazeiKbn6Shu, work) * 100) / chihoRate, 0) _
                + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", KazeiUriageKazeiKbn6Shu, work)
            Else

                ' Under the non-stacked method all three columns are summed first and
                ' converted once. The same vouchers plus their 5,000 tax give 165,000 × 100 /
                ' 110 = 150,000.
                tmpShohizeiGakuKariAns = RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiUriageKazeiKbn6Shu, work) _
                + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", KazeiUriageKazeiKbn6Shu, work) _
                + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", KazeiUriageKazeiKbn6Shu, work)) * 100 / chihoRate, 0)
            End If

            ' Returns always use the summed-then-converted form, whichever method the sales
            ' use.
            tmpShohizeiGakuKashiAns = RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TaikaHenkanKazeiKbn6Shu, work) _
            + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", TaikaHenkanKazeiKbn6Shu, work) _
            + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TaikaHenkanKazeiKbn6Shu, work)) * 100 / chihoRate, 0)

            ' The net after returns is not clamped. A rate with more returns than sales gives
            ' a negative figure, which lowers the ratio's numerator.
            tmpAmount(key) = tmpShohizeiGakuKariAns - tmpShohizeiGakuKashiAns

        Next
        ' The helper dictionaries are emptied and released once the rate totals are in tmpAmount.
        ' Nothing later reads them, so code added below this point must build its own lookup.
        dicChihoRate.Clear()
        dicChihoRate = Nothing
        tmpShohizeiGakuKari.Clear()
        tmpShohizeiGakuKari = Nothing


        ' With a 30F of 500,000 and a 31F of 20,000, 6DA is 480,000. No rate conversion is
        ' applied, because the SonotaKingakku sums were already taken over every rate code.
        tmpAmount("6DA") = tmpJogaiAmou("30F") - tmpJogaiAmou("31F")

        ' 7DA is built the same way from 32F and 33F, with no 5% share like the one 8DA takes from
        ' 36F.
        tmpAmount("7DA") = tmpJogaiAmou("32F") - tmpJogaiAmou("33F")

        ' Only 5% of 36F counts, rounded down. A 36F of 1,000,010 adds 50,000 (50,000.5
        ' rounded down).
        tmpAmount("8DA") = (tmpJogaiAmou("34F") - tmpJogaiAmou("35F")) + RoundDown(tmpJogaiAmou("36F") * 0.05D, 0)

        '課税売上割合（％）※100%を超える場合、100になります。
        Dim kazeiUriageWariai As Decimal = 0
        ' This is the numerator of the ratio; the denominator adds 8DA. Both are tax-excluded
        ' yen.
        Dim tmpZenkei As Decimal = tmpAmount("1DA") _
        + tmpAmount("2DA") _
        + tmpAmount("3DA") _
        + tmpAmount("4DA") _
        + tmpAmount("5DA") _
        + tmpAmount("6DA") _
        + tmpAmount("7DA")
        ' Example: rate totals of 900,000, with 6DA and 7DA at zero and an 8DA of 100,000, give a
        ' numerator of 900,000 over a denominator of 1,000,000.
        Dim tmpKazeiUriageKash As Decimal = tmpZenkei + tmpAmount("8DA")

        ' The ratio is 0 when both totals are zero or negative. It is 100 when the numerator
        ' is positive and the denominator is zero or negative, which a negative 8DA can cause.
        ' It is 0 when only the numerator is zero or negative. Because of these cases the
        ' division below never divides by zero.
        If tmpZenkei <= 0 AndAlso tmpKazeiUriageKash <= 0 Then
            ' Example: a period with no taxable sales at all leaves both totals at 0, so the ratio
            ' is 0.
            kazeiUriageWariai = 0
        ElseIf 0 < tmpZenkei AndAlso tmpKazeiUriageKash <= 0 Then
            ' Example: rate totals of 500,000 and an 8DA of −600,000 give a denominator of
            ' −100,000, so the ratio is set to 100.
            kazeiUriageWariai = 100
        ElseIf tmpZenkei <= 0 AndAlso 0 < tmpKazeiUriageKash Then
            ' Example: a numerator of −50,000 with an 8DA of 60,000 gives a denominator of 10,000,
            ' and the ratio is 0.
            kazeiUriageWariai = 0
        Else
            ' RoundDown keeps two decimals, so 950,000 over 1,000,003 gives 94.9997 and then
            ' 94.99, not 95.00. The cap to 100 matters when 8DA is negative and the
            ' denominator falls below the numerator.
            kazeiUriageWariai = RoundDown((tmpZenkei / tmpKazeiUriageKash) * 100, 2)
            ' Values of 100 or less, including exactly 100, pass through unchanged. Only a ratio
            ' above 100 is cut back.
            kazeiUriageWariai = If(100 < kazeiUriageWariai, 100, kazeiUriageWariai)
        End If
        ' 9DA only records the ratio in the work list. The below-95 flag and IsZengakuKojo read
        ' kazeiUriageWariai itself.
        tmpAmount("9DA") = kazeiUriageWariai

        ' The test is strictly below 95, so a ratio of exactly 95.00 leaves the flag False.
        ' While it is False, every specified-purchase figure (codes 42/43, 52/53, 62/63 and
        ' the TokuteiShiire/TokuteiHenkan totals) stays zero on all schedules.
        Dim isKazeiKbn9Ten As Boolean = kazeiUriageWariai < 95 '課税売上割合が95%未満か否か

        ' 付表２－２
        Dim dr10Shz10PerFhyo2_2Ippan As DataRow = DsShz10PerIppan.Tables("T_Shz10PerFhyo2_2Ippan").Rows(0)
        ' Every code that the Select Case below can store has a key here, seeded at zero. Later
        ' reads of 42F or 45A therefore return zero when no 8% row carried that code.
        Dim tmpAmountFhyo22 As New Dictionary(Of String, Decimal) From {
            {"42F", 0D},
            {"43F", 0D},
            {"52F", 0D},
            {"53F", 0D},
            {"62F", 0D},
            {"63F", 0D},
            {"45A", 0D},
            {"55A", 0D},
            {"65A", 0D},
            {"45C", 0D},
            {"55C", 0D},
            {"65C", 0D},
            {"46C", 0D},
            {"56C", 0D},
            {"66C", 0D}
         }

        ' String.Equals with an Object argument is True only for a String of the same value,
        ' so rows whose ZeiritsuKbn is DBNull are skipped. Only the standard 8% code matches,
        ' so reduced-rate 8% rows are not read here.
        Dim Fhyo22Rows() As DataRow = totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.AsEnumerable.Where(Function(p) zeiritsuKbn8.Equals(p("ZeiritsuKbn"))).ToArray
        ' An empty match gives an empty array, and the loop then leaves every entry at zero.
        If Fhyo22Rows IsNot Nothing Then
            For Each tmpRow In Fhyo22Rows
                ' KazeiKbn is read through NullReplace.NInt so that it can be compared with the
                ' integer Case lists. Codes outside the three lists are ignored.
                Dim kazeiKbn As Integer = NullReplace.NInt(tmpRow("KazeiKbn"))
                Select Case kazeiKbn
                    Case 42, 43, 52, 53, 62, 63
                        ' This is plain assignment, not addition. If several 8% rows share a
                        ' KazeiKbn, only the last row's amount is kept. The 10% side of 付表2-1
                        ' instead sums every row through TotalShohizeiDenpyoCalc.
                        tmpAmountFhyo22(kazeiKbn & "F") = NullReplace.NDec(tmpRow("SonotaKingakku"))
                    ' For 45, 55 and 65 both the tax-included amount and the tax amount are kept,
                    ' because 13C converts the two with different divisors, 108 and 8.
                    Case 45, 55, 65
                        tmpAmountFhyo22(kazeiKbn & "A") = NullReplace.NDec(tmpRow("ZeikomiKingaku")) '税込金額
                        tmpAmountFhyo22(kazeiKbn & "C") = NullReplace.NDec(tmpRow("ZeigakuKingaku")) '税額金額
                    ' For 46, 56 and 66 only the tax amount is kept, and 13C adds it without
                    ' conversion.
                    Case 46, 56, 66
                        tmpAmountFhyo22(kazeiKbn & "C") = NullReplace.NDec(tmpRow("ZeigakuKingaku")) '税額金額
                End Select
            Next
        End If
        ' The sales flags 1A to 1C and the net-purchase flags 9A to 9C are all given True by the
        ' call below.
        Dim colNames() As String = New String() {
            "Fhyo2_2Kingaku1AKbn",                        '1A区分
            "Fhyo2_2Kingaku1BKbn",                        '1B区分
            "Fhyo2_2Kingaku1CKbn",                        '1C区分
            "Fhyo2_2Kingaku9AKbn",                        '9A区分
            "Fhyo2_2Kingaku9BKbn",                        '9B区分
            "Fhyo2_2Kingaku9CKbn"                         '9C区分
        }
        ' The row, the column list and one Boolean are passed together, so every listed flag
        ' receives the same value.
        Me.SetColumnBoolValuesAll(dr10Shz10PerFhyo2_2Ippan, colNames, True)

        ' colNames is given a new array. The earlier list has already been applied, so the values
        ' it set stand.
        colNames = {
            "Fhyo2_2Kingaku23AKbn",                       '23A区分
            "Fhyo2_2Kingaku23BKbn",                       '23B区分
            "Fhyo2_2Kingaku23CKbn",                       '23C区分
            "Fhyo2_2Kingaku24AKbn",                       '24A区分
            "Fhyo2_2Kingaku24BKbn",                       '24B区分
            "Fhyo2_2Kingaku24CKbn"                        '24C区分
        }

        ' The flags for columns 23 and 24, A to C, are all set False.
        Me.SetColumnBoolValuesAll(dr10Shz10PerFhyo2_2Ippan, colNames, False)
        ' Only the 3%, 5% and 8% sales belong on 付表2-2; 4DA and 5DA are written to 付表2-1.
        dr10Shz10PerFhyo2_2Ippan("Fhyo2_2Kingaku1A") = tmpAmount("1DA")
        ' Each column takes the net after returns from the sales loop, so a rate whose returns
        ' exceed its sales shows a negative figure here.
        dr10Shz10PerFhyo2_2Ippan("Fhyo2_2Kingaku1B") = tmpAmount("2DA")
        dr10Shz10PerFhyo2_2Ippan("Fhyo2_2Kingaku1C") = tmpAmount("3DA")

        '税率区分ごとの列名(末尾)
        Dim tmpShzGakuKari2 As New Dictionary(Of String, String) From {
            {zeiritsuKbn3, "A"},        '3%
            {zeiritsuKbn5, "B"},        '5%
            {zeiritsuKbn8, "C"}         '8%
            }

        ' 控除を乗じる率Dictionaryを作成
        ' Value(0)：乗じる税率
        ' Value(1)：税込金額を割る率
        Dim dicKojoKake2 As New Dictionary(Of String, Decimal()) From {
            {zeiritsuKbn3, {3, 103}},
            {zeiritsuKbn5, {4, 105}},
            {zeiritsuKbn8, {63 / 10, 108}}
            }

        ' 控除を乗じる率Dictionaryを作成
        ' Value:税額に乗じる割合と割る割合
        Dim dicKojoKake2Waru As New Dictionary(Of String, Decimal())
        ' These pairs scale recorded tax amounts rather than tax-included amounts: ×1/1 at 3%,
        ' ×0.8 at 5% and ×6.3/8 at 8%. For example, a tax of 8,000 at 8% gives 8,000 × 6.3 / 8
        ' = 6,300, the same national share that 108,000 tax-included gives through 6.3/108.
        ' Add throws on a duplicate key, as the collection initialisers do, so zeiritsuKbn3, 5
        ' and 8 must all differ.
        dicKojoKake2Waru.Add(zeiritsuKbn3, {1, 1})
        ' These are the tax-amount pairs that the loop below reads through chihoTenzuParam4 and
        ' taikakojoParam4. Each one is applied to recorded tax, never to tax-included amounts.
        dicKojoKake2Waru.Add(zeiritsuKbn5, {8 / 10, 1})
        ' 63 / 10 and 8 / 10 are Double divisions; converting them into the Decimal arrays
        ' gives 6.3 and 0.8.
        dicKojoKake2Waru.Add(zeiritsuKbn8, {63 / 10, 8})

        ' The columns are A for 3%, B for 5% and C for 8%. Only for 8% are the purchase codes
        ' widened from KazeiShiireKazeiKbn to the listed codes.
        For Each key In tmpShzGakuKari2.Keys
            ' isTenzuKikan also decides, further down, whether codes 44 and 64 join 40 and 60,
            ' whether the 45/46 and 65/66 figures are added and whether specified purchases are
            ' added.
            Dim isTenzuKikan As Boolean = zeiritsuKbn8.Equals(key)
            ' For 3% and 5% the purchase codes are whatever KazeiShiireKazeiKbn holds. The code
            ' argument is a plain string, so a comma-separated list such as the one below is
            ' passed as one value.
            Dim TenzukojoKake As String = KazeiShiireKazeiKbn
            If isTenzuKikan Then
                ' The same list, codes 40, 50, 60 and 44, 54, 64, is used again for the 10% column
                ' of 付表2-1.
                TenzukojoKake = "40, 50, 60, 44, 54, 64"
            End If

            ' retsu is the column suffix A, B or C, appended to every column name written in this
            ' iteration.
            Dim retsu As String = tmpShzGakuKari2(key)
            ' For tax-included totals the pairs are 3/103, 4/105 and 6.3/108. For example, 103,000
            ' at 3% gives 3,000.
            Dim chihoTenzuParam As Decimal = dicKojoKake2(key)(0)
            Dim taikakojoParam As Decimal = dicKojoKake2(key)(1)
            ' For recorded tax the pairs are 1/1, 0.8/1 and 6.3/8. For example, a recorded tax of
            ' 5,000 at 5% gives 4,000.
            Dim chihoTenzuParam4 As Decimal = dicKojoKake2Waru(key)(0)
            Dim taikakojoParam4 As Decimal = dicKojoKake2Waru(key)(1)

            ' tmpJigyoKazei is the gross of all three columns for the purchase codes, before any
            ' conversion.
            Dim tmpJigyoKazei As Decimal = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TenzukojoKake, key) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", TenzukojoKake, key) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TenzukojoKake, key)
            ' Returns use TaikaHenkanKazeiHikazeiKazeiKbn, summed over the same three columns and
            ' filtered by the same rate code.
            Dim tmpChihoGakuKashi As Decimal = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, key) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, key) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, key)
            ' Example: purchases of 540,000 and returns of 54,000 give 486,000 for column 9.
            Dim tmpDenKaze As Decimal = tmpJigyoKazei - tmpChihoGakuKashi

            ' Column 9 holds this unconverted net in yen. The tax figure for column 10 is derived
            ' separately and only compared with it through the 10 flag.
            dr10Shz10PerFhyo2_2Ippan("Fhyo2_2Kingaku9" & retsu) = tmpDenKaze

            Dim tmpShzGakuKari10 As Decimal = 0

            ' Under the stacked method each tax-included total and each tax-amount total is
            ' converted and rounded down on its own. Tax-excluded purchase amounts are not
            ' used at all in this branch.
            If isShohizeiSanshutsuParamShiire Then
                ' The four totals are fetched separately because each one is converted and rounded
                ' on its own.
                Dim tmpShiireZeikomi As Decimal = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TenzukojoKake, key)
                Dim tmpShiireZeigaku As Decimal = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TenzukojoKake, key)
                ' Returns are split into tax-included and tax columns in the same way, and their
                ' two converted parts are subtracted together.
                Dim tmpHenkanZeikomi As Decimal = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, key)
                Dim tmpHenkanZeigaku As Decimal = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, key)
                ' Example at 8%: purchases of 108,000 tax-included and 8,000 of recorded tax give
                ' 6,300 + 6,300 = 12,600. With no returns, that is the figure for column 10.
                tmpShzGakuKari10 = (RoundDown(tmpShiireZeikomi * chihoTenzuParam / taikakojoParam, 0) + RoundDown(tmpShiireZeigaku * chihoTenzuParam4 / taikakojoParam4, 0)) _
                                 - (RoundDown(tmpHenkanZeikomi * chihoTenzuParam / taikakojoParam, 0) + RoundDown(tmpHenkanZeigaku * chihoTenzuParam4 / taikakojoParam4, 0))
            Else
                ' tmpJigyoKazei2 reads the same codes, columns and rate as tmpJigyoKazei above, so
                ' the two totals are equal.
                Dim tmpJigyoKazei2 As Decimal = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TenzukojoKake, key) _
                                              + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", TenzukojoKake, key) _
                                              + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TenzukojoKake, key)
                Dim tmpChihoGakuKashi2 As Decimal = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, key) _
                                              + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, key) _
                                              + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, key)
                ' Under the non-stacked method, purchases and returns are each converted once
                ' from their gross totals. This result and the flag's one-step figure can
                ' therefore differ only by rounding.
                tmpShzGakuKari10 = RoundDown(tmpJigyoKazei2 * chihoTenzuParam / taikakojoParam, 0) - RoundDown(tmpChihoGakuKashi2 * chihoTenzuParam / taikakojoParam, 0)
            End If
            dr10Shz10PerFhyo2_2Ippan("Fhyo2_2Kingaku10" & retsu) = tmpShzGakuKari10
            ' The flag compares the figure with the net converted in one step. Example at 8% under
            ' the non-stacked method: purchases of 100 and returns of 50 give 5 − 2 = 3, while the
            ' net of 50 gives 2, so the flag is True.
            dr10Shz10PerFhyo2_2Ippan("Fhyo2_2Kingaku10" & retsu & "Kbn") = RoundDown(tmpDenKaze * chihoTenzuParam / taikakojoParam, 0) <> tmpShzGakuKari10

            ' Column 14 uses TanaoroshiShisanChoseiKazeiKbn under the same two methods and
            ' subtracts no returns.
            Dim tmpShzKingaku14 As Decimal = 0

            ' Under the stacked method the tax-included and tax columns are converted separately,
            ' and the tax-excluded inventory amount is not read.
            If isShohizeiSanshutsuParamShiire Then
                tmpShzKingaku14 = RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TanaoroshiShisanChoseiKazeiKbn, key) * chihoTenzuParam / taikakojoParam, 0) _
                                + RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TanaoroshiShisanChoseiKazeiKbn, key) * chihoTenzuParam4 / taikakojoParam4, 0)
            Else
                ' Under the non-stacked method all three columns are summed and converted once. At
                ' 8%, 216,000 in total gives 12,600.
                tmpShzKingaku14 = RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TanaoroshiShisanChoseiKazeiKbn, key) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", TanaoroshiShisanChoseiKazeiKbn, key) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TanaoroshiShisanChoseiKazeiKbn, key)) * chihoTenzuParam / taikakojoParam, 0)
            End If
            dr10Shz10PerFhyo2_2Ippan("Fhyo2_2Kingaku14" & retsu) = tmpShzKingaku14

            ' Column 17 is built from code 40 (plus 44 at 8%), less code 41, plus code 74 and the
            ' 45/46 figure. Each part is converted with this rate's pairs.
            Dim tmpShzKingaku17 As Decimal = 0
            Dim tmpShzKingaku17a As Decimal = 0

            ' For 8%, code 44 is added to 40. Codes 45 and 46 go into tmpShzKingaku17a, which
            ' stays zero for 3% and 5%.
            Dim tmpKazeiKamotsuKazeiKbn As String = If(isTenzuKikan, "40, 44", "40")

            If isShohizeiSanshutsuParamShiire Then
                If isTenzuKikan Then
                    ' The tax amount of code 46 is added unconverted, while code 45 is scaled
                    ' like the other purchases.
                    tmpShzKingaku17a = RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "45", key) * chihoTenzuParam / taikakojoParam, 0) _
                                     + RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "45", key) * chihoTenzuParam4 / taikakojoParam4, 0) _
                                     + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "46", key)
                End If
                ' Example at 8%: code 40 with 108,000 tax-included and 8,000 of tax gives 12,600,
                ' and code 41 with 10,800 tax-included gives 630. Before 17a and code 74 the
                ' result is 11,970.
                tmpShzKingaku17 = (RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", tmpKazeiKamotsuKazeiKbn, key) * chihoTenzuParam / taikakojoParam, 0) _
                                 + RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", tmpKazeiKamotsuKazeiKbn, key) * chihoTenzuParam4 / taikakojoParam4, 0)) _
                                - (RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "41", key) * chihoTenzuParam / taikakojoParam, 0) _
                                 + RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "41", key) * chihoTenzuParam4 / taikakojoParam4, 0)) _
                                + tmpShzKingaku17a _
                                + (RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "74", key) * chihoTenzuParam / taikakojoParam, 0) _
                                 + RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "74", key) * chihoTenzuParam4 / taikakojoParam4, 0))
            Else
                ' Even under the non-stacked method, code 45 is converted column by column and its
                ' tax-excluded amount is not read, so 17a comes out the same under both methods.
                If isTenzuKikan Then
                    tmpShzKingaku17a = RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "45", key) * chihoTenzuParam / taikakojoParam, 0) _
                                     + RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "45", key) * chihoTenzuParam4 / taikakojoParam4, 0) _
                                     + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "46", key)
                End If
                ' Here the groups 40, 41 and 74 are each summed over all three columns and
                ' converted once. With 108,000 tax-included, 100,000 tax-excluded and 8,000 of tax
                ' for code 40, the term is 216,000 × 6.3 / 108 = 12,600.
                tmpShzKingaku17 = RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", tmpKazeiKamotsuKazeiKbn, key) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", tmpKazeiKamotsuKazeiKbn, key) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", tmpKazeiKamotsuKazeiKbn, key)) * chihoTenzuParam / taikakojoParam, 0) _
                                - RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "41", key) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", "41", key) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "41", key)) * chihoTenzuParam / taikakojoParam, 0) _
                                + tmpShzKingaku17a _
                                + RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "74", key) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", "74", key) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "74", key)) * chihoTenzuParam / taikakojoParam, 0)
            End If
            ' This applies only for 8% with the ratio below 95: 6.3% of 42F less 6.3% of 43F,
            ' each rounded down. A 42F of 1,000,000 adds 63,000. These values are the last-row
            ' figures gathered from the 8% rows.
            If isKazeiKbn9Ten Then
                If isTenzuKikan Then
                    ' chihoTenzuParam is 6.3 in this column, so dividing by 100 applies 6.3%. 43F
                    ' is rounded down on its own before it is subtracted, so a 43F of 10,001 takes
                    ' away 630.
                    tmpShzKingaku17 = tmpShzKingaku17 + (RoundDown(tmpAmountFhyo22("42F") * chihoTenzuParam / 100, 0) - RoundDown(tmpAmountFhyo22("43F") * chihoTenzuParam / 100, 0))
                End If
            End If
            dr10Shz10PerFhyo2_2Ippan("Fhyo2_2Kingaku17" & retsu) = tmpShzKingaku17

            ' Column 18 mirrors column 17 with codes 60 (plus 64 at 8%), 61, 65/66 and 76, and
            ' with 62F and 63F for specified purchases.
            Dim tmpShzKingaku18 As Decimal = 0
            Dim tmpShzKingaku18a As Decimal = 0

            Dim tmpKazeiKamotsuKazeiKbn2 As String = If(isTenzuKikan, "60, 64", "60")

            If isShohizeiSanshutsuParamShiire Then
                If isTenzuKikan Then
                    ' As with 17a, code 65 is converted column by column and the tax of code 66 is
                    ' added as recorded. For example, 108,000 and 8,000 for code 65 with 500 for
                    ' code 66 give 13,100.
                    tmpShzKingaku18a = RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "65", key) * chihoTenzuParam / taikakojoParam, 0) _
                                     + RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "65", key) * chihoTenzuParam4 / taikakojoParam4, 0) _
                                     + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "66", key)
                End If
                tmpShzKingaku18 = (RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", tmpKazeiKamotsuKazeiKbn2, key) * chihoTenzuParam / taikakojoParam, 0) _
                                 + RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", tmpKazeiKamotsuKazeiKbn2, key) * chihoTenzuParam4 / taikakojoParam4, 0)) _
                                - (RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "61", key) * chihoTenzuParam / taikakojoParam, 0) _
                                 + RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "61", key) * chihoTenzuParam4 / taikakojoParam4, 0)) _
                                + tmpShzKingaku18a _
                                + (RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "76", key) * chihoTenzuParam / taikakojoParam, 0) _
                                 + RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "76", key) * chihoTenzuParam4 / taikakojoParam4, 0))
            Else
                If isTenzuKikan Then
                    tmpShzKingaku18a = RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "65", key) * chihoTenzuParam / taikakojoParam, 0) _
                                     + RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "65", key) * chihoTenzuParam4 / taikakojoParam4, 0) _
                                     + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "66", key)
                End If
                ' The groups 60, 61 and 76 are each summed over three columns and converted once,
                ' while code 65 keeps its column-by-column conversion.
                tmpShzKingaku18 = RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", tmpKazeiKamotsuKazeiKbn2, key) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", tmpKazeiKamotsuKazeiKbn2, key) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", tmpKazeiKamotsuKazeiKbn2, key)) * chihoTenzuParam / taikakojoParam, 0) _
                                - RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "61", key) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", "61", key) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "61", key)) * chihoTenzuParam / taikakojoParam, 0) _
                                + tmpShzKingaku18a _
                                + RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "76", key) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", "76", key) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "76", key)) * chihoTenzuParam / taikakojoParam, 0)
            End If
            If isKazeiKbn9Ten Then
                If isTenzuKikan Then
                    ' Example: a 62F of 200,000 and a 63F of 10,000 add 12,600 − 630 = 11,970.
                    tmpShzKingaku18 = tmpShzKingaku18 + (RoundDown(tmpAmountFhyo22("62F") * chihoTenzuParam / 100, 0) - RoundDown(tmpAmountFhyo22("63F") * chihoTenzuParam / 100, 0))
                End If
            End If
            dr10Shz10PerFhyo2_2Ippan("Fhyo2_2Kingaku18" & retsu) = tmpShzKingaku18
            ' Column 25 converts code 37 with the tax-included pair under both methods, summing
            ' all three columns first. At 8%, 108,000 gives 6,300.
            dr10Shz10PerFhyo2_2Ippan("Fhyo2_2Kingaku25" & retsu) = RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "37", key) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", "37", key) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "37", key)) * chihoTenzuParam / taikakojoParam, 0)
        Next key

        ' This ends the 付表2-2 rate loop. The 付表2-1 and 付表1-2 loops build their own dictionaries.
        dicKojoKake2Waru.Clear()
        dicKojoKake2Waru = Nothing
        dicKojoKake2.Clear()
        dicKojoKake2 = Nothing
        tmpShzGakuKari2.Clear()
        tmpShzGakuKari2 = Nothing

        ' Both start at zero and the Else branch sets zero again. With the ratio at 95 or above,
        ' 11C, 12C and 12CKbn therefore come out as 0, 0 and False.
        Dim Fhyo2_2Kingaku11C As Decimal = 0
        Dim Fhyo2_2Kingaku12C As Decimal = 0

        ' 11C is a net amount, not a tax. 12C applies 6.3% separately to the purchase side and to
        ' the returns side.
        If isKazeiKbn9Ten Then
            '算出式
            '(「42F」－「43F」)＋(「52F」－「53F」)＋(「62F」－「63F」)
            Fhyo2_2Kingaku11C = tmpAmountFhyo22("42F") - tmpAmountFhyo22("43F") + tmpAmountFhyo22("52F") - tmpAmountFhyo22("53F") + tmpAmountFhyo22("62F") - tmpAmountFhyo22("63F")
            '算出式
            '｛（「42F」＋「52F」＋ 「62F」）× 6.3/100｝－｛（「43F」＋ 「53F」＋ 「63F」）× 6.3/100｝
            Fhyo2_2Kingaku12C = RoundDown((tmpAmountFhyo22("42F") + tmpAmountFhyo22("52F") + tmpAmountFhyo22("62F")) * 6.3D / 100, 0) _
                    - RoundDown((tmpAmountFhyo22("43F") + tmpAmountFhyo22("53F") + tmpAmountFhyo22("63F")) * 6.3D / 100, 0)
        Else
            Fhyo2_2Kingaku11C = 0
            Fhyo2_2Kingaku12C = 0
        End If

        dr10Shz10PerFhyo2_2Ippan("Fhyo2_2Kingaku11C") = Fhyo2_2Kingaku11C
        dr10Shz10PerFhyo2_2Ippan("Fhyo2_2Kingaku12C") = Fhyo2_2Kingaku12C
        ' The two paths can disagree by rounding. With 42F 115 and 43F 15 and the rest zero,
        ' 12C = 7 − 0 = 7, but 100 × 6.3% rounds down to 6, so 12CKbn is True.
        dr10Shz10PerFhyo2_2Ippan("Fhyo2_2Kingaku12CKbn") = RoundDown((Fhyo2_2Kingaku11C * 6.3D / 100), 0) <> Fhyo2_2Kingaku12C

        ' Example: a 45C of 8,000 and a 45A of 108,000 with a 46C of 500 give 6,300 + 6,300 + 500
        ' = 13,100. Because of the grouped sums, codes 45, 55 and 65 are rounded together rather
        ' than one by one.
        Dim tmpFhyo2_2Kingaku1K As Decimal = RoundDown((tmpAmountFhyo22("45C") + tmpAmountFhyo22("55C") + tmpAmountFhyo22("65C")) * 6.3D / 8, 0) _
                              + RoundDown((tmpAmountFhyo22("45A") + tmpAmountFhyo22("55A") + tmpAmountFhyo22("65A")) * 6.3D / 108, 0) _
                              + tmpAmountFhyo22("46C") _
                              + tmpAmountFhyo22("56C") _
                              + tmpAmountFhyo22("66C")
        ' 13C is written whatever the ratio and the purchase method, since its entries come from
        ' the 8% rows alone.
        dr10Shz10PerFhyo2_2Ippan("Fhyo2_2Kingaku13C") = tmpFhyo2_2Kingaku1K

        ' After this point the 8% work dictionary and row reference are gone. 付表2-1 reads its
        ' specified purchases through TotalShohizeiDenpyoCalc instead.
        tmpAmountFhyo22.Clear()
        tmpAmountFhyo22 = Nothing
        dr10Shz10PerFhyo2_2Ippan = Nothing

        ' 10％　一般用　付表２－１
        Dim dr10Shz10PerFhyo2_1Ippan As DataRow = DsShz10PerIppan.Tables("T_Shz10PerFhyo2_1Ippan").Rows(0)

        ' The flags for the sales columns 1D and 1E and the net-purchase columns 9D and 9E are set
        ' True.
        colNames = {
            "Fhyo2_1Kingaku1DKbn",                        '消費税額区分１　D区分
            "Fhyo2_1Kingaku1EKbn",                        '消費税額区分１　E区分
            "Fhyo2_1Kingaku9DKbn",                        '消費税額区分９　D区分
            "Fhyo2_1Kingaku9EKbn"                         '消費税額区分９　E区分
        }
        Me.SetColumnBoolValuesAll(dr10Shz10PerFhyo2_1Ippan, colNames, True)

        ' KazeiUriageRateKbn is reset to False together with the flags for columns 23 and 24.
        colNames = {
            "KazeiUriageRateKbn",
            "Fhyo2_1Kingaku23DKbn",                       '23D区分
            "Fhyo2_1Kingaku23EKbn",                       '23E区分
            "Fhyo2_1Kingaku24DKbn",                       '24D区分
            "Fhyo2_1Kingaku24EKbn"                        '24E区分
        }

        Me.SetColumnBoolValuesAll(dr10Shz10PerFhyo2_1Ippan, colNames, False)

        '転記する列名Dictionaryを作成
        'Key：転記先の列名後半部
        'Value：計算作業用金額リストのキー
        Dim dicColNameKariKakariKazeiTorihiki As New Dictionary(Of String, String) From {
            {"1D", "4DA"},
            {"1E", "5DA"},
            {"2F", "6DA"},
            {"3F", "7DA"},
            {"6F", "8DA"}
        }

        ' Each key is a column-name suffix and each value is a tmpAmount key, so 1D takes 4DA and
        ' 1E takes 5DA. A value that is not a tmpAmount key would throw KeyNotFoundException.
        For Each key In dicColNameKariKakariKazeiTorihiki.Keys
            dr10Shz10PerFhyo2_1Ippan("Fhyo2_1Kingaku" & key) = tmpAmount(dicColNameKariKakariKazeiTorihiki(key))
        Next key

        dicColNameKariKakariKazeiTorihiki.Clear()
        dicColNameKariKakariKazeiTorihiki = Nothing

        ' Both start at zero, so with the ratio at 95 or above 11E, 12E and 12EKbn are written as
        ' 0, 0 and False.
        Dim tmpShzKingaku11E As Decimal = 0
        Dim tmpShzKingaku12E As Decimal = 0

        ' This follows the 付表2-2 pattern at 7.8% from 10% totals. 12E rounds purchases and
        ' returns separately, and the flag shows whether that differs from 7.8% of 11E.
        If isKazeiKbn9Ten Then
            ' 11E is the SonotaKingakku of codes 42, 52 and 62 less that of 43, 53 and 63, all at
            ' the 10% code. For example, 1,000,000 under code 42 and 100,000 under code 43 give
            ' 900,000.
            tmpShzKingaku11E = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", "42", zeiritsuKbn10) _
                             - TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", "43", zeiritsuKbn10) _
                             + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", "52", zeiritsuKbn10) _
                             - TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", "53", zeiritsuKbn10) _
                             + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", "62", zeiritsuKbn10) _
                             - TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", "63", zeiritsuKbn10)
            '特定課税仕入 7.8/100 － 特定課税仕入の返還等 7.8/100
            tmpShzKingaku12E = RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", TokuteiShiireKazeiKbn, zeiritsuKbn10) * 7.8D / 100, 0) _
                             - RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", TokuteiHenkanKazeiKbn, zeiritsuKbn10) * 7.8D / 100, 0)
        Else
            tmpShzKingaku11E = 0
            tmpShzKingaku12E = 0
        End If
        ' Both columns are written even when they are zero, so any earlier value in the row is
        ' replaced.
        dr10Shz10PerFhyo2_1Ippan("Fhyo2_1Kingaku11E") = tmpShzKingaku11E
        dr10Shz10PerFhyo2_1Ippan("Fhyo2_1Kingaku12E") = tmpShzKingaku12E
        ' The flag is True when 7.8% of 11E, rounded down, differs from 12E. For example, an 11E
        ' of 900,000 gives 70,200 for the comparison.
        dr10Shz10PerFhyo2_1Ippan("Fhyo2_1Kingaku12EKbn") = RoundDown((tmpShzKingaku11E * 7.8D / 100), 0) <> tmpShzKingaku12E

        ' D is the reduced 8% column and E the 10% column. The standard 8% code does not appear on
        ' this schedule.
        Dim tmpShzGakuKari3 As New Dictionary(Of String, String) From {
            {zeiritsuKbn8Keigen, "D"},    '軽減8%
            {zeiritsuKbn10, "E"}
        }

        ' These are the pairs for tax-included amounts: 110,000 at 10% gives 110,000 × 7.8 /
        ' 110 = 7,800, and 108,000 at reduced 8% gives 6,240.
        Dim dicKojoKake3k As New Dictionary(Of String, Decimal()) From {
            {zeiritsuKbn8Keigen, {6.24D, 108}},
            {zeiritsuKbn10, {7.8D, 110}}
        }

        ' These are the pairs for recorded tax: 10,000 at 10% gives 7,800, and 8,000 at
        ' reduced 8% gives 6,240.
        Dim dicKojoKake4k As New Dictionary(Of String, Decimal()) From {
            {zeiritsuKbn8Keigen, {6.24D, 8}},
            {zeiritsuKbn10, {7.8D, 10}}
        }

        ' The loop fills columns 9, 10, 13, 14, 17, 18 and 25 for D and E.
        For Each key In tmpShzGakuKari3.Keys
            Dim retsu As String = tmpShzGakuKari3(key)
            ' In 付表2-1 the widened purchase codes and the specified-purchase additions belong
            ' to the 10% column, not to reduced 8%.
            Dim isTenzuKikan As Boolean = zeiritsuKbn10.Equals(key)
            ' The reduced 8% column reads the purchase codes in KazeiShiireKazeiKbn unchanged.
            Dim TenzukojoKake As String = KazeiShiireKazeiKbn
            If isTenzuKikan Then
                TenzukojoKake = "40, 50, 60, 44, 54, 64"
            End If

            ' This is the same three-column gross as on 付表2-2, filtered by the reduced 8% code or
            ' the 10% code.
            Dim tmpJigyoKazei As Decimal = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TenzukojoKake, key) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", TenzukojoKake, key) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TenzukojoKake, key)
            Dim tmpChihoGakuKashi As Decimal = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, key) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, key) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, key)
            Dim tmpDenKaze As Decimal = tmpJigyoKazei - tmpChihoGakuKashi

            ' Column 9 of D or E holds the unconverted net in yen.
            dr10Shz10PerFhyo2_1Ippan("Fhyo2_1Kingaku9" & retsu) = tmpDenKaze

            ' For tax-included amounts the pairs are 7.8/110 at 10% and 6.24/108 at reduced 8%.
            Dim chihoTenzuParam As Decimal = dicKojoKake3k(key)(0)
            Dim taikakojoParam As Decimal = dicKojoKake3k(key)(1)
            ' For recorded tax the pairs are 7.8/10 and 6.24/8. For example, a recorded tax of
            ' 5,000 at 10% gives 3,900.
            Dim chihoTenzuParam4 As Decimal = dicKojoKake4k(key)(0)
            Dim taikakojoParam4 As Decimal = dicKojoKake4k(key)(1)

            Dim tmpShzGakuKari10 As Decimal = 0

            If isShohizeiSanshutsuParamShiire Then
                Dim tmpShiireZeikomi As Decimal = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TenzukojoKake, key)
                Dim tmpShiireZeigaku As Decimal = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TenzukojoKake, key)
                Dim tmpHenkanZeikomi As Decimal = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, key)
                Dim tmpHenkanZeigaku As Decimal = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, key)
                ' Example at 10%: purchases of 220,000 tax-included and 10,000 of recorded tax
                ' give 15,600 + 7,800 = 23,400.
                tmpShzGakuKari10 = (RoundDown(tmpShiireZeikomi * chihoTenzuParam / taikakojoParam, 0) + RoundDown(tmpShiireZeigaku * chihoTenzuParam4 / taikakojoParam4, 0)) _
                                 - (RoundDown(tmpHenkanZeikomi * chihoTenzuParam / taikakojoParam, 0) + RoundDown(tmpHenkanZeigaku * chihoTenzuParam4 / taikakojoParam4, 0))
            Else
                Dim tmpJigyoKazei2 As Decimal = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TenzukojoKake, key) _
                                              + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", TenzukojoKake, key) _
                                              + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TenzukojoKake, key)
                Dim tmpChihoGakuKashi2 As Decimal = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, key) _
                                              + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, key) _
                                              + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, key)
                ' Example at 10%: gross purchases of 330,000 and returns of 11,000 give 23,400 −
                ' 780 = 22,620.
                tmpShzGakuKari10 = RoundDown(tmpJigyoKazei2 * chihoTenzuParam / taikakojoParam, 0) - RoundDown(tmpChihoGakuKashi2 * chihoTenzuParam / taikakojoParam, 0)
            End If
            dr10Shz10PerFhyo2_1Ippan("Fhyo2_1Kingaku10" & retsu) = tmpShzGakuKari10
            ' With those figures the net of 319,000 also converts to 22,620, so the flag is False.
            dr10Shz10PerFhyo2_1Ippan("Fhyo2_1Kingaku10" & retsu & "Kbn") = RoundDown(tmpDenKaze * chihoTenzuParam / taikakojoParam, 0) <> tmpShzGakuKari10

            '課税貨物に係る消費税額
            Dim FhyoKazeishiireZeigaku As Decimal = RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", KazeiKamotsuKazeiKbn, key) * chihoTenzuParam4 / taikakojoParam4, 0) _
                               + RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiKamotsuKazeiKbn, key) * chihoTenzuParam / taikakojoParam, 0) _
                               + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", KazeiKamotsuKokuzeiKazeiKbn, key)

            ' Column 13 does not depend on the method flag, and unlike 13C on 付表2-2 it sums every
            ' row through TotalShohizeiDenpyoCalc. At 10%, 10,000 of tax and 110,000 tax-included
            ' under KazeiKamotsuKazeiKbn give 7,800 + 7,800, and the tax of
            ' KazeiKamotsuKokuzeiKazeiKbn is added unconverted.
            dr10Shz10PerFhyo2_1Ippan("Fhyo2_1Kingaku13" & retsu) = FhyoKazeishiireZeigaku

            Dim tmpShzKingaku14 As Decimal = 0

            If isShohizeiSanshutsuParamShiire Then
                ' Example at 10% under the stacked method: inventory adjustments of 110,000
                ' tax-included and 10,000 of tax give 7,800 + 7,800 = 15,600.
                tmpShzKingaku14 = RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TanaoroshiShisanChoseiKazeiKbn, key) * chihoTenzuParam / taikakojoParam, 0) _
                                + RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TanaoroshiShisanChoseiKazeiKbn, key) * chihoTenzuParam4 / taikakojoParam4, 0)
            Else
                tmpShzKingaku14 = RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TanaoroshiShisanChoseiKazeiKbn, key) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", TanaoroshiShisanChoseiKazeiKbn, key) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TanaoroshiShisanChoseiKazeiKbn, key)) * chihoTenzuParam / taikakojoParam, 0)
            End If
            dr10Shz10PerFhyo2_1Ippan("Fhyo2_1Kingaku14" & retsu) = tmpShzKingaku14

            ' Unlike 付表2-2, codes 45 and 46 here are added for both columns. Only codes 44 and 64
            ' and the specified-purchase additions depend on isTenzuKikan.
            Dim tmpShzKingaku17 As Decimal = 0

            ' At 10% code 44 joins 40, while the reduced 8% column reads only code 40.
            Dim tmpKazeiKamotsuKazeiKbn As String = If(isTenzuKikan, "40, 44", "40")

            If isShohizeiSanshutsuParamShiire Then
                tmpShzKingaku17 = (RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", tmpKazeiKamotsuKazeiKbn, key) * chihoTenzuParam / taikakojoParam, 0) _
                                 + RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", tmpKazeiKamotsuKazeiKbn, key) * chihoTenzuParam4 / taikakojoParam4, 0)) _
                                - (RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "41", key) * chihoTenzuParam / taikakojoParam, 0) _
                                 + RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "41", key) * chihoTenzuParam4 / taikakojoParam4, 0)) _
                                + (RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "45", key) * chihoTenzuParam / taikakojoParam, 0) _
                                 + RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "45", key) * chihoTenzuParam4 / taikakojoParam4, 0)) _
                                + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "46", key) _
                                + (RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "74", key) * chihoTenzuParam / taikakojoParam, 0) _
                                 + RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "74", key) * chihoTenzuParam4 / taikakojoParam4, 0))
            Else
                ' Code 45 is converted column by column here as well, as on 付表2-2, even under the
                ' non-stacked method.
                tmpShzKingaku17 = RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", tmpKazeiKamotsuKazeiKbn, key) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", tmpKazeiKamotsuKazeiKbn, key) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", tmpKazeiKamotsuKazeiKbn, key)) * chihoTenzuParam / taikakojoParam, 0) _
                                - RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "41", key) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", "41", key) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "41", key)) * chihoTenzuParam / taikakojoParam, 0) _
                                + (RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "45", key) * chihoTenzuParam / taikakojoParam, 0) _
                                 + RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "45", key) * chihoTenzuParam4 / taikakojoParam4, 0)) _
                                + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "46", key) _
                                + RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "74", key) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", "74", key) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "74", key)) * chihoTenzuParam / taikakojoParam, 0)
            End If
            If isKazeiKbn9Ten Then
                If isTenzuKikan Then
                    ' This sums all 42/43 rows of the 10% code through TotalShohizeiDenpyoCalc
                    ' at 7.8%. Unlike 付表2-2, it does not keep only the last row.
                    tmpShzKingaku17 = tmpShzKingaku17 + (RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", "42", key) * chihoTenzuParam / 100, 0) - RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", "43", key) * chihoTenzuParam / 100, 0))
                End If
            End If
            dr10Shz10PerFhyo2_1Ippan("Fhyo2_1Kingaku17" & retsu) = tmpShzKingaku17

            Dim tmpShzKingaku18 As Decimal = 0

            ' At 10% code 64 joins 60, while the reduced 8% column reads only code 60.
            Dim tmpKazeiKamotsuKazeiKbn2 As String = If(isTenzuKikan, "60, 64", "60")

            If isShohizeiSanshutsuParamShiire Then
                tmpShzKingaku18 = (RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", tmpKazeiKamotsuKazeiKbn2, key) * chihoTenzuParam / taikakojoParam, 0) _
                                 + RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", tmpKazeiKamotsuKazeiKbn2, key) * chihoTenzuParam4 / taikakojoParam4, 0)) _
                                - (RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "61", key) * chihoTenzuParam / taikakojoParam, 0) _
                                 + RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "61", key) * chihoTenzuParam4 / taikakojoParam4, 0)) _
                                + (RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "65", key) * chihoTenzuParam / taikakojoParam, 0) _
                                 + RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "65", key) * chihoTenzuParam4 / taikakojoParam4, 0)) _
                                + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "66", key) _
                                + (RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "76", key) * chihoTenzuParam / taikakojoParam, 0) _
                                 + RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "76", key) * chihoTenzuParam4 / taikakojoParam4, 0))
            Else
                ' Groups 60, 61 and 76 are summed and converted once, while code 65 is converted
                ' column by column and the tax of code 66 is added as recorded.
                tmpShzKingaku18 = RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", tmpKazeiKamotsuKazeiKbn2, key) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", tmpKazeiKamotsuKazeiKbn2, key) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", tmpKazeiKamotsuKazeiKbn2, key)) * chihoTenzuParam / taikakojoParam, 0) _
                                - RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "61", key) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", "61", key) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "61", key)) * chihoTenzuParam / taikakojoParam, 0) _
                                + (RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "65", key) * chihoTenzuParam / taikakojoParam, 0) _
                                 + RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "65", key) * chihoTenzuParam4 / taikakojoParam4, 0)) _
                                + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "66", key) _
                                + RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "76", key) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", "76", key) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "76", key)) * chihoTenzuParam / taikakojoParam, 0)
            End If
            If isKazeiKbn9Ten Then
                If isTenzuKikan Then
                    ' Example: 500,000 under code 62 and 50,000 under code 63 at 10% add 39,000 −
                    ' 3,900 = 35,100.
                    tmpShzKingaku18 = tmpShzKingaku18 + (RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", "62", key) * chihoTenzuParam / 100, 0) - RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", "63", key) * chihoTenzuParam / 100, 0))
                End If
            End If
            dr10Shz10PerFhyo2_1Ippan("Fhyo2_1Kingaku18" & retsu) = tmpShzKingaku18
            ' Example: 110,000 in total under code 37 at 10% gives 7,800 for column 25E.
            dr10Shz10PerFhyo2_1Ippan("Fhyo2_1Kingaku25" & retsu) = RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "37", key) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", "37", key) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "37", key)) * chihoTenzuParam / taikakojoParam, 0)
        Next key
        dicKojoKake4k.Clear()
        dicKojoKake4k = Nothing
        dicKojoKake3k.Clear()
        dicKojoKake3k = Nothing
        tmpShzGakuKari3.Clear()
        tmpShzGakuKari3 = Nothing
        ' Only this reference is dropped. The row stays in DsShz10PerIppan and is sent to the
        ' subsystem below.
        dr10Shz10PerFhyo2_1Ippan = Nothing

        ' 10％　一般用　付表１－２
        Dim dr10Shz10PerFhyo1_2Ippan As DataRow = DsShz10PerIppan.Tables("T_Shz10PerFhyo1_2Ippan").Rows(0)
        '課税売上高
        colNames = {
            "Fhyo1_2Kingaku1_1AKbn",
            "Fhyo1_2Kingaku1_1BKbn",
            "Fhyo1_2Kingaku1_1CKbn",
            "Fhyo1_2Kingaku1_2CKbn"
        }
        ' The flags for the columns 1_1A to 1_1C, which hold sales before truncation, and for the
        ' specified-purchase column 1_2C are set True.
        Me.SetColumnBoolValuesAll(dr10Shz10PerFhyo1_2Ippan, colNames, True)
        ' The remaining sales and tax flags of columns A to C, including 11 and 12 for B and C,
        ' are reset to False.
        colNames = {
                   "Fhyo1_2Kingaku1AKbn",
                   "Fhyo1_2Kingaku1BKbn",
                   "Fhyo1_2Kingaku1CKbn",
                   "Fhyo1_2Kingaku3AKbn",
                   "Fhyo1_2Kingaku3BKbn",
                   "Fhyo1_2Kingaku3CKbn",
                   "Fhyo1_2Kingaku4AKbn",
                   "Fhyo1_2Kingaku4BKbn",
                   "Fhyo1_2Kingaku4CKbn",
                   "Fhyo1_2Kingaku5AKbn",
                   "Fhyo1_2Kingaku5BKbn",
                   "Fhyo1_2Kingaku5CKbn",
                   "Fhyo1_2Kingaku11BKbn",
                   "Fhyo1_2Kingaku11CKbn",
                   "Fhyo1_2Kingaku12BKbn",
                   "Fhyo1_2Kingaku12CKbn"
       }
        Me.SetColumnBoolValuesAll(dr10Shz10PerFhyo1_2Ippan, colNames, False)

        Dim tmpShzGakuKari4 As Decimal = 0
        Dim tmpShzKingaku1_1C2step2 As Decimal = 0

        ' 1_2C holds the specified-purchase amount itself, not tax; 5_2C is 6.3% of the
        ' returns on it, rounded down. Both stay zero when the ratio is 95 or above.
        If isKazeiKbn9Ten Then
            '特定課税仕入れ
            tmpShzGakuKari4 = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", TokuteiShiireKazeiKbn, zeiritsuKbn8)
            '特定課税仕入れに係る支払対価の返還等
            tmpShzKingaku1_1C2step2 = RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", TokuteiHenkanKazeiKbn, zeiritsuKbn8) * 6.3D) / 100, 0)
        End If
        ' 1_2C reads the standard 8% code only. The 10% specified purchases go to 1_2E on 付表1-1.
        dr10Shz10PerFhyo1_2Ippan("Fhyo1_2Kingaku1_2C") = tmpShzGakuKari4
        dr10Shz10PerFhyo1_2Ippan("Fhyo1_2Kingaku5_2C") = tmpShzKingaku1_1C2step2

        ' The keys are the old-rate codes, written to columns A, B and C as on 付表2-2.
        Dim tmpShzGakuKari5 As New Dictionary(Of String, String) From {
            {zeiritsuKbn3, "A"},    '3%
            {zeiritsuKbn5, "B"},    '5%
            {zeiritsuKbn8, "C"}     '8%
            }

        ' The second value (103, 105, 108) strips tax from tax-included sales. Together with the
        ' first value (3, 4, 6.3) it converts returns and bad debts. For example, 105,000 of
        ' returns at 5% gives 4,000.
        Dim dicKojoKake5 As New Dictionary(Of String, Decimal()) From {
            {zeiritsuKbn3, {3, 103}},
            {zeiritsuKbn5, {4, 105}},
            {zeiritsuKbn8, {63 / 10, 108}}
           }

        Dim dicKojoKake5Waru As New Dictionary(Of String, Decimal())
        ' These are the same tax-amount pairs as on 付表2-2: ×1, ×0.8 and ×6.3/8.
        dicKojoKake5Waru.Add(zeiritsuKbn3, {1, 1})
        dicKojoKake5Waru.Add(zeiritsuKbn5, {8 / 10, 1})
        dicKojoKake5Waru.Add(zeiritsuKbn8, {63 / 10, 8})

        ' 3 / 100, 4 / 100 and 63 / 1000 are Double divisions that become 0.03, 0.04 and 0.063
        ' as Decimal. Only the stacked branch uses them, multiplying the thousand-truncated
        ' base.
        Dim dicChiho5Rate As New Dictionary(Of String, Decimal) From {
            {zeiritsuKbn3, 3 / 100},
            {zeiritsuKbn5, 4 / 100},
            {zeiritsuKbn8, 63 / 1000}
        }

        ' The loop fills columns 1, 1_1, 2, 5_1 and 6 for each old rate.
        For Each key In tmpShzGakuKari5.Keys
            Dim retsu As String = tmpShzGakuKari5(key)
            ' On this schedule isTenzuKikan only decides whether the 8% specified purchases join
            ' the tax base and the tax.
            Dim isTenzuKikan As Boolean = zeiritsuKbn8.Equals(key)
            Dim TenzukojoKake As String = KazeiShiireKazeiKbn
            If isTenzuKikan Then
                TenzukojoKake = "40, 50, 60, 44, 54, 64"
            End If

            ' The five parameters are the tax-included pair, the tax-amount pair and the flat
            ' rate, all chosen by the rate code.
            Dim taiKaUriageParam As Decimal = dicKojoKake5(key)(0)
            Dim taiKaUriageParam2 As Decimal = dicKojoKake5(key)(1)
            Dim taiKaUriageWaruParam As Decimal = dicKojoKake5Waru(key)(0)
            Dim taiKaUriageWaru As Decimal = dicKojoKake5Waru(key)(1)
            Dim tmpChihoRate As Decimal = dicChiho5Rate(key)

            ' The sales totals are fetched once per rate and shared by the base and the tax below.
            Dim tmpUriageZeikomi As Decimal = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiUriageKazeiKbn6Shu, key)
            Dim tmpUriageZeinuki As Decimal = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", KazeiUriageKazeiKbn6Shu, key)
            Dim tmpUriageZeigaku As Decimal = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", KazeiUriageKazeiKbn6Shu, key)

            ' Unlike 1DA to 3DA, no sales returns are subtracted here, so 1_1 holds sales before
            ' returns. Example at 8% under the stacked method: 1,080,000 tax-included plus 200,000
            ' tax-excluded gives 1,200,000.
            Dim tmpShzGakuKash6 As Decimal = 0
            If isShohizeiSanshutsuParamUriage Then
                tmpShzGakuKash6 = RoundDown((tmpUriageZeikomi * 100) / taiKaUriageParam2, 0) + tmpUriageZeinuki
            Else
                ' Example at 8% under the non-stacked method: 1,296,000 across the three columns
                ' gives 1,200,000.
                tmpShzGakuKash6 = RoundDown(((tmpUriageZeikomi + tmpUriageZeinuki + tmpUriageZeigaku) * 100) / taiKaUriageParam2, 0)
            End If

            '千円未満を切り捨てた課税標準額
            Dim tmpShzGakuKash6a As Decimal = 0
            ' Only the 8% column, and only with the ratio below 95, adds the specified purchases
            ' before truncation.
            If isKazeiKbn9Ten AndAlso isTenzuKikan Then
                ' Example: 1,200,500 of sales and 300,000 of specified purchases are truncated to
                ' 1,500,000.
                tmpShzGakuKash6a = RoundDownUnder1000(tmpShzGakuKash6 + tmpShzGakuKari4)
            Else
                tmpShzGakuKash6a = RoundDownUnder1000(tmpShzGakuKash6)
            End If
            ' Column 1 takes the truncated base, including any specified purchases. Column 1_1
            ' keeps the sales alone, untruncated.
            dr10Shz10PerFhyo1_2Ippan("Fhyo1_2Kingaku1" & retsu) = tmpShzGakuKash6a
            dr10Shz10PerFhyo1_2Ippan("Fhyo1_2Kingaku1_1" & retsu) = tmpShzGakuKash6

            '課税標準額に対する消費税額
            Dim tmpShzGakuKash5 As Decimal = 0
            If isShohizeiSanshutsuParamUriage Then
                If isKazeiKbn9Ten AndAlso isTenzuKikan Then
                    ' The specified purchases are totalled again for this key. The key here equals
                    ' zeiritsuKbn8, so the figure matches tmpShzGakuKari4.
                    Dim tmpShzGakuShiire As Decimal = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", TokuteiShiireKazeiKbn, key)
                    ' Example at 8%: 1,080,000 tax-included converts to 1,000,000, and 300,000 of
                    ' specified purchases bring the truncated base to 1,300,000. At 0.063 that
                    ' gives 81,900, and 16,000 of recorded tax adds 12,600, for 94,500.
                    ' Tax-excluded sales are counted only through their recorded tax.
                    tmpShzGakuKash5 = RoundDown(RoundDownUnder1000(RoundDown((tmpUriageZeikomi * 100) / taiKaUriageParam2, 0) + tmpShzGakuShiire) * tmpChihoRate, 0) + RoundDown(tmpUriageZeigaku * taiKaUriageWaruParam / taiKaUriageWaru, 0)
                Else
                    ' Without specified purchases, 1,080,000 tax-included and 16,000 of tax give
                    ' 63,000 + 12,600 = 75,600.
                    tmpShzGakuKash5 = RoundDown(RoundDownUnder1000((tmpUriageZeikomi * 100) / taiKaUriageParam2) * tmpChihoRate, 0) + RoundDown(tmpUriageZeigaku * taiKaUriageWaruParam / taiKaUriageWaru, 0)
                End If
            Else
                ' Under the non-stacked method this is simply base × rate: 1,244,000 × 6.3 /
                ' 100 = 78,372.
                tmpShzGakuKash5 = RoundDown(tmpShzGakuKash6a * taiKaUriageParam / 100, 0)
            End If

            ' With 200,000 of tax-excluded sales the base is 1,200,000, and 6.3% of it is also
            ' 75,600, so the flag is False. A recorded tax that is not 8% of the tax-excluded
            ' sales can make it True.
            dr10Shz10PerFhyo1_2Ippan("Fhyo1_2Kingaku2" & retsu) = tmpShzGakuKash5
            ' This is True only when the stacked result differs from base × rate; the
            ' non-stacked branch always gives False.
            dr10Shz10PerFhyo1_2Ippan("Fhyo1_2Kingaku2" & retsu & "Kbn") = RoundDown(tmpShzGakuKash6a * taiKaUriageParam / 100, 0) <> tmpShzGakuKash5

            '売上対価の返還等に係る税額
            dr10Shz10PerFhyo1_2Ippan("Fhyo1_2Kingaku5_1" & retsu) = RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TaikaHenkanKazeiKbn6Shu, key) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", TaikaHenkanKazeiKbn6Shu, key) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TaikaHenkanKazeiKbn6Shu, key)) * taiKaUriageParam / taiKaUriageParam2, 0)
            '貸倒れに係る税額
            dr10Shz10PerFhyo1_2Ippan("Fhyo1_2Kingaku6" & retsu) = RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KashidaoreSonshitsuKazeiKbn, key) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", KashidaoreSonshitsuKazeiKbn, key) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", KashidaoreSonshitsuKazeiKbn, key)) * taiKaUriageParam / taiKaUriageParam2, 0)
        Next key

        ' The old-rate dictionaries are released, and 付表1-1 builds its own for D and E.
        dicChiho5Rate.Clear()
        dicChiho5Rate = Nothing
        dicKojoKake5Waru.Clear()
        dicKojoKake5Waru = Nothing

        dicKojoKake5.Clear()
        dicKojoKake5 = Nothing

        tmpShzGakuKari5.Clear()
        tmpShzGakuKari5 = Nothing

        ' Only the local reference is dropped. The filled row stays in DsShz10PerIppan.
        dr10Shz10PerFhyo1_2Ippan = Nothing

        '10％　一般用　付表１－１
        Dim dr10Shz10PerFhyo1_1Ippan As DataRow = DsShz10PerIppan.Tables("T_Shz10PerFhyo1_1Ippan").Rows(0)
        ' 1_2EKbn is set True here and is not in the list reset below, so it stays True.
        dr10Shz10PerFhyo1_1Ippan("Fhyo1_1Kingaku1_2EKbn") = True
        '課税売上高
        colNames = {
            "Fhyo1_1Kingaku1DKbn", '消費税額区分１(D)
            "Fhyo1_1Kingaku1EKbn", '消費税額区分１(E)
            "Fhyo1_1Kingaku1_1DKbn", '消費税額区分１　調整(D)
            "Fhyo1_1Kingaku1_1EKbn", '消費税額区分１　調整(E)
            "Fhyo1_1Kingaku3DKbn", '消費税額区分３(D)
            "Fhyo1_1Kingaku3EKbn", '消費税額区分３(E)
            "Fhyo1_1Kingaku4DKbn",
            "Fhyo1_1Kingaku4EKbn",
            "Fhyo1_1Kingaku5DKbn",
            "Fhyo1_1Kingaku5EKbn",
            "Fhyo1_1Kingaku11EKbn",
            "Fhyo1_1Kingaku12EKbn"
          }

        Me.SetColumnBoolValuesAll(dr10Shz10PerFhyo1_1Ippan, colNames, False)

        Dim tmpShzGakuKari6 As Decimal = 0
        Dim tmpShzKingaku1_1E2step2 As Decimal = 0

        ' Example: with the ratio below 95, 10% specified-purchase returns of 100,000 give 7,800
        ' in 5_2E.
        If isKazeiKbn9Ten Then
            '特定課税仕入れ
            tmpShzGakuKari6 = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", TokuteiShiireKazeiKbn, zeiritsuKbn10)
            '特定課税仕入れに係る支払対価の返還等
            tmpShzKingaku1_1E2step2 = RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", TokuteiHenkanKazeiKbn, zeiritsuKbn10) * 7.8D) / 100, 0)
        End If

        ' 1_2E holds the 10% specified purchases as an amount, not a tax. Both columns are written
        ' even when they are zero.
        dr10Shz10PerFhyo1_1Ippan("Fhyo1_1Kingaku1_2E") = tmpShzGakuKari6
        dr10Shz10PerFhyo1_1Ippan("Fhyo1_1Kingaku5_2E") = tmpShzKingaku1_1E2step2

        ' D is reduced 8% and E is 10%. The standard 8% code is handled on 付表1-2.
        Dim tmpShzGakuKari7 As New Dictionary(Of String, String) From {
            {zeiritsuKbn8Keigen, "D"},    '軽減8%
            {zeiritsuKbn10, "E"}
        }

        ' These pairs also convert returns and bad debts. For example, 220,000 at 10% gives
        ' 15,600, and 54,000 at reduced 8% gives 3,120.
        Dim dicKojoKake8 As New Dictionary(Of String, Decimal()) From {
            {zeiritsuKbn8Keigen, {6.24D, 108}},
            {zeiritsuKbn10, {7.8D, 110}}
           }

        ' Recorded tax is scaled by 6.24/8 or 7.8/10. For example, 20,000 at 10% gives 15,600.
        Dim dicKojoKake8Waru As New Dictionary(Of String, Decimal())
        dicKojoKake8Waru.Add(zeiritsuKbn8Keigen, {6.24D, 8})
        dicKojoKake8Waru.Add(zeiritsuKbn10, {7.8D, 10})

        ' 624 / 10000 and 78 / 1000 are Double divisions that become 0.0624 and 0.078 as
        ' Decimal.
        Dim dicChiho8Rate As New Dictionary(Of String, Decimal) From {
        {zeiritsuKbn8Keigen, 624 / 10000},
        {zeiritsuKbn10, 78 / 1000}
        }

        ' The loop fills columns 1, 1_1, 2, 5_1 and 6 for D and E.
        For Each key In tmpShzGakuKari7.Keys
            Dim retsu As String = tmpShzGakuKari7(key)
            ' At 10% the specified purchases can join the base and the tax. The reduced 8% column
            ' never adds them.
            Dim isTenzuKikan As Boolean = zeiritsuKbn10.Equals(key)
            Dim taiKaUriageParam1 As Decimal = dicKojoKake8(key)(0)
            Dim taiKaUriageParam2 As Decimal = dicKojoKake8(key)(1)
            Dim Waru4TaiKaHenkan As Decimal = dicKojoKake8Waru(key)(0)
            Dim Waru48TaiKaHenkan As Decimal = dicKojoKake8Waru(key)(1)

            ' The flat rate, 0.0624 or 0.078, is used only under the stacked method, on the
            ' truncated base.
            Dim tmpChihoRate As Decimal = dicChiho8Rate(key)

            Dim tmpUriageZeikomi As Decimal = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiUriageKazeiKbn6Shu, key)
            Dim tmpUriageZeinuki As Decimal = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", KazeiUriageKazeiKbn6Shu, key)
            Dim tmpUriageZeigaku As Decimal = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", KazeiUriageKazeiKbn6Shu, key)

            ' Example at 10% under the stacked method: 1,100,000 tax-included plus 500,000
            ' tax-excluded gives 1,500,000.
            Dim tmpShzGakuKash6b As Decimal = 0
            If isShohizeiSanshutsuParamUriage Then
                tmpShzGakuKash6b = RoundDown((tmpUriageZeikomi * 100) / taiKaUriageParam2, 0) + tmpUriageZeinuki
            Else
                ' Example at 10% under the non-stacked method: 1,650,000 across the three columns
                ' gives 1,500,000.
                tmpShzGakuKash6b = RoundDown(((tmpUriageZeikomi + tmpUriageZeinuki + tmpUriageZeigaku) * 100) / taiKaUriageParam2, 0)
            End If

            '千円未満を切り捨てた課税標準額
            Dim tmpShzGakuKash6a As Decimal = 0
            ' This is the same rule as the 8% column of 付表1-2, applied to the 10% column with
            ' the 10% specified purchases.
            If isKazeiKbn9Ten AndAlso isTenzuKikan Then
                ' Example: 1,500,000 of sales and 250,500 of specified purchases are truncated to
                ' 1,750,000.
                tmpShzGakuKash6a = RoundDownUnder1000(tmpShzGakuKash6b + tmpShzGakuKari6)
            Else
                tmpShzGakuKash6a = RoundDownUnder1000(tmpShzGakuKash6b)
            End If
            ' 1E includes the 10% specified purchases when the ratio is below 95, while 1_1E never
            ' includes them.
            dr10Shz10PerFhyo1_1Ippan("Fhyo1_1Kingaku1" & retsu) = tmpShzGakuKash6a
            dr10Shz10PerFhyo1_1Ippan("Fhyo1_1Kingaku1_1" & retsu) = tmpShzGakuKash6b

            '課税標準額に対する消費税額
            Dim tmpShzGakuKash6c As Decimal = 0
            If isShohizeiSanshutsuParamUriage Then
                If isKazeiKbn9Ten AndAlso isTenzuKikan Then
                    ' The key here is the 10% code, so this total equals tmpShzGakuKari6.
                    Dim tmpShzGakuShiire As Decimal = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", TokuteiShiireKazeiKbn, key)
                    ' Example at 10%: 1,100,000 tax-included converts to 1,000,000, and 250,000 of
                    ' specified purchases bring the base to 1,250,000. At 0.078 that gives 97,500,
                    ' and 50,000 of recorded tax adds 39,000, for 136,500.
                    tmpShzGakuKash6c = RoundDown(RoundDownUnder1000(RoundDown((tmpUriageZeikomi * 100) / taiKaUriageParam2, 0) + tmpShzGakuShiire) * tmpChihoRate, 0) + RoundDown(tmpUriageZeigaku * Waru4TaiKaHenkan / Waru48TaiKaHenkan, 0)
                Else
                    ' Without specified purchases, the same sales give 78,000 + 39,000 = 117,000.
                    tmpShzGakuKash6c = RoundDown(RoundDownUnder1000((tmpUriageZeikomi * 100) / taiKaUriageParam2) * tmpChihoRate, 0) + RoundDown(tmpUriageZeigaku * Waru4TaiKaHenkan / Waru48TaiKaHenkan, 0)
                End If
            Else
                ' With a base of 1,000,000 at 10% this gives 1,000,000 × 7.8 / 100 = 78,000.
                tmpShzGakuKash6c = RoundDown(tmpShzGakuKash6a * taiKaUriageParam1 / 100, 0)
            End If

            dr10Shz10PerFhyo1_1Ippan("Fhyo1_1Kingaku2" & retsu) = tmpShzGakuKash6c
            ' As on 付表1-2, only the stacked branch can set this flag True.
            dr10Shz10PerFhyo1_1Ippan("Fhyo1_1Kingaku2" & retsu & "Kbn") = RoundDown(tmpShzGakuKash6a * taiKaUriageParam1 / 100, 0) <> tmpShzGakuKash6c

            '売上対価の返還等に係る税額
            dr10Shz10PerFhyo1_1Ippan("Fhyo1_1Kingaku5_1" & retsu) = RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TaikaHenkanKazeiKbn6Shu, key) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", TaikaHenkanKazeiKbn6Shu, key) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TaikaHenkanKazeiKbn6Shu, key)) * taiKaUriageParam1 / taiKaUriageParam2, 0)
            '貸倒れに係る税額
            dr10Shz10PerFhyo1_1Ippan("Fhyo1_1Kingaku6" & retsu) = RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KashidaoreSonshitsuKazeiKbn, key) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", KashidaoreSonshitsuKazeiKbn, key) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", KashidaoreSonshitsuKazeiKbn, key)) * taiKaUriageParam1 / taiKaUriageParam2, 0)
        Next key

        ' The 付表1-1 dictionaries are released. After this point only tmpAmount, tmpJogaiAmou, the
        ' flags and the ratio carry figures forward.
        dicChiho8Rate.Clear()
        dicChiho8Rate = Nothing
        dicKojoKake8Waru.Clear()
        dicKojoKake8Waru = Nothing
        dicKojoKake8.Clear()
        dicKojoKake8 = Nothing

        tmpShzGakuKari7.Clear()
        tmpShzGakuKari7 = Nothing

        dr10Shz10PerFhyo1_1Ippan = Nothing

        ' The main form is passed to IsZengakuKojo as a table, and its row 0 receives the values
        ' below. Rows(0), here and on each schedule, throws IndexOutOfRangeException if the table
        ' has no rows.
        Dim shinkokushoTable10Ippan As DataTable = DsShz10PerIppan.Tables("T_Shz10PerShinkokushoIppan")
        Dim Shinkokushoip1 As DataRow = shinkokushoTable10Ippan.Rows(0)

        ' Only the rate totals 1DA to 5DA go in here. 6DA is passed to IsZengakuKojo
        ' separately, and 7DA and 8DA are not passed at all.
        Dim KazeiuriageTotalKingaku As Decimal = tmpAmount("1DA") _
                                                + tmpAmount("2DA") _
                                                + tmpAmount("3DA") _
                                                + tmpAmount("4DA") _
                                                + tmpAmount("5DA")

        ' 6DA goes to IsZengakuKojo as a separate argument, alongside the rate totals and the
        ' ratio.
        Dim YushutsuUriageKingaku As Decimal = tmpAmount("6DA")

        '全額控除判定
        Dim isZengaku As Boolean = Me.IsZengakuKojo(shzUserContext, shinkokushoKbn, shinkokushoTable10Ippan, KazeiuriageTotalKingaku, YushutsuUriageKingaku, kazeiUriageWariai, 0D)

        ' Only the table variable is dropped. Shinkokushoip1 still refers to its row.
        shinkokushoTable10Ippan = Nothing

        colNames = {
            "IppanKingaku1Kbn",
            "IppanKingaku2Kbn",
            "IppanKingaku3Kbn",
            "IppanKingaku4Kbn",
            "IppanKingaku5Kbn",
            "IppanKingaku6Kbn",
            "IppanKingaku15Kbn",
            "IppanKingaku16Kbn",
            "IppanKingaku17Kbn",
            "IppanKingaku18Kbn",
            "IppanKingaku26Kbn"
        }
        ' These flags are reset after IsZengakuKojo has run, so that call sees the values the row
        ' held before.
        Me.SetColumnBoolValuesAll(Shinkokushoip1, colNames, False)
        ' Passing -1 leaves ShinkokushoKbn as it already stands in the row.
        If shinkokushoKbn <> -1 Then
            ' The code is stored as its string form, so 1 becomes "1".
            Shinkokushoip1("ShinkokushoKbn") = shinkokushoKbn.ToString
        End If
        ' 81F and 82F are totals over all rates.
        Shinkokushoip1("IppanKingaku10") = tmpJogaiAmou("81F")
        ' Both values are written from the sums over every rate code, with no conversion.
        Shinkokushoip1("IppanKingaku21") = tmpJogaiAmou("82F")
        ' Exactly one of TokureiYuko and TokureiMuko is True, and only the sales method
        ' decides which.
        If isShohizeiSanshutsuParamUriage Then
            ' The stacked sales method sets TokureiYuko, and the non-stacked method sets
            ' TokureiMuko.
            Shinkokushoip1("TokureiYuko") = True
            Shinkokushoip1("TokureiMuko") = False
        Else
            Shinkokushoip1("TokureiYuko") = False
            Shinkokushoip1("TokureiMuko") = True
        End If


        ' The value is read from row 0 of the client info, the same row whose KazeiKbn was forced
        ' to "2".
        Dim isShirekojoAnbunKbn As Boolean = CBool(komonsakiInfoData.M_CmmKomonsakiInfo(0).ShirekojoAnbunKbn)
        ' A full deduction gives "3" whatever ShirekojoAnbunKbn holds. Otherwise the code is
        ' "1" when ShirekojoAnbunKbn is set and "2" when it is not.
        If isZengaku = False AndAlso isShirekojoAnbunKbn = True Then

            Shinkokushoip1("KoujoZeigakuCalc") = "1"  '区分1
        ElseIf isZengaku = False AndAlso isShirekojoAnbunKbn = False Then
            Shinkokushoip1("KoujoZeigakuCalc") = "2"  '区分2
        Else
            Shinkokushoip1("KoujoZeigakuCalc") = "3"  '区分3
        End If

        ' The value is written only when a prior-period row exists; otherwise the column keeps
        ' what the table already held. Taxable plus export sales are divided by 1,000 and
        ' passed to ToHalfAjust at 0 places, so 12,345,500 becomes 12,345.5 before rounding to
        ' whole thousands.
        If 0 < zaiZenkiZenzenkiShohizeigakuData.M_ZaiZenkiZenzenkiShohizeigaku.Count Then
            ' Only row 0 of the prior-period data is read, even if more rows were returned.
            Shinkokushoip1("KijunkikanKazeiuriage") = ToHalfAjust((zaiZenkiZenzenkiShohizeigakuData.M_ZaiZenkiZenzenkiShohizeigaku(0).KazeiUriagedaka + zaiZenkiZenzenkiShohizeigakuData.M_ZaiZenkiZenzenkiShohizeigaku(0).YushutuUriagedaka) / 1000, 0)
        End If
        Shinkokushoip1 = Nothing

        ' Each table is copied, so the subsystem input shares no table objects with
        ' DsShz10PerIppan. The client-info row carries the KazeiKbn of "2" set above.
        Dim localTableNames() As String = ZaiShHonsokuCalcData.Get10PerTableNames
        Dim DsShzInshKetsu10Ippan As DataSet = New DataSet
        ' The client info goes in first, then the base table, then each schedule table. Merging a
        ' DataTable adds it under its own name, with its schema and rows.
        DsShzInshKetsu10Ippan.Merge(komonsakiInfoData.M_CmmKomonsakiInfo.Copy)
        DsShzInshKetsu10Ippan.Merge(DsShz10PerIppan.Tables(TableNameShzBase).Copy)

        ' If a name from Get10PerTableNames is not a table in DsShz10PerIppan, Tables(itm) returns
        ' Nothing and Copy throws NullReferenceException.
        For Each itm In localTableNames
            DsShzInshKetsu10Ippan.Merge(DsShz10PerIppan.Tables(itm).Copy)
        Next

        ' This call passes userContext, while the earlier table fetch passed shzUserContext.
        Dim DsShzKekka10Ippan As DataSet = Me.GetShohizeiSubSystemData(userContext, "Shz.DataAccess", "ShzCalcLogic", "IppanAll", DsShzInshKetsu10Ippan)
        ' The input dataset is released once the subsystem call has returned its own dataset.
        DsShzInshKetsu10Ippan = Nothing


        ' The result object starts empty and is filled only from the subsystem's output.
        Dim inshHonsoku10Ippan As New ZaiShHonsokuCalcData
        ' The result holds only the base table and the tables named by Get10PerTableNames, all
        ' taken from the subsystem's output.
        inshHonsoku10Ippan.ShzBaseDs.Merge(DsShzKekka10Ippan.Tables(TableNameShzBase).Copy)

        For Each itm In localTableNames
            ' Each name is passed to GetMatchDataSetProperty, and the dataset it returns receives
            ' a copy of the table of that name. A name absent from the subsystem's output makes
            ' Tables(itm) return Nothing, and Copy then throws.
            inshHonsoku10Ippan.GetMatchDataSetProperty(itm).Merge(DsShzKekka10Ippan.Tables(itm).Copy)
        Next itm

        DsShzKekka10Ippan = Nothing

        ' None of the work lists or fetched data is part of the returned object, so clearing them
        ' here does not touch the result.
        tmpJogaiAmou.Clear()
        tmpJogaiAmou = Nothing
        tmpAmount.Clear()
        tmpAmount = Nothing
        zaiZenkiZenzenkiShohizeigakuData = Nothing

        zaiBasicInfoData = Nothing
        komonsakiInfoData = Nothing

        ' The caller receives the figures computed above only as the subsystem returned them, in
        ' the base table and the named schedule tables.
        Return inshHonsoku10Ippan
    End Function
#End Region

End Class
