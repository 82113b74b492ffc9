' Offers two reads and one write through the gateway base's Invoke, each keyed by an operation
' name matching the method. GetData and GetData2 cast their replies to different data types.
' UpdateInfo takes an untyped DataSet and discards whatever Invoke returns.
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports System.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class ZaiKsKabunushiShihonBusinessLogicGW
    Inherits ServiceGatewayBase

    Public Function GetData(userContext As UserContextData) As ZaiKessanshoKabunushiGenponData
        Return CType(Me.Invoke(userContext, "GetData"), ZaiKessanshoKabunushiGenponData)
    End Function

    Public Function GetData2(userContext As UserContextData) As ZaiYosoShikibetsuData
        Return CType(Me.Invoke(userContext, "GetData2"), ZaiYosoShikibetsuData)
    End Function

    Public Sub UpdateInfo(userContext As UserContextData, value As DataSet)
        ' The DataSet is forwarded without any check, so a Nothing value reaches Invoke as
        ' Nothing.
        Me.Invoke(userContext, "UpdateInfo", value)
    End Sub

End Class
