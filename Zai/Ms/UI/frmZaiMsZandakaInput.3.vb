' Handles function keys, option and combo changes, field focus and validation, and cell edits for
' a form that enters account balances on one of two sheets, the monthly sheet or the
' consecutive-month sheet, chosen by which grid is visible. Every handler that changes form state
' is guarded by the shared isExecuting flag, so events raised by another handler's programmatic
' changes return at once instead of nesting. Enter handlers record current values (period index,
' elapsed month, active row), and the matching Validated handlers run the change logic. A
' monthly-sheet cell edit flows into the balance data class, through the logic gateway for
' recalculation, back into the active row, and finally into the header debit, credit and
' difference totals.
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway

Partial Public Class frmZaiMsZandakaInput
    Inherits Zai.Fw.UI.frmZaiFwFormBase

    ' SF2キー案内前進
    ' SF3キー案内後退

    ' 科目残高データクラス
    ' シート描画パターン (1:残高のみ 2:発生・残高(期区分毎) 3:発生・残高(経過月毎))
    ' シートデータパターン (1:残高のみ 2:発生・残高(期区分毎) 3:発生・残高(経過月毎))
    ' 期区分選択インデックス保持用(リセットキー押下時の期区分変更を防止)
    ' 経過月保持用(リセットキー押下時の経過月変更を防止)
    ' 経過月の期区分値保持用(リセットキー押下時の経過月の期区分変更を防止)
    ' 仕訳入力開始月数(発生・残高合計表を再描画する際に行末位置から逆算するために使用します。)
    ' イベント処理実行中判断
    ' サイズ変更用チェックフラグ

