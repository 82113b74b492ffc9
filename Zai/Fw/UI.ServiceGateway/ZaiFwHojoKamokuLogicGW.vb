' Gateway that reads ZaiHojoKamokuData through Invoke. It can fetch whole sets, entries keyed
' under a KamokuNaibuID, or sets selected by the operation name alone. Every method returns the
' same data type and casts with CType.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class ZaiFwHojoKamokuLogicGW
    Inherits ServiceGatewayBase
    Public Function GetHojoKamoku(
        ByVal userContext As UserContextData
    ) As ZaiHojoKamokuData

        Return CType(Invoke(userContext, "GetHojoKamoku"), ZaiHojoKamokuData)
    End Function

    Public Function GetCFHojoKamoku(
        ByVal userContext As UserContextData
    ) As ZaiHojoKamokuData

        ' Same return type as GetHojoKamoku and differs only in the operation name.
        Return CType(Invoke(userContext, "GetCFHojoKamoku"), ZaiHojoKamokuData)
    End Function

    Public Function GetHojoKamokuDataByHojoKamokuCode(
        ByVal UserContext As UserContextData,
        ByVal KamokuNaibuID As Integer,
        ByVal HojoCode As String) As ZaiHojoKamokuData

        ' KamokuNaibuID is Integer and HojoCode is String, so the compiler catches a swapped order
        ' here.
        Return CType(Invoke(UserContext, "GetHojoKamokuDataByHojoKamokuCode",
                            KamokuNaibuID, HojoCode), ZaiHojoKamokuData)
    End Function

    Public Function GetHojoKamokuDataByNaibuID(
        ByVal UserContext As UserContextData,
        ByVal KamokuNaibuID As Integer,
        ByVal HojoNaibuID As Integer) As ZaiHojoKamokuData

        ' Both keys are Integer, so their order is not checked by the compiler and must match
        ' KamokuNaibuID first, HojoNaibuID second.
        Return CType(Invoke(UserContext, "GetHojoKamokuDataByNaibuID",
                            KamokuNaibuID, HojoNaibuID), ZaiHojoKamokuData)
    End Function

    Public Function GetHojoKamokuDataBySpaceHojoShiyoKbn(
       ByVal UserContext As UserContextData) As ZaiHojoKamokuData

		' Takes no selector, so the operation name is the only thing that picks the subset.
		Return CType(Invoke(UserContext, "GetHojoKamokuDataBySpaceHojoShiyoKbn"), ZaiHojoKamokuData)
	End Function

    Public Function GetCFHojoKamokuDataBySpaceHojoShiyoKbn(
       ByVal UserContext As UserContextData) As ZaiHojoKamokuData

        ' Differs from GetHojoKamokuDataBySpaceHojoShiyoKbn only in its operation name.
        Return CType(Invoke(UserContext, "GetCFHojoKamokuDataBySpaceHojoShiyoKbn"), ZaiHojoKamokuData)
    End Function
End Class
