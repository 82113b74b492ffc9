' Handles two events of the dgdMapping grid. When an edit ends, the edited cell's text or value is
' copied into the row returned by GetViewRow(-1). Each text field's paired "Conditions" checkbox
' is checked or unchecked to match whether the text is empty. Account, sub-account and department
' codes are looked up and the leave is cancelled when a lookup fails. Classification inputs are
' normalised and the row is refreshed through SetMRowValue. When a cell is left, its background
' colour is reset and the guides are closed. Both handlers use form-level state such as
' inputKbnList, seikyuKbnList, seikyuKbnData, registMRowIndex, registBackColor and isForward.
Option Infer On

Imports System.Collections.ObjectModel
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Ft.Data
Imports Jalnorex.Ixvorio.Zai.Ft.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports GrapeCity.Win.BaseGrid
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors

Partial Public Class frmZaiFtSharedMappingBase
    Inherits frmZaiFwFormBase

#Region "フォント/色ルールデフォルト設定"
#End Region

#Region "入力区分有効フラグ"
#End Region

#Region "請求区分リスト"

#End Region

#Region "キー操作共通処理(名前は旧とおり)"

#Region "LeaveEdit(ENTER処理)"
    ''' <summary>
    ''' LeaveEdit(ENTER処理)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub dgdMapping_LeaveEdit(sender As Object, e As GrapeCity.Win.ElTabelle.MLeaveEditEventArgs) Handles dgdMapping.LeaveEdit
        ' The Finally block turns Redraw back on. It also runs after the early Returns inside the
        ' Select, so painting is never left suspended after this handler.
        Try
            If DesignMode OrElse IsClosed Then Return
            ' Painting is paused so that the value cell and its checkbox cell change together
            ' without flicker.
            dgdMapping.Redraw = False
            ' No view row behind the active grid row means there is nothing to update, so the
            ' handler stops here.
            Dim editRow = GetViewRow(-1)
            If editRow Is Nothing Then Return
            '入力行インデックス
            Dim mrowIndex = dgdMapping.ActiveMRowIndex
            ' Each case is chosen by the active cell's column key, so a new editable column needs
            ' its own case here.
            Select Case dgdMapping.ActiveCellKey
                Case "TradeName"  '摘要
                    ' Non-empty text with the condition at "0" or empty sets the condition to "1"
                    ' in both the row and the checkbox cell. Empty text with a checked condition
                    ' sets it back to "0". For example, typing "ABC" while the condition is "0"
                    ' checks the box.
                    editRow.TradeName = dgdMapping.ActiveCell.Text
                    '摘要チェックボックスセット
                    If Not editRow.TradeName = String.Empty _
                        AndAlso (editRow.TradeNameConditions = "0" _
                                    OrElse editRow.TradeNameConditions = String.Empty) Then
                        editRow.NTradeNameConditions = "1"
                        dgdMapping(mrowIndex, "TradeNameConditions").Value = editRow.NTradeNameConditions
                        ' Returning skips the rest of the handler. The Finally block still
                        ' restores Redraw.
                        Return
                    End If
                    '摘要が空白の場合はチェックボックスにチェックが入っていればチェックを外す
                    If editRow.TradeName = String.Empty _
                        AndAlso editRow.TradeNameConditions <> "0" _
                        AndAlso editRow.TradeNameConditions <> String.Empty Then
                        editRow.NTradeNameConditions = "0"
                        dgdMapping(mrowIndex, "TradeNameConditions").Value = editRow.NTradeNameConditions
                        Return
                    End If
                Case "TradeNameConditions"
                    ' A direct checkbox edit is copied into the row as it is, with no check
                    ' against the text field.
                    editRow.NTradeNameConditions = dgdMapping.ActiveCell.Value
                Case "ReceiptYoso"
                    ' The cell value is an index into the combo editor's Items. For example, a
                    ' value of 2 stores the Value of the third item, not its displayed text.
                    editRow.NReceiptYoso = CType(CType(dgdMapping.ActiveCell.Editor, SuperiorComboEditor).Items(NInt(dgdMapping.ActiveCell.Value)), ListItemBase).Value
                Case "AiteKamokuName"
                    ' The same auto-check rule as TradeName applies, using the
                    ' AiteKamokuNameConditions column.
                    editRow.NAiteKamokuName = dgdMapping.ActiveCell.Text
                    If Not editRow.AiteKamokuName = String.Empty _
                        AndAlso (editRow.AiteKamokuNameConditions = "0" _
                                    OrElse editRow.AiteKamokuNameConditions = String.Empty) Then
                        editRow.NAiteKamokuNameConditions = "1"
                        dgdMapping(mrowIndex, "AiteKamokuNameConditions").Value = editRow.NAiteKamokuNameConditions
                        Return
                    End If
                    If editRow.AiteKamokuName = String.Empty _
                        AndAlso editRow.AiteKamokuNameConditions <> "0" _
                        AndAlso editRow.AiteKamokuNameConditions <> String.Empty Then
                        editRow.NAiteKamokuNameConditions = "0"
                        dgdMapping(mrowIndex, "AiteKamokuNameConditions").Value = editRow.NAiteKamokuNameConditions
                        Return
                    End If
                Case "AiteKamokuNameConditions"
                    editRow.NAiteKamokuNameConditions = dgdMapping.ActiveCell.Value
                Case "AiteHojoName"
                    ' The same auto-check rule applies, using the AiteHojoNameConditions column.
                    editRow.NAiteHojoName = dgdMapping.ActiveCell.Text
                    If Not editRow.AiteHojoName = String.Empty _
                        AndAlso (editRow.AiteHojoNameConditions = "0" _
                                    OrElse editRow.AiteHojoNameConditions = String.Empty) Then
                        editRow.NAiteHojoNameConditions = "1"
                        dgdMapping(mrowIndex, "AiteHojoNameConditions").Value = editRow.NAiteHojoNameConditions
                        Return
                    End If
                    If editRow.AiteHojoName = String.Empty _
                        AndAlso editRow.AiteHojoNameConditions <> "0" _
                        AndAlso editRow.AiteHojoNameConditions <> String.Empty Then
                        editRow.NAiteHojoNameConditions = "0"
                        dgdMapping(mrowIndex, "AiteHojoNameConditions").Value = editRow.NAiteHojoNameConditions
                        Return
                    End If
                Case "AiteHojoNameConditions"
                    editRow.NAiteHojoNameConditions = dgdMapping.ActiveCell.Value
                Case "Contents", "Contents2", "Contents3"
                    ' The checkbox column key comes from the edited column's suffix. Contents3
                    ' gives ContentsConditions3, Contents2 gives ContentsConditions2, and Contents
                    ' gives ContentsConditions. All three columns write the single
                    ' editRow.Contents field.
                    Dim conditionKey As String = "ContentsConditions" + If(dgdMapping.ActiveCellKey.EndsWith("3"), "3",
                    If(dgdMapping.ActiveCellKey.EndsWith("2"), "2", ""))
                    editRow.Contents = dgdMapping.ActiveCell.Text
                    ' Empty text is stored as null rather than as an empty string.
                    If editRow.Contents = String.Empty Then
                        editRow.SetContentsNull()
                    End If
                    If Not editRow.Contents = String.Empty _
                        AndAlso (editRow.ContentsConditions = "0" _
                                    OrElse editRow.ContentsConditions = String.Empty) Then
                        editRow.NContentsConditions = "1"
                        dgdMapping(mrowIndex, conditionKey).Value = editRow.NContentsConditions
                        Return
                    End If
                    ' When the text is empty and the condition is anything other than "0", the
                    ' condition is set to "0" and NContentsConditions is written to the checkbox
                    ' cell.
                    If editRow.Contents = String.Empty _
                        AndAlso editRow.ContentsConditions <> "0" Then
                        editRow.ContentsConditions = "0"
                        dgdMapping(mrowIndex, conditionKey).Value = editRow.NContentsConditions
                        Return
                    End If
                Case "ContentsConditions", "ContentsConditions2", "ContentsConditions3"
                    editRow.NContentsConditions = dgdMapping.ActiveCell.Value
                Case "KingakuConditions", "KingakuConditions2", "KingakuConditions3"
                    ' All three amount-condition columns store one integer field, converted
                    ' through NInt.
                    editRow.KingakuConditions = NInt(dgdMapping.ActiveCell.Value)
                Case "KamokuCode"                                             '科目
                    Dim row As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
                    Dim errKey As String

                    ' Open guides are closed before the lookup so that a stale guide does not stay
                    ' over the grid.
                    AllGuideClose()

                    '入力されている値があるかの判定
                    If Not dgdMapping.ActiveCell.Text = "" Then '入力がある場合

                        '科目を取得
                        row = GetKamouRow(dgdMapping.ActiveCell.Text)

                        '取得した科目が存在するかのチェック
                        If row Is Nothing Then
                            ' An unknown code clears the cell. SetKamoku is still called below
                            ' with the null row.
                            dgdMapping.ActiveCell.Text = String.Empty
                        End If

                        '科目をセット
                        errKey = SetKamoku(dgdMapping.ActiveMRowIndex, row, False)

                        '戻り値に何かエラーのキーがあった場合にカーソルをそこに移動
                        If Not errKey = String.Empty Then

                            '移動先のカラムキーをセット
                            dgdMapping.ActiveCellKey = errKey

                            'リーブイベントのキャンセル
                            e.Cancel = True
                        End If
                    Else                                     '入力がない場合
                        ' Empty input clears the account. When isForward is set, the grid is
                        ' explicitly moved on to the next cell.
                        SetKamoku(dgdMapping.ActiveMRowIndex, Nothing, False)
                        If isForward Then dgdMapping.KeyAction(MKeyAction.NextCell)
                    End If

                Case "HojoCode"                                             '補助科目
                    Dim row As ZaiHojoKamokuData.M_ZaiHojoKamokuRow

                    AllGuideClose()

                    If Not dgdMapping.ActiveCell.Text = "" Then
                        '補助科目を取得
                        row = GetHojoRow(editRow.KamokuNaibuID, dgdMapping.ActiveCell.Text)

                        '補助科目をセット
                        SetHojo(dgdMapping.ActiveMRowIndex, row)

                        ' Unlike the account case, an unknown sub-account cancels the leave, which
                        ' keeps the cursor on the cleared cell.
                        If row Is Nothing Then
                            dgdMapping.ActiveCell.Text = String.Empty
                            e.Cancel = True
                        End If
                    Else
                        SetHojo(dgdMapping.ActiveMRowIndex, Nothing)
                    End If

                Case "BumonCode"                                             '部門
                    Dim row As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow

                    AllGuideClose()

                    If Not dgdMapping.ActiveCell.Text = "" Then

                        '部門を取得
                        row = GetBumonRow(dgdMapping.ActiveCell.Text, dgdMapping(dgdMapping.ActiveMRowIndex, "KamokuCode").Text)

                        '部門をセット
                        SetBumon(dgdMapping.ActiveMRowIndex, row)

                        If row Is Nothing Then
                            dgdMapping.ActiveCell.Text = String.Empty
                            e.Cancel = True
                        End If

                    Else
                        SetBumon(dgdMapping.ActiveMRowIndex, Nothing)
                    End If

                Case "InputKbn_Input"
                    Dim isKeyMove As Boolean = False 'キー移動からかどうか
                    '入力区分が空白だったら、連動項目もセットする
                    If dgdMapping.ActiveCell.Text.Trim = String.Empty Then
                        editRow.SetInputKbnNull()
                    ElseIf Not inputKbnList.Values.Contains(dgdMapping.ActiveCell.Text) Then
                        '基本キー以外が入力された場合
                        If inputKbnList.Keys.Contains(dgdMapping.ActiveCell.Text.Trim) Then
                            'マスタキーが入力された場合
                            editRow.InputKbn = dgdMapping.ActiveCell.Text.Trim
                        Else
                            editRow.SetInputKbnNull()
                        End If
                        '入力文字数制限をセット
                        SetCellMaxLength(4, False)
                    End If

                    ' Every input-classification case ends by refreshing the whole grid row from
                    ' the view row.
                    SetMRowValue(dgdMapping.ActiveMRowIndex, False, False)

                Case "ZeiritsuKbn_Input"
                    ' Text ending in "%" is treated as already in display form and left unchanged.
                    ' Any other text is converted to a classification, stored, and shown back as
                    ' its name, with the length cap raised to 6.
                    If dgdMapping.ActiveCell.Text.Trim = String.Empty Then
                        editRow.SetZeiritsuKbnNull()
                    ElseIf Not dgdMapping.ActiveCell.Text.EndsWith("%") Then
                        '変換後の消費税を取得
                        Dim convertedKbn As String = GetZeiritsuKbn(dgdMapping.ActiveCell.Text)
                        '消費税をセット
                        editRow.ZeiritsuKbn = convertedKbn
                        '入力文字数制限をセット
                        SetCellMaxLength(6, False)
                        '表示用に値をセット
                        dgdMapping.ActiveCell.Value = GetZeiritsuName(editRow.ZeiritsuKbn)
                    End If
                    SetMRowValue(dgdMapping.ActiveMRowIndex, False, False)
                Case "KazeiKbn_Input"
                    If dgdMapping.ActiveCell.Text.Trim = String.Empty Then
                        editRow.SetKazeiKbnNull()
                    Else
                        ' The check is made on the cell Value, but the lookup converts the Text. A
                        ' non-numeric or unknown tax code clears both the row field and the cell.
                        If IsNumeric(dgdMapping.ActiveCell.Value) Then
                            If GetKazeiRow(CInt(dgdMapping.ActiveCell.Text)) Is Nothing Then
                                editRow.SetKazeiKbnNull()
                                dgdMapping.ActiveCell.Text = String.Empty
                            Else
                                editRow.NKazeiKbn = dgdMapping.ActiveCell.Value
                            End If
                        Else
                            editRow.SetKazeiKbnNull()
                            dgdMapping.ActiveCell.Text = String.Empty
                        End If
                    End If
                    SetMRowValue(dgdMapping.ActiveMRowIndex, False, False)
                Case "SeikyuKbn_Input"
                    ' The leave counts as a move when MoveStatus is -1 and the grid still has
                    ' focus. In that case the display text and the length cap are left as they
                    ' are.
                    Dim isMove As Boolean = e.MoveStatus = -1 AndAlso ActiveControl Is dgdMapping
                    Dim data As ZaiFwSeikyuKbnData = Nothing
                    If dgdMapping.ActiveCell.Text.Trim = String.Empty Then
                        editRow.SetSeikyuKbnNull()
                        SetCellMaxLength(4, False)    '入力文字数制限をセット
                    Else
                        ' Numeric text is looked up as a code. Any other text is matched against
                        ' MasterHyojiName in seikyuKbnList, and the first match is used.
                        If IsNumeric(dgdMapping.ActiveCell.Text) Then
                            data = GetSeikyuCodeData(NInt(dgdMapping.ActiveCell.Text))
                        Else
                            data = seikyuKbnList.Values.FirstOrDefault(Function(e1) e1.MasterHyojiName = dgdMapping.ActiveCell.Text)
                        End If
                        ' When nothing matches, both the row field and the cell value are cleared.
                        If data Is Nothing Then
                            editRow.SetSeikyuKbnNull()
                            dgdMapping.ActiveCell.Value = String.Empty
                            If Not isMove Then SetCellMaxLength(4, False)    '入力文字数制限をセット
                        Else
                            editRow.SeikyuKbn = data.SeikyuKbn
                            If Not isMove Then
                                SetCellMaxLength(4, False)    '入力文字数制限をセット
                                dgdMapping.ActiveCell.Value = data.MasterHyojiName
                            End If
                        End If
                    End If
                    SetMRowValue(dgdMapping.ActiveMRowIndex, False, False)

                Case "TokureiName", "AiteTokureiName" '特例
                    ' Both special-case columns write the same NTokureiName field. The cell value
                    ' is an index into the combo items, converted here with CInt.
                    editRow.NTokureiName = CType(CType(dgdMapping.ActiveCell.Editor, SuperiorComboEditor).Items(CInt(dgdMapping.ActiveCell.Value)), ListItemBase).Value
                Case "Tekiyo"
                    editRow.Tekiyo = dgdMapping.ActiveCell.Text
                    ' Empty text is stored as null first, and the checkbox rule below is applied
                    ' afterwards.
                    If editRow.Tekiyo = String.Empty Then
                        editRow.SetTekiyoNull()
                    End If
                    '摘要条件チェックボックスセット
                    If Not editRow.Tekiyo = String.Empty _
                        AndAlso (editRow.TekiyoConditions = "0" _
                                    OrElse editRow.TekiyoConditions = String.Empty) Then
                        editRow.NTekiyoConditions = "1"
                        dgdMapping(mrowIndex, "TekiyoConditions").Value = editRow.NTekiyoConditions
                        Return
                    End If
                    '摘要が空白の場合はチェックボックスにチェックが入っていればチェックを外す
                    If editRow.Tekiyo = String.Empty _
                        AndAlso editRow.TekiyoConditions <> "0" Then
                        editRow.NTekiyoConditions = "0"
                        dgdMapping(mrowIndex, "TekiyoConditions").Value = editRow.NTekiyoConditions
                        Return
                    End If
                Case "TekiyoConditions"
                    editRow.NTekiyoConditions = dgdMapping.ActiveCell.Value
                    'チェックボックスがNullの場合は0をセット
                    If editRow.IsTekiyoConditionsNull Then
                        editRow.NTekiyoConditions = "0"
                    End If
            End Select
        Catch ex As Exception
            ' Any failure in the handler is reported through ShowErrorMessage instead of
            ' propagating to the grid.
            ShowErrorMessage("セルの編集完了時の処理で例外が発生しました。", ex)
        Finally
            '再描画
            dgdMapping.Redraw = True
        End Try
    End Sub

