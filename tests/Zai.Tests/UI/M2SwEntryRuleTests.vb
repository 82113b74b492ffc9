Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Sw.BusinessLogic

Namespace UI

    ''' <summary>
    ''' The date check of journal entry (084 ZaiSwShiwakeDenpyoErrCheckLogic.CheckHidukeDBLess, the rule
    ''' frmZaiSwVerify and the journal-book conditions run on every typed month and day): a date that is not
    ''' in the calendar gives 2, a date outside the months open for input gives 1, one inside gives 0.
    ''' Fiscal year April 2025 to March 2026, closing on 3/31, entries open from April to September.
    ''' </summary>
    Public Class M2SwEntryRuleTests

        Private Shared Function Context() As UserContextData
            Dim c As New UserContextData() With {.JimushoID = "0001", .SubSystemID = "Zai"}
            c.Komonsaki.NaibuID = 1
            c.Komonsaki.FromJigyoNendo = New Date(2025, 4, 1)
            c.Komonsaki.ToJigyoNendo = New Date(2026, 3, 31)
            c.Komonsaki.ShimebiMonth = 3
            c.Komonsaki.ShimebiDay = 31
            Return c
        End Function

        <Theory>
        <InlineData(9, 30, 0)>
        <InlineData(10, 1, 1)>
        <InlineData(9, 31, 2)>
        Public Sub EntryDateMustBeARealDayOfAnOpenMonth(ByVal month As Integer, ByVal day As Integer, ByVal expected As Integer)
            Dim result As Integer = New ZaiSwShiwakeDenpyoErrCheckLogic().CheckHidukeDBLess(Context(), 4, 9, 1, month, day, 4)
            Assert.Equal(expected, result)
        End Sub

    End Class

End Namespace
