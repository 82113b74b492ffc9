' A gateway keyed by an integer ID. GetData and GetDataShiwakeJishoMeisai each send jishoID to
' Invoke under different operation names and return the same result type, and SetData sends a
' result object back.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ms.Data

Public Class ZaiMsShiwakeJishoZaimu2InputBusinessLogicGW
    Inherits ServiceGatewayBase

    Public Function GetData(ByVal userContext As UserContextData, ByVal jishoID As Integer) As ZaiMsShiwakeJishoZaimu2InputResultData
        Return CType(MyBase.Invoke(userContext, "GetData", jishoID), ZaiMsShiwakeJishoZaimu2InputResultData)
    End Function

    ''' <summary>
    ''' It has the same signature and return type as GetData; only the operation name sent differs.
    ''' </summary>
    Public Function GetDataShiwakeJishoMeisai(ByVal userContext As UserContextData, ByVal jishoID As Integer) As ZaiMsShiwakeJishoZaimu2InputResultData
        Return CType(MyBase.Invoke(userContext, "GetDataShiwakeJishoMeisai", jishoID), ZaiMsShiwakeJishoZaimu2InputResultData)
    End Function

    Public Sub SetData(ByVal userContext As UserContextData, ByVal dataResult As ZaiMsShiwakeJishoZaimu2InputResultData)
        MyBase.Invoke(userContext, "SetData", dataResult)
    End Sub

End Class
