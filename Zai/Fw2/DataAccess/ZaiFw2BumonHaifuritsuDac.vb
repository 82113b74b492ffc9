' Builds parameterized SQL against M_ZaiBumonHaifuritsu and its related master tables and hands it
' to the inherited ExecSelect and ExecDelete helpers. Each public method follows the same shape:
' build the SQL text, fill a ParameterCollection whose names match the placeholders, then call the
' base overload with or without the caller's connection and transaction, depending on whether con
' is Nothing. Each select passes one of the two private factory functions, so the base class
' receives the typed DataSet it fills. The deletes differ only in which key columns they filter
' on, either a single value or an IN list of generated placeholders.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Imports Jalnorex.Ixvorio.Zai.Fw.Bl
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Enum
Imports Jalnorex.Ixvorio.Zai.Fw2.Data


''' <summary>
''' 部門配賦率_Fw2用DAC
''' </summary>
''' <remarks>
''' </remarks>
<ClassVersion("11.0.0")> _
Public Class ZaiFw2BumonHaifuritsuDac
    Inherits ZaiBumonHaifuritsuDac

    ''' <summary>
    ''' 部門配賦率_Fw2マスタをT/Fから取得する WHERE句に部門内部IDを含む
    ''' </summary>
    ''' <param name="jimushoID"></param>
    ''' <param name="naibuID"></param>
    ''' <param name="bumonNaibuID"></param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <param name="dataVersion"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SelectInfoFw2BumonNaibuID(ByVal jimushoID As String, ByVal naibuID As Integer, ByVal bumonNaibuID As Integer, _
                                          Optional ByVal con As SqlConnection = Nothing, _
                                          Optional ByVal trans As SqlTransaction = Nothing, _
                                          Optional ByVal dataVersion As Integer = 0) As DataSet

        '--------------------------------------
        'SQL
        '--------------------------------------
        Dim Sql As String = _
                "SELECT " & _
                    "JimushoID, " & _
                    "NaibuID, " & _
                    "BumonNaibuID, " & _
                    "KamokuNaibuID, " & _
                    "HaihusakiBumonNaibuID, " & _
                    "Haifuritsu, " & _
                    "RowVersion, " & _
                    "LastUpdateUserID, " & _
                    "LastUpdateTime " & _
                "FROM M_ZaiBumonHaifuritsu " & _
                "WHERE JimushoID = @jimushoID AND NaibuID = @naibuID AND BumonNaibuID = @BumonNaibuID"


        '-------------------------------------------
        'パラメータの格納
        '-------------------------------------------
        Dim Params As New ParameterCollection()
        ' The rows are keyed by office, internal ID and source department (BumonNaibuID), so the
        ' result holds every kamoku and destination-department rate row of that one source
        ' department.
        Params.Add("@jimushoID", jimushoID)
        Params.Add("@naibuID", naibuID)
        Params.Add("@BumonNaibuID", bumonNaibuID)

        ' When con is Nothing, the overload without a connection is used. dataVersion is forwarded
        ' unchanged in both branches.
        If con Is Nothing Then
            ' GetHaifuritsuData is passed as a delegate so the base method gets a fresh, empty
            ' ZaiBumonHaifuritsuData to load the rows into.
            Return ExecSelect(Sql, Params, AddressOf GetHaifuritsuData, dataVersion)
        End If

        'コネクションが指定されている場合は、コネクションを開かない
        Return ExecSelect(con, trans, Sql, Params, AddressOf GetHaifuritsuData, dataVersion)

    End Function

    ''' <summary>
    ''' 部門配賦率_Fw2マスタの削除を行う
    ''' </summary>
    ''' <param name="jimushoID"></param>
    ''' <param name="naibuID"></param>
    ''' <param name="haifusakiBumonNaibuID"></param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <param name="dataVersion"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function DeleteInfoFw2HaifusakiBumonNaibuID(ByVal jimushoID As String, ByVal naibuID As Integer, _
                ByVal haifusakiBumonNaibuID As Integer, _
                Optional ByVal con As SqlConnection = Nothing, _
                Optional ByVal trans As SqlTransaction = Nothing, _
                Optional ByVal dataVersion As Integer = 0) As Integer

        '-----------------------------------------------------
        '部門配賦率_Fw2マスタの削除処理
        '-----------------------------------------------------
        Dim sqlDeleteZaiKanjoKamoku As String = _
            "DELETE FROM M_ZaiBumonHaifuritsu WHERE JimushoID = @jimushoID AND NaibuID = @naibuID AND " & _
            "HaihusakiBumonNaibuID = @haifusakiBumonNaibuID"

        ' This filter uses the destination department (HaihusakiBumonNaibuID), not the source, so
        ' every rate row that points at that department is removed, whatever its source department
        ' or kamoku.
        Dim paramsZaiKanjoKamoku As New ParameterCollection()
        paramsZaiKanjoKamoku.Add("@jimushoID", jimushoID)
        paramsZaiKanjoKamoku.Add("@naibuID", naibuID)
        paramsZaiKanjoKamoku.Add("@haifusakiBumonNaibuID", haifusakiBumonNaibuID)

        ' The return value is whatever ExecDelete yields on the chosen path, passed back
        ' unchanged.
        If con Is Nothing Then
            Return ExecDelete(sqlDeleteZaiKanjoKamoku, paramsZaiKanjoKamoku, dataVersion)
        End If

        'コネクションが指定されている場合は、コネクションを開かない
        Return ExecDelete(con, trans, sqlDeleteZaiKanjoKamoku, paramsZaiKanjoKamoku, dataVersion)

    End Function

    ''' <summary>
    ''' 部門配賦率_Fw2マスタの削除を行う
    ''' </summary>
    ''' <param name="jimushoID"></param>
    ''' <param name="naibuID"></param>
    ''' <param name="arrHaifusakiBumonNaibuIDList"></param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <param name="dataVersion"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function DeleteInfoFw2HaifusakiBumonNaibuIDIkkatsu(ByVal jimushoID As String, ByVal naibuID As Integer, _
                                                            ByVal arrHaifusakiBumonNaibuIDList As List(Of String), _
                                                            Optional ByVal con As SqlConnection = Nothing, _
                                                            Optional ByVal trans As SqlTransaction = Nothing, _
                                                            Optional ByVal dataVersion As Integer = 0) As Integer

        '-------------------------------------------------------
        '部門配賦率_Fw2マスタの一括削除処理
        '-------------------------------------------------------
        Dim idParamNames As New List(Of String)()
        ' One placeholder is made per list element so every ID stays a bound parameter rather than
        ' text in the SQL; for three IDs the names are @haifusakiBumonNaibuID0,
        ' @haifusakiBumonNaibuID1 and @haifusakiBumonNaibuID2. The list must not be Nothing,
        ' because Count is read directly.
        For i As Integer = 0 To arrHaifusakiBumonNaibuIDList.Count - 1
            idParamNames.Add("@haifusakiBumonNaibuID" & i.ToString())
        Next

        ' For three IDs the tail of the statement reads HaihusakiBumonNaibuID
        ' IN(@haifusakiBumonNaibuID0,@haifusakiBumonNaibuID1,@haifusakiBumonNaibuID2), so a single
        ' statement deletes the rows for all of those destination departments.
        Dim sqlDelete As String = _
            "DELETE FROM M_ZaiBumonHaifuritsu WHERE JimushoID = @jimushoID AND NaibuID = @naibuID AND " & _
            String.Format("HaihusakiBumonNaibuID IN({0})", String.Join(",", idParamNames.ToArray))

        Dim paramsZaiKanjoKamoku As New ParameterCollection()
        paramsZaiKanjoKamoku.Add("@jimushoID", jimushoID)
        paramsZaiKanjoKamoku.Add("@naibuID", naibuID)
        ' Values are paired with the placeholder names by the same index i, so the order of
        ' idParamNames and the list must stay aligned. The values go in as the list's strings,
        ' unlike the Integer argument of the single-ID overload.
        For i As Integer = 0 To arrHaifusakiBumonNaibuIDList.Count - 1
            paramsZaiKanjoKamoku.Add(idParamNames(i), arrHaifusakiBumonNaibuIDList(i))
        Next

        If con Is Nothing Then
            Return ExecDelete(sqlDelete, paramsZaiKanjoKamoku, dataVersion)
        End If

        'コネクションが指定されている場合は、コネクションを開かない
        Return ExecDelete(con, trans, sqlDelete, paramsZaiKanjoKamoku, dataVersion)

    End Function

    ''' <summary>
    ''' 部門配賦率_Fw2マスタの削除を行う
    ''' </summary>
    ''' <param name="jimushoID"></param>
    ''' <param name="naibuID"></param>
    ''' <param name="bumonNaibuID"></param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <param name="dataVersion"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function DeleteInfoFw2BumonNaibuID(ByVal jimushoID As String, ByVal naibuID As Integer, _
                ByVal bumonNaibuID As Integer, _
                Optional ByVal con As SqlConnection = Nothing, _
                Optional ByVal trans As SqlTransaction = Nothing, _
                Optional ByVal dataVersion As Integer = 0) As Integer
        '-----------------------------------------------------
        '部門配賦_Fw2マスタの削除処理
        '-----------------------------------------------------
        Dim SqlDelete As New StringBuilder()

        ' This filters on the source department only, so all of that department's rate rows are
        ' deleted, across every kamoku and every destination.
        SqlDelete.Append("DELETE ")
        SqlDelete.Append("FROM M_ZaiBumonHaifuritsu ")
        SqlDelete.Append("WHERE ")
        SqlDelete.Append("JimushoID = @jimushoID AND ")
        SqlDelete.Append("NaibuID = @naibuID AND ")
        SqlDelete.Append("BumonNaibuID = @BumonNaibuID")

        Dim Params As New ParameterCollection()
        Params.Add("@jimushoID", jimushoID)
        Params.Add("@naibuID", naibuID)
        Params.Add("@BumonNaibuID", bumonNaibuID)

        If con Is Nothing Then
            Return ExecDelete(SqlDelete.ToString, Params, dataVersion)
        End If

        'コネクションが指定されている場合は、コネクションを開かない
        Return ExecDelete(con, trans, SqlDelete.ToString(), Params, dataVersion)
    End Function

    ''' <summary>
    ''' 部門配賦率_Fw2マスタの削除を行う
    ''' </summary>
    ''' <param name="jimushoID"></param>
    ''' <param name="naibuID"></param>
    ''' <param name="bumonNaibuIDList"></param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <param name="dataVersion"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function DeleteInfoFw2BumonNaibuIDIkkatsu(ByVal jimushoID As String, ByVal naibuID As Integer, _
                        ByVal bumonNaibuIDList As List(Of String), _
                        Optional ByVal con As SqlConnection = Nothing, _
                        Optional ByVal trans As SqlTransaction = Nothing, _
                        Optional ByVal dataVersion As Integer = 0) As Integer

        Dim idParamNames As New List(Of String)()
        ' This uses the same placeholder scheme as the destination bulk delete, with the prefix
        ' @bumonNaibuID; for two IDs the names are @bumonNaibuID0 and @bumonNaibuID1. The list
        ' must not be Nothing.
        For i As Integer = 0 To bumonNaibuIDList.Count - 1
            idParamNames.Add("@bumonNaibuID" & i.ToString())
        Next

        Dim SqlDelete As New StringBuilder()

        SqlDelete.Append("DELETE ")
        SqlDelete.Append("FROM M_ZaiBumonHaifuritsu ")
        SqlDelete.Append("WHERE ")
        SqlDelete.Append("JimushoID = @jimushoID AND ")
        SqlDelete.Append("NaibuID = @naibuID AND ")
        ' AppendFormat inserts the comma-joined placeholder names, producing for example
        ' BumonNaibuID IN(@bumonNaibuID0,@bumonNaibuID1).
        SqlDelete.AppendFormat("BumonNaibuID IN({0})", String.Join(",", idParamNames.ToArray))

        Dim Params As New ParameterCollection()
        Params.Add("@jimushoID", jimushoID)
        Params.Add("@naibuID", naibuID)
        For i As Integer = 0 To bumonNaibuIDList.Count - 1
            Params.Add(idParamNames(i), bumonNaibuIDList(i))
        Next

        If con Is Nothing Then
            Return ExecDelete(SqlDelete.ToString, Params, dataVersion)
        End If

        'コネクションが指定されている場合は、コネクションを開かない
        Return ExecDelete(con, trans, SqlDelete.ToString(), Params, dataVersion)

    End Function

    ''' <summary>
    ''' 部門配賦率_Fw2マスタの削除を行う
    ''' </summary>
    ''' <param name="jimushoID"></param>
    ''' <param name="naibuID"></param>
    ''' <param name="bumonNaibuID"></param>
    ''' <param name="haihusakiBumonNaibuID"></param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <param name="dataVersion"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function DeleteInfoFw2BumonNaibuIDAndHaihusakiBumonNaibuID(ByVal jimushoID As String, ByVal naibuID As Integer, _
                ByVal bumonNaibuID As Integer, ByVal haihusakiBumonNaibuID As Integer, _
                Optional ByVal con As SqlConnection = Nothing, _
                Optional ByVal trans As SqlTransaction = Nothing, _
                Optional ByVal dataVersion As Integer = 0) As Integer

        Dim SqlDelete As New StringBuilder()

        ' This is the narrowest delete in the class: one source and destination department pair.
        ' It still spans every KamokuNaibuID, because kamoku is not part of the filter.
        SqlDelete.Append("DELETE ")
        SqlDelete.Append("FROM M_ZaiBumonHaifuritsu ")
        SqlDelete.Append("WHERE ")
        SqlDelete.Append("JimushoID = @jimushoID AND ")
        SqlDelete.Append("NaibuID = @naibuID AND ")
        SqlDelete.Append("BumonNaibuID = @BumonNaibuID AND ")
        SqlDelete.Append("HaihusakiBumonNaibuID = @haihusakiBumonNaibuID")


        Dim Params As New ParameterCollection()
        Params.Add("@jimushoID", jimushoID)
        Params.Add("@naibuID", naibuID)
        Params.Add("@BumonNaibuID", bumonNaibuID)
        Params.Add("@HaihusakiBumonNaibuID", haihusakiBumonNaibuID)


        If con Is Nothing Then
            Return ExecDelete(SqlDelete.ToString, Params, dataVersion)
        End If

        'コネクションが指定されている場合は、コネクションを開かない
        Return ExecDelete(con, trans, SqlDelete.ToString(), Params, dataVersion)

    End Function

    ''' <summary>
    ''' 部門配賦率一覧表(部門配賦率_Fw2)をデータベースから検索して取得する
    ''' </summary>
    ''' <param name="userContext">ログインユーザ情報</param>
    ''' <param name="fromBumonCode">部門コード(開始)</param>
    ''' <param name="toBumonCode">部門コード(終了)</param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <param name="DataVersion"></param>
    ''' <returns>部門配賦率(部門配賦率_Fw2)</returns>
    ''' <remarks>
    ''' </remarks>
    Public Function SelectInfoFw2BumonHaifuritsuOutputJoin(ByVal userContext As UserContextData, _
                                           ByVal fromBumonCode As String, _
                                           ByVal toBumonCode As String, _
                                           Optional ByVal con As SqlConnection = Nothing, _
                                           Optional ByVal trans As SqlTransaction = Nothing, _
                                           Optional ByVal DataVersion As Integer = 0) As DataSet

        ' SQL文の作成
        Dim Sql As New StringBuilder()

        ' The query starts from M_ZaiHaifuKijun, so each allocation-criterion row yields at least
        ' one output row. The criterion row repeats once per matching rate row or calculation
        ' kamoku picked up by the later joins.
        Sql.Append("SELECT ")
        Sql.Append("M_CmmZaiKomonsakiBumonInfo.BumonCode As BumonCode, ")
        Sql.Append("M_CmmZaiKomonsakiBumonInfo.BumonName As BumonName, ")
        Sql.Append("CASE ")
        ' HaifuGakuKbn is turned into a text label; because the CASE has no ELSE, any value other
        ' than 0 or 1 comes out as NULL.
        Sql.Append(" WHEN M_CmmZaiKomonsakiBumonInfo.HaifuGakuKbn = 0 THEN '発生' ")
        Sql.Append(" WHEN M_CmmZaiKomonsakiBumonInfo.HaifuGakuKbn = 1 THEN '累計' ")
        Sql.Append("END AS HaifuGakuKbn, ")
        Sql.Append("M_ZaiKanjoKamoku.KamokuCode As KamokuCode, ")
        Sql.Append("M_ZaiKanjoKamoku.HyojiName As KamokuName, ")
        Sql.Append("M_ZaiHaifuKijun.HaifuKijunCode As HaifukijunCode, ")
        ' Criterion codes 1 to 8 are mapped to display names, and any other code yields NULL
        ' because there is no ELSE.
        Sql.Append("CASE ")
        Sql.Append(" WHEN M_ZaiHaifuKijun.HaifuKijunCode = 1 THEN '配賦率指定' ")
        Sql.Append(" WHEN M_ZaiHaifuKijun.HaifuKijunCode = 2 THEN '人数比率' ")
        Sql.Append(" WHEN M_ZaiHaifuKijun.HaifuKijunCode = 3 THEN '面積比率' ")
        Sql.Append(" WHEN M_ZaiHaifuKijun.HaifuKijunCode = 4 THEN '指定科目比率' ")
        Sql.Append(" WHEN M_ZaiHaifuKijun.HaifuKijunCode = 5 THEN '売上高比率' ")
        Sql.Append(" WHEN M_ZaiHaifuKijun.HaifuKijunCode = 6 THEN '売上原価比率' ")
        Sql.Append(" WHEN M_ZaiHaifuKijun.HaifuKijunCode = 7 THEN '製造原価比率' ")
        Sql.Append(" WHEN M_ZaiHaifuKijun.HaifuKijunCode = 8 THEN '販管費比率' ")
        Sql.Append("END AS HaifukijunName, ")
        ' ShiteiKamokuCode holds two different things. For code 1 it is the destination department
        ' code, and for code 4 it is the calculation kamoku code converted to varchar so that both
        ' branches are strings. For every other code it is NULL.
        Sql.Append("CASE ")
        Sql.Append(" WHEN M_ZaiHaifuKijun.HaifuKijunCode = 1 THEN M_CmmZaiKomonsakiBumonInfoSub.BumonCode ")
        Sql.Append(" WHEN M_ZaiHaifuKijun.HaifuKijunCode = 4 THEN CONVERT(varchar, M_ZaiKanjoKamokuSub.KamokuCode)")
        Sql.Append(" ELSE null ")
        Sql.Append("END AS ShiteiKamokuCode, ")
        Sql.Append("CASE")
        ' The rate is shown only for code 1; the rate-row join can only match for that code
        ' anyway.
        Sql.Append(" WHEN M_ZaiHaifuKijun.HaifuKijunCode = 1 THEN M_ZaiBumonHaifuritsu.Haifuritsu ")
        Sql.Append(" ELSE null ")
        Sql.Append("END As Haifuritsu ")

        Sql.Append("FROM ")
        Sql.Append("M_ZaiHaifuKijun ")

        Sql.Append("LEFT OUTER JOIN M_CmmZaiKomonsakiBumonInfo ON ")
        Sql.Append(" M_ZaiHaifuKijun.JimushoID = M_CmmZaiKomonsakiBumonInfo.JimushoID AND ")
        Sql.Append(" M_ZaiHaifuKijun.NaibuID = M_CmmZaiKomonsakiBumonInfo.NaibuID AND ")
        Sql.Append(" M_ZaiHaifuKijun.BumonNaibuID = M_CmmZaiKomonsakiBumonInfo.BumonNaibuID ")

        Sql.Append("LEFT OUTER JOIN M_ZaiKanjoKamoku ON ")
        Sql.Append(" M_ZaiHaifuKijun.JimushoID = M_ZaiKanjoKamoku.JimushoID AND ")
        Sql.Append(" M_ZaiHaifuKijun.NaibuID = M_ZaiKanjoKamoku.NaibuID AND ")
        Sql.Append(" M_ZaiHaifuKijun.KamokuNaibuID = M_ZaiKanjoKamoku.KamokuNaibuID ")

        ' HaifuKijunCode = '1' sits in the ON clause rather than in WHERE, so criteria with other
        ' codes keep their row and just get NULL rate columns. A code-1 criterion with three
        ' destination departments appears three times.
        Sql.Append("LEFT OUTER JOIN M_ZaiBumonHaifuritsu ON ")
        Sql.Append(" M_ZaiHaifuKijun.JimushoID = M_ZaiBumonHaifuritsu.JimushoID AND ")
        Sql.Append(" M_ZaiHaifuKijun.NaibuID = M_ZaiBumonHaifuritsu.NaibuID AND ")
        Sql.Append(" M_ZaiHaifuKijun.BumonNaibuID = M_ZaiBumonHaifuritsu.BumonNaibuID AND ")
        Sql.Append(" M_ZaiHaifuKijun.KamokuNaibuID = M_ZaiBumonHaifuritsu.KamokuNaibuID AND ")
        Sql.Append(" M_ZaiHaifuKijun.HaifuKijunCode = '1' ")

        ' This alias looks up the destination department of each rate row. Because its key comes
        ' from the previous join, it is NULL whenever no rate row matched.
        Sql.Append("LEFT OUTER JOIN M_CmmZaiKomonsakiBumonInfo As M_CmmZaiKomonsakiBumonInfoSub ON ")
        Sql.Append(" M_ZaiBumonHaifuritsu.JimushoID = M_CmmZaiKomonsakiBumonInfoSub.JimushoID AND ")
        Sql.Append(" M_ZaiBumonHaifuritsu.NaibuID = M_CmmZaiKomonsakiBumonInfoSub.NaibuID AND ")
        Sql.Append(" M_ZaiBumonHaifuritsu.HaihusakiBumonNaibuID = M_CmmZaiKomonsakiBumonInfoSub.BumonNaibuID AND ")
        Sql.Append(" M_ZaiHaifuKijun.HaifuKijunCode = '1' ")

        ' The calculation-kamoku rows attach only for code 4 and only when the criterion's own
        ' kamoku has ShiyoKbn = 1, giving one output row per calculation kamoku.
        Sql.Append("LEFT OUTER JOIN M_ZaiHaifuritsuSanshutsuKamoku ON ")
        Sql.Append(" M_ZaiHaifuKijun.JimushoID = M_ZaiHaifuritsuSanshutsuKamoku.JimushoID AND ")
        Sql.Append(" M_ZaiHaifuKijun.NaibuID = M_ZaiHaifuritsuSanshutsuKamoku.NaibuID AND ")
        Sql.Append(" M_ZaiHaifuKijun.BumonNaibuID = M_ZaiHaifuritsuSanshutsuKamoku.BumonNaibuID AND ")
        Sql.Append(" M_ZaiHaifuKijun.KamokuNaibuID = M_ZaiHaifuritsuSanshutsuKamoku.KamokuNaibuID AND ")
        Sql.Append(" M_ZaiKanjoKamoku.ShiyoKbn = 1 AND ")
        Sql.Append(" M_ZaiHaifuKijun.HaifuKijunCode = '4' ")

        ' This alias resolves the SanshutsuKamokuNaibuID of each calculation-kamoku row to its
        ' kamoku code for the ShiteiKamokuCode column.
        Sql.Append("LEFT OUTER JOIN M_ZaiKanjoKamoku As M_ZaiKanjoKamokuSub ON ")
        Sql.Append(" M_ZaiHaifuritsuSanshutsuKamoku.JimushoID = M_ZaiKanjoKamokuSub.JimushoID AND ")
        Sql.Append(" M_ZaiHaifuritsuSanshutsuKamoku.NaibuID = M_ZaiKanjoKamokuSub.NaibuID AND ")
        Sql.Append(" M_ZaiHaifuritsuSanshutsuKamoku.SanshutsuKamokuNaibuID = M_ZaiKanjoKamokuSub.KamokuNaibuID AND ")
        Sql.Append(" M_ZaiKanjoKamoku.ShiyoKbn = 1 AND ")
        Sql.Append(" M_ZaiHaifuKijun.HaifuKijunCode = '4' ")

        ' KyotsuhiBumon = 1 is tested in WHERE, so rows whose department join found nothing are
        ' discarded, and that LEFT JOIN effectively acts as an inner join. Criterion code 0 is
        ' excluded.
        Sql.Append("WHERE ")
        Sql.Append("M_ZaiHaifuKijun.JimushoID = @JimushoID AND ")
        Sql.Append("M_ZaiHaifuKijun.NaibuID = @NaibuID AND ")
        Sql.Append("M_ZaiHaifuKijun.HaifuKijunCode <> 0 AND ")
        Sql.Append("M_CmmZaiKomonsakiBumonInfo.KyotsuhiBumon = 1 ")

        ' This chooses the department-range filter. With fromBumonCode "100" and toBumonCode "",
        ' only BumonCode >= @fromBumonCode is added; with both empty, no range is applied. Neither
        ' argument may be Nothing, because Equals is called on each.
        If Not fromBumonCode.Equals("") And Not toBumonCode.Equals("") Then
            Sql.Append("AND M_CmmZaiKomonsakiBumonInfo.BumonCode Between @fromBumonCode AND @toBumonCode ")
        ElseIf Not fromBumonCode.Equals("") And toBumonCode.Equals("") Then
            Sql.Append("AND M_CmmZaiKomonsakiBumonInfo.BumonCode >= @fromBumonCode ")
        ElseIf fromBumonCode.Equals("") And Not toBumonCode.Equals("") Then
            Sql.Append("AND M_CmmZaiKomonsakiBumonInfo.BumonCode <= @toBumonCode ")
        End If

        ' Like KyotsuhiBumon above, this WHERE test drops rows where the kamoku join found
        ' nothing, as well as kamoku whose ShiyoKbn is not 1.
        Sql.Append("AND M_ZaiKanjoKamoku.ShiyoKbn = 1 ")

        ' Kamoku are ordered by KamokuCodeChar, not by KamokuCode. ShiteiKamokuCode refers to the
        ' SELECT alias, which SQL Server accepts in ORDER BY.
        Sql.Append("ORDER BY ")
        Sql.Append("M_CmmZaiKomonsakiBumonInfo.BumonCode ASC, ")
        Sql.Append("M_ZaiKanjoKamoku.KamokuCodeChar ASC, ")
        Sql.Append("ShiteiKamokuCode ASC")

        ' パラメータの格納
        Dim Params As New ParameterCollection()

        ' The office comes from userContext.JimushoID and the internal ID from
        ' userContext.Komonsaki.NaibuID, so both must be set.
        Params.Add("@JimushoID", userContext.JimushoID)
        Params.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        ' Both range parameters are added whichever filter branch above was taken, even when the
        ' SQL does not reference them.
        Params.Add("@fromBumonCode", fromBumonCode)
        Params.Add("@toBumonCode", toBumonCode)
        If con Is Nothing Then
            ' GetCHaifuritsuOutputData supplies the empty CZaiBumonHaifuritsuOutputData that the
            ' joined rows are loaded into.
            Return ExecSelect(Sql.ToString(), Params, AddressOf GetCHaifuritsuOutputData, DataVersion)
        End If

        'コネクションが指定されている場合は、コネクションを開かない
        Return ExecSelect(con, trans, Sql.ToString(), Params, AddressOf GetCHaifuritsuOutputData, DataVersion)

    End Function

    ''' <summary>
    ''' 部門配賦率一覧表データセットを取得する
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Private Function GetCHaifuritsuOutputData() As DataSet

        ' A new instance is created on every call, so results from separate queries never share a
        ' DataSet. CaseSensitive = True makes later string comparisons in the DataSet's tables
        ' distinguish upper and lower case.
        Dim ds As New CZaiBumonHaifuritsuOutputData()
        ds.CaseSensitive = True
        Return ds

    End Function

    ''' <summary>
    ''' 部門配賦率データセットを取得する
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Private Function GetHaifuritsuData() As DataSet

        ' This mirrors the output-data factory for the plain rate rows returned by
        ' SelectInfoFw2BumonNaibuID.
        Dim ds As New ZaiBumonHaifuritsuData()
        ds.CaseSensitive = True
        Return ds
    End Function

End Class
