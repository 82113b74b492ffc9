' Edits deposit account details for an account item, or for each of its sub-accounts, inside the
' frmZaiMsKakuchoHojoInput parent form. These details are the bank name, branch name, kind,
' account number and memo. Each record takes a pair of sheet rows: the bank name is on the even
' row and the branch name on the odd row of the same column, and every other field uses the even
' row. The parent drives the control through the ZaiMsKakuchoHojoInterface members: SetData fills
' the sheet from the parent's data rows, GetData writes the cells back, and the focus and scroll
' members place the cursor. Load must run first, because it captures the parent form that every
' other member reads, and a bank guide opened from the guide-code column fills in bank and branch
' names.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library

''' <summary>
''' KeyDown, the wheel handler, SetData, GetData and the guide routines all step by two rows per
''' record, so any change to that layout has to be made in all of them together.
''' </summary>
<Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("1.4.0")> _
Public Class frmZaiMsKusYochokin
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwUserControlBase
    Implements ZaiMsKakuchoHojoInterface

#Region "列挙体"

    ''' <summary>
    ''' Column indexes of the sheet. KinyuKikanName and ShitenName share index 3 because the bank
    ''' name is on a record's first row and the branch name on its second row of that column, so
    ''' only the row tells them apart.
    ''' </summary>
    Private Enum SheetColumn
        Code = 0
        Name = 1
        GuideCode = 2
        KinyuKikanName = 3
        ShitenName = 3
        Kind = 4
        KozaCode = 5
        Tekiyo = 6
    End Enum

#End Region

    ''' <summary>
    ''' Captured in Load. SetData, GetData, the key handlers and the guide routines all read it, so
    ''' it must be set before the parent calls any interface member.
    ''' </summary>
    Private baseForm As frmZaiMsKakuchoHojoInput

    ''' <summary>
    ''' Set to True only while SetLastFocus calls Focus, so that the control's Enter handler does
    ''' not move the cursor back to the first cell.
    ''' </summary>
    Private isFocusChanged As Boolean


    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' UC読込時の処理です。
    ''' </summary>
    Private Sub frmZaiMsKusYochokin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any exception during setup, including a failed cast of the parent form, is shown in a
        ' message box and not propagated.
        Try
            '親フォームの取得
            baseForm = CType(Me.ParentForm, frmZaiMsKakuchoHojoInput)

            '行の高さを設定
            shtYochokin.Rows.SetAllRowsHeight(shtYochokin.Rows(SheetColumn.Code).Height)

            'シートのコントローラより初期化処理を実行
            shtYochokin.Controller.InitCell()

            ' Without sub-accounts the sheet holds a single record, so the cursor-direction choice
            ' and the SF6/SF7 keys are switched off. For the same reason the Shift handling in
            ' KeyDown sends focus to the confirm button instead of to the disabled option buttons.
            If baseForm.GetKanjoKamokuRow.HojoShiyoKbn = False Then                 '補助科目使用区分が「0」の時
                uclCursorIdoSettei.Enabled = False                                  '[カーソル移動設定]パネルを使用不可にする
                Me.optCursorIdoSettei0.Enabled = False                              '[横移動]を使用不可にする
                Me.optCursorIdoSettei1.Enabled = False                              '[縦移動]を使用不可にする

                baseForm.BaseFunction.SF6KeyText = String.Empty                     'SF6を使用不可にする
                baseForm.BaseFunction.SF6Enabled = False
                baseForm.BaseFunction.SF7KeyText = String.Empty                     'SF7を使用不可にする
                baseForm.BaseFunction.SF7Enabled = False
            End If

            'タブキー、エンターキーの動作を無効にする
            shtYochokin.Controller.IsMoveOnTab = False
            ' With the controller's Tab and Enter movement turned off, shtYochokin_KeyDown alone
            ' decides where those keys move the cursor.
            shtYochokin.Controller.IsFocusMoveOnEnter = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' [横移動][縦移動]の値が変更された時の処理です。
    ''' </summary>
    Private Sub optCursorIdoSettei0_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optCursorIdoSettei0.CheckedChanged
        Try
            ' This handler is wired only to optCursorIdoSettei0. Checked sets Right for horizontal
            ' movement, and any other state sets Down.
            If optCursorIdoSettei0.Checked = True Then
                shtYochokin.EnterMoveDirection = JalnorexSheetEx.Direction.Right       '[横移動]の時
            Else
                shtYochokin.EnterMoveDirection = JalnorexSheetEx.Direction.Down        '[縦移動]の時
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("カーソル移動設定変更時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' マウスホイールのスクロール処理です(上下スクロール)
    ''' </summary>
    Private Sub shtYochokin_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles shtYochokin.MouseWheel
        Try
            ' A negative Delta scrolls down. Each notch moves the top row by two rows, one full
            ' record, but never past the last or the first row. With MaxRows 6, a top row of 2
            ' becomes 4, a top row of 4 becomes 5, and a top row of 5 stays where it is. Scrolling
            ' up mirrors this, so a top row of 1 becomes 0.
            If e.Delta < 0 Then
                '下にスクロール
                If shtYochokin.TopLeft.Row <> shtYochokin.MaxRows - 1 Then
                    If shtYochokin.TopLeft.Row = shtYochokin.MaxRows - 2 Then
                        shtYochokin.TopLeft = New GrapeCity.Win.ElTabelle.Position(Column:=0, Row:=shtYochokin.TopLeft.Row + 1)
                    Else
                        shtYochokin.TopLeft = New GrapeCity.Win.ElTabelle.Position(Column:=0, Row:=shtYochokin.TopLeft.Row + 2)
                    End If
                End If
            Else
                '上にスクロール
                If shtYochokin.TopLeft.Row <> 0 Then
                    If shtYochokin.TopLeft.Row = 1 Then
                        shtYochokin.TopLeft = New GrapeCity.Win.ElTabelle.Position(Column:=0, Row:=shtYochokin.TopLeft.Row - 1)
                    Else
                        shtYochokin.TopLeft = New GrapeCity.Win.ElTabelle.Position(Column:=0, Row:=shtYochokin.TopLeft.Row - 2)
                    End If
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("マウスホイールのスクロール処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' DB値の設定処理
    ''' </summary>
    Private Sub ZaiMsKakuchoHojoInterface_SetData() Implements ZaiMsKakuchoHojoInterface.SetData

        ' Without sub-accounts, one record in rows 0 and 1 is filled from the parent's
        ' KakuchoKanjoKusRow, and the account item's own name goes into the name column.
        If baseForm.GetKanjoKamokuRow.HojoShiyoKbn = False Then                 '補助科目使用区分が「0」の時
            Dim kanjoKamokuRow As Zai.Fw.Data.ZaiKakuchoKanjoKusData.M_ZaiKakuchoKanjoKusRow = baseForm.KakuchoKanjoKusRow
            shtYochokin.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.Name, 0), baseForm.GetKanjoKamokuRow.KamokuName)     '科目名称を設定

            ' When no bank name is stored, the account item's name is shown in its place. GetData
            ' then saves that name as the bank name unless the user changes it.
            If kanjoKamokuRow.NYochokinKinyuKikanName Is DBNull.Value Then
                shtYochokin.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.KinyuKikanName, 0), baseForm.GetKanjoKamokuRow.KamokuName)     '科目名称を設定
            Else
                shtYochokin.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.KinyuKikanName, 0), kanjoKamokuRow.YochokinKinyuKikanName)     '預貯金金融機関名称を設定
            End If
            ' The branch name goes to row 1 of the shared column 3, directly below the bank name.
            shtYochokin.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.ShitenName, 1), kanjoKamokuRow.YochokinShitenName)       '預貯金支店名称を設定
            shtYochokin.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.Kind, 0), kanjoKamokuRow.YochokinKind)                  '種類を設定
            shtYochokin.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.KozaCode, 0), kanjoKamokuRow.YochokinKozaCode)          '口座番号を設定
            shtYochokin.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.Tekiyo, 0), kanjoKamokuRow.YochokinTekiyo)              '摘要を設定

        Else                                                                    '補助科目使用区分が「1」の時
            ' With sub-accounts the sheet gets two rows per sub-account. For 3 sub-accounts
            ' MaxRows becomes 6, and the loop below runs for i = 2 and i = 4.
            shtYochokin.MaxRows = baseForm.HojoKamokuRow.Length * 2             'シートの行数を設定

            '補助科目数分行数を増やす
            For i = 2 To shtYochokin.MaxRows - 1 Step 2
                ' Copies the values of the first row pair into each later pair and merges the row
                ' header over that pair. Every record therefore starts from the same values before
                ' its own are written.
                shtYochokin.Copy(New GrapeCity.Win.ElTabelle.Range(0, 0, shtYochokin.MaxColumns - 1, 1), New GrapeCity.Win.ElTabelle.Position(0, i), GrapeCity.Win.ElTabelle.DataTransferMode.Values)
                shtYochokin.RowHeaders.Merge(New GrapeCity.Win.ElTabelle.Range(0, i, 0, i + 1))
            Next

            'シートに行ヘッダ、行数分のDB値を設定する
            Dim rowNo As Integer = 0
            ' Records follow the order of baseForm.HojoKamokuRow, and record n occupies rows 2n
            ' and 2n+1. GetData walks the same array in the same order, so the two methods must
            ' stay aligned.
            For Each rowData As Zai.Fw.Data.ZaiHojoKamokuData.M_ZaiHojoKamokuRow In baseForm.HojoKamokuRow
                ' The matching extra data row is looked up by the sub-account's internal ID.
                Dim kakuchoHojoKusRow As Zai.Fw.Data.ZaiKakuchoHojoKusData.M_ZaiKakuchoHojoKusRow = baseForm.GetKakuchoHojoKusRow(rowData.HojoNaibuID)

                ' Columns 0 and 1 receive the sub-account's code and name, using the same column
                ' indexes as SheetColumn.Code and SheetColumn.Name.
                shtYochokin.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(0, rowNo), rowData.NHojoCode)     '補助コードを設定
                shtYochokin.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(1, rowNo), rowData.NHojoName)     '補助名を設定
                ' As in the single-record case, a missing bank name falls back to the
                ' sub-account's name.
                If kakuchoHojoKusRow.NYochokinKinyuKikanName Is DBNull.Value Then
                    shtYochokin.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.KinyuKikanName, rowNo), rowData.NHojoName)
                Else
                    shtYochokin.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.KinyuKikanName, rowNo), kakuchoHojoKusRow.NYochokinKinyuKikanName)            '預貯金金融機関名称を設定
                End If
                ' The branch name is written one row below the record's first row, in the same
                ' column as the bank name.
                shtYochokin.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.ShitenName, rowNo + 1), kakuchoHojoKusRow.NYochokinShitenName)          '預貯金支店名称を設定
                shtYochokin.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.Kind, rowNo), kakuchoHojoKusRow.NYochokinKind)                       '種類を設定
                shtYochokin.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.KozaCode, rowNo), kakuchoHojoKusRow.NYochokinKozaCode)               '口座番号を設定
                shtYochokin.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.Tekiyo, rowNo), kakuchoHojoKusRow.NYochokinTekiyo)                   '摘要を設定

                ' Moves on to the next record's first row.
                rowNo += 2
            Next
        End If

        ' Runs after either branch, once all rows and values are in place.
        shtYochokin.Controller.InitCell()       'シートのコントローラよりセルの初期化処理を実行

    End Sub

    ''' <summary>
    ''' DB値の取得処理
    ''' </summary>
    Private Sub ZaiMsKakuchoHojoInterface_GetData() Implements ZaiMsKakuchoHojoInterface.GetData

        ' Mirrors SetData by reading back the same cells into the same data rows. Any change to
        ' where SetData writes must be repeated here.
        If baseForm.GetKanjoKamokuRow.HojoShiyoKbn = False Then                                         '補助科目使用区分が「0」の時
            Dim kanjoKamokuRow As Zai.Fw.Data.ZaiKakuchoKanjoKusData.M_ZaiKakuchoKanjoKusRow = baseForm.KakuchoKanjoKusRow

            ' In this branch each cell value is converted with ToString before it is stored.
            kanjoKamokuRow.YochokinKinyuKikanName = shtYochokin.Controller.GetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.KinyuKikanName, 0)).ToString()        '預貯金金融機関名称
            kanjoKamokuRow.YochokinShitenName = shtYochokin.Controller.GetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.ShitenName, 1)).ToString()              '預貯金支店名称
            kanjoKamokuRow.YochokinKind = shtYochokin.Controller.GetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.Kind, 0)).ToString()                         '種類
            kanjoKamokuRow.YochokinKozaCode = shtYochokin.Controller.GetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.KozaCode, 0)).ToString()                 '口座番号
            kanjoKamokuRow.YochokinTekiyo = shtYochokin.Controller.GetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.Tekiyo, 0)).ToString()                     '摘要

        Else                                                                                            '補助科目使用区分が「1」の時
            Dim rowNo As Integer = 0

            ' rowNo advances by 2 per sub-account, matching the layout SetData built. For example,
            ' the third sub-account is read from row 4 (bank name, kind, account number, memo) and
            ' row 5 (branch name).
            For Each rowData As Zai.Fw.Data.ZaiHojoKamokuData.M_ZaiHojoKamokuRow In baseForm.HojoKamokuRow
                Dim kakuchoHojoKusRow As Zai.Fw.Data.ZaiKakuchoHojoKusData.M_ZaiKakuchoHojoKusRow = baseForm.GetKakuchoHojoKusRow(rowData.HojoNaibuID)

                ' In this branch the cell values are assigned as GetDBValue returns them, without
                ' ToString.
                kakuchoHojoKusRow.NYochokinKinyuKikanName = shtYochokin.Controller.GetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.KinyuKikanName, rowNo))      '預貯金金融機関名称

                kakuchoHojoKusRow.NYochokinShitenName = shtYochokin.Controller.GetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.ShitenName, rowNo + 1))        '預貯金支店名称

                kakuchoHojoKusRow.NYochokinKind = shtYochokin.Controller.GetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.Kind, rowNo))                       '種類

                kakuchoHojoKusRow.NYochokinKozaCode = shtYochokin.Controller.GetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.KozaCode, rowNo))                 '口座番号

                kakuchoHojoKusRow.NYochokinTekiyo = shtYochokin.Controller.GetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.Tekiyo, rowNo))                     '摘要
                rowNo += 2
            Next
        End If

    End Sub

    ''' <summary>
    ''' 入力開始時のフォーカス移動です。
    ''' </summary>
    Private Sub SetFirstFocus() Implements ZaiMsKakuchoHojoInterface.SetFirstFocus
        ' Column 2 is the guide-code column, so input starts at the first record's guide code. The
        ' sheet's Enter and EnteredCell handlers open the bank guide when the active column is
        ' this one.
        shtYochokin.ActivePosition = New GrapeCity.Win.ElTabelle.Position(2, 0)

        shtYochokin.Focus()
        ' If Focus left ActiveControl unset, the sheet is made the active control directly.
        If ActiveControl Is Nothing Then
            ActiveControl = shtYochokin
        End If
    End Sub

    ''' <summary>
    ''' シート最終行へのフォーカス移動です。
    ''' </summary>
    Private Sub ZaiMsKakuchoHojoInterface_SetLastFocus() Implements ZaiMsKakuchoHojoInterface.SetLastFocus
        '最終行へフォーカスを移す
        shtYochokin.ActivePosition = New GrapeCity.Win.ElTabelle.Position(Column:=6, Row:=shtYochokin.MaxRows - 1)

        ' The cursor target is column 6, the memo, on row MaxRows - 1, which is the second row of
        ' the last record. isFocusChanged brackets the Focus call so that the Enter handler, which
        ' in the single-record case would jump to the first cell, leaves this position alone.
        isFocusChanged = True
        shtYochokin.Focus()
        isFocusChanged = False
    End Sub

    ''' <summary>
    ''' ページスクロール処理
    ''' </summary>
    Private Sub ZaiMsKakuchoHojoInterface_PageScroll(ByVal forward As Boolean) Implements ZaiMsKakuchoHojoInterface.PageScroll
        'シートのコントローラを実行する
        shtYochokin.Controller.PageScroll(forward)
    End Sub

    ''' <summary>
    ''' タブでフォーカスが移動してきた時とエンターで移動してきた時のフォーカスを制御します。
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean

        ' Shift+Tab on either cursor-direction option returns focus to the parent's confirm
        ' button. Returning True marks the key as handled.
        If (Me.ActiveControl.Name.Equals(optCursorIdoSettei0.Name) OrElse         '上または左ボタンでシフトタブキーが押された時、
            Me.ActiveControl.Name.Equals(optCursorIdoSettei1.Name)) AndAlso
            keyData = (Keys.Tab Or Keys.Shift) OrElse
            keyData = (Keys.Enter Or Keys.Shift) Then

            baseForm.BaseAffirmation.Focus()                                                                '確定ボタンにフォーカスを移す
            Return True
        ElseIf (Me.ActiveControl.Name.Equals(optCursorIdoSettei0.Name) OrElse      '左または上ボタンでフォーカスが設定された時、
                Me.ActiveControl.Name.Equals(optCursorIdoSettei1.Name)) AndAlso
            (keyData = Keys.Tab OrElse keyData = Keys.Enter) Then

            ' Tab or Enter on an option button enters the sheet at the first record's guide code
            ' instead of the default next control.
            Call SetFirstFocus()                                                                            '入力開始直後のフォーカス設定
            Return True
        Else
            ' Every other key keeps the base dialog-key behavior.
            Return MyBase.ProcessDialogKey(keyData)
        End If
    End Function

    ''' <summary>
    ''' フォーカス移動時の処理です。
    ''' </summary>
    Private Sub frmZaiMsKusYochokin_Enter(sender As Object, e As EventArgs) Handles MyBase.Enter
        Try
            ' Only the single-record case redirects focus on entry. With sub-accounts the sheet
            ' keeps its current cursor position.
            If baseForm.GetKanjoKamokuRow.HojoShiyoKbn = False Then                 '補助科目使用区分が「0」の時

                ' Skipped while SetLastFocus is focusing the sheet, so the last-cell position it
                ' just set is kept.
                If isFocusChanged = False Then                                      'シートにフォーカスを移す時だけ
                    Call SetFirstFocus()                                            '入力開始直後のフォーカス設定
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("フォーカス移動時の処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' シートのキー制御処理です。
    ''' </summary>
    Private Sub shtYochokin_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles shtYochokin.KeyDown
        Dim activeRow As Integer
        Dim activeColumn As Integer

        Try
            '現在のアクティブポジションを取得する
            activeRow = shtYochokin.ActivePosition.Row
            activeColumn = shtYochokin.ActivePosition.Column

            ' Plain Enter and Tab are marked handled. The target cell is then worked out from the
            ' column, the row's parity and the chosen direction.
            If (e.KeyData = Keys.Enter OrElse e.KeyData = Keys.Tab) Then

                e.Handled = True

                ' Horizontal mode walks each record from left to right, dropping from bank name to
                ' branch name in column 3. After the memo column it jumps to the next record's
                ' guide code. With MaxRows 6, Enter on column 6 row 2 goes to column 2 row 4, and
                ' Enter on column 6 row 4 goes to the confirm button.
                If optCursorIdoSettei0.Checked = True Then
                    '[横移動]のキー制御---------------------------------------------------------------------------------

                    If activeColumn = SheetColumn.KinyuKikanName AndAlso activeRow Mod 2 = 0 Then
                        '金融機関名でエンター
                        shtYochokin.ActivePosition = New GrapeCity.Win.ElTabelle.Position(Column:=activeColumn, Row:=activeRow + 1)

                    ElseIf activeColumn = SheetColumn.Tekiyo Then
                        '最終列の場合

                        If activeRow + 2 = shtYochokin.MaxRows Then
                            '最終行の場合
                            baseForm.BaseAffirmation.Focus()                                                                                            '確定ボタンにフォーカスを移す

                        Else
                            '最終行以外の場合
                            shtYochokin.ActivePosition = New GrapeCity.Win.ElTabelle.Position(Column:=SheetColumn.GuideCode, Row:=activeRow + 2)       '2行下の案内コードフォーカスする

                        End If
                    Else
                        '通常のキーダウンの時
                        shtYochokin.ActivePosition = New GrapeCity.Win.ElTabelle.Position(Column:=activeColumn + 1, Row:=activeRow)        'フォーカスを一つ右へ移動する

                    End If
                Else
                    '[縦移動]のキー制御---------------------------------------------------------------------------------

                    If activeColumn = SheetColumn.KinyuKikanName AndAlso
                        activeRow + 1 < shtYochokin.MaxRows Then                                      '金融機関名でエンター

                        ' Vertical mode steps one row at a time in column 3, so bank names and
                        ' branch names are visited in turn. In other columns it steps two rows,
                        ' one record.
                        shtYochokin.ActivePosition = New GrapeCity.Win.ElTabelle.Position(Column:=activeColumn, Row:=activeRow + 1)        'フォーカスを一つ下へ移動する

                    ElseIf activeRow + 2 >= shtYochokin.MaxRows Then
                        '最終行の場合

                        If activeColumn = SheetColumn.Tekiyo Then
                            ' In the last record the memo column ends the sheet, so focus passes
                            ' to the parent's confirm button.
                            baseForm.BaseAffirmation.Focus()                                                                                                '確定ボタンにフォーカスを移す

                        Else
                            ' Other columns of the last record continue at row 0 of the next
                            ' column. With MaxRows 4, Enter on column 3 row 3 fails the row 3 + 1
                            ' < 4 test and meets 3 + 2 >= 4, so it moves to column 4 row 0.
                            shtYochokin.ActivePosition = New GrapeCity.Win.ElTabelle.Position(Column:=activeColumn + 1, Row:=0)                            '一つ右のフォーカスへ移動する

                        End If
                    Else
                        '最終行以外の場合
                        shtYochokin.ActivePosition = New GrapeCity.Win.ElTabelle.Position(Column:=activeColumn, Row:=activeRow + 2)        'フォーカスを2つ下へ移動する

                    End If
                End If

                '------------------------------------------------------------------------------------------------------

            ElseIf e.KeyData = (Keys.Enter Or Keys.Shift) OrElse
            e.KeyData = (Keys.Tab Or Keys.Shift) Then

                ' Shift+Enter and Shift+Tab are handled here and reverse the moves above.
                e.Handled = True                                                        'フォーカスの移動を無効にする

                ' Horizontal reverse: from a branch name on an odd row of column 3, the cursor
                ' goes up to the bank name. From the kind column it goes to column 3 of the row
                ' below, the branch name. Other columns step one to the left.
                If optCursorIdoSettei0.Checked = True Then
                    '[横移動]のキー制御---------------------------------------------------------------------------------

                    If activeColumn = SheetColumn.KinyuKikanName AndAlso
                       activeRow Mod 2 = 1 Then
                        '支店名で上シフトタブ
                        shtYochokin.ActivePosition = New GrapeCity.Win.ElTabelle.Position(Column:=activeColumn, Row:=activeRow - 1)       'フォーカスを1つ上へ移動する

                    ElseIf activeColumn = SheetColumn.Kind Then
                        '種類の時

                        shtYochokin.ActivePosition = New GrapeCity.Win.ElTabelle.Position(Column:=activeColumn - 1, Row:=activeRow + 1)     'フォーカスを一つ左下へ移動する

                    ElseIf activeColumn = SheetColumn.GuideCode Then
                        '案内コードの時

                        If activeRow = 0 Then
                            ' At the first guide code, moving backwards leaves the sheet. With
                            ' sub-accounts focus goes to the horizontal option button. Without
                            ' them it goes to the confirm button, because Load disabled the option
                            ' buttons.
                            If baseForm.GetKanjoKamokuRow.HojoShiyoKbn = False Then             '補助科目使用区分が「0」の時
                                baseForm.BaseAffirmation.Focus()                                                                                    '確定ボタンにフォーカスを移す
                            Else
                                optCursorIdoSettei0.Focus()                                                                                         '左または上ボタンにフォーカスを移す
                            End If

                        Else
                            ' From a later record's guide code, the cursor goes to the previous
                            ' record's memo. For example, column 2 row 4 goes to column 6 row 2.
                            shtYochokin.ActivePosition = New GrapeCity.Win.ElTabelle.Position(Column:=SheetColumn.Tekiyo, Row:=activeRow - 2)       'フォーカスを2つ上へ移動する
                        End If
                    Else
                        '通常の上シフトタブキーの時
                        shtYochokin.ActivePosition = New GrapeCity.Win.ElTabelle.Position(Column:=activeColumn - 1, Row:=activeRow)        'フォーカスを一つ左へ移動する
                    End If

                ElseIf optCursorIdoSettei1.Checked Then
                    '[縦移動]のキー制御---------------------------------------------------------------------------------

                    If activeColumn = SheetColumn.KinyuKikanName AndAlso 0 < activeRow Then
                        '金融機関名で上シフトタブ
                        shtYochokin.ActivePosition = New GrapeCity.Win.ElTabelle.Position(Column:=activeColumn, Row:=activeRow - 1)         'フォーカスを一つ上へ移動する

                    ElseIf activeRow = 0 Then
                        'データ先頭行の時

                        If activeColumn = SheetColumn.GuideCode Then
                            ' At row 0 of the guide-code column, focus leaves the sheet for the
                            ' vertical-movement option button.
                            optCursorIdoSettei1.Focus()                                                                                         '左または上ボタンにフォーカスを移す
                        ElseIf activeColumn = SheetColumn.Kind Then
                            ' From row 0 of the kind column, the previous column is column 3,
                            ' whose last cell is the branch name on row MaxRows - 1. Other columns
                            ' go to the first row of the last record. With MaxRows 6, column 5 row
                            ' 0 goes to column 4 row 4.
                            shtYochokin.ActivePosition = New GrapeCity.Win.ElTabelle.Position(Column:=activeColumn - 1, Row:=shtYochokin.MaxRows - 1)       'フォーカスを一つ左下へ移動する
                        Else
                            shtYochokin.ActivePosition = New GrapeCity.Win.ElTabelle.Position(Column:=activeColumn - 1, Row:=shtYochokin.MaxRows - 2)       'フォーカスを一つ左下へ移動する
                        End If
                    Else
                        '通常の上シフトタブキーの時
                        shtYochokin.ActivePosition = New GrapeCity.Win.ElTabelle.Position(Column:=activeColumn, Row:=activeRow - 2)        'フォーカスを2つ上へ移動する
                    End If
                End If

                '------------------------------------------------------------------------------------------------------
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("フォーカス移動時の処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 案内コードにフォーカスした時の処理
    ''' </summary>
    Private Sub shtYochokin_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtYochokin.Enter
        Try
            ' Entering the sheet opens the bank guide only when the active cell is in the
            ' guide-code column.
            If CInt(SheetColumn.GuideCode) = shtYochokin.ActivePosition.Column Then
                '案内コードにフォーカスが入った時のみ
                Call DisplayBankGuide(CType(sender, Control))             '案内を表示する
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("シートにフォーカスした時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 案内コードセルにフォーカスした時の処理
    ''' </summary>
    Private Sub shtYochokin_EnteredCell(ByVal sender As Object, ByVal e As EventArgs) Handles shtYochokin.EnteredCell
        Try
            ' Same check as shtYochokin_Enter, applied whenever a cell is entered.
            If CInt(SheetColumn.GuideCode) = shtYochokin.ActivePosition.Column Then
                '案内コードにフォーカスが入った時のみ
                Call DisplayBankGuide(CType(sender, Control))                             '案内を表示する
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ガイドコードにフォーカスした時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 案内コードからフォーカスが外れた時の処理
    ''' </summary>
    Private Sub shtYochokin_LeaveCell(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.LeaveCellEventArgs) Handles shtYochokin.LeaveCell
        Dim selectedBankData As System.Data.DataSet
        Try
            ' On leaving a guide-code cell there are two cases. If the guide is shown, it is
            ' removed and any selection it returns is written. Otherwise the typed code is looked
            ' up by position in the parent's bank data.
            If CInt(SheetColumn.GuideCode) = shtYochokin.ActivePosition.Column Then           '案内コードだった時のみ
                If baseForm.BankGuide.IsShowGuide = True Then
                    selectedBankData = DeleteBankGuide()                                      '案内表示判定
                    If selectedBankData IsNot Nothing Then
                        Call SetGuideData(selectedBankData)
                    End If
                Else
                    ' The cell value is converted with NullReplace.NInt before the lookup.
                    ' GetBankShitenName writes nothing for codes outside the data's range.
                    Call GetBankShitenName(NullReplace.NInt(shtYochokin.Controller.GetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.GuideCode, shtYochokin.ActivePosition.Row))))               'DBデータを取得し案内表示
                End If

                ' In both cases the guide-code cell is then reset to 0, so it never keeps the code
                ' that was entered.
                shtYochokin.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.GuideCode, shtYochokin.ActivePosition.Row), 0)                  '案内コードをクリアして即時チェックを行う
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ガイドコードからフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' シートからフォーカスが外れた時の処理
    ''' </summary>
    Private Sub shtYochokin_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtYochokin.Leave
        Dim selectedBankData As System.Data.DataSet
        Try
            ' Same steps as shtYochokin_LeaveCell, applied when focus leaves the whole sheet while
            ' a guide-code cell is active.
            If CInt(SheetColumn.GuideCode) = shtYochokin.ActivePosition.Column Then           '案内コードだった時のみ
                If baseForm.BankGuide.IsShowGuide = True Then
                    selectedBankData = DeleteBankGuide()                                      '案内表示判定
                    If selectedBankData IsNot Nothing Then
                        Call SetGuideData(selectedBankData)
                    End If
                Else
                    Call GetBankShitenName(NullReplace.NInt(shtYochokin.Controller.GetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.GuideCode, shtYochokin.ActivePosition.Row))))               'DBデータを取得し案内表示
                End If

                shtYochokin.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.GuideCode, shtYochokin.ActivePosition.Row), 0)                  '案内コードをクリアして即時チェックを行う
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("シートからフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#Region "金融機関案内"

    ''' <summary>
    ''' Takes the guide's result. SF2 and SF3 are cleared in every case, but only an OK close writes
    ''' the selection and moves the cursor.
    ''' </summary>
    Friend Sub GuideClose(ByVal selectData As System.Data.DataSet, ByVal isOKClose As Boolean)
        Call DisabledFunction()

        If isOKClose = True Then
            'OKボタン押下の時

            If selectData IsNot Nothing Then
                Call SetGuideData(selectData)
            End If

            ' Horizontal mode moves to column 3 of the same row, the bank name.
            If optCursorIdoSettei0.Checked = True Then
                shtYochokin.ActivePosition = New GrapeCity.Win.ElTabelle.Position(Column:=SheetColumn.ShitenName, Row:=shtYochokin.ActivePosition.Row)                         '支店名にフォーカス移動
            Else
                ' Vertical mode moves to the next record's guide code, or to column 3 row 0 after
                ' the last record. With 6 rows, row 2 moves to row 4, and row 4 moves to column 3
                ' row 0.
                If shtYochokin.ActivePosition.Row + 2 < shtYochokin.Rows.Count Then
                    shtYochokin.ActivePosition = New GrapeCity.Win.ElTabelle.Position(Column:=SheetColumn.GuideCode, Row:=shtYochokin.ActivePosition.Row + 2)           '次の行に移動
                Else
                    shtYochokin.ActivePosition = New GrapeCity.Win.ElTabelle.Position(Column:=SheetColumn.KinyuKikanName, Row:=0)                                         '先頭行に移動
                End If
            End If
        Else
            'Cancelボタン 
            'Closeボタン押下の時

        End If
    End Sub

    ''' <summary>
    ''' 金融機関案内の表示を行う
    ''' </summary>
    Private Sub DisplayBankGuide(ByVal targetControl As Control)
        '案内表示できる設定
        Call EnabledFunction()
        '表示する案内に応じてプロパティを設定する。
        baseForm.BankGuide.TargetWorkSheet = shtYochokin
        ' The guide is told which sheet and cell it serves, then shown with the parent's bank
        ' data. GetBankShitenName indexes that same table by code.
        baseForm.BankGuide.TargetWorkSheetPosition = shtYochokin.ActivePosition         '表示するシートのPosition
        '案内表示
        baseForm.BankGuide.DisplayGuide(baseForm.BankGuideData)                         '案内表示

    End Sub

    ''' <summary>
    ''' 案内を消去する
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function DeleteBankGuide() As System.Data.DataSet
        '案内表示できない設定
        Call DisabledFunction()
        ' SF2 and SF3 are cleared before the guide is removed. The returned DataSet is the guide's
        ' selection, and both callers treat Nothing as no selection.
        Return baseForm.BankGuide.DeleteGuide()
    End Function

    ''' <summary>
    ''' Labels and enables SF2 and SF3 as guide forward and guide back while the guide is shown.
    ''' DisabledFunction reverses exactly these four settings.
    ''' </summary>
    Private Sub EnabledFunction()
        baseForm.BaseFunction.SF2KeyText = "案内前進"
        baseForm.BaseFunction.SF2Enabled = True
        baseForm.BaseFunction.SF3KeyText = "案内後退"
        baseForm.BaseFunction.SF3Enabled = True
    End Sub


    Private Sub DisabledFunction()
        baseForm.BaseFunction.SF2KeyText = String.Empty
        baseForm.BaseFunction.SF2Enabled = False
        baseForm.BaseFunction.SF3KeyText = String.Empty
        baseForm.BaseFunction.SF3Enabled = False
    End Sub

    ''' <summary>
    ''' 金融機関案内にてデータが選択された場合にシートにデータをセットする
    ''' </summary>
    ''' <param name="selectData">案内によりセットされる金融機関データ</param>
    ''' <remarks></remarks>
    Private Sub SetGuideData(ByVal selectData As System.Data.DataSet)

        ' Reads only the first row of the first table. BankID goes into the guide-code cell, and
        ' the bank and branch names go into column 3 of the active row and the row below. The
        ' active row is therefore expected to be a record's first, even row.
        shtYochokin.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(Column:=SheetColumn.GuideCode, Row:=shtYochokin.ActivePosition.Row), selectData.Tables(0).Rows(0)("BankID"))                  'セルに銀行IDを設定する

        shtYochokin.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(Column:=SheetColumn.ShitenName, Row:=shtYochokin.ActivePosition.Row), selectData.Tables(0).Rows(0)("BankName"))                '金融機関名称の設定
        shtYochokin.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(Column:=SheetColumn.ShitenName, Row:=shtYochokin.ActivePosition.Row + 1), selectData.Tables(0).Rows(0)("ShitenName"))       '支店名称の設定

    End Sub


    ''' <summary>
    ''' 支店名を取得する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetBankShitenName(ByVal guideCode As Int32)
        ' The guide code is a 1-based position in the parent's bank data table, so code 3 reads
        ' table row 2. Zero, negative codes and codes past the row count write nothing and leave
        ' the existing names as they are.
        If (0 < guideCode AndAlso guideCode <= baseForm.BankGuideData.Tables(0).Rows.Count) Then                                                   'データ取得判定
            shtYochokin.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(Column:=SheetColumn.ShitenName, Row:=shtYochokin.ActivePosition.Row), baseForm.BankGuideData.Tables(0).Rows(guideCode - 1)("BankName"))               '金融機関名称の設定
            shtYochokin.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(Column:=SheetColumn.ShitenName, Row:=shtYochokin.ActivePosition.Row + 1), baseForm.BankGuideData.Tables(0).Rows(guideCode - 1)("ShitenName"))      '支店名称の設定
        End If
    End Sub


#End Region

End Class
