' Forwards the numbered transfer-slip report input to the inherited Invoke as "CreateReportData"
' and returns the reply typed as ZaiSwFurikaeReportOutputResultData.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Sw.Data

''' <summary>
''' 振替伝票連番印字帳票作成ロジックへのゲートウェイクラス
''' </summary>
''' <version>14.00</version>
Public Class ZaiSwFurikaeDenpyoOutputCreateLogicGW
    Inherits Framework.UI.ServiceGateway.ServiceGatewayBase

    ''' <summary>
    ''' 振替伝票帳票出力情報作成ロジック
    ''' </summary>
    ''' <returns>振替伝票連番印字帳票出力情報データクラス</returns>
    ''' <version>14.00</version>
    Public Function CreateReportData(ByVal userContext As Framework.Data.UserContextData, _
                                     ByVal furikaeDenpyoInputData As ZaiSwFurikaeDenpyoInputData _
                                     ) As ZaiSwFurikaeReportOutputResultData
        ' DirectCast returns a Nothing reply unchanged and throws InvalidCastException for a reply
        ' of any other type.
        Return DirectCast(Invoke(userContext, "CreateReportData", furikaeDenpyoInputData), ZaiSwFurikaeReportOutputResultData)
    End Function

End Class
