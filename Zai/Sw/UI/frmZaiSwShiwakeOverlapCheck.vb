' Runs a check for overlapping entries and lets the user delete the ones they tick. On load the
' form takes an exclusion lock, then shows frmZaiSwShiwakeOverlapCheckShiji, which returns the
' result titles, the result lists, a write-lock flag and a month count. DisplayShiwakeList builds
' one ZaiSwShiwakeCheckListControl per result and stacks them in the scrollable pnlCheckArea. The
' delete button collects the ticked serial numbers from every control and sends them to the
' business-logic gateway. FormClosing undoes only the locks that MyLoad recorded in m_hasExclusion
' and isLockWrite.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Utility
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway

Public Class frmZaiSwShiwakeOverlapCheck : Inherits frmZaiFwFormBase

#Region "定数"

#End Region

#Region "変数"
    ''' <summary>排他制御をかけたか否か</summary>
    Private m_hasExclusion As Boolean = False

    ''' <summary>書き込みロックをかけたか否か</summary>
    Private isLockWrite As Boolean = False

    ''' <summary>月次更新で処理した場合の月数</summary>
    Private calcTsukisu As Integer

    ''' <summary>補助文データ</summary>
    Private extensionDS As ZaiShiwakeDenpyoExtensionData

#End Region

    ''' <summary> 仕訳名称</summary>
    Private Property OverlapNameList As List(Of String) = Nothing
    ''' <summary> 仕訳重複チェック・検索結果データ</summary>
    Private Property OverlapDataList As List(Of CZaiShiwakeSearchKekkaInfoData) = Nothing

#Region "プロパティ"
#End Region

#Region "イベントハンドラ"

