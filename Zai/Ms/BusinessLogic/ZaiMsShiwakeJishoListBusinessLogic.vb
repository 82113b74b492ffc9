' Loads ZaiMsShiwakeJishoListResultData through ZaiMsShiwakeJishoListResultDac.SelectData and
' writes the caller's edited copy back through WriteData. Each call uses a new data access object,
' with no logic in between.
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Ms.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersionAttribute("1.2.0")> _
Public Class ZaiMsShiwakeJishoListBusinessLogic

    Inherits BusinessLogicBase

    ''' <summary>
    ''' データ取得処理
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <returns>データ</returns>
    ''' <remarks></remarks>
    Function GetData(ByVal userContext As UserContextData) As ZaiMsShiwakeJishoListResultData
        Dim dataResult As ZaiMsShiwakeJishoListResultData
        Dim dac As New ZaiMsShiwakeJishoListResultDac
        dataResult = dac.SelectData(userContext)

        Return dataResult
    End Function

    ''' <summary>
    ''' GetData and SetData share no state, so SetData saves whatever data set the caller passes,
    ''' whether or not it came from GetData.
    ''' </summary>
    Public Sub SetData(ByVal userContext As UserContextData, ByVal dataResult As ZaiMsShiwakeJishoListResultData)
        Dim dac As New ZaiMsShiwakeJishoListResultDac
        dac.WriteData(userContext, dataResult)
    End Sub
End Class
