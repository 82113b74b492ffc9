' Exposes four calls, each forwarding its arguments to the inherited Invoke under the method's own
' name and casting the returned Object to the declared type. The class declares no fields of its
' own, so nothing here ties the calls to an order.
Imports System
Public Class ZaiFw2BumonLogicGW
	Inherits Jalnorex.Ixvorio.Framework.UI.ServiceGateway.ServiceGatewayBase
	
    Public Overloads Function SetParentBumon(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData, ByVal bumonInfoDs As Jalnorex.Ixvorio.Zai.Fw.Data.CmmZaiKomonsakiBumonInfoData) As Jalnorex.Ixvorio.Zai.Fw.Data.CmmZaiKomonsakiBumonInfoData
        
        ' The data set goes in as the only argument. Whatever Invoke yields is cast back to the
        ' same type, and a Nothing result stays Nothing.
        Return CType(Me.Invoke(userContext, "SetParentBumon", New Object() {bumonInfoDs}), Jalnorex.Ixvorio.Zai.Fw.Data.CmmZaiKomonsakiBumonInfoData)
        
    End Function
    
    
    Public Overloads Function GetChildBumon(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData, ByVal bumonNaibuID As Integer, ByVal bumonLevel As String) As Jalnorex.Ixvorio.Zai.Fw.Data.CmmZaiKomonsakiBumonInfoData
        
        ' Array position is the only link between each value and its slot, ID first and level
        ' second, so any reordering of parameters must be mirrored here.
        Return CType(Me.Invoke(userContext, "GetChildBumon", New Object() {bumonNaibuID, bumonLevel}), Jalnorex.Ixvorio.Zai.Fw.Data.CmmZaiKomonsakiBumonInfoData)
        
    End Function
    
    
    Public Overloads Function GetBumonNinzuInfo(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData, ByVal bumonNaibuID() As Integer) As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiBumonNinzuMensekiData
        
        ' The whole Integer array is wrapped as one element of the argument array, not spread into
        ' separate arguments.
        Return CType(Me.Invoke(userContext, "GetBumonNinzuInfo", New Object() {bumonNaibuID}), Jalnorex.Ixvorio.Zai.Fw.Data.ZaiBumonNinzuMensekiData)
        
    End Function
    
    
    Public Overloads Sub CopyBumonTable(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData)
        
        ' An empty Object array is passed because nothing beyond the user context is sent, and
        ' Invoke's result is discarded.
        Me.Invoke(userContext, "CopyBumonTable", New Object() {})
        
        Return
        
    End Sub
	
End Class
