' Deletes and reads M_ZaiFusen rows for one JimushoID and NaibuID, choosing them through their
' link to M_ZaiShiwakeDenpyo on JimushoID, NaibuID and SerialNumber. DeleteInfoFw2Fusen gets its
' SQL and parameters from CreateQuery_DeleteInfoFw2Fusen, which is public, so callers can also
' obtain the query without running it; the other methods build their SQL inline. Date ranges are
' widened to whole days and sent as text, and fromMonth/toMonth values of 13 switch the KessanKbn
' filter. Each method runs on the caller's connection and transaction when one is given, and
' otherwise on the base class's connectionless overload.
Option Strict On
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports System.Text

<ClassVersion("11.2.0")>
Public Class ZaiFw2FusenDac
    Inherits ZaiFusenDac

    Public Function DeleteInfoFw2Fusen(ByVal jimushoID As String,
                                  ByVal naibuID As Integer,
                                  ByVal fromDate As DateTime,
                                  ByVal toDate As DateTime,
                                  ByVal allDateKbn As String,
                                  ByVal deleteKbn As String,
                                  ByVal kessanKbn As Integer,
                                  Optional ByVal con As SqlConnection = Nothing,
                                  Optional ByVal trans As SqlTransaction = Nothing,
                                  Optional ByVal dataVersion As Integer = 0) As Integer
        ' cnt starts at zero and receives a single ExecDelete result, so the method returns the
        ' value of that one call.
        Dim cnt As Integer = 0
        ' The SQL and the parameter collection come from one call, so the optional clauses and
        ' their parameters always match.
        Dim queryData As QueryData = CreateQuery_DeleteInfoFw2Fusen(jimushoID,
                                                                naibuID,
                                                                fromDate,
                                                                toDate,
                                                                allDateKbn,
                                                                deleteKbn,
                                                                kessanKbn)
        If con Is Nothing Then
            ' queryData.Parameter is cast back to the type ExecDelete expects;
            ' CreateQuery_DeleteInfoFw2Fusen always stores a DacBase.ParameterCollection there.
            cnt += ExecDelete(queryData.Query, CType(queryData.Parameter, DacBase.ParameterCollection), dataVersion)
        Else
            cnt += ExecDelete(con, trans, queryData.Query, CType(queryData.Parameter, DacBase.ParameterCollection), dataVersion)
        End If
        Return cnt
    End Function
    Public Function CreateQuery_DeleteInfoFw2Fusen(ByVal jimushoID As String,
                                    ByVal naibuID As Integer,
                                    ByVal fromDate As DateTime,
                                    ByVal toDate As DateTime,
                                    ByVal allDateKbn As String,
                                    ByVal deleteKbn As String,
                                    ByVal kessanKbn As Integer) As QueryData
        ' allDateKbn and deleteKbn must not be Nothing, since Equals is called on them. Any value
        ' other than "1" leaves that filter out.
        Dim sql As New StringBuilder
        ' Only M_ZaiFusen rows are deleted; M_ZaiShiwakeDenpyo is joined just to filter them. The
        ' date, KessanKbn and DeleteKbn conditions are appended to the ON clause, which for an
        ' inner join selects the same rows as a WHERE condition, and they must be appended before
        ' the WHERE clause below.
        sql.Append("DELETE Mfusen FROM M_ZaiFusen AS Mfusen ")
        sql.Append(" INNER JOIN M_ZaiShiwakeDenpyo AS Mshiwake ")
        sql.Append(" ON Mshiwake.JimushoID = Mfusen.JimushoID ")
        sql.Append(" AND Mshiwake.NaibuID = Mfusen.NaibuID ")
        sql.Append(" AND Mshiwake.SerialNumber = Mfusen.SerialNumber ")
        '日付条件
        If allDateKbn.Equals("1") Then
            sql.Append(" AND Mshiwake.DenpyoDate BETWEEN @FromDate AND @ToDate ")
            ' kessanKbn 2 keeps only rows with KessanKbn 2, and any other value keeps rows with
            ' KessanKbn 0 or 1. So while allDateKbn is "1", rows with other KessanKbn values are
            ' never deleted.
            If kessanKbn = 2 Then
                ''決算
                sql.Append(" AND Mshiwake.KessanKbn = 2 ")
            Else
                ''決算以外の場合は、伝票データのKessanKbn="0"or"1"を対象とする。
                sql.Append(" AND (Mshiwake.KessanKbn = 0 OR Mshiwake.KessanKbn = 1) ")
            End If

        End If

        '削除済みを検出没対象とする場合
        If deleteKbn.Equals("1") Then
            ' The value bound to @DeleteKbn is always 1, so this restricts deletion to M_ZaiFusen
            ' rows whose M_ZaiShiwakeDenpyo row has DeleteKbn = 1.
            sql.Append(" AND Mshiwake.DeleteKbn = @DeleteKbn ")
        End If
        ''パラメータの設定
        sql.Append(" WHERE Mfusen.JimushoID = @JimushoID ")
        sql.Append(" AND Mfusen.NaibuID = @NaibuID ")
        Dim colParam As New DacBase.ParameterCollection
        colParam.Add("@JimushoID", jimushoID)
        colParam.Add("@NaibuID", naibuID)
        ' Parameters are added only under the same conditions that appended their placeholders,
        ' keeping the SQL and the collection in step.
        If allDateKbn.Equals("1") Then
            Dim fromDateStr As String
            ' The time of day is discarded and replaced with the start and end of the day, so
            ' BETWEEN covers both end dates in full. The values are sent as strings, leaving their
            ' conversion to the database.
            fromDateStr = fromDate.ToString("yyyy/MM/dd" & " 00:00:00")
            Dim toDateStr As String
            toDateStr = toDate.ToString("yyyy/MM/dd" & " 23:59:59")
            colParam.Add("@FromDate", fromDateStr)
            colParam.Add("@ToDate", toDateStr)
        End If
        If deleteKbn.Equals("1") Then
            colParam.Add("@DeleteKbn", 1)
        End If
        Dim result As New QueryData()
        result.Query = sql.ToString()
        result.Parameter = colParam
        Return result
    End Function

    ''' <summary>
    ''' Deletes the M_ZaiFusen rows of one JimushoID and NaibuID whose M_ZaiShiwakeDenpyo row has a
    ''' DenpyoDate within the whole days from fromDate to toDate. Unlike
    ''' CreateQuery_DeleteInfoFw2Fusen, this method always applies the date range and never checks
    ''' DeleteKbn.
    ''' </summary>
    Public Function DeleteInfoFw2FusenJoinShiwakeDenpyo(ByVal jimushoID As String,
                                    ByVal naibuID As Integer,
                                    ByVal fromDate As DateTime,
                                    ByVal toDate As DateTime,
                                    ByVal fromMonth As Integer,
                                    ByVal toMonth As Integer,
                                    Optional ByVal con As SqlConnection = Nothing,
                                    Optional ByVal trans As SqlTransaction = Nothing,
                                    Optional ByVal DataVersion As Integer = 0) As Integer
        Dim sql As String
        Dim colParam As New DacBase.ParameterCollection
        ' Same whole-day widening as in CreateQuery_DeleteInfoFw2Fusen, here with the start hour
        ' written as a single digit.
        Dim staDate As String = String.Format("{0}{1}", fromDate.ToString("yyyy/MM/dd"), " 0:00:00")
        Dim endDate As String = String.Format("{0}{1}", toDate.ToString("yyyy/MM/dd"), " 23:59:59")

        sql = "DELETE FROM M_ZaiFusen " &
              "FROM M_ZaiFusen " &
              "INNER JOIN M_ZaiShiwakeDenpyo " &
              "ON M_ZaiShiwakeDenpyo.JimushoID = M_ZaiFusen.JimushoID " &
              "AND M_ZaiShiwakeDenpyo.NaibuID = M_ZaiFusen.NaibuID " &
              "AND M_ZaiShiwakeDenpyo.SerialNumber = M_ZaiFusen.SerialNumber " &
              "AND (M_ZaiShiwakeDenpyo.DenpyoDate BETWEEN @FromDate AND @ToDate) " &
              "WHERE M_ZaiFusen.JimushoID = @JimushoID " &
              "AND M_ZaiFusen.NaibuID = @NaibuID"

        ' fromMonth and toMonth decide the KessanKbn filter. If neither is 13, KessanKbn 2 is
        ' excluded; if both are 13, only KessanKbn 2 is kept. A mixed pair, for example fromMonth
        ' 4 with toMonth 13, adds no KessanKbn condition at all.
        If fromMonth <> 13 AndAlso toMonth <> 13 Then
            sql += " AND M_ZaiShiwakeDenpyo.KessanKbn <> 2"
        ElseIf fromMonth = 13 AndAlso toMonth = 13 Then
            sql += " AND M_ZaiShiwakeDenpyo.KessanKbn = 2"
        End If

        colParam.Add("@JimushoID", jimushoID)
        colParam.Add("@NaibuID", naibuID)
        colParam.Add("@FromDate", staDate)
        colParam.Add("@ToDate", endDate)

        Dim cnt As Integer = 0

        If con Is Nothing Then
            ' The ExecDelete result is assigned directly, so the return value is that single
            ' call's result.
            cnt = ExecDelete(sql, colParam, DataVersion)
        Else
            cnt = ExecDelete(con, trans, sql, colParam, DataVersion)
        End If

        Return cnt
    End Function

    ''' <summary>
    ''' Returns the M_ZaiFusen rows whose M_ZaiShiwakeDenpyo row has DeleteKbn 0 and a DenpyoDate
    ''' within the whole-day range, in a case-sensitive ZaiFusenData.
    ''' </summary>
    Public Function SelectInfoFw2GappeiTaishou(ByVal jimushoID As String,
                                              ByVal naibuID As Integer,
                                              ByVal fromDate As DateTime,
                                              ByVal toDate As DateTime,
                                              ByVal naibuTorihikiKbn As Boolean,
                                              ByVal fromMonth As Integer,
                                              ByVal toMonth As Integer,
                                              Optional ByVal con As SqlConnection = Nothing,
                                              Optional ByVal trans As SqlTransaction = Nothing,
                                              Optional ByVal DataVersion As Integer = 0) As DataSet
        Dim sql As String
        Dim colParam As New DacBase.ParameterCollection
        Dim staDate As String = String.Format("{0}{1}", fromDate.ToString("yyyy/MM/dd"), " 0:00:00")
        Dim endDate As String = String.Format("{0}{1}", toDate.ToString("yyyy/MM/dd"), " 23:59:59")

        sql = "SELECT M_ZaiFusen.JimushoID,M_ZaiFusen.NaibuID,M_ZaiFusen.SerialNumber,M_ZaiFusen.FusenTitle,M_ZaiFusen.FusenText,M_ZaiFusen.FusenColorKbn," &
              "M_ZaiFusen.RowVersion,M_ZaiFusen.LastUpdateUserID,M_ZaiFusen.LastUpdateTime" &
              " FROM M_ZaiFusen" &
              " INNER JOIN M_ZaiShiwakeDenpyo" &
              " ON M_ZaiShiwakeDenpyo.JimushoID = M_ZaiFusen.JimushoID" &
              " AND M_ZaiShiwakeDenpyo.NaibuID = M_ZaiFusen.NaibuID" &
              " AND M_ZaiShiwakeDenpyo.SerialNumber = M_ZaiFusen.SerialNumber" &
              " AND (M_ZaiShiwakeDenpyo.DenpyoDate BETWEEN @FromDate AND @ToDate)" &
              " AND M_ZaiShiwakeDenpyo.DeleteKbn = 0"
        ' When naibuTorihikiKbn is False, only rows with NaibuTorihikiKbn 0 are returned; True
        ' adds no such condition. The same condition is appended here to the join and again below
        ' to the WHERE clause, and with an inner join either one alone gives the same rows.
        If Not naibuTorihikiKbn Then
            sql += " AND M_ZaiShiwakeDenpyo.NaibuTorihikiKbn = 0"
        End If
        ' This must be appended after the ON conditions, since everything appended later lands in
        ' the WHERE clause.
        sql += " WHERE M_ZaiFusen.JimushoID = @JimushoID" &
               " AND M_ZaiFusen.NaibuID = @NaibuID"
        ' The month pair selects the KessanKbn filter exactly as in
        ' DeleteInfoFw2FusenJoinShiwakeDenpyo: neither 13 excludes 2, both 13 keeps only 2, and a
        ' mixed pair adds nothing.
        If fromMonth <> 13 AndAlso toMonth <> 13 Then
            sql += " AND M_ZaiShiwakeDenpyo.KessanKbn <> 2"
        ElseIf fromMonth = 13 AndAlso toMonth = 13 Then
            sql += " AND M_ZaiShiwakeDenpyo.KessanKbn = 2"
        End If
        If Not naibuTorihikiKbn Then
            sql += " AND M_ZaiShiwakeDenpyo.NaibuTorihikiKbn = 0"
        End If

        colParam.Add("@JimushoID", jimushoID)
        colParam.Add("@NaibuID", naibuID)
        colParam.Add("@FromDate", staDate)
        colParam.Add("@ToDate", endDate)

        If con Is Nothing Then
            ' GetGappeiTaishouData supplies the ZaiFusenData passed to ExecSelect.
            Return ExecSelect(sql, colParam, AddressOf GetGappeiTaishouData, DataVersion)
        Else
            Return ExecSelect(con, trans, sql, colParam, AddressOf GetGappeiTaishouData, DataVersion)
        End If

    End Function

    Private Function GetGappeiTaishouData() As DataSet
        Dim dataSet As New ZaiFusenData

        ' CaseSensitive makes string comparisons in the returned DataSet distinguish upper and
        ' lower case.
        dataSet.CaseSensitive = True

        Return dataSet
    End Function

    ''' <summary>
    ''' 伝票対象が削除された付箋データを削除する
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    Public Function DeleteInfoFw2NotExistsShiwakeDenpyo(ByVal jimushoID As String,
                                                  ByVal naibuID As Integer,
                                                  Optional ByVal con As SqlConnection = Nothing,
                                                  Optional ByVal trans As SqlTransaction = Nothing,
                                                  Optional ByVal dataVersion As Integer = 0) As Integer
        Dim colParam As New DacBase.ParameterCollection
        colParam.Add("@JimushoID", jimushoID)
        colParam.Add("@NaibuID", naibuID)
        ' A row is removed only when no M_ZaiShiwakeDenpyo row has the same JimushoID, NaibuID and
        ' SerialNumber. The subquery ignores DeleteKbn, so rows linked to a row with DeleteKbn set
        ' are kept.
        If con Is Nothing Then
            Return ExecDelete("DELETE FROM M_ZaiFusen " &
                                   " WHERE JimushoID = @JimushoID " &
                                   "   AND NaibuID = @NaibuID " &
                                   "   AND NOT EXISTS " &
                                   "	  (SELECT 'x' " &
                                   "		 FROM M_ZaiShiwakeDenpyo AS S " &
                                   "		WHERE S.JimushoID = M_ZaiFusen.JimushoID " &
                                   "		  AND S.NaibuID = M_ZaiFusen.NaibuID " &
                                   "		  AND S.SerialNumber = M_ZaiFusen.SerialNumber) ",
                                  colParam, dataVersion)
        Else
            ' Same SQL on the caller's connection and transaction; both copies must be changed
            ' together.
            Return ExecDelete(con, trans, "DELETE FROM M_ZaiFusen " &
                                   " WHERE JimushoID = @JimushoID " &
                                   "   AND NaibuID = @NaibuID " &
                                   "   AND NOT EXISTS " &
                                   "	  (SELECT 'x' " &
                                   "		 FROM M_ZaiShiwakeDenpyo AS S " &
                                   "		WHERE S.JimushoID = M_ZaiFusen.JimushoID " &
                                   "		  AND S.NaibuID = M_ZaiFusen.NaibuID " &
                                   "		  AND S.SerialNumber = M_ZaiFusen.SerialNumber) ",
                                  colParam, dataVersion)
        End If

    End Function

End Class
