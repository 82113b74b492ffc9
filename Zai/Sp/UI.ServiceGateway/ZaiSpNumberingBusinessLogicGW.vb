' Forwards two calls to the inherited Invoke, each under a fixed operation name with its arguments
' in parameter order; the class declares no fields of its own.
Imports Jalnorex.Ixvorio.Framework.Data
Public Class ZaiSpNumberingBusinessLogicGW
    Inherits Jalnorex.Ixvorio.Framework.UI.ServiceGateway.ServiceGatewayBase

    Public Sub Numbering(ByVal userContext As UserContextData, ByVal kiKbn As String, ByVal fromTsuki As Integer, ByVal toTsuki As Integer, ByVal numberingOrderKbn As String, ByVal numberingShiteiKbn As String, ByVal startNo As Integer)
        Me.Invoke(userContext, "Numbering", kiKbn, fromTsuki, toTsuki, numberingOrderKbn, numberingShiteiKbn, startNo)
    End Sub

    ''' <summary>
    ''' A Nothing reply from Invoke becomes False through CType, so it reads the same as an explicit
    ''' False.
    ''' </summary>
    Public Function IsExistFurikaeDenpyo(ByVal userContext As UserContextData, ByVal fromDate As DateTime, ByVal toDate As DateTime) As Boolean
        Return CType(Me.Invoke(userContext, "IsExistFurikaeDenpyo", fromDate, toDate), Boolean)
    End Function
End Class
