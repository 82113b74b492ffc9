' Sends a report-data creation request through the base gateway's Invoke, with the user context
' and four values for the account-subject system, and returns the untyped reply cast to the output
' result data type.
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway

Imports FC = Jalnorex.Ixvorio.Framework.Data.UserContextData
Imports DC = Jalnorex.Ixvorio.Zai.Ms.Data.ZaiMsKanjoKamokuGenponOutputResultData

''' <summary>
''' ZaiMsKanjoKamokuGenponOutputCreateLogicGWクラス
''' </summary>
Public Class ZaiMsKanjoKamokuGenponOutputCreateLogicGW

    Inherits ServiceGatewayBase

    ''' <summary>
    ''' The result is whatever Invoke returns, converted with CType, so a reply of any other type
    ''' raises an InvalidCastException here instead of reaching callers.
    ''' </summary>
    Public Function CreatereportData(ByVal userContext As FC, _
                             ByVal mishiyoKamokuKbn As Integer, _
                             ByVal kamokuTaikeiDisplayNumber As Integer, _
                             ByVal kamokuTaikeiName As String, _
                             ByVal kamokuTaikeiNaibuID As Integer) As DC


        ' The operation name keeps this exact casing. The four values go in this order:
        ' mishiyoKamokuKbn, kamokuTaikeiDisplayNumber, kamokuTaikeiName, kamokuTaikeiNaibuID.
        Return CType(Me.Invoke(userContext, _
                               "CreatereportData", _
                               mishiyoKamokuKbn, _
                               kamokuTaikeiDisplayNumber, _
                               kamokuTaikeiName, _
                               kamokuTaikeiNaibuID), DC)
    End Function
End Class
