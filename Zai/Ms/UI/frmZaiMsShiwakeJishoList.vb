' Shows the journal dictionary rows of the single-line entry style in a grid and lets the user
' pick, add, insert or delete entries, opening the detail input form for the chosen code. On load
' it takes an exclusion lock only when the parent is the menu form, reads settings from the nested
' data holder, loads both entry styles through the business-logic gateway and binds the
' single-style rows to the grid. Rows deleted with F8 are only queued as dictionary IDs until
' WriteDB sends them, which happens before the detail form or output dialog opens and again when
' the form closes. Results from the detail form come back through the Friend properties read in
' ChildFormClosed, which patches the local table and rebinds the grid. When TransitionKbn is true
' the form acts as a picker: row editing keys stay off and choosing a row hands its JishoID to the
' parent input form and closes this one.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway


''' <summary>
''' Holds two local copies of dictionary data, one per entry style, plus a queue of deleted IDs; the
''' grid is always rebound from a sorted copy of the selected style's table rather than from the
''' table itself.
''' </summary>
Public Class frmZaiMsShiwakeJishoList

#Region "定数宣言"
    ''' <summary>
    ''' 行スタイル[単一]
    ''' </summary>
    ''' <remarks></remarks>
    Private Const EntryStyleTannitsu As Integer = 0

    ''' <summary>
    ''' 行スタイル[振替]
    ''' </summary>
    ''' <remarks></remarks>
    Private Const EntryStyleFurikae As Integer = 1

    ''' <summary>
    ''' 明細行数
    ''' </summary>
    ''' <remarks></remarks>
    Private Const DefaultMRows As Integer = 20

    ''' <summary>
    ''' 仕訳辞書一覧取得時のソート式
    ''' </summary>
    ''' <remarks></remarks>
    Private Const SortExpression As String = "JishoCode ASC"

    ''' <summary>
    ''' 確認ボタン表示名
    ''' </summary>
    ''' <remarks></remarks>
    Private Const ButtonAffirmationText As String = "既存辞書へ" & vbCrLf & "追加"
#End Region

    ''' <summary>
    ''' 更新区分
    ''' </summary>
    ''' <remarks></remarks>
    Private Enum Koushin
        ''' <summary>
        ''' Nothing to apply after the detail form closes.
        ''' </summary>
        Nashi = 0
        ''' <summary>
        ''' The detail form added or updated a row; ChildFormClosed writes the returned code, name
        ''' and furigana into the local table.
        ''' </summary>
        Ari = 1
        ''' <summary>
        ''' The detail form deleted the row; ChildFormClosed drops it locally without queuing its
        ''' ID.
        ''' </summary>
        Delete = 2
    End Enum

    ''' <summary>
    ''' Read by ChildFormClosed and compared against the Koushin values.
    ''' </summary>
    Private m_KoushinKbn As Integer
    Friend Property KoushinKbn() As Integer
        Get
            Return m_KoushinKbn
        End Get
        Set(ByVal Value As Integer)
            m_KoushinKbn = Value
        End Set
    End Property

    ''' <summary>
    ''' Key used by ChildFormClosed to find or create the local row for the entry handled in the
    ''' detail form.
    ''' </summary>
    Private m_JishoID As Integer
    Friend Property JishoID() As Integer
        Get
            Return m_JishoID
        End Get
        Set(ByVal Value As Integer)
            m_JishoID = Value
        End Set
    End Property

    Private m_JishoCode As String
    Friend Property JishoCode() As String
        Get
            Return m_JishoCode
        End Get
        Set(ByVal Value As String)
            m_JishoCode = Value
        End Set
    End Property

    Private m_TorihikitekiyoName As String
    Friend Property TorihikitekiyoName() As String
        Get
            Return m_TorihikitekiyoName
        End Get
        Set(ByVal Value As String)
            m_TorihikitekiyoName = Value
        End Set
    End Property

    Private m_Furigana As String
    Friend Property Furigana() As String
        Get
            Return m_Furigana
        End Get
        Set(ByVal Value As String)
            m_Furigana = Value
        End Set
    End Property

    ''' <summary>
    ''' When True at child close, ChildFormClosed marks the list holder as modified.
    ''' </summary>
    Private m_IsShiwakeJishoKoushin As Boolean = False
    Friend Property IsShiwakeJishoKoushin() As Boolean
        Get
            Return m_IsShiwakeJishoKoushin
        End Get
        Set(ByVal Value As Boolean)
            m_IsShiwakeJishoKoushin = Value
        End Set
    End Property

    ''' <summary>
    ''' Defaults to single style and is overwritten from the list holder on load when one is
    ''' present.
    ''' </summary>
    Private m_EntryStyle As Integer = EntryStyleTannitsu
    ''' <summary>
    ''' 入力形式
    ''' </summary>
    ''' <remarks></remarks>
    Private Property EntryStyle() As Integer
        Get
            Return m_EntryStyle
        End Get
        Set(ByVal Value As Integer)
            m_EntryStyle = Value
        End Set
    End Property

    ''' <summary>
    ''' Defaults to False, so a launch without a list holder behaves as the editable list.
    ''' </summary>
    Private m_TransitionKbn As Boolean = False
    ''' <summary>
    ''' 遷移区分（True：借方科目親画面から　False：仕訳辞書メニューから）
    ''' </summary>
    ''' <remarks></remarks>
    Private Property TransitionKbn() As Boolean
        Get
            Return m_TransitionKbn
        End Get
        Set(ByVal Value As Boolean)
            m_TransitionKbn = Value
        End Set
    End Property

    ''' <summary>
    ''' Defaults to True, so SF12 stays available when no list holder supplies a value.
    ''' </summary>
    Private m_IsAllClose As Boolean = True
    ''' <summary>
    ''' 全終了使用可否フラグ（True：使用可　False：使用不可）
    ''' </summary>
    ''' <remarks></remarks>
    Private Property IsAllClose() As Boolean
        Get
            Return m_IsAllClose
        End Get
        Set(ByVal Value As Boolean)
            m_IsAllClose = Value
        End Set
    End Property

    Private m_TannitsuJisho As ZaiShiwakeJishoData
    ''' <summary>
    ''' 単一行スタイルの仕訳辞書データ
    ''' </summary>
    ''' <remarks></remarks>
    Private Property TannitsuJisho() As ZaiShiwakeJishoData
        Get
            Return m_TannitsuJisho
        End Get
        Set(ByVal Value As ZaiShiwakeJishoData)
            m_TannitsuJisho = Value
        End Set
    End Property

    Private m_FurikaeJisho As ZaiShiwakeJishoData
    ''' <summary>
    ''' 振替行スタイルの仕訳辞書データ
    ''' </summary>
    ''' <remarks></remarks>
    Private Property FurikaeJisho() As ZaiShiwakeJishoData
        Get
            Return m_FurikaeJisho
        End Get
        Set(ByVal Value As ZaiShiwakeJishoData)
            m_FurikaeJisho = Value
        End Set
    End Property

    ''' <summary>
    ''' 選択中行スタイルの仕訳辞書データ
    ''' </summary>
    ''' <value>Integer</value>
    ''' <returns>ZaiShiwakeJishoData</returns>
    ''' <remarks></remarks>
    Private ReadOnly Property ShiwakeJisho(ByVal targetEntryStyle As Integer) As ZaiShiwakeJishoData
        Get
            ' Any value other than the single style, not only the transfer style, yields
            ' FurikaeJisho.
            If targetEntryStyle = EntryStyleTannitsu Then
                Return TannitsuJisho
            Else
                Return FurikaeJisho
            End If
        End Get
    End Property

    ''' <summary>
    ''' 選択中行スタイルの取得
    ''' </summary>
    ''' <returns>行スタイル</returns>
    ''' <remarks></remarks>
    Private ReadOnly Property SelectedEntryStyle() As Integer
        Get
            ' Returns the single-style constant, so every member here that goes through
            ' ShiwakeJisho(SelectedEntryStyle) works on TannitsuJisho.
            Return EntryStyleTannitsu
        End Get
    End Property

    'ロード時排他エラーフラグ
    Private isExclusionError As Boolean = False

    '行がポップアップで削除された場合のJishoID控え
    Private deleteTannitsuJishoID As ArrayList

    ''' <summary>
    ''' The holder passed to this form; OpenFormShiwakeJishoMeisai reuses it by replacing its inner
    ''' DataHolder with the input form's parameters before opening that form.
    ''' </summary>
    Private m_ShiwakeInputBaseDataHolder As ZaiFwShiwakeInputBaseDataHolder

    ''' <summary>
    ''' データホルダー
    ''' </summary>
    ''' <remarks></remarks>
    Private myDataHolder As ZaiMsShiwakeJishoListHolder

    'メニューからの遷移か
    Private isMenu As Boolean

    ''' <summary>
    ''' Set only after this form took the lock itself, so Closing releases only a lock it owns.
    ''' </summary>
    Private hasExclusion As Boolean = False

    ''' <summary>
    ''' 明細部（SheetColumn）
    ''' </summary>
    ''' <remarks></remarks>
    Private Enum SheetColumn
        Code = 0
        Tekiyo = 1
        Furigana = 2
        Settei = 3
    End Enum

