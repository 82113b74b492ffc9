' Loads and saves report-order original settings keyed by account-system internal ID, report
' number, table class and row serial. SelectData fetches the rows into a result object. UpdateData
' takes that object back and either inserts or updates it, depending on its HasUpdateData flag.
' Failures reach the caller as Pap05DBException, except non-SQL errors while saving.
Imports Jalnorex.Ixvorio.Framework.DataAccess

''' <summary>
''' 詳細内訳書原本設定のデータアクセス層の結果List用データアクセスクラス。
''' </summary>
Public Class ZaiSpShosaiGenponSetteiResultDac
    Inherits Fw.DataAccess.ZaiDacBase


    ''' <summary>
    ''' 詳細内訳書原本設定ID指定検索
    ''' </summary>
    Public Function SelectData(ByVal userContext As Framework.Data.UserContextData, _
                                           ByVal kamokuTaikeiNaibuID As Integer, _
                                           ByVal chohyoNumber As Integer, _
                                           ByVal hyoKbn As Integer, _
                                           ByVal gyoRenban As Integer _
                                           ) As Zai.Sp.Data.ZaiSpShosaiGenponSetteiResultData

        Try
            Dim resultData As New Zai.Sp.Data.ZaiSpShosaiGenponSetteiResultData

            Dim dac As New Fw.DataAccess.ZaiChohyoOrderGenponDac
            Dim data As DataSet

            ' The lookup is keyed by the office ID and the four arguments, not by the client ID,
            ' with the next two arguments left as Nothing.
            data = dac.SelectInfo(userContext.JimushoID _
                                  , kamokuTaikeiNaibuID _
                                  , chohyoNumber _
                                  , hyoKbn _
                                  , gyoRenban _
                                  , Nothing _
                                  , Nothing _
                                  , userContext.SubSystemVersion)

            ' A Nothing result leaves ZaiChohyoOrderGenpon unset, which UpdateData then treats as
            ' nothing to write.
            If Not (data Is Nothing) Then
                resultData.ZaiChohyoOrderGenpon = CType(data, Zai.Fw.Data.ZaiChohyoOrderGenponData)
            End If

            Return resultData
        Catch ex As Exception
            ' Any exception, including a cast failure when the DataSet is not the typed class, is
            ' wrapped here.
            Throw New Framework.Library.Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
        End Try

    End Function

    ''' <summary>
    ''' Writes back data loaded by SelectData. HasUpdateData True inserts it and False updates it;
    ''' when the data is Nothing, nothing is written.
    ''' </summary>
    Public Sub UpdateData(ByVal userContext As Framework.Data.UserContextData, ByVal resultData As Zai.Sp.Data.ZaiSpShosaiGenponSetteiResultData)

        Dim con As SqlClient.SqlConnection

        Try
            con = Connection.Create("Pap05DB")
            con.Open()

            Try
                Dim dac2 As New Fw.DataAccess.ZaiChohyoOrderGenponDac

                If Not (resultData.ZaiChohyoOrderGenpon Is Nothing) Then
                    If resultData.HasUpdateData Then
                        dac2.InsertInfo(resultData.ZaiChohyoOrderGenpon _
                                                , Nothing _
                                                , Nothing _
                                                , userContext.SubSystemVersion _
                                                , userContext.User.UserID)
                    Else
                        dac2.UpdateInfo(resultData.ZaiChohyoOrderGenpon _
                                                , Nothing _
                                                , Nothing _
                                                , userContext.SubSystemVersion _
                                                , userContext.User.UserID)
                    End If

                End If

            Catch ex As Exception
                ' Rethrown unchanged. The outer handler wraps only SqlException, so any other
                ' error reaches the caller as it is.
                Throw

            Finally
                If Not con Is Nothing Then
                    con.Close()
                End If
            End Try

        Catch ex As SqlClient.SqlException
            Throw New Framework.Library.Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
        Finally
            ' Disposes the connection after the inner Finally has already closed it.
            If Not con Is Nothing Then
                con.Dispose()
            End If
        End Try
    End Sub

End Class
