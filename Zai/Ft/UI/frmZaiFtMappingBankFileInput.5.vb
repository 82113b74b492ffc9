' Handles two events of the dgdKamokuMapping grid. LeaveEdit turns what was typed into the input,
' tax-rate, taxation, billing and special-measure cells into code values, writes them into each
' item's paired name and value cells, and then refreshes the row's consumption-tax data.
' CellNotify checks each text change in the summary, remarks, credit summary and store-name cells
' against line and byte limits, and rolls back any edit that breaks them. It also keeps the
' billing drop-down selection in step with what is typed. The two handlers share the beforeCell
' and beforeText fields and the code lists.
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.MultiRow

Partial Public Class frmZaiFtMappingBankFileInput
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

#Region "変数"

#End Region

#Region "デザイン製作者記述イベント"

    ''' <summary>
    ''' Runs when editing of a grid cell ends and picks its handling from the active cell key. Each
    ''' branch either stores a valid code or blanks both cells of the pair, so a row never keeps a
    ''' half-set pair.
    ''' </summary>
    Private Sub dgdKamokuMapping_LeaveEdit(sender As Object, e As MLeaveEditEventArgs) Handles dgdKamokuMapping.LeaveEdit

        Try
            ' Skips all work in the designer or while the form is closing, when the grid and its
            ' lists may not be ready.
            If DesignMode OrElse IsClosed Then
                Return
            End If
            ' Turns off repainting while several cells change; the Finally block turns it back on
            ' even after an error.
            dgdKamokuMapping.Redraw = False

            ' The current row, so that every paired cell written below lands on the row being
            ' edited.
            Dim rowIndex As Integer = dgdKamokuMapping.ActiveMRowIndex


            Select Case dgdKamokuMapping.ActiveCellKey

                Case "Key4_3"
                    '入力区分
                    If dgdKamokuMapping.ActiveCell.Text.Trim = String.Empty Then
                        ' Blank input clears both the name and the value cell.
                        GetMCell(CellName.InputKbn, rowIndex).Value = String.Empty
                        GetMCell(CellName.InputKbnValue, rowIndex).Value = String.Empty
                    Else
                        ' Text that already matches a display value in inputKbnList is left as it
                        ' is.
                        If Not inputKbnList.Values.Contains(dgdKamokuMapping.ActiveCell.Text) Then
                            ' A typed key, such as a one-letter code, is accepted and stored as
                            ' trimmed in both cells; any other text clears them.
                            If inputKbnList.Keys.Contains(dgdKamokuMapping.ActiveCell.Text.Trim) Then
                                '1文字で名称から変換
                                GetMCell(CellName.InputKbn, rowIndex).Value = dgdKamokuMapping.ActiveCell.Text.Trim
                                GetMCell(CellName.InputKbnValue, rowIndex).Value = dgdKamokuMapping.ActiveCell.Text.Trim
                            Else
                                GetMCell(CellName.InputKbn, rowIndex).Value = String.Empty
                                GetMCell(CellName.InputKbnValue, rowIndex).Value = String.Empty
                            End If
                            ' Resets the cell's maximum length once the text has been turned into
                            ' a code or cleared.
                            SetCellMaxLength(4, False, Nothing, True)
                        End If
                    End If
                    ' Runs after every branch of this case, so the row's tax data follows the new
                    ' code, blank or not.
                    SetShohizeiData(dgdKamokuMapping.ActiveMRowIndex, False)

                Case "Key5_3"
                    '税率区分
                    If dgdKamokuMapping.ActiveCell.Text.Trim = String.Empty Then
                        GetMCell(CellName.ZeiritsuKbn, rowIndex).Value = String.Empty
                        GetMCell(CellName.ZeiritsuKbnValue, rowIndex).Value = String.Empty
                    Else
                        ' Text ending in "%" is taken as an already shown rate and kept; anything
                        ' else goes through GetZeiritsuKbn.
                        If Not dgdKamokuMapping.ActiveCell.Text.EndsWith("%") Then
                            Dim zeiritsuKbn = GetZeiritsuKbn(dgdKamokuMapping.ActiveCell.Text)
                            GetMCell(CellName.ZeiritsuKbn, rowIndex).Value = zeiritsuKbn
                            GetMCell(CellName.ZeiritsuKbnValue, rowIndex).Value = zeiritsuKbn
                            SetCellMaxLength(6, False, Nothing, True)
                        End If
                    End If
                    SetShohizeiData(dgdKamokuMapping.ActiveMRowIndex, False)

                Case "Key6_3"
                    '課税区分
                    If dgdKamokuMapping.ActiveCell.Text.Trim = String.Empty Then
                        GetMCell(CellName.KazeiKbn, rowIndex).Value = String.Empty
                        GetMCell(CellName.KazeiKbnValue, rowIndex).Value = String.Empty
                    Else
                        ' Only a numeric entry that GetKazeiRow finds becomes the code.
                        ' Non-numeric text or an unknown number clears the pair.
                        If IsNumeric(dgdKamokuMapping.ActiveCell.Value) Then
                            Dim row = GetKazeiRow(dgdKamokuMapping.ActiveCell.Text)
                            If row Is Nothing Then
                                '数字だけど課税区分に含まれていない場合
                                GetMCell(CellName.KazeiKbn, rowIndex).Value = String.Empty
                                GetMCell(CellName.KazeiKbnValue, rowIndex).Value = String.Empty
                            Else
                                GetMCell(CellName.KazeiKbn, rowIndex).Value = dgdKamokuMapping.ActiveCell.Value
                                GetMCell(CellName.KazeiKbnValue, rowIndex).Value = dgdKamokuMapping.ActiveCell.Value
                            End If
                        Else
                            GetMCell(CellName.KazeiKbn, rowIndex).Value = String.Empty
                            GetMCell(CellName.KazeiKbnValue, rowIndex).Value = String.Empty
                        End If
                    End If
                    SetShohizeiData(dgdKamokuMapping.ActiveMRowIndex, False)

                Case "Key7_3"
                    '請求区分
                    Dim withoutDropDown = (e.MoveStatus = MoveStatus.Default AndAlso ActiveControl Is dgdKamokuMapping)
                    If dgdKamokuMapping.ActiveCell.Text.Trim = String.Empty Then

                        SetCellMaxLength(4, False, Nothing, True)

                        GetMCell(CellName.SeikyuKbn, rowIndex).Value = String.Empty
                        GetMCell(CellName.SeikyuKbnValue, rowIndex).Value = String.Empty
                    Else
                        Dim code As ZaiFwSeikyuKbnData

                        ' A number is looked up as a billing code. Other text must equal a
                        ' MasterHyojiName exactly after trimming.
                        If IsNumeric(dgdKamokuMapping.ActiveCell.Text.Trim) Then
                            code = GetSeikyuCodeData(NullReplace.NInt(dgdKamokuMapping.ActiveCell.Text.Trim))

                        Else
                            code = seikyuKbnList.Values.FirstOrDefault(Function(r) dgdKamokuMapping.ActiveCell.Text.Trim = r.MasterHyojiName)
                        End If

                        ' The length reset runs before the result is checked, so it applies
                        ' whether or not a match was found.
                        SetCellMaxLength(4, False, Nothing, True)
                        If code Is Nothing Then
                            GetMCell(CellName.SeikyuKbn, rowIndex).Value = String.Empty
                            GetMCell(CellName.SeikyuKbnValue, rowIndex).Value = String.Empty
                            If Not withoutDropDown Then
                                SetCellMaxLength(4, False, Nothing, True)
                            End If

                        Else
                            ' The value cell always gets the code of the match. The name cell gets
                            ' the master name only when the drop-down path was used.
                            GetMCell(CellName.SeikyuKbnValue, rowIndex).Value = code.SeikyuKbn
                            If Not withoutDropDown Then
                                GetMCell(CellName.SeikyuKbn, rowIndex).Value = code.MasterHyojiName
                            End If
                        End If
                    End If
                    SetShohizeiData(dgdKamokuMapping.ActiveMRowIndex, False)

                Case "Key8_3"
                    '特例措置
                    GetMCell(CellName.Tokurei, rowIndex).Value = DirectCast(dgdKamokuMapping.ActiveCell.Editor, Editors.SuperiorComboEditor).Items(dgdKamokuMapping.ActiveCell.Value).Value
                    GetMCell(CellName.TokureiNameValue, rowIndex).Value = DirectCast(dgdKamokuMapping.ActiveCell.Editor, Editors.SuperiorComboEditor).Items(dgdKamokuMapping.ActiveCell.Value).Value

            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage("セルの編集完了時にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            ' Repainting comes back on here on every path, including the early Return and any
            ' exception.
            dgdKamokuMapping.Redraw = True
        End Try

    End Sub

    ''' <summary>
    ''' CellNotifyイベント処理
    ''' </summary>
    ''' <param name="sender">送信元のオブジェクト</param>
    ''' <param name="e">イベント データを格納している MCellNotifyEventArgs</param>
    Private Sub dgdKamokuMapping_CellNotify(sender As Object, e As MCellNotifyEventArgs) Handles dgdKamokuMapping.CellNotify

        'テキスト変更時
        If e.Name = CellNotifyEvents.TextChanged Then

            Try

                ' Detaches this handler so that rolling back the text below does not raise
                ' CellNotify again inside itself. The Finally block re-attaches it, even after an
                ' early Return.
                RemoveHandler dgdKamokuMapping.CellNotify, AddressOf dgdKamokuMapping_CellNotify


                ' Positions of the watched cells within a row, used to tell which cell raised the
                ' notification.
                Dim posSummary = GetIndex(CellName.Summary)
                Dim posCreditSummary = GetIndex(CellName.CreditSummary)
                Dim posRiyoStoreName = GetIndex(CellName.RiyoStoreName)
                Dim posSeikyuKbn = GetIndex(CellName.SeikyuKbn)
                Dim posTekiyo = GetIndex(CellName.Tekiyo)

                If e.Position.Column = posSummary.Column AndAlso e.Position.Row = posSummary.Row _
                OrElse e.Position.Column = posTekiyo.Column AndAlso e.Position.Row = posTekiyo.Row _
                OrElse e.Position.Column = posCreditSummary.Column AndAlso e.Position.Row = posCreditSummary.Row _
                OrElse e.Position.Column = posRiyoStoreName.Column AndAlso e.Position.Row = posRiyoStoreName.Row Then


                    ' Clears any earlier error mark on the edited text cell. Without credit, only
                    ' Summary and Tekiyo are told apart; with credit, CreditSummary, RiyoStoreName
                    ' and Tekiyo are.
                    If Not IsCredit Then
                        ClearCellError(e.Position.MRow, If(e.Position.Column = posSummary.Column, CellName.Summary, CellName.Tekiyo))

                    Else
                        ClearCellError(e.Position.MRow, If(e.Position.Column = posCreditSummary.Column, CellName.CreditSummary, If(e.Position.Column = posRiyoStoreName.Column, CellName.RiyoStoreName, CellName.Tekiyo)))
                    End If


                    ' Takes a new snapshot only when editing moves to another cell, so beforeText
                    ' holds the last accepted text of the cell being edited.
                    If Not beforeCell.Equals(e.Position) Then
                        beforeCell = e.Position
                        beforeText = dgdKamokuMapping(e.Position.MRow, e.Position.Column, e.Position.Row).Text
                    End If

                    Dim text = dgdKamokuMapping.ActiveCell.Text
                    ' CRLF is reduced to LF before the split, so each line break counts once.
                    Dim texts = text.Replace(vbCrLf, vbLf).Split(vbLf.ToCharArray)

                    Dim editor = DirectCast(dgdKamokuMapping.ActiveCell.Editor, Editors.TextEditor)

                    ' Shifts the caret back by the number of characters the rejected edit added.
                    ' For example, beforeText "abc" with "de" typed at the end gives a caret at 5
                    ' and a length gap of 2, so the caret returns to 3.
                    Dim position = editor.CursorPosition - (text.Length - beforeText.Length)

                    ' Three or more lines are never allowed; the previous text and caret are
                    ' restored.
                    If texts.Length >= 3 Then
                        dgdKamokuMapping.ActiveCell.Text = beforeText
                        editor.CursorPosition = position
                        Return
                    ElseIf texts.Length = 2 Then
                        ' With two lines, each line may be at most 36 bytes as counted by
                        ' shiftjis.
                        Dim byteCount As Double = 36

                        If ((Me.shiftjis.GetByteCount(texts(0)) > byteCount) OrElse (Me.shiftjis.GetByteCount(texts(1)) > byteCount)) Then
                            dgdKamokuMapping.ActiveCell.Text = beforeText
                            editor.CursorPosition = position
                            Return
                        End If

                    ElseIf texts.Length = 1 Then
                        ' A single line may be at most 72 bytes, the same total as two 36-byte
                        ' lines.
                        If Me.shiftjis.GetByteCount(text) > 72 Then
                            dgdKamokuMapping.ActiveCell.Text = beforeText
                            editor.CursorPosition = position
                            Return
                        End If

                    End If

                    ' The edit passed the checks, so it becomes the text to restore if a later
                    ' edit is rejected.
                    beforeText = dgdKamokuMapping.ActiveCell.Text

                ElseIf e.Position.Column = posSeikyuKbn.Column AndAlso e.Position.Row = posSeikyuKbn.Row Then

                    ' Only while the drop-down is open, selects an entry whose master name
                    ' contains the typed text, or clears the selection when none does.
                    If DropDownListbox.Visible Then
                        Dim text As [String] = dgdKamokuMapping.ActiveCell.Text
                        If seikyuKbnList.Values.Any(Function(r) r.MasterHyojiName.Contains(text)) Then
                            DropDownListboxSelect(text)
                        Else
                            DropDownListbox.SelectedItem = Nothing
                        End If
                    End If

                End If

            Catch ex As Exception

                UIUtil.ShowErrorMessage("セルの値を変更時にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

            Finally

                ' Re-attaches the handler removed at the start, so the next text change is checked
                ' again.
                AddHandler dgdKamokuMapping.CellNotify, AddressOf dgdKamokuMapping_CellNotify

            End Try

        End If
    End Sub

#End Region

End Class
