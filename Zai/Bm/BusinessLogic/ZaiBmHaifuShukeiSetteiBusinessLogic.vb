' Forwards allocation summary settings to ZaiBmHaifuShukeiSetteiResultDac. GetData returns
' whatever SelectData yields for the user context, and SetData passes the edited result data to
' WriteData. A new DAC is made for each call, so nothing is held between calls.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Bm.DataAccess
Imports Jalnorex.Ixvorio.Framework.Data

''' <summary>
''' 配賦集計表設定ビジネスロジック
''' </summary>
<ClassVersion("1.0.0")> _
Public Class ZaiBmHaifuShukeiSetteiBusinessLogic

    Inherits BusinessLogicBase

    ''' <summary>
    ''' データ取得用処理
    ''' </summary>
    Public Function GetData(ByVal userContext As UserContextData) As ZaiBmHaifuShukeiSetteiResultData

        Dim dac As New ZaiBmHaifuShukeiSetteiResultDac
        Return dac.SelectData(userContext)

    End Function

    ''' <summary>
    ''' データ設定用処理
    ''' </summary>
    Public Sub SetData(ByVal userContext As UserContextData, ByVal resultData As ZaiBmHaifuShukeiSetteiResultData)

        Dim dac As New ZaiBmHaifuShukeiSetteiResultDac
        dac.WriteData(userContext, resultData)

    End Sub

End Class
