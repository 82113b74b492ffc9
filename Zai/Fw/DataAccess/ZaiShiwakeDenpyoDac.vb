' Reads, writes and deletes rows of the M_ZaiShiwakeDenpyo table for one JimushoID and NaibuID
' pair, and runs several related counting queries and stored procedures. Each SelectInfo variant
' builds a parameterized WHERE clause over a different column set. It hands that clause, together
' with the GetZaiShiwakeDenpyoSet factory, to the inherited ExecSelect. Inserts and updates pass
' straight through to the base class. Each public method that takes an optional SqlConnection and
' SqlTransaction calls the base overload without them when the connection is Nothing; otherwise it
' forwards both, so the call joins the caller's connection and transaction. The remaining methods
' count rows across sixteen date ranges, test for zero-amount rows, find the highest SerialNumber
' across this table and M_ZaiHistory, and count rows tied to particular SeikyuKbn settings in
' three tables.
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Text

''' <summary>
''' Data access class for M_ZaiShiwakeDenpyo. The members marked Implements (TypeDataSetId, the
''' two-key SelectInfo, InsertInfo, UpdateInfo and the two-key DeleteInfo) are reachable through
''' ZaiDacInterface. Every other overload and helper is reachable only through this class type.
''' </summary>
Public Class ZaiShiwakeDenpyoDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

    ''' -----------------------------------------------------------
    ''' <summary>
    ''' TypeDataSet を定数にて定義します。（明示）
    ''' </summary>
    ''' <returns>TypeDataSet ID.</returns>
    ''' <remarks>
    ''' TypeDataset 用の定数を定義する。
    ''' </remarks>
    ''' -----------------------------------------------------------
    Public ReadOnly Property TypeDataSetId() As String _
        Implements ZaiDacInterface.TypeDataSetId
        Get
            ' The returned string is identical to the name of the typed set ZaiShiwakeDenpyoData
            ' that GetZaiShiwakeDenpyoSet instantiates.
            Return "ZaiShiwakeDenpyoData"
        End Get
    End Property

    ''' <summary>
    ''' Select処理（指定された情報をＤＢから取得します）
    ''' </summary>
    ''' <param name="JimushoID">事務所ID指定。</param>
    ''' <param name="NaibuID">内部ID指定。</param>
    ''' <param name="con">SqlConnection。指定した場合は、同一のDB接続を利用。指定がない場合は、DB接続を行う。</param>
    ''' <param name="trans">SqlTransaction。指定した場合は、同一のトランザクションにて動作。指定がない場合はトランザクション処理を行わない。</param>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, _
                                         ByVal NaibuID As Integer, _
                                         Optional ByVal con As SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0) _
           As DataSet Implements ZaiDacInterface.SelectInfo
        ' Selects every column of every row for the JimushoID and NaibuID pair. No other column
        ' narrows the filter, so the result may hold zero, one or many rows; it is the same row
        ' set that the two-key DeleteInfo removes.
        Dim cCmdParams As New ParameterCollection
        Dim sbSql As String = ""
        ' The SQL text is assembled only from fixed literals; caller values reach the statement
        ' solely through the @ parameters added below, never by concatenation into the text.
        sbSql += "SELECT * "
        sbSql += "FROM M_ZaiShiwakeDenpyo "
        sbSql += "where JimushoID = @JimushoID "
        sbSql += "AND "
        sbSql += "NaibuID = @NaibuID "
        ' Every ORDER BY column is also pinned by an equality test in the WHERE clause, so all
        ' returned rows share the same sort key and the order among them is left to the server.
        sbSql += "ORDER BY "
        sbSql += "JimushoID, "
        sbSql += "NaibuID"

        ' The names added here must match the placeholders in sbSql; adding a condition means
        ' adding both the SQL fragment and its parameter.
        cCmdParams.Add("@JimushoID", JimushoID)
        cCmdParams.Add("@NaibuID", NaibuID)

        ' With no connection, the base overload that takes neither connection nor transaction is
        ' used, so a trans passed without con is ignored. With a connection, both are forwarded,
        ' and trans may still be Nothing.
        If (con Is Nothing) Then
            ' GetZaiShiwakeDenpyoSet is passed as a delegate rather than a ready DataSet, so each
            ' invocation yields a new, empty typed set and separate queries never share result
            ' tables.
            Return Me.ExecSelect(sbSql, cCmdParams, AddressOf GetZaiShiwakeDenpyoSet, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, sbSql, cCmdParams, AddressOf GetZaiShiwakeDenpyoSet, DataVersion)
        End If

    End Function


    ''' <summary>
    ''' Select処理（指定された情報をＤＢから取得します）
    ''' </summary>
    ''' <param name="JimushoID">事務所ID指定。</param>
    ''' <param name="NaibuID">内部ID指定。</param>
    ''' <param name="SerialNumber">シリアル番号。</param>
    ''' <param name="con">SqlConnection。指定した場合は、同一のDB接続を利用。指定がない場合は、DB接続を行う。</param>
    ''' <param name="trans">SqlTransaction。指定した場合は、同一のトランザクションにて動作。指定がない場合はトランザクション処理を行わない。</param>
    ''' <returns>DataSet。</returns>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, _
                                         ByVal NaibuID As Integer, _
                                         ByVal SerialNumber As Integer, _
                                         Optional ByVal con As SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0) _
           As DataSet
        ' Extends the two-key lookup with SerialNumber. This overload is not part of
        ' ZaiDacInterface, so callers must hold the class type to reach it; it selects exactly the
        ' rows that the three-argument DeleteInfo removes.
        Dim cCmdParams As New ParameterCollection
        Dim sbSql As String = ""
        sbSql += "SELECT * "
        sbSql += "FROM M_ZaiShiwakeDenpyo "
        sbSql += "where JimushoID = @JimushoID "
        sbSql += "AND "
        sbSql += "NaibuID = @NaibuID "
        sbSql += "AND "
        sbSql += "SerialNumber = @SerialNumber "
        sbSql += "ORDER BY "
        sbSql += "JimushoID, "
        sbSql += "NaibuID, "
        sbSql += "SerialNumber"

        cCmdParams.Add("@JimushoID", JimushoID)
        cCmdParams.Add("@NaibuID", NaibuID)
        cCmdParams.Add("@SerialNumber", SerialNumber)

        If (con Is Nothing) Then
            Return Me.ExecSelect(sbSql, cCmdParams, AddressOf GetZaiShiwakeDenpyoSet, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, sbSql, cCmdParams, AddressOf GetZaiShiwakeDenpyoSet, DataVersion)
        End If

    End Function


    ''' <summary>
    ''' Select処理（指定された情報をＤＢから取得します）
    ''' </summary>
    ''' <param name="JimushoID">事務所ID指定。</param>
    ''' <param name="NaibuID">内部ID指定。</param>
    ''' <param name="KariKamokuNaibuID">仕訳科目内部ID。</param>
    ''' <param name="KariHojoNaibuID">仕訳補助内部ID。</param>
    ''' <param name="con">SqlConnection。指定した場合は、同一のDB接続を利用。指定がない場合は、DB接続を行う。</param>
    ''' <param name="trans">SqlTransaction。指定した場合は、同一のトランザクションにて動作。指定がない場合はトランザクション処理を行わない。</param>
    ''' <returns>DataSet。</returns>
    Public Overloads Function SelectInfoFwIdx1(ByVal JimushoID As String, _
                                               ByVal NaibuID As Integer, _
                                               ByVal KariKamokuNaibuID As Integer, _
                                               ByVal KariHojoNaibuID As Integer, _
                                               Optional ByVal con As SqlConnection = Nothing, _
                                               Optional ByVal trans As SqlTransaction = Nothing, _
                                               Optional ByVal DataVersion As Integer = 0) _
           As DataSet
        ' Filters on the Kari-side KariKamokuNaibuID and KariHojoNaibuID in addition to the two
        ' keys. The Kashi-side columns play no part, which is the only difference from
        ' SelectInfoFwIdx2.
        Dim cCmdParams As New ParameterCollection
        Dim sbSql As String = ""
        sbSql += "SELECT * "
        sbSql += "FROM M_ZaiShiwakeDenpyo "
        sbSql += "where JimushoID = @JimushoID "
        sbSql += "AND "
        sbSql += "NaibuID = @NaibuID "
        sbSql += "AND "
        sbSql += "KariKamokuNaibuID = @KariKamokuNaibuID "
        sbSql += "AND "
        sbSql += "KariHojoNaibuID = @KariHojoNaibuID "
        sbSql += "ORDER BY "
        sbSql += "JimushoID, "
        sbSql += "NaibuID, "
        sbSql += "KariKamokuNaibuID, "
        sbSql += "KariHojoNaibuID"

        cCmdParams.Add("@JimushoID", JimushoID)
        cCmdParams.Add("@NaibuID", NaibuID)
        cCmdParams.Add("@KariKamokuNaibuID", KariKamokuNaibuID)
        cCmdParams.Add("@KariHojoNaibuID", KariHojoNaibuID)

        If (con Is Nothing) Then
            Return Me.ExecSelect(sbSql, cCmdParams, AddressOf GetZaiShiwakeDenpyoSet, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, sbSql, cCmdParams, AddressOf GetZaiShiwakeDenpyoSet, DataVersion)
        End If

    End Function
    ''' <summary>
    ''' Select処理（指定された情報をＤＢから取得します）
    ''' </summary>
    ''' <param name="JimushoID">事務所ID指定。</param>
    ''' <param name="NaibuID">内部ID指定。</param>
    ''' <param name="KashiKamokuNaibuID">仕訳科目内部ID。</param>
    ''' <param name="KashiHojoNaibuID">仕訳補助内部ID。</param>
    ''' <param name="con">SqlConnection。指定した場合は、同一のDB接続を利用。指定がない場合は、DB接続を行う。</param>
    ''' <param name="trans">SqlTransaction。指定した場合は、同一のトランザクションにて動作。指定がない場合はトランザクション処理を行わない。</param>
    ''' <returns>DataSet。</returns>
    Public Overloads Function SelectInfoFwIdx2(ByVal JimushoID As String, _
                                               ByVal NaibuID As Integer, _
                                               ByVal KashiKamokuNaibuID As Integer, _
                                               ByVal KashiHojoNaibuID As Integer, _
                                               Optional ByVal con As SqlConnection = Nothing, _
                                               Optional ByVal trans As SqlTransaction = Nothing, _
                                               Optional ByVal DataVersion As Integer = 0) _
           As DataSet
        ' Mirror of SelectInfoFwIdx1 for the Kashi side: it tests KashiKamokuNaibuID and
        ' KashiHojoNaibuID and ignores the Kari-side columns entirely.
        Dim cCmdParams As New ParameterCollection
        Dim sbSql As String = ""
        sbSql += "SELECT * "
        sbSql += "FROM M_ZaiShiwakeDenpyo "
        sbSql += "where JimushoID = @JimushoID "
        sbSql += "AND "
        sbSql += "NaibuID = @NaibuID "
        sbSql += "AND "
        sbSql += "KashiKamokuNaibuID = @KashiKamokuNaibuID "
        sbSql += "AND "
        sbSql += "KashiHojoNaibuID = @KashiHojoNaibuID "
        sbSql += "ORDER BY "
        sbSql += "JimushoID, "
        sbSql += "NaibuID, "
        sbSql += "KashiKamokuNaibuID, "
        sbSql += "KashiHojoNaibuID"

        cCmdParams.Add("@JimushoID", JimushoID)
        cCmdParams.Add("@NaibuID", NaibuID)
        cCmdParams.Add("@KashiKamokuNaibuID", KashiKamokuNaibuID)
        cCmdParams.Add("@KashiHojoNaibuID", KashiHojoNaibuID)

        If (con Is Nothing) Then
            Return Me.ExecSelect(sbSql, cCmdParams, AddressOf GetZaiShiwakeDenpyoSet, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, sbSql, cCmdParams, AddressOf GetZaiShiwakeDenpyoSet, DataVersion)
        End If

    End Function
    ''' <summary>
    ''' Select処理（指定された情報をＤＢから取得します）
    ''' </summary>
    ''' <param name="JimushoID">事務所ID指定。</param>
    ''' <param name="NaibuID">内部ID指定。</param>
    ''' <param name="KariBumonNaibuID">借方部門内部ID。</param>
    ''' <param name="KariKamokuNaibuID">仕訳科目内部ID。</param>
    ''' <param name="KariHojoNaibuID">仕訳補助内部ID。</param>
    ''' <param name="con">SqlConnection。指定した場合は、同一のDB接続を利用。指定がない場合は、DB接続を行う。</param>
    ''' <param name="trans">SqlTransaction。指定した場合は、同一のトランザクションにて動作。指定がない場合はトランザクション処理を行わない。</param>
    ''' <returns>DataSet。</returns>
    Public Overloads Function SelectInfoFwIdx3(ByVal JimushoID As String, _
                                               ByVal NaibuID As Integer, _
                                               ByVal KariBumonNaibuID As Integer, _
                                               ByVal KariKamokuNaibuID As Integer, _
                                               ByVal KariHojoNaibuID As Integer, _
                                               Optional ByVal con As SqlConnection = Nothing, _
                                               Optional ByVal trans As SqlTransaction = Nothing, _
                                               Optional ByVal DataVersion As Integer = 0) _
           As DataSet
        ' Adds KariBumonNaibuID to the Kari-side filter of SelectInfoFwIdx1, so a row must match
        ' all five values: two keys plus bumon, kamoku and hojo on the Kari side.
        Dim cCmdParams As New ParameterCollection
        Dim sbSql As String = ""
        sbSql += "SELECT * "
        sbSql += "FROM M_ZaiShiwakeDenpyo "
        sbSql += "where JimushoID = @JimushoID "
        sbSql += "AND "
        sbSql += "NaibuID = @NaibuID "
        sbSql += "AND "
        sbSql += "KariBumonNaibuID = @KariBumonNaibuID "
        sbSql += "AND "
        sbSql += "KariKamokuNaibuID = @KariKamokuNaibuID "
        sbSql += "AND "
        sbSql += "KariHojoNaibuID = @KariHojoNaibuID "
        sbSql += "ORDER BY "
        sbSql += "JimushoID, "
        sbSql += "NaibuID, "
        sbSql += "KariBumonNaibuID, "
        sbSql += "KariKamokuNaibuID, "
        sbSql += "KariHojoNaibuID"

        cCmdParams.Add("@JimushoID", JimushoID)
        cCmdParams.Add("@NaibuID", NaibuID)
        cCmdParams.Add("@KariBumonNaibuID", KariBumonNaibuID)
        cCmdParams.Add("@KariKamokuNaibuID", KariKamokuNaibuID)
        cCmdParams.Add("@KariHojoNaibuID", KariHojoNaibuID)

        If (con Is Nothing) Then
            Return Me.ExecSelect(sbSql, cCmdParams, AddressOf GetZaiShiwakeDenpyoSet, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, sbSql, cCmdParams, AddressOf GetZaiShiwakeDenpyoSet, DataVersion)
        End If

    End Function
    ''' <summary>
    ''' Select処理（指定された情報をＤＢから取得します）
    ''' </summary>
    ''' <param name="JimushoID">事務所ID指定。</param>
    ''' <param name="NaibuID">内部ID指定。</param>
    ''' <param name="KashiBumonNaibuID">貸方部門内部ID。</param>
    ''' <param name="KashiKamokuNaibuID">仕訳科目内部ID。</param>
    ''' <param name="KashiHojoNaibuID">仕訳補助内部ID。</param>
    ''' <param name="con">SqlConnection。指定した場合は、同一のDB接続を利用。指定がない場合は、DB接続を行う。</param>
    ''' <param name="trans">SqlTransaction。指定した場合は、同一のトランザクションにて動作。指定がない場合はトランザクション処理を行わない。</param>
    ''' <returns>DataSet。</returns>
    Public Overloads Function SelectInfoFwIdx4(ByVal JimushoID As String, _
                                               ByVal NaibuID As Integer, _
                                               ByVal KashiBumonNaibuID As Integer, _
                                               ByVal KashiKamokuNaibuID As Integer, _
                                               ByVal KashiHojoNaibuID As Integer, _
                                               Optional ByVal con As SqlConnection = Nothing, _
                                               Optional ByVal trans As SqlTransaction = Nothing, _
                                               Optional ByVal DataVersion As Integer = 0) _
           As DataSet
        ' Kashi-side counterpart of SelectInfoFwIdx3; all five values must match, with bumon,
        ' kamoku and hojo taken from the Kashi columns.
        Dim cCmdParams As New ParameterCollection
        Dim sbSql As String = ""
        sbSql += "SELECT * "
        sbSql += "FROM M_ZaiShiwakeDenpyo "
        sbSql += "where JimushoID = @JimushoID "
        sbSql += "AND "
        sbSql += "NaibuID = @NaibuID "
        sbSql += "AND "
        sbSql += "KashiBumonNaibuID = @KashiBumonNaibuID "
        sbSql += "AND "
        sbSql += "KashiKamokuNaibuID = @KashiKamokuNaibuID "
        sbSql += "AND "
        sbSql += "KashiHojoNaibuID = @KashiHojoNaibuID "
        sbSql += "ORDER BY "
        sbSql += "JimushoID, "
        sbSql += "NaibuID, "
        sbSql += "KashiBumonNaibuID, "
        sbSql += "KashiKamokuNaibuID, "
        sbSql += "KashiHojoNaibuID"

        cCmdParams.Add("@JimushoID", JimushoID)
        cCmdParams.Add("@NaibuID", NaibuID)
        cCmdParams.Add("@KashiBumonNaibuID", KashiBumonNaibuID)
        cCmdParams.Add("@KashiKamokuNaibuID", KashiKamokuNaibuID)
        cCmdParams.Add("@KashiHojoNaibuID", KashiHojoNaibuID)

        If (con Is Nothing) Then
            Return Me.ExecSelect(sbSql, cCmdParams, AddressOf GetZaiShiwakeDenpyoSet, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, sbSql, cCmdParams, AddressOf GetZaiShiwakeDenpyoSet, DataVersion)
        End If

    End Function
    ''' <summary>
    ''' Select処理（指定された情報をＤＢから取得します）
    ''' </summary>
    ''' <param name="JimushoID">事務所ID指定。</param>
    ''' <param name="NaibuID">内部ID指定。</param>
    ''' <param name="DenpyoDate">伝票日付。</param>
    ''' <param name="con">SqlConnection。指定した場合は、同一のDB接続を利用。指定がない場合は、DB接続を行う。</param>
    ''' <param name="trans">SqlTransaction。指定した場合は、同一のトランザクションにて動作。指定がない場合はトランザクション処理を行わない。</param>
    ''' <returns>DataSet。</returns>
    Public Overloads Function SelectInfoFwidx5(ByVal JimushoID As String, _
                                               ByVal NaibuID As Integer, _
                                               ByVal DenpyoDate As Date, _
                                               Optional ByVal con As SqlConnection = Nothing, _
                                               Optional ByVal trans As SqlTransaction = Nothing, _
                                               Optional ByVal DataVersion As Integer = 0) _
           As DataSet
        ' DenpyoDate is compared with plain equality against the Date parameter, so a row matches
        ' only when the stored value and the argument are identical, including any time-of-day
        ' part.
        Dim cCmdParams As New ParameterCollection
        Dim sbSql As String = ""
        sbSql += "SELECT * "
        sbSql += "FROM M_ZaiShiwakeDenpyo "
        sbSql += "where JimushoID = @JimushoID "
        sbSql += "AND "
        sbSql += "NaibuID = @NaibuID "
        sbSql += "AND "
        sbSql += "DenpyoDate = @DenpyoDate "
        sbSql += "ORDER BY "
        sbSql += "JimushoID, "
        sbSql += "NaibuID, "
        sbSql += "DenpyoDate"

        cCmdParams.Add("@JimushoID", JimushoID)
        cCmdParams.Add("@NaibuID", NaibuID)
        cCmdParams.Add("@DenpyoDate", DenpyoDate)

        If (con Is Nothing) Then
            Return Me.ExecSelect(sbSql, cCmdParams, AddressOf GetZaiShiwakeDenpyoSet, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, sbSql, cCmdParams, AddressOf GetZaiShiwakeDenpyoSet, DataVersion)
        End If

    End Function
    ''' <summary>
    ''' Select処理（指定された情報をＤＢから取得します）
    ''' </summary>
    ''' <param name="JimushoID">事務所ID指定。</param>
    ''' <param name="NaibuID">内部ID指定。</param>
    ''' <param name="DenpyoDate">伝票日付。</param>
    ''' <param name="DenpyoNumber">伝票番号。</param>
    ''' <param name="con">SqlConnection。指定した場合は、同一のDB接続を利用。指定がない場合は、DB接続を行う。</param>
    ''' <param name="trans">SqlTransaction。指定した場合は、同一のトランザクションにて動作。指定がない場合はトランザクション処理を行わない。</param>
    ''' <returns>DataSet。</returns>
    Public Overloads Function SelectInfoFwIdx6(ByVal JimushoID As String, _
                                               ByVal NaibuID As Integer, _
                                               ByVal DenpyoDate As Date, _
                                               ByVal DenpyoNumber As Integer, _
                                               Optional ByVal con As SqlConnection = Nothing, _
                                               Optional ByVal trans As SqlTransaction = Nothing, _
                                               Optional ByVal DataVersion As Integer = 0) _
           As DataSet
        ' Narrows the date lookup of SelectInfoFwidx5 by DenpyoNumber. Both the date equality rule
        ' and the two keys still apply, so all four values must match.
        Dim cCmdParams As New ParameterCollection
        Dim sbSql As String = ""
        sbSql += "SELECT * "
        sbSql += "FROM M_ZaiShiwakeDenpyo "
        sbSql += "where JimushoID = @JimushoID "
        sbSql += "AND "
        sbSql += "NaibuID = @NaibuID "
        sbSql += "AND "
        sbSql += "DenpyoDate = @DenpyoDate "
        sbSql += "AND "
        sbSql += "DenpyoNumber = @DenpyoNumber "
        sbSql += "ORDER BY "
        sbSql += "JimushoID, "
        sbSql += "NaibuID, "
        sbSql += "DenpyoDate, "
        sbSql += "DenpyoNumber"

        cCmdParams.Add("@JimushoID", JimushoID)
        cCmdParams.Add("@NaibuID", NaibuID)
        cCmdParams.Add("@DenpyoDate", DenpyoDate)
        cCmdParams.Add("@DenpyoNumber", DenpyoNumber)

        If (con Is Nothing) Then
            Return Me.ExecSelect(sbSql, cCmdParams, AddressOf GetZaiShiwakeDenpyoSet, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, sbSql, cCmdParams, AddressOf GetZaiShiwakeDenpyoSet, DataVersion)
        End If

    End Function
    ''' <summary>
    ''' Select処理（指定された情報をＤＢから取得します）
    ''' </summary>
    ''' <param name="JimushoID">事務所ID指定。</param>
    ''' <param name="NaibuID">内部ID指定。</param>
    ''' <param name="DenpyoDate">伝票日付。</param>
    ''' <param name="InputSortNumber">入力順番号。</param>
    ''' <param name="con">SqlConnection。指定した場合は、同一のDB接続を利用。指定がない場合は、DB接続を行う。</param>
    ''' <param name="trans">SqlTransaction。指定した場合は、同一のトランザクションにて動作。指定がない場合はトランザクション処理を行わない。</param>
    ''' <returns>DataSet。</returns>
    Public Overloads Function SelectInfoFwidx7(ByVal JimushoID As String, _
                                               ByVal NaibuID As Integer, _
                                               ByVal DenpyoDate As Date, _
                                               ByVal InputSortNumber As Integer, _
                                               Optional ByVal con As SqlConnection = Nothing, _
                                               Optional ByVal trans As SqlTransaction = Nothing, _
                                               Optional ByVal DataVersion As Integer = 0) _
           As DataSet
        ' Same shape as SelectInfoFwIdx6, except that InputSortNumber replaces DenpyoNumber as the
        ' fourth filter and the last ORDER BY column.
        Dim cCmdParams As New ParameterCollection
        Dim sbSql As String = ""
        sbSql += "SELECT * "
        sbSql += "FROM M_ZaiShiwakeDenpyo "
        sbSql += "where JimushoID = @JimushoID "
        sbSql += "AND "
        sbSql += "NaibuID = @NaibuID "
        sbSql += "AND "
        sbSql += "DenpyoDate = @DenpyoDate "
        sbSql += "AND "
        sbSql += "InputSortNumber = @InputSortNumber "
        sbSql += "ORDER BY "
        sbSql += "JimushoID, "
        sbSql += "NaibuID, "
        sbSql += "DenpyoDate, "
        sbSql += "InputSortNumber"

        cCmdParams.Add("@JimushoID", JimushoID)
        cCmdParams.Add("@NaibuID", NaibuID)
        cCmdParams.Add("@DenpyoDate", DenpyoDate)
        cCmdParams.Add("@InputSortNumber", InputSortNumber)

        If (con Is Nothing) Then
            Return Me.ExecSelect(sbSql, cCmdParams, AddressOf GetZaiShiwakeDenpyoSet, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, sbSql, cCmdParams, AddressOf GetZaiShiwakeDenpyoSet, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' Set取得処理。
    ''' </summary>
    Private Function GetZaiShiwakeDenpyoSet() As DataSet
        ' Factory handed to every SelectInfo variant. Each call returns a new, empty
        ' ZaiShiwakeDenpyoData, so no state carries over between queries.
        Dim ds As New ZaiShiwakeDenpyoData
        ' CaseSensitive = True makes string comparisons inside this DataSet (row filters, sorting,
        ' unique constraints) distinguish upper and lower case, unlike the DataSet default of
        ' False.
        ds.CaseSensitive = True
        Return ds
    End Function

    ''' <summary>
    ''' Insert処理
    ''' </summary>
    ''' <param name="ds">データセット</param>
    ''' <param name="con">参加しているトランザクションのコネクション</param>
    ''' <param name="trans">参加しているトランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <param name="UserID">ユ－ザーID</param>
    Public Overrides Function InsertInfo(ByVal ds As DataSet, _
                                         Optional ByVal con As SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0, _
                                         Optional ByVal UserID As String = "") As Integer _
                                         Implements ZaiDacInterface.InsertInfo

        ' Inserts go through the base class's bulk-copy routine rather than SQL built here; all
        ' five arguments are forwarded unchanged and its Integer result is returned as is.
        Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)

    End Function
    ''' <summary>
    ''' Update処理
    ''' </summary>
    ''' <param name="ds">データセット</param>
    ''' <param name="con">参加しているトランザクションのコネクション</param>
    ''' <param name="trans">参加しているトランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <param name="UserID">ユ－ザーID</param>
    Public Overrides Function UpdateInfo(ByVal ds As DataSet, _
                                         Optional ByVal con As SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0, _
                                         Optional ByVal UserID As String = "") As Integer _
                                         Implements ZaiDacInterface.UpdateInfo

        ' Adds nothing table-specific: the base UpdateInfo receives the same DataSet, connection,
        ' transaction, data version and user id, and its result is returned unchanged.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)

    End Function
    ''' <summary>
    ''' Delete処理
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="con">参加しているトランザクションのコネクション</param>
    ''' <param name="trans">参加しているトランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, _
                                         ByVal NaibuID As Integer, _
                                         Optional ByVal con As SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0) As Integer _
                                         Implements ZaiDacInterface.DeleteInfo
        ' Removes every row for the pair whatever its SerialNumber, the same rows that the two-key
        ' SelectInfo returns.
        Dim sbSql As String = ""
        Dim cCmdParams As New ParameterCollection

        sbSql += "DELETE FROM M_ZaiShiwakeDenpyo "
        sbSql += "WHERE (JimushoID = @JimushoID) "
        sbSql += "AND "
        sbSql += "(NaibuID = @NaibuID)"

        cCmdParams.Add("@JimushoID", JimushoID)
        cCmdParams.Add("@NaibuID", NaibuID)

        If (con Is Nothing) Then
            ' ExecDelete's Integer result is returned unchanged, so the caller sees whatever that
            ' base method reports for the statement.
            Return Me.ExecDelete(sbSql, cCmdParams, DataVersion)
        Else
            Return Me.ExecDelete(con, trans, sbSql, cCmdParams, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' Delete処理
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="SerialNumber">シリアル番号</param>
    ''' <param name="con">参加しているトランザクションのコネクション</param>
    ''' <param name="trans">参加しているトランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, _
                                         ByVal NaibuID As Integer, _
                                         ByVal SerialNumber As Integer, _
                                         Optional ByVal con As SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0) As Integer
        ' Deletes only rows that also match SerialNumber, the same key set as the three-argument
        ' SelectInfo, so a caller can read and remove exactly the same rows.
        Dim sbSql As String = ""
        Dim cCmdParams As New ParameterCollection

        sbSql += "DELETE FROM M_ZaiShiwakeDenpyo "
        sbSql += "WHERE (JimushoID = @JimushoID) "
        sbSql += "AND "
        sbSql += "(NaibuID = @NaibuID)"
        sbSql += "AND "
        sbSql += "(SerialNumber = @SerialNumber)"

        cCmdParams.Add("@JimushoID", JimushoID)
        cCmdParams.Add("@NaibuID", NaibuID)
        cCmdParams.Add("@SerialNumber", SerialNumber)

        If (con Is Nothing) Then
            Return Me.ExecDelete(sbSql, cCmdParams, DataVersion)
        Else
            Return Me.ExecDelete(con, trans, sbSql, cCmdParams, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' 仕訳行数取得
    ''' </summary>
    Public Function ShiwakeMaisuCount(ByVal JimushoID As String, _
                                      ByVal NaibuID As Integer, _
                                      ByVal TsukisuData As CZaiTsukisuExpansionData, _
                                      Optional con As SqlConnection = Nothing, _
                                      Optional trans As SqlTransaction = Nothing, _
                                      Optional DataVersion As Integer = 0) As DataSet

        ' The counting itself is done by the stored procedure UP_ZaiFwGetShiwakeMaisuCount. This
        ' method only supplies the two keys and sixteen date pairs, and uses GetZaiShiwakeMaisuSet
        ' to give the result its table name.
        Dim con_params As New ParameterCollection

        con_params.Add("@JimushoID", JimushoID)
        con_params.Add("@NaibuID", NaibuID)

        ' Entries 0 through 15 of C_ZaiTsukisuExpansion are read unconditionally, so the
        ' collection needs at least sixteen items or indexing fails before any database call.
        ' Entry n fills @ShiwakeDateBefore(n+1) with KikanFrom and @ShiwakeDateAfter(n+1) with
        ' KikanTo; index 12, for example, fills the pair numbered 13.
        con_params.Add("@ShiwakeDateBefore1", TsukisuData.C_ZaiTsukisuExpansion(0).KikanFrom)
        con_params.Add("@ShiwakeDateAfter1", TsukisuData.C_ZaiTsukisuExpansion(0).KikanTo)
        con_params.Add("@ShiwakeDateBefore2", TsukisuData.C_ZaiTsukisuExpansion(1).KikanFrom)
        con_params.Add("@ShiwakeDateAfter2", TsukisuData.C_ZaiTsukisuExpansion(1).KikanTo)
        con_params.Add("@ShiwakeDateBefore3", TsukisuData.C_ZaiTsukisuExpansion(2).KikanFrom)
        con_params.Add("@ShiwakeDateAfter3", TsukisuData.C_ZaiTsukisuExpansion(2).KikanTo)
        con_params.Add("@ShiwakeDateBefore4", TsukisuData.C_ZaiTsukisuExpansion(3).KikanFrom)
        con_params.Add("@ShiwakeDateAfter4", TsukisuData.C_ZaiTsukisuExpansion(3).KikanTo)
        con_params.Add("@ShiwakeDateBefore5", TsukisuData.C_ZaiTsukisuExpansion(4).KikanFrom)
        con_params.Add("@ShiwakeDateAfter5", TsukisuData.C_ZaiTsukisuExpansion(4).KikanTo)
        con_params.Add("@ShiwakeDateBefore6", TsukisuData.C_ZaiTsukisuExpansion(5).KikanFrom)
        con_params.Add("@ShiwakeDateAfter6", TsukisuData.C_ZaiTsukisuExpansion(5).KikanTo)
        con_params.Add("@ShiwakeDateBefore7", TsukisuData.C_ZaiTsukisuExpansion(6).KikanFrom)
        con_params.Add("@ShiwakeDateAfter7", TsukisuData.C_ZaiTsukisuExpansion(6).KikanTo)
        con_params.Add("@ShiwakeDateBefore8", TsukisuData.C_ZaiTsukisuExpansion(7).KikanFrom)
        con_params.Add("@ShiwakeDateAfter8", TsukisuData.C_ZaiTsukisuExpansion(7).KikanTo)
        con_params.Add("@ShiwakeDateBefore9", TsukisuData.C_ZaiTsukisuExpansion(8).KikanFrom)
        con_params.Add("@ShiwakeDateAfter9", TsukisuData.C_ZaiTsukisuExpansion(8).KikanTo)
        con_params.Add("@ShiwakeDateBefore10", TsukisuData.C_ZaiTsukisuExpansion(9).KikanFrom)
        con_params.Add("@ShiwakeDateAfter10", TsukisuData.C_ZaiTsukisuExpansion(9).KikanTo)
        con_params.Add("@ShiwakeDateBefore11", TsukisuData.C_ZaiTsukisuExpansion(10).KikanFrom)
        con_params.Add("@ShiwakeDateAfter11", TsukisuData.C_ZaiTsukisuExpansion(10).KikanTo)
        con_params.Add("@ShiwakeDateBefore12", TsukisuData.C_ZaiTsukisuExpansion(11).KikanFrom)
        con_params.Add("@ShiwakeDateAfter12", TsukisuData.C_ZaiTsukisuExpansion(11).KikanTo)
        con_params.Add("@ShiwakeDateBefore13", TsukisuData.C_ZaiTsukisuExpansion(12).KikanFrom)
        con_params.Add("@ShiwakeDateAfter13", TsukisuData.C_ZaiTsukisuExpansion(12).KikanTo)
        con_params.Add("@ShiwakeDateBefore14", TsukisuData.C_ZaiTsukisuExpansion(13).KikanFrom)
        con_params.Add("@ShiwakeDateAfter14", TsukisuData.C_ZaiTsukisuExpansion(13).KikanTo)
        con_params.Add("@ShiwakeDateBefore15", TsukisuData.C_ZaiTsukisuExpansion(14).KikanFrom)
        con_params.Add("@ShiwakeDateAfter15", TsukisuData.C_ZaiTsukisuExpansion(14).KikanTo)
        con_params.Add("@ShiwakeDateBefore16", TsukisuData.C_ZaiTsukisuExpansion(15).KikanFrom)
        con_params.Add("@ShiwakeDateAfter16", TsukisuData.C_ZaiTsukisuExpansion(15).KikanTo)

        ' Unlike the SelectInfo family, this uses the ExecSelect overload that takes a
        ' CommandType, so the string argument is a procedure name rather than SQL text.
        If (con Is Nothing) Then
            Return ExecSelect(CommandType.StoredProcedure, "UP_ZaiFwGetShiwakeMaisuCount", con_params, AddressOf GetZaiShiwakeMaisuSet, DataVersion)
        Else
            Return ExecSelect(con, trans, CommandType.StoredProcedure, "UP_ZaiFwGetShiwakeMaisuCount", con_params, AddressOf GetZaiShiwakeMaisuSet, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' 仕訳税額を更新する
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never)>
    Public Sub UpdateShiwakeZeigaku(ByVal JimushoID As String, _
                                    ByVal NaibuID As Integer, _
                                    Optional con As SqlConnection = Nothing, _
                                    Optional trans As SqlTransaction = Nothing, _
                                    Optional DataVersion As Integer = 0)

        ' The work happens entirely inside UP_ZaiFwUpdateShiwakeZeigaku. This wrapper fixes three
        ' of its five parameters, so callers control only the two keys and the connection.
        Dim con_params As New ParameterCollection

        con_params.Add("@JimushoID", JimushoID)
        con_params.Add("@NaibuID", NaibuID)
        ' UserID is always sent as an empty string, Mode as True and ActionKinoKbn as the string
        ' "99". None is exposed as an argument, so changing one changes the procedure call for
        ' every caller.
        con_params.Add("@UserID", "")
        con_params.Add("@Mode", True)
        con_params.Add("@ActionKinoKbn", "99")

        ' The method is a Sub, so nothing ExecUpdate reports reaches the caller.
        If (con Is Nothing) Then
            ExecUpdate(CommandType.StoredProcedure, "UP_ZaiFwUpdateShiwakeZeigaku", con_params, DataVersion)
        Else
            ExecUpdate(con, trans, CommandType.StoredProcedure, "UP_ZaiFwUpdateShiwakeZeigaku", con_params, DataVersion)
        End If
    End Sub

    ''' <summary>
    ''' 仕訳行数取得用Set取得処理。
    ''' </summary>
    Private Function GetZaiShiwakeMaisuSet() As DataSet

        ' Builds an untyped DataSet holding one empty table named M_ZaiShiwakeMaisu. No columns
        ' are declared here, so this class does not fix that table's schema.
        Dim ds As New DataSet

        ds.Tables.Add("M_ZaiShiwakeMaisu")

        Return ds

    End Function

    ''' <summary>
    ''' 仕訳伝票は存在するが金額の入ったセルがないか確認する
    ''' </summary>
    Public Function IsShiwakeZeroKingaku(ByVal jimushoID As String, _
                                         ByVal naibuID As Integer, _
                                         ByVal kiKbn As ZaiFwConst.KiKbn, _
                                         ByVal fromTsukisu As Integer, _
                                         ByVal toTsukisu As Integer, _
                                         Optional ByVal con As SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0) As Boolean

        ' The batch first sets @FromDate to the earliest KikanFrom and @ToDate to the latest
        ' KikanTo among UF_ZaiFwGetTsukiInfo rows for the given KiKbn whose Tsukisu equals either
        ' endpoint. It then returns 1 if any row with DeleteKbn 0 in that range has Kingaku = 0,
        ' else 0. IN looks at only the two endpoint periods. If neither matches, both variables
        ' stay NULL, BETWEEN is never true, and the result is 0.
        Dim sql As String = "declare @FromDate as datetime,@ToDate as datetime;select @FromDate=min(KikanFrom),@ToDate=max(KikanTo) from UF_ZaiFwGetTsukiInfo(@JimushoID,@NaibuID,1) where KiKbn=@KiKbn and Tsukisu in(@FromTsukisu,@ToTsukisu);select case when count(*)=0 then 0 else 1 end from M_ZaiShiwakeDenpyo where JimushoID=@JimushoID AND NaibuID=@NaibuID AND DenpyoDate between @FromDate and @ToDate and ((@FromTsukisu=13 and @ToTsukisu=13 and KessanKbn=2) or (@FromTsukisu<>13 and @ToTsukisu<>13 and KessanKbn<>2) or (@FromTsukisu<>13 and @ToTsukisu=13)) and Kingaku = 0 AND DeleteKbn=0;"
        Dim params As New ParameterCollection

        params.Add("@JimushoID", jimushoID)
        params.Add("@NaibuID", naibuID)
        ' KiKbn is sent as the string form of the enum's integer value; a member whose value is 2,
        ' for example, goes in as "2" for comparison with the function's KiKbn column.
        params.Add("@KiKbn", CStr(CInt(kiKbn)))
        ' The two Tsukisu values also choose the KessanKbn filter. Both equal to 13 keeps only
        ' KessanKbn = 2; neither equal to 13 keeps KessanKbn <> 2; from not 13 with to equal to 13
        ' keeps all rows. So fromTsukisu 4 with toTsukisu 13 spans from the Tsukisu 4 KikanFrom to
        ' the Tsukisu 13 KikanTo unrestricted, while fromTsukisu 13 with toTsukisu 6 matches no
        ' branch and always yields 0.
        params.Add("@FromTsukisu", fromTsukisu)
        params.Add("@ToTsukisu", toTsukisu)

        If con Is Nothing Then
            ' The scalar is the 0 or 1 from the CASE expression, and NullReplace.NBool produces
            ' the Boolean return value from it.
            Return NullReplace.NBool(Me.ExecScalar(sql, params, DataVersion))
        End If
        Return NullReplace.NBool(Me.ExecScalar(con, trans, sql, params, DataVersion))
    End Function
    ''' <summary>
    ''' 次のシリアル番号を取得する
    ''' </summary>
    Public Function GetMaxSerialNumber(ByVal userContext As UserContextData, _
                                       Optional con As SqlConnection = Nothing, _
                                       Optional trans As SqlTransaction = Nothing) As Integer

        ' Takes JimushoID from the user context, NaibuID from its Komonsaki, and SubSystemVersion
        ' as the data version. userContext and its Komonsaki must not be Nothing, or this line
        ' throws before any query runs.
        Return GetMaxSerialNumber(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, trans, userContext.SubSystemVersion)

    End Function

    ''' <summary>
    ''' 次のシリアル番号を取得する
    ''' </summary>
    Public Function GetMaxSerialNumber(ByVal jimushoID As String, _
                                       ByVal naibuID As Integer, _
                                       Optional con As SqlConnection = Nothing, _
                                       Optional trans As SqlTransaction = Nothing, _
                                       Optional dataVersion As Integer = 0) As Integer

        ' Returns the larger of the highest SerialNumber in M_ZaiShiwakeDenpyo and in M_ZaiHistory
        ' for the pair. Each inner MAX is wrapped in ISNULL(...,0), so a table with no rows
        ' contributes 0: with 40 in the first table and 55 in the history the result is 55, and
        ' with both empty it is 0. The value returned is that existing maximum itself, not one
        ' greater.
        Dim sql As StringBuilder = New StringBuilder
        sql.Append("SELECT MAX(t.SerialNumber) AS SerialNumber ")
        sql.Append("FROM (")
        sql.Append("SELECT ISNULL(MAX(SerialNumber),0) AS SerialNumber ")
        sql.Append("FROM   M_ZaiShiwakeDenpyo ")
        sql.Append("WHERE  JimushoID=@jimushoID AND NaibuID=@naibuID ")
        sql.Append("UNION ALL ")
        sql.Append("SELECT ISNULL(MAX(SerialNumber),0) AS SerialNumber ")
        sql.Append("FROM   M_ZaiHistory ")
        sql.Append("WHERE  JimushoID=@jimushoID AND NaibuID=@naibuID")
        sql.Append(") t")

        Dim params As New ParameterCollection
        params.Add("@JimushoID", jimushoID)
        params.Add("@NaibuID", naibuID)

        If con Is Nothing Then
            ' Same connection rule as elsewhere; NullReplace.NInt produces the Integer return
            ' value from the scalar.
            Return NullReplace.NInt(MyBase.ExecScalar(sql.ToString(), params, dataVersion))
        End If
        Return NullReplace.NInt(MyBase.ExecScalar(con, trans, sql.ToString(), params, dataVersion))
    End Function

    ''' <summary>
    ''' 運用変更履歴と仕訳伝票マスタを検索しインボイス経過措置が適用されているデータの件数を返す
    ''' </summary>
    Public Function GetInvoiceKeikasochiUse(ByVal jimushoID As String, ByVal naibuID As Integer, ByVal isUseOutSide As Boolean, ByVal targetDate As DateTime, _
                                            Optional con As SqlConnection = Nothing, Optional trans As SqlTransaction = Nothing, Optional dataVersion As Integer = 0) As List(Of Integer)

        ' Builds one count query per table in the fixed list and joins them with UNION ALL into a
        ' single command, so one round trip returns one row per table. All three queries share
        ' these three parameters.
        Dim params As New ParameterCollection
        params.Add("@JimushoID", jimushoID)
        params.Add("@NaibuID", naibuID)
        params.Add("@TargetDate", targetDate)

        Dim query As New List(Of String)
        ' Table names are formatted straight into the SQL text; only the three names in this
        ' literal array ever reach it.
        For Each targetTable As String In {"M_ZaiShiwakeDenpyo",
                                           "T_ZaiShiwakeDenpyoTemp",
                                           "M_ZaiShiwakeJishoMeisai"}

            Dim sql As StringBuilder = New StringBuilder

            ' M_ZaiShiwakeJishoMeisai is matched on @TargetDate, the caller's date, while the
            ' other two tables use each row's own DenpyoDate. The chosen expression replaces {0}
            ' in both join conditions and in the UseOutSide filter.
            Dim dateColumnName As String = If(targetTable = "M_ZaiShiwakeJishoMeisai", "@TargetDate", "t0.DenpyoDate")
            sql.AppendFormat("select count(*) as cnt from {0} as t0 ", targetTable)
            ' t1 joins on KariSeikyuKbn and t2 on KashiSeikyuKbn, each picking M_ZaiSeikyuKbnInfo
            ' rows of the same JimushoID whose FromDate to ToDate range contains the date or whose
            ' UseOutSide is on or before it. Because these are outer joins, a side with no match
            ' holds NULLs, and the WHERE then depends on the other side alone.
            sql.AppendFormat("left outer join M_ZaiSeikyuKbnInfo as t1 on ")
            sql.AppendFormat("t1.JimushoID=t0.JimushoID and t1.SeikyuKbn=t0.KariSeikyuKbn and ")
            sql.AppendFormat("({0} between t1.FromDate and t1.ToDate or {0}>=t1.UseOutSide)", dateColumnName)
            sql.AppendFormat("left outer join M_ZaiSeikyuKbnInfo as t2 on ")
            sql.AppendFormat("t2.JimushoID=t0.JimushoID and t2.SeikyuKbn=t0.KashiSeikyuKbn and ")
            sql.AppendFormat("({0} between t2.FromDate and t2.ToDate or {0}>=t2.UseOutSide)", dateColumnName)
            sql.AppendFormat("where t0.JimushoID=@JimushoID and t0.NaibuID=@NaibuID and ")
            ' isUseOutSide chooses the test. True counts rows where either side's UseOutSide is on
            ' or before the date; False counts rows where either side's ControlKbn is '3'. A row
            ' whose t1 has UseOutSide before the date and whose t2 found nothing is counted under
            ' True, but under False only if t1.ControlKbn is '3'.
            If isUseOutSide Then
                sql.AppendFormat("(t1.UseOutSide<={0} or t2.UseOutSide<={0}) ", dateColumnName)
            Else
                sql.AppendFormat("(t1.ControlKbn='3' or t2.ControlKbn='3') ")
            End If
            ' Each generated SELECT has no trailing semicolon, which lets String.Join chain them
            ' with " union all " into one statement.
            query.Add(sql.ToString)
        Next

        If con Is Nothing Then
            ' GetCountRowConverter yields the first column of each result row, and Cast(Of
            ' Integer) unboxes those values. COUNT(*) returns SQL int, which the reader delivers
            ' as a boxed Integer, so the cast succeeds.
            Return MyBase.ExecSelect(CommandType.Text, String.Join(" union all ", query.ToArray), params, AddressOf GetCountRowConverter, 0).Cast(Of Integer).ToList
        End If
        Return MyBase.ExecSelect(con, trans, CommandType.Text, String.Join(" union all ", query.ToArray), params, AddressOf GetCountRowConverter, 0).Cast(Of Integer).ToList
    End Function

    ''' <summary>
    ''' Row converter used by GetInvoiceKeikasochiUse: returns the value in column 0 of the reader's
    ''' current row, the cnt column, with no type conversion.
    ''' </summary>
    Private Function GetCountRowConverter(ByVal reader As SqlDataReader) As Object
        Return reader(0)
    End Function
End Class
