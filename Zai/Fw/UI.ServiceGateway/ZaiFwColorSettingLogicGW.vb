' Gateway that maps a ZaiFwConst.Category to a ZaiFwConst.CategoryColor and fetches a
' ZaiCategoryColorData array through Invoke.
Imports  Jalnorex.Ixvorio.Framework.Data
Imports  Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports  Jalnorex.Ixvorio.Zai.Fw.Data

Public Class ZaiFwColorSettingLogicGW
    Inherits ServiceGatewayBase

	Public Function GetCategoryColor(
		ByVal UserContext As UserContextData,
		ByVal Category As ZaiFwConst.Category) As ZaiFwConst.CategoryColor

		' The enum value goes to Invoke as its only extra argument, and the result is cast back to
		' an enum.
		Return CType(Invoke(UserContext, "GetCategoryColor", Category),
				   ZaiFwConst.CategoryColor)
	End Function

	Public Function GetCategoryColorList(
		ByVal UserContext As UserContextData,
		ByVal Category As ZaiFwConst.CategoryColor) As ZaiCategoryColorData()

		' The result is cast to an array type, so a returned Nothing becomes a Nothing array, not
		' an empty one.
		Return CType(Invoke(userContext, "GetCategoryColorList", Category),
					 ZaiCategoryColorData())

	End Function
End Class
