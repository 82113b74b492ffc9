' A single report call that forwards a code range and several identifying values to the inherited
' Invoke, then casts the answer to its report result type.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ms.Data

Public Class ZaiMsRensoTekiyoGenponOutputCreateLogicGW
    Inherits ServiceGatewayBase

    ''' <summary>  
    ''' レポートデータを作成する  
    ''' </summary>
    ''' <returns>レポートデータ</returns>
    Public Function CreateReportData(ByVal userContext As UserContextData, _
                         ByVal kamokuTaikeiDisplayNumber As Integer, _
                         ByVal kamokuTaikeiName As String, _
                         ByVal kamokuTaikeiNaibuID As Integer, _
                         ByVal kamokuCodeFrom As String, _
                         ByVal kamokuCodeTo As String) As ZaiMsRensoTekiyoGenponOutputResultData
        ' Arguments go to Invoke positionally in this exact order, so reordering the parameters or
        ' this list changes what the receiving side is given.
        Return CType(MyBase.Invoke(userContext, "CreateReportData", kamokuTaikeiDisplayNumber, kamokuTaikeiName, kamokuTaikeiNaibuID, kamokuCodeFrom, kamokuCodeTo), ZaiMsRensoTekiyoGenponOutputResultData)
    End Function

End Class
