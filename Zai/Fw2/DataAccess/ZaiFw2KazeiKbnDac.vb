' Rewrites the display order of tax categories in M_ZaiKazeiKbn and reads the tax category
' attached to an account or a sub-account. The update walks an array of ZaiFwKazeiKbnData, issues
' one UPDATE per element and sums the results. The two selects join M_ZaiKazeiKbn to the account
' or sub-account master on KazeiKbn, JimushoID and NaibuID and return only tax-category columns.
' Both selects fill a new ZaiKazeiKbnData from the private factory GetZaiKazeiKbnData. Each method
' uses the caller's connection and transaction when con is supplied, otherwise the connectionless
' overload.
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.Text


''' =========================================================================
''' <summary>
''' 課税区分　データアクセス層
''' </summary>
''' =========================================================================
<ClassVersionAttribute("1.8.0")>
Public Class ZaiFw2KazeiKbnDac
    Inherits Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiKazeiKbnDac

#Region "課税区分をアップデートする"
    ''' =========================================================================
    ''' <summary>
    ''' 課税区分をアップデートする
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="kazeiKbnData">課税区分データ</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' =========================================================================
    Public Function UpdateInfoFw2KazeiKbn(ByVal jimushoID As String, ByVal naibuID As Integer, ByVal kazeiKbnData() As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwKazeiKbnData, _
                                            Optional ByVal con As SqlConnection = Nothing, _
                                            Optional ByVal trans As SqlTransaction = Nothing, _
                                            Optional ByVal DataVersion As Integer = 0 _
                                         ) As Integer
        Dim strSQL As String

        Dim kazeiKbn As Int16
        Dim sortNumber As Integer

        ' The four parameters are created once without values and refilled on every pass of the
        ' loop, so all UPDATEs share one collection.
        Dim params As New ParameterCollection
        params.Add("@JimushoID")
        params.Add("@NaibuID")
        params.Add("@KazeiKbn")
        params.Add("@SortNumber")

        Dim intRet As Integer = 0

        ' An empty array skips the loop and returns 0, while Nothing raises a
        ' NullReferenceException on Length. Example: elements (KazeiKbn 1, SortNumber 20) and
        ' (KazeiKbn 2, SortNumber 10) send two UPDATEs. If each matches one row, the method
        ' returns 2.
        For i As Integer = 0 To kazeiKbnData.Length - 1
            kazeiKbn = kazeiKbnData(i).KazeiKbn
            sortNumber = kazeiKbnData(i).SortNumber

            params.Item("@JimushoID").Value = jimushoID
            params.Item("@NaibuID").Value = naibuID
            params.Item("@KazeiKbn").Value = kazeiKbn
            params.Item("@SortNumber").Value = sortNumber

            ' Only SortNumber changes. The row is found by office, internal ID and tax category,
            ' so an element whose KazeiKbn has no row updates nothing.
            strSQL = "UPDATE M_ZaiKazeiKbn SET SortNumber = @SortNumber FROM M_ZaiKazeiKbn " & _
                                         "WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID " & _
                                         "AND KazeiKbn = @KazeiKbn"
            ' With con supplied, every element's UPDATE runs on that one connection and
            ' transaction. Without it, each element goes through the connectionless overload on
            ' its own call.
            If con Is Nothing Then
                intRet += Me.ExecUpdate(strSQL, params, DataVersion)
            Else
                intRet += Me.ExecUpdate(con, trans, strSQL, params, DataVersion)
            End If
        Next
        Return intRet

    End Function
#End Region

