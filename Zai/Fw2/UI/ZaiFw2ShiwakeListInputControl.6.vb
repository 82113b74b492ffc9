' Runs each time focus enters a cell of the journal-entry grid dgdShiwakeDenpyo. It clears
' per-cell state (calculator, F4 and Alt+Up/Down shortcuts, function keys), refreshes the
' control-category data when a flag asks for it, and writes the row's stored value into the active
' input cell in display form. In receipt-import and smart-storage modes, a passbook or
' accounting-book row with an account ID of -999 sends focus to the FusenButton cell and raises
' FastYokin instead. Otherwise it calls F4_KeyDown for blank code cells, takes an Esc-undo
' snapshot for text and number editors, and sets isForward.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Framework.Library.DateUtil


Partial Public Class ZaiFw2ShiwakeListInputControl
    Inherits ZaiFwUserControlBase


#Region "クラス変数"



#End Region

#Region "ViewClass"
#End Region

#Region "イベント"
#End Region

#Region "イベントメソッド"

#Region "セルフォーカス変更イベント"
    ''' <summary>
    ''' セルフォーカス変更イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgdShiwakeDenpyo_EnteredCell(sender As Object, e As EventArgs) Handles dgdShiwakeDenpyo.EnteredCell
        ' Any exception is caught and reported through an error message box, so a failure here is
        ' not raised out of the grid's event.
        Try
            'インポート時のエラーチェックに引っかかった場合、イベント処理を行わないようにする
            If IsImportCheckError = True Then Return
            'イベント処理中に上下左右キー押下によるセルフォーカスでも計算機を消す
            If IsShowCalculator Then
                CloseCalculator()
            End If

            ' The focus background colour is applied only while the grid itself holds focus.
            If dgdShiwakeDenpyo.Focused Then
                dgdShiwakeDenpyo.ActiveCell.BackColor = focusBackColor
            End If

            ' F4キー開放
            dgdShiwakeDenpyo.Shortcuts.Remove(Keys.F4)
            ' Alt+↓キー、Alt+↑キーの登録解除
            dgdShiwakeDenpyo.Shortcuts.Remove(Keys.Down Or Keys.Alt)
            ' These keys are removed on every cell entry, so no F4 or Alt+Up/Down binding stays
            ' active on the new cell unless later code adds it again.
            dgdShiwakeDenpyo.Shortcuts.Remove(Keys.Up Or Keys.Alt)

            SetFunction("")

            Dim rowData As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow = GetDataRow(-1)

            '制御区分更新処理
            If isCellFocusSeikyuUpdate Then
                ' A missing or DateTime.MinValue entry date falls back to yokkiToDate. The flag is
                ' cleared afterwards, so the refresh runs only once per request.
                UpdateSeikyuKbnData(If(rowData.IsDenpyoDateNull OrElse rowData.DenpyoDate.Equals(DateTime.MinValue), yokkiToDate, rowData.DenpyoDate))
                isCellFocusSeikyuUpdate = False
            End If

            '速習モード時の速習速読用預金ガイドカラムの処理
            If (m_Mode = ModeType.ReceiptImportMode OrElse m_Mode = ModeType.SmartStorageMode) _
                AndAlso (rowData.DataClass = ZaiFwConst.SharedImport.DataClass.Passbook.Value OrElse rowData.DataClass = ZaiFwConst.SharedImport.DataClass.AccountingBook.Value) _
                AndAlso (rowData.KariKamokuNaibuID = -999 OrElse rowData.KashiKamokuNaibuID = -999) Then

                ' The original cell key is captured before focus is moved to FusenButton, so
                ' FastYokin handlers receive the cell the user actually entered. The Return then
                ' skips all later steps, including the Esc snapshot and isForward.
                Dim beforeKey = dgdShiwakeDenpyo.ActiveCellKey

                dgdShiwakeDenpyo.ActiveCellKey = "FusenButton"
                RaiseEvent FastYokin(rowData, beforeKey)
                Return
            End If

            Select Case dgdShiwakeDenpyo.ActiveCellKey
                Case "DenpyoEra"
                    ' An era value that GetEraInfoNumber cannot resolve leaves the cell empty,
                    ' which then triggers the blank-cell F4_KeyDown step below.
                    Dim eraName = GetEraInfoNumber(rowData.DenpyoEra)
                    If eraName Is Nothing Then
                        dgdShiwakeDenpyo.ActiveCell.Value = String.Empty
                    Else
                        dgdShiwakeDenpyo.ActiveCell.Value = eraName.Symbol
                    End If

                Case "KariInputKbn_Input"
                    dgdShiwakeDenpyo.ActiveCell.Value = rowData.KariInputKbn
                    SetCellMaxLength(1, True, Nothing, True)
                    '借方入力欄のカラムの場合

                Case "KariZeiritsuKbn_Input"
                    dgdShiwakeDenpyo.ActiveCell.Value = GetZeiritsuInputNo(rowData.KariZeiritsuKbn)
                    SetCellMaxLength(1, True, Nothing, True)
                    GetZeiritsuList(Date.MinValue)

                Case "KariKazeiKbn_Input"
                    dgdShiwakeDenpyo.ActiveCell.Value = rowData.NKariKazeiKbn

                Case "KariSeikyuKbn_Input"
                    '制御区分更新処理
                    UpdateSeikyuKbnData(If(rowData.IsDenpyoDateNull OrElse rowData.DenpyoDate.Equals(DateTime.MinValue), yokkiToDate, rowData.DenpyoDate))
                    ' The category code is shown only when seikyuKbnList holds an entry for the
                    ' row's value; otherwise the cell is blanked, which also leads to F4_KeyDown
                    ' below.
                    If seikyuKbnList.ContainsKey(rowData.KariSeikyuKbn) Then
                        dgdShiwakeDenpyo.ActiveCell.Value = seikyuKbnList(rowData.KariSeikyuKbn.ToString()).Code
                    Else
                        dgdShiwakeDenpyo.ActiveCell.Value = String.Empty
                    End If
                    SetCellMaxLength(2, True, Nothing, True)

                    ' The amount area for the active multi-row is adjusted right after the
                    ' category cell is filled.
                    KingakuAreaControl(dgdShiwakeDenpyo.ActiveMRowIndex, rowData, True, False, Nothing, Nothing)

                Case "KashiInputKbn_Input"
                    dgdShiwakeDenpyo.ActiveCell.Value = rowData.KashiInputKbn
                    SetCellMaxLength(1, True, Nothing, True)

                Case "KashiZeiritsuKbn_Input"
                    dgdShiwakeDenpyo.ActiveCell.Value = GetZeiritsuInputNo(rowData.KashiZeiritsuKbn)
                    SetCellMaxLength(1, True, Nothing, True)
                    '税率リスト設定処理
                    GetZeiritsuList(Date.MinValue)

                Case "KashiKazeiKbn_Input"
                    dgdShiwakeDenpyo.ActiveCell.Value = rowData.NKashiKazeiKbn

                Case "KashiSeikyuKbn_Input"
                    '制御区分更新処理
                    UpdateSeikyuKbnData(If(rowData.IsDenpyoDateNull OrElse rowData.DenpyoDate.Equals(DateTime.MinValue), yokkiToDate, rowData.DenpyoDate))
                    If seikyuKbnList.ContainsKey(rowData.KashiSeikyuKbn) Then
                        dgdShiwakeDenpyo.ActiveCell.Value = seikyuKbnList(rowData.KashiSeikyuKbn.ToString()).Code
                    Else
                        dgdShiwakeDenpyo.ActiveCell.Value = String.Empty
                    End If
                    SetCellMaxLength(2, True, Nothing, True)

                    KingakuAreaControl(dgdShiwakeDenpyo.ActiveMRowIndex, rowData, True, False, Nothing, Nothing)

                Case "Tekiyo"
                    ' The summary text as it was on entry is kept in beforeTekiyoValue.
                    beforeTekiyoValue = rowData.Tekiyo

            End Select

            ' Trim makes a whitespace-only cell count as blank. For example, entering
            ' KariKamokuCode holding "  " calls F4_KeyDown, while the same cell holding "101" does
            ' not.
            If dgdShiwakeDenpyo.ActiveCell.Text.Trim() = "" Then
                Select Case dgdShiwakeDenpyo.ActiveCellKey
                    Case "DenpyoEra", "KariKamokuCode", "KashiKamokuCode", "KariHojoCode", "KashiHojoCode", _
                    "KariBumonCode", "KashiBumonCode", "KariInputKbn_Input", "KashiInputKbn_Input", _
                    "KariZeiritsuKbn_Input", "KashiZeiritsuKbn_Input", "KariKazeiKbn_Input", _
                    "KashiKazeiKbn_Input", "KariSeikyuKbn_Input", "KashiSeikyuKbn_Input"

                        F4_KeyDown()

                End Select
            End If

            '直前にいたセルがTextEditor族・NumberEditor族ならEscキーで前の値に戻すデータ
            Dim editorType As Type = dgdShiwakeDenpyo.ActiveCell.Editor.GetType()
            ' The type check uses exact equality, so an editor class derived from TextEditor or
            ' NumberEditor does not match. Any other editor clears the snapshot, so no earlier
            ' cell's value can be restored on Esc.
            If editorType Is GetType(GrapeCity.Win.ElTabelle.Editors.TextEditor) OrElse editorType Is GetType(GrapeCity.Win.ElTabelle.Editors.NumberEditor) Then
                escUndoValue = New EscUndoData With {.Value = dgdShiwakeDenpyo.ActiveCell.Value, .MRow = dgdShiwakeDenpyo.ActiveMRowIndex, .Key = dgdShiwakeDenpyo.ActiveCellKey}
            Else
                escUndoValue = Nothing
            End If

            SetFixGuide()

            ' isForward is set only when the whole handler finishes; the early returns and the
            ' exception path leave it unchanged.
            isForward = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("セルフォーカス時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub 'dgdShiwakeDenpyo_EnteredCell


#End Region

#End Region

End Class
