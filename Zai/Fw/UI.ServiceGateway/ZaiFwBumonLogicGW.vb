' Gateway that fetches CmmZaiKomonsakiBumonInfoData through Invoke. It can fetch for the whole
' context, or for one entry picked by a String code or an Integer ID passed as the single extra
' argument.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class ZaiFwBumonLogicGW
    Inherits ServiceGatewayBase

	Public Function GetKomonsakiBumonInfo(
		ByVal userContext As UserContextData 
	) As CmmZaiKomonsakiBumonInfoData

		Return CType(Invoke(userContext, "GetKomonsakiBumonInfo"),
						CmmZaiKomonsakiBumonInfoData)

	End Function

	''' <summary>
	''' Differs from GetKomonsakiBumonInfo only in the operation name sent to Invoke. The argument
	''' and the return type are the same.
	''' </summary>
	Public Function GetKomonsakiBumonInfo_Level0(
		 ByVal userContext As UserContextData 
	) As CmmZaiKomonsakiBumonInfoData

		Return CType(Invoke(userContext, "GetKomonsakiBumonInfo_Level0"),
						CmmZaiKomonsakiBumonInfoData)

	End Function

	' 取得した部門情報

	Public Function GetBumonDataByBumonCode(
		 ByVal UserContext As UserContextData,
		 ByVal BumonCode As String) _
		 As CmmZaiKomonsakiBumonInfoData

		' CType to a class type does no conversion here. Nothing passes through as Nothing, and an
		' object of another type raises InvalidCastException.
		Return CType(Invoke(UserContext, "GetBumonDataByBumonCode", BumonCode),
				   CmmZaiKomonsakiBumonInfoData)
	End Function

	Public Function GetBumonDataByNaibuID(
	   ByVal UserContext As UserContextData,
	   ByVal BumonNaibuID As Integer) _
	   As CmmZaiKomonsakiBumonInfoData

		' The lookup key here is an Integer, not the String code used by GetBumonDataByBumonCode.
		Return CType(Invoke(UserContext, "GetBumonDataByNaibuID", BumonNaibuID),
				   CmmZaiKomonsakiBumonInfoData)
	End Function

End Class
