' Defines a typed table, nested in a DataSet subclass, whose rows hold 116 values in a fixed
' order. The first eleven are identifying and classification fields, followed by KishuZandaka.
' Next come thirteen numbered groups of KarikataHasseiGaku, KashikataHasseiGaku, HasseiGaku and
' Zandaka with a KessanNashi suffix, and then the same thirteen groups again without the suffix.
' Members reach the columns through private fields that InitVars binds by name from the base
' Columns collection, so InitVars must run whenever the table gets a new set of columns, as Clone
' does after copying the schema. Rows enter either as a ready-made row or through the wide Add
' overload, which fills ItemArray by position. They are read back by primary-key lookup in
' FindByGokeiNaibuID or by enumerating Rows, while CreateInstance keeps base-class copies typed so
' that the cast in Clone holds.
Option Strict Off
Option Explicit On

Partial Public Class CZaiGokeiKamokuZandakaData
	Inherits Global.System.Data.DataSet
	
	Partial Public Class C_ZaiGokeiKamokuZandakaDataTable
		Inherits Global.System.Data.DataTable
		Implements Global.System.Collections.IEnumerable
		
		''' <summary>
		''' Each column field caches the DataColumn of the same name, so members can reach a column
		''' without a string lookup. A field stays Nothing until InitVars assigns it, and it refers
		''' only to this instance's columns, which is why Clone has to run InitVars again on its
		''' copy instead of sharing these references.
		''' </summary>
		Private columnGokeiNaibuID As Global.System.Data.DataColumn
		
		Private columnGokeiCode As Global.System.Data.DataColumn
		
		Private columnGokeiCodeChar As Global.System.Data.DataColumn
		
		Private columnGokeiHyojiName As Global.System.Data.DataColumn
		
		Private columnYosoKbn As Global.System.Data.DataColumn
		
		Private columnKariKashiKbn As Global.System.Data.DataColumn
		
		Private columnBSPLKbn As Global.System.Data.DataColumn
		
		Private columnHyoKbn As Global.System.Data.DataColumn
		
		Private columnLevelKbn As Global.System.Data.DataColumn
		
		Private columnSeifuKbn As Global.System.Data.DataColumn
		
		Private columnShukeisakiNaibuID As Global.System.Data.DataColumn
		
		''' <summary>
		''' KishuZandaka is position 11 in the ItemArray order, the single value between the eleven
		''' identifying fields (positions 0 to 10) and the first amount group.
		''' </summary>
		Private columnKishuZandaka As Global.System.Data.DataColumn
		
		''' <summary>
		''' The KessanNashi block is thirteen groups of four fields in the fixed order
		''' KarikataHasseiGaku, KashikataHasseiGaku, HasseiGaku, Zandaka. Group n starts at position
		''' 12 + (n - 1) * 4, so KarikataHasseiGaku1KessanNashi is position 12 and
		''' Zandaka13KessanNashi is position 12 + 48 + 3 = 63.
		''' </summary>
		Private columnKarikataHasseiGaku1KessanNashi As Global.System.Data.DataColumn
		
		Private columnKashikataHasseiGaku1KessanNashi As Global.System.Data.DataColumn
		
		Private columnHasseiGaku1KessanNashi As Global.System.Data.DataColumn
		
		Private columnZandaka1KessanNashi As Global.System.Data.DataColumn
		
		Private columnKarikataHasseiGaku2KessanNashi As Global.System.Data.DataColumn
		
		Private columnKashikataHasseiGaku2KessanNashi As Global.System.Data.DataColumn
		
		Private columnHasseiGaku2KessanNashi As Global.System.Data.DataColumn
		
		Private columnZandaka2KessanNashi As Global.System.Data.DataColumn
		
		Private columnKarikataHasseiGaku3KessanNashi As Global.System.Data.DataColumn
		
		Private columnKashikataHasseiGaku3KessanNashi As Global.System.Data.DataColumn
		
		Private columnHasseiGaku3KessanNashi As Global.System.Data.DataColumn
		
		Private columnZandaka3KessanNashi As Global.System.Data.DataColumn
		
		Private columnKarikataHasseiGaku4KessanNashi As Global.System.Data.DataColumn
		
		Private columnKashikataHasseiGaku4KessanNashi As Global.System.Data.DataColumn
		
		Private columnHasseiGaku4KessanNashi As Global.System.Data.DataColumn
		
		Private columnZandaka4KessanNashi As Global.System.Data.DataColumn
		
		Private columnKarikataHasseiGaku5KessanNashi As Global.System.Data.DataColumn
		
		Private columnKashikataHasseiGaku5KessanNashi As Global.System.Data.DataColumn
		
		Private columnHasseiGaku5KessanNashi As Global.System.Data.DataColumn
		
		Private columnZandaka5KessanNashi As Global.System.Data.DataColumn
		
		Private columnKarikataHasseiGaku6KessanNashi As Global.System.Data.DataColumn
		
		Private columnKashikataHasseiGaku6KessanNashi As Global.System.Data.DataColumn
		
		Private columnHasseiGaku6KessanNashi As Global.System.Data.DataColumn
		
		Private columnZandaka6KessanNashi As Global.System.Data.DataColumn
		
		Private columnKarikataHasseiGaku7KessanNashi As Global.System.Data.DataColumn
		
		Private columnKashikataHasseiGaku7KessanNashi As Global.System.Data.DataColumn
		
		Private columnHasseiGaku7KessanNashi As Global.System.Data.DataColumn
		
		Private columnZandaka7KessanNashi As Global.System.Data.DataColumn
		
		Private columnKarikataHasseiGaku8KessanNashi As Global.System.Data.DataColumn
		
		Private columnKashikataHasseiGaku8KessanNashi As Global.System.Data.DataColumn
		
		Private columnHasseiGaku8KessanNashi As Global.System.Data.DataColumn
		
		Private columnZandaka8KessanNashi As Global.System.Data.DataColumn
		
		Private columnKarikataHasseiGaku9KessanNashi As Global.System.Data.DataColumn
		
		Private columnKashikataHasseiGaku9KessanNashi As Global.System.Data.DataColumn
		
		Private columnHasseiGaku9KessanNashi As Global.System.Data.DataColumn
		
		Private columnZandaka9KessanNashi As Global.System.Data.DataColumn
		
		Private columnKarikataHasseiGaku10KessanNashi As Global.System.Data.DataColumn
		
		Private columnKashikataHasseiGaku10KessanNashi As Global.System.Data.DataColumn
		
		Private columnHasseiGaku10KessanNashi As Global.System.Data.DataColumn
		
		Private columnZandaka10KessanNashi As Global.System.Data.DataColumn
		
		Private columnKarikataHasseiGaku11KessanNashi As Global.System.Data.DataColumn
		
		Private columnKashikataHasseiGaku11KessanNashi As Global.System.Data.DataColumn
		
		Private columnHasseiGaku11KessanNashi As Global.System.Data.DataColumn
		
		Private columnZandaka11KessanNashi As Global.System.Data.DataColumn
		
		Private columnKarikataHasseiGaku12KessanNashi As Global.System.Data.DataColumn
		
		Private columnKashikataHasseiGaku12KessanNashi As Global.System.Data.DataColumn
		
		Private columnHasseiGaku12KessanNashi As Global.System.Data.DataColumn
		
		Private columnZandaka12KessanNashi As Global.System.Data.DataColumn
		
		Private columnKarikataHasseiGaku13KessanNashi As Global.System.Data.DataColumn
		
		Private columnKashikataHasseiGaku13KessanNashi As Global.System.Data.DataColumn
		
		Private columnHasseiGaku13KessanNashi As Global.System.Data.DataColumn
		
		Private columnZandaka13KessanNashi As Global.System.Data.DataColumn
		
		''' <summary>
		''' The unsuffixed block repeats the same four-field pattern starting at position 64, so
		''' group n starts at 64 + (n - 1) * 4. For example, Zandaka3 is 64 + 8 + 3 = 75, and
		''' Zandaka13 is 64 + 48 + 3 = 115, the last of the 116 positions.
		''' </summary>
		Private columnKarikataHasseiGaku1 As Global.System.Data.DataColumn
		
		Private columnKashikataHasseiGaku1 As Global.System.Data.DataColumn
		
		Private columnHasseiGaku1 As Global.System.Data.DataColumn
		
		Private columnZandaka1 As Global.System.Data.DataColumn
		
		Private columnKarikataHasseiGaku2 As Global.System.Data.DataColumn
		
		Private columnKashikataHasseiGaku2 As Global.System.Data.DataColumn
		
		Private columnHasseiGaku2 As Global.System.Data.DataColumn
		
		Private columnZandaka2 As Global.System.Data.DataColumn
		
		Private columnKarikataHasseiGaku3 As Global.System.Data.DataColumn
		
		Private columnKashikataHasseiGaku3 As Global.System.Data.DataColumn
		
		Private columnHasseiGaku3 As Global.System.Data.DataColumn
		
		Private columnZandaka3 As Global.System.Data.DataColumn
		
		Private columnKarikataHasseiGaku4 As Global.System.Data.DataColumn
		
		Private columnKashikataHasseiGaku4 As Global.System.Data.DataColumn
		
		Private columnHasseiGaku4 As Global.System.Data.DataColumn
		
		Private columnZandaka4 As Global.System.Data.DataColumn
		
		Private columnKarikataHasseiGaku5 As Global.System.Data.DataColumn
		
		Private columnKashikataHasseiGaku5 As Global.System.Data.DataColumn
		
		Private columnHasseiGaku5 As Global.System.Data.DataColumn
		
		Private columnZandaka5 As Global.System.Data.DataColumn
		
		Private columnKarikataHasseiGaku6 As Global.System.Data.DataColumn
		
		Private columnKashikataHasseiGaku6 As Global.System.Data.DataColumn
		
		Private columnHasseiGaku6 As Global.System.Data.DataColumn
		
		Private columnZandaka6 As Global.System.Data.DataColumn
		
		Private columnKarikataHasseiGaku7 As Global.System.Data.DataColumn
		
		Private columnKashikataHasseiGaku7 As Global.System.Data.DataColumn
		
		Private columnHasseiGaku7 As Global.System.Data.DataColumn
		
		Private columnZandaka7 As Global.System.Data.DataColumn
		
		Private columnKarikataHasseiGaku8 As Global.System.Data.DataColumn
		
		Private columnKashikataHasseiGaku8 As Global.System.Data.DataColumn
		
		Private columnHasseiGaku8 As Global.System.Data.DataColumn
		
		Private columnZandaka8 As Global.System.Data.DataColumn
		
		Private columnKarikataHasseiGaku9 As Global.System.Data.DataColumn
		
		Private columnKashikataHasseiGaku9 As Global.System.Data.DataColumn
		
		Private columnHasseiGaku9 As Global.System.Data.DataColumn
		
		Private columnZandaka9 As Global.System.Data.DataColumn
		
		Private columnKarikataHasseiGaku10 As Global.System.Data.DataColumn
		
		Private columnKashikataHasseiGaku10 As Global.System.Data.DataColumn
		
		Private columnHasseiGaku10 As Global.System.Data.DataColumn
		
		Private columnZandaka10 As Global.System.Data.DataColumn
		
		Private columnKarikataHasseiGaku11 As Global.System.Data.DataColumn
		
		Private columnKashikataHasseiGaku11 As Global.System.Data.DataColumn
		
		Private columnHasseiGaku11 As Global.System.Data.DataColumn
		
		Private columnZandaka11 As Global.System.Data.DataColumn
		
		Private columnKarikataHasseiGaku12 As Global.System.Data.DataColumn
		
		Private columnKashikataHasseiGaku12 As Global.System.Data.DataColumn
		
		Private columnHasseiGaku12 As Global.System.Data.DataColumn
		
		Private columnZandaka12 As Global.System.Data.DataColumn
		
		Private columnKarikataHasseiGaku13 As Global.System.Data.DataColumn
		
		Private columnKashikataHasseiGaku13 As Global.System.Data.DataColumn
		
		Private columnHasseiGaku13 As Global.System.Data.DataColumn
		
		Private columnZandaka13 As Global.System.Data.DataColumn
		
		''' <summary>
		''' Handlers for these four events use the row-specific delegate type declared for this
		''' table. The -ing names follow DataTable's own before-change events and the -ed names its
		''' after-change events.
		''' </summary>
		Public Event C_ZaiGokeiKamokuZandakaRowChanged As C_ZaiGokeiKamokuZandakaRowChangeEventHandler
		
		Public Event C_ZaiGokeiKamokuZandakaRowChanging As C_ZaiGokeiKamokuZandakaRowChangeEventHandler
		
		Public Event C_ZaiGokeiKamokuZandakaRowDeleted As C_ZaiGokeiKamokuZandakaRowChangeEventHandler
		
		Public Event C_ZaiGokeiKamokuZandakaRowDeleting As C_ZaiGokeiKamokuZandakaRowChangeEventHandler
		
		''' <summary>
		''' Appends a row that was created from this table, normally through NewRow.
		''' DataRowCollection.Add throws if the row belongs to another table or is already in this
		''' table's Rows, so each row object can be added only once.
		''' </summary>
		Public Overloads Sub AddC_ZaiGokeiKamokuZandakaRow(ByVal row As C_ZaiGokeiKamokuZandakaRow)
			Me.Rows.Add(row)
		End Sub
		
		''' <summary>
		''' Builds and appends a row from 116 values in a single call. The parameter order is the
		''' column order, and no value is checked here, so type conversion and constraint checks are
		''' left entirely to the DataTable during the ItemArray assignment and the Add.
		''' </summary>
		Public Overloads Function AddC_ZaiGokeiKamokuZandakaRow( _
					ByVal GokeiNaibuID As Integer,  _
					ByVal GokeiCode As Integer,  _
					ByVal GokeiCodeChar As String,  _
					ByVal GokeiHyojiName As String,  _
					ByVal YosoKbn As String,  _
					ByVal KariKashiKbn As String,  _
					ByVal BSPLKbn As String,  _
					ByVal HyoKbn As String,  _
					ByVal LevelKbn As Integer,  _
					ByVal SeifuKbn As String,  _
					ByVal ShukeisakiNaibuID As Integer,  _
					ByVal KishuZandaka As Decimal,  _
					ByVal KarikataHasseiGaku1KessanNashi As Decimal,  _
					ByVal KashikataHasseiGaku1KessanNashi As Decimal,  _
					ByVal HasseiGaku1KessanNashi As Decimal,  _
					ByVal Zandaka1KessanNashi As Decimal,  _
					ByVal KarikataHasseiGaku2KessanNashi As Decimal,  _
					ByVal KashikataHasseiGaku2KessanNashi As Decimal,  _
					ByVal HasseiGaku2KessanNashi As Decimal,  _
					ByVal Zandaka2KessanNashi As Decimal,  _
					ByVal KarikataHasseiGaku3KessanNashi As Decimal,  _
					ByVal KashikataHasseiGaku3KessanNashi As Decimal,  _
					ByVal HasseiGaku3KessanNashi As Decimal,  _
					ByVal Zandaka3KessanNashi As Decimal,  _
					ByVal KarikataHasseiGaku4KessanNashi As Decimal,  _
					ByVal KashikataHasseiGaku4KessanNashi As Decimal,  _
					ByVal HasseiGaku4KessanNashi As Decimal,  _
					ByVal Zandaka4KessanNashi As Decimal,  _
					ByVal KarikataHasseiGaku5KessanNashi As Decimal,  _
					ByVal KashikataHasseiGaku5KessanNashi As Decimal,  _
					ByVal HasseiGaku5KessanNashi As Decimal,  _
					ByVal Zandaka5KessanNashi As Decimal,  _
					ByVal KarikataHasseiGaku6KessanNashi As Decimal,  _
					ByVal KashikataHasseiGaku6KessanNashi As Decimal,  _
					ByVal HasseiGaku6KessanNashi As Decimal,  _
					ByVal Zandaka6KessanNashi As Decimal,  _
					ByVal KarikataHasseiGaku7KessanNashi As Decimal,  _
					ByVal KashikataHasseiGaku7KessanNashi As Decimal,  _
					ByVal HasseiGaku7KessanNashi As Decimal,  _
					ByVal Zandaka7KessanNashi As Decimal,  _
					ByVal KarikataHasseiGaku8KessanNashi As Decimal,  _
					ByVal KashikataHasseiGaku8KessanNashi As Decimal,  _
					ByVal HasseiGaku8KessanNashi As Decimal,  _
					ByVal Zandaka8KessanNashi As Decimal,  _
					ByVal KarikataHasseiGaku9KessanNashi As Decimal,  _
					ByVal KashikataHasseiGaku9KessanNashi As Decimal,  _
					ByVal HasseiGaku9KessanNashi As Decimal,  _
					ByVal Zandaka9KessanNashi As Decimal,  _
					ByVal KarikataHasseiGaku10KessanNashi As Decimal,  _
					ByVal KashikataHasseiGaku10KessanNashi As Decimal,  _
					ByVal HasseiGaku10KessanNashi As Decimal,  _
					ByVal Zandaka10KessanNashi As Decimal,  _
					ByVal KarikataHasseiGaku11KessanNashi As Decimal,  _
					ByVal KashikataHasseiGaku11KessanNashi As Decimal,  _
					ByVal HasseiGaku11KessanNashi As Decimal,  _
					ByVal Zandaka11KessanNashi As Decimal,  _
					ByVal KarikataHasseiGaku12KessanNashi As Decimal,  _
					ByVal KashikataHasseiGaku12KessanNashi As Decimal,  _
					ByVal HasseiGaku12KessanNashi As Decimal,  _
					ByVal Zandaka12KessanNashi As Decimal,  _
					ByVal KarikataHasseiGaku13KessanNashi As Decimal,  _
					ByVal KashikataHasseiGaku13KessanNashi As Decimal,  _
					ByVal HasseiGaku13KessanNashi As Decimal,  _
					ByVal Zandaka13KessanNashi As Decimal,  _
					ByVal KarikataHasseiGaku1 As Decimal,  _
					ByVal KashikataHasseiGaku1 As Decimal,  _
					ByVal HasseiGaku1 As Decimal,  _
					ByVal Zandaka1 As Decimal,  _
					ByVal KarikataHasseiGaku2 As Decimal,  _
					ByVal KashikataHasseiGaku2 As Decimal,  _
					ByVal HasseiGaku2 As Decimal,  _
					ByVal Zandaka2 As Decimal,  _
					ByVal KarikataHasseiGaku3 As Decimal,  _
					ByVal KashikataHasseiGaku3 As Decimal,  _
					ByVal HasseiGaku3 As Decimal,  _
					ByVal Zandaka3 As Decimal,  _
					ByVal KarikataHasseiGaku4 As Decimal,  _
					ByVal KashikataHasseiGaku4 As Decimal,  _
					ByVal HasseiGaku4 As Decimal,  _
					ByVal Zandaka4 As Decimal,  _
					ByVal KarikataHasseiGaku5 As Decimal,  _
					ByVal KashikataHasseiGaku5 As Decimal,  _
					ByVal HasseiGaku5 As Decimal,  _
					ByVal Zandaka5 As Decimal,  _
					ByVal KarikataHasseiGaku6 As Decimal,  _
					ByVal KashikataHasseiGaku6 As Decimal,  _
					ByVal HasseiGaku6 As Decimal,  _
					ByVal Zandaka6 As Decimal,  _
					ByVal KarikataHasseiGaku7 As Decimal,  _
					ByVal KashikataHasseiGaku7 As Decimal,  _
					ByVal HasseiGaku7 As Decimal,  _
					ByVal Zandaka7 As Decimal,  _
					ByVal KarikataHasseiGaku8 As Decimal,  _
					ByVal KashikataHasseiGaku8 As Decimal,  _
					ByVal HasseiGaku8 As Decimal,  _
					ByVal Zandaka8 As Decimal,  _
					ByVal KarikataHasseiGaku9 As Decimal,  _
					ByVal KashikataHasseiGaku9 As Decimal,  _
					ByVal HasseiGaku9 As Decimal,  _
					ByVal Zandaka9 As Decimal,  _
					ByVal KarikataHasseiGaku10 As Decimal,  _
					ByVal KashikataHasseiGaku10 As Decimal,  _
					ByVal HasseiGaku10 As Decimal,  _
					ByVal Zandaka10 As Decimal,  _
					ByVal KarikataHasseiGaku11 As Decimal,  _
					ByVal KashikataHasseiGaku11 As Decimal,  _
					ByVal HasseiGaku11 As Decimal,  _
					ByVal Zandaka11 As Decimal,  _
					ByVal KarikataHasseiGaku12 As Decimal,  _
					ByVal KashikataHasseiGaku12 As Decimal,  _
					ByVal HasseiGaku12 As Decimal,  _
					ByVal Zandaka12 As Decimal,  _
					ByVal KarikataHasseiGaku13 As Decimal,  _
					ByVal KashikataHasseiGaku13 As Decimal,  _
					ByVal HasseiGaku13 As Decimal,  _
					ByVal Zandaka13 As Decimal) As C_ZaiGokeiKamokuZandakaRow
			' NewRow returns a detached row that already carries the table's column defaults. The
			' explicit cast depends on the table producing rows of this row class and throws
			' InvalidCastException if it does not.
			Dim rowC_ZaiGokeiKamokuZandakaRow As C_ZaiGokeiKamokuZandakaRow = CType(Me.NewRow,C_ZaiGokeiKamokuZandakaRow)
			' ItemArray assigns by position, putting element i into column i, so this array must
			' match the table's column order exactly. For example, the Zandaka3 argument lands in
			' column 75, which is correct only if column 75 is Zandaka3. A value that cannot
			' convert to its column's type, or an array longer than the column count, makes this
			' assignment throw, and the row is then never added.
			rowC_ZaiGokeiKamokuZandakaRow.ItemArray = New Object() {GokeiNaibuID, GokeiCode, GokeiCodeChar, GokeiHyojiName, YosoKbn, KariKashiKbn, BSPLKbn, HyoKbn, LevelKbn, SeifuKbn, ShukeisakiNaibuID, KishuZandaka, KarikataHasseiGaku1KessanNashi, KashikataHasseiGaku1KessanNashi, HasseiGaku1KessanNashi, Zandaka1KessanNashi, KarikataHasseiGaku2KessanNashi, KashikataHasseiGaku2KessanNashi, HasseiGaku2KessanNashi, Zandaka2KessanNashi, KarikataHasseiGaku3KessanNashi, KashikataHasseiGaku3KessanNashi, HasseiGaku3KessanNashi, Zandaka3KessanNashi, KarikataHasseiGaku4KessanNashi, KashikataHasseiGaku4KessanNashi, HasseiGaku4KessanNashi, Zandaka4KessanNashi, KarikataHasseiGaku5KessanNashi, KashikataHasseiGaku5KessanNashi, HasseiGaku5KessanNashi, Zandaka5KessanNashi, KarikataHasseiGaku6KessanNashi, KashikataHasseiGaku6KessanNashi, HasseiGaku6KessanNashi, Zandaka6KessanNashi, KarikataHasseiGaku7KessanNashi, KashikataHasseiGaku7KessanNashi, HasseiGaku7KessanNashi, Zandaka7KessanNashi, KarikataHasseiGaku8KessanNashi, KashikataHasseiGaku8KessanNashi, HasseiGaku8KessanNashi, Zandaka8KessanNashi, KarikataHasseiGaku9KessanNashi, KashikataHasseiGaku9KessanNashi, HasseiGaku9KessanNashi, Zandaka9KessanNashi, KarikataHasseiGaku10KessanNashi, KashikataHasseiGaku10KessanNashi, HasseiGaku10KessanNashi, Zandaka10KessanNashi, KarikataHasseiGaku11KessanNashi, KashikataHasseiGaku11KessanNashi, HasseiGaku11KessanNashi, Zandaka11KessanNashi, KarikataHasseiGaku12KessanNashi, KashikataHasseiGaku12KessanNashi, HasseiGaku12KessanNashi, Zandaka12KessanNashi, KarikataHasseiGaku13KessanNashi, KashikataHasseiGaku13KessanNashi, HasseiGaku13KessanNashi, Zandaka13KessanNashi, KarikataHasseiGaku1, KashikataHasseiGaku1, HasseiGaku1, Zandaka1, KarikataHasseiGaku2, KashikataHasseiGaku2, HasseiGaku2, Zandaka2, KarikataHasseiGaku3, KashikataHasseiGaku3, HasseiGaku3, Zandaka3, KarikataHasseiGaku4, KashikataHasseiGaku4, HasseiGaku4, Zandaka4, KarikataHasseiGaku5, KashikataHasseiGaku5, HasseiGaku5, Zandaka5, KarikataHasseiGaku6, KashikataHasseiGaku6, HasseiGaku6, Zandaka6, KarikataHasseiGaku7, KashikataHasseiGaku7, HasseiGaku7, Zandaka7, KarikataHasseiGaku8, KashikataHasseiGaku8, HasseiGaku8, Zandaka8, KarikataHasseiGaku9, KashikataHasseiGaku9, HasseiGaku9, Zandaka9, KarikataHasseiGaku10, KashikataHasseiGaku10, HasseiGaku10, Zandaka10, KarikataHasseiGaku11, KashikataHasseiGaku11, HasseiGaku11, Zandaka11, KarikataHasseiGaku12, KashikataHasseiGaku12, HasseiGaku12, Zandaka12, KarikataHasseiGaku13, KashikataHasseiGaku13, HasseiGaku13, Zandaka13}
			' Adding only after every value is filled means that constraint checks see the final
			' values. If a key or unique constraint rejects the row, Add throws and the table is
			' unchanged, even though the detached row was already built.
			Me.Rows.Add(rowC_ZaiGokeiKamokuZandakaRow)
			' The returned row is attached and has RowState Added, so later edits through it stay
			' part of the same pending insert until AcceptChanges is called.
			Return rowC_ZaiGokeiKamokuZandakaRow
		End Function
		
		''' <summary>
		''' Rows.Find compares against whatever primary key the table has, and the one-element array
		''' works only when that key is a single column. Find throws MissingPrimaryKeyException if
		''' no key is set and returns Nothing when no row matches, so callers must test for Nothing.
		''' The search goes by GokeiNaibuID only if that column is the key.
		''' </summary>
		Public Function FindByGokeiNaibuID(ByVal GokeiNaibuID As Integer) As C_ZaiGokeiKamokuZandakaRow
			Return CType(Me.Rows.Find(New Object() {GokeiNaibuID}),C_ZaiGokeiKamokuZandakaRow)
		End Function
		
		''' <summary>
		''' Returning the Rows enumerator lets For Each run directly over the table. Items come out
		''' as Object through the non-generic interface, so loops need a cast to the row class, and
		''' adding or removing rows during the loop invalidates the enumerator.
		''' </summary>
		Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
			Return Me.Rows.GetEnumerator
		End Function
		
		''' <summary>
		''' MyBase.Clone copies the schema and constraints but no rows, and it creates the new table
		''' through CreateInstance. The copy's fields are then bound to the copy's own columns, so
		''' column access on the clone works on its own columns and not on this table's.
		''' </summary>
		Public Overrides Function Clone() As Global.System.Data.DataTable
			' The cast succeeds because CreateInstance returns this class and not a plain
			' DataTable.
			Dim cln As C_ZaiGokeiKamokuZandakaDataTable = CType(MyBase.Clone,C_ZaiGokeiKamokuZandakaDataTable)
			' Rebinding is needed because the cloned columns are new DataColumn objects. Without
			' this call, the copy's fields would not point at the copy's own columns.
			cln.InitVars
			Return cln
		End Function
		
		''' <summary>
		''' DataTable's Clone and Copy build their result through this override, so returning the
		''' base type here would make the cast in Clone throw InvalidCastException.
		''' </summary>
		Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
			Return New C_ZaiGokeiKamokuZandakaDataTable
		End Function
		
		''' <summary>
		''' Binds every column field by name. DataColumnCollection's string indexer returns Nothing
		''' for a name that is absent, so a renamed or removed column leaves its field Nothing
		''' instead of failing here, and the error appears later where that field is used. This must
		''' be called after the columns exist and again whenever the table gets a new set of
		''' columns, as Clone does.
		''' </summary>
		Friend Sub InitVars()
			' The bindings follow the same order as the ItemArray positions, starting with the
			' eleven identifying and classification fields at positions 0 to 10.
			Me.columnGokeiNaibuID = MyBase.Columns("GokeiNaibuID")
			Me.columnGokeiCode = MyBase.Columns("GokeiCode")
			Me.columnGokeiCodeChar = MyBase.Columns("GokeiCodeChar")
			Me.columnGokeiHyojiName = MyBase.Columns("GokeiHyojiName")
			Me.columnYosoKbn = MyBase.Columns("YosoKbn")
			Me.columnKariKashiKbn = MyBase.Columns("KariKashiKbn")
			Me.columnBSPLKbn = MyBase.Columns("BSPLKbn")
			Me.columnHyoKbn = MyBase.Columns("HyoKbn")
			Me.columnLevelKbn = MyBase.Columns("LevelKbn")
			Me.columnSeifuKbn = MyBase.Columns("SeifuKbn")
			Me.columnShukeisakiNaibuID = MyBase.Columns("ShukeisakiNaibuID")
			' Position 11, the one balance that sits outside the numbered groups.
			Me.columnKishuZandaka = MyBase.Columns("KishuZandaka")
			' The KessanNashi groups begin here, at positions 12 to 63, four names per group
			' number.
			Me.columnKarikataHasseiGaku1KessanNashi = MyBase.Columns("KarikataHasseiGaku1KessanNashi")
			Me.columnKashikataHasseiGaku1KessanNashi = MyBase.Columns("KashikataHasseiGaku1KessanNashi")
			Me.columnHasseiGaku1KessanNashi = MyBase.Columns("HasseiGaku1KessanNashi")
			Me.columnZandaka1KessanNashi = MyBase.Columns("Zandaka1KessanNashi")
			Me.columnKarikataHasseiGaku2KessanNashi = MyBase.Columns("KarikataHasseiGaku2KessanNashi")
			Me.columnKashikataHasseiGaku2KessanNashi = MyBase.Columns("KashikataHasseiGaku2KessanNashi")
			Me.columnHasseiGaku2KessanNashi = MyBase.Columns("HasseiGaku2KessanNashi")
			Me.columnZandaka2KessanNashi = MyBase.Columns("Zandaka2KessanNashi")
			Me.columnKarikataHasseiGaku3KessanNashi = MyBase.Columns("KarikataHasseiGaku3KessanNashi")
			Me.columnKashikataHasseiGaku3KessanNashi = MyBase.Columns("KashikataHasseiGaku3KessanNashi")
			Me.columnHasseiGaku3KessanNashi = MyBase.Columns("HasseiGaku3KessanNashi")
			Me.columnZandaka3KessanNashi = MyBase.Columns("Zandaka3KessanNashi")
			Me.columnKarikataHasseiGaku4KessanNashi = MyBase.Columns("KarikataHasseiGaku4KessanNashi")
			Me.columnKashikataHasseiGaku4KessanNashi = MyBase.Columns("KashikataHasseiGaku4KessanNashi")
			Me.columnHasseiGaku4KessanNashi = MyBase.Columns("HasseiGaku4KessanNashi")
			Me.columnZandaka4KessanNashi = MyBase.Columns("Zandaka4KessanNashi")
			Me.columnKarikataHasseiGaku5KessanNashi = MyBase.Columns("KarikataHasseiGaku5KessanNashi")
			Me.columnKashikataHasseiGaku5KessanNashi = MyBase.Columns("KashikataHasseiGaku5KessanNashi")
			Me.columnHasseiGaku5KessanNashi = MyBase.Columns("HasseiGaku5KessanNashi")
			Me.columnZandaka5KessanNashi = MyBase.Columns("Zandaka5KessanNashi")
			Me.columnKarikataHasseiGaku6KessanNashi = MyBase.Columns("KarikataHasseiGaku6KessanNashi")
			Me.columnKashikataHasseiGaku6KessanNashi = MyBase.Columns("KashikataHasseiGaku6KessanNashi")
			Me.columnHasseiGaku6KessanNashi = MyBase.Columns("HasseiGaku6KessanNashi")
			Me.columnZandaka6KessanNashi = MyBase.Columns("Zandaka6KessanNashi")
			Me.columnKarikataHasseiGaku7KessanNashi = MyBase.Columns("KarikataHasseiGaku7KessanNashi")
			Me.columnKashikataHasseiGaku7KessanNashi = MyBase.Columns("KashikataHasseiGaku7KessanNashi")
			Me.columnHasseiGaku7KessanNashi = MyBase.Columns("HasseiGaku7KessanNashi")
			Me.columnZandaka7KessanNashi = MyBase.Columns("Zandaka7KessanNashi")
			Me.columnKarikataHasseiGaku8KessanNashi = MyBase.Columns("KarikataHasseiGaku8KessanNashi")
			Me.columnKashikataHasseiGaku8KessanNashi = MyBase.Columns("KashikataHasseiGaku8KessanNashi")
			Me.columnHasseiGaku8KessanNashi = MyBase.Columns("HasseiGaku8KessanNashi")
			Me.columnZandaka8KessanNashi = MyBase.Columns("Zandaka8KessanNashi")
			Me.columnKarikataHasseiGaku9KessanNashi = MyBase.Columns("KarikataHasseiGaku9KessanNashi")
			Me.columnKashikataHasseiGaku9KessanNashi = MyBase.Columns("KashikataHasseiGaku9KessanNashi")
			Me.columnHasseiGaku9KessanNashi = MyBase.Columns("HasseiGaku9KessanNashi")
			Me.columnZandaka9KessanNashi = MyBase.Columns("Zandaka9KessanNashi")
			Me.columnKarikataHasseiGaku10KessanNashi = MyBase.Columns("KarikataHasseiGaku10KessanNashi")
			Me.columnKashikataHasseiGaku10KessanNashi = MyBase.Columns("KashikataHasseiGaku10KessanNashi")
			Me.columnHasseiGaku10KessanNashi = MyBase.Columns("HasseiGaku10KessanNashi")
			Me.columnZandaka10KessanNashi = MyBase.Columns("Zandaka10KessanNashi")
			Me.columnKarikataHasseiGaku11KessanNashi = MyBase.Columns("KarikataHasseiGaku11KessanNashi")
			Me.columnKashikataHasseiGaku11KessanNashi = MyBase.Columns("KashikataHasseiGaku11KessanNashi")
			Me.columnHasseiGaku11KessanNashi = MyBase.Columns("HasseiGaku11KessanNashi")
			Me.columnZandaka11KessanNashi = MyBase.Columns("Zandaka11KessanNashi")
			Me.columnKarikataHasseiGaku12KessanNashi = MyBase.Columns("KarikataHasseiGaku12KessanNashi")
			Me.columnKashikataHasseiGaku12KessanNashi = MyBase.Columns("KashikataHasseiGaku12KessanNashi")
			Me.columnHasseiGaku12KessanNashi = MyBase.Columns("HasseiGaku12KessanNashi")
			Me.columnZandaka12KessanNashi = MyBase.Columns("Zandaka12KessanNashi")
			Me.columnKarikataHasseiGaku13KessanNashi = MyBase.Columns("KarikataHasseiGaku13KessanNashi")
			Me.columnKashikataHasseiGaku13KessanNashi = MyBase.Columns("KashikataHasseiGaku13KessanNashi")
			Me.columnHasseiGaku13KessanNashi = MyBase.Columns("HasseiGaku13KessanNashi")
			Me.columnZandaka13KessanNashi = MyBase.Columns("Zandaka13KessanNashi")
			' The unsuffixed groups begin here, at positions 64 to 115. The names match the
			' KessanNashi block without the suffix, so the two blocks cannot be confused when a
			' name is edited.
			Me.columnKarikataHasseiGaku1 = MyBase.Columns("KarikataHasseiGaku1")
			Me.columnKashikataHasseiGaku1 = MyBase.Columns("KashikataHasseiGaku1")
			Me.columnHasseiGaku1 = MyBase.Columns("HasseiGaku1")
			Me.columnZandaka1 = MyBase.Columns("Zandaka1")
			Me.columnKarikataHasseiGaku2 = MyBase.Columns("KarikataHasseiGaku2")
			Me.columnKashikataHasseiGaku2 = MyBase.Columns("KashikataHasseiGaku2")
			Me.columnHasseiGaku2 = MyBase.Columns("HasseiGaku2")
			Me.columnZandaka2 = MyBase.Columns("Zandaka2")
			Me.columnKarikataHasseiGaku3 = MyBase.Columns("KarikataHasseiGaku3")
			Me.columnKashikataHasseiGaku3 = MyBase.Columns("KashikataHasseiGaku3")
			Me.columnHasseiGaku3 = MyBase.Columns("HasseiGaku3")
			Me.columnZandaka3 = MyBase.Columns("Zandaka3")
			Me.columnKarikataHasseiGaku4 = MyBase.Columns("KarikataHasseiGaku4")
			Me.columnKashikataHasseiGaku4 = MyBase.Columns("KashikataHasseiGaku4")
			Me.columnHasseiGaku4 = MyBase.Columns("HasseiGaku4")
			Me.columnZandaka4 = MyBase.Columns("Zandaka4")
			Me.columnKarikataHasseiGaku5 = MyBase.Columns("KarikataHasseiGaku5")
			Me.columnKashikataHasseiGaku5 = MyBase.Columns("KashikataHasseiGaku5")
			Me.columnHasseiGaku5 = MyBase.Columns("HasseiGaku5")
			Me.columnZandaka5 = MyBase.Columns("Zandaka5")
			Me.columnKarikataHasseiGaku6 = MyBase.Columns("KarikataHasseiGaku6")
			Me.columnKashikataHasseiGaku6 = MyBase.Columns("KashikataHasseiGaku6")
			Me.columnHasseiGaku6 = MyBase.Columns("HasseiGaku6")
			Me.columnZandaka6 = MyBase.Columns("Zandaka6")
			Me.columnKarikataHasseiGaku7 = MyBase.Columns("KarikataHasseiGaku7")
			Me.columnKashikataHasseiGaku7 = MyBase.Columns("KashikataHasseiGaku7")
			Me.columnHasseiGaku7 = MyBase.Columns("HasseiGaku7")
			Me.columnZandaka7 = MyBase.Columns("Zandaka7")
			Me.columnKarikataHasseiGaku8 = MyBase.Columns("KarikataHasseiGaku8")
			Me.columnKashikataHasseiGaku8 = MyBase.Columns("KashikataHasseiGaku8")
			Me.columnHasseiGaku8 = MyBase.Columns("HasseiGaku8")
			Me.columnZandaka8 = MyBase.Columns("Zandaka8")
			Me.columnKarikataHasseiGaku9 = MyBase.Columns("KarikataHasseiGaku9")
			Me.columnKashikataHasseiGaku9 = MyBase.Columns("KashikataHasseiGaku9")
			Me.columnHasseiGaku9 = MyBase.Columns("HasseiGaku9")
			Me.columnZandaka9 = MyBase.Columns("Zandaka9")
			Me.columnKarikataHasseiGaku10 = MyBase.Columns("KarikataHasseiGaku10")
			Me.columnKashikataHasseiGaku10 = MyBase.Columns("KashikataHasseiGaku10")
			Me.columnHasseiGaku10 = MyBase.Columns("HasseiGaku10")
			Me.columnZandaka10 = MyBase.Columns("Zandaka10")
			Me.columnKarikataHasseiGaku11 = MyBase.Columns("KarikataHasseiGaku11")
			Me.columnKashikataHasseiGaku11 = MyBase.Columns("KashikataHasseiGaku11")
			Me.columnHasseiGaku11 = MyBase.Columns("HasseiGaku11")
			Me.columnZandaka11 = MyBase.Columns("Zandaka11")
			Me.columnKarikataHasseiGaku12 = MyBase.Columns("KarikataHasseiGaku12")
			Me.columnKashikataHasseiGaku12 = MyBase.Columns("KashikataHasseiGaku12")
			Me.columnHasseiGaku12 = MyBase.Columns("HasseiGaku12")
			Me.columnZandaka12 = MyBase.Columns("Zandaka12")
			Me.columnKarikataHasseiGaku13 = MyBase.Columns("KarikataHasseiGaku13")
			Me.columnKashikataHasseiGaku13 = MyBase.Columns("KashikataHasseiGaku13")
			Me.columnHasseiGaku13 = MyBase.Columns("HasseiGaku13")
			' This is the last binding. A column added to the table later gets no field unless a
			' matching field and binding are added here as well, and the Add overload's parameter
			' list must grow with it in the same position.
			Me.columnZandaka13 = MyBase.Columns("Zandaka13")
		End Sub
		
	End Class
	
End Class
