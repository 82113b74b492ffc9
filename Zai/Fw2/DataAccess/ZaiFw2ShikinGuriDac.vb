' Reads and writes the cash-flow amounts held in M_ZaiShikinGuri, keyed by JimushoID, NaibuID,
' KiKbn and ShikinGuriCode, together with the item list in M_ZaiShikinGuriName, which is filtered
' by GyoshuKbn. Each public method builds a fresh ParameterCollection, picks its SQL text from the
' kiKbn argument, and hands both to the inherited ExecSelect or ExecDelete. When no connection is
' passed, the base overload without a connection is used; otherwise the statement runs on the
' caller's con and trans. Reads pass a factory, GetZaiShikinGuriData or GetShikinguriOutputData,
' that creates the case-sensitive typed DataSet to be returned. Writes take a
' CZaiShikinguriOutputMeisaiData and choose INSERT or UPDATE per row from its RowState.
#Region "Imports"
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports System.Linq

#End Region

''' <summary>
''' The class declares no fields, so every method depends only on its arguments and the inherited
''' helpers. Callers that need a delete and a later insert to succeed or fail together should pass
''' the same con and trans to both calls.
''' </summary>
<ClassVersion("1.4.0")>
Public Class ZaiFw2ShikinGuriDac
    Inherits Zai.Fw.DataAccess.ZaiShikinGuriDac


#Region "消去(FW2) 資金繰に関する事項(機能選択資本等の機能) R-学校 学校法人会計"
    ''' <summary>
    ''' Removes every M_ZaiShikinGuri row of one JimushoID and NaibuID except those of a single
    ''' KiKbn, which is chosen as the opposite of the argument. It returns whatever ExecDelete
    ''' returns. The DataVersion argument is not forwarded; ExecDelete always receives 0 here.
    ''' </summary>
    Public Function DeleteInfoFw2kikbn(ByVal jimushoID As String,
                                       ByVal naibuID As Integer,
                                       ByVal kikbn As Integer,
                                       Optional ByVal con As SqlClient.SqlConnection = Nothing,
                                       Optional ByVal trans As SqlClient.SqlTransaction = Nothing,
                                       Optional ByVal DataVersion As Integer = 0) As Integer
        ' A new collection per call, so parameter values never carry over from an earlier call.
        Dim params As ParameterCollection = New ParameterCollection
        params.Add("@JimushoID", jimushoID)
        params.Add("@NaibuID", naibuID)
        ' The statement deletes rows whose kikbn differs from the bound value, so the mapping
        ' selects what survives. For example, kikbn = 1 binds "0", which keeps KiKbn 0 rows and
        ' deletes rows with KiKbn 1 or 2. kikbn = 0 binds "1" and keeps KiKbn 1. Only 0 and 1 are
        ' mapped, and the value is bound as a string rather than an integer.
        If kikbn = 1 Then
            params.Add("@kikbn", "0")
        ElseIf kikbn = 0 Then
            params.Add("@kikbn", "1")
        End If
        Dim ret As Integer = 0

        ' With no connection supplied, the base-class overload that runs the statement on its own
        ' is used.
        If con Is Nothing Then
            ret = ExecDelete("DELETE FROM M_ZaiShikinGuri " +
                             "WHERE JimushoID = @JimushoID " +
                             "AND NaibuID = @NaibuID AND kikbn <> @kikbn",
                             params,
                             0)
        Else
            ' With a connection supplied, the same text runs on the caller's con and trans, so the
            ' delete can share the caller's transaction.
            ret = ExecDelete(con, trans,
                            "DELETE FROM M_ZaiShikinGuri " +
                            "WHERE JimushoID = @JimushoID " +
                            "AND NaibuID = @NaibuID AND kikbn <> @kikbn",
                             params,
                             0)
        End If

        ' ret holds the ExecDelete result from whichever branch ran; it stays 0 only if that call
        ' returned 0.
        Return ret

    End Function
#End Region

