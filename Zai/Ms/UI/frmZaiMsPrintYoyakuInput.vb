' Provides a sheet for editing print reservation copy counts, one row per reservation type, with
' the type name in column 0 and thirteen copy-count columns beside it. The rows of
' PrintYoyakuData.M_ZaiPrintYoyaku, ordered by SortNumber, line up with sheet rows by index.
' Moving a row up or down (buttons or F2/F3) swaps two sheet lines and also swaps the two rows'
' SortNumber values, so that index alignment still holds. On closing, the sheet values are written
' back into the data rows by index and the result data is passed to the service gateway. When
' HasSystemKubunLimit is True, moving rows and the repositioning after leaving the sheet are both
' turned off.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Ms.Data

''' <summary>
''' 商品管理システム印刷予約登録・訂正画面クラス
''' </summary>
''' <remarks></remarks>
Public Class frmZaiMsPrintYoyakuInput
    Inherits frmZaiFwFormBase

#Region "列、行の定数定義（enum不使用）"

    ''' <summary>
    ''' 商品管理システム印刷予約登録・訂正画面クラス:列定数定義
    ''' </summary>
    ''' <remarks></remarks>
    Private Enum SheetColumn
        ''' <summary>予約種類</summary>
        YoyakuClassName = 0
        ''' <summary>予約部数（１）</summary>
        NumberOfCopy1 = 1
        ''' <summary>予約部数（２）</summary>
        NumberOfCopy2 = 2
        ''' <summary>予約部数（３）</summary>
        NumberOfCopy3 = 3
        ''' <summary>予約部数（４）</summary>
        NumberOfCopy4 = 4
        ''' <summary>予約部数（５）</summary>
        NumberOfCopy5 = 5
        ''' <summary>予約部数（６）</summary>
        NumberOfCopy6 = 6
        ''' <summary>予約部数（７）</summary>
        NumberOfCopy7 = 7
        ''' <summary>予約部数（８）</summary>
        NumberOfCopy8 = 8
        ''' <summary>予約部数（９）</summary>
        NumberOfCopy9 = 9
        ''' <summary>予約部数（１０）</summary>
        NumberOfCopy10 = 10
        ''' <summary>予約部数（１１）</summary>
        NumberOfCopy11 = 11
        ''' <summary>予約部数（１２）</summary>
        NumberOfCopy12 = 12
        ''' <summary>予約部数（１３）</summary>
        NumberOfCopy13 = 13
    End Enum
#End Region

#Region "行定数定義（enum不使用）"

    ''' <summary>
    ''' 商品管理システム印刷予約登録・訂正画面クラス:行定数定義
    ''' </summary>
    ''' <remarks></remarks>
    Private Enum SheetRow
        ''' <summary>ヘッダー行</summary>
        Header = 0
        ''' <summary>先頭行</summary>
        Top = 0
        ''' <summary>最大配置（選択）可能行</summary>
        Movable = 10
    End Enum

#End Region

#Region "定数定義"

    ''' <summary>期区分：当期：1</summary>
    Private Const KiKbnTouki As Integer = 1

#End Region

#Region "変数定義"

    ''' <summary>
    ''' 月表示文字
    ''' </summary>
    ''' <remarks></remarks>
    Private MojiTsuki As String

    ''' <summary>
    ''' 共有印刷予約フィルタ文字列
    ''' </summary>
    ''' <remarks></remarks>
    Private m_PrintYoyakuFilter As String

    ''' <summary>
    ''' 印刷予約情報受渡し用データクラス
    ''' </summary>
    ''' <remarks></remarks>
    Private m_PrintYoyakuInputResultData As ZaiMsPrintYoyakuInputResultData

    ''' <summary>
    ''' 印刷予約データクラス
    ''' </summary>
    ''' <remarks></remarks>
    Private m_PrintYoyakuData As ZaiPrintYoyakuData

    ''' <summary>
    ''' 年度・月数共通クラス
    ''' </summary>
    ''' <remarks></remarks>
    Private m_TsukisuData As CZaiTsukisuData

    ''' <summary>
    ''' シートの最終セル
    ''' </summary>
    ''' <remarks></remarks>
    Private m_EndCell As GrapeCity.Win.ElTabelle.Position

    ''' <summary>
    ''' システム区分：国税の場合True
    ''' </summary>
    ''' <remarks></remarks>
    Private m_HasSystemKubunLimit As Boolean

    ''' <summary>
    ''' 選択可能先頭行インデックス
    ''' </summary>
    ''' <remarks></remarks>
    Private m_TopLimitRowIndex As Integer

