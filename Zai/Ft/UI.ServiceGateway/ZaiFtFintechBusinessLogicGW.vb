' Exposes fintech import, mapping, account and duplicate-check operations as thin wrappers that
' each forward a user context, the calling method's own name and any remaining arguments to
' Invoke, inherited from ServiceGatewayBase. The class declares no fields, so each call stands
' alone, and a Get needs no prior Set. Functions return whatever Invoke yields as their declared
' type, while Subs discard its result. Because the name comes from reflection at run time, a
' public method's name is the string passed on.
Imports System.Reflection
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Ft.Data

''' <summary>
''' Every member is a one-line call to the inherited Invoke, so behaviour on null, empty or failing
''' input is decided by Invoke, not here.
''' </summary>
Public Class ZaiFtFintechBusinessLogicGW
	Inherits ServiceGatewayBase

	Public Function GetFinancialSelectData(userContext As UserContextData) As ZaiFtFinancialSelectData
		' GetCurrentMethod is evaluated inside this method, so the string sent is
		' "GetFinancialSelectData". The same pattern in every member means renaming a method
		' changes the name handed to Invoke.
		Return Invoke(userContext, MethodBase.GetCurrentMethod.Name)
	End Function

	Public Function GetReceiptImportData(usercontext As UserContextData) As ZaiFtReceiptImportData
		Return Invoke(usercontext, MethodBase.GetCurrentMethod.Name)
	End Function

	Public Sub SetReceiptImportData(usercontext As UserContextData, data As ZaiFtReceiptImportData, isMappingWrite As Boolean)
		' data and isMappingWrite follow the name positionally, in parameter order, and the flag
		' is forwarded untouched.
		Invoke(usercontext, MethodBase.GetCurrentMethod.Name, data, isMappingWrite)
	End Sub

	Public Function GetBankImportData(usercontext As UserContextData) As ZaiFtBankImportData
		Return Invoke(usercontext, MethodBase.GetCurrentMethod.Name)
	End Function

	Public Function GetBankFileDataImportData(usercontext As UserContextData) As ZaiFtBankFileDataImportData
		Return Invoke(usercontext, MethodBase.GetCurrentMethod.Name)
	End Function

	Public Function GetDepositDuplicateCheckShiwake(usercontext As UserContextData, denpyoDates As String, kamokuNaibuID As Integer) As ZaiShiwakeDenpyoData
		' denpyoDates and kamokuNaibuID are forwarded as given, with no parsing or validation at
		' this layer.
		Return Invoke(usercontext, MethodBase.GetCurrentMethod.Name, denpyoDates, kamokuNaibuID)
	End Function

	Public Function GetDuplicateCheckShiwake(userContext As UserContextData, serialNumbers As String) As VZaiShiwakeDenpyoData
		' serialNumbers is a single String, passed through unchanged.
		Return Invoke(userContext, MethodBase.GetCurrentMethod.Name, serialNumbers)
	End Function

	Public Function GetMappingBankData(userContext As UserContextData) As ZaiFtMappingBankData
		Return Invoke(userContext, MethodBase.GetCurrentMethod.Name)
	End Function

	Public Function GetMappingReceiptData(userContext As UserContextData) As ZaiFtMappingReceiptData
		Return Invoke(userContext, MethodBase.GetCurrentMethod.Name)
	End Function

	Public Sub SetMappingReceiptData(userContext As UserContextData, mappingReceiptData As ZaiFtMappingReceiptData)
		Invoke(userContext, MethodBase.GetCurrentMethod.Name, mappingReceiptData)
	End Sub

	Public Function GetMappingBankFileData(userContext As UserContextData) As ZaiFtMappingBankFileData
		Return Invoke(userContext, MethodBase.GetCurrentMethod.Name)
	End Function

	Public Sub SetMappingBankFileData(userContext As UserContextData, ds As ZaiFintechMappingBankFileData)
		Invoke(userContext, MethodBase.GetCurrentMethod.Name, ds)
	End Sub

	Public Function GetFintechData(userContext As UserContextData) As DataSet
		' Like GetAccountData and GetBankFileAccountData, this returns a plain DataSet rather than
		' a typed dataset class.
		Return Invoke(userContext, MethodBase.GetCurrentMethod.Name)
	End Function

	Public Sub SetFintechData(userContext As UserContextData, ds As DataSet)
		Invoke(userContext, MethodBase.GetCurrentMethod.Name, ds)
	End Sub

	Public Function GetAccountData(userContext As UserContextData) As DataSet
		Return Invoke(userContext, MethodBase.GetCurrentMethod.Name)
	End Function

	Public Sub SetAccountData(userContext As UserContextData, mappingAccountDs As ZaiFintechMappingAccountData, fintechInfoDs As ZaiFintechInfoData)
		' Two datasets go out in one call, mapping first and info second. Swapping them would
		' change the argument order Invoke receives.
		Invoke(userContext, MethodBase.GetCurrentMethod.Name, mappingAccountDs, fintechInfoDs)
	End Sub

	Public Sub SetMappingBankData(userContext As UserContextData, ds As DataSet)
		Invoke(userContext, MethodBase.GetCurrentMethod.Name, ds)
	End Sub

	Public Function GetBankFileAccountData(userContext As UserContextData) As DataSet
		Return Invoke(userContext, MethodBase.GetCurrentMethod.Name)
	End Function

	Public Sub SetBankFileAccountData(userContext As UserContextData, mappingAccountDs As ZaiFintechBankFileMappingAccountData, fintechInfoDs As ZaiFintechInfoData)
		Invoke(userContext, MethodBase.GetCurrentMethod.Name, mappingAccountDs, fintechInfoDs)
	End Sub

	Public Function GetDuplicateCheckShiwakeData(usercontext As UserContextData) As DataSet
		' This takes no filter arguments, unlike GetDuplicateCheckShiwake and
		' GetDepositDuplicateCheckShiwake.
		Return Invoke(usercontext, MethodBase.GetCurrentMethod.Name)
	End Function

End Class
