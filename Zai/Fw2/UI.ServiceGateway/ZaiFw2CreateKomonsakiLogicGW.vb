' Forwards two operations through the inherited Invoke, each returning a Boolean cast from the
' Object result.
Imports System
Public Class ZaiFw2CreateKomonsakiLogicGW
	Inherits Jalnorex.Ixvorio.Framework.UI.ServiceGateway.ServiceGatewayBase
	
	
    Public Overloads Function CreateKomonsaki(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData) As Boolean
        
        ' CType turns a Nothing result into False, so a missing reply reads the same as an
        ' explicit False.
        Return CType(Me.Invoke(userContext, "CreateKomonsaki", New Object() {}), Boolean)
        
    End Function
    
    
    Public Overloads Function CreateKamoku(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData, ByVal kamokuTaikeiNaibuID As Integer, ByVal seizogenkaShiyoKbn As Boolean) As Boolean
        
        ' The ID and the flag are sent in that order.
        Return CType(Me.Invoke(userContext, "CreateKamoku", New Object() {kamokuTaikeiNaibuID, seizogenkaShiyoKbn}), Boolean)
        
    End Function
    
End Class
