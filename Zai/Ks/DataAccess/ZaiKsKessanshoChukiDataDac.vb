' Loads M_ZaiKessanshoChukiDai rows joined to their M_ZaiKessanshoChukiSho rows and the
' M_ZaiOutputStyle row for one JimushoID and NaibuID. Only rows flagged for output are kept, and
' each numbered heading gets a two-character number. SelectInfoKsChuki builds the SQL and binds
' the two keys. It then passes ExecSelect a delegate to GetZaiKessanshoChukiData, so the rows land
' in a case-sensitive CZaiKessanshoChukiData. Whether a connection is supplied decides which
' ExecSelect overload runs.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Ks.Data

''' <summary>
''' 決算書（共通）注記データ内部処理用データアクセスクラス
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("1.7.0")>
Public Class ZaiKsKessanshoChukiDataDac
    Inherits ZaiKessanshoChukiDaiDac

    ''' <summary>
    ''' 注記データを全件取得する
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部処理用ID</param>
    ''' <param name="con">SQLコネクション（省略可）</param>
    ''' <param name="trans">SQLトランザクション（省略可）</param>
    ''' <param name="DataVersion">データバージョン（省略可）</param>
    ''' <returns>大項目DataSet</returns>
    ''' <remarks></remarks>
    Public Function SelectInfoKsChuki(ByVal JimushoID As String, ByVal NaibuID As Integer, _
    Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
    Optional ByVal DataVersion As Integer = 0) As DataSet

        Dim Params As New DacBase.ParameterCollection

        Dim SQLStatement As New System.Text.StringBuilder

        SQLStatement.Append("select  ")
        SQLStatement.Append("	t0.JimushoID,t0.NaibuID,t0.DaiKomokuID,t0.ItemKbn, ")
        SQLStatement.Append("	t0.DaiKomokuName,t0.DaiKomokuInputKbn,t0.OutputKbn, ")
        SQLStatement.Append("	t0.OutputKbnControlKbn,t0.DisplayOrder, ")
        SQLStatement.Append("	t1.ShoKomokuID,t1.ItemKbn as ShoItemKbn, ")
        SQLStatement.Append("	t1.ShoKomokuName,t1.OutputKbn as ShoOutputKbn, ")
        SQLStatement.Append("	t1.OutputKbnControlKbn as ShoOutputKbnControlKbn, ")
        SQLStatement.Append("	t1.ChukiNaiyo,t1.RangaiKbn, ")
        SQLStatement.Append("	t1.DisplayOrder as ShoDisplayOrder, ")
        ' A simple CASE never matches NULL. So when the left join finds no M_ZaiOutputStyle row,
        ' the else branch runs and numbering is still produced. Only an explicit
        ' KessanChukiNumberKbn of 0 switches numbering off for every row.
        SQLStatement.Append("	case t2.KessanChukiNumberKbn when 0 then null else ")
        SQLStatement.Append("	    case t0.DaiKomokuID when 0 then null else ")
        ' Rows that share a t0.DisplayOrder, such as the small items under one heading, get the
        ' same dense_rank. DaiKomokuID 0 is ranked as 999999999 so it does not push the real
        ' headings down: with a 0 row at DisplayOrder 5 and headings at 10 and 20, the headings
        ' get 1 and 2, not 2 and 3. str(...,2) right-aligns the rank in two characters, e.g. " 1".
        ' A rank above 99 does not fit, and SQL Server then returns "**".
        SQLStatement.Append("	        str(dense_rank() over(order by case t0.DaiKomokuID when 0 then 999999999 else t0.DisplayOrder end),2) ")
        SQLStatement.Append("	    end end as numbering ")
        SQLStatement.Append("from M_ZaiKessanshoChukiDai as t0  ")
        SQLStatement.Append("left outer join M_ZaiKessanshoChukiSho as t1 on ")
        SQLStatement.Append("	t0.JimushoID=t1.JimushoID and t0.NaibuID=t1.NaibuID and ")
        SQLStatement.Append("	t0.DaiKomokuID=t1.DaiKomokuID ")
        SQLStatement.Append("left outer join M_ZaiOutputStyle as t2 on ")
        SQLStatement.Append(" t0.JimushoID=t2.JimushoID and t0.NaibuID=t2.NaibuID ")
        SQLStatement.Append("where t0.JimushoID=@JimushoID  ")
        SQLStatement.Append(" and t0.NaibuID=@NaibuID  ")
        ' A heading with DaiKomokuID 0 survives on its own OutputKbn=1. Any other heading appears
        ' only through small items whose OutputKbn is 1, and its own OutputKbn is not checked.
        ' Such a heading with no output small items, or with none at all, is dropped.
        SQLStatement.Append(" and ((t0.DaiKomokuID=0 and t0.OutputKbn=1) or t1.OutputKbn=1) ")
        SQLStatement.Append("order by t0.DisplayOrder,t1.DisplayOrder ")

        Params.Add("@JimushoID", JimushoID)
        Params.Add("@NaibuID", NaibuID)

        ' With no connection, the overload without one is used. Otherwise the caller's connection
        ' and transaction are handed to ExecSelect, and the transaction may still be Nothing.
        If con Is Nothing Then
            Return MyBase.ExecSelect(SQLStatement.ToString, Params, AddressOf GetZaiKessanshoChukiData, DataVersion)
        Else
            Return MyBase.ExecSelect(con, trans, SQLStatement.ToString, Params, AddressOf GetZaiKessanshoChukiData, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' 決算書（共通）大項目データセット取得
    ''' </summary>
    ''' <returns>大項目DataSet</returns>
    ''' <remarks></remarks>
    Private Function GetZaiKessanshoChukiData() As DataSet
        Dim data As New CZaiKessanshoChukiData

        ' String comparisons inside the returned DataSet, such as Select filters and unique
        ' constraints, distinguish upper and lower case.
        data.CaseSensitive = True

        Return data
    End Function

End Class
