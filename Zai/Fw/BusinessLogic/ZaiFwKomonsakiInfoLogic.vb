' Reads client info and client processing-category data for the office and client in the user
' context, each through its own Dac select, and returns each result as is.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

''' <summary>
''' 更新日:2010/06/14
''' </summary>
Public Class ZaiFwKomonsakiInfoLogic
    Inherits Framework.BusinessLogic.BusinessLogicBase

    Public Function GetKomonsakiInfoData(ByVal UserContext As Framework.Data.UserContextData) As CmmKomonsakiInfoData

        Dim KomonsakiInfoDac As New CmmKomonsakiInfoDac
        Dim KomonsakiInfoDS As CmmKomonsakiInfoData
        KomonsakiInfoDS = KomonsakiInfoDac.SelectInfo(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

        Return KomonsakiInfoDS

    End Function

    Public Function GetKomonsakiShoriKbnData(ByVal UserContext As Framework.Data.UserContextData, ByVal SubSystemID As String) As CmmKomonsakiShoriKbnData

        Dim KomonsakiShoriKbnDac As New CmmKomonsakiShoriKbnDac
        Dim KomonsakiShoriKbnDS As CmmKomonsakiShoriKbnData
        ' Passes SubSystemID alongside the office and client IDs; the result is returned as is,
        ' empty or not.
        KomonsakiShoriKbnDS = KomonsakiShoriKbnDac.SelectInfo(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, SubSystemID, Nothing, Nothing, 0)

        Return KomonsakiShoriKbnDS

    End Function

End Class
