' Lets the user keep a grid of search patterns backed by the M_ZaiShiwakeErrCheck table, choose an
' output kind and a check period, and then open the error list screen with those settings. Load
' reads the caller's holder, takes an exclusive lock when opened from the menu, and disables the
' row-editing keys when the user is not in main input mode. The add, insert, delete and copy
' handlers change grid lines and also shift the table's 1-based SerialNumber so that grid row r
' stays matched with serial r+1. F10 validates and saves, then fills a ZaiKcErrorListHolder and
' replaces this form with it. F12 and Shift+F12 save before closing. The handlers share
' m_ZaiShiwakeErrCheckData, m_Kikbn, m_CheckShijiHolder and m_ShiwakeInputBaseDataHolder.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway

Partial Public Class frmZaiKcShiwakeErrorCheckShiji
    Inherits frmZaiFwFormBase

#Region "定数"

#End Region

#Region "プライベート変数"
    ''' <summary>
    ''' Because the field is declared WithEvents, Handles clauses in this class can bind to the
    ''' table's row and column events.
    ''' </summary>
    Private WithEvents m_TableEvent As ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheckDataTable    '仕訳エラーチェックDataTable

#End Region

#Region "コントロール"
#End Region

#Region "フォーム・コントロールイベント"
    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     画面Load時の処理を行います。
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks>
    ''' </remarks>
    ''' --------------------------------------------------------------------------------
    Private Sub frmZaiKcShiwakeErrorCheckShiji_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The order of setup matters here: the input mode and lock come first, then the holder,
        ' then the fields and keys, and focus is set last, after the enabled state of each cell is
        ' known.
        Try
            ' isMainInput is read before anything else because the block further down disables the
            ' row-editing keys and buttons based on it.
            isMainInput = ZaiFwUIUtil.CommonControl(UserContext).isMainInput

            '行単位制御の初期化
            shtSearchPattern.Controller.InitCell()

            '呼び出し元が「Zai.Fw.UI.frmZaiFwMenu」の場合
            If GetType(frmZaiFwMenu).Name.Equals(FormController.Instance.FindParentForm(Me).FormID) Then

                '排他チェック
                m_Exclusion = SetExclusion()
                '排他区分がFalseの場合
                If m_Exclusion = False Then

                    '自身を閉じる
                    Me.CloseMe()
                    ' Leaving the method right after CloseMe keeps the remaining setup from
                    ' running on a form that is already closing.
                    Exit Sub
                End If
            End If

            ' The cast assumes the caller always passes a ZaiFwShiwakeInputBaseDataHolder; any
            ' other type raises an InvalidCastException, which the Catch below shows as a load
            ' error.
            m_ShiwakeInputBaseDataHolder = CType(DataHolder, ZaiFwShiwakeInputBaseDataHolder)
            If m_ShiwakeInputBaseDataHolder.DataHolder Is Nothing Then
                ' isMenu is set only when the base holder has no inner holder, and it is used only
                ' for the choice of first focus at the end of Load.
                isMenu = True
            Else
                ' In the menu case m_CheckShijiHolder stays Nothing, so F10 checks it before
                ' copying its modified flags.
                m_CheckShijiHolder = CType(m_ShiwakeInputBaseDataHolder.DataHolder, ZaiKcShiwakeErrorCheckShijiHolder)
            End If
            '検索パターン以外を設定
            SetDate()
            ' The date fields are set before the place fields and before the function keys, so
            ' that SetF10Button runs on a screen that is already filled.
            SetPlace()

            'セル間移動をタブに対応するタプル
            shtSearchPattern.Controller.IsCellMoveOnTab = True

            'ファンクションキー制御
            SetF10Button()

            ' When the user is not in main input mode, the grid becomes view-only: the up and down
            ' moves, add, insert, delete and copy are all turned off, and so is the settings
            ' button on every row.
            If isMainInput = False Then

                '↑ボタン非表示
                btnUp.Enabled = False
                '↓ボタン非表示
                btnDown.Enabled = False

                'F2 上移動　非表示
                uclBaseFunction.F2Enabled = False
                ' The key text is cleared as well as disabled, so the function bar shows an empty
                ' slot instead of a label that cannot be used.
                uclBaseFunction.F2KeyText = ""

                'F3 下移動　非表示
                uclBaseFunction.F3Enabled = False
                uclBaseFunction.F3KeyText = ""

                'F6 行追加　非表示
                uclBaseFunction.F6Enabled = False
                uclBaseFunction.F6KeyText = ""

                'F7 行挿入　非表示
                uclBaseFunction.F7Enabled = False
                uclBaseFunction.F7KeyText = ""

                'F8 行削除　非表示
                uclBaseFunction.F8Enabled = False
                uclBaseFunction.F8KeyText = ""

                'ＳＦ8 行複写　非表示
                uclBaseFunction.SF8Enabled = False
                ' Shift+F8 is the last key turned off; Shift+F6 and Shift+F7 page scrolling stay
                ' on, so paging still works in view-only mode.
                uclBaseFunction.SF8KeyText = ""

                '行単位で制御
                For i As Integer = 0 To shtSearchPattern.MaxRows - 1

                    '設定ボタンを非表示
                    shtSearchPattern(2, i).Enabled = False

                Next

            End If

            '正常な場合、初期フォーカスを設定
            If shtSearchPattern(0, 0).Enabled = True Then

                '呼び出し元にメニュー画面が指定された場合、初期フォーカスを『会計期間月』に設定
                If (isMenu = True) Then
                    ' Example: when the screen is opened from the menu, the period month box gets
                    ' the focus instead of the grid, because no pattern context was passed in.
                    Me.ActiveControl = txtFromCheckKikanMonth
                Else
                    ' When the screen is opened from another screen, the focus goes to column 0 of
                    ' the first row.
                    shtSearchPattern.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
                End If
            Else
                ' When cell (0,0) is disabled, the focus moves to column 2 of the first row, which
                ' is the column the view-only block disables as the settings button.
                shtSearchPattern.ActivePosition = New GrapeCity.Win.ElTabelle.Position(2, 0)
            End If

        Catch ex As Exception
            ' The literal message text is passed in the msgId slot, and the same pattern is used
            ' in every handler here.
            Dim msgId As String = "画面をロードするときにエラーが発生しました。"
            UIUtil.ShowErrorMessage(msgId, ex)
        End Try
    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     出力区分（0：変更済　 1：全て）をクリックする時、データベースを読み込みます
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    ''' --------------------------------------------------------------------------------
    Private Sub optOutputKbn_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optOutputKbn0.CheckedChanged, optOutputKbn1.CheckedChanged

        ' m_Kikbn holds the period kind that F10 passes to ConvertGappiToNengetsu.
        Try
            ' CheckedChanged fires on both radio buttons when the choice changes; the button that
            ' is turning off returns here, so m_Kikbn is set only once, by the button that is
            ' turning on.
            If CType(sender, Framework.UI.JalnorexRadioButton).Checked = False Then

                Return
            End If
            '出力区分をクリック時
            If optOutputKbn0.Checked Then
                'DBが持っている値が１のため、表示する値も１
                m_Kikbn = 1
            ElseIf optOutputKbn1.Checked Then
                'DBが持っている値が０のため、表示する値も０
                m_Kikbn = 0
            End If

        Catch ex As Exception
            Dim msgId As String = "出力区分を切り替えた時に例外が発生しました。"
            UIUtil.ShowErrorMessage(msgId, ex)
        End Try
    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     検索パターンのセルイベントの処理を行います。
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks>
    ''' </remarks>
    ''' --------------------------------------------------------------------------------
    Private Sub ShtSearchPattern_CellNotify(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.CellNotifyEventArgs) Handles shtSearchPattern.CellNotify
        ' The button click is handled only when exactly one output kind is selected; in any other
        ' case an exception is raised, and the checkbox handling further down is skipped as well.
        Try
            ' The row is taken from ActivePosition before CellPosition is moved to the notified
            ' cell, so ClickButton and CheckBoxChange get the row that was active.
            Dim currRow As Integer

            '現在の行保管
            currRow = shtSearchPattern.ActivePosition.Row
            '入力位置をセットする
            shtSearchPattern.CellPosition = e.Position

            '一覧出力区分にデータが存在する行は編集不可とする
            If (optOutputKbn0.Checked() And Not (optOutputKbn1.Checked)) Or (Not (optOutputKbn0.Checked()) And optOutputKbn1.Checked) Then

                'エディタがボタンエディタの場合
                If TypeOf shtSearchPattern.CellEditor Is GrapeCity.Win.ElTabelle.Editors.ButtonEditor Then

                    'ボタンが押された場合
                    If e.Name = GrapeCity.Win.ElTabelle.CellNotifyEvents.ButtonClick Then

                        'エラーチェック
                        ClickButton(currRow)

                    End If

                End If

            Else
                ' This is reached when neither or both radio buttons are checked; the Catch below
                ' shows it to the user as a message.
                Throw New Pap05ArgumentException("出力区分にエラーデータがあります。")
            End If

            'チェックボックスフラグ変更の場合
            If e.Name = GrapeCity.Win.ElTabelle.CellNotifyEvents.ChangeCheckBox Then

                'エラーチェックの状態を変更
                CheckBoxChange(currRow)
            End If

        Catch ex As Exception
            ' The same message is used for checkbox errors as for button errors.
            Dim msgId As String = "設定ボタン押下時にエラーが発生しました。"
            UIUtil.ShowErrorMessage(msgId, ex)
        End Try
    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     ↑ボタン押下時の処理を行います。（ファンクションキーＦ2と連動）
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    ''' --------------------------------------------------------------------------------
    Private Sub btnUp_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnUp.Click

        Try
            ' The same ChangeUpData is called by F2, so the button and the key always act alike.
            ChangeUpData()

        Catch ex As Exception
            Dim msgId As String = "「↑」ボタン押下時の処理でエラーが発生しました。"
            UIUtil.ShowErrorMessage(msgId, ex)
        End Try
    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     ↓ボタン押下時の処理を行います。（ファンクションキーＦ3と連動）
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    ''' --------------------------------------------------------------------------------
    Private Sub btnDown_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDown.Click
        Try
            ' The same ChangeDownData is called by F3.
            ChangeDownData()

        Catch ex As Exception
            Dim msgId As String = "「↓」ボタン押下時の処理でエラーが発生しました。"
            UIUtil.ShowErrorMessage(msgId, ex)
        End Try
    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     F2押下時の処理を行います。（上移動）
    ''' </summary>
    ''' <remarks>
    '''    Ｆ2上移動キー押下時、上移動ボタンをクリックする 
    ''' </remarks>
    ''' --------------------------------------------------------------------------------
    Private Sub frmZaiKcShiwakeErrorCheckShiji_F2KeyDown() Handles uclBaseFunction.F2KeyDown

        Try
            ' This matches btnUp_Click; only the error message differs.
            ChangeUpData()

        Catch ex As Exception
            Dim msgId As String = "上移動の処理でエラーが発生しました。"
            UIUtil.ShowErrorMessage(msgId, ex)
        End Try
    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     F3押下時の処理を行います。（下移動）
    ''' </summary>
    ''' <remarks>
    '''    Ｆ3下移動キー押下時、下移動ボタンをクリックする 
    ''' </remarks>
    ''' --------------------------------------------------------------------------------
    Private Sub frmZaiKcShiwakeErrorCheckShiji_F3KeyDown() Handles uclBaseFunction.F3KeyDown
        Try
            ' This matches btnDown_Click; only the error message differs.
            ChangeDownData()

        Catch ex As Exception
            Dim msgId As String = "下移動の処理でエラーが発生しました。"
            UIUtil.ShowErrorMessage(msgId, ex)
        End Try
    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     F6押下時の処理を行います。（行追加）
    ''' </summary>
    ''' <remarks></remarks>
    ''' --------------------------------------------------------------------------------
    Private Sub frmZaiKcShiwakeErrorCheckShiji_F6KeyDown() Handles uclBaseFunction.F6KeyDown

        ' A new line is added only when no empty pattern line exists. Otherwise the cursor moves
        ' to the first empty line, and the column it was in is kept.
        Try
            '現在選択されている検索パターン列を取得
            Dim currColumn As Integer = shtSearchPattern.ActivePosition.Column
            '値が無いかどうかを判断する変数
            Dim notEmpty As Boolean
            ' The key does nothing unless the grid has focus, so pressing F6 while the date fields
            ' are focused changes no rows.
            If shtSearchPattern.ContainsFocus = True Then
                '再描画処理を行わない
                shtSearchPattern.Redraw = False
                '値が無い行へ移動します
                For i As Integer = 0 To shtSearchPattern.Rows.Count - 1
                    ' Column 1 holds the pattern text. Example: with rows 0 to 4 and row 2 empty,
                    ' the cursor moves to (currColumn, 2) and no line is added.
                    If shtSearchPattern.Item(1, i).Text.Equals(String.Empty) Then
                        shtSearchPattern.ActivePosition = New GrapeCity.Win.ElTabelle.Position(currColumn, i)
                        ' notEmpty actually means that an empty row was found, and so the add step
                        ' below is skipped.
                        notEmpty = True
                        Exit For
                    End If
                Next

                '値が無い行が無ければ
                If notEmpty = False Then
                    '行追加処理
                    shtSearchPattern.Controller.AddLine()
                    '避けチェックのボタンを非表示にする
                    shtSearchPattern(0, shtSearchPattern.Rows.Count - 1).Enabled = False

                    '選択していた行が行追加の為行がずれているので操作した列、追加した行へ移動します
                    shtSearchPattern.ActivePosition = New GrapeCity.Win.ElTabelle.Position(currColumn, shtSearchPattern.Rows.Count - 1)
                End If

                ' Drawing is turned back on once, after either the move or the add, so the user
                ' never sees the steps in between.
                shtSearchPattern.Redraw = True
            End If

        Catch ex As Exception
            Dim msgId As String = "行追加の処理でエラーが発生しました。"
            UIUtil.ShowErrorMessage(msgId, ex)
        End Try
    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     F7押下時の処理を行います。（行挿入）
    ''' </summary>
    ''' <remarks></remarks>
    ''' --------------------------------------------------------------------------------
    Private Sub frmZaiKcShiwakeErrorCheckShiji_F7KeyDown() Handles uclBaseFunction.F7KeyDown

        ' dataView is reused to renumber the table rows that sit below the new line.
        Dim dataView As DataView                                                                    '対象データの為のデータビュー宣言
        Dim txt As GrapeCity.Win.ElTabelle.Editors.TextEditor                                       '行選択時にread_onlyにする

        ' Lines are inserted at the active row, and the table's SerialNumber values are then
        ' shifted up by one from that row on.
        Try
            '現在選択されている検索パターン行を取得
            Dim currRow As Integer = shtSearchPattern.ActivePosition.Row

            If shtSearchPattern.ContainsFocus = True Then
                '一時的に再描画を行わない
                shtSearchPattern.Redraw = False

                '行挿入をする（設定ボタンの非表示もコントローラー内で行ってくれる）
                shtSearchPattern.Controller.InsertLine(currRow)
                ' m_Cnt counts the inserts made on this screen.
                m_Cnt = m_Cnt + 1
                '挿入された行の設定ボタンを非表示にする。（コントローラー内で行ってくれたと思ったが）
                shtSearchPattern(0, currRow).Enabled = False
                ' The new line's pattern cell stays editable while its column 0 button is turned
                ' off.
                shtSearchPattern(1, currRow).Enabled = True

                '下の行の色を白にする
                shtSearchPattern(0, currRow + 1).BackColor = Color.White
                ' Column 1 of the line pushed down gets the colour built from the Red, Green and
                ' Blue members, while its column 0 is set to white.
                shtSearchPattern(1, currRow + 1).BackColor = ColorTranslator.FromOle(RGB(Red, Green, Blue))

                '行選択する
                shtSearchPattern.CellRange = New GrapeCity.Win.ElTabelle.Range(1, currRow, 1, currRow, GrapeCity.Win.ElTabelle.RangeStyle.Row)

                '行選択時にread_onlyにする
                txt = New GrapeCity.Win.ElTabelle.Editors.TextEditor
                ' The active editor must be a TextEditor; any other editor type makes the cast
                ' fail, and the Catch reports it as an insert error. Setting ReadOnly and clearing
                ' EditState keeps the selected row from being typed into right away.
                txt = CType(shtSearchPattern.CellEditor, GrapeCity.Win.ElTabelle.Editors.TextEditor)
                txt.ReadOnly = True
                shtSearchPattern.CellEditor = txt
                shtSearchPattern.EditState = False

                '行挿入により連番ずれる対象データをデータビューに入れる
                dataView = m_ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheck.DefaultView
                ' SerialNumber is 1-based and grid rows are 0-based. Example: an insert at row 2
                ' selects serials of 3 and up, and each one is moved up by 1.
                dataView.RowFilter = "SerialNumber >= " & currRow + 1
                ' A DataView re-sorts live as rows change. Walking it in descending order while
                ' adding 1 keeps every row in the same place, so index i stays valid through the
                ' loop.
                dataView.Sort = "SerialNumber DESC"
                For i As Integer = 0 To dataView.Count - 1
                    Dim row As ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheckRow = CType(dataView.Item(i).Row, ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheckRow)
                    row.SerialNumber = row.SerialNumber + 1
                Next

                ' AcceptChanges marks the renumbered rows as unchanged, so the shift does not look
                ' like user edits.
                m_ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheck.AcceptChanges()
                ' DefaultView is shared by the table, so its sort and filter are cleared to stop
                ' them affecting other readers.
                dataView.Sort = String.Empty
                dataView.RowFilter = String.Empty

                '再描画を行う
                shtSearchPattern.Redraw = True
            End If

        Catch ex As Exception
            Dim msgId As String = "行挿入の処理でエラーが発生しました。"
            UIUtil.ShowErrorMessage(msgId, ex)
        End Try
    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     F8押下時の処理を行います。（行削除）
    ''' </summary>
    ''' <remarks>
    '''  選択する行を削除する処理を行います。
    ''' </remarks>
    ''' --------------------------------------------------------------------------------
    Private Sub frmZaiKcShiwakeErrorCheckShiji_F8KeyDown() Handles uclBaseFunction.F8KeyDown

        ' Rows are deleted at the active row after the user confirms, and the serials above that
        ' row are then shifted down by one.
        Dim currRow As Integer                                              '現在選択されている行
        Dim dataView As DataView                                            '対象データの為のデータビュー宣言
        ' previousRow ends up holding the matching serial, or 0 when no table row has serial
        ' currRow+1.
        Dim previousRow As Integer = 0                                      '連番より１つ上の行を格納する変数
        Dim deleteRow As Integer = 0                                        '削除される行

        Try
            '現在選択されている行を取得
            currRow = shtSearchPattern.ActivePosition.Row

            If shtSearchPattern.ContainsFocus = True Then
                ' Nothing is deleted or renumbered unless the user answers Yes to the ConDelete
                ' message.
                If UIUtil.ShowMessage(Me.UserContext, ConDelete).Equals(DialogResult.Yes) Then
                    previousRow = 0
                    deleteRow = 0
                    '行の削除処理を行う前にデータの中を見て削除する連番と一緒の場合
                    For K As Integer = 0 To m_ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheck.Count - 1
                        If currRow + 1 = m_ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheck(K).SerialNumber Then
                            previousRow = m_ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheck(K).SerialNumber
                            deleteRow = K
                            Exit For
                        End If
                    Next


                    'データベースにデータがあり　かつ
                    '表示している数値同士が一致し　かつ
                    '対象の行に何らかの値・パターンが含まれている場合
                    If (previousRow = currRow + 1 And Not (shtSearchPattern.Item(1, currRow).Text.Equals(String.Empty))) Or _
                       (previousRow = currRow + 1 And shtSearchPattern.Item(1, currRow).Text.Equals(String.Empty)) Then

                        ' The table row is marked deleted before the grid line is removed, and
                        ' AcceptChanges then removes it from the table for good.
                        m_ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheck(deleteRow).Delete()

                        '行の削除（コントローラーの削除は表示を消し、連番の調整等を行ってくれる）
                        shtSearchPattern.Controller.DeleteLine(currRow)

                        m_ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheck.AcceptChanges()

                        '上記以外が起きた場合
                    ElseIf shtSearchPattern.Item(1, currRow).Text.Equals(String.Empty) Then

                        '検索パターンが空白の場合行を削除
                        shtSearchPattern.Controller.DeleteLine(currRow)

                    End If

                    '次の行を判定
                    '行挿入により連番ずれる対象データをデータビューに入れる
                    dataView = m_ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheck.DefaultView
                    ' Serials above currRow are shifted down by one. Example: deleting row 1
                    ' (serial 2) turns serials 3 and 4 into 2 and 3. This step runs even when
                    ' nothing was removed above.
                    dataView.RowFilter = "SerialNumber >" & currRow
                    ' Ascending order while subtracting 1 keeps the live view order fixed, so
                    ' index i stays valid.
                    dataView.Sort = "SerialNumber ASC"

                    ' BeginLoadData holds back notifications, index upkeep and constraint checks
                    ' until EndLoadData, while the serials go through values that clash for a
                    ' moment.
                    m_ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheck.BeginLoadData()
                    For i As Integer = 0 To dataView.Count - 1
                        Dim row As ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheckRow = CType(dataView.Item(i).Row, ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheckRow)
                        row.SerialNumber = row.SerialNumber - 1
                    Next
                    m_ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheck.EndLoadData()
                    ' As with insert, AcceptChanges stops the renumbering from counting as pending
                    ' changes.
                    m_ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheck.AcceptChanges()
                    dataView.Sort = String.Empty
                    dataView.RowFilter = String.Empty
                End If

                'もし全ての行を消してしまうと削除ボタンも消えてしまう為、空白行を作る
                If shtSearchPattern.Rows.Count <= PatternMax Then
                    '行追加処理
                    shtSearchPattern.Controller.AddLine()
                End If
            End If

        Catch ex As Exception
            Dim msgId As String = "行削除の処理でエラーが発生しました。"
            UIUtil.ShowErrorMessage(msgId, ex)
        End Try
    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     F10押下時の処理を行います。（エラー一覧へ）
    ''' </summary>
    ''' <remarks></remarks>
    ''' --------------------------------------------------------------------------------
    Private Sub frmZaiKcShiwakeErrorCheckShiji_F10KeyDown() Handles uclBaseFunction.F10KeyDown

        ' The error list opens only when both IsValidInputData and IsCheckKessan return False.
        Try
            'バリデートチェック
            If IsValidInputData() = False AndAlso IsCheckKessan() = False Then

                ' A new holder is built on each F10, so nothing from an earlier call carries over.
                m_ErrorListHolder = New ZaiKcErrorListHolder
                'データ保存
                SaveData()

                '出力区分を内部コードに変換
                If optOutputKbn0.Checked Then

                    ' Output kind 0 becomes KiKbn.Creating and kind 1 becomes KiKbn.AllDeta; any
                    ' other state is rejected below.
                    m_ErrorListHolder.Kikbn = ZaiFwConst.KiKbn.Creating
                ElseIf optOutputKbn1.Checked Then

                    m_ErrorListHolder.Kikbn = ZaiFwConst.KiKbn.AllDeta
                Else
                    Throw New Pap05ArgumentException("出力区分にエラーデータがあります。")
                End If

                'M_HojoMasterから締日を取得
                Dim hojoMasterGW As ZaiFwTsukisuCalcLogicGW = New ZaiFwTsukisuCalcLogicGW

                'チェック行自を 年・月・日を変換
                m_ErrorListHolder.FromNen = hojoMasterGW.ConvertGappiToNengetsu(Me.UserContext, m_Kikbn, _
                                                                                    CInt(txtFromCheckKikanMonth.Text), CInt(txtFromCheckKikanDay.Text)).Year
                ' The month and day come from the controls' Value, while the year lookup above
                ' uses their Text.
                m_ErrorListHolder.FromTsuki = CInt(txtFromCheckKikanMonth.Value)
                m_ErrorListHolder.FromHi = CInt(txtFromCheckKikanDay.Value)
                m_ErrorListHolder.ToNen = hojoMasterGW.ConvertGappiToNengetsu(Me.UserContext, m_Kikbn, _
                                                                                    CInt(txtToCheckKikanMonth.Text), CInt(txtToCheckKikanDay.Text)).Year
                m_ErrorListHolder.ToTsuki = CInt(txtToCheckKikanMonth.Value)
                m_ErrorListHolder.ToHi = CInt(txtToCheckKikanDay.Value)

                ' m_CheckShijiHolder is set only when the screen was opened with an inner holder,
                ' so in the menu case the modified flags are not passed on.
                If Not m_CheckShijiHolder Is Nothing Then
                    '変更が加えられたフラグを受け渡し
                    m_ErrorListHolder.IsModified = m_CheckShijiHolder.IsModified
                    m_ErrorListHolder.ModifiedSerialNumber = m_CheckShijiHolder.ModifiedSerialNumber
                End If
                ' The holder gets the same table object this screen edited, including the
                ' renumbering done above.
                m_ErrorListHolder.ShiwakeErrCheckData = m_ZaiShiwakeErrCheckData
                ' The inner holder is replaced with the error list holder, and the base holder is
                ' passed on to the next form.
                m_ShiwakeInputBaseDataHolder.DataHolder = m_ErrorListHolder
                ' OpenReplace opens frmZaiKcErrorList in place of this form, based on Me.
                FormController.Instance.OpenReplace(GetType(frmZaiKcErrorList).Name, Me, m_ShiwakeInputBaseDataHolder)
            End If

        Catch ex As Exception
            Dim msgId As String = "仕訳エラー一覧画面の呼び出し処理でエラーが発生しました。"
            UIUtil.ShowErrorMessage(msgId, ex)
        End Try
    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     F12押下時の処理を行います。（終了）
    ''' </summary>
    ''' <remarks></remarks>
    ''' --------------------------------------------------------------------------------
    Private Sub frmZaiKcShiwakeErrorCheckShiji_F12KeyDown() Handles uclBaseFunction.F12KeyDown

        Try
            'データ保存
            SaveData()
            ' Close runs only if SaveData succeeds; if the save throws, the form stays open and
            ' the error is shown.
            Me.Close()

        Catch ex As Exception
            Dim msgId As String = "画面終了処理でエラーが発生しました。"
            UIUtil.ShowErrorMessage(msgId, ex)
        End Try
    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     Shift+F6押下時の処理を行います。（明細前進）
    ''' </summary>
    ''' <remarks></remarks>
    ''' --------------------------------------------------------------------------------
    Private Sub frmZaiKcShiwakeErrorCheckShiji_SF6KeyDown() Handles uclBaseFunction.SF6KeyDown

        Try
            ' True scrolls the detail one page forward, and the Shift+F7 handler passes False to
            ' scroll back.
            shtSearchPattern.Controller.PageScroll(True)

        Catch ex As Exception
            Dim msgId As String = "明細前進の処理でエラーが発生しました。"
            UIUtil.ShowErrorMessage(msgId, ex)
        End Try
    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     Shift+F7押下時の処理を行います。（明細後退）
    ''' </summary>
    ''' <remarks></remarks>
    ''' --------------------------------------------------------------------------------
    Private Sub frmZaiKcShiwakeErrorCheckShiji_SF7KeyDown() Handles uclBaseFunction.SF7KeyDown

        Try
            ' This is the reverse of the Shift+F6 handler.
            shtSearchPattern.Controller.PageScroll(False)

        Catch ex As Exception
            Dim msgId As String = "明細後退の処理でエラーが発生しました。"
            UIUtil.ShowErrorMessage(msgId, ex)
        End Try
    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     Shift+F8押下時の処理を行います。（行複写）
    ''' </summary>
    ''' <remarks></remarks>
    ''' --------------------------------------------------------------------------------
    Private Sub frmZaiKcShiwakeErrorCheckShiji_SF8KeyDown() Handles uclBaseFunction.SF8KeyDown

        ' The row above the active row is copied into the active row.
        Dim currRow As Integer = 0                                                '現在選択されている行
        Dim currColumn As Integer = 0                                           '現在選択されている列

        ' The line count does not change; an empty last line must exist, which shows there is room
        ' for the copy.
        Try
            currRow = shtSearchPattern.ActivePosition.Row
            currColumn = shtSearchPattern.ActivePosition.Column

            '検索パターンを選択中 かつ 最終行の検索パターンが空白の場合 かつ複写元が空白ではない
            If shtSearchPattern.ContainsFocus = True AndAlso _
               (currRow <> 0 And _
               shtSearchPattern.Item(1, shtSearchPattern.Rows.Count - 1).Text.Equals(String.Empty)) AndAlso _
               Not (shtSearchPattern.Item(1, currRow - 1).Text.Equals(String.Empty)) Then

                'データの複写
                CopyData(currRow)
                '行複写（設定ボタンの非表示もコントローラー内で行ってくれる）
                shtSearchPattern.Controller.CopyLine(currRow - 1, currRow)

                '行複写により貼り付けた先の選択困難を解決
                shtSearchPattern.ActivePosition = New GrapeCity.Win.ElTabelle.Position(currColumn, currRow)

            End If

        Catch ex As Exception
            ' Errors from either CopyData or CopyLine end up here, and once one is raised the
            ' steps after it are skipped.
            Dim msgId As String = "行複写の処理でエラーが発生しました。"
            UIUtil.ShowErrorMessage(msgId, ex)
        End Try
    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     Shift+F12押下時の処理を行います。（システム全終了）
    ''' </summary>
    ''' <remarks></remarks>
    ''' --------------------------------------------------------------------------------
    Private Sub frmZaiKcShiwakeErrorCheckShiji_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown

        Try
            'データ保存
            SaveData()
            ' Every open form is closed only if SaveData succeeds first.
            FormController.Instance.AllClose()

        Catch ex As Exception
            Dim msgId As String = "システム全終了時の処理でエラーが発生しました。"
            UIUtil.ShowErrorMessage(msgId, ex)
        End Try
    End Sub

