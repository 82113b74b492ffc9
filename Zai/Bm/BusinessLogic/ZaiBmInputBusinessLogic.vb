' Business logic for department input. Nothing is read when the screen loads, and SetData forwards
' the user's entries to ZaiBmInputResultDac.WriteData.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Bm.DataAccess
Imports Jalnorex.Ixvorio.Zai.Bm
Imports Jalnorex.Ixvorio.Framework.Data

''' <summary>
''' 部門入力業務ビジネスロジッククラス
''' </summary>
<ClassVersion("1.0.0")> _
Public Class ZaiBmInputBusinessLogic

    Inherits BusinessLogicBase

    ''' <summary>
    ''' データ取得用処理
    ''' </summary>
    Public Function GetData(ByVal userContext As UserContextData) As ZaiBmInputResultData

        ' No query is run here, so the caller always starts from an empty ZaiBmInputResultData.
        Return New ZaiBmInputResultData

    End Function

    ''' <summary>
    ''' データ設定用処理
    ''' </summary>
    Public Sub SetData(ByVal userContext As UserContextData, ByVal resultData As ZaiBmInputResultData)

        Dim dac As New ZaiBmInputResultDac
        dac.WriteData(userContext, resultData)

    End Sub

End Class
