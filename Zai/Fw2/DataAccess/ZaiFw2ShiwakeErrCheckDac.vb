' Counts rows of M_ZaiShiwakeErrCheck that reference a given department, an account/sub-account
' pair or an account, always within one JimushoID and NaibuID. Each method builds a fixed COUNT(*)
' query and binds its values as parameters. It then hands the query to ExecScalar from the base
' class. A result of zero means no row refers to the value; any larger number is how many rows do.
' The optional connection and transaction decide which ExecScalar overload runs, so callers can
' run the check inside work they already have open.
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

''' <summary>
''' M_ZaiShiwakeErrCheckテーブルアクセスクラス
''' </summary>
<ClassVersion("1.0.0")> _
Public Class ZaiFw2ShiwakeErrCheckDac
    Inherits ZaiShiwakeErrCheckDac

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

        ' Only an exact match on either endpoint column counts. With BumonNaibuIDFrom 10 and
        ' BumonNaibuIDTo 20, an ID of 10 or 20 is counted but 15 is not.
        strSql.Append("SELECT COUNT(*) ")
        strSql.Append("FROM M_ZaiShiwakeErrCheck ")
        strSql.Append("WHERE JimushoID = @JimushoID ")
        strSql.Append("AND ")
        strSql.Append("NaibuID = @NaibuID ")
        strSql.Append("AND ( ")
        strSql.Append("BumonNaibuIDFrom = @BumonNaibuIDFrom ")
        strSql.Append("OR BumonNaibuIDTo = @BumonNaibuIDTo )")

        'パラメータコレクションに追加(WHERE句条件)
        prmc.Add("@JimushoID", jimushoID)
        prmc.Add("@NaibuID", naibuID)
        ' The same department ID is bound under two names because the query compares it against
        ' both the From column and the To column.
        prmc.Add("@BumonNaibuIDFrom", bumonNaibuID)
        prmc.Add("@BumonNaibuIDTo", bumonNaibuID)

        ' With no connection, the overload without one is called and dataVersion is passed through
        ' unchanged. Given a connection, trans goes with it even when it is Nothing.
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

        ' The account and sub-account must match together on the same endpoint. A row with
        ' KariKamokuNaibuIDFrom 5 and KariHojoNaibuIDFrom 2 counts for (5, 2) but not for (5, 3),
        ' unless another of the four endpoint pairs matches.
        strSql.Append("SELECT COUNT(*) ")
        strSql.Append("FROM M_ZaiShiwakeErrCheck ")
        strSql.Append("WHERE JimushoID = @JimushoID ")
        strSql.Append("AND ")
        strSql.Append("NaibuID = @NaibuID ")
        strSql.Append("AND ( ")
        strSql.Append("(KariKamokuNaibuIDFrom = @KamokuNaibuID ")
        strSql.Append("AND KariHojoNaibuIDFrom = @HojoNaibuID) ")
        strSql.Append("OR ")
        strSql.Append("(KariKamokuNaibuIDTo = @KamokuNaibuID ")
        strSql.Append("AND KariHojoNaibuIDTo = @HojoNaibuID) ")
        strSql.Append("OR ")
        strSql.Append("(KashiKamokuNaibuIDFrom = @KamokuNaibuID ")
        strSql.Append("AND KashiHojoNaibuIDFrom = @HojoNaibuID) ")
        strSql.Append("OR ")
        strSql.Append("(KashiKamokuNaibuIDTo = @KamokuNaibuID ")
        strSql.Append("AND KashiHojoNaibuIDTo = @HojoNaibuID))")

        'パラメータコレクションに追加(WHERE句条件)
        prmc.Add("@JimushoID", jimushoID)
        prmc.Add("@NaibuID", naibuID)
        ' Each parameter is bound once and reused by all four pair comparisons.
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
    Public Function SelectInfoFw2ErrCheck( _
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

        ' The sub-account plays no part here: a row counts when the account equals any of the four
        ' Kari/Kashi From/To columns.
        strSql.Append("SELECT COUNT(*) ")
        strSql.Append("FROM M_ZaiShiwakeErrCheck ")
        strSql.Append("WHERE JimushoID = @JimushoID ")
        strSql.Append("AND ")
        strSql.Append("NaibuID = @NaibuID ")
        strSql.Append("AND ( ")
        strSql.Append("KariKamokuNaibuIDFrom = @KamokuNaibuID ")
        strSql.Append("OR ")
        strSql.Append("KariKamokuNaibuIDTo = @KamokuNaibuID ")
        strSql.Append("OR ")
        strSql.Append("KashiKamokuNaibuIDFrom = @KamokuNaibuID ")
        strSql.Append("OR ")
        strSql.Append("KashiKamokuNaibuIDTo = @KamokuNaibuID ) ")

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

End Class
