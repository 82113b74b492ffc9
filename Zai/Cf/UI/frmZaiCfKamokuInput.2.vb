' Handles the load, close, function-key and mouse-wheel events of a screen that pairs a tree of CF
' items (treBase) with a grid of account rows (shtKamokuList). Load fetches four data sets through
' ZaiCfKamokuInputLogicGW, keeps row 0's editors and colours as copy templates, then builds lists,
' node and control info and fills the grid. Closing and the F6, F7 and F9 handlers follow one
' order: commit the grid edit with StopEdit, call SetActiveNameColumn and SetSheetHojoKamoku, run
' ErrorCheck, then CheckActiveRowCheck, then CFErrerCheck, and only then insert, save or open
' output. The shift keys page whichever guide is shown, or the grid. errorFlg, the komoku*Flg
' flags and shtKamokuList.Redraw are shared state that these handlers raise and lower around their
' steps.
Option Strict On
Option Explicit On
Option Infer Off

Imports Infragistics.Win.UltraWinTree
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Cf.Data.ZaiCFBunruiColumn
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Cf.Data
Imports Jalnorex.Ixvorio.Zai.Cf.UI.ServiceGateway
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors
Imports GrapeCity.Win.ElTabelle.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI

'************************************************************************************************
'* クラス名        : 画面クラス
'* クラス日本語名  : frmZaiCfKamokuInput 
'*
'************************************************************************************************
Partial Public Class frmZaiCfKamokuInput
    Inherits frmZaiFwTreeFormBase

#Region " プロパティ "


    ''' <summary>
    ''' Declared WithEvents, so any handler with a Handles furigana clause is attached as soon as
    ''' Load assigns the new instance.
    ''' </summary>
    Private WithEvents furigana As GrapeCity.Win.ElTabelle.ImeHandler

#End Region

