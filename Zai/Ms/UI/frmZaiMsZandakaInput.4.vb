' Handles the balance entry form's sheet events and mode switches. An edit in the multi-month
' sheet is stored in the matching row of cKamokuZandakaData and passed to ZaiMsZandakaKeiLogicGW,
' which derives balances from amounts or amounts from balances depending on sheetDataPattern; the
' edited row is then written back to the sheet. Enter and Tab in either sheet move through cells
' with the SetActiveCell helpers, and focus passes to the next control when a helper returns
' False. Changing input style, copy method or period class first copies the visible sheet into
' cKamokuZandakaData; if anything changed, it runs both difference checks and either reverts the
' toggle and stops, or saves through UpdateKamokuZandaka before redrawing.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway

Partial Public Class frmZaiMsZandakaInput
	Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

#Region "定数宣言"

#End Region

#Region "プロパティ"

#End Region

#Region "連月別シート値変更イベント"

	''' <summary>
	''' 連月別シートの値変更イベント
	''' </summary>
	''' <param name="sender">イベント発生元オブジェクト</param>
	''' <param name="e">イベントデータ</param>
	Private Sub shtKamokuZandakaRengetsu_ValueChanged(sender As Object, e As GrapeCity.Win.ElTabelle.ValueChangedEventArgs) Handles shtKamokuZandakaRengetsu.ValueChanged

		Try

			' 二重実行チェック
			If (Me.isExecuting) Then
				Exit Sub
			End If

			' The flag is raised before the sheet is rewritten below, so any ValueChanged raised
			' while this handler writes cells returns at the check above instead of recomputing
			' again.
			Me.isExecuting = True

			' The sheet row index is used directly as the index into C_ZaiKamokuZandaka, so sheet
			' rows and data rows must be kept in the same order.
			Dim rowCursor As Integer = e.Range.Position.Row
			Dim columnCursor As Integer = e.Range.Position.Column

			Dim kamokuNaibuID As Integer = Me.cKamokuZandakaData.C_ZaiKamokuZandaka(rowCursor).KamokuNaibuID
			Dim hojoNaibuID As Object = Me.cKamokuZandakaData.C_ZaiKamokuZandaka(rowCursor).Item("HojoNaibuID")

			Dim monthCursor As Integer
			' Column 2 holds the opening balance (month 0) and columns 3 to 14 hold months 1 to
			' 12, e.g. column 7 gives month 5. Any column past 14, such as the 13th-month column
			' 15, maps to KessanTsuki instead.
			If 14 < columnCursor Then
				monthCursor = KessanTsuki
			Else
				monthCursor = columnCursor - 2
			End If

			Dim row As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow = Me.cKamokuZandakaData.C_ZaiKamokuZandaka(rowCursor)

			' Patterns 1 and 3 treat the edited cell as an amount and patterns 2 and 4 treat it as
			' a balance. Any other pattern stores nothing and recomputes nothing; in that case
			' only the opening balance and the 13th column are left untouched, because both month
			' loops below are skipped.
			If Me.sheetDataPattern = 1 OrElse Me.sheetDataPattern = 3 Then
				If monthCursor = 0 Then
					' 期首残高
					row.Item("KishuZandaka") = Me.shtKamokuZandakaRengetsu.GetDBValue(New GrapeCity.Win.ElTabelle.Position(columnCursor, rowCursor))
				Else
					' 発生額
					row.Item("HasseiGaku" & monthCursor) = Me.shtKamokuZandakaRengetsu.GetDBValue(New GrapeCity.Win.ElTabelle.Position(columnCursor, rowCursor))
					' A month edit is stored in two columns, e.g. month 5 writes both HasseiGaku5
					' and HasseiGaku5KessanNashi, so both copies stay equal to the entered value.
					row.Item(String.Format("HasseiGaku{0}KessanNashi", monthCursor)) = Me.shtKamokuZandakaRengetsu.GetDBValue(New GrapeCity.Win.ElTabelle.Position(columnCursor, rowCursor))
				End If

				' 発生額から残高を計算する
				Dim logic As New ZaiMsZandakaKeiLogicGW
				Me.cKamokuZandakaData = logic.HasseiToZandakaCalc(Me.UserContext, Me.cKamokuZandakaData, kamokuNaibuID, hojoNaibuID, monthCursor, CStr(1))

			ElseIf Me.sheetDataPattern = 2 OrElse Me.sheetDataPattern = 4 Then
				If monthCursor = 0 Then
					' 期首残高
					row.Item("KishuZandaka") = Me.shtKamokuZandakaRengetsu.GetDBValue(New GrapeCity.Win.ElTabelle.Position(columnCursor, rowCursor))
				Else
					' 残高
					row.Item("Zandaka" & monthCursor) = Me.shtKamokuZandakaRengetsu.GetDBValue(New GrapeCity.Win.ElTabelle.Position(columnCursor, rowCursor))
					' As with amounts, a month balance edit fills both the plain column and the
					' KessanNashi column, e.g. Zandaka5 and Zandaka5KessanNashi.
					row.Item(String.Format("Zandaka{0}KessanNashi", monthCursor)) = Me.shtKamokuZandakaRengetsu.GetDBValue(New GrapeCity.Win.ElTabelle.Position(columnCursor, rowCursor))
				End If

				' 残高から発生額を計算する
				Dim logic As New ZaiMsZandakaKeiLogicGW
				Me.cKamokuZandakaData = logic.ZandakaToHasseiCalc(Me.UserContext, Me.cKamokuZandakaData, kamokuNaibuID, hojoNaibuID, monthCursor)

			End If

			Me.shtKamokuZandakaRengetsu.Redraw = False

			'期首残高
			Me.shtKamokuZandakaRengetsu.SetDBValue(New GrapeCity.Win.ElTabelle.Position(2, rowCursor), row.KishuZandaka, False, False, "オーバーフローが発生しました。")

			' 月別発生額/月別残高
			If Me.sheetDataPattern = 1 OrElse Me.sheetDataPattern = 3 Then

				' 発生額

				For monthIndex As Integer = 0 To 11

					' Only enabled month columns are refreshed. Because + binds tighter than &,
					' the field name gets monthIndex + 1, e.g. monthIndex 0 writes column 3 from
					' HasseiGaku1 and monthIndex 11 writes column 14 from HasseiGaku12.
					If Me.shtKamokuZandakaRengetsu.Columns(3 + monthIndex).Enabled Then
						Me.shtKamokuZandakaRengetsu.SetDBValue(New GrapeCity.Win.ElTabelle.Position(3 + monthIndex, rowCursor), row.Item("HasseiGaku" & monthIndex + 1), False, False, "オーバーフローが発生しました。")
					End If

				Next monthIndex

				' 月別発生額13ヶ月目
				Me.shtKamokuZandakaRengetsu.SetDBValue(New GrapeCity.Win.ElTabelle.Position(15, rowCursor), row.NHasseiGaku13, False, False, "オーバーフローが発生しました。")

			ElseIf Me.sheetDataPattern = 2 OrElse Me.sheetDataPattern = 4 Then

				' 残高

				For monthIndex As Integer = 0 To 11

					' Uses the same column-to-field mapping as the amount loop: column 3 +
					' monthIndex is written from Zandaka(monthIndex + 1).
					If Me.shtKamokuZandakaRengetsu.Columns(3 + monthIndex).Enabled Then
						Me.shtKamokuZandakaRengetsu.SetDBValue(New GrapeCity.Win.ElTabelle.Position(3 + monthIndex, rowCursor), row.Item("Zandaka" & monthIndex + 1), False, False, "オーバーフローが発生しました。")
					End If

				Next monthIndex

				' 月別残高13ヶ月目
				Me.shtKamokuZandakaRengetsu.SetDBValue(New GrapeCity.Win.ElTabelle.Position(15, rowCursor), row.NZandaka13, False, False, "オーバーフローが発生しました。")

			End If

			Me.shtKamokuZandakaRengetsu.Redraw = True


			' The flag is also cleared in the Catch, so a failed edit does not block every later
			' edit.
			Me.isExecuting = False

		Catch ex As Exception
			Me.shtKamokuZandakaRengetsu.Redraw = True
			UIUtil.ShowErrorMessage("月別シートのセルデータ変更処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
			Me.isExecuting = False
		End Try

	End Sub

#End Region

#Region "月別と連月別のフォーカスが外れる時に行インデックスを初期化する"

	''' <summary>
	''' 月別シートからフォーカスが外れる時に行インデックスを初期化する
	''' </summary>
	Private Sub shtKamokuZandakaTsuki_Leave(sender As Object, e As EventArgs) Handles shtKamokuZandakaTsuki.Leave

		Try

			' Because the index is cleared on every Leave, a row remembered during one visit to
			' the sheet never carries over to the next.
			Me.BeforeTangetsuRowIndex = -1

		Catch ex As Exception
			UIUtil.ShowErrorMessage("月別シートからフォーカスが外れる時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
		End Try

	End Sub

	''' <summary>
	''' 連月別シートからフォーカスが外れる時に行インデックスを初期化する
	''' </summary>
	Private Sub shtKamokuZandakaRengetsu_Leave(sender As Object, e As EventArgs) Handles shtKamokuZandakaRengetsu.Leave

		Try

			' 前回選択時の行インデックスを初期化
			Me.BeforeRengetsuRowIndex = -1

		Catch ex As Exception
			UIUtil.ShowErrorMessage("連月シートからフォーカスが外れる時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

		End Try

	End Sub

#End Region

#Region "経過月のフォーカス制御"

	''' <summary>
	''' 経過月でEnter実行時の処理を行う
	''' </summary>
	''' <param name="sender">イベント発生元のオブジェクト</param>
	''' <param name="e">イベント引数</param>
	Private Sub uclKeikaTsuki_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclKeikaTsuki.KeyExit

		Try

			'=================================================================================
			'  実行条件：月の値を入力しEnterキーまたはTabキーを押下した場合
			'  処理概要：1.入力単位のパネルが有効な場合、入力単位のラジオボタンにフォーカスを移す
			'            2.入力単位のパネルが無効な場合、頭出し科目コードにフォーカスを移す
			'=================================================================================
			If e.Key.Equals(GrapeCity.Win.Input.ExitKeys.Enter) OrElse _
			   e.Key.Equals(GrapeCity.Win.Input.ExitKeys.Tab) Then

				' 入力単位のラジオボタンにフォーカスを移す
				If Me.pnlInputTanni.Enabled Then
					' 入力単位のパネルが有効な場合、
					' 選択されているラジオボタンにフォーカスを設定する
					If optInputTanni0.Checked Then
						' Focus lands on whichever unit button is already checked. An exit key
						' other than Enter or Tab leaves focus where the control puts it.
						Me.optInputTanni0.Focus()
					Else
						Me.optInputTanni1.Focus()
					End If
				Else
					' 入力単位のパネルが無効な場合、
					' 頭出し科目コードにフォーカスを移す
					Me.uclAtamadashiKamokuCode.Focus()
				End If
			End If

		Catch ex As Exception
			UIUtil.ShowErrorMessage("経過月でEnter実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
		End Try

	End Sub

#End Region



#Region "月別シートキー押下処理"

	''' <summary>
	''' 月別シートキー押下処理
	''' </summary>
	''' <param name="sender">イベント発生元オブジェクト</param>
	''' <param name="e">イベントデータ</param>
	Private Sub shtKamokuZandakaTsuki_KeyDown(sender As Object, e As KeyEventArgs) Handles shtKamokuZandakaTsuki.KeyDown

		Try

			' When the grid is hidden or no cell is active, the key is left unhandled, so the
			' sheet's default behaviour applies.
			If Not (Me.dgdKamokuZandakaTsuki.Visible) Then
				Exit Sub
			End If

			If (Me.shtKamokuZandakaTsuki.ActivePosition.IsEmpty) Then
				Exit Sub
			End If

			' Enterキー及びTabキーを制御する
			If e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Tab Then

				' 次のセルにアクティブを移動する
				If Not (Me.SetActiveCellHorizontalTsuki(Me.shtKamokuZandakaTsuki.ActivePosition.Column, Me.shtKamokuZandakaTsuki.ActivePosition.Row, Not (e.Shift))) Then
					' 最終セルでEnterキーを押された後、次のコントロールにアクティブを移動する
					Me.SelectNextControl(Me.shtKamokuZandakaTsuki, Not (e.Shift), True, True, True)
				End If

				' Marking the key handled stops the sheet's own Enter/Tab movement, so only the
				' move above takes effect. Not e.Shift is passed both as the move direction and as
				' the forward flag, so Shift reverses both.
				e.Handled = True

			End If

		Catch ex As Exception
			UIUtil.ShowErrorMessage("月別シートでキー押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
		End Try

	End Sub

#End Region

#Region "連月別シートキー押下処理"

	''' <summary>
	''' 連月別シートキー押下処理
	''' </summary>
	''' <param name="sender">イベント発生元オブジェクト</param>
	''' <param name="e">イベントデータ</param>
	Private Sub dgdKamokuZandakaRengetsu_KeyDown(sender As Object, e As KeyEventArgs) Handles dgdKamokuZandakaRengetsu.KeyDown, shtKamokuZandakaRengetsu.KeyDown

		Try

			' Both the grid and the sheet route KeyDown here, and both checks test the grid's
			' visibility and the sheet's active cell whichever one raised the event.
			If Not (Me.dgdKamokuZandakaRengetsu.Visible) Then
				Exit Sub
			End If

			If (Me.shtKamokuZandakaRengetsu.ActivePosition.IsEmpty) Then
				Exit Sub
			End If

			' Enterキー及びTabキーを制御する
			If e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Tab Then

				Dim columnIndex As Integer = Me.shtKamokuZandakaRengetsu.ActivePosition.Column
				Dim rowIndex As Integer = Me.shtKamokuZandakaRengetsu.ActivePosition.Row

				' The sheet's EnterMoveDirection setting selects the walk: Right moves across the
				' row, and any other value takes the vertical path.
				If Me.shtKamokuZandakaRengetsu.EnterMoveDirection = JalnorexSheetEx.Direction.Right Then
					' Enter移動方向に右が指定されている場合

					' 次のセルにアクティブを移動する
					If Not (Me.SetActiveCellHorizontal(columnIndex, rowIndex, Not (e.Shift))) Then
						' 最終セルでEnterキーを押された後、次のコントロールにアクティブを移動する
						Me.SelectNextControl(Me.shtKamokuZandakaRengetsu, Not (e.Shift), True, True, True)
					End If
				Else
					' Enter移動方向に下が指定されている場合

					' 次のセルにアクティブを移動する
					If Not (Me.SetActiveCellVertical(columnIndex, rowIndex, Not (e.Shift))) Then
						' 最終セルでEnterキーを押された後、次のコントロールにアクティブを移動する
						Me.SelectNextControl(Me.shtKamokuZandakaRengetsu, Not (e.Shift), True, True, True)
					End If
				End If

				' The key is marked handled on both paths, so the sheet never applies its own
				' Enter or Tab movement.
				e.Handled = True

			End If

		Catch ex As Exception
			UIUtil.ShowErrorMessage("連月シートでキー押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
		End Try

	End Sub

#End Region

#Region "入力様式変更処理"
	''' <summary>
	''' 入力様式を変更する
	''' </summary>
	''' <param name="isTsukiBetsu">月別のときTrue</param>
	Private Sub SetInputStyle(ByVal isTsukiBetsu As Boolean)

		' レコードが存在する場合、かつ表示中のシートにデータが表示されている場合は、
		' 変更前に金額チェックや残高の再計算を実施する
		If Not (Me.cKamokuZandakaData Is Nothing) AndAlso Me.cKamokuZandakaData.C_ZaiKamokuZandaka.Count > 0 Then

			' SetInputMethod and ChangeKikbn use this same save-before-switch sequence. When
			' neither grid is visible, isModified stays False and no check or save runs.
			Dim isModified As Boolean = False
			' シートの入力内容を取得
			If Me.dgdKamokuZandakaTsuki.Visible Then
				'月別の場合
				Me.WriteTsukiToCZaiKamokuZandaka()
				isModified = Me.IsModifiedTsuki()
			ElseIf Me.dgdKamokuZandakaRengetsu.Visible Then
				'連月別の場合
				Me.WriteRengetsuToCZaiKamokuZandaka()
				isModified = Me.IsModifiedRengetsu()
			End If

			' 残高が変更されている場合
			If isModified Then

				' 借方・貸方金額チェック処理
				If Me.CheckKariKashiSagaku() Then
					' 金額が不整合な場合、トグルの入力様式をもとに戻す
					If isTsukiBetsu Then
						' isTsukiBetsu is the requested style, so on a mismatch the other button
						' is re-checked (optInputStyle1 when monthly was requested) and the sheets
						' stay as they were.
						Me.optInputStyle1.Checked = True
						Me.optInputStyle1.Focus()
					Else
						Me.optInputStyle0.Checked = True
						Me.optInputStyle0.Focus()
					End If
					Exit Sub
				End If

				' 額だし金額チェック処理
				If Me.CheckKamokuSagaku() Then
					' 金額が不整合な場合、トグルの入力様式をもとに戻す
					If isTsukiBetsu Then
						Me.optInputStyle1.Checked = True
						Me.optInputStyle1.Focus()
					Else
						Me.optInputStyle0.Checked = True
						Me.optInputStyle0.Focus()
					End If
					Exit Sub
				Else

					' 科目残高(参照される方)更新処理
					Me.UpdateKamokuZandaka(False)

				End If

			End If

		End If

		' 表示シートは月別・連月別の結果従いの設定にする
		Me.dgdKamokuZandakaTsuki.Visible = isTsukiBetsu
		Me.pnlKamokuZandakaTsuki.Visible = isTsukiBetsu
		' The copy method toggle is usable only in monthly style, and entering monthly style
		' always selects method 0 and unit 1.
		Me.pnlInputMethod.Enabled = isTsukiBetsu            ' 入力方式トグルを有効にする
		If isTsukiBetsu Then
			Me.optInputMethod0.Checked = isTsukiBetsu       ' 年度内等分割 を選択
			Me.optInputTanni1.Checked = isTsukiBetsu        ' 入力単位：円 を選択 
		End If
		Me.dgdKamokuZandakaRengetsu.Visible = Not (isTsukiBetsu)
		Me.uclCursorIdoSettei.Visible = Not (isTsukiBetsu)
		Me.pnlCursorIdoSettei.Visible = Not (isTsukiBetsu)
		' Elapsed-month input is disabled when switching to multi-month. When switching to
		' monthly, its enabled state is left as it was.
		If Not (isTsukiBetsu) Then
			Me.uclKeikaTsuki.Enabled = isTsukiBetsu
			Me.lblKeikaTsukiTanni.Enabled = isTsukiBetsu
		End If
		Me.pnlInputTanni.Enabled = True

		Me.Refresh()

		' 描画パターンを設定する
		SetDrawPattern()

		' レコードが存在する場合、データの表示を行う
		If Not (Me.cKamokuZandakaData Is Nothing) AndAlso Me.cKamokuZandakaData.C_ZaiKamokuZandaka.Count > 0 Then

			' 月別シート表示
			If Me.dgdKamokuZandakaTsuki.Visible Then
				' Only the sheet made visible above is redrawn. With no rows at all, ClearSheet
				' empties the display instead.
				Me.DrawKamokuZandakaTsuki()
			ElseIf Me.dgdKamokuZandakaRengetsu.Visible Then
				Me.DrawKamokuZandakaRengetsu()
			End If

		Else

			' シートをクリアする
			ClearSheet()

		End If

	End Sub
#End Region

#Region "複写方法変更処理"

	''' <summary>
	''' 複写方法処理
	''' </summary>
	Private Sub SetInputMethod()

		' レコードが存在する場合、かつ表示中のシートにデータが表示されている場合は、
		' 変更前に金額チェックや残高の再計算を実施する
		If Not (Me.cKamokuZandakaData Is Nothing) AndAlso Me.cKamokuZandakaData.C_ZaiKamokuZandaka.Count > 0 Then

			' isModified stays False unless one of the grids is visible, so with both grids hidden
			' the method change applies without any check or save.
			Dim isModified As Boolean = False
			' シートの入力内容を取得
			If Me.dgdKamokuZandakaTsuki.Visible Then
				'月別の場合
				Me.WriteTsukiToCZaiKamokuZandaka()
				isModified = Me.IsModifiedTsuki()
			ElseIf Me.dgdKamokuZandakaRengetsu.Visible Then
				'連月別の場合
				Me.WriteRengetsuToCZaiKamokuZandaka()
				isModified = Me.IsModifiedRengetsu()
			End If

			' 残高が変更されている場合
			If isModified Then

				' 借方・貸方金額チェック処理
				If Me.CheckKariKashiSagaku() Then
					' 金額が不整合な場合、トグルの複写方法をもとに戻す
					If Me.optInputMethod0.Checked Then
						' Whichever method button is currently checked is treated as the new
						' choice, so the other one is re-checked to restore the previous method;
						' e.g. with method 0 checked, method 1 is restored.
						Me.optInputMethod1.Checked = True
						Me.optInputMethod1.Focus()
					Else
						Me.optInputMethod0.Checked = True
						Me.optInputMethod0.Focus()
					End If
					Exit Sub
				End If

				' 額だし金額チェック処理
				If Me.CheckKamokuSagaku() Then
					' 金額が不整合な場合、トグルの複写方法をもとに戻す
					If Me.optInputMethod0.Checked Then
						Me.optInputMethod1.Checked = True
						Me.optInputMethod1.Focus()
					Else
						Me.optInputMethod0.Checked = True
						Me.optInputMethod0.Focus()
					End If
					Exit Sub
				Else

					' 科目残高(参照される方)更新処理
					Me.UpdateKamokuZandaka(False)

				End If

			End If

		End If

		' The variable holds the copy method selection: True means method 0 (equal split).
		Dim isInputStyle0 As Boolean = Me.optInputMethod0.Checked

		' With method 0, elapsed-month input is disabled and the data is redrawn. With method 1,
		' it is enabled and cleared, and the monthly sheet is blanked. If neither button is
		' checked, nothing is changed after the save.
		If isInputStyle0 Then
			'================================================================
			' 選択されている複写方法が「等分割」の場合
			'================================================================

			' 経過月の活性を設定する
			Me.uclKeikaTsuki.Enabled = Not (isInputStyle0)
			Me.lblKeikaTsukiTanni.Enabled = Not (isInputStyle0)

			' 描画パターンを設定する
			SetDrawPattern()

			' レコードが存在する場合、データの表示を行う
			If Not (Me.cKamokuZandakaData Is Nothing) AndAlso Me.cKamokuZandakaData.C_ZaiKamokuZandaka.Count > 0 Then

				' 月別シート表示
				If Me.dgdKamokuZandakaTsuki.Visible Then
					Me.DrawKamokuZandakaTsuki()
				ElseIf Me.dgdKamokuZandakaRengetsu.Visible Then
					Me.DrawKamokuZandakaRengetsu()
				End If

			Else

				' シートをクリアする
				ClearSheet()

			End If

		ElseIf Me.optInputMethod1.Checked Then
			'================================================================
			' 選択されている複写方法が「指定月」の場合
			'================================================================

			' 経過月の活性を設定する
			Me.uclKeikaTsuki.Enabled = Not (isInputStyle0)
			' The multi-month sheet is not cleared on this path. Only the monthly sheet, when
			' visible, is reset below.
			Me.lblKeikaTsukiTanni.Enabled = Not (isInputStyle0)

			' 経過月の入力をNullにする
			Me.uclKeikaTsuki.Value = Nothing

			' 描画パターンを設定する
			SetDrawPattern()

			' シートの初期化処理
			If Me.dgdKamokuZandakaTsuki.Visible Then
				'月別の場合
				Me.shtKamokuZandakaTsuki.Redraw = False
				' Shrinking to one row makes the Range cover row 0 across columns 0 to MaxColumns
				' - 1. Clearing that row's values and hiding it leaves the sheet looking empty
				' while keeping its columns, and the three totals are reset to zero with it.
				Me.shtKamokuZandakaTsuki.MaxRows = 1
				Me.shtKamokuZandakaTsuki.Clear(New GrapeCity.Win.ElTabelle.Range(0, 0, Me.shtKamokuZandakaTsuki.MaxColumns - 1, Me.shtKamokuZandakaTsuki.MaxRows - 1, GrapeCity.Win.ElTabelle.RangeStyle.Value), GrapeCity.Win.ElTabelle.DataTransferMode.Value)
				Me.shtKamokuZandakaTsuki.Rows(0).Hidden = True
				Me.shtKamokuZandakaTsuki.Redraw = True
				Me.txtKarikataTotalGaku.Value = 0D
				Me.txtKashikataTotalGaku.Value = 0D
				Me.txtSagaku.Value = 0D
				Me.dgdKamokuZandakaTsuki.Enabled = False
			End If

		End If

	End Sub
#End Region

#Region "期区分変更処理"
	''' <summary>
	''' 期区分変更処理
	''' </summary>
	Private Sub ChangeKikbn()

		' 期区分が変更されていない場合、処理を抜ける
		If Me.cboKiKbn.SelectedIndex = Me.kiKbnSelectIndexTaihi Then
			' kiKbnSelectIndexTaihi holds the last accepted index, so re-selecting the same entry
			' does nothing.
			Exit Sub
		End If

		' 期区分を変更前に戻す
		Dim afterCbo As Integer = Me.cboKiKbn.SelectedIndex
		' The combo is put back to the previous entry so that everything up to the save runs with
		' the old period class selected. afterCbo is applied only after the checks pass.
		Me.cboKiKbn.SelectedIndex = Me.kiKbnSelectIndexTaihi

		' レコードが存在する場合、かつ表示中のシートにデータが表示されている場合は、
		' 変更前に金額チェックや残高の再計算を実施する
		If Not (Me.cKamokuZandakaData Is Nothing) AndAlso Me.cKamokuZandakaData.C_ZaiKamokuZandaka.Count > 0 Then

			Dim isModified As Boolean = False
			' シートの入力内容を取得
			If Me.dgdKamokuZandakaTsuki.Visible Then
				'月別の場合
				Me.WriteTsukiToCZaiKamokuZandaka()
				isModified = Me.IsModifiedTsuki()
			ElseIf Me.dgdKamokuZandakaRengetsu.Visible Then
				'連月別の場合
				Me.WriteRengetsuToCZaiKamokuZandaka()
				isModified = Me.IsModifiedRengetsu()
			End If

			' 残高が変更されている場合
			If isModified Then

				' 借方・貸方金額チェック処理
				If Me.CheckKariKashiSagaku() Then
					' 金額が不整合な場合、期区分を変更前に戻す
					Me.cboKiKbn.SelectedIndex = Me.kiKbnSelectIndexTaihi
					' isCheckedSagaku is set on every rejected change and cleared only at the end
					' of a successful one.
					Me.isCheckedSagaku = True
					Exit Sub
				End If

				' 額出し金額チェック処理
				If Me.CheckKamokuSagaku() Then
					' 金額が不整合な場合、期区分を変更前に戻す
					Me.cboKiKbn.SelectedIndex = Me.kiKbnSelectIndexTaihi
					Me.isCheckedSagaku = True
					Exit Sub
				Else

					' 科目残高(参照される方)更新処理
					Me.UpdateKamokuZandaka(True)

				End If
			End If
		End If

		' 変更後の期区分を設定する
		Me.cboKiKbn.SelectedIndex = afterCbo
		' The selected item's Value is cast to Integer, and only a value of exactly 1 shows the
		' three start-month labels.
		If DirectCast(Me.cboKiKbn.SelectedItem.Value, Integer).Equals(1) Then
			Me.lblShiwakeInputKaishi.Visible = True
			Me.lblShiwakeInputKaishiTsuki.Visible = True
			Me.lblMonth.Visible = True
		Else
			Me.lblShiwakeInputKaishi.Visible = False
			Me.lblShiwakeInputKaishiTsuki.Visible = False
			Me.lblMonth.Visible = False
		End If

		' 月別シートの年度内(半期内)などの文字表示
		Me.DrawTsuki()

		' CZaiKamokuZandakaData作成処理
		Me.CreateCZaiKamokuZandakaData()

		' 描画パターンを設定する
		SetDrawPattern()

		' レコードが存在する場合、データの表示を行う
		If Not (Me.cKamokuZandakaData Is Nothing) AndAlso Me.cKamokuZandakaData.C_ZaiKamokuZandaka.Count > 0 Then

			' 月別シート表示
			If Me.dgdKamokuZandakaTsuki.Visible Then

				' When the sheet about to be redrawn has focus, focus moves to uclAtamadashiKamoku
				' for the redraw and is then returned to the sheet. Otherwise the sheet is redrawn
				' without touching focus.
				If Me.ActiveControl.Name.Equals(Me.shtKamokuZandakaTsuki.Name) Then
					Me.uclAtamadashiKamoku.Focus()
					Me.DrawKamokuZandakaTsuki()
					Me.shtKamokuZandakaTsuki.Focus()
				Else
					Me.DrawKamokuZandakaTsuki()
				End If

			ElseIf Me.dgdKamokuZandakaRengetsu.Visible Then

				If Me.ActiveControl.Name.Equals(Me.shtKamokuZandakaRengetsu.Name) Then
					Me.uclAtamadashiKamoku.Focus()
					Me.DrawKamokuZandakaRengetsu()
					Me.shtKamokuZandakaRengetsu.Focus()
				Else
					Me.DrawKamokuZandakaRengetsu()
				End If

			End If

		Else

			' シートをクリアする
			ClearSheet()

		End If

		' Storing the new index makes it the baseline for the next call's no-change test and
		' revert.
		Me.kiKbnSelectIndexTaihi = Me.cboKiKbn.SelectedIndex
		Me.isCheckedSagaku = False

	End Sub
#End Region

End Class