#Region "消去(FW2) 資金繰りに関する事項 R-学校(機能選択資本等の機能) R-学校 学校法人会計"
    ''' <summary>
    ''' Counterpart of DeleteInfoFw2kikbn that deletes only the rows of the given KiKbn for the
    ''' JimushoID and NaibuID. For example, kikbn = 1 removes the KiKbn 1 rows and leaves KiKbn 0
    ''' and 2 untouched. It returns the ExecDelete result.
    ''' </summary>
    Public Function DeleteInfoFw2kikbnFalse(ByVal jimushoID As String,
                                       ByVal naibuID As Integer,
                                       ByVal kikbn As Integer,
                                       Optional ByVal con As SqlClient.SqlConnection = Nothing,
                                       Optional ByVal trans As SqlClient.SqlTransaction = Nothing,
                                       Optional ByVal DataVersion As Integer = 0) As Integer
        Dim params As ParameterCollection = New ParameterCollection
        params.Add("@JimushoID", jimushoID)
        params.Add("@NaibuID", naibuID)
        ' Bound directly as the integer argument, without the 0/1 swap used in DeleteInfoFw2kikbn,
        ' so any KiKbn value can be targeted.
        params.Add("@Kikbn", kikbn)

        Dim ret As Integer = 0

        ' Same connection choice as the other methods: the base overload when con is Nothing,
        ' otherwise the caller's con and trans.
        If con Is Nothing Then
            ret = ExecDelete("DELETE FROM M_ZaiShikinGuri " +
                             "WHERE JimushoID = @JimushoID " +
                             "AND NaibuID = @NaibuID AND kikbn = @Kikbn",
                             params,
                             0)
        Else
            ' Runs on the caller's connection and transaction, so the deletion commits or rolls
            ' back together with the caller's other statements.
            ret = ExecDelete(con, trans,
                             "DELETE FROM M_ZaiShikinGuri " +
                             "WHERE JimushoID = @JimushoID " +
                             "AND NaibuID = @NaibuID AND kikbn = @Kikbn",
                             params,
                             0)
        End If

        Return ret

    End Function
#End Region

#Region "抽出(FW2) 資金繰に関する事項"
    ''' <summary>
    ''' Returns one row for every M_ZaiShikinGuriName entry of the JimushoID and GyoshuKbn, joined
    ''' to the matching M_ZaiShikinGuri amounts for NaibuID and KiKbn. Passing kiKbn = 2 returns the
    ''' rows for both KiKbn 0 and KiKbn 1 in one result. The rows go into the ZaiShikinGuriData
    ''' created by GetZaiShikinGuriData.
    ''' </summary>
    Public Function SelectInfoFw2ZaiShikinGuriData(ByVal jimushoID As String,
                                          ByVal naibuID As Integer,
                                          ByVal gyoshukbn As String,
                                          ByVal kiKbn As Integer,
                                          Optional ByVal con As SqlClient.SqlConnection = Nothing,
                                          Optional ByVal trans As SqlClient.SqlTransaction = Nothing,
                                          Optional ByVal dataVersion As Integer = 0) As DataSet

        ' The SQL text is assembled in the branch below, because kiKbn = 2 needs two SELECTs while
        ' any other value needs one.
        Dim sqlTxt As String
        ' The three parameters bound here are used by every branch; the KiKbn parameters are added
        ' after the text is chosen.
        Dim params As ParameterCollection = New ParameterCollection

        params.Add("@JimushoID", jimushoID)
        params.Add("@NaibuID", naibuID)
        params.Add("@GyoshuKbn", gyoshukbn)

        ' Each SELECT starts from the name table and left-joins the data table. NaibuID and KiKbn
        ' are tested in ON rather than WHERE, so codes without a data row still appear, with null
        ' amounts, and IsNull fills in NaibuID and KiKbn. String.Format puts the parameter name,
        ' not a value, into {0}. With kiKbn = 2 and five codes, the result has ten rows: five
        ' tagged KiKbn 0 and five tagged KiKbn 1, whether or not data exists.
        If kiKbn = 2 Then
            'SELECT文(当年と本年)
            sqlTxt = String.Format("SELECT ShikinGuriName.JimushoID,
                                                    IsNull(ShikinGuri.NaibuID, @NaibuID) AS NaibuID,
                                                    IsNull(ShikinGuri.KiKbn, {0}) AS KiKbn,
                                                    ShikinGuriName.ShikinGuriCode,
                                                    ShikinGuri.ShikinGuriJisseki1KessanNashi,
                                                    ShikinGuri.ShikinGuriJisseki2KessanNashi,
                                                    ShikinGuri.ShikinGuriJisseki3KessanNashi,
                                                    ShikinGuri.ShikinGuriJisseki4KessanNashi,
                                                    ShikinGuri.ShikinGuriJisseki5KessanNashi,
                                                    ShikinGuri.ShikinGuriJisseki6KessanNashi,
                                                    ShikinGuri.ShikinGuriJisseki7KessanNashi,
                                                    ShikinGuri.ShikinGuriJisseki8KessanNashi,
                                                    ShikinGuri.ShikinGuriJisseki9KessanNashi,
                                                    ShikinGuri.ShikinGuriJisseki10KessanNashi,
                                                    ShikinGuri.ShikinGuriJisseki11KessanNashi,
                                                    ShikinGuri.ShikinGuriJisseki12KessanNashi,
                                                    ShikinGuri.ShikinGuriJisseki13KessanNashi,
                                                    ShikinGuri.ShikinGuriJisseki1,
                                                    ShikinGuri.ShikinGuriJisseki2,
                                                    ShikinGuri.ShikinGuriJisseki3,
                                                    ShikinGuri.ShikinGuriJisseki4,
                                                    ShikinGuri.ShikinGuriJisseki5,
                                                    ShikinGuri.ShikinGuriJisseki6,
                                                    ShikinGuri.ShikinGuriJisseki7,
                                                    ShikinGuri.ShikinGuriJisseki8,
                                                    ShikinGuri.ShikinGuriJisseki9,
                                                    ShikinGuri.ShikinGuriJisseki10,
                                                    ShikinGuri.ShikinGuriJisseki11,
                                                    ShikinGuri.ShikinGuriJisseki12,
                                                    ShikinGuri.ShikinGuriJisseki13,
                                                    ShikinGuri.RowVersion,
                                                    ShikinGuri.LastUpdateUserID,
                                                    ShikinGuri.LastUpdateTime
                                             FROM M_ZaiShikinGuriName AS ShikinGuriName
                                             LEFT OUTER JOIN M_ZaiShikinGuri AS ShikinGuri
                                             ON  ShikinGuriName.JimushoID = ShikinGuri.JimushoID
                                             AND ShikinGuriName.ShikinGuriCode = ShikinGuri.ShikinGuriCode
                                             AND ShikinGuri.NaibuID = @NaibuID
                                             AND ShikinGuri.KiKbn = {0}
                                             WHERE ShikinGuriName.JimushoID = @JimushoID
                                             AND ShikinGuriName.GyoshuKbn = @GyoshuKbn ",
                                         "@KiKbn1")
            'SELECT文(前年と前々年)
            sqlTxt = sqlTxt + "UNION "
            ' The second half repeats the first with {0} set to @KiKbn2. Because the KiKbn column
            ' differs between the halves (0 versus 1), UNION never merges a row from one half with
            ' a row from the other.
            sqlTxt = sqlTxt + String.Format("SELECT ShikinGuriName.JimushoID,
                                                    IsNull(ShikinGuri.NaibuID, @NaibuID) AS NaibuID,
                                                    IsNull(ShikinGuri.KiKbn, {0}) AS KiKbn,
                                                    ShikinGuriName.ShikinGuriCode,
                                                    ShikinGuri.ShikinGuriJisseki1KessanNashi,
                                                    ShikinGuri.ShikinGuriJisseki2KessanNashi,
                                                    ShikinGuri.ShikinGuriJisseki3KessanNashi,
                                                    ShikinGuri.ShikinGuriJisseki4KessanNashi,
                                                    ShikinGuri.ShikinGuriJisseki5KessanNashi,
                                                    ShikinGuri.ShikinGuriJisseki6KessanNashi,
                                                    ShikinGuri.ShikinGuriJisseki7KessanNashi,
                                                    ShikinGuri.ShikinGuriJisseki8KessanNashi,
                                                    ShikinGuri.ShikinGuriJisseki9KessanNashi,
                                                    ShikinGuri.ShikinGuriJisseki10KessanNashi,
                                                    ShikinGuri.ShikinGuriJisseki11KessanNashi,
                                                    ShikinGuri.ShikinGuriJisseki12KessanNashi,
                                                    ShikinGuri.ShikinGuriJisseki13KessanNashi,
                                                    ShikinGuri.ShikinGuriJisseki1,
                                                    ShikinGuri.ShikinGuriJisseki2,
                                                    ShikinGuri.ShikinGuriJisseki3,
                                                    ShikinGuri.ShikinGuriJisseki4,
                                                    ShikinGuri.ShikinGuriJisseki5,
                                                    ShikinGuri.ShikinGuriJisseki6,
                                                    ShikinGuri.ShikinGuriJisseki7,
                                                    ShikinGuri.ShikinGuriJisseki8,
                                                    ShikinGuri.ShikinGuriJisseki9,
                                                    ShikinGuri.ShikinGuriJisseki10,
                                                    ShikinGuri.ShikinGuriJisseki11,
                                                    ShikinGuri.ShikinGuriJisseki12,
                                                    ShikinGuri.ShikinGuriJisseki13,
                                                    ShikinGuri.RowVersion,
                                                    ShikinGuri.LastUpdateUserID,
                                                    ShikinGuri.LastUpdateTime
                                             FROM M_ZaiShikinGuriName AS ShikinGuriName
                                             LEFT OUTER JOIN M_ZaiShikinGuri AS ShikinGuri
                                             ON  ShikinGuriName.JimushoID = ShikinGuri.JimushoID
                                             AND ShikinGuriName.ShikinGuriCode = ShikinGuri.ShikinGuriCode
                                             AND ShikinGuri.NaibuID = @NaibuID
                                             AND ShikinGuri.KiKbn = {0}
                                             WHERE ShikinGuriName.JimushoID = @JimushoID
                                             AND ShikinGuriName.GyoshuKbn = @GyoshuKbn ",
                                         "@KiKbn2")
            ' Binds the two halves to KiKbn 0 and KiKbn 1. Parameters are matched by name, so
            ' adding them after the text is built does not matter.
            params.Add("@KiKbn1", 0)
            ' This fixed value, not the kiKbn argument, selects the second period, so 2 itself is
            ' never bound.
            params.Add("@KiKbn2", 1)
        Else

            'SELECT文
            sqlTxt = String.Format("SELECT ShikinGuriName.JimushoID,
                                                    IsNull(ShikinGuri.NaibuID, @NaibuID) AS NaibuID,
                                                    IsNull(ShikinGuri.KiKbn, {0}) AS KiKbn,
                                                    ShikinGuriName.ShikinGuriCode,
                                                    ShikinGuri.ShikinGuriJisseki1KessanNashi,
                                                    ShikinGuri.ShikinGuriJisseki2KessanNashi,
                                                    ShikinGuri.ShikinGuriJisseki3KessanNashi,
                                                    ShikinGuri.ShikinGuriJisseki4KessanNashi,
                                                    ShikinGuri.ShikinGuriJisseki5KessanNashi,
                                                    ShikinGuri.ShikinGuriJisseki6KessanNashi,
                                                    ShikinGuri.ShikinGuriJisseki7KessanNashi,
                                                    ShikinGuri.ShikinGuriJisseki8KessanNashi,
                                                    ShikinGuri.ShikinGuriJisseki9KessanNashi,
                                                    ShikinGuri.ShikinGuriJisseki10KessanNashi,
                                                    ShikinGuri.ShikinGuriJisseki11KessanNashi,
                                                    ShikinGuri.ShikinGuriJisseki12KessanNashi,
                                                    ShikinGuri.ShikinGuriJisseki13KessanNashi,
                                                    ShikinGuri.ShikinGuriJisseki1,
                                                    ShikinGuri.ShikinGuriJisseki2,
                                                    ShikinGuri.ShikinGuriJisseki3,
                                                    ShikinGuri.ShikinGuriJisseki4,
                                                    ShikinGuri.ShikinGuriJisseki5,
                                                    ShikinGuri.ShikinGuriJisseki6,
                                                    ShikinGuri.ShikinGuriJisseki7,
                                                    ShikinGuri.ShikinGuriJisseki8,
                                                    ShikinGuri.ShikinGuriJisseki9,
                                                    ShikinGuri.ShikinGuriJisseki10,
                                                    ShikinGuri.ShikinGuriJisseki11,
                                                    ShikinGuri.ShikinGuriJisseki12,
                                                    ShikinGuri.ShikinGuriJisseki13,
                                                    ShikinGuri.RowVersion,
                                                    ShikinGuri.LastUpdateUserID,
                                                    ShikinGuri.LastUpdateTime
                                             FROM M_ZaiShikinGuriName AS ShikinGuriName
                                             LEFT OUTER JOIN M_ZaiShikinGuri AS ShikinGuri
                                             ON  ShikinGuriName.JimushoID = ShikinGuri.JimushoID
                                             AND ShikinGuriName.ShikinGuriCode = ShikinGuri.ShikinGuriCode
                                             AND ShikinGuri.NaibuID = @NaibuID
                                             AND ShikinGuri.KiKbn = {0}
                                             WHERE ShikinGuriName.JimushoID = @JimushoID
                                             AND ShikinGuriName.GyoshuKbn = @GyoshuKbn ",
                                         "@KiKbn1")
            ' For any kiKbn other than 2, the value is bound unchanged, so only that one KiKbn is
            ' joined and labelled.
            params.Add("@KiKbn1", kiKbn)
        End If

        ' Without a connection, the base overload runs the query; AddressOf passes the factory
        ' that supplies the DataSet to return.
        If con Is Nothing Then
            Return ExecSelect(sqlTxt, params, AddressOf GetZaiShikinGuriData, dataVersion)
        Else
            ' Runs on the caller's connection and transaction, so it can see rows the caller has
            ' written there but not yet committed.
            Return ExecSelect(con, trans, sqlTxt, params, AddressOf GetZaiShikinGuriData, dataVersion)
        End If
    End Function

    ''' <summary>
    ''' Factory handed to ExecSelect. It creates a new ZaiShikinGuriData for every query, so results
    ''' from separate calls never share a DataSet.
    ''' </summary>
    Private Function GetZaiShikinGuriData() As DataSet
        Dim ki As Zai.Fw.Data.ZaiShikinGuriData =
                                New Zai.Fw.Data.ZaiShikinGuriData

        ' Makes string comparisons inside the DataSet, such as Select filters and unique
        ' constraints, case-sensitive.
        ki.CaseSensitive = True

        Return ki
    End Function
#End Region

#Region "消去(FW2) 資金繰に関する事項"
    ''' <summary>
    ''' Clears the M_ZaiShikinGuri rows of a JimushoID and NaibuID for one KiKbn, or for KiKbn 0 and
    ''' 1 together when kikbn is 2. This matches the periods that SelectInfoFw2ZaiShikinGuriData
    ''' returns for the same argument. No count is returned.
    ''' </summary>
    Public Sub DeleteInfoFw2ShikinGuriCalc(ByVal jimushoID As String,
                                  ByVal naibuID As Integer,
                                  ByVal kikbn As Integer,
                                  Optional ByVal con As SqlClient.SqlConnection = Nothing,
                                  Optional ByVal trans As SqlClient.SqlTransaction = Nothing,
                                  Optional ByVal DataVersion As Integer = 0)

        Dim params As ParameterCollection = New ParameterCollection

        ' The base text ends with a space after @NaibuID, so the AND clause appended below does
        ' not run into the parameter name.
        Dim sqlTxt As String = "DELETE FROM M_ZaiShikinGuri " +
                               "WHERE JimushoID = @JimushoID " +
                               "AND NaibuID = @NaibuID "
        params.Add("@JimushoID", jimushoID)
        params.Add("@NaibuID", naibuID)

        ' With kikbn = 2, the bound value becomes 1 and the test becomes <=. Rows with KiKbn 0 and
        ' 1 are removed in one statement, and a row with KiKbn 2 is kept.
        If kikbn = 2 Then
            sqlTxt = sqlTxt + "AND KiKbn <= @kikbn"
            params.Add("@KiKbn", 1)
        Else
            ' For any other value, exactly that KiKbn is removed; for example, 0 deletes only the
            ' KiKbn 0 rows.
            sqlTxt = sqlTxt + "AND KiKbn = @kikbn"
            params.Add("@KiKbn", kikbn)
        End If

        ' The ExecDelete result is discarded because this method is a Sub.
        If con Is Nothing Then
            ExecDelete(sqlTxt, params, 0)
        Else
            ExecDelete(con, trans, sqlTxt, params, 0)
        End If

    End Sub
