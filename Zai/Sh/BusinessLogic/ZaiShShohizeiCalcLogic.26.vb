' Fills the general-method consumption-tax schedules for one client and period, then has a
' sub-system calculation total them. Stored figures come from the first row of the divide-calc
' data, and voucher figures come from TotalShohizeiDenpyoCalc over the voucher result data. The
' template tables come from GetShohizeiSubSystemData, with the caller's base table put in place of
' the fetched base rows. kessanDict, syukeiDict and is95PercentOver are computed once and shared
' by every schedule. Schedules 2-2 and 2-1 are written before the 2-3 transfer, 1-1 before the 1-3
' and Fhyo6 transfers, and the return form last, because later steps read tables that earlier ones
' filled. The filled tables are copied into a fresh dataset, IppanAll runs on it, and its tables
' are copied into the returned ZaiShHonsokuCalcData.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports BL = Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sh.Data

Partial Public Class ZaiShShohizeiCalcLogic
    Inherits BL.BusinessLogicBase

#Region "本則計算処理VR051"
    ''' <summary>
    ''' Builds the general-method schedules 2-2, 2-1, 2-3, 1-2, 1-1, 1-3 and 6 and the return
    ''' form, in an order where each transfer reads tables already filled. It then runs the
    ''' IppanAll calculation and returns its tables as ZaiShHonsokuCalcData.
    ''' </summary>
    Public Function HonsokuVR051Calc(userContext As UserContextData, totalShohizeiDenpyoKekkaInfoData As CZaiTotalShohizeiDenpyoKekkaInfoData,
                                     zaiDivideJudgementData As CZaiDivideJudgementData, zaiDivideVR051CalcData As CZaiDivideVR051CalcData,
                                     shinkokushoKbn As Integer, fromMonth As Integer, toMonth As Integer, isZeigakuOutput As Boolean,
                                     shohizeiBaseTable As DataTable, shzUserContext As UserContextData) As ZaiShHonsokuCalcData

        ' The client row, the basic-info row and the first row of each table read with (0)
        ' below must exist, or the index throws.
        Dim komonsakiInfo As CmmKomonsakiInfoData = DirectCast(
                New Zai.Fw.DataAccess.CmmKomonsakiInfoDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0),
                CmmKomonsakiInfoData)
        ' KazeiKbn is set to "2" only on this loaded copy. The copy is merged into
        ' calcTableSet, so the full calculation sees "2" whatever the stored value is.
        komonsakiInfo.M_CmmKomonsakiInfo(0).KazeiKbn = "2"

        ' The basic-info row is read only near the end. There its ShohizeiCalcMethodKbn decides
        ' the two special-rule flags when no early consumption-tax row is found.
        Dim zaiBasicInfoData As Fw.Data.ZaiBasicInfoData = DirectCast(
                New Zai.Fw.DataAccess.ZaiBasicInfoDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0),
                Fw.Data.ZaiBasicInfoData)

        ' The rate table is used only to resolve the five rate codes below. Those codes then
        ' select voucher rows and key every per-rate dictionary in the schedules.
        Dim zaiZeiritsuData As ZaiZeiritsuData = DirectCast(
                New ZaiZeiritsuDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0),
                ZaiZeiritsuData)

        '消費税帳票用のデータを集計データより生成する
        Dim shohizeiSubSystemData As DataSet =
                Me.GetShohizeiSubSystemData(
                    shzUserContext,
                    Me.AssemblyNameBaseShzBL,
                    "ShzZaimuLogic",
                    "GetShzTableIppan")
        'VR051の消費税計算に必要な行を各計算表に追加する
        Me.AddNewRowShohizeiIppanVR051Tables(shzUserContext, shohizeiSubSystemData)
        ' The base table is cleared before the caller's table is merged, so no rows from
        ' GetShzTableIppan stay alongside or mix with the caller's base rows.
        shohizeiSubSystemData.Tables(TableNameShzBase).Clear()
        ' DataSet.Merge matches tables by name, so the caller's rows reach the cleared base table
        ' only if the caller's table is named TableNameShzBase. Under any other name, Merge adds a
        ' separate table and the base table stays empty.
        shohizeiSubSystemData.Merge(shohizeiBaseTable)
        ' SetKazeiKikan returns the dataset that is used from here on. It must run after the
        ' merge so it works on the caller's base rows.
        shohizeiSubSystemData = Me.SetKazeiKikan(userContext, True, shohizeiSubSystemData, shinkokushoKbn, fromMonth, toMonth)
        ' Only the first row is read. It supplies every stored figure that the schedules copy
        ' and check against.
        Dim totalTable As DataRow = zaiDivideVR051CalcData.C_ZaiDivideVR051Calc(0)
        '税率3%のデータ区分
        Dim ZeiritsuKbn3 As String =
                GetZeiritsuKbn(userContext, zaiZeiritsuData, 3D, False)
        '税率5%のデータ区分
        Dim ZeiritsuKbn5 As String =
                GetZeiritsuKbn(userContext, zaiZeiritsuData, 5D, False)
        '税率8%のデータ区分
        Dim ZeiritsuKbn8 As String =
                GetZeiritsuKbn(userContext, zaiZeiritsuData, 8D, False)
        '軽減8%のデータ区分
        Dim KeigenZeiritsuKbn8 As String =
                GetZeiritsuKbn(userContext, zaiZeiritsuData, 8D, True)
        '標準10%のデータ区分
        Dim HyojunZeiritsuKbn10 As String =
                GetZeiritsuKbn(userContext, zaiZeiritsuData, 10D, False)

        '******************************************************************************************
        'Dictionary初期化
        '******************************************************************************************
        '決算額を用意
        Dim kessanDict As Dictionary(Of String, Decimal) = _
                            New Dictionary(Of String, Decimal) From {
                                {"1EG", 0},
                                {"2EG", 0},
                                {"3EG", 0},
                                {"4EG", 0},
                                {"5EG", 0},
                                {"6EG", 0},
                                {"7EG", 0},
                                {"8EG", 0},
                                {"9EG", 0}}
        '集計額を用意
        Dim syukeiDict As Dictionary(Of String, Decimal) =
                    New Dictionary(Of String, Decimal) From {
                        {"30F", 0},
                        {"31F", 0},
                        {"32F", 0},
                        {"33F", 0},
                        {"34F", 0},
                        {"35F", 0},
                        {"36F", 0},
                        {"81F", 0},
                        {"82F", 0}
                    }

        '決算額を集計するためのデータの抽出
        For Each ZeiritsuKbn As String In {ZeiritsuKbn3, ZeiritsuKbn5, ZeiritsuKbn8,
                                     KeigenZeiritsuKbn8, HyojunZeiritsuKbn10}
            For Each KazeiKbn As Integer In {30, 31, 32, 33, 34, 35, 36, 81, 82}
                ' Each KazeiKbn is summed across all five rate codes. The formatted key must
                ' already be in syukeiDict, so a new code added to this array needs a new key,
                ' or the lookup throws KeyNotFoundException.
                syukeiDict(String.Format("{0}F", KazeiKbn)) += _
                    TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "SonotaKingakku", KazeiKbn.ToString, ZeiritsuKbn)
            Next
        Next

        '決算額を集計額で上書き
        kessanDict("1EG") = NullReplace.NDec(totalTable.Item("Kazeiuriagewariai_Kazeiuriagedaka_Kbn1"))
        kessanDict("2EG") = NullReplace.NDec(totalTable.Item("Kazeiuriagewariai_Kazeiuriagedaka_Kbn2"))
        kessanDict("3EG") = NullReplace.NDec(totalTable.Item("Kazeiuriagewariai_Kazeiuriagedaka_Kbn3"))
        kessanDict("4EG") = NullReplace.NDec(totalTable.Item("Kazeiuriagewariai_Kazeiuriagedaka_Kbn4"))
        kessanDict("5EG") = NullReplace.NDec(totalTable.Item("Kazeiuriagewariai_Kazeiuriagedaka_Kbn5"))

        '決算額
        kessanDict("6EG") = syukeiDict("30F") - syukeiDict("31F")
        kessanDict("7EG") = syukeiDict("32F") - syukeiDict("33F")
        ' 36F is taken at 5% and rounded to 0 places before it is added. Example: 1,000,000
        ' gives 50,000.
        kessanDict("8EG") = syukeiDict("34F") - syukeiDict("35F") + Math.RoundDown(syukeiDict("36F") * 0.05D, 0)

        '課税売上割合を計算
        Dim kazeiUriageWariai As Decimal = 0

        ' SumA is the ratio numerator: the five stored amounts plus 6EG and 7EG. Example: stored
        ' amounts totalling 900,000 with 6EG of 50,000 and 7EG of 0 give 950,000.
        Dim SumA As Decimal =
                kessanDict("1EG") + kessanDict("2EG") + kessanDict("3EG") +
                kessanDict("4EG") + kessanDict("5EG") +
                kessanDict("6EG") + kessanDict("7EG")

        ' 8EG counts only in the denominator, so a negative 8EG can push the ratio above 100.
        Dim SumB As Decimal = SumA + kessanDict("8EG")

        ' Guards the division. SumA > 0 with SumB <= 0 gives 100 instead of dividing by zero
        ' or a negative. Any SumA <= 0 gives 0.
        If SumA <= 0 AndAlso SumB <= 0 Then
            ' With both sums at zero or below, the ratio is 0. That also makes is95PercentOver
            ' True, so the below-95 adjustments apply.
            kazeiUriageWariai = 0
        ElseIf 0 < SumA AndAlso SumB <= 0 Then
            ' A positive numerator over a denominator of zero or less is treated as a ratio of
            ' 100.
            kazeiUriageWariai = 100
        ElseIf SumA <= 0 AndAlso 0 < SumB Then
            ' A numerator of zero or less over a positive denominator gives 0 rather than a
            ' negative percentage.
            kazeiUriageWariai = 0
        Else
            ' Example: SumA 950,000 and SumB 1,000,000 give 95.00. SumA 1,000,000 with 8EG at
            ' -100,000 gives 111.11, which is then held to 100.
            kazeiUriageWariai = Math.RoundDown(SumA / SumB * 100D, 2)
            ' Only this branch divides, and here both sums are positive. The result is rounded
            ' down to two places and held between 0 and 100, matching the fixed values of the
            ' other branches.
            kazeiUriageWariai = If(100D < kazeiUriageWariai, 100D, kazeiUriageWariai)
        End If
        '課税売上割合
        kessanDict("9EG") = kazeiUriageWariai

        '課税売上割合が95%未満かどうか
        Dim is95PercentOver As Boolean = (kazeiUriageWariai < 95D)

        '******************************************************************************************

        '2-2のデータを取得
        Dim Fuhyo2_2_Ippan As DataRow = shohizeiSubSystemData.Tables("T_ShzVR051Fhyo2_2Ippan").Rows(0)

        '集計額
        Dim syukeiDict_2_2 As Dictionary(Of String, Decimal) =
                    New Dictionary(Of String, Decimal) From {
                        {"42F", 0}, {"43F", 0},
                        {"52F", 0}, {"53F", 0},
                        {"62F", 0}, {"63F", 0},
                        {"45A", 0},
                        {"55A", 0},
                        {"65A", 0},
                        {"45C", 0},
                        {"55C", 0},
                        {"65C", 0},
                        {"46C", 0},
                        {"56C", 0},
                        {"66C", 0}
                    }

        '特定課税仕入れ,特定課税仕入れの返還等対価に係る取引金額,
        '仕入に係る対価の返還等の金額及び課税貨物に係る消費税額の控除に過大があった場合の調整額
        Dim syukeiRows As DataRow() =
            DirectCast(totalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfo, DataTable) _
                .AsEnumerable() _
                .Where(Function(row) ZeiritsuKbn8.Equals(row("ZeiritsuKbn").ToString())) _
                .ToArray()
        ' Only rows whose ZeiritsuKbn text equals the 8% code are selected. Rows for 3%, 5%,
        ' reduced 8% and 10% never reach the switch below.
        If syukeiRows IsNot Nothing Then
            For Each syukeiRow As DataRow In syukeiRows
                ' The category is converted with NInt, and any code not listed in the cases below
                ' is skipped by the Select Case.
                Dim syukeiKazeiKbn As Integer = NullReplace.NInt(syukeiRow("KazeiKbn"))
                Select Case syukeiKazeiKbn
                    Case 42, 43, 52, 53, 62, 63
                        ' These are plain assignments, not sums. If several 8% rows share a
                        ' KazeiKbn, only the last one read is kept. With no 8% rows, every key
                        ' stays 0.
                        syukeiDict_2_2(CStr(syukeiKazeiKbn) & "F") = NullReplace.NDec(syukeiRow("SonotaKingakku"))
                    Case 45, 55, 65
                        ' Codes 45, 55 and 65 keep both the tax-included amount (A) and the
                        ' tax amount (C). Codes 46, 56 and 66 keep only the tax amount.
                        syukeiDict_2_2(CStr(syukeiKazeiKbn) & "A") = NullReplace.NDec(syukeiRow("ZeikomiKingaku"))
                        syukeiDict_2_2(CStr(syukeiKazeiKbn) & "C") = NullReplace.NDec(syukeiRow("ZeigakuKingaku"))
                    Case 46, 56, 66
                        syukeiDict_2_2(CStr(syukeiKazeiKbn) & "C") = NullReplace.NDec(syukeiRow("ZeigakuKingaku"))
                End Select
            Next
        End If

        '#Fhyo2_2Kingaku9～#Fhyo2_2Kingaku28までの計算を行う
        Call SetColumnBoolValuesAll(Fuhyo2_2_Ippan,
                                    {"Fhyo2_2Kingaku1CKbn", "Fhyo2_2Kingaku9CKbn"}, True)
        Call SetColumnBoolValuesAll(Fuhyo2_2_Ippan,
                                    {
                                        "Fhyo2_2Kingaku26AKbn", "Fhyo2_2Kingaku26BKbn", "Fhyo2_2Kingaku26CKbn",
                                        "Fhyo2_2Kingaku27AKbn", "Fhyo2_2Kingaku27BKbn", "Fhyo2_2Kingaku27CKbn"
                                    }, False)

        '各データを計算するために、課税売上割合に準ずる金額の割り出しを行う
        Fuhyo2_2_Ippan("Fhyo2_2Kingaku1A") = kessanDict("1EG")
        Fuhyo2_2_Ippan("Fhyo2_2Kingaku1B") = kessanDict("2EG")
        Fuhyo2_2_Ippan("Fhyo2_2Kingaku1C") = kessanDict("3EG")

        ' The three rate codes must differ. The From initializer and the Add calls below throw
        ' ArgumentException if GetZeiritsuKbn returns the same code for two rates.
        Dim ZeiritsuKbnDict2_2 As Dictionary(Of String, String) =
                New Dictionary(Of String, String) From {
                    {ZeiritsuKbn3, "A"}, {ZeiritsuKbn5, "B"},
                    {ZeiritsuKbn8, "C"}
                }
        'Dictionary(ZeiritsuKbn, {税率, 税込割戻し分母})
        Dim FlagedRepeatDict_2_2 As Dictionary(Of String, Decimal()) =
            New Dictionary(Of String, Decimal())
        ' Each entry is {Bunsi, Bunbo}, applied to tax-included amounts. Example: 10,500 at 5%
        ' gives 10,500 * 4 / 105 = 400, and 108,000 at 8% gives 108,000 * 6.3 / 108 = 6,300.
        FlagedRepeatDict_2_2.Add(ZeiritsuKbn3, {3D, 103D})
        ' Example: 10,300 tax-included at 3% gives 10,300 * 3 / 103 = 300.
        FlagedRepeatDict_2_2.Add(ZeiritsuKbn5, {4D, 105D})
        FlagedRepeatDict_2_2.Add(ZeiritsuKbn8, {6.3D, 108D})

        'Dictionary(ZeiritsuKbn, 分子, 分母)
        Dim KazeiuriaBun_2_2 As Dictionary(Of String, Decimal()) =
            New Dictionary(Of String, Decimal())
        ' Each entry is {Kbun, KbunT}, applied to tax amounts. Example: 800 of 8% tax gives
        ' 800 * 6.3 / 8 = 630, 500 of 5% tax gives 400, and 3% tax is kept as is.
        KazeiuriaBun_2_2.Add(ZeiritsuKbn3, {1D, 1D})
        KazeiuriaBun_2_2.Add(ZeiritsuKbn5, {0.8D, 1D})
        KazeiuriaBun_2_2.Add(ZeiritsuKbn8, {6.3D, 8D})

        ' Each pass writes only columns ending in its own suffix and reads only stored data and
        ' vouchers. The three passes therefore do not depend on one another's results.
        For Each ZeiritsuKey As String In ZeiritsuKbnDict2_2.Keys
            Dim hyojiFlag As Boolean = ZeiritsuKbn8.Equals(ZeiritsuKey)

            ' These three members hold the category lists used for 3% and 5%. Their text is passed
            ' as is to TotalShohizeiDenpyoCalc along with the rate code.
            Dim KaziShiireKbn As String = KazeiShiireKazeiKbn
            Dim TaikaKazeiKbn80 As String = KazeiShiire80KazeiKbn
            Dim TaikaKazeiKbn50 As String = KazeiShiire50KazeiKbn
            If hyojiFlag Then
                ' The 8% pass swaps in literal comma-separated lists. The 80 and 50 lists repeat
                ' the same categories with 100 and 200 added, so 40 becomes 140 and 240.
                KaziShiireKbn = "40, 50, 60, 44, 54, 64"
                TaikaKazeiKbn80 = "140, 150, 160, 144, 154, 164"
                TaikaKazeiKbn50 = "240, 250, 260, 244, 254, 264"
            End If
            ' KbnT is the column suffix for this rate: A for 3%, B for 5% and C for 8%.
            Dim KbnT As String = ZeiritsuKbnDict2_2(ZeiritsuKey)
            Dim Bunsi As Decimal = FlagedRepeatDict_2_2(ZeiritsuKey)(0)
            Dim Bunbo As Decimal = FlagedRepeatDict_2_2(ZeiritsuKey)(1)
            Dim Kbun As Decimal = KazeiuriaBun_2_2(ZeiritsuKey)(0)
            Dim KbunT As Decimal = KazeiuriaBun_2_2(ZeiritsuKey)(1)

            '課税対象額に対する消費税額（控除対象仕入れ） 税込額
            Dim Zeikomigaku As Decimal =
                    TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "ZeikomiKingaku", KaziShiireKbn, ZeiritsuKey) + _
                    TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "ZeinukiKingaku", KaziShiireKbn, ZeiritsuKey) + _
                    TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "ZeigakuKingaku", KaziShiireKbn, ZeiritsuKey)

            '対価の返還に対する消費税額（控除対象仕入れ）
            Dim Taikaigaku As Decimal =
                    TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "ZeikomiKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, ZeiritsuKey) + _
                    TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "ZeinukiKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, ZeiritsuKey) + _
                    TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "ZeigakuKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, ZeiritsuKey)

            Dim KazeiTaishoGaku As Decimal =
                    Zeikomigaku - Taikaigaku

            '#Fhyo2_2Kingaku9
            Fuhyo2_2_Ippan("Fhyo2_2Kingaku9" & KbnT) = KazeiTaishoGaku

            '#Fhyo2_2Kingaku10
            Dim FuhyoKingaku10 As Decimal =
                NullReplace.NDec(totalTable("Fhyo2_2Kingaku10" & KbnT))
            ' The form keeps the figure from totalTable. The value recomputed from vouchers is
            ' used only to set the Kbn flag, which is True when the two differ. Example:
            ' 1,080,000 at 8% gives 1,080,000 * 6.3 / 108 = 63,000, so the flag is False if
            ' totalTable holds 63,000.
            Fuhyo2_2_Ippan("Fhyo2_2Kingaku10" & KbnT) = FuhyoKingaku10
            Fuhyo2_2_Ippan("Fhyo2_2Kingaku10" & KbnT & "Kbn") =
                (Math.RoundDown(KazeiTaishoGaku * Bunsi / Bunbo, 0) <> FuhyoKingaku10)

            '課税対象額に対する消費税額（返還等対価に係る税額）
            Zeikomigaku = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "ZeikomiKingaku", TaikaKazeiKbn80, ZeiritsuKey) + _
                    TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "ZeinukiKingaku", TaikaKazeiKbn80, ZeiritsuKey) + _
                    TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "ZeigakuKingaku", TaikaKazeiKbn80, ZeiritsuKey) + _
                    TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "ZeikomiKingaku", TaikaKazeiKbn50, ZeiritsuKey) + _
                    TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "ZeinukiKingaku", TaikaKazeiKbn50, ZeiritsuKey) + _
                    TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "ZeigakuKingaku", TaikaKazeiKbn50, ZeiritsuKey)

            '対価の返還に対する消費税額（返還等対価に係る税額）
            Taikaigaku = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "ZeikomiKingaku", TaikaHenkan80kazeiKbn, ZeiritsuKey) + _
                    TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "ZeinukiKingaku", TaikaHenkan80kazeiKbn, ZeiritsuKey) + _
                    TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "ZeigakuKingaku", TaikaHenkan80kazeiKbn, ZeiritsuKey) + _
                    TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "ZeikomiKingaku", TaikaHenkan50kazeiKbn, ZeiritsuKey) + _
                    TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "ZeinukiKingaku", TaikaHenkan50kazeiKbn, ZeiritsuKey) + _
                    TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "ZeigakuKingaku", TaikaHenkan50kazeiKbn, ZeiritsuKey)

            KazeiTaishoGaku = Zeikomigaku - Taikaigaku
            '#Fhyo2_2Kingaku11
            Fuhyo2_2_Ippan("Fhyo2_2Kingaku11" & KbnT) = KazeiTaishoGaku

            '#Fhyo2_2Kingaku12
            Dim FuhyoKingaku12 As Decimal =
                NullReplace.NDec(totalTable("Fhyo2_2Kingaku12" & KbnT))
            Fuhyo2_2_Ippan("Fhyo2_2Kingaku12" & KbnT) = FuhyoKingaku12
            Fuhyo2_2_Ippan("Fhyo2_2Kingaku12" & KbnT & "Kbn") =
                (Math.RoundDown(KazeiTaishoGaku * Bunsi / Bunbo * 0.8D, 0) <> FuhyoKingaku12)

            '#Fhyo2_2Kingaku16
            Dim FuhyoKingaku16 As Decimal =
                NullReplace.NDec(totalTable("Fhyo2_2Kingaku16" & KbnT))
            Fuhyo2_2_Ippan("Fhyo2_2Kingaku16" & KbnT) = FuhyoKingaku16

            '#Fhyo2_2Kingaku19
            Dim FuhyoKingaku19 As Decimal =
                NullReplace.NDec(totalTable("Fhyo2_2Kingaku19" & KbnT))
            If hyojiFlag Then
                FuhyoKingaku19 += _
                    (Math.RoundDown(syukeiDict_2_2("45C") * Kbun / KbunT, 0) + _
                     Math.RoundDown(syukeiDict_2_2("45A") * Bunsi / Bunbo, 0) + _
                      syukeiDict_2_2("46C"))

                If is95PercentOver Then
                    ' 42F and 43F are amounts before tax, so they are divided by 100 rather
                    ' than by Bunbo. Example: 1,000,000 * 6.3 / 100 = 63,000.
                    FuhyoKingaku19 += (Math.RoundDown(syukeiDict_2_2("42F") * Bunsi / 100, 0) - _
                                       Math.RoundDown(syukeiDict_2_2("43F") * Bunsi / 100, 0))
                End If
            End If
            Fuhyo2_2_Ippan("Fhyo2_2Kingaku19" & KbnT) = FuhyoKingaku19

            '#Fhyo2_2Kingaku20
            Dim FuhyoKingaku20 As Decimal =
                NullReplace.NDec(totalTable("Fhyo2_2Kingaku20" & KbnT))
            If hyojiFlag Then
                FuhyoKingaku20 += _
                    (Math.RoundDown(syukeiDict_2_2("65C") * Kbun / KbunT, 0) + _
                     Math.RoundDown(syukeiDict_2_2("65A") * Bunsi / Bunbo, 0) + _
                      syukeiDict_2_2("66C"))

                If is95PercentOver Then
                    ' Example: 62F of 500,000 and 63F of 100,000 add 31,500 - 6,300 = 25,200 when
                    ' the ratio is below 95.
                    FuhyoKingaku20 += (Math.RoundDown(syukeiDict_2_2("62F") * Bunsi / 100, 0) - _
                                       Math.RoundDown(syukeiDict_2_2("63F") * Bunsi / 100, 0))
                End If
            End If
            Fuhyo2_2_Ippan("Fhyo2_2Kingaku20" & KbnT) = FuhyoKingaku20

            '#Fhyo2_2Kingaku28
            Fuhyo2_2_Ippan("Fhyo2_2Kingaku28" & KbnT) =
                Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "ZeikomiKingaku", "37", ZeiritsuKey) +
                                TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "ZeinukiKingaku", "37", ZeiritsuKey) +
                                TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "ZeigakuKingaku", "37", ZeiritsuKey)) *
                                  Bunsi / Bunbo, 0)

        Next

        ' The per-rate lookup tables for 2-2 are emptied and released here. The same pattern
        ' closes each schedule below, and the filled row itself is kept.
        FlagedRepeatDict_2_2.Clear()
        FlagedRepeatDict_2_2 = Nothing
        KazeiuriaBun_2_2.Clear()
        KazeiuriaBun_2_2 = Nothing
        ZeiritsuKbnDict2_2.Clear()
        ZeiritsuKbnDict2_2 = Nothing

        '計算表を書く
        '特定課税仕入れ

        Dim FuhyoKingaku13C As Decimal = 0
        ' These default to 0, so the form shows zeros for 13C and 14C when the ratio is 95 or
        ' more.
        Dim FuhyoKingaku14C As Decimal = 0

        ' is95PercentOver is True when the ratio is below 95, so this block and every other
        ' "If is95PercentOver" branch runs only for ratios under 95. For 95 or more, 13C and
        ' 14C stay 0.
        If is95PercentOver Then
            Dim TokuteiShiireHikazeiHenkan7_8 As Decimal
            ' 13C nets the special-purchase pairs: 42F + 52F + 62F less 43F + 53F + 63F, with no
            ' rounding.
            TokuteiShiireHikazeiHenkan7_8 = (syukeiDict_2_2("42F") - syukeiDict_2_2("43F") +
                                             syukeiDict_2_2("52F") - syukeiDict_2_2("53F") +
                                             syukeiDict_2_2("62F") - syukeiDict_2_2("63F"))
            ' Purchases and returns are each rounded to 0 places before they are subtracted.
            ' Example: 1,000,000 and 100,000 give 63,000 - 6,300 = 56,700.
            FuhyoKingaku14C = _
                        Math.RoundDown((syukeiDict_2_2("42F") + syukeiDict_2_2("52F") + syukeiDict_2_2("62F")) * 6.3D / 100, 0) - _
                        Math.RoundDown((syukeiDict_2_2("43F") + syukeiDict_2_2("53F") + syukeiDict_2_2("63F")) * 6.3D / 100, 0)

            FuhyoKingaku13C = TokuteiShiireHikazeiHenkan7_8
        End If

        ' Both columns are written in every case, so the template row's own values are always
        ' replaced.
        Fuhyo2_2_Ippan("Fhyo2_2Kingaku13C") = FuhyoKingaku13C
        Fuhyo2_2_Ippan("Fhyo2_2Kingaku14C") = FuhyoKingaku14C
        ' This flag is True when 13C at 6.3% does not match 14C, which is built from
        ' separately rounded parts.
        Fuhyo2_2_Ippan("Fhyo2_2Kingaku14CKbn") = (Math.RoundDown(FuhyoKingaku13C * 6.3D / 100, 0) <> FuhyoKingaku14C)

        '特定課税仕入れに係る支払対価の額 (6.3/108)
        Dim FuhyoKingaku15C As Decimal =
        Math.RoundDown(((syukeiDict_2_2("45C") + syukeiDict_2_2("55C") + syukeiDict_2_2("65C")) * 6.3D / 8), 0) + _
        Math.RoundDown(((syukeiDict_2_2("45A") + syukeiDict_2_2("55A") + syukeiDict_2_2("65A")) * 6.3D / 108), 0) + _
        syukeiDict_2_2("46C") + syukeiDict_2_2("56C") + syukeiDict_2_2("66C")

        ' This covers all three groups 45/55/65 and 46/56/66 at 8%. Example: 8,000 of tax
        ' gives 6,300, and 108,000 tax-included gives 6,300.
        Fuhyo2_2_Ippan("Fhyo2_2Kingaku15C") = FuhyoKingaku15C

        ' The 8% category figures are released because nothing after 2-2 reads them. Schedule 2-1
        ' sums its own 10% figures from vouchers.
        syukeiDict_2_2.Clear()
        syukeiDict_2_2 = Nothing
        ' AcceptChanges sets the row state to Unchanged before the table is copied into
        ' calcTableSet.
        Fuhyo2_2_Ippan.AcceptChanges()
        ' Only the local reference is cleared. The row stays in its table for the copy into
        ' calcTableSet.
        Fuhyo2_2_Ippan = Nothing
        '2-2終了

        '2-1のデータを取得
        Dim Fuhyo2_1_Ippan As DataRow = shohizeiSubSystemData.Tables("T_ShzVR051Fhyo2_1Ippan").Rows(0)
        Call SetColumnBoolValuesAll(Fuhyo2_1_Ippan,
                                    {
                                        "Fhyo2_1Kingaku1DKbn",
                                        "Fhyo2_1Kingaku1EKbn",
                                        "Fhyo2_1Kingaku9DKbn",
                                        "Fhyo2_1Kingaku9EKbn"
                                    }, True)
        Call SetColumnBoolValuesAll(Fuhyo2_1_Ippan,
                                    {
                                        "KazeiUriageRateKbn",
                                        "Fhyo2_1Kingaku26DKbn",
                                        "Fhyo2_1Kingaku26EKbn",
                                        "Fhyo2_1Kingaku27DKbn",
                                        "Fhyo2_1Kingaku27EKbn"
                                    }, False)

        ' Maps each 2-1 column suffix to the kessanDict key that supplies its value.
        Dim ZeiritsuKbnDict1_1 As Dictionary(Of String, String) =
        New Dictionary(Of String, String) From {
            {"1D", "4EG"}, {"1E", "5EG"}, {"2F", "6EG"}, {"3F", "7EG"}, {"6F", "8EG"}}

        '金額の抽出(その他掲載用)
        For Each HyoKbn As String In ZeiritsuKbnDict1_1.Keys
            ' Example: 6EG of 50,000 goes to Fhyo2_1Kingaku2F and 8EG to Fhyo2_1Kingaku6F, so the
            ' ratio inputs shown on 2-1 are the ones used for 9EG.
            Fuhyo2_1_Ippan("Fhyo2_1Kingaku" & HyoKbn) = _
                kessanDict(ZeiritsuKbnDict1_1(HyoKbn))
        Next

        ZeiritsuKbnDict1_1.Clear()
        ZeiritsuKbnDict1_1 = Nothing

        '特定課税仕入れ
        Dim FuhyoKingaku13E As Decimal = 0
        ' 13E and 14E stay 0 for a ratio of 95 or more, like 13C and 14C on 2-2.
        Dim FuhyoKingaku14E As Decimal = 0

        If is95PercentOver Then
            Dim TokuteiShiireHikazeiHenkan7_8 As Decimal
            ' Unlike 13C, the 10% pairs are summed directly from vouchers rather than from a
            ' prepared dictionary, and only at the standard 10% code.
            TokuteiShiireHikazeiHenkan7_8 =
                TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "SonotaKingakku", "42", HyojunZeiritsuKbn10) - _
                TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "SonotaKingakku", "43", HyojunZeiritsuKbn10) + _
                TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "SonotaKingakku", "52", HyojunZeiritsuKbn10) - _
                TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "SonotaKingakku", "53", HyojunZeiritsuKbn10) + _
                TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "SonotaKingakku", "62", HyojunZeiritsuKbn10) - _
                TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "SonotaKingakku", "63", HyojunZeiritsuKbn10)
            ' 13E sums categories 42 through 63, while 14E uses TokuteiShiireKazeiKbn and
            ' TokuteiHenkanKazeiKbn. The flag below is True when the two disagree. Example:
            ' 1,000,000 * 7.8 / 100 = 78,000.
            FuhyoKingaku14E = _
                        Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "SonotaKingakku", TokuteiShiireKazeiKbn, HyojunZeiritsuKbn10) * 7.8D / 100, 0) - _
                        Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "SonotaKingakku", TokuteiHenkanKazeiKbn, HyojunZeiritsuKbn10) * 7.8D / 100, 0)

            FuhyoKingaku13E = TokuteiShiireHikazeiHenkan7_8
        End If

        ' Both columns and the flag below are written in every case, replacing whatever the
        ' template row held.
        Fuhyo2_1_Ippan("Fhyo2_1Kingaku13E") = FuhyoKingaku13E
        Fuhyo2_1_Ippan("Fhyo2_1Kingaku14E") = FuhyoKingaku14E
        Fuhyo2_1_Ippan("Fhyo2_1Kingaku14EKbn") = _
            (Math.RoundDown(FuhyoKingaku13E * 7.8D / 100, 0) <> FuhyoKingaku14E)

        ' Schedule 2-1 handles only reduced 8% (column D) and standard 10% (column E). The older
        ' rates stay on 2-2.
        Dim ZeiritsuKbnDict1_1Sub As Dictionary(Of String, String) =
                New Dictionary(Of String, String) From {
                    {KeigenZeiritsuKbn8, "D"}, {HyojunZeiritsuKbn10, "E"}
                }

        Dim FlagedRepeatDict1_1Sub As Dictionary(Of String, Decimal()) =
                New Dictionary(Of String, Decimal())
        ' Example: 110,000 at 10% gives 110,000 * 7.8 / 110 = 7,800, and 108,000 at reduced 8%
        ' gives 6,240.
        FlagedRepeatDict1_1Sub.Add(KeigenZeiritsuKbn8, {6.24D, 108D})
        FlagedRepeatDict1_1Sub.Add(HyojunZeiritsuKbn10, {7.8D, 110D})

        Dim FlagedRepeatDict1_1Sub0 As Dictionary(Of String, Decimal()) =
                New Dictionary(Of String, Decimal())
        ' Applied to tax amounts. Example: 10,000 of 10% tax gives 10,000 * 7.8 / 10 = 7,800,
        ' and 8,000 of reduced 8% tax gives 6,240.
        FlagedRepeatDict1_1Sub0.Add(KeigenZeiritsuKbn8, {6.24D, 8D})
        FlagedRepeatDict1_1Sub0.Add(HyojunZeiritsuKbn10, {7.8D, 10D})

        ' As on 2-2, each pass writes only its own suffix, so the two passes are independent of
        ' each other.
        For Each ZeiritsuKey As String In ZeiritsuKbnDict1_1Sub.Keys
            Dim KbnT As String = ZeiritsuKbnDict1_1Sub(ZeiritsuKey)
            ' Here hyojiFlag marks the 10% pass, not the 8% one, so the explicit category
            ' lists and the special-purchase additions apply only to column E.
            Dim hyojiFlag As Boolean = HyojunZeiritsuKbn10.Equals(ZeiritsuKey)
            Dim KaziShiireKbn As String = KazeiShiireKazeiKbn
            Dim TaikaKazeiKbn80 As String = KazeiShiire80KazeiKbn
            Dim TaikaKazeiKbn50 As String = KazeiShiire50KazeiKbn
            If hyojiFlag Then
                KaziShiireKbn = "40, 50, 60, 44, 54, 64"
                TaikaKazeiKbn80 = "140, 150, 160, 144, 154, 164"
                TaikaKazeiKbn50 = "240, 250, 260, 244, 254, 264"
            End If
            '除数
            Dim Bunsi As Decimal = FlagedRepeatDict1_1Sub(ZeiritsuKey)(0)
            Dim Bunbo As Decimal = FlagedRepeatDict1_1Sub(ZeiritsuKey)(1)
            '乗数
            Dim Kbun As Decimal = FlagedRepeatDict1_1Sub0(ZeiritsuKey)(0)
            Dim KbunT As Decimal = FlagedRepeatDict1_1Sub0(ZeiritsuKey)(1)

            '課税対象額に対する消費税額（控除対象仕入れ） 税込額
            Dim Zeikomigaku As Decimal =
                    TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "ZeikomiKingaku", KaziShiireKbn, ZeiritsuKey) + _
                    TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "ZeinukiKingaku", KaziShiireKbn, ZeiritsuKey) + _
                    TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "ZeigakuKingaku", KaziShiireKbn, ZeiritsuKey)

            '対価の返還に対する消費税額（控除対象仕入れ）
            Dim Taikaigaku As Decimal =
                    TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "ZeikomiKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, ZeiritsuKey) + _
                    TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "ZeinukiKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, ZeiritsuKey) + _
                    TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "ZeigakuKingaku", TaikaHenkanKazeiHikazeiKazeiKbn, ZeiritsuKey)

            Dim KazeiTaishoGaku As Decimal =
                    Zeikomigaku - Taikaigaku

            '#Fhyo2_1Kingaku9
            Fuhyo2_1_Ippan("Fhyo2_1Kingaku9" & KbnT) = KazeiTaishoGaku

            '#Fhyo2_1Kingaku10
            Dim FuhyoKingaku10 As Decimal =
                NullReplace.NDec(totalTable("Fhyo2_1Kingaku10" & KbnT))
            Fuhyo2_1_Ippan("Fhyo2_1Kingaku10" & KbnT) = FuhyoKingaku10
            Fuhyo2_1_Ippan("Fhyo2_1Kingaku10" & KbnT & "Kbn") =
                (Math.RoundDown(KazeiTaishoGaku * Bunsi / Bunbo, 0) <> FuhyoKingaku10)

            '課税対象額に対する消費税額（返還等対価に係る税額）
            Zeikomigaku = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "ZeikomiKingaku", TaikaKazeiKbn80, ZeiritsuKey) + _
                    TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "ZeinukiKingaku", TaikaKazeiKbn80, ZeiritsuKey) + _
                    TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "ZeigakuKingaku", TaikaKazeiKbn80, ZeiritsuKey) + _
                    TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "ZeikomiKingaku", TaikaKazeiKbn50, ZeiritsuKey) + _
                    TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "ZeinukiKingaku", TaikaKazeiKbn50, ZeiritsuKey) + _
                    TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "ZeigakuKingaku", TaikaKazeiKbn50, ZeiritsuKey)

            '対価の返還に対する消費税額（返還等対価に係る税額）
            Taikaigaku = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "ZeikomiKingaku", TaikaHenkan80kazeiKbn, ZeiritsuKey) + _
                    TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "ZeinukiKingaku", TaikaHenkan80kazeiKbn, ZeiritsuKey) + _
                    TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "ZeigakuKingaku", TaikaHenkan80kazeiKbn, ZeiritsuKey) + _
                    TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "ZeikomiKingaku", TaikaHenkan50kazeiKbn, ZeiritsuKey) + _
                    TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "ZeinukiKingaku", TaikaHenkan50kazeiKbn, ZeiritsuKey) + _
                    TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "ZeigakuKingaku", TaikaHenkan50kazeiKbn, ZeiritsuKey)

            KazeiTaishoGaku = Zeikomigaku - Taikaigaku
            '#Fhyo2_1Kingaku11
            Fuhyo2_1_Ippan("Fhyo2_1Kingaku11" & KbnT) = KazeiTaishoGaku

            '#Fhyo2_1Kingaku12
            Dim FuhyoKingaku12 As Decimal =
                NullReplace.NDec(totalTable("Fhyo2_1Kingaku12" & KbnT))
            Fuhyo2_1_Ippan("Fhyo2_1Kingaku12" & KbnT) = FuhyoKingaku12
            Fuhyo2_1_Ippan("Fhyo2_1Kingaku12" & KbnT & "Kbn") =
                (Math.RoundDown(KazeiTaishoGaku * Bunsi / Bunbo * 0.8D, 0) <> FuhyoKingaku12)

            '#Fhyo2_1Kingaku15
            Dim FuhyoKingaku15 As Decimal =
                (Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "ZeigakuKingaku", KazeiKamotsuKazeiKbn, ZeiritsuKey) * Kbun / KbunT, 0) + _
                 Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "ZeikomiKingaku", KazeiKamotsuKazeiKbn, ZeiritsuKey) * Bunsi / Bunbo, 0) + _
                 TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "ZeigakuKingaku", KazeiKamotsuKokuzeiKazeiKbn, ZeiritsuKey))

            '#Fhyo2_1Kingaku15
            Fuhyo2_1_Ippan("Fhyo2_1Kingaku15" & KbnT) = FuhyoKingaku15

            '#Fhyo2_1Kingaku16
            Dim FuhyoKingaku16 As Decimal =
                NullReplace.NDec(totalTable("Fhyo2_1Kingaku16" & KbnT))
            Fuhyo2_1_Ippan("Fhyo2_1Kingaku16" & KbnT) = FuhyoKingaku16

            '#Fhyo2_1Kingaku19
            Dim FuhyoKingaku19 As Decimal =
                NullReplace.NDec(totalTable("Fhyo2_1Kingaku19" & KbnT)) + _
                (Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "ZeigakuKingaku", "45", ZeiritsuKey) * Kbun / KbunT, 0) + _
                 Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "ZeikomiKingaku", "45", ZeiritsuKey) * Bunsi / Bunbo, 0) + _
                  TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "ZeigakuKingaku", "46", ZeiritsuKey))
            If is95PercentOver Then
                If hyojiFlag Then
                    FuhyoKingaku19 += _
                        (Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                                       "SonotaKingakku", "42", ZeiritsuKey) *
                                       Bunsi / 100, 0) - _
                         Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                                       "SonotaKingakku", "43", ZeiritsuKey) *
                                       Bunsi / 100, 0))
                End If
            End If
            ' Unlike form 2-2, the 45/46 amounts are added for both D and E. Only the 42/43
            ' special-purchase part is limited to E with a ratio below 95.
            Fuhyo2_1_Ippan("Fhyo2_1Kingaku19" & KbnT) = FuhyoKingaku19

            '#Fhyo2_1Kingaku20
            Dim FuhyoKingaku20 As Decimal =
                NullReplace.NDec(totalTable("Fhyo2_1Kingaku20" & KbnT)) + _
                (Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "ZeigakuKingaku", "65", ZeiritsuKey) * Kbun / KbunT, 0) + _
                 Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "ZeikomiKingaku", "65", ZeiritsuKey) * Bunsi / Bunbo, 0) + _
                   TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "ZeigakuKingaku", "66", ZeiritsuKey))
            If is95PercentOver Then
                If hyojiFlag Then
                    FuhyoKingaku20 += _
                        (Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                                       "SonotaKingakku", "62", ZeiritsuKey) *
                                       Bunsi / 100, 0) - _
                         Math.RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                                       "SonotaKingakku", "63", ZeiritsuKey) *
                                       Bunsi / 100, 0))
                End If
            End If
            Fuhyo2_1_Ippan("Fhyo2_1Kingaku20" & KbnT) = FuhyoKingaku20

            '#Fhyo2_1Kingaku28
            Fuhyo2_1_Ippan("Fhyo2_1Kingaku28" & KbnT) =
                Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "ZeikomiKingaku", "37", ZeiritsuKey) +
                                TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "ZeinukiKingaku", "37", ZeiritsuKey) +
                                TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "ZeigakuKingaku", "37", ZeiritsuKey)) *
                                  Bunsi / Bunbo, 0)
        Next

        ' The 2-1 rate tables are released before the transfers below, which read only the filled
        ' tables.
        FlagedRepeatDict1_1Sub0.Clear()
        FlagedRepeatDict1_1Sub0 = Nothing
        FlagedRepeatDict1_1Sub.Clear()
        FlagedRepeatDict1_1Sub = Nothing
        ZeiritsuKbnDict1_1Sub.Clear()
        ZeiritsuKbnDict1_1Sub = Nothing
        ' Form 2-1 must be complete before this point. The 2-3 transfer below reads
        ' T_ShzVR051Fhyo2_1Ippan, and the Fhyo6 transfer reads it again along with 1-1.
        Fuhyo2_1_Ippan.AcceptChanges()
        Fuhyo2_1_Ippan = Nothing
        '2-3のデータを作成
        Call TransferCalcDataToVR051Fhyo2x3(shohizeiSubSystemData.Tables("T_ShzVR051Fhyo2_3Ippan"),
                                            shohizeiSubSystemData.Tables("T_ShzVR051Fhyo2_1Ippan"),
                                            userContext.User.UserID)
        '1-2のデータを取得
        Dim Fuhyo1_2_Ippan As DataRow = shohizeiSubSystemData.Tables("T_Shz10PerFhyo1_2Ippan").Rows(0)

        Call SetColumnBoolValuesAll(Fuhyo1_2_Ippan,
                                    {
                                        "Fhyo1_2Kingaku1_1AKbn",
                                        "Fhyo1_2Kingaku1_1BKbn",
                                        "Fhyo1_2Kingaku1_1CKbn",
                                        "Fhyo1_2Kingaku1_2CKbn"
                                    }, True)
        Call SetColumnBoolValuesAll(Fuhyo1_2_Ippan,
                                    {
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
                                    }, False)

        '2-2 Cに係る課税売上高
        Dim Fhyo1_2Kingaku1_2C As Decimal = 0
        Dim Fhyo1_2Kingaku5_2C As Decimal = 0

        ' The special-purchase amounts for 1-2 are taken only at the 8% code and only for a ratio
        ' below 95. Otherwise both stay 0.
        If is95PercentOver Then
            '特定課税仕入れに係る支払対価の額
            Fhyo1_2Kingaku1_2C = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "SonotaKingakku", TokuteiShiireKazeiKbn, ZeiritsuKbn8)

            Fhyo1_2Kingaku5_2C = Math.RoundDown(
                                    TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "SonotaKingakku", TokuteiHenkanKazeiKbn, ZeiritsuKbn8) *
                                    6.3D / 100D, 0)
        End If

        ' Both are written every time, so the template row never keeps earlier values in these
        ' columns.
        Fuhyo1_2_Ippan("Fhyo1_2Kingaku1_2C") = Fhyo1_2Kingaku1_2C
        Fuhyo1_2_Ippan("Fhyo1_2Kingaku5_2C") = Fhyo1_2Kingaku5_2C

        Dim ZeiritsuKbnDict1_2 As Dictionary(Of String, String) =
                New Dictionary(Of String, String) From {
                    {ZeiritsuKbn3, "A"}, {ZeiritsuKbn5, "B"},
                    {ZeiritsuKbn8, "C"}
                }
        'Dictionary(ZeiritsuKbn, {税率, 税込割戻し分母})
        Dim FlagedRepeatDict_1_2 As Dictionary(Of String, Decimal()) =
            New Dictionary(Of String, Decimal())
        FlagedRepeatDict_1_2.Add(ZeiritsuKbn3, {3D, 103D})
        FlagedRepeatDict_1_2.Add(ZeiritsuKbn5, {4D, 105D})
        FlagedRepeatDict_1_2.Add(ZeiritsuKbn8, {6.3D, 108D})

        'Dictionary(ZeiritsuKbn, 分子, 分母)
        Dim KazeiuriaBun_2_1_sub As Dictionary(Of String, Decimal()) =
            New Dictionary(Of String, Decimal())
        KazeiuriaBun_2_1_sub.Add(ZeiritsuKbn3, {1D, 1D})
        KazeiuriaBun_2_1_sub.Add(ZeiritsuKbn5, {0.8D, 1D})
        KazeiuriaBun_2_1_sub.Add(ZeiritsuKbn8, {6.3D, 8D})

        Dim FuhyoKingaku15TamsnDict_1_2 As Dictionary(Of String, Decimal) =
                New Dictionary(Of String, Decimal) From {
            {ZeiritsuKbn3, 0.03D},
            {ZeiritsuKbn5, 0.04D},
            {ZeiritsuKbn8, 0.063D}
        }

        For Each ZeiritsuKey As String In ZeiritsuKbnDict1_2.Keys
            Dim KbnT As String = ZeiritsuKbnDict1_2(ZeiritsuKey)
            Dim hyojiFlag As Boolean = ZeiritsuKbn8.Equals(ZeiritsuKey)
            Dim KaziShiireKbn As String = KazeiShiireKazeiKbn
            If hyojiFlag Then
                KaziShiireKbn = "40, 50, 60, 44, 54, 64"
            End If
            Dim Bunsi As Decimal = FlagedRepeatDict_1_2(ZeiritsuKey)(0)
            Dim Bunbo As Decimal = FlagedRepeatDict_1_2(ZeiritsuKey)(1)
            Dim Kbun As Decimal = KazeiuriaBun_2_1_sub(ZeiritsuKey)(0)
            Dim KbunT As Decimal = KazeiuriaBun_2_1_sub(ZeiritsuKey)(1)
            Dim FuhyoKingaku15Tamsn As Decimal = FuhyoKingaku15TamsnDict_1_2(ZeiritsuKey)

            Dim FuhyoKingaku1Calc_1_2 As Decimal
            '#Fhyo1_2Kingaku1の計算
            '#Fhyo1_2Kingaku1A～#Fhyo1_2Kingaku1C列
            FuhyoKingaku1Calc_1_2 = NullReplace.NDec(totalTable("Fhyo1_2Kingaku1" & KbnT))
            If is95PercentOver AndAlso hyojiFlag Then
                ' The special-purchase amount is added before RoundDownUnder1000 is applied,
                ' so it is rounded together with the total rather than rounded separately.
                FuhyoKingaku1Calc_1_2 = RoundDownUnder1000(FuhyoKingaku1Calc_1_2 + Fhyo1_2Kingaku1_2C)
            Else
                ' For 3% and 5%, and for 8% with a ratio of 95 or more, only the stored figure is
                ' rounded.
                FuhyoKingaku1Calc_1_2 = RoundDownUnder1000(FuhyoKingaku1Calc_1_2)
            End If
            Fuhyo1_2_Ippan("Fhyo1_2Kingaku1" & KbnT) = FuhyoKingaku1Calc_1_2

            Fuhyo1_2_Ippan("Fhyo1_2Kingaku1_1" & KbnT) = _
                NullReplace.NDec(totalTable("Fhyo1_2Kingaku1_1" & KbnT))
            '#Fhyo1_2Kingaku2
            Dim FuhyoKingaku2Calc_1_2 As Decimal
            If hyojiFlag Then
                ' When hyojiFlag is set, the "_95Under" columns are taken while the ratio is
                ' below 95 and the "_95Over" columns otherwise, which matches how
                ' is95PercentOver is defined.
                If is95PercentOver Then
                    FuhyoKingaku2Calc_1_2 = _
                        NullReplace.NDec(totalTable("Fhyo1_2Kingaku2" & KbnT & "_95Under")) + _
                        NullReplace.NDec(totalTable("Fhyo1_2Kingaku2" & KbnT & "_95Under_Add"))
                Else
                    FuhyoKingaku2Calc_1_2 = _
                        NullReplace.NDec(totalTable("Fhyo1_2Kingaku2" & KbnT & "_95Over")) + _
                        NullReplace.NDec(totalTable("Fhyo1_2Kingaku2" & KbnT & "_95Over_Add"))
                End If
            Else
                ' The 3% and 5% columns read the plain stored figure plus its _Add companion, with
                ' no ratio test.
                FuhyoKingaku2Calc_1_2 = _
                    NullReplace.NDec(totalTable("Fhyo1_2Kingaku2" & KbnT)) + _
                    NullReplace.NDec(totalTable("Fhyo1_2Kingaku2" & KbnT & "_Add"))
            End If

            Fuhyo1_2_Ippan("Fhyo1_2Kingaku2" & KbnT) = _
                FuhyoKingaku2Calc_1_2
            ' Example: Kingaku1 of 1,000,000 at 8% gives 63,000. The flag is True when
            ' Kingaku2 holds anything else.
            Fuhyo1_2_Ippan("Fhyo1_2Kingaku2" & KbnT & "Kbn") =
                (Math.RoundDown(FuhyoKingaku1Calc_1_2 * Bunsi / 100D, 0) <>
                    FuhyoKingaku2Calc_1_2)

            '#Fhyo1_2Kingaku5_1
            Fuhyo1_2_Ippan("Fhyo1_2Kingaku5_1" & KbnT) =
                            (Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "ZeikomiKingaku", TaikaHenkanKazeiKbn6Shu, ZeiritsuKey) +
                                TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "ZeinukiKingaku", TaikaHenkanKazeiKbn6Shu, ZeiritsuKey) +
                                TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "ZeigakuKingaku", TaikaHenkanKazeiKbn6Shu, ZeiritsuKey)) *
                                   Bunsi / Bunbo, 0))

            '#Fhyo1_2Kingaku6
            Fuhyo1_2_Ippan("Fhyo1_2Kingaku6" & KbnT) =
                            (Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "ZeikomiKingaku", KashidaoreSonshitsuKazeiKbn, ZeiritsuKey) +
                                TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "ZeinukiKingaku", KashidaoreSonshitsuKazeiKbn, ZeiritsuKey) +
                                TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "ZeigakuKingaku", KashidaoreSonshitsuKazeiKbn, ZeiritsuKey)) *
                                   Bunsi / Bunbo, 0))
        Next

        ' The 1-2 tables are released. The filled row stays in T_Shz10PerFhyo1_2Ippan for the copy
        ' into calcTableSet.
        FuhyoKingaku15TamsnDict_1_2.Clear()
        FuhyoKingaku15TamsnDict_1_2 = Nothing
        KazeiuriaBun_2_1_sub.Clear()
        KazeiuriaBun_2_1_sub = Nothing
        FlagedRepeatDict_1_2.Clear()
        FlagedRepeatDict_1_2 = Nothing
        ZeiritsuKbnDict1_2.Clear()
        ZeiritsuKbnDict1_2 = Nothing

        Fuhyo1_2_Ippan.AcceptChanges()
        Fuhyo1_2_Ippan = Nothing

        '1-1のデータを作成
        Dim Fuhyo1_1_Ippan As DataRow = shohizeiSubSystemData.Tables("T_Shz10PerFhyo1_1Ippan").Rows(0)
        Fuhyo1_1_Ippan("Fhyo1_1Kingaku1_2EKbn") = True
        Call SetColumnBoolValuesAll(Fuhyo1_1_Ippan,
                                    {
                                        "Fhyo1_1Kingaku1DKbn",
                                        "Fhyo1_1Kingaku1EKbn",
                                        "Fhyo1_1Kingaku1_1DKbn",
                                        "Fhyo1_1Kingaku1_1EKbn",
                                        "Fhyo1_1Kingaku3DKbn",
                                        "Fhyo1_1Kingaku3EKbn",
                                        "Fhyo1_1Kingaku4DKbn",
                                        "Fhyo1_1Kingaku4EKbn",
                                        "Fhyo1_1Kingaku5DKbn",
                                        "Fhyo1_1Kingaku5EKbn",
                                        "Fhyo1_1Kingaku11EKbn",
                                        "Fhyo1_1Kingaku12EKbn"
                                    }, False)

        '2-1 Eに係る課税売上高
        Dim Fhyo1_1Kingaku1_2E As Decimal = 0
        Dim Fhyo1_1Kingaku5_2E As Decimal = 0
        ' As on 1-2, the special-purchase amounts are taken only below 95, here at the standard
        ' 10% code and at 7.8%.
        If is95PercentOver Then
            '特定課税仕入れに係る支払対価の額
            Fhyo1_1Kingaku1_2E = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "SonotaKingakku", TokuteiShiireKazeiKbn, HyojunZeiritsuKbn10)

            Fhyo1_1Kingaku5_2E = Math.RoundDown(
                    TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "SonotaKingakku", TokuteiHenkanKazeiKbn, HyojunZeiritsuKbn10) *
                    7.8D / 100D, 0)
        End If
        Fuhyo1_1_Ippan("Fhyo1_1Kingaku1_2E") = Fhyo1_1Kingaku1_2E
        Fuhyo1_1_Ippan("Fhyo1_1Kingaku5_2E") = Fhyo1_1Kingaku5_2E

        ' Schedule 1-1 covers only reduced 8% (column D) and standard 10% (column E).
        Dim ZeiritsuKbnDict1_1Sub2 As Dictionary(Of String, String) =
                New Dictionary(Of String, String) From {
                    {KeigenZeiritsuKbn8, "D"}, {HyojunZeiritsuKbn10, "E"}
                }

        Dim FlagedRepeatDict1_1Sub2 As Dictionary(Of String, Decimal()) =
                New Dictionary(Of String, Decimal())
        ' These pairs match the 2-1 tables: 6.24/108 for reduced 8% and 7.8/110 for standard 10%.
        ' The two codes must differ or Add throws.
        FlagedRepeatDict1_1Sub2.Add(KeigenZeiritsuKbn8, {6.24D, 108D})
        FlagedRepeatDict1_1Sub2.Add(HyojunZeiritsuKbn10, {7.8D, 110D})

        Dim FlagedRepeatDict1_1Sub02 As Dictionary(Of String, Decimal()) =
                New Dictionary(Of String, Decimal())
        FlagedRepeatDict1_1Sub02.Add(KeigenZeiritsuKbn8, {6.24D, 8D})
        FlagedRepeatDict1_1Sub02.Add(HyojunZeiritsuKbn10, {7.8D, 10D})

        '税率
        Dim FuhyoKingakuKazeeage6 As Dictionary(Of String, Decimal) =
            New Dictionary(Of String, Decimal)
        FuhyoKingakuKazeeage6.Add(KeigenZeiritsuKbn8, 0.0624D)
        FuhyoKingakuKazeeage6.Add(HyojunZeiritsuKbn10, 0.078D)

        For Each ZeiritsuKey As String In ZeiritsuKbnDict1_1Sub2.Keys
            Dim KbnT As String = ZeiritsuKbnDict1_1Sub2(ZeiritsuKey)
            Dim hyojiFlag As Boolean = HyojunZeiritsuKbn10.Equals(ZeiritsuKey)
            Dim Bunsi As Decimal = FlagedRepeatDict1_1Sub2(ZeiritsuKey)(0)
            Dim Bunbo As Decimal = FlagedRepeatDict1_1Sub2(ZeiritsuKey)(1)
            Dim Kbun As Decimal = FlagedRepeatDict1_1Sub02(ZeiritsuKey)(0)
            Dim KbunT As Decimal = FlagedRepeatDict1_1Sub02(ZeiritsuKey)(1)
            Dim KazeiUriageRitsu As Decimal = FuhyoKingakuKazeeage6(ZeiritsuKey)

            Dim KazeiUriageKazeiKingaku6 As Decimal =
                    TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "ZeikomiKingaku", KazeiUriageKazeiKbn6Shu, ZeiritsuKey)
            Dim KazeiUriageZeinukiKingaku6 As Decimal =
                    TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "ZeinukiKingaku", KazeiUriageKazeiKbn6Shu, ZeiritsuKey)
            Dim KazeiUriageKokuzeiKingaku6 As Decimal =
                    TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "ZeigakuKingaku", KazeiUriageKazeiKbn6Shu, ZeiritsuKey)

            Dim FuhyoKingaku1Calc_1_2 As Decimal
            '#Fhyo1_1Kingaku1の計算
            '#Fhyo1_1Kingaku1D～#Fhyo1_1Kingaku1E列
            FuhyoKingaku1Calc_1_2 = NullReplace.NDec(totalTable("Fhyo1_1Kingaku1" & KbnT))
            If is95PercentOver AndAlso hyojiFlag Then
                ' The special-purchase amount is added before RoundDownUnder1000 is applied,
                ' so it is rounded together with the total rather than rounded separately.
                FuhyoKingaku1Calc_1_2 = RoundDownUnder1000(FuhyoKingaku1Calc_1_2 + Fhyo1_1Kingaku1_2E)
            Else
                ' For reduced 8%, or for any ratio of 95 or more, only the stored figure is
                ' rounded.
                FuhyoKingaku1Calc_1_2 = RoundDownUnder1000(FuhyoKingaku1Calc_1_2)
            End If
            Fuhyo1_1_Ippan("Fhyo1_1Kingaku1" & KbnT) = FuhyoKingaku1Calc_1_2

            ' This value is copied without NullReplace, unlike the 1-2 copy. A DBNull in
            ' totalTable therefore stays DBNull here.
            Fuhyo1_1_Ippan("Fhyo1_1Kingaku1_1" & KbnT) = _
                totalTable("Fhyo1_1Kingaku1_1" & KbnT)
            '#Fhyo1_1Kingaku2
            Dim FuhyoKingaku2Calc_1_2 As Decimal
            If hyojiFlag Then
                If is95PercentOver Then
                    FuhyoKingaku2Calc_1_2 = _
                        NullReplace.NDec(totalTable("Fhyo1_1Kingaku2" & KbnT & "_95Under")) + _
                        NullReplace.NDec(totalTable("Fhyo1_1Kingaku2" & KbnT & "_95Under_Add"))
                Else
                    FuhyoKingaku2Calc_1_2 = _
                        NullReplace.NDec(totalTable("Fhyo1_1Kingaku2" & KbnT & "_95Over")) + _
                        NullReplace.NDec(totalTable("Fhyo1_1Kingaku2" & KbnT & "_95Over_Add"))
                End If
            Else
                ' The reduced-8% column reads the plain stored figure plus its _Add companion.
                FuhyoKingaku2Calc_1_2 = _
                    NullReplace.NDec(totalTable("Fhyo1_1Kingaku2" & KbnT)) + _
                    NullReplace.NDec(totalTable("Fhyo1_1Kingaku2" & KbnT & "_Add"))
            End If
            Fuhyo1_1_Ippan("Fhyo1_1Kingaku2" & KbnT) = FuhyoKingaku2Calc_1_2
            ' Example: Kingaku1 of 1,000,000 at 10% gives 78,000. The flag is True when
            ' Kingaku2 holds anything else.
            Fuhyo1_1_Ippan("Fhyo1_1Kingaku2" & KbnT & "Kbn") =
                (Math.RoundDown(FuhyoKingaku1Calc_1_2 * Bunsi / 100D, 0) <>
                    FuhyoKingaku2Calc_1_2)

            '#Fhyo1_1Kingaku5_1
            Fuhyo1_1_Ippan("Fhyo1_1Kingaku5_1" & KbnT) =
                            (Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "ZeikomiKingaku", TaikaHenkanKazeiKbn6Shu, ZeiritsuKey) +
                                TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "ZeinukiKingaku", TaikaHenkanKazeiKbn6Shu, ZeiritsuKey) +
                                TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "ZeigakuKingaku", TaikaHenkanKazeiKbn6Shu, ZeiritsuKey)) *
                                  Bunsi / Bunbo, 0))

            '#Fhyo1_1Kingaku6
            Fuhyo1_1_Ippan("Fhyo1_1Kingaku6" & KbnT) =
                    (Math.RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "ZeikomiKingaku", KashidaoreSonshitsuKazeiKbn, ZeiritsuKey) +
                                TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                               "ZeinukiKingaku", KashidaoreSonshitsuKazeiKbn, ZeiritsuKey) +
                                TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData,
                                "ZeigakuKingaku", KashidaoreSonshitsuKazeiKbn, ZeiritsuKey)) *
                                  Bunsi / Bunbo, 0))
        Next

        ' The 1-1 lookup tables are released. The filled row is read next by the 1-3 and Fhyo6
        ' transfers.
        FuhyoKingakuKazeeage6.Clear()
        FuhyoKingakuKazeeage6 = Nothing
        FlagedRepeatDict1_1Sub02.Clear()
        FlagedRepeatDict1_1Sub02 = Nothing
        FlagedRepeatDict1_1Sub2.Clear()
        FlagedRepeatDict1_1Sub2 = Nothing
        ZeiritsuKbnDict1_1Sub2.Clear()
        ZeiritsuKbnDict1_1Sub2 = Nothing
        ' Schedule 1-1 must be complete before this point, because both transfers below read
        ' T_Shz10PerFhyo1_1Ippan.
        Fuhyo1_1_Ippan.AcceptChanges()
        Fuhyo1_1_Ippan = Nothing

        '1-3のデータを作成
        Call TransferCalcDataToVR030Fuhyo1x3(shohizeiSubSystemData.Tables("T_ShzVR030Fhyo1_3Ippan"),
                                             shohizeiSubSystemData.Tables("T_Shz10PerFhyo1_1Ippan"),
                                             userContext.User.UserID)

        '6-xのデータを作成
        Call TransferCalcDataToVR051Fhyo6(shohizeiSubSystemData.Tables("T_ShzVR051Fhyo6x"),
                                  shohizeiSubSystemData.Tables("T_Shz10PerFhyo1_1Ippan"),
                                  shohizeiSubSystemData.Tables("T_ShzVR051Fhyo2_1Ippan"),
                                  userContext.User.UserID)

        '申告書のデータを作成
        Dim Shinkokusho_Ippan As DataTable = shohizeiSubSystemData.Tables("T_ShzVR051ShinkokushoIppan")
        ' Only the first row of the return-form table is filled. The whole table is also passed to
        ' IsZengakuKojo.
        Dim SoubetsuData As DataRow = Shinkokusho_Ippan.Rows(0)

        ' These are the three sales figures for IsZengakuKojo: 1EG to 5EG summed, 6EG alone, and
        ' the exempt sales below. Example: stored amounts totalling 900,000 give 900,000 for the
        ' first.
        Dim KazeiUriaAnbun61 As Decimal =
                kessanDict("1EG") + _
                kessanDict("2EG") + _
                kessanDict("3EG") + _
                kessanDict("4EG") + _
                kessanDict("5EG")
        Dim KazeiUriaAnbun62 As Decimal = kessanDict("6EG")
        ' Both branches below replace this 0 with the exempt-sales column of the chosen schedule.
        Dim KazeiUriaAnbun63 As Decimal = 0
        '2-3の売上額
        If shohizeiBaseTable.Rows(0).Item("FuhyoYoshikiKbn").Equals("0") Then
            ' FuhyoYoshikiKbn is compared as an object, so only a stored string "0" selects 2-3.
            ' Any other value, including a numeric 0, reads 2-1.
            Dim tempDataRow As DataRow =
                    shohizeiSubSystemData.Tables("T_ShzVR051Fhyo2_3Ippan").Rows(0)
            KazeiUriaAnbun63 = NullReplace.NDec(tempDataRow("Fhyo2_3MenzeiUriage"))
        Else
            Dim tempDataRow As DataRow =
                    shohizeiSubSystemData.Tables("T_ShzVR051Fhyo2_1Ippan").Rows(0)
            KazeiUriaAnbun63 = NullReplace.NDec(tempDataRow("Fhyo2_1MenzeiUriage"))
        End If

        ' IsZengakuKojo receives the ratio 9EG along with the three sales figures. Its result
        ' decides the KoujoZeigakuCalc value set below.
        Dim zengakuKojo As Boolean =
                    Me.IsZengakuKojo(shzUserContext, shinkokushoKbn, Shinkokusho_Ippan,
                                     KazeiUriaAnbun61, KazeiUriaAnbun62, kessanDict("9EG"), KazeiUriaAnbun63)

        ' Every listed return-form flag is passed False. Nothing in this method sets them True
        ' afterwards.
        Call SetColumnBoolValuesAll(SoubetsuData,
                                    {
                                        "IppanKingaku1Kbn", "IppanKingaku2Kbn", "IppanKingaku3Kbn",
                                        "IppanKingaku4Kbn", "IppanKingaku5Kbn", "IppanKingaku6Kbn",
                                        "IppanKingaku15Kbn", "IppanKingaku16Kbn", "IppanKingaku17Kbn",
                                        "IppanKingaku18Kbn", "IppanKingaku26Kbn"
                                    }, False)
        '申告区分
        If shinkokushoKbn <> -1 Then
            ' A value of -1 leaves ShinkokushoKbn as loaded. Any other value is written as its
            ' text.
            SoubetsuData("ShinkokushoKbn") = shinkokushoKbn.ToString()
        End If
        ' 81F and 82F were summed across all five rate codes.
        SoubetsuData("IppanKingaku10") = syukeiDict("81F")
        SoubetsuData("IppanKingaku21") = syukeiDict("82F")
        ' The invoice info is loaded with userContext.SubSystemVersion, where the earlier loads
        ' pass 0.
        Dim komonsakiInvoiceInfo As CmmKomonsakiInvoiceInfoData = DirectCast(
                New Zai.Fw.DataAccess.CmmKomonsakiInvoiceInfoDac().SelectInfo(
                    userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion),
                CmmKomonsakiInvoiceInfoData)
        ' This result may be Nothing or empty, and the test below allows for both.
        Dim komonsakiEarlyShohizeiInfo As CmmKomonsakiEarlyShohizeiInfoData = DirectCast(
                New Zai.Fw.DataAccess.CmmKomonsakiEarlyShohizeiInfoDac().SelectInfo(
                    userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion),
                CmmKomonsakiEarlyShohizeiInfoData)

        Dim EarlyShohizeiInfoRow As CmmKomonsakiEarlyShohizeiInfoData.M_CmmKomonsakiEarlyShohizeiInfoRow = Nothing
        ' A missing or empty early consumption-tax result leaves EarlyShohizeiInfoRow as
        ' Nothing. The tests below then fall back to zaiBasicInfoData.
        If komonsakiEarlyShohizeiInfo IsNot Nothing AndAlso
           komonsakiEarlyShohizeiInfo.M_CmmKomonsakiEarlyShohizeiInfo.Count <> 0 Then
            ' Only the first early consumption-tax row is used.
            EarlyShohizeiInfoRow = komonsakiEarlyShohizeiInfo.M_CmmKomonsakiEarlyShohizeiInfo(0)
        End If

        '売上対価の返還額の項目（特例適用）
        If zaiDivideJudgementData.C_ZaiDivideJudgement(0).DateFrom < New DateTime(2023, 10, 1) AndAlso
           ((EarlyShohizeiInfoRow IsNot Nothing AndAlso
             IsUriageShohizeiSanshutsuTsumiageKeisanHosiki(EarlyShohizeiInfoRow.ShohizeiCalcMethodKbn)) OrElse
            (EarlyShohizeiInfoRow Is Nothing AndAlso
             IsUriageShohizeiSanshutsuTsumiageKeisanHosiki(zaiBasicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn))) Then
            ' Both flags use the same date test. Periods starting on or after the cut-off get
            ' False for both. Before it, exactly one flag is True, decided by the early
            ' consumption-tax row when one exists and otherwise by the basic info.
            SoubetsuData("TokureiYuko") = True
        Else
            SoubetsuData("TokureiYuko") = False
        End If

        '売上対価の返還額の項目（特例不適用）
        If zaiDivideJudgementData.C_ZaiDivideJudgement(0).DateFrom < New DateTime(2023, 10, 1) AndAlso
           ((EarlyShohizeiInfoRow IsNot Nothing AndAlso
             Not IsUriageShohizeiSanshutsuTsumiageKeisanHosiki(EarlyShohizeiInfoRow.ShohizeiCalcMethodKbn)) OrElse
            (EarlyShohizeiInfoRow Is Nothing AndAlso
             Not IsUriageShohizeiSanshutsuTsumiageKeisanHosiki(zaiBasicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn))) Then
            SoubetsuData("TokureiMuko") = True
        Else
            SoubetsuData("TokureiMuko") = False
        End If

        ' ShirekojoAnbunKbn is read as a Boolean. It chooses between "1" and "2" only when
        ' zengakuKojo is False.
        Dim shirekojoTable As Boolean = komonsakiInfo.M_CmmKomonsakiInfo(0).ShirekojoAnbunKbn

        ' "3" is set whenever zengakuKojo is True, whatever ShirekojoAnbunKbn holds. Otherwise
        ' "1" or "2" depends on ShirekojoAnbunKbn.
        SoubetsuData("KoujoZeigakuCalc") =
                    If(Not zengakuKojo AndAlso shirekojoTable, "1",
                       If(Not zengakuKojo AndAlso Not shirekojoTable, "2",
                          "3"))

        '前期・前々期期間課税売上高
        Dim ZenkiZenzenkiShohizeigaku As ZaiZenkiZenzenkiShohizeigakuData = DirectCast(
                New ZaiZenkiZenzenkiShohizeigakuDac(
                    ).SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, "3", Nothing, Nothing, 0),
                ZaiZenkiZenzenkiShohizeigakuData)
        ' The column is left as loaded when no prior-period row exists. The sum is converted
        ' to thousands, so 12,345,678 becomes 12,345.678 before rounding to 0 places.
        If 0 < ZenkiZenzenkiShohizeigaku.M_ZaiZenkiZenzenkiShohizeigaku.Count Then
            ' The taxable and export sales of the first prior-period row are added before the
            ' conversion to thousands.
            SoubetsuData("KijunkikanKazeiuriage") = _
                Math.ToHalfAjust(
                    (ZenkiZenzenkiShohizeigaku.M_ZaiZenkiZenzenkiShohizeigaku(0).KazeiUriagedaka +
                     ZenkiZenzenkiShohizeigaku.M_ZaiZenkiZenzenkiShohizeigaku(0).YushutuUriagedaka) / 1000D, 0)
        End If
        ' Accepting changes leaves the return-form row Unchanged before its table is copied.
        SoubetsuData.AcceptChanges()
        SoubetsuData = Nothing
        '本則計算の帳票に必要なTableNameを取得
        Dim ruiseiTableNames As String() = ZaiShHonsokuCalcData.GetVR051TableNames()

        ' Merge into the new DataSet adds each table by name. komonsakiInfo goes first, so it
        ' carries the KazeiKbn of "2" set at the start.
        Dim calcTableSet As DataSet = New DataSet
        'Firstに、Komonsaki、Zei、HakkouJimushoデータを追加　それぞれ、Sql時に使用するのと、Calc時に使用する
        '以降、Mergeでデータを追加した場合、TableNameが重複するテーブルは上書きされる
        calcTableSet.Merge(komonsakiInfo.M_CmmKomonsakiInfo.Copy)
        ' ShzBase is taken after the clear, the merge and SetKazeiKikan, so the calculation
        ' receives the caller's base rows and the period settings.
        calcTableSet.Merge(shohizeiSubSystemData.Tables(TableNameShzBase).Copy)
        ' Every name from GetVR051TableNames must exist in both datasets. Tables(name) returns
        ' Nothing for a missing name, and Copy then throws NullReferenceException.
        For Each tableName As String In ruiseiTableNames
            'Sql用データとしても、Calc用データとしても追加
            calcTableSet.Merge(shohizeiSubSystemData.Tables(tableName).Copy)
        Next

        '帳票計算の実行。集計や計算を行う
        Dim ruiseiSubSystemData As DataSet =
                Me.GetShohizeiSubSystemData(userContext, "Shz.DataAccess",
                                            "ShzCalcLogic", "IppanAll",
                                            calcTableSet)

        calcTableSet = Nothing
        ' The result is a new ZaiShHonsokuCalcData filled only from IppanAll's output, not from
        ' the tables built above.
        Dim ruiseiDataSet As ZaiShHonsokuCalcData = New ZaiShHonsokuCalcData
        ' ShzBase from IppanAll goes into ShzBaseDs. Every other table goes to the dataset
        ' property that matches its name.
        ruiseiDataSet.ShzBaseDs.Merge(ruiseiSubSystemData.Tables(TableNameShzBase).Copy)

        ' Every name from GetVR051TableNames must exist in both datasets. Tables(name) returns
        ' Nothing for a missing name, and Copy then throws NullReferenceException.
        For Each tableName As String In ruiseiTableNames
            ruiseiDataSet.GetMatchDataSetProperty(tableName).Merge(
                ruiseiSubSystemData.Tables(tableName).Copy)
        Next

        ruiseiSubSystemData = Nothing

        'ここで本則VR051計算終了
        syukeiDict.Clear()
        ' The shared dictionaries are emptied and released here, once every schedule and the
        ' return form have read them.
        syukeiDict = Nothing
        kessanDict.Clear()
        kessanDict = Nothing
        ZenkiZenzenkiShohizeigaku = Nothing
        zaiBasicInfoData = Nothing
        komonsakiInfo = Nothing

        ' The result holds copies of the tables, so the local datasets released above do not
        ' affect it.
        Return ruiseiDataSet
    End Function

#End Region

End Class
