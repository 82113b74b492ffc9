' Drives the per-report settings screen (原本): it fills one tab and one sheet per table section
' (hyoKbn) of the report chosen by ChohyoNumber, places account and total references into each
' sheet row, and handles function keys, the display radio button and double-clicks on the account
' list shtKamoku. InitChoHyoTabSheetSettei and the radio handler take their last hyoKbn from the
' field tabsIndex, and InitHyoKbnTabSettei leaves that field equal to the number of sections, so
' it has to run first. InitChoHyoTabSheetSettei stamps each reference row with DisplayGyoRenbanOn,
' the sheet row it was drawn on. The radio handler later rebuilds the sheets by querying that
' column. The fields hyoKbn, columnPoint and rowPoint are shared with the helper methods, and
' loops reuse hyoKbn as their counter and then set it back.
Option Explicit On
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data.SQLControl
Imports System.Data.SqlClient
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports Jalnorex.Ixvorio.Zai.Sp.UI.ServiceGateway

Partial Public Class frmZaiSpChohyobetsuGenponSettei
    Inherits frmZaiFwFormBase

#Region "イベントハンドル"

#Region "表示ラジオボタン押下処理"
    ''' <summary>
    ''' 表示ラジオボタン押下処理
    ''' </summary>
    ''' <param name="sender">押下されたコントロール</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks>
    ''' </remarks>
    Private Sub optUnuseKamoku1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles optUnuseKamoku1.Click
        Try
            ' Acts only when switching into this mode, so a second click while it is already
            ' selected does nothing. The flags change before the reload, so any helper that reads
            ' them inside the loop already sees the new mode.
            If Not optUnuseKamoku1Kbn Then
                optUnuseKamoku0Kbn = False
                optUnuseKamoku1Kbn = True
                'ズレを防止するため。
                RedrawSettei(False)
                ' The loop below uses the field hyoKbn as its counter, so every call inside it
                ' works on the section being rebuilt. The saved value is put back once all
                ' sections are done.
                Dim hyoKbnTemp As Integer = hyoKbn
                Dim maxpagecount As Integer = 0
                Dim DispRenbanDic As ArrayList = New ArrayList
                For hyoKbn = 1 To tabsIndex
                    DispRenbanDic.Clear()
                    Dim sqlWherestr As New StringBuilder
                    sqlWherestr.AppendFormat("ChohyoNumber = {0}", ChohyoNumber)
                    sqlWherestr.AppendFormat(" AND HyoKbn = {0}", hyoKbn)

                    ' Only reference rows that were given a display row take part. Sorting by
                    ' GyoRenban puts the rows of one report line next to each other, which the
                    ' counting below depends on.
                    sqlWherestr.Append(" AND 0 <= DisplayGyoRenbanOn")
                    Dim ChohyoInyoKamokuData() As ZaiChohyoInyoKamokuGenponData.M_ZaiChohyoInyoKamokuGenponRow =
                        GetChohyoInyoKamoku(sqlWherestr.ToString, "GyoRenban ASC")
                    maxpagecount = 0
                    ' Counts distinct GyoRenban values: each row adds one, and the count is taken
                    ' back when the next row has the same GyoRenban. For GyoRenban 1,1,2,3,3 the
                    ' count rises five times and falls twice (after the first 1 and the first 3),
                    ' giving 3 sheet rows.
                    For i As Integer = 0 To ChohyoInyoKamokuData.Length - 1
                        Select Case ChohyoNumber
                            Case 2, 3, 4, 10, 11, 12, 13, 14
                                ' For these report numbers the distinct line numbers are also
                                ' collected in order, for example [1, 2, 3] in the case above, and
                                ' become the row-header captions. Comparing with the last entry
                                ' only is enough because the rows are sorted.
                                If 0 = DispRenbanDic.Count Then
                                    DispRenbanDic.Add(ChohyoInyoKamokuData(i).GyoRenban)
                                ElseIf ChohyoInyoKamokuData(i).GyoRenban <> CInt(DispRenbanDic.Item(DispRenbanDic.Count - 1)) Then
                                    DispRenbanDic.Add(ChohyoInyoKamokuData(i).GyoRenban)
                                End If
                        End Select
                        maxpagecount += 1
                        If i <> ChohyoInyoKamokuData.Length - 1 AndAlso ChohyoInyoKamokuData(i).GyoRenban = ChohyoInyoKamokuData(i + 1).GyoRenban Then
                            maxpagecount -= 1
                        End If
                    Next

                    InitializationSheet(maxpagecount)

                    For j As Integer = 0 To maxpagecount - 1
                        Select Case ChohyoNumber
                            Case 2, 3, 4, 10, 11, 12, 13, 14
                                DirectCast(SelectSheet(), GrapeCity.Win.ElTabelle.Sheet).RowHeaders(0, j).Caption = CStr(DispRenbanDic.Item(j))
                        End Select

                        SortKamokuCode(j)
                        Dim sqlWherestr1 As New StringBuilder
                        sqlWherestr1.AppendFormat("ChohyoNumber = {0}", ChohyoNumber)
                        sqlWherestr1.AppendFormat(" AND HyoKbn = {0}", hyoKbn)
                        sqlWherestr1.AppendFormat(" AND DisplayGyoRenbanOn = {0}", j)
                        ' The array from the counting query is no longer needed, so the variable
                        ' is reused for the references on display row j. ShiyoKbn DESC puts the
                        ' higher ShiyoKbn first, and SheetReading runs only when that first row's
                        ' InyoKamokuKbn is "1".
                        ChohyoInyoKamokuData = GetChohyoInyoKamoku(sqlWherestr1.ToString, "ShiyoKbn DESC, GyoRenban ASC")
                        If ("1").Equals(ChohyoInyoKamokuData(0).InyoKamokuKbn) Then
                            SheetReading(j)
                        End If
                    Next
                Next
                ' After every section is reloaded the reference list box is emptied, and the saved
                ' section number is restored before painting is switched back on.
                lstInyoKamoku.Items.Clear()
                hyoKbn = hyoKbnTemp
                '非表示解除
                RedrawSettei(True)
                'ダブり禁止解除の設定。
                optUnuseKamoku0Kbn = False
                optUnuseKamoku1Kbn = True
                'シート設定
                shtKamoku.Redraw = False
                '科目一覧非表示解除
                SetKamokuRowVisible()
                SetKamokuSheetColor()
                ' Painting of shtKamoku was suspended before the visibility and colour updates, so
                ' turning it on here repaints the list once with both applied.
                shtKamoku.Redraw = True

            End If

        Catch ex As Exception
            'メッセージボックス表示
            UIUtil.ShowErrorMessage("帳表別設定画面(原本)：表示するラジオボタン押下処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region "確認ボタン押下処理"
    ''' <summary>
    ''' 確認ボタン押下処理
    ''' </summary>
    ''' <param name="sender">押下されたコントロール</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks>
    ''' </remarks>
    Private Sub btnBaseAffirmation_KeyDown(ByVal sender As Object, ByVal e As EventArgs) Handles btnBaseAffirmation.Click

        ' Despite its name, this handler is wired to the Click event of btnBaseAffirmation and
        ' only closes the form.
        Try
            '当画面を閉じる処理
            CloseMe()

        Catch ex As Exception

            'メッセージボックス表示
            UIUtil.ShowErrorMessage("帳表別設定画面(原本)：確認ボタン押下処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)


        End Try
    End Sub
#End Region

#Region "F2キーダウンイベント時の処理"
    Private Sub frmZaiSpChohyobetsuSettei_F2KeyDown() Handles uclBaseFunction.F2KeyDown
        Try

            ' F2 and F3 page the account list shtKamoku, not the section sheets; True here and
            ' False under F3 give the two directions.
            PageScroll(shtKamoku, True)
        Catch ex As Exception

            'メッセージボックス表示
            UIUtil.ShowErrorMessage("帳表別設定画面：F2KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try
    End Sub
#End Region

#Region "F3キーダウンイベント時の処理"
    Private Sub frmZaiSpChohyobetsuSettei_F3KeyDown() Handles uclBaseFunction.F3KeyDown
        Try

            PageScroll(shtKamoku, False)
        Catch ex As Exception

            'メッセージボックス表示
            UIUtil.ShowErrorMessage("帳表別設定画面：F3KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try
    End Sub
#End Region

#Region "F5キーダウンイベント時の処理"
    ''' <summary>
    ''' F5キーダウンイベント時の処理
    ''' </summary>
    ''' <remarks>
    ''' F5キーダウン
    ''' </remarks>
    Private Sub frmZaiSpChohyobetsuGenponSettei_F5KeyDown() Handles uclBaseFunction.F5KeyDown

        ' The key event fires whatever the button state is, so the title form opens only while F5
        ' is enabled. Using disposes it as soon as the modal dialog returns.
        Try

            '内訳名登録画面
            If uclBaseFunction.F5Enabled Then
                Using myFormBase As New frmZaiSpUchiwakeTitleGenponSettei
                    myFormBase.ChohyoNumber = Me.ChohyoNumber
                    myFormBase.ChohyoName = Me.ChohyoName
                    FormController.Instance.ShowDialog(myFormBase, Me, DataHolder)
                End Using
            End If

        Catch ex As Exception

            'メッセージボックス表示
            UIUtil.ShowErrorMessage("帳表別設定画面(原本)：F5KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)


        End Try
    End Sub
#End Region

#Region "F9キーダウンイベント時の処理"
    Private Sub frmZaiSpChohyobetsuGenponSettei_F9KeyDown() Handles uclBaseFunction.F9KeyDown

        Try
            ' The commit and validation steps run only when the current section sheet has rows.
            ' With an empty sheet the handler goes straight to UpdateTable and the output form.
            If 0 < DirectCast(SelectSheet(), GrapeCity.Win.ElTabelle.Sheet).Rows.Count Then
                'データの整合性を取る処理(エンターキー押下処理と同じ処理をする)

                columnPoint = DirectCast(SelectSheet(), GrapeCity.Win.ElTabelle.Sheet).ActivePosition.Column
                ' The active cell is saved into the shared columnPoint and rowPoint before the
                ' simulated Enter key. Later steps then still target the edited cell even if the
                ' Enter action moves the active position.
                rowPoint = DirectCast(SelectSheet(), GrapeCity.Win.ElTabelle.Sheet).ActivePosition.Row
                'エンターキーを押下する
                DirectCast(SelectSheet(), GrapeCity.Win.ElTabelle.Sheet).KeyAction((GrapeCity.Win.ElTabelle.KeyAction.Enter))

                '科目リストの内容を作成または変更する
                SetKamokuList(rowPoint)

                '更新前に妥当性チェック
                If IsCheckBeforeUpdate(False) = False Then
                    ' A failed check leaves the handler here, so neither UpdateTable nor the
                    ' output form runs.
                    Exit Sub
                End If

                ' NaibuUpdate receives the value of the active cell after the Enter action,
                ' converted with NInt.
                NaibuUpdate(NInt((DirectCast(SelectSheet(), GrapeCity.Win.ElTabelle.Sheet).ActiveCell.Value)))

                'フォーカスの移動
                uclBaseFunction.Focus()

                ' Focus stays on the function bar while the row is re-sorted, recoloured and the
                ' list box reordered, then returns to the section sheet.
                SortKamokuCode(rowPoint)
                SetKamokuSheetColor()
                'ListBoxの並び変え
                ChangeLstInyoKamoku(rowPoint)
                SelectSheet.Focus()
            End If
            ' The tables are updated before the output screen opens, and that screen receives only
            ' ChohyoNumber and the shared DataHolder.
            UpdateTable()
            '帳表別設定(原本)Output画面の呼び出し
            Using myFormBase As New frmZaiSpChohyobetsuSetteiGenponOutput
                myFormBase.ChohyoNumber = Me.ChohyoNumber
                FormController.Instance.ShowDialog(myFormBase, Me, DataHolder)

            End Using

        Catch ex As Exception

            'メッセージボックス表示
            UIUtil.ShowErrorMessage("帳表別設定画面(原本)：F9KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)


        End Try
    End Sub
#End Region

#Region "F10キーダウンイベント時の処理"
    Private Sub frmZaiSpChohyobetsuGenponSettei_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        Try

            'FocusBaseフォーカスの移動
            btnBaseAffirmation.Focus()

        Catch ex As Exception

            'メッセージボックス表示
            UIUtil.ShowErrorMessage("帳表別設定画面(原本)：F10KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)


        End Try
    End Sub
#End Region

#Region "F12キーダウンイベント時の処理"
    Private Sub frmZaiSpChohyobetsuGenponSettei_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try

            ' F12 closes the form the same way as the confirm button.
            CloseMe()

        Catch ex As Exception

            'メッセージボックス表示
            UIUtil.ShowErrorMessage("帳表別設定画面(原本)：F12KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)


        End Try

    End Sub
#End Region
#Region "SF6キーダウンイベント時の処理"

    Private Sub uclBaseFunction_SF6KeyDown() Handles uclBaseFunction.SF6KeyDown
        '次の頁は存在するの処理
        Try
            ' Tab index 0 to 5 selects shtChohyoInyoKamoku0 to 5, and any other index scrolls
            ' nothing. True moves one page forward on the sheet of the selected tab.
            If mstHyoKbnName.SelectedTab.Index.Equals(0) Then
                shtChohyoInyoKamoku0.Controller.PageScroll(True)
            ElseIf mstHyoKbnName.SelectedTab.Index.Equals(1) Then
                shtChohyoInyoKamoku1.Controller.PageScroll(True)
            ElseIf mstHyoKbnName.SelectedTab.Index.Equals(2) Then
                shtChohyoInyoKamoku2.Controller.PageScroll(True)
            ElseIf mstHyoKbnName.SelectedTab.Index.Equals(3) Then
                shtChohyoInyoKamoku3.Controller.PageScroll(True)
            ElseIf mstHyoKbnName.SelectedTab.Index.Equals(4) Then
                shtChohyoInyoKamoku4.Controller.PageScroll(True)
            ElseIf mstHyoKbnName.SelectedTab.Index.Equals(5) Then
                shtChohyoInyoKamoku5.Controller.PageScroll(True)
            End If
        Catch ex As Exception

            'メッセージボックス表示
            UIUtil.ShowErrorMessage("帳表別設定画面(原本)：SF6KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region
#Region "SF7キーダウンイベント時の処理"

    Private Sub uclBaseFunction_SF7KeyDown() Handles uclBaseFunction.SF7KeyDown
        '前の頁は存在するの処理
        Try
            ' Mirrors SF6 with False, moving one page back on the sheet of the selected tab.
            If mstHyoKbnName.SelectedTab.Index.Equals(0) Then
                shtChohyoInyoKamoku0.Controller.PageScroll(False)
            ElseIf mstHyoKbnName.SelectedTab.Index.Equals(1) Then
                shtChohyoInyoKamoku1.Controller.PageScroll(False)
            ElseIf mstHyoKbnName.SelectedTab.Index.Equals(2) Then
                shtChohyoInyoKamoku2.Controller.PageScroll(False)
            ElseIf mstHyoKbnName.SelectedTab.Index.Equals(3) Then
                shtChohyoInyoKamoku3.Controller.PageScroll(False)
            ElseIf mstHyoKbnName.SelectedTab.Index.Equals(4) Then
                shtChohyoInyoKamoku4.Controller.PageScroll(False)
            ElseIf mstHyoKbnName.SelectedTab.Index.Equals(5) Then
                shtChohyoInyoKamoku5.Controller.PageScroll(False)
            End If
        Catch ex As Exception

            'メッセージボックス表示
            UIUtil.ShowErrorMessage("帳表別設定画面(原本)：SF7KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region "科目コード設定処理"
    Private Sub shtKamoku_CellDoubleClick(sender As Object, e As GrapeCity.Win.ElTabelle.ClickEventArgs) Handles shtKamoku.CellDoubleClick
        Try
            Dim sht As JalnorexSheetEx = SelectSheet()
            Dim iRow As Integer = sht.ActivePosition.Row
            ' A double-click in shtKamoku adds that account's value to the active row of the
            ' current section sheet. This happens only when column 4 of that row is enabled.
            If sht(4, iRow).Enabled = True Then

                ' The value comes from column 0 of shtKamoku's active row, while the target row
                ' comes from the section sheet.
                Dim ShimeiLine As Integer = NInt(shtKamoku(0, shtKamoku.ActivePosition.Row).Value)
                Dim editCol As Integer = -1
                ' Scans code columns 4 to CellEnd, remembering the first cell whose NInt value is
                ' 0 and cancelling if any cell already holds the same value. With columns holding
                ' 101, 0, 0, value 205 goes to column 5 and value 101 is refused. A value of 0 is
                ' also refused because it equals the first empty cell, and a full row leaves
                ' editCol at -1.
                For editCPos As Integer = 4 To CellEnd
                    Dim getCellInt As Integer = NInt(sht(editCPos, iRow).Value)
                    If getCellInt = 0 AndAlso editCol = -1 Then
                        editCol = editCPos
                    End If

                    If NInt(sht(editCPos, iRow).Value).Equals(ShimeiLine) Then
                        editCol = -1
                        Exit For
                    End If
                Next
                If editCol <> -1 Then
                    sht.Redraw = False
                    sht(editCol, iRow).Value = ShimeiLine
                    ' columnPoint and rowPoint are set the same way as in the F9 path, so the
                    ' sort, colouring and list reordering below act on the edited cell.
                    columnPoint = editCol
                    rowPoint = iRow
                    NaibuUpdate(NInt(SelectSheet()(columnPoint, rowPoint).Value))


                    'ソートをする
                    SortKamokuCode(rowPoint)

                    SetKamokuSheetColor()
                    'ListBoxの並び変え
                    ChangeLstInyoKamoku(rowPoint)

                    ' Painting is restored only inside this branch, the same branch that switched
                    ' it off.
                    sht.Redraw = True
                End If

            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("帳表別設定画面：科目コード設定処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region
#End Region
    ''' <summary>
    ''' タブの設定処理を行います
    ''' </summary>
    Private Sub InitHyoKbnTabSettei()
        '印刷帳票の表区分名称を取得する
        Dim drs As DataRow() = ChohyoHyoKbnData.M_ZaiChohyoHyoKbn.Select(String.Format("ChohyoNumber={0}",
                                                    ChohyoNumber))
        Dim ChohyoHyoKbnStr As ZaiChohyoHyoKbnData.M_ZaiChohyoHyoKbnRow() = CType(drs, ZaiChohyoHyoKbnData.M_ZaiChohyoHyoKbnRow())
        Dim myGeneralDataHolder As GeneralDataHolder = CType(MyBase.DataHolder, GeneralDataHolder)

        ' The field tabsIndex is the loop counter, so after the loop it equals the number of
        ' sections found; 3 rows leave it at 3. Tab keys run from "1" upward, and captions join
        ' HyoKbn and the section name with a dot.
        For tabsIndex = 0 To ChohyoHyoKbnStr.Length - 1            '表区分名

            '表区分名
            mstHyoKbnName.Tabs(tabsIndex).Key = (tabsIndex + 1).ToString
            mstHyoKbnName.Tabs(tabsIndex).Text = ChohyoHyoKbnStr(tabsIndex).HyoKbn & "." & ChohyoHyoKbnStr(tabsIndex).HyoKbnName

            ' Caption and visibility overrides apply only when GeneralData(5) of the shared data
            ' holder is "1".
            If CStr(myGeneralDataHolder.GeneralData(5)).Equals("1") Then
                If ChohyoHyoKbnStr(tabsIndex).HyoKbnName = HankanhiUchiwaketou Then
                    ' The HankanhiUchiwaketou section is renamed to SonekikeisanUchiwake for
                    ' report 3 when the first ZaiKamokuTaikei row has HojinKojinKbn False, and for
                    ' report 4 when it is True. Every other report keeps the stored name.
                    If ZaiKamokuTaikei.M_ZaiKamokuTaikei(0).HojinKojinKbn = False Then
                        '帳表区分
                        If ChohyoNumber.Equals(3) Then
                            mstHyoKbnName.Tabs(tabsIndex).Text = ChohyoHyoKbnStr(tabsIndex).HyoKbn & "." & SonekikeisanUchiwake

                        End If
                    ElseIf ZaiKamokuTaikei.M_ZaiKamokuTaikei(0).HojinKojinKbn = True Then

                        '帳表区分
                        If ChohyoNumber.Equals(4) Then
                            mstHyoKbnName.Tabs(tabsIndex).Text = ChohyoHyoKbnStr(tabsIndex).HyoKbn & "." & SonekikeisanUchiwake

                        End If

                    End If
                End If
                ' For reports 1, 7 and 9 the tab named HankanhiUchiwake is hidden. It still counts
                ' in tabsIndex, so InitChoHyoTabSheetSettei still fills its sheet.
                If ChohyoNumber.Equals(1) OrElse
                    ChohyoNumber.Equals(7) OrElse
                     ChohyoNumber.Equals(9) Then
                    'かつ表区分名が「経費」の場合
                    If ChohyoHyoKbnStr(tabsIndex).HyoKbnName = HankanhiUchiwake Then
                        mstHyoKbnName.Tabs(tabsIndex).Visible = False
                    End If
                End If

            End If
        Next

        ' Tabs from tabsIndex to 5 have no section and are hidden. With 3 sections tabs 3, 4 and 5
        ' are hidden; with 6 sections the condition is false and nothing is hidden.
        If (6 - tabsIndex) > 0 Then
            For i = tabsIndex To 5
                mstHyoKbnName.Tabs(i).Visible = False
            Next
        End If
    End Sub

    ''' <summary>
    ''' 帳表科目タブとシートコントロールを初期化します
    ''' </summary>
    Private Sub InitChoHyoTabSheetSettei()
        ' Each pass sets the field hyoKbn to the section being filled, so the GetChohyoInyoKamoku
        ' filters and the other calls inside the pass see that section.
        For hyoKbn = 1 To tabsIndex

            ' Only order rows with TokushuLineKbn 0 become sheet rows, one per row, in the order
            ' returned by Select.
            Dim ChohyoOrderData() As ZaiChohyoOrderGenponData.M_ZaiChohyoOrderGenponRow =
                ChohyoOrderGenponData.M_ZaiChohyoOrderGenpon.Select(
                    "ChohyoNumber =" & ChohyoNumber &
                     " AND HyoKbn =" & hyoKbn &
                    " AND TokushuLineKbn =0")

            ' The sheet is resized, with every row given row 0's height, only when there is more
            ' than one order row. With one row or none the sheet keeps its current row count.
            If ChohyoOrderData.Length > 1 Then
                DirectCast(SelectSheet(), GrapeCity.Win.ElTabelle.Sheet).MaxRows = ChohyoOrderData.Length
                DirectCast(SelectSheet(), GrapeCity.Win.ElTabelle.Sheet).Rows.SetAllRowsHeight(DirectCast(SelectSheet(), GrapeCity.Win.ElTabelle.Sheet).Rows(0).Height)
            End If

            Dim sqlWherestr As StringBuilder
            For selectIndex = 0 To ChohyoOrderData.Length - 1
                Select Case ChohyoNumber
                    Case 2, 3, 4, 10, 11, 12, 13, 14
                        DirectCast(SelectSheet(), GrapeCity.Win.ElTabelle.Sheet).RowHeaders(0, selectIndex).Caption = ChohyoOrderData(selectIndex).Renban.ToString
                End Select

                ' The sheet row index is written to DisplayGyoRenban on the order row and to
                ' DisplayGyoRenbanOn on each loaded reference. The radio-button handler finds each
                ' row's references through that column.
                ChohyoOrderData(selectIndex)("DisplayGyoRenban") = selectIndex
                sqlWherestr = New StringBuilder
                sqlWherestr.AppendFormat("ChohyoNumber = {0}", ChohyoNumber)
                sqlWherestr.AppendFormat(" AND HyoKbn = {0}", hyoKbn)

                sqlWherestr.AppendFormat(" AND GyoRenban = {0}", ChohyoOrderData(selectIndex).Renban)
                ' References are matched to the order row through GyoRenban = Renban.
                Dim ChohyoInyoKamokuData() As ZaiChohyoInyoKamokuGenponData.M_ZaiChohyoInyoKamokuGenponRow = GetChohyoInyoKamoku(sqlWherestr.ToString, "GyoRenban ASC")
                If 0 < ChohyoInyoKamokuData.Length Then
                    Dim cellColmn As Integer = 4
                    ' InyoKamokuKbn "0" on the first reference means the row lists account
                    ' references, placed one per column from column 4. Otherwise only the first
                    ' reference is used, and it is looked up as a total (Gokei) entry.
                    If ("0").Equals(ChohyoInyoKamokuData(0).InyoKamokuKbn) Then
                        Dim deletedKamokuCount As Integer = 0
                        For i As Integer = 0 To ChohyoInyoKamokuData.Length - 1
                            sqlWherestr.Remove(0, sqlWherestr.Length)
                            sqlWherestr.AppendFormat("KamokuNaibuID = {0}", ChohyoInyoKamokuData(i).InyoKamokuNaibuID)
                            Dim KanjoKamokuRows() As ZaiKanjoKamokuGenponData.M_ZaiKanjoKamokuGenponRow = CType(KanjoKamokuGenponData.M_ZaiKanjoKamokuGenpon.Select(sqlWherestr.ToString), ZaiKanjoKamokuGenponData.M_ZaiKanjoKamokuGenponRow())

                            ' cellColmn advances whether or not the account is found, so a
                            ' reference whose account is not found leaves its column unwritten.
                            ' With three references and the second not found, codes land in
                            ' columns 4 and 6.
                            If KanjoKamokuRows.Length <> 0 Then
                                DirectCast(SelectSheet(), GrapeCity.Win.ElTabelle.Sheet)(cellColmn, selectIndex).Value = KanjoKamokuRows(0).KamokuCode
                                ' Column 1 takes its name from the first reference only. NameKbn
                                ' "0" uses the account's own name; otherwise reports 7 to 9 use
                                ' ShiteiNameP, report 11 uses ShiteiHyojiNameH and the rest use
                                ' ShiteiHyojiNameP, the same choice that fills ChohyoKamokuName
                                ' below.
                                If i.Equals(0) Then

                                    If ("0").Equals(ChohyoOrderData(selectIndex).NameKbn) Then
                                        DirectCast(SelectSheet(), GrapeCity.Win.ElTabelle.Sheet)(1, selectIndex).Value = KanjoKamokuRows(0).KamokuName
                                    Else
                                        Select Case ChohyoNumber
                                            Case 7, 8, 9
                                                DirectCast(SelectSheet(), GrapeCity.Win.ElTabelle.Sheet)(1, selectIndex).Value = ChohyoOrderData(selectIndex).ShiteiNameP
                                            Case 11
                                                DirectCast(SelectSheet(), GrapeCity.Win.ElTabelle.Sheet)(1, selectIndex).Value = ChohyoOrderData(selectIndex).ShiteiHyojiNameH
                                            Case Else
                                                DirectCast(SelectSheet(), GrapeCity.Win.ElTabelle.Sheet)(1, selectIndex).Value = ChohyoOrderData(selectIndex).ShiteiHyojiNameP
                                        End Select

                                    End If

                                End If
                                ' The account's codes, ShiyoKbn and display name are copied onto
                                ' the reference row, so queries on the reference table, such as
                                ' the radio handler's ShiyoKbn sort, can use them without another
                                ' lookup.
                                ChohyoInyoKamokuData(i)("KamokuCode") = KanjoKamokuRows(0).KamokuCode
                                ChohyoInyoKamokuData(i)("KamokuCodeChar") = KanjoKamokuRows(0).KamokuCodeChar
                                ChohyoInyoKamokuData(i)("ShiyoKbn") = KanjoKamokuRows(0).ShiyoKbn

                                '科目名
                                If ("0").Equals(ChohyoOrderData(selectIndex).NameKbn) Then
                                    ChohyoInyoKamokuData(i)("ChohyoKamokuName") = KanjoKamokuRows(0).KamokuName
                                Else
                                    Select Case ChohyoNumber
                                        Case 7, 8, 9
                                            ChohyoInyoKamokuData(i)("ChohyoKamokuName") = ChohyoOrderData(selectIndex).ShiteiNameP
                                        Case 11
                                            ChohyoInyoKamokuData(i)("ChohyoKamokuName") = ChohyoOrderData(selectIndex).ShiteiHyojiNameH
                                        Case Else
                                            ChohyoInyoKamokuData(i)("ChohyoKamokuName") = ChohyoOrderData(selectIndex).ShiteiHyojiNameP
                                    End Select
                                End If
                                ChohyoInyoKamokuData(i)("DisplayGyoRenbanOn") = selectIndex
                            Else
                                ' References whose account is not found are removed from the
                                ' table. When every reference of the row has been removed,
                                ' AddNaibuRecord is called with 0 for the row.
                                ChohyoInyoKamokuGenponData.M_ZaiChohyoInyoKamokuGenpon.RemoveM_ZaiChohyoInyoKamokuGenponRow(ChohyoInyoKamokuData(i))
                                deletedKamokuCount = deletedKamokuCount + 1

                                If deletedKamokuCount.Equals(ChohyoInyoKamokuData.Length) Then
                                    AddNaibuRecord(ChohyoOrderData(selectIndex), selectIndex, 0)
                                End If
                            End If
                            cellColmn = cellColmn + 1
                            ' Stops after column CellEnd, so references beyond the last code
                            ' column are neither shown nor stamped with a display row.
                            If CellEnd < cellColmn Then
                                Exit For
                            End If
                        Next
                    Else
                        sqlWherestr.Remove(0, sqlWherestr.Length)
                        sqlWherestr.AppendFormat("GokeiNaibuID = {0}", ChohyoInyoKamokuData(0).InyoKamokuNaibuID)
                        Dim GokeiKamokuRows() As ZaiGokeiKamokuGenponData.M_ZaiGokeiKamokuGenponRow = CType(GokeiKamokuGenponData.M_ZaiGokeiKamokuGenpon.Select(sqlWherestr.ToString), ZaiGokeiKamokuGenponData.M_ZaiGokeiKamokuGenponRow())
                        If GokeiKamokuRows.Length <> 0 Then

                            '科目名
                            If ("0").Equals(ChohyoOrderData(selectIndex).NameKbn) Then
                                DirectCast(SelectSheet(), GrapeCity.Win.ElTabelle.Sheet)(1, selectIndex).Value = GokeiKamokuRows(0).GokeiName
                            Else
                                Select Case ChohyoNumber
                                    Case 7, 8, 9
                                        DirectCast(SelectSheet(), GrapeCity.Win.ElTabelle.Sheet)(1, selectIndex).Value = ChohyoOrderData(selectIndex).ShiteiNameP
                                    Case 11
                                        DirectCast(SelectSheet(), GrapeCity.Win.ElTabelle.Sheet)(1, selectIndex).Value = ChohyoOrderData(selectIndex).ShiteiHyojiNameH
                                    Case Else
                                        DirectCast(SelectSheet(), GrapeCity.Win.ElTabelle.Sheet)(1, selectIndex).Value = ChohyoOrderData(selectIndex).ShiteiHyojiNameP
                                End Select

                            End If
                            ' For a total, ShiyoKbn is forced to "1", and ChohyoKamokuName copies
                            ' the name just written to column 1.
                            ChohyoInyoKamokuData(0)("ShiyoKbn") = "1"
                            ChohyoInyoKamokuData(0)("ChohyoKamokuName") = DirectCast(SelectSheet(), GrapeCity.Win.ElTabelle.Sheet)(1, selectIndex).Value
                            ChohyoInyoKamokuData(0)("DisplayGyoRenbanOn") = selectIndex
                        Else
                            ' A total whose entry is not found is removed and replaced through
                            ' AddNaibuRecord with 1.
                            ChohyoInyoKamokuGenponData.M_ZaiChohyoInyoKamokuGenpon.RemoveM_ZaiChohyoInyoKamokuGenponRow(ChohyoInyoKamokuData(0))
                            AddNaibuRecord(ChohyoOrderData(selectIndex), selectIndex, 1)
                        End If
                    End If
                    '括弧設定の判断
                    If ChohyoOrderData(selectIndex).NameKakkoKbn <> "0" Then
                        ' Bracket settings run only for rows that had references. Rows without
                        ' references go to AddNaibuRecord below without bracket settings.
                        KakkoSettei(NInt(ChohyoOrderData(selectIndex).NameKakkoKbn), selectIndex)
                    End If
                Else
                    ' An order row with no reference at all gets AddNaibuRecord with 0, the same
                    ' as a row whose account references were all removed.
                    AddNaibuRecord(ChohyoOrderData(selectIndex), selectIndex, 0)
                End If
            Next

            If tabsIndex < hyoKbn Then
                Exit For
            End If
        Next

        ' The loop leaves hyoKbn at tabsIndex + 1, so it is set back to the first section here.
        hyoKbn = NInt("1")
    End Sub
End Class
