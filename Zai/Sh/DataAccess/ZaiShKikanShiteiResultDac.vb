' Loads several related datasets for the Komonsaki in the caller's UserContextData into one
' ZaiShKikanShiteiResultData, and later writes one of them back. SelectData runs six independent
' reads. Each read is keyed by the context's JimushoID, Komonsaki.NaibuID and SubSystemVersion,
' and each result is stored on its own property of the result object. WriteData opens its own
' connection and transaction and sends only the ZaiBasicInfo dataset to
' ZaiBasicInfoDac.UpdateInfo. It then commits or rolls back, and any failure reaches the caller as
' a Pap05DBException.
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library

Imports Jalnorex.Ixvorio.Zai.Fw
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

Imports Jalnorex.Ixvorio.Zai.Sh.Data

''' <summary>
''' 消費税期間指定・押下時処理結果データアクセスクラス
''' </summary>
''' <remarks>消費税期間指定・押下時処理結果テーブルにアクセスする</remarks>
Public Class ZaiShKikanShiteiResultDac : Inherits ZaiDacBase

#Region " DAC共通 "

    ''' <summary>
    ''' 消費税期間指定・押下時処理結果情報を取得する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト情報</param>
    ''' <returns>消費税期間指定・押下時処理結果データセット</returns>
    Public Function SelectData(ByVal userContext As UserContextData) As ZaiShKikanShiteiResultData

        ' The result object is filled one property at a time below. If any read throws, the
        ' exception leaves SelectData and no partly filled object is returned.
        Dim shzKikanShiteiResultDat As New ZaiShKikanShiteiResultData

        ' 子DataSetを変数に格納
        Dim komonsakiInfoDat As CmmKomonsakiInfoDac
        Dim zaiBasicInfoDat As ZaiBasicInfoDac
        Dim komonsakiShoriKbnDat As CmmKomonsakiShoriKbnDac
        Dim komonsakiEarlyShohizeiInfoDat As CmmKomonsakiEarlyShohizeiInfoDac
        Dim komonsakiInvoiceInfoDat As CmmKomonsakiInvoiceInfoDac

        ' **************************************************
        ' 顧問先情報データの取得
        ' **************************************************
        Dim _komonsakiInfoDs As DataSet
        komonsakiInfoDat = New CmmKomonsakiInfoDac
        ' No read takes input from another read's result, so the six blocks can be reordered
        ' without changing what ends up in each property.
        _komonsakiInfoDs = komonsakiInfoDat.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion)
        shzKikanShiteiResultDat.CmmKomonsakiInfo = _komonsakiInfoDs

        ' 財務基本情報データの取得
        Dim _zaiBasicInfoDs As DataSet
        zaiBasicInfoDat = New ZaiBasicInfoDac
        _zaiBasicInfoDs = zaiBasicInfoDat.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion)
        shzKikanShiteiResultDat.ZaiBasicInfo = _zaiBasicInfoDs

        ' 会計期間情報データの取得
        Dim _komonsakiShoriKbnDs As DataSet
        komonsakiShoriKbnDat = New CmmKomonsakiShoriKbnDac
        ' Unlike the other five reads, this call passes the literal "Shz" as an extra argument
        ' after the two IDs. The rest of its arguments follow the same pattern.
        _komonsakiShoriKbnDs = komonsakiShoriKbnDat.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, "Shz", Nothing, Nothing, userContext.SubSystemVersion)
        shzKikanShiteiResultDat.CmmKomonsakiShoriKbn = _komonsakiShoriKbnDs

        ' 顧問先早期消費税情報データの取得
        Dim _kmsskiEarlyShohizeiInfoDs As DataSet
        komonsakiEarlyShohizeiInfoDat = New CmmKomonsakiEarlyShohizeiInfoDac
        _kmsskiEarlyShohizeiInfoDs = komonsakiEarlyShohizeiInfoDat.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion)
        shzKikanShiteiResultDat.CmmKomonsakiEarlyShohizeiInfo = _kmsskiEarlyShohizeiInfoDs

        ' 顧問先インボイス情報データの取得
        Dim _kmsskiInvoiceInfoDs As DataSet
        komonsakiInvoiceInfoDat = New CmmKomonsakiInvoiceInfoDac
        _kmsskiInvoiceInfoDs = komonsakiInvoiceInfoDat.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion)
        shzKikanShiteiResultDat.CmmKomonsakiInvoiceInfo = _kmsskiInvoiceInfoDs

        ' 前期前々期消費税額データの取得(初期設定前々期税込)
        Dim _zaiZenkiZenzenkiShohizeigakuDs As DataSet
        ' The DAC is created inline because it serves only this one call. Its dataset goes into
        ' ZenkiZenzenkiShohizeigakuData.
        _zaiZenkiZenzenkiShohizeigakuDs = New ZaiZenkiZenzenkiShohizeigakuDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion)
        shzKikanShiteiResultDat.ZenkiZenzenkiShohizeigakuData = _zaiZenkiZenzenkiShohizeigakuDs

        ' No property is checked for Nothing or for empty tables before the object is returned.
        Return shzKikanShiteiResultDat
    End Function
#End Region

    ''' <summary>
    ''' 消費税期間指定・押下時処理結果情報を保存する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト情報</param>
    ''' <param name="dataResult">消費税期間指定・押下時処理結果データセット</param>
    Public Sub WriteData(ByVal userContext As UserContextData, ByVal dataResult As ZaiShKikanShiteiResultData)

        ' This is declared outside the Try so that the outer Finally can dispose it when Create or
        ' Open throws. It stays Nothing if Create itself fails, and the Nothing check covers that
        ' case.
        Dim _con As SqlClient.SqlConnection = Nothing

        ' The outer Try turns every exception into a Pap05DBException that keeps the original as
        ' its inner exception. This covers connection failures as well as update failures rethrown
        ' from the inner Catch.
        Try
            'コネクション生成
            _con = Jalnorex.Ixvorio.Framework.DataAccess.Connection.Create("Pap05DB")

            ' データベースをオープンする
            _con.Open()

            ' トランザクション開始
            Dim _tran As SqlClient.SqlTransaction
            ' The transaction belongs to _con, and both are handed to UpdateInfo together, so the
            ' update runs inside this transaction.
            _tran = _con.BeginTransaction()

            Try
                ' データを更新する
                Dim _dac As ZaiBasicInfoDac
                _dac = New ZaiBasicInfoDac
                ' Only ZaiBasicInfo is written, together with the context's user ID. dataResult is
                ' disposed only after this call succeeds and before the commit. If UpdateInfo
                ' throws, dataResult is left undisposed with the caller.
                _dac.UpdateInfo(dataResult.ZaiBasicInfo, _con, _tran, userContext.SubSystemVersion, userContext.User.UserID)

                ' データセットを削除する
                dataResult.Dispose()

                ' コミット
                _tran.Commit()

            Catch ex As Exception
                ' ロールバック
                _tran.Rollback()
                ' A bare Throw rethrows the caught exception with its stack trace after the
                ' rollback, so the outer Catch wraps the real cause.
                Throw
            Finally
                ' データベースをクローズする
                If _con IsNot Nothing Then
                    ' This runs after either the commit or the rollback. The outer Finally then
                    ' disposes the same connection.
                    _con.Close()
                End If
            End Try

        Catch ex As Exception

            ' Pap05DB例外を発行する
            Throw New Pap05DBException("データベースアクセス時に例外が発生しました", ex)

        Finally

            ' コネクションを破棄する
            If _con IsNot Nothing Then
                ' This also runs when Open or BeginTransaction threw before the inner Try was
                ' reached, so the connection is released on every path.
                _con.Dispose()
            End If

        End Try

    End Sub

End Class
