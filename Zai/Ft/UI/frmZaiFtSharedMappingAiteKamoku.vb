' Edits, in a multi-row grid, the mapping rows held in m_MappingData for one KamokuType ("1"),
' DataClass, Payment and Renban. Load sets focus keys, snapshots the data into m_MappingDataOrigin
' when master data is loaded, and calls InitData for labels, the payment combo and column widths.
' SetMappingView then filters m_mappingView, makes sure a leading row with AiteRenban 0 and a
' trailing blank row exist, and paints each record through SetMRowValue. IsValid checks the grid
' rows. DataSave drops empty rows, renumbers PreferenceOrder and refreshes the snapshot, and
' FormClosing compares the live rows with that snapshot to decide whether to ask about saving.
Option Explicit On
Option Strict On

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors
Imports GrapeCity.Win.Input
Imports System.ComponentModel

''' <summary>
'''  相手科目マッピング画面
''' </summary>
''' <remarks></remarks>
Public Class frmZaiFtSharedMappingAiteKamoku
    Inherits frmZaiFtSharedMappingBase

#Region "プロパティ"

#Region "内部プロパティ宣言"

    ''' <summary>連番</summary>
    Public Property Renban As Integer

    ''' <summary>
    ''' Selected index of cboPayments captured on Enter, so that Leave can put it back when the grid
    ''' under the old payment fails IsValid; it stays -1 until the combo is first entered.
    ''' </summary>
    Private paymantSelectBackup As Integer = -1

#End Region '内部プロパティ宣言

    ''' <summary>
    ''' Stamped onto every row GetNewMappingRow creates and used in every filter, comparison and
    ''' save here, so this form works only on rows whose KamokuType is "1". The header lookup in
    ''' InitData reads KamokuType "0" rows instead.
    ''' </summary>
    Friend Overrides ReadOnly Property KamokuType() As String
        Get
            Return "1"
        End Get
    End Property
#End Region

#Region "画面ロード時の処理"

    ''' <summary>
    ''' 画面ロード時の処理
    ''' </summary>
    ''' <param name="sender">イベントの原因</param>
    ''' <param name="e">イベントの引数</param>
    ''' <remarks></remarks>
    Private Sub frmZaiFtSharedMappingAiteKamoku_Load(sender As Object, e As EventArgs) _
        Handles MyBase.Load

        ' Order matters here. Focus keys and the snapshot are set before FromLoadProc, InitData
        ' fills labels and the combo, and only then is the view bound and the grid filled.
        ' isLoaded is set last, so FormClosing skips its change checks if any step threw.
        Try

#If DEBUG = 0 Then
            'デザイナー実行時のエラー回避
            If Me.DesignMode = True Then
                ' The guard exists only in builds where DEBUG is 0; it keeps designer hosting from
                ' running data code.
                Exit Sub
            End If
