' Reads and maintains the M_CmmZaiKomonsakiBumonInfo department master for one office (JimushoID)
' and internal organisation (NaibuID). Most methods build a parameterised SELECT that filters by
' department level, KyotsuhiBumon value and an optional BumonCode range. Each one then fills a
' DacBase.ParameterCollection and calls the inherited ExecSelect, ExecInsert or ExecDelete. The
' caller's connection and transaction are used when one is passed, otherwise the connection-less
' overload runs. SELECTs pass a factory that creates the empty case-sensitive DataSet that
' receives the rows. CmmBumonReflectZaiData turns a DataSet's pending department changes into
' history rows and clears the aggregate data of departments that stop being level 0.
Imports System
Imports System.Text
Imports System.Data
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

''' <summary>
''' Adds Fw2 report and maintenance queries on top of the inherited department DAC; every method
''' here takes optional con and trans so it can join a caller's transaction.
''' </summary>
Public Class CmmFw2ZaiKomonsakiBumonInfoDac
    Inherits Jalnorex.Ixvorio.Zai.Fw.DataAccess.CmmZaiKomonsakiBumonInfoDac

#Region "前月残高表_Fw2更新"
    ''' <summary>
    ''' 前月残高表出力用に部門情報を取得する
    ''' </summary>
    Public Function SelectInfoFw2BumonOutputJoin(ByVal userContext As UserContextData,
                                             Optional ByVal con As SqlClient.SqlConnection = Nothing,
                                             Optional ByVal trans As SqlTransaction = Nothing,
                                             Optional ByVal DataVersion As Integer = 0) As DataSet

        ' Returns one row per department with KyotsuhiBumon 0 for the user's office and
        ' organisation, in SortNumber order, with the department name placed in a column chosen by
        ' its level.
        Dim sql As New StringBuilder
        Dim param As DacBase.ParameterCollection

        sql.Append("SELECT ")
        ' Kaisou carries the raw BumonLevel so the consumer can tell which of the nine name
        ' columns is filled without testing each one for NULL.
        sql.Append("Kaisou = BumonLevel, ")
        sql.Append("BumonCode, ")
        ' Each CASE has no ELSE, so exactly one of BumonNameLv8 to BumonNameLv0 holds the name and
        ' the rest are NULL. For example, a row with BumonLevel 3 yields BumonNameLv3 set and the
        ' other eight NULL. A level outside 0 to 8 leaves all nine NULL.
        sql.Append("CASE ")
        sql.Append("WHEN BumonLevel = 8 THEN ")
        sql.Append("M_CmmZaiKomonsakiBumonInfo.BumonName END AS BumonNameLv8, ")
        sql.Append("CASE ")
        sql.Append("WHEN BumonLevel = 7 THEN ")
        sql.Append("M_CmmZaiKomonsakiBumonInfo.BumonName END AS BumonNameLv7, ")
        sql.Append("CASE ")
        sql.Append("WHEN BumonLevel = 6 THEN ")
        sql.Append("M_CmmZaiKomonsakiBumonInfo.BumonName END AS BumonNameLv6, ")
        sql.Append("CASE ")
        sql.Append("WHEN BumonLevel = 5 THEN ")
        sql.Append("M_CmmZaiKomonsakiBumonInfo.BumonName END AS BumonNameLv5, ")
        sql.Append("CASE ")
        sql.Append("WHEN BumonLevel = 4 THEN ")
        sql.Append("M_CmmZaiKomonsakiBumonInfo.BumonName END AS BumonNameLv4, ")
        sql.Append("CASE ")
        sql.Append("WHEN BumonLevel = 3 THEN ")
        sql.Append("M_CmmZaiKomonsakiBumonInfo.BumonName END AS BumonNameLv3, ")
        sql.Append("CASE ")
        sql.Append("WHEN BumonLevel = 2 THEN ")
        sql.Append("M_CmmZaiKomonsakiBumonInfo.BumonName END AS BumonNameLv2, ")
        sql.Append("CASE ")
        sql.Append("WHEN BumonLevel = 1 THEN ")
        sql.Append("M_CmmZaiKomonsakiBumonInfo.BumonName END AS BumonNameLv1, ")
        sql.Append("CASE ")
        sql.Append("WHEN BumonLevel = 0 THEN ")
        sql.Append("M_CmmZaiKomonsakiBumonInfo.BumonName END AS BumonNameLv0, ")
        sql.Append("Furigana ")
        sql.Append("FROM ")
        sql.Append("M_CmmZaiKomonsakiBumonInfo ")
        sql.Append("WHERE ")
        sql.Append("M_CmmZaiKomonsakiBumonInfo.JimushoID = @jimushoID AND ")
        sql.Append("M_CmmZaiKomonsakiBumonInfo.NaibuID = @naibuID AND ")
        ' Only rows with KyotsuhiBumon 0 are listed; rows with any other value never reach this
        ' output.
        sql.Append("M_CmmZaiKomonsakiBumonInfo.KyotsuhiBumon = 0 ")
        sql.Append("ORDER BY ")
        sql.Append("M_CmmZaiKomonsakiBumonInfo.SortNumber ASC ")

        ' Both filter values come from the user context, so the context must carry a Komonsaki
        ' object; the method takes no explicit office or organisation arguments.
        param = New DacBase.ParameterCollection()
        param.Add("@jimushoID", userContext.JimushoID)
        param.Add("@naibuID", userContext.Komonsaki.NaibuID)

        ' With no connection the overload that manages its own connection is used; otherwise the
        ' statement runs on the caller's connection and transaction, which lets it see uncommitted
        ' changes made in that transaction.
        If con Is Nothing Then
            Return ExecSelect(sql.ToString, param, New DacBase.GetDataSet(AddressOf GetBumonOutputData), DataVersion)
        Else
            Return ExecSelect(con, trans, sql.ToString, param, New DacBase.GetDataSet(AddressOf GetBumonOutputData), DataVersion)
        End If

    End Function

    ''' <summary>
    ''' Factory handed to ExecSelect as a DacBase.GetDataSet delegate; it supplies the typed
    ''' CZaiBumonOutputData that the pivoted columns above are read into.
    ''' </summary>
    Private Function GetBumonOutputData() As DataSet
        Dim ds As New CZaiBumonOutputData
        ' With CaseSensitive on, DataSet string comparisons such as Select filters and sorting
        ' treat values like 'a01' and 'A01' as different.
        ds.CaseSensitive = True
        Return ds
    End Function

    ''' <summary>
    ''' 部門レベル、共通費部門により部門マスタに登録されている情報を全件取得する
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部組織ID</param>
    ''' <param name="bumonLevel">部門レベル</param>
    ''' <param name="kyotsuhiBumon">共通費部門</param>
    Public Function SelectInfoFw2BumonLevelAndKyotsuhiBumon(
            ByVal jimushoID As String,
            ByVal naibuID As Integer,
            ByVal bumonLevel As String,
            ByVal kyotsuhiBumon As String,
            Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0) As DataSet

        ' Returns every department whose level and KyotsuhiBumon equal the given values exactly,
        ' scoped to one office and organisation.
        Dim param As New DacBase.ParameterCollection
        param.Add("@jimushoID", jimushoID)
        param.Add("@naibuID", naibuID)
        param.Add("@bumonLevel", bumonLevel)
        param.Add("@kyotsuhiBumon", kyotsuhiBumon)

        If con Is Nothing Then
            ' This query has no ORDER BY, so callers must not rely on the order of the returned
            ' rows.
            Return ExecSelect("SELECT JimushoID, NaibuID, BumonNaibuID, SortNumber, BumonCode, BumonName, Furigana, ParentBumonNaibuID, BumonLevel, KyotsuhiBumon, HaifuGakuKbn, JigyoKbn, ProjectHaifuKijunCode, RowVersion, LastUpdateUserID, LastUpdateTime FROM M_CmmZaiKomonsakiBumonInfo WHERE JimushoID = @jimushoID AND NaibuID = @naibuID AND BumonLevel = @bumonLevel AND KyotsuhiBumon = @kyotsuhiBumon", param, New DacBase.GetDataSet(AddressOf GetKomonsakiBumonInfoData), dataVersion)
        Else
            Return ExecSelect(con, trans, "SELECT JimushoID, NaibuID, BumonNaibuID, SortNumber, BumonCode, BumonName, Furigana, ParentBumonNaibuID, BumonLevel, KyotsuhiBumon, HaifuGakuKbn, JigyoKbn, ProjectHaifuKijunCode, RowVersion, LastUpdateUserID, LastUpdateTime FROM M_CmmZaiKomonsakiBumonInfo WHERE JimushoID = @jimushoID AND NaibuID = @naibuID AND BumonLevel = @bumonLevel AND KyotsuhiBumon = @kyotsuhiBumon", param, New DacBase.GetDataSet(AddressOf GetKomonsakiBumonInfoData), dataVersion)
        End If
    End Function
#End Region

#Region "資金_Fw2_基本情報設定"
    ''' <summary>
    ''' 部門レベル、により部門マスタに登録されている情報を全件取得する
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部組織ID</param>
    ''' <param name="BumonLevel">部門レベル</param>
    Public Function SelectInfoFw2BumonLevel(
            ByVal jimushoID As String,
            ByVal naibuID As Integer,
            Optional ByVal bumonLevel As String = "0",
            Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0) As DataSet

        ' bumonLevel defaults to "0", so a caller that passes only the office and organisation
        ' gets the level 0 departments.
        Dim param As New DacBase.ParameterCollection
        param.Add("@jimushoID", jimushoID)
        param.Add("@naibuID", naibuID)
        param.Add("@bumonLevel", bumonLevel)

        If con Is Nothing Then
            ' Rows come back ordered by BumonCode ascending and are read into the typed department
            ' DataSet built by GetKomonsakiBumonInfoData.
            Return ExecSelect("SELECT JimushoID, NaibuID, BumonNaibuID, SortNumber, BumonCode, BumonName, Furigana, ParentBumonNaibuID, BumonLevel, KyotsuhiBumon, HaifuGakuKbn, JigyoKbn, ProjectHaifuKijunCode, RowVersion, LastUpdateUserID, LastUpdateTime FROM M_CmmZaiKomonsakiBumonInfo WHERE JimushoID = @jimushoID AND NaibuID = @naibuID AND BumonLevel = @bumonLevel ORDER BY BumonCode ASC", param, New DacBase.GetDataSet(AddressOf GetKomonsakiBumonInfoData), dataVersion)
        Else
            Return ExecSelect(con, trans, "SELECT JimushoID, NaibuID, BumonNaibuID, SortNumber, BumonCode, BumonName, Furigana, ParentBumonNaibuID, BumonLevel, KyotsuhiBumon, HaifuGakuKbn, JigyoKbn, ProjectHaifuKijunCode, RowVersion, LastUpdateUserID, LastUpdateTime FROM M_CmmZaiKomonsakiBumonInfo WHERE JimushoID = @jimushoID AND NaibuID = @naibuID AND BumonLevel = @bumonLevel ORDER BY BumonCode ASC", param, New DacBase.GetDataSet(AddressOf GetKomonsakiBumonInfoData), dataVersion)
        End If
    End Function
