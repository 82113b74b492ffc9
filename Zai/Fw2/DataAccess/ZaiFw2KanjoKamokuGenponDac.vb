' Reads and deletes rows of M_ZaiKanjoKamokuGenpon for one office and one account system, on top
' of the inherited data-access class. Each public method binds its values into a
' ParameterCollection and builds the SQL text. It then hands both to the inherited ExecSelect or
' ExecDelete, picking the overload by whether the caller supplied a connection. Both selects fill
' a new typed ZaiKanjoKamokuGenponData made by the private factory GetKanjoKamokuGenpon, so their
' results share one shape. The optional dataVersion is passed through unchanged to every Exec
' call.
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase

''' =========================================================================
''' <summary>
''' 会計システム科目体系DAC層クラス
''' </summary>
''' =========================================================================
<ClassVersionAttribute("1.9.0")>
Public Class ZaiFw2KanjoKamokuGenponDac
    Inherits Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiKanjoKamokuGenponDac

#Region "個人科目原本情報取得"
    ''' =========================================================================
    ''' <summary>
    ''' 個人科目原本情報を取得する
    ''' </summary>
    ''' <param name="jimushoID">事務所コード</param>
    ''' <param name="kamokuTaikeiNaibuID">科目体系内部ID</param>
    ''' <param name="con">コネクションオブジェクト（任意）</param>
    ''' <param name="trans">トランザクションオブジェクト（任意）</param>
    ''' <param name="dataVersion">データバージョン（任意）</param>
    Public Function SelectInfoFw2ByJimushoIDKamokuTaikeiNaibuID(ByVal jimushoID As String, ByVal kamokuTaikeiNaibuID As Integer, _
                             Optional ByVal con As SqlConnection = Nothing, _
                             Optional ByVal trans As SqlTransaction = Nothing, _
                             Optional ByVal dataVersion As Integer = 0 _
    ) As System.Data.DataSet

        Dim strSQL As String

        Dim params As New ParameterCollection

        ' Values reach the database only as named parameters, and the SQL text holds placeholders,
        ' so quotes inside jimushoID never alter the statement.
        params.Add("@JimushoID", jimushoID)
        params.Add("@KamokuTaikeiNaibuID", kamokuTaikeiNaibuID)

        ' Every column is selected so the rows fit the typed account dataset. ORDER BY
        ' KamokuNaibuID returns accounts in internal-ID order, e.g. IDs 3, 1, 2 come back as 1, 2,
        ' 3.
        strSQL = "SELECT * FROM M_ZaiKanjoKamokuGenpon " & _
                "WHERE JimushoID = @JimushoID AND KamokuTaikeiNaibuID = @KamokuTaikeiNaibuID " & _
                "ORDER BY KamokuNaibuID".ToString

        ' Without a connection, the overload that takes none is used. With one, the caller's
        ' connection and transaction are passed on, so the read runs in the caller's unit of work.
        ' A trans given without con is not used.
        If con Is Nothing Then
            Return Me.ExecSelect(strSQL, params, AddressOf GetKanjoKamokuGenpon, dataVersion)
        End If

        Return Me.ExecSelect(con, trans, strSQL, params, AddressOf GetKanjoKamokuGenpon, dataVersion)

    End Function

    ''' <summary>
    ''' Factory passed by AddressOf to ExecSelect, so each call gets a new typed dataset.
    ''' CaseSensitive = True makes string comparisons in that dataset's filters, Select calls and
    ''' constraints treat upper and lower case as different.
    ''' </summary>
    Private Function GetKanjoKamokuGenpon() As DataSet
        Dim dataSet As New Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKanjoKamokuGenponData
        dataSet.CaseSensitive = True
        Return dataSet
    End Function

#End Region


#Region "個別補助科目原本情報取得/原本連動消費税計算パターン設定画面用"

    ''' =========================================================================
    ''' <summary>
    ''' 個別補助科目原本情報をJoinして取得する
    ''' </summary>
    ''' <param name="jimushoID">事務所コード</param>
    ''' <param name="kamokuTaikeiNaibuID">科目体系内部ID</param>
    ''' <param name="patternKbn">現地消費税 パターン区分 </param>
    ''' <returns>個別補助科目原本情報</returns>
    ''' =========================================================================
    Public Function SelectInfoFw2KoteihiHiritsuGenponJoin(ByVal jimushoID As String, ByVal kamokuTaikeiNaibuID As Integer, ByVal patternKbn As String, _
                             Optional ByVal con As SqlConnection = Nothing, _
                             Optional ByVal trans As SqlTransaction = Nothing, _
                             Optional ByVal dataVersion As Integer = 0 _
    ) As System.Data.DataSet

        Dim strSQL As String

        Dim params As New ParameterCollection

        params.Add("@JimushoID", jimushoID)
        params.Add("@KamokuTaikeiNaibuID", kamokuTaikeiNaibuID)
        params.Add("@PatternKbn", patternKbn)

        ' The inner join returns only accounts that have a ratio row in M_ZaiKoteihiHiritsuGenpon
        ' for the given pattern, matched on system and account IDs. Only the account columns are
        ' read, so the rows fill the same account dataset as the plain select. They are sorted by
        ' the character code KamokuCodeChar instead of the internal ID.
        strSQL = "SELECT Mkanjo.JimushoID, Mkanjo.KamokuTaikeiNaibuID, Mkanjo.KamokuNaibuID, " & _
                "Mkanjo.KamokuCode, MKanjo.KamokuCodeChar, Mkanjo.KamokuName, Mkanjo.HyojiName " & _
                "FROM M_ZaiKoteihiHiritsuGenpon AS Mkotei " & _
                "INNER JOIN M_ZaiKanjoKamokuGenpon AS Mkanjo ON Mkotei.KamokuTaikeiNaibuID = Mkanjo.KamokuTaikeiNaibuID AND Mkotei.KamokuNaibuID = Mkanjo.KamokuNaibuID AND Mkotei.PatternKbn = @PatternKbn " & _
                "WHERE Mkanjo.JimushoID = @jimushoID AND Mkanjo.KamokuTaikeiNaibuID = @KamokuTaikeiNaibuID " & _
                "ORDER BY Mkanjo.KamokuCodeChar "

        If con Is Nothing Then
            Return Me.ExecSelect(strSQL, params, AddressOf GetKanjoKamokuGenpon, dataVersion)
        End If

        Return Me.ExecSelect(con, trans, strSQL, params, AddressOf GetKanjoKamokuGenpon, dataVersion)
    End Function

