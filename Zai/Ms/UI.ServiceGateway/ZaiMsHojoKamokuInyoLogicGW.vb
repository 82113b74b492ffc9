' Gateway with one call. It forwards copy information, selected-account data and an integer ID to
' the inherited Invoke and casts the reply back to the copy information type.
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway

Imports FC = Jalnorex.Ixvorio.Framework.Data.UserContextData
Imports DC = Jalnorex.Ixvorio.Zai.Ms.Data.ZaiMsCopyHojoInfoData
Imports KamokuDC = Jalnorex.Ixvorio.Zai.Ms.Data.CZaiSelectKamokuData

''' <summary>
''' ZaiMsHojoKamokuInyoLogicGWクラス
''' </summary>
Public Class ZaiMsHojoKamokuInyoLogicGW

    Inherits ServiceGatewayBase

    Public Function HojoInyoFromOtherKamoku(ByVal userContext As FC, _
                                            ByVal copyHojoInfo As DC, _
                                            ByVal selectKamokuDs As KamokuDC, _
                                            ByVal kamokuNaibuID As Integer) As DC
        ' Three values follow the operation name in this order: copyHojoInfo, selectKamokuDs, then
        ' kamokuNaibuID. The reply is cast to the same DC type that was passed in as copyHojoInfo,
        ' and a reply of another type throws InvalidCastException.
        Return CType(Me.Invoke(userContext, "HojoInyoFromOtherKamoku", _
                                 copyHojoInfo, _
                                 selectKamokuDs, _
                                 kamokuNaibuID), DC)

    End Function

End Class
