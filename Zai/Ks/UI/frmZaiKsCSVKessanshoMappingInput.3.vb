' Loads the mapping data and fills up to five statement sheets, then lets the user set an industry
' code (column 4) and a code (column 5) per row before saving on close. Load fetches everything
' through csvKessanshoBLGW, picks a default industry in cboIndustry, derives the industry code
' range, names the tabs and builds parent-to-child row maps for the "CK" rows. It hides the tab of
' any sheet with no rows. The sheet events share the flags isCellEdit, isCellEditRow,
' isLeaveCancel and isLeaveNoError: EnteringCell resets them, CellNotify records an edit, and
' LeaveEdit checks the entered codes and can refuse to leave the cell. FormClosing does its work
' only after Load has set isLoadComp, and it saves only when the mapping categories changed.
#Region "Imports"

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI

Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI

Imports Infragistics.Win.UltraWinTabControl
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.Input


#End Region

Partial Public Class frmZaiKsCSVKessanshoMappingInput
    Inherits frmZaiFwFormBase

#Region "メソッド"

#Region "帳表ロード処理"

    ''' <summary>
    ''' 読込処理
    ''' </summary>
    Private Sub frmZaiKsKessanshoCSVMappingInput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any exception during loading hides and minimizes the form, shows an error and closes it,
        ' so a half-filled form is never left on screen.
        Try
            'メイン画面最小化時対応
            If Me.WindowState = FormWindowState.Minimized Then
                ' A form opened while minimized closes before loading anything, and isLoadComp
                ' stays False, so FormClosing skips both the end-edit step and the save.
                Me.Close()
                Return
            End If

            ' isDssCall is True for every SubSystemID other than "Zai".
            If Me.UserContext.SubSystemID = "Zai" Then
                isDssCall = False
            Else
                isDssCall = True
            End If

            'FocusをQuit押下後の最後のフォームへ戻す(最終起動フォーム制御対応)
            Me.ActiveControl = btnBaseAffirmation

            ' The progress display opened here is closed in Finally, on every path including the
            ' early returns.
            MyBase.ShowProgress()

            'データ取得
            resultData = csvKessanshoBLGW.GetData(Me.UserContext)
            'メッセージが返ってきた場合はデータ取得失敗(権限不足)
            If resultData.Message <> String.Empty Then
                ' A non-empty Message means the data was not returned. The form is hidden and
                ' minimized before the message is shown and then closed, and because isLoadComp
                ' stays False nothing is saved on close.
                Me.Visible = False
                Me.WindowState = FormWindowState.Minimized
                UIUtil.ShowMessage(Me.UserContext, resultData.Message & "Mapping", "", "", "", "", "", "")
                Me.CloseMe()
                Return
            End If

            ' buf stays Nothing when KamokuTaikeiID is not 0, 2 or 4, and the combo selection and
            ' baseIndustry are then left as they were.
            Dim buf As MatchedComboItemCollection = Nothing
            Select Case BasicInfoRow.KamokuTaikeiID
                Case 0 '勘定科目体系が個別会計基準の場合、cmbIndustryの事業の種類を「製造業（相殺消去あり）」(10)に変更
                    buf = cboIndustry.FindObject("10", TargetMember.Value)
                Case 2
                    buf = cboIndustry.FindObject("28", TargetMember.Value)
                Case 4 '勘定科目体系がIFRSの場合、cmbIndustryの事業の種類を「商業（連結）」(11)に変更
                    buf = cboIndustry.FindObject("11", TargetMember.Value)
            End Select
            'コンボに選択が出来ないのを回避するため、事業の種類を設定
            If buf IsNot Nothing AndAlso buf.Count <> 0 Then
                ' The chosen default item gets " *" appended to its displayed text, and its value
                ' is kept in baseIndustry for later comparison.
                cboIndustry.SelectedItem = buf.Item(0)
                '初期設定№34
                cboIndustry.Items(cboIndustry.SelectedIndex).Content = cboIndustry.Items(cboIndustry.SelectedIndex).Content.ToString & " *"
                '事業変更の比較元になる変数へ初期値設定
                baseIndustry = NullReplace.NStr(cboIndustry.SelectedItem.Value)
            End If
            '範囲指定にて利用する変数の設定
            industryRengeMin = CInt(cboIndustry.Items(0).Value)
            ' The bounds come from the values of the first and last combo items, so LeaveEdit
            ' accepts any code between them. For example, if the items run from 1 to 28, a typed
            ' 35 is rejected.
            industryRengeMax = CInt(cboIndustry.Items(cboIndustry.Items.Count - 1).Value)

            '上場区分によってタブの名称を変更(IFRS対応前に作成された連結界の名称を含む)
            isKabunushiShihon = BasicInfoRow.KabunushiShihontoKeisanshoMakeKbn
            '上場区分によってタブの名称を変更(上場の時のみ)
            tpcSeizo.Tab.Text = OutputStyleRow.ShosaiSeizogenkaHyodai
            ' For "1" the title comes from the result data. Otherwise the statement title is used,
            ' and the eTax items of sheet "SE" (when the value is "2") or "SS" are stored by
            ' Category. Add throws on a repeated Category, and the Catch above then closes the
            ' form.
            Select Case isKabunushiShihon
                Case "1"
                    tpcKabunushi.Tab.Text = resultData.KessanshoResultData.RiekikinShobunTitle
                Case Else
                    tpcKabunushi.Tab.Text = KessanshoRow.KabunushiShihontoHendoKeisanshoTitle
                    Dim strSheetKbn As String = If(isKabunushiShihon = "2", "SE", "SS")
                    For Each drRows As ZaiEtaxKanjoKamokuData.M_ZaiEtaxKanjoKamokuRow In resultData.eTaxKanjoKamokuData.M_ZaiEtaxKanjoKamoku.Where(Function(p) p.SheetKbn = strSheetKbn)
                        kabunushiETaxParentName.Add(drRows.Category, drRows.KamokuName)
                    Next
            End Select

            '注記行に子行の有無をセット
            Dim intRowNumber As Integer = 0
            Dim intChildCount As Integer = 0
            ' The "CK" rows are ordered by InputNumber. A row with RepeatSetKbn = 1 starts a
            ' group, and each following row up to the next such row is its child.
            Dim lstSelectRow As List(Of ZaiEtaxKanjoKamokuData.M_ZaiEtaxKanjoKamokuRow) = resultData.eTaxKanjoKamokuData.M_ZaiEtaxKanjoKamoku.Where(Function(p) p.SheetKbn = "CK").OrderBy(Function(x) x.InputNumber).ToList()
            Dim lstChildRows As List(Of Integer) = Nothing
            Dim enableFlg As Boolean = True
            ' Example: 10 (RepeatSetKbn 1), then 11 and 12 (both IsDisable), then 20 (RepeatSetKbn
            ' 1), then 21 (enabled). Reaching 20 stores 10 → [11, 12] in chukiCheckChildDisabled.
            ' Running past the end stores 20 → [21] in chukiCheckChildEnabled.
            While True
                '繰返区分が「1」(繰り返し元)の行のInputNumberをチェック
                If intChildCount > lstSelectRow.Count - 1 OrElse lstSelectRow.Item(intChildCount).RepeatSetKbn = 1 Then
                    '子行がある注記行(intRowNumberが0より大きい)場合、dicに子行の行番号情報を追加する
                    If intRowNumber <> 0 Then
                        ' enableFlg stays True only if no child is enabled, so a parent with no
                        ' children also goes into chukiCheckChildDisabled, with an empty list.
                        If enableFlg Then
                            chukiCheckChildDisabled.Add(intRowNumber, lstChildRows)
                        Else
                            chukiCheckChildEnabled.Add(intRowNumber, lstChildRows)
                        End If
                    End If
                    '子行の注記行Noがすべて取得終わった場合ループを抜ける
                    If intChildCount > lstSelectRow.Count - 1 Then Exit While
                    '注記行の取得
                    intRowNumber = lstSelectRow.Item(intChildCount).InputNumber
                    lstChildRows = New List(Of Integer)
                    enableFlg = True
                Else
                    lstChildRows.Add(lstSelectRow.Item(intChildCount).InputNumber)
                    If Not lstSelectRow.Item(intChildCount).IsDisable Then
                        enableFlg = False
                    End If
                End If
                intChildCount += 1
            End While

            ' Each of the five result tables maps to a fixed tab index, 0 to 4. An empty table
            ' hides that tab and its sheet; otherwise the sheet is filled. Only the notes sheet is
            ' filled with True as the last argument.
            If resultData.CSVDataTaishaku.C_ZaiCSVKessansho.Rows.Count = 0 Then
                Me.mstMapping.Tabs(0).Visible = False
                Me.shtTaishaku.Visible = False
            Else
                SetKessanshoData(resultData.CSVDataTaishaku, shtTaishaku, False)
            End If

            If resultData.CSVDataSoneki.C_ZaiCSVKessansho.Rows.Count = 0 Then
                Me.mstMapping.Tabs(1).Visible = False
                Me.shtSoneki.Visible = False
            Else
                SetKessanshoData(resultData.CSVDataSoneki, shtSoneki, False)
            End If

            If resultData.CSVDataSeizo.C_ZaiCSVKessansho.Rows.Count = 0 Then
                Me.mstMapping.Tabs(2).Visible = False
                Me.shtSeizo.Visible = False
            Else
                SetKessanshoData(resultData.CSVDataSeizo, shtSeizo, False)
            End If

            If resultData.CSVDataKabuRieki.C_ZaiCSVKessansho.Rows.Count = 0 Then
                Me.mstMapping.Tabs(3).Visible = False
                Me.shtKabunushi.Visible = False
            Else
                SetKessanshoData(resultData.CSVDataKabuRieki, shtKabunushi, False)
            End If

            If resultData.CSVDataChuki.C_ZaiCSVKessansho.Rows.Count = 0 Then
                Me.mstMapping.Tabs(4).Visible = False
                Me.shtChuki.Visible = False
            Else
                SetKessanshoData(resultData.CSVDataChuki, shtChuki, True)
            End If

            '科目体系ツリー設定
            SetTree()

            '追加時は実施
            Me.Controls.Add(sheetTipLabel)

            '帳票がロードされたか確認する変数へTrueを設定
            isLoadComp = True
        Catch ex As Exception
            ' Same hide-and-close sequence as the permission failure, with the exception shown.
            Me.Visible = False
            Me.WindowState = FormWindowState.Minimized
            UIUtil.ShowErrorMessage("画面読込時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            Me.CloseMe()
        Finally
            MyBase.CloseProgress()
        End Try
    End Sub

    ''' <summary>
    ''' Shownイベントを実行
    ''' </summary>
    Private Sub testfrmZaiKsCSVKessanshoMappingInput_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try
            ' Pending window messages are processed before and after the active sheet is selected,
            ' so the selection happens after the form has been shown.
            Application.DoEvents()
            dgdZaimu.ActiveSheet.Select()
            Application.DoEvents()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面表示後処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

    Private Sub frmZaiKsKessanshoCSVMappingInput_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Nothing is checked or saved unless Load finished; this covers the minimized close,
            ' the refused data and a load exception.
            If Not isLoadComp Then Return

            ' Any cell still being edited is ended first, so its value goes through the LeaveEdit
            ' check, which sets isLeaveCancel when it refuses the value.
            dgdZaimu.ActiveSheet.KeyAction(KeyAction.EndEdit)

            If isLeaveCancel Then
                e.Cancel = True
                Return
            End If

            ' A True result from IsValidInputData keeps the form open, with no save.
            If IsValidInputData() Then
                e.Cancel = True
                Exit Sub
            End If

            Dim saveData As ZaiEtaxKanjoKamokuMappingData = CreateSaveData()

            ' The data is saved only if at least one of the Category, Category1 or Category2
            ' sequences differs from the loaded mapping. The comparison is by row order, so
            ' reordered rows also count as a change.
            If Not (saveData.M_ZaiEtaxKanjoKamokuMapping.Select(Function(p) p.Category).ToList.SequenceEqual(resultData.eTaxKanjoKamokuMappingData.M_ZaiEtaxKanjoKamokuMapping.Select(Function(q) q.Category).ToList) AndAlso
                saveData.M_ZaiEtaxKanjoKamokuMapping.Select(Function(p) p.Category1).ToList.SequenceEqual(resultData.eTaxKanjoKamokuMappingData.M_ZaiEtaxKanjoKamokuMapping.Select(Function(q) q.Category1).ToList) AndAlso
                saveData.M_ZaiEtaxKanjoKamokuMapping.Select(Function(p) p.Category2).ToList.SequenceEqual(resultData.eTaxKanjoKamokuMappingData.M_ZaiEtaxKanjoKamokuMapping.Select(Function(q) q.Category2).ToList)) Then
                csvKessanshoBLGW.SaveData(Me.UserContext, saveData)
            End If

            ' The request to close all forms is consumed once here, and Finally clears it again
            ' even if saving throws.
            If isDssAllClose Then
                isDssAllClose = False
                FormController.Instance.AllClose()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Finally
            isDssAllClose = False
        End Try
    End Sub

