' Reads the construction map list rows of one office and one industry category (GyoshuKbn) from
' M_ZaiKojMapList, extending the inherited map-list data-access class. The single parameterized
' query fills a new ZaiKojMapListData made by GetZaiKojMapListSet with case-sensitive comparison
' on. The caller's connection and transaction are used only when a connection is passed.
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.Text


''' =========================================================================
''' <summary>
''' 工事マップリスト　データアクセス層
''' </summary>
''' =========================================================================
<ClassVersionAttribute("1.0.0")>
Public Class ZaiFw2KojMapListDac
    Inherits Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiKojMapListDac

#Region "業種区分ごとの工種リストを取得する"
    ''' =========================================================================
    ''' <summary>
    ''' 業種区分ごとの工種リストを取得
    ''' </summary>
    ''' <param name="jimushoID">事務所コード</param>
    ''' <param name="gyoshuKbn">業種区分</param>
    ''' =========================================================================
    Public Function SelectInfoFw2gyoshuKbn(ByVal jimushoID As String, ByVal gyoshuKbn As String, _
                        Optional ByVal con As SqlConnection = Nothing, _
                        Optional ByVal trans As SqlTransaction = Nothing, _
                        Optional ByVal dataVersion As Integer = 0 _
                        ) As DataSet

        Dim params As New ParameterCollection
        Dim strSQL As New StringBuilder

        ' The column list is explicit and includes RowVersion and the last-update columns. There
        ' is no ORDER BY, so row order is whatever the database returns.
        strSQL.Append("SELECT JimushoID,GyoshuKbn,YosoKbn,IchiCode,RowVersion,LastUpdateUserID,LastUpdateTime ")
        strSQL.Append("FROM M_ZaiKojMapList ")
        strSQL.Append("WHERE JimushoID = @JimushoID ")
        strSQL.Append("AND ")
        strSQL.Append("GyoshuKbn = @GyoshuKbn")

        params.Add("@JimushoID", jimushoID)
        params.Add("@GyoshuKbn", gyoshuKbn)

        ' trans takes effect only together with con; with con Nothing the overload without a
        ' connection runs.
        If con Is Nothing Then
            Return Me.ExecSelect(strSQL.ToString, params, AddressOf GetZaiKojMapListSet, dataVersion)
        End If

        Return Me.ExecSelect(con, trans, strSQL.ToString, params, AddressOf GetZaiKojMapListSet, dataVersion)

    End Function

#End Region
#Region "DataSetの取得"
    ''' =========================================================================
    ''' <summary>
    ''' DataSetの取得
    ''' </summary>
    ''' =========================================================================
    Private Function GetZaiKojMapListSet() As DataSet
        ' New map-list dataset per ExecSelect call, with case-sensitive string comparison.
        Dim dataSet As New Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKojMapListData
        dataSet.CaseSensitive = True
        Return dataSet
    End Function
#End Region

End Class
