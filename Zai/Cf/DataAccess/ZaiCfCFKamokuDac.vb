' Reads and maintains cash-flow account rows in M_ZaiCFKamoku for one office and one client,
' inheriting its SQL execution helpers from ZaiCFKamokuDac. Each method builds parameterized SQL
' in a StringBuilder, fills a ParameterCollection and passes both to MyBase.ExecSelect or
' MyBase.ExecInsert. The select methods also pass a private factory that creates an empty typed
' DataSet for the result. Most methods take an optional connection and transaction: without a
' connection the base helper runs the statement itself, and with one the work joins the caller's
' transaction. InsertInfoFromGenpon always needs both.
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Cf.Data

''' <summary>
''' Every method scopes its work by JimushoID plus NaibuID. The selects take these as arguments,
''' while insert, update, delete and copy read them from the user context.
''' </summary>
<ClassVersionAttribute("1.2.1")> Public Class ZaiCfCfKamokuDac
    Inherits ZaiCFKamokuDac

    ''' <summary>
    ''' Returns one row per account for the client, with three balance columns taken from the
    ''' M_ZaiCFZandaka rows whose Kikbn is 3, 2 and 1. The result is ordered by DisplayOrder and
    ''' filled into a CZaiCfKamokuZandakaData.
    ''' </summary>
    Public Function SelectInfoCfZandaka(ByVal JimushoID As String,
                                        ByVal komonsakiNaibuID As Integer,
                                        Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing,
                                        Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing,
                                        Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet


        'SQL文の作成
        Dim sql As New System.Text.StringBuilder("")
        ' The outer query wraps a derived table named CfZandaka, so the WHERE below can filter on
        ' the aliased balance columns.
        sql.Append(" SELECT CfZandaka.JimushoID ")
        sql.Append("        ,CfZandaka.NaibuID ")
        sql.Append("        ,CfZandaka.CFKamokuNaibuID ")
        sql.Append("        ,CfZandaka.DisplayOrder ")
        sql.Append("        ,CfZandaka.CFKamokuName ")
        sql.Append("        ,CfZandaka.MidashiMeisaiKbn ")
        sql.Append("        ,CfZandaka.ZenZenkiZandaka ")
        sql.Append("        ,CfZandaka.ZenkiZandaka ")
        sql.Append("        ,CfZandaka.TokiZandaka ")
        sql.Append(" FROM ")
        sql.Append("     (SELECT M_ZaiCFKamoku.JimushoID ")
        sql.Append("        ,M_ZaiCFKamoku.NaibuID ")
        sql.Append("        ,M_ZaiCFKamoku.CFKamokuNaibuID ")
        sql.Append("        ,M_ZaiCFKamoku.DisplayOrder ")
        sql.Append("        ,M_ZaiCFKamoku.CFKamokuName ")
        sql.Append("        ,M_ZaiCFKamoku.MidashiMeisaiKbn ")
        ' Each alias comes from its own join, turning up to three balance rows per account into
        ' columns of a single row.
        sql.Append("        ,A.Zandaka as ZenZenkiZandaka ")
        sql.Append("        ,B.Zandaka as ZenkiZandaka ")
        sql.Append("        ,C.Zandaka as TokiZandaka ")
        ' The joins are LEFT OUTER, so an account with no balance row for a period is still
        ' returned, with NULL in that period's column.
        sql.Append("     FROM M_ZaiCFKamoku LEFT OUTER JOIN M_ZaiCFZandaka A ON ")
        sql.Append("        (A.Kikbn = 3 ")
        sql.Append("     AND M_ZaiCFKamoku.JimushoID = A.JimushoID ")
        sql.Append("     AND M_ZaiCFKamoku.NaibuID = A.NaibuID ")
        sql.Append("     AND M_ZaiCFKamoku.CFKamokuNaibuID = A.CFKamokuNaibuID) ")
        sql.Append("         LEFT OUTER JOIN M_ZaiCFZandaka B ON ")
        sql.Append("        (B.Kikbn = 2 ")
        sql.Append("     AND M_ZaiCFKamoku.JimushoID = B.JimushoID ")
        sql.Append("     AND M_ZaiCFKamoku.NaibuID = B.NaibuID ")
        sql.Append("     AND M_ZaiCFKamoku.CFKamokuNaibuID = B.CFKamokuNaibuID) ")
        sql.Append("         LEFT OUTER JOIN M_ZaiCFZandaka C ON ")
        sql.Append("        (C.Kikbn = 1 ")
        sql.Append("     AND M_ZaiCFKamoku.JimushoID = C.JimushoID ")
        sql.Append("     AND M_ZaiCFKamoku.NaibuID = C.NaibuID ")
        sql.Append("     AND M_ZaiCFKamoku.CFKamokuNaibuID = C.CFKamokuNaibuID) ")
        sql.Append("     WHERE M_ZaiCFKamoku.JimushoID = @JimushoID ")
        sql.Append("     AND M_ZaiCFKamoku.NaibuID = @komonsakiNaibuID ")
        sql.Append("     )CfZandaka ")
        ' A row is kept when it is a heading (MidashiMeisaiKbn not 0) or any period balance is
        ' nonzero. NULL compared with 0 is unknown, not true. Example: kbn 0 with balances NULL, 0
        ' and 500 is kept through the third test. Kbn 0 with all three NULL is dropped.
        sql.Append(" WHERE (CfZandaka.MidashiMeisaiKbn <> 0 ")
        sql.Append("     OR  CfZandaka.ZenZenkiZandaka <> 0 ")
        sql.Append("     OR  CfZandaka.ZenkiZandaka <> 0 ")
        sql.Append("     OR  CfZandaka.TokiZandaka <> 0) ")

        ' DisplayOrder fixes the order in which callers receive the rows.
        sql.Append(" ORDER BY CfZandaka.DisplayOrder ")

        'パラメータコレクションの生成
        Dim params As New ParameterCollection
        ' The names must match the placeholders in the SQL text. komonsakiNaibuID is bound to the
        ' NaibuID column.
        With params
            .Add("@JimushoID", JimushoID)
            .Add("@komonsakiNaibuID", komonsakiNaibuID)
        End With

        ' With no connection the base overload handles the connection itself. Otherwise the
        ' caller's con and trans are passed through, and the caller keeps ownership of them.
        If con Is Nothing Then
            'DB接続がない場合
            '取得処理を実行
            Return MyBase.ExecSelect(sql.ToString(), params, AddressOf GetZaiCfKamokuZandakaData, DataVersion)
        Else
            '取得処理を実行
            Return MyBase.ExecSelect(con, trans, sql.ToString(), params, AddressOf GetZaiCfKamokuZandakaData, DataVersion)
        End If

    End Function
    ''' <summary>
    ''' Lists every account of the client, joined to all of its balance rows without filtering on
    ''' Kikbn. An account with three period balances comes back as three rows, and one with none
    ''' comes back once with NULL KiKbn and Zandaka.
    ''' </summary>
    Public Function SelectInfoCfKamoku(ByVal JimushoID As String,
                                       ByVal komonsakiNaibuID As Integer,
                                       Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing,
                                       Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing,
                                       Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet


        'SQL文の作成
        Dim sql As New System.Text.StringBuilder("")
        sql.Append("SELECT M_ZaiCFKamoku.JimushoID ")
        sql.Append("      ,M_ZaiCFKamoku.NaibuID ")
        sql.Append("      ,M_ZaiCFKamoku.CFKamokuNaibuID ")
        sql.Append("      ,M_ZaiCFKamoku.DisplayOrder ")
        sql.Append("      ,M_ZaiCFKamoku.CFKamokuCode ")
        sql.Append("      ,M_ZaiCFKamoku.CFKamokuName ")

        sql.Append("      ,M_ZaiCFKamoku.MidashiMeisaiKbn ")
        sql.Append("      ,M_ZaiCFKamoku.ShukeisakiCFKamokuNaibuID ")
        sql.Append("      ,M_ZaiCFKamoku.MidashiCFKamokuNaibuID ")

        sql.Append("      ,M_ZaiCFKamoku.BunsekiKbn ")
        ' KiKbn is returned so callers can tell which period each repeated account row belongs to.
        sql.Append("      ,M_ZaiCFZandaka.KiKbn ")
        sql.Append("      ,M_ZaiCFZandaka.Zandaka ")

        ' The join matches on all three key columns, so balances from another office or client
        ' never attach.
        sql.Append("  FROM M_ZaiCFKamoku LEFT OUTER JOIN M_ZaiCFZandaka ON")
        sql.Append("      (M_ZaiCFKamoku.JimushoID = M_ZaiCFZandaka.JimushoID")
        sql.Append("   AND M_ZaiCFKamoku.NaibuID = M_ZaiCFZandaka.NaibuID ")
        sql.Append("   AND M_ZaiCFKamoku.CFKamokuNaibuID = M_ZaiCFZandaka.CFKamokuNaibuID) ")
        sql.Append(" WHERE M_ZaiCFKamoku.JimushoID = @JimushoID ")
        sql.Append("   AND M_ZaiCFKamoku.NaibuID = @komonsakiNaibuID ")

        'パラメータコレクションの生成
        Dim params As New ParameterCollection
        With params
            .Add("@JimushoID", JimushoID)
            .Add("@komonsakiNaibuID", komonsakiNaibuID)
        End With

        ' There is no ORDER BY, so the row order is whatever the database returns. Callers needing
        ' DisplayOrder order must sort themselves.
        If con Is Nothing Then
            'DB接続がない場合
            '取得処理を実行
            Return MyBase.ExecSelect(sql.ToString(), params, AddressOf GetZaiCfBunsekiZandakaData, DataVersion)
        Else
            '取得処理を実行
            Return MyBase.ExecSelect(con, trans, sql.ToString(), params, AddressOf GetZaiCfBunsekiZandakaData, DataVersion)
        End If

    End Function
    ''' <summary>
    ''' Returns each account together with its rows from M_ZaiCFKamokuInyoSettei. It yields one row
    ''' per setting, and one row with NULL setting columns for an account that has none. The result
    ''' goes into a CZaiCfKamokuInyoData.
    ''' </summary>
    Public Function SelectInfoCfKamokuInyo(ByVal JimushoID As String,
                                       ByVal komonsakiNaibuID As Integer,
                                       Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing,
                                       Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing,
                                       Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet


        'SQL文の作成
        Dim sql As New System.Text.StringBuilder("")
        sql.Append("SELECT M_ZaiCFKamoku.JimushoID ")
        sql.Append("      ,M_ZaiCFKamoku.NaibuID ")
        sql.Append("      ,M_ZaiCFKamoku.CFKamokuNaibuID ")
        sql.Append("      ,M_ZaiCFKamoku.DisplayOrder ")
        sql.Append("      ,M_ZaiCFKamoku.CFKamokuName ")
        sql.Append("      ,M_ZaiCFKamoku.CFKamokuCode ")

        sql.Append("      ,M_ZaiCFKamoku.MidashiMeisaiKbn ")
        ' Renban sits beside the account key, so a caller can tell apart several settings on the
        ' same account.
        sql.Append("      ,M_ZaiCFKamokuInyoSettei.Renban ")
        sql.Append("      ,M_ZaiCFKamokuInyoSettei.ShikibetsuKamokuKbn ")
        sql.Append("      ,M_ZaiCFKamokuInyoSettei.ChoseiInputKbn ")
        sql.Append("      ,M_ZaiCFKamokuInyoSettei.ShikibetsuKamokuNaibuID ")
        sql.Append("      ,M_ZaiCFKamokuInyoSettei.HojoNaibuID ")
        sql.Append("      ,M_ZaiCFKamokuInyoSettei.KagenKbn ")

        ' The join is LEFT OUTER, so accounts without settings still appear.
        sql.Append("  FROM M_ZaiCFKamoku LEFT OUTER JOIN M_ZaiCFKamokuInyoSettei")
        sql.Append("    ON M_ZaiCFKamoku.CFKamokuNaibuID = M_ZaiCFKamokuInyoSettei.CFKamokuNaibuID ")
        sql.Append("   AND M_ZaiCFKamoku.JimushoID = M_ZaiCFKamokuInyoSettei.JimushoID ")
        sql.Append("   AND M_ZaiCFKamoku.NaibuID = M_ZaiCFKamokuInyoSettei.NaibuID ")
        sql.Append(" WHERE M_ZaiCFKamoku.JimushoID = @JimushoID ")
        sql.Append("   AND M_ZaiCFKamoku.NaibuID = @komonsakiNaibuID ")

        'パラメータコレクションの生成
        Dim params As New ParameterCollection
        With params
            .Add("@JimushoID", JimushoID)
            .Add("@komonsakiNaibuID", komonsakiNaibuID)
        End With

        ' Same connection rule as the other selects. The result order is not specified, because
        ' the SQL has no ORDER BY.
        If con Is Nothing Then
            'DB接続がない場合
            '取得処理を実行
            Return MyBase.ExecSelect(sql.ToString(), params, AddressOf GetCZaiCfKamokuInyoData, DataVersion)
        Else
            '取得処理を実行
            Return MyBase.ExecSelect(con, trans, sql.ToString(), params, AddressOf GetCZaiCfKamokuInyoData, DataVersion)
        End If

    End Function
    ''' <summary>
    ''' Factory passed by AddressOf so the base helper fills a fresh typed DataSet on each call.
    ''' </summary>
    Private Function GetCZaiCfKamokuInyoData() As DataSet
        Dim data As New CZaiCfKamokuInyoData
        ' CaseSensitive = True makes string comparisons in the DataSet's Select and filter
        ' expressions case sensitive.
        data.CaseSensitive = True
        Return data
    End Function
    ''' <summary>
    ''' Result container for SelectInfoCfZandaka, created empty with case-sensitive comparisons on
    ''' each call.
    ''' </summary>
    Private Function GetZaiCfKamokuZandakaData() As System.Data.DataSet
        Dim data As New CZaiCfKamokuZandakaData
        data.CaseSensitive = True
        Return data
    End Function

    ''' <summary>
    ''' Result container for SelectInfoCfKamoku, created the same way.
    ''' </summary>
    Private Function GetZaiCfBunsekiZandakaData() As DataSet
        Dim data As New CZaiCfBunsekiZandakaData
        data.CaseSensitive = True
        Return data
    End Function

    ''' <summary>
    ''' Returns the Kikbn 1 balance of each account for the statement output, ordered by
    ''' DisplayOrder and filled into a CZaiCfKamokuExData.
    ''' </summary>
    Public Function SelectInfoKeisanshoOutput(ByVal JimushoID As String, _
                                              ByVal NaibuID As Integer, _
                                                Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing,
                                                Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing,
                                                Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet

        'パラメータコレクションの生成
        Dim params As New DacBase.ParameterCollection

        Dim sql As New System.Text.StringBuilder()

        ' These are account master columns. The only balance value returned is Z.Zandaka for Kikbn
        ' 1.
        sql.Append("SELECT K.JimushoID, ")
        sql.Append("       K.NaibuID,")
        sql.Append("       K.CFKamokuNaibuID,")
        sql.Append("       K.DisplayOrder,")
        sql.Append("       K.CFKamokuCode,")
        sql.Append("       K.CFKamokuName,")
        sql.Append("       K.CFKamokuName,")
        sql.Append("       K.MidashiMeisaiKbn,")
        sql.Append("       K.ShukeisakiCFKamokuNaibuID,")
        sql.Append("       K.MidashiCFKamokuNaibuID,")
        sql.Append("       K.BunsekiKbn,")
        sql.Append("       Z.Zandaka ")
        ' Although the join is written LEFT OUTER, the WHERE tests columns of Z. An account with
        ' no Kikbn 1 balance row has NULL there, fails those tests and is left out, as with an
        ' inner join.
        sql.Append("FROM   M_ZaiCFKamoku AS K LEFT OUTER JOIN M_ZaiCFZandaka Z ON ")
        sql.Append("       Z.CFKamokuNaibuID = K.CFKamokuNaibuID AND ")
        sql.Append("       Z.JimushoID = K.JimushoID AND ")
        sql.Append("       Z.NaibuID = K.NaibuID ")
        ' The office and client are filtered through Z. The join equates these columns with K, so
        ' this matches the same accounts as filtering on K.
        sql.Append("WHERE  Z.JimushoID = @JimushoID AND ")
        sql.Append("       Z.NaibuID = @NaibuID AND ")
        ' Only detail rows (kbn 0) with a zero balance are removed. Example: kbn 0 with 0 is
        ' dropped, kbn 0 with 300 is kept and kbn 1 with 0 is kept. A NULL Zandaka drops kbn 0
        ' rows, because NOT of unknown stays unknown.
        sql.Append("       Z.Kikbn = 1 AND NOT ")
        sql.Append("      (K.MidashiMeisaiKbn = 0 AND ")
        sql.Append("       Z.Zandaka = 0) ")
        sql.Append("ORDER BY K.DisplayOrder ASC")

        ' The text is built once and used by whichever ExecSelect overload runs below.
        Dim sqlText As String = sql.ToString()


        'パラメータプロパティに取得条件をセット
        With params
            .Add("@JimushoID", JimushoID)
            .Add("@NaibuID", NaibuID)
        End With

        ' Same choice between the helper's own connection and the caller's connection and
        ' transaction.
        If con Is Nothing Then
            'DB接続がない場合
            '取得処理を実行
            Return MyBase.ExecSelect(sqlText, params, AddressOf GetCZaiCFKeisanshoExData, DataVersion)
        Else
            '取得処理を実行
            Return MyBase.ExecSelect(con, trans, sqlText, params, AddressOf GetCZaiCFKeisanshoExData, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' Result container for SelectInfoKeisanshoOutput.
    ''' </summary>
    Private Function GetCZaiCFKeisanshoExData() As System.Data.DataSet

        'CF計算書出力情報Exデータセットクラスのインスタンスを生成
        Dim data As New CZaiCfKeisanshoExData()
        data.CaseSensitive = True
        Return data

    End Function

    ''' <summary>
    ''' Lists the client's accounts in DisplayOrder with their summary-target IDs. No balance table
    ''' is read.
    ''' </summary>
    Public Function SelectInfoCfZandakaCfCalcLogic(ByVal JimushoID As String, ByVal naibuID As Integer) As System.Data.DataSet
        Dim sql As New System.Text.StringBuilder()
        sql.Append("SELECT M_ZaiCFKamoku.JimushoID, ")
        sql.Append("       M_ZaiCFKamoku.NaibuID, ")
        sql.Append("       M_ZaiCFKamoku.CFKamokuNaibuID, ")
        sql.Append("       M_ZaiCFKamoku.DisplayOrder, ")
        sql.Append("       M_ZaiCFKamoku.MidashiMeisaiKbn, ")
        sql.Append("       M_ZaiCFKamoku.ShukeisakiCFKamokuNaibuID, ")
        ' The SQL sets Zandaka to NULL for every row, so the result has that column without
        ' reading any stored balance.
        sql.Append("       NULL AS Zandaka ")
        sql.Append("  FROM M_ZaiCFKamoku ")
        sql.Append(" WHERE M_ZaiCFKamoku.JimushoID = @JimushoID ")
        sql.Append("   AND M_ZaiCFKamoku.NaibuID = @NaibuID ")
        sql.Append(" ORDER BY M_ZaiCFKamoku.DisplayOrder ASC")
        Dim params As New ParameterCollection
        With params
            .Add("@JimushoID", JimushoID)
            .Add("@NaibuID", naibuID)
        End With
        ' There is no connection or version parameter. The base helper always runs on its own
        ' connection and DataVersion is always 0.
        Return MyBase.ExecSelect(sql.ToString(), params, AddressOf GetCZaiCFZandakaInfoData, 0)
    End Function
    Private Function GetCZaiCFZandakaInfoData() As DataSet
        Dim data As New CZaiCFZandakaInfoData
        data.CaseSensitive = True
        Return data
    End Function

    ''' <summary>
    ''' Inserts one account row. The key's office and client come from userContext, and the other
    ''' values come from the row's N-prefixed properties.
    ''' </summary>
    Public Sub CfKamokuInsertInfo2(ByVal row As ZaiCFKamokuData.M_ZaiCFKamokuRow,
                                   ByVal userContext As Framework.Data.UserContextData,
                                   Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing,
                                   Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing,
                                   Optional ByVal DataVersion As Integer = 0,
                                   Optional ByVal UserId As String = "")

        Dim sql As New System.Text.StringBuilder
        sql.Append("")
        sql.Append("INSERT INTO M_ZaiCFKamoku ")
        sql.Append("   ( JimushoID, NaibuID, ")
        sql.Append("CFKamokuNaibuID, DisplayOrder, CFKamokuCode, CFKamokuName, MidashiMeisaiKbn, ShukeisakiCFKamokuNaibuID, MidashiCFKamokuNaibuID, BunsekiKbn, LastUpdateUserID,LastUpdateTime) ")
        sql.Append("VALUES    ( @JimushoID, @NaibuID, ")
        sql.Append("@CFKamokuNaibuID, @DisplayOrder, @CFKamokuCode, @CFKamokuName, @MidashiMeisaiKbn, @ShukeiCFKamokuNaibuID, @MidashiCFKamokuNaibuID, @BunsekiKbn,  @LastUpdateUserID,@LastUpdateTime) ")

        Dim params As New ParameterCollection

        With params
            ' The row's own JimushoID and NaibuID are ignored, so the record is always written
            ' under the current user's office and client.
            .Add("@JimushoID", userContext.JimushoID)
            .Add("@NaibuID", userContext.Komonsaki.NaibuID)
            ' CFKamokuNaibuID is taken from the row and completes the key. A value already used
            ' for this office and client would duplicate the key used by update and delete.
            .Add("@CFKamokuNaibuID", row.NCFKamokuNaibuID)
            .Add("@DisplayOrder", row.NDisplayOrder)
            .Add("@CFKamokuCode", row.NCFKamokuCode)
            .Add("@CFKamokuName", row.NCFKamokuName)
            .Add("@MidashiMeisaiKbn", row.NMidashiMeisaiKbn)
            .Add("@ShukeiCFKamokuNaibuID", row.NShukeisakiCFKamokuNaibuID)
            .Add("@MidashiCFKamokuNaibuID", row.NMidashiCFKamokuNaibuID)
            .Add("@BunsekiKbn", row.NBunsekiKbn)
            ' The audit user comes from the UserId argument, not from userContext. Omitting it
            ' stores the empty-string default.
            .Add("@LastUpdateUserID", UserId)
            ' Now is the application server's local clock, not the database server's.
            .Add("@LastUpdateTime", Now)
        End With

        ' Same connection choice as the selects.
        If con Is Nothing Then

            'DB接続がない場合
            '取得処理を実行
            MyBase.ExecInsert(sql.ToString(), params, DataVersion)
        Else

            '取得処理を実行
            MyBase.ExecInsert(con, trans, sql.ToString(), params, DataVersion)
        End If

    End Sub
    ''' <summary>
    ''' Overwrites every editable column of the account matched by office, client and the row's
    ''' CFKamokuNaibuID. When no row matches, the UPDATE changes nothing.
    ''' </summary>
    Public Sub CfKamokuUpdateInfo(ByVal row As ZaiCFKamokuData.M_ZaiCFKamokuRow,
                                  ByVal userContext As Framework.Data.UserContextData,
                                  Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing,
                                   Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing,
                                   Optional ByVal DataVersion As Integer = 0,
                                   Optional ByVal UserId As String = "")

        Dim sql As New System.Text.StringBuilder
        sql.Append("")
        ' The key columns are not in the SET list, so this method cannot move an account to
        ' another key.
        sql.Append("UPDATE M_ZaiCFKamoku ")
        sql.Append("SET DisplayOrder = @DisplayOrder, ")
        sql.Append("    CFKamokuCode = @CFKamokuCode, ")
        sql.Append("    CFKamokuName = @CFKamokuName, ")
        sql.Append("    MidashiMeisaiKbn = @MidashiMeisaiKbn, ")
        sql.Append("    ShukeisakiCFKamokuNaibuID = @ShukeiCFKamokuNaibuID, ")
        sql.Append("    MidashiCFKamokuNaibuID = @MidashiCFKamokuNaibuID, ")
        sql.Append("    BunsekiKbn = @BunsekiKbn, ")
        sql.Append("    LastUpdateUserID = @LastUpdateUserID, ")
        sql.Append("    LastUpdateTime = @LastUpdateTime ")
        ' The three-column key restricts the update to a single account of the current client.
        sql.Append("WHERE JimushoID = @JimushoID AND ")
        sql.Append("      NaibuID   = @NaibuID AND ")
        sql.Append("      CFKamokuNaibuID = @CFKamokuNaibuID ")

        Dim params As New ParameterCollection

        With params
            ' The key values are bound from the same sources as in CfKamokuInsertInfo2, so a row
            ' inserted there can be found here.
            .Add("@JimushoID", userContext.JimushoID)
            .Add("@NaibuID", userContext.Komonsaki.NaibuID)
            .Add("@CFKamokuNaibuID", row.NCFKamokuNaibuID)
            .Add("@DisplayOrder", row.NDisplayOrder)
            .Add("@CFKamokuCode", row.NCFKamokuCode)
            .Add("@CFKamokuName", row.NCFKamokuName)
            .Add("@MidashiMeisaiKbn", row.NMidashiMeisaiKbn)
            .Add("@ShukeiCFKamokuNaibuID", row.NShukeisakiCFKamokuNaibuID)
            .Add("@MidashiCFKamokuNaibuID", row.NMidashiCFKamokuNaibuID)
            .Add("@BunsekiKbn", row.NBunsekiKbn)
            ' As in the insert, the audit user is the UserId argument and defaults to the empty
            ' string.
            .Add("@LastUpdateUserID", UserId)
            .Add("@LastUpdateTime", Now)
        End With

        ' The UPDATE text runs through the same ExecInsert helper as the insert, on either
        ' connection path.
        If con Is Nothing Then

            'DB接続がない場合
            '取得処理を実行
            MyBase.ExecInsert(sql.ToString(), params, DataVersion)
        Else

            '取得処理を実行
            MyBase.ExecInsert(con, trans, sql.ToString(), params, DataVersion)
        End If


    End Sub
    ''' <summary>
    ''' Deletes one account of the current office and client by CFKamokuNaibuID.
    ''' </summary>
    Public Sub CfKamokuDeleteInfo(ByVal userContext As Framework.Data.UserContextData,
                                  ByVal CfKamokuNaibuID As Integer,
                                Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing,
                                Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing,
                                Optional ByVal DataVersion As Integer = 0,
                                Optional ByVal UserId As String = "")

        Dim sql As New System.Text.StringBuilder
        sql.Append("")
        ' Only M_ZaiCFKamoku is touched. Balance and setting rows in other tables that share the
        ' key are left as they are.
        sql.Append("DELETE FROM M_ZaiCFKamoku ")
        sql.Append("WHERE JimushoID = @JimushoID AND ")
        sql.Append("      NaibuID   = @NaibuID AND ")
        sql.Append("      CFKamokuNaibuID = @CFKamokuNaibuID ")

        Dim params As New ParameterCollection

        ' Office and client come from userContext, so only the current client's account can be
        ' deleted.
        With params
            .Add("@JimushoID", userContext.JimushoID)
            .Add("@NaibuID", userContext.Komonsaki.NaibuID)
            .Add("@CFKamokuNaibuID", CfKamokuNaibuID)
        End With

        ' The DELETE also runs through ExecInsert, choosing a connection the same way as the other
        ' methods.
        If con Is Nothing Then

            'DB接続がない場合
            '取得処理を実行
            MyBase.ExecInsert(sql.ToString(), params, DataVersion)
        Else

            '取得処理を実行
            MyBase.ExecInsert(con, trans, sql.ToString(), params, DataVersion)
        End If


    End Sub

    ' ==========================================================================  
    ''' <summary>
    ''' 原本情報からCF科目情報の追加を行う
    ''' </summary>
    ''' <param name="userContext">UserContext</param>
    ''' <param name="kamokuTaikeiID">科目体系ID</param>
    ''' <param name="con">SqlConnection</param>
    ''' <param name="trans">SqlTransaction</param>
    ''' <returns></returns>
    ''' <remarks>
    ''' </remarks>

    Public Function InsertInfoFromGenpon( _
        ByVal userContext As Framework.Data.UserContextData, _
        ByVal kamokuTaikeiID As Integer, _
        ByVal con As System.Data.SqlClient.SqlConnection, _
        ByVal trans As System.Data.SqlClient.SqlTransaction) As Integer

        '科目体系原本情報へ複写するSQL文の生成
        Dim sql As New System.Text.StringBuilder("")
        ' This is one INSERT...SELECT, so every matching row is copied in a single statement on
        ' the caller's transaction.
        sql.Append("INSERT INTO M_ZaiCFKamoku")
        sql.Append("		(JimushoID")
        sql.Append("		,NaibuID")
        sql.Append("		,CFKamokuNaibuID")
        sql.Append("		,DisplayOrder")
        sql.Append("		,CFKamokuCode")
        sql.Append("		,CFKamokuName")
        sql.Append("		,MidashiMeisaiKbn")
        sql.Append("		,ShukeisakiCFKamokuNaibuID")
        sql.Append("		,MidashiCFKamokuNaibuID")
        sql.Append("		,BunsekiKbn")
        sql.Append("        ,LastUpdateUserID")
        sql.Append("        ,LastUpdateTime)")
        ' JimushoID is copied from the source row. The WHERE below ensures it equals the user's
        ' office.
        sql.Append("SELECT JimushoID")
        ''「001」-> naibuID
        sql.Append("		,")
        ' The client's NaibuID replaces the source's value, so the copied accounts belong to the
        ' current client.
        sql.Append("@NaibuID")
        ' INSERT...SELECT maps columns by position, so this alias does not affect which column
        ' receives the value.
        sql.Append(" naibuID")

        sql.Append("		,CFKamokuNaibuID")
        sql.Append("		,DisplayOrder")
        sql.Append("		,CFKamokuCode")
        sql.Append("		,CFKamokuName")
        sql.Append("		,MidashiMeisaiKbn")
        sql.Append("		,ShukeisakiCFKamokuNaibuID")
        sql.Append("		,MidashiCFKamokuNaibuID")
        sql.Append("		,BunsekiKbn")
        sql.Append("        ,@LastUpdateUserID")
        sql.Append("        ,@LastUpdateTime")
        sql.Append("  FROM M_ZaiCFKamokuGenpon")
        ' KamokuTaikeiID selects which set of source rows is copied. If no rows match, nothing is
        ' inserted.
        sql.Append("  WHERE JimushoID = @JimushoID")
        sql.Append("   AND  KamokuTaikeiID = @KamokuTaikeiID")

        Dim params As New Framework.DataAccess.DacBase.ParameterCollection
        ' Unlike the other writers, this method takes the audit user from userContext.User.UserID.
        params.Add("@LastUpdateUserID", userContext.User.UserID)
        params.Add("@LastUpdateTime", Now)

        ' @jimushoID is written in a different letter case from the @JimushoID placeholder in the
        ' SQL text.
        params.Add("@jimushoID", userContext.JimushoID)
        params.Add("@KamokuTaikeiID", kamokuTaikeiID)
        ' The client NaibuID is bound here and used for every copied row.
        params.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        ''取得処理を実行
        Return MyBase.ExecInsert(con, trans, sql.ToString(), params, 0)

    End Function

End Class
