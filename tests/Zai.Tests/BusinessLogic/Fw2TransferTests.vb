Imports System.Reflection
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

Namespace BusinessLogic

    ''' <summary>
    ''' The year-end transfer (ZaiTransferLogic, 031): the month offset between the closing year and the
    ''' next one (GetZure), and how account balances move one period back when the years line up
    ''' (UpdateZaiKamokuZandaka).
    ''' </summary>
    Public Class Fw2TransferTests

        Private Shared Function CallPrivate(ByVal name As String, ByVal ParamArray args As Object()) As Object
            Return GetType(ZaiTransferLogic).GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(New ZaiTransferLogic(), args)
        End Function

        Private Shared Function Months(ByVal firstTsuki As Integer, ByVal count As Integer) As CZaiTsukisuData
            Dim ds As New CZaiTsukisuData()
            For i As Integer = 1 To count
                Dim row = ds.C_ZaiTsukisu.NewC_ZaiTsukisuRow()
                row.Tsukisu = i
                row.Tsuki = (firstTsuki + i - 2) Mod 12 + 1
                row.KiKbn = 1
                row.YukoKbn = True
                ds.C_ZaiTsukisu.AddC_ZaiTsukisuRow(row)
            Next
            Return ds
        End Function

        ''' <summary>
        ''' A short year April to December (the closing date moved from March to December): April is month 1
        ''' of the closing year and month 4 of the next, a calendar year, so the offset is 3 and 12 - 3 = 9.
        ''' </summary>
        <Fact>
        Public Sub ShortYearGivesTwelveLessTheMonthOffset()
            Dim context As New UserContextData()
            context.Komonsaki.FromJigyoNendo = #4/1/2026#
            context.Komonsaki.ToJigyoNendo = #12/31/2026#
            context.Komonsaki.ShimebiMonth = 3
            context.Komonsaki.ShimebiDay = 31

            Assert.Equal(9, CallPrivate("GetZure", context, Months(4, 9), Months(1, 12)))
        End Sub

        ''' <summary>
        ''' Without a change of year end, the periods move back one: the next year (0) becomes the current
        ''' one (1), the current one the prior (2), and the oldest kept period (5) is dropped.
        ''' </summary>
        <Fact>
        Public Sub BalancesMoveOnePeriodBack()
            Dim transfer As New ZaiTransferLogicData()
            Dim table = transfer.ZaiKamokuZandaka.M_ZaiKamokuZandaka
            For kiKbn As Integer = 0 To 5
                Dim row = table.NewM_ZaiKamokuZandakaRow()
                row.JimushoID = "0001"
                row.NaibuID = 1
                row.KamokuNaibuID = 100
                row.KiKbn = CStr(kiKbn)
                row.KarikataHasseiGaku1 = 1000D * (kiKbn + 1)
                table.AddM_ZaiKamokuZandakaRow(row)
            Next

            CallPrivate("UpdateZaiKamokuZandaka", New UserContextData(), Nothing, Nothing, False, 12, transfer)

            Dim byKiKbn = table.ToDictionary(Function(r) r.KiKbn, Function(r) r.KarikataHasseiGaku1)
            Assert.Equal(New String() {"1", "2", "3", "4", "5"}, byKiKbn.Keys.OrderBy(Function(k) k).ToArray())
            Assert.Equal(1000D, byKiKbn("1"))
            Assert.Equal(2000D, byKiKbn("2"))
            Assert.Equal(5000D, byKiKbn("5"))
        End Sub

    End Class

End Namespace
