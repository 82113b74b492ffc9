' Records, counts and removes screen locks in T_FwkExclusion. Each lock is keyed by a screen GUID
' and user, together with the office, subsystem and NaibuID. A caller can check CountOthers before
' Insert to see whether another screen already holds a lock in the same scope, then call Delete to
' remove its own rows afterwards. Insert, the counts and Delete all turn a Nothing ExclusionGuid
' into an empty string, so a screen without a GUID still matches the rows it wrote.
Imports Jalnorex.Ixvorio.Framework.Data

Namespace Jalnorex.Ixvorio.Framework.DataAccess

    ''' <summary>
    ''' 排他（T_FwkExclusion）の登録・解除・確認。排他は ExclusionGuid とユーザーID で登録した画面のもの。
    ''' </summary>
    Public Class FwkExclusionDac
        Inherits DacBase

        ''' <summary>
        ''' 他の排他（GUID かユーザーが違うもの）で、同じ事務所・サブシステムの排他の数。
        ''' システム単位なら顧問先を問わず、それ以外は同じ顧問先内部ID のもの。
        ''' 詳細機能ID を指定したときは同じ詳細機能ID のものだけ数える。
        ''' </summary>
        Public Function CountOthers(ByVal param As ExclusionResultData.ExclusionParameters, ByVal level As ExclusionResultData.ExclusionLevel) As Integer
            Return CountRegistrations(param, level, True)
        End Function

        ''' <summary>
        ''' CountOthers の条件で、呼び出した画面自身の排他（同じ GUID・ユーザー）も含めて数える。
        ''' </summary>
        Public Function CountAll(ByVal param As ExclusionResultData.ExclusionParameters, ByVal level As ExclusionResultData.ExclusionLevel) As Integer
            Return CountRegistrations(param, level, False)
        End Function

        ''' <summary>
        ''' Builds the WHERE clause one condition at a time and adds each parameter only when its
        ''' condition is appended, so the SQL text and the parameter list always agree. With
        ''' othersOnly True, a non-system level and a DetailesFuncID, three clauses follow the
        ''' office and subsystem test.
        ''' </summary>
        Private Function CountRegistrations(ByVal param As ExclusionResultData.ExclusionParameters, ByVal level As ExclusionResultData.ExclusionLevel, ByVal othersOnly As Boolean) As Integer
            Dim params As New ParameterCollection
            params.Add("@JimushoID", param.JimushoID)
            params.Add("@SubSystemID", param.SubSystemID)
            Dim sql As New System.Text.StringBuilder
            sql.Append("SELECT COUNT(*) FROM T_FwkExclusion WHERE JimushoID = @JimushoID AND SubSystemID = @SubSystemID")
            If othersOnly Then
                ' A row is left out only when both GUID and user match; a row with the same GUID
                ' but another user still counts as another lock.
                sql.Append(" AND NOT (ExclusionGuid = @ExclusionGuid AND UserID = @UserID)")
                params.Add("@ExclusionGuid", If(param.ExclusionGuid, String.Empty))
                params.Add("@UserID", param.UserID)
            End If
            ' At system level the NaibuID test is left out, so locks for every client of the
            ' office and subsystem are counted.
            If level <> ExclusionResultData.ExclusionLevel.SystemLevel Then
                sql.Append(" AND NaibuID = @NaibuID")
                params.Add("@NaibuID", param.NaibuID)
            End If
            ' An empty or Nothing DetailesFuncID adds no filter, so rows with any DetailesFuncID
            ' are counted.
            If Not String.IsNullOrEmpty(param.DetailesFuncID) Then
                sql.Append(" AND DetailesFuncID = @DetailesFuncID")
                params.Add("@DetailesFuncID", param.DetailesFuncID)
            End If
            Return Convert.ToInt32(ExecScalar(sql.ToString(), params))
        End Function

        ''' <summary>排他を 1 件登録する</summary>
        Public Function Insert(ByVal param As ExclusionResultData.ExclusionParameters, ByVal level As ExclusionResultData.ExclusionLevel) As Integer
            Dim params As New ParameterCollection
            params.Add("@ExclusionGuid", If(param.ExclusionGuid, String.Empty))
            params.Add("@JimushoID", param.JimushoID)
            params.Add("@UserID", param.UserID)
            params.Add("@NaibuID", param.NaibuID)
            params.Add("@SubSystemID", param.SubSystemID)
            ' Nothing is stored as an empty string rather than NULL.
            params.Add("@DetailesFuncID", If(param.DetailesFuncID, String.Empty))
            ' The level is stored as its integer value.
            params.Add("@ExclusionLevel", CInt(level))
            ' An unset year (Date.MinValue) becomes NULL through ToDbDate.
            params.Add("@FromNendo", ToDbDate(param.FromNendo))
            params.Add("@ToNendo", ToDbDate(param.ToNendo))
            ' The registration time is the local clock of the process running this code.
            params.Add("@RegistTime", DateTime.Now)
            Dim sql As String = "INSERT INTO T_FwkExclusion (ExclusionGuid, JimushoID, UserID, NaibuID, SubSystemID, DetailesFuncID, ExclusionLevel, FromNendo, ToNendo, RegistTime)" &
                " VALUES (@ExclusionGuid, @JimushoID, @UserID, @NaibuID, @SubSystemID, @DetailesFuncID, @ExclusionLevel, @FromNendo, @ToNendo, @RegistTime)"
            Return ExecInsert(sql, params)
        End Function

        ''' <summary>GUID・ユーザー・事務所・サブシステム・顧問先が同じ排他を解除する</summary>
        Public Function Delete(ByVal param As ExclusionResultData.ExclusionParameters) As Integer
            Dim params As New ParameterCollection
            params.Add("@ExclusionGuid", If(param.ExclusionGuid, String.Empty))
            params.Add("@UserID", param.UserID)
            params.Add("@JimushoID", param.JimushoID)
            params.Add("@SubSystemID", param.SubSystemID)
            params.Add("@NaibuID", param.NaibuID)
            ' DetailesFuncID and level are not in the condition, so every row this screen and user
            ' hold for the client is removed in one statement; ExecDelete's result is returned as
            ' is.
            Return ExecDelete("DELETE FROM T_FwkExclusion WHERE ExclusionGuid = @ExclusionGuid AND UserID = @UserID AND JimushoID = @JimushoID AND SubSystemID = @SubSystemID AND NaibuID = @NaibuID", params)
        End Function

        ''' <summary>
        ''' Date.MinValue is treated as the unset value and mapped to DBNull so the column becomes
        ''' NULL; any other date is passed through unchanged.
        ''' </summary>
        Private Shared Function ToDbDate(ByVal value As Date) As Object
            If value = Date.MinValue Then Return DBNull.Value
            Return value
        End Function

    End Class

End Namespace
