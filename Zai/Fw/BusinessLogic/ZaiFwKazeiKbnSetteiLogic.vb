' Returns the tax category setting data for the context's office and client through a single Dac
' select and hands it back as is; there is no empty check, and nothing is cached between calls.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

''' <summary>
''' 消費税区分設定ロジックです
''' </summary>
''' <remarks></remarks>
<Framework.Library.Attribute.ClassVersionAttribute("1.8.0")> _
Public Class ZaiFwKazeiKbnSetteiLogic
    Inherits Framework.BusinessLogic.BusinessLogicBase

    ''' <summary>
    ''' 消費税区分設定情報を取得します
    ''' </summary>
    ''' <param name="UserContext"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetKazeiKbnSettei(ByVal UserContext As Framework.Data.UserContextData) As ZaiKazeiKbnSetteiData

        Dim ZaiKazeiKbnSetteiDac As New ZaiKazeiKbnSetteiDac
        Return ZaiKazeiKbnSetteiDac.SelectInfo(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

    End Function

End Class