#End Region

#Region "残高表Fw2に出力する"
    ''' <summary>
    ''' 残高表出力用に部門情報を取得する
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部組織ID</param>
    ''' <param name="bumonLevel">部門レベル</param>
    ''' <param name="kyotsuhiBumon">共通費部門</param>
    ''' <param name="fromBumonCode">開始部門コード</param>
    ''' <param name="toBumonCode">終了部門コード</param>
    ''' <param name="con">SQLコネクション</param>
    ''' <param name="trans">SQLトランザクション</param>
    ''' <param name="dataVersion">世代番号</param>
    ''' <returns>資金部門Info</returns>
    Public Function SelectInfoFw2BumonForZandakaOutput(
            ByVal jimushoID As String,
            ByVal naibuID As Integer,
            ByVal bumonLevel As String,
            ByVal kyotsuhiBumon As String,
            ByVal fromBumonCode As String,
            ByVal toBumonCode As String,
            Optional ByVal con As SqlClient.SqlConnection = Nothing,
            Optional ByVal trans As SqlTransaction = Nothing,
            Optional ByVal dataVersion As Integer = 0) As DataSet

        ' Builds the department list for balance output: departments at one level, excluding the
        ' given KyotsuhiBumon value and the values 5 and 6, optionally narrowed to a BumonCode
        ' range.
        Dim strSQL As String
        Dim param As DacBase.ParameterCollection

        ' KyotsuhiBumon is filtered with <> three times, so a row is kept only if its value
        ' differs from the parameter and from 5 and 6. For example, with kyotsuhiBumon "1", rows
        ' with 0 or 2 remain.
        strSQL = "SELECT JimushoID, NaibuID, BumonNaibuID, SortNumber, BumonCode, BumonName, Furigana, ParentBumonNaibuID, " & _
                    "BumonLevel, KyotsuhiBumon, HaifuGakuKbn, JigyoKbn, ProjectHaifuKijunCode, RowVersion, LastUpdateUserID, LastUpdateTime " & _
                  "FROM M_CmmZaiKomonsakiBumonInfo " & _
                  "WHERE JimushoID = @jimushoID AND NaibuID = @naibuID AND " & _
                        "BumonLevel = @bumonLevel AND KyotsuhiBumon <> @kyotsuhiBumon AND KyotsuhiBumon <> 5 AND KyotsuhiBumon <> 6"

        ' An empty code means no bound on that side. For example, from "100" and to "" adds only
        ' the lower bound, and both empty add no range at all. Both codes must be non-Nothing
        ' because Equals is called on them; pass an empty string for no bound.
        If Not fromBumonCode.Equals("") Then
            strSQL = strSQL & " AND @fromBumonCode <= BumonCode"
        End If
        If Not toBumonCode.Equals("") Then
            strSQL = strSQL & " AND BumonCode <= @toBumonCode"
        End If

        param = New DacBase.ParameterCollection

        param.Add("@jimushoID", jimushoID)
        param.Add("@naibuID", naibuID)
        param.Add("@bumonLevel", bumonLevel)
        param.Add("@kyotsuhiBumon", kyotsuhiBumon)
        ' Both range parameters are bound whether or not their clause was appended; an
        ' unreferenced parameter does not change the statement's result.
        param.Add("@fromBumonCode", fromBumonCode)
        param.Add("@toBumonCode", toBumonCode)

        If con Is Nothing Then
            Return ExecSelect(strSQL, param, New DacBase.GetDataSet(AddressOf GetKomonsakiBumonInfoData), dataVersion)
        Else
            Return ExecSelect(con, trans, strSQL, param, New DacBase.GetDataSet(AddressOf GetKomonsakiBumonInfoData), dataVersion)
        End If

    End Function
#End Region

#Region "部門事業区分新規作成"
    ''' <summary>
    ''' 部門内部組織IDに該当するデータを更新する
    ''' </summary>
    ''' <param name="bumonInfo">部門更新Info</param>
    ''' <param name="con">SQLコネクション</param>
    ''' <param name="trans">SQLトランザクション</param>
    ''' <param name="DataVersion">バージョン番号</param>
    ''' <param name="userID">ユーザー</param>
    ''' <returns>処理件数</returns>
    Public Function UpdateInfoFw2BumonJigyoKbn(ByVal bumonInfo As CmmZaiKomonsakiBumonInfoData, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal userID As String = "") As Integer

        ' An empty table returns 0 at once, without executing any SQL.
        If bumonInfo.M_CmmZaiKomonsakiBumonInfo.Count = 0 Then
            Return 0
        End If

        Dim ret As Integer = 0

        'パラメータ
        Dim param As New DacBase.ParameterCollection
        ' The six parameters are created once, without values, and reassigned for each row, so
        ' every statement in the loop reuses the same collection.
        param.Add("@JimushoID")
        param.Add("@NaibuID")
        param.Add("@BumonNaibuID")
        param.Add("@JigyoKbn")
        param.Add("@LastUpdateUserID")
        param.Add("@LastUpdateTime")

        For Each M_CmmZaiKomonsakiBumonInfoRow As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow In bumonInfo.M_CmmZaiKomonsakiBumonInfo
            ' Only rows in the Modified state are written. Added, Deleted and Unchanged rows in
            ' the set are skipped and do not add to the count.
            If M_CmmZaiKomonsakiBumonInfoRow.RowState = DataRowState.Modified Then
                param.Items("@JimushoID").Value = M_CmmZaiKomonsakiBumonInfoRow.JimushoID
                param.Items("@NaibuID").Value = M_CmmZaiKomonsakiBumonInfoRow.NaibuID
                param.Items("@BumonNaibuID").Value = M_CmmZaiKomonsakiBumonInfoRow.BumonNaibuID
                param.Items("@JigyoKbn").Value = M_CmmZaiKomonsakiBumonInfoRow.JigyoKbn
                param.Items("@LastUpdateUserID").Value = userID
                ' The update time comes from the application clock (Now), read separately for each
                ' row, so rows written in one call can carry slightly different times.
                param.Items("@LastUpdateTime").Value = Now
                ' The row is located by JimushoID, NaibuID and BumonNaibuID, and only JigyoKbn and
                ' the two audit columns change; the other columns of the row are left as stored.
                Dim strSql As String = "UPDATE M_CmmZaiKomonsakiBumonInfo SET " &
                                       " JigyoKbn = @JigyoKbn, " &
                                       "  LastUpdateUserID = @LastUpdateUserID, " &
                                       "  LastUpdateTime = @LastUpdateTime " &
                                       "WHERE " &
                                       "  JimushoID = @JimushoID AND " &
                                       "  NaibuID = @NaibuID AND " &
                                       "  BumonNaibuID = @BumonNaibuID "
                'DB実行
                If con Is Nothing Then
                    ' The affected-row count of each statement is added to ret, so the result is
                    ' the total number of rows touched across all modified rows.
                    ret += ExecDelete(strSql, param, DataVersion)
                Else
                    ret += ExecDelete(con, trans, strSql, param, DataVersion)
                End If
            End If
        Next
        ' Row states in bumonInfo are not reset here; the rows remain Modified after the call.
        Return ret
    End Function

#End Region

    ''' <summary>
    ''' 取得したデータテーブル
    ''' </summary>
    ''' <returns>作成したDataSet</returns>
    Private Function GetKomonsakiBumonInfoData() As DataSet

        ' Shared factory for every query that returns full department rows; it creates the typed
        ' CmmZaiKomonsakiBumonInfoData that ExecSelect fills.
        Dim ds As CmmZaiKomonsakiBumonInfoData
        ds = New CmmZaiKomonsakiBumonInfoData

        '大文字/小文字は区別されるように
        ds.CaseSensitive = True

        Return ds

    End Function


    ''' <summary>
    ''' 取得範囲指定による部門情報取得
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部組織ID</param>
    ''' <param name="bumonLevel">部門レベル</param>
    ''' <param name="kyotsuhiBumon">共通費部門</param>
    ''' <param name="fromBumonCode">開始部門コード</param>
    ''' <param name="toBumonCode">終了部門コード</param>
    ''' <param name="con">SQLコネクション</param>
    ''' <param name="trans">SQLトランザクション</param>
    ''' <param name="dataVersion">世代番号</param>
    ''' <returns>部門Info</returns>
    Public Function SelectInfoFw2BumonLevelAndKyotsuhiBumonAndBumonCode(
                        ByVal jimushoID As String,
                        ByVal naibuID As Integer,
                        ByVal bumonLevel As String,
                        ByVal kyotsuhiBumon As String,
                        ByVal fromBumonCode As String,
                        ByVal toBumonCode As String,
                        Optional ByVal con As SqlClient.SqlConnection = Nothing,
                        Optional ByVal trans As SqlTransaction = Nothing,
                        Optional ByVal dataVersion As Integer = 0) As DataSet

        ' Selects departments with an exact level and KyotsuhiBumon, then applies whichever
        ' BumonCode bounds are non-empty.
        Dim strSql As String = "SELECT JimushoID, NaibuID, BumonNaibuID, SortNumber, BumonCode, BumonName, Furigana, ParentBumonNaibuID, BumonLevel, KyotsuhiBumon, HaifuGakuKbn, JigyoKbn, ProjectHaifuKijunCode, RowVersion, LastUpdateUserID, LastUpdateTime " & _
                               "FROM M_CmmZaiKomonsakiBumonInfo " & _
                               "WHERE JimushoID = @jimushoID AND NaibuID = @naibuID AND BumonLevel = @bumonLevel AND KyotsuhiBumon = @kyotsuhiBumon"

        ' The three branches cover the non-empty combinations of bounds. For example, from "100"
        ' to "199" uses BETWEEN, which includes both ends. From "100" alone gives BumonCode at or
        ' above 100, and to "199" alone gives at or below 199. With both empty no range is added.
        If fromBumonCode <> "" And toBumonCode <> "" Then

            strSql = strSql & " AND BumonCode BETWEEN @fromBumonCode AND @toBumonCode"

        ElseIf fromBumonCode <> "" And toBumonCode = "" Then

            strSql = strSql & " AND @fromBumonCode <= BumonCode"

        ElseIf fromBumonCode = "" And toBumonCode <> "" Then

            strSql = strSql & " AND BumonCode <= @toBumonCode"

        End If

        ' The range parameters are always bound, even when the chosen branch does not reference
        ' one of them.
        Dim param As New DacBase.ParameterCollection
        param.Add("@jimushoID", jimushoID)
        param.Add("@naibuID", naibuID)
        param.Add("@bumonLevel", bumonLevel)
        param.Add("@kyotsuhiBumon", kyotsuhiBumon)
        param.Add("@fromBumonCode", fromBumonCode)
        param.Add("@toBumonCode", toBumonCode)

        If con Is Nothing Then
            Return ExecSelect(strSql, param, New DacBase.GetDataSet(AddressOf GetKomonsakiBumonInfoData), dataVersion)
        Else
            Return ExecSelect(con, trans, strSql, param, New DacBase.GetDataSet(AddressOf GetKomonsakiBumonInfoData), dataVersion)
        End If

    End Function

#Region "日々記帳出力Fw2(日付:2010/8/25)"
    ''' <summary>
    ''' 部門情報をSELECT処理を行います。
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部組織ID</param>
    ''' <param name="bumonKbn">部門区分</param>
    ''' <param name="fromBumonCode">取得範囲部門開始部門コード</param>
    ''' <param name="toBumonCode">取得範囲部門終了部門コード</param>
    ''' <param name="con">SQLコネクション</param>
    ''' <param name="trans">SQLトランザクション</param>
    ''' <param name="dataVersion">世代番号</param>
    ''' <returns>DataSet(部門マスタInfo)</returns>
    Public Function SelectInfoFw2BumonKbnAndBumonCode(
           ByVal jimushoID As String,
           ByVal naibuID As Integer,
           ByVal bumonKbn As Integer,
           ByVal fromBumonCode As String,
           ByVal toBumonCode As String,
           Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0) As DataSet

        ' Selects departments by department kind and an optional BumonCode range, ordered by code.
        Dim strSql As New StringBuilder
        Dim param As New DacBase.ParameterCollection

        param.Add("@JimushoID", jimushoID)
        param.Add("@NaibuID", naibuID)

        ' 部門区分によってWHERE条件をセットします。
        If bumonKbn = 1 Then
            ' bumonKbn 1 binds KyotsuhiBumon "0" and bumonKbn 2 binds "2"; any other value adds no
            ' @kyotsuhiBumon parameter at all.
            param.Add("@kyotsuhiBumon", "0")
        ElseIf bumonKbn = 2 Then
            param.Add("@kyotsuhiBumon", "2")
        End If

        ' Select文
        strSql.Append(GetSelectSQL(New CmmZaiKomonsakiBumonInfoData, param, ""))

        ' 取得範囲開始部門コードが空白(1行でも空白)ではなく、取得範囲終了部門コードが空白でないか
        If Not String.Empty.Equals(fromBumonCode) OrElse Not String.Empty.Equals(toBumonCode) Then

            ' The range clause is added when either code is non-empty, and then both bounds are
            ' applied together with both parameters bound.
            strSql.Append(" AND (@FromBumonCode <= BumonCode AND BumonCode <= @ToBumonCode)")

            param.Add("@FromBumonCode", fromBumonCode)
            param.Add("@ToBumonCode", toBumonCode)

        End If

        ' ORDER BY句を追加
        strSql.Append(" ORDER BY BumonCode ASC")

        '文字列に変換
        Dim strSqlText As String = strSql.ToString()

        If con Is Nothing Then
            Return ExecSelect(strSqlText, param, New DacBase.GetDataSet(AddressOf GetKomonsakiBumonInfoData), dataVersion)
        Else
            Return ExecSelect(con, trans, strSqlText, param, New DacBase.GetDataSet(AddressOf GetKomonsakiBumonInfoData), dataVersion)
        End If

    End Function

