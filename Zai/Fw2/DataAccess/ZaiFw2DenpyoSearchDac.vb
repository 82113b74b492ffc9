' Runs the stored procedure UP_ZaiFw2DenpyoSearch and returns its rows in a case-sensitive
' CZaiShiwakeSearchKekkaInfoData. DenpyoSearch copies the user context, the caller's flags and
' each field of the search conditions into named parameters. It bracket-escapes the free-text
' fields through EscapeQ and hands the private factory to the base ExecSelect. When a connection
' is passed, the query runs on it and the caller's transaction; otherwise the base overload
' without a connection is used.
Option Strict On
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Public Class ZaiFw2DenpyoSearchDac
    Inherits ZaiDacBase
    Public Function DenpyoSearch(ByVal userContext As UserContextData,
                                ByVal searchJyoken As ZaiFw2SearchJyokenData,
                                ByVal isZeinukiOmitSeparate As Boolean,
                                ByVal furikaeZeikomiDenKbn As Boolean,
                                ByVal sortNumberKbn As String,
                                Optional ByVal con As SqlConnection = Nothing,
                                Optional ByVal trans As SqlTransaction = Nothing,
                                Optional ByVal dataVersion As Integer = 0) As DataSet

        ' Every condition is added unconditionally, so an unused filter still reaches the
        ' procedure as whatever value the search data holds rather than being omitted.
        Dim colParam As New DacBase.ParameterCollection
        colParam.Add("@JimushoID", userContext.JimushoID)
        colParam.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        colParam.Add("@IsZeinukiOmitSeparate", isZeinukiOmitSeparate)
        ' The parameter name differs from the argument: furikaeZeikomiDenKbn arrives in the
        ' procedure as @ZeiDenpyoKbn.
        colParam.Add("@ZeiDenpyoKbn", furikaeZeikomiDenKbn)
        colParam.Add("@SortNumberKbn", sortNumberKbn)
        colParam.Add("@SearchJyokenKbn", searchJyoken.SearchJyokenKbn)
        colParam.Add("@DenpyoDateYearFrom", searchJyoken.DenpyoDateYearFrom)
        colParam.Add("@DenpyoDateMonthFrom", searchJyoken.DenpyoDateMonthFrom)
        colParam.Add("@DenpyoDateDayFrom", searchJyoken.DenpyoDateDayFrom)
        colParam.Add("@DenpyoDateYearTo", searchJyoken.DenpyoDateYearTo)
        colParam.Add("@DenpyoDateMonthTo", searchJyoken.DenpyoDateMonthTo)
        colParam.Add("@DenpyoDateDayTo", searchJyoken.DenpyoDateDayTo)
        colParam.Add("@KariKamokuCodeFrom", searchJyoken.KariKamokuCodeFrom)
        colParam.Add("@KariHojoCodeFrom", searchJyoken.KariHojoCodeFrom)
        colParam.Add("@KariKamokuCodeTo", searchJyoken.KariKamokuCodeTo)
        colParam.Add("@KariHojoCodeTo", searchJyoken.KariHojoCodeTo)
        colParam.Add("@KariRonriKbn", searchJyoken.KariRonriKbn)
        colParam.Add("@KashiKamokuCodeFrom", searchJyoken.KashiKamokuCodeFrom)
        colParam.Add("@KashiHojoCodeFrom", searchJyoken.KashiHojoCodeFrom)
        colParam.Add("@KashiKamokuCodeTo", searchJyoken.KashiKamokuCodeTo)
        colParam.Add("@KashiHojoCodeTo", searchJyoken.KashiHojoCodeTo)
        colParam.Add("@KessanShiwakeKbn", searchJyoken.KessanShiwakeKbn)
        colParam.Add("@DenpyoNumberFrom", searchJyoken.DenpyoNumberFrom)
        colParam.Add("@DenpyoNumberTo", searchJyoken.DenpyoNumberTo)
        ' A missing amount becomes DBNull.Value, so the procedure receives SQL NULL. The CType to
        ' Object gives both branches of If a common type, which Option Strict On requires.
        colParam.Add("@KingakuFrom", If(searchJyoken.KingakuFrom Is Nothing, DBNull.Value, CType(searchJyoken.KingakuFrom, Object)))
        colParam.Add("@KingakuTo", If(searchJyoken.KingakuTo Is Nothing, DBNull.Value, CType(searchJyoken.KingakuTo, Object)))
        ' Under VB's = operator Nothing equals String.Empty, so a Nothing field is sent as an
        ' empty string and EscapeQ only ever sees non-empty text. The same rule applies to
        ' Tekiyo2, Tekiyo3 and FusenText.
        colParam.Add("@Tekiyo1", If(searchJyoken.Tekiyo1 = String.Empty, String.Empty, EscapeQ(searchJyoken.Tekiyo1)))
        colParam.Add("@Tekiyo2", If(searchJyoken.Tekiyo2 = String.Empty, String.Empty, EscapeQ(searchJyoken.Tekiyo2)))
        colParam.Add("@Tekiyo3", If(searchJyoken.Tekiyo3 = String.Empty, String.Empty, EscapeQ(searchJyoken.Tekiyo3)))
        colParam.Add("@TekiyoRonriKbn", searchJyoken.TekiyoRonriKbn)
        colParam.Add("@BumonKariKashiKbn", searchJyoken.BumonKariKashiKbn)
        colParam.Add("@BumonCodeFrom", searchJyoken.BumonCodeFrom)
        colParam.Add("@BumonCodeTo", searchJyoken.BumonCodeTo)
        colParam.Add("@InputKariKashiKbn", searchJyoken.InputKariKashiKbn)
        colParam.Add("@InputMatchKbn", searchJyoken.InputMatchKbn)
        colParam.Add("@InputKbn", searchJyoken.InputKbn)
        colParam.Add("@ZeiritsuKariKashiKbn", searchJyoken.ZeiritsuKariKashiKbn)
        colParam.Add("@ZeiritsuMatchKbn", searchJyoken.ZeiritsuMatchKbn)
        colParam.Add("@ZeiritsuKbn", searchJyoken.ZeiritsuKbn)
        colParam.Add("@KazeiKariKashiKbn", searchJyoken.KazeiKariKashiKbn)
        colParam.Add("@KazeiMatchKbn", searchJyoken.KazeiMatchKbn)
        colParam.Add("@KazeiKbnFrom", searchJyoken.KazeiKbnFrom)
        colParam.Add("@KazeiKbnTo", searchJyoken.KazeiKbnTo)
        colParam.Add("@SeikyuKariKashiKbn", searchJyoken.SeikyuKariKashiKbn)
        colParam.Add("@SeikyuMatchKbn", searchJyoken.SeikyuMatchKbn)
        colParam.Add("@SeikyuKbn", searchJyoken.SeikyuKbn)
        colParam.Add("@ZeikomiSanmanKbn", searchJyoken.ZeikomiSanmanKbn)
        colParam.Add("@ImportShiwake", searchJyoken.ImportShiwake)
        colParam.Add("@KakuninMarkNaibuID", searchJyoken.KakuninMarkNaibuID)
        colParam.Add("@FusenColorKbn", searchJyoken.FusenColorKbn)
        colParam.Add("@FusenText", If(searchJyoken.FusenText = String.Empty, String.Empty, EscapeQ(searchJyoken.FusenText)))
        colParam.Add("@NaibuTorihikiKbn", searchJyoken.NaibuTorihikiKbn)
        colParam.Add("@DeleteKbn", searchJyoken.DeleteKbn)
        colParam.Add("@TokureiName", searchJyoken.TokureiName)
        ' Passing a connection lets the search run inside the caller's connection and transaction.
        ' Without one, the base class's connectionless overload is used.
        If con Is Nothing Then
            ' Both branches use the same procedure name, parameters, factory and dataVersion, and
            ' only the connection and transaction differ, so a change to one call must be mirrored
            ' in the other.
            Return ExecSelect(CommandType.StoredProcedure, "UP_ZaiFw2DenpyoSearch", colParam, AddressOf GetCZaiShiwakeSearchKekkaInfo, dataVersion)
        Else
            Return ExecSelect(con, trans, CommandType.StoredProcedure, "UP_ZaiFw2DenpyoSearch", colParam, AddressOf GetCZaiShiwakeSearchKekkaInfo, dataVersion)
        End If
    End Function
    Private Function GetCZaiShiwakeSearchKekkaInfo() As DataSet
        Dim dataSet As New CZaiShiwakeSearchKekkaInfoData
        ' CaseSensitive makes string comparisons within the returned DataSet, such as Select
        ' filters and sorts, distinguish upper and lower case.
        dataSet.CaseSensitive = True
        Return dataSet
    End Function

    ''' <summary>
    ''' Wraps [, % and _ in brackets so that, where the value is used in a SQL Server LIKE pattern,
    ''' they match literally. The marker strings contain none of the three characters, so later
    ''' Replace calls cannot re-escape brackets added earlier; the markers become real brackets only
    ''' in the last two steps. Example: 50%_off[ becomes 50[%][_]off[[].
    ''' </summary>
    Private Function EscapeQ(ByVal str As String) As String
        Dim ret As String = str
        ret = Replace(ret, "[", "$escapeL$[$escapeR$")
        ret = Replace(ret, "%", "$escapeL$%$escapeR$")
        ret = Replace(ret, "_", "$escapeL$_$escapeR$")
        ret = Replace(ret, "$escapeL$", "[")
        ret = Replace(ret, "$escapeR$", "]")
        Return ret
    End Function

End Class
