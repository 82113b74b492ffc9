' Event handlers and setup routines for the report settings form, working on in-memory report
' tables and one grid per table tab. InitHyoKbnTabSettei labels and hides the tabs and leaves
' Me.tabsIndex at the table count. That count bounds the table loops in InitChoHyoTabSheetSettei
' and in the radio button handler. InitChoHyoTabSheetSettei fills each grid and stamps every
' component row with the grid row it landed on (DisplayGyoRenbanOn); the radio handler and later
' edits filter on that row number. The grids keep the display name in column 1 and account codes
' from column 4 to Me.CellEnd. Me.hyoKbn, Me.columnPoint and Me.rowPoint are shared cursors that
' several handlers overwrite.
Option Explicit On '変数は明示的に定義する
Option Strict On '暗黙の型変換をさせない
Imports GrapeCity.Win.ElTabelle
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Partial Public Class frmZaiSpChohyobetsuSettei
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

#Region "変数宣言部"
#End Region

#Region "定数定義部"
#End Region

#Region "プライベート変数"

#End Region

#Region "プライベートメソッド"
    ''' <summary>
    ''' 表示ラジオボタン押下チェック処理
    ''' </summary>
    Private Sub optUnuseKamoku1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
         Handles optUnuseKamoku1.Click

        ' Any exception in the rebuild goes to the one error message below, so a partly rebuilt
        ' screen can remain on failure.
        Try
            '表示ラジオボタンがチェックされていない場合

            If Me.optUnuseKamoku1Kbn = False Then
                ''表示ラジオボタンチェック設定
                Me.optUnuseKamoku0Kbn = False
                ' The guard above makes a second click on an already selected button do nothing,
                ' so the full rebuild of every table runs only when the selection changes.
                Me.optUnuseKamoku1Kbn = True

                '赤字セルの描画を一旦く白く変更する場合
                Call Me.RedRawSettei(False)

                '現在選択されているタブインデックス
                Dim tabPoint As Integer = hyoKbn
                ' Number of grid rows for the current table, counted as distinct consecutive
                ' GyoRenban values among the rows whose DisplayGyoRenbanOn is 0 or more.
                Dim rowticount As Integer = 0
                '表示順番（帳表別タイプ3,4,10～14用）
                Dim hyoKbnName As New ArrayList

                '選択タブのインデックスの初期化
                Me.hyoKbn = 1

                '全てのタブに対するループ処理
                While Me.hyoKbn <= Me.tabsIndex
                    '表順リストクリア
                    hyoKbnName.Clear()

                    ''条件の設定
                    Dim sqlString As String = String.Format("ChohyoNumber = {0} AND HyoKbn = {1} AND 0 <= DisplayGyoRenbanOn", Me.ChohyoNumber, Me.hyoKbn)
                    ' Sorting by GyoRenban puts rows that share a line number next to each other,
                    ' and the count below depends on that order.
                    Dim zaiChohyoInyoKamokuRow As ZaiChohyoInyoKamokuData.M_ZaiChohyoInyoKamokuRow() = Me.GetChohyoInyoKamoku(sqlString, "GyoRenban ASC")

                    'カウントをゼロに初期化
                    rowticount = 0

                    ' Each row adds 1, and 1 is taken back when the next row has the same
                    ' GyoRenban. For GyoRenban 1,1,2,3,3 the count goes up five times and down at
                    ' indexes 0 and 3, which gives 3 grid rows.
                    Dim intCntr As Integer
                    'タブごとのカウント分ループ処理
                    For intCntr = 0 To zaiChohyoInyoKamokuRow.Length - 1

                        ''帳表別タイプ3,4,10～14のみ処理
                        Select Case Me.ChohyoNumber
                            '帳表別タイプ3,4,10～14の内訳表示順番を取得
                            Case 2, 3, 4, 10, 11, 12, 13, 14
                                ' The list gets each new GyoRenban once, in sorted order, so entry
                                ' n is the line number shown in the header of grid row n. It is
                                ' built only for report numbers 2, 3, 4 and 10 to 14.
                                If hyoKbnName.Count = 0 _
                                OrElse zaiChohyoInyoKamokuRow(intCntr).GyoRenban <> CInt(hyoKbnName.Item(hyoKbnName.Count - 1)) Then
                                    ' The value is stored in an ArrayList as Object, which is why
                                    ' the comparison above converts it back with CInt.
                                    hyoKbnName.Add(zaiChohyoInyoKamokuRow(intCntr).GyoRenban)
                                End If
                        End Select

                        'カウントをプラス１
                        rowticount = rowticount + 1

                        '一つ上の行番の行が等しい場合
                        If intCntr <> zaiChohyoInyoKamokuRow.Length - 1 _
                        AndAlso zaiChohyoInyoKamokuRow(intCntr).GyoRenban = zaiChohyoInyoKamokuRow(intCntr + 1).GyoRenban Then
                            '行数にマイナス１
                            rowticount = rowticount - 1
                        End If
                    Next

                    'データグリッド初期化
                    Call Me.InitializationSheet(rowticount)

                    ' The grid is sized to rowticount before this loop, so the header index
                    ' inRowCntr stays within the rows it has just created.
                    Dim inRowCntr As Integer
                    '行数分ループ処理
                    For inRowCntr = 0 To rowticount - 1

                        ''帳表別タイプ3,4,10～14のみ処理
                        Select Case Me.ChohyoNumber
                            '帳表別タイプ3,4,10～14の場合
                            '行見出しにに表順番を設定する
                            Case 2, 3, 4, 10, 11, 12, 13, 14
                                ' hyoKbnName has exactly rowticount entries for these report
                                ' numbers because both were built in the same pass over the same
                                ' rows.
                                Me.SelectSheet.RowHeaders(0, inRowCntr).Caption = CStr(hyoKbnName.Item(inRowCntr))
                        End Select

                        'レコード帳表行番入替処理
                        Call Me.SortKamokuCode(inRowCntr)

                        '条件の設定
                        Dim sqlCondition As String = String.Format("ChohyoNumber = {0} AND HyoKbn = {1} AND DisplayGyoRenbanOn = {2}", Me.ChohyoNumber, Me.hyoKbn, inRowCntr)
                        ' Rows for one grid row come back with ShiyoKbn descending, and only
                        ' element 0 decides below whether SheetReading is called for that row.
                        zaiChohyoInyoKamokuRow = Me.GetChohyoInyoKamoku(sqlCondition, "ShiyoKbn DESC, GyoRenban ASC")

                        '要素科目区分が科目の場合
                        If "1".Equals(zaiChohyoInyoKamokuRow(0).InyoKamokuKbn) Then
                            'シート内容読み込み処理
                            Call Me.SheetReading(inRowCntr)
                        End If

                    Next

                    ' The loop variable is the shared Me.hyoKbn itself, not a local copy, and it
                    ' also goes into the filter strings above.
                    Me.hyoKbn = Me.hyoKbn + 1

                End While

                '構成科目一覧クリア
                lstInyoKamoku.Items.Clear()
                ' Puts back the table index saved before the loop, because the loop left Me.hyoKbn
                ' one past the last table.
                Me.hyoKbn = tabPoint

                '赤字セルの描画を変更した後に描画する場合
                Call Me.RedRawSettei(True)

                '表示ラジオボタンチェック設定
                Me.optUnuseKamoku0Kbn = False
                ' Both flags are set again after the rebuild so they hold the same state the guard
                ' checked on entry.
                Me.optUnuseKamoku1Kbn = True
                '科目一覧非表示セルの表示
                Me.shtKamoku.Redraw = False

                '科目一覧のヘッダー1行を除く設定行の「行の可視」をTrueに設定
                Call SetKamokuRowVisible()

                ''科目一覧の背景色、前景色を黒い背景に白い文字に設定する
                Call SetKamokuSheetColor()

                '科目一覧の再描画を再開します
                Me.shtKamoku.Redraw = True

            End If
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("帳表別設定画面：表示するラジオボタン押下処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 確認ボタン押下処理
    ''' </summary>
    Private Sub btnBaseAffirmation_KeyDown(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles btnBaseAffirmation.Click

        ' The OK button closes the form the same way F12 does.
        Try
            '画面を閉じる
            Me.CloseMe()

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("帳表別設定画面：確認ボタン押下処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' F2KeyDown押下処理
    ''' </summary>
    Private Sub frmZaiSpChohyobetsuSettei_F2KeyDown() _
        Handles uclBaseFunction.F2KeyDown

        ' F2 and F3 scroll the account list sheet to its first or last page through PageScroll,
        ' whose second argument chooses the direction.
        Try
            '科目一覧シート1ページ目移動処理を呼ぶ
            Call Me.PageScroll(Me.shtKamoku, True)

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("帳表別設定画面：" & "F2KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' F3KeyDown押下処理
    ''' </summary>
    Private Sub frmZaiSpChohyobetsuSettei_F3KeyDown() _
        Handles uclBaseFunction.F3KeyDown

        Try
            '科目一覧シート最終ページ移動処理を呼ぶ
            Call Me.PageScroll(Me.shtKamoku, False)

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("帳表別設定画面：" & "F3KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' F5KeyDown押下処理
    ''' </summary>
    Private Sub frmZaiSpChohyobetsuSettei_F5KeyDown() _
        Handles uclBaseFunction.F5KeyDown

        ' Opens the heading settings form modally for this report. The Using block disposes of
        ' that form once the dialog returns.
        Try
            ' The key event can fire while the function is shown disabled, so the F5Enabled flag
            ' is checked again here.
            If Me.uclBaseFunction.F5Enabled = True Then
                '内訳見出し設定

                Using form As New frmZaiSpUchiwakeTitleSettei
                    '帳表番号を設定
                    form.ChohyoNumber = Me.ChohyoNumber
                    '帳表名を設定
                    form.ChohyoName = Me.m_ChohyoName
                    '内訳見出し設定画面表示
                    FormController.Instance.ShowDialog(form, Me, Nothing)
                End Using

            End If

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("帳表別設定画面：" & "F5KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' F9KeyDown押下処理
    ''' </summary>
    Private Sub frmZaiSpChohyobetsuSettei_F9KeyDown() _
        Handles uclBaseFunction.F9KeyDown

        ' F9 first commits the grid cell under the cursor, then saves the tables and opens the
        ' output form. The commit part runs only when the selected grid has rows.
        Try
            '科目一覧にアクティブセルが存在する場合
            If 0 < Me.SelectSheet.Rows.Count Then

                '現在の列を変数に格納
                Me.columnPoint = Me.SelectSheet.ActivePosition.Column
                '現在の行を変数に格納
                Me.rowPoint = Me.SelectSheet.ActivePosition.Row

                'グリホキー 次のボタンコントロールへ移動
                Me.SelectSheet.KeyAction(KeyAction.NextButtonControl)

                ''対象レコードの科目一覧の表示科目を要素科目一覧に追加する

                '構成科目一覧設定処理をよぶ
                Me.SetKamokuList(Me.rowPoint)

                ''以下の処理を実施する前に '指定(する/しない)に必須入力が設定されている必須チェックを行う

                '必須ではない場合なにもしない

                If Me.IsCheckBeforeUpdate(False) = False Then

                    ' A failed required check leaves the handler at once, so UpdateTable and the
                    ' output form are skipped as well.
                    Exit Sub

                End If

                ' The value is read from the cell position saved before the focus moved, so a
                ' change of the active cell during the steps above does not change which cell is
                ' committed.
                Call NaibuUpdate(NullReplace.NInt(Me.SelectSheet(Me.columnPoint, Me.rowPoint).Value))

                '要素科目一覧クリック処理
                Me.uclBaseFunction.Focus()

                'レコード帳表行番入替処理
                Me.SortKamokuCode(Me.rowPoint)

                '科目一覧の背景色、前景色を黒い背景に白い文字に設定する
                Call Me.SetKamokuSheetColor()


                '要素科目一覧の設定処理をよぶ
                Me.ChangeLstInyoKamoku(Me.rowPoint)

                ''処理を実施する前に必須チェックを行う
                Me.SelectSheet.Focus()


            End If

            ' This is reached when the grid has no rows, or when the required check passed and the
            ' cell was committed.
            UpdateTable()

            ' The output form receives only the report number. It is shown after UpdateTable, so
            ' it opens once the current edits have been saved.
            Using form As New frmZaiSpChohyobetsuSetteiOutput()
                ' 帳表番号を設定 
                form.ChohyoNumber = Me.ChohyoNumber
                'フォーム表示 
                FormController.Instance.ShowDialog(form, Me, Nothing)
            End Using
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("帳表別設定画面：F9KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F10KeyDown押下処理
    ''' </summary>
    Private Sub frmZaiSpChohyobetsuSettei_F10KeyDown() _
        Handles uclBaseFunction.F10KeyDown

        Try
            ' F10 moves the focus to the OK button. It does not close the form the way F12 does.
            Me.btnBaseAffirmation.Focus()

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("帳表別設定画面：" & "F10KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' F12KeyDown押下処理
    ''' </summary>
    Private Sub frmZaiSpChohyobetsuSettei_F12KeyDown() _
        Handles uclBaseFunction.F12KeyDown

        Try
            '画面を閉じる
            Me.CloseMe()

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("帳表別設定画面：" & "F12KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' シフトF6KeyDown押下処理
    ''' </summary>
    Private Sub uclBaseFunction_SF6KeyDown() _
        Handles uclBaseFunction.SF6KeyDown

        ' Tab indexes 0 to 5 map to shtChohyoInyoKamoku0 to 5. Any other index does nothing. SF6
        ' scrolls the sheet of the selected tab to its first page, and SF7 below scrolls it to the
        ' last page.
        Try
            ''選択されているタブに対し処理を行う
            If Me.mstHyoKbnName.SelectedTab.Index.Equals(0) Then
                '子帳票集計シート01 ページ目移動処理を呼ぶ
                Call Me.shtChohyoInyoKamoku0.Controller.PageScroll(True)
            ElseIf Me.mstHyoKbnName.SelectedTab.Index.Equals(1) Then
                '子帳票集計シート02 ページ目移動処理を呼ぶ 
                Call Me.shtChohyoInyoKamoku1.Controller.PageScroll(True)
            ElseIf Me.mstHyoKbnName.SelectedTab.Index.Equals(2) Then
                '子帳票集計シート03 ページ目移動処理を呼ぶ 
                Call Me.shtChohyoInyoKamoku2.Controller.PageScroll(True)
            ElseIf Me.mstHyoKbnName.SelectedTab.Index.Equals(3) Then
                '子帳票集計シート04 ページ目移動処理を呼ぶ 
                Call Me.shtChohyoInyoKamoku3.Controller.PageScroll(True)
            ElseIf Me.mstHyoKbnName.SelectedTab.Index.Equals(4) Then
                '子帳票集計シート05 ページ目移動処理を呼ぶ
                Call Me.shtChohyoInyoKamoku4.Controller.PageScroll(True)
            ElseIf Me.mstHyoKbnName.SelectedTab.Index.Equals(5) Then
                '子帳票集計シート06 ページ目移動処理を呼ぶ
                Call Me.shtChohyoInyoKamoku5.Controller.PageScroll(True)
            End If
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("帳表別設定画面：" & "SF6KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' シフトF7KeyDown押下処理
    ''' </summary>
    Private Sub uclBaseFunction_SF7KeyDown() _
        Handles uclBaseFunction.SF7KeyDown

        ' Same tab-to-sheet mapping as SF6, with PageScroll(False) to move to the last page.
        Try
            ''選択されているタブに対し処理を行う
            If Me.mstHyoKbnName.SelectedTab.Index.Equals(0) Then
                '子帳票集計シート01 最終ページ移動処理を呼ぶ
                Call Me.shtChohyoInyoKamoku0.Controller.PageScroll(False)
            ElseIf Me.mstHyoKbnName.SelectedTab.Index.Equals(1) Then
                '子帳票集計シート02 最終ページ移動処理を呼ぶ 
                Call Me.shtChohyoInyoKamoku1.Controller.PageScroll(False)
            ElseIf Me.mstHyoKbnName.SelectedTab.Index.Equals(2) Then
                '子帳票集計シート03 最終ページ移動処理を呼ぶ 
                Call Me.shtChohyoInyoKamoku2.Controller.PageScroll(False)
            ElseIf Me.mstHyoKbnName.SelectedTab.Index.Equals(3) Then
                '子帳票集計シート04 最終ページ移動処理を呼ぶ 
                Call Me.shtChohyoInyoKamoku3.Controller.PageScroll(False)
            ElseIf Me.mstHyoKbnName.SelectedTab.Index.Equals(4) Then
                '子帳票集計シート05 最終ページ移動処理を呼ぶ
                Call Me.shtChohyoInyoKamoku4.Controller.PageScroll(False)
            ElseIf Me.mstHyoKbnName.SelectedTab.Index.Equals(5) Then
                '子帳票集計シート06 最終ページ移動処理を呼ぶ
                Call Me.shtChohyoInyoKamoku5.Controller.PageScroll(False)
            End If
        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("帳表別設定画面：" & "SF7KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub


    ''' <summary>
    ''' 科目一覧ダブルクリック処理
    ''' </summary>
    Private Sub shtKamoku_CellDoubleClick(ByVal sender As Object, ByVal e As ClickEventArgs) _
        Handles shtKamoku.CellDoubleClick

        Try
            ' The code is added to the active row of whichever table grid is selected. The source
            ' is the row active in the account list sheet, column 0.
            Dim targetSheet As JalnorexSheetEx = Me.SelectSheet
            ' Nothing happens when column 4, the first code column, is disabled in that row.
            Dim targetRow As Integer = targetSheet.ActivePosition.Row

            '該当するセルが使用可能の場合
            If targetSheet(4, targetRow).Enabled = True Then
                '科目一覧行の科目コードを収集
                Dim kamokuCode As Integer = NullReplace.NInt(Me.shtKamoku(0, Me.shtKamoku.ActivePosition.Row).Value)

                ' -1 means no column was found yet. The value also means "do not insert" after a
                ' duplicate is found.
                Dim insertColumn As Integer = -1
                Dim chk As Integer

                ' Scans code columns 4 to Me.CellEnd. The first cell that reads as 0 becomes the
                ' insert position, and the scan stops as soon as any cell already holds the code.
                ' With values 101,0,205,0 in columns 4 to 7, code 300 goes into column 5. Code 205
                ' finds column 6, resets the position to -1, and nothing is added.
                For i As Integer = 4 To Me.CellEnd
                    chk = NullReplace.NInt(targetSheet(i, targetRow).Value)
                    ' Only the first cell that reads 0 is kept, because insertColumn must still be
                    ' -1 for the assignment to happen.
                    If chk = 0 AndAlso insertColumn = -1 Then
                        insertColumn = i
                    End If
                    '要素科目と科目コードが一致する場合、空のセルを入力位置としない
                    If NullReplace.NInt(targetSheet(i, targetRow).Value).Equals(kamokuCode) Then
                        ' Because of this reset, a code of 0 never gets inserted: it matches the
                        ' first empty cell, which was just picked.
                        insertColumn = -1
                        Exit For
                    End If
                Next

                '入力する先頭の空セルが見つかった場合
                If insertColumn <> -1 Then
                    ' Drawing is paused while the cell, the inner record, the row order and the
                    ' colors change together, and it resumes after the list is refreshed.
                    targetSheet.Redraw = False
                    ' The saved cursor is set to the new cell right after this, so NaibuUpdate and
                    ' the later calls read the value just written.
                    targetSheet(insertColumn, targetRow).Value = kamokuCode
                    Me.columnPoint = insertColumn
                    Me.rowPoint = targetRow
                    ' Reads back the cell just filled, so the code that was written is the value
                    ' passed.
                    Call Me.NaibuUpdate(NullReplace.NInt(Me.SelectSheet.Item(Me.columnPoint, Me.rowPoint).Value))

                    'レコード帳表行番入替処理
                    Me.SortKamokuCode(Me.rowPoint)

                    '科目一覧の背景色、前景色を黒い背景に白い文字に設定する
                    Call Me.SetKamokuSheetColor()

                    '要素科目一覧の設定処理をよぶ
                    Me.ChangeLstInyoKamoku(Me.rowPoint)
                    ' Drawing resumes only on this path. When no column was found, Redraw was
                    ' never turned off.
                    targetSheet.Redraw = True
                End If
            End If

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("帳表別設定画面：" & "科目コード設定処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' 表区分タブの設定処理
    ''' </summary>
    Private Sub InitHyoKbnTabSettei()
        ' Builds the tab captions from the table rows for this report. Each row fills the next
        ' tab, starting from tab 0.
        Dim selchohyohoKbnTBL() As DataRow
        ' The report number is concatenated straight into the DataTable.Select filter as a number.
        selchohyohoKbnTBL = zaiChohyoHyoKbnTBL.M_ZaiChohyoHyoKbn.Select("ChohyoNumber=" & Me.ChohyoNumber)
        ' Cast to the typed row array so the typed columns HyoKbn and HyoKbnName can be read.
        Dim possitionRow As ZaiChohyoHyoKbnData.M_ZaiChohyoHyoKbnRow() = CType(selchohyohoKbnTBL, ZaiChohyoHyoKbnData.M_ZaiChohyoHyoKbnRow())

        ' Me.tabsIndex is both this loop counter and the result. After the loop it equals the
        ' number of table rows, and the other routines use it as the last table number.
        Me.tabsIndex = 0
        ' Tab text is "HyoKbn.HyoKbnName". The Key is the tab position plus 1 as a string, so tab
        ' 0 has key "1".
        While Me.tabsIndex <= possitionRow.Length - 1
            ''タブ番号、タブ名文字列をタブに設定
            Me.mstHyoKbnName.Tabs(Me.tabsIndex).Text = NullReplace.NStr(possitionRow(Me.tabsIndex).HyoKbn) & "." & possitionRow(Me.tabsIndex).HyoKbnName
            '' タブキーのプロパティに タブ番号 + 1　を設定する
            Me.mstHyoKbnName.Tabs(Me.tabsIndex).Key = NullReplace.NStr(Me.tabsIndex + 1)
            ''業種区分「1.サービス業」の場合、「販管費の内訳等」の見出しを「損益計算書内訳」に変更する。ChohyoNumberが3,4の場合のみ。
            If Me.zaiBasicInfoTBL.M_ZaiBasicInfo(0).GyoshuKbn.Equals("1") Then
                ' Only for GyoshuKbn "1", read from row 0 of M_ZaiBasicInfo, which must exist:
                ' the HankanhiUchiwaketou heading becomes SonekikeisanUchiwake, for Zaimu
                ' only on report 3 and for SonotaSoshikiHoka only on report 4. Names must match exactly.
                If possitionRow(Me.tabsIndex).HyoKbnName = HankanhiUchiwaketou Then
                    ' The caption change depends on both the client kind and the report number.
                    ' Any other client kind or report number keeps the caption from the table.
                    If Me.UserContext.Komonsaki.Kubun = Framework.Data.KomonsakiKubun.Zaimu Then
                        Select Case Me.ChohyoNumber
                            Case 3
                                Me.mstHyoKbnName.Tabs(Me.tabsIndex).Text = possitionRow(Me.tabsIndex).HyoKbn & "." & SonekikeisanUchiwake
                        End Select
                    ElseIf Me.UserContext.Komonsaki.Kubun = Framework.Data.KomonsakiKubun.SonotaSoshikiHoka Then
                        Select Case Me.ChohyoNumber
                            Case 4
                                Me.mstHyoKbnName.Tabs(Me.tabsIndex).Text = possitionRow(Me.tabsIndex).HyoKbn & "." & SonekikeisanUchiwake
                        End Select
                    End If
                End If
                ' Like the heading change above, this runs only when GyoshuKbn is "1". For reports
                ' 1, 7 and 9 it hides the tab whose name equals HankanhiUchiwake, but that tab
                ' still counts in tabsIndex.
                Select Case Me.ChohyoNumber
                    Case 1, 7, 9
                        If possitionRow(Me.tabsIndex).HyoKbnName = HankanhiUchiwake Then
                            Me.mstHyoKbnName.Tabs(Me.tabsIndex).Visible = False
                        End If
                End Select
            End If
            ' Advancing Me.tabsIndex here is what ends the While loop.
            Me.tabsIndex = Me.tabsIndex + 1
        End While

        ''設定されていないタブがある場合タブを表示しない
        If 0 < 6 - Me.tabsIndex Then
            ' The form holds six tabs, indexes 0 to 5, and those with no table row are hidden.
            ' With 4 table rows, tabsIndex ends at 4 and tabs 4 and 5 are hidden.
            For intlcntr As Integer = Me.tabsIndex To 5
                Me.mstHyoKbnName.Tabs(intlcntr).Visible = False
            Next
        End If

    End Sub
    ''' <summary>
    ''' 帳表別設定タブシートの行列設定処理
    ''' </summary>
    Private Sub InitChoHyoTabSheetSettei()
        ' Counts the component rows whose account ID was not found in the account table. When
        ' every row of a line is missing, the line gets a single placeholder record.
        Dim selKamokuDiff As Integer 'フィルターで選択された網掛け（内部）の件数
        Dim selChohyoOrderTBL As ZaiChohyoOrderData.M_ZaiChohyoOrderRow()
        Dim selChohyoKamokuTBL As ZaiChohyoInyoKamokuData.M_ZaiChohyoInyoKamokuRow()
        Dim selGokeiKamokuTBL As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow()
        Dim selKanjoKamokuTBL As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow()
        Dim inRowCount As Integer
        Dim cellCount As Integer

        ' Goes through tables 1 to Me.tabsIndex. Rows with TokushuLineKbn 0 give one grid row
        ' each, in the order Select returns them.
        Me.hyoKbn = 1
        While Me.hyoKbn <= Me.tabsIndex
            'フィルターを選択する
            Dim chohyoOrderRows() As DataRow
            ' Only rows with TokushuLineKbn = 0 become grid rows. Rows with other values are left
            ' out of the grid here.
            chohyoOrderRows = Me.zaiChohyoOrderTBL.M_ZaiChohyoOrder.Select(String.Format("ChohyoNumber = {0} AND HyoKbn = {1} AND TokushuLineKbn = 0", Me.ChohyoNumber, Me.hyoKbn))
            selChohyoOrderTBL = CType(chohyoOrderRows, ZaiChohyoOrderData.M_ZaiChohyoOrderRow())
            ' The row count and row height are reset only when more than one row was selected.
            ' With 0 or 1 rows the grid keeps its earlier size.
            If 1 < selChohyoOrderTBL.Length Then
                'データグリッドの行の件数を設定
                Me.SelectSheet.MaxRows = selChohyoOrderTBL.Length
                '行の高さをデフォルトの高さに設定する
                Me.SelectSheet.Rows.SetAllRowsHeight(Me.SelectSheet.Rows(0).Height)
            End If

            'フィルターの件数分処理を行う
            For inRowCount = 0 To selChohyoOrderTBL.Length - 1

                ''帳表別タイプ3,4,10～14の場合、行見出しに表順番を設定する
                Select Case Me.ChohyoNumber
                    Case 2, 3, 4, 10, 11, 12, 13, 14
                        ' For these report numbers the row header shows the line's Renban instead
                        ' of the grid position.
                        Me.SelectSheet.RowHeaders(0, inRowCount).Caption = selChohyoOrderTBL(inRowCount).Renban.ToString
                End Select

                ' Records the grid row on the order row, so each order row can be matched back to
                ' the grid position it was given.
                selChohyoOrderTBL(inRowCount)("DisplayGyoRenban") = inRowCount
                'Where条件設定
                Dim inworkWhere As New StringBuilder
                inworkWhere.AppendFormat("ChohyoNumber = {0}", Me.ChohyoNumber)
                inworkWhere.AppendFormat(" AND HyoKbn = {0}", Me.hyoKbn)
                inworkWhere.AppendFormat(" AND GyoRenban = {0}", selChohyoOrderTBL(inRowCount).Renban)
                ' The component rows of this line are found by GyoRenban equal to the order row's
                ' Renban.
                selChohyoKamokuTBL = Me.GetChohyoInyoKamoku(inworkWhere.ToString, "GyoRenban ASC")

                If 0 < selChohyoKamokuTBL.Length Then
                    ' Column 4 is the first code column, the same start that the double-click
                    ' insert scan uses.
                    cellCount = 4
                    '要素科目区分「0：科目」の場合
                    If "0".Equals(selChohyoKamokuTBL(0).InyoKamokuKbn) Then
                        ' The counter is reset for each line, so missing rows from earlier lines
                        ' do not add up.
                        selKamokuDiff = 0

                        For inListCntr As Integer = 0 To selChohyoKamokuTBL.Length - 1
                            inworkWhere.Remove(0, inworkWhere.Length)
                            ' The StringBuilder is cleared and reused for each lookup, so the
                            ' filter holds only the current internal ID.
                            inworkWhere.AppendFormat("KamokuNaibuID = {0}", selChohyoKamokuTBL(inListCntr).InyoKamokuNaibuID)
                            '科目情報を持つテーブルから、レコード取得
                            selKanjoKamokuTBL = CType(Me.zaiKanjoKamokuTBL.M_ZaiKanjoKamoku.Select(inworkWhere.ToString), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
                            If Not selKanjoKamokuTBL.Length = 0 Then
                                ' Each component that is found puts its code in the next column,
                                ' and the code is also added to kamokuList as a table, row, code
                                ' triple.
                                Me.SelectSheet(cellCount, inRowCount).Value = selKanjoKamokuTBL(0).KamokuCode
                                ' Only the first component, inListCntr 0, sets the display name in
                                ' column 1. A NameKbn of "0" takes the account name. Otherwise the
                                ' printed or display name is chosen by report number: ShiteiNameP
                                ' for 7 to 9, ShiteiHyojiNameH for 11, ShiteiHyojiNameP for the
                                ' rest.
                                kamokuList.Rows.Add(Me.hyoKbn, inRowCount, selKanjoKamokuTBL(0).KamokuCode)
                                ''表示科目名選択行の場合、表示科目名を勘定科目名に設定
                                If inListCntr.Equals(0) Then
                                    '名称区分「0：科目名」の場合
                                    If "0".Equals(selChohyoOrderTBL(inRowCount).NameKbn) Then
                                        Me.SelectSheet(1, inRowCount).Value = selKanjoKamokuTBL(0).KamokuName
                                    Else
                                        '帳表別分類の場合、指定印字名
                                        Select Case Me.ChohyoNumber
                                            Case 7, 8, 9
                                                Me.SelectSheet(1, inRowCount).Value = selChohyoOrderTBL(inRowCount).ShiteiNameP
                                            Case 11
                                                Me.SelectSheet(1, inRowCount).Value = selChohyoOrderTBL(inRowCount).ShiteiHyojiNameH
                                            Case Else
                                                Me.SelectSheet(1, inRowCount).Value = selChohyoOrderTBL(inRowCount).ShiteiHyojiNameP
                                        End Select
                                    End If
                                End If
                                ' Copies the account details into the component row so later
                                ' filters and sorts can use them without a new lookup. The name
                                ' follows the same NameKbn and report-number rule as column 1.
                                selChohyoKamokuTBL(inListCntr)("KamokuCode") = selKanjoKamokuTBL(0).KamokuCode
                                selChohyoKamokuTBL(inListCntr)("KamokuCodeChar") = selKanjoKamokuTBL(0).KamokuCodeChar
                                selChohyoKamokuTBL(inListCntr)("ShiyoKbn") = selKanjoKamokuTBL(0).ShiyoKbn
                                '名称区分「0：科目名」の場合
                                If "0".Equals(selChohyoOrderTBL(inRowCount).NameKbn) Then
                                    selChohyoKamokuTBL(inListCntr)("ChohyoKamokuName") = selKanjoKamokuTBL(0).KamokuName
                                Else
                                    '帳表別分類の場合、指定印字名
                                    Select Case Me.ChohyoNumber
                                        Case 7, 8, 9
                                            selChohyoKamokuTBL(inListCntr)("ChohyoKamokuName") = selChohyoOrderTBL(inRowCount).ShiteiNameP
                                        Case 11
                                            selChohyoKamokuTBL(inListCntr)("ChohyoKamokuName") = selChohyoOrderTBL(inRowCount).ShiteiHyojiNameH
                                        Case Else
                                            selChohyoKamokuTBL(inListCntr)("ChohyoKamokuName") = selChohyoOrderTBL(inRowCount).ShiteiHyojiNameP
                                    End Select
                                End If
                                ' This stamp makes the row pass the DisplayGyoRenbanOn filters in
                                ' the radio button handler, which match rows by grid row.
                                selChohyoKamokuTBL(inListCntr)("DisplayGyoRenbanOn") = inRowCount
                            Else
                                ' selChohyoKamokuTBL is an array, so removing the row from the
                                ' table does not shift the indexes of this loop.
                                Me.zaiChohyoInyoKamokuTBL.M_ZaiChohyoInyoKamoku.RemoveM_ZaiChohyoInyoKamokuRow(selChohyoKamokuTBL(inListCntr))
                                selKamokuDiff = selKamokuDiff + 1
                                ' With 3 linked rows that are all missing, the third removal makes
                                ' the count 3, equal to Length, and one placeholder with kind 0 is
                                ' added. If any of the 3 is found, no placeholder is added.
                                If selKamokuDiff.Equals(selChohyoKamokuTBL.Length) Then
                                    Call Me.AddNaibuRecord(selChohyoOrderTBL(inRowCount), inRowCount, 0)
                                End If
                            End If
                            '列件数カウントをインクリメント
                            cellCount = cellCount + 1
                            ' cellCount goes up even for rows that were not found, so such a row
                            ' leaves its column empty. Rows beyond column Me.CellEnd are not
                            ' processed, and their DisplayGyoRenbanOn is not set.
                            If Me.CellEnd < cellCount Then
                                Exit For
                            End If
                        Next
                    Else
                        inworkWhere.Remove(0, inworkWhere.Length)
                        ' Any kind other than "0" is treated as a total line, and only its first
                        ' component row is looked up, by GokeiNaibuID.
                        inworkWhere.AppendFormat("GokeiNaibuID = {0}", selChohyoKamokuTBL(0).InyoKamokuNaibuID)
                        selGokeiKamokuTBL = CType(Me.zaiGokeiKamokuTBL.M_ZaiGokeiKamoku.Select(inworkWhere.ToString), ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow())
                        If 0 < selGokeiKamokuTBL.Length Then
                            '名称区分「0：科目名」の場合
                            If "0".Equals(selChohyoOrderTBL(inRowCount).NameKbn) Then
                                Me.SelectSheet(1, inRowCount).Value = selGokeiKamokuTBL(0).GokeiName
                            Else
                                '帳表別分類の場合、指定印字名
                                Select Case Me.ChohyoNumber
                                    Case 7, 8, 9
                                        Me.SelectSheet(1, inRowCount).Value = selChohyoOrderTBL(inRowCount).ShiteiNameP
                                    Case 11
                                        Me.SelectSheet(1, inRowCount).Value = selChohyoOrderTBL(inRowCount).ShiteiHyojiNameH
                                    Case Else
                                        Me.SelectSheet(1, inRowCount).Value = selChohyoOrderTBL(inRowCount).ShiteiHyojiNameP
                                End Select
                            End If
                            ' A total line always gets ShiyoKbn "1", and its stored name is copied
                            ' from the cell just filled, so both follow the same NameKbn rule.
                            selChohyoKamokuTBL(0)("ShiyoKbn") = "1"
                            selChohyoKamokuTBL(0)("ChohyoKamokuName") = Me.SelectSheet(1, inRowCount).Value
                            selChohyoKamokuTBL(0)("DisplayGyoRenbanOn") = inRowCount
                        Else
                            ' A total whose ID is not found is replaced by a placeholder record
                            ' with kind 1, while a missing account uses kind 0.
                            Me.zaiChohyoInyoKamokuTBL.M_ZaiChohyoInyoKamoku.RemoveM_ZaiChohyoInyoKamokuRow(selChohyoKamokuTBL(0))
                            Call Me.AddNaibuRecord(selChohyoOrderTBL(inRowCount), inRowCount, 1)
                        End If
                    End If

                    ''名称括弧区分が下記以外の場合
                    If Not "0".Equals(selChohyoOrderTBL(inRowCount).NameKakkoKbn) Then
                        ''名称括弧区分による処理への分岐
                        Call Me.KakkoSettei(NullReplace.NInt(selChohyoOrderTBL(inRowCount).NameKakkoKbn), inRowCount)
                    End If

                Else
                    ' A line with no component rows still gets a placeholder record with kind 0
                    ' for its grid row.
                    Call Me.AddNaibuRecord(selChohyoOrderTBL(inRowCount), inRowCount, 0)
                End If

            Next inRowCount
            ''タブが選択タブと一致した場合、抜ける
            If Me.tabsIndex < Me.hyoKbn Then
                Exit While
            End If
            Me.hyoKbn = Me.hyoKbn + 1
        End While
        ' Leaves Me.hyoKbn at table 1 once the setup has finished.
        Me.hyoKbn = NullReplace.NInt("1")
    End Sub
#End Region

End Class
