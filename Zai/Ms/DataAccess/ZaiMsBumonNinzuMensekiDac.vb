' Totals the monthly values of M_ZaiBumonNinzuMenseki for one office and internal ID, one row per
' SetteiKbn. SelectInfoMsShukei runs the grouped sum through the inherited ExecSelect, which fills
' the dataset created by the private factory. The caller's connection and transaction are used
' when one is given.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Ms.Data

''' <summary>
''' [概 要] 部門での人数面積マスタデータアクセスクラス
''' </summary>
''' <remarks>
''' </remarks>
<ClassVersion("1.0.0")>
Public Class ZaiMsBumonNinzuMensekiDac
    Inherits ZaiBumonNinzuMensekiDac

    ''' <summary>
    ''' 部門の人数面積マスタデータ();科目マスタの科目計データ 取得時に使用するメソッドです。
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="dataVersion">データバージョン</param>
    ''' <returns>部門の科目マスタデータセット</returns>
    ''' <remarks>
    ''' 取得した科目計に属する科目計の値のみ返します。
    ''' </remarks>
    Public Function SelectInfoMsShukei(jimushoID As String, naibuID As Integer, Optional con As System.Data.SqlClient.SqlConnection = Nothing, Optional trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional dataVersion As Integer = 0) As DataSet
        ' パラメータコレクション作成
        Dim prmList As New ParameterCollection()

        ' SQL文の作成
        Dim sql As New System.Text.StringBuilder()
        ' Each of the 13 month columns is summed across all rows with the same SetteiKbn. For
        ' example, two rows with SetteiKbn '1' and Tsuki1 values 3 and 5 give GokeiTsuki1 = 8. SQL
        ' SUM skips NULLs and yields NULL only when every value in the group is NULL.
        sql.Append("SELECT SetteiKbn,SUM(Tsuki1) AS GokeiTsuki1,SUM(Tsuki2) AS GokeiTsuki2,SUM(Tsuki3) AS GokeiTsuki3,SUM(Tsuki4) AS GokeiTsuki4,SUM(Tsuki5) AS GokeiTsuki5,SUM(Tsuki6) AS GokeiTsuki6,SUM(Tsuki7) AS GokeiTsuki7,SUM(Tsuki8) AS GokeiTsuki8,SUM(Tsuki9) AS GokeiTsuki9,SUM(Tsuki10) AS GokeiTsuki10,SUM(Tsuki11) AS GokeiTsuki11,SUM(Tsuki12) AS GokeiTsuki12,SUM(Tsuki13) AS GokeiTsuki13 ")
        sql.Append("FROM M_ZaiBumonNinzuMenseki ")
        sql.Append("WHERE JimushoID = @JimushoID ")
        sql.Append("AND ")
        sql.Append("NaibuID = @NaibuID ")
        sql.Append("AND ")
        ' Only SetteiKbn '1' and '2' are kept, so the result has at most two rows, and none when
        ' nothing matches.
        sql.Append("SetteiKbn IN('1','2') ")
        sql.Append("GROUP BY SetteiKbn ")

        ' パラメータの設定
        prmList.Add("@JimushoID", jimushoID)
        prmList.Add("@NaibuID", naibuID)

        ' When con is Nothing, trans is not used.
        If (con Is Nothing) Then
            Return Me.ExecSelect(sql.ToString(), prmList, AddressOf GetZaiBumonNinzuMensekiSet, dataVersion)
        Else
            Return Me.ExecSelect(con, trans, sql.ToString(), prmList, AddressOf GetZaiBumonNinzuMensekiSet, dataVersion)
        End If
    End Function

    ''' <summary>
    ''' CZAI全社人数集計データ配置部の取得メソッドです。
    ''' </summary>
    ''' <returns>CZAI全社人数集計データ配置部</returns>
    ''' <remarks>
    ''' </remarks>
    Private Function GetZaiBumonNinzuMensekiSet() As DataSet
        Dim ds As New CZaiZenshaNinzuShukeiData()
        ds.CaseSensitive = True
        Return ds
    End Function
End Class
