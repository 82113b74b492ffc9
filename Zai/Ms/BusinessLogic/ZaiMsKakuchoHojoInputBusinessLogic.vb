' Fetches the display data for the extended sub-account input screen by handing the user context
' to its data access class and returning the result.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Ms.DataAccess

<ClassVersionAttribute("1.3.0")>
Public Class ZaiMsKakuchoHojoInputBusinessLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' 画面表示データを取得する
    ''' </summary>
    ''' <param name="userContext">ログインユーザーの情報</param>
    ''' <returns>画面表示データ</returns>
    Public Function GetData(ByVal userContext As UserContextData) As ZaiMsKakuchoHojoInputResultData
        Dim dac As New ZaiMsKakuchoHojoInputResultDac
        Dim ResultData As ZaiMsKakuchoHojoInputResultData
        ' The result is returned exactly as the data access call produced it, with no checks or
        ' changes made here.
        ResultData = dac.SelectData(userContext)

        Return ResultData
    End Function

End Class
