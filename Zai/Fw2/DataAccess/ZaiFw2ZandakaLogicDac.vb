' Builds read-only SELECT statements over SQL Server table-valued functions that return balance
' rows for the office and client held in a UserContextData, and hands each result back as a typed
' DataSet. Every public method follows the same path. It appends a fixed column list, one FROM
' function call, an ORDER BY and sometimes a WHERE. It then fills a ParameterCollection and passes
' the SQL, the parameters and one private factory to the inherited ExecSelect. The factory fixes
' which typed DataSet class comes back, and each call to it makes a new case-sensitive instance.
' The class declares no fields, so calls share no state and need no particular order.
Option Strict Off

Imports System.Text
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports System.Data.SqlClient

''' <summary>
''' Declares no fields of its own; every query goes through ExecSelect from ZaiDacBase, choosing one
''' of two overloads by whether a connection was passed. Each public method writes out its whole
''' column list rather than sharing one, so a column added to or dropped from one of the SQL
''' functions has to be reflected by hand in every method that selects from that function.
''' </summary>
Public Class ZaiFw2ZandakaLogicDac
    Inherits ZaiDacBase

#Region "公開メソッド"

#Region "SELECT"

    ''' <summary>
    ''' [科目−残高情報取得]の内部SELECT処理を行う
    ''' </summary>
    ''' <param name="userContext">[IN]情報管理オブジェクト</param>
    ''' <param name="kiKbn">[IN]処理対象年度の一般か繰上か</param>
    ''' <param name="con">SQLコネクション(トランザクション使用時のみ)</param>
    ''' <param name="trans">SQLトランザクション(トランザクション使用時のみ)</param>
    ''' <param name="dataVersion">データバージョン(廃止)</param>
    ''' <returns>DataSet (CZaiKamokuZandakaData T_Zai_Kamoku の情報1レコード)</returns>
    ''' <remarks>[科目−残高情報取得]</remarks>
    Public Function SelectInfoFw2KamokuZandaka(ByVal userContext As UserContextData, ByVal kiKbn As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = Nothing) As DataSet

        ' Returns the rows of UF_ZaiFwGetKamokuZandakaInfo for the current office and client,
        ' sorted by KamokuCodeChar, through the GetCZaiKamokuZandaka factory.
        ' SelectInfoFw2HojoZandaka and SelectInfoFw2KanjoAndHojoZandaka select the very same
        ' column list and use the same factory, so all three results can be read through the same
        ' typed tables.
        Dim sql As New StringBuilder
        ' The pieces are appended with no separator, so each boundary needs whitespace from one
        ' side: "SELECT" has none, and the leading spaces of the next fragment turn it into
        ' "SELECT    KamokuNaibuID, ". A new fragment without padding would fuse two SQL words
        ' into one.
        sql.Append("SELECT")
        sql.Append("    KamokuNaibuID, ")
        sql.Append("    HojoNaibuID, ")
        sql.Append("    KamokuCode, ")
        sql.Append("    KamokuCodeChar, ")
        sql.Append("    HojoCode, ")
        sql.Append("    KamokuHyojiName, ")
        sql.Append("    HojoName, ")
        sql.Append("    HojoHyojiName, ")
        sql.Append("    YosoKbn, ")
        sql.Append("    KariKashiKbn, ")
        sql.Append("    BSPLKbn, ")
        sql.Append("    TotalHyoKbn, ")
        sql.Append("    TotalLevelKbn, ")
        sql.Append("    TotalSeifuKbn, ")
        sql.Append("    ShukeisakiNaibuID, ")
        sql.Append("    HojoShiyoKbn, ")
        sql.Append("    SpaceHojoShiyoKbn, ")
        ' KishuZandaka closes the 18 descriptive columns. What follows is two sets of thirteen
        ' numbered groups, each group being KarikataHasseiGaku, KashikataHasseiGaku, HasseiGaku
        ' and Zandaka in that order, giving 18 + 2 × 13 × 4 = 122 selected columns.
        sql.Append("    KishuZandaka, ")
        ' The KessanNashi set comes first, numbered 1 to 13, and keeps the four-column order
        ' inside every group.
        sql.Append("    KarikataHasseiGaku1KessanNashi, ")
        sql.Append("    KashikataHasseiGaku1KessanNashi, ")
        sql.Append("    HasseiGaku1KessanNashi, ")
        sql.Append("    Zandaka1KessanNashi, ")
        sql.Append("    KarikataHasseiGaku2KessanNashi, ")
        sql.Append("    KashikataHasseiGaku2KessanNashi, ")
        sql.Append("    HasseiGaku2KessanNashi, ")
        sql.Append("    Zandaka2KessanNashi, ")
        sql.Append("    KarikataHasseiGaku3KessanNashi, ")
        sql.Append("    KashikataHasseiGaku3KessanNashi, ")
        sql.Append("    HasseiGaku3KessanNashi, ")
        sql.Append("    Zandaka3KessanNashi, ")
        sql.Append("    KarikataHasseiGaku4KessanNashi, ")
        sql.Append("    KashikataHasseiGaku4KessanNashi, ")
        sql.Append("    HasseiGaku4KessanNashi, ")
        sql.Append("    Zandaka4KessanNashi, ")
        sql.Append("    KarikataHasseiGaku5KessanNashi, ")
        sql.Append("    KashikataHasseiGaku5KessanNashi, ")
        sql.Append("    HasseiGaku5KessanNashi, ")
        sql.Append("    Zandaka5KessanNashi, ")
        sql.Append("    KarikataHasseiGaku6KessanNashi, ")
        sql.Append("    KashikataHasseiGaku6KessanNashi, ")
        sql.Append("    HasseiGaku6KessanNashi, ")
        sql.Append("    Zandaka6KessanNashi, ")
        sql.Append("    KarikataHasseiGaku7KessanNashi, ")
        sql.Append("    KashikataHasseiGaku7KessanNashi, ")
        sql.Append("    HasseiGaku7KessanNashi, ")
        sql.Append("    Zandaka7KessanNashi, ")
        sql.Append("    KarikataHasseiGaku8KessanNashi, ")
        sql.Append("    KashikataHasseiGaku8KessanNashi, ")
        sql.Append("    HasseiGaku8KessanNashi, ")
        sql.Append("    Zandaka8KessanNashi, ")
        sql.Append("    KarikataHasseiGaku9KessanNashi, ")
        sql.Append("    KashikataHasseiGaku9KessanNashi, ")
        sql.Append("    HasseiGaku9KessanNashi, ")
        sql.Append("    Zandaka9KessanNashi, ")
        sql.Append("    KarikataHasseiGaku10KessanNashi, ")
        sql.Append("    KashikataHasseiGaku10KessanNashi, ")
        sql.Append("    HasseiGaku10KessanNashi, ")
        sql.Append("    Zandaka10KessanNashi, ")
        sql.Append("    KarikataHasseiGaku11KessanNashi, ")
        sql.Append("    KashikataHasseiGaku11KessanNashi, ")
        sql.Append("    HasseiGaku11KessanNashi, ")
        sql.Append("    Zandaka11KessanNashi, ")
        sql.Append("    KarikataHasseiGaku12KessanNashi, ")
        sql.Append("    KashikataHasseiGaku12KessanNashi, ")
        sql.Append("    HasseiGaku12KessanNashi, ")
        sql.Append("    Zandaka12KessanNashi, ")
        sql.Append("    KarikataHasseiGaku13KessanNashi, ")
        sql.Append("    KashikataHasseiGaku13KessanNashi, ")
        sql.Append("    HasseiGaku13KessanNashi, ")
        sql.Append("    Zandaka13KessanNashi, ")
        ' The second set starts here, the same four names per number without the KessanNashi
        ' suffix, again numbered 1 to 13.
        sql.Append("    KarikataHasseiGaku1, ")
        sql.Append("    KashikataHasseiGaku1, ")
        sql.Append("    HasseiGaku1, ")
        sql.Append("    Zandaka1, ")
        sql.Append("    KarikataHasseiGaku2, ")
        sql.Append("    KashikataHasseiGaku2, ")
        sql.Append("    HasseiGaku2, ")
        sql.Append("    Zandaka2, ")
        sql.Append("    KarikataHasseiGaku3, ")
        sql.Append("    KashikataHasseiGaku3, ")
        sql.Append("    HasseiGaku3, ")
        sql.Append("    Zandaka3, ")
        sql.Append("    KarikataHasseiGaku4, ")
        sql.Append("    KashikataHasseiGaku4, ")
        sql.Append("    HasseiGaku4, ")
        sql.Append("    Zandaka4, ")
        sql.Append("    KarikataHasseiGaku5, ")
        sql.Append("    KashikataHasseiGaku5, ")
        sql.Append("    HasseiGaku5, ")
        sql.Append("    Zandaka5, ")
        sql.Append("    KarikataHasseiGaku6, ")
        sql.Append("    KashikataHasseiGaku6, ")
        sql.Append("    HasseiGaku6, ")
        sql.Append("    Zandaka6, ")
        sql.Append("    KarikataHasseiGaku7, ")
        sql.Append("    KashikataHasseiGaku7, ")
        sql.Append("    HasseiGaku7, ")
        sql.Append("    Zandaka7, ")
        sql.Append("    KarikataHasseiGaku8, ")
        sql.Append("    KashikataHasseiGaku8, ")
        sql.Append("    HasseiGaku8, ")
        sql.Append("    Zandaka8, ")
        sql.Append("    KarikataHasseiGaku9, ")
        sql.Append("    KashikataHasseiGaku9, ")
        sql.Append("    HasseiGaku9, ")
        sql.Append("    Zandaka9, ")
        sql.Append("    KarikataHasseiGaku10, ")
        sql.Append("    KashikataHasseiGaku10, ")
        sql.Append("    HasseiGaku10, ")
        sql.Append("    Zandaka10, ")
        sql.Append("    KarikataHasseiGaku11, ")
        sql.Append("    KashikataHasseiGaku11, ")
        sql.Append("    HasseiGaku11, ")
        sql.Append("    Zandaka11, ")
        sql.Append("    KarikataHasseiGaku12, ")
        sql.Append("    KashikataHasseiGaku12, ")
        sql.Append("    HasseiGaku12, ")
        sql.Append("    Zandaka12, ")
        sql.Append("    KarikataHasseiGaku13, ")
        sql.Append("    KashikataHasseiGaku13, ")
        sql.Append("    HasseiGaku13, ")
        ' Zandaka13 is the last selected column and so the only one with no trailing comma. A
        ' column added after it needs a comma added here too, or SQL Server reads the new name as
        ' an alias of Zandaka13 instead of a new column.
        sql.Append("    Zandaka13 ")
        sql.Append("  FROM ")
        ' The three placeholders are bound by name to the ParameterCollection filled below, so
        ' their spelling here must match the keys added there exactly.
        sql.Append("    UF_ZaiFwGetKamokuZandakaInfo(@JimushoID, @NaibuID, @KiKbn) ")
        sql.Append(" ORDER BY ")
        ' KamokuCodeChar is the only sort key, so rows that share a KamokuCodeChar come back in no
        ' defined order among themselves.
        sql.Append("    KamokuCodeChar ASC ")

        'パラメータ設定
        Dim prms As New ParameterCollection
        ' JimushoID comes straight from userContext and NaibuID from userContext.Komonsaki; both
        ' objects are dereferenced here before any SQL runs, so a Nothing in either raises
        ' NullReferenceException.
        prms.Add("@JimushoID", userContext.JimushoID)
        prms.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        ' kiKbn is passed through as an Integer with no range check, so any value the caller
        ' supplies reaches the function unchanged.
        prms.Add("@KiKbn", kiKbn)

        ' Only con is tested. Without a connection the overload that takes no connection or
        ' transaction runs, and a trans passed on its own is not forwarded; with a connection, con
        ' and trans both go on, and trans may still be Nothing.
        If con Is Nothing Then
            ' dataVersion defaults to 0 when omitted, because Nothing for an Integer is 0, and is
            ' passed on as given. The factory is handed over by AddressOf as a delegate; this
            ' method never creates the DataSet itself.
            Return Me.ExecSelect(sql.ToString, prms, AddressOf GetCZaiKamokuZandaka, dataVersion)
        Else
            ' Same SQL, parameters and factory as the branch above; only the connection and
            ' transaction differ, so the read can run inside a transaction the caller already
            ' holds.
            Return Me.ExecSelect(con, trans, sql.ToString, prms, AddressOf GetCZaiKamokuZandaka, dataVersion)
        End If

    End Function
    ''' <summary>
    ''' [補助科目−残高情報取得]の内部SELECT処理を行う
    ''' </summary>
    ''' <param name="userContext">[IN]情報管理オブジェクト</param>
    ''' <param name="kiKbn">[IN]処理対象年度の一般か繰上か</param>
    ''' <param name="con">SQLコネクション(トランザクション使用時のみ)</param>
    ''' <param name="trans">SQLトランザクション(トランザクション使用時のみ)</param>
    ''' <param name="dataVersion">データバージョン(廃止)</param>
    ''' <returns>DataSet (CZaiKamokuZandakaData T_Zai_HojoKamoku の情報1レコード)</returns>
    ''' <remarks></remarks>
    Public Function SelectInfoFw2HojoZandaka(ByVal userContext As UserContextData, ByVal kiKbn As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = Nothing) As DataSet

        '#  541.146 『財務支援Ver4.8.0以降』【財務】条例施行日（D251003）_決算カード(一覧)出力時の補助科目残高の件
        Dim sql As New StringBuilder
        ' Same 122 columns as SelectInfoFw2KamokuZandaka, column for column and in the same order;
        ' only the source function and the sort differ.
        sql.Append("SELECT")
        sql.Append("    KamokuNaibuID, ")
        sql.Append("    HojoNaibuID, ")
        sql.Append("    KamokuCode, ")
        sql.Append("    KamokuCodeChar, ")
        sql.Append("    HojoCode, ")
        sql.Append("    KamokuHyojiName, ")
        sql.Append("    HojoName, ")
        sql.Append("    HojoHyojiName, ")
        sql.Append("    YosoKbn, ")
        sql.Append("    KariKashiKbn, ")
        sql.Append("    BSPLKbn, ")
        sql.Append("    TotalHyoKbn, ")
        sql.Append("    TotalLevelKbn, ")
        sql.Append("    TotalSeifuKbn, ")
        sql.Append("    ShukeisakiNaibuID, ")
        sql.Append("    HojoShiyoKbn, ")
        sql.Append("    SpaceHojoShiyoKbn, ")
        sql.Append("    KishuZandaka, ")
        sql.Append("    KarikataHasseiGaku1KessanNashi, ")
        sql.Append("    KashikataHasseiGaku1KessanNashi, ")
        sql.Append("    HasseiGaku1KessanNashi, ")
        sql.Append("    Zandaka1KessanNashi, ")
        sql.Append("    KarikataHasseiGaku2KessanNashi, ")
        sql.Append("    KashikataHasseiGaku2KessanNashi, ")
        sql.Append("    HasseiGaku2KessanNashi, ")
        sql.Append("    Zandaka2KessanNashi, ")
        sql.Append("    KarikataHasseiGaku3KessanNashi, ")
        sql.Append("    KashikataHasseiGaku3KessanNashi, ")
        sql.Append("    HasseiGaku3KessanNashi, ")
        sql.Append("    Zandaka3KessanNashi, ")
        sql.Append("    KarikataHasseiGaku4KessanNashi, ")
        sql.Append("    KashikataHasseiGaku4KessanNashi, ")
        sql.Append("    HasseiGaku4KessanNashi, ")
        sql.Append("    Zandaka4KessanNashi, ")
        sql.Append("    KarikataHasseiGaku5KessanNashi, ")
        sql.Append("    KashikataHasseiGaku5KessanNashi, ")
        sql.Append("    HasseiGaku5KessanNashi, ")
        sql.Append("    Zandaka5KessanNashi, ")
        sql.Append("    KarikataHasseiGaku6KessanNashi, ")
        sql.Append("    KashikataHasseiGaku6KessanNashi, ")
        sql.Append("    HasseiGaku6KessanNashi, ")
        sql.Append("    Zandaka6KessanNashi, ")
        sql.Append("    KarikataHasseiGaku7KessanNashi, ")
        sql.Append("    KashikataHasseiGaku7KessanNashi, ")
        sql.Append("    HasseiGaku7KessanNashi, ")
        sql.Append("    Zandaka7KessanNashi, ")
        sql.Append("    KarikataHasseiGaku8KessanNashi, ")
        sql.Append("    KashikataHasseiGaku8KessanNashi, ")
        sql.Append("    HasseiGaku8KessanNashi, ")
        sql.Append("    Zandaka8KessanNashi, ")
        sql.Append("    KarikataHasseiGaku9KessanNashi, ")
        sql.Append("    KashikataHasseiGaku9KessanNashi, ")
        sql.Append("    HasseiGaku9KessanNashi, ")
        sql.Append("    Zandaka9KessanNashi, ")
        sql.Append("    KarikataHasseiGaku10KessanNashi, ")
        sql.Append("    KashikataHasseiGaku10KessanNashi, ")
        sql.Append("    HasseiGaku10KessanNashi, ")
        sql.Append("    Zandaka10KessanNashi, ")
        sql.Append("    KarikataHasseiGaku11KessanNashi, ")
        sql.Append("    KashikataHasseiGaku11KessanNashi, ")
        sql.Append("    HasseiGaku11KessanNashi, ")
        sql.Append("    Zandaka11KessanNashi, ")
        sql.Append("    KarikataHasseiGaku12KessanNashi, ")
        sql.Append("    KashikataHasseiGaku12KessanNashi, ")
        sql.Append("    HasseiGaku12KessanNashi, ")
        sql.Append("    Zandaka12KessanNashi, ")
        sql.Append("    KarikataHasseiGaku13KessanNashi, ")
        sql.Append("    KashikataHasseiGaku13KessanNashi, ")
        sql.Append("    HasseiGaku13KessanNashi, ")
        sql.Append("    Zandaka13KessanNashi, ")
        ' Plain set of thirteen groups, identical in layout to the one in the account query.
        sql.Append("    KarikataHasseiGaku1, ")
        sql.Append("    KashikataHasseiGaku1, ")
        sql.Append("    HasseiGaku1, ")
        sql.Append("    Zandaka1, ")
        sql.Append("    KarikataHasseiGaku2, ")
        sql.Append("    KashikataHasseiGaku2, ")
        sql.Append("    HasseiGaku2, ")
        sql.Append("    Zandaka2, ")
        sql.Append("    KarikataHasseiGaku3, ")
        sql.Append("    KashikataHasseiGaku3, ")
        sql.Append("    HasseiGaku3, ")
        sql.Append("    Zandaka3, ")
        sql.Append("    KarikataHasseiGaku4, ")
        sql.Append("    KashikataHasseiGaku4, ")
        sql.Append("    HasseiGaku4, ")
        sql.Append("    Zandaka4, ")
        sql.Append("    KarikataHasseiGaku5, ")
        sql.Append("    KashikataHasseiGaku5, ")
        sql.Append("    HasseiGaku5, ")
        sql.Append("    Zandaka5, ")
        sql.Append("    KarikataHasseiGaku6, ")
        sql.Append("    KashikataHasseiGaku6, ")
        sql.Append("    HasseiGaku6, ")
        sql.Append("    Zandaka6, ")
        sql.Append("    KarikataHasseiGaku7, ")
        sql.Append("    KashikataHasseiGaku7, ")
        sql.Append("    HasseiGaku7, ")
        sql.Append("    Zandaka7, ")
        sql.Append("    KarikataHasseiGaku8, ")
        sql.Append("    KashikataHasseiGaku8, ")
        sql.Append("    HasseiGaku8, ")
        sql.Append("    Zandaka8, ")
        sql.Append("    KarikataHasseiGaku9, ")
        sql.Append("    KashikataHasseiGaku9, ")
        sql.Append("    HasseiGaku9, ")
        sql.Append("    Zandaka9, ")
        sql.Append("    KarikataHasseiGaku10, ")
        sql.Append("    KashikataHasseiGaku10, ")
        sql.Append("    HasseiGaku10, ")
        sql.Append("    Zandaka10, ")
        sql.Append("    KarikataHasseiGaku11, ")
        sql.Append("    KashikataHasseiGaku11, ")
        sql.Append("    HasseiGaku11, ")
        sql.Append("    Zandaka11, ")
        sql.Append("    KarikataHasseiGaku12, ")
        sql.Append("    KashikataHasseiGaku12, ")
        sql.Append("    HasseiGaku12, ")
        sql.Append("    Zandaka12, ")
        sql.Append("    KarikataHasseiGaku13, ")
        sql.Append("    KashikataHasseiGaku13, ")
        sql.Append("    HasseiGaku13, ")
        sql.Append("    Zandaka13 ")
        sql.Append("  FROM ")
        ' Reads from UF_ZaiFwGetHojoZandakaInfo with the same three arguments as the account
        ' query.
        sql.Append("    UF_ZaiFwGetHojoZandakaInfo(@JimushoID, @NaibuID, @KiKbn) ")
        sql.Append(" ORDER BY ")
        ' HojoCode is a second sort key, so rows that share a KamokuCodeChar stay together and are
        ' ordered by HojoCode within it. Rows ('100', HojoCode 2) and ('100', HojoCode 1) come
        ' back as HojoCode 1 then 2, and both come before any row whose KamokuCodeChar sorts after
        ' '100'.
        sql.Append("    KamokuCodeChar ASC, HojoCode ASC ")

        'パラメータ設定
        Dim prms As New ParameterCollection
        ' Parameter names and sources are the same as in SelectInfoFw2KamokuZandaka, and the same
        ' non-Nothing requirement on userContext and Komonsaki holds.
        prms.Add("@JimushoID", userContext.JimushoID)
        prms.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        prms.Add("@KiKbn", kiKbn)

        ' GetCZaiKamokuZandaka is used here as well, so the DataSet type alone does not tell a
        ' caller which of the three account-level methods produced it.
        If con Is Nothing Then
            Return Me.ExecSelect(sql.ToString, prms, AddressOf GetCZaiKamokuZandaka, dataVersion)
        Else
            Return Me.ExecSelect(con, trans, sql.ToString, prms, AddressOf GetCZaiKamokuZandaka, dataVersion)
        End If

    End Function
    ''' <summary>
    ''' [補助科目−残高情報取得]の内部SELECT処理を行う
    ''' </summary>
    ''' <param name="userContext">[IN]情報管理オブジェクト</param>
    ''' <param name="kiKbn">[IN]処理対象年度の一般か繰上か</param>
    ''' <param name="con">SQLコネクション(トランザクション使用時のみ)</param>
    ''' <param name="trans">SQLトランザクション(トランザクション使用時のみ)</param>
    ''' <param name="dataVersion">データバージョン(廃止)</param>
    ''' <returns>DataSet (CZaiKamokuZandakaData T_Zai_HojoKamoku の情報1レコード)</returns>
    ''' <remarks></remarks>
    Public Function SelectInfoFw2KanjoAndHojoZandaka(ByVal userContext As UserContextData, ByVal kiKbn As Integer, ByVal kakuchoKbn As String, _
    Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = Nothing) As DataSet

        '#  541.146 『財務支援Ver4.8.0以降』【財務】条例施行日（D251003）_決算カード(一覧)出力時の補助科目残高の件
        Dim sql As New StringBuilder
        ' Same 122 columns and the same factory again. This variant reads from
        ' UF_ZaiFw2GetKanjoAndHojoZandaka and adds kakuchoKbn as a fourth function argument.
        sql.Append("SELECT")
        sql.Append("    KamokuNaibuID, ")
        sql.Append("    HojoNaibuID, ")
        sql.Append("    KamokuCode, ")
        sql.Append("    KamokuCodeChar, ")
        sql.Append("    HojoCode, ")
        sql.Append("    KamokuHyojiName, ")
        sql.Append("    HojoName, ")
        sql.Append("    HojoHyojiName, ")
        sql.Append("    YosoKbn, ")
        sql.Append("    KariKashiKbn, ")
        sql.Append("    BSPLKbn, ")
        sql.Append("    TotalHyoKbn, ")
        sql.Append("    TotalLevelKbn, ")
        sql.Append("    TotalSeifuKbn, ")
        sql.Append("    ShukeisakiNaibuID, ")
        sql.Append("    HojoShiyoKbn, ")
        sql.Append("    SpaceHojoShiyoKbn, ")
        sql.Append("    KishuZandaka, ")
        sql.Append("    KarikataHasseiGaku1KessanNashi, ")
        sql.Append("    KashikataHasseiGaku1KessanNashi, ")
        sql.Append("    HasseiGaku1KessanNashi, ")
        sql.Append("    Zandaka1KessanNashi, ")
        sql.Append("    KarikataHasseiGaku2KessanNashi, ")
        sql.Append("    KashikataHasseiGaku2KessanNashi, ")
        sql.Append("    HasseiGaku2KessanNashi, ")
        sql.Append("    Zandaka2KessanNashi, ")
        sql.Append("    KarikataHasseiGaku3KessanNashi, ")
        sql.Append("    KashikataHasseiGaku3KessanNashi, ")
        sql.Append("    HasseiGaku3KessanNashi, ")
        sql.Append("    Zandaka3KessanNashi, ")
        sql.Append("    KarikataHasseiGaku4KessanNashi, ")
        sql.Append("    KashikataHasseiGaku4KessanNashi, ")
        sql.Append("    HasseiGaku4KessanNashi, ")
        sql.Append("    Zandaka4KessanNashi, ")
        sql.Append("    KarikataHasseiGaku5KessanNashi, ")
        sql.Append("    KashikataHasseiGaku5KessanNashi, ")
        sql.Append("    HasseiGaku5KessanNashi, ")
        sql.Append("    Zandaka5KessanNashi, ")
        sql.Append("    KarikataHasseiGaku6KessanNashi, ")
        sql.Append("    KashikataHasseiGaku6KessanNashi, ")
        sql.Append("    HasseiGaku6KessanNashi, ")
        sql.Append("    Zandaka6KessanNashi, ")
        sql.Append("    KarikataHasseiGaku7KessanNashi, ")
        sql.Append("    KashikataHasseiGaku7KessanNashi, ")
        sql.Append("    HasseiGaku7KessanNashi, ")
        sql.Append("    Zandaka7KessanNashi, ")
        sql.Append("    KarikataHasseiGaku8KessanNashi, ")
        sql.Append("    KashikataHasseiGaku8KessanNashi, ")
        sql.Append("    HasseiGaku8KessanNashi, ")
        sql.Append("    Zandaka8KessanNashi, ")
        sql.Append("    KarikataHasseiGaku9KessanNashi, ")
        sql.Append("    KashikataHasseiGaku9KessanNashi, ")
        sql.Append("    HasseiGaku9KessanNashi, ")
        sql.Append("    Zandaka9KessanNashi, ")
        sql.Append("    KarikataHasseiGaku10KessanNashi, ")
        sql.Append("    KashikataHasseiGaku10KessanNashi, ")
        sql.Append("    HasseiGaku10KessanNashi, ")
        sql.Append("    Zandaka10KessanNashi, ")
        sql.Append("    KarikataHasseiGaku11KessanNashi, ")
        sql.Append("    KashikataHasseiGaku11KessanNashi, ")
        sql.Append("    HasseiGaku11KessanNashi, ")
        sql.Append("    Zandaka11KessanNashi, ")
        sql.Append("    KarikataHasseiGaku12KessanNashi, ")
        sql.Append("    KashikataHasseiGaku12KessanNashi, ")
        sql.Append("    HasseiGaku12KessanNashi, ")
        sql.Append("    Zandaka12KessanNashi, ")
        sql.Append("    KarikataHasseiGaku13KessanNashi, ")
        sql.Append("    KashikataHasseiGaku13KessanNashi, ")
        sql.Append("    HasseiGaku13KessanNashi, ")
        sql.Append("    Zandaka13KessanNashi, ")
        ' Plain set of groups, unchanged from the two methods above.
        sql.Append("    KarikataHasseiGaku1, ")
        sql.Append("    KashikataHasseiGaku1, ")
        sql.Append("    HasseiGaku1, ")
        sql.Append("    Zandaka1, ")
        sql.Append("    KarikataHasseiGaku2, ")
        sql.Append("    KashikataHasseiGaku2, ")
        sql.Append("    HasseiGaku2, ")
        sql.Append("    Zandaka2, ")
        sql.Append("    KarikataHasseiGaku3, ")
        sql.Append("    KashikataHasseiGaku3, ")
        sql.Append("    HasseiGaku3, ")
        sql.Append("    Zandaka3, ")
        sql.Append("    KarikataHasseiGaku4, ")
        sql.Append("    KashikataHasseiGaku4, ")
        sql.Append("    HasseiGaku4, ")
        sql.Append("    Zandaka4, ")
        sql.Append("    KarikataHasseiGaku5, ")
        sql.Append("    KashikataHasseiGaku5, ")
        sql.Append("    HasseiGaku5, ")
        sql.Append("    Zandaka5, ")
        sql.Append("    KarikataHasseiGaku6, ")
        sql.Append("    KashikataHasseiGaku6, ")
        sql.Append("    HasseiGaku6, ")
        sql.Append("    Zandaka6, ")
        sql.Append("    KarikataHasseiGaku7, ")
        sql.Append("    KashikataHasseiGaku7, ")
        sql.Append("    HasseiGaku7, ")
        sql.Append("    Zandaka7, ")
        sql.Append("    KarikataHasseiGaku8, ")
        sql.Append("    KashikataHasseiGaku8, ")
        sql.Append("    HasseiGaku8, ")
        sql.Append("    Zandaka8, ")
        sql.Append("    KarikataHasseiGaku9, ")
        sql.Append("    KashikataHasseiGaku9, ")
        sql.Append("    HasseiGaku9, ")
        sql.Append("    Zandaka9, ")
        sql.Append("    KarikataHasseiGaku10, ")
        sql.Append("    KashikataHasseiGaku10, ")
        sql.Append("    HasseiGaku10, ")
        sql.Append("    Zandaka10, ")
        sql.Append("    KarikataHasseiGaku11, ")
        sql.Append("    KashikataHasseiGaku11, ")
        sql.Append("    HasseiGaku11, ")
        sql.Append("    Zandaka11, ")
        sql.Append("    KarikataHasseiGaku12, ")
        sql.Append("    KashikataHasseiGaku12, ")
        sql.Append("    HasseiGaku12, ")
        sql.Append("    Zandaka12, ")
        sql.Append("    KarikataHasseiGaku13, ")
        sql.Append("    KashikataHasseiGaku13, ")
        sql.Append("    HasseiGaku13, ")
        sql.Append("    Zandaka13 ")
        sql.Append("  FROM ")
        ' Four arguments here, against three in the two methods above. @KakuchoKbn must be added
        ' to the collection below, or SQL Server rejects the statement for an undeclared variable.
        sql.Append("    UF_ZaiFw2GetKanjoAndHojoZandaka(@JimushoID, @NaibuID, @KiKbn, @KakuchoKbn) ")
        sql.Append(" ORDER BY ")
        ' Same two-key sort as the sub-account query: KamokuCodeChar first, then HojoCode within
        ' each code.
        sql.Append("    KamokuCodeChar ASC, HojoCode ASC ")

        'パラメータ設定
        Dim prms As New ParameterCollection
        prms.Add("@JimushoID", userContext.JimushoID)
        prms.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        prms.Add("@KiKbn", kiKbn)
        ' kakuchoKbn is a String and goes in as given; Nothing or an empty string is not replaced
        ' or rejected here.
        prms.Add("@KakuchoKbn", kakuchoKbn)

        ' Same connection test and same factory as the two account-level methods above.
        If con Is Nothing Then
            Return Me.ExecSelect(sql.ToString, prms, AddressOf GetCZaiKamokuZandaka, dataVersion)
        Else
            Return Me.ExecSelect(con, trans, sql.ToString, prms, AddressOf GetCZaiKamokuZandaka, dataVersion)
        End If

    End Function

    ''' <summary>
    ''' [合計科目−残高情報取得]の内部SELECT処理を行う
    ''' </summary>
    ''' <param name="userContext">[IN]情報管理オブジェクト</param>
    ''' <param name="kiKbn">[IN]処理対象年度の一般か繰上か</param>
    ''' <param name="fukugokanjoOutputKbn">[IN]複合会計を出力するか</param>
    ''' <param name="con">SQLコネクション(トランザクション使用時のみ)</param>
    ''' <param name="trans">SQLトランザクション(トランザクション使用時のみ)</param>
    ''' <param name="dataVersion">データバージョン(廃止)</param>
    ''' <returns>DataSet (CZaiKamokuZandakaData T_Zai_GokeiKamoku の情報1レコード)</returns>
    ''' <remarks>[A-38_合計科目−残高情報取得]</remarks>
    Public Function SelectInfoFw2GokeiKamokuZandaka(ByVal userContext As UserContextData, ByVal kiKbn As Integer, ByVal fukugokanjoOutputKbn As Boolean, _
    Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = Nothing) As DataSet

        ' Reads total-account rows from UF_ZaiFwGetGokeiKamokuZandakaInfo into a
        ' CZaiGokeiKamokuZandakaData. The descriptive columns carry Gokei names, while the 104
        ' balance columns repeat the account layout exactly.
        Dim sql As New StringBuilder
        sql.Append("SELECT")
        sql.Append("    GokeiNaibuID, ")
        sql.Append("    GokeiCode, ")
        sql.Append("    GokeiCodeChar, ")
        sql.Append("    GokeiHyojiName, ")
        sql.Append("    YosoKbn, ")
        sql.Append("    KariKashiKbn, ")
        sql.Append("    BSPLKbn, ")
        sql.Append("    HyoKbn, ")
        sql.Append("    LevelKbn, ")
        sql.Append("    SeifuKbn, ")
        sql.Append("    ShukeisakiNaibuID, ")
        ' KishuZandaka closes 12 descriptive columns here, so 12 + 104 = 116 columns are selected.
        ' HyoKbn, LevelKbn and SeifuKbn appear without the Total prefix the account queries use.
        sql.Append("    KishuZandaka, ")
        sql.Append("    KarikataHasseiGaku1KessanNashi, ")
        sql.Append("    KashikataHasseiGaku1KessanNashi, ")
        sql.Append("    HasseiGaku1KessanNashi, ")
        sql.Append("    Zandaka1KessanNashi, ")
        sql.Append("    KarikataHasseiGaku2KessanNashi, ")
        sql.Append("    KashikataHasseiGaku2KessanNashi, ")
        sql.Append("    HasseiGaku2KessanNashi, ")
        sql.Append("    Zandaka2KessanNashi, ")
        sql.Append("    KarikataHasseiGaku3KessanNashi, ")
        sql.Append("    KashikataHasseiGaku3KessanNashi, ")
        sql.Append("    HasseiGaku3KessanNashi, ")
        sql.Append("    Zandaka3KessanNashi, ")
        sql.Append("    KarikataHasseiGaku4KessanNashi, ")
        sql.Append("    KashikataHasseiGaku4KessanNashi, ")
        sql.Append("    HasseiGaku4KessanNashi, ")
        sql.Append("    Zandaka4KessanNashi, ")
        sql.Append("    KarikataHasseiGaku5KessanNashi, ")
        sql.Append("    KashikataHasseiGaku5KessanNashi, ")
        sql.Append("    HasseiGaku5KessanNashi, ")
        sql.Append("    Zandaka5KessanNashi, ")
        sql.Append("    KarikataHasseiGaku6KessanNashi, ")
        sql.Append("    KashikataHasseiGaku6KessanNashi, ")
        sql.Append("    HasseiGaku6KessanNashi, ")
        sql.Append("    Zandaka6KessanNashi, ")
        sql.Append("    KarikataHasseiGaku7KessanNashi, ")
        sql.Append("    KashikataHasseiGaku7KessanNashi, ")
        sql.Append("    HasseiGaku7KessanNashi, ")
        sql.Append("    Zandaka7KessanNashi, ")
        sql.Append("    KarikataHasseiGaku8KessanNashi, ")
        sql.Append("    KashikataHasseiGaku8KessanNashi, ")
        sql.Append("    HasseiGaku8KessanNashi, ")
        sql.Append("    Zandaka8KessanNashi, ")
        sql.Append("    KarikataHasseiGaku9KessanNashi, ")
        sql.Append("    KashikataHasseiGaku9KessanNashi, ")
        sql.Append("    HasseiGaku9KessanNashi, ")
        sql.Append("    Zandaka9KessanNashi, ")
        sql.Append("    KarikataHasseiGaku10KessanNashi, ")
        sql.Append("    KashikataHasseiGaku10KessanNashi, ")
        sql.Append("    HasseiGaku10KessanNashi, ")
        sql.Append("    Zandaka10KessanNashi, ")
        sql.Append("    KarikataHasseiGaku11KessanNashi, ")
        sql.Append("    KashikataHasseiGaku11KessanNashi, ")
        sql.Append("    HasseiGaku11KessanNashi, ")
        sql.Append("    Zandaka11KessanNashi, ")
        sql.Append("    KarikataHasseiGaku12KessanNashi, ")
        sql.Append("    KashikataHasseiGaku12KessanNashi, ")
        sql.Append("    HasseiGaku12KessanNashi, ")
        sql.Append("    Zandaka12KessanNashi, ")
        sql.Append("    KarikataHasseiGaku13KessanNashi, ")
        sql.Append("    KashikataHasseiGaku13KessanNashi, ")
        sql.Append("    HasseiGaku13KessanNashi, ")
        sql.Append("    Zandaka13KessanNashi, ")
        ' The plain set of thirteen four-column groups follows, as in the account queries.
        sql.Append("    KarikataHasseiGaku1, ")
        sql.Append("    KashikataHasseiGaku1, ")
        sql.Append("    HasseiGaku1, ")
        sql.Append("    Zandaka1, ")
        sql.Append("    KarikataHasseiGaku2, ")
        sql.Append("    KashikataHasseiGaku2, ")
        sql.Append("    HasseiGaku2, ")
        sql.Append("    Zandaka2, ")
        sql.Append("    KarikataHasseiGaku3, ")
        sql.Append("    KashikataHasseiGaku3, ")
        sql.Append("    HasseiGaku3, ")
        sql.Append("    Zandaka3, ")
        sql.Append("    KarikataHasseiGaku4, ")
        sql.Append("    KashikataHasseiGaku4, ")
        sql.Append("    HasseiGaku4, ")
        sql.Append("    Zandaka4, ")
        sql.Append("    KarikataHasseiGaku5, ")
        sql.Append("    KashikataHasseiGaku5, ")
        sql.Append("    HasseiGaku5, ")
        sql.Append("    Zandaka5, ")
        sql.Append("    KarikataHasseiGaku6, ")
        sql.Append("    KashikataHasseiGaku6, ")
        sql.Append("    HasseiGaku6, ")
        sql.Append("    Zandaka6, ")
        sql.Append("    KarikataHasseiGaku7, ")
        sql.Append("    KashikataHasseiGaku7, ")
        sql.Append("    HasseiGaku7, ")
        sql.Append("    Zandaka7, ")
        sql.Append("    KarikataHasseiGaku8, ")
        sql.Append("    KashikataHasseiGaku8, ")
        sql.Append("    HasseiGaku8, ")
        sql.Append("    Zandaka8, ")
        sql.Append("    KarikataHasseiGaku9, ")
        sql.Append("    KashikataHasseiGaku9, ")
        sql.Append("    HasseiGaku9, ")
        sql.Append("    Zandaka9, ")
        sql.Append("    KarikataHasseiGaku10, ")
        sql.Append("    KashikataHasseiGaku10, ")
        sql.Append("    HasseiGaku10, ")
        sql.Append("    Zandaka10, ")
        sql.Append("    KarikataHasseiGaku11, ")
        sql.Append("    KashikataHasseiGaku11, ")
        sql.Append("    HasseiGaku11, ")
        sql.Append("    Zandaka11, ")
        sql.Append("    KarikataHasseiGaku12, ")
        sql.Append("    KashikataHasseiGaku12, ")
        sql.Append("    HasseiGaku12, ")
        sql.Append("    Zandaka12, ")
        sql.Append("    KarikataHasseiGaku13, ")
        sql.Append("    KashikataHasseiGaku13, ")
        sql.Append("    HasseiGaku13, ")
        sql.Append("    Zandaka13 ")
        sql.Append("  FROM ")
        ' The fourth argument takes the Boolean fukugokanjoOutputKbn, bound as
        ' @FukugokanjoOutputKbn.
        sql.Append("    UF_ZaiFwGetGokeiKamokuZandakaInfo(@JimushoID, @NaibuID, @KiKbn, @FukugokanjoOutputKbn) ")
        sql.Append(" WHERE ")
        ' KamokuKbn is filtered on but not selected, so it does not appear among the columns; only
        ' rows whose KamokuKbn equals '1' come back.
        sql.Append("    KamokuKbn = '1' ")
        sql.Append(" ORDER BY ")
        ' The sort is on GokeiCode, not on GokeiCodeChar. This last fragment has no trailing
        ' space, which works only because nothing is appended after it.
        sql.Append("    GokeiCode ASC")

        'パラメータ設定
        Dim prms As New ParameterCollection
        prms.Add("@JimushoID", userContext.JimushoID)
        prms.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        prms.Add("@KiKbn", kiKbn)
        ' The Boolean goes in as it is. The department methods further down handle their Boolean
        ' differently: haifuFlg is first turned into "0" or "1".
        prms.Add("@FukugokanjoOutputKbn", fukugokanjoOutputKbn)

        If con Is Nothing Then
            ' GetCZaiGokeiKamokuZandaka is used by this method alone.
            Return Me.ExecSelect(sql.ToString, prms, AddressOf GetCZaiGokeiKamokuZandaka, dataVersion)
        Else
            Return Me.ExecSelect(con, trans, sql.ToString, prms, AddressOf GetCZaiGokeiKamokuZandaka, dataVersion)
        End If

    End Function

    ''' <summary>
    ''' [合計科目−残高情報取得]の内部SELECT処理を行う
    ''' </summary>
    ''' <param name="userContext">[IN]情報管理オブジェクト</param>
    ''' <param name="kiKbn">[IN]処理対象年度の一般か繰上か</param>
    ''' <param name="fukugokanjoOutputKbn">[IN]複合会計を出力するか</param>
    ''' <param name="con">SQLコネクション(トランザクション使用時のみ)</param>
    ''' <param name="trans">SQLトランザクション(トランザクション使用時のみ)</param>
    ''' <param name="dataVersion">データバージョン(廃止)</param>
    ''' <returns>DataSet (CZaiKamokuZandakaData T_Zai_GokeiKamoku の情報1レコード)</returns>
    ''' <remarks>[C02_合計科目−残高情報取得]</remarks>
    Public Function SelectInfoFw2GokeiKamokuZandakaEx(ByVal userContext As UserContextData, ByVal kiKbn As Integer, ByVal fukugokanjoOutputKbn As Boolean, ByVal isItem As Integer, _
    Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = Nothing) As DataSet

        ' Same filter and sort as SelectInfoFw2GokeiKamokuZandaka, but it reads from the Ex
        ' function with a fifth argument, isItem, and uses its own factory,
        ' GetCZaiGokeiKamokuZandakaEx.
        Dim sql As New StringBuilder
        ' SELECT * lets the names and order of the result columns come from
        ' UF_ZaiFwGetGokeiKamokuZandakaInfoEx rather than from a list kept here. This is also the
        ' only query in the class that names its function with the dbo schema.
        sql.Append("SELECT * ")
        sql.Append("FROM dbo.UF_ZaiFwGetGokeiKamokuZandakaInfoEx(@JimushoID, @NaibuID, @KiKbn, @FukugokanjoOutputKbn, @IsItem) ")
        ' As in the non-Ex query, only rows whose KamokuKbn equals '1' pass. Here KamokuKbn is
        ' part of the result, because SELECT * takes it along.
        sql.Append("WHERE KamokuKbn = '1' ")
        sql.Append("ORDER BY GokeiCode ASC")

        'パラメータ設定
        Dim prms As New ParameterCollection
        prms.Add("@JimushoID", userContext.JimushoID)
        prms.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        prms.Add("@KiKbn", kiKbn)
        prms.Add("@FukugokanjoOutputKbn", fukugokanjoOutputKbn)
        ' isItem is an Integer bound as @IsItem; nothing here limits it to particular values.
        prms.Add("@IsItem", isItem)

        If con Is Nothing Then
            ' GetCZaiGokeiKamokuZandakaEx is used by this method alone.
            Return Me.ExecSelect(sql.ToString, prms, AddressOf GetCZaiGokeiKamokuZandakaEx, dataVersion)
        Else
            Return Me.ExecSelect(con, trans, sql.ToString, prms, AddressOf GetCZaiGokeiKamokuZandakaEx, dataVersion)
        End If

    End Function


    ' 2007/05/16 項目毎に値が移行されない為、追加
    ''' <summary>
    ''' [科目−残高情報取得]の内部SELECT処理を行う
    ''' </summary>
    ''' <param name="userContext">[IN]情報管理オブジェクト</param>
    ''' <param name="kiKbn">[IN]処理対象年度の一般か繰上か</param>
    ''' <param name="con">SQLコネクション(トランザクション使用時のみ)</param>
    ''' <param name="trans">SQLトランザクション(トランザクション使用時のみ)</param>
    ''' <param name="dataVersion">データバージョン(廃止)</param>
    ''' <returns>DataSet (CZaiKamokuZandakaData T_Zai_Kamoku の情報1レコード)</returns>
    ''' <remarks>[科目−残高情報取得]</remarks>
    Public Function SelectInfoFw2KanjoZandakaAndKoteihi(ByVal userContext As UserContextData, ByVal kiKbn As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = Nothing) As DataSet

        ' Account-level query like SelectInfoFw2KamokuZandaka, but each numbered group carries
        ' four more columns and the result goes into CZaiKamokuZandakaAndKoteihiData. HojoName,
        ' HojoShiyoKbn and SpaceHojoShiyoKbn are not selected here.
        Dim sql As New StringBuilder
        sql.Append("SELECT")
        sql.Append("    KamokuNaibuID, ")
        sql.Append("    HojoNaibuID, ")
        sql.Append("    KamokuCode, ")
        sql.Append("    KamokuCodeChar, ")
        sql.Append("    HojoCode, ")
        sql.Append("    KamokuHyojiName, ")
        sql.Append("    HojoHyojiName, ")
        sql.Append("    YosoKbn, ")
        sql.Append("    KariKashiKbn, ")
        sql.Append("    BSPLKbn, ")
        sql.Append("    TotalHyoKbn, ")
        sql.Append("    TotalLevelKbn, ")
        sql.Append("    TotalSeifuKbn, ")
        sql.Append("    ShukeisakiNaibuID, ")
        ' KishuZandaka closes 15 descriptive columns. Each of the thirteen groups now has eight
        ' columns, the usual four plus Koteihi, Hendohi, KoteihiRuikei and HendohiRuikei, so with
        ' a KessanNashi set and a plain set the query selects 15 + 2 × 13 × 8 = 223 columns.
        sql.Append("    KishuZandaka, ")
        sql.Append("    KarikataHasseiGaku1KessanNashi, ")
        sql.Append("    KashikataHasseiGaku1KessanNashi, ")
        sql.Append("    HasseiGaku1KessanNashi, ")
        sql.Append("    Zandaka1KessanNashi, ")
        ' The four extra columns of a group follow the Zandaka of the same number, so group n runs
        ' without a break from KarikataHasseiGaku n to HendohiRuikei n.
        sql.Append("    Koteihi1KessanNashi, ")
        sql.Append("    Hendohi1KessanNashi, ")
        sql.Append("    KoteihiRuikei1KessanNashi, ")
        sql.Append("    HendohiRuikei1KessanNashi, ")
        sql.Append("    KarikataHasseiGaku2KessanNashi, ")
        sql.Append("    KashikataHasseiGaku2KessanNashi, ")
        sql.Append("    HasseiGaku2KessanNashi, ")
        sql.Append("    Zandaka2KessanNashi, ")
        sql.Append("    Koteihi2KessanNashi, ")
        sql.Append("    Hendohi2KessanNashi, ")
        sql.Append("    KoteihiRuikei2KessanNashi, ")
        sql.Append("    HendohiRuikei2KessanNashi, ")
        sql.Append("    KarikataHasseiGaku3KessanNashi, ")
        sql.Append("    KashikataHasseiGaku3KessanNashi, ")
        sql.Append("    HasseiGaku3KessanNashi, ")
        sql.Append("    Zandaka3KessanNashi, ")
        sql.Append("    Koteihi3KessanNashi, ")
        sql.Append("    Hendohi3KessanNashi, ")
        sql.Append("    KoteihiRuikei3KessanNashi, ")
        sql.Append("    HendohiRuikei3KessanNashi, ")
        sql.Append("    KarikataHasseiGaku4KessanNashi, ")
        sql.Append("    KashikataHasseiGaku4KessanNashi, ")
        sql.Append("    HasseiGaku4KessanNashi, ")
        sql.Append("    Zandaka4KessanNashi, ")
        sql.Append("    Koteihi4KessanNashi, ")
        sql.Append("    Hendohi4KessanNashi, ")
        sql.Append("    KoteihiRuikei4KessanNashi, ")
        sql.Append("    HendohiRuikei4KessanNashi, ")
        sql.Append("    KarikataHasseiGaku5KessanNashi, ")
        sql.Append("    KashikataHasseiGaku5KessanNashi, ")
        sql.Append("    HasseiGaku5KessanNashi, ")
        sql.Append("    Zandaka5KessanNashi, ")
        sql.Append("    Koteihi5KessanNashi, ")
        sql.Append("    Hendohi5KessanNashi, ")
        sql.Append("    KoteihiRuikei5KessanNashi, ")
        sql.Append("    HendohiRuikei5KessanNashi, ")
        sql.Append("    KarikataHasseiGaku6KessanNashi, ")
        sql.Append("    KashikataHasseiGaku6KessanNashi, ")
        sql.Append("    HasseiGaku6KessanNashi, ")
        sql.Append("    Zandaka6KessanNashi, ")
        sql.Append("    Koteihi6KessanNashi, ")
        sql.Append("    Hendohi6KessanNashi, ")
        sql.Append("    KoteihiRuikei6KessanNashi, ")
        sql.Append("    HendohiRuikei6KessanNashi, ")
        sql.Append("    KarikataHasseiGaku7KessanNashi, ")
        sql.Append("    KashikataHasseiGaku7KessanNashi, ")
        sql.Append("    HasseiGaku7KessanNashi, ")
        sql.Append("    Zandaka7KessanNashi, ")
        sql.Append("    Koteihi7KessanNashi, ")
        sql.Append("    Hendohi7KessanNashi, ")
        sql.Append("    KoteihiRuikei7KessanNashi, ")
        sql.Append("    HendohiRuikei7KessanNashi, ")
        sql.Append("    KarikataHasseiGaku8KessanNashi, ")
        sql.Append("    KashikataHasseiGaku8KessanNashi, ")
        sql.Append("    HasseiGaku8KessanNashi, ")
        sql.Append("    Zandaka8KessanNashi, ")
        sql.Append("    Koteihi8KessanNashi, ")
        sql.Append("    Hendohi8KessanNashi, ")
        sql.Append("    KoteihiRuikei8KessanNashi, ")
        sql.Append("    HendohiRuikei8KessanNashi, ")
        sql.Append("    KarikataHasseiGaku9KessanNashi, ")
        sql.Append("    KashikataHasseiGaku9KessanNashi, ")
        sql.Append("    HasseiGaku9KessanNashi, ")
        sql.Append("    Zandaka9KessanNashi, ")
        sql.Append("    Koteihi9KessanNashi, ")
        sql.Append("    Hendohi9KessanNashi, ")
        sql.Append("    KoteihiRuikei9KessanNashi, ")
        sql.Append("    HendohiRuikei9KessanNashi, ")
        sql.Append("    KarikataHasseiGaku10KessanNashi, ")
        sql.Append("    KashikataHasseiGaku10KessanNashi, ")
        sql.Append("    HasseiGaku10KessanNashi, ")
        sql.Append("    Zandaka10KessanNashi, ")
        sql.Append("    Koteihi10KessanNashi, ")
        sql.Append("    Hendohi10KessanNashi, ")
        sql.Append("    KoteihiRuikei10KessanNashi, ")
        sql.Append("    HendohiRuikei10KessanNashi, ")
        sql.Append("    KarikataHasseiGaku11KessanNashi, ")
        sql.Append("    KashikataHasseiGaku11KessanNashi, ")
        sql.Append("    HasseiGaku11KessanNashi, ")
        sql.Append("    Zandaka11KessanNashi, ")
        sql.Append("    Koteihi11KessanNashi, ")
        sql.Append("    Hendohi11KessanNashi, ")
        sql.Append("    KoteihiRuikei11KessanNashi, ")
        sql.Append("    HendohiRuikei11KessanNashi, ")
        sql.Append("    KarikataHasseiGaku12KessanNashi, ")
        sql.Append("    KashikataHasseiGaku12KessanNashi, ")
        sql.Append("    HasseiGaku12KessanNashi, ")
        sql.Append("    Zandaka12KessanNashi, ")
        sql.Append("    Koteihi12KessanNashi, ")
        sql.Append("    Hendohi12KessanNashi, ")
        sql.Append("    KoteihiRuikei12KessanNashi, ")
        sql.Append("    HendohiRuikei12KessanNashi, ")
        sql.Append("    KarikataHasseiGaku13KessanNashi, ")
        sql.Append("    KashikataHasseiGaku13KessanNashi, ")
        sql.Append("    HasseiGaku13KessanNashi, ")
        sql.Append("    Zandaka13KessanNashi, ")
        sql.Append("    Koteihi13KessanNashi, ")
        sql.Append("    Hendohi13KessanNashi, ")
        sql.Append("    KoteihiRuikei13KessanNashi, ")
        sql.Append("    HendohiRuikei13KessanNashi, ")
        ' The plain set repeats the same eight-column layout, numbered again from 1.
        sql.Append("    KarikataHasseiGaku1, ")
        sql.Append("    KashikataHasseiGaku1, ")
        sql.Append("    HasseiGaku1, ")
        sql.Append("    Zandaka1, ")
        sql.Append("    Koteihi1, ")
        sql.Append("    Hendohi1, ")
        sql.Append("    KoteihiRuikei1, ")
        sql.Append("    HendohiRuikei1, ")
        sql.Append("    KarikataHasseiGaku2, ")
        sql.Append("    KashikataHasseiGaku2, ")
        sql.Append("    HasseiGaku2, ")
        sql.Append("    Zandaka2, ")
        sql.Append("    Koteihi2, ")
        sql.Append("    Hendohi2, ")
        sql.Append("    KoteihiRuikei2, ")
        sql.Append("    HendohiRuikei2, ")
        sql.Append("    KarikataHasseiGaku3, ")
        sql.Append("    KashikataHasseiGaku3, ")
        sql.Append("    HasseiGaku3, ")
        sql.Append("    Zandaka3, ")
        sql.Append("    Koteihi3, ")
        sql.Append("    Hendohi3, ")
        sql.Append("    KoteihiRuikei3, ")
        sql.Append("    HendohiRuikei3, ")
        sql.Append("    KarikataHasseiGaku4, ")
        sql.Append("    KashikataHasseiGaku4, ")
        sql.Append("    HasseiGaku4, ")
        sql.Append("    Zandaka4, ")
        sql.Append("    Koteihi4, ")
        sql.Append("    Hendohi4, ")
        sql.Append("    KoteihiRuikei4, ")
        sql.Append("    HendohiRuikei4, ")
        sql.Append("    KarikataHasseiGaku5, ")
        sql.Append("    KashikataHasseiGaku5, ")
        sql.Append("    HasseiGaku5, ")
        sql.Append("    Zandaka5, ")
        sql.Append("    Koteihi5, ")
        sql.Append("    Hendohi5, ")
        sql.Append("    KoteihiRuikei5, ")
        sql.Append("    HendohiRuikei5, ")
        sql.Append("    KarikataHasseiGaku6, ")
        sql.Append("    KashikataHasseiGaku6, ")
        sql.Append("    HasseiGaku6, ")
        sql.Append("    Zandaka6, ")
        sql.Append("    Koteihi6, ")
        sql.Append("    Hendohi6, ")
        sql.Append("    KoteihiRuikei6, ")
        sql.Append("    HendohiRuikei6, ")
        sql.Append("    KarikataHasseiGaku7, ")
        sql.Append("    KashikataHasseiGaku7, ")
        sql.Append("    HasseiGaku7, ")
        sql.Append("    Zandaka7, ")
        sql.Append("    Koteihi7, ")
        sql.Append("    Hendohi7, ")
        sql.Append("    KoteihiRuikei7, ")
        sql.Append("    HendohiRuikei7, ")
        sql.Append("    KarikataHasseiGaku8, ")
        sql.Append("    KashikataHasseiGaku8, ")
        sql.Append("    HasseiGaku8, ")
        sql.Append("    Zandaka8, ")
        sql.Append("    Koteihi8, ")
        sql.Append("    Hendohi8, ")
        sql.Append("    KoteihiRuikei8, ")
        sql.Append("    HendohiRuikei8, ")
        sql.Append("    KarikataHasseiGaku9, ")
        sql.Append("    KashikataHasseiGaku9, ")
        sql.Append("    HasseiGaku9, ")
        sql.Append("    Zandaka9, ")
        sql.Append("    Koteihi9, ")
        sql.Append("    Hendohi9, ")
        sql.Append("    KoteihiRuikei9, ")
        sql.Append("    HendohiRuikei9, ")
        sql.Append("    KarikataHasseiGaku10, ")
        sql.Append("    KashikataHasseiGaku10, ")
        sql.Append("    HasseiGaku10, ")
        sql.Append("    Zandaka10, ")
        sql.Append("    Koteihi10, ")
        sql.Append("    Hendohi10, ")
        sql.Append("    KoteihiRuikei10, ")
        sql.Append("    HendohiRuikei10, ")
        sql.Append("    KarikataHasseiGaku11, ")
        sql.Append("    KashikataHasseiGaku11, ")
        sql.Append("    HasseiGaku11, ")
        sql.Append("    Zandaka11, ")
        sql.Append("    Koteihi11, ")
        sql.Append("    Hendohi11, ")
        sql.Append("    KoteihiRuikei11, ")
        sql.Append("    HendohiRuikei11, ")
        sql.Append("    KarikataHasseiGaku12, ")
        sql.Append("    KashikataHasseiGaku12, ")
        sql.Append("    HasseiGaku12, ")
        sql.Append("    Zandaka12, ")
        sql.Append("    Koteihi12, ")
        sql.Append("    Hendohi12, ")
        sql.Append("    KoteihiRuikei12, ")
        sql.Append("    HendohiRuikei12, ")
        sql.Append("    KarikataHasseiGaku13, ")
        sql.Append("    KashikataHasseiGaku13, ")
        sql.Append("    HasseiGaku13, ")
        sql.Append("    Zandaka13, ")
        sql.Append("    Koteihi13, ")
        sql.Append("    Hendohi13, ")
        sql.Append("    KoteihiRuikei13, ")
        ' HendohiRuikei13 is the last column and takes no comma. As in the other queries, a column
        ' added after it needs a comma added here.
        sql.Append("    HendohiRuikei13 ")
        sql.Append("  FROM ")
        ' Three arguments, the same as the account query; there are no extra flags.
        sql.Append("    UF_ZaiFw2GetKanjoZandakaAndKoteihi(@JimushoID, @NaibuID, @KiKbn) ")
        sql.Append(" ORDER BY ")
        ' Sorts by KamokuCodeChar only, like the account query.
        sql.Append("    KamokuCodeChar ASC")

        'パラメータ設定
        Dim prms As New ParameterCollection
        prms.Add("@JimushoID", userContext.JimushoID)
        prms.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        prms.Add("@KiKbn", kiKbn)

        If con Is Nothing Then
            ' GetCZaiKamokuZandakaAndKoteihiData is used by this method alone.
            Return Me.ExecSelect(sql.ToString, prms, AddressOf GetCZaiKamokuZandakaAndKoteihiData, dataVersion)
        Else
            Return Me.ExecSelect(con, trans, sql.ToString, prms, AddressOf GetCZaiKamokuZandakaAndKoteihiData, dataVersion)
        End If

    End Function

    ''' <summary>
    ''' [合計科目−合計部門−残高情報取得]の内部SELECT処理を行う
    ''' </summary>
    ''' <param name="userContext">[IN]情報管理オブジェクト</param>
    ''' <param name="kiKbn">[IN]処理対象年度の一般か繰上か</param>
    ''' <param name="bumonNaibuID">[IN]部門内部IDの配列</param>
    ''' <param name="kessanShiwake">[IN]決算仕訳有無</param>
    ''' <param name="haifuFlg">[IN]配賦</param>
    ''' <param name="con">SQLコネクション(トランザクション使用時のみ)</param>
    ''' <param name="trans">SQLトランザクション(トランザクション使用時のみ)</param>
    ''' <param name="dataVersion">データバージョン(廃止)</param>
    ''' <returns>DataSet (CZaiBumonGokeiZandakaData)</returns>
    ''' <remarks>[関数　(決算区分:15)]</remarks>
    Public Function SelectInfoFw2GokeiBumonZandaka(ByVal userContext As UserContextData, _
                                                ByVal kiKbn As Integer, _
                                                ByVal bumonNaibuID As Integer(), _
                                                ByVal kessanShiwake As String, _
                                                ByVal haifuFlg As Boolean, _
                                                Optional ByVal con As SqlConnection = Nothing, _
                                                Optional ByVal trans As SqlTransaction = Nothing, _
                                                Optional ByVal dataVersion As Integer = Nothing) As DataSet

        'パラメータ設定            
        Dim prms As New ParameterCollection
        ' The parameters are filled before the SQL here, the reverse of the methods above. The
        ' order has no effect, because the SQL text is built without reading the collection.
        prms.Add("@JimushoID", userContext.JimushoID)
        prms.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        prms.Add("@KiKbn", kiKbn)
        ' kessanShiwake is a String and passes through unchanged.
        prms.Add("@KessanShiwake", kessanShiwake)
        ' The Boolean is mapped to a string rather than bound directly: False gives "0" and True
        ' gives "1".
        If Not haifuFlg Then
            prms.Add("@HaifuFlg", "0")
        Else
            prms.Add("@HaifuFlg", "1")
        End If


        ' The SQL is built only after the parameters. The department IDs do not go into the
        ' collection; they are written into the text further down.
        Dim sql As New StringBuilder

        sql.Append("SELECT")
        sql.Append("    BumonNaibuID, ")
        sql.Append("    BumonCode, ")
        ' KamokuKbn is selected, and nothing here filters on it. Every KamokuKbn value the
        ' function returns for the chosen departments comes back, and the sort below keeps the
        ' kinds apart.
        sql.Append("    KamokuKbn, ")
        sql.Append("    GokeiNaibuID, ")
        sql.Append("    GokeiCode, ")
        sql.Append("    GokeiCodeChar, ")
        sql.Append("    GokeiHyojiName, ")
        sql.Append("    HyoKbn, ")
        sql.Append("    LevelKbn, ")
        sql.Append("    SeifuKbn, ")
        sql.Append("    ShukeisakiNaibuID, ")
        sql.Append("    KarikataHasseiGaku1KessanNashi, ")
        sql.Append("    KashikataHasseiGaku1KessanNashi, ")
        sql.Append("    HasseiGaku1KessanNashi, ")
        sql.Append("    Zandaka1KessanNashi, ")
        ' Each numbered group has six columns here, the usual four plus HaifuHasseiGaku and
        ' HaifuRuikeiGaku. With 11 descriptive columns and no KishuZandaka, the query selects 11 +
        ' 2 × 13 × 6 = 167 columns.
        sql.Append("    HaifuHasseiGaku1KessanNashi, ")
        sql.Append("    HaifuRuikeiGaku1KessanNashi, ")
        sql.Append("    KarikataHasseiGaku2KessanNashi, ")
        sql.Append("    KashikataHasseiGaku2KessanNashi, ")
        sql.Append("    HasseiGaku2KessanNashi, ")
        sql.Append("    Zandaka2KessanNashi, ")
        sql.Append("    HaifuHasseiGaku2KessanNashi, ")
        sql.Append("    HaifuRuikeiGaku2KessanNashi, ")
        sql.Append("    KarikataHasseiGaku3KessanNashi, ")
        sql.Append("    KashikataHasseiGaku3KessanNashi, ")
        sql.Append("    HasseiGaku3KessanNashi, ")
        sql.Append("    Zandaka3KessanNashi, ")
        sql.Append("    HaifuHasseiGaku3KessanNashi, ")
        sql.Append("    HaifuRuikeiGaku3KessanNashi, ")
        sql.Append("    KarikataHasseiGaku4KessanNashi, ")
        sql.Append("    KashikataHasseiGaku4KessanNashi, ")
        sql.Append("    HasseiGaku4KessanNashi, ")
        sql.Append("    Zandaka4KessanNashi, ")
        sql.Append("    HaifuHasseiGaku4KessanNashi, ")
        sql.Append("    HaifuRuikeiGaku4KessanNashi, ")
        sql.Append("    KarikataHasseiGaku5KessanNashi, ")
        sql.Append("    KashikataHasseiGaku5KessanNashi, ")
        sql.Append("    HasseiGaku5KessanNashi, ")
        sql.Append("    Zandaka5KessanNashi, ")
        sql.Append("    HaifuHasseiGaku5KessanNashi, ")
        sql.Append("    HaifuRuikeiGaku5KessanNashi, ")
        sql.Append("    KarikataHasseiGaku6KessanNashi, ")
        sql.Append("    KashikataHasseiGaku6KessanNashi, ")
        sql.Append("    HasseiGaku6KessanNashi, ")
        sql.Append("    Zandaka6KessanNashi, ")
        sql.Append("    HaifuHasseiGaku6KessanNashi, ")
        sql.Append("    HaifuRuikeiGaku6KessanNashi, ")
        sql.Append("    KarikataHasseiGaku7KessanNashi, ")
        sql.Append("    KashikataHasseiGaku7KessanNashi, ")
        sql.Append("    HasseiGaku7KessanNashi, ")
        sql.Append("    Zandaka7KessanNashi, ")
        sql.Append("    HaifuHasseiGaku7KessanNashi, ")
        sql.Append("    HaifuRuikeiGaku7KessanNashi, ")
        sql.Append("    KarikataHasseiGaku8KessanNashi, ")
        sql.Append("    KashikataHasseiGaku8KessanNashi, ")
        sql.Append("    HasseiGaku8KessanNashi, ")
        sql.Append("    Zandaka8KessanNashi, ")
        sql.Append("    HaifuHasseiGaku8KessanNashi, ")
        sql.Append("    HaifuRuikeiGaku8KessanNashi, ")
        sql.Append("    KarikataHasseiGaku9KessanNashi, ")
        sql.Append("    KashikataHasseiGaku9KessanNashi, ")
        sql.Append("    HasseiGaku9KessanNashi, ")
        sql.Append("    Zandaka9KessanNashi, ")
        sql.Append("    HaifuHasseiGaku9KessanNashi, ")
        sql.Append("    HaifuRuikeiGaku9KessanNashi, ")
        sql.Append("    KarikataHasseiGaku10KessanNashi, ")
        sql.Append("    KashikataHasseiGaku10KessanNashi, ")
        sql.Append("    HasseiGaku10KessanNashi, ")
        sql.Append("    Zandaka10KessanNashi, ")
        sql.Append("    HaifuHasseiGaku10KessanNashi, ")
        sql.Append("    HaifuRuikeiGaku10KessanNashi, ")
        sql.Append("    KarikataHasseiGaku11KessanNashi, ")
        sql.Append("    KashikataHasseiGaku11KessanNashi, ")
        sql.Append("    HasseiGaku11KessanNashi, ")
        sql.Append("    Zandaka11KessanNashi, ")
        sql.Append("    HaifuHasseiGaku11KessanNashi, ")
        sql.Append("    HaifuRuikeiGaku11KessanNashi, ")
        sql.Append("    KarikataHasseiGaku12KessanNashi, ")
        sql.Append("    KashikataHasseiGaku12KessanNashi, ")
        sql.Append("    HasseiGaku12KessanNashi, ")
        sql.Append("    Zandaka12KessanNashi, ")
        sql.Append("    HaifuHasseiGaku12KessanNashi, ")
        sql.Append("    HaifuRuikeiGaku12KessanNashi, ")
        sql.Append("    KarikataHasseiGaku13KessanNashi, ")
        sql.Append("    KashikataHasseiGaku13KessanNashi, ")
        sql.Append("    HasseiGaku13KessanNashi, ")
        sql.Append("    Zandaka13KessanNashi, ")
        sql.Append("    HaifuHasseiGaku13KessanNashi, ")
        sql.Append("    HaifuRuikeiGaku13KessanNashi, ")
        ' The plain set follows with the same six-column groups.
        sql.Append("    KarikataHasseiGaku1, ")
        sql.Append("    KashikataHasseiGaku1, ")
        sql.Append("    HasseiGaku1, ")
        sql.Append("    Zandaka1, ")
        sql.Append("    HaifuHasseiGaku1, ")
        sql.Append("    HaifuRuikeiGaku1, ")
        sql.Append("    KarikataHasseiGaku2, ")
        sql.Append("    KashikataHasseiGaku2, ")
        sql.Append("    HasseiGaku2, ")
        sql.Append("    Zandaka2, ")
        sql.Append("    HaifuHasseiGaku2, ")
        sql.Append("    HaifuRuikeiGaku2, ")
        sql.Append("    KarikataHasseiGaku3, ")
        sql.Append("    KashikataHasseiGaku3, ")
        sql.Append("    HasseiGaku3, ")
        sql.Append("    Zandaka3, ")
        sql.Append("    HaifuHasseiGaku3, ")
        sql.Append("    HaifuRuikeiGaku3, ")
        sql.Append("    KarikataHasseiGaku4, ")
        sql.Append("    KashikataHasseiGaku4, ")
        sql.Append("    HasseiGaku4, ")
        sql.Append("    Zandaka4, ")
        sql.Append("    HaifuHasseiGaku4, ")
        sql.Append("    HaifuRuikeiGaku4, ")
        sql.Append("    KarikataHasseiGaku5, ")
        sql.Append("    KashikataHasseiGaku5, ")
        sql.Append("    HasseiGaku5, ")
        sql.Append("    Zandaka5, ")
        sql.Append("    HaifuHasseiGaku5, ")
        sql.Append("    HaifuRuikeiGaku5, ")
        sql.Append("    KarikataHasseiGaku6, ")
        sql.Append("    KashikataHasseiGaku6, ")
        sql.Append("    HasseiGaku6, ")
        sql.Append("    Zandaka6, ")
        sql.Append("    HaifuHasseiGaku6, ")
        sql.Append("    HaifuRuikeiGaku6, ")
        sql.Append("    KarikataHasseiGaku7, ")
        sql.Append("    KashikataHasseiGaku7, ")
        sql.Append("    HasseiGaku7, ")
        sql.Append("    Zandaka7, ")
        sql.Append("    HaifuHasseiGaku7, ")
        sql.Append("    HaifuRuikeiGaku7, ")
        sql.Append("    KarikataHasseiGaku8, ")
        sql.Append("    KashikataHasseiGaku8, ")
        sql.Append("    HasseiGaku8, ")
        sql.Append("    Zandaka8, ")
        sql.Append("    HaifuHasseiGaku8, ")
        sql.Append("    HaifuRuikeiGaku8, ")
        sql.Append("    KarikataHasseiGaku9, ")
        sql.Append("    KashikataHasseiGaku9, ")
        sql.Append("    HasseiGaku9, ")
        sql.Append("    Zandaka9, ")
        sql.Append("    HaifuHasseiGaku9, ")
        sql.Append("    HaifuRuikeiGaku9, ")
        sql.Append("    KarikataHasseiGaku10, ")
        sql.Append("    KashikataHasseiGaku10, ")
        sql.Append("    HasseiGaku10, ")
        sql.Append("    Zandaka10, ")
        sql.Append("    HaifuHasseiGaku10, ")
        sql.Append("    HaifuRuikeiGaku10, ")
        sql.Append("    KarikataHasseiGaku11, ")
        sql.Append("    KashikataHasseiGaku11, ")
        sql.Append("    HasseiGaku11, ")
        sql.Append("    Zandaka11, ")
        sql.Append("    HaifuHasseiGaku11, ")
        sql.Append("    HaifuRuikeiGaku11, ")
        sql.Append("    KarikataHasseiGaku12, ")
        sql.Append("    KashikataHasseiGaku12, ")
        sql.Append("    HasseiGaku12, ")
        sql.Append("    Zandaka12, ")
        sql.Append("    HaifuHasseiGaku12, ")
        sql.Append("    HaifuRuikeiGaku12, ")
        sql.Append("    KarikataHasseiGaku13, ")
        sql.Append("    KashikataHasseiGaku13, ")
        sql.Append("    HasseiGaku13, ")
        sql.Append("    Zandaka13, ")
        sql.Append("    HaifuHasseiGaku13, ")
        sql.Append("    HaifuRuikeiGaku13 ")
        sql.Append("  FROM ")
        ' Five arguments; @KessanShiwake and @HaifuFlg are bound by name to the entries added at
        ' the top of the method.
        sql.Append("    UF_ZaiFw2GetGokeiBumonZandaka(@JimushoID, @NaibuID, @KiKbn, @KessanShiwake, @HaifuFlg) ")
        sql.Append(" WHERE ")
        ' The department filter is written as literal text, not as a parameter. The ID list and
        ' the closing parenthesis are appended below.
        sql.Append("    BumonNaibuID IN (")
        ' The string starts empty, and being empty is how the loop tells the first ID from the
        ' rest.
        Dim bumonNaibuIDStr As String = String.Empty
        ' IDs are visited in array order, so the IN list keeps the caller's order; that order has
        ' no effect on which rows match.
        For Each num As Integer In bumonNaibuID
            ' A comma goes before every ID except the first. For {3, 7, 12} the string grows to
            ' "3", then "3,7", then "3,7,12", which gives "BumonNaibuID IN (3,7,12)".
            If Not bumonNaibuIDStr.Equals(String.Empty) Then
                bumonNaibuIDStr &= ","
            End If
            ' Each Integer becomes its decimal text. Duplicates such as {3, 3} give "3,3", which
            ' IN treats the same as "3", so no row is returned twice.
            bumonNaibuIDStr &= num.ToString()
        Next
        ' If bumonNaibuID is empty, the loop adds nothing and the text becomes "IN ()", which SQL
        ' Server rejects, so callers need at least one ID. If the array is Nothing, the For Each
        ' above throws before this line is reached.
        sql.Append(bumonNaibuIDStr & ")")
        sql.Append(" ORDER BY ")
        ' Rows are grouped by BumonCode. Within each department, rows with KamokuKbn '0' come
        ' before rows with '1'.
        sql.Append("    BumonCode ASC, KamokuKbn ASC, ")
        ' Within one department and one KamokuKbn, every row takes the same CASE branch, so the
        ' two CASE terms only break ties: '0' rows sort by GokeiCodeChar and '1' rows by
        ' GokeiCode. The term for the other kind is NULL for all those rows and changes nothing.
        ' Rows with any other KamokuKbn get NULL from both terms and have no defined order among
        ' themselves.
        sql.Append(" CASE WHEN KamokuKbn = '0' THEN GokeiCodeChar ELSE NULL END ,")
        sql.Append(" CASE WHEN KamokuKbn = '1' THEN GokeiCode ELSE NULL END")

        ' GetCZaiBumonGokeiZandaka is used by this method alone, and the connection test is the
        ' same as everywhere else.
        If con Is Nothing Then
            Return Me.ExecSelect(sql.ToString, prms, AddressOf GetCZaiBumonGokeiZandaka, dataVersion)
        Else
            Return Me.ExecSelect(con, trans, sql.ToString, prms, AddressOf GetCZaiBumonGokeiZandaka, dataVersion)
        End If

    End Function

    ''' <summary>
    ''' 配賦残高情報取得SQLを発行するSELECT処理を行う
    ''' </summary>
    ''' <param name="userContext">[IN]情報管理オブジェクト</param>
    ''' <param name="kiKbn">[IN]処理対象年度の一般か繰上か</param>
    ''' <param name="bumonNaibuID">[IN]部門内部IDの配列</param>
    ''' <param name="kessanShiwake">[IN]決算仕訳有無</param>
    ''' <param name="haifuFlg">[IN]配賦</param>
    ''' <param name="con">SQLコネクション(トランザクション使用時のみ)</param>
    ''' <param name="trans">SQLトランザクション(トランザクション使用時のみ)</param>
    ''' <param name="dataVersion">データバージョン(廃止)</param>
    ''' <returns>DataSet (CZaiBumonZandakaData)</returns>
    ''' <remarks>[関数　(決算区分:15)]</remarks>
    Public Function SelectInfoFw2BumonZandakaHaifu(ByVal userContext As UserContextData, _
                                                ByVal kiKbn As Integer, _
                                                ByVal bumonNaibuID As Integer(), _
                                                ByVal kessanShiwake As String, _
                                                ByVal haifuFlg As Boolean, _
                                                Optional ByVal con As SqlConnection = Nothing, _
                                                Optional ByVal trans As SqlTransaction = Nothing, _
                                                Optional ByVal dataVersion As Integer = Nothing) As DataSet

        'パラメータ設定            
        Dim prms As New ParameterCollection
        ' Same five parameters from the same sources as SelectInfoFw2GokeiBumonZandaka, including
        ' the mapping of haifuFlg to "0" or "1" below.
        prms.Add("@JimushoID", userContext.JimushoID)
        prms.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        prms.Add("@KiKbn", kiKbn)
        prms.Add("@KessanShiwake", kessanShiwake)
        If Not haifuFlg Then
            prms.Add("@HaifuFlg", "0")
        Else
            prms.Add("@HaifuFlg", "1")
        End If


        Dim sql As New StringBuilder

        ' Reads the same function as SelectInfoFw2GokeiBumonZandaka. It keeps only rows with
        ' KamokuKbn '0' and renames the Gokei columns so the result uses Kamoku names.
        sql.Append("SELECT")
        sql.Append("    BumonNaibuID, ")
        ' GokeiNaibuID, GokeiCode, GokeiCodeChar and GokeiHyojiName come out as KamokuNaibuID,
        ' KamokuCode, KamokuCodeChar and KamokuHyojiName; every other column keeps its name.
        sql.Append("    GokeiNaibuID AS KamokuNaibuID, ")
        sql.Append("    BumonCode, ")
        sql.Append("    GokeiCode AS KamokuCode, ")
        sql.Append("    GokeiCodeChar AS KamokuCodeChar, ")
        sql.Append("    GokeiHyojiName AS KamokuHyojiName, ")
        ' KariKashiKbn is selected here but not in SelectInfoFw2GokeiBumonZandaka, while KamokuKbn
        ' is left out. The count stays 11 + 156 = 167 columns.
        sql.Append("    KariKashiKbn, ")
        sql.Append("    HyoKbn, ")
        sql.Append("    LevelKbn, ")
        sql.Append("    SeifuKbn, ")
        sql.Append("    ShukeisakiNaibuID, ")
        sql.Append("    KarikataHasseiGaku1KessanNashi, ")
        sql.Append("    KashikataHasseiGaku1KessanNashi, ")
        sql.Append("    HasseiGaku1KessanNashi, ")
        sql.Append("    Zandaka1KessanNashi, ")
        sql.Append("    HaifuHasseiGaku1KessanNashi, ")
        sql.Append("    HaifuRuikeiGaku1KessanNashi, ")
        sql.Append("    KarikataHasseiGaku2KessanNashi, ")
        sql.Append("    KashikataHasseiGaku2KessanNashi, ")
        sql.Append("    HasseiGaku2KessanNashi, ")
        sql.Append("    Zandaka2KessanNashi, ")
        sql.Append("    HaifuHasseiGaku2KessanNashi, ")
        sql.Append("    HaifuRuikeiGaku2KessanNashi, ")
        sql.Append("    KarikataHasseiGaku3KessanNashi, ")
        sql.Append("    KashikataHasseiGaku3KessanNashi, ")
        sql.Append("    HasseiGaku3KessanNashi, ")
        sql.Append("    Zandaka3KessanNashi, ")
        sql.Append("    HaifuHasseiGaku3KessanNashi, ")
        sql.Append("    HaifuRuikeiGaku3KessanNashi, ")
        sql.Append("    KarikataHasseiGaku4KessanNashi, ")
        sql.Append("    KashikataHasseiGaku4KessanNashi, ")
        sql.Append("    HasseiGaku4KessanNashi, ")
        sql.Append("    Zandaka4KessanNashi, ")
        sql.Append("    HaifuHasseiGaku4KessanNashi, ")
        sql.Append("    HaifuRuikeiGaku4KessanNashi, ")
        sql.Append("    KarikataHasseiGaku5KessanNashi, ")
        sql.Append("    KashikataHasseiGaku5KessanNashi, ")
        sql.Append("    HasseiGaku5KessanNashi, ")
        sql.Append("    Zandaka5KessanNashi, ")
        sql.Append("    HaifuHasseiGaku5KessanNashi, ")
        sql.Append("    HaifuRuikeiGaku5KessanNashi, ")
        sql.Append("    KarikataHasseiGaku6KessanNashi, ")
        sql.Append("    KashikataHasseiGaku6KessanNashi, ")
        sql.Append("    HasseiGaku6KessanNashi, ")
        sql.Append("    Zandaka6KessanNashi, ")
        sql.Append("    HaifuHasseiGaku6KessanNashi, ")
        sql.Append("    HaifuRuikeiGaku6KessanNashi, ")
        sql.Append("    KarikataHasseiGaku7KessanNashi, ")
        sql.Append("    KashikataHasseiGaku7KessanNashi, ")
        sql.Append("    HasseiGaku7KessanNashi, ")
        sql.Append("    Zandaka7KessanNashi, ")
        sql.Append("    HaifuHasseiGaku7KessanNashi, ")
        sql.Append("    HaifuRuikeiGaku7KessanNashi, ")
        sql.Append("    KarikataHasseiGaku8KessanNashi, ")
        sql.Append("    KashikataHasseiGaku8KessanNashi, ")
        sql.Append("    HasseiGaku8KessanNashi, ")
        sql.Append("    Zandaka8KessanNashi, ")
        sql.Append("    HaifuHasseiGaku8KessanNashi, ")
        sql.Append("    HaifuRuikeiGaku8KessanNashi, ")
        sql.Append("    KarikataHasseiGaku9KessanNashi, ")
        sql.Append("    KashikataHasseiGaku9KessanNashi, ")
        sql.Append("    HasseiGaku9KessanNashi, ")
        sql.Append("    Zandaka9KessanNashi, ")
        sql.Append("    HaifuHasseiGaku9KessanNashi, ")
        sql.Append("    HaifuRuikeiGaku9KessanNashi, ")
        sql.Append("    KarikataHasseiGaku10KessanNashi, ")
        sql.Append("    KashikataHasseiGaku10KessanNashi, ")
        sql.Append("    HasseiGaku10KessanNashi, ")
        sql.Append("    Zandaka10KessanNashi, ")
        sql.Append("    HaifuHasseiGaku10KessanNashi, ")
        sql.Append("    HaifuRuikeiGaku10KessanNashi, ")
        sql.Append("    KarikataHasseiGaku11KessanNashi, ")
        sql.Append("    KashikataHasseiGaku11KessanNashi, ")
        sql.Append("    HasseiGaku11KessanNashi, ")
        sql.Append("    Zandaka11KessanNashi, ")
        sql.Append("    HaifuHasseiGaku11KessanNashi, ")
        sql.Append("    HaifuRuikeiGaku11KessanNashi, ")
        sql.Append("    KarikataHasseiGaku12KessanNashi, ")
        sql.Append("    KashikataHasseiGaku12KessanNashi, ")
        sql.Append("    HasseiGaku12KessanNashi, ")
        sql.Append("    Zandaka12KessanNashi, ")
        sql.Append("    HaifuHasseiGaku12KessanNashi, ")
        sql.Append("    HaifuRuikeiGaku12KessanNashi, ")
        sql.Append("    KarikataHasseiGaku13KessanNashi, ")
        sql.Append("    KashikataHasseiGaku13KessanNashi, ")
        sql.Append("    HasseiGaku13KessanNashi, ")
        sql.Append("    Zandaka13KessanNashi, ")
        sql.Append("    HaifuHasseiGaku13KessanNashi, ")
        sql.Append("    HaifuRuikeiGaku13KessanNashi, ")
        ' Plain set of six-column groups, as in the other department query.
        sql.Append("    KarikataHasseiGaku1, ")
        sql.Append("    KashikataHasseiGaku1, ")
        sql.Append("    HasseiGaku1, ")
        sql.Append("    Zandaka1, ")
        sql.Append("    HaifuHasseiGaku1, ")
        sql.Append("    HaifuRuikeiGaku1, ")
        sql.Append("    KarikataHasseiGaku2, ")
        sql.Append("    KashikataHasseiGaku2, ")
        sql.Append("    HasseiGaku2, ")
        sql.Append("    Zandaka2, ")
        sql.Append("    HaifuHasseiGaku2, ")
        sql.Append("    HaifuRuikeiGaku2, ")
        sql.Append("    KarikataHasseiGaku3, ")
        sql.Append("    KashikataHasseiGaku3, ")
        sql.Append("    HasseiGaku3, ")
        sql.Append("    Zandaka3, ")
        sql.Append("    HaifuHasseiGaku3, ")
        sql.Append("    HaifuRuikeiGaku3, ")
        sql.Append("    KarikataHasseiGaku4, ")
        sql.Append("    KashikataHasseiGaku4, ")
        sql.Append("    HasseiGaku4, ")
        sql.Append("    Zandaka4, ")
        sql.Append("    HaifuHasseiGaku4, ")
        sql.Append("    HaifuRuikeiGaku4, ")
        sql.Append("    KarikataHasseiGaku5, ")
        sql.Append("    KashikataHasseiGaku5, ")
        sql.Append("    HasseiGaku5, ")
        sql.Append("    Zandaka5, ")
        sql.Append("    HaifuHasseiGaku5, ")
        sql.Append("    HaifuRuikeiGaku5, ")
        sql.Append("    KarikataHasseiGaku6, ")
        sql.Append("    KashikataHasseiGaku6, ")
        sql.Append("    HasseiGaku6, ")
        sql.Append("    Zandaka6, ")
        sql.Append("    HaifuHasseiGaku6, ")
        sql.Append("    HaifuRuikeiGaku6, ")
        sql.Append("    KarikataHasseiGaku7, ")
        sql.Append("    KashikataHasseiGaku7, ")
        sql.Append("    HasseiGaku7, ")
        sql.Append("    Zandaka7, ")
        sql.Append("    HaifuHasseiGaku7, ")
        sql.Append("    HaifuRuikeiGaku7, ")
        sql.Append("    KarikataHasseiGaku8, ")
        sql.Append("    KashikataHasseiGaku8, ")
        sql.Append("    HasseiGaku8, ")
        sql.Append("    Zandaka8, ")
        sql.Append("    HaifuHasseiGaku8, ")
        sql.Append("    HaifuRuikeiGaku8, ")
        sql.Append("    KarikataHasseiGaku9, ")
        sql.Append("    KashikataHasseiGaku9, ")
        sql.Append("    HasseiGaku9, ")
        sql.Append("    Zandaka9, ")
        sql.Append("    HaifuHasseiGaku9, ")
        sql.Append("    HaifuRuikeiGaku9, ")
        sql.Append("    KarikataHasseiGaku10, ")
        sql.Append("    KashikataHasseiGaku10, ")
        sql.Append("    HasseiGaku10, ")
        sql.Append("    Zandaka10, ")
        sql.Append("    HaifuHasseiGaku10, ")
        sql.Append("    HaifuRuikeiGaku10, ")
        sql.Append("    KarikataHasseiGaku11, ")
        sql.Append("    KashikataHasseiGaku11, ")
        sql.Append("    HasseiGaku11, ")
        sql.Append("    Zandaka11, ")
        sql.Append("    HaifuHasseiGaku11, ")
        sql.Append("    HaifuRuikeiGaku11, ")
        sql.Append("    KarikataHasseiGaku12, ")
        sql.Append("    KashikataHasseiGaku12, ")
        sql.Append("    HasseiGaku12, ")
        sql.Append("    Zandaka12, ")
        sql.Append("    HaifuHasseiGaku12, ")
        sql.Append("    HaifuRuikeiGaku12, ")
        sql.Append("    KarikataHasseiGaku13, ")
        sql.Append("    KashikataHasseiGaku13, ")
        sql.Append("    HasseiGaku13, ")
        sql.Append("    Zandaka13, ")
        sql.Append("    HaifuHasseiGaku13, ")
        sql.Append("    HaifuRuikeiGaku13 ")
        sql.Append("  FROM ")
        ' Same function and the same five parameters as the other department query, so both start
        ' from the same source rows before filtering.
        sql.Append("    UF_ZaiFw2GetGokeiBumonZandaka(@JimushoID, @NaibuID, @KiKbn, @KessanShiwake, @HaifuFlg) ")
        sql.Append(" WHERE ")
        ' KamokuKbn serves only as a filter. Since only '0' rows pass, the renamed Kamoku columns
        ' hold values from those rows alone.
        sql.Append("    KamokuKbn = '0' ")
        ' The AND joins the department list to the KamokuKbn test. The list is built exactly as in
        ' SelectInfoFw2GokeiBumonZandaka, with the same outcome for an empty array or a Nothing
        ' array.
        sql.Append("    AND BumonNaibuID IN (")
        Dim bumonNaibuIDStr As String = String.Empty
        ' Same comma-joining loop: {5, 9} gives "5,9", and the first ID gets no comma before it.
        For Each num As Integer In bumonNaibuID
            If Not bumonNaibuIDStr.Equals(String.Empty) Then
                bumonNaibuIDStr &= ","
            End If
            bumonNaibuIDStr &= num.ToString()
        Next
        sql.Append(bumonNaibuIDStr & ")")
        sql.Append(" ORDER BY ")
        ' GokeiCodeChar still works as a sort key after the rename, because ORDER BY may refer to
        ' the function's own column. In the result the same values appear as KamokuCodeChar.
        sql.Append("    BumonCode ASC, GokeiCodeChar ASC ")


        ' The connection test is the same as in every other public method: only con decides the
        ' overload.
        If con Is Nothing Then
            ' GetCZaiBumonZandakaData is used by this method alone.
            Return Me.ExecSelect(sql.ToString, prms, AddressOf GetCZaiBumonZandakaData, dataVersion)
        Else
            Return Me.ExecSelect(con, trans, sql.ToString, prms, AddressOf GetCZaiBumonZandakaData, dataVersion)
        End If

    End Function
