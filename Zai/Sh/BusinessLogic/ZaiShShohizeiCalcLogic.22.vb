Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Math
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports Jalnorex.Ixvorio.Zai.Sh.Data.ShClassExtensions
Imports Jalnorex.Ixvorio.Zai.Sh.DataAccess

Partial Public Class ZaiShShohizeiCalcLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' Builds the general-method return at the 3%, 4% and 6.3% national rates from the
    ''' aggregated voucher totals. The schedule 2 rows, schedule 2-2 rows, schedule 1 rows and
    ''' return rows are filled in that order, because the refund checks read amounts already
    ''' written to the schedule rows. The filled tables are then handed to the run-time loaded
    ''' IppanAll step, and its output is returned. Any ShohizeiCalcMethodKbn other than "0" to
    ''' "3" matches no branch, so the rows those branches fill keep whatever
    ''' InitShz8perIppanData put there.
    ''' </summary>
    Public Function Honsoku8PerCalc(userContext As UserContextData, totalShohizeiDenpyoKekkaInfoData As CZaiTotalShohizeiDenpyoKekkaInfoData,
                                    shinkokushoKbn As Integer, fromMonth As Integer, toMonth As Integer,
                                    isZeigakuOutput As Boolean, shohizeiBaseTable As DataTable, shzUserContext As UserContextData) _
                                    As ZaiShHonsokuCalcData
        Dim zaiShHonsokuCalcDs As ZaiShHonsokuCalcData = New ZaiShHonsokuCalcData()
        Dim zaiKomonsakiInfoDac As CmmKomonsakiInfoDac = New CmmKomonsakiInfoDac()
        Dim basicInfoDac As ZaiBasicInfoDac = New ZaiBasicInfoDac()
        Dim zenkiZenzenkiShohizeigakuDac As ZaiZenkiZenzenkiShohizeigakuDac = New ZaiZenkiZenzenkiShohizeigakuDac()
        Dim zeirituShutoku As New ZaiZeiritsuDac

        '顧問先情報取得
        Dim zaiKomonsakiInfoData As CmmKomonsakiInfoData

        ' Later lines index M_CmmKomonsakiInfo(0) and M_ZaiBasicInfo(0) with no count check,
        ' so both lookups must return at least one row.
        zaiKomonsakiInfoData = CType(zaiKomonsakiInfoDac.SelectInfo(
            userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), CmmKomonsakiInfoData)

        ' Row 0 of M_ZaiBasicInfo supplies ShohizeiCalcMethodKbn, which is read afresh at every
        ' branch instead of being cached. Sales amounts group codes "0" with "1" and "2" with "3",
        ' while purchase, inventory and refund amounts group "0" with "3" and "1" with "2", so
        ' each pair shares per-column rounding in one place and summed rounding in the other.
        Dim basicInfoData As ZaiBasicInfoData

        basicInfoData = CType(basicInfoDac.SelectInfo(
            userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiBasicInfoData)

        Dim firstTimeData As ZaiZenkiZenzenkiShohizeigakuData
        firstTimeData = CType(zenkiZenzenkiShohizeigakuDac.SelectInfo(
                userContext.JimushoID, userContext.Komonsaki.NaibuID, "3", Nothing, Nothing, 0), ZaiZenkiZenzenkiShohizeigakuData)

        ' The rate records are used only as input to the three GetZeiritsuKbn calls that produce
        ' the rate filters.
        Dim zeiritsudata As ZaiZeiritsuData
        zeiritsudata = CType(zeirituShutoku.SelectInfo(
                    userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiZeiritsuData)

        Dim fwkKomonsakiUtilL As FwkKomonsakiUtilLogic = New FwkKomonsakiUtilLogic()

        ' The assembly name carries SubSystemVersion, so the loaded ShzZaimuLogic and
        ' ShzCommonLogic match the version in shzUserContext, not in userContext.
        Dim shzBaseDllNm As String = $"Shz.BusinessLogic{shzUserContext.SubSystemVersion}.dll"

        Dim obj As Object

        obj = InstanceUtil.CreateInstance(shzBaseDllNm, "ShzZaimuLogic")
        ' The late-bound call returns an Object that CType narrows to DataSet. A result of another
        ' type fails the cast, and a Nothing result makes the Tables access on the next line fail.
        Dim shzTableData As DataSet = CType(InstanceUtil.ExcuteInstanceMethod(obj, "GetShzTableIppan", shzUserContext), DataSet)

        ' The template's base rows are discarded and the caller's rows are merged in.
        ' DataSet.Merge matches tables by name, so shohizeiBaseTable must be named
        ' TableNameShzBase, or its rows land in a separate table.
        shzTableData.Tables(TableNameShzBase).Clear()
        ' After the merge, the base table holds the caller's rows instead of the template's.
        ' InitShz8perIppanData and SetKazeiKikan both run on this merged set, so the caller's base
        ' values are what they start from.
        shzTableData.Merge(shohizeiBaseTable)

        ' Only the access objects are released here. The data they returned stays in use until
        ' the end of the method.
        zaiKomonsakiInfoDac = Nothing
        basicInfoDac = Nothing
        zenkiZenzenkiShohizeigakuDac = Nothing
        zeirituShutoku = Nothing
        fwkKomonsakiUtilL = Nothing
        obj = Nothing

        '税率
        Dim ippanZeiritsuKbn3 As String
        ' Each variable holds the code returned for one national rate, 3, 5 or 8. Every amount
        ' below picks one of them, so a schedule column's rate is set by which variable is passed,
        ' not by the column name.
        Dim ippanZeiritsuKbn5 As String
        Dim ippanZeiritsuKbn8 As String

        ' The codes returned here are the rate filters passed to every TotalShohizeiDenpyoCalc
        ' call. Amounts whose code matches none of the three are never counted.
        ippanZeiritsuKbn3 = GetZeiritsuKbn(userContext, zeiritsudata, 3, False)
        ippanZeiritsuKbn5 = GetZeiritsuKbn(userContext, zeiritsudata, 5, False)
        ippanZeiritsuKbn8 = GetZeiritsuKbn(userContext, zeiritsudata, 8, False)

        ' Initialization must run before the base row and the schedule rows are read by index.
        ' Rows(0) of the base table and of all four schedule tables must exist after it, or the
        ' later indexers throw.
        InitShz8perIppanData(shzUserContext, shzTableData)

        ' Rows(0) must exist after initialization, because every later read and write of the
        ' base row goes through this reference.
        Dim shzBaseRow As DataRow = shzTableData.Tables(TableNameShzBase).Rows(0)
        Dim fuhyoYoshikiKbnBackUp As String = NStr(shzBaseRow("FuhyoYoshikiKbn"))

        ' SetKazeiKikan's return value replaces shzTableData. All later table lookups read
        ' from the returned set.
        shzTableData = SetKazeiKikan(userContext, True, shzTableData, shinkokushoKbn, fromMonth, toMonth)

        '様式２
        Dim shzShanaiFhyo2 As DataRow = shzTableData.Tables("T_Shz8perFhyo2Ippan").Rows(0)

        ' ritsuD1 starts at Decimal zero. For a method code outside "0" to "3", neither branch
        ' below assigns it, so Fhyo2Kingaku1 becomes just the negated returns amount.
        Dim ritsuD1 As Decimal
        Dim kingaku1 As Decimal
        Dim kingaku7 As Decimal

        ' This computes the 8% taxable sales base. For "0" and "1", only tax-inclusive amounts
        ' are divided by 108/100 and truncated, and tax-exclusive amounts are added as they
        ' are. The tax column is not used. Example: 1,080,000 inclusive gives 1,000,000, plus
        ' 500,000 exclusive, for 1,500,000.
        If basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("0") OrElse
           basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("1") Then

            ritsuD1 = RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku",
                                                        KazeiUriageKazeiKbn6Shu, ippanZeiritsuKbn8) * 100 / 108, 0) +
                      TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku",
                                              KazeiUriageKazeiKbn6Shu, ippanZeiritsuKbn8)

        ElseIf basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("2") OrElse
               basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("3") Then

            ' For "2" and "3", the inclusive, exclusive and tax columns are summed first, then
            ' the sum is multiplied by 100/108 and truncated once. Example: 1,080,000 +
            ' 500,000 + 40,000 = 1,620,000, times 100/108, gives 1,500,000.
            ritsuD1 = RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku",
                                                         KazeiUriageKazeiKbn6Shu, ippanZeiritsuKbn8) +
                                 TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku",
                                                         KazeiUriageKazeiKbn6Shu, ippanZeiritsuKbn8) +
                                 TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku",
                                                         KazeiUriageKazeiKbn6Shu, ippanZeiritsuKbn8)) * 100 / 108, 0)

        End If

        ' Returns are always taken as the gross sum of all three columns times 100/108,
        ' truncated, whatever the method. Example: 108,000 of returns removes 100,000 from the
        ' sales base.
        shzShanaiFhyo2("Fhyo2Kingaku1") =
            ritsuD1 -
            RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku",
                                               TaikaHenkanKazeiKbn6Shu, ippanZeiritsuKbn8) +
                       TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku",
                                               TaikaHenkanKazeiKbn6Shu, ippanZeiritsuKbn8) +
                       TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku",
                                               TaikaHenkanKazeiKbn6Shu, ippanZeiritsuKbn8)) * 100 / 108, 0)

        shzShanaiFhyo2("Fhyo2Kingaku1Kbn") = True

        shzShanaiFhyo2("Fhyo2Kingaku2") =
            TotalShohizeiDenpyoCalcAll(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", CStr(30)) -
            TotalShohizeiDenpyoCalcAll(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", CStr(31))

        shzShanaiFhyo2("Fhyo2Kingaku3") =
            TotalShohizeiDenpyoCalcAll(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", CStr(32)) -
            TotalShohizeiDenpyoCalcAll(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", CStr(33))

        ' The third code adds 5% of its total, truncated. Example: 1,000,000 adds 50,000.
        shzShanaiFhyo2("Fhyo2Kingaku6") =
            TotalShohizeiDenpyoCalcAll(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", CStr(34)) -
            TotalShohizeiDenpyoCalcAll(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", CStr(35)) +
            RoundDown(TotalShohizeiDenpyoCalcAll(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", CStr(36)) * 0.05D, 0)

        ' The sum is read back from the row through NDec instead of from the expressions, so
        ' kingaku1 uses exactly the stored values. Example: 1,500,000 + 150,000 + 0 gives
        ' 1,650,000.
        kingaku1 = NDec(shzShanaiFhyo2("Fhyo2Kingaku1")) +
                   NDec(shzShanaiFhyo2("Fhyo2Kingaku2")) +
                   NDec(shzShanaiFhyo2("Fhyo2Kingaku3"))

        ' Example: kingaku1 of 1,650,000 plus a Fhyo2Kingaku6 of 50,000 gives a kingaku7 of
        ' 1,700,000.
        kingaku7 = kingaku1 + NDec(shzShanaiFhyo2("Fhyo2Kingaku6"))

        ' Only kingaku7 is stored as a column. kingaku1 lives only in the local variable.
        shzShanaiFhyo2("Fhyo2Kingaku7") = kingaku7

        'ハ
        shzShanaiFhyo2("KazeiUriageRateKbn") = False

        'ニ
        shzShanaiFhyo2("Fhyo2Kingaku8") =
            TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku",
                                    KazeiShiireKazeiKbn, ippanZeiritsuKbn8) +
            TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku",
                                    KazeiShiireKazeiKbn, ippanZeiritsuKbn8) +
            TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku",
                                    KazeiShiireKazeiKbn, ippanZeiritsuKbn8) -
            TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku",
                                    TaikaHenkanKazeiHikazeiKazeiKbn, ippanZeiritsuKbn8) -
            TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku",
                                    TaikaHenkanKazeiHikazeiKazeiKbn, ippanZeiritsuKbn8) -
            TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku",
                                    TaikaHenkanKazeiHikazeiKazeiKbn, ippanZeiritsuKbn8)

        shzShanaiFhyo2("Fhyo2Kingaku8Kbn") = True

        If basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("0") OrElse
           basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("3") Then

            ' Per-column method: inclusive amounts are scaled by 6.3/108 and the tax column by
            ' 6.3/8, each truncated on its own, and the exclusive column is ignored. Example:
            ' 1,080,000 inclusive gives 63,000, and 80,000 of tax gives 63,000, for 126,000 before
            ' the returns pair is subtracted.
            shzShanaiFhyo2("Fhyo2Kingaku9") =
                RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku",
                                                  KazeiShiireKazeiKbn, ippanZeiritsuKbn8) * 6.3D / 108, 0) +
                RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku",
                                                  KazeiShiireKazeiKbn, ippanZeiritsuKbn8) * 6.3D / 8, 0) -
                (RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku",
                                                   TaikaHenkanKazeiHikazeiKazeiKbn, ippanZeiritsuKbn8) * 6.3D / 108, 0) +
                 RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku",
                                                   TaikaHenkanKazeiHikazeiKazeiKbn, ippanZeiritsuKbn8) * 6.3D / 8, 0))

            ' Inventory adjustment uses the same per-column scaling as Fhyo2Kingaku9, but with no
            ' returns subtraction.
            shzShanaiFhyo2("Fhyo2Kingaku11") =
                RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku",
                                                  TanaoroshiShisanChoseiKazeiKbn, ippanZeiritsuKbn8) * 6.3D / 108, 0) +
                RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku",
                                                  TanaoroshiShisanChoseiKazeiKbn, ippanZeiritsuKbn8) * 6.3D / 8, 0)

        ElseIf basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("1") OrElse
               basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("2") Then

            ' Summed method: all three purchase columns are added, then scaled by 6.3/108 and
            ' truncated once, and the returns are handled the same way and subtracted. Example:
            ' 1,000,000 exclusive + 1,080,000 inclusive + 80,000 tax = 2,160,000, giving 126,000.
            shzShanaiFhyo2("Fhyo2Kingaku9") =
                RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku",
                                                   KazeiShiireKazeiKbn, ippanZeiritsuKbn8) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku",
                                                   KazeiShiireKazeiKbn, ippanZeiritsuKbn8) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku",
                                                   KazeiShiireKazeiKbn, ippanZeiritsuKbn8)) * 6.3D / 108, 0) -
                RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku",
                                                   TaikaHenkanKazeiHikazeiKazeiKbn, ippanZeiritsuKbn8) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku",
                                                   TaikaHenkanKazeiHikazeiKazeiKbn, ippanZeiritsuKbn8) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku",
                                                   TaikaHenkanKazeiHikazeiKazeiKbn, ippanZeiritsuKbn8)) * 6.3D / 108, 0)

            shzShanaiFhyo2("Fhyo2Kingaku11") =
                RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku",
                                                   TanaoroshiShisanChoseiKazeiKbn, ippanZeiritsuKbn8) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku",
                                                   TanaoroshiShisanChoseiKazeiKbn, ippanZeiritsuKbn8) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku",
                                                   TanaoroshiShisanChoseiKazeiKbn, ippanZeiritsuKbn8)) * 6.3D / 108, 0)

        End If

        If RoundDown(NDec(shzShanaiFhyo2("Fhyo2Kingaku8")) * 6.3D / 108, 0) =
           NDec(shzShanaiFhyo2("Fhyo2Kingaku9")) Then
            shzShanaiFhyo2("Fhyo2Kingaku9Kbn") = False
        Else
            shzShanaiFhyo2("Fhyo2Kingaku9Kbn") = True
        End If

        'ホ
        shzShanaiFhyo2("Fhyo2Kingaku10") =
            RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku",
                                              KazeiKamotsuKazeiKbn, ippanZeiritsuKbn8) * 6.3D / 8, 0) +
            RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku",
                                              KazeiKamotsuKazeiKbn, ippanZeiritsuKbn8) * 6.3D / 108, 0) +
            TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku",
                                    KazeiKamotsuKokuzeiKazeiKbn, ippanZeiritsuKbn8)

        '案分率
        If kingaku7 <> 0 Then
            ' ritsuD1 held a sales amount until now. That amount was already consumed by
            ' Fhyo2Kingaku1, so here it is reused for the ratio kingaku1 / kingaku7 in
            ' Decimal. A zero denominator gives ratio 0 instead of an exception.
            ritsuD1 = kingaku1 / kingaku7
        Else
            ' With kingaku7 at zero the ratio is 0. The refund test can then pass only through its
            ' kingaku7 <= 0 branch.
            ritsuD1 = 0
        End If

        Dim kanpuHantei As Boolean = False

        Dim obj2 As Object
        obj2 = InstanceUtil.CreateInstance(shzBaseDllNm, "ShzCommonLogic")
        shzBaseRow("FuhyoYoshikiKbn") = "0"
        ' Is8Per5OkuOver is called twice on the same table set. The base row's FuhyoYoshikiKbn
        ' is "0" here and "1" at the second call, so each answer comes from a different form
        ' setting. Both calls must stay after the schedule rows they may read have been
        ' written.
        Dim is8Per5OkuOver As Boolean = DirectCast(InstanceUtil.ExcuteInstanceMethod(obj2, "Is8Per5OkuOver", shzUserContext, shzTableData, shzTableData, shzTableData, shzTableData), Boolean)
        ' The refund flag can only become True when the amount is not over the threshold and
        ' the taxable sales sum is positive. If kingaku1 is zero or negative, the flag stays
        ' False even at a ratio of 1.
        If Not is8Per5OkuOver AndAlso 0 < kingaku1 Then
            If 0.95D <= ritsuD1 OrElse kingaku7 <= 0 Then
                kanpuHantei = True
            End If
        End If

        '還付を不可と確定している場合には、控除不足額を設定しない
        If kanpuHantei OrElse Not zaiKomonsakiInfoData.M_CmmKomonsakiInfo(0).ShirekojoAnbunKbn Then
            ' This branch is tested first, so the method-specific formulas below run only when
            ' kanpuHantei is False and ShirekojoAnbunKbn is True. Explicit zeros are written, not
            ' DBNull.
            shzShanaiFhyo2("Fhyo2Kingaku14") = 0D
            shzShanaiFhyo2("Fhyo2Kingaku15") = 0D

        ElseIf basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("0") OrElse
               basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("3") Then

            '消費税額　控除不足額（還付）の計算
            shzShanaiFhyo2("Fhyo2Kingaku14") =
                RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(40), ippanZeiritsuKbn8) * 6.3D / 108, 0) +
                RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(40), ippanZeiritsuKbn8) * 6.3D / 8, 0) -
                (RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(41), ippanZeiritsuKbn8) * 6.3D / 108, 0) +
                 RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(41), ippanZeiritsuKbn8) * 6.3D / 8, 0)) +
                (RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(45), ippanZeiritsuKbn8) * 6.3D / 108, 0) +
                 RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(45), ippanZeiritsuKbn8) * 6.3D / 8, 0)) +
                TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(46), ippanZeiritsuKbn8) +
                (RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(74), ippanZeiritsuKbn8) * 6.3D / 108, 0) +
                 RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(74), ippanZeiritsuKbn8) * 6.3D / 8, 0))

            shzShanaiFhyo2("Fhyo2Kingaku15") =
                RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(60), ippanZeiritsuKbn8) * 6.3D / 108, 0) +
                RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(60), ippanZeiritsuKbn8) * 6.3D / 8, 0) -
                (RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(61), ippanZeiritsuKbn8) * 6.3D / 108, 0) +
                 RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(61), ippanZeiritsuKbn8) * 6.3D / 8, 0)) +
                (RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(65), ippanZeiritsuKbn8) * 6.3D / 108, 0) +
                 RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(65), ippanZeiritsuKbn8) * 6.3D / 8, 0)) +
                TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(66), ippanZeiritsuKbn8) +
                (RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(76), ippanZeiritsuKbn8) * 6.3D / 108, 0) +
                 RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(76), ippanZeiritsuKbn8) * 6.3D / 8, 0))

        ElseIf basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("1") OrElse
               basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("2") Then

            ' In the summed branch, codes 40, 41 and 74 are summed over all three columns and
            ' truncated once. Code 45 is still scaled per column and code 46 is added unscaled.
            ' Example: 2,160,000 gross for code 40 alone gives 126,000.
            shzShanaiFhyo2("Fhyo2Kingaku14") =
                RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(40), ippanZeiritsuKbn8) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", CStr(40), ippanZeiritsuKbn8) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(40), ippanZeiritsuKbn8)) * 6.3D / 108, 0) -
                RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(41), ippanZeiritsuKbn8) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", CStr(41), ippanZeiritsuKbn8) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(41), ippanZeiritsuKbn8)) * 6.3D / 108, 0) +
                RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(45), ippanZeiritsuKbn8) * 6.3D / 108, 0) +
                RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(45), ippanZeiritsuKbn8) * 6.3D / 8, 0) +
                TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(46), ippanZeiritsuKbn8) +
                RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(74), ippanZeiritsuKbn8) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", CStr(74), ippanZeiritsuKbn8) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(74), ippanZeiritsuKbn8)) * 6.3D / 108, 0)

            shzShanaiFhyo2("Fhyo2Kingaku15") =
                RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(60), ippanZeiritsuKbn8) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", CStr(60), ippanZeiritsuKbn8) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(60), ippanZeiritsuKbn8)) * 6.3D / 108, 0) -
                RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(61), ippanZeiritsuKbn8) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", CStr(61), ippanZeiritsuKbn8) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(61), ippanZeiritsuKbn8)) * 6.3D / 108, 0) +
                RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(65), ippanZeiritsuKbn8) * 6.3D / 108, 0) +
                RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(65), ippanZeiritsuKbn8) * 6.3D / 8, 0) +
                TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(66), ippanZeiritsuKbn8) +
                RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(76), ippanZeiritsuKbn8) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", CStr(76), ippanZeiritsuKbn8) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(76), ippanZeiritsuKbn8)) * 6.3D / 108, 0)

        End If

        shzShanaiFhyo2("Fhyo2Kingaku22") =
            RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(37), ippanZeiritsuKbn8) +
                       TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", CStr(37), ippanZeiritsuKbn8) +
                       TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(37), ippanZeiritsuKbn8)) * 6.3D / 108, 0)

        '様式2-2
        Dim shzShanaiFhyo22 As DataRow = shzTableData.Tables("T_Shz8perFhyo2_2Ippan").Rows(0)

        Dim ritsuB1 As Decimal
        Dim ritsuC1 As Decimal
        Dim ritsuD2 As Decimal
        Dim kingaku1A As Decimal
        Dim kingaku7D As Decimal

        ' Same method grouping as the schedule 2 sales base, repeated for each rate. ritsuD2 uses
        ' exactly the formula of the schedule 2 sales base, so Fhyo2_2Kingaku1C ends equal to
        ' Fhyo2Kingaku1.
        If basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("0") OrElse
           basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("1") Then

            ' At 3%, only the inclusive column is divided. Example: 1,030,000 inclusive gives
            ' 1,000,000, plus the exclusive total as it stands.
            ritsuB1 = RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku",
                                                        KazeiUriageKazeiKbn6Shu, ippanZeiritsuKbn3) * 100 / 103, 0) +
                      TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku",
                                              KazeiUriageKazeiKbn6Shu, ippanZeiritsuKbn3)
            ' At 5%, the same rule applies with 100/105. Example: 1,050,000 inclusive gives
            ' 1,000,000.
            ritsuC1 = RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku",
                                                        KazeiUriageKazeiKbn6Shu, ippanZeiritsuKbn5) * 100 / 105, 0) +
                      TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku",
                                              KazeiUriageKazeiKbn6Shu, ippanZeiritsuKbn5)
            ritsuD2 = RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku",
                                                        KazeiUriageKazeiKbn6Shu, ippanZeiritsuKbn8) * 100 / 108, 0) +
                      TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku",
                                              KazeiUriageKazeiKbn6Shu, ippanZeiritsuKbn8)

        ElseIf basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("2") OrElse
               basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("3") Then

            ' Summed at 3%: example 1,000,000 exclusive + 1,030,000 inclusive + 30,000 tax =
            ' 2,060,000, times 100/103, gives 2,000,000.
            ritsuB1 = RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku",
                                                         KazeiUriageKazeiKbn6Shu, ippanZeiritsuKbn3) +
                                 TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku",
                                                         KazeiUriageKazeiKbn6Shu, ippanZeiritsuKbn3) +
                                 TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku",
                                                         KazeiUriageKazeiKbn6Shu, ippanZeiritsuKbn3)) * 100 / 103, 0)
            ' Summed at 5%: example 2,100,000 in total times 100/105 gives 2,000,000.
            ritsuC1 = RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku",
                                                         KazeiUriageKazeiKbn6Shu, ippanZeiritsuKbn5) +
                                 TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku",
                                                         KazeiUriageKazeiKbn6Shu, ippanZeiritsuKbn5) +
                                 TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku",
                                                         KazeiUriageKazeiKbn6Shu, ippanZeiritsuKbn5)) * 100 / 105, 0)
            ritsuD2 = RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku",
                                                         KazeiUriageKazeiKbn6Shu, ippanZeiritsuKbn8) +
                                 TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku",
                                                         KazeiUriageKazeiKbn6Shu, ippanZeiritsuKbn8) +
                                 TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku",
                                                         KazeiUriageKazeiKbn6Shu, ippanZeiritsuKbn8)) * 100 / 108, 0)
        End If

        ' Returns at 3% are always taken gross over three columns and scaled by 100/103, whatever
        ' the method. Example: 103,000 of returns removes 100,000.
        shzShanaiFhyo22("Fhyo2_2Kingaku1A") =
            ritsuB1 - RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku",
                                                         TaikaHenkanKazeiKbn6Shu, ippanZeiritsuKbn3) +
                                 TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku",
                                                         TaikaHenkanKazeiKbn6Shu, ippanZeiritsuKbn3) +
                                 TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku",
                                                         TaikaHenkanKazeiKbn6Shu, ippanZeiritsuKbn3)) * 100 / 103, 0)

        ' Returns at 5% use 100/105. Example: 105,000 of returns removes 100,000.
        shzShanaiFhyo22("Fhyo2_2Kingaku1B") =
            ritsuC1 - RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku",
                                                         TaikaHenkanKazeiKbn6Shu, ippanZeiritsuKbn5) +
                                 TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku",
                                                         TaikaHenkanKazeiKbn6Shu, ippanZeiritsuKbn5) +
                                 TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku",
                                                         TaikaHenkanKazeiKbn6Shu, ippanZeiritsuKbn5)) * 100 / 105, 0)

        shzShanaiFhyo22("Fhyo2_2Kingaku1C") =
            ritsuD2 - RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku",
                                                         TaikaHenkanKazeiKbn6Shu, ippanZeiritsuKbn8) +
                                 TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku",
                                                         TaikaHenkanKazeiKbn6Shu, ippanZeiritsuKbn8) +
                                 TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku",
                                                         TaikaHenkanKazeiKbn6Shu, ippanZeiritsuKbn8)) * 100 / 108, 0)

        shzShanaiFhyo22("Fhyo2_2Kingaku1AKbn") = True
        shzShanaiFhyo22("Fhyo2_2Kingaku1BKbn") = True
        shzShanaiFhyo22("Fhyo2_2Kingaku1CKbn") = True
        shzShanaiFhyo22("Fhyo2_2Kingaku1D") =
            NDec(shzShanaiFhyo22("Fhyo2_2Kingaku1A")) +
            NDec(shzShanaiFhyo22("Fhyo2_2Kingaku1B")) +
            NDec(shzShanaiFhyo22("Fhyo2_2Kingaku1C"))

        shzShanaiFhyo22("Fhyo2_2Kingaku2D") =
            TotalShohizeiDenpyoCalcAll(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", CStr(30)) -
            TotalShohizeiDenpyoCalcAll(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", CStr(31))
        shzShanaiFhyo22("Fhyo2_2Kingaku3D") =
            TotalShohizeiDenpyoCalcAll(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", CStr(32)) -
            TotalShohizeiDenpyoCalcAll(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", CStr(33))

        ' Same as Fhyo2Kingaku6, with 5% of the code 36 total truncated. Example: a code 36 total
        ' of 200,000 adds 10,000.
        shzShanaiFhyo22("Fhyo2_2Kingaku6D") =
            TotalShohizeiDenpyoCalcAll(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", CStr(34)) -
            TotalShohizeiDenpyoCalcAll(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", CStr(35)) +
            RoundDown(TotalShohizeiDenpyoCalcAll(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", CStr(36)) * 0.05D, 0)

        'ハ
        shzShanaiFhyo22("KazeiUriageRateKbn") = False

        'ニ
        shzShanaiFhyo22("Fhyo2_2Kingaku8A") =
            TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku",
                                    KazeiShiireKazeiKbn, ippanZeiritsuKbn3) +
            TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku",
                                    KazeiShiireKazeiKbn, ippanZeiritsuKbn3) +
            TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku",
                                    KazeiShiireKazeiKbn, ippanZeiritsuKbn3) -
            TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku",
                                    TaikaHenkanKazeiHikazeiKazeiKbn, ippanZeiritsuKbn3) -
            TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku",
                                    TaikaHenkanKazeiHikazeiKazeiKbn, ippanZeiritsuKbn3) -
            TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku",
                                    TaikaHenkanKazeiHikazeiKazeiKbn, ippanZeiritsuKbn3)
        shzShanaiFhyo22("Fhyo2_2Kingaku8AKbn") = True

        shzShanaiFhyo22("Fhyo2_2Kingaku8B") =
            TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku",
                                    KazeiShiireKazeiKbn, ippanZeiritsuKbn5) +
            TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku",
                                    KazeiShiireKazeiKbn, ippanZeiritsuKbn5) +
            TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku",
                                    KazeiShiireKazeiKbn, ippanZeiritsuKbn5) -
            TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku",
                                    TaikaHenkanKazeiHikazeiKazeiKbn, ippanZeiritsuKbn5) -
            TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku",
                                    TaikaHenkanKazeiHikazeiKazeiKbn, ippanZeiritsuKbn5) -
            TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku",
                                    TaikaHenkanKazeiHikazeiKazeiKbn, ippanZeiritsuKbn5)
        shzShanaiFhyo22("Fhyo2_2Kingaku8BKbn") = True

        ' 8C uses the same formula as Fhyo2Kingaku8, so the two always agree.
        shzShanaiFhyo22("Fhyo2_2Kingaku8C") =
            TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku",
                                    KazeiShiireKazeiKbn, ippanZeiritsuKbn8) +
            TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku",
                                    KazeiShiireKazeiKbn, ippanZeiritsuKbn8) +
            TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku",
                                    KazeiShiireKazeiKbn, ippanZeiritsuKbn8) -
            TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku",
                                    TaikaHenkanKazeiHikazeiKazeiKbn, ippanZeiritsuKbn8) -
            TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku",
                                    TaikaHenkanKazeiHikazeiKazeiKbn, ippanZeiritsuKbn8) -
            TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku",
                                    TaikaHenkanKazeiHikazeiKazeiKbn, ippanZeiritsuKbn8)
        shzShanaiFhyo22("Fhyo2_2Kingaku8CKbn") = True

        If basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("0") OrElse
           basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("3") Then

            ' At 3%, the tax column is added without scaling, and inclusive amounts are
            ' multiplied by 3/103. Example: 1,030,000 inclusive gives 30,000.
            shzShanaiFhyo22("Fhyo2_2Kingaku9A") =
                RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku",
                                                  KazeiShiireKazeiKbn, ippanZeiritsuKbn3) * 3 / 103, 0) +
                TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku",
                                        KazeiShiireKazeiKbn, ippanZeiritsuKbn3) -
                (RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku",
                                                   TaikaHenkanKazeiHikazeiKazeiKbn, ippanZeiritsuKbn3) * 3 / 103, 0) +
                 TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku",
                                         TaikaHenkanKazeiHikazeiKazeiKbn, ippanZeiritsuKbn3))

            ' At 5%, inclusive amounts are multiplied by 4/105 and tax amounts by 0.8.
            ' Example: 1,050,000 inclusive gives 40,000, and 50,000 of tax gives 40,000.
            shzShanaiFhyo22("Fhyo2_2Kingaku9B") =
                RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku",
                                                  KazeiShiireKazeiKbn, ippanZeiritsuKbn5) * 4 / 105, 0) +
                RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku",
                                                  KazeiShiireKazeiKbn, ippanZeiritsuKbn5) * 0.8D, 0) -
                (RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku",
                                                   TaikaHenkanKazeiHikazeiKazeiKbn, ippanZeiritsuKbn5) * 4 / 105, 0) +
                 RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku",
                                                   TaikaHenkanKazeiHikazeiKazeiKbn, ippanZeiritsuKbn5) * 0.8D, 0))

            ' 9C repeats the schedule 2 per-column formula, so it equals Fhyo2Kingaku9 for methods
            ' "0" and "3".
            shzShanaiFhyo22("Fhyo2_2Kingaku9C") =
                RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku",
                                                  KazeiShiireKazeiKbn, ippanZeiritsuKbn8) * 6.3D / 108, 0) +
                RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku",
                                                  KazeiShiireKazeiKbn, ippanZeiritsuKbn8) * 6.3D / 8, 0) -
                (RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku",
                                                   TaikaHenkanKazeiHikazeiKazeiKbn, ippanZeiritsuKbn8) * 6.3D / 108, 0) +
                 RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku",
                                                   TaikaHenkanKazeiHikazeiKazeiKbn, ippanZeiritsuKbn8) * 6.3D / 8, 0))

        ElseIf basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("1") OrElse
               basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("2") Then

            ' Summed at 3%: example 1,000,000 exclusive + 1,030,000 inclusive + 30,000 tax =
            ' 2,060,000, times 3/103, gives 60,000.
            shzShanaiFhyo22("Fhyo2_2Kingaku9A") =
                RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku",
                                                   KazeiShiireKazeiKbn, ippanZeiritsuKbn3) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku",
                                                   KazeiShiireKazeiKbn, ippanZeiritsuKbn3) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku",
                                                   KazeiShiireKazeiKbn, ippanZeiritsuKbn3)) * 3 / 103, 0) -
                RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku",
                                                   TaikaHenkanKazeiHikazeiKazeiKbn, ippanZeiritsuKbn3) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku",
                                                   TaikaHenkanKazeiHikazeiKazeiKbn, ippanZeiritsuKbn3) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku",
                                                   TaikaHenkanKazeiHikazeiKazeiKbn, ippanZeiritsuKbn3)) * 3 / 103, 0)

            ' Summed at 5% uses 4/105. Example: 2,100,000 gross gives 80,000.
            shzShanaiFhyo22("Fhyo2_2Kingaku9B") =
                RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku",
                                                   KazeiShiireKazeiKbn, ippanZeiritsuKbn5) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku",
                                                   KazeiShiireKazeiKbn, ippanZeiritsuKbn5) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku",
                                                   KazeiShiireKazeiKbn, ippanZeiritsuKbn5)) * 4 / 105, 0) -
                RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku",
                                                   TaikaHenkanKazeiHikazeiKazeiKbn, ippanZeiritsuKbn5) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku",
                                                   TaikaHenkanKazeiHikazeiKazeiKbn, ippanZeiritsuKbn5) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku",
                                                   TaikaHenkanKazeiHikazeiKazeiKbn, ippanZeiritsuKbn5)) * 4 / 105, 0)

            shzShanaiFhyo22("Fhyo2_2Kingaku9C") =
                RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku",
                                                   KazeiShiireKazeiKbn, ippanZeiritsuKbn8) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku",
                                                   KazeiShiireKazeiKbn, ippanZeiritsuKbn8) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku",
                                                   KazeiShiireKazeiKbn, ippanZeiritsuKbn8)) * 6.3D / 108, 0) -
                RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku",
                                                   TaikaHenkanKazeiHikazeiKazeiKbn, ippanZeiritsuKbn8) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku",
                                                   TaikaHenkanKazeiHikazeiKazeiKbn, ippanZeiritsuKbn8) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku",
                                                   TaikaHenkanKazeiHikazeiKazeiKbn, ippanZeiritsuKbn8)) * 6.3D / 108, 0)

        End If

        If RoundDown(NDec(shzShanaiFhyo22("Fhyo2_2Kingaku8A")) * 3 / 103, 0) =
           NDec(shzShanaiFhyo22("Fhyo2_2Kingaku9A")) Then
            shzShanaiFhyo22("Fhyo2_2Kingaku9AKbn") = False
        Else
            shzShanaiFhyo22("Fhyo2_2Kingaku9AKbn") = True
        End If
        ' The 5% check uses 4/105. Example: an 8B of 1,050,000 gives 40,000.
        If RoundDown(NDec(shzShanaiFhyo22("Fhyo2_2Kingaku8B")) * 4 / 105, 0) =
           NDec(shzShanaiFhyo22("Fhyo2_2Kingaku9B")) Then
            shzShanaiFhyo22("Fhyo2_2Kingaku9BKbn") = False
        Else
            shzShanaiFhyo22("Fhyo2_2Kingaku9BKbn") = True
        End If
        If RoundDown(NDec(shzShanaiFhyo22("Fhyo2_2Kingaku8C")) * 6.3D / 108, 0) =
           NDec(shzShanaiFhyo22("Fhyo2_2Kingaku9C")) Then
            shzShanaiFhyo22("Fhyo2_2Kingaku9CKbn") = False
        Else
            shzShanaiFhyo22("Fhyo2_2Kingaku9CKbn") = True
        End If

        'ホ
        shzShanaiFhyo22("Fhyo2_2Kingaku10A") =
            TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku",
                                    KazeiKamotsuKazeiKbn, ippanZeiritsuKbn3) +
            RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku",
                                              KazeiKamotsuKazeiKbn, ippanZeiritsuKbn3) * 3 / 103, 0) +
            TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku",
                                    KazeiKamotsuKokuzeiKazeiKbn, ippanZeiritsuKbn3)

        ' At 5%, the tax column is scaled by 0.8 and inclusive amounts by 4/105, while the
        ' KazeiKamotsuKokuzeiKazeiKbn tax column is added unscaled, as it is for 10A and 10C.
        ' Example: 50,000 of tax gives 40,000.
        shzShanaiFhyo22("Fhyo2_2Kingaku10B") =
            RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku",
                                              KazeiKamotsuKazeiKbn, ippanZeiritsuKbn5) * 0.8D, 0) +
            RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku",
                                              KazeiKamotsuKazeiKbn, ippanZeiritsuKbn5) * 4 / 105, 0) +
            TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku",
                                    KazeiKamotsuKokuzeiKazeiKbn, ippanZeiritsuKbn5)

        ' 10C uses the same three terms as the schedule 2 Fhyo2Kingaku10, so the two agree.
        shzShanaiFhyo22("Fhyo2_2Kingaku10C") =
            RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku",
                                              KazeiKamotsuKazeiKbn, ippanZeiritsuKbn8) * 6.3D / 8, 0) +
            RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku",
                                              KazeiKamotsuKazeiKbn, ippanZeiritsuKbn8) * 6.3D / 108, 0) +
            TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku",
                                    KazeiKamotsuKokuzeiKazeiKbn, ippanZeiritsuKbn8)

        'チ
        If basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("0") OrElse
           basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("3") Then

            ' Per-column at 3%: the inclusive column is times 3/103 and the tax column is added
            ' unscaled. Example: 1,030,000 inclusive gives 30,000.
            shzShanaiFhyo22("Fhyo2_2Kingaku11A") =
                RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku",
                                                  TanaoroshiShisanChoseiKazeiKbn, ippanZeiritsuKbn3) * 3 / 103, 0) +
                TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku",
                                        TanaoroshiShisanChoseiKazeiKbn, ippanZeiritsuKbn3)

            ' Per-column at 5%: example 1,050,000 inclusive gives 40,000, and 50,000 of tax gives
            ' 40,000, for 80,000.
            shzShanaiFhyo22("Fhyo2_2Kingaku11B") =
                RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku",
                                                  TanaoroshiShisanChoseiKazeiKbn, ippanZeiritsuKbn5) * 4 / 105, 0) +
                RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku",
                                                  TanaoroshiShisanChoseiKazeiKbn, ippanZeiritsuKbn5) * 0.8D, 0)

            ' 11C equals the schedule 2 Fhyo2Kingaku11 under the same method.
            shzShanaiFhyo22("Fhyo2_2Kingaku11C") =
                RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku",
                                                  TanaoroshiShisanChoseiKazeiKbn, ippanZeiritsuKbn8) * 6.3D / 108, 0) +
                RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku",
                                                  TanaoroshiShisanChoseiKazeiKbn, ippanZeiritsuKbn8) * 6.3D / 8, 0)

        ElseIf basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("1") OrElse
               basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("2") Then

            shzShanaiFhyo22("Fhyo2_2Kingaku11A") =
                RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku",
                                                   TanaoroshiShisanChoseiKazeiKbn, ippanZeiritsuKbn3) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku",
                                                   TanaoroshiShisanChoseiKazeiKbn, ippanZeiritsuKbn3) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku",
                                                   TanaoroshiShisanChoseiKazeiKbn, ippanZeiritsuKbn3)) * 3 / 103, 0)

            ' Summed at 5% with 4/105. Example: 1,050,000 gross gives 40,000.
            shzShanaiFhyo22("Fhyo2_2Kingaku11B") =
                RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku",
                                                   TanaoroshiShisanChoseiKazeiKbn, ippanZeiritsuKbn5) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku",
                                                   TanaoroshiShisanChoseiKazeiKbn, ippanZeiritsuKbn5) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku",
                                                   TanaoroshiShisanChoseiKazeiKbn, ippanZeiritsuKbn5)) * 4 / 105, 0)

            ' Summed at 8%, identical to the summed Fhyo2Kingaku11.
            shzShanaiFhyo22("Fhyo2_2Kingaku11C") =
                RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku",
                                                   TanaoroshiShisanChoseiKazeiKbn, ippanZeiritsuKbn8) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku",
                                                   TanaoroshiShisanChoseiKazeiKbn, ippanZeiritsuKbn8) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku",
                                                   TanaoroshiShisanChoseiKazeiKbn, ippanZeiritsuKbn8)) * 6.3D / 108, 0)

        End If

        ' The sum includes 2D and 3D but not 6D. Example: 1A 1,000,000 + 1B 0 + 1C 1,500,000 + 2D
        ' 150,000 + 3D 0 gives 2,650,000.
        kingaku1A = NDec(shzShanaiFhyo22("Fhyo2_2Kingaku1A")) +
                    NDec(shzShanaiFhyo22("Fhyo2_2Kingaku1B")) +
                    NDec(shzShanaiFhyo22("Fhyo2_2Kingaku1C")) +
                    NDec(shzShanaiFhyo22("Fhyo2_2Kingaku2D")) +
                    NDec(shzShanaiFhyo22("Fhyo2_2Kingaku3D"))

        ' Example: 2,650,000 plus a 6D of 50,000 gives a kingaku7D of 2,700,000, so the ratio is
        ' about 0.9815.
        kingaku7D = kingaku1A + NDec(shzShanaiFhyo22("Fhyo2_2Kingaku6D"))

        '案分率
        If kingaku7D <> 0 Then
            ' ritsuD1 is reused again, this time for the schedule 2-2 ratio. The schedule 2
            ' ratio is no longer needed because kanpuHantei was already decided.
            ritsuD1 = kingaku1A / kingaku7D
        Else
            ' A zero kingaku7D gives ratio 0, as on schedule 2, so only the kingaku7D <= 0 branch
            ' can set the refund flag.
            ritsuD1 = 0
        End If

        Dim kanpuHantei2 As Boolean = False

        ' The second call sees "1" on the base row and the schedule 2-2 amounts already written
        ' above, so it can return a different answer from the first call.
        shzBaseRow("FuhyoYoshikiKbn") = "1"
        is8Per5OkuOver = DirectCast(InstanceUtil.ExcuteInstanceMethod(obj2, "Is8Per5OkuOver", shzUserContext, shzTableData, shzTableData, shzTableData, shzTableData), Boolean)
        ' The original setting is restored right after the second call. The base table merged into
        ' ShzBaseDs and into the IppanAll input therefore carries the restored value.
        shzBaseRow("FuhyoYoshikiKbn") = fuhyoYoshikiKbnBackUp
        obj2 = Nothing

        ' Same test as on schedule 2, with the 2-2 totals. Example: a kingaku1A of 2,650,000 and a
        ' ratio of about 0.9815 set the flag when the threshold call returned False.
        If Not is8Per5OkuOver AndAlso 0 < kingaku1A Then
            If 0.95D <= ritsuD1 OrElse kingaku7D <= 0 Then
                kanpuHantei2 = True
            End If
        End If

        '還付を不可と確定している場合には、控除不足額を設定しない
        If kanpuHantei2 OrElse Not zaiKomonsakiInfoData.M_CmmKomonsakiInfo(0).ShirekojoAnbunKbn Then
            ' As on schedule 2, the zeroing branch is tested first and writes explicit zeros to
            ' all six refund columns.
            shzShanaiFhyo22("Fhyo2_2Kingaku14A") = 0D
            shzShanaiFhyo22("Fhyo2_2Kingaku14B") = 0D
            shzShanaiFhyo22("Fhyo2_2Kingaku14C") = 0D
            shzShanaiFhyo22("Fhyo2_2Kingaku15A") = 0D
            shzShanaiFhyo22("Fhyo2_2Kingaku15B") = 0D
            shzShanaiFhyo22("Fhyo2_2Kingaku15C") = 0D

        ElseIf basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("0") OrElse
               basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("3") Then

            '消費税額　控除不足額（還付）の計算
            shzShanaiFhyo22("Fhyo2_2Kingaku14A") =
                RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(40), ippanZeiritsuKbn3) * 3 / 103, 0) +
                TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(40), ippanZeiritsuKbn3) -
                (RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(41), ippanZeiritsuKbn3) * 3 / 103, 0) +
                 TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(41), ippanZeiritsuKbn3)) +
                (RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(45), ippanZeiritsuKbn3) * 3 / 103, 0) +
                 TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(45), ippanZeiritsuKbn3)) +
                TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(46), ippanZeiritsuKbn3) +
                (RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(74), ippanZeiritsuKbn3) * 3 / 103, 0) +
                 TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(74), ippanZeiritsuKbn3))

            ' Per-column at 5%: codes 40, 45 and 74 are added, code 41 is subtracted, and code 46
            ' tax is added unscaled. Example: 1,050,000 inclusive plus 50,000 of tax for code 40
            ' gives 40,000 + 40,000 = 80,000.
            shzShanaiFhyo22("Fhyo2_2Kingaku14B") =
                RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(40), ippanZeiritsuKbn5) * 4 / 105, 0) +
                RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(40), ippanZeiritsuKbn5) * 0.8D, 0) -
                (RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(41), ippanZeiritsuKbn5) * 4 / 105, 0) +
                 RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(41), ippanZeiritsuKbn5) * 0.8D, 0)) +
                (RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(45), ippanZeiritsuKbn5) * 4 / 105, 0) +
                 RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(45), ippanZeiritsuKbn5) * 0.8D, 0)) +
                TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(46), ippanZeiritsuKbn5) +
                (RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(74), ippanZeiritsuKbn5) * 4 / 105, 0) +
                 RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(74), ippanZeiritsuKbn5) * 0.8D, 0))

            ' 14C repeats the schedule 2 Fhyo2Kingaku14 per-column formula, so the two match when
            ' both refund branches are taken.
            shzShanaiFhyo22("Fhyo2_2Kingaku14C") =
                RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(40), ippanZeiritsuKbn8) * 6.3D / 108, 0) +
                RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(40), ippanZeiritsuKbn8) * 6.3D / 8, 0) -
                (RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(41), ippanZeiritsuKbn8) * 6.3D / 108, 0) +
                 RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(41), ippanZeiritsuKbn8) * 6.3D / 8, 0)) +
                (RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(45), ippanZeiritsuKbn8) * 6.3D / 108, 0) +
                 RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(45), ippanZeiritsuKbn8) * 6.3D / 8, 0)) +
                TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(46), ippanZeiritsuKbn8) +
                (RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(74), ippanZeiritsuKbn8) * 6.3D / 108, 0) +
                 RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(74), ippanZeiritsuKbn8) * 6.3D / 8, 0))

            shzShanaiFhyo22("Fhyo2_2Kingaku15A") =
                RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(60), ippanZeiritsuKbn3) * 3 / 103, 0) +
                TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(60), ippanZeiritsuKbn3) -
                (RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(61), ippanZeiritsuKbn3) * 3 / 103, 0) +
                 TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(61), ippanZeiritsuKbn3)) +
                (RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(65), ippanZeiritsuKbn3) * 3 / 103, 0) +
                 TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(65), ippanZeiritsuKbn3)) +
                TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(66), ippanZeiritsuKbn3) +
                (RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(76), ippanZeiritsuKbn3) * 3 / 103, 0) +
                 TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(76), ippanZeiritsuKbn3))

            ' At 5%, code 60 inclusive is times 4/105 and its tax times 0.8, and code 66 tax is
            ' added unscaled.
            shzShanaiFhyo22("Fhyo2_2Kingaku15B") =
                RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(60), ippanZeiritsuKbn5) * 4 / 105, 0) +
                RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(60), ippanZeiritsuKbn5) * 0.8D, 0) -
                (RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(61), ippanZeiritsuKbn5) * 4 / 105, 0) +
                 RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(61), ippanZeiritsuKbn5) * 0.8D, 0)) +
                (RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(65), ippanZeiritsuKbn5) * 4 / 105, 0) +
                 RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(65), ippanZeiritsuKbn5) * 0.8D, 0)) +
                TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(66), ippanZeiritsuKbn5) +
                (RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(76), ippanZeiritsuKbn5) * 4 / 105, 0) +
                 RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(76), ippanZeiritsuKbn5) * 0.8D, 0))

            ' 15C equals Fhyo2Kingaku15 for methods "0" and "3".
            shzShanaiFhyo22("Fhyo2_2Kingaku15C") =
                RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(60), ippanZeiritsuKbn8) * 6.3D / 108, 0) +
                RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(60), ippanZeiritsuKbn8) * 6.3D / 8, 0) -
                (RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(61), ippanZeiritsuKbn8) * 6.3D / 108, 0) +
                 RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(61), ippanZeiritsuKbn8) * 6.3D / 8, 0)) +
                (RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(65), ippanZeiritsuKbn8) * 6.3D / 108, 0) +
                 RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(65), ippanZeiritsuKbn8) * 6.3D / 8, 0)) +
                TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(66), ippanZeiritsuKbn8) +
                (RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(76), ippanZeiritsuKbn8) * 6.3D / 108, 0) +
                 RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(76), ippanZeiritsuKbn8) * 6.3D / 8, 0))

        ElseIf basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("1") OrElse
               basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("2") Then

            ' For the summed method, codes 45 and 46 keep the per-column and unscaled
            ' treatment, the same as in the other branch.
            shzShanaiFhyo22("Fhyo2_2Kingaku14A") =
                RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(40), ippanZeiritsuKbn3) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", CStr(40), ippanZeiritsuKbn3) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(40), ippanZeiritsuKbn3)) * 3 / 103, 0) -
                RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(41), ippanZeiritsuKbn3) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", CStr(41), ippanZeiritsuKbn3) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(41), ippanZeiritsuKbn3)) * 3 / 103, 0) +
                RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(45), ippanZeiritsuKbn3) * 3 / 103, 0) +
                TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(45), ippanZeiritsuKbn3) +
                TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(46), ippanZeiritsuKbn3) +
                RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(74), ippanZeiritsuKbn3) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", CStr(74), ippanZeiritsuKbn3) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(74), ippanZeiritsuKbn3)) * 3 / 103, 0)

            ' Summed at 5%: codes 40, 41 and 74 are summed gross and times 4/105. Example:
            ' 2,100,000 gross for code 40 gives 80,000.
            shzShanaiFhyo22("Fhyo2_2Kingaku14B") =
                RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(40), ippanZeiritsuKbn5) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", CStr(40), ippanZeiritsuKbn5) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(40), ippanZeiritsuKbn5)) * 4 / 105, 0) -
                RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(41), ippanZeiritsuKbn5) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", CStr(41), ippanZeiritsuKbn5) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(41), ippanZeiritsuKbn5)) * 4 / 105, 0) +
                RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(45), ippanZeiritsuKbn5) * 4 / 105, 0) +
                RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(45), ippanZeiritsuKbn5) * 0.8D, 0) +
                TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(46), ippanZeiritsuKbn5) +
                RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(74), ippanZeiritsuKbn5) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", CStr(74), ippanZeiritsuKbn5) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(74), ippanZeiritsuKbn5)) * 4 / 105, 0)

            ' 14C summed mirrors the schedule 2 summed Fhyo2Kingaku14.
            shzShanaiFhyo22("Fhyo2_2Kingaku14C") =
                RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(40), ippanZeiritsuKbn8) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", CStr(40), ippanZeiritsuKbn8) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(40), ippanZeiritsuKbn8)) * 6.3D / 108, 0) -
                RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(41), ippanZeiritsuKbn8) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", CStr(41), ippanZeiritsuKbn8) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(41), ippanZeiritsuKbn8)) * 6.3D / 108, 0) +
                RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(45), ippanZeiritsuKbn8) * 6.3D / 108, 0) +
                RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(45), ippanZeiritsuKbn8) * 6.3D / 8, 0) +
                TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(46), ippanZeiritsuKbn8) +
                RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(74), ippanZeiritsuKbn8) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", CStr(74), ippanZeiritsuKbn8) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(74), ippanZeiritsuKbn8)) * 6.3D / 108, 0)

            shzShanaiFhyo22("Fhyo2_2Kingaku15A") =
                RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(60), ippanZeiritsuKbn3) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", CStr(60), ippanZeiritsuKbn3) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(60), ippanZeiritsuKbn3)) * 3 / 103, 0) -
                RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(61), ippanZeiritsuKbn3) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", CStr(61), ippanZeiritsuKbn3) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(61), ippanZeiritsuKbn3)) * 3 / 103, 0) +
                RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(65), ippanZeiritsuKbn3) * 3 / 103, 0) +
                TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(65), ippanZeiritsuKbn3) +
                TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(66), ippanZeiritsuKbn3) +
                RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(76), ippanZeiritsuKbn3) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", CStr(76), ippanZeiritsuKbn3) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(76), ippanZeiritsuKbn3)) * 3 / 103, 0)

            shzShanaiFhyo22("Fhyo2_2Kingaku15B") =
                RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(60), ippanZeiritsuKbn5) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", CStr(60), ippanZeiritsuKbn5) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(60), ippanZeiritsuKbn5)) * 4 / 105, 0) -
                RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(61), ippanZeiritsuKbn5) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", CStr(61), ippanZeiritsuKbn5) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(61), ippanZeiritsuKbn5)) * 4 / 105, 0) +
                RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(65), ippanZeiritsuKbn5) * 4 / 105, 0) +
                RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(65), ippanZeiritsuKbn5) * 0.8D, 0) +
                TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(66), ippanZeiritsuKbn5) +
                RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(76), ippanZeiritsuKbn5) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", CStr(76), ippanZeiritsuKbn5) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(76), ippanZeiritsuKbn5)) * 4 / 105, 0)

            ' 15C summed matches the schedule 2 summed Fhyo2Kingaku15.
            shzShanaiFhyo22("Fhyo2_2Kingaku15C") =
                RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(60), ippanZeiritsuKbn8) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", CStr(60), ippanZeiritsuKbn8) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(60), ippanZeiritsuKbn8)) * 6.3D / 108, 0) -
                RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(61), ippanZeiritsuKbn8) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", CStr(61), ippanZeiritsuKbn8) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(61), ippanZeiritsuKbn8)) * 6.3D / 108, 0) +
                RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(65), ippanZeiritsuKbn8) * 6.3D / 108, 0) +
                RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(65), ippanZeiritsuKbn8) * 6.3D / 8, 0) +
                TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(66), ippanZeiritsuKbn8) +
                RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(76), ippanZeiritsuKbn8) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", CStr(76), ippanZeiritsuKbn8) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(76), ippanZeiritsuKbn8)) * 6.3D / 108, 0)

        End If

        ' These six flags are set to False on every run, whatever the method or refund result.
        shzShanaiFhyo22("Fhyo2_2Kingaku20AKbn") = False
        shzShanaiFhyo22("Fhyo2_2Kingaku20BKbn") = False
        shzShanaiFhyo22("Fhyo2_2Kingaku20CKbn") = False
        shzShanaiFhyo22("Fhyo2_2Kingaku21AKbn") = False
        shzShanaiFhyo22("Fhyo2_2Kingaku21BKbn") = False
        shzShanaiFhyo22("Fhyo2_2Kingaku21CKbn") = False

        shzShanaiFhyo22("Fhyo2_2Kingaku22A") =
            RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(37), ippanZeiritsuKbn3) +
                       TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", CStr(37), ippanZeiritsuKbn3) +
                       TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(37), ippanZeiritsuKbn3)) * 3 / 103, 0)
        ' At 5% with 4/105. Example: 1,050,000 gross gives 40,000.
        shzShanaiFhyo22("Fhyo2_2Kingaku22B") =
            RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(37), ippanZeiritsuKbn5) +
                       TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", CStr(37), ippanZeiritsuKbn5) +
                       TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(37), ippanZeiritsuKbn5)) * 4 / 105, 0)
        ' 22C uses the same formula as Fhyo2Kingaku22.
        shzShanaiFhyo22("Fhyo2_2Kingaku22C") =
            RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(37), ippanZeiritsuKbn8) +
                       TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", CStr(37), ippanZeiritsuKbn8) +
                       TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(37), ippanZeiritsuKbn8)) * 6.3D / 108, 0)

        '様式１
        Dim shzShanaiFhyo1 As DataRow = shzTableData.Tables("T_Shz8perFhyo1Ippan").Rows(0)

        If basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("0") OrElse
           basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("1") Then

            ' Example: 1,030,000 inclusive gives 1,000,000, plus 234,567 exclusive, for 1,234,567,
            ' which is cut to 1,234,000.
            shzShanaiFhyo1("Fhyo1Kingaku1A") =
                RoundDown(
                    RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku",
                                                      KazeiUriageKazeiKbn6Shu, ippanZeiritsuKbn3) * 100 / 103, 0) +
                    TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku",
                                            KazeiUriageKazeiKbn6Shu, ippanZeiritsuKbn3), -3)

            ' Same as 1A with 100/105. Example: 1,050,000 inclusive plus 2,345 exclusive gives
            ' 1,002,345, cut to 1,002,000.
            shzShanaiFhyo1("Fhyo1Kingaku1B") =
                RoundDown(
                    RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku",
                                                      KazeiUriageKazeiKbn6Shu, ippanZeiritsuKbn5) * 100 / 105, 0) +
                    TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku",
                                            KazeiUriageKazeiKbn6Shu, ippanZeiritsuKbn5), -3)

            ' Same as 1A with 100/108. The inner truncation to units happens before the thousands
            ' cut.
            shzShanaiFhyo1("Fhyo1Kingaku1C") =
                RoundDown(
                    RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku",
                                                      KazeiUriageKazeiKbn6Shu, ippanZeiritsuKbn8) * 100 / 108, 0) +
                    TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku",
                                            KazeiUriageKazeiKbn6Shu, ippanZeiritsuKbn8), -3)

            ' Tax at 3% is computed on the inclusive column alone: divided by 103/100, cut to the
            ' thousand, times 0.03 and truncated, plus the tax column unscaled. The exclusive
            ' column is not part of this amount. Example: 1,030,000 inclusive gives 30,000, plus
            ' 6,000 of tax, for 36,000.
            shzShanaiFhyo1("Fhyo1Kingaku2A") =
                RoundDown(
                    RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku",
                                                      KazeiUriageKazeiKbn6Shu, ippanZeiritsuKbn3) * 100 / 103, -3) * 0.03D, 0) +
                TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku",
                                        KazeiUriageKazeiKbn6Shu, ippanZeiritsuKbn3)
            shzShanaiFhyo1("Fhyo1Kingaku2AKbn") = True

            ' At 5%: example 1,050,000 inclusive gives 1,000,000, times 0.04 is 40,000, and 50,000
            ' of tax times 4/5 adds 40,000, for 80,000.
            shzShanaiFhyo1("Fhyo1Kingaku2B") =
                RoundDown(
                    RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku",
                                                      KazeiUriageKazeiKbn6Shu, ippanZeiritsuKbn5) * 100 / 105, -3) * 0.04D, 0) +
                RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku",
                                                  KazeiUriageKazeiKbn6Shu, ippanZeiritsuKbn5) * 4 / 5, 0)
            shzShanaiFhyo1("Fhyo1Kingaku2BKbn") = True

            ' At 8%: example 1,080,000 inclusive gives 1,000,000, times 0.063 is 63,000, and
            ' 80,000 of tax times 6.3/8 adds 63,000, for 126,000.
            shzShanaiFhyo1("Fhyo1Kingaku2C") =
                RoundDown(
                    RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku",
                                                      KazeiUriageKazeiKbn6Shu, ippanZeiritsuKbn8) * 100 / 108, -3) * 0.063D, 0) +
                RoundDown(TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku",
                                                  KazeiUriageKazeiKbn6Shu, ippanZeiritsuKbn8) * 6.3D / 8, 0)
            shzShanaiFhyo1("Fhyo1Kingaku2CKbn") = True

        ElseIf basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("2") OrElse
               basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("3") Then

            shzShanaiFhyo1("Fhyo1Kingaku1A") =
                RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku",
                                                   KazeiUriageKazeiKbn6Shu, ippanZeiritsuKbn3) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku",
                                                   KazeiUriageKazeiKbn6Shu, ippanZeiritsuKbn3) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku",
                                                   KazeiUriageKazeiKbn6Shu, ippanZeiritsuKbn3)) * 100 / 103, -3)

            ' Summed at 5%. Example: 2,100,000 gross gives 2,000,000.
            shzShanaiFhyo1("Fhyo1Kingaku1B") =
                RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku",
                                                   KazeiUriageKazeiKbn6Shu, ippanZeiritsuKbn5) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku",
                                                   KazeiUriageKazeiKbn6Shu, ippanZeiritsuKbn5) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku",
                                                   KazeiUriageKazeiKbn6Shu, ippanZeiritsuKbn5)) * 100 / 105, -3)

            ' Summed at 8%. Example: 2,160,000 gross gives 2,000,000.
            shzShanaiFhyo1("Fhyo1Kingaku1C") =
                RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku",
                                                   KazeiUriageKazeiKbn6Shu, ippanZeiritsuKbn8) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku",
                                                   KazeiUriageKazeiKbn6Shu, ippanZeiritsuKbn8) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku",
                                                   KazeiUriageKazeiKbn6Shu, ippanZeiritsuKbn8)) * 100 / 108, -3)

            shzShanaiFhyo1("Fhyo1Kingaku2AKbn") = False
            shzShanaiFhyo1("Fhyo1Kingaku2BKbn") = False
            shzShanaiFhyo1("Fhyo1Kingaku2CKbn") = False
        End If

        shzShanaiFhyo1("Fhyo1Kingaku1AKbn") = False
        shzShanaiFhyo1("Fhyo1Kingaku1BKbn") = False
        shzShanaiFhyo1("Fhyo1Kingaku1CKbn") = False

        shzShanaiFhyo1("Fhyo1Kingaku3AKbn") = False
        shzShanaiFhyo1("Fhyo1Kingaku3BKbn") = False
        shzShanaiFhyo1("Fhyo1Kingaku3CKbn") = False

        shzShanaiFhyo1("Fhyo1Kingaku4AKbn") = False
        shzShanaiFhyo1("Fhyo1Kingaku4BKbn") = False
        shzShanaiFhyo1("Fhyo1Kingaku4CKbn") = False

        ' Returns tax at 3% is the gross three-column total times 3/103, truncated. Example:
        ' 103,000 gives 3,000.
        shzShanaiFhyo1("Fhyo1Kingaku5A") =
            RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku",
                                               TaikaHenkanKazeiKbn6Shu, ippanZeiritsuKbn3) +
                       TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku",
                                               TaikaHenkanKazeiKbn6Shu, ippanZeiritsuKbn3) +
                       TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku",
                                               TaikaHenkanKazeiKbn6Shu, ippanZeiritsuKbn3)) * 3 / 103, 0)

        ' At 5% the factor is 4/105. Example: 105,000 gives 4,000.
        shzShanaiFhyo1("Fhyo1Kingaku5B") =
            RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku",
                                               TaikaHenkanKazeiKbn6Shu, ippanZeiritsuKbn5) +
                       TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku",
                                               TaikaHenkanKazeiKbn6Shu, ippanZeiritsuKbn5) +
                       TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku",
                                               TaikaHenkanKazeiKbn6Shu, ippanZeiritsuKbn5)) * 4 / 105, 0)

        shzShanaiFhyo1("Fhyo1Kingaku5C") =
            RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku",
                                               TaikaHenkanKazeiKbn6Shu, ippanZeiritsuKbn8) +
                       TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku",
                                               TaikaHenkanKazeiKbn6Shu, ippanZeiritsuKbn8) +
                       TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku",
                                               TaikaHenkanKazeiKbn6Shu, ippanZeiritsuKbn8)) * 6.3D / 108, 0)

        ' Code 70 uses the same gross-sum rounding at each rate. Example: 1,030,000 at 3% gives
        ' 30,000.
        shzShanaiFhyo1("Fhyo1Kingaku6A") =
            RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(70), ippanZeiritsuKbn3) +
                       TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", CStr(70), ippanZeiritsuKbn3) +
                       TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(70), ippanZeiritsuKbn3)) * 3 / 103, 0)

        shzShanaiFhyo1("Fhyo1Kingaku6B") =
            RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(70), ippanZeiritsuKbn5) +
                       TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", CStr(70), ippanZeiritsuKbn5) +
                       TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(70), ippanZeiritsuKbn5)) * 4 / 105, 0)

        shzShanaiFhyo1("Fhyo1Kingaku6C") =
            RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(70), ippanZeiritsuKbn8) +
                       TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", CStr(70), ippanZeiritsuKbn8) +
                       TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(70), ippanZeiritsuKbn8)) * 6.3D / 108, 0)

        shzShanaiFhyo1("Fhyo1Kingaku11BKbn") = False
        shzShanaiFhyo1("Fhyo1Kingaku11CKbn") = False
        shzShanaiFhyo1("Fhyo1Kingaku12BKbn") = False
        shzShanaiFhyo1("Fhyo1Kingaku12CKbn") = False

        '申告書
        Dim shinkokushoIppanData As DataRow = shzTableData.Tables("T_Shz8perShinkokushoIppan").Rows(0)

        ' A value of -1 leaves the ShinkokushoKbn already on the row unchanged.
        If shinkokushoKbn <> -1 Then
            ' The integer is written as text through NStr. Any value other than -1, including 0,
            ' overwrites the column.
            shinkokushoIppanData("ShinkokushoKbn") = NStr(shinkokushoKbn)
        End If

        shinkokushoIppanData("IppanKingaku1Kbn") = False
        If fuhyoYoshikiKbnBackUp.Equals("0") Then
            shinkokushoIppanData("IppanKingaku1") = NDec(shzShanaiFhyo1("Fhyo1Kingaku1C"))
            shinkokushoIppanData("IppanKingaku2") = NDec(shzShanaiFhyo1("Fhyo1Kingaku2C"))
            '消費税額(2)
            If basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("0") OrElse
               basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("1") Then
                shinkokushoIppanData("IppanKingaku2Kbn") = True
            ElseIf basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("2") OrElse
                   basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("3") Then
                shinkokushoIppanData("IppanKingaku2Kbn") = False
            End If

            ' Recomputed with the same expression as Fhyo1Kingaku5C instead of being read from the
            ' row, so the two always agree.
            shinkokushoIppanData("IppanKingaku5") =
                RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku",
                                                   TaikaHenkanKazeiKbn6Shu, ippanZeiritsuKbn8) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku",
                                                   TaikaHenkanKazeiKbn6Shu, ippanZeiritsuKbn8) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku",
                                                   TaikaHenkanKazeiKbn6Shu, ippanZeiritsuKbn8)) * 6.3D / 108, 0)
            ' Recomputed from code 70 at 8%, matching Fhyo1Kingaku6C.
            shinkokushoIppanData("IppanKingaku6") =
                RoundDown((TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", CStr(70), ippanZeiritsuKbn8) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", CStr(70), ippanZeiritsuKbn8) +
                           TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", CStr(70), ippanZeiritsuKbn8)) * 6.3D / 108, 0)
        Else
            ' Example: 1A 1,234,000 + 1B 1,002,000 + 1C 2,000,000 gives 4,236,000.
            shinkokushoIppanData("IppanKingaku1") =
                NDec(shzShanaiFhyo1("Fhyo1Kingaku1A")) +
                NDec(shzShanaiFhyo1("Fhyo1Kingaku1B")) +
                NDec(shzShanaiFhyo1("Fhyo1Kingaku1C"))
            ' Summed from the stored schedule 1 tax columns, so for methods "2" and "3" the total
            ' comes from values this method did not compute.
            shinkokushoIppanData("IppanKingaku2") =
                NDec(shzShanaiFhyo1("Fhyo1Kingaku2A")) +
                NDec(shzShanaiFhyo1("Fhyo1Kingaku2B")) +
                NDec(shzShanaiFhyo1("Fhyo1Kingaku2C"))
            shinkokushoIppanData("IppanKingaku2Kbn") = False
        End If
        shinkokushoIppanData("IppanKingaku3Kbn") = False
        shinkokushoIppanData("IppanKingaku4Kbn") = False
        shinkokushoIppanData("IppanKingaku5Kbn") = False
        shinkokushoIppanData("IppanKingaku6Kbn") = False
        shinkokushoIppanData("IppanKingaku10") =
            TotalShohizeiDenpyoCalcAll(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", CStr(81))
        shinkokushoIppanData("IppanKingaku15Kbn") = False
        shinkokushoIppanData("IppanKingaku16Kbn") = False
        shinkokushoIppanData("IppanKingaku17Kbn") = False
        shinkokushoIppanData("IppanKingaku18Kbn") = False
        shinkokushoIppanData("IppanKingaku21") =
            TotalShohizeiDenpyoCalcAll(totalShohizeiDenpyoKekkaInfoData, "SonotaKingakku", CStr(82))

        ' Only values "0" to "3" set these two flags. They are always opposite to each other.
        If basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("0") OrElse
           basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("1") Then

            '法１_特例（優）
            shinkokushoIppanData("TokureiYuko") = True
            '法２_特例（劣）
            shinkokushoIppanData("TokureiMuko") = False
        ElseIf basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("2") OrElse
               basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn.Equals("3") Then
            '法１_特例（優）
            shinkokushoIppanData("TokureiYuko") = False
            '法２_特例（劣）
            shinkokushoIppanData("TokureiMuko") = True
        End If

        '控除税額計算方法区分
        If kanpuHantei2 = False AndAlso zaiKomonsakiInfoData.M_CmmKomonsakiInfo(0).ShirekojoAnbunKbn Then
            ' Only the schedule 2-2 flag kanpuHantei2 decides this value. The schedule 2 flag
            ' kanpuHantei plays no part. "1" means no refund flag with ShirekojoAnbunKbn True.
            shinkokushoIppanData("KoujoZeigakuCalc") = "1"
        ElseIf kanpuHantei2 = False AndAlso zaiKomonsakiInfoData.M_CmmKomonsakiInfo(0).ShirekojoAnbunKbn = False Then
            ' "2": no refund flag and ShirekojoAnbunKbn False.
            shinkokushoIppanData("KoujoZeigakuCalc") = "2"
        Else
            ' "3" whenever kanpuHantei2 is True, whatever ShirekojoAnbunKbn holds.
            shinkokushoIppanData("KoujoZeigakuCalc") = "3"
        End If

        '基準期間の課税売上高
        If 0 < firstTimeData.M_ZaiZenkiZenzenkiShohizeigaku.Count Then
            ' Only the first prior-period row is used. Example: KazeiUriagedaka 48,000,000 plus
            ' YushutuUriagedaka 2,000,000 gives 50,000,000.
            shinkokushoIppanData("KijunkikanKazeiuriage") =
                firstTimeData.M_ZaiZenkiZenzenkiShohizeigaku(0).KazeiUriagedaka +
                firstTimeData.M_ZaiZenkiZenzenkiShohizeigaku(0).YushutuUriagedaka
        End If

        shinkokushoIppanData("KazeiHyojun3PKingakuKbn") = False
        shinkokushoIppanData("KazeiHyojun4PKingakuKbn") = False
        shinkokushoIppanData("KazeiHyojun6_3PKingakuKbn") = False
        ' These fields are reset on every run, so values from an earlier calculation held in
        ' the base data do not reach IppanAll. Amount fields are reset to DBNull and text
        ' fields to an empty string.
        shinkokushoIppanData("KazeiHyojunBlankKbn") = String.Empty
        shinkokushoIppanData("KazeiHyojunBlankKingaku") = DBNull.Value
        shinkokushoIppanData("Shohizei3PKingakuKbn") = False
        shinkokushoIppanData("Shohizei4PKingakuKbn") = False
        shinkokushoIppanData("Shohizei6_3PKingakuKbn") = False
        shinkokushoIppanData("ShohizeiBlankKingaku") = DBNull.Value
        shinkokushoIppanData("ChihoShohizei4PKingakuKbn") = False
        shinkokushoIppanData("ChihoShohizei6_3PKingakuKbn") = False

        ' This merge happens before IppanAll, so ShzBaseDs holds the base table as this method
        ' left it, with FuhyoYoshikiKbn restored. It does not hold a table returned by
        ' IppanAll.
        zaiShHonsokuCalcDs.ShzBaseDs.Merge(shzTableData.Tables(TableNameShzBase))

        ' The same variable now names the DataAccess assembly for the same SubSystemVersion. obj2
        ' was created earlier from the BusinessLogic name, so moving this line up would load
        ' ShzCommonLogic from the wrong assembly.
        shzBaseDllNm = $"Shz.DataAccess{shzUserContext.SubSystemVersion}.dll"
        obj = InstanceUtil.CreateInstance(shzBaseDllNm, "ShzCalcLogic")

        Dim shzShanaiKingakuSet As DataSet
        ' A fresh DataSet is built so that IppanAll receives only the tables merged below, not
        ' everything in shzTableData.
        shzShanaiKingakuSet = New DataSet
        ' The base table is merged with its restored FuhyoYoshikiKbn, together with the four
        ' schedule tables written above.
        shzShanaiKingakuSet.Merge(shzTableData.Tables(TableNameShzBase))
        shzShanaiKingakuSet.Merge(shzTableData.Tables("T_Shz8perFhyo2Ippan"))
        shzShanaiKingakuSet.Merge(shzTableData.Tables("T_Shz8perFhyo2_2Ippan"))
        shzShanaiKingakuSet.Merge(shzTableData.Tables("T_Shz8perFhyo1Ippan"))
        shzShanaiKingakuSet.Merge(shzTableData.Tables("T_Shz8perShinkokushoIppan"))
        ' The client table is added as well, so IppanAll receives M_CmmKomonsakiInfo beside the
        ' schedule tables.
        shzShanaiKingakuSet.Merge(zaiKomonsakiInfoData.M_CmmKomonsakiInfo)

        ' The returned DataSet replaces the local one. If it lacks one of the four table
        ' names, that Merge receives Nothing.
        shzShanaiKingakuSet = CType(InstanceUtil.ExcuteInstanceMethod(obj, "IppanAll", shzUserContext, shzShanaiKingakuSet), DataSet)

        ' Each result data set is filled from the table IppanAll returned, so these hold
        ' IppanAll's values rather than the ones computed in this method.
        zaiShHonsokuCalcDs.Shz8perFhyo2Ds.Merge(shzShanaiKingakuSet.Tables("T_Shz8perFhyo2Ippan"))
        zaiShHonsokuCalcDs.Shz8perFhyo22Ds.Merge(shzShanaiKingakuSet.Tables("T_Shz8perFhyo2_2Ippan"))
        zaiShHonsokuCalcDs.Shz8perFhyo1Ds.Merge(shzShanaiKingakuSet.Tables("T_Shz8perFhyo1Ippan"))
        zaiShHonsokuCalcDs.Shz8perShinkokushoIppanDs.Merge(shzShanaiKingakuSet.Tables("T_Shz8perShinkokushoIppan"))

        ' Nothing from the loaded assemblies is used after this point. The rest works only on the
        ' result container.
        obj = Nothing

        ' The override applies only when the caller asks for tax-amount output and the
        ' client's KazeiKbn is "0". In every other case the IppanAll values are returned
        ' unchanged.
        If isZeigakuOutput Then

            ' Row 0 of the client table is read once more. Both conditions must hold for the
            ' override.
            If zaiKomonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn.Equals("0") Then
                ' The override writes into the result container after IppanAll, so no later step
                ' recalculates it. The value is the gross all-rate sales minus the gross all-rate
                ' returns, with no division by a rate. Example: 2,160,000 of sales minus 108,000
                ' of returns gives 2,052,000. shzTableData and ShzBaseDs are not changed.
                zaiShHonsokuCalcDs.Shz8perFhyo22Ds.Tables("T_Shz8perFhyo2_2Ippan").Rows(0)("Fhyo2_2Kingaku1A") =
                    TotalShohizeiDenpyoCalcAll(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", KazeiUriageKazeiKbn6Shu) +
                    TotalShohizeiDenpyoCalcAll(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", KazeiUriageKazeiKbn6Shu) +
                    TotalShohizeiDenpyoCalcAll(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", KazeiUriageKazeiKbn6Shu) -
                    TotalShohizeiDenpyoCalcAll(totalShohizeiDenpyoKekkaInfoData, "ZeikomiKingaku", TaikaHenkanKazeiKbn6Shu) -
                    TotalShohizeiDenpyoCalcAll(totalShohizeiDenpyoKekkaInfoData, "ZeinukiKingaku", TaikaHenkanKazeiKbn6Shu) -
                    TotalShohizeiDenpyoCalcAll(totalShohizeiDenpyoKekkaInfoData, "ZeigakuKingaku", TaikaHenkanKazeiKbn6Shu)
                zaiShHonsokuCalcDs.Shz8perFhyo22Ds.Tables("T_Shz8perFhyo2_2Ippan").Rows(0)("Fhyo2_2Kingaku1B") = 0D
                zaiShHonsokuCalcDs.Shz8perFhyo22Ds.Tables("T_Shz8perFhyo2_2Ippan").Rows(0)("Fhyo2_2Kingaku1C") = 0D
            End If

        End If

        Return zaiShHonsokuCalcDs

    End Function

End Class
