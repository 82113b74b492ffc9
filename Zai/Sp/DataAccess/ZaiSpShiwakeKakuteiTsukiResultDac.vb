' Reads and saves the monthly journal-closing data for the current client. SelectData loads two
' data sets, the monthly closing data and the distributed-control data, into one result object.
' UpdateData later writes back only the monthly closing part, inside a transaction it opens
' itself. SelectShiwakeDenpyoTemp stands apart from both and returns an integer array from the
' temporary voucher table for the given period arrays. Every failure path ends in a
' Pap05DBException, except non-SQL errors during UpdateData.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.DataAccess

''' <summary>
''' 仕訳月次処理データアクセス層の結果データ
''' </summary>
Public Class ZaiSpShiwakeKakuteiTsukiResultDac
    Inherits Fw.DataAccess.ZaiDacBase

    ''' <summary>
    ''' 仕訳月次処理で使用するデータを取得する関数
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <returns>月次処理結果データ</returns>
    Public Function SelectData(ByVal userContext As UserContextData) _
        As Zai.Sp.Data.ZaiSpShiwakeKakuteiTsukiResultData

        Try
            Dim resultData As New Zai.Sp.Data.ZaiSpShiwakeKakuteiTsukiResultData
            Dim data As DataSet

            Dim shiwakeKakuteiTsukiDac As New Fw.DataAccess.ZaiShiwakeKakuteiTsukiDac
            ' Both lookups take the office and client IDs, with the next two arguments left as
            ' Nothing.
            data = shiwakeKakuteiTsukiDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID _
                                 , Nothing, Nothing, userContext.SubSystemVersion)

            ' CType only casts, so the returned DataSet must already be the typed class or an
            ' InvalidCastException is wrapped below. A Nothing result simply leaves the property
            ' Nothing.
            resultData.ZaiShiwakeKakuteiTsukiData = CType(data, Fw.Data.ZaiShiwakeKakuteiTsukiData)

            Dim bunsanControlDac As New Fw.DataAccess.ZaiBunsanControlDac
            data = bunsanControlDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID _
                                 , Nothing, Nothing, userContext.SubSystemVersion)

            resultData.ZaiBunsanControlData = CType(data, Fw.Data.ZaiBunsanControlData)

            Return resultData
        Catch ex As Exception
            ' Any exception from either lookup, including a failed cast, reaches the caller as
            ' Pap05DBException.
            Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
        End Try
    End Function

    ''' <summary>
    ''' 月次処理を行なうべき伝票日付を取得する関数
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="kikanFrom">開始日付配列</param>
    ''' <param name="kikanTo">終了日付配列</param>
    ''' <returns>伝票番号配列</returns>
    Public Function SelectShiwakeDenpyoTemp(ByVal userContext As UserContextData, _
                                           ByVal kikanFrom() As DateTime, ByVal kikanTo() As DateTime) As Integer()
        Try
            Dim shiwakeDenpyoTempDac As New Fw2.DataAccess.ZaiFw2ShiwakeDenpyoTempDac
            ' kikanFrom and kikanTo are passed through unchanged as parallel arrays. This call
            ' passes 0 as its last argument, where the other methods pass SubSystemVersion.
            Dim dr As Integer() = shiwakeDenpyoTempDac.SelectInfoFw2DenpyoDate _
                           (userContext.JimushoID, userContext.Komonsaki.NaibuID, kikanFrom, kikanTo, Nothing, Nothing, 0)

            Return dr

        Catch ex As Exception
            Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
        End Try
    End Function

    ''' <summary>
    ''' 変更を永久化する関数
    ''' </summary>
    ''' <remarks>
    ''' トランザクションを作って永久化する
    ''' </remarks>
    Public Sub UpdateData(ByVal UserContext As UserContextData, _
ByVal resultData As Zai.Sp.Data.ZaiSpShiwakeKakuteiTsukiResultData)

        Dim con As SqlClient.SqlConnection

        Try
            con = Connection.Create("Pap05DB")
            con.Open()

            Dim tran As SqlClient.SqlTransaction = con.BeginTransaction

            Try

                Dim shiwakeKakuteiTsukiData As DataSet
                shiwakeKakuteiTsukiData _
                       = resultData.ZaiShiwakeKakuteiTsukiData

                ' When the monthly data is Nothing, nothing is written, but the empty transaction
                ' is still committed.
                If Not shiwakeKakuteiTsukiData Is Nothing Then

                    Dim dac As New Fw.DataAccess.ZaiShiwakeKakuteiTsukiDac
                    dac.UpdateInfo(shiwakeKakuteiTsukiData, con, tran, UserContext.SubSystemVersion, _
                                                                                    UserContext.User.UserID)
                End If

                tran.Commit()

            Catch ex As Exception
                ' Rolls back and rethrows, so the outer handler sees the original exception.
                tran.Rollback()
                Throw
            Finally
                If Not con Is Nothing Then
                    con.Close()
                End If
            End Try

        Catch ex As SqlClient.SqlException
            ' Only SqlException is wrapped. Any other exception leaves unwrapped, after the
            ' connection is closed and disposed.
            Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)

        Finally
            If Not con Is Nothing Then
                con.Dispose()
            End If
        End Try
    End Sub

End Class
