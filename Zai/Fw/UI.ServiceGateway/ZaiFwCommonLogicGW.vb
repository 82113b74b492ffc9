' Gateway for shared operations: a Boolean query, a master-update call, and reading and writing
' the month-selector data. Each method passes its arguments to Invoke after the operation name,
' and all methods except SetMasterUpdate cast the result.
Imports System.Collections.Generic
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class ZaiFwCommonLogicGW
    Inherits ServiceGatewayBase

	Public Function IsShohizeiAfterVersion24(ByVal UserContext As UserContextData) As Boolean
		' DirectCast to Boolean requires a boxed Boolean. A returned Integer or String is not
		' converted.
		Return DirectCast(Invoke(UserContext, "IsShohizeiAfterVersion24"), Boolean)
	End Function

	Public Function SetMasterUpdate(
			ByVal usercontext As UserContextData,
			ByVal masterType As ZaiFwConst.UpdateMaster,
			Optional ByVal paramater2 As String = "",
			Optional ByVal paramater3 As String = "",
			Optional ByVal con As SqlConnection = Nothing,
			Optional ByVal trans As SqlTransaction = Nothing
		) As Object

		' The result comes back as the raw Object with no cast, so callers must know its type.
		' Every optional argument is forwarded, defaults included, so Invoke always gets five
		' values after the name. con and trans are Nothing unless the caller supplies them.
		Return Invoke(usercontext, "SetMasterUpdate", masterType, paramater2, paramater3, con, trans)

	End Function

    Public Function GetGetsujiSelecterData(ByVal usercontext As UserContextData) _
            As ZaiGetsujiSelecterInfoData
        Return CType(Invoke(usercontext, "GetGetsujiSelecterData"), _
                        ZaiGetsujiSelecterInfoData)
    End Function

    Public Function UpdateGetsujiSelecterData(
            ByVal userContext As UserContextData,
            ByVal setTsukisu As List(Of Integer)) As Integer
        ' setTsukisu goes as one argument, and the result must be a boxed Integer.
        Return DirectCast(Invoke(userContext, "UpdateGetsujiSelecterData",
                            setTsukisu), Integer)
    End Function
End Class
