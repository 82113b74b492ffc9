' Reads V_ZaiShiwakeDenpyoInput rows for the user's JimushoID and NaibuID within an inclusive date
' range. A row matches when its KariKamokuNaibuID is any account in the array of account data sets
' and its KashiKamokuNaibuID is any account in the single set. Deleted rows and InputStyleKbn '2'
' rows are excluded. The SQL is filled into a VZaiShiwakeDenpyoData created by a factory that
' makes its table case-sensitive.
Imports System.Text
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess

''' <summary>
''' 財務会計：V_ZaiShiwakeDenpyoInput用データアクセスクラス
''' </summary>
Public Class ZaiSwShiwakeDenpyoViewDac
	Inherits ZaiDacBase


	Public Function SelectInfoToGesshoShiwake(ByVal userContext As UserContextData _
											, ByVal fromDate As Date _
											, ByVal toDate As Date _
											, ByVal kariZaiKanjoKamokuData() As ZaiKanjoKamokuData _
											, ByVal kashiZaiKanjoKamokuData As ZaiKanjoKamokuData _
											) As VZaiShiwakeDenpyoData
		Dim isAppended As Boolean
		Dim paramColl As ParameterCollection

		Dim dataSet As VZaiShiwakeDenpyoData = Nothing

		Dim sql As New StringBuilder

		sql.Append("SELECT * ")
		sql.Append("FROM V_ZaiShiwakeDenpyoInput ")
		sql.Append("WHERE ")
		sql.Append("    JimushoID = @jimushoID ")
		sql.Append("AND NaibuID = @naibuID ")
		sql.Append("AND DenpyoDate >= @fromDate ")
		sql.Append("AND DenpyoDate <= @toDate ")
		sql.Append("AND (")
		' isAppended puts OR before every term except the first, so each group reads "X = a OR X =
		' b".
		isAppended = False
		' The rows of all array elements are flattened into one group. For example, sets holding
		' IDs 10 and 20, 30 give KariKamokuNaibuID = 10 OR KariKamokuNaibuID = 20 OR
		' KariKamokuNaibuID = 30.
		For index As Integer = 0 To kariZaiKanjoKamokuData.Length - 1
			For Each kariRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow In kariZaiKanjoKamokuData(index).M_ZaiKanjoKamoku
				If isAppended Then
					sql.Append(" OR ")
				End If
				sql.Append("KariKamokuNaibuID = ")
				' The account IDs are written into the statement as literals, not parameters.
				sql.Append(kariRow.KamokuNaibuID)
				isAppended = True
			Next
		Next
		sql.Append(") AND (")
		isAppended = False
		' Each side needs at least one account row, because otherwise its parentheses stay empty.
		For Each kashiRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow In kashiZaiKanjoKamokuData.M_ZaiKanjoKamoku
			If isAppended Then
				sql.Append(" OR ")
			End If
			sql.Append("KashiKamokuNaibuID = ")
			sql.Append(kashiRow.KamokuNaibuID)
			isAppended = True
		Next
		sql.Append(") ")
		sql.Append("AND DeleteKbn = 0 ")
		sql.Append("AND InputStyleKbn <> '2' ")

		paramColl = New ParameterCollection
		paramColl.Add("@jimushoID", userContext.JimushoID)
		paramColl.Add("@naibuID", userContext.Komonsaki.NaibuID)
		paramColl.Add("@fromDate", fromDate)
		paramColl.Add("@toDate", toDate)

		' The factory's VZaiShiwakeDenpyoData is what ExecSelect returns, so the CType cast holds.
		dataSet = CType( _
						ExecSelect(sql.ToString, _
						paramColl, _
						AddressOf GetVZaiShiwakeDenpyoDataSet) _
						, VZaiShiwakeDenpyoData)

		Return dataSet
	End Function

	Private Function GetVZaiShiwakeDenpyoDataSet() As DataSet
		Dim dataSet As New VZaiShiwakeDenpyoData

		' String comparisons in Select, filtering and sorting on this table become case-sensitive.
		dataSet.V_ZaiShiwakeDenpyo.CaseSensitive = True

		Return dataSet
	End Function

End Class
