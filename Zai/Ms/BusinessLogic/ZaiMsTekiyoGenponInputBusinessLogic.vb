' Passes reads and writes of ZaiMsTekiyoGenponInputResultData straight to
' ZaiMsTekiyoGenponInputResultDac, creating a new data access object for each call. GetData
' selects by the user context and kamokuTaikeiNaibuID, and SetData hands the edited dataset to
' WriteData.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Ms.DataAccess
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 摘要原本入力に係るビジネスロジック
''' </summary>
<ClassVersion("1.0.0")> _
Public Class ZaiMsTekiyoGenponInputBusinessLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' データ取得
    ''' </summary>
    ''' <returns>表示用データ</returns>
    Public Function GetData(ByVal userContext As UserContextData, ByVal kamokuTaikeiNaibuID As Integer) As ZaiMsTekiyoGenponInputResultData
        Dim dac As New ZaiMsTekiyoGenponInputResultDac
        ' kamokuTaikeiNaibuID is passed on as given, without a range or existence check.
        Return dac.SelectData(userContext, kamokuTaikeiNaibuID)
    End Function

    ''' <summary>
    ''' 更新処理 
    ''' </summary>
    ''' <param name="resultData">入力データ</param>
    Public Sub SetData(ByVal userContext As UserContextData, ByVal resultData As ZaiMsTekiyoGenponInputResultData)
        Dim dac As New ZaiMsTekiyoGenponInputResultDac
        Dim resultDs As ZaiMsTekiyoGenponInputResultData = resultData
        dac.WriteData(userContext, resultDs)
    End Sub

End Class
