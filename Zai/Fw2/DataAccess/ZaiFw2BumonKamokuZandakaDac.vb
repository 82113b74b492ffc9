' Reads and deletes rows of M_ZaiBumonKamokuZandaka, adding to what ZaiBumonKamokuZandakaDac
' inherits. Rows can be deleted by Kikbn, by one department, by a list of departments, or by a
' department and KiKbn together. Rows can be counted for a department or for an account, and the
' result of UF_ZaiFw2GetBumonHaifuCalc can be loaded into a typed dataset. Each public method
' builds a parameterized SQL string with a StringBuilder and a ParameterCollection, then passes it
' to the base class ExecDelete, ExecScalar or ExecSelect. The overload is chosen by whether the
' caller supplied a connection. The class holds no state between calls, so the methods can be
' called in any order.
Imports System.Text
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports System.Data.SqlClient

''' <summary>
''' 資(Fw2)-DAC-48:M_ZaiBumonKamokuZandaka:部門勘定残高
''' </summary>
<ClassVersion("11.0.0")>
Public Class ZaiFw2BumonKamokuZandakaDac
    Inherits ZaiBumonKamokuZandakaDac

#Region "削除(DELETE)"
    ''' <summary>
    ''' 資(Fw2)-DAC-48-1:M_ZaiBumonKamokuZandaka:部門勘定残高の指定した起算日区分の情報を削除する
    ''' </summary>
    ''' <param name="userContext">利用者コンテクスト</param>
    ''' <param name="kikbn">起算日区分</param>
    ''' <param name="con">コネクション(デフォルト：Nothing)</param>
    ''' <param name="trans">トランザクション(デフォルト：Nothing)</param>
    ''' <param name="DataVersion">Data version(デフォルト：0)</param>
    ''' <returns>処理件数</returns>
    ''' <remarks>
    ''' </remarks>
    Public Function DeleteInfoFw2Kikbn(userContext As UserContextData, kikbn As Integer, Optional con As SqlConnection = Nothing,
                                       Optional trans As SqlTransaction = Nothing, Optional DataVersion As Integer = 0) As Integer

        ' The office and client keys come from userContext (JimushoID and Komonsaki.NaibuID), not
        ' from separate arguments. Every row of that client whose Kikbn matches is removed,
        ' whatever its department or account.
        Dim sql As New StringBuilder
        sql.Append("DELETE ")
        sql.Append("FROM  M_ZaiBumonKamokuZandaka ")
        sql.Append("WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) AND (Kikbn = @Kikbn)")

        ' The SQL is turned into a string once here and reused by both execution branches below.
        Dim strSQL As String = sql.ToString
        ' The placeholder names added here must match the @ names in the WHERE text above. Values
        ' are passed as parameters and never spliced into the SQL string.
        Dim prm As New ParameterCollection
        prm.Add("@JimushoID", userContext.JimushoID)
        prm.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        prm.Add("@Kikbn", kikbn)

        ' Without a connection, the base overload that takes no connection runs the statement.
        ' With one, the statement runs on the caller's connection and trans, so the delete takes
        ' part in the caller's unit of work. trans is passed as given, even when it is Nothing.
        If con Is Nothing Then
            Return ExecDelete(strSQL, prm, DataVersion)
        Else
            Return ExecDelete(con, trans, strSQL, prm, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' 資(Fw2)-DAC-48-5:M_ZaiBumonKamokuZandaka:部門勘定残高の指定した情報を削除する
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="bumonNaibuID">部門内部ID</param>
    ''' <param name="con">コネクション(デフォルト：Nothing)</param>
    ''' <param name="trans">トランザクション(デフォルト：Nothing)</param>
    ''' <param name="DataVersion">Data version(デフォルト：0)</param>
    ''' <returns>処理件数</returns>
    ''' <remarks>
    ''' </remarks>
    Public Function DeleteInfoFw2BumonNaibuID(jimushoID As String, naibuID As Integer, bumonNaibuID As Integer, Optional con As SqlConnection = Nothing,
                                              Optional trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = Nothing) As Integer
        ' Removes all rows of one department for the given office and client, across every Kikbn
        ' and account. The optional DataVersion is declared "= Nothing", which for an Integer is
        ' 0, the same default the other methods use.
        Dim sql As New StringBuilder
        sql.Append("DELETE ")
        sql.Append("FROM M_ZaiBumonKamokuZandaka ")
        sql.Append("WHERE ")
        sql.Append("JimushoID = @jimushoID AND ")
        sql.Append("NaibuID = @naibuID AND ")
        sql.Append("BumonNaibuID = @BumonNaibuID")

        ' JimushoID is a String while the two internal IDs are Integers, matching the parameter
        ' types of the signature.
        Dim prm As New ParameterCollection
        prm.Add("@jimushoID", jimushoID)
        prm.Add("@naibuID", naibuID)
        prm.Add("@BumonNaibuID", bumonNaibuID)

        ' ToString is called separately in each branch; only one branch runs, so the SQL is built
        ' into a string once per call.
        If con Is Nothing Then
            Return ExecDelete(sql.ToString, prm, DataVersion)
        Else
            Return ExecDelete(con, trans, sql.ToString, prm, DataVersion)
        End If

    End Function


    ''' <summary>
    ''' 資(Fw2)-DAC-48-6:M_ZaiBumonKamokuZandaka:部門勘定残高の指定した情報を削除する（一括）
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="bumonNaibuIDList">部門内部IDリスト</param>
    ''' <param name="con">コネクション(デフォルト：Nothing)</param>
    ''' <param name="trans">トランザクション(デフォルト：Nothing)</param>
    ''' <param name="dataVersion">Data version(デフォルト：0)</param>
    ''' <returns>処理件数</returns>
    ''' <remarks>
    ''' </remarks>
    Public Function DeleteInfoFw2BumonNaibuIDIkkatsu(jimushoID As String, naibuID As Integer, bumonNaibuIDList As List(Of String),
                                              Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing,
                                              Optional ByVal dataVersion As Integer = 0) As Integer
        ' Creates one numbered placeholder per list element, so each department ID becomes its own
        ' bound parameter instead of literal text.
        Dim inParams As New List(Of String)
        For idx As Integer = 0 To bumonNaibuIDList.Count - 1
            inParams.Add("@BumonNaibuID" & idx)
        Next

        Dim strSQL As New StringBuilder
        strSQL.Append("DELETE ")
        strSQL.Append("FROM M_ZaiBumonKamokuZandaka ")
        strSQL.Append("WHERE ")
        strSQL.Append("JimushoID = @jimushoID AND ")
        strSQL.Append("NaibuID = @naibuID AND ")
        ' String.Join puts commas between the placeholders. For a two-element list the clause
        ' reads "BumonNaibuID IN(@BumonNaibuID0,@BumonNaibuID1)".
        strSQL.AppendFormat("BumonNaibuID IN({0})", String.Join(",", inParams.ToArray))

        Dim prm As New ParameterCollection
        prm.Add("@jimushoID", jimushoID)
        prm.Add("@naibuID", naibuID)
        ' Uses the same index sequence as the placeholder loop, so @BumonNaibuID0 carries element
        ' 0, @BumonNaibuID1 element 1, and so on. The list holds Strings, and each is bound as it
        ' stands.
        For idx As Integer = 0 To bumonNaibuIDList.Count - 1
            prm.Add("@BumonNaibuID" & idx, bumonNaibuIDList(idx))
        Next

        ' The return value is the base class delete result for the whole IN list at once, not a
        ' count per department.
        If con Is Nothing Then
            Return ExecDelete(strSQL.ToString, prm, dataVersion)
        Else
            Return ExecDelete(con, trans, strSQL.ToString, prm, dataVersion)
        End If
    End Function


    ''' <summary>
    ''' 資(Fw2)-DAC-48-6:M_ZaiBumonKamokuZandaka:部門勘定残高の指定した情報を削除する
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="bumonNaibuID">部門内部ID</param>
    ''' <param name="kiKbn">起算日区分</param>
    ''' <param name="con">コネクション(デフォルト：Nothing)</param>
    ''' <param name="trans">トランザクション(デフォルト：Nothing)</param>
    ''' <param name="DataVersion">Data version(デフォルト：0)</param>
    ''' <returns>処理件数</returns>
    ''' <remarks>
    ''' </remarks>
    Public Function DeleteInfoFw2BumonNaibuIDKiKbn(jimushoID As String, naibuID As Integer,
                                                   bumonNaibuID As Integer, kikbn As Integer,
                                                   Optional con As SqlConnection = Nothing,
                                                   Optional trans As SqlTransaction = Nothing,
                                                   Optional ByVal DataVersion As Integer = Nothing) As Integer
        ' Narrows the single-department delete to one KiKbn, so rows of the same department under
        ' other KiKbn values are kept.
        Dim sql As New StringBuilder
        sql.Append("DELETE ")
        sql.Append("FROM M_ZaiBumonKamokuZandaka ")
        sql.Append("WHERE ")
        sql.Append("JimushoID = @jimushoID AND ")
        sql.Append("NaibuID = @naibuID AND ")
        sql.Append("BumonNaibuID = @BumonNaibuID AND ")
        ' This is the last condition, so the trailing space only pads the end of the statement.
        sql.Append("KiKbn = @KiKbn ")

        ' @KiKbn is bound from the Integer argument kikbn.
        Dim prm As New ParameterCollection
        prm.Add("@jimushoID", jimushoID)
        prm.Add("@naibuID", naibuID)
        prm.Add("@BumonNaibuID", bumonNaibuID)
        prm.Add("@KiKbn", kikbn)

        ' Same connection choice as the other delete methods: the caller's connection and trans
        ' when con is set, otherwise the base overload without them.
        If con Is Nothing Then
            Return ExecDelete(sql.ToString, prm, DataVersion)
        Else
            Return ExecDelete(con, trans, sql.ToString, prm, DataVersion)
        End If

    End Function
#End Region

#Region "抽出(SELECT)"


    ''' <summary>
    ''' 資(Fw2)-DAC-48-15:M_ZaiBumonKamokuZandaka:部門勘定残高に部門に対する勘定残高が登録されているかチェックする
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="bumonNaibuID">部門内部ID</param>
    ''' <param name="con">コネクション(デフォルト：Nothing)</param>
    ''' <param name="trans">トランザクション(デフォルト：Nothing)</param>
    ''' <param name="dataVersion">Data version(デフォルト：0)</param>
    ''' <returns>件数</returns>
    ''' <remarks>
    ''' </remarks>
    Public Function SelectInfoFw2ChkBumon(jimushoID As String, naibuID As Integer, bumonNaibuID As Integer,
                                          Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing,
                                          Optional ByVal dataVersion As Integer = 0) As Integer
        ' Counts a department's rows for the given office and client, limited to KiKbn 0 or 1. A
        ' result of 0 means the department has no balance rows under either value.
        Dim prm As New ParameterCollection
        Dim strSQL As New StringBuilder
        strSQL.Append("SELECT COUNT(*) ")
        strSQL.Append("FROM M_ZaiBumonKamokuZandaka ")
        strSQL.Append("WHERE JimushoID = @JimushoID ")
        strSQL.Append("AND ")
        strSQL.Append("NaibuID = @NaibuID ")
        strSQL.Append("AND ")
        strSQL.Append("BumonNaibuID = @BumonNaibuID ")
        strSQL.Append("AND ")
        ' KiKbn is compared with the string literals '1' and '0' inside parentheses. The
        ' parentheses keep the OR from escaping the AND conditions before it.
        strSQL.Append("(KiKbn = '1' OR KiKbn = '0')")
        prm.Add("@JimushoID", jimushoID)
        prm.Add("@NaibuID", naibuID)
        prm.Add("@BumonNaibuID", bumonNaibuID)

        ' COUNT(*) with no GROUP BY always yields one row, so ExecScalar returns a number that
        ' CInt turns into the Integer result, 0 when nothing matches.
        If con Is Nothing Then
            Return CInt(ExecScalar(strSQL.ToString, prm, dataVersion))
        Else
            Return CInt(ExecScalar(con, trans, strSQL.ToString, prm, dataVersion))
        End If

    End Function


    ''' <summary>
    ''' 資(Fw2)-DAC-48-10:M_ZaiBumonKamokuZandaka:部門勘定残高に勘定に対する残高が登録されているか件数を取得する()
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="kamokuNaibuID">科目内部ID</param>
    ''' <param name="con">コネクション(デフォルト：Nothing)</param>
    ''' <param name="trans">トランザクション(デフォルト：Nothing)</param>
    ''' <param name="dataVersion">Data version(デフォルト：0)</param>
    ''' <returns>件数</returns>
    ''' <remarks>
    ''' </remarks>
    Public Function SelectInfoFw2BumonKamokuZandaka(jimushoID As String, naibuID As Integer, kamokuNaibuID As Integer,
                                          Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing,
                                          Optional ByVal dataVersion As Integer = 0) As Integer

        ' Counts every row that references the account for this office and client, across all
        ' departments and KiKbn values. The caller can compare the result with 0 to see whether
        ' the account is in use.
        Dim prm As New ParameterCollection
        Dim strSQL As New StringBuilder
        strSQL.Append("SELECT COUNT(*) ")
        strSQL.Append("FROM M_ZaiBumonKamokuZandaka ")
        strSQL.Append("WHERE JimushoID = @JimushoID ")
        strSQL.Append("AND ")
        strSQL.Append("NaibuID = @NaibuID ")
        strSQL.Append("AND ")
        ' This query has no KiKbn filter, unlike SelectInfoFw2ChkBumon, so rows of every KiKbn are
        ' counted.
        strSQL.Append("KamokuNaibuID = @KamokuNaibuID ")
        prm.Add("@JimushoID", jimushoID)
        prm.Add("@NaibuID", naibuID)
        prm.Add("@KamokuNaibuID", kamokuNaibuID)

        ' The scalar COUNT(*) result is converted with CInt, as in the department check above.
        If con Is Nothing Then
            Return CInt(ExecScalar(strSQL.ToString, prm, dataVersion))
        Else
            Return CInt(ExecScalar(con, trans, strSQL.ToString, prm, dataVersion))
        End If
    End Function


    ''' <summary>
    ''' 資(Fw2)-DAC-48-12:M_ZaiBumonKamokuZandaka:部門勘定残高の共通費配賦計算結果を取得する
    ''' </summary>
    ''' <param name="userContext">利用者コンテクスト</param>
    ''' <param name="kiKbn">起算日区分</param>
    ''' <param name="kessanShiwake">決算仕訳有無区分</param>
    ''' <param name="con">コネクション(デフォルト：Nothing)</param>
    ''' <param name="trans">トランザクション(デフォルト：Nothing)</param>
    ''' <param name="dataVersion">データバージョン番号</param>
    ''' <returns>データセット</returns>
    ''' <remarks>
    ''' </remarks>
    Public Function SelectInfoFw2BumonHaifuCalc(userContext As UserContextData, kiKbn As Integer, kessanShiwake As String,
                                              Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing,
                                              Optional ByVal dataVersion As Integer = 0) As System.Data.DataSet

        ' Reads rows from UF_ZaiFw2GetBumonHaifuCalc. Each row carries twelve key and attribute
        ' columns followed by thirteen periods of six amount columns, in two sets: the KessanNashi
        ' set first and then the plain set, 168 columns in all.
        Dim strSQL As New StringBuilder
        ' The column lines below each start with spaces, so "SELECT" needs no trailing space.
        strSQL.Append("SELECT")
        strSQL.Append("    KyotsuhiBumonNaibuID, ")
        strSQL.Append("    BumonNaibuID, ")
        strSQL.Append("    KamokuNaibuID, ")
        strSQL.Append("    BumonCode, ")
        strSQL.Append("    KamokuCode, ")
        strSQL.Append("    KamokuCodeChar, ")
        strSQL.Append("    KamokuHyojiName, ")
        strSQL.Append("    KariKashiKbn, ")
        strSQL.Append("    HyoKbn, ")
        strSQL.Append("    LevelKbn, ")
        strSQL.Append("    SeifuKbn, ")
        strSQL.Append("    ShukeisakiNaibuID, ")
        ' KessanNashi set: for each period 1 to 13, in order, the debit occurrence, credit
        ' occurrence, occurrence, balance, allocation occurrence and allocation running total.
        strSQL.Append("    KarikataHasseiGaku1KessanNashi, ")
        strSQL.Append("    KashikataHasseiGaku1KessanNashi, ")
        strSQL.Append("    HasseiGaku1KessanNashi, ")
        strSQL.Append("    Zandaka1KessanNashi, ")
        strSQL.Append("    HaifuHasseiGaku1KessanNashi, ")
        strSQL.Append("    HaifuRuikeiGaku1KessanNashi, ")
        strSQL.Append("    KarikataHasseiGaku2KessanNashi, ")
        strSQL.Append("    KashikataHasseiGaku2KessanNashi, ")
        strSQL.Append("    HasseiGaku2KessanNashi, ")
        strSQL.Append("    Zandaka2KessanNashi, ")
        strSQL.Append("    HaifuHasseiGaku2KessanNashi, ")
        strSQL.Append("    HaifuRuikeiGaku2KessanNashi, ")
        strSQL.Append("    KarikataHasseiGaku3KessanNashi, ")
        strSQL.Append("    KashikataHasseiGaku3KessanNashi, ")
        strSQL.Append("    HasseiGaku3KessanNashi, ")
        strSQL.Append("    Zandaka3KessanNashi, ")
        strSQL.Append("    HaifuHasseiGaku3KessanNashi, ")
        strSQL.Append("    HaifuRuikeiGaku3KessanNashi, ")
        strSQL.Append("    KarikataHasseiGaku4KessanNashi, ")
        strSQL.Append("    KashikataHasseiGaku4KessanNashi, ")
        strSQL.Append("    HasseiGaku4KessanNashi, ")
        strSQL.Append("    Zandaka4KessanNashi, ")
        strSQL.Append("    HaifuHasseiGaku4KessanNashi, ")
        strSQL.Append("    HaifuRuikeiGaku4KessanNashi, ")
        strSQL.Append("    KarikataHasseiGaku5KessanNashi, ")
        strSQL.Append("    KashikataHasseiGaku5KessanNashi, ")
        strSQL.Append("    HasseiGaku5KessanNashi, ")
        strSQL.Append("    Zandaka5KessanNashi, ")
        strSQL.Append("    HaifuHasseiGaku5KessanNashi, ")
        strSQL.Append("    HaifuRuikeiGaku5KessanNashi, ")
        strSQL.Append("    KarikataHasseiGaku6KessanNashi, ")
        strSQL.Append("    KashikataHasseiGaku6KessanNashi, ")
        strSQL.Append("    HasseiGaku6KessanNashi, ")
        strSQL.Append("    Zandaka6KessanNashi, ")
        strSQL.Append("    HaifuHasseiGaku6KessanNashi, ")
        strSQL.Append("    HaifuRuikeiGaku6KessanNashi, ")
        strSQL.Append("    KarikataHasseiGaku7KessanNashi, ")
        strSQL.Append("    KashikataHasseiGaku7KessanNashi, ")
        strSQL.Append("    HasseiGaku7KessanNashi, ")
        strSQL.Append("    Zandaka7KessanNashi, ")
        strSQL.Append("    HaifuHasseiGaku7KessanNashi, ")
        strSQL.Append("    HaifuRuikeiGaku7KessanNashi, ")
        strSQL.Append("    KarikataHasseiGaku8KessanNashi, ")
        strSQL.Append("    KashikataHasseiGaku8KessanNashi, ")
        strSQL.Append("    HasseiGaku8KessanNashi, ")
        strSQL.Append("    Zandaka8KessanNashi, ")
        strSQL.Append("    HaifuHasseiGaku8KessanNashi, ")
        strSQL.Append("    HaifuRuikeiGaku8KessanNashi, ")
        strSQL.Append("    KarikataHasseiGaku9KessanNashi, ")
        strSQL.Append("    KashikataHasseiGaku9KessanNashi, ")
        strSQL.Append("    HasseiGaku9KessanNashi, ")
        strSQL.Append("    Zandaka9KessanNashi, ")
        strSQL.Append("    HaifuHasseiGaku9KessanNashi, ")
        strSQL.Append("    HaifuRuikeiGaku9KessanNashi, ")
        strSQL.Append("    KarikataHasseiGaku10KessanNashi, ")
        strSQL.Append("    KashikataHasseiGaku10KessanNashi, ")
        strSQL.Append("    HasseiGaku10KessanNashi, ")
        strSQL.Append("    Zandaka10KessanNashi, ")
        strSQL.Append("    HaifuHasseiGaku10KessanNashi, ")
        strSQL.Append("    HaifuRuikeiGaku10KessanNashi, ")
        strSQL.Append("    KarikataHasseiGaku11KessanNashi, ")
        strSQL.Append("    KashikataHasseiGaku11KessanNashi, ")
        strSQL.Append("    HasseiGaku11KessanNashi, ")
        strSQL.Append("    Zandaka11KessanNashi, ")
        strSQL.Append("    HaifuHasseiGaku11KessanNashi, ")
        strSQL.Append("    HaifuRuikeiGaku11KessanNashi, ")
        strSQL.Append("    KarikataHasseiGaku12KessanNashi, ")
        strSQL.Append("    KashikataHasseiGaku12KessanNashi, ")
        strSQL.Append("    HasseiGaku12KessanNashi, ")
        strSQL.Append("    Zandaka12KessanNashi, ")
        strSQL.Append("    HaifuHasseiGaku12KessanNashi, ")
        strSQL.Append("    HaifuRuikeiGaku12KessanNashi, ")
        strSQL.Append("    KarikataHasseiGaku13KessanNashi, ")
        strSQL.Append("    KashikataHasseiGaku13KessanNashi, ")
        strSQL.Append("    HasseiGaku13KessanNashi, ")
        strSQL.Append("    Zandaka13KessanNashi, ")
        strSQL.Append("    HaifuHasseiGaku13KessanNashi, ")
        strSQL.Append("    HaifuRuikeiGaku13KessanNashi, ")
        ' Plain set: the same six amounts per period 1 to 13, in the same order as the KessanNashi
        ' set.
        strSQL.Append("    KarikataHasseiGaku1, ")
        strSQL.Append("    KashikataHasseiGaku1, ")
        strSQL.Append("    HasseiGaku1, ")
        strSQL.Append("    Zandaka1, ")
        strSQL.Append("    HaifuHasseiGaku1, ")
        strSQL.Append("    HaifuRuikeiGaku1, ")
        strSQL.Append("    KarikataHasseiGaku2, ")
        strSQL.Append("    KashikataHasseiGaku2, ")
        strSQL.Append("    HasseiGaku2, ")
        strSQL.Append("    Zandaka2, ")
        strSQL.Append("    HaifuHasseiGaku2, ")
        strSQL.Append("    HaifuRuikeiGaku2, ")
        strSQL.Append("    KarikataHasseiGaku3, ")
        strSQL.Append("    KashikataHasseiGaku3, ")
        strSQL.Append("    HasseiGaku3, ")
        strSQL.Append("    Zandaka3, ")
        strSQL.Append("    HaifuHasseiGaku3, ")
        strSQL.Append("    HaifuRuikeiGaku3, ")
        strSQL.Append("    KarikataHasseiGaku4, ")
        strSQL.Append("    KashikataHasseiGaku4, ")
        strSQL.Append("    HasseiGaku4, ")
        strSQL.Append("    Zandaka4, ")
        strSQL.Append("    HaifuHasseiGaku4, ")
        strSQL.Append("    HaifuRuikeiGaku4, ")
        strSQL.Append("    KarikataHasseiGaku5, ")
        strSQL.Append("    KashikataHasseiGaku5, ")
        strSQL.Append("    HasseiGaku5, ")
        strSQL.Append("    Zandaka5, ")
        strSQL.Append("    HaifuHasseiGaku5, ")
        strSQL.Append("    HaifuRuikeiGaku5, ")
        strSQL.Append("    KarikataHasseiGaku6, ")
        strSQL.Append("    KashikataHasseiGaku6, ")
        strSQL.Append("    HasseiGaku6, ")
        strSQL.Append("    Zandaka6, ")
        strSQL.Append("    HaifuHasseiGaku6, ")
        strSQL.Append("    HaifuRuikeiGaku6, ")
        strSQL.Append("    KarikataHasseiGaku7, ")
        strSQL.Append("    KashikataHasseiGaku7, ")
        strSQL.Append("    HasseiGaku7, ")
        strSQL.Append("    Zandaka7, ")
        strSQL.Append("    HaifuHasseiGaku7, ")
        strSQL.Append("    HaifuRuikeiGaku7, ")
        strSQL.Append("    KarikataHasseiGaku8, ")
        strSQL.Append("    KashikataHasseiGaku8, ")
        strSQL.Append("    HasseiGaku8, ")
        strSQL.Append("    Zandaka8, ")
        strSQL.Append("    HaifuHasseiGaku8, ")
        strSQL.Append("    HaifuRuikeiGaku8, ")
        strSQL.Append("    KarikataHasseiGaku9, ")
        strSQL.Append("    KashikataHasseiGaku9, ")
        strSQL.Append("    HasseiGaku9, ")
        strSQL.Append("    Zandaka9, ")
        strSQL.Append("    HaifuHasseiGaku9, ")
        strSQL.Append("    HaifuRuikeiGaku9, ")
        strSQL.Append("    KarikataHasseiGaku10, ")
        strSQL.Append("    KashikataHasseiGaku10, ")
        strSQL.Append("    HasseiGaku10, ")
        strSQL.Append("    Zandaka10, ")
        strSQL.Append("    HaifuHasseiGaku10, ")
        strSQL.Append("    HaifuRuikeiGaku10, ")
        strSQL.Append("    KarikataHasseiGaku11, ")
        strSQL.Append("    KashikataHasseiGaku11, ")
        strSQL.Append("    HasseiGaku11, ")
        strSQL.Append("    Zandaka11, ")
        strSQL.Append("    HaifuHasseiGaku11, ")
        strSQL.Append("    HaifuRuikeiGaku11, ")
        strSQL.Append("    KarikataHasseiGaku12, ")
        strSQL.Append("    KashikataHasseiGaku12, ")
        strSQL.Append("    HasseiGaku12, ")
        strSQL.Append("    Zandaka12, ")
        strSQL.Append("    HaifuHasseiGaku12, ")
        strSQL.Append("    HaifuRuikeiGaku12, ")
        strSQL.Append("    KarikataHasseiGaku13, ")
        strSQL.Append("    KashikataHasseiGaku13, ")
        strSQL.Append("    HasseiGaku13, ")
        strSQL.Append("    Zandaka13, ")
        strSQL.Append("    HaifuHasseiGaku13, ")
        ' The last column has no comma before FROM. A column added after it needs a comma on this
        ' line.
        strSQL.Append("    HaifuRuikeiGaku13 ")
        strSQL.Append("  FROM ")
        ' The four arguments are passed positionally, in the order office, client, KiKbn,
        ' kessanShiwake, so reordering the parameters would change what the function receives.
        strSQL.Append("    UF_ZaiFw2GetBumonHaifuCalc(@JimushoID, @NaibuID, @KiKbn, @KessanShiwake) ")
        strSQL.Append(" ORDER BY ")
        ' Rows are grouped by common-cost department first, then by department code, KamokuKbn and
        ' KamokuCodeChar. KamokuKbn is used only for sorting and is not among the selected
        ' columns.
        strSQL.Append("    KyotsuhiBumonNaibuID ASC, BumonCode ASC, KamokuKbn ASC, KamokuCodeChar ASC ")

        ' Office and client come from userContext, as in DeleteInfoFw2Kikbn.
        Dim prm As New ParameterCollection
        prm.Add("@JimushoID", userContext.JimushoID)
        prm.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        prm.Add("@KiKbn", kiKbn)
        ' kessanShiwake is bound as the String it arrives as, with no conversion or check here.
        prm.Add("@KessanShiwake", kessanShiwake)

        ' ExecSelect receives a GetDataSet delegate to the factory below, so the result is loaded
        ' into a CZaiBumonKyotsuhiHaifuData instance and not a plain DataSet.
        If con Is Nothing Then
            Return ExecSelect(strSQL.ToString, prm,
                                     New GetDataSet(AddressOf GetCZaiBumonKyotsuhiHaifuData), dataVersion)
        Else
            Return ExecSelect(con, trans, strSQL.ToString, prm,
                                     New GetDataSet(AddressOf GetCZaiBumonKyotsuhiHaifuData), dataVersion)
        End If

    End Function
#End Region

#Region "作成"
    ''' <summary>
    ''' 部門勘定残高(配賦)(Fw2)用データセットを作成する
    ''' </summary>
    ''' <returns>データセット</returns>
    ''' <remarks>
    ''' </remarks>
    Private Function GetCZaiBumonKyotsuhiHaifuData() As DataSet
        ' A new typed dataset is created on each call, so results from different calls never share
        ' a dataset.
        Dim ds As New CZaiBumonKyotsuhiHaifuData()
        ' With CaseSensitive set, string comparisons in the dataset, such as Select filters and
        ' sorting, treat upper and lower case as different.
        ds.CaseSensitive = True

        Return ds
    End Function
#End Region

End Class
