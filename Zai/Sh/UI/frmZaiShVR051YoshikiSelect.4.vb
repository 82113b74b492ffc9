' Lets the user pick a consumption-tax return form kind ("0" to "6") in a combo and rearranges the
' rest of the dialog to match. ShowShinkokushoYoshikiOption hides every option group and restores
' the captured layout. It then shows the groups for the chosen kind, calling ShowFuhyoYoshikiPanel
' for the schedule captions and SetVisibleEnableKeigenTokureiSelect for the relief options. For
' kinds "5" and "6" it then moves controls down and enlarges the outer group. ValidateForm runs
' checks only for kinds "4" to "6". SaveData writes every choice into the first row of T_ShzBase
' and caches the saved kind values in the m_ fields.
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports Jalnorex.Ixvorio.Zai.Sh.UI.ServiceGateway
Imports GrapeCity.Win.Input
Imports Infragistics.Win.UltraWinEditors


Partial Public Class frmZaiShVR051YoshikiSelect
	Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

	''' <summary>
	''' 軽減特例5-1,5-2,5-3のラジオボタンの表示・非表示をセットする.
	''' </summary>
	Private Sub SetVisibleEnableKeigenTokureiSelect()
		'申告書様式区分がR2-4月税率改正以降以降の場合

		Dim CboShinkokushoYosikiKubun As String() = New String() {"4", "5", "6"}
		' GetSelectedShinkokushoYosikiKubunValue returns an empty string when nothing is selected,
		' and that is not in the list. For kinds "0" to "3" the method also returns here, so the
		' relief group keeps the hidden state set by ShowShinkokushoYoshikiOption.
		If Not CboShinkokushoYosikiKubun.Contains(GetSelectedShinkokushoYosikiKubunValue()) Then
			'R2-4月税率改正以降以降でない場合、処理終了
			Return
		End If

		'2割特例の適応状況に応じた表示制御を行う
		Dim isNiwaritokurei As Boolean = DirectCast(Me.chkNiwaritokureiKbn, UltraCheckEditor).Checked

		'<<軽減特例の表示項目>>
		'（インボイス制度発足（R5.10）後の表示項目）
		'免税事業者で、２割特例を適用する場合にそれぞれを選択
		'2割特例の設定がある時
		Dim VisibleKeigen5_1_2KbnGroup As Boolean = True '5-1,5-2区分
		' This flag disables the 5-2 row (its label and both options) further down, not the 5-3
		' row. Only the non-ippan branch clears it, and only when the fiscal year starts before
		' the later cutoff.
		Dim VisibleKeigen5_3KbnGroup As Boolean = True '5_2区分のコントロール使用可能
		Dim EnabledKeigen5_3Kbn As Boolean = True '5_3区分のコントロール使用可能

		' For either taxation kind, a fiscal year starting on or after the later cutoff hides the
		' whole group. For ippan, a start before the earlier cutoff leaves every row usable.
		' Example: a non-ippan client whose year starts before the later cutoff, with kind "5",
		' sees the group with the 5-2 and 5-3 rows disabled and reset, so only 5-1 can be chosen.
		If Jalnorex.Ixvorio.Zai.Sh.Data.ZaiShConst.KomonsakiKazeiKubun.IsIppanKazei(Me.KazeiKubun) Then
			If (DateValue("2023/10/01")) <= Me.UserContext.Komonsaki.FromJigyoNendo Then
				VisibleKeigen5_1_2KbnGroup = False
			ElseIf (DateValue("2020/10/01")) <= Me.UserContext.Komonsaki.FromJigyoNendo Then
				If "6" = Me.GetSelectedShinkokushoYosikiKubunValue() Then
					' With kind "6" and the two-tenths relief checked, the relief group is hidden
					' entirely, so none of the three relief flags can be saved as True.
					If isNiwaritokurei Then
						VisibleKeigen5_1_2KbnGroup = False
					End If
				End If
				EnabledKeigen5_3Kbn = False
			End If
		Else
			If (DateValue("2023/10/01")) <= Me.UserContext.Komonsaki.FromJigyoNendo Then
				VisibleKeigen5_1_2KbnGroup = False
			Else
				If "6" = Me.GetSelectedShinkokushoYosikiKubunValue() Then
					If isNiwaritokurei Then
						VisibleKeigen5_1_2KbnGroup = False
					End If
				End If
				VisibleKeigen5_3KbnGroup = False
				EnabledKeigen5_3Kbn = False
			End If
		End If

		'表示区分の設定
		Me.gpbKeigenTokureiSelect.Visible = VisibleKeigen5_1_2KbnGroup

		'不表示の場合
		'全てのコントロールのチェックを解除する
		If Not VisibleKeigen5_1_2KbnGroup Then
			' Forcing every "0" option means SaveData stores False for all three relief flags
			' while the group is hidden. IsValidKazeiKikanUriage then skips its sales check.
			DirectCast(Me.optKeigenTokurei5_1kbn0, RadioButton).Checked = True
			DirectCast(Me.optKeigenTokurei5_2Kbn0, RadioButton).Checked = True
			DirectCast(Me.optKeigenTokurei5_3Kbn0, RadioButton).Checked = True
		Else
			If Not VisibleKeigen5_3KbnGroup Then
				Me.lblKeigenTokurei5_2Kbn.Enabled = False
				Me.optKeigenTokurei5_2Kbn0.Enabled = False
				Me.optKeigenTokurei5_2Kbn1.Enabled = False
				' Resetting to option 0 stops a disabled row from carrying an earlier choice of 1
				' into SaveData or into the sales check.
				DirectCast(Me.optKeigenTokurei5_2Kbn0, RadioButton).Checked = True
			End If
			If Not EnabledKeigen5_3Kbn Then
				Me.lblKeigenTokurei5_3Kbn.Enabled = False
				Me.optKeigenTokurei5_3Kbn0.Enabled = False
				Me.optKeigenTokurei5_3Kbn1.Enabled = False
				DirectCast(Me.optKeigenTokurei5_3Kbn0, RadioButton).Checked = True
			End If
		End If
	End Sub

	''' <summary>
	''' 入力内容を保存する.
	''' </summary>
	Private Sub SaveData()
		' Rows(0) assumes the base table already holds a row and throws if it is empty.
		Dim ShzBaseRow As DataRow = Me.ShzBaseData.Tables("T_ShzBase").Rows(0)

		'消費税・地方消費税申告書／様式区分の取得
		ShzBaseRow("ShinkokushoYoshikiKbn") = GetSelectedShinkokushoYosikiKubunValue()

		'不表様式区分の取得
		If pnlFuhyoYoshiki.Visible Then
			' When the panel is hidden (kinds "0" and "4" never show it), "1" is stored whatever
			' option was last checked.
			ShzBaseRow("FuhyoYoshikiKbn") = If(optFuhyoYoshikiKbn1.Checked, "1", "0")
		Else
			ShzBaseRow("FuhyoYoshikiKbn") = "1"
		End If

		'１２.２割特例を適用する/しないを選択してください。
		ShzBaseRow("NiwaritokureiKbn") = DirectCast(chkNiwaritokureiKbn, UltraCheckEditor).Checked

		'特定課税仕入区分の取得
		ShzBaseRow("TokuKazeiShiireKbn") = optTokuKazeiShiireKbn1.Checked

		'還付様式区分の取得
		ShzBaseRow("KanpuYoshikiKbn") = If(optKanpuYoshikiKbn1.Checked, "1", "0")

		'軽減特例5-1関連区分
		ShzBaseRow("KeigenTokurei5_1Kbn") = optKeigenTokurei5_1kbn1.Checked
		' The relief flags are read whether or not their rows are enabled. Disabled or hidden rows
		' were forced to option 0, so they store False.
		ShzBaseRow("KeigenTokurei5_2Kbn") = optKeigenTokurei5_2Kbn1.Checked
		ShzBaseRow("KeigenTokurei5_3Kbn") = optKeigenTokurei5_3Kbn1.Checked

		'選択した申告書様式区分・不表様式区分を保持する
		m_ShinkokushoYoshikiKbn = NullReplace.NStr(ShzBaseRow("ShinkokushoYoshikiKbn"))
		' The cached values are read back from the row after it is written, so they match exactly
		' what was saved.
		m_FuhyoYoshikiKbn = NullReplace.NStr(ShzBaseRow("FuhyoYoshikiKbn"))

	End Sub


	''' <summary>
	''' 選択されている申告書様式区分を返す.
	''' </summary>
	''' <returns></returns>
	Private Function GetSelectedShinkokushoYosikiKubunValue() As String
		' The empty-string default stands for no selection. It matches no Case in
		' ShowShinkokushoYoshikiOption and fails the kind checks in
		' SetVisibleEnableKeigenTokureiSelect and ValidateForm.
		Dim value As String = String.Empty
		With DirectCast(Me.cboShinkokushoYoshikiKbn, Combo)
			If .SelectedIndex <> -1 Then
				' The kind code is the list item's Value, not its display text, so reordering or
				' relabelling the items does not change the saved codes.
				value = DirectCast(.SelectedItem, GrapeCity.Win.Input.ListItemBase).Value.ToString()
			End If
		End With
		Return value
	End Function

	''' <summary>
	''' コントロールの元のサイズ・位置を保持する
	''' </summary>
	Private Sub BackupDesionShinkokushoOption()
		' ResetDesignShinkokushoOption restores exactly these values, and the kind "5" and "6"
		' layout shifts are added on top of them. This must therefore run while the controls are
		' still at their designer layout, before the first option change.
		Me.OriginalSizeShinkokushoFuhyoYoshikiSelect = New Size(Me.gpbShinkokushoFuhyoYoshikiSelect.Size.Width, Me.gpbShinkokushoFuhyoYoshikiSelect.Size.Height)
		Me.OriginalLocationKeigenTokureiSelect = New Point(Me.gpbKeigenTokureiSelect.Location.X, Me.gpbKeigenTokureiSelect.Location.Y)
		Me.OriginalLocationpnlFuhyoYoshiki = New Point(Me.pnlFuhyoYoshiki.Location.X, Me.pnlFuhyoYoshiki.Location.Y)
	End Sub

	''' <summary>
	''' コントロールのサイズ・位置を元に戻す
	''' </summary>
	Private Sub ResetDesignShinkokushoOption()
		' Restoring first keeps the offsets from piling up. Without it, choosing kind "5" twice
		' would enlarge the outer group twice.
		Me.gpbShinkokushoFuhyoYoshikiSelect.Size = New Size(Me.OriginalSizeShinkokushoFuhyoYoshikiSelect.Width, Me.OriginalSizeShinkokushoFuhyoYoshikiSelect.Height)
		Me.gpbKeigenTokureiSelect.Location = New Point(Me.OriginalLocationKeigenTokureiSelect.X, Me.OriginalLocationKeigenTokureiSelect.Y)
		Me.pnlFuhyoYoshiki.Location = New Point(Me.OriginalLocationpnlFuhyoYoshiki.X, Me.OriginalLocationpnlFuhyoYoshiki.Y)
	End Sub

	''' <summary>
	''' 申告書様式区分が選択された場合に呼ばれる処理
	''' </summary>
	''' <param name="shinkokushoYoshikiKubun">選択された申告書様式区分</param>
	Private Sub ShowShinkokushoYoshikiOption(ByVal shinkokushoYoshikiKubun As String)

		'すべてのコントロールを不表示にする（指定される申告書ごとに設定して表示していく)
		Me.pnlFuhyoYoshiki.Visible = False
		' Kind "6" disables this panel when the two-tenths relief is checked, so it is re-enabled
		' on every change of kind.
		Me.pnlFuhyoYoshiki.Enabled = True '不表様式区分を使用可能にしておく
		Me.lblShinkokushoYoshiki.Visible = False
		Me.lblYoshikiKbnChuki.Visible = False
		Me.pnlChukiR02April.Visible = False
		Me.gpbTokuKazeiShiireKbn.Visible = False
		Me.gpbKanpuYoshikiSelect.Visible = False
		Me.gpbKeigenTokureiSelect.Visible = False
		Me.lblKyuzeiritsuTorihikiNashi.Visible = False '旧税率取引なし用
		Me.lblKyuzeiritsuTorihikiAri.Visible = False	'税率混在用
		Me.pnlNiwaritokureiKbn.Visible = False '２割特例を適用する/しない

		'元のサイズと位置に戻す
		Call Me.ResetDesignShinkokushoOption()

		' A value outside "0" to "6", including an empty selection, leaves every option control
		' hidden after the reset above.
		Select Case shinkokushoYoshikiKubun
			Case "0"
				Me.lblShinkokushoYoshiki.Visible = True
				Me.gpbKanpuYoshikiSelect.Visible = True
				Me.gpbKanpuYoshikiSelect.Enabled = True
				Me.gpbTokuKazeiShiireKbn.Visible = True
				' Kinds "0", "1" and "2" show the special taxable purchase group locked with the
				' No option forced.
				Me.gpbTokuKazeiShiireKbn.Enabled = False
				Me.optTokuKazeiShiireKbn0.Checked = True

			Case "1" 'H26-4月税率改正以降
				Me.gpbTokuKazeiShiireKbn.Visible = True
				Me.gpbTokuKazeiShiireKbn.Enabled = False
				Me.optTokuKazeiShiireKbn0.Checked = True

				Me.gpbKanpuYoshikiSelect.Visible = True
				Me.gpbKanpuYoshikiSelect.Enabled = False
				' Kinds "1" to "3" lock the refund form choice on option 1, while kind "0" leaves
				' it selectable.
				Me.optKanpuYoshikiKbn1.Checked = True

				Call Me.ShowFuhyoYoshikiPanel(shinkokushoYoshikiKubun)

			Case "2" 'H27-4月税率改正以降
				If Not ZaiShConst.KomonsakiKazeiKubun.IsKaniKazei(Me.KazeiKubun) Then
					Me.lblYoshikiKbnChuki.Visible = True
				End If
				Me.gpbTokuKazeiShiireKbn.Visible = True
				Me.gpbTokuKazeiShiireKbn.Enabled = False
				Me.optTokuKazeiShiireKbn0.Checked = True

				Me.gpbKanpuYoshikiSelect.Visible = True
				Me.gpbKanpuYoshikiSelect.Enabled = False
				Me.optKanpuYoshikiKbn1.Checked = True

				Call Me.ShowFuhyoYoshikiPanel(shinkokushoYoshikiKubun)

			Case "3" 'H27-10月税率改正以降
				Me.gpbTokuKazeiShiireKbn.Visible = True
				' Kind "3" with ippan taxation and no posting result is the only case where the
				' special taxable purchase choice stays editable.
				If ZaiShConst.KomonsakiKazeiKubun.IsIppanKazei(Me.KazeiKubun) AndAlso Me.ShohizeiDenpyoKekkaInfo Is Nothing Then
					'転記が作成されていない(ジャーナルからの起動等)場合の一般課税に関しては選択可能とする.
					Me.gpbTokuKazeiShiireKbn.Enabled = True
				Else
					'それ以外の場合、選択は不要なため、非活性で「いいえ」を初期値とする.
					Me.gpbTokuKazeiShiireKbn.Enabled = False
					Me.optTokuKazeiShiireKbn0.Checked = True
				End If
				Me.gpbKanpuYoshikiSelect.Visible = True
				Me.gpbKanpuYoshikiSelect.Enabled = False
				Me.optKanpuYoshikiKbn1.Checked = True

				Call Me.ShowFuhyoYoshikiPanel(shinkokushoYoshikiKubun)

			Case "4"
				' Kind "4" shows no schedule panel and no notes; only the relief group may appear,
				' as decided by SetVisibleEnableKeigenTokureiSelect.
				Call Me.SetVisibleEnableKeigenTokureiSelect()

			Case "5" 'R2-4月税率改正以降
				Me.pnlChukiR02April.Visible = True
				Me.lblKyuzeiritsuTorihikiNashi.Visible = True
				Me.lblKyuzeiritsuTorihikiAri.Visible = True

				Call Me.ShowFuhyoYoshikiPanel(shinkokushoYoshikiKubun)
				' The layout block below tests gpbKeigenTokureiSelect.Visible, which this call
				' sets, so the call must come first.
				Call Me.SetVisibleEnableKeigenTokureiSelect()

				'軽減特例選択の表示状況に応じてレイアウトを調整する
				If Me.gpbKeigenTokureiSelect.Visible Then
					Dim Temp As Integer
					Dim GapTemp As Integer
					' Example: with a 60 px schedule panel, Temp is 86. The outer group grows by
					' 94 and the relief group moves down 86, leaving an 8 px gap.
					Temp = 26 + Me.pnlFuhyoYoshiki.Size.Height
					GapTemp = 8 'コントロール間の隙間

					Me.gpbShinkokushoFuhyoYoshikiSelect.Size = New Size(Me.gpbShinkokushoFuhyoYoshikiSelect.Size.Width, Me.gpbShinkokushoFuhyoYoshikiSelect.Size.Height + (Temp + GapTemp))
					Me.gpbKeigenTokureiSelect.Location = New Point(Me.gpbKeigenTokureiSelect.Location.X, Me.gpbKeigenTokureiSelect.Location.Y + Temp)
				End If

			Case "6" 'R5-10月税率改正以降
				Me.lblKyuzeiritsuTorihikiNashi.Visible = True
				Me.lblKyuzeiritsuTorihikiAri.Visible = True

				Me.pnlNiwaritokureiKbn.Visible = True '２割特例を適用する/しない

				'2割特例は令和8（2026）年9月30日までを適用期限としている
				Dim targetDate As DateTime = UserContext.Komonsaki.FromJigyoNendo
				' A fiscal year starting after the cutoff unchecks and locks the two-tenths
				' relief, so it cannot be saved as True.
				If targetDate <= DateValue("2026/09/30") Then
					Me.pnlNiwaritokureiKbn.Enabled = True '２割特例を適用する/しない
				Else
					' Clearing the box here, before isNiwaritokurei is read and before the relief
					' visibility is set, keeps the schedule panel enabled and the relief group
					' able to show.
					DirectCast(Me.chkNiwaritokureiKbn, UltraCheckEditor).Checked = False
					Me.pnlNiwaritokureiKbn.Enabled = False '２割特例を適用する/しない
				End If

				Call Me.ShowFuhyoYoshikiPanel(shinkokushoYoshikiKubun)

				'１２.２割特例を適用する/しないを選択してください。
				Dim isNiwaritokurei As Boolean = DirectCast(Me.chkNiwaritokureiKbn, UltraCheckEditor).Checked
				If isNiwaritokurei Then
					' With the two-tenths relief checked, the schedule panel stays visible but
					' locked, so SaveData still stores its current option.
					Me.pnlFuhyoYoshiki.Enabled = False
				Else
					Me.pnlFuhyoYoshiki.Enabled = True
				End If

				If ZaiShConst.KomonsakiKazeiKubun.IsIppanKazei(Me.KazeiKubun) Then
					Me.lblNiwaritokureiKbn.Text = "消費税申告書(一般用)第1表・第2表、付表6"
				Else
					Me.lblNiwaritokureiKbn.Text = "消費税申告書(簡易課税用)第1表・第2表、付表6"
				End If
				' Running this after the checkbox may have been cleared makes the relief
				' visibility follow the checkbox's final state.
				Call Me.SetVisibleEnableKeigenTokureiSelect()

				'軽減特例選択の表示状況に応じてレイアウトを調整する
				If Me.gpbKeigenTokureiSelect.Visible Then
					Dim bashoKeigen As Integer
					Dim bashoDiff As Integer
					Dim bashoNiwari As Integer
					' Example: a 60 px schedule panel, a 40 px two-tenths panel and a 20 px
					' checkbox give bashoKeigen 146 and bashoNiwari 45. The schedule panel moves
					' down 55, the outer group grows 154 and the relief group moves down 146.
					bashoKeigen = 46 + Me.pnlFuhyoYoshiki.Size.Height + Me.pnlNiwaritokureiKbn.Size.Height
					bashoNiwari = 25 + Me.chkNiwaritokureiKbn.Size.Height
					bashoDiff = 8  'コントロール間の隙間

					Me.pnlFuhyoYoshiki.Location = New Point(Me.pnlFuhyoYoshiki.Location.X, Me.pnlFuhyoYoshiki.Location.Y + bashoNiwari + 10)
					Me.gpbShinkokushoFuhyoYoshikiSelect.Size = New Size(Me.gpbShinkokushoFuhyoYoshikiSelect.Size.Width, Me.gpbShinkokushoFuhyoYoshikiSelect.Size.Height + (bashoKeigen + bashoDiff))
					Me.gpbKeigenTokureiSelect.Location = New Point(Me.gpbKeigenTokureiSelect.Location.X, Me.gpbKeigenTokureiSelect.Location.Y + (bashoKeigen))
				Else
					Dim shinkokushoFuhyoYoshikiHeight As Integer = Me.pnlFuhyoYoshiki.Size.Height
					Dim bashoShinkokushoFuhyoYoshiki As Integer
					Dim bashoShinkokushoFuhyoYoshikiDiff As Integer
					' Example: with a 40 px two-tenths panel, the schedule panel moves down 54 and
					' the outer group grows by 48.
					bashoShinkokushoFuhyoYoshikiDiff = 8 + Me.pnlNiwaritokureiKbn.Size.Height
					bashoShinkokushoFuhyoYoshiki = 4 + Me.pnlNiwaritokureiKbn.Size.Height
					Me.pnlFuhyoYoshiki.Location = New Point(Me.pnlFuhyoYoshiki.Location.X, Me.pnlFuhyoYoshiki.Location.Y + bashoShinkokushoFuhyoYoshiki + 10)
					Me.gpbShinkokushoFuhyoYoshikiSelect.Size = New Size(Me.gpbShinkokushoFuhyoYoshikiSelect.Size.Width, Me.gpbShinkokushoFuhyoYoshikiSelect.Size.Height + bashoShinkokushoFuhyoYoshikiDiff)
				End If

		End Select
	End Sub

	''' <summary>
	''' 不表様式選択パネルを表示する.
	''' </summary>
	''' <param name="shinkokushoYoshikiKubun">選択された申告書様式区分</param>
	Private Sub ShowFuhyoYoshikiPanel(ByVal shinkokushoYoshikiKubun As String)
		' The panel is made visible before the kind is checked, so an unexpected kind throws with
		' the panel already shown.
		Me.pnlFuhyoYoshiki.Visible = True

		Select Case shinkokushoYoshikiKubun
			Case "1" 'H26-4月税率改正以降
				' The first option's caption for each taxation kind, together with the two
				' explanatory labels, varies with the form kind.
				If Jalnorex.Ixvorio.Zai.Sh.Data.ZaiShConst.KomonsakiKazeiKubun.IsKaniKazei(Me.KazeiKubun) Then
					Me.optFuhyoYoshikiKbn0.Text = "消費税申告書(簡易課税用)､付表5"
					Me.optFuhyoYoshikiKbn1.Text = "消費税申告書(簡易課税用)､付表4､付表5-(2)"
				Else
					Me.optFuhyoYoshikiKbn0.Text = "消費税申告書(一般用)､付表2"
					Me.optFuhyoYoshikiKbn1.Text = "消費税申告書(一般用)､付表1､付表2-(2)"
				End If
				Me.lblFuhyoYoshiki1.Text = "（平成26年4月1日以後に終了する課税期間で、経過措置対象課税資産の譲渡等を含まない場合に使用）"
				Me.lblFuhyoYoshiki2.Text = "（平成26年4月1日以後に終了する課税期間で、経過措置対象課税資産の譲渡等を含む場合に使用）"

			Case "2" 'H27-4月税率改正以降
				If Jalnorex.Ixvorio.Zai.Sh.Data.ZaiShConst.KomonsakiKazeiKubun.IsKaniKazei(Me.KazeiKubun) Then
					Me.optFuhyoYoshikiKbn0.Text = "消費税申告書(簡易課税用)､付表5"
					Me.optFuhyoYoshikiKbn1.Text = "消費税申告書(簡易課税用)､付表4､付表5-(2)"
				Else
					Me.optFuhyoYoshikiKbn0.Text = "消費税申告書(一般用)､付表2"
					Me.optFuhyoYoshikiKbn1.Text = "消費税申告書(一般用)､付表1､付表2-(2)"
				End If
				Me.lblFuhyoYoshiki1.Text = "（平成27年4月1日以後に開始する課税期間で、経過措置対象課税資産の譲渡等を含まない場合に使用）"
				Me.lblFuhyoYoshiki2.Text = "（平成27年4月1日以後に開始する課税期間で、経過措置対象課税資産の譲渡等を含む場合に使用）"

			Case "3" 'H27-10月税率改正以降
				' Only for kind "3" do the explanatory labels also depend on the taxation kind.
				If Jalnorex.Ixvorio.Zai.Sh.Data.ZaiShConst.KomonsakiKazeiKubun.IsKaniKazei(Me.KazeiKubun) Then
						Me.optFuhyoYoshikiKbn0.Text = "消費税申告書(簡易課税用)､付表5"
						Me.optFuhyoYoshikiKbn1.Text = "消費税申告書(簡易課税用)､付表4､付表5-(2)"
						Me.lblFuhyoYoshiki1.Text = "（平成28年1月1日以後に開始する課税期間で、経過措置対象課税資産の譲渡等を含まない場合に使用）"
						Me.lblFuhyoYoshiki2.Text = "（平成28年1月1日以後に開始する課税期間で、経過措置対象課税資産の譲渡等を含む場合に使用）"
				Else
					Me.optFuhyoYoshikiKbn0.Text = "消費税申告書(一般用)､付表2、特定課税仕入れがある場合の課税標準額等の内訳書"
					Me.optFuhyoYoshikiKbn1.Text = "消費税申告書(一般用)､付表1､付表2-(2)、特定課税仕入れがある場合の課税標準額等の内訳書"
					Me.lblFuhyoYoshiki1.Text = "（平成27年10月1日以後に終了する課税期間で、経過措置対象課税資産の譲渡等を含まない場合に使用）"
					Me.lblFuhyoYoshiki2.Text = "（平成27年10月1日以後に終了する課税期間で、経過措置対象課税資産の譲渡等を含む場合に使用）"
				End If

			Case "5" 'R2-4月税率改正以降
				If Jalnorex.Ixvorio.Zai.Sh.Data.ZaiShConst.KomonsakiKazeiKubun.IsKaniKazei(Me.KazeiKubun) Then
						Me.optFuhyoYoshikiKbn0.Text = "消費税申告書（簡易課税用）第1表･第2表、付表4-3、5-3"
						Me.optFuhyoYoshikiKbn1.Text = "消費税申告書（簡易課税用）第1表･第2表、付表4-1、4-2、5-1、5-2"
				Else
					Me.optFuhyoYoshikiKbn0.Text = "消費税申告書（一般用）第1表･第2表、付表1-3、2-3"
					Me.optFuhyoYoshikiKbn1.Text = "消費税申告書（一般用）第1表･第2表、付表1-1、1-2、2-1、2-2"
				End If
				Me.lblFuhyoYoshiki1.Text = "（令和2年4月1日以後に終了する課税期間で、経過措置対象課税資産の譲渡等を含まない場合に使用）"
				Me.lblFuhyoYoshiki2.Text = "（令和2年4月1日以後に終了する課税期間で、経過措置対象課税資産の譲渡等を含む場合に使用）"

			Case "6" 'R5-10月税率改正以降
				If Jalnorex.Ixvorio.Zai.Sh.Data.ZaiShConst.KomonsakiKazeiKubun.IsKaniKazei(Me.KazeiKubun) Then
					Me.optFuhyoYoshikiKbn0.Text = "消費税申告書（簡易課税用）第1表･第2表、付表4-3、5-3"
					Me.optFuhyoYoshikiKbn1.Text = "消費税申告書（簡易課税用）第1表･第2表、付表4-1、4-2、5-1、5-2"
				Else
					Me.optFuhyoYoshikiKbn0.Text = "消費税申告書（一般用）第1表･第2表、付表1-3、2-3"
					Me.optFuhyoYoshikiKbn1.Text = "消費税申告書（一般用）第1表･第2表、付表1-1、1-2、2-1、2-2"
				End If
				Me.lblFuhyoYoshiki1.Text = "（令和5年10月1日以後に終了する課税期間で、経過措置対象課税資産の譲渡等を含まない場合に使用）"
				Me.lblFuhyoYoshiki2.Text = "（令和5年10月1日以後に終了する課税期間で、経過措置対象課税資産の譲渡等を含む場合に使用）"

			Case Else
				' The calls shown here pass only "1", "2", "3", "5" and "6"; any other value
				' raises this exception.
				Throw New ApplicationException("想定外の申告書様式区分で本メソッドが呼び出されました。")
		End Select
	End Sub

	''' <summary>
	'''  申告書様式区分をセット時のチェック処理を行う
	''' </summary>
	Private Function ValidateForm() As Boolean

		Dim kbn As String
		kbn = Me.GetSelectedShinkokushoYosikiKubunValue()

		' 申告書様式区分をセット時のチェック処理を行う
		If New String() {"6", "5", "4"}.Contains(kbn) Then
			' 課税期間中の売上(資産の譲渡等の対価の額)関連チェック
			If Not IsValidKazeiKikanUriage() Then
				' After the first failed check, focus is reset and the method returns at once, so
				' the later checks and messages do not run.
				SetFocusStartPosition()
				Return False
			End If

			' 軽減特例の複数選択チェック
			If Not IsValidMultiSelectKeigenTokurei() Then
				SetFocusStartPosition()
				Return False
			End If

			'R5-10月税率改正以降の場合、消費税免税事業者判定メッセージを表示
			If kbn.Equals("6") Then
				' This only shows an information message; it never changes the result of the
				' validation.
				CheckMenzeiToKazeiWithInvoce()
			End If

			'軽減特例の金額訂正に関するメッセージを表示する
			ShowKeigenTokureiKingakuTeiseiMessage(kbn)
		End If

		' True is returned even after the information messages have been shown.
		Return True
	End Function

	''' <summary>
	''' 消費税免税事業者判定メッセージを表示
	''' </summary>
	Private Sub CheckMenzeiToKazeiWithInvoce()

		'一般課税で２割特例を適用しない場合、消費税免税事業者判定メッセージを表示
		If Me.KazeiKubun.Equals("1") AndAlso DirectCast(chkNiwaritokureiKbn, UltraCheckEditor).Checked = False AndAlso Me.IsEarlyMenzei Then
			'消費税免税事業者判定メッセージを表示
			UIUtil.ShowCustomButtonMessage2(Me.UserContext, "情報", My.Resources.frmZaiShVR051YoshikiSelect_EaryMenzei, MessageBoxIcon.Information, False, OutputSize.Small,
											"ＯＫ", "", "", "", "", "", "", "", "", "", "", "", MessageDialogResult2.FastDialogResult1, MessageButtonInitFocus.NoneFocus, False)
		End If

	End Sub

	''' <summary>
	''' 課税期間中の売上額のチェックを行う
	''' </summary>
	Private Function IsValidKazeiKikanUriage() As Boolean
		Dim isValid As Boolean = True
		Dim ZenkiZenzenKazeiKikanUriagekingakuGoukeMax As Decimal = 0 '前々期までの最大課税期間中売上額合計額
		' When prior-period data exists, only the first row's TaxableAmount is taken (Take 1 then
		' Sum). Without that data the amount stays 0, so the check below always passes.
		If Me.ZenkiZenzenkiData.IsExistZenzenki Then
			'前々期データが存在する場合の取得処理
			ZenkiZenzenKazeiKikanUriagekingakuGoukeMax = (From dr As DataRow In Me.ZenkiZenzenkiData.ZaiZenzenkiShohizeigaku.M_ZaiZenkiZenzenkiShohizeigaku
														 Take 1 Select DirectCast(dr.Item("TaxableAmount"), Decimal)).Sum()
		End If

		'５－１か5-2か5-3でチェック
		If Me.optKeigenTokurei5_1kbn1.Checked OrElse Me.optKeigenTokurei5_2Kbn1.Checked OrElse Me.optKeigenTokurei5_3Kbn1.Checked Then
			' Example: 60,000,000 with any relief option 1 chosen shows the error and fails.
			' Exactly 50,000,000 passes because the comparison is strict.
			If 50000000D < ZenkiZenzenKazeiKikanUriagekingakuGoukeMax Then
				isValid = False
				UIUtil.ShowMessage(Me.UserContext, "Shz_Err_Tokurei_K_UriageOver", "", "", "", "", "", "")
			End If
		End If

		' False only when a relief option is chosen and the amount exceeds the limit. The caller
		' then resets focus and stops validating.
		Return isValid
	End Function

End Class