#End Region

#Region "コントロール・バリデート"

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     会計期間月でEnter押下した時、または
    '''     会計期間月をクリック時日付が変わります
    ''' </summary>
    ''' <remarks></remarks>
    ''' --------------------------------------------------------------------------------
    Private Sub txtFromCheckKikanMonth_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtFromCheckKikanMonth.KeyExit

        ' On Enter, an empty From day is filled with the first day of the month entered, based on
        ' the output kind.
        Dim hojoMasterGW As ZaiFwTsukisuCalcLogicGW
        Try
            ' Other exit keys do nothing here.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter Then

                ' The day is filled only when the month has a value and the day is still empty, so
                ' a day the user typed is kept.
                If Not (txtFromCheckKikanMonth.Text.Equals(String.Empty)) And txtFromCheckKikanDay.Text.Equals(String.Empty) Then

                    hojoMasterGW = New ZaiFwTsukisuCalcLogicGW()
                    If optOutputKbn0.Checked Then
                        ' Output kind 0 uses 1 and kind 1 uses 0, the same mapping as m_Kikbn.
                        ' Only the Day part of the returned date is stored.
                        txtFromCheckKikanDay.Value = hojoMasterGW.GetTsukiFromDate(Me.UserContext, 1, _
                                                                         CInt(txtFromCheckKikanMonth.Text)).Day
                    ElseIf optOutputKbn1.Checked Then

                        txtFromCheckKikanDay.Value = hojoMasterGW.GetTsukiFromDate(Me.UserContext, 0, _
                                                                         CInt(txtFromCheckKikanMonth.Text)).Day
                    Else
                        ' This is reached when neither radio button is checked, and the message is
                        ' shown by the Catch below.
                        Throw New Pap05ArgumentException("出力区分にエラーデータがあります。")
                    End If

                End If

            End If

        Catch ex As Exception
            Dim msgId As String = "Enter押下時の処理でエラーが発生しました"
            UIUtil.ShowErrorMessage(msgId, ex)
        End Try
    End Sub
#End Region

End Class
