' Reads and updates the temporary slip table T_ZaiShiwakeDenpyoTemp for one office (JimushoID) and
' NaibuID, adding confirmation, counting and balance checks to ZaiShiwakeDenpyoTempDac. Rows carry
' a confirmation flag KakuteiKbn, which the update moves from '0' to '1', along with a creation
' flag SakuseiKbn, a settlement class KessanKbn and the LastUpdateUserID that links them to a
' user. Each method builds parameterised SQL and runs it through the inherited ExecUpdate,
' ExecSelect or ExecScalar. The caller's connection and transaction are used when con is given;
' otherwise the connection-less base overload runs. The array-based counters issue one scalar
' query per element, reusing a single parameter collection whose values are reassigned on each
' pass.
Imports System
Imports System.Data
Imports System.Data.SqlTypes
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports System.Text


''' <summary>
''' 仕訳伝票テーブルDACクラス
''' </summary>
Public Class ZaiFw2ShiwakeDenpyoTempDac
    Inherits ZaiShiwakeDenpyoTempDac
#Region "更新系処理"

    ''' <summary>
    ''' 仕訳伝票テンポラリの確定区分を確定にする
    ''' </summary>
    ''' <param name="jimushoID">自事務所ID</param>
    ''' <param name="naibuID">仕訳内部ID</param>
    ''' <param name="userID">更新を行うユーザーID</param>
    ''' <returns>更新件数</returns>
    Public Function UpdateInfoFw2KakuteiKbnFixed(ByVal jimushoID As String, _
                                                 ByVal naibuID As Integer, _
                                                 ByVal userID As String, _
                                                 Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                                 Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                                 Optional ByVal dataVersion As Integer = 0) As Integer
        Dim pc As New ParameterCollection
        pc.Add("@JimushoID", jimushoID)
        pc.Add("@NaibuID", naibuID)
        pc.Add("@LastUpdateUserID", userID)

        ' Only this user's rows still at '0' are switched to '1', so the count is the number newly
        ' confirmed. A second call with nothing new returns 0, and rows last updated by other
        ' users are never touched.
        If con Is Nothing Then
            Return MyBase.ExecUpdate("UPDATE T_ZaiShiwakeDenpyoTemp " & _
                              "SET KakuteiKbn = '1' " & _
                              "WHERE (JimushoID = @JimushoID) " & _
                              "AND (NaibuID = @NaibuID) " & _
                              "AND (LastUpdateUserID = @LastUpdateUserID) " & _
                              "AND (KakuteiKbn = '0') ", _
                              pc, _
                              dataVersion)
        Else
            Return MyBase.ExecUpdate(con, trans, "UPDATE T_ZaiShiwakeDenpyoTemp " & _
                              "SET KakuteiKbn = '1' " & _
                              "WHERE (JimushoID = @JimushoID) " & _
                              "AND (NaibuID = @NaibuID) " & _
                              "AND (LastUpdateUserID = @LastUpdateUserID) " & _
                              "AND (KakuteiKbn = '0') ", _
                              pc, _
                              dataVersion)
        End If
    End Function

#End Region

