' Deletes and reads rows of M_ZaiShiwakeDenpyoExtension, each tied to a slip in M_ZaiShiwakeDenpyo
' by JimushoID, NaibuID and SerialNumber. Every public method builds parameterised SQL scoped to
' one JimushoID and NaibuID. It narrows that SQL by joining to the slip table on date range,
' settlement class, delete flag or internal-transaction flag, and hands it to the inherited
' ExecDelete or ExecSelect. Each method takes an optional connection and transaction. When con is
' Nothing the connection-less base overload runs; otherwise the given connection and transaction
' are passed so the call can share the caller's transaction. Where placeholders are appended
' conditionally, the matching parameters are bound under the same conditions, so the two must be
' changed together.
Imports System
Imports System.Data
Imports System.Data.SqlTypes
Imports System.Data.SqlClient
Imports System.Text

Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library

Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class ZaiFw2ShiwakeDenpyoExtensionDac
    Inherits Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiFusenDac

#Region "削除処理"

    ''' <summary>
    ''' 拡張領域貼付チェック時の振替伝票拡張領域削除処理
    ''' </summary>
    ''' <param name="jimushoID">自事務所ID</param>
    ''' <param name="naibuID">仕訳内部ID</param>
    ''' <param name="fromDate">FROM日付</param>
    ''' <param name="toDate">TO日付</param>
    ''' <param name="allDateKbn">全期間区分</param>
    ''' <param name="deleteKbn">削除区分</param>
    ''' <param name="kessanKbn">決算区分</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="dataVersion">データバージョン番号</param>
    ''' <returns>更新件数</returns>
    Public Function DeleteInfoFw2ShiwakeDenpyoExtension(ByVal jimushoID As String, _
                                                ByVal naibuID As Integer, _
                                                ByVal fromDate As Date, _
                                                ByVal toDate As Date, _
                                                ByVal allDateKbn As String, _
                                                ByVal deleteKbn As String, _
                                                ByVal kessanKbn As Integer, _
                                                Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                                Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                                Optional ByVal dataVersion As Integer = 0) As Integer

        ' Starts at zero and takes the row count from the single ExecDelete call below, which
        ' becomes the return value.
        Dim cnt As Integer = 0

        ' The SQL text and parameters come from CreateQuery_DeleteInfoFw2ShiwakeDenpyoExtension,
        ' so the date, settlement and delete-flag conditions are decided there; this method only
        ' chooses how to run it.
        Dim query As ZaiDacBase.QueryData = CreateQuery_DeleteInfoFw2ShiwakeDenpyoExtension( _
                                                                jimushoID, _
                                                                naibuID, _
                                                                fromDate, _
                                                                toDate, _
                                                                allDateKbn, _
                                                                deleteKbn, _
                                                                kessanKbn)
        ' With no connection the base class's connection-less overload runs and trans is not used;
        ' with a connection, trans is passed along so the delete joins the caller's transaction.
        If con Is Nothing Then
            ' The Parameter property is cast back to DacBase.ParameterCollection, the type
            ' CreateQuery stores in it.
            cnt += ExecDelete(query.Query, DirectCast(query.Parameter, DacBase.ParameterCollection), dataVersion)
        Else
            cnt += ExecDelete(con, trans, query.Query, DirectCast(query.Parameter, DacBase.ParameterCollection), dataVersion)
        End If

        Return cnt

    End Function

    ''' <summary>
    ''' 拡張領域貼付チェック時の振替伝票拡張領域削除クエリを作成する
    ''' </summary>
    ''' <param name="jimushoID">自事務所ID</param>
    ''' <param name="naibuID">仕訳内部ID</param>
    ''' <param name="fromDate">FROM日付</param>
    ''' <param name="toDate">TO日付</param>
    ''' <param name="allDateKbn">全期間区分</param>
    ''' <param name="deleteKbn">削除区分</param>
    ''' <param name="kessanKbn">決算区分</param>
    ''' <returns>クエリデータ</returns>
    Public Function CreateQuery_DeleteInfoFw2ShiwakeDenpyoExtension(ByVal jimushoID As String, _
                                                ByVal naibuID As Integer, _
                                                ByVal fromDate As Date, _
                                                ByVal toDate As Date, _
                                                ByVal allDateKbn As String, _
                                                ByVal deleteKbn As String, _
                                                ByVal kessanKbn As Integer) As ZaiDacBase.QueryData
        Dim pc As DacBase.ParameterCollection
        Dim sql As New StringBuilder

        ' Deletes only extension rows that have a matching slip. Every slip filter sits in the
        ' INNER JOIN's ON clause, so an extension row whose slip fails any filter, or that has no
        ' slip at all, is left in place.
        sql.Append("DELETE ShiwakeEx FROM M_ZaiShiwakeDenpyoExtension AS ShiwakeEx ")
        sql.Append(" INNER JOIN M_ZaiShiwakeDenpyo AS Mshiwake ")
        sql.Append(" ON Mshiwake.JimushoID = ShiwakeEx.JimushoID ")
        sql.Append(" AND Mshiwake.NaibuID = ShiwakeEx.NaibuID ")
        sql.Append(" AND Mshiwake.SerialNumber = ShiwakeEx.SerialNumber ")
        ' Date and settlement filters apply only when allDateKbn is the string "1"; any other
        ' value deletes across all dates and ignores kessanKbn. A Nothing allDateKbn raises
        ' NullReferenceException at Equals.
        If allDateKbn.Equals("1") Then
            sql.Append(" AND Mshiwake.DenpyoDate BETWEEN @FromDate AND @ToDate ")
            ' kessanKbn 2 keeps only KessanKbn 2 slips; any other value keeps slips with KessanKbn
            ' 0 or 1, so kessanKbn 1, for example, still also matches KessanKbn 0.
            If kessanKbn = 2 Then
                sql.Append(" AND Mshiwake.KessanKbn = 2 ")
            Else
                sql.Append(" AND (Mshiwake.KessanKbn = 0 OR Mshiwake.KessanKbn = 1) ")
            End If
        End If
        ' When deleteKbn is "1" only slips with DeleteKbn 1 qualify; otherwise the delete flag is
        ' not checked. As with allDateKbn, Nothing raises NullReferenceException.
        If deleteKbn.Equals("1") Then
            sql.Append(" AND Mshiwake.DeleteKbn = @DeleteKbn ")
        End If
        ' The WHERE clause limits the delete to the given office and NaibuID on the extension
        ' side, whatever optional filters were added to the join.
        sql.Append(" WHERE ShiwakeEx.JimushoID = @JimushoID ")
        sql.Append(" AND ShiwakeEx.NaibuID = @NaibuID ")

        'パラメータの設定
        pc = New DacBase.ParameterCollection
        pc.Add("@JimushoID", jimushoID)
        pc.Add("@NaibuID", naibuID)
        ' These parameters are bound under exactly the conditions that appended their placeholders
        ' above; changing one condition without the other leaves a placeholder unbound or a
        ' parameter unused.
        If allDateKbn.Equals("1") Then
            ' Dates are sent as strings spanning whole days, the from date at 00:00:00 and the to
            ' date at 23:59:59, so BETWEEN includes every slip time on both end days.
            pc.Add("@FromDate", fromDate.ToString("yyyy/MM/dd 00:00:00"))
            pc.Add("@ToDate", toDate.ToString("yyyy/MM/dd 23:59:59"))
        End If
        If deleteKbn.Equals("1") Then
            ' The delete-flag value is always 1; the deleteKbn argument only switches the
            ' condition on.
            pc.Add("@DeleteKbn", 1)
        End If

        ' The query is returned unexecuted, so a caller can run it itself or pass it on.
        Dim query As New ZaiDacBase.QueryData
        query.Query = sql.ToString()
        query.Parameter = pc
        Return query
    End Function

    ''' <summary>
    ''' 拡張領域貼付チェック時の振替伝票拡張領域削除処理
    ''' </summary>
    ''' <param name="jimushoID">自事務所ID</param>
    ''' <param name="naibuID">仕訳内部ID</param>
    ''' <param name="fromDate">FROM日付</param>
    ''' <param name="toDate">TO日付</param>
    ''' <param name="fromMonth">FROM月</param>
    ''' <param name="toMonth">TO月</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン番号</param>
    Public Function DeleteInfoFw2ShiwakeDenpyoExtensionJoinShiwakeDenpyo(ByVal jimushoID As String, _
                                                                        ByVal naibuID As Integer, _
                                                                        ByVal fromDate As DateTime, _
                                                                        ByVal toDate As DateTime, _
                                                                        ByVal fromMonth As Integer, _
                                                                        ByVal toMonth As Integer, _
                                                                        Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                                                        Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                                                        Optional ByVal DataVersion As Integer = 0) As Integer
        Dim pc As New ParameterCollection

        'Fromの日付
        Dim dateTimeFrom As String = String.Format("{0}{1}", fromDate.ToString("yyyy/MM/dd"), " 0:00:00")
        ' Both end dates become whole-day bounds, the start at 0:00:00 and the end at 23:59:59, so
        ' every time on the last day falls inside BETWEEN.
        Dim dateTimeTo As String = String.Format("{0}{1}", toDate.ToString("yyyy/MM/dd"), " 23:59:59")

        ' Unlike CreateQuery_DeleteInfoFw2ShiwakeDenpyoExtension, the date range is always applied
        ' and no delete-flag condition exists. The first FROM names the delete target and the
        ' second supplies the join source.
        Dim sqlDelete As String = "DELETE FROM M_ZaiShiwakeDenpyoExtension " & _
                                "FROM M_ZaiShiwakeDenpyoExtension " & _
                                "INNER JOIN M_ZaiShiwakeDenpyo " & _
                                "ON M_ZaiShiwakeDenpyo.JimushoID = M_ZaiShiwakeDenpyoExtension.JimushoID " & _
                                "AND M_ZaiShiwakeDenpyo.NaibuID = M_ZaiShiwakeDenpyoExtension.NaibuID " & _
                                "AND M_ZaiShiwakeDenpyo.SerialNumber = M_ZaiShiwakeDenpyoExtension.SerialNumber " & _
                                "AND (M_ZaiShiwakeDenpyo.DenpyoDate BETWEEN @FromDate AND @ToDate) " & _
                                "WHERE M_ZaiShiwakeDenpyoExtension.JimushoID = @JimushoID " & _
                                "AND M_ZaiShiwakeDenpyoExtension.NaibuID = @NaibuID"

        ' Month 13 selects settlement slips. If neither end is 13, KessanKbn 2 is excluded; if
        ' both ends are 13, only KessanKbn 2 is kept. A mixed range such as fromMonth 4 with
        ' toMonth 13 adds no KessanKbn condition, so ordinary and settlement slips in the date
        ' range are both deleted.
        If (fromMonth <> 13 AndAlso toMonth <> 13) Then
            ' Appended after the WHERE clause, so this condition filters joined rows rather than
            ' the join itself.
            sqlDelete += " AND M_ZaiShiwakeDenpyo.KessanKbn <> 2"
        ElseIf (fromMonth = 13 AndAlso toMonth = 13) Then
            ' 決算仕訳のみの場合
            sqlDelete += " AND M_ZaiShiwakeDenpyo.KessanKbn = 2"
        End If

        pc.Add("@JimushoID", jimushoID)
        pc.Add("@NaibuID", naibuID)
        pc.Add("@FromDate", dateTimeFrom)
        pc.Add("@ToDate", dateTimeTo)

        Dim cnt As Integer = 0
        If (con Is Nothing) Then
            cnt = ExecDelete(sqlDelete, pc, DataVersion)
        Else
            cnt = ExecDelete(con, trans, sqlDelete, pc, DataVersion)
        End If
        Return cnt
    End Function

    ''' <summary>
    ''' 仕訳伝票が存在しない振替伝票拡張領域を削除する
    ''' </summary>
    ''' <param name="jimushoID">自事務所ID</param>
    ''' <param name="naibuID">仕訳内部ID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="dataVersion">データバージョン番号</param>
    ''' <returns>削除件数</returns>
    Public Function DeleteInfoFw2NotExistsShiwakeDenpyo(ByVal jimushoID As String, _
                                                        ByVal naibuID As Integer, _
                                                        Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                                        Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                                        Optional ByVal dataVersion As Integer = 0) As Integer
        Dim pc As New ParameterCollection
        pc.Add("@JimushoID", jimushoID)
        pc.Add("@NaibuID", naibuID)

        ' Removes extension rows of the office and NaibuID with no slip sharing their JimushoID,
        ' NaibuID and SerialNumber; any row that still has a slip is untouched. The vbTab
        ' characters only pad the SQL text.
        Dim sqlDelete As String = "DELETE FROM M_ZaiShiwakeDenpyoExtension " & _
                                " WHERE JimushoID = @JimushoID " & _
                                "   AND NaibuID = @NaibuID " & _
                                "   AND NOT EXISTS " & vbTab & _
                                "  (SELECT 'x' " & vbTab & vbTab & _
                                " FROM M_ZaiShiwakeDenpyo AS S " & vbTab & vbTab & _
                                "WHERE S.JimushoID = M_ZaiShiwakeDenpyoExtension.JimushoID " & vbTab & vbTab & _
                                "  AND S.NaibuID = M_ZaiShiwakeDenpyoExtension.NaibuID " & vbTab & vbTab & _
                                "  AND S.SerialNumber = M_ZaiShiwakeDenpyoExtension.SerialNumber) "

        ' Returns the base ExecDelete count directly, choosing the overload by whether a
        ' connection was supplied.
        If con Is Nothing Then
            Return MyBase.ExecDelete(sqlDelete, pc, dataVersion)
        Else
            Return MyBase.ExecDelete(con, trans, sqlDelete, pc, dataVersion)
        End If
    End Function

#End Region

#Region "選択処理"

    ''' <summary>
    ''' 拡張領域貼付チェック時の振替伝票拡張領域選択処理
    ''' </summary>
    ''' <param name="jimushoID">自事務所ID</param>
    ''' <param name="naibuID">仕訳内部ID</param>
    ''' <param name="fromDate">FROM日付</param>
    ''' <param name="toDate">TO日付</param>
    ''' <param name="fromMonth">From日付の月</param>
    ''' <param name="toMonth">To日付の月</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン番号</param>
    Public Function SelectInfoFw2GappeiTaishou(ByVal jimushoID As String, _
                                            ByVal naibuID As Integer, _
                                            ByVal fromDate As DateTime, _
                                            ByVal toDate As DateTime, _
                                            ByVal naibuTorihikiKbn As Boolean, _
                                            ByVal fromMonth As Integer, _
                                            ByVal toMonth As Integer, _
                                            Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                            Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                            Optional ByVal DataVersion As Integer = 0) As DataSet
        Dim pc As New ParameterCollection

        'Fromの日付
        Dim dateTimeFrom As String = String.Format("{0}{1}", fromDate.ToString("yyyy/MM/dd"), " 0:00:00")
        ' Whole-day bounds as in the delete methods, so both end days are fully included.
        Dim dateTimeTo As String = String.Format("{0}{1}", toDate.ToString("yyyy/MM/dd"), " 23:59:59")
        ' Joins each extension row to its slip, keeping only slips dated in the range with
        ' DeleteKbn 0; SELECT * returns the columns of both tables.
        Dim sqlSelect As String = "SELECT * FROM M_ZaiShiwakeDenpyoExtension " & _
                            "INNER JOIN M_ZaiShiwakeDenpyo " & _
                            "ON M_ZaiShiwakeDenpyo.JimushoID = M_ZaiShiwakeDenpyoExtension.JimushoID " & _
                            "AND M_ZaiShiwakeDenpyo.NaibuID = M_ZaiShiwakeDenpyoExtension.NaibuID " & _
                            "AND M_ZaiShiwakeDenpyo.SerialNumber = M_ZaiShiwakeDenpyoExtension.SerialNumber " & _
                            "AND (M_ZaiShiwakeDenpyo.DenpyoDate BETWEEN @FromDate AND @ToDate) " & _
                            "AND M_ZaiShiwakeDenpyo.DeleteKbn = 0"

        ' When naibuTorihikiKbn is False, slips whose NaibuTorihikiKbn is not 0 are dropped; when
        ' True, no such filter is added.
        If naibuTorihikiKbn = False Then
            sqlSelect = sqlSelect & _
                                    " AND M_ZaiShiwakeDenpyo.NaibuTorihikiKbn = 0"
        End If

        sqlSelect = sqlSelect & _
             " WHERE M_ZaiShiwakeDenpyoExtension.JimushoID = @JimushoID " & _
             "AND M_ZaiShiwakeDenpyoExtension.NaibuID = @NaibuID"


        ' Same month-13 rule as the join delete: if neither end is 13, KessanKbn 2 is excluded; if
        ' both ends are 13, only KessanKbn 2 is kept; mixed ranges return both kinds.
        If (fromMonth <> 13 AndAlso toMonth <> 13) Then
            sqlSelect += " AND M_ZaiShiwakeDenpyo.KessanKbn <> 2"
        ElseIf (fromMonth = 13 AndAlso toMonth = 13) Then
            '  決算仕訳のみの場合
            sqlSelect += " AND M_ZaiShiwakeDenpyo.KessanKbn = 2"
        End If

        If naibuTorihikiKbn = False Then
            sqlSelect = sqlSelect & _
                                    " AND M_ZaiShiwakeDenpyo.NaibuTorihikiKbn = 0"
        End If

        pc.Add("@JimushoID", jimushoID)
        pc.Add("@NaibuID", naibuID)
        pc.Add("@FromDate", dateTimeFrom)
        pc.Add("@ToDate", dateTimeTo)

        If (con Is Nothing) Then
            ' GetGappeiTaishouData is handed to ExecSelect by AddressOf as the factory for the
            ' typed dataset that holds the result.
            Return ExecSelect(sqlSelect, pc, AddressOf GetGappeiTaishouData, DataVersion)
        Else
            Return ExecSelect(con, trans, sqlSelect, pc, AddressOf GetGappeiTaishouData, DataVersion)

        End If

    End Function

    ''' <summary>
    ''' データセットを取得する
    ''' </summary>
    Private Function GetGappeiTaishouData() As DataSet
        Dim ds As New ZaiShiwakeDenpyoExtensionData
        ' CaseSensitive True makes string comparisons inside the dataset, such as Select filters,
        ' distinguish upper and lower case.
        ds.CaseSensitive = True

        Return ds
    End Function


#End Region

End Class
