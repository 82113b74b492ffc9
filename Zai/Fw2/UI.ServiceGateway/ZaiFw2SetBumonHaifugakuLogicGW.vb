''' <summary>
''' Forwards kiKbn, tsuki and kessanUmuKbn in that order through the inherited Invoke and discards
''' its result.
''' </summary>
Public Class ZaiFw2SetBumonHaifugakuLogicGW
	Inherits Jalnorex.Ixvorio.Framework.UI.ServiceGateway.ServiceGatewayBase
	
	Public Overloads Sub SetBumonHaifugaku(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData, ByVal kiKbn As Integer, ByVal tsuki As Integer, ByVal kessanUmuKbn As String)
		
		Me.Invoke(userContext, "SetBumonHaifugaku", New Object() {kiKbn, tsuki, kessanUmuKbn})
		    
		Return
		
	End Sub
	
End Class
