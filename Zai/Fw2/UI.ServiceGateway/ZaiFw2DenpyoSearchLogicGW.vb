' Wraps six search and totalling calls behind the inherited Invoke. Four take a
' ZaiFw2SearchJyokenData and four return a CZaiShiwakeSearchKekkaInfoData. ShiwakeTsukibetsuTotal
' instead takes such a result set back in, together with three Fw data sets, and returns a
' ZaiFw2KamokuShukeiInfoData, so a caller can run a search first and feed its result to that call.
' IsShiwakeSearchData answers with only a Boolean for the same kind of condition object.
Imports System
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Public Class ZaiFw2DenpyoSearchLogicGW
	Inherits Jalnorex.Ixvorio.Framework.UI.ServiceGateway.ServiceGatewayBase
	
	
    Public Overloads Function ShiwakeSearch(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData, ByVal searchJyoken As Jalnorex.Ixvorio.Zai.Fw2.Data.ZaiFw2SearchJyokenData, ByVal isZeinukiOmitSeparate As Boolean) As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiShiwakeSearchKekkaInfoData
        
        ' isZeinukiOmitSeparate travels second, after the condition object.
        Return CType(Me.Invoke(userContext, "ShiwakeSearch", New Object() {searchJyoken, isZeinukiOmitSeparate}), Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiShiwakeSearchKekkaInfoData)
        
    End Function
    
    
    Public Overloads Function IsShiwakeSearchData(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData, ByVal searchJyoken As Jalnorex.Ixvorio.Zai.Fw2.Data.ZaiFw2SearchJyokenData) As Boolean
        
        ' A Nothing result becomes False through CType, so it cannot be told apart from an
        ' explicit False.
        Return CType(Me.Invoke(userContext, "IsShiwakeSearchData", New Object() {searchJyoken}), Boolean)
        
    End Function
    
    
    ''' <summary>
    ''' tsukiTo lacks the ByVal keyword, but Visual Basic passes it by value anyway. Unlike the
    ''' other searches, this one takes loose values rather than a condition object, and all seven,
    ''' including the Date, are boxed into the array in parameter order.
    ''' </summary>
    Public Overloads Function ShiwakeSearchInputCheckListUse(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData, ByVal kiKbn As Integer, ByVal tsukiFrom As Integer, tsukiTo As Integer, ByVal kessanShiwakeKbn As String, ByVal sortNumberKbn As String, ByVal shiwakeInputDate As Date, ByVal tantoshaID As String) As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiShiwakeSearchKekkaInfoData
        
        Return CType(Me.Invoke(userContext, "ShiwakeSearchInputCheckListUse", New Object() {kiKbn, tsukiFrom, tsukiTo, kessanShiwakeKbn, sortNumberKbn, shiwakeInputDate, tantoshaID}), Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiShiwakeSearchKekkaInfoData)
        
    End Function	    
       
       Public Overloads Function ShiwakeNikkiChoBumonUse(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData, ByVal searchJyoken As Jalnorex.Ixvorio.Zai.Fw2.Data.ZaiFw2SearchJyokenData) As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiShiwakeSearchKekkaInfoData
        
        ' Same argument shape as IsShiwakeSearchData, but the result is cast to the search result
        ' data set instead of a Boolean.
        Return CType(Me.Invoke(userContext, "ShiwakeNikkiChoBumonUse", New Object() {searchJyoken}), Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiShiwakeSearchKekkaInfoData)	   
              
    End Function
    
    
       ''' <summary>
       ''' The eight Integer parameters come first, then the search result data set and three Fw
       ''' data sets.
       ''' </summary>
       Public Overloads Function ShiwakeTsukibetsuTotal(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData, ByVal shukeiKbn As Integer, ByVal shiteiKamoku1 As Integer, ByVal shiteiKamoku2 As Integer, ByVal shiteiKamoku3 As Integer, ByVal shiteiKamoku4 As Integer, ByVal shiteiKamoku5 As Integer, ByVal karibaraiShohizeiNaibuID As Integer, ByVal kariukeShohizeiNaibuID As Integer, ByVal shiwakeSearchKekkaInfoDs As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiShiwakeSearchKekkaInfoData, ByVal komonsakiInfoData As Jalnorex.Ixvorio.Zai.Fw.Data.CmmKomonsakiInfoData, ByVal basicInfoData As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiBasicInfoData, ByVal komonsakiEarlyShohizeiInfoData As Jalnorex.Ixvorio.Zai.Fw.Data.CmmKomonsakiEarlyShohizeiInfoData) As Jalnorex.Ixvorio.Zai.Fw2.Data.ZaiFw2KamokuShukeiInfoData
	    
	    ' All twelve arguments are positional. Swapping any two of the eight Integers still
	    ' compiles but sends each value to the wrong slot, so keep the array and the parameter
	    ' list in step.
	    Return CType(Me.Invoke(userContext, "ShiwakeTsukibetsuTotal", New Object() {shukeiKbn, shiteiKamoku1, shiteiKamoku2, shiteiKamoku3, shiteiKamoku4, shiteiKamoku5, karibaraiShohizeiNaibuID, kariukeShohizeiNaibuID, shiwakeSearchKekkaInfoDs, komonsakiInfoData, basicInfoData, komonsakiEarlyShohizeiInfoData}), Jalnorex.Ixvorio.Zai.Fw2.Data.ZaiFw2KamokuShukeiInfoData)
	    
    End Function

       Public Overloads Function ShiwakeBunriSearch(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData, ByVal searchJyoken As Jalnorex.Ixvorio.Zai.Fw2.Data.ZaiFw2SearchJyokenData, ByVal isZeinukiOmitSeparate As Boolean, ByVal furikaeZeikomiDenKbn As Boolean, ByVal sortNumberKbn As String) As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiShiwakeSearchKekkaInfoData
           
           ' The two Booleans and the String follow the condition object in parameter order.
           Return CType(Me.Invoke(userContext, "ShiwakeBunriSearch", New Object() {searchJyoken, isZeinukiOmitSeparate, furikaeZeikomiDenKbn, sortNumberKbn}), Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiShiwakeSearchKekkaInfoData)
           
       End Function

End Class
