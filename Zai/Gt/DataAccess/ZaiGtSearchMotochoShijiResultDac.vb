' Gathers three lookups into one ZaiGtSearchMotochoShijiResultData: customer info from
' CmmKomonsakiInfoDac, basic info from ZaiBasicInfoDac and Tokurei data from
' ZaiInvoiceTokureiInfoDac. Each lookup is keyed by JimushoID and Komonsaki.NaibuID from the user
' context, with no connection or transaction and 0 as its last argument.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Gt.Data


''' <summary>勘定科目別元帳指示選択用データアクセスオブジェクトです(GT会計)。</summary>
Public Class ZaiGtSearchMotochoShijiResultDac
    Inherits ZaiDacBase

    ''' <summary>勘定科目別元帳指示選択用 複合データを取得します(GT会計)。</summary>
    ''' <param name="userContext"></param>
    ''' <returns>勘定科目別元帳指示選択 複合データクラス</returns>
    ''' <remarks></remarks>
    Public Function SelectData(ByVal userContext As UserContextData) As ZaiGtSearchMotochoShijiResultData
        ' 戻り値の設定
        Dim zaiGtSearchMotochoShijiResultData As New ZaiGtSearchMotochoShijiResultData
        '基本情報の取得
        Dim cmmKomonsakiInfoDac As New CmmKomonsakiInfoDac()
        zaiGtSearchMotochoShijiResultData.KomonsakiInfo = cmmKomonsakiInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

        Dim zaiBasicInfoDac As New ZaiBasicInfoDac()
        zaiGtSearchMotochoShijiResultData.BasicInfo = zaiBasicInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

        'Add Start 2013/08/21 補助科目別操作で補助科目チェック初期値表示の為   --------------------------------->

        Dim zaiInvoiceTokureiDac As New ZaiInvoiceTokureiInfoDac()
        ' TokureiData is loaded with the same keys as the basic info, so the caller receives it in
        ' the same result without a separate query.
        zaiGtSearchMotochoShijiResultData.TokureiData = zaiInvoiceTokureiDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

        'Add End   2013/08/21 補助科目別操作で補助科目チェック初期値表示の為   --------------------------------->

        Return zaiGtSearchMotochoShijiResultData
    End Function
End Class