#End Region

#Region "部門事業区分一覧出力Fw2"
    Public Function SelectBumonJigyoKbnInfo(
        ByVal userContext As UserContextData,
        ByVal fromBumonCode As String,
        ByVal toBumonCode As String,
        Optional ByVal con As SqlClient.SqlConnection = Nothing, _
        Optional ByVal trans As SqlTransaction = Nothing, _
        Optional ByVal DataVersion As Integer = 0) As DataSet
        ' Lists level 0 departments with KyotsuhiBumon 0 or 1, together with the name of each
        ' department's JigyoKbn, ordered by BumonCode.
        Dim sql As New StringBuilder

        '文字列に変換
        sql.Append("SELECT ")
        sql.Append("	MCKKBI.BumonCode, MCKKBI.BumonName, MCKKBI.Furigana, ")
        ' Turns the numeric KyotsuhiBumon into a display label, so the column returned under that
        ' name holds text, not the stored number.
        sql.Append("	CASE WHEN MCKKBI.KyotsuhiBumon = 0 THEN '部門' WHEN MCKKBI.KyotsuhiBumon = 1 THEN '共通費部門' ELSE NULL END AS KyotsuhiBumon, ")
        sql.Append("	MZKNI.KbnNameItemName1 AS JigyoShurui ")
        sql.Append("FROM ")
        sql.Append("	M_CmmZaiKomonsakiBumonInfo MCKKBI ")
        ' The inner join keeps a department only if M_ZaiKbnNameInfo has an item with KbnNameID
        ' 58, the department's JigyoKbn as item ID, and the same office. Departments with no such
        ' item are left out of the list.
        sql.Append("	INNER JOIN M_ZaiKbnNameInfo MZKNI ")
        sql.Append("	ON 58 = MZKNI.KbnNameID ")
        sql.Append("	AND MCKKBI.JigyoKbn = MZKNI.KbnNameItemID ")
        sql.Append("	AND MCKKBI.JimushoID = MZKNI.JimushoID ")
        sql.Append("WHERE ")
        ' Only level 0 departments are listed.
        sql.Append("  MCKKBI.BumonLevel = 0 AND ")
        sql.Append("  MCKKBI.JimushoID = @jimushoID AND ")
        sql.Append("  MCKKBI.NaibuID = @naibuID")

        '取得部門範囲開始部門コードが空白でなければ
        If Not fromBumonCode Is Nothing AndAlso Not fromBumonCode.Equals("") Then
            ' Bounds are checked for both Nothing and empty, so either code may be omitted in
            ' either form; the comparison includes the bound itself.
            sql.Append("	AND MCKKBI.BumonCode >= @FromBumonCode ")
        End If

        '取得範囲終了部門コードが空白でなければ
        If Not toBumonCode Is Nothing AndAlso Not toBumonCode.Equals("") Then
            sql.Append("	AND MCKKBI.BumonCode <= @ToBumonCode ")
        End If

        ' The IN (0, 1) filter means only the two labelled cases of the CASE above ever appear in
        ' the result.
        sql.Append("	AND MCKKBI.KyotsuhiBumon IN (0, 1) ")
        sql.Append("ORDER BY BumonCode ")

        Dim param As New DacBase.ParameterCollection
        ' Office and organisation come from the user context, and both range parameters are bound
        ' whether or not their clauses were appended.
        param.Add("@jimushoID", userContext.JimushoID)
        param.Add("@naibuID", userContext.Komonsaki.NaibuID)
        param.Add("@FromBumonCode", fromBumonCode)
        param.Add("@ToBumonCode", toBumonCode)

        If con Is Nothing Then
            ' Rows are read into CZaiBumonJigyoKbnOutputData through
            ' GetZaiBumonJigyoKbnOutputInfo, not the general department DataSet.
            Return ExecSelect(sql.ToString, param, New DacBase.GetDataSet(AddressOf GetZaiBumonJigyoKbnOutputInfo), DataVersion)
        Else
            Return ExecSelect(con, trans, sql.ToString, param, New DacBase.GetDataSet(AddressOf GetZaiBumonJigyoKbnOutputInfo), DataVersion)
        End If
    End Function
