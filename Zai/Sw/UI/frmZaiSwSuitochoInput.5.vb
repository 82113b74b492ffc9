' Handles the keyboard, focus and validation events for the slip-date day field, the
' internal-transaction checkbox and the counterpart account, sub-account and department code
' inputs of this partial form. Each code input follows the same cycle: Enter decides whether the
' embedded guide is shown and sets the function keys, GotFocus runs the fixed-copy step,
' Validating looks the code up and can cancel, Validated clears Modified and refreshes linked
' fields, and Leave clears the function keys. KeyExit and the dialog-key handler copy the previous
' row's value into an empty field when moving on from row 2 or later. These steps set the shared
' isForwardTabMove and isForwardTabMoveByEnter flags, and their branches depend on FixKomokuKbn
' and CurrentDenpyoIndex.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Sw.Data

Partial Public Class frmZaiSwSuitochoInput
    Inherits frmZaiSwShiwakeInputBase

#Region "変数"

#End Region

#Region "コントロール"

#End Region

#Region "イベント処理"

    ''' <summary>
    ''' KeyExitイベント
    ''' </summary>
    ''' <param name="sender">イベントを発生させたコントロール</param>
    ''' <param name="e">イベントオブジェクト</param>
    Private Sub txtDenpyoDateDay_KeyExit(sender As Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtDenpyoDateDay.KeyExit

        ' When FixKomokuKbn is set, the four navigation keys are routed to EditAffirmation and
        ' nothing else runs. True is passed for the backward keys (Up, ShiftTab) and False for the
        ' forward keys (Down, Tab).
        Try
            If FixKomokuKbn Then
                If e.Key = GrapeCity.Win.Input.ExitKeys.Up OrElse e.Key = GrapeCity.Win.Input.ExitKeys.ShiftTab Then
                    EditAffirmation(True)
                    Return
                End If
            End If

            If FixKomokuKbn Then
                If e.Key = GrapeCity.Win.Input.ExitKeys.Down OrElse e.Key = GrapeCity.Win.Input.ExitKeys.Tab Then
                    EditAffirmation(False)
                    Return
                End If
            End If

            '修正項目が「1:変更しない」の場合
            If Not FixKomokuKbn AndAlso e.Key = GrapeCity.Win.Input.ExitKeys.Up Then
                '値が未入力の場合
                If txtDenpyoDateDay.Text.Equals(String.Empty) Then
                    '２行目以降の場合
                    If 1 < CurrentDenpyoIndex Then
                        '１行上の値をコピーする
                        Me.txtDenpyoDateDay.DBValue = Me.PreShiwakeDenpyo.NDenpyoDay
                        ' The copied day is pushed through ValidatedDenpyoDate at once, so the
                        ' linked date handling runs just as if the user had typed the value.
                        ValidatedDenpyoDate(True, True)
                    End If
                End If

                ' Up sets both forward flags and returns. The checks for ShiftTab below are only
                ' reached by keys other than Up.
                isForwardTabMove = True
                isForwardTabMoveByEnter = True

                Return
            End If

            'フォーカスは移動する
            If e.Key = GrapeCity.Win.Input.ExitKeys.ShiftTab Then
                ' ShiftTab is marked as a forward move here. Other keys, such as Down or Tab when
                ' FixKomokuKbn is off, leave the flags unchanged.
                isForwardTabMove = True
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("伝票日付(日)からキー押下でフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Leaveイベント
    ''' </summary>
    ''' <param name="sender">イベントを発生させたコントロール</param>
    ''' <param name="e">イベントオブジェクト</param>
    Private Sub txtDenpyoDateDay_Leave(sender As Object, e As EventArgs) Handles txtDenpyoDateDay.Leave

        ' WinForms raises Leave before Validating, so SF5 and SF6 are cleared even when validation
        ' later keeps focus in this field.
        Try

            'SFキー情報をクリアする
            Call ClearFunction(FunctionType.SF5Key)
            Call ClearFunction(FunctionType.SF6Key)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("伝票日付(日)からフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#Region "内部取引区分"

    ''' <summary>
    ''' Enterイベント
    ''' </summary>
    ''' <param name="sender">イベントを発生させたコントロール</param>
    ''' <param name="e">イベントオブジェクト</param>
    Private Sub chkNaibuTorihikiKbn_Enter(sender As Object, e As EventArgs) Handles chkNaibuTorihikiKbn.Enter

        ' Entering the checkbox always turns the embedded guide area off, because the checkbox has
        ' no code guide.
        Try
            ChangeImplantGuideArea(False)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("内部取引区分にフォーカスする時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' GotFocusイベント
    ''' </summary>
    ''' <param name="sender">イベントを発生させたコントロール</param>
    ''' <param name="e">イベントオブジェクト</param>
    Private Sub chkNaibuTorihikiKbn_GotFocus(sender As Object, e As EventArgs) Handles chkNaibuTorihikiKbn.GotFocus

        Try
            ' The checkbox and the line box around it are both given the focus color, so the whole
            ' item appears highlighted.
            Me.chkNaibuTorihikiKbn.BackColor = FocusBackColor
            Me.linNaibuTorihikiKbnBox.BackColor = FocusBackColor

            ' ExecSkip runs after the colors are set, so the highlight is applied even if focus is
            ' moved on from here.
            ExecSkip(sender, False)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("内部取引区分にフォーカスした時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' キー入力時のプロセス処理(内部取引区分)
    ''' </summary>
    ''' <param name="keyData">キー</param>
    Private Function ProcessDialogKeyNaibuTorihikiKbn(ByVal keyData As Keys) As Boolean

        ' Returns True only for Enter, which marks the key as handled. Tab and Shift+Tab move
        ' focus themselves but return False, and every other key returns False with nothing done.
        Try

            'ENTER押下時
            If keyData = Keys.Enter Then

                '未チェックの場合
                If Not Me.chkNaibuTorihikiKbn.Checked Then
                    '２行目以降の場合
                    If 1 < CurrentDenpyoIndex Then
                        '一つ上の行の値をコピーする
                        Me.chkNaibuTorihikiKbn.Checked = Me.PreShiwakeDenpyo.NaibuTorihikiKbn
                    End If
                End If

                ' The flags are set before SelectNextControl, so the handlers of the next control
                ' can see that this move came from Enter.
                isForwardTabMove = True
                isForwardTabMoveByEnter = True

                '次の項目にフォーカスを移す
                SelectNextControl(chkNaibuTorihikiKbn, True, True, True, True)
                Return True

                'TAB押下時(次へ)
            ElseIf keyData = Keys.Tab Then

                isForwardTabMove = True
                '次の項目にフォーカスを移す
                Me.SelectNextControl(chkNaibuTorihikiKbn, True, True, True, True)

                'SHIFT TAB押下時(戻る)
            ElseIf keyData = (Keys.Shift + Keys.Tab) Then

                '前の項目にフォーカスを移す
                Me.SelectNextControl(chkNaibuTorihikiKbn, False, True, True, True)
            End If

            Return False

        Catch ex As Exception
            ' After the error message the function reaches its end without a Return, so VB gives
            ' back the default False.
            UIUtil.ShowErrorMessage("内部取引区分のキー入力時の処理で例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Function

#End Region

#Region "相手方科目コード"

    ''' <summary>
    ''' Enterイベント
    ''' </summary>
    ''' <param name="sender">イベントを発生させたコントロール</param>
    ''' <param name="e">イベントオブジェクト</param>
    Private Sub uclAitekataKamokuCode_Enter(sender As Object, e As EventArgs) Handles uclAitekataKamokuCode.Enter

        ' When IsKoteiCopy reports this field as a fixed copy, the guide is hidden. In that case
        ' neither ChangeImplantGuideArea call below runs, and the guide area stays as the previous
        ' field left it.
        Try
            '画面項目個別制御
            If Me.IsKoteiCopy(sender) Then
                Me.uclAitekataKamokuCode.IsShowGuide = False
            Else
                Me.uclAitekataKamokuCode.IsShowGuide = True
            End If

            ' GetGuideDispKbn decides whether the area is switched on or off. This only applies
            ' when the guide is allowed for this field.
            If GetGuideDispKbn(sender) AndAlso Me.uclAitekataKamokuCode.IsShowGuide Then
                ChangeImplantGuideArea(True)
            ElseIf Me.uclAitekataKamokuCode.IsShowGuide Then
                ChangeImplantGuideArea(False)
            End If

            'ガイド情報エリアが有効だったら
            If MyBase.UseImplantGuideArea Then

                'ガイド、消費税ガイドのいずれかが表示されているとき
                If GetGuideDispKbn(sender) OrElse MyBase.ShohizeiGuide.Visible Then

                    'ファンクションを無効にする
                    Call Me.SetFunction(FunctionType.F2Key, "")
                    ' F2 and F3 are blanked only when the embedded guide area is in use and either
                    ' the code guide or the consumption-tax guide is visible. SF7 is blanked every
                    ' time.
                    Call Me.SetFunction(FunctionType.F3Key, "")
                End If
            End If

            'ファンクションをクリア
            Call Me.SetFunction(FunctionType.SF7Key, "")

            'SFキー情報をセットする
            Call Me.SetFunctionSF5Key(sender)

            'SFキー情報をクリアする
            If Not Me.ShiwakeDataView.Count.Equals(1) Then
                ' SF6 is blanked unless the journal view holds exactly one row. For example, with
                ' 1 row SF6 stays as set, and with 0 or 3 rows it is cleared.
                Call Me.SetFunction(FunctionType.SF6Key, "")
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("相手方科目コードにフォーカスした時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' GotFocusイベント
    ''' </summary>
    ''' <param name="sender">イベントを発生させたコントロール</param>
    ''' <param name="e">イベントオブジェクト</param>
    Private Sub uclAitekataKamokuCode_GotFocus(sender As Object, e As EventArgs) Handles uclAitekataKamokuCode.GotFocus

        ' GotFocus follows Enter, so the fixed copy runs after the guide state and function keys
        ' have been decided.
        Try
            '値の複写
            ExecKoteiCopy(sender)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("相手方科目コードにフォーカスした時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Validatingイベント
    ''' </summary>
    ''' <param name="sender">イベントを発生させたコントロール</param>
    ''' <param name="e">イベントオブジェクト</param>
    Private Sub uclAitekataKamokuCode_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles uclAitekataKamokuCode.Validating

        ' Unmodified input is skipped, and an empty code is accepted. Only a non-empty code for
        ' which GetKamokuNaibuID returns -1 is rejected.
        Try
            '検証入力あり
            If Not Me.uclAitekataKamokuCode.Modified Then
                Return
            End If

            If Not uclAitekataKamokuCode.Text.Equals(String.Empty) Then
                '除外マスタに存在しない場合
                If uclAitekataKamokuCode.GetKamokuNaibuID.Equals(-1) Then
                    '値が不正
                    Me.uclAitekataKamokuCode.SetError()      'エラー設定
                    ' The message is reserved rather than shown at once. Selecting all the text
                    ' lets the user retype over the bad code.
                    MyBase.ReserveShowMessage("Zai_Err_KamokuCode", Me.uclAitekataKamokuCode)
                    Me.uclAitekataKamokuCode.SelectAll()
                    ' Cancelling keeps focus in this control and stops Validated from firing, so
                    ' RefleshLinkByAitekataKamoku does not run for a rejected code.
                    e.Cancel = True
                    Return
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("相手方科目コードを検証する時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Validatedイベント
    ''' </summary>
    ''' <param name="sender">イベントを発生させたコントロール</param>
    ''' <param name="e">イベントオブジェクト</param>
    Private Sub uclAitekataKamokuCode_Validated(sender As Object, e As EventArgs) Handles uclAitekataKamokuCode.Validated

        ' Modified is reset before the refresh, so a later validation pass with no new edit
        ' returns early and does not refresh the linked fields again.
        Try
            'エラーではない、または変更されていない場合
            If Not Me.uclAitekataKamokuCode.Modified Then
                Return
            End If

            '入力利用変数を初期化する
            Me.uclAitekataKamokuCode.Modified = False

            '相手方科目が検証された際に発生するイベント
            RefleshLinkByAitekataKamoku(True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("相手方科目コードの検証が終了した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' KeyExitイベント
    ''' </summary>
    ''' <param name="sender">イベントを発生させたコントロール</param>
    ''' <param name="e">イベントオブジェクト</param>
    Private Sub uclAitekataKamokuCode_KeyExit(sender As Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclAitekataKamokuCode.KeyExit

        ' The FixKomokuKbn routing is the same as for the date day field. Without that flag, Up
        ' fills an empty field from the previous row and then makes sure focus moves forward.
        Try
            If Me.FixKomokuKbn Then
                If e.Key = GrapeCity.Win.Input.ExitKeys.Up OrElse e.Key = GrapeCity.Win.Input.ExitKeys.ShiftTab Then
                    EditAffirmation(True)
                    Return
                End If
            End If

            If Me.FixKomokuKbn Then
                If e.Key = GrapeCity.Win.Input.ExitKeys.Down OrElse e.Key = GrapeCity.Win.Input.ExitKeys.Tab Then
                    EditAffirmation(False)
                    Return
                End If
            End If

            '修正項目が「1:変更しない」の場合
            If (Not Me.FixKomokuKbn AndAlso e.Key = GrapeCity.Win.Input.ExitKeys.Up) Then
                '値が未入力の場合
                If Me.uclAitekataKamokuCode.Text.Equals(String.Empty) Then

                    '２行目以降の場合
                    If 1 < CurrentDenpyoIndex Then
                        '１行上の値をコピーする
                        Me.uclAitekataKamokuCode.DBValue = Me.PreShiwakeDenpyo.NAiteKamokuCode
                        ' The refresh is called directly after the copy instead of being left to
                        ' the Validated handler.
                        Call Me.RefleshLinkByAitekataKamoku(True)
                    End If
                End If

                isForwardTabMove = True
                isForwardTabMoveByEnter = True

                ' The expected next stop is the first enabled control in the order sub-account,
                ' department, input class, then description. For example, if the sub-account is
                ' disabled but the department is enabled, the department is expected.
                Dim nextControl As Control
                If Me.uclAitekataHojoCode.Enabled Then
                    nextControl = Me.uclAitekataHojoCode
                ElseIf Me.uclAitekataBumonCode.Enabled Then
                    nextControl = Me.uclAitekataBumonCode
                ElseIf Me.uclAitekataInputKbn.Enabled Then
                    nextControl = Me.uclAitekataInputKbn
                Else
                    nextControl = Me.uclTekiyo
                End If

                ' Focus is moved forward from this field only when it has not already landed on
                ' the expected control, so a second SelectNextControl does not skip past it.
                If Me.ActiveControl IsNot nextControl Then
                    SelectNextControl(sender, True, True, True, True)
                End If

                Return
            End If

            'フォーカスは移動する
            If Not Me.FixKomokuKbn AndAlso e.Key = GrapeCity.Win.Input.ExitKeys.ShiftTab Then
                ' Without FixKomokuKbn, ShiftTab is handled like Up without the copy: it sets
                ' isForwardTabMove and moves forward using the same next-control test.
                isForwardTabMove = True

                Dim nextControl As Control
                If Me.uclAitekataHojoCode.Enabled Then
                    nextControl = Me.uclAitekataHojoCode
                ElseIf Me.uclAitekataBumonCode.Enabled Then
                    nextControl = Me.uclAitekataBumonCode
                ElseIf Me.uclAitekataInputKbn.Enabled Then
                    nextControl = Me.uclAitekataInputKbn
                Else
                    nextControl = Me.uclTekiyo
                End If

                If Me.ActiveControl IsNot nextControl Then
                    SelectNextControl(sender, True, True, True, True)
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("相手方科目コードからキー押下でフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Leaveイベント
    ''' </summary>
    ''' <param name="sender">イベントを発生させたコントロール</param>
    ''' <param name="e">イベントオブジェクト</param>
    Private Sub uclAitekataKamokuCode_Leave(sender As Object, e As EventArgs) Handles uclAitekataKamokuCode.Leave

        ' Unlike the sub-account and department fields, leaving this field also clears SF6,
        ' matching the SF6 handling in its Enter handler.
        Try
            Call Me.ClearFunction(FunctionType.F2Key)
            Call Me.ClearFunction(FunctionType.F3Key)
            Call Me.ClearFunction(FunctionType.SF5Key)
            Call Me.ClearFunction(FunctionType.SF6Key)
            Call Me.ClearFunction(FunctionType.SF7Key)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("相手方科目コードからフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' GuideSelectedイベント
    ''' </summary>
    ''' <param name="SelectCode">選択コード</param>
    Private Sub uclAitekataKamokuCode_GuideSelected(SelectCode As Object) Handles uclAitekataKamokuCode.GuideSelected

        ' In reference mode a guide selection changes nothing.
        Try
            '参照中
            If CurrentInputAreaMode = InputAreaMode.Reference Then
                Return
            End If

            '選択した行の取得
            Dim selectedRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Me.uclAitekataKamokuCode.GetSelectRow
            ' When FixKomokuKbn is set, only the display name is updated, from the selected row or
            ' cleared when there is none. Focus does not move, and the change goes to
            ' EditAffirmation.
            If Me.FixKomokuKbn Then
                If selectedRow IsNot Nothing Then
                    '表示名をセットする
                    Me.txtAitekataKamokuHyojiName.Text = selectedRow.HyojiName
                Else
                    Me.txtAitekataKamokuHyojiName.Clear()
                End If
                '変更確認状態にする
                EditAffirmation(True)
            Else

                'フォーカスを移してバリデートイベントを発生させる
                Me.uclAitekataKamokuCode.Focus()
                ' Modified is set by hand so that, when SelectNextControl moves focus away,
                ' Validating looks the code up and Validated refreshes the linked fields.
                Me.uclAitekataKamokuCode.Modified = True

                '活性制御
                Me.SetEnabledAitekataKamokuHojoAndBumon(selectedRow)

                isForwardTabMove = True
                isForwardTabMoveByEnter = True

                Me.SelectNextControl(Me.uclAitekataKamokuCode, True, True, True, True)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("相手方科目コードで埋め込みガイドを選択した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region "相手方補助コード"

    ''' <summary>
    ''' Enterイベント
    ''' </summary>
    ''' <param name="sender">イベントを発生させたコントロール</param>
    ''' <param name="e">イベントオブジェクト</param>
    Private Sub uclAitekataHojoCode_Enter(sender As Object, e As EventArgs) Handles uclAitekataHojoCode.Enter

        ' The guide and function-key logic is the same as for the account code, except that SF6 is
        ' left untouched here.
        Try
            '画面項目個別制御
            If Me.IsKoteiCopy(sender) Then
                Me.uclAitekataHojoCode.IsShowGuide = False
            Else
                Me.uclAitekataHojoCode.IsShowGuide = True
            End If
            If GetGuideDispKbn(sender) AndAlso Me.uclAitekataHojoCode.IsShowGuide Then
                ChangeImplantGuideArea(True)
            ElseIf Me.uclAitekataHojoCode.IsShowGuide Then
                ChangeImplantGuideArea(False)
            End If

            'ガイド情報エリアが有効だったら
            If MyBase.UseImplantGuideArea Then

                'ガイド、消費税ガイドのいずれかが表示されているとき
                If GetGuideDispKbn(sender) OrElse MyBase.ShohizeiGuide.Visible Then

                    'ファンクションを無効にする
                    Call Me.SetFunction(FunctionType.F2Key, "")
                    Call Me.SetFunction(FunctionType.F3Key, "")
                End If
            End If

            'ファンクションをクリア
            Call Me.SetFunction(FunctionType.SF7Key, "")

            'SFキー情報をセットしておく
            Call Me.SetFunctionSF5Key(sender)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("相手方補助コードにフォーカスする時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' GotFocusイベント
    ''' </summary>
    ''' <param name="sender">イベントを発生させたコントロール</param>
    ''' <param name="e">イベントオブジェクト</param>
    Private Sub uclAitekataHojoCode_GotFocus(sender As Object, e As EventArgs) Handles uclAitekataHojoCode.GotFocus

        Try
            '値の複写
            ExecKoteiCopy(sender)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("相手方補助コードにフォーカスした時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Validatingイベント
    ''' </summary>
    ''' <param name="sender">イベントを発生させたコントロール</param>
    ''' <param name="e">イベントオブジェクト</param>
    Private Sub uclAitekataHojoCode_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles uclAitekataHojoCode.Validating

        ' Works like the account-code check using GetHojoNaibuID, but after cancelling it falls
        ' through to the end of the method instead of returning.
        Try

            '検証入力あり
            If Not Me.uclAitekataHojoCode.Modified Then
                Return
            End If

            If Not uclAitekataHojoCode.Text.Equals(String.Empty) Then
                '除外マスタに存在しない場合
                If uclAitekataHojoCode.GetHojoNaibuID.Equals(-1) Then
                    '値が不正
                    Me.uclAitekataHojoCode.SetError()      'エラー設定
                    MyBase.ReserveShowMessage("Zai_Err_HojoCode", Me.uclAitekataHojoCode)
                    Me.uclAitekataHojoCode.SelectAll()
                    e.Cancel = True
                End If

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("相手方補助コードを検証する時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Validatedイベント
    ''' </summary>
    ''' <param name="sender">イベントを発生させたコントロール</param>
    ''' <param name="e">イベントオブジェクト</param>
    Private Sub uclAitekataHojoCode_Validated(sender As Object, e As EventArgs) Handles uclAitekataHojoCode.Validated

        Try
            'エラーではない、または変更されていない場合
            If Not Me.uclAitekataHojoCode.Modified Then
                Return
            End If

            '入力利用変数を初期化する
            Me.uclAitekataHojoCode.Modified = False

            ' Runs only for a modified code that passed Validating. Modified is cleared first, so
            ' the refresh happens once for each edit.
            RefleshLinkByAitekataHojo(True, True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("相手方補助コードの検証が終了した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' KeyExitイベント
    ''' </summary>
    ''' <param name="sender">イベントを発生させたコントロール</param>
    ''' <param name="e">イベントオブジェクト</param>
    Private Sub uclAitekataHojoCode_KeyExit(sender As Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclAitekataHojoCode.KeyExit

        ' Unlike the account field, FixKomokuKbn is not checked here. Up on an empty field copies
        ' from the previous row when the row is 2 or later, and on the first row it sets the
        ' internal ID to 0.
        Try
            If e.Key = GrapeCity.Win.Input.ExitKeys.Up Then

                '値が未入力の場合
                If uclAitekataHojoCode.Text.Equals(String.Empty) Then

                    '２行目以降の場合
                    If 1 < CurrentDenpyoIndex Then

                        'コピー出来なかった場合
                        If Not CopyAitekataHojo(False) Then
                            ' If CopyAitekataHojo reports failure, the method returns before the
                            ' refresh and without setting the forward flags.
                            Return
                        End If

                    Else
                        uclAitekataHojoCode.SetNaibuIDDBValue(0)

                    End If

                    ' The refresh runs after both the copy branch and the first-row branch that
                    ' sets the ID to 0.
                    RefleshLinkByAitekataHojo(True, True)

                End If

                isForwardTabMove = True
                isForwardTabMoveByEnter = True

                Return

            End If

            If e.Key = GrapeCity.Win.Input.ExitKeys.ShiftTab Then
                isForwardTabMove = True
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("相手方補助コードからキー押下でフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Leaveイベント
    ''' </summary>
    ''' <param name="sender">イベントを発生させたコントロール</param>
    ''' <param name="e">イベントオブジェクト</param>
    Private Sub uclAitekataHojoCode_Leave(sender As Object, e As EventArgs) Handles uclAitekataHojoCode.Leave

        ' SF6 is not cleared here, since the Enter handler for this field never changes it.
        Try
            'SFキー情報をクリアする
            Call Me.ClearFunction(FunctionType.F2Key)
            Call Me.ClearFunction(FunctionType.F3Key)
            Call Me.ClearFunction(FunctionType.SF5Key)
            Call Me.ClearFunction(FunctionType.SF7Key)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("相手方補助コードからフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' GuideSelectedイベント
    ''' </summary>
    ''' <param name="SelectCode">選択コード</param>
    Private Sub uclAitekataHojoCode_GuideSelected(SelectCode As Object) Handles uclAitekataHojoCode.GuideSelected

        ' In reference mode nothing happens. Otherwise focus is set, the forward flags are raised
        ' and Modified is forced, so the lookup and refresh run when SelectNextControl moves on.
        Try
            '参照中
            If CurrentInputAreaMode = InputAreaMode.Reference Then
                Return
            End If

            'フォーカスを移してバリデートイベントを発生させる
            Me.uclAitekataHojoCode.Focus()

            isForwardTabMove = True
            isForwardTabMoveByEnter = True

            'バリデートイベントを発生させる
            Me.uclAitekataHojoCode.Modified = True

            ' Unlike the account-code guide, there is no FixKomokuKbn branch and no enabling of
            ' other fields before moving on.
            Me.SelectNextControl(Me.uclAitekataHojoCode, True, True, True, True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("相手方補助コードで埋め込みガイドを選択した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region "相手方部門コード"

    ''' <summary>
    ''' Enterイベント
    ''' </summary>
    ''' <param name="sender">イベントを発生させたコントロール</param>
    ''' <param name="e">イベントオブジェクト</param>
    Private Sub uclAitekataBumonCode_Enter(sender As Object, e As EventArgs) Handles uclAitekataBumonCode.Enter

        ' The guide and function-key logic is the same as for the sub-account code: SF7 is
        ' blanked, SF5 is set and SF6 is left untouched.
        Try
            '画面項目個別制御
            If Me.IsKoteiCopy(sender) Then
                Me.uclAitekataBumonCode.IsShowGuide = False
            Else
                Me.uclAitekataBumonCode.IsShowGuide = True
            End If

            If GetGuideDispKbn(sender) AndAlso Me.uclAitekataBumonCode.IsShowGuide Then
                ChangeImplantGuideArea(True)
            ElseIf Me.uclAitekataBumonCode.IsShowGuide Then
                ChangeImplantGuideArea(False)
            End If

            'ガイド情報エリアが有効だったら
            If MyBase.UseImplantGuideArea Then

                'ガイド、消費税ガイドのいずれかが表示されているとき
                If GetGuideDispKbn(sender) OrElse MyBase.ShohizeiGuide.Visible Then

                    'ファンクションを無効にする
                    Call Me.SetFunction(FunctionType.F2Key, "")
                    Call Me.SetFunction(FunctionType.F3Key, "")
                End If
            End If

            'ファンクションをクリア
            Call Me.SetFunction(FunctionType.SF7Key, "")

            'SFキー情報をセットする
            Call Me.SetFunctionSF5Key(sender)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("相手方部門コードにフォーカスする時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' GotFocusイベント
    ''' </summary>
    ''' <param name="sender">イベントを発生させたコントロール</param>
    ''' <param name="e">イベントオブジェクト</param>
    Private Sub uclAitekataBumonCode_GotFocus(sender As Object, e As EventArgs) Handles uclAitekataBumonCode.GotFocus

        Try
            '値の複写
            ExecKoteiCopy(sender)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("相手方部門コードにフォーカスした時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Validatingイベント
    ''' </summary>
    ''' <param name="sender">イベントを発生させたコントロール</param>
    ''' <param name="e">イベントオブジェクト</param>
    Private Sub uclAitekataBumonCode_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles uclAitekataBumonCode.Validating

        ' An empty code passes. A non-empty code whose GetBumonNaibuID is -1 raises the
        ' department/project error and cancels.
        Try

            '検証入力あり
            If Not Me.uclAitekataBumonCode.Modified Then
                Return
            End If

            If Not uclAitekataBumonCode.Text.Equals(String.Empty) Then
                '除外マスタに存在しない場合
                If uclAitekataBumonCode.GetBumonNaibuID.Equals(-1) Then
                    '値が不正
                    Me.uclAitekataBumonCode.SetError()      'エラー設定
                    MyBase.ReserveShowMessage("Zai_Err_BumonProjectCode", Me.uclAitekataBumonCode)
                    Me.uclAitekataBumonCode.SelectAll()
                    e.Cancel = True
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("相手方部門コードを検証する時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Validatedイベント
    ''' </summary>
    ''' <param name="sender">イベントを発生させたコントロール</param>
    ''' <param name="e">イベントオブジェクト</param>
    Private Sub uclAitekataBumonCode_Validated(sender As Object, e As EventArgs) Handles uclAitekataBumonCode.Validated

        ' Modified is cleared before RefleshLinkByAitekataBumon, so the refresh runs only once for
        ' each edited value.
        Try
            'エラーではない、または変更されていない場合
            If Not Me.uclAitekataBumonCode.Modified Then
                Return
            End If

            '入力利用変数を初期化する
            Me.uclAitekataBumonCode.Modified = False

            '相手方部門コードが検証された際に発生するイベント
            RefleshLinkByAitekataBumon()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("相手方部門コードを検証する時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' KeyExitイベント
    ''' </summary>
    ''' <param name="sender">イベントを発生させたコントロール</param>
    ''' <param name="e">イベントオブジェクト</param>
    Private Sub uclAitekataBumonCode_KeyExit(sender As Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclAitekataBumonCode.KeyExit

        ' Up on an empty department field copies from the previous row when the row is 2 or later.
        ' Both the previous row's account internal ID and its department code are passed to
        ' CopyBumonCode.
        Try
            If e.Key = GrapeCity.Win.Input.ExitKeys.Up Then
                '部門コード
                '値が未入力の場合
                If uclAitekataBumonCode.Text.Equals(String.Empty) Then
                    '２行目以降の場合
                    If 1 < CurrentDenpyoIndex Then
                        '１行上の値を入力
                        CopyBumonCode(Me.uclAitekataBumonCode, Me.PreShiwakeDenpyo.AiteKamokuNaibuID, Me.PreShiwakeDenpyo.NAiteBumonCode)
                        ' The refresh is called directly after the copy, the same way as in the
                        ' account-code handler.
                        Me.RefleshLinkByAitekataBumon()
                    End If
                End If

                isForwardTabMove = True
                isForwardTabMoveByEnter = True
                Return
            End If

            If e.Key = GrapeCity.Win.Input.ExitKeys.ShiftTab Then
                isForwardTabMove = True

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("相手方部門コードからキー押下でフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Leaveイベント
    ''' </summary>
    ''' <param name="sender">イベントを発生させたコントロール</param>
    ''' <param name="e">イベントオブジェクト</param>
    Private Sub uclAitekataBumonCode_Leave(sender As Object, e As EventArgs) Handles uclAitekataBumonCode.Leave

        ' Clears the same four keys as the sub-account field, leaving SF6 as it was.
        Try
            'SFキー情報をクリアする
            Call Me.ClearFunction(FunctionType.F2Key)
            Call Me.ClearFunction(FunctionType.F3Key)
            Call Me.ClearFunction(FunctionType.SF5Key)
            Call Me.ClearFunction(FunctionType.SF7Key)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("相手方部門コードからフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#End Region

End Class
