' Loads and saves department allocation-summary settings. SelectData returns two sets of summary
' rows, the FW rows and the Fw2 rows with department codes. WriteData writes only the pending
' changes of BumonHaifuShukeiData, in one transaction and in a fixed order: first deleted rows one
' at a time (together with matching allocation-rate rows when IsHaifu is True), then added rows,
' then modified rows.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Public Class ZaiBmHaifuShukeiSetteiResultDac
    Inherits ZaiDacBase

    ''' <summary>
    ''' [ZAI.BM] 配賦集計処理設定マスタ抽出
    ''' </summary>
    ''' <param name="userContext">[IN]ユーザーコンテキスト</param>
    ''' <returns>[OUT]配賦集計処理設定マスタのデータセット</returns>
    ''' <remarks></remarks>
    Public Function SelectData(ByVal userContext As Framework.Data.UserContextData) As Data.ZaiBmHaifuShukeiSetteiResultData

        ' Both sets are filled for the office and client in the user context, and each DAC object
        ' is used once and then dropped.
        Dim resultData As New Data.ZaiBmHaifuShukeiSetteiResultData

        '[FW]部門配賦集計
        Dim bumonHaifuShukeiDac As New ZaiBumonHaifuShukeiDac
        resultData.BumonHaifuShukeiData = _
            bumonHaifuShukeiDac.SelectInfo(userContext.JimushoID, _
                                           userContext.Komonsaki.NaibuID, _
                                           Nothing, Nothing, 0)
        bumonHaifuShukeiDac = Nothing

        Dim bumonHaifuShukeiDac07 As New Jalnorex.Ixvorio.Zai.Fw2.DataAccess.ZaiFw2BumonHaifuShukeiDac
        ' This Fw2 read also carries department codes and is stored apart from the plain FW rows.
        resultData.BumonHaifuShukeiDataWithBumonCode = bumonHaifuShukeiDac07.SelectInfoFw2WithBumonCode(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
        bumonHaifuShukeiDac07 = Nothing

        Return resultData
    End Function

    ''' <summary>
    ''' [ZAI.BM] 配賦集計処理設定マスタ登録
    ''' </summary>
    ''' <param name="userContext">[IN]ユーザコンテキスト</param>
    ''' <param name="resultData">[IN]登録データクラス</param>
    ''' <remarks></remarks>
    Public Sub WriteData(ByVal userContext As Framework.Data.UserContextData, _
                         ByVal resultData As Data.ZaiBmHaifuShukeiSetteiResultData)

        ' Declared outside the Try so the outer Finally can dispose it even when Create or Open
        ' throws.
        Dim con As SqlClient.SqlConnection = Nothing

        Try
            con = Framework.DataAccess.Connection.Create("Pap05DB")
            con.Open()
            ' All deletes, inserts and updates share this transaction, so they commit or roll back
            ' together.
            Dim trn As SqlClient.SqlTransaction = con.BeginTransaction()

            ' Created only when deleted rows exist, and stays Nothing otherwise.
            Dim haifuHukeiritsuDac As ZaiFw2BumonHaifuritsuDac
            Dim bumonHaifuShukeiDac As New ZaiFw2BumonHaifuShukeiDac
            ' Reused in turn for the deleted, added and modified change sets.
            Dim changeData As ZaiBumonHaifuShukeiData = Nothing

            Try

                'データが存在する場合
                '削除データが存在する場合
                '部門配賦集計のDELETE処理

                changeData = resultData.BumonHaifuShukeiData.GetChanges(DataRowState.Deleted)
                ' Nothing means no row is in the deleted state, so the whole delete pass is
                ' skipped.
                If changeData IsNot Nothing Then

                    'Rejectし、通常のテーブルとして扱う
                    changeData.RejectChanges()


                    'カスタマイズ開発:start
                    '[カスタマイズ]部門配賦率
                    haifuHukeiritsuDac = New ZaiFw2BumonHaifuritsuDac

                    ' After RejectChanges the copied rows can be read again, giving each removed
                    ' setting's keys: office, client, source department and destination
                    ' department.
                    For Each detailAfterRow As ZaiBumonHaifuShukeiData.M_ZaiBumonHaifuShukeiRow In changeData.M_ZaiBumonHaifuShukei
                        '[FW]部門配賦集計
                        bumonHaifuShukeiDac.DeleteInfo(detailAfterRow.JimushoID, _
                                                       detailAfterRow.NaibuID, _
                                                       detailAfterRow.BumonNaibuID, _
                                                       detailAfterRow.HaihusakiBumonNaibuID, _
                                                       con, trn, userContext.SubSystemVersion)

                        ' When IsHaifu is True, the allocation-rate rows for the same source and
                        ' destination pair are deleted too, so no rate is left for a pair that has
                        ' been removed.
                        If resultData.IsHaifu Then
                            haifuHukeiritsuDac.DeleteInfoFw2BumonNaibuIDAndHaihusakiBumonNaibuID(detailAfterRow.JimushoID,
                                                                                     detailAfterRow.NaibuID,
                                                                                     detailAfterRow.BumonNaibuID,
                                                                                     detailAfterRow.HaihusakiBumonNaibuID,
                                                                                     con, trn, userContext.SubSystemVersion)
                        End If

                    Next
                    'カスタマイズ開発:end

                End If

                '追加されたデータが存在する場合
                '[FW]部門配賦集計
                changeData = resultData.BumonHaifuShukeiData.GetChanges(DataRowState.Added)
                ' Deletes run before inserts, so a pair removed and added back in one edit is gone
                ' from the table before its insert.
                If changeData IsNot Nothing Then
                    '[FW]部門配賦集計
                    bumonHaifuShukeiDac.InsertInfo(changeData, con, trn, userContext.SubSystemVersion, userContext.User.UserID)
                End If

                '変更されたデータが存在する場合
                changeData = resultData.BumonHaifuShukeiData.GetChanges(DataRowState.Modified)
                ' Modified rows go through UpdateInfo, whereas the department master save deletes
                ' and reinserts.
                If changeData IsNot Nothing Then
                    '[FW]部門配賦集計
                    bumonHaifuShukeiDac.UpdateInfo(changeData, con, trn, userContext.SubSystemVersion, userContext.User.UserID)
                End If

                'コミット
                trn.Commit()
            Catch ex As Exception
                'ロールバック
                trn.Rollback()
                ' A bare Throw passes the original exception to the outer Catch after the
                ' rollback.
                Throw

            Finally
                If con IsNot Nothing Then
                    con.Close()
                End If
                If changeData IsNot Nothing Then
                    changeData.Dispose()
                End If
                If bumonHaifuShukeiDac IsNot Nothing Then
                    bumonHaifuShukeiDac = Nothing
                End If
                haifuHukeiritsuDac = Nothing
            End Try

        Catch ex As Exception

            ' Every failure reaches callers as Pap05DBException with the original as the inner
            ' exception.
            Throw New Pap05DBException("データベースアクセス時に例外が発生しました", ex)

        Finally
            'DB切断
            If con IsNot Nothing Then
                con.Dispose()
            End If

        End Try

    End Sub

End Class
