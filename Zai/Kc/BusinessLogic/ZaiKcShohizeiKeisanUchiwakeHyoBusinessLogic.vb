' Finds the start and end dates of a check period and returns them with their Japanese-era parts,
' together with billing-class info. GetData reads the basic info only to get the journal input
' start month, and builds a month table in memory from that month and the period class. It looks
' up the table row for the from-month and takes its KikanFrom, then the row for the to-month and
' takes its KikanTo. Exactly one row must match each month or an ApplicationException is thrown.
' In that case the billing-class info is never read.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Kc.Data

'******************************************************************************
'*
'*     機能名　：　消費税計算内訳表ビジネスロジック クラス
'*
'******************************************************************************

<ClassVersion("1.3.0")> _
Public Class ZaiKcShohizeiKeisanUchiwakeHyoBusinessLogic
    Inherits BusinessLogicBase

#Region "Publicメソッド"

    ''' <summary>
    ''' データを取得する
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキストデータオブジェクト</param>
    ''' <param name="kiKubun">期区分</param>
    ''' <param name="checkFromMonth">チェック期間From月</param>
    ''' <param name="checkToMonth">チェック期間To月</param>
    ''' <returns>ZaiKcShohizeiKeisanUchiwakeHyoResultData</returns>
    ''' <remarks>From月、To月が取得できない場合は例外</remarks>
    Public Function GetData(ByVal userContext As UserContextData, ByVal kiKubun As Integer, ByVal checkFromMonth As Integer, ByVal checkToMonth As Integer) As ZaiKcShohizeiKeisanUchiwakeHyoResultData
        Dim fwBasicInfoLogic As ZaiFwBasicInfoLogic
        Dim result As New ZaiKcShohizeiKeisanUchiwakeHyoResultData
        Dim ZaiTsukisuCalcLogic As ZaiFwTsukisuCalcLogic

        Try
            'ロジック生成
            fwBasicInfoLogic = New ZaiFwBasicInfoLogic
            ZaiTsukisuCalcLogic = New ZaiFwTsukisuCalcLogic

            'データの取得
            '基本情報取得
            Dim basicInfoData As ZaiBasicInfoData = fwBasicInfoLogic.GetBasicInfoData(userContext)
            ' This needs at least one basic-info row, since row 0 is read directly.
            Dim tsukisuDataInfo As CZaiTsukisuData = ZaiTsukisuCalcLogic.GetTsukiInfoDBLess(userContext, kiKubun, basicInfoData.M_ZaiBasicInfo(0).ShiwakeInputKaishiTsuki)

            '基本情報を破棄
            basicInfoData.Dispose()
            ' The basic info is disposed once the start month has been read, as nothing later in
            ' the method uses it.
            basicInfoData = Nothing

            '-------------------From月の日付を元号に変換して抽出する-------------------
            Dim dateUtil As New DateUtil

            ' The filter compares Tsuki as a number and Kikbn as text; for example, month 4 and
            ' kiKubun 1 give "Tsuki = 4 AND Kikbn = '1'".
            Dim fromdates() As DataRow = tsukisuDataInfo.C_ZaiTsukisu.Select(String.Format( _
                                        "Tsuki = {0} AND Kikbn = '{1}'", _
                                        checkFromMonth, kiKubun))
            Dim japanDateFrom As JapaneseEra
            Dim japanDateTo As JapaneseEra

            ' Zero matches or duplicate matches both fall through to the exception, so the result
            ' never depends on which row comes first.
            If fromdates.Length = 1 Then
                Dim row As CZaiTsukisuData.C_ZaiTsukisuRow
                row = DirectCast(fromdates(0), CZaiTsukisuData.C_ZaiTsukisuRow)
                ' The from-month contributes the start of its period (KikanFrom), and the to-month
                ' at the matching step below contributes the end (KikanTo).
                result.CheckFromDate = row.KikanFrom
                ' Unlike the year, the era month and day are taken from the conversion result
                ' rather than from the DateTime.
                japanDateFrom = dateUtil.ToJapaneseEra(result.CheckFromDate)
                result.CheckFromEra = japanDateFrom.Era
                result.CheckFromEraYear = japanDateFrom.Year
                result.CheckFromEraMonth = japanDateFrom.Month
                result.CheckFromEraDay = japanDateFrom.Day
            Else
                'From月取得時想定外エラー
                Throw New ApplicationException("From 月取得時想定外")
            End If

            '-------------------To月の日付を元号に変換して抽出する-------------------
            Dim todates() As DataRow = tsukisuDataInfo.C_ZaiTsukisu.Select(String.Format( _
                                        "Tsuki = {0} AND Kikbn = '{1}'", _
                                        checkToMonth, kiKubun))
            If todates.Length = 1 Then
                Dim row As CZaiTsukisuData.C_ZaiTsukisuRow
                row = DirectCast(todates(0), CZaiTsukisuData.C_ZaiTsukisuRow)
                result.CheckToDate = row.KikanTo
                japanDateTo = dateUtil.ToJapaneseEra(result.CheckToDate)
                result.CheckToEra = japanDateTo.Era
                result.CheckToEraYear = japanDateTo.Year
                result.CheckToEraMonth = japanDateTo.Month
                result.CheckToEraDay = japanDateTo.Day
            Else
                'To月取得時想定外エラー
                Throw New ApplicationException("To 月取得時想定外")
            End If


        Finally 'このTry節の処理の途中でExitなどにより抜けた場合でも必ず通る箇所
            ' The Finally block also runs when either exception is thrown; the exception is not
            ' caught here and goes on to the caller.
            fwBasicInfoLogic = Nothing
            ZaiTsukisuCalcLogic = Nothing
        End Try

        '請求区分情報取得
        Dim seikyuKubunDac As New ZaiSeikyuKbnInfoDac
        ' Billing-class info is only read after both months have resolved to exactly one row.
        result.SeikyuKbnInfoData = DirectCast(seikyuKubunDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiSeikyuKbnInfoData)

        Return result
    End Function

#End Region

#Region "Privateメソッド"

#End Region

End Class
