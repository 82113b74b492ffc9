' Reads client processing-category rows from M_CmmKomonsakiShoriKbn for one office, extending the
' inherited CmmKomonsakiShoriKbnDac. The public select fills a typed dataset built by the private
' factory. It uses the ExecSelect overload without connection arguments when con is Nothing, and
' the one taking con and trans otherwise.
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data

<ClassVersion("1.0.0")> _
Public Class CmmFw2KomonsakiShoriKbnDac
	Inherits CmmKomonsakiShoriKbnDac

#Region " 顧問先処理区分マスタテーブルデータを取得する(事務所ID指定)"

	''' <summary>
	''' 顧問先処理区分マスタテーブルデータを取得する(事務所ID指定)
	''' </summary>
	''' <param name="jimushoID">[in] 事務所ID</param>
	''' <param name="con">[in]SQLコネクション</param>
	''' <param name="trans">[in]SQLトランザクション</param>
	''' <param name="dataVersion">[in]データバージョン</param>
	''' <returns>データセット</returns>
	''' <remarks></remarks>
	Public Function SelectInfoFw2JimushoID(ByVal jimushoID As String, _
										   Optional ByVal con As SqlClient.SqlConnection = Nothing, _
										   Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
										   Optional ByVal dataVersion As Integer = 0) As DataSet

		' Filters on JimushoID alone, so rows for every NaibuID and sub system come back. With no
		' ORDER BY, row order is left to the database.
		Const sql As String = "SELECT JimushoID, NaibuID, SubSystemID, SubSystemUseFlg, FromJigyoNendo, ToJigyoNendo, DataVersion, ShorijokyoKbn, ConvertKbn, RowVersion, LastUpdateUserID, LastUpdateTime FROM M_CmmKomonsakiShoriKbn " _
							& " WHERE JimushoID = @JimushoID"

		Dim params As New DacBase.ParameterCollection
		params.Add("@JimushoID", jimushoID)
		If con Is Nothing Then
			Return Me.ExecSelect(sql, params, AddressOf GetCmmKomonsakiShoriKbnData, dataVersion)
		Else
			Return Me.ExecSelect(con, trans, sql, params, AddressOf GetCmmKomonsakiShoriKbnData, dataVersion)
		End If
	End Function

#End Region

#Region "内部データセット取得"

	''' <summary>
	''' CmmKomonsakiShoriKbnDataオブジェクトを生成します
	''' </summary>
	''' <returns>CmmKomonsakiShoriKbnDataオブジェクト</returns>
	''' <remarks></remarks>
	Private Function GetCmmKomonsakiShoriKbnData() As DataSet

		' Passed as a factory delegate, so each call gets a new dataset with case-sensitive string
		' comparisons.
		Dim ds As New CmmKomonsakiShoriKbnData()
		ds.CaseSensitive = True
		Return ds

	End Function

#End Region

End Class
