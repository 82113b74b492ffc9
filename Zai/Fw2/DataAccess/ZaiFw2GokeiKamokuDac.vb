' Lists the active total accounts of the signed-in user's office and client as a typed dataset,
' pairing each account with one chosen department's BumonNaibuID and BumonCode when that
' department's info row exists; every balance and amount column comes back null. Each public query
' builds its SQL text and binds the office and client from the user context and the department
' from the caller. It then calls whichever of two ExecSelect overloads matches whether a
' connection was supplied. Both queries pass the same private factory, which creates a fresh
' case-sensitive CZaiBumonGokeiZandakaShukeiData for the result. The second query differs only in
' keeping accounts flagged for department use, so for the same inputs its rows are a subset of the
' first query's rows.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

''' <summary>
''' 財務２局勘定科目情報管理テーブル用データアクセスクラス
''' </summary>
''' <remarks>
''' 変更履歴
''' Version:0.1(2018/08/16)
''' </remarks>
<ClassVersion("1.2.0")>
Public Class ZaiFw2GokeiKamokuDac
    Inherits ZaiGokeiKamokuDac

#Region "メソッド"
#Region "決算残高情報"
#Region "決算残高情報(部門情報含む管理予算管理費目)"
    ''' <summary>
    ''' 決算残高情報(部門情報含む管理予算管理費目)を取得します。
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキストデータ</param>
    ''' <param name="zandakaBumonNaibuID"><para>残高部門内部ID</para>
    ''' <para>0:部門なし</para></param>
    ''' <param name="con">SQL接続情報</param>
    ''' <param name="trans">SQLトランザクション情報</param>
    ''' <param name="DataVersion">DataSetバージョン</param>
    ''' <returns>データセット</returns>
    ''' <remarks>
    ''' 変更履歴
    ''' </remarks>
    Public Function SelectInfoFw2BumonZandakaJoin(ByVal userContext As Framework.Data.UserContextData,
                                                            ByVal zandakaBumonNaibuID As Integer,
                                                            Optional ByVal con As SqlClient.SqlConnection = Nothing,
                                                            Optional ByVal trans As SqlClient.SqlTransaction = Nothing,
                                                            Optional ByVal DataVersion As Integer = 0) As DataSet

        ' Accounts come only from M_ZaiGokeiKamoku, limited to the user's office, the client and
        ' ShiyoKbn '1'. The left join adds department columns but never drops an account, though
        ' two info rows matching the same keys would list each account twice. All 156 amount
        ' columns are literal nulls, so the database supplies only account and department fields.
        ' Rows sort by HyoKbn, then LevelKbn, GokeiNaibuID and SeifuKbn, all ascending. For
        ' example, an account with HyoKbn 1 and LevelKbn 3 comes before one with HyoKbn 2 and
        ' LevelKbn 1, because HyoKbn is compared first.
        Dim condition As String = "select " &
                                    "info.BumonNaibuID," &
                                    "info.BumonCode," &
                                    "gokei.GokeiNaibuID," &
                                    "gokei.GokeiCode," &
                                    "gokei.GokeiCodeChar," &
                                    "gokei.HyojiName as GokeiHyojiName," &
                                    "gokei.HyoKbn," &
                                    "gokei.LevelKbn," &
                                    "gokei.SeifuKbn," &
                                    "gokei.ShukeisakiNaibuID," &
                                    "null as KarikataHasseiGaku1KessanNashi," &
                                    "null as KashikataHasseiGaku1KessanNashi," &
                                    "null as HasseiGaku1KessanNashi," &
                                    "null as Zandaka1KessanNashi," &
                                    "null as HaifuHasseiGaku1KessanNashi," &
                                    "null as HaifuRuikeiGaku1KessanNashi," &
                                    "null as KarikataHasseiGaku2KessanNashi," &
                                    "null as KashikataHasseiGaku2KessanNashi," &
                                    "null as HasseiGaku2KessanNashi," &
                                    "null as Zandaka2KessanNashi," &
                                    "null as HaifuHasseiGaku2KessanNashi," &
                                    "null as HaifuRuikeiGaku2KessanNashi," &
                                    "null as KarikataHasseiGaku3KessanNashi," &
                                    "null as KashikataHasseiGaku3KessanNashi," &
                                    "null as HasseiGaku3KessanNashi," &
                                    "null as Zandaka3KessanNashi," &
                                    "null as HaifuHasseiGaku3KessanNashi," &
                                    "null as HaifuRuikeiGaku3KessanNashi," &
                                    "null as KarikataHasseiGaku4KessanNashi," &
                                    "null as KashikataHasseiGaku4KessanNashi," &
                                    "null as HasseiGaku4KessanNashi," &
                                    "null as Zandaka4KessanNashi," &
                                    "null as HaifuHasseiGaku4KessanNashi," &
                                    "null as HaifuRuikeiGaku4KessanNashi," &
                                    "null as KarikataHasseiGaku5KessanNashi," &
                                    "null as KashikataHasseiGaku5KessanNashi," &
                                    "null as HasseiGaku5KessanNashi," &
                                    "null as Zandaka5KessanNashi," &
                                    "null as HaifuHasseiGaku5KessanNashi," &
                                    "null as HaifuRuikeiGaku5KessanNashi," &
                                    "null as KarikataHasseiGaku6KessanNashi," &
                                    "null as KashikataHasseiGaku6KessanNashi," &
                                    "null as HasseiGaku6KessanNashi," &
                                    "null as Zandaka6KessanNashi," &
                                    "null as HaifuHasseiGaku6KessanNashi," &
                                    "null as HaifuRuikeiGaku6KessanNashi," &
                                    "null as KarikataHasseiGaku7KessanNashi," &
                                    "null as KashikataHasseiGaku7KessanNashi," &
                                    "null as HasseiGaku7KessanNashi," &
                                    "null as Zandaka7KessanNashi," &
                                    "null as HaifuHasseiGaku7KessanNashi," &
                                    "null as HaifuRuikeiGaku7KessanNashi," &
                                    "null as KarikataHasseiGaku8KessanNashi," &
                                    "null as KashikataHasseiGaku8KessanNashi," &
                                    "null as HasseiGaku8KessanNashi," &
                                    "null as Zandaka8KessanNashi," &
                                    "null as HaifuHasseiGaku8KessanNashi," &
                                    "null as HaifuRuikeiGaku8KessanNashi," &
                                    "null as KarikataHasseiGaku9KessanNashi," &
                                    "null as KashikataHasseiGaku9KessanNashi," &
                                    "null as HasseiGaku9KessanNashi," &
                                    "null as Zandaka9KessanNashi," &
                                    "null as HaifuHasseiGaku9KessanNashi," &
                                    "null as HaifuRuikeiGaku9KessanNashi," &
                                    "null as KarikataHasseiGaku10KessanNashi," &
                                    "null as KashikataHasseiGaku10KessanNashi," &
                                    "null as HasseiGaku10KessanNashi," &
                                    "null as Zandaka10KessanNashi," &
                                    "null as HaifuHasseiGaku10KessanNashi," &
                                    "null as HaifuRuikeiGaku10KessanNashi," &
                                    "null as KarikataHasseiGaku11KessanNashi," &
                                    "null as KashikataHasseiGaku11KessanNashi," &
                                    "null as HasseiGaku11KessanNashi," &
                                    "null as Zandaka11KessanNashi," &
                                    "null as HaifuHasseiGaku11KessanNashi," &
                                    "null as HaifuRuikeiGaku11KessanNashi," &
                                    "null as KarikataHasseiGaku12KessanNashi," &
                                    "null as KashikataHasseiGaku12KessanNashi," &
                                    "null as HasseiGaku12KessanNashi," &
                                    "null as Zandaka12KessanNashi," &
                                    "null as HaifuHasseiGaku12KessanNashi," &
                                    "null as HaifuRuikeiGaku12KessanNashi," &
                                    "null as KarikataHasseiGaku13KessanNashi," &
                                    "null as KashikataHasseiGaku13KessanNashi," &
                                    "null as HasseiGaku13KessanNashi," &
                                    "null as Zandaka13KessanNashi," &
                                    "null as HaifuHasseiGaku13KessanNashi," &
                                    "null as HaifuRuikeiGaku13KessanNashi," &
                                    "null as KarikataHasseiGaku1," &
                                    "null as KashikataHasseiGaku1," &
                                    "null as HasseiGaku1," &
                                    "null as Zandaka1," &
                                    "null as HaifuHasseiGaku1," &
                                    "null as HaifuRuikeiGaku1," &
                                    "null as KarikataHasseiGaku2," &
                                    "null as KashikataHasseiGaku2," &
                                    "null as HasseiGaku2," &
                                    "null as Zandaka2," &
                                    "null as HaifuHasseiGaku2," &
                                    "null as HaifuRuikeiGaku2," &
                                    "null as KarikataHasseiGaku3," &
                                    "null as KashikataHasseiGaku3," &
                                    "null as HasseiGaku3," &
                                    "null as Zandaka3," &
                                    "null as HaifuHasseiGaku3," &
                                    "null as HaifuRuikeiGaku3," &
                                    "null as KarikataHasseiGaku4," &
                                    "null as KashikataHasseiGaku4," &
                                    "null as HasseiGaku4," &
                                    "null as Zandaka4," &
                                    "null as HaifuHasseiGaku4," &
                                    "null as HaifuRuikeiGaku4," &
                                    "null as KarikataHasseiGaku5," &
                                    "null as KashikataHasseiGaku5," &
                                    "null as HasseiGaku5," &
                                    "null as Zandaka5," &
                                    "null as HaifuHasseiGaku5," &
                                    "null as HaifuRuikeiGaku5," &
                                    "null as KarikataHasseiGaku6," &
                                    "null as KashikataHasseiGaku6," &
                                    "null as HasseiGaku6," &
                                    "null as Zandaka6," &
                                    "null as HaifuHasseiGku6," &
                                    "null as HaifuRuikeiGaku6," &
                                    "null as KarikataHasseiGaku7," &
                                    "null as KashikataHasseiGaku7," &
                                    "null as HasseiGaku7," &
                                    "null as Zandaka7," &
                                    "null as HaifuHasseiGaku7," &
                                    "null as HaifuRuikeiGaku7," &
                                    "null as KarikataHasseiGaku8," &
                                    "null as KashikataHasseiGaku8," &
                                    "null as HasseiGaku8," &
                                    "null as Zandaka8," &
                                    "null as HaifuHasseiGaku8," &
                                    "null as HaifuRuikeiGaku8," &
                                    "null as KarikataHasseiGaku9," &
                                    "null as KashikataHasseiGaku9," &
                                    "null as HasseiGaku9," &
                                    "null as Zandaka9," &
                                    "null as HaifuHasseiGaku9," &
                                    "null as HaifuRuikeiGaku9," &
                                    "null as KarikataHasseiGaku10," &
                                    "null as KashikataHasseiGaku10," &
                                    "null as HasseiGaku10," &
                                    "null as Zandaka10," &
                                    "null as HaifuHasseiGaku10," &
                                    "null as HaifuRuikeiGaku10," &
                                    "null as KarikataHasseiGaku11," &
                                    "null as KashikataHasseiGaku11," &
                                    "null as HasseiGaku11," &
                                    "null as Zandaka11," &
                                    "null as HaifuHasseiGaku11," &
                                    "null as HaifuRuikeiGaku11," &
                                    "null as KarikataHasseiGaku12," &
                                    "null as KashikataHasseiGaku12," &
                                    "null as HasseiGaku12," &
                                    "null as Zandaka12," &
                                    "null as HaifuHasseiGaku12," &
                                    "null as HaifuRuikeiGaku12," &
                                    "null as KarikataHasseiGaku13," &
                                    "null as KashikataHasseiGaku13," &
                                    "null as HasseiGaku13," &
                                    "null as Zandaka13," &
                                    "null as HaifuHasseiGaku13," &
                                    "null as HaifuRuikeiGaku13 " &
                                    "from M_ZaiGokeiKamoku gokei " &
                                    "left outer join M_CmmZaiKomonsakiBumonInfo info on " &
                                    "info.JimushoID = gokei.JimushoID " &
                                    "and info.NaibuID = gokei.NaibuID " &
                                    "and info.BumonNaibuID = @BumonNaibuID " &
                                    "where " &
                                    "gokei.JimushoID = @JimushoID " &
                                    "and gokei.NaibuID = @NaibuID " &
                                    "and gokei.ShiyoKbn = '1' " &
                                    "order by gokei.HyoKbn asc,gokei.LevelKbn asc,gokei.GokeiNaibuID asc,gokei.SeifuKbn asc"

        ' The office and client come only from the user context, never from the caller, so
        ' results stay limited to the signed-in client. userContext and userContext.Komonsaki
        ' must not be Nothing, or reading them throws NullReferenceException before any query
        ' runs.
        Dim param As New Framework.DataAccess.DacBase.ParameterCollection
        ' @JimushoID appears once, in the WHERE clause. The join then compares info.JimushoID with
        ' gokei.JimushoID, so the department row is held to the same office without a second
        ' parameter. The name must match the placeholder in condition exactly, because SQL Server
        ' rejects a statement that uses an undeclared variable.
        param.Add("@JimushoID", userContext.JimushoID)
        ' @NaibuID likewise filters the accounts directly and reaches the department table only
        ' through info.NaibuID = gokei.NaibuID. Because of this, a department row that belongs to
        ' another client under the same office can never join.
        param.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        ' @BumonNaibuID is used only in the join condition. It decides which department info
        ' row joins, but it never limits which accounts are returned. The documented 0 for no
        ' department still returns the full account list, with null department columns
        ' whenever no info row carries BumonNaibuID 0.
        param.Add("@BumonNaibuID", zandakaBumonNaibuID)

        ' trans is passed on only together with con, so a transaction given without a
        ' connection is not used by either call. When con is given, the statement runs on that
        ' connection with trans, which may itself be Nothing.
        If con Is Nothing Then
            ' Both branches pass the same factory, GetCZaiGokeiBumonZandakaInfo, so either
            ' path yields the same dataset type, CZaiBumonGokeiZandakaShukeiData.
            Return (ExecSelect(condition, param, AddressOf GetCZaiGokeiBumonZandakaInfo, DataVersion))
        Else
            ' Same statement, parameters and factory as the branch above; only the connection
            ' and transaction differ. Keep the two calls in step when editing either one.
            Return (ExecSelect(con, trans, condition, param, AddressOf GetCZaiGokeiBumonZandakaInfo, DataVersion))
        End If

    End Function

