' Edits per-account mapping rules in a multi-row grid, where named cells resolve through GetIndex
' to fixed positions inside each record. Load takes the exclusion lock and chooses card or bank
' mode from the first general-data value. It then checks the ID setup, initializes controls and
' fills the grid with SetData; any failure minimizes, hides and closes the form. Changing the
' account or the in/out kind first validates, then saves the grid with GetData under the old keys,
' updates the current keys and reloads with SetData. Closing validates and sends
' mappingBankFileData through the business-logic gateway; FormClosed releases the lock and
' Disposed detaches handlers and drops the data.
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.Input
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports System.Net
Imports System.ComponentModel

Partial Public Class frmZaiFtMappingBankFileInput
    Inherits frmZaiFwFormBase

#Region "保持したインデックス番号"
    ''' <summary>
    ''' Builds the name-to-position table on the first call and reuses it afterwards. Each
    ''' CellPosition supplies the Column and Row that GetMCell and GetMPosition pass to the grid
    ''' together with the record index.
    ''' </summary>
    Private Function GetIndex(ByVal cName As CellName) As CellPosition

        ' Disposed clears this field and sets it to Nothing, so a later call would rebuild the
        ' table rather than fail.
        If indexDictionary Is Nothing Then
            indexDictionary = New Dictionary(Of CellName, CellPosition)
            With indexDictionary

                ' Dictionary.Add throws on a repeated key, so each CellName may appear only once
                ' in this table.
                .Add(CellName.Summary, New CellPosition(0, 0))                       '摘要
                .Add(CellName.SummaryConditions, New CellPosition(0, 2))             '摘要条件
                .Add(CellName.KamokuCode, New CellPosition(3, 0))                    '科目コード
                .Add(CellName.KamokuName, New CellPosition(4, 0))                    '科目名
                .Add(CellName.HojoCode, New CellPosition(3, 1))                      '補助コード
                .Add(CellName.HojoName, New CellPosition(4, 1))                      '補助名
                .Add(CellName.BumonCode, New CellPosition(3, 2))                     '部門コード
                .Add(CellName.BumonName, New CellPosition(4, 2))                     '部門名
                .Add(CellName.Tekiyo, New CellPosition(8, 0))                        '摘要
                .Add(CellName.TekiyoConditions, New CellPosition(8, 2))              '摘要条件
                .Add(CellName.RiyoStoreName, New CellPosition(1, 0))                 '利用店名
                .Add(CellName.RiyoStoreConditions, New CellPosition(2, 0))           '利用店名条件
                .Add(CellName.CreditSummary, New CellPosition(1, 1))                 'カード摘要
                .Add(CellName.CreditSummaryConditions, New CellPosition(1, 3))       'カード摘要条件
                ' The keys "Key4_3", "Key5_3" and "Key7_3" tested in DropDownListbox_Click use the
                ' same two numbers as these InputKbn, ZeiritsuKbn and SeikyuKbn positions.
                .Add(CellName.InputKbn, New CellPosition(4, 3))                      '消費税入力
                .Add(CellName.ZeiritsuKbn, New CellPosition(5, 3))                   '税率
                .Add(CellName.KazeiKbn, New CellPosition(6, 3))                      '課税区分
                .Add(CellName.SeikyuKbn, New CellPosition(7, 3))                     '請求区分
                .Add(CellName.Tokurei, New CellPosition(8, 3))                       '特例措置
                ' The value entries sit at separate positions from the display cells of the same
                ' tax items above them.
                .Add(CellName.InputKbnValue, New CellPosition(9, 0))                 '消費税入力(値)
                .Add(CellName.ZeiritsuKbnValue, New CellPosition(9, 1))              '税率(値)
                .Add(CellName.KazeiKbnValue, New CellPosition(9, 2))                 '課税区分(値)
                .Add(CellName.SeikyuKbnValue, New CellPosition(9, 3))                '請求区分(値)
                .Add(CellName.TokureiNameValue, New CellPosition(10, 0))             '特例措置(値)
                .Add(CellName.Blank, New CellPosition(0, 3))                         '空白

            End With
        End If

        ' A name missing from the table yields Nothing, and GetMCell and GetMPosition then return
        ' Nothing as well, so callers must check for it.
        If indexDictionary.ContainsKey(cName) Then
            Return indexDictionary(cName)
        End If

        Return Nothing
    End Function
    Private Function GetMCell(ByVal cName As CellName, ByVal mrowIndex As Integer) As MCell
        Dim index = GetIndex(cName)
        If index IsNot Nothing Then
            ' Addresses one cell inside the multi-row record mrowIndex.
            Return dgdKamokuMapping(mrowIndex, index.Column, index.Row)
        End If
        Return Nothing
    End Function
    Private Function GetMPosition(ByVal cName As CellName, ByVal mrowIndex As Integer) As MPosition
        Dim index = GetIndex(cName)
        If index IsNot Nothing Then
            ' Builds only a position object and does not read the grid, so it does not depend on
            ' the record existing yet.
            Return New MPosition(mrowIndex, index.Column, index.Row)
        End If
        Return Nothing
    End Function

#End Region

#Region "画面ロード"

    ''' <summary>
    ''' 画面ロード
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiFtMappingBankFileInput_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The outer Try makes sure CloseProgress runs on every exit, including the early Exit Sub
        ' paths and both catches.
        Try

            Try

                ' If the lock cannot be taken, the form closes before any initialization, and
                ' isFormLoadComplete stays False.
                If SetExclusion() = False Then
                    WindowState = FormWindowState.Minimized
                    Me.Hide()
                    CloseMe()
                    Exit Sub
                End If

                ' With no holder or an empty GeneralData, IsCredit and the caption are left
                ' unchanged. Otherwise "1" selects card mode and any other value, for example "0",
                ' selects bank mode.
                Dim dataHolder As GeneralDataHolder = CType(Me.DataHolder, GeneralDataHolder)
                If dataHolder IsNot Nothing AndAlso
                    dataHolder.GeneralData.Count <> 0 Then
                    If dataHolder.GeneralData(0).ToString = "1" Then
                        IsCredit = True
                        Me.Text = "科目マッピング設定(ファイル・カード用)"
                    Else
                        IsCredit = False
                        Me.Text = "科目マッピング設定(ファイル・銀行用)"
                    End If
                End If

                ' プログレス制御
                ShowProgress()


                '[Y-0001138] スマートインプットID設定未済チェック
                If CheckJalnorexID() Then
                    ' Progress is closed before the message is shown, and the outer Finally closes
                    ' it again.
                    CloseProgress()
                    '設定未済のエラーメッセージを表示
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_JalnorexIDPasswordSetting", "", "", "", "", "", "")
                    WindowState = FormWindowState.Minimized
                    Me.Hide()
                    Me.CloseMe()
                    Exit Sub
                End If
                ' Read after the ID check passes and before controls are initialized.
                yokkiToDate = ZaiFwUIUtil.GetZeiritsuValidDate(Me.UserContext, ZaiFwConst.KiKbn.Next)


                ' コントロール初期化
                If Me.InitControl() = False Then
                    ' A failed InitControl ends the load the same way as a failed lock, skipping
                    ' SetData and the handler wiring below.
                    WindowState = FormWindowState.Minimized
                    Me.Hide()
                    CloseMe()
                    Exit Sub
                End If

                InitFunction()
                ' Fills the grid for the current account and in/out kind once functions are set
                ' up.
                SetData()

                CType(guiKazei, JalnorexGuide2).ParentForm = Me
                ' Reads row 0 of komonsakiInfoData; if that table is empty, the index error goes
                ' to the general catch and the form closes.
                guiKazei.KazeiType = komonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn
                guiKazei.JigyobunruiType = komonsakiInfoData.M_CmmKomonsakiInfo(0).JigyobunruiKbn
                guiKazei.IsInvalidKazeiKbnUse = New ZaiFwInvalidKazeiKbnUseSettingData With {.IsUseVer27_0 = False,
                                                .IsUseVer27_2 = False}
                guiKazei.InitializeGuide()

                ' Attached only here, so selection changes made during initialization do not run
                ' the save-and-reload handler. A form closed by an earlier failure never runs the
                ' closing handler.
                AddHandler cboInOutKbn.SelectedIndexChanged, AddressOf cboInOutKbn_SelectedIndexChanged
                AddHandler Me.FormClosing, AddressOf frmZaiFtMappingBankFileInput_FormClosing

                ' The closing handler checks this flag to decide whether to validate and save, and
                ' whether an error may cancel the close.
                isFormLoadComplete = True

            Catch wex As WebException
                ' A refused connection to the processing server gets its own message; every other
                ' web error is reported as a general internet-connection problem.
                If wex.Status = WebExceptionStatus.ConnectFailure Then
                    UIUtil.ShowErrorMessage("スマート・インプット処理用サーバに接続できませんでした。", wex)
                Else
                    UIUtil.ShowErrorMessage("インターネットに接続できませんでした。" & vbCrLf & "インターネット設定を確認した後に再度おこなってください。", wex)
                End If
                Me.WindowState = FormWindowState.Minimized
                Me.Hide()
                CloseMe()
            Catch ex As Exception
                UIUtil.ShowErrorMessage("画面起動時にエラーが発生しました。", ex)
                Me.WindowState = FormWindowState.Minimized
                Me.Hide()
                CloseMe()
            End Try


        Finally
            ' プログレス制御
            CloseProgress()
        End Try

    End Sub

    Private Sub frmZaiFtMappingBankFileInput_FormClosing(sender As Object, e As FormClosingEventArgs)
        Try

            ' With this mode, a cancelled Validating keeps focus where it is instead of letting it
            ' move away while the form closes.
            Me.AutoValidate = Windows.Forms.AutoValidate.EnablePreventFocusChange

            AllGuideClose()

            ' If the load never finished, nothing is validated or saved and the close goes ahead.
            If isFormLoadComplete = False Then
                Exit Sub
            End If

            ' isClosing makes the account control's Validating skip its checks, and isLeaveProc
            ' makes its Leave handler return at once. ErrorCheck(True) below is then the only
            ' validation on close.
            isClosing = True
            isLeaveProc = True
            ' On a validation error the close is cancelled. If the account control itself has no
            ' error, SetCurrentAccount runs first.
            If ErrorCheck(True) = False Then
                If uclAccountKamokuHojo.IsError = False Then
                    Call SetCurrentAccount()
                End If
                e.Cancel = True
                Exit Sub
            End If
            ' Collects the grid under the keys it was loaded with before the whole
            ' mappingBankFileData is sent to the gateway.
            GetData(currentAccountKamokuNaibuID, currentAccountHojoNaibuID, currentInOutKbn)

            'インスタンスの生成
            Dim FintechBizLogic As New Zai.Ft.UI.ServiceGateway.ZaiFtFintechBusinessLogicGW

            FintechBizLogic.SetMappingBankFileData(Me.UserContext, mappingBankFileData)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了中にエラーが発生しました。", ex)
            ' An exception cancels the close only after a completed load, so a half-loaded form
            ' can still be closed.
            If isFormLoadComplete Then e.Cancel = True
        Finally
            ' Both flags are reset even when the close was cancelled, so later edits go through
            ' the normal Validating and Leave checks again.
            isClosing = False
            isLeaveProc = False

        End Try
    End Sub

    ''' <summary>
    ''' Releases the lock taken by SetExclusion during load; this runs whether or not the closing
    ''' handler saved anything.
    ''' </summary>
    Private Sub frmZaiFtMappingBankFileInputt_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

        Try

            ' 排他ロック解除
            ReleaseExclusion()
            fintechUILogic = Nothing

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了時にエラーが発生しました。", ex)
        End Try

    End Sub

    Private Sub frmZaiFtMappingBankFileInput_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        Try

            ' Detaches the dropdown and form-move handlers. Parent_Move is registered for both
            ' Move and SizeChanged, so both are removed.
            RemoveHandler DropDownListbox.Click, AddressOf DropDownListbox_Click
            RemoveHandler Me.Move, AddressOf Parent_Move
            RemoveHandler Me.SizeChanged, AddressOf Parent_Move

            Furigana = Nothing

            If indexDictionary IsNot Nothing Then
                indexDictionary.Clear()
                indexDictionary = Nothing
            End If

            ' The three data objects below are disposed before being released; the remaining
            ' fields are only set to Nothing.
            If basicInfo IsNot Nothing Then
                basicInfo.Dispose()
                basicInfo = Nothing
            End If

            If fintechInfoData IsNot Nothing Then
                fintechInfoData.Dispose()
                fintechInfoData = Nothing
            End If

            If mappingBankFileData IsNot Nothing Then
                mappingBankFileData.Dispose()
                mappingBankFileData = Nothing
            End If

            bankFileMappingData = Nothing
            ZeiritsuData = Nothing
            InputKbnNameData = Nothing
            m_mappingView = Nothing
            komonsakiInfoData = Nothing
            komonsakiEarlyShohizeiData = Nothing

            InvoiceTokureiData = Nothing
        Catch ex As Exception
        End Try
    End Sub

#End Region

#Region "ドロップダウンリスト"

    ''' <summary>
    ''' ドロップダウンリストから選択されたアイテムをセル更新
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub DropDownListbox_Click(sender As Object, e As EventArgs)
        Try
            'セレクトボックスが解除されるときの処理
            Select Case dgdKamokuMapping.ActiveCellKey
                ' Only these three cells, the InputKbn, ZeiritsuKbn and SeikyuKbn positions,
                ' receive the picked item. The cell gets the text before the first colon, so an
                ' item "1:xyz" writes "1". Any other active cell only closes the list.
                Case "Key4_3", "Key5_3", "Key7_3"
                    dgdKamokuMapping.ActiveCell.Text = DropDownListbox.SelectedItem.ToString.Split(CChar(":"))(0)
            End Select

            ' The list is hidden after every click, whether or not a value was written.
            DropDownListFrom.Visible = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ドロップダウンリストクリック時の処理で例外が発生しました", ex)
        End Try
    End Sub

    ''' <summary>
    ''' フォームが移動時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Parent_Move(sender As Object, e As EventArgs)
        Try


            '可視状態の場合
            If DropDownListFrom.Visible Then
                'アクティブ行のRectangle 取得
                Dim cellRectangle As Rectangle = dgdKamokuMapping.PositionToRectangle(dgdKamokuMapping.ActivePosition)

                'Gcd セルは見えている場合
                If Not cellRectangle.IsEmpty Then
                    ' Screen coordinates of the grid origin, used to turn the cell rectangle into
                    ' a screen position for the dropdown form.
                    Dim ptSheet As Point = dgdKamokuMapping.PointToScreen(New Point(0, 0))
                    Dim x As Integer = ptSheet.X + cellRectangle.Left
                    ' Bottom - 1 places the list one pixel up, overlapping the cell's bottom edge.
                    Dim y As Integer = ptSheet.Y + cellRectangle.Bottom - 1

                    'フォーム内部の領域 (Workingarea)
                    Dim area As Rectangle = Screen.FromControl(Me).WorkingArea

                    Dim height As Integer = DropDownListbox.Height

                    '表示位置がフォーム内部を超えてしまうときはセルの上に表示する。
                    If y + height > area.Bottom Then
                        ' Flips the list above the cell when it would run past the screen working
                        ' area. For example, with area.Bottom 1040, y 1000 and height 100, 1100
                        ' exceeds 1040, so y becomes the cell top minus 100.
                        y = ptSheet.Y + cellRectangle.Top - height
                    End If
                    DropDownListFrom.Location = New Point(x, y)

                Else
                    ' An empty rectangle means the active cell is scrolled out of view, so the
                    ' list is hidden instead of being positioned.
                    DropDownListFrom.Visible = False
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("移動時の処理で例外が発生しました", ex)
        End Try
    End Sub
#End Region

#Region "口座科目補助_ガイドフォーカス制御"

    ''' <summary>
    ''' 口座科目に移動時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclGenkinKamokuHojo_Enter(sender As Object, e As EventArgs) Handles uclAccountKamokuHojo.Enter

        Try

            ' Switched to view mode 4 on entry; a successful Validating sets it back to 3.
            dgdKamokuMapping.ViewMode = CType(4, MViewMode)

            AllGuideClose()
            SetFunctionGuide("")

        Catch ex As Exception
            UIUtil.ShowErrorMessage("口座科目に移動時の処理で例外が発生しました", ex)
        End Try
    End Sub

    ''' <summary>
    ''' キー押下処理 (ガイド表示対応)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclGenkinKamokuHojo_KeyDown(sender As Object, e As KeyEventArgs) Handles uclAccountKamokuHojo.KeyDown
        Try
            ' Any key press clears the control's error state before the next validation.
            uclAccountKamokuHojo.ClearError()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("口座科目のキー押下処理で例外が発生しました", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 入力値検証中処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclAccountKamokuHojo_Validating(sender As Object, e As CancelEventArgs) Handles uclAccountKamokuHojo.Validating
        Try
            If isClosing = False Then
                ' While the form is not closing, focus stays in the control until a kamoku is
                ' chosen.
                If uclAccountKamokuHojo.GetKamokuNaibuID = -1 Then
                    e.Cancel = True
                    Exit Sub
                End If

                ' Safe to read only because the kamoku ID was checked as not -1 just above. A
                ' kamoku that uses hojo also needs a hojo before focus may leave.
                Dim kamokuRow = CType(uclAccountKamokuHojo.GetSelectKamokuRow, ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow)
                If kamokuRow.HojoShiyoKbn AndAlso uclAccountKamokuHojo.GetHojoNaibuID = -1 Then
                    e.Cancel = True
                    Exit Sub
                End If

                dgdKamokuMapping.ViewMode = CType(3, MViewMode)

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("口座科目の入力値検証中処理で例外が発生しました", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 入力値検証後処理(勘定科目・補助科目Code)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclKamokuHojoCode_Validated(sender As Object, e As EventArgs) Handles uclAccountKamokuHojo.Validated
        Try
            ' Nothing is updated when neither the kamoku nor the hojo entry is valid for use.
            If uclAccountKamokuHojo.KamokuUseValid = False AndAlso uclAccountKamokuHojo.HojoUseValid = False Then
                Exit Sub
            End If

            '科目がNothingの場合を考慮
            If uclAccountKamokuHojo.GetKamokuNaibuID <> -1 Then
                Dim kamokuRow = CType(uclAccountKamokuHojo.GetSelectKamokuRow, ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow)
                ' The label shows the hojo name only when the kamoku uses hojo and one is chosen;
                ' otherwise it shows the kamoku name.
                If Not kamokuRow.HojoShiyoKbn OrElse uclAccountKamokuHojo.GetHojoNaibuID = -1 Then
                    lblKamokuHyojiName.Text = kamokuRow.HyojiName
                Else
                    lblKamokuHyojiName.Text = CType(uclAccountKamokuHojo.GetSelectHojoRow, ZaiHojoKamokuData.M_ZaiHojoKamokuRow).HyojiName
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("口座科目の入力値検証後処理で例外が発生しました", ex)
        End Try
    End Sub

    Private Sub uclKamokuHojoCode_Leave(sender As Object, e As EventArgs) Handles uclAccountKamokuHojo.Leave

        Try

            'フォーカス離脱によるデータチェック中はスキップ
            If isLeaveProc Then
                ' Set by this handler itself and by the closing handler, so focus moves caused by
                ' their own checks do not re-enter here.
                Exit Sub
            End If

            'ガイドをクリア
            SetFunctionGuide("")

            '科目が変わってないので処理しない
            If currentAccountKamokuNaibuID = uclAccountKamokuHojo.GetKamokuNaibuID AndAlso
               currentAccountHojoNaibuID = uclAccountKamokuHojo.GetHojoNaibuID Then
                ' Leaving with the same kamoku and hojo keeps the grid as it is, with no save or
                ' reload.
                Exit Sub
            End If

            isLeaveProc = True

            ' エラーチェック
            If ErrorCheck() = False Then
                ' When the grid has errors, SetCurrentAccount runs only if the control has no
                ' error and its selection is complete, meaning no hojo is needed or one is chosen.
                Dim accountRow = CType(uclAccountKamokuHojo.GetSelectKamokuRow, ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow)
                If uclAccountKamokuHojo.IsError = False AndAlso accountRow IsNot Nothing Then
                    If accountRow.HojoShiyoKbn = False OrElse uclAccountKamokuHojo.GetHojoNaibuID <> -1 Then
                        SetCurrentAccount()
                    End If
                End If
                Exit Sub
            End If

            ' Order matters: the grid is saved under the old account first, then the current keys
            ' move to the new selection and SetData loads it. Swapping these steps would store the
            ' old rows under the new account.
            GetData(currentAccountKamokuNaibuID, currentAccountHojoNaibuID, currentInOutKbn)
            currentAccountKamokuNaibuID = uclAccountKamokuHojo.GetKamokuNaibuID
            currentAccountHojoNaibuID = uclAccountKamokuHojo.GetHojoNaibuID
            SetData()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("口座科目からフォーカスが外れる際の処理で例外が発生しました。", ex)
        Finally
            isLeaveProc = False
        End Try
    End Sub

    Private Sub uclKamokuHojoCode_GuideSelected() Handles uclAccountKamokuHojo.GuideSelected
        Try
            ' Moving focus on after a guide pick raises Leave, which runs the account switch
            ' above.
            Me.SelectNextControl(uclAccountKamokuHojo, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("口座科目ガイド選択時処理で例外が発生しました。", ex)
        End Try
    End Sub

#End Region

#Region "要素の変更"

    Private Sub cboInOutKbn_SelectedIndexChanged(sender As Object, e As EventArgs)

        Try

            ' Detached so that setting SelectedItem back below does not re-enter this handler; the
            ' Finally re-attaches it, leaving one subscription.
            RemoveHandler cboInOutKbn.SelectedIndexChanged, AddressOf cboInOutKbn_SelectedIndexChanged

            ' Picking the kind that is already current does nothing.
            If NStr(cboInOutKbn.SelectedItem.Value) = currentInOutKbn Then
                Exit Sub
            End If


            ' エラーチェック
            If ErrorCheck() = False Then
                ' On a validation error the combo is returned to the item matching
                ' currentInOutKbn. If no item matches, the new selection stays.
                Dim matched As MatchedComboItemCollection = cboInOutKbn.FindString(currentInOutKbn, CType(2, TargetMember))
                If matched.Count > 0 Then
                    cboInOutKbn.SelectedItem = matched(0)
                End If
                Exit Sub
            End If

            ' Same save-then-switch order as the account Leave handler: save under the old kind,
            ' update it, then reload.
            GetData(currentAccountKamokuNaibuID, currentAccountHojoNaibuID, currentInOutKbn)
            currentInOutKbn = NStr(cboInOutKbn.SelectedItem.Value)
            SetData()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("要素の変更時にエラーが発生しました。", ex)
        Finally
            AddHandler cboInOutKbn.SelectedIndexChanged, AddressOf cboInOutKbn_SelectedIndexChanged
        End Try

    End Sub

#End Region

#Region "スプレッドシートのコンテキストメニューの処理"

    ''' <summary>
    ''' F2:上へ
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F2KeyDown() Handles uclBaseFunction.F2KeyDown

        Try
            If uclBaseFunction.F2Enabled = False Then
                Exit Sub
            End If

            Dim matchedRowIndex = dgdKamokuMapping.ActiveMRowIndex
            ' The first record cannot move up.
            If matchedRowIndex = 0 Then
                Exit Sub
            End If

            '入力チェック
            If ErrorCheckGuide(dgdKamokuMapping.ActiveMRowIndex) = False Then
                Exit Sub
            End If

            dgdKamokuMapping.Redraw = False

            ' Inserting above pushes the active record from index to index+1; it is copied into
            ' the blank line, and then the original is deleted. For active 3: insert at 2, record
            ' moves to 4, copy 4 to 2, delete 4, and record 2 becomes active.
            dgdKamokuMapping.Controller.InsertLine(matchedRowIndex - 1)
            dgdKamokuMapping.Controller.CopyLine(matchedRowIndex + 1, matchedRowIndex - 1)
            Call SetKamoku(matchedRowIndex - 1)
            dgdKamokuMapping.Controller.DeleteLine(matchedRowIndex + 1)

            dgdKamokuMapping.ActiveMRowIndex = matchedRowIndex - 1

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F2:上へ実行時に例外が発生しました。", ex)
        Finally
            ' Drawing is turned back on even when the move fails partway.
            dgdKamokuMapping.Redraw = True
        End Try
    End Sub

    ''' <summary>
    ''' F3:下へ
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F3KeyDown() Handles uclBaseFunction.F3KeyDown

        Try
            If uclBaseFunction.F3Enabled = False Then
                Exit Sub
            End If

            Dim matchedRowIndex = dgdKamokuMapping.ActiveMRowIndex
            ' The last record cannot move down.
            If matchedRowIndex = dgdKamokuMapping.MaxMRows - 1 Then
                Exit Sub
            End If

            '入力チェック
            If ErrorCheckGuide(dgdKamokuMapping.ActiveMRowIndex) = False Then
                Exit Sub
            End If

            dgdKamokuMapping.Redraw = False

            '最終行には追加
            If matchedRowIndex + 2 >= dgdKamokuMapping.MaxMRows Then
                ' When index+2 reaches MaxMRows, a line is appended rather than inserted. For
                ' index 5 with MaxMRows 7, the record is copied to 7, and deleting 5 leaves the
                ' copy at 6.
                dgdKamokuMapping.Controller.AddLine()
            Else
                dgdKamokuMapping.Controller.InsertLine(matchedRowIndex + 2)
            End If

            dgdKamokuMapping.Controller.CopyLine(matchedRowIndex, matchedRowIndex + 2)
            Call SetKamoku(matchedRowIndex + 2)
            ' Deleting the original shifts the copy up by one, so it ends at index+1, which
            ' becomes active. For index 2, the copy goes to 4 and then sits at 3.
            dgdKamokuMapping.Controller.DeleteLine(matchedRowIndex)

            dgdKamokuMapping.ActiveMRowIndex = matchedRowIndex + 1

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F3:下へ実行時に例外が発生しました。", ex)
        Finally
            dgdKamokuMapping.Redraw = True
        End Try
    End Sub

    ''' <summary>
    ''' F4:ガイド表示
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F4KeyDown() Handles uclBaseFunction.F4KeyDown

        Try
            If uclBaseFunction.F4Enabled = False Then
                Exit Sub
            End If

            ' Opens the guide only when F4 is enabled; GuideControl decides what is shown.
            GuideControl()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F4:ガイド表示実行時に例外が発生しました。", ex)
        End Try
    End Sub

#End Region

End Class
