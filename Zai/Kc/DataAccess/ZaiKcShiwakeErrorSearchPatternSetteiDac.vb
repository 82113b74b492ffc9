' Gathers what the journal search-pattern error list needs into one result dataset by calling six
' data-access classes in turn. Each class is created fresh and queried with the user context's
' office ID and client internal ID. Each result is stored in its own property of the dataset, and
' no result feeds into a later call.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Kc.Data

Public Class ZaiKcShiwakeErrorSearchPatternSetteiDac
    Inherits ZaiDacBase

    ''' <summary>
    ''' データの取得
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <returns>データセットインスタンス</returns>
    ''' <remarks>検索パターン仕訳条件エラー一覧用のデータを取得する</remarks>
    Public Function SelectData(ByVal userContext As UserContextData) As ZaiKcShiwakeErrorSearchPatternSetteiResultData

        Dim ds As New ZaiKcShiwakeErrorSearchPatternSetteiResultData

        ' 顧問先情報の取得
        Dim cmmKomonsakiInfoDac As New CmmKomonsakiInfoDac
        ' retDs is reused for this call and the next four, so each result must be stored in ds
        ' before the following call overwrites the variable.
        Dim retDs As DataSet = cmmKomonsakiInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion)
        ds.CmmKomonsakiInfo = retDs

        ' 基本情報の取得
        Dim zaiBasicInfoDac As New ZaiBasicInfoDac
        retDs = zaiBasicInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion)
        ds.ZaiBasicInfo = retDs

        ' 税率情報の取得
        Dim zaiZeiritsuDac As New ZaiZeiritsuDac
        retDs = zaiZeiritsuDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion)
        ds.ZaiZeiritsu = retDs

        ' 区分名情報の取得
        Dim zaiKbnNameInfoDac As New ZaiKbnNameInfoDac
        retDs = zaiKbnNameInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion)
        ds.ZaiKbnNameInfo = retDs

        ' 検索パターン日記帳連続の取得
        Dim zaiNikkiChoRenzokuSearchPatternDac As New ZaiNikkiChoRenzokuSearchPatternDac
        retDs = zaiNikkiChoRenzokuSearchPatternDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion)
        ds.ZaiNikkiChoRenzokuSearchPattern = retDs

        'ｲﾝﾎﾞｲｽ特例ﾃﾞｰﾀの取得
        Dim tokureiInfoDac As New ZaiInvoiceTokureiInfoDac
        ' Unlike the calls above, this one passes 0 as the last argument instead of the context's
        ' SubSystemVersion, and its result goes straight to TokureiData without passing through
        ' retDs.
        ds.TokureiData = tokureiInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

        Return ds
    End Function

End Class
