' Returns the consumption-tax category (消費税区分) data for the office and client named in the user
' context, passing the Dac result straight through with no empty check and no caching.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

''' <summary>
''' 消費税区分ロジックです
''' </summary>
''' <remarks></remarks>
Public Class ZaiFwKazeiKbnLogic
    Inherits Framework.BusinessLogic.BusinessLogicBase

    ''' <summary>
    ''' 消費税区分情報を取得します
    ''' </summary>
    ''' <param name="UserContext"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetKazeiKbn(ByVal UserContext As Framework.Data.UserContextData) As ZaiKazeiKbnData

        Dim ZaiKazeiKbnDac As New ZaiKazeiKbnDac
        Return ZaiKazeiKbnDac.SelectInfo(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

    End Function

End Class
