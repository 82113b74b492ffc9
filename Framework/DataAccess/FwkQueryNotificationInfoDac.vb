' Writes and reads change notices in T_FwkQueryNotification so that screens showing the same
' client can learn of updates made elsewhere. UpdateInfo appends a row with the next notice
' number, inside the caller's connection and transaction. A reader can take SelectLastNo as its
' starting point. It later passes the highest NotificationNo it has handled to SelectAfter, which
' returns only newer notices for one client, subsystem and identifier.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Data

Namespace Jalnorex.Ixvorio.Framework.DataAccess

    ''' <summary>
    ''' 照会用クエリー通知（T_FwkQueryNotification）の書き込みと読み出し。
    ''' 更新した側が通知を 1 行足し、同じ顧問先を開いている画面がそれを読んで知る。
    ''' </summary>
    Public Class FwkQueryNotificationInfoDac
        Inherits DacBase

        ''' <summary>
        ''' 通知を 1 件書き込む（呼び出し元の接続・トランザクションがあればそれで）
        ''' </summary>
        ''' <param name="identifier">通知の識別子（"ShiwakeInput"、"MasterChange" など）</param>
        Public Function UpdateInfo(ByVal jimushoID As String, ByVal naibuID As Integer, ByVal syoriID As String, ByVal userID As String, ByVal subSystemID As String,
                                   ByVal identifier As String, ByVal paramater1 As String, ByVal paramater2 As String, ByVal paramater3 As String,
                                   ByVal con As SqlConnection, ByVal trans As SqlTransaction, ByVal dataVersion As Integer) As Integer
            Dim params As New ParameterCollection
            params.Add("@JimushoID", jimushoID)
            params.Add("@NaibuID", naibuID)
            params.Add("@SubSystemID", subSystemID)
            params.Add("@Identifier", identifier)
            ' Optional texts that are Nothing are stored as empty strings rather than NULL.
            params.Add("@SyoriID", If(syoriID, String.Empty))
            params.Add("@UserID", If(userID, String.Empty))
            params.Add("@Paramater1", If(paramater1, String.Empty))
            params.Add("@Paramater2", If(paramater2, String.Empty))
            params.Add("@Paramater3", If(paramater3, String.Empty))
            params.Add("@UpdateTime", DateTime.Now)
            ' The number is one above the highest number in the whole table, not per client. An
            ' empty table gives 1, and a table whose highest number is 7 gives 8. The value is
            ' computed inside the same INSERT ... SELECT, so no separate read is needed.
            Dim sql As String = "INSERT INTO T_FwkQueryNotification (NotificationNo, JimushoID, NaibuID, SubSystemID, Identifier, SyoriID, UserID, Paramater1, Paramater2, Paramater3, UpdateTime)" &
                " SELECT COALESCE(MAX(NotificationNo), 0) + 1, @JimushoID, @NaibuID, @SubSystemID, @Identifier, @SyoriID, @UserID, @Paramater1, @Paramater2, @Paramater3, @UpdateTime FROM T_FwkQueryNotification"
            ' Running on the caller's connection and transaction makes the notice part of the
            ' caller's update.
            Return ExecInsert(con, trans, sql, params, dataVersion)
        End Function

        ''' <summary>最新の通知の連番（通知がなければ 0）</summary>
        Public Function SelectLastNo() As Long
            ' With no rows COALESCE gives 0, so a reader that starts from this value and passes it
            ' to SelectAfter receives every later notice.
            Dim value As Object = ExecScalar("SELECT COALESCE(MAX(NotificationNo), 0) FROM T_FwkQueryNotification", New ParameterCollection)
            Return Convert.ToInt64(value)
        End Function

        ''' <summary>顧問先・サブシステム・識別子の、連番 lastNo より後の通知（連番順）</summary>
        Public Function SelectAfter(ByVal jimushoID As String, ByVal naibuID As Integer, ByVal subSystemID As String, ByVal identifier As String, ByVal lastNo As Long) As List(Of QueryNotificationData)
            Dim params As New ParameterCollection
            params.Add("@JimushoID", jimushoID)
            params.Add("@NaibuID", naibuID)
            params.Add("@SubSystemID", subSystemID)
            params.Add("@Identifier", identifier)
            params.Add("@LastNo", lastNo)
            Dim sql As String = "SELECT NotificationNo, Identifier, SyoriID, UserID, Paramater1, Paramater2, Paramater3 FROM T_FwkQueryNotification" &
                " WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND SubSystemID = @SubSystemID AND Identifier = @Identifier AND NotificationNo > @LastNo ORDER BY NotificationNo"
            Dim table As DataTable = ExecSelect(sql, params, CType(Nothing, GetDataSet)).Tables(0)
            Dim result As New List(Of QueryNotificationData)
            ' Each row becomes a QueryNotificationData; Convert.ToString turns a NULL text column
            ' into an empty string.
            For Each row As DataRow In table.Rows
                result.Add(New QueryNotificationData With {
                    .NotificationNo = Convert.ToInt64(row("NotificationNo")),
                    .Identifier = Convert.ToString(row("Identifier")),
                    .SyoriID = Convert.ToString(row("SyoriID")),
                    .UserID = Convert.ToString(row("UserID")),
                    .Paramater1 = Convert.ToString(row("Paramater1")),
                    .Paramater2 = Convert.ToString(row("Paramater2")),
                    .Paramater3 = Convert.ToString(row("Paramater3"))})
            Next
            ' An empty list means there are no newer notices for that filter.
            Return result
        End Function

    End Class

End Namespace
