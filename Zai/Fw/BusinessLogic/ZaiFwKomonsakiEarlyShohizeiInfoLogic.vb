' Returns the client's early consumption-tax info for the context's office and client through one
' Dac select, passing the result back unchanged and without caching.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

''' <summary>
''' 更新日:2010/06/14
''' 更新内容:共通に移動
''' </summary>
''' <remarks></remarks>
Public Class ZaiFwKomonsakiEarlyShohizeiInfoLogic
    Inherits Framework.BusinessLogic.BusinessLogicBase

    Public Function GetKomonsakiEarlyShohizeiInfoData(ByVal UserContext As Framework.Data.UserContextData) As CmmKomonsakiEarlyShohizeiInfoData

        Dim KomonsakiEarlyShohizeiInfoDac As New CmmKomonsakiEarlyShohizeiInfoDac
        Return KomonsakiEarlyShohizeiInfoDac.SelectInfo(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

    End Function

End Class
