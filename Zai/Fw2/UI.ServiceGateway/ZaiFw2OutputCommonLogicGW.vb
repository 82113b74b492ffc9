' Forwards kiKbn through the inherited Invoke as the only argument and casts the result to
' ZaiFw2OutputJigyoNendoInfoData; a Nothing result stays Nothing.
Imports System
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Public Class ZaiFw2OutputCommonLogicGW
	Inherits Jalnorex.Ixvorio.Framework.UI.ServiceGateway.ServiceGatewayBase
	
	
	Public Overloads Function GetOutputJigyoNendo(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData, ByVal kiKbn As Integer) As Jalnorex.Ixvorio.Zai.Fw2.Data.ZaiFw2OutputJigyoNendoInfoData
		
		Return CType(Me.Invoke(userContext, "GetOutputJigyoNendo", New Object() {kiKbn}), Jalnorex.Ixvorio.Zai.Fw2.Data.ZaiFw2OutputJigyoNendoInfoData)
		
	End Function
	
End Class