#End Region

#Region "決算残高情報(部門情報含む管理予算管理費目)(部門合わせ集計用)"
    ''' <summary>
    ''' 決算残高情報(部門情報含む管理予算管理費目)(部門合わせ集計用)を取得します。
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキストデータ</param>
    ''' <param name="zandakaBumonNaibuID"><para>残高部門内部ID</para>
    ''' <para>0:部門なし</para></param>
    ''' <param name="con">SQL接続情報</param>
    ''' <param name="trans">SQLトランザクション情報</param>
    ''' <param name="DataVersion">DataSetバージョン</param>
    ''' <returns>データセット</returns>
    ''' <remarks>
    ''' 変更履歴
    ''' </remarks>
    Public Function SelectInfoFw2BumonGokeiZandakaShukeiJoin(ByVal userContext As Framework.Data.UserContextData,
                                                            ByVal zandakaBumonNaibuID As Integer,
                                                            Optional ByVal con As SqlClient.SqlConnection = Nothing,
                                                            Optional ByVal trans As SqlClient.SqlTransaction = Nothing,
                                                            Optional ByVal DataVersion As Integer = 0) As DataSet

        ' Same statement as SelectInfoFw2BumonZandakaJoin with one extra filter: only accounts
        ' with BumonShiyoKbn = 1 are returned, so accounts not marked for department use are
        ' left out of the department aggregation. The left join behaves as above, so a missing
        ' department still returns the accounts with null department columns. Both methods
        ' build their result with the same factory and dataset type. Keep the selected columns
        ' and aliases, including the 156 null amount columns, and the ORDER BY identical
        ' between them.
        Dim condition As String = "select " &
                                    "info.BumonNaibuID," &
                                    "info.BumonCode," &
                                    "gokei.GokeiNaibuID," &
                                    "gokei.GokeiCode," &
                                    "gokei.GokeiCodeChar," &
                                    "gokei.HyojiName as GokeiHyojiName," &
                                    "gokei.HyoKbn," &
                                    "gokei.LevelKbn," &
                                    "gokei.SeifuKbn," &
                                    "gokei.ShukeisakiNaibuID," &
                                    "null as KarikataHasseiGaku1KessanNashi," &
                                    "null as KashikataHasseiGaku1KessanNashi," &
                                    "null as HasseiGaku1KessanNashi," &
                                    "null as Zandaka1KessanNashi," &
                                    "null as HaifuHasseiGaku1KessanNashi," &
                                    "null as HaifuRuikeiGaku1KessanNashi," &
                                    "null as KarikataHasseiGaku2KessanNashi," &
                                    "null as KashikataHasseiGaku2KessanNashi," &
                                    "null as HasseiGaku2KessanNashi," &
                                    "null as Zandaka2KessanNashi," &
                                    "null as HaifuHasseiGaku2KessanNashi," &
                                    "null as HaifuRuikeiGaku2KessanNashi," &
                                    "null as KarikataHasseiGaku3KessanNashi," &
                                    "null as KashikataHasseiGaku3KessanNashi," &
                                    "null as HasseiGaku3KessanNashi," &
                                    "null as Zandaka3KessanNashi," &
                                    "null as HaifuHasseiGaku3KessanNashi," &
                                    "null as HaifuRuikeiGaku3KessanNashi," &
                                    "null as KarikataHasseiGaku4KessanNashi," &
                                    "null as KashikataHasseiGaku4KessanNashi," &
                                    "null as HasseiGaku4KessanNashi," &
                                    "null as Zandaka4KessanNashi," &
                                    "null as HaifuHasseiGaku4KessanNashi," &
                                    "null as HaifuRuikeiGaku4KessanNashi," &
                                    "null as KarikataHasseiGaku5KessanNashi," &
                                    "null as KashikataHasseiGaku5KessanNashi," &
                                    "null as HasseiGaku5KessanNashi," &
                                    "null as Zandaka5KessanNashi," &
                                    "null as HaifuHasseiGaku5KessanNashi," &
                                    "null as HaifuRuikeiGaku5KessanNashi," &
                                    "null as KarikataHasseiGaku6KessanNashi," &
                                    "null as KashikataHasseiGaku6KessanNashi," &
                                    "null as HasseiGaku6KessanNashi," &
                                    "null as Zandaka6KessanNashi," &
                                    "null as HaifuHasseiGaku6KessanNashi," &
                                    "null as HaifuRuikeiGaku6KessanNashi," &
                                    "null as KarikataHasseiGaku7KessanNashi," &
                                    "null as KashikataHasseiGaku7KessanNashi," &
                                    "null as HasseiGaku7KessanNashi," &
                                    "null as Zandaka7KessanNashi," &
                                    "null as HaifuHasseiGaku7KessanNashi," &
                                    "null as HaifuRuikeiGaku7KessanNashi," &
                                    "null as KarikataHasseiGaku8KessanNashi," &
                                    "null as KashikataHasseiGaku8KessanNashi," &
                                    "null as HasseiGaku8KessanNashi," &
                                    "null as Zandaka8KessanNashi," &
                                    "null as HaifuHasseiGaku8KessanNashi," &
                                    "null as HaifuRuikeiGaku8KessanNashi," &
                                    "null as KarikataHasseiGaku9KessanNashi," &
                                    "null as KashikataHasseiGaku9KessanNashi," &
                                    "null as HasseiGaku9KessanNashi," &
                                    "null as Zandaka9KessanNashi," &
                                    "null as HaifuHasseiGaku9KessanNashi," &
                                    "null as HaifuRuikeiGaku9KessanNashi," &
                                    "null as KarikataHasseiGaku10KessanNashi," &
                                    "null as KashikataHasseiGaku10KessanNashi," &
                                    "null as HasseiGaku10KessanNashi," &
                                    "null as Zandaka10KessanNashi," &
                                    "null as HaifuHasseiGaku10KessanNashi," &
                                    "null as HaifuRuikeiGaku10KessanNashi," &
                                    "null as KarikataHasseiGaku11KessanNashi," &
                                    "null as KashikataHasseiGaku11KessanNashi," &
                                    "null as HasseiGaku11KessanNashi," &
                                    "null as Zandaka11KessanNashi," &
                                    "null as HaifuHasseiGaku11KessanNashi," &
                                    "null as HaifuRuikeiGaku11KessanNashi," &
                                    "null as KarikataHasseiGaku12KessanNashi," &
                                    "null as KashikataHasseiGaku12KessanNashi," &
                                    "null as HasseiGaku12KessanNashi," &
                                    "null as Zandaka12KessanNashi," &
                                    "null as HaifuHasseiGaku12KessanNashi," &
                                    "null as HaifuRuikeiGaku12KessanNashi," &
                                    "null as KarikataHasseiGaku13KessanNashi," &
                                    "null as KashikataHasseiGaku13KessanNashi," &
                                    "null as HasseiGaku13KessanNashi," &
                                    "null as Zandaka13KessanNashi," &
                                    "null as HaifuHasseiGaku13KessanNashi," &
                                    "null as HaifuRuikeiGaku13KessanNashi," &
                                    "null as KarikataHasseiGaku1," &
                                    "null as KashikataHasseiGaku1," &
                                    "null as HasseiGaku1," &
                                    "null as Zandaka1," &
                                    "null as HaifuHasseiGaku1," &
                                    "null as HaifuRuikeiGaku1," &
                                    "null as KarikataHasseiGaku2," &
                                    "null as KashikataHasseiGaku2," &
                                    "null as HasseiGaku2," &
                                    "null as Zandaka2," &
                                    "null as HaifuHasseiGaku2," &
                                    "null as HaifuRuikeiGaku2," &
                                    "null as KarikataHasseiGaku3," &
                                    "null as KashikataHasseiGaku3," &
                                    "null as HasseiGaku3," &
                                    "null as Zandaka3," &
                                    "null as HaifuHasseiGaku3," &
                                    "null as HaifuRuikeiGaku3," &
                                    "null as KarikataHasseiGaku4," &
                                    "null as KashikataHasseiGaku4," &
                                    "null as HasseiGaku4," &
                                    "null as Zandaka4," &
                                    "null as HaifuHasseiGaku4," &
                                    "null as HaifuRuikeiGaku4," &
                                    "null as KarikataHasseiGaku5," &
                                    "null as KashikataHasseiGaku5," &
                                    "null as HasseiGaku5," &
                                    "null as Zandaka5," &
                                    "null as HaifuHasseiGaku5," &
                                    "null as HaifuRuikeiGaku5," &
                                    "null as KarikataHasseiGaku6," &
                                    "null as KashikataHasseiGaku6," &
                                    "null as HasseiGaku6," &
                                    "null as Zandaka6," &
                                    "null as HaifuHasseiGku6," &
                                    "null as HaifuRuikeiGaku6," &
                                    "null as KarikataHasseiGaku7," &
                                    "null as KashikataHasseiGaku7," &
                                    "null as HasseiGaku7," &
                                    "null as Zandaka7," &
                                    "null as HaifuHasseiGaku7," &
                                    "null as HaifuRuikeiGaku7," &
                                    "null as KarikataHasseiGaku8," &
                                    "null as KashikataHasseiGaku8," &
                                    "null as HasseiGaku8," &
                                    "null as Zandaka8," &
                                    "null as HaifuHasseiGaku8," &
                                    "null as HaifuRuikeiGaku8," &
                                    "null as KarikataHasseiGaku9," &
                                    "null as KashikataHasseiGaku9," &
                                    "null as HasseiGaku9," &
                                    "null as Zandaka9," &
                                    "null as HaifuHasseiGaku9," &
                                    "null as HaifuRuikeiGaku9," &
                                    "null as KarikataHasseiGaku10," &
                                    "null as KashikataHasseiGaku10," &
                                    "null as HasseiGaku10," &
                                    "null as Zandaka10," &
                                    "null as HaifuHasseiGaku10," &
                                    "null as HaifuRuikeiGaku10," &
                                    "null as KarikataHasseiGaku11," &
                                    "null as KashikataHasseiGaku11," &
                                    "null as HasseiGaku11," &
                                    "null as Zandaka11," &
                                    "null as HaifuHasseiGaku11," &
                                    "null as HaifuRuikeiGaku11," &
                                    "null as KarikataHasseiGaku12," &
                                    "null as KashikataHasseiGaku12," &
                                    "null as HasseiGaku12," &
                                    "null as Zandaka12," &
                                    "null as HaifuHasseiGaku12," &
                                    "null as HaifuRuikeiGaku12," &
                                    "null as KarikataHasseiGaku13," &
                                    "null as KashikataHasseiGaku13," &
                                    "null as HasseiGaku13," &
                                    "null as Zandaka13," &
                                    "null as HaifuHasseiGaku13," &
                                    "null as HaifuRuikeiGaku13 " &
                                    "from M_ZaiGokeiKamoku gokei " &
                                    "left outer join M_CmmZaiKomonsakiBumonInfo info on " &
                                    "info.JimushoID = gokei.JimushoID " &
                                    "and info.NaibuID = gokei.NaibuID " &
                                    "and info.BumonNaibuID = @BumonNaibuID " &
                                    "where " &
                                    "gokei.JimushoID = @JimushoID " &
                                    "and gokei.NaibuID = @NaibuID " &
                                    "and gokei.ShiyoKbn = '1' " &
                                    "and gokei.BumonShiyoKbn = 1 " &
                                    "order by gokei.HyoKbn asc,gokei.LevelKbn asc,gokei.GokeiNaibuID asc,gokei.SeifuKbn asc"

        ' The office and client again come only from the user context. The caller chooses only
        ' the department, which affects the joined department columns and not the account
        ' filter.
        Dim param As New Framework.DataAccess.DacBase.ParameterCollection
        ' These are bound exactly as in SelectInfoFw2BumonZandakaJoin, and the two statements
        ' share placeholder names. Adding a placeholder to this statement therefore means adding
        ' its parameter here as well, or execution fails.
        param.Add("@JimushoID", userContext.JimushoID)
        ' With the extra BumonShiyoKbn filter, the accounts returned here are always a subset of
        ' those the first method returns for the same user context. Note that ShiyoKbn is compared
        ' with the character literal '1', while BumonShiyoKbn is compared with the number 1.
        param.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        ' Suppose zandakaBumonNaibuID is 5 and exactly one info row for department 5 exists under
        ' the same office and client. Then each account passing the filters comes back once, with
        ' BumonNaibuID 5 and that row's BumonCode. If no such row exists, the account comes back
        ' once with both department columns null.
        param.Add("@BumonNaibuID", zandakaBumonNaibuID)

        ' As above, trans takes effect only when con is given; without a connection the
        ' overload taking neither is called.
        If con Is Nothing Then
            ' ExecSelect receives the factory as a delegate rather than a built dataset, and its
            ' return value is passed straight back. Nothing here catches exceptions, so any
            ' exception from ExecSelect reaches the caller unchanged.
            Return (ExecSelect(condition, param, AddressOf GetCZaiGokeiBumonZandakaInfo, DataVersion))
        Else
            ' This method neither opens nor closes con, and it neither commits nor rolls back
            ' trans. The state of the caller's connection and transaction is therefore left
            ' exactly as the caller manages it.
            Return (ExecSelect(con, trans, condition, param, AddressOf GetCZaiGokeiBumonZandakaInfo, DataVersion))
        End If

    End Function
#End Region

    ''' <summary>
    ''' 決算残高情報の新しいDataSetを取得(大蔵→財務失敗時用)
    ''' </summary>
    ''' <returns>取得時に最適なDataSet</returns>
    ''' <remarks></remarks>
    Private Function GetCZaiGokeiBumonZandakaInfo() As DataSet
        ' A new typed dataset is built on every call, so results of separate calls never share
        ' tables or rows.
        Dim ds As DataSet = New CZaiBumonGokeiZandakaShukeiData()
        ' Set before any rows are loaded, this makes string comparisons in the dataset's
        ' tables case-sensitive, covering Select filters, sorting and unique constraints. For
        ' example, a filter GokeiCodeChar = 'ab' will not match a row holding 'AB', and two
        ' keys that differ only in case can coexist without a constraint error.
        ds.CaseSensitive = True
        ' The dataset is returned as the base DataSet type, so code that needs the typed tables of
        ' CZaiBumonGokeiZandakaShukeiData must cast. The factory takes no arguments and reads no
        ' state, so both query methods get containers built the same way.
        Return ds
    End Function
#End Region

#End Region

End Class
