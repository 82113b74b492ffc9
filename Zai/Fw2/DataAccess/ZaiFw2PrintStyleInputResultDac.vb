' Loads the datasets held by ZaiFw2PrintStyleInputResultData for the user context's JimushoID and
' Komonsaki.NaibuID, and writes the output-style part back. SelectData calls SelectInfo on five
' separate data access objects in turn, each with the same keys and SubSystemVersion, and casts
' each returned DataSet to its typed class. DeleteInsertData opens its own Pap05DB connection and
' transaction and saves only ZaiOutputStyleData, through ColumnUpdate. Both methods report
' failures as Pap05DBException.
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

''' <summary>
''' 帳票スタイル入力結果データアクセスクラス
''' </summary>
Public Class ZaiFw2PrintStyleInputResultDac
    Inherits ZaiDacBase

    Public Function SelectData(ByVal userContext As Framework.Data.UserContextData) As Jalnorex.Ixvorio.Zai.Fw2.Data.ZaiFw2PrintStyleInputResultData

        ' Any exception from the five reads or the casts is rethrown as Pap05DBException, with the
        ' original exception passed along. This includes an InvalidCastException when a returned
        ' DataSet is not the expected typed class. No partial result is returned.
        Try
            Dim resultData As New Jalnorex.Ixvorio.Zai.Fw2.Data.ZaiFw2PrintStyleInputResultData
            Dim dataset As DataSet
            Dim outputStyleDac As ZaiOutputStyleDac
            Dim kbnNameDac As ZaiKbnNameInfoDac
            Dim basicdac As ZaiBasicInfoDac
            Dim komonsakidac As CmmKomonsakiInfoDac
            Dim printYoyakuDac As ZaiPrintYoyakuDac
            '------------------------------------
            '出力スタイル
            '------------------------------------
            outputStyleDac = New ZaiOutputStyleDac()

            ' Each SelectInfo call passes Nothing for its two middle arguments, so the five reads
            ' are separate calls that share no connection object.
            dataset = outputStyleDac.SelectInfo(userContext.JimushoID, _
                                                userContext.Komonsaki.NaibuID, _
                                                Nothing, Nothing, _
                                                userContext.SubSystemVersion)
            resultData.ZaiOutputStyleData = CType(dataset, Zai.Fw.Data.ZaiOutputStyleData)
            '------------------------------------
            '勘定科目名（定数）
            '------------------------------------
            kbnNameDac = New ZaiKbnNameInfoDac()
            dataset = kbnNameDac.SelectInfo(userContext.JimushoID, _
                                            userContext.Komonsaki.NaibuID, _
                                            Nothing, Nothing, _
                                            userContext.SubSystemVersion)
            resultData.ZaiKbnNameInfoData = CType(dataset, Zai.Fw.Data.ZaiKbnNameInfoData)
            '------------------------------------
            '勘定項目予算等設定情報
            '------------------------------------
            basicdac = New ZaiBasicInfoDac()

            dataset = basicdac.SelectInfo(userContext.JimushoID, _
                                          userContext.Komonsaki.NaibuID, _
                                          Nothing, Nothing, _
                                          userContext.SubSystemVersion)
            resultData.ZaiBasicInfoData = CType(dataset, Zai.Fw.Data.ZaiBasicInfoData)
            '------------------------------------
            '項目情報
            '------------------------------------
            komonsakidac = New CmmKomonsakiInfoDac()

            dataset = komonsakidac.SelectInfo(userContext.JimushoID, _
                                           userContext.Komonsaki.NaibuID, _
                                           Nothing, Nothing, _
                                           userContext.SubSystemVersion)
            resultData.CmmKomonsakiInfoData = CType(dataset, Zai.Fw.Data.CmmKomonsakiInfoData)
            '------------------------------------
            '印刷予約
            '------------------------------------
            printYoyakuDac = New ZaiPrintYoyakuDac()
            dataset = printYoyakuDac.SelectInfo(userContext.JimushoID, _
                                                userContext.Komonsaki.NaibuID, _
                                                Nothing, Nothing, _
                                                userContext.SubSystemVersion)
            resultData.ZaiPrintYoyakuData = CType(dataset, Zai.Fw.Data.ZaiPrintYoyakuData)

            Return resultData

        Catch ex As Exception
            Throw New Framework.Library.Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
        End Try

    End Function

    Public Sub DeleteInsertData(ByVal userContext As Framework.Data.UserContextData, ByVal resultData As Jalnorex.Ixvorio.Zai.Fw2.Data.ZaiFw2PrintStyleInputResultData)

        Dim con As SqlConnection
        Dim trans As SqlTransaction

        ' Only SqlException is wrapped in Pap05DBException, whether raised while connecting or
        ' rethrown by the inner Catch after rollback. Other exception types propagate unchanged.
        Try

            '接続取得
            con = Connection.Create("Pap05DB")

            '接続オープン
            con.Open()

            'トランザクション開始
            trans = con.BeginTransaction()

            Dim dac As ZaiOutputStyleDac

            ' Commit is the last step in this Try, so a failure in ColumnUpdate skips it. The
            ' Catch then rolls back before Throw rethrows the original exception with its stack.
            Try
                '出力スタイル更新
                dac = New ZaiOutputStyleDac()

                ' Only resultData.ZaiOutputStyleData is written, and the other datasets loaded by
                ' SelectData are not saved here. The update runs on this method's connection and
                ' transaction and records the user ID from the context.
                CType(dac, ZaiDacBase).ColumnUpdate(resultData.ZaiOutputStyleData, con, trans, _
                                    userContext.SubSystemVersion, userContext.User.UserID)
                'トランザクション終了
                trans.Commit()

            Catch ex As Exception
                'トランザクション終了
                trans.Rollback()
                Throw

            Finally
                '接続クローズ
                If (con IsNot Nothing) Then
                    ' The inner Finally closes the connection after commit or rollback, and the
                    ' outer Finally then disposes the same connection.
                    con.Close()
                End If
            End Try

        Catch ex As SqlException
            Throw New Framework.Library.Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
        Finally
            '接続破棄
            If (con IsNot Nothing) Then
                con.Dispose()
            End If
        End Try
    End Sub
End Class
