' Groups four checks that forward an ID or a pair of values through the inherited Invoke. Three
' return a String cast from the result. CheckProjectShiyoUmu returns a
' ZaiFw2CheckProjectShiyoUmuResultData, written fully qualified even though its namespace is
' imported.
Imports System
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Public Class ZaiFw2DeleteCheckLogicGW
	Inherits Jalnorex.Ixvorio.Framework.UI.ServiceGateway.ServiceGatewayBase
	
	
    Public Overloads Function CheckBumonShiyoUmu(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData, ByVal bumonNaibuID As Integer, ByVal processKbn As Boolean) As String
        
        ' CType to String leaves a Nothing result as Nothing, so callers must handle Nothing.
        Return CType(Me.Invoke(userContext, "CheckBumonShiyoUmu", New Object() {bumonNaibuID, processKbn}), String)
        
    End Function
    
    
    Public Overloads Function CheckHojoKamokuShiyoUmu(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData, ByVal hojoNaibuID As Integer, ByVal kamokuNaibuID As Integer) As String
        
        ' hojoNaibuID precedes kamokuNaibuID in the array, matching the parameter order.
        Return CType(Me.Invoke(userContext, "CheckHojoKamokuShiyoUmu", New Object() {hojoNaibuID, kamokuNaibuID}), String)
        
    End Function
    
    
    Public Overloads Function CheckKamokuShiyoUmu(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData, ByVal kamokuNaibuID As Integer) As String
        
        Return CType(Me.Invoke(userContext, "CheckKamokuShiyoUmu", New Object() {kamokuNaibuID}), String)
        
    End Function
	
    Public Overloads Function CheckProjectShiyoUmu(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData, ByVal bumonNaibuID As String ,Byval ProjectKansetsuhiKbn As String) As Jalnorex.Ixvorio.Zai.Fw2.Data.ZaiFw2CheckProjectShiyoUmuResultData
        
           ' Unlike the other checks, bumonNaibuID is typed String here and is passed through
           ' unchanged ahead of ProjectKansetsuhiKbn.
           Return CType(Me.Invoke(userContext, "CheckProjectShiyoUmu", New Object() {bumonNaibuID,ProjectKansetsuhiKbn}), Jalnorex.Ixvorio.Zai.Fw2.Data.ZaiFw2CheckProjectShiyoUmuResultData)
        
    End Function
    
End Class
