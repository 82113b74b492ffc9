' Provides a Windows Forms screen for entering adjustment amounts category by category in a grid,
' with lazily loaded period, adjustment-item and citation-setting data that come from service
' gateways. Choosing a category in uclChoseiInputKbn runs SetChoseiInputKbn, which rebuilds the
' grid through SetSheet and then SetColorAndEditing, in that order. Leaving a cell or switching
' category calls SetKingaku. It writes the edited amount into the cached dataset and, when
' citation settings exist, has the server recompute the dataset and redraws the grid. Closing the
' form and F9 call SetChoseiKamokuUpdate, which sends only the changed editable amounts. Three
' flags coordinate where focus lands when it moves between the category control, the grid and the
' confirm button.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Cf.Data
Imports GrapeCity.Win.BaseGrid
Imports System.ComponentModel
Imports GrapeCity.Win.Input

Public Class frmZaiCfChoseiInput

#Region "定数"
    ''--------------------------------------------------
    ''定数
    ''--------------------------------------------------
    Private Const ColCode As Integer = 0            'コード
    ''' <summary>
    ''' Column indexes into shtChoseiKamokuList. SetSheet writes each row's fields into these
    ''' positions. SetKingaku finds the dataset row by the code in ColCode and reads the amount from
    ''' ColKingaku. The literal column 2 used in the GotFocus handler is the same column as
    ''' ColKingaku.
    ''' </summary>
    Private Const ColChoseiKamoku As Integer = 1    '調整科目
    Private Const ColKingaku As Integer = 2         '金額
    Private Const ColBiko As Integer = 3            '備考
    Private Const ColCfKamokuShukeiSaki As Integer = 4    'CF科目集計先
#End Region

#Region "変数"
    ''--------------------------------------------------
    ''計算期間情報
    ''--------------------------------------------------
    Private _keisanKikanInfo As Fw.Data.ZaiBasicInfoData.M_ZaiBasicInfoRow = Nothing

    ''--------------------------------------------------
    ''調整科目情報
    ''--------------------------------------------------
    Private _choseiKamokuInfoData As Cf.Data.CZaiCfChoseiKamokuInfoData = Nothing

    ''--------------------------------------------------
    ''調整科目引用設定データ
    ''--------------------------------------------------
    Private _choseiKamokuInyoSetteiData As Fw.Data.ZaiCFChoseiKamokuInyoSetteiData = Nothing

    ''--------------------------------------------------
    '' True:調整入力タブの処理
    ''--------------------------------------------------
    Private _choseiInputTabEnterFlg As Boolean = False

    ''--------------------------------------------------
    '' True:確認Shift+Tab処理
    ''--------------------------------------------------
    Private _kakuninShiftTabEnterFlg As Boolean = False

    ''--------------------------------------------------
    '' True:すでにセットしている
    ''--------------------------------------------------
    Private _shiftTabEnterStopFlg As Boolean = False
#End Region

#Region "コンストラクタ"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        '' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub
#End Region

#Region "プロパティ"
    ''--------------------------------------------------
    ''計算期間情報
    ''--------------------------------------------------
    Private ReadOnly Property KeisanKikanInfo() As Fw.Data.ZaiBasicInfoData.M_ZaiBasicInfoRow
        Get
            ' Fetched from the gateway on first read and cached for the form's lifetime. Only the
            ' first row of M_ZaiBasicInfo is kept, so the gateway must return at least one row or
            ' Item(0) throws.
            If _keisanKikanInfo Is Nothing Then
                Dim getKeisanKikanInfoData As ZaiBasicInfoData
                Dim gw As New ServiceGateway.ZaiCfChoseiInputLogicGW
                getKeisanKikanInfoData = gw.GetKeisanKiKan(Me.UserContext)
                _keisanKikanInfo = getKeisanKikanInfoData.M_ZaiBasicInfo.Item(0)
                Return _keisanKikanInfo
            Else
                Return _keisanKikanInfo
            End If
        End Get
    End Property

    ''--------------------------------------------------
    ''調整科目情報
    ''--------------------------------------------------
    Public Property choseiKamokuInfoData() As Cf.Data.CZaiCfChoseiKamokuInfoData
        Get
            ' Loaded from the server on first read. Assigning Nothing makes the next read fetch a
            ' fresh copy. The Closing handler relies on this to drop unsaved edits when the close
            ' is cancelled. SetKingaku assigns the recalculated dataset here.
            If _choseiKamokuInfoData Is Nothing Then
                Dim gw As New ServiceGateway.ZaiCfChoseiKamokuLogicGW
                _choseiKamokuInfoData = gw.ChoseiKamokuCalc(Me.UserContext)
            End If
            Return _choseiKamokuInfoData
        End Get
        Set(ByVal Value As Cf.Data.CZaiCfChoseiKamokuInfoData)
            _choseiKamokuInfoData = Value
        End Set
    End Property

    ''--------------------------------------------------
    ''調整科目引用設定データ
    ''--------------------------------------------------
    Public ReadOnly Property choseiKamokuInyoSetteiData() As Fw.Data.ZaiCFChoseiKamokuInyoSetteiData
        Get
            ' Loaded once and never reset. SetKingaku filters it to decide whether an amount
            ' change needs a server-side recalculation.
            If _choseiKamokuInyoSetteiData Is Nothing Then
                Dim gw As New ServiceGateway.ZaiCfChoseiInputLogicGW
                _choseiKamokuInyoSetteiData = gw.GetChoseiKamokuInyo(Me.UserContext)
            End If
            Return _choseiKamokuInyoSetteiData
        End Get
    End Property
