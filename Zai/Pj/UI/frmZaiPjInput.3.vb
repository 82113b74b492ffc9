' Handles the function keys, keyboard, mouse wheel, tooltips and closing of the project entry and
' correction form, and sets up its list sheet and function-key bar. Each key handler works on the
' same shared state: the project department dataset CPjBmInfoDs, its view PjBmInfoDv that backs
' shtProjectList, and the flags IsDataHenko, IsDataDelete and IsPjCodeHenkoUpFlg. The add,
' correct, output and close paths first ask IsDataChenge whether unsaved edits exist; on 1 they
' offer ProjectToroku, and on 9 they stop. F8 first checks through a service gateway whether the
' selected departments are in use, and only then removes their rows and records their IDs in
' DlBumonNaibuID.
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Zai.Pj.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Pj.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

Partial Public Class frmZaiPjInput
	Inherits frmZaiFwFormBase

#Region "定数"
#End Region

#Region "メンバー変数"

	'共通の部門情報Dataset

	'プロジェクト部門情報データーセット

	'部門情報の初期データービュー

	'選択した部門内部ID
	'データが変更されている場合True

	'データが削除されている場合True

	' プロジェクトコードが変更された(上方向）場合True
	' 一覧で直前に編集したレコード番号を記憶する
	' 直前の画面のプロジェクトコードを記憶する

	'直前に入力していたコントロール

#End Region

#Region "コントロール"

#End Region

