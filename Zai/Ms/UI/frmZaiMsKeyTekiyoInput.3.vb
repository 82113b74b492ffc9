' Implements the keyboard and mouse handling of the key-tekiyo detail sheet (shtTekiyoKeyMeisai)
' and its 課税区分 guide on a TreePageBase2 page. Entering column 3 turns on the SF2/SF3 function-bar
' keys and opens guiKazeiKbnGuide on that cell. Leaving the cell turns them off, removes the guide
' and reroutes the cursor depending on which cursor-move option is checked. Closing the guide with
' OK runs the selected value through the 消費税 logic and then moves to the next enabled cell.
' ProcessDialogKey routes Tab, Enter, Shift+Tab and Shift+Enter between the sheets, the option
' buttons and the confirm button. The handlers share form flags: isLeaveCell, set by
' ProcessDialogKey around its cursor moves so LeaveCell skips its rerouting; isFocusCancel, a
' one-shot veto of the next leave; and isShokiHyouji, which mutes ValueChanged during initial
' display.
Imports System.Diagnostics.CodeAnalysis
Imports System.Windows.Forms
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

Partial Public Class frmZaiMsKeyTekiyoInput
    Inherits TreePageBase2

#Region "定数"

#End Region

#Region "コントロール"

#End Region

#Region "メンバー変数"

#End Region

#Region "イベント"

