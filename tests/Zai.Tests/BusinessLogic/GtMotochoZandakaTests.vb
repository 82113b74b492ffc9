' Checks the ledger's running balance in two ways. The first test works end to end: it writes
' accounts, vouchers and an output-style row through the DACs and reads them back with
' GetMotochoList. The other two hand rows they build themselves to the private SetGamenZandaka
' through reflection, with no stored procedure involved. Those isolated tests share NewContext,
' LogicData and AddRow, so each of their rows sits in office 0001, client 1, month count 1 and
' input kind "0". Whatever a test writes to the database is restored or deleted in its Finally
' block, and the Database collection keeps these tests from running in parallel with others in
' that collection.
Imports System.Reflection
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Gt.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Gt.Data

Namespace BusinessLogic

    ''' <summary>
    ''' The running balance of the general ledger (ZaiGtMotochoLogic, 046): through GetMotochoList for
    ''' vouchers of the seeded client; and, in its step SetGamenZandaka called directly (the ledger the
    ''' stored procedure gives has no split tax lines), the tax line split off a tax-excluded entry,
    ''' which folds into its entry's line, except in the ledger of the tax account itself (the element
    ''' KaribaraiShohizei, written here to M_ZaiYosoShikibetsu and removed at the end).
    ''' </summary>
    <Collection("Database")>
    Public Class GtMotochoZandakaTests

        ''' <summary>
        ''' The office key for the context, for every row built here and for each cleanup delete.
        ''' </summary>
        Private Const JimushoID As String = "0001"
        ''' <summary>
        ''' Both account keys exist only in the in-memory master that LogicData builds; the isolated
        ''' tests never write them to the database.
        ''' </summary>
        Private Const Keihi As Integer = 9201
        ''' <summary>
        ''' LogicData gives this account YosoKbn "199", the same YosoKbn as the element row that the
        ''' tax-account test inserts, and that value is the only link the shown code makes between
        ''' the two.
        ''' </summary>
        Private Const Karibarai As Integer = 9202

        ''' <summary>
        ''' This context sets client internal ID 1 and no fiscal-year dates; the end-to-end test
        ''' adds those dates to its own copy.
        ''' </summary>
        Private Shared Function NewContext() As UserContextData
            Dim context As New UserContextData() With {.JimushoID = JimushoID, .SubSystemID = "Zai"}
            context.Komonsaki.NaibuID = 1
            Return context
        End Function

        ''' <summary>
        ''' SetGamenZandaka sees exactly two accounts from this in-memory master: Keihi under
        ''' YosoKbn "P1" and Karibarai under "199", both with KariKashiKbn "0".
        ''' </summary>
        Private Shared Function LogicData() As ZaiGtMotochoLogicData
            Dim kamoku As New ZaiKanjoKamokuData()
            For Each k As Object() In New Object()() {New Object() {Keihi, "P1"}, New Object() {Karibarai, "199"}}
                Dim row As DataRow = kamoku.M_ZaiKanjoKamoku.NewRow()
                row("JimushoID") = JimushoID
                row("NaibuID") = 1
                row("KamokuNaibuID") = k(0)
                ' Internal ID and code are the same number, matching AddRow, which writes both
                ' JiKamokuNaibuID and JiKamokuCode from one value.
                row("KamokuCode") = k(0)
                row("KariKashiKbn") = "0"
                row("YosoKbn") = k(1)
                kamoku.M_ZaiKanjoKamoku.Rows.Add(row)
            Next
            Return New ZaiGtMotochoLogicData() With {.SyoriKbn = 1, .MotoRuikeiKbn = True, .ZaiKanjoKamoku = kamoku}
        End Function

        ''' <summary>
        ''' Appends one row shaped like a result row. The optional flag marks a tax line split off a
        ''' tax-excluded entry, and in these tests rows with the same account and serial belong to
        ''' one entry.
        ''' </summary>
        Private Shared Sub AddRow(ByVal ds As CZaiMotochoResultData, ByVal kamoku As Integer, ByVal syubetsu As Integer, ByVal serial As Integer,
                                  ByVal kari As Decimal, ByVal kashi As Decimal, Optional ByVal isSeparation As Boolean = False)
            Dim row As DataRow = ds.C_ZaiMotochoResult.NewRow()
            row("JiKamokuNaibuID") = kamoku
            row("JiKamokuCode") = kamoku
            row("Tsukisuu") = 1
            row("Syubetsu") = syubetsu
            row("SerialNumber") = serial
            row("JiInputKbn") = "0"
            row("MotoKariKingaku") = kari
            row("MotoKashiKingaku") = kashi
            row("IsZeinukiSeparation") = isSeparation
            ds.C_ZaiMotochoResult.Rows.Add(row)
        End Sub

        Private Shared Function Zandaka(ByVal logicData As ZaiGtMotochoLogicData, ByVal ds As CZaiMotochoResultData) As CZaiMotochoResultData
            ' The method is looked up by name only, so a rename makes GetMethod return Nothing and
            ' an added overload makes it throw AmbiguousMatchException.
            Dim method As MethodInfo = GetType(ZaiGtMotochoLogic).GetMethod("SetGamenZandaka", BindingFlags.NonPublic Or BindingFlags.Instance)
            ' Arguments follow the private method's parameter order: context, 1, an empty
            ' selection, the logic data and the rows. Any exception thrown inside arrives wrapped
            ' in TargetInvocationException.
            Return DirectCast(method.Invoke(New ZaiGtMotochoLogic(), New Object() {NewContext(), 1, New ZaiGtMotochoData(), logicData, ds}), CZaiMotochoResultData)
        End Function

        ''' <summary>
        ''' The cash ledger of April: sales of 1,000 into cash, then 300 paid back out of it. Each voucher
        ''' line carries the balance after it (1,000, then 700). Accounts and vouchers are written through
        ''' the program's DACs (keys 9211-9212, 9221-9222) and removed at the end.
        ''' </summary>
        <Fact>
        Public Sub LedgerLinesCarryTheRunningBalance()
            ' Fixed keys let the Finally block delete exactly these accounts and vouchers by key.
            Const Genkin As Integer = 9211
            Const Uriage As Integer = 9212
            Dim kamoku As New ZaiKanjoKamokuData()
            ' Genkin gets KariKashiKbn "0" and Uriage "1". The expected 1,000 then 700 count a
            ' debit to Genkin as raising its balance.
            For Each k As Object() In New Object()() {New Object() {Genkin, "0"}, New Object() {Uriage, "1"}}
                Dim row As DataRow = kamoku.M_ZaiKanjoKamoku.NewRow()
                ' Each listed flag column is given 0, so none of them is left DBNull when the row
                ' is inserted.
                For Each name As String In New String() {"KubunHenkoKbn", "TotalGyoKbn", "TotalLevelKbn", "BumonShiyoKbn", "ProjectShiyoKbn", "KazeiKbn", "GokeiTenkiKbn",
                                                         "HojoShiyoKbn", "SpaceHojoShiyoKbn", "HojoNameTenkiKbn", "HojoMeisaiOutputKbn", "ShuyoChangeKbn"}
                    row(name) = 0
                Next
                row("JimushoID") = JimushoID
                row("NaibuID") = 1
                row("KamokuNaibuID") = k(0)
                row("ShiyoKbn") = "1"
                row("KamokuCode") = k(0)
                row("KamokuCodeChar") = CStr(k(0))
                row("KamokuName") = "K" & CStr(k(0))
                row("HyojiName") = "K" & CStr(k(0))
                row("YosoKbn") = "0"
                row("KariKashiKbn") = k(1)
                row("BSPLKbn") = "0"
                row("TotalHyoKbn") = "0"
                row("TotalSeifuKbn") = "0"
                row("ShukeisakiNaibuID") = 0
                kamoku.M_ZaiKanjoKamoku.Rows.Add(row)
            Next
            Dim shiwake As New ZaiShiwakeDenpyoData()
            ' Voucher 9221 debits Genkin 1,000 against Uriage on 4/10, and 9222 debits Uriage 300
            ' against Genkin on 4/20, so both fall in April.
            For Each v As Object() In New Object()() {New Object() {9221, #4/10/2026#, Genkin, Uriage, 1000D}, New Object() {9222, #4/20/2026#, Uriage, Genkin, 300D}}
                Dim row As DataRow = shiwake.M_ZaiShiwakeDenpyo.NewRow()
                row("JimushoID") = JimushoID
                row("NaibuID") = 1
                row("SerialNumber") = v(0)
                row("DenpyoNumber") = v(0)
                row("DeleteKbn") = False
                row("KessanKbn") = "0"
                row("DenpyoDate") = v(1)
                row("KariKamokuNaibuID") = v(2)
                row("KariHojoNaibuID") = 0
                row("KashiKamokuNaibuID") = v(3)
                row("KashiHojoNaibuID") = 0
                row("Kingaku") = v(4)
                shiwake.M_ZaiShiwakeDenpyo.Rows.Add(row)
            Next
            Dim style As New ZaiOutputStyleData()
            Dim s As DataRow = style.M_ZaiOutputStyle.NewRow()
            s("JimushoID") = JimushoID
            s("NaibuID") = 1
            s("MotoRuikeiKbn") = True
            style.M_ZaiOutputStyle.Rows.Add(s)
            ' The seed's own row of the client is set aside while the test's row stands.
            Dim seeded As DataSet = New ZaiOutputStyleDac().SelectInfo(JimushoID, 1)
            Assert.Equal(2, New ZaiKanjoKamokuDac().InsertInfo(kamoku))
            Try
                Assert.Equal(2, New ZaiShiwakeDenpyoDac().InsertInfo(shiwake))
                ' The seeded style row is deleted only once the vouchers are in, and it is written
                ' back from the copy read above.
                Call New ZaiOutputStyleDac().DeleteInfo(JimushoID, 1)
                Assert.Equal(1, New ZaiOutputStyleDac().InsertInfo(style))
                Dim context = NewContext()
                ' The fiscal year runs from April 2026 to March 2027 and closes on 3/31, so month
                ' 4 of term 1 is April, the month of both vouchers.
                context.Komonsaki.FromJigyoNendo = #4/1/2026#
                context.Komonsaki.ToJigyoNendo = #3/31/2027#
                context.Komonsaki.ShimebiMonth = 3
                context.Komonsaki.ShimebiDay = 31
                ' Term 1, months 4 to 4, with the account range Genkin to Genkin, limits the
                ' ledger to the cash account.
                Dim shiji As New ZaiGtMotochoData() With {.KiKbn = 1, .TsukiFrom = 4, .TsukiTo = 4, .OutPutKamoku = 1, .JiKamokuCodeFrom = Genkin, .JiKamokuCodeTo = Genkin}

                Dim result = New ZaiGtMotochoLogic().GetMotochoList(context, 1, 1, 40, shiji)

                ' Only rows of Syubetsu 10 are compared, and any other kind of row in the result
                ' is ignored. AddRow below uses the same 10 for entry lines.
                Dim lines = result.C_ZaiMotochoResult.Where(Function(r) r.Syubetsu = 10).ToArray()
                ' Genkin is new and has only these two vouchers, so the balance is 0 + 1,000 =
                ' 1,000, then 1,000 − 300 = 700, in date order.
                Assert.Equal(New Decimal() {1000D, 700D}, lines.Select(Function(r) r.Zandaka).ToArray())
            Finally
                ' Cleanup removes the test's style row before writing the seeded copy back, and
                ' deletes the vouchers before the accounts they name.
                Call New ZaiOutputStyleDac().DeleteInfo(JimushoID, 1)
                Call New ZaiOutputStyleDac().InsertInfo(seeded)
                Call New ZaiShiwakeDenpyoDac().DeleteInfo(JimushoID, 1, 9221)
                Call New ZaiShiwakeDenpyoDac().DeleteInfo(JimushoID, 1, 9222)
                Call New ZaiKanjoKamokuDac().DeleteInfo(JimushoID, 1, Genkin)
                Call New ZaiKanjoKamokuDac().DeleteInfo(JimushoID, 1, Uriage)
            End Try
        End Sub

        ''' <summary>An expense of 1,000 with 100 tax split off it: one line of 1,100 in the expense ledger.</summary>
        <Fact>
        Public Sub SplitTaxLineFoldsIntoItsEntryLine()
            Dim ds As New CZaiMotochoResultData()
            ' The entry line is a debit of 1,000 on Keihi with serial 5.
            AddRow(ds, Keihi, 10, 5, 1000D, 0D)
            ' The split tax line has the same account and serial plus the flag. Folded together
            ' they give 1,000 + 100 = 1,100, which is also the balance after that one line.
            AddRow(ds, Keihi, 10, 5, 100D, 0D, True)

            Dim result = Zandaka(LogicData(), ds)

            ' Assert.Single shows that the flagged 100 does not stay as a second line.
            Assert.Single(result.C_ZaiMotochoResult)
            Assert.Equal(1100D, result.C_ZaiMotochoResult(0).MotoKariKingaku)
            Assert.Equal(1100D, result.C_ZaiMotochoResult(0).Zandaka)
        End Sub

        ''' <summary>The ledger of the tax-paid account keeps the split tax lines as its own lines.</summary>
        <Fact>
        Public Sub TaxAccountLedgerKeepsItsSplitTaxLines()
            ' The element row has to be in the database, so it goes in through its DAC, while the
            ' accounts still come from LogicData in memory.
            Dim yoso As New ZaiYosoShikibetsuData()
            Dim y As DataRow = yoso.M_ZaiYosoShikibetsu.NewRow()
            y("JimushoID") = JimushoID
            y("NaibuID") = 1
            y("YosoShikibetsuID") = "KaribaraiShohizei"
            y("KamokuKbn") = "0"
            y("YosoKbn") = "199"
            yoso.M_ZaiYosoShikibetsu.Rows.Add(y)
            Assert.Equal(1, New ZaiYosoShikibetsuDac().InsertInfo(yoso))
            Try
                Dim ds As New CZaiMotochoResultData()
                AddRow(ds, Karibarai, 10, 5, 100D, 0D, True)
                ' Both rows are flagged but carry serials 5 and 6, so each is its own entry. On
                ' the tax account they stay as lines, giving 100, then 100 + 80 = 180.
                AddRow(ds, Karibarai, 10, 6, 80D, 0D, True)

                Dim result = Zandaka(LogicData(), ds)

                Assert.Equal(New Decimal() {100D, 180D}, result.C_ZaiMotochoResult.Select(Function(r) r.Zandaka).ToArray())
            Finally
                ' The delete is keyed on office, KamokuKbn "0", the element ID and YosoKbn "199",
                ' the values inserted above; NaibuID is not part of this key.
                Call New ZaiYosoShikibetsuDac().DeleteInfo(JimushoID, "0", "KaribaraiShohizei", "199")
            End Try
        End Sub

    End Class

End Namespace
