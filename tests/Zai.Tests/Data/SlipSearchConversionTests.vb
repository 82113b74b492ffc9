' Each test takes Slip, a form with a fixed date range and empty class strings. It changes a few
' fields, converts the form through a new ZaiFw2SearchJyokenData, and checks the converted fields.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

Namespace Data

    ''' <summary>
    ''' ZaiFw2SearchJyokenData.ConvertSlipSearchData (027 ZaiFw2SearchJyokenData.vb): the slip-search
    ''' form's values become the journal search conditions (settlement month 13, "none" markers,
    ''' shifted input class, deletion class, note colour codes).
    ''' </summary>
    Public Class SlipSearchConversionTests

        Private Shared Function Slip() As ZaiSlipSearchData
            Return New ZaiSlipSearchData() With {
                .DenpyoDateStr = New Date(2026, 3, 5), .DenpyoDateEnd = New Date(2026, 3, 31),
                .TekiyoRonriKbn = "", .InputKbn = "", .ZeiritsuKbn = "", .NaibuTorihikiKbn = "", .DeleteKbn = ""}
        End Function

        Private Shared Function Convert(ByVal slip As ZaiSlipSearchData) As ZaiFw2SearchJyokenData
            Dim jyoken As New ZaiFw2SearchJyokenData()
            jyoken.ConvertSlipSearchData(slip)
            Return jyoken
        End Function

        <Fact>
        Public Sub FormMarkersBecomeSearchMarkers()
            Dim s = Slip()
            ' With the settlement flag set, the start month becomes 13 while the year and day
            ' still come from the start date. The end month stays calendar month 3.
            s.DenpyoDateStrKessanKbn = True
            ' A lower account bound of 0 converts to -1, while an upper bound of 120 passes
            ' through unchanged.
            s.KariKamokuCodeFrom = 0
            s.KashiKamokuCodeTo = 120
            ' The form's -1 markers become an empty tax rate and a confirmation mark of 0. The
            ' empty TekiyoRonriKbn and the internal trade class "3" both become "0".
            s.ZeiritsuKbn = "-1"
            s.KakuninMarkNaibuID = -1
            s.NaibuTorihikiKbn = "3"
            Dim j = Convert(s)
            Assert.Equal({2026, 13, 5}, {j.DenpyoDateYearFrom, j.DenpyoDateMonthFrom, j.DenpyoDateDayFrom})
            Assert.Equal(3, j.DenpyoDateMonthTo)
            Assert.Equal(-1, j.KariKamokuCodeFrom)
            Assert.Equal(120, j.KashiKamokuCodeTo)
            Assert.Equal("", j.ZeiritsuKbn)
            Assert.Equal(0, j.KakuninMarkNaibuID)
            Assert.Equal("0", j.TekiyoRonriKbn)
            Assert.Equal("0", j.NaibuTorihikiKbn)
        End Sub

        ''' <summary>
        ''' The search value is the form value minus one, and "0" becomes empty. For example, "2"
        ''' gives "1".
        ''' </summary>
        <Theory>
        <InlineData("0", "")>
        <InlineData("1", "0")>
        <InlineData("2", "1")>
        <InlineData("3", "2")>
        Public Sub InputClassShiftsDownByOne(ByVal form As String, ByVal search As String)
            Dim s = Slip()
            s.InputKbn = form
            Assert.Equal(search, Convert(s).InputKbn)
        End Sub

        ''' <summary>
        ''' This is a mapping, not a shift: "1" gives "0", "2" stays "2", and an empty value gives
        ''' "1".
        ''' </summary>
        <Theory>
        <InlineData("1", "0")>
        <InlineData("2", "2")>
        <InlineData("", "1")>
        Public Sub DeletionClassMaps(ByVal form As String, ByVal search As String)
            Dim s = Slip()
            s.DeleteKbn = form
            Assert.Equal(search, Convert(s).DeleteKbn)
        End Sub

        ''' <summary>
        ''' AllColor gives an empty code and NonColor gives "8". Each colour gives its own code.
        ''' </summary>
        <Theory>
        <InlineData(ZaiFwConst.ClipNoteColorType.AllColor, "")>
        <InlineData(ZaiFwConst.ClipNoteColorType.NonColor, "8")>
        <InlineData(ZaiFwConst.ClipNoteColorType.Yellow, "0")>
        <InlineData(ZaiFwConst.ClipNoteColorType.Blue, "2")>
        Public Sub NoteColourBecomesItsCode(ByVal colour As ZaiFwConst.ClipNoteColorType, ByVal code As String)
            Dim s = Slip()
            s.FusenColorKbn = colour
            Assert.Equal(code, Convert(s).FusenColorKbn)
        End Sub

    End Class

End Namespace
