Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports Jalnorex.Ixvorio.Zai.Sh.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports Jalnorex.Ixvorio.Zai.Sp.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.DataAccess

''' <summary>
''' The stored procedures and functions of db/routines.sql, through the DACs that call them, on vouchers each test
''' writes with ZaiShiwakeDenpyoDac: the seeded client (NaibuID 1, fiscal year 2026-04 .. 2027-03, accounts 1 cash,
''' 5 sales with taxable sales 10 at rate 5 (10%), 6 purchases with taxable purchases 40) where a routine needs its
''' accounts, each test in a month of its own; NaibuID 921 for the journal counts.
''' </summary>
<Collection("Database")>
Public Class RoutineTests

    Private Const JimushoID As String = "0001"
    Private Shared nextSerial As Integer = 9000

    Private Shared Function Context() As UserContextData
        Dim user As New UserContextData() With {.JimushoID = JimushoID, .SubSystemID = "Zai"}
        user.User.UserID = "zai01"
        user.Komonsaki.NaibuID = 1
        user.Komonsaki.FromJigyoNendo = New Date(2026, 4, 1)
        user.Komonsaki.ToJigyoNendo = New Date(2027, 3, 31)
        Return user
    End Function

    ''' <summary>Writes one voucher: debit account kari, credit account kashi, the amount and the tax category of each side.</summary>
    Private Shared Function Voucher(ByVal naibuID As Integer, ByVal day As Date, ByVal kari As Integer, ByVal kashi As Integer, ByVal kingaku As Decimal,
                                    Optional ByVal kariKazei As Integer = 0, Optional ByVal kashiKazei As Integer = 0,
                                    Optional ByVal kessanKbn As String = "0", Optional ByVal deleted As Boolean = False,
                                    Optional ByVal tekiyo As String = "") As Integer
        nextSerial += 1
        Dim ds As New ZaiShiwakeDenpyoData()
        Dim row = ds.M_ZaiShiwakeDenpyo.NewM_ZaiShiwakeDenpyoRow()
        row.JimushoID = JimushoID
        row.NaibuID = naibuID
        row.SerialNumber = nextSerial
        row.DeleteKbn = deleted
        row.KessanKbn = kessanKbn
        row.DenpyoDate = day
        row.KariKamokuNaibuID = kari
        row.KashiKamokuNaibuID = kashi
        row.KariKazeiKbn = kariKazei
        row.KashiKazeiKbn = kashiKazei
        row.KariZeiritsuKbn = If(kariKazei = 0, "0", "5")
        row.KashiZeiritsuKbn = If(kashiKazei = 0, "0", "5")
        row.KariInputKbn = "0"
        row.KashiInputKbn = "0"
        row.Kingaku = kingaku
        row.Tekiyo = tekiyo
        ds.M_ZaiShiwakeDenpyo.AddM_ZaiShiwakeDenpyoRow(row)
        Call New ZaiShiwakeDenpyoDac().InsertInfo(ds, UserID:="zai01")
        Return nextSerial
    End Function

    <Fact>
    Public Sub ShiwakeMaisuCountCountsEachPeriodOfTheGuide()
        Voucher(921, New Date(2026, 4, 3), 1, 5, 100)
        Voucher(921, New Date(2026, 4, 30), 1, 5, 100, kessanKbn:="1")
        Voucher(921, New Date(2026, 5, 2), 1, 5, 100, deleted:=True)
        Voucher(921, New Date(2027, 3, 31), 1, 5, 100, kessanKbn:="2")
        Dim periods As New CZaiTsukisuExpansionData()
        For tsukisu As Integer = 1 To 16
            Dim month As Integer = If(tsukisu = 13, 12, If(tsukisu > 13, tsukisu - 1, tsukisu))
            Dim from As Date = New Date(2026, 4, 1).AddMonths(month - 1)
            periods.C_ZaiTsukisuExpansion.AddC_ZaiTsukisuExpansionRow(from, from.AddMonths(1).AddDays(-1), 1, from.Month, True, True, tsukisu, tsukisu, False, False)
        Next

        Dim rows = New ZaiShiwakeDenpyoDac().ShiwakeMaisuCount(JimushoID, 921, periods).Tables("M_ZaiShiwakeMaisu").Rows
        Dim counts = rows.Cast(Of DataRow)().Select(Function(r) String.Format("{0}/{1}/{2}", r("ShiwakeCount"), r("GetujiKessanShiwakeCount"), r("DeleteCount"))).ToArray()

        Assert.Equal(16, counts.Length)
        Assert.Equal({"1/1/0", "0/0/1"}, counts.Take(2).ToArray())
        ' March holds the settlement voucher's date, but only the settlement month (13) counts it.
        Assert.Equal({"0/0/0", "1/0/0"}, {counts(11), counts(12)})
    End Sub

    <Fact>
    Public Sub ShohizeiDenpyoShukeiTotalsTheTaxOfTheMonthsLeavingOutTheErrorVouchers()
        ' February 2027 (month 2, as the screens pass it): a sale of 1,100 with its tax, a returned sale of 110 and a sale set aside as an error.
        Voucher(1, New Date(2027, 2, 3), 1, 5, 1100, kashiKazei:=10)
        Voucher(1, New Date(2027, 2, 4), 5, 1, 110, kariKazei:=10)
        Dim errorSerial As Integer = Voucher(1, New Date(2027, 2, 5), 1, 5, 5500, kashiKazei:=10)
        Call New ZaiShiwakeDenpyoDac().UpdateShiwakeZeigaku(JimushoID, 1)

        Dim result = DirectCast(New ZaiShShohizeiCalcLogicDac().GetShohizeiDenpyoShukei(Context(), 2, 2, errorSerial.ToString()), CZaiTotalShohizeiDenpyoKekkaInfoData)

        Dim sales = result.C_ZaiTotalShohizeiDenpyoKekkaInfo.Single(Function(r) r.KazeiKbn = 10)
        ' Entered with their tax in (InputKbn 0): the amounts with tax only, none under the kept-apart amounts or tax, the net and tax after the move.
        Assert.Equal({990D, 0D, 0D, 900D, 90D}, {sales.ZeikomiKingaku, sales.ZeinukiKingaku, sales.ZeigakuKingaku, sales.FurikaegozeinukiKingaku, sales.FurikaeshohizeiKingaku})
    End Sub

    <Fact>
    Public Sub ZandakaCalcStoresTheMonthlyTotalsOfTheJournal()
        ' Month 10 (January 2027): purchases of 700 and 300 paid in cash.
        Voucher(1, New Date(2027, 1, 10), 6, 1, 700)
        Voucher(1, New Date(2027, 1, 20), 6, 1, 300)

        Call New ZaiFw2ZandakaCalcLogicDac().ZandakaCalc(Context(), 1, 13, 0, 0, 1, 0)

        Dim purchases = DirectCast(New ZaiKamokuZandakaDac().SelectInfo(JimushoID, 1, 6, "1"), ZaiKamokuZandakaData).M_ZaiKamokuZandaka.Single()
        Dim cash = DirectCast(New ZaiKamokuZandakaDac().SelectInfo(JimushoID, 1, 1, "1"), ZaiKamokuZandakaData).M_ZaiKamokuZandaka.Single()
        Assert.Equal(1000D, purchases.KarikataHasseiGaku10)
        Assert.Equal(1000D, cash.KashikataHasseiGaku10KessanNashi)
    End Sub

    <Fact>
    Public Sub AnEnteredVoucherGetsANumberAndIsRestoredIntoTheJournal()
        Dim entry As New ZaiSwTempResultData()
        Dim row = entry.ZaiShiwakeDenpyoTemp.T_ZaiShiwakeDenpyoTemp.NewT_ZaiShiwakeDenpyoTempRow()
        row.JimushoID = JimushoID
        row.NaibuID = 1
        row.DenpyoKanriNumber = -1
        row.DeleteKbn = False
        row.KessanKbn = "0"
        row.DenpyoDate = New Date(2026, 12, 7)
        row.KariKamokuNaibuID = 6
        row.KashiKamokuNaibuID = 1
        row.Kingaku = 4321
        entry.ZaiShiwakeDenpyoTemp.T_ZaiShiwakeDenpyoTemp.AddT_ZaiShiwakeDenpyoTempRow(row)

        Call New ZaiSwTempResultDac().WriteData(Context(), entry)
        Assert.True(row.DenpyoKanriNumber > 0)

        Dim written = New ZaiBunsanControlDac().AbnormalEndRestore(Context(), "zai01", 0).Tables(0).Rows
        Dim serial As Integer = CInt(written(written.Count - 1)("SerialNumber"))
        Dim journal = DirectCast(New ZaiShiwakeDenpyoDac().SelectInfo(JimushoID, 1, serial), ZaiShiwakeDenpyoData).M_ZaiShiwakeDenpyo.Single()
        Assert.Equal({4321D, 6D}, {journal.Kingaku, CDec(journal.KariKamokuNaibuID)})
    End Sub

    <Fact>
    Public Sub IkkatsuChikanShowsTheReplacementAndWritesItOnlyWhenCommitted()
        ' Month 9 (December 2026): a fee paid in cash, moved to purchases.
        Dim serial As Integer = Voucher(1, New Date(2026, 12, 20), 7, 1, 800)
        Dim replace As New ZaiSpIkkatsuChikanResultData() With {.KiKbn = 1, .FromTsuki = 9, .ToTsuki = 9,
            .BeforeKamokuCode = 741, .AfterKamokuCode = 611, .SerialNumber = serial.ToString()}

        Dim preview = New ZaiSpIkkatsuChikanResultDac().IkkatsuChikan(Context(), replace, 1)
        Assert.Equal(6, preview.C_ZaiTannitsuInfo.Single().KariKamokuNaibuID)
        Dim stored = Function() DirectCast(New ZaiShiwakeDenpyoDac().SelectInfo(JimushoID, 1, serial), ZaiShiwakeDenpyoData).M_ZaiShiwakeDenpyo.Single().KariKamokuNaibuID
        Assert.Equal(7, stored())

        Call New ZaiSpIkkatsuChikanResultDac().IkkatsuChikan(Context(), replace, 0)
        Assert.Equal(6, stored())
    End Sub

    <Fact>
    Public Sub DenpyoSearchFindsTheVouchersMeetingEveryCondition()
        ' Month 8 (November 2026): only the first voucher is a fee, in the month, with "taxi" in its text.
        Dim found As Integer = Voucher(1, New Date(2026, 11, 4), 7, 1, 500, tekiyo:="taxi fare")
        Voucher(1, New Date(2026, 11, 5), 7, 1, 600, tekiyo:="parking")
        Voucher(1, New Date(2026, 11, 6), 6, 1, 700, tekiyo:="taxi")
        Voucher(1, New Date(2026, 10, 30), 7, 1, 800, tekiyo:="taxi")
        Dim conditions As New ZaiFw2SearchJyokenData()
        conditions.InitSearchData()
        conditions.DenpyoDateYearFrom = 2026 : conditions.DenpyoDateMonthFrom = 11 : conditions.DenpyoDateDayFrom = 1
        conditions.DenpyoDateYearTo = 2026 : conditions.DenpyoDateMonthTo = 11 : conditions.DenpyoDateDayTo = 30
        conditions.KariKamokuCodeFrom = 741 : conditions.KariKamokuCodeTo = 741
        conditions.Tekiyo1 = "taxi"

        Dim result = DirectCast(New ZaiFw2DenpyoSearchDac().DenpyoSearch(Context(), conditions, False, False, "0"), CZaiShiwakeSearchKekkaInfoData)

        Assert.Equal({found}, result.C_ZaiShiwakeSearchKekkaInfo.Select(Function(r) r.SerialNumber).ToArray())
    End Sub

End Class
