' Gives UI code two typed calls to the transfer-slip detail report logic: a parameterless GetData
' fetch, and a Boolean check of whether a date range may mix compound and 諸口 slips. Both route
' through the inherited Invoke by operation-name string and cast the reply.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Sw.Data

''' <summary>
''' 振替伝票明細表帳票出力ビジネスロジックへのゲートウェイクラス
''' </summary>
Public Class ZaiSwFurikaeDenpyoOutputBusinessLogicGW
    Inherits Framework.UI.ServiceGateway.ServiceGatewayBase

    ''' <summary>
    ''' データを取得する
    ''' </summary>
    Public Function GetData(ByVal userContext As Framework.Data.UserContextData) As ZaiSwFurikaeDenpyoOutputResultData
        ' Only the user context is sent; a Nothing reply comes back as Nothing, and any other type
        ' raises InvalidCastException.
        Return DirectCast(Invoke(userContext, "GetData"), ZaiSwFurikaeDenpyoOutputResultData)
    End Function

    ''' <summary>
    ''' 期間を指定したとき、複合振替と諸口振替の伝票が混在してしまう可能性があるかどうか
    ''' </summary>
    ''' <param name="fromDate">期間</param>
    ''' <param name="toDate">期間</param>
    ''' <param name="kessanKbn">決算区分</param>
    ''' <param name="fukugoKanjoKamokuNaibuID">複合振替を使用する予定勘定科目</param>
    ''' <param name="shokuchiKamokuNaibuID">付替確定科目</param>
    ''' <returns>可能性あり:True 可能性なし:False</returns>
    ''' <version >10.05</version>
    Public Function CheckMixFukugoShokuchiFurikaeDenpyo(ByVal userContext As Framework.Data.UserContextData, _
                                                        ByVal fromDate As Date, _
                                                        ByVal toDate As Date, _
                                                        ByVal kessanKbn() As String, _
                                                        ByVal fukugoKanjoKamokuNaibuID As Integer, _
                                                        ByVal shokuchiKamokuNaibuID As Integer _
                                                       ) As Boolean

        ' kessanKbn is an array here, unlike the single string taken by ConvertTannitsuToFukugo,
        ' so several settlement divisions go in one call. CType turns a Nothing reply into False,
        ' which reads as no mix.
        Return CType(Invoke(userContext, "CheckMixFukugoShokuchiFurikaeDenpyo", fromDate, toDate, kessanKbn, fukugoKanjoKamokuNaibuID, shokuchiKamokuNaibuID), Boolean)

    End Function


End Class