#End Region

    ''' <summary>
    ''' 部門情報をSELECT処理を行います。
    ''' </summary>
    ''' <param name="userContext">ユーザー情報</param>
    ''' <param name="kyoutuBumonID">共通費部門ID</param>
    ''' <param name="con">SQLコネクション</param>
    ''' <param name="trans">SQLトランザクション</param>
    ''' <param name="DataVersion">バージョン番号</param>
    ''' <returns>部門情報</returns>
    ''' <remarks>帳票 [ 共通費配布用件数マスタ ] 出力</remarks>
    Public Function SelectInfoFw2subBumonInfo(
        ByVal userContext As UserContextData,
        ByVal kyoutuBumonID As Integer,
        Optional ByVal con As SqlClient.SqlConnection = Nothing,
        Optional ByVal trans As SqlTransaction = Nothing,
        Optional ByVal DataVersion As Integer = 0) As DataSet

        ' Returns the departments recorded as distribution targets of one common-cost department,
        ' ordered by code.
        Dim sql As New StringBuilder
        Dim param As DacBase.ParameterCollection

        sql.Append(" SELECT JimushoID, NaibuID, D.BumonNaibuID, SortNumber, ")
        sql.Append(" BumonCode, BumonName, Furigana, ParentBumonNaibuID, ")
        sql.Append(" BumonLevel, KyotsuhiBumon, HaifuGakuKbn, JigyoKbn, ProjectHaifuKijunCode, ")
        sql.Append(" RowVersion, LastUpdateUserID, LastUpdateTime  ")
        sql.Append(" FROM M_CmmZaiKomonsakiBumonInfo D ")
        ' The subquery collects HaihusakiBumonNaibuID from M_ZaiBumonHaifuShukei for rows with
        ' KyotsuhiBumon 1 whose bumonNaibuID equals kyoutuBumonID. Because it is used through IN,
        ' a target listed several times still appears once in the result.
        sql.Append(" WHERE D.BumonNaibuID IN ( ")
        sql.Append("     SELECT HaihusakiBumonNaibuID ")
        sql.Append("     FROM M_ZaiBumonHaifuShukei ")
        sql.Append("     WHERE KyotsuhiBumon = 1 ")
        sql.Append("         AND bumonNaibuID = @kyoutuBumonID ")
        sql.Append("         AND JimushoID = @jimushoID AND NaibuID = @naibuID ) ")
        ' The outer query is scoped to the same office and organisation as the subquery, so
        ' targets from another organisation are excluded even when their internal ID matches.
        sql.Append(" AND JimushoID = @jimushoID AND NaibuID = @naibuID ")
        sql.Append(" ORDER BY bumonCode ")

        param = New DacBase.ParameterCollection
        param.Add("@jimushoID", userContext.JimushoID)
        param.Add("@naibuID", userContext.Komonsaki.NaibuID)
        param.Add("@kyoutuBumonID", kyoutuBumonID)

        If con Is Nothing Then
            Return ExecSelect(sql.ToString, param, New DacBase.GetDataSet(AddressOf GetKomonsakiBumonInfoData), DataVersion)
        Else
            Return ExecSelect(con, trans, sql.ToString, param, New DacBase.GetDataSet(AddressOf GetKomonsakiBumonInfoData), DataVersion)
        End If

    End Function

    ''' <summary>
    ''' 部門情報をSELECT処理を行います。
    ''' </summary>
    ''' <param name="userContext">ユーザー情報</param>
    ''' <param name="fromBumonCode">開始部門コード</param>
    ''' <param name="toBumonCode">終了部門コード</param>
    ''' <param name="con">SQLコネクション</param>
    ''' <param name="trans">SQLトランザクション</param>
    ''' <param name="DataVersion">バージョン番号</param>
    ''' <returns>部門情報</returns>
    ''' <remarks>帳票 [ 共通費内訳表 ] 、 [ 部門・共通費内訳表 ] 、 [ 共通費配布率表 ] 、 [ 共通費配分集計表 ] 出力</remarks>
    Public Function SelectInfoFw2KyouTsuHiBumon(
        ByVal userContext As UserContextData,
        ByVal fromBumonCode As String,
        ByVal toBumonCode As String,
        Optional ByVal con As SqlClient.SqlConnection = Nothing,
        Optional ByVal trans As SqlTransaction = Nothing,
        Optional ByVal DataVersion As Integer = 0) As DataSet

        ' Lists the departments with KyotsuhiBumon 1 in the user's office and organisation,
        ' optionally within a BumonCode range, ordered by code.
        Dim sql As New StringBuilder
        Dim param As DacBase.ParameterCollection

        '文字列に変換
        sql.Append("SELECT JimushoID, NaibuID, BumonNaibuID, SortNumber, ")
        sql.Append("BumonCode, BumonName, Furigana, ParentBumonNaibuID, ")
        sql.Append("BumonLevel, KyotsuhiBumon, HaifuGakuKbn, JigyoKbn, ProjectHaifuKijunCode, ")
        sql.Append("RowVersion, LastUpdateUserID, LastUpdateTime  ")
        sql.Append("FROM M_CmmZaiKomonsakiBumonInfo ")
        sql.Append("WHERE KyotsuhiBumon = 1 ")
        sql.Append("AND NaibuID = @naibuID ")

        '開始部門コードが入力されている場合
        If Not fromBumonCode Is Nothing AndAlso Not fromBumonCode.Equals("") Then
            ' Each bound is appended only when its code is neither Nothing nor empty, and the
            ' comparison includes the bound itself.
            sql.Append(" AND  bumonCode >= @FromBumonCode ")
        End If
        '終了部門コードが入力されている場合
        If Not toBumonCode Is Nothing AndAlso Not toBumonCode.Equals("") Then
            sql.Append(" AND bumonCode <= @ToBumonCode ")
        End If

        sql.Append(" AND JimushoID = @jimushoID ")
        sql.Append("ORDER BY bumonCode ")

        param = New DacBase.ParameterCollection
        param.Add("@jimushoID", userContext.JimushoID)
        param.Add("@naibuID", userContext.Komonsaki.NaibuID)
        param.Add("@FromBumonCode", fromBumonCode)
        param.Add("@ToBumonCode", toBumonCode)

        If con Is Nothing Then
            Return ExecSelect(sql.ToString, param, New DacBase.GetDataSet(AddressOf GetKomonsakiBumonInfoData), DataVersion)
        Else
            Return ExecSelect(con, trans, sql.ToString, param, New DacBase.GetDataSet(AddressOf GetKomonsakiBumonInfoData), DataVersion)
        End If

    End Function

#Region "日々記帳出力(日付:2010/9/17) Fw2"
    Public Function SelectInfoFw2BumonForRengetsuOutput(
        ByVal jimushoID As String,
        ByVal naibuID As Integer,
        ByVal kyotsuhiBumon As String,
        ByVal fromBumonCode As String,
        ByVal toBumonCode As String,
        Optional ByVal con As SqlClient.SqlConnection = Nothing,
        Optional ByVal trans As SqlTransaction = Nothing,
        Optional ByVal dataVersion As Integer = 0) As DataSet

        ' Selects departments with the given KyotsuhiBumon value, optionally within an inclusive
        ' BumonCode range, ordered by code.
        Dim sql As New StringBuilder
        Dim param As DacBase.ParameterCollection

        '文字列に変換
        sql.Append("SELECT ")
        sql.Append("JimushoID, NaibuID, BumonNaibuID, SortNumber, ")
        sql.Append("BumonCode, BumonName, Furigana, ParentBumonNaibuID, ")
        sql.Append("BumonLevel, KyotsuhiBumon, HaifuGakuKbn, JigyoKbn, ProjectHaifuKijunCode, ")
        sql.Append("RowVersion, LastUpdateUserID, LastUpdateTime ")
        sql.Append("FROM M_CmmZaiKomonsakiBumonInfo ")
        sql.Append("WHERE ")
        sql.Append("JimushoID = @jimushoID AND ")
        sql.Append("NaibuID = @naibuID AND ")
        sql.Append("KyotsuhiBumon = @kyotsuhiBumon ")
        ' The codes must not be Nothing, since Equals is called on them; an empty string leaves
        ' that side of the range open.
        If Not fromBumonCode.Equals("") Then
            sql.Append(" AND BumonCode >= @fromBumonCode")
        End If
        If Not toBumonCode.Equals("") Then
            sql.Append(" AND BumonCode <= @toBumonCode")
        End If
        sql.Append(" ORDER BY BumonCode ASC")

        param = New DacBase.ParameterCollection
        param.Add("@jimushoID", jimushoID)
        param.Add("@naibuID", naibuID)
        param.Add("@kyotsuhiBumon", kyotsuhiBumon)
        param.Add("@fromBumonCode", fromBumonCode)
        param.Add("@toBumonCode", toBumonCode)

        If con Is Nothing Then
            Return ExecSelect(sql.ToString, param, New DacBase.GetDataSet(AddressOf GetKomonsakiBumonInfoData), dataVersion)
        Else
            Return ExecSelect(con, trans, sql.ToString, param, New DacBase.GetDataSet(AddressOf GetKomonsakiBumonInfoData), dataVersion)
        End If

    End Function


#End Region

#Region "資金事業区分取得"
    ''' <summary>
    ''' 資金部門事業区分出力用を行います。
    ''' </summary>
    Private Function GetZaiBumonJigyoKbnOutputInfo() As DataSet

        ' Factory for SelectBumonJigyoKbnInfo; it supplies the typed CZaiBumonJigyoKbnOutputData
        ' whose columns match that query's aliases.
        Dim ds As New CZaiBumonJigyoKbnOutputData
        ds.CaseSensitive = True
        Return ds

    End Function

#End Region

