' Hands the haifugaku input to the inherited Invoke in a one-element array and casts the reply to
' ZaiPjHaifugakuOutputResultData.
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Pj.Data
Imports Jalnorex.Ixvorio.Framework.Data

Public Class ZaiPjHaifugakuOutputCreateLogicGW
    Inherits ServiceGatewayBase


    Public Function CreateReportData(ByVal userContext As UserContextData, ByVal inputData As ZaiPjHaifugakuInputData) As ZaiPjHaifugakuOutputResultData


        ' A reply of any other type throws InvalidCastException.
        Return CType(Me.Invoke(userContext, "CreateReportData", New Object() {inputData}), ZaiPjHaifugakuOutputResultData)

    End Function

End Class
