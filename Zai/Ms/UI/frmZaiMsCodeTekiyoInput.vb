' Edits the code-description master: a sheet with one row per description code, whose columns hold
' the description, its reading, the debit/credit category, tax category code, tax rate, input
' category, billing category and special-case name. Load takes the data sets from the parent form,
' and PageAfterSelect fills the combos and rows from tekiyoCodeData. Cell and key events then
' steer the cursor and enable or disable the category columns through IsKazeiKbnSettei, which asks
' a service gateway for defaults. PageBeforeSelect and the confirm button validate with
' IsAllCheck, and GetData writes the sheet back and records each touched ID in updateZeiritsuData.
' The isNoLeaveCell flag mutes the leave and value-change handlers during cursor moves made in
' code.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports System.Collections.ObjectModel
Imports System.Text
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway

Partial Public Class frmZaiMsCodeTekiyoInput
    Inherits TreePageBase2

#Region "定数定義"
    ''' <summary>開始行</summary>
    Private Const StartRow As Integer = 0

    ''' <summary>終了行</summary>
    Private Const EndRow As Integer = 999

    ''' <summary>Combo0</summary>
    Private Const Combo0 As String = "0"

    ''' <summary>Combo2</summary>
    Private Const Combo2 As String = "2"

    ''' <summary>F6</summary>
    Private Const F6Text As String = "行追加"

    ''' <summary>F7</summary>
    Private Const F7Text As String = "行挿入"

    ''' <summary>F8</summary>
    Private Const F8Text As String = "行クリア"

    ''' <summary>SF2</summary>
    Private Const SF2Text As String = "案内前進"

    ''' <summary>SF3</summary>
    Private Const SF3Text As String = "案内後退"

    ''' <summary>SF8</summary>
    Private Const SF8Text As String = "行複写"

    ''' <summary>SF9</summary>
    Private Const SF9Text As String = "一括ｸﾘｱ"

    ''' <summary>ErrＭ45</summary>
    Private Const ZaiErrSelectKariKashi As String = "Zai_Err_SelectKariKashi"

    ''' <summary>ErrＭ45</summary>
    Private Const ZaiErrSelectTax As String = "Zai_Err_SelectTax"

    ''' <summary>ErrＭ45</summary>
    Private Const ZaiErrSelectInput As String = "Zai_Err_SelectInput"

    ''' <summary>ErrＭ45</summary>
    Private Const ZaiErrSelectSeikyu As String = "Zai_Err_SelectSeikyu"

    ''' <summary>ErrＭ41</summary>
    Private Const ZaiErrSyohizeiKazeiKbn As String = "Zai_Err_SyohizeiKazeiKbn"

    ''' <summary>
    ''' 消費税処理方法（税抜）定数
    ''' </summary>
    ''' <remarks></remarks>
    Private Const ShohizeiShoriHohoZeinuki As String = "0"

    ''' <summary>
    ''' 入力区分（税外）定数
    ''' </summary>
    Private Const InputKbnZeiGai As String = "税外"

    ''' <summary>
    ''' 入力区分（税抜）定数
    ''' </summary>
    Private Const InputKbnZeinuki As String = "税抜き"

    ''' <summary>
    ''' 入力区分（税込）定数
    ''' </summary>
    Private Const InputKbnZeikomi As String = "税込み"

    ''' <summary>
    ''' 請求区分（有）定数
    ''' </summary>
    Private Const SeikyuKbnAri As String = "1"

    ''' <summary>
    ''' 入力区分（なし)定数
    ''' </summary>
    Private Const KbnZero As String = "0"

    ''' <summary>
    ''' 入力区分（なし）定数
    ''' </summary>
    Private Const KbnOne As String = "1"

    ''' <summary>
    ''' 入力区分（なし）定数
    ''' </summary>
    Private Const KbnTwo As String = "2"

#End Region

    ''' <summary>
    ''' Found by control name on the parent form in Load; every function-key caption and enabled
    ''' flag on this page is set through it.
    ''' </summary>
    Private uclBaseFunction As Framework.UI.JalnorexFunctionControl
    '共通項目
    Private userContext As UserContextData
    ''' <summary>
    ''' These data sets are taken from the parent form's ResultData in Load and are read by the
    ''' gateway calls and combo builders for the whole life of the page.
    ''' </summary>
    Private basicInfoData As ZaiBasicInfoData
    ''' <summary>
    ''' Holds the stored description rows; GetData adds, updates and removes its rows, keyed by the
    ''' three-digit CodeTekiyoID derived from the sheet row.
    ''' </summary>
    Private tekiyoCodeData As ZaiTekiyoCodeData
    Private zeiritsuData As ZaiZeiritsuData
    Private kbnNameInfoData As ZaiKbnNameInfoData
    Private komonsakiInfoData As CmmKomonsakiInfoData
    Private komonsakiEarlyShohizeiInfoData As CmmKomonsakiEarlyShohizeiInfoData
    ''' <summary>
    ''' Receives the CodeTekiyoID of each row that GetData inserts, changes or deletes;
    ''' AddUpdateZeiritsuData keeps each ID only once.
    ''' </summary>
    Private updateZeiritsuData As ArrayList
    Private invoiceTokureiInfoData As ZaiInvoiceTokureiInfoData
    ''' <summary>
    ''' Built by SetComboList. Its index order fixes the text GetZeiritsuText returns, and
    ''' IsKazeiKbnSettei uses its last element as the default tax rate.
    ''' </summary>
    Private zeiritsuKbnList As ZaiFwZeiritsuListData()
    Private kariKashiKbnList As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow()
    Private inputKbnList As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow()
    Private seikyuKbnData As ReadOnlyCollection(Of ZaiFwSeikyuKbnData)
    ''' <summary>
    ''' Set in Load when the client's KazeiKbn is "0" and MenzeiShohizeiCalcKbn is false. All
    ''' category columns then stay disabled, IsAllCheck skips validation and PageAfterSelect skips
    ''' per-row setup.
    ''' </summary>
    Private isGraySet As Boolean = False
    ''' <summary>
    ''' False while PageAfterSelect fills the sheet, so IsKazeiKbnSettei does not raise its
    ''' tax-category error for stored codes; it becomes true only once a fill pass has finished
    ''' every row.
    ''' </summary>
    Private isInput As Boolean
    ''' <summary>
    ''' Raised around cursor moves and message boxes started in code, so LeaveEdit, LeaveCell, Leave
    ''' and CellValueChanged return at once instead of validating or moving the cursor again.
    ''' </summary>
    Private isNoLeaveCell As Boolean

#Region "フリガナimeオブジェクト"
    ''' <summary>
    ''' Replaced in Load by the sheet's own IME handler; because the field is WithEvents,
    ''' Furigana_ResultString follows the new object.
    ''' </summary>
    Friend WithEvents furigana As New GrapeCity.Win.ElTabelle.ImeHandler
#End Region

    ''' <summary>
    ''' テンポラリフリガナ
    ''' </summary>
    Private tmpFurigana As String = ""

    ''' <summary>変更前の課税区分</summary>
    Private beforeKazeiKbn As String

    ''' <summary>課税区分エラーフラグ</summary>
    Friend isKazeiKbnError As Boolean = False

    ''' <summary>離れる前に課税区分コードのチェック処理を行うかのフラグ</summary>
    Private isFinishedPageAfterSelect As Boolean = False

    ''' <summary>
    ''' 指定日付の保存されている無効課税区分の存在チェックしたデータ
    ''' </summary>
    ''' <remarks></remarks>
    Private isInvalidKazeiKbnUse As ZaiFwInvalidKazeiKbnUseSettingData

    ''' <summary>
    ''' 画面ロード処理
    ''' </summary>
    Private Sub frmZaiMsCodeTekiyoInput_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only a local view of the parent form; the data it exposes is copied into fields so that
        ' later handlers do not need the parent.
        Dim frmParent As frmZaiMsTekiyoInput
        Try
            ' ProcessDialogKey in this class handles Shift+Enter and Shift+Tab on this button
            ' itself.
            MyBase.btnAffirmation.MoveShiftEnter = False
            ' If the parent lacks this control, or it is another type, the exception is caught
            ' below, a message is shown and the parent form closes.
            uclBaseFunction = CType(UIUtil.FindControl(Me.ParentForm, "uclBaseFunction"), JalnorexFunctionControl)
            frmParent = CType(Me.ParentForm, frmZaiMsTekiyoInput)
            userContext = frmParent.UserContext
            basicInfoData = frmParent.ResultData.ZaiBasicInfoData
            tekiyoCodeData = frmParent.ResultData.ZaiTekiyoCodeData
            zeiritsuData = frmParent.ResultData.ZaiZeiritsuData
            kbnNameInfoData = frmParent.ResultData.ZaiKbnNameInfoData
            komonsakiInfoData = frmParent.ResultData.CmmKomonsakiInfoData
            komonsakiEarlyShohizeiInfoData = frmParent.ResultData.CmmKomonsakiEarlyShohizeiInfoData
            updateZeiritsuData = frmParent.ResultData.UpdateTekiyoCodeData
            seikyuKbnData = frmParent.SeikyuKbnData
            invoiceTokureiInfoData = frmParent.ResultData.InvoiceTokureiInfoData
            ' The guide receives the client's tax type, business type and invalid-code usage
            ' before InitializeGuide runs.
            guiKazeiKbnGuide.ParentForm = CType(Me.ParentForm, FormBase)
            guiKazeiKbnGuide.KazeiType = komonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn
            guiKazeiKbnGuide.JigyobunruiType = komonsakiInfoData.M_CmmKomonsakiInfo(0).JigyobunruiKbn
            ' Computed once from the stored rows; the same result also goes into every gateway
            ' call made by IsKazeiKbnSettei and IsComboCheck.
            isInvalidKazeiKbnUse = GetInvalidKazeiKbnUse()
            guiKazeiKbnGuide.IsInvalidKazeiKbnUse = isInvalidKazeiKbnUse
            guiKazeiKbnGuide.InitializeGuide()
            furigana = dgdCodeTekiyo.Ime
            ' Setting the radio button raises its CheckedChanged handler, so the sheet starts with
            ' horizontal Enter movement.
            optCursorIdoSettei0.Checked = True
            ' Example: client KazeiKbn "0" and MenzeiShohizeiCalcKbn false gives isGraySet true,
            ' and columns 2 to 7 are disabled on every sheet row.
            If komonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn.Equals("0") AndAlso Not basicInfoData.M_ZaiBasicInfo(0).MenzeiShohizeiCalcKbn Then
                isGraySet = True
                For row As Integer = 0 To dgdCodeTekiyo.MaxMRows - 1
                    KbnEnableFalse(row)
                Next
            End If
            isInput = False
            ' Enter and Tab are handled by dgdCodeTekiyo_KeyDown, so the grid's own focus movement
            ' on Enter and moving out on Tab are switched off.
            dgdCodeTekiyo.Controller.IsFocusMoveOnEnter = False
            dgdCodeTekiyo.Controller.IsCellMoveOnTab = True
            dgdCodeTekiyo.Controller.IsMoveOnTab = False
            dgdCodeTekiyo.DisabledBackColor = System.Drawing.SystemColors.Control
            dgdCodeTekiyo.Controller.IsSubstituteTextEditor = True
            dgdCodeTekiyo.Controller.InitCell()
        Catch ex As Exception
            ' Any failure while wiring the page shows this message and then closes the whole
            ' parent form rather than leaving a half-set page.
            UIUtil.ShowErrorMessage("コード摘要登録・訂正画面のLoad処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            Me.ParentForm.Close()
        Finally
            frmParent = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' ページ遷移後処理
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()
        Dim kazeiKbn As String
        Dim tekiyoCodeRows As ZaiTekiyoCodeData.M_ZaiTekiyoCodeRow()
        Try
            ' Held false until every row is filled, so IsAllCheck does no validation if called
            ' mid-fill or after the fill stopped early.
            isFinishedPageAfterSelect = False
            uclBaseFunction.SF9Enabled = True
            uclBaseFunction.SF9KeyText = SF9Text
            ' Clears columns 0 to 6 of every row before reloading; column 7 is written by
            ' SetCombKbn for each stored row.
            dgdCodeTekiyo.Clear(New MRange(0, 0, 0, dgdCodeTekiyo.MaxMRows - 1, 6, 0))
            ' The combo lists must exist before SetCombKbn and GetKbn run, because both translate
            ' between codes and display text through them.
            SetComboList()
            For row As Integer = 0 To EndRow
                ' Row index is the code: row 12 looks up CodeTekiyoID "012", so a gap in stored
                ' codes leaves that sheet row empty.
                tekiyoCodeRows = GetZaiTekiyoCodeRow(row, tekiyoCodeData)
                If 0 < tekiyoCodeRows.Length Then
                    dgdCodeTekiyo(row, 0, 0).Value = tekiyoCodeRows(0).Tekiyo
                    dgdCodeTekiyo(row, 1, 0).Value = tekiyoCodeRows(0).Furigana
                    ' A DBNull tax category code leaves column 3 empty, which IsKazeiKbnSettei
                    ' then treats as no category.
                    If Not IsDBNull(tekiyoCodeRows(0).NKazeiKbn) Then
                        dgdCodeTekiyo(row, 3, 0).Value = tekiyoCodeRows(0).NKazeiKbn
                    End If
                    ' Stored codes are turned into combo display text; codes not found in the
                    ' lists leave those columns as they are.
                    SetCombKbn(row, tekiyoCodeRows(0).ZeiRituKbn, tekiyoCodeRows(0).KariKashiKbn, tekiyoCodeRows(0).InputKbn, tekiyoCodeRows(0).SeikyuKbn, tekiyoCodeRows(0).TokureiName)
                End If
                If Not isGraySet Then
                    If dgdCodeTekiyo(row, 3, 0).Value Is Nothing Then
                        kazeiKbn = String.Empty
                    Else
                        kazeiKbn = CStr(dgdCodeTekiyo(row, 3, 0).Value)
                    End If
                    ' If the gateway returns nothing for this row the fill stops here, later rows
                    ' stay empty and isFinishedPageAfterSelect stays false.
                    If Not IsKazeiKbnSettei(row, kazeiKbn) Then
                        Return
                    End If
                    ' Column 7 is enabled only when the billing category shown in column 6 allows
                    ' it.
                    SetTokureiEnable(row)
                End If
            Next
            If Not isInput Then
                isInput = True
            End If
            isFinishedPageAfterSelect = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("コード摘要登録・訂正画面のページ遷移処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' ページ遷移前処理
    ''' </summary>
    Protected Overrides Function PageBeforeSelect() As Boolean
        Try
            ' While the sheet has focus and the last tax category check failed, the guide is shown
            ' again and True is returned without saving.
            If dgdCodeTekiyo.Focused AndAlso isKazeiKbnError Then
                uclBaseFunction.SF2KeyText = SF2Text
                uclBaseFunction.SF2Enabled = True
                uclBaseFunction.SF3KeyText = SF3Text
                uclBaseFunction.SF3Enabled = True
                guiKazeiKbnGuide.TargetMRowSheetPosition = dgdCodeTekiyo.ActivePosition
                guiKazeiKbnGuide.DisplayGuide()
                Return True
            End If
            ' IsAllCheck returns True when it found an error and has already moved focus to the
            ' bad cell.
            If IsAllCheck() Then
                Return True
            End If
            ' Reaching here means no error: the sheet is written back, and the flag reset makes
            ' IsAllCheck skip until the page is filled again.
            PageSave()
            isFinishedPageAfterSelect = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ページ遷移前処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
        Return False
    End Function

    ''' <summary>
    ''' カーソル移動設定変更
    ''' </summary>
    Private Sub optCursorIdoSettei0_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optCursorIdoSettei1.CheckedChanged, optCursorIdoSettei0.CheckedChanged
        ' One handler serves both radio buttons: option 1 makes Enter move down the column,
        ' anything else moves across the row.
        Try
            If optCursorIdoSettei1.Checked Then
                dgdCodeTekiyo.EnterMoveDirection = JalnorexMultiRowSheetEx.Direction.Vertical
            Else
                dgdCodeTekiyo.EnterMoveDirection = JalnorexMultiRowSheetEx.Direction.Horizontal
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("カーソル移動設定のCheckedChanged処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' フリガナ取得
    ''' </summary>
    Private Sub Furigana_ResultString(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.ResultStringEventArgs) Handles furigana.ResultString
        Try
            ' Each IME result is appended, so the text holds every reading entered since
            ' dgdCodeTekiyo_EnteredCell last reset it.
            tmpFurigana &= e.ReadString
        Catch ex As Exception
            UIUtil.ShowErrorMessage("フリガナのResultString処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' コード摘要シートの編集終了処理
    ''' </summary>
    Private Sub dgdCodeTekiyo_LeaveEdit(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.MLeaveEditEventArgs) Handles dgdCodeTekiyo.LeaveEdit
        Dim col, row As Integer
        Try
            ' Edits ended by code, such as restoring the old tax category, must not be checked
            ' again here.
            If isNoLeaveCell Then
                Return
            End If
            row = dgdCodeTekiyo.ActivePosition.MRow
            col = dgdCodeTekiyo.ActivePosition.Column
            ' Leaving a tax category edit runs the full category setup; on failure the edit is
            ' cancelled and the error flag keeps the cursor in the cell.
            If col = 3 Then
                If Not IsKazeiKbnSettei(row, dgdCodeTekiyo.ActiveCell.Text) Then
                    isKazeiKbnError = True
                    e.Cancel = True
                    Return
                End If
                isKazeiKbnError = False
                SetTokureiEnable(row)
            End If
            ' Only columns 2 to 6 carry error marks set by the checks, so only those are cleared
            ' when their edit ends.
            Select Case col
                Case 2
                    dgdCodeTekiyo.Controller.ClearCellError(New MPosition(row, 2, 0))
                Case 3
                    dgdCodeTekiyo.Controller.ClearCellError(New MPosition(row, 3, 0))
                Case 4
                    dgdCodeTekiyo.Controller.ClearCellError(New MPosition(row, 4, 0))
                Case 5
                    dgdCodeTekiyo.Controller.ClearCellError(New MPosition(row, 5, 0))
                Case 6
                    dgdCodeTekiyo.Controller.ClearCellError(New MPosition(row, 6, 0))
            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage("コード摘要登録・訂正画面のセル移動処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' コード摘要シートのセル移動処理
    ''' </summary>
    Private Sub dgdCodeTekiyo_LeaveCell(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.MLeaveCellEventArgs) Handles dgdCodeTekiyo.LeaveCell
        Dim col, row As Integer
        Try
            If isNoLeaveCell Then
                Return
            End If
            row = dgdCodeTekiyo.ActivePosition.MRow
            col = dgdCodeTekiyo.ActivePosition.Column
            ' Custom movement applies only when leaving column 3 by MoveStatus -1, NextCell or
            ' PreviousCell; other moves keep the grid's target.
            If col = 3 Then
                If e.MoveStatus = -1 OrElse e.MoveStatus = GrapeCity.Win.ElTabelle.MoveStatus.NextCell OrElse e.MoveStatus = GrapeCity.Win.ElTabelle.MoveStatus.PreviousCell Then
                    ' Vertical mode. A backward move goes to the row above in column 3, and from
                    ' row 0 to the last row's column 2; a forward move goes to the next row's
                    ' column 3.
                    If optCursorIdoSettei1.Checked Then
                        If (e.NewPosition.MRow = dgdCodeTekiyo.MaxMRows - 1 AndAlso row = 0) _
                            OrElse (e.NewPosition.MRow < row AndAlso row <> dgdCodeTekiyo.MaxMRows - 1) _
                            OrElse (e.NewPosition.MRow < row AndAlso 3 = e.NewPosition.Column AndAlso row = dgdCodeTekiyo.MaxMRows - 1) Then
                            If row = 0 Then
                                e.NewPosition = New MPosition(dgdCodeTekiyo.MaxMRows - 1, 2, 0)
                            Else
                                e.NewPosition = New MPosition(row - 1, 3, 0)
                            End If
                        Else
                            ' Forward from the last row's column 3 goes to the first enabled cell
                            ' found scanning columns 4 to 6, each from the top.
                            If row = dgdCodeTekiyo.MaxMRows - 1 Then
                                Dim isFound As Boolean = False
                                For nextCol As Integer = 4 To 6
                                    For nextRow As Integer = 0 To dgdCodeTekiyo.MaxMRows - 1
                                        If dgdCodeTekiyo(nextRow, nextCol, 0).Enabled Then
                                            e.NewPosition = New MPosition(nextRow, nextCol, 0)
                                            isFound = True
                                            Exit For
                                        End If
                                    Next
                                    If isFound Then
                                        Exit For
                                    End If
                                Next
                            Else
                                e.NewPosition = New MPosition(row + 1, 3, 0)
                            End If
                        End If
                    Else
                        ' Horizontal mode: a move aimed at column 2 stays on this row's column 2;
                        ' otherwise the cursor goes to the first enabled column among 4 to 6.
                        If (6 < col AndAlso e.NewPosition.MRow = row) OrElse e.NewPosition.Column = 2 Then
                            e.NewPosition = New MPosition(row, 2, 0)
                        Else
                            Dim isFound As Boolean = False
                            For nextCol As Integer = 4 To 6
                                If dgdCodeTekiyo(row, nextCol, 0).Enabled Then
                                    e.NewPosition = New MPosition(row, nextCol, 0)
                                    isFound = True
                                    Exit For
                                End If
                            Next
                            ' With columns 4 to 6 all disabled, the cursor goes to the next row's
                            ' column 0, or to the confirm button from the last row.
                            If Not isFound Then
                                If row = dgdCodeTekiyo.MaxMRows - 1 Then
                                    btnAffirmation.Focus()
                                Else
                                    e.NewPosition = New MPosition(row + 1, 0, 0)
                                End If
                            End If
                        End If
                    End If
                End If
            End If
            ' Fills the reading only when it is empty and a description exists. Example: entering
            ' a description through the IME leaves its reading in tmpFurigana, which is copied
            ' into column 1.
            If col = 0 AndAlso String.Empty.Equals(dgdCodeTekiyo(row, 1, 0).Text) AndAlso Not String.Empty.Equals(dgdCodeTekiyo(row, 0, 0).Text) Then
                dgdCodeTekiyo(row, 1, 0).Text = tmpFurigana
            End If
            ' Leaving the tax category cell hides the guide and blanks the guide paging keys SF2
            ' and SF3.
            If col = 3 Then
                uclBaseFunction.SF2KeyText = String.Empty
                uclBaseFunction.SF2Enabled = False
                uclBaseFunction.SF3KeyText = String.Empty
                uclBaseFunction.SF3Enabled = False
                guiKazeiKbnGuide.DeleteGuide()
            End If
            ' A row set to 税外 is reset, and on a forward move the cursor goes to the next row's
            ' column 0, or to the confirm button after the last row.
            If dgdCodeTekiyo.ActivePosition.Column = 5 AndAlso dgdCodeTekiyo(row, 5, 0).Text.Equals(InputKbnZeiGai) Then
                ' Writes 0 into column 3, resets the combos through SetCombKbn and disables
                ' columns 4 to 6.
                SetInPutKbnZeigai(row, col)
                If GrapeCity.Win.ElTabelle.MoveStatus.NextCell.Equals(e.MoveStatus) Then
                    If row = dgdCodeTekiyo.MaxMRows - 1 Then
                        btnAffirmation.Focus()
                    Else
                        e.NewPosition = New MPosition(row + 1, 0, 0)
                    End If
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("コード摘要登録・訂正画面のセル移動処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' コード摘要シートのセル移動後処理
    ''' </summary>
    Private Sub dgdCodeTekiyo_EnteredCell(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgdCodeTekiyo.EnteredCell
        Dim col, row As Integer
        Try
            row = dgdCodeTekiyo.ActivePosition.MRow
            col = dgdCodeTekiyo.ActivePosition.Column
            If col = 3 Then
                ' Kept so that IsKazeiKbnSettei can put the previous code back when the gateway
                ' rejects the new one.
                beforeKazeiKbn = dgdCodeTekiyo(row, col, 0).Text
                ' While the cursor is in column 3 the guide is shown beside the cell and SF2 and
                ' SF3 page it.
                uclBaseFunction.SF2KeyText = SF2Text
                uclBaseFunction.SF2Enabled = True
                uclBaseFunction.SF3KeyText = SF3Text
                uclBaseFunction.SF3Enabled = True
                guiKazeiKbnGuide.TargetMRowSheetPosition = dgdCodeTekiyo.ActivePosition
                guiKazeiKbnGuide.DisplayGuide()
            End If
            ' Reset on every cell entry, so only readings typed in the current cell can fill
            ' column 1.
            tmpFurigana = String.Empty
        Catch ex As Exception
            UIUtil.ShowErrorMessage("連想摘要シートのEnteredCell処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' コード摘要シートのEnter処理
    ''' </summary>
    Private Sub dgdCodeTekiyo_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgdCodeTekiyo.Enter
        Try
            dgdCodeTekiyo.KeepHighlighted = True
            ' Skips the guide when it is already open, such as when focus comes back from the
            ' guide itself.
            If Not guiKazeiKbnGuide.IsShowGuide() Then
                If dgdCodeTekiyo.ActivePosition.Column = 3 Then
                    uclBaseFunction.SF2KeyText = SF2Text
                    uclBaseFunction.SF2Enabled = True
                    uclBaseFunction.SF3KeyText = SF3Text
                    uclBaseFunction.SF3Enabled = True
                    guiKazeiKbnGuide.TargetMRowSheetPosition = dgdCodeTekiyo.ActivePosition
                    guiKazeiKbnGuide.DisplayGuide()
                End If
            End If
            ' Row clear (F8) and row copy (SF8) are offered only while the sheet has focus;
            ' dgdCodeTekiyo_Leave turns them off again.
            uclBaseFunction.F8Enabled = True
            uclBaseFunction.F8KeyText = F8Text
            uclBaseFunction.SF8Enabled = True
            uclBaseFunction.SF8KeyText = SF8Text
        Catch ex As Exception
            UIUtil.ShowErrorMessage("連想摘要シートのEnter処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' コード摘要シートのLeave処理
    ''' </summary>
    Private Sub dgdCodeTekiyo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgdCodeTekiyo.Leave
        Dim col, row As Integer
        Try
            ' Focus moved away by code, such as to the panel while an error message is shown, must
            ' not clear the keys or hide the guide.
            If isNoLeaveCell Then
                Return
            End If
            dgdCodeTekiyo.KeepHighlighted = False
            uclBaseFunction.F8Enabled = False
            uclBaseFunction.F8KeyText = String.Empty
            uclBaseFunction.SF8Enabled = False
            uclBaseFunction.SF8KeyText = String.Empty
            row = dgdCodeTekiyo.ActivePosition.MRow
            col = dgdCodeTekiyo.ActivePosition.Column
            ' Same reading fill as in LeaveCell, for when focus leaves the sheet from column 0
            ' instead of moving to another cell.
            If col = 0 AndAlso String.Empty.Equals(dgdCodeTekiyo(row, 1, 0).Text) AndAlso Not String.Empty.Equals(dgdCodeTekiyo(row, 0, 0).Text) Then
                dgdCodeTekiyo(row, 1, 0).Text = tmpFurigana
            End If
            If col = 3 Then
                uclBaseFunction.SF2KeyText = String.Empty
                uclBaseFunction.SF2Enabled = False
                uclBaseFunction.SF3KeyText = String.Empty
                uclBaseFunction.SF3Enabled = False
                guiKazeiKbnGuide.DeleteGuide()
            End If
            ' Also applies the 税外 reset when focus leaves the sheet from column 5.
            If dgdCodeTekiyo.ActivePosition.Column = 5 AndAlso dgdCodeTekiyo(row, 5, 0).Text.Equals(InputKbnZeiGai) Then
                SetInPutKbnZeigai(row, col)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("連想摘要シートのLeave処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' コード摘要シートのKeyDown処理
    ''' </summary>
    Private Sub dgdCodeTekiyo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgdCodeTekiyo.KeyDown
        Dim col, maxRow, row As Integer
        Try
            row = dgdCodeTekiyo.ActivePosition.MRow
            col = dgdCodeTekiyo.ActivePosition.Column
            maxRow = dgdCodeTekiyo.MaxMRows - 1
            ' Enter and Tab are handled fully here and marked handled, so the grid's own movement
            ' does not also run.
            If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Tab Then
                ' An open dropdown is committed first, so the picked item is kept before the
                ' cursor moves.
                If TypeOf dgdCodeTekiyo.ActiveCell.Editor Is ComboBoxEditor AndAlso CType(dgdCodeTekiyo.ActiveCell.Editor, ComboBoxEditor).DropDown Then
                    dgdCodeTekiyo.KeyAction(MKeyAction.EndEdit)
                End If
                ' In column 3 the guide is closed and its selection taken: an empty first value
                ' clears the cell, any other value goes into the number editor.
                If col = 3 Then
                    Dim selectData As DataSet = guiKazeiKbnGuide.DeleteGuide()
                    If selectData IsNot Nothing Then
                        If CStr(selectData.Tables(0).Rows(0)(0)).Equals(String.Empty) Then
                            dgdCodeTekiyo.ActiveCell.Value = Nothing
                        Else
                            dgdCodeTekiyo.SetTextToNumberEditor(NullReplace.NStr(selectData.Tables(0).Rows(0)(0)))
                        End If
                    End If
                End If
                e.Handled = True
                ' Shift from the first cell leaves the sheet for whichever cursor-setting option
                ' is checked.
                If col = 0 AndAlso row = 0 AndAlso e.Shift Then
                    If optCursorIdoSettei0.Checked Then
                        optCursorIdoSettei0.Focus()
                        Return
                    End If
                    optCursorIdoSettei1.Focus()
                    Return
                End If
                ' Vertical mode, forward from columns 1 and 3 to 7: the next enabled cell below in
                ' the same column, else an enabled cell to the right on this row unless column 5
                ' is 税外, else the confirm button.
                If optCursorIdoSettei1.Checked Then
                    '縦移動
                    If (col = 1 OrElse col = 3 OrElse col = 4 OrElse col = 5 OrElse col = 6 OrElse col = 7) AndAlso Not e.Shift Then
                        Dim isMoved As Boolean = False
                        If row <> dgdCodeTekiyo.MaxMRows - 1 Then
                            For nextRow As Integer = row + 1 To dgdCodeTekiyo.MaxMRows - 1
                                If dgdCodeTekiyo(nextRow, col, 0).Enabled Then
                                    dgdCodeTekiyo.ActivePosition = New MPosition(nextRow, col, 0)
                                    isMoved = True
                                    Exit For
                                End If
                            Next
                        End If
                        If Not isMoved Then
                            For nextCol As Integer = col + 1 To 7
                                For nextRow As Integer = 0 To dgdCodeTekiyo.MaxMRows - 1
                                    If dgdCodeTekiyo(nextRow, nextCol, 0).Enabled AndAlso nextRow = row AndAlso Not dgdCodeTekiyo(row, 5, 0).Text.Equals(InputKbnZeiGai) Then
                                        dgdCodeTekiyo.ActivePosition = New MPosition(nextRow, nextCol, 0)
                                        isMoved = True
                                        Exit For
                                    End If
                                Next
                                If isMoved Then
                                    Exit For
                                End If
                            Next
                        End If
                        If Not isMoved Then
                            btnAffirmation.Focus()
                        End If
                        Return
                    End If
                    ' Forward from columns 0 or 2 on the last row wraps to the top of the next
                    ' column. Example: the last row's column 0 goes to row 0, column 1.
                    If row = maxRow AndAlso Not e.Shift Then
                        dgdCodeTekiyo.ActivePosition = New MPosition(0, col + 1, 0)
                        Return
                    End If
                    ' Backward in columns 4 to 7: the nearest enabled cell above; otherwise the
                    ' lowest enabled cell in a column to the left, scanning down to column 3.
                    If (col = 4 OrElse col = 5 OrElse col = 6 OrElse col = 7) AndAlso e.Shift Then
                        Dim isMoved As Boolean = False
                        If row <> 0 Then
                            For prevRow As Integer = row - 1 To 0 Step -1
                                If dgdCodeTekiyo(prevRow, col, 0).Enabled Then
                                    dgdCodeTekiyo.ActivePosition = New MPosition(prevRow, col, 0)
                                    isMoved = True
                                    Exit For
                                End If
                            Next
                        End If
                        If isMoved Then
                            Return
                        End If
                        For prevCol As Integer = col - 1 To 3 Step -1
                            For prevRow As Integer = dgdCodeTekiyo.MaxMRows - 1 To 0 Step -1
                                If dgdCodeTekiyo(prevRow, prevCol, 0).Enabled Then
                                    dgdCodeTekiyo.ActivePosition = New MPosition(prevRow, prevCol, 0)
                                    isMoved = True
                                    Exit For
                                End If
                            Next
                            If isMoved Then
                                Exit For
                            End If
                        Next
                        Return
                    End If
                    ' Backward from row 0 wraps to the last row of the previous column, the
                    ' inverse of the forward wrap above.
                    If row = 0 AndAlso e.Shift Then
                        dgdCodeTekiyo.ActivePosition = New MPosition(dgdCodeTekiyo.MaxMRows - 1, col - 1, 0)
                        Return
                    End If
                    If e.Shift Then
                        dgdCodeTekiyo.KeyAction(MKeyAction.PrevRowWithWrap)
                        Return
                    End If
                    dgdCodeTekiyo.KeyAction(MKeyAction.NextRowWithWrap)
                    Return
                End If
                '横移動
                If row = maxRow AndAlso Not e.Shift AndAlso (col = 1 OrElse col = 3 OrElse col = 4 OrElse col = 5 OrElse col = 6 OrElse col = 7) Then
                    If col = 1 Then
                        ' In gray mode columns 2 to 7 are disabled, so the reading column is the
                        ' last stop before the confirm button.
                        If isGraySet Then
                            dgdCodeTekiyo.KeyAction(MKeyAction.EndEdit)
                            btnAffirmation.Focus()
                        Else
                            dgdCodeTekiyo.KeyAction(MKeyAction.NextCellWithWrap)
                        End If
                    ElseIf col = 3 Then
                        If Not dgdCodeTekiyo(row, 4, 0).Enabled AndAlso Not dgdCodeTekiyo(row, 5, 0).Enabled AndAlso Not dgdCodeTekiyo(row, 6, 0).Enabled AndAlso Not dgdCodeTekiyo(row, 7, 0).Enabled Then
                            btnAffirmation.Focus()
                        ElseIf dgdCodeTekiyo(row, 4, 0).Enabled Then
                            dgdCodeTekiyo.ActivePosition = New MPosition(row, 4, 0)
                        ElseIf dgdCodeTekiyo(row, 5, 0).Enabled Then
                            dgdCodeTekiyo.ActivePosition = New MPosition(row, 5, 0)
                        ElseIf dgdCodeTekiyo(row, 6, 0).Enabled Then
                            dgdCodeTekiyo.ActivePosition = New MPosition(row, 6, 0)
                        ElseIf dgdCodeTekiyo(row, 7, 0).Enabled Then
                            dgdCodeTekiyo.ActivePosition = New MPosition(row, 7, 0)
                        End If
                    ElseIf col = 4 Then
                        If Not dgdCodeTekiyo(row, 5, 0).Enabled AndAlso Not dgdCodeTekiyo(row, 6, 0).Enabled AndAlso Not dgdCodeTekiyo(row, 7, 0).Enabled Then
                            dgdCodeTekiyo.KeyAction(MKeyAction.EndEdit)
                            btnAffirmation.Focus()
                        ElseIf dgdCodeTekiyo(row, 5, 0).Enabled Then
                            dgdCodeTekiyo.ActivePosition = New MPosition(row, 5, 0)
                        ElseIf dgdCodeTekiyo(row, 6, 0).Enabled Then
                            dgdCodeTekiyo.ActivePosition = New MPosition(row, 6, 0)
                        ElseIf dgdCodeTekiyo(row, 7, 0).Enabled Then
                            dgdCodeTekiyo.ActivePosition = New MPosition(row, 7, 0)
                        End If
                    ElseIf col = 5 Then
                        If Not dgdCodeTekiyo(row, 6, 0).Enabled AndAlso Not dgdCodeTekiyo(row, 7, 0).Enabled Then
                            dgdCodeTekiyo.KeyAction(MKeyAction.EndEdit)
                            btnAffirmation.Focus()
                        ElseIf dgdCodeTekiyo(row, 6, 0).Enabled Then
                            dgdCodeTekiyo.ActivePosition = New MPosition(row, 6, 0)
                        ElseIf dgdCodeTekiyo(row, 7, 0).Enabled Then
                            dgdCodeTekiyo.ActivePosition = New MPosition(row, 7, 0)
                        End If
                    ElseIf col = 6 Then
                        If Not dgdCodeTekiyo(row, 7, 0).Enabled Then
                            dgdCodeTekiyo.KeyAction(MKeyAction.EndEdit)
                            btnAffirmation.Focus()
                        Else
                            dgdCodeTekiyo.ActivePosition = New MPosition(row, 7, 0)
                        End If
                    ElseIf col = 7 Then
                        dgdCodeTekiyo.KeyAction(MKeyAction.EndEdit)
                        btnAffirmation.Focus()
                    End If
                    Return
                End If
                If e.Shift Then
                    ' Backward from a 税外 input category skips the disabled tax rate column and
                    ' lands on the tax category code.
                    If col = 5 AndAlso dgdCodeTekiyo(row, 5, 0).Text.Equals(InputKbnZeiGai) Then
                        dgdCodeTekiyo.ActivePosition = New MPosition(row, 3, 0)
                    Else
                        dgdCodeTekiyo.KeyAction(MKeyAction.PrevCellWithWrap)
                    End If
                Else
                    dgdCodeTekiyo.KeyAction(MKeyAction.NextCellWithWrap)
                End If
            ElseIf e.KeyCode = Keys.Delete Then
                ' Delete empties the billing category only when no tax category code is set, and
                ' always empties the special-case column; EndEdit is called before and after the
                ' change.
                If (col = 6 AndAlso dgdCodeTekiyo(row, 3, 0).Value Is Nothing) OrElse col = 7 Then
                    dgdCodeTekiyo.KeyAction(MKeyAction.EndEdit)
                    dgdCodeTekiyo(row, col, 0).Value = Nothing
                    dgdCodeTekiyo.KeyAction(MKeyAction.EndEdit)
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("コード摘要シートのKeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' コード摘要シートのKeyPress処理
    ''' </summary>
    Private Sub dgdRensoTekiyo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles dgdCodeTekiyo.KeyPress
        Try
            ' Only on the last row: if a key press arrives at column 3 while the confirm button
            ' holds focus, the cursor goes back to the first enabled column among 4 to 6.
            If dgdCodeTekiyo.ActivePosition.MRow = dgdCodeTekiyo.MaxMRows - 1 Then
                If dgdCodeTekiyo.ActivePosition.Column = 3 AndAlso btnAffirmation.Focused Then
                    For col As Integer = 4 To 6
                        If dgdCodeTekiyo(dgdCodeTekiyo.ActivePosition.MRow, col, 0).Enabled Then
                            dgdCodeTekiyo.ActivePosition = New MPosition(dgdCodeTekiyo.ActivePosition.MRow, col, 0)
                            dgdCodeTekiyo.Focus()
                            Exit For
                        End If
                    Next
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("コード摘要シートのKeyPress処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 選択したコンボの情報を確定する
    ''' </summary>
    Private Sub dgdCodeTekiyo_CellNotify(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.MCellNotifyEventArgs) Handles dgdCodeTekiyo.CellNotify
        Try
            ' Copies a combo selection into the notified cell at once, so code reading Value sees
            ' it before the edit ends.
            If e.Name = CellNotifyEvents.SelectedIndexChanged Then
                dgdCodeTekiyo(e.Position).Value = dgdCodeTekiyo.ActiveCell.Value
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("選択したコンボの情報を確定する処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' コード摘要シートの値変更時処理
    ''' </summary>
    Private Sub dgdCodeTekiyo_CellValueChanged(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.MCellValueChangedEventArgs) Handles dgdCodeTekiyo.CellValueChanged
        Dim col, row As Integer
        Try
            If isNoLeaveCell Then
                Return
            End If
            row = dgdCodeTekiyo.ActivePosition.MRow
            col = dgdCodeTekiyo.ActivePosition.Column
            ' A new billing category decides whether the special-case column may be used;
            ' SetTokureiEnable clears it when not.
            If col = 6 Then
                SetTokureiEnable(row)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("コード摘要シートの値変更時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 課税区分ガイドのクローズ処理
    ''' </summary>
    Private Sub guiKazeiKbnGuide_GuideClose(ByVal SelectData As System.Data.DataSet, ByVal IsOKClose As Boolean) Handles guiKazeiKbnGuide.GuideClose
        Dim col, row As Integer
        Dim isMoved As Boolean
        Try
            row = dgdCodeTekiyo.ActivePosition.MRow
            col = dgdCodeTekiyo.ActivePosition.Column
            ' Nothing happens when the guide closes without OK. On OK the chosen code is written
            ' into the editor before and after BeginEdit.
            If IsOKClose Then
                dgdCodeTekiyo.SetTextToNumberEditor(NullReplace.NStr(SelectData.Tables(0).Rows(0)(0)))
                dgdCodeTekiyo.KeyAction(MKeyAction.BeginEdit)
                dgdCodeTekiyo.SetTextToNumberEditor(NullReplace.NStr(SelectData.Tables(0).Rows(0)(0)))
                ' Follow-up runs only when the row's tax rate column is still disabled, that is,
                ' when the category setup has not yet opened the row.
                If Not dgdCodeTekiyo(row, 4, 0).Enabled Then
                    ' A code of 0 empties columns 4 to 6, and the cursor skips to the next row's
                    ' column 0, or to the confirm button from the last row.
                    If NullReplace.NInt(dgdCodeTekiyo(row, 3, 0).Value).Equals(0) Then
                        dgdCodeTekiyo(row, 4, 0).Value = Nothing
                        dgdCodeTekiyo(row, 5, 0).Value = Nothing
                        dgdCodeTekiyo(row, 6, 0).Value = Nothing
                        If row = dgdCodeTekiyo.MaxMRows - 1 Then
                            btnAffirmation.Focus()
                        Else
                            dgdCodeTekiyo.ActivePosition = New MPosition(row + 1, 0, 0)
                        End If
                    Else
                        ' For any other code the row is set up; if the gateway rejects it, the
                        ' cursor stays where it is.
                        If Not IsKazeiKbnSettei(row, dgdCodeTekiyo(row, 3, 0).Text) Then
                            Return
                        End If
                        isMoved = False
                        If optCursorIdoSettei1.Checked Then
                            If row = dgdCodeTekiyo.MaxMRows - 1 Then
                                For nextCol As Integer = 4 To 6
                                    For nextRow As Integer = 0 To dgdCodeTekiyo.MaxMRows - 1
                                        If dgdCodeTekiyo(nextRow, nextCol, 0).Enabled Then
                                            ' isNoLeaveCell is raised around each move made here
                                            ' so LeaveCell does not run its own routing and
                                            ' validation a second time.
                                            isNoLeaveCell = True
                                            dgdCodeTekiyo.ActivePosition = New MPosition(nextRow, nextCol, 0)
                                            isNoLeaveCell = False
                                            isMoved = True
                                            Exit For
                                        End If
                                    Next
                                    If isMoved Then
                                        Exit For
                                    End If
                                Next
                            Else
                                isNoLeaveCell = True
                                dgdCodeTekiyo.ActivePosition = New MPosition(row + 1, col, 0)
                                isNoLeaveCell = False
                                isMoved = True
                            End If
                            If Not isMoved Then
                                btnAffirmation.Focus()
                            End If
                        Else
                            ' Horizontal mode goes to the first enabled column among 4 to 6 on
                            ' this row, else to the next row's column 0 or the confirm button.
                            For nextCol As Integer = 4 To 6
                                If dgdCodeTekiyo(row, nextCol, 0).Enabled Then
                                    isNoLeaveCell = True
                                    dgdCodeTekiyo.ActivePosition = New MPosition(row, nextCol, 0)
                                    isNoLeaveCell = False
                                    isMoved = True
                                    Return
                                End If
                            Next
                            If Not isMoved Then
                                If row = dgdCodeTekiyo.MaxMRows - 1 Then
                                    btnAffirmation.Focus()
                                Else
                                    dgdCodeTekiyo.ActivePosition = New MPosition(row + 1, 0, 0)
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("課税区分ガイドのGuideClose処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' マウスホイールのスクロール処理
    ''' </summary>
    Private Sub dgdCodeTekiyo_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgdCodeTekiyo.MouseWheel
        Try
            ' The default scroll is suppressed; each wheel event moves the top row by exactly one,
            ' whatever its delta, within row 0 and the last row.
            CType(e, HandledMouseEventArgs).Handled = True
            If e.Delta < 0 Then
                If dgdCodeTekiyo.TopLeft.MRow.Equals(dgdCodeTekiyo.MaxMRows - 1) Then
                    Return
                End If
                dgdCodeTekiyo.TopLeft = New MPosition(dgdCodeTekiyo.TopLeft.MRow + 1, 0, 0)
                Return
            End If
            If dgdCodeTekiyo.TopLeft.MRow.Equals(0) Then
                Return
            End If
            dgdCodeTekiyo.TopLeft = New MPosition(dgdCodeTekiyo.TopLeft.MRow - 1, 0, 0)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("マウスホイールのスクロール処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#Region "「確認」ボタン押下"

    ''' <summary>
    ''' 「確認」ボタン押下処理
    ''' </summary>
    Private Sub btnAffirmation_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAffirmation.Click
        Dim focusRow As Integer
        Try
            ' Finds the first row whose description is empty, so after a clean check the cursor
            ' waits there for new input. Example: rows 0 to 4 filled gives row 5; all rows filled
            ' gives EndRow.
            focusRow = -1
            For row As Integer = 0 To EndRow
                If dgdCodeTekiyo(row, 0, 0).Value Is Nothing Then
                    focusRow = row
                    Exit For
                End If
            Next
            If focusRow = -1 Then
                focusRow = EndRow
            End If
            ' When a row fails, IsAllCheck has already focused the bad cell, so the cursor is not
            ' moved here.
            If IsAllCheck() Then
                Return
            End If
            dgdCodeTekiyo.ActivePosition = New MPosition(focusRow, 0, 0)
            dgdCodeTekiyo.Focus()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタン押下処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' 「前へ」ボタン押下処理
    ''' </summary>
    Private Sub My_btnBaseMovePrevious() Handles MyBase.Click_btnBaseMovePrevious
        Try
            ' Commits any pending edit in the sheet when the previous-page button is used; the
            ' next-page button and the F2 and F3 keys below do the same.
            dgdCodeTekiyo.KeyAction(MKeyAction.EndEdit)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("「前へ」ボタン押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 「次へ」ボタン押下処理
    ''' </summary>
    Private Sub My_btnBaseMoveNext() Handles MyBase.Click_btnBaseMoveNext
        Try
            dgdCodeTekiyo.KeyAction(MKeyAction.EndEdit)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("「次へ」ボタン押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' F2キー押下処理
    ''' </summary>
    Private Sub F2KeyDown() Handles MyBase.F2KeyDown
        Try
            dgdCodeTekiyo.KeyAction(MKeyAction.EndEdit)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F2KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' F3キー押下処理
    ''' </summary>
    Private Sub F3KeyDown() Handles MyBase.F3KeyDown
        Try
            dgdCodeTekiyo.KeyAction(MKeyAction.EndEdit)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F3KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' F8キー押下処理（行クリア）
    ''' </summary>
    Private Sub F8KeyDown() Handles MyBase.F8KeyDown
        Dim row As Integer
        Try
            row = dgdCodeTekiyo.ActivePosition.MRow
            ' Asks the user to confirm before clearing the current row.
            If UIUtil.ShowMessage(userContext, "Zai_Con_Clear", "", "", "", "", "", "") = DialogResult.Yes Then
                ' A pending column 3 edit is emptied before the cursor moves, so leaving the cell
                ' does not validate the old code.
                If dgdCodeTekiyo.ActivePosition.Column = 3 Then
                    dgdCodeTekiyo.ActiveCell.Text = String.Empty
                End If
                dgdCodeTekiyo.ActivePosition = New MPosition(row, 0, 0)
                dgdCodeTekiyo.Redraw = False
                ' Columns 0 to 7 of the row are emptied, and RowEnableFalse then restores the
                ' enabled state of an empty row.
                dgdCodeTekiyo.Clear(New MRange(row, 0, 0, row, 7, 0))
                RowEnableFalse(row)
                ' Focus goes to the button and back so the sheet's Leave and Enter handlers run
                ' again and restore the F8 and SF8 keys.
                btnAffirmation.Focus()
                dgdCodeTekiyo.Focus()
                dgdCodeTekiyo.Redraw = True
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F8KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF2キー押下処理（案内前進）
    ''' </summary>
    Private Sub SF2KeyDown() Handles MyBase.SF2KeyDown
        Try
            ' Pages the tax category guide forward; SF3 pages it back. SF6 and SF7 below page the
            ' sheet itself instead.
            guiKazeiKbnGuide.PageScroll(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF2KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF3キー押下処理（案内後退）
    ''' </summary>
    Private Sub SF3KeyDown() Handles MyBase.SF3KeyDown
        Try
            guiKazeiKbnGuide.PageScroll(False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF3KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF6キー押下処理
    ''' </summary>
    Private Sub SF6KeyDown() Handles MyBase.SF6KeyDown
        Try
            dgdCodeTekiyo.Controller.PageScroll(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF6KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF7キー押下処理
    ''' </summary>
    Private Sub SF7KeyDown() Handles MyBase.SF7KeyDown
        Try
            dgdCodeTekiyo.Controller.PageScroll(False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF7KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF8キー押下処理（行複写）
    ''' </summary>
    Private Sub SF8KeyDown() Handles MyBase.SF8KeyDown
        Dim col, row As Integer
        Try
            dgdCodeTekiyo.KeyAction(MKeyAction.EndEdit)
            row = dgdCodeTekiyo.ActivePosition.MRow
            col = dgdCodeTekiyo.ActivePosition.Column
            ' Row 0 has no row above it to copy from, so SF8 does nothing there.
            If row = 0 Then
                Return
            End If
            dgdCodeTekiyo.EditType = GrapeCity.Win.ElTabelle.EditType.Insert
            dgdCodeTekiyo.KeyAction(MKeyAction.EndEdit)
            dgdCodeTekiyo.Redraw = False
            ' Moving the cursor off the target row in code must not start LeaveCell routing or
            ' validation, so the flag is raised until the copy ends.
            isNoLeaveCell = True
            ' The cursor leaves the target row before the copy: to the next row's column 0, or to
            ' column 0 of this same row on the last row.
            If row = dgdCodeTekiyo.MaxMRows - 1 Then
                dgdCodeTekiyo.ActivePosition = New MPosition(row, 0, 0)
            Else
                dgdCodeTekiyo.ActivePosition = New MPosition(row + 1, 0, 0)
            End If
            If col = 3 Then
                uclBaseFunction.SF2KeyText = String.Empty
                uclBaseFunction.SF2Enabled = False
                uclBaseFunction.SF3KeyText = String.Empty
                uclBaseFunction.SF3Enabled = False
                guiKazeiKbnGuide.DeleteGuide()
            End If
            ' Copies columns 0 to 7 of the row above into this row. Example: the cursor on row 8
            ' copies row 7 into row 8 and ends at row 9, column 0.
            dgdCodeTekiyo.Copy(New MRange(row - 1, 0, 0, row - 1, 7, 0), New MPosition(row, 0, 0))
            ' The enabled state of columns 4 to 7 is copied as well, so the copy accepts the same
            ' inputs as its source.
            If dgdCodeTekiyo(row - 1, 4, 0).Enabled Then
                dgdCodeTekiyo(row, 4, 0).Enabled = True
            Else
                dgdCodeTekiyo(row, 4, 0).Enabled = False
            End If
            If dgdCodeTekiyo(row - 1, 5, 0).Enabled Then
                dgdCodeTekiyo(row, 5, 0).Enabled = True
            Else
                dgdCodeTekiyo(row, 5, 0).Enabled = False
            End If
            If dgdCodeTekiyo(row - 1, 6, 0).Enabled Then
                dgdCodeTekiyo(row, 6, 0).Enabled = True
            Else
                dgdCodeTekiyo(row, 6, 0).Enabled = False
            End If
            dgdCodeTekiyo(row, 7, 0).Enabled = dgdCodeTekiyo(row - 1, 7, 0).Enabled
            dgdCodeTekiyo.Redraw = True
            dgdCodeTekiyo.EditType = GrapeCity.Win.ElTabelle.EditType.Overwrite
            isNoLeaveCell = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F8KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF9キー押下処理（一括クリア）
    ''' </summary>
    Private Sub SF9KeyDown() Handles MyBase.SF9KeyDown
        Try
            ' After confirmation every row is emptied, and each row from 0 to EndRow gets the
            ' enabled state of an empty row.
            If UIUtil.ShowMessage(userContext, "Zai_Con_Clear", "", "", "", "", "", "") = DialogResult.Yes Then
                dgdCodeTekiyo.Redraw = False
                If dgdCodeTekiyo.ActivePosition.Column = 3 Then
                    dgdCodeTekiyo.ActiveCell.Text = String.Empty
                End If
                dgdCodeTekiyo.Clear(New MRange(0, 0, 0, dgdCodeTekiyo.MaxMRows - 1, 7, 0))
                For row As Integer = 0 To EndRow
                    RowEnableFalse(row)
                Next
                btnAffirmation.Focus()
                dgdCodeTekiyo.Focus()
                dgdCodeTekiyo.Redraw = True
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF9KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 課税区分に応じた各区分の設定
    ''' </summary>
    Private Function IsKazeiKbnSettei(ByVal row As Integer, ByVal kazeiKbn As String) As Boolean
        ' An empty code closes the tax rate and input columns and empties them; the billing column
        ' stays open unless gray mode is on.
        If kazeiKbn.Equals(String.Empty) Then
            dgdCodeTekiyo(row, 4, 0).Enabled = False
            dgdCodeTekiyo(row, 5, 0).Enabled = False
            dgdCodeTekiyo(row, 6, 0).Enabled = Not isGraySet
            dgdCodeTekiyo(row, 4, 0).Text = String.Empty
            dgdCodeTekiyo(row, 5, 0).Text = String.Empty
        Else
            ' ShoriKbn "3" and the code converted with CInt go to the gateway; a non-numeric code
            ' throws, which the caller's Try catches.
            Dim inputData As New ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiInputData()
            inputData.KazeiKbnDs = CType(Me.ParentForm, frmZaiMsTekiyoInput).KazeiKubunData
            inputData.ShoriKbn = "3"
            inputData.KazeiKbn = CInt(kazeiKbn)
            Dim isInputEnabled, isSeikyuEnabled, isZeiritsuEnabled As Boolean
            ' Current combo text is turned back into codes so the gateway can judge the row's
            ' present choices along with the new category.
            Dim kbn As String() = GetKbn(dgdCodeTekiyo(row, 4, 0).Text, dgdCodeTekiyo(row, 2, 0).Text, dgdCodeTekiyo(row, 5, 0).Text, dgdCodeTekiyo(row, 6, 0).Text)
            inputData.ZeiritsuKbn = kbn(0)
            inputData.InputKbn = kbn(2)
            inputData.SeikyuKbn = kbn(3)
            inputData.IsInvalidKazeiKbnUse = isInvalidKazeiKbnUse
            Dim outputData As ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData = New ZaiFw2ShohizeiKbnLogicGW().GetKazeiKbnbetsuShohizeiKbnDefault(userContext, inputData, ZaiFwUIUtil.GetZeiritsuValidDate(userContext, ZaiFwConst.KiKbn.Toki), komonsakiInfoData, komonsakiEarlyShohizeiInfoData, basicInfoData, String.Empty)
            ' A missing result stops setup, and callers treat False as a failed row.
            If outputData Is Nothing Then
                Return False
            End If
            ' Only after the first fill: result code 1 marks column 3, shows the error with leave
            ' handlers muted, restores the code seen on entering the cell and puts focus back on
            ' it.
            If isInput Then
                If outputData.Code.Equals(1) Then
                    dgdCodeTekiyo.Controller.SetCellError(New MPosition(row, 3, 0))
                    isNoLeaveCell = True
                    pnlCursorIdoSettei.Focus()
                    UIUtil.ShowMessage(userContext, ZaiErrSyohizeiKazeiKbn, "", "", "", "", "", "")
                    dgdCodeTekiyo(row, 3, 0).Text = beforeKazeiKbn
                    SelectSheetFocus(row, 3)
                    isNoLeaveCell = False
                    Return False
                End If
            End If
            ' Enabled states are saved before any change so defaults are written only into columns
            ' this call newly opens, keeping what the user already chose.
            isZeiritsuEnabled = dgdCodeTekiyo(row, 4, 0).Enabled
            isInputEnabled = dgdCodeTekiyo(row, 5, 0).Enabled
            isSeikyuEnabled = dgdCodeTekiyo(row, 6, 0).Enabled
            ' When the gateway allows category input, columns 4 to 6 open; codes 42, 43, 52, 53,
            ' 62 and 63 lock column 5 to 税外.
            If outputData.KazeiYukoKbn Then
                Dim isZeigai As Boolean = False
                Select Case NullReplace.NInt(kazeiKbn)
                    Case 42, 43, 52, 53, 62, 63
                        isZeigai = True
                End Select
                For col As Integer = 4 To 6
                    dgdCodeTekiyo(row, col, 0).Enabled = True
                Next
                ' Default tax rate is the last item of zeiritsuKbnList. Example: three rates give
                ' GetZeiritsuText(2).
                If Not isZeiritsuEnabled AndAlso 0 < zeiritsuKbnList.Length Then
                    dgdCodeTekiyo(row, 4, 0).Text = GetZeiritsuText(zeiritsuKbnList.Length - 1)
                End If
                ' Default input category: 税外 for the codes above, 税抜き when the client's
                ' ShohizeiShoriHoho is "0", otherwise 税込み.
                If Not isInputEnabled Then
                    If isZeigai Then
                        dgdCodeTekiyo(row, 5, 0).Enabled = False
                        dgdCodeTekiyo(row, 5, 0).Text = InputKbnZeiGai
                    ElseIf ShohizeiShoriHohoZeinuki.Equals(komonsakiInfoData.M_CmmKomonsakiInfo(0).ShohizeiShoriHoho) Then
                        dgdCodeTekiyo(row, 5, 0).Text = InputKbnZeinuki
                    Else
                        dgdCodeTekiyo(row, 5, 0).Text = InputKbnZeikomi
                    End If
                ElseIf isZeigai Then
                    dgdCodeTekiyo(row, 5, 0).Enabled = False
                    dgdCodeTekiyo(row, 5, 0).Text = InputKbnZeiGai
                End If
            Else
                ' When category input is not allowed, the gateway's own codes are shown and
                ' columns 4 to 6 are locked.
                SetCombKbn(row, outputData.ZeiritsuKbn, String.Empty, outputData.InputKbn, outputData.SeikyuKbn, String.Empty)
                For col As Integer = 4 To 6
                    dgdCodeTekiyo(row, col, 0).Enabled = False
                Next
            End If
            ' When billing is allowed, an empty or newly opened billing column gets the entry
            ' whose SeikyuKbn is "1", if one exists.
            If outputData.SeikyuYukoKbn Then
                dgdCodeTekiyo(row, 6, 0).Enabled = True
                If Not isSeikyuEnabled OrElse (dgdCodeTekiyo(row, 6, 0).Text = String.Empty AndAlso dgdCodeTekiyo(row, 3, 0).Value Is Nothing) Then
                    Dim seikyuKbnRow As ZaiFwSeikyuKbnData = seikyuKbnData.FirstOrDefault(Function(x) x.SeikyuKbn = SeikyuKbnAri)
                    If seikyuKbnRow IsNot Nothing Then
                        dgdCodeTekiyo(row, 6, 0).Text = GetSeikyuKbnItemValue(seikyuKbnRow)
                    End If
                End If
            Else
                ' Otherwise the gateway's billing code is shown and both the billing and
                ' special-case columns are locked.
                SetCombKbn(row, String.Empty, String.Empty, String.Empty, outputData.SeikyuKbn, String.Empty)
                dgdCodeTekiyo(row, 6, 0).Enabled = False
                dgdCodeTekiyo(row, 7, 0).Enabled = False
            End If
        End If
        Return True
    End Function

    ''' <summary>
    ''' コンボリストの設定
    ''' </summary>
    Private Sub SetComboList()
        ' Tax rates valid at the date from GetZeiritsuValidDate; every combo built below starts
        ' with an empty item so a cell can be left blank.
        zeiritsuKbnList = New ZaiFwShohizeiKbnLogicGW().GetZeiritsuListInput(userContext, zeiritsuData, 0, ZaiFwUIUtil.GetZeiritsuValidDate(userContext, ZaiFwConst.KiKbn.Toki))
        ' Debit/credit and input categories are the name rows filtered by KbnNameID 5 and
        ' KbnNameID 1.
        kariKashiKbnList = CType(kbnNameInfoData.M_ZaiKbnNameInfo.Select("KbnNameID = 5"), ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow())
        inputKbnList = CType(kbnNameInfoData.M_ZaiKbnNameInfo.Select("KbnNameID = 1"), ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow())
        Dim inputCombo, seikyuCombo, kariKashiCombo, tokureiCombo As ComboBoxEditor
        Dim zeiritsuCombo As New ComboBoxEditor()
        zeiritsuCombo.Editable = False
        zeiritsuCombo.Items.Add(String.Empty)
        If zeiritsuKbnList.Length <> 0 Then
            ' A rate appears when its DisplayKbn is set or when any stored row already uses it, so
            ' saved rows keep a displayable rate.
            Dim usedZeiritsuKbn As New List(Of String)
            Dim tekiyoCodeView As New DataView(tekiyoCodeData.M_ZaiTekiyoCode)
            For Each dataRow As DataRow In tekiyoCodeView.ToTable(True, New String() {"ZeiRituKbn"}).Rows
                usedZeiritsuKbn.Add(NullReplace.NStr(dataRow("ZeiRituKbn")))
            Next
            For i As Integer = 0 To zeiritsuKbnList.Length - 1
                If zeiritsuKbnList(i).DisplayKbn OrElse usedZeiritsuKbn.Contains(zeiritsuKbnList(i).ZeiritsuKbn) Then
                    zeiritsuCombo.Items.Add(GetZeiritsuText(i))
                End If
            Next
        End If
        kariKashiCombo = New ComboBoxEditor()
        kariKashiCombo.Editable = False
        kariKashiCombo.Items.Add(String.Empty)
        If kariKashiKbnList.Length <> 0 Then
            For i As Integer = 0 To kariKashiKbnList.Length - 1
                kariKashiCombo.Items.Add(kariKashiKbnList(i).KbnNameItemName1)
            Next
        End If
        inputCombo = New ComboBoxEditor()
        inputCombo.Editable = False
        inputCombo.Items.Add(String.Empty)
        If inputKbnList.Length <> 0 Then
            For i As Integer = 0 To inputKbnList.Length - 1
                inputCombo.Items.Add(inputKbnList(i).KbnNameItemName1)
            Next
        End If
        seikyuCombo = New ComboBoxEditor()
        seikyuCombo.Editable = False
        seikyuCombo.MaxDropDownItems = 16
        seikyuCombo.Items.Add(String.Empty)
        ' Billing entries with IsMasterHide set are left out of the list.
        For i As Integer = 0 To seikyuKbnData.Count - 1
            If Not seikyuKbnData(i).IsMasterHide Then
                seikyuCombo.Items.Add(GetSeikyuKbnItemValue(seikyuKbnData(i)))
            End If
        Next
        tokureiCombo = New ComboBoxEditor()
        tokureiCombo.Editable = False
        tokureiCombo.MaxDropDownItems = 16
        tokureiCombo.Items.Add(String.Empty)
        ' The special-case list is built only when invoice data exists and has rows; otherwise it
        ' holds just the empty item.
        If invoiceTokureiInfoData IsNot Nothing AndAlso invoiceTokureiInfoData.M_ZaiInvoiceTokureiInfo.Rows.Count <> 0 Then
            For i As Integer = 0 To invoiceTokureiInfoData.M_ZaiInvoiceTokureiInfo.Rows.Count - 1
                tokureiCombo.Items.Add(GetTokureiItemValue(invoiceTokureiInfoData.M_ZaiInvoiceTokureiInfo(i)))
            Next
        End If
        ' One editor instance per column is shared by every row, so a list change affects the
        ' whole column.
        For row As Integer = 0 To dgdCodeTekiyo.MaxMRows - 1
            dgdCodeTekiyo(row, 4, 0).Editor = zeiritsuCombo
            dgdCodeTekiyo(row, 2, 0).Editor = kariKashiCombo
            dgdCodeTekiyo(row, 5, 0).Editor = inputCombo
            dgdCodeTekiyo(row, 6, 0).Editor = seikyuCombo
            dgdCodeTekiyo(row, 7, 0).Editor = tokureiCombo
        Next
    End Sub

    ''' <summary>
    ''' 区分列を使用不可にする
    ''' </summary>
    Private Sub KbnEnableFalse(ByVal row As Integer)
        ' Used only in gray mode: columns 2 to 7 are disabled, while the description and reading
        ' columns stay editable.
        dgdCodeTekiyo(row, 3, 0).Enabled = False
        dgdCodeTekiyo(row, 2, 0).Enabled = False
        dgdCodeTekiyo(row, 4, 0).Enabled = False
        dgdCodeTekiyo(row, 5, 0).Enabled = False
        dgdCodeTekiyo(row, 6, 0).Enabled = False
        dgdCodeTekiyo(row, 7, 0).Enabled = False
    End Sub

    ''' <summary>
    ''' コード摘要IDを3桁の文字列にする
    ''' </summary>
    Private Function CodeTekiyoID(ByVal tekiyoID As Integer) As String
        ' Pads to three digits. Example: 7 gives "007", 42 gives "042", 123 gives "123"; values
        ' above 999 come back unpadded.
        If 99 < tekiyoID Then
            Return NullReplace.NStr(tekiyoID)
        End If
        If 9 < tekiyoID Then
            Return "0" & NullReplace.NStr(tekiyoID)
        End If
        Return "00" & NullReplace.NStr(tekiyoID)
    End Function

    ''' <summary>
    ''' 各区分コンボの値を設定する
    ''' </summary>
    Private Sub SetCombKbn(ByVal row As Integer, ByVal zeiRitsuKbn As String, ByVal kariKashiKbn As String, ByVal inputKbn As String, ByVal seikyuKbn As String, ByVal tokureiName As String)
        Dim tokureiRow As ZaiInvoiceTokureiInfoData.M_ZaiInvoiceTokureiInfoRow
        Dim seikyuKbnRow As ZaiFwSeikyuKbnData
        ' An empty code leaves the column's text unchanged, and so does a code with no match in
        ' the list.
        If zeiRitsuKbn <> String.Empty Then
            For i As Integer = 0 To zeiritsuKbnList.Length - 1
                If zeiritsuKbnList(i).ZeiritsuKbn.Equals(zeiRitsuKbn) Then
                    dgdCodeTekiyo(row, 4, 0).Text = GetZeiritsuText(i)
                    Exit For
                End If
            Next
        End If
        If kariKashiKbn <> String.Empty Then
            For i As Integer = 0 To kariKashiKbnList.Length - 1
                If kariKashiKbnList(i).KbnNameItemID.Equals(kariKashiKbn) Then
                    dgdCodeTekiyo(row, 2, 0).Text = kariKashiKbnList(i).KbnNameItemName1
                    Exit For
                End If
            Next
        End If
        If inputKbn <> String.Empty Then
            For i As Integer = 0 To inputKbnList.Length - 1
                If inputKbnList(i).KbnNameItemID.Equals(inputKbn) Then
                    dgdCodeTekiyo(row, 5, 0).Text = inputKbnList(i).KbnNameItemName1
                    Exit For
                End If
            Next
        End If
        If seikyuKbn <> String.Empty Then
            seikyuKbnRow = seikyuKbnData.FirstOrDefault(Function(x) x.SeikyuKbn = seikyuKbn)
            If seikyuKbnRow IsNot Nothing Then
                dgdCodeTekiyo(row, 6, 0).Text = GetSeikyuKbnItemValue(seikyuKbnRow)
            End If
        End If
        ' Column 7 is always rewritten: the matching special case's display text, or empty when no
        ' name matches.
        tokureiRow = invoiceTokureiInfoData.M_ZaiInvoiceTokureiInfo.FirstOrDefault(Function(x) x.TokureiName = tokureiName)
        If tokureiRow IsNot Nothing Then
            dgdCodeTekiyo(row, 7, 0).Text = GetTokureiItemValue(tokureiRow)
        Else
            dgdCodeTekiyo(row, 7, 0).Text = String.Empty
        End If
    End Sub

    ''' <summary>
    ''' 行の区分列を使用不可にする
    ''' </summary>
    Private Sub RowEnableFalse(ByVal row As Integer)
        ' Gives a cleared row its empty-row state: tax rate and input closed, billing open unless
        ' gray mode, special case following the billing column.
        dgdCodeTekiyo(row, 4, 0).Enabled = False
        dgdCodeTekiyo(row, 5, 0).Enabled = False
        dgdCodeTekiyo(row, 6, 0).Enabled = Not isGraySet
        SetTokureiEnable(row)
    End Sub

    ''' <summary>
    ''' DBNullを空文字に変換する
    ''' </summary>
    Private Function IsNullString(ByVal strName As Object) As String
        ' Returns an empty string for DBNull; any other value is converted by NullReplace.NStr.
        If strName Is Convert.DBNull Then
            Return String.Empty
        End If
        Return NullReplace.NStr(strName)
    End Function

    ''' <summary>
    ''' コンボの表示値から各区分を取得する
    ''' </summary>
    Private Function GetKbn(ByVal zeiritsu As String, ByVal kariKashi As String, ByVal input As String, ByVal seikyu As String) As String()
        ' Reverse of SetCombKbn. Slot 0 is the tax rate, 1 debit/credit, 2 input, 3 billing; text
        ' that matches nothing leaves its slot empty.
        Dim kbn As String()
        Dim seikyuKbnRow As ZaiFwSeikyuKbnData
        kbn = New String() {String.Empty, String.Empty, String.Empty, String.Empty}
        For i As Integer = 0 To zeiritsuKbnList.Length - 1
            If GetZeiritsuText(i).Equals(zeiritsu) Then
                kbn(0) = zeiritsuKbnList(i).ZeiritsuKbn
                Exit For
            End If
        Next
        For i As Integer = 0 To kariKashiKbnList.Length - 1
            If kariKashiKbnList(i).KbnNameItemName1.Equals(kariKashi) Then
                kbn(1) = kariKashiKbnList(i).KbnNameItemID
                Exit For
            End If
        Next
        For i As Integer = 0 To inputKbnList.Length - 1
            If inputKbnList(i).KbnNameItemName1.Equals(input) Then
                kbn(2) = inputKbnList(i).KbnNameItemID
                Exit For
            End If
        Next
        ' Billing text carries a code prefix, so only the part after the colon is matched against
        ' MasterHyojiName. Example: "3 :X" is looked up as "X".
        Dim seikyuName As String = GetComboItemName(seikyu)
        If seikyuName <> String.Empty Then
            seikyuKbnRow = seikyuKbnData.FirstOrDefault(Function(x) x.MasterHyojiName = seikyuName)
            If seikyuKbnRow IsNot Nothing Then
                kbn(3) = seikyuKbnRow.SeikyuKbn
            End If
        End If
        Return kbn
    End Function

    ''' <summary>
    ''' 各区分コンボの入力チェック
    ''' </summary>
    Private Function IsComboCheck(ByVal row As Integer) As Boolean
        Dim col As Integer
        Dim messageId As String = String.Empty
        ' Required combos are checked in the order debit/credit, tax rate, input; only the first
        ' empty one is reported.
        If dgdCodeTekiyo(row, 2, 0).Value Is Nothing Then
            col = 2
            messageId = ZaiErrSelectKariKashi
        ElseIf dgdCodeTekiyo(row, 4, 0).Value Is Nothing Then
            col = 4
            messageId = ZaiErrSelectTax
        ElseIf dgdCodeTekiyo(row, 5, 0).Value Is Nothing Then
            col = 5
            messageId = ZaiErrSelectInput
        End If
        ' An error marks the cell, moves focus to the option panel while the message shows with
        ' leave handlers muted, then puts focus on the bad cell.
        If Not String.Empty.Equals(messageId) Then
            dgdCodeTekiyo.Controller.SetCellError(New MPosition(row, col, 0))
            isNoLeaveCell = True
            pnlCursorIdoSettei.Focus()
            UIUtil.ShowMessage(userContext, messageId, "", "", "", "", "", "")
            SelectSheetFocus(row, col)
            isNoLeaveCell = False
            Return False
        End If
        Dim errorKbn As Integer
        Dim kbn As String()
        Dim errorInput As New ZaiFw2IsTekiyoKazeiKbnErrorInput()
        errorInput.KazeiKbnDs = CType(Me.ParentForm, frmZaiMsTekiyoInput).KazeiKubunData
        errorInput.ZeiritsuDs = zeiritsuData
        errorInput.JigyobunruiType = komonsakiInfoData.M_CmmKomonsakiInfo(0).JigyobunruiKbn
        errorInput.KazeiType = komonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn
        errorInput.KazeiKbn = NullReplace.NInt(dgdCodeTekiyo(row, 3, 0).Value)
        kbn = GetKbn(dgdCodeTekiyo(row, 4, 0).Text, dgdCodeTekiyo(row, 2, 0).Text, dgdCodeTekiyo(row, 5, 0).Text, dgdCodeTekiyo(row, 6, 0).Text)
        errorInput.ZeiritsuKbn = kbn(0)
        errorInput.KariKashiKbn = kbn(1)
        errorInput.InputKbn = kbn(2)
        errorInput.SeikyuKbn = kbn(3)
        errorInput.IsInvalidKazeiKbnUse = isInvalidKazeiKbnUse
        ' The gateway judges the row as a whole; its result selects the column and message: 1 tax
        ' category, 2 input, 3 tax rate, 4 billing, 5 debit/credit.
        errorKbn = New ZaiFw2ShohizeiKbnLogicGW().IsTekiyoKazeiKbnError(userContext, errorInput, basicInfoData)
        If errorKbn = 1 Then
            col = 3
            messageId = ZaiErrSyohizeiKazeiKbn
        ElseIf errorKbn = 2 Then
            col = 5
            messageId = ZaiErrSelectInput
        ElseIf errorKbn = 3 Then
            col = 4
            messageId = ZaiErrSelectTax
        ElseIf errorKbn = 4 Then
            col = 6
            messageId = ZaiErrSelectSeikyu
        ElseIf errorKbn = 5 Then
            col = 2
            messageId = ZaiErrSelectKariKashi
        End If
        If 0 < errorKbn Then
            dgdCodeTekiyo.Controller.SetCellError(New MPosition(row, col, 0))
            isNoLeaveCell = True
            pnlCursorIdoSettei.Focus()
            UIUtil.ShowMessage(userContext, messageId, "", "", "", "", "", "")
            SelectSheetFocus(row, col)
            isNoLeaveCell = False
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' シートの指定セルにフォーカスを設定する
    ''' </summary>
    Private Sub SelectSheetFocus(ByVal row As Integer, ByVal col As Integer)
        ' Moving and focusing together brings the cursor back into the sheet even when focus has
        ' gone to another control.
        dgdCodeTekiyo.ActivePosition = New MPosition(row, col, 0)
        dgdCodeTekiyo.Focus()
    End Sub

    ''' <summary>
    ''' 全行の入力チェック
    ''' </summary>
    Friend Function IsAllCheck() As Boolean
        ' True means an error was found and focus is on it. Validation is skipped before the page
        ' has finished filling and in gray mode.
        If Not isFinishedPageAfterSelect Then
            Return False
        End If
        If isGraySet Then
            Return False
        End If
        ' A failed tax category edit still pending counts as an error without checking the rows
        ' again.
        If isKazeiKbnError Then
            Return True
        End If
        Dim col As Integer
        For row As Integer = 0 To EndRow
            Dim messageId As String
            ' Rows with a nonzero tax category get the full setup and combo checks; the loop stops
            ' at the first row that fails.
            If Not NullReplace.NInt(dgdCodeTekiyo(row, 3, 0).Value).Equals(0) Then
                If Not IsKazeiKbnSettei(row, dgdCodeTekiyo(row, 3, 0).Text) Then
                    Return True
                End If
                If Not IsComboCheck(row) Then
                    Return True
                End If
            ElseIf Not dgdCodeTekiyo(row, 6, 0).Text.Equals(String.Empty) AndAlso Not dgdCodeTekiyo(row, 0, 0).Text.Equals(String.Empty) Then
                messageId = String.Empty
                If dgdCodeTekiyo(row, 2, 0).Value Is Nothing Then
                    col = 2
                    messageId = ZaiErrSelectKariKashi
                End If
                If Not String.Empty.Equals(messageId) Then
                    dgdCodeTekiyo.Controller.SetCellError(New MPosition(row, col, 0))
                    isNoLeaveCell = True
                    pnlCursorIdoSettei.Focus()
                    UIUtil.ShowMessage(userContext, messageId, "", "", "", "", "", "")
                    SelectSheetFocus(row, col)
                    isNoLeaveCell = False
                    Return True
                End If
            End If
        Next
        Return False
    End Function

    ''' <summary>
    ''' ページ保存処理
    ''' </summary>
    Protected Overrides Function PageSave() As Boolean
        ' Always returns False after writing the sheet into the data set.
        GetData()
        Return False
    End Function

    ''' <summary>
    ''' シートの内容をデータセットに反映する
    ''' </summary>
    Friend Sub GetData()
        Dim newRow As ZaiTekiyoCodeData.M_ZaiTekiyoCodeRow
        For row As Integer = 0 To EndRow
            ' Each sheet row maps to at most one stored row, through the three-digit ID.
            Dim tekiyoCodeRows As ZaiTekiyoCodeData.M_ZaiTekiyoCodeRow() = GetZaiTekiyoCodeRow(row, tekiyoCodeData)
            If 0 < tekiyoCodeRows.Length Then
                ' A stored row with a description is updated only when IsCheckTekiyoCode sees a
                ' change; one whose description was emptied is removed.
                If dgdCodeTekiyo(row, 0, 0).Value IsNot Nothing Then
                    Dim kbn As String() = GetKbn(dgdCodeTekiyo(row, 4, 0).Text, dgdCodeTekiyo(row, 2, 0).Text, dgdCodeTekiyo(row, 5, 0).Text, dgdCodeTekiyo(row, 6, 0).Text)
                    If IsCheckTekiyoCode(row, tekiyoCodeRows(0), kbn) Then
                        ' Sheet values go into the N-prefixed columns and TokureiName, and empty
                        ' strings become DBNull through GetDBValue.
                        tekiyoCodeRows(0).NTekiyo = NullReplace.NStr(dgdCodeTekiyo(row, 0, 0).Value)
                        tekiyoCodeRows(0).NFurigana = GetDBValue(NullReplace.NStr(dgdCodeTekiyo(row, 1, 0).Value))
                        tekiyoCodeRows(0).NKazeiKbn = dgdCodeTekiyo.Controller.GetDBValue(New MPosition(row, 3, 0))
                        tekiyoCodeRows(0).NZeiRituKbn = GetDBValue(kbn(0))
                        tekiyoCodeRows(0).NKariKashiKbn = GetDBValue(kbn(1))
                        tekiyoCodeRows(0).NInputKbn = GetDBValue(kbn(2))
                        tekiyoCodeRows(0).NSeikyuKbn = GetDBValue(kbn(3))
                        tekiyoCodeRows(0).TokureiName = GetComboItemName(dgdCodeTekiyo(row, 7, 0).Text)
                        AddUpdateZeiritsuData(tekiyoCodeRows(0).CodeTekiyoID)
                    End If
                Else
                    ' The ID is read before the row is removed so it can still be recorded for the
                    ' update.
                    Dim deleteID As String = tekiyoCodeRows(0).CodeTekiyoID
                    tekiyoCodeData.M_ZaiTekiyoCode.RemoveM_ZaiTekiyoCodeRow(tekiyoCodeRows(0))
                    AddUpdateZeiritsuData(deleteID)
                End If
            ElseIf dgdCodeTekiyo(row, 0, 0).Value IsNot Nothing Then
                newRow = tekiyoCodeData.M_ZaiTekiyoCode.NewM_ZaiTekiyoCodeRow()
                newRow.JimushoID = userContext.JimushoID
                newRow.NaibuID = userContext.Komonsaki.NaibuID
                newRow.CodeTekiyoID = CodeTekiyoID(row)
                newRow.Tekiyo = NullReplace.NStr(dgdCodeTekiyo(row, 0, 0).Value)
                newRow.NFurigana = GetDBValue(NullReplace.NStr(dgdCodeTekiyo(row, 1, 0).Value))
                newRow.NKazeiKbn = dgdCodeTekiyo.Controller.GetDBValue(New MPosition(row, 3, 0))
                Dim kbn As String() = GetKbn(dgdCodeTekiyo(row, 4, 0).Text, dgdCodeTekiyo(row, 2, 0).Text, dgdCodeTekiyo(row, 5, 0).Text, dgdCodeTekiyo(row, 6, 0).Text)
                newRow.NZeiRituKbn = GetDBValue(kbn(0))
                newRow.NKariKashiKbn = GetDBValue(kbn(1))
                newRow.NInputKbn = GetDBValue(kbn(2))
                newRow.NSeikyuKbn = GetDBValue(kbn(3))
                newRow.TokureiName = GetComboItemName(dgdCodeTekiyo(row, 7, 0).Text)
                tekiyoCodeData.M_ZaiTekiyoCode.AddM_ZaiTekiyoCodeRow(newRow)
                AddUpdateZeiritsuData(CodeTekiyoID(row))
            End If
        Next
    End Sub

    ''' <summary>
    ''' コード摘要が変更されているかチェックする
    ''' </summary>
    Private Function IsCheckTekiyoCode(ByVal row As Integer, ByVal zaiTekiyoCodeRow As ZaiTekiyoCodeData.M_ZaiTekiyoCodeRow, ByVal kbn As String()) As Boolean
        ' A tax category present on one side only counts as a change without comparing the other
        ' fields.
        If (IsDBNull(zaiTekiyoCodeRow.NKazeiKbn) AndAlso Not IsDBNull(dgdCodeTekiyo.Controller.GetDBValue(New MPosition(row, 3, 0)))) _
            OrElse (Not IsDBNull(zaiTekiyoCodeRow.NKazeiKbn) AndAlso IsDBNull(dgdCodeTekiyo.Controller.GetDBValue(New MPosition(row, 3, 0)))) Then
            Return True
        End If
        ' Otherwise every field, including the decoded category codes, must equal the stored value
        ' for the row to count as unchanged.
        If zaiTekiyoCodeRow.Tekiyo = NullReplace.NStr(dgdCodeTekiyo(row, 0, 0).Value) _
            AndAlso zaiTekiyoCodeRow.Furigana = NullReplace.NStr(dgdCodeTekiyo(row, 1, 0).Value) _
            AndAlso zaiTekiyoCodeRow.KazeiKbn = NullReplace.NInt(dgdCodeTekiyo(row, 3, 0).Value) _
            AndAlso zaiTekiyoCodeRow.ZeiRituKbn = kbn(0) _
            AndAlso zaiTekiyoCodeRow.KariKashiKbn = kbn(1) _
            AndAlso zaiTekiyoCodeRow.InputKbn = kbn(2) _
            AndAlso zaiTekiyoCodeRow.SeikyuKbn = kbn(3) _
            AndAlso zaiTekiyoCodeRow.TokureiName = GetComboItemName(dgdCodeTekiyo(row, 7, 0).Text) Then
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' 更新対象のコード摘要IDを追加する
    ''' </summary>
    Private Sub AddUpdateZeiritsuData(ByVal codeTekiyoIDValue As String)
        ' An ID touched more than once, such as by repeated saves, is kept only once.
        If Not updateZeiritsuData.Contains(codeTekiyoIDValue) Then
            updateZeiritsuData.Add(codeTekiyoIDValue)
        End If
    End Sub

    ''' <summary>
    ''' 空文字をDBNullに変換する
    ''' </summary>
    Private Function GetDBValue(ByVal value As String) As Object
        ' Nothing and the empty string both become DBNull; any other text is returned as is.
        If value Is Nothing OrElse value = "" Then
            Return Convert.DBNull
        End If
        Return value
    End Function

    ''' <summary>
    ''' 指定行のコード摘要データを取得する
    ''' </summary>
    Private Function GetZaiTekiyoCodeRow(ByVal row As Integer, ByVal tekiyoCode As ZaiTekiyoCodeData) As ZaiTekiyoCodeData.M_ZaiTekiyoCodeRow()
        Dim condition As New StringBuilder()
        ' Example: row 7 gives the filter "CodeTekiyoID = 007"; no match returns an empty array.
        condition.Append("CodeTekiyoID = ")
        condition.Append(CodeTekiyoID(row))
        Return CType(tekiyoCode.M_ZaiTekiyoCode.Select(condition.ToString()), ZaiTekiyoCodeData.M_ZaiTekiyoCodeRow())
    End Function

    ''' <summary>
    ''' ダイアログキー処理
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' From either cursor-setting option, Enter or Tab goes straight to the sheet's first cell.
        If optCursorIdoSettei0.Name.Equals(Me.ActiveControl.Name) OrElse optCursorIdoSettei1.Name.Equals(Me.ActiveControl.Name) Then
            If keyData = Keys.Enter OrElse keyData = Keys.Tab Then
                dgdCodeTekiyo.ActivePosition = New MPosition(0, 0, 0)
                dgdCodeTekiyo.Focus()
                Return True
            End If
        End If
        If btnAffirmation.Name.Equals(Me.ActiveControl.Name) Then
            ' Shift+Enter or Shift+Tab on the confirm button goes back to the last cell the sheet
            ' can edit, with leave handlers muted during the move.
            If keyData = (Keys.Shift Or Keys.Enter) OrElse keyData = (Keys.Shift Or Keys.Tab) Then
                isNoLeaveCell = True
                Dim lastRow As Integer = dgdCodeTekiyo.MaxMRows - 1
                ' Gray mode returns to the last row's reading column, since the columns after it
                ' are disabled.
                If isGraySet Then
                    dgdCodeTekiyo.ActivePosition = New MPosition(lastRow, 1, 0)
                ElseIf optCursorIdoSettei1.Checked Then
                    Dim isFound As Boolean = False
                    ' Vertical mode takes the rightmost column from 7 down to 3 that has any
                    ' enabled cell, and the lowest enabled row in it.
                    For col As Integer = 7 To 3 Step -1
                        For row As Integer = lastRow To 0 Step -1
                            If dgdCodeTekiyo(row, col, 0).Enabled Then
                                dgdCodeTekiyo.ActivePosition = New MPosition(row, col, 0)
                                isFound = True
                                Exit For
                            End If
                        Next
                        If isFound Then
                            Exit For
                        End If
                    Next
                ElseIf dgdCodeTekiyo(lastRow, 7, 0).Enabled Then
                    dgdCodeTekiyo.ActivePosition = New MPosition(lastRow, 7, 0)
                ElseIf dgdCodeTekiyo(lastRow, 6, 0).Enabled Then
                    dgdCodeTekiyo.ActivePosition = New MPosition(lastRow, 6, 0)
                ElseIf dgdCodeTekiyo(lastRow, 5, 0).Enabled Then
                    dgdCodeTekiyo.ActivePosition = New MPosition(lastRow, 5, 0)
                ElseIf dgdCodeTekiyo(lastRow, 4, 0).Enabled Then
                    dgdCodeTekiyo.ActivePosition = New MPosition(lastRow, 4, 0)
                ElseIf dgdCodeTekiyo(lastRow, 3, 0).Enabled Then
                    dgdCodeTekiyo.ActivePosition = New MPosition(lastRow, 3, 0)
                End If
                dgdCodeTekiyo.Focus()
                isNoLeaveCell = False
                Return True
            End If
        End If
        Return MyBase.ProcessDialogKey(keyData)
    End Function

    ''' <summary>
    ''' 入力区分が税外の場合の設定
    ''' </summary>
    Private Sub SetInPutKbnZeigai(ByVal row As Integer, ByVal col As Integer)
        ' Acts only when the cell being left is column 5 and it reads 税外.
        If col = 5 AndAlso dgdCodeTekiyo(row, 5, 0).Text.Equals(InputKbnZeiGai) Then
            dgdCodeTekiyo.EditType = GrapeCity.Win.ElTabelle.EditType.Insert
            dgdCodeTekiyo.Redraw = False
            dgdCodeTekiyo(row, 3, 0).Text = "0"
            ' The tax category code becomes "0", and SetCombKbn maps tax rate code "0", input code
            ' "0" and billing code "2" through the lists; debit/credit is left unchanged.
            SetCombKbn(row, "0", String.Empty, "0", "2", String.Empty)
            For i As Integer = 4 To 6
                dgdCodeTekiyo(row, i, 0).Enabled = False
            Next
            SetTokureiEnable(row)
            dgdCodeTekiyo.Redraw = True
            dgdCodeTekiyo.EditType = GrapeCity.Win.ElTabelle.EditType.Overwrite
        End If
    End Sub

    ''' <summary>
    ''' 無効課税区分の使用状況を取得する
    ''' </summary>
    Private Function GetInvalidKazeiKbnUse() As ZaiFwInvalidKazeiKbnUseSettingData
        Dim result As New ZaiFwInvalidKazeiKbnUseSettingData()
        ' Counts stored rows whose KazeiKbn is in each fixed list; any count above zero sets the
        ' matching flag.
        If NullReplace.NInt(tekiyoCodeData.M_ZaiTekiyoCode.Compute("count(KazeiKbn)", String.Format("KazeiKbn in({0})", "16,26,46,47,56,57,66,67"))) <> 0 Then
            result.IsUseVer27_0 = True
        Else
            result.IsUseVer27_0 = False
        End If
        If NullReplace.NInt(tekiyoCodeData.M_ZaiTekiyoCode.Compute("count(KazeiKbn)", String.Format("KazeiKbn in({0})", "42,43,44,52,53,54,62,63,64"))) <> 0 Then
            result.IsUseVer27_2 = True
        Else
            result.IsUseVer27_2 = False
        End If
        Return result
    End Function

    ''' <summary>
    ''' 税率コンボの表示値を取得する
    ''' </summary>
    Private Function GetZeiritsuText(ByVal index As Integer) As String
        ' Display text is the input number, a colon, then the name. Example: input number 2 and
        ' name N give "2:N"; GetKbn matches this exact text.
        Return zeiritsuKbnList(index).ZeiritsuInputNo & ":" & zeiritsuKbnList(index).ZeiritsuName
    End Function

    ''' <summary>
    ''' 特例列の使用可否を設定する
    ''' </summary>
    Private Sub SetTokureiEnable(ByVal rowIndex As Integer)
        ' The billing entry is found by the name after the colon; only ControlKbn "1" opens column
        ' 7, and any other case closes and empties it.
        Dim seikyuKbnRow As ZaiFwSeikyuKbnData = seikyuKbnData.FirstOrDefault(Function(x) x.MasterHyojiName = GetComboItemName(dgdCodeTekiyo(rowIndex, 6, 0).Text))
        If seikyuKbnRow IsNot Nothing AndAlso seikyuKbnRow.ControlKbn = "1" Then
            dgdCodeTekiyo(rowIndex, 7, 0).Enabled = True
        Else
            dgdCodeTekiyo(rowIndex, 7, 0).Enabled = False
            dgdCodeTekiyo(rowIndex, 7, 0).Text = String.Empty
        End If
    End Sub

    ''' <summary>
    ''' 請求区分コンボの表示値を取得する
    ''' </summary>
    Private Function GetSeikyuKbnItemValue(ByVal seikyuData As ZaiFwSeikyuKbnData) As String
        ' The code is left-aligned in two characters. Example: code "3" and name "X" give "3 :X",
        ' from which GetComboItemName takes "X".
        Return String.Format("{0,-2}:{1}", seikyuData.Code, seikyuData.MasterHyojiName)
    End Function

    ''' <summary>
    ''' 特例コンボの表示値を取得する
    ''' </summary>
    Private Function GetTokureiItemValue(ByVal tokureiData As ZaiInvoiceTokureiInfoData.M_ZaiInvoiceTokureiInfoRow) As String
        ' Example: Renban 1 and name "A" give "1:A"; GetData saves only "A" as TokureiName.
        Return CStr(tokureiData.Renban) & ":" & tokureiData.TokureiName
    End Function

    ''' <summary>
    ''' コンボの表示値から名称部分を取得する
    ''' </summary>
    Private Function GetComboItemName(ByVal value As String) As String
        ' Turns the billing and special-case display text back into the bare name used for lookups
        ' and for saving.
        If value.Trim() = String.Empty OrElse value.IndexOf(":") = -1 Then
            Return String.Empty
        End If
        ' Returns the text after the first colon, so "1 :X" gives "X". A name
        ' containing a colon is kept whole. Text with no colon gives an empty string.
        Return value.Split(New Char() {":"c}, 2)(1)
    End Function

    ''' <summary>
    ''' コードテーブルのカラムID
    ''' </summary>
    ''' <remarks></remarks>
    Private Enum CodeTekiyoColumn
        ''' <summary>
        ''' Each value names the sheet column that the code above addresses by its literal number,
        ''' from 0 for the description to 7 for the special-case name.
        ''' </summary>
        Tekiyo = 0
        Furigana = 1
        KariKashiKbn = 2
        KazeiKbn = 3
        ZeiritsuKbn = 4
        InputKbn = 5
        SeikyuKbn = 6
        TokureiName = 7
    End Enum
End Class
