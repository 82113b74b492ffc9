' Loads and saves report-order settings for the current client, keyed by report number, table
' class and row serial. SelectData reads the rows into a result object. UpdateData takes that
' object back and inserts it when HasUpdateData is True, or updates it otherwise. Failures surface
' as Pap05DBException, except non-SQL errors while saving, which pass through unwrapped.
Imports Jalnorex.Ixvorio.Framework.DataAccess

''' <summary>
''' 詳細内訳書設定のデータアクセス層の結果List用データアクセスクラス。
''' </summary>
Public Class ZaiSpShosaiSetteiResultDac
    Inherits Fw.DataAccess.ZaiDacBase

    ''' <summary>
    ''' 詳細内訳書設定ID指定検索
    ''' </summary>
    Public Function SelectData(ByVal userContext As Framework.Data.UserContextData, _
                           ByVal chohyoNumber As Integer, _
                           ByVal hyoKbn As Integer, _
                           ByVal gyoRenban As Integer _
                           ) As Zai.Sp.Data.ZaiSpShosaiSetteiResultData

        Try
            Dim resultData As New Zai.Sp.Data.ZaiSpShosaiSetteiResultData

            Dim dac As New Fw.DataAccess.ZaiChohyoOrderDac
            Dim data As DataSet

            ' Keyed by the office and client IDs from the context plus the three arguments, with
            ' the next two arguments left as Nothing.
            data = dac.SelectInfo(userContext.JimushoID _
                                  , userContext.Komonsaki.NaibuID _
                                  , chohyoNumber _
                                  , hyoKbn _
                                  , gyoRenban _
                                  , Nothing _
                                  , Nothing _
                                  , userContext.SubSystemVersion)

            ' A Nothing result leaves ZaiChohyoOrder unset, so a later UpdateData call writes
            ' nothing.
            If Not (data Is Nothing) Then
                resultData.ZaiChohyoOrder = CType(data, Zai.Fw.Data.ZaiChohyoOrderData)
            End If

            Return resultData
        Catch ex As Exception
            Throw New Framework.Library.Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
        End Try

    End Function

    ''' <summary>
    ''' HasUpdateData chooses insert when True and update when False. A result without
    ''' ZaiChohyoOrder is skipped entirely.
    ''' </summary>
    Public Sub UpdateData(ByVal userContext As Framework.Data.UserContextData, ByVal resultData As Zai.Sp.Data.ZaiSpShosaiSetteiResultData)

        Dim con As SqlClient.SqlConnection

        Try
            con = Connection.Create("Pap05DB")
            con.Open()

            Try
                Dim dac2 As New Fw.DataAccess.ZaiChohyoOrderDac

                If Not (resultData.ZaiChohyoOrder Is Nothing) Then
                    If resultData.HasUpdateData Then
                        dac2.InsertInfo(resultData.ZaiChohyoOrder _
                                                , Nothing _
                                                , Nothing _
                                                , userContext.SubSystemVersion _
                                                , userContext.User.UserID)
                    Else
                        dac2.UpdateInfo(resultData.ZaiChohyoOrder _
                                                , Nothing _
                                                , Nothing _
                                                , userContext.SubSystemVersion _
                                                , userContext.User.UserID)
                    End If

                End If

            Catch ex As Exception
                ' Rethrown unchanged. Only SqlException is wrapped by the outer handler.
                Throw

            Finally
                If Not con Is Nothing Then
                    con.Close()
                End If
            End Try

        Catch ex As SqlClient.SqlException
            ' Wraps SQL errors with the original as the inner exception, after both Finally blocks
            ' have run.
            Throw New Framework.Library.Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
        Finally
            If Not con Is Nothing Then
                con.Dispose()
            End If
        End Try
    End Sub

End Class
