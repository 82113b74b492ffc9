' Shows sixteen month labels (Button1–Button16, spread over MonthPanel, Button13 and
' NextMonthPanel) plus a 月次/月次決算/年次 combo, and lets the user select a range of months by clicking,
' by pressing and dragging, through the combo or through a period dialog. Four ButtonState
' structures, indexed 0–15, hold the per-slot state: display status (m_DecisionState), selection
' (m_SelectState), text (m_ButtonText) and other-user lock (m_LockState). The Load handler fills
' them from month-expansion data through SetSelectState. User gestures then edit the selection
' structures, and DrawNowStateButton repaints borders and colors from them and passes the
' resulting term division to a frmZaiFwShiwakeInputBase parent. Before a new selection is kept,
' SelectChanging is raised with a snapshot taken before the gesture, and a cancelling handler
' makes the control restore that snapshot. ButtonState is a structure, so assigning it copies
' every field; that copy is what keeps the snapshots separate from later edits.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway

''' <summary>
''' Each label's TabIndex must equal its 0-based slot (Button1 is 0, Button16 is 15). Drawing and
''' drag code index the state structures by TabIndex, while the ButtonNN properties index them by
''' field name.
''' </summary>
Public Class ZaiFwGetsujiSelector
#Region "定数"
    '選択状態を表す定数
    Protected Const Getuji As Integer = 0
    ''' <summary>
    ''' Values 0, 1 and 2 are the ComboItem values of the 月次, 月次決算 and 年次 entries. The handlers
    ''' switch on the item Value, and CmbSelectIndex and saveSelectedIndex hold the same numbers.
    ''' </summary>
    Protected Const GetujiKessan As Integer = 1
    Protected Const Nenji As Integer = 2
    ''' <summary>
    ''' Suffix that the ButtonNNValue properties strip from the label text. SetSelectState appends
    ''' the same suffix when it builds the text, so month 4 becomes "4月".
    ''' </summary>
    Private Const TsukiUnit As String = "月"
    ''' <summary>
    ''' Tsuki value of the settlement row. SetSelectState leaves the designer text on a slot whose
    ''' row has this Tsuki, and Button13Value returns this number directly instead of parsing text.
    ''' </summary>
    Private Const KessanTsuki As Integer = 13
#End Region

#Region "フィールド"
    'タイマー処理をするためのフィールド
    Protected tempBtnX As Integer = 0
    ''' <summary>
    ''' tempBtnX and tempBtnY hold the screen cursor position captured when a drag starts.
    ''' SetButtonState(JalnorexLabel, …) compares the live cursor X against tempBtnX on every timer
    ''' tick, so the position must be recorded before Timer1 is enabled.
    ''' </summary>
    Protected tempBtnY As Integer = 0
    ''' <summary>
    ''' Mode the control was last put in (0, 1 or 2). The combo handler compares it with the new
    ''' item value before overwriting it, which is how a switch away from 年次 (2) is detected and the
    ''' labels are cleared.
    ''' </summary>
    Protected CmbSelectIndex As Integer = 0
    ''' <summary>
    ''' Name of the panel being dragged over; Timer1_Elapsed re-evaluates only that panel. Mouse
    ''' down sets it and mouse up resets it to empty, so a tick that arrives late matches no Case.
    ''' </summary>
    Protected ClickPanel As String = ""

    '各月の表示ステータス用のフィールド
    Protected m_DecisionState As ButtonState

    '各月の選択ステータス用のフィールド
    Protected m_SelectState As ButtonState

    '各月のテキスト用のフィールド
    Protected m_ButtonText As ButtonState

    '他ユーザー使用中選択ステータス用フィールド
    Protected m_LockState As ButtonState

    '表示ステータスの状態毎の色を表すフィールド
    Protected NoInputOnColor As Color = Color.Orange
    ''' <summary>
    ''' Each status has an On (selected) and an Off (unselected) back color. SetBtnColor picks
    ''' between them, and the public *SelectedColor and *NoSelectedColor properties expose them to
    ''' the designer.
    ''' </summary>
    Protected NoInputOffColor As Color = Color.LightYellow
    Protected InputOnColor As Color = Color.Orange
    Protected InputOffColor As Color = Color.Gold
    Protected ShiwakeDecisionOnColor As Color = Color.SlateBlue
    Protected ShiwakeDecisionOffColor As Color = Color.Thistle
    Protected InvalidityOnColor As Color = Color.Gray
    Protected InvalidityOffColor As Color = Color.LightGray
    Protected InvalidityBlankOffColor As Color = Color.LightGray
    ''' <summary>
    ''' Back color for a selected NoInput or Input slot that another user holds or that m_LockState
    ''' marks; it replaces the On color in that case. Selected ChangeUnFix slots use it as well.
    ''' </summary>
    Protected UsedOtherUserOnColor As Color = Color.Gray
    ''' <summary>
    ''' Fore color applied to HiKassei slots, built from a Win32 color value through
    ''' ColorTranslator. Every other status gets KasseiForeColor.
    ''' </summary>
    Protected HikasseiForeColor As Color = ColorTranslator.FromWin32(-2147483631)
    Protected KasseiForeColor As Color = Color.Black

    ''' <summary>
    ''' Backing value for ComboDraw. The visibility of the label and combo is applied in the
    ''' property setter, not read from this field.
    ''' </summary>
    Private m_CmbDrawFlg As Boolean = True

    ''' <summary>
    ''' Expansion rows loaded by SetSelectState or RefrashShiwakeKakuteiTsuki.
    ''' GetTsukisuExpansionDataRow searches it, so it stays Nothing until one of those has run or a
    ''' host assigns it.
    ''' </summary>
    Private m_TsukisuExpansionData As ZaiFwTsukisuExpansionData
    ''' <summary>
    ''' Seventeen elements (0–16). Holds each month's underlying status as ConvertTsukiState and
    ''' SetDecisionStateToSelectButton computed it, indexed by the row's Tsukisu − 1. SetBtnColor
    ''' reads it to color a HiKassei slot as if the slot had its underlying status.
    ''' </summary>
    Private m_TsukiState(16) As TsukiState
    ''' <summary>
    ''' 1-based position of the last month with input, recomputed by SetSelectState. SetBtnColor
    ''' turns an unselected ChangeUnFix slot at or before this position into Input; 15 is only the
    ''' value held before Load runs.
    ''' </summary>
    Private m_LastInputTsuki As Integer = 15
    ''' <summary>
    ''' First Tsukisu that ConvertTsukiState classified as Input or NoInput; −1 means none has been
    ''' seen yet. It is written only while it is −1, so later conversions leave it in place.
    ''' </summary>
    Private m_InputStartTsukisu As Integer = -1
    ''' <summary>
    ''' Combo index as last committed. It is the "before" index passed with SelectChanging and also
    ''' guards against re-entry: ControlSelectedIndexChanged returns at once when the combo already
    ''' equals it. Code that writes this field first and then sets the combo therefore avoids a
    ''' second round of events.
    ''' </summary>
    Private saveSelectedIndex As Integer = -1
    ''' <summary>
    ''' Copy of m_SelectState taken before a gesture (mouse down, combo change, period dialog) and
    ''' restored when a SelectChanging handler cancels. Because ButtonState is a structure, the
    ''' assignment copies the fields, so later edits to m_SelectState do not reach the copy.
    ''' </summary>
    Private saveSelectState As ButtonState
    ''' <summary>
    ''' Lock-state counterpart of saveSelectState; every cancel path restores both together.
    ''' </summary>
    Private saveLockState As ButtonState
    ''' <summary>
    ''' While this is False, ControlSelectedIndexChanged skips its first, cancellable SelectChanging
    ''' and the clearing done on a switch from 年次 to 月次. ControlMouseUp sets it False around a combo
    ''' change it makes itself, so the next-month range the user just chose is kept.
    ''' </summary>
    Private raiseSelectChanging As Boolean = True
    ''' <summary>
    ''' True while the combo handler or ComboSelectItem rebuilds the selection.
    ''' SetButtonState(JalnorexLabel, …) then skips cursor hit-testing, so wherever the mouse
    ''' happens to be does not add labels.
    ''' </summary>
    Private isComboSelectItemChanging As Boolean = False

    ''' <summary>
    ''' Cache behind the ShiwakeInputBaseDataHolder property. While it is Nothing, no month is
    ''' reported as in use by another user through the holder.
    ''' </summary>
    Private m_ShiwakeInputBaseDataHolder As ZaiFwShiwakeInputBaseDataHolder

    '過年度で編集不可の場合に使用する
    Private isPastNoEdit As Boolean = False

#End Region

#Region "イベント定義（SelectChanging、MouseDown、MouseUp、SelectedIndexChanged）"
    ''' <summary>
    ''' 月選択範囲が変更された時に発生するイベント。
    ''' </summary>
    ''' <param name="sender">イベントの発生源を表すオブジェクト。</param>
    ''' <param name="getujiKbn">
    ''' 発生源で選択されていた月の選択Index。<br/>
    ''' <c>0:月次</c> <c>1:月次決算</c> <c>2:年次</c>
    ''' </param>
    ''' <param name="buttonState">
    ''' 選択範囲変更前の各月評価選択区分を格納する構造体。<br/>
    ''' 起動時は全てのプロパティでFalseが格納されている。
    ''' </param>
    ''' <param name="e">イベントデータ。</param>
    Public Event SelectChanging(ByVal sender As Object, ByVal getujiKbn As Integer, ByVal buttonState As ButtonState, ByVal e As CancelEventArgs)

    ''' <summary>
    ''' 月選択コントロールをクリックした時に発生するイベント。
    ''' </summary>
    '''<remarks>
    '''月選択コントロールをクリックした時、他の月選択関連イベントより先に発生する。<br/>
    '''ただし、コントロールクリック時、選択範囲が変更される場合には、SelectChangingイベントより後に発生する。
    '''</remarks>
    Public Event MouseDown As EventHandler

    ''' <summary>
    ''' 月選択コントロールをクリックした後に発生するイベント。
    ''' </summary>
    ''' <remarks>
    '''月選択コントロールをクリックした後、他の月選択関連イベントより後に発生する。<br/>
    '''ただし、コントロールクリック時、選択範囲が変更される場合には、SelectChangingイベントより
    '''後に発生する。
    ''' </remarks>
    Public Event MouseUp As EventHandler

    ''' <summary>
    ''' 月選択コントロールのコンボボックス選択が変更された時に発生するイベント。
    ''' </summary>
    '''<remarks>
    '''コンボボックス選択が変更された時、他の月選択関連イベントより先に発生する。<br/>
    '''但し、選択変更により選択範囲が変更される場合には、SelectChangingイベントより後に発生する。
    '''</remarks>
    Public Event SelectedIndexChanged As EventHandler

