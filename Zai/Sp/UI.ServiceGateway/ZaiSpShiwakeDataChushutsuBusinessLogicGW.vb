' Wraps three calls on ZaiSpShiwakeDataChushutsuResultData through the inherited Invoke: GetData
' returns one, UppdateData sends one back, and GetShiwakeData sends one with SelectID and gets a
' DataTable. The operation names are string literals, so renaming a method here leaves the name
' that Invoke receives unchanged.
Imports Jalnorex.Ixvorio.Framework.Data

Public Class ZaiSpShiwakeDataChushutsuBusinessLogicGW
    Inherits Jalnorex.Ixvorio.Framework.UI.ServiceGateway.ServiceGatewayBase

    Public Function GetData(ByVal userContext As UserContextData) As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpShiwakeDataChushutsuResultData
        Return CType(Me.Invoke(userContext, "GetData"), Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpShiwakeDataChushutsuResultData)
    End Function

    Public Sub UppdateData(ByVal userContext As UserContextData, ByVal ResultData As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpShiwakeDataChushutsuResultData)
        Me.Invoke(userContext, "UppdateData", ResultData)
    End Sub

    Public Function GetShiwakeData(ByVal userContext As UserContextData, ByVal ResultData As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpShiwakeDataChushutsuResultData, ByVal SelectID As String) As System.Data.DataTable
        Return CType(Me.Invoke(userContext, "GetShiwakeData", ResultData, SelectID), System.Data.DataTable)
    End Function
End Class
