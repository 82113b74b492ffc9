' Edits, in a dialog, the departments linked to one given department. In 配賦 mode these are
' destination departments and in 集計 mode child departments, chosen by HaifuShukeiBumonkbn, which
' the caller sets along with the ID, code and name before the form loads. Load fetches ResultData
' through the gateway and fills the grid using the department guide's data. Each committed code
' edit in CellValueChanged deletes the dataset row of the previous code, held in beforeBumonCode,
' and adds one for the new code. The active row is validated on LeaveEdit, Validating and before
' F6, F7 and F10, while Closing checks every row and saves only when the dataset has changes; grid
' writes made with Redraw off are skipped by the change and leave handlers.
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Bm.UI.ServiceGateway

<ClassVersion("1.9.0")> Partial Public Class frmZaiBmHaifuShukeiSettei
    Inherits frmZaiFwFormBase

#Region "Prop宣言"

    ''' <summary>
    '''部門別配賦・集計設定の結果データを取得・設定します。
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Property ResultData() As ZaiBmHaifuShukeiSetteiResultData

    ''' <summary>
    ''' 配賦・集計部門内部ID
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property HaifuShukeiBumonNaibuID() As Integer

    ''' <summary>
    ''' 配賦・集計部門コード
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property HaifuShukeiBumonCode() As String

    ''' <summary>
    ''' 配賦・集計部門名称
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property HaifuShukeiBumonName() As String

    ''' <summary>
    ''' 配賦・集計部門区分
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property HaifuShukeiBumonkbn() As BumonType

#End Region

#Region "定数宣言"
    ''' <summary>
    ''' Minimum number of grid rows: Load grows the grid only past this, and F8 adds a blank line
    ''' back whenever a delete leaves fewer.
    ''' </summary>
    Private Const DefaultRowCount As Integer = 20
    ''' <summary>
    ''' Row cap applied by F6 and F7 in 配賦 mode only; in 集計 mode lines are added or inserted without
    ''' limit.
    ''' </summary>
    Private Const MaxRowCount As Integer = 100

    ''' <summary>
    ''' 部門区分（配賦・集計）
    ''' </summary>
    ''' <remarks></remarks>
    Public Enum BumonType
        ''' <summary>
        ''' Numeric values are written into dataset filters and into KyotsuhiBumon, so 1 and 2 must
        ''' match the stored values.
        ''' </summary>
        Haifu = 1   '配賦
        Shukei = 2  '集計
    End Enum

    ''' <summary>
    ''' グリッドの列定数
    ''' </summary>
    ''' <remarks></remarks>
    Public Enum ColDgdBumonHaifuShukei
        ''' <summary>
        ''' Column indexes in the sheet: code is entered in column 0, and column 1 shows the name
        ''' looked up from the guide.
        ''' </summary>
        Code = 0
        Name = 1
    End Enum
#End Region