#End Region

#Region "出力機能paper05資金繰抽出(FW2)"
    ''' <summary>
    ''' Returns name, code and the thirteen ShikinGuriJisseki amounts for one JimushoID, NaibuID,
    ''' KiKbn and GyoshuKbn, ordered by ShikinGuriCode. The result is loaded into the
    ''' CZaiShikinguriOutputMeisaiData from GetShikinguriOutputData. Unlike SelectInfoFw2ShikinGuri,
    ''' it starts from the data table, so it lists only codes that have saved amounts.
    ''' </summary>
    Public Function SelectInfoFw2ShikinguriOutputJoin(ByVal jimushoID As String,
                                                    ByVal naibuID As Integer,
                                                    ByVal kiKbn As Integer,
                                                    ByVal gyoshuKbn As String,
                                                    Optional ByVal con As SqlClient.SqlConnection = Nothing,
                                                    Optional ByVal trans As SqlClient.SqlTransaction = Nothing,
                                                    Optional ByVal DataVersion As Integer = 0) As DataSet

        Dim sql As String

        ' The GyoshuKbn test is in WHERE on the joined name table, so data rows with no matching
        ' name row, or a name row of another GyoshuKbn, are dropped. The KessanNashi columns are
        ' not selected.
        sql = "SELECT " +
                " ShikinGuriName.ShikinGuriName AS ShikinGuriName, " +
                " ShikinGuriName.ShikinGuriCode AS ShikinGuriCode, " +
                " ShikinGuri.ShikinGuriJisseki1 AS ShikinGuriJisseki1, " +
                " ShikinGuri.ShikinGuriJisseki2 AS ShikinGuriJisseki2, " +
                " ShikinGuri.ShikinGuriJisseki3 AS ShikinGuriJisseki3, " +
                " ShikinGuri.ShikinGuriJisseki4 AS ShikinGuriJisseki4, " +
                " ShikinGuri.ShikinGuriJisseki5 AS ShikinGuriJisseki5, " +
                " ShikinGuri.ShikinGuriJisseki6 AS ShikinGuriJisseki6, " +
                " ShikinGuri.ShikinGuriJisseki7 AS ShikinGuriJisseki7, " +
                " ShikinGuri.ShikinGuriJisseki8 AS ShikinGuriJisseki8, " +
                " ShikinGuri.ShikinGuriJisseki9 AS ShikinGuriJisseki9, " +
                " ShikinGuri.ShikinGuriJisseki10 AS ShikinGuriJisseki10, " +
                " ShikinGuri.ShikinGuriJisseki11 AS ShikinGuriJisseki11, " +
                " ShikinGuri.ShikinGuriJisseki12 AS ShikinGuriJisseki12, " +
                " ShikinGuri.ShikinGuriJisseki13 AS ShikinGuriJisseki13 " +
                "FROM " +
                " M_ZaiShikinGuri As ShikinGuri " +
                " LEFT OUTER JOIN M_ZaiShikinGuriName AS ShikinGuriName " +
                "              ON ShikinGuri.JimushoID = ShikinGuriName.JimushoID" +
                "              AND ShikinGuri.ShikinGuriCode = ShikinGuriName.ShikinGuriCode " +
                "WHERE ShikinGuri.JimushoID = @JimushoID  " +
                " AND ShikinGuri.NaibuID = @NaibuID  " +
                " AND ShikinGuriName.GyoshuKbn = @gyoshuKbn  " +
                " AND ShikinGuri.Kikbn = @kiKbn ORDER BY ShikinGuri.ShikinGuriCode ASC " '本年度

        ' Parameter names here are lower-case variants, such as @gyoshuKbn and @kiKbn, written to
        ' match the text above.
        Dim params As ParameterCollection = New ParameterCollection

        params.Add("@JimushoID", jimushoID)
        params.Add("@NaibuID", naibuID)
        params.Add("@gyoshuKbn", gyoshuKbn)
        params.Add("@kiKbn", kiKbn)
        ' Both branches use GetShikinguriOutputData, so the result type is the same whichever
        ' connection path runs.
        If con Is Nothing Then
            Return ExecSelect(sql, params, AddressOf GetShikinguriOutputData, DataVersion)
        Else
            Return ExecSelect(con, trans, sql, params, AddressOf GetShikinguriOutputData, DataVersion)
        End If
    End Function
