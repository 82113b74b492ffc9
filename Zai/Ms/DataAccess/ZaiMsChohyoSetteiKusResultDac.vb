' Loads data for a report-setting input screen. SelectData fetches name rows for the office using
' the fixed value 84. SelectInitialData builds default account settings by querying the
' initial-value table once per requested report ID and merging the results into one dataset on the
' passed result object.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess

''' <summary>
''' [概  要] 帳票設定区分入力 データアクセスクラス
''' </summary>
''' <remarks>
''' </remarks>
<ClassVersion("1.3.0")>
Public Class ZaiMsChohyoSetteiKusResultDac
    Inherits ZaiDacBase

    'Constants-----------------------------------------------------------------
    '区分-内訳書
    Private Const KbnUchiwakesho As String = "1"

#Region " マスタ取得処理 "

    ''' <summary>
    ''' データを取得します
    ''' </summary>
    ''' <param name="userContext">業務利用共通情報</param>
    ''' <returns>対象部門のCZAI共通データ</returns>
    ''' <remarks>
    ''' 帳票設定区分入力サーブレットが使用します
    ''' </remarks>
    Public Function SelectData(ByVal userContext As UserContextData) As ZaiMsChohyoSetteiKusResultData
        Dim result As ZaiMsChohyoSetteiKusResultData

        ' Any exception here, including a failed cast, is wrapped in Pap05DBException with the
        ' original as the inner exception.
        Try
            result = New ZaiMsChohyoSetteiKusResultData()

            Dim kbnNameInfoDac = New ZaiMsKbnNameInfoDac()

            ' Only the office ID and the fixed value 84 are passed to this query; the internal ID
            ' is not used.
            Dim dataSet As DataSet = kbnNameInfoDac.SelectInfoMsKbnNameID(userContext.JimushoID, 84,,, userContext.SubSystemVersion)
            result.ZaiKbnNameInfoData = DirectCast(dataSet, ZaiKbnNameInfoData)

        Catch ex As Exception
            'メッセージ格納
            Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
        End Try

        Return result
    End Function

    ''' <summary>
    ''' 初期表示用のデータを取得
    ''' </summary>
    ''' <param name="userContext">業務利用共通情報</param>
    ''' <param name="resultData">帳票設定区分入力データ</param>
    ''' <param name="chohyoID">帳票IDを格納するリスト</param>
    Public Sub SelectInitialData(userContext As UserContextData, resultData As ZaiMsChohyoSetteiKusResultData, chohyoID As System.Collections.ArrayList)

        ' The target dataset is replaced first, so earlier contents are discarded and an empty
        ' list leaves it empty. Only SqlException is wrapped; other exceptions, such as
        ' InvalidCastException from a list item that cannot become an Integer, pass through
        ' unchanged.
        Try
            ' 各帳表IDの初期値を取得しマージする
            resultData.ZaiFukaInfoKamokuSetteiData = New CZaiFukaInfoKamokuSetteiData()

            Dim dac As New ZaiMsFukaInfoKamokuSetteiInitialDac()
            For Each id As Integer In chohyoID
                Dim dataSet As DataSet
                ' Each report ID runs as its own query, with no shared connection or transaction.
                dataSet = dac.SelectInfoMsKanjoKamokuJoin(userContext.JimushoID, userContext.Komonsaki.NaibuID, id,,, userContext.SubSystemVersion)
                Dim data As CZaiFukaInfoKamokuSetteiData = DirectCast(dataSet, CZaiFukaInfoKamokuSetteiData)
                ' Merge adds each report's rows into the single dataset built before the loop.
                resultData.ZaiFukaInfoKamokuSetteiData.Merge(data)
            Next
        Catch ex As System.Data.SqlClient.SqlException
            Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
        End Try
    End Sub

#End Region

End Class
