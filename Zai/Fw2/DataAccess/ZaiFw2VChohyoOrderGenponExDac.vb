' Builds and runs one SQL batch that lists the rows of the V_ZaiChohyoOrderGenponEx chart for one
' office and one KamokuTaikeiNaibuID, turning each row's codes into display names through lookup
' joins. The batch first sets two date variables from M_ZaiSeikyuKbnInfo, and the final SELECT
' reads them when it picks the SeikyuKbn name, so both statements must stay in the same command
' text. Account rows (GyoKbn 0) take their values from the Kamoku columns, and total rows (GyoKbn
' 2) take them from the Gokei columns. The rows are filled into the typed DataSet made by
' GetZaiKanjoKamokuOutputData, through either the ExecSelect overload without a connection or the
' one that takes the caller's connection and transaction.
#Region " Imports "

Imports System.Text
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw2
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library

#End Region

''' <summary>
''' The class holds no state, so each call builds its own SQL text and parameters and relies only on
''' the ExecSelect overloads of VZaiChohyoOrderGenponExDac.
''' </summary>
Public Class ZaiFw2VChohyoOrderGenponExDac
    Inherits VZaiChohyoOrderGenponExDac

    ''' <summary>
    ''' When mishiyoKamokuKbn is 0, only rows whose ShiyoKbn is 1 are kept. Any other value keeps
    ''' every row whose ShiyoKbn is not NULL. DataVersion is passed to ExecSelect unchanged.
    ''' </summary>
    Public Function SelectInfoFw2VChohyoOrderGenponEx(ByVal jimushoID As String, _
                                                        ByVal kamokuTaikeiNaibuID As Integer, _
                                                        ByVal mishiyoKamokuKbn As Integer, _
                                                        Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                                        Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                                        Optional ByVal DataVersion As Integer = 0) As DataSet

        '履歴：9.1.2
        'H230703:日付（YYYY/MM/DD）:消費税5%10%対応
        Dim sql As StringBuilder
        Dim paramCollection As DacBase.ParameterCollection

        sql = New StringBuilder
        ' @SeikyuKbnFromDate gets the earliest FromDate among rows with ControlKbn '2' or '3', and
        ' @SeikyuKbnTargetDate gets the latest. If no such row exists, both variables stay NULL,
        ' the BETWEEN and <= tests in the M018 and M019 joins never hold, and SeikyuKbnName comes
        ' out NULL.
        sql.Append("DECLARE @SeikyuKbnTargetDate DATETIME, @SeikyuKbnFromDate DATETIME;")
        sql.Append("SELECT @SeikyuKbnFromDate=MIN(FromDate), @SeikyuKbnTargetDate=MAX(FromDate)")
        sql.Append(" FROM M_ZaiSeikyuKbnInfo")
        sql.Append(" WHERE ControlKbn IN('2','3');")
        sql.Append("SELECT V01.HyoKbn , V01.GyoRenban , V01.GyoKbn ,")
        ' Each CASE on GyoKbn uses the account-side join (M01, M011 and so on) for GyoKbn 0 and
        ' the total-side join (M01G, M011G and so on) for any other GyoKbn. The WHERE clause later
        ' keeps only GyoKbn 0 and 2.
        sql.Append("CASE WHEN V01.GyoKbn = 0 THEN M01.KbnNameItemName1 ELSE M01G.KbnNameItemName1 END as ShiyoKbnName,")
        sql.Append(" CASE WHEN V01.GyoKbn = 0 THEN V01.KamokuCode ELSE NULL END as KamokuCode,")
        ' A total row's name lands only in the KamokuNameLvN column that matches its
        ' GokeiLevelKbn. For example, GokeiLevelKbn 3 fills KamokuNameLv3 and leaves the other
        ' seven columns NULL. A total row whose level is outside 1 to 8 gets no name at all.
        sql.Append(" CASE WHEN V01.GyoKbn = 2 THEN CASE WHEN V01.GokeiLevelKbn = 8 THEN V01.GokeiName ELSE NULL END ELSE NULL END as KamokuNameLv8,")
        sql.Append(" CASE WHEN V01.GyoKbn = 2 THEN CASE WHEN V01.GokeiLevelKbn = 7 THEN V01.GokeiName ELSE NULL END ELSE NULL END as KamokuNameLv7,")
        sql.Append(" CASE WHEN V01.GyoKbn = 2 THEN CASE WHEN V01.GokeiLevelKbn = 6 THEN V01.GokeiName ELSE NULL END ELSE NULL END as KamokuNameLv6,")
        sql.Append(" CASE WHEN V01.GyoKbn = 2 THEN CASE WHEN V01.GokeiLevelKbn = 5 THEN V01.GokeiName ELSE NULL END ELSE NULL END as KamokuNameLv5,")
        sql.Append(" CASE WHEN V01.GyoKbn = 2 THEN CASE WHEN V01.GokeiLevelKbn = 4 THEN V01.GokeiName ELSE NULL END ELSE NULL END as KamokuNameLv4,")
        sql.Append(" CASE WHEN V01.GyoKbn = 2 THEN CASE WHEN V01.GokeiLevelKbn = 3 THEN V01.GokeiName ELSE NULL END ELSE NULL END as KamokuNameLv3,")
        sql.Append(" CASE WHEN V01.GyoKbn = 2 THEN CASE WHEN V01.GokeiLevelKbn = 2 THEN V01.GokeiName ELSE NULL END ELSE NULL END as KamokuNameLv2,")
        ' KamokuNameLv1 is the only level column that is filled for rows that are not totals:
        ' account rows put their KamokuName here.
        sql.Append(" CASE WHEN V01.GyoKbn = 2 THEN CASE WHEN V01.GokeiLevelKbn = 1 THEN V01.GokeiName ELSE NULL END ELSE V01.KamokuName END  as KamokuNameLv1,")
        sql.Append(" CASE WHEN V01.GyoKbn = 0 THEN V01.KamokuTotalLevelKbn ELSE V01.GokeiLevelKbn END as TotalLevelKbn, ")
        ' Both half-width and full-width spaces are stripped from the display name, so 'A B'
        ' becomes 'AB'.
        sql.Append("CASE WHEN V01.GyoKbn = 0 THEN REPLACE(REPLACE(V01.KamokuHyojiName,' ',''),'　','') ELSE REPLACE(REPLACE(V01.GokeiHyojiName,' ',''),'　','') END as HyojiName,")
        sql.Append(" CASE WHEN V01.GyoKbn = 0 THEN V01.KamokuFurigana ELSE NULL END as Furigana,")
        sql.Append(" CASE WHEN V01.GyoKbn = 0 THEN M011.KbnNameItemName2 ELSE M011G.KbnNameItemName2 END as KariKashiKbnName,")
        sql.Append(" CASE WHEN V01.GyoKbn = 0 THEN M012.KbnNameItemName2 ELSE M012G.KbnNameItemName2 END as BSPLKbnName,")
        sql.Append(" CASE WHEN V01.GyoKbn = 0 THEN M013.KbnNameItemName1 ELSE M013G.KbnNameItemName1 END as TotalSeifuKbnName,")
        sql.Append(" CASE WHEN V01.GyoKbn = 0 THEN M03.YosoName ELSE M03G.YosoName END as YosoKbnName ,")
        sql.Append(" CASE WHEN V01.GyoKbn = 0 THEN M05.KoteihiHiritsu ELSE NULL END as KoteiHiritsuName,")
        sql.Append(" CASE WHEN V01.GyoKbn = 0 THEN M014.KbnNameItemName1 ELSE NULL END as HojoShiyoKbnName,")
        ' The space sub-account name is shown only when KamokuSpaceHojoShiyoKbn is '1', even
        ' though M021 joins on any value.
        sql.Append(" CASE WHEN V01.GyoKbn = 0 THEN CASE WHEN V01.KamokuSpaceHojoShiyoKbn ='1' THEN M021.KbnNameItemName1 ELSE NULL END ELSE NULL END as SpaceHojoShiyoKbnName,")
        sql.Append(" CASE WHEN V01.GyoKbn = 0 THEN M015.KbnNameItemName1 ELSE NULL END as GokeiTenkiKbnName, ")
        ' {0} is '*' and {1} is '自動設定', so an account whose KamokuZeirituKbn is '*' shows that
        ' fixed text instead of the M04 rate name. The rate, rate-change and input names appear
        ' only when M02.KazeiYukoKbn is 1. SeikyuKbnName is NULL for KazeiKbn 99 accounts whose
        ' YosoKbn starts with one of the listed prefixes. Otherwise, when M02.SeiKyuYukoKbn is 1,
        ' SeikyuKbnName takes the name valid at the latest date (M018) and falls back to the name
        ' valid at the earliest date (M019).
        sql.Append(String.Format( _
                    "CASE WHEN V01.GyoKbn = 0 THEN V01.KamokuKazeiKbn ELSE NULL END as KazeiKbn, " & _
                    "CASE WHEN V01.GyoKbn = 0 THEN " & _
                    "CASE WHEN M02.KazeiYukoKbn = 1 THEN CASE WHEN V01.KamokuZeirituKbn = '{0}' THEN '{1}' ELSE M04.ZeiritsuName END ELSE NULL END " & _
                    "ELSE NULL END as ZeirituKbnName, " & _
                    "CASE WHEN V01.GyoKbn = 0 THEN CASE WHEN M02.KazeiYukoKbn = 1 THEN M016.KbnNameItemName2 ELSE NULL END ELSE NULL END as ZeiritsuHenkoKbnName, " & _
                    "CASE WHEN V01.GyoKbn = 0 THEN CASE WHEN M02.KazeiYukoKbn = 1 THEN M017.KbnNameItemName1 ELSE NULL END ELSE NULL END as InputKbnName, " & _
                    "CASE WHEN V01.GyoKbn = 0 THEN " & _
                    "   CASE WHEN V01.KamokuKazeiKbn = 99 AND (LEFT(V01.KamokuYosoKbn,7) IN('3111111','3111131') OR LEFT(V01.KamokuYosoKbn,6)='311114' OR LEFT(V01.KamokuYosoKbn,5)='31121' OR LEFT(V01.KamokuYosoKbn,4)='3121' OR LEFT(V01.KamokuYosoKbn,2)='33')" & _
                    " THEN NULL " & _
                    "        WHEN M02.SeiKyuYukoKbn = 1 THEN COALESCE(M018.MasterHyojiName, M019.MasterHyojiName) ELSE NULL END    ELSE NULL END AS SeikyuKbnName ", "*", "自動設定"))
        ' Each lookup is a LEFT OUTER JOIN on the row's JimushoID plus a fixed KbnNameID, so a
        ' missing name yields NULL instead of dropping the row. If a lookup matches more than one
        ' row, the chart row repeats in the result.
        sql.Append(" From V_ZaiChohyoOrderGenponEx AS V01 LEFT OUTER JOIN M_ZaiKbnNameInfo AS M01" & _
                    " ON  V01.JimushoID = M01.JimushoID AND M01.KbnNameID = 53 AND M01.KbnNameItemID = V01.KamokuShiyoKbn" & _
                    " LEFT OUTER JOIN M_ZaiKbnNameInfo AS M01G" & _
                    " ON  V01.JimushoID = M01G.JimushoID AND M01G.KbnNameID = 53 AND M01G.KbnNameItemID = V01.GokeiShiyoKbn " & _
                    " LEFT OUTER JOIN M_ZaiKbnNameInfo AS M011 " & _
                        "ON V01.JimushoID = M011.JimushoID AND M011.KbnNameID = 5 AND M011.KbnNameItemID = V01.KamokuKariKashiKbn " & _
                    "LEFT OUTER JOIN M_ZaiKbnNameInfo AS M011G " & _
                        "ON V01.JimushoID = M011G.JimushoID AND M011G.KbnNameID = 5 AND M011G.KbnNameItemID = V01.GokeiKariKashiKbn " & _
                    "LEFT OUTER JOIN M_ZaiKbnNameInfo AS M012 " & _
                        "ON V01.JimushoID = M012.JimushoID AND M012.KbnNameID = 54 AND M012.KbnNameItemID = V01.KamokuBSPLKbn " & _
                    "LEFT OUTER JOIN M_ZaiKbnNameInfo AS M012G " & _
                        "ON V01.JimushoID = M012G.JimushoID AND M012G.KbnNameID = 54 AND M012G.KbnNameItemID = V01.GokeiBSPLKbn " & _
                    "LEFT OUTER JOIN M_ZaiKbnNameInfo AS M013 " & _
                        "ON V01.JimushoID = M013.JimushoID AND M013.KbnNameID = 55 AND M013.KbnNameItemID = V01.KamokuTotalSeifuKbn " & _
                    "LEFT OUTER JOIN M_ZaiKbnNameInfo AS M013G " & _
                        "ON V01.JimushoID = M013G.JimushoID AND M013G.KbnNameID = 55 AND M013G.KbnNameItemID = V01.GokeiSeifuKbn " & _
                    "LEFT OUTER JOIN M_ZaiKbnNameInfo AS M014 " & _
                        "ON V01.JimushoID = M014.JimushoID AND M014.KbnNameID = 56 AND M014.KbnNameItemID = V01.KamokuHojoShiyoKbn " & _
                    "LEFT OUTER JOIN M_ZaiKbnNameInfo AS M015 " & _
                        "ON V01.JimushoID = M015.JimushoID AND M015.KbnNameID = 57 AND M015.KbnNameItemID = V01.KamokuGokeiTenkiKbn " & _
                    "LEFT OUTER JOIN M_ZaiKbnNameInfo AS M021 " & _
                        "ON V01.JimushoID = M021.JimushoID AND M021.KbnNameID = 85 AND M021.KbnNameItemID = V01.KamokuSpaceHojoShiyoKbn ")

        ' The element joins (M03, M03G) and the fixed-cost join (M05) are limited to the requested
        ' KamokuTaikeiNaibuID, and M05 matches only rows with InyoKamokuKbn 0 and PatternKbn 0.
        ' M04 keeps, for each ZeiritsuKbn, the rows whose ZeiritsuTekiyoKikanTo equals that code's
        ' latest value. M016 and M017 join only when M02.KazeiYukoKbn is 1. M018 matches a
        ' SeikyuKbn row whose FromDate–ToDate range covers @SeikyuKbnTargetDate, or whose
        ' UseOutSide is not later than that date; M019 applies the same test to
        ' @SeikyuKbnFromDate.
        sql.Append("LEFT OUTER JOIN M_ZaiYosoGenpon AS M03 " & _
                    "ON V01.JimushoID = M03.JimushoID AND V01.KamokuYosoKbn = M03.YosoKbn AND M03.KamokuTaikeiNaibuID = @kamokuTaikeiNaibuID " & _
                    "LEFT OUTER JOIN M_ZaiYosoGenpon AS M03G " & _
                    "ON V01.JimushoID = M03G.JimushoID AND V01.GokeiYosoKbn = M03G.YosoKbn AND M03G.KamokuTaikeiNaibuID = @kamokuTaikeiNaibuID " & _
                    "LEFT OUTER JOIN M_ZaiKoteihiHiritsuGenpon AS M05 ON " & _
                        "V01.InyoKamokuKbn = 0 AND " & _
                        "V01.JimushoID = M05.JimushoID AND " & _
                        "V01.InyoKamokuNaibuID = M05.KamokuNaibuID AND " & _
                        "      M05.KamokuTaikeiNaibuID = @kamokuTaikeiNaibuID AND " & _
                        "M05.PatternKbn = 0 " & _
                "LEFT OUTER JOIN M_ZaiKazeiKbnGenpon as M02 " & _
                "ON V01.JimushoID = M02.JimushoID AND M02.KazeiKbn = V01.KamokuKazeiKbn" & _
                " LEFT OUTER JOIN (" & _
                "	   SELECT JimushoID, ZeiritsuKbn, Zeiritsu, ZeiritsuName" & _
                "		 FROM M_ZaiZeiritsu AS T01" & _
                "		WHERE ZeiritsuTekiyoKikanTo = (" & _
                "			  SELECT MAX(ZeiritsuTekiyoKikanTo) " & _
                "				FROM M_ZaiZeiritsu AS T02" & _
                "			   WHERE T02.ZeiritsuKbn = T01.ZeiritsuKbn)" & _
                "	   ) AS M04" & _
                "    ON (V01.JimushoID = M04.JimushoID AND V01.KamokuZeirituKbn = M04.ZeiritsuKbn) " & _
                "LEFT OUTER JOIN M_ZaiKbnNameInfo AS M016 " & _
                    "ON V01.JimushoID = M016.JimushoID AND M02.KazeiYukoKbn = 1 AND M016.KbnNameID = 2 AND M016.KbnNameItemID = V01.KamokuZeiritsuHenkoKbn" & _
                " LEFT OUTER JOIN M_ZaiKbnNameInfo AS M017 " & _
                    "ON V01.JimushoID = M017.JimushoID AND M02.KazeiYukoKbn = 1 AND M017.KbnNameID = 1 AND M017.KbnNameItemID = V01.KamokuInputKbn " & _
                "LEFT OUTER JOIN M_ZaiSeikyuKbnInfo AS M018 " & _
                    "ON V01.JimushoID = M018.JimushoID AND M018.SeikyuKbn = V01.KamokuSeikyuKbn AND (@SeikyuKbnTargetDate BETWEEN M018.FromDate AND M018.ToDate OR M018.UseOutSide <= @SeikyuKbnTargetDate) " & _
                "LEFT OUTER JOIN M_ZaiSeikyuKbnInfo AS M019 " & _
                    "ON V01.JimushoID = M019.JimushoID AND M019.SeikyuKbn = V01.KamokuSeikyuKbn AND (@SeikyuKbnFromDate BETWEEN M019.FromDate AND M019.ToDate OR M019.UseOutSide <= @SeikyuKbnFromDate) ")

        ' ChohyoNumber is fixed at 0 in the text rather than passed as a parameter, so this method
        ' always reads that one set of rows.
        sql.Append("WHERE V01.JimushoID = @JimushoID AND V01.KamokuTaikeiNaibuID = @kamokuTaikeiNaibuID AND ChohyoNumber = 0")

        ' For example, an account row with KamokuShiyoKbn 2 is dropped when mishiyoKamokuKbn is 0
        ' and kept when it is 1. A row with a NULL ShiyoKbn is dropped in both cases.
        If mishiyoKamokuKbn.Equals(0) Then
            sql.Append(" AND ((V01.GyoKbn = 0 AND V01.KamokuShiyoKbn = 1) OR (V01.GyoKbn = 2 AND V01.GokeiShiyoKbn = 1))")
        Else
            sql.Append(" AND ((V01.GyoKbn = 0 AND V01.KamokuShiyoKbn IS NOT NULL) OR (V01.GyoKbn = 2 AND V01.GokeiShiyoKbn IS NOT NULL))")
        End If
        ' Rows come back table by table (HyoKbn) and, within each table, in GyoRenban sequence.
        sql.Append(" ORDER BY V01.HyoKbn, GyoRenban")

        ' Only these two named parameters are bound; the batch sets its own DECLAREd variables.
        paramCollection = New DacBase.ParameterCollection
        paramCollection.Add("@JimushoID", jimushoID)
        paramCollection.Add("@KamokuTaikeiNaibuID", kamokuTaikeiNaibuID)

        ' With con left as Nothing, the overload without a connection is used. Otherwise con and
        ' trans are passed on together, so the query runs inside the caller's transaction when one
        ' is given.
        If con Is Nothing Then
            Return ExecSelect(sql.ToString, paramCollection, AddressOf GetZaiKanjoKamokuOutputData, DataVersion)
        Else
            Return ExecSelect(con, trans, sql.ToString, paramCollection, AddressOf GetZaiKanjoKamokuOutputData, DataVersion)
        End If

    End Function

    '-------------------------------------------------------------------------------
    '　機能：SELECT結果を返すメソッド
    '　引数：
    '　戻値：Data.DataSet:基幹科目モデルデータセット
    '-------------------------------------------------------------------------------
    Private Function GetZaiKanjoKamokuOutputData() As DataSet

        ' Setting CaseSensitive to True makes string comparisons in this DataSet's tables, such as
        ' Select filters, case-sensitive.
        Dim dsRtn As CZaiKanjoKamokuOutputData = New CZaiKanjoKamokuOutputData
        dsRtn.CaseSensitive = True
        Return dsRtn

    End Function


End Class
