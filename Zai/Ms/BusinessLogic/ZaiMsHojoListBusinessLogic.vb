' Fetches the sub-account list screen data by passing the user context straight to its data access
' class and returning what that class gives back.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Ms.DataAccess

''' <summary>
''' 補助科目一覧ロジック
''' </summary>
''' <remarks>補助科目一覧の処理を行う</remarks>
<ClassVersionAttribute("1.0.0")>
Public Class ZaiMsHojoListBusinessLogic
    Inherits BusinessLogicBase		'BusinessLogicBaseを継承

    ''' <summary>
    ''' 補助科目一覧データを取得する
    ''' </summary>
    ''' <param name="userContext">ログインユーザーの情報</param>
    ''' <returns>補助科目一覧データ</returns>
    ''' <remarks>補助科目一覧データを取得する</remarks>
    Public Function GetData(ByVal userContext As UserContextData) As ZaiMsHojoListResultData
        Dim dac As New ZaiMsHojoListResultDac

        ' No filtering or checking is added here, so the result is exactly what SelectData
        ' produces for this user context.
        Return dac.SelectData(userContext)
    End Function

End Class
