' Loads and saves the data of the journal data extraction screen. Each call creates a result
' data-access object and forwards to its SelectData or UppdateData, passing the user context and,
' for saving, the edited result data.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 仕訳データ抽出ビジネスロジック
''' </summary>
<ClassVersionAttribute("1.2.0")> _
Public Class ZaiSpShiwakeDataChushutsuBusinessLogic
    Inherits Framework.BusinessLogic.BusinessLogicBase

#Region "GetData"

    '-------------------------------------------------------------------------------
    '　機能：仕訳データ抽出初期表示データを取得する
    '　引数：userContext：ユーザコンテキスト
    '　戻値：仕訳データ抽出初期表示データ
    '-------------------------------------------------------------------------------
    Public Function GetData(ByVal userContext As UserContextData) As Data.ZaiSpShiwakeDataChushutsuResultData
        ' Each method builds its own data-access object, so no state is shared between loading and
        ' updating.
        Dim chushutsuResultDac As New Sp.DataAccess.ZaiSpShiwakeDataChushutsuResultDac

        Return chushutsuResultDac.SelectData(userContext)
    End Function
#End Region

#Region "SetData"

    '-------------------------------------------------------------------------------
    '　機能：仕訳データ抽出データ更新する
    '　引数：userContext：ユーザコンテキスト
    '       ：resultData：仕訳データ抽出結果データ
    '　戻値：なし
    '-------------------------------------------------------------------------------
    Public Sub UppdateData(ByVal userContext As UserContextData, ByVal resultData As Sp.Data.ZaiSpShiwakeDataChushutsuResultData)
        Dim chushutsuResultDac As New Sp.DataAccess.ZaiSpShiwakeDataChushutsuResultDac

        chushutsuResultDac.UppdateData(userContext, resultData)
    End Sub

#End Region

End Class
