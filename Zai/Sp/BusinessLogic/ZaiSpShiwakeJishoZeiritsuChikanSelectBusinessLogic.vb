' Loads the initial data for the tax-rate conversion selection screen. GetData creates an empty
' result object, fills only its CmmKomonsakiInfo for the current user context, and returns it.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 仕訳帳 消費税率変換指定画面BL
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("1.9.0")> _
Public Class ZaiSpShiwakeJishoZeiritsuChikanSelectBusinessLogic
    Inherits BusinessLogicBase


    ''' <summary>
    ''' 初期情報の取得を行います。
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <returns>ZaiSpShiwakeJishoZeiritsuChikanSelectResultData</returns>
    ''' <remarks></remarks>
    Public Function GetData(ByVal userContext As UserContextData) As ZaiSpShiwakeJishoZeiritsuChikanSelectResultData
        Dim resultData As New ZaiSpShiwakeJishoZeiritsuChikanSelectResultData()

        ' A new logic instance is created for this single call; no other property of the result is
        ' set here.
        resultData.CmmKomonsakiInfo = (New ZaiFwKomonsakiInfoLogic).GetKomonsakiInfoData(userContext)
        Return resultData
    End Function

End Class
