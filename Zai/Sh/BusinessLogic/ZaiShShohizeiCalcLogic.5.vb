' Works out sales and tax figures for categories 1 to 6 at each rate in ZeiritsuKubunList10Per,
' then three deduction candidates, and returns them in a new CZaiJigyoBunruiCalcKekkaInfo2Data. It
' reads the passed ledger totals table, which it may also rewrite in place. From it, it builds one
' result row per rate. Those rows feed a total row with ZeiritsuKbn "0" and a subtotal row "9" for
' the rates IsShokeiTargetKazeiKubun accepts. The rate rows are added first and the two summary
' rows last, and later loops find rows by position, so this order of additions must not change.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Sh.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Sh.Data

Partial Public Class ZaiShShohizeiCalcLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' 10％の時の事業区分別計算結果を計算するメソッド
    ''' </summary>
    Public Function JigyoBunruiCalc10Per(ByVal userContext As UserContextData, ByVal totalShohizeiDenpyoKekkaInfoData As CZaiTotalShohizeiDenpyoKekkaInfoData) As CZaiJigyoBunruiCalcKekkaInfo2Data
        ' taxRate, zeigaku_keisanBunshi and zeigaku_keisanBunbo are reloaded from the 10Per arrays
        ' at the current index, in both the first loop and the deduction loop, so each formula
        ' uses the coefficients of the rate being processed.
        Dim taxRate As Decimal, zeigaku_keisanBunshi As Decimal, zeigaku_keisanBunbo As Decimal
        Dim jigyoBunruiCalcKekkaInfo2Data As CZaiJigyoBunruiCalcKekkaInfo2Data
        Dim JigyoKbnArray() As Integer, zeiritsuKbnList() As String
        Dim USaki As ZaiFwKomonsakiInfoLogic, uSakiData As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow

        ' uSakiData is the first client row. Its JigyobunruiKbn flag decides whether each rate's
        ' ledger rows are first folded into one category, and which formula GensokuKeisanZeigaku
        ' uses. Its JigyoKbn1 to JigyoKbn6 flags choose that single category.
        USaki = New ZaiFwKomonsakiInfoLogic
        uSakiData = USaki.GetKomonsakiInfoData(userContext).M_CmmKomonsakiInfo(0)

        Dim bas As New ZaiFwBasicInfoLogic()
        Dim bData As ZaiBasicInfoData.M_ZaiBasicInfoRow
        ' ShohizeiCalcMethodKbn on the first basic-info row selects the formulas. With "0" or "1",
        ' only tax-inclusive amounts are converted and tax-exclusive ones are added as they are.
        ' With "2" or "3", all three amount columns are treated as gross. Any other value skips
        ' the sales and tax formulas entirely.
        bData = bas.GetBasicInfoData(userContext).M_ZaiBasicInfo(0)

        Dim rentsu As Integer
        rentsu = 0

        JigyoKbnArray = [Enum].GetValues(GetType(JigyoKbn))
        ' Each string pairs a code 11–16 with its matching code 21–26 and is dropped straight into
        ' an IN filter; position i here matches position i of JigyoKbnArray.
        zeiritsuKbnList = {"11, 21", "12, 22", "13, 23", "14, 24", "15, 25", "16, 26"}
        ' Scanning from the last pair down, rentsu takes the JigyoKbn value at the first position
        ' whose codes have any ledger row; for instance, rows only under 12 and 15 stop the scan
        ' at the 15/25 pair. A COUNT with no matches is 0, so an empty table never sets it.
        For i As Integer = zeiritsuKbnList.Length - 1 To 0 Step -1
            If 0 < NDec(totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Compute("COUNT(KazeiKbn)", String.Format("KazeiKbn IN ({0})", zeiritsuKbnList(i)))) Then
                rentsu = JigyoKbnArray(i)
                Exit For
            End If
        Next
        ' With no category rows at all, category 4 receives the amounts kept outside the numbered
        ' categories. Whatever rentsu ends as must be 1 to 6, since it is spliced into the
        ' KazeiUriage and Shohizei column names.
        If rentsu = 0 Then
            rentsu = 4
        End If

        jigyoBunruiCalcKekkaInfo2Data = New CZaiJigyoBunruiCalcKekkaInfo2Data
        ' Keikakekka (ZeiritsuKbn "0") collects the sum over every rate, and KeigenKekka ("9")
        ' only over rates that IsShokeiTargetKazeiKubun accepts. Both stay outside the table until
        ' the category counts have been taken, so those Compute calls see only the rate rows.
        Dim KekkaInfo2 As CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2Row, Keikakekka As CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2Row, KeigenKekka As CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2Row
        Keikakekka = jigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2.NewC_ZaiJigyoBunruiCalcKekkaInfo2Row
        Keikakekka.JimushoID = userContext.JimushoID
        Keikakekka.NaibuID = userContext.Komonsaki.NaibuID
        Keikakekka.ZeiritsuKbn = "0"
        KeigenKekka = jigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2.NewC_ZaiJigyoBunruiCalcKekkaInfo2Row
        KeigenKekka.JimushoID = userContext.JimushoID
        KeigenKekka.NaibuID = userContext.Komonsaki.NaibuID
        KeigenKekka.ZeiritsuKbn = "9"

        ' judge(n) is True when any rate row has a nonzero KazeiUriage n; the pair candidates use
        ' it to require both categories of a pair to be present.
        Dim judge As New Dictionary(Of Integer, Boolean)

        ' Position here must equal row position in the result table: the rate rows added by the
        ' first loop come first, then the "0" and "9" rows. So ZeiritsuKubunList10Per has to hold
        ' "1" to "5" in this same order.
        Dim zeiritsuBunruiKbnList() As String = {"1", "2", "3", "4", "5", "0", "9"}
        Dim zeiritsuKbn As String, sonotaKazeiKbn As Integer, uriageshohizeiKeikakekka As Integer
        '課税区分
        Dim kazeikubun1 As Integer
        Dim jigyoNo As Integer, jigyoNoStr As String, kazeiJigyoCount As Integer
        Dim KeyStrShohizei As String, KeystrHyojun As String
        ' minusFlg turns True once any checked row shows a negative amount or a nonzero
        ' KasidaoreKaishuShohizei; it then keeps the summary rows from being replaced by sums of
        ' the rate rows. The two strings end up holding column names picked on the total row and
        ' read from every other row.
        Dim minusFlg As Boolean, dataRow10KojoShouhizei As String, dataRow10TekiyoKojyoKbn As String

        minusFlg = False
        dataRow10KojoShouhizei = String.Empty
        dataRow10TekiyoKojyoKbn = String.Empty
        ' One pass per rate: optionally fold the ledger rows into one category, add the rate's
        ' result row, fill its category sales and tax, and add them into the two summary rows.
        For zeiritsuIdx As Integer = 0 To ZeiritsuKubunList10Per.Length - 1
            zeiritsuKbn = ZeiritsuKubunList10Per(zeiritsuIdx)
            '各計算係数
            taxRate = ZeiritsuPercentKokuzei10Per(zeiritsuIdx)
            ' The coefficient arrays are indexed in step with ZeiritsuKubunList10Per, so all four
            ' lists must keep the same length and order.
            zeigaku_keisanBunshi = ZeirigakuKeisanBunshiKokuzei10Per(zeiritsuIdx)
            zeigaku_keisanBunbo = ZeirigakuKeisanBunboKokuzei10Per(zeiritsuIdx)

            ' KeyStrShohizei selects the codes in KazeiUriageKazeiKbn6Shu and KeystrHyojun those
            ' in TaikaHenkanKazeiKbn6Shu, both for this rate; these two code lists drive every
            ' total that follows.
            KeyStrShohizei = String.Format("KazeiKbn IN ({0}) AND ZeiritsuKbn = '{1}'", KazeiUriageKazeiKbn6Shu, zeiritsuKbn)
            KeystrHyojun = String.Format("KazeiKbn IN ({0}) AND ZeiritsuKbn = '{1}'", TaikaHenkanKazeiKbn6Shu, zeiritsuKbn)

            ' When JigyobunruiKbn is off, all rows matching the first filter are moved onto one
            ' code and all rows matching the second onto another, so the category figures below
            ' land in a single category.
            If Not uSakiData.JigyobunruiKbn Then
                ' The first JigyoKbn flag that is set, checked from 1 to 6, chooses the pair of
                ' target codes; with no flag set, 12 and 22 are used.
                Select Case True
                    Case uSakiData.JigyoKbn1
                        sonotaKazeiKbn = 11
                        uriageshohizeiKeikakekka = 21
                    Case uSakiData.JigyoKbn2
                        sonotaKazeiKbn = 12
                        uriageshohizeiKeikakekka = 22
                    Case uSakiData.JigyoKbn3
                        sonotaKazeiKbn = KessanTsuki
                        uriageshohizeiKeikakekka = 23
                    Case uSakiData.JigyoKbn4
                        sonotaKazeiKbn = 14
                        uriageshohizeiKeikakekka = 24
                    Case uSakiData.JigyoKbn5
                        sonotaKazeiKbn = 15
                        uriageshohizeiKeikakekka = 25
                    Case uSakiData.JigyoKbn6
                        sonotaKazeiKbn = 16
                        uriageshohizeiKeikakekka = 26
                    Case Else
                        sonotaKazeiKbn = 12
                        uriageshohizeiKeikakekka = 22
                End Select

                ' The first pass moves the KeyStrShohizei rows and the second the KeystrHyojun
                ' rows; each pass starts its six accumulators at zero.
                For Each tableSelectString As String In New String() {KeyStrShohizei, KeystrHyojun}
                    Dim zeikomiKingaku As Decimal = 0, zeinukiKingaku As Decimal = 0, zeigakuKingaku As Decimal = 0, furikaegozeinukiKingaku As Decimal = 0, furikaeshohizeiKingaku As Decimal = 0, sonotaKingakku As Decimal = 0
                    For Each row As CZaiTotalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfoRow In DirectCast(totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Select(tableSelectString), CZaiTotalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfoRow())
                        zeikomiKingaku += row.ZeikomiKingaku
                        zeinukiKingaku += row.ZeinukiKingaku
                        zeigakuKingaku += row.ZeigakuKingaku
                        furikaegozeinukiKingaku += row.FurikaegozeinukiKingaku
                        furikaeshohizeiKingaku += row.FurikaeshohizeiKingaku
                        sonotaKingakku += row.SonotaKingakku

                        ' Zeroing each source row after reading it, then writing the sum to one
                        ' row, moves the amounts rather than copying them. When the target code is
                        ' one of the filtered codes, later totals over the same lists stay
                        ' unchanged. A target row that already matched is zeroed and refilled, so
                        ' nothing is counted twice.
                        row.ZeikomiKingaku = 0
                        row.ZeinukiKingaku = 0
                        row.ZeigakuKingaku = 0
                        row.FurikaegozeinukiKingaku = 0
                        row.FurikaeshohizeiKingaku = 0
                        row.SonotaKingakku = 0
                    Next
                    ' The first filter's sum goes to sonotaKazeiKbn and the second's to
                    ' uriageshohizeiKeikakekka; the pass is told apart by comparing the filter
                    ' string that drove it.
                    If tableSelectString.Equals(KeyStrShohizei) Then
                        kazeikubun1 = sonotaKazeiKbn
                    Else
                        kazeikubun1 = uriageshohizeiKeikakekka
                    End If

                    ' FindByKazeiKbnZeiritsuKbn looks the row up by KazeiKbn and ZeiritsuKbn; when
                    ' no ledger row exists for that pair yet, one is created and added so the sums
                    ' have a row to land on.
                    Dim row10 As CZaiTotalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfoRow = totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.FindByKazeiKbnZeiritsuKbn(kazeikubun1, zeiritsuKbn)
                    If row10 Is Nothing Then
                        row10 = totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.NewC_ZaiTotalShohizeiDenpyoKekkaInfoRow
                        row10.KazeiKbn = kazeikubun1
                        row10.ZeiritsuKbn = zeiritsuKbn
                        totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.AddC_ZaiTotalShohizeiDenpyoKekkaInfoRow(row10)
                    End If
                    ' Assignment replaces whatever the target row held with the moved sums.
                    row10.ZeikomiKingaku = zeikomiKingaku
                    row10.ZeinukiKingaku = zeinukiKingaku
                    row10.ZeigakuKingaku = zeigakuKingaku
                    row10.FurikaegozeinukiKingaku = furikaegozeinukiKingaku
                    row10.FurikaeshohizeiKingaku = furikaeshohizeiKingaku
                    row10.SonotaKingakku = sonotaKingakku
                Next
            End If

            '税率区分の計算データの計算
            KekkaInfo2 = jigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2.NewC_ZaiJigyoBunruiCalcKekkaInfo2Row
            ' The rate's result row joins the table straight away, so its position follows the
            ' order of ZeiritsuKubunList10Per.
            KekkaInfo2.JimushoID = userContext.JimushoID
            KekkaInfo2.NaibuID = userContext.Komonsaki.NaibuID
            KekkaInfo2.ZeiritsuKbn = zeiritsuKbn
            jigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2.AddC_ZaiJigyoBunruiCalcKekkaInfo2Row(KekkaInfo2)

            '計算結果２のDataRow作成
            Dim kazeiRows() As CZaiTotalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfoRow
            ' kazeiRows holds the rows of both code lists for this rate. Codes 10 and 20 feed the
            ' Sonota figures; 11–16 and 21–26 feed the numbered categories.
            kazeiRows = DirectCast(totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo.Select(String.Format("KazeiKbn IN ({0}, {1}) AND ZeiritsuKbn = '{2}'", KazeiUriageKazeiKbn6Shu, TaikaHenkanKazeiKbn6Shu, zeiritsuKbn)), CZaiTotalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfoRow())
            ' Methods "0" and "1": a tax-inclusive amount is split by the rate's divisor and
            ' ZeinukiKingaku is added unchanged, while ZeigakuKingaku times zeigaku_keisanBunshi
            ' adds to the tax. For example, with taxRate 10 and zeigaku_keisanBunbo 110,
            ' ZeikomiKingaku 11,000 gives 10,000 sales and 1,000 tax; each part is rounded down on
            ' its own.
            If bData.ShohizeiCalcMethodKbn.Equals("0") OrElse bData.ShohizeiCalcMethodKbn.Equals("1") Then
                For Each row As CZaiTotalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfoRow In kazeiRows
                    ' jigyoNo is the last digit of the code, so 23 addresses KazeiUriage3 and
                    ' Shohizei3. Codes 10 and 20 give 0, which the "#" format turns into an empty
                    ' string, but those cases never build a column name.
                    jigyoNo = CInt(Right(NStr(row.KazeiKbn), 1))
                    jigyoNoStr = jigyoNo.ToString("#").Trim
                    ' Codes 11–16 assign, while 21–26 subtract from the stored value, so a
                    ' category's subtraction survives only if its 2x row is visited after its 1x
                    ' row. Codes 10 and 20 both adjust SonotaKazeiUriage and do not depend on
                    ' order.
                    Select Case row.KazeiKbn
                        Case 10
                            KekkaInfo2.SonotaKazeiUriage += Math.RoundDown((row.ZeikomiKingaku * 100) / zeigaku_keisanBunbo, 0) + row.ZeinukiKingaku
                            KekkaInfo2.SonotaShohizei += Math.RoundDown(row.ZeikomiKingaku * taxRate / zeigaku_keisanBunbo, 0) + Math.RoundDown(row.ZeigakuKingaku * zeigaku_keisanBunshi, 0)

                        Case 11, 12, 13, 14, 15, 16
                            KekkaInfo2(String.Format("KazeiUriage{0}", jigyoNoStr)) = Math.RoundDown((row.ZeikomiKingaku * 100) / zeigaku_keisanBunbo, 0) + row.ZeinukiKingaku
                            KekkaInfo2(String.Format("Shohizei{0}", jigyoNoStr)) = Math.RoundDown(row.ZeikomiKingaku * taxRate / zeigaku_keisanBunbo, 0) + Math.RoundDown(row.ZeigakuKingaku * zeigaku_keisanBunshi, 0)

                        Case 20
                            ' The 20 and 21–26 codes use the same gross formula under every
                            ' method: all three amount columns are summed and split by the
                            ' divisor. For example, 1,100 with taxRate 10 and divisor 110 takes
                            ' 1,000 off the sales and 100 off the tax.
                            KekkaInfo2.SonotaKazeiUriage -= Math.RoundDown((row.ZeikomiKingaku + row.ZeinukiKingaku + row.ZeigakuKingaku) * 100 / zeigaku_keisanBunbo, 0)
                            KekkaInfo2.SonotaShohizei -= Math.RoundDown((row.ZeikomiKingaku + row.ZeinukiKingaku + row.ZeigakuKingaku) * taxRate / zeigaku_keisanBunbo, 0)

                        Case 21, 22, 23, 24, 25, 26
                            KekkaInfo2(String.Format("KazeiUriage{0}", jigyoNoStr)) = NDec(KekkaInfo2(String.Format("KazeiUriage{0}", jigyoNoStr))) - Math.RoundDown((row.ZeikomiKingaku + row.ZeinukiKingaku + row.ZeigakuKingaku) * 100 / zeigaku_keisanBunbo, 0)
                            KekkaInfo2(String.Format("Shohizei{0}", jigyoNoStr)) = NDec(KekkaInfo2(String.Format("Shohizei{0}", jigyoNoStr))) - Math.RoundDown((row.ZeikomiKingaku + row.ZeinukiKingaku + row.ZeigakuKingaku) * taxRate / zeigaku_keisanBunbo, 0)

                    End Select
                Next

                ' The standard tax comes from TotalShohizeiDenpyoCalc over
                ' KazeiUriageKazeiKbn6Shu, not from the category columns. The tax-inclusive total
                ' is converted, rounded down to whole thousands and multiplied by taxRate percent,
                ' then ZeigakuKingaku times zeigaku_keisanBunshi is added. For example, with
                ' taxRate 10, divisor 110 and no ZeigakuKingaku, 1,234,567 becomes 1,122,333.6,
                ' then 1,122,000, then 112,200.
                KekkaInfo2.KazeiHyojunShohizei = Math.RoundDown(Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiUriageKazeiKbn6Shu, zeiritsuKbn) * 100) / zeigaku_keisanBunbo, -3) * (taxRate * 0.01D), 0) + Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", KazeiUriageKazeiKbn6Shu, zeiritsuKbn) * zeigaku_keisanBunshi, 0)
                '共通項目に追加
                Keikakekka.KazeiHyojunShohizei += KekkaInfo2.KazeiHyojunShohizei
                '(軽減)項目に加算
                If IsShokeiTargetKazeiKubun(zeiritsuKbn) = True Then
                    ' Only rates accepted by IsShokeiTargetKazeiKubun feed the subtotal row; the
                    ' same test gates every addition into KeigenKekka.
                    KeigenKekka.KazeiHyojunShohizei += KekkaInfo2.KazeiHyojunShohizei
                End If
            ElseIf bData.ShohizeiCalcMethodKbn.Equals("2") OrElse bData.ShohizeiCalcMethodKbn.Equals("3") Then
                For Each row As CZaiTotalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfoRow In kazeiRows
                    jigyoNo = CInt(Right(NStr(row.KazeiKbn), 1))
                    jigyoNoStr = jigyoNo.ToString("#").Trim
                    Select Case row.KazeiKbn
                        Case 10
                            ' Methods "2" and "3" add ZeikomiKingaku, ZeinukiKingaku and
                            ' ZeigakuKingaku together and treat the sum as tax-inclusive. For
                            ' example, 8,000 + 2,000 + 1,000 with taxRate 10 and divisor 110 gives
                            ' 10,000 sales and 1,000 tax.
                            KekkaInfo2.SonotaKazeiUriage += Math.RoundDown((row.ZeikomiKingaku + row.ZeinukiKingaku + row.ZeigakuKingaku) * 100 / zeigaku_keisanBunbo, 0)
                            KekkaInfo2.SonotaShohizei += Math.RoundDown((row.ZeikomiKingaku + row.ZeinukiKingaku + row.ZeigakuKingaku) * taxRate / zeigaku_keisanBunbo, 0)

                        Case 11, 12, 13, 14, 15, 16
                            KekkaInfo2(String.Format("KazeiUriage{0}", jigyoNoStr)) = Math.RoundDown((row.ZeikomiKingaku + row.ZeinukiKingaku + row.ZeigakuKingaku) * 100 / zeigaku_keisanBunbo, 0)
                            KekkaInfo2(String.Format("Shohizei{0}", jigyoNoStr)) = Math.RoundDown((row.ZeikomiKingaku + row.ZeinukiKingaku + row.ZeigakuKingaku) * taxRate / zeigaku_keisanBunbo, 0)

                        Case 20
                            KekkaInfo2.SonotaKazeiUriage -= Math.RoundDown((row.ZeikomiKingaku + row.ZeinukiKingaku + row.ZeigakuKingaku) * 100 / zeigaku_keisanBunbo, 0)
                            KekkaInfo2.SonotaShohizei -= Math.RoundDown((row.ZeikomiKingaku + row.ZeinukiKingaku + row.ZeigakuKingaku) * taxRate / zeigaku_keisanBunbo, 0)

                        Case 21, 22, 23, 24, 25, 26
                            KekkaInfo2(String.Format("KazeiUriage{0}", jigyoNoStr)) = NDec(KekkaInfo2(String.Format("KazeiUriage{0}", jigyoNoStr))) - Math.RoundDown((row.ZeikomiKingaku + row.ZeinukiKingaku + row.ZeigakuKingaku) * 100 / zeigaku_keisanBunbo, 0)
                            KekkaInfo2(String.Format("Shohizei{0}", jigyoNoStr)) = NDec(KekkaInfo2(String.Format("Shohizei{0}", jigyoNoStr))) - Math.RoundDown((row.ZeikomiKingaku + row.ZeinukiKingaku + row.ZeigakuKingaku) * taxRate / zeigaku_keisanBunbo, 0)

                    End Select
                Next

                ' The gross total of the KazeiUriageKazeiKbn6Shu codes is converted, rounded down
                ' to whole thousands and taxed at taxRate percent; unlike methods "0" and "1",
                ' there is no separate ZeigakuKingaku term.
                KekkaInfo2.KazeiHyojunShohizei = Math.RoundDown(Math.RoundDown(((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiUriageKazeiKbn6Shu, zeiritsuKbn) +
                                                                                  TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", KazeiUriageKazeiKbn6Shu, zeiritsuKbn) +
                                                                                  TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", KazeiUriageKazeiKbn6Shu, zeiritsuKbn)) * 100) / zeigaku_keisanBunbo, -3) * (taxRate * 0.01D), 0)
                '共通項目に追加
                Keikakekka.KazeiHyojunShohizei += KekkaInfo2.KazeiHyojunShohizei
                '(軽減)項目に加算
                If IsShokeiTargetKazeiKubun(zeiritsuKbn) = True Then
                    KeigenKekka.KazeiHyojunShohizei += KekkaInfo2.KazeiHyojunShohizei
                End If
            End If

            '売上/課税売上高
            KekkaInfo2(String.Format("KazeiUriage{0}", rentsu)) = NDec(KekkaInfo2(String.Format("KazeiUriage{0}", rentsu))) + KekkaInfo2.SonotaKazeiUriage
            ' Amounts kept outside the numbered categories (codes 10 and 20) are added into
            ' category rentsu, so the six category columns together also hold them.
            KekkaInfo2(String.Format("Shohizei{0}", rentsu)) = NDec(KekkaInfo2(String.Format("Shohizei{0}", rentsu))) + KekkaInfo2.SonotaShohizei 'その他項目の課税売上高、消費税額を事業区分の特定区分に計上
            If bData.ShohizeiCalcMethodKbn.Equals("0") OrElse bData.ShohizeiCalcMethodKbn.Equals("1") Then
                ' GokeiKazeiUriage is the rate's net figure taken from ledger totals: converted
                ' tax-inclusive amounts plus ZeinukiKingaku, minus the gross
                ' TaikaHenkanKazeiKbn6Shu total. For example, with divisor 110, 22,000 inclusive
                ' and 5,000 exclusive less 1,100 give 20,000 + 5,000 − 1,000 = 24,000. Rounding
                ' happens once on the totals, so this may differ slightly from the sum of the
                ' category columns.
                KekkaInfo2.GokeiKazeiUriage = Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiUriageKazeiKbn6Shu, zeiritsuKbn) * 100) / zeigaku_keisanBunbo, 0) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", KazeiUriageKazeiKbn6Shu, zeiritsuKbn) - _
                    Math.RoundDown(((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TaikaHenkanKazeiKbn6Shu, zeiritsuKbn) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", TaikaHenkanKazeiKbn6Shu, zeiritsuKbn) + _
                                     TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TaikaHenkanKazeiKbn6Shu, zeiritsuKbn)) * 100) / zeigaku_keisanBunbo, 0)
            ElseIf bData.ShohizeiCalcMethodKbn.Equals("2") OrElse bData.ShohizeiCalcMethodKbn.Equals("3") Then
                ' For methods "2" and "3", both code lists are summed over all three columns and
                ' converted as gross.
                KekkaInfo2.GokeiKazeiUriage =
                    Math.RoundDown(((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiUriageKazeiKbn6Shu, zeiritsuKbn) +
                                     TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", KazeiUriageKazeiKbn6Shu, zeiritsuKbn) +
                                     TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", KazeiUriageKazeiKbn6Shu, zeiritsuKbn)) * 100) / zeigaku_keisanBunbo, 0) -
                    Math.RoundDown(((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TaikaHenkanKazeiKbn6Shu, zeiritsuKbn) +
                                     TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", TaikaHenkanKazeiKbn6Shu, zeiritsuKbn) +
                                     TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TaikaHenkanKazeiKbn6Shu, zeiritsuKbn)) * 100) / zeigaku_keisanBunbo, 0)
            End If

            ' Each category's share of the rate's net total in percent, rounded down to one
            ' decimal: 18,000 of 24,000 gives 75.0.
            If KekkaInfo2.GokeiKazeiUriage <> 0 Then
                KekkaInfo2.UriageRate1 = Math.RoundDown(((KekkaInfo2.KazeiUriage1 / KekkaInfo2.GokeiKazeiUriage) * 100), 1)
                KekkaInfo2.UriageRate2 = Math.RoundDown(((KekkaInfo2.KazeiUriage2 / KekkaInfo2.GokeiKazeiUriage) * 100), 1)
                KekkaInfo2.UriageRate3 = Math.RoundDown(((KekkaInfo2.KazeiUriage3 / KekkaInfo2.GokeiKazeiUriage) * 100), 1)
                KekkaInfo2.UriageRate4 = Math.RoundDown(((KekkaInfo2.KazeiUriage4 / KekkaInfo2.GokeiKazeiUriage) * 100), 1)
                KekkaInfo2.UriageRate5 = Math.RoundDown(((KekkaInfo2.KazeiUriage5 / KekkaInfo2.GokeiKazeiUriage) * 100), 1)
                KekkaInfo2.UriageRate6 = Math.RoundDown(((KekkaInfo2.KazeiUriage6 / KekkaInfo2.GokeiKazeiUriage) * 100), 1)
            Else
                ' A zero net total would divide by zero, so all shares are set to 0, while
                ' GokeiUriageRate below is still set to 100 for every rate row.
                KekkaInfo2.UriageRate1 = 0
                KekkaInfo2.UriageRate2 = 0
                KekkaInfo2.UriageRate3 = 0
                KekkaInfo2.UriageRate4 = 0
                KekkaInfo2.UriageRate5 = 0
                KekkaInfo2.UriageRate6 = 0
            End If
            '売上割合
            KekkaInfo2.GokeiUriageRate = 100
            '消費税額
            For Each shouhizeirate As Decimal In {KekkaInfo2.Shohizei1, KekkaInfo2.Shohizei2, KekkaInfo2.Shohizei3, KekkaInfo2.Shohizei4, KekkaInfo2.Shohizei5, KekkaInfo2.Shohizei6}
                ' The rate row's GokeiShouhizei sums only positive category taxes, so a category
                ' whose subtractions exceed its sales does not lower the divisor used in the
                ' weighted deductions.
                If 0 < shouhizeirate Then
                    KekkaInfo2.GokeiShouhizei += shouhizeirate
                End If
            Next

            ' Category sales and tax are summed into the total row before any flooring, so a
            ' negative category at one rate offsets a positive one at another.
            Keikakekka.KazeiUriage1 += KekkaInfo2.KazeiUriage1
            Keikakekka.KazeiUriage2 += KekkaInfo2.KazeiUriage2
            Keikakekka.KazeiUriage3 += KekkaInfo2.KazeiUriage3
            Keikakekka.KazeiUriage4 += KekkaInfo2.KazeiUriage4
            Keikakekka.KazeiUriage5 += KekkaInfo2.KazeiUriage5
            Keikakekka.KazeiUriage6 += KekkaInfo2.KazeiUriage6
            Keikakekka.GokeiKazeiUriage += KekkaInfo2.GokeiKazeiUriage
            Keikakekka.SonotaKazeiUriage += KekkaInfo2.SonotaKazeiUriage
            Keikakekka.Shohizei1 += KekkaInfo2.Shohizei1
            Keikakekka.Shohizei2 += KekkaInfo2.Shohizei2
            Keikakekka.Shohizei3 += KekkaInfo2.Shohizei3
            Keikakekka.Shohizei4 += KekkaInfo2.Shohizei4
            Keikakekka.Shohizei5 += KekkaInfo2.Shohizei5
            Keikakekka.Shohizei6 += KekkaInfo2.Shohizei6
            Keikakekka.SonotaShohizei += KekkaInfo2.SonotaShohizei
            '(軽減)項目に加算
            If IsShokeiTargetKazeiKubun(zeiritsuKbn) = True Then
                KeigenKekka.KazeiUriage1 += KekkaInfo2.KazeiUriage1
                KeigenKekka.KazeiUriage2 += KekkaInfo2.KazeiUriage2
                KeigenKekka.KazeiUriage3 += KekkaInfo2.KazeiUriage3
                KeigenKekka.KazeiUriage4 += KekkaInfo2.KazeiUriage4
                KeigenKekka.KazeiUriage5 += KekkaInfo2.KazeiUriage5
                KeigenKekka.KazeiUriage6 += KekkaInfo2.KazeiUriage6
                KeigenKekka.GokeiKazeiUriage += KekkaInfo2.GokeiKazeiUriage
                KeigenKekka.SonotaKazeiUriage += KekkaInfo2.SonotaKazeiUriage
                KeigenKekka.Shohizei1 += KekkaInfo2.Shohizei1
                KeigenKekka.Shohizei2 += KekkaInfo2.Shohizei2
                KeigenKekka.Shohizei3 += KekkaInfo2.Shohizei3
                KeigenKekka.Shohizei4 += KekkaInfo2.Shohizei4
                KeigenKekka.Shohizei5 += KekkaInfo2.Shohizei5
                KeigenKekka.Shohizei6 += KekkaInfo2.Shohizei6
                KeigenKekka.SonotaShohizei += KekkaInfo2.SonotaShohizei
            End If

        Next

        '事業区分別計算課税売上がマイナスの場合
        Dim kakaku As Decimal, kazeiValue As Integer
        ' Only the total row's category sales and tax are floored at zero here; the rate rows and
        ' the subtotal row keep their negative values.
        For kazeiValue = 1 To 6
            If NDec(Keikakekka(String.Format("KazeiUriage{0}", kazeiValue))) < 0 Then
                Keikakekka(String.Format("KazeiUriage{0}", kazeiValue)) = 0D
            End If
            If NDec(Keikakekka(String.Format("Shohizei{0}", kazeiValue))) < 0 Then
                Keikakekka(String.Format("Shohizei{0}", kazeiValue)) = 0D
            End If
            ' A category counts as present when any rate row has a nonzero KazeiUriage, negative
            ' values included; the summary rows are not in the table yet, so they cannot affect
            ' the count. kazeiJigyoCount, the number of present categories, gates the single and
            ' pair candidates.
            If 0 < NInt(jigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2.Compute("COUNT(ZeiritsuKbn)", String.Format("KazeiUriage{0} <> 0", kazeiValue))) Then
                judge(kazeiValue) = True
                kazeiJigyoCount += 1
            Else
                judge(kazeiValue) = False
            End If
        Next

        ' Since the total row's category taxes were just floored, this sums non-negative values;
        ' the subtotal row below filters out negatives itself, because its categories were not
        ' floored.
        For Each kakaku In {Keikakekka.Shohizei1, Keikakekka.Shohizei2, Keikakekka.Shohizei3, Keikakekka.Shohizei4, Keikakekka.Shohizei5, Keikakekka.Shohizei6}
            Keikakekka.GokeiShouhizei += kakaku
        Next
        For Each value10 As Decimal In {KeigenKekka.Shohizei1, KeigenKekka.Shohizei2, KeigenKekka.Shohizei3, KeigenKekka.Shohizei4, KeigenKekka.Shohizei5, KeigenKekka.Shohizei6}
            If 0 < value10 Then
                KeigenKekka.GokeiShouhizei += value10
            End If
        Next

        'マイナス0
        '課税売上(税込)の合計がマイナスの時0に設定
        If Keikakekka.GokeiKazeiUriage < 0 Then
            ' The remaining total-row amounts are floored at zero after the summing, so the shares
            ' below are only taken against a positive total.
            Keikakekka.GokeiKazeiUriage = 0
        End If

        '課税売上(売上値引額他)がマイナスの時0に設定
        If Keikakekka.SonotaKazeiUriage < 0 Then
            Keikakekka.SonotaKazeiUriage = 0
        End If

        '合計消費税額がマイナスの時0に設定
        If Keikakekka.GokeiShouhizei < 0 Then
            Keikakekka.GokeiShouhizei = 0
        End If

        '消費税額（売上値引額他）がマイナスの時0に設定
        If Keikakekka.SonotaShohizei < 0 Then
            Keikakekka.SonotaShohizei = 0
        End If

        ' Shares on the total row are computed like the rate rows' but capped at 100, because
        ' flooring a negative category can leave another above the net total. For example, with a
        ' net total of 7,000 and category 1 at 10,000, the share of 142.8 is stored as 100.
        Dim rtKbn As Integer = 1
        Do
            If NDec(Keikakekka(String.Format("KazeiUriage{0}", rtKbn))) <> 0 AndAlso Keikakekka.GokeiKazeiUriage <> 0 Then
                Keikakekka(String.Format("UriageRate{0}", rtKbn)) = Math.RoundDown((NDec(Keikakekka(String.Format("KazeiUriage{0}", rtKbn))) / Keikakekka.GokeiKazeiUriage) * 100, 1)
                If 100 < NDec(Keikakekka(String.Format("UriageRate{0}", rtKbn))) Then
                    Keikakekka(String.Format("UriageRate{0}", rtKbn)) = 100D
                End If
            Else
                Keikakekka(String.Format("UriageRate{0}", rtKbn)) = 0D
            End If
            rtKbn += 1
        Loop While rtKbn <= 6

        ' The total row's GokeiUriageRate is 0 when its net total is zero and 100 otherwise,
        ' unlike the rate rows, which always carry 100.
        If Keikakekka.GokeiKazeiUriage = 0 Then
            Keikakekka.GokeiUriageRate = 0
        Else
            Keikakekka.GokeiUriageRate = 100
        End If

        ' Adding the summary rows only now puts "0" and "9" after the rate rows, which the
        ' position-based lookups below rely on.
        jigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2.AddC_ZaiJigyoBunruiCalcKekkaInfo2Row(Keikakekka)

        jigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2.AddC_ZaiJigyoBunruiCalcKekkaInfo2Row(KeigenKekka)

        ' Second pass over every row in table order, summary rows last, computing the deductible
        ' base and each deduction candidate for each row.
        For idx As Integer = 0 To zeiritsuBunruiKbnList.Length - 1
            zeiritsuKbn = zeiritsuBunruiKbnList(idx)
            ' Rows are taken by position, so zeiritsuKbn here must be the ZeiritsuKbn of row idx;
            ' the filters and IsShokeiTargetKazeiKubun below use this list's value, not the row's.
            KekkaInfo2 = jigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2(idx)
            '控除過大調整及び売上返還
            If Not (zeiritsuKbn.Equals("0") OrElse "9".Equals(zeiritsuKbn)) Then
                ' Only rate rows take this branch; the summary rows receive
                ' KasidaoreKaishuShohizei and UriageTaikaHenkan as sums from the rate rows handled
                ' before them.
                taxRate = ZeiritsuPercentKokuzei10Per(idx)
                zeigaku_keisanBunbo = ZeirigakuKeisanBunboKokuzei10Per(idx)
                ' KasidaoreKaishuShohizei is the tax on ledger code 37 for this rate, gross over
                ' all three columns; for example, 2,200 with taxRate 10 and divisor 110 gives 200.
                KekkaInfo2.KasidaoreKaishuShohizei = Math.RoundDown(((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(37), zeiritsuKbn) +
                                                                      TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", CStr(37), zeiritsuKbn) +
                                                                      TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(37), zeiritsuKbn)) * taxRate) /
               zeigaku_keisanBunbo, 0)

                Keikakekka.KasidaoreKaishuShohizei += KekkaInfo2.KasidaoreKaishuShohizei
                If IsShokeiTargetKazeiKubun(zeiritsuKbn) = True Then
                    KeigenKekka.KasidaoreKaishuShohizei += KekkaInfo2.KasidaoreKaishuShohizei
                End If

                ' UriageTaikaHenkan is the tax share of the rate's gross TaikaHenkanKazeiKbn6Shu
                ' total, by the same formula.
                KekkaInfo2.UriageTaikaHenkan = Math.RoundDown(((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TaikaHenkanKazeiKbn6Shu, zeiritsuKbn) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", TaikaHenkanKazeiKbn6Shu, zeiritsuKbn) + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TaikaHenkanKazeiKbn6Shu, zeiritsuKbn)) * taxRate) / zeigaku_keisanBunbo, 0)

                Keikakekka.UriageTaikaHenkan += KekkaInfo2.UriageTaikaHenkan

                If IsShokeiTargetKazeiKubun(zeiritsuKbn) = True Then
                    KeigenKekka.UriageTaikaHenkan += KekkaInfo2.UriageTaikaHenkan
                End If
            End If
            ' The deductible base is the standard tax plus KasidaoreKaishuShohizei minus
            ' UriageTaikaHenkan, floored at zero: 112,200 + 0 − 1,000 gives 111,200.
            KekkaInfo2.KojoTaishouShiireZeigakuShohizei = KekkaInfo2.KazeiHyojunShohizei + KekkaInfo2.KasidaoreKaishuShohizei - KekkaInfo2.UriageTaikaHenkan
            If KekkaInfo2.KojoTaishouShiireZeigakuShohizei < 0 Then
                KekkaInfo2.KojoTaishouShiireZeigakuShohizei = 0
            End If
            '原則計算を優先し計算
            If Not uSakiData.JigyobunruiKbn Then
                ' With JigyobunruiKbn off, the first category whose total-row share reaches 75
                ' applies its single rate to the whole base, from 9/10 for category 1 down to 4/10
                ' for category 6. Every row uses the total row's shares. There is no Case Else, so
                ' when no category reaches 75, GensokuKeisanZeigaku is left as it was.
                Select Case True
                    Case 75 <= Keikakekka.UriageRate1
                        KekkaInfo2.GensokuKeisanZeigaku = Math.RoundDown(KekkaInfo2.KojoTaishouShiireZeigakuShohizei * CDec(9 / 10), 0)
                    Case 75 <= Keikakekka.UriageRate2
                        KekkaInfo2.GensokuKeisanZeigaku = Math.RoundDown(KekkaInfo2.KojoTaishouShiireZeigakuShohizei * CDec(8 / 10), 0)
                    Case 75 <= Keikakekka.UriageRate3
                        KekkaInfo2.GensokuKeisanZeigaku = Math.RoundDown(KekkaInfo2.KojoTaishouShiireZeigakuShohizei * CDec(7 / 10), 0)
                    Case 75 <= Keikakekka.UriageRate4
                        KekkaInfo2.GensokuKeisanZeigaku = Math.RoundDown(KekkaInfo2.KojoTaishouShiireZeigakuShohizei * CDec(6 / 10), 0)
                    Case 75 <= Keikakekka.UriageRate5
                        KekkaInfo2.GensokuKeisanZeigaku = Math.RoundDown(KekkaInfo2.KojoTaishouShiireZeigakuShohizei * CDec(5 / 10), 0)
                    Case 75 <= Keikakekka.UriageRate6
                        KekkaInfo2.GensokuKeisanZeigaku = Math.RoundDown(KekkaInfo2.KojoTaishouShiireZeigakuShohizei * CDec(4 / 10), 0)
                End Select
            ElseIf 0 <> KekkaInfo2.GokeiShouhizei Then
                ' With JigyobunruiKbn on, the base is weighted by each category's tax at its rate,
                ' each term rounded down, and divided by GokeiShouhizei. For example, a base of
                ' 111,200 with category taxes 6,000 and 4,000 gives (5,400 + 3,200) / 10,000, so
                ' 95,632. Each category tax is passed through minusToZero first.
                KekkaInfo2.GensokuKeisanZeigaku = Math.RoundDown(KekkaInfo2.KojoTaishouShiireZeigakuShohizei * _
                                                             ( _
                                                                Math.RoundDown(minusToZero(KekkaInfo2.Shohizei1) * CDec(9 / 10), 0) + _
                                                                Math.RoundDown(minusToZero(KekkaInfo2.Shohizei2) * CDec(8 / 10), 0) + _
                                                                Math.RoundDown(minusToZero(KekkaInfo2.Shohizei3) * CDec(7 / 10), 0) + _
                                                                Math.RoundDown(minusToZero(KekkaInfo2.Shohizei4) * CDec(6 / 10), 0) + _
                                                                Math.RoundDown(minusToZero(KekkaInfo2.Shohizei5) * CDec(5 / 10), 0) + _
                                                                Math.RoundDown(minusToZero(KekkaInfo2.Shohizei6) * CDec(4 / 10), 0) _
                                                             ) / KekkaInfo2.GokeiShouhizei, 0)
            Else
                ' A zero GokeiShouhizei would divide by zero, so the result is simply 0.
                KekkaInfo2.GensokuKeisanZeigaku = 0
            End If

            '適用みなし仕入率
            Select Case True
                ' TekiyoMinashiShiireRate records the first category reaching 75 on the total row,
                ' or null when none does; it does not depend on JigyobunruiKbn.
                Case 75 <= Keikakekka.UriageRate1
                    KekkaInfo2.TekiyoMinashiShiireRate = "1"
                Case 75 <= Keikakekka.UriageRate2
                    KekkaInfo2.TekiyoMinashiShiireRate = "2"
                Case 75 <= Keikakekka.UriageRate3
                    KekkaInfo2.TekiyoMinashiShiireRate = "3"
                Case 75 <= Keikakekka.UriageRate4
                    KekkaInfo2.TekiyoMinashiShiireRate = "4"
                Case 75 <= Keikakekka.UriageRate5
                    KekkaInfo2.TekiyoMinashiShiireRate = "5"
                Case 75 <= Keikakekka.UriageRate6
                    KekkaInfo2.TekiyoMinashiShiireRate = "6"
                Case Else
                    KekkaInfo2.SetTekiyoMinashiShiireRateNull()
            End Select

            ' Sanshutsu21 applies the same first-category-at-75 rate to the base, but only when at
            ' least two categories are present; otherwise, or when no category reaches 75, it is
            ' null.
            If 1 < kazeiJigyoCount Then
                Select Case True
                    Case 75 <= Keikakekka.UriageRate1
                        KekkaInfo2.Sanshutsu21 = Math.RoundDown(KekkaInfo2.KojoTaishouShiireZeigakuShohizei * CDec(9 / 10), 0)
                    Case 75 <= Keikakekka.UriageRate2
                        KekkaInfo2.Sanshutsu21 = Math.RoundDown(KekkaInfo2.KojoTaishouShiireZeigakuShohizei * CDec(8 / 10), 0)
                    Case 75 <= Keikakekka.UriageRate3
                        KekkaInfo2.Sanshutsu21 = Math.RoundDown(KekkaInfo2.KojoTaishouShiireZeigakuShohizei * CDec(7 / 10), 0)
                    Case 75 <= Keikakekka.UriageRate4
                        KekkaInfo2.Sanshutsu21 = Math.RoundDown(KekkaInfo2.KojoTaishouShiireZeigakuShohizei * CDec(6 / 10), 0)
                    Case 75 <= Keikakekka.UriageRate5
                        KekkaInfo2.Sanshutsu21 = Math.RoundDown(KekkaInfo2.KojoTaishouShiireZeigakuShohizei * CDec(5 / 10), 0)
                    Case 75 <= Keikakekka.UriageRate6
                        KekkaInfo2.Sanshutsu21 = Math.RoundDown(KekkaInfo2.KojoTaishouShiireZeigakuShohizei * CDec(4 / 10), 0)
                    Case Else
                        KekkaInfo2.SetSanshutsu21Null()
                End Select
            Else
                KekkaInfo2.SetSanshutsu21Null()
            End If

            ' Pair candidates need at least three present categories. For a pair i and j, both
            ' must be present and together hold at least 75% of the total row's net total; this
            ' test uses the unrounded ratio, not the one-decimal shares.
            If 2 < kazeiJigyoCount Then
                If Keikakekka.GokeiKazeiUriage <> 0 AndAlso KekkaInfo2.GokeiShouhizei <> 0 Then
                    ' The pair deduction weights category i's tax at its rate and all remaining
                    ' tax at category j's rate. For example, a base of 111,200 with Shohizei1
                    ' 6,000 and GokeiShouhizei 10,000 gives, for 1 and 2, (5,400 + 3,200) /
                    ' 10,000, so 95,632. Sanshutsu22 to 26 pair category 1 with 2 to 6.
                    If judge(1) AndAlso judge(2) AndAlso 0.75D <= (Keikakekka.KazeiUriage1 + Keikakekka.KazeiUriage2) / Keikakekka.GokeiKazeiUriage Then
                        KekkaInfo2.Sanshutsu22 = Math.RoundDown(KekkaInfo2.KojoTaishouShiireZeigakuShohizei * _
                                 (Math.RoundDown(minusToZero(KekkaInfo2.Shohizei1) * CDec(9 / 10), 0) + Math.RoundDown((KekkaInfo2.GokeiShouhizei - minusToZero(KekkaInfo2.Shohizei1)) * CDec(8 / 10), 0)) / KekkaInfo2.GokeiShouhizei, 0)
                    Else
                        KekkaInfo2.Sanshutsu22 = 0
                    End If

                    ' For 1 and 3, the same inputs give (5,400 + 2,800) / 10,000, so 91,184. To
                    ' pass, KazeiUriage1 plus KazeiUriage3 must reach 0.75 of GokeiKazeiUriage,
                    ' e.g. 15,000 + 3,000 of 24,000.
                    If judge(1) AndAlso judge(3) AndAlso 0.75D <= (Keikakekka.KazeiUriage1 + Keikakekka.KazeiUriage3) / Keikakekka.GokeiKazeiUriage Then
                        KekkaInfo2.Sanshutsu23 = Math.RoundDown(KekkaInfo2.KojoTaishouShiireZeigakuShohizei * _
                            (Math.RoundDown(minusToZero(KekkaInfo2.Shohizei1) * CDec(9 / 10), 0) + Math.RoundDown((KekkaInfo2.GokeiShouhizei - minusToZero(KekkaInfo2.Shohizei1)) * CDec(7 / 10), 0)) / KekkaInfo2.GokeiShouhizei, 0)
                    Else
                        KekkaInfo2.Sanshutsu23 = 0
                    End If

                    If judge(1) AndAlso judge(4) AndAlso 0.75D <= (Keikakekka.KazeiUriage1 + Keikakekka.KazeiUriage4) / Keikakekka.GokeiKazeiUriage Then
                        KekkaInfo2.Sanshutsu24 = Math.RoundDown(KekkaInfo2.KojoTaishouShiireZeigakuShohizei * _
                            (Math.RoundDown(minusToZero(KekkaInfo2.Shohizei1) * CDec(9 / 10), 0) + Math.RoundDown((KekkaInfo2.GokeiShouhizei - minusToZero(KekkaInfo2.Shohizei1)) * CDec(6 / 10), 0)) / KekkaInfo2.GokeiShouhizei, 0)
                    Else
                        KekkaInfo2.Sanshutsu24 = 0
                    End If

                    If judge(1) AndAlso judge(5) AndAlso 0.75D <= (Keikakekka.KazeiUriage1 + Keikakekka.KazeiUriage5) / Keikakekka.GokeiKazeiUriage Then
                        KekkaInfo2.Sanshutsu25 = Math.RoundDown(KekkaInfo2.KojoTaishouShiireZeigakuShohizei * _
                            (Math.RoundDown(minusToZero(KekkaInfo2.Shohizei1) * CDec(9 / 10), 0) + Math.RoundDown((KekkaInfo2.GokeiShouhizei - minusToZero(KekkaInfo2.Shohizei1)) * CDec(5 / 10), 0)) / KekkaInfo2.GokeiShouhizei, 0)
                    Else
                        KekkaInfo2.Sanshutsu25 = 0
                    End If

                    If judge(1) AndAlso judge(6) AndAlso 0.75D <= (Keikakekka.KazeiUriage1 + Keikakekka.KazeiUriage6) / Keikakekka.GokeiKazeiUriage Then
                        KekkaInfo2.Sanshutsu26 = Math.RoundDown(KekkaInfo2.KojoTaishouShiireZeigakuShohizei * _
                            (Math.RoundDown(minusToZero(KekkaInfo2.Shohizei1) * CDec(9 / 10), 0) + Math.RoundDown((KekkaInfo2.GokeiShouhizei - minusToZero(KekkaInfo2.Shohizei1)) * CDec(4 / 10), 0)) / KekkaInfo2.GokeiShouhizei, 0)
                    Else
                        KekkaInfo2.Sanshutsu26 = 0
                    End If

                    ' From here on the pairs leave category 1 out: 27 to 30 pair 2 with 3 to 6, 31
                    ' to 33 pair 3 with 4 to 6, 34 and 35 pair 4 with 5 and 6, and 36 pairs 5 with
                    ' 6.
                    If judge(2) AndAlso judge(3) AndAlso 0.75D <= (Keikakekka.KazeiUriage2 + Keikakekka.KazeiUriage3) / Keikakekka.GokeiKazeiUriage Then
                        KekkaInfo2.Sanshutsu27 = Math.RoundDown(KekkaInfo2.KojoTaishouShiireZeigakuShohizei * _
                            (Math.RoundDown(minusToZero(KekkaInfo2.Shohizei2) * CDec(8 / 10), 0) + Math.RoundDown((KekkaInfo2.GokeiShouhizei - minusToZero(KekkaInfo2.Shohizei2)) * CDec(7 / 10), 0)) / KekkaInfo2.GokeiShouhizei, 0)
                    Else
                        KekkaInfo2.Sanshutsu27 = 0
                    End If

                    If judge(2) AndAlso judge(4) AndAlso 0.75D <= (Keikakekka.KazeiUriage2 + Keikakekka.KazeiUriage4) / Keikakekka.GokeiKazeiUriage Then
                        KekkaInfo2.Sanshutsu28 = Math.RoundDown(KekkaInfo2.KojoTaishouShiireZeigakuShohizei * _
                            (Math.RoundDown(minusToZero(KekkaInfo2.Shohizei2) * CDec(8 / 10), 0) + Math.RoundDown((KekkaInfo2.GokeiShouhizei - minusToZero(KekkaInfo2.Shohizei2)) * CDec(6 / 10), 0)) / KekkaInfo2.GokeiShouhizei, 0)
                    Else
                        KekkaInfo2.Sanshutsu28 = 0
                    End If

                    If judge(2) AndAlso judge(5) AndAlso 0.75D <= (Keikakekka.KazeiUriage2 + Keikakekka.KazeiUriage5) / Keikakekka.GokeiKazeiUriage Then
                        KekkaInfo2.Sanshutsu29 = Math.RoundDown(KekkaInfo2.KojoTaishouShiireZeigakuShohizei * _
                            (Math.RoundDown(minusToZero(KekkaInfo2.Shohizei2) * CDec(8 / 10), 0) + Math.RoundDown((KekkaInfo2.GokeiShouhizei - minusToZero(KekkaInfo2.Shohizei2)) * CDec(5 / 10), 0)) / KekkaInfo2.GokeiShouhizei, 0)
                    Else
                        KekkaInfo2.Sanshutsu29 = 0
                    End If

                    If judge(2) AndAlso judge(6) AndAlso 0.75D <= (Keikakekka.KazeiUriage2 + Keikakekka.KazeiUriage6) / Keikakekka.GokeiKazeiUriage Then
                        KekkaInfo2.Sanshutsu30 = Math.RoundDown(KekkaInfo2.KojoTaishouShiireZeigakuShohizei * _
                            (Math.RoundDown(minusToZero(KekkaInfo2.Shohizei2) * CDec(8 / 10), 0) + Math.RoundDown((KekkaInfo2.GokeiShouhizei - minusToZero(KekkaInfo2.Shohizei2)) * CDec(4 / 10), 0)) / KekkaInfo2.GokeiShouhizei, 0)
                    Else
                        KekkaInfo2.Sanshutsu30 = 0
                    End If

                    If judge(3) AndAlso judge(4) AndAlso 0.75D <= (Keikakekka.KazeiUriage3 + Keikakekka.KazeiUriage4) / Keikakekka.GokeiKazeiUriage Then
                        KekkaInfo2.Sanshutsu31 = Math.RoundDown(KekkaInfo2.KojoTaishouShiireZeigakuShohizei * _
                            (Math.RoundDown(minusToZero(KekkaInfo2.Shohizei3) * CDec(7 / 10), 0) + Math.RoundDown((KekkaInfo2.GokeiShouhizei - minusToZero(KekkaInfo2.Shohizei3)) * CDec(6 / 10), 0)) / KekkaInfo2.GokeiShouhizei, 0)
                    Else
                        KekkaInfo2.Sanshutsu31 = 0
                    End If

                    If judge(3) AndAlso judge(5) AndAlso 0.75D <= (Keikakekka.KazeiUriage3 + Keikakekka.KazeiUriage5) / Keikakekka.GokeiKazeiUriage Then
                        KekkaInfo2.Sanshutsu32 = Math.RoundDown(KekkaInfo2.KojoTaishouShiireZeigakuShohizei * _
                            (Math.RoundDown(minusToZero(KekkaInfo2.Shohizei3) * CDec(7 / 10), 0) + Math.RoundDown((KekkaInfo2.GokeiShouhizei - minusToZero(KekkaInfo2.Shohizei3)) * CDec(5 / 10), 0)) / KekkaInfo2.GokeiShouhizei, 0)
                    Else
                        KekkaInfo2.Sanshutsu32 = 0
                    End If

                    If judge(3) AndAlso judge(6) AndAlso 0.75D <= (Keikakekka.KazeiUriage3 + Keikakekka.KazeiUriage6) / Keikakekka.GokeiKazeiUriage Then
                        KekkaInfo2.Sanshutsu33 = Math.RoundDown(KekkaInfo2.KojoTaishouShiireZeigakuShohizei * _
                            (Math.RoundDown(minusToZero(KekkaInfo2.Shohizei3) * CDec(7 / 10), 0) + Math.RoundDown((KekkaInfo2.GokeiShouhizei - minusToZero(KekkaInfo2.Shohizei3)) * CDec(4 / 10), 0)) / KekkaInfo2.GokeiShouhizei, 0)
                    Else
                        KekkaInfo2.Sanshutsu33 = 0
                    End If

                    If judge(4) AndAlso judge(5) AndAlso 0.75D <= (Keikakekka.KazeiUriage4 + Keikakekka.KazeiUriage5) / Keikakekka.GokeiKazeiUriage Then
                        KekkaInfo2.Sanshutsu34 = Math.RoundDown(KekkaInfo2.KojoTaishouShiireZeigakuShohizei * _
                            (Math.RoundDown(minusToZero(KekkaInfo2.Shohizei4) * CDec(6 / 10), 0) + Math.RoundDown((KekkaInfo2.GokeiShouhizei - minusToZero(KekkaInfo2.Shohizei4)) * CDec(5 / 10), 0)) / KekkaInfo2.GokeiShouhizei, 0)
                    Else
                        KekkaInfo2.Sanshutsu34 = 0
                    End If

                    If judge(4) AndAlso judge(6) AndAlso 0.75D <= (Keikakekka.KazeiUriage4 + Keikakekka.KazeiUriage6) / Keikakekka.GokeiKazeiUriage Then
                        KekkaInfo2.Sanshutsu35 = Math.RoundDown(KekkaInfo2.KojoTaishouShiireZeigakuShohizei * _
                            (Math.RoundDown(minusToZero(KekkaInfo2.Shohizei4) * CDec(6 / 10), 0) + Math.RoundDown((KekkaInfo2.GokeiShouhizei - minusToZero(KekkaInfo2.Shohizei4)) * CDec(4 / 10), 0)) / KekkaInfo2.GokeiShouhizei, 0)
                    Else
                        KekkaInfo2.Sanshutsu35 = 0
                    End If

                    If judge(5) AndAlso judge(6) AndAlso 0.75D <= (Keikakekka.KazeiUriage5 + Keikakekka.KazeiUriage6) / Keikakekka.GokeiKazeiUriage Then
                        KekkaInfo2.Sanshutsu36 = Math.RoundDown(KekkaInfo2.KojoTaishouShiireZeigakuShohizei * _
                            (Math.RoundDown(minusToZero(KekkaInfo2.Shohizei5) * CDec(5 / 10), 0) + Math.RoundDown((KekkaInfo2.GokeiShouhizei - minusToZero(KekkaInfo2.Shohizei5)) * CDec(4 / 10), 0)) / KekkaInfo2.GokeiShouhizei, 0)
                    Else
                        KekkaInfo2.Sanshutsu36 = 0
                    End If
                Else
                    ' With three or more categories but a zero net total or zero GokeiShouhizei,
                    ' every pair is 0 rather than null; this also keeps both divisions above from
                    ' meeting zero.
                    KekkaInfo2.Sanshutsu22 = 0
                    KekkaInfo2.Sanshutsu23 = 0
                    KekkaInfo2.Sanshutsu24 = 0
                    KekkaInfo2.Sanshutsu25 = 0
                    KekkaInfo2.Sanshutsu26 = 0
                    KekkaInfo2.Sanshutsu27 = 0
                    KekkaInfo2.Sanshutsu28 = 0
                    KekkaInfo2.Sanshutsu29 = 0
                    KekkaInfo2.Sanshutsu30 = 0
                    KekkaInfo2.Sanshutsu31 = 0
                    KekkaInfo2.Sanshutsu32 = 0
                    KekkaInfo2.Sanshutsu33 = 0
                    KekkaInfo2.Sanshutsu34 = 0
                    KekkaInfo2.Sanshutsu35 = 0
                    KekkaInfo2.Sanshutsu36 = 0
                End If

            Else
                ' With two or fewer present categories, all pair candidates are null instead of 0.
                KekkaInfo2.SetSanshutsu22Null()
                KekkaInfo2.SetSanshutsu23Null()
                KekkaInfo2.SetSanshutsu24Null()
                KekkaInfo2.SetSanshutsu25Null()
                KekkaInfo2.SetSanshutsu26Null()
                KekkaInfo2.SetSanshutsu27Null()
                KekkaInfo2.SetSanshutsu28Null()
                KekkaInfo2.SetSanshutsu29Null()
                KekkaInfo2.SetSanshutsu30Null()
                KekkaInfo2.SetSanshutsu31Null()
                KekkaInfo2.SetSanshutsu32Null()
                KekkaInfo2.SetSanshutsu33Null()
                KekkaInfo2.SetSanshutsu34Null()
                KekkaInfo2.SetSanshutsu35Null()
                KekkaInfo2.SetSanshutsu36Null()
            End If

            ' The check covers every rate row and the "9" row but not "0". Any negative standard
            ' tax, category sales or unfloored base, or any nonzero KasidaoreKaishuShohizei, sets
            ' minusFlg for the rest of the run.
            If Not zeiritsuKbn.Equals("0") AndAlso Not minusFlg Then
                If KekkaInfo2.KazeiHyojunShohizei >= 0 AndAlso KekkaInfo2.KazeiUriage1 >= 0 AndAlso _
                   KekkaInfo2.KazeiUriage2 >= 0 AndAlso KekkaInfo2.KazeiUriage3 >= 0 AndAlso _
                   KekkaInfo2.KazeiUriage4 >= 0 AndAlso KekkaInfo2.KazeiUriage5 >= 0 AndAlso _
                   KekkaInfo2.KazeiUriage6 >= 0 AndAlso (KekkaInfo2.KazeiHyojunShohizei + KekkaInfo2.KasidaoreKaishuShohizei - KekkaInfo2.UriageTaikaHenkan) >= 0 AndAlso KekkaInfo2.KasidaoreKaishuShohizei = 0 Then
                Else
                    minusFlg = True
                End If
            End If
        Next

        ' Only when no row was flagged are the total row's GensokuKeisanZeigaku and Sanshutsu21 to
        ' 36 replaced by sums over the rate rows; otherwise both summary rows keep the values
        ' computed from their own accumulated amounts.
        If Not minusFlg Then
            '課税売上でマイナスがない場合

            Dim TotalKekkaInfo2 As String
            ' The filter excludes both summary rows, so the "9" row's values are not added into
            ' the total.
            TotalKekkaInfo2 = String.Format("ZeiritsuKbn <> '{0}' AND ZeiritsuKbn <> '{1}'", "0", "9")
            Keikakekka.NGensokuKeisanZeigaku = jigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2.Compute("SUM(GensokuKeisanZeigaku)", TotalKekkaInfo2)
            Keikakekka.NSanshutsu21 = jigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2.Compute("SUM(Sanshutsu21)", TotalKekkaInfo2)
            Keikakekka.NSanshutsu22 = jigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2.Compute("SUM(Sanshutsu22)", TotalKekkaInfo2)
            Keikakekka.NSanshutsu23 = jigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2.Compute("SUM(Sanshutsu23)", TotalKekkaInfo2)
            Keikakekka.NSanshutsu24 = jigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2.Compute("SUM(Sanshutsu24)", TotalKekkaInfo2)
            Keikakekka.NSanshutsu25 = jigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2.Compute("SUM(Sanshutsu25)", TotalKekkaInfo2)
            Keikakekka.NSanshutsu26 = jigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2.Compute("SUM(Sanshutsu26)", TotalKekkaInfo2)
            Keikakekka.NSanshutsu27 = jigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2.Compute("SUM(Sanshutsu27)", TotalKekkaInfo2)
            Keikakekka.NSanshutsu28 = jigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2.Compute("SUM(Sanshutsu28)", TotalKekkaInfo2)
            Keikakekka.NSanshutsu29 = jigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2.Compute("SUM(Sanshutsu29)", TotalKekkaInfo2)
            Keikakekka.NSanshutsu30 = jigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2.Compute("SUM(Sanshutsu30)", TotalKekkaInfo2)
            Keikakekka.NSanshutsu31 = jigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2.Compute("SUM(Sanshutsu31)", TotalKekkaInfo2)
            Keikakekka.NSanshutsu32 = jigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2.Compute("SUM(Sanshutsu32)", TotalKekkaInfo2)
            Keikakekka.NSanshutsu33 = jigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2.Compute("SUM(Sanshutsu33)", TotalKekkaInfo2)
            Keikakekka.NSanshutsu34 = jigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2.Compute("SUM(Sanshutsu34)", TotalKekkaInfo2)
            Keikakekka.NSanshutsu35 = jigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2.Compute("SUM(Sanshutsu35)", TotalKekkaInfo2)
            Keikakekka.NSanshutsu36 = jigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2.Compute("SUM(Sanshutsu36)", TotalKekkaInfo2)

            '(軽減)項目の設定
            TotalKekkaInfo2 = String.Format("ZeiritsuKbn IN ('{0}')", String.Join("', '", ShokeiTargetZeiritsuKubunList10Per))
            ' The subtotal sums only the rates in ShokeiTargetZeiritsuKubunList10Per; String.Join
            ' quotes each one, so {"1", "2"} gives ZeiritsuKbn IN ('1', '2').
            KeigenKekka.NGensokuKeisanZeigaku = jigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2.Compute("SUM(GensokuKeisanZeigaku)", TotalKekkaInfo2)
            Dim shouhizeiColumnName As String = String.Empty
            ' Sanshutsu21 to 36 are set through the column-name indexer, so these generated names
            ' must match the table's columns.
            For idx As Integer = 21 To 36
                shouhizeiColumnName = String.Format("Sanshutsu{0}", idx)
                KeigenKekka(shouhizeiColumnName) = jigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2.Compute(String.Format("SUM({0})", shouhizeiColumnName), TotalKekkaInfo2)
            Next
        End If

        ' From here on, KekkaInfo2 refers to the total row itself, so both the pair choice and the
        ' method choice are made on the totals.
        KekkaInfo2 = Keikakekka

        Dim hikakusakiSimpleK As Decimal = 0
        Dim SanshutsuNum As Integer = 0
        Dim hikakuShisaka As Decimal = 0
        ' Finds the largest positive pair candidate on the total row. The strict comparison keeps
        ' the lower-numbered pair on ties, and SanshutsuNum stays 0 when none is above zero.
        For SanshutsuItem As Integer = 22 To 36
            hikakuShisaka = NDec(Keikakekka(String.Format("Sanshutsu{0}", SanshutsuItem)))
            If hikakusakiSimpleK < hikakuShisaka Then
                hikakusakiSimpleK = hikakuShisaka
                SanshutsuNum = SanshutsuItem
            End If
        Next
        ' Without a positive pair, both category markers are "0", KojoShohizei is 0, and
        ' dataRow10KojoShouhizei stays empty, which later gives every other row an NKojoShohizei
        ' of 0.
        If hikakusakiSimpleK = 0 Then
            KekkaInfo2.Jigyo1 = "0"
            KekkaInfo2.Jigyo2 = "0"
            KekkaInfo2.KojoShohizei = 0
        Else
            ' Each case stores the two categories of the winning pair and its column name, so the
            ' other rows can later copy their own value of that column; for example, 31 marks
            ' categories 3 and 4.
            Select Case SanshutsuNum
                Case 22
                    KekkaInfo2.Jigyo1 = "1"
                    KekkaInfo2.Jigyo2 = "2"
                    KekkaInfo2.KojoShohizei = KekkaInfo2.Sanshutsu22
                    dataRow10KojoShouhizei = "Sanshutsu22"
                Case 23
                    KekkaInfo2.Jigyo1 = "1"
                    KekkaInfo2.Jigyo2 = "3"
                    KekkaInfo2.KojoShohizei = KekkaInfo2.Sanshutsu23
                    dataRow10KojoShouhizei = "Sanshutsu23"
                Case 24
                    KekkaInfo2.Jigyo1 = "1"
                    KekkaInfo2.Jigyo2 = "4"
                    KekkaInfo2.KojoShohizei = KekkaInfo2.Sanshutsu24
                    dataRow10KojoShouhizei = "Sanshutsu24"
                Case 25
                    KekkaInfo2.Jigyo1 = "1"
                    KekkaInfo2.Jigyo2 = "5"
                    KekkaInfo2.KojoShohizei = KekkaInfo2.Sanshutsu25
                    dataRow10KojoShouhizei = "Sanshutsu25"
                Case 26
                    KekkaInfo2.Jigyo1 = "1"
                    KekkaInfo2.Jigyo2 = "6"
                    KekkaInfo2.KojoShohizei = KekkaInfo2.Sanshutsu26
                    dataRow10KojoShouhizei = "Sanshutsu26"
                Case 27
                    KekkaInfo2.Jigyo1 = "2"
                    KekkaInfo2.Jigyo2 = "3"
                    KekkaInfo2.KojoShohizei = KekkaInfo2.Sanshutsu27
                    dataRow10KojoShouhizei = "Sanshutsu27"
                Case 28
                    KekkaInfo2.Jigyo1 = "2"
                    KekkaInfo2.Jigyo2 = "4"
                    KekkaInfo2.KojoShohizei = KekkaInfo2.Sanshutsu28
                    dataRow10KojoShouhizei = "Sanshutsu28"
                Case 29
                    KekkaInfo2.Jigyo1 = "2"
                    KekkaInfo2.Jigyo2 = "5"
                    KekkaInfo2.KojoShohizei = KekkaInfo2.Sanshutsu29
                    dataRow10KojoShouhizei = "Sanshutsu29"
                Case 30
                    KekkaInfo2.Jigyo1 = "2"
                    KekkaInfo2.Jigyo2 = "6"
                    KekkaInfo2.KojoShohizei = KekkaInfo2.Sanshutsu30
                    dataRow10KojoShouhizei = "Sanshutsu30"
                Case 31
                    KekkaInfo2.Jigyo1 = "3"
                    KekkaInfo2.Jigyo2 = "4"
                    KekkaInfo2.KojoShohizei = KekkaInfo2.Sanshutsu31
                    dataRow10KojoShouhizei = "Sanshutsu31"
                Case 32
                    KekkaInfo2.Jigyo1 = "3"
                    KekkaInfo2.Jigyo2 = "5"
                    KekkaInfo2.KojoShohizei = KekkaInfo2.Sanshutsu32
                    dataRow10KojoShouhizei = "Sanshutsu32"
                Case 33
                    KekkaInfo2.Jigyo1 = "3"
                    KekkaInfo2.Jigyo2 = "6"
                    KekkaInfo2.KojoShohizei = KekkaInfo2.Sanshutsu33
                    dataRow10KojoShouhizei = "Sanshutsu33"
                Case 34
                    KekkaInfo2.Jigyo1 = "4"
                    KekkaInfo2.Jigyo2 = "5"
                    KekkaInfo2.KojoShohizei = KekkaInfo2.Sanshutsu34
                    dataRow10KojoShouhizei = "Sanshutsu34"
                Case 35
                    KekkaInfo2.Jigyo1 = "4"
                    KekkaInfo2.Jigyo2 = "6"
                    KekkaInfo2.KojoShohizei = KekkaInfo2.Sanshutsu35
                    dataRow10KojoShouhizei = "Sanshutsu35"
                Case 36
                    KekkaInfo2.Jigyo1 = "5"
                    KekkaInfo2.Jigyo2 = "6"
                    KekkaInfo2.KojoShohizei = KekkaInfo2.Sanshutsu36
                    dataRow10KojoShouhizei = "Sanshutsu36"
            End Select
        End If

        ' Chooses among GensokuKeisanZeigaku, Sanshutsu21 and the best pair. The three tests cover
        ' every ordering of the three amounts, and ties go to GensokuKeisanZeigaku first, then
        ' Sanshutsu21. For example, 95,632, 100,080 and 95,632 choose "2".
        If Keikakekka.Sanshutsu21 <= Keikakekka.GensokuKeisanZeigaku AndAlso hikakusakiSimpleK <= Keikakekka.GensokuKeisanZeigaku Then
            KekkaInfo2.TekiyoKojoTaishoShiireZeigakuKbn = "1"
            KekkaInfo2.TekiyoKojoTaishoShiireZeigaku = KekkaInfo2.GensokuKeisanZeigaku
            dataRow10TekiyoKojyoKbn = "GensokuKeisanZeigaku"
        ElseIf Keikakekka.GensokuKeisanZeigaku < Keikakekka.Sanshutsu21 AndAlso hikakusakiSimpleK <= Keikakekka.Sanshutsu21 Then
            KekkaInfo2.TekiyoKojoTaishoShiireZeigakuKbn = "2"
            KekkaInfo2.TekiyoKojoTaishoShiireZeigaku = KekkaInfo2.Sanshutsu21
            dataRow10TekiyoKojyoKbn = "Sanshutsu21"
        ElseIf Keikakekka.GensokuKeisanZeigaku < hikakusakiSimpleK AndAlso Keikakekka.Sanshutsu21 < hikakusakiSimpleK Then
            KekkaInfo2.TekiyoKojoTaishoShiireZeigakuKbn = "3"
            KekkaInfo2.TekiyoKojoTaishoShiireZeigaku = KekkaInfo2.KojoShohizei
            dataRow10TekiyoKojyoKbn = "KojoShohizei"
        End If
        ' Every row except "0", the "9" row included, gets the chosen pair and the chosen method
        ' read from its own columns, so each rate reports its share under the choice made on the
        ' totals.
        For nZeirituRowIndex As Integer = 0 To zeiritsuBunruiKbnList.Length - 1
            If Not "0".Equals(zeiritsuBunruiKbnList(nZeirituRowIndex)) Then
                KekkaInfo2 = jigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2(nZeirituRowIndex)
                ' An empty pair name means no pair won, so 0 is stored instead of indexing by an
                ' empty column name.
                KekkaInfo2.NKojoShohizei = If(dataRow10KojoShouhizei.Equals(String.Empty), 0D, KekkaInfo2(dataRow10KojoShouhizei))
                ' dataRow10TekiyoKojyoKbn names GensokuKeisanZeigaku, Sanshutsu21 or KojoShohizei;
                ' for KojoShohizei, this reads the value stored on the same row just above, so the
                ' two assignments must stay in this order.
                KekkaInfo2.NTekiyoKojoTaishoShiireZeigaku = KekkaInfo2(dataRow10TekiyoKojyoKbn)
            End If
        Next
        ' The result carries the rate rows followed by the "0" and "9" rows; when JigyobunruiKbn
        ' is off, the passed ledger dataset has also been changed and may have gained rows.
        JigyoBunruiCalc10Per = jigyoBunruiCalcKekkaInfo2Data
    End Function

End Class
