Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Namespace BusinessLogic

    ''' <summary>
    ''' The tax-class list a tax-class guide shows (054 ZaiFwShohizeiKbnLogic.GetKazeiKbnList): when no tax
    ''' class of the client fits the journal kind, the list is empty (Nothing) instead of failing in its
    ''' sort, so the guide of the Ms dictionary screens opens.
    ''' </summary>
    <Collection("Database")>
    Public Class D1KazeiKbnListTests

        <Fact>
        Public Sub NoFittingTaxClassGivesNoListForTheJournalKind()
            Dim uc As New UserContextData() With {.JimushoID = "0001"}
            uc.Komonsaki.NaibuID = 1
            uc.Komonsaki.FromJigyoNendo = #4/1/2026#
            uc.Komonsaki.ToJigyoNendo = #3/31/2027#
            Dim none As New ZaiKazeiKbnData()

            Dim list = New ZaiFwShohizeiKbnLogic().GetKazeiKbnList(uc, none, True, "1", ZaiFwConst.ShoriKbnShiwake, ZaiFwConst.KiKbn.Toki, New ZaiFwInvalidKazeiKbnUseSettingData())

            Assert.True(list Is Nothing OrElse list.Length = 0)
        End Sub

    End Class

End Namespace