#Region "セルのEntered処理"
    ''' --------------------------------------------------
    ''' <summary>
    ''' [キー摘要シート]のEntered処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    ''' <history>
    ''' <para>2014/10/13 データなし選択時の仕様変更</para>
    ''' <para>2014/10/15 消費税区分ロジックへの変更</para>
    ''' <para>2014/12/02 消費税区分への直接入力手法の変更</para>
    ''' <para>2015/01/13 SPREAD変更対応</para>
    ''' </history>
    ''' --------------------------------------------------
    Private Sub shtTekiyoKeyMeisai_EnteredCell(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shtTekiyoKeyMeisai.EnteredCell
        Try
            ' Row and column come from ActivePosition, which at this point is the cell just
            ' entered.
            Dim rowIndex As Integer = shtTekiyoKeyMeisai.ActivePosition.Row
            Dim colIndex As Integer = shtTekiyoKeyMeisai.ActivePosition.Column
            ' Only column 3 (課税区分) reacts to entry. Every other column passes through without
            ' changing the function bar or the guide.
            Select Case colIndex
                Case 3
                    '課税区分

                    ' 変更前データの保持
                    beforeKazeiKbn = shtTekiyoKeyMeisai(colIndex, rowIndex).Text

                    '機能バーにキーワードを設定(案内前進／案内後退)
                    Me.uclBaseFunction.SF2KeyText = SF2Text
                    ' The SF2/SF3 keys stay enabled only while the cursor is in column 3, because
                    ' the LeaveCell handler clears and disables them again.
                    Me.uclBaseFunction.SF2Enabled = True
                    Me.uclBaseFunction.SF3KeyText = SF3Text
                    Me.uclBaseFunction.SF3Enabled = True
                    '課税区分ガイド
                    Me.guiKazeiKbnGuide.TargetWorkSheetPosition = shtTekiyoKeyMeisai.ActivePosition
                    ' The guide is bound to the active cell's position before it is shown, so
                    ' GuideClose can later use the active row as the row the selection belongs to.
                    Me.guiKazeiKbnGuide.DisplayGuide()

            End Select
        Catch ex As Exception
            ' Any exception is shown to the user rather than rethrown, so a failure here never
            ' blocks entering the cell.
            Call UIUtil.ShowErrorMessage("[キー摘要シート]のEnterCell処理でエラーが発生しました。", ex)

        End Try
    End Sub
#End Region

#Region "セルのLeaveCell処理"

    ''' --------------------------------------------------
    ''' <summary>
    ''' [キー摘要シート]のLeaveCell処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    ''' <history>
    ''' <para>2013/11/03 カーソル移動設定のエンター押下による動作不具合を修正</para>
    ''' <para>2013/11/19 カーソル移動設定押下の仕様変更（コンボに設定した後にフォーカスをこのコントロールに設定する）</para>
    ''' </history>
    ''' --------------------------------------------------
    Private Sub shtTekiyoKeyMeisai_LeaveCell(ByVal sender As System.Object, ByVal e As GrapeCity.Win.ElTabelle.LeaveCellEventArgs) Handles shtTekiyoKeyMeisai.LeaveCell
        Try

            ' isFocusCancel is a one-shot flag: it is cleared here and the leave is cancelled, so
            ' the cursor stays on the current cell once and later leaves behave normally.
            If Me.isFocusCancel = True Then
                Me.isFocusCancel = False
                e.Cancel = True
                Exit Sub
            End If

            '最後の列の選択の場合
            If Me.isLeaveCell = True Then
                ' isLeaveCell is true only while ProcessDialogKey is placing the cursor itself. In
                ' that case only the 税外 handling runs for the cell being left, and the rerouting
                ' below is skipped so it cannot override the position ProcessDialogKey sets.
                Me.SetInPutKbnZeigai(shtTekiyoKeyMeisai.ActivePosition.Row, shtTekiyoKeyMeisai.ActivePosition.Column)
                Exit Sub
            End If

            ' rowIndex and colIndex describe the cell being left, while e.NewPosition is where the
            ' grid intends to go. The code below compares the two to decide the real target.
            Dim rowIndex As Integer = shtTekiyoKeyMeisai.ActivePosition.Row
            'キーロック・摘要自動設定によりリーブした時にフリカナが消える
            Dim colIndex As Integer = shtTekiyoKeyMeisai.ActivePosition.Column
            ' When column 0 is left with column 1 empty and column 0 holding non-blank text,
            ' column 1 is refilled from tmpFurigana, so the reading is not lost after an automatic
            ' leave.
            If colIndex = 0 Then
                If String.Empty.Equals(shtTekiyoKeyMeisai(1, rowIndex).Text) = True Then
                    If String.Empty.Equals(Trim(shtTekiyoKeyMeisai(0, rowIndex).Text)) = False Then
                        ' ふりがなが変更されている場合は戻す。ふりがな未入力の対応
                        shtTekiyoKeyMeisai(1, rowIndex).Text = Me.tmpFurigana
                    End If
                End If
            End If
            ' Only a leave from column 3 gets custom routing, and only for Enter, Left and Right.
            ' Up/Down and other moves keep the grid's own target.
            Select Case colIndex
                Case 3
                    '課税区分
                    '機能バーのキーワードの設定
                    Me.uclBaseFunction.SF2KeyText = String.Empty
                    Me.uclBaseFunction.SF2Enabled = False
                    Me.uclBaseFunction.SF3KeyText = String.Empty
                    Me.uclBaseFunction.SF3Enabled = False
                    'ガイドへデータパス
                    Me.guiKazeiKbnGuide.DeleteGuide()
                    'エンターキー、左矢印キー、右矢印キー押下
                    If (e.MoveStatus = GrapeCity.Win.ElTabelle.MoveStatus.Enter _
                                OrElse e.MoveStatus = GrapeCity.Win.ElTabelle.MoveStatus.MoveLeft _
                                OrElse e.MoveStatus = GrapeCity.Win.ElTabelle.MoveStatus.MoveRight) Then
                        ' optCursorIdoSettei1 checked means movement runs vertically down column 3
                        ' row by row. Otherwise the cursor runs across the row through the columns
                        ' to the right.
                        If Me.optCursorIdoSettei1.Checked = True Then
                            ' This branch handles a backward move: either a wrap from row 0 to the
                            ' last row, or any move to a smaller row. On the last row, that move
                            ' counts only when it targets column 3. For example, leaving (3,5)
                            ' with the grid aiming at row 4 lands on (3,4), and leaving row 0
                            ' backwards lands on column 2 of the last row.
                            If (e.NewPosition.Row = Me.shtTekiyoKeyMeisai.MaxRows - 1 _
                             AndAlso rowIndex = 0) _
                             OrElse (e.NewPosition.Row < rowIndex _
                             AndAlso (rowIndex <> Me.shtTekiyoKeyMeisai.MaxRows - 1 OrElse 3 = e.NewPosition.Column)) Then
                                If rowIndex = 0 Then
                                    e.NewPosition = New GrapeCity.Win.ElTabelle.Position(2, Me.shtTekiyoKeyMeisai.MaxRows - 1)
                                Else
                                    e.NewPosition = New GrapeCity.Win.ElTabelle.Position(3, rowIndex - 1)
                                End If
                            ElseIf rowIndex = Me.shtTekiyoKeyMeisai.MaxRows - 1 Then
                                Dim isEnter As Boolean = False
                                Dim tmpColIndex As Integer = 4

                                Do While tmpColIndex <= 7
                                    For tmpRowIndex = 0 To Me.shtTekiyoKeyMeisai.MaxRows - 1
                                        If Me.shtTekiyoKeyMeisai(tmpColIndex, tmpRowIndex).Enabled = True Then
                                            e.NewPosition = New GrapeCity.Win.ElTabelle.Position(tmpColIndex, tmpRowIndex)
                                            isEnter = True
                                            Exit For
                                        End If
                                    Next

                                    If isEnter = True Then
                                        Exit Do
                                    End If

                                    tmpColIndex += 1
                                Loop

                                If isEnter = False Then
                                    ' When no cell in columns 4 to 7 is enabled, focus leaves the
                                    ' sheet for the confirm button, and e.NewPosition is left as
                                    ' the grid set it.
                                    Me.btnAffirmation.Focus()
                                End If
                            Else
                                ' Any other forward move in vertical mode stays in column 3 on the
                                ' next row. This is safe because the last row was handled above.
                                e.NewPosition = New GrapeCity.Win.ElTabelle.Position(3, rowIndex + 1)
                            End If
                        Else
                            If 6 < colIndex AndAlso e.NewPosition.Row = rowIndex Then
                                e.NewPosition = New GrapeCity.Win.ElTabelle.Position(2, rowIndex)
                            ElseIf e.NewPosition.Column = 2 Then
                                ' A move whose target is column 2 is pinned to column 2 of the
                                ' same row, even when the grid aimed at another row.
                                e.NewPosition = New GrapeCity.Win.ElTabelle.Position(2, rowIndex)
                            Else
                                ' A forward move in horizontal mode goes to the first enabled cell
                                ' among columns 4 to 7 of the same row. If none is enabled, it
                                ' goes to column 0 of the next row, or to the confirm button on
                                ' the last row.
                                Dim isEnter As Boolean = False

                                For tmpColIndex = 4 To 7
                                    If Me.shtTekiyoKeyMeisai(tmpColIndex, rowIndex).Enabled = True Then
                                        e.NewPosition = New GrapeCity.Win.ElTabelle.Position(tmpColIndex, rowIndex)
                                        isEnter = True
                                        Exit For
                                    End If
                                Next

                                If isEnter = False Then
                                    If rowIndex = Me.shtTekiyoKeyMeisai.MaxRows - 1 Then
                                        Me.btnAffirmation.Focus()
                                    Else
                                        e.NewPosition = New GrapeCity.Win.ElTabelle.Position(0, rowIndex + 1)
                                    End If
                                End If
                            End If
                        End If

                    End If

            End Select

            ' 課税区分が税外の場合は消費税区分を税外にする
            With shtTekiyoKeyMeisai.ActivePosition
                ' This uses the position the cursor is leaving. When column 5 holds 税外,
                ' SetInPutKbnZeigai runs, and Enter sends the cursor to column 0 of the next
                ' row, or to the confirm button on the last row.
                If .Column = 5 AndAlso shtTekiyoKeyMeisai(5, rowIndex).Text.Equals(InputKbnZeiGai) Then

                    ' 消費税区分を税外にする
                    Call Me.SetInPutKbnZeigai(rowIndex, colIndex)

                    ' Only Enter overrides the target after the 税外 change. Arrow keys still go
                    ' where the grid or the column 3 routing above sent them.
                    If GrapeCity.Win.ElTabelle.MoveStatus.Enter.Equals(e.MoveStatus) Then
                        If rowIndex = Me.shtTekiyoKeyMeisai.MaxRows - 1 Then
                            Me.btnAffirmation.Focus()
                        Else
                            e.NewPosition = New GrapeCity.Win.ElTabelle.Position(0, rowIndex + 1)
                        End If
                    End If

                End If
            End With

        Catch ex As Exception
            ' A failure anywhere in the routing is reported. The leave itself is not cancelled, so
            ' the grid still moves to whatever e.NewPosition holds.
            Call UIUtil.ShowErrorMessage("[キー摘要シート]のLeaveCell処理でエラーが発生しました。", ex)
        End Try
    End Sub

#End Region

#Region "セルのValueChanged処理"
    ''' --------------------------------------------------
    ''' <summary>
    ''' [キー摘要シート]のValueChanged処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    ''' <history>
    ''' <para>2014/12/02 消費税区分の直接入力手法の変更</para>
    ''' <para>2015/01/13 SPREAD変更対応</para>
    ''' </history>
    ''' --------------------------------------------------
    Private Sub shtTekiyoKeyMeisai_ValueChanged(ByVal sender As System.Object, ByVal e As GrapeCity.Win.ElTabelle.ValueChangedEventArgs) Handles shtTekiyoKeyMeisai.ValueChanged
        Try
            ' isShokiHyouji is true while the sheet is being filled for display. Changes made then
            ' are neither treated as edits nor allowed to toggle the 特例 cells.
            If Me.isShokiHyouji = True Then
                Exit Sub
            End If
            Dim rowIndex As Integer = shtTekiyoKeyMeisai.ActivePosition.Row
            Dim colIndex As Integer = shtTekiyoKeyMeisai.ActivePosition.Column
            Select Case colIndex
                ' A change in column 6 of the active row refreshes that row's 特例 enablement
                ' through SetTokureiEnable.
                Case 6
                    Call Me.SetTokureiEnable(rowIndex)
            End Select
            ' Any user change in any column marks the sheet as edited by setting
            ' isTekiyoKeyMeisai.
            Me.isTekiyoKeyMeisai = True
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("[キー摘要シート]のValueChanged処理でエラーが発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "マウスホイール処理"

    ''' --------------------------------------------------
    ''' <summary>
    ''' [キー摘要シート]のMouseWheel処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    ''' <history>
    ''' <para>2014/11/28 マウスホイール制御仕様変更</para>
    ''' <para>2016/06/09 値の反転の動作を変更</para>
    ''' </history>
    ''' --------------------------------------------------
    Private Sub shtTekiyoKeyMeisai_MouseWheel(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles shtTekiyoKeyMeisai.MouseWheel
        Try
            'マウスホイールイベントを無効にする
            CType(e, HandledMouseEventArgs).Handled = True
            ' Handled=True stops the grid's own wheel scrolling. Each wheel event then moves the
            ' top visible row by exactly one, whatever the size of Delta. A negative Delta scrolls
            ' down.
            If e.Delta < 0 Then
                ''''''''''''''''''''''''''''''''''''''''''''''
                ' 下にスクロール
                ''''''''''''''''''''''''''''''''''''''''''''''
                '最下部までスクロールされている場合
                '最終行が表示されている場合は終了
                If Me.shtTekiyoKeyMeisai.TopLeft.Row.Equals(Me.shtTekiyoKeyMeisai.MaxRows - 1) Then
                    ' Scrolling down stops once the last row is the top row. With MaxRows 10, a
                    ' TopLeft row of 9 leaves the view unchanged.
                    Exit Sub
                End If
                ' The new top-left cell always uses column 0, so wheel scrolling also resets any
                ' horizontal scroll to the first column.
                Me.shtTekiyoKeyMeisai.TopLeft = New GrapeCity.Win.ElTabelle.Position(0, Me.shtTekiyoKeyMeisai.TopLeft.Row + 1)
            Else
                ''''''''''''''''''''''''''''''''''''''''''''''
                ' 上にスクロール
                ''''''''''''''''''''''''''''''''''''''''''''''
                '一番上までスクロールされていれば終了
                If Me.shtTekiyoKeyMeisai.TopLeft.Row.Equals(0) Then
                    Exit Sub
                End If
                ' Scrolling up stops at row 0, so TopLeft never goes negative.
                Me.shtTekiyoKeyMeisai.TopLeft = New GrapeCity.Win.ElTabelle.Position(0, Me.shtTekiyoKeyMeisai.TopLeft.Row - 1)
            End If

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("[キー摘要シート]でのマウスホイールのスクロール処理でエラーが発生しました", ex)
        End Try
    End Sub

#End Region

#Region "セルのフォーカス取得時の処理"
    ''' --------------------------------------------------
    ''' <summary>
    ''' キー摘要シートのフォーカス取得時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    ''' <history>
    ''' <para>2009/12/02 字単位ドリルダウンによる字単位からの戻りでの課税集計の誤りを修正</para>
    ''' </history>
    ''' --------------------------------------------------
    Private Sub shtTekiyoKeyMeisai_CellNotify(ByVal sender As System.Object, ByVal e As GrapeCity.Win.ElTabelle.CellNotifyEventArgs) Handles shtTekiyoKeyMeisai.CellNotify
        Try
            ' On TextBoxCommit, the value held by the active cell's editor is written into the
            ' cell the notification names, so the edited value is stored in the sheet.
            If (e.Name = GrapeCity.Win.ElTabelle.CellNotifyEvents.TextBoxCommit) Then
                shtTekiyoKeyMeisai(e.Position.Column, e.Position.Row).Value = shtTekiyoKeyMeisai.ActiveCell.Value

            End If
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("選択したコンボの情報を確定する処理でエラーが発生しました。", ex)
        End Try
    End Sub

#End Region

#Region "課税区分ガイドを閉じる時の処理"

#End Region

#End Region

#Region "課税区分を"
    ''' --------------------------------------------------
    ''' <summary>
    ''' 課税区分ガイドを閉じる時の処理
    ''' </summary>
    ''' <param name="selectData">選択されたデータ</param>
    ''' <param name="isOKClose">選択ボタンを押されたか？</param>
    ''' <remarks></remarks>
    ''' <history>
    ''' <para>2014/10/13 データなし選択時の仕様変更</para>
    ''' <para>2014/10/15 エラー時に日付のPKクリア処理を実施</para>
    ''' <para>2014/10/22 変更前データの取得場所変更</para>
    ''' <para>2016/12/09 OKボタンクリック後にエンターキー押下するとガイドが開かない不具合を修正</para>
    ''' </history>
    ''' --------------------------------------------------
    Private Sub GuiKazeiKbnGuide_GuideClose(ByVal selectData As System.Data.DataSet, ByVal isOKClose As Boolean) Handles guiKazeiKbnGuide.GuideClose
        ' The guide was opened for the active cell in column 3, so the active row is taken as the
        ' row the selected 課税区分 belongs to.
        Try
            '選択位置
            Dim selectIndex As Integer = shtTekiyoKeyMeisai.ActivePosition.Row
            ' Closing without OK changes nothing. With OK, the first column of the first row of
            ' the first table becomes the cell text. An empty result raises an exception that the
            ' Catch below reports.
            If isOKClose = True Then

                ' 課税区分テキストボックスに設定
                shtTekiyoKeyMeisai.SetTextToNumberEditor(NullReplace.NStr(selectData.Tables(0).Rows(0).Item(0)))

                ' 消費税課税区分ロジックによるチェック(引数に入力された課税区分が返ってこない場合には変換されている)
                Dim ret As ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData _
                                                    = CallShohizeiKbnLogic(selectIndex, shtTekiyoKeyMeisai.ActiveCell.Text)

                '消費税課税区分が存在しない場合は、エラー
                If ret.Code = 1 Then

                    ' When the 消費税 logic reports code 1, column 3 of that row gets an error mark
                    ' and ErrKazeiKbn is shown. The method then returns without applying the value
                    ' or moving the cursor, so the user stays on the faulty cell.
                    Dim CellError As GrapeCity.Win.ElTabelle.Position = New GrapeCity.Win.ElTabelle.Position(3, selectIndex)
                    shtTekiyoKeyMeisai.Controller.SetCellError(CellError)    '摘要シートに表示されるエラーマーク
                    UIUtil.ShowMessage(userContext, ErrKazeiKbn)             'エラーメッセージ表示

                    shtTekiyoKeyMeisai.Controller.SetCellError(CellError)
                    Exit Sub
                End If

                ' 消費税課税区分設定
                Call SetShohizeiKbnLogic(selectIndex, ret, shtTekiyoKeyMeisai.ActiveCell.Text)

                ' 最終行で行の全てのセルがEnabled=falseの場合、確定ボタンに移動する
                If selectIndex = shtTekiyoKeyMeisai.MaxRows - 1 AndAlso shtTekiyoKeyMeisai(4, selectIndex).Enabled = False AndAlso _
                   shtTekiyoKeyMeisai(5, selectIndex).Enabled = False AndAlso shtTekiyoKeyMeisai(6, selectIndex).Enabled = False Then
                    ' On the last row with columns 4 to 6 all disabled there is nowhere left to go
                    ' in the sheet, so focus moves to the confirm button.
                    btnAffirmation.Focus()
                    Exit Sub
                End If

                ' Enabled=trueのセルに遷移する処理
                Dim isEnter As Boolean = False
                ' Unlike LeaveCell, this search checks only columns 4 to 6 of the same row, left
                ' to right. The first enabled cell becomes active.
                Dim tmpColIndex As Integer = 4

                Do While tmpColIndex <= 6
                    If Me.shtTekiyoKeyMeisai(tmpColIndex, selectIndex).Enabled = True Then
                        shtTekiyoKeyMeisai.ActivePosition = New GrapeCity.Win.ElTabelle.Position(tmpColIndex, selectIndex)
                        isEnter = True
                        Exit Do
                    End If

                    tmpColIndex += 1
                Loop

                ' Enabledになっているセルがない場合
                If isEnter = False Then
                    ' This is reached only for a row other than the last, because the last row
                    ' with no enabled cell already returned above. That keeps selectIndex + 1
                    ' within the sheet.
                    shtTekiyoKeyMeisai.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, selectIndex + 1)
                End If

            End If
        Catch ex As Exception
            ' Errors from the guide result or the 消費税 logic are reported here, and the cursor
            ' stays where it was.
            Call UIUtil.ShowErrorMessage("課税区分ガイドを閉じる時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

#End Region

#Region "特殊キー処理"
    ''' --------------------------------------------------
    ''' <summary>
    ''' 特殊キー処理
    ''' </summary>
    ''' <param name="keyData">キーデータ</param>
    ''' <remarks></remarks>
    ''' <history>
    ''' <para>2007/07/26 仕様300.ACT.2007.07.09-4</para>
    ''' <para>2009/09/17 部内選択中に"F1"押下でヘルプが起動する不具合を修正</para>
    ''' </history>
    ''' --------------------------------------------------
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        Try
            '[確定]ボタンにフォーカスがある場合
            If MyBase.ActiveControl.Name.Equals(Me.btnAffirmation.Name) Then
                ' Keys.Tab equals LButton Or Back (1 Or 8), and Enter equals LButton Or MButton Or
                ' Back (1 Or 4 Or 8). These two tests therefore match Shift+Tab and Shift+Enter
                ' pressed on the confirm button.
                If keyData = (Keys.Shift Or Keys.LButton Or Keys.Back) OrElse _
                   keyData = (Keys.Shift Or Keys.LButton Or Keys.MButton Or Keys.Back) Then
                    ' isLeaveCell is set before any ActivePosition assignment, so the LeaveCell
                    ' raised by that assignment skips its rerouting and the position chosen here
                    ' stays.
                    If Me.shtTekiyoKeyMeisai.Enabled = True Then
                        '最後のセルクリック時処理をキャンセル
                        Me.isLeaveCell = True

                        If Me.isShokiGrayOut = True Then
                            ' With isShokiGrayOut true, the cursor goes straight to column 1 of
                            ' the last row.
                            Me.shtTekiyoKeyMeisai.ActivePosition = New GrapeCity.Win.ElTabelle.Position(1, Me.shtTekiyoKeyMeisai.MaxRows - 1)
                        Else
                            ' In vertical mode, columns are scanned from 7 down to 3, and each
                            ' column from the last row up. The first enabled cell wins. If column
                            ' 7 is disabled and column 6 is enabled on rows 0 and 4, the cursor
                            ' lands on (6,4).
                            If Me.optCursorIdoSettei1.Checked = True Then
                                Dim isEnter As Boolean = False
                                For tmpColIndex = 7 To 3 Step -1
                                    '最後の行から検証　はじめのセルを見つけたら終了
                                    For tmpRowIndex = Me.shtTekiyoKeyMeisai.MaxRows - 1 To 0 Step -1
                                        If Me.shtTekiyoKeyMeisai(tmpColIndex, tmpRowIndex).Enabled = True Then
                                            '有効セルを発見したら移動して終了
                                            Me.shtTekiyoKeyMeisai.ActivePosition = New GrapeCity.Win.ElTabelle.Position(tmpColIndex, tmpRowIndex)
                                            isEnter = True
                                            Exit For
                                        End If
                                    Next
                                    If isEnter = True Then
                                        Exit For
                                    End If
                                Next
                            Else
                                '課税区分が非活性の場合は、最下行の借方税率から考える
                                If Me.shtTekiyoKeyMeisai(7, Me.shtTekiyoKeyMeisai.MaxRows - 1).Enabled = True Then
                                    '借方税率が活性の場合は、借方税率を選択する
                                    Me.shtTekiyoKeyMeisai.ActivePosition = New GrapeCity.Win.ElTabelle.Position(7, Me.shtTekiyoKeyMeisai.MaxRows - 1)
                                ElseIf Me.shtTekiyoKeyMeisai(6, Me.shtTekiyoKeyMeisai.MaxRows - 1).Enabled = True Then
                                    '課税区分が非活性の場合、控除対象が活性の場合は、控除対象を選択する)
                                    Me.shtTekiyoKeyMeisai.ActivePosition = New GrapeCity.Win.ElTabelle.Position(6, Me.shtTekiyoKeyMeisai.MaxRows - 1)
                                ElseIf Me.shtTekiyoKeyMeisai(5, Me.shtTekiyoKeyMeisai.MaxRows - 1).Enabled = True Then
                                    '課税区分が非活性の場合、控除対象が非活性の場合、消費税区分が活性の場合、消費税区分を選択する)
                                    Me.shtTekiyoKeyMeisai.ActivePosition = New GrapeCity.Win.ElTabelle.Position(5, Me.shtTekiyoKeyMeisai.MaxRows - 1)
                                ElseIf Me.shtTekiyoKeyMeisai(4, Me.shtTekiyoKeyMeisai.MaxRows - 1).Enabled = True Then
                                    '課税区分が非活性の場合、控除対象が非活性の場合、消費税区分が非活性の場合、科目が活性の場合、科目を選択する)
                                    Me.shtTekiyoKeyMeisai.ActivePosition = New GrapeCity.Win.ElTabelle.Position(4, Me.shtTekiyoKeyMeisai.MaxRows - 1)
                                ElseIf Me.shtTekiyoKeyMeisai(3, Me.shtTekiyoKeyMeisai.MaxRows - 1).Enabled = True Then
                                    ' In horizontal mode, only the last row is checked, in the
                                    ' order 7, 6, 5, 4, 3. If none of these is enabled,
                                    ' ActivePosition is left unchanged.
                                    Me.shtTekiyoKeyMeisai.ActivePosition = New GrapeCity.Win.ElTabelle.Position(3, Me.shtTekiyoKeyMeisai.MaxRows - 1)
                                End If
                            End If
                        End If
                        ' The flag is cleared only after the cursor is placed, so later leaves
                        ' made by the user get the normal routing again.
                        isLeaveCell = False

                        '各設定を設定後、キー摘要[摘要シート]にフォーカスを変更
                        Me.shtTekiyoKeyMeisai.Focus()
                    ElseIf Me.optCursorIdoSettei0.Checked = True Then
                        'カーソル移動設定が[拡張]の場合
                        'カーソル移動設定[拡張]へフォーカス変更
                        Me.optCursorIdoSettei0.Focus()
                    Else
                        'カーソル移動設定[基本]へフォーカス変更
                        Me.optCursorIdoSettei1.Focus()
                    End If
                    ' Returning True consumes the key, so the base class does not also move focus
                    ' to the previous control.
                    Return True
                End If
            End If

            ' Tab on the confirm button goes to the other sheet, shtTekiyoKey, starting from its
            ' first cell.
            If MyBase.ActiveControl.Name.Equals(Me.btnAffirmation.Name) Then
                'タブの場合キー摘要[キー摘要シート]へフォーカス変更
                If keyData = Keys.Tab Then
                    '摘要部内シートのActivePositionを初期化
                    Me.shtTekiyoKey.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, 0)

                    '摘要部内[キー摘要]にフォーカス変更
                    Me.shtTekiyoKey.Focus()

                    Return True
                End If
            End If

            If MyBase.ActiveControl.Name.Equals(Me.optCursorIdoSettei0.Name) Then
                'カーソル移動設定の拡張でタブ,エンター押下
                If keyData = Keys.Tab OrElse _
                   keyData = Keys.Enter Then
                    '摘要部内[キー摘要]にフォーカス変更
                    Me.shtTekiyoKeyMeisai.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, 0)

                    ' Tab or Enter on the 拡張 option restarts the detail sheet at (0,0). If the
                    ' sheet is disabled, the confirm button gets focus instead.
                    If Me.shtTekiyoKeyMeisai.Enabled Then
                        Me.shtTekiyoKeyMeisai.Focus()
                    Else
                        Me.btnAffirmation.Focus()
                    End If

                    Return True
                End If
            End If

            If MyBase.ActiveControl.Name.Equals(Me.optCursorIdoSettei1.Name) Then
                'カーソル移動設定の基本でタブ,エンター押下
                If keyData = Keys.Tab OrElse _
                   keyData = Keys.Enter Then
                    '摘要部内[キー摘要]にフォーカス変更
                    Me.shtTekiyoKeyMeisai.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, 0)

                    ' Same routing as for the 拡張 option: the detail sheet restarts at (0,0), or
                    ' the confirm button gets focus when the sheet is disabled.
                    If Me.shtTekiyoKeyMeisai.Enabled Then
                        Me.shtTekiyoKeyMeisai.Focus()
                    Else
                        Me.btnAffirmation.Focus()
                    End If

                    Return True
                End If
            End If

            If MyBase.ActiveControl.Name.Equals(Me.optCursorIdoSettei0.Name) Then
                ' Shift+Tab or Shift+Enter on the 拡張 option goes back to shtTekiyoKey without
                ' resetting its active cell.
                If keyData = (Keys.Shift Or Keys.LButton Or Keys.Back) OrElse _
                   keyData = (Keys.Shift Or Keys.LButton Or Keys.MButton Or Keys.Back) Then
                    'カーソル移動設定の拡張でシフト＋タブ,シフト＋エンター押下

                    'キー摘要[キー摘要シート]にフォーカス変更
                    Me.shtTekiyoKey.Focus()

                    Return True
                End If
            End If
            If MyBase.ActiveControl.Name.Equals(Me.optCursorIdoSettei1.Name) Then
                ' Same backward routing for the 基本 option: focus returns to shtTekiyoKey with its
                ' active cell kept.
                If keyData = (Keys.Shift Or Keys.LButton Or Keys.Back) OrElse _
                   keyData = (Keys.Shift Or Keys.LButton Or Keys.MButton Or Keys.Back) Then
                    'カーソル移動設定の基本でシフト＋タブ,シフト＋エンター押下

                    'キー摘要[キー摘要シート]にフォーカス変更
                    Me.shtTekiyoKey.Focus()

                    Return True
                End If
            End If
            ' Every other key, or any of these keys on another control, gets the base class's
            ' normal dialog-key handling.
            Return MyBase.ProcessDialogKey(keyData)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("特殊キー処理でエラーが発生しました。", ex)
        End Try
        ' This is reached only after an exception. The key is then reported as not processed.
        Return False
    End Function
