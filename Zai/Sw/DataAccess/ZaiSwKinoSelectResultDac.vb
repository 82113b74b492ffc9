' Loads and saves data for the function-selection result screen. SelectData reads
' distributed-control data and client information, both scoped by office, client and subsystem
' version, and returns them in one result set. UpdateData opens its own connection to Pap05DB and
' works inside one transaction. It updates basic information if that is supplied, and replaces the
' balance breakdown rows by deleting those for the office and client and bulk-inserting the
' supplied ones. Any failure rolls back every change.
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Zai.Fw
Imports System.Data

''' <summary>
''' 機能選択結果アクセスオブジェクト：機能選択結果　情報のデータアクセスを提供する
''' </summary>
Public Class ZaiSwKinoSelectResultDac
    Inherits ZaiDacBase

    ''' <summary>
    ''' 種別情報を取得する
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns>分散管理データセット</returns>
    ''' <remarks></remarks>
    Public Function SelectData(ByVal userContext As UserContextData) As ZaiSwKinoSelectResultData

        Try

            Dim result As New ZaiSwKinoSelectResultData

            Dim dacZaiBunsanControl As New ZaiBunsanControlDac
            Dim dtZaiBunsanControl As DataSet = dacZaiBunsanControl.SelectInfo( _
                                                              userContext.JimushoID, _
                                                              userContext.Komonsaki.NaibuID, _
                                                              Nothing, _
                                                              Nothing, _
                                                              userContext.SubSystemVersion)
            ' Both reads share the same scope arguments, and each cast fails unless the DAC
            ' returned the matching typed data set.
            result.ZaiBunsanControl = DirectCast(dtZaiBunsanControl, ZaiBunsanControlData)

            Dim dacCmmKomonsakiInfo As New CmmKomonsakiInfoDac
            Dim dtZaiCmmKomonsakiInfo As DataSet = dacCmmKomonsakiInfo.SelectInfo( _
                                                              userContext.JimushoID, _
                                                              userContext.Komonsaki.NaibuID, _
                                                              Nothing, _
                                                              Nothing, _
                                                              userContext.SubSystemVersion)
            result.CmmKomonsakiInfo = DirectCast(dtZaiCmmKomonsakiInfo, CmmKomonsakiInfoData)

            Return result

        Catch ex As Exception
            Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
        End Try

    End Function

    ''' <summary>
    ''' 資産基本情報更新処理
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="resultData">資産機能選択結果情報データセットオブジェクト</param>
    ''' <remarks> </remarks>
    ''' <history>
    ''' </history>
    Public Sub UpdateData(ByVal userContext As UserContextData, ByVal resultData As ZaiSwKinoSelectResultData)

        Dim conn As SqlConnection
        Try

            ' UpdateData always opens its own connection and transaction, so it cannot join a
            ' transaction the caller has already started.
            conn = Connection.Create("Pap05DB")
            conn.Open()

            Dim tran As SqlTransaction = conn.BeginTransaction()

            Try
                '資産基本情報更新処理
                Dim dacZaiBasicInfo As New ZaiBasicInfoDac
                ' Each part is optional. A Nothing data set skips that step, and if both are
                ' Nothing only an empty transaction is committed.
                If Not resultData.ZaiBasicInfo Is Nothing Then
                    dacZaiBasicInfo.UpdateInfo(resultData.ZaiBasicInfo, conn, tran, 0, "")
                End If

                '資産残高内訳情報を削除し登録する
                If Not resultData.ZaiZandakaPopupData Is Nothing Then

                    Dim dacZaiZandakaPopup As New ZaiZandakaPopupDac
                    '全件削除
                    dacZaiZandakaPopup.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, conn, tran, 0)

                    '追加
                    dacZaiZandakaPopup.InsertInfoBulkCopy(resultData.ZaiZandakaPopupData, conn, tran, 0, "")

                End If

                tran.Commit()

            Catch ex As Exception
                ' The bare Throw rethrows after rolling back and keeps the original stack trace.
                tran.Rollback()
                Throw
            Finally
                ' The inner Finally closes the connection, and the outer Finally disposes it as
                ' well.
                If Not conn Is Nothing Then
                    conn.Close()
                End If
            End Try

        Catch ex As SqlException
            ' Only SqlException is wrapped as Pap05DBException; other exception types, such as
            ' errors raised by the DACs, reach the caller unchanged.
            Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
        Finally
            If Not conn Is Nothing Then
                conn.Dispose()
            End If
        End Try

    End Sub

End Class