#Region "変数"
    ''' <summary>
    ''' Code that was in the active row's code cell before editing; CellValueChanged deletes this
    ''' code's dataset row before adding the new one, so it must be kept in step with the row the
    ''' user is on.
    ''' </summary>
    Private beforeBumonCode As String = String.Empty
    ''' <summary>
    ''' Set True while the active row holds an invalid or duplicate code; while True, EnteredCell
    ''' does not overwrite beforeBumonCode, F8 skips the dataset delete, and Closing cancels without
    ''' further checks.
    ''' </summary>
    Private isErrorBumonCode As Boolean = False
    ''' <summary>
    ''' Message ID chosen by IsInvalidBumonCode and shown by the callers that report the error.
    ''' </summary>
    Private errorMsgID As String
    ''' <summary>
    ''' Becomes True only at the end of a successful Load, so LeaveEdit and Validating do no checks
    ''' while the grid is being filled.
    ''' </summary>
    Private isLoaded As Boolean = False
    ''' <summary>
    ''' True only around the DeleteLine call in F8, so LeaveEdit skips validation fired by the row
    ''' being removed.
    ''' </summary>
    Private isDeleteFlg As Boolean
#End Region

#Region "メソッド"

    ''' <summary>
    ''' 配賦・集計部門が他の行に重複しているかのチェック（全行対象）
    ''' </summary>
    ''' <returns>重複していた場合は、TRUE</returns>
    ''' <remarks></remarks>
    Private Function IsDuplicateBumonCodeAllRow() As Boolean
        ' Stops at the first row found to be duplicated; with no rows or no duplicates the result
        ' stays False.
        Dim result As Boolean = False
        For mRowIndex As Integer = 0 To dgdBumonHaifuShukei.MaxMRows - 1
            ' Passes True so the per-row check flags a dataset count of 2 or more rather than 1 or
            ' more.
            result = IsDuplicateBumonCode(mRowIndex, True)
            If result Then
                Exit For
            End If
        Next
        Return result
    End Function

    ''' <summary>
    ''' 配賦・集計部門が他の行に重複しているかのチェック
    ''' </summary>
    ''' <param name="mRowIndex"></param>
    ''' <param name="isCheckKbn">部門区分（配賦・集計）をチェック区分に含めるか否か</param>
    ''' <returns>重複していた場合は、TRUE</returns>
    ''' <remarks></remarks>
    Private Function IsDuplicateBumonCode(ByVal mRowIndex As Integer, ByVal isCheckKbn As Boolean) As Boolean
        ' A blank code is never counted as a duplicate; the result stays False.
        Dim result As Boolean = False

        ' The active code cell is read through ActiveCell because its edited text is not yet in
        ' the sheet cell; other rows are read from the sheet directly.
        Dim bumonCode As String
        If ColDgdBumonHaifuShukei.Code = dgdBumonHaifuShukei.ActivePosition.Column AndAlso mRowIndex = dgdBumonHaifuShukei.ActivePosition.MRow Then
            ' Padding to width 3 makes codes that differ only by trailing spaces compare equal,
            ' e.g. "12" and "12 " both become "12 ".
            bumonCode = dgdBumonHaifuShukei.ActiveCell.Text.PadRight(3)
        Else
            bumonCode = dgdBumonHaifuShukei(mRowIndex, ColDgdBumonHaifuShukei.Code, 0).Text.PadRight(3)
        End If

        ' Only a code with non-space text is checked against other rows and the dataset.
        If Not String.Empty.Equals(bumonCode.Trim()) Then
            Dim duplicateRowCount As Integer = 0
            ' First pass: any other grid row whose padded code equals this one is a duplicate, and
            ' the loop stops at the first hit.
            For rowIndex As Integer = 0 To dgdBumonHaifuShukei.MaxMRows - 1
                If Not mRowIndex.Equals(rowIndex) AndAlso bumonCode.Equals(dgdBumonHaifuShukei(rowIndex, ColDgdBumonHaifuShukei.Code, 0).Text.PadRight(3)) Then
                    result = True
                    Exit For
                End If
            Next

            ' Second pass, only when no other grid row matched: counts matching rows in the update
            ' dataset, including rows added by earlier edits in this dialog.
            If Not result Then
                Dim bm() As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow = _
                        guiBumonGuide.GuideData.M_CmmZaiKomonsakiBumonInfo.Select(String.Format("BumonCode = '{0}'", bumonCode)) '該当する部門のデータを取得する
                '一覧に 部門が2件以上あるならエラー
                '既に他の行にある部門なので、一覧には同じ配賦先部門（同じ部門区分）は、１部門１行しかいらないから
                duplicateRowCount = ResultData.BumonHaifuShukeiData.M_ZaiBumonHaifuShukei.Select(String.Format( _
                        "BumonNaibuID = '{0}' AND HaihusakiBumonNaibuID = '{1}' AND KyotsuhiBumon = '{2}'", _
                             bm(0).BumonNaibuID, HaifuShukeiBumonNaibuID, CInt(HaifuShukeiBumonkbn))).Length
                ' Threshold depends on isCheckKbn: with True, a count of 1 is still accepted and 2
                ' or more is flagged; with False, any count of 1 or more is flagged.
                If isCheckKbn Then
                    If (2 <= duplicateRowCount) Then
                        result = True
                    End If
                Else
                    If (1 <= duplicateRowCount) Then
                        result = True
                    End If
                End If
            End If
        End If
        ' Returns True when either the grid scan or the dataset count flagged the code.
        Return result
    End Function

    ''' <summary>
    ''' 全行の配賦先部門存在チェック
    ''' </summary>
    ''' <returns>存在しない場合は、True</returns>
    ''' <remarks></remarks>
    Private Function IsExistBumonCodeAllRow() As Boolean
        ' Stops at the first row whose code fails the check; an all-blank grid returns False.
        Dim result As Boolean = False
        For mRowIndex As Integer = 0 To dgdBumonHaifuShukei.MaxMRows - 1
            result = IsExistBumonCode(mRowIndex)
            If result Then
                Exit For
            End If
        Next

        Return result
    End Function

    ''' <summary>
    ''' 配賦先部門存在チェック
    ''' </summary>
    ''' <param name="mRowIndex">行のIndex</param>
    ''' <returns>存在しない場合は、True</returns>
    ''' <remarks></remarks>
    Private Function IsExistBumonCode(ByVal mRowIndex As Integer) As Boolean
        ' True here means the code fails: it is not found, or it is made only of spaces.
        Dim result As Boolean = False

        Dim checkStr As String
        ' Same active-cell rule as the duplicate check, so validation during editing sees the text
        ' being typed.
        If ColDgdBumonHaifuShukei.Code = dgdBumonHaifuShukei.ActivePosition.Column AndAlso mRowIndex = dgdBumonHaifuShukei.ActivePosition.MRow Then
            '現在のセルをチェックする場合、dgdBumonHaifuShukei(mRowIndex, CodeColumn).Textでは取れない
            checkStr = dgdBumonHaifuShukei.ActiveCell.Text
        Else
            checkStr = dgdBumonHaifuShukei(mRowIndex, ColDgdBumonHaifuShukei.Code, 0).Text
        End If

        ' A code with non-space text is accepted only if the guide data has a department with that
        ' code at BumonLevel 0 that is not a common-cost department (KyotsuhiBumon 0).
        If Not (String.Empty.Equals(checkStr.Trim())) Then
            '存在しない場合
            If 0.Equals(guiBumonGuide.GuideData.M_CmmZaiKomonsakiBumonInfo.Select(String.Format("BumonCode = '{0}' AND BumonLevel = '0' AND KyotsuhiBumon = '0'", checkStr)).Length) Then
                result = True
            End If
        ElseIf Not (String.Empty.Equals(checkStr)) AndAlso (String.Empty.Equals(checkStr.Trim())) Then
            '全てが空白の場合
            result = True
        End If

        Return result
    End Function

    ''' <summary>
    ''' 無効な配賦先部門をチェックし、無効だった場合は内部フィールドにエラー内容を設定する
    ''' </summary>
    ''' <returns>True:検証エラー, False:検証OK</returns>
    ''' <remarks></remarks>
    Private Function IsInvalidBumonCode() As Boolean
        ' Clears the flag first, so a row that now passes removes any earlier error state.
        isErrorBumonCode = False
        ' Checks only the active row; other rows are checked all together in Closing.
        Dim mRowIndex As Integer = dgdBumonHaifuShukei.ActivePosition.MRow
        ' Existence is checked before duplication, so a code that is both unknown and repeated
        ' reports the unknown-code message.
        If IsExistBumonCode(mRowIndex) Then
            isErrorBumonCode = True
            errorMsgID = "Zai_Err_BumonCode"
        ElseIf IsDuplicateBumonCode(mRowIndex, False) Then
            '重複させない
            isErrorBumonCode = True
            errorMsgID = "Zai_Err_DuplicationBumonCode"
        End If

        ' Callers read errorMsgID only after this returns True.
        Return isErrorBumonCode
    End Function

    ''' <summary>
    ''' DataSet上の行データ削除
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DeleteDataFromDataSet(ByVal bumonCode As String)
        ' A blank code has no dataset row, so nothing is deleted.
        If Not String.Empty.Equals(bumonCode.Trim()) Then
            ' Converts the displayed code to the internal ID that the dataset stores.
            Dim deleteBumonNaibuID As Integer = guiBumonGuide.GetBumonNaibuID(bumonCode)
            ' Finds the link between this form's department and the removed department for the
            ' current mode.
            Dim bh() As ZaiBumonHaifuShukeiData.M_ZaiBumonHaifuShukeiRow = _
                ResultData.BumonHaifuShukeiData.M_ZaiBumonHaifuShukei.Select(String.Format( _
                "BumonNaibuID = '{0}' AND HaihusakiBumonNaibuID = '{1}' AND KyotsuhiBumon = '{2}'", _
                     HaifuShukeiBumonNaibuID, deleteBumonNaibuID, CInt(HaifuShukeiBumonkbn)))

            ' Only the first match is deleted; with no match nothing changes. DataRow.Delete
            ' removes a row added in this session outright and marks a loaded row for deletion,
            ' which the save later sends.
            If 0 < bh.Length Then
                bh(0).Delete()
            End If
        End If
    End Sub

    ''' <summary>
    ''' F6-F8ファンクションキーの有効化設定とキー項目の値の設定
    ''' </summary>
    ''' <param name="isEnabled"></param>
    ''' <remarks></remarks>
    Private Sub SetEnableFunction678(ByVal isEnabled As Boolean)
        ' The three line-editing keys are always switched together, and their labels are cleared
        ' when disabled so the function bar shows nothing for them.
        uclBaseFunction.F6Enabled = isEnabled
        uclBaseFunction.F7Enabled = isEnabled
        uclBaseFunction.F8Enabled = isEnabled

        If isEnabled Then
            uclBaseFunction.F6KeyText = "行追加"
            uclBaseFunction.F7KeyText = "行挿入"
            uclBaseFunction.F8KeyText = "行削除"
        Else
            uclBaseFunction.F6KeyText = String.Empty
            uclBaseFunction.F7KeyText = String.Empty
            uclBaseFunction.F8KeyText = String.Empty
        End If
    End Sub

    ''' <summary>
    ''' SF2-SF3ファンクションキーの有効化設定とキー項目の値の設定
    ''' </summary>
    ''' <param name="isEnabled"></param>
    ''' <remarks></remarks>
    Private Sub SetEnableFunction23(ByVal isEnabled As Boolean)
        ' SF2 and SF3 page the department guide, so they are enabled only while the guide can be
        ' shown.
        uclBaseFunction.SF2Enabled = isEnabled
        uclBaseFunction.SF3Enabled = isEnabled

        If isEnabled Then
            uclBaseFunction.SF2KeyText = "案内前進"
            uclBaseFunction.SF3KeyText = "案内後退"
        Else
            uclBaseFunction.SF2KeyText = String.Empty
            uclBaseFunction.SF3KeyText = String.Empty
        End If
    End Sub

    ''' <summary>
    ''' ラベルの表示内容を設定する
    ''' </summary>
    ''' <param name="isHaifu">True:配賦、False:集計</param>
    ''' <remarks></remarks>
    Private Sub SetDisplaySettingsForControls(ByVal isHaifu As Boolean)
        ' The caption, list label and header labels change with the mode; the code and name labels
        ' of the unused mode are hidden rather than cleared.
        If isHaifu Then
            Me.Text = "部門別配賦先設定"
            lblBumonHaifuShukei.Text = "配賦先部門"
            lblHaifuBumonCode.Text = HaifuShukeiBumonCode
            lblHaifuBumonName.Text = HaifuShukeiBumonName
        Else
            Me.Text = "部門別集計先設定"
            lblBumonHaifuShukei.Text = "集計子部門"
            lblShukeiBumonCode.Text = HaifuShukeiBumonCode
            lblShukeiBumonName.Text = HaifuShukeiBumonName
        End If

        uclHaifuBumon.Visible = isHaifu
        lblHaifuBumonCode.Visible = isHaifu
        lblHaifuBumonName.Visible = isHaifu

        uclShukeiBumon.Visible = Not isHaifu
        lblShukeiBumonCode.Visible = Not isHaifu
        lblShukeiBumonName.Visible = Not isHaifu
    End Sub

    ''' <summary>
    ''' キーイベントのオーバーライド
    ''' </summary>
    ''' <param name="keyData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' Intercepts only keys pressed while the confirm button has focus; other controls get the
        ' base handling.
        Try
            If ActiveControl.Name.Equals(btnBaseAffirmation.Name) Then
                ' Shift+Tab or Shift+Enter on the button goes back to the last row's code cell,
                ' e.g. with 20 rows to row 19, column 0.
                If (Keys.Shift Or Keys.Tab).Equals(keyData) OrElse (Keys.Shift Or Keys.Return).Equals(keyData) Then
                    Dim rowCnt As Integer = dgdBumonHaifuShukei.MaxMRows - 1
                    dgdBumonHaifuShukei.ActivePosition = New MPosition(rowCnt, 0, 0)
                    dgdBumonHaifuShukei.Focus() '確認ボタンは行われないようフォーカスの移動のみ行い、ｼｰﾄにフォーカスを戻す

                    ' Returning True consumes the key so the base form neither moves focus on its
                    ' own nor presses the button.
                    Return True
                ElseIf Keys.Tab.Equals(keyData) Then
                    ' Plain Tab wraps around to the first row's code cell.
                    dgdBumonHaifuShukei.ActivePosition = New MPosition(0, 0, 0)
                    dgdBumonHaifuShukei.Focus() '確認ボタンは行われないようフォーカスの移動のみ行い、ｼｰﾄにフォーカスを戻す

                    Return True
                End If
                Return MyBase.ProcessDialogKey(keyData)
            Else
                Return MyBase.ProcessDialogKey(keyData)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("特殊キーが押下された時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
        ' Reached only after an exception; the key is reported as not handled.
        Return False
    End Function

#End Region

    ''' <summary>
    ''' IME reading text is used as a search only while the guide is open; the cell is emptied and
    ''' the reading becomes the guide's search string.
    ''' </summary>
    Private Sub Furigana_ResultString(ByVal sender As System.Object, ByVal e As GrapeCity.Win.ElTabelle.ResultStringEventArgs) Handles furigana.ResultString
        If Me.guiBumonGuide.IsShowGuide() = True Then
            Me.dgdBumonHaifuShukei.ActiveCell.Text = String.Empty
            Me.guiBumonGuide.SearchGuide(e.ReadString)
        End If
    End Sub

    Private Sub frmZaiBmHaifuShukeiSettei_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The guide must be initialized and loaded first: the row-filling loop below and all
            ' later validation read GuideData.
            guiBumonGuide.InitializeGuide()

            guiBumonGuide.GetDBtoGuideData()

            '振り仮名処理の設定
            furigana = Me.dgdBumonHaifuShukei.Ime

            ' The gateway is created for this one call and released afterwards.
            Dim gateway As ZaiBmHaifuShukeiSetteiBusinessLogicGW
            gateway = New ZaiBmHaifuShukeiSetteiBusinessLogicGW()
            ResultData = gateway.GetData(Me.UserContext)
            gateway = Nothing

            ' Display settings are applied only for the two known modes; any other value leaves
            ' the designer layout unchanged.
            If BumonType.Haifu.Equals(HaifuShukeiBumonkbn) Then
                SetDisplaySettingsForControls(True)
            ElseIf BumonType.Shukei.Equals(HaifuShukeiBumonkbn) Then
                SetDisplaySettingsForControls(False)
            End If

            ' With Redraw off, CellValueChanged ignores the cell writes below, so filling the grid
            ' adds no rows to the update dataset.
            dgdBumonHaifuShukei.Redraw = False

            ' Loads the saved links for this department and mode from the data set that carries
            ' codes, sorted by BumonCode so the grid shows them in code order.
            Dim zb() As ZaiBumonHaifuShukeiData.M_ZaiBumonHaifuShukeiRow = _
                CType(ResultData.BumonHaifuShukeiDataWithBumonCode.M_ZaiBumonHaifuShukei, _
                ZaiBumonHaifuShukeiData.M_ZaiBumonHaifuShukeiDataTable).Select(String.Format("BumonNaibuID = '{0}' AND KyotsuhiBumon = '{1}'", _
                     HaifuShukeiBumonNaibuID, CType(HaifuShukeiBumonkbn, Integer)), "BumonCode")
            ' The grid keeps its designed 20 rows unless there are more links, e.g. 25 links give
            ' 25 rows; fewer links leave the remaining rows blank.
            If DefaultRowCount < zb.Length Then
                Me.dgdBumonHaifuShukei.MaxMRows = zb.Length
            End If
            Dim bheader() As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow
            Dim i As Integer
            For i = 0 To zb.Length - 1
                ' Each link stores only the linked department's internal ID; the guide data
                ' supplies the code and name for columns 0 and 1.
                bheader = guiBumonGuide.GuideData.M_CmmZaiKomonsakiBumonInfo.Select(String.Format("BumonNaibuID = '{0}'", zb(i).HaihusakiBumonNaibuID))
                Me.dgdBumonHaifuShukei(i, 0, 0).Text = bheader(0).BumonCode
                Me.dgdBumonHaifuShukei(i, 1, 0).Text = bheader(0).BumonName
            Next

            ' Sheet behaviour for Tab and Enter is turned off here because
            ' dgdBumonHaifuShukei_KeyDown moves between cells itself.
            Me.dgdBumonHaifuShukei.Controller.IsSubstituteTextEditor = True
            Me.dgdBumonHaifuShukei.Controller.InitSheet()
            Me.dgdBumonHaifuShukei.Controller.IsMoveOnTab = False
            Me.dgdBumonHaifuShukei.Controller.IsCellMoveOnTab = False

            dgdBumonHaifuShukei.HighlightEditText = True
            Me.dgdBumonHaifuShukei.Controller.IsFocusMoveOnEnter = False

            ' Function keys start disabled; Enter and EnteredCell enable them once the grid has
            ' focus.
            SetEnableFunction678(False)
            SetEnableFunction23(False)
            ' Seeds the previous code with row 0's code so that a first edit of row 0 replaces its
            ' existing dataset link.
            beforeBumonCode = dgdBumonHaifuShukei(0, 0, 0).Text

            dgdBumonHaifuShukei.Redraw = True
            ' Set last, so the validation handlers stay inactive if any step above throws.
            isLoaded = True

        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門別配賦・集計先設定の読み込み処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 部門別配賦・集計設定の終了処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiBmHaifuShukeiSettei_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Try
            ' Skipped when another handler has already cancelled the close.
            If Not e.Cancel Then
                dgdBumonHaifuShukei.KeyAction(MKeyAction.LeaveCell) 'これを行わないとtext_changing後、validating前にウィンドウを閉じた場合に変更された値とみなされない
                ' A pending error has already been shown, so the close is just blocked.
                If isErrorBumonCode Then
                    '存在しない部門を入力した時の後続処理でisErrorBumonCode=True
                    e.Cancel = True
                    Return
                End If
                ' Every row is checked for unknown codes first, then for duplicates; each failure
                ' marks the active cell, shows the message, returns focus to the grid and keeps
                ' the form open.
                If IsExistBumonCodeAllRow() Then
                    isErrorBumonCode = True
                    dgdBumonHaifuShukei.Controller.SetCellError(dgdBumonHaifuShukei.ActivePosition)
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_BumonCode", "", "", "", "", "", "")
                    dgdBumonHaifuShukei.Focus()
                    e.Cancel = True
                ElseIf IsDuplicateBumonCodeAllRow() Then
                    isErrorBumonCode = True
                    dgdBumonHaifuShukei.Controller.SetCellError(dgdBumonHaifuShukei.ActivePosition)
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_DuplicationBumonCode", "", "", "", "", "", "")
                    dgdBumonHaifuShukei.Focus()
                    e.Cancel = True
                Else
                    ' Saving happens only when the edits changed the dataset; otherwise the dialog
                    ' returns Cancel so the caller can tell nothing was saved.
                    If ResultData.BumonHaifuShukeiData.HasChanges Then
                        ' IsHaifu is set only for 配賦 mode and is otherwise left as it came from
                        ' GetData.
                        If BumonType.Haifu.Equals(HaifuShukeiBumonkbn) Then
                            ResultData.IsHaifu = True
                        End If
                        Dim gateway As ZaiBmHaifuShukeiSetteiBusinessLogicGW
                        gateway = New ZaiBmHaifuShukeiSetteiBusinessLogicGW()
                        ' Saving happens inside Closing. If SetData throws, the message is
                        ' shown and closing is cancelled.
                        e.Cancel = True
                        gateway.SetData(Me.UserContext, ResultData)
                        e.Cancel = False
                        ' OK is set only after SetData returns, so a failed save never reports
                        ' success.
                        Me.DialogResult = DialogResult.OK
                        gateway = Nothing
                    Else
                        Me.DialogResult = DialogResult.Cancel
                    End If
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門別配賦・集計先設定の終了処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>F6ファンクション押下時の処理</summary>
    Private Sub uclBaseFunction_F6KeyDown() Handles uclBaseFunction.F6KeyDown
        Try
            ' The same validation block is used in F6, F7, F10 and Validating: the active row's
            ' code cell is marked, the message shown, and on OK the mark is cleared and focus
            ' returned to that cell.
            Dim sheet As JalnorexMultiRowSheetEx = dgdBumonHaifuShukei
            If IsInvalidBumonCode() Then
                Dim position As New MPosition(sheet.ActivePosition.MRow, 0, 0)
                sheet.Controller.SetCellError(position)
                Dim result As DialogResult = UIUtil.ShowMessage(Me.UserContext, errorMsgID, "", "", "", "", "", "")
                If DialogResult.OK.Equals(result) Then
                    sheet.Controller.ClearCellError(position)
                    sheet.ActivePosition = position
                End If
            Else
                'アクティブセルのテキストボックスがエディットモードの場合がある
                dgdBumonHaifuShukei.KeyAction(MKeyAction.LeaveCell)

                sheet.Redraw = False
                ' The key may be disabled when the grid has no focus; then only the redraw toggle
                ' runs.
                If uclBaseFunction.F6Enabled Then
                    Dim duplicateRowCount As Integer = -1
                    ' Despite its name, duplicateRowCount holds the index of the first row whose
                    ' code cell has no value, or -1 when every row has one.
                    For i As Integer = 0 To sheet.MaxMRows - 1
                        If sheet(i, 0, 0).Value Is Nothing Then
                            duplicateRowCount = i
                            Exit For
                        End If
                    Next
                    ' An existing blank row is reused instead of adding another, e.g. if row 3 is
                    ' empty the cursor jumps there.
                    If duplicateRowCount <> -1 Then
                        sheet.ActivePosition = New MPosition(duplicateRowCount, 0, 0)
                    Else

                        Dim addTarget As Boolean = False
                        If BumonType.Haifu.Equals(HaifuShukeiBumonkbn) Then
                            ' In 配賦 mode a line is added only below the cap, so with 100 rows
                            ' already present nothing happens.
                            If sheet.MaxMRows < MaxRowCount Then
                                addTarget = True
                            End If
                        ElseIf BumonType.Shukei.Equals(HaifuShukeiBumonkbn) Then
                            '集計の場合は、行に限り無し
                            addTarget = True
                        End If

                        If addTarget Then
                            sheet.Controller.AddLine()
                            ' The cursor moves to the code cell of the new last line.
                            sheet.ActivePosition = New MPosition(sheet.MaxMRows - 1, 0, 0)
                        End If
                    End If
                End If
                sheet.Redraw = True
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("明細行追加処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>F7ファンクション押下時の処理</summary>
    Private Sub uclBaseFunction_F7KeyDown() Handles uclBaseFunction.F7KeyDown
        Try
            Dim sheet As JalnorexMultiRowSheetEx = dgdBumonHaifuShukei
            If IsInvalidBumonCode() Then
                Dim position As New MPosition(sheet.ActivePosition.MRow, 0, 0)
                sheet.Controller.SetCellError(position)
                Dim result As DialogResult = UIUtil.ShowMessage(Me.UserContext, errorMsgID, "", "", "", "", "", "")
                If DialogResult.OK.Equals(result) Then
                    sheet.Controller.ClearCellError(position)
                    sheet.ActivePosition = position
                End If
            Else
                'アクティブセルのテキストボックスがエディットモードの場合がある
                dgdBumonHaifuShukei.KeyAction(MKeyAction.LeaveCell)

                ' Redraw stays off during the insert so the leave and change handlers triggered by
                ' it do nothing.
                sheet.Redraw = False
                If uclBaseFunction.F7Enabled Then
                    If BumonType.Haifu.Equals(HaifuShukeiBumonkbn) Then
                        If sheet.MaxMRows < MaxRowCount Then
                            sheet.Controller.InsertLine(sheet.ActivePosition.MRow)
                            ' When the cursor is in the code column, the previous code is cleared
                            ' so the next code typed into the active row is added as a new link
                            ' rather than replacing an older one.
                            If CInt(ColDgdBumonHaifuShukei.Code).Equals(sheet.ActivePosition.Column) Then
                                beforeBumonCode = String.Empty
                            End If
                        End If

                    ElseIf BumonType.Shukei.Equals(HaifuShukeiBumonkbn) Then
                        sheet.Controller.InsertLine(sheet.ActivePosition.MRow)
                        If CInt(ColDgdBumonHaifuShukei.Code).Equals(sheet.ActivePosition.Column) Then
                            beforeBumonCode = String.Empty
                        End If
                    End If
                End If
                sheet.Redraw = True
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("明細行挿入処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    ''' <summary>F8ファンクション押下時の処理</summary>
    Private Sub uclBaseFunction_F8KeyDown() Handles uclBaseFunction.F8KeyDown
        Try
            If uclBaseFunction.F8Enabled Then
                ' Nothing is deleted unless the user answers Yes to the confirmation.
                If DialogResult.Yes.Equals(UIUtil.ShowMessage(Me.UserContext, "Zai_Con_Delete", "", "", "", "", "", "")) Then
                    Dim position As MPosition = dgdBumonHaifuShukei.ActivePosition
                    Dim selectedMRowIndex As Integer = position.MRow
                    Dim selectBumonCode As String = dgdBumonHaifuShukei(selectedMRowIndex, ColDgdBumonHaifuShukei.Code, 0).Text
                    ' The dataset link is removed only for a non-empty code with no pending error;
                    ' a cell flagged as invalid is not looked up.
                    If Not selectBumonCode Is Nothing AndAlso Not String.Empty.Equals(selectBumonCode) AndAlso Not isErrorBumonCode Then
                        DeleteDataFromDataSet(selectBumonCode)
                    End If

                    dgdBumonHaifuShukei.Redraw = False
                    isDeleteFlg = True
                    ' The line goes from the sheet after its dataset row; isDeleteFlg keeps
                    ' LeaveEdit from validating during the removal.
                    dgdBumonHaifuShukei.Controller.DeleteLine(selectedMRowIndex)
                    isDeleteFlg = False

                    ' Keeps at least 20 lines, e.g. deleting from 20 lines leaves 19, and one
                    ' blank line is added back to give 20.
                    If CInt(dgdBumonHaifuShukei.MaxMRows) < DefaultRowCount Then
                        dgdBumonHaifuShukei.Controller.AddLine()   '最低20行は残す
                    End If

                    Dim activeMRowIndex As Integer = selectedMRowIndex
                    ' If the deleted line was last, the cursor moves up: deleting row 24 of 25
                    ' leaves 24 rows and the cursor on row 23.
                    If dgdBumonHaifuShukei.MaxMRows <= selectedMRowIndex Then
                        activeMRowIndex = dgdBumonHaifuShukei.MaxMRows - 1
                    End If
                    dgdBumonHaifuShukei.ActivePosition = New MPosition(activeMRowIndex, 0, 0)

                    If CInt(ColDgdBumonHaifuShukei.Code).Equals(dgdBumonHaifuShukei.ActivePosition.Column) Then
                        ' The previous code now tracks the line that moved into the cursor's row,
                        ' and the error flag is cleared because the offending line is gone.
                        beforeBumonCode = Me.dgdBumonHaifuShukei.ActiveCell.Text
                    End If
                    isErrorBumonCode = False

                    dgdBumonHaifuShukei.Redraw = True

                    '明細を削除し、GUIDEを再表示する必要がある為
                    dgdBumonHaifuShukei_EnteredCell(dgdBumonHaifuShukei, New EventArgs)
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("明細行の削除処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>F10ファンクション押下時の処理</summary>
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        Try
            If uclBaseFunction.F10Enabled Then
                Dim sheet As JalnorexMultiRowSheetEx = dgdBumonHaifuShukei
                ' F10 leaves the grid for the confirm button only when the active row's code
                ' passes the check.
                If IsInvalidBumonCode() Then
                    Dim position As New MPosition(sheet.ActivePosition.MRow, 0, 0)
                    sheet.Controller.SetCellError(position)
                    Dim result As DialogResult = UIUtil.ShowMessage(Me.UserContext, errorMsgID, "", "", "", "", "", "")
                    If DialogResult.OK.Equals(result) Then
                        sheet.Controller.ClearCellError(position)
                        sheet.ActivePosition = position
                    End If
                Else
                    btnBaseAffirmation.Focus()
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタンへのフォーカス移動処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>F12ファンクション押下時の処理</summary>
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            If uclBaseFunction.F12Enabled Then
                ' CloseMe leads to the Closing handler, which does the full validation and the
                ' save.
                Me.CloseMe()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了処理で失敗しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>SF2ファンクション押下時の処理</summary>
    Private Sub uclBaseFunction_SF2KeyDown() Handles uclBaseFunction.SF2KeyDown
        Try
            If uclBaseFunction.SF2Enabled Then
                ' True pages the guide forward and False back.
                guiBumonGuide.PageScroll(True)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ポップアップガイドの前進処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>SF3ファンクション押下時の処理</summary>
    Private Sub uclBaseFunction_SF3KeyDown() Handles uclBaseFunction.SF3KeyDown
        Try
            If uclBaseFunction.SF3Enabled Then
                guiBumonGuide.PageScroll(False)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ポップアップガイドの後退処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>SF6ファンクション押下時の処理 </summary>
    Private Sub uclBaseFunction_SF6KeyDown() Handles uclBaseFunction.SF6KeyDown
        Try
            If uclBaseFunction.SF6Enabled Then
                ' Pages the detail rows rather than the guide.
                dgdBumonHaifuShukei.Controller.PageScroll(True)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("明細行前進処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>SF7ファンクション押下時の処理 </summary>
    Private Sub uclBaseFunction_SF7KeyDown() Handles uclBaseFunction.SF7KeyDown
        Try
            If uclBaseFunction.SF7Enabled Then
                dgdBumonHaifuShukei.Controller.PageScroll(False)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("明細行後退処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>確認ボタン押下時の処理</summary>
    Private Sub btnBaseAffirmation_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBaseAffirmation.Click
        Try
            ' Closes through the same path as F12, so confirmation and closing share one
            ' validation and save.
            If btnBaseAffirmation.Enabled Then
                Me.CloseMe()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタン押下時の処理で失敗しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' シート上でキーが押下された時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Protected Sub dgdBumonHaifuShukei_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgdBumonHaifuShukei.KeyDown
        Try
            ' Shift+Tab and Shift+Enter move back one cell; on the first code cell they leave the
            ' grid for the confirm button instead.
            If ((Keys.Shift Or Keys.Tab).Equals(e.KeyData) OrElse (Keys.Shift Or Keys.Return).Equals(e.KeyData)) Then
                '「Shift+Tab（Enter）」キーの入力とみなす
                Dim firstLineActivePosition As New MPosition(0, 0, 0)
                If firstLineActivePosition.Equals(dgdBumonHaifuShukei.ActivePosition) Then
                    '1行目の配賦先部門コードセルで「Shift+Tab（Enter）」キーが入力された場合は、
                    '先行するEAのセル操作をキャンセルし、[確認]ボタンへ遷移する。
                    btnBaseAffirmation.Focus()
                    e.Handled = True
                    Return
                End If
                ' Moves left with the sheet's own key action and marks the key handled so the
                ' sheet's default handling does not also run.
                dgdBumonHaifuShukei.KeyAction(MKeyAction.LeftCell)
                'シーケンス改修案 12.部門別管理分析計画シーケンス (20150309に合わせる)
                e.Handled = True

            ElseIf Keys.Tab.Equals(e.KeyData) OrElse Keys.Return.Equals(e.KeyData) Then
                ' Enter while the guide is open takes the guide's selection, the first row of its
                ' "Code" column, into the active cell before moving on.
                If Keys.Return.Equals(e.KeyData) AndAlso guiBumonGuide.IsShowGuide() Then
                    SetEnableFunction23(False)
                    Dim selectData As DataSet = guiBumonGuide.DeleteGuide()
                    If selectData IsNot Nothing Then
                        '選択されたデータをセルに設定
                        Me.dgdBumonHaifuShukei.ActiveCell.Text = NullReplace.NStr(selectData.Tables(0).Rows(0)("Code"))
                    End If
                End If
                ' Only the last row's code cell sends Tab or Enter to the confirm button; from the
                ' name column of that row the cursor still moves right.
                Dim lastLineActivePosition As New MPosition(dgdBumonHaifuShukei.MaxMRows - 1, 0, 0)
                If lastLineActivePosition.Equals(dgdBumonHaifuShukei.ActivePosition) Then
                    '最後の行の配賦先部門コードセルでキー入力Enter・Tabが入力された場合は、
                    '先行するEAのセル操作をキャンセルし、[確認]ボタンへ遷移する。
                    btnBaseAffirmation.Focus()
                    e.Handled = True
                    Return
                End If

                dgdBumonHaifuShukei.KeyAction(MKeyAction.RightCell)
                e.Handled = True
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("シート上でキーが押下された時の処理で失敗しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>セルのフォーカスが新しいセルに移動した後の処理</summary>
    Private Sub dgdBumonHaifuShukei_EnteredCell(ByVal sender As Object, ByVal e As EventArgs) Handles dgdBumonHaifuShukei.EnteredCell
        Try
            ' The guide is pointed at the new cell before being shown.
            guiBumonGuide.TargetMRowSheetPosition = dgdBumonHaifuShukei.ActivePosition

            'ポップアップガイド表示処理
            guiBumonGuide.DisplayGuide()

            'ファンクションキーの使用可否設定
            SetEnableFunction23(True)

            'シーケンス改修案 12.部門別管理分析計画シーケンス (20150309に合わせる)
            If Not isErrorBumonCode Then
                beforeBumonCode = dgdBumonHaifuShukei(dgdBumonHaifuShukei.ActivePosition.MRow, ColDgdBumonHaifuShukei.Code, 0).Text
                isErrorBumonCode = False
            End If

            SetEnableFunction678(True)
            SetEnableFunction23(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("セルのフォーカスが新しいセルに移動した後の処理で失敗しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' セルがフォーカスを失った時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgdBumonHaifuShukei_LeaveCell(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.MLeaveCellEventArgs) Handles dgdBumonHaifuShukei.LeaveCell
        Try
            ' Skipped while Redraw is off, so cursor moves made by the code, such as inserts and
            ' deletes, leave the guide state alone.
            If dgdBumonHaifuShukei.Redraw Then
                guiBumonGuide.DeleteGuide()

                'ファンクションキーの使用可否設定
                Call SetEnableFunction23(False)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("セルがフォーカスを失った時の処理で失敗しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' セルの値が確定されたかを入力するイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgdBumonHaifuShukei_LeaveEdit(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.MLeaveEditEventArgs) Handles dgdBumonHaifuShukei.LeaveEdit
        Try
            ' Validation runs only after loading and not during an F8 delete.
            If isLoaded Then
                If Not isDeleteFlg Then
                    If IsInvalidBumonCode() Then
                        '存在しない部門を入力した時の後続処理でisErrorBumonCode=True
                        dgdBumonHaifuShukei.Controller.SetCellError(dgdBumonHaifuShukei.ActivePosition)
                        UIUtil.ShowMessage(Me.UserContext, errorMsgID, "", "", "", "", "", "")
                        dgdBumonHaifuShukei.Controller.ClearCellError(dgdBumonHaifuShukei.ActivePosition)

                        guiBumonGuide.DisplayGuide()
                        'ファンクションキーの使用可否設定
                        Call SetEnableFunction23(True)

                        ' Cancelling keeps the cell in edit mode, and isErrorBumonCode stays True
                        ' until a later check passes.
                        e.Cancel = True
                    Else
                        'ポップアップガイド終了処理
                        guiBumonGuide.DeleteGuide()

                        'ファンクションキーの使用可否設定
                        Call SetEnableFunction23(False)
                    End If
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("セルの編集状態がおわるときの処理で失敗しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub dgdBumonHaifuShukei_CellValueChanged(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.MCellValueChangedEventArgs) Handles dgdBumonHaifuShukei.CellValueChanged
        Try
            ' Only edits made with Redraw on count; grid writes by the code itself are done with
            ' Redraw off and are skipped.
            If dgdBumonHaifuShukei.Redraw Then
                ' Clearing a code removes its link and its name, and resets the previous code so
                ' no later edit deletes again.
                If String.Empty.Equals(dgdBumonHaifuShukei(dgdBumonHaifuShukei.ActivePosition).Text.Trim()) Then
                    '値を空にした場合は、部門コード・名称ともにカラとし、変更前のデータを消す
                    DeleteDataFromDataSet(beforeBumonCode)
                    dgdBumonHaifuShukei.Redraw = False
                    dgdBumonHaifuShukei(dgdBumonHaifuShukei.ActivePosition.MRow, ColDgdBumonHaifuShukei.Name, 0).Text = String.Empty
                    beforeBumonCode = String.Empty
                    dgdBumonHaifuShukei.Redraw = True
                ElseIf Not beforeBumonCode.Equals(dgdBumonHaifuShukei(dgdBumonHaifuShukei.ActivePosition).Text.Trim()) Then
                    ' The old link goes first, then the new code is resolved through the guide
                    ' data by its exact text.
                    DeleteDataFromDataSet(beforeBumonCode)
                    '続いて最新のデータを登録する
                    Dim bm() As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow = _
                            guiBumonGuide.GuideData.M_CmmZaiKomonsakiBumonInfo.Select(String.Format("BumonCode = '{0}'", dgdBumonHaifuShukei(dgdBumonHaifuShukei.ActivePosition).Text))
                    dgdBumonHaifuShukei.Redraw = False
                    ' The name column is written with Redraw off so this write does not re-enter
                    ' this handler.
                    dgdBumonHaifuShukei(dgdBumonHaifuShukei.ActivePosition.MRow, ColDgdBumonHaifuShukei.Name, 0).Text = guiBumonGuide.GetBumonName(bm(0).BumonNaibuID)
                    dgdBumonHaifuShukei.Redraw = True
                    ' New link row: the office and client IDs come from the user context, the
                    ' owning department is this form's department, and the linked department is
                    ' the one just entered.
                    Dim bumon As ZaiBumonHaifuShukeiData.M_ZaiBumonHaifuShukeiRow = ResultData.BumonHaifuShukeiData.M_ZaiBumonHaifuShukei.NewM_ZaiBumonHaifuShukeiRow()
                    '顧問先持ちデータ
                    bumon.JimushoID = UserContext.JimushoID
                    bumon.NaibuID = UserContext.Komonsaki.NaibuID
                    '配賦・集計部門
                    bumon.BumonNaibuID = HaifuShukeiBumonNaibuID
                    bumon.HaihusakiBumonNaibuID = bm(0).BumonNaibuID
                    bumon.KyotsuhiBumon = CType(HaifuShukeiBumonkbn, String)

                    '更新用データセットに新規行を登録
                    ResultData.BumonHaifuShukeiData.M_ZaiBumonHaifuShukei.AddM_ZaiBumonHaifuShukeiRow(bumon)
                    ' Records the new code so a later change to this cell replaces this link.
                    beforeBumonCode = bm(0).BumonCode
                End If
            End If
            ' The guide is closed after every value change, whichever branch ran.
            guiBumonGuide.DeleteGuide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("セルの値が変更されたときの処理で失敗しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' グリッドにフォーカスが当たった時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgdBumonHaifuShukei_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgdBumonHaifuShukei.Enter
        Try
            ' Keeps the selection visible while the grid has focus; Leave turns it off.
            dgdBumonHaifuShukei.KeepHighlighted = True

            ' On first entry with no active cell, the cursor starts at row 0, code column, before
            ' the guide is shown.
            If dgdBumonHaifuShukei.ActivePosition.IsEmpty Then
                dgdBumonHaifuShukei.ActivePosition = New MPosition(0, 0, 0)
            End If

            guiBumonGuide.TargetMRowSheetPosition = dgdBumonHaifuShukei.ActivePosition
            '単票ガイド表示処理
            guiBumonGuide.DisplayGuide()

            'ファンクションキーの使用可否設定
            Call SetEnableFunction23(True)
            Call SetEnableFunction678(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("グリッドにフォーカスが当たった時の処理で失敗しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    ''' <summary>
    ''' グリッドがフォーカスを失った時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgdBumonHaifuShukei_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgdBumonHaifuShukei.Leave
        Try
            Me.dgdBumonHaifuShukei.KeepHighlighted = False

            ' All grid-related function keys are disabled while focus is elsewhere, so F6 to F8
            ' and SF2/SF3 act only on the grid.
            SetEnableFunction678(False)

            SetEnableFunction23(False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("グリッドがフォーカスを失った時の処理で失敗しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' グリッドがフォーカスを失った時の検証処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgdBumonHaifuShukei_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles dgdBumonHaifuShukei.Validating
        Try
            ' Cancelling keeps focus in the grid until the active row's code passes the existence
            ' and duplicate checks.
            If isLoaded Then
                Dim sheet As JalnorexMultiRowSheetEx = dgdBumonHaifuShukei
                If IsInvalidBumonCode() Then
                    Dim position As New MPosition(sheet.ActivePosition.MRow, 0, 0)
                    sheet.Controller.SetCellError(position)
                    Dim result As DialogResult = UIUtil.ShowMessage(Me.UserContext, errorMsgID, "", "", "", "", "", "")
                    If DialogResult.OK.Equals(result) Then
                        sheet.Controller.ClearCellError(position)
                        sheet.ActivePosition = position
                    End If
                    e.Cancel = True
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("グリッドがフォーカスを失った時の検証処理で失敗しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' ガイドが閉じられた時の処理
    ''' </summary>
    ''' <param name="selectData"></param>
    ''' <param name="isOKClose"></param>
    ''' <remarks></remarks>
    Private Sub GuiBumonGuide_GuideClose(ByVal selectData As DataSet, ByVal isOKClose As Boolean) Handles guiBumonGuide.GuideClose
        ' SF2 and SF3 are disabled whether the guide closed with a selection or not.
        Call SetEnableFunction23(False)

        If isOKClose Then
            ' The chosen code is written into the active cell, which fires the change handler that
            ' adds the link and fills in the name.
            Me.dgdBumonHaifuShukei.ActiveCell.Text = CType(selectData.Tables(0).Rows(0)("Code"), String)

            ' The cursor then moves down one row unless it is already on the last row, e.g. with
            ' 20 rows it stays on row 19.
            If Me.dgdBumonHaifuShukei.MaxMRows - 1 <> Me.dgdBumonHaifuShukei.ActivePosition.MRow Then
                Me.dgdBumonHaifuShukei.ActivePosition = New MPosition(Me.dgdBumonHaifuShukei.ActivePosition.MRow + 1, Me.dgdBumonHaifuShukei.ActivePosition.Column, Me.dgdBumonHaifuShukei.ActivePosition.Row)
            End If
        End If
    End Sub

    ''' <summary>
    ''' マウスホイールのスクロール処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgdBumonHaifuShukei_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgdBumonHaifuShukei.MouseWheel
        Try
            ' Each wheel event scrolls exactly one row, whatever its Delta, by moving the top-left
            ' visible row.
            If e.Delta < 0 Then
                'Delta < 0：マウス下スクロール
                If dgdBumonHaifuShukei.TopLeft.MRow.Equals(dgdBumonHaifuShukei.MaxMRows - 1) Then
                    Exit Sub
                Else
                    dgdBumonHaifuShukei.TopLeft = New MPosition(dgdBumonHaifuShukei.TopLeft.MRow + 1, 0, 0)
                End If
            Else
                'Delta > 0：マウス上スクロール
                If dgdBumonHaifuShukei.TopLeft.MRow.Equals(0) Then
                    Exit Sub
                Else
                    dgdBumonHaifuShukei.TopLeft = New MPosition(dgdBumonHaifuShukei.TopLeft.MRow - 1, 0, 0)
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("マウスホイールのスクロール処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
End Class
