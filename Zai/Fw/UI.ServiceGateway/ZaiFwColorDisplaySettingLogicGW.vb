' Gateway that reads a ZaiFwColorSearchShijiData and writes one back through two separately named
' operations.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class ZaiFwColorDisplaySettingLogicGW
    Inherits ServiceGatewayBase

    Public Function GetData(
        ByVal userContext As UserContextData
    ) As ZaiFwColorSearchShijiData

        Return CType(Invoke(userContext, "GetData"), ZaiFwColorSearchShijiData)
    End Function

	Public Sub SetColorData(
				ByVal userContext As UserContextData,
				ByVal colorSearchShijiData As ZaiFwColorSearchShijiData
				)

		' This is a Sub, so whatever Invoke returns is discarded and the caller gets no result
		' back from the write.
		Invoke(userContext, "SetColorData",
			   colorSearchShijiData)

	End Sub

	Public Sub SetKeigenZeiColorData(
				ByVal userContext As UserContextData,
				ByVal colorSearchShijiData As ZaiFwColorSearchShijiData
				)

		' Takes the same data type as SetColorData and differs from it only in the operation name.
		Invoke(userContext, "SetKeigenZeiColorData",
			   colorSearchShijiData)

	End Sub

End Class
