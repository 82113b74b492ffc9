' Handles events for the grid dgdKaikeiDataShosai on this partial form. Value changes in the code
' columns 2, 4, 6 and 8 fill in, restore or clear the neighbouring columns. Enter and Leave switch
' the F6–F8 and Shift+F8 function keys, the guide control and isSheetControl on and off together.
' Tab and Enter moves, wheel scrolling and the F2, F3 and F6 handlers move through the grid's
' multi-rows. GotFocus saves the text of columns 2 and 4 into guideDataType and guideNendoKbn.
' CellValueChanged writes that text back when a new code finds no name, so GotFocus has to run
' before the edit.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sp.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.BaseGrid

Partial Public Class frmZaiSpKaikeiDataShosaiInput
    Inherits frmZaiFwFormBase

#Region "定数定義 "

    '--- ファンクションキー表示 ---

#End Region

#Region "プライベート変数定義 "

#End Region

#Region "基本コントロールの宣言 "

    'JalnorexTextEditorクラス
    'JalnorexMultiRowSheetExクラス

#End Region

#Region "[抽出指示詳細一覧シート]Event "

#Region "CellValueChanged "

    ''' <summary>
    ''' CellValueChanged処理
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub dgdKaikeiDataShosai_CellValueChanged(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.MCellValueChangedEventArgs) Handles dgdKaikeiDataShosai.CellValueChanged

        Try

            Dim cellVal As Object                                       '変更されたセル値
            Dim strKubunName As String                                  '区分略名 
            Dim strCodeKbn As String                                    'コード区分 
            Dim rowCellVal12 As String                                  '現在行の科目の値
            Dim rowCellVal14 As String                                  '現在行の補助科目の値
            Dim rowCellVal16 As String                                  '現在行の内訳科目の値
            Dim txtNaiyoCode As String                                  '選択されたセルの内容
            Dim selectedRow() As DataRow                                '科目ガイド用データソースInit
            Dim rowCellVal11 As Integer                                 '現在行のデータ種類の値


            ' The value is read at the event's sub-row, but every write below goes to sub-row 0 of
            ' the same multi-row.
            cellVal = dgdKaikeiDataShosai(e.Position.MRow, e.Position.Column, e.Position.Row).Value
            rowCellVal14 = String.Empty
            rowCellVal12 = String.Empty
            rowCellVal16 = String.Empty
            strKubunName = String.Empty
            strCodeKbn = String.Empty
            txtNaiyoCode = String.Empty

            ' Only the code columns 2, 4, 6 and 8 are handled. A change in any other column,
            ' including a name column written by this handler, falls through with no action.
            Select Case e.Position.Column
                Case 2
                    ' An empty or non-positive code goes to the Else branch. A value that cannot
                    ' convert to Integer throws here and ends up in the Catch at the bottom, which
                    ' only shows a message.
                    If Not IsNothing(cellVal) AndAlso 0 < CType(cellVal, Integer) Then
                        ' 科目が未入力の場合、自動入力を行なわない
                        rowCellVal12 = dgdKaikeiDataShosai(e.Position.MRow, 3, 0).Text
                        ' 名称区分よりデータ種類の対象区分コード内容を設定
                        Select Case CInt(codeKubunSettei.DataKbn)
                            ' DataKbn picks the code kubun that the lookup uses. For a DataKbn
                            ' outside 0–3, strCodeKbn stays empty and GetKubunName receives an
                            ' empty kubun.
                            Case 0
                                strCodeKbn = CStr(73)
                            Case 1
                                strCodeKbn = CStr(74)
                            Case 2
                                strCodeKbn = CStr(75)
                            Case 3
                                strCodeKbn = CStr(76)
                        End Select
                        ' ○小科目自動入力
                        strKubunName = GetKubunName(strCodeKbn, String.Format("{0:00}", cellVal))
                        ' The code was formatted to two digits for the lookup, so 5 is looked up
                        ' as "05". An empty result means the code has no name for this kubun.
                        If strKubunName.Equals(String.Empty) Then
                            ' rowCellVal12 was read from column 3 before anything was written. If
                            ' the row had no name yet, the unknown code is cleared. Otherwise the
                            ' code text saved in GotFocus is put back, so the earlier valid pair
                            ' is kept.
                            If rowCellVal12.Equals(String.Empty) Then
                                dgdKaikeiDataShosai(e.Position.MRow, 2, 0).Value = Nothing
                            Else
                                dgdKaikeiDataShosai(e.Position.MRow, 2, 0).Value = guideDataType
                            End If
                        Else
                            dgdKaikeiDataShosai(e.Position.MRow, 3, 0).Value = strKubunName
                        End If
                    Else
                        ' Columns 3 to 9 all depend on column 2. Clearing column 2 or entering a
                        ' non-positive value there therefore empties the whole rest of the row.
                        dgdKaikeiDataShosai(e.Position.MRow, 3, 0).Value = Nothing
                        dgdKaikeiDataShosai(e.Position.MRow, 4, 0).Value = Nothing
                        dgdKaikeiDataShosai(e.Position.MRow, 5, 0).Value = Nothing
                        dgdKaikeiDataShosai(e.Position.MRow, 6, 0).Value = Nothing
                        dgdKaikeiDataShosai(e.Position.MRow, 7, 0).Value = Nothing
                        dgdKaikeiDataShosai(e.Position.MRow, 8, 0).Value = Nothing
                        dgdKaikeiDataShosai(e.Position.MRow, 9, 0).Value = Nothing
                    End If
                    ' 指定行のセル設定処理
                    SetCellAttribute(e.Position.MRow)
                Case 4
                    If Not IsNothing(cellVal) AndAlso 0 < CType(cellVal, Integer) Then
                        ' 補助科目が未入力の場合、自動入力を行なわない
                        rowCellVal14 = dgdKaikeiDataShosai(e.Position.MRow, 5, 0).Text
                        ' The row's data type in column 2 is needed because for DataKbn 0 and 1 it
                        ' changes which kubun column 4 is looked up in.
                        rowCellVal11 = NInt(dgdKaikeiDataShosai(e.Position.MRow, 2, e.Position.Row).Value)
                        ' データ種類より補助科目の対象区分コード内容を設定
                        Select Case CInt(codeKubunSettei.DataKbn)
                            Case 0
                                ' Data types 9, 10 and 11 use a different kubun from every other
                                ' type. For example, DataKbn 0 with data type 10 uses 82, and with
                                ' data type 3 it uses 79. DataKbn 2 and 3 ignore the data type.
                                Select Case rowCellVal11
                                    Case 9, 10, 11
                                        strCodeKbn = CStr(82)
                                    Case Else
                                        strCodeKbn = CStr(79)
                                End Select
                            Case 1
                                Select Case rowCellVal11
                                    Case 9, 10, 11
                                        strCodeKbn = CStr(82)
                                    Case Else
                                        strCodeKbn = CStr(80)
                                End Select
                            Case 2
                                strCodeKbn = CStr(79)
                            Case 3
                                strCodeKbn = CStr(81)
                        End Select
                        ' ○補助科目自動入力
                        strKubunName = GetKubunName(strCodeKbn, String.Format("{0:0}", cellVal))
                        ' 補助科目が未入力の場合、自動入力を行なわない
                        If strKubunName.Equals(String.Empty) Then
                            ' Unlike the other code columns, this lookup uses the "{0:0}" format,
                            ' so 5 is looked up as "5", not "05". As in column 2, a failed lookup
                            ' either clears the code or puts back guideNendoKbn, depending on
                            ' whether column 5 already held a name.
                            If rowCellVal14.Equals(String.Empty) Then
                                dgdKaikeiDataShosai(e.Position.MRow, 4, 0).Value = Nothing
                            Else
                                dgdKaikeiDataShosai(e.Position.MRow, 4, 0).Value = guideNendoKbn
                            End If
                        Else
                            dgdKaikeiDataShosai(e.Position.MRow, 5, 0).Value = strKubunName
                        End If
                    Else
                        ' Only column 5 is cleared here. Columns 6 to 9 keep their values, and
                        ' SetCellAttribute is not called for this column.
                        dgdKaikeiDataShosai(e.Position.MRow, 5, 0).Value = Nothing
                    End If
                ' The column 6 code is checked against the guide datasets directly rather than
                ' through GetKubunName. The data type in column 2 picks which dataset table is
                ' searched.
                Case 6                                                              ' 内訳科目を処理
                    If Not IsNothing(cellVal) AndAlso 0 < CType(cellVal, Integer) Then
                        ' 補助科目が未入力の場合、自動入力を行なわない
                        rowCellVal16 = dgdKaikeiDataShosai(e.Position.MRow, 7, 0).Text
                        rowCellVal11 = NInt(dgdKaikeiDataShosai(e.Position.MRow, 2, e.Position.Row).Value)
                        ' データ種類より内訳科目の対象区分コード内容を取得
                        Select Case rowCellVal11
                            ' These data types search table 0 of guideTsukisuDs(0). Every other
                            ' data type, listed or Case Else, searches guideTsukisuDs(1). The
                            ' filter compares the Code column with the entered number, so 12
                            ' becomes "Code = 12".
                            Case 3, 5, 7, 13, 15
                                ' 預証枠の地方債残高(13)、流動負債１(15)の処理を追加
                                ' 小科目名で検索
                                selectedRow = guideTsukisuDs(0).Tables(0).Select(String.Concat("Code = ", cellVal))
                            Case 4, 6, 8, 10, 11, 12, 14
                                ' 年度内償還金・積立金等現在高(12)の処理を追加
                                ' 小科目名で検索
                                selectedRow = guideTsukisuDs(1).Tables(0).Select(String.Concat("Code = ", cellVal))
                            Case Else
                                ' 内訳科目タイプ1／内訳科目タイプ2／ZAI_SP_BB_KAMOKUテーブル定義に含まれない
                                ' 小科目名で検索
                                selectedRow = guideTsukisuDs(1).Tables(0).Select(String.Concat("Code = ", cellVal))
                        End Select
                        ' If the code is not in the chosen guide table, the row is matched by its
                        ' existing column 7 name in guideTsukisuDs(0). rowCellVal16 was read
                        ' before any change, so it still holds the earlier name.
                        If selectedRow Is Nothing OrElse selectedRow.Length = 0 Then
                            ' 内訳科目ガイドにレコードが取得できなかった場合は、テーブル定義に定義されている
                            ' 内訳科目タイプ1テーブルを検索
                            selectedRow = guideTsukisuDs(0).Tables(0).Select(String.Format("Name = '{0}'", rowCellVal16))
                            ' When neither search matches, the code is cleared but column 7 is
                            ' left as it was.
                            If selectedRow Is Nothing OrElse selectedRow.Length = 0 Then
                                ' 内訳科目タイプ1テーブルから取得できなかった場合、内訳科目をクリア
                                dgdKaikeiDataShosai(e.Position.MRow, 6, 0).Value = Nothing
                            Else
                                ' The first field of the row found by name is written back as the
                                ' code text. This restores a code that fits the name already
                                ' shown.
                                dgdKaikeiDataShosai(e.Position.MRow, 6, 0).Text = NStr(selectedRow(0)(0))
                            End If
                        Else
                            ' ○内訳科目コード自動入力  
                            dgdKaikeiDataShosai(e.Position.MRow, 7, 0).Value = GetKubunName(CStr(77), String.Format("{0:00}", cellVal))
                            ' ○対応項目自動入力
                            ' 内訳科目の区分が歳出以外の場合  
                            If CType(cellVal, Integer) <> 1 Then
                                ' This is reached only when the new code is found and is not 1.
                                ' Columns 8 and 9 are kept only for code 1, so changing from 1 to
                                ' 2, for example, discards the corresponding item and its name.
                                dgdKaikeiDataShosai(e.Position.MRow, 8, 0).Value = Nothing
                                dgdKaikeiDataShosai(e.Position.MRow, 9, 0).Value = Nothing
                            End If
                        End If
                    Else
                        ' 内訳科目が未入力の場合、自動入力を行なわない
                        dgdKaikeiDataShosai(e.Position.MRow, 7, 0).Value = Nothing
                    End If
                    ' 指定行のセル設定処理
                    SetCellAttribute(e.Position.MRow)
                ' Column 8 works like the other code columns: a positive code fills column 9
                ' through GetKubunName with two-digit formatting, and anything else clears column
                ' 9. No restore from a saved value takes place.
                Case 8
                    If Not IsNothing(cellVal) AndAlso 0 < CType(cellVal, Integer) Then
                        ' 対応項目が未入力の場合、自動入力を行なわない
                        ' ○対応項目コード自動入力
                        dgdKaikeiDataShosai(e.Position.MRow, 9, 0).Value = GetKubunName(CStr(78), String.Format("{0:00}", cellVal))
                    Else
                        dgdKaikeiDataShosai(e.Position.MRow, 9, 0).Value = Nothing
                    End If
            End Select

        Catch ex As Exception

            ' Errors from any column are only shown to the user. Cell writes made before the
            ' exception stay in place.
            Call UIUtil.ShowErrorMessage("[抽出指示詳細一覧シート]のCellValueChanged処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

#End Region

#Region "Enter "

    ''' <summary>
    ''' Enter処理
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub dgdKaikeiDataShosai_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgdKaikeiDataShosai.Enter

        ' Enter turns on everything that Leave turns off, and the two must stay paired.
        ' isSheetControl is set before the guide control is shown.
        Try

            ' シート選択中は行の背景色を白色にする
            dgdKaikeiDataShosai.KeepHighlighted = True
            ' ファンクションキーの表示
            uclBaseFunction.F6KeyText = F6KeyText
            ' F6 on this form jumps to the first empty row, as handled in
            ' uclBaseFunction_F6KeyDown below. F7, F8 and Shift+F8 are only enabled here.
            uclBaseFunction.F6Enabled = True
            uclBaseFunction.F7KeyText = F7KeyText
            uclBaseFunction.F7Enabled = True
            uclBaseFunction.F8KeyText = F8KeyText
            uclBaseFunction.F8Enabled = True
            uclBaseFunction.SF8KeyText = SF8KeyText
            uclBaseFunction.SF8Enabled = True
            ' シート選択中
            isSheetControl = True
            'ガイドコントロールの表示
            DisplayGuideContorol()

            ' IME is disabled only on the code columns and only for the cell that is active when
            ' focus enters the grid. Cells reached later keep their own setting.
            Select Case dgdKaikeiDataShosai.ActivePosition.Column
                Case 2, 4, 6, 8
                    dgdKaikeiDataShosai.ActiveCell.ImeMode = Windows.Forms.ImeMode.Disable
            End Select

        Catch ex As Exception

            Call UIUtil.ShowErrorMessage("[抽出指示詳細一覧シート]のEnter処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

#End Region

#Region "Leave "

    ''' <summary>
    ''' Leave処理
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub dgdKaikeiDataShosai_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgdKaikeiDataShosai.Leave

        ' The guide control is removed first with False, whereas KeyDown removes it with True. The
        ' function keys are then emptied and disabled so that they do not act while focus is
        ' outside the grid.
        Try

            ' シート非選択時は行の背景色を青色にする
            dgdKaikeiDataShosai.KeepHighlighted = False
            ' シート非選択中
            Call DeleteGuideContorol(False)
            ' ファンクションキーの非表示
            uclBaseFunction.F6KeyText = String.Empty
            uclBaseFunction.F6Enabled = False
            uclBaseFunction.F7KeyText = String.Empty
            uclBaseFunction.F7Enabled = False
            uclBaseFunction.F8KeyText = String.Empty
            uclBaseFunction.F8Enabled = False
            uclBaseFunction.SF8KeyText = String.Empty
            uclBaseFunction.SF8Enabled = False
            ' シートからボタンエリアに遷移
            isSheetControl = False

        Catch ex As Exception

            Call UIUtil.ShowErrorMessage("[抽出指示詳細一覧シート]のLeave処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

#End Region

#Region "KeyPress "

    ''' <summary>
    ''' KeyPress処理
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub dgdKaikeiDataShosai_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dgdKaikeiDataShosai.KeyPress

        Try

            Dim customColumnIndex As Integer                            ' カスタム列の列インデックス
            Dim customRowIndex As Integer                               ' カスタム行の行インデックス

            customColumnIndex = dgdKaikeiDataShosai.ActivePosition.Column
            customRowIndex = dgdKaikeiDataShosai.ActivePosition.MRow

            ' This runs only when the caret sits on the last multi-row while the affirmation
            ' button already has focus. It sends focus back into the grid at the next code column,
            ' if that column is enabled.
            If customRowIndex = dgdKaikeiDataShosai.MaxMRows - 1 AndAlso btnBaseAffirmation.Focused = True Then

                Select Case customColumnIndex
                    ' From column 2 the move goes to column 4, and from column 6 to column 8. A
                    ' disabled target leaves focus on the button.
                    Case 2
                        If dgdKaikeiDataShosai(customRowIndex, 4, 0).Enabled Then
                            dgdKaikeiDataShosai.ActivePosition = New MPosition(dgdKaikeiDataShosai.ActivePosition.MRow, 4, 0)
                            dgdKaikeiDataShosai.Focus()
                        End If
                    Case 6
                        If dgdKaikeiDataShosai(customRowIndex, 8, 0).Enabled Then
                            dgdKaikeiDataShosai.ActivePosition = New MPosition(dgdKaikeiDataShosai.ActivePosition.MRow, 8, 0)
                            dgdKaikeiDataShosai.Focus()
                        End If
                End Select

            End If

        Catch ex As Exception

            Call UIUtil.ShowErrorMessage("[抽出指示詳細一覧シート]のKeyPress処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

#End Region

#Region "KeyDown "

    ''' <summary>
    ''' KeyDown処理
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub dgdKaikeiDataShosai_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgdKaikeiDataShosai.KeyDown

        ' Tab and Enter are fully taken over: e.Handled stops the grid's own move, and the guide
        ' control is removed before any cell changes.
        Try

            'Tab・Enterキーの場合、セルの移動を制御する。
            If e.KeyCode = Keys.Tab OrElse e.KeyCode = Keys.Enter Then

                DeleteGuideContorol(True)
                Dim customColumnIndex As Integer = dgdKaikeiDataShosai.ActivePosition.Column
                Dim customRowIndex As Integer = dgdKaikeiDataShosai.ActivePosition.MRow
                e.Handled = True

                If e.Shift = False Then

                    ' Only the last multi-row can move focus out of the grid going forward. On
                    ' every other row, Tab or Enter just goes to the next column.
                    If customRowIndex = dgdKaikeiDataShosai.MaxMRows - 1 Then

                        ' Columns 2 and 6 stay in the grid only if the next code column, 4 or 8,
                        ' is enabled. For example, on the last row at column 6 with column 8
                        ' disabled, the cell returns to the first column and focus moves to the
                        ' next control. Column 8 always leaves the grid.
                        Select Case customColumnIndex
                            Case 2
                                If dgdKaikeiDataShosai(customRowIndex, 4, 0).Enabled Then
                                    dgdKaikeiDataShosai.KeyAction(MKeyAction.NextColumn)
                                Else
                                    Call dgdKaikeiDataShosai.KeyAction(MKeyAction.FirstColumn)
                                    Call SelectNextControl(Me.ActiveControl, True, True, True, True)
                                End If
                            Case 6
                                If dgdKaikeiDataShosai(customRowIndex, 8, 0).Enabled Then
                                    dgdKaikeiDataShosai.KeyAction(MKeyAction.NextColumn)
                                Else
                                    Call dgdKaikeiDataShosai.KeyAction(MKeyAction.FirstColumn)
                                    Call SelectNextControl(Me.ActiveControl, True, True, True, True)
                                End If
                            Case 8
                                Call dgdKaikeiDataShosai.KeyAction(MKeyAction.FirstColumn)
                                Call SelectNextControl(Me.ActiveControl, True, True, True, True)
                            Case Else
                                dgdKaikeiDataShosai.KeyAction(MKeyAction.NextColumn)
                        End Select

                    Else
                        dgdKaikeiDataShosai.KeyAction(MKeyAction.NextColumn)
                    End If

                Else '' Shift

                    ' With Shift, only the first column of the first multi-row leaves the grid,
                    ' moving back to txtFileNameShitei. Anywhere else the cell moves to the
                    ' previous column.
                    If customRowIndex = 0 AndAlso customColumnIndex = 0 Then
                        Call dgdKaikeiDataShosai.KeyAction(MKeyAction.FirstColumn)
                        txtFileNameShitei.Focus()
                    Else
                        Call dgdKaikeiDataShosai.KeyAction(MKeyAction.PreColumn)
                    End If

                End If

            End If

        Catch ex As Exception

            Call UIUtil.ShowErrorMessage("[抽出指示詳細一覧シート]のKeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

#End Region

#Region "MouseWheel "

    ''' <summary>
    ''' MouseWeel処理
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub dgdKaikeiDataShosai_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgdKaikeiDataShosai.MouseWheel

        Try

            ' Each wheel event scrolls exactly one multi-row, whatever the size of Delta. A
            ' negative Delta moves TopLeft down, stopping when it reaches the last multi-row. For
            ' example, TopLeft 3 with Delta -120 becomes 4.
            If e.Delta < 0 Then
                If Not dgdKaikeiDataShosai.TopLeft.MRow = dgdKaikeiDataShosai.MaxMRows - 1 Then
                    dgdKaikeiDataShosai.TopLeft = New MPosition(dgdKaikeiDataShosai.TopLeft.MRow + 1, dgdKaikeiDataShosai.TopLeft.Column, 0)
                End If
            Else
                ' A positive or zero Delta scrolls up one multi-row and stops at the first
                ' multi-row.
                If Not dgdKaikeiDataShosai.TopLeft.MRow = 0 Then
                    dgdKaikeiDataShosai.TopLeft = New MPosition(dgdKaikeiDataShosai.TopLeft.MRow - 1, dgdKaikeiDataShosai.TopLeft.Column, 0)
                End If
            End If

        Catch ex As Exception

            Call UIUtil.ShowErrorMessage("マウスホイールのスクロール処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

#End Region

#Region "GotFocus"

    ''' <summary>
    ''' GotFocus処理
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub dgdKaikeiDataShosai_GotFocus(sender As Object, e As System.EventArgs) Handles dgdKaikeiDataShosai.GotFocus

        ' Unlike the other handlers, this one has no exception handler. It saves the current text
        ' of column 2 or 4 before editing, so that CellValueChanged can put it back when a new
        ' code has no name.
        Dim rowIndex As Integer = dgdKaikeiDataShosai.ActivePosition.MRow
        Dim columnIndex As Integer = dgdKaikeiDataShosai.ActivePosition.Column

        ' 入力前の値を保持する
        Select Case columnIndex
            Case 2
                guideDataType = dgdKaikeiDataShosai(rowIndex, 2, 0).Text
            Case 4
                guideNendoKbn = dgdKaikeiDataShosai(rowIndex, 4, 0).Text
        End Select

    End Sub

#End Region

#End Region

#Region "ユーザーコントロール[JalnorexFunctionControl]Event "

#Region "F2キー(上移動)が押された場合の処理 "

    ''' <summary>
    ''' F2キー(上移動)が押された時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F2KeyDown() Handles uclBaseFunction.F2KeyDown

        Try

            ' The grid takes focus first so that the multi-row move acts on it even when F2 is
            ' pressed elsewhere on the form. F3 below does the same and passes 2 instead of 1.
            If dgdKaikeiDataShosai.Focused = False Then
                dgdKaikeiDataShosai.Focus()
            End If
            MoveMRow(1)

        Catch ex As Exception

            Call UIUtil.ShowErrorMessage("F2キー(上移動)が押された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

#End Region

#Region "F3キー(下移動)が押された場合の処理 "

    ''' <summary>
    ''' F3キー(下移動)が押された時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F3KeyDown() Handles uclBaseFunction.F3KeyDown

        Try

            If dgdKaikeiDataShosai.Focused = False Then
                dgdKaikeiDataShosai.Focus()
            End If
            MoveMRow(2)

        Catch ex As Exception

            Call UIUtil.ShowErrorMessage("F3キー(下移動)が押された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

#End Region

#Region "F6キー(行追加)が押された場合の処理 "

    ''' <summary>
    ''' F6キー(行追加)が押された時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F6KeyDown() Handles uclBaseFunction.F6KeyDown

        Try

            ' The search runs top-down and stops at the first row whose columns 0, 1, 2, 4, 6 and
            ' 8 are all empty, then puts the caret in its column 0. Name columns 3, 5, 7 and 9 are
            ' not checked because they are filled from the codes. If no row is empty, nothing
            ' changes.
            For i As Integer = 0 To dgdKaikeiDataShosai.MaxMRows - 1
                If String.Empty.Equals(dgdKaikeiDataShosai(i, 0, 0).Text) AndAlso
                   String.Empty.Equals(dgdKaikeiDataShosai(i, 1, 0).Text) AndAlso
                   String.Empty.Equals(dgdKaikeiDataShosai(i, 2, 0).Text) AndAlso
                   String.Empty.Equals(dgdKaikeiDataShosai(i, 4, 0).Text) AndAlso
                   String.Empty.Equals(dgdKaikeiDataShosai(i, 6, 0).Text) AndAlso
                   String.Empty.Equals(dgdKaikeiDataShosai(i, 8, 0).Text) Then
                    dgdKaikeiDataShosai.ActivePosition = New MPosition(i, 0, 0)
                    Exit Sub
                End If
            Next i

        Catch ex As Exception

            Call UIUtil.ShowErrorMessage("F6キー(行追加)が押された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

#End Region

#End Region

End Class