#Region "選択系処理"

    ''' <summary>
    ''' 作成件数情報をロジック毎に取得します
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="naibuID">仕訳内部ID</param>
    ''' <param name="userID">UserID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン番号</param>
    Public Function SelectInfoFw2FwkUserJoin(ByVal jimushoID As String, ByVal naibuID As Integer, ByVal userID As String, ByVal logicNo As Integer _
                           , Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing _
                           , Optional ByVal DataVersion As Integer = 0) As DataSet
        Dim sql As New StringBuilder
        ' logicNo 0 takes the per-user confirmed/unconfirmed breakdown; any other value, including
        ' negatives, takes the second branch.
        If logicNo = 0 Then
            '原価管理の場合、部門が登録されたデータの作成件数、未処理件数

            'SELECT区
            sql.Append("SELECT ")

            sql.Append(vbTab & "T.JimushoID, ")
            sql.Append(vbTab & "T.NaibuID, ")
            sql.Append(vbTab & "U.UserID, ")
            sql.Append(vbTab & "U.UserName, ")
            ' Each row adds 1 to exactly one of the two sums by its KakuteiKbn; a user with 3 rows
            ' at '1' and 2 at '0' gets KakuteiDenpyoCount 3 and DenpyoCount 2.
            sql.Append(vbTab & "SUM(CASE WHEN T.KakuteiKbn = '1' THEN 1 ELSE 0 END) AS KakuteiDenpyoCount, ")
            sql.Append(vbTab & "SUM(CASE WHEN T.KakuteiKbn = '0' THEN 1 ELSE 0 END) AS DenpyoCount ")
            'FROM区
            sql.Append("FROM ")
            sql.Append(vbTab & "T_ZaiShiwakeDenpyoTemp AS T ")
            ' LEFT OUTER JOIN keeps temp rows whose LastUpdateUserID has no M_FwkUser entry; they
            ' come back grouped under a NULL UserID and UserName.
            sql.Append("LEFT OUTER JOIN M_FwkUser AS U ON ")
            sql.Append(vbTab & "U.JimushoID = T.JimushoID ")
            sql.Append(vbTab & "AND U.UserID = T.LastUpdateUserID ")
            'WHERE区
            sql.Append("WHERE ")
            ' Rows with any KakuteiKbn other than '0' or '1' are excluded, so every counted row
            ' lands in one of the two sums.
            sql.Append(vbTab & "(T.KakuteiKbn = '1' OR T.KakuteiKbn = '0') ")
            sql.Append(vbTab & "AND T.JimushoID = @JimushoID ")
            sql.Append(vbTab & "AND T.NaibuID = @NaibuID ")
            ' Keeps rows of the requested user plus rows of any user with no M_ZaiBunsanControl
            ' entry for this office and NaibuID. For rows without a matching user, U.UserID is
            ' NULL: the equality fails but NOT EXISTS finds nothing, so they are kept. If user A
            ' has a control entry and user B does not, a call for user C returns B's and C's rows
            ' but not A's.
            sql.Append("    AND (U.UserID=@UserID ")
            sql.Append("    OR  NOT EXISTS(SELECT * FROM M_ZaiBunsanControl AS B ")
            sql.Append("                   WHERE B.JimushoID=T.JimushoID AND B.NaibuID=T.NaibuID AND B.UserID=U.UserID))")
            'GROUP BY区
            sql.Append("GROUP BY ")
            sql.Append(vbTab & "T.JimushoID, T.NaibuID, U.UserID, U.UserName ")
            'ORDER BY区
            sql.Append("ORDER BY ")
            ' Ascending order on UserID places any NULL-user group first, as SQL Server sorts NULL
            ' lowest.
            sql.Append(vbTab & "U.UserID ")
        Else
            '原価管理のロジック以外の場合、部門が登録されていない基準以降のデータの作成件数、未処理件数

            'SELECT区
            sql.Append("SELECT ")

            sql.Append(vbTab & "T.JimushoID, ")
            sql.Append(vbTab & "T.NaibuID, ")
            sql.Append(vbTab & "U.UserID, ")
            sql.Append(vbTab & "U.UserName, ")
            ' This branch counts only rows with SakuseiKbn '1' and KakuteiKbn '1'.
            ' KakuteiDenpyoCount is therefore a constant 0 and DenpyoCount is the per-user row
            ' count, keeping the same column names as the logicNo 0 branch.
            sql.Append(vbTab & "0 AS KakuteiDenpyoCount, ")
            sql.Append(vbTab & "COUNT(*) AS DenpyoCount ")
            'FROM区
            sql.Append("FROM ")
            sql.Append(vbTab & "T_ZaiShiwakeDenpyoTemp AS T ")
            sql.Append("LEFT OUTER JOIN M_FwkUser AS U ON ")
            sql.Append(vbTab & "U.JimushoID = T.JimushoID ")
            sql.Append(vbTab & "AND U.UserID = T.LastUpdateUserID ")

            'WHERE区
            sql.Append("WHERE ")
            ' No user filter applies here, so every user's qualifying rows are counted, each user
            ' in its own group.
            sql.Append(vbTab & "T.SakuseiKbn = '1' ")
            sql.Append(vbTab & "AND T.KakuteiKbn = '1' ")
            sql.Append(vbTab & "AND T.JimushoID = @JimushoID ")
            sql.Append(vbTab & "AND T.NaibuID = @NaibuID ")
            'GROUP BY区
            sql.Append("GROUP BY ")
            sql.Append(vbTab & "T.JimushoID, T.NaibuID, U.UserID, U.UserName ")
            'ORDER BY区
            sql.Append("ORDER BY ")
            sql.Append(vbTab & "U.UserID ")
        End If

        'パラメータの設定
        Dim pc As New ParameterCollection
        pc.Add("@JimushoID", jimushoID)
        pc.Add("@NaibuID", naibuID)
        ' @UserID is bound for both branches, but only the logicNo 0 text refers to it.
        pc.Add("@UserID", userID)

        '実行SQL、パラメータを指定して検索実行
        If (con Is Nothing) Then
            ' ExecSelect is given GetCZaiShiwakeDenpyoTempCountData by AddressOf as the factory
            ' for the dataset that holds the result.
            Return ExecSelect(sql.ToString(), pc, AddressOf GetCZaiShiwakeDenpyoTempCountData, DataVersion)
        Else
            Return ExecSelect(con, trans, sql.ToString(), pc, AddressOf GetCZaiShiwakeDenpyoTempCountData, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' データセットを取得する
    ''' </summary>
    Private Function GetCZaiShiwakeDenpyoTempCountData() As DataSet
        ' A fresh case-sensitive CZaiShiwakeDenpyoTempCountData is created on each call, so
        ' separate queries never share one dataset.
        Dim ds As New CZaiShiwakeDenpyoTempCountData
        ds.CaseSensitive = True
        Return ds
    End Function

    ''' <summary>
    ''' 登録されている伝票の削除件数とうの基準情報を取得する
    ''' </summary>
    ''' <param name="jimushoID">自事務所ID</param>
    ''' <param name="naibuID">仕訳内部ID</param>
    ''' <param name="denpyoDateFrom">月の基準日 From</param>
    ''' <param name="denpyoDateTo">月の基準日 for To</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン番号</param>
    Public Function SelectInfoFw2DenpyoDate(ByVal jimushoID As String, _
                                        ByVal naibuID As Integer, _
                                        ByVal denpyoDateFrom() As Date, _
                                        ByVal denpyoDateTo() As Date, _
                                        Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                        Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                        Optional ByVal DataVersion As Integer = 0) As Integer()

        Dim pc As New ParameterCollection
        pc.Add("@JimushoID", jimushoID)
        pc.Add("@NaibuID", naibuID)
        ' The two date parameters are added without values and assigned on each loop pass, so one
        ' collection serves every query.
        pc.Add("@DenpyoDateFrom")
        pc.Add("@DenpyoDateTo")

        ' One result slot per element of denpyoDateFrom. Skipped slots stay 0, and an empty input
        ' returns an empty array. denpyoDateTo must be at least as long, or indexing it throws
        ' IndexOutOfRangeException.
        Dim dt(denpyoDateFrom.Length - 1) As Integer
        ' k holds the default Date value and is never reassigned, so the check below skips only
        ' elements equal to that default; other repeated dates are each queried.
        Dim k As New Date

        For ix As Integer = 0 To denpyoDateFrom.Length - 1

            ' 重複しているデータは検索する必要がないため除外
            If k.Equals(denpyoDateFrom(ix)) <> True Then
                pc.Items("@DenpyoDateFrom").Value = denpyoDateFrom(ix)
                pc.Items("@DenpyoDateTo").Value = denpyoDateTo(ix)
                Dim strSql As String

                ' The element at index 12, the thirteenth, counts only KessanKbn '2' rows; every
                ' other index counts rows whose KessanKbn is not '2'. With 13 elements, indices 0
                ' to 11 exclude those rows and index 12 counts only them.
                If ix = 12 Then
                    ' Both bounds are inclusive, so a row dated exactly on either bound is
                    ' counted.
                    strSql = "select count(*) from T_ZaiShiwakeDenpyoTemp where jimushoID = @JimushoID and naibuID = @NaibuID and @DenpyoDateFrom <= denpyoDate and denpyoDate <= @DenpyoDateTo AND KessanKbn = '2'"
                Else
                    strSql = "select count(*) from T_ZaiShiwakeDenpyoTemp where jimushoID = @JimushoID and naibuID = @NaibuID and @DenpyoDateFrom <= denpyoDate and denpyoDate <= @DenpyoDateTo AND KessanKbn <> '2'"
                End If

                If (con Is Nothing) Then
                    ' COUNT(*) always returns a value, so CInt never receives NULL here.
                    dt(ix) = CInt(ExecScalar(strSql, pc, DataVersion))
                Else
                    dt(ix) = CInt(ExecScalar(con, trans, strSql, pc, DataVersion))
                End If
            End If
        Next

        Return dt
    End Function

    ''' <summary>
    ''' 登録されている作成フラグの集計を行う
    ''' </summary>
    ''' <param name="jimushoID">自事務所ID</param>
    ''' <param name="naibuID">仕訳内部ID</param>
    ''' <param name="userID">作成フラグ集計を行うユーザー</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン番号</param>
    Public Function SelectInfoFw2SakuseiKbn(ByVal jimushoID As String, _
                                            ByVal naibuID As Integer, _
                                            ByVal userID() As String, _
                                            Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                            Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                            Optional ByVal DataVersion As Integer = 0) As Integer
        Dim pc As New ParameterCollection
        'パラメータの設定
        pc.Add("@JimushoID")
        pc.Add("@NaibuID")
        pc.Add("@UserID")
        ' goukei sums counts across all users: an empty userID array returns 0, and a user ID
        ' listed twice is counted twice.
        Dim goukei As Integer = 0
        For ix As Integer = 0 To userID.Length - 1
            ' All three values are reassigned on each pass, though only @UserID changes between
            ' iterations.
            pc.Items("@JimushoID").Value = jimushoID
            pc.Items("@NaibuID").Value = naibuID
            pc.Items("@UserID").Value = userID(ix)
            If (con Is Nothing) Then
                ' Counts this user's rows with SakuseiKbn '1', whatever their KakuteiKbn or
                ' DeleteKbn.
                goukei += CInt(ExecScalar("select count(*) from T_ZaiShiwakeDenpyoTemp where jimushoID = @JimushoID and naibuID = @NaibuID and SakuseiKbn = '1' and LastUpdateUserID = @UserID", pc, DataVersion))
            Else
                goukei += CInt(ExecScalar(con, trans, "select count(*) from T_ZaiShiwakeDenpyoTemp where jimushoID = @JimushoID and naibuID = @NaibuID and SakuseiKbn = '1' and LastUpdateUserID = @UserID", pc, DataVersion))
            End If
        Next
        Return goukei
    End Function

    ''' <summary>
    ''' 仕訳伝票の中に、指定された科目が含まれ、かつ部門残高が0でないものが
    ''' １つでも存在すればTrueを返す
    ''' </summary>
    ''' <param name="jimushoID"></param>
    ''' <param name="naibuID"></param>
    ''' <param name="userID"></param>
    ''' <param name="shokutiKamokuNaibuID">職員繰入科目内部ID</param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <param name="dataVersion"></param>
    Public Function SelectBunsanShokutiZandaka(ByVal jimushoID As String, _
                                                ByVal naibuID As Integer, _
                                                ByVal userID As String, _
                                                ByVal shokutiKamokuNaibuID As Integer, _
                                                Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                                Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                                Optional ByVal dataVersion As Integer = 0) As Boolean
        Dim pc As New ParameterCollection
        pc.Add("@JimushoID", jimushoID)
        pc.Add("@NaibuID", naibuID)
        pc.Add("@UserID", userID)
        pc.Add("@ShokutiKamoku", shokutiKamokuNaibuID)

        ' The inner query keeps this user's rows with SakuseiKbn '1', KakuteiKbn '1' and DeleteKbn
        ' 0 that use the account on either side. KariZandaka takes Kingaku when the account is on
        ' the Kashi side, KashiZandaka when it is on the Kari side, and each is NULL otherwise.
        ' The outer query returns bit 0 when the two sums are equal and bit 1 otherwise;
        ' Kashi-side rows of 500 against Kari-side rows of 300 give 200 and True.
        Dim strSQL As String = "SELECT" & _
                               vbTab & "CASE WHEN (ISNULL(SUM(T.KariZandaka), 0) - ISNULL(SUM(T.KashiZandaka), 0)) = 0 THEN" & _
                               vbTab & vbTab & "CONVERT(bit, 0)" & _
                               vbTab & "ELSE" & _
                               vbTab & vbTab & "CONVERT(bit, 1)" & _
                               vbTab & "END AS ZandakaFlag" & _
                               " FROM" & _
                               vbTab & "(SELECT" & _
                               vbTab & vbTab & "CASE WHEN KashiKamokuNaibuID = @ShokutiKamoku THEN" & _
                               vbTab & vbTab & vbTab & "Kingaku" & _
                               vbTab & vbTab & "END AS KariZandaka," & _
                               vbTab & vbTab & "CASE WHEN KariKamokuNaibuID = @ShokutiKamoku THEN" & _
                               vbTab & vbTab & vbTab & "Kingaku" & _
                               vbTab & vbTab & "END AS KashiZandaka" & _
                               vbTab & "FROM" & _
                               vbTab & vbTab & "T_ZaiShiwakeDenpyoTemp" & _
                               vbTab & "WHERE" & _
                               vbTab & vbTab & "JimushoID = @JimushoID" & _
                               vbTab & vbTab & "AND NaibuID = @NaibuID" & _
                               vbTab & vbTab & "AND LastUpdateUserID = @UserID" & _
                               vbTab & vbTab & "AND SakuseiKbn = '1'" & _
                               vbTab & vbTab & "AND KakuteiKbn = '1'" & _
                               vbTab & vbTab & "AND DeleteKbn = 0" & _
                               vbTab & vbTab & "AND (KariKamokuNaibuID = @ShokutiKamoku OR KashiKamokuNaibuID = @ShokutiKamoku)" & _
                               vbTab & ") AS T"

        ' With no GROUP BY the outer query always returns one row. With no qualifying rows, ISNULL
        ' turns both NULL sums into 0 and the result is False. A row using the account on both
        ' sides adds to both sums and cancels out.
        If con Is Nothing Then
            Return CBool(MyBase.ExecScalar(strSQL, pc, dataVersion))
        Else
            Return CBool(MyBase.ExecScalar(con, trans, strSQL, pc, dataVersion))
        End If
    End Function

    ''' <summary>
    ''' 月次繰越確定処理を行う際の最大入力順番号をで返す
    ''' </summary>
    ''' <param name="jimushoID">自事務所ID</param>
    ''' <param name="naibuID">仕訳内部ID</param>
    ''' <param name="userID">仕訳伝票を作成したユーザーID</param>
    ''' <param name="KiKbn">期区分 1:第1期、2:第2期</param>
    ''' <remarks>仕訳伝票テンポラリが１件も存在しない時は、0を返す</remarks>
    Public Function GetMaxInputSortNumber(ByVal jimushoID As String, _
                                          ByVal naibuID As Integer, _
                                          ByVal userID As String, _
                                          ByVal kiKbn As Integer, _
                                          Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                          Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                          Optional ByVal dataVersion As Integer = 0) As Integer
        Dim pc As New ParameterCollection
        Dim sb As New StringBuilder
        ' Takes the highest InputSortNumber among this user's temp rows that fall within a period
        ' of the requested KiKbn.
        sb.Append("SELECT MAX(SD.InputSortNumber) ")
        sb.Append("  FROM T_ZaiShiwakeDenpyoTemp AS SD ")
        ' Each row is matched by date to periods from UF_ZaiFwGetTsukiInfo. KessanKbn 2 rows match
        ' only periods with Tsukisu 13, and all other rows only periods whose Tsukisu is not 13,
        ' so a settlement row never counts toward an ordinary month even when its date falls
        ' there.
        sb.Append("  LEFT JOIN UF_ZaiFwGetTsukiInfo(@JimushoID, @NaibuID, 1) AS T ")
        sb.Append("    ON SD.DenpyoDate >= T.KikanFrom AND SD.DenpyoDate <= T.KikanTo ")
        sb.Append("   AND ((SD.KessanKbn = 2 AND T.Tsukisu = 13) ")
        sb.Append("    OR (SD.KessanKbn <> 2 AND T.Tsukisu <> 13)) ")
        sb.Append(" WHERE SD.JimushoID = @JimushoID ")
        sb.Append("   AND SD.NaibuID = @NaibuID ")
        sb.Append("   AND SD.LastUpdateUserID = @UserID ")
        ' Rows with no matching period have NULL T columns and fail this WHERE test, so only rows
        ' inside a period of this KiKbn reach MAX.
        sb.Append("   AND T.KiKbn = @KiKbn ")


        pc.Add("@JimushoID", jimushoID)
        pc.Add("@NaibuID", naibuID)
        pc.Add("@UserID", userID)
        pc.Add("@KiKbn", kiKbn)

        If con Is Nothing Then
            ' MAX over no rows yields NULL, which NullReplace.NInt converts to the Integer
            ' returned.
            Return NullReplace.NInt(ExecScalar(sb.ToString(), pc, dataVersion))
        Else
            Return NullReplace.NInt(ExecScalar(con, trans, sb.ToString(), pc, dataVersion))
        End If
    End Function

    ''' <summary>
    ''' 科目伝票の件数を取得する。
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">仕訳内部ID</param>
    ''' <param name="kamokuNaibuID">科目内部ID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="dataVersion">データバージョン番号</param>
    ''' <returns>件数</returns>
    Public Function SelectInfoFw2Denpyo(ByVal jimushoID As String _
                        , ByVal naibuID As Integer _
                        , ByVal kamokuNaibuID As Integer _
                        , Optional ByVal con As SqlConnection = Nothing _
                        , Optional ByVal trans As SqlTransaction = Nothing _
                        , Optional ByVal dataVersion As Integer = 0) As Integer
        Dim pc As New ParameterCollection
        With pc
            Dim Sql As New StringBuilder
            ' Counts every row of the office and NaibuID using the account on the Kari or Kashi
            ' side, with no user, date or delete-flag filter; a row using it on both sides is
            ' counted once.
            Sql.Append("SELECT COUNT(*) FROM T_ZaiShiwakeDenpyoTemp ")
            Sql.Append("WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND ")
            Sql.Append("(KariKamokuNaibuID  = @KamokuNaibuID OR ")
            Sql.Append(" KashiKamokuNaibuID = @KamokuNaibuID )")
            pc.Add("@JimushoID", jimushoID)
            pc.Add("@NaibuID", naibuID)
            pc.Add("@KamokuNaibuID", kamokuNaibuID)

            If con Is Nothing Then
                Return CInt(ExecScalar(Sql.ToString, pc, dataVersion))
            Else
                Return CInt(ExecScalar(con, trans, Sql.ToString, pc, dataVersion))
            End If
        End With
    End Function

    ''' <summary>
    ''' 補助科目の件数を取得する。
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="naibuID">仕訳内部ID</param>
    ''' <param name="kamokuNaibuID">科目内部ID</param>
    ''' <param name="hojoNaibuID">補助内部ID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="dataVersion">データバージョン番号</param>
    ''' <returns>件数</returns>
    Public Function SelectInfoFw2ChkHojo(ByVal JimushoID As String _
                        , ByVal naibuID As Integer _
                        , ByVal kamokuNaibuID As Integer _
                        , ByVal hojoNaibuID As Integer _
                        , Optional ByVal con As SqlConnection = Nothing _
                        , Optional ByVal trans As SqlTransaction = Nothing _
                        , Optional ByVal dataVersion As Integer = 0) As Integer
        Dim pc As New ParameterCollection
        With pc
            Dim Sql As New StringBuilder
            Sql.Append("SELECT COUNT(*) FROM T_ZaiShiwakeDenpyoTemp ")
            Sql.Append("WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND ")
            ' Account and sub-account must match on the same side, so a row with the account on
            ' the Kari side and the sub-account only on the Kashi side is not counted. A row
            ' matching on both sides still counts once.
            Sql.Append("((KariKamokuNaibuID  = @KamokuNaibuID AND KariHojoNaibuID  = @HojoNaibuID) OR ")
            Sql.Append(" (KashiKamokuNaibuID = @KamokuNaibuID AND KashiHojoNaibuID = @HojoNaibuID))")
            pc.Add("@JimushoID", JimushoID)
            pc.Add("@NaibuID", naibuID)
            pc.Add("@KamokuNaibuID", kamokuNaibuID)
            pc.Add("@HojoNaibuID", hojoNaibuID)

            If con Is Nothing Then
                Return CInt(ExecScalar(Sql.ToString, pc, dataVersion))
            Else
                Return CInt(ExecScalar(con, trans, Sql.ToString, pc, dataVersion))
            End If
        End With
    End Function

#End Region

End Class
