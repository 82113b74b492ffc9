' Gateway whose fetch and save use different data types. GetData returns the list data, and
' SetData sends masking data, each through the inherited Invoke.
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway

Imports FC = Jalnorex.Ixvorio.Framework.Data.UserContextData
Imports DC = Jalnorex.Ixvorio.Zai.Ms.Data.ZaiMsHojoListResultData
Imports MaskingDC = Jalnorex.Ixvorio.Zai.Ms.Data.ZaiMsKakuninMarkInputResultData

''' <summary>
''' ZaiMsHojoListBusinessLogicGWクラス
''' </summary>
Public Class ZaiMsHojoListBusinessLogicGW

    Inherits ServiceGatewayBase

    Public Function GetData(ByVal userContext As FC) As DC
        Return CType(Me.Invoke(userContext, "GetData"), DC)

    End Function

    ''' <summary>
    ''' マスキング情報を設定
    ''' </summary>
    Public Sub SetData(ByVal userContext As FC, ByVal resultData As MaskingDC)
        ' SetData takes MaskingDC, not the DC that GetData returns, so a caller cannot pass the
        ' fetched object straight back. Any reply is dropped.
        Me.Invoke(userContext, "SetData", resultData)

    End Sub

End Class
