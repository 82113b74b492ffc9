' Gateway with a plain fetch and a call that sends a result object plus a list of IDs through the
' inherited Invoke.
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports FC = Jalnorex.Ixvorio.Framework.Data.UserContextData
Imports DC = Jalnorex.Ixvorio.Zai.Ms.Data.ZaiMsChohyoSetteiKusResultData
Imports System.Collections

Public Class ZaiMsChohyoSetteiKusBusinessLogicGW

    Inherits ServiceGatewayBase

    Public Function GetData(ByVal userContext As FC) As DC
        Return CType(Me.Invoke(userContext, "GetData"), DC)

    End Function

    Public Sub GetInitialData(ByVal userContext As FC, ByVal resultData As DC, ByVal chohyoID As ArrayList)
        ' Invoke's return value is dropped. chohyoID is an untyped ArrayList passed as is, so
        ' nothing here checks its element types.
        Me.Invoke(userContext, "GetInitialData", resultData, chohyoID)
    End Sub


End Class
