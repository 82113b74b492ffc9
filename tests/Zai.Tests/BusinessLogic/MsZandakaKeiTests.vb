Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Ms.BusinessLogic

Namespace BusinessLogic

    ''' <summary>
    ''' Opening and month balances of the balance entry screen (ZaiMsZandakaKeiLogic, 061): the debit and
    ''' credit totals of the accounts, the check that an account's balance equals the sum of its
    ''' sub-accounts, and a month's movement from an entered balance.
    ''' </summary>
    Public Class MsZandakaKeiTests

        Private Shared Function AddRow(ByVal ds As CZaiKamokuZandakaData, ByVal kamokuNaibuID As Integer, ByVal hojoNaibuID As Object,
                                       ByVal kariKashiKbn As String, ByVal column As String, ByVal amount As Decimal) As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
            Dim row = ds.C_ZaiKamokuZandaka.NewC_ZaiKamokuZandakaRow()
            For Each col As DataColumn In ds.C_ZaiKamokuZandaka.Columns
                If col.DataType Is GetType(Decimal) Then row(col) = 0D
            Next
            row.KamokuNaibuID = kamokuNaibuID
            row.KamokuCode = kamokuNaibuID
            row("KamokuHyojiName") = "K" & kamokuNaibuID
            row.KariKashiKbn = kariKashiKbn
            If hojoNaibuID IsNot Nothing Then
                row("HojoNaibuID") = hojoNaibuID
                row("HojoCode") = CStr(hojoNaibuID)
            End If
            row(column) = amount
            ds.C_ZaiKamokuZandaka.AddC_ZaiKamokuZandakaRow(row)
            Return row
        End Function

        ''' <summary>Accounts add up on their own side; sub-account rows are not counted again.</summary>
        <Fact>
        Public Sub DebitAndCreditTotalsLeaveOutSubAccounts()
            Dim ds As New CZaiKamokuZandakaData()
            AddRow(ds, 1, Nothing, "0", "Zandaka3", 100D)
            AddRow(ds, 2, Nothing, "0", "Zandaka3", 250D)
            AddRow(ds, 2, 21, "0", "Zandaka3", 999D)
            AddRow(ds, 3, Nothing, "1", "Zandaka3", 400D)
            AddRow(ds, 4, Nothing, "1", "KishuZandaka", 70D)

            Dim sums = New ZaiMsZandakaKeiLogic().KariKashiGokeiCalc(New UserContextData(), ds, New Integer() {3, 0})

            Assert.Equal(350D, sums(0).KarikataZandakaGakuSum)
            Assert.Equal(400D, sums(0).KashikataZandakaGakuSum)
            Assert.Equal(0, sums(1).Tsukisu)
            Assert.Equal(70D, sums(1).KashikataZandakaGakuSum)
        End Sub

        ''' <summary>An account whose sub-accounts do not add up to its balance is reported, with both figures.</summary>
        <Theory>
        <InlineData(200, False)>
        <InlineData(150, True)>
        Public Sub AccountBalanceMustEqualItsSubAccounts(ByVal secondHojo As Integer, ByVal reported As Boolean)
            Dim ds As New CZaiKamokuZandakaData()
            AddRow(ds, 1, Nothing, "0", "Zandaka2", 300D)
            AddRow(ds, 1, 11, "0", "Zandaka2", 100D)
            AddRow(ds, 1, 12, "0", "Zandaka2", CDec(secondHojo))
            AddRow(ds, 2, Nothing, "0", "Zandaka2", 50D)

            Dim errorData = New ZaiMsZandakaKeiLogic().CheckKamokuHojoSagaku(New UserContextData(), ds, New Integer() {2})

            If Not reported Then
                Assert.Null(errorData)
            Else
                Assert.Equal(1, errorData.ErrorKamokuNaibuID)
                Assert.Equal(300D, errorData.KanjoZandaka)
                Assert.Equal(250D, errorData.HojoZandakaSum)
                Assert.Equal(2, errorData.Tsukisu)
            End If
        End Sub

        ''' <summary>An entered balance gives the month's movement (also without settlement entries) and the later balances.</summary>
        <Fact>
        Public Sub EnteredBalanceGivesMovementAndLaterBalances()
            Dim ds As New CZaiKamokuZandakaData()
            AddRow(ds, 1, 11, "0", "Zandaka1", 0D)
            Dim row = AddRow(ds, 1, Nothing, "1", "Zandaka3", 200D)
            row("Zandaka4") = 120D
            row("Zandaka3KessanNashi") = 200D
            row("Zandaka4KessanNashi") = 180D

            Call New ZaiMsZandakaKeiLogic().ZandakaToHasseiCalc(New UserContextData(), ds, 1, DBNull.Value, 4)

            Assert.Equal(-80D, row("HasseiGaku4"))
            Assert.Equal(80D, row("KarikataHasseiGaku4"))
            Assert.Equal(0D, row("KashikataHasseiGaku4"))
            Assert.Equal(-20D, row("HasseiGaku4KessanNashi"))
            Assert.Equal(120D, row("Zandaka13"))
            Assert.Equal(180D, row("Zandaka13KessanNashi"))
        End Sub

        ''' <summary>A department's entered balance gives the month's movement without settlement entries from its own balances, and the later ones.</summary>
        <Fact>
        Public Sub EnteredDepartmentBalanceGivesItsOwnMovementWithoutSettlement()
            Dim ds As New CZaiBumonZandakaData()
            Dim row = ds.C_ZaiBumonZandaka.NewC_ZaiBumonZandakaRow()
            For Each col As DataColumn In ds.C_ZaiBumonZandaka.Columns
                If col.DataType Is GetType(Decimal) Then row(col) = 0D
            Next
            row("BumonNaibuID") = 1
            row("KamokuNaibuID") = 1
            row("KariKashiKbn") = "0"
            row("Zandaka3") = 650D
            row("Zandaka4") = 900D
            row("Zandaka3KessanNashi") = 600D
            row("Zandaka4KessanNashi") = 700D
            ds.C_ZaiBumonZandaka.AddC_ZaiBumonZandakaRow(row)

            Call New ZaiMsZandakaKeiLogic().BumonZandakaToHasseiCalc(New UserContextData(), ds, 1, 1, 4)

            Assert.Equal(250D, row("HasseiGaku4"))
            Assert.Equal(100D, row("HasseiGaku4KessanNashi"))
            Assert.Equal(700D, row("Zandaka13KessanNashi"))
        End Sub

    End Class

End Namespace
