' Returns the data of the client selection screen. It passes the user context and the caller's
' selection data to a new result data-access object's SelectData and returns that result
' unchanged. The class holds no state, and the data-access object exists only for the duration of
' the call.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports Jalnorex.Ixvorio.Zai.Sp.DataAccess

''' <summary>
''' 顧問先選択ビジネスロジック
''' </summary>
<ClassVersionAttribute("1.0.0")> _
Public Class ZaiSpKomonsakiSelectBusinessLogic
    Inherits BusinessLogicBase

#Region "GetData"

    ''' <summary> 
    ''' 顧問先選択データを取得する 
    ''' </summary> 
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="komonsakiSelectResult">顧問先選択データ</param>
    ''' <returns>顧問先選択初期化データ</returns>
    Public Function GetData(ByVal userContext As UserContextData, ByVal komonsakiSelectResult As Data.ZaiSpKomonsakiSelectResultData) _
                            As ZaiSpKomonsakiSelectResultData

        '結果データセットの生成
        Dim komonsakiSelectResultDac As New ZaiSpKomonsakiSelectResultDac()

        Return komonsakiSelectResultDac.SelectData(userContext, komonsakiSelectResult)

    End Function

#End Region

End Class
