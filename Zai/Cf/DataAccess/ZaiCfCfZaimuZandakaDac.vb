' Reads, deletes and writes cash-flow financial balance rows in M_ZaiCFZaimuZandaka, extending the
' base balance data-access class with per-period operations. DeleteInsertData ties the others
' together: it opens its own connection and transaction, then calls
' DeleteInfoKikbnBetsuCfZaimuZandaka for the normal period and InsertInfoWithCutDecimal, so the
' two steps commit or roll back together. Apart from DeleteInsertData, each public method takes an
' optional connection and transaction and runs on them when a connection is given; otherwise it
' uses the base overloads without one. Amounts pass through CutDataThirteen before insert, and
' selects fill a case-sensitive typed dataset made by GetZaiCFZaimuZandaka.
Imports System
Imports System.Data
Imports System.Text
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Cf.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

''' <summary>
''' CF財務残高DacクラスZaiCfCfZaimuZandakaDacの定義を行います。
''' </summary>
Public Class ZaiCfCfZaimuZandakaDac
    Inherits ZaiCFZaimuZandakaDac

#Region "公開メソッド"

    ''' <summary>
    ''' 財務残高を登録する。
    ''' </summary>
    Public Sub InsertInfoWithCutDecimal(ByVal cfZaimuZandaka As ZaiCFZaimuZandakaData, ByVal userContext As UserContextData, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0)
        Dim sql As New System.Text.StringBuilder("")
        ' The parameter names are registered once here and their values are overwritten for each
        ' row in the loop below, so one SQL text and one collection serve every insert.
        Dim paramC As New DacBase.ParameterCollection
        sql.Append("INSERT INTO M_ZaiCFZaimuZandaka")
        sql.Append("           (JimushoID")
        sql.Append("           ,NaibuID")
        sql.Append("           ,KiKbn")
        sql.Append("           ,Renban")
        sql.Append("           ,ShikibetsuKamokuKbn")
        sql.Append("           ,ShikibetsuKamokuNaibuID")
        sql.Append("           ,HojoNaibuID")
        sql.Append("           ,ZengetsuZandaka")
        sql.Append("           ,KariHasseiGaku")
        sql.Append("           ,KashiHasseiGaku")
        sql.Append("           ,TogetsuZandaka")
        sql.Append("           ,LastUpdateUserID")
        sql.Append("           ,LastUpdateTime)")
        sql.Append("     VALUES")
        sql.Append("           (@JimushoID ")
        sql.Append("           ,@NaibuID ")
        sql.Append("           ,@KiKbn ")
        sql.Append("           ,@Renban ")
        sql.Append("           ,@ShikibetsuKamokuKbn ")
        sql.Append("           ,@ShikibetsuKamokuNaibuID ")
        sql.Append("           ,@HojoNaibuID ")
        sql.Append("           ,@ZengetsuZandaka ")
        sql.Append("           ,@KariHasseiGaku ")
        sql.Append("           ,@KashiHasseiGaku ")
        sql.Append("           ,@TogetsuZandaka ")
        sql.Append("           ,@LastUpdateUserID ")
        sql.Append("           ,@LastUpdateTime) ")

        paramC.Add("@JimushoID")
        paramC.Add("@NaibuID")
        paramC.Add("@KiKbn")
        paramC.Add("@Renban")
        paramC.Add("@ShikibetsuKamokuKbn")
        paramC.Add("@ShikibetsuKamokuNaibuID")
        paramC.Add("@HojoNaibuID")
        paramC.Add("@ZengetsuZandaka")
        paramC.Add("@KariHasseiGaku")
        paramC.Add("@KashiHasseiGaku")
        paramC.Add("@TogetsuZandaka")
        paramC.Add("@LastUpdateUserID")
        paramC.Add("@LastUpdateTime")

        ' One INSERT runs per row of the M_ZaiCFZaimuZandaka table, so an empty table inserts
        ' nothing. If a row fails, the rows before it have already been executed, so whether they
        ' persist depends on the transaction passed in.
        For Each Row As DataRow In cfZaimuZandaka.Tables("M_ZaiCFZaimuZandaka").Rows
            paramC.Item("@JimushoID").Value = Row("JimushoID")
            paramC.Item("@NaibuID").Value = Row("NaibuID")
            paramC.Item("@KiKbn").Value = Row("KiKbn")
            paramC.Item("@Renban").Value = Row("Renban")
            paramC.Item("@ShikibetsuKamokuKbn").Value = Row("ShikibetsuKamokuKbn")
            paramC.Item("@ShikibetsuKamokuNaibuID").Value = Row("ShikibetsuKamokuNaibuID")
            paramC.Item("@HojoNaibuID").Value = Row("HojoNaibuID")
            ' The four amount columns go through CutDataThirteen. It returns DBNull unchanged and
            ' otherwise hands the value to DecimalUtil.CutDecimal with bounds of plus and minus
            ' 9,999,999,999,999.
            paramC.Item("@ZengetsuZandaka").Value = CutDataThirteen(Row("ZengetsuZandaka"))
            paramC.Item("@KariHasseiGaku").Value = CutDataThirteen(Row("KariHasseiGaku"))
            paramC.Item("@KashiHasseiGaku").Value = CutDataThirteen(Row("KashiHasseiGaku"))
            paramC.Item("@TogetsuZandaka").Value = CutDataThirteen(Row("TogetsuZandaka"))
            ' The audit columns come from the caller rather than the row: the context's user ID,
            ' and Now() read afresh for each row, so rows written in one call can carry slightly
            ' different times.
            paramC.Item("@LastUpdateUserID").Value = userContext.User.UserID
            paramC.Item("@LastUpdateTime").Value = Now()

            ' With no connection, the base ExecInsert overload without a connection is used and
            ' trans is not passed. With a connection, trans is passed along so the insert runs
            ' inside it.
            If con Is Nothing Then
                Me.ExecInsert(sql.ToString, paramC, DataVersion)
            Else
                Me.ExecInsert(con, trans, sql.ToString, paramC, DataVersion)
            End If
        Next
    End Sub

    ''' <summary>
    ''' 指定された期区分の残高データを取得します。
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="Kikbn">期区分</param>
    ''' <param name="con">SQL接続（省略可能・省略時は自動的に生成）</param>
    ''' <param name="trans">SQLトランザクション（省略可能・省略時は自動的に生成）</param>
    ''' <param name="dataVersion">データバージョン（省略可能・省略時は自動的に設定）</param>
    ''' <returns>取得したデータセット</returns>
    ''' <history>
    ''' 2009.02.05　【PAP01-00522】_2009/02/05_04○新規作成
    ''' </history>
    Public Function SelectInfoByKiKbn(ByVal jimushoID As String, ByVal naibuID As Integer, ByVal kikbn As String, _
    Optional ByVal con As SqlClient.SqlConnection = Nothing, _
    Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
    Optional ByVal dataVersion As Integer = 0) As DataSet

        ' Returns the rows for one office ID, internal ID and period code. The period code is
        ' bound as the string the caller passes.
        Dim sql As New StringBuilder
        sql.Append("SELECT JimushoID")
        sql.Append("      ,NaibuID")
        sql.Append("      ,KiKbn")
        sql.Append("      ,Renban")
        sql.Append("      ,ShikibetsuKamokuKbn")
        sql.Append("      ,ShikibetsuKamokuNaibuID")
        sql.Append("      ,HojoNaibuID")
        sql.Append("      ,ZengetsuZandaka")
        sql.Append("      ,KariHasseiGaku")
        sql.Append("      ,KashiHasseiGaku")
        sql.Append("      ,TogetsuZandaka")
        sql.Append("  FROM M_ZaiCFZaimuZandaka")
        sql.Append(" WHERE JimushoID = @JimushoID")
        sql.Append("  AND  naibuID = @naibuID")
        sql.Append("  AND  kikbn = @kikbn")

        '　パラメータ設定
        Dim param As New DacBase.ParameterCollection
        param.Add("@JimushoID", jimushoID)
        param.Add("@naibuID", naibuID)
        param.Add("@kikbn", kikbn)

        'SQL文の実行
        If con Is Nothing Then
            ' GetZaiCFZaimuZandaka is handed to ExecSelect as the factory for the dataset that
            ' receives the result, so the returned DataSet is a case-sensitive
            ' ZaiCFZaimuZandakaData.
            Return Me.ExecSelect(sql.ToString, param, AddressOf Me.GetZaiCFZaimuZandaka, dataVersion)
        Else
            Return Me.ExecSelect(con, trans, sql.ToString, param, AddressOf Me.GetZaiCFZaimuZandaka, dataVersion)
        End If
    End Function

    ''' <summary>
    ''' 財務残高情報を削除し登録する
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="resultData">財務残高のデータセット</param>
    ''' <history>
    ''' 2009.02.09　【PAP01-00534】_2009/02/09_02○新規作成
    ''' </history>
    Public Sub DeleteInsertData(ByVal userContext As UserContextData, _
                                       ByVal resultData As ZaiCFZaimuZandakaData)

        Dim connect As SqlClient.SqlConnection

        ' The outer Try turns any SqlException raised below into a Pap05DBException that carries
        ' it, including one from opening the connection or one rethrown by the inner Catch. Its
        ' Finally disposes the connection.
        Try
            'トランザクションの開始
            connect = Connection.Create("Pap05DB")
            connect.Open()
            ' The delete and the insert both run on this connection and transaction, so removing
            ' the period's old rows and writing the new ones happen as one unit.
            Dim trans As SqlClient.SqlTransaction = connect.BeginTransaction

            Try
                Dim dacZaimuZandaka As New ZaiCFZaimuZandakaDac()

                ' The delete runs first, so the inserted rows replace, rather than add to, the
                ' normal-period (futsuKi) rows of the context's office ID and client internal ID.
                ' The delete's scope does not depend on what resultData contains.
                If Not resultData.Copy Is Nothing Then

                    '財務残高を更新する
                    Me.DeleteInfoKikbnBetsuCfZaimuZandaka( _
                        userContext.JimushoID, _
                        userContext.Komonsaki.NaibuID, _
                        ZaiCfConst.kikbn.futsuKi, _
                        connect, trans, userContext.SubSystemVersion)

                    ' The insert receives a copy of resultData, so the caller's dataset is only
                    ' read. The key and period columns of each inserted row come from the rows
                    ' themselves, not from userContext.
                    Me.InsertInfoWithCutDecimal( _
                        resultData.Copy, _
                        userContext, _
                        connect, trans, userContext.SubSystemVersion)

                End If
                ' Commit is reached only when both steps succeed. Any exception rolls the
                ' transaction back and is rethrown unchanged to the outer handler.
                trans.Commit()

            Catch ex As Exception
                trans.Rollback()
                Throw
            Finally
                ' The connection is closed here after the commit or rollback, and the outer
                ' Finally then disposes it.
                If Not connect Is Nothing Then
                    connect.Close()
                End If
            End Try

        Catch sqlEx As SqlException
            Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", sqlEx)
        Finally
            If Not connect Is Nothing Then
                connect.Dispose()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' 期区分別のＣＦ財務残高を削除する。
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="kikbn">期区分［通常期：1，決算整理期：2]</param>
    ''' <param name="con">SQL接続</param>
    ''' <param name="trans">SQLトランザクション</param>
    ''' <param name="dataversion">データバージョン</param>
    ''' <history>
    ''' 2009.02.09　【PAP01-00534】_2009/02/09_02○新規作成
    ''' </history>
    Public Sub DeleteInfoKikbnBetsuCfZaimuZandaka(ByVal jimushoID As String, _
                                                  ByVal naibuID As Integer, _
                                                  ByVal kikbn As ZaiCfConst.kikbn, _
                                                  Optional ByVal con As SqlConnection = Nothing, _
                                                  Optional ByVal trans As SqlTransaction = Nothing, _
                                                  Optional ByVal dataVersion As Integer = 0)

        ' Removes every row matching the office ID, internal ID and period code, however many rows
        ' that is.
        Dim sql As New System.Text.StringBuilder("")
        sql.Append("DELETE FROM M_ZaiCFZaimuZandaka ")
        sql.Append("WHERE ")
        sql.Append("JimushoID = @jimushoID AND ")
        sql.Append("NaibuID = @naibuID AND ")
        sql.Append("Kikbn = @kikbn ")

        Dim paramC As New DacBase.ParameterCollection
        paramC.Add("@jimushoID", jimushoID)
        paramC.Add("@naibuID", naibuID)
        ' kikbn is bound as the ZaiCfConst.kikbn enum value, whereas SelectInfoByKiKbn binds a
        ' string for the same column.
        paramC.Add("@kikbn", kikbn)

        If con Is Nothing Then
            Me.ExecDelete(sql.ToString, paramC, dataVersion)
        Else
            Me.ExecDelete(con, trans, sql.ToString, paramC, dataVersion)
        End If
    End Sub

