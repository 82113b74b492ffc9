' Reads every M_ZaiKessanshoChukiSho row for one JimushoID and NaibuID into a case-sensitive
' ZaiKessanshoChukiShoData, ordered by DisplayOrder alone. The SQL is built inline and run through
' ExecSelect, with GetZaiKessanshoChukiShoData as the delegate that supplies the DataSet. The
' optional connection picks the ExecSelect overload.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 決算書（共通）注記・小項目データアクセスクラス
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("1.0.0")> _
Public Class ZaiKsKessanshoChukiShoDac
    Inherits ZaiKessanshoChukiShoDac

    ''' <summary>
    ''' 表示順の順番に決算書(共通)注記・小項目を取得する
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部処理用ID</param>
    ''' <param name="con">SQLコネクション（省略可）</param>
    ''' <param name="trans">SQLトランザクション（省略可）</param>
    ''' <param name="DataVersion">データバージョン（省略可）</param>
    ''' <returns>DataSet</returns>
    ''' <remarks></remarks>
    Public Function SelectInfoOrderByDisplayOrder(ByVal jimushoID As String, ByVal naibuID As Integer, _
      Optional ByVal con As SqlClient.SqlConnection = Nothing, _
      Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
      Optional ByVal DataVersion As Integer = 0) As DataSet

        Dim params As New DacBase.ParameterCollection

        Dim SQLStatement As New System.Text.StringBuilder
        SQLStatement.Append("SELECT JimushoID ")
        SQLStatement.Append("      ,NaibuID ")
        SQLStatement.Append("      ,DaiKomokuID ")
        SQLStatement.Append("      ,ShoKomokuID ")
        SQLStatement.Append("      ,ItemKbn ")
        SQLStatement.Append("      ,ShoKomokuName ")
        SQLStatement.Append("      ,OutputKbn ")
        SQLStatement.Append("      ,OutputKbnControlKbn ")
        SQLStatement.Append("      ,ChukiNaiyo ")
        SQLStatement.Append("      ,RangaiKbn ")
        SQLStatement.Append("      ,DisplayOrder ")
        ' Unlike SelectInfoKsChuki, no OutputKbn filter applies here, so small items not marked
        ' for output are returned as well.
        SQLStatement.Append("  FROM M_ZaiKessanshoChukiSho ")
        SQLStatement.Append("  WHERE JimushoID =@JimushoId ")
        SQLStatement.Append("   AND NaibuID = @NaibuId ")
        ' The ordering ignores DaiKomokuID, so small items of different headings interleave by
        ' DisplayOrder. Rows with equal DisplayOrder come back in no fixed order.
        SQLStatement.Append(" ORDER BY DisplayOrder ASC ")

        params.Add("@JimushoId", jimushoID)
        params.Add("@NaibuId", naibuID)

        ' Passing con selects the overload that uses the caller's connection and transaction;
        ' trans may remain Nothing.
        If con Is Nothing Then
            Return MyBase.ExecSelect(SQLStatement.ToString, params, AddressOf GetZaiKessanshoChukiShoData, DataVersion)
        Else
            Return MyBase.ExecSelect(con, trans, SQLStatement.ToString, params, AddressOf GetZaiKessanshoChukiShoData, DataVersion)
        End If

    End Function
    ''' <summary>
    ''' 決算書（共通）注記・小項目データセット取得
    ''' </summary>
    ''' <returns>注記・小項目DataSet</returns>
    ''' <remarks></remarks>
    Private Function GetZaiKessanshoChukiShoData() As DataSet
        Dim data As New ZaiKessanshoChukiShoData

        ' Filters and constraints on this DataSet compare strings case-sensitively.
        data.CaseSensitive = True

        Return data
    End Function

End Class
