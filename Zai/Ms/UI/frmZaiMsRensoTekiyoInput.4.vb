' Handles the events of the dgdRensoTekiyo grid on this page: column 0 holds the furigana, column
' 1 the summary text, column 2 the tax category (課税区分), and columns 3 to 6 the settings that
' depend on it. EnteredCell saves the current column-2 value and can open guiKazeiKbnGuide.
' LeaveEdit hides the guide and checks the typed value with CallShohizeiKbnLogic. On a result code
' of 1 it restores the saved value and cancels the edit; otherwise SetShohizeiKbnLogic fills the
' derived cells. GuideClose runs the same check for a value picked in the guide and then moves the
' cursor itself, setting isNoLeaveCell so that the LeaveCell those moves raise does almost
' nothing.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports GrapeCity.Win.ElTabelle

Partial Public Class frmZaiMsRensoTekiyoInput
    Inherits TreePageBase2

#Region "定数宣言"

#End Region

#Region "メンバ変数"

    'MIDASHI-8
    'MIDASHI-8

#End Region

#Region "コントロール"
#End Region

#Region "エラーレコード色変更処理"
    ''' <summary>
    ''' Runs when focus leaves the whole grid. The grid-specific function keys and the guide must
    ''' not stay active while another control has focus, so they are all reset here, whichever cell
    ''' was active.
    ''' </summary>
    Private Sub dgdRensoTekiyo_Leave(sender As Object, e As EventArgs) Handles dgdRensoTekiyo.Leave

        '=========================================================================
        '1.機能概要
        ' 　連想摘要シートのLeave処理
        '2.処理概要
        ' 　1.ガイドシートの非表示
        ' 　2.摘要が空でフリガナがある場合は、フリガナを残す。
        ' 　3.フリガナ検索しながら摘要を残す為の一時格納処理
        ' 　4.入力区分が税外の時の課税区分,消費税率を吸収する
        '=========================================================================

        Try

            ' Only the active cell is used; the event arguments carry no position.
            Dim intMri As Integer = dgdRensoTekiyo.ActivePosition.MRow
            Dim intCol As Integer = dgdRensoTekiyo.ActivePosition.Column

            ' The grid stops keeping its selection highlighted once focus has left it.
            dgdRensoTekiyo.KeepHighlighted = False

            'ガイドシートを非表示にする
            guiKazeiKbnGuide.DeleteGuide()

            ' F6, F7, F8, SF8, SF2 and SF3 are all disabled and their captions blanked. Only SF2
            ' and SF3 are turned back on in this file, by EnteredCell, when the tax-category guide
            ' is shown.
            uclBaseFunction.F6Enabled = False
            uclBaseFunction.F6KeyText = String.Empty

            uclBaseFunction.F7Enabled = False
            uclBaseFunction.F7KeyText = String.Empty

            uclBaseFunction.F8Enabled = False
            uclBaseFunction.F8KeyText = String.Empty

            uclBaseFunction.SF8Enabled = False
            uclBaseFunction.SF8KeyText = String.Empty

            uclBaseFunction.SF2Enabled = False
            uclBaseFunction.SF2KeyText = String.Empty

            uclBaseFunction.SF3Enabled = False
            uclBaseFunction.SF3KeyText = String.Empty

            '摘要に値が無いときフリガナ検索しつつフリガナを残す為の処理 ここから
            If intCol = 0 Then

                ' Column 1 is filled only when it is empty and column 0 has text. Its new value is
                ' tmpFurigana, not the text of column 0. EnterEdit clears tmpFurigana unless the
                ' edit is in column 0 of the last row, so elsewhere this can write an empty
                ' string.
                If String.Empty.Equals(dgdRensoTekiyo(intMri, 1, 0).Text) Then
                    'フリガナに値がある、かつ摘要が無い場合、摘要に対しフリガナをセットする
                    If Not String.Empty.Equals(dgdRensoTekiyo(intMri, 0, 0).Text) Then
                        ' The same furigana-to-summary copy is repeated in LeaveCell, so a change
                        ' to this rule has to be made in both places.
                        dgdRensoTekiyo(intMri, 1, 0).Text = tmpFurigana
                    End If
                End If
            End If
            '摘要に値が無いときフリガナ検索しつつフリガナを残す為の処理 ここまで

            '入力区分の処理
            If CInt(dgdRensoTekiyo.ActivePosition.Column) = 4 AndAlso
                        dgdRensoTekiyo(intMri, 4, 0).Text.Equals(InPutKbnZeiGai) Then

                '入力区分が「税外」の場合
                SetInPutKbnZeigai(intMri, intCol)
            End If

        Catch ex As Exception
            ' All errors are caught and shown in a message box, so a failure here does not stop
            ' focus from leaving the grid.
            Call UIUtil.ShowErrorMessage("連想摘要シートのLeave処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

#End Region

#Region "連想摘要シート処理"

    ''' <summary>
    ''' Decides whether the saved furigana survives a new edit. It is kept only when the edit starts
    ''' in column 0 of the last row (MaxMRows - 1); any other column or row clears it.
    ''' </summary>
    Private Sub dgdRensoTekiyo_EnterEdit(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.MEnterEditEventArgs) Handles dgdRensoTekiyo.EnterEdit

        '=========================================================================
        '1.機能概要
        ' 　連想摘要シートのEnterEdit処理
        '2.処理概要
        ' 　1.フリガナ検索しつつ摘要を残す為の一時格納処理
        '=========================================================================

        Try

            'フリガナ列以外、または最終行以外の編集開始時はフリガナの一時格納値をクリア
            If Not CInt(dgdRensoTekiyo.ActivePosition.Column) = 0 OrElse
                Not CInt(dgdRensoTekiyo.ActivePosition.MRow) = CInt(dgdRensoTekiyo.MaxMRows - 1) Then

                ' Clearing the value here means the copy in Leave and LeaveCell writes an empty
                ' string to column 1 of any row that is not the last.
                Me.tmpFurigana = String.Empty

            End If

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("連想摘要シートのEnterEdit処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    ''' <summary>
    ''' Runs after the cursor lands in a cell. It acts only on column 2, where the tax category is
    ''' typed, and opens the guide there if isKazeiKbnGuideDisplay allows it.
    ''' </summary>
    Private Sub dgdRensoTekiyo_EnteredCell(ByVal sender As Object, ByVal e As EventArgs) Handles dgdRensoTekiyo.EnteredCell

        '=========================================================================
        '1.機能概要
        ' 　連想摘要シートのEnterCell処理
        '2.処理概要
        ' 　1.列位置を確認し、課税区分変更中か判断
        ' 　2.課税区分変更中時、ガイドシートの展開処理
        '=========================================================================

        Try

            ' The active position is read after the move, so these are the new row and column.
            Dim intMri As Integer = dgdRensoTekiyo.ActivePosition.MRow
            Dim intCol As Integer = dgdRensoTekiyo.ActivePosition.Column

            '課税区分変更中の場合
            If intCol = 2 Then

                'ガイドシート用に現在入っている値を保持
                beforeKazeiKbn = dgdRensoTekiyo(intMri, intCol, 0).Text

                'MIDASHI-8s
                If isKazeiKbnGuideDisplay = True Then

                    'ガイドシートの表示制御

                    '課税区分ガイド表示中は、SF2(16.04.12)：案内前進
                    uclBaseFunction.SF2KeyText = SF2Text
                    ' SF2 and SF3 are enabled only while the guide is shown. LeaveEdit and
                    ' LeaveCell turn them off again when column 2 is left.
                    uclBaseFunction.SF2Enabled = True

                    'また、課税区分ガイド表示中は、SF3(16.04.12)：案内後退
                    uclBaseFunction.SF3KeyText = SF3Text
                    uclBaseFunction.SF3Enabled = True

                    ' The guide is anchored to the active cell before it is shown, so it belongs
                    ' to this row's column 2.
                    guiKazeiKbnGuide.TargetMRowSheetPosition = dgdRensoTekiyo.ActivePosition

                    ' beforeKazeiKbn is saved above before the guide is shown, so it holds the
                    ' value from when the cell was entered, even if the guide later changes it.
                    guiKazeiKbnGuide.DisplayGuide()
                End If
                'MIDASHI-8e
            End If

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("連想摘要シートのEnterCell処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    ''' <summary>
    ''' Validates a tax category when editing of column 2 ends. An empty entry falls back to the
    ''' selected account's category to decide the reduced-rate cell. A rejected entry is rolled back
    ''' and the edit cancelled, so the cursor stays in the cell.
    ''' </summary>
    Private Sub dgdRensoTekiyo_LeaveEdit(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.MLeaveEditEventArgs) Handles dgdRensoTekiyo.LeaveEdit

        '=========================================================================
        '1.機能概要
        ' 　連想摘要シートのLeaveEdit処理
        '2.処理概要
        ' 　1.列位置を確認し、課税区分変更中か判断
        ' 　2.ガイドシートの非表示処理
        ' 　3.課税区分記号を設定する（課税区分区分に対し設定可能な課税区分選択時のみ）
        '=========================================================================

        Try

            ' The row and column are those of the cell whose edit is ending.
            Dim intMri As Integer = dgdRensoTekiyo.ActivePosition.MRow
            Dim intCol As Integer = dgdRensoTekiyo.ActivePosition.Column
            ' Holds the result of CallShohizeiKbnLogic. Its Code and SeikyuYukoKbn fields decide
            ' the branch taken below.
            Dim objCode As ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData

            '課税区分変更中の場合
            If intCol = 2 Then

                '表示されているファンクションキーを削除。
                uclBaseFunction.SF2KeyText = String.Empty
                uclBaseFunction.SF2Enabled = False

                '表示されているファンクションキーを削除。
                uclBaseFunction.SF3KeyText = String.Empty
                uclBaseFunction.SF3Enabled = False

                'ガイドシートを非表示にする
                guiKazeiKbnGuide.DeleteGuide()

                ' For an empty entry, columns 3 and 4 are disabled and the value of column 2 is
                ' set to Nothing. The check itself then runs on the KazeiKbn of the row selected
                ' in uclKamokuCode.
                If String.Empty.Equals(dgdRensoTekiyo.ActiveCell.Text) Then
                    '課税区分入力が空の場合
                    '入力区分、税率を入力不可に設定し、課税区分を値クリア
                    dgdRensoTekiyo(intMri, 3, 0).Enabled = False
                    ' Disabling these cells also removes them as cursor targets, because LeaveCell
                    ' and GuideClose only move to enabled cells in columns 3 and above.
                    dgdRensoTekiyo(intMri, 4, 0).Enabled = False
                    ' Sets Value rather than Text, so the cell holds Nothing and not an empty
                    ' string.
                    dgdRensoTekiyo(intMri, 2, 0).Value = Nothing

                    '軽減対象取引の入力可否を設定
                    objCode = CallShohizeiKbnLogic(intMri, uclKamokuCode.GetSelectRow().KazeiKbn.ToString())
                    ' Column 5 is editable only when the fallback result has SeikyuYukoKbn set.
                    ' SetKbn below gets columns 5 and 6 only in that case and empty strings
                    ' otherwise; the first two values it gets are always empty.
                    dgdRensoTekiyo(intMri, 5, 0).Enabled = objCode.SeikyuYukoKbn

                    '各種区分の設定
                    SetKbn(intMri,
                           String.Empty, String.Empty,
                           If(objCode.SeikyuYukoKbn,
                                dgdRensoTekiyo(intMri, 5, 0).Text, String.Empty),
                           If(objCode.SeikyuYukoKbn,
                                GetComboItemName(dgdRensoTekiyo(intMri, 6, 0).Text), String.Empty))

                    'MIDASHI2303 start
                    SetTokureiEnable(intMri)
                    'MIDASHI2303 end

                    'MIDASHI2601　対象箇所改修No2巻2-1 start
                    isKazeiKbnError = False
                    'MIDASHI2601　対象箇所改修No2巻2-1 end

                Else

                    '課税区分入力に値がある場合
                    objCode = CallShohizeiKbnLogic(intMri, dgdRensoTekiyo.ActiveCell.Text)

                    ' A Code of 1 is the only result treated as an error. Any other code goes on
                    ' to SetShohizeiKbnLogic.
                    If objCode.Code = 1 Then
                        ' The error mark is always placed on column 2 of the row being edited.
                        Dim position As MPosition = New MPosition(intMri, 2, 0)
                        dgdRensoTekiyo.Controller.SetCellError(position)
                        dgdRensoTekiyo.Focus()

                        'エラーメッセージを表示
                        Call UIUtil.ShowMessage(userContext, ErrKazeiKbn, "", "", "", "", "", "")

                        '変更前の値に戻す
                        dgdRensoTekiyo.ActiveCell.Text = beforeKazeiKbn

                        'ガイドシートを再表示する
                        Me.guiKazeiKbnGuide.DisplayGuide()

                        'MIDASHI2601　対象箇所改修No2巻2-1 start
                        isKazeiKbnError = True
                        'MIDASHI2601　対象箇所改修No2巻2-1 end

                        '課税区分が正常値でない時、編集終了を無効にする。
                        e.Cancel = True

                        ' e.Cancel keeps the cell in edit mode holding the restored value.
                        ' isKazeiKbnError stays True until a later valid or empty entry resets it.
                        Exit Sub

                    Else
                        '課税区分入力により算出項目の設定
                        SetShohizeiKbnLogic(intMri, objCode, dgdRensoTekiyo.ActiveCell.Text)

                        'MIDASHI2601　対象箇所改修No2巻2-1 start
                        isKazeiKbnError = False
                        'MIDASHI2601　対象箇所改修No2巻2-1 end
                    End If
                    '課税区分入力により算出項目の設定 ここまで
                End If

            End If

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("連想摘要シートのLeaveEdit処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    ''' <summary>
    ''' Runs before the cursor moves. When the cell being left is column 2, it rewrites
    ''' e.NewPosition for keyboard moves according to the cursor setting. It also copies the
    ''' furigana, hides the guide, and handles the 税外 value in column 4. isNoLeaveCell cuts all of
    ''' this down to the column-4 step.
    ''' </summary>
    Private Sub dgdRensoTekiyo_LeaveCell(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.MLeaveCellEventArgs) Handles dgdRensoTekiyo.LeaveCell

        '=========================================================================
        '1.機能概要
        ' 　連想摘要シートのLeaveCell処理
        '2.処理概要
        ' 　1.課税区分入力時のカーソル制御処理
        ' 　2.課税区分変更中時、ガイドシートの非表示処理
        ' 　3.摘要が空でフリガナがある場合は、フリガナを残す。
        ' 　4.入力区分が税外の時の課税区分,消費税率を吸収する
        ' 　5.入力区分設定後カーソル制御
        '=========================================================================

        Try

            'アクティブセル変更中は入力区分の税外処理のみ行う
            If isNoLeaveCell = True Then

                ' isNoLeaveCell is True only while GuideClose sets ActivePosition. During those
                ' moves only the 税外 handling runs, so the target that GuideClose chose is not
                ' rewritten here.
                Me.SetInPutKbnZeigai(dgdRensoTekiyo.ActivePosition.MRow,
                                     dgdRensoTekiyo.ActivePosition.Column)

                Exit Sub
            End If

            ' These are the position being left; e.NewPosition is where the cursor is going.
            Dim intMri As Integer = dgdRensoTekiyo.ActivePosition.MRow
            Dim intCol As Integer = dgdRensoTekiyo.ActivePosition.Column

            '課税区分変更中の場合
            If intCol = 2 Then

                'キー操作によるセル移動の場合、移動先を制御する
                If CInt(e.MoveStatus) = -1 OrElse
                    e.MoveStatus = CType(12, MoveStatus) OrElse
                    e.MoveStatus = CType(13, MoveStatus) Then

                    'カーソル移動設定
                    If optCursorIdoSettei1.Checked = True Then
                        '設定が上下移動

                        '上方向へ移動する場合
                        If (e.NewPosition.MRow = dgdRensoTekiyo.MaxMRows - 1 AndAlso intMri = 0) OrElse
                            (e.NewPosition.MRow < intMri AndAlso intMri <> dgdRensoTekiyo.MaxMRows - 1) OrElse
                            (e.NewPosition.MRow < intMri AndAlso e.NewPosition.Column = 2 AndAlso
                                intMri = dgdRensoTekiyo.MaxMRows - 1) Then

                            ' Upward moves: from row 0 the cursor wraps to column 1 of the last
                            ' row; from any other row it goes to column 2 of the row above. For
                            ' example, leaving row 3 upward lands on (2, 2, 0).
                            If intMri = 0 Then
                                '現在行が先頭行の場合、最終行の摘要へ
                                e.NewPosition =
                                    New MPosition(dgdRensoTekiyo.MaxMRows - 1, 1, 0)
                            Else
                                '前行の課税区分へ
                                e.NewPosition =
                                    New MPosition(intMri - 1, 2, 0)
                            End If

                        ElseIf intMri = dgdRensoTekiyo.MaxMRows - 1 Then

                            '現在行が連想摘要入力シートの最終行である場合
                            Dim isKazeiKbnTabStop As Boolean = False

                            'MIDASHI-8 入力区分以降で入力可能なセルを検索する
                            For intAfterIndex As Integer = 3 To 3 + 3

                                ' The search is column by column: each of columns 3 to 6 is
                                ' scanned through every row before the next column. So the first
                                ' enabled cell in column 3 of any row wins over column 4 of the
                                ' last row. If none is enabled, e.NewPosition is left as it was.
                                For intRowForSearchTabStop As Integer = 0 To dgdRensoTekiyo.MaxMRows - 1

                                    ' The Enabled flags searched here are the ones set by
                                    ' LeaveEdit, SetShohizeiKbnLogic and SetTokureiEnable.
                                    If dgdRensoTekiyo(intRowForSearchTabStop, intAfterIndex, 0).Enabled = True Then

                                        e.NewPosition =
                                            New MPosition(intRowForSearchTabStop, intAfterIndex, 0)

                                        isKazeiKbnTabStop = True

                                        Exit For
                                    End If

                                Next

                                ' The inner Exit For leaves only the row loop, so this flag is
                                ' needed to stop the column loop as well.
                                If isKazeiKbnTabStop = True Then
                                    Exit For
                                End If
                            Next

                        Else
                            '次行の課税区分へ
                            e.NewPosition =
                                New MPosition(intMri + 1, 2, 0)
                        End If

                    Else

                        '設定が上下移動以外の場合
                        If (5 < intCol AndAlso e.NewPosition.MRow = intMri) OrElse
                            e.NewPosition.Column = 1 Then

                            ' A move toward column 1 is pinned to this row's column 1. Since this
                            ' block runs only when intCol is 2, the 5 < intCol test is never true
                            ' here.
                            e.NewPosition =
                                New MPosition(intMri, 1, 0)
                        Else
                            ' This path searches only the current row, columns 3 to 6 in order.
                            ' For example, if column 3 is disabled and column 4 is enabled, the
                            ' cursor goes to (row, 4, 0).
                            Dim isKazeiKbnTabStop As Boolean = False

                            '入力区分以降に対しセルの入力可否を検索する
                            For intAfterIndex As Integer = 3 To 6

                                If dgdRensoTekiyo(intMri, intAfterIndex, 0).Enabled = True Then

                                    e.NewPosition =
                                        New MPosition(intMri, intAfterIndex, 0)

                                    isKazeiKbnTabStop = True

                                    Exit For
                                End If
                            Next

                            ' When no cell is enabled: on the last row, focus goes to the confirm
                            ' button and e.NewPosition is not changed; on other rows, the cursor
                            ' goes to column 0 of the next row.
                            If Not isKazeiKbnTabStop Then

                                '入力可能なセルが無ければ、現在行が最終行の場合は確定ボタンへ
                                If intMri = dgdRensoTekiyo.MaxMRows - 1 Then

                                    btnAffirmation.Focus()
                                Else

                                    '次行があるならば次行の先頭へ
                                    e.NewPosition =
                                        New MPosition(intMri + 1, 0, 0)
                                End If
                            End If

                        End If

                    End If
                End If
            End If

            'フリガナ検索しつつフリガナを残す為の処理 ここから
            If intCol = 0 Then

                ' The furigana copy is the same as in the Leave handler: column 1 gets tmpFurigana
                ' only if it is empty and column 0 has text.
                If String.Empty.Equals(dgdRensoTekiyo(intMri, 1, 0).Text) Then
                    'フリガナに値がある、かつ摘要が無い場合、摘要に対しフリガナをセットする
                    If Not String.Empty.Equals(dgdRensoTekiyo(intMri, 0, 0).Text) Then
                        ' This runs after the cursor-steering block, so it applies to column 0
                        ' whatever move status the event has.
                        dgdRensoTekiyo(intMri, 1, 0).Text = tmpFurigana
                    End If
                End If
            End If
            'フリガナ検索しつつフリガナを残す為の処理 ここまで

            'MIDASHI-8
            'ガイド関連処理
            If intCol = 2 Then

                'ファンクションキーの案内を削除
                uclBaseFunction.SF2KeyText = String.Empty
                ' The SF2/SF3 captions and the guide are cleared whenever column 2 is left, even
                ' if LeaveEdit has already done so.
                uclBaseFunction.SF2Enabled = False

                uclBaseFunction.SF3KeyText = String.Empty
                uclBaseFunction.SF3Enabled = False

                'ガイドシートを非表示にする
                guiKazeiKbnGuide.DeleteGuide()
            End If
            'MIDASHI-8

            '入力区分の処理
            If dgdRensoTekiyo.ActivePosition.Column = 4 AndAlso
                        dgdRensoTekiyo(intMri, 4, 0).Text.Equals(InPutKbnZeiGai) Then

                'SetInPutKbnZeigaiの戻り値にて、移動方法に応じた処理を行う
                If SetInPutKbnZeigai(intMri, intCol) Then

                    ' The target changes only when SetInPutKbnZeigai returns True. For MoveStatus
                    ' 12 the cursor goes to column 0 of the next row; for 13 it goes to column 2
                    ' of the same row. Any other status keeps the grid's own target.
                    ' SetTokureiEnable then runs for the row in every case.
                    If CType(12, MoveStatus).Equals(e.MoveStatus) Then

                        '次行の先頭へ
                        e.NewPosition = New MPosition(intMri + 1, 0, 0)

                    ElseIf CType(13, MoveStatus).Equals(e.MoveStatus) Then

                        '同じ行の課税区分へ
                        e.NewPosition = New MPosition(intMri, 2, 0)

                    End If

                    '20160414 追加
                    SetTokureiEnable(intMri)
                End If

            End If

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("連想摘要シートのLeaveCell処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    ''' <summary>
    ''' Marks the page as changed for any cell edit, unless isCancel is set. A change in column 5
    ''' also recalculates the 特例 enabled state of that row.
    ''' </summary>
    Private Sub dgdRensoTekiyo_CellValueChanged(sender As Object, e As MCellValueChangedEventArgs) Handles dgdRensoTekiyo.CellValueChanged

        '=========================================================================
        '1.機能概要
        ' 　連想摘要シートのCellValueChanged処理
        '2.処理概要
        ' 　1.行単位の特例措置入力可否設定処理
        ' 　2.入力中確認用フラグ制御処理
        '=========================================================================

        Try

            'changeDgdContentによるシートへの値設定時は処理を行わない
            If isCancel Then Exit Sub

            ' The row and column come from the active position, not from the event arguments.
            Dim intMri As Integer = dgdRensoTekiyo.ActivePosition.MRow
            Dim intCol As Integer = dgdRensoTekiyo.ActivePosition.Column

            '軽減対象取引
            'UPDATE 2016/03/04 11.特例措置に関する変更
            If intCol = 5 Then
                ' SetTokureiEnable is also called by LeaveEdit and LeaveCell, so each path that
                ' changes column 5 or the tax category refreshes the same per-row state.
                SetTokureiEnable(intMri)
            End If

            '入力中確認用
            'ADD 2016/01/22 ★入力チェック Start
            isUpdate = True
            'ADD END 2016/01/22 ★入力チェック End

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("連想摘要シートのCellValueChanged処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Applies the guide's choice when the guide closes with OK: it writes the value, validates it,
    ''' and moves the cursor onward. Closing without OK does nothing. Unlike LeaveEdit, an invalid
    ''' pick is marked and reported but not rolled back, and isKazeiKbnError is not changed.
    ''' </summary>
    Private Sub guiKazeiKbnGuide_GuideClose(selectData As DataSet, isOKClose As Boolean) Handles guiKazeiKbnGuide.GuideClose

        '=========================================================================
        '1.機能概要
        ' 　課税区分ガイドのGuideClose処理
        '2.処理概要
        ' 　1.OKClose判定処理
        ' 　2.課税区分入力及び処理呼び出し
        '=========================================================================

        Try

            Dim intRow As Integer
            Dim intCol As Integer

            intRow = dgdRensoTekiyo.ActivePosition.MRow
            intCol = dgdRensoTekiyo.ActivePosition.Column

            ' The row and column come from the active position when the guide closes, which the
            ' guide was anchored to in EnteredCell.
            If isOKClose Then

                'ガイド選択時のキー値格納
                If CStr(selectData.Tables(0).Rows(0)(0)).Equals(String.Empty) Then

                    ' The first column of the first row of the first table carries the chosen key.
                    ' An empty string clears the cell to Nothing.
                    dgdRensoTekiyo.ActiveCell.Value = Nothing
                Else

                    ' Any other value is written through the grid's number editor.
                    dgdRensoTekiyo.SetTextToNumberEditor(
                        NullReplace.NStr(selectData.Tables(0).Rows(0)(0)))
                End If

                ' Validates with the same call as LeaveEdit, using the text now in the active
                ' cell.
                Dim objCode As ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData = CallShohizeiKbnLogic(intRow, dgdRensoTekiyo.ActiveCell.Text)
                ' On error, the cell is marked and the message shown, and the method returns
                ' before any cursor movement.
                If objCode.Code = 1 Then
                    'エラー場所にカーソルを移動します

                    Dim position As MPosition = New MPosition(intRow, 2, 0)

                    dgdRensoTekiyo.Controller.SetCellError(position)

                    'エラーメッセージを表示
                    Call UIUtil.ShowMessage(userContext, ErrKazeiKbn, "", "", "", "", "", "")

                    ' The cell keeps the invalid value here. The cursor stays put, so the user
                    ' sees the error mark on the cell.
                    Exit Sub
                End If

                ' SetShohizeiKbnLogic runs before the cursor search, so the Enabled states it sets
                ' decide where the cursor goes next.
                SetShohizeiKbnLogic(intRow, objCode, dgdRensoTekiyo.ActiveCell.Text)

                'カーソルを移動したかを保持する変数
                Dim isZaikangenNyuryoku As Boolean = False

                ' In up-down mode, the last row searches columns 3 to 5, column by column across
                ' every row, and stops at the first enabled cell. Any other row moves straight to
                ' the same column one row down; for example, row 2 column 2 goes to (3, 2, 0).
                If optCursorIdoSettei1.Checked = True Then
                    '設定が上下移動の場合
                    '現在行が連想摘要入力シートの最終行の場合
                    If intRow = dgdRensoTekiyo.MaxMRows - 1 Then

                        ' This search covers columns 3 to 5, while the matching search in
                        ' LeaveCell covers columns 3 to 6.
                        For intAfterIndex As Integer = 3 To 5
                            For intRowForSearchTabStop As Integer = 0 To dgdRensoTekiyo.MaxMRows - 1
                                '入力区分以降に対しセルの入力可否を検索する
                                If dgdRensoTekiyo(intRowForSearchTabStop, intAfterIndex, 0).Enabled = True Then

                                    ' isNoLeaveCell is set only around the ActivePosition
                                    ' assignment, so any LeaveCell raised by it only runs
                                    ' SetInPutKbnZeigai and leaves this target alone.
                                    Me.isNoLeaveCell = True
                                    'アクティブセルを更新
                                    dgdRensoTekiyo.ActivePosition =
                                        New MPosition(intRowForSearchTabStop, intAfterIndex, 0)
                                    Me.isNoLeaveCell = False

                                    isZaikangenNyuryoku = True

                                    Exit For
                                End If
                            Next

                            If isZaikangenNyuryoku Then
                                Exit For
                            End If
                        Next
                    Else
                        ' This branch always counts as a move, so the confirm-button fallback is
                        ' reached only from the last-row search.
                        Me.isNoLeaveCell = True
                        'アクティブセルを更新
                        dgdRensoTekiyo.ActivePosition =
                            New MPosition(intRow + 1, intCol, 0)

                        Me.isNoLeaveCell = False

                        isZaikangenNyuryoku = True
                    End If

                    '移動先が無かった場合は確定ボタンへ
                    If Not isZaikangenNyuryoku Then
                        btnAffirmation.Focus()
                    End If
                Else
                    '設定が上下移動以外の場合

                    For intIndex As Integer = 3 To 5
                        '入力区分以降に対し入力可否を検索し、最初に入力可能だったセルへカーソルを置く
                        If dgdRensoTekiyo(intRow, intIndex, 0).Enabled = True Then

                            ' In the other cursor mode only the current row is searched, columns 3
                            ' to 5, and the first enabled cell gets the cursor.
                            Me.isNoLeaveCell = True
                            'アクティブセルを更新
                            dgdRensoTekiyo.ActivePosition =
                                New MPosition(intRow, intIndex, 0)

                            Me.isNoLeaveCell = False

                            isZaikangenNyuryoku = True

                            Exit For
                        End If
                    Next

                    '次の行の先頭へ移動
                    If Not isZaikangenNyuryoku Then
                        ' With no enabled cell, the last row hands focus to the confirm button,
                        ' and any other row moves to column 0 of the next row.
                        If intRow = dgdRensoTekiyo.MaxMRows - 1 Then
                            btnAffirmation.Focus()
                        Else
                            ' The isNoLeaveCell guard is used here too, so the LeaveCell raised by
                            ' this move does not redo the cursor rules.
                            Me.isNoLeaveCell = True
                            'アクティブセルを更新
                            dgdRensoTekiyo.ActivePosition =
                                New MPosition(intRow + 1,
                                              0, 0)
                            Me.isNoLeaveCell = False
                        End If
                    End If

                End If

            End If

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("課税区分ガイドのGuideClose処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region "連想摘要シートのMouseWheel処理"

    ''' <summary>
    ''' Scrolls the grid one row per wheel event, whatever the Delta size, and clamps at both ends.
    ''' Setting Handled stops the grid's own wheel scrolling from also running.
    ''' </summary>
    Private Sub dgdRensoTekiyo_MouseWheel(sender As Object, e As MouseEventArgs) Handles dgdRensoTekiyo.MouseWheel

        '=========================================================================
        '1.機能概要
        ' 　連想摘要シートのマウスホイール処理
        '2.処理概要
        ' 　1.マウスホイールを下に回した時の処理(値がマイナスの時)
        ' 　2.マウスホイールを上に回した時の処理(値がプラスの時)
        '=========================================================================

        Try

            'このイベントが実行中は、他の処理を実行しないように制御(■重要)
            CType(e, HandledMouseEventArgs).Handled = True

            ' A negative Delta scrolls down. Zero or positive scrolls up.
            If e.Delta < 0 Then
                'マウスホイールを下に回した時
                Dim pos As MPosition
                ' TopLeft is the first visible row. For example, with TopLeft on row 3, a Delta of
                ' -120 sets it to (4, 0, 0), and +120 sets it to (2, 0, 0).
                pos = dgdRensoTekiyo.TopLeft

                ' Scrolling down stops once the last row (MaxMRows - 1) is the top row.
                If pos.MRow.Equals(dgdRensoTekiyo.MaxMRows - 1) = True Then
                    Exit Sub
                Else
                    Dim pos1 As MPosition
                    pos1 = dgdRensoTekiyo.TopLeft

                    ' The new top position always uses column 0 and offset 0.
                    dgdRensoTekiyo.TopLeft = New MPosition(pos1.MRow + 1, 0, 0)
                End If

            Else
                'マウスホイールを上に回した時
                Dim pos As MPosition
                pos = dgdRensoTekiyo.TopLeft

                ' Scrolling up stops at row 0, so TopLeft never goes below zero.
                If pos.MRow.Equals(0) = True Then
                    Exit Sub
                Else
                    Dim pos1 As MPosition
                    pos1 = dgdRensoTekiyo.TopLeft

                    dgdRensoTekiyo.TopLeft = New MPosition(pos1.MRow - 1, 0, 0)
                End If

            End If

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("マウスホイールのスクロール処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub
#End Region

#Region "ベース関連"
    ''' <summary>
    ''' The previous button and the next button both send MKeyAction 18 to the grid, so they behave
    ''' the same.
    ''' </summary>
    Private Sub My_btnBaseMovePrevious() Handles Me.Click_btnBaseMovePrevious

        '=========================================================================
        '1.機能概要
        ' 　「前へ」ボタン押下時の処理
        '2.処理概要
        ' 　1.連想摘要シートのキーアクション実行
        '=========================================================================

        Try
            '連想摘要シートに対しキーアクションを実行する
            dgdRensoTekiyo.KeyAction(CType(18, MKeyAction))

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("「前へ」ボタン押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' This sends the same MKeyAction 18 as the previous button.
    ''' </summary>
    Private Sub My_btnBaseMoveNext() Handles Me.Click_btnBaseMoveNext

        '=========================================================================
        '1.機能概要
        ' 　「次へ」ボタン押下時の処理
        '2.処理概要
        ' 　1.連想摘要シートのキーアクション実行
        '=========================================================================

        Try
            '連想摘要シートに対しキーアクションを実行する
            dgdRensoTekiyo.KeyAction(CType(18, MKeyAction))

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("「次へ」ボタン押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    'MIDASHI-8
    Private Sub F2KeyDown() Handles MyBase.F2KeyDown

        '=========================================================================
        '1.機能概要
        ' 　F2ボタン押下時の処理
        '2.処理概要
        ' 　1.連想摘要シートのキーアクション実行
        '=========================================================================

        Try
            '連想摘要シートに対しキーアクションを実行する
            dgdRensoTekiyo.KeyAction(CType(18, MKeyAction))

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("F2KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' F2 and F3 send the same MKeyAction 18 as the previous and next buttons, so all four give the
    ''' grid the same action.
    ''' </summary>
    Private Sub F3KeyDown() Handles MyBase.F3KeyDown

        '=========================================================================
        '1.機能概要
        ' 　F3ボタン押下時の処理
        '2.処理概要
        ' 　1.連想摘要シートのキーアクション実行
        '=========================================================================

        Try
            '連想摘要シートに対しキーアクションを実行する
            dgdRensoTekiyo.KeyAction(CType(18, MKeyAction))

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("F3KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub
    'MIDASHI-8

#End Region

End Class
