' Two stateless lookups keyed by the caller's JimushoID and Komonsaki.NaibuID, each through its
' own data-access object. One returns ZaiShiwakeJishoData narrowed by an entry-style value, and
' the other returns VZaiShiwakeJishoMeisaiData.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Data

Public Class ZaiFwShiwakeJishoLogic
    Inherits BusinessLogicBase

    Public Sub New()
        MyBase.New()
    End Sub


    Public Function GetZaiShiwakeJishoData(ByVal userContext As UserContextData, ByVal EntryStyleKbn As Integer) As ZaiShiwakeJishoData

        Dim dac As New DataAccess.ZaiShiwakeJishoDac
        ' EntryStyleKbn is passed through unchecked.
        Return dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, EntryStyleKbn, Nothing, Nothing, 0)

    End Function

    Public Function GetVZaiShiwakeJishoMeisaiData(ByVal userContext As UserContextData) As VZaiShiwakeJishoMeisaiData

        Dim dac As New DataAccess.ZaiShiwakeJishoMeisaiDac
        ' Uses SelectInfo_GuideData rather than SelectInfo.
        Return dac.SelectInfo_GuideData(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

    End Function

End Class
