' Loads and saves the data of the accounting-data title input screen for the current user context.
' Each method creates its own result data-access object and hands the call straight to it: GetData
' returns the initial display data, and SetData writes edited result data back. Neither method
' keeps state between calls, so they can be called in any order.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 会計データ表題入力ビジネスロジック
''' </summary>
<ClassVersionAttribute("1.2.0")> _
Public Class ZaiSpKaikeiDataHyodaiInputBusinessLogic
    Inherits Framework.BusinessLogic.BusinessLogicBase

#Region "GetData"

    '-------------------------------------------------------------------------------
    '　機能：会計データ表題入力初期表示データを取得する
    '　引数：userContext：ユーザコンテキスト
    '　戻値：会計データ表題入力初期表示データ
    '-------------------------------------------------------------------------------
    Public Function GetData(ByVal userContext As UserContextData) As Data.ZaiSpKaikeiDataHyodaiInputResultData
        ' A new data-access object is created on each call, so nothing is cached here between a
        ' load and a later save.
        Dim resultDac As New Zai.Sp.DataAccess.ZaiSpKaikeiDataHyodaiInputResultDac

        Return resultDac.SelectData(userContext)
    End Function

#End Region

#Region "SetData"

    '-------------------------------------------------------------------------------
    '　機能：会計データ表題入力データを更新する
    '　引数：userContext：ユーザコンテキスト
    '       ：resultData：会計データ表題入力結果データ
    '　戻値：なし
    '-------------------------------------------------------------------------------
    Public Sub SetData(ByVal userContext As Framework.Data.UserContextData, _
                       ByVal resultData As Zai.Sp.Data.ZaiSpKaikeiDataHyodaiInputResultData)

        Dim resultDac As New Zai.Sp.DataAccess.ZaiSpKaikeiDataHyodaiInputResultDac

        resultDac.UpdateData(userContext, resultData)
    End Sub

#End Region

End Class
