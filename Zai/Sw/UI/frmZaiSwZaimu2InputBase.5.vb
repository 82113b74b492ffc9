' Handles the focus, validation and key-exit events for the credit-side account, sub-account,
' department and input-category fields of a journal entry form. Each code field runs the same
' cycle. Enter sets up the embedded guide area and the function keys. GotFocus either fills the
' field from PreShiwakeDenpyo and moves on, or resets the forward-move flags. Validating rejects a
' code whose internal ID is -1, Validated refreshes what depends on the code, and Leave clears the
' function keys. KeyExit and GuideSelected set isForwardTabMove and isForwardTabMoveByEnter before
' focus moves, and the next field's GotFocus resets them, so these flags pass the move from one
' handler to the next.
Imports System.Windows.Forms
Imports Jalnorex.Ixvorio.Framework.UI.UIUtil
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.Data

Partial Public Class frmZaiSwZaimu2InputBase
    Inherits frmZaiSwShiwakeInputBase

    ''' <summary>
    ''' 貸方科目コードのGotFocusイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclKashiKamokuCode_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKashiKamokuCode.GotFocus

        ' When IsKoteiCopy is true for this control, the user does not type here: the value comes
        ' from the previous slip and focus is passed straight on.
        Try

            '対象コントロールが複写範囲外の場合
            If IsKoteiCopy(sender) Then

                ' PreShiwakeDenpyo is read once into a local, so the null check and the field read
                ' use the same row.
                Dim preDenpyo As Jalnorex.Ixvorio.Zai.Fw.Data.CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = PreShiwakeDenpyo

                '貸方科目コードに、複写元の伝票の値を設定する
                If preDenpyo IsNot Nothing Then
                    Me.uclKashiKamokuCode.DBValue = preDenpyo.NKashiKamokuCode
                    ' The refresh is called here directly because Validated only refreshes when
                    ' the control's Modified flag is set.
                    Me.RefleshLinkByKashiKamoku(True)
                End If

                '次のフォーカス移動を行う
                Me.SelectNextControl(CType(sender, Control), True, True, True, True)

            Else
                'Enterキーによるフォーカス移動の場合
                If Me.isForwardTabMove Then
                    ' Both flags are reset on arrival, so each value set by the previous field's
                    ' KeyExit or GuideSelected applies to a single move.
                    Me.isForwardTabMove = False
                    Me.isForwardTabMoveByEnter = False
                End If
            End If

        Catch ex As Exception
            ' Every handler in this file catches its exceptions and shows them through
            ' ShowErrorMessage instead of letting them propagate out of the event.
            ShowErrorMessage("借方部門コードにフォーカスした時に例外が発生しました", ex)
        End Try

    End Sub

    ''' <summary>
    ''' 貸方科目コードのValidatingイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclKashiKamokuCode_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles uclKashiKamokuCode.Validating

        ' Only an edited, non-empty code is checked; an empty field passes validation, and KeyExit
        ' handles the empty case.
        Try
            'コードが更新されていない場合
            If Me.uclKashiKamokuCode.Modified = False Then
                Exit Sub
            End If

            '入力値がある場合
            If Me.uclKashiKamokuCode.Text.Equals(String.Empty) = False Then

                ' GetKamokuNaibuID returns -1 for a code it cannot resolve, and only that value
                ' fails the field.
                If Me.uclKashiKamokuCode.GetKamokuNaibuID = -1 Then
                    '入力エラー
                    Me.uclKashiKamokuCode.SetError()
                    ' The message is queued through ReserveShowMessage with this control as its
                    ' target, instead of being shown inside the Validating event.
                    Me.ReserveShowMessage("Zai_Err_KamokuCode", Me.uclKashiKamokuCode)
                    Me.uclKashiKamokuCode.SelectAll()
                    ' Cancelling keeps focus in the field, so Validated does not run for the bad
                    ' code. Modified stays True, so the check runs again on the next attempt to
                    ' leave.
                    e.Cancel = True
                    Exit Sub
                End If

            End If

        Catch ex As Exception
            ShowErrorMessage("貸方科目コードを検証する時に例外が発生しました", ex)
        End Try

    End Sub

    ''' <summary>
    ''' 貸方科目コードのValidatedイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclKashiKamokuCode_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKashiKamokuCode.Validated

        ' Modified is cleared before the refresh, so a later Validated with no further edit does
        ' nothing.
        Try
            'コードが更新されていない場合
            If Me.uclKashiKamokuCode.Modified = False Then
                Exit Sub
            End If

            '更新フラグをクリア
            Me.uclKashiKamokuCode.Modified = False

            '科目表示名を設定する
            Me.RefleshLinkByKashiKamoku(True)

        Catch ex As Exception
            ShowErrorMessage("貸方科目コード確定時に例外が発生しました", ex)
        End Try

    End Sub

    ''' <summary>
    ''' 貸方科目コードのKeyExitイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclKashiKamokuCode_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclKashiKamokuCode.KeyExit

        ' When FixKomokuKbn is set, Right or Enter confirm with EditAffirmation(True) and Left or
        ' Shift+Tab confirm with EditAffirmation(False). Any other key falls through to checks
        ' that all need FixKomokuKbn to be False, so it does nothing in that mode.
        Try
            If Me.FixKomokuKbn Then
                If e.Key = GrapeCity.Win.Input.ExitKeys.Right OrElse e.Key = GrapeCity.Win.Input.ExitKeys.Enter Then
                    '確定
                    Me.EditAffirmation(True)
                    Exit Sub
                End If
            End If

            If Me.FixKomokuKbn Then
                If e.Key = GrapeCity.Win.Input.ExitKeys.Left OrElse e.Key = GrapeCity.Win.Input.ExitKeys.ShiftTab Then
                    '確定
                    Me.EditAffirmation(False)
                    Exit Sub
                End If
            End If

            'Enterキーが押され、コードが変更されていない場合
            If Me.FixKomokuKbn = False AndAlso e.Key = GrapeCity.Win.Input.ExitKeys.Enter Then


                '貸方科目コードの値が無ければ複写予定のデータを設定する
                If Me.uclKashiKamokuCode.Text.Equals(String.Empty) Then

                    ' An empty code on Enter is filled from the previous slip's credit account.
                    ' With no previous slip the field stays empty, but focus still moves forward.
                    Dim preDenpyo As Jalnorex.Ixvorio.Zai.Fw.Data.CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = PreShiwakeDenpyo

                    '貸方科目コードに、複写元の伝票の値を設定する
                    If preDenpyo IsNot Nothing Then
                        Me.uclKashiKamokuCode.DBValue = preDenpyo.NKashiKamokuCode
                        Me.RefleshLinkByKashiKamoku(True)
                    End If
                End If

                'Enterキーによるフォーカス移動
                Me.isForwardTabMove = True
                ' Both flags are set before focus moves, so the next field's GotFocus can
                ' recognise an Enter-driven arrival and clear them.
                Me.isForwardTabMoveByEnter = True

                '次に遷移するコンポーネントを決定
                Dim nextComponent As Control
                ' The target is the first enabled field among sub-account, department and input
                ' category, with txtKingaku as the fallback. For example, with the sub-account
                ' disabled and the department enabled, the target is uclKashiBumonCode.
                If Me.uclKashiHojoCode.Enabled Then
                    nextComponent = Me.uclKashiHojoCode
                ElseIf Me.uclKashiBumonCode.Enabled Then
                    nextComponent = Me.uclKashiBumonCode
                ElseIf Me.uclKashiInputKbn.Enabled Then
                    nextComponent = Me.uclKashiInputKbn
                Else
                    nextComponent = Me.txtKingaku
                End If

                ' If focus already sits on that target, no further move is issued, so focus is not
                ' moved twice.
                If Me.ActiveControl Is nextComponent Then
                    Exit Sub
                End If

                ' The arguments make SelectNextControl walk forward over tab-stop controls only,
                ' include nested children and wrap around at the end.
                Me.SelectNextControl(CType(sender, Control), True, True, True, True)

                'Tabキーが押され、コードが変更されていない場合
            ElseIf Me.FixKomokuKbn = False AndAlso e.Key = GrapeCity.Win.Input.ExitKeys.Right Then

                ' Right sets only isForwardTabMove and leaves isForwardTabMoveByEnter False, so
                ' the next field can tell an arrow move from an Enter move. No copy from the
                ' previous slip is made on this path.
                Me.isForwardTabMove = True

                '次に遷移するコンポーネントを決定
                Dim nextComponent As Control
                If Me.uclKashiHojoCode.Enabled Then
                    nextComponent = Me.uclKashiHojoCode
                ElseIf Me.uclKashiBumonCode.Enabled Then
                    nextComponent = Me.uclKashiBumonCode
                ElseIf Me.uclKashiInputKbn.Enabled Then
                    nextComponent = Me.uclKashiInputKbn
                Else
                    nextComponent = Me.txtKingaku
                End If

                If Me.ActiveControl Is nextComponent Then
                    Exit Sub
                End If

                Me.SelectNextControl(CType(sender, Control), True, True, True, True)

            End If

        Catch ex As Exception
            ShowErrorMessage("貸方科目コードからキー押下でフォーカスが外れる時に例外が発生しました", ex)
        End Try

    End Sub

    ''' <summary>
    ''' 貸方科目コードのLeaveイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclKashiKamokuCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKashiKamokuCode.Leave

        ' F2, F3, SF5, SF6 and SF7 are cleared here. The sub-account and department Leave handlers
        ' do not clear SF6, and the input-category one also leaves SF5.
        Try
            '機能ボタンを設定する
            ClearFunction(FunctionType.F2Key)
            ClearFunction(FunctionType.F3Key)
            ClearFunction(FunctionType.SF5Key)
            ClearFunction(FunctionType.SF6Key)
            ClearFunction(FunctionType.SF7Key)
        Catch ex As Exception
            ShowErrorMessage("貸方科目コードからフォーカスが外れる時に例外が発生しました", ex)
        End Try

    End Sub

    ''' <summary>
    ''' 貸方科目コードから発生した埋め込みガイドを選択した時の処理
    ''' </summary>
    ''' <param name="SelectCode">選択されたコード</param>
    ''' <remarks></remarks>
    Private Sub uclKashiKamokuCode_GuideSelected(ByVal SelectCode As Object) Handles uclKashiKamokuCode.GuideSelected

        ' In reference mode a guide selection is ignored and nothing is written.
        Try
            If Me.CurrentInputAreaMode = InputAreaMode.Reference Then
                Exit Sub
            End If

            ' With FixKomokuKbn set, the selected row's HyojiName is shown and the edit is
            ' confirmed at once. Otherwise the selection goes through the normal path: focusing
            ' the field and setting Modified lets Validating and Validated run when
            ' SelectNextControl moves away.
            If Me.FixKomokuKbn Then
                '科目表示名を設定する
                Dim kamoku As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Me.uclKashiKamokuCode.GetSelectRow

                ' GetSelectRow can return Nothing; the display name is then cleared rather than
                ' left showing an earlier account.
                If kamoku IsNot Nothing Then
                    Me.txtKashiKamokuHyojiName.Text = kamoku.HyojiName
                Else
                    Me.txtKashiKamokuHyojiName.Clear()
                End If
                '確定
                Me.EditAffirmation(True)
            Else
                '科目コードにフォーカスを当てる
                Me.uclKashiKamokuCode.Focus()

                'コードが更新された事を設定
                Me.uclKashiKamokuCode.Modified = True

                '有効・無効項目
                SetEnabledKashiHojoAndBumon(Nothing)

                'Enterキーによるフォーカス移動
                Me.isForwardTabMove = True
                ' SetEnabledKashiHojoAndBumon has already run at this point, so the enabled state
                ' of the following fields is current when SelectNextControl skips the disabled
                ' ones.
                Me.isForwardTabMoveByEnter = True

                '次にフォーカス移動
                Me.SelectNextControl(Me.uclKashiKamokuCode, True, True, True, True)
            End If

        Catch ex As Exception
            ShowErrorMessage("貸方科目コードで埋め込みガイドを選択した時に例外が発生しました", ex)
        End Try

    End Sub

    ''' <summary>
    ''' 貸方補助コードのEnterイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclKashiHojoCode_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles uclKashiHojoCode.Enter

        ' IsShowGuide is decided first because the guide-area and function-key choices below
        ' depend on it. A fixed-copy field shows no guide.
        Try

            '対象コントロールが複写範囲外の場合
            If IsKoteiCopy(sender) Then
                '補助コードの表示名を表示しない
                Me.uclKashiHojoCode.IsShowGuide = False
            Else
                Me.uclKashiHojoCode.IsShowGuide = True
            End If

            '補助値の変更可
            If GetGuideDispKbn(sender) AndAlso Me.uclKashiHojoCode.IsShowGuide Then
                '入力可能エリアを補助一覧に設定する
                Me.ChangeImplantGuideArea(True)

                '編集入力中はF2、F3キー無効
                Me.SetFunction(FunctionType.F2Key, String.Empty)
                Me.SetFunction(FunctionType.F3Key, String.Empty)
            Else
                ' When the guide is hidden, ChangeImplantGuideArea is not called and the guide
                ' area stays as the previous field left it.
                If Me.uclKashiHojoCode.IsShowGuide Then
                    '入力可能エリアを科目一覧に設定する
                    Me.ChangeImplantGuideArea(False)
                End If
            End If

            ' SF7 is emptied on every entry whatever the branch, and SF5 is set up from the
            ' sender.
            Me.SetFunction(FunctionType.SF7Key, String.Empty)

            '機能ボタンを設定する
            SetFunctionSF5Key(sender)

        Catch ex As Exception
            ShowErrorMessage("貸方補助コードにフォーカスする時に例外が発生しました", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 貸方補助コードのGotFocusイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclKashiHojoCode_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles uclKashiHojoCode.GotFocus

        ' For a fixed-copy field, CopyKashiHojo(True) and the display refresh run before focus
        ' jumps ahead, so the field is filled before it is passed over.
        Try

            '対象コントロールが複写範囲外の場合
            If IsKoteiCopy(sender) Then

                '貸方初期値複写処理
                Me.CopyKashiHojo(True)

                '表示名を設定する
                Me.RefleshLinkByKashiHojo(True, True)

                '次のフォーカス移動を行う
                Me.SelectNextControl(CType(sender, Control), True, True, True, True)

            Else
                'Enterキーによるフォーカス移動の場合
                If Me.isForwardTabMove Then
                    Me.isForwardTabMove = False
                    Me.isForwardTabMoveByEnter = False
                End If
            End If

        Catch ex As Exception
            ShowErrorMessage("貸方補助コードにフォーカスした時に例外が発生しました", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 貸方補助コードのValidatingイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclKashiHojoCode_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles uclKashiHojoCode.Validating

        Try
            'コードが更新されていない場合
            If Me.uclKashiHojoCode.Modified = False Then
                Exit Sub
            End If

            '入力値がある場合
            If Me.uclKashiHojoCode.Text.Equals(String.Empty) = False Then

                ' This follows the same rule as the account field: only an edited, non-empty code
                ' whose internal ID comes back as -1 is rejected.
                If Me.uclKashiHojoCode.GetHojoNaibuID = -1 Then
                    '入力エラー
                    Me.uclKashiHojoCode.SetError()
                    Me.ReserveShowMessage("Zai_Err_HojoCode", Me.uclKashiHojoCode)
                    Me.uclKashiHojoCode.SelectAll()
                    e.Cancel = True
                    Exit Sub
                End If

            End If
        Catch ex As Exception
            ShowErrorMessage("貸方補助コードを検証する時に例外が発生しました", ex)
        End Try

    End Sub

    ''' <summary>
    ''' 貸方補助コードのValidatedイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclKashiHojoCode_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles uclKashiHojoCode.Validated

        ' Validated uses the same RefleshLinkByKashiHojo(True, True) call as the copy paths, so a
        ' typed sub-account and a copied one end in the same display state.
        Try

            'コードが更新されていない場合
            If Me.uclKashiHojoCode.Modified = False Then
                Exit Sub
            End If

            '更新フラグをクリア
            Me.uclKashiHojoCode.Modified = False

            '補助表示名を設定する
            Me.RefleshLinkByKashiHojo(True, True)

        Catch ex As Exception
            ShowErrorMessage("貸方補助コード検証が終了した時に例外が発生しました", ex)
        End Try

    End Sub

    ''' <summary>
    ''' 貸方補助コードのKeyExitイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclKashiHojoCode_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclKashiHojoCode.KeyExit

        Try

            ' Unlike the account field, this handler never moves focus itself; it only prepares
            ' the value and sets the flags.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter Then
                'コードが入力されていない場合
                If Me.uclKashiHojoCode.Text.Equals(String.Empty) Then

                    '予定データコピー
                    If Me.CopyKashiHojo(False) = False Then
                        ' A False result from CopyKashiHojo(False) is split by PreShiwakeDenpyo.
                        ' With no previous slip, the internal ID is set to 0 and the display is
                        ' refreshed. With a previous slip, the handler exits before the
                        ' forward-move flags are set.
                        If PreShiwakeDenpyo Is Nothing Then
                            Me.uclKashiHojoCode.SetNaibuIDDBValue(0)
                        Else
                            ' Returning here leaves both isForwardTabMove and
                            ' isForwardTabMoveByEnter unchanged.
                            Exit Sub
                        End If
                    End If
                    Me.RefleshLinkByKashiHojo(True, True)


                End If

                'Enterキーによるフォーカス移動
                Me.isForwardTabMove = True
                Me.isForwardTabMoveByEnter = True

            ElseIf e.Key = GrapeCity.Win.Input.ExitKeys.Right Then
                ' Right sets only the forward flag; any other key leaves both flags untouched.
                Me.isForwardTabMove = True
            End If

        Catch ex As Exception
            ShowErrorMessage("貸方科目コードからキー押下でフォーカスが外れる時に例外が発生しました", ex)
        End Try

    End Sub

    ''' <summary>
    ''' 貸方補助コードのLeaveイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclKashiHojoCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKashiHojoCode.Leave

        Try
            '機能ボタンを設定する
            ClearFunction(FunctionType.F2Key)
            ClearFunction(FunctionType.F3Key)
            ClearFunction(FunctionType.SF5Key)
            ClearFunction(FunctionType.SF7Key)
        Catch ex As Exception
            ShowErrorMessage("貸方補助コードからフォーカスが外れる時に例外が発生しました", ex)
        End Try

    End Sub


    ''' <summary>
    ''' 貸方補助コードから発生した埋め込みガイドを選択した時の処理
    ''' </summary>
    ''' <param name="SelectCode">選択されたコード</param>
    ''' <remarks></remarks>
    Private Sub uclKashiHojoCode_GuideSelected(ByVal SelectCode As Object) Handles uclKashiHojoCode.GuideSelected

        Try
            ' There is no FixKomokuKbn branch here. Every selection outside reference mode goes
            ' through focus, Modified and SelectNextControl, so Validating and Validated handle
            ' the new code.
            If Me.CurrentInputAreaMode = InputAreaMode.Reference Then
                Exit Sub
            End If
            '補助コードにフォーカスを当てる
            Me.uclKashiHojoCode.Focus()

            'Enterキーによるフォーカス移動
            Me.isForwardTabMove = True
            ' The flags and Modified must all be set before SelectNextControl, which triggers both
            ' the validation events and the next field's GotFocus.
            Me.isForwardTabMoveByEnter = True

            'コードが更新された事を設定
            Me.uclKashiHojoCode.Modified = True

            '次にフォーカス移動
            Me.SelectNextControl(Me.uclKashiHojoCode, True, True, True, True)

        Catch ex As Exception
            ShowErrorMessage("貸方補助コードで埋め込みガイドを選択した時に例外が発生しました", ex)
        End Try

    End Sub

    ''' <summary>
    ''' 貸方部門コードのEnterイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclKashiBumonCode_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles uclKashiBumonCode.Enter

        ' This uses the same guide and function-key logic as the sub-account Enter, driven by
        ' uclKashiBumonCode.IsShowGuide.
        Try

            '対象コントロールが複写範囲外の場合
            If IsKoteiCopy(sender) Then
                '部門コードの表示名を表示しない
                Me.uclKashiBumonCode.IsShowGuide = False
            Else
                Me.uclKashiBumonCode.IsShowGuide = True
            End If

            '部門項目の変更可
            If GetGuideDispKbn(sender) AndAlso Me.uclKashiBumonCode.IsShowGuide Then
                '入力可能エリアを部門一覧に設定する
                Me.ChangeImplantGuideArea(True)

                '編集入力中はF2、F3キー無効
                Me.SetFunction(FunctionType.F2Key, String.Empty)
                Me.SetFunction(FunctionType.F3Key, String.Empty)
            Else
                If Me.uclKashiBumonCode.IsShowGuide Then
                    '入力可能エリアを科目一覧に設定する
                    Me.ChangeImplantGuideArea(False)
                End If
            End If

            Me.SetFunction(FunctionType.SF7Key, String.Empty)

            '機能ボタンを設定する
            SetFunctionSF5Key(sender)

        Catch ex As Exception
            ShowErrorMessage("貸方部門コードにフォーカスする時に例外が発生しました", ex)
        End Try

    End Sub

    ''' <summary>
    ''' 貸方部門コードのGotFocusイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclKashiBumonCode_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles uclKashiBumonCode.GotFocus

        Try
            '対象コントロールが複写範囲外の場合
            If IsKoteiCopy(sender) Then

                Dim preDenpyo As Jalnorex.Ixvorio.Zai.Fw.Data.CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = PreShiwakeDenpyo

                ' With no previous slip nothing is copied, but focus still skips ahead.
                If preDenpyo IsNot Nothing Then
                    ' CopyBumonCode receives the previous slip's credit account internal ID
                    ' together with its department code. SetShohizeiKbn with CodeUpdateKbn.Bumon
                    ' then applies the department change to the tax-category display.
                    Me.CopyBumonCode(Me.uclKashiBumonCode, preDenpyo.KashiKamokuNaibuID, preDenpyo.NKashiBumonCode)

                    '消費税区分ラベルの使用不使用を設定
                    Me.SetShohizeiKbn(True, CodeUpdateKbn.Bumon)
                End If

                '次のフォーカス移動を行う
                Me.SelectNextControl(CType(sender, Control), True, True, True, True)

            Else
                'Enterキーによるフォーカス移動の場合
                If Me.isForwardTabMove Then
                    Me.isForwardTabMove = False
                    Me.isForwardTabMoveByEnter = False
                End If
            End If

        Catch ex As Exception
            ShowErrorMessage("貸方部門コードにフォーカスした時に例外が発生しました", ex)
        End Try

    End Sub

    ''' <summary>
    ''' 貸方部門コードのValidatingイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclKashiBumonCode_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles uclKashiBumonCode.Validating

        Try
            'コードが更新されていない場合
            If Me.uclKashiBumonCode.Modified = False Then
                Exit Sub
            End If

            '入力値がある場合
            If Me.uclKashiBumonCode.Text.Equals(String.Empty) = False Then

                ' GetBumonNaibuID returns -1 for a department code that cannot be resolved; the
                ' rejection steps match the other code fields.
                If Me.uclKashiBumonCode.GetBumonNaibuID = -1 Then
                    '入力エラー
                    Me.uclKashiBumonCode.SetError()
                    Me.ReserveShowMessage("Zai_Err_BumonProjectCode", Me.uclKashiBumonCode)
                    Me.uclKashiBumonCode.SelectAll()
                    e.Cancel = True
                    Exit Sub
                End If

            End If

        Catch ex As Exception
            ShowErrorMessage("貸方部門コードを検証する時に例外が発生しました", ex)
        End Try

    End Sub

    ''' <summary>
    ''' 貸方部門コードのValidatedイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclKashiBumonCode_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles uclKashiBumonCode.Validated

        ' The department's Validated does no display refresh of its own. It only runs
        ' SetShohizeiKbn, the same call the copy paths use.
        Try
            'コードが更新されていない場合
            If Me.uclKashiBumonCode.Modified = False Then
                Exit Sub
            End If

            '更新フラグをクリア
            Me.uclKashiBumonCode.Modified = False

            '消費税区分ラベルの使用不使用を設定
            Me.SetShohizeiKbn(True, CodeUpdateKbn.Bumon)

        Catch ex As Exception
            ShowErrorMessage("貸方部門コードを検証する時に例外が発生しました", ex)
        End Try

    End Sub

    ''' <summary>
    ''' 貸方部門コードのKeyExitイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclKashiBumonCode_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclKashiBumonCode.KeyExit

        Try

            ' This matches the sub-account KeyExit except that there is no fallback when there is
            ' no previous slip. The field stays empty and the flags are still set.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter Then
                'コードが入力されていない場合
                If Me.uclKashiBumonCode.Text.Equals(String.Empty) Then

                    Dim preDenpyo As Jalnorex.Ixvorio.Zai.Fw.Data.CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = PreShiwakeDenpyo

                    If preDenpyo IsNot Nothing Then
                        Me.CopyBumonCode(Me.uclKashiBumonCode, preDenpyo.KashiKamokuNaibuID, preDenpyo.NKashiBumonCode)

                        '消費税区分ラベルの使用不使用を設定
                        Me.SetShohizeiKbn(True, CodeUpdateKbn.Bumon)
                    End If

                End If

                'Enterキーによるフォーカス移動
                Me.isForwardTabMove = True
                Me.isForwardTabMoveByEnter = True

            ElseIf e.Key = GrapeCity.Win.Input.ExitKeys.Right Then
                Me.isForwardTabMove = True
            End If

        Catch ex As Exception
            ShowErrorMessage("貸方部門コードからキー押下でフォーカスが外れる時に例外が発生しました", ex)
        End Try

    End Sub

    ''' <summary>
    ''' 貸方部門コードのLeaveイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclKashiBumonCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKashiBumonCode.Leave

        Try
            '機能ボタンを設定する
            ClearFunction(FunctionType.F2Key)
            ClearFunction(FunctionType.F3Key)
            ClearFunction(FunctionType.SF5Key)
            ClearFunction(FunctionType.SF7Key)
        Catch ex As Exception
            ShowErrorMessage("貸方部門コードからフォーカスが外れる時に例外が発生しました", ex)
        End Try

    End Sub

    ''' <summary>
    ''' 貸方部門コードから発生した埋め込みガイドを選択した時の処理
    ''' </summary>
    ''' <param name="SelectCode">選択されたコード</param>
    ''' <remarks></remarks>
    Private Sub uclKashiBumonCode_GuideSelected(ByVal SelectCode As Object) Handles uclKashiBumonCode.GuideSelected

        Try
            ' This uses the same sequence as the sub-account guide selection, except that Modified
            ' is set before the flags; both still come before SelectNextControl.
            If Me.CurrentInputAreaMode = InputAreaMode.Reference Then
                Exit Sub
            End If
            '部門コードにフォーカスを当てる
            Me.uclKashiBumonCode.Focus()

            'コードが更新された事を設定
            Me.uclKashiBumonCode.Modified = True

            'Enterキーによるフォーカス移動
            Me.isForwardTabMove = True
            Me.isForwardTabMoveByEnter = True

            '次にフォーカス移動
            Me.SelectNextControl(Me.uclKashiBumonCode, True, True, True, True)
        Catch ex As Exception
            ShowErrorMessage("貸方部門コードで埋め込みガイドを選択した時に例外が発生しました", ex)
        End Try

    End Sub

    ''' <summary>
    ''' 貸方入力区分のEnterイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclKashiInputKbn_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles uclKashiInputKbn.Enter

        ' Guide visibility here depends on IsShohizeiTabStop(sender, True) instead of IsKoteiCopy.
        ' When it returns False the guide is hidden and the guide area is left as it was.
        Try

            If Me.IsShohizeiTabStop(sender, True) = False Then
                Me.uclKashiInputKbn.IsShowGuide = False
            Else
                Me.uclKashiInputKbn.IsShowGuide = True
            End If

            '入力区分の変更可
            If GetGuideDispKbn(sender) AndAlso Me.uclKashiInputKbn.IsShowGuide Then
                '入力可能エリアを入力区分一覧に設定する
                Me.ChangeImplantGuideArea(True)

                '編集入力中はF2、F3キー無効
                Me.SetFunction(FunctionType.F2Key, String.Empty)
                Me.SetFunction(FunctionType.F3Key, String.Empty)
            Else
                If Me.uclKashiInputKbn.IsShowGuide Then
                    '入力可能エリアを科目一覧に設定する
                    Me.ChangeImplantGuideArea(False)
                End If
            End If

            ' SetFunctionSF5Key below receives Nothing instead of the sender, unlike in the code
            ' fields. beforeInputKbn is captured last, after the guide and keys are set.
            Me.SetFunction(FunctionType.SF7Key, String.Empty)

            '機能ボタンを設定する
            SetFunctionSF5Key(Nothing)

            '項目の値が編集された場合、消費税額計算処理を行うため、前回値を保持する
            Me.beforeInputKbn = Me.uclKashiInputKbn.DBValue

        Catch ex As Exception
            ShowErrorMessage("貸方入力区分にフォーカスする時に例外が発生しました", ex)
        End Try

    End Sub

    ''' <summary>
    ''' 貸方入力区分のGotFocusイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclKashiInputKbn_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles uclKashiInputKbn.GotFocus

        Try

            ' When the field is not a tax tab stop, focus moves on starting from
            ' GetNextShohizei(sender) rather than from this control. tabStopShohizeiKbn is cleared
            ' after either branch, so whatever set it applies to one arrival only.
            If Me.IsShohizeiTabStop(sender, True) = False Then

                '次のフォーカス移動を行う
                Me.SelectNextControl(Me.GetNextShohizei(sender), True, True, True, True)

            Else
                'Enterキーによるフォーカス移動の場合
                If Me.isForwardTabMove Then
                    ' Arrival by a forward key move resets both flags here, the same as in the
                    ' code fields.
                    Me.isForwardTabMove = False
                    Me.isForwardTabMoveByEnter = False

                End If
            End If

            '消費税区分欄のタブストップを無効とする
            Me.tabStopShohizeiKbn = False

        Catch ex As Exception
            ShowErrorMessage("貸方入力区分にフォーカスした時に例外が発生しました", ex)
        End Try

    End Sub

    ''' <summary>
    ''' 貸方入力区分のKeyExitイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclKashiInputKbn_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclKashiInputKbn.KeyExit

        Try

            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter Then
                'コードが入力されていない場合
                If Me.uclKashiInputKbn.Text.Equals(String.Empty) Then

                    Dim preDenpyo As Jalnorex.Ixvorio.Zai.Fw.Data.CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = PreShiwakeDenpyo

                    '入力区分コードに、複写元の伝票の値を設定する
                    If preDenpyo IsNot Nothing Then
                        ' DBValue is assigned in code here, so the tax-category default and the
                        ' tax amount are recomputed directly: SetShohizeiKbnDefaultSettei runs
                        ' first, then CalcShohizeigaku(False).
                        Me.uclKashiInputKbn.DBValue = preDenpyo.NKashiInputKbn
                        '消費税区分ラベルの使用不使用を設定
                        Me.SetShohizeiKbnDefaultSettei(sender)
                        Me.CalcShohizeigaku(False)
                    End If

                End If

                'Enterキーによるフォーカス移動
                Me.isForwardTabMove = True
                ' As in the other fields, the flags are set even when there was no previous slip
                ' to copy from.
                Me.isForwardTabMoveByEnter = True

            ElseIf e.Key = GrapeCity.Win.Input.ExitKeys.Right Then
                Me.isForwardTabMove = True
            End If

        Catch ex As Exception
            ShowErrorMessage("貸方入力区分からキー押下でフォーカスが外れる時に例外が発生しました", ex)
        End Try

    End Sub

    ''' <summary>
    ''' 貸方入力区分のLeaveイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclKashiInputKbn_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKashiInputKbn.Leave

        ' Only F2, F3 and SF7 are cleared here; SF5 and SF6 keep whatever state they had.
        Try
            '機能ボタンを設定する
            ClearFunction(FunctionType.F2Key)
            ClearFunction(FunctionType.F3Key)
            ClearFunction(FunctionType.SF7Key)
        Catch ex As Exception
            ShowErrorMessage("貸方入力区分からフォーカスが外れる時に例外が発生しました", ex)
        End Try

    End Sub

End Class
