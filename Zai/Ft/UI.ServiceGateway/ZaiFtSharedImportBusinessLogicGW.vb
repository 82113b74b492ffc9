' Forwards shared-import select, data and mapping requests through the inherited Invoke. Each call
' passes the calling method's own name, taken by reflection, followed by its arguments. In every
' member, serviceType is the final argument.
Imports System.Reflection
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Ft.Data

Public Class ZaiFtSharedImportBusinessLogicGW
	Inherits ServiceGatewayBase

	Public Function GetSharedImportSelectData(usercontext As UserContextData, serviceType As String) As ZaiSharedImportSelectInfoData
		Return Invoke(usercontext, MethodBase.GetCurrentMethod.Name, serviceType)
	End Function

	Public Function GetSharedImportData(usercontext As UserContextData, serviceType As String) As ZaiFtSharedImportData
		Return Invoke(usercontext, MethodBase.GetCurrentMethod.Name, serviceType)
	End Function

	Public Sub SetSharedImportData(usercontext As UserContextData, data As ZaiFtSharedImportData, selecrData As ZaiSharedImportSelectInfoData, serviceType As String)
		' The import data and the select info go out in one call, followed by serviceType, in that
		' order.
		Invoke(usercontext, MethodBase.GetCurrentMethod.Name, data, selecrData, serviceType)
	End Sub

	Public Function GetSharedImportMappingData(usercontext As UserContextData, serviceType As String) As ZaiFtSharedImportMappingData
		Return Invoke(usercontext, MethodBase.GetCurrentMethod.Name, serviceType)
	End Function

	Public Sub SetSharedMappingData(usercontext As UserContextData, data As ZaiSharedImportMappingData, serviceType As String)
		' The name sent is "SetSharedMappingData", and the data parameter is typed
		' ZaiSharedImportMappingData.
		Invoke(usercontext, MethodBase.GetCurrentMethod.Name, data, serviceType)
	End Sub

End Class