#End Region

    ''' <summary>
    ''' The constructor captures the designer texts and paints once. The state structures are still
    ''' unset at this point, so every label draws with a raised border; real month data arrives only
    ''' in the Load handler.
    ''' </summary>
    Public Sub New()
        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' Must run before any drawing. DrawNowStateButton copies m_ButtonText back into each
        ' label's Text, so drawing without this step would replace the designer texts.
        InitButtonText()
        DrawNowStateButton()
    End Sub

#Region "コントロールイベント"

    ''' <summary>
    ''' コントロールのLoadイベント。<br/>
    ''' 選択初期値を設定。
    ''' </summary>
    ''' <param name="sender">Loadイベントを生じさせたオブジェクト</param>
    ''' <param name="e">イベントに関連付けられている EventArgs オブジェクト</param>
    Private Sub GetsujiSelector_Load(
        ByVal sender As Object,
        ByVal e As System.EventArgs) _
        Handles MyBase.Load

        ' In the designer nothing is loaded; only the constructor's drawing applies.
        If Me.DesignMode() Then
            Return
        End If

        'm_SelectStateの初期化
        For i As Integer = 0 To 15
            ' Only unset (Nothing) slots get defaults, so selections a host assigned through the
            ' properties before Load survive. A lock value is defaulted only together with an
            ' unset selection.
            If m_SelectState.GetButtonState(i) Is Nothing Then
                m_SelectState.SetButtonState(False, i)
                m_LockState.SetButtonState(False, i)
            End If
        Next

        'm_DecisionStateの初期化
        For i As Integer = 0 To 15
            ' Unset display statuses default to NoInput. SetSelectState then overwrites every slot
            ' that has a matching expansion row.
            If m_DecisionState.GetButtonState(i) Is Nothing Then
                m_DecisionState.SetButtonState(TsukiState.NoInput, i)
            End If
        Next

        ' Loads month data, selects the last input month and repaints. It needs the defaults above
        ' because it counts and reads the selection flags.
        SetSelectState()

        '選択コンボボックスの初期状態を保持しておく
        saveSelectedIndex = Me.CmbGetujiNenjiSelect.SelectedIndex
    End Sub

    ''' <summary>
    ''' コントロールのMouseDownイベント<br/>
    ''' 月選択ボタンが左クリックされた際の処理<br/>
    ''' 月ボタンをマウスでクリックすると繰り返し長押しのタイマー処理を開始する
    ''' </summary>
    ''' <param name="sender">マウスイベントを生じさせたオブジェクト</param>
    ''' <param name="e">イベントに関連付けられているMouseEventArgs オブジェクト</param>
    Protected Sub ControlMouseDown(
            ByVal sender As Object,
            ByVal e As System.Windows.Forms.MouseEventArgs) _
            Handles Button1.MouseDown, Button2.MouseDown, Button3.MouseDown, Button4.MouseDown,
                    Button5.MouseDown, Button6.MouseDown, Button7.MouseDown, Button8.MouseDown,
                    Button9.MouseDown, Button10.MouseDown, Button11.MouseDown, Button12.MouseDown,
                    Button13.MouseDown, Button14.MouseDown, Button15.MouseDown, Button16.MouseDown

        ' Only the left button starts selection work; presses with other buttons raise no events
        ' from this control.
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            ' Snapshot taken before the panel handlers change anything; ControlMouseUp restores it
            ' if SelectChanging is cancelled.
            Me.saveSelectState = Me.m_SelectState
            Me.saveLockState = Me.m_LockState
            ' The panel is identified by comparing the parent's Name. A label whose parent is
            ' neither panel gets no selection handling but still raises MouseDown.
            If CType(sender, JalnorexLabel).Parent.Name.Equals(Me.MonthPanel.Name) Then
                MonthLabelMouseDown(sender, e)
            ElseIf CType(sender, JalnorexLabel).Parent.Name.Equals(Me.NextMonthPanel.Name) Then
                NextMonthLabelMouseDown(sender, e)
            End If

            ' Raised after the panel handler has run, so listeners may already see the pressed
            ' label selected.
            RaiseEvent MouseDown(Me, e)
        End If
    End Sub

    ''' <summary>
    ''' コントロールのMouseUpイベント<br/>
    ''' 月選択ボタンでマウスの左ボタンを離した際の処理<br/>
    ''' 月選択ボタンにコンボボックスの内容が反映される<br/>
    ''' 月選択ボックスをクリックしたときにコンボボックスを『年次』に切り替える<br/>
    ''' それに伴い選択Indexが変わった場合、SelectChangeイベントが発生し、<br/>
    ''' キャンセルされるときはボタンを選択前の状態に戻す　
    ''' </summary>
    ''' <param name="sender">マウスイベントを生じさせたオブジェクト</param>
    ''' <param name="e">イベントに関連付けられているMouseEventArgs オブジェクト</param>
    Protected Sub ControlMouseUp(
        ByVal sender As Object,
        ByVal e As System.Windows.Forms.MouseEventArgs) _
        Handles Button1.MouseUp, Button2.MouseUp, Button3.MouseUp, Button4.MouseUp,
                Button5.MouseUp, Button6.MouseUp, Button7.MouseUp, Button8.MouseUp,
                Button9.MouseUp, Button10.MouseUp, Button11.MouseUp, Button12.MouseUp,
                Button13.MouseUp, Button14.MouseUp, Button15.MouseUp, Button16.MouseUp

        ' The panel handlers run first and stop the drag timer; only then is the final selection
        ' offered to SelectChanging.
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            If CType(sender, JalnorexLabel).Parent.Name.Equals(Me.MonthPanel.Name) Then
                MonthLabelMouseUp(sender, e)
            ElseIf CType(sender, JalnorexLabel).Parent.Name.Equals(Me.NextMonthPanel.Name) Then
                NextMonthLabelMouseUp(sender, e)
            End If

            ' Decides whether this release is offered as a range change. That is always the case
            ' in 月次 and 月次決算, but in 年次 only for Button14–Button16, because month-label presses in
            ' 年次 start no drag.
            Dim raiseFlg As Boolean = False
            If Me.CmbGetujiNenjiSelect.SelectedIndex <> 2 Then
                raiseFlg = True
            Else
                If Me.CmbGetujiNenjiSelect.SelectedIndex = 2 Then
                    If CType(sender, JalnorexLabel).Name = "Button14" OrElse
                        CType(sender, JalnorexLabel).Name = "Button15" OrElse
                        CType(sender, JalnorexLabel).Name = "Button16" Then
                        raiseFlg = True
                    End If
                End If
            End If

            If raiseFlg Then
                ' Updates the parent's term division from the new selection before SelectChanging
                ' is raised, so a handler that reads the parent form sees the pending state.
                SetFwBaseKiKbn()

                ' 選択範囲が変更される場合はイベントを発生させてキャンセルの確認
                Dim eventArgs As New CancelEventArgs()
                ' Passes the index and selection from before the gesture; the new selection is
                ' already in m_SelectState for handlers that compare the two.
                RaiseEvent SelectChanging(Me, saveSelectedIndex, saveSelectState, eventArgs)

                ' Cancel rolls both structures back to the mouse-down snapshot and returns early,
                ' so MouseUp is not raised and no combo switch happens.
                If eventArgs.Cancel Then
                    ' キャンセルが指定されていればボタンを非選択状態の表示にして選択Indexを戻す
                    m_SelectState = Me.saveSelectState
                    m_LockState = Me.saveLockState
                    DrawNowStateButton()

                    Return
                End If
            End If

            ' Choosing a next-term label while in 年次 drops the control back to 月次.
            ' raiseSelectChanging is lowered so the index handler this triggers neither asks first
            ' nor clears the labels just chosen; it still raises its second SelectChanging and
            ' SelectedIndexChanged.
            If CType(sender, JalnorexLabel).Parent.Name.Equals(NextMonthPanel.Name) Then
                If Me.CmbSelectIndex.Equals(2) Then
                    Me.raiseSelectChanging = False
                    Me.CmbGetujiNenjiSelect.SelectedIndex = 0
                    Me.raiseSelectChanging = True
                End If
            End If

            ' Raised last, after any combo switch, so listeners see the final mode and range.
            RaiseEvent MouseUp(Me, e)
        End If
    End Sub

    ''' <summary>
    ''' コントロールのSelectedIndexChangedイベント<br/>
    ''' コンボボックスの内容が変わった時の処理
    ''' 繰り返し長押しのタイマー処理を止める<br/>
    ''' コンボボックス切り替えに伴い選択Indexが変わった場合、
    ''' SelectChangeイベントが発生しキャンセルされるとコンボボックスを選択前の状態に戻す
    ''' </summary>
    ''' <param name="sender">イベントが発生したオブジェクト</param>
    ''' <param name="e">イベントに関連付けられているEventArgsオブジェクト</param>
    Protected Sub ControlSelectedIndexChanged(
    ByVal sender As Object,
    ByVal e As System.EventArgs) _
    Handles CmbGetujiNenjiSelect.SelectedIndexChanged

        ' An unchanged index means nothing to do. This check also ends the re-entrant call that
        ' happens when the cancel branch below puts the old index back.
        If Me.CmbGetujiNenjiSelect.SelectedIndex = Me.saveSelectedIndex Then
            Return
        End If

        ' First check: lets a handler veto the mode switch itself, passing the old index and the
        ' selection as it still stands.
        If Me.raiseSelectChanging Then
            SetFwBaseKiKbn()

            Dim eventArgs As New CancelEventArgs()
            RaiseEvent SelectChanging(Me, saveSelectedIndex, m_SelectState, eventArgs)

            If eventArgs.Cancel Then
                ' Restoring the combo re-enters this handler, which returns at the top because the
                ' index now equals saveSelectedIndex.
                Me.CmbGetujiNenjiSelect.SelectedIndex = Me.saveSelectedIndex

                Return
            End If
        End If

        ' Commit point. From here the new index is the reference value, and the selection as it
        ' was before the mode's changes is kept for the second check below.
        Me.saveSelectedIndex = Me.CmbGetujiNenjiSelect.SelectedIndex
        Me.saveSelectState = Me.m_SelectState
        Me.saveLockState = Me.m_LockState

        ' Set so the SetButtonState calls in the branches apply the mode rules without cursor
        ' hit-testing.
        Me.isComboSelectItemChanging = True
        ' Switches on the item's Value rather than SelectedIndex; the values follow the 0/1/2
        ' scheme of the constants. In every branch, CmbSelectIndex still holds the previous mode
        ' until it is overwritten at the end.
        Select Case NullReplace.NInt(CType(Me.CmbGetujiNenjiSelect.SelectedItem, GrapeCity.Win.Input.ComboItem).Value)
            Case 0
                ' A switch from 年次 to 月次 clears all labels (RaisedFlg True), unless ControlMouseUp
                ' is driving the change; in that case its next-term selection is kept.
                If Me.CmbSelectIndex = 2 AndAlso Me.raiseSelectChanging Then
                    SetButtonState(Me.MonthPanel, True)
                    SetButtonState(Me.Button13, True)
                    SetButtonState(Me.NextMonthPanel, True)
                End If
                Me.CmbSelectIndex = 0
            Case 1
                ' A switch from 年次 to 月次決算 clears the labels no matter who made the change.
                If Me.CmbSelectIndex = 2 Then
                    SetButtonState(Me.MonthPanel, True)
                    SetButtonState(Me.Button13, True)
                    SetButtonState(Me.NextMonthPanel, True)
                End If
                Me.CmbSelectIndex = 1
            Case 2
                Dim s As TsukiState               '各月の表示ステータス用変数
                ' Selects every MonthPanel slot whose status is selectable, using each control's
                ' position in MonthPanel.Controls as the slot index. Example: if slot 0 is
                ' KikanStartEnd and slots 1–11 are Input, slots 1–11 become selected and slot 0
                ' keeps its previous flag.
                For i As Integer = 0 To Me.MonthPanel.Controls.Count - 1
                    s = CType(m_DecisionState.GetButtonState(i), TsukiState)

                    'コンボボックスで年次を選択した場合、月選択ボタン1～12を選択状態に切り替える
                    If s <> TsukiState.KikanStartEnd AndAlso
                       s <> TsukiState.UnderInputStart AndAlso
                       s <> TsukiState.HiKassei Then

                        Me.m_SelectState.SetButtonState(True, i)                'それ以外のときは選択する
                        m_LockState.SetButtonState(GetOtherUserLock(i + 1), i)
                    End If
                Next

                ' RaisedFlg is False here. With 年次 selected, SetButtonState draws MonthPanel
                ' labels sunken without touching their flags, so the loop above alone decides the
                ' selection; Button13 and the next-term labels go through with RaisedFlg True.
                Me.SetButtonState(Me.MonthPanel, False)
                Me.SetButtonState(Me.Button13, True)                            'コンボボックスで年次が選択された場合、決算が選択されたら期間開始・終了を選択状態に切り替える
                Me.SetButtonState(Me.NextMonthPanel, True)
                Me.CmbSelectIndex = 2
        End Select

        ' Second check: offers the range this mode produced, together with the pre-switch
        ' snapshot. Cancelling restores the old range but leaves the combo on the new mode.
        Dim eventArgs2 As New CancelEventArgs()
        RaiseEvent SelectChanging(Me, saveSelectedIndex, saveSelectState, eventArgs2)

        If eventArgs2.Cancel Then
            Me.m_SelectState = Me.saveSelectState
            Me.m_LockState = Me.saveLockState
            Me.DrawNowStateButton()
        End If


        ' Stops the drag timer in case the combo changed while a button was held.
        Me.Timer1.AutoReset = False
        Me.Timer1.Enabled = False
        ' Recomputed after the branches because they may have moved the selection between the
        ' current term and the next term.
        SetFwBaseKiKbn()
        RaiseEvent SelectedIndexChanged(Me, e)
        Me.isComboSelectItemChanging = False
    End Sub

    ''' <summary>
    ''' タイマーオブジェクトイベント<br/>
    ''' 繰り返し長押しのタイマー処理<br/>
    ''' 月ラベルにマウスが押されつづけている時、タイマーで作っておいたイベントを実行し続ける　
    ''' </summary>
    ''' <param name="sender">このイベントを生じさせたオブジェクト</param>
    ''' <param name="e">イベントに関連付けられている ElapsedEventArgs オブジェクト</param>
    Protected Sub Timer1_Elapsed(
        ByVal sender As Object,
        ByVal e As System.Timers.ElapsedEventArgs) _
        Handles Timer1.Elapsed
        ' Each tick re-runs hit-testing with RaisedFlg False for the panel named in ClickPanel, so
        ' while the button is held labels are only ever added; clearing happened once on mouse
        ' down. The Button13 case re-tests that single label.
        Select Case ClickPanel
            Case MonthPanel.Name
                SetButtonState(MonthPanel, False)
            Case NextMonthPanel.Name
                SetButtonState(NextMonthPanel, False)
            Case Button13.Name
                SetButtonState(Button13, False)
        End Select

    End Sub

    ''' <summary>
    ''' 期間指定ボタン押下時の処理
    ''' </summary>
    ''' <param name="sender">イベントを発生させたコントロール</param>
    ''' <param name="e">イベントに関連付けられているイベントオブジェクト</param>
    Private Sub btnKikan_Click(
    ByVal sender As System.Object,
    ByVal e As System.EventArgs) _
    Handles btnKikan.Click
        ' Any exception from the dialog or the selection update is shown to the user instead of
        ' propagating out of the click handler.
        Try

            '期間選択処理
            KikanSelect()

        Catch ex As Exception
            'メッセージ表示
            UIUtil.ShowErrorMessage("期間指定ボタン押下時の処理で例外が発生しました。",
                                    ex,
                                    MessageBoxButtons.OK,
                                    MessageBoxIcon.Hand,
                                    False)
        End Try
    End Sub
#End Region

#Region "プロパティ"

    ''' <summary>
    ''' ボタン1の表示ステータスを取得。または設定する。
    ''' </summary>
    ''' <value>月選択範囲の表示ステータスを表す列挙値。設定した値によってボタンの色が変わる。</value>
    ''' <returns>
    ''' 月選択範囲の表示ステータスを表す列挙値。<br/>
    ''' <c>NoInput:未入力</c> <c>Input:入力済</c> <c>Fix:仕訳入力済</c><br/>
    ''' <c>KikanStartEnd:期間開始・終了</c> <c>UnderInputStart:入力開始前（伝票種類洗替以外）</c><br/>
    ''' <c>HiKassei:非稼働月</c>
    ''' </returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Browsable(False),
    Category("Jalnorex"),
    Description("ボタン1の表示ステータスを取得。または設定する。"),
    DefaultValue(TsukiState.NoInput)>
    Public Property Button01DecisionState() As TsukiState
        Get
            ' The getter reports Input or NoInput as the UsedOtherUser variant when month 1 is
            ' locked; an unset slot converts to 0, which is NoInput. The Button02–Button16
            ' properties repeat this pattern with months 2–16.
            Return GetOtherUserStatus(CType(Me.m_DecisionState.m_Button1, TsukiState), 1)
        End Get
        Set(ByVal value As TsukiState)
            ' The setter first maps UsedOtherUser values back to Input or NoInput, so a value read
            ' from the getter can be written back unchanged. It then rejects ChangeUnFix values
            ' and numbers outside the enum with ArgumentException. It does not repaint, so call
            ' DrawNowStateButton afterwards.
            value = SetTsukiStateConvert(value)
            If CheckPropertyDecisionState(value) = False Then
                Throw New ArgumentException("表示ステータスは『NoInput』、『Input』、『ShiwakeDecision』、『Invalidity』、『InvalidityBlank』のどれかを設定してください。")
            End If
            Me.m_DecisionState.m_Button1 = value
        End Set
    End Property

    ''' <summary>
    ''' ボタン2の表示ステータスを取得。または設定する。
    ''' </summary>
    ''' <value>月選択範囲の表示ステータスを表す列挙値。設定した値によってボタンの色が変わる。</value>
    ''' <returns>
    ''' 月選択範囲の表示ステータスを表す列挙値。<br/>
    ''' <c>NoInput:未入力</c> <c>Input:入力済</c> <c>Fix:仕訳入力済</c><br/>
    ''' <c>KikanStartEnd:期間開始・終了</c> <c>UnderInputStart:入力開始前（伝票種類洗替以外）</c><br/>
    ''' <c>HiKassei:非稼働月</c>
    ''' </returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Browsable(False),
    Category("Jalnorex"),
    Description("ボタン2の表示ステータスを取得。または設定する。"),
    DefaultValue(TsukiState.NoInput)>
    Public Property Button02DecisionState() As TsukiState
        Get
            Return GetOtherUserStatus(CType(Me.m_DecisionState.m_Button2, TsukiState), 2)
        End Get
        Set(ByVal value As TsukiState)
            value = SetTsukiStateConvert(value)
            If CheckPropertyDecisionState(value) = False Then
                Throw New ArgumentException("表示ステータスは『NoInput』、『Input』、『ShiwakeDecision』、『Invalidity』、『InvalidityBlank』のどれかを設定してください。")
            End If
            Me.m_DecisionState.m_Button2 = value
        End Set
    End Property

    ''' <summary>
    ''' ボタン3の表示ステータスを取得。または設定する。
    ''' </summary>
    ''' <value>月選択範囲の表示ステータスを表す列挙値。設定した値によってボタンの色が変わる。</value>
    ''' <returns>
    ''' 月選択範囲の表示ステータスを表す列挙値。<br/>
    ''' <c>NoInput:未入力</c> <c>Input:入力済</c> <c>Fix:仕訳入力済</c><br/>
    ''' <c>KikanStartEnd:期間開始・終了</c> <c>UnderInputStart:入力開始前（伝票種類洗替以外）</c><br/>
    ''' <c>HiKassei:非稼働月</c>
    ''' </returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Browsable(False),
    Category("Jalnorex"),
    Description("ボタン3の表示ステータスを取得。または設定する。"),
    DefaultValue(TsukiState.NoInput)>
    Public Property Button03DecisionState() As TsukiState
        Get
            Return GetOtherUserStatus(CType(Me.m_DecisionState.m_Button3, TsukiState), 3)
        End Get
        Set(ByVal value As TsukiState)
            value = SetTsukiStateConvert(value)
            If CheckPropertyDecisionState(value) = False Then
                Throw New ArgumentException("表示ステータスは『NoInput』、『Input』、『ShiwakeDecision』、『Invalidity』、『InvalidityBlank』のどれかを設定してください。")
            End If
            Me.m_DecisionState.m_Button3 = value
        End Set
    End Property

    ''' <summary>
    ''' ボタン4の表示ステータスを取得。または設定する。
    ''' </summary>
    ''' <value>月選択範囲の表示ステータスを表す列挙値。設定した値によってボタンの色が変わる。</value>
    ''' <returns>
    ''' 月選択範囲の表示ステータスを表す列挙値。<br/>
    ''' <c>NoInput:未入力</c> <c>Input:入力済</c> <c>Fix:仕訳入力済</c><br/>
    ''' <c>KikanStartEnd:期間開始・終了</c> <c>UnderInputStart:入力開始前（伝票種類洗替以外）</c><br/>
    ''' <c>HiKassei:非稼働月</c>
    ''' </returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Browsable(False),
    Category("Jalnorex"),
    Description("ボタン4の表示ステータスを取得。または設定する。"),
    DefaultValue(TsukiState.NoInput)>
    Public Property Button04DecisionState() As TsukiState
        Get
            Return GetOtherUserStatus(CType(Me.m_DecisionState.m_Button4, TsukiState), 4)
        End Get
        Set(ByVal value As TsukiState)
            value = SetTsukiStateConvert(value)
            If CheckPropertyDecisionState(value) = False Then
                Throw New ArgumentException("表示ステータスは『NoInput』、『Input』、『ShiwakeDecision』、『Invalidity』、『InvalidityBlank』のどれかを設定してください。")
            End If
            Me.m_DecisionState.m_Button4 = value
        End Set
    End Property

    ''' <summary>
    ''' ボタン5の表示ステータスを取得。または設定する。
    ''' </summary>
    ''' <value>月選択範囲の表示ステータスを表す列挙値。設定した値によってボタンの色が変わる。</value>
    ''' <returns>
    ''' 月選択範囲の表示ステータスを表す列挙値。<br/>
    ''' <c>NoInput:未入力</c> <c>Input:入力済</c> <c>Fix:仕訳入力済</c><br/>
    ''' <c>KikanStartEnd:期間開始・終了</c> <c>UnderInputStart:入力開始前（伝票種類洗替以外）</c><br/>
    ''' <c>HiKassei:非稼働月</c>
    ''' </returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Browsable(False),
    Category("Jalnorex"),
    Description("ボタン5の表示ステータスを取得。または設定する。"),
    DefaultValue(TsukiState.NoInput)>
    Public Property Button05DecisionState() As TsukiState
        Get
            Return GetOtherUserStatus(CType(Me.m_DecisionState.m_Button5, TsukiState), 5)
        End Get
        Set(ByVal value As TsukiState)
            value = SetTsukiStateConvert(value)
            If CheckPropertyDecisionState(value) = False Then
                Throw New ArgumentException("表示ステータスは『NoInput』、『Input』、『ShiwakeDecision』、『Invalidity』、『InvalidityBlank』のどれかを設定してください。")
            End If
            Me.m_DecisionState.m_Button5 = value
        End Set
    End Property

    ''' <summary>
    ''' ボタン6の表示ステータスを取得。または設定する。
    ''' </summary>
    ''' <value>月選択範囲の表示ステータスを表す列挙値。設定した値によってボタンの色が変わる。</value>
    ''' <returns>
    ''' 月選択範囲の表示ステータスを表す列挙値。<br/>
    ''' <c>NoInput:未入力</c> <c>Input:入力済</c> <c>Fix:仕訳入力済</c><br/>
    ''' <c>KikanStartEnd:期間開始・終了</c> <c>UnderInputStart:入力開始前（伝票種類洗替以外）</c><br/>
    ''' <c>HiKassei:非稼働月</c>
    ''' </returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Browsable(False),
    Category("Jalnorex"),
    Description("ボタン6の表示ステータスを取得。または設定する。"),
    DefaultValue(TsukiState.NoInput)>
    Public Property Button06DecisionState() As TsukiState
        Get
            Return GetOtherUserStatus(CType(Me.m_DecisionState.m_Button6, TsukiState), 6)
        End Get
        Set(ByVal value As TsukiState)
            value = SetTsukiStateConvert(value)
            If CheckPropertyDecisionState(value) = False Then
                Throw New ArgumentException("表示ステータスは『NoInput』、『Input』、『ShiwakeDecision』、『Invalidity』、『InvalidityBlank』のどれかを設定してください。")
            End If
            Me.m_DecisionState.m_Button6 = value
        End Set
    End Property

    ''' <summary>
    ''' ボタン7の表示ステータスを取得。または設定する。
    ''' </summary>
    ''' <value>月選択範囲の表示ステータスを表す列挙値。設定した値によってボタンの色が変わる。</value>
    ''' <returns>
    ''' 月選択範囲の表示ステータスを表す列挙値。<br/>
    ''' <c>NoInput:未入力</c> <c>Input:入力済</c> <c>Fix:仕訳入力済</c><br/>
    ''' <c>KikanStartEnd:期間開始・終了</c> <c>UnderInputStart:入力開始前（伝票種類洗替以外）</c><br/>
    ''' <c>HiKassei:非稼働月</c>
    ''' </returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Browsable(False),
    Category("Jalnorex"),
    Description("ボタン7の表示ステータスを取得。または設定する。"),
    DefaultValue(TsukiState.NoInput)>
    Public Property Button07DecisionState() As TsukiState
        Get
            Return GetOtherUserStatus(CType(Me.m_DecisionState.m_Button7, TsukiState), 7)
        End Get
        Set(ByVal value As TsukiState)
            value = SetTsukiStateConvert(value)
            If CheckPropertyDecisionState(value) = False Then
                Throw New ArgumentException("表示ステータスは『NoInput』、『Input』、『ShiwakeDecision』、『Invalidity』、『InvalidityBlank』のどれかを設定してください。")
            End If
            Me.m_DecisionState.m_Button7 = value
        End Set
    End Property

    ''' <summary>
    ''' ボタン8の表示ステータスを取得。または設定する。
    ''' </summary>
    ''' <value>月選択範囲の表示ステータスを表す列挙値。設定した値によってボタンの色が変わる。</value>
    ''' <returns>
    ''' 月選択範囲の表示ステータスを表す列挙値。<br/>
    ''' <c>NoInput:未入力</c> <c>Input:入力済</c> <c>Fix:仕訳入力済</c><br/>
    ''' <c>KikanStartEnd:期間開始・終了</c> <c>UnderInputStart:入力開始前（伝票種類洗替以外）</c><br/>
    ''' <c>HiKassei:非稼働月</c>
    ''' </returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Browsable(False),
    Category("Jalnorex"),
    Description("ボタン8の表示ステータスを取得。または設定する。"),
    DefaultValue(TsukiState.NoInput)>
    Public Property Button08DecisionState() As TsukiState
        Get
            Return GetOtherUserStatus(CType(Me.m_DecisionState.m_Button8, TsukiState), 8)
        End Get
        Set(ByVal value As TsukiState)
            value = SetTsukiStateConvert(value)
            If CheckPropertyDecisionState(value) = False Then
                Throw New ArgumentException("表示ステータスは『NoInput』、『Input』、『ShiwakeDecision』、『Invalidity』、『InvalidityBlank』のどれかを設定してください。")
            End If
            Me.m_DecisionState.m_Button8 = value
        End Set
    End Property

    ''' <summary>
    ''' ボタン9の表示ステータスを取得。または設定する。
    ''' </summary>
    ''' <value>月選択範囲の表示ステータスを表す列挙値。設定した値によってボタンの色が変わる。</value>
    ''' <returns>
    ''' 月選択範囲の表示ステータスを表す列挙値。<br/>
    ''' <c>NoInput:未入力</c> <c>Input:入力済</c> <c>Fix:仕訳入力済</c><br/>
    ''' <c>KikanStartEnd:期間開始・終了</c> <c>UnderInputStart:入力開始前（伝票種類洗替以外）</c><br/>
    ''' <c>HiKassei:非稼働月</c>
    ''' </returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Browsable(False),
    Category("Jalnorex"),
    Description("ボタン9の表示ステータスを取得。または設定する。"),
    DefaultValue(TsukiState.NoInput)>
    Public Property Button09DecisionState() As TsukiState
        Get
            Return GetOtherUserStatus(CType(Me.m_DecisionState.m_Button9, TsukiState), 9)
        End Get
        Set(ByVal value As TsukiState)
            value = SetTsukiStateConvert(value)
            If CheckPropertyDecisionState(value) = False Then
                Throw New ArgumentException("表示ステータスは『NoInput』、『Input』、『ShiwakeDecision』、『Invalidity』、『InvalidityBlank』のどれかを設定してください。")
            End If
            Me.m_DecisionState.m_Button9 = value
        End Set
    End Property

    ''' <summary>
    ''' ボタン10の表示ステータスを取得。または設定する。
    ''' </summary>
    ''' <value>月選択範囲の表示ステータスを表す列挙値。設定した値によってボタンの色が変わる。</value>
    ''' <returns>
    ''' 月選択範囲の表示ステータスを表す列挙値。<br/>
    ''' <c>NoInput:未入力</c> <c>Input:入力済</c> <c>Fix:仕訳入力済</c><br/>
    ''' <c>KikanStartEnd:期間開始・終了</c> <c>UnderInputStart:入力開始前（伝票種類洗替以外）</c><br/>
    ''' <c>HiKassei:非稼働月</c>
    ''' </returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Browsable(False),
    Category("Jalnorex"),
    Description("ボタン10の表示ステータスを取得。または設定する。"),
    DefaultValue(TsukiState.NoInput)>
    Public Property Button10DecisionState() As TsukiState
        Get
            Return GetOtherUserStatus(CType(Me.m_DecisionState.m_Button10, TsukiState), 10)
        End Get
        Set(ByVal value As TsukiState)
            value = SetTsukiStateConvert(value)
            If CheckPropertyDecisionState(value) = False Then
                Throw New ArgumentException("表示ステータスは『NoInput』、『Input』、『ShiwakeDecision』、『Invalidity』、『InvalidityBlank』のどれかを設定してください。")
            End If
            Me.m_DecisionState.m_Button10 = value
        End Set
    End Property

    ''' <summary>
    ''' ボタン11の表示ステータスを取得。または設定する。
    ''' </summary>
    ''' <value>月選択範囲の表示ステータスを表す列挙値。設定した値によってボタンの色が変わる。</value>
    ''' <returns>
    ''' 月選択範囲の表示ステータスを表す列挙値。<br/>
    ''' <c>NoInput:未入力</c> <c>Input:入力済</c> <c>Fix:仕訳入力済</c><br/>
    ''' <c>KikanStartEnd:期間開始・終了</c> <c>UnderInputStart:入力開始前（伝票種類洗替以外）</c><br/>
    ''' <c>HiKassei:非稼働月</c>
    ''' </returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Browsable(False),
    Category("Jalnorex"),
    Description("ボタン11の表示ステータスを取得。または設定する。"),
    DefaultValue(TsukiState.NoInput)>
    Public Property Button11DecisionState() As TsukiState
        Get
            Return GetOtherUserStatus(CType(Me.m_DecisionState.m_Button11, TsukiState), 11)
        End Get
        Set(ByVal value As TsukiState)
            value = SetTsukiStateConvert(value)
            If CheckPropertyDecisionState(value) = False Then
                Throw New ArgumentException("表示ステータスは『NoInput』、『Input』、『ShiwakeDecision』、『Invalidity』、『InvalidityBlank』のどれかを設定してください。")
            End If
            Me.m_DecisionState.m_Button11 = value
        End Set
    End Property

    ''' <summary>
    ''' ボタン12の表示ステータスを取得。または設定する。
    ''' </summary>
    ''' <value>月選択範囲の表示ステータスを表す列挙値。設定した値によってボタンの色が変わる。</value>
    ''' <returns>
    ''' 月選択範囲の表示ステータスを表す列挙値。<br/>
    ''' <c>NoInput:未入力</c> <c>Input:入力済</c> <c>Fix:仕訳入力済</c><br/>
    ''' <c>KikanStartEnd:期間開始・終了</c> <c>UnderInputStart:入力開始前（伝票種類洗替以外）</c><br/>
    ''' <c>HiKassei:非稼働月</c>
    ''' </returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Browsable(False),
    Category("Jalnorex"),
    Description("ボタン12の表示ステータスを取得。または設定する。"),
    DefaultValue(TsukiState.NoInput)>
    Public Property Button12DecisionState() As TsukiState
        Get
            Return GetOtherUserStatus(CType(Me.m_DecisionState.m_Button12, TsukiState), 12)
        End Get
        Set(ByVal value As TsukiState)
            value = SetTsukiStateConvert(value)
            If CheckPropertyDecisionState(value) = False Then
                Throw New ArgumentException("表示ステータスは『NoInput』、『Input』、『ShiwakeDecision』、『Invalidity』、『InvalidityBlank』のどれかを設定してください。")
            End If
            Me.m_DecisionState.m_Button12 = value
        End Set
    End Property

    ''' <summary>
    ''' ボタン13の表示ステータスを取得。または設定する。
    ''' </summary>
    ''' <value>月選択範囲の表示ステータスを表す列挙値。設定した値によってボタンの色が変わる。</value>
    ''' <returns>
    ''' 月選択範囲の表示ステータスを表す列挙値。<br/>
    ''' <c>NoInput:未入力</c> <c>Input:入力済</c> <c>Fix:仕訳入力済</c><br/>
    ''' <c>KikanStartEnd:期間開始・終了</c> <c>UnderInputStart:入力開始前（伝票種類洗替以外）</c><br/>
    ''' <c>HiKassei:非稼働月</c>
    ''' </returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Browsable(False),
    Category("Jalnorex"),
    Description("ボタン13の表示ステータスを取得。または設定する。"),
    DefaultValue(TsukiState.NoInput)>
    Public Property Button13DecisionState() As TsukiState
        Get
            Return GetOtherUserStatus(CType(Me.m_DecisionState.m_Button13, TsukiState), 13)
        End Get
        Set(ByVal value As TsukiState)
            value = SetTsukiStateConvert(value)
            If CheckPropertyDecisionState(value) = False Then
                Throw New ArgumentException("表示ステータスは『NoInput』、『Input』、『ShiwakeDecision』、『Invalidity』、『InvalidityBlank』のどれかを設定してください。")
            End If
            Me.m_DecisionState.m_Button13 = value
        End Set
    End Property

    ''' <summary>
    ''' ボタン14の表示ステータスを取得。または設定する。
    ''' </summary>
    ''' <value>月選択範囲の表示ステータスを表す列挙値。設定した値によってボタンの色が変わる。</value>
    ''' <returns>
    ''' 月選択範囲の表示ステータスを表す列挙値。<br/>
    ''' <c>NoInput:未入力</c> <c>Input:入力済</c> <c>Fix:仕訳入力済</c><br/>
    ''' <c>KikanStartEnd:期間開始・終了</c> <c>UnderInputStart:入力開始前（伝票種類洗替以外）</c><br/>
    ''' <c>HiKassei:非稼働月</c>
    ''' </returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Browsable(False),
    Category("Jalnorex"),
    Description("ボタン14の表示ステータスを取得。または設定する。"),
    DefaultValue(TsukiState.NoInput)>
    Public Property Button14DecisionState() As TsukiState
        Get
            Return GetOtherUserStatus(CType(Me.m_DecisionState.m_Button14, TsukiState), 14)
        End Get
        Set(ByVal value As TsukiState)
            value = SetTsukiStateConvert(value)
            If CheckPropertyDecisionState(value) = False Then
                Throw New ArgumentException("表示ステータスは『NoInput』、『Input』、『ShiwakeDecision』、『Invalidity』、『InvalidityBlank』のどれかを設定してください。")
            End If
            Me.m_DecisionState.m_Button14 = value
        End Set
    End Property

    ''' <summary>
    ''' ボタン15の表示ステータスを取得。または設定する。
    ''' </summary>
    ''' <value>月選択範囲の表示ステータスを表す列挙値。設定した値によってボタンの色が変わる。</value>
    ''' <returns>
    ''' 月選択範囲の表示ステータスを表す列挙値。<br/>
    ''' <c>NoInput:未入力</c> <c>Input:入力済</c> <c>Fix:仕訳入力済</c><br/>
    ''' <c>KikanStartEnd:期間開始・終了</c> <c>UnderInputStart:入力開始前（伝票種類洗替以外）</c><br/>
    ''' <c>HiKassei:非稼働月</c>
    ''' </returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Browsable(False),
    Category("Jalnorex"),
    Description("ボタン15の表示ステータスを取得。または設定する。"),
    DefaultValue(TsukiState.NoInput)>
    Public Property Button15DecisionState() As TsukiState
        Get
            Return GetOtherUserStatus(CType(Me.m_DecisionState.m_Button15, TsukiState), 15)
        End Get
        Set(ByVal value As TsukiState)
            value = SetTsukiStateConvert(value)
            If CheckPropertyDecisionState(value) = False Then
                Throw New ArgumentException("表示ステータスは『NoInput』、『Input』、『ShiwakeDecision』、『Invalidity』、『InvalidityBlank』のどれかを設定してください。")
            End If
            Me.m_DecisionState.m_Button15 = value
        End Set
    End Property

    ''' <summary>
    ''' ボタン16の表示ステータスを取得。または設定する。
    ''' </summary>
    ''' <value>月選択範囲の表示ステータスを表す列挙値。設定した値によってボタンの色が変わる。</value>
    ''' <returns>
    ''' 月選択範囲の表示ステータスを表す列挙値。<br/>
    ''' <c>NoInput:未入力</c> <c>Input:入力済</c> <c>Fix:仕訳入力済</c><br/>
    ''' <c>KikanStartEnd:期間開始・終了</c> <c>UnderInputStart:入力開始前（伝票種類洗替以外）</c><br/>
    ''' <c>HiKassei:非稼働月</c>
    ''' </returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Browsable(False),
    Category("Jalnorex"),
    Description("ボタン16の表示ステータスを取得。または設定する。"),
    DefaultValue(TsukiState.NoInput)>
    Public Property Button16DecisionState() As TsukiState
        Get
            Return GetOtherUserStatus(CType(Me.m_DecisionState.m_Button16, TsukiState), 16)
        End Get
        Set(ByVal value As TsukiState)
            value = SetTsukiStateConvert(value)
            If CheckPropertyDecisionState(value) = False Then
                Throw New ArgumentException("表示ステータスは『NoInput』、『Input』、『ShiwakeDecision』、『Invalidity』、『InvalidityBlank』のどれかを設定してください。")
            End If
            Me.m_DecisionState.m_Button16 = value
        End Set
    End Property


    ''' <summary>
    ''' ボタン1の選択ステータスを取得。または設定します。
    ''' </summary>
    ''' <value>月選択範囲の選択ステータスを表すBoolean値。</value>
    ''' <returns>月選択範囲の選択ステータスを表すBoolean値</returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Browsable(False),
    Category("Jalnorex"),
    Description("ボタン1の選択ステータスを取得。または設定します。"),
    DefaultValue(False)>
    Public Property Button01SelectState() As Boolean
        Get
            ' Raw selection flag for slot 0; an unset slot reads as False. The setter neither
            ' updates m_LockState nor repaints, and SetFwBaseKiKbn reads these properties to
            ' choose the term division.
            Return Me.m_SelectState.m_Button1
        End Get
        Set(ByVal value As Boolean)
            Me.m_SelectState.m_Button1 = value
        End Set
    End Property

    ''' <summary>
    ''' ボタン2の選択ステータスを取得。または設定します。
    ''' </summary>
    ''' <value>月選択範囲の選択ステータスを表すBoolean値。</value>
    ''' <returns>月選択範囲の選択ステータスを表すBoolean値</returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Browsable(False),
    Category("Jalnorex"),
    Description("ボタン2の選択ステータスを取得。または設定します。"),
    DefaultValue(False)>
    Public Property Button02SelectState() As Boolean
        Get
            Return Me.m_SelectState.m_Button2
        End Get
        Set(ByVal value As Boolean)
            Me.m_SelectState.m_Button2 = value
        End Set
    End Property

    ''' <summary>
    ''' ボタン3の選択ステータスを取得。または設定します。
    ''' </summary>
    ''' <value>月選択範囲の選択ステータスを表すBoolean値。</value>
    ''' <returns>月選択範囲の選択ステータスを表すBoolean値</returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Browsable(False),
    Category("Jalnorex"),
    Description("ボタン3の選択ステータスを取得。または設定します。"),
    DefaultValue(False)>
    Public Property Button03SelectState() As Boolean
        Get
            Return Me.m_SelectState.m_Button3
        End Get
        Set(ByVal value As Boolean)
            Me.m_SelectState.m_Button3 = value
        End Set
    End Property

    ''' <summary>
    ''' ボタン4の選択ステータスを取得。または設定します。
    ''' </summary>
    ''' <value>月選択範囲の選択ステータスを表すBoolean値。</value>
    ''' <returns>月選択範囲の選択ステータスを表すBoolean値</returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Browsable(False),
    Category("Jalnorex"),
    Description("ボタン4の選択ステータスを取得。または設定します。"),
    DefaultValue(False)>
    Public Property Button04SelectState() As Boolean
        Get
            Return Me.m_SelectState.m_Button4
        End Get
        Set(ByVal value As Boolean)
            Me.m_SelectState.m_Button4 = value
        End Set
    End Property

    ''' <summary>
    ''' ボタン5の選択ステータスを取得。または設定します。
    ''' </summary>
    ''' <value>月選択範囲の選択ステータスを表すBoolean値。</value>
    ''' <returns>月選択範囲の選択ステータスを表すBoolean値</returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Browsable(False),
    Category("Jalnorex"),
    Description("ボタン5の選択ステータスを取得。または設定します。"),
    DefaultValue(False)>
    Public Property Button05SelectState() As Boolean
        Get
            Return Me.m_SelectState.m_Button5
        End Get
        Set(ByVal value As Boolean)
            Me.m_SelectState.m_Button5 = value
        End Set
    End Property

    ''' <summary>
    ''' ボタン6の選択ステータスを取得。または設定します。
    ''' </summary>
    ''' <value>月選択範囲の選択ステータスを表すBoolean値。</value>
    ''' <returns>月選択範囲の選択ステータスを表すBoolean値</returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Browsable(False),
    Category("Jalnorex"),
    Description("ボタン6の選択ステータスを取得。または設定します。"),
    DefaultValue(False)>
    Public Property Button06SelectState() As Boolean
        Get
            Return Me.m_SelectState.m_Button6
        End Get
        Set(ByVal value As Boolean)
            Me.m_SelectState.m_Button6 = value
        End Set
    End Property

    ''' <summary>
    ''' ボタン7の選択ステータスを取得。または設定します。
    ''' </summary>
    ''' <value>月選択範囲の選択ステータスを表すBoolean値。</value>
    ''' <returns>月選択範囲の選択ステータスを表すBoolean値</returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Browsable(False),
    Category("Jalnorex"),
    Description("ボタン7の選択ステータスを取得。または設定します。"),
    DefaultValue(False)>
    Public Property Button07SelectState() As Boolean
        Get
            Return Me.m_SelectState.m_Button7
        End Get
        Set(ByVal value As Boolean)
            Me.m_SelectState.m_Button7 = value
        End Set
    End Property

    ''' <summary>
    ''' ボタン8の選択ステータスを取得。または設定します。
    ''' </summary>
    ''' <value>月選択範囲の選択ステータスを表すBoolean値。</value>
    ''' <returns>月選択範囲の選択ステータスを表すBoolean値</returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Browsable(False),
    Category("Jalnorex"),
    Description("ボタン8の選択ステータスを取得。または設定します。"),
    DefaultValue(False)>
    Public Property Button08SelectState() As Boolean
        Get
            Return Me.m_SelectState.m_Button8
        End Get
        Set(ByVal value As Boolean)
            Me.m_SelectState.m_Button8 = value
        End Set
    End Property

    ''' <summary>
    ''' ボタン9の選択ステータスを取得。または設定します。
    ''' </summary>
    ''' <value>月選択範囲の選択ステータスを表すBoolean値。</value>
    ''' <returns>月選択範囲の選択ステータスを表すBoolean値</returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Browsable(False),
    Category("Jalnorex"),
    Description("ボタン9の選択ステータスを取得。または設定します。"),
    DefaultValue(False)>
    Public Property Button09SelectState() As Boolean
        Get
            Return Me.m_SelectState.m_Button9
        End Get
        Set(ByVal value As Boolean)
            Me.m_SelectState.m_Button9 = value
        End Set
    End Property

    ''' <summary>
    ''' ボタン10の選択ステータスを取得。または設定します。
    ''' </summary>
    ''' <value>月選択範囲の選択ステータスを表すBoolean値。</value>
    ''' <returns>月選択範囲の選択ステータスを表すBoolean値</returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Browsable(False),
    Category("Jalnorex"),
    Description("ボタン10の選択ステータスを取得。または設定します。"),
    DefaultValue(False)>
    Public Property Button10SelectState() As Boolean
        Get
            Return Me.m_SelectState.m_Button10
        End Get
        Set(ByVal value As Boolean)
            Me.m_SelectState.m_Button10 = value
        End Set
    End Property

    ''' <summary>
    ''' ボタン11の選択ステータスを取得。または設定します。
    ''' </summary>
    ''' <value>月選択範囲の選択ステータスを表すBoolean値。</value>
    ''' <returns>月選択範囲の選択ステータスを表すBoolean値</returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Browsable(False),
    Category("Jalnorex"),
    Description("ボタン11の選択ステータスを取得。または設定します。"),
    DefaultValue(False)>
    Public Property Button11SelectState() As Boolean
        Get
            Return Me.m_SelectState.m_Button11
        End Get
        Set(ByVal value As Boolean)
            Me.m_SelectState.m_Button11 = value
        End Set
    End Property

    ''' <summary>
    ''' ボタン12の選択ステータスを取得。または設定します。
    ''' </summary>
    ''' <value>月選択範囲の選択ステータスを表すBoolean値。</value>
    ''' <returns>月選択範囲の選択ステータスを表すBoolean値</returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Browsable(False),
    Category("Jalnorex"),
    Description("ボタン12の選択ステータスを取得。または設定します。"),
    DefaultValue(False)>
    Public Property Button12SelectState() As Boolean
        Get
            Return Me.m_SelectState.m_Button12
        End Get
        Set(ByVal value As Boolean)
            Me.m_SelectState.m_Button12 = value
        End Set
    End Property

    ''' <summary>
    ''' ボタン13の選択ステータスを取得。または設定します。
    ''' </summary>
    ''' <value>月選択範囲の選択ステータスを表すBoolean値。</value>
    ''' <returns>月選択範囲の選択ステータスを表すBoolean値</returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Browsable(False),
    Category("Jalnorex"),
    Description("ボタン13の選択ステータスを取得。または設定します。"),
    DefaultValue(False)>
    Public Property Button13SelectState() As Boolean
        Get
            Return Me.m_SelectState.m_Button13
        End Get
        Set(ByVal value As Boolean)
            Me.m_SelectState.m_Button13 = value
        End Set
    End Property

    ''' <summary>
    ''' ボタン14の選択ステータスを取得。または設定します。
    ''' </summary>
    ''' <value>月選択範囲の選択ステータスを表すBoolean値。</value>
    ''' <returns>月選択範囲の選択ステータスを表すBoolean値</returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Browsable(False),
    Category("Jalnorex"),
    Description("ボタン14の選択ステータスを取得。または設定します。"),
    DefaultValue(False)>
    Public Property Button14SelectState() As Boolean
        Get
            Return Me.m_SelectState.m_Button14
        End Get
        Set(ByVal value As Boolean)
            Me.m_SelectState.m_Button14 = value
        End Set
    End Property

    ''' <summary>
    ''' ボタン15の選択ステータスを取得。または設定します。
    ''' </summary>
    ''' <value>月選択範囲の選択ステータスを表すBoolean値。</value>
    ''' <returns>月選択範囲の選択ステータスを表すBoolean値</returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Browsable(False),
    Category("Jalnorex"),
    Description("ボタン15の選択ステータスを取得。または設定します。"),
    DefaultValue(False)>
    Public Property Button15SelectState() As Boolean
        Get
            Return Me.m_SelectState.m_Button15
        End Get
        Set(ByVal value As Boolean)
            Me.m_SelectState.m_Button15 = value
        End Set
    End Property

    ''' <summary>
    ''' ボタン16の選択ステータスを取得。または設定します。
    ''' </summary>
    ''' <value>月選択範囲の選択ステータスを表すBoolean値。</value>
    ''' <returns>月選択範囲の選択ステータスを表すBoolean値</returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Browsable(False),
    Category("Jalnorex"),
    Description("ボタン16の選択ステータスを取得。または設定します。"),
    DefaultValue(False)>
    Public Property Button16SelectState() As Boolean
        Get
            Return Me.m_SelectState.m_Button16
        End Get
        Set(ByVal value As Boolean)
            Me.m_SelectState.m_Button16 = value
        End Set
    End Property

    ''' <summary>
    ''' 選択されているComboのIndex値。<br/>
    ''' <c>0:月次</c> <c>1:月次決算</c><c>2:年次</c>を返す。
    ''' </summary>
    ''' <value></value>
    ''' <returns>選択されているComboのIndex値。<br/>
    ''' <c>0:月次</c> <c>1:月次決算</c><c>2:年次</c>を返す。
    ''' </returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Browsable(False),
    Category("Jalnorex"),
    DefaultValue(0),
    Description("コンボボックスで選択されているIndex。『0:月次』『1:月次決算』『2:年次』")>
    Public ReadOnly Property ComboSelectIndex() As String
        Get
            ' The Integer mode is returned as text through implicit conversion, so 2 comes back as
            ' "2".
            Return Me.CmbSelectIndex
        End Get
    End Property

    ''' <summary>
    ''' Lets the mode be chosen by its text at design time or in code; the converter lists the three
    ''' entries in the property grid.
    ''' </summary>
    <System.ComponentModel.Category("Jalnorex"),
    System.ComponentModel.DefaultValue("月次"),
    System.ComponentModel.TypeConverter(GetType(ComboSelectItemConverter)),
    System.ComponentModel.Description("コンボボックスで選択されている値。")>
    Public Property ComboSelectItem() As String
        Get
            Return Me.CmbGetujiNenjiSelect.Text
        End Get
        Set(ByVal value As String)
            ' Validation comes first, so an unknown text throws before any field changes.
            Dim selectedIndex As Integer = CheckComboSelectItem(value)
            If selectedIndex = -1 Then
                Throw New ArgumentException("ComboSelectIndexは『月次』、『月次決算』、『年次』のどれかを設定してください。")
            End If

            CmbSelectIndex = selectedIndex
            Me.CmbGetujiNenjiSelect.Text = value
            ' saveSelectedIndex is synced from the combo so that later user changes are compared
            ' against this programmatic choice.
            Me.saveSelectedIndex = Me.CmbGetujiNenjiSelect.SelectedIndex
            ' Applies the mode to the labels without cursor hit-testing, then updates the parent
            ' form's term division.
            Me.isComboSelectItemChanging = True
            SetButtonState()
            Me.isComboSelectItemChanging = False
            SetFwBaseKiKbn()
        End Set
    End Property

    ''' <summary>
    ''' 未入力選択時のボタンの色。
    ''' </summary>
    ''' <value></value>
    ''' <returns>未入力選択時のボタンの色を返す</returns>
    ''' <remarks></remarks>
    <Category("Jalnorex"), Description("未入力選択時のボタンの色。")>
    Public Property NoInputSelectedColor() As System.Drawing.Color
        Get
            Return Me.NoInputOnColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            Me.NoInputOnColor = value
        End Set
    End Property

    ''' <summary>
    ''' 未入力未選択時のボタンの色。
    ''' </summary>
    ''' <value></value>
    ''' <returns>未入力未選択時のボタンの色を返す</returns>
    ''' <remarks></remarks>
    <Category("Jalnorex"), Description("未入力未選択時のボタンの色。")>
    Public Property NoInputNoSelectedColor() As System.Drawing.Color
        Get
            Return Me.NoInputOffColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            Me.NoInputOffColor = value
        End Set
    End Property

    ''' <summary>
    ''' 入力済み選択時のボタンの色。
    ''' </summary>
    ''' <value></value>
    ''' <returns>入力済み選択時のボタンの色を返す</returns>
    ''' <remarks></remarks>
    <Category("Jalnorex"), Description("入力済み選択時のボタンの色。")>
    Public Property InputSelectedColor() As System.Drawing.Color
        Get
            Return Me.InputOnColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            Me.InputOnColor = value
        End Set
    End Property

    ''' <summary>
    ''' 入力済み未選択時のボタンの色
    ''' </summary>
    ''' <value></value>
    ''' <returns>入力済み未選択時のボタンの色を返す</returns>
    ''' <remarks></remarks>
    <Category("Jalnorex"), Description("入力済み未選択時のボタンの色。")>
    Public Property InputNoSelectedColor() As System.Drawing.Color
        Get
            Return Me.InputOffColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            Me.InputOffColor = value
        End Set
    End Property

    ''' <summary>
    ''' 仕訳入力済み選択時のボタンの色
    ''' </summary>
    ''' <value></value>
    ''' <returns>仕訳入力済み選択時のボタンの色を返す</returns>
    ''' <remarks></remarks>
    <Category("Jalnorex"), Description("仕訳入力済み選択時のボタンの色。")>
    Public Property ShiwakeDecisionSelectedColor() As System.Drawing.Color
        Get
            Return Me.ShiwakeDecisionOnColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            Me.ShiwakeDecisionOnColor = value
        End Set
    End Property

    ''' <summary>
    ''' 仕訳入力済み未選択時のボタンの色
    ''' </summary>
    ''' <value></value>
    ''' <returns>仕訳入力済み未選択時のボタンの色を返す</returns>
    ''' <remarks></remarks>
    <Category("Jalnorex"), Description("仕訳入力済み未選択時のボタンの色。")>
    Public Property ShiwakeDecisionNoSelectedColor() As System.Drawing.Color
        Get
            Return Me.ShiwakeDecisionOffColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            Me.ShiwakeDecisionOffColor = value
        End Set
    End Property

    ''' <summary>
    ''' 確定選択時のボタンの色
    ''' </summary>
    ''' <value></value>
    ''' <returns>仕訳確定選択時のボタンの色を返す</returns>
    ''' <remarks></remarks>
    <Category("Jalnorex"), Description("確定選択時のボタンの色。")>
    Public Property InvaliditySelectedColor() As System.Drawing.Color
        Get
            Return Me.InvalidityOnColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            Me.InvalidityOnColor = value
        End Set
    End Property

    ''' <summary>
    ''' 確定未選択時のボタンの色
    ''' </summary>
    ''' <value></value>
    ''' <returns>仕訳確定未選択時のボタンの色を返す</returns>
    ''' <remarks></remarks>
    <Category("Jalnorex"), Description("確定未選択時のボタンの色。")>
    Public Property InvalidityNoSelectedColor() As System.Drawing.Color
        Get
            Return Me.InvalidityOffColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            Me.InvalidityOffColor = value
        End Set
    End Property


    ''' <summary>
    ''' 期間開始・期間終了のボタンの色
    ''' </summary>
    ''' <value></value>
    ''' <returns>期間開始・期間終了の色を返す</returns>
    ''' <remarks></remarks>
    <Category("Jalnorex"), Description("期間開始・期間終了のボタンの色。")>
    Public Property InvalidityBlankButtonColor() As System.Drawing.Color
        Get
            ' SetBtnColor uses this as the back color of KikanStartEnd slots, which have no
            ' separate selected color.
            Return Me.InvalidityBlankOffColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            Me.InvalidityBlankOffColor = value
        End Set
    End Property

    ''' <summary>
    ''' 期間ボタンの色
    ''' </summary>
    ''' <value></value>
    ''' <returns>期間ボタンの色を返す</returns>
    ''' <remarks></remarks>
    <Category("Jalnorex"), Description("期間ボタンの色。")>
    Public Property KikanButtonColor() As System.Drawing.Color
        Get
            ' Reads and writes KikanLabel directly; there is no backing field.
            Return Me.KikanLabel.BackColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            Me.KikanLabel.BackColor = value
        End Set
    End Property

    ''' <summary>
    ''' 期間ボタンの文字色
    ''' </summary>
    ''' <value></value>
    ''' <returns>期間ボタンの文字色を返す</returns>
    ''' <remarks></remarks>
    <Category("Jalnorex"), Description("期間ボタンの文字色。")>
    Public Property KikanButtonForeColor() As System.Drawing.Color
        Get
            Return Me.KikanLabel.Appearance.ForeColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            Me.KikanLabel.Appearance.ForeColor = value
        End Set
    End Property

    ''' <summary>
    ''' ボタン1の文字カラーの取得。または設定を行う。
    ''' </summary>
    ''' <value></value>
    ''' <returns>ボタン1の文字カラー</returns>
    ''' <remarks></remarks>
    <Category("Jalnorex"), Description("ボタン1の文字カラーの取得。または設定を行う。")>
    Public Property Button01ForeColor() As Color
        Get
            Return Me.Button1.Appearance.ForeColor
        End Get
        Set(ByVal value As Color)
            Me.Button1.Appearance.ForeColor = value
        End Set
    End Property

    ''' <summary>
    ''' ボタン2の文字カラーの取得。または設定を行う。
    ''' </summary>
    ''' <value></value>
    ''' <returns>ボタン2の文字カラー</returns>
    ''' <remarks></remarks>
    <Category("Jalnorex"), Description("ボタン2の文字カラーの取得。または設定を行う。")>
    Public Property Button02ForeColor() As Color
        Get
            Return Me.Button2.Appearance.ForeColor
        End Get
        Set(ByVal value As Color)
            Me.Button2.Appearance.ForeColor = value
        End Set
    End Property

    ''' <summary>
    ''' ボタン3の文字カラーの取得。または設定を行う。
    ''' </summary>
    ''' <value></value>
    ''' <returns>ボタン3の文字カラー</returns>
    ''' <remarks></remarks>
    <Category("Jalnorex"), Description("ボタン3の文字カラーの取得。または設定を行う。")>
    Public Property Button03ForeColor() As Color
        Get
            Return Me.Button3.Appearance.ForeColor
        End Get
        Set(ByVal value As Color)
            Me.Button3.Appearance.ForeColor = value
        End Set
    End Property

    ''' <summary>
    ''' ボタン4の文字カラーの取得。または設定を行う。
    ''' </summary>
    ''' <value></value>
    ''' <returns>ボタン4の文字カラー</returns>
    ''' <remarks></remarks>
    <Category("Jalnorex"), Description("ボタン4の文字カラーの取得。または設定を行う。")>
    Public Property Button04ForeColor() As Color
        Get
            Return Me.Button4.Appearance.ForeColor
        End Get
        Set(ByVal value As Color)
            Me.Button4.Appearance.ForeColor = value
        End Set
    End Property

    ''' <summary>
    ''' ボタン5の文字カラーの取得。または設定を行う。
    ''' </summary>
    ''' <value></value>
    ''' <returns>ボタン5の文字カラー</returns>
    ''' <remarks></remarks>
    <Category("Jalnorex"), Description("ボタン5の文字カラーの取得。または設定を行う。")>
    Public Property Button05ForeColor() As Color
        Get
            Return Me.Button5.Appearance.ForeColor
        End Get
        Set(ByVal value As Color)
            Me.Button5.Appearance.ForeColor = value
        End Set
    End Property

    ''' <summary>
    ''' ボタン6の文字カラーの取得。または設定を行う。
    ''' </summary>
    ''' <value></value>
    ''' <returns>ボタン6の文字カラー</returns>
    ''' <remarks></remarks>
    <Category("Jalnorex"), Description("ボタン6の文字カラーの取得。または設定を行う。")>
    Public Property Button06ForeColor() As Color
        Get
            Return Me.Button6.Appearance.ForeColor
        End Get
        Set(ByVal value As Color)
            Me.Button6.Appearance.ForeColor = value
        End Set
    End Property

    ''' <summary>
    ''' ボタン7の文字カラーの取得。または設定を行う。
    ''' </summary>
    ''' <value></value>
    ''' <returns>ボタン7の文字カラー</returns>
    ''' <remarks></remarks>
    <Category("Jalnorex"), Description("ボタン7の文字カラーの取得。または設定を行う。")>
    Public Property Button07ForeColor() As Color
        Get
            Return Me.Button7.Appearance.ForeColor
        End Get
        Set(ByVal value As Color)
            Me.Button7.Appearance.ForeColor = value
        End Set
    End Property

    ''' <summary>
    ''' ボタン8の文字カラーの取得。または設定を行う。
    ''' </summary>
    ''' <value></value>
    ''' <returns>ボタン8の文字カラー</returns>
    ''' <remarks></remarks>
    <Category("Jalnorex"), Description("ボタン8の文字カラーの取得。または設定を行う。")>
    Public Property Button08ForeColor() As Color
        Get
            Return Me.Button8.Appearance.ForeColor
        End Get
        Set(ByVal value As Color)
            Me.Button8.Appearance.ForeColor = value
        End Set
    End Property

    ''' <summary>
    ''' ボタン9の文字カラーの取得。または設定を行う。
    ''' </summary>
    ''' <value></value>
    ''' <returns>ボタン9の文字カラー</returns>
    ''' <remarks></remarks>
    <Category("Jalnorex"), Description("ボタン9の文字カラーの取得。または設定を行う。")>
    Public Property Button09ForeColor() As Color
        Get
            Return Me.Button9.Appearance.ForeColor
        End Get
        Set(ByVal value As Color)
            Me.Button9.Appearance.ForeColor = value
        End Set
    End Property

    ''' <summary>
    ''' ボタン10の文字カラーの取得。または設定を行う。
    ''' </summary>
    ''' <value></value>
    ''' <returns>ボタン10の文字カラー</returns>
    ''' <remarks></remarks>
    <Category("Jalnorex"), Description("ボタン10の文字カラーの取得。または設定を行う。")>
    Public Property Button10ForeColor() As Color
        Get
            Return Me.Button10.Appearance.ForeColor
        End Get
        Set(ByVal value As Color)
            Me.Button10.Appearance.ForeColor = value
        End Set
    End Property

    ''' <summary>
    ''' ボタン11の文字カラーの取得。または設定を行う。
    ''' </summary>
    ''' <value></value>
    ''' <returns>ボタン11の文字カラー</returns>
    ''' <remarks></remarks>
    <Category("Jalnorex"), Description("ボタン11の文字カラーの取得。または設定を行う。")>
    Public Property Button11ForeColor() As Color
        Get
            Return Me.Button11.Appearance.ForeColor
        End Get
        Set(ByVal value As Color)
            Me.Button11.Appearance.ForeColor = value
        End Set
    End Property

    ''' <summary>
    ''' ボタン12の文字カラーの取得。または設定を行う。
    ''' </summary>
    ''' <value></value>
    ''' <returns>ボタン12の文字カラー</returns>
    ''' <remarks></remarks>
    <Category("Jalnorex"), Description("ボタン12の文字カラーの取得。または設定を行う。")>
    Public Property Button12ForeColor() As Color
        Get
            Return Me.Button12.Appearance.ForeColor
        End Get
        Set(ByVal value As Color)
            Me.Button12.Appearance.ForeColor = value
        End Set
    End Property

    ''' <summary>
    ''' ボタン13の文字カラーの取得。または設定を行う。
    ''' </summary>
    ''' <value></value>
    ''' <returns>ボタン13の文字カラー</returns>
    ''' <remarks></remarks>
    <Category("Jalnorex"), Description("ボタン13の文字カラーの取得。または設定を行う。")>
    Public Property Button13ForeColor() As Color
        Get
            Return Me.Button13.Appearance.ForeColor
        End Get
        Set(ByVal value As Color)
            Me.Button13.Appearance.ForeColor = value
        End Set
    End Property

    ''' <summary>
    ''' ボタン14の文字カラーの取得。または設定を行う。
    ''' </summary>
    ''' <value></value>
    ''' <returns>ボタン14の文字カラー</returns>
    ''' <remarks></remarks>
    <Category("Jalnorex"), Description("ボタン14の文字カラーの取得。または設定を行う。")>
    Public Property Button14ForeColor() As Color
        Get
            Return Me.Button14.Appearance.ForeColor
        End Get
        Set(ByVal value As Color)
            Me.Button14.Appearance.ForeColor = value
        End Set
    End Property

    ''' <summary>
    ''' ボタン15の文字カラーの取得。または設定を行う。
    ''' </summary>
    ''' <value></value>
    ''' <returns>ボタン15の文字カラー</returns>
    ''' <remarks></remarks>
    <Category("Jalnorex"), Description("ボタン15の文字カラーの取得。または設定を行う。")>
    Public Property Button15ForeColor() As Color
        Get
            Return Me.Button15.Appearance.ForeColor
        End Get
        Set(ByVal value As Color)
            Me.Button15.Appearance.ForeColor = value
        End Set
    End Property

    ''' <summary>
    ''' ボタン16の文字カラーの取得。または設定を行う。
    ''' </summary>
    ''' <value></value>
    ''' <returns>ボタン16の文字カラー</returns>
    ''' <remarks></remarks>
    <Category("Jalnorex"), Description("ボタン16の文字カラーの取得。または設定を行う。")>
    Public Property Button16ForeColor() As Color
        Get
            Return Me.Button16.Appearance.ForeColor
        End Get
        Set(ByVal value As Color)
            Me.Button16.Appearance.ForeColor = value
        End Set
    End Property

    ''' <summary>
    ''' ボタン1に表示されるテキストを取得します。
    ''' </summary>
    ''' <value></value>
    ''' <returns>ボタン1に表示されるテキスト</returns>
    ''' <remarks></remarks>
    <Category("Jalnorex"), Description("ボタン1に表示されるテキストを取得します。"), DefaultValue(4)>
    Public ReadOnly Property Button01Value() As Integer
        Get
            ' Returns the month number parsed from the stored text after removing 月, or −1 when
            ' the text is empty. Example: "4月" gives 4. The value comes from m_ButtonText, so a
            ' label that SetBtnColor blanked still reports its month; text that is not a number
            ' after stripping makes the conversion throw InvalidCastException.
            Dim returnValue As Integer = -1
            If Not CType(m_ButtonText.m_Button1, String).Length = 0 Then
                returnValue = CType(CType(Me.m_ButtonText.m_Button1, String).Replace(TsukiUnit, ""), Integer)
            End If
            Return returnValue
        End Get
    End Property

    ''' <summary>
    ''' ボタン2に表示されるテキストを取得します。
    ''' </summary>
    ''' <value></value>
    ''' <returns>ボタン2に表示されるテキスト</returns>
    ''' <remarks></remarks>
    <Category("Jalnorex"), Description("ボタン2に表示されるテキストを取得します。"), DefaultValue(5)>
    Public ReadOnly Property Button02Value() As Integer
        Get
            Dim returnValue As Integer = -1
            If Not CType(m_ButtonText.m_Button2, String).Length = 0 Then
                returnValue = CType(CType(Me.m_ButtonText.m_Button2, String).Replace(TsukiUnit, ""), Integer)
            End If
            Return returnValue
        End Get
    End Property

    ''' <summary>
    ''' ボタン3に表示されるテキストを取得します。
    ''' </summary>
    ''' <value></value>
    ''' <returns>ボタン3に表示されるテキスト</returns>
    ''' <remarks></remarks>
    <Category("Jalnorex"), Description("ボタン3に表示されるテキストを取得します。"), DefaultValue(6)>
    Public ReadOnly Property Button03Value() As Integer
        Get
            Dim returnValue As Integer = -1
            If Not CType(m_ButtonText.m_Button3, String).Length = 0 Then
                returnValue = CType(CType(Me.m_ButtonText.m_Button3, String).Replace(TsukiUnit, ""), Integer)
            End If
            Return returnValue
        End Get
    End Property

    ''' <summary>
    ''' ボタン4に表示されるテキストを取得します。
    ''' </summary>
    ''' <value></value>
    ''' <returns>ボタン4に表示されるテキスト</returns>
    ''' <remarks></remarks>
    <Category("Jalnorex"), Description("ボタン4に表示されるテキストを取得します。"), DefaultValue(7)>
    Public ReadOnly Property Button04Value() As Integer
        Get
            Dim returnValue As Integer = -1
            If Not CType(m_ButtonText.m_Button4, String).Length = 0 Then
                returnValue = CType(CType(Me.m_ButtonText.m_Button4, String).Replace(TsukiUnit, ""), Integer)
            End If
            Return returnValue
        End Get
    End Property

    ''' <summary>
    ''' ボタン5に表示されるテキストを取得します。
    ''' </summary>
    ''' <value></value>
    ''' <returns>ボタン5に表示されるテキスト</returns>
    ''' <remarks></remarks>
    <Category("Jalnorex"), Description("ボタン5に表示されるテキストを取得します。"), DefaultValue(8)>
    Public ReadOnly Property Button05Value() As Integer
        Get
            Dim returnValue As Integer = -1
            If Not CType(m_ButtonText.m_Button5, String).Length = 0 Then
                returnValue = CType(CType(Me.m_ButtonText.m_Button5, String).Replace(TsukiUnit, ""), Integer)
            End If
            Return returnValue
        End Get
    End Property

    ''' <summary>
    ''' ボタン6に表示されるテキストを取得します。
    ''' </summary>
    ''' <value></value>
    ''' <returns>ボタン6に表示されるテキスト</returns>
    ''' <remarks></remarks>
    <Category("Jalnorex"), Description("ボタン6に表示されるテキストを取得します。"), DefaultValue(9)>
    Public ReadOnly Property Button06Value() As Integer
        Get
            Dim returnValue As Integer = -1
            If Not CType(m_ButtonText.m_Button6, String).Length = 0 Then
                returnValue = CType(CType(Me.m_ButtonText.m_Button6, String).Replace(TsukiUnit, ""), Integer)
            End If
            Return returnValue
        End Get
    End Property

    ''' <summary>
    ''' ボタン7に表示されるテキストを取得します。
    ''' </summary>
    ''' <value></value>
    ''' <returns>ボタン7に表示されるテキスト</returns>
    ''' <remarks></remarks>
    <Category("Jalnorex"), Description("ボタン7に表示されるテキストを取得します。"), DefaultValue(10)>
    Public ReadOnly Property Button07Value() As Integer
        Get
            Dim returnValue As Integer = -1
            If Not CType(m_ButtonText.m_Button7, String).Length = 0 Then
                returnValue = CType(CType(Me.m_ButtonText.m_Button7, String).Replace(TsukiUnit, ""), Integer)
            End If
            Return returnValue
        End Get
    End Property

    ''' <summary>
    ''' ボタン8に表示されるテキストを取得します。
    ''' </summary>
    ''' <value></value>
    ''' <returns>ボタン8に表示されるテキスト</returns>
    ''' <remarks></remarks>
    <Category("Jalnorex"), Description("ボタン8に表示されるテキストを取得します。"), DefaultValue(11)>
    Public ReadOnly Property Button08Value() As Integer
        Get
            Dim returnValue As Integer = -1
            If Not CType(m_ButtonText.m_Button8, String).Length = 0 Then
                returnValue = CType(CType(Me.m_ButtonText.m_Button8, String).Replace(TsukiUnit, ""), Integer)
            End If
            Return returnValue
        End Get
    End Property

    ''' <summary>
    ''' ボタン9に表示されるテキストを取得します。
    ''' </summary>
    ''' <value></value>
    ''' <returns>ボタン9に表示されるテキスト</returns>
    ''' <remarks></remarks>
    <Category("Jalnorex"), Description("ボタン9に表示されるテキストを取得します。"), DefaultValue(12)>
    Public ReadOnly Property Button09Value() As Integer
        Get
            Dim returnValue As Integer = -1
            If Not CType(m_ButtonText.m_Button9, String).Length = 0 Then
                returnValue = CType(CType(Me.m_ButtonText.m_Button9, String).Replace(TsukiUnit, ""), Integer)
            End If
            Return returnValue
        End Get
    End Property

    ''' <summary>
    ''' ボタン10に表示されるテキストを取得します。
    ''' </summary>
    ''' <value></value>
    ''' <returns>ボタン10に表示されるテキスト</returns>
    ''' <remarks></remarks>
    <Category("Jalnorex"), Description("ボタン10に表示されるテキストを取得します。"), DefaultValue(1)>
    Public ReadOnly Property Button10Value() As Integer
        Get
            Dim returnValue As Integer = -1
            If Not CType(m_ButtonText.m_Button10, String).Length = 0 Then
                returnValue = CType(CType(Me.m_ButtonText.m_Button10, String).Replace(TsukiUnit, ""), Integer)
            End If
            Return returnValue
        End Get
    End Property

    ''' <summary>
    ''' ボタン11に表示されるテキストを取得します。
    ''' </summary>
    ''' <value></value>
    ''' <returns>ボタン11に表示されるテキスト</returns>
    ''' <remarks></remarks>
    <Category("Jalnorex"), Description("ボタン11に表示されるテキストを取得します。"), DefaultValue(2)>
    Public ReadOnly Property Button11Value() As Integer
        Get
            Dim returnValue As Integer = -1
            If Not CType(m_ButtonText.m_Button11, String).Length = 0 Then
                returnValue = CType(CType(Me.m_ButtonText.m_Button11, String).Replace(TsukiUnit, ""), Integer)
            End If
            Return returnValue
        End Get
    End Property

    ''' <summary>
    ''' ボタン12に表示されるテキストを取得します。
    ''' </summary>
    ''' <value></value>
    ''' <returns>ボタン12に表示されるテキスト</returns>
    ''' <remarks></remarks>
    <Category("Jalnorex"), Description("ボタン12に表示されるテキストを取得します。"), DefaultValue(3)>
    Public ReadOnly Property Button12Value() As Integer
        Get
            Dim returnValue As Integer = -1
            If Not CType(m_ButtonText.m_Button12, String).Length = 0 Then
                returnValue = CType(CType(Me.m_ButtonText.m_Button12, String).Replace(TsukiUnit, ""), Integer)
            End If
            Return returnValue
        End Get
    End Property

    ''' <summary>
    ''' ボタン13に表示されるテキストを取得します。
    ''' </summary>
    ''' <value></value>
    ''' <returns>ボタン13に表示されるテキスト</returns>
    ''' <remarks></remarks>
    <Category("Jalnorex"), Description("ボタン13に表示されるテキストを取得します。"), DefaultValue(13)>
    Public ReadOnly Property Button13Value() As Integer
        Get
            ' Slot 12 is the settlement slot, and its value is the constant 13 whatever its text
            ' says.
            Return KessanTsuki
        End Get
    End Property

    ''' <summary>
    ''' ボタン14に表示されるテキストを取得します。
    ''' </summary>
    ''' <value></value>
    ''' <returns>ボタン14に表示されるテキスト</returns>
    ''' <remarks></remarks>
    <Category("Jalnorex"), Description("ボタン14に表示されるテキストを取得します。"), DefaultValue(4)>
    Public ReadOnly Property Button14Value() As Integer
        Get
            ' Next-term texts also carry the 翌 prefix, which is removed before parsing. Example:
            ' "翌5月" becomes "翌5", then "5", then 5.
            Dim returnValue As Integer = -1
            If Not CType(m_ButtonText.m_Button14, String).Length = 0 Then
                returnValue = CType(
                    CType(
                        CType(Me.m_ButtonText.m_Button14, String).Replace(TsukiUnit, ""),
                        String).Replace("翌", ""),
                        Integer)
            End If
            Return returnValue
        End Get
    End Property

    ''' <summary>
    ''' ボタン15に表示されるテキストを取得します。
    ''' </summary>
    ''' <value></value>
    ''' <returns>ボタン15に表示されるテキスト</returns>
    ''' <remarks></remarks>
    <Category("Jalnorex"), Description("ボタン15に表示されるテキストを取得します。"), DefaultValue(5)>
    Public ReadOnly Property Button15Value() As Integer
        Get
            Dim returnValue As Integer = -1
            If Not CType(m_ButtonText.m_Button15, String).Length = 0 Then
                ' CInt gives the same result as the CType used for Button14.
                returnValue = CInt(
                    CType(
                        CType(Me.m_ButtonText.m_Button15, String).Replace(TsukiUnit, ""),
                        String).Replace("翌", ""))
            End If
            Return returnValue
        End Get
    End Property

    ''' <summary>
    ''' ボタン16に表示されるテキストを取得します。
    ''' </summary>
    ''' <value></value>
    ''' <returns>ボタン16に表示されるテキスト</returns>
    ''' <remarks></remarks>
    <Category("Jalnorex"), Description("ボタン16に表示されるテキストを取得します。"), DefaultValue(6)>
    Public ReadOnly Property Button16Value() As Integer
        Get
            Dim returnValue As Integer = -1
            If Not CType(m_ButtonText.m_Button16, String).Length = 0 Then
                returnValue = CInt(
                    CType(
                        CType(Me.m_ButtonText.m_Button16, String).Replace(TsukiUnit, ""),
                        String).Replace("翌", ""))
            End If
            Return returnValue
        End Get
    End Property

    ''' <summary>
    ''' 期間ボタンに表示されるテキストを取得します。
    ''' </summary>
    ''' <value></value>
    ''' <returns>期間ボタンに表示されるテキスト</returns>
    ''' <remarks></remarks>
    <Category("Jalnorex"), Description("期間ボタンに表示されるテキストを取得します。"), DefaultValue("期間")>
    Public ReadOnly Property KikanButtonValue() As String
        Get
            Return Me.KikanLabel.Text
        End Get
    End Property

    ''' <summary>
    ''' コンボボックスを表示するか取得または設定します。
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Category("Jalnorex"), Description("コンボボックスを表示するか取得または設定します。"), DefaultValue(True)>
    Public Property ComboDraw() As Boolean
        Get
            Return m_CmbDrawFlg
        End Get
        Set(ByVal value As Boolean)
            ' Hides or shows the combo and KikanLabel together; the month labels stay visible
            ' either way.
            m_CmbDrawFlg = value
            Me.KikanLabel.Visible = value
            Me.CmbGetujiNenjiSelect.Visible = value
        End Set
    End Property

    ''' <summary>
    ''' 月数拡張テーブルを取得または設定します。
    ''' </summary>
    ''' <value></value>
    ''' <returns>月数拡張テーブル</returns>
    ''' <remarks></remarks>
    <Browsable(False),
    Category("Jalnorex"),
    Description("月数拡張テーブルを取得または設定します。")>
    Public Property TsukisuExpansionData() As ZaiFwTsukisuExpansionData
        Get
            ' Exposes the same data that GetTsukisuExpansionDataRow searches; assigning it
            ' replaces what Load produced.
            Return m_TsukisuExpansionData
        End Get
        Set(ByVal value As ZaiFwTsukisuExpansionData)
            m_TsukisuExpansionData = value
        End Set
    End Property

    ''' <summary>
    ''' 1-based position of the last month with input; see m_LastInputTsuki.
    ''' </summary>
    Public Property LastInputTsuki() As Integer
        Get
            Return m_LastInputTsuki
        End Get
        Set(ByVal value As Integer)
            m_LastInputTsuki = value
        End Set
    End Property

    ''' <summary>
    ''' First input-capable Tsukisu. Setting it back to −1 lets the next ConvertTsukiState call
    ''' record a new start.
    ''' </summary>
    Public Property InputStartTsukisu() As Integer
        Get
            Return m_InputStartTsukisu
        End Get
        Set(ByVal value As Integer)
            m_InputStartTsukisu = value
        End Set
    End Property
