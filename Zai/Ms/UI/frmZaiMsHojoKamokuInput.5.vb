' Handles the function keys of the sub-account input screen through the shared uclBaseFunction
' bar, working on the grid dgdHojoKamoku and the in-memory datasets kanjoKamokuData and
' hojoKamokuData. The keys that open another screen (F2 copy, F3 bulk entry, F9 output) first
' validate the active cell when it is in column 0 or 4. They stop if the screen check fails, and
' otherwise call DataSave and then Write, so the dialog starts from stored data. F6, F7 and F8
' add, insert and delete grid lines: each commits the open edit, turns Redraw off while it changes
' the sheet, and lets RowAddInsert fill any new line with defaults. The flags isActiveErr, isNoSet
' and hasPageUpdate are shared with the form's other handlers: isActiveErr stops a key after a
' failed cell commit, isNoSet is raised while code moves the cursor or deletes lines, and
' hasPageUpdate is set once data has changed. Each handler catches its own exceptions and reports
' them through UIUtil.ShowErrorMessage.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI

Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Ms.Data

Partial Public Class frmZaiMsHojoKamokuInput
    Inherits Fw.UI.frmZaiFwFormBase

#Region "Member"



#End Region

#Region "基準ファンクションの押下イベント"

    ''' <summary>
    ''' Lets the copy screen replace the current account's sub-accounts: the rows are handed over as
    ''' a copy, and after OK each row shown is removed and each row the screen returns is added in
    ''' its place.
    ''' </summary>
    Private Sub uclBaseFunction_F2KeyDown() Handles uclBaseFunction.F2KeyDown
        Try

            ' すでに科目IDへフォーカスがある状態
            If dgdHojoKamoku.Enabled Then
                ' Columns 0 and 4 are validated on leaving the cell, so Validate is forced here
                ' and the key does nothing while the active cell is still in error.
                If dgdHojoKamoku.ActivePosition.Column = 0 OrElse dgdHojoKamoku.ActivePosition.Column = 4 Then
                    ' Validate runs the form's validation so that IsCellError reflects the text
                    ' just typed in the active cell.
                    Me.Validate()
                    If dgdHojoKamoku.Controller.IsCellError(dgdHojoKamoku.ActivePosition) Then
                        Exit Sub
                    End If
                End If
            End If

            '入力チェック
            If Me.IsScreenCheck(False) Then
                ' IsScreenCheck(False) returning True ends the handler before anything is saved or
                ' opened.
                Return
            Else
                ' Write sends the sub-accounts of each account held in selectedKanjoKamoku, clears
                ' that selection and resets the before-baselines, so the copy screen works from
                ' what was just stored.
                DataSave()
                Write()
            End If

            ' 補助コピー画面を生成する
            Using frmCopy As New frmZaiMsHojoList

                ' 表示対象の勘定科目ID
                frmCopy.KamokuNaibuID = Me.uclKamokuCode.GetKamokuNaibuID

                ' コピー対象以外を画面へ渡す
                Dim dr() As ZaiHojoKamokuData.M_ZaiHojoKamokuRow = DirectCast(hojoKamokuData.M_ZaiHojoKamoku.Select("KamokuNaibuID = " & rowZaiKanjoKamokuData.KamokuNaibuID, "HojoCode ASC"), ZaiHojoKamokuData.M_ZaiHojoKamokuRow())
                ' The rows are copied into a separate dataset so that edits made in the copy
                ' dialog never touch hojoKamokuData until OK is pressed.
                Dim copyBefore As New ZaiHojoKamokuData
                ' dr is sorted by HojoCode, so three rows for the account, for example, become
                ' three rows in copyBefore in code order.
                For i As Integer = 0 To dr.Length - 1
                    Dim currentRow As DataRow = copyBefore.M_ZaiHojoKamoku.NewM_ZaiHojoKamokuRow
                    ' Values are moved through ItemArray because a DataRow that already belongs to
                    ' hojoKamokuData's table cannot be added to another table.
                    currentRow.ItemArray = dr(i).ItemArray
                    copyBefore.M_ZaiHojoKamoku.AddM_ZaiHojoKamokuRow(DirectCast(currentRow, ZaiHojoKamokuData.M_ZaiHojoKamokuRow))
                Next

                ' The copy screen reads its starting rows from this dataset and hands its result
                ' back through the same InyoHojoInfoData property.
                frmCopy.InyoHojoInfoData.HojoKamokuDs = copyBefore


                ' 補助コピー画面を表示する
                If DialogResult.OK = FormController.Instance.ShowDialog(frmCopy, Me, Nothing) Then

                    ' 選択されていたデータを削除する
                    For i As Integer = 0 To dr.Length - 1
                        ' The rows removed are the ones captured in dr before the dialog opened,
                        ' whatever the dialog did with its copies. If it returns an empty dataset,
                        ' the account is left with no sub-account rows.
                        hojoKamokuData.M_ZaiHojoKamoku.RemoveM_ZaiHojoKamokuRow(dr(i))
                    Next

                    ' コピーされたデータを貼り付ける
                    Dim inyoHojoInfoData = frmCopy.InyoHojoInfoData

                    ' When InyoHojoInfoData comes back as Nothing, the removal above still stands,
                    ' and neither SetData nor the cursor move runs.
                    If inyoHojoInfoData IsNot Nothing Then

                        For i As Integer = 0 To inyoHojoInfoData.HojoKamokuDs.M_ZaiHojoKamoku.Count - 1
                            ' The table is keyed on JimushoID, NaibuID, KamokuNaibuID and
                            ' HojoNaibuID, as its FindBy method shows. A returned row whose key
                            ' already exists raises a constraint error that ends in the Catch
                            ' below.
                            Dim masterRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow = hojoKamokuData.M_ZaiHojoKamoku.NewM_ZaiHojoKamokuRow
                            masterRow.ItemArray = inyoHojoInfoData.HojoKamokuDs.M_ZaiHojoKamoku(i).ItemArray
                            hojoKamokuData.M_ZaiHojoKamoku.AddM_ZaiHojoKamokuRow(masterRow)
                        Next

                        ' データを画面に設定する
                        SetData()

                        ' カーソル移動設定がシート上の場合、カーソルを移動する
                        If optCursorIdoSettei0.Checked Then
                            ' 入力セールへフォーカス設定
                            dgdHojoKamoku.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(0, 1, 0)
                            ' When optCursorIdoSettei0 is checked, the cursor goes to row 0,
                            ' column 1; otherwise it goes to row 1, column 0.
                            dgdHojoKamoku.Focus()
                        Else
                            ' 入力セールへフォーカス設定
                            dgdHojoKamoku.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(1, 0, 0)
                            dgdHojoKamoku.Focus()
                        End If

                    End If

                    ' Runs after every OK, even when nothing was pasted, so the extension button
                    ' state and the update flag follow the removal above.
                    SetEnabledKakuchoHojo(True)
                    hasPageUpdate = True
                End If
            End Using

        Catch ex As Exception
            ' UIでの例外を捕らえて、エラーログの書き出し、メッセージ表示を行っている
            UIUtil.ShowErrorMessage("F2キー(補助一覧画面)が押された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the bulk entry screen for the selected grid lines that have a code, after saving and
    ''' reloading master data, and reloads again after OK.
    ''' </summary>
    Private Sub uclBaseFunction_F3KeyDown() Handles uclBaseFunction.F3KeyDown

        Try
            If dgdHojoKamoku.Enabled Then
                If dgdHojoKamoku.ActivePosition.Column = 0 OrElse dgdHojoKamoku.ActivePosition.Column = 4 Then
                    Me.Validate()
                    If dgdHojoKamoku.Controller.IsCellError(dgdHojoKamoku.ActivePosition) Then
                        Exit Sub
                    End If
                End If
            End If

            '入力チェック
            If Me.IsScreenCheck(False) Then
                Exit Sub
            Else
                DataSave()
                Write()
            End If

            'マスタデータ全処理
            Dim businnessLogic As New ServiceGateway.ZaiMsHojoKamokuInputBusinessLogicGW
            ' The master data is reloaded from the service, so the selection below is resolved
            ' against freshly loaded data rather than the in-memory edits.
            Dim resultData As ZaiMsHojoKamokuInputResultData = businnessLogic.GetData(UserContext)
            businnessLogic = Nothing

            ' Replaces all three datasets. From this point, any edit not stored by Write above is
            ' gone from memory.
            kanjoKamokuData = resultData.ZaiKanjoKamokuData
            hojoKamokuData = resultData.ZaiHojoKamokuData
            hojoZandakaData = resultData.ZaiHojoZandakaData

            ' Each MRange is one selected block; only its row span is used.
            Dim range As GrapeCity.Win.ElTabelle.MRange() = dgdHojoKamoku.GetSelectionRanges()
            ' An empty selection ends the key here, after the reload has already happened.
            If range.Length = 0 Then
                Exit Sub
            End If

            '------------------------------------------------------------------------------------
            ' 1）クリア対象行数を求める
            Dim totalRowCnt As Integer = 0
            ' Two passes are made over the selection: the first counts lines with a code so the
            ' array can be sized, and the second fills it. A line inside two overlapping ranges is
            ' counted and filled twice.
            Dim rowIndex As Integer
            Dim collIndex As Integer
            For rowIndex = 0 To range.Length - 1
                ' 開始行インデックス=行選択範囲の開始行インデックス
                ' 終了行インデックス=行選択範囲の終了行インデックス
                For collIndex = range(rowIndex).TopLeftPosition.MRow To range(rowIndex).BottomRightPosition.MRow
                    ' 科目IDか科目内部IDが指定されていればクリア対象とする
                    If Not Trim(dgdHojoKamoku.Item(collIndex, 0, 0).Text) = String.Empty Then
                        totalRowCnt += 1
                    End If
                Next
            Next
            ' 選択クリア行数分の配列を作成
            Dim selectedItem() As ZaiMsSelectedHojoInfoData
            ' With no coded lines, totalRowCnt is 0 and ReDim gives an empty array, and the check
            ' before the dialog exits. For example, ranges covering rows 1 to 3 and row 5, with
            ' row 2 blank, give an array of three.
            ReDim selectedItem(totalRowCnt - 1)

            ' 2) 配列へのデータコピー
            totalRowCnt = 0
            For rowIndex = 0 To range.Length - 1
                ' 開始行インデックス=行選択範囲の開始行インデックス
                ' 終了行インデックス=行選択範囲の終了行インデックス
                For collIndex = range(rowIndex).TopLeftPosition.MRow To range(rowIndex).BottomRightPosition.MRow
                    ' 科目ID/科目内部IDが設定されていればデータをコピー
                    If Not Trim(dgdHojoKamoku.Item(collIndex, 0, 0).Text) = String.Empty Then
                        Dim intKanjoKamokuNaibuID As Integer = uclKamokuCode.GetKamokuNaibuID
                        ' Column 0 holds HojoCode. Each non-blank code must match a row for this
                        ' account, because element 0 of the result is read directly.
                        Dim rowDataStatus() As ZaiHojoKamokuData.M_ZaiHojoKamokuRow = DirectCast(hojoKamokuData.M_ZaiHojoKamoku.Select("KamokuNaibuID =" & intKanjoKamokuNaibuID & " AND HojoCode =" &
                                                                                        String.Format("'{0}'", dgdHojoKamoku.Item(collIndex, 0, 0).Text)), ZaiHojoKamokuData.M_ZaiHojoKamokuRow())
                        ' Each entry carries the account ID, sub-account internal ID, code and
                        ' name read from the matched row.
                        selectedItem(totalRowCnt) = New ZaiMsSelectedHojoInfoData
                        selectedItem(totalRowCnt).KamokuNaibuID = rowDataStatus(0).KamokuNaibuID
                        selectedItem(totalRowCnt).HojoNaibuID = rowDataStatus(0).HojoNaibuID
                        selectedItem(totalRowCnt).HojoCode = rowDataStatus(0).HojoCode
                        selectedItem(totalRowCnt).HojoName = rowDataStatus(0).HojoName

                        ' The counter, restarted at 0, serves as the write index, so it ends equal
                        ' to the first count.
                        totalRowCnt += 1
                    End If
                Next
            Next

            '------------------------------------------------------------------------------------
            ' 3）カード内容の一括検索を行う
            If totalRowCnt = 0 Then
                Exit Sub
            End If
            Using FrmHojoIkkatsuInput As New frmZaiMsHojoIkkatsuInput
                ' The bulk screen receives only this array, not this form's datasets.
                FrmHojoIkkatsuInput.SelectedHojoInfo = selectedItem

                If DialogResult.OK = FormController.Instance.ShowDialog(FrmHojoIkkatsuInput, Me, Nothing) Then

                    ' 排他制御
                    If ZaiFwUIUtil.IsMultiUserEnable Then
                        Dim commonLogicGW As New Fw.UI.ServiceGateway.ZaiFwCommonLogicGW
                        ' With multi-user use on, other users are told the master changed. This
                        ' call passes UpdateMaster.Master, while Write passes UpdateMaster.Hojo.
                        commonLogicGW.SetMasterUpdate(Me.UserContext, ZaiFwConst.UpdateMaster.Master, "", "", Nothing, Nothing)
                        commonLogicGW = Nothing
                    End If

                    'マスタデータ全処理
                    Dim businnessLogic2 As New ServiceGateway.ZaiMsHojoKamokuInputBusinessLogicGW
                    ' The data is fetched again after OK. hojoZandakaData is not refreshed here,
                    ' and the grid is not redrawn from the new data.
                    Dim resultData2 As ZaiMsHojoKamokuInputResultData = businnessLogic2.GetData(UserContext)
                    businnessLogic2 = Nothing

                    kanjoKamokuData = resultData2.ZaiKanjoKamokuData
                    hojoKamokuData = resultData2.ZaiHojoKamokuData

                    'マスタデータ全処理
                    beforeKanjoKamokuData = CType(kanjoKamokuData.Copy, ZaiKanjoKamokuData)
                    ' The new baselines make the next Write compare against the data just loaded
                    ' rather than the older copy.
                    beforeHojoKamokuData = CType(hojoKamokuData.Copy, ZaiHojoKamokuData)
                    hasPageUpdate = True

                End If
            End Using

        Catch ex As Exception
            ' UIでの例外を捕らえて、エラーログの書き出し、メッセージ表示を行っている
            UIUtil.ShowErrorMessage("F3キー(補助一括登録)が押された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' Applies GetKintoWariText to the name cell under the cursor.
    ''' </summary>
    Private Sub uclBaseFunction_F5KeyDown() Handles uclBaseFunction.F5KeyDown

        Try

            ' A disabled grid ignores the key.
            If dgdHojoKamoku.Enabled Then
                ' Only column 2, the name, is spaced out. Other columns ignore F5.
                If dgdHojoKamoku.ActivePosition.Column = 2 Then
                    dgdHojoKamoku.ActiveCell.Text = GetKintoWariText(dgdHojoKamoku.ActiveCell.Text)
                End If
            End If

        Catch ex As Exception
            ' UIでの例外を捕らえて、エラーログの書き出し、メッセージ表示を行っている
            UIUtil.ShowErrorMessage("F5キー(均等割付)が押された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' Adds a line, or moves to an existing blank line below row 0, so the sheet does not grow
    ''' while it still has room.
    ''' </summary>
    Private Sub uclBaseFunction_F6KeyDown() Handles uclBaseFunction.F6KeyDown

        Try

            ' Commits the cell being edited. If that commit reported an error, isActiveErr is
            ' cleared and the key is ignored.
            dgdHojoKamoku.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.EnterEndAction)

            ' isActiveErr is cleared as it is read, so it blocks only this one key press.
            If Me.isActiveErr Then
                Me.isActiveErr = False
                Return
            End If

            Dim pos As GrapeCity.Win.ElTabelle.MPosition = dgdHojoKamoku.ActivePosition
            '課税区分までフォーカスがあっていたらガイドを閉じる
            If pos.Column = 4 Then
                ' The tax category guide is removed while column 4 is active, before the cursor
                ' moves.
                guiKazeiKbnGuide.DeleteGuide()
                SetEnabledGuideFunction(False)
            End If

            'ブレイク指定行にすでに空行が存在する場合、前段にカーソルを移動
            Dim intRowNoLp As Integer
            ' Row 0 is skipped. If some later row is already completely blank, the cursor moves
            ' there instead of adding a new row. Column 4 is tested with RemoveSpace rather than
            ' Trim.
            For intRowNoLp = 1 To dgdHojoKamoku.MaxMRows - 1
                ' Only columns 0 to 4 are looked at, so a line with values only in columns 5 to 9,
                ' such as the default combo labels a new line gets, still counts as blank. For
                ' example, if rows 1 to 3 are filled and row 4 is empty in those columns, the
                ' cursor goes to row 4.
                If String.Empty.Equals(Trim(dgdHojoKamoku.Item(intRowNoLp, 0, 0).Text)) _
                    AndAlso String.Empty.Equals(Trim(dgdHojoKamoku.Item(intRowNoLp, 1, 0).Text)) _
                    AndAlso String.Empty.Equals(Trim(dgdHojoKamoku.Item(intRowNoLp, 2, 0).Text)) _
                    AndAlso String.Empty.Equals(Trim(dgdHojoKamoku.Item(intRowNoLp, 3, 0).Text)) _
                    AndAlso String.Empty.Equals(Framework.Library.Strings.RemoveSpace(dgdHojoKamoku.Item(intRowNoLp, 4, 0).Text)) Then

                    ' 科目チェックイベント中でないので表示を行う
                    Me.isNoSet = True
                    ' isNoSet is raised just around the move and lowered before leaving.
                    dgdHojoKamoku.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(intRowNoLp, 0, 0)
                    Me.isNoSet = False
                    Exit Sub

                End If
            Next

            '行追加（入力セール）処理
            dgdHojoKamoku.EditType = GrapeCity.Win.ElTabelle.EditType.Single
            ' The edit type is switched to Single for the commit and set back to Ichiran at the
            ' end.
            dgdHojoKamoku.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.EnterEndAction)

            ' Redraw stays off until the new line is set up, so the half-built line is not
            ' painted.
            dgdHojoKamoku.Redraw = False

            ' The cursor is moved to the last row first, then a line is added and initialised by
            ' RowAddInsert at the new last index.
            dgdHojoKamoku.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(dgdHojoKamoku.MaxMRows - 1, 1, 0)

            dgdHojoKamoku.Controller.AddLine()

            RowAddInsert(dgdHojoKamoku.MaxMRows - 1, True)

            dgdHojoKamoku.Redraw = True
            dgdHojoKamoku.EditType = GrapeCity.Win.ElTabelle.EditType.Ichiran

        Catch ex As Exception
            ' UIでの例外を捕らえて、エラーログの書き出し、メッセージ表示を行っている
            UIUtil.ShowErrorMessage("F6キー(行追加)が押された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' Inserts a blank line at the cursor row, pushing that row and the ones below it down by one.
    ''' </summary>
    Private Sub uclBaseFunction_F7KeyDown() Handles uclBaseFunction.F7KeyDown

        Try

            dgdHojoKamoku.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.EnterEndAction)

            If Me.isActiveErr Then
                Me.isActiveErr = False
                Return
            End If

            Dim pos As GrapeCity.Win.ElTabelle.MPosition = dgdHojoKamoku.ActivePosition
            Dim rowIndex As Integer = pos.MRow

            '行挿入処理
            If dgdHojoKamoku.Enabled AndAlso Not rowIndex.Equals(0) Then
                ' Row 0 holds the sub-account with internal ID 0, so no line is inserted above it.
                dgdHojoKamoku.EditType = GrapeCity.Win.ElTabelle.EditType.Single
                dgdHojoKamoku.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.EnterEndAction)

                dgdHojoKamoku.Redraw = False

                dgdHojoKamoku.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(rowIndex, 1, 0)

                ' For example, with the cursor on row 4, InsertLine puts a blank line at 4, the
                ' old row 4 becomes row 5, and RowAddInsert gives the new line its editors and
                ' defaults.
                dgdHojoKamoku.Controller.InsertLine(rowIndex)

                RowAddInsert(rowIndex, True)

                dgdHojoKamoku.Redraw = True
                dgdHojoKamoku.EditType = GrapeCity.Win.ElTabelle.EditType.Ichiran
            End If

        Catch ex As Exception
            ' UIでの例外を捕らえて、エラーログの書き出し、メッセージ表示を行っている
            UIUtil.ShowErrorMessage("F7キー(行挿入)が押された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' Deletes the selected lines after a Yes answer, checking each stored sub-account with the
    ''' service first and stopping at the first one reported as in use.
    ''' </summary>
    Private Sub uclBaseFunction_F8KeyDown() Handles uclBaseFunction.F8KeyDown

        Try

            Dim businnessLogic As Fw2.UI.ServiceGateway.ZaiFw2DeleteCheckLogicGW
            Dim rngDelete As GrapeCity.Win.ElTabelle.MRange()
            Dim intDeleteRow As Integer()
            Dim intGetMaxRow As Integer
            Dim intRowNoLp As Integer
            Dim intColNoLp As Integer
            Dim intDeleteLp As Integer
            Dim intSelectLp As Integer
            Dim strHojoCode As String
            Dim strRetMsg As String
            Dim K_naibuID As Integer
            Dim rowDataStatus() As ZaiHojoKamokuData.M_ZaiHojoKamokuRow
            Dim currentDeleteRow As ZaiKakuchoHojoKusData.M_ZaiKakuchoHojoKusRow

            ' マウスで指定された範囲を取得
            rngDelete = dgdHojoKamoku.GetSelectionRanges
            If Not dgdHojoKamoku.Enabled OrElse rngDelete.Length.Equals(0) Then
                Exit Sub
            End If

            ' isNoSet stays True for the whole deletion and is cleared in the Finally block.
            isNoSet = True

            ' MsgDelete is shown before any change; any answer other than Yes leaves the grid
            ' untouched.
            Dim messageResult As DialogResult = UIUtil.ShowMessage(Me.UserContext, MsgDelete, "", "", "", "", "", "")

            ' 削除確認メッセージ
            ' OKボタンの場合は、選択状態セルの行を削除
            If DialogResult.Yes = messageResult Then

                dgdHojoKamoku.EditType = GrapeCity.Win.ElTabelle.EditType.Single
                ' Commits the cell being edited so that the deletion reads its final text.
                dgdHojoKamoku.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.EnterEndAction)

                dgdHojoKamoku.Redraw = False

                '課税区分までフォーカスがあっていたらガイドを閉じる
                If dgdHojoKamoku.ActivePosition.Column = 4 Then
                    guiKazeiKbnGuide.DeleteGuide()
                    SetEnabledGuideFunction(False)
                End If

                ' 総行数を取得(行削除上限無)
                intGetMaxRow = dgdHojoKamoku.MaxMRows - 1

                ' まず削除を開始する行を取得(総行数)
                ReDim intDeleteRow(intGetMaxRow)
                ' intDeleteRow has one slot per grid line. Unfilled slots stay 0, and 0 later
                ' marks the end of the list.
                intDeleteLp = 0

                ' Loop内で使用するローカル変数
                Dim intRowCntGyousu, intRowCnt, intRowTmp As Integer

                ' 指定されている行番号を取得
                For intRowNoLp = 0 To rngDelete.Length - 1

                    For intColNoLp = rngDelete(intRowNoLp).TopLeftPosition.MRow To rngDelete(intRowNoLp).BottomRightPosition.MRow
                        ' IndexOf searches only the filled part, so a row covered by two ranges is
                        ' listed once.
                        If Array.IndexOf(intDeleteRow, intColNoLp, 0, intDeleteLp) < 0 Then
                            intDeleteRow(intDeleteLp) = intColNoLp
                            intDeleteLp = intDeleteLp + 1
                        End If
                    Next
                Next

                ' シートの行数分(削除を開始する行)Loop
                For intRowCntGyousu = 0 To dgdHojoKamoku.MaxMRows - 2
                    ' 現在の行＋１行目以降でシート行数分Loop
                    For intRowCnt = intRowCntGyousu + 1 To dgdHojoKamoku.MaxMRows - 1
                        ' 対象の行と比較
                        If intDeleteRow(intRowCntGyousu) < intDeleteRow(intRowCnt) Then
                            ' Sorts in descending order so lines go from the bottom up and the
                            ' indexes still waiting are not shifted by earlier deletions. For
                            ' example, rows 2, 5 and 3 become 5, 3, 2, 0, 0 and so on.
                            intRowTmp = intDeleteRow(intRowCntGyousu)
                            intDeleteRow(intRowCntGyousu) = intDeleteRow(intRowCnt)
                            intDeleteRow(intRowCnt) = intRowTmp
                        End If
                    Next
                Next

                ' グリッドの科目情報が存在している画面での削除に関するメッセージを取得
                Try

                    ' サービスゲートウェイ生成
                    businnessLogic = New Fw2.UI.ServiceGateway.ZaiFw2DeleteCheckLogicGW

                    ' The account ID is read once and used for every lookup and usage check in the
                    ' loop.
                    Dim naibuID As Integer = uclKamokuCode.GetKamokuNaibuID

                    ' 削除を開始する行
                    For intDeleteLp = 0 To intDeleteRow.Length - 1
                        '指定行が存在しない場合、処理を抜ける
                        If intDeleteRow(intDeleteLp).Equals(0) Then
                            ' Because 0 ends the loop, row 0 is never deleted, and the padding
                            ' zeros after the sorted rows also stop it.
                            Exit For
                        End If
                        ' The code is quoted for the Select filter; a blank cell yields the two
                        ' quote marks tested below.
                        strHojoCode = String.Format("'{0}'", CStr(dgdHojoKamoku.Item(intDeleteRow(intDeleteLp), 0, 0).Text))

                        ' 削除メッセージを取得
                        strRetMsg = Nothing
                        ' "''" means column 0 was blank. No lookup or usage check is done, and
                        ' strRetMsg stays Nothing, so the line is simply deleted.
                        If Not "''".Equals(strHojoCode) Then
                            ' HojoNaibuID <> 0 limits the usage check to sub-accounts that already
                            ' have an internal ID. A row with no match leaves strRetMsg as
                            ' Nothing, so its grid line is deleted without a check.
                            rowDataStatus = DirectCast(hojoKamokuData.M_ZaiHojoKamoku.Select(String.Format("KamokuNaibuID = {0} AND HojoCode = {1} AND HojoNaibuID <> 0", naibuID, strHojoCode)), ZaiHojoKamokuData.M_ZaiHojoKamokuRow())
                            If rowDataStatus.Length <> 0 Then
                                ' K_naibuID carries the sub-account internal ID, and naibuID the
                                ' account ID, into the usage check.
                                K_naibuID = rowDataStatus(0).HojoNaibuID
                                ' A result of Nothing deletes the row, String.Empty deletes it and
                                ' also drops the data rows, and any other value is shown as a
                                ' message and ends the deletion.
                                strRetMsg = businnessLogic.CheckHojoKamokuShiyoUmu(Me.UserContext, K_naibuID, naibuID)
                            End If
                        End If

                        ' 戻り値判定（チェックＯＫの場合は、削除処理）
                        If strRetMsg Is Nothing Then
                            ' グリッドの指定行削除処理
                            dgdHojoKamoku.Controller.DeleteLine(intDeleteRow(intDeleteLp))

                            ' Deleting can drop the sheet below DefaultMRows, so a blank row is
                            ' appended at the bottom to keep that minimum.
                            If dgdHojoKamoku.MaxMRows < DefaultMRows Then
                                ' 行追加処理
                                dgdHojoKamoku.Controller.AddLine()

                                ' When the sheet drops below DefaultMRows, RowAddInsert moves the
                                ' cursor to the new bottom line, but the position is set again at
                                ' the end of this pass. In this branch only the grid line goes;
                                ' hojoKamokuData and the extension table are left as they are.
                                RowAddInsert(dgdHojoKamoku.MaxMRows - 1, True)
                            End If

                        ElseIf String.Empty.Equals(strRetMsg) Then
                            '警告メッセージだった場合は処理を続ける
                            dgdHojoKamoku.Controller.DeleteLine(intDeleteRow(intDeleteLp))

                            ' Same minimum-line top-up as above. Unlike the Nothing branch, this
                            ' branch also sets hasPageUpdate and removes the data rows.
                            If dgdHojoKamoku.MaxMRows < DefaultMRows Then
                                dgdHojoKamoku.Controller.AddLine()
                                RowAddInsert(dgdHojoKamoku.MaxMRows - 1, True)
                            End If

                            hasPageUpdate = True

                            ' 削除しようとしているデータが格納されていたらデータをRowから削除
                            If (rowDataStatus IsNot Nothing) AndAlso rowDataStatus.Length <> 0 Then
                                ' DELヒットのデータを削除しようとした場合
                                ' 拡張補助クラスの行を取得
                                currentDeleteRow = ZaiKakuchoHojoKus.M_ZaiKakuchoHojoKus.FindByJimushoIDNaibuIDKamokuNaibuIDHojoNaibuID(Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, naibuID, rowDataStatus(0).HojoNaibuID)
                                ' The extension row may not exist for this sub-account; then only
                                ' the sub-account row is removed.
                                If currentDeleteRow IsNot Nothing Then
                                    ZaiKakuchoHojoKus.M_ZaiKakuchoHojoKus.RemoveM_ZaiKakuchoHojoKusRow(currentDeleteRow)
                                End If

                                ' rowDataStatus comes from this line's own lookup, since
                                ' String.Empty can only come from the usage check above.
                                hojoKamokuData.M_ZaiHojoKamoku.RemoveM_ZaiHojoKamokuRow(rowDataStatus(0))
                            End If

                        Else
                            ' Redraw is turned back on before the message so the lines already
                            ' deleted are visible. The Exit Try below also skips
                            ' SetEnabledKakuchoHojo.
                            dgdHojoKamoku.Redraw = True
                            ' 削除で取得したメッセージを表示し、抜ける
                            UIUtil.ShowMessage(Me.UserContext, strRetMsg, "", "", "", "", "", "")

                            isNoSet = False

                            ' Stops at the first sub-account found in use. Rows already deleted in
                            ' this pass stay deleted.
                            Exit Try
                        End If

                        ' 最終行の場合
                        If intDeleteRow(intDeleteLp).Equals(dgdHojoKamoku.MaxMRows) Then
                            ' The index is compared with MaxMRows after the deletion. For example,
                            ' on a 10-line sheet, deleting row 9 leaves 9 lines, so 9 equals
                            ' MaxMRows and the cursor goes to row 8; if a blank line was added
                            ' back, MaxMRows is 10 again and the cursor stays on row 9.
                            intSelectLp = -1
                        Else
                            intSelectLp = 0
                        End If
                        ' 指定行のアクティブセルを同じ段へ設定
                        dgdHojoKamoku.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(intDeleteRow(intDeleteLp) + intSelectLp, 0, 0)

                    Next

                    ' 拡張補助ボタンの活性、非活性の設定
                    SetEnabledKakuchoHojo(True)

                Finally
                    '----データレイヤへの参照解放 ----
                    businnessLogic = Nothing
                End Try

            End If

        Catch ex As Exception
            ' UIでの例外を捕らえて、エラーログの書き出し、メッセージ表示を行っている
            UIUtil.ShowErrorMessage("F8キー(行削除)が押された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Finally
            ' Runs on every path, including the early exit with no selection, a No answer and an
            ' exception, so the grid is left redrawing in Ichiran mode with isNoSet lowered.
            dgdHojoKamoku.Redraw = True
            dgdHojoKamoku.EditType = GrapeCity.Win.ElTabelle.EditType.Ichiran
            isNoSet = False
        End Try

    End Sub

    ''' <summary>
    ''' Saves pending edits the same way as F2 and F3, then opens the output screen.
    ''' </summary>
    Private Sub uclBaseFunction_F9KeyDown() Handles uclBaseFunction.F9KeyDown

        Try

            If dgdHojoKamoku.Enabled Then
                If dgdHojoKamoku.ActivePosition.Column = 0 OrElse dgdHojoKamoku.ActivePosition.Column = 4 Then
                    Me.Validate()
                    If dgdHojoKamoku.Controller.IsCellError(dgdHojoKamoku.ActivePosition) Then
                        Exit Sub
                    End If
                End If
            End If

            '入力チェック
            If Me.IsScreenCheck(False) Then
                Exit Sub
            Else
                DataSave()
                Write()
            End If

            Using frmOutput As New frmZaiMsHojoKamokuOutput

                ' メニュー画面から出力指示画面が呼ばれている場合、全閉チェックボックスを表示
                If parentFormName.Equals(GetType(frmZaiFwMenu).Name) Then
                    ' The all-close option is offered only when parentFormName equals the menu
                    ' form's type name.
                    frmOutput.IsEnabledAllClose = True
                End If
                ' This handler does nothing with the dialog result.
                FormController.Instance.ShowDialog(frmOutput, Me, Nothing)
            End Using
        Catch ex As Exception
            ' UIでの例外を捕らえて、エラーログの書き出し、メッセージ表示を行っている
            UIUtil.ShowErrorMessage("F9キー(出力指示)が押された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        Try
            ' Only moves focus to the confirm button. Nothing is saved here.
            Me.btnBaseAffirmation.Focus()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F10キー(確認へ)が押された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

End Class
