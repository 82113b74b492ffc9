' Reads every account with ShiyoKbn '1' and BumonShiyoKbn 1 for an office and internal ID,
' together with one department's twelve monthly budget amounts for a given KiKbn and that
' department's code. The inner subquery left-joins M_ZaiBumonYosan onto M_ZaiKanjoKamoku, and the
' outer query left-joins department info. Because of these outer joins, accounts without a budget
' row still appear, with null amounts. SelectInfoMsKamokuYosan runs the query through the
' inherited ExecSelect into the table set the private factory returns.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Ms.Data

''' <summary>
''' [概 要] 部門の予算マスタデータアクセスクラス
''' </summary>
''' <remarks>
''' </remarks>
<ClassVersion("1.0.3")>
Public Class ZaiMsBumonYosanDac
    Inherits ZaiBumonYosanDac

    ''' <summary>
    ''' データセットから初期化します
    ''' </summary>
    ''' <param name="bumonNaibuID">部門内部ID</param>
    ''' <param name="kikbn">期区分</param>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="dataVersion">データバージョン</param>
    ''' <returns>格納されたデータセット</returns>
    ''' <remarks>
    ''' 月額予算マスタ登録完了画面で使用します
    ''' </remarks>
    Public Function SelectInfoMsKamokuYosan(bumonNaibuID As Integer, kikbn As Integer, jimushoID As String, _
                                            naibuID As Integer, Optional con As System.Data.SqlClient.SqlConnection = Nothing, _
                                            Optional trans As System.Data.SqlClient.SqlTransaction = Nothing, _
                                            Optional dataVersion As Integer = 0) As DataSet

        ' パラメータコレクション作成
        Dim prmList As New ParameterCollection()

        Dim sql As New System.Text.StringBuilder()
        sql.Append("SELECT ")
        ' The requested department ID is copied into every row, whether or not a budget or
        ' department info row was found.
        sql.Append("	@BumonNaibuID As BumonNaibuID, ")
        sql.Append("	info.BumonCode, ")
        sql.Append("	A.KamokuNaibuID, ")
        sql.Append("	A.KamokuCode, ")
        sql.Append("	A.KamokuCodeChar, ")
        sql.Append("	A.HyojiName, ")
        sql.Append("	A.TotalHyoKbn, ")
        sql.Append("	A.TotalLevelKbn, ")
        sql.Append("	A.TotalSeifuKbn, ")
        sql.Append("	A.ShukeisakiNaibuID, ")
        ' Always NULL; the annual budget column is present but is not computed by this query.
        sql.Append("	Null As NenYosanGaku, ")
        sql.Append("	A.YosanGaku1, ")
        sql.Append("	A.YosanGaku2, ")
        sql.Append("	A.YosanGaku3, ")
        sql.Append("	A.YosanGaku4, ")
        sql.Append("	A.YosanGaku5, ")
        sql.Append("	A.YosanGaku6, ")
        sql.Append("	A.YosanGaku7, ")
        sql.Append("	A.YosanGaku8, ")
        sql.Append("	A.YosanGaku9, ")
        sql.Append("	A.YosanGaku10, ")
        sql.Append("	A.YosanGaku11, ")
        sql.Append("	A.YosanGaku12 ")
        sql.Append("from ")
        sql.Append("(select  ")
        sql.Append("	kanjo.KamokuNaibuID, ")
        sql.Append("	kanjo.JimushoID, ")
        sql.Append("	kanjo.NaibuID, ")
        sql.Append("	kanjo.TotalHyoKbn, ")
        sql.Append("	kanjo.TotalLevelKbn, ")
        sql.Append("	kanjo.TotalSeifuKbn, ")
        sql.Append("	kanjo.ShukeisakiNaibuID, ")
        ' When no budget row matched, bumon.BumonNaibuID is NULL and the requested ID is used
        ' instead, so the outer join to department info still finds the department. For example,
        ' an account with no budget for department 5 gets BumonNaibuID 5 and therefore department
        ' 5's BumonCode.
        sql.Append("	(Case When bumon.BumonNaibuID is Null Then @BumonNaibuID Else bumon.BumonNaibuID End) As BumonNaibuID, ")
        sql.Append("	KamokuCode, ")
        sql.Append("	KamokuCodeChar, ")
        sql.Append("	HyojiName, ")
        sql.Append("	kanjo.ShiyoKbn, ")
        sql.Append("	kanjo.BumonShiyoKbn, ")
        sql.Append("	YosanGaku1, ")
        sql.Append("	YosanGaku2, ")
        sql.Append("	YosanGaku3, ")
        sql.Append("	YosanGaku4, ")
        sql.Append("	YosanGaku5, ")
        sql.Append("	YosanGaku6, ")
        sql.Append("	YosanGaku7, ")
        sql.Append("	YosanGaku8, ")
        sql.Append("	YosanGaku9, ")
        sql.Append("	YosanGaku10, ")
        sql.Append("	YosanGaku11, ")
        sql.Append("	YosanGaku12 ")
        sql.Append("from M_ZaiKanjoKamoku kanjo ")
        sql.Append("	Left Outer Join M_ZaiBumonYosan bumon ")
        sql.Append("		ON kanjo.JimushoID = bumon.JimushoID ")
        sql.Append("		AND	kanjo.NaibuID = bumon.NaibuID ")
        sql.Append("		AND	kanjo.KamokuNaibuID = bumon.KamokuNaibuID ")
        ' The department and KiKbn filters are in the ON clause, so they decide which budget row
        ' attaches to an account rather than removing accounts; with no match, all YosanGaku
        ' columns are NULL.
        sql.Append("		AND bumon.BumonNaibuID = @BumonNaibuID ")
        sql.Append("		AND bumon.KiKbn = @KiKbn) As A ")
        sql.Append("	Left Outer Join M_CmmZaiKomonsakiBumonInfo info ")
        sql.Append("		On A.JimushoID = info.JimushoID ")
        sql.Append("		And	A.NaibuID = info.NaibuID ")
        sql.Append("		And	A.BumonNaibuID = info.BumonNaibuID ")
        ' The office, internal ID and ShiyoKbn filters apply to the subquery result after the
        ' joins. There is no ORDER BY, so the query does not fix the row order.
        sql.Append("where A.JimushoID = @JimushoID ")
        sql.Append("AND	A.NaibuID = @NaibuID ")
        sql.Append("AND	A.ShiyoKbn = '1' ")
        sql.Append("AND	A.BumonShiyoKbn = 1 ")

        ' パラメータの設定
        prmList.Add("@BumonNaibuID", bumonNaibuID)
        prmList.Add("@KiKbn", kikbn)
        prmList.Add("@JimushoID", jimushoID)
        prmList.Add("@NaibuID", naibuID)

        ' trans is only used when con is supplied.
        If (con Is Nothing) Then
            Return Me.ExecSelect(sql.ToString, prmList, AddressOf GetZaiKamokuBumonYosanSet, dataVersion)
        Else
            Return Me.ExecSelect(con, trans, sql.ToString, prmList, AddressOf GetZaiKamokuBumonYosanSet, dataVersion)
        End If
    End Function

    ''' <summary>
    ''' 部門勘定科目マスタデータセット配置部の取得メソッドです。
    ''' </summary>
    ''' <returns>部門勘定科目マスタデータセット配置部</returns>
    ''' <remarks>
    ''' </remarks>
    Private Function GetZaiKamokuBumonYosanSet() As DataSet
        ' A whole ZaiMsGetsugakuYosanData is built, but only its BumonKamokuYosanDs is returned
        ' and filled; case sensitivity is therefore set on that inner dataset.
        Dim ds As New ZaiMsGetsugakuYosanData()
        ds.BumonKamokuYosanDs.CaseSensitive = True

        Return ds.BumonKamokuYosanDs
    End Function


End Class
