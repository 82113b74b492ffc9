' Reads and deletes rows of M_ZaiZeiritsu, and passes inserts and updates on to ZaiDacBase. The
' interface-bound SelectInfo joins each M_ZaiZeiritsu row for a JimushoID with its
' M_ZaiZeiritsuCustomInfo row for the given NaibuID. It also joins the set of ZeiritsuKbn values
' used in M_ZaiShiwakeDenpyo, and derives ZeiritsuInputNo, DisplayKbn and SelectDisplayKbn. The
' other selects read M_ZaiZeiritsu as stored. All selects fill the case-sensitive dataset from
' GetZaiZeiritsuSet, and every select and delete picks its Exec overload by whether a connection
' was passed.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Base
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports System.Data
Imports System.Data.SqlClient

Public Class ZaiZeiritsuDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

#Region "定数"

#End Region

    ''' <summary>
    ''' データセット識別子
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            Return "ZaiZeiritsuData"
        End Get
    End Property

    '-----------------------------------------------------------------------
    ' SelectInfo（主キーでの取得）
    '-----------------------------------------------------------------------
    ''' <summary>
    ''' 情報の取得
    ''' </summary>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, _
                                         ByVal NaibuID As Integer, _
                                         Optional ByVal con As SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0 _
                                         ) As DataSet Implements ZaiDacInterface.SelectInfo

        ' A StringBuilder collects the longer query. The parameters are bound separately below by
        ' name.
        Dim sql As New Text.StringBuilder
        Dim param As New DacBase.ParameterCollection

        ' SQL文の作成
        sql.Append("select t0.JimushoID,t0.ZeiritsuTekiyoKikanFrom,t0.ZeiritsuTekiyoKikanTo,t0.ZeiritsuKbn,")
        sql.Append("       t0.Zeiritsu,t0.ZeiritsuName,")
        sql.Append("       t0.IsReducedTax, t0.NationalTexRate, ")
        ' ZeiritsuInputNo falls back to the rate's own ZeiritsuKbn when no custom row matched. For
        ' example, with no t1 row and ZeiritsuKbn '3', ZeiritsuInputNo is '3'.
        sql.Append("       isnull(t1.ZeiritsuInputNo,t0.ZeiritsuKbn) as ZeiritsuInputNo,")
        ' DisplayKbn defaults to 1 when the left join found no custom row.
        sql.Append("       isnull(t1.DisplayKbn,1) as DisplayKbn, ")
        ' SelectDisplayKbn is 1 whenever the rate's ZeiritsuKbn appears in t2; otherwise it takes
        ' the defaulted DisplayKbn. For example, a rate with custom DisplayKbn 0 that is used in
        ' M_ZaiShiwakeDenpyo gets DisplayKbn 0 but SelectDisplayKbn 1.
        sql.Append("       case when t2.zeiritsuKbn is null then isnull(t1.DisplayKbn,1) else 1 end as SelectDisplayKbn ")
        sql.Append("from M_ZaiZeiritsu as t0 ")
        ' Left outer join keeps every M_ZaiZeiritsu row even without a custom row; the missing t1
        ' columns come through as NULL and are defaulted above.
        sql.Append("left outer join M_ZaiZeiritsuCustomInfo as t1 on ")
        ' The custom row must match the same JimushoID, the @NaibuID argument, and the full From,
        ' To and ZeiritsuKbn of the rate row.
        sql.Append("    t1.JimushoID=t0.JimushoID and t1.NaibuID=@NaibuID and ")
        sql.Append("    t1.ZeiritsuTekiyoKikanFrom=t0.ZeiritsuTekiyoKikanFrom and ")
        sql.Append("    t1.ZeiritsuTekiyoKikanTo=t0.ZeiritsuTekiyoKikanTo and ")
        sql.Append("    t1.ZeiritsuKbn=t0.ZeiritsuKbn ")
        sql.Append("left outer join (")
        ' The outer DISTINCT collapses codes that appear in both KariZeiritsuKbn and
        ' kashizeiritsuKbn after UNION ALL. Each code therefore matches a t0 row at most once, and
        ' the join adds no duplicate rate rows.
        sql.Append("    select distinct * from (")
        sql.Append("        select distinct KariZeiritsuKbn as ZeiritsuKbn from M_ZaiShiwakeDenpyo ")
        ' Only journal rows for the same JimushoID and NaibuID count toward t2.
        sql.Append("        where JimushoID=@JimushoID and Naibuid=@NaibuID ")
        sql.Append("    union all ")
        sql.Append("        select distinct kashizeiritsuKbn as ZeiritsuKbn from M_ZaiShiwakeDenpyo ")
        sql.Append("        where JimushoID=@JimushoID and Naibuid=@NaibuID ) as t) as t2 on ")
        sql.Append("	t2.ZeiritsuKbn = t0.ZeiritsuKbn ")
        ' Rate rows come only from the requested JimushoID.
        sql.Append("where t0.JimushoID=@JimushoID ")
        ' Orders by the effective input number, so custom numbering wins over ZeiritsuKbn where a
        ' t1 row exists.
        sql.Append("order by isnull(t1.ZeiritsuInputNo,t0.ZeiritsuKbn)  ")


        ' パラメータの設定
        param.Add("@JimushoID", JimushoID)
        ' @JimushoID is used in the outer WHERE and in both halves of the union. @NaibuID is used
        ' in the t1 join and the union, so one binding of each serves every occurrence.
        param.Add("@NaibuID", NaibuID)

        ' SQLを実行
        If (con Is Nothing) Then
            ' Without con the transaction argument is dropped. With con, trans is forwarded as
            ' given.
            Return ExecSelect(sql.ToString, param, New DacBase.GetDataSet(AddressOf GetZaiZeiritsuSet), DataVersion)
        Else
            Return ExecSelect(con, trans, sql.ToString, param, New DacBase.GetDataSet(AddressOf GetZaiZeiritsuSet), DataVersion)
        End If

    End Function
    '-----------------------------------------------------------------------
    ' SelectInfo（主キーでの取得）
    '-----------------------------------------------------------------------
    ''' <summary>
    ''' 情報の取得
    ''' </summary>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, _
                                         Optional ByVal con As SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0 _
                                         ) As DataSet

        ' Not bound to the interface. It returns the raw M_ZaiZeiritsu rows for a JimushoID, with
        ' none of the custom or usage columns the interface overload adds.
        Dim param As New DacBase.ParameterCollection
        Dim sql As String = ""

        ' SQL文の作成
        sql += "SELECT * "
        sql += "FROM M_ZaiZeiritsu "
        sql += "where JimushoID = @JimushoID "
        ' Every row shares the JimushoID in the filter, so this ordering leaves the order within
        ' the result to the server.
        sql += "ORDER BY "
        sql += "JimushoID"

        ' パラメータの設定
        param.Add("@JimushoID", JimushoID)

        ' SQLを実行
        If (con Is Nothing) Then
            Return ExecSelect(sql, param, New DacBase.GetDataSet(AddressOf GetZaiZeiritsuSet), DataVersion)
        Else
            Return ExecSelect(con, trans, sql, param, New DacBase.GetDataSet(AddressOf GetZaiZeiritsuSet), DataVersion)
        End If

    End Function

    '-----------------------------------------------------------------------
    ' SelectInfo（主キーでの取得）
    '-----------------------------------------------------------------------
    ''' <summary>
    ''' 情報の取得
    ''' </summary>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, _
                                         ByVal ZeiritsuTekiyoKikanFrom As Date, _
                                         ByVal ZeiritsuTekiyoKikanTo As Date, _
                                         ByVal ZeiritsuKbn As String, _
                                         Optional ByVal con As SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0 _
                                         ) As DataSet

        ' Pins JimushoID, both period dates and ZeiritsuKbn by equality. The dates are compared
        ' exactly, so a time part on either side must match too.
        Dim param As New DacBase.ParameterCollection
        Dim sql As String = ""

        ' SQL文の作成
        sql += "SELECT * "
        sql += "FROM M_ZaiZeiritsu "
        sql += "where JimushoID = @JimushoID "
        sql += "AND "
        sql += "ZeiritsuTekiyoKikanFrom = @ZeiritsuTekiyoKikanFrom "
        sql += "AND "
        sql += "ZeiritsuTekiyoKikanTo = @ZeiritsuTekiyoKikanTo "
        sql += "AND "
        sql += "ZeiritsuKbn = @ZeiritsuKbn "
        sql += "ORDER BY "
        sql += "JimushoID, "
        sql += "ZeiritsuTekiyoKikanFrom, "
        sql += "ZeiritsuTekiyoKikanTo, "
        sql += "ZeiritsuKbn"

        ' パラメータの設定
        param.Add("@JimushoID", JimushoID)
        ' The From and To dates are passed as Date values rather than formatted text.
        param.Add("@ZeiritsuTekiyoKikanFrom", ZeiritsuTekiyoKikanFrom)
        param.Add("@ZeiritsuTekiyoKikanTo", ZeiritsuTekiyoKikanTo)
        param.Add("@ZeiritsuKbn", ZeiritsuKbn)

        ' SQLを実行
        If (con Is Nothing) Then
            Return ExecSelect(sql, param, New DacBase.GetDataSet(AddressOf GetZaiZeiritsuSet), DataVersion)
        Else
            Return ExecSelect(con, trans, sql, param, New DacBase.GetDataSet(AddressOf GetZaiZeiritsuSet), DataVersion)
        End If

    End Function

    '-----------------------------------------------------------------------
    ' データセットの取得
    '-----------------------------------------------------------------------
    ''' <summary>
    ''' データセットの取得
    ''' </summary>
    Private Function GetZaiZeiritsuSet() As DataSet

        ' Invoked through the GetDataSet delegate by all three selects. Each call gets a new
        ' instance, so the joined columns of the interface overload land in the same typed dataset
        ' as the plain reads.
        Dim ds As New ZaiZeiritsuData
        ' String comparisons inside the dataset distinguish case, so 'a' and 'A' are kept apart by
        ' Select, filters and constraints.
        ds.CaseSensitive = True

        Return ds

    End Function

    '-----------------------------------------------------------------------
    ' InsertInfo
    '-----------------------------------------------------------------------
    ''' <summary>
    ''' 情報の登録
    ''' </summary>
    ''' <param name="ds">対象のデータセット</param>
    ''' <param name="con">使用するコネクション（Nothingの場合は内部でコネクション生成）</param>
    ''' <param name="trans">使用するトランザクション（Nothingの場合はトランザクション無し）</param>
    ''' <param name="DataVersion">データバージョン(0(現在),1(問い合わせ分),...)</param>
    ''' <returns>影響を受けたテーブルの行数</returns>
    Overrides Overloads Function InsertInfo(ByVal ds As DataSet, _
                                            Optional ByVal con As SqlConnection = Nothing, _
                                            Optional ByVal trans As SqlTransaction = Nothing, _
                                            Optional ByVal DataVersion As Integer = 0, _
                                            Optional ByVal UserID As String = "" _
                                            ) As Integer Implements ZaiDacInterface.InsertInfo
        ' Binds ZaiDacBase.InsertInfo to ZaiDacInterface.InsertInfo without adding behaviour.
        Return MyBase.InsertInfo(ds, con, trans, DataVersion, UserID)
    End Function

    '-----------------------------------------------------------------------
    ' UpdateInfo
    '-----------------------------------------------------------------------
    ''' <summary>
    ''' 情報の更新
    ''' </summary>
    ''' <param name="ds">対象のデータセット</param>
    ''' <param name="con">使用するコネクション（Nothingの場合は内部でコネクション生成）</param>
    ''' <param name="trans">使用するトランザクション（Nothingの場合はトランザクション無し）</param>
    ''' <param name="DataVersion">データバージョン(0(現在),1(問い合わせ分),...)</param>
    ''' <returns>影響を受けたテーブルの行数</returns>
    Overrides Overloads Function UpdateInfo(ByVal ds As DataSet, _
                                            Optional ByVal con As SqlConnection = Nothing, _
                                            Optional ByVal trans As SqlTransaction = Nothing, _
                                            Optional ByVal DataVersion As Integer = 0, _
                                            Optional ByVal UserID As String = "" _
                                            ) As Integer Implements ZaiDacInterface.UpdateInfo

        ' Binds ZaiDacBase.UpdateInfo to ZaiDacInterface.UpdateInfo the same way.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function


    '-----------------------------------------------------------------------
    ' DeleteInfo（主キーの指定なし）
    '-----------------------------------------------------------------------
    ''' <summary>
    ''' 情報の削除
    ''' </summary>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, _
                                         ByVal NaibuID As Integer, _
                                         Optional ByVal con As SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0 _
                                         ) As Integer Implements ZaiDacInterface.DeleteInfo

        ' parameter and sql
        Dim param As New DacBase.ParameterCollection
        ' Removes every M_ZaiZeiritsu row for the JimushoID in one statement.
        ' M_ZaiZeiritsuCustomInfo is not touched here.
        Dim sql As String = ""

        ' SQL文の作成
        sql += "DELETE FROM M_ZaiZeiritsu "
        sql += "WHERE (JimushoID = @JimushoID) "

        ' パラメータの設定
        param.Add("@JimushoID", JimushoID)

        ' SQLを実行
        If (con Is Nothing) Then
            ' trans is passed only alongside a connection, letting the delete share the caller's
            ' transaction.
            Return ExecDelete(sql, param, DataVersion)
        Else
            Return ExecDelete(con, trans, sql, param, DataVersion)
        End If

    End Function

    '-----------------------------------------------------------------------
    ' DeleteInfo（主キー指定）
    '-----------------------------------------------------------------------
    ''' <summary>
    ''' 情報の削除
    ''' </summary>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, _
                                         ByVal ZeiritsuTekiyoKikanFrom As Date, _
                                         ByVal ZeiritsuTekiyoKikanTo As Date, _
                                         ByVal ZeiritsuKbn As String, _
                                         Optional ByVal con As SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0 _
                                         ) As Integer

        ' parameter and sql
        Dim param As New DacBase.ParameterCollection
        ' Removes only the rate row whose JimushoID, From, To and ZeiritsuKbn all match, with the
        ' same exact date comparison as the matching select.
        Dim sql As String = ""

        ' SQL文の作成
        sql += "DELETE FROM M_ZaiZeiritsu "
        sql += "WHERE (JimushoID = @JimushoID) "
        sql += "AND "
        sql += "(ZeiritsuTekiyoKikanFrom = @ZeiritsuTekiyoKikanFrom) "
        sql += "AND "
        sql += "(ZeiritsuTekiyoKikanTo = @ZeiritsuTekiyoKikanTo) "
        sql += "AND "
        sql += "(ZeiritsuKbn = @ZeiritsuKbn)"

        ' パラメータの設定
        param.Add("@JimushoID", JimushoID)
        ' These names must match the placeholders in the DELETE text above.
        param.Add("@ZeiritsuTekiyoKikanFrom", ZeiritsuTekiyoKikanFrom)
        param.Add("@ZeiritsuTekiyoKikanTo", ZeiritsuTekiyoKikanTo)
        param.Add("@ZeiritsuKbn", ZeiritsuKbn)

        ' SQLを実行
        If (con Is Nothing) Then
            ' Without con, trans is not passed on to ExecDelete.
            Return ExecDelete(sql, param, DataVersion)
        Else
            Return ExecDelete(con, trans, sql, param, DataVersion)
        End If

    End Function

End Class
