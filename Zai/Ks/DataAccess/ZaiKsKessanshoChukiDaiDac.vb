' Extends the shared medium-term large-item DAC with one query that returns all
' M_ZaiKessanshoChukiDai rows for an office and client, sorted by DisplayOrder. It runs on the
' caller's connection and transaction when a connection is given, and otherwise lets ExecSelect
' run on its own. The rows are loaded into the typed ZaiKessanshoChukiDaiData set from the private
' factory, which switches on case-sensitive comparison.
Option Strict On

Imports Jalnorex.Ixvorio.Framework.DataAccess

Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 決算書中期大アクセスクラス
''' </summary>
''' <remarks></remarks>
<ClassVersion("1.0.0")> _
Public Class ZaiKsKessanshoChukiDaiDac
    Inherits Fw.DataAccess.ZaiKessanshoChukiDaiDac


    ''' <summary>
    ''' 事務所ID・内部IDをキーに表示順序順に全件取得する
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="con">DBコネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SelectInfoOrderByDisplayOrder(ByVal jimushoID As String, _
                                          ByVal naibuID As Integer, _
                                          Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                          Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                          Optional ByVal DataVersion As Integer = 0) As DataSet
        Dim params As New DacBase.ParameterCollection()

        Dim cmd As New System.Text.StringBuilder
        cmd.Append("SELECT JimushoID")
        cmd.Append("      ,NaibuID")
        cmd.Append("      ,DaiKomokuID")
        cmd.Append("      ,ItemKbn")
        cmd.Append("      ,DaiKomokuName")
        cmd.Append("      ,DaiKomokuInputKbn")
        cmd.Append("      ,OutputKbn")
        cmd.Append("      ,OutputKbnControlKbn")
        cmd.Append("      ,DisplayOrder")
        cmd.Append("  FROM M_ZaiKessanshoChukiDai")
        cmd.Append("  WHERE JimushoID = @JimushoID")
        cmd.Append("   AND NaibuID = @NaibuID")
        ' ASC sorting puts the lowest DisplayOrder first. Rows with equal DisplayOrder come back
        ' in no guaranteed order.
        cmd.Append("  ORDER BY DisplayOrder ASC")

        Dim sql As String
        sql = cmd.ToString()

        params.Add("@JimushoId", jimushoID)
        params.Add("@NaibuId", naibuID)

        ' Passing trans without con has no effect, because the transaction is used only on the
        ' branch that has a connection.
        If con Is Nothing Then
            Return ExecSelect(sql, params, AddressOf GetZaiKessanshoChukiDaiData, DataVersion)
        Else
            Return ExecSelect(con, trans, sql, params, AddressOf GetZaiKessanshoChukiDaiData, DataVersion)
        End If

    End Function


#Region "DataSet取得"

    ''' <summary>
    ''' 決算書中期大を返す
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetZaiKessanshoChukiDaiData() As DataSet
        Dim data As New ZaiKessanshoChukiDaiData
        ' CaseSensitive is set on the base DataSet, so later Select, filter and sort calls on
        ' these tables compare strings case-sensitively.
        DirectCast(data, DataSet).CaseSensitive = True

        Return data
    End Function

#End Region

End Class