#End Region

#Region "前へ押下時の処理"

    ''' --------------------------------------------------
    ''' <summary>
    ''' [前へ]押下時の処理
    ''' </summary>
    ''' <remarks></remarks>
    ''' ---------------------------------------------------
    Private Sub My_btnBaseMovePrevious() Handles Me.Click_btnBaseMovePrevious
        ' Validate runs validation for the control that last had focus, so a pending cell edit is
        ' committed before the page moves back.
        Try
            'フォーカスの強制移動を行う
            Me.Validate()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("「前へ」ボタン押下時に例外が発生しました。", ex)
        End Try
    End Sub

#End Region

#Region "次へ押下時の処理"

    ''' --------------------------------------------------
    ''' <summary>
    ''' [次へ]押下時の処理
    ''' </summary>
    ''' <remarks></remarks>
    ''' ---------------------------------------------------
    Private Sub My_btnBaseMoveNext() Handles Me.Click_btnBaseMoveNext
        ' The same forced validation runs before the page moves forward.
        Try
            'フォーカスの強制移動を行う
            Me.Validate()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("「次へ」ボタン押下時に例外が発生しました。", ex)
        End Try
    End Sub

#End Region

#Region "F2ボタン押下時の処理"

    ''' --------------------------------------------------
    ''' <summary>
    ''' [F2]押下時の処理
    ''' </summary>
    ''' <remarks></remarks>
    ''' ---------------------------------------------------
    Private Sub F2KeyDown() Handles MyBase.F2KeyDown
        ' F2 only forces validation here, so the current cell's edit is committed when the key is
        ' pressed.
        Try
            'フォーカスの強制移動を行う
            Me.Validate()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F2KeyDown処理でエラーが発生しました。", ex)
        End Try
    End Sub

#End Region

#Region "F3ボタン押下時の処理"

    ''' --------------------------------------------------
    ''' <summary>
    ''' [F3]押下時の処理
    ''' </summary>
    ''' <remarks></remarks>
    ''' ---------------------------------------------------
    Private Sub F3KeyDown() Handles MyBase.F3KeyDown
        ' F3 does the same as F2: it forces validation and nothing more in this handler.
        Try
            'フォーカスの強制移動を行う
            Me.Validate()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F3KeyDown処理でエラーが発生しました。", ex)
        End Try
    End Sub

#End Region

End Class
