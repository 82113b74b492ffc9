' Keyboard, mouse-wheel, scroll and guide-close handling for the mapping grid dgdKamokuMapping,
' plus the form's Tab and window-close overrides. Enter or Tab in a code cell first settles any
' open lookup guide and refreshes the matching name cell, then moves the cursor with KeyAction or
' leaves the grid at its first or last cell. Each GuideClose handler writes the chosen code back
' into the active cell, fills the name or row data and steps to the next cell. KeyPress limits
' what may be typed into the cells keyed Key4_3 to Key7_3, and the drop-down list DropDownListFrom
' is driven by the arrow keys and hidden on scroll.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports System.Collections.ObjectModel
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI

Partial Public Class frmZaiFtMappingBankFileInput
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    '2020/05/28 仕様No.1-97 UPD START
    '2020/05/28 仕様No.1-97 UPD END

#Region "スプレッドキー入力制御"

    ''' <summary>
    ''' 画面でキーを押下した時の処理を行います。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgdKamokuMapping_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgdKamokuMapping.KeyDown
        ' Every handler here wraps its body in Try and reports through ShowErrorMessage, so an
        ' exception in an event shows a message instead of escaping the grid event.
        Try
            '表示ポジションをセットします。
            Dim tmpPos = dgdKamokuMapping.ActivePosition
            '各列のポジションを取得します。
            Dim tmpPosKamokuCode As CellPosition = GetIndex(CellName.KamokuCode)
            Dim tmpPosHojoCode As CellPosition = GetIndex(CellName.HojoCode)
            Dim tmpPosBumonCode As CellPosition = GetIndex(CellName.BumonCode)
            Dim tmpPosKazei As CellPosition = GetIndex(CellName.KazeiKbn)
            Dim tmpPosKeiyakuKbn As CellPosition = GetIndex(CellName.SeikyuKbn)
            Dim tmpPosTekiyo As CellPosition = GetIndex(CellName.Summary)
            Dim tmpPosSumoryCredit As CellPosition = GetIndex(CellName.CreditSummary)
            Dim tmpPosRiyoStoreName As CellPosition = GetIndex(CellName.RiyoStoreName)
            Dim tmpPosTekiyoHosoku As CellPosition = GetIndex(CellName.Tekiyo)

            ' Enter and Tab share one branch: per-cell work comes first, then the common cursor
            ' movement that starts at the Shift check.
            Select Case e.KeyCode
                Case Keys.Enter, Keys.Tab

                    ' With the account guide open, Shift closes it without taking its selection,
                    ' while plain Enter or Tab takes the selection through DeleteGuideAndSetData;
                    ' either way the name is then refreshed from the cell text, so the name always
                    ' follows whatever code the cell holds.
                    If tmpPos.Column = tmpPosKamokuCode.Column AndAlso _
                        tmpPos.Row = tmpPosKamokuCode.Row Then

                        '勘定科目ガイド表示中かを確認(コード)
                        If guiKamoku.IsShowGuide = True Then
                            'ガイド表示中なら削除して値をセット
                            If (e.Shift) Then
                                guiKamoku.DeleteGuide()
                            Else
                                '勘定科目
                                DeleteGuideAndSetData(guiKamoku, tmpPos.MRow, CellName.KamokuCode, CellName.KamokuName)
                            End If

                            Me.dgdKamokuMapping.ActiveCell.ImeMode = ImeMode.Disable
                            '勘定科目コード 2012/01/19 変更 start
                            Dim SetCode As Integer = guiKamoku.GetKamokuNaibuID(NullReplace.NInt(dgdKamokuMapping.ActiveCell.Text))
                            ' The code text goes through NInt, then GetKamokuNaibuID gives the ID
                            ' that GetSelectRow turns into the row data SetKamoku writes into
                            ' record tmpPos.MRow.
                            SetKamoku(tmpPos.MRow, guiKamoku.GetSelectRow(SetCode))

                        End If


                    ElseIf tmpPos.Column = tmpPosHojoCode.Column AndAlso _
                        tmpPos.Row = tmpPosHojoCode.Row Then

                        '補助科目ガイド表示中かを確認(コード)
                        If guiHojo.IsShowGuide = True Then
                            'ガイド表示中なら削除して値をセット
                            If (e.Shift) Then
                                guiHojo.DeleteGuide()
                            Else
                                '補助科目
                                DeleteGuideAndSetData(guiHojo)
                            End If

                            Me.dgdKamokuMapping.ActiveCell.ImeMode = ImeMode.Disable
                            '補助科目コード 2012/01/19 変更 start
                            Dim SetCode As Integer = GetHojoNaibuID(NullReplace.NStr(dgdKamokuMapping.ActiveCell.Text))
                            ' The sub-account code is looked up as text through GetHojoNaibuID,
                            ' unlike the account code, which is converted to an integer first.
                            GetMCell(CellName.HojoName, tmpPos.MRow).Text = guiHojo.GetHojoName(SetCode)

                        End If


                    ElseIf tmpPos.Column = tmpPosBumonCode.Column AndAlso _
                        tmpPos.Row = tmpPosBumonCode.Row Then

                        '部門ガイド表示中かを確認(コード)
                        If guiBumon.IsShowGuide = True Then
                            'ガイド表示中なら削除して値をセット
                            If (e.Shift) Then
                                guiBumon.DeleteGuide()
                            Else
                                '部門
                                DeleteGuideAndSetData(guiBumon)
                            End If

                            Me.dgdKamokuMapping.ActiveCell.ImeMode = ImeMode.Disable
                            '2012/03/05 部門コード1から8桁に変更 start
                            Dim cd As Integer = guiBumon.GetBumonNaibuID(NullReplace.NStr(dgdKamokuMapping.ActiveCell.Text))
                            ' The department code is likewise passed as text to GetBumonNaibuID,
                            ' and the ID found there gives the name written into the BumonName
                            ' cell of the same record.
                            GetMCell(CellName.BumonName, tmpPos.MRow).Text = guiBumon.GetBumonName(cd)
                        End If

                    ElseIf tmpPos.Column = tmpPosKazei.Column AndAlso _
                     tmpPos.Row = tmpPosKazei.Row Then


                        ' For the tax cell the DataSet returned by guiKazei.DeleteGuide decides
                        ' everything: Nothing leaves the cell untouched, otherwise the Code of its
                        ' first row is written and SetKazeikbn fills the record from GetKazeiRow.
                        Dim dsData As DataSet = guiKazei.DeleteGuide()

                        If dsData IsNot Nothing Then

                            DeleteGuideAndSetData(guiKazei)
                            Me.dgdKamokuMapping.ActiveCell.Text = NullReplace.NStr(dsData.Tables(0).Rows(0)("Code"))

                            ' CInt throws on text that is not a number; that exception ends in the
                            ' Catch below.
                            SetKazeikbn(dgdKamokuMapping.ActiveMRowIndex, GetKazeiRow(CInt(dgdKamokuMapping.ActiveCell.Text)))
                        End If


                    ElseIf tmpPos.Column = tmpPosKeiyakuKbn.Column AndAlso _
                       tmpPos.Row = tmpPosKeiyakuKbn.Row Then

                        ' The SeikyuKbn cell value is matched by string comparison against each
                        ' Code in seikyuKbnData; when nothing matches, a new ZaiFwSeikyuKbnData
                        ' stands in and its ControlKbn decides the branch.
                        Dim rowIndex As Integer = dgdKamokuMapping.ActiveMRowIndex

                        Dim keiyakuKbnColInfo = seikyuKbnData.FirstOrDefault(Function(o) CStr(o.Code) = CStr(GetMCell(CellName.SeikyuKbn, rowIndex).Value))
                        Dim keiyakuKbnCol = If(keiyakuKbnColInfo Is Nothing, New ZaiFwSeikyuKbnData, keiyakuKbnColInfo)

                        ' ControlKbn "1" enables the cell keyed Key8_3 and sets it to the combo
                        ' item whose name matches the Tokurei cell text; any other value disables
                        ' that cell and clears it.
                        If keiyakuKbnCol.ControlKbn = "1" Then

                            dgdKamokuMapping(rowIndex, "Key8_3").Enabled = True

                            Dim comboEditor As SuperiorComboEditor = CType(dgdKamokuMapping(rowIndex, "Key8_3").Editor, SuperiorComboEditor)
                            dgdKamokuMapping(rowIndex, "Key8_3").Value = comboEditor.FindString(GetMCell(CellName.Tokurei, rowIndex).Text, TargetMember.Name)

                        Else
                            dgdKamokuMapping(rowIndex, "Key8_3").Enabled = False
                            dgdKamokuMapping(rowIndex, "Key8_3").Value = String.Empty
                        End If

                    ElseIf tmpPos.Column = tmpPosTekiyo.Column AndAlso _
                           tmpPos.Row = tmpPosTekiyo.Row OrElse _
                           tmpPos.Column = tmpPosTekiyoHosoku.Column AndAlso _
                           tmpPos.Row = tmpPosTekiyoHosoku.Row OrElse _
                       tmpPos.Column = tmpPosSumoryCredit.Column AndAlso _
                       tmpPos.Row = tmpPosSumoryCredit.Row OrElse _
                       tmpPos.Column = tmpPosRiyoStoreName.Column AndAlso _
                           tmpPos.Row = tmpPosRiyoStoreName.Row Then

                        ' Ctrl+Enter in the four text cells returns at once, leaving e.Handled
                        ' unset and the cursor where it is.
                        If e.KeyCode = Keys.Enter AndAlso e.Control Then
                            '何もなし
                            Exit Sub

                        Else
                            'コンボドロップダウン中なら閉じる
                            If dgdKamokuMapping.Controller.IsComboDropDown Then
                                dgdKamokuMapping.KeyAction(MKeyAction.ComboDropDown)
                                e.Handled = True
                                Exit Sub
                            End If
                        End If

                    End If


                    ' Shift goes backwards; the first cell of record 0 is RiyoStoreName when
                    ' IsCredit is set and Summary otherwise, and from that cell focus leaves the
                    ' grid to the previous control.
                    If e.Shift Then
                        If tmpPos.Equals(If(IsCredit, GetMPosition(CellName.RiyoStoreName, 0), GetMPosition(CellName.Summary, 0))) Then


                            Me.SelectNextControl(dgdKamokuMapping, False, True, True, True)

                        Else
                            dgdKamokuMapping.KeyAction(MKeyAction.PrevCell)
                        End If
                    Else
                        ' Going forward, the last cell depends on the active record's SeikyuKbn:
                        ' ControlKbn "1" makes Tokurei last, anything else makes TekiyoConditions
                        ' last; for example, with MaxMRows 5 the check is against record index 4.
                        Dim rowIndex As Integer = dgdKamokuMapping.ActiveMRowIndex
                        Dim keiyakuKbnColInfo = seikyuKbnData.FirstOrDefault(Function(o) CStr(o.Code) = CStr(GetMCell(CellName.SeikyuKbn, rowIndex).Value))
                        Dim keiyakuKbnCol = If(keiyakuKbnColInfo Is Nothing, New ZaiFwSeikyuKbnData, keiyakuKbnColInfo)
                        If keiyakuKbnCol.ControlKbn <> "1" Then
                            If tmpPos.Equals(GetMPosition(CellName.TekiyoConditions, dgdKamokuMapping.MaxMRows - 1)) Then
                                ' Passing False for the fourth argument keeps SelectNextControl
                                ' from wrapping into nested controls; True for the others moves
                                ' forward among tab stops and wraps.
                                Me.SelectNextControl(dgdKamokuMapping, True, True, True, True)
                            Else
                                dgdKamokuMapping.KeyAction(MKeyAction.NextCell)
                            End If
                        Else
                            If tmpPos.Equals(GetMPosition(CellName.Tokurei, dgdKamokuMapping.MaxMRows - 1)) Then
                                Me.SelectNextControl(dgdKamokuMapping, True, True, True, True)
                            Else
                                dgdKamokuMapping.KeyAction(MKeyAction.NextCell)
                            End If
                        End If
                    End If
                    ' Marking the key handled stops the grid's own Enter or Tab movement from
                    ' running after the KeyAction above.
                    e.Handled = True

                Case Keys.F4
                    ' ModifierKeys equal to Keys.Shift means Shift alone, so Shift+F4 goes on to
                    ' default handling while F4 with no modifier or other modifiers is consumed.
                    If Control.ModifierKeys = Keys.Shift Then
                        Exit Sub
                    End If
                    e.Handled = True

                Case Keys.Down
                    ' Alt+Down opens the guide through GuideControl; a plain Down moves the
                    ' selection in the open drop-down list.
                    If Control.ModifierKeys = Keys.Alt Then
                        GuideControl()
                        e.Handled = True
                        Exit Sub
                    End If
                    '開いたAddBodyItemPersionのリストボックスから項目を選択します。
                    Me.DropDownListboxKeysDown()
                    e.Handled = True

                Case Keys.Up
                    ' Alt+Up also opens the guide; a plain Up moves the list selection upwards.
                    If Control.ModifierKeys = Keys.Alt Then
                        GuideControl()
                        e.Handled = True
                        Exit Sub
                    End If

                    '開いたAddBodyItemPersionのリストボックスから項目を選択します。
                    DropDownListboxKeysUp()
                    e.Handled = True

                ' ProcessKey arrives while the IME is composing; in the account code cell the IME
                ' mode is switched to half-width katakana unless it is already that or Off.
                Case Keys.ProcessKey
                    If tmpPos.Column = tmpPosKamokuCode.Column AndAlso _
                        tmpPos.Row = tmpPosKamokuCode.Row AndAlso _
                        Me.dgdKamokuMapping.ActiveCell.ImeMode <> ImeMode.KatakanaHalf AndAlso Me.dgdKamokuMapping.ActiveCell.ImeMode <> ImeMode.Off Then

                        Me.dgdKamokuMapping.ActiveCell.ImeMode = ImeMode.KatakanaHalf
                    End If
            End Select

        Catch ex As Exception
            ShowErrorMessage("画面でキーを押下した時に例外が発生しました。", ex)
        End Try

    End Sub

    ''' <summary>
    ''' dgdKamokuMappingのKeyPressイベント
    ''' </summary>
    ''' <param name="sender">senderオブジェクト</param>
    ''' <param name="e">KeyPressEventArgsオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub dgdKamokuMapping_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dgdKamokuMapping.KeyPress
        Try

            ' Nothing is filtered in design mode or once the form reports IsClosed.
            If Me.DesignMode OrElse IsClosed Then Exit Sub

            Select Case dgdKamokuMapping.ActiveCellKey
                ' In Key4_3 only digits that are keys of inputKbnList are accepted; an accepted
                ' digit selects the matching list item and selects all cell text, other printable
                ' characters are swallowed, and control characters such as Backspace pass through.
                Case "Key4_3"
                    If Char.IsDigit(e.KeyChar) Then

                        If inputKbnList.ContainsKey(e.KeyChar) = False Then
                            e.Handled = True
                            Exit Sub
                        End If

                        DropDownListboxSelect(e.KeyChar.ToString)
                        SetActiveCellAllSelect()
                        Exit Sub
                    Else
                        If Char.IsControl(e.KeyChar) = False Then
                            e.Handled = True
                            Exit Sub
                        End If
                    End If
                '2020/05/28 仕様No.1-97 UPD END
                Case "Key5_3"
                    ' In Key5_3 a digit is accepted only when GetZeiritsuKbn maps it to a rate
                    ' whose GetZeiritsuName is not empty; the rest follows the Key4_3 rules.
                    If Char.IsDigit(e.KeyChar) Then

                        If GetZeiritsuName(GetZeiritsuKbn(e.KeyChar)) Is String.Empty Then
                            e.Handled = True
                            Exit Sub
                        End If

                        DropDownListboxSelect(e.KeyChar.ToString)
                        SetActiveCellAllSelect()
                        Exit Sub

                    Else
                        If Char.IsControl(e.KeyChar) = False Then
                            e.Handled = True
                            Exit Sub
                        End If
                    End If
                Case "Key6_3"
                    ' Key6_3 and Key7_3 take digits and control characters only; everything else
                    ' is swallowed.
                    If Char.IsDigit(e.KeyChar) = False AndAlso Char.IsControl(e.KeyChar) = False Then
                        e.Handled = True
                    End If
                Case "Key7_3"
                    If Char.IsDigit(e.KeyChar) = False AndAlso Char.IsControl(e.KeyChar) = False Then
                        e.Handled = True
                    End If
            End Select

        Catch ex As Exception
            ShowErrorMessage("セルのキー入力時の処理で例外が発生しました。", ex)
        End Try

    End Sub

    ''' <summary>
    ''' シートのスクロール時に行う処理を定義します
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgdKamokuMapping_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgdKamokuMapping.Scroll
        Try

            'リストボックス項目を非表示にする
            If DropDownListFrom.Visible = True Then
                ' The drop-down list is hidden whenever the sheet scrolls.
                DropDownListFrom.Visible = False
            End If

        Catch ex As Exception
            ShowErrorMessage("シートスクロール時の処理で例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' TABキーを押した際の処理
    ''' </summary>
    ''' <param name="keyData">KeyDataプロパティ</param>
    ''' <returns>なし</returns>
    ''' <remarks></remarks>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean

        ' KEEP is always True, so the test reduces to cboInOutKbn being active and the key being
        ' exactly Tab; Shift+Tab carries the Shift flag and falls through to the base class.
        Const KEEP As Boolean = True

        If KEEP = (Object.ReferenceEquals(Me.ActiveControl, cboInOutKbn)) AndAlso (keyData = Keys.Tab) Then

            ' Tab from cboInOutKbn enters the grid at GetNextPosition(0); returning True stops the
            ' form's own Tab order from moving focus again.
            dgdKamokuMapping.ActivePosition = GetNextPosition(0)
            dgdKamokuMapping.Select()

            Return True
        Else
            Return MyBase.ProcessDialogKey(keyData)

        End If
    End Function

    ''' <summary>
    ''' 勘定科目ガイド終了時に行う処理を定義します。
    ''' </summary>
    ''' <param name="selectData">選択データのDataSet</param>
    ''' <param name="isOKClose">OKで終了する場合、True</param>
    ''' <remarks></remarks>
    Private Sub guiKamoku_GuideClose(ByVal selectData As System.Data.DataSet, ByVal isOKClose As Boolean) Handles guiKamoku.GuideClose
        Try

            ' Focus goes back to the grid before ActiveCell is written, and the IME is switched
            ' off whether the guide closed with OK or was cancelled.
            dgdKamokuMapping.Focus()
            dgdKamokuMapping.ActiveCell.ImeMode = ImeMode.Disable
            If isOKClose Then
                '勘定科目コード 2012/01/19 変更 start
                Dim cd As Integer = NullReplace.NInt(selectData.Tables(0).Rows(0)(0))
                dgdKamokuMapping.ActiveCell.Text = CStr(cd)
                SetKamoku(dgdKamokuMapping.ActiveMRowIndex, guiKamoku.GetSelectRow(guiKamoku.GetKamokuNaibuID(cd)))
                dgdKamokuMapping.KeyAction(MKeyAction.NextCell)

            End If
            ' The function-key guide text is cleared on both OK and cancel.
            SetFunctionGuide("")

        Catch ex As Exception
            ShowErrorMessage("勘定科目ガイド終了時に行う処理でエラーが発生しました", ex)
        End Try
    End Sub

    ''' <summary>
    ''' ガイド終了時に補助科目への値セットを定義します。
    ''' </summary>
    ''' <param name="SelectData">選択データのDataSet</param>
    ''' <param name="IsOKClose">OKで終了する場合、True</param>
    Private Sub guiHojo_GuideClose(ByVal SelectData As System.Data.DataSet, ByVal IsOKClose As Boolean) Handles guiHojo.GuideClose
        Try

            dgdKamokuMapping.Focus()
            dgdKamokuMapping.ActiveCell.ImeMode = ImeMode.Disable
            If IsOKClose Then

                'ガイドデータを表示
                dgdKamokuMapping.ActiveCell.Text = NullReplace.NStr(SelectData.Tables(0).Rows(0)(0))
                GetMCell(CellName.HojoName, dgdKamokuMapping.ActiveMRowIndex).Text = NullReplace.NStr(SelectData.Tables(0).Rows(0)(1))

                dgdKamokuMapping.KeyAction(MKeyAction.NextCell)
            End If
            SetFunctionGuide("")

        Catch ex As Exception
            ShowErrorMessage("補助科目ガイド終了時に行う処理でエラーが発生しました", ex)
        End Try

    End Sub

    ''' <summary>
    ''' ガイド終了時に部門コードへの値セットを定義します。
    ''' </summary>
    ''' <param name="SelectData">選択データのDataSet</param>
    ''' <param name="IsOKClose">OKで終了する場合、True</param>
    ''' <remarks></remarks>
    Private Sub guiBumon_GuideClose(ByVal SelectData As System.Data.DataSet, ByVal IsOKClose As Boolean) Handles guiBumon.GuideClose

        Try

            dgdKamokuMapping.Focus()
            dgdKamokuMapping.ActiveCell.ImeMode = ImeMode.Disable
            If IsOKClose Then
                ' As with sub-accounts, the department code and name come straight from columns 0
                ' and 1 of the first selected row.
                dgdKamokuMapping.ActiveCell.Text = NullReplace.NStr(SelectData.Tables(0).Rows(0)(0))
                GetMCell(CellName.BumonName, dgdKamokuMapping.ActiveMRowIndex).Text = NullReplace.NStr(SelectData.Tables(0).Rows(0)(1))

                dgdKamokuMapping.KeyAction(MKeyAction.NextCell)
            End If
            SetFunctionGuide("")

        Catch ex As Exception
            ShowErrorMessage("部門ガイド終了時に行う処理でエラーが発生しました", ex)
        End Try
    End Sub

    ''' <summary>
    ''' ガイド終了時に課税区分への値セットを定義します。
    ''' </summary>
    ''' <param name="SelectData">選択データのDataSet</param>
    ''' <param name="IsOKClose">OKで終了する場合、True</param>
    ''' <remarks></remarks>
    Private Sub guiKazei_GuideClose(ByVal SelectData As System.Data.DataSet, ByVal IsOKClose As Boolean) Handles guiKazei.GuideClose

        Try

            ' Unlike the other guide handlers, this one neither refocuses the grid nor changes the
            ' IME mode; on OK it writes Code into the cell's Value and fills the record through
            ' SetKazeikbn.
            If IsOKClose Then
                dgdKamokuMapping.ActiveCell.Value = NullReplace.NStr(SelectData.Tables(0).Rows(0)("Code"))

                SetKazeikbn(dgdKamokuMapping.ActiveMRowIndex, GetKazeiRow(NullReplace.NInt(SelectData.Tables(0).Rows(0)("Code"))))

                dgdKamokuMapping.KeyAction(MKeyAction.NextCell)
            End If

            SetFunctionGuide("")
        Catch ex As Exception
            ShowErrorMessage("課税ガイド終了時に行う処理でエラーが発生しました", ex)
        End Try
    End Sub

    ''' <summary>
    ''' マウスホイールをした際に行う処理を定義します
    ''' </summary>
    ''' <param name="sender">コントロール</param>
    ''' <param name="e">イベント引数</param>
    Private Sub dgdKamokuMapping_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgdKamokuMapping.MouseWheel
        Try

            Dim tmpPos = dgdKamokuMapping.ActivePosition
            Dim tmpPosSumory As CellPosition = GetIndex(CellName.SummaryConditions)
            Dim tmpPosSumoryCredit As CellPosition = GetIndex(CellName.CreditSummaryConditions)
            Dim tmpPosRiyoStoreName As CellPosition = GetIndex(CellName.RiyoStoreConditions)
            Dim tmpPosTekiyoJoken As CellPosition = GetIndex(CellName.TekiyoConditions)

            ' The sheet scrolls by e.Delta only when the active cell is none of the four
            ' conditions cells; in those cells this handler does nothing.
            If (tmpPos.Column <> tmpPosSumory.Column OrElse _
               tmpPos.Row <> tmpPosSumory.Row) AndAlso _
               (tmpPos.Column <> tmpPosTekiyoJoken.Column OrElse _
            tmpPos.Row <> tmpPosTekiyoJoken.Row) AndAlso _
               (tmpPos.Column <> tmpPosSumoryCredit.Column OrElse _
            tmpPos.Row <> tmpPosSumoryCredit.Row) AndAlso _
            (tmpPos.Column <> tmpPosRiyoStoreName.Column OrElse _
            tmpPos.Row <> tmpPosRiyoStoreName.Row) Then
                UIUtil.MouseWheelScroll(sender, e.Delta)
            End If

        Catch ex As Exception
            ShowErrorMessage("マウスホイールのスクロール処理でエラーが発生しました", ex)
        End Try
    End Sub

    Private Sub btnBaseAffirmation_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBaseAffirmation.Click

        Try
            ' When uclAccountKamokuHojo has focus its own Validate must pass first; then
            ' ErrorCheck must pass, and only after both does focus return to that control.
            If Me.ActiveControl Is uclAccountKamokuHojo Then
                If Not uclAccountKamokuHojo.Validate Then
                    Exit Sub
                End If
            End If

            '入力チェック
            If Not ErrorCheck() Then
                Exit Sub
            End If

            Me.uclAccountKamokuHojo.Focus()
            Me.ActiveControl = Me.uclAccountKamokuHojo

        Catch ex As Exception
            ShowErrorMessage("確認ボタンを押下した時に例外が発生しました。", ex)
        End Try

    End Sub

#End Region

#Region " API定義 "

    ''' <summary>
    ''' 画面のクローズ操作を行った時にバリデーションチェックをさせないようにします()
    ''' </summary>
    ''' <param name="m"></param>
    ''' <remarks></remarks>
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        ' A system-menu close request (WM_SYSCOMMAND with SC_CLOSE) disables AutoValidate so focus
        ' leaving a control while closing runs no validation; every message is still passed to the
        ' base WndProc.
        If m.Msg = WM_SYSCOMMAND Then
            If m.WParam.ToInt32 = SC_CLOSE Then
                Me.AutoValidate = Windows.Forms.AutoValidate.Disable
            End If
        End If
        MyBase.WndProc(m)
    End Sub

#End Region

#Region "Jalnorex-ID資格情報をチェックする"
    ''' <summary>
    ''' GetLogin is called with UserContext; the function returns True for any ReturnCode other than
    ''' "00" and False for "00".
    ''' </summary>
    Private Function CheckJalnorexID() As Boolean
        Dim ret As ZaiFwFintechResultModel = fintechUILogic.GetLogin(UserContext)

        If ret.ReturnCode <> "00" Then
            Return True
        Else
            Return False
        End If

    End Function
#End Region

End Class
