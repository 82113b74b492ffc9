' Reads the total-account rows with ShiyoKbn '1' for one office and client from M_ZaiGokeiKamoku,
' as an overload of the base total-account data-access class that can also sort them by GokeiCode.
' The query runs on the caller's connection and transaction when a connection is given, and
' otherwise through the base overload without one. The result is filled into a case-sensitive
' ZaiGokeiKamokuData made by GetGokeiKamokuData.
Option Explicit On
Option Strict On

Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.Text
Imports System.Data.SqlClient

''' <summary>
''' 合計科目データアクセスクラス.
''' </summary>
<Framework.Library.Attribute.ClassVersion("1.2.2")> _
Public Class ZaiCfGokeiKamokuDac
    Inherits Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiGokeiKamokuDac

#Region "公開メソッド"

    ''' <summary>
    ''' 合計科目データの読込処理
    ''' </summary>
    ''' <param name="jimushoID">操作を行う事務所ID</param>
    ''' <param name="naibuID">操作を行う顧問先ID</param>
    ''' <param name="orderByFlag">オーダーバイフラグ</param>
    ''' <param name="con">SQL接続</param>
    ''' <param name="trans">SQLトランザクション</param>
    ''' <param name="dataVersion">データバージョン</param>
    ''' <returns>読込処理結果</returns>
    ''' <history>
    ''' 1.2.2 2010/02/01　原本29-1条件でSelectできない――処理追加
    ''' </history>
    Public Overloads Function SelectInfoShiyoKbn(ByVal jimushoID As String, ByVal naibuID As Integer, _
                                                 Optional ByVal orderByFlag As Boolean = False, _
                                                 Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                                 Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                                 Optional ByVal dataVersion As Integer = 0) As DataSet

        Dim sql As New StringBuilder
        ' All columns are selected so the typed dataset's table is filled as a whole. ShiyoKbn is
        ' compared to the literal '1', so only rows with that code are returned.
        sql.Append("SELECT    * ")
        sql.Append("  FROM    M_ZaiGokeiKamoku ")
        sql.Append(" WHERE    JimushoID = @JimushoID ")
        sql.Append("   AND    NaibuID = @NaibuID ")
        sql.Append("   AND    ShiyoKbn = '1' ")

        ' * オーダーバイ処理の追加（1.2.2）
        If orderByFlag Then
            sql.Append(" ORDER BY GokeiCode ")
        End If

        '　パラメータ設定
        Dim param As New DacBase.ParameterCollection
        param.Add("@JimushoID", jimushoID)
        param.Add("@NaibuID", naibuID)

        'SQL文の実行
        If con Is Nothing Then
            Return Me.ExecSelect(sql.ToString, param, AddressOf GetGokeiKamokuData, dataVersion)
        Else
            Return Me.ExecSelect(con, trans, sql.ToString, param, AddressOf GetGokeiKamokuData, dataVersion)
        End If

    End Function

#End Region

#Region "内部処理"

    ''' <summary>
    ''' 合計科目のデータセットを取得する。
    ''' </summary>
    ''' <returns>合計科目のデータセット</returns>
    Private Function GetGokeiKamokuData() As DataSet

        Dim res As New ZaiGokeiKamokuData
        ' CaseSensitive makes string comparisons inside the returned dataset distinguish upper and
        ' lower case.
        res.CaseSensitive = True
        Return res

    End Function

#End Region

End Class
