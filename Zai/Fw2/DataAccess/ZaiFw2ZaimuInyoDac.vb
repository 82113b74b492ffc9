' Fetches C_ZaiInyoKeigenZeiritsuKamokuZandakaKoj data for one office and internal ID, using SQL
' stored as an embedded resource. The query text is loaded on each call, bound to the two keys,
' and run through ExecSelect into a plain DataSet built by the private factory.
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports System.IO

Public Class ZaiFw2ZaimuInyoDac
    Inherits ZaiDacBase


#Region "取得"

    ''' ----------------------------------------------------------------------------
    ''' <summary>
    ''' C_ZaiInyoKeigenZeiritsuKamokuZandakaKojデータを取得する
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="dataVersion">データバージョン</param>
    ''' <returns>C_ZaiInyoKeigenZeiritsuKamokuZandakaKojデータセット</returns><remarks></remarks>
    ''' <history>
    ''' [作成]2013/10/25 INAI_INAI_1606
    ''' </history>
    '''-------------------------------------------------------------------------
    Public Function GetKeigenZeiritsuKamokuZandakaKoj(ByVal jimushoID As String, ByVal naibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0) As DataSet

        Dim query As String
        ' The resource is looked up by this type's namespace plus
        ' GetKeigenZeiritsuKamokuZandakaKoj.sql and decoded as Shift-JIS. If the resource is
        ' missing, GetManifestResourceStream returns Nothing and the StreamReader constructor
        ' throws.
        Using sr As New StreamReader(Me.GetType().Assembly.GetManifestResourceStream(Me.GetType(), "GetKeigenZeiritsuKamokuZandakaKoj.sql"), System.Text.Encoding.GetEncoding("Shift-Jis"))
            query = sr.ReadToEnd()
        End Using
        ' @JimushoID and @NaibuID are the only values bound, so the resource SQL must take its
        ' keys from these two names.
        Dim parameters As New ParameterCollection
        parameters.Add("@JimushoID", jimushoID)
        parameters.Add("@NaibuID", naibuID)

        If con Is Nothing Then
            Return ExecSelect(query, parameters, AddressOf GetCZaiInyoKeigenZeiritsuKamokuZandakaKojData, dataVersion)
        Else
            Return ExecSelect(con, trans, query, parameters, AddressOf GetCZaiInyoKeigenZeiritsuKamokuZandakaKojData, dataVersion)
        End If
    End Function

    ''' ----------------------------------------------------------------------------
    ''' <summary>
    ''' C_ZaiInyoKeigenZeiritsuKamokuZandakaKojデータセット取得
    ''' </summary>
    ''' <returns>C_ZaiInyoKeigenZeiritsuKamokuZandakaKojデータセット</returns><remarks></remarks>
    ''' <history>
    ''' [作成]2013/10/25 INAI_INAI_1606
    ''' </history>
    '''-------------------------------------------------------------------------
    Private Function GetCZaiInyoKeigenZeiritsuKamokuZandakaKojData() As DataSet

        ' Builds an untyped DataSet holding one table named
        ' C_ZaiInyoKeigenZeiritsuKamokuZandakaKoj with no columns declared here. CaseSensitive is
        ' set as in the typed factories.
        Dim dataset As New DataSet
        dataset.CaseSensitive = True
        Dim table As New DataTable("C_ZaiInyoKeigenZeiritsuKamokuZandakaKoj")
        dataset.Tables.Add(table)
        Return dataset
    End Function
#End Region

End Class
