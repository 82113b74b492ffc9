' Adds to the inherited original fixed-cost ratio DAC a delete of every M_ZaiKoteihiHiritsuGenpon
' row for one office and one account system, and returns the row count that ExecDelete reports.
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports System.Text
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

''' <summary>
''' 固定費比率マスタ原本用のデータアクセス
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("1.0.0")>
Public Class ZaiSpKoteihiHiritsuGenponDac
    Inherits ZaiKoteihiHiritsuGenponDac

    ''' <summary>
    ''' 固定費比率マスタ原本テーブルから該当データを削除する（インデックス2）
    ''' </summary>
    ''' <param name="jimushoID">自治体ID</param>
    ''' <param name="kamokuTaikeiNaibuID">科目体系内部ID</param>
    ''' <param name="con">SqlConnection</param>
    ''' <returns>削除件数</returns>
    ''' <remarks>削除対象がない場合でもエラーとしない</remarks>
    Public Function DeleteInfoSpIdx2(ByVal jimushoID As String, _
        ByVal kamokuTaikeiNaibuID As Integer, _
        Optional ByVal con As SqlConnection = Nothing, _
        Optional ByVal trans As SqlTransaction = Nothing, _
        Optional ByVal dataVersion As Integer = 0) As Integer


        Dim params As New DacBase.ParameterCollection
        Dim sql As New StringBuilder

        sql.Append("DELETE FROM M_ZaiKoteihiHiritsuGenpon ")
        sql.Append(" WHERE JimushoID = @JimushoID ")
        sql.Append("   AND KamokuTaikeiNaibuID = @KamokuTaikeiNaibuID ")

        params.Add("@JimushoID", jimushoID)
        params.Add("@KamokuTaikeiNaibuID", kamokuTaikeiNaibuID)

        Dim cnt As Integer = 0
        ' With no connection, the ExecDelete overload without connection arguments is used. With
        ' one, the delete joins the caller's connection and transaction and is committed or rolled
        ' back with them. The result is that single count, so 0 means no row matched.
        If con Is Nothing Then
            cnt = cnt + ExecDelete(sql.ToString(), params, dataVersion)
        Else
            cnt = cnt + ExecDelete(con, trans, sql.ToString(), params, dataVersion)
        End If

        Return cnt
    End Function

End Class
