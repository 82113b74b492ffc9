' Shows the journal vouchers produced by a bulk replacement so the user can confirm them. Each
' replaced row is paired with its original by SerialNumber, and every changed field is marked with
' a red cell note that reads before → after. On load, CheckDifference runs in classification mode
' over all rows to preset ModeKbn, then the grid is bound to the after-table's DefaultView and
' ReBindShiwakeList pages through it with RowFilter, driven by the scroll bar's Value. Keys, the
' wheel and function keys only move the scroll bar, and its ValueChanged handler does the redraw;
' the isScroll and IsKeyDown flags tell the next rebind where to leave the cursor. The caller
' fills the five data properties before showing the form and, after an OK result, reads the
' confirmed serial numbers from ReturnValue.
Imports Microsoft.VisualBasic
Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data
Imports System.Drawing
Imports System.Linq
Imports System.Windows.Forms
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

''' <summary>
''' 一括置換 確認画面フォームクラス
''' </summary>
''' <remarks></remarks>
Public Class frmZaiSpIkkatsuChikanList
    Inherits frmZaiFwFormBase

#Region "定数"
    ''' <summary>
    ''' Total pixel height of all column-header rows, summed once in InitForm; GetDispRowCount
    ''' subtracts it from the grid height.
    ''' </summary>
    Private colHeadHeight As Integer
    ''' <summary>
    ''' Pixel height of one multi-row record, the sum of its row-header row heights. It is zero
    ''' until InitForm has run, so GetDispRowCount must not be called before then.
    ''' </summary>
    Private mRowHeight As Integer
    ''' <summary>
    ''' Becomes True only after InitForm returns, so the SizeChanged and scroll bar ValueChanged
    ''' handlers do nothing while the form is still being built.
    ''' </summary>
    Private isLoad As Boolean = False
    ''' <summary>
    ''' One-shot flag set by paging actions; the next ReBindShiwakeList sends a Home key action to
    ''' the grid and clears it.
    ''' </summary>
    Private isScroll As Boolean = False
    ''' <summary>
    ''' One-shot flag set when Down on the last visible record scrolls one record; the next
    ''' ReBindShiwakeList puts the cursor back on the last record and clears it.
    ''' </summary>
    Private IsKeyDown As Boolean
    ''' <summary>
    ''' Prototype note: SetNote gives each changed cell its own clone of it, so all notes share this
    ''' font while each takes its own size and text.
    ''' </summary>
    Private baseNote As New CellNote With {.Font = New Font("ＭＳ ゴシック", 10)}
    ''' <summary>
    ''' DefaultView of the after-replacement table; its RowFilter is rewritten on every rebind so
    ''' that it holds only the current page.
    ''' </summary>
    Private showDataView As DataView
    ''' <summary>
    ''' Serial numbers of rows whose error code produced a message; CellNotify refuses checkbox
    ''' changes for them. A serial is added again each time its row is redrawn, which Contains does
    ''' not mind.
    ''' </summary>
    Private isNotSelect As New List(Of Integer)

    ''' <summary>
    ''' Note formats: 1 shows before → after; 2 adds code:name pairs; 3 puts the pair on two lines
    ''' with a down arrow ({4} is the line break); 4 groups amounts, e.g. 1234567 and 1300000 give "
    ''' 1,234,567 → 1,300,000"; 5 stacks two free-text values.
    ''' </summary>
    Private Const noteFormat1 As String = " {0} → {1}"
    Private Const noteFormat2 As String = " {0}:{1} → {2}:{3}"
    Private Const noteFormat3 As String = " {0}:{1}{4} ↓{4} {2}:{3}"
    Private Const noteFormat4 As String = " {0:#,0} → {1:#,0}"
    Private Const noteFormat5 As String = "{0}{2} ↓{2}{1}"

    ''' <summary>
    ''' Note widths passed to SetNote; widthTekiyo works out to 256.
    ''' </summary>
    Private Const widthDefault As Integer = 160
    Private Const widthHalf As Integer = 80
    Private Const widthName1 As Integer = 375
    Private Const widthKingaku As Integer = 250
    Private Const widthTekiyo As Integer = 160 + 16 + 80

    ''' <summary>
    ''' Note heights: one line is 16, and the three- and five-line variants come to 41 and 69.
    ''' </summary>
    Private Const height1 As Integer = 16
    Private Const height3 As Integer = height1 * 3 - 7
    Private Const height5 As Integer = height1 * 5 - 11

    ''' <summary>
    ''' Shown in a sub-account note in place of code:name for any side whose account does not use
    ''' sub-accounts.
    ''' </summary>
    Private Const hojoMishiyo As String = "[補助未使用科目]"
#End Region

#Region "プロパティ"
    ''' <summary>
    ''' 置換前伝票
    ''' </summary>
    Public Property ChikanBeforeDenpyo As CZaiShiwakeSearchKekkaInfoData

    ''' <summary>
    ''' 置換後伝票
    ''' </summary>
    Public Property ChikanAfterDenpyo As CZaiTannitsuInfoData

    ''' <summary>
    ''' 勘定科目データ
    ''' </summary>
    Public Property KanjoKamokuData As ZaiKanjoKamokuData

    ''' <summary>
    ''' 部門情報データ
    ''' </summary>
    Public Property BumonInfoData As CmmZaiKomonsakiBumonInfoData

    ''' <summary>
    ''' 課税区分情報データ
    ''' </summary>
    Public Property KazeiKbnInfoData As ZaiKazeiKbnData

    ''' <summary>
    ''' 返却値
    ''' </summary>
    Public Property ReturnValue As List(Of Integer)

#End Region

