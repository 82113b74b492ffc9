' Deletes budget rows from M_ZaiYosan that match one office, one internal ID and one kikbn value,
' and returns the row count that ExecDelete reports. When a connection is given, the delete runs
' on it with the given transaction, so it can be rolled back together with the caller's other
' changes.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

''' <remarks>
''' 予算テーブル（M_ZaiYosan）のためのDacクラス
''' </remarks>
''' <history>
''' [作成者]Version 1.0.0
''' [作成日]2014/10/20
'''</history>
<ClassVersionAttribute("1.0.0")> _
Public Class ZaiFw2YosanDac
    Inherits ZaiYosanDac


#Region "削除"

#Region "SQL"
    ''' <summary>
    ''' キー指定でのテーブル行の削除
    ''' </summary>
    ''' <param name="jimushoID">削除条件：[事務所ID]</param>
    ''' <param name="naibuID">削除条件：[内部ID]</param>
    ''' <param name="kikbn">削除条件：[期区分]</param>
    ''' <param name="con">トランザクションコネクション[SqlConnection]</param>
    ''' <param name="trans">SQLトランザクション[SqlTransaction]</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <history>
    ''' [作成者]Version 1.0.0
    ''' [作成日]2014/10/20
    '''</history>
    ''' <returns>処理件数</returns>
    ''' <remarks>
    ''' </remarks>
    Public Function DeleteInfoFw2kikbn(ByVal jimushoID As String, ByVal naibuID As Integer, ByVal kikbn As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer

        Dim parameters As New ParameterCollection
        parameters.Add("@JimushoID", jimushoID)
        parameters.Add("@NaibuID", naibuID)
        parameters.Add("@kikbn", kikbn)
        ' Starts at zero and takes the count from whichever ExecDelete overload runs. Both
        ' branches send the same statement and the same three parameters, so only the connection
        ' handling differs.
        Dim rtnCnt As Integer = 0
        If con Is Nothing Then
            rtnCnt = ExecDelete("DELETE FROM M_ZaiYosan WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND kikbn = @kikbn", parameters, DataVersion)
        Else
            rtnCnt = ExecDelete(con, trans, "DELETE FROM M_ZaiYosan WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND kikbn = @kikbn", parameters, DataVersion)
        End If
        Return rtnCnt
    End Function
#End Region

#End Region

End Class
