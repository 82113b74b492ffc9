' Budget entry form: it loads the account and budget datasets and shows one sheet row per account,
' with an annual amount and twelve monthly amounts for the selected period. When the annual cell
' or a monthly cell changes, the form recalculates the other side. Edits stay only in the sheet
' until DataSave turns them into pending add, update and delete sets and Write sends them to the
' business logic and reloads yosanData. That pair runs on every period switch, before the F7 and
' F9 dialogs, and on closing. The kikbn field ties these steps together, because DataSave files
' each row under it, so kikbn must still hold the old period when a switch saves. isSetFlg mutes
' the ValueChanged recalculation while code fills the sheet, and isExecuting keeps the
' jump-to-account handlers quiet during load and re-entry.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI

Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway
Imports GrapeCity.Win.ElTabelle

''' <summary>
''' 画面種別：入力画面
''' 概要：予算登録・訂正
''' </summary>
''' <remarks></remarks>
Partial Public Class frmZaiMsNenkanYosanInput
    Inherits frmZaiFwFormBase

#Region "Enum"
    ''' <summary>
    ''' Sheet column order: KamokuCode is 0, HyojiName 1, NenYosanGaku 2, and YosanGaku1 3 through
    ''' YosanGaku12 14. So month entry i (0-based) in CallLogic sits at column i + 3, and range
    ''' checks can compare enum values directly with column indexes.
    ''' </summary>
    Private Enum YosanColumn
        KamokuCode
        HyojiName
        NenYosanGaku
        YosanGaku1
        YosanGaku2
        YosanGaku3
        YosanGaku4
        YosanGaku5
        YosanGaku6
        YosanGaku7
        YosanGaku8
        YosanGaku9
        YosanGaku10
        YosanGaku11
        YosanGaku12
    End Enum
#End Region

#Region "Const"
    ''' <summary>
    ''' Period values passed to the logic: combo index 0 selects Toki and index 1 selects Yokuki.
    ''' kikbn keeps the chosen one as text.
    ''' </summary>
    Private Const Toki As Integer = 1
    Private Const Yokuki As Integer = 0
    'F2キー(案内前進)表示文字列
    Private Const SF2KeyText As String = "案内前進"
    'F3キー(案内後退)表示文字列
    Private Const SF3KeyText As String = "案内後退"
    ' 「一括クリア」メッセージID
    Private Const Clear As String = "Zai_Con_Clear"
    Private Const Tuki As String = "月"
#End Region

#Region "変数"
    ''' <summary>簡定科目データクラス</summary>
    Private kanjoKamokuData As New ZaiKanjoKamokuData
    ''' <summary>予算データクラス</summary>
    ''' <remarks></remarks>
    Private yosanData As New ZaiYosanData
    ''' <summary>区分NAME設定データクラス</summary>
    ''' <remarks></remarks>
    Private kbnNameInfoData As New ZaiKbnNameInfoData
    ''' <summary>予算計算用科目情報</summary>
    Private cKamokuYosan As CZaiKamokuYosanData
    ''' <summary>
    ''' Pending inserts and deletes built by DataSave. Write sends them and then replaces both with
    ''' empty datasets, so each save round starts with no pending rows.
    ''' </summary>
    Private deleteYosanData As New ZaiYosanData
    Private addYosanData As New ZaiYosanData
    ''' <summary>
    ''' Current period as text. It starts at 1 to match SetData loading period 1, is spliced into
    ''' the DataSave filter, and is handed to the F7 and F9 dialogs.
    ''' </summary>
    Private kikbn As String = "1"
    ''' <summary>
    ''' While True, shtYosan_ValueChanged returns at once. It is set around every bulk sheet fill so
    ''' values written by code trigger no recalculation, and by ValueChanged itself so its own
    ''' write-back doesn't recurse.
    ''' </summary>
    Private isSetFlg As Boolean = False
    ''' <summary>
    ''' Re-entry guard for the jump-to-account handlers. It starts True so they do nothing until
    ''' Load finishes and clears it.
    ''' </summary>
    Private isExecuting As Boolean = True
    ''' <summary>
    ''' Row currently highlighted in the sheet, or -1 for none. Change it only through
    ''' beforeRowIndex so the old row's styling is undone.
    ''' </summary>
    Private _beforeRowIndex As Integer = -1
    ''' <summary>
    ''' Background restored to the code and name cells of a row when that row loses the highlight.
    ''' </summary>
    Private readOnlyColor As Color = Color.FromArgb(220, 210, 255)
#End Region

#Region "コンストラクタ"
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub
#End Region

