' Asks the journal-slip error check logic whether a date falls in an out-of-range period. It has
' two variants that differ only in one extra trailing argument and the operation name they
' dispatch. Each returns an Integer error-message ID obtained from the inherited Invoke.
Imports Jalnorex.Ixvorio.Framework.Data

''' <summary>
''' 仕訳伝票エラーチェックロジックへのゲートウェイクラス
''' </summary>
''' <version>14.00</version>
Public Class ZaiSwShiwakeDenpyoErrCheckLogicGW
    Inherits Framework.UI.ServiceGateway.ServiceGatewayBase

    ''' <summary>
    ''' エラーチェック（日付に対応する期が期間外にあるか?）処理
    ''' </summary>
    ''' <param name="userContext">利用者コンテキスト</param>
    ''' <param name="fromShiwakeInputTsuki">仕訳入力開始月</param>
    ''' <param name="toShiwakeInputTsuki">仕訳入力終了月</param>
    ''' <param name="kiKbn">格納期区分</param>
    ''' <param name="checkMonth">月コード</param>
    ''' <param name="checkDay">日付</param>
    ''' <returns>エラーメッセージID</returns>
    ''' <version>14.00</version>
    Public Function CheckHiduke(ByVal userContext As Framework.Data.UserContextData, _
                                ByVal fromShiwakeInputTsuki As Integer, _
                                ByVal toShiwakeInputTsuki As Integer, _
                                ByVal kiKbn As Integer, _
                                ByVal checkMonth As Integer, _
                                ByVal checkDay As Integer _
                                ) As Integer

        ' Month and day are sent as separate integers rather than as a Date, so no calendar
        ' validation happens here. CType turns a Nothing reply into 0, so a Nothing reply and an
        ' ID of 0 look the same to the caller.
        Return CType(Invoke(userContext, "CheckHiduke", fromShiwakeInputTsuki, toShiwakeInputTsuki, kiKbn, _
                                 checkMonth, checkDay), Integer)
    End Function

    ''' <summary>
    ''' エラーチェック（日付に対応する期が期間外にあるか?）処理
    ''' </summary>
    ''' <param name="userContext">利用者コンテキスト</param>
    ''' <param name="fromShiwakeInputTsuki">仕訳入力開始月</param>
    ''' <param name="toShiwakeInputTsuki">仕訳入力終了月</param>
    ''' <param name="kiKbn">格納期区分</param>
    ''' <param name="checkMonth">月コード</param>
    ''' <param name="checkDay">日付</param>
    ''' <param name="shiwakeInputKaishiTsuki">仕訳入力開始月</param>
    ''' <returns>エラーメッセージID</returns>
    ''' <version>14.00</version>
    Public Function CheckHidukeDBLess(ByVal userContext As Framework.Data.UserContextData, _
                             ByVal fromShiwakeInputTsuki As Integer, _
                             ByVal toShiwakeInputTsuki As Integer, _
                             ByVal kiKbn As Integer, _
                             ByVal checkMonth As Integer, _
                             ByVal checkDay As Integer, _
                             ByVal shiwakeInputKaishiTsuki As Integer _
                             ) As Integer

        ' Matches CheckHiduke except for shiwakeInputKaishiTsuki, which the caller supplies and
        ' which goes last. Both it and fromShiwakeInputTsuki are noted as the journal input start
        ' month, but they are separate positional arguments, so keep their places straight when
        ' editing either call.
        Return CType(Invoke(userContext, "CheckHidukeDBLess", fromShiwakeInputTsuki, toShiwakeInputTsuki, kiKbn, _
                                 checkMonth, checkDay, shiwakeInputKaishiTsuki), Integer)
    End Function

End Class
