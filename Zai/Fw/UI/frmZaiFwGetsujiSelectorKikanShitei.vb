' Modal dialog that asks for a month range: a term choice (current or next), a from month and a to
' month, and whether closing journal entries are included. The term radio buttons push the same
' term into both month editors, Shift+F2 and Shift+F3 page the focused month editor, and Esc or
' Cancel closes with a Cancel result. OK runs validation first and only then copies the control
' values into the public properties and closes with OK, so callers should read the properties only
' after a DialogResult of OK.
Imports Jalnorex.Data.Framework
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Infragistics.Win.Misc

Public Class frmZaiFwGetsujiSelectorKikanShitei

    ''' <summary>期区分</summary>
    Public Property KiKbn As ZaiFwConst.KiKbn
    ''' <summary>期間指定(自)</summary>
    Public Property FromTsukisu As Integer
    ''' <summary>期間指定(至)</summary>
    Public Property ToTsukisu As Integer
    ''' <summary>決算仕訳区分(決算仕訳を含む場合true)</summary>
    Public Property isKessanShiwake As Boolean

    Private Sub frmZaiShKikanShitei_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Try
            ' Shift+F2 pages the focused month editor backward and Shift+F3 forward; both keys are
            ' marked handled even when another control has focus, so they never reach other
            ' handlers.
            If e.Shift AndAlso e.KeyCode = Keys.F2 Then
                'Shift＋[F2](前ページ)なら
                If TypeOf ActiveControl Is ZaiFwTsukiAppointTextEditor Then
                    Dim usc As ZaiFwTsukiAppointTextEditor = CType(ActiveControl, ZaiFwTsukiAppointTextEditor)
                    usc.PageScroll(True)
                End If
                e.Handled = True
            ElseIf e.Shift AndAlso e.KeyCode = Keys.F3 Then
                'Shift＋[F3](次ページ)なら
                If TypeOf ActiveControl Is ZaiFwTsukiAppointTextEditor Then
                    Dim usc As ZaiFwTsukiAppointTextEditor = CType(ActiveControl, ZaiFwTsukiAppointTextEditor)
                    usc.PageScroll(False)
                End If
                e.Handled = True
            ElseIf e.KeyCode = Keys.Escape Then
                '[ESC]キーならキャンセル
                Me.DialogResult = DialogResult.Cancel
                Me.Close()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("キーが押された時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub optKiKbn1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles optKiKbn1.CheckedChanged
        Try
            ' CheckedChanged also fires on the button being unchecked, so only the newly checked
            ' side acts; both editors get the same term so from and to are read within one term.
            If optKiKbn1.Checked Then
                uclFromKikan.KiKbn = ZaiFwConst.KiKbn.TOUKI
                uclToKikan.KiKbn = ZaiFwConst.KiKbn.TOUKI
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("当期選択時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub optKiKbn0_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles optKiKbn0.CheckedChanged
        Try
            If optKiKbn0.Checked Then
                uclFromKikan.KiKbn = ZaiFwConst.KiKbn.YOKUKI
                uclToKikan.KiKbn = ZaiFwConst.KiKbn.YOKUKI
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("翌期選択時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub uclFromKikan_GuideSelected(SelectData As System.Data.DataSet) Handles uclFromKikan.GuideSelected
        Try
            ' After a pick from the guide, focus moves to the next tab-stop control, wrapping
            ' round at the end.
            Me.SelectNextControl(uclFromKikan, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("期間(自)のガイド選択時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub uclToKikan_KeyExit(sender As Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclToKikan.KeyExit
        Try
            ' Leaving the to editor with the Up key while it is empty copies the from value, so
            ' going back leaves a one-month range rather than a blank field.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Up Then
                If uclToKikan.DBValue Is DBNull.Value Then
                    uclToKikan.DBValue = uclFromKikan.DBValue
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("期間(至)からキー押下でフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub uclToKikan_GuideSelected(SelectData As System.Data.DataSet) Handles uclToKikan.GuideSelected
        Try
            Me.SelectNextControl(uclToKikan, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("期間(至)のガイド選択時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Try
            If Not IsValidKikanShitei() Then
                Return
            End If
            ' The term is read from the radio buttons again here, so optKiKbn0 checked gives
            ' YOKUKI and anything else gives TOUKI.
            KiKbn = If(optKiKbn0.Checked, ZaiFwConst.KiKbn.YOKUKI, ZaiFwConst.KiKbn.TOUKI)
            FromTsukisu = uclFromKikan.GetTsukisu()
            ToTsukisu = uclToKikan.GetTsukisu()
            isKessanShiwake = optKessanShiwakeKbn1.Checked
            Me.DialogResult = DialogResult.OK
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ＯＫボタン押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Try
            Me.DialogResult = DialogResult.Cancel
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("キャンセルボタン押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Checks the from editor, then the to editor; the first failure marks that editor, shows a
    ''' message, focuses it and returns False, and a passing editor has its error mark cleared.
    ''' </summary>
    Private Function IsValidKikanShitei() As Boolean
        If uclFromKikan.Value Is Nothing Then
            uclFromKikan.SetError()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_TsukiHanni", "", "", "", "", "", "")
            uclFromKikan.Focus()
            Return False
        Else
            uclFromKikan.ClearError()
        End If

        If uclToKikan.Value Is Nothing Then
            uclToKikan.SetError()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_TsukiHanni", "", "", "", "", "", "")
            uclToKikan.Focus()
            Return False
        ElseIf uclToKikan.GetTsukisu < uclFromKikan.GetTsukisu Then
            uclToKikan.SetError()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_JiOver", "", "", "", "", "", "")
            uclToKikan.Focus()
            Return False
        Else
            uclToKikan.ClearError()
        End If

        Return True
    End Function

End Class
