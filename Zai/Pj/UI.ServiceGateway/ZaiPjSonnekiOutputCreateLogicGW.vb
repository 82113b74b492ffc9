' Sends the common project input and a Boolean flag to the inherited Invoke and casts the reply to
' ZaiPjSonnekiOutputResultData.
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Pj.Data
Imports Jalnorex.Ixvorio.Framework.Data

Public Class ZaiPjSonnekiOutputCreateLogicGW
    Inherits ServiceGatewayBase


    Public Function CreateReportData(ByVal userContext As UserContextData, _
                                     ByVal inputData As ZaiPjCommonInputData, _
                                     ByVal haifuGakuSettei As Boolean) As ZaiPjSonnekiOutputResultData


        ' haifuGakuSettei travels boxed as the second array element, after inputData.
        Return CType(Me.Invoke(userContext, "CreateReportData", New Object() {inputData, haifuGakuSettei}), ZaiPjSonnekiOutputResultData)

    End Function

End Class
