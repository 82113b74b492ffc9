Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Kb.BusinessLogic

Namespace BusinessLogic

    ''' <summary>
    ''' The data files for the management-planning tool (ZaiKbTashaImportDataCreateLogic, 026, over 015's GetMap3TokiData.sql
    ''' and GetMap3GokiData.sql), which the data extraction screen (mnuKbMapKeiei3DataChushutsu) writes: one CSV line per
    ''' account with its code, name and balances.
    ''' </summary>
    <Collection("Database")>
    Public Class D2KbMapKeiei3Tests

        Private Const JimushoID As String = "0001"
        Private Const Genkin As Integer = 9251
        Private Const Uriage As Integer = 9252

        Private Shared Function Accounts() As ZaiKanjoKamokuData
            Dim kamoku As New ZaiKanjoKamokuData()
            For Each k As Object() In New Object()() {New Object() {Genkin, "0"}, New Object() {Uriage, "1"}}
                Dim row As DataRow = kamoku.M_ZaiKanjoKamoku.NewRow()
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
            Return kamoku
        End Function

        ''' <summary>Vouchers {serial, date, debit account, credit account, amount} of the seeded client.</summary>
        Private Shared Function Vouchers(ParamArray v As Object()()) As ZaiShiwakeDenpyoData
            Dim shiwake As New ZaiShiwakeDenpyoData()
            For Each x As Object() In v
                Dim row As DataRow = shiwake.M_ZaiShiwakeDenpyo.NewRow()
                row("JimushoID") = JimushoID
                row("NaibuID") = 1
                row("SerialNumber") = x(0)
                row("DenpyoNumber") = x(0)
                row("DeleteKbn") = False
                row("KessanKbn") = "0"
                row("DenpyoDate") = x(1)
                row("KariKamokuNaibuID") = x(2)
                row("KariHojoNaibuID") = 0
                row("KashiKamokuNaibuID") = x(3)
                row("KashiHojoNaibuID") = 0
                row("Kingaku") = x(4)
                shiwake.M_ZaiShiwakeDenpyo.Rows.Add(row)
            Next
            Return shiwake
        End Function

        Private Shared Function NewContext() As UserContextData
            Dim context As New UserContextData() With {.JimushoID = JimushoID, .SubSystemID = "Zai"}
            context.User.UserID = "zai01"
            context.Komonsaki.NaibuID = 1
            context.Komonsaki.KomonsakiID = "1001"
            context.Komonsaki.Name = "サンプル商事株式会社"
            context.Komonsaki.FromJigyoNendo = #4/1/2026#
            context.Komonsaki.ToJigyoNendo = #3/31/2027#
            context.Komonsaki.ShimebiMonth = 3
            context.Komonsaki.ShimebiDay = 31
            Return context
        End Function

        ''' <summary>
        ''' The line of the cash account in the file the work writes, with the test's accounts and vouchers (keys 9251-9252,
        ''' 9261-9263) written through the program's DACs and removed at the end.
        ''' </summary>
        Private Shared Function CashLine(ByVal shiwake As ZaiShiwakeDenpyoData, ByVal work As Func(Of ZaiKbTashaImportDataCreateLogic, UserContextData, String)) As String
            Assert.Equal(2, New ZaiKanjoKamokuDac().InsertInfo(Accounts()))
            Try
                Assert.Equal(shiwake.M_ZaiShiwakeDenpyo.Count, New ZaiShiwakeDenpyoDac().InsertInfo(shiwake))
                Dim csv As String = work(New ZaiKbTashaImportDataCreateLogic(), NewContext())
                Return csv.Split({vbCrLf}, StringSplitOptions.None).Single(Function(l) l.Contains("9251,"))
            Finally
                For Each row As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow In shiwake.M_ZaiShiwakeDenpyo
                    Call New ZaiShiwakeDenpyoDac().DeleteInfo(JimushoID, 1, row.SerialNumber)
                Next
                Call New ZaiKanjoKamokuDac().DeleteInfo(JimushoID, 1, Genkin)
                Call New ZaiKanjoKamokuDac().DeleteInfo(JimushoID, 1, Uriage)
            End Try
        End Function

        ''' <summary>
        ''' The twelve-month file: sales of 1,000 into cash in April and 300 paid out in May; up to month 2 cash shows 1,000
        ''' for April and 700 from May on (months after the last one asked repeat its balance).
        ''' </summary>
        <Fact>
        Public Sub EachAccountLineCarriesItsMonthEndBalances()
            Dim line As String = CashLine(Vouchers(New Object() {9261, #4/10/2026#, Genkin, Uriage, 1000D}, New Object() {9262, #5/20/2026#, Uriage, Genkin, 300D}),
                                          Function(logic, context) logic.MapKeiei3TokiDataChushutsu(context, 2, False, False))
            Assert.Equal(""""","""",9251,""K9251"",0,1000,700,700,700,700,700,700,700,700,700,700,700", line)
        End Sub

        ''' <summary>
        ''' The five-year file: cash of 1,000 received in the year before the current one stands as that year's closing balance
        ''' (the last column), the older years at 0.
        ''' </summary>
        <Fact>
        Public Sub FiveYearFileCarriesTheClosingBalanceOfTheYearBefore()
            Dim line As String = CashLine(Vouchers(New Object() {9263, #6/1/2025#, Genkin, Uriage, 1000D}),
                                          Function(logic, context) logic.MapKeiei3GokiDataChushutsu(context))
            Assert.Equal("9251,""K9251"",0,0,0,0,1000", line)
        End Sub

    End Class

End Namespace