#End Region

#Region "プロパティ"

    ''' <summary>
    ''' 印刷予約情報受渡し用データクラスのプロパティ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Property PrintYoyakuInputResultData() As ZaiMsPrintYoyakuInputResultData
        Get
            Return m_PrintYoyakuInputResultData
        End Get
        Set(ByVal Value As ZaiMsPrintYoyakuInputResultData)
            m_PrintYoyakuInputResultData = Value
        End Set
    End Property

    ''' <summary>
    ''' 印刷予約データクラスのプロパティ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property PrintYoyakuData() As ZaiPrintYoyakuData
        Get
            Return m_PrintYoyakuData
        End Get
        Set(ByVal value As ZaiPrintYoyakuData)
            ' The Closing handler reads this table and the row moves change it, so it must be
            ' assigned before the form is shown or used.
            m_PrintYoyakuData = value
        End Set
    End Property

    ''' <summary>
    ''' 共有印刷予約フィルタ文字列のプロパティ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Property PrintYoyakuFilter() As String
        Get
            Return m_PrintYoyakuFilter
        End Get
        Set(ByVal value As String)
            ' Used only as the row filter when the Closing handler writes values back, while the
            ' row moves select without a filter.
            m_PrintYoyakuFilter = value
        End Set
    End Property

    ''' <summary>
    ''' システム区分：国税の場合Trueのプロパティ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property HasSystemKubunLimit() As Boolean
        Get
            ' Checked first by both move operations, by the sheet Leave handler and by the
            ' cursor-direction handler; when True, none of them reorders rows or repositions the
            ' cursor.
            Return m_HasSystemKubunLimit
        End Get
    End Property

    ''' <summary>
    ''' 選択可能先頭行インデックスのプロパティ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property TopLimitRowIndex() As Integer
        Get
            Return TopLimitRowIndex
        End Get
    End Property

#End Region

