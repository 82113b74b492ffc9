''' <summary>
''' Requests original-version report data for a per-report setting by forwarding five arguments
''' through the inherited Invoke under the name CreateReportData.
''' </summary>
Public Class ZaiSpChohyobetsuSetteiGenponOutputCreateLogicGW
    Inherits Framework.UI.ServiceGateway.ServiceGatewayBase

    Public Function CreateReportData(ByVal userContext As Framework.Data.UserContextData, ByVal chohyoNumber As Integer, ByVal mishiyoKamoku As String, _
    ByVal kamokuTaikeiDisplayNumber As Integer, ByVal kamokuTaikeiName As String, ByVal kamokuTaikeiNaibuID As Integer) As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpChohyobetsuSetteiGenponOutputResultData
        ' Arguments reach Invoke in declaration order, chohyoNumber through kamokuTaikeiNaibuID,
        ' so reordering the parameters changes what is sent.
        Return DirectCast(MyBase.Invoke(userContext, "CreateReportData", chohyoNumber, _
         mishiyoKamoku, kamokuTaikeiDisplayNumber, kamokuTaikeiName, kamokuTaikeiNaibuID), _
                          Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpChohyobetsuSetteiGenponOutputResultData)
    End Function

End Class