#Region "イベント処理"
    ''' <summary>
    ''' 画面ロード時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiSpIkkatsuChikanList_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        ' InitForm may itself close the form when there is nothing to confirm or the user declines
        ' to view error rows; any exception also closes the form after the message.
        Try
            'elTab2.1SP3対応
            dgdShiwakeDenpyo.Controller.IsFocusMoveOnEnter = False

            '画面初期化
            InitForm()

            ' Set only after the grid is bound and the record heights are known, since the resize
            ' and scroll handlers depend on both.
            isLoad = True

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面起動時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            Me.CloseMe()
        End Try
    End Sub

    ''' <summary>
    ''' 画面終了時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiSpIkkatsuChikanList_FormClosed(sender As System.Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Drops the references to the caller's master and voucher data; only the after-replacement
        ' dataset is also disposed.
        Try
            '定義情報のクリア
            Me.KanjoKamokuData = Nothing
            Me.BumonInfoData = Nothing
            Me.KazeiKbnInfoData = Nothing
            Me.ChikanBeforeDenpyo = Nothing
            ' The form disposes ChikanAfterDenpyo even though the caller supplied it, so after
            ' closing the caller must use ReturnValue, which is left intact, rather than that
            ' dataset.
            If Me.ChikanAfterDenpyo IsNot Nothing Then
                Me.ChikanAfterDenpyo.Dispose()
            End If
            Me.ChikanAfterDenpyo = Nothing
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try
    End Sub

    ''' <summary>
    ''' 画面サイズ変更時処理
    ''' </summary>
    ''' <param name="sender">発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks>発生タイミング：画面サイズ変更時</remarks>
    Private Sub frmZaiSpIkkatsuChikanList_SizeChanged(sender As Object, e As EventArgs) Handles Me.SizeChanged
        Try
            ' Resizing changes how many records fit, so the page is rebuilt. This is skipped while
            ' disposing and before loading finishes, when mRowHeight may still be zero.
            If Me.Disposing Then Exit Sub

            'ロード中は処理を行わない
            If isLoad = False Then
                Exit Sub
            End If

            ' Drawing is held off around the rebind, so any ValueChanged raised while the rebind
            ' resets the scroll range is ignored instead of starting a nested rebind.
            Me.dgdShiwakeDenpyo.Redraw = False
            Me.ReBindShiwakeList()

            Me.dgdShiwakeDenpyo.Redraw = True

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面サイズ変更時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' F10押下時処理
    ''' </summary>
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        Try
            ' F10 only moves focus to the confirm button; the user still has to press it.
            Me.btnBaseAffirmation.Focus()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F10押下時の処理で例外が発生しました。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' F12押下時の処理：閉じるボタンのクリック処理を呼び出し
    ''' </summary>
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            '閉じるボタンクリック時処理を呼び出し
            Me.Close()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12押下時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF6押下時の処理
    ''' </summary>
    Private Sub uclBaseFunction_SF6KeyDown() Handles uclBaseFunction.SF6KeyDown
        Try
            ' Advances one page less one record, so the last visible record reappears at the top;
            ' e.g. Value 5 with 10 visible records becomes 14, capped at Maximum. The value change
            ' fires ValueChanged, which rebinds, and isScroll makes that rebind end with a Home
            ' key action.
            isScroll = True
            '一頁分送る
            Dim newValue = vsbShiwakeDenpyoList.Value + (Me.GetDispRowCount - 1)
            If newValue <= vsbShiwakeDenpyoList.Maximum Then
                vsbShiwakeDenpyoList.Value = newValue
            Else
                vsbShiwakeDenpyoList.Value = vsbShiwakeDenpyoList.Maximum
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF6押下時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' uclBaseFunction SF7押下時処理
    ''' </summary>
    Private Sub uclBaseFunction_SF7KeyDown() Handles uclBaseFunction.SF7KeyDown
        Try
            ' Mirror of SF6: moves back rowCount-1 records and clamps at 0, so Value 14 with 10
            ' visible records becomes 5, and Value 3 becomes 0.
            isScroll = True
            '一頁分戻す
            Dim newValue = vsbShiwakeDenpyoList.Value - (Me.GetDispRowCount - 1)
            If 0 < newValue Then
                vsbShiwakeDenpyoList.Value = newValue
            Else
                vsbShiwakeDenpyoList.Value = 0
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF7押下時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 反映ボタンクリック時処理
    ''' </summary>
    Private Sub btnBaseAffirmation_Click(sender As Object, e As EventArgs) Handles btnBaseAffirmation.Click

        Try
            '一括置換する伝票を確定
            Dim serialNumberList As New List(Of Integer)
            ' The selection is read from the ModeKbn column of the whole after-table, not from the
            ' grid, because the grid holds only the current page. Rows on other pages keep the
            ' value set by InitForm or by earlier checkbox changes.
            For Each row As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow In ChikanAfterDenpyo.C_ZaiTannitsuInfo.Where(Function(x) x.ModeKbn = "1")
                serialNumberList.Add(row.SerialNumber)
            Next

            '一括置換する伝票がない場合は警告メッセージ表示
            If serialNumberList.Count = 0 Then
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_SelectOneMore", "", "", "", "", "", "")
                ' Exit Try leaves without asking for confirmation and without setting ReturnValue
                ' or the dialog result.
                Exit Try
            End If

            '一括置換確認　「一括置換を行ってよろしいですか？」
            Dim result = UIUtil.ShowMessage(Me.UserContext, "Zai_Con_IkkatsuChikan", "", "", "", "", "", "")
            ' Only a Yes answer hands the serial list back and ends the dialog with OK; any other
            ' answer returns focus to the grid and keeps the form open.
            If result = DialogResult.Yes Then
                Me.ReturnValue = serialNumberList
                Me.DialogResult = DialogResult.OK
                Me.Close()
            Else
                Me.dgdShiwakeDenpyo.Select()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("反映ボタン押下時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region "仕訳伝票一覧イベント"
    ''' <summary>
    ''' 仕訳伝票一覧セル移動時処理
    ''' </summary>
    ''' <param name="sender">発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks>発生タイミング：仕訳伝票一覧のセル移動時</remarks>
    Private Sub dgdShiwakeDenpyo_EnteringCell(sender As Object, e As MEnteringCellEventArgs) Handles dgdShiwakeDenpyo.EnteringCell
        Try
            ' Keeps the cursor on the selection checkbox: moving into any cell whose key is not
            ' IsSelect is redirected to row 0, column 0 of the same multi-row record.
            If dgdShiwakeDenpyo(e.NewPosition).Key <> "IsSelect" Then
                e.NewPosition = New MPosition(e.NewPosition.MRow, 0, 0)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("セル移動時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' セルキー押下時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub dgdShiwakeDenpyo_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles dgdShiwakeDenpyo.KeyDown
        Try
            ' PageUp and PageDown page the same way as SF7 and SF6 and are marked handled so the
            ' grid does not page as well. Up and Down are handled only at the page edges, and
            ' every other key is left to the grid.
            Select Case e.KeyCode
                Case Keys.PageUp
                    isScroll = True
                    Dim newValue = vsbShiwakeDenpyoList.Value - (Me.GetDispRowCount - 1)
                    If 0 < newValue Then
                        vsbShiwakeDenpyoList.Value = newValue
                    Else
                        vsbShiwakeDenpyoList.Value = 0
                    End If
                    e.Handled = True
                Case Keys.PageDown
                    isScroll = True
                    '一頁分送る
                    Dim newValue = vsbShiwakeDenpyoList.Value + (Me.GetDispRowCount - 1)
                    If newValue <= vsbShiwakeDenpyoList.Maximum Then
                        vsbShiwakeDenpyoList.Value = newValue
                    Else
                        vsbShiwakeDenpyoList.Value = vsbShiwakeDenpyoList.Maximum
                    End If
                    e.Handled = True

                    '最終行の場合
                Case Keys.Down
                    ' Down on the last visible record scrolls by one record instead of leaving the
                    ' page. IsKeyDown is set only when that scroll happens, so the rebind returns
                    ' the cursor to the last record; at the end of the list the key is still
                    ' swallowed and the cursor stays.
                    If dgdShiwakeDenpyo.ActivePosition.MRow = dgdShiwakeDenpyo.MaxMRows - 1 Then
                        Dim newValue = vsbShiwakeDenpyoList.Value + 1
                        If newValue <= vsbShiwakeDenpyoList.Maximum Then
                            IsKeyDown = True
                            vsbShiwakeDenpyoList.Value = newValue
                        Else
                            vsbShiwakeDenpyoList.Value = vsbShiwakeDenpyoList.Maximum
                        End If
                        e.Handled = True
                    End If

                    '先頭行の場合
                Case Keys.Up
                    ' Up on the first visible record scrolls back one record; isScroll is set only
                    ' when the new Value is above 0, so only then does the rebind send Home.
                    If dgdShiwakeDenpyo.ActivePosition.MRow = 0 Then
                        Dim newValue = vsbShiwakeDenpyoList.Value - 1
                        If 0 < newValue Then
                            isScroll = True
                            vsbShiwakeDenpyoList.Value = newValue
                        Else
                            vsbShiwakeDenpyoList.Value = 0
                        End If
                        e.Handled = True
                    End If

                Case Else
                    Exit Sub
            End Select

        Catch ex As Exception
            UIUtil.ShowErrorMessage("セルキー押下時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' セルイベント処理
    ''' </summary>
    ''' <param name="sender">発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks>発生タイミング：仕訳伝票一覧のセルイベント時</remarks>
    Private Sub dgdShiwakeDenpyo_CellNotify(sender As Object, e As MCellNotifyEventArgs) Handles dgdShiwakeDenpyo.CellNotify
        Try
            '行選択変更時処理
            If e.Name = CellNotifyEvents.CheckStateChanged AndAlso _
               dgdShiwakeDenpyo.ActiveCellKey = "IsSelect" Then

                ' Reacts only to a checkbox change in the IsSelect cell; the serial number of that
                ' record decides whether the change is accepted.
                Dim serial = dgdShiwakeDenpyo(dgdShiwakeDenpyo.ActiveMRowIndex, "SerialNumber")     '通番セル取得

                ' Records listed in isNotSelect cannot be chosen: an Enter key action is sent and
                ' ModeKbn is left as it was.
                If isNotSelect.Contains(CType(serial.Value, Integer)) Then
                    dgdShiwakeDenpyo.KeyAction(MKeyAction.Enter)
                    Exit Sub
                End If

                '選択の反映
                dgdShiwakeDenpyo.KeyAction(MKeyAction.RowColCurrent)
                Dim rowIndex = dgdShiwakeDenpyo.ActivePosition.MRow

                '列表示用のDataViewに反映
                Dim editData = ChikanAfterDenpyo.C_ZaiTannitsuInfo.FirstOrDefault(Function(x) x.SerialNumber = CType(dgdShiwakeDenpyo(rowIndex, "SerialNumber").Value, Integer))

                ' The checkbox value is stored as an integer string in ModeKbn of the matching
                ' after-table row, which the confirm button reads; a grid change that is never
                ' written here would not count.
                If editData IsNot Nothing Then
                    editData.ModeKbn = CType(dgdShiwakeDenpyo(rowIndex, "IsSelect").Value, Integer).ToString()
                End If

                ' Repaints the record white or dark gray to match the new checkbox state.
                SetSelectedColor(rowIndex)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("セルイベント処理時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' マウスホイールのスクロール時処理
    ''' </summary>
    ''' <param name="sender">発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks>発生タイミング：仕訳伝票一覧のスクロール時</remarks>
    Private Sub dgdShiwakeDenpyo_MouseWheel(sender As Object, e As MouseEventArgs) Handles dgdShiwakeDenpyo.MouseWheel
        ' One wheel notch reports a Delta of 120. Each full notch moves one record and a partial
        ' delta still moves one, so Delta 360 moves up three records and Delta -240 moves down
        ' two. A Delta of 0 takes the upward branch.
        Try
            '上にスクロールしている場合
            If 0 <= e.Delta Then
                '1クリックで移動する量を計算
                Dim wheelCount As Integer = If(e.Delta < 120, 1, e.Delta \ 120)    '1スクロールで1つ戻る

                Dim newValue = vsbShiwakeDenpyoList.Value - wheelCount
                If 0 < newValue Then
                    vsbShiwakeDenpyoList.Value = newValue
                Else
                    vsbShiwakeDenpyoList.Value = 0
                End If
            Else
                '1クリックで移動する量を計算
                Dim wheelCount As Integer = If(e.Delta > -120, 1, (-e.Delta) \ 120)    '1スクロールで1つ進む

                Dim newValue = vsbShiwakeDenpyoList.Value + wheelCount
                If newValue <= vsbShiwakeDenpyoList.Maximum Then
                    vsbShiwakeDenpyoList.Value = newValue
                Else
                    vsbShiwakeDenpyoList.Value = vsbShiwakeDenpyoList.Maximum
                End If

            End If

            ' Unlike key and function-key paging, wheel scrolling does not set isScroll, so no
            ' Home key action follows the rebind.
            vsbShiwakeDenpyoList.Refresh()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("マウスホイールのスクロール処理で例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region "仕訳伝票一覧用スクロールバーイベント"
    ''' <summary>
    ''' 仕訳伝票一覧スクロール中のイベント処理
    ''' </summary>
    ''' <param name="sender">発生元オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks>発生タイミング：仕訳伝票一覧のスクロール中</remarks>
    Private Sub vsbShiwakeDenpyoList_Scroll(sender As Object, e As ScrollEventArgs) Handles vsbShiwakeDenpyoList.Scroll
        Try
            ' Clicks in the scroll bar track step a full page of rowCount records, not rowCount-1
            ' as with the keys, clamped to Minimum or Maximum; e.g. Value 35, Maximum 40 and 10
            ' visible gives 40. Other scroll types keep their default NewValue.
            Dim rowCount As Integer = GetDispRowCount()
            '前頁移動時
            If e.Type = ScrollEventType.LargeDecrement Then
                Dim sb = DirectCast(sender, JalnorexScrollBar)
                If sb.Value - rowCount < sb.Minimum Then
                    e.NewValue = sb.Minimum
                Else
                    e.NewValue = sb.Value - rowCount
                End If
                '次頁移動時
            ElseIf e.Type = ScrollEventType.LargeIncrement Then
                Dim sb = DirectCast(sender, JalnorexScrollBar)
                If sb.Value + rowCount > sb.Maximum Then
                    e.NewValue = sb.Maximum
                Else
                    e.NewValue = sb.Value + rowCount
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳伝票一覧スクロール中の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' スクロールバー値変更時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub vsbShiwakeDenpyoList_ValueChanged(sender As Object, e As EventArgs) Handles vsbShiwakeDenpyoList.ValueChanged
        Try
            'ロード中は処理を行わない
            If Not isLoad Then
                Exit Sub
            End If

            ' Redraw is off while a resize or rebind is already redrawing the page, so a value
            ' change at that moment is ignored to avoid re-entering ReBindShiwakeList.
            If Not Me.dgdShiwakeDenpyo.Redraw Then
                Exit Sub
            End If

            '一覧再表示
            Me.ReBindShiwakeList()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳伝票一覧スクロール時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "プライベートメソッド"

    ''' <summary>
    ''' 画面を初期化します。
    ''' </summary>
    Private Sub InitForm()
        '前に通常置換してある伝票が一括置換できるかのチェック
        For Each row As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow In Me.ChikanAfterDenpyo.C_ZaiTannitsuInfo.Rows
            ' Classification pass: rowIndex -1 makes CheckDifference set only ModeKbn, to "1" when
            ' a compared field changed and to "0" when nothing changed or the row has an error
            ' code.
            Me.CheckDifference(row.SerialNumber, -1)
        Next
        ' Commits the ModeKbn values just written so that they do not remain as pending changes in
        ' the after-table.
        Me.ChikanAfterDenpyo.AcceptChanges()      '初期化

        '不正な伝票がある場合、伝票を表示させるか確認
        If Me.ChikanAfterDenpyo.C_ZaiTannitsuInfo.FirstOrDefault(Function(x) NullReplace.NInt(x("ErrCode")) <> 0) IsNot Nothing Then
            ' If any row carries an error code, the user decides whether to view the list at all.
            ' In that case the no-target check below is skipped, so the list may open with nothing
            ' preselected.
            Dim result = UIUtil.ShowInfomationMessage(My.Resources.frmZaiSpIkkatsuChikanList_IllegalShiwake, MessageBoxButtons.YesNo, MessageBoxIcon.Information, False)
            If result <> DialogResult.Yes Then
                Me.CloseMe()
                Exit Sub
            End If
        Else
            '表示対象のデータがない
            If Me.ChikanAfterDenpyo.C_ZaiTannitsuInfo.Where(Function(x) x.ModeKbn = "1").Count = 0 Then
                ' With no error rows and no changed rows there is nothing to confirm, so the form
                ' closes.
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_TargetNoData", "", "", "", "", "", "")
                Me.CloseMe()
                Exit Sub
            End If
        End If

        '一括置換後のデータをDataViewで表示
        dgdShiwakeDenpyo.Redraw = False
        ' The grid is bound to a DataView so that ReBindShiwakeList can page by changing RowFilter
        ' instead of reloading data.
        Me.dgdShiwakeDenpyo.DataBindingMode = GrapeCity.Win.ElTabelle.DataBindingMode.DataView
        '置換後伝票情報のデフォルト表示用DataViewを取得
        Me.showDataView = Me.ChikanAfterDenpyo.C_ZaiTannitsuInfo.DefaultView
        Me.dgdShiwakeDenpyo.DataSource = Me.showDataView

        '仕訳伝票一覧のコンボボックスのセル設定
        Me.InitShiwakeDenpyoTemplate()

        'ヘッダー高さ計算
        For row As Integer = 0 To dgdShiwakeDenpyo.Template.ColumnHeaders.MaxRows - 1
            ' The heights are accumulated with +=, so InitForm must run only once per form
            ' instance.
            colHeadHeight += dgdShiwakeDenpyo.Template.ColumnHeaders.GetRowHeight(row)
        Next

        'データ行1行分の高さ計算
        For mrow As Integer = 0 To dgdShiwakeDenpyo.Template.RowHeaders.MaxRows - 1
            ' Sums the heights of the row-header rows of record 0, giving the height of one
            ' multi-row record.
            mRowHeight += dgdShiwakeDenpyo.Template.RowHeaders(0, mrow).Size.Height
        Next

        Me.ReBindShiwakeList()

        '描画再開
        dgdShiwakeDenpyo.Redraw = True

    End Sub

    ''' <summary>
    ''' 仕訳伝票一覧のテンプレート初期化
    ''' </summary>
    Private Sub InitShiwakeDenpyoTemplate()
        ' Builds a read-only image combo whose item values are the indexes 0 to n-1 of
        ' ClipNoteImageList, each drawn with the image at that index, and installs it as the
        ' editor of template cell (19, 2).
        Dim template = dgdShiwakeDenpyo.Template()

        Dim clEditor As New GrapeCity.Win.ElTabelle.Editors.SuperiorComboEditor With {
            .Editable = False,
            .DropDownItemsStyle = GrapeCity.Win.ElTabelle.Editors.DropDownItemsStyle.Image,
            .TextBoxStyle = GrapeCity.Win.ElTabelle.Editors.TextBoxStyle.Normal,
            .ShowDropDown = GrapeCity.Win.ElTabelle.Editors.Visibility.Hide,
            .ImageWidth = 40
        }

        For i As Integer = 0 To Me.ClipNoteImageList.Images.Count - 1
            Dim cmb As New GrapeCity.Win.ElTabelle.Editors.ComboItem
            ' Value and Content are both the index as a string, so a cell value of "2", for
            ' example, shows the third image.
            cmb.Value = i.ToString
            cmb.Content = i.ToString
            cmb.Image = Me.ClipNoteImageList.Images(i)
            clEditor.Items.Add(cmb)
        Next i
        template.Cells(19, 2).Editor = clEditor
        dgdShiwakeDenpyo.Template = template

    End Sub

    ''' <summary>
    ''' データの再バインド
    ''' </summary>
    Private Sub ReBindShiwakeList()
        ' Rebuilds the visible page: it clears the grid, sizes the scroll range, narrows
        ' showDataView to the records for the current scroll Value, then re-runs the difference
        ' check and coloring for each record shown.
        dgdShiwakeDenpyo.Redraw = False

        '一覧をクリア
        dgdShiwakeDenpyo.Controller.ClearData()

        '表示行数を取得
        Dim rowCount As Integer = Me.GetDispRowCount()

        'データ数が表示行数より多かったらスクロール用の最大値を設定
        If rowCount < Me.ChikanAfterDenpyo.C_ZaiTannitsuInfo.Count Then
            ' Maximum is the number of records that do not fit, and Value is the offset of the
            ' first record shown; e.g. 50 records with 10 visible gives a range of 0 to 40, and 10
            ' or fewer records gives 0.
            vsbShiwakeDenpyoList.Maximum = Me.ChikanAfterDenpyo.C_ZaiTannitsuInfo.Count - rowCount
        Else
            vsbShiwakeDenpyoList.Maximum = 0
        End If

        Dim count As Integer
        ' count is the zero-based index of the last record on the page, or of the last record
        ' overall when fewer records exist than fit. For example, 50 records, 10 visible and Value
        ' 15 give count 24 and the filter 16 to 25; 7 records give count 6 and the filter 1 to 7.
        If Me.ChikanAfterDenpyo.C_ZaiTannitsuInfo.Count < rowCount Then
            count = Me.ChikanAfterDenpyo.C_ZaiTannitsuInfo.Count - 1
        Else
            'データバインド用の行数を取得
            count = vsbShiwakeDenpyoList.Value + rowCount - 1
        End If
        'しきい値の設定：仕訳伝票一覧対象をカレントページの伝票に絞る
        Me.showDataView.RowFilter = "TanitsuUIKanriID>=" + (vsbShiwakeDenpyoList.Value + 1).ToString + " AND TanitsuUIKanriID<=" + (count + 1).ToString

        ' The filter keys on TanitsuUIKanriID, so the window Value+1 to count+1 selects the
        ' intended page only when those IDs number the records from 1 in list order.
        dgdShiwakeDenpyo.DataSource = Me.showDataView

        Dim rowIndex As Integer
        ' Notes and colors are drawn on grid cells, so each record now on the page is compared
        ' again in display mode (rowIndex given) and recolored after every rebind.
        For rowIndex = 0 To dgdShiwakeDenpyo.MaxMRows - 1
            '置換後の仕訳が不正でないかチェックする
            Me.CheckDifference(CType(dgdShiwakeDenpyo(rowIndex, "SerialNumber").Value, Integer), rowIndex)
            Me.SetSelectedColor(rowIndex)
        Next

        ' The cursor is placed by RowColCurrent, then moved to the last record if Down scrolled
        ' the page, and sent Home if a paging action asked for it; each flag is cleared once used.
        dgdShiwakeDenpyo.KeyAction(MKeyAction.RowColCurrent)
        If IsKeyDown Then
            dgdShiwakeDenpyo.ActivePosition = New MPosition(dgdShiwakeDenpyo.MaxMRows - 1, 0, 0)
            IsKeyDown = False
        End If

        If Me.isScroll Then
            dgdShiwakeDenpyo.KeyAction(MKeyAction.Home)
            Me.isScroll = False
        End If

        dgdShiwakeDenpyo.Redraw = True
    End Sub

    ''' <summary>
    ''' 置換後と前の仕訳の違いをノートに表示する
    ''' </summary>
    ''' <param name="serialNumber">通番</param>
    ''' <param name="rowIndex">多行シートの行インデックス</param>
    ''' <remarks>一括置換前後で違いのあるフィールドの色の設定もする</remarks>
    Private Sub CheckDifference(ByVal serialNumber As Integer, ByVal rowIndex As Integer)
        ' Pairs the after and before rows by SerialNumber. If either row is missing nothing
        ' happens, which in classification mode leaves ModeKbn untouched.
        Dim AfterDenpyo = Me.ChikanAfterDenpyo.C_ZaiTannitsuInfo.FirstOrDefault(Function(x) x.SerialNumber = serialNumber)
        Dim BeforeDenpyo = Me.ChikanBeforeDenpyo.C_ZaiShiwakeSearchKekkaInfo.FirstOrDefault(Function(x) x.SerialNumber = serialNumber)
        ' Each block below compares one field: with rowIndex -1 a difference only sets checkFlg;
        ' otherwise SetNote marks that record's cell in red with the old and new value.
        If AfterDenpyo IsNot Nothing AndAlso BeforeDenpyo IsNot Nothing Then
            'チェックOKフラグ
            Dim checkFlg As Boolean = False

            '一括置換アイコン
            If AfterDenpyo.KessanKbn.Equals(BeforeDenpyo.KessanKbn) = False Then
                If rowIndex = -1 Then
                    checkFlg = True
                Else
                    SetNote(dgdShiwakeDenpyo(rowIndex, "KessanKbn"), widthDefault, height1, String.Format(noteFormat1, Me.GetKessanName(BeforeDenpyo.KessanKbn), Me.GetKessanName(AfterDenpyo.KessanKbn)))
                End If
            End If

            '月
            If AfterDenpyo.DenpyoMonth.Equals(BeforeDenpyo.DenpyoDate.Month) = False Then
                ' Month and day are compared with the parts of the before row's DenpyoDate,
                ' because the after row stores them separately; a March date replaced by
                ' DenpyoMonth 4 gives the note " 3 → 4".
                If rowIndex = -1 Then
                    checkFlg = True
                Else
                    SetNote(dgdShiwakeDenpyo(rowIndex, "Month"), widthHalf, height1, String.Format(noteFormat1, BeforeDenpyo.DenpyoDate.Month, AfterDenpyo.DenpyoMonth))
                End If
            End If

            '日
            If AfterDenpyo.DenpyoDay.Equals(BeforeDenpyo.DenpyoDate.Day) = False Then
                If rowIndex = -1 Then
                    checkFlg = True
                Else
                    SetNote(dgdShiwakeDenpyo(rowIndex, "Day"), widthHalf, height1, String.Format(noteFormat1, BeforeDenpyo.DenpyoDate.Day, AfterDenpyo.DenpyoDay))
                End If
            End If

            '借方勘定科目
            If AfterDenpyo.KariKamokuCode.Equals(BeforeDenpyo.KariKamokuCode) = False Then
                If rowIndex = -1 Then
                    checkFlg = True
                Else
                    SetNote(dgdShiwakeDenpyo(rowIndex, "KariKamokuCode"), widthName1, height1, String.Format(noteFormat2, BeforeDenpyo.KariKamokuCode, BeforeDenpyo.KariHyojiName, AfterDenpyo.KariKamokuCode, AfterDenpyo.KariKamokuName))
                    ' The name cell beside the account code is reddened too, though only the code
                    ' cell receives the note.
                    dgdShiwakeDenpyo(rowIndex, "KariKamokuName").ForeColor = Color.Red
                End If
            End If

            '貸方勘定科目
            If AfterDenpyo.KashiKamokuCode.Equals(BeforeDenpyo.KashiKamokuCode) = False Then
                If rowIndex = -1 Then
                    checkFlg = True
                Else
                    SetNote(dgdShiwakeDenpyo(rowIndex, "KashiKamokuCode"), widthName1, height1, String.Format(noteFormat2, BeforeDenpyo.KashiKamokuCode, BeforeDenpyo.KashiHyojiName, AfterDenpyo.KashiKamokuCode, AfterDenpyo.KashiKamokuName))
                    dgdShiwakeDenpyo(rowIndex, "KashiKamokuName").ForeColor = Color.Red
                End If
            End If

            ' Whether the new debit account uses sub-accounts is read from the account master; the
            ' before row carries its own flag.
            Dim isHojoShiyoKbn As Boolean = Me.GetHojoShiyoKbn(AfterDenpyo.KariKamokuNaibuID)
            '借方補助科目
            If AfterDenpyo.KariKamokuCode.Equals(BeforeDenpyo.KariKamokuCode) = False OrElse AfterDenpyo.KariHojoCode.Equals(BeforeDenpyo.KariHojoCode) = False Then
                ' A sub-account note appears when the account or the sub-account code changed and
                ' at least one side uses sub-accounts; a side that does not shows the placeholder
                ' text instead of code:name.
                If isHojoShiyoKbn OrElse BeforeDenpyo.KariHojoShiyoKbn Then
                    If rowIndex = -1 Then
                        checkFlg = True
                    Else
                        Dim beforeHojo As String = If(BeforeDenpyo.KariHojoShiyoKbn _
                                                     , String.Format("{0}:{1}", BeforeDenpyo.KariHojoCode, BeforeDenpyo.KariHojoHyojiName) _
                                                     , hojoMishiyo)
                        Dim afterHojo As String = If(isHojoShiyoKbn _
                                                    , String.Format("{0}:{1}", AfterDenpyo.KariHojoCode, AfterDenpyo.KariHojoName) _
                                                    , hojoMishiyo)
                        Me.SetNote(dgdShiwakeDenpyo(rowIndex, "KariHojoCode"), widthName1, height1, String.Format(noteFormat1, beforeHojo, afterHojo))
                        dgdShiwakeDenpyo(rowIndex, "KariHojoName").ForeColor = Color.Red
                    End If
                End If
            End If

            ' The same flag variable is reused for the new credit account.
            isHojoShiyoKbn = Me.GetHojoShiyoKbn(AfterDenpyo.KashiKamokuNaibuID)
            '貸方補助科目
            If AfterDenpyo.KashiKamokuCode.Equals(BeforeDenpyo.KashiKamokuCode) = False OrElse AfterDenpyo.KashiHojoCode.Equals(BeforeDenpyo.KashiHojoCode) = False Then
                If isHojoShiyoKbn OrElse BeforeDenpyo.KashiHojoShiyoKbn Then
                    If rowIndex = -1 Then
                        checkFlg = True
                    Else
                        Dim beforeHojo As String = If(BeforeDenpyo.KashiHojoShiyoKbn _
                                                     , String.Format("{0}:{1}", BeforeDenpyo.KashiHojoCode, BeforeDenpyo.KashiHojoHyojiName) _
                                                     , hojoMishiyo)
                        Dim afterHojo As String = If(isHojoShiyoKbn _
                                                    , String.Format("{0}:{1}", AfterDenpyo.KashiHojoCode, AfterDenpyo.KashiHojoName) _
                                                    , hojoMishiyo)
                        Me.SetNote(dgdShiwakeDenpyo(rowIndex, "KashiHojoCode"), widthName1, height1, String.Format(noteFormat1, beforeHojo, afterHojo))
                        dgdShiwakeDenpyo(rowIndex, "KashiHojoName").ForeColor = Color.Red
                    End If
                End If
            End If

            '借方部門
            If AfterDenpyo.KariBumonCode.TrimEnd.Equals(BeforeDenpyo.KariBumonCode.TrimEnd) = False Then
                ' Department codes are compared after TrimEnd, so codes that differ only in
                ' trailing spaces count as unchanged.
                If rowIndex = -1 Then
                    checkFlg = True
                Else
                    ' The new department name comes from the department master by internal ID,
                    ' while the old name is taken from the before row.
                    Me.SetNote(dgdShiwakeDenpyo(rowIndex, "KariBumonCode"), widthName1, height1, String.Format(noteFormat2, BeforeDenpyo.KariBumonCode, BeforeDenpyo.KariBumonName, AfterDenpyo.KariBumonCode, Me.GetBumonName(AfterDenpyo.KariBumonNaibuID)))
                End If
            End If

            '貸方部門
            If AfterDenpyo.KashiBumonCode.TrimEnd.Equals(BeforeDenpyo.KashiBumonCode.TrimEnd) = False Then
                If rowIndex = -1 Then
                    checkFlg = True
                Else
                    Me.SetNote(dgdShiwakeDenpyo(rowIndex, "KashiBumonCode"), widthName1, height1, String.Format(noteFormat2, BeforeDenpyo.KashiBumonCode, BeforeDenpyo.KashiBumonName, AfterDenpyo.KashiBumonCode, Me.GetBumonName(AfterDenpyo.KashiBumonNaibuID)))
                End If
            End If

            ' The tax fields (input class, rate, tax class, billing class, transaction class and
            ' tax amount) are compared only when the after row's IsMenzei is false; amount,
            ' summary and TokureiName are compared regardless.
            If NullReplace.NBool(AfterDenpyo("IsMenzei")).Equals(False) AndAlso AfterDenpyo.KariInputKbn.Equals(BeforeDenpyo.KariInputKbn) = False Then      '借方入力区分
                If rowIndex = -1 Then
                    checkFlg = True
                Else
                    Me.SetNote(dgdShiwakeDenpyo(rowIndex, "KariInput"), widthDefault, height1, String.Format(noteFormat2, BeforeDenpyo.KariInputKbn, BeforeDenpyo.KariInputKbnName3, AfterDenpyo.KariInputKbn, AfterDenpyo.KariInputKbnName))
                End If
            End If
            If NullReplace.NBool(AfterDenpyo("IsMenzei")).Equals(False) AndAlso AfterDenpyo.KashiInputKbn.Equals(BeforeDenpyo.KashiInputKbn) = False Then      '貸方入力区分
                If rowIndex = -1 Then
                    checkFlg = True
                Else
                    Me.SetNote(dgdShiwakeDenpyo(rowIndex, "KashiInput"), widthDefault, height1, String.Format(noteFormat2, BeforeDenpyo.KashiInputKbn, BeforeDenpyo.KashiInputKbnName3, AfterDenpyo.KashiInputKbn, AfterDenpyo.KashiInputKbnName))
                End If
            End If
            If NullReplace.NBool(AfterDenpyo("IsMenzei")).Equals(False) AndAlso AfterDenpyo.KariZeiritsuKbn.Equals(BeforeDenpyo.KariZeiritsuKbn) = False Then      '借方税率
                If rowIndex = -1 Then
                    checkFlg = True
                Else
                    ' Old rate names pass through GetZeiritsuName, and the new name is used as
                    ' stored.
                    Me.SetNote(dgdShiwakeDenpyo(rowIndex, "KariZeiritsu"), widthDefault, height1, String.Format(noteFormat2, BeforeDenpyo.KariZeiritsuKbn, Me.GetZeiritsuName(BeforeDenpyo.KariZeiritsuName), AfterDenpyo.KariZeiritsuKbn, AfterDenpyo.KariZeiritsuKbnName))
                End If
            End If
            If NullReplace.NBool(AfterDenpyo("IsMenzei")).Equals(False) AndAlso AfterDenpyo.KashiZeiritsuKbn.Equals(BeforeDenpyo.KashiZeiritsuKbn) = False Then      '貸方税率
                If rowIndex = -1 Then
                    checkFlg = True
                Else
                    Me.SetNote(dgdShiwakeDenpyo(rowIndex, "KashiZeiritsu"), widthDefault, height1, String.Format(noteFormat2, BeforeDenpyo.KashiZeiritsuKbn, Me.GetZeiritsuName(BeforeDenpyo.KashiZeiritsuName), AfterDenpyo.KashiZeiritsuKbn, AfterDenpyo.KashiZeiritsuKbnName))
                End If
            End If
            If NullReplace.NBool(AfterDenpyo("IsMenzei")).Equals(False) AndAlso AfterDenpyo.KariKazeiKbn.Equals(BeforeDenpyo.KariKazeiKbn) = False Then      '借方課税区分
                If rowIndex = -1 Then
                    checkFlg = True
                Else
                    Dim cell = dgdShiwakeDenpyo(rowIndex, "KariKazei")
                    Me.SetNote(cell, widthName1, height3, String.Format(noteFormat3, BeforeDenpyo.KariKazeiKbn, Me.GetKazeiKbnName(BeforeDenpyo.KariKazeiKbn), AfterDenpyo.KariKazeiKbn, Me.GetKazeiKbnName(AfterDenpyo.KariKazeiKbn), vbCrLf))
                    ' The tax-class note spans two lines at height3 and is raised 20 from its
                    ' default position.
                    cell.Note.Location = New Point(cell.Note.Location.X, cell.Note.Location.Y - 20)
                End If
            End If
            If NullReplace.NBool(AfterDenpyo("IsMenzei")).Equals(False) AndAlso AfterDenpyo.KashiKazeiKbn.Equals(BeforeDenpyo.KashiKazeiKbn) = False Then      '貸方課税区分
                If rowIndex = -1 Then
                    checkFlg = True
                Else
                    Dim cell = dgdShiwakeDenpyo(rowIndex, "KashiKazei")
                    Me.SetNote(cell, widthName1, height3, String.Format(noteFormat3, BeforeDenpyo.KashiKazeiKbn, Me.GetKazeiKbnName(BeforeDenpyo.KashiKazeiKbn), AfterDenpyo.KashiKazeiKbn, Me.GetKazeiKbnName(AfterDenpyo.KashiKazeiKbn), vbCrLf))
                    cell.Note.Location = New Point(cell.Note.Location.X, cell.Note.Location.Y - 20)
                End If
            End If
            If NullReplace.NBool(AfterDenpyo("IsMenzei")).Equals(False) AndAlso AfterDenpyo.KariSeikyuKbn.Equals(BeforeDenpyo.KariSeikyuKbn) = False Then      '借方請求区分
                If rowIndex = -1 Then
                    checkFlg = True
                Else
                    Me.SetNote(dgdShiwakeDenpyo(rowIndex, "KariSeikyu"), widthDefault, height1, String.Format(noteFormat2, BeforeDenpyo.KariSeikyuKbn, BeforeDenpyo.KariSeikyuKbnName, AfterDenpyo.KariSeikyuKbn, AfterDenpyo.KariSeikyuKbnName))
                End If
            End If
            If NullReplace.NBool(AfterDenpyo("IsMenzei")).Equals(False) AndAlso AfterDenpyo.KashiSeikyuKbn <> BeforeDenpyo.KashiSeikyuKbn Then      '貸方請求区分
                If rowIndex = -1 Then
                    checkFlg = True
                Else
                    Me.SetNote(dgdShiwakeDenpyo(rowIndex, "KashiSeikyu"), widthDefault, height1, String.Format(noteFormat2, BeforeDenpyo.KashiSeikyuKbn, BeforeDenpyo.KashiSeikyuKbnName, AfterDenpyo.KashiSeikyuKbn, AfterDenpyo.KashiSeikyuKbnName))
                End If
            End If
            ' Amounts are compared whatever IsMenzei is and are shown with thousands separators.
            If AfterDenpyo.Kingaku <> BeforeDenpyo.Kingaku Then      '金額
                If rowIndex = -1 Then
                    checkFlg = True
                Else
                    Me.SetNote(dgdShiwakeDenpyo(rowIndex, "Kingaku"), widthKingaku, height1, String.Format(noteFormat4, BeforeDenpyo.Kingaku, AfterDenpyo.Kingaku))
                End If
            End If
            If NullReplace.NBool(AfterDenpyo("IsMenzei")).Equals(False) AndAlso AfterDenpyo.ShohizeiTorihikiKbn <> BeforeDenpyo.ShohizeiTorihikiKbn Then      '消費税取引区分
                ' A changed transaction class gets a note but never sets checkFlg, so on its own
                ' it leaves the row unselected at load.
                If rowIndex <> -1 Then
                    Me.SetNote(dgdShiwakeDenpyo(rowIndex, "ShohizeiTorihikiKbn"), widthDefault, height1, String.Format(noteFormat1, BeforeDenpyo.ShohizeiTorihikiKbn, AfterDenpyo.ShohizeiTorihikiKbn))
                End If
            End If
            If NullReplace.NBool(AfterDenpyo("IsMenzei")).Equals(False) AndAlso AfterDenpyo.ShohizeiKingaku <> BeforeDenpyo.ShohizeiKingaku Then      '消費税金額
                If rowIndex = -1 Then
                    checkFlg = True
                Else
                    Me.SetNote(dgdShiwakeDenpyo(rowIndex, "ShohizeiKingaku"), widthKingaku, height1, String.Format(noteFormat4, BeforeDenpyo.ShohizeiKingaku, AfterDenpyo.ShohizeiKingaku))
                End If
            End If
            If AfterDenpyo.Tekiyo <> BeforeDenpyo.Tekiyo Then      '摘要
                If rowIndex = -1 Then
                    checkFlg = True
                Else
                    Dim cell = dgdShiwakeDenpyo(rowIndex, "Tekiyo")
                    Me.SetNote(cell, widthTekiyo, height5, String.Format(noteFormat5, BeforeDenpyo.Tekiyo, AfterDenpyo.Tekiyo, vbCrLf))
                    ' The five-line summary note is moved left by the cell's width plus a further
                    ' 512, and up by 10.
                    cell.Note.Location = New Point(cell.Note.Location.X - cell.Size.Width - 32 * 16, cell.Note.Location.Y - 10)
                End If
            End If
            If AfterDenpyo.TokureiName.Equals(BeforeDenpyo.TokureiName) = False Then
                If rowIndex = -1 Then
                    checkFlg = True
                Else
                    Dim cell = dgdShiwakeDenpyo(rowIndex, "TokureiName")
                    Me.SetNote(dgdShiwakeDenpyo(rowIndex, "TokureiName"), widthName1, height1, String.Format(noteFormat1, BeforeDenpyo.TokureiName, AfterDenpyo.TokureiName))
                    ' TokureiName's note gets the same leftward placement as the summary note.
                    cell.Note.Location = New Point(cell.Note.Location.X - cell.Size.Width - 32 * 16, cell.Note.Location.Y - 10)
                End If
            End If

            ' An error code overrides the field checks: in classification mode the row ends up
            ' with ModeKbn "0" even when fields changed.
            If NullReplace.NInt(AfterDenpyo("ErrCode")) <> 0 Then   '仕訳エラーがある場合
                If rowIndex = -1 Then
                    checkFlg = False
                Else
                    Dim errMsg As String = String.Empty
                    ' Codes 1 and 2 name a field without a side, 11 to 14 debit fields and 21 to
                    ' 24 credit fields. Any other code leaves errMsg empty, so that row gets no
                    ' message and is not added to isNotSelect.
                    Select Case NullReplace.NInt(AfterDenpyo("ErrCode"))
                        Case 1
                            errMsg = "入力区分"
                        Case 2
                            errMsg = "税率"
                        Case 11
                            errMsg = "借方の課税区分"
                        Case 12
                            errMsg = "借方の入力区分"
                        Case 13
                            errMsg = "借方の税率"
                        Case 14
                            errMsg = "借方の請求区分"
                        Case 21
                            errMsg = "貸方の課税区分"
                        Case 22
                            errMsg = "貸方の入力区分"
                        Case 23
                            errMsg = "貸方の税率"
                        Case 24
                            errMsg = "貸方の請求区分"

                    End Select

                    If errMsg <> String.Empty Then
                        errMsg += "が不正になるため" + vbCrLf + "置換されません。"

                        ' The message goes on the voucher number cell, which SetNote also turns
                        ' red, and the serial is recorded so that CellNotify blocks selecting this
                        ' record.
                        Dim cell = dgdShiwakeDenpyo(rowIndex, "DenpyoNumber")
                        Me.SetNote(cell, widthName1, height3, errMsg)
                        cell.Note.Location = New Point(cell.Note.Location.X, cell.Note.Location.Y - 20)
                        checkFlg = False
                        Me.isNotSelect.Add(AfterDenpyo.SerialNumber)
                    End If
                End If
            End If

            ' ModeKbn is written only in classification mode; display mode leaves the user's
            ' selection alone.
            If rowIndex = -1 Then
                If checkFlg Then
                    AfterDenpyo.ModeKbn = "1"
                Else
                    AfterDenpyo.ModeKbn = "0"
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' セルにノートをセットする
    ''' </summary>
    ''' <param name="mCell"></param>
    ''' <param name="width"></param>
    ''' <param name="height"></param>
    ''' <param name="text"></param>
    ''' <remarks></remarks>
    Private Sub SetNote(mCell As GrapeCity.Win.ElTabelle.MCell, width As Integer, height As Integer, text As String)
        ' Turns the cell red and attaches a fresh clone of baseNote with the given size and text;
        ' callers may then reposition it through mCell.Note.
        mCell.ForeColor = Color.Red
        mCell.Note = CType(baseNote.Clone, CellNote)
        mCell.Note.Size = New Size(width, height)
        mCell.Note.Text = text
    End Sub

    ''' <summary>
    ''' 決算区分の名称を返します
    ''' </summary>
    ''' <param name="kessanKbn">決算区分</param>
    ''' <returns>決算区分の名称</returns>
    Private Function GetKessanName(ByVal kessanKbn As String) As String
        ' Maps "1" and "2" to their labelled names; every other value is shown as "0:通常".
        If kessanKbn = "1" Then
            Return "1:月次"
        ElseIf kessanKbn = "2" Then
            Return "2:本決算"
        End If

        Return "0:通常"
    End Function

    ''' <summary>
    ''' 補助科目使用区分を返します
    ''' </summary>
    ''' <param name="kamokuNaibuID">科目内部ID</param>
    ''' <returns>True：使用 False：未使用</returns>
    Private Function GetHojoShiyoKbn(ByVal kamokuNaibuID As Integer) As Boolean

        ' Looks the account up by office ID, client internal ID and account internal ID. A typed
        ' FindBy returns Nothing for a missing key, so every account used by the after rows must
        ' be present in KanjoKamokuData.
        Return Me.KanjoKamokuData.M_ZaiKanjoKamoku.FindByJimushoIDNaibuIDKamokuNaibuID(Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, kamokuNaibuID).HojoShiyoKbn

    End Function

    ''' <summary>
    ''' 部門情報基本マスタより略称を返します
    ''' </summary>
    ''' <param name="bumonNaibuID">部門内部ID</param>
    ''' <returns>勘定科目情報基本マスタの名称</returns>
    Private Function GetBumonName(ByVal bumonNaibuID As Integer) As String

        ' Uses the same three-part key in the department master, so the department must exist
        ' there.
        Return Me.BumonInfoData.M_CmmZaiKomonsakiBumonInfo.FindByJimushoIDNaibuIDBumonNaibuID(Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, bumonNaibuID).BumonName

    End Function

    ''' <summary>
    ''' 科目内部idから課税区分情報基本マスタより略称を返します
    ''' </summary>
    ''' <param name="kazeiKbn">課税区分コード</param>
    ''' <returns>課税区分情報基本マスタの名称</returns>
    Private Function GetKazeiKbnName(ByVal kazeiKbn As Integer) As String

        ' Looks the tax class up by its code for the current office and client and returns its
        ' journal display name.
        Return Me.KazeiKbnInfoData.M_ZaiKazeiKbn.FindByJimushoIDNaibuIDKazeiKbn(Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, kazeiKbn).ShiwakeKazeiName
    End Function

    ''' <summary>
    ''' ノートに表示する文字列を作成する
    ''' </summary>
    ''' <param name="value">文字列</param>
    ''' <returns></returns>
    ''' <remarks>整数だった場合は%を除いたものを返す</remarks>
    Private Function GetZeiritsuName(ByVal value As String) As String
        '小数点を含まないのであれば整数が返却されているため
        '末尾の.0と%を除いたものを返す
        If value.IndexOf(".") <> -1 Then
            ' Only values containing a decimal point are rewritten; any other value is returned
            ' unchanged.
            Return value.Replace("0%", "%").Replace(".0%", "%")
        Else
            Return value
        End If
    End Function

    ''' <summary>
    ''' 伝票一覧の表示件数を返します
    ''' </summary>
    ''' <returns>表示件数</returns>
    Private Function GetDispRowCount() As Integer
        ' Divides the space below the column headers by one record's height using integer
        ' division: a 500-high grid with 40 of headers and 46-high records shows 460 \ 46 = 10
        ' records.
        Return (Me.dgdShiwakeDenpyo.Size.Height - Me.colHeadHeight) \ mRowHeight
    End Function

    ''' <summary>
    ''' 選択行の色合いを統一する
    ''' </summary>
    ''' <param name="mrowIndex">車軸行のインデックス</param>
    ''' <remarks></remarks>
    Private Sub SetSelectedColor(ByVal mrowIndex As Integer)
        ' Selected records are painted white and unselected ones dark gray, so the color always
        ' follows the IsSelect checkbox; InitCell is then called on the grid controller.
        If CType(Me.dgdShiwakeDenpyo(mrowIndex, "IsSelect").Value, Boolean) Then
            Me.dgdShiwakeDenpyo.GetMRow(mrowIndex).BackColor = Color.White
        Else
            Me.dgdShiwakeDenpyo.GetMRow(mrowIndex).BackColor = Color.DarkGray
        End If
        dgdShiwakeDenpyo.Controller.InitCell()
    End Sub
#End Region

End Class
