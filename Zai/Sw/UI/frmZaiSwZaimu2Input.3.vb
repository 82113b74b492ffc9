' Handles the menu commands, list-grid mouse and scroll events, month-selector changes and
' function keys of the journal-entry form. Menu commands either switch to another input style
' through CommonShiwakeInputChangeStyle or fill a holder object and hand it to
' FormController.OpenReplace. The list grid dgdShiwakeDenpyo and the scroll bar vsbDenpyoIchiran
' work as a pair: the scroll bar's value selects the entry shown in the input area, and clicks,
' the wheel and F6/F8/F9 all move through that value or ScrollDenpyo. Handlers share flags:
' isItemHelpMode is set by MouseHover and read by CellClick, KeepHighlighted is set by MouseDown
' and cleared by CellClick, and beforeKiKbn is carried between the two month-selector events.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Framework.UI.UIUtil
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Framework.UI.FormController
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheet
Imports GrapeCity.Win.ElTabelle

Partial Public Class frmZaiSwZaimu2Input
	Inherits frmZaiSwZaimu2InputBase

#Region " 非公開変数 "

#End Region

	''' <summary>
	''' メニューバー「帳簿入力（出納帳形式）」クリック時のイベントハンドラ
	''' </summary>
	''' <param name="sender">イベントの発生源</param>
	''' <param name="e">イベント引数</param>
	''' <remarks>
	''' </remarks>
	Private Sub frmZaiSwZaimu2Input_mnuSwSuitochoInputItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.mnuSwSuitochoInputItemClick
		Try
			' Switches to the cash-book input style; an exception is caught and shown as an error
			' dialog, so it never leaves the menu handler.
			CommonShiwakeInputChangeStyle(InputChangeStyle.frmZaiSwSuitochoInput, False, jigyoNendoData)
		Catch ex As Exception
			ShowErrorMessage("メニューバー「帳簿入力（出納帳形式）」クリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
		End Try
	End Sub

	''' <summary>
	''' メニューバー「複合伝票入力（振替伝票形式）」クリック時のイベントハンドラ
	''' </summary>
	''' <param name="sender">イベントの発生源</param>
	''' <param name="e">イベント引数</param>
	''' <remarks>
	''' </remarks>
	Private Sub frmZaiSwZaimu2Input_mnuSwFukugoInputItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.mnuSwFukugoInputItemClick
		Try
			' Same switch as the cash-book menu, but to the transfer-slip style.
			CommonShiwakeInputChangeStyle(InputChangeStyle.frmZaiSwFurikaeDenpyoInput, False, jigyoNendoData)
		Catch ex As Exception
			ShowErrorMessage("メニューバー「複合伝票入力（振替伝票形式）」クリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
		End Try

	End Sub

	''' <summary>
	''' メニューバー「入力項目選択」クリック時のイベントハンドラ
	''' </summary>
	''' <param name="sender">イベントの発生源</param>
	''' <param name="e">イベント引数</param>
	''' <remarks>
	''' </remarks>
	Private Sub frmZaiSwZaimu2Input_mnuInputItemSelectItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.mnuInputItemSelectItemClick
		Try
			' The stacker guide is closed before another form replaces this one.
			CloseShiwakeStackerGuide()

			' A new holder is built on every click, so the settings form gets only the current
			' InputSetteiData and nothing left from an earlier opening.
			m_holderInputSettei = New ZaiSwZaimu2InputSetteiHolder

			'入力項目選択フォームに現在の設定を引渡す
			m_holderInputSettei.ZaiInputSettei = Me.InputSetteiData

			'財務２入力設定を呼び出す
			Jalnorex.Ixvorio.Framework.UI.FormController.Instance.OpenReplace("frmZaiSwZaimu2InputSettei", Me, m_holderInputSettei)
		Catch ex As Exception
			ShowErrorMessage("メニューバー「入力項目選択」クリック時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
		End Try
	End Sub

	''' <summary>
	''' メニューバー「機能選択」クリック時のイベントハンドラ
	''' </summary>
	''' <param name="sender">イベントの発生源</param>
	''' <param name="e">イベント引数</param>
	''' <remarks>
	''' </remarks>
	Private Sub frmZaiSwZaimu2Input_mnuSwKinoSelectItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.mnuSwKinoSelectItemClick
		Try
			' The guide is closed first, then settings are saved from row 0 of M_ZaiBasicInfo.
			' That table must have at least one row, or the indexing throws and the
			' function-select form is never opened.
			CloseShiwakeStackerGuide()

			''機能選択フォーム起動前の情報を保持
			befShiwaRowKbn = Me.BasicInfoData.M_ZaiBasicInfo(0).ShiwakeRowKbn

			'残高ガイドを表示する設定になっているか
			If Me.BasicInfoData.M_ZaiBasicInfo(0).ZandakaDispKbn = True Then
				' The saved balance-guide flag reflects the screen, not just the setting. If the
				' setting is True but the guide was never created or is hidden, False is saved.
				' The setting is saved as is only when the guide is visible or the setting is
				' already False.
				If m_zandakaGuide Is Nothing OrElse m_zandakaGuide.ZandakaGuideVisible = False Then
					befZandakaDispKbn = False
				Else
					befZandakaDispKbn = Me.BasicInfoData.M_ZaiBasicInfo(0).ZandakaDispKbn
				End If
			Else
				befZandakaDispKbn = Me.BasicInfoData.M_ZaiBasicInfo(0).ZandakaDispKbn
			End If

			' Along with the position values, the font flag below is inverted:
			' ZandakaKamokuNaibuID5 equal to 1 saves False, and any other value saves True.
			befZandakaDispPosition = Me.BasicInfoData.M_ZaiBasicInfo(0).ZandakaDispPosition
			befZandakaDispEmbedPosition = Me.BasicInfoData.M_ZaiBasicInfo(0).ZandakaDispEmbedPosition
			befShiwakeSortNumber = Me.BasicInfoData.M_ZaiBasicInfo(0).ShiwakeSortNumber

			'ONの時に拡大、OFFの時に等倍表示
			befZandakaDispOptimumFont = If(Me.BasicInfoData.M_ZaiBasicInfo(0).ZandakaKamokuNaibuID5 = 1, False, True)

			'機能選択を呼び出す
			m_holderKinoSelect = New ZaiSwKinoSelectHolder

			'機能選択を呼び出し元から呼ばれる形で表示します。
			m_holderKinoSelect.InputWindowKbn = 0
			' Client info, basic settings and balance-popup data come from this form's current
			' properties, so the function-select form starts from the same data this form uses.
			m_holderKinoSelect.CmmKomonsakiInfo = Me.KomonsakiInfoData
			m_holderKinoSelect.ZaiBasicInfo = Me.BasicInfoData
			m_holderKinoSelect.ZandakaPopupData = Me.ZandakaPopupData

			'機能選択フォームへの引き渡しデータとして情報を含めない
			m_holderKinoSelect.HasUpdateData = False

			'機能選択フォームに拡大表示区分を渡す
			m_holderKinoSelect.FormExpansionType = Me.FormExpansionType

			Jalnorex.Ixvorio.Framework.UI.FormController.Instance.OpenReplace("frmZaiSwKinoSelect", Me, m_holderKinoSelect)
		Catch ex As Exception
			ShowErrorMessage("メニューバー「機能選択」クリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
		End Try
	End Sub

	''' <summary>
	''' スプリッターが動かされた時に呼ばれる
	''' </summary>
	''' <param name="sender">イベント発生源</param>
	''' <param name="e">e</param>
	''' <remarks>
	''' </remarks>
	Private Sub splBaseImplantGuide_SplitterMoved(ByVal sender As System.Object, ByVal e As System.Windows.Forms.SplitterEventArgs) Handles splBaseImplantGuide.SplitterMoved
		Try
			' Redraw is off while the list is rebound for the new splitter position and back on
			' afterwards. Because ValueChanged returns early while Redraw is False, scroll changes
			' during the rebind are ignored.
			dgdShiwakeDenpyo.Redraw = False
			ReBindShiwakeDenpyo(True)
			dgdShiwakeDenpyo.Redraw = True
		Catch ex As Exception
			ShowErrorMessage("スプリッターを動かした時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
		End Try
	End Sub

	''' <summary>
	''' スクロールバーの値が変わった時
	''' </summary>
	''' <param name="sender">イベント発生源</param>
	''' <param name="e">e</param>
	''' <remarks>
	''' </remarks>
	Private Sub vsbDenpyoIchiran_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
		Try

			'Designモードの時は何もしない。
			If Me.DesignMode Then Exit Sub

			'マルチロー表示として呼ばれている時には何もしない。
			If m_mRowSheetSizeChanged Then Exit Sub

			' The splitter and F5 handlers set Redraw to False around their rebinds, so value
			' changes raised during those rebinds end here.
			If Not dgdShiwakeDenpyo.Redraw Then Exit Sub
			' When isAddAffirmation is not set, focus is taken off an implant guide and
			' InitJishoInyo runs. The flag is reset to False on every pass, so it suppresses that
			' step for one scroll only.
			If Not Me.isAddAffirmation Then
				If Me.ActiveControl Is Nothing = False Then
					If Me.ActiveControl.GetType Is GetType(ZaiFwImplantGuideTannitsuJisho) OrElse _
						Me.ActiveControl.GetType Is GetType(ZaiFwImplantGuideShiwakeStacker) Then
						MyBase.SelectFirstInputControl()
					End If
				End If
				InitJishoInyo()
			End If
			Me.isAddAffirmation = False

			' sender must be a JalnorexScrollBar, because DirectCast throws for any other type.
			ShowInputAreaByIndex(DirectCast(sender, JalnorexScrollBar).Value)

			' The input area is first set to the entry at the scroll value. Only then is the list
			' rebound and the SF5 caption refreshed for that entry.
			ReBindShiwakeDenpyo()

			SetFunctionSF5Key(sender)

			' While the summary editor has focus, the SF9 caption is cleared.
			If TypeOf Me.ActiveControl Is ZaiFwSwTekiyoTextEditor Then
				SetFunction(frmZaiSwShiwakeInputBase.FunctionType.SF9Key, "")
			End If

		Catch ex As Exception
			ShowErrorMessage("仕訳伝票一覧スクロール時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
		End Try
	End Sub

	''' <summary>
	''' 行や列にクリックした時
	''' </summary>
	''' <param name="sender">イベント発生源</param>
	''' <param name="e">e</param>
	''' <remarks>
	''' </remarks>
	Private Sub dgdShiwakeDenpyo_CellClick(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.MClickEventArgs) Handles dgdShiwakeDenpyo.CellClick
		Try

			' isItemHelpMode is set by MouseHover when item help is active, so a click in that
			' state is not treated as a selection.
			If isItemHelpMode Then Exit Sub

			' Shift and Ctrl clicks are left to the grid itself and do not move the shown entry.
			If (ModifierKeys And Keys.Shift) = Keys.Shift OrElse (ModifierKeys And Keys.Control) = Keys.Control Then
				Exit Sub
			End If

			' The active row is converted to an entry index using the scroll value and the number
			' of displayed rows. Example: value 50, 10 rows, active MRow 7 gives 50-(10-7)=47, so
			' ScrollDenpyo(47) runs. Value 2, 10 rows, MRow 3 gives -5, so no scroll happens and
			' only the highlight is cleared.
			Dim diffRow As Integer = vsbDenpyoIchiran.Value - (GetDispRowCount() - dgdShiwakeDenpyo.ActivePosition.MRow)

			If diffRow >= 0 Then

				ScrollDenpyo(diffRow)

			Else
				'解除しないと色が残る
				Me.dgdShiwakeDenpyo.KeepHighlighted = False
			End If

			' Focus goes back to the first input control in both branches.
			Me.SelectFirstInputControl()

		Catch ex As Exception
			ShowErrorMessage("仕訳伝票一覧をクリックした時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
		End Try
	End Sub

	Private Sub dgdShiwakeDenpyo_MouseDown(sender As Object, e As Windows.Forms.MouseEventArgs) Handles dgdShiwakeDenpyo.MouseDown
		Try

			' KeepHighlighted is set at the end of this handler and cleared in CellClick's
			' negative-index branch. While it stays set, further presses return here without
			' touching the grid.
			If Me.dgdShiwakeDenpyo.KeepHighlighted Then
				Exit Sub
			End If

			' The view mode and active cell change with redraw off. The active cell moves only
			' when HitTest reports the Cell area, so a press on a header or empty space keeps the
			' old position but still sets KeepHighlighted.
			Me.dgdShiwakeDenpyo.ViewMode = MViewMode.OnlyCurrentRows
			Me.dgdShiwakeDenpyo.Redraw = False
			Dim mRng = New MRange()
			If (Me.dgdShiwakeDenpyo.HitTest(e.Location, mRng) = SheetArea.Cell) Then
				Me.dgdShiwakeDenpyo.ActivePosition = mRng.TopLeftPosition
			End If
			Me.dgdShiwakeDenpyo.KeepHighlighted = True
			Me.dgdShiwakeDenpyo.Redraw = True

		Catch ex As Exception
			ShowErrorMessage("仕訳伝票一覧をクリックした時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
		End Try
	End Sub

	Private Sub dgdShiwakeDenpyo_MouseHover(sender As Object, e As EventArgs) Handles dgdShiwakeDenpyo.MouseHover
		Try

			'項目ヘルプ状態か？
			If HelpController.Instance.IsItemHelp Then
				isItemHelpMode = True
				Exit Sub
			End If

			isItemHelpMode = False

		Catch ex As Exception
			ShowErrorMessage("仕訳伝票一覧にマウスが当たった時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
		End Try
	End Sub

	Private Sub dgdShiwakeDenpyo_MouseLeave(sender As Object, e As EventArgs) Handles dgdShiwakeDenpyo.MouseLeave
		Try

			isItemHelpMode = False
		Catch ex As Exception
			ShowErrorMessage("仕訳伝票一覧からマウスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
		End Try
	End Sub

	''' <summary>
	''' ホイールが廻った時
	''' </summary>
	''' <param name="sender">イベント発生源</param>
	''' <param name="e">e</param>
	''' <remarks>
	''' </remarks>
	Private Sub frmZaiSwZaimu2Input_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel
		Try

			' Wheel input is handled only while this form is the active form. When the image panel
			' is visible and under the pointer, the wheel is left to that panel.
			If System.Windows.Forms.Form.ActiveForm IsNot Me Then
				Return
			End If

			'画像表示領域が表示中か
			If Me.pnlImage.Visible AndAlso UIUtil.IsMouseOnControl(Me.pnlImage) Then
				Return
			End If

			'オプションライセンスが無い時は何もしない
			If Not IsOptionLicence("VerR07") Then
				Return
			End If

			'仕訳一覧にマウスが当たっている時
			If UIUtil.IsMouseOnControl(dgdShiwakeDenpyo) Then

				'コントロールキーを押してるか
				If (ModifierKeys And Keys.Control) <> Keys.Control Then
					Exit Sub
				End If

				'ページを下げた時にページの仕訳の最後がアクティブになる、つまり行移動したみたいになっている。
				'上げた時はスクロールバーの値に-(ページ行数-行移動)が設定される。（行移動しない様なイメージ）なぜだか。
				Dim modeRowCount As Integer = SystemInformation.MouseWheelScrollLines '１回転で何おり移動するか
				' MouseWheelScrollLines can be 0 or negative. In that case the step becomes the
				' span of visible grid rows, at least 1. Example: TopLeft MRow 3 and BottomRight
				' MRow 12 give a step of 9.
				If modeRowCount < 1 Then
					modeRowCount = dgdShiwakeDenpyo.BottomRight.MRow - dgdShiwakeDenpyo.TopLeft.MRow
					If modeRowCount < 1 Then modeRowCount = 1
				End If

				' A positive Delta moves up and a negative Delta moves down. Both are clamped.
				' Example: value 4, step 3, Minimum 0 gives 1; value 2 gives Minimum 0.
				If e.Delta > 0 Then 'プラスの時は上に行く
					If vsbDenpyoIchiran.Value - modeRowCount >= vsbDenpyoIchiran.Minimum Then
						vsbDenpyoIchiran.Value = vsbDenpyoIchiran.Value - modeRowCount
					Else
						vsbDenpyoIchiran.Value = vsbDenpyoIchiran.Minimum
					End If
				Else
					If vsbDenpyoIchiran.Value + modeRowCount <= vsbDenpyoIchiran.Maximum Then
						vsbDenpyoIchiran.Value = vsbDenpyoIchiran.Value + modeRowCount
					Else
						vsbDenpyoIchiran.Value = vsbDenpyoIchiran.Maximum
					End If
				End If

				'これをしないと選択モードのカーソルが残ってしまう
				vsbDenpyoIchiran.Refresh()

			ElseIf CurrentImplantGuide IsNot Nothing AndAlso UIUtil.IsMouseOnControl(CurrentImplantGuide) Then
				' Over the current implant guide, the wheel pages the guide instead of the list:
				' PageScroll(True, True) for down and PageScroll(False, True) for up.
				If e.Delta > 0 Then
					CurrentImplantGuide.PageScroll(False, True)
				Else
					CurrentImplantGuide.PageScroll(True, True)
				End If

			End If
		Catch ex As Exception
			ShowErrorMessage("仕訳伝票一覧スクロール時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
		End Try
	End Sub

	''' <summary>
	''' 月次区分切り替え時に呼ばれる。
	''' </summary>
	''' <param name="sender">イベント発生元</param>
	''' <param name="e">e</param>
	''' <remarks>選択済月次を取り込み直して画面の表示を更新する</remarks>
	Private Sub GetsujiSelector1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GetsujiSelector1.SelectedIndexChanged
		Try
			' Choosing the annual item records the current KiKbn in beforeKiKbn. MouseUp compares
			' that value with the period after the change.
			If GetsujiSelector1.ComboSelectItem.Equals(ShoritsukiKbnStringNenji) Then
				beforeKiKbn = KiKbn
			End If

			RefreshForm()
			InitZandakaGuide(True)
		Catch ex As Exception
			ShowErrorMessage("月次区分切替時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
		End Try
	End Sub

	''' <summary>
	''' 処理対象月次が変更された時の処理
	''' </summary>
	Private Sub GetsujiSelector1_MouseUp(sender As Object, e As EventArgs) Handles GetsujiSelector1.MouseUp
		Try
			' Data is written only on a move from Zenki to Kouki, and before RefreshForm reloads
			' the screen. beforeKiKbn is then updated, so another MouseUp with no period change
			' does not write again.
			If (beforeKiKbn = KiKbn.Zenki AndAlso KiKbn = KiKbn.Kouki) Then WriteDB()
			beforeKiKbn = KiKbn

			RefreshForm()
			' ValidDate is taken from the selector after the refresh. Tax-rate data and the
			' balance guide are updated from it in that order.
			ValidDate = GetGetsujiSelectorToDate()
			UpdateZeiritsuData()
			InitZandakaGuide(True)

		Catch ex As Exception
			ShowErrorMessage("処理対象月次切替時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
		End Try
	End Sub

	''' <summary>
	''' F5キーが押された時に呼ばれる。削除ボタンのインターフェースに近い動作を行う。
	''' </summary>
	Private Sub frmZaiSwZaimu2Input_F5KeyDown() Handles Me.F5KeyDown
		Try

			If Not uclBaseFunction.F5Enabled Then Exit Sub
			' The two lock checks run only when IsKakuteiGappiDBLess returns False. If
			' GetUseOtherUserFlg(-1) or GetChangeUnFixLock(0) returns True, the handler ends
			' silently with no delete or restore.
			If CurrentShiwakeDenpyo Is Nothing Then Exit Sub

			'確定額更新無しの仕訳かを判定する。
			Dim kakuteiZougenMae As Boolean = TsukisuCalcGW.IsKakuteiGappiDBLess(UserContext, KiKbn, _
				CurrentShiwakeDenpyo.DenpyoMonth, CurrentShiwakeDenpyo.DenpyoDay, ShiwakeInputStartMonth, ShiwakeKakuteiTsukiData)

			'確定額の増減前の月次処理か？
			If kakuteiZougenMae = False Then
				'他端末で入力中でないか？
				If GetUseOtherUserFlg(-1) Then
					Exit Sub
				End If

				'未確定月以降締めてあり、自分が解除済の端末である時は該当端末ではないので不可
				If GetChangeUnFixLock(0) Then
					Exit Sub
				End If
			End If

			' ifZenkaiNyuryok starts as the opposite of the receipt-image state. After a delete it
			' is forced to True when DelDenpyoDispKbn is False. The restore path passes the
			' starting value unchanged.
			Dim ifZenkaiNyuryok As Boolean = Not Me.IsShownReceiptImage
			' DeleteKbn chooses the action: False asks to delete the entry and True asks to
			' restore it. Declining the confirmation changes nothing.
			If CurrentShiwakeDenpyo.DeleteKbn = False Then

				If ShowMessage(UserContext, "Zai_Con_Delete", "", "", "", "", "", "") = System.Windows.Forms.DialogResult.Yes Then
					Me.dgdShiwakeDenpyo.Redraw = False
					' AcceptChanges commits the pending row changes in C_ZaiTannitsuInfo before
					' the list is rebound from the data.
					DeleteShiwakeDenpyo(Nothing)
					ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.AcceptChanges()
					ReBindShiwakeDenpyo()
					Me.dgdShiwakeDenpyo.Redraw = True

					If BasicInfoData.M_ZaiBasicInfo(0).DelDenpyoDispKbn = False Then ifZenkaiNyuryok = True
					ShowInputAreaByIndex(CurrentDenpyoIndex, Nothing, ifZenkaiNyuryok)
				End If

			ElseIf CurrentShiwakeDenpyo.DeleteKbn = True Then

				If ShowMessage(UserContext, "Zai_Con_DeleteDenpyoBack", "", "", "", "", "", "") = System.Windows.Forms.DialogResult.Yes Then
					Me.dgdShiwakeDenpyo.Redraw = False
					RecoveryShiwakeDenpyo(Nothing)
					ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.AcceptChanges()
					ReBindShiwakeDenpyo()
					Me.dgdShiwakeDenpyo.Redraw = True
					ShowInputAreaByIndex(CurrentDenpyoIndex, Nothing, ifZenkaiNyuryok)
				End If

			End If

		Catch ex As Exception
			ShowErrorMessage("F5:削除が押下された時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
		End Try
	End Sub

	''' <summary>
	''' F6キーが押された時に呼ばれる。追加ボタンのインターフェースに近い動作を行う。
	''' </summary>
	Private Sub frmZaiSwZaimu2Input_F6KeyDown() Handles Me.F6KeyDown
		Try

			If Not uclBaseFunction.F6Enabled Then Exit Sub

			' ShiwakeDataView.Count is one past the last entry index. Example: with 20 entries the
			' index is 20, while the last entry is at 19.
			ScrollDenpyo(Me.ShiwakeDataView.Count)

			'固定項目の解除
			If FixKomokuKbn Then
				ReleaseFixKomoku()
			End If

			SelectFirstInputControl()

		Catch ex As Exception
			ShowErrorMessage("F6:追加が押下された時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
		End Try
	End Sub

	''' <summary>
	''' F8キーが押された時に呼ばれる。前仕訳タブのインターフェースに近い動作を行う。
	''' </summary>
	Private Sub frmZaiSwZaimu2Input_F8KeyDown() Handles Me.F8KeyDown
		Try

			If Not uclBaseFunction.F8Enabled Then Exit Sub

			' In continuous-search mode F8 goes to the previous match instead of the previous
			' entry.
			If Me.IsRenzokuSearch = True Then
				Call RenzokuSearchNext(False)
			Else
				' At index 0 there is no earlier entry, so an information panel is shown and
				' nothing scrolls.
				If Me.CurrentDenpyoIndex > 0 Then
					'指導ガイドをオフにする
					If Me.ActiveControl.GetType Is GetType(ZaiFwImplantGuideTannitsuJisho) OrElse _
					 Me.ActiveControl.GetType Is GetType(ZaiFwImplantGuideShiwakeStacker) Then
						MyBase.SelectFirstInputControl()
					End If

					Me.ScrollDenpyo(vsbDenpyoIchiran.Value() - 1)
				Else
					ShowInfoPanel("≪先頭の仕訳です≫", 5, False, True)
				End If
			End If

		Catch ex As Exception
			ShowErrorMessage("F8押下時の処理で例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
		End Try
	End Sub

	''' <summary>
	''' F9キーが押された時に呼ばれる。次仕訳タブのインターフェースに近い動作を行う。
	''' </summary>
	Private Sub frmZaiSwZaimu2Input_F9KeyDown() Handles Me.F9KeyDown
		Try

			If Not uclBaseFunction.F9Enabled Then Exit Sub

			If Me.IsRenzokuSearch = True Then
				Call RenzokuSearchNext(True)
			Else
				'指導ガイドをオフにする
				If Me.ActiveControl.GetType Is GetType(ZaiFwImplantGuideTannitsuJisho) OrElse _
						Me.ActiveControl.GetType Is GetType(ZaiFwImplantGuideShiwakeStacker) Then
					MyBase.SelectFirstInputControl()
				End If

				' The upper bound is Count-1, so F9 on the last entry does nothing and, unlike F8,
				' shows no message.
				If Me.CurrentDenpyoIndex < Me.ShiwakeDataView.Count - 1 Then
					Me.ScrollDenpyo(vsbDenpyoIchiran.Value() + 1)
				End If
			End If

		Catch ex As Exception
			ShowErrorMessage("F9押下時の処理で例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
		End Try
	End Sub

	''' <summary>
	''' SF4キーが押された時に呼ばれる。機能一覧メニューのインターフェースに近い動作を行う。
	''' </summary>
	Private Sub frmZaiSwZaimu2Input_SF4KeyDown() Handles Me.SF4KeyDown
		Try

			If Not uclBaseFunction.SF4Enabled Then Exit Sub
			ShowKinoListMenu()

		Catch ex As Exception
			ShowErrorMessage("SF4:機能一覧メニューが押下された時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
		End Try
	End Sub

	''' <summary>
	''' SF5キーが押された時に呼ばれる。固定コピーのインターフェースに近い動作を行う。
	''' </summary>
	Private Sub frmZaiSwZaimu2Input_SF5KeyDown() Handles Me.SF5KeyDown
		Try

			If Not uclBaseFunction.SF5Enabled Then Exit Sub

			' The active control's input setting is toggled between "1" and "0", and the SF5
			' caption is updated to match. Only switching to "1" sets the forward-tab flags and
			' runs the fixed copy; the summary control uses the skip variant.
			If GetInputSettei(Me.ActiveControl).Equals("1") Then

				SetInputSettei(Me.ActiveControl, "0")
				'固定コピー解除をチェック済みにする
				SetFunction(frmZaiSwShiwakeInputBase.FunctionType.SF5Key, SF5KeyDispFixCopy)

			Else

				SetInputSettei(Me.ActiveControl, "1")
				'固定コピー解除をチェック済みから標準へ
				SetFunction(frmZaiSwShiwakeInputBase.FunctionType.SF5Key, SF5KeyDispRelease)

				Me.isForwardTabMove = True
				Me.isForwardTabMoveByEnter = True

				If Me.ActiveControl Is Me.uclTekiyo Then
					ExecKoteiCopySkip(Me.ActiveControl)
				Else
					ExecKoteiCopy(Me.ActiveControl)
				End If

			End If

			'フォームが閉じられる時に、入力項目設定を更新する
			Me.IsUpdateInputSettei = True

		Catch ex As Exception
			ShowErrorMessage("SF5:固定コピーが押下された時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
		End Try
	End Sub

	''' <summary>
	''' SF8キーが押された時に呼ばれる。挿入のインターフェースに近い動作を行う。
	''' </summary>
	Private Sub frmZaiSwZaimu2Input_SF8KeyDown() Handles Me.SF8KeyDown
		Try

			If Not uclBaseFunction.SF8Enabled Then Exit Sub

			'最後に追加した仕訳でおこなわれる動作を行う。
			ShowInputAreaByIndex(CurrentDenpyoIndex, True)

			'固定項目の解除
			If FixKomokuKbn Then
				ReleaseFixKomoku()
			End If

			' F6 and F8/F9 share this order: the current index is shown again, fixed items are
			' released, and then focus moves to the first input.
			SelectFirstInputControl()

		Catch ex As Exception
			ShowErrorMessage("SF8:挿入が押下された時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
		End Try
	End Sub

	''' <summary>
	''' SF12キーが押された時に呼ばれる。全終了ボタンのインターフェースに近い動作を行う。
	''' </summary>
	Private Sub frmZaiSwZaimu2Input_SF12KeyDown() Handles Me.SF12KeyDown
		Try

			If Not uclBaseFunction.SF12Enabled Then Exit Sub

			' AllClose is called on the shared FormController, so every form it manages is closed,
			' not just this one.
			FormController.Instance.AllClose()

		Catch ex As Exception
			ShowErrorMessage("SF12:全終了実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
		End Try
	End Sub

End Class
