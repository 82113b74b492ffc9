' Forwards kiKbn, bumonBetsuOutputKbn and four optional inputs to ServiceGatewayBase.Invoke as
' CreateReportData and returns ZaiGtShiwakeNikkichoOutputResultData.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

''' <summary>
''' 仕訳日記帳出力 サービスゲートウェイクラスです。
''' </summary>
''' <remarks></remarks>
Public Class ZaiGtShiwakeNikkichoOutputCreateLogicGW
    Inherits ServiceGatewayBase


    ''' <summary>
    ''' 帳票データを生成します。
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト情報</param>
    ''' <returns>帳票生成結果データ</returns>
    ''' <remarks></remarks>
    Public Function CreateReportData(ByVal userContext As UserContextData, _
                                    ByVal kiKbn As Integer, _
                                        ByVal bumonBetsuOutputKbn As Integer, _
                                         Optional ByVal searchJyoken As ZaiFw2SearchJyokenData = Nothing, _
                                         Optional ByVal shiwakeSearchKekkaInfo As CZaiShiwakeSearchKekkaInfoData = Nothing, _
                                         Optional ByVal outputStyleData As ZaiOutputStyleData = Nothing, _
                                         Optional ByVal isCSVOut As Boolean = False) As ZaiGtShiwakeNikkichoOutputResultData


        ' Optional parameters are always forwarded, so the service receives six arguments even
        ' when a caller omits some. For example, CreateReportData(ctx, 1, 0) sends 1, 0, Nothing,
        ' Nothing, Nothing, False. Positions are fixed, so inserting a parameter before isCSVOut
        ' shifts what the service gets.
        Return DirectCast( _
            Me.Invoke( _
                userContext, _
                    "CreateReportData", _
                    kiKbn, _
                    bumonBetsuOutputKbn, _
                    searchJyoken, _
                    shiwakeSearchKekkaInfo, _
                    outputStyleData, _
                    isCSVOut _
                ), ZaiGtShiwakeNikkichoOutputResultData)
    End Function

End Class