#Region "イベントプロシージャー"
    ''' <summary>
    ''' ロード処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiMsShiwakeJishoList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Only a launch whose parent is the menu form takes the exclusion lock; launches from
            ' other forms skip it.
            Dim parentFormID As String = FormController.Instance.FindParentForm(Me).FormID
            If GetType(frmZaiFwMenu).Name.Equals(parentFormID) Then
                ' If the lock cannot be taken the form closes at once; the flag makes Closing skip
                ' WriteDB and release, since nothing was loaded and no lock is held.
                If Me.SetExclusion() = False Then
                    isExclusionError = True
                    Me.CloseMe()
                    Return
                End If
                hasExclusion = True
            End If
            ' The outer holder must be a ZaiFwShiwakeInputBaseDataHolder; the list settings sit in
            ' its nested DataHolder, which may be Nothing.
            m_ShiwakeInputBaseDataHolder = CType(Me.DataHolder, ZaiFwShiwakeInputBaseDataHolder)
            myDataHolder = CType(m_ShiwakeInputBaseDataHolder.DataHolder, ZaiMsShiwakeJishoListHolder)
            If Not (myDataHolder Is Nothing) Then
                Me.EntryStyle = myDataHolder.EntryStyle
                Me.TransitionKbn = myDataHolder.TransitionKbn
                Me.IsAllClose = myDataHolder.IsAllClose
            Else
                ' No list holder means the defaults of EntryStyle, TransitionKbn and IsAllClose
                ' stay in force, and Closed later disposes the base holder's data.
                isMenu = True
            End If

            Me.TannitsuJisho = New ZaiShiwakeJishoData()
            Me.FurikaeJisho = New ZaiShiwakeJishoData()
            ' Both tables and the delete queue must exist before GetData fills them and before any
            ' later WriteDB call reads the queue.
            deleteTannitsuJishoID = New ArrayList
            GetData()
            ' InitForm runs after GetData because SetJishoList binds the rows GetData imported.
            InitForm()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Me.CloseMe()
        End Try
    End Sub

    ''' <summary>
    ''' 画面クローズ処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiMsShiwakeJishoList_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Try
            ' Load already closed the form after a failed lock, so there is nothing to write and
            ' no lock to release.
            If isExclusionError Then Return
            Try
                ' Closing flushes any queued deletions; the Finally releases the lock even if that
                ' write throws, and the outer Catch then reports the error without cancelling the
                ' close.
                WriteDB()
            Finally
                If Me.hasExclusion Then
                    Me.ReleaseExclusion()
                End If
            End Try
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 画面クローズ後にデータホルダーのDispose
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiMsShiwakeJishoList_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        If isMenu Then
            ' Only the menu-launched case, with no nested list holder, disposes the base holder's
            ' data here.
            ZaiFwUIUtil.ShiwakeInputBaseDataHolderDataDispose(CType(Me.DataHolder, ZaiFwShiwakeInputBaseDataHolder))
        End If
    End Sub

    ''' <summary>
    ''' 画面破棄時にデータホルダーの参照を破棄
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiMsShiwakeJishoList_Disposed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Disposed
        ' Drops the holder references once the form is disposed.
        m_ShiwakeInputBaseDataHolder = Nothing
        myDataHolder = Nothing
    End Sub

    ''' <summary>
    ''' 明細シートEnter処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgdShiwakeJisho_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgdShiwakeJisho.Enter
        Try
            ' Entering the grid shows and enables F6 to F8; SetEnabledFunction ignores this while
            ' TransitionKbn is True.
            SetEnabledFunction(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳辞書シートEnter処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 明細シートLeave処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgdShiwakeJisho_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgdShiwakeJisho.Leave
        Try
            ' Leaving the grid always hides and disables F6 to F8, so row editing keys work only
            ' while the grid has focus.
            SetEnabledFunction(False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳辞書シートLeave処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 明細シートKeyDown処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgdShiwakeJisho_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgdShiwakeJisho.KeyDown
        Try
            ' The active row is read before the branch because both Tab directions move relative
            ' to it.
            Dim mRow As Integer = dgdShiwakeJisho.ActivePosition.MRow
            If Not Me.TransitionKbn Then
                With dgdShiwakeJisho.ActivePosition
                    ' In the editable list focus is kept on the setting column; Tab and Shift+Tab
                    ' walk that column row by row instead of moving across cells.
                    If .Column = SheetColumn.Settei Then
                        If e.KeyCode = Keys.Enter Then
                            '設定ボタン有効
                            OpenFormShiwakeJishoMeisai()
                            e.Handled = True
                        ElseIf e.KeyCode = Keys.Tab AndAlso e.Shift = False Then
                            ' Tab on the last row leaves the grid for the affirmation button, for
                            ' example with 20 rows Tab on row 19 focuses the button.
                            If mRow = dgdShiwakeJisho.MaxMRows - 1 Then
                                btnBaseAffirmation.Focus()
                            Else
                                ' Moves to the same column one row down and marks the key handled
                                ' so the grid does not also act on it.
                                dgdShiwakeJisho.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(mRow + 1, SheetColumn.Settei, 0)
                            End If
                            e.Handled = True
                        ElseIf e.KeyCode = Keys.Tab AndAlso e.Shift = True Then
                            ' Shift+Tab on the first row leaves the grid backwards to the previous
                            ' control in tab order.
                            If mRow = 0 Then
                                MyBase.SelectNextControl(dgdShiwakeJisho, False, True, True, True)
                            Else
                                dgdShiwakeJisho.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(mRow - 1, SheetColumn.Settei, 0)
                            End If
                            e.Handled = True
                        End If
                    ElseIf e.KeyCode = Keys.Tab Then
                        '設定列以外はTab無効
                        e.Handled = True
                    End If
                End With
            Else
                ' In picker mode Tab is swallowed everywhere in the grid; the Enter branch above
                ' is not reached, so double-click and the cell button are the ways to choose.
                If e.KeyCode = Keys.Tab Then
                    'Tab無効
                    e.Handled = True
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳辞書シートKeyDown処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 明細シートCellDoubleClick処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgdShiwakeJisho_CellDoubleClick(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.MClickEventArgs) Handles dgdShiwakeJisho.CellDoubleClick
        Try
            ' Double-click chooses a row only in picker mode; in the editable list it does
            ' nothing.
            If Not Me.TransitionKbn Then
                Return
            End If

            ' 仕訳辞書明細モーダル表示
            OpenFormShiwakeJishoMeisai()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳辞書シートCellDoubleClick処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 明細シートCellNotify処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgdShiwakeJisho_CellNotify(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.MCellNotifyEventArgs) Handles dgdShiwakeJisho.CellNotify
        Try
            ' Fires for the cell button in any mode; in picker mode InitSheet disables that cell,
            ' so there the button is normally unreachable.
            If e.Name = GrapeCity.Win.ElTabelle.CellNotifyEvents.ActivePositionButtonClicked Then
                ' 仕訳辞書明細モーダル表示
                OpenFormShiwakeJishoMeisai()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳辞書シートCellNotify処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 確認ボタンクリック時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnBaseAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBaseAffirmation.Click
        Try
            ' The button opens the detail form for the active row, or in picker mode returns the
            ' active row's ID to the parent.
            OpenFormShiwakeJishoMeisai()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタンクリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F6行追加ボタン押下処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F6KeyDown() Handles uclBaseFunction.F6KeyDown
        Try
            ' Guards against the key arriving while F6 is disabled, as happens outside the grid or
            ' in picker mode.
            If Not Me.uclBaseFunction.F6Enabled Then Return
            Dim i As Integer
            For i = 0 To dgdShiwakeJisho.MaxMRows - 1
                ' Reuses the first row whose code is blank instead of adding a new one; for
                ' example with 5 data rows padded to 20, F6 jumps to row 5.
                If String.Empty.Equals(dgdShiwakeJisho(i, SheetColumn.Code, 0).Text.TrimEnd) Then
                    dgdShiwakeJisho.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(i, SheetColumn.Settei, 0)
                    Exit Sub
                End If
            Next
            ' Only reached when every row has a code; the new line is appended and focus goes to
            ' its setting cell, and Finally restores drawing even after the early exit above.
            dgdShiwakeJisho.Redraw = False
            dgdShiwakeJisho.Controller.AddLine()
            dgdShiwakeJisho.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(dgdShiwakeJisho.MaxMRows - 1, SheetColumn.Settei, 0) 'RGv．8825対応 
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F6:行追加が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            dgdShiwakeJisho.Redraw = True
        End Try
    End Sub

    ''' <summary>
    ''' F7行挿入ボタン押下処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F7KeyDown() Handles uclBaseFunction.F7KeyDown
        Try
            If Not Me.uclBaseFunction.F7Enabled Then Return
            dgdShiwakeJisho.Redraw = False
            ' Inserts a blank line at the active row, pushing the rest down, and then keeps focus
            ' on the setting cell of the same row.
            dgdShiwakeJisho.Controller.InsertLine(dgdShiwakeJisho.ActivePosition.MRow)
            dgdShiwakeJisho.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(dgdShiwakeJisho.ActivePosition.MRow, SheetColumn.Settei, 0) 'RGv．8825対応 
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F7:行挿入が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            dgdShiwakeJisho.Redraw = True
        End Try
    End Sub

    ''' <summary>
    ''' F8行削除ボタン押下処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F8KeyDown() Handles uclBaseFunction.F8KeyDown
        Try
            If Not Me.uclBaseFunction.F8Enabled Then Return
            ' Asks for confirmation first; only Yes deletes, and DeleteLine(True) queues the row's
            ' ID for the database.
            If UIUtil.ShowMessage(Me.UserContext, "Zai_Con_Delete", "", "", "", "", "", "") = Windows.Forms.DialogResult.Yes Then
                DeleteLine(True)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F8:行削除が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F9出力指示ボタン押下処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F9KeyDown() Handles uclBaseFunction.F9KeyDown
        Try
            If Not Me.uclBaseFunction.F9Enabled Then Return
            ' Queued deletions are written first so the output dialog works from data with those
            ' rows already removed.
            WriteDB()
            Using frm As New frmZaiMsShiwakeJishoOutput
                frm.IsEnabledAllClose = Me.IsAllClose
                ' The output dialog is always opened for the single-line style.
                frm.EntryStyle = EntryStyleTannitsu
                FormController.Instance.ShowDialog(frm, Me, Nothing)
            End Using
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F9:出力指示が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F10確認へボタン押下処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        Try
            If Not Me.uclBaseFunction.F10Enabled Then Return
            ' F10 only moves focus to the affirmation button; it is hidden and disabled in picker
            ' mode by InitFunctionKey.
            Me.btnBaseAffirmation.Focus()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F10:確認へが押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F12終了ボタン押下処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            ' Closing through F12 runs the Closing handler, which writes queued deletions and
            ' releases the lock.
            If Not Me.uclBaseFunction.F12Enabled Then
                Return
            End If
            '終了
            MyBase.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12:終了が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF6明細前進ボタン押下処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF6KeyDown() Handles uclBaseFunction.SF6KeyDown
        Try
            If Not Me.uclBaseFunction.SF6Enabled Then Return
            ' Scrolls the grid one page forward; SF7 below scrolls back.
            dgdShiwakeJisho.Controller.PageScroll(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF6:明細前進が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF7明細後退ボタン押下処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF7KeyDown() Handles uclBaseFunction.SF7KeyDown
        Try
            If Not Me.uclBaseFunction.SF7Enabled Then Return
            '	明細後退
            dgdShiwakeJisho.Controller.PageScroll(False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF7:明細後退が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF12全終了ボタン押下処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
        Try
            If Not Me.uclBaseFunction.SF12Enabled Then Return
            ' Closes all forms through the form controller; InitFunctionKey disables this when
            ' IsAllClose is False.
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12:全終了が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "オーバーライド"
    ''' <summary>
    ''' 子画面クローズ後の処理
    ''' </summary>
    ''' <param name="childFormName">呼び出していた画面</param>
    ''' <remarks></remarks>
    Public Overrides Sub ChildFormClosed(ByVal childFormName As String)

        Dim mRow As Integer = dgdShiwakeJisho.ActivePosition.MRow
        Dim Row As ZaiShiwakeJishoData.M_ZaiShiwakeJishoRow

        ' Only the return of the detail input form is handled; other child forms leave the list
        ' untouched.
        If childFormName.Equals(GetType(frmZaiMsShiwakeJishoZaimu2Input).Name) Then

            ' The row is found by its full key of office, internal ID, entry style and dictionary
            ' ID; a miss means the entry is new and a row with that key is created and added
            ' before the fields are written.
            If KoushinKbn = Koushin.Ari Then
                '更新区分[1：追加・更新]の場合
                Row = ShiwakeJisho(SelectedEntryStyle).M_ZaiShiwakeJisho.FindByJimushoIDNaibuIDEntryStyleKbnJishoID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, SelectedEntryStyle, JishoID)
                If Row Is Nothing Then
                    Row = CType(ShiwakeJisho(SelectedEntryStyle).M_ZaiShiwakeJisho.NewM_ZaiShiwakeJishoRow(), ZaiShiwakeJishoData.M_ZaiShiwakeJishoRow)
                    Row.NJimushoID = UserContext.JimushoID     'jimushoid 項目 	
                    Row.NNaibuID = UserContext.Komonsaki.NaibuID                     'naibuid 項目 
                    Row.NEntryStyleKbn = SelectedEntryStyle   'entrystylekbn 項目 	0；単一行スタイル、１：振替行スタイル
                    Row.NJishoID = JishoID                        'jishoid 項目 	
                    ShiwakeJisho(SelectedEntryStyle).M_ZaiShiwakeJisho.AddM_ZaiShiwakeJishoRow(Row)
                End If
                ' Code, name and furigana are written for both found and new rows, then
                ' SetJishoList rebinds the grid so a changed code lands in its sorted place.
                Row.NJishoCode = JishoCode                    'jishocode 項目 	
                Row.NTorihikiTekiyoName = TorihikitekiyoName                     'torihikitekiyoname 項目 	
                Row.NTorihikiTekiyoNameFurigana = Furigana  'torihikitekiyonamefurigana 項目
                SetJishoList()
            ElseIf KoushinKbn = Koushin.Delete Then
                '更新区分[2：削除]の場合
                DeleteLine(False)
            End If
            ' The holder's modified flag is raised only when a list holder exists and the child
            ' reported a change, whichever Koushin value was returned.
            If Not myDataHolder Is Nothing Then
                If IsShiwakeJishoKoushin Then
                    myDataHolder.IsModified = True
                End If
            End If
        End If

    End Sub
#End Region

#Region "Public & Private関数"
    ''' <summary>
    ''' ダイアログボックスのキー処理
    ''' </summary>
    ''' <param name="keyData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
        ' Tab on the affirmation button wraps to the setting cell of the first grid row, mirroring
        ' how Tab on the last row reaches the button.
        If Me.ActiveControl.Name.Equals(Me.btnBaseAffirmation.Name) AndAlso keyData = Keys.Tab Then
            dgdShiwakeJisho.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(0, SheetColumn.Settei, 0)
            dgdShiwakeJisho.Focus()
        ElseIf Me.ActiveControl.Name.Equals(Me.btnBaseAffirmation.Name) AndAlso keyData = (Keys.Shift Or Keys.Tab) Then
            ' Shift+Tab on the button goes back to the setting cell of the last grid row.
            dgdShiwakeJisho.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(dgdShiwakeJisho.MaxMRows - 1, SheetColumn.Settei, 0)
            dgdShiwakeJisho.Focus()
        ElseIf Me.ActiveControl.Name.Equals(Me.btnBaseAffirmation.Name) AndAlso keyData = (Keys.Shift Or Keys.Enter) Then
            ' Shift+Enter on the button moves focus back to the control before the grid.
            MyBase.SelectNextControl(dgdShiwakeJisho, False, True, True, True)
        Else
            ' Every other key, or any key while another control is active, gets the base handling
            ' and its result.
            Return MyBase.ProcessDialogKey(keyData)
        End If

        ' Reached only from the three cases above, reporting the key as handled so the base class
        ' does not move focus again.
        Return True

    End Function

    ''' <summary>
    ''' データ取得
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetData()
        ' One gateway call returns rows of both entry styles; they are split locally instead of
        ' fetched per style.
        Dim bl As New ZaiMsShiwakeJishoListBusinessLogicGW()
        Dim result As ZaiMsShiwakeJishoListResultData = bl.GetData(UserContext)

        For style As Integer = EntryStyleTannitsu To EntryStyleFurikae
            ' Each style's rows are filtered by EntryStyleKbn, sorted by JishoCode and imported
            ' into that style's table; style 0 goes to TannitsuJisho and style 1 to FurikaeJisho.
            For Each rowJisho As System.Data.DataRow In CType(result.ZaiShiwakeJisho.M_ZaiShiwakeJisho.Select(String.Format("EntryStyleKbn = {0}", style), SortExpression), ZaiShiwakeJishoData.M_ZaiShiwakeJishoRow())
                ShiwakeJisho(style).M_ZaiShiwakeJisho.ImportRow(rowJisho)
            Next
        Next
    End Sub

    ''' <summary>
    ''' 仕訳辞書一覧更新処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub WriteDB()
        ' With nothing queued no gateway call is made, so closing or opening a form after no
        ' deletions costs nothing.
        If 0 < deleteTannitsuJishoID.Count Then
            Dim resultDataDB As New ZaiMsShiwakeJishoListResultData
            ' The ArrayList is turned into an Integer array because the result data takes a typed
            ' array.
            resultDataDB.DeleteTannitsuJishoID = CType((deleteTannitsuJishoID.ToArray(GetType(Integer))), Integer())
            Dim bl As New ZaiMsShiwakeJishoListBusinessLogicGW()
            ' If SetData throws, the code below is skipped and the queue keeps its IDs, so the
            ' next WriteDB call sends them again.
            bl.SetData(UserContext, resultDataDB)
            ' A successful write marks the list holder modified when one exists, and then the
            ' queue is emptied so the same IDs are not sent twice.
            If Not myDataHolder Is Nothing Then
                myDataHolder.IsModified = True
            End If
            'ここまでやっており正常終了した場合はリストをクリアする必要あり
            deleteTannitsuJishoID.Clear()
        End If
    End Sub

    ''' <summary>
    ''' 画面初期化
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 【資材】JIS X 0213:2004対応 20090810
    ''' </history>
    Private Sub InitForm()
        ' In picker mode the affirmation button is relabelled and given a smaller font to fit the
        ' two-line text.
        If Me.TransitionKbn Then
            Me.btnBaseAffirmation.Text = ButtonAffirmationText
            Me.btnBaseAffirmation.Font = New Font("MS UI Gothic", 8, FontStyle.Regular, GraphicsUnit.Point, 128)
        End If
        ' Function keys are set before the sheet and list so that F6 to F8 start disabled until
        ' the grid gets focus.
        InitFunctionKey()
        InitSheet()
        SetJishoList()
    End Sub

    ''' <summary>
    ''' ファンクションキーの初期化
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitFunctionKey()
        ' F6 to F8 start disabled; the grid Enter handler turns them on.
        SetEnabledFunction(False)
        If Me.TransitionKbn Then
            '遷移元が「仕訳辞書メニュー」以外の時
            Me.uclBaseFunction.F9KeyText = String.Empty
            Me.uclBaseFunction.F9Enabled = False
            Me.uclBaseFunction.F10KeyText = String.Empty
            Me.uclBaseFunction.F10Enabled = False
        End If
        ' SF12 is hidden and disabled when the caller does not allow closing all forms.
        If Not Me.IsAllClose Then
            '全終了使用不可のとき
            Me.uclBaseFunction.SF12KeyText = String.Empty
            Me.uclBaseFunction.SF12Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' ファンクションキー有効化/無効化(行追加・行挿入・行削除)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetEnabledFunction(ByVal isEnabled As Boolean)
        ' Enabling is ignored in picker mode, while disabling always goes through, so row editing
        ' keys can never turn on there.
        If isEnabled AndAlso Me.TransitionKbn = True Then
            Exit Sub
        End If
        If isEnabled Then
            Me.uclBaseFunction.F6KeyText = "行追加"
            Me.uclBaseFunction.F7KeyText = "行挿入"
            Me.uclBaseFunction.F8KeyText = "行削除"
        Else
            Me.uclBaseFunction.F6KeyText = String.Empty
            Me.uclBaseFunction.F7KeyText = String.Empty
            Me.uclBaseFunction.F8KeyText = String.Empty
        End If
        Me.uclBaseFunction.F6Enabled = isEnabled
        Me.uclBaseFunction.F7Enabled = isEnabled
        Me.uclBaseFunction.F8Enabled = isEnabled
    End Sub

    ''' <summary>
    ''' シート初期化
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitSheet()
        If Me.TransitionKbn Then
            '「勘定科目明細設定」ボタンを押せなくする
            Dim clonedTemplate As GrapeCity.Win.ElTabelle.Template = CType(Me.dgdShiwakeJisho.Template.Clone(), GrapeCity.Win.ElTabelle.Template)
            clonedTemplate.Cells(SheetColumn.Settei, 0).Enabled = False
            Dim stream As New System.IO.MemoryStream()
            GrapeCity.Win.ElTabelle.TemplateFileProcessor.Save(stream, clonedTemplate)
            dgdShiwakeJisho.LoadTemplate(stream)
            ' The freeze view and in-place edit apply only in picker mode.
            dgdShiwakeJisho.ViewMode = GrapeCity.Win.ElTabelle.MViewMode.Freeze
            dgdShiwakeJisho.EditType = GrapeCity.Win.ElTabelle.EditType.InplaceEdit
        End If
        ' The grid's own Tab and Enter movement is turned off because the KeyDown handler and
        ' ProcessDialogKey manage focus.
        dgdShiwakeJisho.Controller.IsMoveOnTab = False
        dgdShiwakeJisho.Controller.IsFocusMoveOnEnter = False
        ' Automatic binding lets the table assigned in SetJishoList fill the rows without copying
        ' cells by hand.
        dgdShiwakeJisho.DataBindingMode = GrapeCity.Win.ElTabelle.DataBindingMode.Auto
    End Sub

    ''' <summary>
    ''' 仕訳辞書一覧配置
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' 【資材】ソート順変更時にA-001-101であることの変更 20091020
    ''' </history>
    Private Sub SetJishoList()
        ' Guards against the style's table not being created yet.
        If ShiwakeJisho(SelectedEntryStyle) Is Nothing Then
            Exit Sub
        End If
        Try
            dgdShiwakeJisho.Redraw = False
            ' The grid is cleared and bound to a sorted copy, so later deletions in the grid do
            ' not touch the working table directly.
            dgdShiwakeJisho.Controller.ClearData()
            Dim dts As New ZaiShiwakeJishoData
            ' An empty filter selects every row, sorted by JishoCode ascending as a string, so for
            ' example A-001-101 sorts before A-002.
            For Each rowJisho As System.Data.DataRow In CType(ShiwakeJisho(SelectedEntryStyle).M_ZaiShiwakeJisho.Select(String.Empty, SortExpression), ZaiShiwakeJishoData.M_ZaiShiwakeJishoRow())
                dts.M_ZaiShiwakeJisho.ImportRow(rowJisho)
            Next
            dgdShiwakeJisho.DataSource = dts.M_ZaiShiwakeJisho
            ' Fewer than 20 rows are padded with blank rows up to 20; for 5 rows the grid shows 20
            ' with 15 blank, while 25 rows stay at 25.
            If ShiwakeJisho(SelectedEntryStyle).M_ZaiShiwakeJisho.Count < DefaultMRows Then
                dgdShiwakeJisho.MaxMRows = DefaultMRows
            End If
            dgdShiwakeJisho.Controller.InitSheet()
            ' Focus always returns to the setting cell of the first row after a rebind.
            dgdShiwakeJisho.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(0, SheetColumn.Settei, 0)
        Finally
            dgdShiwakeJisho.Redraw = True
        End Try
    End Sub

    ''' <summary>
    ''' フォーム指定の仕訳辞書画面起動
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' [科目グループKEY入力前画面表示仕様書]対応 20090410
    ''' </history>
    Private Sub OpenFormShiwakeJishoMeisai()

        '登録更新DB
        WriteDB()

        ' Queued deletions are written before anything else so the detail form or parent sees the
        ' database without those rows.
        Dim mRow As Integer = dgdShiwakeJisho.ActivePosition.MRow
        Dim KaishaKamokuGroupKey As String = dgdShiwakeJisho(mRow, SheetColumn.Code, 0).Text
        'RGv．9013対応
        If Me.TransitionKbn AndAlso String.Empty.Equals(KaishaKamokuGroupKey) Then
            ' In picker mode a blank row has nothing to return, so nothing happens.
            Return
        End If
        ' The ID stays 0 when the code is blank or not found in the table, which sends 0 to the
        ' detail form or parent.
        Dim selectedJishoID As Integer = 0
        Dim Row As ZaiShiwakeJishoData.M_ZaiShiwakeJishoRow = Nothing
        If Not String.Empty.Equals(KaishaKamokuGroupKey) Then
            ' Single quotes are doubled for the DataTable filter, so a code O'A becomes JishoCode
            ' = 'O''A'.
            Row = GetRowShiwakeJisho(String.Format("JishoCode = '{0}'", Replace(KaishaKamokuGroupKey, "'", "''")))
        End If

        If Not Row Is Nothing Then
            selectedJishoID = Row.JishoID
        End If

        'RGv．9013対応
        Dim paramData As ZaiMsShiwakeJishoZaimu2InputHolder
        If Not Me.TransitionKbn Then
            paramData = New ZaiMsShiwakeJishoZaimu2InputHolder()
            paramData.TransitionKbn = False
            paramData.JishoID = selectedJishoID
            paramData.IsAllClose = Me.IsAllClose
            ' The list form is replaced by the input form, which gets the shared base holder
            ' carrying the chosen ID and the all-close flag.
            m_ShiwakeInputBaseDataHolder.DataHolder = paramData
            FormController.Instance.OpenReplace("frmZaiMsShiwakeJishoZaimu2Input", Me, m_ShiwakeInputBaseDataHolder)
        Else
            ' In picker mode the parent must be a frmZaiMsShiwakeJishoZaimu2Input; it receives the
            ' ID and this form closes.
            Dim callerForm As frmZaiMsShiwakeJishoZaimu2Input = CType(FormController.Instance.FindParentForm(Me), frmZaiMsShiwakeJishoZaimu2Input)
            callerForm.JishoID = selectedJishoID
            MyBase.Close()
        End If
    End Sub

    ''' <summary>
    ''' 仕訳辞書一覧削除処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DeleteLine(ByVal deleteKbn As Boolean)
        ' The row to delete is resolved from the code text of the active grid row, not from the
        ' grid's bound data.
        Dim mRow As Integer = dgdShiwakeJisho.ActivePosition.MRow
        Dim KaishaKamokuGroupKey As String = dgdShiwakeJisho(mRow, SheetColumn.Code, 0).Text
        Dim Row As ZaiShiwakeJishoData.M_ZaiShiwakeJishoRow = Nothing
        If Not String.Empty.Equals(KaishaKamokuGroupKey) Then
            ' Quotes in the code are doubled the same way as when opening the detail form.
            Row = GetRowShiwakeJisho(String.Format("JishoCode = '{0}'", Replace(KaishaKamokuGroupKey, "'", "''")))
        End If
        If Not Row Is Nothing Then
            ' Only a user deletion queues the ID for WriteDB; a call after the detail form
            ' reported a delete just drops the local row.
            If deleteKbn Then
                deleteTannitsuJishoID.Add(Row.JishoID)
            End If
            ' The row leaves the working table; a blank row with no match skips this and only the
            ' grid line goes.
            ShiwakeJisho(SelectedEntryStyle).M_ZaiShiwakeJisho.RemoveM_ZaiShiwakeJishoRow(Row)
        End If
        Try
            dgdShiwakeJisho.Redraw = False
            'データバインドで対応ができないため関与。
            'データバインドモードAutoをdataGridViewでやっているように
            '素の行削除を行わせて、かつ、データソースを参照する
            'ソースにはホルダー側にテーブルがあるので追加しなくてもよい
            dgdShiwakeJisho.Controller.DeleteLine(mRow)
            ' After a delete the grid is topped back up to 20 rows; with 20 rows, deleting row 19
            ' leaves 19, a blank line is added and focus stays on row 19.
            If dgdShiwakeJisho.MaxMRows < DefaultMRows Then
                dgdShiwakeJisho.Controller.AddLine()
            End If
            ' When no row is left at the old index, focus moves to the new last row; with 25 rows,
            ' deleting row 24 leaves 24 and focus goes to row 23.
            If dgdShiwakeJisho.MaxMRows <= mRow Then
                dgdShiwakeJisho.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(dgdShiwakeJisho.MaxMRows - 1, SheetColumn.Settei, 0)
            Else
                dgdShiwakeJisho.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(mRow, SheetColumn.Settei, 0)
            End If
        Finally
            dgdShiwakeJisho.Redraw = True
        End Try
    End Sub

    ''' <summary>
    ''' 仕訳辞書一覧リストFind処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Function GetRowShiwakeJisho(ByVal filter As String) As ZaiShiwakeJishoData.M_ZaiShiwakeJishoRow
        ' Searches the selected style's working table with the given filter.
        Dim rows As ZaiShiwakeJishoData.M_ZaiShiwakeJishoRow() = CType(ShiwakeJisho(SelectedEntryStyle).M_ZaiShiwakeJisho.Select(filter), ZaiShiwakeJishoData.M_ZaiShiwakeJishoRow())
        ' Returns the first match or Nothing when no row matches; with duplicate codes only the
        ' first row is used.
        If 0 < rows.Length Then
            Return rows(0)
        End If
        Return Nothing
    End Function
#End Region

End Class
