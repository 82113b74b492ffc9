' Hosts a four-column sheet (code, name, classification combo, description) that shows one line
' per subsidiary-account row held by the parent input form, and writes the user's edits back to
' it. The Load handler must run first, because it stores the parent form and gives row 0 the
' classification combo; SetData then copies row 0 to every other row and fills the values, and
' GetData reads them back. SetData and GetData both walk the parent's HojoKamokuRow in the same
' order, so sheet row N always pairs with the Nth entry. Enter and Tab movement is done by hand in
' KeyDown and ProcessDialogKey, following the radio-button setting.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKbnNameInfoData
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiHojoKamokuData
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKakuchoHojoKusData
Imports Jalnorex.Ixvorio.Framework.Data.FwkConst
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI

Partial Public Class frmZaiMsKusYukashoken
    Inherits ZaiFwUserControlBase
    Implements ZaiMsKakuchoHojoInterface

    ' シート列挙体
    Private Enum SheetColumn
        ''' <summary>
        ''' Members double as sheet column indexes (Code=0 to Tekyo=3), so they are passed straight
        ''' into Position and Item.
        ''' </summary>
        Code
        Name
        Kubun
        Tekyo
    End Enum

    ''' <summary>初期区分(0)</summary>
    Const ShokiKbn As String = "0"

    ' 親フォーム
    Private baseForm As frmZaiMsKakuchoHojoInput

    ''' <summary>コンストラクタ</summary>
    Public Sub New()
        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()
    End Sub

    ''' <summary>画面読込時のイベント</summary>
    Private Sub frmZaiMsKusYukashoken_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        ' Later handlers and the interface methods use baseForm, so an error here leaves them
        ' without a parent form.
        Try
            ' 親フォーム取得
            baseForm = DirectCast(ParentForm, frmZaiMsKakuchoHojoInput)

        'EnterキーをTabキーに手動割当
        shtYukashoken.Controller.IsFocusMoveOnEnter = False
        ' The sheet's own Enter and Tab movement is turned off so that shtYukashoken_KeyDown alone
        ' decides where focus goes.
        shtYukashoken.Controller.IsMoveOnTab = False

        'コンボ項目作成
        Dim rows As M_ZaiKbnNameInfoRow() = DirectCast(baseForm.ZaiKbnNameInfo.M_ZaiKbnNameInfo.Select("KbnNameID = 88", "KbnNameItemID"), M_ZaiKbnNameInfoRow())
        Dim ceb As New GrapeCity.Win.ElTabelle.Editors.ComboBoxEditor
        For Each row As M_ZaiKbnNameInfoRow In rows
            ceb.Items.Add(row.KbnNameItemName1)
        Next
        ceb.Editable = False
        ' Only row 0 gets the editor here; SetData later gives the same editor to every other row.
        shtYukashoken.Item(SheetColumn.Kubun, 0).Editor = ceb

        ' 行高を揃える
        shtYukashoken.Rows.SetAllRowsHeight(shtYukashoken.Rows(0).Height)

        'コントローラー初期化
        shtYukashoken.Controller.InitCell()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>「横移動」ラジオボタン変更イベント</summary>
    Private Sub optCursorIdoSettei0_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optCursorIdoSettei0.CheckedChanged
        Try
            If optCursorIdoSettei0.Checked Then
                shtYukashoken.EnterMoveDirection = JalnorexSheetEx.Direction.Horizontal
            Else
                shtYukashoken.EnterMoveDirection = JalnorexSheetEx.Direction.Vertical
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("カーソル移動設定変更時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    '******************************************************************************
    '* 処理概要   : マウスホイールイベント
    '* 備考       : 
    '******************************************************************************
    Private Sub shtYukashoken_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles shtYukashoken.MouseWheel
        Try
            '●スクロール
            If shtYukashoken.ActivePosition.Column = SheetColumn.Kubun Then
                ' With the active cell in the classification column, this handler does no manual
                ' scrolling and leaves the wheel to the sheet.
                Exit Sub
            End If
            ' Each wheel event moves the top visible row by exactly one, whatever the size of
            ' Delta.
            If e.Delta < 0 Then
                '下方向
                If shtYukashoken.TopLeft.Row <> shtYukashoken.MaxRows - 1 Then
                    ' For example, with the top row at 3 and Delta -120, the top row becomes 4;
                    ' nothing moves once the top row is already MaxRows-1.
                    shtYukashoken.TopLeft = New GrapeCity.Win.ElTabelle.Position(0, shtYukashoken.TopLeft.Row + 1)
                End If
            Else
                '上方向
                If shtYukashoken.TopLeft.Row <> 0 Then
                    shtYukashoken.TopLeft = New GrapeCity.Win.ElTabelle.Position(0, shtYukashoken.TopLeft.Row - 1)
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("マウスホイールのスクロール処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>シートのif処理を行なう</summary>
    Private Sub shtYukashoken_CellNotify(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.CellNotifyEventArgs) Handles shtYukashoken.CellNotify
        Try
            ' Copying the active cell's value into the notified cell commits the combo choice at
            ' once, without waiting for the cell to end editing.
            If (e.Name.Equals(GrapeCity.Win.ElTabelle.CellNotifyEvents.ListEditorSelectedIndexChanged)) Then
                'コンボで選択した情報を確定する
                shtYukashoken.Item(e.Position.Column, e.Position.Row).Value = shtYukashoken.ActiveCell.Value
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("選択したコンボの情報を確定する処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>シート制御</summary>
    Private Sub shtYukashoken_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles shtYukashoken.KeyDown
        Try
            Dim currentRow As Integer = shtYukashoken.ActivePosition.Row
            Dim currentColumn As Integer = shtYukashoken.ActivePosition.Column

            ' Ctrl+Enter in the description column is swallowed, so it neither moves the cursor
            ' nor reaches the sheet.
            If currentColumn = SheetColumn.Tekyo AndAlso e.KeyCode = Windows.Forms.Keys.Enter AndAlso e.Control Then
                e.Handled = True
                Exit Sub
            End If

            If e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Tab Then
                ' Both keys are marked handled so that only the movement chosen below happens.
                e.Handled = True

                If e.Shift Then
                    '逆方向
                    If currentColumn = SheetColumn.Kubun AndAlso currentRow = 0 Then
                        ' Shift from the first row of the classification column leaves the sheet
                        ' for the previous control instead of moving within it.
                        Me.SelectNextControl(shtYukashoken, False, True, True, True)
                    ElseIf optCursorIdoSettei0.Checked Then
                        '横移動
                        shtYukashoken.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.MoveLeft)
                    Else
                        If currentRow = 0 Then
                            ' In vertical mode, going back from row 0 wraps to the last row of the
                            ' previous column; with 5 rows, Tekyo row 0 goes to Kubun row 4.
                            shtYukashoken.ActivePosition = New GrapeCity.Win.ElTabelle.Position(currentColumn - 1, shtYukashoken.MaxRows - 1)
                        Else
                            shtYukashoken.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.MoveUp)
                        End If
                    End If
                Else
                    '順方向
                    If currentColumn = SheetColumn.Tekyo AndAlso currentRow = shtYukashoken.MaxRows - 1 Then
                        ' Going forward from the last description cell hands focus to the parent
                        ' form's confirm control.
                        baseForm.BaseAffirmation.Focus()
                    ElseIf optCursorIdoSettei0.Checked Then
                        '横移動
                        shtYukashoken.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.MoveRight)
                    Else
                        If currentRow = shtYukashoken.MaxRows - 1 Then
                            ' In vertical mode, going forward from the last row wraps to row 0 of
                            ' the next column; with 5 rows, Kubun row 4 goes to Tekyo row 0.
                            shtYukashoken.ActivePosition = New GrapeCity.Win.ElTabelle.Position(currentColumn + 1, 0)
                        Else
                            shtYukashoken.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.MoveDown)
                        End If
                    End If
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("シートのフォーカス制御時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 初期表示設定<br/>
    ''' 親フォームからDBEdit経由で<br/>
    ''' コントロールに設定する
    ''' </summary>
    Private Sub ZaiMsKakuchoHojoInterface_SetData() Implements ZaiMsKakuchoHojoInterface.SetData
        ' The sheet has one row per parent subsidiary-account row.
        shtYukashoken.MaxRows = baseForm.HojoKamokuRow.Length
        For row As Integer = 1 To shtYukashoken.MaxRows - 1
            ' Row 0 acts as the template: its values in all columns are copied into each later row
            ' before the data is written.
            shtYukashoken.Copy(New GrapeCity.Win.ElTabelle.Range(0, 0, shtYukashoken.MaxColumns - 1, 0), New GrapeCity.Win.ElTabelle.Position(0, row), GrapeCity.Win.ElTabelle.DataTransferMode.Value)
            shtYukashoken.Item(SheetColumn.Kubun, row).Editor = shtYukashoken.Item(SheetColumn.Kubun, 0).Editor
        Next
        Dim idx As Integer = 0
        ' 行設定（データ数分繰り返し）
        For Each hojoRow As M_ZaiHojoKamokuRow In baseForm.HojoKamokuRow
            ' The extension row is found by the account's internal ID, so each sheet line pairs
            ' with its own extension data.
            Dim kakuchoHojoKu As M_ZaiKakuchoHojoKusRow = baseForm.GetKakuchoHojoKusRow(hojoRow.HojoNaibuID)

            ' ---------------------------------------------------------------------
            ' データを表示
            ' ---------------------------------------------------------------------
            ' 補助科目コード
            shtYukashoken.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.Code, idx), hojoRow.NHojoCode)
            ' 補助科目名称
            shtYukashoken.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.Name, idx), hojoRow.NHojoName)


            ' If the extension row's classification is an empty string, the sheet shows the
            ' initial classification ShokiKbn.
            If String.Empty.Equals(kakuchoHojoKu.YukashokenKbn) Then
                shtYukashoken.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.Kubun, idx), ShokiKbn)
            Else
                shtYukashoken.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.Kubun, idx), kakuchoHojoKu.NYukashokenKbn)
            End If

            shtYukashoken.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.Tekyo, idx), kakuchoHojoKu.NYukashokenTekiyo)
            ' idx advances once per account, so it stays equal to the sheet row being filled.
            idx += 1
        Next

        ' InitCell runs after every value is set, as in the Load handler.
        shtYukashoken.Controller.InitCell()
    End Sub

    ''' <summary>対象コントロールで編集されたデータを<br/>
    ''' まとめて親フォームに設定する</summary>
    Private Sub ZaiMsKakuchoHojoInterface_GetData() Implements ZaiMsKakuchoHojoInterface.GetData
        ' idx must follow the same order as in SetData so that each sheet row is written back to
        ' the extension row it was filled from.
        Dim idx As Integer = 0
        For Each hojoRow As M_ZaiHojoKamokuRow In baseForm.HojoKamokuRow
            Dim kakuchoHojoKu As M_ZaiKakuchoHojoKusRow = baseForm.GetKakuchoHojoKusRow(hojoRow.HojoNaibuID)

            ' Only the classification and description go back to the parent; the code and name
            ' columns are shown but never written.
            kakuchoHojoKu.NYukashokenKbn = shtYukashoken.Controller.GetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.Kubun, idx))          ' 区分
            kakuchoHojoKu.NYukashokenTekiyo = shtYukashoken.Controller.GetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.Tekyo, idx))
            idx += 1
        Next

    End Sub

    ''' <summary>最初にフォーカスをセット<br/>
    ''' ※フォーカスをセットできる<br/>
    ''' コントロールを先頭にする</summary>
    Private Sub SetFirstFocus() Implements ZaiMsKakuchoHojoInterface.SetFirstFocus
        ' Focus starts in the classification column of the first row, the same cell where
        ' Shift+Enter/Tab leaves the sheet backward.
        shtYukashoken.ActivePosition = New GrapeCity.Win.ElTabelle.Position(SheetColumn.Kubun, 0)
        shtYukashoken.Focus()
        ' If focusing the sheet does not set ActiveControl, it is set directly so the sheet still
        ' counts as the active control.
        If Me.ActiveControl Is Nothing Then
            Me.ActiveControl = shtYukashoken
        End If
    End Sub

    ''' <summary>最後にフォーカスをセット<br/></summary>
    Private Sub ZaiMsKakuchoHojoInterface_SetLastFocus() Implements ZaiMsKakuchoHojoInterface.SetLastFocus
        ' The end cell is the last row of the description column, where forward movement leaves
        ' for the parent's confirm control.
        shtYukashoken.ActivePosition = New GrapeCity.Win.ElTabelle.Position(SheetColumn.Tekyo, shtYukashoken.MaxRows - 1)
        shtYukashoken.Focus()
    End Sub

    ''' <summary>スクロール制御</summary>
    ''' <param name="forward">前頁か一覧の先頭の場合true<br/>
    ''' 後頁か一覧の終端の場合false</param>
    Private Sub ZaiMsKakuchoHojoInterface_PageScroll(ByVal forward As Boolean) Implements ZaiMsKakuchoHojoInterface.PageScroll
        ' The direction flag is passed to the sheet controller unchanged.
        shtYukashoken.Controller.PageScroll(forward)
    End Sub

    '******************************************************************************
    '* 処理概要   : 【オーバーライド】ProcessDialogKey
    '******************************************************************************
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean

        ' Any exception is rethrown unchanged, so errors here reach the caller instead of a
        ' message box.
        Try

            '//カーソル移動設定(Enterキー無効制御)
            If ActiveControl.Name.Equals(optCursorIdoSettei0.Name) OrElse ActiveControl.Name.Equals(optCursorIdoSettei1.Name) Then
                ' Only an exact Shift+Enter match counts; from either radio button it jumps to the
                ' parent's confirm control.
                If keyData = (Keys.Enter Or Keys.Shift) Then
                    baseForm.BaseAffirmation.Focus()
                    Return True
                End If
            End If

            '//カーソル移動設定(タブキー有効制御)
            If (ActiveControl.Name.Equals(optCursorIdoSettei0.Name) OrElse ActiveControl.Name.Equals(optCursorIdoSettei1.Name)) Then
                ' Tab or plain Enter on a radio button enters the sheet at its first
                ' classification cell; other keys, Shift+Tab included, fall through to the base
                ' handling.
                If (keyData = Keys.Tab OrElse keyData = Keys.Enter) Then

                    'フォーカス設定
                    SetFirstFocus()
                    Return True
                End If
            End If

            Return MyBase.ProcessDialogKey(keyData)

        Catch ex As Exception
            Throw
        End Try

    End Function

End Class