#End Region

#End Region

#Region "内部関数"

    ''' <summary>CZaiKamokuZandakaData型のDataSetを直接生成する</summary>
    ''' <returns>生成したDataSetオブジェクト</returns>
    ''' <remarks>パックのDataSet管理ファイルから、DataSetを生成する場合に使用する</remarks>
    Private Function GetCZaiKamokuZandaka() As DataSet
        ' Creates a new instance on every call, so no DataSet is shared between two queries or
        ' carried over to a later one.
        Dim ds As New CZaiKamokuZandakaData
        ' With CaseSensitive set to True, string comparisons inside the DataSet's tables (Select
        ' filters, sorting and unique constraints) distinguish case, and tables that do not set
        ' their own value follow it. A filter KamokuCodeChar = 'a' then does not match a row
        ' holding 'A'.
        ds.CaseSensitive = True
        Return ds
    End Function

    ''' <summary>CZaiGokeiKamokuZandakaData型のDataSetを直接生成する</summary>
    ''' <returns>生成したDataSetオブジェクト</returns>
    ''' <remarks>パックのDataSet管理ファイルから、DataSetを生成する場合に使用する</remarks>
    Private Function GetCZaiGokeiKamokuZandaka() As DataSet
        ' Used only by SelectInfoFw2GokeiKamokuZandaka. It is built like the other factories: a
        ' new, case-sensitive instance on each call.
        Dim ds As New CZaiGokeiKamokuZandakaData
        ds.CaseSensitive = True
        Return ds
    End Function

    ''' <summary>CZaiGokeiKamokuZandakaExData型のDataSetを直接生成する</summary>
    ''' <returns>生成したDataSetオブジェクト</returns>
    ''' <remarks>パックのDataSet管理ファイルから、DataSetを生成する場合に使用する</remarks>
    Private Function GetCZaiGokeiKamokuZandakaEx() As DataSet
        ' Used only by SelectInfoFw2GokeiKamokuZandakaEx, whose SELECT * query takes its column
        ' set from the function rather than from a list in this class.
        Dim ds As New CZaiGokeiKamokuZandakaExData
        ds.CaseSensitive = True
        Return ds
    End Function

    ''' <summary>CZaiKamokuZandakaAndKoteihiData型のDataSetを直接生成する</summary>
    ''' <returns>生成したDataSetオブジェクト</returns>
    ''' <remarks>パックのDataSet管理ファイルから、DataSetを生成する場合に使用する</remarks>
    Private Function GetCZaiKamokuZandakaAndKoteihiData() As DataSet
        ' Used only by SelectInfoFw2KanjoZandakaAndKoteihi, the 223-column query with eight
        ' columns per numbered group.
        Dim ds As New CZaiKamokuZandakaAndKoteihiData
        ds.CaseSensitive = True
        Return ds
    End Function

    ''' <summary>CZaiBumonGokeiZandakaData型のDataSetを直接生成する</summary>
    ''' <returns>生成したDataSetオブジェクト</returns>
    ''' <remarks>パックのDataSet管理ファイルから、DataSetを生成する場合に使用する</remarks>
    Private Function GetCZaiBumonGokeiZandaka() As DataSet
        ' Used only by SelectInfoFw2GokeiBumonZandaka, whose rows keep the Gokei column names and
        ' include KamokuKbn.
        Dim ds As New CZaiBumonGokeiZandakaData
        ds.CaseSensitive = True
        Return ds
    End Function

    ''' <summary>CZaiBumonZandakaData型のDataSetを直接生成する</summary>
    ''' <returns>生成したDataSetオブジェクト</returns>
    ''' <remarks>パックのDataSet管理ファイルから、DataSetを生成する場合に使用する</remarks>
    Private Function GetCZaiBumonZandakaData() As DataSet
        ' Used only by SelectInfoFw2BumonZandakaHaifu, whose query renames the Gokei columns to
        ' Kamoku names and keeps only KamokuKbn '0' rows.
        Dim ds As New CZaiBumonZandakaData
        ds.CaseSensitive = True
        Return ds
    End Function

#End Region

End Class