#Region "プロパティ"
    ''' <summary>
    ''' 選択中の行（行の枠線と科目欄の背景色を切り替える）
    ''' </summary>
    Private Property beforeRowIndex() As Integer
        Get
            Return _beforeRowIndex
        End Get
        Set(ByVal value As Integer)
            ' Acts only on a real change, so repeated EnteredCell events within one row leave the
            ' styling untouched.
            If _beforeRowIndex <> value Then
                ' Restore the old row's border across KamokuCode..YosanGaku12 and the read-only
                ' background on its two label cells. This is skipped for -1, which names no row.
                If _beforeRowIndex <> -1 Then
                    shtYosan.SetBorder(New Range(YosanColumn.KamokuCode, _beforeRowIndex, YosanColumn.YosanGaku12, _beforeRowIndex), New BorderLine(Color.SteelBlue, CType(7, BorderLineStyle)), CType(15, Borders))
                    shtYosan(YosanColumn.KamokuCode, _beforeRowIndex).BackColor = readOnlyColor
                    shtYosan(YosanColumn.HyojiName, _beforeRowIndex).BackColor = readOnlyColor
                End If
                _beforeRowIndex = value
                ' Paint the new row with the other border and the sheet's focus colour on its
                ' label cells. A value of -1, set when the sheet is left, leaves nothing
                ' highlighted.
                If _beforeRowIndex <> -1 Then
                    shtYosan.SetBorder(New Range(YosanColumn.KamokuCode, _beforeRowIndex, YosanColumn.YosanGaku12, _beforeRowIndex), New BorderLine(Color.Orange, CType(12, BorderLineStyle)), CType(15, Borders))
                    shtYosan(YosanColumn.KamokuCode, _beforeRowIndex).BackColor = shtYosan.FocusBackColor
                    shtYosan(YosanColumn.HyojiName, _beforeRowIndex).BackColor = shtYosan.FocusBackColor
                End If
            End If
        End Set
    End Property
#End Region

#Region "主処理"
    ''' <summary>
    ''' フォームロード時イベント
    ''' </summary>
    Private Sub frmZaiMsNenkanYosanInput_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim ZaiMsYosanInputLogic As ZaiMsNenkanYosanInputBusinessLogicGW
        Dim resultData As ZaiMsNenkanYosanInputResultData
        Try
            ' Held True for the whole load so the Validated and GuideSelected handlers ignore
            ' focus events raised while controls are filled.
            isExecuting = True
            'ビジネスロジック呼び出し
            ZaiMsYosanInputLogic = New ZaiMsNenkanYosanInputBusinessLogicGW
            ' One call returns the account, budget and category-name datasets that the rest of the
            ' form reads.
            resultData = ZaiMsYosanInputLogic.GetData(Me.UserContext)
            ZaiMsYosanInputLogic = Nothing

            'データ取得
            kanjoKamokuData = resultData.ZaiKanjoKamokuData
            yosanData = resultData.ZaiYosanData
            kbnNameInfoData = resultData.ZaiKbnNameInfoData

            ' Default cursor setting: the CheckedChanged handler then makes Enter move right along
            ' a row.
            optCursorIdoSettei0.Checked = True
            '入力区分選択肢設定
            SetcboList()

            'データ表示
            SetData()

            isExecuting = False
        Catch ex As Exception
            ' Any load failure is reported and closes the form, with isExecuting reset first.
            UIUtil.ShowErrorMessage("予算登録・訂正を起動するときの処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            isExecuting = False
            Me.CloseMe()
        End Try
    End Sub
    ''' <summary>
    '''   入力区分が変更された場合に行う処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub cboKiKbn_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboKiKbn.SelectedIndexChanged
        Try
            ' Saving must run before kikbn changes below. DataSave files each sheet row under the
            ' current kikbn, so the old period's edits are stored under the old period and
            ' yosanData is reloaded before the new period appears.
            shtYosan.Redraw = False
            '   データの保存
            DataSave()
            '   データの記録
            Write()
            ' Mute ValueChanged while CallLogic rebuilds the sheet for the new period.
            isSetFlg = True
            ' Index 0 sets kikbn to 1 and loads Toki; index 1 sets kikbn to 0 and loads Yokuki.
            ' Any other index leaves kikbn and the sheet as they were, apart from the save.
            If cboKiKbn.SelectedIndex.Equals(0) Then
                kikbn = Toki.ToString
                CallLogic(Toki)
            ElseIf cboKiKbn.SelectedIndex.Equals(1) Then
                kikbn = Yokuki.ToString
                CallLogic(Yokuki)
            End If
            isSetFlg = False
            'スクロールバーを一番上へ
            If shtYosan.MaxRows <> 0 Then
                ' Scroll back to the first cell only when the sheet has rows.
                shtYosan.TopLeft = New Position(0, 0)
            End If
            shtYosan.Redraw = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("入力区分が変更された場合に行う処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    '''   頭出し科目コードにフォーカスが移動した場合に行う処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclAtamaDashiKamoku_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclAtamaDashiKamoku.Enter
        ' The SF2/SF3 guide-paging keys are shown and enabled only while the account-code box has
        ' focus. Validated, GuideSelected and Atamadashi blank and disable them again.
        Try
            'F2キー(案内前進),F3キー(案内後退)表示、有効にする
            uclBaseFunction.SF2KeyText = SF2KeyText
            uclBaseFunction.SF2Enabled = True
            uclBaseFunction.SF3KeyText = SF3KeyText
            uclBaseFunction.SF3Enabled = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("頭出し科目コードにフォーカスが移動した場合に行う処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    '''    頭出し科目コードからフォーカスが移動した場合に行う処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclAtamaDashiKamoku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclAtamaDashiKamoku.Validated
        Try
            ' Skip while the load or another jump is running. The flag is cleared after Atamadashi
            ' and also in the Catch, so one failure doesn't block later jumps.
            If isExecuting Then
                Exit Sub
            Else
                isExecuting = True
            End If
            'F2キー(案内前進),F3キー(案内後退)表示、無効にする
            uclBaseFunction.SF2KeyText = String.Empty
            uclBaseFunction.SF2Enabled = False
            uclBaseFunction.SF3KeyText = String.Empty
            uclBaseFunction.SF3Enabled = False
            Call Atamadashi()
            isExecuting = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("頭出し科目コードからフォーカスが移動した場合に行う処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            isExecuting = False
        End Try
    End Sub
    ''' <summary>
    '''   頭出し科目コードで選択された場合の処理
    ''' </summary>
    ''' <param name="SelectData"></param>
    ''' <remarks></remarks>
    Private Sub uclAtamaDashiKamoku_GuideSelected(ByVal SelectData As DataSet) Handles uclAtamaDashiKamoku.GuideSelected
        Try
            ' Same guard as in Validated, so a guide selection and the Validated event that may
            ' follow don't both run the jump at once.
            If isExecuting Then
                Exit Sub
            Else
                isExecuting = True
            End If
            'F2キー(案内前進),F3キー(案内後退)表示、無効にする
            uclBaseFunction.SF2KeyText = String.Empty
            uclBaseFunction.SF2Enabled = False
            uclBaseFunction.SF3KeyText = String.Empty
            uclBaseFunction.SF3Enabled = False
            ' Move focus past the code box first, then jump. On a match, Atamadashi hands focus to
            ' the sheet.
            SelectNextControl(ActiveControl, True, True, True, True)
            Call Atamadashi()
            isExecuting = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("頭出し科目コードで選択された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            isExecuting = False
        End Try
    End Sub
    ''' <summary>
    '''   カーソル移動設定が変更された場合に行う処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub optCursorIdoSettei0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optCursorIdoSettei0.CheckedChanged, optCursorIdoSettei1.CheckedChanged
        Try
            ' With optCursorIdoSettei1 checked, Enter moves down the column. Otherwise, including
            ' the load default with optCursorIdoSettei0 checked, Enter moves right along the row.
            ' Both radio buttons route here, so either toggle recomputes the direction.
            If optCursorIdoSettei1.Checked Then
                shtYosan.EnterMoveDirection = JalnorexSheetEx.Direction.Down
            Else
                shtYosan.EnterMoveDirection = JalnorexSheetEx.Direction.Right
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("カーソル移動設定が変更された場合に行う処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 予算シートにフォーカス時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub shtYosan_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtYosan.Enter
        Try
            ' Highlight the row of the active cell as the sheet gains focus.
            Me.beforeRowIndex = shtYosan.ActivePosition.Row

        Catch ex As Exception
            UIUtil.ShowErrorMessage("予算シートにフォーカス時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 予算シートのセルフォーカス後の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub shtYosan_EnteredCell(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtYosan.EnteredCell
        Try
            ' Keep the highlight on the active cell's row as the cursor moves. Moves within the
            ' same row change nothing in the setter.
            Me.beforeRowIndex = shtYosan.ActivePosition.Row
        Catch ex As Exception
            UIUtil.ShowErrorMessage("予算シートのセルフォーカス後の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Delete key handler: it sets amounts in every selected block to zero rather than emptying
    ''' them, then recalculates the touched rows so the annual and monthly cells agree.
    ''' </summary>
    Private Sub shtYosan_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles shtYosan.KeyDown

        Try
            If e.KeyData = Keys.Delete Then
                shtYosan.Redraw = False
                Dim BlockList As Range() = shtYosan.GetBlocks

                Dim Block As Integer
                For Block = 0 To BlockList.Length - 1
                    Dim rowIndex As Integer
                    For rowIndex = BlockList(Block).TopRow To BlockList(Block).BottomRow
                        Dim colmIndex As Integer
                        For colmIndex = BlockList(Block).LeftColumn To BlockList(Block).RightColumn
                            'カーソルが科目コードの場合以外
                            If colmIndex <> YosanColumn.KamokuCode AndAlso colmIndex <> YosanColumn.HyojiName Then
                                ' Code and name columns are skipped, so only
                                ' NenYosanGaku..YosanGaku12 become 0.
                                shtYosan(colmIndex, rowIndex).Value = 0
                            End If

                        Next
                    Next
                Next
                ' Second pass recalculates rows after all cells are set. A block spanning column 2
                ' (annual) spreads the annual to the months: columns 2..5 on rows 3..4 run
                ' SetNenkanYosan for rows 3 and 4. A block of columns 5..8 runs SetGetugakuYosan,
                ' rebuilding the annual from the months. A row inside two blocks is recalculated
                ' once per block.
                For Block = 0 To BlockList.Length - 1
                    Dim rowIndex As Integer
                    For rowIndex = BlockList(Block).TopRow To BlockList(Block).BottomRow
                        If BlockList(Block).LeftColumn <= YosanColumn.NenYosanGaku AndAlso YosanColumn.NenYosanGaku <= BlockList(Block).RightColumn Then
                            SetNenkanYosan(rowIndex)
                        Else
                            SetGetugakuYosan(rowIndex)
                        End If
                    Next
                Next
                shtYosan.Redraw = True
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("予算シートでキーが押された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' 予算シートの値を変更した場合の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtYosan_ValueChanged(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.ValueChangedEventArgs) Handles shtYosan.ValueChanged

        Try
            ' Values written by code run with isSetFlg True and stop here.
            If isSetFlg Then
                Exit Sub
            End If

            ' Row and column come from the sheet's active position rather than from the event
            ' arguments.
            Dim rowIndex As Integer = shtYosan.ActivePosition.Row
            Dim colmIndex As Integer = shtYosan.ActivePosition.Column
            ' Set before recalculating, because SetYosanSheetRow writes the whole row back and
            ' would otherwise re-enter this handler.
            isSetFlg = True
            '年間予算列が変更された場合
            If colmIndex = YosanColumn.NenYosanGaku Then
                ' Annual column edited: spread it to the months.
                SetNenkanYosan(rowIndex)
            ElseIf YosanColumn.YosanGaku1 <= colmIndex AndAlso colmIndex <= YosanColumn.YosanGaku12 Then
                ' Month edited: rebuild the annual from the months. Edits in the code or name
                ' columns trigger no recalculation.
                SetGetugakuYosan(rowIndex)
            End If
            isSetFlg = False
        Catch ex As Exception
            ' Reset in the Catch as well, or a failed recalculation would leave every later edit
            ' ignored.
            isSetFlg = False
            UIUtil.ShowErrorMessage("予算シートの値を変更した場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 予算シートからフォーカスが外れる時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub shtYosan_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtYosan.Leave
        Try
            ' Sheet left: drop the highlight, since -1 means no row.
            Me.beforeRowIndex = -1
        Catch ex As Exception
            UIUtil.ShowErrorMessage("予算シートからフォーカスが外れる時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 確認ボタンが押された時の処理
    ''' </summary>
    Private Sub btnBaseAffirmation_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBaseAffirmation.Click
        Try
            ' Confirm only closes the form. The Closing handler performs the save.
            Me.CloseMe()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタンが押された時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "F9キーイベント"
    ''' <summary>
    ''' F7(予算実績引用呼出)押下時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F7KeyDown() Handles uclBaseFunction.F7KeyDown
        ' Saves and writes the current edits first, then reloads yosanData so it matches what was
        ' just stored before the quote dialog opens.
        Try
            '   データの保存
            DataSave()
            '   データの記録
            Write()
            'ビジネスロジック呼び出し
            Dim ZaiMsYosanInputLogic As New ZaiMsNenkanYosanInputBusinessLogicGW
            Dim resultData As ZaiMsNenkanYosanInputResultData = ZaiMsYosanInputLogic.GetData(Me.UserContext)
            ZaiMsYosanInputLogic = Nothing

            'データ取得
            yosanData = resultData.ZaiYosanData

            'ダイアログの表示と取得
            Using f As New frmZaiMsNenkanYosanInyo
                ' The dialog receives the current period.
                f.OutputKbn = kikbn
                Dim ret As DialogResult = FormController.Instance.ShowDialog(f, Me, Nothing)
                If ret = Windows.Forms.DialogResult.OK Then

                    ' Copy each returned account's annual amount and twelve monthly amounts into
                    ' cKamokuYosan, matched by KamokuNaibuID. Accounts missing from the current
                    ' list are skipped.
                    Dim result As CZaiKamokuYosanData = f.KamokuYosanData
                    Dim I As Integer


                    For I = 0 To result.C_ZaiKamokuYosan.Count - 1
                        Dim row As CZaiKamokuYosanData.C_ZaiKamokuYosanRow
                        row = cKamokuYosan.C_ZaiKamokuYosan.FindByKamokuNaibuID(result.C_ZaiKamokuYosan(I).KamokuNaibuID)

                        If row IsNot Nothing Then
                            Dim j As Integer
                            row.NenYosanGaku = result.C_ZaiKamokuYosan(I).NenYosanGaku
                            For j = 1 To 12
                                ' Columns are addressed by name; for example, j = 3 copies
                                ' YosanGaku3.
                                row("YosanGaku" & j) = result.C_ZaiKamokuYosan(I)("YosanGaku" & j)
                            Next
                        End If
                    Next
                    shtYosan.Redraw = False



                    ' Moving focus off the sheet fires its Leave handler, which clears the row
                    ' highlight before the sheet is rebuilt.
                    cboKiKbn.Focus()
                    isSetFlg = True
                    ' Redraws the sheet from cKamokuYosan with recalculation muted. The quoted
                    ' amounts reach storage only at the next DataSave/Write, which runs on a
                    ' period switch, F7, F9 or close.
                    SetYosanSheet()
                    isSetFlg = False
                    shtYosan.Redraw = True
                End If
            End Using
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F7(予算実績引用呼出)押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' F9(出力指示)押下時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F9KeyDown() Handles uclBaseFunction.F9KeyDown
        ' Runs the same save, write and reload as F7, then opens the output dialog for the current
        ' period. The dialog's result is not used.
        Try
            '   データの保存
            DataSave()
            '   データの記録
            Write()
            'ビジネスロジック呼び出し
            Dim ZaiMsYosanInputLogic As New ZaiMsNenkanYosanInputBusinessLogicGW
            Dim resultData As ZaiMsNenkanYosanInputResultData = ZaiMsYosanInputLogic.GetData(Me.UserContext)
            ZaiMsYosanInputLogic = Nothing

            'データ取得
            yosanData = resultData.ZaiYosanData

            'ダイアログの表示と取得
            Using f As New frmZaiMsNenkanYosanOutput
                f.OutputKbn = kikbn
                FormController.Instance.ShowDialog(f, Me, Nothing)
            End Using
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F9(出力指示)押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F10(確認へ)押下時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        Try
            ' F10 only moves focus to the confirm button; it does not close the form.
            btnBaseAffirmation.Focus()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F10(確認へ)押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F11(科目コードへ)押下時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F11KeyDown() Handles uclBaseFunction.F11KeyDown
        Try
            ' Focus the code box, whose Enter handler turns on SF2/SF3.
            uclAtamaDashiKamoku.Focus()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F11(科目コードへ)押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F12(終了)押下時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            ' Closes this form. Saving happens in the Closing handler.
            Me.CloseMe()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12(終了)押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF2(案内前進)押下時の処理
    ''' </summary>
    Private Sub uclBaseFunction_SF2KeyDown() Handles uclBaseFunction.SF2KeyDown

        Try
            ' Pages the code box's guide list forward. SF2 is enabled only while that box has
            ' focus.
            Me.uclAtamaDashiKamoku.PageScroll(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF2(案内前進)押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' SF3(案内後退)押下時の処理
    ''' </summary>
    Private Sub uclBaseFunction_SF3KeyDown() Handles uclBaseFunction.SF3KeyDown

        Try
            ' Pages the guide list back. SF3 is enabled only while the code box has focus.
            Me.uclAtamaDashiKamoku.PageScroll(False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF3(案内後退)押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF6(明細前進)押下時の処理
    ''' </summary>
    Private Sub uclBaseFunction_SF6KeyDown() Handles uclBaseFunction.SF6KeyDown
        Try
            ' Sheet paging goes through the sheet's controller, separate from the guide paging of
            ' SF2/SF3.
            Me.shtYosan.Controller.PageScroll(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF6(明細前進)押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' SF7(明細後退)KeyDown時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF7KeyDown() Handles uclBaseFunction.SF7KeyDown
        Try
            Me.shtYosan.Controller.PageScroll(False)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF7(明細後退)押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' SF9(一括ｸﾘｱ)KeyDown時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF9KeyDown() Handles uclBaseFunction.SF9KeyDown

        Try
            Dim msgResult As DialogResult
            ' Asks for confirmation using the message ID in Clear. Only Yes goes on to clear the
            ' sheet.
            msgResult = UIUtil.ShowMessage(Me.UserContext, Clear, "", "", "", "", "", "")
            If msgResult = Windows.Forms.DialogResult.Yes Then
                shtYosan.Redraw = False
                ' Mute recalculation so the bulk clear triggers no per-cell ValueChanged work.
                isSetFlg = True
                ' Clears values only (RangeStyle.Value) in the annual and all month columns of
                ' every row. Codes, names and styles stay.
                shtYosan.Clear(New Range(YosanColumn.NenYosanGaku, 0, YosanColumn.YosanGaku12, shtYosan.MaxRows - 1, RangeStyle.Value))
                ' When the sheet has focus, put the cursor on the annual cell of the first row.
                If shtYosan.Focused Then
                    shtYosan.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.FirstColumnInSheet)
                    shtYosan.ActivePosition = New Position(YosanColumn.NenYosanGaku, 0)
                End If
                isSetFlg = False
                shtYosan.Redraw = True
                shtYosan.Refresh()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF9(一括ｸﾘｱ)KeyDown時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try


    End Sub

    ''' <summary>
    ''' SF12(全終了)押下時の処理
    ''' </summary>
    Private Sub uclBaseFunction_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
        Try
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12(全終了)押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "特殊キー"

    ''' <summary>
    ''' ctrl+tab,ctrl+shift+tabキー操作をコントロール制御する。
    ''' </summary>
    ''' <param name="keyData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean

        ' Routes Tab and Enter from the cursor-setting radio buttons into the sheet. Shift+Tab or
        ' Shift+Enter on the confirm button goes back to the sheet's last cell. When the sheet is
        ' empty, each jump falls back to the button or radio button instead. Every other key or
        ' control goes to the base class.
        Try
            Dim ret As Boolean
            Dim strKamok As String
            strKamok = NullReplace.NStr(uclAtamaDashiKamoku.Text)

            ' On optCursorIdoSettei0, Tab and Enter jump into the shared DefineChange block inside
            ' the optCursorIdoSettei1 branch. Other keys fall through to the base.
            If ActiveControl.Name = optCursorIdoSettei0.Name Then
                '横設定ラジオボタンで戻るまたはSHIFT+TAB
                Select Case keyData
                    Case Keys.Tab
                        GoTo DefineChange
                    Case Keys.Enter
                        GoTo DefineChange
                End Select
            ElseIf ActiveControl.Name = optCursorIdoSettei1.Name Then
                If keyData = Keys.Tab OrElse keyData = Keys.Enter Then
' With an empty sheet, go straight to the confirm button; otherwise start at the annual cell of
' row 0. Returning True marks the key as handled.
DefineChange:
                    'データシートにデータが０件なら確認ボタンにフォーカス移動
                    If shtYosan.MaxRows = 0 Then
                        'F9キーエリアF10キー[確認へ]
                        btnBaseAffirmation.Focus()
                        Return True
                    Else
                        '横設定ラジオボタンまたはSHIFT+TAB
                        shtYosan.ActivePosition = New Position(YosanColumn.NenYosanGaku, 0)
                        shtYosan.Focus()
                        Return True
                    End If
                End If
            Else
                ' Only Shift+Tab and Shift+Enter are handled on the confirm button. The empty
                ' branches let those two reach the code below, and every other key goes to the
                ' base at once.
                If ActiveControl.Name = btnBaseAffirmation.Name Then
                    If keyData = (Keys.Shift Or Keys.Tab) Then
                    ElseIf keyData = (Keys.Shift Or Keys.Enter) Then
                    Else
                        ret = MyBase.ProcessDialogKey(keyData)
                        Return ret
                    End If
                    'データシートにデータが０件ならカーソル移動の設定ボタンは横に移す。
                    If shtYosan.MaxRows = 0 Then
                        If optCursorIdoSettei0.Checked Then
                            optCursorIdoSettei0.Focus()
                            Return True
                        Else
                            optCursorIdoSettei1.Focus()
                            Return True
                        End If
                        '確認ボタンにフォーカスがあり、SHIFT+TAB
                    Else
                        ' Last amount cell is YosanGaku12 (column 14) of the final row; for
                        ' example, MaxRows 20 gives row 19.
                        shtYosan.ActivePosition = New Position(YosanColumn.YosanGaku12, shtYosan.MaxRows - 1)
                        shtYosan.Focus()
                        Return True
                    End If
                End If
            End If

            ret = MyBase.ProcessDialogKey(keyData)
            Return ret
        Catch ex As Exception
            UIUtil.ShowErrorMessage("特殊キー処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Function

    ''' <summary>
    ''' 予算登録・訂正を終了する時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiMsNenkanYosanInput_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Persist edits on close. A failure is only reported, and the close is not cancelled.
        Try
            DataSave()
            Write()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("予算登録・訂正を終了する時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region "その他プロシージャー"

    ''' <summary>
    ''' 頭出し処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Atamadashi()
        Dim rowIndex As Integer
        Dim strKamok As String

        '頭出し時にF2(案内前進),F3(案内後退)ボタンを無効する
        uclBaseFunction.SF2KeyText = String.Empty
        uclBaseFunction.SF2Enabled = False
        uclBaseFunction.SF3KeyText = String.Empty
        uclBaseFunction.SF3Enabled = False

        ' Exact text match against the code column, where the first match wins. With no match, the
        ' box is only cleared and focus stays where it went.
        strKamok = NullReplace.NStr(uclAtamaDashiKamoku.Text)
        For rowIndex = 0 To shtYosan.MaxRows - 1
            'シートに該当する科目コードがあったらフォーカス移動
            If strKamok = shtYosan(YosanColumn.KamokuCode, rowIndex).Text Then
                shtYosan.Focus()
                ' Scroll so the matched row is at the top, then put the cursor on that row's
                ' annual cell.
                Jalnorex.Ixvorio.Zai.Fw2.UI.ZaiFw2GridUtility.ScrollTopLeft(shtYosan, New Position(YosanColumn.KamokuCode, rowIndex))
                shtYosan.ActivePosition = New Position(YosanColumn.NenYosanGaku, rowIndex)
                Exit For
            End If
        Next
        'テキストボックスをクリア
        uclAtamaDashiKamoku.Text = String.Empty
    End Sub
    ''' <summary>
    ''' 画面表示処理
    ''' </summary>
    Private Sub SetData()
        Dim intKiKbn As Integer

        shtYosan.Redraw = False
        isSetFlg = True
        ' The initial load always uses period 1, matching kikbn's starting value. isSetFlg mutes
        ' recalculation during the fill.
        intKiKbn = 1
        CallLogic(intKiKbn)

        shtYosan.Redraw = True
        isSetFlg = False
    End Sub

    ''' <summary>
    ''' 区分名称（入力区分）　のコンボボックスのリストの設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetcboList()

        ' Input-period choices are the category rows with KbnNameID 6, added in their returned
        ' order. The first is preselected, and its index 0 maps to Toki in the period handler.
        ' With no rows, the combo stays empty.
        Dim rows() As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow = kbnNameInfoData.M_ZaiKbnNameInfo.Select("KbnNameID = 6")
        If rows.Length.Equals(0) Then
            Exit Sub
        End If

        Dim cbNenreizbn As New GrapeCity.Win.ElTabelle.Editors.ComboBoxEditor
        cbNenreizbn.Editable = False

        Dim i As Integer
        For i = 0 To rows.Length - 1
            cboKiKbn.Items.Add(rows(i).KbnNameItemName1)

        Next
        cboKiKbn.Text = rows(0).KbnNameItemName1
    End Sub

    ''' <summary>
    ''' ロジック_月額予算を呼び出す処理
    ''' </summary>
    ''' <param name="intKiKbn"></param>
    ''' <remarks></remarks>
    Private Sub CallLogic(ByVal intKiKbn As Integer)
        Dim Zailogic As ZaiFwTsukisuCalcLogicGW
        Dim CZaiTsukisuRow As Jalnorex.Ixvorio.Zai.Fw.Data.CZaiTsukisuData
        ' The gateway reference is dropped in Finally. An exception from GetTsukiInfo still
        ' propagates to the caller.
        Try
            Zailogic = New ZaiFwTsukisuCalcLogicGW
            CZaiTsukisuRow = Zailogic.GetTsukiInfo(Me.UserContext, _
                intKiKbn)
        Finally
            Zailogic = Nothing
        End Try

        'CZaiTsukisuDataをもとにヘッダーテキストを設定する
        Dim i As Integer
        ' Twelve month entries map to columns 3..14 (i + 3). A valid entry shows its month in the
        ' header and stays enterable; for example, i = 0 with Tsuki 4 puts 4月 over column 3. An
        ' invalid entry gets a blank header, is disabled, and cannot be activated.
        For i = 0 To 11
            With CZaiTsukisuRow.C_ZaiTsukisu(i)
                If .YukoKbn = True Then '中止月コードでない時（伐採月）
                    shtYosan.ColumnHeaders(i + 3, 0).Caption = .Tsuki & "月"
                End If
                If .YukoKbn = False Then  '中止月コードである場合（伐採月）
                    shtYosan.ColumnHeaders(i + 3, 0).Caption = String.Empty
                End If
                shtYosan.Columns(i + 3).Enabled = .YukoKbn
                shtYosan.Columns(i + 3).CanActivate = .YukoKbn
            End With
        Next

        '予算計算科目情報取得
        Dim ZaiMsYosanLogic As Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway.ZaiMsYosanLogicGW
        ZaiMsYosanLogic = New Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway.ZaiMsYosanLogicGW
        ' Fetch the per-account budget rows for this period into cKamokuYosan. Those rows are the
        ' source for the sheet and for DataSave's ID lookup.
        cKamokuYosan = ZaiMsYosanLogic.GetKamokuYosanInfo(Me.UserContext, intKiKbn)
        ZaiMsYosanLogic = Nothing
        '予算シートに値を設定する
        SetYosanSheet()
    End Sub
    ''' <summary>
    ''' 予算シートに値の設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetYosanSheet()

        ' One sheet row per cKamokuYosan row, in the same order. DataSave relies on that order to
        ' find each row's KamokuNaibuID by index.
        shtYosan.MaxRows = cKamokuYosan.C_ZaiKamokuYosan.Count
        shtYosan.Controller.InitSheet()
        shtYosan.Controller.IsCellMoveOnTab = True

        '件数０件の場合
        If cKamokuYosan.C_ZaiKamokuYosan.Count = 0 Then
            ' Nothing more to do when there are no accounts, since the sheet already has zero
            ' rows.
            Exit Sub
        End If

        Dim i As Integer
        For i = 1 To shtYosan.MaxRows - 1
            ' Copy style only from the top template range to each further row and give it row 0's
            ' height, so every row looks like the first.
            shtYosan.Copy(New Range(0, 0, shtYosan.MaxColumns - 1, 1), New Position(0, i), DataTransferMode.Style)
            shtYosan.Rows(i).Height = shtYosan.Rows(0).Height
        Next

        ' Clear old amounts before filling, so a month that SetYosanSheetRow skips because it is
        ' disabled is left empty.
        shtYosan.Clear(New Range(YosanColumn.NenYosanGaku, 0, YosanColumn.YosanGaku12, shtYosan.MaxRows - 1, RangeStyle.Value))

        For i = 0 To cKamokuYosan.C_ZaiKamokuYosan.Count - 1
            SetYosanSheetRow(i, cKamokuYosan.C_ZaiKamokuYosan(i))
        Next
    End Sub

    ''' <summary>
    ''' データの保存
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DataSave()


        Dim rowIndex As Integer
        ' Turns each sheet row into one of three pending changes for the current kikbn: a new row,
        ' an in-place update, or a delete. Write then sends them.
        For rowIndex = 0 To shtYosan.MaxRows - 1
            Dim row() As ZaiYosanData.M_ZaiYosanRow
            Dim drY As ZaiYosanData.M_ZaiYosanRow

            ' canModify becomes True when any of the annual and twelve monthly cells has text. An
            ' all-empty row means the account has no budget.
            Dim canModify As Boolean = False
            Dim id As Integer

            Dim ColmIndex As Integer
            For ColmIndex = YosanColumn.NenYosanGaku To YosanColumn.YosanGaku12
                If String.Empty.Equals(shtYosan(ColmIndex, rowIndex).Text) Then
                Else
                    canModify = True
                    Exit For
                End If
            Next

            ' The sheet row index equals the cKamokuYosan index, because SetYosanSheet fills rows
            ' in order. That gives the account ID for the lookup.
            id = cKamokuYosan.C_ZaiKamokuYosan(rowIndex).KamokuNaibuID
            row = yosanData.M_ZaiYosan.Select("kamokuNaibuID =" & id & " AND KiKbn =" & kikbn)
            ' Case 1, not stored and has values: build a new row in addYosanData with the office
            ' and client IDs from the user context and the twelve monthly cells, each read through
            ' NullReplace.NDec. The annual cell is not copied.
            If row.Length.Equals(0) AndAlso Not canModify = False Then
                'データなし 追加モード
                Dim newRow As System.Data.DataRow
                newRow = addYosanData.M_ZaiYosan.NewM_ZaiYosanRow()
                newRow("JimushoID") = Me.UserContext.JimushoID
                newRow("NaibuID") = Me.UserContext.Komonsaki.NaibuID
                newRow("KamokuNaibuID") = id
                newRow("KiKbn") = kikbn

                '1
                newRow("YosanGaku1") = NullReplace.NDec(shtYosan(YosanColumn.YosanGaku1, rowIndex).Value)
                '2 
                newRow("YosanGaku2") = NullReplace.NDec(shtYosan(YosanColumn.YosanGaku2, rowIndex).Value)
                '3
                newRow("YosanGaku3") = NullReplace.NDec(shtYosan(YosanColumn.YosanGaku3, rowIndex).Value)
                '4
                newRow("YosanGaku4") = NullReplace.NDec(shtYosan(YosanColumn.YosanGaku4, rowIndex).Value)
                '5
                newRow("YosanGaku5") = NullReplace.NDec(shtYosan(YosanColumn.YosanGaku5, rowIndex).Value)
                '6
                newRow("YosanGaku6") = NullReplace.NDec(shtYosan(YosanColumn.YosanGaku6, rowIndex).Value)
                '7
                newRow("YosanGaku7") = NullReplace.NDec(shtYosan(YosanColumn.YosanGaku7, rowIndex).Value)
                '8
                newRow("YosanGaku8") = NullReplace.NDec(shtYosan(YosanColumn.YosanGaku8, rowIndex).Value)
                '9
                newRow("YosanGaku9") = NullReplace.NDec(shtYosan(YosanColumn.YosanGaku9, rowIndex).Value)
                '10
                newRow("YosanGaku10") = NullReplace.NDec(shtYosan(YosanColumn.YosanGaku10, rowIndex).Value)
                '11
                newRow("YosanGaku11") = NullReplace.NDec(shtYosan(YosanColumn.YosanGaku11, rowIndex).Value)
                '12
                newRow("YosanGaku12") = NullReplace.NDec(shtYosan(YosanColumn.YosanGaku12, rowIndex).Value)

                addYosanData.M_ZaiYosan.AddM_ZaiYosanRow(newRow)
            ElseIf row.Length <> 0 AndAlso Not canModify = False Then
                row(0).NYosanGaku1 = NullReplace.NDec(shtYosan(YosanColumn.YosanGaku1, rowIndex).Value)
                row(0).NYosanGaku2 = NullReplace.NDec(shtYosan(YosanColumn.YosanGaku2, rowIndex).Value)
                row(0).NYosanGaku3 = NullReplace.NDec(shtYosan(YosanColumn.YosanGaku3, rowIndex).Value)
                row(0).NYosanGaku4 = NullReplace.NDec(shtYosan(YosanColumn.YosanGaku4, rowIndex).Value)
                row(0).NYosanGaku5 = NullReplace.NDec(shtYosan(YosanColumn.YosanGaku5, rowIndex).Value)
                row(0).NYosanGaku6 = NullReplace.NDec(shtYosan(YosanColumn.YosanGaku6, rowIndex).Value)
                row(0).NYosanGaku7 = NullReplace.NDec(shtYosan(YosanColumn.YosanGaku7, rowIndex).Value)
                row(0).NYosanGaku8 = NullReplace.NDec(shtYosan(YosanColumn.YosanGaku8, rowIndex).Value)
                row(0).NYosanGaku9 = NullReplace.NDec(shtYosan(YosanColumn.YosanGaku9, rowIndex).Value)
                row(0).NYosanGaku10 = NullReplace.NDec(shtYosan(YosanColumn.YosanGaku10, rowIndex).Value)
                row(0).NYosanGaku11 = NullReplace.NDec(shtYosan(YosanColumn.YosanGaku11, rowIndex).Value)
                row(0).NYosanGaku12 = NullReplace.NDec(shtYosan(YosanColumn.YosanGaku12, rowIndex).Value)
                drY = deleteYosanData.M_ZaiYosan.FindByJimushoIDNaibuIDKamokuNaibuIDKiKbn(Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, id, kikbn)
                If drY IsNot Nothing Then
                    deleteYosanData.M_ZaiYosan.RemoveM_ZaiYosanRow(drY)
                End If
            ElseIf row.Length <> 0 AndAlso canModify = False Then
                drY = deleteYosanData.M_ZaiYosan.FindByJimushoIDNaibuIDKamokuNaibuIDKiKbn(Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, id, kikbn)
                If drY Is Nothing Then
                    Dim dlY As System.Data.DataRow
                    dlY = deleteYosanData.M_ZaiYosan.NewM_ZaiYosanRow
                    dlY.ItemArray = row(0).ItemArray
                    deleteYosanData.M_ZaiYosan.AddM_ZaiYosanRow(dlY)

                End If
            End If

        Next
    End Sub

    ''' <summary>
    ''' 記録処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Write()
        Dim changes As ZaiYosanData.M_ZaiYosanDataTable
        ' Only rows of yosanData in the Modified state are sent as updates. GetChanges returns
        ' Nothing when none qualify, which leaves updateYosanData empty.
        changes = yosanData.M_ZaiYosan.GetChanges(DataRowState.Modified)
        Dim RowY As System.Data.DataRow
        Dim updateYosanData As New ZaiYosanData

        If changes IsNot Nothing Then
            Dim row As Integer
            For row = 0 To changes.Rows.Count - 1
                RowY = updateYosanData.M_ZaiYosan.NewM_ZaiYosanRow
                ' Each changed row is copied field by field into a fresh dataset, so the send
                ' carries only those rows.
                RowY.ItemArray = changes.Rows(row).ItemArray
                updateYosanData.M_ZaiYosan.AddM_ZaiYosanRow(RowY)
            Next
        End If


        ' Updates, deletes and adds travel together in one SetData call.
        Dim setdata As New ZaiMsNenkanYosanInputResultData
        'データ設定
        setdata.ZaiYosanData = updateYosanData
        setdata.DeleteZaiYosanData = deleteYosanData
        setdata.AddZaiYosanData = addYosanData
        'ビジネスロジック呼び出し
        Dim ZaiMsYosanInputLogic As ZaiMsNenkanYosanInputBusinessLogicGW
        updateYosanData = Nothing

        ZaiMsYosanInputLogic = New ZaiMsNenkanYosanInputBusinessLogicGW
        ZaiMsYosanInputLogic.SetData(Me.UserContext, setdata)
        'データ取得
        Dim resultData As ZaiMsNenkanYosanInputResultData = ZaiMsYosanInputLogic.GetData(Me.UserContext)
        yosanData = resultData.ZaiYosanData
        ZaiMsYosanInputLogic = Nothing

        ' Pending sets are replaced only after SetData and the reload return. If either throws,
        ' the sets are kept for the next save.
        deleteYosanData = New ZaiYosanData
        addYosanData = New ZaiYosanData

    End Sub
    ''' <summary>
    ''' 予算テーブルの年間予算を設定するメソッド
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetNenkanYosan(ByVal row As Integer)

        '1画面の入力区分を取得する
        Dim intKiKbn As Integer = kikbn
        ' rows(0) below is read without a length check, so the code in this sheet row must match a
        ' cKamokuYosan row, which supplies the account ID.
        Dim KamokuCode As String = shtYosan(YosanColumn.KamokuCode, row).Text
        'CZaiKamokuYosanData 年間予算金額に入力された値のみの配列
        Dim rows As Ms.Data.CZaiKamokuYosanData.C_ZaiKamokuYosanRow() = cKamokuYosan.C_ZaiKamokuYosan.Select("KamokuCode =" & KamokuCode)
        ' Build a one-row dataset from the sheet row's current cells as input for the calculation
        ' logic.
        Dim dataGetsu As New ZaiMsGetsugakuYosanData
        Dim kamokuYosan As DataRow = dataGetsu.KamokuYosanDs.C_ZaiKamokuYosan.NewC_ZaiKamokuYosanRow
        kamokuYosan("KamokuNaibuID") = rows(0).KamokuNaibuID
        kamokuYosan("KamokuCode") = KamokuCode
        kamokuYosan("HyojiName") = shtYosan(YosanColumn.HyojiName, row).Value
        kamokuYosan("NenYosanGaku") = NullReplace.NDec(shtYosan(YosanColumn.NenYosanGaku, row).Value)
        kamokuYosan("YosanGaku1") = NullReplace.NDec(shtYosan(YosanColumn.YosanGaku1, row).Value)
        kamokuYosan("YosanGaku2") = NullReplace.NDec(shtYosan(YosanColumn.YosanGaku2, row).Value)
        kamokuYosan("YosanGaku3") = NullReplace.NDec(shtYosan(YosanColumn.YosanGaku3, row).Value)
        kamokuYosan("YosanGaku4") = NullReplace.NDec(shtYosan(YosanColumn.YosanGaku4, row).Value)
        kamokuYosan("YosanGaku5") = NullReplace.NDec(shtYosan(YosanColumn.YosanGaku5, row).Value)
        kamokuYosan("YosanGaku6") = NullReplace.NDec(shtYosan(YosanColumn.YosanGaku6, row).Value)
        kamokuYosan("YosanGaku7") = NullReplace.NDec(shtYosan(YosanColumn.YosanGaku7, row).Value)
        kamokuYosan("YosanGaku8") = NullReplace.NDec(shtYosan(YosanColumn.YosanGaku8, row).Value)
        kamokuYosan("YosanGaku9") = NullReplace.NDec(shtYosan(YosanColumn.YosanGaku9, row).Value)
        kamokuYosan("YosanGaku10") = NullReplace.NDec(shtYosan(YosanColumn.YosanGaku10, row).Value)
        kamokuYosan("YosanGaku11") = NullReplace.NDec(shtYosan(YosanColumn.YosanGaku11, row).Value)
        kamokuYosan("YosanGaku12") = NullReplace.NDec(shtYosan(YosanColumn.YosanGaku12, row).Value)
        dataGetsu.KamokuYosanDs.C_ZaiKamokuYosan.AddC_ZaiKamokuYosanRow(CType(kamokuYosan, CZaiKamokuYosanData.C_ZaiKamokuYosanRow))

        '計算処理
        Dim logic As New ZaiMsYosanCalcLogicGW
        ' NenkanToTsukigakuCalc receives the period (kikbn converted to Integer) and 1. It returns
        ' the dataset whose row 0 is written back.
        dataGetsu = logic.NenkanToTsukigakuCalc(Me.UserContext, _
            intKiKbn, 1, dataGetsu)
        logic = Nothing
        ' An empty result leaves the sheet row as it was.
        If dataGetsu.KamokuYosanDs.C_ZaiKamokuYosan.Count = 0 Then
            Exit Sub
        End If
        ' 12ヶ月の場合

        shtYosan.Clear(New Range(YosanColumn.NenYosanGaku, row, YosanColumn.YosanGaku12, row, RangeStyle.Value))
        ' Clear the row's amounts, then write the calculated row; disabled months stay blank.
        SetYosanSheetRow(row, dataGetsu.KamokuYosanDs.C_ZaiKamokuYosan(0))

    End Sub

    ''' <summary>
    ''' Rebuilds the annual from the monthly cells of one row. It makes the same round trip as
    ''' SetNenkanYosan, but reads HyojiName as Text and calls TsukigakuToNenkanGoukeiCalc, which
    ''' takes no period.
    ''' </summary>
    Private Sub SetGetugakuYosan(ByVal row As Integer)

        Dim strKamok As String = shtYosan(YosanColumn.KamokuCode, row).Text
        'CZaiKamokuYosanData 年間予算金額に入力された値のみの配列
        Dim rows As Ms.Data.CZaiKamokuYosanData.C_ZaiKamokuYosanRow() = cKamokuYosan.C_ZaiKamokuYosan.Select("KamokuCode =" & strKamok)
        Dim dataGetsu As New ZaiMsGetsugakuYosanData
        Dim kamokuYosan As DataRow = dataGetsu.KamokuYosanDs.C_ZaiKamokuYosan.NewC_ZaiKamokuYosanRow
        kamokuYosan("KamokuNaibuID") = rows(0).KamokuNaibuID
        kamokuYosan("KamokuCode") = strKamok
        kamokuYosan("HyojiName") = shtYosan(YosanColumn.HyojiName, row).Text
        kamokuYosan("NenYosanGaku") = NullReplace.NDec(shtYosan(YosanColumn.NenYosanGaku, row).Value)
        kamokuYosan("YosanGaku1") = NullReplace.NDec(shtYosan(YosanColumn.YosanGaku1, row).Value)
        kamokuYosan("YosanGaku2") = NullReplace.NDec(shtYosan(YosanColumn.YosanGaku2, row).Value)
        kamokuYosan("YosanGaku3") = NullReplace.NDec(shtYosan(YosanColumn.YosanGaku3, row).Value)
        kamokuYosan("YosanGaku4") = NullReplace.NDec(shtYosan(YosanColumn.YosanGaku4, row).Value)
        kamokuYosan("YosanGaku5") = NullReplace.NDec(shtYosan(YosanColumn.YosanGaku5, row).Value)
        kamokuYosan("YosanGaku6") = NullReplace.NDec(shtYosan(YosanColumn.YosanGaku6, row).Value)
        kamokuYosan("YosanGaku7") = NullReplace.NDec(shtYosan(YosanColumn.YosanGaku7, row).Value)
        kamokuYosan("YosanGaku8") = NullReplace.NDec(shtYosan(YosanColumn.YosanGaku8, row).Value)
        kamokuYosan("YosanGaku9") = NullReplace.NDec(shtYosan(YosanColumn.YosanGaku9, row).Value)
        kamokuYosan("YosanGaku10") = NullReplace.NDec(shtYosan(YosanColumn.YosanGaku10, row).Value)
        kamokuYosan("YosanGaku11") = NullReplace.NDec(shtYosan(YosanColumn.YosanGaku11, row).Value)
        kamokuYosan("YosanGaku12") = NullReplace.NDec(shtYosan(YosanColumn.YosanGaku12, row).Value)
        dataGetsu.KamokuYosanDs.C_ZaiKamokuYosan.AddC_ZaiKamokuYosanRow(CType(kamokuYosan, CZaiKamokuYosanData.C_ZaiKamokuYosanRow))

        '計算処理
        Dim logic As New ZaiMsYosanCalcLogicGW
        ' The returned dataset replaces the input; its row 0 carries the recalculated amounts.
        dataGetsu = logic.TsukigakuToNenkanGoukeiCalc(Me.UserContext, 1, dataGetsu)
        logic = Nothing
        ' An empty result leaves the row untouched.
        If dataGetsu.KamokuYosanDs.C_ZaiKamokuYosan.Count = 0 Then
            Exit Sub
        End If
        ' 12ヶ月の場合
        shtYosan.Clear(New Range(YosanColumn.NenYosanGaku, row, YosanColumn.YosanGaku12, row, RangeStyle.Value))
        SetYosanSheetRow(row, dataGetsu.KamokuYosanDs.C_ZaiKamokuYosan(0))
    End Sub

    ''' <summary>
    ''' Writes one budget row to the sheet. The code, name and annual amount are always written.
    ''' Each month is written only when its cell is enabled, so months disabled by CallLogic keep
    ''' whatever the caller left, which is blank after the caller's clear. Monthly values pass
    ''' through DecimalUtil.CutDecimal with bounds 99999999999 and -99999999999, which is eleven
    ''' digits.
    ''' </summary>
    Private Sub SetYosanSheetRow(ByVal row As Integer, ByVal rowKamokuYosan As CZaiKamokuYosanData.C_ZaiKamokuYosanRow)

        '科目コード
        shtYosan(YosanColumn.KamokuCode, row).Value = rowKamokuYosan.KamokuCode
        '科目名称
        shtYosan(YosanColumn.HyojiName, row).Value = rowKamokuYosan.HyojiName
        '年間予算
        shtYosan(YosanColumn.NenYosanGaku, row).Value = rowKamokuYosan.NenYosanGaku
        '１月
        If shtYosan(YosanColumn.YosanGaku1, row).Enabled Then shtYosan(YosanColumn.YosanGaku1, row).Value = DecimalUtil.CutDecimal(rowKamokuYosan.YosanGaku1, 99999999999D, -99999999999D)
        '2月
        If shtYosan(YosanColumn.YosanGaku2, row).Enabled Then shtYosan(YosanColumn.YosanGaku2, row).Value = DecimalUtil.CutDecimal(rowKamokuYosan.YosanGaku2, 99999999999D, -99999999999D)
        '3月
        If shtYosan(YosanColumn.YosanGaku3, row).Enabled Then shtYosan(YosanColumn.YosanGaku3, row).Value = DecimalUtil.CutDecimal(rowKamokuYosan.YosanGaku3, 99999999999D, -99999999999D)
        '4月
        If shtYosan(YosanColumn.YosanGaku4, row).Enabled Then shtYosan(YosanColumn.YosanGaku4, row).Value = DecimalUtil.CutDecimal(rowKamokuYosan.YosanGaku4, 99999999999D, -99999999999D)
        '5月
        If shtYosan(YosanColumn.YosanGaku5, row).Enabled Then shtYosan(YosanColumn.YosanGaku5, row).Value = DecimalUtil.CutDecimal(rowKamokuYosan.YosanGaku5, 99999999999D, -99999999999D)
        '6月
        If shtYosan(YosanColumn.YosanGaku6, row).Enabled Then shtYosan(YosanColumn.YosanGaku6, row).Value = DecimalUtil.CutDecimal(rowKamokuYosan.YosanGaku6, 99999999999D, -99999999999D)
        '7月
        If shtYosan(YosanColumn.YosanGaku7, row).Enabled Then shtYosan(YosanColumn.YosanGaku7, row).Value = DecimalUtil.CutDecimal(rowKamokuYosan.YosanGaku7, 99999999999D, -99999999999D)
        '8月
        If shtYosan(YosanColumn.YosanGaku8, row).Enabled Then shtYosan(YosanColumn.YosanGaku8, row).Value = DecimalUtil.CutDecimal(rowKamokuYosan.YosanGaku8, 99999999999D, -99999999999D)
        '9月
        If shtYosan(YosanColumn.YosanGaku9, row).Enabled Then shtYosan(YosanColumn.YosanGaku9, row).Value = DecimalUtil.CutDecimal(rowKamokuYosan.YosanGaku9, 99999999999D, -99999999999D)
        '10月
        If shtYosan(YosanColumn.YosanGaku10, row).Enabled Then shtYosan(YosanColumn.YosanGaku10, row).Value = DecimalUtil.CutDecimal(rowKamokuYosan.YosanGaku10, 99999999999D, -99999999999D)
        '11月
        If shtYosan(YosanColumn.YosanGaku11, row).Enabled Then shtYosan(YosanColumn.YosanGaku11, row).Value = DecimalUtil.CutDecimal(rowKamokuYosan.YosanGaku11, 99999999999D, -99999999999D)
        '12月
        If shtYosan(YosanColumn.YosanGaku12, row).Enabled Then shtYosan(YosanColumn.YosanGaku12, row).Value = DecimalUtil.CutDecimal(rowKamokuYosan.YosanGaku12, 99999999999D, -99999999999D)
    End Sub
#End Region

End Class
