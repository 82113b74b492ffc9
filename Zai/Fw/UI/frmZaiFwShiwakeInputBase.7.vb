' Turns clicks on the shared journal menu, the stacker context menu and a few form shortcuts into
' events that the form raises itself, so subscribers only need to handle the form's events. Most
' menu handlers pass the original sender and arguments straight on; the stacker and delete items
' instead raise parameterless or Boolean events. When the form is disposed it saves the display
' position, releases data, menus, the calculator, the progress bar and the worker thread, but only
' after the Closed handler has set isClosedEnd. Key, button and receipt-window handlers catch
' exceptions and show them in a framework error dialog instead of letting them escape the event
' loop.
Option Explicit On
Option Strict On

Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Infragistics.Win.UltraWinEditors
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.Input
Imports System.Timers
Imports Jalnorex.Ixvorio.Framework.Attribute

Partial Public Class frmZaiFwShiwakeInputBase
    Inherits Jalnorex.Ixvorio.Framework.UI.FormBase

#Region " Methods"

#Region " Event"


    ''' <summary>
    ''' Each handler of this form re-raises the event of the same name declared on the form, passing
    ''' the menu's sender and EventArgs through unchanged, so code subscribed to the form receives
    ''' the click without binding to mnuZaiShiwakeMenu. RaiseEvent does nothing when no handler is
    ''' attached.
    ''' </summary>
    Private Sub mnuZaiShiwakeMenu_mnuKbGyosekiSuiiGraphItemClick(sender As Object, e As EventArgs) Handles mnuZaiShiwakeMenu.mnuKbGyosekiSuiiGraphItemClick
        RaiseEvent mnuKbGyosekiSuiiGraphItemClick(sender, e)
    End Sub
    Private Sub mnuZaiShiwakeMenu_mnuKbHikakuSonekiGraphItemClick(sender As Object, e As EventArgs) Handles mnuZaiShiwakeMenu.mnuKbHikakuSonekiGraphItemClick
        RaiseEvent mnuKbHikakuSonekiGraphItemClick(sender, e)
    End Sub
    Private Sub mnuZaiShiwakeMenu_mnuKbSankiHikakuSonekiGraphItemClick(sender As Object, e As EventArgs) Handles mnuZaiShiwakeMenu.mnuKbSankiHikakuSonekiGraphItemClick
        RaiseEvent mnuKbSankiHikakuSonekiGraphItemClick(sender, e)
    End Sub
    Private Sub mnuZaiShiwakeMenu_mnuKbSankiHikakuTaishakuGraphItemClick(sender As Object, e As EventArgs) Handles mnuZaiShiwakeMenu.mnuKbSankiHikakuTaishakuGraphItemClick
        RaiseEvent mnuKbSankiHikakuTaishakuGraphItemClick(sender, e)
    End Sub
    Private Sub mnuZaiShiwakeMenu_mnuKbSankiTsukiBetuGraphItemClick(sender As Object, e As EventArgs) Handles mnuZaiShiwakeMenu.mnuKbSankiTsukiBetuGraphItemClick
        RaiseEvent mnuKbSankiTsukiBetuGraphItemClick(sender, e)
    End Sub
    Private Sub mnuZaiShiwakeMenu_mnuKbZChartGraphItemClick(sender As Object, e As EventArgs) Handles mnuZaiShiwakeMenu.mnuKbZChartGraphItemClick
        RaiseEvent mnuKbZChartGraphItemClick(sender, e)
    End Sub
    Private Sub mnuZaiShiwakeMenu_mnuKcGokeiZandaka1ItemClick(sender As Object, e As EventArgs) Handles mnuZaiShiwakeMenu.mnuKcGokeiZandaka1ItemClick
        RaiseEvent mnuKcGokeiZandaka1ItemClick(sender, e)
    End Sub
    Private Sub mnuZaiShiwakeMenu_mnuKcGokeiZandaka2ItemClick(sender As Object, e As EventArgs) Handles mnuZaiShiwakeMenu.mnuKcGokeiZandaka2ItemClick
        RaiseEvent mnuKcGokeiZandaka2ItemClick(sender, e)
    End Sub
    Private Sub mnuZaiShiwakeMenu_mnuKcNikiHikakuShisanDogetsuItemClick(sender As Object, e As EventArgs) Handles mnuZaiShiwakeMenu.mnuKcNikiHikakuShisanDogetsuItemClick
        RaiseEvent mnuKcNikiHikakuShisanDogetsuItemClick(sender, e)
    End Sub
    Private Sub mnuZaiShiwakeMenu_mnuKcNikiHikakuShisanKimatsuItemClick(sender As Object, e As EventArgs) Handles mnuZaiShiwakeMenu.mnuKcNikiHikakuShisanKimatsuItemClick
        RaiseEvent mnuKcNikiHikakuShisanKimatsuItemClick(sender, e)
    End Sub
    Private Sub mnuZaiShiwakeMenu_mnuKcKamokuZandakaRengetsuItemClick(sender As Object, e As EventArgs) Handles mnuZaiShiwakeMenu.mnuKcKamokuZandakaRengetsuItemClick
        RaiseEvent mnuKcKamokuZandakaRengetsuItemClick(sender, e)
    End Sub
    Private Sub mnuZaiShiwakeMenu_mnuKcYosanhiRengetsuItemClick(sender As Object, e As EventArgs) Handles mnuZaiShiwakeMenu.mnuKcYosanhiRengetsuItemClick
        RaiseEvent mnuKcYosanhiRengetsuItemClick(sender, e)
    End Sub
    Private Sub mnuZaiShiwakeMenu_mnuKcYosanJissekiHikakuItemClick(sender As Object, e As EventArgs) Handles mnuZaiShiwakeMenu.mnuKcYosanJissekiHikakuItemClick
        RaiseEvent mnuKcYosanJissekiHikakuItemClick(sender, e)
    End Sub
    ''' <summary>
    ''' The error-check items follow the same pass-through pattern; any checking is done by whoever
    ''' handles the form event.
    ''' </summary>
    Private Sub mnuZaiShiwakeMenu_mnuKcShiwakeErrorCheckItemClick(sender As Object, e As EventArgs) Handles mnuZaiShiwakeMenu.mnuKcShiwakeErrorCheckItemClick
        RaiseEvent mnuKcShiwakeErrorCheckItemClick(sender, e)
    End Sub
    Private Sub mnuZaiShiwakeMenu_mnuKcShohizeiErrorCheckItemClick(sender As Object, e As EventArgs) Handles mnuZaiShiwakeMenu.mnuKcShohizeiErrorCheckItemClick
        RaiseEvent mnuKcShohizeiErrorCheckItemClick(sender, e)
    End Sub
    Private Sub mnuZaiShiwakeMenu_mnuKcShohizeiUchiwakeCheckItemClick(sender As Object, e As EventArgs) Handles mnuZaiShiwakeMenu.mnuKcShohizeiUchiwakeCheckItemClick
        RaiseEvent mnuKcShohizeiUchiwakeCheckItemClick(sender, e)
    End Sub
    Private Sub mnuZaiShiwakeMenu_mnuKsHikakuKessanshoOutputItemClick(sender As Object, e As EventArgs) Handles mnuZaiShiwakeMenu.mnuKsHikakuKessanshoOutputItemClick
        RaiseEvent mnuKsHikakuKessanshoOutputItemClick(sender, e)
    End Sub
    Private Sub mnuZaiShiwakeMenu_mnuKsKanrenItemClick(sender As Object, e As EventArgs) Handles mnuZaiShiwakeMenu.mnuKsKanrenItemClick
        RaiseEvent mnuKsKanrenItemClick(sender, e)
    End Sub
    Private Sub mnuZaiShiwakeMenu_mnuKsKessanshoOutputItemClick(sender As Object, e As EventArgs) Handles mnuZaiShiwakeMenu.mnuKsKessanshoOutputItemClick
        RaiseEvent mnuKsKessanshoOutputItemClick(sender, e)
    End Sub
    Private Sub mnuZaiShiwakeMenu_mnuKsSankiHikakuSonekiOutputItemClick(sender As Object, e As EventArgs) Handles mnuZaiShiwakeMenu.mnuKsSankiHikakuSonekiOutputItemClick
        RaiseEvent mnuKsSankiHikakuSonekiOutputItemClick(sender, e)
    End Sub
    Private Sub mnuZaiShiwakeMenu_mnuMonthShiryoItemClick(sender As Object, e As EventArgs) Handles mnuZaiShiwakeMenu.mnuMonthShiryoItemClick
        RaiseEvent mnuMonthShiryoItemClick(sender, e)
    End Sub
    Private Sub mnuZaiShiwakeMenu_mnuMsHojoKamokuInputItemClick(sender As Object, e As EventArgs) Handles mnuZaiShiwakeMenu.mnuMsHojoKamokuInputItemClick
        RaiseEvent mnuMsHojoKamokuInputItemClick(sender, e)
    End Sub
    Private Sub mnuZaiShiwakeMenu_mnuMsKakuninMarkInputItemClick(sender As Object, e As EventArgs) Handles mnuZaiShiwakeMenu.mnuMsKakuninMarkInputItemClick
        RaiseEvent mnuMsKakuninMarkInputItemClick(sender, e)
    End Sub
    Private Sub mnuZaiShiwakeMenu_mnuMsKanjoKamokuInputItemClick(sender As Object, e As EventArgs) Handles mnuZaiShiwakeMenu.mnuMsKanjoKamokuInputItemClick
        RaiseEvent mnuMsKanjoKamokuInputItemClick(sender, e)
    End Sub
    Private Sub mnuZaiShiwakeMenu_mnuMsKazeiKubunSortSetteiItemClick(sender As Object, e As EventArgs) Handles mnuZaiShiwakeMenu.mnuMsKazeiKubunSortSetteiItemClick
        RaiseEvent mnuMsKazeiKubunSortSetteiItemClick(sender, e)
    End Sub
    Private Sub mnuZaiShiwakeMenu_mnuMsShiwakeJishoInputItemClick(sender As Object, e As EventArgs) Handles mnuZaiShiwakeMenu.mnuMsShiwakeJishoInputItemClick
        RaiseEvent mnuMsShiwakeJishoInputItemClick(sender, e)
    End Sub
    Private Sub mnuZaiShiwakeMenu_mnuMsTekiyoInputItemClick(sender As Object, e As EventArgs) Handles mnuZaiShiwakeMenu.mnuMsTekiyoInputItemClick
        RaiseEvent mnuMsTekiyoInputItemClick(sender, e)
    End Sub
    Private Sub mnuZaiShiwakeMenu_mnuShiwakeMaisuItemClick(sender As Object, e As EventArgs) Handles mnuZaiShiwakeMenu.mnuShiwakeMaisuItemClick
        RaiseEvent mnuShiwakeMaisuItemClick(sender, e)
    End Sub
    Private Sub mnuZaiShiwakeMenu_mnuSwCheckListOutputItemClick(sender As Object, e As EventArgs) Handles mnuZaiShiwakeMenu.mnuSwCheckListOutputItemClick
        RaiseEvent mnuSwCheckListOutputItemClick(sender, e)
    End Sub
    Private Sub mnuZaiShiwakeMenu_mnuSwFukugoInputItemClick(sender As Object, e As EventArgs) Handles mnuZaiShiwakeMenu.mnuSwFukugoInputItemClick
        RaiseEvent mnuSwFukugoInputItemClick(sender, e)
    End Sub
    Private Sub mnuZaiShiwakeMenu_mnuSwFurikaeDenpyoOutputItemClick(sender As Object, e As EventArgs) Handles mnuZaiShiwakeMenu.mnuSwFurikaeDenpyoOutputItemClick
        RaiseEvent mnuSwFurikaeDenpyoOutputItemClick(sender, e)
    End Sub
    Private Sub mnuZaiShiwakeMenu_mnuSwKinoSelectItemClick(sender As Object, e As EventArgs) Handles mnuZaiShiwakeMenu.mnuSwKinoSelectItemClick
        RaiseEvent mnuSwKinoSelectItemClick(sender, e)
    End Sub
    Private Sub mnuZaiShiwakeMenu_mnuSwMotochoInputItemClick(sender As Object, e As EventArgs) Handles mnuZaiShiwakeMenu.mnuSwMotochoInputItemClick
        RaiseEvent mnuSwMotochoInputItemClick(sender, e)
    End Sub
    Private Sub mnuZaiShiwakeMenu_mnuSwNikkeihyoOutputItemClick(sender As Object, e As EventArgs) Handles mnuZaiShiwakeMenu.mnuSwNikkeihyoOutputItemClick
        RaiseEvent mnuSwNikkeihyoOutputItemClick(sender, e)
    End Sub
    Private Sub mnuZaiShiwakeMenu_mnuSwNikkichoInputItemClick(sender As Object, e As EventArgs) Handles mnuZaiShiwakeMenu.mnuSwNikkichoInputItemClick
        RaiseEvent mnuSwNikkichoInputItemClick(sender, e)
    End Sub
    Private Sub mnuZaiShiwakeMenu_mnuSwRenzokuSearchItemClick(sender As Object, e As EventArgs) Handles mnuZaiShiwakeMenu.mnuSwRenzokuSearchItemClick
        RaiseEvent mnuSwRenzokuSearchItemClick(sender, e)
    End Sub
    Private Sub mnuZaiShiwakeMenu_mnuSwSuitochoInputItemClick(sender As Object, e As EventArgs) Handles mnuZaiShiwakeMenu.mnuSwSuitochoInputItemClick
        RaiseEvent mnuSwSuitochoInputItemClick(sender, e)
    End Sub
    Private Sub mnuZaiShiwakeMenu_mnuSwZaimu2InputItemClick(sender As Object, e As EventArgs) Handles mnuZaiShiwakeMenu.mnuSwZaimu2InputItemClick
        RaiseEvent mnuSwZaimu2InputItemClick(sender, e)
    End Sub
    Private Sub mnuZaiShiwakeMenu_mnuTorokuTeiseiItemClick(sender As Object, e As EventArgs) Handles mnuZaiShiwakeMenu.mnuTorokuTeiseiItemClick
        RaiseEvent mnuTorokuTeiseiItemClick(sender, e)
    End Sub
    Private Sub mnuZaiShiwakeMenu_mnuSwKinoListMenuItemClick(sender As Object, e As EventArgs) Handles mnuZaiShiwakeMenu.mnuSwKinoListMenuItemClick
        RaiseEvent mnuSwKinoListMenuItemClick(sender, e)
    End Sub
    Private Sub mnuZaiShiwakeMenu_mnuSwInvoiceKeikasochiMenuItemClick(sender As Object, e As EventArgs) Handles mnuZaiShiwakeMenu.mnuSwInvoiceKeikasochiMenuItemClick
        RaiseEvent mnuSwInvoiceKeikasochiMenuItemClick(sender, e)
    End Sub
    ''' <summary>
    ''' The stacker menu items drop sender and e: duplicate raises ShiwakeStackerDuplicateEvent with
    ''' False, while the context-menu item at menuShiwakeStackerItem1 raises the same event with
    ''' True, so a handler can tell the two sources apart by the flag.
    ''' </summary>
    Private Sub mnuZaiShiwakeMenu_mnuSwStackerDuplicateMenuItemClick(sender As Object, e As EventArgs) Handles mnuZaiShiwakeMenu.mnuSwStackerDuplicateMenuItemClick
        RaiseEvent ShiwakeStackerDuplicateEvent(False)
    End Sub
    Private Sub mnuZaiShiwakeMenu_mnuSwStackerQuoteMenuItemClick(sender As Object, e As EventArgs) Handles mnuZaiShiwakeMenu.mnuSwStackerQuoteMenuItemClick
        RaiseEvent ShiwakeStackerQuoteEvent()
    End Sub
    Private Sub mnuZaiShiwakeMenu_mnuSwStackerClearMenuItemClick(sender As Object, e As EventArgs) Handles mnuZaiShiwakeMenu.mnuSwStackerClearMenuItemClick
        RaiseEvent ShiwakeStackerClearEvent()
    End Sub

    ''' <summary>
    ''' The four stacker context-menu items map to duplicate(True), clear, and ShiwakeDelete with
    ''' False or True; the menu and Ctrl+R clear paths raise the same ShiwakeStackerClearEvent with
    ''' no argument.
    ''' </summary>
    Private Sub menuShiwakestackerItem1_Click(sender As System.Object, e As System.EventArgs) Handles menuShiwakeStackerItem1.Click
        RaiseEvent ShiwakeStackerDuplicateEvent(True)
    End Sub
    Private Sub menuShiwakeStackerItem2_Click(sender As System.Object, e As System.EventArgs) Handles menuShiwakeStackerItem2.Click
        RaiseEvent ShiwakeStackerClearEvent()
    End Sub
    Private Sub menuShiwakeStackerItem3_Click(sender As System.Object, e As System.EventArgs) Handles menuShiwakeStackerItem3.Click
        RaiseEvent ShiwakeDelete(False)
    End Sub
    Private Sub menuShiwakeStackerItem4_Click(sender As System.Object, e As System.EventArgs) Handles menuShiwakeStackerItem4.Click
        RaiseEvent ShiwakeDelete(True)
    End Sub
