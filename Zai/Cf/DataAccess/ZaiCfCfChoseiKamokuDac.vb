' Reads and writes rows of M_ZaiCFChoseiKamoku and reads the settings linked to them in
' M_ZaiCFChoseiKamokuInyoSettei, M_ZaiCFKamokuInyoSettei and related tables. Every method follows
' the same pattern: it builds SQL text in a StringBuilder, binds its arguments in a
' DacBase.ParameterCollection, and passes both to the inherited ExecSelect, ExecInsert, ExecUpdate
' or ExecDelete. Most methods take an optional connection and transaction. When con is Nothing
' they use the overload without a connection; otherwise they run on the caller's connection and
' transaction, so several calls can share one transaction. Select methods pass a private factory
' by AddressOf that creates a new, empty, case-sensitive typed DataSet for the result. The class
' keeps no state of its own between calls, so the methods can be called in any order.
Option Strict On

Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Data
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Zai.Cf.Data

'************************************************************************
' コンポーネントID     : 
' コンポーネント名称   : 財務会計CF科目DACクラス
' 作成日               : 2008/10/23
' 変更履歴             :
'----------------------------------------------------------------------------
' 日付        内容
'----------------------------------------------------------------------------
' 2011/12/01   金庫と国庫は並び順が異なるため印刷対応bug
' 2011/12/09   印刷時にソート順がおかしいため対応
' 2011/12/14   システム課題対応
'************************************************************************ 
<ClassVersionAttribute("1.2.3")> _
Public Class ZaiCfCfChoseiKamokuDac
    Inherits Fw.DataAccess.ZaiCFChoseiKamokuDac