#End Region

#Region "出力機能paper05資金繰抽出(FW2)"
    ''' <summary>
    ''' Returns every M_ZaiShikinGuriName code of a JimushoID and GyoshuKbn with its
    ''' ShikinGuriJisseki amounts for NaibuID and KiKbn, ordered by code. NaibuID and KiKbn are
    ''' tested inside the ON clause, so codes without a data row still appear with null amounts.
    ''' This differs from SelectInfoFw2ShikinguriOutputJoin, which omits such codes.
    ''' </summary>
    Public Function SelectInfoFw2ShikinGuri(ByVal jimushoID As String,
                                                    ByVal naibuID As Integer,
                                                    ByVal kiKbn As Integer,
                                                    ByVal gyoshuKbn As String,
                                                    Optional ByVal con As SqlClient.SqlConnection = Nothing,
                                                    Optional ByVal trans As SqlClient.SqlTransaction = Nothing,
                                                    Optional ByVal dataVersion As Integer = 0) As DataSet

        ' The same four parameters serve both branches; only the connection overload differs.
        Dim params As ParameterCollection = New ParameterCollection

        params.Add("@JimushoID", jimushoID)
        params.Add("@NaibuID", naibuID)
        params.Add("@gyoshuKbn", gyoshuKbn)
        params.Add("@kiKbn", kiKbn)

        If con Is Nothing Then
            ' The joined NaibuID and KiKbn are not selected, so the rows carry no period marker;
            ' callers must remember which kiKbn they asked for.
            Return ExecSelect("SELECT " +
                                " ShikinGuriName.ShikinGuriName, " +
                                " ShikinGuriName.ShikinGuriCode, " +
                                " ShikinGuriJisseki1, " +
                                " ShikinGuriJisseki2, " +
                                " ShikinGuriJisseki3, " +
                                " ShikinGuriJisseki4, " +
                                " ShikinGuriJisseki5, " +
                                " ShikinGuriJisseki6, " +
                                " ShikinGuriJisseki7, " +
                                " ShikinGuriJisseki8, " +
                                " ShikinGuriJisseki9, " +
                                " ShikinGuriJisseki10, " +
                                " ShikinGuriJisseki11, " +
                                " ShikinGuriJisseki12, " +
                                " ShikinGuriJisseki13 " +
                                "FROM " +
                                " M_ZaiShikinGuriName As ShikinGuriName " +
                                " LEFT OUTER JOIN M_ZaiShikinGuri AS ShikinGuri " +
                                " ON ShikinGuriName.JimushoID = ShikinGuri.JimushoID " +
                                " AND ShikinGuri.ShikinGuriCode = ShikinGuriName.ShikinGuriCode " +
                                " AND ShikinGuri.NaibuID = @NaibuID " +
                                " AND ShikinGuri.Kikbn = @kiKbn" +
                                " WHERE ShikinGuriName.JimushoID = @JimushoID " +
                                " AND ShikinGuriName.GyoshuKbn = @gyoshuKbn" +
                                " ORDER BY ShikinGuriName.ShikinGuriCode ASC ",
                                 params, AddressOf GetShikinguriOutputData, dataVersion)
        Else
            ' Same text as the branch above, run on the caller's con and trans.
            Return ExecSelect(con, trans, "SELECT " +
                                  " ShikinGuriName.ShikinGuriName, " +
                                  " ShikinGuriName.ShikinGuriCode, " +
                                  " ShikinGuriJisseki1, " +
                                  " ShikinGuriJisseki2, " +
                                  " ShikinGuriJisseki3, " +
                                  " ShikinGuriJisseki4, " +
                                  " ShikinGuriJisseki5, " +
                                  " ShikinGuriJisseki6, " +
                                  " ShikinGuriJisseki7, " +
                                  " ShikinGuriJisseki8, " +
                                  " ShikinGuriJisseki9, " +
                                  " ShikinGuriJisseki10, " +
                                  " ShikinGuriJisseki11, " +
                                  " ShikinGuriJisseki12, " +
                                  " ShikinGuriJisseki13 " +
                                  "FROM " +
                                  " M_ZaiShikinGuriName As ShikinGuriName " +
                                  " LEFT OUTER JOIN M_ZaiShikinGuri AS ShikinGuri " +
                                  " ON ShikinGuriName.JimushoID = ShikinGuri.JimushoID " +
                                  " AND ShikinGuri.ShikinGuriCode = ShikinGuriName.ShikinGuriCode " +
                                  " AND ShikinGuri.NaibuID = @NaibuID " +
                                  " AND ShikinGuri.Kikbn = @kiKbn" +
                                  " WHERE ShikinGuriName.JimushoID = @JimushoID " +
                                  " AND ShikinGuriName.GyoshuKbn = @gyoshuKbn" +
                                  " ORDER BY ShikinGuriName.ShikinGuriCode ASC ",
                                  params, AddressOf GetShikinguriOutputData, dataVersion)
        End If

    End Function
