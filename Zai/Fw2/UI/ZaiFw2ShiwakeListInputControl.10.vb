' Handles keyboard-driven input for the journal-entry grid dgdShiwakeDenpyo. F4 reads the active
' cell's key and either toggles the shared drop-down list (DropDownListbox inside
' DropDownListFrom), opens a lookup guide anchored at the active cell, or opens the pop-up
' calculator objCalculator. The calculator handlers track Enter presses in calculatorEnterCount
' and write the rounded result back into the active cell before closing. Parent-form events
' reposition or close these pop-ups, and clearing the journal data closes every guide and the
' list. SetAllValue re-applies row values across the whole grid with repainting suspended.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.DateUtil
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

Partial Public Class ZaiFw2ShiwakeListInputControl
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwUserControlBase

    '日付操作用のデータ

#Region "グリッドのキー操作"
    ''' <summary>
    ''' Dispatches on dgdShiwakeDenpyo.ActiveCellKey; a key that matches no Case does nothing, and
    ''' the error message marks this as the F4 handler.
    ''' </summary>
    Private Sub F4_KeyDown()
        Try

            ' Key presses are ignored unless this control is the parent form's active control, so
            ' F4 pressed elsewhere on the form never opens these pop-ups.
            If ParentForm.ActiveControl IsNot Me Then
                Return
            End If

            Dim kensaku As String = dgdShiwakeDenpyo.ActiveCellKey

            Select Case kensaku
                ' For the era, list-based and request-type cells, F4 toggles: if the drop-down is
                ' already open it is hidden and the method returns without rebuilding the list.
                Case "DenpyoEra"
                    '元号

                    'ドロップダウンの表示中はドロップダウン部品を閉じる
                    If DropDownListFrom.Visible = True Then
                        DropDownListFrom.Visible = False
                        Exit Sub
                    End If

                    DropDownListbox.Items.Clear()
                    Dim selectItemValue As String = String.Empty
                    ' Each era is listed as "number:name". A numeric cell text is matched against
                    ' EraNumber and any other text against the era Symbol, so "5" matches the era
                    ' numbered 5. With no match, selectItemValue stays empty and nothing is
                    ' preselected.
                    For Each era As JapaneseEraInfo In eraList
                        Dim item As String = String.Format("{0}:{1}", era.EraNumber, era.Name)
                        DropDownListbox.Items.Add(item)
                        '選択された項目を設定
                        If IsNumeric(dgdShiwakeDenpyo.ActiveCell.Text) = True Then
                            If dgdShiwakeDenpyo.ActiveCell.Text = era.EraNumber.ToString Then
                                selectItemValue = item
                            End If
                        Else
                            If dgdShiwakeDenpyo.ActiveCell.Text = CStr(era.Symbol) Then
                                selectItemValue = item
                            End If
                        End If
                    Next

                    'オートリサイズ設定
                    DropdownShow(6)
                    If selectItemValue <> String.Empty Then
                        DropDownListbox.SelectedItem = selectItemValue
                    End If

                Case "KariKamokuCode", "KashiKamokuCode"
                    ' An empty rectangle means the active cell is not on screen; then no guide
                    ' opens and SetFunction is not called.
                    Dim r As Rectangle = dgdShiwakeDenpyo.PositionToRectangle(dgdShiwakeDenpyo.ActivePosition)
                    ''可視セルの場合
                    If r.IsEmpty = False Then
                        '科目ガイドの表示中を保存
                        Dim bIsShowGuide As Boolean = guiKamokuGuide.IsShowGuide
                        ' Both guide states are captured before anything is opened or closed, so
                        ' the decisions below use the state at the moment of the key press.
                        Dim bIsShowCandidatesGuide As Boolean = guiKamokuCandidatesGuide.IsShowGuide
                        ' objTarget is the row data returned by GetDataRow(-1); its
                        ' KamokuCandidateType decides which side's code cell gets the candidate
                        ' list instead of the full account guide.
                        Dim objTarget As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow = _
                            GetDataRow(-1)

                        'カーソル位置によってF4を押下された項目が科目一覧のガイドが表示されていればほかのガイドを表示しない
                        If bIsShowCandidatesGuide = False Then
                            ' The candidate list is used only for type "1" on the KariKamokuCode
                            ' cell or type "2" on the KashiKamokuCode cell. If
                            ' MakeKamokuCandidatesGuideData returns False, control falls through
                            ' and the normal account guide opens instead.
                            If (objTarget.KamokuCandidateType = "1" AndAlso kensaku = "KariKamokuCode") OrElse (objTarget.KamokuCandidateType = "2" AndAlso kensaku = "KashiKamokuCode") Then
                                '一覧ガイド用データ作成
                                If MakeKamokuCandidatesGuideData(objTarget) = True Then
                                    '科目ガイド閉じる
                                    If bIsShowGuide = True Then
                                        guiKamokuGuide.DeleteGuide()
                                    End If
                                    '科目一覧
                                    guiKamokuCandidatesGuide.TargetMRowSheetPosition = dgdShiwakeDenpyo.ActivePosition
                                    '半角
                                    dgdShiwakeDenpyo.ActiveCell.ImeMode = Windows.Forms.ImeMode.Disable
                                    '科目一覧ガイドの表示
                                    guiKamokuCandidatesGuide.DisplayGuide()
                                    ' bIsShowGuide is reused here as a "handled" flag so the
                                    ' normal-guide block below is skipped; it does not mean the
                                    ' normal guide is open.
                                    bIsShowGuide = True
                                End If
                            End If
                        End If
                        ' Worked cases: candidate list open, normal guide closed → the list is
                        ' closed and the normal guide opens, so a second F4 switches guides.
                        ' Normal guide already open → neither block runs and it stays as is.
                        If bIsShowGuide = False Then
                            '科目一覧ガイドを閉じる
                            If bIsShowCandidatesGuide = True Then
                                guiKamokuCandidatesGuide.DeleteGuide()
                            End If

                            '科目ガイド
                            guiKamokuGuide.TargetMRowSheetPosition = dgdShiwakeDenpyo.ActivePosition
                            ' The normal guide uses the kamokuImeMode field, unlike the candidate
                            ' list, which disables the IME on the cell.
                            dgdShiwakeDenpyo.ActiveCell.ImeMode = kamokuImeMode
                            '科目ガイドの表示
                            guiKamokuGuide.DisplayGuide()
                        End If

                        '最終処理を行う
                        SetFunction("")

                    End If
                Case "KariHojoCode", "KashiHojoCode"
                    Dim r As Rectangle = dgdShiwakeDenpyo.PositionToRectangle(dgdShiwakeDenpyo.ActivePosition)
                    '可視セルの場合
                    If r.IsEmpty = False Then
                        'ガイドの表示中は何もしない（※F4の処理を無効にする）
                        If guiHojoGuide.IsShowGuide() = False Then
                            '補助科目
                            guiHojoGuide.TargetMRowSheetPosition = dgdShiwakeDenpyo.ActivePosition
                            '半角にする
                            dgdShiwakeDenpyo.ActiveCell.ImeMode = Windows.Forms.ImeMode.Off
                            ' The account code is read from the same row by renaming the column,
                            ' e.g. "KariHojoCode" becomes "KariKamokuCode". A value CInt cannot
                            ' convert raises an exception that ends in the error message at the
                            ' bottom.
                            guiHojoGuide.KamokuNaibuID = guiKamokuGuide.GetKamokuNaibuID(CInt(dgdShiwakeDenpyo.MRows(dgdShiwakeDenpyo.ActiveMRowIndex)(kensaku.Replace("HojoCode", "KamokuCode")).Value))
                            guiHojoGuide.DisplayGuide()
                        End If
                        '最終処理を行う
                        SetFunction("")
                    End If
                Case "KariBumonCode", "KashiBumonCode"
                    Dim r As Rectangle = dgdShiwakeDenpyo.PositionToRectangle(dgdShiwakeDenpyo.ActivePosition)
                    '可視セルの場合
                    If r.IsEmpty = False Then
                        'ガイドの表示中は何もしない（※F4の処理を無効にする）
                        If guiBumonGuide.IsShowGuide() = False Then
                            ' Guide filters are set on every open, so flags from a previous cell
                            ' never carry over.
                            guiBumonGuide.TargetMRowSheetPosition = dgdShiwakeDenpyo.ActivePosition
                            Dim objTarget As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow = _
                                GetDataRow(-1)
                            ' Department filters are on only when the basic info (row 0 of
                            ' M_ZaiBasicInfo) enables department management and the row's flag for
                            ' the same side is True. The project filters below follow the same
                            ' rule with the project flags.
                            If BasicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn = True AndAlso _
                                ((kensaku = "KariBumonCode" AndAlso objTarget.KariBumonShiyoKbn = True) OrElse (kensaku = "KashiBumonCode" AndAlso objTarget.KashiBumonShiyoKbn = True)) Then
                                guiBumonGuide.IsHasseiBumon = True
                                guiBumonGuide.IsKyotsuhiBumon = True
                            Else
                                guiBumonGuide.IsHasseiBumon = False
                                guiBumonGuide.IsKyotsuhiBumon = False
                            End If
                            If BasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn = True AndAlso _
                                ((kensaku = "KariBumonCode" AndAlso objTarget.KariProjectShiyoKbn = True) OrElse (kensaku = "KashiBumonCode" AndAlso objTarget.KashiProjectShiyoKbn = True)) Then
                                guiBumonGuide.IsProject = True
                                guiBumonGuide.IsKansetsuhi = True
                            Else
                                guiBumonGuide.IsProject = False
                                guiBumonGuide.IsKansetsuhi = False
                            End If
                            '半角にする
                            dgdShiwakeDenpyo.ActiveCell.ImeMode = Windows.Forms.ImeMode.Off
                            guiBumonGuide.DisplayGuide()
                        End If
                        '最終処理を行う
                        SetFunction("")
                    End If

                Case "KariInputKbn_Input", "KashiInputKbn_Input"
                    '入力区分

                    'ドロップダウンの表示中はドロップダウン部品を閉じる
                    If DropDownListFrom.Visible = True Then
                        DropDownListFrom.Visible = False
                        Exit Sub
                    End If

                    DropDownListbox.Items.Clear()
                    Dim selectItemValue As String = String.Empty
                    ' Items read "key:value"; the item whose key equals the cell text exactly is
                    ' preselected.
                    For Each kvp As KeyValuePair(Of String, String) In inputKbnList
                        Dim item As String = String.Format("{0}:{1}", kvp.Key, kvp.Value)
                        DropDownListbox.Items.Add(item)
                        '選択された項目を設定
                        If kvp.Key = dgdShiwakeDenpyo.ActiveCell.Text Then
                            selectItemValue = item
                        End If
                    Next

                    'オートリサイズ設定
                    DropdownShow(6)
                    If selectItemValue <> String.Empty Then
                        DropDownListbox.SelectedItem = selectItemValue
                    End If

                Case "KariZeiritsuKbn_Input", "KashiZeiritsuKbn_Input"
                    'ドロップダウンの表示中はドロップダウン部品を閉じる
                    If DropDownListFrom.Visible = True Then
                        DropDownListFrom.Visible = False
                        Exit Sub
                    End If

                    DropDownListbox.Items.Clear()
                    Dim selectItemValue As String = String.Empty

                    For Each ritsu As ZaiFwZeiritsuListData In zeiritsuListData
                        ' A rate appears if DisplayKbn is set or it is the cell's current value,
                        ' so a rate hidden from the list still shows when it is already entered.
                        If ritsu.DisplayKbn OrElse ritsu.ZeiritsuInputNo = dgdShiwakeDenpyo.ActiveCell.Text Then
                            Dim item As String = String.Format("{0}:{1}", ritsu.ZeiritsuInputNo, ritsu.ZeiritsuName.Replace("0%", "%").Replace(".0%", "%"))
                            DropDownListbox.Items.Add(item)
                            If ritsu.ZeiritsuInputNo = dgdShiwakeDenpyo.ActiveCell.Text Then
                                selectItemValue = item
                            End If
                        End If
                    Next
                    'オートリサイズ設定
                    DropdownShow(7)
                    If selectItemValue <> String.Empty Then
                        DropDownListbox.SelectedItem = selectItemValue
                    End If

                Case "KariKazeiKbn_Input", "KashiKazeiKbn_Input"
                    Dim r As Rectangle = dgdShiwakeDenpyo.PositionToRectangle(dgdShiwakeDenpyo.ActivePosition)
                    '可視セルの場合
                    If r.IsEmpty = False Then
                        'ガイドの表示中は何もしない（※F4の処理を無効にする）
                        If guiKazeiKbnGuide.IsShowGuide() = False Then
                            guiKazeiKbnGuide.TargetMRowSheetPosition = dgdShiwakeDenpyo.ActivePosition
                            guiKazeiKbnGuide.DisplayGuide()
                        End If
                        '最終処理を行う
                        SetFunction("")
                    End If

                Case "KariSeikyuKbn_Input", "KashiSeikyuKbn_Input"
                    '請求区分

                    'ドロップダウンの表示中はドロップダウン部品を閉じる
                    If DropDownListFrom.Visible = True Then
                        DropDownListFrom.Visible = False
                        Exit Sub
                    End If

                    DropDownListbox.Items.Clear()
                    Dim selectItemValue As String = String.Empty
                    For Each kvp As KeyValuePair(Of String, ZaiFwSeikyuKbnData) In seikyuKbnList
                        ' "{0,-2}" pads the code to two characters on the left, so code 1 gives "1
                        ' :name" and codes of one or two digits line up at the colon.
                        Dim item As String = String.Format("{0,-2}:{1}", kvp.Value.Code, kvp.Value.HyojiName)
                        DropDownListbox.Items.Add(item)
                        '選択された項目を設定
                        If kvp.Value.Code.ToString = dgdShiwakeDenpyo.ActiveCell.Text Then
                            selectItemValue = item
                        End If
                    Next

                    'オートリサイズ設定
                    DropdownShow(7)
                    If selectItemValue <> String.Empty Then
                        DropDownListbox.SelectedItem = selectItemValue
                    End If

                Case "Kingaku"

                    ' The calculator opens only when the amount cell is visible on screen.
                    Dim r As Rectangle = dgdShiwakeDenpyo.PositionToRectangle(dgdShiwakeDenpyo.ActivePosition)
                    '可視セルの場合
                    If r.IsEmpty = False Then
                        ShowCalculator()
                    End If

                Case "Shohizeigaku"
                    Dim rowIndex As Integer = dgdShiwakeDenpyo.ActiveMRowIndex
                    ' An automatically calculated tax cell opens the calculator only if
                    ' IsCellWriteOnly reports it as writable; an ordinary cell always opens it,
                    ' with no visibility check here.
                    Dim isResultCell As Boolean = dgdShiwakeDenpyo.Controller.IsResultCell(rowIndex, "Shohizeigaku")

                    '消費税額の上書き制御
                    '消費税額が自動計算セルだった場合は押下時に電卓表示しない
                    If isResultCell = False OrElse (isResultCell AndAlso dgdShiwakeDenpyo.Controller.IsCellWriteOnly(rowIndex, "Shohizeigaku")) Then
                        ShowCalculator()
                    End If

                Case "Tekiyo"
                    Dim r As Rectangle = dgdShiwakeDenpyo.PositionToRectangle(dgdShiwakeDenpyo.ActivePosition)
                    '可視セルの場合
                    If r.IsEmpty = False Then
                        'ガイドの表示中は何もしない（※F4の処理を無効にする）
                        If guiTokureiGuide.IsShowGuide() = False Then
                            guiTokureiGuide.TargetMRowSheetPosition = dgdShiwakeDenpyo.ActivePosition
                            guiTokureiGuide.DisplayGuide()
                        End If
                        '最終処理を行う
                        SetFunction("")
                    End If

            End Select

        Catch ex As Exception
            ' Every branch's exception ends here as a message box; nothing is rethrown.
            UIUtil.ShowErrorMessage("F4キー押下時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>SF5入力キー押下処理</summary>
    ''' <remarks></remarks>
    Private Sub SF5_KeyDown()
        Try

            If ParentForm.ActiveControl IsNot Me Then
                Return
            End If

            ' Date-input mode is entered only in these four modes; in any other mode the key does
            ' nothing.
            If m_Mode = ModeType.ReceiptImportMode OrElse m_Mode = ModeType.SmartStorageMode OrElse m_Mode = ModeType.BillOneMode OrElse m_Mode = ModeType.SmartSeikyuKanriMode Then

                '入力日付欄入力モードに変更
                Call SetDenpyoDateInputMode(True, True)
                '最終処理を行う
                SetFunction("")
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF5キー押下時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region
#Region "親フォームのイベント"
    ''' <summary>
    ''' Whenever the parent form is activated while the calculator is showing, the calculator is
    ''' closed without writing its value.
    ''' </summary>
    Private Sub ParentForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If IsShowCalculator = True Then
                '電卓を閉じる
                CloseCalculator()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面フォーカス取得時の処理で例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' A left click on the equals area sets the counter to 1, so a single following Enter reaches 2
    ''' and commits; any other left click resets it to 0. Exceptions are swallowed.
    ''' </summary>
    Private Sub objCalculator_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles objCalculator.MouseClick
        Try
            If e.Button = System.Windows.Forms.MouseButtons.Left Then
                If calculatorEqualRectangle.Contains(e.Location) = True Then
                    calculatorEnterCount = 1
                Else
                    calculatorEnterCount = 0
                End If
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Marking Tab as an input key keeps it from moving focus, so the KeyDown handler below also
    ''' receives it and closes the calculator again.
    ''' </summary>
    Private Sub objCalculator_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles objCalculator.PreviewKeyDown
        Try

            If e.KeyCode = Keys.Tab Then
                '電卓を閉じる
                CloseCalculator()
                e.IsInputKey = True
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Esc closes without writing; Space writes the current value and closes at once.
    ''' </summary>
    Private Sub objCalculator_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles objCalculator.KeyDown
        Try
            'ESC
            If e.KeyCode = Windows.Forms.Keys.Escape Then
                '電卓を閉じる
                CloseCalculator()
                Exit Sub
            End If

            'スペース
            If e.KeyCode = Windows.Forms.Keys.Space Then
                ' The calculator value is converted to Decimal, rounded down to zero decimals by
                ' Math.RoundDown, and passed to DecimalUtil.CutDecimal with bounds of plus and
                ' minus 99,999,999,999 before being written to the cell.
                dgdShiwakeDenpyo.ActiveCell.Value = DecimalUtil.CutDecimal(Math.RoundDown(NullReplace.NDec(objCalculator.Value), 0), 99999999999D, -99999999999D)
                '電卓を閉じる
                CloseCalculator()
                Exit Sub
            End If

            ' Two Enters in a row commit: the first makes the count 1, the second makes it 2 and
            ' writes the value. Any other key except Tab resets the count, so the Enters must be
            ' adjacent. Tab closes without writing.
            If e.KeyCode = Windows.Forms.Keys.Enter Then
                calculatorEnterCount = calculatorEnterCount + 1
                If calculatorEnterCount = 2 Then
                    dgdShiwakeDenpyo.ActiveCell.Value = DecimalUtil.CutDecimal(Math.RoundDown(NullReplace.NDec(objCalculator.Value), 0), 99999999999D, -99999999999D)
                    CloseCalculator()
                    Exit Sub
                End If
            ElseIf e.KeyCode = Keys.Tab Then
                CloseCalculator()
                Exit Sub
            Else
                calculatorEnterCount = 0
            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub objCalculator_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles objCalculator.TextChanged
        Try
            Dim values As String()
            values = objCalculator.Text.Split(New Char() {"."c})
            ' The integer part is formatted with thousands separators and the fraction text is
            ' appended unchanged, so "1234.5" shows "1,234.5" and "1234" shows "1,234." with a
            ' trailing dot. A leading "-" on an integer part worth zero is put back by hand, so
            ' "-0.5" shows "-0.5" rather than "0.5".
            lblCalculatorDisplayKingaku.Text = If(values(0).TrimStart().StartsWith("-") AndAlso NullReplace.NDec(values(0)) = 0D, "-", "") & String.Format("{0:#,##0}.{1}", NullReplace.NDec(values(0)), If(values.Length > 1, values(1), ""))
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the open drop-down attached to the active cell when the parent moves, and hides it if
    ''' that cell is no longer visible.
    ''' </summary>
    Private Sub Parent_Move(ByVal sender As Object, ByVal e As System.EventArgs)

        Try

            If DropDownListFrom.Visible = True Then
                Dim r As Rectangle = dgdShiwakeDenpyo.PositionToRectangle(dgdShiwakeDenpyo.ActivePosition)
                '可視セルの場合
                If r.IsEmpty = False Then
                    Dim loc As Point = dgdShiwakeDenpyo.PointToScreen(New Point(0, 0))
                    Dim x As Integer = loc.X + r.Left
                    ' The list sits just under the cell: screen origin of the grid plus the cell's
                    ' left edge, and the cell's bottom minus one pixel.
                    Dim y As Integer = loc.Y + r.Bottom - 1
                    Dim size As Rectangle = Screen.FromControl(Me).WorkingArea
                    Dim listHeight As Integer = DropDownListbox.Height
                    '画面内に入らなかったら逆側に表示
                    If size.Bottom < y + listHeight Then
                        y = loc.Y + r.Top - listHeight
                    End If

                    DropDownListFrom.Location = New Point(x, y)
                Else
                    DropDownListFrom.Visible = False
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("移動時の処理で例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Runs when the journal data table is cleared: every guide and the drop-down are closed so
    ''' none stays open over rows that no longer exist.
    ''' </summary>
    Private Sub ShiwakeDataClear(ByVal sender As Object, ByVal e As System.Data.DataTableClearEventArgs)

        Try


            'ガイドクローズ
            AllGuideClode()

            'ドロップダウンの表示中はドロップダウン部品を閉じる
            If DropDownListFrom.Visible = True Then
                DropDownListFrom.Visible = False
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳データクリア時の処理で例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub
#End Region

    ''' <summary>
    ''' Re-applies SetMRowValue to every grid row with both flags False. Repainting is turned off
    ''' only if it was on, and restored in Finally, so an exception still restores it while a caller
    ''' that already suspended redraw keeps it off.
    ''' </summary>
    Public Sub SetAllValue()
        Dim isRedraw As Boolean = dgdShiwakeDenpyo.Redraw
        Try
            If isRedraw Then
                dgdShiwakeDenpyo.Redraw = False
            End If
            ' With zero rows the loop does not run and only the Redraw toggle happens.
            For rowIndex As Integer = 0 To dgdShiwakeDenpyo.MRows.Count - 1
                SetMRowValue(rowIndex, False, False)
            Next
        Finally
            If isRedraw Then
                dgdShiwakeDenpyo.Redraw = True
            End If
        End Try
    End Sub

End Class
