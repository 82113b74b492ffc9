<Global.Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("1.0.0")>
Public Class ZaiGtYoyakuRenzokuOutputBusinessLogic
    Inherits Jalnorex.Ixvorio.Framework.BusinessLogic.BusinessLogicBase

    ''' <summary>
    ''' データ取得
    ''' </summary>
    ''' <param name="userContext">ログインユーザー</param>
    ''' <returns>データ結果</returns>
    Public Function GetData(userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData) As Jalnorex.Ixvorio.Zai.Gt.Data.ZaiGtYoyakuRenzokuOutputResultData

        Dim dataAccess As New Jalnorex.Ixvorio.Zai.Gt.DataAccess.ZaiGtYoyakuRenzokuOutputResultDac

        Return dataAccess.SelectData(userContext)

    End Function

End Class
