' Event handlers for a dialog that edits three summary kinds (Renso, Key, Code), each with its own
' text, furigana box, tax-category editor, claim-category combo and special-case (Tokurei) combo.
' For each kind, entering the text clears a reading buffer, IME result strings are appended to it,
' and leaving the text copies the buffer into an empty furigana box. Tax editors apply defaults
' through SetKazeiKbnBetsuShohizeiKbnDefault only when marked Modified. A claim-category choice
' enables or disables its Tokurei combo, and that combo's handler keeps a label in step. OK
' validates, saves, sends the result through a gateway and closes the dialog.
Option Strict Off


Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Zai.Fw
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Imports Jalnorex.Ixvorio.Zai.Sw.Data

Partial Public Class frmZaiSwTekiyoInput
    Inherits FormBase

#Region " Private Field Declarations "


#End Region

#Region " Event "

    '連想ラジオボタン変更イベント
    Private Sub optTekiyoRensoKariKashiKbn_CheckedChanged(sender As Object, e As EventArgs) Handles optTekiyoRensoKariKashiKbn1.CheckedChanged, optTekiyoRensoKariKashiKbn0.CheckedChanged

        ' Both radio buttons share this handler, so it can run for each button on one switch, and
        ' each run reads the current Checked states. Option 0 selects KariKamokuRow and option 1
        ' selects KashiKamokuRow. If neither is checked, Nothing is passed on to
        ' SetRensoSeikyuKbnEnabled.
        Try
            '課税区分が入っている場合解除しない
            If uclTekiyoRensoKazeiKbn.DBValue IsNot DBNull.Value Then
                ' While a Renso tax category holds a value, the claim-category state is left as it
                ' is, so switching between the debit and credit row does not change it.
                Return
            End If

            Dim targetKamoku As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Nothing

            If optTekiyoRensoKariKashiKbn0.Checked = True Then
                targetKamoku = KariKamokuRow
            ElseIf optTekiyoRensoKariKashiKbn1.Checked = True Then
                targetKamoku = KashiKamokuRow
            End If

            Call SetRensoSeikyuKbnEnabled(targetKamoku)

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("登録科目の選択変更時の処理で例外が発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    Private Sub txtTekiyoRensoTekiyo_Enter(sender As Object, e As EventArgs) Handles txtTekiyoRensoTekiyo.Enter
        ' Clearing the buffer on entry keeps readings typed during an earlier visit from being
        ' added to this one.
        Try
            '連想摘要摘要内容にフォーカスする時にフリガナ一次保存
            rensoTekiyoTmpFurigana = String.Empty
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("連想摘要 摘要内容にフォーカスする時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub rensoTekiyoFurigana_ResultString(sender As Object, e As GrapeCity.Win.Input.ResultStringEventArgs) Handles rensoTekiyoFurigana.ResultString
        ' ResultString fires once per IME confirmation. Two confirmations with reading strings "A"
        ' and "B" leave the buffer holding "AB".
        Try
            '連想摘要摘要内容でIME入力時にIME文字列を一次保存
            rensoTekiyoTmpFurigana = rensoTekiyoTmpFurigana & e.ReadString
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("連想摘要 摘要内容でIME入力した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub txtTekiyoRensoTekiyo_Leave(sender As Object, e As EventArgs) Handles txtTekiyoRensoTekiyo.Leave
        ' The buffer is copied only when the furigana box is empty and the text is not. A reading
        ' the user typed by hand is kept, and clearing the text leaves the furigana untouched.
        ' Example: text entered, furigana empty, buffer "AB" gives furigana "AB".
        Try
            '連想摘要摘要内容からフォーカスが外れる時に内容が存在しない場合一次保存内容を設定
            If (txtTekiyoRensoFurigana.Text.Equals(String.Empty) AndAlso
                    Not txtTekiyoRensoTekiyo.Text.Equals(String.Empty)) Then

                txtTekiyoRensoFurigana.Text = rensoTekiyoTmpFurigana

            End If
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("連想摘要 摘要内容からフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub uclTekiyoRensoKazeiKbn_Validated(sender As Object, e As EventArgs) Handles uclTekiyoRensoKazeiKbn.Validated

        ' Validated fires on every focus change, so the Modified check limits the default setting
        ' to real edits. GuideSelected sets Modified so that a popup pick counts as an edit too.
        Try

            '変更がない場合
            If uclTekiyoRensoKazeiKbn.Modified = False Then
                Return
            End If

            '課税区分別消費税区分にデフォルト値を設定
            Call SetKazeiKbnBetsuShohizeiKbnDefault()

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("課税区分が確定した後に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    Private Sub uclTekiyoRensoKazeiKbn_KeyDown(sender As Object, e As KeyEventArgs) Handles uclTekiyoRensoKazeiKbn.KeyDown
        Try
            ' Shift+F2 pages the editor's list back and Shift+F3 pages it forward. Here And on two
            ' Booleans evaluates both sides but gives the same result as AndAlso.
            If e.KeyCode = Keys.F2 And e.Shift = True Then
                '前頁スクロール
                uclTekiyoRensoKazeiKbn.PageScroll(True)

            ElseIf e.KeyCode = Keys.F3 And e.Shift = True Then
                '次頁スクロール
                uclTekiyoRensoKazeiKbn.PageScroll(False)

            End If
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("課税区分上でキー押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub uclTekiyoRensoKazeiKbn_KeyExit(sender As Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclTekiyoRensoKazeiKbn.KeyExit
        ' Only Enter and Tab move focus forward. The SelectNextControl arguments mean forward, tab
        ' stops only, include nested controls, and wrap at the end.
        Try
            '次の項目へ移動
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter OrElse e.Key = GrapeCity.Win.Input.ExitKeys.Tab Then
                Me.SelectNextControl(DirectCast(uclTekiyoRensoKazeiKbn, Control), True, True, True, True)
            End If
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("課税区分からキー押下でフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub uclTekiyoRensoKazeiKbn_GuideSelected(SelectData As DataSet) Handles uclTekiyoRensoKazeiKbn.GuideSelected
        ' Modified is set before focus moves so that the Validated handler, which runs as focus
        ' leaves, applies the tax-based defaults for a value picked from the guide.
        Try
            uclTekiyoRensoKazeiKbn.Modified = True
            '次の項目へ移動
            Me.SelectNextControl(DirectCast(uclTekiyoRensoKazeiKbn, Control), True, True, True, True)
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("課税区分でポップアップガイドを選択した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub txtTekiyoKeyTekiyo_Enter(sender As Object, e As EventArgs) Handles txtTekiyoKeyTekiyo.Enter
        ' Key counterpart of the Renso entry handler: it resets keyTekiyoTmpFurigana for a new
        ' editing visit.
        Try
            'キー摘要摘要内容にフォーカスする時にフリガナ一次保存
            keyTekiyoTmpFurigana = String.Empty
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("キー摘要 摘要内容にフォーカスする時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub keyTekiyoFurigana_ResultString(sender As Object, e As GrapeCity.Win.Input.ResultStringEventArgs) Handles keyTekiyoFurigana.ResultString
        ' Appends each confirmed IME reading for the Key text into keyTekiyoTmpFurigana.
        Try
            'キー摘要摘要内容でIME入力時にIME文字列を一次保存
            keyTekiyoTmpFurigana = keyTekiyoTmpFurigana & e.ReadString
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("キー摘要 摘要内容でIME入力した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub txtTekiyoKeyTekiyoLeave(sender As Object, e As EventArgs) Handles txtTekiyoKeyTekiyo.Leave
        ' Fills the Key furigana from the buffer only when the furigana is empty and the Key text
        ' is not.
        Try
            'キー摘要摘要内容からフォーカスが外れる時に内容が存在しない場合一次保存内容を設定
            If (txtTekiyoKeyFurigana.Text.Equals(String.Empty) AndAlso
                    Not txtTekiyoKeyTekiyo.Text.Equals(String.Empty)) Then

                txtTekiyoKeyFurigana.Text = keyTekiyoTmpFurigana

            End If
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("キー摘要 摘要内容からフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub uclTekiyoKeyKazeiKbn_Validated(sender As Object, e As EventArgs) Handles uclTekiyoKeyKazeiKbn.Validated

        ' Key tax editor: defaults are applied only after a real edit or a guide pick, both of
        ' which leave Modified True.
        Try

            '変更がない場合
            If uclTekiyoKeyKazeiKbn.Modified = False Then
                Return
            End If

            '課税区分別消費税区分にデフォルト値を設定
            Call SetKazeiKbnBetsuShohizeiKbnDefault()

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("課税区分が確定した後に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    Private Sub uclTekiyoKeyKazeiKbn_KeyDown(sender As Object, e As KeyEventArgs) Handles uclTekiyoKeyKazeiKbn.KeyDown
        ' Shift+F2 and Shift+F3 page the Key tax editor's list back and forward.
        Try
            If e.KeyCode = Keys.F2 And e.Shift = True Then
                '前頁スクロール
                uclTekiyoKeyKazeiKbn.PageScroll(True)

            ElseIf e.KeyCode = Keys.F3 And e.Shift = True Then
                '次頁スクロール
                uclTekiyoKeyKazeiKbn.PageScroll(False)

            End If
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("課税区分上でキー押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub uclTekiyoKeyKazeiKbn_KeyExit(sender As Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclTekiyoKeyKazeiKbn.KeyExit
        ' Enter or Tab on the Key tax editor moves to the next tab stop, wrapping around.
        Try
            '次の項目へ移動
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter OrElse e.Key = GrapeCity.Win.Input.ExitKeys.Tab Then
                Me.SelectNextControl(DirectCast(uclTekiyoKeyKazeiKbn, Control), True, True, True, True)
            End If
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("課税区分からキー押下でフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub uclTekiyoKeyKazeiKbn_GuideSelected(SelectData As DataSet) Handles uclTekiyoKeyKazeiKbn.GuideSelected
        ' Marks the Key tax editor Modified so its Validated handler applies defaults when focus
        ' moves on.
        Try
            uclTekiyoKeyKazeiKbn.Modified = True
            '次の項目へ移動
            Me.SelectNextControl(DirectCast(uclTekiyoKeyKazeiKbn, Control), True, True, True, True)
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("課税区分でポップアップガイドを選択した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


    Private Sub txtCodeTekiyoID_Enter(sender As Object, e As EventArgs) Handles txtCodeTekiyoID.Enter
        ' Opens the code guide each time the code box gets focus, using TekiyoCodeGuideData as its
        ' source.
        Try
            'コードにフォーカスする時にガイド表示
            guiTekiyoCode.DisplayGuide(TekiyoCodeGuideData)

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("コードにフォーカスする時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    Private Sub txtCodeTekiyoID_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCodeTekiyoID.KeyDown
        ' While the guide is shown, Shift+F2 and Shift+F3 page its list back and forward.
        Try
            'ページスクロールキー押下時
            If e.KeyCode = Keys.F2 AndAlso e.Shift = True Then
                guiTekiyoCode.PageScroll(True)
            ElseIf e.KeyCode = Keys.F3 AndAlso e.Shift = True Then
                guiTekiyoCode.PageScroll(False)
            End If
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("コード上でキー押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    Private Sub txtCodeTekiyoID_Leave(sender As Object, e As EventArgs) Handles txtCodeTekiyoID.Leave
        ' DeleteGuide closes the guide and returns the selection as a DataSet, or Nothing when
        ' there is none. When a selection comes back, the CodeTekiyoID of its first row is copied
        ' into the box, and Modified is set so later change checks treat it as an edit.
        Try
            'コード入力からフォーカスが外れる時
            Dim selectData As DataSet
            selectData = guiTekiyoCode.DeleteGuide
            If Not selectData Is Nothing Then
                txtCodeTekiyoID.Text = NullReplace.NStr(selectData.Tables(0).Rows(0).Item("CodeTekiyoID"))
                txtCodeTekiyoID.Modified = True
            End If
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("コードからフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    Private Sub guiTekiyoCode_GuideClose(SelectData As DataSet, IsOKClose As Boolean) Handles guiTekiyoCode.GuideClose
        ' Only an OK close copies the value and moves focus. Option Strict Off allows the row's
        ' Object value to be assigned straight to Text, and the code reads row 0 of table 0.
        Try
            'ガイドを閉じる時
            If IsOKClose Then
                txtCodeTekiyoID.Text = SelectData.Tables(0).Rows(0)("CodeTekiyoID")
                '次項目に移動
                Me.SelectNextControl(DirectCast(txtCodeTekiyoID, Control), True, True, True, True)
            End If
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("固定摘要ポップアップガイドを閉じる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub txtTekiyoCodeTekiyo_Enter(sender As Object, e As EventArgs) Handles txtTekiyoCodeTekiyo.Enter
        ' Code counterpart of the entry handler: it clears codeTekiyoTmpFurigana.
        Try
            'コード摘要摘要内容にフォーカスする時にフリガナ一次保存
            codeTekiyoTmpFurigana = String.Empty
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("コード摘要 摘要内容にフォーカスする時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub codeTekiyoFurigana_ResultString(sender As Object, e As GrapeCity.Win.Input.ResultStringEventArgs) Handles codeTekiyoFurigana.ResultString
        ' Accumulates confirmed IME readings for the Code text.
        Try
            'コード摘要摘要内容でIME入力時にIME文字列を一次保存
            codeTekiyoTmpFurigana = codeTekiyoTmpFurigana & e.ReadString
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("コード摘要 摘要内容でIME入力した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub txtTekiyoCodeTekiyo_Leave(sender As Object, e As EventArgs) Handles txtTekiyoCodeTekiyo.Leave
        ' Copies the buffered reading into the Code furigana only when that box is empty and the
        ' Code text is filled.
        Try
            'コード摘要摘要内容からフォーカスが外れる時に内容が存在しない場合一次保存内容を設定
            If (txtTekiyoCodeFurigana.Text.Equals(String.Empty) AndAlso
                    Not txtTekiyoCodeTekiyo.Text.Equals(String.Empty)) Then

                txtTekiyoCodeFurigana.Text = codeTekiyoTmpFurigana

            End If
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("コード摘要 摘要内容からフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    Private Sub uclTekiyoCodeKazeiKbn_Validated(sender As Object, e As EventArgs) Handles uclTekiyoCodeKazeiKbn.Validated

        ' Code tax editor: SetKazeiKbnBetsuShohizeiKbnDefault runs only when Modified is True.
        Try

            '変更がない場合
            If uclTekiyoCodeKazeiKbn.Modified = False Then
                Return
            End If

            '課税区分別消費税区分にデフォルト値を設定
            Call SetKazeiKbnBetsuShohizeiKbnDefault()

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("課税区分が確定した後に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub
    Private Sub uclTekiyoCodeKazeiKbn_KeyDown(sender As Object, e As KeyEventArgs) Handles uclTekiyoCodeKazeiKbn.KeyDown
        ' Shift+F2 and Shift+F3 page the Code tax editor's list back and forward.
        Try
            If e.KeyCode = Keys.F2 And e.Shift = True Then
                '前頁スクロール
                uclTekiyoCodeKazeiKbn.PageScroll(True)

            ElseIf e.KeyCode = Keys.F3 And e.Shift = True Then
                '次頁スクロール
                uclTekiyoCodeKazeiKbn.PageScroll(False)

            End If
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("課税区分上でキー押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    Private Sub uclTekiyoCodeKazeiKbn_KeyExit(sender As Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclTekiyoCodeKazeiKbn.KeyExit
        ' Enter or Tab leaves the Code tax editor for the next tab stop.
        Try
            '次の項目へ移動
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter OrElse e.Key = GrapeCity.Win.Input.ExitKeys.Tab Then
                Me.SelectNextControl(DirectCast(uclTekiyoCodeKazeiKbn, Control), True, True, True, True)
            End If
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("課税区分からキー押下でフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    Private Sub uclTekiyoCodeKazeiKbn_GuideSelected(SelectData As DataSet) Handles uclTekiyoCodeKazeiKbn.GuideSelected
        ' Sets Modified so that leaving after a guide pick triggers the Code tax defaults.
        Try
            uclTekiyoCodeKazeiKbn.Modified = True
            '次の項目へ移動
            Me.SelectNextControl(DirectCast(uclTekiyoCodeKazeiKbn, Control), True, True, True, True)

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("課税区分でポップアップガイドを選択した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    '(登録科目)請求区分選択変更処理
    Private Sub uclTekiyoSeikyuKbn_SelectedIndexChanged(sender As Object, e As EventArgs) _
        Handles uclTekiyoRensoSeikyuKbn.SelectedIndexChanged,
                uclTekiyoKeySeikyuKbn.SelectedIndexChanged,
                uclTekiyoCodeSeikyuKbn.SelectedIndexChanged

        ' A single handler serves all three claim combos. It finds the first master row whose
        ' SeikyuKbn equals the sender's Value. When nothing matches, a new ZaiFwSeikyuKbnData is
        ' used so that ControlKbn can still be read below without a null reference.
        Try

            '請求区分マスタを取得
            Dim seikyuKbn = (
            From row As ZaiFwSeikyuKbnData In m_seikyuKbnMasterData
            Where row.SeikyuKbn = DirectCast(sender, ZaiFwSeikyuKbnComboEditor).Value
            ).FirstOrDefault()

            '抽出結果の設定
            If seikyuKbn Is Nothing Then
                seikyuKbn = New ZaiFwSeikyuKbnData
            End If

            '対象の特例区分コンボを取得
            Dim tokureiComb As JalnorexComboEditor = Nothing
            ' The sender is matched by reference to its own Tokurei combo. Any other sender leaves
            ' tokureiComb as Nothing, and nothing is changed.
            If sender Is uclTekiyoRensoSeikyuKbn Then
                '連想科目
                tokureiComb = cmbRensoTokurei
            ElseIf sender Is uclTekiyoKeySeikyuKbn Then
                'キー摘要
                tokureiComb = cmbKeyTokurei
            ElseIf sender Is uclTekiyoCodeSeikyuKbn Then
                'コード摘要
                tokureiComb = cmbCodeTokurei
            End If

            ' Enabled is True only when ControlKbn equals "1". For example, "0" disables the
            ' combo, which raises EnabledChanged, and that handler resets the selection to index
            ' 0.
            If Not tokureiComb Is Nothing Then
                '特例区分コンボの活性制御 請求区分.コントロール区分が１の場合、活性
                tokureiComb.Enabled = (seikyuKbn.ControlKbn = "1")
            End If

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("請求区分の選択変更時の処理で例外が発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    '請求区分キー押下処理
    Private Sub uclTekiyoSeikyuKbn_KeyDown(sender As Object, e As KeyEventArgs) _
        Handles uclTekiyoRensoSeikyuKbn.KeyDown,
                uclTekiyoKeySeikyuKbn.KeyDown,
                uclTekiyoCodeSeikyuKbn.KeyDown
        ' Delete on a claim combo clears it only when the paired tax editor is already empty.
        ' Setting e.Handled then stops the combo's own Delete handling. If the tax editor has a
        ' value, the key is passed through unchanged.
        Try
            'Deleteキー押下
            If e.KeyCode = Keys.Delete Then
                Dim kazeiKbn As ZaiFwKazeiKbnTextEditor = Nothing
                If sender Is uclTekiyoRensoSeikyuKbn Then
                    '連想科目
                    kazeiKbn = uclTekiyoRensoKazeiKbn
                ElseIf sender Is uclTekiyoKeySeikyuKbn Then
                    'キー摘要
                    kazeiKbn = uclTekiyoKeyKazeiKbn
                ElseIf sender Is uclTekiyoCodeSeikyuKbn Then
                    'コード摘要
                    kazeiKbn = uclTekiyoCodeKazeiKbn
                End If

                '請求区分にDeleteが押下され、対応する課税区分が消去されている場合、
                '請求区分も消去する
                If Not kazeiKbn Is Nothing AndAlso kazeiKbn.DBValue Is DBNull.Value Then
                    DirectCast(sender, ZaiFwSeikyuKbnComboEditor).DBValue = DBNull.Value
                    e.Handled = True
                End If

            End If
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("請求区分のキー押下時の処理で例外が発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    '特例コンボエディタ活性制御
    Private Sub cmbTokurei_EnabledChanged(sender As Object, e As EventArgs) Handles cmbCodeTokurei.EnabledChanged, cmbRensoTokurei.EnabledChanged, cmbKeyTokurei.EnabledChanged

        Try

            ' Option Strict Off lets the Object sender be assigned to the combo type without an
            ' explicit cast.
            Dim cmb As JalnorexComboEditor = sender

            ' The label is found by name, replacing "cmb" with "lbl" inside the same parent; for
            ' example, cmbRensoTokurei maps to lblRensoTokurei. A combo with an empty name is
            ' therefore skipped.
            If cmb.Name = String.Empty Then
                Return
            End If

            ' A disabled combo is reset to index 0 so that it holds no leftover selection. The
            ' matching label then takes the same Enabled state.
            If cmb.Enabled = False Then
                cmb.SelectedIndex = 0
            End If

            'ラベルの活性制御
            cmb.Parent.Controls(cmb.Name.Replace("cmb", "lbl")).Enabled = cmb.Enabled

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("請求区分の活性制御時に例外が発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    '更新処理を行う前にチェックを行う
    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click

        Try

            ' The gateway is created before validation, and when validation fails the dialog stays
            ' open with nothing saved.
            Dim tekiyoInputLogicGW = New ServiceGateway.ZaiSwTekiyoInputBusinessLogicGW

            If Not IsValidTekiyoInput() Then
                Return
            End If

            '入力データの保存
            SaveData()

            ' SaveData must run before this call so that TekiyoInputResultData holds the form's
            ' current values when it is sent.
            tekiyoInputLogicGW.SetData(Me.UserContext, TekiyoInputResultData)

            Dim updateMaster As ZaiFwConst.UpdateMaster

            ' TagetTekiyo chooses both UpdatetekiyoType, which records the kind that was saved,
            ' and the UpdateMaster constant that is reported below.
            Select Case TekiyoInputResultData.TagetTekiyo
                Case TekiyoKbn.Renso
                    UpdatetekiyoType = (frmZaiSwTekiyoInput.TekiyoKbn.Renso)
                    updateMaster = ZaiFwConst.UpdateMaster.ZAI_SW_TEKIYO_RENSO
                Case TekiyoKbn.Key
                    UpdatetekiyoType = (frmZaiSwTekiyoInput.TekiyoKbn.Key)
                    updateMaster = ZaiFwConst.UpdateMaster.ZAI_SW_TEKIYO_KEY
                Case TekiyoKbn.Code
                    UpdatetekiyoType = (frmZaiSwTekiyoInput.TekiyoKbn.Code)
                    updateMaster = ZaiFwConst.UpdateMaster.ZAI_SW_TEKIYO_CODE
            End Select

            'マルチユーザー機能が有効な場合
            If ZaiFwUIUtil.IsMultiUserEnable = True Then
                '共有マスタの更新(他)
                Dim logicGW As New Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway.ZaiFwCommonLogicGW
                ' With multi-user mode on, a shared master update is recorded for the saved kind.
                ' The remaining arguments are passed as empty strings and Nothing.
                logicGW.SetMasterUpdate(Me.UserContext, updateMaster, "", "", Nothing, Nothing)
            End If

            '結果の戻り値
            Me.DialogResult = DialogResult.OK

            '画面の破棄
            Me.Close()

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("ＯＫボタン押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click

        ' Cancel closes the dialog without SaveData or any gateway call, so nothing entered is
        ' sent.
        Try
            '結果の戻り値
            Me.DialogResult = DialogResult.Cancel

            '画面の破棄
            Me.Close()

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("キャンセルボタン押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

End Class
