' Reads ZaiMsShiwakeJishoOutputResultData for the user context through
' ZaiMsShiwakeJishoOutputResultDac.SelectData and returns it unchanged; the class has no save
' method.
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Ms.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersionAttribute("1.2.0")> _
Public Class ZaiMsShiwakeJishoOutputBusinessLogic

    Inherits BusinessLogicBase

    ''' <summary>
    ''' データ取得処理
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <returns>データ</returns>
    ''' <remarks></remarks>
    Public Function GetData(ByVal userContext As UserContextData) _
                As ZaiMsShiwakeJishoOutputResultData
        Dim dataResult As ZaiMsShiwakeJishoOutputResultData
        Dim dac As New ZaiMsShiwakeJishoOutputResultDac
        ' Whatever SelectData returns, whether empty or Nothing, goes straight to the caller, who
        ' must handle it.
        dataResult = dac.SelectData(userContext)
        Return dataResult
    End Function

End Class
