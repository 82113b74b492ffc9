' Handles the input events of the uclShoriKamokuHojoCode, uclShoriKamokuCode, uclShoriHojoCode and
' uclShoriBumonCode controls and the ten uclKamokuCode editors, plus the detailed search, kamoku
' index, help link and F6 actions of frmZaiGtMotochoOutput. When a code is confirmed by Validated
' or GuideSelected, the handler first clears the control's Modified flag. It then enables or
' clears the bumon controls from UseBumonKbn and the selected kamoku row's HojoShiyoKbn and
' BumonShiyoKbn flags, and calls SetKaishiZandaka so it sees the final values. Key-exit and guide
' handlers then decide where focus goes, resetting shtTekiyo's ActivePosition to 0,0 before focus
' can land on the sheet. Enter and Leave handlers turn the SF2 and SF3 sub-function keys of
' uclFunction on and off. The kamoku code editors form a chain in which confirming one editor
' unlocks the next.
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst

Partial Public Class frmZaiGtMotochoOutput
    Inherits Zai.Fw.Report.frmZaiFwPrintShijiBase

#Region "処理科目補助"
#Region "LEAVEイベント"
    ''' <summary>
    ''' フォーカスが去った時にサブファンクションをクリア
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclShoriKamokuHojoCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclShoriKamokuHojoCode.Leave
        ' SF2 and SF3 are emptied and disabled on leaving, so a sub-function key shown for this
        ' control is not left active while another control has focus.
        Try
            Me.uclFunction.SF2KeyText = String.Empty
            Me.uclFunction.SF2Enabled = False

            Me.uclFunction.SF3KeyText = String.Empty
            Me.uclFunction.SF3Enabled = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("処理科目補助コードからフォーカスが外れる時に例外が発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "VALIDATEDイベント"
    ''' <summary>
    ''' 科目でコードが確定した時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclShoriKamokuCode_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclShoriKamokuCode.Validated
        Try
            ' Validated runs every time focus leaves after validation, so this guard limits the
            ' bumon changes and the SetKaishiZandaka call to a real edit. Resetting Modified
            ' straight after means the next focus change without an edit does nothing.
            If uclShoriKamokuCode.Modified = False Then
                Exit Sub
            End If

            uclShoriKamokuCode.Modified = False

            ' When no kamoku is selected the row is Nothing, so the hojo and bumon controls keep
            ' their state and only SetKaishiZandaka runs.
            Dim pKamoku As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = uclShoriKamokuCode.GetSelectRow()
            If pKamoku IsNot Nothing Then
                If pKamoku.HojoShiyoKbn = False Then
                    ' If the new kamoku does not use hojo, a hojo value chosen under the previous
                    ' kamoku would no longer belong to it, so it is dropped here before
                    ' SetKaishiZandaka reads it.
                    uclShoriHojoCode.KamokuNaibuID = -1  '補助科目コードをクリアする
                End If

                ' The bumon controls stay enabled only when both UseBumonKbn and the row's
                ' BumonShiyoKbn are True. For example, with UseBumonKbn True and BumonShiyoKbn
                ' False, DBValue becomes DBNull and both controls are disabled, so no stale bumon
                ' reaches SetKaishiZandaka.
                If (UseBumonKbn = False OrElse pKamoku.BumonShiyoKbn = False) Then
                    uclShoriBumonCode.DBValue = DBNull.Value
                    uclShoriBumonCode.Enabled = False
                    uclShoriBumon.Enabled = False
                Else
                    uclShoriBumonCode.Enabled = True
                    uclShoriBumon.Enabled = True
                End If
            End If

            ' This call comes after the clearing steps so the recalculation uses the
            ' already-cleared hojo and bumon values. It also runs when no kamoku row was found.
            SetKaishiZandaka()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("処理科目補助の科目で値が確定した時に例外が発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "KeyExitイベント"
    ''' <summary>
    ''' 補助科目コードKeyExitイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclShoriKamokuHojoCode_KamokuKeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclShoriKamokuHojoCode.KamokuKeyExit
        Try
            ' Only Enter and Tab route focus here; any other exit key leaves focus handling to the
            ' control.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter _
                    OrElse e.Key = GrapeCity.Win.Input.ExitKeys.Tab Then

                ' The two flags pick the next stop. With neither flag set, focus goes to
                ' shtTekiyo. With only bBumon set, focus goes to uclShoriBumonCode. With bHojo
                ' set, neither branch runs and focus is not touched.
                Dim bHojo As Boolean = False
                Dim bBumon As Boolean = False

                Dim pKamoku As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = uclShoriKamokuHojoCode.GetSelectKamokuRow()
                If pKamoku IsNot Nothing AndAlso pKamoku.HojoShiyoKbn = True Then
                    bHojo = True
                End If
                ' The null check is part of each condition, so a missing row leaves both flags
                ' False and routes focus to shtTekiyo.
                If UseBumonKbn = True AndAlso pKamoku IsNot Nothing AndAlso pKamoku.BumonShiyoKbn = True Then
                    bBumon = True
                End If

                If bHojo = False AndAlso bBumon = False Then
                    '補助も部門も持たない場合にTabキーでフォーカスが外れる場合アクティブポジションを0,0にする
                    shtTekiyo.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, 0)  '0,0のポジションではイベントが呼ばれないので先に設定しておく

                    ' SelectNextControl moves forward from uclShoriKamokuHojoCode over tab-stop
                    ' controls, including nested ones, and wraps at the end. The ActiveControl
                    ' check skips it when focus already reached the sheet, so focus is not pushed
                    ' one stop past it.
                    If Not Me.ActiveControl Is shtTekiyo Then
                        Me.SelectNextControl(uclShoriKamokuHojoCode, True, True, True, True)
                    End If
                ElseIf bHojo = False AndAlso bBumon = True Then
                    '補助持たない場合にTabキーでフォーカスが外れる場合部門へ
                    If Not Me.ActiveControl Is uclShoriBumonCode Then
                        ' Same guard for the bumon case, so focus that is already on
                        ' uclShoriBumonCode is not moved past it.
                        Me.SelectNextControl(uclShoriKamokuHojoCode, True, True, True, True)
                    End If
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("処理科目補助の科目コードからキー押下でフォーカスが外れる時に例外が発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "GuideSelectedイベント"
    ''' <summary>
    ''' 科目コードガイドが選択された時の処理
    ''' </summary>
    ''' <param name="SelectData"></param>
    ''' <remarks></remarks>
    Private Sub uclShoriKamokuCode_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclShoriKamokuCode.GuideSelected
        ' Guide selection does what Validated does for the bumon controls and what KamokuKeyExit
        ' does for focus, in that order. The kamoku row is read from uclShoriKamokuHojoCode and
        ' not from the sender.
        Try
            Dim bHojo As Boolean = False
            Dim bBumon As Boolean = False

            Dim pKamoku As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = uclShoriKamokuHojoCode.GetSelectKamokuRow()
            If pKamoku IsNot Nothing Then

                If (UseBumonKbn = False OrElse pKamoku.BumonShiyoKbn = False) Then
                    uclShoriBumonCode.DBValue = DBNull.Value
                    uclShoriBumonCode.Enabled = False
                    uclShoriBumon.Enabled = False
                Else
                    uclShoriBumonCode.Enabled = True
                    uclShoriBumon.Enabled = True
                End If
            End If

            ' The balance is recalculated before focus moves, so the following focus events see
            ' the updated value.
            SetKaishiZandaka()

            If pKamoku IsNot Nothing AndAlso pKamoku.HojoShiyoKbn = True Then
                bHojo = True
            End If
            If UseBumonKbn = True AndAlso pKamoku IsNot Nothing AndAlso pKamoku.BumonShiyoKbn = True Then
                bBumon = True
            End If

            ' Focus routing here matches uclShoriKamokuHojoCode_KamokuKeyExit, but it runs
            ' whichever key opened the guide.
            If bHojo = False AndAlso bBumon = False Then
                '補助も部門も持たない場合にTabキーでフォーカスが外れる場合アクティブポジションを0,0にする
                shtTekiyo.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, 0)  '0,0のポジションではイベントが呼ばれないので先に設定しておく

                If Not Me.ActiveControl Is shtTekiyo Then
                    Me.SelectNextControl(uclShoriKamokuHojoCode, True, True, True, True)
                End If
            ElseIf bHojo = False AndAlso bBumon = True Then
                '補助持たない場合にTabキーでフォーカスが外れる場合部門へ
                If Not Me.ActiveControl Is uclShoriBumonCode Then
                    Me.SelectNextControl(uclShoriKamokuHojoCode, True, True, True, True)
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("処理科目補助でガイドが選択された時に例外が発生しました。", ex)
        End Try
    End Sub
#End Region
#End Region

#Region "処理補助"
#Region "VALIDATEDイベント"
    ''' <summary>
    ''' 補助でコードが確定した時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclShoriHojoCode_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclShoriHojoCode.Validated
        Try
            ' Same Modified guard as the kamoku Validated handler, so SetKaishiZandaka runs once
            ' for each real change of the hojo code.
            If uclShoriHojoCode.Modified = False Then
                Exit Sub
            End If

            uclShoriHojoCode.Modified = False

            SetKaishiZandaka()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("処理科目補助の補助で値が確定した時に例外が発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "KeyExitイベント"
    ''' <summary>
    ''' 処理科目補助・補助KeyExitイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclShoriKamokuHojoCode_HojoKeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclShoriKamokuHojoCode.HojoKeyExit
        Try
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter _
                    OrElse e.Key = GrapeCity.Win.Input.ExitKeys.Tab Then
                '補助押下時nullになることあり
                Dim bBumon As Boolean = False

                ' Hojo has already been passed at this point, so only bumon use decides the next
                ' stop. A Nothing row leaves bBumon False and sends focus to shtTekiyo.
                Dim pKamoku As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = uclShoriKamokuHojoCode.GetSelectKamokuRow()
                If UseBumonKbn = True AndAlso pKamoku IsNot Nothing AndAlso pKamoku.BumonShiyoKbn = True Then
                    bBumon = True
                End If

                ' When bBumon is True nothing is done, so focus moves on to the bumon code in the
                ' normal way.
                If bBumon = False Then
                    '補助も部門も持たない場合にTabキーでフォーカスが外れる場合アクティブポジションを0,0にする
                    shtTekiyo.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, 0)  '0,0のポジションではイベントが呼ばれないので先に設定しておく

                    If Not Me.ActiveControl Is shtTekiyo Then
                        Me.SelectNextControl(uclShoriKamokuHojoCode, True, True, True, True)
                    End If
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("処理科目補助の補助コードからキー押下でフォーカスが外れる時に例外が発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "GuideSelectedイベント"
    ''' <summary>
    ''' 補助ガイドが選択された時の処理
    ''' </summary>
    ''' <param name="SelectData"></param>
    ''' <remarks></remarks>
    Private Sub uclShoriHojoCode_GuideSelected(ByVal SelectData As DataSet) Handles uclShoriHojoCode.GuideSelected

        Try
            ' A disabled uclShoriBumonCode means the next stop after the hojo guide is the sheet,
            ' so its position is reset only in that case.
            If uclShoriBumonCode.Enabled = False Then
                '0,0にしておかないと、diffgramが通らずイベントが動作しない
                shtTekiyo.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
            End If

            ' The balance is refreshed before focus moves. Unlike the key-exit handlers,
            ' SelectNextControl below runs unconditionally, whatever control is active.
            SetKaishiZandaka()

            Me.SelectNextControl(uclShoriKamokuHojoCode, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("処理科目補助でガイドが選択された時に例外が発生しました。", ex)
        End Try
    End Sub
#End Region
#End Region

#Region "処理部門"
#Region "ENTERイベント"
    ''' <summary>
    ''' フォーカスを受け取った場合、サブファンクションにキー設定
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclShoriBumonCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclShoriBumonCode.Enter
        Try
            ' SF2Text and SF3Text are shown only while the bumon code has focus;
            ' uclShoriBumonCode_Leave clears them again.
            Me.uclFunction.SF2KeyText = SF2Text
            Me.uclFunction.SF2Enabled = True

            Me.uclFunction.SF3KeyText = SF3Text
            Me.uclFunction.SF3Enabled = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("処理部門コードにフォーカスが移った時に例外が発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "LEAVEイベント"
    ''' <summary>
    ''' フォーカスが去った時にサブファンクションをクリア
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclShoriBumonCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclShoriBumonCode.Leave
        Try
            Me.uclFunction.SF2KeyText = String.Empty
            Me.uclFunction.SF2Enabled = False

            Me.uclFunction.SF3KeyText = String.Empty
            Me.uclFunction.SF3Enabled = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("処理部門コードからフォーカスが外れる時に例外が発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "KEYEXITイベント"
    ''' <summary>
    ''' 処理部門・区分コードから抜ける時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclShoriBumonCode_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclShoriBumonCode.KeyExit
        Try
            ' The reset is limited to Enter and Tab, the keys that move forward onto the sheet.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter _
                OrElse e.Key = GrapeCity.Win.Input.ExitKeys.Tab Then

                '表示部を科目のみとする場合入力可能が表示部にならないのでアクティブポジションを強制的にいじる
                shtTekiyo.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("処理部門コードからフォーカスが外れる時に例外が発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "GUIDESELECTEDイベント"
    ''' <summary>
    ''' 処理部門ガイドが選択された時の処理
    ''' </summary>
    ''' <param name="SelectData"></param>
    ''' <remarks></remarks>
    Private Sub uclShoriBumonCode_GuideSelected(ByVal SelectData As DataSet) Handles uclShoriBumonCode.GuideSelected
        Try
            '表示部を科目のみとする場合入力可能が表示部にならないのでアクティブポジションを強制的にいじる
            shtTekiyo.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, 0)

            SetKaishiZandaka()

            Me.SelectNextControl(uclShoriBumonCode, True, True, True, True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("処理部門コードでガイドが選択された時に例外が発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "VALIDATEDイベント"
    ''' <summary>
    ''' 処理部門・区分で値が確定した時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclShoriBumonCode_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclShoriBumonCode.Validated
        ' Same Modified guard as the other Validated handlers. This one has no Try, so an
        ' exception from SetKaishiZandaka is not routed through UIUtil.ShowErrorMessage here.
        If uclShoriBumonCode.Modified = False Then
            Exit Sub
        End If

        uclShoriBumonCode.Modified = False

        SetKaishiZandaka()
    End Sub
#End Region
#End Region

#Region "科目コード"
#Region "ENTERイベント"
    ''' <summary>
    ''' フォーカスを受け取った場合、サブファンクションにキー設定
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclKamokuCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        uclKamokuCode1.Enter, uclKamokuCode2.Enter, uclKamokuCode3.Enter, uclKamokuCode4.Enter, uclKamokuCode5.Enter, _
        uclKamokuCode6.Enter, uclKamokuCode7.Enter, uclKamokuCode8.Enter, uclKamokuCode9.Enter, uclKamokuCode10.Enter
        ' One handler serves all ten kamoku code editors, so every editor offers the same SF2 and
        ' SF3 keys while focused.
        Try
            Me.uclFunction.SF2KeyText = SF2Text
            Me.uclFunction.SF2Enabled = True

            Me.uclFunction.SF3KeyText = SF3Text
            Me.uclFunction.SF3Enabled = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コードにフォーカスが移った時に例外が発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "LEAVEイベント"
    ''' <summary>
    ''' フォーカスが去った時にサブファンクションをクリア
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclKamokuCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        uclKamokuCode1.Leave, uclKamokuCode2.Leave, uclKamokuCode3.Leave, uclKamokuCode4.Leave, uclKamokuCode5.Leave, _
        uclKamokuCode6.Leave, uclKamokuCode7.Leave, uclKamokuCode8.Leave, uclKamokuCode9.Leave, uclKamokuCode10.Leave
        Try
            Me.uclFunction.SF2KeyText = String.Empty
            Me.uclFunction.SF2Enabled = False

            Me.uclFunction.SF3KeyText = String.Empty
            Me.uclFunction.SF3Enabled = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コードからフォーカスが移る時に例外が発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "VALIDATEDイベント"
    Private Sub uclKamokuCode_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        uclKamokuCode1.Validated, uclKamokuCode2.Validated, uclKamokuCode3.Validated, uclKamokuCode4.Validated, _
        uclKamokuCode5.Validated, uclKamokuCode6.Validated, uclKamokuCode7.Validated, uclKamokuCode8.Validated, _
        uclKamokuCode9.Validated, uclKamokuCode10.Validated
        Try
            ' The sender is cast to the editor type. A sender of any other type throws
            ' InvalidCastException, which is caught below.
            Dim KamokuCode As Fw.UI.ZaiFwKamokuIDTextEditor = DirectCast(sender, Fw.UI.ZaiFwKamokuIDTextEditor)

            If KamokuCode.Modified = False Then
                Exit Sub
            End If

            KamokuCode.Modified = False

            ' IndexOfKamokuCode gives the position of this editor. The same index selects its
            ' TxtHyojiName label and Me.Item entry.
            Dim Index As Integer = IndexOfKamokuCode(KamokuCode)    'インデックスを取得
            ' The name label is refreshed on every real edit, so clearing a code also clears or
            ' changes its label.
            TxtHyojiName(Index).Text = Me.Item(Index).GetKamokuname

            ' The next editor is unlocked only when a kamoku was chosen (GetKamokuNaibuID is not
            ' NULL_VALUE) and this is not the slot at MAX_INPUT_KAMOKU_COUNT, so Item(Index + 1)
            ' is never read past that slot. For example, with Index 2 and Item(3) disabled,
            ' Item(3) is enabled and focused. If Item(3) was already enabled, focus is left alone.
            If KamokuCode.GetKamokuNaibuID.Equals(NULL_VALUE) = False AndAlso Index.Equals(MAX_INPUT_KAMOKU_COUNT) = False Then
                If Me.Item(Index + 1).Enabled = False Then
                    Me.Item(Index + 1).Enabled = True
                    Me.Item(Index + 1).Focus()
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コードを確定した時の処理で例外が発生しました。", ex)
        End Try
    End Sub

#End Region

#Region "GUIDESELECTEDイベント"
    Private Sub uclKamokuCode_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles _
        uclKamokuCode1.GuideSelected, uclKamokuCode2.GuideSelected, uclKamokuCode3.GuideSelected, _
        uclKamokuCode4.GuideSelected, uclKamokuCode5.GuideSelected, uclKamokuCode6.GuideSelected, _
        uclKamokuCode7.GuideSelected, uclKamokuCode8.GuideSelected, uclKamokuCode9.GuideSelected, _
        uclKamokuCode10.GuideSelected
        Try
            ' GuideSelected passes no sender, so the editor is taken from ActiveControl. If the
            ' active control is not a ZaiFwKamokuIDTextEditor, DirectCast throws and the catch
            ' shows the error.
            Dim KamokuCode As Fw.UI.ZaiFwKamokuIDTextEditor = DirectCast(Me.ActiveControl, Fw.UI.ZaiFwKamokuIDTextEditor)

            Dim Index As Integer = IndexOfKamokuCode(KamokuCode)    'インデックスを取得
            TxtHyojiName(Index).Text = Me.Item(Index).GetKamokuname

            ' Same unlock rule as uclKamokuCode_Validated, but without Focus. The
            ' SelectNextControl call below moves focus forward from this editor instead.
            If KamokuCode.GetKamokuNaibuID.Equals(NULL_VALUE) = False AndAlso Index.Equals(MAX_INPUT_KAMOKU_COUNT) = False Then
                If Me.Item(Index + 1).Enabled = False Then
                    Me.Item(Index + 1).Enabled = True
                End If
            End If

            '科目を選択した事により制御を次のコントロールへ移す
            Me.SelectNextControl(KamokuCode, True, True, True, True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コードをガイドから選択した時の処理で例外が発生しました。", ex)
        End Try
    End Sub
#End Region

#End Region

#Region " ボタン処理 "

#Region "詳細検索"

#Region "詳細検索ボタンKeyDown"
    ''' <summary>
    ''' シフト＋エンターが押下された時の処理（左に移る）
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnDetailedSearch_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnDetailedSearch.KeyDown
        Try
            ' Shift+Enter on the button moves back into the last cell of shtTekiyo, at MaxColumns
            ' - 1 and MaxRows - 1. e.Handled marks the key as consumed so it is not processed
            ' further.
            If e.Shift AndAlso e.KeyCode = Keys.Enter Then
                shtTekiyo.ActivePosition = New GrapeCity.Win.ElTabelle.Position(shtTekiyo.MaxColumns - 1, shtTekiyo.MaxRows - 1)
                shtTekiyo.Select()

                e.Handled = True
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("詳細検索ボタンでキーが押下された時に例外が発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "詳細検索ボタンをクリック"
    ''' <summary>
    ''' 詳細検索ボタンをクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnDetailedSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDetailedSearch.Click
        Try
            ' A rejected output month stops the handler before SearchMotochoShijiData is changed.
            If Not IsValidOutputMonth() Then
                Return
            End If

            ' The form's current period is copied into the search data first, so the dialog opens
            ' with the same KiKbn and month range as the form.
            Me.SearchMotochoShijiData.KiKbn = Me.KiKbn
            Me.SearchMotochoShijiData.OutputMonthFrom = Me.FromTsuki
            Me.SearchMotochoShijiData.OutputMonthTo = Me.ToTsuki

            '検索帳票指示情報DHのコピー作成
            Dim pDH As New ZaiGtSearchMotochoShijiHolder
            ' The dialog works on the copy pDH, so cancelling it leaves SearchMotochoShijiData
            ' unchanged.
            CopyDataHolder(Me.SearchMotochoShijiData, pDH)

            '詳細検索画面起動
            Dim ret As DialogResult
            Using frm As New frmZaiGtSearchMotochoShiji()

                Dim tsukiGW As New Fw.UI.ServiceGateway.ZaiFwTsukisuCalcLogicGW()
                ' TargetDate is computed from KiKbn, ToTsuki and ShiwakeInputKaishiTsuki of the
                ' first M_ZaiBasicInfo row before the dialog is shown.
                frm.TargetDate = tsukiGW.GetTsukiToDateDBLess(Me.UserContext, KiKbn, ToTsuki, m_BasicInfoData.M_ZaiBasicInfo(0).ShiwakeInputKaishiTsuki)

                ret = FormController.Instance.ShowDialog(frm, Me, pDH)
            End Using

            '戻り値がOKの場合、入力内容を本DHにコピーする。
            If ret = DialogResult.OK Then
                ' Edits are copied back only when the dialog returns OK.
                CopyDataHolder(pDH, Me.SearchMotochoShijiData)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("詳細検索ボタンをクリックした時に例外が発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "科目インデックス"
    ''' <summary>
    ''' 科目インデックス用CSVデータを出力する処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnKamokuIndex_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnKamokuIndex.Click
        Try
            ' Validate runs pending validation on the active control first, so Validated handlers
            ' such as SetKaishiZandaka have run before the checks below.
            If Me.Validate() = False Then
                Return
            End If

            ' Earlier error marks on both month controls are cleared, so IsValidOutputMonth starts
            ' from a clean state.
            Me.uclFromOutputMonth.ClearError()
            Me.uclToOutputMonth.ClearError()

            If Not IsValidOutputMonth() Then
                Return
            End If

            ' The checks run in order: period, zero-amount shiwake, then the project calculation.
            ' The first check that fails ends the handler without output.
            If Me.IsShiwakeZeroKingaku( _
                      Me.KiKbn _
                    , Me.uclFromOutputMonth.GetTsukisu _
                    , Me.uclToOutputMonth.GetTsukisu _
                   ) Then
                Return
            End If

            If Me.m_BasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn = True _
                  AndAlso Me.IsProjectCalcErr(uclToOutputMonth.GetTsukisu, CStr(IIf(Me.optOutputKbn1.Checked = True, "0", "1")), True) Then
                Return
            End If

            ' The summary shows the same choices later passed to KamokuIndexCSVOutput.
            ' optOutputKbn1 appears as 翌期, matching KiKbn.Yokuki below.
            Dim sbConditions As New StringBuilder()
            sbConditions.AppendLine("・出力期　　　　　　　             ： " + If(Me.optOutputKbn1.Checked = True, "翌期", "当期"))
            sbConditions.AppendLine("・出力月　　　　　　　             ： " + String.Format("{0}月 ～ {1}月", Me.uclFromOutputMonth.Value, Me.uclToOutputMonth.Value))
            sbConditions.AppendLine("・決算仕訳　　　　　　             ： " + If(Me.optKessanShiwake1.Checked = True, "含まない", "含む"))
            sbConditions.AppendLine("・複合・諸口勘定　　　             ： " + If(Me.m_OutputStyle.M_ZaiOutputStyle(0).MotoFukugoKanjoKbn = True, "出力する", "出力しない"))
            sbConditions.AppendLine("・損益勘定　　　　　　             ： " + If(Me.m_OutputStyle.M_ZaiOutputStyle(0).MotoFurikaeMeisaiKbn = True, "出力する", "出力しない"))
            sbConditions.AppendLine("・残高のみで期間内に発生がない科目 ： " + If(Me.m_OutputStyle.M_ZaiOutputStyle(0).MotoTorihikiNashiKamokuKbn = True, "出力する", "出力しない"))
            ' The project line appears only when ProjectKanriShiyoKbn is on, the same flag that
            ' gates the IsProjectCalcErr check above.
            If Me.m_BasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn = True Then
                sbConditions.AppendLine("・未成プロジェクト原価明細         ： " + If(Me.m_OutputStyle.M_ZaiOutputStyle(0).MotoMiseiProjectMeisaiKbn = True, "出力する", "出力しない"))
            End If
            sbConditions.AppendLine("・補助科目の出力　　　　　　       ： " + If(Me.optCsvHojoOutput0.Checked = True, "出力しない", "出力する"))
            ' The indented line about hojo with no opening balance and no activity is added only
            ' when hojo output is chosen.
            If optCsvHojoOutput1.Checked = True Then
                sbConditions.AppendLine("　└期首残及び発生のない補助       ： " + If(Me.m_OutputStyle.M_ZaiOutputStyle(0).MotoTorihikiNashiHojoKbn = True, "出力する", "出力しない"))
            End If

            ' Any answer other than Yes ends the handler before a folder is asked for.
            Dim ret As DialogResult = UIUtil.ShowBigMessage(Me.UserContext, "Zai_Con_KamokuIndexOutput", "conditions", sbConditions.ToString)
            If ret <> Windows.Forms.DialogResult.Yes Then
                Return
            End If

            Dim sDirectory As String = ExportFolder(True)
            If sDirectory = String.Empty Then
                Return 'キャンセルされた
            End If

            ' Each month is passed twice: as the raw value through NullReplace.NInt and as the
            ' tsukisu from GetTsukisu. optKessanShiwake0 and optCsvHojoOutput1 are passed as
            ' booleans.
            KamokuIndexCSVOutput( _
                  sDirectory _
                , If(Me.optOutputKbn1.Checked = True, ZaiFwConst.KiKbn.Yokuki, ZaiFwConst.KiKbn.Tooki) _
                , NullReplace.NInt(Me.uclFromOutputMonth.DBValue) _
                , NullReplace.NInt(Me.uclToOutputMonth.DBValue) _
                , Me.uclFromOutputMonth.GetTsukisu _
                , Me.uclToOutputMonth.GetTsukisu _
                , Me.optKessanShiwake0.Checked _
                , Me.optCsvHojoOutput1.Checked _
                )

        Catch ex As Exception
            UIUtil.ShowErrorMessage("らくらくインデックス用データ出力処理で例外が発生しました。", ex)
        End Try
    End Sub
#End Region

#End Region

    ''' <summary>
    ''' らくらくインデックスのリンクをクリックしたとき
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub lblKamokuIndexHelp_LinkClicked(sender As Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblKamokuIndexHelp.LinkClicked
        Try
            Dim yurikago As New YurikagoUtil()
            ' The web page opens only when the returned context reports IsInternetConnect;
            ' otherwise an error message is shown instead.
            Dim pMenuContext As Framework.Data.WebMenuContextData = yurikago.GetWebMenuContext(Me.UserContext, YurikagoUtil.siteShuruiEnum.Zaikei, "YurikagoSideMenu", "RakurakuIndexExplanation")
            If pMenuContext.IsInternetConnect = True Then
                yurikago.ShowWeb(pMenuContext, YurikagoUtil.siteShuruiEnum.Zaikei)
            Else
                UIUtil.ShowErrorMessage("インターネットに接続できませんでした。" + vbCrLf + "インターネット設定を確認した後に再度おこなってください。", MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("らくらくインデックスのリンクをクリック時の処理でエラーが発生しました。", ex)
        End Try

    End Sub

#End Region

#Region " FUNCTION処理 "
    ''' <summary>
    ''' F6:出力様式を押下
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiGtMotochoOutput_F6KeyDown() Handles Me.F6KeyDown
        Try
            ' The style dialog's result is ignored. The radio buttons, chohyo name and duplex
            ' visibility are refreshed afterwards however the dialog closed, so settings changed
            ' there show on this form.
            Using frm As New Jalnorex.Ixvorio.Zai.Fw2.UI.frmZaiFw2PrintStyleInput()

                FormController.Instance.ShowDialog(frm, Me, Nothing)

            End Using

            Me.SetRadioButtonEnabled(True)
            Me.SetChohyoName()
            SetDuplexVisible()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F6:出力様式を押下した時に例外が発生しまし。", ex)
        End Try
    End Sub
#End Region

End Class
