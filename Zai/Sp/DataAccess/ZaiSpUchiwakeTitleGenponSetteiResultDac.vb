' Reads and saves the original template of breakdown-statement titles for one office,
' account-system internal ID and form number. SelectData fetches the rows through the Fw2
' data-access class and places them in the result dataset. UpdateData writes the edited dataset
' back inside a transaction it opens and owns. Each method turns database errors into
' Pap05DBException.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess

Public Class ZaiSpUchiwakeTitleGenponSetteiResultDac
    Inherits ZaiDacBase

#Region "内訳タイトル設定　原本"

    ''' <summary>
    ''' データ取得（一覧）メソッド
    ''' </summary>
    ''' <param name="userContext">ユーザー権限</param>
    ''' <param name="kamokuTaikeiNaibuID">科目体系内部ID</param>
    ''' <param name="chohyoNumber">帳表番号</param>
    ''' <remarks></remarks>
    Public Function SelectData(ByVal userContext As UserContextData, _
                               ByVal kamokuTaikeiNaibuID As Integer, _
                               ByVal chohyoNumber As Integer) As ZaiSpUchiwakeTitleGenponSetteiResultData
        Try

            Dim resultData As New ZaiSpUchiwakeTitleGenponSetteiResultData
            Dim ds As DataSet
            'Fw2のDacのメソッドをコールする
            Dim dac As New Fw2.DataAccess.ZaiFw2GokeiUchiwakeGenponDac

            ' The subsystem version from the user context is passed as the data version so the
            ' read matches the schema generation the user is on.
            ds = dac.SelectInfoFw2ByJimushoIDKamokuTaikeiNaibuIDChohyoNumber( _
                                    userContext.JimushoID, _
                                    kamokuTaikeiNaibuID, _
                                    chohyoNumber, _
                                    dataVersion:=userContext.SubSystemVersion)

            ' If the Fw2 call returns Nothing, the result's ZaiGokeiUchiwakeGenpon is left as the
            ' new result object holds it, and no error is raised.
            If Not ds Is Nothing Then
                resultData.ZaiGokeiUchiwakeGenpon = CType(ds, ZaiGokeiUchiwakeGenponData)
            End If

            Return resultData
        Catch ex As Exception
            ' Every exception in this method is wrapped, including an InvalidCastException if the
            ' returned dataset is not a ZaiGokeiUchiwakeGenponData.
            Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
        End Try
    End Function

    ''' <summary>
    ''' データ保存メソッド 
    ''' </summary>
    ''' <param name="userContext">ユーザー権限</param>
    ''' <param name="resultData">結果格納Dataset</param>
    ''' <remarks></remarks>
    Public Sub UpdateData(ByVal userContext As UserContextData, ByVal resultData As ZaiSpUchiwakeTitleGenponSetteiResultData)
        Dim con As SqlClient.SqlConnection
        Try
            'コネクション取得
            con = Connection.Create("Pap05DB")
            con.Open()
            'トランザクション開始
            Dim trans As SqlClient.SqlTransaction
            ' The update runs on this transaction and this connection, so the write commits or
            ' rolls back as one unit. The commit also runs when there is nothing to update.
            trans = con.BeginTransaction()
            Try

                'データ更新
                If Not resultData.ZaiGokeiUchiwakeGenpon Is Nothing Then
                    Dim dac As New Fw.DataAccess.ZaiGokeiUchiwakeGenponDac
                    dac.UpdateInfo(resultData.ZaiGokeiUchiwakeGenpon, con, trans, dataVersion:=userContext.SubSystemVersion, userID:=userContext.User.UserID)

                End If

                'コミット
                trans.Commit()
            Catch ex As Exception
                ' Any failure inside the transaction rolls it back before the exception moves on,
                ' so no part of the update stays in the database.
                trans.Rollback()
                Throw
            Finally
                ' The connection is closed here and disposed in the outer Finally. The Nothing
                ' checks also cover a failure in Connection.Create, which leaves con unassigned.
                If Not con Is Nothing Then
                    con.Close()
                End If
            End Try
        Catch ex As SqlClient.SqlException
            ' Only SqlException is wrapped in Pap05DBException. Any other exception from the
            ' update reaches the caller unchanged.
            Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
        Finally
            If Not con Is Nothing Then
                con.Dispose()
            End If
        End Try

    End Sub

#End Region

End Class