#End Region

#Region "内部処理"

    ''' <summary>
    ''' ＣＦ財務残高のデータセットを取得する。
    ''' </summary>
    ''' <returns>ＣＦ財務残高のデータセット</returns>
    ''' <history>
    ''' 2009.02.05　【PAP01-00522】_2009/02/05_04○新規作成
    ''' </history>
    Private Function GetZaiCFZaimuZandaka() As DataSet
        Dim res As New ZaiCFZaimuZandakaData
        ' CaseSensitive makes string comparisons inside the returned dataset, such as Select
        ' filters, distinguish upper and lower case.
        res.CaseSensitive = True
        Return res
    End Function

    ''' <summary>
    ''' 金額データを13桁の上限・下限でカットする
    ''' </summary>
    ''' <returns>カット後の金額データ</returns>
    Private Function CutDataThirteen(ByVal kingakuData As Object) As Object
        ' DBNull is returned as is, so a nullable amount column stays NULL instead of reaching
        ' DecimalUtil.
        If IsDBNull(kingakuData) Then
            Return kingakuData
        End If

        ' The bounds passed are the largest 13-digit magnitude, 9,999,999,999,999, and its
        ' negative.
        Return DecimalUtil.CutDecimal(kingakuData, 9999999999999D, -9999999999999D)
    End Function

#End Region

End Class
