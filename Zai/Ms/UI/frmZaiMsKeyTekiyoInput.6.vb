' Maintains a two-sheet entry screen: shtTekiyoKey holds one key per row, and shtTekiyoKeyMeisai
' shows the detail rows for the key in the active row. SetTekiyoKeyMeisai finds that key's
' internal ID, filters the detail table by it, sizes and formats the detail grid, and calls
' SetComboList before writing cell values. SetComboList rebuilds the combo editors for columns 2,
' 4, 5, 6 and 7 and empties the values of columns 2, 4, 5 and 6, so it has to come before any
' value load. The SF9 handler discards data after confirmation, and the confirm button moves the
' key cursor down. The methods share tekiyoKeyData and tekiyoKeyMeisai, which the SF9 path
' re-points to new objects on the parent form's ResultData.
Imports System.Collections.ObjectModel
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway

Partial Public Class frmZaiMsKeyTekiyoInput
	Inherits Framework.UI.TreePageBase2

#Region "定数定義"
	'メッセージID
	' 摘要情報の行数
#End Region
#Region "メンバー変数"
#End Region

	''' <summary>
	''' Which sheet has focus picks the scope: the key sheet discards all keys and details, and the
	''' detail sheet clears only the detail grid. The last three statements run even when the user
	''' answers No.
	''' </summary>
	Private Sub SF9KeyDown() Handles MyBase.SF9KeyDown
		Try
			If shtTekiyoKey.Focused.Equals(True) Then
				Dim ans As DialogResult

				ans = UIUtil.ShowMessage(userContext, ErrDelete)
				If ans = Windows.Forms.DialogResult.Yes Then
					shtTekiyoKey.Redraw = False
					shtTekiyoKeyMeisai.Redraw = False
					isShokiHyouji = True

					beforeChangeKeyTekiyoKey = String.Empty

					' Before the data is replaced, each current key row not yet in
					' updateTekiyoKeyMeisai is copied into it. The lookup uses the office ID, the
					' client internal ID and the key internal ID, so rows already present are not
					' added twice.
					For i As Integer = 0 To tekiyoKeyData.M_ZaiTekiyoKey.Count - 1

						Dim findRow As ZaiTekiyoKeyData.M_ZaiTekiyoKeyRow = Nothing

						findRow = updateTekiyoKeyMeisai.M_ZaiTekiyoKey.FindByJimushoIDNaibuIDKeyTekiyoNaibuID(userContext.JimushoID, userContext.Komonsaki.NaibuID, tekiyoKeyData.M_ZaiTekiyoKey(i).KeyTekiyoNaibuID)

						If findRow Is Nothing Then

							Dim row As DataRow = Nothing

							row = updateTekiyoKeyMeisai.M_ZaiTekiyoKey.NewM_ZaiTekiyoKeyRow
							' Copying ItemArray moves every column value positionally, so both
							' tables need the same column layout.
							row.ItemArray = tekiyoKeyData.M_ZaiTekiyoKey(i).ItemArray

							updateTekiyoKeyMeisai.M_ZaiTekiyoKey.AddM_ZaiTekiyoKeyRow(row)

						End If

					Next

					' New empty data sets are placed on the parent form's ResultData, and the
					' local fields point to those same objects, so later edits land in the
					' parent's result.
					CType(ParentForm, frmZaiMsTekiyoInput).ResultData.ZaiTekiyoKeyData = New ZaiTekiyoKeyData
					CType(ParentForm, frmZaiMsTekiyoInput).ResultData.ZaiTekiyoKeyMeisaiData = New ZaiTekiyoKeyMeisaiData
					tekiyoKeyData = CType(ParentForm, frmZaiMsTekiyoInput).ResultData.ZaiTekiyoKeyData
					tekiyoKeyMeisai = CType(ParentForm, frmZaiMsTekiyoInput).ResultData.ZaiTekiyoKeyMeisaiData
					' Values are cleared over all current rows before MaxRows shrinks back to
					' GridMinimumRowCount.
					shtTekiyoKeyMeisai.Clear(New Range(0, 0, 7, shtTekiyoKeyMeisai.MaxRows - 1, CType(1, RangeStyle)), DataTransferMode.Value)
					shtTekiyoKey.Clear(New Range(0, 0, 0, shtTekiyoKey.MaxRows - 1, CType(1, RangeStyle)), DataTransferMode.Value)
					shtTekiyoKey.MaxRows = GridMinimumRowCount
					shtTekiyoKeyMeisai.MaxRows = GridMinimumRowCount
					shtTekiyoKey.Controller.InitSheet()
					shtTekiyoKeyMeisai.Controller.InitSheet()
					' Rows 0 to 19 take row 0's height, and on the detail sheet they also take row
					' 0's cell formats.
					For i As Integer = 0 To 19
						shtTekiyoKey.Rows(i).Height = shtTekiyoKey.Rows(0).Height
						shtTekiyoKeyMeisai.Copy(New Range(0, 0, shtTekiyoKeyMeisai.MaxColumns - 1, 0), New Position(0, i), DataTransferMode.Formats)
						shtTekiyoKeyMeisai.Rows(i).Height = shtTekiyoKeyMeisai.Rows(0).Height
					Next
					SetComboList()
					shtTekiyoKeyMeisai.Enabled = False
					' Tells the parent form that key data changed.
					CType(ParentForm, frmZaiMsTekiyoInput).ResultData.UpdateTekiyoKeyData = True

					If tekiyoKeyData.M_ZaiTekiyoKey.Count = 0 Then
						shtTekiyoKeyMeisai.Enabled = False
					End If

					isShokiHyouji = False

				End If

			ElseIf shtTekiyoKeyMeisai.Focused.Equals(True) Then

				Dim ans As DialogResult

				ans = UIUtil.ShowMessage(userContext, ErrDelete)

				If ans = Windows.Forms.DialogResult.Yes Then

					' When the active cell is in column 3, its text is emptied directly before the
					' range clear.
					If shtTekiyoKeyMeisai.ActivePosition.Column = 3 Then
						shtTekiyoKeyMeisai.ActiveCell.Text = String.Empty
					End If
					shtTekiyoKeyMeisai.Redraw = False
					shtTekiyoKeyMeisai.Clear(New Range(0, 0, 7, shtTekiyoKeyMeisai.MaxRows - 1, CType(1, RangeStyle)), DataTransferMode.Value)
					shtTekiyoKeyMeisai.MaxRows = GridMinimumRowCount
					shtTekiyoKeyMeisai.Controller.InitSheet()

					If shtTekiyoKeyMeisai.ActivePosition.Row = 0 Then
						shtTekiyoKeyMeisai.ActivePosition = New Position(0, 1)
					End If

					For i As Integer = 0 To 19

						shtTekiyoKeyMeisai.Copy(New Range(0, 0, shtTekiyoKeyMeisai.MaxColumns - 1, 0), New Position(0, i), DataTransferMode.Formats)
						shtTekiyoKeyMeisai.Rows(i).Height = shtTekiyoKeyMeisai.Rows(0).Height
						' Columns 4 to 7 are re-enabled on every reset row, undoing any per-row
						' disabling from an earlier load.
						For j As Integer = 4 To 7
							shtTekiyoKeyMeisai.Item(j, i).Enabled = True
						Next

					Next

					shtTekiyoKeyMeisai.ActivePosition = New Position(0, 0)

					' Every row of the reset grid is passed through RowAddInsert, the same
					' treatment SetTekiyoKeyMeisai gives an empty key.
					For i As Integer = 0 To shtTekiyoKeyMeisai.MaxRows - 1

						' 行追加処理
						RowAddInsert(i)

					Next

				End If
			End If
			isTekiyoKeyMeisai = True
			shtTekiyoKey.Redraw = True
			shtTekiyoKeyMeisai.Redraw = True
		Catch ex As Exception
			UIUtil.ShowErrorMessage("SF9KeyDown処理でエラーが発生しました。", ex)
		End Try
	End Sub

	''' <summary>
	''' 確認ボタンが押された時の動作
	''' </summary>
	''' <param name="sender"></param>
	''' <param name="e"></param>
	''' <remarks></remarks>
	Private Sub btnBaseAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAffirmation.Click
		Try
			' A blank key cell does nothing. On the last row the cursor does not move either.
			If Trim(shtTekiyoKey.ActiveCell.Text).Equals(String.Empty) Then
			Else
				Dim active_row As Integer

				active_row = shtTekiyoKey.ActivePosition.Row
				If active_row < shtTekiyoKey.MaxRows - 1 Then
					' A True result from IsAllCheck cancels the move.
					If IsAllCheck() = True Then
						Return
					End If
					' Focus passes briefly to the detail sheet and back, which raises the sheets'
					' focus-change events before the cursor moves. For example, with 20 rows, row
					' 3 moves to row 4, and row 19 stays put.
					ActiveControl = shtTekiyoKeyMeisai
					active_row = active_row + 1
					ActiveControl = shtTekiyoKey
					shtTekiyoKey.ActivePosition = New Position(0, active_row)

				End If
			End If
		Catch ex As Exception
			UIUtil.ShowErrorMessage("確認ボタンが押された時の処理でエラーが発生しました。", ex)
		End Try

	End Sub

	''' <summary>
	''' 課税区分グレーアウト処理
	''' </summary>
	''' <param name="row"></param>
	''' <remarks></remarks>
	Private Sub SetKbnGrayOut(ByVal row As Integer)
		' Disables columns 2 to 7 for one detail row only, leaving the columns' own Enabled
		' settings unchanged.
		shtTekiyoKeyMeisai.Item(2, row).Enabled = False '貸借区分
		shtTekiyoKeyMeisai.Item(3, row).Enabled = False '課税区分
		shtTekiyoKeyMeisai.Item(4, row).Enabled = False '税率区分
		shtTekiyoKeyMeisai.Item(5, row).Enabled = False '収入区分

		shtTekiyoKeyMeisai.Item(6, row).Enabled = False '請求区分
		shtTekiyoKeyMeisai.Item(7, row).Enabled = False 'インボイス特例名称

	End Sub

	''' <summary>
	''' 摘要情報明細データセット
	''' </summary>
	''' <remarks></remarks>
	Private Sub SetTekiyoKeyMeisai()

		' 摘要内部ID、開始行を示す変数
		Dim active_row As Integer
		Dim keyTekiyoKey As String
		Dim filter As String
		Dim tekiyoKeyItem As ZaiTekiyoKeyData.M_ZaiTekiyoKeyRow() = Nothing
		' Stays -1 when no key row matches the text, and that value then goes into the filter.
		Dim keyTekiyoNaibuID As Integer = -1
		Dim DefaultData As ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData

		shtTekiyoKeyMeisai.Redraw = False

		' Clears values in columns 0 to 6; column 7 is not cleared here.
		shtTekiyoKeyMeisai.Clear(New Range(0, 0, 6, shtTekiyoKeyMeisai.MaxRows - 1, CType(1, RangeStyle)), DataTransferMode.Value)

		' Outside the initial gray-out mode, columns 4 to 7 start enabled on every row and are
		' disabled again per row below.
		If isShokiGrayOut = False Then

			For i As Integer = 0 To shtTekiyoKeyMeisai.MaxRows - 1

				For j As Integer = 4 To 7
					shtTekiyoKeyMeisai.Item(j, i).Enabled = True
				Next

			Next
		End If

		' アクティブセルのrow位置を変数へ格納
		active_row = shtTekiyoKey.ActivePosition.Row

		meisaiRowNumber = New ArrayList

		' A blank key row shows a minimum-size grid of empty added rows and returns without
		' reading data.
		If String.Empty.Equals(Trim(shtTekiyoKey.Item(0, active_row).Text)) Then
			SetComboList()

			shtTekiyoKeyMeisai.MaxRows = GridMinimumRowCount

			shtTekiyoKeyMeisai.Controller.InitCell()

			For i As Integer = 0 To shtTekiyoKeyMeisai.MaxRows - 1
				RowAddInsert(i)
			Next
			shtTekiyoKeyMeisai.Redraw = True
			Return
		End If

		keyTekiyoKey = HenshuKeyTekiyoKey(shtTekiyoKey.Item(0, active_row).Text)
		' Quotes are doubled for the DataTable.Select expression, so a key O'K becomes 'O''K'.
		' Trailing spaces are trimmed, and only the first matching row is used.
		tekiyoKeyItem = DirectCast(tekiyoKeyData.M_ZaiTekiyoKey.Select(String.Format("KeyTekiyoKey = '{0}'", keyTekiyoKey.TrimEnd.Replace("'", "''"))), Global.Jalnorex.Ixvorio.Zai.Fw.Data.ZaiTekiyoKeyData.M_ZaiTekiyoKeyRow())
		If tekiyoKeyItem.Length <> 0 Then
			keyTekiyoNaibuID = tekiyoKeyItem(0).KeyTekiyoNaibuID
		End If

		filter = String.Format("keyTekiyoNaibuID = {0}", keyTekiyoNaibuID)
		rowTekiyoKeyMeisaiData = DirectCast(tekiyoKeyMeisai.M_ZaiTekiyoKeyMeisai.Select(filter), Global.Jalnorex.Ixvorio.Zai.Fw.Data.ZaiTekiyoKeyMeisaiData.M_ZaiTekiyoKeyMeisaiRow())

		'貸借使用不可対象フィールド用無効課税区分設定データの取得
		isInvalidKazeiKbnUse = GetInvalidKazeiKbnUse(filter)

		'無効課税区分設定データオブジェクトをガイドに渡す
		guiKazeiKbnGuide.IsInvalidKazeiKbnUse = isInvalidKazeiKbnUse

		' The grid height is the larger of the detail count and GridMinimumRowCount. For example,
		' with a minimum of 20, 25 detail rows give 25 rows and 3 detail rows give 20.
		If GridMinimumRowCount < rowTekiyoKeyMeisaiData.Length Then
			shtTekiyoKeyMeisai.MaxRows = rowTekiyoKeyMeisaiData.Length
		Else
			shtTekiyoKeyMeisai.MaxRows = GridMinimumRowCount
		End If

		For i As Integer = 0 To shtTekiyoKeyMeisai.MaxRows - 1

			shtTekiyoKeyMeisai.Copy(New Range(0, 0, 7, 0), New Position(0, i), DataTransferMode.Formats)
			shtTekiyoKeyMeisai.Rows(i).Height = shtTekiyoKeyMeisai.Rows(0).Height

		Next

		'初期化
		shtTekiyoKeyMeisai.Controller.IsSubstituteTextEditor = True
		shtTekiyoKeyMeisai.Controller.InitCell()
		' SetComboList runs after InitCell and before the values are written, because it empties
		' the combo cells.
		SetComboList()

		' Initial gray-out disables columns 2 to 7 as whole columns, and the per-row enabling
		' below is then skipped.
		If isShokiGrayOut = True Then
			shtTekiyoKeyMeisai.Columns(2).Enabled = False '貸借区分
			shtTekiyoKeyMeisai.Columns(3).Enabled = False '課税区分
			shtTekiyoKeyMeisai.Columns(4).Enabled = False '税率区分
			shtTekiyoKeyMeisai.Columns(5).Enabled = False '収入区分

			shtTekiyoKeyMeisai.Columns(6).Enabled = False '請求区分
			shtTekiyoKeyMeisai.Columns(7).Enabled = False 'インボイス特例名称

		End If

		If rowTekiyoKeyMeisaiData.Length <> 0 Then
			Dim row As Integer = 0

			For row = 0 To rowTekiyoKeyMeisaiData.Length - 1

				shtTekiyoKeyMeisai.Item(0, row).Value = rowTekiyoKeyMeisaiData(row).NTekiyo
				shtTekiyoKeyMeisai.Item(1, row).Value = rowTekiyoKeyMeisaiData(row).NFurigana


				' Column 2 is not written directly; SetComboKbn receives the tax-rate,
				' debit/credit, input, billing and special-case values.
				shtTekiyoKeyMeisai.Item(3, row).Value = rowTekiyoKeyMeisaiData(row).NKazeiKbn
				SetComboKbn(row, rowTekiyoKeyMeisaiData(row).ZeiRituKbn, rowTekiyoKeyMeisaiData(row).KariKashiKbn, rowTekiyoKeyMeisaiData(row).InputKbn, rowTekiyoKeyMeisaiData(row).SeikyuKbn,
					  rowTekiyoKeyMeisaiData(row).TokureiName)

				If isShokiGrayOut = False Then
					' With no tax category, columns 4 and 5 are disabled, column 6 is enabled, and
					' column 7 is left to SetTokureiEnable. Otherwise the defaults from
					' CallShohizeiKbnLogic are applied for that category.
					If shtTekiyoKeyMeisai.Item(3, row).Value Is Nothing Then

						shtTekiyoKeyMeisai.Item(4, row).Enabled = False
						shtTekiyoKeyMeisai.Item(5, row).Enabled = False
						shtTekiyoKeyMeisai.Item(6, row).Enabled = True

						SetTokureiEnable(row)

					Else

						DefaultData = CallShohizeiKbnLogic(row, shtTekiyoKeyMeisai.Item(3, row).Text)
						SetShohizeiKbnLogic(row, DefaultData, shtTekiyoKeyMeisai.Item(3, row).Text)

					End If
				End If

				' Records the grid index of each row loaded from data.
				meisaiRowNumber.Add(row)
			Next

			If isShokiGrayOut = False Then
				' After the loop, row equals the detail count. For example, 3 loaded rows leave
				' rows 3 to 19 with columns 4 and 5 disabled.
				If row <= 19 Then

					For r As Integer = row To 19

						shtTekiyoKeyMeisai.Item(4, r).Enabled = False
						shtTekiyoKeyMeisai.Item(5, r).Enabled = False
						shtTekiyoKeyMeisai.Item(6, r).Enabled = Not isShokiGrayOut
						SetTokureiEnable(r)
					Next
				End If
			End If

		Else
			For i As Integer = 0 To shtTekiyoKeyMeisai.MaxRows - 1

				' 行追加処理
				RowAddInsert(i)

			Next

		End If

		shtTekiyoKeyMeisai.Redraw = True

	End Sub

	''' <summary>
	''' コンボリスト設定
	''' </summary>
	''' <remarks></remarks>
	Private Sub SetComboList()

		Dim frmGw As New ZaiFwShohizeiKbnLogicGW
		Dim zeiritsuValidDate As Date


		zeiritsuValidDate = ZaiFwUIUtil.GetZeiritsuValidDate(userContext, ZaiFwConst.KiKbn.ZenKi)
		zeiritsuList = frmGw.GetZeiritsuListInput(userContext, zaiZeiritsu, 0, zeiritsuValidDate)

		' A non-zero Length converts to True, so an empty tax-rate list leaves the column 4 editor
		' and values untouched.
		If zeiritsuList.Length Then

			Dim editingControl As ComboBoxEditor = Nothing
			Dim meisaiZeiKbn As List(Of String) = Nothing
			Dim dv As DataView = Nothing

			meisaiZeiKbn = New List(Of String)

			dv = New DataView(tekiyoKeyMeisai.M_ZaiTekiyoKeyMeisai)
			For Each dr As DataRow In dv.ToTable(True, "ZeiRituKbn").Rows
				meisaiZeiKbn.Add(NullReplace.NStr(dr("ZeiRituKbn")))
			Next

			editingControl = New ComboBoxEditor
			editingControl.Editable = False
			' The leading blank item lets a cell hold no selection, and each combo built here
			' starts the same way.
			editingControl.Items.Add(String.Empty)
			For cnt As Integer = 0 To zeiritsuList.Length - 1
				If zeiritsuList(cnt).DisplayKbn OrElse meisaiZeiKbn.Contains(zeiritsuList(cnt).ZeiritsuKbn) Then
					editingControl.Items.Add(GetZeiritsuText(cnt))
				End If
			Next
			shtTekiyoKeyMeisai.Columns(4).Editor = editingControl
			For r As Integer = 0 To shtTekiyoKeyMeisai.MaxRows - 1
				shtTekiyoKeyMeisai.Item(4, r).Value = String.Empty
			Next
		End If

		' 貸借コンボリスト設定
		rowKbnNameKariKashi = kbnNameInfo.M_ZaiKbnNameInfo.Select("KbnNameID = 5")

		rowKbnNameInput = kbnNameInfo.M_ZaiKbnNameInfo.Select("KbnNameID = 1")

		If rowKbnNameKariKashi.Length <> 0 Then
			Dim cmbInit As New ComboBoxEditor
			cmbInit.Editable = False
			cmbInit.Items.Add(String.Empty)

			For i As Integer = 0 To rowKbnNameKariKashi.Length - 1
				cmbInit.Items.Add(rowKbnNameKariKashi(i).KbnNameItemName1)
			Next

			' A single editor instance is shared by every cell in column 2, and likewise for
			' column 5.
			For i As Integer = 0 To shtTekiyoKeyMeisai.MaxRows - 1
				shtTekiyoKeyMeisai.Item(2, i).Editor = cmbInit
				shtTekiyoKeyMeisai.Item(2, i).Value = String.Empty
			Next

		End If

		If rowKbnNameInput.Length <> 0 Then
			Dim cmbInput As New ComboBoxEditor
			cmbInput.Editable = False
			cmbInput.Items.Add(String.Empty)

			For i As Integer = 0 To rowKbnNameInput.Length - 1
				cmbInput.Items.Add(rowKbnNameInput(i).KbnNameItemName1)
			Next

			For i As Integer = 0 To shtTekiyoKeyMeisai.MaxRows - 1
				shtTekiyoKeyMeisai.Item(5, i).Editor = cmbInput
				shtTekiyoKeyMeisai.Item(5, i).Value = String.Empty
			Next
		End If

		Dim cmbbox As New ComboBoxEditor
		cmbbox.Editable = False
		cmbbox.MaxDropDownItems = 16
		cmbbox.Items.Add(String.Empty)

		' Billing categories flagged IsMasterHide are left out of the list.
		For i As Integer = 0 To seikyuKbnData.Count - 1
			If (seikyuKbnData(i).IsMasterHide = False) Then
				cmbbox.Items.Add(GetSeikyuKbnItemValue(seikyuKbnData(i)))
			End If
		Next

		For i As Integer = 0 To shtTekiyoKeyMeisai.MaxRows - 1
			shtTekiyoKeyMeisai.Item(6, i).Editor = cmbbox
			shtTekiyoKeyMeisai.Item(6, i).Value = String.Empty
		Next


		Dim invoiceTokureiBox As New ComboBoxEditor
		invoiceTokureiBox.Editable = False
		invoiceTokureiBox.MaxDropDownItems = 16
		invoiceTokureiBox.Items.Add(String.Empty)
		' When the invoice special-case data is Nothing or empty, column 7 offers only the blank
		' item. Its cell values are not reset here.
		If Not invoiceTokureiInfoData Is Nothing Then
			If Not invoiceTokureiInfoData.M_ZaiInvoiceTokureiInfo.Rows.Count = 0 Then
				For i As Integer = 0 To invoiceTokureiInfoData.M_ZaiInvoiceTokureiInfo.Rows.Count - 1
					invoiceTokureiBox.Items.Add(GetTokureiItemValue(invoiceTokureiInfoData.M_ZaiInvoiceTokureiInfo(i)))
				Next
			End If
		End If

		shtTekiyoKeyMeisai.Columns(7).Editor = invoiceTokureiBox

	End Sub

End Class
