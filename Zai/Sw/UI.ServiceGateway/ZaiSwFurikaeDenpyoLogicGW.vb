' Forwards a conversion request for one single-entry transfer slip to the inherited Invoke and
' returns the reply as a CZaiFurikaeInfoData. The caller supplies every value the operation
' receives: the slip data, its number and date, the settlement division, whether deleted slips are
' shown, an array of management IDs, an account internal ID and the tax-exempt flag. Nothing is
' read, checked or defaulted here.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

''' <summary>
''' 単一複合変換ビジネスロジックへのゲートゥウェイ
''' </summary>
''' <version>14.00</version>
Public Class ZaiSwFurikaeDenpyoLogicGW
    Inherits Framework.UI.ServiceGateway.ServiceGatewayBase

    ''' <summary>
    ''' 単一の振替データを複合の振替データに変換する
    ''' </summary>
    ''' <param name="userContext">利用者コンテキスト</param>
    ''' <param name="tannitsuData">単一振替伝票情報</param>
    ''' <param name="denpyoNumber">伝票番号</param>
    ''' <param name="denpyoDate">伝票日付</param>
    ''' <param name="kessanKbn">決算区分</param>
    ''' <param name="delDenpyoDispKbn">消去伝票を表示するかどうか</param>
    ''' <param name="kanriID">管理ID</param>
    ''' <param name="shokutiKamokuNaibuID">諸口科目内部ID</param>
    ''' <param name="isMenzei">免税事業者かどうか　0:課税事業者 1:免税事業者</param>
    ''' <returns>複合振替データ</returns>
    ''' <remarks>消費税入力状況は0固定</remarks>
    ''' <version>19.01</version>
    Public Function ConvertTannitsuToFukugo(ByVal userContext As Framework.Data.UserContextData _
                                           , ByVal tannitsuData As CZaiTannitsuInfoData _
                                           , ByVal denpyoNumber As Integer _
                                           , ByVal denpyoDate As Date _
                                           , ByVal kessanKbn As String _
                                           , ByVal delDenpyoDispKbn As Boolean _
                                           , ByVal kanriID() As Integer _
                                           , ByVal shokutiKamokuNaibuID As Integer _
                                           , ByVal isMenzei As Boolean _
                                           ) As CZaiFurikaeInfoData
        ' Arguments follow the operation name in declared parameter order, and kanriID goes as the
        ' array itself. CType yields Nothing for a Nothing reply and throws InvalidCastException
        ' when the reply is another type.
        Return CType(Invoke(userContext, "ConvertTannitsuToFukugo", _
                            tannitsuData, denpyoNumber, denpyoDate, _
                            kessanKbn, delDenpyoDispKbn, _
                            kanriID, shokutiKamokuNaibuID, isMenzei), CZaiFurikaeInfoData)
    End Function

End Class