#End Region

#Region "セル移動検証(上下キー)"
    ''' <summary>
    ''' セル移動検証(上下キー)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub dgdMapping_LeaveCell(sender As Object, e As GrapeCity.Win.ElTabelle.MLeaveCellEventArgs) Handles dgdMapping.LeaveCell
        ' Runs whenever the active cell loses focus and restores that cell's background before the
        ' next cell is shown.
        Try
            If DesignMode OrElse IsClosed Then Return
            Dim mrowIndex = dgdMapping.ActiveMRowIndex
            Dim cellKey = dgdMapping.ActiveCellKey
            ' The request-classification cell is coloured from the ControlKbn of the seikyuKbnData
            ' entry whose SeikyuKbn matches the row.
            If cellKey = "SeikyuKbn_Input" Then
                Dim viewRow = GetViewRow(-1)
                If viewRow Is Nothing Then Return
                Dim seikyuData = seikyuKbnData.FirstOrDefault(Function(e1) e1.SeikyuKbn = viewRow.NSeikyuKbn)
                ' When no entry matches, the ControlKbn of a newly constructed ZaiFwSeikyuKbnData
                ' is used for the colour.
                If seikyuData Is Nothing Then seikyuData = New ZaiFwSeikyuKbnData

                SetSeikyuKbnBackColor(dgdMapping.ActiveCell, mrowIndex, seikyuData.ControlKbn)
            Else
                ' Any other cell takes registBackColor when it lies on registMRowIndex, and an
                ' empty Color value otherwise.
                dgdMapping.ActiveCell.BackColor = If(mrowIndex = registMRowIndex, registBackColor, New Color)
            End If
            '各種ガイドクローズ
            AllGuideClose()
        Catch ex As Exception
            ' Failures are reported through ShowErrorMessage rather than interrupting the cell
            ' move.
            ShowErrorMessage("セルからフォーカスが外れる時の処理で例外が発生しました。", ex)
        End Try
    End Sub
#End Region

#End Region

End Class
