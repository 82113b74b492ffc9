' Builds a ZaiGtYoyakuRenzokuOutputResultData from three lookups made in turn: output style
' through ZaiOutputStyleDac, print positions through ZaiPrintYoyakuDac, and basic info through
' ZaiBasicInfoDac. Each lookup is keyed by JimushoID and Komonsaki.NaibuID from the user context,
' with no connection or transaction and 0 as its last argument.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>予約伝票連続印刷GT用データアクセスオブジェクトです。</summary>
<ClassVersion("1.0.1")> _
    Public Class ZaiGtYoyakuRenzokuOutputResultDac
    Inherits ZaiDacBase

    ''' <summary>予約伝票連続印刷GT用 複合データを取得します。</summary>
    ''' <param name="userContext">ユーザーコンテキスト情報</param>
    ''' <returns>予約伝票連続印刷GT用 複合データクラス</returns>
    ''' <remarks>COMシステムの複合データを取得します</remarks>
    Public Function SelectData(ByVal userContext As UserContextData) As ZaiGtYoyakuRenzokuOutputResultData
        ' 戻り値の設定
        Dim zaiGtYoyakuData As New ZaiGtYoyakuRenzokuOutputResultData

        ' 印刷様式の情報を取得する
        Dim outputStyleInfoDac As New ZaiOutputStyleDac
        zaiGtYoyakuData.OutputStyle = outputStyleInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

        ' 予約の印刷位置の情報を取得する
        Dim printYoyakuInfoDac As New ZaiPrintYoyakuDac
        zaiGtYoyakuData.PrintYoyaku = printYoyakuInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

        ' 基本情報の情報を取得する
        Dim basicInfoInfoDac As New ZaiBasicInfoDac
        zaiGtYoyakuData.BasicInfoData = basicInfoInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

        ' There is no exception handling, so an exception from any of the three lookups propagates
        ' before this point and the caller never receives a partly filled object.
        Return zaiGtYoyakuData
    End Function
End Class
