' Gateway that sends a ZaiBasicInfoData through Invoke for conversion or for a check. The
' converted data comes back as ZaiBasicInfoData, and the check result comes back as an Integer.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class ZaiFwDataConvertLogicGW
    Inherits ServiceGatewayBase

	Public Function ZaimuMenuConvert(
		ByVal userContext As UserContextData,
		ByVal zaiBasicInfoData As ZaiBasicInfoData
	) As ZaiBasicInfoData

		Return CType(Invoke(userContext, "ZaimuMenuConvert", zaiBasicInfoData),
					   ZaiBasicInfoData)

	End Function

	Public Function CheckZaimuMenuConvert(
		ByVal userContext As UserContextData,
		ByVal zaiBasicInfoData As ZaiBasicInfoData
	) As Integer

		' CInt converts rather than only unboxing, unlike the DirectCast in the other gateways. A
		' returned Long, Short or numeric String is accepted, and an out-of-range value raises
		' OverflowException.
		Return CInt(Invoke(userContext, "CheckZaimuMenuConvert", zaiBasicInfoData))

	End Function
End Class