#End Region

#Region "継承を切ってるやつ"
    ''' <summary>
    ''' Setting ForeColor also recolors the combo's text and literals and KikanLabel, while btnKikan
    ''' gets KasseiForeColor instead of the value passed in.
    ''' </summary>
    <System.ComponentModel.DefaultValueAttribute(GetType(System.Drawing.Color), "Black")>
    Public Overrides Property ForeColor() As System.Drawing.Color
        Get
            Return MyBase.ForeColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            MyBase.ForeColor = value
            CmbGetujiNenjiSelect.ForeColor = value
            CmbGetujiNenjiSelect.LiteralColor = value
            KikanLabel.ForeColor = value
            btnKikan.ForeColor = KasseiForeColor
        End Set
    End Property

    ''' <summary>
    ''' Only the combo follows the new back color; the label colors come from SetBtnColor.
    ''' </summary>
    <System.ComponentModel.DefaultValueAttribute(GetType(System.Drawing.Color), "Control")>
    Public Overrides Property BackColor() As System.Drawing.Color
        Get
            Return MyBase.BackColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            MyBase.BackColor = value
            CmbGetujiNenjiSelect.BackColor = value
        End Set
    End Property

    ''' <summary>
    ''' This property and the ones after it forward straight to the combo and keep no state of their
    ''' own.
    ''' </summary>
    <DefaultValue(GetType(Color), "SteelBlue")>
    Public Property SingleBorderColor() As Color
        Get
            Return CmbGetujiNenjiSelect.SingleBorderColor
        End Get
        Set(ByVal value As Color)
            CmbGetujiNenjiSelect.SingleBorderColor = value
        End Set
    End Property

    <DefaultValue(GetType(Color), "Window")>
    Public Property FocusBackColor() As Color
        Get
            Return CmbGetujiNenjiSelect.FocusBackColor
        End Get
        Set(ByVal value As Color)
            CmbGetujiNenjiSelect.FocusBackColor = value
        End Set
    End Property

    <DefaultValue(GetType(Color), "Black")>
    Public Property FocusForeColor() As Color
        Get
            Return CmbGetujiNenjiSelect.FocusForeColor
        End Get
        Set(ByVal value As Color)
            CmbGetujiNenjiSelect.FocusForeColor = value
            CmbGetujiNenjiSelect.FocusLiteralColor = value
        End Set
    End Property

    <DefaultValue(GetType(Color), "Control")>
    Public Property DisabledBackColor() As Color
        Get
            Return CmbGetujiNenjiSelect.DisabledBackColor
        End Get
        Set(ByVal value As Color)
            CmbGetujiNenjiSelect.DisabledBackColor = value
        End Set
    End Property

    <DefaultValue(GetType(Color), "GrayText")>
    Public Property DisabledForeColor() As Color
        Get
            Return CmbGetujiNenjiSelect.DisabledForeColor
        End Get
        Set(ByVal value As Color)
            CmbGetujiNenjiSelect.DisabledForeColor = value
        End Set
    End Property
#End Region

#Region "その他のコントロール関連プロパティ"

    ''' <summary>
    ''' Private and hidden from the designer. Resolution is deferred because ParentForm is Nothing
    ''' until the control sits on a form.
    ''' </summary>
    <Browsable(False)>
    Private Property ShiwakeInputBaseDataHolder As ZaiFwShiwakeInputBaseDataHolder
        Get
            ' Resolved only while nothing is cached and a parent form exists. A holder that is
            ' found is cached for the life of the control; when neither form type matches, the
            ' field stays Nothing and the lookup repeats on every access.
            If m_ShiwakeInputBaseDataHolder Is Nothing AndAlso Me.ParentForm IsNot Nothing Then

                ' IsSubclassOf is False for frmZaiFwShiwakeInputBase itself, so only forms derived
                ' from it supply their holder through this branch.
                If Me.ParentForm.GetType().IsSubclassOf(GetType(frmZaiFwShiwakeInputBase)) Then
                    m_ShiwakeInputBaseDataHolder = CType(Me.ParentForm, frmZaiFwShiwakeInputBase).ShiwakeInputBaseDataHolder

                ElseIf Me.ParentForm.Name = "frmZaiKcBasicCheck" Then
                    ' A form named frmZaiKcBasicCheck supplies its general DataHolder cast to the
                    ' holder type; a DataHolder of another reference type would make the cast
                    ' throw InvalidCastException.
                    m_ShiwakeInputBaseDataHolder = CType(CType(Me.ParentForm, frmZaiFwFormBase).DataHolder, ZaiFwShiwakeInputBaseDataHolder)
                End If
            End If

            ' Returns Nothing when no source matched; every caller in this control checks for
            ' Nothing first.
            Return m_ShiwakeInputBaseDataHolder
        End Get
        Set(ByVal value As ZaiFwShiwakeInputBaseDataHolder)
            m_ShiwakeInputBaseDataHolder = value
        End Set
    End Property
#End Region

#Region "公開メソッド（SetAllDecisionState、SetDecisionStateToSelectButton、SetSelectStateToSelectButton、DrawNowStateButton、GetSelectedCount、SetLockIcon、KikanSelect）"
    ''' <summary>
    ''' すべての月評価の表示ステータスを設定。
    ''' </summary>
    ''' <param name="value">表示ステータスを表す列挙値</param>
    ''' <remarks></remarks>
    Public Sub SetAllDecisionState(ByVal value As TsukiState)

        ' The value is checked inside the loop, but it is the same on every pass, so an invalid
        ' value throws on the first pass and no slot changes. The catch only rethrows.
        ' m_TsukiState is not updated and nothing is repainted.
        Try
            For i As Integer = 0 To 15
                If CheckPropertyDecisionState(value) = True Then

                    'ボタンの表示ステータスの一括設定
                    Me.m_DecisionState.SetButtonState(value, i)
                Else
                    Throw New ArgumentException("表示ステータスは『NoInput』、『Input』、『ShiwakeDecision』、『Invalidity』、『InvalidityBlank』のどれかを設定してください。")
                End If
            Next

        Catch ex As Exception

            Throw
        End Try

    End Sub

    ''' <summary>
    ''' 選択されている月に対して表示ステータス設定を行う。(IAZI70用)
    ''' </summary>
    ''' <param name="value">対象選択列に適用したステータス</param>
    ''' <param name="NoInputChangeFlg">未入力項目をステータス変更の対象とする場合に真 未入力を未入力のまま確定データにする場合に偽</param>
    ''' <remarks></remarks>
    Public Sub SetDecisionStateToSelectButton(ByVal value As TsukiState, ByVal NoInputChangeFlg As Boolean)
        ' Finds the highest selected slot (−1 if none) and applies the status to every slot from 0
        ' up to it, whether selected or not. Example: with slots 2 and 4 selected and
        ' NoInputChangeFlg False, the NoInput slots among 0–4 take the new value. With nothing
        ' selected the loop does not run.
        Dim maxsubTsuki As Integer = -1
        Dim i As Integer

        Try
            If CheckPropertyDecisionState(value) = False Then
                Throw New ArgumentException("表示ステータスは『NoInput』、『Input』、『ShiwakeDecision』、『Invalidity』、『InvalidityBlank』のどれかを設定してください。")
            End If

            '一番大きい月を特定
            If CType(Me.m_SelectState.m_Button16, Boolean) Then
                maxsubTsuki = 15
            ElseIf CType(Me.m_SelectState.m_Button15, Boolean) Then
                maxsubTsuki = 14
            ElseIf CType(Me.m_SelectState.m_Button14, Boolean) Then
                maxsubTsuki = 13
            ElseIf CType(Me.m_SelectState.m_Button13, Boolean) Then
                maxsubTsuki = 12
            ElseIf CType(Me.m_SelectState.m_Button12, Boolean) Then
                maxsubTsuki = 11
            ElseIf CType(Me.m_SelectState.m_Button11, Boolean) Then
                maxsubTsuki = 10
            ElseIf CType(Me.m_SelectState.m_Button10, Boolean) Then
                maxsubTsuki = 9
            ElseIf CType(Me.m_SelectState.m_Button9, Boolean) Then
                maxsubTsuki = 8
            ElseIf CType(Me.m_SelectState.m_Button8, Boolean) Then
                maxsubTsuki = 7
            ElseIf CType(Me.m_SelectState.m_Button7, Boolean) Then
                maxsubTsuki = 6
            ElseIf CType(Me.m_SelectState.m_Button6, Boolean) Then
                maxsubTsuki = 5
            ElseIf CType(Me.m_SelectState.m_Button5, Boolean) Then
                maxsubTsuki = 4
            ElseIf CType(Me.m_SelectState.m_Button4, Boolean) Then
                maxsubTsuki = 3
            ElseIf CType(Me.m_SelectState.m_Button3, Boolean) Then
                maxsubTsuki = 2
            ElseIf CType(Me.m_SelectState.m_Button2, Boolean) Then
                maxsubTsuki = 1
            ElseIf CType(Me.m_SelectState.m_Button1, Boolean) Then
                maxsubTsuki = 0
            End If

            '一番大きい月に応じて
            'ボタンの表示ステータス(「入力済」「仕訳入力済」「未入力」)を設定
            For i = 0 To maxsubTsuki
                ' With the flag True, every slot in range is overwritten, including KikanStartEnd
                ' or Fix ones. m_TsukiState gets the same value, so a HiKassei slot later draws
                ' with it.
                If NoInputChangeFlg Then
                    m_TsukiState(i) = value

                    '変更
                    Me.m_DecisionState.SetButtonState(value, i)

                Else
                    ' With the flag False, only NoInput slots change, so Fix and other statuses
                    ' below the highest selected slot are kept.
                    If CType(Me.m_DecisionState.GetButtonState(i), TsukiState) = TsukiState.NoInput Then
                        m_TsukiState(i) = value

                        '変更
                        Me.m_DecisionState.SetButtonState(value, i)

                    End If
                End If
            Next

        Catch ex As Exception
            Throw
        End Try

    End Sub

    ''' <summary>
    ''' 選択対象を非選択から選択の対象に
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SetSelectStateToSelectButton()
        ' Fills gaps in the selection: every slot from 0 to the highest selected one becomes
        ' selected whatever its status, and its lock is taken from the holder. Example: with slots
        ' 2 and 6 selected, slots 0–6 end up selected. Nothing is repainted here.
        Dim maxsubTsuki As Integer = -1
        Dim i As Integer

        '一番大きい月を特定
        If CType(Me.m_SelectState.m_Button16, Boolean) Then
            maxsubTsuki = 15
        ElseIf CType(Me.m_SelectState.m_Button15, Boolean) Then
            maxsubTsuki = 14
        ElseIf CType(Me.m_SelectState.m_Button14, Boolean) Then
            maxsubTsuki = 13
        ElseIf CType(Me.m_SelectState.m_Button13, Boolean) Then
            maxsubTsuki = 12
        ElseIf CType(Me.m_SelectState.m_Button12, Boolean) Then
            maxsubTsuki = 11
        ElseIf CType(Me.m_SelectState.m_Button11, Boolean) Then
            maxsubTsuki = 10
        ElseIf CType(Me.m_SelectState.m_Button10, Boolean) Then
            maxsubTsuki = 9
        ElseIf CType(Me.m_SelectState.m_Button9, Boolean) Then
            maxsubTsuki = 8
        ElseIf CType(Me.m_SelectState.m_Button8, Boolean) Then
            maxsubTsuki = 7
        ElseIf CType(Me.m_SelectState.m_Button7, Boolean) Then
            maxsubTsuki = 6
        ElseIf CType(Me.m_SelectState.m_Button6, Boolean) Then
            maxsubTsuki = 5
        ElseIf CType(Me.m_SelectState.m_Button5, Boolean) Then
            maxsubTsuki = 4
        ElseIf CType(Me.m_SelectState.m_Button4, Boolean) Then
            maxsubTsuki = 3
        ElseIf CType(Me.m_SelectState.m_Button3, Boolean) Then
            maxsubTsuki = 2
        ElseIf CType(Me.m_SelectState.m_Button2, Boolean) Then
            maxsubTsuki = 1
        ElseIf CType(Me.m_SelectState.m_Button1, Boolean) Then
            maxsubTsuki = 0
        End If

        For i = 0 To maxsubTsuki
            Me.m_SelectState.SetButtonState(True, i)
            ' GetOtherUserLock takes the 1-based month, hence i + 1.
            m_LockState.SetButtonState(GetOtherUserLock(i + 1), i)
        Next
    End Sub

    ''' <summary>
    ''' ボタンの選択、表示ステータスにしたがって、月選択領域を再描画する。
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub DrawNowStateButton()
        ' Paints from state only: text, border (Inset when selected, Raised otherwise) and colors,
        ' for the MonthPanel labels, then Button13, then the NextMonthPanel labels. SetBtnColor
        ' runs after the text is set because it blanks the text of KikanStartEnd and
        ' UnderInputStart slots.
        Dim tempCard As JalnorexLabel
        ' Each control in the panels is cast to JalnorexLabel and indexed by its TabIndex, not by
        ' its position in Controls.
        For i As Integer = 0 To Me.MonthPanel.Controls.Count - 1
            tempCard = CType(Me.MonthPanel.Controls(i), JalnorexLabel)
            tempCard.Text = CType(Me.m_ButtonText.GetButtonState(Me.GetLableIndex(tempCard)), String)
            If CType(Me.m_SelectState.GetButtonState(Me.GetLableIndex(tempCard)), Boolean) = False Then
                tempCard.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
            Else
                tempCard.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Inset
            End If
            ' SetBtnColor may also rewrite a ChangeUnFix status to Input or NoInput, so drawing
            ' can change m_DecisionState.
            Me.SetBtnColor(tempCard, Me.GetLableIndex(tempCard))
        Next

        '決算の色変更
        Me.Button13.Text = CType(Me.m_ButtonText.GetButtonState(Me.GetLableIndex(Me.Button13)), String)
        If CType(Me.m_SelectState.GetButtonState(Me.GetLableIndex(Me.Button13)), Boolean) = False Then
            Me.Button13.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Else
            Me.Button13.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Inset
        End If
        Me.SetBtnColor(Me.Button13, Me.GetLableIndex(Me.Button13))

        For i As Integer = 0 To Me.NextMonthPanel.Controls.Count - 1
            tempCard = CType(Me.NextMonthPanel.Controls(i), JalnorexLabel)
            tempCard.Text = CType(Me.m_ButtonText.GetButtonState(Me.GetLableIndex(tempCard)), String)
            If CType(Me.m_SelectState.GetButtonState(Me.GetLableIndex(tempCard)), Boolean) = False Then
                tempCard.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
            Else
                tempCard.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Inset
            End If
            Me.SetBtnColor(Me.NextMonthPanel.Controls(i), Me.GetLableIndex(Me.NextMonthPanel.Controls(i)))
        Next

        '干渉で期区分デフォルト値やコントロール有効無効が変わるため
        SetFwBaseKiKbn()
    End Sub

    ''' <summary>
    ''' 現在選択されている月入力範囲の個数を取得。
    ''' </summary>
    ''' <returns>選択されている月の個数を表す整数値</returns>
    ''' <remarks></remarks>
    Public Function GetSelectedCount() As Integer
        ' Counts the selected flags over all 16 slots, with unset slots counting as unselected.
        ' MonthLabelMouseDown and NextMonthLabelMouseDown use a count of 1 to decide that a click
        ' turns off the only selection.
        Dim getNum As Integer = 0
        For i As Integer = 0 To 15
            If CType(Me.m_SelectState.GetButtonState(i), Boolean) Then
                getNum += 1
            End If
        Next
        Return getNum
    End Function

    ''' <summary>
    ''' 鍵アイコン表示・非表示
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SetLockIcon()
        ' Does nothing without a parent form and a data holder. Otherwise each of the 16 labels
        ' gets its lock image state and user tooltip from the holder's data for month i + 1.
        If ParentForm IsNot Nothing AndAlso
           ShiwakeInputBaseDataHolder IsNot Nothing Then

            For i As Integer = 0 To 15
                ' Labels are looked up by the name "Button" followed by i + 1: the first 13 in
                ' MonthPanel and the last 3 in NextMonthPanel.
                SetLockIcon(DirectCast(
                    If(i < 13,
                    MonthPanel, NextMonthPanel).Controls("Button" & (i + 1).ToString), JalnorexLabel),
                  ShiwakeInputBaseDataHolder.OtherUserUpdateData(i + 1),
                  ShiwakeInputBaseDataHolder.OtherUserUpdateData.UsedOtherUserID(i + 1))
            Next
        End If
    End Sub

    ''' <summary>
    ''' 期間選択
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub KikanSelect()
        ' Opens the period dialog and replaces the selection with the chosen range. The mode and
        ' selection are saved first because switching the combo below already runs
        ' ControlSelectedIndexChanged with its own SelectChanging events, and a cancel at the end
        ' must undo both the combo change and the new range.
        Dim sel As New ButtonState

        Me.saveSelectedIndex = Me.CmbGetujiNenjiSelect.SelectedIndex
        ' sel is a structure copy, so it still holds the old selection after m_SelectState is
        ' rewritten.
        sel = m_SelectState        '条件キャンセル用に保持しておく
        Me.saveSelectState = sel
        Me.saveLockState = m_LockState
        ' Separate copies are kept because the combo handler overwrites saveSelectedIndex and
        ' saveSelectState when the mode changes.
        Dim kikanSaveIndex As Integer = Me.saveSelectedIndex
        Dim kikanSaveMode As Integer = Me.CmbSelectIndex
        Dim kikanSaveLock As ButtonState = m_LockState

        ' Using disposes the dialog whatever the result; only DialogResult.OK changes anything.
        Using form As New frmZaiFwGetsujiSelectorKikanShitei
            'データを渡して画面起動
            If FormController.Instance.ShowDialog _
                (form, ParentForm, Nothing) = DialogResult.OK Then
                '*************************************************************
                '処理
                Dim intStrTsuki As Integer = form.FromTsukisu + If(form.KiKbn = ZaiFwConst.KiKbn.KianTsu, 13, 0)
                ' Dialog months become 1-based slots, with next-term (KianTsu) months shifted by
                ' 13. Both ends use the same KiKbn. Example: KianTsu with From 1 and To 2 gives
                ' slots 14–15 (Button14 and Button15); any other KiKbn with From 4 and To 6 gives
                ' slots 4–6.
                Dim intEndTsuki As Integer = form.ToTsukisu + If(form.KiKbn = ZaiFwConst.KiKbn.KianTsu, 13, 0)

                ' A non-settlement range forces 月次 and a settlement range forces 月次決算; the combo
                ' is written only when it differs.
                If Not form.isKessanShiwake Then
                    If Me.CmbGetujiNenjiSelect.SelectedIndex <> 0 Then
                        Me.CmbGetujiNenjiSelect.SelectedIndex = 0
                    End If
                ElseIf form.isKessanShiwake AndAlso Me.CmbGetujiNenjiSelect.SelectedIndex <> 1 Then
                    Me.CmbGetujiNenjiSelect.SelectedIndex = 1
                End If

                ' Rewrites all 16 slots: slots inside the range are selected with the holder's
                ' lock, and slots outside are cleared. Slots of any status are selected,
                ' KikanStartEnd included.
                For i As Integer = 1 To 16
                    If intStrTsuki <= i AndAlso i <= intEndTsuki Then
                        m_SelectState.SetButtonState(True, i - 1)
                        m_LockState.SetButtonState(GetOtherUserLock(i), i - 1)
                    Else
                        m_SelectState.SetButtonState(False, i - 1)
                        m_LockState.SetButtonState(False, i - 1)
                    End If
                Next

                Dim eventArgs As New CancelEventArgs()
                ' Handlers receive the mode and selection from before the dialog.
                RaiseEvent SelectChanging(Me, kikanSaveIndex, sel, eventArgs)

                ' Cancel restores the selection, the locks, both snapshot fields, the mode and the
                ' combo, then repaints.
                If eventArgs.Cancel Then
                    Me.m_SelectState = sel
                    Me.m_LockState = kikanSaveLock
                    Me.saveSelectState = sel
                    Me.saveLockState = kikanSaveLock
                    ' saveSelectedIndex is restored before the combo, so the re-entered index
                    ' handler sees no change and returns without raising events.
                    Me.saveSelectedIndex = kikanSaveIndex
                    Me.CmbSelectIndex = kikanSaveMode
                    Me.CmbGetujiNenjiSelect.SelectedIndex = kikanSaveIndex
                    DrawNowStateButton()

                Else
                    ' When accepted, the repaint shows the new range and updates the term
                    ' division.
                    DrawNowStateButton()

                    ' MouseUp is raised with Nothing as its event data, so handlers must not read
                    ' e on this path.
                    RaiseEvent MouseUp(Me, Nothing)
                End If
                '*************************************************************
            End If
        End Using
    End Sub
#End Region

#Region "非公開メソッド（ソフトからの権限設定メソッドなど）"

    ''' <summary>
    ''' 設定しようとしている表示ステータスが、設定可能なステータスであるかを確認する。
    ''' </summary>
    ''' <param name="value">設定したい値</param>
    ''' <returns>設定可能であればTrueを返し、そうでないときはFalseを返す</returns>
    ''' <remarks></remarks>
    Protected Function CheckPropertyDecisionState(ByVal value As TsukiState) As Boolean
        ' Accepts statuses 0–5 (NoInput through HiKassei) and any alias with those values.
        ' ChangeUnFix, UsedOtherUser and numbers outside the enum return False.
        Dim returnValue As Boolean = False
        If value.Equals(TsukiState.KikanStartEnd) OrElse
           value.Equals(TsukiState.UnderInputStart) OrElse
           value.Equals(TsukiState.NoInput) OrElse
           value.Equals(TsukiState.Input) OrElse
           value.Equals(TsukiState.Fix) OrElse
           value.Equals(TsukiState.HiKassei) Then
            returnValue = True
        End If
        Return returnValue
    End Function

    ''' <summary>
    ''' 設定しようとしているComboSelectItemが設定可能な値であるかを確認する。
    ''' </summary>
    ''' <param name="value">設定したい値</param>
    ''' <returns>設定可能であればそのIndexを返し、そうでないときは-1を返す</returns>
    ''' <remarks></remarks>
    Protected Function CheckComboSelectItem(ByVal value As String) As Integer
        ' Maps the combo text to its index, or −1 for any other text.
        Dim returnValue As Integer = -1
        Select Case value
            Case "月次"
                returnValue = 0
            Case "月次決算"
                returnValue = 1
            Case "年次"
                returnValue = 2
        End Select
        Return returnValue
    End Function

    ''' <summary>
    ''' 各ボタンの背景色を設定する
    ''' </summary>
    ''' <param name="valus">ボタン</param>
    ''' <remarks></remarks>
    Protected Sub SetBtnColor(ByVal valus As Object, ByVal index As Integer)
        ' Chooses the back and fore color of one label from its status (m_DecisionState), its
        ' selection and its lock. index is the 0-based slot, and holder lookups use index + 1.
        Dim tsukiNo As Integer = 0
        Dim MonthLabel As JalnorexLabel = DirectCast(valus, JalnorexLabel)

        tsukiNo = index
        ' A slot counts as taken when the holder reports another user for the month or m_LockState
        ' marks it; either one turns a selected NoInput or Input slot gray.
        Dim otherUserFlg As Boolean = False
        Dim lockFlg As Boolean

        '他ユーザ使用中チェック
        If ShiwakeInputBaseDataHolder IsNot Nothing AndAlso
           ShiwakeInputBaseDataHolder.OtherUserUpdateData(index + 1) Then
            otherUserFlg = True
        End If
        lockFlg = NullReplace.NBool(m_LockState.GetButtonState(tsukiNo))

        ' Statuses with no Case here, such as the UsedOtherUser values, leave the label colors
        ' unchanged.
        Select Case NullReplace.NInt(Me.m_DecisionState.GetButtonState(tsukiNo))      '各月の表示ステータス用変数
            Case TsukiState.NoInput                     '未入力
                If CType(Me.m_SelectState.GetButtonState(tsukiNo), Boolean) Then
                    If otherUserFlg OrElse lockFlg Then
                        MonthLabel.BackColor = UsedOtherUserOnColor
                    Else
                        MonthLabel.BackColor = Me.NoInputOnColor
                    End If
                Else
                    MonthLabel.BackColor = Me.NoInputOffColor
                End If
                MonthLabel.ForeColor = KasseiForeColor

            Case TsukiState.Input                       '入力済
                If CType(Me.m_SelectState.GetButtonState(tsukiNo), Boolean) Then
                    If otherUserFlg OrElse lockFlg Then
                        MonthLabel.BackColor = UsedOtherUserOnColor
                    Else
                        MonthLabel.BackColor = Me.InputOnColor
                    End If
                Else
                    MonthLabel.BackColor = Me.InputOffColor
                End If
                MonthLabel.ForeColor = KasseiForeColor

            ' Fix slots ignore locks: selected or not, they use the ShiwakeDecision colors.
            Case TsukiState.Fix                         '仕訳入力済
                If CType(Me.m_SelectState.GetButtonState(tsukiNo), Boolean) Then
                    MonthLabel.BackColor = Me.ShiwakeDecisionOnColor
                Else
                    MonthLabel.BackColor = Me.ShiwakeDecisionOffColor
                End If
                MonthLabel.ForeColor = KasseiForeColor

            ' KikanStartEnd and UnderInputStart blank the label text and have a single color each,
            ' whether selected or not.
            Case TsukiState.KikanStartEnd               '期間開始・期間終了
                MonthLabel.BackColor = Me.InvalidityBlankOffColor
                MonthLabel.Text = ""
                MonthLabel.ForeColor = KasseiForeColor
            Case TsukiState.UnderInputStart             '入力開始前(洗替以外)
                MonthLabel.BackColor = Me.InvalidityOffColor
                MonthLabel.Text = ""
                MonthLabel.ForeColor = KasseiForeColor


            Case TsukiState.ChangeUnFixNoInput,         '未入力仕訳入力済み選択不可
                 TsukiState.ChangeUnFixInput            '入力済仕訳入力済み選択不可

                ' A selected ChangeUnFix slot stays gray. Once unselected it is settled into a
                ' plain status for good: Input if it was ChangeUnFixInput or lies at or before
                ' LastInputTsuki, otherwise NoInput. Example: with LastInputTsuki 5, a
                ' ChangeUnFixNoInput slot at index 3 becomes Input and one at index 6 becomes
                ' NoInput.
                If CType(Me.m_SelectState.GetButtonState(tsukiNo), Boolean) Then
                    MonthLabel.BackColor = UsedOtherUserOnColor
                    MonthLabel.ForeColor = KasseiForeColor
                Else
                    If CType(Me.m_DecisionState.GetButtonState(tsukiNo), Integer) = TsukiState.ChangeUnFixInput OrElse
                        (LastInputTsuki - 1) >= tsukiNo Then
                        Me.m_DecisionState.SetButtonState(TsukiState.Input, tsukiNo)

                        MonthLabel.BackColor = Me.InputOffColor
                    Else
                        Me.m_DecisionState.SetButtonState(TsukiState.NoInput, tsukiNo)    '自動で変更を行ったため

                        MonthLabel.BackColor = Me.NoInputOffColor
                    End If
                    MonthLabel.ForeColor = KasseiForeColor
                End If

            ' HiKassei slots are colored by the status kept in m_TsukiState for that slot and
            ' always get HikasseiForeColor. A kept status with no Case leaves the back color
            ' unchanged.
            Case TsukiState.HiKassei                    '非加星月
                '背景色もデータを保持／再設定する際は一旦状態を無視しする
                Select Case m_TsukiState(tsukiNo)
                    Case TsukiState.NoInput                     '未入力
                        If CType(Me.m_SelectState.GetButtonState(tsukiNo), Boolean) Then
                            If otherUserFlg OrElse lockFlg Then
                                MonthLabel.BackColor = UsedOtherUserOnColor
                            Else
                                MonthLabel.BackColor = Me.NoInputOnColor
                            End If
                        Else
                            MonthLabel.BackColor = Me.NoInputOffColor
                        End If

                    Case TsukiState.Input                       '入力済
                        If CType(Me.m_SelectState.GetButtonState(tsukiNo), Boolean) Then
                            If otherUserFlg OrElse lockFlg Then
                                MonthLabel.BackColor = UsedOtherUserOnColor
                            Else
                                MonthLabel.BackColor = Me.InputOnColor
                            End If
                        Else
                            MonthLabel.BackColor = Me.InputOffColor
                        End If

                    Case TsukiState.Fix                         '仕訳入力済
                        If CType(Me.m_SelectState.GetButtonState(tsukiNo), Boolean) Then
                            MonthLabel.BackColor = Me.ShiwakeDecisionOnColor
                        Else
                            MonthLabel.BackColor = Me.ShiwakeDecisionOffColor
                        End If
                    Case TsukiState.UnderInputStart             '入力開始前(洗替以外)

                        MonthLabel.BackColor = Me.InvalidityOffColor
                        MonthLabel.Text = ""

                    Case TsukiState.KikanStartEnd               '期間開始・期間終了

                        MonthLabel.BackColor = Me.InvalidityBlankOffColor
                        MonthLabel.Text = ""

                End Select
                MonthLabel.ForeColor = HikasseiForeColor
        End Select
    End Sub

    ''' <summary>
    ''' LabelからTabIndexを取得する
    ''' </summary>
    ''' <param name="valus">ラベル</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Function GetLableIndex(ByVal valus As Object) As Integer
        ' The TabIndex is the slot index for every state structure, so reordering tabs in the
        ' designer changes which month a label controls.
        Dim tsukiNo As Integer = 0
        Dim MonthLabel As JalnorexLabel = DirectCast(valus, JalnorexLabel)

        tsukiNo = MonthLabel.TabIndex

        Return tsukiNo
    End Function

    ''' <summary>
    ''' 月Panelのマウスイベント処理
    ''' </summary>
    ''' <param name="sender">イベントを発生させたコントロール</param>
    ''' <param name="e">イベントに関連付けられているイベントオブジェクト</param>
    ''' <remarks></remarks>
    Protected Sub MonthLabelMouseDown(ByVal sender As Object,
                                      ByVal e As System.Windows.Forms.MouseEventArgs)

        ' A press on the only selected label deselects it and repaints. A press anywhere else
        ' starts a drag, unless the mode is 年次.
        Dim MonthLabel As JalnorexLabel = DirectCast(sender, JalnorexLabel)

        If CType(Me.m_SelectState.GetButtonState(Me.GetLableIndex(MonthLabel)), Boolean) _
            AndAlso GetSelectedCount() = 1 Then

            Dim tsukisu As Integer = Me.GetLableIndex(MonthLabel)
            Me.m_SelectState.SetButtonState(False, tsukisu)
            m_LockState.SetButtonState(False, tsukisu)
            Me.DrawNowStateButton()

        Else
            ' Drag start: record the panel and the cursor, then clear all labels with RaisedFlg
            ' True. That same pass selects the pressed label because the cursor is on it, and
            ' Timer1 then extends the range while the button is held.
            If Not Me.CmbSelectIndex.Equals(2) Then                     'コンボボックスが『年次』でないときの処理

                Me.ClickPanel = Me.MonthPanel.Name
                Me.tempBtnX = System.Windows.Forms.Cursor.Position.X
                Me.tempBtnY = System.Windows.Forms.Cursor.Position.Y

                '制御が渡された時、ボタンにタイマーで作っておいたイベントハンドラー
                '（Timer1_Elapsed）を実行させ続ける
                SetButtonState(Me.MonthPanel, True)
                SetButtonState(Me.Button13, True)
                SetButtonState(Me.NextMonthPanel, True)

                'タイマーイベントを実行する
                Me.Timer1.Enabled = True
                '繰り返し実行を再度有効にする
                Me.Timer1.AutoReset = True

            End If
        End If
    End Sub

    ''' <summary>
    ''' 月Panelのマウスイベント処理
    ''' </summary>
    ''' <param name="sender">イベントを発生させたコントロール</param>
    ''' <param name="e">イベントに関連付けられているイベントオブジェクト</param>
    ''' <remarks></remarks>
    Protected Sub MonthLabelMouseUp(ByVal sender As Object,
                                    ByVal e As System.Windows.Forms.MouseEventArgs)
        ' Stops the repeat with AutoReset False and Enabled False, and clears ClickPanel so a tick
        ' already queued matches no panel.
        Me.ClickPanel = ""

        'タイマーのエンド
        Me.Timer1.AutoReset = False
        Me.Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' 翌Panelのマウスイベント処理
    ''' </summary>
    ''' <param name="sender">イベントを発生させたコントロール</param>
    ''' <param name="e">イベントに関連付けられているイベントオブジェクト</param>
    ''' <remarks></remarks>
    Protected Sub NextMonthLabelMouseDown(ByVal sender As Object,
                                          ByVal e As System.Windows.Forms.MouseEventArgs)

        ' In 年次, pressing a next-term label that is neither KikanStartEnd nor HiKassei replaces
        ' the month block. The selections of Button1–Button14 are cleared through the properties,
        ' leaving their locks as they were, and a drag over NextMonthPanel starts. Otherwise the
        ' press behaves like a month-label press.
        Dim NextMonthLabel As JalnorexLabel = CType(sender, JalnorexLabel)

        If CmbSelectIndex.Equals(2) AndAlso
           CType(Me.m_DecisionState.GetButtonState(Me.GetLableIndex(sender)), TsukiState) <> TsukiState.KikanStartEnd AndAlso
           CType(Me.m_DecisionState.GetButtonState(Me.GetLableIndex(sender)), TsukiState) <> TsukiState.HiKassei Then
            ClickPanel = NextMonthPanel.Name
            tempBtnX = System.Windows.Forms.Cursor.Position.X
            tempBtnY = System.Windows.Forms.Cursor.Position.Y

            Me.Button01SelectState = False
            Me.Button02SelectState = False
            Me.Button03SelectState = False
            Me.Button04SelectState = False
            Me.Button05SelectState = False
            Me.Button06SelectState = False
            Me.Button07SelectState = False
            Me.Button08SelectState = False
            Me.Button09SelectState = False
            Me.Button10SelectState = False
            Me.Button11SelectState = False
            Me.Button12SelectState = False
            Me.Button13SelectState = False
            Me.Button14SelectState = False
            ' No SetButtonState call is made here, so the pressed label is selected by the first
            ' timer tick rather than at once.
            Me.DrawNowStateButton()

            Timer1.Enabled = True
            Timer1.AutoReset = True
        Else
            ' Same toggle-or-drag rule as MonthLabelMouseDown, applied to NextMonthPanel.
            If CType(Me.m_SelectState.GetButtonState(Me.GetLableIndex(NextMonthLabel)), Boolean) _
                AndAlso GetSelectedCount() = 1 Then

                Dim maxTsuki As Integer = Me.GetLableIndex(NextMonthLabel)
                Me.m_SelectState.SetButtonState(False, maxTsuki)
                m_LockState.SetButtonState(False, maxTsuki)
                Me.DrawNowStateButton()
            Else
                Me.ClickPanel = Me.NextMonthPanel.Name
                Me.tempBtnX = System.Windows.Forms.Cursor.Position.X
                Me.tempBtnY = System.Windows.Forms.Cursor.Position.Y
                SetButtonState(Me.MonthPanel, True)
                SetButtonState(Me.Button13, True)
                SetButtonState(Me.NextMonthPanel, True)
                Timer1.Enabled = True
                Timer1.AutoReset = True

            End If
        End If
    End Sub

    ''' <summary>
    ''' 翌Panelのマウスイベント処理
    ''' </summary>
    ''' <param name="sender">イベントを発生させたコントロール</param>
    ''' <param name="e">イベントに関連付けられているイベントオブジェクト</param>
    ''' <remarks></remarks>
    Protected Sub NextMonthLabelMouseUp(ByVal sender As Object,
                                        ByVal e As System.Windows.Forms.MouseEventArgs)
        ' Same stop sequence as MonthLabelMouseUp.
        Timer1.AutoReset = False
        Timer1.Enabled = False
        Me.ClickPanel = ""
    End Sub

    ''' <summary>
    ''' ボタン文字の初期化。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitButtonText()

        '初期の文字データを記憶(後でコンボボックスの選択の変化によって入替られる為)
        Me.m_ButtonText.m_Button1 = Me.Button1.Text
        Me.m_ButtonText.m_Button2 = Me.Button2.Text
        Me.m_ButtonText.m_Button3 = Me.Button3.Text
        Me.m_ButtonText.m_Button4 = Me.Button4.Text
        Me.m_ButtonText.m_Button5 = Me.Button5.Text
        Me.m_ButtonText.m_Button6 = Me.Button6.Text
        Me.m_ButtonText.m_Button7 = Me.Button7.Text
        Me.m_ButtonText.m_Button8 = Me.Button8.Text
        Me.m_ButtonText.m_Button9 = Me.Button9.Text
        Me.m_ButtonText.m_Button10 = Me.Button10.Text
        Me.m_ButtonText.m_Button11 = Me.Button11.Text
        Me.m_ButtonText.m_Button12 = Me.Button12.Text
        Me.m_ButtonText.m_Button13 = Me.Button13.Text
        Me.m_ButtonText.m_Button14 = Me.Button14.Text
        Me.m_ButtonText.m_Button15 = Me.Button15.Text
        Me.m_ButtonText.m_Button16 = Me.Button16.Text
    End Sub

    ''' <summary>
    ''' 月選択範囲を表すパネル内の全てのボタンをマウスクリック時と同じ状態にする。
    ''' </summary>
    ''' <param name="valus">月選択範囲を表すパネル（「月」または「翌月」）</param>
    ''' <remarks></remarks>
    Private Sub SetButtonState(ByVal valus As Panel, ByVal RaisedFlg As Boolean)
        ' Applies the single-label rule to every control of the panel, in Controls order.
        Dim MonthLabel As JalnorexLabel
        ' Every control in the panel must be a JalnorexLabel.
        For i As Integer = 0 To valus.Controls.Count - 1
            MonthLabel = DirectCast(valus.Controls(i), JalnorexLabel)
            Me.SetButtonState(MonthLabel, RaisedFlg)
        Next

    End Sub

    ''' <summary>
    ''' 指定された月選択範囲をマウスクリック時と同じ状態にする。
    ''' </summary>
    ''' <param name="valus">月選択範囲を表すLabel</param>
    ''' <remarks></remarks>
    Private Sub SetButtonState(ByVal valus As JalnorexLabel, ByVal RaisedFlg As Boolean)

        ' Selection rule for one label, used by mouse down, timer ticks and mode changes.
        ' Non-selectable statuses only get a raised border; in 年次 a MonthPanel label is drawn
        ' sunken; otherwise RaisedFlg clears the label and, unless a mode change is in progress,
        ' the cursor decides whether it becomes selected.
        Dim tempTsukiNumber As Integer = 0
        Dim tempTsukiNumberTop As Integer = 0
        Dim tempTsukiNumberBottam As Integer = 0
        Dim tempTsukiNumberRight As Integer = 0
        Dim otherUserFlg As Boolean = False

        Dim MonthLabel As JalnorexLabel = DirectCast(valus, JalnorexLabel)
        Dim tsukiNo As Integer = GetLableIndex(MonthLabel)
        ' The text is restored first, since SetBtnColor at the end blanks it again for statuses
        ' that show no month.
        MonthLabel.Text = CType(Me.m_ButtonText.GetButtonState(tsukiNo), String)

        ' UnderInputStart, KikanStartEnd and HiKassei slots keep their selection flag untouched
        ' here; only the border is reset.
        If CType(Me.m_DecisionState.GetButtonState(tsukiNo), TsukiState) = TsukiState.UnderInputStart _
            OrElse CType(Me.m_DecisionState.GetButtonState(tsukiNo), TsukiState) = TsukiState.KikanStartEnd _
            OrElse CType(Me.m_DecisionState.GetButtonState(tsukiNo), TsukiState) = TsukiState.HiKassei Then

            MonthLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised

        ElseIf CInt(CType(Me.CmbGetujiNenjiSelect.SelectedItem, GrapeCity.Win.Input.ComboItem).Value) = Nenji _
            AndAlso valus.Parent.Name = Me.MonthPanel.Name Then

            ' The 年次 check reads the combo's current item, not CmbSelectIndex, so it follows the
            ' combo as soon as the combo changes.
            MonthLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Inset

        Else

            If RaisedFlg Then    '月ラベル上で左クリックボタンを離した場合
                MonthLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
                m_SelectState.SetButtonState(False, tsukiNo)
                m_LockState.SetButtonState(False, tsukiNo)
            End If
            If Not isComboSelectItemChanging Then

                'ボーダースタイルを設定
                Dim rectPoint As Point = MonthLabel.PointToScreen(New Point(0, 0))
                ' Screen rectangle of the label: top and bottom in Y, the left edge in
                ' tempTsukiNumberRight and the right edge in tempTsukiNumber.
                tempTsukiNumberTop = rectPoint.Y
                tempTsukiNumberBottam = rectPoint.Y + valus.Size.Height
                tempTsukiNumberRight = rectPoint.X
                tempTsukiNumber = rectPoint.X + valus.Size.Width
                ' A label qualifies when the cursor is at or right of both its left edge and the
                ' drag start, and inside its vertical band. It is then drawn sunken if the cursor
                ' is not past its right edge, and selected if the drag started at or left of its
                ' right edge. Example: labels 40 px wide at X 100, 140 and 180, pressed at 150,
                ' cursor now at 190: the first is skipped (start 150 is past its right edge 140),
                ' and the second and third are selected.
                If Not System.Windows.Forms.Cursor.Position.X < tempTsukiNumberRight AndAlso
                    Not System.Windows.Forms.Cursor.Position.X < tempBtnX AndAlso
                    Not System.Windows.Forms.Cursor.Position.Y < tempTsukiNumberTop AndAlso
                    Not System.Windows.Forms.Cursor.Position.Y > tempTsukiNumberBottam Then

                    If Not System.Windows.Forms.Cursor.Position.X > tempTsukiNumber Then
                        MonthLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Inset
                    End If
                    If Not tempBtnX > tempTsukiNumber Then
                        ' The slot's lock is refreshed from the holder each time the slot is
                        ' selected.
                        m_SelectState.SetButtonState(True, tsukiNo)
                        m_LockState.SetButtonState(GetOtherUserLock(tsukiNo + 1), tsukiNo)
                        MonthLabel.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Inset
                    End If

                End If
            End If
        End If

        '背景色を設定／再設定する
        SetBtnColor(valus, tsukiNo)

    End Sub

    ''' <summary>
    ''' 選択対象を初期化.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetSelectState()
        If DesignMode Then Exit Sub 'デザイナ起動時になにか処理をしてInitializeComponent消失の原因になる処理を実行させない

        ' In a past-year context the common-control flag can make all Input and NoInput months
        ' load as Fix; see ConvertTsukiState.
        If UserContext.IsKanendo Then
            isPastNoEdit = ZaiFwUIUtil.CommonControl(UserContext).isPastNoEdit
        End If

        Dim wkTsukisuCalcLogic As New ZaiFwTsukisuCalcLogicGW
        ' When a holder with basic info is present, the month table is built from its input start
        ' month through GetTsukiInfoEx2; otherwise the plain lookup is used. Both use the TsukiTsu
        ' division.
        Dim wkTsukisuExpansionData As ZaiFwTsukisuExpansionData = If(
            ShiwakeInputBaseDataHolder IsNot Nothing AndAlso ShiwakeInputBaseDataHolder.BasicInfo IsNot Nothing,
            wkTsukisuCalcLogic.GetTsukiInfoEx2(UserContext, ZaiFwConst.KiKbn.TsukiTsu, ShiwakeInputBaseDataHolder.BasicInfo.M_ZaiBasicInfo(0).ShiwakeInputKaishiTsuki),
            wkTsukisuCalcLogic.GetTsukiInfoEx(UserContext, ZaiFwConst.KiKbn.TsukiTsu))
        ' Slots 1–16 are matched to rows by SortNumber. The first matching row sets the slot's
        ' text and status, and a slot with no row keeps its earlier text and status.
        For tsukiTmp As Integer = 1 To 16
            For i As Integer = 0 To wkTsukisuExpansionData.TsukisuExpansionDs.C_ZaiTsukisuExpansion.Count - 1
                If tsukiTmp = wkTsukisuExpansionData.TsukisuExpansionDs.C_ZaiTsukisuExpansion(i).SortNumber Then
                    ' The settlement row (Tsuki 13) keeps the designer text; other rows become the
                    ' month followed by 月, with a 翌 prefix for next-term rows. Example: a
                    ' next-term row with Tsuki 4 gives "翌4月".
                    If wkTsukisuExpansionData.TsukisuExpansionDs.C_ZaiTsukisuExpansion(i).Tsuki <> KessanTsuki Then
                        If wkTsukisuExpansionData.TsukisuExpansionDs.C_ZaiTsukisuExpansion(i).KiKbn = ZaiFwConst.KiKbn.KianTsu Then
                            m_ButtonText.SetButtonState(
                                "翌" & wkTsukisuExpansionData.TsukisuExpansionDs.C_ZaiTsukisuExpansion(i).Tsuki & "月",
                                tsukiTmp - 1)
                        Else
                            m_ButtonText.SetButtonState(
                                wkTsukisuExpansionData.TsukisuExpansionDs.C_ZaiTsukisuExpansion(i).Tsuki & "月",
                                tsukiTmp - 1)

                        End If
                    End If
                    m_DecisionState.SetButtonState(
                        ConvertTsukiState(wkTsukisuExpansionData.TsukisuExpansionDs.C_ZaiTsukisuExpansion(i)),
                        tsukiTmp - 1)

                    Exit For
                End If
            Next
        Next

        ' Scans rows from position 15 downward for the last one with both ShiwakeInputsheetsStatus
        ' and ShiwakeInputUmu set. Rows are taken by position, not by SortNumber, so the table
        ' needs at least 16 rows; if no row qualifies, the loop ends at 0.
        LastInputTsuki = 16
        Do While LastInputTsuki > 0
            If (wkTsukisuExpansionData.TsukisuExpansionDs.C_ZaiTsukisuExpansion(LastInputTsuki - 1).ShiwakeInputsheetsStatus AndAlso
                wkTsukisuExpansionData.TsukisuExpansionDs.C_ZaiTsukisuExpansion(LastInputTsuki - 1).ShiwakeInputUmu) Then
                Exit Do
            End If
            LastInputTsuki = LastInputTsuki - 1
        Loop

        ' Selects the last input slot. With LastInputTsuki at 0 the index is −1, which ButtonState
        ' ignores, and GetOtherUserLock(0) returns False, so nothing is selected.
        m_SelectState.SetButtonState(True, LastInputTsuki - 1)
        m_LockState.SetButtonState(GetOtherUserLock(LastInputTsuki), LastInputTsuki - 1)

        ' Marks every NoInput slot up to the selected one as Input. Example: if the last input row
        ' is at position 7, LastInputTsuki is 8, slot 7 is selected, and the NoInput slots among
        ' 0–7 become Input.
        SetDecisionStateToSelectButton(TsukiState.Input, False)
        DrawNowStateButton()

        ' Kept for GetTsukisuExpansionDataRow and the TsukisuExpansionData property.
        m_TsukisuExpansionData = wkTsukisuExpansionData

    End Sub


    ''' <summary>
    ''' Maps an expansion row to a status by priority: YukoKbn False gives KikanStartEnd,
    ''' ShiwakeInputUmu False gives UnderInputStart, KakuteiTsukiStatus gives Fix,
    ''' ShiwakeInputsheetsStatus gives Input, and anything else gives NoInput. Each result is also
    ''' stored in m_TsukiState at Tsukisu − 1.
    ''' </summary>
    Private Function ConvertTsukiState(ByVal Value As CZaiTsukisuExpansionData.C_ZaiTsukisuExpansionRow) As TsukiState
        If Value.YukoKbn = False Then
            Me.m_TsukiState(Value.Tsukisu - 1) = TsukiState.KikanStartEnd
            ConvertTsukiState = TsukiState.KikanStartEnd
        ElseIf Value.ShiwakeInputUmu = False Then
            Me.m_TsukiState(Value.Tsukisu - 1) = TsukiState.UnderInputStart
            ConvertTsukiState = TsukiState.UnderInputStart
        Else
            If Value.KakuteiTsukiStatus = True Then
                Me.m_TsukiState(Value.Tsukisu - 1) = TsukiState.Fix
                ConvertTsukiState = TsukiState.Fix
            Else
                If Value.ShiwakeInputsheetsStatus = True Then
                    Me.m_TsukiState(Value.Tsukisu - 1) = TsukiState.Input
                    ConvertTsukiState = TsukiState.Input
                    ' The first Input or NoInput row seen while InputStartTsukisu is −1 fixes the
                    ' input start, so call order decides which row that is.
                    If Me.InputStartTsukisu = -1 Then
                        Me.InputStartTsukisu = Value.Tsukisu
                    End If
                Else
                    Me.m_TsukiState(Value.Tsukisu - 1) = TsukiState.NoInput
                    ConvertTsukiState = TsukiState.NoInput
                    If Me.InputStartTsukisu = -1 Then
                        Me.InputStartTsukisu = Value.Tsukisu
                    End If
                End If
            End If
        End If

        ' The past-year flag turns Input and NoInput into Fix for the returned value only;
        ' m_TsukiState keeps the status from before this step.
        If isPastNoEdit Then
            If ConvertTsukiState = TsukiState.Input OrElse ConvertTsukiState = TsukiState.NoInput Then
                ConvertTsukiState = TsukiState.Fix
            End If
        End If

        Return ConvertTsukiState
    End Function

    ''' <summary>
    ''' 選択対象の一覧選択時の表示状態変更
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetButtonState()

        ' Applies the current combo item to the labels for ComboSelectItem. As in the index
        ' handler, 月次 clears the labels when the previous mode was 年次, and 年次 selects every
        ' selectable MonthPanel slot. Unlike the handler, 月次決算 changes no label, and no
        ' SelectChanging is raised.
        Select Case NullReplace.NInt(CType(Me.CmbGetujiNenjiSelect.SelectedItem, GrapeCity.Win.Input.ComboItem).Value)
            Case 0
                If Me.CmbSelectIndex = 2 Then
                    SetButtonState(Me.MonthPanel, True)
                    SetButtonState(Me.Button13, True)
                    SetButtonState(Me.NextMonthPanel, True)

                End If
                Me.CmbSelectIndex = 0
            Case 1

                Me.CmbSelectIndex = 1
            Case 2
                Dim s As TsukiState                                 '各月の表示ステータス用変数
                For i As Integer = 0 To Me.MonthPanel.Controls.Count - 1
                    s = CType(m_DecisionState.GetButtonState(i), TsukiState)

                    'コンボボックスで年次を選択した場合、月選択ボタン1～12を選択状態に切り替える
                    If s <> TsukiState.KikanStartEnd AndAlso
                       s <> TsukiState.UnderInputStart AndAlso
                       s <> TsukiState.HiKassei Then

                        Me.m_SelectState.SetButtonState(True, i)                'それ以外のときは選択する
                        m_LockState.SetButtonState(GetOtherUserLock(i + 1), i)
                    End If
                Next

                Me.SetButtonState(Me.MonthPanel, False)
                Me.SetButtonState(Me.Button13, True)                            'コンボボックスで年次が選択された場合、決算が選択されたら期間開始・終了を選択状態に切り替える
                Me.SetButtonState(Me.NextMonthPanel, True)
                Me.CmbSelectIndex = 2
        End Select

        'タイマーのエンド
        Me.Timer1.AutoReset = False
        Me.Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' 月拡張テーブル行取得
    ''' </summary>
    ''' <param name="Tsukisu">月数</param>
    ''' <returns>月拡張データ行</returns>
    ''' <remarks></remarks>
    Public Function GetTsukisuExpansionDataRow(Tsukisu As Integer) As CZaiTsukisuExpansionData.C_ZaiTsukisuExpansionRow
        ' Linear search by SortNumber, the same key SetSelectState uses for slots. With no match
        ' the index stays −1 and the row indexer throws; with no data loaded, the access throws
        ' NullReferenceException.
        Dim tsukiExpandRowNum As Integer = -1

        For index As Integer = 0 To m_TsukisuExpansionData.TsukisuExpansionDs.C_ZaiTsukisuExpansion.Count - 1
            If m_TsukisuExpansionData.TsukisuExpansionDs.C_ZaiTsukisuExpansion(index).SortNumber = Tsukisu Then
                tsukiExpandRowNum = index
                Exit For
            End If
        Next

        Return m_TsukisuExpansionData.TsukisuExpansionDs.C_ZaiTsukisuExpansion(tsukiExpandRowNum)

    End Function

    ''' <summary>
    ''' 選択期区分にしたがってFWBaseの期区分を設定する。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetFwBaseKiKbn()
        '選択変更の時点で期区分のスタティック変数を再セット
        If TypeOf Me.ParentForm Is frmZaiFwShiwakeInputBase Then
            ' Only a frmZaiFwShiwakeInputBase parent is updated. Any selection among slots 0–12
            ' gives TsukiTsu, a selection only among next-term slots 13–15 gives KianTsu, and no
            ' selection falls back to TsukiTsu. Example: with Button12 and Button14 selected the
            ' result is TsukiTsu.
            If Button01SelectState OrElse
               Button02SelectState OrElse
               Button03SelectState OrElse
               Button04SelectState OrElse
               Button05SelectState OrElse
               Button06SelectState OrElse
               Button07SelectState OrElse
               Button08SelectState OrElse
               Button09SelectState OrElse
               Button10SelectState OrElse
               Button11SelectState OrElse
               Button12SelectState OrElse
               Button13SelectState Then
                CType(Me.ParentForm, frmZaiFwShiwakeInputBase).GetsujiSelectorKiKbn = ZaiFwConst.KiKbn.TsukiTsu
            ElseIf Button14SelectState OrElse
                 Button15SelectState OrElse
                 Button16SelectState Then
                CType(Me.ParentForm, frmZaiFwShiwakeInputBase).GetsujiSelectorKiKbn = ZaiFwConst.KiKbn.KianTsu
            Else
                CType(Me.ParentForm, frmZaiFwShiwakeInputBase).GetsujiSelectorKiKbn = ZaiFwConst.KiKbn.TsukiTsu
            End If
        End If
    End Sub

    ''' <summary>
    ''' 他ユーザ使用中の場合NoInputもユーザに切り替える
    ''' </summary>
    ''' <param name="value">ユーザで設定された状態</param>
    ''' <param name="tsukisu">月数</param>
    ''' <returns>状態</returns>
    ''' <remarks></remarks>
    Private Function GetOtherUserStatus(value As TsukiState, tsukisu As Integer) As TsukiState
        ' Reports Input and NoInput in their UsedOtherUser forms when the holder marks month
        ' tsukisu as in use or m_LockState marks slot tsukisu − 1; all other statuses pass through
        ' unchanged.
        If GetOtherUserLock(tsukisu) OrElse
           NullReplace.NBool(m_LockState.GetButtonState(tsukisu - 1)) Then

            Select Case value
                Case TsukiState.Input
                    value = TsukiState.UsedOtherUserInput
                Case TsukiState.NoInput
                    value = TsukiState.UsedOtherUserNoInput
            End Select
        End If

        Return value
    End Function

    ''' <summary>
    ''' 他ユーザロックフラグ取得
    ''' </summary>
    ''' <param name="tsukisu">月数</param>
    ''' <returns>True:他ユーザ使用中 False:他ユーザ未使用</returns>
    ''' <remarks></remarks>
    Private Function GetOtherUserLock(tsukisu As Integer) As Boolean
        ' tsukisu is 1-based, and 0 or less returns False; SetSelectState relies on this when no
        ' input month was found.
        If tsukisu > 0 AndAlso
           ShiwakeInputBaseDataHolder IsNot Nothing AndAlso
           ShiwakeInputBaseDataHolder.OtherUserUpdateData(tsukisu) Then
            Return True
        End If

        Return False
    End Function

    ''' <summary>
    ''' ｺﾝﾊﾞｰﾄ
    ''' </summary>
    ''' <param name="val">変換前の状態</param>
    ''' <returns>変換後の状態</returns>
    ''' <remarks></remarks>
    Private Function SetTsukiStateConvert(val As TsukiState) As TsukiState

        ' Inverse of GetOtherUserStatus, so the ButtonNNDecisionState setters store only plain
        ' statuses.
        Select Case val
            Case TsukiState.UsedOtherUserInput
                val = TsukiState.Input
            Case TsukiState.UsedOtherUserNoInput
                val = TsukiState.NoInput
        End Select

        Return val
    End Function

    ''' <summary>
    ''' 鍵アイコン表示・非表示
    ''' </summary>
    ''' <param name="btn">月保持ボタン</param>
    ''' <param name="flg">表示フラグ True:表示 False:非表示</param>
    ''' <param name="userID">使用中ユーザーID</param>
    ''' <remarks></remarks>
    Private Sub SetLockIcon(btn As JalnorexLabel,
                            flg As Boolean,
                            userID As String)

        ' Only the image alpha changes: Default shows the label's background image and Transparent
        ' hides it.
        btn.Appearance.ImageBackgroundAlpha = If(flg,
                                                 Infragistics.Win.Alpha.Default,
                                                 Infragistics.Win.Alpha.Transparent)
        ' An empty user ID removes the tooltip. VB string comparison treats Nothing as equal to
        ' String.Empty, so Nothing removes it too.
        If userID = String.Empty Then
            UltraToolTipManager1.SetUltraToolTip(btn,
                                                 Nothing)
        Else
            UltraToolTipManager1.SetUltraToolTip(btn,
                New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo(userID,
                                                                      Infragistics.Win.ToolTipImage.Default,
                                                                      "使用中ユーザ",
                                                                      Infragistics.Win.DefaultableBoolean.True))
        End If
    End Sub
