' Both calls take the same instruction data type and return the same result type. They differ only
' in the operation string passed to Invoke, so that string alone decides which operation runs.
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway

''' <summary>
''' 決算書(比較)帳票を出す為のランチャー
''' </summary>
Public Class ZaiKsKessanshoOutputCreateLogicGW
    Inherits ServiceGatewayBase


    ''' <summary>
    ''' 帳票出力するための決算書リザルトデータを返します
    ''' </summary>
    Public Function KessanshoCreateReportData(userContext As UserContextData, shijiData As ZaiKsKessanshoShijiData) As ZaiKsKessanshoResultData
        ' Sends shijiData under KessanshoCreateReportData.
        Return CType(Me.Invoke(userContext, "KessanshoCreateReportData", shijiData), ZaiKsKessanshoResultData)
    End Function

    ''' <summary>
    ''' 帳票出力するための決算書（比較）リザルトデータを返します
    ''' </summary>
    Public Function HikakuKessanshoCreateReportData(userContext As UserContextData, shijiData As ZaiKsKessanshoShijiData) As ZaiKsKessanshoResultData
        ' Sends the same argument under a different operation name. Mistyping this string would
        ' not be caught at compile time.
        Return CType(Me.Invoke(userContext, "HikakuKessanshoCreateReportData", shijiData), ZaiKsKessanshoResultData)
    End Function

End Class
