' Drives the debit-side tax fields of a journal entry form (input category, tax-rate category,
' taxation category and billing category) and the entry into the credit account code. Every field
' follows the same cycle. Enter decides whether the guide is shown and which function keys are
' offered. GotFocus decides whether focus may stay or must skip ahead. KeyExit and GuideSelected
' record the tab direction and fill a blank field from the previous journal row, and Leave
' withdraws the keys again. The shared flags isForwardTabMove, isForwardTabMoveByEnter,
' tabStopShohizeiKbn and isSeikyuKbnFocusMode carry intent from one handler to the next, so the
' order Enter, GotFocus, KeyExit, Leave matters, and changing the taxation category can overwrite
' the other three categories before the tax amount is recalculated.
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports GrapeCity.Win.Input

''' <summary>
''' 財務仕訳(新)入力[ベース]
''' </summary> 
''' <remarks></remarks>
Partial Public Class frmZaiSwZaimu2InputBase
    Inherits frmZaiSwShiwakeInputBase

#Region "メンバー変数"

#End Region

#Region "イベントメソッド"

    ''' <summary>
    ''' 入力区分にフォーカスをセットする（uclKariInputKbn.GuideSelectedイベント）
    ''' </summary>
    ''' <param name="SelectCode">選択されたID</param>
    ''' <remarks></remarks>
    Private Sub uclKariInputKbn_GuideSelected(ByVal SelectCode As Object) Handles uclKariInputKbn.GuideSelected

        Try

            ' In reference mode a guide selection has no effect: no defaults are applied and focus
            ' does not move.
            If Me.CurrentInputAreaMode = InputAreaMode.Reference Then Return

            '税率区分及び消費税額のデフォルトを設定する
            Me.SetShohizeiKbnDefaultSettei(Me.uclKariInputKbn)

            ' Focus returns to the input category after the defaults are set, so the forward move
            ' below starts from this field and not from the guide.
            Me.uclKariInputKbn.Focus()

            ' 請求区分の背景色の設定する
            Me.SetSeikyuKbnBackColor(Me.uclKariSeikyuKbn, "")

            '金額エリア操作
            Me.KingakuAreaControl(True)

            ' Both flags mark a forward move, and the GotFocus handlers of the following tax
            ' fields read isForwardTabMove to decide whether to hold focus.
            Me.isForwardTabMove = True
            Me.isForwardTabMoveByEnter = True

            ' The arguments are forward, tab-stop controls only, nested containers included, and
            ' wrap past the last control, starting from the input category.
            Me.SelectNextControl(Me.uclKariInputKbn, True, True, True, True)

        Catch ex As Exception
            ' The exception is shown to the user and not rethrown, so any steps that ran before
            ' the failure stay applied; every handler in this class ends the same way.
            UIUtil.ShowErrorMessage("借方入力区分で埋め込みガイドを選択した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 借方税率区分が選択された時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclKariZeiritsuKbn_Enter(sender As Object, e As System.EventArgs) Handles uclKariZeiritsuKbn.Enter

        ' The guide's visibility is decided on Enter, before GotFocus runs, so a field that
        ' GotFocus will skip never opens its guide.
        Try

            'タブ移動か消費税区分のタブ移動かを判別
            If (Not Me.tabStopShohizeiKbn AndAlso Not (Me.IsShohizeiTabStop(sender, False))) Then
                ' If neither the one-shot tabStopShohizeiKbn flag nor IsShohizeiTabStop marks this
                ' field as a stop, the guide is suppressed because GotFocus will move focus on at
                ' once.
                Me.uclKariZeiritsuKbn.IsShowGuide = False
            Else
                Me.uclKariZeiritsuKbn.IsShowGuide = True
            End If

            '実体ガイドの埋め込み分岐
            If GetGuideDispKbn(sender) AndAlso Me.uclKariZeiritsuKbn.IsShowGuide Then
                ' The embedded guide area opens only when GetGuideDispKbn allows it for this field
                ' and the guide is wanted, and F2 and F3 are then offered for it.
                Me.ChangeImplantGuideArea(True)

                SetFunction(FunctionType.F2Key, "")
                SetFunction(FunctionType.F3Key, "")
            Else
                If Me.uclKariZeiritsuKbn.IsShowGuide Then
                    ' A field that shows its guide but not in embedded form closes the embedded
                    ' area, while a suppressed field leaves the area as it was.
                    Me.ChangeImplantGuideArea(False)
                End If
            End If

            '表示ガイド検索ファンクション処理
            Me.SetFunction(FunctionType.SF7Key, "")

            '勘定科目検索ファンクション処理
            Call Me.SetFunctionSF5Key(Nothing)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方税率区分にフォーカスする時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 借方税率区分がフォーカスを取得した時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclKariZeiritsuKbn_GotFocus(sender As Object, e As System.EventArgs) Handles uclKariZeiritsuKbn.GotFocus

        Try

            ' This is the skip case: focus reached a field that is not a tax stop (for example by
            ' an arrow key), so focus passes to the control after the one GetNextShohizei returns.
            If (Not Me.tabStopShohizeiKbn AndAlso Not (Me.IsShohizeiTabStop(sender, False))) Then
                '方向キーが押された時、消費税区分の対象外であれば、フォーカス移動先を次のコントロールに移す
                Me.SelectNextControl(Me.GetNextShohizei(sender), True, True, True, True)
            Else
                'タブキーが押された時、消費税区分の対象であればタブ移動させない
                If (Me.isForwardTabMove) Then
                    ' When a forward move lands on a valid stop, both flags are cleared so the
                    ' move ends here instead of running on.
                    Me.isForwardTabMove = False
                    Me.isForwardTabMoveByEnter = False
                End If
            End If
            ' tabStopShohizeiKbn is reset on every GotFocus, whichever branch ran, so it affects
            ' only the first focus after it was set.
            Me.tabStopShohizeiKbn = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方税率区分にフォーカスした時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 借方税率区分でキーが押下された時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclKariZeiritsuKbn_KeyExit(sender As Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclKariZeiritsuKbn.KeyExit

        Try

            'タブキーが押されていれば正常終了
            If (e.Key = ExitKeys.Next) Then
                ' Only an empty field is filled from the previous row, and a value the user typed
                ' is kept.
                If (Me.uclKariZeiritsuKbn.Text.Equals(String.Empty)) Then
                    '科目振替(699)の仕訳がある場合、
                    '前行入力したアイテムのデータを表示する
                    Dim preRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = Me.PreShiwakeDenpyo
                    ' When PreShiwakeDenpyo yields Nothing there is no row to copy, and the field
                    ' stays empty without recalculating.
                    If (Not (preRow Is Nothing)) Then

                        '消費税区分コードを取得し、設定する
                        Me.uclKariZeiritsuKbn.DBValue = preRow.NKariZeiritsuKbn

                        '消費税額の計算
                        Call Me.CalcShohizeigaku(False)
                    End If
                End If
                ' A forward exit sets both flags, while a backward exit below sets only
                ' isForwardTabMove and leaves isForwardTabMoveByEnter unchanged.
                Me.isForwardTabMove = True

                Me.isForwardTabMoveByEnter = True

            ElseIf (e.Key = ExitKeys.Previous) Then
                Me.isForwardTabMove = True
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方税率区分からキー押下でフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 借方税率区分からフォーカスが外れた時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclKariZeiritsuKbn_Leave(sender As Object, e As System.EventArgs) Handles uclKariZeiritsuKbn.Leave

        Try

            '実体ガイドを隠す設定
            Me.ClearFunction(FunctionType.F2Key)
            ' Leave withdraws the F2, F3 and SF7 keys that Enter offered, but SF5, which Enter
            ' also set, is not cleared here.
            Me.ClearFunction(FunctionType.F3Key)
            '表示ガイド検索ファンクション処理
            Me.ClearFunction(FunctionType.SF7Key)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方税率区分からフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 借方税率区分で検証が終了した時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclKariZeiritsuKbn_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles uclKariZeiritsuKbn.Validated

        Try

            'ValidatedイベントはLeaveイベントより前に動作する為,
            If (Not (Me.uclKariZeiritsuKbn.Modified)) Then Exit Sub

            ' Modified is cleared before the recalculation, so each edit triggers one
            ' recalculation and an untouched field exits without one.
            Me.uclKariZeiritsuKbn.Modified = False

            '消費税額の計算
            Call Me.CalcShohizeigaku(False)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方税率区分の検証が終了した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 借方税率区分を選択した時の処理
    ''' </summary>
    ''' <param name="SelectCode"></param>
    ''' <remarks></remarks>
    Private Sub uclKariZeiritsuKbn_GuideSelected(ByVal SelectCode As Object) Handles uclKariZeiritsuKbn.GuideSelected

        Try

            ' As with the input category, reference mode ignores the selection.
            If Me.CurrentInputAreaMode = InputAreaMode.Reference Then Return

            ' Focus comes back to the tax-rate field so that the recalculation and the following
            ' forward move both start from it.
            Me.uclKariZeiritsuKbn.Focus()

            '消費税区分が埋め込みガイドの場合、消費税額を再計算する
            Me.CalcShohizeigaku(False)

            Me.isForwardTabMove = True
            Me.isForwardTabMoveByEnter = True

            ' The forward move from the tax-rate field reaches the taxation category next, whose
            ' GotFocus then holds or skips according to the flags set just above.
            Me.SelectNextControl(Me.uclKariZeiritsuKbn, True, True, True, True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方税率区分で埋め込みガイドを選択した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 借方課税区分が選択された時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclKariKazeiKbn_Enter(sender As Object, e As System.EventArgs) Handles uclKariKazeiKbn.Enter

        Try

            'タブ移動か消費税区分のタブ移動かを判別
            If (Not Me.tabStopShohizeiKbn AndAlso Not (Me.IsShohizeiTabStop(sender, False))) Then
                ' This uses the same stop test as the tax-rate field, so a taxation category that
                ' is not a stop gets no guide.
                Me.uclKariKazeiKbn.IsShowGuide = False
            Else
                Me.uclKariKazeiKbn.IsShowGuide = True
            End If

            '実体ガイドの埋め込み分岐
            If GetGuideDispKbn(sender) AndAlso Me.uclKariKazeiKbn.IsShowGuide Then
                ' The embedded area and the F2 and F3 keys follow the same rule as the tax-rate
                ' field.
                Me.ChangeImplantGuideArea(True)

                SetFunction(FunctionType.F2Key, "")
                SetFunction(FunctionType.F3Key, "")
            Else
                If Me.uclKariKazeiKbn.IsShowGuide Then
                    Me.ChangeImplantGuideArea(False)
                End If
            End If

            '表示ガイド検索ファンクション処理
            Me.SetFunction(FunctionType.SF7Key, "")

            '勘定科目検索ファンクション処理
            Call Me.SetFunctionSF5Key(Nothing)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方課税区分にフォーカスする時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 借方課税区分にフォーカスが取得された時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclKariKazeiKbn_GotFocus(sender As Object, e As System.EventArgs) Handles uclKariKazeiKbn.GotFocus

        Try

            ' The skip case again uses GetNextShohizei to find where focus goes next.
            If (Not Me.tabStopShohizeiKbn AndAlso Not (Me.IsShohizeiTabStop(sender, False))) Then
                '方向キーが押された時、消費税区分の対象外であればフォーカス移動先を次のコントロールに移す
                Me.SelectNextControl(Me.GetNextShohizei(sender), True, True, True, True)
            Else
                'タブキーが押された時、消費税区分の対象であればタブ移動させない
                If (Me.isForwardTabMove) Then
                    Me.isForwardTabMove = False
                    Me.isForwardTabMoveByEnter = False
                End If
            End If
            ' The one-shot flag is reset on every arrival.
            Me.tabStopShohizeiKbn = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方課税区分にフォーカスした時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 借方課税区分を検証する時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclKariKazeiKbn_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles uclKariKazeiKbn.Validating

        Try

            ' An unchanged value skips the lookup. Modified is left set here and is cleared later
            ' in Validated.
            If (Not (Me.uclKariKazeiKbn.Modified)) Then Exit Sub

            ' An empty taxation category is accepted with no lookup and no error.
            If (Not (Me.uclKariKazeiKbn.DBValue Is DBNull.Value)) Then
                '選択可能課税区分リストに存在する場合はリストに設定された税率区分をデフォルト設定し、以降の処理を行う
                Dim shohizeiKbnDefaultSetteiData As ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData
                ' The lookup receives the validity date, the YosoKbn of the selected debit account
                ' (or an empty string when no account row is selected), the current input, rate
                ' and billing categories as strings, and the taxation category as an integer.
                shohizeiKbnDefaultSetteiData = Me.CallKazeiKbnBetsuShohizeiKbnDefault(Me.ValidDate, _
                                                                                If(Me.uclKariKamokuCode.GetSelectRow() Is Nothing, String.Empty, Me.uclKariKamokuCode.GetSelectRow().YosoKbn), _
                                                                                NullReplace.NStr(Me.uclKariInputKbn.DBValue), _
                                                                                NullReplace.NStr(Me.uclKariZeiritsuKbn.DBValue), _
                                                                                NullReplace.NInt(Me.uclKariKazeiKbn.DBValue), _
                                                                                NullReplace.NStr(Me.uclKariSeikyuKbn.DBValue))

                ' A result code of 0 means the category is allowed. Its defaults replace the
                ' input, rate and billing categories before the tax amount is recalculated, so the
                ' calculation sees the new rate.
                If (shohizeiKbnDefaultSetteiData.Code.Equals(0)) Then
                    '入力区分の設定
                    Me.uclKariInputKbn.DBValue = shohizeiKbnDefaultSetteiData.InputKbn
                    '税率区分の設定
                    Me.uclKariZeiritsuKbn.DBValue = shohizeiKbnDefaultSetteiData.ZeiritsuKbn

                    '請求区分の設定
                    Me.uclKariSeikyuKbn.DBValue = shohizeiKbnDefaultSetteiData.SeikyuKbn

                    '消費税額の計算
                    Call Me.CalcShohizeigaku(False)

                Else
                    ' The error mark is cleared and set again to refresh it, the message is
                    ' reserved for later display, and the text is selected so it can be retyped.
                    Me.uclKariKazeiKbn.ClearError()
                    Me.uclKariKazeiKbn.SetError()
                    Me.ReserveShowMessage("Zai_Err_SyohizeiKazeiKbn", Me.uclKariKazeiKbn)
                    Me.uclKariKazeiKbn.SelectAll()

                    ' Cancelling keeps focus on the field. In WinForms a cancelled Validating
                    ' suppresses Validated, so Modified stays set and the lookup runs again on the
                    ' next attempt to leave.
                    e.Cancel = True
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方課税区分を検証する時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 借方課税区分で検証が終了した時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclKariKazeiKbn_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles uclKariKazeiKbn.Validated

        Try

            'ValidatedイベントはLeaveイベントより前に動作する為,
            If (Not (Me.uclKariKazeiKbn.Modified)) Then Exit Sub

            '摘要2欄の設定
            Me.AddTokuteiKazeiShiireToTokiyo(Me.uclTekiyo, NullReplace.NInt(Me.uclKariKazeiKbn.DBValue), NullReplace.NInt(Me.uclKashiKazeiKbn.DBValue))

            ' Modified is cleared only after the summary field has been updated from both the
            ' debit and the credit taxation category, so the update runs once per edit.
            Me.uclKariKazeiKbn.Modified = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方課税区分で検証が終了した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 借方課税区分でキー押下された時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclKariKazeiKbn_KeyExit(sender As Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclKariKazeiKbn.KeyExit

        Try

            'タブキーが押されていれば正常終了
            If (e.Key = ExitKeys.Next) Then

                ' Unlike the other fields, this blank test checks DBValue for DBNull and not the
                ' text.
                If (Me.uclKariKazeiKbn.DBValue Is DBNull.Value) Then
                    '科目振替(699)の仕訳がある場合、
                    '前行入力したアイテムのデータを表示する
                    Dim preRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = Me.PreShiwakeDenpyo
                    ' With a previous row, its taxation category is copied, the summary field is
                    ' updated, and then the same default lookup as in Validating runs.
                    If (Not (preRow Is Nothing)) Then

                        '課税区分コードを取得し、設定する
                        Me.uclKariKazeiKbn.DBValue = preRow.NKariKazeiKbn

                        '摘要2欄の設定
                        Me.AddTokuteiKazeiShiireToTokiyo(Me.uclTekiyo, NullReplace.NInt(Me.uclKariKazeiKbn.DBValue), NullReplace.NInt(Me.uclKashiKazeiKbn.DBValue))

                        '選択可能課税区分リストに存在する場合はリストに設定された税率区分をデフォルト設定し、以降の処理を行う
                        Dim shohizeiKbnDefaultSetteiData As ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData
                        ' The arguments match the Validating lookup, now using the copied taxation
                        ' category.
                        shohizeiKbnDefaultSetteiData = Me.CallKazeiKbnBetsuShohizeiKbnDefault(Me.ValidDate, _
                                                                                        If(Me.uclKariKamokuCode.GetSelectRow() Is Nothing, String.Empty, Me.uclKariKamokuCode.GetSelectRow().YosoKbn), _
                                                                                        NullReplace.NStr(Me.uclKariInputKbn.DBValue), _
                                                                                        NullReplace.NStr(Me.uclKariZeiritsuKbn.DBValue), _
                                                                                        NullReplace.NInt(Me.uclKariKazeiKbn.DBValue), _
                                                                                        NullReplace.NStr(Me.uclKariSeikyuKbn.DBValue))

                        ' A non-zero code is ignored here: no error is shown, and the copied
                        ' category stays with the other categories unchanged.
                        If (shohizeiKbnDefaultSetteiData.Code.Equals(0)) Then
                            '入力区分の設定
                            Me.uclKariInputKbn.DBValue = shohizeiKbnDefaultSetteiData.InputKbn
                            '税率区分の設定
                            Me.uclKariZeiritsuKbn.DBValue = shohizeiKbnDefaultSetteiData.ZeiritsuKbn

                            '請求区分の設定
                            Me.uclKariSeikyuKbn.DBValue = shohizeiKbnDefaultSetteiData.SeikyuKbn

                            '消費税額の計算
                            Call Me.CalcShohizeigaku(False)
                        End If

                    End If

                End If

                ' A forward exit sets both flags, as on the tax-rate field.
                Me.isForwardTabMove = True

                Me.isForwardTabMoveByEnter = True

            ElseIf (e.Key = ExitKeys.Previous) Then

                ' A backward exit sets only isForwardTabMove.
                Me.isForwardTabMove = True

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方課税区分からキー押下でフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 借方課税区分からフォーカスが外れた時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclKariKazeiKbn_Leave(sender As Object, e As System.EventArgs) Handles uclKariKazeiKbn.Leave

        ' Leaving the taxation category also refreshes the amount area through KingakuAreaControl,
        ' which the tax-rate field's Leave does not do.
        Try

            '金額関連コントロールの活性制御（借・貸方が消費税の場合DisabledColorになる）
            Me.KingakuAreaControl(True)

            'ガイドを隠す設定
            Me.ClearFunction(FunctionType.F2Key)
            ' F2, F3 and SF7 are withdrawn as on the other fields.
            Me.ClearFunction(FunctionType.F3Key)
            '表示ガイド検索ファンクション処理
            Me.ClearFunction(FunctionType.SF7Key)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方課税区分からフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 借方課税区分を選択した時の処理
    ''' </summary>
    ''' <param name="SelectCode"></param>
    ''' <remarks></remarks>
    Private Sub uclKariKazeiKbn_GuideSelected(ByVal SelectCode As Object) Handles uclKariKazeiKbn.GuideSelected

        Try

            ' Reference mode ignores the selection, so no lookup runs and no fields change.
            If Me.CurrentInputAreaMode = InputAreaMode.Reference Then Return

            ' Focus returns to the taxation category before the lookup, so the forward move below
            ' starts from it.
            Me.uclKariKazeiKbn.Focus()

            '選択可能課税区分リストに存在する場合はリストに設定された税率区分をデフォルト設定し、以降の処理を行う
            Dim shohizeiKbnDefaultSetteiData As ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData
            ' The lookup runs on every guide selection, with no Modified check, using the same
            ' arguments as in Validating.
            shohizeiKbnDefaultSetteiData = Me.CallKazeiKbnBetsuShohizeiKbnDefault(Me.ValidDate, _
                                                                                If(Me.uclKariKamokuCode.GetSelectRow() Is Nothing, String.Empty, Me.uclKariKamokuCode.GetSelectRow().YosoKbn), _
                                                                                NullReplace.NStr(Me.uclKariInputKbn.DBValue), _
                                                                                NullReplace.NStr(Me.uclKariZeiritsuKbn.DBValue), _
                                                                                NullReplace.NInt(Me.uclKariKazeiKbn.DBValue), _
                                                                                NullReplace.NStr(Me.uclKariSeikyuKbn.DBValue))

            ' A non-zero code silently keeps the current categories. The summary update that
            ' follows runs in either case, after the lookup here but before it in KeyExit.
            If (shohizeiKbnDefaultSetteiData.Code.Equals(0)) Then
                '入力区分の設定
                Me.uclKariInputKbn.DBValue = shohizeiKbnDefaultSetteiData.InputKbn
                '税率区分の設定
                Me.uclKariZeiritsuKbn.DBValue = shohizeiKbnDefaultSetteiData.ZeiritsuKbn

                '請求区分の設定
                Me.uclKariSeikyuKbn.DBValue = shohizeiKbnDefaultSetteiData.SeikyuKbn

                '消費税額の計算
                Call Me.CalcShohizeigaku(False)
            End If

            '摘要2欄の設定
            Me.AddTokuteiKazeiShiireToTokiyo(Me.uclTekiyo, NullReplace.NInt(Me.uclKariKazeiKbn.DBValue), NullReplace.NInt(Me.uclKashiKazeiKbn.DBValue))

            ' Both forward flags are set before moving on to the billing category.
            Me.isForwardTabMove = True
            Me.isForwardTabMoveByEnter = True

            ' Focus moves forward from the taxation category with wrap enabled.
            Me.SelectNextControl(Me.uclKariKazeiKbn, True, True, True, True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方課税区分で埋め込みガイドを選択した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 借方請求区分にフォーカスが取得された時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclKariSeikyuKbn_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKariSeikyuKbn.Enter

        Try

            'タブ移動か消費税区分のタブ移動かを判別
            If (Not Me.tabStopShohizeiKbn AndAlso Not (Me.IsShohizeiTabStop(sender, False))) Then
                ' The same stop test decides whether the billing category shows its guide.
                Me.uclKariSeikyuKbn.IsShowGuide = False
            Else
                Me.uclKariSeikyuKbn.IsShowGuide = True
            End If

            '実体ガイドの埋め込み分岐
            If GetGuideDispKbn(sender) AndAlso Me.uclKariSeikyuKbn.IsShowGuide Then
                ' The embedded area and F2 and F3 behave as on the other tax fields.
                Me.ChangeImplantGuideArea(True)

                SetFunction(FunctionType.F2Key, "")
                SetFunction(FunctionType.F3Key, "")
            Else
                If Me.uclKariSeikyuKbn.IsShowGuide Then
                    Me.ChangeImplantGuideArea(False)
                End If
            End If

            '表示ガイド検索ファンクション処理
            Me.SetFunction(FunctionType.SF7Key, "")

            '勘定科目検索ファンクション処理
            Call Me.SetFunctionSF5Key(Nothing)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方請求区分にフォーカスする時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 借方請求区分にフォーカスが取得された時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclKariSeikyuKbn_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKariSeikyuKbn.GotFocus

        Try

            ' Focus mode takes precedence over the stop test, and both flags are cleared so the
            ' billing field holds focus. The mode itself is cleared only by KeyExit or
            ' GuideSelected, which then send focus to txtKingaku.
            If Me.isSeikyuKbnFocusMode Then
                Me.isForwardTabMove = False
                Me.isForwardTabMoveByEnter = False
            ElseIf (Not Me.tabStopShohizeiKbn AndAlso Not (Me.IsShohizeiTabStop(sender, False))) Then
                '方向キーが押された時、消費税区分の対象外であれば、フォーカス移動先を次のコントロールに移す
                Me.SelectNextControl(DirectCast(sender, Control), True, True, True, True)
            Else
                'タブキーが押された時、消費税区分の対象であればタブ移動させない
                If (Me.isForwardTabMove) Then
                    ' On a valid stop reached by a forward move, the flags are cleared to hold
                    ' focus.
                    Me.isForwardTabMove = False
                    Me.isForwardTabMoveByEnter = False
                End If
            End If
            ' The flag is reset as in the other fields. The skip branch above starts
            ' SelectNextControl from the billing field itself and not from GetNextShohizei.
            Me.tabStopShohizeiKbn = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方請求区分にフォーカスした時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 借方請求区分でキー押下された時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclKariSeikyuKbn_KeyExit(sender As Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclKariSeikyuKbn.KeyExit

        Try

            'タブキーが押されていれば正常終了
            If (e.Key = ExitKeys.Next) Then
                ' The blank test uses the text. Only an empty field is filled from the previous
                ' row.
                If (Me.uclKariSeikyuKbn.Text.Equals(String.Empty)) Then
                    '科目振替(699)の仕訳がある場合、
                    '前行入力したアイテムのデータを表示する
                    Dim preRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = Me.PreShiwakeDenpyo
                    ' Restoring the billing category also refreshes its background colour and the
                    ' amount area, which depend on it.
                    If (Not (preRow Is Nothing)) Then

                        '請求区分コードを取得し、設定する
                        Me.uclKariSeikyuKbn.DBValue = preRow.NKariSeikyuKbn

                        ' 請求区分の背景色の設定する
                        Me.SetSeikyuKbnBackColor(Me.uclKariSeikyuKbn, "")

                        '金額エリア操作
                        Me.KingakuAreaControl(True)
                    End If
                End If

                ' In focus mode the billing field was only a detour. Exiting clears the mode,
                ' returns focus to txtKingaku and clears both flags so nothing moves focus on from
                ' there.
                If Me.isSeikyuKbnFocusMode Then
                    Me.isSeikyuKbnFocusMode = False
                    Me.txtKingaku.Select()
                    Me.isForwardTabMove = False
                    Me.isForwardTabMoveByEnter = False
                Else
                    Me.isForwardTabMove = True
                    Me.isForwardTabMoveByEnter = True
                End If

            ElseIf (e.Key = ExitKeys.Previous) Then
                ' A backward exit in focus mode also returns to txtKingaku and not to the previous
                ' control.
                If Me.isSeikyuKbnFocusMode Then
                    Me.isSeikyuKbnFocusMode = False
                    Me.txtKingaku.Select()
                    Me.isForwardTabMove = False
                    Me.isForwardTabMoveByEnter = False
                Else
                    ' Outside focus mode a backward exit sets only isForwardTabMove.
                    Me.isForwardTabMove = True
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方請求区分からキー押下でフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 借方請求区分からフォーカスが外れた時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclKariSeikyuKbn_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKariSeikyuKbn.Leave

        ' Leaving the billing field refreshes the amount area, because the billing category can
        ' change which amount controls are enabled.
        Try

            '金額関連コントロールの活性制御（借・貸方が消費税の場合DisabledColorになる）
            Me.KingakuAreaControl(True)

            'ガイドを隠す設定
            Me.ClearFunction(FunctionType.F2Key)
            ' The guide keys are withdrawn as on the other fields.
            Me.ClearFunction(FunctionType.F3Key)
            '表示ガイド検索ファンクション処理
            Me.ClearFunction(FunctionType.SF7Key)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方請求区分からフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 借方請求区分を選択した時の処理
    ''' </summary>
    ''' <param name="SelectCode">選択されたID</param>
    ''' <remarks></remarks>
    Private Sub uclKariSeikyuKbn_GuideSelected(ByVal SelectCode As Object) Handles uclKariSeikyuKbn.GuideSelected

        Try

            ' Reference mode ignores the selection.
            If Me.CurrentInputAreaMode = InputAreaMode.Reference Then Return

            ' Focus returns to the billing field before the mode check so that either branch
            ' starts from it.
            Me.uclKariSeikyuKbn.Focus()

            ' In focus mode the selection ends the detour and focus goes back to txtKingaku
            ' without a forward move.
            If Me.isSeikyuKbnFocusMode Then
                Me.isSeikyuKbnFocusMode = False
                Me.txtKingaku.Select()
                Me.isForwardTabMove = False
                Me.isForwardTabMoveByEnter = False
            Else
                Me.isForwardTabMove = True
                Me.isForwardTabMoveByEnter = True

                ' Outside focus mode focus moves forward from the billing field.
                Me.SelectNextControl(Me.uclKariSeikyuKbn, True, True, True, True)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方請求区分で埋め込みガイドを選択した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 貸方科目コードにフォーカスが取得された時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclKashiKamokuCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKashiKamokuCode.Enter

        ' The credit account code uses IsKoteiCopy instead of the tax stop test to decide whether
        ' the guide is shown.
        Try

            '科目コードの操作分岐
            If Me.IsKoteiCopy(sender) Then
                ' When IsKoteiCopy holds, the guide is suppressed and the embedded area is left
                ' untouched.
                Me.uclKashiKamokuCode.IsShowGuide = False
            Else
                Me.uclKashiKamokuCode.IsShowGuide = True
            End If


            '実体ガイドの埋め込み分岐
            If GetGuideDispKbn(sender) AndAlso Me.uclKashiKamokuCode.IsShowGuide Then
                ' The embedded area opens only when GetGuideDispKbn allows it and the guide is
                ' shown.
                Me.ChangeImplantGuideArea(True)

                SetFunction(FunctionType.F2Key, "")
                SetFunction(FunctionType.F3Key, "")
            Else
                If Me.uclKashiKamokuCode.IsShowGuide Then
                    Me.ChangeImplantGuideArea(False)
                End If
            End If

            '表示ガイド検索ファンクション処理
            Me.SetFunction(FunctionType.SF7Key, "")

            '勘定科目検索ファンクション処理
            Call Me.SetFunctionSF5Key(sender)

            ' Here SF5 is set with the sender, whereas the tax fields pass Nothing. SF6 is offered
            ' only when ShiwakeDataView has at least one row, and with zero rows SF6 is left as it
            ' was.
            If Not Me.ShiwakeDataView.Count.Equals(0) Then
                '仕訳一覧ファンクション処理(消費税集計VerUP 2014/02/25)
                Me.SetFunction(FunctionType.SF6Key, "")
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方科目コードにフォーカスする時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

End Class