#Region "破棄イベント"

    ''' <summary>
    ''' Sheet data is cleared before each control is disposed and its field set to Nothing. Any
    ''' exception is swallowed, so cleanup simply stops at the first failure.
    ''' </summary>
    Private Sub frmZaiKsCSVKessanshoMappingInput_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        Try
            shtTaishaku.Controller.ClearData()
            shtSoneki.Controller.ClearData()
            shtSeizo.Controller.ClearData()
            shtKabunushi.Controller.ClearData()
            shtChuki.Controller.ClearData()

            shtTaishaku.Dispose()
            shtSoneki.Dispose()
            shtSeizo.Dispose()
            shtKabunushi.Dispose()
            shtChuki.Dispose()

            dgdZaimu.Dispose()
            treTaxonomy.Dispose()

            shtTaishaku = Nothing
            shtSoneki = Nothing
            shtSeizo = Nothing
            shtKabunushi = Nothing
            shtChuki = Nothing

            dgdZaimu = Nothing
            treTaxonomy = Nothing

            If sheetTipLabel IsNot Nothing Then sheetTipLabel.Dispose()
            sheetTipLabel = Nothing

            If resultData IsNot Nothing Then resultData.Dispose()
            resultData = Nothing

            kabunushiETaxParentName.Clear()
            kabunushiETaxParentName = Nothing
            chukiCheckChildEnabled.Clear()
            chukiCheckChildEnabled = Nothing
            chukiCheckChildDisabled.Clear()
            chukiCheckChildDisabled = Nothing

            csvKessanshoBLGW.Dispose()
            csvKessanshoBLGW = Nothing
        Catch ex As Exception

        End Try
    End Sub