#End If

            'フォーカスの制御用の値をセット
            If ServiceType = ZaiFwConst.SharedImport.ServiceType.PassBookReceipt AndAlso DataClass = ZaiFwConst.SharedImport.DataClass.AccountingBook Then
                ' FocusKeyMostLeft names the first editable cell of a record, which differs by
                ' layout: AiteKamokuName for AccountingBook, ReceiptYoso for other PassBookReceipt
                ' data, and Contents otherwise. SetMappingView uses it to focus the row in
                ' registMRowIndex.
                FocusKeyMostLeft = "AiteKamokuName"
            ElseIf ServiceType = ZaiFwConst.SharedImport.ServiceType.PassBookReceipt Then

                FocusKeyMostLeft = "ReceiptYoso"
            Else
                FocusKeyMostLeft = "Contents"
            End If
            ' The top-row focus key is KamokuCode in every layout.
            FocusKeyMostLeftTopRow = "KamokuCode"

            'マスターデータロード時は、比較用マッピングデータへのコピーも行う
            If Me.isMasterDataLoad = True Then
                ' The copy is taken before SetMappingView adds any AiteRenban 0 row, and
                ' FormClosing matches edited rows against it by full key to detect unsaved
                ' changes.
                Me.m_MappingDataOrigin = CType(Me.m_MappingData.Copy(), ZaiSharedImportMappingData)
            End If

            'SF9非表示、SF12はボタン名を「閉じる」に変更。
            Me.uclBaseFunction.SF9KeyText = ""
            ' Both function keys are blanked and disabled before FromLoadProc runs.
            Me.uclBaseFunction.SF9Enabled = False
            Me.uclBaseFunction.SF12KeyText = ""
            Me.uclBaseFunction.SF12Enabled = False

            '親クラスのロード時の処理
            Me.FromLoadProc()

            ' InitData must run before the view is filtered, because GetFilterText and
            ' GetNewMappingRow read the selected item of cboPayments, which InitData fills and
            ' selects.
            Call InitData()

            ' The view sits over the shared table, so rows added to m_MappingData later appear in
            ' it whenever they match the RowFilter set in SetMappingView.
            m_mappingView = Me.m_MappingData.M_ZaiSharedImportMapping.DefaultView
            dgdMapping.Controller.ClearData()
            Call Me.SetMappingView()
            isLoaded = True

        Catch ex As Exception

            '画面メッセージ表示(Y_共通_実行時例外)
            UIUtil.ShowErrorMessage(
                "画面ロード時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

            '画面非表示処理
            Me.WindowState = FormWindowState.Minimized
            ' The form is minimised and hidden first so the failed form is not seen while CloseMe
            ' runs.
            Me.Hide()

            '画面を閉じる
            Me.CloseMe()

        End Try

    End Sub

#End Region

#Region "画面終了中の処理"

    ''' <summary>
    ''' 画面終了中の処理
    ''' </summary>
    ''' <param name="sender">イベントの原因</param>
    ''' <param name="e">イベントの引数</param>
    ''' <remarks></remarks>
    Private Sub frmZaiFtSharedMappingAiteKamoku_FormClosing(sender As Object, e As FormClosingEventArgs) _
        Handles MyBase.FormClosing

        ' Unsaved edits are detected in two ways: a row-by-row comparison with m_MappingDataOrigin
        ' that stops at the first difference, and a count of rows DataSave would keep, set against
        ' the snapshot's count, which catches added or removed rows.
        Try

#If DEBUG = 0 Then
            'デザイナー実行時のエラー回避
            If Me.DesignMode = True Then
                Exit Sub
            End If
#End If

            ' A form whose load did not finish closes without any save prompt.
            If Me.isLoaded = False Then
                Exit Sub
            End If

            'シートにフォーカスがある場合にKeyActionを行う
            If Me.ActiveControl Is dgdMapping Then dgdMapping.KeyAction(MKeyAction.FieldEnd)

            Dim changeFlg As Boolean = False
            Dim registCount As Integer = 0
            ' When cboPayments is visible the Payment test is dropped, so rows for every payment
            ' of this DataClass and Renban are compared, not only the payment on screen.
            For Each row As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow _
                In Me.m_MappingData.M_ZaiSharedImportMapping.Where(
                Function(x) x.KamokuType = Me.KamokuType AndAlso
                            x.DataClass = Me.DataClass.Value AndAlso
                            (Me.cboPayments.Visible OrElse x.Payment = Me.Payment.Value) AndAlso
                            x.Renban = Me.Renban)

                ' This always holds for rows from the filter above.
                If row.KamokuType = Me.KamokuType Then
                    Dim rowBase As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow _
                        = Me.m_MappingDataOrigin.M_ZaiSharedImportMapping.FindByJimushoIDNaibuIDServiceTypeKamokuTypeDataClassPaymentRenbanAiteRenban(row.JimushoID,
                                                                                              row.NaibuID,
                                                                                              row.ServiceType,
                                                                                              row.KamokuType,
                                                                                              row.DataClass,
                                                                                              row.Payment,
                                                                                              row.Renban,
                                                                                              row.AiteRenban)
                    Dim isRowEmpty As Boolean = Me.IsEmptyRow(row)
                    ' A row missing from the snapshot counts as an empty base row, so a new blank
                    ' row is not treated as a change.
                    Dim isRowBaseEmpty As Boolean = (rowBase Is Nothing OrElse Me.IsEmptyRow(rowBase))
                    ' Past this point at least one side is non-empty. If only one side is empty
                    ' the next test exits the loop, so rowBase is non-null in every later
                    ' comparison.
                    If Not (isRowEmpty AndAlso isRowBaseEmpty) Then

                        ' A change in emptiness or a moved row counts as a change. For example, a
                        ' row whose PreferenceOrder went from 2 to 3 sets changeFlg even if its
                        ' values are unchanged.
                        If isRowEmpty <> isRowBaseEmpty OrElse
                        row.PreferenceOrder <> rowBase.PreferenceOrder Then
                            changeFlg = True
                            Exit For
                        End If

                        ' Condition columns are compared only for rows whose AiteRenban is not 0,
                        ' because SetMRowValue disables those cells on the fixed row. Condition
                        ' codes are compared through ConditionsCheckValue, not as raw values.
                        If row.AiteRenban <> 0 AndAlso
                            (row.AiteKamokuName <> rowBase.AiteKamokuName OrElse
                            Me.ConditionsCheckValue(row.AiteKamokuNameConditions) <> Me.ConditionsCheckValue(rowBase.AiteKamokuNameConditions) OrElse
                            row.AiteHojoName <> rowBase.AiteHojoName OrElse
                            Me.ConditionsCheckValue(row.AiteHojoNameConditions) <> Me.ConditionsCheckValue(rowBase.AiteHojoNameConditions) OrElse
                            row.Contents <> rowBase.Contents OrElse
                            Me.ConditionsCheckValue(row.ContentsConditions) <> Me.ConditionsCheckValue(rowBase.ContentsConditions) OrElse
                            row.KingakuConditions <> rowBase.KingakuConditions) Then
                            changeFlg = True
                            Exit For
                        ElseIf row.Tekiyo <> rowBase.Tekiyo OrElse
                            Me.ConditionsCheckValue(row.TekiyoConditions) <> Me.ConditionsCheckValue(rowBase.TekiyoConditions) Then
                            changeFlg = True
                            Exit For
                        End If

                        If row.KamokuNaibuID <> rowBase.KamokuNaibuID OrElse
                            row.HojoNaibuID <> rowBase.HojoNaibuID OrElse
                            row.BumonNaibuID <> rowBase.BumonNaibuID Then
                            changeFlg = True
                            Exit For
                        End If

                        ' Tax columns count only when IsShohizeiEnable is True, the same rule
                        ' IsEmptyRow uses.
                        If Me.IsShohizeiEnable = True Then
                            If row.InputKbn <> rowBase.InputKbn OrElse
                                row.ZeiritsuKbn <> rowBase.ZeiritsuKbn OrElse
                                row.KazeiKbn <> rowBase.KazeiKbn OrElse
                                row.SeikyuKbn <> rowBase.SeikyuKbn OrElse
                                row.TokureiName <> rowBase.TokureiName Then
                                changeFlg = True
                                Exit For
                            End If
                        End If
                    End If

                    ' Counts the rows DataSave would keep: non-empty rows plus the AiteRenban 0
                    ' row, which DataSave never deletes. For example, the fixed row, two filled
                    ' rows and one blank row give registCount 3.
                    If isRowEmpty = False OrElse row.AiteRenban = 0 Then
                        registCount += 1
                    End If

                End If
            Next

            ' A different count means rows were added or removed. The snapshot side counts every
            ' matching row without the emptiness test, so the two agree only when the snapshot
            ' holds just the rows DataSave would keep, as it does after DataSave refreshes it.
            If registCount <> (From row As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow In Me.m_MappingDataOrigin.M_ZaiSharedImportMapping
                               Where row.KamokuType = Me.KamokuType AndAlso
                                     row.DataClass = Me.DataClass.Value AndAlso
                                     (Me.cboPayments.Visible OrElse row.Payment = Me.Payment.Value) AndAlso
                                     row.Renban = Me.Renban).Count Then
                changeFlg = True
            End If

            ' Yes validates and saves, and cancels the close if validation fails. No closes and
            ' discards the edits. Any other answer cancels the close.
            If changeFlg = True Then
                'Y_共通_終了時保存確認
                Dim result As DialogResult = UIUtil.ShowMessage(Me.UserContext, "Zai_Con_ClosingPreservationCheck", "", "", "", "", "", "")
                If result = DialogResult.Yes Then
                    If Me.IsValid = False Then
                        e.Cancel = True
                        Exit Sub
                    End If
                    ' DataSave sets DialogResult to OK, and the close already in progress goes on.
                    Me.DataSave()
                ElseIf result = DialogResult.No Then
                Else
                    e.Cancel = True
                    Exit Sub
                End If
            End If

        Catch ex As Exception

            '画面メッセージ表示(Y_共通_実行時例外)
            UIUtil.ShowErrorMessage(
                "画面終了中の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

#End Region

#Region "画面dispose中の処理"

    ''' <summary>
    ''' 画面終了中の処理
    ''' </summary>
    ''' <param name="sender">イベントの原因</param>
    ''' <param name="e">イベントの引数</param>
    ''' <remarks></remarks>
    Private Sub frmZaiFtSharedMappingAiteKamoku_Disposed(sender As Object, e As EventArgs) _
        Handles MyBase.Disposed

        ' Any exception during disposal is caught and dropped, so teardown continues.
        Try

#If DEBUG = 0 Then
            'デザイナー実行時のエラー回避
            If Me.DesignMode = True Then
                Exit Sub
            End If
#End If

            Call Me.DataDispose(False)

        Catch ex As Exception
        End Try

    End Sub

#End Region

#Region "区分使用制設定のフォーカス取得時の処理"

    ''' <summary>
    ''' 区分使用制設定のフォーカス取得時の処理
    ''' </summary>
    ''' <param name="sender">イベントの原因</param>
    ''' <param name="e">イベントの引数</param>
    ''' <remarks></remarks>
    Private Sub cboPayments_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles cboPayments.Enter

        Try

            ' Stored before the user can change the selection, so cboPayments_Leave can restore
            ' it.
            Me.paymantSelectBackup = cboPayments.SelectedIndex

        Catch ex As Exception

            '画面メッセージ表示(Y_共通_実行時例外)
            UIUtil.ShowErrorMessage(
                "区分選択のフォーカス取得時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

#End Region

#Region "区分使用制設定からフォーカスが外れる時の処理"

    ''' <summary>
    ''' 区分使用制設定からフォーカスが外れる時の処理
    ''' </summary>
    ''' <param name="sender">イベントの原因</param>
    ''' <param name="e">イベントの引数</param>
    ''' <remarks></remarks>
    Private Sub cboPayments_Leave(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles cboPayments.Leave

        Try
            ' Modified marks a user change. It is reset afterwards, so leaving again without a
            ' change does nothing.
            If Me.cboPayments.Modified Then
                ' IsValid checks the grid as it still stands, under the old payment, because the
                ' view is not refiltered until SetMappingView below. A failing check puts the old
                ' selection back, so the combo and the grid stay in step.
                Dim isValidResult As Boolean = Me.IsValid()
                If isValidResult = False Then
                    Me.cboPayments.SelectedIndex = Me.paymantSelectBackup
                Else
                    ' The FocusKeyTemporary cell of the first record is made activatable and
                    ' focused. The view is then rebuilt for the new payment, which GetFilterText
                    ' reads from the combo.
                    dgdMapping(0, Me.FocusKeyTemporary).CanActivate = True
                    Me.SetSheetFocus(0, Me.FocusKeyTemporary)
                    Call Me.SetMappingView()
                End If
                Me.cboPayments.Modified = False
            End If

        Catch ex As Exception

            '画面メッセージ表示(Y_共通_実行時例外)
            UIUtil.ShowErrorMessage(
                "区分選択からフォーカスが外れる時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try


    End Sub

#End Region


    ''' <summary>
    ''' セル内容通知イベント
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント発生時の情報</param>
    Private Sub dgdMapping_CellNotify(ByVal sender As Object, ByVal e As MCellNotifyEventArgs) _
        Handles dgdMapping.CellNotify

        ' Keeps the Tekiyo cell to at most two lines while typing. Extra line breaks are removed,
        ' each line is cut to a byte limit taken from tekiyoMaxLength, and the editor's MaxLength
        ' switches between 72 and 74 depending on whether a break is present.
        Try
            '摘要が変更されたとき、改行は1つまでに制限する
            If e.Name = CellNotifyEvents.ValueChanged AndAlso
               dgdMapping.ActiveCellKey = "Tekiyo" Then

                Dim editor As TextEditor = CType(dgdMapping.ActiveCell.Editor, TextEditor)
                Dim cellText As String = dgdMapping.ActiveCell.Text
                Dim cursorPosition As Integer = editor.CursorPosition

                ' Removing every CRLF shortens the text by 2 per break, so count is twice the
                ' number of breaks. For example, three breaks give count 6.
                Dim count As Integer = (cellText.Length - cellText.Replace(vbCrLf, "").Length)
                If count > 2 Then
                    ' Keeps one break by removing count / 2 - 1 of them, each time the last one
                    ' before the cursor, and moves the cursor back over the two removed
                    ' characters. With count 6 the loop runs twice and leaves one break.
                    For i As Integer = 1 To CInt(count / 2) - 1
                        Dim index As Integer = cellText.LastIndexOf(vbCrLf, cursorPosition - 1)
                        cellText = cellText.Substring(0, index) & cellText.Substring(index + vbCrLf.Length)
                        cursorPosition -= 2
                    Next
                End If

                If cellText.IndexOf(vbCrLf) <> -1 Then
                    ' With a break the cell's limit is 74, two more than the 72 allowed without
                    ' one, matching the two characters of CRLF.
                    If editor.MaxLength <> 74 Then
                        SetCellMaxLength(74, False, dgdMapping.ActivePosition, False)
                    End If

                    Dim lines As String() = Split(cellText, vbCrLf)
                    ' Each line gets half of tekiyoMaxLength - 2, measured as sJIS byte counts,
                    ' and MidB cuts the line to that many bytes.
                    If sJIS.GetByteCount(lines(0)) >= (tekiyoMaxLength - 2) / 2 Then
                        ' If the cursor was at or past the end of the first line, it sits in the
                        ' second line, so it moves left by the number of characters cut. For
                        ' example, a 40-character first line cut to 36 with the cursor at 45 moves
                        ' the cursor to 41.
                        Dim isOverEdit As Boolean = (lines(0).Length <= cursorPosition)
                        Dim srcLength As Integer = lines(0).Length
                        lines(0) = Framework.Library.Strings.MidB(lines(0), 1, CInt((tekiyoMaxLength - 2) / 2))
                        cursorPosition -= If(isOverEdit, srcLength - lines(0).Length, 0)
                    End If
                    If sJIS.GetByteCount(lines(1)) >= (tekiyoMaxLength - 2) / 2 Then
                        lines(1) = Framework.Library.Strings.MidB(lines(1), 1, CInt((tekiyoMaxLength - 2) / 2))
                    End If
                    ' vbNewLine is the same CRLF pair that the counts above use.
                    dgdMapping.ActiveCell.Text = lines(0) & vbNewLine & lines(1)
                    editor.CursorPosition = cursorPosition
                Else
                    If editor.MaxLength <> 72 Then
                        SetCellMaxLength(72, False, dgdMapping.ActivePosition, False)
                    End If
                    '第２行が無くなった場合の処理
                    If sJIS.GetByteCount(cellText) >= (tekiyoMaxLength - 2) Then
                        dgdMapping.ActiveCell.Text = Framework.Library.Strings.MidB(cellText, 1, tekiyoMaxLength - 2)
                        editor.CursorPosition = cursorPosition
                    End If
                End If
            End If

        Catch ex As Exception

            '画面メッセージ表示(Y_共通_実行時例外)
            UIUtil.ShowErrorMessage(
                "セル編集中の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

#Region "確認ボタン押下時の処理"

    ''' <summary>
    ''' Commits any pending cell edit, then validates, saves and closes. A failed validation keeps
    ''' the form open with focus on the cell IsValid reported.
    ''' </summary>
    Private Sub btnBaseAffirmation_Click(sender As Object, e As EventArgs) _
        Handles btnBaseAffirmation.Click
        Try
            'シートにフォーカスがある場合にKeyActionを行う
            If Me.ActiveControl Is dgdMapping Then dgdMapping.KeyAction(MKeyAction.FieldEnd)

            If Me.IsValid = False Then
                Exit Sub
            End If

            Call DataSave()
            'フォームを閉じる
            Me.Close()

        Catch ex As Exception

            '画面メッセージ表示(Y_共通_実行時例外)
            UIUtil.ShowErrorMessage(
                "確認ボタン押下時の処理で例外が発生しました",
                ex,
                MessageBoxButtons.OK,
                MessageBoxIcon.Error,
                False
            )
        End Try
    End Sub

#End Region

#Region "新しいマッピングデータを登録する"

    ''' <summary>
    ''' 新しいマッピングデータを登録する
    ''' </summary>
    ''' <param name="orderNumber">優先順位</param>
    ''' <remarks></remarks>
    Public Overrides Function GetNewMappingRow(Optional orderNumber As Integer = -1, Optional pramPayment As String = "") _
        As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow

        ' The row is created but not added to the table; the callers add it and call
        ' AcceptChanges.
        Dim newRow As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow =
            Me.m_MappingData.M_ZaiSharedImportMapping.NewM_ZaiSharedImportMappingRow

        '値セット
        newRow.JimushoID = Me.UserContext.JimushoID
        newRow.NaibuID = Me.UserContext.Komonsaki.NaibuID
        newRow.ServiceType = Me.ServiceType.Value
        newRow.KamokuType = Me.KamokuType
        newRow.DataClass = Me.DataClass.Value
        ' Payment comes from the combo when it is visible and from the Payment property otherwise.
        ' GetFilterText uses the same rule, so the new row matches the view filter.
        newRow.Payment = If(cboPayments.Visible,
                            cboPayments.SelectedItem.Value.ToString(),
                            Me.Payment.Value)
        newRow.Renban = Renban
        ' orderNumber 0 makes the fixed row with AiteRenban 0. Any other value takes the next
        ' AiteRenban within the same KamokuType, DataClass, Payment and Renban; for example,
        ' existing values 0, 1 and 3 give 4.
        If orderNumber = 0 Then
            newRow.AiteRenban = 0
        Else
            newRow.AiteRenban =
                (From row1 In Me.m_MappingData.M_ZaiSharedImportMapping
                 Where row1.KamokuType = newRow.KamokuType AndAlso
                       row1.DataClass = newRow.DataClass AndAlso
                       row1.Payment = newRow.Payment AndAlso
                       row1.Renban = newRow.Renban
                 Select row1.AiteRenban).DefaultIfEmpty(0).Max() + 1
        End If
        ' orderNumber -1 places the row after the highest PreferenceOrder in its KamokuType,
        ' DataClass and Payment group, across all Renban values. Otherwise the caller's order is
        ' used, including 0 for the fixed row, which sorts it first.
        If orderNumber = -1 Then
            newRow.PreferenceOrder =
                (From row1 In Me.m_MappingData.M_ZaiSharedImportMapping
                 Where row1.KamokuType = newRow.KamokuType AndAlso
                       row1.DataClass = newRow.DataClass AndAlso
                       row1.Payment = newRow.Payment
                 Select row1.PreferenceOrder).DefaultIfEmpty(0).Max() + 1
        Else
            newRow.PreferenceOrder = orderNumber
        End If
        newRow.IsAutoRegist = False
        newRow.IsPointPay = False

        ' Condition columns start at 0, which IsValid treats as no condition chosen and
        ' GetConditionsText shows as empty.
        newRow.ContentsConditions = "0"
        newRow.KingakuConditions = 0
        newRow.TekiyoConditions = "0"

        '行追加
        Return newRow

    End Function

#End Region

#Region "内部処理"

#Region "内部処理宣言"

    ''' <summary>
    ''' フォームコントロール初期設定処理
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub InitData()

#Region "【画面コントロール初期設定】"
        'タイトル
        If Me.ServiceType = ZaiFwConst.SharedImport.ServiceType.PassBookReceipt AndAlso
            Me.DataClass = ZaiFwConst.SharedImport.DataClass.AccountingBook Then
            Me.lblTrade.Text = "帳簿科目名称："
        End If

        '連番ヘッダー
        If Renban = 0 Then
            ' Renban 0 has no header row to look up, so RenbanZeroText is shown with no condition
            ' text.
            lblTradeName.Text = RenbanZeroText
            lblTradeNameConditions.Text = String.Empty
        Else
            ' For AccountingBook the header row is looked up with a single-space Payment instead
            ' of the form's Payment.
            Dim paymentValue As String = If(Me.DataClass = ZaiFwConst.SharedImport.DataClass.AccountingBook,
                        Space(1), Me.Payment.Value)
            ' The header comes from the KamokuType "0" row with the same DataClass, Payment and
            ' Renban. If no such row exists, both labels are cleared.
            Dim row As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow =
                Me.MappingData.M_ZaiSharedImportMapping.FirstOrDefault(
                    Function(w) w.KamokuType = "0" AndAlso
                                w.DataClass = Me.DataClass.Value AndAlso
                                w.Payment = paymentValue AndAlso
                                w.Renban = Me.Renban)
            If row IsNot Nothing Then
                If Me.ServiceType = ZaiFwConst.SharedImport.ServiceType.PassBookReceipt AndAlso
                    Me.DataClass = ZaiFwConst.SharedImport.DataClass.AccountingBook Then
                    ' Line breaks become spaces and each part is cut to 40 bytes with MidB.
                    ' Contents and its condition label are added after " : " only when Contents is
                    ' non-empty.
                    Me.lblTradeName.Text = Framework.Library.Strings.MidB(
                        row.TradeName.Replace(vbNewLine, " "), 1, 40)
                    Me.lblTradeNameConditions.Text = Me.GetConditionsText(row.TradeNameConditions)

                    If row.Contents <> String.Empty Then
                        Me.lblTradeName.Text += " : " &
                            Framework.Library.Strings.MidB(row.Contents.Replace(vbNewLine, " "), 1, 40)
                        Me.lblTradeNameConditions.Text += " : " & Me.GetConditionsText(row.ContentsConditions)
                    End If
                Else
                    Me.lblTradeName.Text = row.TradeName
                    Me.lblTradeNameConditions.Text = Me.GetConditionsText(row.TradeNameConditions)
                End If
            Else
                Me.lblTradeName.Text = String.Empty
                Me.lblTradeNameConditions.Text = String.Empty
            End If
        End If

        'ラベル 増額区分はここで表示に対応する増減区分をセットする
        If Me.ServiceType = ZaiFwConst.SharedImport.ServiceType.PassBookReceipt AndAlso
            Me.DataClass = ZaiFwConst.SharedImport.DataClass.AccountingBook Then
            ' Only this layout shows the payment panel. Its two items carry the matching Payment
            ' constants as their Value, while other layouts hide the panel and empty the combo.
            Me.pnlCategory2.Visible = True
            Me.cboPayments.Items.Clear()
            Me.cboPayments.Items.Add(New GrapeCity.Win.Input.ComboItem(
                                 0,
                                 Nothing,
                                 "増額",
                                 "",
                                 ZaiFwConst.SharedImport.Payment.PassBook_Deposit.Value))
            Me.cboPayments.Items.Add(New GrapeCity.Win.Input.ComboItem(
                                 0,
                                 Nothing,
                                 "減額",
                                 "",
                                 ZaiFwConst.SharedImport.Payment.PassBook_Withdrawals.Value))
            Me.lblPayments.Text = "増減区分"
        Else
            pnlCategory2.Visible = False
            Me.cboPayments.Items.Clear()
        End If
        If Me.cboPayments.Visible Then
            ' Selects the item whose Value equals Payment only when there is exactly one match;
            ' otherwise the first item is selected.
            Dim paymantFind As GrapeCity.Win.Input.MatchedComboItemCollection = Me.cboPayments.FindObject(Me.Payment.Value, GrapeCity.Win.Input.TargetMember.Value)
            If paymantFind IsNot Nothing AndAlso paymantFind.Count = 1 Then
                Me.cboPayments.SelectedItem = paymantFind.Item(0)
            Else
                Me.cboPayments.SelectedIndex = 0
            End If
            If Me.isMasterDataLoad = False Then
                ' Outside a master data load, the payment cannot be changed.
                Me.cboPayments.Enabled = False
            End If
        End If

#End Region
        'サービス種別・科目種別データクラス・支払方法でフィルタしたビューを作成
        MyBase.InitData()

        '帳簿科目の時、日計明細の入力区分、税率区分を非表示にする
        If Me.ServiceType = ZaiFwConst.SharedImport.ServiceType.PassBookReceipt Then
            ' Columns are hidden by setting their width to 0. PassBookReceipt hides column 0, plus
            ' columns 1 and 2 with the grid moved left 30 and widened 40 for AccountingBook, or
            ' columns 3 and 4 otherwise. Other service types hide columns 1 to 4.
            Me.dgdMapping.SetColumnWidth(0, 0)
            If Me.DataClass = ZaiFwConst.SharedImport.DataClass.AccountingBook Then
                Me.dgdMapping.SetColumnWidth(1, 0)
                Me.dgdMapping.SetColumnWidth(2, 0)
                dgdMapping.Location = New Drawing.Point(dgdMapping.Location.X - 30, dgdMapping.Location.Y)
                dgdMapping.Width += 40
            Else
                Me.dgdMapping.SetColumnWidth(3, 0)
                Me.dgdMapping.SetColumnWidth(4, 0)
            End If
        Else
            Me.dgdMapping.SetColumnWidth(1, 0)
            Me.dgdMapping.SetColumnWidth(2, 0)
            Me.dgdMapping.SetColumnWidth(3, 0)
            Me.dgdMapping.SetColumnWidth(4, 0)
        End If
    End Sub

    ''' <summary>
    ''' マッピングデータビューをセット
    ''' </summary>
    ''' <remarks></remarks>
    Friend Overrides Sub SetMappingView(Optional ByVal isFocus As Boolean = True)
        ' Returns without doing anything until Load has bound m_mappingView.
        If m_mappingView Is Nothing Then Exit Sub

        ' The filter narrows the shared table to this form's group, and the sort on
        ' PreferenceOrder makes the view's index order follow PreferenceOrder.
        m_mappingView.RowFilter = Me.GetFilterText()
        m_mappingView.Sort = "PreferenceOrder"

        '空行をセット
        If m_mappingView.Count = 0 OrElse
           Me.GetViewRow(0).AiteRenban <> 0 Then
            ' Makes sure the first view row is the fixed AiteRenban 0 row. It is created with
            ' PreferenceOrder 0, so it sorts ahead of rows that DataSave numbers from 1, and
            ' AcceptChanges marks it unchanged.
            Me.m_MappingData.M_ZaiSharedImportMapping.AddM_ZaiSharedImportMappingRow(
                Me.GetNewMappingRow(0, ""))
            Me.m_MappingData.M_ZaiSharedImportMapping.AcceptChanges()
        End If

        ' registMRowIndex is reset here. When master data is not being loaded and AiteKamokuRenban
        ' is set, it becomes the index of the view row whose AiteRenban equals AiteKamokuRenban.
        Me.registMRowIndex = -1
        If Me.isMasterDataLoad = False AndAlso Me.AiteKamokuRenban <> -1 Then
            Call Me.SetRegistMRowIndex()
        End If

        Call Me.SetAllRow()

        'データグリッドに行追加
        If m_mappingView IsNot Nothing Then
            '最終行が空でない場合、一行追加しておく
            If dgdMapping.MaxMRows = 1 OrElse Not IsEmptyRow(Me.GetViewRow(dgdMapping.MaxMRows - 1)) Then
                ' A blank trailing row is added when the grid holds a single record or its last
                ' record has content, so there is always an empty row to type into.
                Call AddNewRow()
            End If
        End If

        'フォーカスセット
        If isFocus Then
            ' Focus goes to KamokuCode of the first record, unless a row was found for
            ' registMRowIndex; that row gets focus in its leftmost editable cell instead.
            If Me.registMRowIndex = -1 Then
                Call Me.SetSheetFocus(0, "KamokuCode")
            Else
                Me.SetSheetFocus(Me.registMRowIndex, Me.FocusKeyMostLeft)
            End If
        End If
    End Sub

    ''' <summary>
    ''' マッピング値をセット
    ''' </summary>
    ''' <param name="mRowIndex"></param>
    ''' <remarks></remarks>
    Friend Overrides Sub SetMRowValue(mRowIndex As Integer, isBackColor As Boolean, Optional isRowAdd As Boolean = False,
                                      Optional isShohizeiOnly As Boolean = False)

        ' Redraw is turned off while cells are written and set back to its earlier value in
        ' Finally, even if a cell write throws.
        Dim beforeRedraw As Boolean = Me.dgdMapping.Redraw

        Try
            Me.dgdMapping.Redraw = False

            'アクティブな行と追加する行が同じ場合、アクティブ行の内容をセルに反映
            If isRowAdd = True Then
                ' When the row being painted is the active one, FieldEnd first ends the edit on it
                ' before its cells are rewritten.
                If Me.dgdMapping.ActiveMRowIndex = mRowIndex Then
                    Me.dgdMapping.KeyAction(MKeyAction.FieldEnd)
                End If
            End If

            Dim mapping As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow = Me.GetViewRow(mRowIndex)

            dgdMapping(mRowIndex, "ServiceType").Value = mapping.ServiceType
            dgdMapping(mRowIndex, "KamokuType").Value = mapping.KamokuType
            dgdMapping(mRowIndex, "DataClass").Value = mapping.DataClass
            dgdMapping(mRowIndex, "Payment").Value = mapping.Payment
            dgdMapping(mRowIndex, "Renban").Value = mapping.Renban
            dgdMapping(mRowIndex, "AiteRenban").Value = mapping.AiteRenban
            dgdMapping(mRowIndex, "PreferenceOrder").Value = mapping.PreferenceOrder

            ' Looked up before the isShohizeiOnly branch but used only inside it, by SetKamoku.
            Dim kamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Me.GetKamouRow(mapping.KamokuNaibuID)
            If isShohizeiOnly = False Then
                ' The fixed row disables its condition cells and puts fixed text in the Contents
                ' column of the active layout. The column suffix 3, 2 or none selects the
                ' AccountingBook, other PassBookReceipt or remaining layout, the same suffix
                ' IsValid builds in checkColumnName.
                If mapping.AiteRenban = 0 Then
                    If Me.ServiceType = ZaiFwConst.SharedImport.ServiceType.PassBookReceipt AndAlso
                       Me.DataClass = ZaiFwConst.SharedImport.DataClass.AccountingBook Then
                        'マッピング値をセル加工
                        dgdMapping(mRowIndex, "AiteKamokuName").Enabled = False
                        dgdMapping(mRowIndex, "AiteKamokuName").Value = String.Empty

                        dgdMapping(mRowIndex, "AiteKamokuNameConditions").Enabled = False
                        dgdMapping(mRowIndex, "AiteKamokuNameConditions").Value = String.Empty

                        dgdMapping(mRowIndex, "AiteHojoName").Enabled = False
                        dgdMapping(mRowIndex, "AiteHojoName").Value = String.Empty

                        dgdMapping(mRowIndex, "AiteHojoNameConditions").Enabled = False
                        dgdMapping(mRowIndex, "AiteHojoNameConditions").Value = String.Empty

                        dgdMapping(mRowIndex, "Contents3").Enabled = False
                        dgdMapping(mRowIndex, "Contents3").Value = "すべての条件に該当しない場合"
                        dgdMapping(mRowIndex, "ContentsConditions3").Enabled = False
                        dgdMapping(mRowIndex, "ContentsConditions3").Value = String.Empty
                        dgdMapping(mRowIndex, "KingakuConditions3").Enabled = False
                        dgdMapping(mRowIndex, "KingakuConditions3").Value = String.Empty

                        ' ReceiptYoso is cleared on the data row itself in the AccountingBook
                        ' layout, for the fixed row and for every other row.
                        mapping.SetReceiptYosoNull()
                    ElseIf Me.ServiceType = ZaiFwConst.SharedImport.ServiceType.PassBookReceipt Then
                        dgdMapping(mRowIndex, "ReceiptYoso").Enabled = False

                        dgdMapping(mRowIndex, "Contents2").Enabled = False
                        dgdMapping(mRowIndex, "ContentsConditions2").Enabled = False
                        dgdMapping(mRowIndex, "Contents2").Value = "すべての条件に該当しない場合"
                        dgdMapping(mRowIndex, "ContentsConditions2").Value = String.Empty
                        dgdMapping(mRowIndex, "KingakuConditions2").Enabled = False
                        dgdMapping(mRowIndex, "KingakuConditions2").Value = String.Empty
                    Else
                        dgdMapping(mRowIndex, "Contents").Enabled = False
                        dgdMapping(mRowIndex, "ContentsConditions").Enabled = False
                        dgdMapping(mRowIndex, "Contents").Value = "すべての条件に該当しない場合"
                        dgdMapping(mRowIndex, "ContentsConditions").Value = String.Empty

                        dgdMapping(mRowIndex, "KingakuConditions").Enabled = False
                        dgdMapping(mRowIndex, "KingakuConditions").Value = String.Empty
                    End If
                Else
                    If Me.ServiceType = ZaiFwConst.SharedImport.ServiceType.PassBookReceipt AndAlso
                       Me.DataClass = ZaiFwConst.SharedImport.DataClass.AccountingBook Then
                        'マッピング値をセル加工
                        dgdMapping(mRowIndex, "AiteKamokuName").Value = mapping.AiteKamokuName
                        dgdMapping(mRowIndex, "AiteKamokuNameConditions").Value = mapping.AiteKamokuNameConditions
                        dgdMapping(mRowIndex, "AiteHojoName").Value = mapping.AiteHojoName
                        dgdMapping(mRowIndex, "AiteHojoNameConditions").Value = mapping.AiteHojoNameConditions
                        dgdMapping(mRowIndex, "Contents3").Value = mapping.Contents
                        dgdMapping(mRowIndex, "ContentsConditions3").Value = mapping.ContentsConditions
                        dgdMapping(mRowIndex, "KingakuConditions3").Value = mapping.KingakuConditions

                        mapping.SetReceiptYosoNull()
                    ElseIf Me.ServiceType = ZaiFwConst.SharedImport.ServiceType.PassBookReceipt Then
                        Dim receiptYosoCombo As SuperiorComboEditor = CType(dgdMapping(mRowIndex, "ReceiptYoso").Editor, SuperiorComboEditor)
                        ' The combo cell receives the item found by matching ReceiptYoso against
                        ' the item values.
                        dgdMapping(mRowIndex, "ReceiptYoso").Value = receiptYosoCombo.FindString(mapping.ReceiptYoso, GrapeCity.Win.ElTabelle.Editors.TargetMember.Value)
                        dgdMapping(mRowIndex, "Contents2").Value = mapping.Contents
                        dgdMapping(mRowIndex, "ContentsConditions2").Value = mapping.ContentsConditions
                        dgdMapping(mRowIndex, "KingakuConditions2").Value = mapping.KingakuConditions
                    Else
                        dgdMapping(mRowIndex, "Contents").Value = mapping.Contents
                        dgdMapping(mRowIndex, "ContentsConditions").Value = mapping.ContentsConditions
                        dgdMapping(mRowIndex, "KingakuConditions").Value = mapping.KingakuConditions
                    End If
                End If

                'マッピング値をセル加工
                Call Me.SetKamoku(mRowIndex, kamokuRow, True)
            End If
            'マッピング値をセル加工
            '消費税利用可の場合、消費税項目のマッピング値をセル加工
            If Me.IsShohizeiEnable = True Then
                ' Tax cells are enabled and redrawn only when IsShohizeiEnable is True; otherwise
                ' they are disabled.
                Me.SetShohizeiInputColumnEnable(mRowIndex, True, mapping)
                Call Me.RedrawShohizeiKbn(mRowIndex, mapping)
            Else
                Me.SetShohizeiInputColumnEnable(mRowIndex, False, mapping)
            End If

            Call Me.SetRegistBackColor(mRowIndex)

            '請求区分名の背景色をセット
            Dim seikyukbn As ZaiFwSeikyuKbnData =
                seikyuKbnData.FirstOrDefault(Function(row) row.SeikyuKbn = mapping.SeikyuKbn)
            If seikyukbn Is Nothing Then seikyukbn = New ZaiFwSeikyuKbnData
            Me.SetSeikyuKbnBackColor(Me.dgdMapping(mRowIndex, "SeikyuKbn_Input"), mRowIndex, seikyukbn.ControlKbn)

            'マッピング値をセル加工
            dgdMapping(mRowIndex, "Tekiyo").Value = mapping.Tekiyo

            'マッピング条件をセル加工
            dgdMapping(mRowIndex, "TekiyoConditions").Value = mapping.TekiyoConditions

            '請求区分により変動する項目の可否及びリドロー
            If seikyukbn.ControlKbn = "1" Then
                ' ControlKbn "1" enables AiteTokureiName and selects the item that matches
                ' TokureiName; any other value disables and clears the cell.
                dgdMapping(mRowIndex, "AiteTokureiName").Enabled = True
                Dim aiteTokureiNameEditor As SuperiorComboEditor = CType(dgdMapping(mRowIndex, "AiteTokureiName").Editor, SuperiorComboEditor)
                dgdMapping(mRowIndex, "AiteTokureiName").Value = aiteTokureiNameEditor.FindString(mapping.TokureiName, GrapeCity.Win.ElTabelle.Editors.TargetMember.Value)
            Else
                dgdMapping(mRowIndex, "AiteTokureiName").Enabled = False
                dgdMapping(mRowIndex, "AiteTokureiName").Value = String.Empty
            End If

            'セルの文字数制限再設定
            Dim maxLength As Integer = If(mapping.Tekiyo.IndexOf(vbNewLine) <> -1, 74, 72)
            ' The limit follows the stored Tekiyo: 74 if it holds a line break, else 72, the same
            ' rule CellNotify applies while typing. It is set on the cell at column 10, subrow 0
            ' of this record.
            SetCellMaxLength(maxLength, False, New MPosition(mRowIndex, 10, 0), True)

        Finally

            Me.dgdMapping.Redraw = beforeRedraw

        End Try


    End Sub

    ''' <summary>
    ''' A linear search of the view for the first row whose AiteRenban equals AiteKamokuRenban. The
    ''' index stays -1 during a master data load, when AiteKamokuRenban is -1, or when no row
    ''' matches.
    ''' </summary>
    Friend Overrides Sub SetRegistMRowIndex()

        Me.registMRowIndex = -1
        If Me.isMasterDataLoad = False AndAlso Me.AiteKamokuRenban <> -1 Then
            For index As Integer = 0 To m_mappingView.Count - 1
                If GetViewRow(index).AiteRenban = Me.AiteKamokuRenban Then
                    Me.registMRowIndex = index
                    Exit For
                End If
            Next
        End If

    End Sub

    ''' <summary>
    ''' 処理制御名項目にバックカラーをセットする
    ''' </summary>
    ''' <param name="mRowIndex">マッピング参照行</param>
    ''' <remarks></remarks>
    Friend Overrides Sub SetRegistBackColor(ByVal mRowIndex As Integer)

        ' Negative indexes are ignored.
        If mRowIndex < 0 Then Exit Sub

        ' Nothing for a Color is Color.Empty, so records other than registMRowIndex have the
        ' highlight removed.
        Dim rowBackColor As Color = If(mRowIndex = registMRowIndex, registBackColor, Nothing)

        ' Covers subrows 0 to 3 and columns 0 to 10 of the record; only unlocked cells are
        ' recoloured.
        For rowCounter As Integer = 0 To 3
            For columnCounter As Integer = 0 To 10
                If dgdMapping(mRowIndex, columnCounter, rowCounter).Lock = False Then
                    dgdMapping(mRowIndex, columnCounter, rowCounter).BackColor = rowBackColor
                End If
            Next
        Next

    End Sub

    ''' <summary>
    ''' 行挿入処理
    ''' </summary>
    ''' <param name="mRowIndex">行番号(0起番)</param>
    ''' <remarks>mRowIndexの位置に空行を挿入する</remarks>
    Friend Overrides Sub AddNewRow(Optional mRowIndex As Integer = -1)

        ' mRowIndex -1 appends a row at the end. Any other value inserts a row at mRowIndex that
        ' takes over that row's PreferenceOrder, and every row from there down moves back by one.
        Dim beforeRedraw As Boolean = Me.dgdMapping.Redraw

        Try

            Me.dgdMapping.Redraw = False
            Dim replacePreferenceOrder As Integer = -1
            If mRowIndex <> -1 Then
                replacePreferenceOrder = Me.GetViewRow(mRowIndex).PreferenceOrder

                'ビュー上の優先順位をプラス1
                For counter As Integer = m_mappingView.Count - 1 To mRowIndex Step -1
                    ' Working up from the last row, each PreferenceOrder from mRowIndex onward
                    ' grows by 1, and each row stays below its already-raised neighbour so the
                    ' sorted view keeps its order. For example, orders 0, 1, 2, 3 with mRowIndex 2
                    ' become 0, 1, 3, 4, and the new row takes 2 and lands at index 2.
                    Dim mapping As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow = Me.GetViewRow(counter)
                    mapping.PreferenceOrder += 1
                Next
            End If

            'データセットに行追加
            Me.m_MappingData.M_ZaiSharedImportMapping.AddM_ZaiSharedImportMappingRow(
                Me.GetNewMappingRow(replacePreferenceOrder, ""))
            ' AcceptChanges right away marks the new row and the shifted orders as unchanged.
            Me.m_MappingData.M_ZaiSharedImportMapping.AcceptChanges()

            'データグリッドに行追加
            If mRowIndex <> -1 Then
                'ビュー内に行追加後、ビュー内のマッピング値をセル加工する。
                Me.dgdMapping.InsertMRow(mRowIndex, False)
            Else
                '最終行追加
                Me.dgdMapping.MaxMRows += 1
            End If

            Me.dgdMapping.Redraw = False
            If mRowIndex = -1 Then
                ' An appended record is painted with isRowAdd, so any active edit on it is ended
                ' first. After an insert, every record from the end up to mRowIndex is repainted,
                ' because each of those view rows moved by one.
                Call Me.SetMRowValue(Me.dgdMapping.MaxMRows - 1, True, isRowAdd:=True)
            Else
                For counter As Integer = Me.dgdMapping.MaxMRows - 1 To mRowIndex Step -1
                    Call Me.SetMRowValue(counter, True)
                Next
            End If

        Finally

            Me.dgdMapping.Redraw = beforeRedraw

        End Try

    End Sub

    ''' <summary>
    ''' A non-fixed row with AiteKamokuName, AiteHojoName, Contents or a KingakuConditions value is
    ''' never empty. Otherwise the row is empty when it has no KamokuNaibuID, HojoNaibuID or
    ''' BumonNaibuID and, only if IsShohizeiEnable is True, also no tax fields, Tekiyo or
    ''' TokureiName. With tax disabled, Tekiyo alone does not make a row non-empty.
    ''' </summary>
    Friend Overrides Function IsEmptyRow(row As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow) As Boolean

        If row.AiteRenban <> 0 AndAlso
           (row.AiteKamokuName <> String.Empty OrElse
            row.AiteHojoName <> String.Empty OrElse
            row.Contents <> String.Empty OrElse
            row.KingakuConditions <> 0) Then
            Return False
        End If

        If row.KamokuNaibuID = 0 AndAlso
           row.HojoNaibuID = 0 AndAlso
           row.BumonNaibuID = 0 AndAlso
           (Me.IsShohizeiEnable = False OrElse (Me.IsShohizeiEnable = True AndAlso
                                                row.InputKbn = String.Empty AndAlso
                                                row.ZeiritsuKbn = String.Empty AndAlso
                                                row.IsKazeiKbnNull = True AndAlso
                                                row.SeikyuKbn = String.Empty AndAlso
                                                row.Tekiyo = String.Empty AndAlso
                                                row.TokureiName = String.Empty)) Then
            Return True
        End If
        Return False

    End Function

    ''' <summary>
    ''' Scans grid records in order, skips empty ones, and stops at the first hard error; the checks
    ''' run in a fixed order, so each record reports its first failure. The check for rows without
    ''' conditions only records the row and lets the scan continue, so a hard error on a later row
    ''' still takes priority when the message is chosen.
    ''' </summary>
    Friend Overrides Function IsValid() As Boolean

        Dim errMessage As String = String.Empty
        Dim unConErrMessage As String = String.Empty
        Dim errColumnName As String = String.Empty
        Dim errRow As Integer = -1
        Dim checkColumnName As String

        'マッピング値、数値のチェック
        For index As Integer = 0 To dgdMapping.MaxMRows - 1
            Dim mapping As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow = Me.GetViewRow(index)
            If mapping IsNot Nothing Then

                If (IsEmptyRow(mapping)) Then Continue For

                Dim kamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Nothing

                ' checkColumnName is the suffix of the Contents columns for the current layout: 3,
                ' 2 or empty, matching SetMRowValue.
                checkColumnName = If(Me.ServiceType = ZaiFwConst.SharedImport.ServiceType.PassBookReceipt AndAlso
                                     Me.DataClass = ZaiFwConst.SharedImport.DataClass.AccountingBook, "3",
                                     If(Me.ServiceType = ZaiFwConst.SharedImport.ServiceType.PassBookReceipt, "2", ""))

                ' デフォルト行のチェック
                '相手～1が入力されていて、かつ科目が入力されているか
                If mapping.AiteRenban <> 0 AndAlso dgdMapping(index, "Contents" & checkColumnName).Text <> String.Empty AndAlso
                    dgdMapping(index, "ContentsConditions" & checkColumnName).Value.ToString = "0" Then
                    ' A non-fixed row with Contents text but condition "0" has no match rule
                    ' chosen, so the condition cell is reported as blank.
                    errMessage = "Zai_Err_InputBlank"
                    errColumnName = "ContentsConditions" & checkColumnName
                    errRow = index
                    Exit For
                End If

                If mapping.AiteRenban <> 0 AndAlso dgdMapping(index, "AiteKamokuName").Text <> String.Empty AndAlso
                    dgdMapping(index, "AiteKamokuNameConditions").Value.ToString = "0" Then
                    errMessage = "Zai_Err_InputBlank"
                    errColumnName = "AiteKamokuNameConditions"
                    errRow = index
                    Exit For
                End If
                If mapping.AiteRenban <> 0 AndAlso dgdMapping(index, "AiteHojoName").Text <> String.Empty AndAlso
                    dgdMapping(index, "AiteHojoNameConditions").Value.ToString = "0" Then
                    errMessage = "Zai_Err_InputBlank"
                    errColumnName = "AiteHojoNameConditions"
                    errRow = index
                    Exit For
                End If

                ' KamokuCode may be blank only on the fixed row. A non-blank code must resolve
                ' through GetKamouRow.
                If CStr(dgdMapping(index, "KamokuCode").Text).Trim() = String.Empty Then
                    If mapping.AiteRenban <> 0 Then
                        errMessage = "Zai_Err_InputBlank"
                        errColumnName = "KamokuCode"
                        errRow = index
                        Exit For
                    End If
                Else
                    kamokuRow = Me.GetKamouRow(CStr(dgdMapping(index, "KamokuCode").Text).Trim())
                    If kamokuRow Is Nothing Then
                        errMessage = "Zai_Err_KamokuCode"
                        errColumnName = "KamokuCode"
                        errRow = index
                        Exit For
                    End If
                End If

                '補助科目のチェック
                If (kamokuRow IsNot Nothing) AndAlso
                   kamokuRow.HojoShiyoKbn = True AndAlso
                   CStr(dgdMapping(index, "HojoCode").Text) <> String.Empty Then

                    ' The HojoCode is checked only when the kamoku uses sub-accounts and a code
                    ' was typed; a failure is reported on the KamokuCode cell.
                    Dim hojoRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow = Me.GetHojoRow(kamokuRow.KamokuNaibuID, dgdMapping(index, "HojoCode").Text.ToString())
                    If hojoRow Is Nothing Then
                        errMessage = "Zai_Err_HojoCode"
                        errColumnName = "KamokuCode"
                        errRow = index
                        Exit For
                    End If
                End If

                '文書科目計上部門または文書科目計上プロジェクトのみチェック
                If kamokuRow IsNot Nothing Then
                    ' AndAlso binds tighter than OrElse, so this reads as (bumon management
                    ' applies to both the basic info and the kamoku) or (project management
                    ' applies to both).
                    If Me.BasicInfoRow.BumonKanriShiyoKbn = True AndAlso kamokuRow.BumonShiyoKbn = True OrElse Me.BasicInfoRow.ProjectKanriShiyoKbn = True AndAlso kamokuRow.ProjectShiyoKbn = True Then
                        If Me.dgdMapping(index, "BumonCode").Text <> String.Empty Then
                            'マッピング参照行の部門をチェック
                            Dim bumonRow As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow =
                                Me.GetBumonRow(Me.dgdMapping(index, "BumonCode").Text.ToString(), kamokuRow)
                            Dim isBumonErr As Boolean = False
                            If bumonRow IsNot Nothing Then
                                '部門共通区分による存在チェック
                                Select Case bumonRow.KyotsuhiBumon
                                    ' KyotsuhiBumon "0" or "1" is accepted only when bumon
                                    ' management applies, and "5" or "6" only when project
                                    ' management applies. Any other value raises no error once the
                                    ' row is found.
                                    Case "0", "1"
                                        isBumonErr = If(Me.BasicInfoRow.BumonKanriShiyoKbn = True AndAlso kamokuRow.BumonShiyoKbn = True, False, True)
                                    Case "5", "6"
                                        isBumonErr = If(Me.BasicInfoRow.ProjectKanriShiyoKbn = True AndAlso kamokuRow.ProjectShiyoKbn = True, False, True)
                                End Select
                            End If

                            '存在しない場合はエラーを返す
                            If bumonRow Is Nothing OrElse isBumonErr Then
                                errMessage = "Zai_Err_BumonProjectCode"
                                errColumnName = "BumonCode"
                                errRow = index
                                Exit For
                            End If
                        End If
                    End If
                End If

                'マッピング参照行の課税区分コードをチェック
                If IsShohizeiEnable = True AndAlso dgdMapping(index, "KazeiKbn_Input").Text.ToString <> String.Empty Then
                    ' The KazeiKbn text is converted with CInt and must match an entry returned by
                    ' GetKazeiRow.
                    Dim kazeiKbnRow As ZaiFwKazeiKbnData = Me.GetKazeiRow(CInt(dgdMapping(index, "KazeiKbn_Input").Text))
                    If kazeiKbnRow Is Nothing Then
                        errMessage = "Zai_Err_SyohizeiKazeiKbn"
                        errColumnName = "KazeiKbn_Input"
                        errRow = index
                        Exit For
                    End If
                End If

                ' This check applies to every non-empty row, the fixed one included.
                If Me.dgdMapping(index, "Tekiyo").Text <> String.Empty AndAlso
                    dgdMapping(index, "TekiyoConditions").Value.ToString = "0" Then
                    errMessage = "Zai_Err_InputBlank"
                    errColumnName = "TekiyoConditions"
                    errRow = index
                    Exit For
                End If

                If mapping.AiteRenban <> 0 AndAlso
                   Me.DataClass = ZaiFwConst.SharedImport.DataClass.AccountingBook AndAlso
                   CStr(dgdMapping(index, "Contents" & checkColumnName).Text) = String.Empty AndAlso
                   CStr(dgdMapping(index, "AiteKamokuName").Text) = String.Empty AndAlso
                   CStr(dgdMapping(index, "AiteHojoName").Text) = String.Empty AndAlso
                   CStr(dgdMapping(index, "KamokuCode").Text).Trim <> String.Empty Then
                    ' A non-fixed AccountingBook row with a KamokuCode but no Contents,
                    ' AiteKamokuName or AiteHojoName would match without any condition. It is
                    ' recorded, but the scan continues, and a later such row replaces errRow and
                    ' errColumnName.
                    unConErrMessage = My.Resources.frmZaiFtSharedMappingJiKamoku_AiteKamokuUnConditions
                    errColumnName = "AiteKamokuName"
                    errRow = index
                End If
            End If
        Next

        '入力不正がある場合はエラー（フォーカス移動）
        If errMessage <> String.Empty Then
            ' Hard errors are shown from message IDs through the user context, while the case
            ' without conditions shows a resource text. Both paths move focus to the reported cell
            ' and return False.
            SetSheetFocus(errRow, errColumnName)
            UIUtil.ShowMessage(Me.UserContext, errMessage, "", "", "", "", "", "")
            dgdMapping.Focus()
            Return False

        ElseIf unConErrMessage <> String.Empty Then
            SetSheetFocus(errRow, errColumnName)
            UIUtil.ShowErrorMessage(unConErrMessage, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            dgdMapping.Focus()
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' Deletes blank non-fixed rows of this KamokuType across every DataClass, Payment and Renban,
    ''' renumbers PreferenceOrder from 1 within each group, commits, refreshes the snapshot and sets
    ''' DialogResult to OK.
    ''' </summary>
    Friend Overrides Sub DataSave()

        'データセットへ反映
        '空行の行削除
        For index As Integer = Me.m_MappingData.M_ZaiSharedImportMapping.Rows.Count - 1 To 0 Step -1
            ' The loop walks backwards so that removals do not shift indexes still to be visited.
            ' The fixed AiteRenban 0 row is never deleted.
            Dim row As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow = Me.m_MappingData.M_ZaiSharedImportMapping(index)
            If row.KamokuType = Me.KamokuType AndAlso
               row.AiteRenban <> 0 AndAlso
               IsEmptyRow(row) Then

                CType(Me.m_MappingData.M_ZaiSharedImportMapping.Rows(index), DataRow).Delete()
            End If
        Next

        Dim combKey As String = String.Empty
        Dim newCombkey As String

        Dim preferenceOrder As Integer = 1
        ' Select skips the rows deleted above and leaves out the fixed row, so that row keeps
        ' PreferenceOrder 0 and stays first. The sort brings each key group together in its
        ' current order.
        Dim rows As DataRow() = m_MappingData.M_ZaiSharedImportMapping.Select(
                                                            String.Format("KamokuType='{0}' AND AiteRenban<>0", KamokuType),
                                                            "ServiceType ASC, KamokuType ASC, DataClass ASC, Payment ASC, Renban ASC, PreferenceOrder ASC"
                                                        )
        For Each rowTemp In rows
            Dim row As ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow = DirectCast(rowTemp, ZaiSharedImportMappingData.M_ZaiSharedImportMappingRow)
            newCombkey = String.Format("{0}:{1}:{2}:{3}:{4}", row.ServiceType, row.KamokuType, row.DataClass, row.Payment, row.Renban)

            ' Each new combination of ServiceType, KamokuType, DataClass, Payment and Renban
            ' restarts the numbering. For example, orders 2, 5 and 9 in one group become 1, 2 and
            ' 3.
            If combKey <> newCombkey Then
                combKey = newCombkey
                preferenceOrder = 1
            End If

            row.PreferenceOrder = preferenceOrder
            preferenceOrder += 1
        Next
        ' AcceptChanges removes the deleted rows and marks the renumbering unchanged before the
        ' snapshot below is taken, so FormClosing finds no difference right after a save.
        Me.m_MappingData.M_ZaiSharedImportMapping.AcceptChanges()

        '比較用マッピングデータへのコピーも行う
        Me.m_MappingDataOrigin = CType(Me.m_MappingData.Copy(), ZaiSharedImportMappingData)

        '呼び出し元にOKを返す
        Me.DialogResult = DialogResult.OK

    End Sub

    ''' <summary>
    ''' フィルタテキストを取得する
    ''' </summary>
    ''' <param name="isAllKamoku">全科目フラグ</param>
    ''' <remarks></remarks>
    Private Function GetFilterText(Optional ByVal isAllKamoku As Boolean = False) As String

        ' Builds the RowFilter from equality tests joined by AND, with string columns quoted and
        ' Renban unquoted as a number. Payment follows the same combo-or-property rule as
        ' GetNewMappingRow.
        Dim filters As New List(Of String)

        'サービス種別、科目種別、科目種別データクラス、支払方法、連番
        filters.Add(String.Format("ServiceType = '{0}'", Me.ServiceType))
        filters.Add(String.Format("KamokuType = '{0}'", Me.KamokuType))
        filters.Add(String.Format("DataClass = '{0}'", Me.DataClass))
        filters.Add(String.Format("Payment = '{0}'", If(cboPayments.Visible, cboPayments.SelectedItem.Value.ToString, Me.Payment.Value)))
        filters.Add(String.Format("Renban = {0}", Renban))
        Return String.Join(" AND ", filters.ToArray())

    End Function

#End Region

    Private Function GetConditionsText(conditions As String) As String
        Dim conditionsName As String

        ' Maps condition codes "1" to "4" to their labels; "0" and any other value give an empty
        ' string, which is how InitData shows a header without a condition.
        Select Case conditions
            Case "1"
                conditionsName = "(含む)"
            Case "2"
                conditionsName = "(前方が一致)"
            Case "3"
                conditionsName = "(後方が一致)"
            Case "4"
                conditionsName = "(完全に一致)"
            Case Else
                conditionsName = String.Empty
        End Select

        Return conditionsName
    End Function

#End Region
End Class
