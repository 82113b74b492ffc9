' Reads the master-copy breakdown rows of one report number from M_ZaiGokeiUchiwakeGenpon, under
' one office and one account-system internal ID. Unlike the per-advisee breakdown read in
' ZaiFw2GokeiUchiwakeDac, the keys here are passed in directly, and KamokuTaikeiNaibuID takes the
' place of NaibuID. The public select builds the parameterised query and passes it with the
' private factory to the inherited ExecSelect. ExecSelect takes an empty
' ZaiGokeiUchiwakeGenponData from that factory.
#Region "Importsステートメント"

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess


#End Region

''' <summary>
''' 財務２局合計科目内訳科目情報原本用データアクセスクラス
''' </summary>
''' <remarks>
''' Version:1.0.0(2018/08/09)
''' 変更履歴
''' </remarks>
<ClassVersion("1.0.0")>
Public Class ZaiFw2GokeiUchiwakeGenponDac
    Inherits ZaiGokeiKamokuGenponDac
#Region "メソッド"
#Region "勘定科目体系内部ID、帳票内部IDをキーにデータを取得します。"
    ''' <summary>
    ''' 勘定科目体系内部ID、帳票番号をキーにデータを取得します。
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="kamokuTaikeiNaibuID">勘定科目体系内部ID</param>
    ''' <param name="chohyoNumber">帳票番号</param>
    ''' <param name="con">SQL接続情報</param>
    ''' <param name="trans">SQLトランザクション情報</param>
    ''' <param name="DataVersion">DataSetバージョン</param>
    ''' <returns>DataSet</returns>
    ''' <remarks></remarks>
    Public Overloads Function SelectInfoFw2ByJimushoIDKamokuTaikeiNaibuIDChohyoNumber(ByVal jimushoID As String,
                                                                                     ByVal kamokuTaikeiNaibuID As Integer,
                                                                                     ByVal chohyoNumber As Integer,
                                                                                     Optional ByVal con As SqlClient.SqlConnection = Nothing,
                                                                                     Optional ByVal trans As SqlClient.SqlTransaction = Nothing,
                                                                                     Optional ByVal DataVersion As Integer = 0) As DataSet
        Dim SelectString As String
        Dim query As New System.Text.StringBuilder
        Dim param As New Framework.DataAccess.DacBase.ParameterCollection
        ' A row is returned only when all three keys match. The rows come back in ascending
        ' UchiwakeNumber order, so breakdown entries keep their numbered sequence for the caller.
        SelectString = "SELECT JimushoID, KamokuTaikeiNaibuID, ChohyoNumber, UchiwakeNumber, " &
                       "UchiwakeHyodai, OutputKbn, " &
                       "RowVersion, LastUpdateUserID, LastUpdateTime " &
                       "FROM M_ZaiGokeiUchiwakeGenpon " &
                       "WHERE JimushoID = @JimushoID AND KamokuTaikeiNaibuID = @KamokuTaikeiNaibuID AND ChohyoNumber = @ChohyoNumber " &
                       "ORDER BY UchiwakeNumber".ToString

        ' Each placeholder in the WHERE clause is given a value here, so no key value is written
        ' into the SQL text.
        param.Add("@JimushoID", jimushoID)
        param.Add("@KamokuTaikeiNaibuID", kamokuTaikeiNaibuID)
        param.Add("@ChohyoNumber", chohyoNumber)

        ' A supplied con, together with its trans, keeps the read inside the caller's transaction.
        ' Without con, trans is not used and the overload without a connection runs instead.
        If con Is Nothing Then
            Return (Me.ExecSelect(SelectString, param, AddressOf GetZaiGokeiUchiwakeGenpon, DataVersion))
        Else
            Return (Me.ExecSelect(con, trans, SelectString, param, AddressOf GetZaiGokeiUchiwakeGenpon, DataVersion))
        End If
    End Function
#End Region

    ''' <summary>
    ''' データテーブルの新しいDataSetを取得
    ''' </summary>
    ''' <returns>取得時に最適なDataSet</returns>
    ''' <remarks></remarks>
    Private Function GetZaiGokeiUchiwakeGenpon() As DataSet
        ' Each call yields its own empty DataSet, with case-sensitive string comparison for any
        ' later filtering of its rows.
        Dim ds As DataSet = New ZaiGokeiUchiwakeGenponData()
        ds.CaseSensitive = True
        Return ds
    End Function
#End Region
End Class