#Disable Warning BC40000 ' 型またはメンバーは、旧型式です
#Enable Warning BC40000 ' 型またはメンバーは、旧型式です

    ''' <summary>
    ''' 案内後退
    ''' </summary>
    Private Sub uclBaseFunction_SF3KeyDown() Handles uclBaseFunction.SF3KeyDown
        ' Pages the head-search account code guide back; SF2 and SF3 are enabled only while that
        ' control has focus, being switched on in its Enter handler and off in its Validated and
        ' GuideSelected handlers.
        Try
            ' 科目ID案内
            Me.uclAtamadashiKamokuCode.PageScroll(False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF3KeyDown時(案内後退)の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' The target sheet follows grid visibility: when dgdKamokuZandakaTsuki is visible the monthly
    ''' sheet scrolls, otherwise the consecutive-month sheet does; True pages downward.
    ''' </summary>
    Private Sub uclBaseFunction_SF6KeyDown() Handles uclBaseFunction.SF6KeyDown
        Try
            ' アクティブなシートの１ページ下へ
            If Me.dgdKamokuZandakaTsuki.Visible Then
                shtKamokuZandakaTsuki.Controller.PageScroll(True)
            Else
                shtKamokuZandakaRengetsu.Controller.PageScroll(True)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF6KeyDown時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Same sheet selection as SF6, with False paging upward.
    ''' </summary>
    Private Sub uclBaseFunction_SF7KeyDown() Handles uclBaseFunction.SF7KeyDown
        Try
            ' アクティブなシートの１ページ上へ
            If Me.dgdKamokuZandakaTsuki.Visible Then
                shtKamokuZandakaTsuki.Controller.PageScroll(False)
            Else
                shtKamokuZandakaRengetsu.Controller.PageScroll(False)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF7KeyDown時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Closes every form through the shared FormController instance rather than only this one.
    ''' </summary>
    Private Sub uclBaseFunction_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
        Try
            ' 全終了
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12:全終了実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on both checking and unchecking optInputStyle0, so the Checked value decides which
    ''' style SetInputStyle applies.
    ''' </summary>
    Private Sub optInputStyle0_CheckedChanged(sender As Object, e As EventArgs) Handles optInputStyle0.CheckedChanged

        Try
            ' Returns while another guarded handler is running, so style changes made from code do
            ' not trigger a second pass.
            If isExecuting Then Return

            isExecuting = True

            ' 入力形式を設定する
            If optInputStyle0.Checked Then
                SetInputStyle(True)
            Else
                SetInputStyle(False)
            End If

            ' カーソル移動設定を行う
            CursorIdoSettei()

            isExecuting = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("入力形式変更処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            ' Resetting the flag in Catch as well keeps a failure from leaving isExecuting True,
            ' which would make every guarded handler on the form return without doing anything.
            isExecuting = False
        End Try

    End Sub

    ''' <summary>
    ''' Runs for both checking and unchecking optInputMethod0; SetInputMethod reads the current
    ''' option state itself.
    ''' </summary>
    Private Sub optInputMethod0_CheckedChanged(sender As Object, e As EventArgs) Handles optInputMethod0.CheckedChanged

        Try
            If isExecuting Then Return

            isExecuting = True

            ' 入力方法を設定する
            SetInputMethod()

            isExecuting = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("入力方法変更処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            isExecuting = False
        End Try

    End Sub

    Private Sub cboKiKbn_Enter(sender As Object, e As EventArgs) Handles cboKiKbn.Enter

        Try
            If isExecuting Then Return

            ' The flag is set even though these steps are short, so any event they raise is
            ' ignored.
            isExecuting = True

            ' 期区分選択インデックス保持
            kiKbnSelectIndexTaihi = cboKiKbn.SelectedIndex

            ' サイズ変更用フラグ初期化
            isCheckedSagaku = False

            isExecuting = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("期区分変更実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            isExecuting = False
        End Try

    End Sub

    ''' <summary>
    ''' ChangeKikbn runs only once focus has left the combo with a validated value, not on each
    ''' selection change.
    ''' </summary>
    Private Sub cboKiKbn_Validated(sender As Object, e As EventArgs) Handles cboKiKbn.Validated

        Try
            If isExecuting Then Return

            isExecuting = True

            ' 期区分変更処理
            ChangeKikbn()

            isExecuting = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("期区分変更実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            isExecuting = False
        End Try

    End Sub


    Private Sub uclKeikaTsuki_Enter(sender As Object, e As EventArgs) Handles uclKeikaTsuki.Enter

        Try
            If isExecuting Then Return

            ' An elapsed month in error is not recorded as the saved value; this return comes
            ' before isExecuting is set, so no reset is needed.
            If uclKeikaTsuki.IsError Then Return

            isExecuting = True

            ' 経過月保持
            keikaTsukiTaihi = uclKeikaTsuki.Value
            ' 経過月の期区分値保持
            keikaTsukiKiKbnTaihi = uclKeikaTsuki.KiKbn

            ' 経過月を払出区分と同じに
            If (DirectCast(cboKiKbn.SelectedItem.Value, Integer).Equals(1)) Then
                uclKeikaTsuki.KiKbn = KiKbn.HaraidashiJigyouKi
            Else
                uclKeikaTsuki.KiKbn = KiKbn.HaraidashiHoukatsuShiyou
            End If

            ' サイズ変更用フラグ初期化
            isCheckedSagaku = False

            isExecuting = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("経過月にフォーカスが移動した時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            isExecuting = False
        End Try

    End Sub

    Private Sub uclKeikaTsuki_Validated(sender As Object, e As EventArgs) Handles uclKeikaTsuki.Validated

        Try
            If isExecuting Then Return

            isExecuting = True

            ' 経過月変更処理
            ChangeKeikaTsuki()

            isExecuting = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("経過月からフォーカスが移動した時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            isExecuting = False
        End Try

    End Sub

    Private Sub optInputTanni0_CheckedChanged(sender As Object, e As EventArgs) Handles optInputTanni0.CheckedChanged

        Try
            If isExecuting Then Return

            isExecuting = True

            ' 発生・残高変更処理
            SetInputTanni0()

            isExecuting = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("発生・残高変更処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            isExecuting = False
        End Try

    End Sub


    Private Sub uclAtamaDashiKamokuCode_Enter(sender As Object, e As EventArgs) Handles uclAtamadashiKamokuCode.Enter

        Try
            If isExecuting Then Return

            isExecuting = True

            ' SF2、SF3ファンクションキー行制御
            Me.uclBaseFunction.SF2KeyText = SF2KeyText
            Me.uclBaseFunction.SF2Enabled = True
            Me.uclBaseFunction.SF3KeyText = SF3KeyText
            Me.uclBaseFunction.SF3Enabled = True

            isExecuting = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("頭出し科目コードにフォーカスが移動した時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            isExecuting = False
        End Try

    End Sub

    Private Sub uclAtamadashiKamokuCode_Validated(sender As Object, e As EventArgs) Handles uclAtamadashiKamokuCode.Validated

        Try
            If isExecuting Then Return

            isExecuting = True

            ' SF2、SF3ファンクションキー行制御
            Me.uclBaseFunction.SF2KeyText = String.Empty
            Me.uclBaseFunction.SF2Enabled = False
            Me.uclBaseFunction.SF3KeyText = String.Empty
            Me.uclBaseFunction.SF3Enabled = False

            ' The sheet is repositioned only when the cursor-setting panel is hidden, focus has
            ' already moved to the monthly sheet, and that grid is showing.
            If Not pnlCursorIdoSettei.Visible AndAlso Me.ActiveControl.Name = shtKamokuZandakaTsuki.Name AndAlso dgdKamokuZandakaTsuki.Visible = True Then

                ' Position takes column then row. Draw patterns 1 and 3 scroll so column 4, the
                ' balance column, starts the view at row 0. Pattern 2 also makes column 2, the
                ' debit column, active at row 0, since that is where its first input goes.
                If sheetDrawPattern = 1 OrElse sheetDrawPattern = 3 Then
                    ZaiFw2GridUtility.ScrollTopLeft(shtKamokuZandakaTsuki, New GrapeCity.Win.ElTabelle.Position(4, 0))
                ElseIf sheetDrawPattern = 2 Then
                    shtKamokuZandakaTsuki.ActivePosition = New GrapeCity.Win.ElTabelle.Position(2, 0)
                    ZaiFw2GridUtility.ScrollTopLeft(shtKamokuZandakaTsuki, New GrapeCity.Win.ElTabelle.Position(2, 0))
                End If

                shtKamokuZandakaTsuki.Focus()
            End If

            ' 頭出し科目コード検索処理
            SearchAtamaDashiKamokuCode()

            isExecuting = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("頭出し科目コードにフォーカスが移動した時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            isExecuting = False
        End Try

    End Sub


    ''' <summary>
    ''' Clears SF2 and SF3 and runs the same search as Validated, but does not reposition the sheet.
    ''' </summary>
    Private Sub uclAtamaDashiKamokuCode_GuideSelected(SelectData As DataSet) Handles uclAtamadashiKamokuCode.GuideSelected

        Try
            If isExecuting Then Return

            isExecuting = True

            ' SF2、SF3ファンクションキー行制御
            Me.uclBaseFunction.SF2KeyText = String.Empty
            Me.uclBaseFunction.SF2Enabled = False
            Me.uclBaseFunction.SF3KeyText = String.Empty
            Me.uclBaseFunction.SF3Enabled = False

            ' 頭出し科目コード検索処理
            SearchAtamaDashiKamokuCode()

            isExecuting = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("勘定科目ガイドが選択された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            isExecuting = False
        End Try

    End Sub

    Private Sub optCursorIdoSettei0_CheckedChanged(sender As Object, e As EventArgs) Handles optCursorIdoSettei0.CheckedChanged

        Try
            If isExecuting Then Return

            isExecuting = True

            ' カーソル移動設定を行う
            CursorIdoSettei()

            isExecuting = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("カーソル移動設定変更実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            isExecuting = False
        End Try

    End Sub

    ''' <summary>
    ''' Not guarded by isExecuting; CloseMe handles closing.
    ''' </summary>
    Private Sub btnBaseAffirmation_Click(sender As Object, e As EventArgs) Handles btnBaseAffirmation.Click

        Try

            ' 画面を閉じる
            CloseMe()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタン実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

    ''' <summary>
    ''' Entering the sheet and entering each cell both store the active row, so
    ''' BeforeTangetsuRowIndex always holds the row the cursor was last placed on.
    ''' </summary>
    Private Sub shtKamokuZandakaTsuki_Enter(sender As Object, e As EventArgs) Handles shtKamokuZandakaTsuki.Enter

        Try

            ' 選択移動前にactiverangeを制御
            BeforeTangetsuRowIndex = shtKamokuZandakaTsuki.ActivePosition.Row

        Catch ex As Exception

            UIUtil.ShowErrorMessage("月別シートにフォーカス時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Same row tracking for the consecutive-month sheet, stored in BeforeRengetsuRowIndex.
    ''' </summary>
    Private Sub shtKamokuZandakaRengetsu_Enter(sender As Object, e As EventArgs) Handles shtKamokuZandakaRengetsu.Enter

        Try

            ' 選択移動前にactiverangeを制御
            BeforeRengetsuRowIndex = shtKamokuZandakaRengetsu.ActivePosition.Row

        Catch ex As Exception

            UIUtil.ShowErrorMessage("連月シートにフォーカス時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    Private Sub shtKamokuZandakaTsuki_EnteredCell(sender As Object, e As EventArgs) Handles shtKamokuZandakaTsuki.EnteredCell

        Try

            ' 選択移動前にactiverangeを制御
            BeforeTangetsuRowIndex = shtKamokuZandakaTsuki.ActivePosition.Row

        Catch ex As Exception

            UIUtil.ShowErrorMessage("月別シートのセルフォーカス後の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    Private Sub shtKamokuZandakaRengetsu_EnteredCell(sender As Object, e As EventArgs) Handles shtKamokuZandakaRengetsu.EnteredCell

        Try

            ' 選択移動前にactiverangeを制御
            BeforeRengetsuRowIndex = shtKamokuZandakaRengetsu.ActivePosition.Row

        Catch ex As Exception

            UIUtil.ShowErrorMessage("連月シートのセルフォーカス後の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' The sheet row index is used directly as the row index into C_ZaiKamokuZandaka, so sheet rows
    ''' and data rows must stay in the same order. Column 2 is the debit amount, column 3 the credit
    ''' amount and column 4 the balance.
    ''' </summary>
    Private Sub shtKamokuZandakaTsuki_ValueChanged(sender As Object, e As ValueChangedEventArgs) Handles shtKamokuZandakaTsuki.ValueChanged

        Try
            ' Writes back into the sheet further down raise ValueChanged again; this guard makes
            ' those nested calls return.
            If isExecuting Then Return

            isExecuting = True

            Dim activeRow As Integer = e.Range.Position.Row
            Dim kamokuNaibuID As Integer = Me.cKamokuZandakaData.C_ZaiKamokuZandaka(activeRow).KamokuNaibuID
            Dim hojoNaibuID As Object = Me.cKamokuZandakaData.C_ZaiKamokuZandaka(activeRow)("HojoNaibuID")

            ' 変更された内容でデータクラスの対象データを更新
            Dim tsukisuVisibleFirstCell As Integer

            ' tsukisuVisibleFirstCell is the month suffix of the data columns being edited. Data
            ' pattern 1 uses 0 and writes only KishuZandaka. Pattern 2 uses
            ' shiwakeInputKaishiTsukisu minus one, so a start count of 4 targets
            ' KarikataHasseiGaku3, KashikataHasseiGaku3 and Zandaka3. Pattern 3 uses the month
            ' count that GetTsukisu returns for the elapsed month.
            If (sheetDataPattern = 1) Then
                ' 残高項目のみの場合
                tsukisuVisibleFirstCell = 0
                With Me.cKamokuZandakaData.C_ZaiKamokuZandaka(activeRow)
                    .Item("KishuZandaka") = shtKamokuZandakaTsuki.GetDBValue(New Position(4, activeRow))
                End With
            ElseIf (sheetDataPattern = 2 OrElse sheetDataPattern = 3) Then
                If (sheetDataPattern = 2) Then
                    ' 発生・残高項目(期区分毎)のみの場合
                    tsukisuVisibleFirstCell = Me.shiwakeInputKaishiTsukisu - 1
                ElseIf (sheetDataPattern = 3) Then
                    ' 発生・残高項目(経過月毎)のみの場合
                    tsukisuVisibleFirstCell = GetTsukisu(uclKeikaTsuki.Value)
                End If
                With Me.cKamokuZandakaData.C_ZaiKamokuZandaka(activeRow)
                    .Item("KarikataHasseiGaku" & tsukisuVisibleFirstCell) = shtKamokuZandakaTsuki.GetDBValue(New Position(2, activeRow))
                    .Item("KashikataHasseiGaku" & tsukisuVisibleFirstCell) = shtKamokuZandakaTsuki.GetDBValue(New Position(3, activeRow))
                    .Item("Zandaka" & tsukisuVisibleFirstCell) = shtKamokuZandakaTsuki.GetDBValue(New Position(4, activeRow))
                    ' The same entered values are also stored in the KessanNashi columns for that
                    ' month, so both column sets hold the figures just typed.
                    .Item(String.Format("KarikataHasseiGaku{0}KessanNashi", tsukisuVisibleFirstCell)) = shtKamokuZandakaTsuki.GetDBValue(New Position(2, activeRow))
                    .Item(String.Format("KashikataHasseiGaku{0}KessanNashi", tsukisuVisibleFirstCell)) = shtKamokuZandakaTsuki.GetDBValue(New Position(3, activeRow))
                    .Item(String.Format("Zandaka{0}KessanNashi", tsukisuVisibleFirstCell)) = shtKamokuZandakaTsuki.GetDBValue(New Position(4, activeRow))
                End With
            End If

            ' The recalculation is chosen by sheetDrawPattern, not sheetDataPattern. Draw pattern
            ' 1 derives amounts from the balance, pattern 2 derives the balance from the amounts
            ' (last argument 0), and pattern 3 skips recalculation, leaving the entered values as
            ' they are. The returned data replaces cKamokuZandakaData, so the reads below see the
            ' recalculated row.
            Dim logicGW = New ZaiMsZandakaKeiLogicGW

            If (sheetDrawPattern = 1) Then
                Me.cKamokuZandakaData = logicGW.ZandakaToHasseiCalc(Me.UserContext, Me.cKamokuZandakaData, kamokuNaibuID, hojoNaibuID, tsukisuVisibleFirstCell)
            ElseIf (sheetDrawPattern = 2) Then
                Me.cKamokuZandakaData = logicGW.HasseiToZandakaCalc(Me.UserContext, Me.cKamokuZandakaData, kamokuNaibuID, hojoNaibuID, tsukisuVisibleFirstCell, 0)
            End If

            ' 画面更新停止
            shtKamokuZandakaTsuki.Redraw = False

            ' 再表示(アクティブ行の更新)
            If (sheetDataPattern = 1) Then
                ' 残高項目のみの場合
                With Me.cKamokuZandakaData.C_ZaiKamokuZandaka(activeRow)
                    ' Writes the recalculated value back into the edited cell; the last argument
                    ' is the message used if the value overflows the cell.
                    shtKamokuZandakaTsuki.SetDBValue(New Position(4, activeRow), .KishuZandaka, False, False, "オーバーフローが発生しました。")
                End With
            ElseIf (sheetDataPattern = 2) Then
                ' 発生・残高項目(期区分毎)の場合
                With Me.cKamokuZandakaData.C_ZaiKamokuZandaka(activeRow)
                    ' Patterns 2 and 3 rewrite the same three cells from the same month-suffixed
                    ' columns; they differ only in how the suffix was chosen above.
                    shtKamokuZandakaTsuki.SetDBValue(New Position(2, activeRow), .Item("KarikataHasseiGaku" & tsukisuVisibleFirstCell), False, False, "オーバーフローが発生しました。")
                    shtKamokuZandakaTsuki.SetDBValue(New Position(3, activeRow), .Item("KashikataHasseiGaku" & tsukisuVisibleFirstCell), False, False, "オーバーフローが発生しました。")
                    shtKamokuZandakaTsuki.SetDBValue(New Position(4, activeRow), .Item("Zandaka" & tsukisuVisibleFirstCell), False, False, "オーバーフローが発生しました。")
                End With
            ElseIf (sheetDataPattern = 3) Then
                ' 発生・残高項目(経過月毎)のみの場合
                With Me.cKamokuZandakaData.C_ZaiKamokuZandaka(activeRow)
                    shtKamokuZandakaTsuki.SetDBValue(New Position(2, activeRow), .Item("KarikataHasseiGaku" & tsukisuVisibleFirstCell), False, False, "オーバーフローが発生しました。")
                    shtKamokuZandakaTsuki.SetDBValue(New Position(3, activeRow), .Item("KashikataHasseiGaku" & tsukisuVisibleFirstCell), False, False, "オーバーフローが発生しました。")
                    shtKamokuZandakaTsuki.SetDBValue(New Position(4, activeRow), .Item("Zandaka" & tsukisuVisibleFirstCell), False, False, "オーバーフローが発生しました。")
                End With
            End If

            ' 借方貸方合計を求める
            Dim result As Data.ZaiMsZandakaKariKashiSumData()
            ' A one-element array holding the edited month's suffix, so result(0) holds the debit
            ' and credit sums for that month only.
            Dim tsukisu(0) As Integer
            tsukisu(0) = tsukisuVisibleFirstCell
            result = logicGW.KariKashiGokeiCalc(Me.UserContext, Me.cKamokuZandakaData, tsukisu)

            ' ヘッダの借方貸方合計を更新
            txtKarikataTotalGaku.Value = DecimalUtil.CutDecimal(result(0).KarikataZandakaGakuSum, 9999999999999D, -9999999999999D)
            txtKashikataTotalGaku.Value = DecimalUtil.CutDecimal(result(0).KashikataZandakaGakuSum, 9999999999999D, -9999999999999D)

            ' 差額更新
            txtSagaku.Value = DecimalUtil.CutDecimal(result(0).KarikataZandakaGakuSum - result(0).KashikataZandakaGakuSum, 9999999999999D, -9999999999999D)

            shtKamokuZandakaTsuki.Redraw = True
            isExecuting = False

        Catch ex As Exception
            shtKamokuZandakaTsuki.Redraw = True
            UIUtil.ShowErrorMessage("月別シートのセルデータ変更処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            isExecuting = False
        End Try

    End Sub

End Class
