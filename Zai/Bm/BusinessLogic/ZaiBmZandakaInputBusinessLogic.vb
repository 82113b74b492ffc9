' Moves balance-input result data between callers and the data-access layer: GetData reads it for
' a user context and SetData writes it back, each through a fresh ZaiBmZandakaInputResultDac, so
' the class keeps no state and needs no call order.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Bm.DataAccess
Imports Jalnorex.Ixvorio.Zai.Bm.Data

''' <summary>
''' 残高入力
''' </summary>
<ClassVersionAttribute("1.0.1")> _
Public Class ZaiBmZandakaInputBusinessLogic
    Inherits BusinessLogicBase

    Sub New()
    End Sub

    ''' <summary>
    ''' DB登録されているデータを取得する
    ''' </summary>
    Public Function GetData(ByVal userContext As UserContextData) As ZaiBmZandakaInputResultData
        ' A new instance per call, so nothing is cached between reads.
        Dim dac As New ZaiBmZandakaInputResultDac
        Return dac.SelectData(userContext)
    End Function

    ''' <summary>
    ''' DB登録する
    ''' </summary>
    Public Sub SetData(ByVal userContext As UserContextData, ByVal resultData As ZaiBmZandakaInputResultData)
        Dim dac As New ZaiBmZandakaInputResultDac
        ' resultData is passed on unchecked here.
        dac.WriteData(userContext, resultData)
    End Sub

End Class
