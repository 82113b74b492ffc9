' Builds the figures for the VR030 consumption tax return from the aggregated journal totals in
' totalShohizeiDenpyoKekkaInfoData, then hands them to the consumption tax subsystem's IppanAll
' calculation and returns that output. The method first loads the client, basic, prior-period and
' tax-rate records and an empty form dataset. It then fills, in this order, the form 6 working
' figures, forms 2-2 and 2-1, 2-3, forms 1-2 and 1-1, 1-3, and the return row. Almost every amount
' is a TotalShohizeiDenpyoCalc sum picked by amount column, KazeiKbn codes and rate code. The form
' 6 results and the under-95% flag feed every later form, so that block must run first.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sh.Data

Partial Public Class ZaiShShohizeiCalcLogic
    Inherits BusinessLogicBase

#Region "VR030"

    ''' <summary>
    ''' 標準様式データ12〜 計算
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト情報</param>
    ''' <param name="totalShohizeiDenpyoKekkaInfoData"></param>
    ''' <param name="shinkokushoKbn"></param>
    ''' <param name="fromMonth"></param>
    ''' <param name="toMonth"></param>
    ''' <param name="isZeigakuOutput"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function HonsokuVR030Calc(ByVal userContext As UserContextData, _
                                     ByVal totalShohizeiDenpyoKekkaInfoData As CZaiTotalShohizeiDenpyoKekkaInfoData, _
                                     ByVal shinkokushoKbn As Integer, _
                                     ByVal fromMonth As Integer, _
                                     ByVal toMonth As Integer, _
                                     ByVal isZeigakuOutput As Boolean, _
                                     ByVal shohizeiBaseTable As DataTable, _
                                     ByVal shzUserContext As UserContextData) As ZaiShHonsokuCalcData

        ' Client record for the current office and client. Only M_CmmKomonsakiInfo(0) is used, so
        ' this select must return at least one row. With no row, the indexing on the next line
        ' throws before any calculation starts.
        Dim cmmKomonsakiInfo As CmmKomonsakiInfoData = CType(New CmmKomonsakiInfoDac().SelectInfo( _
                                 userContext.JimushoID, _
                                 userContext.Komonsaki.NaibuID, _
                                 Nothing, _
                                 Nothing, _
                                 0), CmmKomonsakiInfoData)
        ' KazeiKbn is overwritten in memory on the loaded row only. The shown code never saves
        ' this row. The same row table is later copied into the dataset passed to IppanAll, so
        ' that calculation always sees "2" whatever is stored.
        cmmKomonsakiInfo.M_CmmKomonsakiInfo(0).KazeiKbn = "2"
        ' Basic settings for the client. ShohizeiCalcMethodKbn of the first row alone sets both
        ' accumulation flags below. An empty result throws when row 0 is read.
        Dim basicInfoData As ZaiBasicInfoData = CType(New ZaiBasicInfoDac().SelectInfo( _
                                 userContext.JimushoID, _
                                 userContext.Komonsaki.NaibuID, _
                                 Nothing, _
                                 Nothing, _
                                 0), ZaiBasicInfoData)
        ' Prior-period totals, selected with "3". Only row 0 is read, and only inside the Count
        ' check near the end. An empty result therefore leaves KijunkikanKazeiuriage as it came
        ' from the template, with no error.
        Dim zaiZenkiZenzenkiShohizeigakuInfo As ZaiZenkiZenzenkiShohizeigakuData = CType(New ZaiZenkiZenzenkiShohizeigakuDac().SelectInfo( _
                                 userContext.JimushoID, _
                                 userContext.Komonsaki.NaibuID, _
                                 "3", _
                                 Nothing, _
                                 Nothing, _
                                 0), ZaiZenkiZenzenkiShohizeigakuData)
        ' Rate table for the client. Its only use is resolving the five rate codes through
        ' GetZeiritsuKbn.
        Dim zaiZeiritsuInfo As ZaiZeiritsuData = CType(New ZaiZeiritsuDac().SelectInfo( _
                                 userContext.JimushoID, _
                                 userContext.Komonsaki.NaibuID, _
                                 Nothing, _
                                 Nothing, _
                                 0), ZaiZeiritsuData)

        '-------------------------------------------------------------------
        '   作成フォームテーブルデータセットの取得
        '-------------------------------------------------------------------
        Dim baseDs As DataSet = GetShohizeiSubSystemData( _
                                                    shzUserContext, _
                                                    AssemblyNameBaseShzBL, _
                                                    "ShzZaimuLogic", _
                                                    "GetShzTableIppan")

        '-------------------------------------------------------------------
        '　DataSet Fhyo2_1Ippan、Fhyo2_2Ippan、Fhyo2_3Ippan、Fhyo2_4Ippan に空の行を追加
        '-------------------------------------------------------------------
        AddNewRowShohizeiIppanVR030Tables( _
                                     shzUserContext, _
                                     baseDs)

        'DBから取得したテーブルは消費税用データセットにマージする前に事前に消費税で作成される空テーブルと同じフィールド構成に再構築する
        baseDs.Tables(TableNameShzBase).Clear()
        ' Clearing first leaves only the caller's rows in the base table. Merge adds rows and,
        ' where a primary key matches, overwrites them, so without the Clear any row in the
        ' subsystem's template could survive next to them.
        baseDs.Merge(shohizeiBaseTable)

        ' SetKazeiKikan returns a DataSet, which replaces baseDs. Every table read below,
        ' including the Rows(0) lookups, comes from the returned dataset, not from the one loaded
        ' above.
        baseDs = SetKazeiKikan(userContext, True, baseDs, shinkokushoKbn, fromMonth, toMonth)

        '-------------------------------------------------------------------
        '  各計算に共通して使われる情報
        '-------------------------------------------------------------------
        Dim isUriageTsumiage As Boolean = IsUriageShohizeiSanshutsuTsumiageKeisanHosiki(basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn)
        Dim isShiireTsumiage As Boolean = IsShiireShohizeiSanshutsuTsumiageKeisanHosiki(basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn)
        ' Rate 8 is resolved twice, with False here and True for zeiritsuKbn8Kei, giving two
        ' separate codes. These strings become keys of the collection initializers below. Those
        ' initializers call Add, so if any two codes used in one dictionary are equal, an
        ' ArgumentException is thrown.
        Dim zeiritsuKbn3 As String = GetZeiritsuKbn(userContext, _
                                                     zaiZeiritsuInfo, _
                                                     3, _
                                                     False)
        Dim zeiritsuKbn5 As String = GetZeiritsuKbn(userContext, _
                                                     zaiZeiritsuInfo, _
                                                     5, _
                                                     False)
        Dim zeiritsuKbn8 As String = GetZeiritsuKbn(userContext, _
                                                     zaiZeiritsuInfo, _
                                                     8, _
                                                     False)
        Dim zeiritsuKbn8Kei As String = GetZeiritsuKbn(userContext, _
                                                       zaiZeiritsuInfo, _
                                                       8, _
                                                       True)
        Dim zeiritsuKbn10 As String = GetZeiritsuKbn(userContext, _
                                                     zaiZeiritsuInfo, _
                                                     10, _
                                                     False)

        '-------------------------------------------------------------------
        '   標準様式6
        '-------------------------------------------------------------------
        Dim dicBase As New Dictionary(Of String, Decimal) From {{"1DA", 0}, {"2DA", 0}, {"3DA", 0}, {"4DA", 0}, {"5DA", 0}, {"6DA", 0}, {"7DA", 0}, {"8DA", 0}, {"9DA", 0}}
        ' Keys are KazeiKbn codes with an "F" suffix. Each value is the SonotaKingakku total of
        ' that code over all five rate codes, taken as recorded with no tax removed. 30F–36F feed
        ' 6DA–8DA, and 81F/82F go straight to the return row.
        Dim dicTemp As New Dictionary(Of String, Decimal) From {{"30F", 0}, {"31F", 0}, {"32F", 0}, {"33F", 0}, {"34F", 0}, {"35F", 0}, {"36F", 0}, {"81F", 0}, {"82F", 0}}

        '標準様式6（1D～81F）
        For Each zeiritsu As String In {zeiritsuKbn3, zeiritsuKbn5, zeiritsuKbn8, zeiritsuKbn8Kei, zeiritsuKbn10}
            ' The same number serves twice: keyItem.ToString is the code passed to
            ' TotalShohizeiDenpyoCalc, and "{0}F" is the dictionary key. For example, 36 queries
            ' code "36" and adds into "36F". Across the outer loop each key gets five additions,
            ' one per rate code.
            For Each keyItem As Integer In {30, 31, 32, 33, 34, 35, 36, 81, 82}
                Dim key As String = String.Format("{0}F", keyItem)
                dicTemp(key) += TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", keyItem.ToString, zeiritsu)
            Next
        Next

        '標準様式6（1DA～5DA）
        Dim dicZeiritsu As New Dictionary(Of String, String) From {{"1DA", zeiritsuKbn3}, {"2DA", zeiritsuKbn5}, {"3DA", zeiritsuKbn8}, {"4DA", zeiritsuKbn8Kei}, {"5DA", zeiritsuKbn10}}
        ' Each ratio is 100 plus the rate. Multiplying by 100 and dividing by the ratio strips the
        ' tax from a gross amount: 110,000 at ratio 110 gives 100,000. 3DA and 4DA share 108
        ' because both are 8% codes.
        Dim dicZeiritsuRatio As New Dictionary(Of String, Decimal) From {{"1DA", 103}, {"2DA", 105}, {"3DA", 108}, {"4DA", 108}, {"5DA", 110}}

        ' Computes net taxable sales excluding tax for each of the five rate codes, as sales minus
        ' sales returns, into 1DA–5DA.
        For Each key In dicZeiritsu.Keys
            Dim UriageShohizeiZeigaku As Decimal = 0
            Dim TaikaHenkanShohizeiZeigaku As Decimal = 0
            Dim ZeiritsuRatio As Decimal = dicZeiritsuRatio(key)
            Dim Zeiritsu As String = dicZeiritsu(key)
            ' In accumulation mode only the tax-inclusive amounts are converted, and tax-exclusive
            ' amounts are added unchanged. Recorded tax amounts are left out. Example at ratio
            ' 110: 10,999 inclusive gives 9,999.09, rounded down to 9,999, plus 5,000 exclusive
            ' gives 14,999.
            If isUriageTsumiage Then
                UriageShohizeiZeigaku = RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiUriageKazeiKbn6Shu, Zeiritsu) * 100 / ZeiritsuRatio, 0) _
                                        + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", KazeiUriageKazeiKbn6Shu, Zeiritsu)
            Else
                ' Otherwise all three columns are summed before one conversion. Example at 110:
                ' 10,999 + 5,000 + 500 = 16,499, times 100 over 110 is 14,999.09, rounded down to
                ' 14,999. Rounding once on the sum can differ from rounding each part.
                UriageShohizeiZeigaku = RoundDown( _
                                        (TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiUriageKazeiKbn6Shu, Zeiritsu) _
                                        + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", KazeiUriageKazeiKbn6Shu, Zeiritsu) _
                                        + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", KazeiUriageKazeiKbn6Shu, Zeiritsu)) _
                                        * 100 / ZeiritsuRatio, 0)
            End If

            ' Sales returns always use the three-column sum and one rounding, whichever sales
            ' method is set.
            TaikaHenkanShohizeiZeigaku = RoundDown( _
                                     (TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TaikaHenkanKazeiKbn6Shu, Zeiritsu) _
                                     + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", TaikaHenkanKazeiKbn6Shu, Zeiritsu) _
                                     + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TaikaHenkanKazeiKbn6Shu, Zeiritsu)) _
                                     * 100 / ZeiritsuRatio, 0)
            ' The difference can be negative when returns exceed sales. The 9DA case table below
            ' is built to accept non-positive totals.
            dicBase(key) = UriageShohizeiZeigaku - TaikaHenkanShohizeiZeigaku
        Next

        dicZeiritsuRatio.Clear()
        dicZeiritsuRatio = Nothing
        dicZeiritsu.Clear()
        dicZeiritsu = Nothing

        '標準様式6（6DA～9DA）
        dicBase("6DA") = dicTemp("30F") - dicTemp("31F")                        ' 課税売上高の7.8%適用分
        ' 6DA and 7DA are plain SonotaKingakku differences with no tax removal and no rounding.
        ' They depend on dicTemp being complete, so the five-rate loop above must finish first.
        dicBase("7DA") = dicTemp("32F") - dicTemp("33F")                        ' 課税売上高の6.3%適用分
        ' Only 36F is scaled, by 5% and rounded down. Example: 36F = 12,345 gives 617.25, so 617
        ' is added to 34F − 35F.
        dicBase("8DA") = dicTemp("34F") - dicTemp("35F") _
                       + RoundDown(dicTemp("36F") * 0.05D, 0)                   ' 課税売上高の4%適用分
        '9DAは下で算出

        '課税売上割合に準ずる割合
        Dim goukei6A9DA As Decimal '1DA+2DA+3DA+4DA+5DA+6DA+7DA
        Dim goukei8DA As Decimal
        Dim wariai9DA As Decimal = 0  '合計額 9DA
        ' ※ 「9DA」の算出において
        '    「1DA」～「8DA」すべてが「0」の場合は「0」とする
        goukei6A9DA = dicBase("1DA") + dicBase("2DA") + dicBase("3DA") + dicBase("4DA") + dicBase("5DA") + dicBase("6DA") + dicBase("7DA")

        ' The numerator covers 1DA–7DA, and the denominator is that sum plus 8DA. The two can only
        ' differ by 8DA, which is why a negative 8DA can push the ratio above 100.
        goukei8DA = goukei6A9DA + dicBase("8DA")

        ' The division in the last branch runs only when both totals are positive, so it can never
        ' divide by zero. A positive numerator with a non-positive denominator gives 100. A
        ' non-positive numerator gives 0 whatever the denominator.
        If (goukei6A9DA <= 0) AndAlso (goukei8DA <= 0) Then
            wariai9DA = 0
        ElseIf (0 < goukei6A9DA) AndAlso (goukei8DA <= 0) Then
            wariai9DA = 100
        ElseIf (goukei6A9DA <= 0) AndAlso (0 < goukei8DA) Then
            wariai9DA = 0
        Else

            ' Kept to two decimals by rounding down, then capped at 100. Example: 949,999 /
            ' 1,000,000 × 100 = 94.9999, which becomes 94.99 and is under 95. Exactly 950,000
            ' gives 95.00, which is not under 95.
            wariai9DA = RoundDown(goukei6A9DA / goukei8DA * 100, 2)
            wariai9DA = If(100 < wariai9DA, 100, wariai9DA)
        End If
        ' The ratio is stored as 9DA and later passed to IsZengakuKojo. isValid, the under-95%
        ' test, gates every 42/43/52/53/62/63 add-on and the specific-purchase amounts in forms
        ' 2-1, 2-2, 1-1 and 1-2.
        dicBase("9DA") = wariai9DA

        '標準様式6（全体課税売上割合<95%）
        Dim isValid As Boolean = wariai9DA < 95

        '------------------------------------------------------------------
        '   標準様式2-2(一般用)
        '------------------------------------------------------------------
        Dim drFhyo2_2Ippan As DataRow = baseDs.Tables("T_ShzVR030Fhyo2_2Ippan").Rows(0)

        '標準様式3(VR031)には記載なし（※様式6以外から算出）
        Dim dicTemp3 As New Dictionary(Of String, Decimal) From {{"42F", 0}, {"43F", 0}, {"52F", 0}, {"53F", 0}, {"62F", 0}, {"63F", 0}, {"45A", 0}, {"55A", 0}, {"65A", 0}, {"45C", 0}, {"55C", 0}, {"65C", 0}, {"46C", 0}, {"56C", 0}, {"66C", 0}}

        ' Selects rows for twelve codes straight from the raw table with no rate filter, so
        ' dicTemp3 mixes all rate codes. The test uses Object.Equals against a string, so a row
        ' matches only when its KazeiKbn value is that exact String.
        Dim rdTotalHonpyoA As DataRow() = CType(totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo, DataTable).AsEnumerable _
                                            .Where(Function(r) r.Item("KazeiKbn").Equals("42") _
                                                             Or r.Item("KazeiKbn").Equals("43") _
                                                             Or r.Item("KazeiKbn").Equals("52") _
                                                             Or r.Item("KazeiKbn").Equals("53") _
                                                             Or r.Item("KazeiKbn").Equals("62") _
                                                             Or r.Item("KazeiKbn").Equals("63") _
                                                             Or r.Item("KazeiKbn").Equals("45") _
                                                             Or r.Item("KazeiKbn").Equals("55") _
                                                             Or r.Item("KazeiKbn").Equals("65") _
                                                             Or r.Item("KazeiKbn").Equals("46") _
                                                             Or r.Item("KazeiKbn").Equals("56") _
                                                             Or r.Item("KazeiKbn").Equals("66") _
                                                       ).ToArray
        '集計
        If rdTotalHonpyoA IsNot Nothing Then
            For Each rdTotal As DataRow In rdTotalHonpyoA
                ' NInt turns the matched code into an Integer for the Select Case. The string "45"
                ' becomes 45, which then builds keys such as "45A" and "45C".
                Dim kazeiKbnJun As Integer = NInt(rdTotal("KazeiKbn"))
                Select Case kazeiKbnJun
                    Case 42, 43, 52, 53, 62, 63
                        ' These are additions. If several rows (for example one per rate)
                        ' share a KazeiKbn, their amounts are summed.
                        dicTemp3(kazeiKbnJun & "F") += NDec(rdTotal.Item("SonotaKingakku"))
                    Case 45, 55, 65
                        ' Codes 45/55/65 keep both the tax-inclusive total (A key) and the tax
                        ' total (C key), while 46/56/66 keep only tax. Only col13A near the end of
                        ' the 2-2 block reads the A/C entries.
                        dicTemp3(kazeiKbnJun & "A") += NDec(rdTotal.Item("ZeikomiKingaku"))
                        dicTemp3(kazeiKbnJun & "C") += NDec(rdTotal.Item("ZeigakuKingaku"))
                    Case 46, 56, 66
                        dicTemp3(kazeiKbnJun & "C") += NDec(rdTotal.Item("ZeigakuKingaku"))
                End Select
            Next
        End If

        ' SetColumnBoolValuesAll sets every named Kbn column of the row to the given Boolean. This
        ' call marks 1C and 9C True, and the next call marks the 24/25 columns False.
        SetColumnBoolValuesAll(drFhyo2_2Ippan, {"Fhyo2_2Kingaku1CKbn", _
                          "Fhyo2_2Kingaku9CKbn" _
            }, True)

        SetColumnBoolValuesAll(drFhyo2_2Ippan, {"Fhyo2_2Kingaku24AKbn", _
                          "Fhyo2_2Kingaku24BKbn", _
                          "Fhyo2_2Kingaku24CKbn", _
                          "Fhyo2_2Kingaku25AKbn", _
                          "Fhyo2_2Kingaku25BKbn", _
                          "Fhyo2_2Kingaku25CKbn" _
            }, False)

        ' Only the three old-rate net sales figures (1DA–3DA) go to form 2-2, in columns A, B and
        ' C. The newer-rate figures go to form 2-1 later.
        drFhyo2_2Ippan("Fhyo2_2Kingaku1A") = dicBase("1DA")
        drFhyo2_2Ippan("Fhyo2_2Kingaku1B") = dicBase("2DA")
        drFhyo2_2Ippan("Fhyo2_2Kingaku1C") = dicBase("3DA")

        ' Each rate code maps to its column letter. shiireGenkagaku holds {numerator, ratio}: 6.3
        ' over 108 turns 108,000 inclusive into 6,300. shiireTsumiageGenkagaku scales recorded
        ' tax: 6.3 over 8 turns 8,000 into 6,300, 0.8 over 1 keeps 80%, and 1 over 1 keeps all.
        Dim dicZeiritsuGishiki As New Dictionary(Of String, String) From {{zeiritsuKbn3, "A"}, {zeiritsuKbn5, "B"}, {zeiritsuKbn8, "C"}}
        Dim shiireGenkagaku As New Dictionary(Of String, Decimal()) From {{zeiritsuKbn3, {3D, 103D}}, {zeiritsuKbn5, {4D, 105D}}, {zeiritsuKbn8, {6.3D, 108D}}}
        Dim shiireTsumiageGenkagaku As New Dictionary(Of String, Decimal()) From {{zeiritsuKbn3, {1D, 1D}}, {zeiritsuKbn5, {0.8D, 1D}}, {zeiritsuKbn8, {6.3D, 8D}}}

        For Each keyZeiritsu In dicZeiritsuGishiki.Keys
            ' In this loop is軽減 is True only for the zeiritsuKbn8 key, column C. That switches on
            ' the explicit purchase code list, the 45/46 and 65/66 terms, and the 42F/43F and
            ' 62F/63F add-ons. Columns A and B get none of them.
            Dim is軽減 As Boolean = zeiritsuKbn8.Equals(keyZeiritsu)
            Dim shohizeigakuKazeiKbn As String = KazeiShiireKazeiKbn
            If is軽減 Then
                ' Several codes are passed as one comma-separated string in the same parameter
                ' that elsewhere takes a single code or a named code constant.
                shohizeigakuKazeiKbn = "40, 50, 60, 44, 54, 64"
            End If

            Dim strNameGishiki As String = dicZeiritsuGishiki(keyZeiritsu)
            Dim shohizeigakuShiireBairitsu As Decimal = shiireGenkagaku(keyZeiritsu)(0)
            Dim shiireGenkagakuGokei As Decimal = shiireGenkagaku(keyZeiritsu)(1)
            Dim shiireTsumiageGenkagakuShohizegaku As Decimal = shiireTsumiageGenkagaku(keyZeiritsu)(0)
            Dim shiireTsumiageGenkagakuGokei As Decimal = shiireTsumiageGenkagaku(keyZeiritsu)(1)

            '課税仕入れに係る消費税額（個別対応方式による仕入れに係る消費税の額の計算の規定の適用を受ける課税期間用）
            Dim Col17YukaShohizeigaku As Decimal
            Dim Col17ZeinukiShohizeigaku As Decimal
            Dim Col17Shoukei As Decimal


            ' Gross purchases over all three columns, minus purchase returns
            ' (TaikaHenkanKazeiHikazeiKazeiKbn), with no scaling or rounding. This unscaled total
            ' is written to column 9 and is also the reference for the column 10 flag.
            Col17YukaShohizeigaku = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", shohizeigakuKazeiKbn, keyZeiritsu) _
                                    + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", shohizeigakuKazeiKbn, keyZeiritsu) _
                                    + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", shohizeigakuKazeiKbn, keyZeiritsu)
            Col17ZeinukiShohizeigaku = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, keyZeiritsu) _
                                      + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, keyZeiritsu) _
                                      + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, keyZeiritsu)
            Col17Shoukei = Col17YukaShohizeigaku - Col17ZeinukiShohizeigaku


            drFhyo2_2Ippan("Fhyo2_2Kingaku9" & strNameGishiki) = Col17Shoukei

            '課税売上割合の変動等による消費税額の調整額の計算【控除】
            Dim col18Koujo As Decimal = 0
            ' The split-term path converts the tax-inclusive totals by numerator over ratio and
            ' scales the recorded tax by the accumulation pair. Each term is rounded down on its
            ' own. Example at 8%: 108,000 inclusive gives 6,300 and 8,000 tax gives 6,300, so
            ' 12,600 before returns are taken off.
            If isShiireTsumiage Then
                Dim zeikomiKingakuKoujo As Decimal = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", shohizeigakuKazeiKbn, keyZeiritsu)
                Dim Col18KoujoShohizeigaku As Decimal = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", shohizeigakuKazeiKbn, keyZeiritsu)
                Dim Col18KoujoTaikaHenkan As Decimal = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, keyZeiritsu)
                Dim Col18KoujoZeinukiShohizeigaku As Decimal = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, keyZeiritsu)
                col18Koujo = (RoundDown(zeikomiKingakuKoujo * shohizeigakuShiireBairitsu / shiireGenkagakuGokei, 0) + _
                              RoundDown(Col18KoujoShohizeigaku * shiireTsumiageGenkagakuShohizegaku / shiireTsumiageGenkagakuGokei, 0)) - _
                             (RoundDown(Col18KoujoTaikaHenkan * shohizeigakuShiireBairitsu / shiireGenkagakuGokei, 0) + _
                              RoundDown(Col18KoujoZeinukiShohizeigaku * shiireTsumiageGenkagakuShohizegaku / shiireTsumiageGenkagakuGokei, 0))
            Else
                Dim col18YukaShohizeigaku As Decimal = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", shohizeigakuKazeiKbn, keyZeiritsu) _
                                        + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", shohizeigakuKazeiKbn, keyZeiritsu) _
                                        + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", shohizeigakuKazeiKbn, keyZeiritsu)
                Dim col18ZeinukiShohizeigaku As Decimal = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, keyZeiritsu) _
                                           + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, keyZeiritsu) _
                                           + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, keyZeiritsu)

                ' The one-term path converts gross purchases and returns separately. Example:
                ' 1,000 × 6.3 / 108 = 58.33, rounded to 58. Returns of 100 give 5.83, rounded to
                ' 5. The result is 53.
                col18Koujo = RoundDown(col18YukaShohizeigaku * shohizeigakuShiireBairitsu / shiireGenkagakuGokei, 0) - _
                             RoundDown(col18ZeinukiShohizeigaku * shohizeigakuShiireBairitsu / shiireGenkagakuGokei, 0)

            End If
            drFhyo2_2Ippan("Fhyo2_2Kingaku10" & strNameGishiki) = col18Koujo
            ' The flag compares against one conversion of col17. Continuing the example: 900 × 6.3
            ' / 108 = 52.5, rounded to 52, which differs from 53, so the Kbn column becomes True.
            ' It is also True whenever the split-term path gives a different figure.
            drFhyo2_2Ippan("Fhyo2_2Kingaku10" & strNameGishiki & "Kbn") = (RoundDown(Col17Shoukei * shohizeigakuShiireBairitsu / shiireGenkagakuGokei, 0) <> col18Koujo)

            Dim col41KasanShotoku As Decimal = 0
            If isShiireTsumiage Then
                ' The inventory adjustment codes follow the same two-path pattern and are written
                ' to column 14.
                col41KasanShotoku = RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TanaoroshiShisanChoseiKazeiKbn, keyZeiritsu) * shohizeigakuShiireBairitsu / shiireGenkagakuGokei, 0) + _
                                    RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TanaoroshiShisanChoseiKazeiKbn, keyZeiritsu) * shiireTsumiageGenkagakuShohizegaku / shiireTsumiageGenkagakuGokei, 0)
            Else
                col41KasanShotoku = RoundDown( _
                                    (TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TanaoroshiShisanChoseiKazeiKbn, keyZeiritsu) _
                                    + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", TanaoroshiShisanChoseiKazeiKbn, keyZeiritsu) _
                                    + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TanaoroshiShisanChoseiKazeiKbn, keyZeiritsu)) _
                                    * shohizeigakuShiireBairitsu / shiireGenkagakuGokei, 0)
            End If

            drFhyo2_2Ippan("Fhyo2_2Kingaku14" & strNameGishiki) = col41KasanShotoku


            ' 売上対価の返還等対価に係る税額の計算【加算】
            Dim col45Kasan As Decimal = 0
            Dim col46Koujo As Decimal = 0
            ' KazeiKbns starts as code 40 and adds 44 for the is軽減 column. It is reassigned to the
            ' 60-series before column 18 is computed.
            Dim KazeiKbns As String = If(is軽減, "40, 44", "40")
            If isShiireTsumiage Then
                If is軽減 Then
                    ' col46Koujo stays 0 unless is軽減. When set, the 45 amounts are scaled like
                    ' purchases, but the 46 tax total is added as recorded with no scaling.
                    col46Koujo = RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "45", keyZeiritsu) * shohizeigakuShiireBairitsu / shiireGenkagakuGokei, 0) + _
                                 RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "45", keyZeiritsu) * shiireTsumiageGenkagakuShohizegaku / shiireTsumiageGenkagakuGokei, 0) + _
                                 TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "46", keyZeiritsu)
                End If

                ' Column 17 is built as scaled codes 40 (and 44), minus scaled 41, plus
                ' col46Koujo, plus scaled 74. The split-term path rounds the inclusive and tax
                ' parts of each code separately.
                col45Kasan = RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiKbns, keyZeiritsu) * shohizeigakuShiireBairitsu / shiireGenkagakuGokei, 0) + _
                             RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", KazeiKbns, keyZeiritsu) * shiireTsumiageGenkagakuShohizegaku / shiireTsumiageGenkagakuGokei, 0) - _
                             (RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "41", keyZeiritsu) * shohizeigakuShiireBairitsu / shiireGenkagakuGokei, 0) + _
                              RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "41", keyZeiritsu) * shiireTsumiageGenkagakuShohizegaku / shiireTsumiageGenkagakuGokei, 0)) + _
                             col46Koujo + _
                             (RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "74", keyZeiritsu) * shohizeigakuShiireBairitsu / shiireGenkagakuGokei, 0) + _
                              RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "74", keyZeiritsu) * shiireTsumiageGenkagakuShohizegaku / shiireTsumiageGenkagakuGokei, 0))
            Else
                If is軽減 Then
                    col46Koujo = RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "45", keyZeiritsu) * shohizeigakuShiireBairitsu / shiireGenkagakuGokei, 0) + _
                                 RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "45", keyZeiritsu) * shiireTsumiageGenkagakuShohizegaku / shiireTsumiageGenkagakuGokei, 0) + _
                                 TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "46", keyZeiritsu)
                End If
                col45Kasan = _
                        RoundDown( _
                        (TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiKbns, keyZeiritsu) _
                        + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", KazeiKbns, keyZeiritsu) _
                        + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", KazeiKbns, keyZeiritsu)) _
                          * shohizeigakuShiireBairitsu / shiireGenkagakuGokei, 0) - _
                        RoundDown( _
                        (TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "41", keyZeiritsu) _
                        + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", "41", keyZeiritsu) _
                        + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "41", keyZeiritsu)) _
                          * shohizeigakuShiireBairitsu / shiireGenkagakuGokei, 0) + col46Koujo + _
                        RoundDown( _
                        (TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "74", keyZeiritsu) _
                        + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", "74", keyZeiritsu) _
                        + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "74", keyZeiritsu)) _
                          * shohizeigakuShiireBairitsu / shiireGenkagakuGokei, 0)

            End If

            ' The add-on divides by 100, not by the ratio, so the dicTemp3 totals are scaled with
            ' no tax removed: 10,000 at 6.3 gives 630. Because dicTemp3 has no rate filter, rows
            ' of every rate code feed this C-column figure.
            If isValid Then
                If is軽減 Then
                    col45Kasan = col45Kasan + (RoundDown(dicTemp3("42F") * shohizeigakuShiireBairitsu / 100, 0) - RoundDown(dicTemp3("43F") * shohizeigakuShiireBairitsu / 100, 0))            ' 課税売上高の6.3％適用分（卸売業）
                End If
            End If
            drFhyo2_2Ippan("Fhyo2_2Kingaku17" & strNameGishiki) = col45Kasan

            '売上げ対価の返還等対価に係る税額の計算【加算】
            Dim col55Kasan As Decimal = 0
            Dim col56Koujo As Decimal = 0
            ' Column 18 repeats the column 17 pattern with the 60-series codes: 60 (and 64), minus
            ' 61, plus 65/66, plus 76.
            KazeiKbns = If(is軽減, "60, 64", "60")
            If isShiireTsumiage Then
                If is軽減 Then
                    ' col56Koujo follows the col46Koujo pattern: the 65 amounts are scaled and the
                    ' 66 tax total is added as recorded, and only for the is軽減 column.
                    col56Koujo = RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "65", keyZeiritsu) * shohizeigakuShiireBairitsu / shiireGenkagakuGokei, 0) + _
                                 RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "65", keyZeiritsu) * shiireTsumiageGenkagakuShohizegaku / shiireTsumiageGenkagakuGokei, 0) + _
                                 TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "66", keyZeiritsu)
                End If
                col55Kasan = RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiKbns, keyZeiritsu) * shohizeigakuShiireBairitsu / shiireGenkagakuGokei, 0) + _
                             RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", KazeiKbns, keyZeiritsu) * shiireTsumiageGenkagakuShohizegaku / shiireTsumiageGenkagakuGokei, 0) - _
                             (RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "61", keyZeiritsu) * shohizeigakuShiireBairitsu / shiireGenkagakuGokei, 0) + _
                              RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "61", keyZeiritsu) * shiireTsumiageGenkagakuShohizegaku / shiireTsumiageGenkagakuGokei, 0)) + _
                             col56Koujo + _
                             (RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "76", keyZeiritsu) * shohizeigakuShiireBairitsu / shiireGenkagakuGokei, 0) + _
                              RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "76", keyZeiritsu) * shiireTsumiageGenkagakuShohizegaku / shiireTsumiageGenkagakuGokei, 0))
            Else
                If is軽減 Then
                    col56Koujo = RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "65", keyZeiritsu) * shohizeigakuShiireBairitsu / shiireGenkagakuGokei, 0) + _
                                 RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "65", keyZeiritsu) * shiireTsumiageGenkagakuShohizegaku / shiireTsumiageGenkagakuGokei, 0) + _
                                 TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "66", keyZeiritsu)
                End If
                col55Kasan = _
                        RoundDown( _
                        (TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiKbns, keyZeiritsu) _
                        + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", KazeiKbns, keyZeiritsu) _
                        + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", KazeiKbns, keyZeiritsu)) _
                          * shohizeigakuShiireBairitsu / shiireGenkagakuGokei, 0) - _
                        RoundDown( _
                        (TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "61", keyZeiritsu) _
                        + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", "61", keyZeiritsu) _
                        + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "61", keyZeiritsu)) _
                          * shohizeigakuShiireBairitsu / shiireGenkagakuGokei, 0) + col56Koujo + _
                        RoundDown( _
                        (TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "76", keyZeiritsu) _
                        + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", "76", keyZeiritsu) _
                        + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "76", keyZeiritsu)) _
                          * shohizeigakuShiireBairitsu / shiireGenkagakuGokei, 0)
            End If

            ' The add-on uses the 62F/63F totals from dicTemp3, gated by both isValid and is軽減,
            ' exactly like the column 17 add-on.
            If isValid Then
                If is軽減 Then
                    col55Kasan = col55Kasan + (RoundDown(dicTemp3("62F") * shohizeigakuShiireBairitsu / 100, 0) - RoundDown(dicTemp3("63F") * shohizeigakuShiireBairitsu / 100, 0))            ' 課税売上高の6.3％適用分（卸売業）
                End If
            End If
            ' After column 18, the loop writes column 26 for adjusted fixed assets (code 37),
            ' always converted by one rounding on the three-column sum, whatever the purchase
            ' method.
            drFhyo2_2Ippan("Fhyo2_2Kingaku18" & strNameGishiki) = col55Kasan


            '調整対象固定資産の課税仕入れ等に係る消費税額
            drFhyo2_2Ippan("Fhyo2_2Kingaku26" & strNameGishiki) = RoundDown( _
                          (TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "37", keyZeiritsu) _
                          + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", "37", keyZeiritsu) _
                          + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "37", keyZeiritsu)) _
                           * shohizeigakuShiireBairitsu / shiireGenkagakuGokei, 0)

        Next
        ' These per-loop lookup tables are emptied and released once all three old-rate columns
        ' are written. The 2-1 block builds its own.
        shiireTsumiageGenkagaku.Clear()
        shiireTsumiageGenkagaku = Nothing
        shiireGenkagaku.Clear()
        shiireGenkagaku = Nothing
        dicZeiritsuGishiki.Clear()
        dicZeiritsuGishiki = Nothing

        '-------------------------------------------------------------------
        '   標準様式2-2(一般用)
        '-------------------------------------------------------------------
        Dim col11A As Decimal = 0
        Dim col12A As Decimal = 0
        If isValid Then

            '　課税売上割合が９５％未満である場合に、次のイ～ロの金額を加算した金額を用いて計算する
            col11A = dicTemp3("42F") - dicTemp3("43F") + dicTemp3("52F") - dicTemp3("53F") + dicTemp3("62F") - dicTemp3("63F")
            ' Example with 42F = 1,000, 43F = 100 and the rest 0: 11C = 900, and 12C =
            ' RoundDown(63) − RoundDown(6.3) = 63 − 6 = 57. When isValid is False, both are 0.
            col12A = RoundDown((dicTemp3("42F") + dicTemp3("52F") + dicTemp3("62F")) * 6.3D / 100, 0) - RoundDown((dicTemp3("43F") + dicTemp3("53F") + dicTemp3("63F")) * 6.3D / 100, 0)
        Else
            col11A = 0
            col12A = 0
        End If
        drFhyo2_2Ippan("Fhyo2_2Kingaku11C") = col11A
        drFhyo2_2Ippan("Fhyo2_2Kingaku12C") = col12A

        ' From the same example, RoundDown(900 × 6.3 / 100) = 56, which differs from 57, so 12CKbn
        ' is True. It is False whenever rounding the net once gives the same result as rounding
        ' the two sides separately.
        drFhyo2_2Ippan("Fhyo2_2Kingaku12CKbn") = (RoundDown(col11A * 6.3D / 100, 0) <> col12A)

        Dim col13A As Decimal = 0
        ' Not gated by isValid. Tax totals are scaled by 6.3/8 and tax-inclusive totals by
        ' 6.3/108, while 46/56/66 tax is added as is. Example: 8,000 tax gives 6,300, 108,000
        ' inclusive gives 6,300, and 100 from 46C gives 12,700.
        col13A = RoundDown((dicTemp3("45C") + dicTemp3("55C") + dicTemp3("65C")) * 6.3D / 8, 0) + _
                 RoundDown((dicTemp3("45A") + dicTemp3("55A") + dicTemp3("65A")) * 6.3D / 108, 0) + _
                 dicTemp3("46C") + dicTemp3("56C") + dicTemp3("66C")

        drFhyo2_2Ippan("Fhyo2_2Kingaku13C") = col13A

        dicTemp3.Clear()
        dicTemp3 = Nothing

        ' AcceptChanges commits the edits, so the row's RowState becomes Unchanged before the
        ' tables are copied and merged for IppanAll.
        drFhyo2_2Ippan.AcceptChanges()
        drFhyo2_2Ippan = Nothing

        '------------------------------------------------------
        '   標準様式2-1(一般用)
        '------------------------------------------------------
        Dim drFhyo2_1Ippan As DataRow = baseDs.Tables("T_ShzVR030Fhyo2_1Ippan").Rows(0)

        ' Form 2-1 repeats the 2-2 layout for the two newer rate codes, columns D and E.
        SetColumnBoolValuesAll(drFhyo2_1Ippan, {"Fhyo2_1Kingaku1DKbn", _
                                                "Fhyo2_1Kingaku1EKbn", _
                                                "Fhyo2_1Kingaku9DKbn", _
                                                "Fhyo2_1Kingaku9EKbn" _
                                                }, True)

        SetColumnBoolValuesAll(drFhyo2_1Ippan, {"KazeiUriageRateKbn", _
                                          "Fhyo2_1Kingaku24DKbn", _
                                          "Fhyo2_1Kingaku24EKbn", _
                                          "Fhyo2_1Kingaku25DKbn", _
                                          "Fhyo2_1Kingaku25EKbn" _
                                          }, False)

        ' Maps target suffixes to form 6 keys: reduced-8% and 10% net sales go to 1D and 1E, and
        ' the unconverted 6DA–8DA differences go to 2F, 3F and 6F. 1DA–3DA are not used here.
        Dim dicFhyo2_1Ippan As New Dictionary(Of String, String) From {{"1D", "4DA"}, _
                                                                           {"1E", "5DA"}, _
                                                                           {"2F", "6DA"}, _
                                                                           {"3F", "7DA"}, _
                                                                           {"6F", "8DA"} _
          }
        For Each key In dicFhyo2_1Ippan.Keys
            drFhyo2_1Ippan("Fhyo2_1Kingaku" & key) = dicBase(dicFhyo2_1Ippan(key))
        Next
        dicFhyo2_1Ippan.Clear()
        dicFhyo2_1Ippan = Nothing

        Dim col11D As Decimal = 0
        Dim col12D As Decimal = 0
        If isValid Then
            ' Unlike 11C in form 2-2, this reads SonotaKingakku only for zeiritsuKbn10 rows. The
            ' result goes into the E columns despite the D in the variable names.
            col11D = _
                TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", "42", zeiritsuKbn10) _
                - TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", "43", zeiritsuKbn10) _
                + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", "52", zeiritsuKbn10) _
                - TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", "53", zeiritsuKbn10) _
                + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", "62", zeiritsuKbn10) _
                - TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", "63", zeiritsuKbn10)

            ' Specific purchases minus their returns at 7.8 per 100, each rounded down: 10,000
            ' gives 780. Both values are 0 when isValid is False.
            col12D = (RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", TokuteiShiireKazeiKbn, zeiritsuKbn10) * 7.8D / 100, 0) _
                         - RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", TokuteiHenkanKazeiKbn, zeiritsuKbn10) * 7.8D / 100, 0))
        Else
            col11D = 0
            col12D = 0
        End If
        drFhyo2_1Ippan("Fhyo2_1Kingaku11E") = col11D
        drFhyo2_1Ippan("Fhyo2_1Kingaku12E") = col12D
        ' The flag is True when 7.8% of the single net 11E figure, rounded down, differs from the
        ' two separately rounded terms in 12E.
        drFhyo2_1Ippan("Fhyo2_1Kingaku12EKbn") = (RoundDown(col11D * 7.8D / 100, 0) <> col12D)

        ' D is zeiritsuKbn8Kei and E is zeiritsuKbn10. If these two codes are equal, the
        ' initializer throws on the duplicate key.
        Dim dicZeiritsuGishiki1 As New Dictionary(Of String, String) From {{zeiritsuKbn8Kei, "D"}, _
                                                               {zeiritsuKbn10, "E"} _
          }
        ' The pairs are {numerator, ratio} = 6.24/108 and 7.8/110, and the accumulation pairs are
        ' 6.24/8 and 7.8/10. Example at 10%: 110,000 inclusive gives 7,800, and 10,000 recorded
        ' tax also gives 7,800.
        Dim shiireGenkagaku1 As New Dictionary(Of String, Decimal()) From {{zeiritsuKbn8Kei, {6.24D, 108D}}, {zeiritsuKbn10, {7.8D, 110D}}}
        Dim shiireTsumiageGenkagaku1 As New Dictionary(Of String, Decimal()) From {{zeiritsuKbn8Kei, {6.24D, 8D}}, {zeiritsuKbn10, {7.8D, 10D}}}

        For Each keyZeiritsu In dicZeiritsuGishiki1.Keys
            Dim strNameGishiki As String = dicZeiritsuGishiki1(keyZeiritsu)
            ' Here is軽減 is True for the zeiritsuKbn10 key, column E. So the explicit purchase code
            ' list and the 42/43 and 62/63 add-ons apply to E, while D uses KazeiShiireKazeiKbn
            ' and no add-on.
            Dim is軽減 As Boolean = zeiritsuKbn10.Equals(keyZeiritsu)
            Dim shohizeigakuKazeiKbn As String = KazeiShiireKazeiKbn
            If is軽減 Then
                shohizeigakuKazeiKbn = "40, 50, 60, 44, 54, 64"
            End If

            '課税仕入れに係る消費税額（個別対応方式による仕入れに係る消費税の額の計算の規定の適用を受ける課税期間用）
            Dim col17YukaShohizeigaku As Decimal = _
                  TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", shohizeigakuKazeiKbn, keyZeiritsu) _
                  + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", shohizeigakuKazeiKbn, keyZeiritsu) _
                  + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", shohizeigakuKazeiKbn, keyZeiritsu)
            Dim col17ZeinukiShohizeigaku As Decimal = _
                 TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, keyZeiritsu) _
                 + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, keyZeiritsu) _
                 + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, keyZeiritsu)
            Dim col17Shoukei As Decimal = col17YukaShohizeigaku - col17ZeinukiShohizeigaku

            drFhyo2_1Ippan("Fhyo2_1Kingaku9" & strNameGishiki) = col17Shoukei

            ' The arrays are read by position. Index 0 is the numerator and index 1 the ratio,
            ' stored here in shiireGenkagakuGokei and shiireGenkagakuKasan. The same positions
            ' hold the other way round in the 2-2 loop's variable names.
            Dim shiireGenkagakuGokei As Decimal = shiireGenkagaku1(keyZeiritsu)(0)
            Dim shiireGenkagakuKasan As Decimal = shiireGenkagaku1(keyZeiritsu)(1)
            Dim shiireTsumiageGenkagakuGokei As Decimal = shiireTsumiageGenkagaku1(keyZeiritsu)(0)
            Dim shiireTsumiageGenkagakuKasan As Decimal = shiireTsumiageGenkagaku1(keyZeiritsu)(1)

            '控除対象課税仕入れ額
            Dim col18KoujoShiireKagaku As Decimal = 0
            If isShiireTsumiage Then
                Dim zeikomiKingakuKoujo1 As Decimal = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", shohizeigakuKazeiKbn, keyZeiritsu)
                Dim Col18KoujoShohizeigaku As Decimal = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", shohizeigakuKazeiKbn, keyZeiritsu)
                Dim Col18KoujoTaikaHenkan As Decimal = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, keyZeiritsu)
                Dim Col18KoujoZeinukiShohizeigaku As Decimal = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, keyZeiritsu)

                ' Same split-term formula as form 2-2 at 6.24 or 7.8. Example at 10%: 110,000
                ' inclusive and 10,000 tax with no returns give 7,800 + 7,800 = 15,600.
                col18KoujoShiireKagaku = (RoundDown(zeikomiKingakuKoujo1 * shiireGenkagakuGokei / shiireGenkagakuKasan, 0) + _
                                          RoundDown(Col18KoujoShohizeigaku * shiireTsumiageGenkagakuGokei / shiireTsumiageGenkagakuKasan, 0)) - _
                                         (RoundDown(Col18KoujoTaikaHenkan * shiireGenkagakuGokei / shiireGenkagakuKasan, 0) + _
                                          RoundDown(Col18KoujoZeinukiShohizeigaku * shiireTsumiageGenkagakuGokei / shiireTsumiageGenkagakuKasan, 0))
            Else
                Dim col18YukaShohizeigaku As Decimal = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", shohizeigakuKazeiKbn, keyZeiritsu) _
                                        + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", shohizeigakuKazeiKbn, keyZeiritsu) _
                                        + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", shohizeigakuKazeiKbn, keyZeiritsu)
                Dim col18ZeinukiShohizeigaku As Decimal = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, keyZeiritsu) _
                                           + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, keyZeiritsu) _
                                           + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, keyZeiritsu)

                col18KoujoShiireKagaku = RoundDown(col18YukaShohizeigaku * shiireGenkagakuGokei / shiireGenkagakuKasan, 0) - _
                             RoundDown(col18ZeinukiShohizeigaku * shiireGenkagakuGokei / shiireGenkagakuKasan, 0)

            End If
            drFhyo2_1Ippan("Fhyo2_1Kingaku10" & strNameGishiki) = col18KoujoShiireKagaku
            ' As in form 2-2, the flag is True when the result differs from one conversion of the
            ' unscaled column 9 total.
            drFhyo2_1Ippan("Fhyo2_1Kingaku10" & strNameGishiki & "Kbn") = (RoundDown(col17Shoukei * shiireGenkagakuGokei / shiireGenkagakuKasan, 0) <> col18KoujoShiireKagaku)

            ' Import purchases combine three terms: recorded KazeiKamotsuKazeiKbn tax scaled by
            ' the accumulation pair, its tax-inclusive total scaled by numerator over ratio, and
            ' KazeiKamotsuKokuzeiKazeiKbn tax added unscaled. Example at 10%: 10,000 tax plus
            ' 110,000 inclusive gives 15,600 before the last term.
            Dim col44ShiireYunyu As Decimal = RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", KazeiKamotsuKazeiKbn, keyZeiritsu) _
                                                * shiireTsumiageGenkagakuGokei / shiireTsumiageGenkagakuKasan, 0) + _
                                              RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiKamotsuKazeiKbn, keyZeiritsu) _
                                                * shiireGenkagakuGokei / shiireGenkagakuKasan, 0) _
                                              + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", KazeiKamotsuKokuzeiKazeiKbn, keyZeiritsu)
            drFhyo2_1Ippan("Fhyo2_1Kingaku13" & strNameGishiki) = col44ShiireYunyu


            Dim col37Shotoku As Decimal = 0
            If isShiireTsumiage Then
                ' Inventory adjustment, as in form 2-2, is written to column 14 per rate.
                col37Shotoku = RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TanaoroshiShisanChoseiKazeiKbn, keyZeiritsu) * shiireGenkagakuGokei / shiireGenkagakuKasan, 0) + _
                                    RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TanaoroshiShisanChoseiKazeiKbn, keyZeiritsu) * shiireTsumiageGenkagakuGokei / shiireTsumiageGenkagakuKasan, 0)

            Else
                col37Shotoku = RoundDown( _
                                (TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TanaoroshiShisanChoseiKazeiKbn, keyZeiritsu) _
                                + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", TanaoroshiShisanChoseiKazeiKbn, keyZeiritsu) _
                                + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TanaoroshiShisanChoseiKazeiKbn, keyZeiritsu)) _
                                * shiireGenkagakuGokei / shiireGenkagakuKasan, 0)
            End If
            drFhyo2_1Ippan("Fhyo2_1Kingaku14" & strNameGishiki) = col37Shotoku

            '売上対価の返還等対価に係る税額の計算【加算】
            Dim col45Kasan As Decimal = 0
            ' KazeiKbns starts as 40 and adds 44 for column E. Unlike form 2-2, the 45 and 46
            ' terms below are included for both columns, not only the is軽減 one.
            Dim KazeiKbns As String = If(is軽減, "40, 44", "40")
            If isShiireTsumiage Then
                ' Column 17 is built from codes 40 (and 44), minus 41, plus scaled 45, plus the 46
                ' tax as recorded, plus 74. Only the 40/41/74 parts differ between the two
                ' purchase methods.
                col45Kasan = RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiKbns, keyZeiritsu) * shiireGenkagakuGokei / shiireGenkagakuKasan, 0) + _
                             RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", KazeiKbns, keyZeiritsu) * shiireTsumiageGenkagakuGokei / shiireTsumiageGenkagakuKasan, 0) - _
                             (RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "41", keyZeiritsu) * shiireGenkagakuGokei / shiireGenkagakuKasan, 0) + _
                              RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "41", keyZeiritsu) * shiireTsumiageGenkagakuGokei / shiireTsumiageGenkagakuKasan, 0)) + _
                             (RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "45", keyZeiritsu) * shiireGenkagakuGokei / shiireGenkagakuKasan, 0) + _
                              RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "45", keyZeiritsu) * shiireTsumiageGenkagakuGokei / shiireTsumiageGenkagakuKasan, 0)) + _
                             TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "46", keyZeiritsu) + _
                             (RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "74", keyZeiritsu) * shiireGenkagakuGokei / shiireGenkagakuKasan, 0) + _
                              RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "74", keyZeiritsu) * shiireTsumiageGenkagakuGokei / shiireTsumiageGenkagakuKasan, 0))
            Else
                col45Kasan = _
                 RoundDown( _
                        (TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiKbns, keyZeiritsu) _
                        + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", KazeiKbns, keyZeiritsu) _
                        + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", KazeiKbns, keyZeiritsu)) _
                          * shiireGenkagakuGokei / shiireGenkagakuKasan, 0) - _
                        RoundDown( _
                        (TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "41", keyZeiritsu) _
                        + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", "41", keyZeiritsu) _
                        + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "41", keyZeiritsu)) _
                          * shiireGenkagakuGokei / shiireGenkagakuKasan, 0) + _
                        (RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "45", keyZeiritsu) * shiireGenkagakuGokei / shiireGenkagakuKasan, 0) + _
                         RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "45", keyZeiritsu) * shiireTsumiageGenkagakuGokei / shiireTsumiageGenkagakuKasan, 0)) + _
                        TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "46", keyZeiritsu) + _
                        RoundDown( _
                        (TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "74", keyZeiritsu) _
                        + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", "74", keyZeiritsu) _
                        + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "74", keyZeiritsu)) _
                          * shiireGenkagakuGokei / shiireGenkagakuKasan, 0)
            End If

            ' This add-on reads the 42/43 SonotaKingakku totals for this rate code through
            ' TotalShohizeiDenpyoCalc, instead of the all-rate dicTemp3 used in form 2-2. It
            ' divides by 100: 10,000 at 7.8 gives 780.
            If isValid Then
                If is軽減 Then
                    col45Kasan = col45Kasan + (RoundDown(TotalShohizeiDenpyoCalc( _
                                                        totalShohizeiDenpyoKekkaInfoData, _
                                                        "SonotaKingakku", _
                                                        "42", _
                                                        keyZeiritsu) _
                                           * shiireGenkagakuGokei / 100, 0) - _
                                  RoundDown(TotalShohizeiDenpyoCalc( _
                                                        totalShohizeiDenpyoKekkaInfoData, _
                                                        "SonotaKingakku", _
                                                        "43", _
                                                        keyZeiritsu) _
                                           * shiireGenkagakuGokei / 100, 0))        ' 課税売上高の6.3％適用分（卸売業）
                End If
            End If
            drFhyo2_1Ippan("Fhyo2_1Kingaku17" & strNameGishiki) = col45Kasan

            '売上対価の返還等対価に係る税額の計算【加算】
            Dim col55kasan As Decimal = 0
            ' Column 18 mirrors column 17 with 60 (and 64), minus 61, plus 65/66, plus 76.
            KazeiKbns = If(is軽減, "60, 64", "60")
            If isShiireTsumiage Then
                col55kasan = RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiKbns, keyZeiritsu) * shiireGenkagakuGokei / shiireGenkagakuKasan, 0) + _
                             RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", KazeiKbns, keyZeiritsu) * shiireTsumiageGenkagakuGokei / shiireTsumiageGenkagakuKasan, 0) - _
                             (RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "61", keyZeiritsu) * shiireGenkagakuGokei / shiireGenkagakuKasan, 0) + _
                              RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "61", keyZeiritsu) * shiireTsumiageGenkagakuGokei / shiireTsumiageGenkagakuKasan, 0)) + _
                             (RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "65", keyZeiritsu) * shiireGenkagakuGokei / shiireGenkagakuKasan, 0) + _
                              RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "65", keyZeiritsu) * shiireTsumiageGenkagakuGokei / shiireTsumiageGenkagakuKasan, 0)) + _
                             TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "66", keyZeiritsu) + _
                             (RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "76", keyZeiritsu) * shiireGenkagakuGokei / shiireGenkagakuKasan, 0) + _
                              RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "76", keyZeiritsu) * shiireTsumiageGenkagakuGokei / shiireTsumiageGenkagakuKasan, 0))
            Else
                col55kasan = _
                RoundDown( _
                    (TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiKbns, keyZeiritsu) _
                    + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", KazeiKbns, keyZeiritsu) _
                    + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", KazeiKbns, keyZeiritsu)) _
                      * shiireGenkagakuGokei / shiireGenkagakuKasan, 0) - _
                    RoundDown( _
                    (TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "61", keyZeiritsu) _
                    + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", "61", keyZeiritsu) _
                    + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "61", keyZeiritsu)) _
                      * shiireGenkagakuGokei / shiireGenkagakuKasan, 0) + _
                    (RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "65", keyZeiritsu) * shiireGenkagakuGokei / shiireGenkagakuKasan, 0) + _
                     RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "65", keyZeiritsu) * shiireTsumiageGenkagakuGokei / shiireTsumiageGenkagakuKasan, 0)) + _
                    TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "66", keyZeiritsu) + _
                    RoundDown( _
                    (TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", "76", keyZeiritsu) _
                    + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", "76", keyZeiritsu) _
                    + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", "76", keyZeiritsu)) _
                      * shiireGenkagakuGokei / shiireGenkagakuKasan, 0)
            End If

            ' The 62/63 add-on applies to column E only, and only under 95%, like the 42/43
            ' add-on.
            If isValid Then
                If is軽減 Then
                    col55kasan = col55kasan + (RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", "62", keyZeiritsu) _
                                        * shiireGenkagakuGokei / 100, 0) - _
                                RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", "63", keyZeiritsu) _
                                        * shiireGenkagakuGokei / 100, 0))        ' 課税売上高の6.3％適用分（卸売業）
                End If
            End If
            drFhyo2_1Ippan("Fhyo2_1Kingaku18" & strNameGishiki) = col55kasan


            '調整対象固定資産の課税仕入れ等に係る消費税額
            drFhyo2_1Ippan("Fhyo2_1Kingaku26" & strNameGishiki) = RoundDown( _
                                                                    (TotalShohizeiDenpyoCalc( _
                                                                      totalShohizeiDenpyoKekkaInfoData, _
                                                                      "ZeikomiKingaku", "37", _
                                                                      keyZeiritsu) _
                                                                    + TotalShohizeiDenpyoCalc( _
                                                                              totalShohizeiDenpyoKekkaInfoData, _
                                                                              "ZeinukiKingaku", "37", _
                                                                              keyZeiritsu) _
                                                                    + TotalShohizeiDenpyoCalc( _
                                                                              totalShohizeiDenpyoKekkaInfoData, _
                                                                              "ZeigakuKingaku", _
                                                                              "37", keyZeiritsu)) _
                                                                    * shiireGenkagakuGokei _
                                                                    / shiireGenkagakuKasan, 0)
        Next
        ' The 2-1 lookup tables are released after both columns are written.
        shiireTsumiageGenkagaku1.Clear()
        shiireTsumiageGenkagaku1 = Nothing
        shiireGenkagaku1.Clear()
        shiireGenkagaku1 = Nothing
        dicZeiritsuGishiki1.Clear()
        dicZeiritsuGishiki1 = Nothing

        ' Commits the 2-1 row so the next step and the later copies read a row in the Unchanged
        ' state.
        drFhyo2_1Ippan.AcceptChanges()
        drFhyo2_1Ippan = Nothing


        ' Takes the 2-3 table and the finished 2-1 table, so it must stay after the 2-1 block.
        ' Moved earlier, it would receive a 2-1 row still holding template values.
        TransferCalcDataToVR030Fuhyo2x3(baseDs.Tables("T_ShzVR030Fhyo2_3Ippan"), baseDs.Tables("T_ShzVR030Fhyo2_1Ippan"), userContext.User.UserID)

        '------------------------------------------------------------------
        '   標準様式１－２（一般用）
        '------------------------------------------------------------------
        Dim drFhyo1_2Ippan As DataRow = baseDs.Tables("T_Shz10PerFhyo1_2Ippan").Rows(0)
        ' Form 1-2 covers sales-side tax for the old rate codes, columns A–C. Only the 1_1
        ' subtotal columns and 1_2C are marked True here.
        SetColumnBoolValuesAll(drFhyo1_2Ippan, _
                                  {"Fhyo1_2Kingaku1_1AKbn", _
                                   "Fhyo1_2Kingaku1_1BKbn", _
                                   "Fhyo1_2Kingaku1_1CKbn", _
                                   "Fhyo1_2Kingaku1_2CKbn" _
                                  }, True)

        SetColumnBoolValuesAll(drFhyo1_2Ippan, _
                                      {"Fhyo1_2Kingaku1AKbn", _
                                      "Fhyo1_2Kingaku1BKbn", _
                                      "Fhyo1_2Kingaku1CKbn", _
                                      "Fhyo1_2Kingaku3AKbn", _
                                      "Fhyo1_2Kingaku3BKbn", _
                                      "Fhyo1_2Kingaku3CKbn", _
                                      "Fhyo1_2Kingaku4AKbn", _
                                      "Fhyo1_2Kingaku4BKbn", _
                                      "Fhyo1_2Kingaku4CKbn", _
                                      "Fhyo1_2Kingaku5AKbn", _
                                      "Fhyo1_2Kingaku5BKbn", _
                                      "Fhyo1_2Kingaku5CKbn", _
                                      "Fhyo1_2Kingaku11BKbn", _
                                      "Fhyo1_2Kingaku11CKbn", _
                                      "Fhyo1_2Kingaku12BKbn", _
                                      "Fhyo1_2Kingaku12CKbn" _
                                 }, False)

        ' Both are 0 unless isValid. The first is specific purchases at the old 8% code, later
        ' added into that column's base. The second takes 6.3 per 100 of the matching returns:
        ' 10,000 gives 630.
        Dim Fhyo1_2_5Shiire As Decimal = 0
        Dim Fhyo1_2_11Shiire As Decimal = 0
        If isValid Then
            Fhyo1_2_5Shiire = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", TokuteiShiireKazeiKbn, zeiritsuKbn8)
            Fhyo1_2_11Shiire = RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", TokuteiHenkanKazeiKbn, zeiritsuKbn8) * 6.3D / 100, 0)
        End If
        drFhyo1_2Ippan("Fhyo1_2Kingaku1_2C") = Fhyo1_2_5Shiire
        drFhyo1_2Ippan("Fhyo1_2Kingaku5_2C") = Fhyo1_2_11Shiire

        ' Same A/B/C mapping and {numerator, ratio} pairs as form 2-2. shohizeigakuHiritsu2 holds
        ' each numerator divided by 100 (0.03, 0.04, 0.063), the rate applied to the base in
        ' accumulation mode.
        Dim dicZeiritsuGishiki2 As New Dictionary(Of String, String) From {{zeiritsuKbn3, "A"}, _
                                                               {zeiritsuKbn5, "B"}, _
                                                               {zeiritsuKbn8, "C"} _
          }

        Dim shiireGenkagaku2 As New Dictionary(Of String, Decimal()) From {{zeiritsuKbn3, {3D, 103D}}, {zeiritsuKbn5, {4D, 105D}}, {zeiritsuKbn8, {6.3D, 108D}}}
        Dim shiireTsumiageGenkagaku2 As New Dictionary(Of String, Decimal()) From {{zeiritsuKbn3, {1D, 1D}}, {zeiritsuKbn5, {0.8D, 1D}}, {zeiritsuKbn8, {6.3D, 8D}}}
        Dim shohizeigakuHiritsu2 As New Dictionary(Of String, Decimal) From {{zeiritsuKbn3, 0.03D}, {zeiritsuKbn5, 0.04D}, {zeiritsuKbn8, 0.063D}}

        For Each keyZeiritsu In dicZeiritsuGishiki2.Keys
            Dim strNameGishiki As String = dicZeiritsuGishiki2(keyZeiritsu)
            Dim is軽減 As Boolean = zeiritsuKbn8.Equals(keyZeiritsu)
            Dim shohizeigakuKazeiKbn As String = KazeiShiireKazeiKbn
            If is軽減 Then
                shohizeigakuKazeiKbn = "40, 50, 60, 44, 54, 64"
            End If

            Dim shiireGenkagakuGokei As Decimal = shiireGenkagaku2(keyZeiritsu)(0)
            Dim shiireGenkagakuKasan As Decimal = shiireGenkagaku2(keyZeiritsu)(1)
            Dim shiireTsumiageGenkagakuGokei As Decimal = shiireTsumiageGenkagaku2(keyZeiritsu)(0)
            Dim shiireTsumiageGenkagakuKasan As Decimal = shiireTsumiageGenkagaku2(keyZeiritsu)(1)
            Dim shohizeigakuHiritsuZeiritsu As Decimal = shohizeigakuHiritsu2(keyZeiritsu)

            '課税売上げにかかる消費税額
            Dim col3Gokei As Decimal
            Dim col3Zeinuki As Decimal
            Dim col3Shoukei As Decimal

            ' The three column totals for taxable sales at this rate code. Each mode below
            ' combines them differently.
            col3Gokei = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiUriageKazeiKbn6Shu, keyZeiritsu)
            col3Zeinuki = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", KazeiUriageKazeiKbn6Shu, keyZeiritsu)
            col3Shoukei = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", KazeiUriageKazeiKbn6Shu, keyZeiritsu)

            Dim col1Subtotal As Decimal = 0
            'v13.2.0 合計欄ＣＡＳＥ１の額の算出について対応
            If isUriageTsumiage Then
                ' Accumulation example at the old 8% code: 108,000 inclusive times 100 over 108
                ' gives 100,000, plus 20,000 exclusive gives 120,000. Recorded tax is not part of
                ' the base.
                col1Subtotal = RoundDown(col3Gokei * 100 / shiireGenkagakuKasan, 0) + col3Zeinuki
            Else
                ' One-conversion example: 108,000 + 20,000 + 1,600 = 129,600, times 100 over 108
                ' gives 120,000.
                col1Subtotal = RoundDown((col3Gokei + col3Zeinuki + col3Shoukei) * 100 / shiireGenkagakuKasan, 0)
            End If
            'v13.2.0 合計欄ＣＡＳＥ１の額の算出について対応
            Dim col1Goukei As Decimal = 0
            ' Specific purchases join the base only for the is軽減 column (C) and only under 95%.
            ' The total then passes through RoundDownUnder1000, while the 1_1 column keeps the
            ' subtotal without them.
            If isValid AndAlso is軽減 Then
                col1Goukei = RoundDownUnder1000(col1Subtotal + Fhyo1_2_5Shiire)
            Else
                col1Goukei = RoundDownUnder1000(col1Subtotal)
            End If
            drFhyo1_2Ippan("Fhyo1_2Kingaku1" & strNameGishiki) = col1Goukei
            drFhyo1_2Ippan("Fhyo1_2Kingaku1_1" & strNameGishiki) = col1Subtotal

            Dim col2Tsumiage As Decimal = 0
            ' 第28条第1項、第2項及び第4項に規定する課税標準額に対する消費税額
            If isUriageTsumiage Then
                If isValid AndAlso is軽減 Then
                    Dim col5 As Decimal = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", TokuteiShiireKazeiKbn, keyZeiritsu)
                    ' Accumulation tax is RoundDownUnder1000 of the converted inclusive amount
                    ' plus specific purchases, times the rate, rounded down. To that is added the
                    ' recorded tax scaled by the accumulation pair. Exclusive sales are not part
                    ' of this base.
                    col2Tsumiage = RoundDown(RoundDownUnder1000(RoundDown(col3Gokei * 100 / shiireGenkagakuKasan, 0) + col5) * shohizeigakuHiritsuZeiritsu, 0) + _
                                   RoundDown(col3Shoukei * shiireTsumiageGenkagakuGokei / shiireTsumiageGenkagakuKasan, 0)
                Else
                    ' For the other columns the same formula runs without specific purchases. The
                    ' converted amount goes into RoundDownUnder1000 without an inner RoundDown.
                    col2Tsumiage = RoundDown(RoundDownUnder1000(col3Gokei * 100 / shiireGenkagakuKasan) * shohizeigakuHiritsuZeiritsu, 0) + _
                                   RoundDown(col3Shoukei * shiireTsumiageGenkagakuGokei / shiireTsumiageGenkagakuKasan, 0)
                End If
            Else
                ' Without accumulation, tax is the numerator per 100 of the column 1 total:
                ' 1,000,000 at 6.3 gives 63,000.
                col2Tsumiage = RoundDown(col1Goukei * shiireGenkagakuGokei / 100, 0)
            End If
            drFhyo1_2Ippan("Fhyo1_2Kingaku2" & strNameGishiki) = col2Tsumiage
            ' Because the non-accumulation path uses the same expression as this comparison, the
            ' flag can only be True in accumulation mode, when the accumulated tax differs from
            ' the plain rate on column 1.
            drFhyo1_2Ippan("Fhyo1_2Kingaku2" & strNameGishiki & "Kbn") = (RoundDown(col1Goukei * shiireGenkagakuGokei / 100, 0) <> col2Tsumiage)


            ' Sales returns for this rate code: the three-column sum is converted once by
            ' numerator over ratio and written to 5_1.
            drFhyo1_2Ippan("Fhyo1_2Kingaku5_1" & strNameGishiki) = RoundDown( _
                                    (TotalShohizeiDenpyoCalc( _
                                                        totalShohizeiDenpyoKekkaInfoData, _
                                                        "ZeikomiKingaku", _
                                                        TaikaHenkanKazeiKbn6Shu, _
                                                        keyZeiritsu) _
                                    + TotalShohizeiDenpyoCalc( _
                                                        totalShohizeiDenpyoKekkaInfoData, _
                                                        "ZeinukiKingaku", _
                                                        TaikaHenkanKazeiKbn6Shu, _
                                                        keyZeiritsu) _
                                    + TotalShohizeiDenpyoCalc( _
                                                        totalShohizeiDenpyoKekkaInfoData, _
                                                        "ZeigakuKingaku", _
                                                        TaikaHenkanKazeiKbn6Shu, _
                                                        keyZeiritsu)) _
                                                    * shiireGenkagakuGokei _
                                    / shiireGenkagakuKasan, 0)
            ' Bad debts (KashidaoreSonshitsuKazeiKbn) use the same single conversion and are
            ' written to column 6.
            drFhyo1_2Ippan("Fhyo1_2Kingaku6" & strNameGishiki) = RoundDown( _
                                    (TotalShohizeiDenpyoCalc( _
                                                             totalShohizeiDenpyoKekkaInfoData, _
                                                             "ZeikomiKingaku", _
                                                             KashidaoreSonshitsuKazeiKbn, _
                                                             keyZeiritsu) _
                                    + TotalShohizeiDenpyoCalc( _
                                                             totalShohizeiDenpyoKekkaInfoData, _
                                                             "ZeinukiKingaku", _
                                                             KashidaoreSonshitsuKazeiKbn, _
                                                             keyZeiritsu) _
                                    + TotalShohizeiDenpyoCalc( _
                                                             totalShohizeiDenpyoKekkaInfoData, _
                                                             "ZeigakuKingaku", _
                                                             KashidaoreSonshitsuKazeiKbn, _
                                                             keyZeiritsu)) _
                                           * shiireGenkagakuGokei _
                                    / shiireGenkagakuKasan, 0)
        Next
        ' The 1-2 lookup tables are released after all three columns are written.
        shohizeigakuHiritsu2.Clear()
        shohizeigakuHiritsu2 = Nothing
        shiireTsumiageGenkagaku2.Clear()
        shiireTsumiageGenkagaku2 = Nothing
        shiireGenkagaku2.Clear()
        shiireGenkagaku2 = Nothing
        dicZeiritsuGishiki2.Clear()
        dicZeiritsuGishiki2 = Nothing

        ' Commits form 1-2 before form 1-1 is filled. The 1-2 row is not read again by this
        ' method.
        drFhyo1_2Ippan.AcceptChanges()
        drFhyo1_2Ippan = Nothing

        '------------------------------------------------------------------
        '   標準様式１－１（一般用）
        '------------------------------------------------------------------

        Dim drFhyo1_1Ippan As DataRow = baseDs.Tables("T_Shz10PerFhyo1_1Ippan").Rows(0)

        '見直し00022
        drFhyo1_1Ippan("Fhyo1_1Kingaku1_2EKbn") = True
        ' 1_2EKbn was set True on its own on the line above. Here the amount and tax Kbn columns
        ' for D and E are all marked False.
        SetColumnBoolValuesAll(drFhyo1_1Ippan, {"Fhyo1_1Kingaku1DKbn", _
                                          "Fhyo1_1Kingaku1EKbn", _
                                          "Fhyo1_1Kingaku1_1DKbn", _
                                          "Fhyo1_1Kingaku1_1EKbn", _
                                          "Fhyo1_1Kingaku3DKbn", _
                                          "Fhyo1_1Kingaku3EKbn", _
                                          "Fhyo1_1Kingaku4DKbn", _
                                          "Fhyo1_1Kingaku4EKbn", _
                                          "Fhyo1_1Kingaku5DKbn", _
                                          "Fhyo1_1Kingaku5EKbn", _
                                          "Fhyo1_1Kingaku11EKbn", _
                                          "Fhyo1_1Kingaku12EKbn" _
                                          }, False)
        ' The new-rate counterpart of the 1-2 figures. Specific purchases and their returns are
        ' read at zeiritsuKbn10 at 7.8 per 100 (10,000 gives 780), and both are 0 unless isValid.
        Dim Fhyo1_1_5Shiire As Decimal = 0
        Dim Fhyo1_1_11Shiire As Decimal = 0
        If isValid Then
            Fhyo1_1_5Shiire = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", TokuteiShiireKazeiKbn, zeiritsuKbn10)
            Fhyo1_1_11Shiire = RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", TokuteiHenkanKazeiKbn, zeiritsuKbn10) * 7.8D / 100, 0)
        End If
        drFhyo1_1Ippan("Fhyo1_1Kingaku1_2E") = Fhyo1_1_5Shiire
        drFhyo1_1Ippan("Fhyo1_1Kingaku5_2E") = Fhyo1_1_11Shiire

        Dim dicZeiritsuGishiki11 As New Dictionary(Of String, String) From {{zeiritsuKbn8Kei, "D"}, _
                                                                             {zeiritsuKbn10, "E"} _
          }
        Dim shiireGenkagaku11 As New Dictionary(Of String, Decimal()) From {{zeiritsuKbn8Kei, {6.24D, 108D}}, {zeiritsuKbn10, {7.8D, 110D}}}
        Dim shiireTsumiageGenkagaku11 As New Dictionary(Of String, Decimal()) From {{zeiritsuKbn8Kei, {6.24D, 8D}}, {zeiritsuKbn10, {7.8D, 10D}}}
        ' The rate fractions 0.0624 and 0.078 are each numerator divided by 100, used only in the
        ' accumulation formulas.
        Dim shohizeigakuHiritsu11 As New Dictionary(Of String, Decimal) From {{zeiritsuKbn8Kei, 0.0624D}, {zeiritsuKbn10, 0.078D}}

        For Each keyZeiritsu In dicZeiritsuGishiki11.Keys
            Dim strNameGishiki As String = dicZeiritsuGishiki11(keyZeiritsu)
            ' is軽減 is True for the zeiritsuKbn10 key, so only column E receives specific purchases
            ' in its base.
            Dim is軽減 As Boolean = zeiritsuKbn10.Equals(keyZeiritsu)
            Dim shiireGenkagakuGokei As Decimal = shiireGenkagaku11(keyZeiritsu)(0)
            Dim shiireGenkagakuKasan As Decimal = shiireGenkagaku11(keyZeiritsu)(1)
            Dim shiireTsumiageGenkagakuGokei As Decimal = shiireTsumiageGenkagaku11(keyZeiritsu)(0)
            Dim shiireTsumiageGenkagakuKasan As Decimal = shiireTsumiageGenkagaku11(keyZeiritsu)(1)
            Dim shohizeigakuHiritsuZeiritsu As Decimal = shohizeigakuHiritsu11(keyZeiritsu)

            '課税売上げにかかる消費税額
            Dim col3Gokei As Decimal = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiUriageKazeiKbn6Shu, keyZeiritsu)
            Dim col3Zeinuki As Decimal = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", KazeiUriageKazeiKbn6Shu, keyZeiritsu)
            Dim col3Shoukei As Decimal = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", KazeiUriageKazeiKbn6Shu, keyZeiritsu)

            Dim col1Subtotal As Decimal = 0
            'v13.2.0 合計欄ＣＡＳＥ１の額の算出について対応ここから
            If isUriageTsumiage Then
                ' Accumulation example at 10%: 110,000 inclusive gives 100,000, plus any exclusive
                ' sales added as is.
                col1Subtotal = RoundDown(col3Gokei * 100 / shiireGenkagakuKasan, 0) + col3Zeinuki
            Else
                col1Subtotal = RoundDown((col3Gokei + col3Zeinuki + col3Shoukei) * 100 / shiireGenkagakuKasan, 0)
            End If
            Dim col1Goukei As Decimal = 0
            ' Mirrors form 1-2: specific purchases are added for column E only when isValid,
            ' before RoundDownUnder1000.
            If isValid AndAlso is軽減 Then
                col1Goukei = RoundDownUnder1000(col1Subtotal + Fhyo1_1_5Shiire)
            Else
                col1Goukei = RoundDownUnder1000(col1Subtotal)
            End If
            drFhyo1_1Ippan("Fhyo1_1Kingaku1" & strNameGishiki) = col1Goukei
            drFhyo1_1Ippan("Fhyo1_1Kingaku1_1" & strNameGishiki) = col1Subtotal

            Dim col2Tsumiage As Decimal = 0
            ' 第28条第1項、第2項及び第4項に規定する課税標準額に対する消費税額
            If isUriageTsumiage Then
                If isValid AndAlso is軽減 Then
                    Dim col5SonotaKazeiShiire As Decimal = TotalShohizeiDenpyoCalc( _
                                                        totalShohizeiDenpyoKekkaInfoData, _
                                                        "SonotaKingakku", _
                                                        TokuteiShiireKazeiKbn, _
                                                        keyZeiritsu)
                    ' Same accumulation tax formula as form 1-2 at 0.078 or 0.0624. Recorded tax
                    ' is scaled by 7.8/10 or 6.24/8, so 10,000 recorded tax at 10% adds 7,800.
                    col2Tsumiage = RoundDown(RoundDownUnder1000( _
                                                RoundDown(col3Gokei * 100 / shiireGenkagakuKasan, 0) + _
                                                col5SonotaKazeiShiire) _
                                             * shohizeigakuHiritsuZeiritsu, 0) _
                                  + RoundDown(col3Shoukei * shiireTsumiageGenkagakuGokei / shiireTsumiageGenkagakuKasan, 0)
                Else
                    col2Tsumiage = RoundDown(RoundDownUnder1000(col3Gokei * 100 / shiireGenkagakuKasan) * shohizeigakuHiritsuZeiritsu, 0) + _
                                   RoundDown(col3Shoukei * shiireTsumiageGenkagakuGokei / shiireTsumiageGenkagakuKasan, 0)
                End If
            Else
                ' Non-accumulation tax at 10%: 1,000,000 × 7.8 / 100 = 78,000.
                col2Tsumiage = RoundDown(col1Goukei * shiireGenkagakuGokei / 100, 0)
            End If
            drFhyo1_1Ippan("Fhyo1_1Kingaku2" & strNameGishiki) = col2Tsumiage
            ' As in form 1-2, this can be True only in accumulation mode.
            drFhyo1_1Ippan("Fhyo1_1Kingaku2" & strNameGishiki & "Kbn") = (RoundDown(col1Goukei * shiireGenkagakuGokei / 100, 0) <> col2Tsumiage)

            ' Sales returns converted once by numerator over ratio: 11,000 at 10% gives 780.
            drFhyo1_1Ippan("Fhyo1_1Kingaku5_1" & strNameGishiki) = RoundDown( _
                                                        (TotalShohizeiDenpyoCalc( _
                                                                                 totalShohizeiDenpyoKekkaInfoData, _
                                                                                "ZeikomiKingaku", _
                                                                                TaikaHenkanKazeiKbn6Shu, _
                                                                                keyZeiritsu) _
                                                        + TotalShohizeiDenpyoCalc( _
                                                                                 totalShohizeiDenpyoKekkaInfoData, _
                                                                                "ZeinukiKingaku", _
                                                                                TaikaHenkanKazeiKbn6Shu, _
                                                                                keyZeiritsu) _
                                                        + TotalShohizeiDenpyoCalc( _
                                                                                totalShohizeiDenpyoKekkaInfoData, _
                                                                                "ZeigakuKingaku", _
                                                                                TaikaHenkanKazeiKbn6Shu, _
                                                                                keyZeiritsu)) _
                                                              * shiireGenkagakuGokei _
                                                        / shiireGenkagakuKasan, 0)
            ' Bad debts use the same single conversion into column 6.
            drFhyo1_1Ippan("Fhyo1_1Kingaku6" & strNameGishiki) = RoundDown( _
                                                        (TotalShohizeiDenpyoCalc( _
                                                                                 totalShohizeiDenpyoKekkaInfoData, _
                                                                                 "ZeikomiKingaku", _
                                                                                 KashidaoreSonshitsuKazeiKbn, _
                                                                                 keyZeiritsu) _
                                                        + TotalShohizeiDenpyoCalc( _
                                                                                 totalShohizeiDenpyoKekkaInfoData, _
                                                                                 "ZeinukiKingaku", _
                                                                                 KashidaoreSonshitsuKazeiKbn, _
                                                                                 keyZeiritsu) _
                                                        + TotalShohizeiDenpyoCalc( _
                                                                                 totalShohizeiDenpyoKekkaInfoData, _
                                                                                 "ZeigakuKingaku", _
                                                                                 KashidaoreSonshitsuKazeiKbn, _
                                                                                 keyZeiritsu)) _
                                                               * shiireGenkagakuGokei _
                                                        / shiireGenkagakuKasan, 0)
        Next
        ' The 1-1 lookup tables are released after both columns are written.
        shohizeigakuHiritsu11.Clear()
        shohizeigakuHiritsu11 = Nothing
        shiireTsumiageGenkagaku11.Clear()
        shiireTsumiageGenkagaku11 = Nothing
        shiireGenkagaku11.Clear()
        shiireGenkagaku11 = Nothing
        dicZeiritsuGishiki11.Clear()
        dicZeiritsuGishiki11 = Nothing

        drFhyo1_1Ippan.AcceptChanges()
        drFhyo1_1Ippan = Nothing

        ' Receives the 1-3 table and the finished 1-1 table, so it must run after form 1-1 is
        ' committed.
        TransferCalcDataToVR030Fuhyo1x3(baseDs.Tables("T_ShzVR030Fhyo1_3Ippan"), baseDs.Tables("T_Shz10PerFhyo1_1Ippan"), userContext.User.UserID)

        '------------------------------------------------------------------
        '   申告書テーブルの計算データセット取得
        '------------------------------------------------------------------
        Dim srcink10PerShinkokushoIppan As DataTable = baseDs.Tables("T_Shz10PerShinkokushoIppan")
        ' The return row. As with the form tables, Rows(0) throws if the table arrived with no
        ' row.
        Dim drIppan As DataRow = srcink10PerShinkokushoIppan.Rows(0)

        '全額控除

        Dim Zeiritsu8Kei軽 As Decimal = dicBase("1DA") + dicBase("2DA") + dicBase("3DA") + dicBase("4DA") + dicBase("5DA")
        ' IsZengakuKojo receives the sum of 1DA–5DA, 6DA alone, the 9DA ratio and 0. Its result
        ' drives only KoujoZeigakuCalc below.
        Dim Zeiritsu10 As Decimal = dicBase("6DA")
        ' Called with shzUserContext, the context also used to fetch the form template, rather
        ' than with userContext.
        Dim isFullKoujo As Boolean = IsZengakuKojo( _
                                     shzUserContext, _
                                     shinkokushoKbn, _
                                     srcink10PerShinkokushoIppan, _
                                     Zeiritsu8Kei軽, _
                                     Zeiritsu10, _
                                     wariai9DA, _
                                     0)
        ' Only the local reference is dropped. The table is still reached through baseDs and is
        ' written through drIppan.
        srcink10PerShinkokushoIppan = Nothing

        ' Clears the Kbn flags of the listed return amounts before the values below are set.
        SetColumnBoolValuesAll(drIppan, _
                               {"IppanKingaku1Kbn", _
                                "IppanKingaku2Kbn", _
                                "IppanKingaku3Kbn", _
                                "IppanKingaku4Kbn", _
                                "IppanKingaku5Kbn", _
                                "IppanKingaku6Kbn", _
                                "IppanKingaku15Kbn", _
                                "IppanKingaku16Kbn", _
                                "IppanKingaku17Kbn", _
                                "IppanKingaku18Kbn", _
                                "IppanKingaku26Kbn" _
                                }, False)

        ' -1 means keep whatever ShinkokushoKbn the template row holds. Any other value is stored
        ' as its string form.
        If shinkokushoKbn <> -1 Then
            drIppan("ShinkokushoKbn") = shinkokushoKbn.ToString
        End If

        ' Both amounts are the SonotaKingakku totals over all five rate codes gathered into
        ' dicTemp at the start.
        drIppan("IppanKingaku10") = dicTemp("81F")
        drIppan("IppanKingaku21") = dicTemp("82F")

        '特例税率
        If isUriageTsumiage Then
            ' The two columns are always opposite: TokureiYuko follows the sales accumulation
            ' flag, and TokureiMuko is its negation.
            drIppan("TokureiYuko") = True
            drIppan("TokureiMuko") = False
        Else
            drIppan("TokureiYuko") = False
            drIppan("TokureiMuko") = True
        End If

        '全額控除が適用でない時
        Dim Ippan22 As Boolean = cmmKomonsakiInfo.M_CmmKomonsakiInfo(0).ShirekojoAnbunKbn
        ' "3" whenever IsZengakuKojo is True. Otherwise ShirekojoAnbunKbn, converted to Boolean,
        ' picks "1" when True and "2" when False.
        If isFullKoujo = False AndAlso Ippan22 Then
            drIppan("KoujoZeigakuCalc") = "1"
        ElseIf isFullKoujo = False AndAlso Ippan22 = False Then
            drIppan("KoujoZeigakuCalc") = "2"
        Else
            drIppan("KoujoZeigakuCalc") = "3"
        End If

        If 0 < zaiZenkiZenzenkiShohizeigakuInfo.M_ZaiZenkiZenzenkiShohizeigaku.Count Then
            ' Example: 10,000,000 taxable plus 2,345,600 export sales, divided by 1,000, gives
            ' 12,345.6, which goes to ToHalfAjust with 0 digits.
            drIppan("KijunkikanKazeiuriage") = _
                ToHalfAjust((zaiZenkiZenzenkiShohizeigakuInfo.M_ZaiZenkiZenzenkiShohizeigaku(0).KazeiUriagedaka + _
                             zaiZenkiZenzenkiShohizeigakuInfo.M_ZaiZenkiZenzenkiShohizeigaku(0).YushutuUriagedaka) / 1000, 0)
        End If

        ' Commits the return row before its table is copied for IppanAll.
        drIppan.AcceptChanges()
        drIppan = Nothing

        '-------------------------------------------------------------------
        '   PreHonsokuVR030計算実行
        '-------------------------------------------------------------------

        Dim shzTableNames() As String = ZaiShHonsokuCalcData.GetVR030TableNames()
        ' Collects copies of the client table (with KazeiKbn "2"), the base table and every VR030
        ' table. Note that IppanAll is called with userContext, not the shzUserContext used for
        ' the template.
        Dim shzUserTempDS As New DataSet() ' ユーザーマスターデータセット
        shzUserTempDS.Merge(CType(cmmKomonsakiInfo.M_CmmKomonsakiInfo, DataTable).Copy)

        shzUserTempDS.Merge(baseDs.Tables(TableNameShzBase).Copy)
        ' Each name from GetVR030TableNames must exist in baseDs. Tables(name) returns Nothing for
        ' an unknown name, and the Copy call then throws NullReferenceException.
        For Each tableName As String In shzTableNames
            shzUserTempDS.Merge(baseDs.Tables(tableName).Copy)
        Next

        ' プレ本則計算処理
        Dim resultDS As DataSet = GetShohizeiSubSystemData( _
                                                    userContext, _
                                                    "Shz.DataAccess", _
                                                    "ShzCalcLogic", _
                                                    "IppanAll", _
                                                    shzUserTempDS)
        ' Only the local reference is dropped once the subsystem call returns.
        shzUserTempDS = Nothing

        ' The result holds only what IppanAll returned. None of the rows built above are copied
        ' into it directly.
        Dim result As New ZaiShHonsokuCalcData()

        result.ShzBaseDs.Merge(resultDS.Tables(TableNameShzBase).Copy)

        ' resultDS must contain the base table and every VR030 table name, or the Copy calls
        ' throw. GetMatchDataSetProperty picks the result dataset that each table is merged into.
        For Each tableName As String In shzTableNames
            result.GetMatchDataSetProperty(tableName).Merge(resultDS.Tables(tableName).Copy)
        Next

        resultDS = Nothing

        ' The working dictionaries are emptied and dropped only here, because dicTemp and dicBase
        ' were read all the way down to the return row.
        dicTemp.Clear()
        dicTemp = Nothing

        dicBase.Clear()
        dicBase = Nothing

        zaiZenkiZenzenkiShohizeigakuInfo = Nothing
        basicInfoData = Nothing
        cmmKomonsakiInfo = Nothing

        ' Returns the subsystem's calculated tables. baseDs itself, with the pre-calculation
        ' values, is not returned.
        Return result

    End Function

#End Region

End Class
