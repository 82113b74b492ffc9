' Loads and saves the consumption-tax review data for the client held in the user context. The
' read methods each fill one member of a new ZaiShKentouInputResultData: client info, the client's
' tax notifications and staff come from shared DACs, and the saved review row comes from
' T_ShzKentoInfo. DeleteInsertData writes back on its own connection in one transaction. It
' deletes the client's T_ShzKentoInfo rows, inserts those in the passed data, and replaces the
' client's business results when any are passed. On any failure it rolls back, and the error
' reaches the caller wrapped in Pap05DBException.
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data

''' <summary>
''' 消費税検討情報入力の取得・書き込みを行うDataAccessObjectクラス
''' </summary>
''' <remarks></remarks>
Public Class ZaiShKentouInputDac
    Inherits DacBase

#Region "Public Method"

    ''' <summary>
    ''' 顧問先データを取得する
    ''' </summary>
    Public Function SelectData(ByVal userContext As UserContextData) As ZaiShKentouInputResultData

        Dim data As New ZaiShKentouInputResultData
        Dim dac As New CmmKomonsakiInfoDac
        ' Each read method fills only the member it names; the others stay as the new result
        ' object leaves them.
        data.ShzKomonsakiInfoData.Merge(dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID))
        Return data
    End Function

    ''' <summary>
    ''' 届出書データを取得する（事業年度終了日時点で適用されている届出）
    ''' </summary>
    Public Function SelectData(ByVal userContext As UserContextData, _
                               ByVal toJigyoNendo As Date, _
                               ByVal todokedeName1 As String, _
                               ByVal todokedeName2 As String) As ZaiShKentouInputResultData

        Dim data As New ZaiShKentouInputResultData
        Dim dac As New CmmKomonsakiShohizeiTodokeInfoDac
        ' The client's FromJigyoNendo and the caller's toJigyoNendo are passed with the two
        ' notification names; the filtering itself happens in CmmKomonsakiShohizeiTodokeInfoDac.
        data.ShzKomonsakiShohizeiTodokeInfoData.Merge(dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, _
                                                                     todokedeName1, todokedeName2, _
                                                                     userContext.Komonsaki.FromJigyoNendo, toJigyoNendo))
        Return data
    End Function

    ''' <summary>
    ''' 職員マスターデータを取得する
    ''' </summary>
    Public Function SelectShokuinData(ByVal userContext As UserContextData) As ZaiShKentouInputResultData

        Dim data As New ZaiShKentouInputResultData
        Dim dac As New CmmShokuinInfoDac
        ' Staff are read by office only, not by client.
        data.ShzShokuinInfoData.Merge(dac.SelectInfo(userContext.JimushoID))
        Return data
    End Function

    ''' <summary>
    ''' 保存された検討情報を取得する
    ''' </summary>
    Public Function SelectKentoInfoData(ByVal userContext As UserContextData) As ZaiShKentouInputResultData

        Dim prmCol As New ParameterCollection
        Dim sql As String = ""

        sql &= "SELECT "
        sql &= "JimushoID, "
        sql &= "NaibuID, "
        sql &= "HanteiTantosha, "
        sql &= "YohiKbn, "
        sql &= "LastUpdateUserID, "
        sql &= "LastUpdateTime "
        sql &= "FROM T_ShzKentoInfo "
        sql &= "WHERE JimushoID = @JimushoID "
        sql &= "AND NaibuID = @NaibuID"

        prmCol.Add("@JimushoID", userContext.JimushoID)
        prmCol.Add("@NaibuID", userContext.Komonsaki.NaibuID)

        Dim data As New ZaiShKentouInputResultData
        ' The cast holds because the factory always builds a ZaiShKentoInfoData; with no saved row
        ' the table is empty.
        data.ShzKentoInfoData = DirectCast(MyBase.ExecSelect(sql, prmCol, AddressOf GetZaiShKentoInfoDataSet, userContext.SubSystemVersion), ZaiShKentoInfoData)
        Return data
    End Function

    ''' <summary>
    ''' 検討情報を書き込む（顧問先の行を削除してから追加する）
    ''' </summary>
    Public Sub DeleteInsertData(ByVal userContext As UserContextData, ByVal data As ZaiShKentouInputResultData)

        Dim cnn As SqlConnection = Nothing

        Try
            ' A new connection is always opened here, so this save cannot join a caller's
            ' transaction.
            cnn = Connection.Create("Pap05DB")
            cnn.Open()

            ' トランザクション開始
            Dim trans As SqlTransaction = cnn.BeginTransaction()

            Try
                Dim prmDel As New ParameterCollection
                Dim sqlDel As String = ""
                sqlDel &= "DELETE FROM T_ShzKentoInfo "
                sqlDel &= "WHERE JimushoID = @JimushoID "
                sqlDel &= "AND NaibuID = @NaibuID"
                prmDel.Add("@JimushoID", userContext.JimushoID)
                prmDel.Add("@NaibuID", userContext.Komonsaki.NaibuID)
                ' The delete runs even when data or its table is Nothing, so such a call commits
                ' with the client's review rows removed.
                MyBase.ExecDelete(cnn, trans, sqlDel, prmDel, userContext.SubSystemVersion)

                If data IsNot Nothing AndAlso data.ShzKentoInfoData IsNot Nothing Then
                    ' Every row is keyed by the user context's office and client, not by the row's
                    ' own columns, and gets the current user and time.
                    For Each row As ZaiShKentoInfoData.T_ShzKentoInfoRow In data.ShzKentoInfoData.T_ShzKentoInfo
                        Dim prmIns As New ParameterCollection
                        Dim sqlIns As String = ""
                        sqlIns &= "INSERT INTO T_ShzKentoInfo "
                        sqlIns &= "(JimushoID, NaibuID, HanteiTantosha, YohiKbn, LastUpdateUserID, LastUpdateTime) "
                        sqlIns &= "VALUES "
                        sqlIns &= "(@JimushoID, @NaibuID, @HanteiTantosha, @YohiKbn, @LastUpdateUserID, @LastUpdateTime)"
                        prmIns.Add("@JimushoID", userContext.JimushoID)
                        prmIns.Add("@NaibuID", userContext.Komonsaki.NaibuID)
                        prmIns.Add("@HanteiTantosha", row("HanteiTantosha"))
                        prmIns.Add("@YohiKbn", row("YohiKbn"))
                        prmIns.Add("@LastUpdateUserID", userContext.User.UserID)
                        ' Taken per row from the local clock, so rows in one save can carry
                        ' slightly different times.
                        prmIns.Add("@LastUpdateTime", Date.Now)
                        MyBase.ExecInsert(cnn, trans, sqlIns, prmIns, userContext.SubSystemVersion)
                    Next
                End If

                ' The client's business results the screen hands over in full (its period columns): replaced in the
                ' same transaction.
                If data IsNot Nothing AndAlso data.ShzKomonsakiEigyoSeisekiData IsNot Nothing AndAlso data.ShzKomonsakiEigyoSeisekiData.M_CmmKomonsakiEigyoSeiseki.Rows.Count > 0 Then
                    Dim eigyoSeisekiDac As New CmmKomonsakiEigyoSeisekiDac
                    ' Delete and insert share the transaction, so a failed insert also restores
                    ' the deleted rows. This step runs only when rows were passed; an empty table
                    ' leaves stored business results as they are, unlike the review rows above.
                    eigyoSeisekiDac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, cnn, trans)
                    eigyoSeisekiDac.InsertInfo(data.ShzKomonsakiEigyoSeisekiData, cnn, trans, userContext.SubSystemVersion, userContext.User.UserID)
                End If

                ' トランザクションコミット
                trans.Commit()
            Catch ex As Exception
                ' ロールバック
                trans.Rollback()
                ' Rethrowing keeps the original exception for the outer handler to wrap.
                Throw
            Finally
                If cnn IsNot Nothing Then
                    ' The connection is closed here after commit or rollback, and disposed later
                    ' in the outer Finally.
                    cnn.Close()
                End If
            End Try
        Catch ex As Exception
            ' Every failure, including a failed Open before any transaction exists, reaches the
            ' caller as Pap05DBException with the original as its inner exception.
            Throw New Pap05DBException("データベースアクセス時に例外が発生しました", ex)
        Finally
            If cnn IsNot Nothing Then
                cnn.Dispose()
            End If
        End Try

    End Sub

#End Region

#Region "Private Method"

    ''' <summary>
    ''' データセットを生成する
    ''' </summary>
    Private Function GetZaiShKentoInfoDataSet() As DataSet
        ' Gives ExecSelect a new typed DataSet for each call.
        Return New ZaiShKentoInfoData
    End Function

#End Region

End Class
