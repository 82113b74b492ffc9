' Seeds accounts, a summary account and journal vouchers for client 1 of office 0001 through the
' DACs, then checks the balances that come back. The first test reads computed month balances
' through ZaiFw2ZandakaLogic; the second recalculates and stores them through
' ZaiFw2ZandakaCalcLogic on an open connection. AddKamoku and AddShiwake only fill typed dataset
' rows, so each test must pass its dataset to the matching DAC's InsertInfo before any balance is
' asked for.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic

Namespace BusinessLogic

    ''' <summary>
    ''' Account and summary balances of the seeded client (ZaiFw2ZandakaLogic.GetKamokuZandakaInfo and
    ''' GetGokeiKamokuZandakaInfo, 031, through the SQL functions of db/routines.sql) after journal rows
    ''' written through the program's own DACs. Keys 9100-9199 are this test's own accounts and vouchers.
    ''' </summary>
    <Collection("Database")>
    Public Class Fw2ZandakaTests

        Private Const JimushoID As String = "0001"
        Private Const NaibuID As Integer = 1
        ''' <summary>
        ''' Internal ID of the summary account; Genkin and Yokin name it as their ShukeisakiNaibuID,
        ''' so their balances add up under it.
        ''' </summary>
        Private Const Gokei As Integer = 9100
        Private Const Genkin As Integer = 9101
        Private Const Yokin As Integer = 9102
        Private Const Uriage As Integer = 9103
        Private Const Shiire As Integer = 9110
        Private Const Kaikake As Integer = 9111

        ''' <summary>
        ''' Builds one account row whose code, code text and names all come from the internal ID, so
        ''' 9101 becomes code 9101, "9101" and "K9101"; kariKashiKbn "0" is used here for debit-side
        ''' accounts and "1" for credit-side ones.
        ''' </summary>
        Private Shared Sub AddKamoku(ByVal ds As ZaiKanjoKamokuData, ByVal kamokuNaibuID As Integer, ByVal kariKashiKbn As String, ByVal shukeisakiNaibuID As Integer)
            Dim row As DataRow = ds.M_ZaiKanjoKamoku.NewRow()
            ' Sets each of these flag columns to 0 before the row is filled, so every one of them
            ' has a value when the DAC inserts it.
            For Each name As String In New String() {"KubunHenkoKbn", "TotalGyoKbn", "TotalLevelKbn", "BumonShiyoKbn", "ProjectShiyoKbn", "KazeiKbn", "GokeiTenkiKbn",
                                                     "HojoShiyoKbn", "SpaceHojoShiyoKbn", "HojoNameTenkiKbn", "HojoMeisaiOutputKbn", "ShuyoChangeKbn"}
                row(name) = 0
            Next
            row("JimushoID") = JimushoID
            row("NaibuID") = NaibuID
            row("KamokuNaibuID") = kamokuNaibuID
            row("ShiyoKbn") = "1"
            row("KamokuCode") = kamokuNaibuID
            row("KamokuCodeChar") = CStr(kamokuNaibuID)
            row("KamokuName") = "K" & kamokuNaibuID
            row("HyojiName") = "K" & kamokuNaibuID
            row("YosoKbn") = "0"
            row("KariKashiKbn") = kariKashiKbn
            row("BSPLKbn") = "0"
            row("TotalHyoKbn") = "0"
            row("TotalSeifuKbn") = "0"
            ' Links the account to the summary account with this GokeiNaibuID; 9199 and 9198 are
            ' not set up as summary accounts in these tests.
            row("ShukeisakiNaibuID") = shukeisakiNaibuID
            ds.M_ZaiKanjoKamoku.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds one voucher line that debits kari and credits kashi for kingaku, with no
        ''' sub-accounts (HojoNaibuID 0); the voucher number reuses the serial number.
        ''' </summary>
        Private Shared Sub AddShiwake(ByVal ds As ZaiShiwakeDenpyoData, ByVal serialNumber As Integer, ByVal denpyoDate As Date, ByVal kessanKbn As String,
                                      ByVal kari As Integer, ByVal kashi As Integer, ByVal kingaku As Decimal)
            Dim row As DataRow = ds.M_ZaiShiwakeDenpyo.NewRow()
            row("JimushoID") = JimushoID
            row("NaibuID") = NaibuID
            row("SerialNumber") = serialNumber
            row("DenpyoNumber") = serialNumber
            row("DeleteKbn") = False
            row("KessanKbn") = kessanKbn
            row("DenpyoDate") = denpyoDate
            row("KariKamokuNaibuID") = kari
            row("KariHojoNaibuID") = 0
            row("KashiKamokuNaibuID") = kashi
            row("KashiHojoNaibuID") = 0
            row("Kingaku") = kingaku
            ds.M_ZaiShiwakeDenpyo.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Cash and bank (debit accounts) total into one summary account; sales (credit) stands outside it.
        ''' April: sales 1,000 in cash. June: 300 cash to bank, and sales 500 into the bank. Settlement
        ''' voucher of the year: sales 50 in cash, in month 13 only and not in the ...KessanNashi figures.
        ''' </summary>
        <Fact>
        Public Sub JournalRowsGiveMonthBalancesAndSummaryTotal()
            ' Cash and bank are debit accounts under Gokei; sales is a credit account outside it.
            Dim kamoku As New ZaiKanjoKamokuData()
            AddKamoku(kamoku, Genkin, "0", Gokei)
            AddKamoku(kamoku, Yokin, "0", Gokei)
            AddKamoku(kamoku, Uriage, "1", 9199)
            Assert.Equal(3, New ZaiKanjoKamokuDac().InsertInfo(kamoku))

            ' Summary account whose GokeiNaibuID equals Gokei, which ties the two debit accounts
            ' above to it.
            Dim gokeiDs As New ZaiGokeiKamokuData()
            Dim g As DataRow = gokeiDs.M_ZaiGokeiKamoku.NewRow()
            g("JimushoID") = JimushoID
            g("NaibuID") = NaibuID
            g("GokeiNaibuID") = Gokei
            g("GokeiCode") = Gokei
            g("GokeiCodeChar") = CStr(Gokei)
            g("HyojiName") = "現金預金計"
            g("YosoKbn") = "0"
            g("KariKashiKbn") = "0"
            g("BSPLKbn") = "0"
            g("ShiyoKbn") = "1"
            gokeiDs.M_ZaiGokeiKamoku.Rows.Add(g)
            Assert.Equal(1, New ZaiGokeiKamokuDac().InsertInfo(gokeiDs))

            ' Month numbers count from April, so April is month 1 and June is month 3. The voucher
            ' dated 3/31/2027 has KessanKbn "2", a settlement voucher, and counts only in month
            ' 13.
            Dim shiwake As New ZaiShiwakeDenpyoData()
            AddShiwake(shiwake, 9101, #4/10/2026#, "0", Genkin, Uriage, 1000D)
            AddShiwake(shiwake, 9102, #6/15/2026#, "0", Yokin, Genkin, 300D)
            AddShiwake(shiwake, 9103, #6/20/2026#, "0", Yokin, Uriage, 500D)
            AddShiwake(shiwake, 9104, #3/31/2027#, "2", Genkin, Uriage, 50D)
            Assert.Equal(4, New ZaiShiwakeDenpyoDac().InsertInfo(shiwake))

            Dim context As New UserContextData() With {.JimushoID = JimushoID, .SubSystemID = "Zai"}
            context.Komonsaki.NaibuID = NaibuID
            context.Komonsaki.FromJigyoNendo = #4/1/2026#
            context.Komonsaki.ToJigyoNendo = #3/31/2027#
            Dim logic As New ZaiFw2ZandakaLogic()

            Dim accounts As DataTable = logic.GetKamokuZandakaInfo(context, 1).Tables(0)
            ' Single throws if the account is missing or appears more than once, so each test
            ' account must come back exactly once.
            Dim cash As DataRow = accounts.Select("KamokuNaibuID = " & Genkin).Single()
            ' Cash is 1,000 after April. Nothing moves in May, so Zandaka2 stays at 1,000.
            Assert.Equal(1000D, cash("Zandaka1"))
            Assert.Equal(1000D, cash("Zandaka2"))
            ' In June, 300 leaves cash for the bank, so the cash movement is -300 and cash ends
            ' the year at 700.
            Assert.Equal(-300D, cash("HasseiGaku3"))
            Assert.Equal(700D, cash("Zandaka12"))
            ' Month 13 adds the 50 settlement sale (700 + 50 = 750). The KessanNashi figure leaves
            ' that voucher out and stays at 700.
            Assert.Equal(750D, cash("Zandaka13"))
            Assert.Equal(700D, cash("Zandaka13KessanNashi"))
            Dim sales As DataRow = accounts.Select("KamokuNaibuID = " & Uriage).Single()
            ' Sales is 1,000 + 500 = 1,500 by June, and 1,550 once the month-13 sale is added.
            Assert.Equal(1500D, sales("Zandaka3"))
            Assert.Equal(1550D, sales("Zandaka13"))

            Dim summaries As DataTable = logic.GetGokeiKamokuZandakaInfo(context, 1).Tables(0)
            Dim total As DataRow = summaries.Select("GokeiNaibuID = " & Gokei).Single()
            Assert.Equal(1000D, total("Zandaka1"))
            ' The 300 transfer is -300 in cash and +300 in the bank, so it cancels inside the
            ' total. Only the 500 sale into the bank is left, giving 1,000 + 500 = 1,500.
            Assert.Equal(500D, total("HasseiGaku3"))
            Assert.Equal(1500D, total("Zandaka3"))
            Assert.Equal(1550D, total("Zandaka13"))
        End Sub

        ''' <summary>
        ''' The obsolete ZandakaCalc (left for the communication and client-data imports) with a caller's open connection
        ''' and no transaction: the recalculation begins its own transaction on that connection, so April's purchase of
        ''' 2,500 on account is stored in the purchases' month-1 debit total, and the connection stays open. The test's
        ''' voucher and accounts are taken away, and the stored balances too where there were none before.
        ''' </summary>
        <Fact>
        Public Sub ObsoleteZandakaCalcOnACallersConnectionWithoutTransactionStoresTheBalances()
            ' Purchases is a debit account and payables a credit account, both under 9198.
            Dim kamoku As New ZaiKanjoKamokuData()
            AddKamoku(kamoku, Shiire, "0", 9198)
            AddKamoku(kamoku, Kaikake, "1", 9198)
            Assert.Equal(2, New ZaiKanjoKamokuDac().InsertInfo(kamoku))
            Dim shiwake As New ZaiShiwakeDenpyoData()
            AddShiwake(shiwake, 9110, #4/20/2026#, "0", Shiire, Kaikake, 2500D)
            Assert.Equal(1, New ZaiShiwakeDenpyoDac().InsertInfo(shiwake))

            Dim context As New UserContextData() With {.JimushoID = JimushoID, .SubSystemID = "Zai"}
            context.User.UserID = "zai01"
            context.Komonsaki.NaibuID = NaibuID
            context.Komonsaki.FromJigyoNendo = #4/1/2026#
            context.Komonsaki.ToJigyoNendo = #3/31/2027#
            context.Komonsaki.ShimebiMonth = 3
            context.Komonsaki.ShimebiDay = 31
            ' Counting first lets the cleanup remove the client's stored balances only when it had
            ' none before the recalculation.
            Dim rowsBefore As Integer = CInt(Db.Scalar("SELECT COUNT(*) FROM M_ZaiKamokuZandaka WHERE JimushoID = @p0 AND NaibuID = @p1", JimushoID, NaibuID))
            Try
                Using con As SqlConnection = Connection.Create("Pap05DB")
                    con.Open()
                    ' The connection is open but no transaction is passed.
                    Call New ZaiFw2ZandakaCalcLogic().ZandakaCalc(context, 4, con)
                    ' The recalculation must leave the caller's connection open.
                    Assert.Equal(ConnectionState.Open, con.State)
                End Using
                ' Read after the Using block has closed the test's connection, through the DAC's
                ' own call. The purchase dated 4/20/2026 falls in month 1, so its 2,500 shows in
                ' the month-1 debit total of the row with period key "1".
                Dim purchases = DirectCast(New ZaiKamokuZandakaDac().SelectInfo(JimushoID, NaibuID, Shiire, "1"), ZaiKamokuZandakaData).M_ZaiKamokuZandaka.Single()
                Assert.Equal(2500D, purchases.KarikataHasseiGaku1)
            Finally
                ' Removes the voucher before its accounts, then the stored balances only if the
                ' count before the recalculation was zero.
                Db.Exec("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = @p0 AND NaibuID = @p1 AND SerialNumber = @p2", JimushoID, NaibuID, 9110)
                Db.Exec("DELETE FROM M_ZaiKanjoKamoku WHERE JimushoID = @p0 AND NaibuID = @p1 AND KamokuNaibuID IN (@p2, @p3)", JimushoID, NaibuID, Shiire, Kaikake)
                If rowsBefore = 0 Then Db.Exec("DELETE FROM M_ZaiKamokuZandaka WHERE JimushoID = @p0 AND NaibuID = @p1", JimushoID, NaibuID)
            End Try
        End Sub

    End Class

End Namespace
