' Reads and writes ZaiFw2PrintStyleInputResultData through the inherited Invoke. GetData sends no
' arguments beyond the user context, and SetData sends the data set back as its only argument.
Imports System
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Public Class ZaiFw2PrintStyleInputBusinessLogicGW
	Inherits Jalnorex.Ixvorio.Framework.UI.ServiceGateway.ServiceGatewayBase
	
	
       Public Overloads Function GetData(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData) As Jalnorex.Ixvorio.Zai.Fw2.Data.ZaiFw2PrintStyleInputResultData
           
           Return CType(Me.Invoke(userContext, "GetData", New Object() {}), Jalnorex.Ixvorio.Zai.Fw2.Data.ZaiFw2PrintStyleInputResultData)
           
       End Function
       
       
       Public Overloads Sub SetData(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData, ByVal resultData As Jalnorex.Ixvorio.Zai.Fw2.Data.ZaiFw2PrintStyleInputResultData)
           
           ' Invoke's result is dropped, so this Sub reports nothing back to the caller.
           Me.Invoke(userContext, "SetData", New Object() {resultData})
           
           Return
           
       End Sub
       
End Class
