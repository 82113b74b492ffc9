' Handles the project-code, elapsed-month and sheet keyboard events of the project balance (残高)
' input, and switches between the Tsuki and Rengetsu sheets. Each switch runs in the same order.
' When cKamokuZandakaData holds rows, the visible sheet is first written back into it by
' WriteTsukiToCZaiKamokuZandaka or WriteRengetsuToCZaiKamokuZandaka, and isModified is raised if
' the matching IsModified check reports a change. Control states then change, SetDrawPattern runs,
' and the visible sheet is redrawn from cKamokuZandakaData or emptied by ClearSheet. Leaving the
' project code also saves pending edits through UpdateKamokuZandaka before GetProjectZandakaData
' loads the next project. The shared isExecuting flag makes a handler that checks it return at
' once while another such handler is still running.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Fw.UI
Imports Jalnorex.Ixvorio.Fw.UI.Extensions
Imports Jalnorex.Ixvorio.Zai.Pj.Data

#Region " クラス解説 "
'-------------------------------------------------------------------------------
' クラス名     ： frmZaiPjZandakaInput
'
' クラス概要   ： 財務プロジェクト残高入力クラス
'
'-------------------------------------------------------------------------------
#End Region


Partial Public Class frmZaiPjZandakaInput
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

#Region " プロジェクトコードからフォーカスが離れた時 "
    ''' <summary>
    ''' プロジェクトコードからフォーカスが離れた時の処理を行う。
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">EventArgs</param>
    ''' <remarks></remarks>
    Private Sub uclProjectCode_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclProjectCode.Validated
        Try
            ' Validated fires synchronously when a Focus call moves focus off the project code. If
            ' that happens inside a KeyExit handler here, the flag is already set and this handler
            ' does nothing.
            If isExecuting = True Then Return
            isExecuting = True

            ' シートを非表示
            shtProjectKamokuZandakaTsuki.Redraw = False
            shtProjectKamokuZandakaRengetsu.Redraw = False

            ' Nothing below runs when the text still equals beforeProjectCode, so leaving the
            ' field again with the same code keeps the sheet and any unsaved edits as they are.
            If beforeProjectCode.Equals(uclProjectCode.Text) = False Then
                ' Saving applies only when a previous code existed and its data has rows. With an
                ' empty beforeProjectCode, such as the first entry, there is nothing to write
                ' back.
                If String.Empty.Equals(beforeProjectCode) = False AndAlso cKamokuZandakaData Is Nothing = False AndAlso cKamokuZandakaData.C_ZaiProjectGokeiZandaka.Count > 0 Then
                    ' 月別／連月の判断
                    If dgdProjectKamokuZandakaTsuki.Visible = True Then
                        ' The visible sheet is copied into cKamokuZandakaData first, so that
                        ' UpdateKamokuZandaka receives the edited values rather than the ones
                        ' loaded.
                        WriteTsukiToCZaiKamokuZandaka()
                        ' isModified may already be True, for example after Delete cleared cells.
                        ' The comparison in IsModifiedTsuki only runs when it is still False.
                        If isModified = False Then
                            If IsModifiedTsuki() = True Then
                                isModified = True
                            End If
                        End If
                    ElseIf dgdProjectKamokuZandakaRengetsu.Visible = True Then
                        WriteRengetsuToCZaiKamokuZandaka()
                        If isModified = False Then
                            If IsModifiedRengetsu() = True Then
                                isModified = True
                            End If
                        End If
                    End If

                    ' 残高更新
                    If isModified = True Then
                        ' The old project's balances must be saved here, because
                        ' GetProjectZandakaData below replaces cKamokuZandakaData with the new
                        ' project's rows.
                        UpdateKamokuZandaka()
                        'データが変更されていなかったので、falseをを指定
                        isModified = False
                    End If
                End If

                ' 月別・連月シート制御
                If String.Empty.Equals(uclProjectCode.Text) = True Then
                    ' A cleared code returns the screen to its blank state: inputs are disabled,
                    ' the Tsuki grid is shown and emptied, and focus goes to the register button.
                    SetEnabledForProjectCodeChanged(uclProjectCode.Text)
                    ' 月別
                    dgdProjectKamokuZandakaTsuki.Visible = True
                    ' 連月
                    dgdProjectKamokuZandakaRengetsu.Visible = False

                    ClearSheet()
                    ' 登録ボタンへフォーカスを移動する
                    btnBaseAffirmation.Focus()
                Else
                    ' 中間テーブルからレコードを読み込む
                    'Zandaka Program will not read data from Gyobu Gokei in case Project Gokei
                    GetProjectZandakaData(uclProjectCode.Text)

                    ' 月別
                    dgdProjectKamokuZandakaTsuki.Visible = True
                    ' 連月
                    dgdProjectKamokuZandakaRengetsu.Visible = False

                    ' Resets the input style to optInputStyle0 and the input unit to
                    ' optInputTanni1, and clears uclKeikaTsuki, so every newly entered project
                    ' starts from the same options.
                    SetEnabledForProjectCodeChanged(uclProjectCode.Text)
                    ' カーソル移動設定コントロールの制御
                    uclCursorIdoSettei.Visible = False
                    ' The cursor-movement settings belong to the Rengetsu layout, which is hidden
                    ' after a project change.
                    pnlCursorIdoSettei.Visible = False

                    '実行月を算出し表示
                    lblShiwakeInputKaishi.Visible = True
                    lblShiwakeInputKaishiTsuki.Visible = True
                    lblMonth.Visible = True

                    'シートの設定
                    DrawTsuki()   '月＿SET

                    ' 描画パターン決定
                    SetDrawPattern()

                    ' A project that returns no rows gets an empty sheet instead of a drawn one.
                    If cKamokuZandakaData Is Nothing = False AndAlso cKamokuZandakaData.C_ZaiProjectGokeiZandaka.Count > 0 Then
                        DrawKamokuZandakaTsuki()
                    Else
                        ClearSheet()
                    End If
                End If

            End If

            ' beforeProjectNaibuID is reset to -1 on every pass, including when the code did not
            ' change.
            beforeProjectNaibuID = -1

            ' Turned off here. The elapsed-month KeyExit handler turns it on again when it sends
            ' focus to uclAtamadashiKamokuCode.
            SetEnabledSF2AndSF3(False)

            ' シートを表示
            shtProjectKamokuZandakaTsuki.Redraw = True
            shtProjectKamokuZandakaRengetsu.Redraw = True

            ' Clearing the flag at the end lets the next event run its handler.
            isExecuting = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("プロジェクトコードからフォーカスが離れた時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            ' シートを表示
            shtProjectKamokuZandakaTsuki.Redraw = True
            shtProjectKamokuZandakaRengetsu.Redraw = True
            'エラー発生時にもフラグをクリアしておかないと次ポストを受け付けなくなるので
            isExecuting = False
        End Try
    End Sub
#End Region

#Region " プロジェクトコードでキー押下でフォーカスが離れる時の処理 "
    ''' <summary>
    ''' プロジェクトコードでキー押下でフォーカスが離れる時の処理を行う。
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">KeyExitEventArgs</param>
    ''' <remarks></remarks>
    Private Sub uclProjectCode_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclProjectCode.KeyExit
        Try
            If isExecuting = True Then Return
            isExecuting = True

            ' Only Down and Enter redirect focus; any other exit key keeps the control's default
            ' behaviour.
            If (GrapeCity.Win.Input.ExitKeys.Down.Equals(e.Key) = True _
                    OrElse (GrapeCity.Win.Input.ExitKeys.Enter.Equals(e.Key))) Then
                ' An empty code sends focus to the register button. Otherwise focus goes to
                ' whichever input-style option is checked, and stays put if neither is checked.
                If String.Empty.Equals(uclProjectCode.Text) Then
                    btnBaseAffirmation.Focus()
                Else
                    If optInputStyle0.Checked = True Then
                        optInputStyle0.Focus()
                    ElseIf optInputStyle1.Checked = True Then
                        optInputStyle1.Focus()
                    End If
                End If
            End If

            isExecuting = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("プロジェクトコードでキー押下でフォーカスが離れる時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region " 経過月でEnter実行時 "
    ''' <summary>
    ''' 経過月でEnter実行時の処理を行う
    ''' </summary>
    ''' <param name="sender">sender</param>
    ''' <param name="e">KeyExitEventArgs</param>
    ''' <remarks></remarks>
    Private Sub uclKeikaTsuki_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclKeikaTsuki.KeyExit
        Try
            If isExecuting = True Then Return
            isExecuting = True

            ' Only Down and Enter redirect focus here.
            If (GrapeCity.Win.Input.ExitKeys.Down.Equals(e.Key) = True _
                    OrElse GrapeCity.Win.Input.ExitKeys.Enter.Equals(e.Key) = True) Then
                ' Focus goes to the first enabled target, in this order. First comes an input-unit
                ' option: the checked one, or optInputTanni1 when optInputTanni0 is unchecked.
                ' Next comes uclAtamadashiKamokuCode, and last the register button.
                If optInputTanni0.Enabled = True Then
                    If optInputTanni0.Checked = True Then
                        optInputTanni0.Focus()
                    Else
                        optInputTanni1.Focus()
                    End If
                ElseIf uclAtamadashiKamokuCode.Enabled = True Then
                    uclAtamadashiKamokuCode.Focus()
                    ' This is the only place shown that turns SetEnabledSF2AndSF3 on.
                    SetEnabledSF2AndSF3(True)
                Else
                    btnBaseAffirmation.Focus()
                End If
            End If

            isExecuting = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("経過月でEnter実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "キーが押された場合に発生します。"
    ''' <summary>
    ''' 月別シートでキー押下時の処理を行う
    ''' </summary>
    ''' <param name="sender">イベントの送信元。</param>
    ''' <param name="e">イベント引数を格納するClass。</param>
    ''' <remarks></remarks>
    Private Sub shtProjectKamokuZandakaTsukiSpecial_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles shtProjectKamokuZandakaTsuki.KeyDown
        Try
            ' shtProjectKamokuZandakaTsuki_KeyDown also handles this KeyDown event. This handler
            ' acts only when the Tsuki grid is visible, sheetDrawPattern equals 3 and the sheet
            ' has focus. Shift+Enter then goes back to uclAtamadashiKamokuCode, and plain Enter
            ' goes to the register button.
            If dgdProjectKamokuZandakaTsuki.Visible = True AndAlso sheetDrawPattern = 3 Then
                If ActiveControl.Name = shtProjectKamokuZandakaTsuki.Name AndAlso e.Shift AndAlso e.KeyCode = Keys.Enter Then
                    uclAtamadashiKamokuCode.Focus()
                ElseIf ActiveControl.Name = shtProjectKamokuZandakaTsuki.Name AndAlso e.Shift = False AndAlso e.KeyCode = Keys.Enter Then
                    btnBaseAffirmation.Focus()
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("月別シートでキー押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 月別シートでキー押下時の処理を行う
    ''' </summary>
    ''' <param name="sender">イベントの送信元。</param>
    ''' <param name="e">イベント引数を格納するClass。</param>
    ''' <remarks></remarks>
    Private Sub shtProjectKamokuZandakaTsuki_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles shtProjectKamokuZandakaTsuki.KeyDown
        Try
            ' Deleteキーが押されたかどうかを調べる
            If e.KeyData = Keys.Delete Then
                ' シートを非表示
                shtProjectKamokuZandakaTsuki.Redraw = False
                ' Redraw stays False until KeyUp sees Delete released. Each selected block is
                ' cleared cell by cell, skipping row miseiKojiRow and columns 0 and 1. For
                ' example, with columns 0 to 3 and rows 2 to 4 selected and miseiKojiRow 3, only
                ' columns 2 and 3 of rows 2 and 4 are cleared, which is four cells.
                For Each block As GrapeCity.Win.ElTabelle.Range In shtProjectKamokuZandakaTsuki.GetBlocks(GrapeCity.Win.ElTabelle.BlocksType.Selected)
                    ' 選択された範囲の中の1列ずつループする
                    For column As Integer = block.LeftColumn To block.RightColumn
                        ' 選択された範囲の中の1行ずつループする
                        For rowindex As Integer = block.TopRow To block.BottomRow
                            ' 見成工事行の場合、スルー
                            If miseiKojiRow <> rowindex Then
                                ' 科目、科目名の列はクリア対象外
                                If column <> 0 AndAlso column <> 1 Then
                                    ' 選択位置のセルをクリア
                                    shtProjectKamokuZandakaTsuki.Clear(New GrapeCity.Win.ElTabelle.Range(column, rowindex, column, rowindex), GrapeCity.Win.ElTabelle.DataTransferMode.Value)
                                    ' isModified is set for every cleared cell, even one that was
                                    ' already empty. The next write-back path therefore skips
                                    ' IsModifiedTsuki and treats the sheet as changed.
                                    isModified = True
                                End If
                            End If
                        Next
                    Next
                Next
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("月別シートでキー押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 月別シートでキーを放した際の処理を行う
    ''' </summary>
    ''' <param name="sender">イベントの送信元。</param>
    ''' <param name="e">イベント引数を格納するClass。</param>
    ''' <remarks></remarks>
    Private Sub shtProjectKamokuZandakaTsuki_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles shtProjectKamokuZandakaTsuki.KeyUp
        Try
            ' Deleteキーが放されたかどうかを調べる
            If e.KeyData = Keys.Delete Then
                ' シートを表示
                shtProjectKamokuZandakaTsuki.Redraw = True
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("月別シートでキーを放した際に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 連月シートでキー押下時の処理を行う
    ''' </summary>
    ''' <param name="sender">イベントの送信元。</param>
    ''' <param name="e">イベント引数を格納するClass。</param>
    ''' <remarks></remarks>
    Private Sub shtProjectKamokuZandakaRengetsu_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles shtProjectKamokuZandakaRengetsu.KeyDown
        Try
            ' Deleteキーが押されたかどうかを調べる
            If e.KeyData = Keys.Delete Then
                ' シートを非表示
                shtProjectKamokuZandakaRengetsu.Redraw = False

                ' 開始月の列設定
                Dim kaishiTsukiColumn As Integer = GetTsukisu(lblShiwakeInputKaishiTsuki.Text) + 2

                ' kaishiTsukiColumn is the value GetTsukisu returns for the start month label
                ' plus 2, because columns 0 and 1 hold the code and name. If GetTsukisu
                ' returns 4, it is 6, so Delete clears only columns 2 to 5 and column 15;
                ' columns 6 to 14 and any column after 15 keep their values.
                For Each block As GrapeCity.Win.ElTabelle.Range In shtProjectKamokuZandakaRengetsu.GetBlocks(GrapeCity.Win.ElTabelle.BlocksType.Selected)
                    ' 選択された範囲の中の1列ずつループする
                    For column As Integer = block.LeftColumn To block.RightColumn
                        ' 選択された範囲の中の1行ずつループする
                        For rowindex As Integer = block.TopRow To block.BottomRow

                            ' 見成工事行の場合、スルー
                            If miseiKojiRow <> rowindex Then
                                ' 科目、科目名の列はクリア対象外
                                If column <> 0 AndAlso column <> 1 Then
                                    ' 繰越列の場合、起動時点で入力されていた科目残高を削除する
                                    If column = 15 OrElse column < kaishiTsukiColumn Then
                                        ' 選択位置のセルをクリア
                                        shtProjectKamokuZandakaRengetsu.Clear(New GrapeCity.Win.ElTabelle.Range(column, rowindex, column, rowindex), GrapeCity.Win.ElTabelle.DataTransferMode.Value)
                                        ' As on the Tsuki sheet, clearing sets isModified
                                        ' directly, so the next write-back counts the sheet as
                                        ' changed.
                                        isModified = True
                                    End If
                                End If
                            End If
                        Next
                    Next
                Next
            Else
                ' Enterキー
                If e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Tab Then
                    ' 現在の選択位置から右移動する
                    If dgdProjectKamokuZandakaRengetsu.Visible = True Then
                        ' For Enter or Tab with an active cell, the handler moves the cell itself.
                        ' Without Shift it moves forward, with Shift it moves back, along the
                        ' sheet's EnterMoveDirection.
                        If shtProjectKamokuZandakaRengetsu.ActivePosition.IsEmpty = False Then
                            Dim curColumn As Integer = shtProjectKamokuZandakaRengetsu.ActivePosition.Column
                            Dim curRow As Integer = shtProjectKamokuZandakaRengetsu.ActivePosition.Row

                            ' Enter方向が左右の場合
                            If shtProjectKamokuZandakaRengetsu.EnterMoveDirection = JalnorexSheetEx.Direction.Horizontal Then
                                ' 列の移動に成功するか
                                If SetActiveCellHorizontal(curColumn, curRow, (Not e.Shift)) = False Then
                                    ' 失敗の場合、次のコントローラに移動
                                    Me.SelectNextControl(shtProjectKamokuZandakaRengetsu, (Not e.Shift), True, True, True)
                                End If
                            Else
                                ' Enter方向が上下の場合

                                ' 行の移動に成功するか
                                If SetActiveCellVertical(curColumn, curRow, (Not e.Shift)) = False Then
                                    ' 失敗の場合、次のコントローラに移動
                                    Me.SelectNextControl(shtProjectKamokuZandakaRengetsu, (Not e.Shift), True, True, True)
                                End If
                            End If

                            ' Marking the key as handled stops the sheet from also applying its
                            ' own Enter or Tab movement after the move made here.
                            e.Handled = True
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("連月シートでキー押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 連月シートでキーを放した際の処理を行う
    ''' </summary>
    ''' <param name="sender">イベントの送信元。</param>
    ''' <param name="e">イベント引数を格納するClass。</param>
    ''' <remarks></remarks>
    Private Sub shtProjectKamokuZandakaRengetsu_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles shtProjectKamokuZandakaRengetsu.KeyUp
        Try
            ' Deleteキーが放されたかどうかを調べる
            If e.KeyData = Keys.Delete Then
                ' シートを表示
                shtProjectKamokuZandakaRengetsu.Redraw = True
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("連月シートでキーを放した際に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region " プロジェクトコードが変わった時の表示切替"
    ''' <summary>
    ''' プロジェクトコードが変わった時の表示切替
    ''' </summary>
    ''' <param name="projectCode">プロジェクトコード</param>
    Private Sub SetEnabledForProjectCodeChanged(ByVal projectCode As String)
        ' プロジェクトコードが尚記載の時
        If String.Empty.Equals(projectCode.Trim()) Then
            ' Trim makes a code of only spaces count as blank here. The blank state clears the
            ' project name, disables the input groups and uclAtamadashiKamokuCode, and hides the
            ' cursor settings.
            lblProjectName.Text = String.Empty
            ' optInputStyle0 is checked in both branches, so every project change starts on that
            ' style.
            optInputStyle0.Checked = True
            gpbInputMethod.Enabled = False
            gpbInputStyle.Enabled = False
            uclAtamadashiKamokuCode.Enabled = False
            ' カーソル移動設定コントロールの制御
            uclCursorIdoSettei.Visible = False
            pnlCursorIdoSettei.Visible = False

        Else
            ' 年度単位

            lblProjectName.Text = uclProjectCode.GetBumonName()
            ' Both the input method and input style groups become usable once a project code is
            ' present.
            gpbInputMethod.Enabled = True
            optInputStyle0.Checked = True
            gpbInputStyle.Enabled = True

            '経過月のクリア
            uclKeikaTsuki.DBValue = DBNull.Value
            ' 年月単位
            optInputTanni1.Checked = True

            ' Both unit options are enabled, with optInputTanni1 checked a few lines above.
            optInputTanni1.Enabled = True
            optInputTanni0.Enabled = True

            uclAtamadashiKamokuCode.Enabled = True
        End If
    End Sub
#End Region

#Region " プロジェクトの見成中間テーブルからレコードを読み込む "
    ''' <summary>
    ''' プロジェクトの見成中間テーブルからレコードを読み込む
    ''' </summary>
    ''' <param name="projectCode">プロジェクトコード</param>
    Private Sub GetProjectZandakaData(ByVal projectCode As String)

        ' A new gateway is created for each load and dropped at the end of the method. Its
        ' SelectData result replaces cKamokuZandakaData, and the same projectCode is passed for
        ' both of the last two arguments.
        Dim cZaiPjZandakaGW As New Jalnorex.Ixvorio.Zai.Pj.UI.ServiceGateway.ZaiPjZandakaCalcLogicGW()

        ' 月別一覧表データを取得する
        'Zandaka Program will not read data from Gyobu Gokei in case Project Gokei
        '取得対象
        '見成工事含まない
        cKamokuZandakaData = _
            cZaiPjZandakaGW.SelectData(Me.UserContext, _
                                       "1", _
                                       False, _
                                       True, _
                                       False, _
                                       False, _
                                       projectCode, _
                                       projectCode)

        '行データを取得
        Dim miseiKojiRowData As CZaiProjectGokeiZandakaData.C_ZaiProjectGokeiZandakaRow
        'データに見成工事分の行が含まれていた場合退避行データに値を入れる
        For Each tempRow As CZaiProjectGokeiZandakaData.C_ZaiProjectGokeiZandakaRow In cKamokuZandakaData.C_ZaiProjectGokeiZandaka.Rows
            '見成工事および処理区分のものを対象
            If tempRow.YosoKbn.Equals(resultData.MiseiKojiShisyutsukin) Then
                ' Each row whose YosoKbn equals resultData.MiseiKojiShisyutsukin is stored in
                ' miseiKojiZandakaRow as its ItemArray, and copied into miseiZanShukei.
                miseiKojiRowData = tempRow
                '退避行を格納
                miseiKojiZandakaRow = miseiKojiRowData.ItemArray
                '退避行定義行削除
                If miseiZanShukei.C_ZaiProjectGokeiZandaka.Rows.Count <> 0 Then
                    ' Row 0 is removed before the new row is added. A later matching row therefore
                    ' replaces the earlier copy instead of adding a second one.
                    miseiZanShukei.C_ZaiProjectGokeiZandaka.Rows.RemoveAt(0)
                End If
                '見成工事残高集計の行データを作成
                Dim TsukiZandakaRow As CZaiProjectGokeiZandakaData.C_ZaiProjectGokeiZandakaRow = miseiZanShukei.C_ZaiProjectGokeiZandaka.NewC_ZaiProjectGokeiZandakaRow()
                ' Index 0 copies only KishuZandaka. Each index n from 1 to KessanTsuki copies
                ' Zandaka n, KarikataHasseiGaku n and KashikataHasseiGaku n by column name. With
                ' KessanTsuki 12, the columns Zandaka1 to Zandaka12 and their two amount columns
                ' are filled.
                For index As Integer = 0 To KessanTsuki
                    If index = 0 Then
                        TsukiZandakaRow.KishuZandaka = miseiKojiRowData.KishuZandaka
                    Else
                        ' Each month value goes through NullReplace.NDec before it is stored in
                        ' the new row.
                        TsukiZandakaRow("Zandaka" & index.ToString()) = NullReplace.NDec(miseiKojiRowData("Zandaka" & index.ToString))
                        TsukiZandakaRow("KarikataHasseiGaku" & index.ToString()) = NullReplace.NDec(miseiKojiRowData("KarikataHasseiGaku" & index.ToString))
                        TsukiZandakaRow("KashikataHasseiGaku" & index.ToString()) = NullReplace.NDec(miseiKojiRowData("KashikataHasseiGaku" & index.ToString))
                    End If
                Next
                '見成工事残高集計の行データを追加
                miseiZanShukei.C_ZaiProjectGokeiZandaka.Rows.Add(TsukiZandakaRow)
            End If
        Next
        cZaiPjZandakaGW = Nothing
    End Sub

#End Region

#Region "入力単位変更時の処理"
    ''' <summary>
    ''' 入力単位変更時の処理
    ''' </summary>
    ''' <param name="isTsukiBetsu">月別選択</param>
    ''' <remarks></remarks>
    Private Sub SetInputStyle(ByVal isTsukiBetsu As Boolean)

        ' The current sheet is written back before visibility changes, because after the switch
        ' the other grid is the visible one, and its write-back method would run instead.
        If cKamokuZandakaData Is Nothing = False AndAlso cKamokuZandakaData.C_ZaiProjectGokeiZandaka.Count > 0 Then
            '表示中のシートの月・連月を取得し、残高テーブルに書き込む

            If dgdProjectKamokuZandakaTsuki.Visible = True Then
                WriteTsukiToCZaiKamokuZandaka()
                If isModified = False Then
                    If IsModifiedTsuki() = True Then
                        isModified = True
                    End If
                End If
            ElseIf dgdProjectKamokuZandakaRengetsu.Visible = True Then
                WriteRengetsuToCZaiKamokuZandaka()
                If isModified = False Then
                    If IsModifiedRengetsu() = True Then
                        isModified = True
                    End If
                End If
            End If
        End If

        ' 月別・連月シートの表示切り替え
        ' 月別ラジオボタン線択時は月別表示ON、連月OFF。
        dgdProjectKamokuZandakaTsuki.Visible = isTsukiBetsu
        ' pnlInputMethod is usable only in the Tsuki layout. Choosing Tsuki also re-checks
        ' optInputMethod0 and optInputTanni1, while choosing Rengetsu leaves both as they were.
        pnlInputMethod.Enabled = isTsukiBetsu
        If (isTsukiBetsu = True) Then
            optInputMethod0.Checked = isTsukiBetsu
            optInputTanni1.Checked = isTsukiBetsu
        End If
        ' 連月の場合月別OFF、連月ON。
        dgdProjectKamokuZandakaRengetsu.Visible = Not (isTsukiBetsu)
        ' カーソル移動設定コントロールの制御
        uclCursorIdoSettei.Visible = Not (isTsukiBetsu)
        ' Cursor-movement settings are shown only with the Rengetsu grid.
        pnlCursorIdoSettei.Visible = Not (isTsukiBetsu)
        '経過月入力の切り替え処理
        If isTsukiBetsu = False Then
            ' 経過月の入力項目の制御
            uclKeikaTsuki.Enabled = isTsukiBetsu
            ' The elapsed-month input is disabled only for Rengetsu. For Tsuki, its enabled state
            ' is left to SetInputMethod.
            lblKeikaTsukiTanni.Enabled = isTsukiBetsu
        End If
        'パネルのenabled処理
        pnlInputTanni.Enabled = True
        ' 描画パターン決定
        SetDrawPattern()

        ' After SetDrawPattern, whichever grid is now visible is drawn from the saved data, or
        ' emptied when there is none.
        If cKamokuZandakaData Is Nothing = False AndAlso cKamokuZandakaData.C_ZaiProjectGokeiZandaka.Count > 0 Then
            If dgdProjectKamokuZandakaTsuki.Visible = True Then
                DrawKamokuZandakaTsuki()
            ElseIf dgdProjectKamokuZandakaRengetsu.Visible = True Then
                DrawKamokuZandakaRengetsu()
            End If
        Else
            ClearSheet()
        End If
    End Sub
#End Region

#Region "入力方法 "
    ''' <summary>
    ''' 入力方法による画面制御
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetInputMethod()

        ' The write-back comes before any control changes, so the edits made under the current
        ' input method are kept.
        If cKamokuZandakaData Is Nothing = False AndAlso cKamokuZandakaData.C_ZaiProjectGokeiZandaka.Count > 0 Then
            ' 表示中のシートの月・連月を取得し、残高テーブルに書き込む
            If dgdProjectKamokuZandakaTsuki.Visible = True Then
                WriteTsukiToCZaiKamokuZandaka()
                If isModified = False Then
                    If IsModifiedTsuki() = True Then
                        isModified = True
                    End If
                End If
            ElseIf dgdProjectKamokuZandakaRengetsu.Visible = True Then
                WriteRengetsuToCZaiKamokuZandaka()
                If isModified = False Then
                    If IsModifiedRengetsu() = True Then
                        isModified = True
                    End If
                End If
            End If
        End If

        ' optInputMethod0 disables the elapsed-month input and redraws the visible sheet from the
        ' current data.
        If optInputMethod0.Checked = True Then
            ' 経過月の入力項目の制御
            uclKeikaTsuki.Enabled = False
            lblKeikaTsukiTanni.Enabled = False

            ' 描画パターン決定
            SetDrawPattern()

            If cKamokuZandakaData Is Nothing = False AndAlso cKamokuZandakaData.C_ZaiProjectGokeiZandaka.Count > 0 Then
                If dgdProjectKamokuZandakaTsuki.Visible = True Then
                    DrawKamokuZandakaTsuki()
                ElseIf dgdProjectKamokuZandakaRengetsu.Visible = True Then
                    DrawKamokuZandakaRengetsu()
                End If
            Else
                ClearSheet()
            End If

        ElseIf optInputMethod1.Checked = True Then
            ' 経過月の入力項目の制御
            uclKeikaTsuki.Enabled = True
            ' optInputMethod1 enables the elapsed-month input and empties it. No balances are
            ' drawn on this path.
            lblKeikaTsukiTanni.Enabled = True
            uclKeikaTsuki.Value = Nothing


            ' 描画パターン決定
            SetDrawPattern()
            If dgdProjectKamokuZandakaTsuki.Visible = True Then
                shtProjectKamokuZandakaTsuki.Redraw = False

                ' The Tsuki sheet is cut to one row, which is cleared across all columns and then
                ' hidden. The grid and uclAtamadashiKamokuCode are disabled, so the sheet shows
                ' nothing editable.
                shtProjectKamokuZandakaTsuki.MaxRows = 1
                shtProjectKamokuZandakaTsuki.Clear( _
                New GrapeCity.Win.ElTabelle.Range( _
                    0, 0, shtProjectKamokuZandakaTsuki.MaxColumns - 1, shtProjectKamokuZandakaTsuki.MaxRows - 1, GrapeCity.Win.ElTabelle.RangeStyle.Cell), _
                GrapeCity.Win.ElTabelle.DataTransferMode.Value)
                shtProjectKamokuZandakaTsuki.Rows(0).Hidden = True
                shtProjectKamokuZandakaTsuki.Redraw = True

                uclAtamadashiKamokuCode.Enabled = False
                dgdProjectKamokuZandakaTsuki.Enabled = False
            End If
        End If
    End Sub
#End Region

#Region "経過月が変化した時"
    ''' <summary>
    ''' 経過月が変化した時
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ChangeKeikaTsuki()

        ' 経過月が変化する前の値を保持しているメンバ変数(keikaTsukiTaihi)と
        ' 経過月の現在の値を比較して、同じ値なら処理を終了する。
        If IsNothing(NullReplace.NStr(uclKeikaTsuki.Value)) AndAlso _
               IsNothing(NullReplace.NStr(keikaTsukiTaihi)) Then
            ' Two Nothing values count as no change, so the handler returns.
            Return
        Else
            ' A value that became Nothing from a set value falls through and redraws, just like a
            ' changed value.
            If IsNothing(NullReplace.NStr(uclKeikaTsuki.Value)) Then
                If IsNothing(NullReplace.NStr(keikaTsukiTaihi)) = False Then
                    '値がnothingになった時の処理
                End If
            Else
                ' The values are compared as strings after NullReplace.NStr, so an equal month
                ' ends the method without writing back or redrawing.
                If NullReplace.NStr(uclKeikaTsuki.Value).Equals( _
                NullReplace.NStr(keikaTsukiTaihi)) Then
                    Return
                End If
            End If
        End If

        '処理開始時点の経過月の値を変数に格納する（シート描写時に変更した値を設定するため）
        Dim keiStart As Object
        ' The new month is held in keiStart while the control is briefly set back to
        ' keikaTsukiTaihi. This makes the write-back read the sheet under the month it was drawn
        ' for. The new month is then restored before SetDrawPattern runs.
        keiStart = uclKeikaTsuki.Value

        '既に描画している経過月を変数に一時的に格納する
        uclKeikaTsuki.Value = keikaTsukiTaihi
        '描写する前の値で保存
        If Not (cKamokuZandakaData Is Nothing) AndAlso cKamokuZandakaData.C_ZaiProjectGokeiZandaka.Count > 0 Then
            If dgdProjectKamokuZandakaTsuki.Visible = True Then
                WriteTsukiToCZaiKamokuZandaka()
                If isModified = False Then
                    If IsModifiedTsuki() = True Then
                        isModified = True
                    End If
                End If
            ElseIf dgdProjectKamokuZandakaRengetsu.Visible = True Then
                WriteRengetsuToCZaiKamokuZandaka()
                If isModified = False Then
                    If IsModifiedRengetsu() = True Then
                        isModified = True
                    End If
                End If
            End If
        End If
        '現在の値をセット
        uclKeikaTsuki.Value = keiStart

        ' 描画パターン決定
        SetDrawPattern()

        If Not (cKamokuZandakaData Is Nothing) AndAlso cKamokuZandakaData.C_ZaiProjectGokeiZandaka.Count > 0 Then

            If dgdProjectKamokuZandakaTsuki.Visible = True Then
                ' If the sheet has focus, focus moves to uclAtamadashiKamoku while the sheet is
                ' redrawn, then returns to the sheet.
                If Me.ActiveControl.Name.Equals(shtProjectKamokuZandakaTsuki.Name) Then
                    uclAtamadashiKamoku.Focus()
                    DrawKamokuZandakaTsuki()

                    shtProjectKamokuZandakaTsuki.Focus()
                Else
                    DrawKamokuZandakaTsuki()
                End If
            ElseIf dgdProjectKamokuZandakaRengetsu.Visible = True Then
                ' The Rengetsu sheet follows the same focus handling around its redraw.
                If Me.ActiveControl.Name.Equals(shtProjectKamokuZandakaRengetsu.Name) Then
                    uclAtamadashiKamoku.Focus()
                    DrawKamokuZandakaRengetsu()

                    shtProjectKamokuZandakaRengetsu.Focus()
                Else
                    DrawKamokuZandakaRengetsu()
                End If
            End If
        Else
            ' With no loaded rows, the sheet is emptied. keikaTsukiTaihi is still updated below,
            ' so the next change is compared against this month.
            ClearSheet()
        End If
        ' 経過月が変化する前の値の参照を行うため、今ここで比較対象値を一旦現在の値に再設定する
        keikaTsukiTaihi = uclKeikaTsuki.Value

    End Sub
#End Region

#Region " 入力単位が年度単位へ変化した時 "
    ''' <summary>
    ''' 入力単位が年度単位へ変化した時の処理を行う事
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetInputTanni0()
        ' 表示中のシートの月・連月を取得し、残高テーブルに書き込む
        If Not (cKamokuZandakaData Is Nothing) AndAlso cKamokuZandakaData.C_ZaiProjectGokeiZandaka.Count > 0 Then
            ' Only the write-back, draw-pattern and redraw steps run here; no control states
            ' change. SetDrawPattern takes the layout from the options as currently set.
            If dgdProjectKamokuZandakaTsuki.Visible = True Then
                WriteTsukiToCZaiKamokuZandaka()
                If isModified = False Then
                    If IsModifiedTsuki() = True Then
                        isModified = True
                    End If
                End If
            ElseIf dgdProjectKamokuZandakaRengetsu.Visible = True Then
                WriteRengetsuToCZaiKamokuZandaka()
                If isModified = False Then
                    If IsModifiedRengetsu() = True Then
                        isModified = True
                    End If
                End If
            End If
        End If

        ' 描画パターン決定
        SetDrawPattern()

        ' The visible grid is redrawn from cKamokuZandakaData, or emptied when no rows are loaded.
        If Not (cKamokuZandakaData Is Nothing) AndAlso cKamokuZandakaData.C_ZaiProjectGokeiZandaka.Count > 0 Then
            If dgdProjectKamokuZandakaTsuki.Visible = True Then
                DrawKamokuZandakaTsuki()
            ElseIf dgdProjectKamokuZandakaRengetsu.Visible = True Then
                DrawKamokuZandakaRengetsu()
            End If
        Else
            ClearSheet()
        End If

    End Sub
#End Region

End Class
