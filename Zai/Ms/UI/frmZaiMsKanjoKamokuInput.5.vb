' Handles the function keys, buttons, radio buttons and dialog keys of an account-subject input
' form built around the shtKanjoKamoku sheet. Handlers that leave the screen (F6, F9) run the
' sheet's LastCell key action, validate with IsScreenCheck when writeZaiKanjoKamokuData holds
' pending rows or isActiveErr is set, and call DataSave before opening the next form. SF9 and SF10
' rewrite the column 0 checkbox of many rows at once and queue each changed row through
' AddWriteRow. isNoSet is raised around focus and position changes made in code, and the
' cursor-direction handler returns early while it is set. The show-unused radio handler hides or
' shows rows and recomputes m_StartRowIndex and m_LastRowIndex, which ProcessDialogKey uses to
' place the cursor when focus jumps into the sheet.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.GuideID
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway

Partial Public Class frmZaiMsKanjoKamokuInput
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

#Region "定数宣言"

#End Region

#Region "メンバ変数"

#End Region

#Region "画面アクティブフラグ"
#End Region

    ''' <summary>
    ''' F6ボタン処理
    ''' </summary>
    ''' <remarks>補助科目入力画面へ遷移</remarks>
    Private Sub uclBaseFunction_F6KeyDown() Handles uclBaseFunction.F6KeyDown
        Try
            ' The LastCell key action runs before the pending-edit check, the same first step
            ' taken by F9, F11, SF9 and SF10.
            Me.shtKanjoKamoku.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.LastCell)

            ' Validation runs only when there is at least one pending write row or isActiveErr is
            ' set; with zero pending rows and no error flag, the check is skipped and DataSave
            ' runs directly.
            If 0 < Me.writeZaiKanjoKamokuData.M_ZaiKanjoKamoku.Count OrElse isActiveErr Then
                '入力チェック
                If Not Me.IsScreenCheck Then
                    ' When the check fails, focus goes to the panel and back to the sheet with
                    ' isNoSet raised, and the handler returns without saving or opening the
                    ' sub-account form.
                    Me.isNoSet = True
                    Me.pnlCursorIdoSettei.Focus()
                    Me.shtKanjoKamoku.Focus()
                    Me.isNoSet = False
                    Exit Sub
                End If
            End If
            '入力がチェックを通過すればデータセット
            Call DataSave()

            ' The code is read from column 1 of the active row and used as a filter, so a code of
            ' 1110 gives "KamokuCode =1110". When nothing matches or the sheet lacks focus, the
            ' holder goes out without a KamokuNaibuID.
            Dim ActiveRow As Integer = Me.shtKanjoKamoku.ActivePosition.Row
            Dim kamokuCode As Integer = NullReplace.NInt(Me.shtKanjoKamoku(1, ActiveRow).Value)
            Dim arrRow() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = CType(Me.kanjoKamokuData.M_ZaiKanjoKamoku.Select("KamokuCode =" & kamokuCode), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
            ' A new holder is built on every F6, so no ID from an earlier press is carried into
            ' the next form.
            Me.hojoInputHolder = New ZaiMsHojoInputHolder()

            If Me.shtKanjoKamoku.Focused.Equals(True) AndAlso arrRow.Length <> 0 Then
                Me.hojoInputHolder.KamokuNaibuID = arrRow(0).KamokuNaibuID
            End If

            '遷移画面起動
            FormController.Instance.OpenReplace("frmZaiMsHojoKamokuInput", Me, Me.hojoInputHolder)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F6KeyDown時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' F9ボタン処理
    ''' </summary>
    ''' <remarks>印刷ボタンイベント</remarks>
    Private Sub uclBaseFunction_F9KeyDown() Handles uclBaseFunction.F9KeyDown
        Try
            Me.shtKanjoKamoku.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.LastCell)

            ' Same validate-then-save gate as F6; a failed check stops the handler before the
            ' output dialog opens.
            If 0 < Me.writeZaiKanjoKamokuData.M_ZaiKanjoKamoku.Count OrElse isActiveErr Then
                '入力チェック
                If Not Me.IsScreenCheck Then
                    Me.isNoSet = True
                    Me.pnlCursorIdoSettei.Focus()
                    Me.shtKanjoKamoku.Focus()
                    Me.isNoSet = False
                    Exit Sub
                End If
            End If

            '入力がチェックを通過すればデータセット
            Call DataSave()

            ' The Using block disposes the output form as soon as its modal dialog returns.
            Using outputForm As New frmZaiMsKanjoKamokuOutput()
                '起動したフォームの親が親を終了する場合は、子画面も閉じる
                If FormController.Instance.FindParentForm(Me).FormID.Equals(GetType(Fw.UI.frmZaiFwMenu).Name) = True Then
                    ' Only when FormController reports the menu form as this form's parent is the
                    ' output form flagged to close along with everything else.
                    outputForm.IsEnabledAllClose = True
                End If

                FormController.Instance.ShowDialog(outputForm, Me, Nothing)
            End Using
            ' The form can be disposed by the time the modal dialog returns, so
            ' CurrentValueEvacuation runs only while it is still alive.
            If Not Me.IsDisposed Then
                CurrentValueEvacuation()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F9KeyDown時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' F10ボタン
    ''' </summary>
    ''' <remarks>確認ボタンへフォーカスを移動する。</remarks>
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        Try
            Me.btnBaseAffirmation.Focus()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F10押下時(確認へ)の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' F11ボタン処理
    ''' </summary>
    ''' <remarks>頭出し科目コードへフォーカスを移動する。</remarks>
    Private Sub uclBaseFunction_F11KeyDown() Handles uclBaseFunction.F11KeyDown
        Try
            Me.shtKanjoKamoku.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.LastCell)

            ' F11 uses the same check as F6 and F9 but never calls DataSave; passing the check
            ' only moves focus.
            If 0 < Me.writeZaiKanjoKamokuData.M_ZaiKanjoKamoku.Count OrElse isActiveErr Then
                '入力チェック
                If Not Me.IsScreenCheck Then
                    Me.isNoSet = True
                    Me.pnlCursorIdoSettei.Focus()
                    Me.shtKanjoKamoku.Focus()
                    Me.isNoSet = False
                    Exit Sub
                End If
            End If

            Me.uclAtamaDashiKamokuCode.Focus()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F11押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' F12ボタン
    ''' </summary>
    ''' <remarks>現在の画面を閉じ一つ前の画面に戻る。</remarks>
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            Me.CloseMe()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12KeyDown時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF2押下処理
    ''' </summary>
    ''' <remarks>案内前進イベント：SF2が押下された時の処理</remarks>
    Private Sub uclBaseFunction_SF2KeyDown() Handles uclBaseFunction.SF2KeyDown
        Try
            ' Both guides are paged forward together, and SF3 pages both backward with the same
            ' pair of calls.
            Me.uclAtamaDashiKamokuCode.PageScroll(True) '科目コード
            Me.guiKazeiKbnGuide.PageScroll(True)        '課税区分ガイド
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF2KeyDown時(案内前進)の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF3押下処理
    ''' </summary>
    ''' <remarks>案内後退イベント：SF3が押下された時の処理</remarks>
    Private Sub uclBaseFunction_SF3KeyDown() Handles uclBaseFunction.SF3KeyDown
        Try
            Me.uclAtamaDashiKamokuCode.PageScroll(False) '科目コード
            Me.guiKazeiKbnGuide.PageScroll(False)        '課税区分ガイド
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF3KeyDown時(案内後退)の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF6押下処理
    ''' </summary>
    ''' <remarks>表示行を1頁スクロールアップするボタンをクリックした時の処理</remarks>
    Private Sub uclBaseFunction_SF6KeyDown() Handles uclBaseFunction.SF6KeyDown
        Try
            Me.shtKanjoKamoku.Controller.PageScroll(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF6KeyDown時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF7押下処理
    ''' </summary>
    ''' <remarks>表示行を1頁スクロールダウンするボタンをクリックした時の処理</remarks>
    Private Sub uclBaseFunction_SF7KeyDown() Handles uclBaseFunction.SF7KeyDown
        Try
            Me.shtKanjoKamoku.Controller.PageScroll(False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF7KeyDown時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF9押下処理
    ''' </summary>
    ''' <remarks>使用科目一括クリアボタンクリック処理</remarks>
    Private Sub uclBaseFunction_SF9KeyDown() Handles uclBaseFunction.SF9KeyDown
        Dim logicGW As ZaiFw2DeleteCheckLogicGW
        Try
            '最終セルへのキーヒット
            Me.shtKanjoKamoku.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.LastCell)

            '確認メッセージ表示
            If UIUtil.ShowMessage(Me.UserContext, "Zai_Con_KamokuShiyoKbnClear", "", "", "", "", "", "") <> DialogResult.Yes Then
                ' This Exit Sub is inside the Try, so the Finally block still runs: isNoSet is
                ' reset, Redraw is turned on and CloseProgress is called even though no progress
                ' was shown.
                Exit Sub
            End If

            ''処理中メッセージ
            Me.ShowProgress()

            ' isNoSet stays True for the whole loop and is reset only in the Finally block, even
            ' when an exception is thrown.
            Me.isNoSet = True

            logicGW = New ZaiFw2DeleteCheckLogicGW()

            ' Redraw is turned off for the loop and turned back on in the Finally block.
            Me.dgdKanjoKamoku.Redraw = False

            Dim isActiveCell0 As Boolean = False


            ' If the cursor sits on the checkbox column 0 of the sheet, it moves to column 1 of
            ' the same row while the checkboxes are rewritten and returns to column 0 once the
            ' loop ends.
            If Me.ActiveControl Is Me.shtKanjoKamoku Then
                If Me.shtKanjoKamoku.ActivePosition.Column = 0 Then
                    isActiveCell0 = True
                    Me.shtKanjoKamoku.ActivePosition = New GrapeCity.Win.ElTabelle.Position(1, Me.shtKanjoKamoku.ActivePosition.Row)
                End If
            End If

            '全件ループ
            For i As Integer = 0 To Me.shtKanjoKamoku.MaxRows - 1

                ' Only rows whose column 0 value reads as True through NBool are candidates for
                ' clearing; unchecked rows are not touched.
                If NullReplace.NBool(Me.shtKanjoKamoku.Controller.GetDBValue(New GrapeCity.Win.ElTabelle.Position(0, i))) Then
                    Dim kindexArr() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
                    kindexArr = CType(Me.kanjoKamokuData.M_ZaiKanjoKamoku.Select("KamokuCode=" & Me.shtKanjoKamoku.Item(1, i).Text), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())

                    If kindexArr.Length <> 0 Then '有り得ないけど

                        '最上位階層は使用科目の設定をクリアできない。
                        If kindexArr(0).KubunHenkoKbn = True Then
                            ' Only when CheckKamokuShiyoUmu returns an empty string is the row
                            ' unchecked and queued with AddWriteRow; any other result leaves the
                            ' row checked and unqueued.
                            If (logicGW.CheckKamokuShiyoUmu(Me.UserContext, kindexArr(0).KamokuNaibuID) = String.Empty) Then
                                Me.shtKanjoKamoku.Item(0, i).Value = False
                                Me.AddWriteRow(kindexArr(0))
                            End If
                        End If

                    End If  'kindexArrが0でない

                End If

            Next i

            If isActiveCell0 = True Then
                Me.shtKanjoKamoku.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, Me.shtKanjoKamoku.ActivePosition.Row)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF9KeyDown時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Finally
            Me.isNoSet = False
            '描画許可
            Me.dgdKanjoKamoku.Redraw = True
            '処理中メッセージクローズ
            Me.CloseProgress()
        End Try
    End Sub

    ''' <summary>
    ''' SF10押下処理
    ''' </summary>
    ''' <remarks>使用科目一括設定ボタンクリック処理</remarks>
    Private Sub uclBaseFunction_SF10KeyDown() Handles uclBaseFunction.SF10KeyDown
        Dim logicGW As ZaiFw2DeleteCheckLogicGW
        Try
            '最終セルへのキーヒット
            Me.shtKanjoKamoku.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.LastCell)
            '確認メッセージ表示
            If UIUtil.ShowMessage(Me.UserContext, "Zai_Con_KamokuShiyoKbnReset", "", "", "", "", "", "") <> DialogResult.Yes Then
                Exit Sub
            End If
            ''処理中メッセージ
            Me.ShowProgress()

            Me.isNoSet = True

            ' genponData is fetched once and cached in the field, so later SF10 presses reuse it
            ' without another call.
            If Me.genponData Is Nothing = True Then
                Me.genponData = New ZaiMsKanjoKamokuBusinessLogicGW().GetKanjoKamokuGenponData(Me.UserContext, Me.basicInfoData)

                If Me.genponData Is Nothing = True Then
                    ' If the fetch returns Nothing, the message is shown and SF10's text is
                    ' cleared and the key disabled, so the bulk set cannot be run again on this
                    ' form.
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_UnmatchKamokutaikei", "", "", "", "", "", "")
                    Me.uclBaseFunction.SF10KeyText = String.Empty
                    Me.uclBaseFunction.SF10Enabled = False
                    Exit Sub
                End If
            End If

            ' The highest KamokuTaikeiNaibuID in the genpon table is used for every row's lookup;
            ' with IDs 1 and 3 present, each row is matched against ID 3.
            Dim kamokuTaikeiNaibuID As Integer = CInt(Me.genponData.M_ZaiKanjoKamokuGenpon.Compute("max(KamokuTaikeiNaibuID)", ""))

            logicGW = New ZaiFw2DeleteCheckLogicGW()

            Me.dgdKanjoKamoku.Redraw = False

            Dim isActiveCell0 As Boolean = False

            ' The cursor is parked on column 1 and later put back on column 0, the same way as in
            ' SF9.
            If Me.ActiveControl Is Me.shtKanjoKamoku Then

                If Me.shtKanjoKamoku.ActivePosition.Column = 0 Then
                    isActiveCell0 = True

                    Me.shtKanjoKamoku.ActivePosition = New GrapeCity.Win.ElTabelle.Position(1, Me.shtKanjoKamoku.ActivePosition.Row)
                End If

            End If

            ' A row is skipped when it has no matching subject row, when KubunHenkoKbn is False,
            ' or when no genpon row exists for the office, the chosen KamokuTaikeiNaibuID and the
            ' row's KamokuNaibuID.
            For i As Integer = 0 To Me.shtKanjoKamoku.MaxRows - 1
                Dim kindexArr() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow =
                            CType(Me.kanjoKamokuData.M_ZaiKanjoKamoku.Select("KamokuCode=" & Me.shtKanjoKamoku.Item(1, i).Text), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())

                '取得に失敗してもエラーにならない予定です（見出し行は取得されないはず）
                If kindexArr.Length = 0 Then
                    Continue For
                End If

                '区分変更可能区分
                If kindexArr(0).KubunHenkoKbn = False Then
                    Continue For
                End If

                '勘定コードの条件で検索
                Dim genponRow As ZaiKanjoKamokuGenponData.M_ZaiKanjoKamokuGenponRow = Me.genponData.M_ZaiKanjoKamokuGenpon.FindByJimushoIDKamokuTaikeiNaibuIDKamokuNaibuID(
                            Me.UserContext.JimushoID,
                            kamokuTaikeiNaibuID,
                            kindexArr(0).KamokuNaibuID)

                If genponRow Is Nothing Then
                    Continue For
                End If

                ' The sheet is brought in line with the genpon ShiyoKbn. A checked row whose
                ' genpon value is "0" is unchecked, but only when the usage check returns an empty
                ' string. An unchecked row whose genpon value is "1" is checked with no usage
                ' check. Checked rows with "1" and unchecked rows with "0" are left as they are.
                If NullReplace.NBool(Me.shtKanjoKamoku.Controller.GetDBValue(New GrapeCity.Win.ElTabelle.Position(0, i))) = True Then
                    If genponRow.ShiyoKbn = "0" Then
                        '未使用の場合（業務フロー更新） ※仕様から漏れていた
                        If (logicGW.CheckKamokuShiyoUmu(Me.UserContext, kindexArr(0).KamokuNaibuID) = String.Empty) Then '使用
                            Me.shtKanjoKamoku.Item(0, i).Value = False '設定なし(0)
                            Me.AddWriteRow(kindexArr(0))
                        End If
                    End If
                Else
                    If genponRow.ShiyoKbn = "1" Then
                        Me.shtKanjoKamoku.Item(0, i).Value = True
                        Me.AddWriteRow(kindexArr(0))
                    End If
                End If

            Next i

            If isActiveCell0 = True Then
                Me.shtKanjoKamoku.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, Me.shtKanjoKamoku.ActivePosition.Row)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF10KeyDown時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Finally
            Me.isNoSet = False
            Me.dgdKanjoKamoku.Redraw = True
            '処理中メッセージクローズ
            Me.CloseProgress()
        End Try
    End Sub

    ''' <summary>
    ''' SF12押下処理
    ''' </summary>
    ''' <remarks>全てのフォームを閉じ、上記親のメニュー処理　</remarks>
    Private Sub uclBaseFunction_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
        Try
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12KeyDown時処理(全終了)の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 確認ボタン押下処理
    ''' </summary>
    ''' <remarks>現在の画面を閉じ一つ前の画面に戻る。</remarks>
    Private Sub btnBaseAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBaseAffirmation.Click
        Try
            Me.CloseMe()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタンが押された時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 使用しない科目のCheckedChanged処理
    ''' </summary>
    Private Sub optNotUseKamoku0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optNotUseKamoku0.CheckedChanged
        Try
            '画面表示直後の一回目のイベントはスキップする。
            If Me.optNotUseKamoku0.Checked = True AndAlso Me.uclAtamaDashiKamokuCode.IsUseKamokuOnlyFlg = True Then
                Exit Sub
            End If
            If Me.optNotUseKamoku1.Checked = True AndAlso Me.uclAtamaDashiKamokuCode.IsUseKamokuOnlyFlg = False Then
                Exit Sub
            End If

            ' Pending edits must pass the same check as the F keys before the row filter changes.
            If 0 < Me.writeZaiKanjoKamokuData.M_ZaiKanjoKamoku.Count OrElse isActiveErr Then

                '入力チェック
                If Not Me.IsScreenCheck Then
                    Me.isNoSet = True
                    Me.pnlCursorIdoSettei.Focus()
                    Me.shtKanjoKamoku.Focus()
                    Me.isNoSet = False
                    ' On a failed check, the radio choice is flipped back. When the flip raises
                    ' this event again, the radio state matches the unchanged IsUseKamokuOnlyFlg,
                    ' so the early exits return.
                    If Me.optNotUseKamoku0.Checked = True Then '入力で使用しない科目をチェックした場合
                        '再度ラジオボタンチェックを変更
                        Me.optNotUseKamoku1.Checked = True
                    Else
                        Me.optNotUseKamoku0.Checked = True
                    End If

                    Exit Sub
                End If
            End If

            ' visibleFlg ends True only if at least one row stays visible; when "unused hidden"
            ' leaves no checked row, dgdKanjoKamoku is disabled.
            Dim visibleFlg As Boolean = False
            Me.dgdKanjoKamoku.Redraw = False

            For i As Integer = 0 To Me.shtKanjoKamoku.MaxRows - 1
                If Me.optNotUseKamoku0.Checked = True Then '入力で使用しない科目をチェックした場合
                    '使用科目列にチェックがなければ
                    If NullReplace.NBool(Me.shtKanjoKamoku.Controller.GetDBValue(New GrapeCity.Win.ElTabelle.Position(0, i))) = False Then
                        ' In "unused hidden" mode, a row whose column 0 value is not True is
                        ' hidden; in the other mode every row is shown.
                        Me.shtKanjoKamoku.Rows(i).Hidden = True '行を非表示に
                    Else
                        visibleFlg = True
                    End If
                Else 'すべての科目の場合
                    Me.shtKanjoKamoku.Rows(i).Hidden = False '行を表示に
                    visibleFlg = True
                End If
            Next

            Me.shtKanjoKamoku.Controller.InitCell()

            Me.dgdKanjoKamoku.Enabled = visibleFlg

            '開始行
            Me.m_StartRowIndex = Me.GetRowIndex(0, False)
            '最後の行
            Me.m_LastRowIndex = Me.GetRowIndex(Me.shtKanjoKamoku.MaxRows - 1, True)

            ' GetData fills a copy, so the guide is given the sheet's subject codes without
            ' kanjoKamokuData itself being handed over.
            Dim gcopy As ZaiKanjoKamokuData = DirectCast(Me.kanjoKamokuData.Copy(), ZaiKanjoKamokuData)

            Me.GetData(gcopy)

            '値を返すガイドのためにシート上の使用している科目コードをセット
            Me.uclAtamaDashiKamokuCode.GuideData = gcopy

            gcopy.Dispose()
            gcopy = Nothing

            ' The flag is stored last; the early exits at the top compare against it on the next
            ' CheckedChanged.
            If Me.optNotUseKamoku0.Checked = True Then '入力で使用しない科目をチェックした場合
                '使用科目コードは使用する科目を操作できない
                Me.uclAtamaDashiKamokuCode.IsUseKamokuOnlyFlg = True
            ElseIf Me.optNotUseKamoku1.Checked = True Then 'すべての科目の場合
                '使用科目コードは全ての科目を操作できる。
                Me.uclAtamaDashiKamokuCode.IsUseKamokuOnlyFlg = False
            End If

            '描画許可
            Me.dgdKanjoKamoku.Redraw = True

        Catch ex As Exception
            UIUtil.ShowErrorMessage("使用しない科目のCheckedChanged処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' カーソル移動設定のCheckedChanged処理
    ''' </summary>
    Private Sub optCursorIdoSettei0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optCursorIdoSettei1.CheckedChanged, optCursorIdoSettei0.CheckedChanged
        ' Skipped while isNoSet is True, so focus and position changes made in code do not change
        ' EnterMoveDirection.
        If Me.isNoSet = True Then
            Exit Sub
        End If

        Try
            ' The second radio makes Enter move right across the sheet; any other state, including
            ' neither checked, makes it move down.
            If Me.optCursorIdoSettei1.Checked = True Then
                Me.shtKanjoKamoku.EnterMoveDirection = Framework.UI.JalnorexSheetEx.Direction.Right
            Else
                Me.shtKanjoKamoku.EnterMoveDirection = Framework.UI.JalnorexSheetEx.Direction.Down
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("カーソル移動設定のCheckedChanged処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Two focus jumps are handled here. Tab or Enter on either cursor-direction radio goes to
    ''' column 0 of m_StartRowIndex in the sheet, or to the confirm button when the sheet is
    ''' disabled. Shift+Tab or Shift+Up on the confirm button goes to column 14 of m_LastRowIndex,
    ''' or to whichever radio is checked. Returning True marks the key as handled; all other keys
    ''' fall through to the base class.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        Try

            ' The active control is matched by Name, not by reference.
            If Me.ActiveControl.Name.Equals(Me.optCursorIdoSettei0.Name) OrElse Me.ActiveControl.Name.Equals(Me.optCursorIdoSettei1.Name) Then

                'freeコントロールへフォーカス移動
                If (keyData = Keys.Tab) OrElse (keyData = Keys.Enter) Then

                    If Me.shtKanjoKamoku.Enabled = True Then
                        ' isNoSet is raised only while ActivePosition is set, then focus moves to
                        ' the sheet after the flag is lowered.
                        Me.isNoSet = True
                        Me.shtKanjoKamoku.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, Me.m_StartRowIndex)
                        Me.isNoSet = False
                        Me.shtKanjoKamoku.Focus()
                    Else
                        Me.btnBaseAffirmation.Focus()
                    End If

                    Return True
                End If

            End If

            If Me.ActiveControl.Name.Equals(Me.btnBaseAffirmation.Name) = True Then
                If (keyData = (Keys.Shift Or Keys.Tab)) OrElse (keyData = (Keys.Shift Or Keys.Up)) Then

                    If Me.shtKanjoKamoku.Enabled = True Then
                        Me.isNoSet = True
                        Me.shtKanjoKamoku.ActivePosition = New GrapeCity.Win.ElTabelle.Position(14, Me.m_LastRowIndex)
                        Me.isNoSet = False
                        Me.shtKanjoKamoku.Focus()
                    Else
                        If Me.optCursorIdoSettei0.Checked = True Then
                            Me.optCursorIdoSettei0.Focus()
                        ElseIf Me.optCursorIdoSettei1.Checked = True Then
                            Me.optCursorIdoSettei1.Focus()
                        End If
                    End If
                    Return True
                End If
            End If
            Return MyBase.ProcessDialogKey(keyData)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("キー処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
        ' This is reached only after an exception, so a failed key is reported as not handled.
        Return False
    End Function

End Class
