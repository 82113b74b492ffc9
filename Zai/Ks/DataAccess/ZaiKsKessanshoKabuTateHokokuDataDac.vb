' Runs the SQL held in the embedded resource CreateKessanshoKabuTateHokokuData.sql for one
' JimushoID and NaibuID. The rows are returned in a case-sensitive
' CZaiKessanshoKabuTateHokokuData. The script is read afresh as Shift-JIS text on every call and
' bound to @JimushoID and @NaibuID. It is then run through ExecSelect, with
' GetZaiKessanshoKabuYokoHyouData supplying the DataSet.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Ks.Data

''' <summary>
''' 決算書（株主縦報告）データ内部処理用データアクセスクラス
''' </summary>
Public Class ZaiKsKessanshoKabuTateHokokuDataDac
	Inherits ZaiKessanshoDac

	''' <summary>
	''' 株主縦報告データを全件取得する
	''' </summary>
	''' <param name="JimushoID">事務所ID</param>
	''' <param name="NaibuID">内部処理用ID</param>
	''' <param name="con">SQLコネクション（省略可）</param>
	''' <param name="trans">SQLトランザクション（省略可）</param>
	''' <param name="DataVersion">データバージョン（省略可）</param>
	''' <returns>株主縦報告DataSet</returns>
	''' <remarks></remarks>
	Public Function SelectInfoKsTateHokoku(ByVal JimushoID As String, ByVal NaibuID As Integer, _
	 Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
	 Optional ByVal DataVersion As Integer = 0) As DataSet

		Dim SQLStatement As String

		' GetManifestResourceStream(Type, name) looks the name up under the namespace of
		' Me.GetType, the runtime type. If no such resource exists it returns Nothing, and the
		' StreamReader constructor then throws ArgumentNullException.
		Using sr As New IO.StreamReader(Me.GetType.Assembly.GetManifestResourceStream(Me.GetType, "CreateKessanshoKabuTateHokokuData.sql"), _
		System.Text.Encoding.GetEncoding("Shift-Jis"))
			SQLStatement = sr.ReadToEnd()
		End Using

		Dim Params As New DacBase.ParameterCollection

		Params.Add("@JimushoID", JimushoID)
		Params.Add("@NaibuID", NaibuID)

		If con Is Nothing Then
			' GetZaiKessanshoKabuYokoHyouData in this class creates a
			' CZaiKessanshoKabuTateHokokuData, so that is the DataSet returned.
			Return MyBase.ExecSelect(SQLStatement.ToString, Params, AddressOf GetZaiKessanshoKabuYokoHyouData, DataVersion)
		Else
			Return MyBase.ExecSelect(con, trans, SQLStatement.ToString, Params, AddressOf GetZaiKessanshoKabuYokoHyouData, DataVersion)
		End If

	End Function

	''' <summary>
	''' 決算書（株主縦報告）データセット取得
	''' </summary>
	''' <returns>決算書（株主縦報告）DataSet</returns>
	''' <remarks></remarks>
	Private Function GetZaiKessanshoKabuYokoHyouData() As DataSet
		Dim data As New CZaiKessanshoKabuTateHokokuData

		data.CaseSensitive = True

		Return data
	End Function

End Class
