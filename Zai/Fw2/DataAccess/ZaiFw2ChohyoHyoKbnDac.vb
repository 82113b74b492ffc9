' Reads report-layout settings: the sections of a report, and for each section the lines with
' their quoted account or total account and their decoded output settings. Each public read builds
' its SQL text and a DacBase.ParameterCollection, then hands both to the base class's ExecSelect
' together with a private factory that creates the typed DataSet to fill. When con is given, the
' overload that takes the connection is chosen. The two settings reads differ in their key: one
' uses NaibuID over M_ZaiChohyoOrder and the tables behind it, the other uses KamokuTaikeiNaibuID
' over the Genpon tables. Both share one factory and the same column list.
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports System.Data.SqlClient


''' <summary>
''' 帳票別Fw2用の帳票表区分テーブル用データアクセスクラス
''' </summary>
<ClassVersionAttribute("1.2.1")> _
Public Class ZaiFw2ChohyoHyoKbnDac
    Inherits Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiChohyoHyoKbnDac

#Region "SELECT"

    ''' <summary>
    ''' M_ZaiChohyoHyoKbnテーブルの指定されたキーのレコードを返す
    ''' </summary>
    ''' <remarks>未使用科目非表示をif分岐</remarks>
    Public Overloads Function SelectInfoFw2ChohyobetsuSetteiOutput(ByVal jimushoID As String, _
                                                                ByVal chohyoNumber As Integer, _
                                                                ByVal mishiyoKamoku As String, _
                                                                ByVal naibuID As Integer, _
                                                                Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                                                Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                                                Optional ByVal DataVersion As Integer = 0) As DataSet

        ' Builds one row per section line of the report. The LEFT OUTER JOINs keep every
        ' M_ZaiChohyoHyoKbn section for the office and report. The NaibuID test sits in the ON
        ' clause of M02, not in the WHERE clause, so a section with no lines under this
        ' NaibuID still comes back once, with null line columns. Setting columns read '' when
        ' the line has no quoted account. Names have both half-width and full-width spaces
        ' stripped. Report numbers 7 to 9 take the formal names (KamokuName, GokeiName,
        ' ShiteiName*), and all other numbers take the display names (HyojiName,
        ' ShiteiHyojiName*). For example, report 8 shows M04.KamokuName and report 10 shows
        ' M04.HyojiName. When InyoKamokuKbn is not '0', the name comes from the total account
        ' in M05.
        Dim sql As New System.Text.StringBuilder("SELECT M01.HyoKbn, M01.HyoKbnName, M02.Renban, " & _
                                                  "CASE WHEN M03.InyoKamokuNaibuID IS NULL THEN NULL ELSE M02.UchiwakeNumber END AS UchiwakeNumber," & _
                                                            "CASE M03.InyoKamokuKbn WHEN '0' THEN '科目' WHEN '1' THEN '合計' ELSE '' END" & _
                                                            " AS InyoKamokuKbn, " & _
                                                            "CASE M03.InyoKamokuKbn WHEN '0' THEN M04.KamokuCode " & _
                                                            "WHEN '1'THEN NULL ELSE '' END AS InyoKamokuCode, " & _
                                                            "CASE WHEN M03.InyoKamokuKbn = '0' THEN (CASE WHEN 7 <= @ChohyoNumber And @ChohyoNumber <= 9 " & _
                                                            "THEN REPLACE(REPLACE(M04.KamokuName,' ',''),'　','') ELSE REPLACE(REPLACE(M04.HyojiName ,' ',''),'　','') END) " & _
                                                            "ELSE " & _
                                                            "(CASE WHEN 7 <= @ChohyoNumber and @ChohyoNumber <= 9 " & _
                                                            "THEN REPLACE(REPLACE(M05.GokeiName,' ',''),'　','') ELSE REPLACE(REPLACE(M05.HyojiName,' ',''),'　','') END) END AS KamokuName, " & _
                                                            "CASE WHEN M03.InyoKamokuNaibuID IS NULL THEN '' ELSE " & _
                                                            "CASE M02.NameKbn WHEN '0' THEN '自動' WHEN '1' THEN '指定' END END AS NameKbn, " & _
                                                            "CASE WHEN M03.InyoKamokuNaibuID IS NULL THEN '' ELSE " & _
                                                            "CASE WHEN 7 <= @ChohyoNumber and @ChohyoNumber <= 9 THEN " & _
                                                            "REPLACE(REPLACE(M02.ShiteiNameH,' ',''),'　','') Else REPLACE(REPLACE(M02.ShiteiHyojiNameH,' ',''),'　','') END " & _
                                                            "END AS ShiteiNameH, " & _
                                                            "CASE WHEN M03.InyoKamokuNaibuID IS NULL THEN '' ELSE " & _
                                                            "CASE WHEN 7 <= @ChohyoNumber and @ChohyoNumber <= 9 THEN " & _
                                                            "REPLACE(REPLACE(M02.ShiteiNameP,' ',''),'　','') Else REPLACE(REPLACE(M02.ShiteiHyojiNameP,' ',''),'　','') END " & _
                                                            "END AS ShiteiNameP, " & _
                                                            "CASE WHEN M03.InyoKamokuNaibuID IS NULL THEN '' ELSE " & _
                                                            "CASE WHEN 7 <= @ChohyoNumber and @ChohyoNumber <= 9 THEN " & _
                                                            "REPLACE(REPLACE(M02.ShiteiNameM,' ',''),'　','') Else REPLACE(REPLACE(M02.ShiteiHyojiNameM,' ',''),'　','') END " & _
                                                            "END AS ShiteiNameM, " & _
                                                            "CASE WHEN M03.InyoKamokuNaibuID IS NULL THEN '' ELSE " & _
                                                            "CASE M02.SeifuKbn WHEN 'P' THEN '正' WHEN 'p' THEN '正' WHEN 'M' THEN '負' WHEN 'm' THEN '負' END" & _
                                                            " END AS SeifuKbn, " & _
                                                            "CASE WHEN M03.InyoKamokuNaibuID IS NULL THEN '' ELSE " & _
                                                            "CASE M02.NameKakkoKbn WHEN '0' THEN '' WHEN '1' THEN '【】' WHEN '2' THEN '[]' WHEN '3' THEN '()' END " & _
                                                            "END AS NameKakkoKbn, " & _
                                                            "CASE WHEN M03.InyoKamokuNaibuID IS NULL THEN '' ELSE " & _
                                                            "CASE M02.KingakuKakkoKbn WHEN '0' THEN '' WHEN '1' THEN '【】' WHEN '2' THEN '[]' WHEN '3' THEN '()' END" & _
                                                            " END " & _
                                                            "AS KingakuKakkoKbn, " & _
                                                            "CASE WHEN M03.InyoKamokuNaibuID IS NULL THEN '' ELSE " & _
                                                            "M02.KasenKbn END as KasenKbn , " & _
                                                            "CASE WHEN M03.InyoKamokuNaibuID IS NULL THEN '' ELSE " & _
                                                            "CASE M02.KasenKbn WHEN '0' THEN '細線' WHEN '1' THEN '実線' WHEN '2' THEN '太線' END END AS KasenKbnName, " & _
                                                            "CASE WHEN M03.InyoKamokuNaibuID IS NULL THEN '' ELSE " & _
                                                            "CASE M02.HasseiHyogenKbn WHEN '0' THEN '自動' WHEN '1' THEN '貸借確定' WHEN '2' THEN '合計' WHEN '3' THEN '発生逆転' END END " & _
                                                            "AS HasseiHyogenKbn, " & _
                                                            "CASE WHEN M03.InyoKamokuNaibuID IS NULL THEN '' ELSE " & _
                                                            "CASE M02.ZeroOutputKbn WHEN '0' THEN '出力なし' WHEN '1' THEN '名称のみ' WHEN '2' THEN '0円出力' END END AS ZeroOutputKbn, " & _
                                                            "CASE WHEN M03.InyoKamokuNaibuID IS NULL THEN '' ELSE " & _
                                                            "CASE M02.CodeOutputKbn WHEN '0' THEN '****' WHEN '1' THEN '先頭科目' END " & _
                                                            "END AS CodeOutputKbn, " & _
                                                            "CASE WHEN M03.InyoKamokuNaibuID IS NULL THEN '' ELSE " & _
                                                            "CASE M02.KingakuOutputKbn WHEN 'TRUE' THEN '出力する' WHEN 'FAlSE' THEN '出力しない' END END AS KingakuOutputKbn, " & _
                                                            "CASE WHEN M03.InyoKamokuNaibuID IS NULL THEN '' ELSE " & _
                                                            "CASE M02.HaichiKbn WHEN 'L' THEN '左'  WHEN 'l' THEN '左' WHEN 'R' THEN '右' WHEN 'r' THEN '右' WHEN 'C' THEN '中' WHEN 'c' THEN '中' END END AS HaichiKbn, " & _
                                                            "CASE WHEN M03.InyoKamokuNaibuID IS NULL THEN '' ELSE " & _
                                                            "CASE M02.NameOutPutPos WHEN 0 THEN 'なし' WHEN 1 THEN '1段' WHEN 2 THEN '2段' WHEN 3 THEN '3段' END END AS OutputKbn " & _
                                                  "FROM M_ZaiChohyoHyoKbn AS M01 " & _
                                                  "LEFT OUTER JOIN M_ZaiChohyoOrder M02 " & _
                                                            "ON M01.JimushoID = M02.JimushoID and M01.ChohyoNumber = M02.ChohyoNumber and M01.HyoKbn = M02.HyoKbn and M02.NaibuID = @NaibuID " & _
                                                  "LEFT OUTER JOIN M_ZaiChohyoInyoKamoku AS M03 " & _
                                                            "ON M02.JimushoID = M03.JimushoID and M02.NaibuID = M03.NaibuID and M02.ChohyoNumber = M03.ChohyoNumber and M02.HyoKbn = M03.HyoKbn and M02.Renban = M03.GyoRenban " & _
                                                  "LEFT OUTER JOIN M_ZaiKanjoKamoku AS M04 " & _
                                                            "ON M03.JimushoID = M04.JimushoID and M03.NaibuID = M04.NaibuID and M03.InyoKamokuNaibuID = M04.KamokuNaibuID " & _
                                                  "LEFT OUTER JOIN M_ZaiGokeiKamoku AS M05 " & _
                                                            "ON M03.JimushoID = M05.JimushoID and M03.NaibuID = M05.NaibuID and M03.InyoKamokuNaibuID = M05.GokeiNaibuID " & _
                                                  "WHERE M01.JimushoID = @JimushoID AND M01.ChohyoNumber = @ChohyoNumber ")
        '未使用科目非表示に合わせてIF～
        Dim param As New DacBase.ParameterCollection
        ' mishiyoKamoku must not be Nothing, because Equals is called on it. With "0", a row
        ' is kept only when its account or total account has ShiyoKbn other than 0, or when it
        ' has no quoted account. A quoted account with ShiyoKbn 0, or one found in neither M04
        ' nor M05, drops the row. Any other value returns every line.
        If mishiyoKamoku.Equals("0") Then
            ' The base text ends with a trailing space, so this appended condition attaches to the
            ' WHERE clause with AND. M04 and M05 are both joined on the same InyoKamokuNaibuID.
            ' When neither matches, both ShiyoKbn values are NULL, and NULL <> 0 is unknown, not
            ' true, so only the IS NULL test can keep such a row. A section with no line at all
            ' also has a NULL M03 column, so it survives the filter as its single row. The Genpon
            ' read below applies its filter for every value except "1", while this one applies it
            ' only for "0".
            sql.Append("AND (M04.ShiyoKbn <> 0 or M05.ShiyoKbn <> 0 or M03.InyoKamokuNaibuID Is NULL)")
            ' The sort is appended after the filter so that it closes the statement. Keep both
            ' branches' ORDER BY the same: rows come by section, then line number, then
            ' account code, then total code.
            sql.Append("ORDER BY M01.HyoKbn, M02.Renban, M04.KamokuCodeChar ,M05.GokeiCode")
        Else
            ' Without the filter, lines quoting unused accounts also come back. When M03 is
            ' absent, or when no total account matches, KamokuName is NULL, because the ELSE
            ' branch reads M05 and REPLACE of NULL is NULL. SQL Server sorts NULLs first in
            ' ascending order. So a line with no matching account code sorts ahead of coded lines
            ' that share its section and Renban.
            sql.Append("ORDER BY M01.HyoKbn, M02.Renban, M04.KamokuCodeChar ,M05.GokeiCode")
        End If


        ' Parameter names must match the placeholders in the SQL text. @ChohyoNumber is read
        ' several times inside the CASE expressions.
        param.Add("@JimushoID", jimushoID)
        ' The 7-to-9 test inside the CASE expressions compares this one parameter value. So the
        ' whole result set uses either the formal names or the display names, never a mix. For
        ' example, 9 passes both bounds and gives M04.KamokuName, while 6 fails 7 <= 6 and gives
        ' M04.HyojiName. This value also filters M01 in the WHERE clause.
        param.Add("@ChohyoNumber", chohyoNumber)
        ' @NaibuID appears only in the ON clause of M02. M03 is joined on M02.NaibuID, and M04 and
        ' M05 are joined on M03.NaibuID. Every line, quoted account and account name therefore
        ' comes from this same NaibuID, while M01 sections are read without any NaibuID.
        param.Add("@NaibuID", naibuID)

        ' When con is Nothing, trans is not passed on and the base class's overload without a
        ' connection runs. Pass con, and trans if any, to read inside the caller's
        ' transaction.
        If con Is Nothing Then
            ' The return type is plain DataSet, so a caller that needs
            ' CZaiChohyobetsuSetteiOutputResultData members must cast the result itself.
            ' SelectInfoFw2ChohyobetsuSetteiGenponOutput does that cast inside. The factory is
            ' passed as a delegate through AddressOf, not as a ready instance.
            Return MyBase.ExecSelect(sql.ToString, param, AddressOf GetCZaiChohyobetsuSetteiOutputResultData, DataVersion)
        Else
            ' trans is forwarded as given, so it may be Nothing even when a connection is
            ' supplied.
            Return MyBase.ExecSelect(con, trans, sql.ToString, param, AddressOf GetCZaiChohyobetsuSetteiOutputResultData, DataVersion)
        End If

    End Function


    ''' <summary>
    ''' 「Fw2違い」ZaiChohyobetsuSetteiOutputResultDataクラスを返す
    ''' </summary>
    Private Function GetCZaiChohyobetsuSetteiOutputResultData() As DataSet
        ' This is the DataSet factory handed to ExecSelect by both report-setting reads in
        ' this class. CaseSensitive = True makes string comparisons in the DataSet's tables
        ' case-sensitive, including Select, filter expressions and sorting.
        Dim data As New CZaiChohyobetsuSetteiOutputResultData()
        ' For example, with this flag set, a filter such as SeifuKbn = 'p' on a table of this
        ' DataSet would not match a row holding 'P'. The decoded columns the query returns are
        ' mostly Japanese text, so the flag matters mainly for the raw code columns such as
        ' KasenKbn.
        data.CaseSensitive = True
        ' A new instance is created on every call, so no two reads share a DataSet.
        Return data
    End Function
    ''' <summary>
    ''' M_ZaiChohyoHyoKbnテーブルの指定されたキーのレコードを返す
    ''' </summary>
    Public Overloads Function SelectInfoFw2ByJimushoIDChohyoNumber(ByVal jimushoID As String, _
                                                        ByVal chohyoNumber As Integer, _
                                                        Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                                        Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                                        Optional ByVal dataVersion As Integer = 0) As DataSet

        ' Returns every section of the report for the office, ordered by HyoKbn, with
        ' RowVersion and the last-update columns included.
        Dim param As New DacBase.ParameterCollection
        ' Only the office and the report number are keys here. M_ZaiChohyoHyoKbn is also read
        ' without NaibuID or KamokuTaikeiNaibuID in both settings reads. Sections are therefore
        ' per office and report, and are not tied to a NaibuID.
        param.Add("@JimushoID", jimushoID)
        ' Here chohyoNumber only filters rows. No name choice depends on it, unlike in the two
        ' settings reads.
        param.Add("@ChohyoNumber", chohyoNumber)

        ' The SQL text is repeated in both branches, so any change must be made to both.
        If con Is Nothing Then
            ' Sorting by HyoKbn gives the same section order that both settings reads use as their
            ' first sort key. When the report has no sections, the query matches no rows.
            Return MyBase.ExecSelect("SELECT JimushoID, " & _
                                             "ChohyoNumber, " & _
                                             "HyoKbn, " & _
                                             "HyoKbnName, " & _
                                             "RowVersion, " & _
                                             "LastUpdateUserID, " & _
                                             "LastUpdateTime " & _
                                      "FROM M_ZaiChohyoHyoKbn " & _
                                      "WHERE JimushoID = @JimushoID AND ChohyoNumber = @ChohyoNumber " & _
                                      "ORDER BY HyoKbn".ToString, param, AddressOf GetChohyoHyoKbn, dataVersion)
        Else
            ' This is the same statement and factory as the branch above, run on the caller's
            ' connection and, when given, its transaction.
            Return MyBase.ExecSelect(con, trans, "SELECT JimushoID, " & _
                                             "ChohyoNumber, " & _
                                             "HyoKbn, " & _
                                             "HyoKbnName, " & _
                                             "RowVersion, " & _
                                             "LastUpdateUserID, " & _
                                             "LastUpdateTime " & _
                                      "FROM M_ZaiChohyoHyoKbn " & _
                                      "WHERE JimushoID = @JimushoID AND ChohyoNumber = @ChohyoNumber " & _
                                      "ORDER BY HyoKbn".ToString, param, AddressOf GetChohyoHyoKbn, dataVersion)
        End If

    End Function

    ''' <summary>
    ''' ZaiChohyoHyoKbnDataクラスを返す
    ''' </summary>
    Private Function GetChohyoHyoKbn() As DataSet

        ' CaseSensitive = True makes string comparisons inside the returned tables
        ' case-sensitive.
        Dim data As New ZaiChohyoHyoKbnData
        ' GetChohyoHyoKbn is used only by SelectInfoFw2ByJimushoIDChohyoNumber. Its DataSet type
        ' differs from the one the two settings reads fill.
        data.CaseSensitive = True
        ' As with the other factory, each call creates a fresh instance.
        Return data
    End Function
