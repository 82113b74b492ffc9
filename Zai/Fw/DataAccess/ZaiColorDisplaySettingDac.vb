' Reads, deletes and writes M_ZaiColorDisplaySetting rows keyed by JimushoID and NaibuID, handing
' SQL text and a parameter collection to the ZaiDacBase Exec helpers. The constructor builds one
' insert-or-update template whose SET list is left as a {0} placeholder. UpdateColorData and
' UpdateKeigenZeiColorData each fill that placeholder with their own column group, so an existing
' row has only that group changed, while a missing row is inserted with every column. Each query
' method takes an optional connection and transaction and picks the matching overload of the base
' helper. Dataset-based insert and update go unchanged to the base class.
Imports Jalnorex.Ixvorio.Framework.DataAccess

Public Class ZaiColorDisplaySettingDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

    ''' <summary>登録・更新クエリー</summary>
    Private ReadOnly InsertOrUpdateString As String

    ''' <summary>
    ''' Builds the shared insert-or-update batch once per instance. The IF EXISTS test looks for a
    ''' row with the same JimushoID and NaibuID. When one exists, the UPDATE runs with whatever SET
    ''' list a caller substitutes for {0}. Otherwise the INSERT runs, and it always names all
    ''' fifteen parameters. For that reason every caller must add all fifteen, even those whose
    ''' columns it does not update.
    ''' </summary>
    Public Sub New()
        InsertOrUpdateString = " if exists(select * from M_ZaiColorDisplaySetting WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID)"
        InsertOrUpdateString += " " & vbTab & "UPDATE M_ZaiColorDisplaySetting"
        InsertOrUpdateString += "      SET {0}"
        InsertOrUpdateString += "    WHERE JimushoID = @JimushoID"
        InsertOrUpdateString += "      AND NaibuID = @NaibuID"
        InsertOrUpdateString += " else"
        InsertOrUpdateString += "     INSERT INTO M_ZaiColorDisplaySetting "
        InsertOrUpdateString += "        (JimushoID, NaibuID, InputKbn, ZeiritsuKbn, KazeiKbnFrom, KazeiKbnTo, SeikyuKbn, "
        InsertOrUpdateString += "         BackColorRed, BackColorGreen, BackColorBlue, KeigenZeiColorDisplayKbn, "
        InsertOrUpdateString += "         KeigenZeiBackColorRed, KeigenZeiBackColorGreen, KeigenZeiBackColorBlue, "
        InsertOrUpdateString += "         LastUpdateUserID, LastUpdateTime) "
        InsertOrUpdateString += "        VALUES "
        InsertOrUpdateString += "        (@JimushoID, @NaibuID, @InputKbn, @ZeiritsuKbn, @KazeiKbnFrom, @KazeiKbnTo, @SeikyuKbn, "
        InsertOrUpdateString += "         @BackColorRed, @BackColorGreen, @BackColorBlue, @KeigenZeiColorDisplayKbn, "
        InsertOrUpdateString += "         @KeigenZeiBackColorRed, @KeigenZeiBackColorGreen, @KeigenZeiBackColorBlue, "
        ' getdate() stamps LastUpdateTime with the database server's clock, so no time parameter
        ' is passed for it.
        InsertOrUpdateString += "         @LastUpdateUserID, getdate()) "
    End Sub

    ''' <summary>
    ''' データセットのタイプ名
    ''' </summary>
    ReadOnly Property TypeDataSetId As String Implements ZaiDacInterface.TypeDataSetID
        Get
            ' Equals the name of the typed dataset class that GetZaiColorDisplaySettingData
            ' creates.
            Return "ZaiColorDisplaySettingData"
        End Get
    End Property

    ''' <summary>
    ''' データセットの作成
    ''' </summary>
    Function SelectInfo(JimushoID As String, NaibuID As Integer, Optional con As SqlClient.SqlConnection = Nothing, Optional trans As SqlClient.SqlTransaction = Nothing, Optional DataVersion As Integer = 0) As DataSet Implements ZaiDacInterface.SelectInfo
        Dim Params As New DacBase.ParameterCollection

        Dim sql As String = ""

        ' Returns every column of the rows that match both keys.
        sql += "SELECT * FROM M_ZaiColorDisplaySetting "
        sql += " WHERE JimushoID = @JimushoID "
        sql += "   AND NaibuID = @NaibuID "

        Params.Add("@JimushoID", JimushoID)
        Params.Add("@NaibuID", NaibuID)

        ' Without a connection, the helper overload that takes no connection or transaction is
        ' used. Otherwise the caller's connection and transaction are passed through unchanged.
        If con Is Nothing Then
            ' GetZaiColorDisplaySettingData is passed as a delegate, so the result comes back in a
            ' fresh typed ZaiColorDisplaySettingData rather than a plain DataSet.
            Return ExecSelect(sql, Params, AddressOf GetZaiColorDisplaySettingData, DataVersion)
        Else
            Return ExecSelect(con, trans, sql, Params, AddressOf GetZaiColorDisplaySettingData, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' 色表示設定用データセット取得
    ''' </summary>
    Private Function GetZaiColorDisplaySettingData() As Data.ZaiColorDisplaySettingData
        Dim ds As New Data.ZaiColorDisplaySettingData

        ' Makes string comparisons in this dataset's tables, such as Select filters, treat upper
        ' and lower case as different.
        ds.CaseSensitive = True

        Return ds
    End Function

    ''' <summary>
    ''' データセットの登録
    ''' </summary>
    Overrides Function InsertInfo(ds As DataSet, Optional con As SqlClient.SqlConnection = Nothing, _
                                  Optional trans As SqlClient.SqlTransaction = Nothing, _
                                  Optional DataVersion As Integer = 0, _
                                  Optional UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo

        ' Adds nothing to the base behaviour; it exists to bind the base method to
        ' ZaiDacInterface.InsertInfo.
        Return MyBase.InsertInfo(ds, con, trans, DataVersion, UserID)

    End Function

    ''' <summary>
    ''' データセットの更新
    ''' </summary>
    Overrides Function UpdateInfo(ds As DataSet, Optional con As SqlClient.SqlConnection = Nothing, _
                                  Optional trans As SqlClient.SqlTransaction = Nothing, _
                                  Optional DataVersion As Integer = 0, _
                                  Optional UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo

        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)

    End Function


    ''' <summary>
    ''' データの削除
    ''' </summary>
    Function DeleteInfo(JimushoID As String, _
                        NaibuID As Integer, _
                        Optional con As SqlClient.SqlConnection = Nothing, _
                        Optional trans As SqlClient.SqlTransaction = Nothing, _
                        Optional DataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo

        Dim Params As New DacBase.ParameterCollection

        Dim sql As String = ""

        ' Removes every row matching both keys and returns whatever ExecDelete returns.
        sql += "DELETE FROM M_ZaiColorDisplaySetting "
        sql += "WHERE JimushoID = @JimushoID "
        sql += "  AND NaibuID = @NaibuID "

        Params.Add("@JimushoID", JimushoID)
        Params.Add("@NaibuID", NaibuID)

        If con Is Nothing Then
            Return ExecDelete(sql, Params, DataVersion)
        Else
            Return ExecDelete(con, trans, sql, Params, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' データの更新(色付け)
    ''' </summary>
    ''' <param name="jimushoId">jimushoId</param>
    ''' <param name="naibuId">naibuId</param>
    ''' <param name="colorSearchShijiData">colorSearchShijiData</param>
    ''' <param name="userId">userId</param>
    ''' <param name="con">con</param>
    ''' <param name="trans">trans</param>
    ''' <param name="dataVersion">dataVersion</param>
    Public Sub UpdateColorData(jimushoId As String, naibuId As Integer, colorSearchShijiData As Data.ZaiFwColorSearchShijiData,
                               userId As String,
                               Optional con As SqlClient.SqlConnection = Nothing, Optional trans As SqlClient.SqlTransaction = Nothing,
                               Optional dataVersion As Integer = 0)

        Dim Params As New DacBase.ParameterCollection
        ' Newly constructed and never filled. Its reduced-rate fields supply the values for the
        ' INSERT branch only.
        Dim meisaiColorShiji As New Data.ZaiFwColorSearchShijiData
        ' The SET list covers only the ordinary coloring columns plus the audit columns. When the
        ' row already exists, the reduced-rate columns keep their stored values.
        Dim sql As String = " InputKbn = @InputKbn "
        sql += ", ZeiritsuKbn = @ZeiritsuKbn "
        sql += ", KazeiKbnFrom = @KazeiKbnFrom "
        sql += ", KazeiKbnTo = @KazeiKbnTo "
        sql += ", SeikyuKbn = @SeikyuKbn "
        sql += ", BackColorRed = @BackColorRed "
        sql += ", BackColorGreen = @BackColorGreen "
        sql += ", BackColorBlue = @BackColorBlue "
        sql += ", LastUpdateUserID = @LastUpdateUserID "
        sql += ", LastUpdateTime = getdate() "
        ' String.Format puts the SET list in place of {0}. The fragment contains no braces, so
        ' nothing else in the template is altered.
        sql = String.Format(InsertOrUpdateString, sql)

        Params.Add("@JimushoID", jimushoId)
        Params.Add("@NaibuID", naibuId)
        ' An empty or Nothing kbn string is stored as SQL NULL rather than as an empty string.
        Params.Add("@InputKbn", ReplaceEmptyToNull(colorSearchShijiData.ColorInputKbn))
        Params.Add("@ZeiritsuKbn", ReplaceEmptyToNull(colorSearchShijiData.ColorZeiritsuKbn))
        ' -1 marks "no value", so KazeiKbnFrom = -1 is sent as NULL, while 0 or 3 are sent as they
        ' are.
        Params.Add("@KazeiKbnFrom", ReplaceMinusToNull(colorSearchShijiData.ColorKazeiKbnFrom))
        Params.Add("@KazeiKbnTo", ReplaceMinusToNull(colorSearchShijiData.ColorKazeiKbnTo))
        Params.Add("@SeikyuKbn", ReplaceEmptyToNull(colorSearchShijiData.ColorSeikyuKbn))
        Params.Add("@BackColorRed", colorSearchShijiData.BackColorRed)
        Params.Add("@BackColorGreen", colorSearchShijiData.BackColorGreen)
        Params.Add("@BackColorBlue", colorSearchShijiData.BackColorBlue)
        ' These four values take effect only when no row exists and the INSERT runs. In that case
        ' they come from the empty instance, not from colorSearchShijiData.
        Params.Add("@KeigenZeiColorDisplayKbn", meisaiColorShiji.KeigenZeiColorDisplayKbn)
        Params.Add("@KeigenZeiBackColorRed", meisaiColorShiji.KeigenZeiBackColorRed)
        Params.Add("@KeigenZeiBackColorGreen", meisaiColorShiji.KeigenZeiBackColorGreen)
        Params.Add("@KeigenZeiBackColorBlue", meisaiColorShiji.KeigenZeiBackColorBlue)
        Params.Add("@LastUpdateUserID", userId)

        If con Is Nothing Then
            ' The same call runs whichever branch of the batch applies, and its return value is
            ' not used.
            ExecInsert(sql, Params, dataVersion)
        Else
            ExecInsert(con, trans, sql, Params, dataVersion)
        End If

    End Sub

    ''' <summary>
    ''' データの更新（軽減税率色付け）
    ''' </summary>
    ''' <param name="jimushoId">jimushoId</param>
    ''' <param name="naibuId">naibuId</param>
    ''' <param name="colorSearchShijiData">colorSearchShijiData</param>
    ''' <param name="userId">userId</param>
    ''' <param name="con">con</param>
    ''' <param name="trans">trans</param>
    ''' <param name="dataVersion">dataVersion</param>
    Public Sub UpdateKeigenZeiColorData(jimushoId As String, naibuId As Integer, colorSearchShijiData As Data.ZaiFwColorSearchShijiData,
                               userId As String,
                               Optional con As SqlClient.SqlConnection = Nothing, Optional trans As SqlClient.SqlTransaction = Nothing,
                               Optional dataVersion As Integer = 0)

        Dim Params As New DacBase.ParameterCollection
        ' Plays the mirror role of meisaiColorShiji in UpdateColorData: it feeds the ordinary
        ' coloring columns, which only the INSERT branch writes.
        Dim meisaiColorShiji As New Data.ZaiFwColorSearchShijiData
        ' The SET list touches only the reduced-rate display columns and the audit columns, so an
        ' existing row keeps its ordinary coloring settings.
        Dim sql As String = " KeigenZeiColorDisplayKbn = @KeigenZeiColorDisplayKbn "
        sql += ", KeigenZeiBackColorRed = @KeigenZeiBackColorRed "
        sql += ", KeigenZeiBackColorGreen = @KeigenZeiBackColorGreen "
        sql += ", KeigenZeiBackColorBlue = @KeigenZeiBackColorBlue "
        sql += ", LastUpdateUserID = @LastUpdateUserID "
        sql += ", LastUpdateTime = getdate() "
        sql = String.Format(InsertOrUpdateString, sql)

        Params.Add("@JimushoID", jimushoId)
        Params.Add("@NaibuID", naibuId)
        ' The unused ordinary-column values go through the same empty-to-NULL and -1-to-NULL
        ' conversions, so a new row gets consistent NULLs where the fresh instance holds empty
        ' strings or -1.
        Params.Add("@InputKbn", ReplaceEmptyToNull(meisaiColorShiji.ColorInputKbn))
        Params.Add("@ZeiritsuKbn", ReplaceEmptyToNull(meisaiColorShiji.ColorZeiritsuKbn))
        Params.Add("@KazeiKbnFrom", ReplaceMinusToNull(meisaiColorShiji.ColorKazeiKbnFrom))
        Params.Add("@KazeiKbnTo", ReplaceMinusToNull(meisaiColorShiji.ColorKazeiKbnTo))
        Params.Add("@SeikyuKbn", ReplaceEmptyToNull(meisaiColorShiji.ColorSeikyuKbn))
        Params.Add("@BackColorRed", meisaiColorShiji.BackColorRed)
        Params.Add("@BackColorGreen", meisaiColorShiji.BackColorGreen)
        Params.Add("@BackColorBlue", meisaiColorShiji.BackColorBlue)
        ' Only these reduced-rate values, together with the keys and user ID, come from the
        ' caller's data.
        Params.Add("@KeigenZeiColorDisplayKbn", colorSearchShijiData.KeigenZeiColorDisplayKbn)
        Params.Add("@KeigenZeiBackColorRed", colorSearchShijiData.KeigenZeiBackColorRed)
        Params.Add("@KeigenZeiBackColorGreen", colorSearchShijiData.KeigenZeiBackColorGreen)
        Params.Add("@KeigenZeiBackColorBlue", colorSearchShijiData.KeigenZeiBackColorBlue)
        Params.Add("@LastUpdateUserID", userId)

        If con Is Nothing Then
            ExecInsert(sql, Params, dataVersion)
        Else
            ExecInsert(con, trans, sql, Params, dataVersion)
        End If

    End Sub

    ''' <summary>
    ''' Maps Nothing and "" to DBNull.Value so that the parameter writes SQL NULL. Any other string,
    ''' including one of only spaces, is returned unchanged.
    ''' </summary>
    Private Function ReplaceEmptyToNull(value As String) As Object
        If String.IsNullOrEmpty(value) Then
            Return DBNull.Value
        Else
            Return value
        End If
    End Function

    ''' <summary>
    ''' Only exactly -1 becomes DBNull.Value. Every other integer, including 0 and other negatives,
    ''' is returned boxed as it is.
    ''' </summary>
    Private Function ReplaceMinusToNull(value As Integer) As Object
        If value = -1 Then
            Return DBNull.Value
        Else
            Return value
        End If
    End Function

End Class