#End Region

#Region "公開メソッド（RefrashShiwakeKakuteiTsuki、SetInitLockState）"

    ''' <summary>
    ''' 月数の更新された仕訳確定月をコントロールに反映します。
    ''' </summary>
    ''' <param name="ShiwakeKakuteiTsukiData">取得する仕訳確定月（月数のみ）</param>
    ''' <param name="maxInputTsukisu">入力済みとする最大月数</param>
    ''' <remarks></remarks>
    Public Sub RefrashShiwakeKakuteiTsuki(ShiwakeKakuteiTsukiData As ZaiShiwakeKakuteiTsukiData,
                                          maxInputTsukisu As Integer)
        ' Reloads the month table with GetTsukiInfoEx, which takes no input start month, and
        ' re-derives each slot's status while keeping the current selection.
        Dim wkTsukisuCalcLogic As New ZaiFwTsukisuCalcLogicGW
        m_TsukisuExpansionData = wkTsukisuCalcLogic.GetTsukiInfoEx(UserContext, ZaiFwConst.KiKbn.TsukiTsu)

        Dim kiKbn As Integer

        Dim shiwakeKakuteiTsukiMRow As ZaiShiwakeKakuteiTsukiData.M_ZaiShiwakeKakuteiTsukiRow '仕訳確定月マスタRow
        ' Reads the first row of the confirmed-month data, so the data must hold at least one row.
        shiwakeKakuteiTsukiMRow = ShiwakeKakuteiTsukiData.M_ZaiShiwakeKakuteiTsuki(0)

        '仕訳確定月より下の月の選択を確定から入力に切り替える
        Dim tsukisuCopy As String = If(UserContext.User.IsKomonsakiUser, "Komonsaki", "")
        Dim targetTsukisu As Integer 'tsukiを決算月をまたがない形にしたもの

        ' Walks slots 16 down to 1. Slots above 13 are next-term months, looked up as Tsukisu =
        ' slot − 13 with KiKbn '0'; the rest use their own number with KiKbn '1'. Example: slot 14
        ' looks up Tsukisu 1 with KiKbn '0'.
        For tsuki As Integer = 16 To 1 Step -1
            If tsuki > 13 Then
                targetTsukisu = tsuki - 13
                kiKbn = 0
            Else
                targetTsukisu = tsuki
                kiKbn = 1
            End If

            Dim dataRow() As CZaiTsukisuExpansionData.C_ZaiTsukisuExpansionRow =
                DirectCast(m_TsukisuExpansionData.TsukisuExpansionDs.C_ZaiTsukisuExpansion.Select(
                    String.Format("Tsukisu={0} AND KiKbn='{1}'", targetTsukisu, kiKbn)), CZaiTsukisuExpansionData.C_ZaiTsukisuExpansionRow())
            ' Slots with zero matching rows, or more than one, keep their current status.
            If dataRow.Length = 1 Then
                ' ConvertTsukiState also rewrites m_TsukiState and may set InputStartTsukisu.
                Dim wkTsukiState As TsukiState = ConvertTsukiState(dataRow(0))

                ' A slot shown as Fix whose new status is not Fix becomes ChangeUnFixInput or
                ' ChangeUnFixNoInput. SetBtnColor keeps such a slot gray while it is selected and
                ' settles it to Input or NoInput once it is unselected.
                If wkTsukiState <> TsukiState.Fix AndAlso CType(m_DecisionState.GetButtonState(tsuki - 1), TsukiState) = TsukiState.Fix Then
                    '未確定のタイミングと決算月をまたぐ中途変更タイミングがかぶった時の処理
                    If wkTsukiState = TsukiState.Input Then
                        wkTsukiState = TsukiState.ChangeUnFixInput
                    Else
                        wkTsukiState = TsukiState.ChangeUnFixNoInput
                    End If
                End If

                ' Slots up to maxInputTsukisu that came out NoInput are shown as Input;
                ' ChangeUnFix results from the step above are left alone. Example: with
                ' maxInputTsukisu 6, NoInput slots 1–6 become Input.
                If tsuki <= maxInputTsukisu AndAlso
                   wkTsukiState = TsukiState.NoInput Then
                    wkTsukiState = TsukiState.Input
                End If

                ' Stored at slot − 1; the redraw below applies the new colors.
                m_DecisionState.SetButtonState(wkTsukiState, tsuki - 1)
            End If
        Next

        '再描画
        DrawNowStateButton()
    End Sub

    ''' <summary>
    ''' ロックフラグをセットする
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SetInitLockState()
        ' Lock flags only accumulate: each slot keeps an existing True and adds the holder's
        ' current flag, so nothing here clears a lock.
        For tsuki As Integer = 1 To 16
            m_LockState.SetButtonState(
                NullReplace.NBool(m_LockState.GetButtonState(tsuki - 1)) OrElse
                GetOtherUserLock(tsuki),
            tsuki - 1)
        Next
    End Sub