#Region "SELECT処理"

    ''' -------------------------------------------------------------------------------
    ''' <summary>
    ''' 調整科目テーブルから対象データを参照
    ''' なければ空のデータテーブル 
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <returns>有額の調整科目を返す</returns>
    ''' -------------------------------------------------------------------------------
    Public Function SelectInfoChoseiKamokuOutputData(ByVal jimushoID As String, ByVal naibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0) As DataSet

        ' SQL文
        Dim sb As New StringBuilder

        ' Drives from the inyo setting rows of one JimushoID/NaibuID and resolves each row's code
        ' and name from one of three joined tables. KagenKbn '0' and '1' become full-width plus
        ' and minus signs for display. Because this CASE has no ELSE, any other KagenKbn value
        ' yields NULL.
        sb.Append("SELECT  Inyo.ChoseiInputKbn, ")
        sb.Append("		Inyo.ChoseiKamokuNaibuID, ")
        sb.Append("		(Case Inyo.KagenKbn ")
        sb.Append("			WHEN '0' THEN '＋' ")
        sb.Append("			WHEN '1' THEN '－' ")
        sb.Append("		END) AS KagenKbn , ")

        ' ShikibetsuKamokuKbn picks the source: '1' takes the Kanjo code, '2' the Gokei code and
        ' '3' the ChoseiKamoku code. For example, a row with Kbn '2' gets NULL Kanjo and
        ' ChoseiKamoku columns, because their joins also test the Kbn, so only GokeiCode is
        ' filled. Under SQL Server's collation precedence, the explicit COLLATE on the third
        ' branch gives the whole CASE result binary Japanese collation.
        sb.Append("		(Case Inyo.ShikibetsuKamokuKbn ")
        sb.Append("			WHEN '1' THEN kanjo.KamokuCodeChar ")
        sb.Append("			WHEN '2' THEN Gokei.GokeiCode ")
        sb.Append("			WHEN '3' THEN ChoseiKamoku.ChoseiKamokuCode collate Japanese_BIN ")
        sb.Append("		END) AS ZaimuChoseiKamokuCode, ")

        ' The name is chosen with the same three-way switch as the code above. Both CASE
        ' expressions must be kept in step, or a row's code and name would come from different
        ' tables.
        sb.Append("		(Case Inyo.ShikibetsuKamokuKbn ")
        sb.Append("			WHEN '1' THEN kanjo.HyojiName ")
        sb.Append("			WHEN '2' THEN Gokei.HyojiName ")
        sb.Append("			WHEN '3' THEN ChoseiKamoku.ChoseiKamokuName ")
        sb.Append("		END) AS ZaimuKamokuName, ")

        ' Hojo.HojoNaibuID is taken straight from the Hojo join rather than through a Kbn CASE, so
        ' its value depends only on that join's conditions.
        sb.Append("		Inyo.ShikibetsuKamokuKbn, ")
        sb.Append("		Hojo.HojoNaibuID , ")

        ' A HojoCode is produced only for Kbn '1' rows whose Kanjo.HojoShiyoKbn equals 'True'. If
        ' the inyo row has no HojoNaibuID, the marker '***' is returned; otherwise the joined
        ' Hojo.HojoCode is used. Every other case gives NULL.
        sb.Append("		(Case Inyo.ShikibetsuKamokuKbn ")
        sb.Append("			WHEN '1' THEN Case Kanjo.HojoShiyoKbn ")
        sb.Append("					WHEN 'True' THEN Case ")
        sb.Append("						WHEN Inyo.HojoNaibuID Is Null THEN '***' ")
        sb.Append("						ELSE Hojo.HojoCode ")
        sb.Append("					END ")
        sb.Append("			        ELSE NULL ")
        sb.Append("			END ")
        sb.Append("			ELSE NULL ")
        sb.Append("		END) AS HojoCode, ")

        ' This mirrors the HojoCode CASE branch for branch. A NULL HojoNaibuID gives the label
        ' '全補助指定' instead of '***', so a change to one of the two expressions needs the matching
        ' change in the other.
        sb.Append("		(Case Inyo.ShikibetsuKamokuKbn ")
        sb.Append("			WHEN '1' THEN Case Kanjo.HojoShiyoKbn ")
        sb.Append("					WHEN 'True' THEN Case ")
        sb.Append("						WHEN Inyo.HojoNaibuID is NULL THEN '全補助指定' ")
        sb.Append("						ELSE Hojo.HyojiName ")
        sb.Append("					END ")
        sb.Append("			        ELSE NULL ")
        sb.Append("			END ")
        sb.Append("			ELSE NULL ")
        sb.Append("		END) AS HojoName ,")
        sb.Append("		Inyo.InyoKbn ")
        ' Every join is LEFT OUTER, so an inyo row is kept even when its target is missing. Rows
        ' are removed only by the WHERE clause.
        sb.Append(" FROM M_ZaiCFChoseiKamokuInyoSettei AS Inyo ")
        ' Putting the Kbn test in the ON clause rather than in WHERE makes Kanjo match only Kbn 1
        ' rows while leaving other rows in the result with NULL Kanjo columns.
        sb.Append(" LEFT OUTER JOIN M_ZaiCFKanjoKamoku AS Kanjo ")
        sb.Append(" ON ")
        sb.Append(" Inyo.JimushoID = Kanjo.JimushoID ")
        sb.Append(" AND Inyo.NaibuID = Kanjo.NaibuID ")
        sb.Append(" AND Inyo.ShikibetsuKamokuKbn = 1 ")
        sb.Append(" AND Inyo.ShikibetsuKamokuNaibuID = Kanjo.KamokuNaibuID ")

        ' Gokei also has to have ShiyoKbn = 1 to match. A Kbn 2 row whose Gokei row has another
        ' ShiyoKbn gets a NULL GokeiName, and the WHERE clause then drops that row.
        sb.Append(" LEFT OUTER JOIN M_ZaiGokeiKamoku AS Gokei ")
        sb.Append(" ON ")
        sb.Append(" Inyo.JimushoID = Gokei.JimushoID ")
        sb.Append(" AND Inyo.NaibuID = Gokei.NaibuID ")
        sb.Append(" AND Inyo.ShikibetsuKamokuKbn = 2 ")
        sb.Append(" AND Inyo.ShikibetsuKamokuNaibuID = Gokei.GokeiNaibuID ")
        sb.Append(" AND Gokei.ShiyoKbn = 1 ")

        ' This join has no Kbn test. It matches on KamokuNaibuID = ShikibetsuKamokuNaibuID and on
        ' HojoNaibuID. When Inyo.HojoNaibuID is NULL the equality cannot hold, so all Hojo columns
        ' are NULL for that row.
        sb.Append(" LEFT OUTER JOIN M_ZaiCFHojoKamoku AS Hojo ")
        sb.Append(" ON ")
        sb.Append(" Hojo.JimushoID = Inyo.JimushoID ")
        sb.Append(" AND Hojo.NaibuID = Inyo.NaibuID ")
        sb.Append(" AND Hojo.KamokuNaibuID = Inyo.ShikibetsuKamokuNaibuID")
        sb.Append(" AND Hojo.HojoNaibuID = Inyo.HojoNaibuID ")

        ' The ChoseiKamoku target is matched through the inyo row's ShosaiChoseiInputKbn, not its
        ' own ChoseiInputKbn, together with ShikibetsuKamokuNaibuID. It matches only for Kbn 3
        ' rows.
        sb.Append(" LEFT OUTER JOIN M_ZaiCFChoseiKamoku AS ChoseiKamoku ")
        sb.Append(" ON ")
        sb.Append(" ChoseiKamoku.JimushoID = Inyo.JimushoID ")
        sb.Append(" AND ChoseiKamoku.NaibuID = Inyo.NaibuID ")
        sb.Append(" AND Inyo.ShikibetsuKamokuKbn = 3 ")
        sb.Append(" AND ChoseiKamoku.ChoseiInputKbn = Inyo.ShosaiChoseiInputKbn ")
        sb.Append(" AND ChoseiKamoku.ChoseiKamokuNaibuID = Inyo.ShikibetsuKamokuNaibuID ")

        ' Kbn 1 rows without a Kanjo code and Kbn 2 rows without a GokeiName are excluded. Kbn 3
        ' rows stay even when no ChoseiKamoku row matches, and they then show NULL code and name.
        sb.Append(" WHERE Inyo.JimushoID = @JimushoID ")
        sb.Append(" AND Inyo.NaibuID = @NaibuID ")
        sb.Append(" AND NOT (Inyo.ShikibetsuKamokuKbn = 1 AND kanjo.KamokuCodeChar IS NULL) ")
        sb.Append(" AND NOT (Inyo.ShikibetsuKamokuKbn = 2 AND Gokei.GokeiName IS NULL) ")
        ' SQL Server sorts NULLs first in ascending order. Rows with no Kanjo code (Kbn 2 and 3)
        ' therefore come before Kbn 1 rows. Among those rows, when no Hojo row matched, the NULL
        ' GokeiCode of Kbn 3 rows puts them ahead of Kbn 2 rows. Kbn 1 rows are ordered by Kanjo
        ' code and then Hojo code.
        sb.Append(" ORDER BY kanjo.KamokuCodeChar,Hojo.HojoCode,Gokei.GokeiCode, ")
        sb.Append(" Inyo.ChoseiInputKbn,ChoseiKamoku.ChoseiKamokuCode")

        ' パラメータコレクション
        Dim params As New DacBase.ParameterCollection
        ' The two parameters restrict the driving inyo table. The joined tables are tied to the
        ' same JimushoID/NaibuID through their ON clauses.
        params.Add("@JimushoID", jimushoID)
        params.Add("@NaibuID", naibuID)
        ' With no connection, the overload that takes no connection is used. Otherwise the query
        ' runs on the caller's connection and transaction. The same factory and dataVersion are
        ' passed either way.
        If con Is Nothing Then
            ' SELECT実行
            Return ExecSelect(sb.ToString(), params, AddressOf GetCZaiCfChoseiKamokuOutputData, dataVersion)
        Else
            Return ExecSelect(con, trans, sb.ToString(), params, AddressOf GetCZaiCfChoseiKamokuOutputData, dataVersion)
        End If
    End Function

    ''' <summary>
    ''' Passed by AddressOf to ExecSelect, so every call gets a new, empty
    ''' CZaiCfChoseiKamokuOutputInyoData. With CaseSensitive set to True, string comparisons inside
    ''' the DataSet, such as Select filters, sorting and constraints, are case-sensitive.
    ''' </summary>
    Private Function GetCZaiCfChoseiKamokuOutputData() As DataSet

        Dim ds As New CZaiCfChoseiKamokuOutputInyoData

        ds.CaseSensitive = True

        Return ds

    End Function


    ''' -------------------------------------------------------------------------------
    ''' <summary>
    ''' 調整科目テーブルから対象データを参照
    ''' なければ空のデータテーブル 
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <returns>有額の調整科目を返す</returns>
    ''' -------------------------------------------------------------------------------
    Public Function SelectInfoCZaiCfChoseiKamokuInfoData(ByVal jimushoID As String, ByVal naibuID As Integer) As DataSet

        ' SQL文
        Dim sb As New StringBuilder("")
        ' Returns one row per M_ZaiCFChoseiKamoku row of the given JimushoID/NaibuID.
        ' CfKamokuShukeiSaki summarises the CF kamoku that the row is linked to through
        ' M_ZaiCFKamokuInyoSettei rows with ShikibetsuKamokuKbn 3.
        sb.Append(" SELECT M_ZaiCFChoseiKamoku.ChoseiInputKbn, ")
        sb.Append("       M_ZaiCFChoseiKamoku.ChoseiKamokuNaibuID, ")
        sb.Append("       M_ZaiCFChoseiKamoku.DisplayOrder, ")
        sb.Append("       M_ZaiCFChoseiKamoku.ChoseiKamokuCode, ")
        sb.Append("       M_ZaiCFChoseiKamoku.ChoseiKamokuName, ")
        sb.Append("       M_ZaiCFChoseiKamoku.ChoseiKamokuKbn, ")
        sb.Append("       M_ZaiCFChoseiKamoku.DeleteKahiKbn, ")
        sb.Append("       M_ZaiCFChoseiKamoku.Biko, ")
        sb.Append("       M_ZaiCFChoseiKamoku.Kingaku,")
        ' The LEFT JOIN to CFKamoku repeats the chosei row once per link, so COUNT(DisplayOrder)
        ' counts the joined rows in the group. Example: links to CF codes '10' and '20' give a
        ' count of 2, so the ELSE branch applies and returns '+' followed by '10', its name and '
        ' 他'. With no link, the count is still 1, the subquery finds nothing, and the result is
        ' NULL. A NULL DisplayOrder gives a count of 0 and so takes the ELSE branch.
        sb.Append("	   CASE WHEN COUNT(DisplayOrder) = 1")
        sb.Append("		   THEN ")
        sb.Append("		   (SELECT TOP(1)")
        ' KagenKbn 0 adds '+' and 1 adds '-' (ASCII signs here, unlike the full-width ones in the
        ' first query) in front of the code and name. With SQL Server's default concat-null
        ' behaviour, a NULL code or name makes the whole string NULL.
        sb.Append("			CASE M_ZaiCFKamokuInyoSettei.KagenKbn")
        sb.Append("			WHEN 0")
        sb.Append("				THEN '+'")
        sb.Append("  + M_ZaiCFKamoku.CFkamokuCode  + M_ZaiCFKamoku.CFKamokuName")
        sb.Append("			WHEN 1")
        sb.Append("				THEN '-'")
        sb.Append("  + M_ZaiCFKamoku.CFkamokuCode + M_ZaiCFKamoku.CFKamokuName")
        sb.Append("			ELSE ")
        sb.Append("				NULL")
        sb.Append("			END AS CfKamokuShukeiSaki ")
        ' This subquery is correlated with the outer chosei row through the two conditions below.
        ' TOP(1) with ORDER BY CFKamokuCode picks the link with the lowest code.
        sb.Append("			FROM M_ZaiCFKamokuInyoSettei INNER JOIN M_ZaiCFKamoku ")
        sb.Append("			ON ")
        sb.Append("				M_ZaiCFKamokuInyoSettei.JimushoID = M_ZaiCFKamoku.JimushoID ")
        sb.Append("				AND M_ZaiCFKamokuInyoSettei.NaibuID = M_ZaiCFKamoku.NaibuID ")
        sb.Append("				AND M_ZaiCFKamokuInyoSettei.CFKamokuNaibuID = M_ZaiCFKamoku.CFKamokuNaibuID ")
        sb.Append("			WHERE ")
        sb.Append("				M_ZaiCFKamokuInyoSettei.ShikibetsuKamokuKbn = 3")
        sb.Append("				AND M_ZaiCFKamokuInyoSettei.JimushoID = @JimushoID ")
        sb.Append("				AND M_ZaiCFKamokuInyoSettei.NaibuID = @NaibuID")
        sb.Append("				AND M_ZaiCFChoseiKamoku.ChoseiInputKbn = M_ZaiCFKamokuInyoSettei.ChoseiInputKbn")
        sb.Append("				AND M_ZaiCFChoseiKamoku.ChoseiKamokuNaibuID = M_ZaiCFKamokuInyoSettei.ShikibetsuKamokuNaibuID")
        sb.Append("			ORDER BY M_ZaiCFKamoku.CFKamokuCode)")
        sb.Append("			ELSE")
        ' This branch is identical to the one above except for the ' 他' suffix, which marks that
        ' more than one link exists. The two branches must be edited together.
        sb.Append("			(SELECT TOP(1)")
        sb.Append("			CASE M_ZaiCFKamokuInyoSettei.KagenKbn")
        sb.Append("			WHEN 0")
        sb.Append("				THEN '+'")
        sb.Append("  + M_ZaiCFKamoku.CFkamokuCode  + M_ZaiCFKamoku.CFKamokuName + ' 他'")
        sb.Append("			WHEN 1")
        sb.Append("				THEN '-'")
        sb.Append("  + M_ZaiCFKamoku.CFkamokuCode +M_ZaiCFKamoku.CFKamokuName + ' 他'")
        sb.Append("			ELSE ")
        sb.Append("				NULL")
        sb.Append("			END AS CfKamokuShukeiSaki ")
        sb.Append("			FROM M_ZaiCFKamokuInyoSettei INNER JOIN M_ZaiCFKamoku ")
        sb.Append("			ON ")
        sb.Append("				M_ZaiCFKamokuInyoSettei.JimushoID = M_ZaiCFKamoku.JimushoID ")
        sb.Append("				AND M_ZaiCFKamokuInyoSettei.NaibuID = M_ZaiCFKamoku.NaibuID ")
        sb.Append("				AND M_ZaiCFKamokuInyoSettei.CFKamokuNaibuID = M_ZaiCFKamoku.CFKamokuNaibuID ")
        sb.Append("			WHERE ")
        sb.Append("				M_ZaiCFKamokuInyoSettei.ShikibetsuKamokuKbn =  3")
        sb.Append("				AND M_ZaiCFKamokuInyoSettei.JimushoID = @JimushoID ")
        sb.Append("				AND M_ZaiCFKamokuInyoSettei.NaibuID = @NaibuID")
        sb.Append("				AND M_ZaiCFChoseiKamoku.ChoseiInputKbn = M_ZaiCFKamokuInyoSettei.ChoseiInputKbn")
        sb.Append("				AND M_ZaiCFChoseiKamoku.ChoseiKamokuNaibuID = M_ZaiCFKamokuInyoSettei.ShikibetsuKamokuNaibuID")
        sb.Append("			ORDER BY M_ZaiCFKamoku.CFKamokuCode) ")
        sb.Append("		END AS CfKamokuShukeiSaki")
        ' The derived table CFKamoku contributes no selected column. Its only effect is to
        ' multiply the chosei rows by their number of Kbn 3 links, which is what COUNT in the CASE
        ' relies on.
        sb.Append(" FROM M_ZaiCFChoseiKamoku ")
        sb.Append(" LEFT OUTER JOIN ")
        ' The derived table is already limited to the same JimushoID/NaibuID by its own WHERE,
        ' which is why the ON clause below needs only ChoseiInputKbn and ShikibetsuKamokuNaibuID.
        sb.Append(" (SELECT M_ZaiCFKamoku.CFKamokuNaibuID, ")
        sb.Append("       M_ZaiCFKamoku.CFKamokuCode, ")
        sb.Append("       M_ZaiCFKamoku.CFKamokuName, ")
        sb.Append("       M_ZaiCFKamokuInyoSettei.ShikibetsuKamokuKbn, ")
        sb.Append("       M_ZaiCFKamokuInyoSettei.ChoseiInputKbn, ")
        sb.Append("       M_ZaiCFKamokuInyoSettei.ShikibetsuKamokuNaibuID, ")
        sb.Append("       M_ZaiCFKamokuInyoSettei.KagenKbn ")
        sb.Append(" FROM M_ZaiCFKamokuInyoSettei INNER JOIN M_ZaiCFKamoku ")
        sb.Append(" ON")
        sb.Append("	M_ZaiCFKamokuInyoSettei.JimushoID = M_ZaiCFKamoku.JimushoID ")
        sb.Append("	AND M_ZaiCFKamokuInyoSettei.NaibuID = M_ZaiCFKamoku.NaibuID ")
        sb.Append("	AND M_ZaiCFKamokuInyoSettei.CFKamokuNaibuID = M_ZaiCFKamoku.CFKamokuNaibuID ")
        sb.Append(" WHERE")
        sb.Append("	M_ZaiCFKamokuInyoSettei.ShikibetsuKamokuKbn =3 ")
        sb.Append("	AND M_ZaiCFKamokuInyoSettei.JimushoID = @JimushoID ")
        sb.Append("	AND M_ZaiCFKamokuInyoSettei.NaibuID = @NaibuID) AS CFKamoku")
        sb.Append(" ON")
        '2013-10-11 redmine #10155 Start
        sb.Append("	M_ZaiCFChoseiKamoku.ChoseiInputKbn = CFKamoku.ChoseiInputKbn")
        sb.Append("	AND M_ZaiCFChoseiKamoku.ChoseiKamokuNaibuID = CFKamoku.ShikibetsuKamokuNaibuID")
        '2013-10-11 redmine #10155 End
        sb.Append("	WHERE M_ZaiCFChoseiKamoku.JimushoID = @JimushoID")
        sb.Append("	AND M_ZaiCFChoseiKamoku.NaibuID  = @NaibuID")
        ' Grouping by every selected M_ZaiCFChoseiKamoku column collapses the rows repeated by the
        ' join back to one per chosei row. SQL requires any column added to the SELECT list
        ' outside the CASE to be added here too.
        sb.Append("	GROUP BY M_ZaiCFChoseiKamoku.ChoseiInputKbn, ")
        sb.Append("             M_ZaiCFChoseiKamoku.ChoseiKamokuNaibuID, ")
        sb.Append("             M_ZaiCFChoseiKamoku.DisplayOrder, ")
        sb.Append("             M_ZaiCFChoseiKamoku.ChoseiKamokuCode, ")
        sb.Append("             M_ZaiCFChoseiKamoku.ChoseiKamokuName, ")
        sb.Append("             M_ZaiCFChoseiKamoku.ChoseiKamokuKbn, ")
        sb.Append("             M_ZaiCFChoseiKamoku.DeleteKahiKbn, ")
        sb.Append("             M_ZaiCFChoseiKamoku.Biko, ")
        sb.Append("             M_ZaiCFChoseiKamoku.Kingaku")
        ' Rows are ordered by ChoseiInputKbn and then DisplayOrder. Rows with the same
        ' ChoseiInputKbn and DisplayOrder keep no defined order between them.
        sb.Append(" ORDER BY M_ZaiCFChoseiKamoku.ChoseiInputKbn,")
        sb.Append("		 M_ZaiCFChoseiKamoku.DisplayOrder")
        ' パラメータコレクション
        Dim params As New DacBase.ParameterCollection
        ' Both parameters appear several times in the SQL: in both subqueries, in the derived
        ' table and in the outer WHERE. This method has no connection argument, so it always uses
        ' the overload without a connection and version 0.
        params.Add("@JimushoID", jimushoID)
        params.Add("@NaibuID", naibuID)
        ' SELECT実行
        Return ExecSelect(sb.ToString(), params, AddressOf GetCZaiCfChoseiKamokuInfoData, 0)

    End Function

    ''' <summary>
    ''' Creates a new, empty CZaiCfChoseiKamokuInfoData for each select. CaseSensitive True makes
    ''' string comparisons within it case-sensitive.
    ''' </summary>
    Private Function GetCZaiCfChoseiKamokuInfoData() As DataSet

        Dim ds As New CZaiCfChoseiKamokuInfoData

        ds.CaseSensitive = True

        Return ds

    End Function


    ''' -------------------------------------------------------------------------------
    ''' <summary>
    ''' CF科目インポートテーブルから対象データを参照
    ''' なければ空のデータテーブル
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="komonsakiNaibuID">顧問先内部ID</param>
    ''' <returns></returns>
    ''' -------------------------------------------------------------------------------
    Public Function SelectInfoCfChoseiKamokuInyo(ByVal JimushoID As String, _
                                                 ByVal komonsakiNaibuID As Integer, _
                                                 Optional ByVal con As SqlConnection = Nothing, _
                                                 Optional ByVal trans As SqlTransaction = Nothing, _
                                                 Optional ByVal DataVersion As Integer = 0 _
                                                 ) As DataSet

        ' SQL文
        Dim sb As New StringBuilder("")
        ' Lists chosei rows together with their inyo setting rows. A chosei row with n settings
        ' appears n times, and a row with none appears once with NULL setting columns.
        sb.Append("SELECT	M_ZaiCFChoseiKamoku.JimushoID, ")
        sb.Append("		    M_ZaiCFChoseiKamoku.NaibuID, ")
        sb.Append("		    M_ZaiCFChoseiKamoku.ChoseiInputKbn, ")
        sb.Append("		    M_ZaiCFChoseiKamoku.ChoseiKamokuNaibuID, ")
        sb.Append("		    M_ZaiCFChoseiKamoku.DisplayOrder, ")
        sb.Append("		    M_ZaiCFChoseiKamoku.ChoseiKamokuCode, ")
        sb.Append("		    M_ZaiCFChoseiKamoku.ChoseiKamokuName, ")
        sb.Append("		    M_ZaiCFChoseiKamoku.ChoseiKamokuKbn, ")
        sb.Append("		    M_ZaiCFChoseiKamoku.DeleteKahiKbn, ")
        sb.Append("		    M_ZaiCFChoseiKamoku.Biko, ")
        sb.Append("		    M_ZaiCFChoseiKamokuInyoSettei.Renban, ")
        sb.Append("		    M_ZaiCFChoseiKamokuInyoSettei.ShikibetsuKamokuKbn, ")
        sb.Append("		    M_ZaiCFChoseiKamokuInyoSettei.ShosaiChoseiInputKbn, ")
        sb.Append("		    M_ZaiCFChoseiKamokuInyoSettei.ShikibetsuKamokuNaibuID, ")
        sb.Append("		    M_ZaiCFChoseiKamokuInyoSettei.HojoNaibuID, ")
        sb.Append("		    M_ZaiCFChoseiKamokuInyoSettei.KagenKbn, ")
        sb.Append("		    M_ZaiCFChoseiKamokuInyoSettei.InyoKbn ")
        ' The join uses all four keys (ChoseiKamokuNaibuID, ChoseiInputKbn, JimushoID and
        ' NaibuID), so settings from another JimushoID/NaibuID cannot attach. No ORDER BY is
        ' given, so row order is left to the server.
        sb.Append("FROM     M_ZaiCFChoseiKamoku LEFT OUTER JOIN M_ZaiCFChoseiKamokuInyoSettei ")
        sb.Append("ON       M_ZaiCFChoseiKamoku.ChoseiKamokuNaibuID = M_ZaiCFChoseiKamokuInyoSettei.ChoseiKamokuNaibuID ")
        sb.Append("AND      M_ZaiCFChoseiKamoku.ChoseiInputKbn = M_ZaiCFChoseiKamokuInyoSettei.ChoseiInputKbn ")
        sb.Append("AND      M_ZaiCFChoseiKamoku.JimushoID = M_ZaiCFChoseiKamokuInyoSettei.JimushoID ")
        sb.Append("AND      M_ZaiCFChoseiKamoku.NaibuID = M_ZaiCFChoseiKamokuInyoSettei.NaibuID ")
        sb.Append("WHERE    M_ZaiCFChoseiKamoku.JimushoID = @JimushoID ")
        sb.Append("AND      M_ZaiCFChoseiKamoku.NaibuID =@komonsakiNaibuID ")

        ' パラメータコレクション
        Dim params As New DacBase.ParameterCollection
        ' The value passed as komonsakiNaibuID is bound to @komonsakiNaibuID and compared with the
        ' NaibuID column.
        params.Add("@JimushoID", JimushoID)
        params.Add("@komonsakiNaibuID", komonsakiNaibuID)

        ' Either overload receives GetCZaiCfZaimuKamokuInyoKakuninHyoOutputData as the factory,
        ' which builds a CZaiCfChoseiKamokuInyoData.
        If con Is Nothing Then
            ' SELECT実行
            Return ExecSelect(sb.ToString(), params, AddressOf GetCZaiCfZaimuKamokuInyoKakuninHyoOutputData, DataVersion)
        Else
            ' SELECT実行
            Return ExecSelect(con, trans, sb.ToString(), params, AddressOf GetCZaiCfZaimuKamokuInyoKakuninHyoOutputData, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' Creates a new, empty CZaiCfChoseiKamokuInyoData with case-sensitive comparisons for
    ''' SelectInfoCfChoseiKamokuInyo.
    ''' </summary>
    Private Function GetCZaiCfZaimuKamokuInyoKakuninHyoOutputData() As DataSet

        Dim ds As New CZaiCfChoseiKamokuInyoData

        ds.CaseSensitive = True

        Return ds

    End Function
#End Region

#Region "INSERT処理"

    ''' -------------------------------------------------------------------------------
    ''' <summary>
    ''' 与えられた行情報(DataRow)より
    ''' 調整科目テーブルへのINSERT処理
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="choseiKamokuRow">調整科目行情報</param>
    ''' <remarks></remarks>
    ''' -------------------------------------------------------------------------------
    Public Sub InsertInfoCfKamokuRow(ByVal jimushoID As String, _
                                     ByVal naibuID As Integer, _
                                     ByVal choseiKamokuRow As ZaiCFChoseiKamokuData.M_ZaiCFChoseiKamokuRow, _
                                     Optional ByVal con As SqlConnection = Nothing, _
                                     Optional ByVal trans As SqlTransaction = Nothing, _
                                     Optional ByVal dataVersion As Integer = 0, _
                                     Optional ByVal UserId As String = "")

        ' SQL文
        Dim sb As New StringBuilder

        ' The empty Append adds nothing. The statement inserts exactly one row, whose key columns
        ' are JimushoID, NaibuID, ChoseiInputKbn and ChoseiKamokuNaibuID, the same columns
        ' UpdateInfoCfKamokuRow and DeleteInfoCfInputKbnAndKamokuNaibuID use to find a row.
        sb.Append("")
        sb.Append("INSERT INTO M_ZaiCFChoseiKamoku ")
        sb.Append("   ( JimushoID, NaibuID, ")
        sb.Append("ChoseiInputKbn, ChoseiKamokuNaibuID, DisplayOrder, ChoseiKamokuCode, ChoseiKamokuName, ChoseiKamokuKbn, DeleteKahiKbn, Biko , Kingaku , LastUpdateUserID, LastUpdateTime) ")
        sb.Append("VALUES    ( @JimushoID, @NaibuID, ")
        sb.Append("@ChoseiInputKbn, @ChoseiKamokuNaibuID, @DisplayOrder, @ChoseiKamokuCode, @ChoseiKamokuName, @ChoseiKamokuKbn, @DeleteKahiKbn, @Biko , @Kingaku , @LastUpdateUserID, @LastUpdateTime) ")

        ' パラメータコレクション作成
        Dim params As New DacBase.ParameterCollection

        ' JimushoID and NaibuID come from the arguments, and every other value is read from the
        ' typed row's properties.
        params.Add("@JimushoID", jimushoID)
        params.Add("@NaibuID", naibuID)
        params.Add("@ChoseiInputKbn", choseiKamokuRow.ChoseiInputKbn)
        params.Add("@ChoseiKamokuNaibuID", choseiKamokuRow.ChoseiKamokuNaibuID)
        params.Add("@DisplayOrder", choseiKamokuRow.DisplayOrder)
        params.Add("@ChoseiKamokuCode", choseiKamokuRow.ChoseiKamokuCode)
        params.Add("@ChoseiKamokuName", choseiKamokuRow.ChoseiKamokuName)
        params.Add("@ChoseiKamokuKbn", choseiKamokuRow.ChoseiKamokuKbn)
        params.Add("@DeleteKahiKbn", choseiKamokuRow.DeleteKahiKbn)
        params.Add("@Biko", choseiKamokuRow.Biko)
        params.Add("@Kingaku", choseiKamokuRow.Kingaku)
        ' An omitted UserId stores "" as LastUpdateUserID. LastUpdateTime is the local clock
        ' reading from Now() at the moment the parameters are built.
        params.Add("@LastUpdateUserID", UserId)
        params.Add("@LastUpdateTime", Now())

        ' INSERT実行
        If con Is Nothing Then
            ' The value returned by ExecInsert is not passed back to the caller.
            ExecInsert(sb.ToString(), params, dataVersion)
        Else
            ExecInsert(con, trans, sb.ToString(), params, dataVersion)
        End If

    End Sub
#End Region

#Region "UPDATE処理"
    ''' -------------------------------------------------------------------------------
    ''' <summary>
    ''' 与えられた行情報(DataRow)より
    ''' 調整科目テーブルへのUPDATE処理
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <remarks></remarks>
    ''' -------------------------------------------------------------------------------
    Public Sub UpdateInfoCfKamokuRow(ByVal jimushoID As String, _
                                     ByVal naibuID As Integer, _
                                     ByVal choseiKamokuRow As ZaiCFChoseiKamokuData.M_ZaiCFChoseiKamokuRow, _
                                     Optional ByVal con As SqlConnection = Nothing, _
                                     Optional ByVal trans As SqlTransaction = Nothing, _
                                     Optional ByVal dataVersion As Integer = 0, _
                                     Optional ByVal UserId As String = "")

        ' SQL文
        Dim sb As New StringBuilder

        ' The four key columns appear only in the WHERE clause, so this method cannot change a
        ' row's key. Moving a row to a new key takes a delete and an insert.
        sb.Append("")
        sb.Append(" UPDATE M_ZaiCFChoseiKamoku ")
        sb.Append(" SET ")
        sb.Append("  DisplayOrder = @DisplayOrder , ")
        sb.Append("  ChoseiKamokuCode = @ChoseiKamokuCode , ")
        sb.Append("  ChoseiKamokuName = @ChoseiKamokuName , ")
        sb.Append("  ChoseiKamokuKbn = @ChoseiKamokuKbn , ")
        sb.Append("  DeleteKahiKbn = @DeleteKahiKbn , ")
        sb.Append("  Biko = @Biko , ")
        sb.Append("  Kingaku = @Kingaku , ")
        sb.Append("  LastUpdateUserID = @LastUpdateUserID , ")
        sb.Append("  LastUpdateTime = @LastUpdateTime ")
        sb.Append(" WHERE ")
        sb.Append("  JimushoID = @JimushoID AND ")
        sb.Append("  NaibuID = @NaibuID AND ")
        sb.Append("  ChoseiInputKbn = @ChoseiInputKbn AND ")
        sb.Append("  ChoseiKamokuNaibuID = @ChoseiKamokuNaibuID ")

        Dim ret As Integer = 0
        ' パラメータコレクション作成
        Dim params As New DacBase.ParameterCollection

        ' The key values come from the row, so the row's ChoseiInputKbn and ChoseiKamokuNaibuID
        ' select the database row to overwrite. All non-key columns are replaced with the row's
        ' values.
        params.Add("@JimushoID", jimushoID)
        params.Add("@NaibuID", naibuID)
        params.Add("@ChoseiInputKbn", choseiKamokuRow.ChoseiInputKbn)
        params.Add("@ChoseiKamokuNaibuID", choseiKamokuRow.ChoseiKamokuNaibuID)
        params.Add("@DisplayOrder", choseiKamokuRow.DisplayOrder)
        params.Add("@ChoseiKamokuCode", choseiKamokuRow.ChoseiKamokuCode)
        params.Add("@ChoseiKamokuName", choseiKamokuRow.ChoseiKamokuName)
        params.Add("@ChoseiKamokuKbn", choseiKamokuRow.ChoseiKamokuKbn)
        params.Add("@DeleteKahiKbn", choseiKamokuRow.DeleteKahiKbn)
        params.Add("@Biko", choseiKamokuRow.Biko)
        params.Add("@Kingaku", choseiKamokuRow.Kingaku)
        params.Add("@LastUpdateUserID", UserId)
        params.Add("@LastUpdateTime", Now())

        ' UPDATE実行
        If con Is Nothing Then
            ' The count returned by ExecUpdate is not returned from this Sub, so a caller cannot
            ' tell whether any row matched.
            ExecUpdate(sb.ToString(), params, dataVersion)
        Else
            ExecUpdate(con, trans, sb.ToString(), params, dataVersion)
        End If

    End Sub
    ''' -------------------------------------------------------------------------------
    ''' <summary>
    ''' 調整科目金額クリア処理
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <returns>変更した件数を返す</returns>
    ''' <remarks></remarks>
    ''' -------------------------------------------------------------------------------
    Public Function UpdateInfoKingakuClear(ByVal jimushoID As String, _
                                           ByVal naibuID As Integer, _
                                           Optional ByVal con As SqlConnection = Nothing, _
                                           Optional ByVal trans As SqlTransaction = Nothing, _
                                           Optional ByVal dataVersion As Integer = 0 _
                                           ) As Integer


        ' SQL文
        Dim sb As New StringBuilder

        ' Sets Kingaku to 0 for every chosei row of the JimushoID/NaibuID pair, regardless of
        ' ChoseiInputKbn. UpdateInfoChoseiInputKingaku, by contrast, sets the amount of a single
        ' row.
        sb.Append(" UPDATE M_ZaiCFChoseiKamoku ")
        sb.Append("    SET M_ZaiCFChoseiKamoku.Kingaku = 0 ")
        sb.Append("  WHERE M_ZaiCFChoseiKamoku.JimushoID = @JimushoID ")
        sb.Append("    AND M_ZaiCFChoseiKamoku.NaibuID = @NaibuID ")

        ' パラメータコレクション
        Dim params As New DacBase.ParameterCollection
        params.Add("@JimushoID", jimushoID)
        params.Add("@NaibuID", naibuID)

        Dim ret As Integer = 0
        ' UPDATE実行
        If con Is Nothing Then
            ' The method returns whatever ExecUpdate returns on whichever overload runs.
            ret = ExecUpdate(sb.ToString(), params, dataVersion)
        Else
            ret = ExecUpdate(con, trans, sb.ToString(), params, dataVersion)
        End If

        Return ret

    End Function
    ''' -------------------------------------------------------------------------------
    ''' <summary>
    ''' 調整科目テーブルを更新する
    ''' </summary>
    ''' <param name="Kingaku"></param>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <remarks></remarks>
    ''' -------------------------------------------------------------------------------
    Public Sub UpdateInfoChoseiInputKingaku(ByVal Kingaku As Decimal, _
                                            ByVal JimushoID As String, _
                                            ByVal naibuID As Integer, _
                                            ByVal ChoseiInputKbn As String, _
                                            ByVal ChoseiKamokuNaibuID As Integer, _
                                            Optional ByVal con As SqlConnection = Nothing, _
                                            Optional ByVal trans As SqlTransaction = Nothing, _
                                            Optional ByVal dataVersion As Integer = 0)

        ' SQL文
        Dim sb As New StringBuilder("")
        ' Changes only Kingaku, on the single row identified by the full four-column key. Other
        ' columns and LastUpdateTime are left as they are.
        sb.Append(" UPDATE M_ZaiCFChoseiKamoku ")
        sb.Append("    SET M_ZaiCFChoseiKamoku.Kingaku = @Kingaku")
        sb.Append("  WHERE M_ZaiCFChoseiKamoku.JimushoID = @JimushoID ")
        sb.Append("  AND M_ZaiCFChoseiKamoku.NaibuID = @NaibuID ")
        sb.Append("  AND M_ZaiCFChoseiKamoku.ChoseiInputKbn = @ChoseiInputKbn ")
        sb.Append("  AND M_ZaiCFChoseiKamoku.ChoseiKamokuNaibuID = @ChoseiKamokuNaibuID ")

        ' パラメータコレクション
        Dim params As New DacBase.ParameterCollection
        ' Kingaku is passed as a Decimal, so the amount reaches the statement without conversion
        ' to floating point.
        params.Add("@Kingaku", Kingaku)
        params.Add("@JimushoID", JimushoID)
        params.Add("@NaibuID", naibuID)
        params.Add("@ChoseiInputKbn", ChoseiInputKbn)
        params.Add("@ChoseiKamokuNaibuID", ChoseiKamokuNaibuID)
        ' UPDATE実行
        If con Is Nothing Then
            ExecUpdate(sb.ToString(), params, dataVersion)
        Else
            ExecUpdate(con, trans, sb.ToString(), params, dataVersion)
        End If

    End Sub
#End Region

#Region "DELETE処理"

    ''' -------------------------------------------------------------------------------
    ''' <summary>
    ''' 科目調整テーブルから一件を削除
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="ChoseiInputKbn">調整入力区分</param>
    ''' <param name="ChoseiKamokuNaibuID">調整科目内部ID</param>
    ''' <remarks></remarks>
    ''' -------------------------------------------------------------------------------
    Public Sub DeleteInfoCfInputKbnAndKamokuNaibuID(ByVal jimushoID As String, _
                                                    ByVal naibuID As Integer, _
                                                    ByVal ChoseiInputKbn As String, _
                                                    ByVal ChoseiKamokuNaibuID As Integer, _
                                                    Optional ByVal con As SqlConnection = Nothing, _
                                                    Optional ByVal trans As SqlTransaction = Nothing, _
                                                    Optional ByVal dataVersion As Integer = 0)

        ' SQL文
        Dim sb As New StringBuilder("")

        ' Deletes a single row by its full key. Rows in M_ZaiCFChoseiKamokuInyoSettei that point
        ' at it are not touched by this statement.
        sb.Append("DELETE FROM M_ZaiCFChoseiKamoku ")
        sb.Append("WHERE ")
        sb.Append("JimushoID = @jimushoID AND ")
        sb.Append("NaibuID = @naibuID AND ")
        sb.Append("ChoseiInputKbn = @ChoseiInputKbn AND ")
        sb.Append("ChoseiKamokuNaibuID = @ChoseiKamokuNaibuID")

        ' パラメータコレクション作成
        Dim params As New DacBase.ParameterCollection
        ' The parameter names are spelled exactly as they appear in the SQL text above, including
        ' the lower-case @jimushoID and @naibuID.
        params.Add("@jimushoID", jimushoID)
        params.Add("@naibuID", naibuID)
        params.Add("@ChoseiInputKbn", ChoseiInputKbn)
        params.Add("@ChoseiKamokuNaibuID", ChoseiKamokuNaibuID)

        ' DELETE実行
        If con Is Nothing Then
            ExecDelete(sb.ToString(), params, dataVersion)
        Else
            ExecDelete(con, trans, sb.ToString(), params, dataVersion)
        End If

    End Sub

#End Region

    ''' -------------------------------------------------------------------------------
    ''' <summary>
    ''' 財務会計CF科目テーブル登録処理
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト情報</param>
    ''' <param name="kamokuTaikeiID">科目体系ID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' -------------------------------------------------------------------------------
    Public Function InsertInfoFromGenpon(ByVal userContext As UserContextData, _
                                         ByVal kamokuTaikeiID As Integer, _
                                         ByVal con As SqlConnection, _
                                         ByVal trans As SqlTransaction) As Integer
        'SQL文
        Dim sb As New StringBuilder("")
        ' Copies the M_ZaiCFChoseiKamokuGenpon rows for the user's JimushoID and the given
        ' KamokuTaikeiID into M_ZaiCFChoseiKamoku under the Komonsaki's NaibuID. Existing rows for
        ' that NaibuID are not removed first. Connection and transaction are required and are
        ' passed straight to ExecInsert, whose result is returned.
        sb.Append("INSERT INTO M_ZaiCFChoseiKamoku")
        sb.Append("       (JimushoID")
        sb.Append("       ,NaibuID")
        sb.Append("       ,ChoseiInputKbn")
        sb.Append("       ,ChoseiKamokuNaibuID")
        sb.Append("       ,DisplayOrder")
        sb.Append("       ,ChoseiKamokuCode")
        sb.Append("       ,ChoseiKamokuName")
        sb.Append("       ,ChoseiKamokuKbn")
        sb.Append("       ,DeleteKahiKbn")
        sb.Append("       ,Biko")
        sb.Append("       ,Kingaku")
        sb.Append("       ,LastUpdateUserID")
        sb.Append("       ,LastUpdateTime)")
        ' INSERT ... SELECT maps columns by position, so the SELECT list must follow the column
        ' list order above. The NaibuID alias after @KomonsakiNaibuID has no effect on where the
        ' value goes.
        sb.Append("SELECT JimushoID")
        sb.Append("      ,")
        sb.Append("@KomonsakiNaibuID")
        sb.Append(" NaibuID")
        sb.Append("      ,ChoseiInputKbn")
        sb.Append("      ,ChoseiKamokuNaibuID")
        sb.Append("      ,DisplayOrder")
        sb.Append("      ,ChoseiKamokuCode")
        sb.Append("      ,ChoseiKamokuName")
        sb.Append("      ,ChoseiKamokuKbn")
        sb.Append("      ,DeleteKahiKbn")
        sb.Append("      ,Biko")
        ' Copied rows start with Kingaku 0 whatever the source holds, and the audit columns come
        ' from parameters rather than from the source row.
        sb.Append("      ,0 Kingaku")
        sb.Append("      ,@LastUpdateUserID")
        sb.Append("      ,@LastUpdateTime")
        sb.Append("  FROM M_ZaiCFChoseiKamokuGenpon")
        sb.Append("  WHERE JimushoID = @JimushoID")
        sb.Append("   AND KamokuTaikeiID = @KamokuTaikeiID")

        'パラメータコレクション作成
        Dim params As New DacBase.ParameterCollection
        ' The values come from userContext: Komonsaki.NaibuID becomes the target NaibuID,
        ' User.UserID the updater, and JimushoID selects the source rows together with
        ' kamokuTaikeiID.
        params.Add("@KomonsakiNaibuID", userContext.Komonsaki.NaibuID)
        params.Add("@LastUpdateUserID", userContext.User.UserID)
        params.Add("@LastUpdateTime", Now())
        params.Add("@jimushoID", userContext.JimushoID)
        params.Add("@KamokuTaikeiID", kamokuTaikeiID)

        Return ExecInsert(con, trans, sb.ToString(), params, 0)
    End Function

    ''' -------------------------------------------------------------------------------
    ''' <summary>
    ''' 事務所ID内部IDをキーに
    ''' 調整科目インポートテーブルから内訳データを参照
    ''' 返るデータがない場合は空のデータセットを返す
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <returns>DataSet</returns>
    ''' -------------------------------------------------------------------------------
    Public Function SelectInfoInyo(ByVal JimushoID As String, _
                                    ByVal NaibuID As Integer) As DataSet

        ' SQL文
        Dim sb As New StringBuilder

        ' SELECT * returns every column of M_ZaiCFChoseiKamoku, restricted to rows of the pair
        ' whose ChoseiKamokuKbn is 0. The result shape follows the table, which is then loaded
        ' through GetZaiCFChoseiKamokuSet.
        sb.Append("SELECT * ")
        sb.Append("FROM M_ZaiCFChoseiKamoku ")
        sb.Append("where JimushoID = @JimushoID ")
        sb.Append("AND ")
        sb.Append("NaibuID = @NaibuID ")
        sb.Append("AND ")
        sb.Append("ChoseiKamokuKbn = 0 ")
        sb.Append("ORDER BY ")
        sb.Append("JimushoID, NaibuID")

        ' パラメータコレクション
        Dim params As New DacBase.ParameterCollection
        ' This method has no connection argument, so it uses the overload without a connection and
        ' dataVersion 0.
        params.Add("@JimushoID", JimushoID)
        params.Add("@NaibuID", NaibuID)

        ' SELECT実行
        Return ExecSelect(sb.ToString(), params, AddressOf GetZaiCFChoseiKamokuSet, 0)

    End Function

    ''' -------------------------------------------------------------------------------
    ''' <summary>
    ''' 調整科目データセット取得
    ''' </summary>
    ''' <returns></returns>
    ''' -------------------------------------------------------------------------------
    Private Function GetZaiCFChoseiKamokuSet() As DataSet

        ' Creates a new, empty ZaiCFChoseiKamokuData for SelectInfoInyo. CaseSensitive True makes
        ' string comparisons inside the DataSet case-sensitive.
        Dim ds As New ZaiCFChoseiKamokuData

        ds.CaseSensitive = True

        Return ds

    End Function
End Class
