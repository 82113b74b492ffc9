' Reads the accounts to print from M_ZaiKanjoKamoku for one office and internal ID, each with the
' display name of its tax category taken from M_ZaiKazeiKbn. The output mode in kamokuHani decides
' the filters. Range mode adds From/To bounds. Chosen-code mode keeps only the listed codes. Any
' other mode drops the listed codes. Rows are ordered by KamokuCodeChar and loaded into a
' CZaiOutputiKamokuData built by the factory handed to the base ExecSelect, on the caller's
' connection and transaction when one is given.
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data

''' <summary>
''' 消費税区分集計表（科目別）用の勘定科目情報を取得するDataAccessObjectクラス
''' </summary>
''' <remarks></remarks>
Public Class ZaiShKazeiKbnDac
    Inherits DacBase

    ''' <summary>出力単位：全ての科目</summary>
    Private Const KamokuHaniAll As Integer = 0
    ''' <summary>出力単位：科目範囲指定</summary>
    Private Const KamokuHaniRange As Integer = 1
    ''' <summary>出力単位：科目指定</summary>
    Private Const KamokuHaniShitei As Integer = 2

#Region "Public Method"

    ''' <summary>
    ''' 出力する勘定科目（科目の課税区分名称付き）を抽出する
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="kamokuCodeFrom">科目コードFrom（科目範囲指定のとき）</param>
    ''' <param name="kamokuCodeTo">科目コードTo（科目範囲指定のとき）</param>
    ''' <param name="kamokuHani">出力単位 0:全ての科目 1:科目範囲指定 2:科目指定</param>
    ''' <param name="shiteiKamokuData">科目コード（KamokuCode）の表。0,1 のときは除く科目、2 のときは出力する科目</param>
    ''' <param name="kariukeShohizei">仮受消費税科目</param>
    ''' <param name="karibaraiShohizei">仮払消費税科目</param>
    ''' <returns>CZaiOutputiKamokuData</returns>
    Public Function SelectInfoCyusyutsuKamokuInfo(ByVal jimushoID As String, _
                                                  ByVal naibuID As Integer, _
                                                  ByVal kamokuCodeFrom As String, _
                                                  ByVal kamokuCodeTo As String, _
                                                  ByVal kamokuHani As Integer, _
                                                  ByVal shiteiKamokuData As DataSet, _
                                                  ByVal kariukeShohizei As DataSet, _
                                                  ByVal karibaraiShohizei As DataSet, _
                                                  Optional ByVal con As SqlConnection = Nothing, _
                                                  Optional ByVal trans As SqlTransaction = Nothing, _
                                                  Optional ByVal dataVersion As Integer = 0) As DataSet

        Dim prmCol As New ParameterCollection
        Dim sql As New System.Text.StringBuilder

        sql.Append("SELECT ")
        sql.Append("K.KamokuNaibuID, ")
        sql.Append("K.KamokuCode, ")
        sql.Append("K.KamokuCodeChar, ")
        sql.Append("K.HyojiName, ")
        sql.Append("K.KariKashiKbn, ")
        sql.Append("K.KazeiKbn, ")
        ' MAX makes the correlated subquery return one value even if several tax rows share the
        ' key; with no matching row the column is NULL.
        sql.Append("(SELECT MAX(Z.HyojiName1) FROM M_ZaiKazeiKbn Z ")
        sql.Append(" WHERE Z.JimushoID = K.JimushoID AND Z.NaibuID = K.NaibuID AND Z.KazeiKbn = K.KazeiKbn) AS KamokuKazeiName ")
        sql.Append("FROM M_ZaiKanjoKamoku K ")
        sql.Append("WHERE K.JimushoID = @JimushoID ")
        sql.Append("AND K.NaibuID = @NaibuID ")
        prmCol.Add("@JimushoID", jimushoID)
        prmCol.Add("@NaibuID", naibuID)

        ' From/To are read only in range mode; all other modes ignore them.
        If kamokuHani = KamokuHaniRange Then
            sql.Append("AND K.KamokuCode >= @KamokuCodeFrom ")
            sql.Append("AND K.KamokuCode <= @KamokuCodeTo ")
            prmCol.Add("@KamokuCodeFrom", NullReplace.NInt(kamokuCodeFrom))
            prmCol.Add("@KamokuCodeTo", NullReplace.NInt(kamokuCodeTo))
        End If

        ' 指定科目（科目指定では出力する科目、その他では除く科目）
        Dim codes As New List(Of String)
        ' A Nothing DataSet, or one with no tables, yields no codes, so no IN or NOT IN clause is
        ' built except in chosen-code mode.
        If shiteiKamokuData IsNot Nothing AndAlso shiteiKamokuData.Tables.Count > 0 Then
            For Each row As DataRow In shiteiKamokuData.Tables(0).Rows
                ' Reading a column of a deleted DataRow throws, so such rows are skipped, as are
                ' null codes.
                If row.RowState = DataRowState.Deleted OrElse IsDBNull(row("KamokuCode")) Then Continue For
                ' Names are numbered by codes.Count, not by row index, so skipped rows leave no
                ' gaps: rows 101, null, 205 give @ShiteiKamokuCode0 and @ShiteiKamokuCode1. Only
                ' these generated names enter the SQL text; the codes travel as parameter values.
                Dim name As String = String.Format("@ShiteiKamokuCode{0}", codes.Count)
                codes.Add(name)
                prmCol.Add(name, NullReplace.NInt(row("KamokuCode")))
            Next
        End If
        If kamokuHani = KamokuHaniShitei Then
            If codes.Count = 0 Then
                ' With no usable code, chosen-code mode returns no rows rather than every account,
                ' and an empty IN () list would not be valid SQL.
                sql.Append("AND 1 = 0 ")
            Else
                sql.Append("AND K.KamokuCode IN (" & String.Join(", ", codes) & ") ")
            End If
        ElseIf codes.Count > 0 Then
            ' In all-accounts and range modes the listed codes are excluded; with none listed, no
            ' filter is added.
            sql.Append("AND K.KamokuCode NOT IN (" & String.Join(", ", codes) & ") ")
        End If

        sql.Append("ORDER BY K.KamokuCodeChar")

        ' Without a connection the base runs the query itself; otherwise it uses the given
        ' connection and transaction.
        If con Is Nothing Then
            Return MyBase.ExecSelect(sql.ToString, prmCol, AddressOf GetCZaiOutputiKamokuDataSet, dataVersion)
        Else
            Return MyBase.ExecSelect(con, trans, sql.ToString, prmCol, AddressOf GetCZaiOutputiKamokuDataSet, dataVersion)
        End If
    End Function

#End Region

#Region "Private Method"

    ''' <summary>
    ''' データセットを生成する
    ''' </summary>
    Private Function GetCZaiOutputiKamokuDataSet() As DataSet
        ' Gives ExecSelect a new typed DataSet for each call.
        Return New CZaiOutputiKamokuData
    End Function

#End Region

End Class
