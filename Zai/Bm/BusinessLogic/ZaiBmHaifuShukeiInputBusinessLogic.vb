' Thin pass-through for allocation summary input. GetData and SetData each create their own
' ZaiBmHaifuShukeiInputResultDac and forward the user context and kyotsuhiBumon to it, so the data
' access class decides what is read or written.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Bm.DataAccess
Imports Jalnorex.Ixvorio.Framework.Data

''' <summary>
''' 配賦集計表入力ビジネスロジック
''' </summary>
<ClassVersion("1.0.0")> _
Public Class ZaiBmHaifuShukeiInputBusinessLogic

    Inherits BusinessLogicBase

    ''' <summary>
    ''' データ取得用処理
    ''' </summary>
    Public Function GetData(ByVal userContext As UserContextData, ByVal kyotsuhiBumon As String) As ZaiBmHaifuShukeiInputResultData

        Dim dac As New ZaiBmHaifuShukeiInputResultDac
        ' No state is kept between calls, and the DAC's result is returned unchanged.
        Return dac.SelectData(userContext, kyotsuhiBumon)

    End Function

    ''' <summary>
    ''' データ設定用処理
    ''' </summary>
    Public Sub SetData(ByVal userContext As UserContextData, ByVal kyotsuhiBumon As String, ByVal resultData As ZaiBmHaifuShukeiInputResultData)

        Dim dac As New ZaiBmHaifuShukeiInputResultDac
        dac.WriteData(userContext, kyotsuhiBumon, resultData)

    End Sub

End Class