#Region "イベント処理"

    ''' <summary>
    ''' The order matters: the data sets are fetched and row 0's editors and colours are read before
    ''' SetMidashiMeisaiString, comboBoxListCreate, SetNode, SetControllInfo and SetGridData run.
    ''' The guides are initialised only after the grid holds data. Any exception skips the remaining
    ''' steps and goes to the Catch.
    ''' </summary>
    Private Sub frmZaiCfKamokuInput_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try

            ' Raised before anything is populated and cleared once every step below has run,
            ' or when a step fails.
            nodeEventStopFlg = True
            ' The IME handler is created before the grid is configured, and so before any grid
            ' data is set.
            furigana = New GrapeCity.Win.ElTabelle.ImeHandler

            '初期表示時の画面描画を停止
            shtKamokuList.Redraw = False

            'グリッド操作制御情報設定
            shtKamokuList.Controller.IsFocusMoveOnEnter = False
            ' Enter and Tab are set not to move the grid's cursor, which leaves those keys to the
            ' form's own handling.
            shtKamokuList.Controller.IsMoveOnTab = False

            '画面に使用するデータを取得
            Dim logic As New ZaiCfKamokuInputLogicGW()

            ' Each fetch passes UserContext, and its result goes into a field of the class rather
            ' than a local variable, so the later Set* steps and the event handlers share it.
            cfKamokuData = logic.GetCFKamoku(UserContext)

            'CF表科目印字設定 本文項目，CF表科目印字設定 小計項目を取得
            cfKamokuInyoSetteiInfoData = logic.GetCFKamokuInyoSetteiInfo(UserContext)

            '最大明細連番を取得
            cfKamokuInyoSetteiInfoMaxRenbanData = logic.GetCFKamokuInyoSettei(UserContext)

            ' Division-name data is loaded here with the other data sets, before
            ' comboBoxListCreate runs.
            kbnNameInfoData = logic.GetKbnNameInfo(UserContext)

            'コピー操作用のセルスタイルを作成
            copyShikibetuComboBox = CType(shtKamokuList(0, 0).Editor, ComboBoxEditor)
            ' Columns 0 to 6 of row 0 give, in order, the type combo, account code, account name,
            ' auxiliary code, auxiliary name, add/subtract combo and print combo editors. CType
            ' throws if a cell holds another editor type, and the Catch then reports a load error.
            copyKamokuCodeEditor = CType(shtKamokuList(1, 0).Editor, TextEditor)
            copyKamokuNameEditor = CType(shtKamokuList(2, 0).Editor, TextEditor)
            copyHojoCodeEditor = CType(shtKamokuList(3, 0).Editor, TextEditor)
            copyHojoNameEditor = CType(shtKamokuList(4, 0).Editor, TextEditor)
            copyKagenComboBox = CType(shtKamokuList(5, 0).Editor, ComboBoxEditor)
            copyInyoComboBox = CType(shtKamokuList(6, 0).Editor, ComboBoxEditor)
            '印区分コンボボックス削除時に空にする文字列を設定
            copyInyoComboBoxClear = New GrapeCity.Win.ElTabelle.Editors.ComboBoxEditor
            ' A combo editor whose only item is an empty string, kept so the print column can show
            ' a blank choice.
            copyInyoComboBoxClear.Items.Add("")
            ' The name and auxiliary-name background colours are saved here so a cell's colour can
            ' be set back after it is changed.
            copyKamokuNameColor = shtKamokuList(2, 0).BackColor
            copyHojoNameColor = shtKamokuList(4, 0).BackColor

            ' The form's row height is kept here along with the other copy templates.
            copyRowHeight = Me.RowHeight

            '見出し明細，見出し印字連番を設定
            SetMidashiMeisaiString()

            '使用コンボボックスのリストを作成
            comboBoxListCreate()

            'ノード情報記憶
            SetNode()
            'コントロール情報記憶
            SetControllInfo()
            'グリッドにデータ設定
            SetGridData()

            'ガイドインスタンスの初期化
            'まずは合計ガイドの初期化を行う。
            guiGokeiGuide.InitializeGuide()

            ' The remaining guides are initialised after the total guide. SF2 and SF3 check the
            ' guides in a different order: the account guide first.
            guiHojoGuide.InitializeGuide()

            guiKamokuGuide.InitializeGuide()

            guiChoseiInputGuide.InitializeGuide()

            guiChoseiKamokuGuide.InitializeGuide()

            ' Runs while Redraw is still off, so the screen is first drawn with the function keys
            ' already set.
            SetEnableFalseFunction()

            '初期表示時の画面描画を設定

            shtKamokuList.Redraw = True

            nodeEventStopFlg = False
        Catch ex As Exception
            ' The load error is reported, and drawing and node events are turned back on. The form
            ' then opens with whatever steps completed before the failure.
            UIUtil.ShowErrorMessage("画面をロードするときにエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            shtKamokuList.Redraw = True
            nodeEventStopFlg = False
        End Try
    End Sub

    '************************************************************************************************
    '* メソッド名     : 画面終了イベント
    '* 
    '* 構文           : Private Sub frmZaiCfKamokuInput_Closing()
    '*
    '* 機能           : 画面終了時処理
    '*
    '* 返り値         : 無し
    '*
    '* 機能説明       : 
    '*
    '************************************************************************************************
    Private Sub frmZaiCfKamokuInput_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Any path that sets e.Cancel keeps the form open with its data. A path that exits without
        ' setting it lets the close go ahead.
        Try

            'Xボタン対応
            If validatingErrorFlg Then
                ' When validatingErrorFlg is set, the form closes without any checks and without
                ' saving.
                Exit Sub
            End If

            ' The first StopEdit commits the value being typed into a cell, so SetActiveNameColumn
            ' and SetSheetHojoKamoku work on the committed values.
            shtKamokuList.KeyAction(KeyAction.StopEdit)

            SetActiveNameColumn()
            SetSheetHojoKamoku()
            '他で日付関連項目を変更した場合、
            '先にそのイベントが実行されるのでEditModeに入る時が有り、
            ' エラーは発生するが、カーソルが引き戻されないで抜けてしまう不具合の対応

            shtKamokuList.KeyAction(KeyAction.StopEdit)

            '科目コードの前ゼロ処理
            txtCashFlowKamokuCode.Text = CheckZeroCode(txtCashFlowKamokuCode.Text)

            ' Receives a message code from CFErrerCheck. An empty string means no error.
            Dim sResult As String
            '関連チェック制御処理
            Dim errFlg As Boolean = ErrorCheck()
            ' CheckActiveRowCheck runs only when ErrorCheck passed, so at most one of the two
            ' reports an error per close attempt.
            If Not errFlg Then
                errFlg = CheckActiveRowCheck()
            End If

            ' On a grid error, the edit is stopped, focus returns to the grid, errorFlg is raised
            ' and the close is cancelled.
            If errFlg Then
                shtKamokuList.KeyAction(KeyAction.StopEdit)
                shtKamokuList.Select()
                errorFlg = True
                e.Cancel = True
                '終了せずデータを残す→先にエラー解除、行ポジション設定を行っているのでここでは処理無し
                Exit Sub
            End If

            ' The message code from CFErrerCheck is shown as-is, and the code textbox is marked as
            ' the field in error.
            sResult = CFErrerCheck(False)
            If sResult.Equals(String.Empty) = False Then
                UIUtil.ShowMessage(UserContext, sResult, "", "", "", "", "", "")
                txtCashFlowKamokuCode.SetError()
                e.Cancel = True
                Exit Sub
            End If

            'フォーム非表示始めから描画が必要←改行などのデータが残ってしまう
            shtKamokuList.Redraw = False

            ' When the save returns False the form stays open. Redraw is restored on both the
            ' failure path and the success path.
            If Not cfDataSave() Then
                shtKamokuList.Redraw = True
                e.Cancel = True
                Exit Sub
            End If
            shtKamokuList.Redraw = True
        Catch ex As Exception
            ' An exception here does not set e.Cancel, so the form still closes after the message.
            UIUtil.ShowErrorMessage("画面終了処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    '************************************************************************************************
    '* メソッド名     : マウスホイールイベント   
    '* 
    '* 構文           : Private Sub shtKamokuList_MouseWheel(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles shtKamokuList.MouseWheel
    '*
    '* 機能           : マウスホイールされた時に発生するイベント
    '*
    '* 返り値         : 無し
    '*
    '* 機能説明       : 
    '*
    '************************************************************************************************
    Private Sub shtKamokuList_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles shtKamokuList.MouseWheel
        ' Each wheel event moves the top row by exactly one, whatever the size of Delta. For
        ' example, with TopLeft.Row 5 and Delta -120 the top row becomes 6, and with Delta +120 it
        ' becomes 4. A Delta of 0 takes the upward branch.
        Try
            Dim pos As Position
            Dim nextPos As Position
            If e.Delta < 0 Then
                pos = shtKamokuList.TopLeft
                ' Scrolling down stops once the top row is the last row (MaxRows - 1).
                If pos.Row = shtKamokuList.MaxRows - 1 Then
                    Exit Sub
                End If

                nextPos = New Position(shtKamokuList.TopLeft.Column, shtKamokuList.TopLeft.Row + 1)
                shtKamokuList.TopLeft = nextPos
            Else
                nextPos = shtKamokuList.TopLeft
                ' Scrolling up stops at row 0.
                If nextPos.Row = 0 Then
                    Exit Sub
                End If

                pos = New Position(shtKamokuList.TopLeft.Column, shtKamokuList.TopLeft.Row - 1)
                shtKamokuList.TopLeft = pos
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("マウスホイール制御処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region " 画面制御 "


    '''-------------------------------------------------------
    '前へまたは後へボタン進む時に、変更のある行にて
    '前へ行く時には前、後ろの時は後ろに文字入力エラーを考慮して、ロックがかかった状態にします。
    '''------------------------------------------------------
    Private Sub uclBaseFunction_F2KeyDown() Handles uclBaseFunction.F2KeyDown
        ' Moves to the previous tree node. The steps run in order: zero-pad the code, commit the
        ' edit, run ErrorCheckNodeMove, clear the cell error, move the node, run the leave-cell
        ' handling, and stop editing again. errorFlg is reset at the start and is left True only
        ' when the node-move check fails.
        Try
            errorFlg = False

            '科目コードの前ゼロ処理
            txtCashFlowKamokuCode.Text = CheckZeroCode(txtCashFlowKamokuCode.Text)

            'nullだとエラー例外
            'グリッドの入力中状態を編集状態へ
            shtKamokuList.KeyAction(KeyAction.StopEdit)

            ' On failure the node does not move, and the active cell keeps its error mark because
            ' the clear step below is skipped.
            If ErrorCheckNodeMove() = True Then
                errorFlg = True
                Exit Sub
            End If

            'セルエラー解除
            If shtKamokuList.ActiveCell IsNot Nothing Then
                ' The active cell's error is cleared only once the check has passed.
                shtKamokuList.Controller.ClearCellError(shtKamokuList.ActivePosition)
            End If

            ' The node moves before kamokuListLeaveCell runs, so the leave-cell handling runs
            ' after the move.
            SetPrevVisibleNode()

            kamokuListLeaveCell()

            'グリッドにイベント設定後挿入されるデータの為、再度編集状態へ
            shtKamokuList.KeyAction(KeyAction.StopEdit)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("前へボタン押下処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    '************************************************************************************************
    '* メソッド名     : 次へボタン押下処理
    '* 
    '* 構文           : Private Sub uclBaseFunction_F3KeyDown() Handles uclBaseFunction.F3KeyDown
    '*
    '* 機能           : 次へボタン押下処理
    '*
    '* 返り値         : 無し
    '*
    '* 機能説明       : 
    '*
    '************************************************************************************************
    '''-------------------------------------------------------
    '前へまたは後へボタン進む時に、変更のある行にて
    '前へ行く時には前、後ろの時は後ろに文字入力エラーを考慮して、ロックがかかった状態にします。
    '''------------------------------------------------------
    Private Sub uclBaseFunction_F3KeyDown() Handles uclBaseFunction.F3KeyDown
        ' Moves to the next tree node, with the same sequence as the F2 handler except that
        ' SetNextVisibleNode is called.
        Try
            errorFlg = False
            '科目コードの前ゼロ処理
            txtCashFlowKamokuCode.Text = CheckZeroCode(txtCashFlowKamokuCode.Text)

            'nullだとエラー例外
            'グリッドの入力中状態を編集状態へ
            shtKamokuList.KeyAction(KeyAction.StopEdit)

            If ErrorCheckNodeMove() = True Then
                errorFlg = True
                Exit Sub
            End If

            'セルエラー解除
            If shtKamokuList.ActiveCell IsNot Nothing Then
                shtKamokuList.Controller.ClearCellError(shtKamokuList.ActivePosition)
            End If


            ' Same ordering as F2: the node moves first, then the leave-cell handling runs.
            SetNextVisibleNode()

            kamokuListLeaveCell()

            'グリッドにイベント設定後挿入されるデータの為、再度編集状態へ
            shtKamokuList.KeyAction(KeyAction.StopEdit)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("次へボタン押下処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    '************************************************************************************************
    '* メソッド名     : 追加ボタン押下処理
    '* 
    '* 構文           : Private Sub uclBaseFunction_F6KeyDown() Handles uclBaseFunction.F6KeyDown
    '*
    '* 機能           : 追加ボタン押下処理
    '*
    '* 返り値         : 無し
    '*
    '* 機能説明       : 
    '*
    '************************************************************************************************
    Private Sub uclBaseFunction_F6KeyDown() Handles uclBaseFunction.F6KeyDown
        ' Acts only when the F6 key currently shows RowAdd. For any other key text, only errorFlg
        ' is reset.
        Try

            errorFlg = False

            'F6キーが追加の場合、行挿入
            If uclBaseFunction.F6KeyText = RowAdd Then

                'グリッドの入力中状態を編集状態へ
                shtKamokuList.KeyAction(KeyAction.StopEdit)

                '見出し名がアクティブセル列を持つ場合、アクティブセル列の見出し名に置き換え
                SetActiveNameColumn()

                '包括法人科目を専用科目シートにセット
                SetSheetHojoKamoku()

                ' A second StopEdit commits anything the two Set* calls left in edit mode, before
                ' the checks read the grid.
                shtKamokuList.KeyAction(KeyAction.StopEdit)

                'エラーがある場合は処理を抜ける
                Dim errFlg As Boolean = ErrorCheck()

                If errFlg = False Then
                    errFlg = CheckActiveRowCheck()
                End If

                ' A failed check leaves without adding a row. Redraw has not been turned off yet
                ' at this point.
                If errFlg = True Then
                    Exit Sub
                End If

                '選択行を先に設定しないと行追加後、onEnterCellイベント内では行は追加した行が参照されてしまう。
                shtKamokuList.Redraw = False

                Dim pos As Integer
                ' An existing empty row is reused when GetEmptyRowIndex finds one. On -1 a row is
                ' appended and becomes the target. For example, with 4 rows and none empty,
                ' AddKamokuList brings MaxRows to 5 and pos becomes 4.
                pos = GetEmptyRowIndex()
                If pos = -1 Then
                    AddKamokuList()
                    'スクロールバー更新
                    shtKamokuList.KeyAction(KeyAction.EndRow)
                    'onEnterCに送るメッセージ切替の為
                    kamokuListLeaveCell()
                    pos = shtKamokuList.MaxRows - 1
                End If

                '新しい空行の科目区分を新規選択にする
                shtKamokuList.ActivePosition = New Position(0, pos)

                'グリッドにフォーカスを設定
                shtKamokuList.Focus()
                'onEnterCell関連のイベントを起動する都合
                shtKamokuList.Redraw = True

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("追加処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    '************************************************************************************************
    '* メソッド名     : 挿入ボタン押下処理
    '* 
    '* 構文           : Private Sub uclBaseFunction_F7KeyDown() Handles uclBaseFunction.F7KeyDown
    '*
    '* 機能           : 挿入ボタン押下処理
    '*
    '* 返り値         : 無し
    '*
    '* 機能説明       : 
    '*
    '************************************************************************************************
    Private Sub uclBaseFunction_F7KeyDown() Handles uclBaseFunction.F7KeyDown
        ' What F7 does depends on its key text. ItemInsert adds a CF item to the tree, and
        ' RowInsert inserts a grid row at the active row. Both first commit the edit and call
        ' SetActiveNameColumn and SetSheetHojoKamoku.
        Try

            errorFlg = False
            '見出し名がアクティブセル列を持つ場合、アクティブセル列の見出し名に置き換え
            shtKamokuList.KeyAction(KeyAction.StopEdit)

            SetActiveNameColumn()

            '包括法人科目を専用科目シートにセット
            SetSheetHojoKamoku()

            shtKamokuList.KeyAction(KeyAction.StopEdit)

            '' 項目挿入の場合
            If uclBaseFunction.F7KeyText = ItemInsert Then

                '科目コードの前ゼロ処理
                txtCashFlowKamokuCode.Text = CheckZeroCode(txtCashFlowKamokuCode.Text)

                ' ErrorCheck and CheckEmptyRow each end the insert without a message here.
                If ErrorCheck() Then Exit Sub

                If CheckEmptyRow() Then Exit Sub

                '未入力項目が存在する場合、メッセージを出力する
                Dim sError As String
                sError = CFErrerCheck(False)
                '重複エラーかメッセージコードを入れる
                Dim duplicationFlg As Boolean = False

                ' The duplicate check runs only when CFErrerCheck found nothing. If any item
                ' already has CFKamokuCode '0000', the insert is refused with a duplication
                ' message code.
                If sError.Length = 0 Then
                    Dim duplicationData() As DataRow = _
                        cfKamokuData.M_ZaiCFKamoku.Select("CFKamokuCode = '0000'")

                    If (duplicationData.Length >= 1) Then
                        'エラーメッセージコードを入れる
                        sError = "Zai_Err_CfDuplicationCfKamoku"
                        ' The duplication case skips marking and focusing the code textbox,
                        ' because the error is not in that field.
                        duplicationFlg = True
                    End If
                End If

                ' komokuAddFlg is True only while AddCFKamoku and the EndRow key action run.
                If sError.Equals(String.Empty) Then
                    ' フラグ設定
                    komokuAddFlg = True
                    'CF表科目追加
                    AddCFKamoku()

                    '科目追加により選択セルの基準値が"0000"の行を選択
                    Me.shtKamokuList.KeyAction(KeyAction.EndRow)

                    ' フラグ設定
                    komokuAddFlg = False


                Else

                    'エラーメッセージ出力
                    UIUtil.ShowMessage(UserContext, sError, "", "", "", "", "", "")

                    ' Only a CFErrerCheck error marks and focuses the code textbox.
                    If Not duplicationFlg Then
                        ' 科目コードにエラーをセットする
                        txtCashFlowKamokuCode.SetError()

                        '科目コードにフォーカスセット
                        txtCashFlowKamokuCode.Focus()
                    End If

                    ' Any message ends the handler without adding an item.
                    Exit Sub
                End If
            ElseIf uclBaseFunction.F7KeyText = RowInsert Then
                '選択したい(分かりやすくしたい)
                Dim pos As Position = Me.shtKamokuList.ActivePosition
                ' The active row index is captured before the insert, and the grid reselects that
                ' same index at column 0 afterwards.
                Dim preRowIndex As Integer = pos.Row

                '' 行挿入の場合
                'エラーのある場合は処理を抜ける
                Dim errFlg As Boolean = ErrorCheck()
                If Not errFlg Then
                    errFlg = CheckActiveRowCheck()
                End If

                ' A failed check leaves before Redraw is turned off, so the screen needs no
                ' restoring here.
                If errFlg Then Exit Sub

                shtKamokuList.KeyAction(KeyAction.StopEdit)
                shtKamokuList.Redraw = False
                ' The insert position is the active row read at this moment, after the StopEdit
                ' above.
                InsertKamokuList(Me.shtKamokuList.ActivePosition.Row)

                '行追加により選択セルの基準値が"0000"の行を選択
                Me.shtKamokuList.KeyAction(KeyAction.EndRow)
                'onEnterCに送るメッセージ切替の為 
                kamokuListLeaveCell()

                '行の再選択
                shtKamokuList.ActivePosition = New Position(0, preRowIndex)

                'グリッドにフォーカスを設定
                shtKamokuList.Focus()
                'onEnterCell関連のイベントを起動する都合
                shtKamokuList.Redraw = True

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("挿入処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    '************************************************************************************************
    '* メソッド名     : 削除ボタン押下処理
    '* 
    '* 構文           : Private Sub uclBaseFunction_F8KeyDown() Handles uclBaseFunction.F8KeyDown
    '*
    '* 機能           : 削除ボタン押下処理
    '*
    '* 返り値         : 無し
    '*
    '* 機能説明       : 
    '*
    '************************************************************************************************
    Private Sub uclBaseFunction_F8KeyDown() Handles uclBaseFunction.F8KeyDown
        ' What F8 does depends on its key text. ItemDelete removes the selected tree item after
        ' confirmation, and RowDelete removes the active grid row after confirmation.
        Try

            'F8キーが項目削除の場合、ノード削除
            If uclBaseFunction.F8KeyText = ItemDelete Then
                'CF科目使用されている科目は削除できないように制御

                Dim logic As New ZaiCfKamokuInputLogicGW()
                Dim Count As Integer

                ' The count comes from GetZandakaCountByCFKamokuNaibuID for the key of the first
                ' selected node, read as an integer. This assumes at least one node is selected.
                Count = logic.GetZandakaCountByCFKamokuNaibuID(UserContext, _
                    NullReplace.NInt(treBase.SelectedNodes(0).Key))
                Dim msgcode As String = "Zai_Con_Delete"
                ' A non-zero count switches only the confirmation message. The item is still
                ' deleted if the user answers Yes.
                If Count > 0 Then
                    msgcode = "Zai_Con_CfKamokuZandakaDelete"
                End If

                '削除確認メッセージ
                If UIUtil.ShowMessage(UserContext, msgcode, "", "", "", "", "", "") = DialogResult.Yes Then
                    ' komokuDeleteFlg is True only while DeleteCFKamoku runs.
                    If treBase.Nodes.Count > 0 Then
                        'フラグ設定
                        komokuDeleteFlg = True
                        '選択されている項目の削除処理
                        DeleteCFKamoku()
                        'フラグ初期化
                        komokuDeleteFlg = False
                    End If
                End If

                'F8キーが行削除の場合、行選択チェック、行削除
            ElseIf uclBaseFunction.F8KeyText = RowDelete Then

                '削除するものがある場合のみ処理
                If shtKamokuList.MaxRows > 0 Then

                    ' Nothing is deleted unless the user answers Yes.
                    If UIUtil.ShowMessage(UserContext, "Zai_Con_Delete", "", "", "", "", "", "") = DialogResult.Yes Then
                        shtKamokuList.Redraw = False
                        '下部にある特定行ｴﾗｰチェック回避
                        delKbn = True
                        '選択されている行の削除処理
                        '行選択チェック
                        kamokuListLeaveCell()

                        ' The cursor moves to column 0 of the same row and the grid takes focus
                        ' before DeleteKamokuList runs.
                        shtKamokuList.ActivePosition = _
                            New Position(0, shtKamokuList.ActivePosition.Row)
                        shtKamokuList.Focus()
                        '行削除
                        DeleteKamokuList()
                        ' After the delete, leaveCellOffFlg is cleared and drawing resumes.
                        leaveCellOffFlg = False
                        shtKamokuList.Redraw = True
                    End If
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("削除処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    '************************************************************************************************
    '* メソッド名     : 出力指示画面呼び出し処理
    '* 
    '* 構文           : Private Sub uclBaseFunction_F9KeyDown() Handles uclBaseFunction.F9KeyDown
    '*
    '* 機能           : 出力指示画面呼び出し処理
    '*
    '* 返り値         : 無し
    '*
    '* 機能説明       : 
    '*
    '************************************************************************************************
    Private Sub uclBaseFunction_F9KeyDown() Handles uclBaseFunction.F9KeyDown
        ' Sequence: zero-pad the code, commit the edit, call SetActiveNameColumn and
        ' SetSheetHojoKamoku, run CFZeroErrerCheck, ErrorCheck or CheckActiveRowCheck, then
        ' CFErrerCheck, save, make sure the grid has a row, and finally open the output screen as
        ' a modal dialog.
        Try

            '科目コードの前ゼロ処理
            txtCashFlowKamokuCode.Text = CheckZeroCode(txtCashFlowKamokuCode.Text)
            shtKamokuList.KeyAction(KeyAction.StopEdit)
            '見出し名がアクティブセル列を持つ場合、アクティブセル列の見出し名に置き換え
            SetActiveNameColumn()

            '包括法人科目を専用科目シートにセット
            SetSheetHojoKamoku()

            shtKamokuList.KeyAction(KeyAction.StopEdit)

            errorFlg = False
            ' This check runs before the grid checks, and its failure raises errorFlg and marks
            ' the code textbox.
            If CFZeroErrerCheck() Then
                UIUtil.ShowMessage(UserContext, ZaiErrTekiyoCodeNashi, "", "", "", "", "", "")
                txtCashFlowKamokuCode.SetError()
                errorFlg = True
                Exit Sub
            End If


            'エラーの場合は処理を抜ける
            Dim sError As String
            Dim ErrFlg As Boolean
            ErrFlg = ErrorCheck()

            If ErrFlg = False Then
                ErrFlg = CheckActiveRowCheck()
            End If

            ' A grid error leaves silently, because ErrorCheck and CheckActiveRowCheck have
            ' already handled the display.
            If ErrFlg Then Exit Sub

            ' まず画面の項目チェックを行う
            'CF表科目未入力項目チェック
            sError = CFErrerCheck(False)
            If Not sError.Equals(String.Empty) Then
                '未入力項目が存在する場合、メッセージを出力する

                'エラーメッセージ出力
                UIUtil.ShowMessage(UserContext, sError, "", "", "", "", "", "")
                ' 科目コードにエラーをセットする
                txtCashFlowKamokuCode.SetError()

                '科目コードにフォーカスセット
                txtCashFlowKamokuCode.Focus()
                ' Nothing is saved when a required field is missing.
                Exit Sub
            End If

            'フォーム非表示始めから描画が必要←改行などのデータが残ってしまう
            shtKamokuList.Redraw = False
            '保存処理
            If Not cfDataSave() Then
                shtKamokuList.Redraw = True
                ' A failed save restores Redraw and does not open the output screen.
                Exit Sub
            End If
            '見出し明細が明細の場合は、明細行を追加する
            If cboMidashiMeisaiKbn.Text.Equals(midashiMeisaiMeisai) _
                OrElse cboMidashiMeisaiKbn.Text.Equals(midashiMeisaiMidashiInyo) Then
                ' When the heading/detail combo shows midashiMeisaiMeisai or
                ' midashiMeisaiMidashiInyo and the grid is empty, one default row is added.
                If (shtKamokuList.MaxRows = 0) Then
                    'デフォルトを追加して条件をクリア
                    AddKamokuList()
                End If
            End If
            '元の描画状態に戻し、シートにフォーカスを設定
            shtKamokuList.Redraw = True
            ' The grid cell state is reset before the dialog opens.
            shtKamokuList.Controller.InitCell()

            ' The Using block disposes the output form once ShowDialog returns.
            Using frm As New frmZaiCfKamokuOutput

                ' 画面遷移時に前画面を保持する（保持した値はCloseイベント中に使用する）
                FormController.Instance.ShowDialog(frm, Me, Nothing)
            End Using

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力指示画面呼び出し処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    '************************************************************************************************
    '* メソッド名     : 確認へボタン押下処理
    '* 
    '* 構文           : Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
    '*
    '* 機能           : 確認へボタン押下処理
    '*
    '* 返り値         : 無し
    '*
    '* 機能説明       : 
    '*
    '************************************************************************************************
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        ' F10 only moves focus to the confirm button and runs no checks.
        Try

            '確認ボタンへフォーカス
            btnBaseAffirmation.Focus()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認へボタン押下処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    '************************************************************************************************
    '* メソッド名     : 画面終了処理呼び出し処理
    '* 
    '* 構文           : Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
    '*
    '* 機能           : 画面終了処理呼び出し処理
    '*
    '* 返り値         : 無し
    '*
    '* 機能説明       : 
    '*
    '************************************************************************************************
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            ' Close raises the Closing event, so F12 goes through the same checks and save as the
            ' window's X button.
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''**************************************************
    '' 案内前進処理
    ''**************************************************
    Private Sub uclBaseFunction_SF2KeyDown() Handles uclBaseFunction.SF2KeyDown
        ' Only the first visible guide is paged forward, checked in this order: account, total,
        ' auxiliary, adjustment input, adjustment account. When no guide is shown, nothing
        ' happens.
        Try

            If guiKamokuGuide.IsShowGuide() Then
                guiKamokuGuide.PageScroll(True)
                Exit Sub
            End If

            '(1)合計欄の案内前進のチェック
            If guiGokeiGuide.IsShowGuide() Then
                guiGokeiGuide.PageScroll(True)
                Exit Sub
            End If

            '(2)補助科目欄の案内前進のチェック
            If guiHojoGuide.IsShowGuide() Then
                guiHojoGuide.PageScroll(True)
                Exit Sub
            End If

            'CF表科目の案内前進
            '(3)調整項目入力内容欄の案内前進のチェック
            If guiChoseiInputGuide.IsShowGuide() Then
                guiChoseiInputGuide.PageScroll(True)
                Exit Sub
            End If
            '(4)調整項目科目内容欄の案内前進のチェック
            If guiChoseiKamokuGuide.IsShowGuide() Then
                guiChoseiKamokuGuide.PageScroll(True)
                Exit Sub
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("案内前進処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    '**************************************************
    '* 案内後退処理
    ''**************************************************
    Private Sub uclBaseFunction_SF3KeyDown() Handles uclBaseFunction.SF3KeyDown
        ' Mirrors the SF2 handler, passing False so that the first visible guide in the same order
        ' is paged backward.
        Try

            If guiKamokuGuide.IsShowGuide() Then
                guiKamokuGuide.PageScroll(False)
                Exit Sub
            End If

            '(1)合計欄の案内後退のチェック
            If guiGokeiGuide.IsShowGuide() Then
                guiGokeiGuide.PageScroll(False)
                Exit Sub
            End If

            '(2)補助科目欄の案内後退のチェック
            If guiHojoGuide.IsShowGuide() Then
                guiHojoGuide.PageScroll(False)
                Exit Sub
            End If

            'CF表科目の案内後退
            '(3)調整項目入力内容欄の案内後退のチェック
            If guiChoseiInputGuide.IsShowGuide() Then
                guiChoseiInputGuide.PageScroll(False)
                Exit Sub
            End If
            '(4)調整項目科目内容欄の案内後退のチェック
            If guiChoseiKamokuGuide.IsShowGuide() Then
                guiChoseiKamokuGuide.PageScroll(False)
                Exit Sub
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("案内後退処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Pages the grid forward by one page, with no edit commit or check beforehand.
    ''' </summary>
    Private Sub uclBaseFunction_SF6KeyDown() Handles uclBaseFunction.SF6KeyDown
        Try

            shtKamokuList.Controller.PageScroll(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("明細前進処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Pages the grid backward by one page, the reverse of SF6.
    ''' </summary>
    Private Sub uclBaseFunction_SF7KeyDown() Handles uclBaseFunction.SF7KeyDown
        Try
            shtKamokuList.Controller.PageScroll(False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("明細後退処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region



End Class
