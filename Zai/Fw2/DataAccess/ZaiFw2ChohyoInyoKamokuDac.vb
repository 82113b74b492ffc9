' Deletes and reads M_ZaiChohyoInyoKamoku rows. The delete issues one DELETE for each row of a
' ZaiChohyoInyoKamokuData's M_ZaiChohyoInyoKamoku table, matching on six key columns, and adds up
' what each call returns. The select fetches every row for an office ID, internal ID and report
' number in a fixed order. It passes GetChohyoInyoKamoku to ExecSelect as the factory for the
' DataSet it returns. Both methods use the caller's connection and transaction when con is given,
' and otherwise call the base overload that takes no connection.
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.Data.SqlClient

''' <summary>
''' 帳票別Fw2用の帳票引用科目テーブル用データアクセスクラス
''' </summary>
<ClassVersionAttribute("1.0.1")> _
Public Class ZaiFw2ChohyoInyoKamokuDac
    Inherits Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiChohyoInyoKamokuDac


#Region "DeleteInfoFw2ChohyoInyoKamokuを追加(No.2681の再対応)"

    ''' <summary>
    ''' M_ZaiChohyoInyoKamokuの指定されたキーのレコードを削除する
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="chohyoInyoKamokuData">帳票別引用科目保持データ</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    Public Overloads Function DeleteInfoFw2ChohyoInyoKamoku(ByVal jimushoID As String, _
                                                           ByVal naibuID As Integer, _
                                                           ByVal chohyoInyoKamokuData As ZaiChohyoInyoKamokuData, _
                                                           Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                                           Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                                           Optional ByVal DataVersion As Integer = 0) As Integer

        ' The key has six columns. jimushoID and naibuID come from the arguments, and
        ' ChohyoNumber, HyoKbn, GyoRenban and InyoKamokuNaibuID come from each data row in turn.
        Dim sql As New System.Text.StringBuilder()

        sql.Append("DELETE ")
        sql.Append("FROM M_ZaiChohyoInyoKamoku ")
        sql.Append("WHERE ")
        sql.Append("JimushoID = @JimushoID")
        sql.Append(" AND NaibuID = @NaibuID")
        sql.Append(" AND ChohyoNumber = @ChohyoNumber")
        sql.Append(" AND HyoKbn = @HyoKbn")
        sql.Append(" AND GyoRenban = @GyoRenban")
        sql.Append(" AND InyoKamokuNaibuID = @InyoKamokuNaibuID")


        Dim param As New DacBase.ParameterCollection
        ' The parameters are added by name only. The same six are reused for every row, and their
        ' values are overwritten on each pass of the loop below.
        param.Add("@JimushoID")
        param.Add("@NaibuID")
        param.Add("@ChohyoNumber")
        param.Add("@HyoKbn")
        param.Add("@GyoRenban")
        param.Add("@InyoKamokuNaibuID")

        ' Running total. If the table has no rows, the loop body never runs and the method returns
        ' 0.
        Dim ret As Integer = 0

        'データ件数分直接ExecDeleteを呼ぶ
        For i As Integer = 0 To chohyoInyoKamokuData.M_ZaiChohyoInyoKamoku.Count - 1

            ' Office ID and internal ID are reassigned on every pass even though they never
            ' change. The four row-specific values replace the previous row's, so each ExecDelete
            ' sees only the current row's key. For example, if two rows each return 1, ret ends at
            ' 2.
            param.Items("@JimushoID").Value = jimushoID
            param.Items("@NaibuID").Value = naibuID
            param.Items("@ChohyoNumber").Value = chohyoInyoKamokuData.M_ZaiChohyoInyoKamoku(i).ChohyoNumber
            param.Items("@HyoKbn").Value = chohyoInyoKamokuData.M_ZaiChohyoInyoKamoku(i).HyoKbn
            param.Items("@GyoRenban").Value = chohyoInyoKamokuData.M_ZaiChohyoInyoKamoku(i).GyoRenban
            param.Items("@InyoKamokuNaibuID").Value = chohyoInyoKamokuData.M_ZaiChohyoInyoKamoku(i).InyoKamokuNaibuID

            If con Is Nothing Then
                ret = ret + MyBase.ExecDelete(sql.ToString, param, DataVersion)
            Else
                ret = ret + MyBase.ExecDelete(con, trans, sql.ToString, param, DataVersion)
            End If

        Next

        ' This is the sum of the ExecDelete results for all rows, not the result of a single
        ' statement.
        Return ret

    End Function
#End Region

#Region "SELECT"

    ''' <summary>
    ''' M_ZaiChohyoInyoKamokuテーブルの指定されたキーのレコードを返す
    ''' </summary>
    Public Overloads Function SelectInfoFw2ByJimushoIDNaibuIDChohyoNumber(ByVal jimushoID As String, _
                                                        ByVal naibuID As Integer, _
                                                        ByVal chohyoNumber As Integer, _
                                                        Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                                        Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                                        Optional ByVal dataVersion As Integer = 0) As DataSet

        ' The filter uses only three of the key columns, so every HyoKbn, GyoRenban and
        ' cited-account row of the report is returned.
        Dim param As New DacBase.ParameterCollection
        param.Add("@JimushoID", jimushoID)
        param.Add("@NaibuID", naibuID)
        param.Add("@ChohyoNumber", chohyoNumber)

        If con Is Nothing Then
            ' Rows come back ordered by HyoKbn, then GyoRenban, then InyoKamokuKbn, then
            ' InyoKamokuNaibuID. The column list includes RowVersion and the last-update user and
            ' time.
            Return MyBase.ExecSelect("SELECT JimushoID, " & _
                                             "NaibuID, " & _
                                             "ChohyoNumber, " & _
                                             "HyoKbn, " & _
                                             "GyoRenban, " & _
                                             "InyoKamokuKbn, " & _
                                             "InyoKamokuNaibuID, " & _
                                             "RowVersion, " & _
                                             "LastUpdateUserID, " & _
                                             "LastUpdateTime " & _
                                      "FROM M_ZaiChohyoInyoKamoku " & _
                                      "WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND ChohyoNumber = @ChohyoNumber " & _
                                      "ORDER BY HyoKbn, GyoRenban, InyoKamokuKbn, InyoKamokuNaibuID".ToString, param, AddressOf GetChohyoInyoKamoku, dataVersion)
        Else
            ' Same SQL as the branch above, but run on the caller's connection and transaction. A
            ' change to the query has to be made in both copies.
            Return MyBase.ExecSelect(con, trans, "SELECT JimushoID, " & _
                                             "NaibuID, " & _
                                             "ChohyoNumber, " & _
                                             "HyoKbn, " & _
                                             "GyoRenban, " & _
                                             "InyoKamokuKbn, " & _
                                             "InyoKamokuNaibuID, " & _
                                             "RowVersion, " & _
                                             "LastUpdateUserID, " & _
                                             "LastUpdateTime " & _
                                      "FROM M_ZaiChohyoInyoKamoku " & _
                                      "WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND ChohyoNumber = @ChohyoNumber " & _
                                      "ORDER BY HyoKbn, GyoRenban, InyoKamokuKbn, InyoKamokuNaibuID".ToString, param, AddressOf GetChohyoInyoKamoku, dataVersion)
        End If

    End Function

    ''' <summary>
    ''' ZaiChohyoInyoKamokuDataクラスを返す
    ''' </summary>
    Private Function GetChohyoInyoKamoku() As DataSet

        ' Setting CaseSensitive to True makes string comparisons inside this DataSet
        ' case-sensitive, for example in Select filters and sorting.
        Dim data As New ZaiChohyoInyoKamokuData()
        data.CaseSensitive = True
        Return data


    End Function
#End Region

End Class
