' Reads the saved account settings with ChohyoKbn '1' for one office and internal ID, joined to
' the account master for codes and names. SelectInfoMsKanjoKamokuJoin runs the query through the
' inherited ExecSelect into the dataset from the private factory. The query runs standalone, or on
' the caller's connection and transaction when one is given.
Imports Jalnorex.Ixvorio.Framework.Log
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Ms.Data

''' <summary>
''' [概 要] 部門での科目設定データのアクセス処理
''' </summary>
''' <remarks>
''' </remarks>
<ClassVersion("1.3.0")>
Public Class ZaiMsFukaInfoKamokuSetteiDac
    Inherits ZaiFukaInfoKamokuSetteiDac

    ''' <summary>
    ''' マスタ登録_帳票付加情報科目設定データから科目データを取得するメソッドです。
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="dataVersion">データバージョン</param>
    ''' <returns>CZAI付加情報科目設定データと勘定科目マスタのデータセット</returns>
    ''' <remarks> 
    ''' その他(8)での使用 
    ''' </remarks>
    Public Function SelectInfoMsKanjoKamokuJoin(jimushoID As String, naibuID As Integer, Optional con As System.Data.SqlClient.SqlConnection = Nothing, Optional trans As System.Data.SqlClient.SqlTransaction = Nothing, Optional dataVersion As Integer = 0) As DataSet


        Dim sql As New System.Text.StringBuilder()
        sql.Append("SELECT KS.ChohyoKbn ")
        sql.Append("     , KS.ChohyoID ")
        sql.Append("     , KK.KamokuNaibuID ")
        sql.Append("     , KK.KamokuCode ")
        sql.Append("     , KK.KamokuCodeChar ")
        sql.Append("     , KK.ShiyoKbn ")
        sql.Append("     , KK.HyojiName ")
        sql.Append("  FROM M_ZaiFukaInfoKamokuSettei AS KS ")
        sql.Append(" INNER JOIN M_ZaiKanjoKamoku AS KK ")
        ' Unlike the initial-value query, the join matches on office, internal ID and account
        ' internal ID, so each setting row pairs only with its own account; the inner join drops
        ' settings whose account row is absent.
        sql.Append("    ON KS.JimushoID = KK.JimushoID ")
        sql.Append("   AND KS.NaibuID = KK.NaibuID ")
        sql.Append("   AND KS.KamokuNaibuID = KK.KamokuNaibuID ")
        ' There is no ShiyoKbn filter, so accounts of any ShiyoKbn are returned; ShiyoKbn is
        ' selected so callers can tell them apart.
        sql.Append(" WHERE KS.JimushoID = @JimushoID ")
        sql.Append("   AND KS.NaibuID = @NaibuID ")
        sql.Append("   AND KS.ChohyoKbn = '1' ")
        ' Sorted by report ID, then by the character account code, so rows of one report stay
        ' together.
        sql.Append(" ORDER BY KS.ChohyoID, KK.KamokuCodeChar ")

        ' パラメータコレクション作成
        Dim prmList As New ParameterCollection()
        prmList.Add("@JimushoID", jimushoID)
        prmList.Add("@NaibuID", naibuID)

        ' trans is only used when con is supplied.
        If (con Is Nothing) Then
            Return MyBase.ExecSelect(sql.ToString(), prmList, AddressOf GetFukaInfoKamokuSetteiData, dataVersion)
        Else
            Return MyBase.ExecSelect(con, trans, sql.ToString(), prmList, AddressOf GetFukaInfoKamokuSetteiData, dataVersion)
        End If
    End Function

    ''' <summary>
    ''' 帳票付加情報科目設定データ(初期値)データセット配置部の取得メソッドです。
    ''' </summary>
    ''' <returns>帳票付加情報科目設定データ(初期値)データセット配置部</returns>
    ''' <remarks> 
    ''' </remarks>
    Private Function GetFukaInfoKamokuSetteiData() As DataSet
        ' Same dataset type as the initial-value query, so both results share one layout.
        Dim ds As New CZaiFukaInfoKamokuSetteiData()
        ds.CaseSensitive = True
        Return ds
    End Function
End Class
