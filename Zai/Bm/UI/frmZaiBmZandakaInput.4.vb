' Handles the events and key routing of the department account-balance entry screen. Its work is
' to save the balances of the department being left and load and draw those of the newly chosen
' one. Enter on the department code records the previous code and internal ID. Validated compares
' that code with the new text; if it changed, it writes the visible grid back into
' cKamokuZandakaData and saves it when isModified is set. It then reloads through
' GetBumonZandakaData and redraws in a fixed order: DrawTsuki, then SetDrawPattern, then
' DrawKamokuZandakaTsuki. The isExecuting flag is shared by the department-code handlers so that
' focus moves they cause do not rerun their logic, and ProcessDialogKey overrides Tab and Enter
' movement between the code field, option buttons, sheets and the confirm button.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Bm.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.Input


''' <summary>
''' [部門勘定残高入力]画面クラス
''' </summary>
''' <remarks></remarks>
Partial Public Class frmZaiBmZandakaInput
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase


#Region "定数"

    '決算月

#End Region

#Region "データメンバ"

#End Region

#Region "コントロール"

#End Region


#Region "イベント"

    ''' <summary>
    ''' 連月シートでキーが離された時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtBumonKamokuZandakaRengetsu_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles shtBumonKamokuZandakaRengetsu.KeyUp
        ' Only a bare Delete matches, because KeyData carries modifier flags; the sheet's Redraw
        ' is switched back on, the same flag uclBumonCode_Validated turns off while it reloads.
        If e.KeyData = Keys.Delete Then
            '削除キーが押される時
            shtBumonKamokuZandakaRengetsu.Redraw = True
        End If
    End Sub

    ''' <summary>
    ''' シートからフォーカスが離れる時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtBumonKamokuZandakaTsuki_Leave(sender As Object, e As System.EventArgs) Handles shtBumonKamokuZandakaTsuki.Leave
        Try
            ' -1 is not a valid row index, so once focus leaves the monthly sheet the remembered
            ' row no longer points at any row.
            BeforeTangetsuRowIndex = -1
        Catch ex As Exception
            UIUtil.ShowErrorMessage("月別シートからフォーカスが外れる時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' シートからフォーカスが離れる時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtBumonKamokuZandakaRengetsu_Leave(sender As Object, e As System.EventArgs) Handles shtBumonKamokuZandakaRengetsu.Leave
        Try
            ' Same reset as for the monthly sheet, applied to the row remembered for the
            ' consecutive-month sheet.
            BeforeRengetsuRowIndex = -1
        Catch ex As Exception
            UIUtil.ShowErrorMessage("連月シートからフォーカスが外れる時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 部門コードで部門が選択された時の処理
    ''' </summary>
    ''' <param name="selectData">検索一覧選択データセット</param>
    ''' <remarks></remarks>
    Private Sub uclBumonCode_GuideSelected(ByVal selectData As System.Data.DataSet) Handles uclBumonCode.GuideSelected
        Try
            ' isExecuting is shared by the department-code handlers; Focus calls made while one of
            ' them runs raise further events, and this early exit keeps those events from running
            ' their logic again.
            If isExecuting Then
                Exit Sub
            End If
            isExecuting = True

            isExecuting = False

            ' If the first input-style option is disabled, focus goes to the confirm button first;
            ' that takes focus off the department code and raises its Validated handler. For a
            ' non-empty code, that handler enables the input-style group through
            ' SetEnabledForBumonCodeChanged, after which the option is focused again.
            Me.optInputStyle0.Focus()
            If Me.optInputStyle0.Enabled = False Then
                Me.btnBaseAffirmation.Focus()
                Me.optInputStyle0.Focus()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門ガイドから部門が選択された時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            isExecuting = False
        End Try
    End Sub

    ''' <summary>
    ''' 部門コードが編集状態になった時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclBumonCode_Enter(sender As Object, e As System.EventArgs) Handles uclBumonCode.Enter
        ' Records the code and internal ID held before editing, but only while the control reports
        ' no error. Validated then compares the new text with the last valid code rather than with
        ' an erroneous one.
        Try
            If isExecuting Then
                Exit Sub
            End If
            isExecuting = True

            '２回目以降（名称のスペース値ガイドからの抽出で名称前後のスペースが消える）
            If Me.uclBumonCode.IsError = False Then
                '入力前の部門コード
                beforeBumonCode = Me.uclBumonCode.Text

                '入力前の部門内部ID
                beforeBumonNaibuID = Me.uclBumonCode.GetBumonNaibuID()
            End If

            ' The SF2 and SF3 keys are switched on only while the department code is being edited;
            ' Validated switches them off again at its end.
            SetEnabledSF2AndSF3(True)

            isExecuting = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コードが編集状態になった時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            isExecuting = False
        End Try
    End Sub


    ''' <summary>
    ''' 部門コードからフォーカスが離れた時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclBumonCode_Validated(sender As Object, e As System.EventArgs) Handles uclBumonCode.Validated
        ' Saves pending edits for the department being left, then loads and draws the balances of
        ' the new one. Nothing is saved or reloaded when the text equals the code captured on
        ' Enter.
        Try
            If isExecuting Then
                Exit Sub
            End If
            isExecuting = True

            '処理が完了するまでフォーカス移動時の処理を抑止する
            Me.shtBumonKamokuZandakaTsuki.Redraw = False
            ' Both sheets stop redrawing for the rest of the handler; the catch block turns
            ' drawing back on for both, so an error does not leave them frozen.
            Me.shtBumonKamokuZandakaRengetsu.Redraw = False

            '部門が変わらない場合には更新・再表示を行わない
            If beforeBumonCode.Equals(Me.uclBumonCode.Text) Then
            Else

                '更新処理
                'フォーカスが離れる前に部門残高データを更新
                If String.Empty.Equals(beforeBumonCode) = False AndAlso cKamokuZandakaData IsNot Nothing AndAlso 0 < cKamokuZandakaData.C_ZaiBumonZandaka.Count Then

                    '月単位データから明細データを作成(更新前データ)
                    If Me.dgdBumonKamokuZandakaTsuki.Visible = True Then
                        ' Write-back happens only when a previous code existed and loaded data
                        ' holds at least one department-balance row. The monthly grid is read if
                        ' visible, otherwise the consecutive-month grid; at most one of them is
                        ' read.
                        WriteTsukiToCZaiBumonZandaka()
                        ' isModified is only raised here, never lowered, so edits detected earlier
                        ' are kept; once it is already True, AndAlso skips the IsModifiedTsuki
                        ' comparison.
                        If (isModified = False AndAlso IsModifiedTsuki()) Then
                            isModified = True

                        End If

                    ElseIf Me.dgdBumonKamokuZandakaRengetsu.Visible = True Then
                        ' Same write-back and change check as above, using the consecutive-month
                        ' grid's data.
                        WriteRengetsuToCZaiBumonZandakaData()
                        If (isModified = False AndAlso IsModifiedRengetsu()) Then
                            isModified = True

                        End If
                    End If
                    ' After a save the flag is cleared, so the next department starts as
                    ' unmodified.
                    If isModified = True Then
                        '更新
                        UpdateBumonKamokuZandaka()
                        isModified = False
                    End If

                End If

                '部門コードが存在しない場合
                If String.Empty.Equals(Me.uclBumonCode.Text) Then
                    ' An empty new code disables the input groups, returns to the monthly grid,
                    ' clears its contents and sends focus to the confirm button.
                    SetEnabledForBumonCodeChanged(Me.uclBumonCode.Text)
                    Me.dgdBumonKamokuZandakaTsuki.Visible = True
                    Me.dgdBumonKamokuZandakaRengetsu.Visible = False
                    ClearSheet()
                    Me.btnBaseAffirmation.Focus()


                Else

                    '部門残高データを取得
                    GetBumonZandakaData(CInt(Me.cboKiKbn.SelectedItem.Value), Me.uclBumonCode.GetBumonNaibuID())

                    ' cKamokuZandakaData now holds the data for the selected period division and
                    ' the new department's internal ID. After any department change, the monthly
                    ' grid is the one shown.
                    Me.dgdBumonKamokuZandakaTsuki.Visible = True
                    Me.dgdBumonKamokuZandakaRengetsu.Visible = False

                    ' Besides the department name, this resets the period selection to its first
                    ' item, the input style to the first option and the input unit to month.
                    SetEnabledForBumonCodeChanged(Me.uclBumonCode.Text)

                    ' The cursor-movement settings are hidden until the consecutive-month style is
                    ' in use again.
                    Me.uclCursorIdoSettei.Visible = False
                    Me.pnlCursorIdoSettei.Visible = False

                    ' DirectCast requires the selected value to be a boxed Integer; the
                    ' journal-input start-month labels are shown only when that value is 1.
                    If DirectCast(Me.cboKiKbn.SelectedItem.Value, Integer).Equals(1) Then
                        Me.lblShiwakeInputKaishi.Visible = True
                        Me.lblShiwakeInputKaishiTsuki.Visible = True
                        Me.lblMonth.Visible = True
                    Else
                        Me.lblShiwakeInputKaishi.Visible = False
                        Me.lblShiwakeInputKaishiTsuki.Visible = False
                        Me.lblMonth.Visible = False

                    End If
                    '初期表示の月数分を描画
                    DrawTsuki()
                    ' The month headers must be set by DrawTsuki before the draw pattern and
                    ' balances are applied. Balances are drawn only when at least one
                    ' department-balance row was loaded; otherwise the sheet is cleared.
                    SetDrawPattern()
                    If cKamokuZandakaData IsNot Nothing AndAlso 0 < cKamokuZandakaData.C_ZaiBumonZandaka.Count Then
                        Me.DrawKamokuZandakaTsuki()
                    Else
                        ClearSheet()
                    End If
                End If
            End If

            ' The previous internal ID is reset so that it is captured again on the next Enter.
            beforeBumonNaibuID = -1
            SetEnabledSF2AndSF3(False)

            '処理が完了したため制御を解除
            Me.shtBumonKamokuZandakaTsuki.Redraw = True
            Me.shtBumonKamokuZandakaRengetsu.Redraw = True

            ' The flag is released only after drawing is restored, so focus events raised by the
            ' redraw are still suppressed.
            isExecuting = False
        Catch ex As Exception
            ' On failure both sheets redraw again and the flag is released, so later events on the
            ' department code are not blocked.
            UIUtil.ShowErrorMessage("部門コードからフォーカスが離れた時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            Me.shtBumonKamokuZandakaTsuki.Redraw = True
            Me.shtBumonKamokuZandakaRengetsu.Redraw = True
            isExecuting = False
        End Try
    End Sub

    ''' <summary>
    ''' 部門コードでキー押下でフォーカスが離れる時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclBumonCode_KeyExit(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclBumonCode.KeyExit
        ' Enter or Tab moves focus to the confirm button when the code is empty, otherwise to
        ' whichever input-style option is checked; if neither is checked, focus is left where it
        ' is.
        Try
            If isExecuting Then
                Exit Sub
            End If
            isExecuting = True

            If e.Key = ExitKeys.Enter OrElse e.Key = ExitKeys.Tab Then

                If String.Empty.Equals(Me.uclBumonCode.Text) Then
                    Me.btnBaseAffirmation.Focus()

                ElseIf Me.optInputStyle0.Checked Then
                    Me.optInputStyle0.Focus()

                ElseIf Me.optInputStyle1.Checked Then
                    Me.optInputStyle1.Focus()
                End If


            End If
            isExecuting = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コードでキー押下でフォーカスが離れる時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' 月別シートでキー押下時に発生するイベントハンドラ
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtKamokuZandakaTsuki_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles shtBumonKamokuZandakaTsuki.KeyDown
        ' Handles Enter only while the monthly grid is visible and the draw pattern is 3, and only
        ' when the sheet itself is the active control. Shift+Enter goes back to the head account
        ' code; plain Enter goes forward to the confirm button.
        Try
            '月別シート表示中かつ描画パターンが3の場合に処理を行う
            If Me.dgdBumonKamokuZandakaTsuki.Visible AndAlso sheetDrawPattern = 3 Then

                If Me.ActiveControl.Name = shtBumonKamokuZandakaTsuki.Name AndAlso e.Shift AndAlso e.KeyCode = Keys.Enter Then
                    Me.uclAtamadashiKamokuCode.Focus()

                ElseIf Me.ActiveControl.Name = shtBumonKamokuZandakaTsuki.Name AndAlso e.Shift = False AndAlso e.KeyCode = Keys.Enter Then
                    Me.btnBaseAffirmation.Focus()
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("月別シートでキー押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "メソッド"

    ''' <summary>
    ''' ファンクションキー押下時の処理
    ''' </summary>
    ''' <param name="keyData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' Returning True tells the form the key was handled; any key this routine does not reroute
        ' goes to the base implementation. After an exception the function ends without a Return
        ' and so yields False, the Boolean default.
        Try
            Dim processed As Boolean = True

            Select Case keyData

                Case Keys.Tab
                    ' Tab from the head account code goes to the cursor-movement option for the
                    ' consecutive-month style. For the monthly style it goes to the confirm button
                    ' when no elapsed month is set or the sheet is read-only; otherwise it goes
                    ' into the sheet.
                    If Me.ActiveControl.Name.Equals(uclAtamadashiKamokuCode.Name) Then
                        '「筆頭勘定科目」フォーカス中にタブキーが押下された時は
                        'オプションボタン「連月」が選択されている場合
                        If Me.optInputStyle1.Checked Then
                            'オプションボタン「カーソル移動」をフォーカス
                            Me.optCursorIdoSettei0.Focus()
                        Else
                            'オプションボタン「連月」が選択されていない場合
                            If String.Empty.Equals(NullReplace.NStr(uclKeikaTsuki.DBValue)) Then
                                '決算期の経過月が無い場合
                                Me.btnBaseAffirmation.Focus()

                            Else
                                '表示モードが変更不能な場合
                                If shtBumonKamokuZandakaTsuki.ViewMode = ViewMode.ReadOnly Then
                                    Me.btnBaseAffirmation.Focus()
                                Else
                                    ' Position takes column then row. Column 2 is used when the
                                    ' input unit is the period option and column 4 when it is
                                    ' month; setting TopLeft as well scrolls the sheet so the cell
                                    ' is visible.
                                    Dim ActivePosition As Position
                                    '表示単位が期の場合
                                    If Me.optInputTanni0.Checked = True Then
                                        ActivePosition = New Position(2, 0)
                                        '表示単位が月の場合
                                    Else
                                        ActivePosition = New Position(4, 0)
                                    End If
                                    Me.shtBumonKamokuZandakaTsuki.TopLeft = ActivePosition
                                    Me.shtBumonKamokuZandakaTsuki.ActivePosition = ActivePosition
                                    Me.shtBumonKamokuZandakaTsuki.Focus()
                                End If
                            End If
                        End If
                    ElseIf Me.ActiveControl.Name.Equals(Me.optCursorIdoSettei0.Name) OrElse
                        Me.ActiveControl.Name.Equals(Me.optCursorIdoSettei1.Name) Then

                        ' Scans row 0 from column 2 to 14 for the first unlocked cell. For
                        ' example, if columns 2 and 3 are locked and column 4 is not, focus lands
                        ' at column 4, row 0. If every cell is locked, focus goes to the confirm
                        ' button.
                        With Me.shtBumonKamokuZandakaRengetsu
                            Dim position As Position = Position.Empty
                            For i As Integer = 2 To 14
                                If Not Me.shtBumonKamokuZandakaRengetsu(i, 0).Lock Then
                                    position = New Position(i, 0)
                                    Exit For
                                End If
                            Next

                            If position.IsEmpty Then
                                Me.btnBaseAffirmation.Focus()
                            Else
                                .ActivePosition = position
                                .TopLeft = position
                                .Focus()
                            End If
                        End With

                    ElseIf Me.ActiveControl.Name.Equals(Me.btnBaseAffirmation.Name) Then
                        ' Tab from the confirm button wraps round to the department code, closing
                        ' the focus cycle.
                        Me.uclBumonCode.Focus()
                    ElseIf Me.ActiveControl.Name.Equals(Me.uclBumonCode.Name) Then

                        ' With no department entered, the controls between the code and the
                        ' confirm button are disabled, so Tab jumps straight to the button.
                        If String.Empty.Equals(Me.uclBumonCode.Text) Then
                            Me.btnBaseAffirmation.Focus()
                        Else
                            processed = MyBase.ProcessDialogKey(keyData)
                        End If

                    Else
                        processed = MyBase.ProcessDialogKey(keyData)
                    End If

                Case Keys.Enter

                    ' Enter from either cursor-movement option enters the consecutive-month sheet
                    ' by the same first-unlocked-cell scan as Tab.
                    If Me.ActiveControl.Name.Equals(Me.optCursorIdoSettei0.Name) OrElse
                        Me.ActiveControl.Name.Equals(Me.optCursorIdoSettei1.Name) Then

                        With Me.shtBumonKamokuZandakaRengetsu
                            Dim position As Position = Position.Empty
                            For i As Integer = 2 To 14
                                If Not Me.shtBumonKamokuZandakaRengetsu(i, 0).Lock Then
                                    position = New Position(i, 0)
                                    Exit For
                                End If
                            Next

                            If position.IsEmpty Then
                                Me.btnBaseAffirmation.Focus()
                            Else
                                .ActivePosition = position
                                .TopLeft = position
                                .Focus()
                            End If
                        End With

                    Else
                        processed = MyBase.ProcessDialogKey(keyData)
                    End If

                ' Backward movement from the confirm button. An empty code goes to the department
                ' code. When both the head account code and the elapsed month are disabled, focus
                ' goes to the checked cursor option; when only the head account code is disabled,
                ' it goes to the elapsed month. Otherwise it goes into the last row of the active
                ' sheet.
                Case Keys.Shift Or Keys.Enter, Keys.Shift Or Keys.Tab
                    If Me.ActiveControl.Name.Equals(Me.btnBaseAffirmation.Name) Then
                        If String.Empty.Equals(Me.uclBumonCode.Text.Trim) Then
                            Me.uclBumonCode.Focus()
                        Else
                            If Me.uclAtamadashiKamokuCode.Enabled = False AndAlso Me.uclKeikaTsuki.Enabled = False Then
                                If Me.optCursorIdoSettei0.Checked Then
                                    Me.optCursorIdoSettei0.Focus()
                                Else
                                    Me.optCursorIdoSettei1.Focus()
                                End If
                            ElseIf Me.uclAtamadashiKamokuCode.Enabled = False Then
                                Me.uclKeikaTsuki.Focus()
                            Else
                                If Me.optInputStyle1.Checked Then
                                    'オプションボタン「連月」が選択されている場合
                                    Dim activePosition As Position = Position.Empty
                                    With shtBumonKamokuZandakaRengetsu
                                        ' Column 14 is used when it is enabled. Otherwise columns
                                        ' are scanned downward from KessanTsuki to 2 for the last
                                        ' one that is both visible and enabled; for example, if
                                        ' the upper columns are disabled and column 11 qualifies,
                                        ' focus lands at column 11 of the last row.
                                        If .Columns(14).Enabled = True Then
                                            '決算月の列番号(14)が使用可能な場合
                                            activePosition = New Position(14, .MaxRows - 1)
                                        Else
                                            '決算月の列番号(14)が使用不能な場合
                                            Dim position As Integer = -1

                                            '2列目～13列目までを降順でチェックし使用可能な最終列を取得する
                                            For idx As Integer = KessanTsuki To 2 Step -1
                                                If Not .Columns(idx).Hidden AndAlso .Columns(idx).Enabled Then
                                                    position = idx
                                                    Exit For
                                                End If
                                            Next

                                            If Not position = -1 Then
                                                activePosition = New Position(position, .MaxRows - 1)
                                            End If
                                        End If

                                        ' When no consecutive-month column is usable, focus steps
                                        ' back to the first cursor-movement option.
                                        If activePosition.IsEmpty Then
                                            Me.optCursorIdoSettei0.Focus()
                                        Else
                                            .ActivePosition = activePosition
                                            Me.shtBumonKamokuZandakaRengetsu.Focus()
                                        End If
                                    End With
                                ElseIf String.Empty.Equals(NullReplace.NStr(uclKeikaTsuki.DBValue)) Then
                                    '決算期の経過月が無い場合
                                    Me.uclAtamadashiKamokuCode.Focus()
                                    '経過月有りの場合
                                Else
                                    '表示モードが変更不能な場合
                                    If shtBumonKamokuZandakaTsuki.ViewMode = ViewMode.ReadOnly Then
                                        Me.uclAtamadashiKamokuCode.Focus()
                                    Else
                                        ' The last row of the monthly sheet is entered at column
                                        ' 4, or at column 6 when column 4 is hidden.
                                        Dim ActivePosition As Position
                                        '4列目が非表示の場合
                                        If shtBumonKamokuZandakaTsuki.Columns(4).Hidden = True Then
                                            ActivePosition = New Position(6, shtBumonKamokuZandakaTsuki.MaxRows - 1)

                                        Else
                                            ActivePosition = New Position(4, shtBumonKamokuZandakaTsuki.MaxRows - 1)
                                        End If

                                        Me.shtBumonKamokuZandakaTsuki.ActivePosition = ActivePosition
                                        Me.shtBumonKamokuZandakaTsuki.Focus()
                                    End If
                                End If
                            End If
                        End If
                    Else
                        processed = MyBase.ProcessDialogKey(keyData)
                    End If

                Case Else
                    processed = MyBase.ProcessDialogKey(keyData)
            End Select

            Return processed
        Catch ex As Exception
            UIUtil.ShowErrorMessage("特殊キーが押下された時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Function


    ''' <summary>
    ''' [部門勘定残高入力]画面情報取得処理呼出処理
    ''' </summary>
    ''' <param name="kikbn">検索用期区分</param>
    ''' <param name="bumonNaibuID">検索用部門内部コード</param>
    ''' <remarks></remarks>
    Private Sub GetBumonZandakaData(ByVal kikbn As Integer, ByVal bumonNaibuID As Integer)
        ' The single department ID is wrapped in an array for the gateway, and the result replaces
        ' cKamokuZandakaData. Exceptions are not caught here, so they reach the caller's handler;
        ' Finally only drops the gateway reference.
        Dim gwRef As ZaiFw2ZandakaLogicGW
        Try
            gwRef = New ZaiFw2ZandakaLogicGW
            Me.cKamokuZandakaData = gwRef.GetBumonZandakaInfo(Me.UserContext, kikbn, {bumonNaibuID})
        Finally
            gwRef = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' 部門コードが変わった時のコントロールの状態設定
    ''' </summary>
    ''' <param name="bumonCode">部門コード</param>
    ''' <remarks></remarks>
    Private Sub SetEnabledForBumonCodeChanged(ByVal bumonCode As String)

        ' A code that is empty after trimming clears the name and disables the input groups. Any
        ' other code shows its name and re-enables the groups with default selections.
        If String.Empty.Equals(bumonCode.Trim) Then
            lblBumonName.Text = String.Empty
            optInputStyle0.Checked = True

            gpbInputMethod.Enabled = False
            gpbKiKbn.Enabled = False
            gpbInputStyle.Enabled = False
            uclAtamadashiKamokuCode.Enabled = False
            uclCursorIdoSettei.Visible = False
            pnlCursorIdoSettei.Visible = False

        Else
            lblBumonName.Text = Me.uclBumonCode.GetBumonName()
            gpbInputMethod.Enabled = True

            optInputStyle0.Checked = True
            gpbKiKbn.Enabled = True
            cboKiKbn.SelectedIndex = 0
            gpbInputStyle.Enabled = True

            '入力単位「期」にした時に、筆頭科目の決算処理区分が「振替」の場合の制御を明記するため
            uclKeikaTsuki.DBValue = DBNull.Value
            ' The input unit is reset to month, and both unit options are enabled so that either
            ' can be chosen.
            optInputTanni1.Checked = True
            optInputTanni1.Enabled = True
            optInputTanni0.Enabled = True
            uclAtamadashiKamokuCode.Enabled = True

        End If

    End Sub

    ''' <summary>
    ''' 月数データを連月シートに表示
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DrawTsuki()
        ' The period division is read from the combo box's selected item and must be a boxed
        ' Integer.
        Dim kiKbn As Integer = DirectCast(Me.cboKiKbn.SelectedItem.Value, Integer)

        Dim gw As New ZaiFwTsukisuCalcLogicGW
        ' Only rows for that period division and with a month count below KessanTsuki are applied.
        ' A month count maps to column Tsukisu - 1 + 2, so count 1 maps to column 2 and count 3 to
        ' column 4. Months from KessanTsuki on are left untouched.
        tsukisuData = gw.GetTsukiInfo(Me.UserContext, kiKbn)

        For index As Integer = 0 To tsukisuData.C_ZaiTsukisu.Count - 1
            Dim row As CZaiTsukisuData.C_ZaiTsukisuRow = tsukisuData.C_ZaiTsukisu(index)

            '期区分が一致する場合のみ処理
            If row.KiKbn.Equals(kiKbn) AndAlso row.Tsukisu < KessanTsuki Then

                If row.YukoKbn = False Then
                    ' A month marked invalid gets a blank header and a disabled column; valid
                    ' months show the month number followed by the month character and stay
                    ' enabled. Both kinds of column are locked.
                    Me.shtBumonKamokuZandakaRengetsu.ColumnHeaders(row.Tsukisu - 1 + 2, 0).Caption = String.Empty
                    Me.shtBumonKamokuZandakaRengetsu.Columns(row.Tsukisu - 1 + 2).Enabled = False
                    Me.shtBumonKamokuZandakaRengetsu.Columns(row.Tsukisu - 1 + 2).Lock = True
                Else
                    Me.shtBumonKamokuZandakaRengetsu.ColumnHeaders(row.Tsukisu - 1 + 2, 0).Caption = row.Tsuki.ToString & "月"
                    Me.shtBumonKamokuZandakaRengetsu.Columns(row.Tsukisu - 1 + 2).Enabled = True
                    Me.shtBumonKamokuZandakaRengetsu.Columns(row.Tsukisu - 1 + 2).Lock = True
                End If
            End If
        Next

    End Sub

#End Region


End Class
