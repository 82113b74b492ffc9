' Sets the CheckUmu flag to 1 on the monthly status rows of one JimushoID/NaibuID pair and, when
' no row matched, creates a full set of rows with the flag already at 1. A single UPDATE is tried
' first, and only when its result is 0 does a batch of INSERTs run on the same connection and
' transaction. When no connection is passed in, the method owns the connection and transaction: it
' opens them, commits on success and closes them in the Finally block. When a connection is passed
' in, commit and close are left to the caller. A failure still rolls back the transaction in use
' before the exception is rethrown.
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

''' <summary>
''' 財務_承認_エラーチェック_月別状況テーブルの戻し処理
''' </summary>
Public Class ZaiFw2ShzErrCheckTsukibetsuJokyoDac
    Inherits ZaiShzErrCheckTsukibetsuJokyoDac

    ''' <summary>
    ''' 財務_承認処理済み勘定科目を未処理に戻すSQL発行処理
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="userID">実行ユーザID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="dataVersion">データバージョン</param>
    ''' <remarks>
    ''' 処理をやり直せるようにする。
    ''' </remarks>
    Public Function UpdateInfoFw2CheckUmu(
        ByVal jimushoID As String, _
        ByVal naibuID As Integer, _
        ByVal startTsukisu As Integer, _
        Optional ByVal userID As String = "", _
        Optional ByVal con As SqlClient.SqlConnection = Nothing, _
        Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
        Optional ByVal dataVersion As Integer = 0 _
    ) As Integer
        '返り値
        Dim rtnVal As Integer = 0
        '内部変数
        Dim dbCon As SqlClient.SqlConnection = Nothing
        ' Left without an initializer, so it stays Nothing unless a transaction is begun here or
        ' passed in. The Catch block relies on that Nothing check when a caller passes a
        ' connection but no transaction.
        Dim dbTrans As SqlClient.SqlTransaction
        'パラメータ
        Dim parameters As DacBase.ParameterCollection

        'パラメータにセット
        parameters = New DacBase.ParameterCollection
        ' One parameter collection serves both the UPDATE and the INSERT batch. @StartTsukisu is
        ' referenced only by the UPDATE and goes unused in the inserts.
        parameters.Add("@JimushoID")
        parameters.Add("@NaibuID")
        parameters.Add("@LastUpdateUserID")
        parameters.Add("@LastUpdateTime")
        parameters.Add("@StartTsukisu")
        parameters.Item("@JimushoID").Value = jimushoID
        parameters.Item("@NaibuID").Value = naibuID
        parameters.Item("@LastUpdateUserID").Value = userID
        ' Now is read once, so every row touched or created by this call carries the same local
        ' LastUpdateTime.
        parameters.Item("@LastUpdateTime").Value = Now
        parameters.Item("@StartTsukisu").Value = startTsukisu

        'トランザクションの制御
        Try
            ' The con argument decides ownership. Nothing means this method creates, opens,
            ' commits and closes its own connection and transaction; otherwise the caller's
            ' objects are used as given.
            If con Is Nothing Then
                dbCon = Connection.Create("Pap05DB")
                dbCon.Open()
                dbTrans = dbCon.BeginTransaction
            Else
                dbCon = con
                ' trans may be Nothing here, in which case the statements run on the caller's
                ' connection without a transaction from this method.
                dbTrans = trans
            End If

            Try
                ' Matches KiKbn 1 rows from startTsukisu onward plus every KiKbn 0 row regardless
                ' of Tsukisu. For example, startTsukisu = 4 flags KiKbn 1 months 4 onward and all
                ' KiKbn 0 rows, and leaves KiKbn 1 months 1 to 3 untouched.
                rtnVal = ExecUpdate(dbCon, dbTrans, " UPDATE M_ZaiShzErrCheckTsukibetsuJokyo " & _
                                                     " SET " & _
                                                       "  CheckUmu = 1, " & _
                                                       "  LastUpdateUserID = @LastUpdateUserID, " & _
                                                       "  LastUpdateTime = @LastUpdateTime " & _
                                                     " WHERE " & _
                                                       "  JimushoID = @JimushoID AND " & _
                                                       "  NaibuID = @NaibuID AND " & _
                                                       "  ((KiKbn = 1 AND @StartTsukisu <= Tsukisu) OR " & _
                                                       "  KiKbn = 0)", parameters, dataVersion)
                ' 更新処理の場合で1件も更新されなかったときは新規登録処理にに移行する
                If rtnVal = 0 Then
                    ' 会計期間内月別状況に財務科目の月のレコードを生成する
                    Dim strSql As StringBuilder = New StringBuilder

                    ' The rows are built as one multi-statement batch so that a single ExecInsert
                    ' call sends them all. All sixteen rows (KiKbn 1 with Tsukisu 1 to 13, KiKbn 0
                    ' with Tsukisu 1 to 3) get CheckUmu = 1. startTsukisu plays no part here, so
                    ' with startTsukisu = 4, months 1 to 3 are still created with the flag set.
                    strSql.Append("INSERT INTO M_ZaiShzErrCheckTsukibetsuJokyo ")
                    strSql.Append(" (JimushoID, NaibuID, KiKbn, Tsukisu, CheckUmu, LastUpdateUserID, LastUpdateTime)")
                    strSql.Append(" VALUES (@JimushoID, @NaibuID, 1, 1, 1, @LastUpdateUserID, @LastUpdateTime);")
                    strSql.Append("INSERT INTO M_ZaiShzErrCheckTsukibetsuJokyo ")
                    strSql.Append(" (JimushoID, NaibuID, KiKbn, Tsukisu, CheckUmu, LastUpdateUserID, LastUpdateTime)")
                    strSql.Append(" VALUES (@JimushoID, @NaibuID, 1, 2, 1, @LastUpdateUserID, @LastUpdateTime);")
                    strSql.Append("INSERT INTO M_ZaiShzErrCheckTsukibetsuJokyo ")
                    strSql.Append(" (JimushoID, NaibuID, KiKbn, Tsukisu, CheckUmu, LastUpdateUserID, LastUpdateTime)")
                    strSql.Append(" VALUES (@JimushoID, @NaibuID, 1, 3, 1, @LastUpdateUserID, @LastUpdateTime);")
                    strSql.Append("INSERT INTO M_ZaiShzErrCheckTsukibetsuJokyo ")
                    strSql.Append(" (JimushoID, NaibuID, KiKbn, Tsukisu, CheckUmu, LastUpdateUserID, LastUpdateTime)")
                    strSql.Append(" VALUES (@JimushoID, @NaibuID, 1, 4, 1, @LastUpdateUserID, @LastUpdateTime);")
                    strSql.Append("INSERT INTO M_ZaiShzErrCheckTsukibetsuJokyo ")
                    strSql.Append(" (JimushoID, NaibuID, KiKbn, Tsukisu, CheckUmu, LastUpdateUserID, LastUpdateTime)")
                    strSql.Append(" VALUES (@JimushoID, @NaibuID, 1, 5, 1, @LastUpdateUserID, @LastUpdateTime);")
                    strSql.Append("INSERT INTO M_ZaiShzErrCheckTsukibetsuJokyo ")
                    strSql.Append(" (JimushoID, NaibuID, KiKbn, Tsukisu, CheckUmu, LastUpdateUserID, LastUpdateTime)")
                    strSql.Append(" VALUES (@JimushoID, @NaibuID, 1, 6, 1, @LastUpdateUserID, @LastUpdateTime);")
                    strSql.Append("INSERT INTO M_ZaiShzErrCheckTsukibetsuJokyo ")
                    strSql.Append(" (JimushoID, NaibuID, KiKbn, Tsukisu, CheckUmu, LastUpdateUserID, LastUpdateTime)")
                    strSql.Append(" VALUES (@JimushoID, @NaibuID, 1, 7, 1, @LastUpdateUserID, @LastUpdateTime);")
                    strSql.Append("INSERT INTO M_ZaiShzErrCheckTsukibetsuJokyo ")
                    strSql.Append(" (JimushoID, NaibuID, KiKbn, Tsukisu, CheckUmu, LastUpdateUserID, LastUpdateTime)")
                    strSql.Append(" VALUES (@JimushoID, @NaibuID, 1, 8, 1, @LastUpdateUserID, @LastUpdateTime);")
                    strSql.Append("INSERT INTO M_ZaiShzErrCheckTsukibetsuJokyo ")
                    strSql.Append(" (JimushoID, NaibuID, KiKbn, Tsukisu, CheckUmu, LastUpdateUserID, LastUpdateTime)")
                    strSql.Append(" VALUES (@JimushoID, @NaibuID, 1, 9, 1, @LastUpdateUserID, @LastUpdateTime);")
                    strSql.Append("INSERT INTO M_ZaiShzErrCheckTsukibetsuJokyo ")
                    strSql.Append(" (JimushoID, NaibuID, KiKbn, Tsukisu, CheckUmu, LastUpdateUserID, LastUpdateTime)")
                    strSql.Append(" VALUES (@JimushoID, @NaibuID, 1, 10, 1, @LastUpdateUserID, @LastUpdateTime);")
                    strSql.Append("INSERT INTO M_ZaiShzErrCheckTsukibetsuJokyo ")
                    strSql.Append(" (JimushoID, NaibuID, KiKbn, Tsukisu, CheckUmu, LastUpdateUserID, LastUpdateTime)")
                    strSql.Append(" VALUES (@JimushoID, @NaibuID, 1, 11, 1, @LastUpdateUserID, @LastUpdateTime);")
                    strSql.Append("INSERT INTO M_ZaiShzErrCheckTsukibetsuJokyo ")
                    strSql.Append(" (JimushoID, NaibuID, KiKbn, Tsukisu, CheckUmu, LastUpdateUserID, LastUpdateTime)")
                    strSql.Append(" VALUES (@JimushoID, @NaibuID, 1, 12, 1, @LastUpdateUserID, @LastUpdateTime);")
                    strSql.Append("INSERT INTO M_ZaiShzErrCheckTsukibetsuJokyo ")
                    strSql.Append(" (JimushoID, NaibuID, KiKbn, Tsukisu, CheckUmu, LastUpdateUserID, LastUpdateTime)")
                    strSql.Append(" VALUES (@JimushoID, @NaibuID, 1, 13, 1, @LastUpdateUserID, @LastUpdateTime);")
                    ' 消費に対しても作成する(月行自体には常にデータは存在している用)
                    strSql.Append("INSERT INTO M_ZaiShzErrCheckTsukibetsuJokyo ")
                    ' KiKbn 0 rows stop at Tsukisu 3, and the UPDATE above matches all of them
                    ' whatever startTsukisu is.
                    strSql.Append(" (JimushoID, NaibuID, KiKbn, Tsukisu, CheckUmu, LastUpdateUserID, LastUpdateTime)")
                    strSql.Append(" VALUES (@JimushoID, @NaibuID, 0, 1, 1, @LastUpdateUserID, @LastUpdateTime);")
                    strSql.Append("INSERT INTO M_ZaiShzErrCheckTsukibetsuJokyo ")
                    strSql.Append(" (JimushoID, NaibuID, KiKbn, Tsukisu, CheckUmu, LastUpdateUserID, LastUpdateTime)")
                    strSql.Append(" VALUES (@JimushoID, @NaibuID, 0, 2, 1, @LastUpdateUserID, @LastUpdateTime);")
                    strSql.Append("INSERT INTO M_ZaiShzErrCheckTsukibetsuJokyo ")
                    strSql.Append(" (JimushoID, NaibuID, KiKbn, Tsukisu, CheckUmu, LastUpdateUserID, LastUpdateTime)")
                    strSql.Append(" VALUES (@JimushoID, @NaibuID, 0, 3, 1, @LastUpdateUserID, @LastUpdateTime);")

                    ' The insert result overwrites the update result, so the caller gets 0 only
                    ' when both the update and the insert return 0.
                    rtnVal = ExecInsert(dbCon, dbTrans, strSql.ToString, parameters, dataVersion)
                End If

                ' Commit only when this method began the transaction; a caller-supplied
                ' transaction is left for the caller to commit.
                If con Is Nothing Then
                    dbTrans.Commit()
                End If

            Catch excpt As Exception
                ' Rolls back whichever transaction is active, including one supplied by the
                ' caller, so after an exception that transaction can no longer be used for further
                ' work.
                If dbTrans IsNot Nothing Then
                    dbTrans.Rollback()
                End If
                ' A bare Throw rethrows the original exception with its stack trace intact.
                Throw
            End Try

            ' Returning inside the Try still runs the Finally block below, so an owned connection
            ' is closed before the value reaches the caller.
            Return rtnVal

        Finally
            'コネクションクローズしていない場合のみコネクションのクローズ処理を行う
            If con Is Nothing AndAlso dbCon IsNot Nothing Then
                ' A caller-supplied connection is never closed here; only the one created above is
                ' closed and disposed.
                dbCon.Close()
                dbCon.Dispose()
            End If
        End Try
    End Function

End Class