#Region "資金予算管理票出力Fw2"

    ''' <summary>
    ''' 部門情報をSELECT処理を行います。
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部組織ID</param>
    ''' <param name="bumonHanniKbn">部門範囲区分</param>
    ''' <param name="bumonLevel">部門レベル</param>
    ''' <param name="kyotsuhiBumon">共通費部門</param>
    ''' <param name="fromBumonCode">取得範囲部門開始部門コード</param>
    ''' <param name="toBumonCode">取得範囲部門終了部門コード</param>
    ''' <param name="con">SQLコネクション</param>
    ''' <param name="trans">SQLトランザクション</param>
    ''' <param name="dataVersion">世代番号</param>
    ''' <returns>DataSet(部門マスタInfo)</returns>
    Public Function SelectInfoFw2YosanKanriFormOutput(
           ByVal jimushoID As String,
           ByVal naibuID As Integer,
           ByVal bumonHanniKbn As String,
           ByVal bumonLevel As String,
           ByVal kyotsuhiBumon As String,
           ByVal fromBumonCode As String,
           ByVal toBumonCode As String,
           Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0) As DataSet

        ' Selects departments for the budget form, with the filter set chosen by bumonHanniKbn and
        ' an optional inclusive code range.
        Dim strSql As New StringBuilder
        Dim param As DacBase.ParameterCollection


        '文字列に変換
        strSql.Append("SELECT ")
        strSql.Append("JimushoID, NaibuID, BumonNaibuID, SortNumber, ")
        strSql.Append("BumonCode, BumonName, Furigana, ParentBumonNaibuID, ")
        strSql.Append("BumonLevel, KyotsuhiBumon, HaifuGakuKbn, JigyoKbn, ProjectHaifuKijunCode, ")
        strSql.Append("RowVersion, LastUpdateUserID, LastUpdateTime ")
        strSql.Append("FROM M_CmmZaiKomonsakiBumonInfo ")
        strSql.Append("WHERE ")
        strSql.Append("JimushoID = @jimushoID AND NaibuID = @naibuID")
        'SQL文に条件追加
        If bumonHanniKbn.Equals("1") Then
            ' Only when bumonHanniKbn is "1" are the level and KyotsuhiBumon arguments used as
            ' filters.
            strSql.Append(" AND BumonLevel = @bumonLevel AND KyotsuhiBumon = @kyotsuhiBumon ")
        Else
            ' Any other bumonHanniKbn value restricts the list to KyotsuhiBumon 0. The bumonLevel
            ' and kyotsuhiBumon arguments are still bound but are never referenced.
            strSql.Append(" AND KyotsuhiBumon = 0")
        End If
        '取得範囲開始部門コードが空白(1行でも空白)ではなく、取得範囲終了部門コードが空白でないか
        If Not fromBumonCode.Equals("") Then
            strSql.Append(" AND @fromBumonCode <= BumonCode ")
        End If
        If Not toBumonCode.Equals("") Then
            strSql.Append(" AND BumonCode <= @toBumonCode ")
        End If
        strSql.Append(" ORDER BY BumonCode")

        param = New DacBase.ParameterCollection

        param.Add("@jimushoID", jimushoID)
        param.Add("@naibuID", naibuID)
        param.Add("@bumonLevel", bumonLevel)
        param.Add("@kyotsuhiBumon", kyotsuhiBumon)
        param.Add("@fromBumonCode", fromBumonCode)
        param.Add("@toBumonCode", toBumonCode)

        If con Is Nothing Then
            Return ExecSelect(strSql.ToString, param, New DacBase.GetDataSet(AddressOf GetKomonsakiBumonInfoData), dataVersion)
        Else
            Return ExecSelect(con, trans, strSql.ToString, param, New DacBase.GetDataSet(AddressOf GetKomonsakiBumonInfoData), dataVersion)
        End If

    End Function
#End Region

#Region "予算管理出力Fw2(Mode002Debug)"
    ''' <summary>
    ''' 部門マスタから情報を取得します
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部組織ID</param>
    ''' <param name="bumonHanniKbn">部門数範囲区分</param>
    ''' <param name="fromBumonCode">取得範囲部門開始部門コード</param>
    ''' <param name="toBumonCode">取得範囲部門終了部門コード</param>
    ''' <param name="con">SQLコネクション</param>
    ''' <param name="trans">SQLトランザクション</param>
    ''' <param name="dataVersion">世代番号</param>
    ''' <returns>部門情報</returns>
    Public Function SelectInfoFw2BumonForYosanKanri(
        ByVal jimushoID As String,
        ByVal naibuID As Integer,
        ByVal BumonHanniKbn As String,
        ByVal fromBumonCode As String,
        ByVal toBumonCode As String,
        Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0) As DataSet

        ' Selects departments for budget management, with fixed filters chosen by BumonHanniKbn
        ' and an optional inclusive code range.
        Dim strSql As New StringBuilder
        Dim param As DacBase.ParameterCollection

        '文字列に変換

        strSql.Append("SELECT ")
        strSql.Append("JimushoID, NaibuID, BumonNaibuID, SortNumber, ")
        strSql.Append("BumonCode, BumonName, Furigana, ParentBumonNaibuID, ")
        strSql.Append("BumonLevel, KyotsuhiBumon, HaifuGakuKbn, JigyoKbn, ProjectHaifuKijunCode, ")
        strSql.Append("RowVersion, LastUpdateUserID, LastUpdateTime ")
        strSql.Append("FROM M_CmmZaiKomonsakiBumonInfo ")
        strSql.Append("WHERE ")
        strSql.Append("JimushoID = @jimushoID AND NaibuID = @naibuID")

        '帳票部門範囲区分=0の場合
        If BumonHanniKbn.Equals("0") Then
            ' BumonHanniKbn "0" keeps KyotsuhiBumon 0 at every level.
            strSql.Append(" AND KyotsuhiBumon = '0'")
        Else
            '帳票部門範囲区分=1場合
            If BumonHanniKbn.Equals("1") Then
                ' BumonHanniKbn "1" keeps level 1 departments with KyotsuhiBumon 2. Any other
                ' value adds neither filter, so all departments of the organisation remain before
                ' the code range is applied.
                strSql.Append(" AND KyotsuhiBumon = '2' AND BumonLevel = '1' ")
            End If
        End If

        '取得範囲開始部門コードが空白(1行でも空白)ではなく、取得範囲終了部門コードが空白でないか
        If Not fromBumonCode.Equals("") Then
            strSql.Append(" AND @fromBumonCode <= BumonCode ")
        End If
        If Not toBumonCode.Equals("") Then
            strSql.Append(" AND BumonCode <= @toBumonCode ")
        End If

        strSql.Append(" ORDER BY BumonCode ASC")

        param = New DacBase.ParameterCollection

        ' No level or KyotsuhiBumon parameters exist here because those filters are written as
        ' literals in the SQL text.
        param.Add("@jimushoID", jimushoID)
        param.Add("@naibuID", naibuID)
        param.Add("@fromBumonCode", fromBumonCode)
        param.Add("@toBumonCode", toBumonCode)

        If con Is Nothing Then
            Return ExecSelect(strSql.ToString, param, New DacBase.GetDataSet(AddressOf GetKomonsakiBumonInfoData), dataVersion)
        Else
            Return ExecSelect(con, trans, strSql.ToString, param, New DacBase.GetDataSet(AddressOf GetKomonsakiBumonInfoData), dataVersion)
        End If

    End Function

#End Region

#Region "部門出力Fw2"

    Public Function SelectInfoFw2KyotsuhiBumonAndBumonCode(
        ByVal jimushoID As String,
        ByVal naibuID As Integer,
        ByVal fromBumonCode As String,
        ByVal toBumonCode As String,
        Optional ByVal con As SqlClient.SqlConnection = Nothing,
        Optional ByVal trans As SqlTransaction = Nothing,
        Optional ByVal dataVersion As Integer = 0) As DataSet

        ' Selects the departments with KyotsuhiBumon 2 for one office and organisation, optionally
        ' within an inclusive code range, ordered by code.
        Dim strSql As New StringBuilder
        Dim param As DacBase.ParameterCollection


        '文字列に変換

        strSql.Append("SELECT ")
        strSql.Append("JimushoID, NaibuID, BumonNaibuID, SortNumber, ")
        strSql.Append("BumonCode, BumonName, Furigana, ParentBumonNaibuID, ")
        strSql.Append("BumonLevel, KyotsuhiBumon, HaifuGakuKbn, JigyoKbn, ProjectHaifuKijunCode, ")
        strSql.Append("RowVersion, LastUpdateUserID, LastUpdateTime ")
        strSql.Append("FROM M_CmmZaiKomonsakiBumonInfo ")
        strSql.Append("WHERE ")
        ' The KyotsuhiBumon filter is a fixed literal, so callers cannot choose another kind of
        ' department through this method.
        strSql.Append("JimushoID = @jimushoID AND KyotsuhiBumon = '2' AND NaibuID = @naibuID")

        If Not fromBumonCode.Equals("") Then
            strSql.Append(" AND @fromBumonCode <= BumonCode ")
        End If
        If Not toBumonCode.Equals("") Then
            strSql.Append(" AND BumonCode <= @toBumonCode ")
        End If
        strSql.Append(" ORDER BY BumonCode ASC")

        param = New DacBase.ParameterCollection

        param.Add("@jimushoID", jimushoID)
        param.Add("@naibuID", naibuID)
        param.Add("@fromBumonCode", fromBumonCode)
        param.Add("@toBumonCode", toBumonCode)

        If con Is Nothing Then
            Return ExecSelect(strSql.ToString, param, New DacBase.GetDataSet(AddressOf GetKomonsakiBumonInfoData), dataVersion)
        Else
            Return ExecSelect(con, trans, strSql.ToString, param, New DacBase.GetDataSet(AddressOf GetKomonsakiBumonInfoData), dataVersion)
        End If

    End Function

#End Region

#Region "資金予算入力表出力Fw2(Mode002)"

    Public Function SelectInfoFw2KyotsuhiBumonAndBumonLevelAndBumonCode(
            ByVal jimushoID As String,
            ByVal naibuID As Integer,
            ByVal bumonLevel As String,
            ByVal fromBumonCode As String,
            ByVal toBumonCode As String,
            Optional ByVal con As SqlClient.SqlConnection = Nothing,
            Optional ByVal trans As SqlTransaction = Nothing,
            Optional ByVal dataVersion As Integer = 0) As DataSet

        ' Selects the departments with KyotsuhiBumon 0 at one given level, optionally within an
        ' inclusive code range, ordered by code.
        Dim strSql As New StringBuilder
        Dim param As DacBase.ParameterCollection


        '文字列に変換

        strSql.Append("SELECT ")
        strSql.Append("JimushoID, NaibuID, BumonNaibuID, SortNumber, ")
        strSql.Append("BumonCode, BumonName, Furigana, ParentBumonNaibuID, ")
        strSql.Append("BumonLevel, KyotsuhiBumon, HaifuGakuKbn, JigyoKbn, ProjectHaifuKijunCode, ")
        strSql.Append("RowVersion, LastUpdateUserID, LastUpdateTime ")
        strSql.Append("FROM M_CmmZaiKomonsakiBumonInfo ")
        strSql.Append("WHERE ")

        ' The level is the only caller-chosen filter besides office, organisation and the code
        ' range; KyotsuhiBumon is fixed at 0.
        strSql.Append("JimushoID = @jimushoID AND BumonLevel = @bumonLevel AND ") ' 部門レベル
        strSql.Append("KyotsuhiBumon = '0' AND NaibuID = @naibuID")

        If Not fromBumonCode.Equals("") Then
            strSql.Append(" AND @fromBumonCode <= BumonCode ")
        End If
        If Not toBumonCode.Equals("") Then
            strSql.Append(" AND BumonCode <= @toBumonCode ")
        End If
        strSql.Append(" ORDER BY BumonCode ASC")

        param = New DacBase.ParameterCollection

        param.Add("@jimushoID", jimushoID)
        param.Add("@bumonLevel", bumonLevel) ' 部門レベル
        param.Add("@naibuID", naibuID)
        param.Add("@fromBumonCode", fromBumonCode)
        param.Add("@toBumonCode", toBumonCode)

        If con Is Nothing Then
            Return ExecSelect(strSql.ToString, param, New DacBase.GetDataSet(AddressOf GetKomonsakiBumonInfoData), dataVersion)
        Else
            Return ExecSelect(con, trans, strSql.ToString, param, New DacBase.GetDataSet(AddressOf GetKomonsakiBumonInfoData), dataVersion)
        End If

    End Function

#End Region