#Region "再利用不可"
    ''' <summary>フォームロードイベントハンドラ</summary>
    Private Sub MyLoad(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            '排他制御処理を行います
            If Not Me.SetExclusion Then
                ' The form is minimized and hidden before CloseMe. Exit Sub leaves m_hasExclusion
                ' False, so MyFormClosing does not release an exclusion that was never taken.
                Me.WindowState = FormWindowState.Minimized
                Me.Hide()
                Me.CloseMe()
                Exit Sub
            End If
            ' This flag is set only after SetExclusion succeeds, and it is the only thing
            ' MyFormClosing checks before calling ReleaseExclusion.
            Me.m_hasExclusion = True

            ' 修正する項目を決定する項目選択画面を表示
            Using form As New frmZaiSwShiwakeOverlapCheckShiji
                ' 戻り値がOK以外なら戻る
                If FormController.Instance.ShowDialog(form, Me, Nothing) <> DialogResult.OK Then
                    ' When the dialog is cancelled, isLockWrite is still False, so closing skips
                    ' the write-lock release but still releases the exclusion taken above.
                    Me.WindowState = FormWindowState.Minimized
                    Me.Hide()
                    Me.CloseMe()
                    Exit Sub
                End If

                ' 重複チェックの結果を格納
                OverlapNameList = form.OverlapNameList
                ' The two lists are parallel: DisplayShiwakeList reads both with the same index,
                ' so OverlapNameList needs at least as many items as OverlapDataList.
                OverlapDataList = form.OverlapDataList
                ' isLockWrite decides whether closing clears the write lock, and calcTsukisu is
                ' later handed unchanged to DeleteDenpyo.
                isLockWrite = form.IsLockWrite
                calcTsukisu = form.CalcTsukisu
            End Using

            ' 仕訳明細リストを表示
            DisplayShiwakeList()

        Catch ex As Exception
            ' The error is only reported and the form is not closed here, so a failure inside
            ' DisplayShiwakeList can leave the panel partly filled.
            UIUtil.ShowErrorMessage("画面起動時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>フォーム表示イベントハンドラ</summary>
    Private Sub MyShown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        Try
            ' Resets the panel to the top once the controls built during Load are laid out.
            pnlCheckArea.AutoScrollPosition = New Point(0, 0)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面起動時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>フォームClosingイベントハンドラ</summary>
    Private Sub MyFormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            '書き込みロックの解除
            If Me.isLockWrite Then
                ' The write lock is cleared by calling UpdateGetsujiSelecterData with an empty
                ' list. This runs only when the dialog reported that it had set a lock.
                Dim gw = New ZaiFwCommonLogicGW
                gw.UpdateGetsujiSelecterData(Me.UserContext, New List(Of Integer))
            End If

            ' 排他解除
            If Me.m_hasExclusion Then
                Me.ReleaseExclusion()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region "フォーム共通イベント"
    ''' <summary>画面のキーを操作した場合の処理</summary>
    Private Sub frmZaiSwShiwakeOverlapCheck_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            Select Case e.KeyData
                ' PageDownが押されたとき
                Case Keys.PageDown
                    With Me.pnlCheckArea
                        ' The AutoScrollPosition getter returns negative offsets while the setter
                        ' takes positive ones, so 0 - Y is the current offset. For example,
                        ' scrolled 300 with a height of 400, the getter gives -300 and the new
                        ' position is 700, one panel height down.
                        .AutoScrollPosition = New Point(.AutoScrollPosition.X, 0 - .AutoScrollPosition.Y + .Height)
                    End With
                    ' PageUpが押されたとき
                Case Keys.PageUp
                    With Me.pnlCheckArea
                        ' Same arithmetic as PageDown, minus one panel height: scrolled 700 with a
                        ' height of 400 gives 300.
                        .AutoScrollPosition = New Point(.AutoScrollPosition.X, 0 - .AutoScrollPosition.Y - .Height)
                    End With
            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage("キー押下時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>キー押下時の処理</summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' While the delete button has focus, Tab wraps forward to the first grid's top cell, and
        ' Shift+Tab, Up and Left go to the last grid's bottom cell. Any other key gets the default
        ' handling.
        If Me.ActiveControl Is Me.btnBaseAffirmation Then
            If keyData = Keys.Tab Then
                Me.SetFocusPanel1stUserControl()
                Return True
            ElseIf keyData = (Keys.Tab Or Keys.Shift) Then
                Me.SetFocusPanelLastUserControl()
                Return True
            ElseIf keyData = Keys.Up OrElse keyData = Keys.Left Then
                Me.SetFocusPanelLastUserControl()
                Return True
            End If
        End If
        Return MyBase.ProcessDialogKey(keyData)
    End Function

    ''' <summary>削除ボタンでのキー押下時の処理</summary>
    Private Sub btnBaseAffirmation_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
            Handles btnBaseAffirmation.KeyDown
        Try
            ' Shift+Enter on the button returns focus to the grids instead of pressing it.
            If e.Shift AndAlso e.KeyCode = Keys.Enter Then
                ' 最後のユーザーコントロールの最後セルへカーソルを移動
                Me.SetFocusPanelLastUserControl()
                'たまに閉じるが動作してしまう為、イベントを殺す
                e.Handled = True
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("削除押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>削除ボタン押下時の処理</summary>
    Private Sub btnBaseAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles btnBaseAffirmation.Click
        Try
            ' チェックされている連番のリスト
            Dim serialNumberList As New List(Of Integer)
            ' 各UserControlから、チェックされている連番を取得する
            For Each ctr As Control In Me.pnlCheckArea.Controls
                ' panel上のZaiSwShiwakeCheckListControlの場合
                If TypeOf ctr Is ZaiSwShiwakeCheckListControl Then
                    serialNumberList.AddRange(CType(ctr, ZaiSwShiwakeCheckListControl).GetSelectedSerialNumber())
                End If
            Next

            '1件もチェックされていない場合
            If serialNumberList.Count = 0 Then
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_SelectOneMore", "", "", "", "", "", "")
                Return
            End If

            ' 削除確認
            If UIUtil.ShowMessage(Me.UserContext, "Zai_Con_Delete", "", "", "", "", "", "") = Windows.Forms.DialogResult.Yes Then
                ' 更新処理を実行する
                Me.DeleteDenpyo(serialNumberList)

                ' 閉じてデータに戻る
                Me.Close()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("削除押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>F12閉じるを実行した場合の処理</summary>
    Private Sub MyF12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            ' Closing raises FormClosing, which releases the locks.
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12 押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>SF12すべて閉じるを実行した場合の処理</summary>
    Private Sub MySF12KeyDown() Handles uclBaseFunction.SF12KeyDown
        Try
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12 押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>F10削除を実行した場合の処理</summary>
    Private Sub MyF10KeyDown() Handles uclBaseFunction.F10KeyDown
        Try
            ' F10 goes through the button's click handler, so the empty-selection check and the
            ' confirmation still apply.
            btnBaseAffirmation.PerformClick()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F10 押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>SF6明細前進を実行した場合の処理</summary>
    Private Sub MySF6KeyDown() Handles uclBaseFunction.SF6KeyDown
        Try
            With Me.pnlCheckArea
                ' Same page-forward arithmetic as PageDown.
                .AutoScrollPosition = New Point(.AutoScrollPosition.X, 0 - .AutoScrollPosition.Y + .Height)
            End With
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF6 押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>SF7明細後退を実行した場合の処理</summary>
    Private Sub MySF7KeyDown() Handles uclBaseFunction.SF7KeyDown
        Try
            With Me.pnlCheckArea
                ' Same page-back arithmetic as PageUp.
                .AutoScrollPosition = New Point(.AutoScrollPosition.X, 0 - .AutoScrollPosition.Y - .Height)
            End With
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF7 押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


#End Region

#End Region

#Region "メソッド"

#Region "再利用不可"
#Region "画面制御"
    ''' <summary>仕訳明細を表示する</summary>
    Private Sub DisplayShiwakeList()
        ' Exceptions from fetching or building are not caught here. The Finally still resumes
        ' layout and closes the progress display, and the exception reaches MyLoad's handler.
        Try
            ' 処理中表示
            Me.ShowProgress()

            ' コントロール初期化
            Me.pnlCheckArea.Controls.Clear()
            Me.pnlCheckArea.SuspendLayout()

            ' 補助文情報
            Dim gw = New ZaiSwShiwakeOverlapCheckBusinessLogicGW
            ' The extension data is fetched once and shared by every control. It is kept in a
            ' field so the Disposed handler can dispose it.
            Me.extensionDS = gw.GetData(Me.UserContext).ZaiShiwakeDenpyoExtension

            ' Holds the bottom Y of the previous control so the next one can be placed right below
            ' it.
            Dim areaOffsetY As Integer = 0
            Dim sheetArea As ZaiSwShiwakeCheckListControl = Nothing

            ' An empty result list adds no controls. The focus helpers index pnlCheckArea.Controls
            ' directly, so they need at least one control here.
            For i As Integer = 0 To OverlapDataList.Count - 1
                ' 新規作成
                sheetArea = New ZaiSwShiwakeCheckListControl
                ' シートデータを設定
                sheetArea.CheckListTitle = OverlapNameList(i)
                sheetArea.CheckListData = Me.OverlapDataList(i)
                sheetArea.ExtensionIconDS = extensionDS

                Me.pnlCheckArea.Controls.Add(sheetArea)

                ' The first control keeps its designer Top; each later one starts at the previous
                ' bottom. For example, if the first ends at 250, the second goes to 250, and if
                ' the second ends at 480, the third goes to 480.
                If 0 < i Then
                    sheetArea.Top = areaOffsetY
                End If

                areaOffsetY = sheetArea.GetBottomLocationY
            Next

        Finally
            ' Runs whether or not building failed, so layout is never left suspended.
            Me.pnlCheckArea.ResumeLayout()
            Me.CloseProgress()
        End Try

    End Sub

#End Region

#Region "更新"

    ''' <summary>選択された伝票を削除します。</summary>
    ''' <param name="serialNumberList">選択された行の内部連番リスト</param>
    Private Sub DeleteDenpyo(ByVal serialNumberList As List(Of Integer))
        Dim gw = New ZaiSwShiwakeOverlapCheckBusinessLogicGW
        ' Passes the month count from the selection dialog and the current multi-user setting
        ' together with the ticked serial numbers.
        gw.DeleteDenpyo(Me.UserContext, Me.calcTsukisu, ZaiFwUIUtil.IsMultiUserEnable, serialNumberList)
    End Sub

#End Region

#Region "フォーカス移動"

    ''' <summary>パネル上の1つ目のユーザーコントロールのTOPセルにフォーカスを移動する</summary>
    Private Sub SetFocusPanel1stUserControl()
        ' Index 0 is the first control added by DisplayShiwakeList, since that method clears the
        ' panel and only adds check-list controls.
        Dim ctr As ZaiSwShiwakeCheckListControl = CType(Me.pnlCheckArea.Controls(0), ZaiSwShiwakeCheckListControl)
        ctr.SetActiveGridTop()

        ' Scrolls back to the top so the focused first cell is visible.
        Me.pnlCheckArea.AutoScrollPosition = New Point(0, 0)
    End Sub

    ''' <summary>パネル上の最後のユーザーコントロールの一番下のセルにフォーカスを移動する</summary>
    Private Sub SetFocusPanelLastUserControl()
        ' The last index is the bottom-most control, because controls are added in display order.
        Dim endIndex As Integer = pnlCheckArea.Controls.Count - 1
        Dim ctr As ZaiSwShiwakeCheckListControl = CType(pnlCheckArea.Controls(endIndex), _
                                                        ZaiSwShiwakeCheckListControl)
        ctr.SetActiveGridBottom()

        ' VerticalScroll.Value is the current offset as a positive number, so this scrolls one
        ' panel height further down toward the focused bottom cell.
        Me.pnlCheckArea.AutoScrollPosition = _
            New Point(0, Me.pnlCheckArea.Height + Me.pnlCheckArea.VerticalScroll.Value)
    End Sub


#End Region

#Region "その他"
    Private Sub frmZaiSwShiwakeOverlapCheck_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        Try
            ' Releases the extension data held since DisplayShiwakeList. Any exception during
            ' disposal is ignored.
            If Me.extensionDS IsNot Nothing Then
                Me.extensionDS.Dispose()
            End If
            Me.extensionDS = Nothing
        Catch ex As Exception
        End Try
    End Sub

#End Region

#End Region

#End Region


End Class
