' Reads and rewrites the breakdown settings of the current client. SelectData gathers the
' breakdown master and the kind-name master through their own DACs into one
' ZaiFw2UchiwakeSetteiResultData and wraps any failure in Pap05DBException. DeleteInsertData opens
' its own connection and replaces the client's breakdown master rows inside one transaction. It
' writes only the ZaiGokeiUchiwakeData part of the result.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.DataAccess

''' <summary>
''' UchiwakeSetteiResultDacクラス
''' </summary>
Public Class ZaiFw2UchiwakeSetteiResultDac
    Inherits Zai.Fw.DataAccess.ZaiDacBase

#Region "SelectData"
    ''' <summary>
    ''' 内訳設定処理結果情報を取得する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <returns>内訳設定処理結果</returns>
    ''' <remarks>内訳設定処理結果情報を使用するロジックで使用</remarks>
    Public Function SelectData(ByVal userContext As Framework.Data.UserContextData) As Zai.Fw2.Data.ZaiFw2UchiwakeSetteiResultData
        Try
            Dim UchiwakeSetteiResultData As New Zai.Fw2.Data.ZaiFw2UchiwakeSetteiResultData

            '内訳設定マスタから情報を取得する
            Dim dac As New Zai.Fw.DataAccess.ZaiGokeiUchiwakeDac()
            ' Nothing is passed for connection and transaction, so neither read joins a caller's
            ' transaction.
            Dim data As DataSet = dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion)
            ' The cast relies on SelectInfo returning a ZaiGokeiUchiwakeData; any other type
            ' throws and is wrapped below.
            UchiwakeSetteiResultData.ZaiGokeiUchiwakeData = CType(data, Zai.Fw.Data.ZaiGokeiUchiwakeData)

            '区分名情報
            Dim kbnNameInfoDac As New Zai.Fw.DataAccess.ZaiKbnNameInfoDac()
            data = kbnNameInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion)
            UchiwakeSetteiResultData.ZaiKbnNameInfoData = CType(data, Zai.Fw.Data.ZaiKbnNameInfoData)

            Return UchiwakeSetteiResultData
        Catch ex As Exception
            ' Every exception, not only SqlException, is wrapped here, with the original kept as
            ' the inner exception.
            Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
        End Try

    End Function
#End Region

#Region "DeleteInsertData"
    ''' <summary>
    ''' 内部事務所IDに一致するデータの削除処理と、入力データの追加処理を行う
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="resultData">内訳設定処理結果情報</param>
    Public Sub DeleteInsertData(ByVal userContext As Framework.Data.UserContextData, ByVal resultData As Zai.Fw2.Data.ZaiFw2UchiwakeSetteiResultData)
        Dim con As SqlClient.SqlConnection = Nothing
        Try
            con = Connection.Create("Pap05DB")
            con.Open()

            Dim trans As SqlClient.SqlTransaction = con.BeginTransaction

            Try
                Dim zaiGokeiUchiwakeDac As New Zai.Fw.DataAccess.ZaiGokeiUchiwakeDac
                Dim data As DataSet = resultData.ZaiGokeiUchiwakeData

                ' With no breakdown data the transaction commits with nothing deleted, so the
                ' existing rows are kept.
                If data IsNot Nothing Then
                    '内部事務所IDに一致する内訳設定マスタを物理削除する
                    zaiGokeiUchiwakeDac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, trans, userContext.SubSystemVersion)

                    '内訳設定マスタを追加する
                    zaiGokeiUchiwakeDac.InsertInfo(data, con, trans, userContext.SubSystemVersion, userContext.User.UserID)
                End If

                trans.Commit()

            Catch ex As Exception
                ' Rollback followed by Throw keeps the original exception; only a SqlException is
                ' turned into Pap05DBException by the outer handler, and other exceptions pass
                ' through unchanged.
                trans.Rollback()
                Throw
            Finally
                If con IsNot Nothing Then
                    con.Close()
                End If
            End Try

        Catch ex As SqlClient.SqlException
            Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
        Finally
            ' The outer Finally disposes the connection even when Open or BeginTransaction failed
            ' before the inner block ran.
            If con IsNot Nothing Then
                con.Dispose()
            End If
        End Try

    End Sub
#End Region

End Class