#Region "内部関数"

    ''' <summary>
    ''' 印刷予約登録・訂正画面の終了処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiMsPrintYoyakuInput_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

        Dim _drPrintYoyakuRows As DataRow()
        Dim _drPrintYoyakuRow As ZaiPrintYoyakuData.M_ZaiPrintYoyakuRow
        Dim _intCounter As Integer

        Try
            ' Sorting by SortNumber puts the data rows in the same order as the sheet rows, so
            ' loop index i pairs sheet row i with data row i. If the sheet has more rows than the
            ' selection returns, the extra sheet rows are not written back.
            _drPrintYoyakuRows = PrintYoyakuData.M_ZaiPrintYoyaku.Select(PrintYoyakuFilter, "SortNumber")

            '印刷予約データの書き込み
            For _intCounter = 0 To _drPrintYoyakuRows.Length - 1

                ' The cast to the typed row works because Select returns rows of the typed table.
                _drPrintYoyakuRow = _drPrintYoyakuRows(_intCounter)
                ' Each copy-count column is written to the field with the same number. Column 0
                ' (the type name) is display only and is never written back.
                _drPrintYoyakuRow.NNumberOfCopy1 = shtPrintYoyakuInput.GetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.NumberOfCopy1, _intCounter))
                _drPrintYoyakuRow.NNumberOfCopy2 = shtPrintYoyakuInput.GetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.NumberOfCopy2, _intCounter))
                _drPrintYoyakuRow.NNumberOfCopy3 = shtPrintYoyakuInput.GetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.NumberOfCopy3, _intCounter))
                _drPrintYoyakuRow.NNumberOfCopy4 = shtPrintYoyakuInput.GetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.NumberOfCopy4, _intCounter))
                _drPrintYoyakuRow.NNumberOfCopy5 = shtPrintYoyakuInput.GetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.NumberOfCopy5, _intCounter))
                _drPrintYoyakuRow.NNumberOfCopy6 = shtPrintYoyakuInput.GetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.NumberOfCopy6, _intCounter))
                _drPrintYoyakuRow.NNumberOfCopy7 = shtPrintYoyakuInput.GetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.NumberOfCopy7, _intCounter))
                _drPrintYoyakuRow.NNumberOfCopy8 = shtPrintYoyakuInput.GetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.NumberOfCopy8, _intCounter))
                _drPrintYoyakuRow.NNumberOfCopy9 = shtPrintYoyakuInput.GetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.NumberOfCopy9, _intCounter))
                _drPrintYoyakuRow.NNumberOfCopy10 = shtPrintYoyakuInput.GetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.NumberOfCopy10, _intCounter))
                _drPrintYoyakuRow.NNumberOfCopy11 = shtPrintYoyakuInput.GetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.NumberOfCopy11, _intCounter))
                _drPrintYoyakuRow.NNumberOfCopy12 = shtPrintYoyakuInput.GetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.NumberOfCopy12, _intCounter))
                _drPrintYoyakuRow.NNumberOfCopy13 = shtPrintYoyakuInput.GetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumn.NumberOfCopy13, _intCounter))

            Next

            '予約データの登録
            Call New ServiceGateway.ZaiMsPrintYoyakuInputBusinessLogicGW().SetData(Me.UserContext, PrintYoyakuInputResultData)

        Catch ex As Exception
            ' Errors from the write-back loop or from the gateway save are only reported. e.Cancel
            ' is never set, so the form closes anyway and unsaved edits are lost.
            UIUtil.ShowErrorMessage("画面終了中に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            ' The result data is disposed after both a successful save and a failed one, so
            ' nothing may use it after the form has closed.
            PrintYoyakuInputResultData.Dispose()
        End Try

    End Sub

#End Region

#Region "イベント"

    ''' <summary>
    ''' F2移動 上移動
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F2KeyDown() Handles uclBaseFunction.F2KeyDown

        Try
            ' Runs the same routine as the up-arrow button, so both entry points follow the same
            ' limit and range checks.
            ButtonUpOperation()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F2:上移動実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F3移動 下移動
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F3KeyDown() Handles uclBaseFunction.F3KeyDown

        Try
            ' Runs the same routine as the down-arrow button.
            ButtonDownOperation()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F3:下移動実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F6出力様式登録・訂正画面
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F6KeyDown() Handles uclBaseFunction.F6KeyDown

        Try
            Using _frmZaiFwPrintStyleInput As New Zai.Fw2.UI.frmZaiFw2PrintStyleInput
                ' Opens the output-style form modally with this form as owner. Using disposes it
                ' once the dialog returns.
                FormController.Instance.ShowDialog(_frmZaiFwPrintStyleInput, Me, Nothing)
            End Using

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F6:出力様式登録・訂正画面表示実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F10確認へ
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown

        Try
            ' Only moves focus to the confirm button; it does not confirm. The user must press the
            ' button, whose Click handler closes the form.
            btnBaseAffirmation.Focus()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F10:確認へ実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F12終了
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown

        Try
            ' Closing the form raises the Closing handler above, which writes back the sheet and
            ' saves.
            CloseMe()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12:終了実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF6明細前進
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF6KeyDown() Handles uclBaseFunction.SF6KeyDown

        Try
            ' True scrolls the sheet one page forward, and SF7 passes False to scroll back.
            shtPrintYoyakuInput.Controller.PageScroll(True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF6KeyDown時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF7明細後退
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF7KeyDown() Handles uclBaseFunction.SF7KeyDown

        Try
            shtPrintYoyakuInput.Controller.PageScroll(False)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF7KeyDown時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF9一括クリア
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF9KeyDown() Handles uclBaseFunction.SF9KeyDown

        Try
            ' The clear runs only when the user answers Yes to the confirmation message.
            If UIUtil.ShowMessage(UserContext, "Zai_Con_Clear", "", "", "", "", "", "") = DialogResult.Yes Then

                shtPrintYoyakuInput.Redraw = False
                ' The range starts at column 1 and runs through every row, so reservation type
                ' names in column 0 are kept. DataOnly clears values while leaving cell styles.
                ' Redraw is off around the call so the sheet repaints once.
                shtPrintYoyakuInput.Clear(New GrapeCity.Win.ElTabelle.Range(1, 0, shtPrintYoyakuInput.MaxColumns - 1, shtPrintYoyakuInput.MaxRows - 1, GrapeCity.Win.ElTabelle.RangeStyle.NoSetStyle), GrapeCity.Win.ElTabelle.DataTransferMode.DataOnly)
                shtPrintYoyakuInput.Redraw = True
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF9:一括クリア実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF12全終了
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown

        Try
            ' Closes every form known to FormController, not just this one.
            FormController.Instance.AllClose()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12:全終了実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' カーソル移動設定変更
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub optCursorIdoSettei0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optCursorIdoSettei0.CheckedChanged

        Try
            'シートのEnter移動方向を設定
            If optCursorIdoSettei0.Checked Then
                ' CheckedChanged fires both when this option is checked and when it is unchecked,
                ' so the Else branch covers the other option being chosen and sets downward Enter
                ' movement.
                shtPrintYoyakuInput.EnterMoveDirection = JalnorexSheetEx.Direction.RIGHT
            Else
                shtPrintYoyakuInput.EnterMoveDirection = JalnorexSheetEx.Direction.DOWN
            End If
            ' The repositioning is skipped for a one-row sheet, since it needs a second row to
            ' step away to and back from.
            If Not HasSystemKubunLimit AndAlso shtPrintYoyakuInput.MaxRows > 1 Then
                SetAfterLeavedPosition()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("カーソル移動設定変更実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' ボタン:上移動ボタンクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUp.Click

        Try
            ' Shares one routine with F2, so the mouse and the key give the same result.
            ButtonUpOperation()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("↑ボタン:上移動実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' ボタン:下移動ボタンクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDown.Click

        Try
            ' Shares one routine with F3.
            ButtonDownOperation()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("↓ボタン:下移動実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 確認ボタン
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnBaseAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBaseAffirmation.Click

        Try
            ' Closing here goes through the same save path in the Closing handler as F12.
            CloseMe()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタン実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' ボタン:上移動ボタンシフトエンター押下
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnUp_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnUp.KeyDown

        Try
            ' Shift+Enter on the up button sends the cursor to the stored last cell of the sheet,
            ' so the cursor wraps back into the sheet. ProcessDialogKey handles Shift+Tab the same
            ' way.
            If e.KeyData = (Keys.Shift Or Keys.Enter) Then
                shtPrintYoyakuInput.ActivePosition = m_EndCell
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("Shift+Enter実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "処理"

    ''' <summary>
    ''' ↑ボタン押下または、F2上移動キー押下時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ButtonUpOperation()

        'システム区分で制限があるなら処理終了
        If HasSystemKubunLimit Then
            ' With the system limit active, rows cannot be reordered and the cursor is left where
            ' it is.
            Exit Sub
        End If

        Dim _position, _upperPosition As Integer
        Dim _activePosition As GrapeCity.Win.ElTabelle.Position
        Dim _drPrintYoyaku As DataRow()
        Dim _drMotoPrintYoyaku As ZaiPrintYoyakuData.M_ZaiPrintYoyakuRow
        Dim _drSakiPrintYoyaku As ZaiPrintYoyakuData.M_ZaiPrintYoyakuRow
        Dim _sortNumber As Integer

        'カレントを取得
        _activePosition = shtPrintYoyakuInput.ActivePosition
        ' Only the row is used here; the column is read again later so the cursor stays in its
        ' column after the move.
        _position = _activePosition.Row
        _upperPosition = _position - 1

        ' The guard is checked before AddLine, so MaxRows here is still the original count. Rows
        ' at or above m_TopLimitRowIndex cannot move up, and any other case only repositions the
        ' cursor.
        If _position > m_TopLimitRowIndex AndAlso _position <= shtPrintYoyakuInput.MaxRows - 1 Then

            shtPrintYoyakuInput.Redraw = False

            ' The appended row acts as a temporary buffer for a three-copy swap. After AddLine,
            ' MaxRows - 1 points at this buffer row. Example: with 5 rows and the cursor on row 3,
            ' the buffer is row 5; then rows copy 3→5, 2→3 and 5→2, and row 5 is deleted, which
            ' leaves rows 2 and 3 swapped.
            shtPrintYoyakuInput.Controller.AddLine()

            '（一時的に）新規行に下段行をコピー
            shtPrintYoyakuInput.Controller.CopyLine(_position, shtPrintYoyakuInput.MaxRows - 1)
            '下段行に上段行をコピー
            shtPrintYoyakuInput.Controller.CopyLine(_upperPosition, _position)
            '上段行に（一時的に格納していた）元下段行をコピー
            shtPrintYoyakuInput.Controller.CopyLine(shtPrintYoyakuInput.MaxRows - 1, _upperPosition)
            '新規行削除
            shtPrintYoyakuInput.Controller.DeleteLine(shtPrintYoyakuInput.MaxRows - 1)
            '移動先の行へ遷移
            shtPrintYoyakuInput.ActivePosition = New GrapeCity.Win.ElTabelle.Position(shtPrintYoyakuInput.ActivePosition.Column, _upperPosition)

            '印刷予約データの行を入れ替え
            _drPrintYoyaku = PrintYoyakuData.M_ZaiPrintYoyaku.Select("", "SortNumber")
            ' The data rows are selected without a filter and indexed by sheet row, so this relies
            ' on the sheet rows matching all rows in SortNumber order.
            _drMotoPrintYoyaku = _drPrintYoyaku(_position)
            _drSakiPrintYoyaku = _drPrintYoyaku(_upperPosition)
            ' Swapping SortNumber values (not moving rows) reorders the data. Example: if row 2
            ' has 30 and row 3 has 40, they become 40 and 30, and the next Select by SortNumber
            ' returns them in the new sheet order.
            _sortNumber = _drMotoPrintYoyaku.SortNumber
            _drMotoPrintYoyaku.SortNumber = _drSakiPrintYoyaku.SortNumber
            _drSakiPrintYoyaku.SortNumber = _sortNumber

            ' Redraw is turned back on only on success; if an exception occurs between the two
            ' Redraw calls, the caller reports it and repainting stays off.
            shtPrintYoyakuInput.Redraw = True
        Else
            ' When the cursor is at the top limit, or outside the sheet's rows, nothing moves and
            ' the cursor is only repositioned.
            SetAfterLeavedPosition()
        End If
    End Sub

    ''' <summary>
    ''' ↓ボタン押下または、F3下移動キー押下時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ButtonDownOperation()

        'システム区分で制限があるなら処理終了
        If HasSystemKubunLimit Then
            ' The same system limit as the upward move blocks this direction too.
            Exit Sub
        End If

        Dim _position, _downPosition As Integer
        Dim _activePosition As GrapeCity.Win.ElTabelle.Position
        Dim _drPrintYoyaku As DataRow()
        Dim _drMotoPrintYoyaku As ZaiPrintYoyakuData.M_ZaiPrintYoyakuRow
        Dim _drSakiPrintYoyaku As ZaiPrintYoyakuData.M_ZaiPrintYoyakuRow
        Dim _sortNumber As Integer

        'カレントを取得
        _activePosition = shtPrintYoyakuInput.ActivePosition
        _position = _activePosition.Row
        _downPosition = _position + 1

        ' Unlike the upward move, the top-limit row itself may move down. The last row cannot,
        ' since it has no row below it to swap with.
        If _position >= m_TopLimitRowIndex AndAlso _position < shtPrintYoyakuInput.MaxRows - 1 Then

            shtPrintYoyakuInput.Redraw = False
            ' The same buffer-row swap as the upward move, with the current row and the row below
            ' exchanged: the current row goes to the buffer, the lower row copies up, and the
            ' buffer copies down.
            shtPrintYoyakuInput.Controller.AddLine()

            '（一時的に）新規行に上段行をコピー
            shtPrintYoyakuInput.Controller.CopyLine(_position, shtPrintYoyakuInput.MaxRows - 1)
            '上段行に下段行をコピー
            shtPrintYoyakuInput.Controller.CopyLine(_downPosition, _position)
            '下段行に（一時的に格納していた）元上段行をコピー
            shtPrintYoyakuInput.Controller.CopyLine(shtPrintYoyakuInput.MaxRows - 1, _downPosition)
            '新規行削除
            shtPrintYoyakuInput.Controller.DeleteLine(shtPrintYoyakuInput.MaxRows - 1)
            '移動先の行へ遷移
            shtPrintYoyakuInput.ActivePosition = New GrapeCity.Win.ElTabelle.Position(shtPrintYoyakuInput.ActivePosition.Column, _downPosition)

            '印刷予約データの行を入れ替え
            _drPrintYoyaku = PrintYoyakuData.M_ZaiPrintYoyaku.Select("", "SortNumber")
            ' The data rows are again indexed by sheet row in unfiltered SortNumber order, then
            ' their SortNumber values are swapped to match the sheet.
            _drMotoPrintYoyaku = _drPrintYoyaku(_position)
            _drSakiPrintYoyaku = _drPrintYoyaku(_downPosition)
            _sortNumber = _drMotoPrintYoyaku.SortNumber
            _drMotoPrintYoyaku.SortNumber = _drSakiPrintYoyaku.SortNumber
            _drSakiPrintYoyaku.SortNumber = _sortNumber

            shtPrintYoyakuInput.Redraw = True
        Else
            ' The bottom row, or a row above the top limit, cannot move down and only gets the
            ' cursor repositioning.
            SetAfterLeavedPosition()
        End If

    End Sub

    ''' <summary>
    ''' キープロセス（ダイアログ）
    ''' </summary>
    ''' <param name="keyData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean

        ' Tab or Enter on either cursor-direction option jumps straight into the top-left cell of
        ' the sheet. Returning True consumes the key so normal focus movement does not also
        ' happen.
        If Me.ActiveControl.Name = optCursorIdoSettei0.Name OrElse Me.ActiveControl.Name = optCursorIdoSettei1.Name Then
            If keyData = Keys.Tab OrElse keyData = Keys.Enter Then
                ' (0, 0) is column 0, row 0, the reservation type name of the first row.
                shtPrintYoyakuInput.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
                shtPrintYoyakuInput.Focus()
                Return True
            End If
        End If

        ' Shift+Tab from the up button moves back into the sheet at its stored last cell, not to
        ' the previous control in tab order.
        If Me.ActiveControl.Name = btnUp.Name AndAlso keyData = (Keys.Shift Or Keys.Tab) Then
            shtPrintYoyakuInput.ActivePosition = m_EndCell
            shtPrintYoyakuInput.Focus()
            Return True
        End If

        ' All other keys and controls keep the base form's dialog-key handling.
        Return MyBase.ProcessDialogKey(keyData)
    End Function

    ''' <summary>
    ''' シート外へ遷移 
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtPrintYoyakuInput_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtPrintYoyakuInput.Leave

        Try
            ' The cursor is repositioned on every exit from the sheet unless the system limit is
            ' active.
            If Not HasSystemKubunLimit Then
                SetAfterLeavedPosition()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("シート外へ遷移時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' シート終了位置移動処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetAfterLeavedPosition()

        Dim _rowValue As Integer
        Dim _position As GrapeCity.Win.ElTabelle.Position

        ' The original row is saved so the cursor can come back to it after the temporary jump.
        _position = shtPrintYoyakuInput.ActivePosition
        _rowValue = _position.Row

        ' Drawing is held off so the user does not see the cursor jump away and back.
        shtPrintYoyakuInput.Redraw = False

        ' The cursor steps to a row that always differs from the current one: the top-limit row,
        ' or the row above it when the cursor already sits on the limit. Example: with the limit
        ' at 1, row 4 steps to 1, and row 1 steps to 0. Because of this, the next assignment is
        ' always a real row change back to the original row.
        shtPrintYoyakuInput.ActivePosition = New GrapeCity.Win.ElTabelle.Position(shtPrintYoyakuInput.ActivePosition.Column, CInt(IIf(_rowValue = m_TopLimitRowIndex, _rowValue - 1, m_TopLimitRowIndex)))
        ' The cursor returns to the original row, keeping the current column, so the visible
        ' position is unchanged.
        shtPrintYoyakuInput.ActivePosition = New GrapeCity.Win.ElTabelle.Position(shtPrintYoyakuInput.ActivePosition.Column, _rowValue)

        ' Redraw is turned back on, so the sheet repaints once with the cursor in its final place.
        shtPrintYoyakuInput.Redraw = True

    End Sub

#End Region

End Class
