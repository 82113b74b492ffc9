' Gateway with one call. It sends copy information and an array of selected integer IDs through
' the inherited Invoke and expects no result.
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway

Imports FC = Jalnorex.Ixvorio.Framework.Data.UserContextData
Imports DC = Jalnorex.Ixvorio.Zai.Ms.Data.ZaiMsCopyHojoInfoData

''' <summary>
''' ZaiMsHojoKamokuCopyLogicGWクラス
''' </summary>
Public Class ZaiMsHojoKamokuCopyLogicGW

    Inherits ServiceGatewayBase

    Public Sub HojoCopyToOtherKamoku(ByVal userContext As FC _
                               , ByVal zaiCopyHojoInfo As DC _
                                , ByVal selectKanjoKamoku() As Integer)
        ' The array goes to Invoke as one argument after the copy info. An empty or Nothing array
        ' is forwarded unchecked.
        Me.Invoke(userContext, _
                  "HojoCopyToOtherKamoku", zaiCopyHojoInfo, selectKanjoKamoku)

    End Sub

End Class
