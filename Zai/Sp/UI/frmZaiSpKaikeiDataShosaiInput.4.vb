' Handles the function keys, the confirm button, Tab and Shift+Tab movement, and guide selections
' for a form whose grid dgdKaikeiDataShosai holds detail rows. Each row has an item name (column
' 0) and a department code (column 1), followed by code/name column pairs (2/3, 4/5, 6/7, 8/9) for
' data type, year division, month-count division and previous-month division. Inserting, deleting
' and copying rows all work from the grid's active row, and the insert and delete handlers keep
' the row count at GridFixRowCount. F9 validates the form, copies the header fields and every grid
' row with an item name into two typed datasets, and passes them to the modal output form. While a
' guide is open, SF2/SF3 page through it; closing a guide writes its selected code and name into
' the active row and clears those two keys again.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI

Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports GrapeCity.Win.ElTabelle


Partial Public Class frmZaiSpKaikeiDataShosaiInput
    Inherits frmZaiFwFormBase

#Region "定数"

#End Region

#Region "コントロール"

#End Region

#Region "XMLストレージ"

#End Region

#Region "イベント"

#Region "ファンクションイベント"

    '''-------------------------------------------------------------------------------
    ''' <summary>
    '''     F7キー(行挿入)を押した時の処理 </summary>
    ''' <remarks>
    ''' </remarks>
    '''-------------------------------------------------------------------------------
    Private Sub uclBaseFunction_F7KeyDown() Handles uclBaseFunction.F7KeyDown
        ' Insertion pushes every row down by one and then drops the bottom row, so it is refused
        ' when the last row holds an item name or any of the five code columns 1, 2, 4, 6 and 8.
        ' Name columns are not checked, because each one is only filled together with its code.
        Try
            '挿入処理

            '最終行になにか入力されている場合は行挿入しない
            Dim lastRow As Integer = dgdKaikeiDataShosai.MaxMRows - 1
            '項目名
            If Not String.Empty.Equals(dgdKaikeiDataShosai(lastRow, 0, 0).Text) Then
                Return
            End If
            '部門コード
            If Not String.Empty.Equals(dgdKaikeiDataShosai(lastRow, 1, 0).Text) Then
                Return
            End If
            'データ種別(名称は5行目なのでここでは値で評価)
            If Not String.Empty.Equals(dgdKaikeiDataShosai(lastRow, 2, 0).Text) Then
                Return
            End If
            '年度区分(名称は7行目なのでここでは値で評価)
            If Not String.Empty.Equals(dgdKaikeiDataShosai(lastRow, 4, 0).Text) Then
                Return
            End If
            '月数区分(月数区分名称は9行目なのでここでは値を評価）
            If Not String.Empty.Equals(dgdKaikeiDataShosai(lastRow, 6, 0).Text) Then
                Return
            End If
            '前月区分(ここでは値で評価)
            If Not String.Empty.Equals(dgdKaikeiDataShosai(lastRow, 8, 0).Text) Then
                Return
            End If

            ' The new blank line goes in at the active row's index, and the row that was there
            ' moves down one place.
            Dim insertPosision As Integer

            insertPosision = dgdKaikeiDataShosai.ActivePosition.MRow
            'ガイドコントロールを閉じる
            DeleteGuideContorol(False)

            '描画停止
            dgdKaikeiDataShosai.Redraw = False

            ' If the grid held GridFixRowCount rows (say 20, indices 0 to 19), the insert makes 21
            ' rows and DeleteLine(20) removes the one pushed past the end. That is the last row
            ' checked empty above, so the grid is back to 20 rows and no data is lost.
            dgdKaikeiDataShosai.Controller.InsertLine(insertPosision)
            '通番を振り直し
            InitMultiRowData(dgdKaikeiDataShosai.ActivePosition.MRow)
            '一番下の行を消す
            dgdKaikeiDataShosai.Controller.DeleteLine(GridFixRowCount)

            ' Row header numbers from the insert position downward have shifted by one and are
            ' renumbered here.
            ReNumberMRowHeaderNo(insertPosision)
            'アクティブセルを挿入位置セルに設定
            dgdKaikeiDataShosai.ActivePosition = New MPosition(insertPosision, 0, 0)

        Catch ex As Exception
            '例外が発生
            ' エラーメッセージ出力
            UIUtil.ShowErrorMessage("F7キー(行挿入)が押された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            ' Finally also runs for the early Returns in the emptiness check, so redraw is
            ' switched back on whichever way the method leaves.
            dgdKaikeiDataShosai.Redraw = True
        End Try

    End Sub

    '''-------------------------------------------------------------------------------
    ''' <summary>
    '''     F8キー(行削除)を押した時の処理 </summary>
    ''' <remarks>
    ''' 表示されている明細を削除する
    ''' </remarks>
    '''-------------------------------------------------------------------------------
    Private Sub uclBaseFunction_F8KeyDown() Handles uclBaseFunction.F8KeyDown
        '削除処理
        Try
            ' The grid is only changed when the user answers Yes to the MsgDelete prompt; any
            ' other answer leaves every row untouched.
            If UIUtil.ShowMessage(UserContext, MsgDelete, "", "", "", "", "", "") = DialogResult.Yes Then
                DeleteGuideContorol(False)

                '描画停止
                dgdKaikeiDataShosai.Redraw = False

                '削除する位置を示す行インデックス
                Dim removePosision As Integer = dgdKaikeiDataShosai.ActivePosition.MRow
                ' Removing the active row moves every row below it up one place, so header numbers
                ' are renumbered from that index.
                dgdKaikeiDataShosai.Controller.DeleteLine(removePosision)
                ReNumberMRowHeaderNo(removePosision)
                '新しい行のデータを取得できるようにしておく
                Dim lastRow As Integer = dgdKaikeiDataShosai.MaxMRows

                ' MaxMRows is read after the delete, so it is also the index the appended row will
                ' get. Example: with GridFixRowCount 20, deleting leaves 19 rows, lastRow is 19,
                ' AddLine creates index 19 and InitMultiRowData(19) prepares it, restoring 20
                ' rows.
                If lastRow < GridFixRowCount Then
                    dgdKaikeiDataShosai.Controller.AddLine()
                    InitMultiRowData(lastRow)
                End If

                ' The cursor stays at the same index, which now shows the row that followed the
                ' deleted one.
                dgdKaikeiDataShosai.ActivePosition = New MPosition(removePosision, 0, 0)
            End If

        Catch ex As Exception
            '例外が発生
            ' エラーメッセージ出力
            UIUtil.ShowErrorMessage("F8キー(行削除)が押された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            ' Runs when the user declines too; redraw was never switched off then, so setting it
            ' again changes nothing visible.
            dgdKaikeiDataShosai.Redraw = True
        End Try

    End Sub

    '''-------------------------------------------------------------------------------
    ''' <summary>
    '''     F9キー(出力指示)を押した時の処理 </summary>
    ''' <remarks>
    ''' </remarks>
    '''-------------------------------------------------------------------------------
    Private Sub uclBaseFunction_F9KeyDown() Handles uclBaseFunction.F9KeyDown

        ' The order matters: form-level validation first, then the open guide is closed, old error
        ' marks are cleared, blanks are stripped, and only then is the input checked, so the check
        ' sees trimmed values and a fresh error state. A failed check returns before any output
        ' data is built.
        Try
            '入力チェック
            If Not Me.Validate() Then
                Return
            End If

            DeleteGuideContorol(False)

            '表題名、ファイル設定項目名をクリア
            txtHyodaiName.ClearError()
            txtFileNameShitei.ClearError()

            'マルチヘッダのエラー表示をクリア
            ClearSheetError()

            'データに含まれる空白除去
            RemoveSpace()

            '入力チェック
            If Not IsValidInputData() Then
                Return
            End If

            Dim outputHolder As ZaiSpKaikeiDataOutputHolder
            Dim outputData As CZaiKaikeiDataExportShijiOutputData
            Dim dataRow As CZaiKaikeiDataExportShijiOutputData.C_ZaiKaikeiDataExportShijiOutputRow

            ' The header dataset always holds exactly one row, built from the title, the three
            ' label names and the output file name.
            outputHolder = New ZaiSpKaikeiDataOutputHolder()
            outputData = New CZaiKaikeiDataExportShijiOutputData()

            dataRow = outputData.C_ZaiKaikeiDataExportShijiOutput.NewC_ZaiKaikeiDataExportShijiOutputRow()
            ' The sort number comes from the shared data holder, not from the grid.
            dataRow.SortNumber = MyDataHolder.SelectSortNumber
            dataRow.Hyodai = txtHyodaiName.Text
            dataRow.DataKbnName = lblDataKbnName.Text
            dataRow.KessanShiwakeKbnName = lblKessanShiwakeName.Text
            dataRow.MeisaiGokeiKbnName = lblMeisaiGokeiName.Text
            dataRow.OutputFileName = txtFileNameShitei.Text
            outputData.C_ZaiKaikeiDataExportShijiOutput.AddC_ZaiKaikeiDataExportShijiOutputRow(dataRow)
            ' AcceptChanges marks the added row Unchanged, so code reading RowState downstream
            ' does not see it as a pending insert.
            outputData.C_ZaiKaikeiDataExportShijiOutput.AcceptChanges()

            outputHolder.KaikeiDataExportShiji = outputData


            '項目名リストを設定
            Dim dataShosaiOutputRow As CZaiKaikeiDataExportShijiShosaiOutputData.C_ZaiKaikeiDataExportShijiShosaiOutputRow
            Dim dataShosaiOutputData As CZaiKaikeiDataExportShijiShosaiOutputData
            Dim dataShosaiTable As CZaiKaikeiDataExportShijiShosaiOutputData.C_ZaiKaikeiDataExportShijiShosaiOutputDataTable
            Dim j As Integer
            Dim strKoumokuName As String
            Dim strDataTypeName As String
            Dim strBumonCode As String
            Dim strNendoKbn As String
            Dim strTsikisuKbn As String
            Dim strZengetsuKbn As String

            ' j numbers only the rows that are actually written, so SortNumber stays gapless.
            j = 0
            dataShosaiOutputData = New CZaiKaikeiDataExportShijiShosaiOutputData()
            dataShosaiTable = dataShosaiOutputData.C_ZaiKaikeiDataExportShijiShosaiOutput

            ' Every grid row is scanned, including blank ones left by insert and delete.
            Dim maxRow As Integer = dgdKaikeiDataShosai.MaxMRows - 1
            For i As Integer = 0 To maxRow
                ' After RTrim an all-space item name becomes empty, and that row is skipped
                ' completely, whatever its other cells hold.
                strKoumokuName = RTrim(dgdKaikeiDataShosai(i, 0, 0).Text)
                If strKoumokuName.Equals(String.Empty) Then
                    Continue For
                End If
                ' Apart from the department code in column 1, the row takes the name columns 3, 5,
                ' 7 and 9 rather than the codes, so the output carries display names.
                strDataTypeName = dgdKaikeiDataShosai(i, 3, 0).Text
                strBumonCode = RTrim(dgdKaikeiDataShosai(i, 1, 0).Text)
                strNendoKbn = dgdKaikeiDataShosai(i, 5, 0).Text
                strTsikisuKbn = dgdKaikeiDataShosai(i, 7, 0).Text
                strZengetsuKbn = dgdKaikeiDataShosai(i, 9, 0).Text

                ' Example: if rows 0 and 2 have item names and row 1 is blank, they get SortNumber
                ' 1 and 2 and row 1 leaves no gap.
                j = j + 1
                dataShosaiOutputRow = dataShosaiTable.NewC_ZaiKaikeiDataExportShijiShosaiOutputRow()
                dataShosaiOutputRow.SortNumber = j
                dataShosaiOutputRow.KoumokuName = strKoumokuName
                dataShosaiOutputRow.BumonCode = strBumonCode
                dataShosaiOutputRow.DataTypeName = strDataTypeName
                dataShosaiOutputRow.NendoKbnName = strNendoKbn
                dataShosaiOutputRow.TsukisuName = strTsikisuKbn
                dataShosaiOutputRow.ZengetsuKbnName = strZengetsuKbn
                dataShosaiTable.AddC_ZaiKaikeiDataExportShijiShosaiOutputRow(dataShosaiOutputRow)
            Next

            ' As with the header, the detail rows are accepted so they reach the output form as
            ' Unchanged.
            dataShosaiTable.AcceptChanges()

            outputHolder.KaikeiDataExportShijiShosai = dataShosaiOutputData

            ' The output form runs modally with the holder as its input, and Using disposes it
            ' once the dialog returns.
            Using frmOutPut As New frmZaiSpKaikeiDataOutput()
                ''会計データ出力画面
                FormController.Instance.ShowDialog(frmOutPut, Me, outputHolder)
            End Using

        Catch ex As Exception
            '例外が発生
            ' エラーメッセージ出力
            UIUtil.ShowErrorMessage("F9キー(出力指示)が押された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    '''-------------------------------------------------------------------------------
    ''' <summary>
    '''     F10キー(確認へ)を押した時の処理 </summary>
    ''' <remarks>
    ''' </remarks>
    '''-------------------------------------------------------------------------------
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        Try
            ' Only moves focus to the confirm button; closing the form still needs that button to
            ' be pressed.
            btnBaseAffirmation.Focus()


        Catch ex As Exception
            '例外が発生
            ' エラーメッセージ出力
            UIUtil.ShowErrorMessage("F10キー(確認へ)が押された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    '''-------------------------------------------------------------------------------
    ''' <summary>
    '''     F12キー(終了)を押した時の処理 </summary>
    ''' <remarks>
    ''' </remarks>
    '''-------------------------------------------------------------------------------
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            ' Closes the form directly, with no check for unsaved grid input.
            Me.Close()

        Catch ex As Exception
            '例外が発生
            ' エラーメッセージ出力
            UIUtil.ShowErrorMessage("F12キー(終了)が押された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    '''-------------------------------------------------------------------------------
    ''' <summary>
    '''     SF2キー(案内前進)を押した時の処理 </summary>
    ''' <remarks>
    ''' </remarks>
    '''-------------------------------------------------------------------------------
    Private Sub uclBaseFunction_SF2KeyDown() Handles uclBaseFunction.SF2KeyDown
        ' The guides are tested in a fixed order and only the first one shown is paged forward.
        ' When no guide is shown, the key does nothing.
        Try
            If guiDataType.IsShowGuide() Then
                guiDataType.PageScroll(True)
                Return
            End If

            '年度区分ガイコントロールのページスクロール
            If guiNendoKbn.IsShowGuide() Then
                guiNendoKbn.PageScroll(True)
                Return
            End If


            'tsukisuガイコントロールのページスクロール
            If guiTsukisu.IsShowGuide() Then
                guiTsukisu.PageScroll(True)
                Return
            End If


            '前月区分ガイコントロールのページスクロール
            If guiZengetsuKbn.IsShowGuide() Then
                guiZengetsuKbn.PageScroll(True)
                Return
            End If
        Catch ex As Exception
            '例外が発生
            ' エラーメッセージ出力
            UIUtil.ShowErrorMessage("SF2キー(案内前進)が押された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub


    '''-------------------------------------------------------------------------------
    ''' <summary>
    '''     SF3キー(案内後退)を押した時の処理 </summary>
    ''' <remarks>
    ''' </remarks>
    '''-------------------------------------------------------------------------------
    Private Sub uclBaseFunction_SF3KeyDown() Handles uclBaseFunction.SF3KeyDown
        ' Same order as the SF2 handler, paging backward instead; year division is checked second,
        ' after data type.
        Try
            If guiDataType.IsShowGuide() Then

                guiDataType.PageScroll(False)
                Return

            End If

            If guiNendoKbn.IsShowGuide() Then
                guiNendoKbn.PageScroll(False)
                Return
            End If
            'tsukisuガイコントロールのページスクロール
            If guiTsukisu.IsShowGuide() Then
                guiTsukisu.PageScroll(False)
                Return
            End If


            '前月区分ガイコントロールのページスクロール
            If guiZengetsuKbn.IsShowGuide() Then
                guiZengetsuKbn.PageScroll(False)
                Return
            End If

        Catch ex As Exception
            '例外が発生
            ' エラーメッセージ出力
            UIUtil.ShowErrorMessage("SF3キー(案内後退)が押された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    '''-------------------------------------------------------------------------------
    ''' <summary>
    '''     SF6キー(明細前進)を押した時の処理 </summary>
    ''' <remarks>
    ''' </remarks>
    '''-------------------------------------------------------------------------------
    Private Sub uclBaseFunction_SF6KeyDown() Handles uclBaseFunction.SF6KeyDown
        Try
            ' Pages the grid itself forward, independent of any open guide.
            dgdKaikeiDataShosai.Controller.PageScroll(True)

        Catch ex As Exception
            '例外が発生
            ' エラーメッセージ出力
            UIUtil.ShowErrorMessage("SF6キー(明細前進)が押された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    '''-------------------------------------------------------------------------------
    ''' <summary>
    '''     SF7キー(明細後退)を押した時の処理 </summary>
    ''' <remarks>
    ''' </remarks>
    '''-------------------------------------------------------------------------------
    Private Sub uclBaseFunction_SF7KeyDown() Handles uclBaseFunction.SF7KeyDown
        Try
            ' Pages the grid backward.
            dgdKaikeiDataShosai.Controller.PageScroll(False)

        Catch ex As Exception
            '例外が発生
            ' エラーメッセージ出力
            UIUtil.ShowErrorMessage("SF7キー(明細後退)が押された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    '''-------------------------------------------------------------------------------
    ''' <summary>
    '''     SF8キー(行複写)を押した時の処理 </summary>
    ''' <remarks>
    ''' </remarks>
    '''-------------------------------------------------------------------------------
    Private Sub uclBaseFunction_SF8KeyDown() Handles uclBaseFunction.SF8KeyDown
        ' Copying needs a row above the active one, so nothing happens on row 0. The If/ElseIf
        ' covers every integer value, so newRowIndex is always set before CopyLine uses it.
        Try
            Dim newRowIndex As Integer
            'カーソルが該当する行A
            Dim fromRowIndex As Integer = dgdKaikeiDataShosai.ActivePosition.MRow

            '複製された行を挿入する行
            If Not fromRowIndex = 0 Then
                ' fromRowIndex > 0 の時 
                newRowIndex = fromRowIndex - 1
            ElseIf fromRowIndex = 0 Then
                ' fromRowIndex = 0 の時 
                Return
            End If

            'ガイドコントロールを閉じる
            DeleteGuideContorol(False)
            '描画停止
            dgdKaikeiDataShosai.Redraw = False

            ' The cursor is put on column 0 of the active row before the copy, so the copy is
            ' always made with the cursor at the row's first column.
            If Not dgdKaikeiDataShosai.ActivePosition.Column = 0 Then
                'アクティブセルを該当行の0列に設定
                dgdKaikeiDataShosai.ActivePosition = New MPosition(fromRowIndex, 0, 0)
            End If

            '行複写
            dgdKaikeiDataShosai.Controller.CopyLine(newRowIndex, fromRowIndex)

            '行複写したのがシート最終行でなければ次の行にフォーカスを設定
            If Not fromRowIndex = dgdKaikeiDataShosai.MaxMRows - 1 Then

                ' CopyLine is given the row above and the active row. Unless the active row is the
                ' last one, the cursor then moves to column 0 of the next row.
                dgdKaikeiDataShosai.ActivePosition = New MPosition(fromRowIndex + 1, 0, 0)
            Else
                '2011.4.8 SF+F8 C.3-4 PT#278
                dgdKaikeiDataShosai.ActivePosition = New MPosition(fromRowIndex, 1, 0)
                ' On the last row there is no next row, so the cursor is set to column 1 and then
                ' to column 0 of the same row, ending on its first column.
                dgdKaikeiDataShosai.ActivePosition = New MPosition(fromRowIndex, 0, 0)
            End If

        Catch ex As Exception
            '例外が発生
            ' エラーメッセージ出力
            UIUtil.ShowErrorMessage("SF8キー(行複写)が押された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            ' Restores redraw whether the copy succeeded, failed or returned early on row 0.
            dgdKaikeiDataShosai.Redraw = True
        End Try
    End Sub

#End Region

#Region "ボタンのイベント"

    '''-------------------------------------------------------------------------------
    ''' <summary>
    '''     確認ボタンが押された時の処理 </summary>
    ''' <remarks>
    ''' </remarks>
    '''-------------------------------------------------------------------------------
    Private Sub btnBaseAffirmation_Click(sender As System.Object, e As System.EventArgs) Handles btnBaseAffirmation.Click
        ' Only closes the form; it does not validate or pass on any data.
        Try

            '画面を閉じる
            Me.Close()

        Catch ex As Exception
            '例外が発生
            ' エラーメッセージ出力
            UIUtil.ShowErrorMessage("確認ボタンが押された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region "キーイベント"

    '''-------------------------------------------------------------------------------
    ''' <summary>
    '''     キーが押された時の処理 </summary>
    ''' <remarks>
    ''' </remarks>
    '''-------------------------------------------------------------------------------
    Protected Overrides Function ProcessDialogKey(keyData As System.Windows.Forms.Keys) As Boolean
        ' Replaces the default Tab and Shift+Tab order between the file name box, the grid and the
        ' three buttons. Each branch compares keyData exactly, so a key with extra modifiers such
        ' as Ctrl+Shift+Tab falls through to the base class.
        Try

            ' A Tab from the file name box jumps straight to the grid's first cell instead of the
            ' next control in the form's tab order.
            If Me.ActiveControl.Name.Equals(txtFileNameShitei.Name) Then

                Dim key As Keys
                key = keyData

                If key = Keys.Tab Then
                    'カーソル移動処理
                    dgdKaikeiDataShosai.ActivePosition = New MPosition(0, 0, 0)
                    dgdKaikeiDataShosai.Focus()
                    Return True
                Else
                    ' Any other key in the file name box, Shift+Tab included, keeps the default
                    ' handling.
                    Return MyBase.ProcessDialogKey(keyData)
                End If

            End If
            ' Shift+Tab or Shift+Enter on the confirm button goes back into the grid rather than
            ' to the previous control in tab order.
            If Me.ActiveControl.Name.Equals(btnBaseAffirmation.Name) Then
                Select Case keyData
                    Case Keys.Shift Or Keys.Tab, Keys.Shift Or Keys.Enter
                        'カーソル移動不能の為、前の項目へ戻る
                        '一番最後の移動可能項目にカーソルを移す
                        For fixColumn As Integer = dgdKaikeiDataShosai.MaxColumns - 1 To 0 Step -1
                            ' Scans the last grid row from its rightmost column leftward and stops
                            ' at the first cell that is both enabled and activatable. If no cell
                            ' qualifies, the active position is left where it was.
                            If dgdKaikeiDataShosai(dgdKaikeiDataShosai.MaxMRows - 1, fixColumn, 0).Enabled AndAlso dgdKaikeiDataShosai(dgdKaikeiDataShosai.MaxMRows - 1, fixColumn, 0).CanActivate Then
                                'カーソル移動
                                dgdKaikeiDataShosai.ActivePosition = New MPosition(dgdKaikeiDataShosai.MaxMRows - 1, fixColumn, 0)
                                Exit For
                            End If
                        Next
                        ' The grid gets focus even when the scan found no cell.
                        dgdKaikeiDataShosai.Focus()
                        Return True

                    Case Else
                        Return MyBase.ProcessDialogKey(keyData)

                End Select

            End If

            ' The top button behaves like the confirm button for Shift+Tab and Shift+Enter, and a
            ' plain Tab jumps to the bottom button.
            If Me.ActiveControl.Name.Equals(btnTop.Name) Then

                Dim key As Keys
                key = keyData

                If key = (Keys.Shift Or Keys.Tab) OrElse key = (Keys.Shift Or Keys.Enter) Then
                    'カーソル移動処理
                    '一番最後の移動可能項目にカーソルを移す
                    For fixColumn As Integer = dgdKaikeiDataShosai.MaxColumns - 1 To 0 Step -1
                        If dgdKaikeiDataShosai(dgdKaikeiDataShosai.MaxMRows - 1, fixColumn, 0).Enabled AndAlso dgdKaikeiDataShosai(dgdKaikeiDataShosai.MaxMRows - 1, fixColumn, 0).CanActivate Then
                            'カーソル移動
                            dgdKaikeiDataShosai.ActivePosition = New MPosition(dgdKaikeiDataShosai.MaxMRows - 1, fixColumn, 0)
                            Exit For
                        End If
                    Next

                    dgdKaikeiDataShosai.Focus()
                    Return True
                End If
                ' Reached only when the key was not Shift+Tab or Shift+Enter.
                If key = Keys.Tab Then
                    btnBottom.Focus()
                    Return True
                Else
                    Return MyBase.ProcessDialogKey(keyData)
                End If

            End If
            ' Shift+Tab or Shift+Enter on the bottom button always goes back to the top button.
            If Me.ActiveControl.Name.Equals(btnBottom.Name) Then

                Select Case keyData
                    Case Keys.Shift Or Keys.Tab, Keys.Shift Or Keys.Enter
                        'カーソル移動不能の為、前の項目へ戻る
                        btnTop.Focus()
                        Return True

                    Case Else
                        Return MyBase.ProcessDialogKey(keyData)
                End Select

            End If

            ' Keys pressed in any other control keep the base class handling.
            Return MyBase.ProcessDialogKey(keyData)

        Catch ex As Exception
            ' After an error the function ends without a Return, so Visual Basic returns False and
            ' the key counts as not handled.
            UIUtil.ShowErrorMessage("キー処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function

#End Region

#Region "コントロールイベント"
#Region "データ種別ガイドコントロール"
    '-------------------------------------------------------------------------------
    ''' <summary>
    '''     データ種別ガイドコントロールクローズ時処理 </summary>
    ''' <remarks>
    ''' </remarks>
    '''-------------------------------------------------------------------------------
    Private Sub guiDataType_GuideClose(ByVal selectData As System.Data.DataSet, ByVal isOKClose As Boolean) Handles guiDataType.GuideClose

        ' SF2/SF3 are cleared whether the guide closed with a selection or was cancelled. Only a
        ' selection writes data: column 0 of the first result row goes into the active cell, which
        ' must be the data type code cell, and column 1 goes into name column 3. An empty result
        ' table makes Rows(0) throw, and the Catch then shows the error.
        Dim intRow As Int32         'カーソルがある行インデックス

        Try
            'SF2キー (案内前進)の表示を消す
            uclBaseFunction.SF2KeyText = String.Empty
            uclBaseFunction.SF2Enabled = False

            'SF3キー (案内後退)の表示を消す
            uclBaseFunction.SF3KeyText = String.Empty
            uclBaseFunction.SF3Enabled = False

            'データ選択行の場合
            If isOKClose = True Then

                'カーソルがある行インデックス
                intRow = dgdKaikeiDataShosai.ActivePosition.MRow

                'データコード
                dgdKaikeiDataShosai.ActiveCell.Value = selectData.Tables(0).Rows(0).Item(0)

                'データ種別名称
                dgdKaikeiDataShosai.Item(intRow, 3, 0).Value = selectData.Tables(0).Rows(0).Item(1)

                ' Cell attributes are reapplied right after the data type changes, before the
                ' cursor moves on, so the next cell the Tab lands on already has the attributes
                ' for the new type.
                SetCellAttribute(intRow)

                'タブキーでカーソル移動
                dgdKaikeiDataShosai.KeyAction(MKeyAction.TabForward)
            End If

        Catch ex As Exception
            '例外が発生
            ' エラーメッセージ出力
            UIUtil.ShowErrorMessage("データ種別ガイドのGuideClose処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "年度区分ガイドコントロール"
    '--------------------------------------------------------------------------------
    '''<summary>
    '''    年度区分ガイドコントロールクローズ時処理</summary>
    '''<remarks></remarks>
    '-------------------------------------------------------------------------------
    Private Sub guiNendoKbne_GuideClose(ByVal selectData As System.Data.DataSet, ByVal isOKClose As Boolean) Handles guiNendoKbn.GuideClose

        ' Works like the data type guide but writes the name to column 5 and does not reapply cell
        ' attributes after the year division changes.
        Dim rowIndex As Int32         'カーソルがある行インデックス

        Try
            'SF2キー (案内前進)の表示を消す
            uclBaseFunction.SF2KeyText = String.Empty
            uclBaseFunction.SF2Enabled = False

            'SF3キー (案内後退)の表示を消す
            uclBaseFunction.SF3KeyText = String.Empty
            uclBaseFunction.SF3Enabled = False

            'データ選択行の場合
            If isOKClose = True Then

                'カーソルがある行インデックス
                rowIndex = dgdKaikeiDataShosai.ActivePosition.MRow

                '年度区分コード
                dgdKaikeiDataShosai.ActiveCell.Value = selectData.Tables(0).Rows(0).Item(0)

                '年度区分名称
                dgdKaikeiDataShosai.Item(rowIndex, 5, 0).Value = selectData.Tables(0).Rows(0).Item(1)

                'タブキーでカーソル移動
                dgdKaikeiDataShosai.KeyAction(MKeyAction.TabForward)
            End If

        Catch ex As Exception
            '例外が発生
            ' エラーメッセージ出力
            UIUtil.ShowErrorMessage("年度区分ガイドのGuideClose処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub
#End Region

#Region "月数ガイドコントロール"
    '--------------------------------------------------------------------------------
    '''<summary>
    '''    月数区分ガイドコントロールクローズ時処理</summary>
    '''<remarks></remarks>
    '-------------------------------------------------------------------------------
    Private Sub guiTsukisu_GuideClose(ByVal selectData As System.Data.DataSet, ByVal isOKClose As Boolean) Handles guiTsukisu.GuideClose
        ' Writes the selected code to the active cell and the name to column 7. As with the data
        ' type guide, SetCellAttribute is then run for the row before the Tab moves the cursor on.
        Dim introw As Int32         'カーソルがある行インデックス

        Try
            'SF2キー (案内前進)の表示を消す
            uclBaseFunction.SF2KeyText = String.Empty
            uclBaseFunction.SF2Enabled = False

            'SF3キー (案内後退)の表示を消す
            uclBaseFunction.SF3KeyText = String.Empty
            uclBaseFunction.SF3Enabled = False

            'データ選択行の場合
            If isOKClose = True Then

                'カーソルがある行インデックス
                introw = dgdKaikeiDataShosai.ActivePosition.MRow

                '月数区分コード&合計行
                dgdKaikeiDataShosai.ActiveCell.Value = selectData.Tables(0).Rows(0).Item(0)

                '月数区分名称
                dgdKaikeiDataShosai.Item(introw, 7, 0).Value = selectData.Tables(0).Rows(0).Item(1)

                'データタイプ種別の場合
                SetCellAttribute(introw)
                'タブキーでカーソル移動
                dgdKaikeiDataShosai.KeyAction(MKeyAction.TabForward)
            End If

        Catch ex As Exception
            '例外が発生
            ' エラーメッセージ出力
            UIUtil.ShowErrorMessage("月数区分ガイドのGuideClose処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#End Region

#End Region


End Class
