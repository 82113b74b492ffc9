' Deletes and reads rows of M_ZaiBumonNinzuMenseki on top of the inherited
' ZaiBumonNinzuMensekiDac. Rows can be deleted for one department or for a list of departments.
' Monthly values can be read joined to department master data, and the Tsuki1 to Tsuki13 values of
' a set of departments can be summed per SetteiKbn. Each public method builds parameterized SQL
' and runs it through the base class ExecDelete or ExecSelect, on the caller's connection and
' transaction when one is passed. Each select method passes a factory delegate, and the factory
' decides which typed dataset receives the rows. No state is kept between calls.
Imports System.Text
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 資Fw-DAC-28:M_ZaiBumonNinzuMenseki:部門人数面積データの操作を行う
''' </summary>
''' <remarks>
''' </remarks>
<ClassVersion("11.0.0")>
Public Class ZaiFw2BumonNinzuMensekiDac
    Inherits ZaiBumonNinzuMensekiDac

    ''' <summary>
    ''' 資Fw2-DAC-28-1:M_ZaiBumonNinzuMenseki:部門人数面積の指定した情報を削除する
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="bumonNaibuID">部門内部ID</param>
    ''' <param name="con">コネクション(デフォルト：Nothing)</param>
    ''' <param name="trans">トランザクション(デフォルト：Nothing)</param>
    ''' <param name="dataVersion">Data version(デフォルト：0)</param>
    ''' <returns>処理件数</returns>
    ''' <remarks>
    ''' </remarks>
    Public Function DeleteInfoFw2BumonNaibuID(jimushoID As String, naibuID As Integer, bumonNaibuID As Integer,
                                          Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing,
                                          Optional ByVal dataVersion As Integer = 0) As Integer
        ' Removes every row of one department for the given office and client, whatever its
        ' SetteiKbn.
        Dim strSql As New StringBuilder
        strSql.Append("DELETE ")
        strSql.Append("FROM M_ZaiBumonNinzuMenseki ")
        strSql.Append("WHERE ")
        strSql.Append("JimushoID = @jimushoID AND ")
        strSql.Append("NaibuID = @naibuID AND ")
        strSql.Append("BumonNaibuID = @BumonNaibuID")

        Dim prm As New ParameterCollection
        prm.Add("@jimushoID", jimushoID)
        prm.Add("@naibuID", naibuID)
        prm.Add("@BumonNaibuID", bumonNaibuID)

        ' Without a connection the base overload runs the statement. With one, it runs on the
        ' caller's connection and trans.
        If con Is Nothing Then
            Return ExecDelete(strSql.ToString, prm, dataVersion)
        Else
            Return ExecDelete(con, trans, strSql.ToString, prm, dataVersion)
        End If
    End Function


    ''' <summary>
    ''' 資Fw2-DAC-28-3:M_ZaiBumonNinzuMenseki:部門人数面積の指定した情報を削除する(一括)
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
        ' One numbered placeholder per list element, so every department ID is bound as its own
        ' parameter.
        Dim inParams As New List(Of String)
        For idx As Integer = 0 To bumonNaibuIDList.Count - 1
            inParams.Add("@BumonNaibuID" & idx)
        Next

        Dim strSql As New StringBuilder
        strSql.Append("DELETE ")
        strSql.Append("FROM M_ZaiBumonNinzuMenseki ")
        strSql.Append("WHERE ")
        strSql.Append("JimushoID = @jimushoID AND ")
        strSql.Append("NaibuID = @naibuID AND ")
        ' With three elements the clause becomes "BumonNaibuID
        ' IN(@BumonNaibuID0,@BumonNaibuID1,@BumonNaibuID2)".
        strSql.AppendFormat("BumonNaibuID IN({0})", String.Join(",", inParams.ToArray))

        Dim prm As New ParameterCollection
        prm.Add("@jimushoID", jimushoID)
        prm.Add("@naibuID", naibuID)
        ' Uses the same index order as the placeholder loop, so each name is bound to the list
        ' element at that index.
        For idx As Integer = 0 To bumonNaibuIDList.Count - 1
            prm.Add("@BumonNaibuID" & idx, bumonNaibuIDList(idx))
        Next

        If con Is Nothing Then
            Return ExecDelete(strSql.ToString, prm, dataVersion)
        Else
            Return ExecDelete(con, trans, strSql.ToString, prm, dataVersion)
        End If
    End Function

    ''' <summary>
    ''' 資Fw2-DAC-28-5:M_ZaiBumonNinzuMenseki:部門単位の人数・面積を取得する
    ''' </summary>
    ''' <param name="userContext">利用者コンテクスト</param>
    ''' <param name="bumonLevel">部門レベル</param>
    ''' <param name="kyotsuhiBumon">共通費部門（ALL,ENABLE,INCLUDE,EXCLUDE）</param>
    ''' <param name="con">コネクション(デフォルト：Nothing)</param>
    ''' <param name="trans">トランザクション(デフォルト：Nothing)</param>
    ''' <param name="DataVersion">Data version(デフォルト：0)</param>
    ''' <returns>データセット</returns>
    ''' <remarks>
    ''' </remarks>
    Public Function SelectInfoFw2BumonNinzuMensekiOutputJoin(userContext As UserContextData, bumonLevel As String, kyotsuhiBumon As String,
                                                    Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing,
                                                    Optional ByVal DataVersion As Integer = Nothing) As DataSet

        ' Reads each department's thirteen monthly values together with its code and name from
        ' M_CmmZaiKomonsakiBumonInfo. Only departments of the given level and common-cost setting
        ' are returned.
        Dim strSql As New StringBuilder
        strSql.Append("SELECT ")
        strSql.Append("M_CmmZaiKomonsakiBumonInfo.BumonCode, ")
        strSql.Append("M_ZaiBumonNinzuMenseki.SetteiKbn, ")
        strSql.Append("M_CmmZaiKomonsakiBumonInfo.BumonName, ")
        ' Adds a display label for SetteiKbn values 1, 2 and 3. Because the CASE has no ELSE, any
        ' other value gives NULL in SetteiKbnName.
        strSql.Append("CASE ")
        strSql.Append(" WHEN M_ZaiBumonNinzuMenseki.SetteiKbn = 1 THEN '営業' ")
        strSql.Append(" WHEN M_ZaiBumonNinzuMenseki.SetteiKbn = 2 THEN '製造' ")
        strSql.Append(" WHEN M_ZaiBumonNinzuMenseki.SetteiKbn = 3 THEN '面積' ")
        strSql.Append("END AS SetteiKbnName, ")
        strSql.Append("M_ZaiBumonNinzuMenseki.Tsuki1, ")
        strSql.Append("M_ZaiBumonNinzuMenseki.Tsuki2, ")
        strSql.Append("M_ZaiBumonNinzuMenseki.Tsuki3, ")
        strSql.Append("M_ZaiBumonNinzuMenseki.Tsuki4, ")
        strSql.Append("M_ZaiBumonNinzuMenseki.Tsuki5, ")
        strSql.Append("M_ZaiBumonNinzuMenseki.Tsuki6, ")
        strSql.Append("M_ZaiBumonNinzuMenseki.Tsuki7, ")
        strSql.Append("M_ZaiBumonNinzuMenseki.Tsuki8, ")
        strSql.Append("M_ZaiBumonNinzuMenseki.Tsuki9, ")
        strSql.Append("M_ZaiBumonNinzuMenseki.Tsuki10, ")
        strSql.Append("M_ZaiBumonNinzuMenseki.Tsuki11, ")
        strSql.Append("M_ZaiBumonNinzuMenseki.Tsuki12, ")
        strSql.Append("M_ZaiBumonNinzuMenseki.Tsuki13 ")
        strSql.Append("FROM ")
        strSql.Append(" M_ZaiBumonNinzuMenseki ")
        ' The join matches on office, client and department internal ID, so a row pairs only with
        ' the department record of the same client.
        strSql.Append("LEFT OUTER JOIN M_CmmZaiKomonsakiBumonInfo ON ")
        strSql.Append(" M_ZaiBumonNinzuMenseki.JimushoID = M_CmmZaiKomonsakiBumonInfo.JimushoID AND ")
        strSql.Append(" M_ZaiBumonNinzuMenseki.NaibuID = M_CmmZaiKomonsakiBumonInfo.NaibuID AND ")
        strSql.Append(" M_ZaiBumonNinzuMenseki.BumonNaibuID = M_CmmZaiKomonsakiBumonInfo.BumonNaibuID ")
        ' The filters test columns of the joined department table, so rows without a matching
        ' department record are dropped even though the join is outer.
        strSql.Append("WHERE ")
        strSql.Append("M_CmmZaiKomonsakiBumonInfo.JimushoID = @JimushoID AND ")
        strSql.Append("M_CmmZaiKomonsakiBumonInfo.NaibuID = @NaibuID AND ")
        strSql.Append("M_CmmZaiKomonsakiBumonInfo.BumonLevel = @bumonLevel AND ")
        strSql.Append("M_CmmZaiKomonsakiBumonInfo.KyotsuhiBumon = @kyotsuhiBumon ")
        ' The output is ordered by department code and then by SetteiKbn, so a department's rows
        ' stay together in SetteiKbn order.
        strSql.Append("ORDER BY ")
        strSql.Append("M_CmmZaiKomonsakiBumonInfo.BumonCode ASC, ")
        strSql.Append("M_ZaiBumonNinzuMenseki.SetteiKbn ASC ")

        ' Office and client come from userContext. bumonLevel and kyotsuhiBumon are bound as the
        ' Strings passed in.
        Dim prm As New ParameterCollection
        prm.Add("@JimushoID", userContext.JimushoID)
        prm.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        prm.Add("@bumonLevel", bumonLevel)
        prm.Add("@kyotsuhiBumon", kyotsuhiBumon)

        ' The GetCNinzuMensekiOutputData delegate makes ExecSelect load the rows into a
        ' CZaiBumonNinzuMensekiOutputMeisaiData.
        If con Is Nothing Then
            Return ExecSelect(strSql.ToString, prm, New GetDataSet(AddressOf GetCNinzuMensekiOutputData), DataVersion)
        Else
            Return ExecSelect(con, trans, strSql.ToString, prm, New GetDataSet(AddressOf GetCNinzuMensekiOutputData), DataVersion)
        End If

    End Function
    ''' <summary>
    ''' 出力帳票用のデータセットを作成する
    ''' </summary>
    ''' <returns>データセット</returns>
    ''' <remarks>
    ''' </remarks>
    Private Function GetCNinzuMensekiOutputData() As DataSet
        ' A new case-sensitive output dataset is created for each call.
        Dim pds As New CZaiBumonNinzuMensekiOutputMeisaiData()
        pds.CaseSensitive = True

        Return pds
    End Function

    ''' <summary>
    ''' 部門別人数面積データセットクラスを生成します。
    ''' </summary>
    ''' <returns>生成されるクラスのインスタンス。</returns>
    ''' <remarks>
    ''' インスタンスの生成時に必要な各種プロパティを初期化する。
    ''' </remarks>
    Private Function GetCBumonNinzuMensekiData() As DataSet
        ' Creates a CZaiBumonNinzuMensekiData with case-sensitive string comparisons.
        Dim pds As New CZaiBumonNinzuMensekiData
        pds.CaseSensitive = True

        Return pds
    End Function

    ''' <summary>
    ''' 資Fw2-DAC-28-7::M_ZaiBumonNinzuMenseki:部門人数面積の集計を取得する
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="bumonNaibuID">部門内部ID</param>
    ''' <param name="con">コネクション(デフォルト：Nothing)</param>
    ''' <param name="trans">トランザクション(デフォルト：Nothing)</param>
    ''' <param name="dataVersion">Data version(デフォルト：0)</param>
    ''' <returns>データセット</returns>
    ''' <remarks>
    ''' </remarks>
    Public Function SelectInfoFw2Shukei(jimushoID As String, naibuID As Integer,
                                     bumonNaibuID As Integer(),
                                     Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing,
                                     Optional ByVal dataVersion As Integer = 0) As DataSet
        ' Sums Tsuki1 to Tsuki13 over the given departments, separately for SetteiKbn 1 and 2.
        Dim prm As New ParameterCollection
        Dim strSQL As New StringBuilder
        ' Each SUM keeps the source column name as its alias, so the summed columns come back
        ' under the same Tsuki names as the table.
        strSQL.Append("SELECT JimushoID, NaibuID, SetteiKbn," &
                      "SUM(Tsuki1) AS Tsuki1," &
                      "SUM(Tsuki2) AS Tsuki2," &
                      "SUM(Tsuki3) AS Tsuki3," &
                      "SUM(Tsuki4) AS Tsuki4," &
                      "SUM(Tsuki5) AS Tsuki5," &
                      "SUM(Tsuki6) AS Tsuki6," &
                      "SUM(Tsuki7) AS Tsuki7," &
                      "SUM(Tsuki8) AS Tsuki8," &
                      "SUM(Tsuki9) AS Tsuki9," &
                      "SUM(Tsuki10) AS Tsuki10," &
                      "SUM(Tsuki11) AS Tsuki11," &
                      "SUM(Tsuki12) AS Tsuki12," &
                      "SUM(Tsuki13) AS Tsuki13 ")
        strSQL.Append("FROM M_ZaiBumonNinzuMenseki ")
        strSQL.Append("WHERE JimushoID = @JimushoID ")
        strSQL.Append("AND ")
        strSQL.Append("NaibuID = @NaibuID ")
        strSQL.Append("AND ( ")
        Dim i As Integer
        ' An empty array would leave the parentheses empty. "BumonNaibuID IS NULL" keeps the SQL
        ' valid and only matches rows whose department ID is NULL.
        If bumonNaibuID.Length <= 0 Then
            'IN文の中が無い時
            strSQL.Append("BumonNaibuID IS NULL ")
        Else
            ' Builds an OR chain, not an IN list. For the array {5, 8} the group reads
            ' "(BumonNaibuID = @BumonNaibuID0 OR BumonNaibuID = @BumonNaibuID1)". The check on i
            ' skips the OR after the last term.
            For i = 0 To bumonNaibuID.Length - 1
                strSQL.Append("BumonNaibuID = @BumonNaibuID").Append(i)
                If i <> bumonNaibuID.Length - 1 Then
                    strSQL.Append(" OR ")
                End If
            Next
        End If
        ' Closes the department group before the SetteiKbn filter. Without the parentheses, the OR
        ' chain would override the office and client conditions.
        strSQL.Append(") AND ")
        strSQL.Append("(SetteiKbn = '1' OR SetteiKbn = '2') ")
        ' JimushoID and NaibuID are fixed by the WHERE clause, so the grouping yields at most one
        ' row for each of SetteiKbn 1 and 2.
        strSQL.Append("GROUP BY JimushoID,NaibuID,SetteiKbn ")
        prm.Add("@JimushoID", jimushoID)
        prm.Add("@NaibuID", naibuID)
        ' Binds values in the same index order used for the placeholders. For an empty array the
        ' loop adds nothing, matching the IS NULL branch.
        For i = 0 To bumonNaibuID.Length - 1
            prm.Add("@BumonNaibuID" & i, bumonNaibuID(i))
        Next

        If con Is Nothing Then
            Return ExecSelect(strSQL.ToString, prm,
                                     New GetDataSet(AddressOf GetZaiBumonNinzuMensekiSet), dataVersion)
        Else
            Return ExecSelect(con, trans, strSQL.ToString, prm,
                                     New GetDataSet(AddressOf GetZaiBumonNinzuMensekiSet), dataVersion)
        End If

    End Function
    ''' <summary>
    ''' 部門人数面積のデータセットを作成する
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Private Function GetZaiBumonNinzuMensekiSet() As DataSet
        Dim ds As New ZaiBumonNinzuMensekiData
        ' Constraint checks are turned off, so rows that fill only JimushoID, NaibuID, SetteiKbn
        ' and the thirteen sums load without the dataset's key or required-column checks.
        ds.EnforceConstraints = False
        ds.CaseSensitive = True
        Return ds
    End Function
End Class
