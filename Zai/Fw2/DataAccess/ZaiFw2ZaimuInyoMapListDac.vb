' Reads rows of M_ZaiZaimuInyoMapList for one office and one account-system ID. The search builds
' a fixed eight-column SELECT, binds the two keys, and gives ExecSelect the private factory that
' creates the empty typed ZaiZaimuInyoMapListData to fill.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase

''' <remarks>
''' 財務帳簿の鏡用資産負債科目マッピングリスト(M_ZaiZaimuInyoMapList)のためのDacクラス
''' </remarks>
''' <history>
''' [作成者]Version 1.0.0
''' [作成日]2013/10/11
'''</history>
<ClassVersionAttribute("1.0.0")> _
Public Class ZaiFw2ZaimuInyoMapListDac
    Inherits Zai.Fw.DataAccess.ZaiZaimuInyoMapListDac

#Region " 検索 "

    ''' ----------------------------------------------------------------------------
    ''' <summary>
    ''' 財務帳簿の鏡用資産負債科目マッピングリスト(M_ZaiZaimuInyoMapList)
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="kamokuTaikeiID">科目体系ID</param>
    ''' <param name="con">トランザクションコネクション[SqlClient.SqlConnection]</param>
    ''' <param name="trans">SQLトランザクション[SqlClient.SqlTransaction]</param>
    ''' <param name="dataVersion">データバージョン[Integer]</param>
    ''' <returns>データセット[DataSet]</returns><remarks></remarks>
    ''' <history>
    ''' [作成]2013/10/11 INAI_1871
    ''' </history>
    '''-------------------------------------------------------------------------
    Public Function SelectInfoFw2kamokuTaikeiID(ByVal jimushoID As String, ByVal kamokuTaikeiID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0) As DataSet

        Dim parameters As New ParameterCollection
        Dim query As New System.Text.StringBuilder
        ' RowVersion and the last-update user and time are selected along with the mapping
        ' columns, so the returned rows carry them too.
        query.Append("SELECT JimushoID,KamokuTaikeiID,YosoKbn,KamokuKijunCode,KamokuNaibuCode,RowVersion,LastUpdateUserID,LastUpdateTime ")
        query.Append("FROM M_ZaiZaimuInyoMapList ")
        query.Append("WHERE JimushoID = @JimushoID ")
        query.Append("AND ")
        ' Both conditions are exact matches on bound parameters, and no other filter applies.
        ' Every mapping row for the pair is returned, or none.
        query.Append("KamokuTaikeiID = @KamokuTaikeiID")
        parameters.Add("@JimushoID", jimushoID)
        parameters.Add("@KamokuTaikeiID", kamokuTaikeiID)
        ' Identical SQL in both branches. A supplied connection and transaction make the read part
        ' of the caller's transaction.
        If con Is Nothing Then
            Return ExecSelect(query.ToString(), parameters, AddressOf GetZaiZaimuInyoMapListSet, dataVersion)
        Else
            Return ExecSelect(con, trans, query.ToString(), parameters, AddressOf GetZaiZaimuInyoMapListSet, dataVersion)
        End If
    End Function

    ''' ----------------------------------------------------------------------------
    ''' <summary>
    ''' 財務帳簿の鏡用資産負債科目マッピングリストデータセット取得
    ''' </summary>
    ''' <returns>[DataSet]財務帳簿の鏡用資産負債科目マッピングリストデータセット</returns><remarks></remarks>
    ''' <history>
    ''' [作成]2013/10/11 INAI_1871
    ''' </history>
    '''-------------------------------------------------------------------------
    Private Function GetZaiZaimuInyoMapListSet() As DataSet

        ' Returns an empty ZaiZaimuInyoMapListData with CaseSensitive set, so string comparisons
        ' in its tables are case-sensitive.
        Dim data As New Zai.Fw.Data.ZaiZaimuInyoMapListData
        data.CaseSensitive = True
        Return data
    End Function

#End Region

End Class
