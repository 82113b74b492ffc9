' Passes per-use allocation rate input through to ZaiBmHaifuritsuInputResultDac. GetData returns
' SelectData's result for the user context unchanged, and SetData hands the edited data to
' WriteData. Each call makes its own DAC, so the class keeps no state.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Bm.DataAccess
Imports Jalnorex.Ixvorio.Framework.Data

''' <summary>
''' 用途別配賦率入力ビジネスロジック
''' </summary>
<ClassVersion("1.0.0")> _
Public Class ZaiBmHaifuritsuInputBusinessLogic

    Inherits BusinessLogicBase

    ''' <summary>
    ''' データ取得用処理
    ''' </summary>
    Public Function GetData(ByVal userContext As UserContextData) As ZaiBmHaifuritsuInputResultData

        Dim dac As New ZaiBmHaifuritsuInputResultDac
        Return dac.SelectData(userContext)

    End Function

    ''' <summary>
    ''' データ設定用処理
    ''' </summary>
    Public Sub SetData(ByVal userContext As UserContextData, ByVal resultData As ZaiBmHaifuritsuInputResultData)

        Dim dac As New ZaiBmHaifuritsuInputResultDac
        dac.WriteData(userContext, resultData)

    End Sub

End Class
