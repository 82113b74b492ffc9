' Each test builds a one-row project totals data set and fills chosen month columns. It calls one
' ZaiPjZandakaCalcLogic method with the same keys the row carries, then reads the derived columns
' back from that same row object. Month columns are named from the month number, so month n means
' Zandaka n, HasseiGaku n and so on. KishuZandaka comes before month 1 and Zandaka13 is the last
' balance filled.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Pj.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Pj.Data

Namespace BusinessLogic

    ''' <summary>
    ''' Project balances (ZaiPjZandakaCalcLogic, 086): a month's movement from the entered balances, its
    ''' debit/credit split by the row's KariKashiKbn, and the balances rolled on to month 13.
    ''' </summary>
    Public Class PjZandakaCalcTests

        ''' <summary>
        ''' The same two keys are set on the row by NewRow and passed to every logic call, so they
        ''' must stay equal.
        ''' </summary>
        Private Const BumonNaibuID As Integer = 1
        Private Const GokeiNaibuID As Integer = 10

        ''' <summary>
        ''' Every Decimal column starts at 0, so months the test leaves alone hold no DBNull and
        ''' asserts compare exact values. The row is added to the table because the logic receives
        ''' the data set, not the row.
        ''' </summary>
        Private Shared Function NewRow(ByVal ds As CZaiProjectGokeiZandakaData, ByVal kariKashiKbn As String) As CZaiProjectGokeiZandakaData.C_ZaiProjectGokeiZandakaRow
            Dim row = ds.C_ZaiProjectGokeiZandaka.NewC_ZaiProjectGokeiZandakaRow()
            For Each col As DataColumn In ds.C_ZaiProjectGokeiZandaka.Columns
                If col.DataType Is GetType(Decimal) Then row(col) = 0D
            Next
            row.BumonNaibuID = BumonNaibuID
            row.GokeiNaibuID = GokeiNaibuID
            row.KariKashiKbn = kariKashiKbn
            ds.C_ZaiProjectGokeiZandaka.AddC_ZaiProjectGokeiZandakaRow(row)
            Return row
        End Function

        ''' <summary>Month 1 is measured from the opening balance, later months from the month before.</summary>
        <Theory>
        <InlineData(1, "0", 100, 130, 30, 0)>
        <InlineData(5, "0", 200, 150, 0, 50)>
        <InlineData(5, "1", 200, 260, 0, 60)>
        <InlineData(5, "1", 200, 150, 50, 0)>
        Public Sub BalanceEntryGivesMovementSplitAndLaterBalances(ByVal tsukisu As Integer, ByVal kariKashiKbn As String, ByVal before As Integer, ByVal after As Integer, ByVal kari As Integer, ByVal kashi As Integer)
            Dim ds As New CZaiProjectGokeiZandakaData()
            Dim row = NewRow(ds, kariKashiKbn)
            ' This is the balance the movement is measured from: KishuZandaka for month 1,
            ' otherwise the previous month's Zandaka column.
            If tsukisu = 1 Then row("KishuZandaka") = CDec(before) Else row("Zandaka" & (tsukisu - 1)) = CDec(before)
            row("Zandaka" & tsukisu) = CDec(after)

            Call New ZaiPjZandakaCalcLogic().ZandakaToHasseiCalc(New UserContextData(), ds, BumonNaibuID, GokeiNaibuID, tsukisu)

            ' Trace of the second case: in month 5 a debit-side row going from 200 to 150 gives
            ' HasseiGaku5 of -50, split as 0 debit and 50 credit. A credit-side row ("1") going
            ' from 200 to 260 puts 60 on the credit side instead.
            Assert.Equal(CDec(after - before), row("HasseiGaku" & tsukisu))
            Assert.Equal(CDec(kari), row("KarikataHasseiGaku" & tsukisu))
            Assert.Equal(CDec(kashi), row("KashikataHasseiGaku" & tsukisu))
            ' Later months keep the 0 movements from NewRow, so the balance carried to Zandaka13
            ' equals the entered one.
            Assert.Equal(CDec(after), row("Zandaka13"))
        End Sub

        ''' <summary>Monthly entry nets the account's own side against the other, then chains the balances from the opening one.</summary>
        <Fact>
        Public Sub MonthlyEntryNetsOwnSideAgainstOtherAndChainsBalances()
            Dim ds As New CZaiProjectGokeiZandakaData()
            Dim row = NewRow(ds, "1")
            row.KishuZandaka = 1000D
            row("KarikataHasseiGaku1") = 200D
            row("KashikataHasseiGaku1") = 500D

            ' Trace: a credit-side row with 200 debit and 500 credit in month 1 nets 500 - 200 =
            ' 300. Added to KishuZandaka of 1000, that gives Zandaka1 of 1300, which is carried
            ' unchanged to Zandaka13.
            Call New ZaiPjZandakaCalcLogic().HasseiToZandakaCalc(New UserContextData(), ds, BumonNaibuID, GokeiNaibuID, 1, "0")

            Assert.Equal(300D, row("HasseiGaku1"))
            Assert.Equal(1300D, row("Zandaka1"))
            Assert.Equal(1300D, row("Zandaka13"))
        End Sub

        ''' <summary>
        ''' -1 and 14 each lie just outside months 1 to 13, the range the other tests use.
        ''' </summary>
        <Theory>
        <InlineData(-1)>
        <InlineData(14)>
        Public Sub MonthOutsideTheYearIsRefused(ByVal tsukisu As Integer)
            Dim ds As New CZaiProjectGokeiZandakaData()
            ' A row exists, so the exception can only come from the month argument, not from
            ' finding no data.
            NewRow(ds, "0")
            Assert.Throws(Of Pap05Exception)(Sub() Call New ZaiPjZandakaCalcLogic().ZandakaToHasseiCalc(New UserContextData(), ds, BumonNaibuID, GokeiNaibuID, tsukisu))
        End Sub

    End Class

End Namespace
