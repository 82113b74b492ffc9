' Reads and writes the M_ZaiBasicInfo table for one JimushoID/NaibuID pair, using the SQL helpers
' inherited from ZaiDacBase. Each query method builds a parameterized SQL string and a
' ParameterCollection. It then calls the base overload that opens its own connection when con is
' Nothing, or the overload that takes the caller's con and trans otherwise. SELECT results are
' loaded into a fresh ZaiBasicInfoData supplied by GetZaiBasicInfoSet, which is passed in as a
' delegate. Dataset-based insert and update are forwarded unchanged to the base class, and the
' remaining methods read or set individual columns of the same row.
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase


Public Class ZaiBasicInfoDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

#Region "プロパティー宣言"

#End Region

#Region "データセット取得メソッド"

#Region "SELECT処理"

    ''' <summary>
    ''' Identifier returned through the interface; it matches the name of the typed dataset class
    ''' that GetZaiBasicInfoSet instantiates.
    ''' </summary>
    Private Const TYPE_DATASET_ID As String = "ZaiBasicInfoData"
    ''' <summary>
    ''' TypeDataSetIDプロパティー
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            Return TYPE_DATASET_ID
        End Get
    End Property

    ''' <summary>
    '''  指定された条件値に該当する行をSELECTする
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>データセット</returns>
    Public Function SelectInfo(ByVal JimushoID As String, _
                              ByVal NaibuID As Integer, _
                              Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                              Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                              Optional ByVal DataVersion As Integer = 0) As DataSet Implements ZaiDacInterface.SelectInfo
        ' Filters on both keys, so only rows of one JimushoID/NaibuID pair come back; both ORDER
        ' BY columns are fixed by the WHERE clause, so the ordering does not rearrange anything.
        Dim params As New DacBase.ParameterCollection
        Dim sql As String = String.Empty & _
                            "SELECT * " & _
                            "FROM M_ZaiBasicInfo " & _
                            "where JimushoID = @JimushoID " & _
                            "AND " & _
                            "NaibuID = @NaibuID " & _
                            "ORDER BY " & _
                            "JimushoID, " & _
                            "NaibuID"

        ' Each name added here must match its @ placeholder in sql exactly, character for
        ' character.
        params.Add("@JimushoID", JimushoID)
        params.Add("@NaibuID", NaibuID)

        ' Only con decides the branch: trans is forwarded only when a connection is supplied, so a
        ' transaction passed without a connection is not used.
        If con Is Nothing Then
            '標準メソッド(接続～切断)
            Return MyBase.ExecSelect(sql, params, AddressOf Me.GetZaiBasicInfoSet, DataVersion)
        Else
            '通常メソッド
            '   con, transを指定する
            Return MyBase.ExecSelect(con, trans, sql, params, AddressOf Me.GetZaiBasicInfoSet, DataVersion)
        End If
    End Function

    ''' <summary>
    '''  指定された条件値に該当する行をSELECTする〔オーバーロード〕
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>データセット</returns>
    Public Function SelectInfo(ByVal JimushoID As String, _
                              Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                              Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                              Optional ByVal DataVersion As Integer = 0) As DataSet
        ' Matches every NaibuID under the given JimushoID; with no ORDER BY, row order is whatever
        ' SQL Server returns, so callers that need a stable order must sort the returned table
        ' themselves.
        Dim params As New DacBase.ParameterCollection
        Dim sql As String = String.Empty & _
                            "SELECT * " & _
                            "FROM M_ZaiBasicInfo " & _
                            "where JimushoID = @JimushoID "

        params.Add("@JimushoID", JimushoID)

        If con Is Nothing Then
            '標準メソッド(接続～切断)
            Return MyBase.ExecSelect(sql, params, AddressOf Me.GetZaiBasicInfoSet, DataVersion)
        Else
            '通常メソッド
            '   con, transを指定する
            Return MyBase.ExecSelect(con, trans, sql, params, AddressOf Me.GetZaiBasicInfoSet, DataVersion)
        End If
    End Function


    ''' <summary>
    ''' Selectに使う空のデータセット作成メソッド
    ''' </summary>
    Private Function GetZaiBasicInfoSet() As DataSet
        '   適切なデータテーブルを持ったデータセットを生成
        Dim ds As New ZaiBasicInfoData
        ' Makes string comparisons inside the dataset (DataTable.Select, RowFilter, unique
        ' constraints) case-sensitive, so values such as "a1" and "A1" are treated as different.
        ds.CaseSensitive = True
        Return ds
    End Function

#End Region

#Region "INSERT処理"

    '↑で、インテリセンスが効かない場合は　Implements Zai???Dac.???を削除すれば効くようになるかも。
    '  Protected無しINSERTメソッド〔後はBase側でやってもらう！〕
    Public Overrides Function InsertInfo(ByVal ds As DataSet, _
                                        Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                        Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                        Optional ByVal DataVersion As Integer = 0, _
                                        Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo
        ' Plain pass-through to the base InsertInfo, with every argument unchanged; the department
        ' allocation DACs in this document use InsertInfoBulkCopy instead.
        Return MyBase.InsertInfo(ds, con, trans, DataVersion, UserID)
    End Function

#End Region

#Region "UPDATE処理"

    '  Protected無しUPDATEメソッド〔後はBase側でやってもらう！〕
    Public Overrides Function UpdateInfo(ByVal ds As DataSet, _
                                       Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                       Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                       Optional ByVal DataVersion As Integer = 0, _
                                       Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo
        ' The override carries the Implements clause for ZaiDacInterface.UpdateInfo and adds no
        ' logic of its own.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function

#End Region

#End Region

#Region "DELETE処理"

    ''' <summary>
    '''  指定された条件値に該当する行をDELETEする
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>処理結果コード</returns>
    Public Function DeleteInfo(ByVal JimushoID As String, _
                              ByVal NaibuID As Integer, _
                              Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                              Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                              Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo
        ' Removes every row for the JimushoID/NaibuID pair in one statement; the Integer returned
        ' comes straight from the base ExecDelete.
        Dim params As New ParameterCollection
        Dim sqlCmd As String = String.Empty & _
                        "DELETE FROM M_ZaiBasicInfo " & _
                        "WHERE (JimushoID = @JimushoID) " & _
                        "AND " & _
                        "(NaibuID = @NaibuID)"

        params.Add("@JimushoID", JimushoID)
        params.Add("@NaibuID", NaibuID)
        ' Same connection rule as SelectInfo: the caller's trans is used only together with a
        ' non-Nothing con.
        If con Is Nothing Then
            '標準メソッド(接続～切断)
            Return MyBase.ExecDelete(sqlCmd, params, DataVersion)
        Else
            '通常メソッド
            '   con, transを指定する
            Return MyBase.ExecDelete(con, trans, sqlCmd, params, DataVersion)
        End If

    End Function

#End Region

#Region "個別処理"

    ''' <summary>
    ''' 仕訳入力開始月を取得する
    ''' </summary>
    Public Function GetShiwakeInputKaishiTsuki(ByVal jimushoID As String _
                                             , ByVal naibuID As Integer _
                                             , Optional ByVal con As SqlClient.SqlConnection = Nothing _
                                             , Optional ByVal trans As SqlClient.SqlTransaction = Nothing _
                                             , Optional ByVal dataVersion As Integer = 0) As Integer
        ' New Integer starts at 0 and is immediately set to -1, the value returned whenever
        ' nothing usable comes back from the query.
        Dim retItm As New Integer
        retItm = -1

        Dim params As DacBase.ParameterCollection
        params = New DacBase.ParameterCollection
        params.Add("@JimushoID", jimushoID)
        params.Add("@NaibuID", naibuID)

        Dim ret As Object

        ' Both branches run the identical single-column query; only the source of the connection
        ' differs.
        If con Is Nothing Then
            ret = MyBase.ExecScalar("SELECT [ShiwakeInputKaishiTsuki] " + _
                                " FROM [M_ZaiBasicInfo] " + _
                                "WHERE [JimushoID] = @JimushoID  " + _
                                " AND [NaibuID] = @NaibuID ", params, dataVersion)
        Else
            ret = MyBase.ExecScalar(con, trans, "SELECT [ShiwakeInputKaishiTsuki] " + _
                                " FROM [M_ZaiBasicInfo] " + _
                                "WHERE [JimushoID] = @JimushoID  " + _
                                " AND [NaibuID] = @NaibuID ", params, dataVersion)

        End If
        ' Nothing and DBNull both map to -1. For example, a matching row whose
        ' ShiwakeInputKaishiTsuki is NULL gives -1, so the caller cannot tell a NULL column from
        ' an empty result if ExecScalar yields Nothing for the latter.
        If ret Is Nothing Or IsDBNull(ret) Then
            Return retItm
        Else
            ' DirectCast unboxes and does not convert, so the scalar must already be a boxed
            ' Integer; a value returned as another numeric type would raise InvalidCastException
            ' here.
            retItm = DirectCast(ret, Integer)
        End If

        Return retItm
    End Function

    ''' <summary>
    ''' 課税業者チェック実施区分の更新
    ''' </summary>
    Public Sub UpdateKazeiGyoshaCheckExecKbn(ByVal jimushoID As String _
                                           , ByVal naibuID As Integer _
                                           , ByVal KazeiGyoshaCheckExecKbn As Boolean _
                                           , Optional ByVal con As SqlClient.SqlConnection = Nothing _
                                           , Optional ByVal trans As SqlClient.SqlTransaction = Nothing _
                                           , Optional ByVal DataVersion As Integer = 0 _
                                           , Optional ByVal UserID As String = "")

        ' Sets only the check flag and LastUpdateUserID on the one keyed row; the embedded vbTab
        ' is just whitespace inside the SET clause.
        Dim sqlCmd As String = String.Empty
        sqlCmd &= "UPDATE M_ZaiBasicInfo "
        sqlCmd &= "SET" & vbTab & "   KazeiGyoshaCheckExecKbn = @KazeiGyoshaCheckExecKbn, "
        sqlCmd &= "       LastUpdateUserID = @UserID "
        sqlCmd &= "WHERE  JimushoID = @JimushoID AND "
        sqlCmd &= "       NaibuID = @NaibuID "


        Dim params As New DacBase.ParameterCollection
        params.Add("@JimushoID", jimushoID)
        params.Add("@NaibuID", naibuID)
        params.Add("@KazeiGyoshaCheckExecKbn", KazeiGyoshaCheckExecKbn)
        params.Add("@UserID", UserID)
        ' As a Sub, this discards the Integer that ExecUpdate returns, so callers get no
        ' indication of whether a row matched.
        If con Is Nothing Then
            '標準メソッド(接続～切断)
            MyBase.ExecUpdate(sqlCmd, params, DataVersion)
        Else
            '通常メソッド
            '   con, transを指定する
            MyBase.ExecUpdate(con, trans, sqlCmd, params, DataVersion)
        End If
    End Sub

    ''' <summary>
    ''' "残高の表示位置種別の更新"、"残高の包含表示位置種別"の更新
    ''' </summary>
    Public Function UpdateZandakaDispInfo(ByVal jimushoID As String, _
                                          ByVal naibuID As Integer, _
                                          ByVal zandakaDispPosition As String, _
                                          ByVal zandakaDispEmbedPosition As String, _
                                          Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                          Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                          Optional ByVal DataVersion As Integer = 0, _
                                          Optional ByVal UserID As String = "") As Integer
        ' Both display-position columns are always written together, so changing one of them means
        ' passing the current value of the other.
        Dim sqlCmd As String = String.Empty
        sqlCmd &= "UPDATE M_ZaiBasicInfo "
        sqlCmd &= "SET" & vbTab & "   ZandakaDispPosition = @ZandakaDispPosition, "
        sqlCmd &= "  " & vbTab & "   ZandakaDispEmbedPosition = @ZandakaDispEmbedPosition, "
        sqlCmd &= "       LastUpdateUserID = @UserID "
        sqlCmd &= "WHERE  JimushoID = @JimushoID AND "
        sqlCmd &= "       NaibuID = @NaibuID "
        Dim params As New DacBase.ParameterCollection
        params.Add("@JimushoID", jimushoID)
        params.Add("@NaibuID", naibuID)
        params.Add("@ZandakaDispPosition", zandakaDispPosition)
        params.Add("@ZandakaDispEmbedPosition", zandakaDispEmbedPosition)
        params.Add("@UserID", UserID)
        ' The unqualified ExecUpdate resolves to the member inherited from ZaiDacBase, and its
        ' Integer result is returned to the caller.
        If con Is Nothing Then
            '   標準メソッド(接続～切断)
            Return ExecUpdate(sqlCmd, params, DataVersion)
        Else
            '   通常メソッド
            Return ExecUpdate(con, trans, sqlCmd, params, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' 請求書：過年度売上分の取扱い更新処理
    ''' </summary>
    Public Function UpdateInvoiceKeikasochiUse(ByVal jimushoID As String _
                                        , ByVal naibuID As Integer _
                                        , ByVal useKeikasochiOutSide As Boolean _
                                        , ByVal useKeikasochiKimatsu As Boolean _
                                        , ByVal userID As String) As Integer

        ' Only flags that are True are added, so this method can switch a flag on but never writes
        ' 0; a False argument leaves that column as it is.
        Dim updList As New List(Of String)
        If useKeikasochiOutSide Then
            updList.Add("UseKeikasochiOutSide=1")
        End If
        If useKeikasochiKimatsu Then
            updList.Add("UseKeikasochiKimatsu=1")
        End If
        ' Worked example: useKeikasochiOutSide=True and useKeikasochiKimatsu=False build "UPDATE
        ' M_ZaiBasicInfo SET
        ' UseKeikasochiOutSide=1,LastUpdateUserID=@UserID,LastUpdateTime=Getdate() WHERE
        ' JimushoID=@JimushoID AND NaibuID=@NaibuID;".
        Dim sb As New Text.StringBuilder
        sb.Append("UPDATE M_ZaiBasicInfo SET ")
        sb.Append(String.Join(",", updList.ToArray))
        ' Unlike the other update methods here, this statement also stamps LastUpdateTime with the
        ' database server's clock via Getdate().
        sb.Append(",LastUpdateUserID=@UserID,LastUpdateTime=Getdate() ")
        sb.Append("WHERE JimushoID=@JimushoID AND NaibuID=@NaibuID;")

        Dim params As DacBase.ParameterCollection
        params = New DacBase.ParameterCollection()

        params.Add("@JimushoID", jimushoID)
        params.Add("@NaibuID", naibuID)
        params.Add("@UserID", userID)

        ' The method has no con or trans parameters, so it always uses the base overload that
        ' manages its own connection, and it passes DataVersion 0.
        Me.ExecUpdate(sb.ToString, params, 0)


    End Function
#End Region

End Class
