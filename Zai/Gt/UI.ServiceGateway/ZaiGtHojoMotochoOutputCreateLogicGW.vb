' Forwards a CreateReportData request carrying hojoMotochoOutputKbn and a ZaiGtMotochoData to
' ServiceGatewayBase.Invoke, and returns the reply as ZaiGtHojoMotochoOutputResultData.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Gt.Data

Public Class ZaiGtHojoMotochoOutputCreateLogicGW
    Inherits ServiceGatewayBase
    Public Function CreateReportData(ByVal userContext As UserContextData, _
                                    ByVal hojoMotochoOutputKbn As Integer, _
                                    ByVal motochoData As ZaiGtMotochoData) As ZaiGtHojoMotochoOutputResultData
        ' Arguments go in parameter order, hojoMotochoOutputKbn then motochoData, and DirectCast
        ' rejects a reply of any other type.
        Return DirectCast( _
            Me.Invoke( _
                userContext, _
                    "CreateReportData", _
                    hojoMotochoOutputKbn, _
                    motochoData _
                ), ZaiGtHojoMotochoOutputResultData)
    End Function
End Class
