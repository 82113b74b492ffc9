' Runs a caller-supplied SELECT for journal-slip data on the FINANCE_ENTRY connection, filtered
' only by a slip-date range. Rows come back in a case-sensitive VZaiShiwakeDenpyoData dataset.
' ShiwakeDenpyoCreate opens the connection with the configured timeout, then passes the SQL and
' both date parameters to the inherited ExecSelect, with GetZaiShiwakeDenpyoData as the dataset
' factory.
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports System.Data.SqlClient
Imports System.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
''' <summary>
''' 年間集計表(日計別)出力処理を行います。
''' </summary>
''' <remarks></remarks>
Public Class ZaiHjNenkanShukeiOutputDac
    Inherits ZaiDacBase

    ''' <summary>
    ''' 仕訳伝票用データを作成します。
    ''' </summary>
    ''' <returns>会計データ</returns>
    ''' <remarks></remarks>
    Public Function ShiwakeDenpyoCreate(ByVal strSql As String, _
                                        ByVal denpyoHanniFrom As Date, _
                                        ByVal denpyoHanniTo As Date) As DataSet

        Dim paramList As New ParameterCollection               'パラメータ
        Dim ds As DataSet                                   'DataSet
        Dim dbConnection As SqlConnection = Nothing         'DBコネクション
        Dim cmd As SqlCommand                               'DBコマンド
        Dim da As SqlDataAdapter                            'DBアダプタ
        Dim cnt As Integer = RECORD_NOTLIMIT_NUM_DEFAULT    'SELECT文取得件数
        Dim cmtTimeOut As Integer

        dbConnection = Connection.Create(ConnectionName.FINANCE_ENTRY)
        cmd = dbConnection.CreateCommand

        cmd.CommandType = CommandType.Text

        'コマンドタイムアウト設定
        cmtTimeOut = ServerConfiguration.Instance.CommandTimeout(ConnectionName.FINANCE_ENTRY)
        cmd.CommandTimeout = cmtTimeOut

        dbConnection.Open()

        '
        'SQL文作成
        '
        ds = New DataSet()

        ' strSql must refer to @denpyoHanniFrom and @denpyoHanniTo; unlike the daily summary, no
        ' office ID or internal process ID is bound.
        paramList.Add("@denpyoHanniFrom", denpyoHanniFrom) '伝票日付範囲自
        paramList.Add("@denpyoHanniTo", denpyoHanniTo) '伝票日付範囲至

        cmd.CommandText = strSql

        da = New SqlDataAdapter(cmd)

        '取得処理を行う
        Try
            ' The method returns from inside Try, and the Finally below still runs before the
            ' value reaches the caller.
            Return ExecSelect(strSql, paramList, AddressOf GetZaiShiwakeDenpyoData, cnt)
        Finally
            ' The connection is released whether ExecSelect returns or throws.
            dbConnection.Dispose()
        End Try

    End Function
    Private Function GetZaiShiwakeDenpyoData() As DataSet
        Dim ds As New VZaiShiwakeDenpyoData
        ' Filters and constraints on the result treat letter case as significant.
        CType(ds, DataSet).CaseSensitive = True
        Return CType(ds, DataSet)
    End Function
End Class