#Region "課税区分を取得する"
    '''=========================================================================
    ''' <summary>
    ''' 課税区分を取得する
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="jiKamokuNaibuID">科目ID</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>課税区分取得</returns>
    ''' =========================================================================
    Public Function SelectInfoKazeiKbn(ByVal jimushoID As String, ByVal naibuID As Integer, ByVal jiKamokuNaibuID As Integer, _
                    Optional ByVal con As SqlConnection = Nothing, _
                    Optional ByVal trans As SqlTransaction = Nothing, _
                    Optional ByVal DataVersion As Integer = 0 _
                                    ) As DataSet

        Dim params As New ParameterCollection
        Dim strSQL As New StringBuilder

        ' Only columns of A (M_ZaiKazeiKbn) are read, so the rows fit ZaiKazeiKbnData. B is used
        ' only to find which tax category the account with the given KamokuNaibuID carries. If no
        ' tax-category row shares that KazeiKbn, office and internal ID, the dataset comes back
        ' empty.
        strSQL.Append("Select A.JimushoID, A.NaibuID, A.KazeiKbn, A.SortNumber, A.JigyobunruiKbn, A.KazeiYukoKbn, A.SeikyuYukoKbn, A.KariKashiKbn, A.ShiwakeKazeiName, ")
        strSQL.Append("A.ShiwakeKazeiShiyoKbn, A.KamokuKazeiName, A.KamokuKazeiShiyoKbn, A.HojoKazeiName, A.HojoKazeiShiyoKbn, A.HyojiName1, A.HyojiName2, A.HyojiName3, ")
        strSQL.Append("A.ShikibetsuKbn1, A.ShikibetsuKbn2, A.RowVersion, A.LastUpdateUserID, A.LastUpdateTime ")
        strSQL.Append("FROM M_ZaiKazeiKbn A JOIN  M_ZaiKanjoKamoku B ")
        strSQL.Append("ON A.KazeiKbn = B.KazeiKbn AND A.JimushoID = B.JimushoID AND A.NaibuID = B.NaibuID WHERE A.JimushoID = @JimushoID ")
        strSQL.Append("AND A.NaibuID = @NaibuID AND B.KamokuNaibuID = @jiKamokuNaibuID")

        params.Add("@JimushoID", jimushoID)
        params.Add("@NaibuID", naibuID)
        params.Add("@jiKamokuNaibuID", jiKamokuNaibuID)

        ' trans only takes effect together with con; with con Nothing the overload without a
        ' connection runs.
        If con Is Nothing Then
            Return Me.ExecSelect(strSQL.ToString, params, AddressOf Me.GetZaiKazeiKbnData, DataVersion)
        End If
        Return Me.ExecSelect(con, trans, strSQL.ToString, params, AddressOf Me.GetZaiKazeiKbnData, DataVersion)

    End Function

#End Region

#Region "課税区分を取得する(補助科目)"
    '''=========================================================================
    ''' <summary>
    ''' 課税区分を取得する
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="jiKamokuNaibuID">自科目内部ID</param>
    ''' <param name="jiHojoNaibuID">自補助科目内部ID</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' =========================================================================
    Public Function SelectInfoHojoKazeiKbn(ByVal jimushoID As String, ByVal naibuID As Integer, ByVal jiKamokuNaibuID As Integer, ByVal jiHojoNaibuID As Integer, _
                    Optional ByVal con As SqlConnection = Nothing, _
                    Optional ByVal trans As SqlTransaction = Nothing, _
                    Optional ByVal dataVersion As Integer = 0 _
                                    ) As DataSet

        Dim params As New ParameterCollection
        Dim strSQL As New StringBuilder

        ' Same column list as SelectInfoKazeiKbn, but the category comes from the sub-account
        ' master M_ZaiHojoKamoku. It is narrowed by both the account and sub-account internal IDs,
        ' so the category set on the sub-account itself is returned.
        strSQL.Append("Select A.JimushoID, A.NaibuID, A.KazeiKbn, A.SortNumber, A.JigyobunruiKbn, A.KazeiYukoKbn, A.SeikyuYukoKbn, A.KariKashiKbn, A.ShiwakeKazeiName, ")
        strSQL.Append("A.ShiwakeKazeiShiyoKbn, A.KamokuKazeiName, A.KamokuKazeiShiyoKbn, A.HojoKazeiName, A.HojoKazeiShiyoKbn, A.HyojiName1, A.HyojiName2, A.HyojiName3, ")
        strSQL.Append("A.ShikibetsuKbn1, A.ShikibetsuKbn2, A.RowVersion, A.LastUpdateUserID, A.LastUpdateTime ")
        strSQL.Append("FROM M_ZaiKazeiKbn A JOIN  M_ZaiHojoKamoku B ")
        strSQL.Append("ON A.KazeiKbn = B.KazeiKbn AND A.JimushoID = B.JimushoID AND A.NaibuID = B.NaibuID WHERE A.JimushoID = @JimushoID ")
        strSQL.Append("AND A.NaibuID = @NaibuID AND B.KamokuNaibuID = @jiKamokuNaibuID AND B.HojoNaibuID = @jiHojoNaibuID")

        params.Add("@JimushoID", jimushoID)
        params.Add("@NaibuID", naibuID)
        params.Add("@jiKamokuNaibuID", jiKamokuNaibuID)
        params.Add("@jiHojoNaibuID", jiHojoNaibuID)

        If con Is Nothing Then
            Return Me.ExecSelect(strSQL.ToString, params, AddressOf Me.GetZaiKazeiKbnData, dataVersion)
        End If
        Return Me.ExecSelect(con, trans, strSQL.ToString, params, AddressOf Me.GetZaiKazeiKbnData, dataVersion)

    End Function

#End Region

#Region "DataSetの取得"
    '''=========================================================================
    ''' <summary>
    ''' DataSetの取得
    ''' </summary>
    ''' =========================================================================
    Private Function GetZaiKazeiKbnData() As DataSet
        ' Factory handed to ExecSelect by AddressOf, giving a new tax-category dataset per call.
        ' CaseSensitive = True makes its string comparisons distinguish upper and lower case.
        Dim dataSet As New ZaiKazeiKbnData
        dataSet.CaseSensitive = True
        Return dataSet
    End Function
#End Region

End Class
