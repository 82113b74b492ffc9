' Edits the per-table printed-account settings of this form through six account sheets, one
' table-category tab strip, a detail-settings dialog, two delete buttons and one display-mode
' radio button. After an account cell is edited, the Validated and LeaveCell handlers check the
' code and then run the same chain: NaibuUpdate writes it to the backing data, SortKamokuCode
' re-sorts that row, SetKamokuSheetColor restyles the sheet and ChangeLstInyoKamoku refreshes the
' account-name list. State is shared through form fields: hyoKbn for the current tab, columnPoint
' and rowPoint for the active cell, the optUnuseKamoku0Kbn and optUnuseKamoku1Kbn mode flags, and
' a re-entry flag for the dialog. Every handler catches its own exceptions and reports them with
' UIUtil.ShowErrorMessage instead of letting them reach the caller.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.Text
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinTabControl

Partial Public Class frmZaiSpChohyobetsuSettei
    Inherits Zai.Fw.UI.frmZaiFwFormBase

#Region "定数"

#End Region

#Region "コンストラクタ"

#End Region

#Region "変数"

#End Region

#Region "プロパティ"
#End Region

#Region "シートイベントハンドラ"

#Region "項目選択リストのSelectedTabChangedイベント"
    ''' <summary>
    ''' The tab Key is run through NullReplace.NInt to give hyoKbn, which every later filter string
    ''' uses. The name list is cleared because its entries belonged to the previous tab's row.
    ''' </summary>
    Private Sub mstHyoKbnName_SelectedTabChanged(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinTabControl.SelectedTabChangedEventArgs) Handles mstHyoKbnName.SelectedTabChanged

        Try
            'タブを選択すると表区分に値が入る
            hyoKbn = NullReplace.NInt(mstHyoKbnName.SelectedTab.Key)
            '選択した表区分情報を初期化する
            lstInyoKamoku.Items.Clear()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("帳表別設定画面：表区分の設定処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "印字科目シートのValidatedイベント"
    ''' <summary>
    ''' Runs when focus leaves any of the six sheets, and works on SelectSheet() rather than on
    ''' sender. It makes no code checks of its own: IsCheckBeforeUpdate(True) is the only gate
    ''' before the write-back chain that LeaveCell also runs.
    ''' </summary>
    Private Sub shtChohyoInyoKamoku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        shtChohyoInyoKamoku0.Validated, _
        shtChohyoInyoKamoku1.Validated, _
        shtChohyoInyoKamoku2.Validated, _
        shtChohyoInyoKamoku3.Validated, _
        shtChohyoInyoKamoku4.Validated, _
        shtChohyoInyoKamoku5.Validated

        Try
            '行が存在している場合
            If 0 < SelectSheet().Rows.Count Then
                '選択している列を特定
                columnPoint = SelectSheet().ActivePosition.Column
                '選択している行を特定
                rowPoint = SelectSheet().ActivePosition.Row
                '更新する前のチェック処理
                If Not IsCheckBeforeUpdate(True) Then
                    ' When the pre-update check fails, nothing is written back, re-sorted or
                    ' restyled, so the backing data keeps its previous value.
                    Return
                End If
                'データをバックにコピーする処理(終)
                NaibuUpdate(NullReplace.NInt(SelectSheet()(columnPoint, rowPoint).Value))
                '科目コードを昇順に並び替える
                SortKamokuCode(rowPoint)
                '科目の表示属性を更新
                SetKamokuSheetColor()
                '設定科目名リスト表示更新
                ChangeLstInyoKamoku(rowPoint)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("設定科目シートで他のフォーカスに移る前でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "印字科目シートのLeaveCellイベント"
    ''' <summary>
    ''' Only a row whose Modified flag is set is checked and written back. Setting e.Cancel keeps
    ''' the cursor in the offending cell, so the user cannot leave it with an invalid code. The list
    ''' refresh at the end uses the row the cursor is moving to, not the row it is leaving.
    ''' </summary>
    Private Sub shtChohyoInyoKamoku_LeaveCell(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.LeaveCellEventArgs) Handles _
        shtChohyoInyoKamoku0.LeaveCell, _
        shtChohyoInyoKamoku1.LeaveCell, _
        shtChohyoInyoKamoku2.LeaveCell, _
        shtChohyoInyoKamoku3.LeaveCell, _
        shtChohyoInyoKamoku4.LeaveCell, _
        shtChohyoInyoKamoku5.LeaveCell

        Try
            ' Unlike Enter, this handler casts without a type test, so a sender of another type
            ' ends in the Catch block.
            Dim selSheet As JalnorexSheetEx = DirectCast(sender, JalnorexSheetEx)
            If selSheet.Rows(selSheet.ActivePosition.Row).Modified = True Then
                '科目セル移動時の処理
                '選択している列を特定する
                columnPoint = SelectSheet().ActivePosition.Column
                '選択している行を特定する
                rowPoint = SelectSheet().ActivePosition.Row
                '選択している科目セルの科目コードを特定する
                Dim KamokuCode As Integer = NullReplace.NInt(SelectSheet()(columnPoint, rowPoint).Value)
                '勘定科目マスタを読み込む
                Dim kanjoKamokuRow() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = GetKanjoKamokuTBL(KamokuCode)
                '科目コードがNullでない場合
                If SelectSheet()(columnPoint, rowPoint).Value IsNot Nothing Then
                    ' The checks below run only when the cell holds a value. A code that has no
                    ' match in the account master is rejected with the invalid-code message.
                    If kanjoKamokuRow.Length.Equals(0) Then
                        UIUtil.ShowMessage(UserContext, ZaiErrKamokuCode, "", "", "", "", "", "")
                        e.Cancel = True
                        Return
                    End If

                    '科目コードが表示しないラジオボタンに合致するかをチェック
                    If optUnuseKamoku0Kbn AndAlso "0".Equals(kanjoKamokuRow(0).ShiyoKbn) Then
                        UIUtil.ShowMessage(UserContext, ZaiErrKamokuCode, "", "", "", "", "", "")
                        e.Cancel = True
                        Return
                    End If

                    '科目コードが重複していないかチェック(終)
                    For i As Integer = 4 To CellEnd
                        If i <> columnPoint Then
                            If KamokuCode.Equals(NullReplace.NInt(SelectSheet()(i, rowPoint).Value)) Then
                                UIUtil.ShowMessage(UserContext, ZaiErrDuplicationKanjoCode, "", "", "", "", "", "")
                                e.Cancel = True
                                Return
                            End If
                        End If
                    Next
                End If

                ' The flag is cleared only after every check has passed, so a rejected row stays
                ' Modified and is checked again on the next move.
                selSheet.Rows(selSheet.ActivePosition.Row).Modified = False

                'データをバックにコピーする処理(終)
                NaibuUpdate(KamokuCode)
                '科目コードを昇順に並び替える
                SortKamokuCode(rowPoint)
                '科目の表示属性を更新
                SetKamokuSheetColor()
            End If
            '設定科目名リスト表示更新
            ChangeLstInyoKamoku(e.NewPosition.Row)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("設定科目シートで他のセルに移る前の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "印字科目シートのEnterイベント"
    ''' <summary>
    ''' The account-name list follows the active row of whichever sheet gains focus. The TypeOf test
    ''' skips the refresh for any other sender.
    ''' </summary>
    Private Sub shtChohyoInyoKamoku_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles _
        shtChohyoInyoKamoku0.Enter, _
        shtChohyoInyoKamoku1.Enter, _
        shtChohyoInyoKamoku2.Enter, _
        shtChohyoInyoKamoku3.Enter, _
        shtChohyoInyoKamoku4.Enter, _
        shtChohyoInyoKamoku5.Enter

        Try
            If TypeOf sender Is JalnorexSheetEx Then
                Dim selSheet As JalnorexSheetEx = DirectCast(sender, JalnorexSheetEx)
                '科目セル移動時の処理
                '設定科目名リスト表示更新
                ChangeLstInyoKamoku(selSheet.ActivePosition.Row)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("設定科目シートにフォーカスが移動する時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "印字科目シートMouseWheelイベント"
    ''' <summary>
    ''' Each wheel event moves the top visible row by exactly one, whatever the size of Delta. A
    ''' negative Delta scrolls down and any other value scrolls up.
    ''' </summary>
    Private Sub shtChohyoInyoKamoku_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
        shtChohyoInyoKamoku0.MouseWheel, _
        shtChohyoInyoKamoku1.MouseWheel, _
        shtChohyoInyoKamoku2.MouseWheel, _
        shtChohyoInyoKamoku3.MouseWheel, _
        shtChohyoInyoKamoku4.MouseWheel, _
        shtChohyoInyoKamoku5.MouseWheel

        Try
            Dim selSheet As JalnorexSheetEx = DirectCast(sender, JalnorexSheetEx)
            If e.Delta < 0 Then
                ' マウスホイールを下向きに回転させた時
                If selSheet.TopLeft.Row <> selSheet.MaxRows - 1 Then
                    ' The scroll stops once the top row is the last row (MaxRows - 1), so the view
                    ' never starts past the end of the sheet.
                    selSheet.TopLeft = New Position(selSheet.TopLeft.Column, selSheet.TopLeft.Row + 1)
                End If
            Else
                ' マウスホイールを上向きに回転させた時
                If selSheet.TopLeft.Row <> 0 Then
                    ' Row 0 is the upper limit, so scrolling up never makes TopLeft negative.
                    selSheet.TopLeft = New Position(selSheet.TopLeft.Column, selSheet.TopLeft.Row - 1)
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("マウスホイールのスクロール処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub
#End Region

#Region "印字科目シートのCellNotifyイベント"
    ''' <summary>
    ''' The re-entry check sits before the Try block on purpose. A nested notification returns here
    ''' without passing through the Finally block, so it cannot clear the flag while the outer call
    ''' still has the dialog open.
    ''' </summary>
    Private Sub shtChohyoInyoKamoku_CellNotify(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.CellNotifyEventArgs) Handles _
        shtChohyoInyoKamoku0.CellNotify, _
        shtChohyoInyoKamoku1.CellNotify, _
        shtChohyoInyoKamoku2.CellNotify, _
        shtChohyoInyoKamoku3.CellNotify, _
        shtChohyoInyoKamoku4.CellNotify, _
        shtChohyoInyoKamoku5.CellNotify

        '詳細設定ボタンを表示している際は何もしない
        If isShowingZaiSpShosaiSettei Then
            Return
        End If
        Try
            ' The flag stays set for the whole dialog session and is cleared only in Finally.
            isShowingZaiSpShosaiSettei = True

            '選択中のセルに移動
            SelectSheet().CellPosition = e.Position

            '科目を取得
            kamoku = NullReplace.NInt(SelectSheet()(SelectSheet().ActivePosition.Column, SelectSheet().ActivePosition.Row).Value)
            ' Only a click on the button of a ButtonEditor cell opens the dialog; other
            ' notifications and editors only move the cell position and set kamoku.
            If TypeOf SelectSheet().CellEditor Is ButtonEditor Then
                If e.Name = CellNotifyEvents.Button Then
                    '帳表印字科目詳細設定画面を開く
                    Using shosaiForm As New frmZaiSpShosaiSettei()
                        ' 帳票番号
                        shosaiForm.ChohyoNumber = ChohyoNumber
                        '表区分
                        shosaiForm.HyoKbn = NullReplace.NInt(mstHyoKbnName.SelectedTab.Key)
                        'セル背景色
                        Dim cellBackColor As Color = SelectSheet()(4, e.Position.Row).BackColor

                        ' The account kind passed to the dialog is read from the back colour of
                        ' column 4 in the clicked row. A red component of 0 gives 0, and any other
                        ' value, for example 255, gives 1.
                        If cellBackColor.R = 0 Then
                            shosaiForm.InyoKamokuKbn = 0
                        Else
                            shosaiForm.InyoKamokuKbn = 1
                        End If

                        ' Filter on the printed-account table. For ChohyoNumber 7, hyoKbn 2 and
                        ' row 3 it reads "ChohyoNumber = 7 AND HyoKbn = 2", then the fragment from
                        ' GetGyoRenban(), then "3".
                        Dim sql As New System.Text.StringBuilder()
                        sql.AppendFormat("ChohyoNumber = {0}", ChohyoNumber)
                        sql.AppendFormat(" AND HyoKbn = {0}", hyoKbn)
                        sql.Append(GetGyoRenban())
                        sql.Append(e.Position.Row)
                        '帳表印字科目マスタから該当レコードを取得する
                        Dim inyoKamokuRows() As ZaiChohyoInyoKamokuData.M_ZaiChohyoInyoKamokuRow = GetChohyoInyoKamoku(sql.ToString(), "KamokuCode ASC")
                        ' The display name depends on the first matched row. InyoKamokuKbn "0"
                        ' takes KamokuName from the account master, using the code in column 4.
                        ' "1" takes GokeiName from the total-account table, using
                        ' InyoKamokuNaibuID.
                        If "0".Equals(inyoKamokuRows(0).InyoKamokuKbn) Then
                            '科目コードを取得
                            Dim kamokuCode As Integer = NullReplace.NInt(SelectSheet()(4, SelectSheet().ActivePosition.Row).Value)
                            '勘定科目マスタから該当レコードを取得する
                            Dim kanjoKamokuRows() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = GetKanjoKamokuTBL(kamokuCode)
                            If 0 < kanjoKamokuRows.Length Then
                                '勘定科目マスタの項目設定
                                shosaiForm.InyoKamokuName = kanjoKamokuRows(0).KamokuName
                            End If
                        ElseIf "1".Equals(inyoKamokuRows(0).InyoKamokuKbn) Then
                            ' The builder is emptied and reused for the total-account lookup; the
                            ' first filter is not needed again.
                            sql.Remove(0, sql.Length)
                            '残高合計科目マスタの条件設定
                            sql.AppendFormat("GokeiNaibuID = {0}", inyoKamokuRows(0).InyoKamokuNaibuID)
                            '残高合計科目マスタから該当レコードを取得する
                            Dim gokeiKamokuRows() As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow = DirectCast(zaiGokeiKamokuTBL.M_ZaiGokeiKamoku.Select(sql.ToString()), ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow())
                            If 0 < gokeiKamokuRows.Length Then
                                '残高合計科目マスタの項目設定
                                shosaiForm.InyoKamokuName = gokeiKamokuRows(0).GokeiName
                            End If
                        End If
                        If 0 < inyoKamokuRows.Length Then
                            '印字科目の行連番設定
                            shosaiForm.GyoRenban = inyoKamokuRows(0).GyoRenban
                        End If
                        '詳細設定ボタンをクリックして表示する画面(帳表印字科目設定画面)を開く
                        FormController.Instance.ShowDialog(shosaiForm, Me, Nothing)
                        ' The dialog results are read after ShowDialog returns. NameKbn "0" means
                        ' the looked-up account name is used, and any other value means the
                        ' designated name ShiteiNamePlus is used.
                        Dim strNameKbn As String = shosaiForm.NameKbn
                        Dim strShiteiNamePlus As String = shosaiForm.ShiteiNamePlus
                        Dim strNameKakkoKbn As String = shosaiForm.NameKakkoKbn
                        '科目セルが空で、名称も空 or 使用可能な行だったら処理を行わない
                        If SelectSheet()(4, e.Position.Row).Value Is Nothing AndAlso
                           (SelectSheet()(1, e.Position.Row).Value Is Nothing OrElse
                            SelectSheet()(4, e.Position.Row).Enabled) Then
                            ' A row with no code in column 4 whose name cell is empty or whose
                            ' code cell is still enabled keeps its sheet cells as they are. The
                            ' jump still lets the data rows below be updated.
                            GoTo L1
                        End If

                        'シートに反映
                        If strNameKbn = "0" Then
                            ' Name column 1 shows the account name from the master or
                            ' total-account lookup.
                            SelectSheet()(1, e.Position.Row).Value = shosaiForm.InyoKamokuName
                        Else
                            ' Name column 1 shows the designated name the user entered in the
                            ' dialog.
                            SelectSheet()(1, e.Position.Row).Value = strShiteiNamePlus
                        End If
                        '科目名の括弧を表示するかどうかの設定
                        KakkoSettei(NullReplace.NInt(strNameKakkoKbn), e.Position.Row)
' Every printed-account row matched by the filter gets the same ChohyoKamokuName, so all codes on
' one display row share one name.
L1:                         'DBに反映
                        If 0 < inyoKamokuRows.Length Then
                            If strNameKbn = "0" Then
                                '科目名の表示で“勘定科目名を表示”を選択した場合
                                For i As Integer = 0 To inyoKamokuRows.Length() - 1
                                    '帳表科目名に行単位の科目名を設定
                                    inyoKamokuRows(i).Item("ChohyoKamokuName") = shosaiForm.InyoKamokuName
                                Next
                            Else
                                '科目名の表示で“指定名称を表示”を選択した場合
                                For i As Integer = 0 To inyoKamokuRows.Length() - 1
                                    '帳表科目名に行単位の科目名を設定
                                    inyoKamokuRows(i).Item("ChohyoKamokuName") = strShiteiNamePlus
                                Next
                            End If
                            ' 帳票出力順データから該当レコードを取得する
                            sql.Remove(0, sql.Length)
                            ' 帳票番号
                            sql.AppendFormat("ChohyoNumber = {0}", ChohyoNumber)
                            ' 表区分
                            sql.AppendFormat(" AND HyoKbn = {0}", hyoKbn)
                            ' 行連番
                            sql.AppendFormat(" AND Renban = {0}", inyoKamokuRows(0).GyoRenban)
                            ' The output-order row is matched by Renban, using the GyoRenban of
                            ' the first printed-account row, and only the first match is changed.
                            Dim chohyoOrderRows() As ZaiChohyoOrderData.M_ZaiChohyoOrderRow = DirectCast(zaiChohyoOrderTBL.M_ZaiChohyoOrder.Select(sql.ToString()), ZaiChohyoOrderData.M_ZaiChohyoOrderRow())
                            If 0 < chohyoOrderRows.Length Then
                                '帳票出力順データに科目名の括弧を表示するかの値を設定
                                chohyoOrderRows(0).NameKakkoKbn = strNameKakkoKbn
                                ' Which output-order column receives the designated name depends
                                ' on the report number: 7, 8 and 9 use ShiteiNameP, 11 uses
                                ' ShiteiHyojiNameH, and every other number uses ShiteiHyojiNameP.
                                Select Case ChohyoNumber
                                    Case 7, 8, 9
                                        '帳票番号が7,8,9の場合帳票出力順データの指定科目名(試算)に値を設定
                                        chohyoOrderRows(0).ShiteiNameP = strShiteiNamePlus
                                    Case 11
                                        '帳票番号が11の場合帳票出力順データの指定科目名(比較)に値を設定
                                        chohyoOrderRows(0).ShiteiHyojiNameH = strShiteiNamePlus
                                    Case Else
                                        chohyoOrderRows(0).ShiteiHyojiNameP = strShiteiNamePlus
                                End Select
                            End If
                        End If

                    End Using
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("帳表別設定画面：詳細設定ボタン押下処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            ' Clearing the flag in Finally re-enables the dialog even after an exception.
            isShowingZaiSpShosaiSettei = False
        End Try
    End Sub
#End Region

#End Region

#Region "帳表別設定画面：削除ボタン押下処理(終)"
    ''' <summary>
    ''' Deletes only the account selected in the name list. List index plus 4 gives the sheet
    ''' column, so index 2 maps to column 6. The row is matched through DisplayGyoRenbanOff or
    ''' DisplayGyoRenbanOn, depending on which hide-mode flag is on.
    ''' </summary>
    Private Sub BtnDelete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDelete.Click
        Try
            '設定科目名一覧で何か選択している場合
            If -1 < lstInyoKamoku.SelectedIndex Then
                '確認メッセージを表示する
                If UIUtil.ShowMessage(UserContext, ZaiConDelete, "", "", "", "", "", "").Equals(System.Windows.Forms.DialogResult.Yes) Then
                    '科目セルの行番号(連動)=設定科目名一覧の行番号+4
                    Dim colPoint As Integer = lstInyoKamoku.SelectedIndex + 4
                    ' Deletion works on the active row of the current sheet, so the name list must
                    ' describe that row, which ChangeLstInyoKamoku maintains.
                    Dim selRowPoint As Integer = SelectSheet().ActivePosition.Row
                    '設定科目名の科目コードを取得(終)
                    Dim selKamokuCode As String = NullReplace.NStr(SelectSheet()(colPoint, selRowPoint).Value)
                    Dim renbanCondition As String = Nothing
                    '表示しないラジオボタン：勘定科目 が ON
                    If optUnuseKamoku0Kbn = True Then
                        renbanCondition = " AND DisplayGyoRenbanOff ="
                    ElseIf optUnuseKamoku1Kbn = True Then
                        '表示しないラジオボタン：連番 が ON
                        renbanCondition = " AND DisplayGyoRenbanOn ="
                    End If
                    '帳表印字科目マスタから該当行のデータを取得
                    Dim sql As New System.Text.StringBuilder
                    sql.AppendFormat("ChohyoNumber = {0}", ChohyoNumber)
                    sql.AppendFormat(" AND HyoKbn = {0}", hyoKbn)
                    sql.Append(renbanCondition)
                    sql.Append(selRowPoint)
                    ' The code is inserted into the filter without quotes, so it is compared as a
                    ' number.
                    sql.AppendFormat(" AND KamokuCode = {0}", selKamokuCode)
                    Dim inyoKamokuRows() As ZaiChohyoInyoKamokuData.M_ZaiChohyoInyoKamokuRow = GetChohyoInyoKamoku(sql.ToString(), "KamokuCode ASC")
                    '帳表印字科目マスタから該当レコードを取得する
                    If NullReplace.NInt(inyoKamokuRows(0).Item("KousinKbn")).Equals(1) Then
                        ' A row with KousinKbn 1 is removed from the DataTable outright, and
                        ' DeleteShiyoKbnChange then adjusts the related rows. Any other row goes
                        ' through DeleteNaibuData instead.
                        inyoKamokuRows(0).Delete()
                        DeleteShiyoKbnChange(renbanCondition, selRowPoint)
                    Else
                        DeleteNaibuData(selRowPoint, colPoint, inyoKamokuRows(0))
                    End If
                    '科目へ戻す
                    SortKamokuCode(selRowPoint)
                    '科目の表示属性を更新
                    SetKamokuSheetColor()
                    ' Re-sorting, restyling and the list refresh repeat the post-edit chain so the
                    ' sheet matches the data after the removal.
                    ChangeLstInyoKamoku(selRowPoint)

                    '科目コードが空  ゼロ以外の場合でも、科目が項目選択リストからなくなる場合
                    If SelectSheet()(4, selRowPoint).Value Is Nothing Then
                        ' When no code is left in column 4, columns 0, 2 and 1 are blanked as
                        ' well.
                        SelectSheet()(0, selRowPoint).Value = Nothing
                        SelectSheet()(2, selRowPoint).Value = Nothing
                        SelectSheet()(1, selRowPoint).Value = Nothing
                    End If
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("帳表別設定画面：削除ボタン押下処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region


#Region "帳表別設定画面：全削除ボタン押下処理(終)"
    ''' <summary>
    ''' 全削除ボタン押下イベント
    ''' </summary>
    Private Sub btnAllDelete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAllDelete.Click

        ' Clears every account on the active row. Rows with KousinKbn 1 are deleted from the
        ' DataTable. All other rows are kept with KousinKbn 2 and ShiyoKbn "1". Rows with
        ' KousinKbn 3 are excluded by the filter and stay untouched.
        Try

            '設定科目名一覧に何かある場合
            If 0 < lstInyoKamoku.Items.Count Then
                '確認メッセージを表示する
                If UIUtil.ShowMessage(UserContext, ZaiConDelete, "", "", "", "", "", "").Equals(System.Windows.Forms.DialogResult.Yes) Then
                    'OK押下処理(終)
                    Dim rowPoint As Integer = SelectSheet().ActivePosition.Row
                    ' Unlike the single delete, any state other than the account mode falls back
                    ' to the DisplayGyoRenbanOn condition.
                    Dim selDisplayGyoRenbanOffOn As String
                    '表示しないラジオボタン：勘定科目 が ON
                    If optUnuseKamoku0Kbn = True Then
                        selDisplayGyoRenbanOffOn = " AND DisplayGyoRenbanOff = "
                    Else
                        '表示しないラジオボタン：連番 が ON
                        selDisplayGyoRenbanOffOn = " AND DisplayGyoRenbanOn = "
                    End If
                    Dim sql As New System.Text.StringBuilder
                    sql.AppendFormat("ChohyoNumber = {0}", ChohyoNumber)
                    sql.AppendFormat(" AND HyoKbn = {0}", hyoKbn)
                    sql.Append(selDisplayGyoRenbanOffOn)
                    sql.Append(rowPoint)
                    ' In account mode the filter also requires ShiyoKbn = 1.
                    sql.AppendFormat(" AND KousinKbn <> {0}", 3)
                    '印字科目勘定科目表示しない場合
                    '帳表印字科目マスタからソースを取得する
                    If optUnuseKamoku0Kbn Then sql.AppendFormat(" AND ShiyoKbn = {0}", "1")
                    Dim inyoKamokuRows() As ZaiChohyoInyoKamokuData.M_ZaiChohyoInyoKamokuRow = GetChohyoInyoKamoku(sql.ToString(), "KamokuCode ASC")
                    '削除：KousinKbnが 1 （新規追加）レコード
                    '更新：KousinKbnが 追加以外 レコード
                    For i As Integer = 0 To inyoKamokuRows.Length() - 1
                        ' The column is named "kousinKbn" here but "KousinKbn" elsewhere. Both
                        ' resolve to the same column, because ADO.NET column lookup by name
                        ' ignores case when there is no exact match.
                        If NullReplace.NInt(inyoKamokuRows(i).Item("kousinKbn")).Equals(1) Then
                            inyoKamokuRows(i).Delete()
                        Else
                            inyoKamokuRows(i).Item("kousinKbn") = 2
                            inyoKamokuRows(i).Item("ShiyoKbn") = "1"
                        End If
                    Next
                    '選択した表の科目と名称をブランクにする
                    For intColCnt As Integer = 4 To Me.CellEnd
                        ' The code cells are cleared from column 4 up to the first empty one, and
                        ' the name cell is cleared there. With codes in columns 4 and 5 and column
                        ' 6 empty, the loop clears 4 and 5, then clears column 1 at column 6 and
                        ' exits.
                        If SelectSheet()(intColCnt, rowPoint).Value Is Nothing Then
                            SelectSheet()(1, rowPoint).Value = Nothing
                            Exit For
                        Else
                            SelectSheet()(intColCnt, rowPoint).Value = Nothing
                        End If
                    Next
                    ' DataTable.Select returns an array, so its rows can be deleted while
                    ' iterating. This removes every kamokuList entry for this tab and row.
                    For Each valueR As DataRow In kamokuList.Select(String.Format("HyoKbn={0} AND Row={1}", hyoKbn, rowPoint))
                        valueR.Delete()
                    Next
                    '科目へ戻す
                    SetKamokuSheetColor()
                    '設定科目名リスト表示更新
                    ChangeLstInyoKamoku(rowPoint)
                    '科目コードが空  ゼロ以外の場合でも、科目が項目選択リストからなくなる場合
                    If SelectSheet()(4, rowPoint).Value Is Nothing Then
                        SelectSheet()(0, rowPoint).Value = Nothing
                        SelectSheet()(2, rowPoint).Value = Nothing
                        SelectSheet()(1, rowPoint).Value = Nothing
                    End If
                End If

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("帳表別設定画面：全削除ボタン押下処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region


#Region "表示しないラジオボタンclickイベント"
    ''' <summary>
    ''' 表示しないラジオボタンを押した時のClickイベント
    ''' </summary>
    Private Sub optUnuseKamoku0_Click(ByVal sender As Object, ByVal e As EventArgs) Handles optUnuseKamoku0.Click
        ' Acts only when the account mode is being switched on. It recomputes DisplayGyoRenbanOff
        ' for every tab, then rebuilds the sheet display.
        Try
            ' The mode flags change before the loop, so the sheet helpers called inside it already
            ' see the account mode.
            If Not optUnuseKamoku0Kbn Then
                optUnuseKamoku0Kbn = True
                optUnuseKamoku1Kbn = False
                '赤枠の処理をする
                Me.RedRawSettei(False)
                ' The loop below uses the hyoKbn field itself as its counter, so the current tab
                ' is saved here and restored after the loop.
                Dim selHyoKbn As Integer = hyoKbn
                ' For reports 2, 3, 4 and 10 to 14 this collects each GyoRenban once, in row
                ' order, and later uses it as the caption of the matching display row header.
                Dim renbanList As New ArrayList
                '表区分分繰り返し処理
                For hyoKbn = 1 To tabsIndex
                    renbanList.Clear()
                    '帳表印字科目マスタレコードを取得
                    Dim sql As New System.Text.StringBuilder

                    sql.AppendFormat("ChohyoNumber = {0}", ChohyoNumber)
                    sql.AppendFormat(" AND HyoKbn = {0}", hyoKbn)
                    sql.AppendFormat(" AND ShiyoKbn = {0}", "1")
                    '帳表印字科目マスタから該当レコードを取得する
                    Dim inyoKamokuRows() As ZaiChohyoInyoKamokuData.M_ZaiChohyoInyoKamokuRow = GetChohyoInyoKamoku(sql.ToString(), "GyoRenban ASC")

                    'レコード繰り返し処理
                    Dim rowPosCounter As Integer = 0
                    ' rowPosCounter is the next display row number. isSteppedBack records that the
                    ' counter was moved back so that later rows of the same GyoRenban share one
                    ' number.
                    Dim isSteppedBack As Boolean = False
                    ' Example with GyoRenban 1, 1, 2 and no deleted rows. The first row gets 0 and
                    ' the counter steps back. The second row also gets 0 and the counter stays at
                    ' 1. The third row gets 1, which leaves the counter at 2, the number of
                    ' display rows.
                    For i As Integer = 0 To inyoKamokuRows.Length() - 1
                        ' Only the report numbers listed here collect row-header values; for other
                        ' reports renbanList stays empty.
                        Select Case ChohyoNumber
                            Case 2, 3, 4, 10, 11, 12, 13, 14
                                '処理月日を残高合計科目として印字する行を任意に設定する
                                If renbanList.Count = 0 OrElse
                                   inyoKamokuRows(i).GyoRenban <> CInt(renbanList(renbanList.Count - 1)) Then
                                    renbanList.Add(inyoKamokuRows(i).GyoRenban)
                                End If
                        End Select
                        '更新区分が 削除 のデータは、クリアしない 設定する
                        If NullReplace.NInt(inyoKamokuRows(i).Item("KousinKbn")) = 3 Then
                            '表示しないラジオボタン:勘定科目、表示しないラジオボタン:連番がOFFの場合
                            sql.Remove(0, sql.Length)
                            sql.AppendFormat("ChohyoNumber = {0}", ChohyoNumber)
                            sql.AppendFormat(" AND HyoKbn = {0}", hyoKbn)
                            sql.AppendFormat(" AND GyoRenban = {0}", inyoKamokuRows(i).GyoRenban)
                            '帳表印字科目マスタから該当レコードを取得する
                            Dim tmpInyoKamokuRows() As ZaiChohyoInyoKamokuData.M_ZaiChohyoInyoKamokuRow = GetChohyoInyoKamoku(sql.ToString(), "GyoRenban ASC")

                            ' A record marked deleted (KousinKbn 3) gets a display row only
                            ' when it is the only record of its GyoRenban in the tab, whatever
                            ' its ShiyoKbn. Otherwise it gets no number, and the counter moves
                            ' only when it closes a group whose counter was stepped back.
                            If tmpInyoKamokuRows.Length = 1 Then
                                inyoKamokuRows(i).Item("DisplayGyoRenbanOff") = rowPosCounter
                                rowPosCounter += 1
                            ElseIf isSteppedBack AndAlso (i = inyoKamokuRows.Length() - 1 OrElse
                               inyoKamokuRows(i).GyoRenban <> inyoKamokuRows(i + 1).GyoRenban) Then
                                rowPosCounter += 1
                                isSteppedBack = False
                            End If
                        Else
                            ' A row that is not marked deleted always gets the current number and
                            ' advances the counter. If the next row has the same GyoRenban, the
                            ' counter is moved back so both rows share one display row.
                            inyoKamokuRows(i).Item("DisplayGyoRenbanOff") = rowPosCounter
                            rowPosCounter += 1
                            isSteppedBack = False
                            If i <> inyoKamokuRows.Length() - 1 AndAlso
                               inyoKamokuRows(i).GyoRenban = inyoKamokuRows(i + 1).GyoRenban Then
                                rowPosCounter -= 1
                                isSteppedBack = True
                            End If
                        End If
                    Next
                    'DB状態に合わせて分かりやすく色を指定する
                    InitializationSheet(rowPosCounter)
                    '表示する行位置に合わせさらに詳細設定する
                    For i As Integer = 0 To rowPosCounter - 1
                        '帳表番号が2,3,4,10,11,12,13,14の場合分けて詳細設定を行う
                        Select Case ChohyoNumber
                            Case 2, 3, 4, 10, 11, 12, 13, 14
                                '行単位に残高月日を設定する
                                SelectSheet().RowHeaders(0, i).Caption = CStr(renbanList(i))

                        End Select
                        'シーケンス順にソート
                        SortKamokuCode(i)
                        'SQL生成
                        sql = New System.Text.StringBuilder

                        ' Rows are selected by the newly assigned DisplayGyoRenbanOff to find what
                        ' display row i holds.
                        sql.AppendFormat("ChohyoNumber = {0}", ChohyoNumber)
                        sql.AppendFormat(" AND HyoKbn = {0}", hyoKbn)
                        sql.AppendFormat(" AND ShiyoKbn = {0}", "1")
                        sql.AppendFormat(" AND DisplayGyoRenbanOff = {0}", i)
                        '帳表印字科目マスタから該当レコードを取得する
                        inyoKamokuRows = GetChohyoInyoKamoku(sql.ToString(), "GyoRenban ASC")

                        ' A display row whose first record is a total account (InyoKamokuKbn "1")
                        ' is loaded through SheetReading.
                        If "1".Equals(inyoKamokuRows(0).InyoKamokuKbn) Then
                            '残高合計科目の行連番
                            SheetReading(i)
                        End If
                    Next
                Next
                '設定科目名一覧のアイテムとして持っている要素を全てリストから削除する
                lstInyoKamoku.Items.Clear()
                '初期値に戻す
                hyoKbn = selHyoKbn
                '赤枠の処理をする
                Me.RedRawSettei(True)
                ' The mode flags are set again after RedRawSettei(True) and before the sheet is
                ' rebuilt, so the helpers below run in account mode.
                optUnuseKamoku0Kbn = True
                optUnuseKamoku1Kbn = False
                'シートの再描画を止める
                shtKamoku.Redraw = False
                '設定科目の行表示
                SetKamokuRowVisible()
                '科目の表示属性を更新
                SetKamokuSheetColor()
                'シートの再描画を開始する
                shtKamoku.Redraw = True
            End If
        Catch ex As Exception
            ' The same message covers failures in any tab of the loop; the tab being processed
            ' when it failed is not shown.
            UIUtil.ShowErrorMessage("帳表別設定画面：表示しないラジオボタン押下処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub
#End Region

End Class