#End Region

#Region "帳表タブ処理"

#Region "タブ選択"

    ''' <summary>
    ''' Every tab change reselects the sheet, adjusts the column widths and rebuilds the tree. The
    ''' F7 label is shown only for tabs 0 and 1 and is emptied for the others.
    ''' </summary>
    Private Sub mstMapping_SelectedTabChanged(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinTabControl.SelectedTabChangedEventArgs) Handles mstMapping.SelectedTabChanged
        Try

            SelectSheet()

            ColumnWidthAjust()

            SetTree()

            '注１）業種選択へ機能について
            '勘定科目体系が異なれば業種コンボの中身が異なるので、制御が必要です。
            '貸借対照表、損益計算書のシート以外では「業種選択へ」ボタンは表示しない
            Select Case mstMapping.SelectedTab.Index
                Case 0, 1
                    uclBaseFunction.F7KeyText = "業種選択へ"
                Case Else
                    uclBaseFunction.F7KeyText = String.Empty
            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage("帳表タブ選択時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#End Region

#Region "Sheetイベント"

#Region "EnteringCell"

    Private Sub Sheet_EnteringCell(sender As Object, e As EnteringCellEventArgs) Handles shtTaishaku.EnteringCell, shtSoneki.EnteringCell, shtSeizo.EnteringCell, shtKabunushi.EnteringCell, shtChuki.EnteringCell
        Try
            ' While the sheet is redrawing, moving into columns 0 to 3 is redirected to column 5
            ' of the same row. Position takes the column first.
            If e.NewPosition.Column < 4 AndAlso dgdZaimu.ActiveSheet.Redraw Then
                '要素名→業種へ戻りは「要素名の横ラベル（地方名称、事業名称）」を選択状態にする
                e.NewPosition = New Position(5, e.NewPosition.Row)
            End If

            'フラグ初期化
            isCellEdit = False

            ' isCellEditRow survives only while the cursor stays on the same row; any other row
            ' resets it to -1.
            If e.NewPosition.Row <> isCellEditRow Then isCellEditRow = -1

        Catch ex As Exception
            UIUtil.ShowErrorMessage("シートのセル選択時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "CellNotify"

    Private Sub Sheet_CellNotify(sender As Object, e As CellNotifyEventArgs) Handles shtTaishaku.CellNotify, shtSoneki.CellNotify, shtSeizo.CellNotify, shtKabunushi.CellNotify, shtChuki.CellNotify
        Try

            'セル編集状態にする
            If e.Name = CellNotifyEvents.EditChange Then
                ' Any edit change sets isCellEdit. Edits in column 4 also record their row, which
                ' the column 5 branch of LeaveEdit uses to decide whether the typed industry
                ' applies.
                isCellEdit = True
                If e.Position.Column = 4 Then
                    isCellEditRow = e.Position.Row
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("シートのイベント発生時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "LeaveEdit"

    Private Sub Sheet_LeaveEdit(sender As Object, e As LeaveEditEventArgs) Handles shtTaishaku.LeaveEdit, shtSoneki.LeaveEdit, shtSeizo.LeaveEdit, shtKabunushi.LeaveEdit, shtChuki.LeaveEdit

        Try
            '処理を実行
            isLeaveCancel = False

            Select Case dgdZaimu.ActiveSheet.ActivePosition.Column
                Case 4

                    'セル未編集状態でデフォルトに戻す
                    Dim strIndustry As String = String.Empty

                    ' An untouched column 4 whose value reads as 0 falls back to the industry
                    ' selected in cboIndustry.
                    If NullReplace.NInt(dgdZaimu.ActiveSheet.ActiveCell.Value) = 0 AndAlso Not isCellEdit Then
                        strIndustry = cboIndustry.SelectedItem.Value.ToString()
                    Else
                        strIndustry = NullReplace.NStr(dgdZaimu.ActiveSheet.ActiveCell.Value)
                    End If
                    ' When column 5 holds a non-zero code, the industry and code pair goes to
                    ' CheckSetValue. An error shows a message and blocks leaving the cell unless
                    ' isLeaveNoError is set. The method returns either way, so the range check
                    ' below is skipped.
                    If NullReplace.NInt(dgdZaimu.ActiveSheet(5, dgdZaimu.ActiveSheet.ActivePosition.Row).Value) <> 0 AndAlso strIndustry <> String.Empty Then
                        'エラーが無ければ取り込み

                        Dim checkCode = CheckSetValue(dgdZaimu.ActiveSheet.ActivePosition.Row, strIndustry, NullReplace.NInt(dgdZaimu.ActiveSheet(5, dgdZaimu.ActiveSheet.ActivePosition.Row).Value), dgdZaimu.ActiveSheet)
                        '取り込み時のチェック
                        If checkCode <> CodeCheck.NoError AndAlso Not isLeaveNoError Then
                            ShowReserveCheckMessage(checkCode)
                            e.Cancel = True
                            isLeaveCancel = True
                        End If

                        Return
                    End If

                    '要素名をクリア
                    If isCellEdit AndAlso NullReplace.NInt(dgdZaimu.ActiveSheet.ActiveCell.Value) = 0 Then
                        ClearETaxName(dgdZaimu.ActiveSheet.ActivePosition.Row)
                        Return
                    End If

                    'セルを編集した場合または貼り付けた場合、業種コードチェック
                    If isCellEdit Then
                        '業種コードチェック
                        If NullReplace.NInt(dgdZaimu.ActiveSheet.ActiveCell.Value) < industryRengeMin OrElse NullReplace.NInt(dgdZaimu.ActiveSheet.ActiveCell.Value) > industryRengeMax Then
                            ShowReserveCheckMessage(CodeCheck.NotExistCode)
                            e.Cancel = True
                            isLeaveCancel = True
                        End If
                    End If

                Case 5
                    Dim strIndustry As String = Nothing

                    '業種が出ている場合は現状のまま
                    If dgdZaimu.ActiveSheet.Columns(4).Enabled Then
                        If NullReplace.NInt(dgdZaimu.ActiveSheet(4, dgdZaimu.ActiveSheet.ActivePosition.Row).Value) <> 0 AndAlso (Not isCellEdit OrElse isCellEditRow = dgdZaimu.ActiveSheet.ActivePosition.Row) Then
                            strIndustry = dgdZaimu.ActiveSheet(4, dgdZaimu.ActiveSheet.ActivePosition.Row).Value.ToString.Trim()
                        Else
                            strIndustry = cboIndustry.SelectedItem.Value.ToString()
                        End If
                    End If

                    ' A non-zero code is checked against the industry. A zero code clears the
                    ' element name only after an edit; an untouched zero does nothing.
                    If NullReplace.NInt(dgdZaimu.ActiveSheet.ActiveCell.Value) <> 0 Then
                        'エラーが無ければ取り込み

                        '取り込み処理を実行
                        Dim checkCode = CheckSetValue(dgdZaimu.ActiveSheet.ActivePosition.Row, strIndustry,
                            NullReplace.NInt(dgdZaimu.ActiveSheet.ActiveCell.Value), dgdZaimu.ActiveSheet)

                        '取り込み時のチェック
                        If checkCode <> CodeCheck.NoError AndAlso Not isLeaveNoError Then
                            ShowReserveCheckMessage(checkCode)
                            e.Cancel = True
                            isLeaveCancel = True
                        End If

                    ElseIf isCellEdit Then
                        '要素名をクリア
                        ClearETaxName(dgdZaimu.ActiveSheet.ActivePosition.Row)
                        Return
                    End If
            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage("シートのセル編集後の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Finally
            ' isLeaveNoError is cleared on every exit, so it suppresses the error message for a
            ' single LeaveEdit only.
            isLeaveNoError = False
        End Try
    End Sub

#End Region

#End Region

#End Region

End Class
