' Gateway that reads ZaiGokeiKamokuData through Invoke, either whole or selected by a
' YosoShikibetsuID string. It also has a ZaiYosoShikibetsuData lookup.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class ZaiFwGokeiKamokuLogicGW
    Inherits ServiceGatewayBase

    Public Function GetGokeiKamoku(
        ByVal userContext As UserContextData
    ) As ZaiGokeiKamokuData

        Return CType(Invoke(userContext, "GetGokeiKamoku"), ZaiGokeiKamokuData)

    End Function

	Public Function GetGokeiKamokuDataByYosoShikibetsuID(
		 ByVal UserContext As UserContextData,
		 ByVal YosoShikibetsuID As String
	 ) As ZaiGokeiKamokuData

		' YosoShikibetsuID is the only value after the operation name.
		Return CType(Invoke(UserContext, "GetGokeiKamokuDataByYosoShikibetsuID", YosoShikibetsuID),
						ZaiGokeiKamokuData)

	End Function

	Public Function GetYosoShikibetsuData(
		ByVal UserContext As UserContextData,
		ByVal YosoShikibetsuID As String
	) As ZaiYosoShikibetsuData

		' Uses the same operation name and argument as
		' ZaiFwGenponKanjoKamokuLogicGW.GetYosoShikibetsuData, but goes through this class's own
		' Invoke.
		Return CType(Invoke(UserContext, "GetYosoShikibetsuData", YosoShikibetsuID),
						 ZaiYosoShikibetsuData)

	End Function

End Class