#End Region

#Region "ShiwakeStacker"


#End Region

#Region "メニュー処理"

    ''' <summary>
    ''' These items are declared in a separate region but use the same relay pattern as the handlers
    ''' above.
    ''' </summary>
    Private Sub mnuZaiShiwakeMenu_mnuKcHibetsushukeiItemClick(sender As Object, e As EventArgs) Handles mnuZaiShiwakeMenu.mnuKcHibetsushukeiItemClick
        RaiseEvent mnuKcHibetsushukeiItemClick(sender, e)
    End Sub
    Private Sub mnuZaiShiwakeMenu_mnuKcKamokubetsuRengetsuShukeiItemClick(sender As Object, e As EventArgs) Handles mnuZaiShiwakeMenu.mnuKcKamokubetsuRengetsuShukeiItemClick
        RaiseEvent mnuKcKamokubetsuRengetsuShukeiItemClick(sender, e)
    End Sub
    Private Sub mnuZaiShiwakeMenu_mnuGtSuitochoOutputItemClick(sender As Object, e As EventArgs) Handles mnuZaiShiwakeMenu.mnuGtSuitochoOutputItemClick
        RaiseEvent mnuGtSuitochoOutputItemClick(sender, e)
    End Sub
#End Region

#End Region

#Region "Event Handler"