#End Region

#Region "SelectInfoFw2ChohyobetsuSetteiGenponOutput：帳票別に設定した内容を取得する(財務会計門番用)"
    ''' <summary>
    ''' 帳票別に設定した内容を取得する(財務会計門番用)
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="chohyoNumber">帳票番号</param>
    ''' <param name="mishiyoKamokuOutputKubun">未使用科目無出力区分</param>
    ''' <param name="kamokutaikeiNaibuID">科目体系内部ID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="dataVersion">データバージョン</param>
    ''' <returns>検索結果データセット</returns>
    Public Function SelectInfoFw2ChohyobetsuSetteiGenponOutput( _
                                                    ByVal jimushoID As String, _
                                                    ByVal chohyoNumber As Integer, _
                                                    ByVal mishiyoKamokuOutputKubun As String, _
                                                    ByVal kamokutaikeiNaibuID As Integer, _
                                                    Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                                    Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                                    Optional ByVal dataVersion As Integer = 0 _
                                                    ) As  _
                                                            Zai.Fw2.Data.CZaiChohyobetsuSetteiOutputResultData

        '---発行SQLの作成---
        Dim sql As New System.Text.StringBuilder("SELECT " & _
                                            "[tHyoKubun].[HyoKbn], " & _
                                            "[tHyoKubun].[HyoKbnName], " & _
                                            "[tJunban].[Renban]" & _
                                            "	 , CASE " & _
                                            "		WHEN [tInyo].[InyoKamokuNaibuID] IS NULL THEN NULL" & _
                                            "		ELSE [tJunban].[UchiwakeNumber]" & _
                                            "	   END AS [UchiwakeNumber]" & _
                                            "	 , CASE [tInyo].[InyoKamokuKbn]" & _
                                            "		WHEN '0' THEN '科目'" & _
                                            "		WHEN '1' THEN '合計'" & _
                                            "		ELSE ''" & _
                                            "	   END AS [InyoKamokuKbn]" & _
                                            "	 , CASE [tInyo].[InyoKamokuKbn]" & _
                                            "		WHEN '0' THEN [tKamoku].[KamokuCode]" & _
                                            "		WHEN '1' THEN NULL" & _
                                            "		ELSE ''" & _
                                            "	   END AS [InyoKamokuCode]" & _
                                            "	 , REPLACE(REPLACE(CASE" & _
                                            "		WHEN [tInyo].[InyoKamokuKbn] = '0' THEN CASE" & _
                                            "				WHEN (7 <= @chohyoNumber AND @chohyoNumber <= 9) THEN [tKamoku].[KamokuName]" & _
                                            "				ELSE [tKamoku].[HyojiName]" & _
                                            "			END" & _
                                            "	  	ELSE CASE" & _
                                            "				WHEN (7 <= @chohyoNumber AND @chohyoNumber <= 9) THEN [tGokeiKamoku].[GokeiName]" & _
                                            "				ELSE [tGokeiKamoku].[HyojiName]" & _
                                            "			END" & _
                                            "		END, ' ', ''), '　', '') AS [KamokuName]" & _
                                            "	 , CASE [tJunban].[NameKbn]" & _
                                            "		WHEN '0' THEN '自動'" & _
                                            "		WHEN '1' THEN '指定'" & _
                                            "	   END AS [NameKbn]" & _
                                            "	 , REPLACE(REPLACE(CASE " & _
                                            "		WHEN (7 <= @chohyoNumber AND @chohyoNumber <= 9) THEN [tJunban].[ShiteiNameH]" & _
                                            "		ElSE [tJunban].[ShiteiHyojiNameH]" & _
                                            "	   END, ' ', ''), '　', '') AS [ShiteiNameH]" & _
                                            "	 , REPLACE(REPLACE(CASE" & _
                                            "		WHEN (7 <= @chohyoNumber AND @chohyoNumber <= 9) THEN [tJunban].[ShiteiNameP]" & _
                                            "		ELSE [tJunban].[ShiteiHyojiNameP]" & _
                                            "	   END, ' ', ''), '　', '') AS [ShiteiNameP]" & _
                                            "	 , REPLACE(REPLACE(CASE" & _
                                            "		WHEN (7 <= @chohyoNumber AND @chohyoNumber <= 9) THEN [tJunban].[ShiteiNameM]" & _
                                            "		ELSE [tJunban].[ShiteiHyojiNameM]" & _
                                            "	   END, ' ', ''), '　', '') AS [ShiteiNameM]" & _
                                            "	 , CASE UPPER([tJunban].[SeifuKbn])" & _
                                            "		WHEN 'P' THEN '正'" & _
                                            "	    WHEN 'M' THEN '負'" & _
                                            "	   END AS [SeifuKbn]" & _
                                            "	 , CASE [tJunban].[NameKakkoKbn]" & _
                                            "		WHEN '0' THEN ''" & _
                                            "		WHEN '1' THEN '【】'" & _
                                            "		WHEN '2' THEN '[]'" & _
                                            "		WHEN '3' THEN '()'" & _
                                            "	   END AS [NameKakkoKbn]" & _
                                            "	 , CASE [tJunban].[KingakuKakkoKbn]" & _
                                            "		WHEN '0' THEN ''" & _
                                            "		WHEN '1' THEN '【】'" & _
                                            "		WHEN '2' THEN '[]'" & _
                                            "		WHEN '3' THEN '()'" & _
                                            "	   END AS [KingakuKakkoKbn]" & _
                                            "	 , [tJunban].[KasenKbn]" & _
                                            "	 , CASE [tJunban].[KasenKbn]" & _
                                            "		WHEN '0' THEN '細線'" & _
                                            "		WHEN '1' THEN '実線'" & _
                                            "		WHEN '2' THEN '太線'" & _
                                            "	   END AS [KasenKbnName]" & _
                                            "	 , CASE [tJunban].[HasseiHyogenKbn]" & _
                                            "		WHEN '0' THEN '自動'" & _
                                            "		WHEN '1' THEN '貸借確定'" & _
                                            "		WHEN '2' THEN '合計'" & _
                                            "		WHEN '3' THEN '発生逆転'" & _
                                            "	   END AS [HasseiHyogenKbn]" & _
                                            "	 , CASE [tJunban].[ZeroOutputKbn]" & _
                                            "		WHEN '0' THEN '出力なし'" & _
                                            "		WHEN '1' THEN '名称のみ'" & _
                                            "		WHEN '2' THEN '0円出力'" & _
                                            "	   END AS [ZeroOutputKbn]" & _
                                            "	 , CASE [tJunban].[CodeOutputKbn]" & _
                                            "		WHEN '0' THEN '****'" & _
                                            "		WHEN '1' THEN '先頭科目'" & _
                                            "	   END AS [CodeOutputKbn]" & _
                                            "	 , CASE [tJunban].[KingakuOutputKbn]" & _
                                            "		WHEN 1 THEN '出力する'" & _
                                            "		WHEN 0 THEN '出力しない'" & _
                                            "	   END AS [KingakuOutputKbn]" & _
                                            "	 , CASE UPPER([tJunban].[HaichiKbn])" & _
                                            "		WHEN 'L' THEN '左'" & _
                                            "		WHEN 'R' THEN '右'" & _
                                            "		WHEN 'C' THEN '中'" & _
                                            "	   END AS [HaichiKbn]" & _
                                            "	 , CASE ([tJunban].[NameOutPutPos])" & _
                                            "		WHEN 0 THEN 'なし'" & _
                                            "		WHEN 1 THEN '1段'" & _
                                            "		WHEN 2 THEN '2段'" & _
                                            "		WHEN 3 THEN '3段'" & _
                                            "	   END AS [OutputKbn] " & _
                                            " FROM [M_ZaiChohyoHyoKbn] AS [tHyoKubun] " & _
                                            " LEFT JOIN [M_ZaiChohyoOrderGenpon] AS [tJunban]" & _
                                            "	ON ([tHyoKubun].[JimushoID] = [tJunban].[JimushoID]" & _
                                            "   AND [tHyoKubun].[ChohyoNumber] = [tJunban].[ChohyoNumber]" & _
                                            "   AND [tHyoKubun].[HyoKbn] = [tJunban].[HyoKbn]) " & _
                                            " LEFT JOIN [M_ZaiChohyoInyoKamokuGenpon] AS [tInyo]" & _
                                            "	ON ([tJunban].[JimushoID] = [tInyo].[JimushoID]" & _
                                            "   AND [tJunban].[KamokuTaikeiNaibuID] = [tInyo].[KamokuTaikeiNaibuID]" & _
                                            "   AND [tJunban].[ChohyoNumber] = [tInyo].[ChohyoNumber]" & _
                                            "   AND [tJunban].[HyoKbn] = [tInyo].[HyoKbn]" & _
                                            "   AND [tJunban].[Renban] = [tInyo].[GyoRenban]) " & _
                                            " LEFT JOIN [M_ZaiKanjoKamokuGenpon] AS [tKamoku]" & _
                                            "	ON ([tInyo].[JimushoID] = [tKamoku].[JimushoID]" & _
                                            "   AND [tInyo].[KamokuTaikeiNaibuID] = [tKamoku].[KamokuTaikeiNaibuID]" & _
                                            "   AND [tInyo].[InyoKamokuNaibuID] = [tKamoku].[KamokuNaibuID]) " & _
                                            " LEFT JOIN [M_ZaiGokeiKamokuGenpon] AS [tGokeiKamoku]" & _
                                            "	ON ([tInyo].[JimushoID] = [tGokeiKamoku].[JimushoID]" & _
                                            "   AND [tInyo].[KamokuTaikeiNaibuID] = [tGokeiKamoku].[KamokuTaikeiNaibuID]" & _
                                            "   AND [tInyo].[InyoKamokuNaibuID] = [tGokeiKamoku].[GokeiNaibuID]) " & _
                                            "WHERE " & _
                                            "[tJunban].[JimushoID] = @jimushoID" & _
                                            "   AND [tJunban].[KamokuTaikeiNaibuID] = @kamokuTaikeiNaibuID" & _
                                            "   AND [tInyo].[JimushoID] = @jimushoID" & _
                                            "   AND [tInyo].[KamokuTaikeiNaibuID] = @kamokuTaikeiNaibuID" & _
                                            "   AND [tHyoKubun].[ChohyoNumber] = @chohyoNumber")
        '未使用科目は出力しないの場合のみ
        If "1".Equals(mishiyoKamokuOutputKubun) = False Then
            ' This filter is appended for any mishiyoKamokuOutputKubun other than "1", Nothing
            ' included, because Equals is called on the literal. It keeps lines whose account
            ' or total account has ShiyoKbn other than 0, and lines whose quoted account ID is
            ' null. A line quoting an account found in neither Genpon table is dropped.
            sql.Append("   AND ([tKamoku].[ShiyoKbn] <> 0 OR [tGokeiKamoku].[ShiyoKbn] <> 0 OR [tInyo].[InyoKamokuNaibuID] Is NULL) ")
        End If
        ' The WHERE clause above tests tJunban and tInyo columns, so their LEFT JOINs keep no
        ' unmatched rows. A section with no line, or a line with no tInyo row, is not
        ' returned, unlike SelectInfoFw2ChohyobetsuSetteiOutput. Line settings are decoded
        ' even when InyoKamokuNaibuID is null. SeifuKbn and HaichiKbn go through UPPER, so 'p'
        ' and 'P' both give '正'. Report numbers 7 to 9 take formal names and the others take
        ' display names, with spaces stripped as in the other query.
        sql.Append(" ORDER BY [tHyoKubun].[HyoKbn], [tJunban].[Renban], [tKamoku].[KamokuCodeChar]")

        ' The Genpon read has no NaibuID parameter. KamokuTaikeiNaibuID takes that role as the key
        ' in every Genpon join, from tJunban through tInyo to tKamoku and tGokeiKamoku.
        Dim param As New DacBase.ParameterCollection
        ' Names must match the placeholders in this statement exactly. @jimushoID and
        ' @kamokuTaikeiNaibuID are each read twice.
        param.Add("@jimushoID", jimushoID)
        ' chohyoNumber is tested directly only on tHyoKubun. tJunban and tInyo are tied to the
        ' same report through their ChohyoNumber join conditions. The value also picks the names
        ' in every CASE: for example, 8 gives tKamoku.KamokuName and tJunban.ShiteiNameH, while 10
        ' gives tKamoku.HyojiName and tJunban.ShiteiHyojiNameH.
        param.Add("@chohyoNumber", chohyoNumber)
        ' The WHERE clause tests this value on tJunban and tInyo. tKamoku and tGokeiKamoku receive
        ' it through their KamokuTaikeiNaibuID join conditions on tInyo. For a given account
        ' system, all line and account data therefore comes from the same system.
        param.Add("@kamokuTaikeiNaibuID", kamokutaikeiNaibuID)

        ' The cast holds only while ExecSelect returns the DataSet made by the factory passed
        ' to it, which builds a CZaiChohyobetsuSetteiOutputResultData. Passing a different
        ' factory here would make DirectCast throw InvalidCastException.
        Dim result As Zai.Fw2.Data.CZaiChohyobetsuSetteiOutputResultData
        ' As in the other reads, trans is not used when con is Nothing. The overload without a
        ' connection runs instead.
        If con Is Nothing Then
            ' DirectCast of Nothing yields Nothing, so result is Nothing whenever ExecSelect
            ' returns Nothing. Only a DataSet of another type raises an exception here.
            result = DirectCast(MyBase.ExecSelect(sql.ToString, param, _
                                        AddressOf GetCZaiChohyobetsuSetteiOutputResultData, dataVersion), Zai.Fw2.Data.CZaiChohyobetsuSetteiOutputResultData)
        Else
            result = DirectCast(MyBase.ExecSelect(con, trans, sql.ToString, param, _
                                        AddressOf GetCZaiChohyobetsuSetteiOutputResultData, dataVersion), Zai.Fw2.Data.CZaiChohyobetsuSetteiOutputResultData)
        End If
        ' Callers get the typed DataSet directly and need no cast, unlike callers of
        ' SelectInfoFw2ChohyobetsuSetteiOutput, which returns the same kind of object typed as
        ' DataSet.
        Return result

    End Function

#End Region

End Class
