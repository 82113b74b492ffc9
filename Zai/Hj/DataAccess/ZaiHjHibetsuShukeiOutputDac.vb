' Runs a caller-supplied SELECT for journal-slip data on the FINANCE_ENTRY connection and returns
' the rows as a case-sensitive VZaiShiwakeDenpyoData dataset. The query is bound to an office ID,
' an internal process ID and an accounting period. It goes through the inherited ExecSelect, with
' GetZaiShiwakeDenpyoData supplying the empty result dataset.
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports System.Data.SqlClient
Imports System.Data
''' <summary>
''' センター集計表(日計別)出力処理を行います。
''' </summary>
''' <remarks></remarks>
Public Class ZaiHjHibetsuShukeiOutputDac
    Inherits ZaiDacBase

    ''' <summary>
    ''' 仕訳伝票用データを作成します。
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部処理ID</param>
    ''' <param name="strSql">データ取得用SQL</param>
    ''' <param name="kikanFrom">会計期間自</param>
    ''' <param name="kikanTo">会計期間至</param>
    ''' <returns>仕訳伝票データ</returns>
    ''' <remarks></remarks>
    Public Function shiwakeDenpyoCreate(ByVal jimushoID As String, _
                                             ByVal naibuID As Integer, _
                                             ByVal strSql As String, _
                                             ByVal kikanFrom As Date, _
                                             ByVal kikanTo As Date) As DataSet

        Dim paramList As New ParameterCollection               'パラメータ
        Dim ds As DataSet                                   'DataSet
        Dim dbConnection As SqlConnection = Nothing         'DBコネクション
        Dim cmd As SqlCommand                               'DBコマンド
        Dim da As SqlDataAdapter                            'DBアダプタ
        ' This row-count argument for ExecSelect comes from the base default, not from the caller.
        Dim cnt As Integer = RECORD_NOTLIMIT_NUM_DEFAULT    'SELECT文取得件数
        Dim cmtTimeOut As Integer

        dbConnection = Connection.Create(ConnectionName.FINANCE_ENTRY)
        Try
        cmd = dbConnection.CreateCommand

        cmd.CommandType = CommandType.Text

        'コマンドタイムアウト設定
        cmtTimeOut = ServerConfiguration.Instance.CommandTimeout(ConnectionName.FINANCE_ENTRY)

        ' The timeout is read from server configuration for the same connection name that was used
        ' to create the connection.
        cmd.CommandTimeout = cmtTimeOut

        dbConnection.Open()
        '
        'SQL文作成
        '
        ds = New DataSet()

        cmd.CommandText = strSql

        da = New SqlDataAdapter(cmd)

        ' strSql must use these four parameter names: the JIMUSHO_ID and NAIBU_ID constants plus
        ' @kikanFrom and @kikanTo.
        paramList.Add(JIMUSHO_ID, jimushoID) '事務所ID
        paramList.Add(NAIBU_ID, naibuID) '内部処理ID
        paramList.Add("@kikanFrom", kikanFrom) '会計期間自
        paramList.Add("@kikanTo", kikanTo) '会計期間至

        ' This result replaces the empty DataSet created above and is the value returned.
        ds = ExecSelect(strSql, paramList, AddressOf GetZaiShiwakeDenpyoData, cnt)
        Finally
            ' This runs even if ExecSelect throws, so the opened connection is released on both
            ' paths.
            If dbConnection IsNot Nothing Then dbConnection.Dispose()
        End Try


        Return ds

    End Function
    Private Function GetZaiShiwakeDenpyoData() As DataSet
        Dim ds As New VZaiShiwakeDenpyoData
        ' Select filters and unique constraints on the dataset then treat values that differ only
        ' in letter case as distinct.
        CType(ds, DataSet).CaseSensitive = True
        Return CType(ds, DataSet)
    End Function
End Class
