' Reads every M_ZaiChohyoName row for one JimushoID into a case-sensitive ZaiChohyoNameData,
' either without a connection or on a connection and transaction the caller supplies.
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 帳票名称マスタテーブルに接続するクラス
''' </summary>
<ClassVersionAttribute("1.0.0")> _
Public Class ZaiFw2ChohyoNameDac
    Inherits Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiChohyoNameDac

#Region "帳票名称マスタのデータを取得する(GetData)"
    ''' <summary>
    ''' 帳票名称マスタを取得する
    ''' </summary>
    Public Function SelectInfoFw2ByJimushoID(ByVal jimushoID As String, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet

        ' JimushoID is the only filter, so all ChohyoNumber entries for that value come back in
        ' one dataset.
        Dim parameters As New DacBase.ParameterCollection
        parameters.Add("@JimushoID", jimushoID)

        ' With no connection the trans argument is ignored; otherwise the same query runs on con
        ' and trans.
        If con Is Nothing Then
            ' The query has no ORDER BY, so the row order is whatever the database returns.
            Return Me.ExecSelect("SELECT JimushoID,ChohyoNumber,ChohyoName,RowVersion,LastUpdateUserID,LastUpdateTime " & _
                                 "FROM M_ZaiChohyoName " & _
                                 "WHERE JimushoID = @JimushoID", _
                                 parameters, New DacBase.GetDataSet(AddressOf GetChohyoName), DataVersion)
        Else
            Return Me.ExecSelect(con, trans, "SELECT JimushoID,ChohyoNumber,ChohyoName,RowVersion,LastUpdateUserID,LastUpdateTime " & _
                                 "FROM M_ZaiChohyoName " & _
                                 "WHERE JimushoID = @JimushoID", _
                                 parameters, New DacBase.GetDataSet(AddressOf GetChohyoName), DataVersion)
        End If
    End Function

    ''' <summary>
    ''' 帳票名称マスタのデータセットを生成する
    ''' </summary>
    Private Function GetChohyoName() As DataSet
        ' GetChohyoName is passed to ExecSelect as a delegate, and the CaseSensitive setting makes
        ' string comparisons within the returned dataset case sensitive.
        Dim info As New ZaiChohyoNameData
        info.CaseSensitive = True
        Return info
    End Function
#End Region

End Class