#Region "資金予算入力表出力Fw2(MOde090)"


    ''' <summary>
    ''' 部門マスタから情報を取得します
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部組織ID</param>
    ''' <param name="bumonLevel">部門レベル</param>
    ''' <param name="con">SQLコネクション</param>
    ''' <param name="trans">SQLトランザクション</param>
    ''' <param name="dataVersion">世代番号</param>
    ''' <returns>部門情報</returns>
    Public Function SelectInfoFw2KyotsuhiBumonAndBumonLevel(
            ByVal jimushoID As String,
            ByVal naibuID As Integer,
            ByVal bumonLevel As String,
            Optional ByVal con As SqlClient.SqlConnection = Nothing,
            Optional ByVal trans As SqlTransaction = Nothing,
            Optional ByVal dataVersion As Integer = 0) As DataSet

        ' Same filters as the previous method without the code range: every department with
        ' KyotsuhiBumon 0 at the given level, ordered by code.
        Dim strSql As New StringBuilder
        Dim param As DacBase.ParameterCollection

        '文字列に変換

        strSql.Append("SELECT ")
        strSql.Append("JimushoID, NaibuID, BumonNaibuID, SortNumber, ")
        strSql.Append("BumonCode, BumonName, Furigana, ParentBumonNaibuID, ")
        strSql.Append("BumonLevel, KyotsuhiBumon, HaifuGakuKbn, JigyoKbn, ProjectHaifuKijunCode, ")
        strSql.Append("RowVersion, LastUpdateUserID, LastUpdateTime ")
        strSql.Append("FROM M_CmmZaiKomonsakiBumonInfo ")
        strSql.Append("WHERE ")

        strSql.Append("JimushoID = @jimushoID AND BumonLevel = @bumonLevel AND ")
        strSql.Append("KyotsuhiBumon = '0' AND NaibuID = @naibuID")

        strSql.Append(" ORDER BY BumonCode ASC")

        param = New DacBase.ParameterCollection

        param.Add("@jimushoID", jimushoID)
        param.Add("@bumonLevel", bumonLevel)
        param.Add("@naibuID", naibuID)

        If con Is Nothing Then
            Return ExecSelect(strSql.ToString, param, New DacBase.GetDataSet(AddressOf GetKomonsakiBumonInfoData), dataVersion)
        Else
            Return ExecSelect(con, trans, strSql.ToString, param, New DacBase.GetDataSet(AddressOf GetKomonsakiBumonInfoData), dataVersion)
        End If

    End Function

#End Region

    ''' <summary>
    ''' 月別残高表Fw2出力で部門情報を取得します
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部組織ID</param>
    ''' <param name="bumonKbn">部門区分</param>
    ''' <param name="fromBumonCode">部門コードから</param>
    ''' <param name="toBumonCode">部門コードまで</param>
    ''' <param name="con">SQLコネクション</param>
    ''' <param name="trans">SQLトランザクション</param>
    ''' <param name="dataVersion">世代番号</param>
    ''' <returns>部門情報</returns>
    Public Function SelectBumonForRengetsuOutput(
            ByVal jimushoID As String,
            ByVal naibuID As Integer,
            ByVal bumonKbn As Integer,
            ByVal fromBumonCode As String,
            ByVal toBumonCode As String,
            Optional ByVal con As SqlClient.SqlConnection = Nothing,
            Optional ByVal trans As SqlTransaction = Nothing,
            Optional ByVal dataVersion As Integer = 0) As DataSet

        ' Selects departments of one kind for the monthly balance output, optionally within an
        ' inclusive code range, ordered by code.
        Dim strSql As New StringBuilder
        Dim param As DacBase.ParameterCollection

        ' Select文
        strSql.Append("SELECT ")
        strSql.Append("JimushoID, NaibuID, BumonNaibuID, SortNumber, ")
        strSql.Append("BumonCode, BumonName, Furigana, ParentBumonNaibuID, ")
        strSql.Append("BumonLevel, KyotsuhiBumon, HaifuGakuKbn, JigyoKbn, ProjectHaifuKijunCode, ")
        strSql.Append("RowVersion, LastUpdateUserID, LastUpdateTime ")
        strSql.Append("FROM M_CmmZaiKomonsakiBumonInfo ")
        strSql.Append("WHERE ")
        strSql.Append("JimushoID = @jimushoID AND ")
        strSql.Append("NaibuID = @naibuID AND ")
        ' @kyotsuhiBumon is referenced unconditionally, while its value is bound further down from
        ' bumonKbn.
        strSql.Append("KyotsuhiBumon = @kyotsuhiBumon ")

        ' 部門コード(開始) <= 部門コード
        If Not fromBumonCode.Equals("") Then
            strSql.Append(" AND @fromBumonCode <= BumonCode ")
        End If


        ' 部門コード <= 部門コード(終了)
        If Not toBumonCode.Equals("") Then
            strSql.Append(" AND BumonCode <= @toBumonCode")
        End If


        strSql.Append(" ORDER BY BumonCode ASC")

        'パラメータコレクション作成
        param = New DacBase.ParameterCollection
        param.Add("@jimushoID", jimushoID)
        param.Add("@naibuID", naibuID)

        ' 部門区分によってWHERE条件をセットします。
        If bumonKbn = 1 Then
            ' bumonKbn 1 binds 0 and bumonKbn 2 binds 2, both as integers. Any other value binds
            ' no @kyotsuhiBumon, although the SQL text always refers to it.
            param.Add("@kyotsuhiBumon", 0) ' 部門
        ElseIf bumonKbn = 2 Then
            param.Add("@kyotsuhiBumon", 2) ' 共通費部門
        End If

        'パラメータコレクション作成
        param.Add("@fromBumonCode", fromBumonCode)
        param.Add("@toBumonCode", toBumonCode)

        If con Is Nothing Then
            Return ExecSelect(strSql.ToString, param, New DacBase.GetDataSet(AddressOf GetKomonsakiBumonInfoData), dataVersion)
        Else
            Return ExecSelect(con, trans, strSql.ToString, param, New DacBase.GetDataSet(AddressOf GetKomonsakiBumonInfoData), dataVersion)
        End If

    End Function

