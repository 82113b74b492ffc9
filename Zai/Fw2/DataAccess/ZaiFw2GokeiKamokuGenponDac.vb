' Reads the master-copy total-account rows for one office and one account-system internal ID from
' M_ZaiGokeiKamokuGenpon, adding a query to the inherited ZaiGokeiKamokuGenponDac. The public
' select builds a parameterised query and hands it, together with a factory delegate, to the
' inherited ExecSelect. The private factory supplies the empty typed ZaiGokeiKamokuGenponData that
' the result is loaded into. Whether the caller's connection and transaction are used depends only
' on whether a connection is passed.
#Region "Importsステートメント"

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess


#End Region

''' <summary>
''' 財務２局勘定科目原本情報用データアクセスクラス
''' </summary>
''' <remarks>
''' Version:1.9.0(2015/10/14)
''' 変更履歴
''' </remarks>
<ClassVersion("1.9.0")>
Public Class ZaiFw2GokeiKamokuGenponDac
    Inherits ZaiGokeiKamokuGenponDac
#Region "メソッド"
#Region "勘定科目体系内部IDをキーにデータを取得します。"
    ''' <summary>
    ''' 勘定科目体系内部IDをキーにデータを取得します。
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="kamokuTaikeiNaibuID">勘定科目体系内部ID</param>
    ''' <param name="con">SQL接続情報</param>
    ''' <param name="trans">SQLトランザクション情報</param>
    ''' <param name="dataVersion">DataSetバージョン</param>
    ''' <returns>DataSet</returns>
    ''' <remarks></remarks>
    Public Function SelectInfoFw2ByJimushoIDKamokuTaikeiNaibuID(ByVal jimushoID As String,
                                                                ByVal kamokuTaikeiNaibuID As Integer,
                                                                Optional ByVal con As SqlClient.SqlConnection = Nothing,
                                                                Optional ByVal trans As SqlClient.SqlTransaction = Nothing,
                                                                Optional ByVal dataVersion As Integer = 0) As DataSet

        Dim SelectString As String
        Dim param As New Framework.DataAccess.DacBase.ParameterCollection
        ' Both key values are bound as parameters rather than joined into the text. ORDER BY
        ' GokeiNaibuID returns the rows in ascending internal total ID order, so callers can rely
        ' on that sequence.
        SelectString = "SELECT JimushoID, KamokuTaikeiNaibuID, GokeiNaibuID, " &
                       "ShiyoKbn, GokeiCode, GokeiCodeChar, GokeiName, HyojiName, YosoKbn, " &
                       "KariKashiKbn, BSPLKbn, HyoKbn, GyoKbn, LevelKbn, " &
                       "SeifuKbn, ShukeisakiNaibuID, BumonShiyoKbn, ProjectShiyoKbn, " &
                       "RowVersion, LastUpdateUserID, LastUpdateTime " &
                       "FROM M_ZaiGokeiKamokuGenpon " &
                       "WHERE JimushoID = @JimushoID AND KamokuTaikeiNaibuID = @KamokuTaikeiNaibuID " &
                       "ORDER BY GokeiNaibuID".ToString

        param.Add("@JimushoID", jimushoID)
        param.Add("@KamokuTaikeiNaibuID", kamokuTaikeiNaibuID)

        ' With no connection, trans is ignored and the overload without a connection is called.
        ' When con is given, trans goes with it even if it is Nothing, so the read can run inside
        ' a transaction the caller already has open.
        If con Is Nothing Then
            Return (ExecSelect(SelectString, param, AddressOf GetGokeiKamokuGenpon, dataVersion))
        Else
            Return (ExecSelect(con, trans, SelectString, param, AddressOf GetGokeiKamokuGenpon, dataVersion))
        End If
    End Function
#End Region

    ''' <summary>
    ''' 合計科目原本情報の新しいDataSetを取得
    ''' </summary>
    ''' <returns>取得時に最適なDataSet</returns>
    ''' <remarks></remarks>
    Private Function GetGokeiKamokuGenpon() As DataSet
        ' A fresh instance is built on each call, so every query fills its own DataSet.
        ' CaseSensitive True makes string comparisons inside it, such as Select filters,
        ' distinguish upper and lower case.
        Dim ds As DataSet = New ZaiGokeiKamokuGenponData()
        ds.CaseSensitive = True
        Return ds
    End Function
#End Region
End Class
