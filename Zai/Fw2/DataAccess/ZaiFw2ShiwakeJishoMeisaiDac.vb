' Reads, deletes and rewrites detail rows of M_ZaiShiwakeJishoMeisai, scoped by JimushoID and
' NaibuID. Three counting methods return how many detail rows use a department, an
' account/sub-account pair or an account on either the Kari or the Kashi side, and they return
' zero when none do. DeleteInfoFw2JishoID removes the detail rows under one JishoID.
' UpdateInfoFw2Chikan walks the checked rows of a replacement dataset. For each one it replaces a
' ZeiritsuKbn value, and optionally the amount, on a single detail row. Every method sends its SQL
' through the base class, using the caller's connection and transaction when one is given.
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

Public Class ZaiFw2ShiwakeJishoMeisaiDac
    Inherits ZaiShiwakeJishoMeisaiDac

    ''' <summary>
    ''' 仕訳エラーチェック設定情報を取得します。
    ''' </summary>
    Public Function SelectInfoFw2ChkBumon( _
    ByVal jimushoID As String, _
    ByVal naibuID As Integer, _
    ByVal bumonNaibuID As Integer, _
    Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
    Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
    Optional ByVal dataVersion As Integer = 0) As Integer

        'パラメータコレクション
        Dim prmc As New DacBase.ParameterCollection
        'SQL文作成
        Dim strSql As New StringBuilder

        ' A row counts when the department appears on either side. A row whose KariBumonNaibuID
        ' and KashiBumonNaibuID both equal the ID still counts once.
        strSql.Append("SELECT COUNT(*) ")
        strSql.Append("FROM M_ZaiShiwakeJishoMeisai ")
        strSql.Append("WHERE JimushoID = @JimushoID ")
        strSql.Append("AND ")
        strSql.Append("NaibuID = @NaibuID ")
        strSql.Append("AND ( ")
        strSql.Append("KariBumonNaibuID = @KariBumonNaibuID ")
        strSql.Append("OR KashiBumonNaibuID = @KashiBumonNaibuID )")

        'パラメータコレクションに追加(WHERE句条件)
        prmc.Add("@JimushoID", jimushoID)
        prmc.Add("@NaibuID", naibuID)
        ' The single department ID is bound twice, once for each side.
        prmc.Add("@KariBumonNaibuID", bumonNaibuID)
        prmc.Add("@KashiBumonNaibuID", bumonNaibuID)

        If con Is Nothing Then
            Return ExecScalar(strSql.ToString(), prmc, dataVersion)
        Else
            Return ExecScalar(con, trans, strSql.ToString(), prmc, dataVersion)
        End If

    End Function

    ''' <summary>
    ''' 仕訳エラーチェック設定情報を取得します。補助科目
    ''' </summary>
    Public Function SelectInfoFw2ChkHojo( _
    ByVal jimushoID As String, _
    ByVal naibuID As Integer, _
    ByVal kamokuNaibuID As Integer, _
    ByVal hojoNaibuID As Integer, _
    Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
    Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
    Optional ByVal dataVersion As Integer = 0) As Integer

        'パラメータコレクション
        Dim prmc As New DacBase.ParameterCollection
        'SQL文作成
        Dim strSql As New StringBuilder

        ' Account and sub-account must match on the same side. A row with Kari (5, 2) and Kashi
        ' (6, 3) counts for (5, 2) and for (6, 3), but not for (5, 3).
        strSql.Append("SELECT COUNT(*) ")
        strSql.Append("FROM M_ZaiShiwakeJishoMeisai ")
        strSql.Append("WHERE JimushoID = @JimushoID ")
        strSql.Append("AND ")
        strSql.Append("NaibuID = @NaibuID ")
        strSql.Append("AND ( ")
        strSql.Append("(KariKamokuNaibuID = @KamokuNaibuID ")
        strSql.Append("AND KariHojoNaibuID = @HojoNaibuID) ")
        strSql.Append("OR ")
        strSql.Append("(KashiKamokuNaibuID = @KamokuNaibuID ")
        strSql.Append("AND KashiHojoNaibuID = @HojoNaibuID))")

        'パラメータコレクションに追加(WHERE句条件)
        prmc.Add("@JimushoID", jimushoID)
        prmc.Add("@NaibuID", naibuID)
        prmc.Add("@KamokuNaibuID", kamokuNaibuID)
        prmc.Add("@HojoNaibuID", hojoNaibuID)

        If con Is Nothing Then
            Return ExecScalar(strSql.ToString(), prmc, dataVersion)
        Else
            Return ExecScalar(con, trans, strSql.ToString(), prmc, dataVersion)
        End If

    End Function

    ''' <summary>
    ''' 仕訳エラーチェック設定情報を取得します。
    ''' </summary>
    Public Function SelectInfoFw2Jisho( _
    ByVal jimushoID As String, _
    ByVal naibuID As Integer, _
    ByVal kamokuNaibuID As Integer, _
    Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
    Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
    Optional ByVal dataVersion As Integer = 0) As Integer

        'パラメータコレクション
        Dim prmc As New DacBase.ParameterCollection
        'SQL文作成
        Dim strSql As New StringBuilder

        ' Only the account is compared; the sub-account columns are not looked at.
        strSql.Append("SELECT COUNT(*) ")
        strSql.Append("FROM M_ZaiShiwakeJishoMeisai ")
        strSql.Append("WHERE JimushoID = @JimushoID ")
        strSql.Append("AND ")
        strSql.Append("NaibuID = @NaibuID ")
        strSql.Append("AND ( ")
        strSql.Append("KariKamokuNaibuID = @KamokuNaibuID ")
        strSql.Append("OR ")
        strSql.Append("KashiKamokuNaibuID = @KamokuNaibuID ) ")

        'パラメータコレクションに追加(WHERE句条件)
        prmc.Add("@JimushoID", jimushoID)
        prmc.Add("@NaibuID", naibuID)
        prmc.Add("@KamokuNaibuID", kamokuNaibuID)

        If con Is Nothing Then
            Return ExecScalar(strSql.ToString(), prmc, dataVersion)
        Else
            Return ExecScalar(con, trans, strSql.ToString(), prmc, dataVersion)
        End If

    End Function

    ''' <summary>
    ''' Deletes all detail rows with this JishoID for the given office and NaibuID, and returns
    ''' whatever ExecDelete gives back. A JishoID with no rows deletes nothing.
    ''' </summary>
    Public Overloads Function DeleteInfoFw2JishoID( _
    ByVal jimushoID As String, _
    ByVal naibuID As Integer, _
    ByVal jishoID As Integer, _
    Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
    Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
    Optional ByVal dataVersion As Integer = 0) _
    As Integer

        Dim prmc As New DacBase.ParameterCollection
        prmc.Add("@JimushoID", jimushoID)
        prmc.Add("@NaibuID", naibuID)
        prmc.Add("@JishoID", jishoID)

        Dim strSQL As String = _
            "DELETE FROM M_ZaiShiwakeJishoMeisai " & _
            "      WHERE JimushoID = @JimushoID " & _
            "        AND NaibuID = @NaibuID " & _
            "        AND JishoID = @JishoID"

        If con Is Nothing Then
            Return Me.ExecDelete(strSQL, prmc, dataVersion)

        Else
            Return Me.ExecDelete(con, trans, strSQL, prmc, dataVersion)

        End If
    End Function

    ''' <summary>
    ''' Runs one UPDATE for each checked row. Rows whose IsCheck is False are skipped entirely, and
    ''' an empty dataset issues no SQL at all. Each UPDATE touches at most the one detail row named
    ''' by its JishoID and MeisaiID.
    ''' </summary>
    Sub UpdateInfoFw2Chikan(ByVal userContext As Framework.Data.UserContextData _
        , ByVal shiwakeJishoZeiritsuChikanData As ZaiFw2ShiwakeJishoZeiritsuChikanData _
        , ByVal beforeZeiritsuKbn As String, ByVal afterZeiritsuKbn As String, ByVal isKingakuChange As Boolean _
        , Optional ByVal con As SqlClient.SqlConnection = Nothing _
        , Optional ByVal trans As SqlClient.SqlTransaction = Nothing _
        , Optional ByVal dataVersion As Integer = 0)

        Dim rowAffect As Integer = 0
        ' The collection is built once and reused across the loop. The fixed values are bound
        ' here, while @AfterKingaku, @JishoID and @MeisaiID are added without values and refilled
        ' for each row.
        Dim prmc As New DacBase.ParameterCollection
        prmc.Add("@BeforeZeiritsuKbn", beforeZeiritsuKbn)
        prmc.Add("@AfterZeiritsuKbn", afterZeiritsuKbn)
        prmc.Add("@IsKingakuChange", isKingakuChange)
        prmc.Add("@JimushoID", userContext.JimushoID)
        prmc.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        prmc.Add("@AfterKingaku")

        prmc.Add("@KariukeNaibuID", shiwakeJishoZeiritsuChikanData.KariukeNaibuID)
        prmc.Add("@KaribaraiNaibuID", shiwakeJishoZeiritsuChikanData.KaribaraiNaibuID)
        prmc.Add("@JishoID")
        prmc.Add("@MeisaiID")
        prmc.Add("@LastUpdateUserID", userContext.User.UserID)
        ' Now is read once, so every row updated in this call gets the same LastUpdateTime.
        prmc.Add("@LastUpdateTime", Now)

        '仕訳帳税率置換データの分だけ繰りかえし更新
        For Each row As CZaiShiwakeJishoZeiritsuChikanData.C_ZaiShiwakeJishoZeiritsuChikanRow In shiwakeJishoZeiritsuChikanData.ShiwakeJishoZeiritsuChikanDs.C_ZaiShiwakeJishoZeiritsuChikan.Rows
            If row.IsCheck Then
                ' NAfterKingaku is bound even when isKingakuChange is False; in that case the SQL
                ' keeps the existing Kingaku instead.
                prmc.Items("@AfterKingaku").Value = row.NAfterKingaku
                prmc.Items("@JishoID").Value = row.JishoID
                prmc.Items("@MeisaiID").Value = row.MeisaiID
                ' The inner query computes the new values for the one row. A side whose
                ' ZeiritsuKbn equals beforeZeiritsuKbn becomes afterZeiritsuKbn, with one
                ' exception: if the M_ZaiZeiritsu row for afterZeiritsuKbn has Zeiritsu below 8 or
                ' IsReducedTax 1, and that side's KazeiKbn is one of the listed codes, the side
                ' keeps its value. For example, with a target Zeiritsu of 10 and IsReducedTax 0, a
                ' Kari side equal to beforeZeiritsuKbn always takes afterZeiritsuKbn. Because of
                ' the INNER JOIN, if this office has no M_ZaiZeiritsu row for afterZeiritsuKbn,
                ' nothing is updated.
                Dim sql As String = "UPDATE M_ZaiShiwakeJishoMeisai SET " & _
                "	 KariZeiritsuKbn  = T.KariZeiritsuKbn," & _
                "	 KashiZeiritsuKbn = T.KashiZeiritsuKbn," & _
                "	 Kingaku          = T.Kingaku," & _
                "    LastUpdateUserID = @LastUpdateUserID," & _
                "    LastUpdateTime   = @LastUpdateTime   " & _
                "FROM ( " & _
                "	SELECT " & _
                "		T0.JimushoID, T0.NaibuID, T0.JishoID, T0.MeisaiID, " & _
                "		CASE WHEN T0.KariZeiritsuKbn = @BeforeZeiritsuKbn " & _
                "			 THEN CASE WHEN (T1.Zeiritsu < 8 OR T1.IsReducedTax = 1) AND T0.KariKazeiKbn IN(42,43,44,52,53,54,62,63,64) " & _
                "					   THEN T0.KariZeiritsuKbn " & _
                "					   ELSE @AfterZeiritsuKbn END " & _
                "			 ELSE T0.KariZeiritsuKbn END AS KariZeiritsuKbn, " & _
                "		CASE WHEN T0.KashiZeiritsuKbn = @BeforeZeiritsuKbn " & _
                "			 THEN CASE WHEN (T1.Zeiritsu < 8 OR T1.IsReducedTax = 1) AND T0.KashiKazeiKbn IN(42,43,44,52,53,54,62,63,64) " & _
                "					   THEN T0.KashiZeiritsuKbn " & _
                "					   ELSE @AfterZeiritsuKbn END " & _
                "			 ELSE T0.KashiZeiritsuKbn END AS KashiZeiritsuKbn, " & _
                "		CASE WHEN @IsKingakuChange = 1 THEN @AfterKingaku ELSE T0.Kingaku END AS Kingaku " & _
                "	FROM M_ZaiShiwakeJishoMeisai AS T0 " & _
                "	INNER JOIN M_ZaiZeiritsu AS T1 ON " & _
                "	  T1.JimushoID = @JimushoID AND " & _
                "	  T1.ZeiritsuKbn = @AfterZeiritsuKbn " & _
                "	WHERE " & _
                "	  T0.JimushoID = @JimushoID AND " & _
                "	  T0.NaibuID   = @NaibuID AND " & _
                "	  T0.JishoID   = @JishoID AND " & _
                "	  T0.MeisaiID  = @MeisaiID  " & _
                " ) AS T WHERE  " & _
                " [M_ZaiShiwakeJishoMeisai].JimushoID = T.JimushoID AND  " & _
                " [M_ZaiShiwakeJishoMeisai].NaibuID   = T.NaibuID AND  " & _
                " [M_ZaiShiwakeJishoMeisai].JishoID   = T.JishoID AND  " & _
                " [M_ZaiShiwakeJishoMeisai].MeisaiID  = T.MeisaiID AND  " & _
                " ('0' IN (T.KariZeiritsuKbn, T.KashiZeiritsuKbn) OR   " & _
                " T.KariZeiritsuKbn=T.KashiZeiritsuKbn);"

                ' The outer WHERE writes the computed values only when one side's result is '0' or
                ' both sides end up equal. Suppose Kari becomes afterZeiritsuKbn while Kashi keeps
                ' a different value that is not '0'. Then the row is left untouched, and its
                ' amount is not changed either.
                If con Is Nothing Then
                    rowAffect = MyBase.ExecUpdate(sql, prmc, dataVersion)
                Else
                    rowAffect = MyBase.ExecUpdate(con, trans, sql, prmc, dataVersion)
                End If
            End If
        Next
    End Sub

End Class