#Region "部門情報INSERTINTO(Fw2用)"
    ''' <summary>
    ''' 部門マスタに登録されている情報をInsert処理を行います。
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部組織ID</param>
    ''' <param name="userID">ユーザーID</param>
    ''' <param name="con">SQLコネクション</param>
    ''' <param name="trans">SQLトランザクション</param>
    ''' <param name="dataVersion">世代番号</param>
    ''' <returns>処理件数</returns>
    Public Function InsertInfoFw2BumonInfo(
            ByVal jimushoID As String,
            ByVal naibuID As Integer,
            ByVal userID As String,
            Optional ByVal con As SqlClient.SqlConnection = Nothing,
            Optional ByVal trans As SqlTransaction = Nothing,
            Optional ByVal dataVersion As Integer = 0) As Integer
        ' Copies the departments with KyotsuhiBumon 0 of one office and organisation into
        ' M_CmmKomonsakiBumonInfo with a single INSERT ... SELECT and returns ExecInsert's result.
        Dim param As New DacBase.ParameterCollection
        Dim strSql As New StringBuilder

#Region "SQL文作成"
        strSql.Append("INSERT INTO ")
        strSql.Append("M_CmmKomonsakiBumonInfo ")
        strSql.Append("(JimushoID,NaibuID,BumonCode,BumonName,BumonLevel,CommonhiBumon,LastUpdateUserID,LastUpdateTime) ")
        ' Each copied row gets CommonhiBumon 0, the given user ID and the server's GETDATE() time.
        ' Only code, name and level are taken from the source, and every source row is inserted,
        ' not only missing ones.
        strSql.Append("SELECT JimushoID,NaibuID,BumonCode,BumonName,BumonLevel,0,@UserID,GETDATE() ")
        strSql.Append("FROM M_CmmZaiKomonsakiBumonInfo ")
        strSql.Append("WHERE JimushoID = @JimushoID AND ")
        strSql.Append("NaibuID = @NaibuID AND ")
        strSql.Append("KyotsuhiBumon = '0' ")
#End Region

#Region "パラメータ追加"
        param.Add("@JimushoID", jimushoID)
        param.Add("@NaibuID", naibuID)
        param.Add("@UserID", userID)
#End Region

        If con Is Nothing Then
            Return ExecInsert(strSql.ToString, param, dataVersion)
        Else
            Return ExecInsert(con, trans, strSql.ToString, param, dataVersion)
        End If

    End Function
#End Region

#Region "選択した部門(単一)を含む組織IDを取得する"
    ''' <summary>
    ''' 単一部門削除時にて、部門マスタから情報を取得する
    ''' </summary>
    ''' <param name="userContext">共通usercontext</param>
    ''' <param name="bumonCode">部門コード</param>
    ''' <returns>正常＝DataSet(空のテーブル not same DataTable)、異常＝Nothing</returns>
    Public Function SelectInfoFW2KomonsakiBumonNaibuID(ByVal userContext As UserContextData, _
                                             ByVal bumonCode As String, _
                                             Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                             Optional ByVal trans As SqlTransaction = Nothing, _
                                             Optional ByVal dataVersion As Integer = 0) As DataSet
        ' Looks up the department that has exactly the given BumonCode and returns its internal ID
        ' and KyotsuhiBumon in the typed department DataSet.
        Dim param As New DacBase.ParameterCollection
        param.Add("@JimushoID", userContext.JimushoID)
        param.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        param.Add("@BumonCode", bumonCode)

        If con Is Nothing Then
            ' SQL Server ignores trailing spaces when comparing strings with =, so the DATALENGTH
            ' check is what makes the match exact. For example, stored 'A01 ' and argument 'A01'
            ' pass the = test but fail the DATALENGTH test, so that row is not returned.
            Return ExecSelect("SELECT JimushoID, NaibuID, BumonNaibuID, KyotsuhiBumon FROM M_CmmZaiKomonsakiBumonInfo WHERE JimushoID = @jimushoID AND NaibuID = @naibuID AND BumonCode = @BumonCode AND DATALENGTH(BumonCode) = DATALENGTH(@BumonCode) ", param, New DacBase.GetDataSet(AddressOf GetKomonsakiBumonInfoData), dataVersion)
        Else
            Return ExecSelect(con, trans, "SELECT JimushoID, NaibuID, BumonNaibuID, KyotsuhiBumon FROM M_CmmZaiKomonsakiBumonInfo WHERE JimushoID = @jimushoID AND NaibuID = @naibuID AND BumonCode = @BumonCode AND DATALENGTH(BumonCode) = DATALENGTH(@BumonCode) ", param, New DacBase.GetDataSet(AddressOf GetKomonsakiBumonInfoData), dataVersion)
        End If
    End Function
#End Region

#Region "削除対象取得SQL(部門選択-月別処理)"
    ''' <summary>
    ''' プロジェクトマスタ(全社共通)より削除した月度で存在している部門ナイブIDが選択された部門ナイブIDに含まれているプロジェクト情報を取得する
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部組織ID</param>
    ''' <param name="toDate">削除した月度指定日</param>
    ''' <param name="strBumonNaibuID">選択した部門ナイブID string:部門1, 部門2 </param>
    ''' <param name="con">SQLコネクション</param>
    ''' <param name="trans">SQLトランザクション</param>
    ''' <param name="DataVersion">世代番号</param>
    ''' <returns>DataSet(削除対象部門内部組織ID)</returns>
    ''' <remarks>成功(データがゼロ件でも可)=DataSet、失敗=Nothing</remarks>
    Public Function SelectInfoFw2DeleteProject(
        ByVal jimushoID As String,
        ByVal naibuID As Integer,
        ByVal toDate As Date,
        ByVal strBumonNaibuID As String,
        Optional ByVal con As SqlClient.SqlConnection = Nothing,
        Optional ByVal trans As SqlTransaction = Nothing,
        Optional ByVal dataVersion As Integer = 0) As DataSet
        ' Finds departments with KyotsuhiBumon 5 whose project is closed and deleted by toDate and
        ' that have no journal entries dated after toDate. The result is an untyped single-column
        ' list named dlBumonNaibuID.
        Dim param As DacBase.ParameterCollection

        Dim strSql As String
        Dim whereSQL As String
        Dim bumonNaibuIDs As String() = New String() {}
        '部門選択1の場合
        If strBumonNaibuID = "" Then
            ' An empty strBumonNaibuID adds no exclusion, so every matching department is
            ' considered.
            whereSQL = ""
        Else
            '部門選択2の場合
            bumonNaibuIDs = strBumonNaibuID.Split(","c)
            ' A comma list becomes numbered placeholders. For example, "12, 34" yields
            ' @BumonNaibuID0 and @BumonNaibuID1 and the clause AND NOT T0.BumonNaibuID IN
            ' (@BumonNaibuID0,@BumonNaibuID1), so the listed departments are excluded from the
            ' result.
            Dim inParams As New List(Of String)
            For idx As Integer = 0 To bumonNaibuIDs.Length - 1
                inParams.Add("@BumonNaibuID" & idx)
            Next
            whereSQL = " AND NOT T0.BumonNaibuID IN  " & "(" & String.Join(",", inParams.ToArray) & ") "
        End If

        ' The inner join requires a project row with KanseiDate on or before @ToDate and
        ' KanseiDeleteKbn 1. NOT EXISTS then drops any department that appears as the debit
        ' (KariBumonNaibuID) or credit (KashiBumonNaibuID) department of a voucher dated after
        ' @ToDate. A department with several such project rows is returned once per row.
        strSql = " SELECT T0.BumonNaibuID AS dlBumonNaibuID FROM M_CmmZaiKomonsakiBumonInfo AS T0 " & _
                " INNER JOIN M_ZaiProjectInfo AS T1 ON  T1.JimushoID = T0.JimushoID" & _
                " AND T1.NaibuID = T0.NaibuID" & _
                " AND T1.BumonNaibuID = T0.BumonNaibuID" & _
                " AND T1.KanseiDate <= @ToDate" & _
                " AND T1.KanseiDeleteKbn = 1 " & _
                " WHERE T0.JimushoID = @JimushoID AND T0.NaibuID = @NaibuID AND T0.KyotsuhiBumon = '5' " & _
        whereSQL & _
        " AND NOT EXISTS( " & _
        " SELECT * FROM ( " & _
        " SELECT DISTINCT M0.JimushoID,M0.NaibuID,M0.BumonNaibuID FROM ( " & _
        " SELECT T2.JimushoID,T2.NaibuID,T2.KariBumonNaibuID AS BumonNaibuID FROM M_ZaiShiwakeDenpyo AS T2 " & _
        " INNER JOIN M_CmmZaiKomonsakiBumonInfo AS T3 ON  T3.JimushoID = T2.JimushoID" & _
        " AND T3.NaibuID = T2.NaibuID" & _
        " AND	T3.BumonNaibuID = T2.KariBumonNaibuID" & _
        " AND T3.KyotsuhiBumon = '5' " & _
        " WHERE T2.JimushoID = @JimushoID" & _
        " AND T2.NaibuID = @NaibuID" & _
        " AND T2.DenpyoDate > @ToDate " & _
        " UNION ALL " & _
        " SELECT T4.JimushoID,T4.NaibuID,T4.KashiBumonNaibuID AS BumonNaibuID FROM M_ZaiShiwakeDenpyo AS T4 " & _
        " INNER JOIN M_CmmZaiKomonsakiBumonInfo AS T5 ON  T5.JimushoID = T4.JimushoID" & _
        " AND T5.NaibuID = T4.NaibuID" & _
        " AND	T5.BumonNaibuID = T4.KashiBumonNaibuID" & _
        " AND T5.KyotsuhiBumon ='5' " & _
        " WHERE T4.JimushoID = @JimushoID" & _
        " AND T4.NaibuID = @NaibuID" & _
        " AND T4.DenpyoDate > @ToDate" & _
        " ) AS M0 " & _
        " ) AS M1 WHERE T0.JimushoID = M1.JimushoID" & _
        " AND T0.NaibuID = M1.NaibuID" & _
        " AND T0.BumonNaibuID = M1.BumonNaibuID) "

        param = New DacBase.ParameterCollection

        param.Add("@JimushoID", jimushoID)
        param.Add("@NaibuID", naibuID)
        ' The date is sent as text ending in 23:59:59, so a project completed at any time on the
        ' toDate day still counts as on or before it, and vouchers on that same day are not
        ' treated as later.
        param.Add("@ToDate", toDate.ToString("yyyy/MM/dd 23:59:59"))
        For idx As Integer = 0 To bumonNaibuIDs.Length - 1
            ' Values are trimmed so spaces after the commas in the input do not become part of the
            ' IDs; each value binds to the placeholder with the same index built above.
            param.Add("@BumonNaibuID" & idx, bumonNaibuIDs(idx).Trim)
        Next

        If con Is Nothing Then
            Return ExecSelect(strSql, param, New DacBase.GetDataSet(AddressOf CreateDataSet), dataVersion)
        Else
            Return ExecSelect(con, trans, strSql, param, New DacBase.GetDataSet(AddressOf CreateDataSet), dataVersion)
        End If

    End Function
    ''' <summary>
    ''' Builds an untyped DataSet with one table that declares no columns, unlike the typed sets
    ''' used by the other queries. CaseSensitive is set as in the typed factories.
    ''' </summary>
    Private Function CreateDataSet() As DataSet
        Dim ds As DataSet = New DataSet()
        Dim tbl As DataTable = New DataTable()

        ds.Tables.Add(tbl)
        ds.CaseSensitive = True
        Return ds
    End Function
#End Region

