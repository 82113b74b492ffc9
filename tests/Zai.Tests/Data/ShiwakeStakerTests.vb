' Drives ZaiFwShiwakeStakerData through its stack, read, count, delete and update calls, using
' one-row entry lists. Ctx builds a context for a client ID and a fiscal-year NaibuID. Entry
' builds a row for that context. Each test uses its own new staker, so stacked rows never carry
' over between tests.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Namespace Data

    ''' <summary>
    ''' ZaiFwShiwakeStakerData (042 ZaiFwShiwakeStakerData.vb): the journal stacker numbers new entries
    ''' after the highest input number and keeps an overwritten entry's place; it groups entries by the
    ''' fiscal years of the client; master changes and serial renumbering touch only the current
    ''' office and fiscal year.
    ''' </summary>
    Public Class ShiwakeStakerTests

        ''' <summary>
        ''' Serves only as a row source. Filled calls NewRow on its table but never adds the rows,
        ''' so the table stays empty.
        ''' </summary>
        Private Shared ReadOnly Scratch As New CZaiTannitsuInfoData()

        Private Shared Function Ctx(ByVal komonsakiID As String, ByVal naibuID As Integer) As UserContextData
            ' Every context shares the office and the fiscal-year range. Only the client ID and
            ' NaibuID differ, which is how the tests tell years and clients apart.
            Dim c As New UserContextData() With {.JimushoID = "J1"}
            c.Komonsaki.KomonsakiID = komonsakiID
            c.Komonsaki.NaibuID = naibuID
            c.Komonsaki.FromJigyoNendo = New Date(2026, 4, 1)
            c.Komonsaki.ToJigyoNendo = New Date(2027, 3, 31)
            Return c
        End Function

        Private Shared Function Entry(ByVal c As UserContextData, ByVal serial As Integer, ByVal tekiyo As String) As List(Of CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow)
            Dim row = Filled(Of CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow)(Scratch.C_ZaiTannitsuInfo)
            ' Combines NaibuID and serial into the management ID. For example, NaibuID 101 with
            ' serial 2 gives 101002, so rows of different years never share an ID.
            row.TanitsuUIKanriID = c.Komonsaki.NaibuID * 1000 + serial
            row.JimushoID = c.JimushoID
            row.NaibuID = c.Komonsaki.NaibuID
            row.SerialNumber = serial
            row.Tekiyo = tekiyo
            ' Starts the input sort number at 99, so the 1, 2 and 3 read back later can only come
            ' from the staker.
            row.InputSortNumber = 99
            row.KariKamokuNaibuID = 10
            row.KariKamokuCode = 100
            row.KariHojoCode = "H01"
            row.KashiKamokuNaibuID = 20
            row.KashiKamokuCode = 200
            Return New List(Of CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow) From {row}
        End Function

        <Fact>
        Public Sub NewEntriesFollowTheHighestNumberAndOverwritesKeepTheirPlace()
            Dim staker As New ZaiFwShiwakeStakerData()
            Dim c = Ctx("K1", 101)
            staker.SetStackShiwake(c, Entry(c, 1, "a"))
            staker.SetStackShiwake(c, Entry(c, 2, "b"))
            ' Restacking serial 1 overwrites the first entry and keeps its input number 1. The new
            ' serial 3 then gets 3, one past the highest number, which is 2.
            staker.SetStackShiwake(c, Entry(c, 1, "a2"))
            staker.SetStackShiwake(c, Entry(c, 3, "c"))

            Dim rows = staker.GetStackShiwake(c).C_ZaiTannitsuInfo
            Assert.Equal({"1:a2:1", "2:b:2", "3:c:3"}, rows.Select(Function(r) $"{r.SerialNumber}:{r.Tekiyo}:{r.InputSortNumber}"))
            ' The last entry's DenpyoKanriNumber is 3, the same as its input number.
            Assert.Equal(3, rows.Last().DenpyoKanriNumber)
        End Sub

        <Fact>
        Public Sub EntriesAreGroupedByTheClientsFiscalYears()
            Dim staker As New ZaiFwShiwakeStakerData()
            ' year1 and year2 are two fiscal years of client K1, and other belongs to client K2.
            Dim year1 = Ctx("K1", 101), year2 = Ctx("K1", 102), other = Ctx("K2", 201)
            staker.SetStackShiwake(year1, Entry(year1, 1, "y1"))
            staker.SetStackShiwake(other, Entry(other, 1, "other"))
            staker.SetStackShiwake(year2, Entry(year2, 1, "y2"))

            ' Reading through year2 also returns the entry stacked under year1, because both
            ' belong to K1. K2's entry stays out.
            Assert.Equal({"y1", "y2"}, staker.GetStackShiwake(year2).C_ZaiTannitsuInfo.Select(Function(r) r.Tekiyo))
            Assert.Equal({101, 102}, staker.GetNendo(year2).Keys)
            Assert.Equal(1, staker.Count(other))

            ' Deleting non-targets from year2 keeps both K1 entries, so AllCount is 2. Dropping
            ' through year1 then leaves 0.
            staker.DeleteNoneTarget(year2)
            Assert.Equal(2, staker.AllCount(year2))
            staker.DropStackShiwake(year1)
            Assert.Equal(0, staker.AllCount(year1))
        End Sub

        <Fact>
        Public Sub SerialRenumberingChainsAndStaysInTheCurrentFiscalYear()
            Dim staker As New ZaiFwShiwakeStakerData()
            Dim c = Ctx("K1", 101), other = Ctx("K2", 201)
            staker.SetStackShiwake(c, Entry(c, 1, "mine"))
            staker.SetStackShiwake(other, Entry(other, 1, "other"))

            ' The pairs are old-to-new serials applied in order, so 1 becomes 2 and then 2 becomes
            ' 3. The other client's serial 1 stays as it is.
            staker.UpdateSerialNumber(c, New List(Of Integer()) From {New Integer() {1, 2}, New Integer() {2, 3}})

            Assert.Equal(3, staker.GetStackShiwake(c).C_ZaiTannitsuInfo.Single().SerialNumber)
            Assert.Equal(1, staker.GetStackShiwake(other).C_ZaiTannitsuInfo.Single().SerialNumber)
        End Sub

        ''' <summary>
        ''' The account row matches only the debit side's KamokuNaibuID 10, so credit code 200
        ''' stays. ShiyoKbn "0" clears the debit code and blanks the sub-account code to three
        ''' spaces. ShiyoKbn "1" sets code 500 and keeps H01 only when the account uses
        ''' sub-accounts.
        ''' </summary>
        <Theory>
        <InlineData("0", True, -1, "   ")>
        <InlineData("1", True, 500, "H01")>
        <InlineData("1", False, 500, "   ")>
        Public Sub AccountChangeRewritesTheSideThatUsesIt(ByVal shiyoKbn As String, ByVal hojoShiyo As Boolean, ByVal code As Integer, ByVal hojoCode As String)
            Dim staker As New ZaiFwShiwakeStakerData()
            Dim c = Ctx("K1", 101)
            staker.SetStackShiwake(c, Entry(c, 1, "a"))
            Dim kamoku As New ZaiKanjoKamokuData()
            Dim k = Filled(Of ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow)(kamoku.M_ZaiKanjoKamoku)
            k.KamokuNaibuID = 10
            k.ShiyoKbn = shiyoKbn
            k.KamokuCode = 500
            k.HojoShiyoKbn = hojoShiyo
            kamoku.M_ZaiKanjoKamoku.AddM_ZaiKanjoKamokuRow(k)

            staker.UpdateKamokuData(c, kamoku)

            Dim row = staker.GetStackShiwake(c).C_ZaiTannitsuInfo.Single()
            ' A cleared debit code reads as -1 here because the test checks IsKariKamokuCodeNull
            ' first.
            Assert.Equal(code, If(row.IsKariKamokuCodeNull(), -1, row.KariKamokuCode))
            Assert.Equal(hojoCode, row.KariHojoCode)
            Assert.Equal(200, row.KashiKamokuCode)
        End Sub

    End Class

End Namespace
