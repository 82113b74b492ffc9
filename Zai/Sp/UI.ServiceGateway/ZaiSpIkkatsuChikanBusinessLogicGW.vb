' Reads a ZaiShiwakeDenpyoData and submits an IkkatsuChikan request through the inherited Invoke.
' The request carries an Sp-namespace result object, but the reply is the Fw-namespace
' CZaiTannitsuInfoData.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Public Class ZaiSpIkkatsuChikanBusinessLogicGW
    Inherits Framework.UI.ServiceGateway.ServiceGatewayBase

    ''' <summary>
    ''' Only the user context is sent; the reply is cast to the Fw-namespace slip type.
    ''' </summary>
    Public Function GetData(ByVal userContext As Framework.Data.UserContextData) As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiShiwakeDenpyoData
        Return DirectCast(MyBase.Invoke(userContext, "GetData"), Jalnorex.Ixvorio.Zai.Fw.Data.ZaiShiwakeDenpyoData)
    End Function

    ''' <summary>
    ''' mode follows resultData as a plain Integer.
    ''' </summary>
    Public Function IkkatsuChikan(ByVal userContext As Framework.Data.UserContextData, ByVal resultData As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpIkkatsuChikanResultData, ByVal mode As Integer) As Jalnorex.Ixvorio.Zai.Fw.Data.CZaiTannitsuInfoData
        Return DirectCast(MyBase.Invoke(userContext, "IkkatsuChikan", resultData, mode), Jalnorex.Ixvorio.Zai.Fw.Data.CZaiTannitsuInfoData)
    End Function

End Class
