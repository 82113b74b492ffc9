' Handles the function keys and the confirm button of a journal-dictionary entry form, and manages
' the labels and enabled state of the function-key bar (uclBaseFunction) that those handlers
' depend on. Every function-key handler except F4 first checks its key's Enabled flag on
' uclBaseFunction, so the state set by InitFunctionKey, SetFunction and ClearFunction decides
' which key actions can run at all. The handlers move between detail rows through ScrollDenpyo,
' CurrentMeisaiIndex and the vsbDenpyoIchiran scrollbar. They open the list and search forms
' through FormController.OpenReplace, passing the shared m_ShiwakeInputBaseDataHolder, or they
' close this form. Each event handler wraps its body in Try/Catch and reports exceptions through
' UIUtil.ShowErrorMessage instead of letting them propagate.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway

Partial Public Class frmZaiMsShiwakeJishoZaimu2Input
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwShiwakeInputBase

#Region "ImprementHandleMethod"

#Region " Imprement Handle Method Group (frmZaiFwShiwakeInputBase.vb)"

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' [確認]ボタンにフォーカスが遷移してきた時に発生します 
    ''' </summary>
    ''' <history>
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Private Sub btnBaseAffirmation_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBaseAffirmation.Enter

        ' When focus reaches the confirm button, the implant guide area is switched off and
        ' isForwardTabMove is cleared. This handler only writes both values, which are form-level
        ' state.
        Try
            ChangeImplantGuideArea(False)
            isForwardTabMove = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタンにフォーカスした時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' [確認]ボタン押下時に発生します 
    ''' </summary>
    ''' <history>
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Private Sub btnBaseAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBaseAffirmation.Click

        Try
            ' The flag is set before Close so that it is already true while the form closes. F12
            ' calls Close without setting it, so the flag is what tells a confirm exit apart from
            ' a plain exit.
            isBaseAffirmationClick = True
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタンクリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' [F4:電卓]キー押下時に発生します 
    ''' </summary>
    ''' <history>
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Private Sub frmZaiMsShiwakeJishoZaimu2Input_F4KeyDown() Handles Me.F4KeyDown
        Try
            ' The tax-amount field opens the calculator only when it is not view-only and not
            ' frozen. If it uses overwrite mode but overwrite is not currently on, the key does
            ' nothing. For example, UseOverWrite=True with IsOverWrite=False exits before any
            ' calculator is shown.
            If Me.ActiveControl Is txtShohizeigaku AndAlso Not txtShohizeigaku.ViewOnly Then
                If txtShohizeigaku.UseOverWrite AndAlso Not txtShohizeigaku.IsOverWrite Then
                    Exit Sub
                End If
                ' The Then branch is empty, so a frozen value gets no calculator; only an unfrozen
                ' value reaches ShowCalculator.
                If txtShohizeigaku.IsValueFreeze Then
                Else
                    ShowCalculator(txtShohizeigaku)
                End If
            ElseIf Me.ActiveControl Is txtKingaku Then
                ShowCalculator(txtKingaku)

            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F4:電卓が押下された時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' [F5:削除]キー押下時に発生します 
    ''' </summary>
    ''' <history>
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Private Sub frmZaiMsShiwakeJishoZaimu2Input_F5KeyDown() Handles Me.F5KeyDown
        Try
            ' F5Enabled is cleared by InitFunctionKey when there are no detail rows or the input
            ' area is not in Edit mode, so in those states delete is a no-op even if the key is
            ' pressed.
            If Not uclBaseFunction.F5Enabled Then
                Exit Sub
            End If
            ' With no current voucher there is nothing to delete, so the method returns before the
            ' confirmation prompt is shown.
            If CurrentShiwakeDenpyo Is Nothing Then
                Exit Sub
            End If

            ' Deletion runs only when the user answers Yes to the "Zai_Con_Delete" message; any
            ' other answer leaves the data and the grid untouched.
            If (UIUtil.ShowMessage(UserContext, "Zai_Con_Delete", "", "", "", "", "", "") = System.Windows.Forms.DialogResult.Yes) Then
                ' Repainting of the detail grid is suspended while the delete and rebind change
                ' its rows. It is restored at the end and also in the Catch block, so the grid
                ' cannot stay frozen after an exception.
                dgdShiwakeJishoMeisai.Redraw = False

                Me.DeleteShiwakeDenpyo()

                ' The rows are rebound after the delete so that the grid reflects the removed
                ' voucher before the input area is redrawn.
                ReBindShiwakeDenpyo(False)


                dgdShiwakeJishoMeisai.Redraw = True
                ' The input area is redisplayed at the current index with False. The SF8 insert
                ' handler calls the same method with True.
                Me.ShowInputAreaByIndex(CurrentMeisaiIndex, False)

                'パラメータにfalseを渡す事により、OtherTable初期化せずに保持し続ける
                isMeisaiModified = True
            End If
        Catch ex As Exception
            ' Repainting is turned back on before the error message, because the exception may
            ' have skipped the normal restore.
            dgdShiwakeJishoMeisai.Redraw = True
            UIUtil.ShowErrorMessage("F5:削除が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' [F6:追加]キー押下時に発生します 
    ''' </summary>
    ''' <history>
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Private Sub frmZaiMsShiwakeJishoZaimu2Input_F6KeyDown() Handles Me.F6KeyDown
        Try
            If Not uclBaseFunction.F6Enabled Then
                Exit Sub
            End If
            ' The target passed to ScrollDenpyo equals the row count, one position past the last
            ' existing row. For example, with 3 rows (indexes 0 to 2) it passes 3. Focus then
            ' moves to the debit account code, so entry starts there.
            ScrollDenpyo(Me.ShiwakeJishoMeisaiView.V_ZaiShiwakeJishoMeisai.Count)
            uclKariKamokuCode.Focus()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F6:追加が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' [F7:既存辞書]キー押下時に発生します 
    ''' </summary>
    ''' <history>
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Private Sub uclBaseFunction_F7KeyDown() Handles uclBaseFunction.F7KeyDown
        Try
            ' This guard reads the same function-bar control through MyBase; F7Enabled is only
            ' ever switched by SetFunction and ClearFunction.
            If Not MyBase.uclBaseFunction.F7Enabled Then
                Exit Sub
            End If

            '####キー情報を変更するため再検索
            Me.beforeJishoID = Me.JishoID

            ' The list holder is configured for display entry style, with TransitionKbn on and
            ' IsAllClose off. It is placed in the shared m_ShiwakeInputBaseDataHolder.DataHolder
            ' slot, which SF7 also overwrites, so the slot holds whichever holder was set most
            ' recently.
            Dim dataHolder As New ZaiMsShiwakeJishoListHolder
            dataHolder.EntryStyle = EntryStyles.Disp
            dataHolder.TransitionKbn = True

            dataHolder.IsAllClose = False

            Me.m_ShiwakeInputBaseDataHolder.DataHolder = dataHolder
            ' The list form replaces this one and receives this form as the caller along with the
            ' shared holder, which carries the list holder just assigned.
            FormController.Instance.OpenReplace("frmZaiMsShiwakeJishoList", Me, Me.m_ShiwakeInputBaseDataHolder)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F7:既存辞書が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' [F8:前の伝票]キー押下時に発生します 
    ''' </summary>
    ''' <history>
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Private Sub frmZaiMsShiwakeJishoZaimu2Input_F8KeyDown() Handles Me.F8KeyDown
        Try


            If Not uclBaseFunction.F8Enabled Then
                Exit Sub
            End If

            ' The move back happens only when the current index is above 0. The target comes from
            ' the scrollbar value, not from CurrentMeisaiIndex, so the two are expected to agree.
            ' For example, index 2 with scrollbar value 2 gives ScrollDenpyo(1), and index 0 does
            ' nothing.
            If 0 < Me.CurrentMeisaiIndex Then
                ScrollDenpyo(Me.vsbDenpyoIchiran.Value - 1)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F8:前の伝票が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' [F9:次の伝票]キー押下時に発生します 
    ''' </summary>
    ''' <history>
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Private Sub frmZaiMsShiwakeJishoZaimu2Input_F9KeyDown() Handles Me.F9KeyDown
        Try


            If Not uclBaseFunction.F9Enabled Then
                Exit Sub
            End If

            ' The move forward happens only while the current index is below the last row. For
            ' example, with Count=5, index 3 moves to scrollbar value+1 and index 4 does nothing.
            ' With no rows the limit is -1, so no move happens for any index of 0 or more.
            If Me.CurrentMeisaiIndex < Me.ShiwakeJishoMeisaiView.V_ZaiShiwakeJishoMeisai.Count - 1 Then
                ScrollDenpyo(Me.vsbDenpyoIchiran.Value + 1)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F9:次の伝票が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' [F10:確認]キー押下時に発生します 
    ''' </summary>
    ''' <history>
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        Try

            If Not uclBaseFunction.F10Enabled Then
                Exit Sub
            End If

            ' ContainerControl.Validate runs validation for the focused control and returns False
            ' if validation was cancelled, in which case the form is not confirmed.
            If Not Me.Validate() Then
                Exit Sub
            End If

            ' The button's click handler is called directly, so F10 follows the same path: set the
            ' confirm flag, then close.
            btnBaseAffirmation_Click(MyBase.btnBaseAffirmation, New System.EventArgs())
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F10:確認が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' [F12:終了]キー押下時に発生します 
    ''' </summary>
    ''' <history>
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try


            If Not uclBaseFunction.F12Enabled Then
                Exit Sub
            End If

            ' F12 closes only this form and leaves isBaseAffirmationClick unchanged, unlike the
            ' confirm path.
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12:終了が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' [SHIFT + F7:仕訳検索]キー押下時に発生します 
    ''' </summary>
    ''' <history>
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Private Sub frmZaiMsShiwakeJishoZaimu2Input_SF7KeyDown() Handles Me.SF7KeyDown
        Try


            If Not uclBaseFunction.SF7Enabled Then
                Exit Sub
            End If

            ' Only EntryStyle is set on the search holder. It replaces whatever holder F7 left in
            ' the shared DataHolder slot before the search form is opened in place of this one.
            Dim dataHolder As New ZaiMsShiwakeJishoShiwakeSearchShijiHolder
            dataHolder.EntryStyle = EntryStyles.Disp
            Me.m_ShiwakeInputBaseDataHolder.DataHolder = dataHolder
            FormController.Instance.OpenReplace("frmZaiMsShiwakeJishoShiwakeSearchShiji", Me, Me.m_ShiwakeInputBaseDataHolder)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF7:仕訳検索が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' [SHIFT + F8:挿入]キー押下時に発生します 
    ''' </summary>
    ''' <history>
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Private Sub frmZaiMsShiwakeJishoZaimu2Input_SF8KeyDown() Handles Me.SF8KeyDown
        Try
            If Not uclBaseFunction.SF8Enabled Then
                Exit Sub
            End If

            ' True is passed here, where the delete path passes False. InitFunctionKey disables
            ' SF8 when there are no rows or the input area is in Add mode.
            Me.ShowInputAreaByIndex(CurrentMeisaiIndex, True)
            uclKariKamokuCode.Focus()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF8:挿入が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' [SHIFT + F9:摘要切替]キー押下時に発生します 
    ''' </summary>
    ''' <history>
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Private Sub frmZaiMsShiwakeJishoZaimu2Input_SF9KeyDown() Handles Me.SF9KeyDown
        Try


            If Not uclBaseFunction.SF9Enabled Then
                Exit Sub
            End If

            ' SF9 is enabled by InitFunctionKey only while uclTekiyo has focus, so this switch of
            ' the summary guide normally runs with that control active.
            uclTekiyo.DrawNextGuide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF9:摘要切替が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' [SHIFT + F12:全終了]キー押下時に発生します 
    ''' </summary>
    ''' <history>
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Private Sub uclBaseFunction_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
        Try
            If Not uclBaseFunction.SF12Enabled Then
                Exit Sub
            End If

            ' SF12 asks FormController to close all forms, whereas F12 closes only this one.
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12:全終了が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#End Region

#Region "補助メソッド(frmZaiFwShiwakeInputBase.vb)"

#Region " FunctionKey procedure "

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''  フォームが触られる時に、フォームのFunctionKeyを変更するため、呼び出されます。
    ''' </summary>
    ''' <param name="fType">有効らするファンクションキー</param>
    ''' <param name="dispVal">キー表示文字列</param>
    ''' <remarks></remarks>
    '''	<history>
    ''' </history>
    ''' --------------------------------------------------------------------------------
    Private Sub SetFunction(ByVal fType As FunctionType, Optional ByVal dispVal As String = "")
        ' For F2, F3, F5, F7, F8, F9, SF7, SF8 and SF9, an empty dispVal falls back to the
        ' matching *KeyDisp property. The other keys take dispVal exactly as given, so the default
        ' argument leaves their label empty while still enabling them. For example,
        ' SetFunction(F8Key) shows F8KeyDisp, but SetFunction(F4Key) shows an empty label. SF12
        ' ignores dispVal.
        Select Case fType
            Case FunctionType.F1Key
                Me.uclBaseFunction.F1KeyText = dispVal
                Me.uclBaseFunction.F1Enabled = True

            Case FunctionType.F2Key
                ' dispVal must not be Nothing for these keys, because Equals is called on it
                ' directly.
                If dispVal.Equals(String.Empty) Then
                    Me.uclBaseFunction.F2KeyText = Me.F2KeyDisp
                Else
                    Me.uclBaseFunction.F2KeyText = dispVal
                End If
                Me.uclBaseFunction.F2Enabled = True

            Case FunctionType.F3Key
                If dispVal.Equals(String.Empty) Then
                    Me.uclBaseFunction.F3KeyText = Me.F3KeyDisp
                Else
                    Me.uclBaseFunction.F3KeyText = dispVal
                End If
                Me.uclBaseFunction.F3Enabled = True

            Case FunctionType.F4Key
                Me.uclBaseFunction.F4KeyText = dispVal
                Me.uclBaseFunction.F4Enabled = True

            Case FunctionType.F5Key
                If dispVal.Equals(String.Empty) Then
                    Me.uclBaseFunction.F5KeyText = Me.F5KeyDisp
                Else
                    Me.uclBaseFunction.F5KeyText = dispVal
                End If
                Me.uclBaseFunction.F5Enabled = True

            Case FunctionType.F6Key
                Me.uclBaseFunction.F6KeyText = dispVal
                Me.uclBaseFunction.F6Enabled = True

            Case FunctionType.F7Key
                If dispVal.Equals(String.Empty) Then
                    Me.uclBaseFunction.F7KeyText = Me.F7KeyDisp
                Else
                    Me.uclBaseFunction.F7KeyText = dispVal
                End If
                Me.uclBaseFunction.F7Enabled = True

            Case FunctionType.F8Key
                If dispVal.Equals(String.Empty) Then
                    Me.uclBaseFunction.F8KeyText = Me.F8KeyDisp
                Else
                    Me.uclBaseFunction.F8KeyText = dispVal
                End If
                Me.uclBaseFunction.F8Enabled = True

            Case FunctionType.F9Key
                If dispVal.Equals(String.Empty) Then
                    Me.uclBaseFunction.F9KeyText = Me.F9KeyDisp
                Else
                    Me.uclBaseFunction.F9KeyText = dispVal
                End If
                Me.uclBaseFunction.F9Enabled = True

            Case FunctionType.F10Key
                Me.uclBaseFunction.F10KeyText = dispVal
                Me.uclBaseFunction.F10Enabled = True

            Case FunctionType.F11Key
                Me.uclBaseFunction.F11KeyText = dispVal
                Me.uclBaseFunction.F11Enabled = True

            Case FunctionType.F12Key
                Me.uclBaseFunction.F12KeyText = dispVal
                Me.uclBaseFunction.F12Enabled = True

            Case FunctionType.SF1Key
                Me.uclBaseFunction.SF1KeyText = dispVal
                Me.uclBaseFunction.SF1Enabled = True

            Case FunctionType.SF2Key
                Me.uclBaseFunction.SF2KeyText = dispVal
                Me.uclBaseFunction.SF2Enabled = True

            Case FunctionType.SF3Key
                Me.uclBaseFunction.SF3KeyText = dispVal
                Me.uclBaseFunction.SF3Enabled = True

            Case FunctionType.SF4Key
                Me.uclBaseFunction.SF4KeyText = dispVal
                Me.uclBaseFunction.SF4Enabled = True

            Case FunctionType.SF5Key
                Me.uclBaseFunction.SF5KeyText = dispVal
                Me.uclBaseFunction.SF5Enabled = True

            Case FunctionType.SF6Key
                Me.uclBaseFunction.SF6KeyText = dispVal
                Me.uclBaseFunction.SF6Enabled = True

            Case FunctionType.SF7Key
                If dispVal.Equals(String.Empty) Then
                    Me.uclBaseFunction.SF7KeyText = Me.SF7KeyDisp
                Else
                    Me.uclBaseFunction.SF7KeyText = dispVal
                End If
                Me.uclBaseFunction.SF7Enabled = True

            Case FunctionType.SF8Key
                If dispVal.Equals(String.Empty) Then
                    Me.uclBaseFunction.SF8KeyText = Me.SF8KeyDisp
                Else
                    Me.uclBaseFunction.SF8KeyText = dispVal
                End If
                Me.uclBaseFunction.SF8Enabled = True

            Case FunctionType.SF9Key
                If dispVal.Equals(String.Empty) Then
                    Me.uclBaseFunction.SF9KeyText = Me.SF9KeyDisp
                Else
                    Me.uclBaseFunction.SF9KeyText = dispVal
                End If
                Me.uclBaseFunction.SF9Enabled = True

            Case FunctionType.SF10Key
                Me.uclBaseFunction.SF10KeyText = dispVal
                Me.uclBaseFunction.SF10Enabled = True

            Case FunctionType.SF11Key
                Me.uclBaseFunction.SF11KeyText = dispVal
                Me.uclBaseFunction.SF11Enabled = True

            Case FunctionType.SF12Key
                ' SF12 always takes SF12KeyDisp, whatever dispVal was passed.
                Me.uclBaseFunction.SF12KeyText = Me.SF12KeyDisp
                Me.uclBaseFunction.SF12Enabled = True

        End Select
    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''  フォームが触られる時に、フォームのFunctionKeyを変更するため、呼び出されます。
    ''' </summary>
    ''' <param name="fType">無効らするファンクションキー</param>
    ''' <remarks></remarks>
    '''	<history>
    ''' </history>
    ''' --------------------------------------------------------------------------------
    Private Sub ClearFunction(ByVal fType As FunctionType)
        ' Each listed key gets an empty label and is disabled. Because the key handlers test these
        ' Enabled flags, clearing a key also stops its action, not just its label. A value
        ' matching no case changes nothing.
        Select Case fType
            Case FunctionType.F1Key
                Me.uclBaseFunction.F1KeyText = String.Empty
                Me.uclBaseFunction.F1Enabled = False

            Case FunctionType.F2Key
                Me.uclBaseFunction.F2KeyText = String.Empty
                Me.uclBaseFunction.F2Enabled = False

            Case FunctionType.F3Key
                Me.uclBaseFunction.F3KeyText = String.Empty
                Me.uclBaseFunction.F3Enabled = False

            Case FunctionType.F4Key
                Me.uclBaseFunction.F4KeyText = String.Empty
                Me.uclBaseFunction.F4Enabled = False

            Case FunctionType.F5Key
                Me.uclBaseFunction.F5KeyText = String.Empty
                Me.uclBaseFunction.F5Enabled = False

            Case FunctionType.F6Key
                Me.uclBaseFunction.F6KeyText = String.Empty
                Me.uclBaseFunction.F6Enabled = False

            Case FunctionType.F7Key
                Me.uclBaseFunction.F7KeyText = String.Empty
                Me.uclBaseFunction.F7Enabled = False

            Case FunctionType.F8Key
                Me.uclBaseFunction.F8KeyText = String.Empty
                Me.uclBaseFunction.F8Enabled = False

            Case FunctionType.F9Key
                Me.uclBaseFunction.F9KeyText = String.Empty
                Me.uclBaseFunction.F9Enabled = False

            Case FunctionType.F10Key
                Me.uclBaseFunction.F10KeyText = String.Empty
                Me.uclBaseFunction.F10Enabled = False

            Case FunctionType.F11Key
                Me.uclBaseFunction.F11KeyText = String.Empty
                Me.uclBaseFunction.F11Enabled = False

            Case FunctionType.F12Key
                Me.uclBaseFunction.F12KeyText = String.Empty
                Me.uclBaseFunction.F12Enabled = False

            Case FunctionType.SF1Key
                Me.uclBaseFunction.SF1KeyText = String.Empty
                Me.uclBaseFunction.SF1Enabled = False

            Case FunctionType.SF2Key
                Me.uclBaseFunction.SF2KeyText = String.Empty
                Me.uclBaseFunction.SF2Enabled = False

            Case FunctionType.SF3Key
                Me.uclBaseFunction.SF3KeyText = String.Empty
                Me.uclBaseFunction.SF3Enabled = False

            Case FunctionType.SF4Key
                Me.uclBaseFunction.SF4KeyText = String.Empty
                Me.uclBaseFunction.SF4Enabled = False

            Case FunctionType.SF5Key
                Me.uclBaseFunction.SF5KeyText = String.Empty
                Me.uclBaseFunction.SF5Enabled = False

            Case FunctionType.SF6Key
                Me.uclBaseFunction.SF6KeyText = String.Empty
                Me.uclBaseFunction.SF6Enabled = False

            Case FunctionType.SF7Key
                Me.uclBaseFunction.SF7KeyText = String.Empty
                Me.uclBaseFunction.SF7Enabled = False

            Case FunctionType.SF8Key
                Me.uclBaseFunction.SF8KeyText = String.Empty
                Me.uclBaseFunction.SF8Enabled = False

            Case FunctionType.SF9Key
                Me.uclBaseFunction.SF9KeyText = String.Empty
                Me.uclBaseFunction.SF9Enabled = False

            Case FunctionType.SF10Key
                Me.uclBaseFunction.SF10KeyText = String.Empty
                Me.uclBaseFunction.SF10Enabled = False

            Case FunctionType.SF11Key
                Me.uclBaseFunction.SF11KeyText = String.Empty
                Me.uclBaseFunction.SF11Enabled = False

            Case FunctionType.SF12Key
                Me.uclBaseFunction.SF12KeyText = String.Empty
                Me.uclBaseFunction.SF12Enabled = False
        End Select
    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    ''' 初期時に全ファンクションキー無効にする
    ''' </summary>
    ''' <remarks></remarks>
    '''	<history>
    ''' </history>
    ''' --------------------------------------------------------------------------------
    Private Sub InitFunctionKey()
        ' F2, F3 and SF9 are cleared first and are re-enabled at the end only for the entry
        ' controls listed there. This order means they end up enabled only when the final block
        ' sets them.
        ClearFunction(FunctionType.F2Key)
        ClearFunction(FunctionType.F3Key)
        ClearFunction(FunctionType.SF9Key)

        ' With no detail rows, delete, previous, next and insert are all disabled. Otherwise
        ' previous and next are enabled, delete is enabled only in Edit mode, and insert is
        ' disabled only in Add mode.
        If Me.ShiwakeJishoMeisaiView.V_ZaiShiwakeJishoMeisai.Count = 0 Then
            ClearFunction(FunctionType.F5Key)
            ClearFunction(FunctionType.F8Key)
            ClearFunction(FunctionType.F9Key)
            ClearFunction(FunctionType.SF8Key)
        Else
            SetFunction(FunctionType.F8Key)
            SetFunction(FunctionType.F9Key)
            If CurrentInputAreaMode = InputAreaMode.Edit Then
                SetFunction(FunctionType.F5Key)
            Else
                ClearFunction(FunctionType.F5Key)
            End If

            If CurrentInputAreaMode = InputAreaMode.Add Then
                ClearFunction(FunctionType.SF8Key)
            Else
                SetFunction(FunctionType.SF8Key)
            End If
        End If

        ' With no active control, F2, F3 and SF9 stay cleared from the start of the method.
        If Not (Me.ActiveControl Is Nothing) Then
            ' Controls are matched by Name rather than by reference, so any active control whose
            ' Name equals one of these entry fields enables F2 and F3.
            If Me.ActiveControl.Name.Equals(uclKariKamokuCode.Name) OrElse
            Me.ActiveControl.Name.Equals(uclKashiKamokuCode.Name) OrElse
            Me.ActiveControl.Name.Equals(uclKariHojoCode.Name) OrElse
            Me.ActiveControl.Name.Equals(uclKashiHojoCode.Name) OrElse
            Me.ActiveControl.Name.Equals(uclKariBumonCode.Name) OrElse
            Me.ActiveControl.Name.Equals(uclKashiBumonCode.Name) OrElse
            Me.ActiveControl.Name.Equals(uclKariInputKbn.Name) OrElse
            Me.ActiveControl.Name.Equals(uclKariZeiritsuKbn.Name) OrElse
            Me.ActiveControl.Name.Equals(uclKariKazeiKbn.Name) OrElse
            Me.ActiveControl.Name.Equals(uclKashiInputKbn.Name) OrElse
            Me.ActiveControl.Name.Equals(uclKashiZeiritsuKbn.Name) OrElse
            Me.ActiveControl.Name.Equals(uclKashiKazeiKbn.Name) OrElse
            Me.ActiveControl.Name.Equals(txtKingaku.Name) OrElse
            Me.ActiveControl.Name.Equals(uclTekiyo.Name) Then

                SetFunction(FunctionType.F2Key)
                SetFunction(FunctionType.F3Key)
                ' SF9 is enabled only for the summary control, matching the SF9 handler, which
                ' acts on uclTekiyo.
                If Me.ActiveControl.Name.Equals(uclTekiyo.Name) Then
                    SetFunction(FunctionType.SF9Key)
                End If
            End If
        End If
    End Sub

#End Region

#Region " Other procedure "

    ''' <summary>
    ''' The sender is tested against each editor type in turn, and the IsError value of the first
    ''' match is returned. A sender of any other type, including Nothing, falls through every
    ''' branch, and the function returns False, the default for a Boolean function in Visual Basic.
    ''' </summary>
    Private Function IsError(ByVal sender As Object) As Boolean
        If TypeOf sender Is JalnorexNumericEditor Then
            Return CType(sender, JalnorexNumericEditor).IsError
        ElseIf TypeOf sender Is ZaiFwSwKamokuIDTextEditor Then
            Return CType(sender, ZaiFwSwKamokuIDTextEditor).IsError
        ElseIf TypeOf sender Is ZaiFwSwHojoIDTextEditor Then
            Return CType(sender, ZaiFwSwHojoIDTextEditor).IsError
        ElseIf TypeOf sender Is ZaiFwSwBumonIDTextEditor Then
            Return CType(sender, ZaiFwSwBumonIDTextEditor).IsError
        ElseIf TypeOf sender Is ZaiFwSwInputKbnTextEditor Then
            Return CType(sender, ZaiFwSwInputKbnTextEditor).IsError
        ElseIf TypeOf sender Is ZaiFwSwZeiRitsuKbnTextEditor Then
            Return CType(sender, ZaiFwSwZeiRitsuKbnTextEditor).IsError
        ElseIf TypeOf sender Is ZaiFwSwKazeiKbnTextEditor Then
            Return CType(sender, ZaiFwSwKazeiKbnTextEditor).IsError
        ElseIf TypeOf sender Is ZaiFwSwTekiyoTextEditor Then
            Return CType(sender, ZaiFwSwTekiyoTextEditor).IsError
        ElseIf TypeOf sender Is ZaiFwSwSeikyuKbnTextEditor Then
            Return CType(sender, ZaiFwSwSeikyuKbnTextEditor).IsError
        End If
    End Function

#End Region

#End Region


End Class
