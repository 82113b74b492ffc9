' Gateway that reads ZaiOutputStyleData through Invoke.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class ZaiFwEditBaseLogicGW
    Inherits ServiceGatewayBase

	Public Function GetOutputStyle(
		 ByVal UserContext As UserContextData
	 ) As ZaiOutputStyleData

		' Only the user context is sent, and a result of another type raises InvalidCastException.
		Return CType(Invoke(UserContext, "GetOutputStyle"), ZaiOutputStyleData)

	End Function
End Class
