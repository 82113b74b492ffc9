' Provides two report-building calls that forward their inputs to ServiceGatewayBase.Invoke, and
' both return ZaiGtMotochoOutputResultData. CreateReportData sends a shoriKbn with the
' ZaiGtMotochoData and ZaiGtSearchMotochoLogicData. CreateMotochoInputReportData instead sends
' those same two data objects alongside a CZaiMotochoResultData, customer info, basic info and
' output style. In that second call the caller supplies the result set in place of a shoriKbn.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Gt.Data

Public Class ZaiGtMotochoOutputCreateLogicGW
    Inherits ServiceGatewayBase
    Public Function CreateReportData(ByVal userContext As UserContextData, _
                                     ByVal shoriKbn As Integer, _
                                     ByVal motochoData As ZaiGtMotochoData, _
                                     ByVal zaiGtSearchMotochoLogicData As ZaiGtSearchMotochoLogicData) _
                                     As ZaiGtMotochoOutputResultData
        ' shoriKbn, motochoData and zaiGtSearchMotochoLogicData are sent in that order, and
        ' DirectCast throws on any other reply type.
        Return DirectCast( _
            Me.Invoke(userContext, "CreateReportData", shoriKbn, motochoData, zaiGtSearchMotochoLogicData), ZaiGtMotochoOutputResultData)
    End Function

    ''' <summary>
    ''' 根繰越入力画面決定時の元帳 帳票作成を行う
    ''' 本メソッドは「フォームへ戻すボタン押下」時のCSV出力時にコールされるので
    ''' 帳票制御データはファイル出力向けの変更前に停止させる設定のため帳票作成対象外（A4横）を
    ''' 指定する必要はない
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="zaiGtMotochoLogic"></param>
    ''' <param name="motochoData"></param>
    ''' <param name="zaiGtSearchMotochoLogicData"></param>
    ''' <param name="motochoResultds"></param>
    ''' <param name="komonsakiInfoData"></param>
    ''' <param name="basicData"></param>
    ''' <param name="outputStyleData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function CreateMotochoInputReportData(ByVal userContext As UserContextData, _
                                                 ByVal zaiGtMotochoLogic As ZaiGtMotochoLogicData, _
                                                 ByVal motochoData As ZaiGtMotochoData, _
                                                 ByVal zaiGtSearchMotochoLogicData As ZaiGtSearchMotochoLogicData, _
                                                 ByVal motochoResultds As CZaiMotochoResultData, _
                                                 ByVal komonsakiInfoData As CmmKomonsakiInfoData, _
                                                 ByVal basicData As ZaiBasicInfoData, _
                                                 ByVal outputStyleData As ZaiOutputStyleData) _
                                     As ZaiGtMotochoOutputResultData
        ' The operation name here is CreateMotochoInputReportData, not CreateReportData, so the
        ' two methods reach different service operations even though they return the same type.
        ' Seven arguments follow in declared order, with zaiGtMotochoLogic first and
        ' motochoResultds fourth.
        Return DirectCast( _
            Me.Invoke(userContext, "CreateMotochoInputReportData", zaiGtMotochoLogic, motochoData, _
                      zaiGtSearchMotochoLogicData, motochoResultds, komonsakiInfoData, basicData, outputStyleData), ZaiGtMotochoOutputResultData)
    End Function
End Class