#End Region

#Region "ButtonText、ButtonStateなどのデータを格納する構造体定義"

    ''' <summary>
    ''' 各月の文字や、ボタンステータスを保持するのに使用します。
    ''' </summary>
    Public Structure ButtonState
        ''' <summary>
        ''' Sixteen untyped slots, with index 0 being m_Button1. Each instance holds a different
        ''' kind of value: TsukiState, Boolean or String. An unset slot is Nothing, which converts
        ''' to NoInput, False or Nothing respectively, and because this is a structure, assignment
        ''' copies all slots, which the snapshot fields rely on.
        ''' </summary>
        Public m_Button1 As Object
        Public m_Button2 As Object
        Public m_Button3 As Object
        Public m_Button4 As Object
        Public m_Button5 As Object
        Public m_Button6 As Object
        Public m_Button7 As Object
        Public m_Button8 As Object
        Public m_Button9 As Object
        Public m_Button10 As Object
        Public m_Button11 As Object
        Public m_Button12 As Object
        Public m_Button13 As Object
        Public m_Button14 As Object
        Public m_Button15 As Object
        Public m_Button16 As Object


        ''' <summary>
        ''' Number of slots, matching indices 0–15.
        ''' </summary>
        Public Const Count As Integer = 16

        ''' <summary>
        ''' メンバーを初期化します。
        ''' </summary>
        Public Sub Init()
            ' Fills every slot with an empty string, the value the ButtonNNValue properties report
            ' as −1.
            m_Button1 = ""
            m_Button2 = ""
            m_Button3 = ""
            m_Button4 = ""
            m_Button5 = ""
            m_Button6 = ""
            m_Button7 = ""
            m_Button8 = ""
            m_Button9 = ""
            m_Button10 = ""
            m_Button11 = ""
            m_Button12 = ""
            m_Button13 = ""
            m_Button14 = ""
            m_Button15 = ""
            m_Button16 = ""
        End Sub

        ''' <summary>
        ''' Indices outside 0–15 return an empty string instead of throwing.
        ''' </summary>
        Public Function GetButtonState(ByVal index As Integer) As Object
            Dim objButtonState As Object = ""

            Select Case index
                Case 0
                    objButtonState = m_Button1
                Case 1
                    objButtonState = m_Button2
                Case 2
                    objButtonState = m_Button3
                Case 3
                    objButtonState = m_Button4
                Case 4
                    objButtonState = m_Button5
                Case 5
                    objButtonState = m_Button6
                Case 6
                    objButtonState = m_Button7
                Case 7
                    objButtonState = m_Button8
                Case 8
                    objButtonState = m_Button9
                Case 9
                    objButtonState = m_Button10
                Case 10
                    objButtonState = m_Button11
                Case 11
                    objButtonState = m_Button12
                Case 12
                    objButtonState = m_Button13
                Case 13
                    objButtonState = m_Button14
                Case 14
                    objButtonState = m_Button15
                Case 15
                    objButtonState = m_Button16
            End Select
            Return objButtonState
        End Function

        ''' <summary>
        ''' Indices outside 0–15 are ignored without error; SetSelectState relies on this for index
        ''' −1.
        ''' </summary>
        Public Sub SetButtonState(ByVal value As Object, ByVal index As Integer)
            Select Case index
                Case 0
                    m_Button1 = value
                Case 1
                    m_Button2 = value
                Case 2
                    m_Button3 = value
                Case 3
                    m_Button4 = value
                Case 4
                    m_Button5 = value
                Case 5
                    m_Button6 = value
                Case 6
                    m_Button7 = value
                Case 7
                    m_Button8 = value
                Case 8
                    m_Button9 = value
                Case 9
                    m_Button10 = value
                Case 10
                    m_Button11 = value
                Case 11
                    m_Button12 = value
                Case 12
                    m_Button13 = value
                Case 13
                    m_Button14 = value
                Case 14
                    m_Button15 = value
                Case 15
                    m_Button16 = value
            End Select
        End Sub

    End Structure