#Region "フォーム系"

    ''' <summary>
    ''' フォーム破棄時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiFwShiwakeInputBase_Disposed(sender As Object, e As System.EventArgs) Handles Me.Disposed
        ' All cleanup is skipped unless the Closed handler has already run. A form that is
        ' disposed without being closed keeps its data holder, menus and thread untouched.
        Try
            If Me.isClosedEnd = False Then
                Exit Try
            End If
            '排他エラー以外
            If Me.m_isExclusionError = False Then
                '残高表示位置情報を更新する
                If Not Me.BasicInfoData Is Nothing AndAlso _
                    Me.BasicInfoData.M_ZaiBasicInfo(0).RowState = DataRowState.Modified Then
                    ' The display positions are written back only when the first M_ZaiBasicInfo
                    ' row is in the Modified state, so an unchanged layout causes no call. The
                    ' code indexes row 0 directly and therefore expects at least one row.
                    Dim zaiZandakaHyoujiLogicGW As New ZaiFwZandakaPopupLogicGW
                    zaiZandakaHyoujiLogicGW.SetZandakaDispInfo(Me.UserContext, _
                     BasicInfoData.M_ZaiBasicInfo(0).ZandakaDispPosition, Me.BasicInfoData.M_ZaiBasicInfo(0).ZandakaDispEmbedPosition)
                End If
                'データを破棄するときの処理をする場合
                If Me.m_isDataDispose = True Then
                    ' The user-count update runs before the shared data holder is handed to the
                    ' disposal utility and then cleared further down.
                    Me.UpdateTorihikisakiGuideUserCount()
                    ZaiFwUIUtil.ShiwakeInputBaseDataHolderDataDispose(Me.m_ShiwakeInputBaseDataHolder)
                End If
            End If
            ' The stacker owner is passed to SetAllControlContextMenu with False before its
            ' reference is dropped at the end of this block.
            If Me.menuStackerItemOwner IsNot Nothing Then
                Me.SetAllControlContextMenu(Me.menuStackerItemOwner, False)
            End If
            ' The context menu attached to the stacker owner is disposed and detached, so the
            ' owner control no longer holds a menu that belongs to this form.
            If Not Me.menuShiwakeStackerOwner Is Nothing AndAlso Not Me.menuShiwakeStackerOwner.ContextMenuStrip Is Nothing Then
                Me.menuShiwakeStackerOwner.ContextMenuStrip.Dispose()
                Me.menuShiwakeStackerOwner.ContextMenuStrip = Nothing
            End If
            If Not Me.mnuZaiShiwakeMenu Is Nothing Then
                Me.mnuZaiShiwakeMenu.Dispose()
            End If
            ' The owner fields are set to Nothing after the disposals above. Because
            ' mnuZaiShiwakeMenu is bound with Handles, clearing it also removes every relay
            ' handler at the top of this file.
            Me.menuStackerItemOwner = Nothing
            Me.menuShiwakeStackerOwner = Nothing
            Me.mnuZaiShiwakeMenu = Nothing
            '誰もプログレスバーを使っていなければ削除する
            If Not Me.myProgress Is Nothing Then
                Me.myProgress.Dispose()
                Me.myProgress = Nothing
            End If
            ' Clearing m_CurrentImplantGuide also detaches its Leave handler, because the field is
            ' declared WithEvents.
            Me.m_CurrentImplantGuide = Nothing
            Me.exParam = Nothing
            Me.m_FwkKazeiData = Nothing
            Me.m_FwkZeiritsuData = Nothing
            Me.m_ShiwakeJishoMeisai = Nothing
            Me.m_ShiwakeInputBaseDataHolder = Nothing
            ' The members of backupGuideData are cleared one by one before the object itself is
            ' released.
            Me.backupGuideData.CurrentImplantGuide = Nothing
            Me.backupGuideData.CurrentImplantGuideTargetControl = Nothing
            Me.backupGuideData.CurrentImplantGuideBackUpData = Nothing
            Me.backupGuideData.SuitochoTanitsuJishoBackupData = Nothing
            Me.backupGuideData = Nothing
            ' The amount label is disposed only when Calculator1 still exists; both fields are set
            ' to Nothing in every case.
            If Not Me.Calculator1 Is Nothing Then
                If Not Me.lblCalculatorDisplayKingaku Is Nothing Then
                    Me.lblCalculatorDisplayKingaku.Dispose()
                End If
                Me.Calculator1.Dispose()
            End If
            Me.lblCalculatorDisplayKingaku = Nothing
            Me.Calculator1 = Nothing
            ' The licence collection is emptied before the field is cleared.
            If Not m_licenceInfo Is Nothing Then
                m_licenceInfo.Clear()
            End If
            Me.m_licenceInfo = Nothing
            ' Thread.Abort raises ThreadAbortException on the worker thread to stop it; the
            ' reference is then dropped whether or not a thread existed.
            If Me.jalnorexIDThread IsNot Nothing Then
                Me.jalnorexIDThread.Abort()
            End If
            Me.jalnorexIDThread = Nothing
        Catch ex As Exception
            ' Any failure in the cleanup stops the remaining steps and is reported in a dialog
            ' instead of being thrown out of Dispose.
            Jalnorex.Ixvorio.Framework.UI.UIUtil.ShowErrorMessage("仕訳入力画面破棄時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' フォームが閉じたとき
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiFwShiwakeInputBase_Closed(sender As Object, e As System.EventArgs) Handles Me.Closed
        ' Setting this flag is what allows the Disposed handler above to do its cleanup, so Closed
        ' must fire before Disposed.
        Me.isClosedEnd = True
    End Sub

#End Region

#Region "ボタン系"

    ''' <summary>
    ''' Theme support is switched off while the button has focus so that the DeepSkyBlue BackColor2
    ''' is actually drawn; Leave restores the system colour and theming.
    ''' </summary>
    Private Sub btnBaseAffirmation_Enter(sender As System.Object, e As System.EventArgs) Handles btnBaseAffirmation.Enter
        Me.btnBaseAffirmation.Appearance.BackColor2 = Color.DeepSkyBlue
        Me.btnBaseAffirmation.SupportThemes = False
    End Sub
    Private Sub btnBaseAffirmation_Leave(sender As System.Object, e As System.EventArgs) Handles btnBaseAffirmation.Leave
        Me.btnBaseAffirmation.Appearance.BackColor2 = SystemColors.Control
        Me.btnBaseAffirmation.SupportThemes = True
    End Sub
#End Region

#Region "コンテキストメニュー"
    ''' <summary>
    ''' The guide's Leave is forwarded as the form's CurrentImplantGuide_Leave event, with the guide
    ''' control as sender.
    ''' </summary>
    Private Sub m_CurrentImplantGuide_Leave(sender As System.Object, e As System.EventArgs) Handles m_CurrentImplantGuide.Leave
        RaiseEvent CurrentImplantGuide_Leave(sender, e)
    End Sub

#End Region

#End Region

#Region "ButtonHandlers"
    ''' <summary>
    ''' The button only raises ShowReciptImageEvent; opening the receipt window is left to the
    ''' event's subscribers.
    ''' </summary>
    Private Sub btnAlt_Z_Click(sender As System.Object, e As System.EventArgs) Handles btnAlt_Z.Click
        '証憑を表示するイベント
        RaiseEvent ShowReciptImageEvent(sender, e)

    End Sub

#End Region

#Region "frmReciptImage"
    ''' <summary>
    ''' Disposing the receipt window and setting the WithEvents field to Nothing also unhooks this
    ''' FormClosed handler from the closed instance.
    ''' </summary>
    Private Sub frmReciptImage_FormClosed(sender As Object, e As EventArgs) Handles frmReciptImage.FormClosed
        Try
            Me.frmReciptImage.Dispose()
            Me.frmReciptImage = Nothing
        Catch ex As Exception
            ' An exception from disposal is shown in a dialog and not rethrown, so the rest of the
            ' form keeps working.
            Jalnorex.Ixvorio.Framework.UI.UIUtil.ShowErrorMessage("証憑ウィンドウ表示の終了後に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region


#Region "グローバルキー動作制御(仕訳入力画面)"
    ''' <summary>フォーム上のキー押下を検知して処理制御する(F1～F7,PageUp,PageDownは各コントロール上で制御する)</summary>
    Private Sub frmZaiFwShiwakeInputBase_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        ' A form-level KeyDown sees keys pressed inside child controls only when KeyPreview is
        ' enabled. Each shortcut sets e.Handled so the key is not processed further. Handlers run
        ' synchronously inside RaiseEvent, so their exceptions are caught by this Try.
        Try
            ' Only Ctrl combinations are handled. The checks are separate Ifs, but since KeyCode
            ' holds a single key, at most one of them fires per press.
            If e.Control Then
                If (e.KeyCode = Keys.F) Then
                    ' Ctrl+F raises the same event as the continuous-search menu item, but with
                    ' the KeyEventArgs passed as e.
                    RaiseEvent mnuSwRenzokuSearchItemClick(sender, e)
                    e.Handled = True
                End If
                If e.KeyCode = Keys.K Then
                    'Ctrl+Kで決算区分の値を変更する
                    RaiseEvent KessanKbnChangeEvent()
                    e.Handled = True
                End If
                ' The Ctrl+D, Ctrl+Q and Ctrl+R stacker shortcuts are active only when IsVerR07 is
                ' True; otherwise these keys fall through unhandled.
                If Me.IsVerR07 = True Then
                    If (e.KeyCode = Keys.D) Then
                        ' Ctrl+D passes False, the same flag as the duplicate menu item, not the
                        ' True used by the stacker context-menu item.
                        RaiseEvent ShiwakeStackerDuplicateEvent(False)
                        e.Handled = True
                    End If
                    If (e.KeyCode = Keys.Q) Then
                        RaiseEvent ShiwakeStackerQuoteEvent()
                        e.Handled = True
                    End If
                    If (e.KeyCode = Keys.R) Then
                        RaiseEvent ShiwakeStackerClearEvent()
                        e.Handled = True
                    End If
                End If
            End If
        Catch ex As Exception
            Jalnorex.Ixvorio.Framework.UI.UIUtil.ShowErrorMessage("キー押下時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>期間指定ボタン押下時の処理</summary>
    Private Sub btnAlt_S_Click(sender As System.Object, e As System.EventArgs) Handles btnAlt_S.Click

        ' Nothing happens when the period selector is hidden or disabled, so the button can be
        ' pressed safely while the selector is unavailable.
        Try

            '期間指定コントロールを表示中なら
            If (Me.GetsujiSelector1.Visible AndAlso Me.GetsujiSelector1.Enabled) Then
                '期間指定コントロールをフォーカス設定
                Me.GetsujiSelector1.KikanSelect()
            End If

        Catch ex As Exception
            Jalnorex.Ixvorio.Framework.UI.UIUtil.ShowErrorMessage("期間指定ボタン押下時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' This handler has no Handles clause, so it runs only for controls it has been attached to
    ''' with AddHandler. It raises duplicate with False, like the menu item and Ctrl+D.
    ''' </summary>
    Private Sub ContextMenuShiwakeStackerDuplicate_Click(sender As Object, e As EventArgs)
        ' Exceptions thrown by subscribers of ShiwakeStackerDuplicateEvent come back through
        ' RaiseEvent and are shown in the copy-error dialog.
        Try
            RaiseEvent ShiwakeStackerDuplicateEvent(False)
        Catch ex As Exception
            Jalnorex.Ixvorio.Framework.UI.UIUtil.ShowErrorMessage("入力欄の仕訳コピー処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try
    End Sub

#End Region

End Class