#End Region

#Region "個人科目原本情報削除"

    ''' =========================================================================
    ''' <summary>
    ''' 個人科目原本情報を削除する
    ''' </summary>
    ''' <param name="jimushoID">[in]事務所コード</param>
    ''' <param name="kamokuTaikeiNaibuID">[in]科目体系内部ID</param>
    ''' <param name="con">コネクションオブジェクト（任意）</param>
    ''' <param name="trans">トランザクションオブジェクト（任意）</param>
    ''' <param name="dataVersion">データバージョン（任意）</param>
    ''' <returns>削除件数</returns>
    ''' =========================================================================
    Public Function DeleteInfoFw2ByJimushoIDKamokuTaikeiNaibuID(ByVal jimushoID As String, _
                                                           ByVal kamokuTaikeiNaibuID As Integer, _
                                                           Optional ByVal con As SqlConnection = Nothing, _
                                                           Optional ByVal trans As SqlTransaction = Nothing, _
                                                           Optional ByVal dataVersion As Integer = 0) As Integer

        Dim strSQL As String

        Dim params As New ParameterCollection

        params.Add("@JimushoID", jimushoID)
        params.Add("@KamokuTaikeiNaibuID", kamokuTaikeiNaibuID)

        ' Removes every account row of the office and system in one statement. The WHERE has no
        ' row-version or per-account condition, so the whole system's accounts for that office go
        ' at once.
        strSQL = "DELETE FROM M_ZaiKanjoKamokuGenpon " & _
                "WHERE JimushoID = @JimushoID AND KamokuTaikeiNaibuID = @KamokuTaikeiNaibuID " & _
                ""

        ' Same connection rule as the selects; the count returned by ExecDelete is handed back
        ' unchanged.
        If con Is Nothing Then
            Return Me.ExecDelete(strSQL, params, dataVersion)
        End If

        Return Me.ExecDelete(con, trans, strSQL, params, dataVersion)

    End Function


#End Region

End Class
