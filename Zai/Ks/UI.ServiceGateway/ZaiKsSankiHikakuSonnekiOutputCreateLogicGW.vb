' Sends a request to build report data through the inherited Invoke call, passing the user
' context, the literal operation name and the single input data object, and returns the result as
' ZaiKsSankiHikakuSonnekiOutputResultData.
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ks.Data

Public Class ZaiKsSankiHikakuSonnekiOutputCreateLogicGW
    Inherits ServiceGatewayBase

    Public Function CreateReportData(ByVal userContext As Framework.Data.UserContextData _
                                   , ByVal sankiHikakuSonnekiOutputInputData As ZaiKsSankiHikakuSonnekiOutputInputData _
                                      ) As ZaiKsSankiHikakuSonnekiOutputResultData
        Return Me.Invoke(userContext, _
                        "CreateReportData", _
                        sankiHikakuSonnekiOutputInputData _
                        )
    End Function

End Class
