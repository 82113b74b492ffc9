' Reads the M_ZaiKessansho rows for one JimushoID and NaibuID and resolves the cover and officer
' fields against M_CmmKomonsakiInfo. Where the matching Kbn column is 0, the value comes from
' M_CmmKomonsakiInfo; otherwise it comes from M_ZaiKessansho's own column. Both the flag and the
' resolved value are returned, so callers can tell where each value came from. SelectInfo builds
' the SQL and binds the two keys. It then runs ExecSelect with GetaiKessansho supplying a
' case-sensitive ZaiKessanshoData.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 決算書データアクセスクラス(原価明細書用)
''' </summary>
''' <remarks></remarks>
Public Class ZaiKsKessanshoDac
	Inherits ZaiDacBase

	''' <summary>
	''' 決算書を取得する
	''' </summary>
	''' <param name="JimushoID">事務所ID</param>
	''' <param name="NaibuID">内部処理用ID</param>
	''' <param name="con">SQLコネクション（省略可）</param>
	''' <param name="trans">SQLトランザクション（省略可）</param>
	''' <param name="DataVersion">データバージョン（省略可）</param>
	''' <returns>決算書DataSet</returns>
	''' <remarks></remarks>
	Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
	 Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
	 Optional ByVal DataVersion As Integer = 0) As DataSet

		Dim Params As New DacBase.ParameterCollection

		Dim SQLStatement As New System.Text.StringBuilder

		SQLStatement.Append("select ")
           SQLStatement.Append(" t0.JimushoID,t0.NaibuID, ")
           SQLStatement.Append(" t0.HyodaiKessan,t0.HyodaiChukan,t0.HyodaiShihanki1, ")
           SQLStatement.Append(" t0.HyodaiShihanki2,t0.HyodaiShihanki3,t0.HyodaiShihanki4, ")
           SQLStatement.Append(" t0.HyoshiKisuKbn, ")
           ' HyoshiKisuKbn 0 takes Kisu from M_CmmKomonsakiInfo. Any other value keeps
           ' t0.HyoshiKisu, including NULL, because a simple CASE never matches NULL. With the
           ' flag at 0 and no M_CmmKomonsakiInfo row, the result is NULL.
           SQLStatement.Append(" case t0.HyoshiKisuKbn ")
           SQLStatement.Append("  when 0 then t1.Kisu ")
           SQLStatement.Append("  else t0.HyoshiKisu ")
           SQLStatement.Append(" end as HyoshiKisu, ")
           SQLStatement.Append(" t0.HyoshikomonsakiNameKbn, ")
           ' The cover name follows the same rule: flag 0 gives t1.KomonsakiName, and anything
           ' else gives t0.HyoshikomonsakiName.
           SQLStatement.Append(" case t0.HyoshikomonsakiNameKbn ")
           SQLStatement.Append("  when 0 then t1.KomonsakiName ")
           SQLStatement.Append("  else t0.HyoshikomonsakiName ")
           SQLStatement.Append(" end as HyoshikomonsakiName, ")
           SQLStatement.Append(" t0.HyoshiAddressKbn, ")
           ' One flag, HyoshiAddressKbn, drives both address lines, so Address1 and Address2
           ' always come from the same table. With the flag at 0, both are t1.Address1 and
           ' t1.Address2; otherwise both are t0.HyoshiAddress1 and t0.HyoshiAddress2.
           SQLStatement.Append(" case t0.HyoshiAddressKbn ")
           SQLStatement.Append("  when 0 then t1.Address1 ")
           SQLStatement.Append("  else t0.HyoshiAddress1 ")
           SQLStatement.Append(" end as HyoshiAddress1, ")
           SQLStatement.Append(" case t0.HyoshiAddressKbn ")
           SQLStatement.Append("  when 0 then t1.Address2 ")
           SQLStatement.Append("  else t0.HyoshiAddress2 ")
           SQLStatement.Append(" end as HyoshiAddress2, ")
           SQLStatement.Append(" t0.YakuinText1,t0.YakuinText2,t0.YakuinText3, ")
           SQLStatement.Append(" t0.GengoKbn1,t0.YakuinKessanYear1,t0.YakuinKessanMonth1,t0.YakuinKessanDay1, ")
           SQLStatement.Append(" t0.YakuinkomonsakiNameKbn, ")
           ' This name has its own flag, independent of HyoshikomonsakiNameKbn. So the cover can
           ' show the M_CmmKomonsakiInfo name while this field shows t0.YakuinkomonsakiName, or
           ' the other way round.
           SQLStatement.Append(" case t0.YakuinkomonsakiNameKbn ")
           SQLStatement.Append("  when 0 then t1.KomonsakiName ")
           SQLStatement.Append("  else t0.YakuinkomonsakiName ")
           SQLStatement.Append(" end as YakuinkomonsakiName, ")
           SQLStatement.Append(" t0.GengoKbn2,t0.YakuinKessanYear2,t0.YakuinKessanMonth2,t0.YakuinKessanDay2, ")
           SQLStatement.Append(" t0.KabunushiShihontoHendoKeisanshoTitle,t0.KabunushiShihonInyoKaijoKbn,t0.KabunushiShihonRowName1,t0.KabunushiShihonRowName2, ")
           SQLStatement.Append(" t0.KyakuchuKanjoName1,t0.KyakuchuKanjoKingaku1Kbn,t0.KyakuchuKanjoKingaku1, ")
           SQLStatement.Append(" t0.KyakuchuKanjoName2,t0.KyakuchuKanjoKingaku2Kbn,t0.KyakuchuKanjoKingaku2, ")
           SQLStatement.Append(" t0.KyakuchuKanjoName3,t0.KyakuchuKanjoKingaku3, ")
           SQLStatement.Append(" t0.KyakuchuKanjoName4,t0.KyakuchuKanjoKingaku4, ")
           SQLStatement.Append(" t0.KyakuchuChui1,t0.KyakuchuChui2,t0.KyakuchuChui3,t0.KyakuchuPLChui, ")
           SQLStatement.Append(" t0.HyodaiHikakuKessan,t0.HyodaiHikakuChukan, ")
           SQLStatement.Append(" t0.HyodaiHikakuShihanki1,t0.HyodaiHikakuShihanki2,t0.HyodaiHikakuShihanki3,t0.HyodaiHikakuShihanki4, ")
           SQLStatement.Append(" t0.KyakuchuKanjoZenkiKingaku1Kbn,t0.KyakuchuKanjoZenkiKingaku1, ")
           SQLStatement.Append(" t0.KyakuchuKanjoZenkiKingaku2Kbn,t0.KyakuchuKanjoZenkiKingaku2, ")
           SQLStatement.Append(" t0.KyakuchuKanjoZenkiKingaku3,t0.KyakuchuKanjoZenkiKingaku4, ")
           SQLStatement.Append(" t0.RiekiTitleKbn,t0.RiekiTitle,t0.HikakuRiekiTitleKbn,t0.HikakuRiekiTitle, ")
           SQLStatement.Append(" t0.KessanKbn,t0.FromOutputTsukisu,t0.ToOutputTsukisu,t0.QuarterKbn,")
           SQLStatement.Append(" t0.RowVersion,t0.LastUpdateUserID,t0.LastUpdateTime ")
           SQLStatement.Append("from M_ZaiKessansho as t0 ")
           ' The left outer join keeps the M_ZaiKessansho row even when M_CmmKomonsakiInfo has no
           ' matching JimushoID and NaibuID. Only the fields whose flag is 0 then become NULL.
           SQLStatement.Append("left outer join M_CmmKomonsakiInfo as t1 on ")
           SQLStatement.Append("t0.JimushoID=t1.JimushoID and t0.NaibuID=t1.NaibuID ")
           SQLStatement.Append("where t0.JimushoID=@JimushoID and t0.NaibuID=@NaibuID ")

		Params.Add("@JimushoID", JimushoID)
		Params.Add("@NaibuID", NaibuID)

		' Without a connection, the overload that takes none runs. Otherwise the caller's
		' connection and transaction, which may be Nothing, are passed on.
		If con Is Nothing Then
			Return MyBase.ExecSelect(SQLStatement.ToString, Params, AddressOf GetaiKessansho, DataVersion)
		Else
			Return MyBase.ExecSelect(con, trans, SQLStatement.ToString, Params, AddressOf GetaiKessansho, DataVersion)
		End If

	End Function

	''' <summary>
	''' 決算書データセット
	''' </summary>
	''' <returns>決算書DataSet</returns>
	''' <remarks></remarks>
	Private Function GetaiKessansho() As DataSet
		Dim data As New ZaiKessanshoData

		' Filters and constraints on the returned DataSet compare strings case-sensitively.
		data.CaseSensitive = True

		Return data
	End Function

End Class
