' Handles the UI events of an input form built around the dgdRensoTekiyo multi-row sheet, the
' subject-code control uclKamokuCode and the guide guiKazeiKbnGuide for sheet column 2. When the
' subject code really changes, the form reruns SelectKamokuCode and moves focus to the checked
' cursor option or the OK button. KeyDown replaces the sheet's own Enter/Tab handling with two
' navigation modes chosen by the option buttons. It searches for the next enabled cell, adds a row
' through AddNewRow when column 0 of the last row has text, or else sends focus to btnAffirmation.
' Furigana readings collect in tmpFurigana until KeyDown copies them into an empty column 1, and
' the guide shown by the Enter handler is read back by KeyDown through DeleteGuide.
#Region " Imports "

Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx
Imports Jalnorex.Ixvorio.Zai.Fw.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ms.ServiceGateway

#End Region

Partial Public Class frmZaiMsRensoTekiyoGenponInput
	Inherits TreePageBase2

#Region " 宣言部 "

	'F6～F8・SF8キーテキスト

#End Region

#Region " イベント処理 "

	''' <summary>
	''' GuideSelected and Validated run the same steps, so a subject change is applied whichever way
	''' it is committed; keep the two handlers in step when editing either one.
	''' </summary>
	Private Sub uclKamokuCode_GuideSelected(selectData As System.Data.DataSet) Handles uclKamokuCode.GuideSelected
		Try
			' kamokuNaibuID holds the last applied internal ID, so a repeated event for the same
			' subject does not rerun SelectKamokuCode or move focus.
			If Me.kamokuNaibuID.Equals(uclKamokuCode.GetKamokuNaibuID()) Then
				Return '科目が変わっていなければ何もしない
			End If

			If Me.IsAllCheck Then
				Return '全行チェックの場合, ここで終える
			End If
			Me.SelectKamokuCode() '科目選択
			' When the cursor-setting panel is enabled, focus lands on whichever option is already
			' checked, so the user's current choice is not changed by the focus move.
			If Me.pnlCursorIdoSettei.Enabled Then
				'カーソル移動設定(Tab)にチェック
				If Me.optCursorIdoSettei0.Checked = True Then
					Me.optCursorIdoSettei0.Focus()
				Else
					'カーソル移動設定(Enter)にチェック
					Me.optCursorIdoSettei1.Focus()
				End If
			Else
				Me.btnAffirmation.Focus()
			End If
		Catch ex As Exception
			UIUtil.ShowErrorMessage("科目コードのGuideSelected処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
		End Try
	End Sub

	''' <summary>
	''' Same logic as GuideSelected: return on an unchanged ID or IsAllCheck, otherwise reselect the
	''' subject and move focus.
	''' </summary>
	Private Sub uclKamokuCode_Validated(sender As System.Object, e As System.EventArgs) Handles uclKamokuCode.Validated
		Try
			If Me.kamokuNaibuID.Equals(uclKamokuCode.GetKamokuNaibuID()) Then
				Return '科目が変わっていなければ何もしない
			End If

			If Me.IsAllCheck() Then
				Return '全行チェックの場合, ここで終える
			End If
			Me.SelectKamokuCode() '科目選択
			If Me.pnlCursorIdoSettei.Enabled Then
				'カーソル移動設定(Tab)にチェック
				If Me.optCursorIdoSettei0.Checked = True Then
					Me.optCursorIdoSettei0.Focus()
				Else
					'カーソル移動設定(Enter)にチェック
					Me.optCursorIdoSettei1.Focus()
				End If
			Else
				Me.btnAffirmation.Focus()
			End If
		Catch ex As Exception
			UIUtil.ShowErrorMessage("科目コードのValidated処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
		End Try
	End Sub

	Private Sub uclKamokuCode_GotFocus(sender As Object, e As System.EventArgs) Handles uclKamokuCode.GotFocus
		Try
			' The value DeleteGuide returns is discarded here, so a guide left open on the sheet
			' is closed without writing its selection into the cell, unlike the Enter/Tab path in
			' KeyDown.
			Me.guiKazeiKbnGuide.DeleteGuide() '対象外にフォーカス設定時に編集中のガイドが表示状態であれば取消

			If Me.IsAllCheck() Then Return '全行チェックの場合, ここで終える

		Catch ex As Exception
			UIUtil.ShowErrorMessage("科目コードのGotFocus処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
		End Try
	End Sub

	''' <summary>
	''' One handler serves both options; the state of optCursorIdoSettei1 alone decides, giving
	''' Right when it is checked and Down otherwise.
	''' </summary>
	Private Sub optCursorIdoSettei0_CheckedChanged(sender As Object, e As System.EventArgs) Handles optCursorIdoSettei0.CheckedChanged, optCursorIdoSettei1.CheckedChanged
		Try
			'カーソル移動設定
			If Me.optCursorIdoSettei1.Checked Then
				dgdRensoTekiyo.EnterMoveDirection = JalnorexMultiRowSheetEx.Direction.Right
			Else
				dgdRensoTekiyo.EnterMoveDirection = JalnorexMultiRowSheetEx.Direction.Down
			End If
		Catch ex As Exception
			UIUtil.ShowErrorMessage("カーソル移動設定のCheckedChanged処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
		End Try
	End Sub

	''' <summary>
	''' Each ResultString is appended rather than assigned, so a reading that arrives in several
	''' pieces builds up in tmpFurigana; KeyDown resets it after copying it into column 1.
	''' </summary>
	Private Sub Furigana_ResultString(sender As Object, e As GrapeCity.Win.ElTabelle.ResultStringEventArgs) Handles furigana.ResultString
		Try
			'フリガナ退避
			tmpFurigana = tmpFurigana & e.ReadString
		Catch ex As Exception
			UIUtil.ShowErrorMessage("フリガナのResultString処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
		End Try
	End Sub

	Private Sub dgdRensoTekiyo_CellNotify(sender As Object, e As GrapeCity.Win.ElTabelle.MCellNotifyEventArgs) Handles dgdRensoTekiyo.CellNotify
		Try
			' On Leaving, the active cell's current value is written to the cell at e.Position, so
			' the value being edited is stored in the cell that is losing focus.
			If e.Name = GrapeCity.Win.ElTabelle.CellNotifyEvents.Leaving Then
				'アクティブセルの値をセットする
				Me.dgdRensoTekiyo(e.Position).Value = Me.dgdRensoTekiyo.ActiveCell.Value
			End If
		Catch ex As Exception
			UIUtil.ShowErrorMessage("連想摘要シートのCellNotify処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
		End Try

	End Sub


	''' <summary>
	''' Handles a key press that arrives while the active position is column 2 of the last row but
	''' the OK button holds focus. It returns focus to the first enabled cell among columns 3 to 5
	''' of that row; for example, with column 3 disabled and column 4 enabled it goes to (last row,
	''' 4). e.Handled stops further processing of the key.
	''' </summary>
	Private Sub dgdRensoTekiyo_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles dgdRensoTekiyo.KeyPress
		Try
			If Me.dgdRensoTekiyo.ActivePosition.MRow = Me.dgdRensoTekiyo.MaxMRows - 1 Then
				If Me.dgdRensoTekiyo.ActivePosition.Column = 2 AndAlso Me.btnAffirmation.Focused Then
					For i As Integer = 3 To 5
						If Me.dgdRensoTekiyo(Me.dgdRensoTekiyo.ActivePosition.MRow, i, 0).Enabled Then
							Me.dgdRensoTekiyo.ActivePosition = New MPosition(Me.dgdRensoTekiyo.ActivePosition.MRow, i, 0)
							Me.dgdRensoTekiyo.Focus()
							e.Handled = True
							Exit For
						End If
					Next i
				End If
			End If
		Catch ex As Exception
			UIUtil.ShowErrorMessage("連想摘要シートのKeyPress処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
		End Try
	End Sub

	Private Sub dgdRensoTekiyo_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles dgdRensoTekiyo.KeyDown
		Try
			Dim iActiveMRow As Integer = Me.dgdRensoTekiyo.ActivePosition.MRow   'アクティブ行インデックス
			Dim iActiveCol As Integer = Me.dgdRensoTekiyo.ActivePosition.Column  'アクティブ列インデックス
			' MaxMRows is a count, so with 5 rows iLastMRow is 4.
			Dim iLastMRow As Integer = Me.dgdRensoTekiyo.MaxMRows - 1                '最終行インデックス

			'Enterキー or Tabキーが押された場合
			If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Tab Then

				'ドロップダウンリストが開いていれば閉じる
				If TypeOf (Me.dgdRensoTekiyo.ActiveCell.Editor) Is GrapeCity.Win.ElTabelle.Editors.ComboBoxEditor Then
					' EndEdit closes an open drop-down and commits the chosen item before
					' navigation, so the selection is not lost when the cell changes.
					If CType(Me.dgdRensoTekiyo.ActiveCell.Editor, GrapeCity.Win.ElTabelle.Editors.ComboBoxEditor).DropDown = True Then
						'ドロップダウンリストを閉じる
						Me.dgdRensoTekiyo.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.EndEdit)
					End If
				End If

				'科目選択列の場合
				If iActiveCol = 2 Then
					' In column 2 the guide's pending choice is taken back via DeleteGuide. An
					' empty first value in its first table clears the cell; any other value is
					' written as number-editor text.
					Dim ds As DataSet = Me.guiKazeiKbnGuide.DeleteGuide()
					If ds IsNot Nothing Then
						If CStr(ds.Tables(0).Rows(0).Item(0)).Equals(String.Empty) Then
							Me.dgdRensoTekiyo.ActiveCell.Value = Nothing
						Else
							'値をセット
							Me.dgdRensoTekiyo.SetTextToNumberEditor(NullReplace.NStr(ds.Tables(0).Rows(0).Item(0)))
						End If
					End If
				End If

				' Set before any branching so the sheet's default Enter/Tab action never runs;
				' each path below moves the cell itself. Shift at cell (0,0) leaves the sheet for
				' the checked cursor option.
				e.Handled = True

				'先頭セルでSHIFTキー押下の場合はカーソル移動設定にフォーカス移動
				If iActiveCol = 0 AndAlso iActiveMRow = 0 AndAlso e.Shift Then
					If Me.optCursorIdoSettei0.Checked Then
						Me.optCursorIdoSettei0.Focus()
					Else
						Me.optCursorIdoSettei1.Focus()
					End If

					Return
				End If

				'カーソル移動設定
				If Me.optCursorIdoSettei1.Checked Then

					'科目区分(1)～税額(6)の場合
					If iActiveCol = 1 OrElse iActiveCol = 2 OrElse iActiveCol = 3 OrElse _
					   iActiveCol = 4 OrElse iActiveCol = 5 OrElse iActiveCol = 6 Then

						'SHIFTキー未押下の場合
						If Not e.Shift Then
							' Forward search for columns 1 to 6. It first tries the cells below in
							' the same column, then scans the columns to the right, each from row
							' 0 down, up to column 6. Example with 5 rows at (2,3): it tries (3,3)
							' and (4,3), then (0,4), (1,4) and onward.
							Dim bMove As Boolean = False

							'アクティブ行が末尾行でない場合
							If iActiveMRow <> Me.dgdRensoTekiyo.MaxMRows - 1 Then
								'現在位置の次行以降で入力可能なセルを右方向へ移動
								For iThisRow As Integer = iActiveMRow + 1 To Me.dgdRensoTekiyo.MaxMRows - 1
									If Me.dgdRensoTekiyo(iThisRow, iActiveCol, 0).Enabled Then
										'指定セルに移動
										Me.dgdRensoTekiyo.ActivePosition = New MPosition(iThisRow, iActiveCol, 0)
										bMove = True
										Exit For
									End If
								Next
							End If

							'いずれの行にもセルが見つかっていない場合
							If bMove = False Then
								'現在位置の次列以降で入力可能なセルを右方向へ移動
								For iThisCol As Integer = iActiveCol + 1 To 6
									For iThisRow As Integer = 0 To Me.dgdRensoTekiyo.MaxMRows - 1

										If Me.dgdRensoTekiyo(iThisRow, iThisCol, 0).Enabled Then
											' Unless IsKariukeKaribaraiShohizeiNaibuID is true, a
											' column 4 text equal to InputKbnZeiGai on the current
											' row makes the column scan skip that row.
											If Not IsKariukeKaribaraiShohizeiNaibuID() Then
												'仮受・仮払以外の場合 既存の処理のまま
												If Me.dgdRensoTekiyo(iActiveMRow, 4, 0).Text.Equals(InputKbnZeiGai) Then
													If iThisRow = iActiveMRow Then
														Continue For
													End If
												End If
											End If
											'指定セルに移動
											Me.dgdRensoTekiyo.ActivePosition = New MPosition(iThisRow, iThisCol, 0)
											bMove = True
											Exit For
										End If
									Next iThisRow
									If bMove = True Then Exit For
								Next iThisCol
							End If

							' When no enabled cell was found, a row is added only if the last
							' row's column 0 has text; otherwise focus goes to the OK button.
							If bMove = True Then
							ElseIf iActiveMRow = iLastMRow AndAlso Trim(Me.dgdRensoTekiyo(iActiveMRow, 0, 0).Text) <> String.Empty Then
								'改行確定してからアクティブセルを再設定
								AddNewRow()
							Else
								'OKボタンにフォーカス移動
								Me.btnAffirmation.Focus()
							End If
							Return
						End If
					End If

					'末尾行の場合
					If iActiveMRow = iLastMRow AndAlso Not e.Shift Then
						' Without Shift, columns 1 to 6 returned above, so only column 0 (or a
						' column past 6) arrives here.
						If iActiveMRow = iLastMRow AndAlso Trim(Me.dgdRensoTekiyo(iActiveMRow, 0, 0).Text) <> String.Empty Then
							'改行確定してからアクティブセルを再設定
							AddNewRow()
						Else
							' EndEdit commits the typed text first so the Trim check sees it. An
							' empty column 1 then takes tmpFurigana, which is cleared so the next
							' row does not inherit it.
							If iActiveCol = 0 Then
								Me.dgdRensoTekiyo.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.EndEdit)
								If Trim(Me.dgdRensoTekiyo(iActiveMRow, 0, 0).Text) <> String.Empty Then
									If String.Empty.Equals(Me.dgdRensoTekiyo(iActiveMRow, 1, 0).Text) Then
										'フリガナ入力をされていない場合 科目選択時に保持している値を代入
										Me.dgdRensoTekiyo(iActiveMRow, 1, 0).Text = tmpFurigana
										tmpFurigana = String.Empty
									End If
									'改行確定してからアクティブセルを再設定
									AddNewRow()
								Else
									'OKボタンにフォーカス移動
									Me.btnAffirmation.Focus()
								End If
							Else
								'OKボタンにフォーカス移動
								Me.btnAffirmation.Focus()
							End If
						End If
						Return
					ElseIf iActiveCol = 3 OrElse iActiveCol = 4 OrElse
						  iActiveCol = 5 OrElse iActiveCol = 6 Then
						' Shift search mirrors the forward one. It tries the same column upward,
						' then scans leftward columns from the bottom row up, stopping at column
						' 2. Example at (0,4): it tries column 3 from the last row to row 0, then
						' column 2.
						If e.Shift Then
							Dim bMove As Boolean = False

							'アクティブ行が先頭行でない場合
							If iActiveMRow <> 0 Then
								'現在位置の１つ上の行以降で入力可能なセルを左へ移動
								For iThisRow As Integer = iActiveMRow - 1 To 0 Step -1
									If Me.dgdRensoTekiyo(iThisRow, iActiveCol, 0).Enabled Then
										'指定セルに移動
										Me.dgdRensoTekiyo.ActivePosition = New MPosition(iThisRow, iActiveCol, 0)
										bMove = True
										Exit For
									End If
								Next
							End If

							'いずれの行にもセルが見つかっていない場合
							If bMove = False Then
								'現在位置の前列以降で入力可能なセルを左方向へ移動
								For iThisCol As Integer = iActiveCol - 1 To 2 Step -1
									For iThisRow As Integer = Me.dgdRensoTekiyo.MaxMRows - 1 To 0 Step -1
										If Me.dgdRensoTekiyo(iThisRow, iThisCol, 0).Enabled Then
											'指定セルに移動
											Me.dgdRensoTekiyo.ActivePosition = New MPosition(iThisRow, iThisCol, 0)
											bMove = True
											Exit For
										End If
									Next iThisRow
									If bMove = True Then Exit For
								Next iThisCol
							End If

							' Returns even when nothing was found, leaving the active cell where
							' it was.
							Return
						End If
					End If

					'先頭行の場合
					If iActiveMRow = 0 AndAlso e.Shift Then
						'現在位置の末尾行１つ左の列へ移動
						Me.dgdRensoTekiyo.ActivePosition = New MPosition(Me.dgdRensoTekiyo.MaxMRows - 1, iActiveCol - 1, 0)
					Else
						' The cases left are column 0 without Shift on rows before the last, which
						' moves one row down, and Shift in columns 0 to 2. At row 0, the branch
						' above wraps to the last row of the column to the left, e.g. (0,2) goes
						' to (last row,1).
						If e.Shift Then
							'現在位置の上セルへ移動
							Me.dgdRensoTekiyo.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.PrevRow)
						Else
							'現在位置の下セルへ移動
							Me.dgdRensoTekiyo.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.NextRow)
						End If
					End If

				Else
					' Row-wise mode. On the last row without Shift, each of columns 1 to 6 goes to
					' the next enabled cell to the right on the same row. When none is left, it
					' adds a row if column 0 has text, else it focuses OK.
					If iActiveMRow = iLastMRow AndAlso Not e.Shift Then
						If iActiveCol = 1 OrElse iActiveCol = 2 OrElse
						   iActiveCol = 3 OrElse iActiveCol = 4 OrElse
						   iActiveCol = 5 OrElse iActiveCol = 6 Then
							If iActiveCol = 1 Then
								If Not Me.dgdRensoTekiyo(iActiveMRow, 2, 0).Enabled AndAlso
								   Not Me.dgdRensoTekiyo(iActiveMRow, 3, 0).Enabled AndAlso
								   Not Me.dgdRensoTekiyo(iActiveMRow, 4, 0).Enabled AndAlso
								   Not Me.dgdRensoTekiyo(iActiveMRow, 5, 0).Enabled Then

									'内部科目区分(2)～税額(6)が入力できない場合, 新規行作成
									Me.dgdRensoTekiyo.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.EndEdit)

									If Trim(Me.dgdRensoTekiyo(iActiveMRow, 0, 0).Text) <> String.Empty Then
										AddNewRow()
									Else
										'OKボタンにフォーカス移動
										Me.btnAffirmation.Focus()
									End If
								Else
									' Only columns 2 to 5 are tested above, so column 2 becomes
									' active even if column 6 is the only other enabled cell.
									Me.dgdRensoTekiyo.ActivePosition = New MPosition(iActiveMRow, 2, 0)
								End If

							ElseIf iActiveCol = 2 Then
								If Not Me.dgdRensoTekiyo(iActiveMRow, 3, 0).Enabled AndAlso
								   Not Me.dgdRensoTekiyo(iActiveMRow, 4, 0).Enabled AndAlso
								   Not Me.dgdRensoTekiyo(iActiveMRow, 5, 0).Enabled Then

									'税区分～税額が入力できない場合, 新規行作成
									If Trim(Me.dgdRensoTekiyo(iActiveMRow, 0, 0).Text) <> String.Empty Then
										AddNewRow()
									Else
										'OKボタンにフォーカス移動
										Me.btnAffirmation.Focus()
									End If
								Else
									'現在位置の右セルへ移動
									If Me.dgdRensoTekiyo(iActiveMRow, 3, 0).Enabled Then
										' Picks the first enabled of columns 3, 4 and 5; column 5
										' is chosen without checking its Enabled state because the
										' test above already proved one of the three is enabled.
										Me.dgdRensoTekiyo.ActivePosition = New MPosition(iActiveMRow, 3, 0)
									ElseIf Me.dgdRensoTekiyo(iActiveMRow, 4, 0).Enabled Then
										Me.dgdRensoTekiyo.ActivePosition = New MPosition(iActiveMRow, 4, 0)
									Else
										Me.dgdRensoTekiyo.ActivePosition = New MPosition(iActiveMRow, 5, 0)
									End If
								End If
							ElseIf iActiveCol = 3 Then
								'科目区分~税額が入力できない場合
								If Not Me.dgdRensoTekiyo(iActiveMRow, 4, 0).Enabled AndAlso
								   Not Me.dgdRensoTekiyo(iActiveMRow, 5, 0).Enabled Then
									Me.dgdRensoTekiyo.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.EndEdit)

									'内部科目区分(2)～税額(6)が入力できない場合, 新規行作成
									If Trim(Me.dgdRensoTekiyo(iActiveMRow, 0, 0).Text) <> String.Empty Then
										AddNewRow()
									Else
										'OKボタンにフォーカス移動
										Me.btnAffirmation.Focus()
									End If
								Else
									If Me.dgdRensoTekiyo(iActiveMRow, 4, 0).Enabled Then
										Me.dgdRensoTekiyo.ActivePosition = New MPosition(iActiveMRow, 4, 0)
									Else
										Me.dgdRensoTekiyo.ActivePosition = New MPosition(iActiveMRow, 5, 0)
									End If
								End If
							ElseIf iActiveCol = 4 Then
								If Not Me.dgdRensoTekiyo(iActiveMRow, 5, 0).Enabled Then
									Me.dgdRensoTekiyo.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.EndEdit)
									If Trim(Me.dgdRensoTekiyo(iActiveMRow, 0, 0).Text) <> String.Empty Then
										'改行確定してからアクティブセルを再設定
										AddNewRow()
									Else
										'OKボタンにフォーカス移動
										Me.btnAffirmation.Focus()
									End If
								Else
									Me.dgdRensoTekiyo.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.EndEdit)
									' With the same IsKariukeKaribaraiShohizeiNaibuID and
									' InputKbnZeiGai condition used in the column scan, column 5
									' is skipped and a row is added at once, without the column 0
									' text check used elsewhere.
									If Not IsKariukeKaribaraiShohizeiNaibuID() AndAlso _
									  Me.dgdRensoTekiyo(iActiveMRow, 4, 0).Text.Equals(InputKbnZeiGai) Then
										AddNewRow()
									Else
										Me.dgdRensoTekiyo.ActivePosition = New MPosition(iActiveMRow, 5, 0)
									End If
								End If
							ElseIf iActiveCol = 5 Then
								' EndEdit comes before the column 6 check so the column 5 value is
								' committed whichever way the cursor goes next.
								Me.dgdRensoTekiyo.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.EndEdit)
								If Not Me.dgdRensoTekiyo(iActiveMRow, 6, 0).Enabled Then
									If Trim(Me.dgdRensoTekiyo(iActiveMRow, 0, 0).Text) <> String.Empty Then
										AddNewRow()
									Else
										'OKボタンにフォーカス移動
										Me.btnAffirmation.Focus()
									End If
									Return
								Else
									'改行確定してからアクティブセルを再設定
									Me.dgdRensoTekiyo.ActivePosition = New MPosition(iActiveMRow, 6, 0)
								End If
							ElseIf iActiveCol = 6 Then
								Me.dgdRensoTekiyo.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.EndEdit)
								If Trim(Me.dgdRensoTekiyo(iActiveMRow, 0, 0).Text) <> String.Empty Then
									AddNewRow()
								Else
									Me.btnAffirmation.Focus()
								End If
							End If

							Return
						End If
					End If

					' On other rows, or in column 0, Shift steps left with PrevCol and plain
					' Enter/Tab steps right with NextCol. From column 4, the InputKbnZeiGai case
					' jumps straight back to column 2, the reverse of the forward skip at column
					' 4.
					If e.Shift Then
						If iActiveCol = 4 Then
							If Not IsKariukeKaribaraiShohizeiNaibuID() AndAlso _
							     Me.dgdRensoTekiyo(iActiveMRow, 4, 0).Text.Equals(InputKbnZeiGai) Then
								'現在位置の左の左セルへ移動
								Me.dgdRensoTekiyo.ActivePosition = New MPosition(iActiveMRow, 2, 0)
								Return
							End If
						End If
						'現在位置の左セルへ移動
						Me.dgdRensoTekiyo.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.PrevCol)
					Else
						'現在位置の右セルへ移動
						Me.dgdRensoTekiyo.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.NextCol)
					End If
				End If

			ElseIf e.KeyCode = Keys.Delete Then
				'選択セルの値をクリア
				If (iActiveCol = 5 AndAlso Me.dgdRensoTekiyo(iActiveMRow, 2, 0).Value Is Nothing) OrElse iActiveCol = 6 Then
					' Delete clears column 6 always and column 5 only while column 2 is empty. The
					' first EndEdit closes any open editor so its text cannot overwrite the
					' cleared value, and the second commits the empty value.
					Me.dgdRensoTekiyo.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.EndEdit)
					Me.dgdRensoTekiyo(iActiveMRow, iActiveCol, 0).Value = Nothing
					Me.dgdRensoTekiyo.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.EndEdit)
				End If
			End If


		Catch ex As Exception
			UIUtil.ShowErrorMessage("連想摘要シートのKeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
		End Try

	End Sub

	''' <summary>
	''' Each entry into the sheet re-enables F6 to F8 and SF8 with their texts. In column 2, when
	''' isKazeiKbnGuideDisplay is set, SF2/SF3 are enabled and the guide is bound to the active
	''' position and shown, ready for KeyDown to read back.
	''' </summary>
	Private Sub dgdRensoTekiyo_Enter(sender As System.Object, e As System.EventArgs) Handles dgdRensoTekiyo.Enter
		Try
			''追加時にフォーカス移動先がなくなって判別用
			Me.dgdRensoTekiyo.KeepHighlighted = True

			'F6-F8を有効にする。
			Me.uclBaseFunction.F6Enabled = True
			Me.uclBaseFunction.F6KeyText = F6Text
			Me.uclBaseFunction.F7Enabled = True
			Me.uclBaseFunction.F7KeyText = F7Text
			Me.uclBaseFunction.F8Enabled = True
			Me.uclBaseFunction.F8KeyText = F8Text

			'行複写
			Me.uclBaseFunction.SF8Enabled = True
			Me.uclBaseFunction.SF8KeyText = SF8Text

			'内部科目区分選択列の場合
			If Me.dgdRensoTekiyo.ActivePosition.Column = 2 Then

				If Me.isKazeiKbnGuideDisplay Then

					'SF2, SF3を有効にする。
					Me.uclBaseFunction.SF2Enabled = True
					Me.uclBaseFunction.SF2KeyText = SF2Text
					Me.uclBaseFunction.SF3Enabled = True
					Me.uclBaseFunction.SF3KeyText = SF3Text

					'ガイドに対象セルを設定
					Me.guiKazeiKbnGuide.TargetMRowSheetPosition = Me.dgdRensoTekiyo.ActivePosition
					'ガイドを表示
					Me.guiKazeiKbnGuide.DisplayGuide()
				End If


			End If

		Catch ex As Exception
			UIUtil.ShowErrorMessage("連想摘要シートのEnter処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
		End Try
	End Sub

#End Region

End Class
