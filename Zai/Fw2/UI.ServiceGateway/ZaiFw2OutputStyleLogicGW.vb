' Fetches a ZaiOutputStyleData through the inherited Invoke, sending nothing beyond the user
' context, and casts the Object result.
Imports System
Public Class ZaiFw2OutputStyleLogicGW
	Inherits Jalnorex.Ixvorio.Framework.UI.ServiceGateway.ServiceGatewayBase
	
	
	Public Overloads Function GetData(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData) As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiOutputStyleData
		
		Return CType(Me.Invoke(userContext, "GetData", New Object() {}), Jalnorex.Ixvorio.Zai.Fw.Data.ZaiOutputStyleData)
		
	End Function
	
End Class
