' Supplies the initial display data for the accounting-data detail input screen. It creates a
' result data-access object and returns whatever its SelectData yields for the user context, with
' no processing of its own.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 会計データ詳細入力ビジネスロジック
''' </summary>
<ClassVersionAttribute("1.2.0")> _
Public Class ZaiSpKaikeiDataShosaiInputBusinessLogic
    Inherits Framework.BusinessLogic.BusinessLogicBase

#Region "GetData"

    '-------------------------------------------------------------------------------
    '　機能：会計データ詳細入力初期表示データを取得する
    '　引数：userContext：ユーザコンテキスト
    '　戻値：会計データ詳細入力初期表示データ
    '-------------------------------------------------------------------------------
    Public Function GetData(ByVal userContext As UserContextData) As Zai.Sp.Data.ZaiSpKaikeiDataShosaiInputResultData
        Dim resultDac As New Zai.Sp.DataAccess.ZaiSpKaikeiDataShosaiInputResultDac

        '会計データ詳細入力初期表示データを取得
        Return resultDac.SelectData(userContext)

    End Function

#End Region

End Class