#Region "画面定義メソッド"

	''' <summary>
	''' F5キーが押された時の処理
	''' </summary>
	''' <remarks></remarks>
	Private Sub uclBaseFunction_F5KeyDown() Handles uclBaseFunction.F5KeyDown
		Dim DataHolder As ZaiPjInputHolder = Nothing
		Try
			'一覧の行数が０件の場合は
			If shtProjectList.Rows.Count = 0 Then
				Return
			End If

			' The holder carries the current code and both datasets into the code-change dialog,
			' and on OK its ProjectCode holds the new code.
			DataHolder = New ZaiPjInputHolder
			If PjBmInfoDv.Count = 0 Then
				DataHolder.ProjectCode = "   "
			Else
				DataHolder.ProjectCode = NullReplace.NStr(Me.PjBmInfoDv.Item(shtProjectList.ActivePosition.Row).Item("BumonCode"))
			End If

			DataHolder.CmmZaiKomonsakiBumonInfoDs = Me.ZaiBumonInfoDs
			DataHolder.CZaiProjectBumonInfoDs = Me.CPjBmInfoDs

			Using frm As New frmZaiPjCodeHenko
				frm.StartPosition = FormStartPosition.CenterParent
				Dim PjCodeResult As DialogResult = FormController.Instance.ShowDialog(frm, Me, DataHolder)
				If PjCodeResult = DialogResult.OK Then
					' The edited row is taken from BeforeRow, not from the sheet's active
					' position, and is then found in the dataset by its BumonNaibuID.
					Dim bdNaibuID As Integer = NullReplace.NInt(Me.PjBmInfoDv.Item(Me.BeforeRow).Item("BumonNaibuID"))
					'コード変更した行を一意にする事で変更後に追加・削除した時に簡単に追加行だと判定できるようにするため

					Dim PjBmInfoRow() As CZaiProjectBumonInfoData.C_ZaiProjectBumonInfoRow = CPjBmInfoDs.C_ZaiProjectBumonInfo.Select(String.Format("BumonNaibuID={0}", bdNaibuID))
					' This is an ordinal string comparison of codes. Changing "100" to "200" sets
					' the up flag, and changing "200" to "100" leaves it as it is.
					If PjBmInfoRow(0).BumonCode < DataHolder.ProjectCode Then
						IsPjCodeHenkoUpFlg = True
					End If
					PjBmInfoRow(0).BumonCode = DataHolder.ProjectCode
					txtProjectCode.Text = DataHolder.ProjectCode.TrimEnd()
					SetListData(False)

					'現在行の位置を取得
					Dim NowRow As Integer
					' The row is searched for again by BumonNaibuID after SetListData, so the
					' cursor lands on the same department even if its index in the view has moved.
					For NowRow = 0 To PjBmInfoDv.Count - 1
						If NullReplace.NInt(PjBmInfoDv.Item(NowRow).Item("BumonNaibuID")) = bdNaibuID Then
							' The EnteredCell handler is detached so that
							' shtProjectList_EnteredCell does not run for this move made in code.
							' BeforeRow is then set by hand instead.
							RemoveHandler shtProjectList.EnteredCell, AddressOf shtProjectList_EnteredCell

							shtProjectList.ActivePosition = New Position(10, NowRow)

							BeforeRow = NowRow

							AddHandler shtProjectList.EnteredCell, AddressOf shtProjectList_EnteredCell
							Exit For
						End If
					Next

					'プロジェクトコード入力の場合は、プロジェクトコードの選択状態とする
					If txtProjectCode.Focused Then
						' Validating is detached while focus moves away, so
						' txtProjectCode_Validating does not run against the code that was just
						' changed.
						RemoveHandler txtProjectCode.Validating, AddressOf txtProjectCode_Validating
						txtProjectName.Focus()
						AddHandler txtProjectCode.Validating, AddressOf txtProjectCode_Validating
					End If

				End If

			End Using

		Catch ex As System.Exception
			UIUtil.ShowErrorMessage("F5KeyDownの処理でエラーが発生しました。", ex)
		Finally
			DataHolder = Nothing

		End Try

	End Sub
	''' <summary>
	''' F6キーが押された時の処理
	''' </summary>
	''' <remarks></remarks>
	Private Sub uclBaseFunction_F6KeyDown() Handles uclBaseFunction.F6KeyDown

		Try
			'登録時に拡張プロパティがエラーを返していた時
			If Me.IsExtensionError Then
				Return
			End If
			' A return of 1 asks whether to save: Yes saves and then goes on, Cancel stops, and
			' any other answer goes on without saving. A return of 9 stops at once.
			Dim msgRet As Integer = Me.IsDataChenge()
			'データ変更されている場合
			If msgRet = 1 Then
				Select Case UIUtil.ShowMessage(UserContext, "Zai_Con_PreservationCheck")
					Case DialogResult.Yes
						Call ProjectToroku()
					Case DialogResult.Cancel
						Return
					Case Else
				End Select
			ElseIf msgRet = 9 Then
				Return
			End If

			'登録モードへ変更
			Call ModeHenko(True)

			'プロジェクトコード比較用
			BeforeCode = String.Empty

		Catch ex As System.Exception
			UIUtil.ShowErrorMessage("F6KeyDownの処理でエラーが発生しました。", ex)
		End Try

	End Sub

	''' <summary>
	''' F7キーが押された時の処理
	''' </summary>
	''' <remarks></remarks>
	Private Sub uclBaseFunction_F7KeyDown() Handles uclBaseFunction.F7KeyDown

		Try
			'登録時に拡張プロパティがエラーを返していた時
			If Me.IsExtensionError Then
				Return
			End If

			'計上可能なプロジェクトが１件もない場合、処理を行わず終了する
			If shtProjectList.MaxRows = 0 Then
				Return
			End If

			Dim msgRet As Integer = Me.IsDataChenge()
			'データ変更されている場合
			If msgRet = 1 Then
				Select Case UIUtil.ShowMessage(UserContext, "Zai_Con_PreservationCheck")
					Case DialogResult.Yes
						Call ProjectToroku()
					Case DialogResult.Cancel
						Return
					Case Else
				End Select
			ElseIf msgRet = 9 Then
				Return
			End If

			'訂正モードへ変更
			Call ModeHenko(False)

			' BeforeCode is padded to three characters, so "12" is kept as "12 ". This gives a
			' base to compare later edits against, and the add mode clears it instead.
			Call NowRowSelect()

			'プロジェクトコード比較用
			BeforeCode = txtProjectCode.Text.PadRight(3)

			'コード選択
			txtProjectCode.SelectAll()

		Catch ex As System.Exception
			UIUtil.ShowErrorMessage("F7KeyDownの処理でエラーが発生しました。", ex)
		End Try

	End Sub

	''' <summary>
	''' F8キーが押された時の処理
	''' </summary>
	''' <remarks></remarks>
	Private Sub uclBaseFunction_F8KeyDown() Handles uclBaseFunction.F8KeyDown

		Try

			'一覧の行数が０件の場合は
			If shtProjectList.Rows.Count = 0 Then
				Return
			End If

			' Only a No answer stops here. Any other result of the confirmation goes on to delete.
			If UIUtil.ShowMessage(UserContext, "Zai_Con_DeleteProject") = DialogResult.No Then
				Return
			End If

			' Every selected block is read, so a selection spread over several ranges deletes all
			' of their rows.
			Dim allSelectBlock As Range() = shtProjectList.GetBlocks(BlocksType.AllSelection)

			Dim DelProject As String
			Dim BumonNaibuID As ArrayList = New ArrayList()

			'削除対象のプロジェクトコード一覧作成
			For i As Integer = 0 To allSelectBlock.Length - 1
				For j As Integer = allSelectBlock(i).TopRow To allSelectBlock(i).BottomRow
					' DelProject starts as Nothing, which VB treats as equal to "", so the first
					' ID is written without a leading comma. For selected rows with IDs 5 and 8 it
					' becomes "5,8".
					If DelProject = "" Then
						DelProject = NullReplace.NStr(PjBmInfoDv.Item(j).Item("BumonNaibuID"))
					Else
						DelProject = DelProject & "," & NullReplace.NStr(PjBmInfoDv.Item(j).Item("BumonNaibuID"))
					End If

					' DelProject may hold an ID twice if blocks overlap, but this list keeps each
					' ID only once, so each row is removed a single time.
					If BumonNaibuID.IndexOf(Me.PjBmInfoDv.Item(j).Item("BumonNaibuID")) = -1 Then
						'既に登録されているかチェック
						BumonNaibuID.Add(Me.PjBmInfoDv.Item(j).Item("BumonNaibuID"))
					End If
				Next
			Next


			' An empty messageID means no selected department is in use, and only then is anything
			' removed. Otherwise nothing is deleted and the reported department is shown instead.
			Dim chkProjectShiyoUmuData As ZaiFw2CheckProjectShiyoUmuResultData = New ZaiFw2DeleteCheckLogicGW().CheckProjectShiyoUmu(UserContext, DelProject, "0")

			If chkProjectShiyoUmuData.messageID = "" Then

				'対象プロジェクトで一つもデータ構成表が作成されていない場合
				For i As Integer = 0 To BumonNaibuID.Count - 1

					Dim sPjBmInfoRowArray As CZaiProjectBumonInfoData.C_ZaiProjectBumonInfoRow() = CPjBmInfoDs.C_ZaiProjectBumonInfo.Select("BumonNaibuID=" & NullReplace.NInt(BumonNaibuID.Item(i)))
					' Deleting a row added in this session returns to the state before the add, so
					' IsDataHenko is cleared. This happens only while no saved row has been
					' deleted yet.
					If sPjBmInfoRowArray(0).RowState = DataRowState.Added Then
						'追加直後なので、データは最初から記録されていなかった状態にする(一行追加・削除では追加行削除前の状態と変わらないため)
						If Me.IsDataDelete = False Then
							'どれか一つでも追加部門以外が削除された時にはTrueになるので、追加行のまま削除ボタンを押すたびに
							'値が更新されないための処理
							Me.IsDataHenko = False
						End If
					Else
						'追加以外の行を削除するとデータ変更している事になる
						Me.IsDataHenko = True
						' Once a saved row is deleted, IsDataDelete stays True, and later
						' deletions of added rows can no longer clear IsDataHenko.
						Me.IsDataDelete = True
						'一度でも追加でない行を削除すると登録押下必須を記憶
					End If

					'選択された部門を削除
					Me.CPjBmInfoDs.C_ZaiProjectBumonInfo.RemoveC_ZaiProjectBumonInfoRow(sPjBmInfoRowArray(0))

				Next

				SetListData(False)

				' If the list is empty after the delete, the form switches to add mode with no
				' code to compare. Otherwise the first row becomes current and its code is
				' selected for editing.
				If shtProjectList.MaxRows = 0 Then
					'削除後にレコードが１件もなければ
					'登録モードにする
					ModeHenko(True)
					BeforeCode = String.Empty
				Else

					'プロジェクト項目のクリア
					ClearProjectInfo()

					'一覧の先頭行をカレントに設定
					SelectData()

					'プロジェクトコードへフォーカスを移動
					txtProjectCode.Focus()
					txtProjectCode.SelectAll()
					BeforeCode = txtProjectCode.Text.PadRight(3)
				End If

				'検索モードの削除部門変数に格納
				If Me.DlBumonNaibuID = "" Then
					' The deleted IDs build up across repeated deletes as one comma-separated
					' list. For example, "5,8" and then "12" give "5,8,12".
					Me.DlBumonNaibuID = DelProject
				Else
					Me.DlBumonNaibuID = Me.DlBumonNaibuID & "," & DelProject
				End If

				Call NowRowSelect()

			Else
				' The row is looked up by the department ID the check returned, so the message can
				' show that department's code and name.
				Dim sPjBmInfoRowArray As CZaiProjectBumonInfoData.C_ZaiProjectBumonInfoRow() = CPjBmInfoDs.C_ZaiProjectBumonInfo.Select("BumonNaibuID=" & chkProjectShiyoUmuData.bumonNaibuID)
				UIUtil.ShowMessage(UserContext, chkProjectShiyoUmuData.messageID, "BumonCode", sPjBmInfoRowArray(0).BumonCode, "BumonName", sPjBmInfoRowArray(0).BumonName)
			End If

		Catch ex As System.Exception
			UIUtil.ShowErrorMessage("F8KeyDownの処理でエラーが発生しました。", ex)
		End Try

	End Sub

	''' <summary>
	''' F9キーが押された時の処理
	''' </summary>
	''' <remarks></remarks>
	Private Sub uclBaseFunction_F9KeyDown() Handles uclBaseFunction.F9KeyDown

		Try

			'登録時に拡張プロパティがエラーを返していた時
			If Me.IsExtensionError Then
				Return
			End If
			Dim msgRet As Integer = Me.IsDataChenge()
			'データ変更されている場合
			If msgRet = 1 Then
				Select Case UIUtil.ShowMessage(UserContext, "Zai_Con_PreservationCheck")
					Case DialogResult.Yes
						Call ProjectToroku()
					Case DialogResult.Cancel
						Return
					Case Else
				End Select
			ElseIf msgRet = 9 Then
				Return
			End If

			' Any save prompt is answered before the output dialog opens. WriteData is called with
			' False here, while closing the form calls it with True.
			Call WriteData(False)

			Using frm As New frmZaiPjOutput
				FormController.Instance.ShowDialog(frm, Me)
			End Using

		Catch ex As System.Exception
			UIUtil.ShowErrorMessage("F9KeyDownの処理でエラーが発生しました。", ex)
		End Try

	End Sub

	''' <summary>
	''' F10キーが押された時の処理
	''' </summary>
	''' <remarks></remarks>
	Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown

		Try
			'登録時に拡張プロパティがエラーを返していた時
			If Me.IsExtensionError Then
				Return
			End If
			'新完成見込が入力状態なら入力を決定する
			If Me.ActiveControl Is txtDateKansei Then
				' Validating is detached during the focus move, so txtProjectCode_Validating does
				' not run while the date input is being committed.
				RemoveHandler txtProjectCode.Validating, AddressOf txtProjectCode_Validating

				'フォーカスがTabの位置にある場合、入力を決定できないため
				'一旦フォーカスを他のコントロールに飛ばして決定する
				btnBaseAffirmation.Focus()

				AddHandler txtProjectCode.Validating, AddressOf txtProjectCode_Validating

			End If

			' ProjectToroku runs whether or not the date field was active.
			Call ProjectToroku()

		Catch ex As System.Exception
			UIUtil.ShowErrorMessage("F10KeyDownの処理でエラーが発生しました。", ex)
		End Try

	End Sub

	''' <summary>
	''' F12キーが押された時の処理
	''' </summary>
	''' <remarks></remarks>
	Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown

		Try
			' Close raises frmZaiPjInput_Closing, which can cancel it.
			Me.Close()
		Catch ex As System.Exception
			UIUtil.ShowErrorMessage("F12KeyDownの処理でエラーが発生しました。", ex)
		End Try

	End Sub

	''' <summary>
	''' SF2キーが押された時の処理
	''' </summary>
	''' <remarks></remarks>
	Private Sub uclBaseFunction_SF2KeyDown() Handles uclBaseFunction.SF2KeyDown

		Try
			' プロジェクトコードを１ページ分スクロールする
			uclBumonCode.PageScroll(True)
		Catch ex As System.Exception
			UIUtil.ShowErrorMessage("SF2KeyDownの処理でエラーが発生しました。", ex)
		End Try

	End Sub

	''' <summary>
	''' SF3キーが押された時の処理
	''' </summary>
	''' <remarks></remarks>
	Private Sub uclBaseFunction_SF3KeyDown() Handles uclBaseFunction.SF3KeyDown

		Try
			' プロジェクトコードを１ページ分スクロールする
			uclBumonCode.PageScroll(False)
		Catch ex As System.Exception
			UIUtil.ShowErrorMessage("SF3KeyDownの処理でエラーが発生しました。", ex)
		End Try

	End Sub

	''' <summary>
	''' SF6キーが押された時の処理
	''' </summary>
	''' <remarks></remarks>
	Private Sub uclBaseFunction_SF6KeyDown() Handles uclBaseFunction.SF6KeyDown
		Try
			' SF6 and SF7 page the list forward and back, as PageDown and PageUp do when the list
			' does not have focus.
			shtProjectList.Controller.PageScroll(True)

		Catch ex As System.Exception
			UIUtil.ShowErrorMessage("SF6KeyDownの処理でエラーが発生しました。", ex)
		End Try

	End Sub

	''' <summary>
	''' SF7キーが押された時の処理
	''' </summary>
	''' <remarks></remarks>
	Private Sub uclBaseFunction_SF7KeyDown() Handles uclBaseFunction.SF7KeyDown
		Try
			shtProjectList.Controller.PageScroll(False)

		Catch ex As System.Exception
			UIUtil.ShowErrorMessage("SF7KeyDownの処理でエラーが発生しました。", ex)
		End Try

	End Sub

	''' <summary>
	''' SF12キーが押された時の処理
	''' </summary>
	''' <remarks></remarks>
	Private Sub uclBaseFunction_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown

		Try
			' The whole set of forms is closed through FormController, not just this form.
			FormController.Instance.AllClose()
		Catch ex As System.Exception
			UIUtil.ShowErrorMessage("SF12KeyDownの処理でエラーが発生しました。", ex)
		End Try

	End Sub

	''' <summary>
	''' プロジェクト登録・訂正トランでキーが押された時の処理
	''' </summary>
	''' <param name="sender">イベントの送信元</param>
	''' <param name="e">プロジェクト登録・訂正トランのキー情報</param>
	''' <remarks></remarks>
	Private Sub frmZaiPjInput_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
		Try
			Dim activePosition As Position

			'一覧からフォーカスが抜けている場合
			If shtProjectList.Focused = False Then
				' While focus is outside the list, only PageDown and PageUp are handled, and they
				' page the list. The event is not marked handled, so the focused control also gets
				' the key.
				Select Case e.KeyCode
					Case Keys.PageDown
						shtProjectList.Controller.PageScroll(True)
					Case Keys.PageUp
						shtProjectList.Controller.PageScroll(False)
					Case Else
				End Select
				Return
			End If

			' 一覧がフォーカスを取っている場合
			Select Case e.KeyCode
				Case Keys.Enter
					'Enterの時はプロジェクトコードへフォーカスを移動
					txtProjectCode.Focus()
					txtProjectCode.SelectAll()
					e.Handled = True
				Case Keys.Tab
					' Shift+Tab moves one row up and Tab moves one row down, both in column 10. On
					' the first or last row the key is not marked handled, so normal Tab movement
					' leaves the list.
					If e.Shift Then
						activePosition = shtProjectList.ActivePosition
						If activePosition.Row > 0 Then
							shtProjectList.ActivePosition = New Position(10, shtProjectList.ActivePosition.Row - 1)
							e.Handled = True
						End If
					Else
						activePosition = shtProjectList.ActivePosition
						If activePosition.Row < shtProjectList.MaxRows - 1 Then
							shtProjectList.ActivePosition = New Position(10, shtProjectList.ActivePosition.Row + 1)
							e.Handled = True
						End If
					End If
			End Select
		Catch ex As System.Exception
			UIUtil.ShowErrorMessage("プロジェクト登録・訂正画面のKeyDownの処理でエラーが発生しました。", ex)
		End Try
	End Sub

	''' <summary>
	''' プロジェクト登録・訂正画面を終了する時の処理
	''' </summary>
	''' <param name="sender">送信元</param>
	''' <param name="e">イベントデータ</param>
	''' <remarks></remarks>
	Private Sub frmZaiPjInput_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
		Try
			'登録時に拡張プロパティがエラーを返していた時
			If Me.IsExtensionError Then
				' Closing is blocked while an extension-property error remains from the last save.
				e.Cancel = True
				Return
			End If
			Dim ResultFlg As Integer
			ResultFlg = Me.IsDataChenge()
			'データ変更されている場合
			If ResultFlg = 1 Then
				Select Case UIUtil.ShowMessage(UserContext, "Zai_Con_ClosingPreservationCheck")
					Case DialogResult.Yes
						Call ProjectToroku()
					Case DialogResult.Cancel
						e.Cancel = True
						Return
					Case Else
				End Select
			ElseIf ResultFlg = 9 Then
				' A return of 9 from IsDataChenge cancels the close with no prompt. Yes saves
				' first and No closes without saving.
				e.Cancel = True
				Return
			End If
			' WriteData(True) runs on every close that is not cancelled, including after the user
			' declines to save.
			Call WriteData(True)

		Catch ex As System.Exception
			UIUtil.ShowErrorMessage("プロジェクト登録・訂正画面を終了する時の処理でエラーが発生しました。", ex)
		End Try
	End Sub

	''' <summary>
	''' マウスホイールが転がされた時の処理
	''' </summary>
	''' <param name="m">Windows メッセージ</param>
	''' <remarks></remarks>
	Protected Overrides Sub WndProc(ByRef m As Message)

		Select Case m.Msg
			Case WM_MOUSEWHEEL
				' Wheel messages are dropped while the list has focus, because returning without
				' calling MyBase.WndProc keeps them from the base form.
				If shtProjectList.Focused Then
					Return
				End If
		End Select
		MyBase.WndProc(m)
	End Sub

#End Region

#Region "画面制御メソッド"

	''' <summary>
	''' フォーカスを持っていたコントロールの退避
	''' </summary>
	''' <param name="sender">宛先コントロール</param>
	''' <param name="e">イベントデータ</param>
	''' <remarks></remarks>
	Private Sub Controls_Leave(sender As Object, e As EventArgs)
		' BeforeObject holds the last control that lost focus. CType fails on a sender that is not
		' a Control.
		BeforeObject = CType(sender, Control)
	End Sub

	''' <summary>
	''' 変更意思格納場所およびGROUPボックスの説明の枠のポップアップ時設定処理
	''' </summary>
	Private Sub PopupLblToolTip(sender As Object, e As System.Windows.Forms.PopupEventArgs) Handles lblToolTip.Popup
		Try
			' The size is measured with the same 14-point font that DrawLblToolTip uses, so the
			' box fits the text it draws. Errors are ignored so the tooltip cannot raise one.
			Using font As New Font("ＭＳ ゴシック", 14)
				e.ToolTipSize = TextRenderer.MeasureText(lblToolTip.GetToolTip(e.AssociatedControl), font)
			End Using
		Catch ex As System.Exception

		End Try
	End Sub

	''' <summary>
	''' 変更意思格納場所およびGROUPボックスの説明の枠の描画時処理
	''' </summary>
	Private Sub DrawLblToolTip(sender As Object, e As System.Windows.Forms.DrawToolTipEventArgs) Handles lblToolTip.Draw
		Try
			'背景を描画
			e.DrawBackground()

			Using sf As New StringFormat()
				sf.Alignment = StringAlignment.Near
				sf.LineAlignment = StringAlignment.Near
				' With HotkeyPrefix None, an "&" in the tooltip text is drawn as it is and does
				' not become an underline. NoWrap keeps the lines as TextRenderer measured them.
				sf.HotkeyPrefix = Drawing.Text.HotkeyPrefix.None
				sf.FormatFlags = StringFormatFlags.NoWrap
				Using font As New Font("ＭＳ ゴシック", 14)
					'テキストを描画
					e.Graphics.DrawString(e.ToolTipText, font, SystemBrushes.ActiveCaptionText, e.Bounds, sf)
				End Using
			End Using
		Catch ex As System.Exception

		End Try
	End Sub

	''' <summary>
	''' 変更意思格納場所およびGROUPボックスの説明の枠クリック処理
	''' </summary>
	Private Sub picGenkaFurikaeChangeBan_Click(sender As Object, e As EventArgs) Handles picKanseiDateChangeBan.Click, picGenkaFurikaeChangeBan.Click

		Try
			'ツールチップを非表示にし、再度表示し、表示タイマーを再設定
			lblToolTip.Active = False
			lblToolTip.Active = True
			Dim Cont As Control = CType(sender, Control)
			' The tooltip opens at the clicked control's lower-right corner and lasts a tenth of
			' AutoPopDelay. For example, an AutoPopDelay of 5000 ms shows it for 500 ms.
			lblToolTip.Show(lblToolTip.GetToolTip(Cont), Cont, Cont.Width, Cont.Height, CInt(lblToolTip.AutoPopDelay / 10))
		Catch ex As System.Exception

		End Try

	End Sub

	''' <summary>
	''' 変更意思格納場所およびGROUPボックスの説明の枠からマウスが離れた時の処理
	''' </summary>
	Private Sub picGenkaFurikaeChangeBan_MouseLeave(sender As Object, e As EventArgs) Handles picKanseiDateChangeBan.MouseLeave, picGenkaFurikaeChangeBan.MouseLeave

		Try
			'ツールチップを非表示にし、再度有効にする
			lblToolTip.Active = False
			' Turning Active off hides any tooltip on screen, and turning it back on lets it
			' appear again the next time.
			lblToolTip.Active = True
		Catch ex As System.Exception

		End Try

	End Sub

	''' <summary>
	''' シートの初期化処理
	''' </summary>
	''' <remarks></remarks>
	Private Sub InitializeSheet()

		With Me.shtProjectList

			'キー優先順位をグリッドからシートにする
			.Controller.InitCell()
			' Both Tab settings are switched on, so Tab moves between cells inside the sheet.
			' frmZaiPjInput_KeyDown also turns Tab into row movement.
			.Controller.IsMoveOnTab = True
			.Controller.IsCellMoveOnTab = True

			'使用不可背景色を設定
			.DisabledBackColor = SystemColors.Control
			'行の高さを22ドットに
			.Rows.SetAllRowsHeight(22)

			'フォーカス背景色
			.FocusBackColor = Color.Empty

		End With

	End Sub

	''' <summary>
	''' 共通機能ボタンの初期化処理
	''' </summary>
	Private Sub InitializeFunctionButton()

		' F2(有)初期化
		Me.uclBaseFunction.F2Enabled = False
		Me.uclBaseFunction.F2KeyText = ""

		' F3(頭)初期化
		Me.uclBaseFunction.F3Enabled = False
		Me.uclBaseFunction.F3KeyText = ""

		' F4(隣)初期化
		Me.uclBaseFunction.F4Enabled = False
		Me.uclBaseFunction.F4KeyText = ""

		'事前設定マスタ処理まで、事前設定マスタ登録処理以降の月の場合には更新機能(F5,F6,F7,F8)不能
		If Me.IsPastNoEdit Then
			' F5(更新)初期化
			Me.uclBaseFunction.F5Enabled = False
			Me.uclBaseFunction.F5KeyText = ""

			' F6(追加)初期化
			Me.uclBaseFunction.F6Enabled = False
			Me.uclBaseFunction.F6KeyText = ""

			' F7(済)初期化
			Me.uclBaseFunction.F7Enabled = False
			Me.uclBaseFunction.F7KeyText = ""

			' F8(削除)初期化
			Me.uclBaseFunction.F8Enabled = False
			Me.uclBaseFunction.F8KeyText = ""
		Else
			' F5(更新)初期化
			Me.uclBaseFunction.F5Enabled = True
			Me.uclBaseFunction.F5KeyText = "ﾌﾟﾛｼﾞｪｸﾄｺｰﾄﾞ変更"

			' F6(追加)初期化
			Me.uclBaseFunction.F6Enabled = True
			Me.uclBaseFunction.F6KeyText = "追加"

			' F7(済)初期化
			Me.uclBaseFunction.F7Enabled = True
			Me.uclBaseFunction.F7KeyText = "訂正"

			' F8(削除)初期化
			Me.uclBaseFunction.F8Enabled = True
			Me.uclBaseFunction.F8KeyText = "削除"
		End If

		' F9(出力)初期化
		Me.uclBaseFunction.F9Enabled = True
		Me.uclBaseFunction.F9KeyText = "出力指示"

		' F10(計上)初期化
		Me.uclBaseFunction.F10Enabled = True
		Me.uclBaseFunction.F10KeyText = "確認"

		' F11初期化
		Me.uclBaseFunction.F11Enabled = False
		Me.uclBaseFunction.F11KeyText = ""

		' F12(終了)初期化
		Me.uclBaseFunction.F12Enabled = True
		Me.uclBaseFunction.F12KeyText = "終了"

		' SF1初期化
		Me.uclBaseFunction.SF1Enabled = False
		Me.uclBaseFunction.SF1KeyText = ""

		' SF2初期化
		Me.uclBaseFunction.SF2Enabled = False
		Me.uclBaseFunction.SF2KeyText = ""

		' SF3初期化
		Me.uclBaseFunction.SF3Enabled = False
		Me.uclBaseFunction.SF3KeyText = ""

		' SF4初期化
		Me.uclBaseFunction.SF4Enabled = False
		Me.uclBaseFunction.SF4KeyText = ""

		' SF5初期化
		Me.uclBaseFunction.SF5Enabled = False
		Me.uclBaseFunction.SF5KeyText = ""

		' SF6(部門）初期化
		Me.uclBaseFunction.SF6Enabled = True
		Me.uclBaseFunction.SF6KeyText = "明細前進"

		' SF7(完成物)初期化
		Me.uclBaseFunction.SF7Enabled = True
		Me.uclBaseFunction.SF7KeyText = "明細後退"

		' SF8(明細)初期化
		Me.uclBaseFunction.SF8Enabled = False
		Me.uclBaseFunction.SF8KeyText = ""
		' SF9(明細)初期化
		Me.uclBaseFunction.SF9Enabled = False
		Me.uclBaseFunction.SF9KeyText = ""

		' SF10(表示)初期化
		Me.uclBaseFunction.SF10Enabled = False
		Me.uclBaseFunction.SF10KeyText = ""

		' SF11(検索)初期化
		Me.uclBaseFunction.SF11Enabled = False
		Me.uclBaseFunction.SF11KeyText = ""

		' SF12(全終了)初期化
		Me.uclBaseFunction.SF12Enabled = True
		Me.uclBaseFunction.SF12KeyText = "全終了"

	End Sub

#End Region

End Class
