' Reads ZaiMsTekiyoInputResultData for the user context and saves the edited dataset, each call
' using a new ZaiMsTekiyoInputResultDac.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Ms.DataAccess
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 摘要入力に係るビジネスロジック
''' </summary>
<ClassVersion("1.0.0")> _
Public Class ZaiMsTekiyoInputBusinessLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' データ取得
    ''' </summary>
    ''' <returns>表示用データ</returns>
    Public Function GetData(ByVal userContext As UserContextData) As ZaiMsTekiyoInputResultData
        Dim dac As New ZaiMsTekiyoInputResultDac
        Return dac.SelectData(userContext)
    End Function

    ''' <summary>
    ''' 更新処理 
    ''' </summary>
    ''' <param name="resultData">入力データ</param>
    Public Sub SetData(ByVal userContext As UserContextData, ByVal resultData As ZaiMsTekiyoInputResultData)
        Dim dac As New ZaiMsTekiyoInputResultDac
        ' Unlike the other input logic classes here, saving goes through DeleteInsertData rather
        ' than WriteData.
        dac.DeleteInsertData(userContext, resultData)
    End Sub

End Class
