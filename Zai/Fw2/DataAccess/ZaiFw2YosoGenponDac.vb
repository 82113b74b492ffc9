' Reads the element rows of M_ZaiYosoGenpon that belong to one office and one account-system
' internal ID. The public search binds both keys and runs a fixed column list through ExecSelect.
' The private GetYosoGenpon factory supplies the empty typed DataSet that receives the rows.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

''' <remarks>
''' 共通_要素(M_ZaiYosoGenpon)のためのDacクラス
''' </remarks>
''' <history>
''' [作成者]Version 1.0.0
''' [作成日]2013/09/19
'''--------------------------------------------------------------------
''' [作成日]2013/10/04
''' [変更理由]
'''     [INAI_1466] 決算書作成：定型フォーム出力処理
''' </history>
<ClassVersionAttribute("1.0.1")> _
Public Class ZaiFw2YosoGenponDac
    Inherits ZaiYosoGenponDac

#Region "検索"

#Region "SQL"

    ''' ----------------------------------------------------------------------------
    ''' <summary>
    ''' 共通_要素(M_ZaiYosoGenpon)
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="kamokuTaikeiNaibuID">科目体系内部ID</param>
    ''' <param name="con">トランザクションコネクション[SqlClient.SqlConnection]</param>
    ''' <param name="trans">SQLトランザクション[SqlClient.SqlTransaction]</param>
    ''' <param name="dataVersion">データバージョン[Integer]</param>
    ''' <returns>データセット[DataSet]</returns>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' [作成者]Version 1.0.0
    ''' [作成日]2013/09/19
    ''' </history>
    '''-------------------------------------------------------------------------
    Public Function SelectInfoFw2ByJimushoIDKamokuTaikeiNaibuID(ByVal jimushoID As String, ByVal kamokuTaikeiNaibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0) As DataSet
        ' Both keys are bound as parameters and the WHERE clause matches them exactly. The result
        ' is every element row for that pair, or an empty table when there are none.
        Dim parameters As New ParameterCollection
        parameters.Add("@JimushoID", jimushoID)
        parameters.Add("@KamokuTaikeiNaibuID", kamokuTaikeiNaibuID)

        ' The two branches send identical SQL. Passing a connection only decides whether the read
        ' runs inside the caller's transaction.
        If con Is Nothing Then
            Return ExecSelect("SELECT JimushoID, KamokuTaikeiNaibuID, YosoKbn, YosoName, GroupName, RowVersion, LastUpdateUserID, LastUpdateTime FROM M_ZaiYosoGenpon WHERE JimushoID = @JimushoID AND KamokuTaikeiNaibuID = @KamokuTaikeiNaibuID ", parameters, AddressOf GetYosoGenpon, dataVersion)
        Else
            Return ExecSelect(con, trans, "SELECT JimushoID, KamokuTaikeiNaibuID, YosoKbn, YosoName, GroupName, RowVersion, LastUpdateUserID, LastUpdateTime FROM M_ZaiYosoGenpon WHERE JimushoID = @JimushoID AND KamokuTaikeiNaibuID = @KamokuTaikeiNaibuID ", parameters, AddressOf GetYosoGenpon, dataVersion)
        End If
    End Function

#End Region

    ''' ----------------------------------------------------------------------------
    ''' <summary>
    ''' 共通_要素データセット取得
    ''' </summary>
    ''' <returns>[DataSet]共通_要素データセット</returns>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' [作成者]Version 1.0.0
    ''' [作成日]2013/09/19
    ''' </history>
    '''-------------------------------------------------------------------------
    Private Function GetYosoGenpon() As DataSet
        ' Returns a new ZaiYosoGenponData with CaseSensitive set, so string comparisons inside its
        ' tables are case-sensitive.
        Dim data As New Zai.Fw.Data.ZaiYosoGenponData
        data.CaseSensitive = True
        Return data
    End Function

#End Region

End Class
