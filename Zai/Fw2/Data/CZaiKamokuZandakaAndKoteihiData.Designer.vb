Partial Public Class CZaiKamokuZandakaAndKoteihiData
	Inherits Global.System.Data.DataSet
	
	Public Partial Class C_ZaiKamokuZandakaAndKoteihiDataTable
		Inherits Global.System.Data.DataTable
		Implements Global.System.Collections.IEnumerable

		Public Overloads Function AddC_ZaiKamokuZandakaAndKoteihiRow( _
					ByVal KamokuNaibuID As Integer,  _
					ByVal HojoNaibuID As Integer,  _
					ByVal KamokuCode As Integer,  _
					ByVal KamokuCodeChar As String,  _
					ByVal HojoCode As String,  _
					ByVal KamokuHyojiName As String,  _
					ByVal HojoHyojiName As String,  _
					ByVal YosoKbn As String,  _
					ByVal KariKashiKbn As String,  _
					ByVal BSPLKbn As String,  _
					ByVal TotalHyoKbn As String,  _
					ByVal TotalLevelKbn As Integer,  _
					ByVal TotalSeifuKbn As String,  _
					ByVal ShukeisakiNaibuID As Integer,  _
					ByVal KishuZandaka As Decimal,  _
					ByVal KarikataHasseiGaku1KessanNashi As Decimal,  _
					ByVal KashikataHasseiGaku1KessanNashi As Decimal,  _
					ByVal HasseiGaku1KessanNashi As Decimal,  _
					ByVal Zandaka1KessanNashi As Decimal,  _
					ByVal Koteihi1KessanNashi As Decimal,  _
					ByVal Hendohi1KessanNashi As Decimal,  _
					ByVal KoteihiRuikei1KessanNashi As Decimal,  _
					ByVal HendohiRuikei1KessanNashi As Decimal,  _
					ByVal KarikataHasseiGaku2KessanNashi As Decimal,  _
					ByVal KashikataHasseiGaku2KessanNashi As Decimal,  _
					ByVal HasseiGaku2KessanNashi As Decimal,  _
					ByVal Zandaka2KessanNashi As Decimal,  _
					ByVal Koteihi2KessanNashi As Decimal,  _
					ByVal Hendohi2KessanNashi As Decimal,  _
					ByVal KoteihiRuikei2KessanNashi As Decimal,  _
					ByVal HendohiRuikei2KessanNashi As Decimal,  _
					ByVal KarikataHasseiGaku3KessanNashi As Decimal,  _
					ByVal KashikataHasseiGaku3KessanNashi As Decimal,  _
					ByVal HasseiGaku3KessanNashi As Decimal,  _
					ByVal Zandaka3KessanNashi As Decimal,  _
					ByVal Koteihi3KessanNashi As Decimal,  _
					ByVal Hendohi3KessanNashi As Decimal,  _
					ByVal KoteihiRuikei3KessanNashi As Decimal,  _
					ByVal HendohiRuikei3KessanNashi As Decimal,  _
					ByVal KarikataHasseiGaku4KessanNashi As Decimal,  _
					ByVal KashikataHasseiGaku4KessanNashi As Decimal,  _
					ByVal HasseiGaku4KessanNashi As Decimal,  _
					ByVal Zandaka4KessanNashi As Decimal,  _
					ByVal Koteihi4KessanNashi As Decimal,  _
					ByVal Hendohi4KessanNashi As Decimal,  _
					ByVal KoteihiRuikei4KessanNashi As Decimal,  _
					ByVal HendohiRuikei4KessanNashi As Decimal,  _
					ByVal KarikataHasseiGaku5KessanNashi As Decimal,  _
					ByVal KashikataHasseiGaku5KessanNashi As Decimal,  _
					ByVal HasseiGaku5KessanNashi As Decimal,  _
					ByVal Zandaka5KessanNashi As Decimal,  _
					ByVal Koteihi5KessanNashi As Decimal,  _
					ByVal Hendohi5KessanNashi As Decimal,  _
					ByVal KoteihiRuikei5KessanNashi As Decimal,  _
					ByVal HendohiRuikei5KessanNashi As Decimal,  _
					ByVal KarikataHasseiGaku6KessanNashi As Decimal,  _
					ByVal KashikataHasseiGaku6KessanNashi As Decimal,  _
					ByVal HasseiGaku6KessanNashi As Decimal,  _
					ByVal Zandaka6KessanNashi As Decimal,  _
					ByVal Koteihi6KessanNashi As Decimal,  _
					ByVal Hendohi6KessanNashi As Decimal,  _
					ByVal KoteihiRuikei6KessanNashi As Decimal,  _
					ByVal HendohiRuikei6KessanNashi As Decimal,  _
					ByVal KarikataHasseiGaku7KessanNashi As Decimal,  _
					ByVal KashikataHasseiGaku7KessanNashi As Decimal,  _
					ByVal HasseiGaku7KessanNashi As Decimal,  _
					ByVal Zandaka7KessanNashi As Decimal,  _
					ByVal Koteihi7KessanNashi As Decimal,  _
					ByVal Hendohi7KessanNashi As Decimal,  _
					ByVal KoteihiRuikei7KessanNashi As Decimal,  _
					ByVal HendohiRuikei7KessanNashi As Decimal,  _
					ByVal KarikataHasseiGaku8KessanNashi As Decimal,  _
					ByVal KashikataHasseiGaku8KessanNashi As Decimal,  _
					ByVal HasseiGaku8KessanNashi As Decimal,  _
					ByVal Zandaka8KessanNashi As Decimal,  _
					ByVal Koteihi8KessanNashi As Decimal,  _
					ByVal Hendohi8KessanNashi As Decimal,  _
					ByVal KoteihiRuikei8KessanNashi As Decimal,  _
					ByVal HendohiRuikei8KessanNashi As Decimal,  _
					ByVal KarikataHasseiGaku9KessanNashi As Decimal,  _
					ByVal KashikataHasseiGaku9KessanNashi As Decimal,  _
					ByVal HasseiGaku9KessanNashi As Decimal,  _
					ByVal Zandaka9KessanNashi As Decimal,  _
					ByVal Koteihi9KessanNashi As Decimal,  _
					ByVal Hendohi9KessanNashi As Decimal,  _
					ByVal KoteihiRuikei9KessanNashi As Decimal,  _
					ByVal HendohiRuikei9KessanNashi As Decimal,  _
					ByVal KarikataHasseiGaku10KessanNashi As Decimal,  _
					ByVal KashikataHasseiGaku10KessanNashi As Decimal,  _
					ByVal HasseiGaku10KessanNashi As Decimal,  _
					ByVal Zandaka10KessanNashi As Decimal,  _
					ByVal Koteihi10KessanNashi As Decimal,  _
					ByVal Hendohi10KessanNashi As Decimal,  _
					ByVal KoteihiRuikei10KessanNashi As Decimal,  _
					ByVal HendohiRuikei10KessanNashi As Decimal,  _
					ByVal KarikataHasseiGaku11KessanNashi As Decimal,  _
					ByVal KashikataHasseiGaku11KessanNashi As Decimal,  _
					ByVal HasseiGaku11KessanNashi As Decimal,  _
					ByVal Zandaka11KessanNashi As Decimal,  _
					ByVal Koteihi11KessanNashi As Decimal,  _
					ByVal Hendohi11KessanNashi As Decimal,  _
					ByVal KoteihiRuikei11KessanNashi As Decimal,  _
					ByVal HendohiRuikei11KessanNashi As Decimal,  _
					ByVal KarikataHasseiGaku12KessanNashi As Decimal,  _
					ByVal KashikataHasseiGaku12KessanNashi As Decimal,  _
					ByVal HasseiGaku12KessanNashi As Decimal,  _
					ByVal Zandaka12KessanNashi As Decimal,  _
					ByVal Koteihi12KessanNashi As Decimal,  _
					ByVal Hendohi12KessanNashi As Decimal,  _
					ByVal KoteihiRuikei12KessanNashi As Decimal,  _
					ByVal HendohiRuikei12KessanNashi As Decimal,  _
					ByVal KarikataHasseiGaku13KessanNashi As Decimal,  _
					ByVal KashikataHasseiGaku13KessanNashi As Decimal,  _
					ByVal HasseiGaku13KessanNashi As Decimal,  _
					ByVal Zandaka13KessanNashi As Decimal,  _
					ByVal Koteihi13KessanNashi As Decimal,  _
					ByVal Hendohi13KessanNashi As Decimal,  _
					ByVal KoteihiRuikei13KessanNashi As Decimal,  _
					ByVal HendohiRuikei13KessanNashi As Decimal,  _
					ByVal KarikataHasseiGaku1 As Decimal,  _
					ByVal KashikataHasseiGaku1 As Decimal,  _
					ByVal HasseiGaku1 As Decimal,  _
					ByVal Zandaka1 As Decimal,  _
					ByVal Koteihi1 As Decimal,  _
					ByVal Hendohi1 As Decimal,  _
					ByVal KoteihiRuikei1 As Decimal,  _
					ByVal HendohiRuikei1 As Decimal,  _
					ByVal KarikataHasseiGaku2 As Decimal,  _
					ByVal KashikataHasseiGaku2 As Decimal,  _
					ByVal HasseiGaku2 As Decimal,  _
					ByVal Zandaka2 As Decimal,  _
					ByVal Koteihi2 As Decimal,  _
					ByVal Hendohi2 As Decimal,  _
					ByVal KoteihiRuikei2 As Decimal,  _
					ByVal HendohiRuikei2 As Decimal,  _
					ByVal KarikataHasseiGaku3 As Decimal,  _
					ByVal KashikataHasseiGaku3 As Decimal,  _
					ByVal HasseiGaku3 As Decimal,  _
					ByVal Zandaka3 As Decimal,  _
					ByVal Koteihi3 As Decimal,  _
					ByVal Hendohi3 As Decimal,  _
					ByVal KoteihiRuikei3 As Decimal,  _
					ByVal HendohiRuikei3 As Decimal,  _
					ByVal KarikataHasseiGaku4 As Decimal,  _
					ByVal KashikataHasseiGaku4 As Decimal,  _
					ByVal HasseiGaku4 As Decimal,  _
					ByVal Zandaka4 As Decimal,  _
					ByVal Koteihi4 As Decimal,  _
					ByVal Hendohi4 As Decimal,  _
					ByVal KoteihiRuikei4 As Decimal,  _
					ByVal HendohiRuikei4 As Decimal,  _
					ByVal KarikataHasseiGaku5 As Decimal,  _
					ByVal KashikataHasseiGaku5 As Decimal,  _
					ByVal HasseiGaku5 As Decimal,  _
					ByVal Zandaka5 As Decimal,  _
					ByVal Koteihi5 As Decimal,  _
					ByVal Hendohi5 As Decimal,  _
					ByVal KoteihiRuikei5 As Decimal,  _
					ByVal HendohiRuikei5 As Decimal,  _
					ByVal KarikataHasseiGaku6 As Decimal,  _
					ByVal KashikataHasseiGaku6 As Decimal,  _
					ByVal HasseiGaku6 As Decimal,  _
					ByVal Zandaka6 As Decimal,  _
					ByVal Koteihi6 As Decimal,  _
					ByVal Hendohi6 As Decimal,  _
					ByVal KoteihiRuikei6 As Decimal,  _
					ByVal HendohiRuikei6 As Decimal,  _
					ByVal KarikataHasseiGaku7 As Decimal,  _
					ByVal KashikataHasseiGaku7 As Decimal,  _
					ByVal HasseiGaku7 As Decimal,  _
					ByVal Zandaka7 As Decimal,  _
					ByVal Koteihi7 As Decimal,  _
					ByVal Hendohi7 As Decimal,  _
					ByVal KoteihiRuikei7 As Decimal,  _
					ByVal HendohiRuikei7 As Decimal,  _
					ByVal KarikataHasseiGaku8 As Decimal,  _
					ByVal KashikataHasseiGaku8 As Decimal,  _
					ByVal HasseiGaku8 As Decimal,  _
					ByVal Zandaka8 As Decimal,  _
					ByVal Koteihi8 As Decimal,  _
					ByVal Hendohi8 As Decimal,  _
					ByVal KoteihiRuikei8 As Decimal,  _
					ByVal HendohiRuikei8 As Decimal,  _
					ByVal KarikataHasseiGaku9 As Decimal,  _
					ByVal KashikataHasseiGaku9 As Decimal,  _
					ByVal HasseiGaku9 As Decimal,  _
					ByVal Zandaka9 As Decimal,  _
					ByVal Koteihi9 As Decimal,  _
					ByVal Hendohi9 As Decimal,  _
					ByVal KoteihiRuikei9 As Decimal,  _
					ByVal HendohiRuikei9 As Decimal,  _
					ByVal KarikataHasseiGaku10 As Decimal,  _
					ByVal KashikataHasseiGaku10 As Decimal,  _
					ByVal HasseiGaku10 As Decimal,  _
					ByVal Zandaka10 As Decimal,  _
					ByVal Koteihi10 As Decimal,  _
					ByVal Hendohi10 As Decimal,  _
					ByVal KoteihiRuikei10 As Decimal,  _
					ByVal HendohiRuikei10 As Decimal,  _
					ByVal KarikataHasseiGaku11 As Decimal,  _
					ByVal KashikataHasseiGaku11 As Decimal,  _
					ByVal HasseiGaku11 As Decimal,  _
					ByVal Zandaka11 As Decimal,  _
					ByVal Koteihi11 As Decimal,  _
					ByVal Hendohi11 As Decimal,  _
					ByVal KoteihiRuikei11 As Decimal,  _
					ByVal HendohiRuikei11 As Decimal,  _
					ByVal KarikataHasseiGaku12 As Decimal,  _
					ByVal KashikataHasseiGaku12 As Decimal,  _
					ByVal HasseiGaku12 As Decimal,  _
					ByVal Zandaka12 As Decimal,  _
					ByVal Koteihi12 As Decimal,  _
					ByVal Hendohi12 As Decimal,  _
					ByVal KoteihiRuikei12 As Decimal,  _
					ByVal HendohiRuikei12 As Decimal,  _
					ByVal KarikataHasseiGaku13 As Decimal,  _
					ByVal KashikataHasseiGaku13 As Decimal,  _
					ByVal HasseiGaku13 As Decimal,  _
					ByVal Zandaka13 As Decimal,  _
					ByVal Koteihi13 As Decimal,  _
					ByVal Hendohi13 As Decimal,  _
					ByVal KoteihiRuikei13 As Decimal,  _
					ByVal HendohiRuikei13 As Decimal) As C_ZaiKamokuZandakaAndKoteihiRow
			Dim rowC_ZaiKamokuZandakaAndKoteihiRow As C_ZaiKamokuZandakaAndKoteihiRow = CType(Me.NewRow,C_ZaiKamokuZandakaAndKoteihiRow)
			Dim columnValuesArray() As Object = New Object() {KamokuNaibuID, HojoNaibuID, KamokuCode, KamokuCodeChar, HojoCode, KamokuHyojiName, HojoHyojiName, YosoKbn, KariKashiKbn, BSPLKbn, TotalHyoKbn, TotalLevelKbn, TotalSeifuKbn, ShukeisakiNaibuID, KishuZandaka, KarikataHasseiGaku1KessanNashi, KashikataHasseiGaku1KessanNashi, HasseiGaku1KessanNashi, Zandaka1KessanNashi, Koteihi1KessanNashi, Hendohi1KessanNashi, KoteihiRuikei1KessanNashi, HendohiRuikei1KessanNashi, KarikataHasseiGaku2KessanNashi, KashikataHasseiGaku2KessanNashi, HasseiGaku2KessanNashi, Zandaka2KessanNashi, Koteihi2KessanNashi, Hendohi2KessanNashi, KoteihiRuikei2KessanNashi, HendohiRuikei2KessanNashi, KarikataHasseiGaku3KessanNashi, KashikataHasseiGaku3KessanNashi, HasseiGaku3KessanNashi, Zandaka3KessanNashi, Koteihi3KessanNashi, Hendohi3KessanNashi, KoteihiRuikei3KessanNashi, HendohiRuikei3KessanNashi, KarikataHasseiGaku4KessanNashi, KashikataHasseiGaku4KessanNashi, HasseiGaku4KessanNashi, Zandaka4KessanNashi, Koteihi4KessanNashi, Hendohi4KessanNashi, KoteihiRuikei4KessanNashi, HendohiRuikei4KessanNashi, KarikataHasseiGaku5KessanNashi, KashikataHasseiGaku5KessanNashi, HasseiGaku5KessanNashi, Zandaka5KessanNashi, Koteihi5KessanNashi, Hendohi5KessanNashi, KoteihiRuikei5KessanNashi, HendohiRuikei5KessanNashi, KarikataHasseiGaku6KessanNashi, KashikataHasseiGaku6KessanNashi, HasseiGaku6KessanNashi, Zandaka6KessanNashi, Koteihi6KessanNashi, Hendohi6KessanNashi, KoteihiRuikei6KessanNashi, HendohiRuikei6KessanNashi, KarikataHasseiGaku7KessanNashi, KashikataHasseiGaku7KessanNashi, HasseiGaku7KessanNashi, Zandaka7KessanNashi, Koteihi7KessanNashi, Hendohi7KessanNashi, KoteihiRuikei7KessanNashi, HendohiRuikei7KessanNashi, KarikataHasseiGaku8KessanNashi, KashikataHasseiGaku8KessanNashi, HasseiGaku8KessanNashi, Zandaka8KessanNashi, Koteihi8KessanNashi, Hendohi8KessanNashi, KoteihiRuikei8KessanNashi, HendohiRuikei8KessanNashi, KarikataHasseiGaku9KessanNashi, KashikataHasseiGaku9KessanNashi, HasseiGaku9KessanNashi, Zandaka9KessanNashi, Koteihi9KessanNashi, Hendohi9KessanNashi, KoteihiRuikei9KessanNashi, HendohiRuikei9KessanNashi, KarikataHasseiGaku10KessanNashi, KashikataHasseiGaku10KessanNashi, HasseiGaku10KessanNashi, Zandaka10KessanNashi, Koteihi10KessanNashi, Hendohi10KessanNashi, KoteihiRuikei10KessanNashi, HendohiRuikei10KessanNashi, KarikataHasseiGaku11KessanNashi, KashikataHasseiGaku11KessanNashi, HasseiGaku11KessanNashi, Zandaka11KessanNashi, Koteihi11KessanNashi, Hendohi11KessanNashi, KoteihiRuikei11KessanNashi, HendohiRuikei11KessanNashi, KarikataHasseiGaku12KessanNashi, KashikataHasseiGaku12KessanNashi, HasseiGaku12KessanNashi, Zandaka12KessanNashi, Koteihi12KessanNashi, Hendohi12KessanNashi, KoteihiRuikei12KessanNashi, HendohiRuikei12KessanNashi, KarikataHasseiGaku13KessanNashi, KashikataHasseiGaku13KessanNashi, HasseiGaku13KessanNashi, Zandaka13KessanNashi, Koteihi13KessanNashi, Hendohi13KessanNashi, KoteihiRuikei13KessanNashi, HendohiRuikei13KessanNashi, KarikataHasseiGaku1, KashikataHasseiGaku1, HasseiGaku1, Zandaka1, Koteihi1, Hendohi1, KoteihiRuikei1, HendohiRuikei1, KarikataHasseiGaku2, KashikataHasseiGaku2, HasseiGaku2, Zandaka2, Koteihi2, Hendohi2, KoteihiRuikei2, HendohiRuikei2, KarikataHasseiGaku3, KashikataHasseiGaku3, HasseiGaku3, Zandaka3, Koteihi3, Hendohi3, KoteihiRuikei3, HendohiRuikei3, KarikataHasseiGaku4, KashikataHasseiGaku4, HasseiGaku4, Zandaka4, Koteihi4, Hendohi4, KoteihiRuikei4, HendohiRuikei4, KarikataHasseiGaku5, KashikataHasseiGaku5, HasseiGaku5, Zandaka5, Koteihi5, Hendohi5, KoteihiRuikei5, HendohiRuikei5, KarikataHasseiGaku6, KashikataHasseiGaku6, HasseiGaku6, Zandaka6, Koteihi6, Hendohi6, KoteihiRuikei6, HendohiRuikei6, KarikataHasseiGaku7, KashikataHasseiGaku7, HasseiGaku7, Zandaka7, Koteihi7, Hendohi7, KoteihiRuikei7, HendohiRuikei7, KarikataHasseiGaku8, KashikataHasseiGaku8, HasseiGaku8, Zandaka8, Koteihi8, Hendohi8, KoteihiRuikei8, HendohiRuikei8, KarikataHasseiGaku9, KashikataHasseiGaku9, HasseiGaku9, Zandaka9, Koteihi9, Hendohi9, KoteihiRuikei9, HendohiRuikei9, KarikataHasseiGaku10, KashikataHasseiGaku10, HasseiGaku10, Zandaka10, Koteihi10, Hendohi10, KoteihiRuikei10, HendohiRuikei10, KarikataHasseiGaku11, KashikataHasseiGaku11, HasseiGaku11, Zandaka11, Koteihi11, Hendohi11, KoteihiRuikei11, HendohiRuikei11, KarikataHasseiGaku12, KashikataHasseiGaku12, HasseiGaku12, Zandaka12, Koteihi12, Hendohi12, KoteihiRuikei12, HendohiRuikei12, KarikataHasseiGaku13, KashikataHasseiGaku13, HasseiGaku13, Zandaka13, Koteihi13, Hendohi13, KoteihiRuikei13, HendohiRuikei13}
			rowC_ZaiKamokuZandakaAndKoteihiRow.ItemArray = columnValuesArray
			Me.Rows.Add(rowC_ZaiKamokuZandakaAndKoteihiRow)
			Return rowC_ZaiKamokuZandakaAndKoteihiRow
		End Function
		
		Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
			Return Me.Rows.GetEnumerator
		End Function
		
		Public Overrides Function Clone() As Global.System.Data.DataTable
			Dim cln As C_ZaiKamokuZandakaAndKoteihiDataTable = CType(MyBase.Clone,C_ZaiKamokuZandakaAndKoteihiDataTable)
			cln.InitVars
			Return cln
		End Function
		
		Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
			Return New C_ZaiKamokuZandakaAndKoteihiDataTable
		End Function
		
	End Class
	
End Class
