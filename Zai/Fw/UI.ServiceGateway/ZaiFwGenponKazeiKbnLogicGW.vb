' Gateway for ZaiKazeiKbnGenponData. It can fetch the whole set through Invoke, filter a supplied
' set into a ZaiFwKazeiKbnData array, or fetch the details of one kazeiKbn.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class ZaiFwGenponKazeiKbnLogicGW
    Inherits ServiceGatewayBase

	Public Function GetGenponKazeiKbn(
		ByVal userContext As UserContextData
	) As ZaiKazeiKbnGenponData

		Return CType(Invoke(userContext, "GetGenponKazeiKbn"), ZaiKazeiKbnGenponData)

	End Function

	''' <summary>
	''' kazeiKbnDs is passed in by the caller, usually the result of GetGenponKazeiKbn, and is not
	''' fetched here.
	''' </summary>
	Public Function GetGenponKazeiKbnList(
		 ByVal userContext As UserContextData,
		 ByVal kazeiKbnDs As ZaiKazeiKbnGenponData,
		 ByVal jigyobunruiType As Boolean,
		 ByVal kazeiType As String,
		 ByVal shoriKbn As String,
		 ByVal isInvalidKazeiKbnUse As ZaiFwInvalidKazeiKbnUseSettingData
	 ) As ZaiFwKazeiKbnData()

		' Five values follow the operation name in this fixed order. kazeiType and shoriKbn are
		' both String, so swapping them compiles without error.
		Return CType(Invoke(userContext, "GetGenponKazeiKbnList",
								kazeiKbnDs,
								jigyobunruiType,
								kazeiType,
								shoriKbn,
								isInvalidKazeiKbnUse),
					 ZaiFwKazeiKbnData())

	End Function

	Public Function GetGenponKazeiKbnInfo(
		ByVal userContext As UserContextData,
		ByVal kazeiKbnDs As ZaiKazeiKbnGenponData,
		ByVal jigyobunruiType As Boolean,
		ByVal kazeiType As String,
		ByVal kazeiKbn As Integer,
		ByVal shoriKbn As String
	) As ZaiKazeiKbnGenponData

		' Here kazeiKbn sits between kazeiType and shoriKbn, and there is no isInvalidKazeiKbnUse
		' argument. The result is a single ZaiKazeiKbnGenponData, not an array.
		Return CType(Invoke(userContext, "GetGenponKazeiKbnInfo",
								kazeiKbnDs,
								jigyobunruiType,
								kazeiType,
								kazeiKbn,
								shoriKbn),
					 ZaiKazeiKbnGenponData)

	End Function

End Class