#Region "部門情報削除(Fw2)"
    ''' <summary>
    ''' 部門マスタから情報をDELETE処理を行います。
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部組織ID</param>
    ''' <param name="bumonNaibuIDList">部門内部組織ID</param>
    ''' <param name="con">SQLコネクション</param>
    ''' <param name="trans">SQLトランザクション</param>
    ''' <param name="dataVersion">世代番号</param>
    ''' <returns>処理結果</returns>
    Public Function DeleteInfoFw2BumonNaibuIDIkkatsu(
            ByVal jimushoID As String,
            ByVal naibuID As Integer,
            ByVal bumonNaibuIDList As List(Of String),
            Optional ByVal con As SqlClient.SqlConnection = Nothing,
            Optional ByVal trans As SqlTransaction = Nothing,
            Optional ByVal dataVersion As Integer = 0) As Integer

        ' Deletes the given internal IDs of one office and organisation with a single DELETE ...
        ' IN statement and returns ExecDelete's result.
        Dim param As New DacBase.ParameterCollection
        Dim strSql As New StringBuilder

#Region "SQL文作成"
        Dim inParams As New List(Of String)
        ' One numbered placeholder per list entry. For example, a two-item list gives
        ' IN(@bumonNaibuID0,@bumonNaibuID1), and the values are bound in the same order below.
        For idx As Integer = 0 To bumonNaibuIDList.Count - 1
            inParams.Add("@bumonNaibuID" & idx)
        Next
        strSql.Append("DELETE ")
        strSql.Append("FROM M_CmmZaiKomonsakiBumonInfo ")
        strSql.Append("WHERE ")
        strSql.Append("JimushoID = @jimushoID AND ")
        strSql.Append("NaibuID = @naibuID AND ")
        strSql.AppendFormat("BumonNaibuID IN({0})", String.Join(",", inParams.ToArray))
#End Region

#Region "パラメータ追加"
        param.Add("@jimushoID", jimushoID)
        param.Add("@naibuID", naibuID)
        For idx As Integer = 0 To bumonNaibuIDList.Count - 1
            param.Add("@bumonNaibuID" & idx, bumonNaibuIDList(idx))
        Next
#End Region

        If con Is Nothing Then
            Return ExecDelete(strSql.ToString, param, dataVersion)
        Else
            Return ExecDelete(con, trans, strSql.ToString, param, dataVersion)
        End If

    End Function

#End Region

#Region "(ReflectZai)"
    ''' <summary>
    ''' 管理会計の部門マスタデータを資金の部門マスタテーブルに反映します。
    ''' </summary>
    ''' <param name="ds">反映対象のデータセット</param>
    ''' <param name="con">SQLコネクション</param>
    ''' <param name="trans">SQLトランザクション</param>
    ''' <param name="dataVersion">世代番号</param>
    ''' <remarks>資金に関わる世代をアップした後に呼ぶこと</remarks>
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Sub CmmBumonReflectZaiData(ByVal userContext As UserContextData, ByVal ds As DataSet, _
            ByVal con As SqlConnection, ByVal trans As SqlTransaction, ByVal dataVersion As Integer)
        '削除部門内部組織ID(削除時に資金集計テーブルの対象部門を削除するために使用)
        Dim deletedBumonNaibuidList As List(Of String) = New List(Of String)
        '対象履歴マスタData
        Dim inputHistoryMasterData As ZaiHistoryMasterData = New ZaiHistoryMasterData
        ' One timestamp is taken up front so every history row written by this call carries the
        ' same time, both in TimeStampDate and in NLastUpdateTime.
        Dim timeStamp As DateTime = Date.Now
        Dim actionKbn As String
        Dim changes As DataSet

        ' Rows are handled in the fixed order deleted, modified, added. The history rows are
        ' appended in that order, and the deletion list is complete before anything is written.
        For Each rowState As DataRowState In {DataRowState.Deleted, DataRowState.Modified, DataRowState.Added}
            Select Case rowState
                Case DataRowState.Deleted
                    actionKbn = "02"
                    changes = ds.GetChanges(rowState)
                    ' GetChanges returns Nothing when there are no deleted rows, and the table may
                    ' be absent from the copy, so both are checked before use.
                    If changes IsNot Nothing AndAlso changes.Tables("M_CmmZaiKomonsakiBumonInfo") IsNot Nothing Then
                        ' Values of a deleted row cannot be read through its current version.
                        ' Rejecting changes on this copy restores those rows to readable values
                        ' without touching ds itself, and the rows keep the values they had before
                        ' deletion.
                        changes.RejectChanges()

                        '削除部門内部組織ID
                        deletedBumonNaibuidList.AddRange( _
                            changes.Tables("M_CmmZaiKomonsakiBumonInfo").AsEnumerable() _
                            .Where(Function(x) x("BumonLevel").ToString = "0") _
                            .Select(Function(x) x("BumonNaibuID").ToString) _
                            .ToList)
                    End If
                Case DataRowState.Modified
                    actionKbn = "01"
                    ' The modified branch builds a fresh set with an empty clone of the table, so
                    ' only rows that pass the checks below reach the history step.
                    changes = New DataSet()
                    ' The table is cloned without any null check, so ds must contain a table named
                    ' M_CmmZaiKomonsakiBumonInfo even when it has no modified rows.
                    changes.Tables.Add(ds.Tables("M_CmmZaiKomonsakiBumonInfo").Clone)
                    Dim tempChanges As DataSet = ds.GetChanges(rowState)
                    If tempChanges IsNot Nothing AndAlso tempChanges.Tables("M_CmmZaiKomonsakiBumonInfo") IsNot Nothing Then
                        '削除、資金部門集計マスタ追加
                        For Each row As DataRow In tempChanges.Tables("M_CmmZaiKomonsakiBumonInfo").Rows
                            '変更前が0かつ、変更後が0でない場合、削除部門内部組織IDに追加
                            If row("BumonLevel", DataRowVersion.Original).ToString.Equals("0") AndAlso Not row("BumonLevel").ToString.Equals("0") Then
                                deletedBumonNaibuidList.Add(row("BumonNaibuID").ToString)
                            End If

                            '部門コード、部門名が以前のデータと異なる場合資金集計へ反映
                            If Not row("BumonCode").Equals(row("BumonCode", DataRowVersion.Original)) _
                                OrElse Not row("BumonName").Equals(row("BumonName", DataRowVersion.Original)) Then
                                Dim added As DataRow = changes.Tables("M_CmmZaiKomonsakiBumonInfo").NewRow
                                ' The copied ItemArray holds the current values, so the history
                                ' row records the new code and name.
                                added.ItemArray = row.ItemArray
                                changes.Tables("M_CmmZaiKomonsakiBumonInfo").Rows.Add(added)
                            End If
                        Next
                    End If
                Case DataRowState.Added
                    actionKbn = "00"
                    ' Every added row is passed on with action "00"; GetChanges may return Nothing
                    ' here, which the check below handles.
                    changes = ds.GetChanges(rowState)
            End Select

            ' 履歴マスタデータ作成
            If changes IsNot Nothing AndAlso changes.Tables("M_CmmZaiKomonsakiBumonInfo") IsNot Nothing AndAlso changes.Tables("M_CmmZaiKomonsakiBumonInfo").Rows.Count <> 0 Then

                ' Each qualifying row produces one history row carrying the current branch's
                ' action code, the user's office, organisation and user ID, and the department's
                ' internal ID, code and name.
                For Each row As DataRow In changes.Tables("M_CmmZaiKomonsakiBumonInfo").Rows

                    ' 履歴マスタDataRow取得
                    Dim inputHistoryMasterRow As ZaiHistoryMasterData.M_ZaiHistoryMasterRow = inputHistoryMasterData.M_ZaiHistoryMaster.NewM_ZaiHistoryMasterRow
                    inputHistoryMasterRow.JimushoID = userContext.JimushoID
                    inputHistoryMasterRow.NaibuID = userContext.Komonsaki.NaibuID
                    inputHistoryMasterRow.MasterKbn = "2"
                    inputHistoryMasterRow.TimeStampDate = timeStamp
                    inputHistoryMasterRow.ActionKbn = actionKbn
                    inputHistoryMasterRow.UserID = userContext.User.UserID

                    'その他項目
                    inputHistoryMasterRow.SetKamokuNaibuIDNull()
                    ' The subject and sub-subject IDs are set to null, leaving only the department
                    ' fields filled in these history rows.
                    inputHistoryMasterRow.SetHojoNaibuIDNull()

                    '変更後レコード
                    inputHistoryMasterRow.NBumonNaibuID = row("BumonNaibuID")
                    inputHistoryMasterRow.NCode = row("BumonCode")
                    inputHistoryMasterRow.NName = row("BumonName")
                    inputHistoryMasterRow.NLastUpdateUserID = userContext.User.UserID
                    inputHistoryMasterRow.NLastUpdateTime = timeStamp

                    inputHistoryMasterData.M_ZaiHistoryMaster.AddM_ZaiHistoryMasterRow(inputHistoryMasterRow)

                Next
            End If
        Next

        ' 削除処理
        If deletedBumonNaibuidList.Count <> 0 Then
            ' Aggregate data is deleted before the history rows are inserted. Both steps use the
            ' same connection and transaction, and the user context's SubSystemVersion is passed
            ' as the data version.
            CmmBumonDataDelete(userContext.JimushoID, userContext.Komonsaki.NaibuID, deletedBumonNaibuidList, con, trans, userContext.SubSystemVersion)
        End If

        ' 履歴マスタ登録処理呼び出し
        If CType(inputHistoryMasterData.M_ZaiHistoryMaster, DataTable).Rows.Count <> 0 Then
            ' 資金DAC呼び出し
            Dim dac As ZaiHistoryMasterDac = New ZaiHistoryMasterDac

            '一括挿入用にタイムスタンプカラムを削除する
            CType(inputHistoryMasterData.M_ZaiHistoryMaster, DataTable).Columns.Remove("TimeStampDate")

            ' The history rows are inserted in one bulk operation through the ZaiDacBase view of
            ' the history DAC, on the caller's connection and transaction.
            CType(dac, ZaiDacBase).InsertInfoBulkCopy(inputHistoryMasterData, con, trans, userContext.SubSystemVersion, userContext.User.UserID)

        End If
    End Sub

    ''' <summary>
    ''' 資金集計テーブルにデータが存在する場合はデータを削除する。
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部組織ID</param>
    ''' <param name="bumonNaibuIDList">部門内部組織ID</param>
    ''' <param name="con">SQLコネクション</param>
    ''' <param name="trans">SQLトランザクション</param>
    ''' <param name="dataVersion">世代番号</param>
    ''' <remarks>資金に関わる世代をアップした後に呼ぶこと</remarks>
    Private Sub CmmBumonDataDelete(ByVal jimushoID As String, ByVal naibuID As Integer, ByVal bumonNaibuIDList As List(Of String), ByVal con As SqlConnection, ByVal trans As SqlTransaction, ByVal dataVersion As Integer)
        ' Removes rows for the given internal IDs from each Fw2 aggregate table through its own
        ' DAC. Every call shares the caller's connection, transaction and data version, so a
        ' caller rolling back the transaction undoes all of the deletions together.
        Dim zaiBumonNinzuMensekiDac As ZaiFw2BumonNinzuMensekiDac
        zaiBumonNinzuMensekiDac = New ZaiFw2BumonNinzuMensekiDac
        zaiBumonNinzuMensekiDac.DeleteInfoFw2BumonNaibuIDIkkatsu(jimushoID, naibuID, bumonNaibuIDList, con, trans, dataVersion)

        Dim zaiBumonHaifuritsuDac As ZaiFw2BumonHaifuritsuDac
        Dim zaiBumonHaifuShukeiDac As ZaiFw2BumonHaifuShukeiDac
        zaiBumonHaifuShukeiDac = New ZaiFw2BumonHaifuShukeiDac
        zaiBumonHaifuShukeiDac.DeleteInfoFw2BumonNaibuIDIkkatsu(jimushoID, naibuID, bumonNaibuIDList, con, trans, dataVersion)
        ' The distribution summary is cleared twice: once where the listed departments are the
        ' source and once where they are the target department.
        zaiBumonHaifuShukeiDac.DeleteInfoFw2HaifusakiBumonNaibuIDIkkatsu(jimushoID, naibuID, bumonNaibuIDList, con, trans, dataVersion)

        zaiBumonHaifuritsuDac = New ZaiFw2BumonHaifuritsuDac
        zaiBumonHaifuritsuDac.DeleteInfoFw2BumonNaibuIDIkkatsu(jimushoID, naibuID, bumonNaibuIDList, con, trans, dataVersion)
        ' The distribution rate data is cleared the same two ways, so no rate row keeps a removed
        ' department as either source or target.
        zaiBumonHaifuritsuDac.DeleteInfoFw2HaifusakiBumonNaibuIDIkkatsu(jimushoID, naibuID, bumonNaibuIDList, con, trans, dataVersion)

        Dim zaiBumonKamokuZandakaDac As ZaiFw2BumonKamokuZandakaDac
        zaiBumonKamokuZandakaDac = New ZaiFw2BumonKamokuZandakaDac
        ' The remaining DACs each clear one table by department internal ID: subject balances,
        ' budgets, annual bulk subject data and sub-subject balances.
        zaiBumonKamokuZandakaDac.DeleteInfoFw2BumonNaibuIDIkkatsu(jimushoID, naibuID, bumonNaibuIDList, con, trans, dataVersion)

        Dim zaiFw2BumonYosanDac As ZaiFw2BumonYosanDac
        zaiFw2BumonYosanDac = New ZaiFw2BumonYosanDac
        zaiFw2BumonYosanDac.DeleteInfoFw2BumonNaibuIDIkkatsu(jimushoID, naibuID, bumonNaibuIDList, con, trans, dataVersion)

        Dim zaiFw2BumonKamokuNenIkkatsuDac As ZaiFw2BumonKamokuNenIkkatsuDac
        zaiFw2BumonKamokuNenIkkatsuDac = New ZaiFw2BumonKamokuNenIkkatsuDac
        zaiFw2BumonKamokuNenIkkatsuDac.DeleteInfoFw2BumonNaibuIDIkkatsu(jimushoID, naibuID, bumonNaibuIDList, con, trans, dataVersion)

        Dim zaiFw2BumonHojoKamokuZandakaDac As ZaiFw2BumonHojoKamokuZandakaDac
        zaiFw2BumonHojoKamokuZandakaDac = New ZaiFw2BumonHojoKamokuZandakaDac
        zaiFw2BumonHojoKamokuZandakaDac.DeleteInfoFw2BumonNaibuIDIkkatsu(jimushoID, naibuID, bumonNaibuIDList, con, trans, dataVersion)
    End Sub

#End Region

End Class