#End Region

#Region "フォームロード"
    Private Sub frmZaiCfKamokuInput_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Redraw stays False during setup. KeyDown and SetKingaku only act while Redraw is
            ' True, so they do nothing until the grid is built.
            shtChoseiKamokuList.Redraw = False
            '計算期間設定
            SetKeisankikan()
            ' SetChoseiInputKbn returns without work while the control is disabled. The value is
            ' therefore set here with the control disabled, and the control is enabled again
            ' afterwards.
            uclChoseiInputKbn.Enabled = False
            If uclChoseiInputKbn.GuideData.M_ZaiCFChoseiInputKbnName.Count <> 0 Then
                ' The first category is selected, so there is no previous one. F2 is turned
                ' off, and F3 is turned on only when a next category exists.
                uclChoseiInputKbn.Value = uclChoseiInputKbn.GuideData.M_ZaiCFChoseiInputKbnName(0).ChoseiInputKbn
                txtChoseiInputKbnName.Text = uclChoseiInputKbn.GetChoseiKbnName()
                SetuclFunctionControl()
            Else
                ' With no categories, Value is blank, and SetSheet then sets MaxRows to 0, which
                ' leaves the grid empty.
                uclChoseiInputKbn.Value = String.Empty
                txtChoseiInputKbnName.Text = String.Empty
            End If
            uclChoseiInputKbn.Enabled = True
            ''シート設定
            SetSheet(True)
            ' SetSheet(True) has already written the rows and activated the first editable amount
            ' cell. This call only colours and locks them, so it must run after SetSheet.
            SetColorAndEditing()
            shtChoseiKamokuList.Redraw = True
            ''キー移動を無視にする
            shtChoseiKamokuList.Controller.IsFocusMoveOnEnter = False
            shtChoseiKamokuList.Controller.IsMoveOnTab = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面をロードするときにエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "画面終了"
    Private Sub frmZaiCfKamokuInput_Closing(ByVal sender As Object, ByVal e As CancelEventArgs) Handles MyBase.Closing
        Try
            ' Any pending cell edit is committed and the changes are sent to the server before the
            ' two checks below, because both checks are made by the server.
            SetKingaku()
            SetChoseiKamokuUpdate()
            Dim gw As New ServiceGateway.ZaiCfCalcLogicGW
            If gw.CheckCFChosei(Me.UserContext) Then
                ' Answering No cancels the close and clears the cached dataset. Because
                ' _choseiKamokuInfoData is then Nothing, the Finally block skips Dispose, and the
                ' next read reloads from the server.
                If DialogResult.No.Equals(UIUtil.ShowMessage(Me.UserContext, "Zai_Con_CfCheckChoseiGaku", "", "", "", "", "", "")) Then
                    e.Cancel = True
                    choseiKamokuInfoData = Nothing
                    Exit Sub
                End If
            End If
            ' Only a return value of 1 triggers the second confirmation; any other value lets the
            ' close proceed.
            If gw.GetCFData(Me.UserContext) = 1 Then
                If DialogResult.No.Equals(UIUtil.ShowMessage(Me.UserContext, "Zai_Con_CfDifferenceBsGenkinYokin", "", "", "", "", "", "")) Then
                    e.Cancel = True
                    choseiKamokuInfoData = Nothing
                    Exit Sub
                End If
            End If
        Catch ex As Exception
            ' An exception is only reported. e.Cancel is not set, so the form still closes.
            UIUtil.ShowErrorMessage("画面終了処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            ' Runs on every path. On a normal close, the cached dataset is disposed here.
            If _choseiKamokuInfoData IsNot Nothing Then _choseiKamokuInfoData.Dispose()
        End Try
    End Sub
#End Region

#Region "イベント"
    ''--------------------------------------------------
    ''シートのキー押下時(Shift+TAB キー)
    ''--------------------------------------------------
    Private Sub shtChoseiKamokuList_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles shtChoseiKamokuList.KeyDown
        Try
            ' All of this runs only while Redraw is True, so keys are ignored while the grid is
            ' being rebuilt.
            If shtChoseiKamokuList.Redraw = True Then
                If e.Shift = True Then
                    If e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Tab Then
                        ' Shift+Enter or Shift+Tab moves back only when a visible, unlocked amount
                        ' cell exists above the active row. Otherwise the amount is committed and
                        ' focus goes back to the category control. In that case e.Handled is not
                        ' set.
                        If IsPreviousKey() Then
                            shtChoseiKamokuList.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.MoveReverse)
                            e.Handled = True
                        Else
                            'テキストエディタがない場合は最終項目の評価を行う
                            SetKingaku()
                            uclChoseiInputKbn.Focus()
                        End If
                        Exit Sub
                    End If
                End If
                If e.Shift = False Then
                    If e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Tab Then
                        ' Mirror of the Shift branch. With no editable amount cell below, the last
                        ' value is committed and focus jumps to the confirm button.
                        If IsNextKey() Then
                            shtChoseiKamokuList.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.MoveNext)
                            e.Handled = True
                        Else
                            'テキストエディタがない場合は最終項目の評価を行う
                            SetKingaku()
                            btnBaseAffirmation.Focus()
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("セルのフォーカス移動処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''--------------------------------------------------
    ''調整入力区分のグリッド選択後イベント
    ''--------------------------------------------------
    Private Sub uclChoseiInputKbn_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclChoseiInputKbn.GuideSelected
        Try
            ' Selecting from the guide rebuilds the grid and runs the focus sequence in
            ' SetChoseiInputKbn.
            SetChoseiInputKbn(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("調整入力区分のグリッド選択時処理にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''--------------------------------------------------
    ''調整入力区分フォーカス取得時のガイドボタン設定
    ''--------------------------------------------------
    Private Sub uclChoseiInputKbn_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclChoseiInputKbn.Enter
        ' The Shift+F2/Shift+F3 guide-paging keys are offered only while the category control has
        ' focus. The Leave handler below clears them again.
        uclBaseFunction.SF2KeyText = "案内前進"
        uclBaseFunction.SF3KeyText = "案内後退"
        uclBaseFunction.SF2Enabled = True
        uclBaseFunction.SF3Enabled = True
    End Sub

    ''--------------------------------------------------
    ''調整入力区分フォーカス消失時のガイドボタン設定
    ''--------------------------------------------------
    Private Sub uclChoseiInputKbn_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclChoseiInputKbn.Leave
        uclBaseFunction.SF2KeyText = String.Empty
        uclBaseFunction.SF3KeyText = String.Empty
        uclBaseFunction.SF2Enabled = False
        uclBaseFunction.SF3Enabled = False
    End Sub

    ''--------------------------------------------------
    ''調整入力区分のKeyExit時処理
    ''--------------------------------------------------
    Private Sub uclChoseiInputKbn_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclChoseiInputKbn.KeyExit
        Try
            ' Right or Enter marks the exit as a forward move. When the grid then gets focus, its
            ' GotFocus handler jumps to the first editable amount cell.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Right OrElse e.Key = GrapeCity.Win.Input.ExitKeys.Enter Then
                _choseiInputTabEnterFlg = True
            End If
            ' Passing False rebuilds the grid for the current category without running the focus
            ' sequence, so focus follows the exit key.
            SetChoseiInputKbn(False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("調整入力区分のkeyExit処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''--------------------------------------------------
    ''LeaveCell時処理
    ''--------------------------------------------------
    Private Sub shtChoseiKamokuList_LeaveCell(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.LeaveCellEventArgs) Handles shtChoseiKamokuList.LeaveCell
        Try
            ' Each cell change commits the amount of the cell being left into the cached dataset.
            SetKingaku()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("LeaveCell時処理処理にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''--------------------------------------------------
    ''シートのフォーカス消失時処理
    ''--------------------------------------------------
    Private Sub shtChoseiKamokuList_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtChoseiKamokuList.Leave
        ' ActiveCell is Nothing when the grid has no rows. In that case there is no highlight to
        ' clear and no amount to commit.
        If shtChoseiKamokuList.ActiveCell IsNot Nothing Then
            shtChoseiKamokuList.Controller.SetCellBackColor(CType(sender, Framework.UI.JalnorexSheetEx).ActivePosition, Color.Empty)
            SetKingaku()
        End If
    End Sub

    ''--------------------------------------------------
    ''シートのスクロール時処理
    ''--------------------------------------------------
    Private Sub shtChoseiKamokuList_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles shtChoseiKamokuList.MouseWheel
        Try
            ' スクロール中
            If e.Delta < 0 Then
                ' 最下行
                If shtChoseiKamokuList.TopLeft.Row = shtChoseiKamokuList.MaxRows - 1 Then
                    Exit Sub
                End If
                shtChoseiKamokuList.TopLeft = New GrapeCity.Win.ElTabelle.Position(shtChoseiKamokuList.TopLeft.Column, shtChoseiKamokuList.TopLeft.Row + 1)
            Else
                ' 先頭行
                If shtChoseiKamokuList.TopLeft.Row = 0 Then
                    Exit Sub
                End If
                shtChoseiKamokuList.TopLeft = New GrapeCity.Win.ElTabelle.Position(shtChoseiKamokuList.TopLeft.Column, shtChoseiKamokuList.TopLeft.Row - 1)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("マウスホイール制御処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''--------------------------------------------------
    ''確認へボタン押下時
    ''--------------------------------------------------
    Private Sub btnBaseAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBaseAffirmation.Click
        Try
            ' A next category moves the screen on to that category. On the last category
            ' GetNextInputKbn returns Nothing, and the form closes, which runs the save and checks
            ' in the Closing handler.
            Dim nextInputKbn As String = uclChoseiInputKbn.GetNextInputKbn
            If nextInputKbn IsNot Nothing Then
                uclChoseiInputKbn.Value = nextInputKbn
                SetChoseiInputKbn(True)
            Else
                Me.Close()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認へボタン押下処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''--------------------------------------------------
    ''確認ボタンのLeave時処理
    ''--------------------------------------------------
    Private Sub btnBaseAffirmation_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBaseAffirmation.Leave
        Try
            ' Leaving the button arms the Shift+Tab flag, so a following GotFocus on the grid
            ' jumps to the last editable row. SetChoseiInputKbn raises _shiftTabEnterStopFlg while
            ' it moves focus through the button, so its own focus moves do not arm the flag.
            If _shiftTabEnterStopFlg = False Then
                _kakuninShiftTabEnterFlg = True
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタンのLeave時処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''--------------------------------------------------
    ''グリッドのクリック時処理
    ''--------------------------------------------------
    Private Sub shtChoseiKamokuList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shtChoseiKamokuList.Click
        Try
            ' Clears the flag armed by the button's Leave handler, so a later GotFocus does not
            ' treat a mouse entry as Shift+Tab.
            _kakuninShiftTabEnterFlg = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("グリッドのクリック時処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''--------------------------------------------------
    ''グリッドのGotFocus時処理
    ''--------------------------------------------------
    Private Sub shtChoseiKamokuList_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shtChoseiKamokuList.GotFocus
        Try
            If _choseiInputTabEnterFlg = True Then
                ' IsfirstKey returns -1 when no visible row has an unlocked amount cell. Focus
                ' then skips the grid and goes on to the confirm button.
                Dim firstRow As Integer = IsfirstKey()
                If firstRow <> -1 Then
                    shtChoseiKamokuList.ActivePosition = New GrapeCity.Win.ElTabelle.Position(2, firstRow)
                Else
                    SetKingaku()
                    btnBaseAffirmation.Focus()
                End If
            ElseIf _kakuninShiftTabEnterFlg = True Then
                ' Shift+Tab from the confirm button lands on the last editable amount cell. If
                ' there is none, focus goes back to the category control.
                Dim lastRow As Integer = IsLastKey()
                If lastRow <> -1 Then
                    shtChoseiKamokuList.ActivePosition = New GrapeCity.Win.ElTabelle.Position(2, lastRow)
                Else
                    SetKingaku()
                    uclChoseiInputKbn.Focus()
                End If
            End If
            ' Both flags are cleared on every GotFocus, so each one affects a single entry into
            ' the grid only.
            _choseiInputTabEnterFlg = False
            _kakuninShiftTabEnterFlg = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("グリッドのGotFocus時処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''--------------------------------------------------
    ''前へボタン押下時
    ''--------------------------------------------------
    Private Sub uclBaseFunction_F2KeyDown() Handles uclBaseFunction.F2KeyDown
        Try
            ' The amount is committed before the category changes, because SetSheet rebuilds the
            ' grid from the cached dataset. F2 is disabled by SetuclFunctionControl when there is
            ' no previous category.
            SetKingaku()
            uclChoseiInputKbn.Value = uclChoseiInputKbn.GetPrevInputKbn
            SetChoseiInputKbn(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("前へボタン押下処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''--------------------------------------------------
    ''次へボタン押下時
    ''--------------------------------------------------
    Private Sub uclBaseFunction_F3KeyDown() Handles uclBaseFunction.F3KeyDown
        Try
            ' Same order as F2: commit first, then move to the next category. F3 is disabled when
            ' GetNextInputKbn returns Nothing.
            SetKingaku()
            uclChoseiInputKbn.Value = uclChoseiInputKbn.GetNextInputKbn
            SetChoseiInputKbn(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("次へボタン押下処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''--------------------------------------------------
    ''出力指示押下時
    ''--------------------------------------------------
    Private Sub uclBaseFunction_F9KeyDown() Handles uclBaseFunction.F9KeyDown
        Try
            ' When the grid is active, focus is moved to the function-key control around
            ' SetKingaku and then given back to the grid.
            If Me.ActiveControl Is shtChoseiKamokuList Then
                Dim activeCtrl As System.Windows.Forms.Control = Nothing
                activeCtrl = Me.ActiveControl()
                Me.ActiveControl = uclBaseFunction
                SetKingaku()
                Me.ActiveControl = activeCtrl
            End If
            ' Changes are sent to the server before the output dialog opens. The dialog is shown
            ' modally, and Using disposes it once it returns.
            SetChoseiKamokuUpdate()
            Using form As New frmZaiCfChoseiKakuninHyoOutput
                FormController.Instance().ShowDialog(form, Me, Nothing)
            End Using
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力指示画面呼び出し処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''--------------------------------------------------
    ''確認へボタン押下時
    ''--------------------------------------------------
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        Try
            ' Only moves focus to the confirm button; it does not click it. Focus leaving the grid
            ' runs its Leave handler, which commits the amount.
            btnBaseAffirmation.Focus()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認へボタン押下処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''--------------------------------------------------
    ''終了押下時(F12キー)
    ''--------------------------------------------------
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            ' Close raises the Closing handler, which saves and may cancel the close.
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''--------------------------------------------------
    ''案内前進処理(Shift+F2)
    ''--------------------------------------------------
    Private Sub uclBaseFunction_SF2KeyDown() Handles uclBaseFunction.SF2KeyDown
        Try
            ' True pages the category guide forward; the Shift+F3 handler passes False to page
            ' backward.
            uclChoseiInputKbn.PageScroll(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("案内前進処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''--------------------------------------------------
    ''案内後退処理(Shift+F3)
    ''--------------------------------------------------
    Private Sub uclBaseFunction_SF3KeyDown() Handles uclBaseFunction.SF3KeyDown
        Try
            uclChoseiInputKbn.PageScroll(False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("案内後退処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''--------------------------------------------------
    ''明細前進処理(Shift+F6)
    ''--------------------------------------------------
    Private Sub uclBaseFunction_SF6KeyDown() Handles uclBaseFunction.SF6KeyDown
        Try
            ' Pages the grid one screen forward; the Shift+F7 handler passes False to page
            ' backward.
            shtChoseiKamokuList.Controller.PageScroll(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("明細前進処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''--------------------------------------------------
    ''明細後退処理(Shift+F7)
    ''--------------------------------------------------
    Private Sub uclBaseFunction_SF7KeyDown() Handles uclBaseFunction.SF7KeyDown
        Try
            shtChoseiKamokuList.Controller.PageScroll(False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("明細後退処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''--------------------------------------------------
    ''全終了処理(Shift+F12)
    ''--------------------------------------------------
    Private Sub uclBaseFunction_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
        Try
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("システム全終了時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "メソッド"
    ''--------------------------------------------------
    ''シート設定
    ''--------------------------------------------------
    Private Sub SetSheet(ByVal actPositionMove As Boolean)
        ' The sheet is rebuilt from the cached dataset for the current category. The filter uses
        ' {0:00}, which pads a numeric value to two digits, so a value of 3 gives "ChoseiInputKbn
        ' = 03".
        shtChoseiKamokuList.ViewMode = 0
        '調整科目情報にデータがあれば表示
        If uclChoseiInputKbn.Value IsNot Nothing AndAlso String.Empty.Equals(NullReplace.NStr(uclChoseiInputKbn.Value)) = False Then
            Dim choseiInputKbn() As Data.CZaiCfChoseiKamokuInfoData.C_ZaiCfChoseiKamokuInfoRow = choseiKamokuInfoData.C_ZaiCfChoseiKamokuInfo.Select("ChoseiInputKbn = " & String.Format("{0:00}", uclChoseiInputKbn.Value))
            ' The row count is set to the number of matching dataset rows, and the rows are
            ' written in the order Select returns them.
            shtChoseiKamokuList.MaxRows = choseiInputKbn.Length
            Dim iRow As Integer = 0
            Dim firstInputPosition As Boolean = False
            For Each row As Data.CZaiCfChoseiKamokuInfoData.C_ZaiCfChoseiKamokuInfoRow In choseiInputKbn
                shtChoseiKamokuList(ColCode, iRow).Text = row.ChoseiKamokuCode
                shtChoseiKamokuList(ColChoseiKamoku, iRow).Text = row.ChoseiKamokuName
                shtChoseiKamokuList(ColKingaku, iRow).Text = NullReplace.NStr(row.Kingaku)
                shtChoseiKamokuList(ColBiko, iRow).Text = row.Biko
                shtChoseiKamokuList(ColCfKamokuShukeiSaki, iRow).Text = row.CfKamokuShukeiSaki
                ' Only the first row whose ChoseiKamokuKbn is "1" is handled here. When
                ' actPositionMove is True, its amount cell is unlocked and made active. SetKingaku
                ' passes False so that a recalculation does not move the cursor.
                If row.ChoseiKamokuKbn = "1" And firstInputPosition = False Then
                    If actPositionMove = True Then
                        shtChoseiKamokuList(ColKingaku, iRow).Lock = False
                        shtChoseiKamokuList.Controller.InitCell()
                        shtChoseiKamokuList.ActivePosition = New GrapeCity.Win.ElTabelle.Position(ColKingaku, iRow)
                    End If
                    firstInputPosition = True
                End If
                iRow = iRow + 1
            Next
        Else
            ' With no category selected, the sheet is emptied.
            shtChoseiKamokuList.MaxRows = 0
        End If
        shtChoseiKamokuList.Rows.SetAllRowsHeight(20)
        shtChoseiKamokuList.Controller.InitCell()
    End Sub

    ''--------------------------------------------------
    ''シートの色と入力可能項目設定
    ''--------------------------------------------------
    Private Sub SetColorAndEditing()
        ' Uses the same filter as SetSheet, so iRow matches the sheet rows that SetSheet wrote.
        ' Every row is locked first, and then only the amount cell of kbn "1" rows is unlocked.
        shtChoseiKamokuList.ViewMode = 3
        '調整科目情報にデータがあれば表示
        If uclChoseiInputKbn.Value IsNot Nothing AndAlso String.Empty.Equals(NullReplace.NStr(uclChoseiInputKbn.Value)) = False Then
            Dim choseiInputKbn() As Data.CZaiCfChoseiKamokuInfoData.C_ZaiCfChoseiKamokuInfoRow = choseiKamokuInfoData.C_ZaiCfChoseiKamokuInfo.Select("ChoseiInputKbn = " & String.Format("{0:00}", uclChoseiInputKbn.Value))
            Dim iRow As Integer = 0
            For Each row As Data.CZaiCfChoseiKamokuInfoData.C_ZaiCfChoseiKamokuInfoRow In choseiInputKbn
                shtChoseiKamokuList.Rows(iRow).Lock = True
                Select Case row.ChoseiKamokuKbn
                    ' Kbn "0", "2" and "3" rows stay fully locked and differ only in row colour. A
                    ' row with any other kbn stays locked and keeps its existing colour.
                    Case "0"    '残高等の場合背景色設定と入力不可設定
                        shtChoseiKamokuList.Rows(iRow).BackColor = Color.FromArgb(192, 255, 192)
                        shtChoseiKamokuList.Rows(iRow).Lock = True
                    Case "1"
                        shtChoseiKamokuList.Rows(iRow).BackColor = Color.FromArgb(247, 246, 237)
                        ' Editable rows get a white amount cell on a tinted row. The amount cell
                        ' is the only cell unlocked, so IsPreviousKey, IsNextKey, IsfirstKey and
                        ' IsLastKey treat only these rows as stops.
                        shtChoseiKamokuList.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.Position(ColKingaku, iRow), Color.White)
                        shtChoseiKamokuList.Rows(iRow).Lock = True
                        shtChoseiKamokuList(ColKingaku, iRow).Lock = False
                        ''通常の色を変更した場合、ViewModeが0に設定されている場合は、見せかけのビューモードは設定されていないので背景色を消さない
                        If shtChoseiKamokuList.ViewMode <> GrapeCity.Win.ElTabelle.ViewMode.[Default] Then
                            shtChoseiKamokuList.ViewMode = GrapeCity.Win.ElTabelle.ViewMode.[Default]
                            shtChoseiKamokuList.ActiveCell.BackColor = Color.White
                        End If
                    Case "2"
                        shtChoseiKamokuList.Rows(iRow).BackColor = Color.FromArgb(192, 255, 255)
                        shtChoseiKamokuList.Rows(iRow).Lock = True
                    Case "3"
                        shtChoseiKamokuList.Rows(iRow).BackColor = Color.FromArgb(255, 255, 192)
                        shtChoseiKamokuList.Rows(iRow).Lock = True
                End Select
                ' Input methods are disabled on every amount cell, whatever the row kind.
                shtChoseiKamokuList(ColKingaku, iRow).ImeMode = Windows.Forms.ImeMode.Disable
                iRow = iRow + 1
            Next
        End If
    End Sub

    ''--------------------------------------------------
    ''シートの非表示設定
    ''--------------------------------------------------
    Private Sub SetHidden(ByVal choseiInputKbn As Decimal)
        ' Walks the whole dataset table rather than the filtered rows. It uses the table index as
        ' the sheet row index, so it expects sheet rows to line up one-to-one with table rows.
        ' Rows of other categories are hidden, and their unlocked amount cells are set back to
        ' white.
        For rowIndex As Integer = 0 To choseiKamokuInfoData.C_ZaiCfChoseiKamokuInfo.Rows.Count - 1
            Dim rowData As Data.CZaiCfChoseiKamokuInfoData.C_ZaiCfChoseiKamokuInfoRow = choseiKamokuInfoData.C_ZaiCfChoseiKamokuInfo(rowIndex)
            If choseiInputKbn <> NullReplace.NDec(rowData.ChoseiInputKbn) Then
                If shtChoseiKamokuList(ColKingaku, rowIndex).Lock = False Then
                    shtChoseiKamokuList(ColKingaku, rowIndex).BackColor = Color.White
                End If
                shtChoseiKamokuList.Rows(rowIndex).Hidden = True
            Else
                shtChoseiKamokuList.Rows(rowIndex).Hidden = False
            End If
        Next
        shtChoseiKamokuList.Controller.InitCell()
    End Sub

    ''--------------------------------------------------
    ''調整科目の更新
    ''--------------------------------------------------
    Private Sub SetChoseiKamokuUpdate()
        Dim choseiKamokuData As New Zai.Fw.Data.ZaiCFChoseiKamokuData
        Dim choseiKamokuInfoData As Cf.Data.CZaiCfChoseiKamokuInfoData
        Dim gwChoseiKamoku As New ServiceGateway.ZaiCfChoseiKamokuLogicGW
        ' A fresh server copy is fetched into a local variable that has the same name as the
        ' property. The cached copy holding the user's edits is reached through
        ' Me.choseiKamokuInfoData.
        choseiKamokuInfoData = gwChoseiKamoku.ChoseiKamokuCalc(Me.UserContext)
        For i As Integer = 0 To choseiKamokuInfoData.C_ZaiCfChoseiKamokuInfo.Count - 1
            ' Rows are compared by index, so both copies must list the same rows in the same
            ' order. Only editable rows (kbn "1") whose amount differs are sent. For example, if
            ' the server holds 1000 and the grid holds 1200, one row carrying 1200 is added.
            If "1".Equals(choseiKamokuInfoData.C_ZaiCfChoseiKamokuInfo(i).ChoseiKamokuKbn) AndAlso Not choseiKamokuInfoData.C_ZaiCfChoseiKamokuInfo(i).Kingaku = Me.choseiKamokuInfoData.C_ZaiCfChoseiKamokuInfo(i).Kingaku Then
                Dim cfKamokuRow As Fw.Data.ZaiCFChoseiKamokuData.M_ZaiCFChoseiKamokuRow
                cfKamokuRow = choseiKamokuData.M_ZaiCFChoseiKamoku.NewM_ZaiCFChoseiKamokuRow
                cfKamokuRow.JimushoID = Me.UserContext.JimushoID
                cfKamokuRow.NaibuID = Me.UserContext.Komonsaki.NaibuID
                cfKamokuRow.ChoseiInputKbn = choseiKamokuInfoData.C_ZaiCfChoseiKamokuInfo(i).ChoseiInputKbn
                cfKamokuRow.ChoseiKamokuNaibuID = choseiKamokuInfoData.C_ZaiCfChoseiKamokuInfo(i).ChoseiKamokuNaibuID
                cfKamokuRow.Kingaku = Me.choseiKamokuInfoData.C_ZaiCfChoseiKamokuInfo(i).Kingaku
                choseiKamokuData.M_ZaiCFChoseiKamoku.AddM_ZaiCFChoseiKamokuRow(cfKamokuRow)
            End If
        Next

        Dim gw As New ServiceGateway.ZaiCfChoseiInputLogicGW
        ' The update is sent even when no row changed, in which case the dataset is empty.
        gw.SetCfChoseiKamoku(Me.UserContext, choseiKamokuData)

    End Sub

    ''--------------------------------------------------
    ''前へキーかどうか
    ''--------------------------------------------------
    Private Function IsPreviousKey() As Boolean
        ' Scans the rows above the active row for a visible, unlocked amount cell. On row 0 the
        ' loop runs zero times and the result is False.
        For icount As Integer = 0 To shtChoseiKamokuList.ActivePosition.Row - 1
            'Sheetの行の表示、非表示及びロック状態によって移動
            If shtChoseiKamokuList.Rows(icount).Hidden = False AndAlso shtChoseiKamokuList(ColKingaku, icount).Lock = False Then
                Return True
            End If
        Next
        Return False
    End Function

    ''--------------------------------------------------
    ''次へキーかどうか
    ''--------------------------------------------------
    Private Function IsNextKey() As Boolean
        ' Scans the rows below the active row in the same way. On the last row it returns False.
        For icount As Integer = shtChoseiKamokuList.ActivePosition.Row + 1 To shtChoseiKamokuList.Rows.Count - 1
            'Sheetの行の表示、非表示及びロック状態によって移動
            If shtChoseiKamokuList.Rows(icount).Hidden = False AndAlso shtChoseiKamokuList(ColKingaku, icount).Lock = False Then
                Return True
            End If
        Next
        Return False
    End Function

    ''--------------------------------------------------
    ''金額の合計を行う(ただし、科目コードで集計科目があるか検索している)
    ''--------------------------------------------------
    Private Sub SetKingaku()
        ' Ends cell editing first, so the cell's Text holds what the user typed before it is read
        ' below.
        shtChoseiKamokuList.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.ExitCellEditing)
        ' Any call made while Redraw is False does nothing. This includes calls made while
        ' SetKingaku itself is rebuilding the grid below.
        If shtChoseiKamokuList.Redraw = True Then
            If shtChoseiKamokuList.ActivePosition.Row <> -1 Then
                ' The dataset row is found by category and by the code shown in the active row.
                ' The code is compared as a quoted string. The amount is stored only when exactly
                ' one row matches; with zero or duplicate matches the amount is not saved.
                Dim choseiKamokuRow() As Data.CZaiCfChoseiKamokuInfoData.C_ZaiCfChoseiKamokuInfoRow = choseiKamokuInfoData.C_ZaiCfChoseiKamokuInfo.Select("ChoseiInputKbn = " & String.Format("{0:00}", uclChoseiInputKbn.Value) & " AND ChoseiKamokuCode = '" & shtChoseiKamokuList(ColCode, shtChoseiKamokuList.ActivePosition.Row).Text & "'") 'マスタから調整表番号を検索
                If choseiKamokuRow.Length = 1 Then          'マスタに引用設定が存在する場合は以下を行う
                    ' Looks for citation settings that reference this item: the detail category
                    ' equals the item's category, and the identifying item ID equals its internal
                    ' ID.
                    Dim choseiKamokuInyoSetteiFilter() As Fw.Data.ZaiCFChoseiKamokuInyoSetteiData.M_ZaiCFChoseiKamokuInyoSetteiRow = choseiKamokuInyoSetteiData.M_ZaiCFChoseiKamokuInyoSettei.Select(" ShosaiChoseiInputKbn =  " & choseiKamokuRow(0).ChoseiInputKbn & " AND ShikibetsuKamokuNaibuID = " & CStr(choseiKamokuRow(0).ChoseiKamokuNaibuID)) '引用設定マスタから参照金額調書科目番号を検索
                    ' The amount is always written to the cached row, whether or not a citation
                    ' setting exists.
                    choseiKamokuRow(0).Kingaku = NullReplace.NDec(shtChoseiKamokuList(ColKingaku, shtChoseiKamokuList.ActivePosition.Row).Text)
                    ' Only items referenced by citation settings trigger a server recalculation.
                    ' The recalculated dataset replaces the cache, and the grid is redrawn without
                    ' moving the active cell.
                    If choseiKamokuInyoSetteiFilter IsNot Nothing AndAlso choseiKamokuInyoSetteiFilter.Length <> 0 Then
                        shtChoseiKamokuList.Redraw = False
                        Dim gw As New ServiceGateway.ZaiCfChoseiKamokuLogicGW
                        choseiKamokuInfoData = gw.GetShukeiCheckKomokuZandaka(Me.UserContext, choseiKamokuInfoData, choseiKamokuInyoSetteiData)
                        SetSheet(False)
                        SetColorAndEditing()
                        shtChoseiKamokuList.Redraw = True
                    End If
                End If
            End If
        End If
    End Sub

    ''--------------------------------------------------
    ''計算期間設定
    ''--------------------------------------------------
    Private Sub SetKeisankikan()
        Dim uti As New ZaiCfUiCommonUti
        ' Both period labels are formatted by the shared utility from the cached period row. The
        ' KeisanKikanInfo property loads that row on its first use.
        lblFromCalcKikan.Text = uti.GetKeisankikan(KeisanKikanInfo.KeisanKikanFrom)
        lblToCalcKikan.Text = uti.GetKeisankikan(KeisanKikanInfo.KeisanKikanTo)
        ' The closing-adjustment label is shown only when KessanTsukiShiteiKbn is "1".
        If "1".Equals(KeisanKikanInfo.KessanTsukiShiteiKbn) Then
            lblKessanSeiri.Visible = True
        Else
            lblKessanSeiri.Visible = False
        End If
    End Sub

    ''--------------------------------------------------
    ''初回キーかどうか
    ''--------------------------------------------------
    Private Function IsfirstKey() As Integer
        ' Returns the first visible row whose amount cell is unlocked, or -1. For example, if row
        ' 0 is locked, row 1 is hidden and row 2 is unlocked, it returns 2.
        For row As Integer = 0 To shtChoseiKamokuList.Rows.Count - 1
            If shtChoseiKamokuList.Rows(row).Hidden = False AndAlso shtChoseiKamokuList(ColKingaku, row).Lock = False Then
                Return row
            End If
        Next
        Return -1
    End Function

    ''--------------------------------------------------
    ''最終キーかどうか
    ''--------------------------------------------------
    Private Function IsLastKey() As Integer
        ' Scans every row and keeps the last match, or -1 when there is none. This is the mirror
        ' of IsfirstKey.
        Dim lastRow As Integer = -1
        For row As Integer = 0 To shtChoseiKamokuList.Rows.Count - 1
            If shtChoseiKamokuList.Rows(row).Hidden = False AndAlso shtChoseiKamokuList(ColKingaku, row).Lock = False Then
                lastRow = row
            End If
        Next
        Return lastRow
    End Function

    ''--------------------------------------------------
    ''前へ次への制御
    ''--------------------------------------------------
    Private Sub SetuclFunctionControl()
        ' F2 and F3 are enabled and labelled only when a previous or next category exists. On the
        ' first category F2 is blank and disabled.
        If uclChoseiInputKbn.GetPrevInputKbn() Is Nothing Then
            uclBaseFunction.F2Enabled = False
            uclBaseFunction.F2KeyText = String.Empty
        Else
            uclBaseFunction.F2Enabled = True
            uclBaseFunction.F2KeyText = "前へ"
        End If
        If uclChoseiInputKbn.GetNextInputKbn() Is Nothing Then
            uclBaseFunction.F3Enabled = False
            uclBaseFunction.F3KeyText = String.Empty
        Else
            uclBaseFunction.F3Enabled = True
            uclBaseFunction.F3KeyText = "次へ"
        End If
    End Sub

    ''--------------------------------------------------
    ''調整入力区分セットメソッド
    ''--------------------------------------------------
    Private Sub SetChoseiInputKbn(ByVal setFocusChoseiInputKbn As Boolean)
        ' Does nothing while the category control is disabled, as it is during Load, or while it
        ' has no guide data.
        If uclChoseiInputKbn.Enabled = True AndAlso uclChoseiInputKbn.GuideData IsNot Nothing Then
            txtChoseiInputKbnName.Text = uclChoseiInputKbn.GetChoseiKbnName
            shtChoseiKamokuList.Redraw = False
            SetSheet(True)
            SetColorAndEditing()
            shtChoseiKamokuList.Redraw = True
            ' _shiftTabEnterStopFlg stops the button's Leave handler from arming the Shift+Tab
            ' flag during this focus move. Focus passes through the confirm button and then goes
            ' to the grid only when ViewMode reads 0. With no flag armed, the grid's GotFocus
            ' keeps the cell that SetSheet(True) activated.
            If setFocusChoseiInputKbn = True Then
                _kakuninShiftTabEnterFlg = False
                _shiftTabEnterStopFlg = True
                btnBaseAffirmation.Focus()
                If shtChoseiKamokuList.ViewMode = 0 Then
                    shtChoseiKamokuList.Focus()
                End If
                _shiftTabEnterStopFlg = False
            End If
            ' Runs after every category change, so F2 and F3 match the newly selected category.
            SetuclFunctionControl()
        End If
    End Sub
#End Region

End Class
