' Keeps an in-memory table of printed accounts for one report in step with six grid sheets, one
' per table section picked by hyoKbn. ColumnAdd first adds the working columns that every other
' method reads or writes. Each account record holds two display-row/column pairs (On and Off), and
' the optUnuseKamoku options decide which pair the filters and positions use. InitializationSheet
' lays out a sheet's rows, and SortKamokuCode fills one row from the table and mirrors its codes
' into kamokuList. The edit helpers mark records through KousinKbn and ShiyoKbn instead of
' removing them. All of them share hyoKbn, ChohyoNumber, rowPoint, columnPoint and CellEnd.
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Library
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports GrapeCity.Win.BaseGrid
Imports GrapeCity.Win.ElTabelle

Partial Public Class frmZaiSpChohyobetsuSettei
	Inherits frmZaiFwFormBase

	'属性等
#Region "プロパティー/属性/変数等"

#End Region

#Region "内部処理"

	'****************************************************************************
	' * NAME         : AddNaibuRecord
	' * TITLE        : 内部レコード追加処理
	' * FUNCTION     : 帳票印字科目マスタデータテーブルに行を追加します
	' * INPUT NOTES  : zaiChohyoOrderRow - 出力帳票マスタデータテーブルデータ行
	' *              : renban - 行連番
	' *              : inyoKamokuKbn - 印字科目区分
	' * OUTPUT NOTES :
	' * NOTE         :
	' ****************************************************************************
	Private Sub AddNaibuRecord(ByVal zaiChohyoOrderRow As ZaiChohyoOrderData.M_ZaiChohyoOrderRow, ByVal renban As Integer, ByVal inyoKamokuKbn As Integer)

		' The new row is detached until it is added at the end, so every field must be set first.
		' DisplayGyoRenbanOn, ShiyoKbn and KousinKbn exist only after ColumnAdd has run, and the
		' indexer throws for a column the table lacks.
		Dim addDataRow As DataRow = zaiChohyoInyoKamokuTBL.M_ZaiChohyoInyoKamoku.NewM_ZaiChohyoInyoKamokuRow()
		'      次の処理は"frmZaiChohyobetsuSettei"参照
		addDataRow("JimushoID") = zaiChohyoOrderRow.JimushoID
		addDataRow("NaibuID") = zaiChohyoOrderRow.NaibuID
		addDataRow("ChohyoNumber") = zaiChohyoOrderRow.ChohyoNumber
		addDataRow("HyoKbn") = zaiChohyoOrderRow.HyoKbn
		' The order row's Renban becomes this record's GyoRenban, which SortKamokuCode later
		' matches against Renban to find the order row again.
		addDataRow("GyoRenban") = zaiChohyoOrderRow.Renban
		addDataRow("InyoKamokuKbn") = inyoKamokuKbn

		' Written as 0 rather than left null. Records created in SetNaibuZaiChohyoInyoKamokuData
		' carry the account's KamokuNaibuID here instead.
		addDataRow("InyoKamokuNaibuID") = 0

		' Only the On display row is set. DisplayGyoRenbanOff, ColumnOn, ColumnOff and KamokuCode
		' stay null, so filters comparing those columns to a value do not match this record.
		addDataRow("DisplayGyoRenbanOn") = renban
		addDataRow("ShiyoKbn") = "1"            '使用区分(1=有効,0=無効)
		addDataRow("KousinKbn") = 3             '1：修正 2：削除 3：追加

		zaiChohyoInyoKamokuTBL.M_ZaiChohyoInyoKamoku.AddM_ZaiChohyoInyoKamokuRow(addDataRow)

	End Sub

	'****************************************************************************
	' * NAME         : SelectSheet
	' * TITLE        : 現在の選択されたシート処理
	' * FUNCTION     : 現在の選択されたシートを返します
	' * INPUT NOTES  :
	' * OUTPUT NOTES : 選択シートのシートコントロール
	' * NOTE         : 表区分の値を元に選択し返します
	' ****************************************************************************
	Private Function SelectSheet() As JalnorexSheetEx

		' Maps section numbers 1 to 6 onto the sheets numbered 0 to 5, for example hyoKbn 3 gives
		' shtChohyoInyoKamoku2.
		Select Case hyoKbn
			Case 1
				Return shtChohyoInyoKamoku0
			Case 2
				Return shtChohyoInyoKamoku1
			Case 3
				Return shtChohyoInyoKamoku2
			Case 4
				Return shtChohyoInyoKamoku3
			Case 5
				Return shtChohyoInyoKamoku4
			Case 6
				Return shtChohyoInyoKamoku5
			Case Else
		End Select
		' Reached for any hyoKbn outside 1 to 6. Callers use the result directly, so hyoKbn must
		' be in that range before any sheet helper runs.
		Return Nothing

	End Function

	'****************************************************************************
	' * NAME         : RedRawSettei
	' * TITLE        : 描画設定処理
	' * FUNCTION     : シートの描画を設定します
	' * INPUT NOTES  : redRaw - true/描画する false/描画しない
	' * OUTPUT NOTES :
	' * NOTE         :
	' ****************************************************************************
	Private Sub RedRawSettei(ByVal redRaw As Boolean)
		' Sets the same flag on all six sheets, whichever section is current, so a False call must
		' be paired with a True call for the sheets to repaint.
		Me.shtChohyoInyoKamoku0.Redraw = redRaw
		Me.shtChohyoInyoKamoku1.Redraw = redRaw
		Me.shtChohyoInyoKamoku2.Redraw = redRaw
		Me.shtChohyoInyoKamoku3.Redraw = redRaw
		Me.shtChohyoInyoKamoku4.Redraw = redRaw
		Me.shtChohyoInyoKamoku5.Redraw = redRaw
	End Sub

	'****************************************************************************
	' * NAME         : ColumnAdd
	' * TITLE        : 項目追加処理
	' * FUNCTION     : 各テーブルに項目(カラム)を追加します
	' * INPUT NOTES  :
	' * OUTPUT NOTES :
	' * NOTE         : 追加項目は以下の通りです
	' *              : ・行連番
	' *              : ・[印字OFF時] 行連番(印字OFF)
	' *              : ・[印字OFF時] 列
	' *              : ・[印字ON時] 行連番(印字ON)
	' *              : ・[印字ON時] 列
	' *              : ・科目コード(数値)
	' *              : ・科目コード(文字列)
	' *              : ・科目名称
	' *              : ・使用区分
	' *              : ・更新区分
	' ****************************************************************************
	Private Sub ColumnAdd()
		' DataColumnCollection.Add throws DuplicateNameException when a name already exists, so
		' this must run once per table instance, before any code writes these columns.
		Dim column1, column2, column3, column4 As DataColumn

		'出力帳票マスタテーブル行連番追加
		Dim column As New DataColumn
		With column
			.ColumnName = "DisplayGyoRenban"
			.DataType = Type.GetType("System.Int32")
		End With
		' Only DisplayGyoRenban goes to the order table; every other added column belongs to the
		' print-account table.
		Me.zaiChohyoOrderTBL.M_ZaiChohyoOrder.Columns.Add(column)

		'帳票印字科目テーブル行連番(印字ON時)追加
		column1 = New DataColumn
		With column1
			.ColumnName = "DisplayGyoRenbanOn"
			.DataType = Type.GetType("System.Int32")
		End With
		' Each account gets a display row and column for both modes; GetGyoRenban, GetColumnRenban
		' and SortKamokuCode choose which pair applies.
		Me.zaiChohyoInyoKamokuTBL.M_ZaiChohyoInyoKamoku.Columns.Add(column1)

		'帳票印字科目テーブル行連番(印字OFF時)追加
		Dim column0 As New DataColumn
		With column0
			.ColumnName = "DisplayGyoRenbanOff"
			.DataType = Type.GetType("System.Int32")
		End With
		Me.zaiChohyoInyoKamokuTBL.M_ZaiChohyoInyoKamoku.Columns.Add(column0)

		'帳票印字科目テーブル列(印字ON時)追加
		column2 = New DataColumn
		With column2
			.ColumnName = "ColumnOn"
			.DataType = Type.GetType("System.Int32")
		End With
		Me.zaiChohyoInyoKamokuTBL.M_ZaiChohyoInyoKamoku.Columns.Add(column2)

		'帳票印字科目テーブル列(印字OFF時)追加
		column3 = New DataColumn
		With column3
			.ColumnName = "ColumnOff"
			.DataType = Type.GetType("System.Int32")
		End With
		Me.zaiChohyoInyoKamokuTBL.M_ZaiChohyoInyoKamoku.Columns.Add(column3)

		'帳票印字科目テーブル科目コード(Integer)追加
		Dim column5 As DataColumn = New DataColumn
		With column5
			.ColumnName = "KamokuCode"
			.DataType = Type.GetType("System.Int32")
		End With
		' The numeric code serves the equality filters and the KamokuCode ASC sort used in
		' SetNaibuZaiChohyoInyoKamokuData.
		Me.zaiChohyoInyoKamokuTBL.M_ZaiChohyoInyoKamoku.Columns.Add(column5)

		'帳票印字科目テーブル科目コード(String)追加
		Dim column6 As DataColumn = New DataColumn
		With column6
			.ColumnName = "KamokuCodeChar"
			.DataType = Type.GetType("System.String")
		End With
		' The text copy of the code is what SortKamokuCode sorts on, so order is textual: "1000"
		' comes before "200".
		Me.zaiChohyoInyoKamokuTBL.M_ZaiChohyoInyoKamoku.Columns.Add(column6)

		'帳票印字科目テーブル科目名称追加
		column4 = New DataColumn
		With column4
			.ColumnName = "ChohyoKamokuName"
			.DataType = Type.GetType("System.String")
		End With
		Me.zaiChohyoInyoKamokuTBL.M_ZaiChohyoInyoKamoku.Columns.Add(column4)

		'帳票印字科目テーブル使用区分追加
		Dim column7 As DataColumn = New DataColumn
		With column7
			.ColumnName = "ShiyoKbn"
			.DataType = Type.GetType("System.Int32")
		End With
		' Declared Int32, so the string values "1" and "0" assigned elsewhere are converted to
		' numbers by the row.
		Me.zaiChohyoInyoKamokuTBL.M_ZaiChohyoInyoKamoku.Columns.Add(column7)

		'帳票印字科目テーブル更新区分追加
		Dim column8 As DataColumn = New DataColumn
		With column8
			.ColumnName = "KousinKbn"
			.DataType = Type.GetType("System.Int32")
			' A record that gets no explicit value counts as 0, which is one of the two values
			' SortKamokuCode's KousinKbn filter accepts.
			.DefaultValue = 0
		End With
		Me.zaiChohyoInyoKamokuTBL.M_ZaiChohyoInyoKamoku.Columns.Add(column8)

	End Sub

	'****************************************************************************
	' * NAME         : ChangeLstInyoKamoku
	' * TITLE        : 印字科目一覧変更処理
	' * FUNCTION     : 印字科目一覧を変更します
	' * INPUT NOTES  : selectRow - 行番号
	' * OUTPUT NOTES :
	' * NOTE         : 印字科目一覧のコントロールに対し登録処理
	' ****************************************************************************
	Private Sub ChangeLstInyoKamoku(ByVal selectRow As Integer)

		'選択シートの行数を取得
		If SelectSheet.Rows.Count <= 0 Then Return

		'印字科目一覧クリア
		Me.lstInyoKamoku.Items.Clear()

		'シートの行数分繰り返し
		Dim kamokuCode As Integer		'科目コード
		' Scans the code cells from column 4 up to CellEnd on the given row. The first zero code
		' ends the scan, so codes after an empty cell are not listed.
		For i As Integer = 4 To CellEnd

			'シートの4列目のID列取得
			kamokuCode = NullReplace.NInt(SelectSheet.Item(i, selectRow).Value)

			'科目コードのデータがある場合レコード取得
			If kamokuCode = 0 Then Exit For
			Dim kanjoKamokuRow() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

			' If a code is missing from the account table, the whole method stops, keeping only
			' the entries already added. Each entry is the code left-aligned in four characters, a
			' colon, then the name; code 12 gives "12  :" followed by the name.
			kanjoKamokuRow = GetKanjoKamokuTBL(kamokuCode)
			'0件の場合処理終了
			If kanjoKamokuRow.Length = 0 Then Exit Sub

			'印字科目一覧に行追加
			Me.lstInyoKamoku.Items.Add(String.Format("{0,-4}:{1}", kamokuCode, kanjoKamokuRow(0).KamokuName))
		Next

	End Sub

	'****************************************************************************
	' * NAME         : GetKanjoKamokuTBL
	' * TITLE        : 財務会計科目マスタテーブル取得処理
	' * FUNCTION     : 財務会計科目マスタテーブルの行を取得します
	' * INPUT NOTES  : kamokuCode - 科目コード
	' * OUTPUT NOTES : 取得した行が配列で返されます
	' * NOTE         : 科目コードをキーに"財務会計科目マスタテーブル"を検索し
	' *              : 該当する行がある場合、それらをDataRow配列で返します
	' ****************************************************************************
	Private Function GetKanjoKamokuTBL(ByVal kamokuCode As Integer) As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow()
		'科目コードを検索キーにデータテーブルから行数分のDataRow取得
		Dim kanjoKamokuRow() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
		' The code is formatted as a bare number, so the filter needs no quoting. Select returns
		' an empty array when nothing matches, which callers test through Length.
		kanjoKamokuRow = CType(zaiKanjoKamokuTBL.M_ZaiKanjoKamoku.Select(String.Format("KamokuCode = {0}", kamokuCode)), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
		Return kanjoKamokuRow
	End Function


	''' <summary>
	''' Rebuilds one sheet row from the table. It selects the row's records for the current mode,
	''' writes their codes left to right from column 4, and stores each code's column back into
	''' ColumnOn or ColumnOff. It also rebuilds kamokuList and takes the name and brackets from the
	''' first record.
	''' </summary>
	Private Sub SortKamokuCode(ByVal row As Integer)
		'使用区分の設定
		Dim inyoKamokuIchi As String		'印字科目位置

		Dim inyoKamokuRenban As String	    '印字科目テーブル行連番
		' The Off option uses DisplayGyoRenbanOff and ColumnOff, and the On option uses the On
		' pair. The fragment keeps a {0} placeholder that is filled with the row number below.
		If optUnuseKamoku0Kbn = True Then
			'帳票印字科目テーブル行連番(印字OFF時)
			inyoKamokuRenban = " AND DisplayGyoRenbanOff = {0}"
			'帳票印字科目テーブル列(印字OFF時)
			inyoKamokuIchi = "ColumnOff"
		ElseIf optUnuseKamoku1Kbn = True Then
			'帳票印字科目テーブル行連番(印字ON時)
			inyoKamokuRenban = " AND DisplayGyoRenbanOn = {0}"
			'帳票印字科目テーブル列(印字ON時)
			inyoKamokuIchi = "ColumnOn"
		End If

		'印字科目テーブル検索項目設定
		Dim kensakuSql As New StringBuilder
		' With ChohyoNumber 5, hyoKbn 2, row 3 in Off mode, the filter reads ChohyoNumber = 5 AND
		' HyoKbn = 2 AND DisplayGyoRenbanOff = 3, followed by the KousinKbn and ShiyoKbn tests.
		kensakuSql.AppendFormat("ChohyoNumber = {0}", Me.ChohyoNumber)
		kensakuSql.AppendFormat(" AND HyoKbn = {0}", hyoKbn)
		kensakuSql.AppendFormat(inyoKamokuRenban, row)
		' Only records that are unchanged (0) or marked with KOUSIN_KBN_UPDATE are shown; any
		' other KousinKbn keeps a record out of the row.
		kensakuSql.AppendFormat(" AND KousinKbn IN ({0}, {1})", "0", KOUSIN_KBN_UPDATE)
		'印字OFF時の処理
		If optUnuseKamoku0Kbn = True Then
			' Off mode admits only ShiyoKbn 1 records. On mode also shows ShiyoKbn 0 records,
			' which the ShiyoKbn DESC sort places after the 1s.
			kensakuSql.AppendFormat(" AND ShiyoKbn = {0}", "1")
		End If

		'印字科目マスタデータをソートして取得
		Dim inyoKamoku() As ZaiChohyoInyoKamokuData.M_ZaiChohyoInyoKamokuRow = GetChohyoInyoKamoku(kensakuSql.ToString, "ShiyoKbn DESC, KamokuCodeChar ASC")

		'シートの4列目以降のセルのデータクリア
		For j As Integer = 4 To CellEnd
			' Cleared first so that cells past the new record count do not keep codes from the
			' previous fill.
			SelectSheet().Item(j, row).Value = Nothing
		Next

		'科目コード連→行連番行追加・印字ＯＦＦ OR 印字ＯＮ→表くくり追加
		SelectSheet().Item(0, row).Value = Nothing
		' Columns 0 and 2 hold the brackets and column 1 the name; clearing them leaves the row
		' blank when no records qualify.
		SelectSheet().Item(1, row).Value = Nothing
		SelectSheet().Item(2, row).Value = Nothing

		' Next sheet column to fill, starting at the first code column.
		Dim intCell As Integer = 4

		' Removes this section and row's entries so that kamokuList is rebuilt to match the sheet.
		' Deleted rows drop out of later Select calls on the current rows.
		For Each drDelete As DataRow In kamokuList.Select(String.Format("HyoKbn={0} AND Row={1}", hyoKbn, row))
			drDelete.Delete()
		Next
		'科目コード印字設定は科目マスタ数繰り返し
		For i As Integer = 0 To inyoKamoku.Length - 1
			SelectSheet().Item(intCell, row).Value = inyoKamoku(i)("KamokuCode")
			Dim dr As DataRow = kamokuList.NewRow
			dr("HyoKbn") = hyoKbn
			dr("Row") = row
			dr("KamokuCode") = inyoKamoku(i)("KamokuCode")
			kamokuList.Rows.Add(dr)
			'印字科目位置がカラム①の時
			If intCell = 4 Then
				'科目名称列にデータを設定
				SelectSheet().Item(1, row).Value = inyoKamoku(i)("ChohyoKamokuName")

				'SearchSQL設定
				kensakuSql.Remove(0, kensakuSql.Length)

				kensakuSql.AppendFormat("ChohyoNumber = {0}", Me.ChohyoNumber)
				kensakuSql.AppendFormat(" AND HyoKbn = {0}", hyoKbn)
				' Renban = GyoRenban links the first record back to its order line, whose
				' NameKakkoKbn decides the brackets.
				kensakuSql.AppendFormat(" AND Renban = {0}", inyoKamoku(i).GyoRenban)

				'出力帳票マスタテーブル検索(sqlにて)
				Dim zaiChohyoOrder() As ZaiChohyoOrderData.M_ZaiChohyoOrderRow = CType(zaiChohyoOrderTBL.M_ZaiChohyoOrder.Select(kensakuSql.ToString), ZaiChohyoOrderData.M_ZaiChohyoOrderRow())

				' With no matching order line, the brackets stay cleared.
				If 0 < zaiChohyoOrder.Length Then

					' NameKakkoKbn "0" is skipped; any other value is passed to KakkoSettei as an
					' Integer.
					If Not (zaiChohyoOrder(0).NameKakkoKbn = "0") Then
						KakkoSettei(NullReplace.NInt(zaiChohyoOrder(0).NameKakkoKbn), row)
					End If

				End If

			End If

			'表示する印字NO設定
			inyoKamoku(i)(inyoKamokuIchi) = intCell

			' The column is recorded in the record before advancing, so ColumnOn or ColumnOff
			' always matches the cell the code was written to.
			intCell += 1
			'移動範囲外の時処理抜ける
			If CellEnd < intCell Then

				' Records that do not fit are deleted from the table. If CellEnd were 6 with five
				' records, codes go to columns 4, 5 and 6; after the third, intCell becomes 7, so
				' records at indices 3 and 4 are deleted and the loop ends.
				For k As Integer = i + 1 To inyoKamoku.Length - 1

					inyoKamoku(k).Delete()

				Next
				Exit For
			End If

		Next
	End Sub

	'****************************************************************************
	' * NAME         : GetGyoRenban
	' * TITLE        : 行連番取得処理
	' * FUNCTION     : 行連番の検索条件を返します
	' * INPUT NOTES  :
	' * OUTPUT NOTES : 行連番の検索条件
	' * NOTE         :
	' ****************************************************************************
	Private Function GetGyoRenban() As String
		' The fragment ends in "=" with no value, and the caller appends the row number, for
		' example " AND DisplayGyoRenbanOff =" followed by 3.
		If (optUnuseKamoku0Kbn = True) Then
			Return " AND DisplayGyoRenbanOff ="
		ElseIf (optUnuseKamoku1Kbn = True) Then
			Return " AND DisplayGyoRenbanOn ="
		End If
	End Function

	'****************************************************************************
	' * NAME         : GetColumnRenban
	' * TITLE        : 列用連番取得処理
	' * FUNCTION     : 列用連番の検索条件を返します
	' * INPUT NOTES  :
	' * OUTPUT NOTES : 列用連番の検索条件
	' * NOTE         :
	' ****************************************************************************
	Private Function GetColumnRenban() As String
		' Must follow the same option as GetGyoRenban so that the row and column conditions refer
		' to one mode's layout.
		If (optUnuseKamoku0Kbn = True) Then
			Return "  AND ColumnOff ="
		ElseIf (optUnuseKamoku1Kbn = True) Then
			Return " AND ColumnOn ="
		End If
	End Function

	'****************************************************************************
	' * NAME         : InitializationSheet
	' * TITLE        : シート初期化処理
	' * FUNCTION     : シートの設定を行います
	' * INPUT NOTES  : gyoRenban - 行連番
	' * OUTPUT NOTES :
	' * NOTE         : 行数設定・印字設定・シートの静的設定を行います
	' ****************************************************************************
	Private Sub InitializationSheet(ByVal gyoRenban As Integer)
		' A sheet with MaxRows 0 has never been set up and gets the full static setup. Otherwise
		' only row 0 is reset.
		Dim isSheetInitialization As Boolean = False		'シート初期化フラグ


		'シートの行数がゼロの場合
		If SelectSheet.MaxRows.Equals(0) Then
			'シート初期化フラグ[true]
			isSheetInitialization = True
		End If
		'行数を１に設定
		SelectSheet.MaxRows = 1
		' MaxRows was just cut to 1, so row 0 is the only row left. It is reset here and then
		' serves as the template copied down.
		If isSheetInitialization = False Then
			'科目名称
			SelectSheet.Item(1, 0).Value = Nothing

			For i As Integer = 4 To CellEnd
				SelectSheet.Item(i, 0).Value = Nothing
				' Re-enables the code cells that SheetReading disables and clears their cell back
				' color.
				SelectSheet.Item(i, 0).Enabled = True
				SelectSheet.Item(i, 0).BackColor = Color.Empty
			Next

		ElseIf isSheetInitialization = True Then

			Dim resources As System.Resources.ResourceManager
			' Reads the form's own resources to restore the sheet template.
			resources = New System.Resources.ResourceManager(GetType(frmZaiSpChohyobetsuSettei))


			'見栄え設定
			SelectSheet.CellsStyle = VisualStyle.Office2007
			' Layout data always comes from the resource entry for shtChohyoInyoKamoku0, and the
			' name below is set to that too, whichever sheet hyoKbn selects.
			SelectSheet.Data = CType(resources.GetObject("shtChohyoInyoKamoku0.Data"), SheetData)

			SelectSheet.DisabledBackColor = Color.Empty
			' Columns 0 to 3 stay fixed on screen while the code columns from 4 onward scroll.
			SelectSheet.FreezeColumns = 4
			SelectSheet.HoldBackColor = Color.Empty
			SelectSheet.HoldForeColor = Color.Empty
			SelectSheet.Location = New Point(2, 2)
			SelectSheet.MaxColumns = 104

			SelectSheet.MaxRows = 1
			SelectSheet.Name = "shtChohyoInyoKamoku0"
			SelectSheet.SelectableArea = SelectableArea.Cell
			SelectSheet.SelectionType = SelectionType.Cell

			SelectSheet.Size = New Size(756, 381)
			SelectSheet.TabIndex = 2
			SelectSheet.Text = "Sheet1"

		End If

		'行数を行連番に設定
		SelectSheet.MaxRows = gyoRenban


		' Copies row 0 onto each later row. For gyoRenban 3, rows 1 and 2 are filled; for 1 or
		' less, the loop does not run.
		For j As Integer = 1 To gyoRenban - 1
			SelectSheet.Copy(New Range(0, 0, SelectSheet.MaxColumns - 1, 1), New Position(0, j), CType(2, DataTransferMode))
			' Heights are matched to row 0 one row at a time, after each copy.
			SelectSheet.Rows(j).Height = SelectSheet.Rows(0).Height
		Next

		SelectSheet.RowHeaders.GetColumn(0).AlignHorizontal = AlignHorizontal.General
		SelectSheet.RowHeaders.Font = New Font("MS UI Gothic", 11.25!)

		'タブでの移動は印字ONの時は無効にする
		'現在、有効にしてもシートが選択された時には有効にならないのでひとまず呼び出し元で設定
		SelectSheet.Controller.IsMoveOnTab = False
		' Enter also no longer moves focus between cells.
		SelectSheet.Controller.IsFocusMoveOnEnter = False

	End Sub

	'****************************************************************************
	' * NAME         : SheetReading
	' * TITLE        : シート読込処理
	' * FUNCTION     : シートに行データを読込ます
	' * INPUT NOTES  : rowCnt - 行カウント
	' * OUTPUT NOTES :
	' * NOTE         : 科目コード１～２４列の非活性化
	' *              : 行の背景色を変更する
	' ****************************************************************************
	Private Sub SheetReading(ByVal rowCnt As Integer)

		'科目コード１～２４列の非活性化
		For j As Integer = 4 To CellEnd
			' Disables this row's code cells. InitializationSheet re-enables them only in row 0
			' before copying it to the other rows.
			SelectSheet.Item(j, rowCnt).Enabled = False
		Next
		' A fixed RGB tint marks the row; InitializationSheet resets colors only on row 0's code
		' cells.
		SelectSheet.Rows(rowCnt).BackColor = Color.FromArgb(220, 210, 255)


	End Sub

	''' <summary>
	''' Puts an opening bracket in column 0 and a closing one in column 2 around the name in column
	''' 1. A value other than the four listed leaves both cells unchanged, and NONE writes empty
	''' strings rather than Nothing.
	''' </summary>
	Private Sub KakkoSettei(ByVal NameKakkoKbn As Integer, ByVal row As Integer)

		Select Case NameKakkoKbn
			Case NAME_KAKKO_KBN.NONE
				SelectSheet.Item(0, row).Value = ""
				SelectSheet.Item(2, row).Value = ""
			Case NAME_KAKKO_KBN.AKAKAKKO
				SelectSheet.Item(0, row).Value = "【"
				SelectSheet.Item(2, row).Value = "】"
			Case NAME_KAKKO_KBN.SYOKAKKO
				SelectSheet.Item(0, row).Value = "〔"
				SelectSheet.Item(2, row).Value = "〕"
			Case NAME_KAKKO_KBN.MARUKAKKO
				SelectSheet.Item(0, row).Value = "（"
				SelectSheet.Item(2, row).Value = "）"
		End Select
	End Sub


	'****************************************************************************
	' * NAME         : GetChohyoInyoKamoku
	' * TITLE        : 帳票印字科目マスタテーブル取得処理
	' * FUNCTION     : 帳票印字科目マスタテーブルの行を取得します
	' * INPUT NOTES  : kensakuSQL - 検索SQL
	' *              : sortSQL - ソートSQL
	' * OUTPUT NOTES : 取得した行が配列で返されます
	' * NOTE         : 検索SQL・ソートSQLをキーに"帳票印字科目マスタテーブル"を検索し
	' *              : 該当する行がある場合、それらをDataRow配列で返します
	' ****************************************************************************
	Private Function GetChohyoInyoKamoku(ByVal kensakuSQL As String, ByVal sortSQL As String) As ZaiChohyoInyoKamokuData.M_ZaiChohyoInyoKamokuRow()

		Dim chohyoInyoKamokuRow() As ZaiChohyoInyoKamokuData.M_ZaiChohyoInyoKamokuRow
		' The filter and sort use DataTable expression syntax. Deleted rows are not returned, and
		' no match gives an empty array.
		chohyoInyoKamokuRow = CType(zaiChohyoInyoKamokuTBL.M_ZaiChohyoInyoKamoku.Select(kensakuSQL, sortSQL), ZaiChohyoInyoKamokuData.M_ZaiChohyoInyoKamokuRow())
		Return chohyoInyoKamokuRow

	End Function

	'****************************************************************************
	' * NAME         : SetZaiChohyoInyoKamokuData
	' * TITLE        : 帳票印字科目マスタテーブル設定処理
	' * FUNCTION     : データテーブル(帳票印字科目)に行を追加します
	' * INPUT NOTES  : inZaiChohyoInyoKamokuRow - 帳票印字科目マスタデータテーブルの行
	' *              : addDataRow - 追加するデータ行
	' * OUTPUT NOTES :
	' * NOTE         : 追加するデータ行にデータ設定します
	' *              : ・情報
	' *              : ・行連番
	' *              : ・印字科目区分
	' *              : ・印字科目内部ID
	' ****************************************************************************
	Private Sub SetZaiChohyoInyoKamokuData(ByVal inZaiChohyoInyoKamokuRow As ZaiChohyoInyoKamokuData.M_ZaiChohyoInyoKamokuRow, ByVal addDataRow As DataRow)
		' Copies only the seven key fields. The ColumnAdd columns stay at their defaults, and the
		' row is not added to any table, so the caller must do that.
		addDataRow("JimushoID") = inZaiChohyoInyoKamokuRow.JimushoID
		addDataRow("NaibuID") = inZaiChohyoInyoKamokuRow.NaibuID
		addDataRow("ChohyoNumber") = inZaiChohyoInyoKamokuRow.ChohyoNumber
		addDataRow("HyoKbn") = inZaiChohyoInyoKamokuRow.HyoKbn
		addDataRow("GyoRenban") = inZaiChohyoInyoKamokuRow.GyoRenban
		addDataRow("InyoKamokuKbn") = inZaiChohyoInyoKamokuRow.InyoKamokuKbn
		addDataRow("InyoKamokuNaibuID") = inZaiChohyoInyoKamokuRow.InyoKamokuNaibuID
	End Sub

	'****************************************************************************
	' * NAME         : SetNaibuZaiChohyoInyoKamokuData
	' * TITLE        : 内部帳票印字科目マスタテーブル設定処理
	' * FUNCTION     : 帳票印字科目マスタテーブルのデータ設定を行います
	' * INPUT NOTES  : zaiKanjoKamokuRow - 財務会計科目マスタテーブルデータ行
	' *              : kamokuCode - 科目コード
	' *              : gyoRenban - 行連番
	' * OUTPUT NOTES :
	' * NOTE         :
	' ****************************************************************************
	Private Sub SetNaibuZaiChohyoInyoKamokuData(ByVal zaiKanjoKamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow, ByVal kamokuCode As Integer, ByVal gyoRenban As String)

		'該当データチェックSQL設定
		Dim sqlChohyoInyoKamoku As New StringBuilder
		' Selects every record on the target display row. rowPoint completes the fragment, so
		' rowPoint 3 in Off mode gives " AND DisplayGyoRenbanOff =3".
		sqlChohyoInyoKamoku.AppendFormat("ChohyoNumber = {0}", Me.ChohyoNumber)
		sqlChohyoInyoKamoku.AppendFormat(" AND HyoKbn = {0}", hyoKbn)
		sqlChohyoInyoKamoku.Append(gyoRenban)
		sqlChohyoInyoKamoku.Append(rowPoint)

		'帳票印字科目テーブル検索（SQLにて)
		Dim zaiChohyoInyoKamokuRow() As ZaiChohyoInyoKamokuData.M_ZaiChohyoInyoKamokuRow = GetChohyoInyoKamoku(sqlChohyoInyoKamoku.ToString, "KamokuCode ASC")

		Dim addDataRow As DataRow

		Dim existFlg As Boolean = False	'該当科目コード存在フラグ
		' The loop keeps going after a match so that every delete-marked record in the row is
		' still handled.
		For j As Integer = 0 To zaiChohyoInyoKamokuRow.Length - 1
			'該当する科目コードがあった場合
			If kamokuCode = NullReplace.NInt(zaiChohyoInyoKamokuRow(j)("KamokuCode")) Then
				' A matching code, even one marked deleted, is reset to KousinKbn 0 and takes the
				' account's ShiyoKbn. Re-entering a code therefore revives the existing record
				' instead of adding a second one.
				zaiChohyoInyoKamokuRow(j)("KousinKbn") = "0"
				zaiChohyoInyoKamokuRow(j)("ShiyoKbn") = zaiKanjoKamokuRow.ShiyoKbn
				existFlg = True
			Else
				'削除された行の場合
				If KOUSIN_KBN_DELETE.Equals(NullReplace.NInt(zaiChohyoInyoKamokuRow(j)("KousinKbn"))) Then
					' Other delete-marked records on the row get ShiyoKbn 0.
					zaiChohyoInyoKamokuRow(j)("ShiyoKbn") = "0"
				End If
			End If
		Next

		' An existing code means no new record is needed.
		If existFlg Then Return

		'SearchSQL設定
		sqlChohyoInyoKamoku.Remove(0, sqlChohyoInyoKamoku.Length)
		sqlChohyoInyoKamoku.AppendFormat("ChohyoNumber = {0}", Me.ChohyoNumber)
		sqlChohyoInyoKamoku.AppendFormat(" AND HyoKbn = {0}", hyoKbn)
		' Needs at least one record already on this display row. The keys and both display rows
		' are taken from the first one, which has the lowest KamokuCode.
		sqlChohyoInyoKamoku.AppendFormat(" AND Renban = {0}", zaiChohyoInyoKamokuRow(0).GyoRenban)

		'出力帳票マスタテーブル行データ取得
		Dim zaiChohyoOrderRow() As ZaiChohyoOrderData.M_ZaiChohyoOrderRow
		' The order line matched on Renban = GyoRenban supplies NameKbn and the name fields for
		' the new record.
		zaiChohyoOrderRow = CType(zaiChohyoOrderTBL.M_ZaiChohyoOrder.Select(sqlChohyoInyoKamoku.ToString), ZaiChohyoOrderData.M_ZaiChohyoOrderRow())

		'追加行作成
		addDataRow = zaiChohyoInyoKamokuTBL.M_ZaiChohyoInyoKamoku.NewM_ZaiChohyoInyoKamokuRow

		addDataRow("JimushoID") = zaiChohyoInyoKamokuRow(0).JimushoID
		addDataRow("NaibuID") = zaiChohyoInyoKamokuRow(0).NaibuID
		addDataRow("ChohyoNumber") = zaiChohyoInyoKamokuRow(0).ChohyoNumber
		addDataRow("HyoKbn") = zaiChohyoInyoKamokuRow(0).HyoKbn
		addDataRow("GyoRenban") = zaiChohyoInyoKamokuRow(0).GyoRenban
		' InyoKamokuKbn is always "0" here, unlike AddNaibuRecord, which takes it from the caller.
		addDataRow("InyoKamokuKbn") = "0"
		addDataRow("InyoKamokuNaibuID") = zaiKanjoKamokuRow.KamokuNaibuID

		addDataRow("KamokuCode") = kamokuCode
		' The text copy is what SortKamokuCode sorts on.
		addDataRow("KamokuCodeChar") = kamokuCode.ToString()
		addDataRow("DisplayGyoRenbanOn") = zaiChohyoInyoKamokuRow(0)("DisplayGyoRenbanOn")
		addDataRow("DisplayGyoRenbanOff") = zaiChohyoInyoKamokuRow(0)("DisplayGyoRenbanOff")

		' columnPoint goes into ColumnOff in Off mode and into ColumnOn in every other case.
		If optUnuseKamoku0Kbn = True Then
			addDataRow("ColumnOff") = columnPoint
		Else
			addDataRow("ColumnOn") = columnPoint
		End If

		' NameKbn "0" uses the account's own name. Otherwise three listed report numbers take
		' ShiteiNameP, ZaiShunyubailiKanri takes ShiteiHyojiNameH, and every other report takes
		' ShiteiHyojiNameP.
		If "0".Equals(zaiChohyoOrderRow(0).NameKbn) Then
			addDataRow("ChohyoKamokuName") = zaiKanjoKamokuRow.KamokuName
		Else
			Select Case Me.ChohyoNumber
				Case ChohyoNumberList.ZaiShishutsuchoChokka, ChohyoNumberList.ZaiShishutsuchoChokkaShishutsutenKobetsu,
					ChohyoNumberList.ZaiShishutsuchoChokkaShishutsutenShokei
					addDataRow("ChohyoKamokuName") = zaiChohyoOrderRow(0).ShiteiNameP
				Case ChohyoNumberList.ZaiShunyubailiKanri
					addDataRow("ChohyoKamokuName") = zaiChohyoOrderRow(0).ShiteiHyojiNameH
				Case Else
					addDataRow("ChohyoKamokuName") = zaiChohyoOrderRow(0).ShiteiHyojiNameP
			End Select
		End If

		addDataRow("ShiyoKbn") = zaiKanjoKamokuRow.ShiyoKbn
		' A new record gets KousinKbn 1, and SortKamokuCode shows it only if that equals
		' KOUSIN_KBN_UPDATE.
		addDataRow("KousinKbn") = 1

		zaiChohyoInyoKamokuTBL.M_ZaiChohyoInyoKamoku.AddM_ZaiChohyoInyoKamokuRow(addDataRow)

	End Sub
	'****************************************************************************
	' * NAME         : DeleteNaibuData
	' * TITLE        : データ削除処理
	' * FUNCTION     : データを削除します
	' * INPUT NOTES  : row - 行
	' *              : column - 列
	' *              : zaiChohyoInyoKamokuRow - 帳票印字科目マスタデータテーブルの行
	' * OUTPUT NOTES :
	' * NOTE         :
	' ****************************************************************************
	Private Sub DeleteNaibuData(ByVal row As Integer, ByVal column As Integer, ByVal zaiChohyoInyoKamokuRow As ZaiChohyoInyoKamokuData.M_ZaiChohyoInyoKamokuRow)

		' Becomes True when any code cell on the row other than the clicked column holds a value.
		Dim dataCheck As Boolean = False	'セルデータチェック
		For i As Integer = 4 To CellEnd
			'クリックした列以外にデータがある場合
			If i <> column AndAlso Not SelectSheet.Item(i, row).Value Is Nothing Then dataCheck = True
		Next
		' The record is marked, not removed. With codes in columns 4 and 5, clicking 5 gives
		' ShiyoKbn 0; with a lone code in 4, clicking 4 gives ShiyoKbn 1.
		zaiChohyoInyoKamokuRow("KousinKbn") = KOUSIN_KBN_DELETE
		If dataCheck = False Then
			zaiChohyoInyoKamokuRow("ShiyoKbn") = "1"
		Else
			zaiChohyoInyoKamokuRow("ShiyoKbn") = "0"
		End If

	End Sub
	'****************************************************************************
	' * NAME         : DeleteShiyoKbnChange
	' * TITLE        : データ削除処理
	' * FUNCTION     : データを削除します
	' * INPUT NOTES  : gyoRenban - 行連番の検索条件
	' *              : row - 行
	' * OUTPUT NOTES :
	' * NOTE         :
	' ****************************************************************************
	Private Sub DeleteShiyoKbnChange(ByVal gyoRenban As String, ByVal row As Integer)
		'該当データチェックSQL設定
		Dim sqlChohyoInyoKamoku As New StringBuilder
		sqlChohyoInyoKamoku.AppendFormat("ChohyoNumber = {0}", Me.ChohyoNumber)
		sqlChohyoInyoKamoku.AppendFormat(" AND HyoKbn = {0}", hyoKbn)
		sqlChohyoInyoKamoku.Append(gyoRenban)
		sqlChohyoInyoKamoku.Append(row)
		' Records marked KOUSIN_KBN_INSERT are left out, so only records that were not inserts are
		' considered.
		sqlChohyoInyoKamoku.AppendFormat(" AND KousinKbn <> {0}", KOUSIN_KBN_INSERT)
		Dim chohyoInyoKamokuRow() As ZaiChohyoInyoKamokuData.M_ZaiChohyoInyoKamokuRow = GetChohyoInyoKamoku(sqlChohyoInyoKamoku.ToString, "GyoRenban ASC")
		'該当データがある場合
		If 0 < chohyoInyoKamokuRow.Length Then
			' Counts the delete-marked records among those selected.
			Dim cnt As Integer = 0
			For i As Integer = 0 To chohyoInyoKamokuRow.Length - 1

				If NullReplace.NInt(chohyoInyoKamokuRow(i)("KousinKbn")) = KOUSIN_KBN_DELETE Then
					cnt += 1
				End If
			Next

			' Acts only when every selected record is delete-marked, and then sets ShiyoKbn 1 on
			' the first by GyoRenban. Three of three deleted sets the first record; two of three
			' changes nothing.
			If cnt = chohyoInyoKamokuRow.Length Then
				chohyoInyoKamokuRow(0)("ShiyoKbn") = "1"
			End If
		End If
	End Sub
#End Region

End Class
