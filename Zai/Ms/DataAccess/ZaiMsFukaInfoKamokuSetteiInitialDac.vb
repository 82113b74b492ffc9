' Lists default account settings with ChohyoKbn '1' by joining the initial-setting table with the
' account master for one office and internal ID, keeping only accounts with ShiyoKbn '1'. One
' overload returns every report ID; the other narrows the result to one ChohyoID. Each runs the
' same query through the inherited ExecSelect, either standalone or on the caller's connection and
' transaction, filling the dataset from the private factory. The query text appears four times, so
' any change must be made identically in every copy.
Imports Jalnorex.Ixvorio.Framework.Log
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Ms.Data

''' <summary>
''' [概 要] 帳票付加情報科目設定データのアクセス処理
''' </summary>
''' <remarks>
''' </remarks>
<ClassVersion("1.3.0")>
Public Class ZaiMsFukaInfoKamokuSetteiInitialDac
    Inherits ZaiFukaInfoKamokuSetteiInitialDac

    ''' <summary>
    ''' マスタ登録_帳票付加情報科目設定(初期値)データから科目データを取得するメソッドです。
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="dataVersion">データバージョン</param>
    ''' <returns>帳票付加情報科目設定(初期値)データと勘定科目マスタのデータセット</returns>
    ''' <remarks>
    ''' </remarks>
    Public Function SelectInfoMsKanjoKamokuJoin(jimushoID As String, naibuID As Integer,
                                                  Optional con As System.Data.SqlClient.SqlConnection = Nothing,
                                                  Optional trans As System.Data.SqlClient.SqlTransaction = Nothing,
                                                  Optional dataVersion As Integer = 0) As DataSet

        ' パラメータコレクション作成
        Dim prmList As New ParameterCollection()
        ' Only the office and internal ID are bound; ChohyoKbn and ShiyoKbn are fixed to '1' in
        ' the SQL text.
        prmList.Add("@JimushoID", jimushoID)
        prmList.Add("@NaibuID", naibuID)

        ' The join uses only JimushoID and YosoKbn, so each initial-setting row pairs with every
        ' matching account of the same YosoKbn. For example, one setting row and three matching
        ' accounts give three result rows. NaibuID filters the account side only, and a setting
        ' row with no matching account yields no row because the join is inner.
        If (con Is Nothing) Then
            ' Standalone branch, where trans is not used; rows come back ordered by ChohyoID, then
            ' by the character account code.
            Return MyBase.ExecSelect("SELECT KS.ChohyoKbn " & _
                                     "     , KS.ChohyoID " & _
                                     "     , KK.KamokuNaibuID " & _
                                     "     , KK.KamokuCode " & _
                                     "     , KK.KamokuCodeChar " & _
                                     "     , KK.ShiyoKbn " & _
                                     "     , KK.HyojiName " & _
                                     "  FROM M_ZaiFukaInfoKamokuSetteiInitial AS KS " & _
                                     " INNER JOIN M_ZaiKanjoKamoku AS KK " & _
                                     "    ON KS.JimushoID = KK.JimushoID " & _
                                     "   AND KS.YosoKbn = KK.YosoKbn " & _
                                     " WHERE KK.JimushoID = @JimushoID " & _
                                     "   AND KK.NaibuID = @NaibuID " & _
                                     "	AND KK.ShiyoKbn = '1' " & _
                                     "   AND KS.ChohyoKbn = '1' " & _
                                     " ORDER BY KS.ChohyoID, KK.KamokuCodeChar ", _
                                     prmList, _
                                     AddressOf GetFukaInfoKamokuSetteiInitialData, _
                                     dataVersion)

        Else
            ' Same SQL as the standalone branch, run on the caller's connection and transaction so
            ' it sees that transaction's uncommitted changes.
            Return MyBase.ExecSelect(con, trans, _
                                     "SELECT KS.ChohyoKbn " & _
                                     "     , KS.ChohyoID " & _
                                     "     , KK.KamokuNaibuID " & _
                                     "     , KK.KamokuCode " & _
                                     "     , KK.KamokuCodeChar " & _
                                     "     , KK.ShiyoKbn " & _
                                     "     , KK.HyojiName " & _
                                     "  FROM M_ZaiFukaInfoKamokuSetteiInitial AS KS " & _
                                     " INNER JOIN M_ZaiKanjoKamoku AS KK " & _
                                     "    ON KS.JimushoID = KK.JimushoID " & _
                                     "   AND KS.YosoKbn = KK.YosoKbn " & _
                                     " WHERE KK.JimushoID = @JimushoID " & _
                                     "   AND KK.NaibuID = @NaibuID " & _
                                     "	AND KK.ShiyoKbn = '1' " & _
                                     "   AND KS.ChohyoKbn = '1' " & _
                                     " ORDER BY KS.ChohyoID, KK.KamokuCodeChar ", _
                                     prmList, _
                                     AddressOf GetFukaInfoKamokuSetteiInitialData, _
                                     dataVersion)
        End If
    End Function

    ''' <summary>
    ''' マスタ登録_帳票付加情報科目設定(初期値)データから科目データを取得するメソッドです。
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="chohyoID">帳票ID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="dataVersion">データバージョン</param>
    ''' <returns>帳票付加情報科目設定(初期値)データと勘定科目マスタのデータセット</returns>
    ''' <remarks>
    ''' </remarks>
    Public Function SelectInfoMsKanjoKamokuJoin(jimushoID As String, naibuID As Integer, chohyoID As Integer,
                                                  Optional con As System.Data.SqlClient.SqlConnection = Nothing,
                                                  Optional trans As System.Data.SqlClient.SqlTransaction = Nothing,
                                                  Optional dataVersion As Integer = 0) As DataSet

        ' パラメータコレクション作成
        Dim prmList As New ParameterCollection()
        ' ChohyoID is bound only in this overload, whose query adds a KS.ChohyoID filter on top of
        ' the conditions in the overload above.
        prmList.Add("@JimushoID", jimushoID)
        prmList.Add("@NaibuID", naibuID)
        prmList.Add("@ChohyoID", chohyoID)

        ' A positional Integer third argument selects this overload rather than the one whose
        ' third parameter is a connection. ZaiMsChohyoSetteiKusResultDac.SelectInitialData calls
        ' it this way once per report ID and merges the results.
        If (con Is Nothing) Then
            ' A ChohyoID with no matching rows returns an empty dataset rather than an error.
            Return MyBase.ExecSelect("SELECT KS.ChohyoKbn " & _
                                     "     , KS.ChohyoID " & _
                                     "     , KK.KamokuNaibuID " & _
                                     "     , KK.KamokuCode " & _
                                     "     , KK.KamokuCodeChar " & _
                                     "     , KK.ShiyoKbn " & _
                                     "     , KK.HyojiName " & _
                                     "  FROM M_ZaiFukaInfoKamokuSetteiInitial AS KS " & _
                                     " INNER JOIN M_ZaiKanjoKamoku AS KK " & _
                                     "    ON KS.JimushoID = KK.JimushoID " & _
                                     "   AND KS.YosoKbn = KK.YosoKbn " & _
                                     " WHERE KK.JimushoID = @JimushoID " & _
                                     "   AND KK.NaibuID = @NaibuID " & _
                                     "	AND KK.ShiyoKbn = '1' " & _
                                     "   AND KS.ChohyoKbn = '1' " & _
                                     "   AND KS.ChohyoID = @ChohyoID " & _
                                     " ORDER BY KS.ChohyoID, KK.KamokuCodeChar ", _
                                     prmList, _
                                     AddressOf GetFukaInfoKamokuSetteiInitialData, _
                                     dataVersion)

        Else
            ' Keep this text identical to the standalone branch; only the connection and
            ' transaction arguments differ.
            Return MyBase.ExecSelect(con, trans, _
                                     "SELECT KS.ChohyoKbn " & _
                                     "     , KS.ChohyoID " & _
                                     "     , KK.KamokuNaibuID " & _
                                     "     , KK.KamokuCode " & _
                                     "     , KK.KamokuCodeChar " & _
                                     "     , KK.ShiyoKbn " & _
                                     "     , KK.HyojiName " & _
                                     "  FROM M_ZaiFukaInfoKamokuSetteiInitial AS KS " & _
                                     " INNER JOIN M_ZaiKanjoKamoku AS KK " & _
                                     "    ON KS.JimushoID = KK.JimushoID " & _
                                     "   AND KS.YosoKbn = KK.YosoKbn " & _
                                     " WHERE KK.JimushoID = @JimushoID " & _
                                     "   AND KK.NaibuID = @NaibuID " & _
                                     "	AND KK.ShiyoKbn = '1' " & _
                                     "   AND KS.ChohyoKbn = '1' " & _
                                     "   AND KS.ChohyoID = @ChohyoID " & _
                                     " ORDER BY KS.ChohyoID, KK.KamokuCodeChar ", _
                                     prmList, _
                                     AddressOf GetFukaInfoKamokuSetteiInitialData, _
                                     dataVersion)
        End If
    End Function

    ''' <summary>
    ''' 帳票付加情報科目設定(初期値)データセット配置部の取得メソッドです。
    ''' </summary>
    ''' <returns>帳票付加情報科目設定(初期値)データセット配置部</returns>
    ''' <remarks>
    ''' </remarks>
    Private Function GetFukaInfoKamokuSetteiInitialData() As DataSet
        ' ZaiMsFukaInfoKamokuSetteiDac produces the same CZaiFukaInfoKamokuSetteiData type, so
        ' initial and saved settings share one dataset layout.
        Dim ds As New CZaiFukaInfoKamokuSetteiData()
        ' Case-sensitive comparison applies to string comparisons, such as Select filters and
        ' sorting, on its tables.
        ds.CaseSensitive = True
        Return ds
    End Function
End Class
