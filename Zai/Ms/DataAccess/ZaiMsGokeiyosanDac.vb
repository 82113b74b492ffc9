' Reads, for one JimushoID and NaibuID, the M_ZaiGokeiKamoku rows whose ShiyoKbn is '1' and
' BSPLKbn is 'P'. The SQL text is built in a StringBuilder and run through the inherited
' ExecSelect. The caller's connection and transaction are used when a connection is given.
' GetZaiGokeiYosanSet supplies the typed CZaiGokeiKamokuYosanData that holds the result.
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Ms.Data

<ClassVersion("1.0.2")> _
Public Class ZaiMsGokeiyosanDac
    Inherits ZaiGokeiKamokuDac

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' 合計科目設定の該当データを取得する
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">実行中のトランザクション</param>
    ''' <param name="dataVersion">指定するデータバージョン</param>
    ''' <returns>合計科目設定データ</returns>
    Public Function SelectInfoMsGokeiYosan(ByVal jimushoID As String,
                                       ByVal naibuID As Integer,
                                       Optional ByVal con As SqlClient.SqlConnection = Nothing,
                                       Optional ByVal trans As SqlClient.SqlTransaction = Nothing,
                                       Optional ByVal dataVersion As Integer = 0) As DataSet
        Dim param As New ParameterCollection
        ' Every appended fragment ends with a space, so the clauses join into valid SQL; a new
        ' fragment needs the same trailing space.
        Dim sql As New StringBuilder

        sql.Append("SELECT ")
        sql.Append("GokeiNaibuID, ")
        sql.Append("GokeiCode, ")
        sql.Append("GokeiCodeChar, ")
        sql.Append("HyojiName, ")
        sql.Append("HyoKbn, ")
        sql.Append("LevelKbn, ")
        sql.Append("SeifuKbn, ")
        sql.Append("ShukeisakiNaibuID, ")
        ' NenYosanGaku is not read from the table. Every row gets it as NULL, so the result has
        ' that column with no values.
        sql.Append("NULL AS NenYosanGaku ")
        sql.Append("FROM M_ZaiGokeiKamoku ")
        sql.Append("WHERE ")
        sql.Append("JimushoID = @JimushoID AND ")
        sql.Append("NaibuID = @NaibuID AND ")
        sql.Append("ShiyoKbn = '1' AND ")
        sql.Append("BSPLKbn = 'P' ")
        sql.Append("ORDER BY HyoKbn, ")
        sql.Append("LevelKbn, ")
        sql.Append("GokeiNaibuID, ")
        sql.Append("SeifuKbn ")

        param.Add("@JimushoID", jimushoID)
        param.Add("@NaibuID", naibuID)

        ' With no connection, the overload without connection and transaction runs. Otherwise
        ' trans must belong to con.
        If con Is Nothing Then
            Return ExecSelect(sql.ToString, param, AddressOf GetZaiGokeiYosanSet, dataVersion)
        Else
            Return ExecSelect(con, trans, sql.ToString, param, AddressOf GetZaiGokeiYosanSet, dataVersion)
        End If
    End Function

    Private Function GetZaiGokeiYosanSet() As DataSet
        Dim ds As New CZaiGokeiKamokuYosanData
        ' CaseSensitive is set on the C_ZaiGokeiKamokuYosan table, not on the dataset, so only
        ' that table compares strings case sensitively.
        ds.C_ZaiGokeiKamokuYosan.CaseSensitive = True
        Return ds
    End Function

End Class