#End Region

    ''' <summary>
    ''' 各月の表示ステータスを表す
    ''' </summary>
    Public Enum TsukiState
        ''' <summary>
        ''' Values 0–9 are the distinct statuses; every name after them is an alias sharing one of
        ''' those numbers. Aliases therefore compare equal to their target and pass or fail
        ''' validation exactly as it does, and ToString on such a value may return any name that
        ''' shares the number.
        ''' </summary>
        NoInput = 0                     '未入力
        Input = 1                       '入力済
        Fix = 2                         '仕訳入力済
        KikanStartEnd = 3               '期間開始・期間終了
        UnderInputStart = 4             '入力開始前(洗替以外)
        HiKassei = 5                    '非稼働月
        ''' <summary>
        ''' ChangeUnFix values are transient: RefrashShiwakeKakuteiTsuki creates them, SetBtnColor
        ''' settles them once the slot is unselected, and the property setters reject them.
        ''' </summary>
        ChangeUnFixNoInput = 6          '未入力仕訳入力済み選択不可
        ChangeUnFixInput = 7            '入力済仕訳入力済み選択不可
        ''' <summary>
        ''' UsedOtherUser values come out of the ButtonNNDecisionState getters; the setters map them
        ''' back, so they are never stored through the properties.
        ''' </summary>
        UsedOtherUserNoInput = 8        '未入力他ユーザー使用中
        UsedOtherUserInput = 9          '入力済他ユーザー使用中
        ' 派生画面が同じ状態を別の名前で呼ぶもの(呼び出し箇所の処理から)
        ' デザイナーの既定値
        [Default] = NoInput
        None = NoInput
        NotSelected = NoInput
        Kessan = NoInput
        Disable = NoInput
        Default1 = NoInput
        Current = NoInput
        ' 未入力・入力済
        Empty = NoInput
        Used = Input
        ' 他ユーザー使用中(優先中・専有中)
        EditOtherUser = UsedOtherUserNoInput
        EditAlreadyOtherUser = UsedOtherUserInput
        NewYusen = UsedOtherUserNoInput
        NewSenyu = UsedOtherUserNoInput
        Yusen = UsedOtherUserInput
        Senyu = UsedOtherUserInput
        ' 確定・決定済(仕訳入力済)の月
        Kakutei = Fix
        KessanKakute = Fix
        KessanSetteiKanryou = Fix
        KichoKakutei = Fix
        TsukihkutjKakutei = Fix
        TsukiKakutei = Fix
        TsukiKomokuKoteiKakutei = Fix
        TsukiTeshiwake = Fix
        TsukiRyoshusho = Fix
        TsukiMitsumori = Fix
        Lock = Fix
        Locked = Fix
        ZenKessan = Fix
        KessantiKariIkuseiZumi = Fix
        KessantiIkuseiZumi = Fix
        ZenjigyonendoKessantsuki = Fix
        TemporarilyFixedSales = Fix
        TemporarilyFixedExpenditures = Fix
        TouGetsuFixed = Fix
        KiMatsuFixed = Fix
        Reflected2GO = Fix
        Flag2GO = Fix
        ' 仮・電子帳簿(入力可)
        Reflected = Input
        TempDenchoOnly = Input
        Flagged = Input
    End Enum

    ''' <summary>
    ''' ComboSelectItemプロパティ用TypeConverter
    ''' </summary>
    ''' <remarks></remarks>
    Protected Class ComboSelectItemConverter
        Inherits System.ComponentModel.StringConverter

        ''' <summary>
        ''' Returning True makes the property grid show a drop-down for ComboSelectItem.
        ''' </summary>
        Public Overrides Function GetStandardValuesSupported(context As System.ComponentModel.ITypeDescriptorContext) As Boolean
            Return True
        End Function

        ''' <summary>
        ''' The three entries match CheckComboSelectItem. GetStandardValuesExclusive is not
        ''' overridden, so other text can still be typed, and the setter then rejects it with
        ''' ArgumentException.
        ''' </summary>
        Public Overrides Function GetStandardValues(context As System.ComponentModel.ITypeDescriptorContext) As System.ComponentModel.TypeConverter.StandardValuesCollection
            Dim valuesArray() As String = {
                "月次",
                "月次決算",
                "年次"
            }
            Return New StandardValuesCollection(valuesArray)
        End Function
    End Class
End Class
