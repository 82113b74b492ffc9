' Reads account master rows from M_ZaiKanjoKamoku for the caller's office and client, limited to
' ShiyoKbn = 1. One query joins M_ZaiNikkeiHyoKamokuInfo and orders by its SortNumber; the other
' reads the master alone, ordered by KamokuCodeChar. Both are assembled from the shared SQL
' fragments and run through ExecSelect, which is given GetZaiKanjoKamokuDataSet to create the
' typed data set it fills.
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Framework.Data
Imports System.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiDacBase
Imports System.Data.SqlClient

''' <summary>
''' 財務処理アクセスオブジェクト：試算表基本情報
''' </summary>
''' <remarks>試算表関連データアクセス</remarks>
<ClassVersion("1.9.0")>
Public Class ZaiSwKanjoKamokuNikkeiDac
    Inherits ZaiKanjoKamokuDac

    ''' <summary>
    ''' Each fragment ends with a space so they can be joined directly. They must be joined in this
    ''' order: SELECT, optional JOIN, WHERE, ORDER BY.
    ''' </summary>
    Private Const SelectSqlSelectTable As String = "SELECT m.* FROM dbo.M_ZaiKanjoKamoku m "
    Private Const SelectSqlWhere As String = "WHERE m.JimushoID = @JimushoID AND m.NaibuID = @NaibuID AND m.ShiyoKbn = 1 "
    ''' <summary>
    ''' Because this is an inner join, accounts without a matching row in M_ZaiNikkeiHyoKamokuInfo
    ''' are left out of the daily-report list.
    ''' </summary>
    Private Const SelectSqlInner As String = "INNER JOIN dbo.M_ZaiNikkeiHyoKamokuInfo n ON m.JimushoID = n.JimushoID AND m.NaibuID = n.NaibuID AND m.KamokuNaibuID = n.KamokuNaibuID "
    Private Const SelectSqlOrderByNikkei As String = "ORDER BY n.SortNumber ASC"
    Private Const SelectSqlOrderByKanjo As String = "ORDER BY m.KamokuCodeChar ASC"

    ''' <summary>
    ''' 日計表用勘定科目取得
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <returns>日計表を取得する</returns>
    ''' <remarks></remarks>
    Public Function GetKanjoKamokuNikkeiData(ByVal userContext As UserContextData) As ZaiKanjoKamokuData

        Try

            Dim param As ParameterCollection = New ParameterCollection
            ' The JOIN has to come before WHERE for the SQL to be valid, and n.SortNumber in the
            ' ORDER BY is only available because the join is included.
            Dim sql As String = SelectSqlSelectTable & _
                                SelectSqlInner & _
                                SelectSqlWhere & _
                                SelectSqlOrderByNikkei

            '共通パラメータを設定
            param.Add("@JimushoID", userContext.JimushoID)
            param.Add("@NaibuID", userContext.Komonsaki.NaibuID)

            '返却値設定
            Return DirectCast(ExecSelect(sql, param, AddressOf GetZaiKanjoKamokuDataSet, 0), ZaiKanjoKamokuData)

        Catch ex As Exception
            Throw New Pap05DBException("データベースアクセス時に例外が発生しました", ex)
        End Try

    End Function

    ''' <summary>
    ''' 勘定科目マスタテーブルより勘定科目情報を取得し、データセット(返却用データテーブル)を作成する
    ''' </summary>
    ''' <returns>勘定科目データセット</returns>
    ''' <remarks></remarks>
    Public Function GetKanjoKamokuData(ByVal userContext As UserContextData) As ZaiKanjoKamokuData

        Try

            Dim param As ParameterCollection = New ParameterCollection
            ' No JOIN is used here, so ordering by n.SortNumber would fail; the master's own
            ' KamokuCodeChar is used instead.
            Dim sql As String = SelectSqlSelectTable & _
                                SelectSqlWhere & _
                                SelectSqlOrderByKanjo

            '共通パラメータを設定
            param.Add("@JimushoID", userContext.JimushoID)
            param.Add("@NaibuID", userContext.Komonsaki.NaibuID)

            '返却値設定
            Return DirectCast(ExecSelect(sql, param, AddressOf GetZaiKanjoKamokuDataSet, 0), ZaiKanjoKamokuData)

        Catch ex As Exception
            ' Every failure, including a failed cast, reaches the caller as Pap05DBException with
            ' the original exception kept as the inner exception.
            Throw New Pap05DBException("データベースアクセス時に例外が発生しました", ex)
        End Try

    End Function

    ''' <summary>
    ''' 勘定科目マスタテーブル構造と同一の返却用データセット(データテーブル)を返す
    ''' </summary>
    ''' <returns>空のデータセット(データテーブル)</returns>
    ''' <remarks></remarks>
    Private Function GetZaiKanjoKamokuDataSet() As DataSet

        Dim dt = New ZaiKanjoKamokuData
        ' Setting CaseSensitive makes string comparisons within M_ZaiKanjoKamoku (Select, filters,
        ' key lookups) distinguish upper and lower case.
        dt.M_ZaiKanjoKamoku.CaseSensitive = True
        Return dt

    End Function

End Class
