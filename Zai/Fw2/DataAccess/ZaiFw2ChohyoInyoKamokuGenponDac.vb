' Reads and deletes rows of the M_ZaiChohyoInyoKamokuGenpon table, adding to the inherited
' ZaiChohyoInyoKamokuGenponDac. The select fetches every row for one JimushoID,
' KamokuTaikeiNaibuID and ChohyoNumber, sorted by HyoKbn then GyoRenban, into the
' ZaiChohyoInyoKamokuGenponData that the private factory builds. The delete takes such a dataset
' back and removes its rows one statement at a time. Both public methods run either without a
' connection or on a connection and transaction the caller supplies, so a caller can run several
' calls on one shared transaction.
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 帳票引用科目源泉(ZaiFw2ChohyoInyoKamokuGenpon)マスタテーブルに接続するクラス
''' </summary>
<ClassVersionAttribute("1.0.0")> _
    Public Class ZaiFw2ChohyoInyoKamokuGenponDac

    Inherits Fw.DataAccess.ZaiChohyoInyoKamokuGenponDac

#Region "代表クラスの情報を取得 SELECT"
    ''' <summary>
    ''' 帳票引用科目源泉マスタを取得する
    ''' </summary>
    Public Function SelectInfoFw2ByJimushoIDKamokuTaikeiNaibuIDChohyoNumber(ByVal jimushoID As String, ByVal kamokuTaikeiNaibuID As Integer, ByVal chohyoNumber As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0) As DataSet

        ' Values are bound as named parameters rather than joined into the SQL text, and these
        ' three values alone decide which rows come back.
        Dim parameters As New DacBase.ParameterCollection
        parameters.Add("@JimushoID", jimushoID)
        parameters.Add("@KamokuTaikeiNaibuID", kamokuTaikeiNaibuID)
        parameters.Add("@ChohyoNumber", chohyoNumber)

        ' The connection decides the overload. With no connection the transaction argument is
        ' ignored even if supplied; with one, the query runs on con and trans. The SQL text is the
        ' same in both branches.
        If con Is Nothing Then
            ' ExecSelect gets a delegate to GetChohyoInyoKamokuGenpon, which supplies the empty
            ' typed dataset for the result, and dataVersion is passed through unchanged.
            Return Me.ExecSelect("SELECT JimushoID, KamokuTaikeiNaibuID, ChohyoNumber, HyoKbn, GyoRenban, " & _
                                 "InyoKamokuKbn, InyoKamokuNaibuID, RowVersion, LastUpdateUserID, " & _
                                 "LastUpdateTime " & _
                                 "FROM M_ZaiChohyoInyoKamokuGenpon " & _
                                 "WHERE JimushoID = @JimushoID " & _
                                 "AND KamokuTaikeiNaibuID = @KamokuTaikeiNaibuID " & _
                                 "AND ChohyoNumber = @ChohyoNumber " & _
                                 "ORDER BY HyoKbn, GyoRenban".ToString(), _
                                 parameters, New DacBase.GetDataSet(AddressOf GetChohyoInyoKamokuGenpon), dataVersion)
        Else
            Return Me.ExecSelect(con, trans, "SELECT JimushoID, KamokuTaikeiNaibuID, ChohyoNumber, HyoKbn, GyoRenban, " & _
                                 "InyoKamokuKbn, InyoKamokuNaibuID, RowVersion, " & _
                                 "LastUpdateUserID, LastUpdateTime " & _
                                 "FROM M_ZaiChohyoInyoKamokuGenpon " & _
                                 "WHERE JimushoID = @JimushoID " & _
                                 "AND KamokuTaikeiNaibuID = @KamokuTaikeiNaibuID " & _
                                 "AND ChohyoNumber = @ChohyoNumber " & _
                                 "ORDER BY HyoKbn, GyoRenban".ToString(), _
                                 parameters, New DacBase.GetDataSet(AddressOf GetChohyoInyoKamokuGenpon), dataVersion)
        End If
    End Function

    ''' <summary>
    ''' 帳票引用科目源泉マスタのデータセットを生成する
    ''' </summary>
    Private Function GetChohyoInyoKamokuGenpon() As DataSet
        ' With CaseSensitive set to True, string comparisons inside the dataset, such as Select
        ' filters and unique constraints, treat "a" and "A" as different.
        Dim info As New ZaiChohyoInyoKamokuGenponData
        info.CaseSensitive = True
        Return info
    End Function
#End Region

#Region "代表クラスの情報を削除"
    ''' <summary>
    ''' 帳票引用科目源泉マスタを削除する
    ''' </summary>
    Public Function DeleteInfoFw2Data(ByVal chohyoInyoKamokuGenpon As ZaiChohyoInyoKamokuGenponData, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0) As Integer

        ' The seven parameters are created once without values and refilled for each row, so each
        ' ExecDelete call reuses the same collection.
        Dim ret As Integer
        Dim parameters As New DacBase.ParameterCollection
        parameters.Add("@JimushoID")
        parameters.Add("@KamokuTaikeiNaibuID")
        parameters.Add("@ChohyoNumber")
        parameters.Add("@HyoKbn")
        parameters.Add("@GyoRenban")
        parameters.Add("@InyoKamokuKbn")
        parameters.Add("@InyoKamokuNaibuID")

        ' ret adds up the affected-row counts; an empty table skips the loop and returns 0.
        ret = 0
        ' Rows are read whatever their RowState, so no row may be in the Deleted state, since
        ' reading a deleted row's columns throws.
        For Each row As ZaiChohyoInyoKamokuGenponData.M_ZaiChohyoInyoKamokuGenponRow In chohyoInyoKamokuGenpon.M_ZaiChohyoInyoKamokuGenpon
            parameters("@JimushoID").Value = row.JimushoID
            parameters("@KamokuTaikeiNaibuID").Value = row.KamokuTaikeiNaibuID
            parameters("@ChohyoNumber").Value = row.ChohyoNumber
            parameters("@HyoKbn").Value = row.HyoKbn
            parameters("@GyoRenban").Value = row.GyoRenban
            parameters("@InyoKamokuKbn").Value = row.InyoKamokuKbn
            parameters("@InyoKamokuNaibuID").Value = row.InyoKamokuNaibuID

            ' Each row gets its own DELETE statement; when con and trans are given, every row's
            ' statement runs on that connection and transaction.
            If con Is Nothing Then
                ' The WHERE clause compares all seven columns but not RowVersion, so a statement
                ' removes only records equal in all seven values. For example, three rows that
                ' each match one record return 3, and a row that matches none adds 0.
                ret += Me.ExecDelete("DELETE " & _
                                     "FROM M_ZaiChohyoInyoKamokuGenpon " & _
                                     "WHERE JimushoID = @JimushoID " & _
                                     "AND KamokuTaikeiNaibuID = @KamokuTaikeiNaibuID " & _
                                     "AND ChohyoNumber = @ChohyoNumber " & _
                                     "AND HyoKbn = @HyoKbn " & _
                                     "AND GyoRenban = @GyoRenban " & _
                                     "AND InyoKamokuKbn = @InyoKamokuKbn " & _
                                     "AND InyoKamokuNaibuID = @InyoKamokuNaibuID", _
                                    parameters, dataVersion)
            Else
                ret += Me.ExecDelete(con, trans, "DELETE " & _
                                     "FROM M_ZaiChohyoInyoKamokuGenpon " & _
                                     "WHERE JimushoID = @JimushoID " & _
                                     "AND KamokuTaikeiNaibuID = @KamokuTaikeiNaibuID " & _
                                     "AND ChohyoNumber = @ChohyoNumber " & _
                                     "AND HyoKbn = @HyoKbn " & _
                                     "AND GyoRenban = @GyoRenban " & _
                                     "AND InyoKamokuKbn = @InyoKamokuKbn " & _
                                     "AND InyoKamokuNaibuID = @InyoKamokuNaibuID", _
                                    parameters, dataVersion)
            End If
        Next
        ' Comparing this total with the number of rows passed in shows whether every row found a
        ' match.
        Return ret
    End Function
#End Region

End Class
