' Reads twelve budget amounts per account for one client and one period. SelectInfoMsYosan builds
' a single SQL query and hands it, with its parameters and the GetZaiKamokuYosanSet factory, to
' the inherited ExecSelect. It uses the caller's connection and transaction when a connection is
' given. The result has one row for each account with ShiyoKbn '1' and BSPLKbn 'P', whether or not
' that account has budget figures.
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Ms.Data

''' <summary>
''' Extends ZaiBumonYosanDac with a query shaped for the KamokuYosanDs DataSet of
''' ZaiMsGetsugakuYosanData.
''' </summary>
<ClassVersion("1.0.1")> _
Public Class ZaiMsYosanDac
    Inherits Zai.Fw.DataAccess.ZaiBumonYosanDac

    ''' <summary>
    ''' 指定した 校門３級内部ID に該当する予算情報を取得する
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">校門内部ID</param>
    ''' <param name="con">トランザクション制御を行う場合は指定する</param>
    ''' <param name="trans">トランザクション制御を行う場合は指定する</param>
    ''' <returns> 予算情報を格納したDataSet </returns>
    ''' <remarks></remarks>
    Public Overloads Function SelectInfoMsYosan( _
        ByVal kikbn As Integer, _
        ByVal jimushoID As String, _
        ByVal naibuID As Integer, _
        Optional ByVal con As SqlClient.SqlConnection = Nothing, _
        Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
        Optional ByVal dataVersion As Integer = 0 _
      ) As DataSet

        'パラメータの設定
        Dim parameters As New ParameterCollection
        Dim sql As New StringBuilder

        'SQL文の作成
        sql.Append("SELECT ")
        sql.Append("M_ZaiKanjoKamoku.KamokuNaibuID, ")
        sql.Append("M_ZaiKanjoKamoku.KamokuCode, ")
        sql.Append("M_ZaiKanjoKamoku.KamokuCodeChar, ")
        sql.Append("M_ZaiKanjoKamoku.HyojiName, ")
        sql.Append("M_ZaiKanjoKamoku.TotalHyoKbn, ")
        sql.Append("M_ZaiKanjoKamoku.TotalLevelKbn, ")
        sql.Append("M_ZaiKanjoKamoku.TotalSeifuKbn, ")
        sql.Append("M_ZaiKanjoKamoku.ShukeisakiNaibuID, ")
        ' NenYosanGaku is NULL in every row; the query returns the column without computing it.
        sql.Append("NULL AS NenYosanGaku, ")
        sql.Append("M_ZaiYosan.YosanGaku1 AS YosanGaku1,")
        sql.Append("M_ZaiYosan.YosanGaku2 AS YosanGaku2, ")
        sql.Append("M_ZaiYosan.YosanGaku3 AS YosanGaku3, ")
        sql.Append("M_ZaiYosan.YosanGaku4 AS YosanGaku4, ")
        sql.Append("M_ZaiYosan.YosanGaku5 AS YosanGaku5, ")
        sql.Append("M_ZaiYosan.YosanGaku6 AS YosanGaku6, ")
        sql.Append("M_ZaiYosan.YosanGaku7 AS YosanGaku7, ")
        sql.Append("M_ZaiYosan.YosanGaku8 AS YosanGaku8, ")
        sql.Append("M_ZaiYosan.YosanGaku9 AS YosanGaku9, ")
        sql.Append("M_ZaiYosan.YosanGaku10 AS YosanGaku10, ")
        sql.Append("M_ZaiYosan.YosanGaku11 AS YosanGaku11, ")
        sql.Append("M_ZaiYosan.YosanGaku12 AS YosanGaku12 ")
        sql.Append("FROM M_ZaiKanjoKamoku ")
        ' LEFT OUTER JOIN keeps every selected account even when it has no M_ZaiYosan row; its
        ' twelve amount columns are then NULL.
        sql.Append("LEFT OUTER JOIN M_ZaiYosan ")
        sql.Append("ON M_ZaiKanjoKamoku.JimushoID = M_ZaiYosan.JimushoID ")
        sql.Append("AND M_ZaiKanjoKamoku.NaibuID = M_ZaiYosan.NaibuID ")
        sql.Append("AND M_ZaiKanjoKamoku.KamokuNaibuID = M_ZaiYosan.KamokuNaibuID ")
        ' KiKbn sits in the ON clause rather than WHERE. In WHERE, accounts without a budget row
        ' for that period would be dropped, because their joined M_ZaiYosan.KiKbn is NULL.
        sql.Append("AND M_ZaiYosan.KiKbn = @KiKbn ")
        sql.Append("WHERE M_ZaiKanjoKamoku.JimushoID = @JimushoID ")
        sql.Append("AND	M_ZaiKanjoKamoku.NaibuID = @NaibuID ")
        sql.Append("AND	M_ZaiKanjoKamoku.ShiyoKbn = '1' ")
        sql.Append("AND	M_ZaiKanjoKamoku.BSPLKbn = 'P' ")

        ' kikbn only narrows which budget rows join; jimushoID and naibuID choose the accounts.
        parameters.Add("@KiKbn", kikbn)
        parameters.Add("@JimushoID", jimushoID)
        parameters.Add("@NaibuID", naibuID)

        ' Without a connection, ExecSelect is called with no connection argument. With one, trans
        ' is passed along as given, and it may be Nothing.
        If con Is Nothing Then
            'DB検索を行い、取得した値を返却
            Return _
                Me.ExecSelect( _
                  sql.ToString, _
                  parameters, _
                  AddressOf GetZaiKamokuYosanSet, _
                  dataVersion _
                )
        Else
            Return _
                Me.ExecSelect( _
                 con, trans, sql.ToString, parameters, AddressOf GetZaiKamokuYosanSet, dataVersion _
                )
        End If


    End Function

    ''' <summary>
    ''' Creates a new ZaiMsGetsugakuYosanData on each call and returns its KamokuYosanDs with
    ''' CaseSensitive set, so string comparisons in that DataSet's Select filters respect case.
    ''' </summary>
    Private Function GetZaiKamokuYosanSet() As DataSet

        Dim resData As New ZaiMsGetsugakuYosanData
        TryCast(resData.KamokuYosanDs, DataSet).CaseSensitive = True

        Return resData.KamokuYosanDs
    End Function

End Class