#End Region


#Region "データセット取得処理"
    ''' <summary>
    ''' Factory shared by both output queries. It returns a new case-sensitive
    ''' CZaiShikinguriOutputMeisaiData for every call, which is also the type that
    ''' InsertUpdateInfoFw2ShikinGuri accepts.
    ''' </summary>
    Private Function GetShikinguriOutputData() As DataSet
        Dim ki As New Zai.Fw2.Data.CZaiShikinguriOutputMeisaiData

        ki.CaseSensitive = True
        Return ki
    End Function
#End Region

#Region "登録(FW2) 資金繰に関する事項(上書き)"
    ''' <summary>
    ''' 資金繰に関する事項(上書き)
    ''' </summary>

    '新年度の当年度から前前年度の金額を追加・更新
    Public Function InsertUpdateInfoFw2ShikinGuri(ByVal jimushoID As String,
                                          ByVal naibuID As Integer,
                                          ByVal kiKbn As Integer,
                                          ByVal shikinguriData As Zai.Fw2.Data.CZaiShikinguriOutputMeisaiData,
                                          Optional ByVal con As SqlClient.SqlConnection = Nothing,
                                          Optional ByVal trans As SqlClient.SqlTransaction = Nothing,
                                          Optional ByVal dataVersion As Integer = 0,
                                          Optional ByVal userID As String = "") As Integer
        ' An empty table returns 0 without touching the database or building any SQL.
        If shikinguriData.C_ZaiShikinguriOutputMeisai.Count = 0 Then
            Return 0
        End If

        Dim sql As String = String.Empty
        Dim ret As Integer = 0
        Dim params As ParameterCollection = New ParameterCollection

        ' All parameters are declared once, by name and without values, and the loop overwrites
        ' their values for each row. Every name used by either the INSERT or the UPDATE text must
        ' be declared here.
        params.Add("@JimushoID")
        params.Add("@NaibuID")
        params.Add("@KiKbn")
        params.Add("@ShikinGuriCode")
        params.Add("@ShikinGuriJisseki1KessanNashi")
        params.Add("@ShikinGuriJisseki2KessanNashi")
        params.Add("@ShikinGuriJisseki3KessanNashi")
        params.Add("@ShikinGuriJisseki4KessanNashi")
        params.Add("@ShikinGuriJisseki5KessanNashi")
        params.Add("@ShikinGuriJisseki6KessanNashi")
        params.Add("@ShikinGuriJisseki7KessanNashi")
        params.Add("@ShikinGuriJisseki8KessanNashi")
        params.Add("@ShikinGuriJisseki9KessanNashi")
        params.Add("@ShikinGuriJisseki10KessanNashi")
        params.Add("@ShikinGuriJisseki11KessanNashi")
        params.Add("@ShikinGuriJisseki12KessanNashi")
        params.Add("@ShikinGuriJisseki13KessanNashi")
        params.Add("@ShikinGuriJisseki1")
        params.Add("@ShikinGuriJisseki2")
        params.Add("@ShikinGuriJisseki3")
        params.Add("@ShikinGuriJisseki4")
        params.Add("@ShikinGuriJisseki5")
        params.Add("@ShikinGuriJisseki6")
        params.Add("@ShikinGuriJisseki7")
        params.Add("@ShikinGuriJisseki8")
        params.Add("@ShikinGuriJisseki9")
        params.Add("@ShikinGuriJisseki10")
        params.Add("@ShikinGuriJisseki11")
        params.Add("@ShikinGuriJisseki12")
        params.Add("@ShikinGuriJisseki13")
        params.Add("@LastUpdateUserID")
        params.Add("@LastUpdateTime")

        ' Iterates every row, including unchanged and deleted ones. Only rows with RowState Added
        ' or Modified produce a statement; all others leave sql empty and are skipped.
        For Each row As Zai.Fw2.Data.CZaiShikinguriOutputMeisaiData.C_ZaiShikinguriOutputMeisaiRow In shikinguriData.C_ZaiShikinguriOutputMeisai
            '登録データ(RowState Is Added,Modified)
            If row.RowState = DataRowState.Added Then 'insert action when data is added
                ' New rows are inserted under the method's jimushoID, naibuID and kiKbn together
                ' with the row's ShikinGuriCode, so all rows in one call are stored under the same
                ' key and period.
                sql = " INSERT INTO M_ZaiShikinGuri " +
                      "( " +
                          "JimushoID," +
                          "NaibuID," +
                          "KiKbn," +
                          "ShikinGuriCode," +
                          "ShikinGuriJisseki1KessanNashi," +
                          "ShikinGuriJisseki2KessanNashi," +
                          "ShikinGuriJisseki3KessanNashi," +
                          "ShikinGuriJisseki4KessanNashi," +
                          "ShikinGuriJisseki5KessanNashi," +
                          "ShikinGuriJisseki6KessanNashi," +
                          "ShikinGuriJisseki7KessanNashi," +
                          "ShikinGuriJisseki8KessanNashi," +
                          "ShikinGuriJisseki9KessanNashi," +
                          "ShikinGuriJisseki10KessanNashi," +
                          "ShikinGuriJisseki11KessanNashi," +
                          "ShikinGuriJisseki12KessanNashi," +
                          "ShikinGuriJisseki13KessanNashi," +
                          "ShikinGuriJisseki1," +
                          "ShikinGuriJisseki2," +
                          "ShikinGuriJisseki3," +
                          "ShikinGuriJisseki4," +
                          "ShikinGuriJisseki5," +
                          "ShikinGuriJisseki6," +
                          "ShikinGuriJisseki7," +
                          "ShikinGuriJisseki8," +
                          "ShikinGuriJisseki9," +
                          "ShikinGuriJisseki10," +
                          "ShikinGuriJisseki11," +
                          "ShikinGuriJisseki12," +
                          "ShikinGuriJisseki13," +
                          "LastUpdateUserID," +
                          "LastUpdateTime" +
                      " ) " +
                     " VALUES ( " +
                          "@JimushoID," +
                          "@NaibuID," +
                          "@KiKbn," +
                          "@ShikinGuriCode,  " +
                          "@ShikinGuriJisseki1KessanNashi," +
                          "@ShikinGuriJisseki2KessanNashi," +
                          "@ShikinGuriJisseki3KessanNashi,  " +
                          "@ShikinGuriJisseki4KessanNashi," +
                          "@ShikinGuriJisseki5KessanNashi," +
                          "@ShikinGuriJisseki6KessanNashi,  " +
                          "@ShikinGuriJisseki7KessanNashi," +
                          "@ShikinGuriJisseki8KessanNashi," +
                          "@ShikinGuriJisseki9KessanNashi,  " +
                          "@ShikinGuriJisseki10KessanNashi," +
                          "@ShikinGuriJisseki11KessanNashi," +
                          "@ShikinGuriJisseki12KessanNashi,  " +
                          "@ShikinGuriJisseki13KessanNashi,  " +
                          "@ShikinGuriJisseki1," +
                          "@ShikinGuriJisseki2," +
                          "@ShikinGuriJisseki3,  " +
                          "@ShikinGuriJisseki4," +
                          "@ShikinGuriJisseki5," +
                          "@ShikinGuriJisseki6,  " +
                          "@ShikinGuriJisseki7," +
                          "@ShikinGuriJisseki8," +
                          "@ShikinGuriJisseki9,  " +
                          "@ShikinGuriJisseki10," +
                          "@ShikinGuriJisseki11," +
                          "@ShikinGuriJisseki12,  " +
                          "@ShikinGuriJisseki13,  " +
                          "@LastUpdateUserID," +
                          "@LastUpdateTime" +
                      " ) "

            ElseIf row.RowState = DataRowState.Modified Then
                ' Modified rows update the amounts and the last-update fields of the row matched
                ' by JimushoID, NaibuID, KiKbn and ShikinGuriCode. Key columns are never changed.
                ' If no such row exists, the statement matches nothing.
                sql = " UPDATE M_ZaiShikinGuri " +
                         " SET  " +
                             " ShikinGuriJisseki1KessanNashi = @ShikinGuriJisseki1KessanNashi ,  " +
                             " ShikinGuriJisseki2KessanNashi = @ShikinGuriJisseki2KessanNashi ,  " +
                             " ShikinGuriJisseki3KessanNashi = @ShikinGuriJisseki3KessanNashi ,  " +
                             " ShikinGuriJisseki4KessanNashi = @ShikinGuriJisseki4KessanNashi ,  " +
                             " ShikinGuriJisseki5KessanNashi = @ShikinGuriJisseki5KessanNashi ,  " +
                             " ShikinGuriJisseki6KessanNashi = @ShikinGuriJisseki6KessanNashi ,  " +
                             " ShikinGuriJisseki7KessanNashi = @ShikinGuriJisseki7KessanNashi ,  " +
                             " ShikinGuriJisseki8KessanNashi = @ShikinGuriJisseki8KessanNashi ,  " +
                             " ShikinGuriJisseki9KessanNashi = @ShikinGuriJisseki9KessanNashi ,  " +
                             " ShikinGuriJisseki10KessanNashi = @ShikinGuriJisseki10KessanNashi ,  " +
                             " ShikinGuriJisseki11KessanNashi = @ShikinGuriJisseki11KessanNashi ,  " +
                             " ShikinGuriJisseki12KessanNashi = @ShikinGuriJisseki12KessanNashi ,  " +
                             " ShikinGuriJisseki13KessanNashi = @ShikinGuriJisseki13KessanNashi ,  " +
                             " ShikinGuriJisseki1 = @ShikinGuriJisseki1 ,  " +
                             " ShikinGuriJisseki2 = @ShikinGuriJisseki2 ,  " +
                             " ShikinGuriJisseki3 = @ShikinGuriJisseki3 ,  " +
                             " ShikinGuriJisseki4 = @ShikinGuriJisseki4 ,  " +
                             " ShikinGuriJisseki5 = @ShikinGuriJisseki5 ,  " +
                             " ShikinGuriJisseki6 = @ShikinGuriJisseki6 ,  " +
                             " ShikinGuriJisseki7 = @ShikinGuriJisseki7 ,  " +
                             " ShikinGuriJisseki8 = @ShikinGuriJisseki8 ,  " +
                             " ShikinGuriJisseki9 = @ShikinGuriJisseki9 ,  " +
                             " ShikinGuriJisseki10 = @ShikinGuriJisseki10 ,  " +
                             " ShikinGuriJisseki11 = @ShikinGuriJisseki11 ,  " +
                             " ShikinGuriJisseki12 = @ShikinGuriJisseki12 ,  " +
                             " ShikinGuriJisseki13 = @ShikinGuriJisseki13 ,  " +
                             " LastUpdateUserID = @LastUpdateUserID ,  " +
                             " LastUpdateTime = @LastUpdateTime " +
                             " WHERE  " +
                             " JimushoID = @JimushoID AND  " +
                             " NaibuID = @NaibuID AND " +
                             " KiKbn = @Kikbn AND " +
                             " ShikinGuriCode = @ShikinGuriCode"
            End If
            '登録処理 or 更新処理
            If Not sql.Equals(String.Empty) Then
                ' Key values come from the method arguments, not the row; only ShikinGuriCode is
                ' taken from the row.
                params.Item("@JimushoID").Value = jimushoID
                params.Item("@NaibuID").Value = naibuID
                params.Item("@KiKbn").Value = kiKbn
                params.Item("@ShikinGuriCode").Value = row.ShikinGuriCode
                ' Each KessanNashi parameter gets the same row.ShikinGuriJisseki value as its
                ' plain counterpart, so both column sets are stored with identical amounts.
                params.Item("@ShikinGuriJisseki1KessanNashi").Value = row.ShikinGuriJisseki1
                params.Item("@ShikinGuriJisseki2KessanNashi").Value = row.ShikinGuriJisseki2
                params.Item("@ShikinGuriJisseki3KessanNashi").Value = row.ShikinGuriJisseki3
                params.Item("@ShikinGuriJisseki4KessanNashi").Value = row.ShikinGuriJisseki4
                params.Item("@ShikinGuriJisseki5KessanNashi").Value = row.ShikinGuriJisseki5
                params.Item("@ShikinGuriJisseki6KessanNashi").Value = row.ShikinGuriJisseki6
                params.Item("@ShikinGuriJisseki7KessanNashi").Value = row.ShikinGuriJisseki7
                params.Item("@ShikinGuriJisseki8KessanNashi").Value = row.ShikinGuriJisseki8
                params.Item("@ShikinGuriJisseki9KessanNashi").Value = row.ShikinGuriJisseki9
                params.Item("@ShikinGuriJisseki10KessanNashi").Value = row.ShikinGuriJisseki10
                params.Item("@ShikinGuriJisseki11KessanNashi").Value = row.ShikinGuriJisseki11
                params.Item("@ShikinGuriJisseki12KessanNashi").Value = row.ShikinGuriJisseki12
                params.Item("@ShikinGuriJisseki13KessanNashi").Value = row.ShikinGuriJisseki13
                params.Item("@ShikinGuriJisseki1").Value = row.ShikinGuriJisseki1
                params.Item("@ShikinGuriJisseki2").Value = row.ShikinGuriJisseki2
                params.Item("@ShikinGuriJisseki3").Value = row.ShikinGuriJisseki3
                params.Item("@ShikinGuriJisseki4").Value = row.ShikinGuriJisseki4
                params.Item("@ShikinGuriJisseki5").Value = row.ShikinGuriJisseki5
                params.Item("@ShikinGuriJisseki6").Value = row.ShikinGuriJisseki6
                params.Item("@ShikinGuriJisseki7").Value = row.ShikinGuriJisseki7
                params.Item("@ShikinGuriJisseki8").Value = row.ShikinGuriJisseki8
                params.Item("@ShikinGuriJisseki9").Value = row.ShikinGuriJisseki9
                params.Item("@ShikinGuriJisseki10").Value = row.ShikinGuriJisseki10
                params.Item("@ShikinGuriJisseki11").Value = row.ShikinGuriJisseki11
                params.Item("@ShikinGuriJisseki12").Value = row.ShikinGuriJisseki12
                params.Item("@ShikinGuriJisseki13").Value = row.ShikinGuriJisseki13
                ' An empty userID, the default, is stored as is.
                params.Item("@LastUpdateUserID").Value = userID
                ' Now is read once per row, so rows written in one call can carry slightly
                ' different local times.
                params.Item("@LastUpdateTime").Value = Now

                ' Both the INSERT and the UPDATE run through ExecDelete with the caller's
                ' dataVersion, and each result is added to ret.
                If con Is Nothing Then
                    ret += ExecDelete(sql, params, dataVersion)
                Else
                    ret += ExecDelete(con, trans, sql, params, dataVersion)
                End If
                ' Resetting sql is what lets the next Unchanged or Deleted row be skipped; without
                ' it, that row would re-run the previous statement with stale values.
                sql = String.Empty
            End If
        Next

        ' Returns the sum of the ExecDelete results for all Added and Modified rows, or 0 when
        ' there were none.
        Return ret
    End Function
#End Region
#Region "削除(FW2) 資金繰に関する事項 R-学校(機能選択資本等の機能) R-学校 学校法人会計"
    ''' <summary>
    ''' Deletes the M_ZaiShikinGuri rows of a JimushoID and NaibuID for exactly the given KiKbn,
    ''' with no special meaning for 2. It is the same deletion as DeleteInfoFw2kikbnFalse but
    ''' returns nothing.
    ''' </summary>
    Public Sub DeleteInfoFw2ShikinGuri(ByVal jimushoID As String,
                                  ByVal naibuID As Integer,
                                  ByVal kikbn As Integer,
                                  Optional ByVal con As SqlClient.SqlConnection = Nothing,
                                  Optional ByVal trans As SqlClient.SqlTransaction = Nothing,
                                  Optional ByVal dataVersion As Integer = 0)

        Dim params As ParameterCollection = New ParameterCollection

        ' The trailing space after @KiKbn is harmless; nothing is appended to this text.
        Dim sqlTxt As String = "DELETE FROM M_ZaiShikinGuri " +
                               "WHERE JimushoID = @JimushoID " +
                               "AND NaibuID = @NaibuID AND KiKbn = @KiKbn "
        params.Add("@JimushoID", jimushoID)
        params.Add("@NaibuID", naibuID)
        params.Add("@KiKbn", kikbn)



        ' The ExecDelete result is discarded, and 0 is passed instead of the dataVersion argument.
        If con Is Nothing Then
            ExecDelete(sqlTxt,
                       params,
                       0)
        Else
            ExecDelete(con, trans, sqlTxt,
                       params,
                       0)
        End If

    End Sub
#End Region

End Class
