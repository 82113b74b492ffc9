' Loads a single fintech settings row into the form's option buttons, check boxes and threshold
' editors, and writes the edited values back to that row. Four name-match thresholds are held both
' in numeric editors and in a multi-thumb slider, and the handlers keep the two in step so each
' threshold stays at or below the next higher one. The slider's Values list runs from lowest to
' highest: index 0 is threshold 4 and index 3 is threshold 1. SetData fills the controls and
' GetData reads them back, taking the four thresholds from the slider rather than the editors. The
' SF6 function key resets thresholds to defaults, and is enabled only while a threshold editor has
' focus.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Infragistics.Win.UltraWinEditors

Partial Public Class frmZaiMsFintechSetting
    Inherits Zai.Fw.UI.frmZaiFwFormBase

#Region "フィールド"

#End Region

#Region "チェックチェンジイベント"

    ''' <summary>
    ''' Enables the name-match settings panel only while name matching is checked.
    ''' </summary>
    Private Sub chkUseNameMatch_CheckedChanged(sender As Object, e As EventArgs) Handles chkUseNameMatch.CheckedChanged

        Try


            pnlUseNameMatch.Enabled = chkUseNameMatch.Checked

            ' Unchecking also collapses the threshold detail panel and resets the toggle caption,
            ' so it reopens collapsed when re-enabled.
            If Not chkUseNameMatch.Checked Then
                pnlNameMatchThresholds.Visible = False
                btnDetail.Text = "▽詳細設定"
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("名称照合機能使用チェック変更時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Enables the description-match threshold panel only while description matching is checked.
    ''' </summary>
    Private Sub chkUseNameMatchTekiyo_CheckedChanged(sender As Object, e As EventArgs) Handles chkUseNameMatchTekiyo.CheckedChanged

        Try

            pnlNameMatchTekiyoThreshold.Enabled = chkUseNameMatchTekiyo.Checked

        Catch ex As Exception
            UIUtil.ShowErrorMessage("摘要照合機能使用チェック変更時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Toggles the threshold detail panel; ▽ marks the collapsed state and ▲ the expanded one,
    ''' matching the caption set when name matching is switched off.
    ''' </summary>
    Private Sub btnDetail_Click(sender As Object, e As EventArgs) Handles btnDetail.Click

        Try

            If pnlNameMatchThresholds.Visible Then
                pnlNameMatchThresholds.Visible = False
                btnDetail.Text = "▽詳細設定"
            Else
                pnlNameMatchThresholds.Visible = True
                btnDetail.Text = "▲詳細設定"
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("詳細設定ボタン押下時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Slider values arrive lowest first, so Values(0) goes to threshold 4 and Values(3) to
    ''' threshold 1; for example, values 60, 80, 85, 90 give thresholds 4, 3, 2, 1 of 60, 80, 85,
    ''' 90.
    ''' </summary>
    Private Sub mtsNameMatchThresholds_ValuesChanged(sender As Object, e As ZaiMsMultiThresholdSliderEditor.ValuesChangedEventArgs) _
        Handles mtsNameMatchThresholds.ValuesChanged

        Try

            'テキストボックスの値を変更する
            txtNameMatchThreshold4.Value = e.Values(0)
            ' Each editor's MaxValue is set to the next higher threshold, so typing cannot push
            ' threshold 4 above 3, 3 above 2, or 2 above 1.
            txtNameMatchThreshold4.MaxValue = e.Values(1)
            txtNameMatchThreshold3.Value = e.Values(1)
            txtNameMatchThreshold3.MaxValue = e.Values(2)
            txtNameMatchThreshold2.Value = e.Values(2)
            txtNameMatchThreshold2.MaxValue = e.Values(3)
            txtNameMatchThreshold1.Value = e.Values(3)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("名称照合機能閾値スライダー値の変更時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' While any threshold editor has focus, SF6 becomes the reset-all key; the Validated handlers
    ''' turn it off again.
    ''' </summary>
    Private Sub txtNameMatchThreshold_Enter(sender As Object, e As EventArgs) _
        Handles txtNameMatchThreshold4.Enter, txtNameMatchThreshold3.Enter, txtNameMatchThreshold2.Enter, txtNameMatchThreshold1.Enter, txtNameMatchTekiyoThreshold.Enter

        Try

            uclBaseFunction.SF6KeyText = "全初期化"
            uclBaseFunction.SF6Enabled = True

        Catch ex As Exception
            UIUtil.ShowErrorMessage("名称照合機能閾値にフォーカスした時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Shared range check for all five threshold editors.
    ''' </summary>
    Private Sub txtNameMatchTekiyo_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) _
    Handles txtNameMatchThreshold4.Validating, txtNameMatchThreshold3.Validating, txtNameMatchThreshold2.Validating, txtNameMatchThreshold1.Validating, txtNameMatchTekiyoThreshold.Validating

        Try

            Dim ned As JalnorexNumericEditor = DirectCast(sender, JalnorexNumericEditor)

            ' Cancelling keeps focus in the editor and stops Validated from running, so an
            ' out-of-range value never reaches the slider or the caps.
            If ned.CalculateValue < ned.MinValue OrElse ned.CalculateValue > ned.MaxValue Then
                e.Cancel = True
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("名称照合機能閾値の検証中の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' After a valid edit, the lower editors' caps are refreshed first, then the slider is rebuilt
    ''' from the editors, then SF6 is disabled.
    ''' </summary>
    Private Sub txtNameMatchThreshold_Validated(sender As Object, e As EventArgs) _
        Handles txtNameMatchThreshold4.Validated, txtNameMatchThreshold3.Validated, txtNameMatchThreshold2.Validated, txtNameMatchThreshold1.Validated

        Try

            Dim ned As JalnorexNumericEditor = DirectCast(sender, JalnorexNumericEditor)
            Dim indexNumber As Integer

            ' The editor's Tag holds its threshold number, which decides which lower caps
            ' SetThresholdsMaxValue refreshes.
            indexNumber = CInt(ned.Tag)
            SetThresholdsMaxValue(indexNumber)

            'テキストボックスの値をスライダーに反映する
            SetNameMatchThresholdsValue()

            uclBaseFunction.SF6KeyText = ""
            uclBaseFunction.SF6Enabled = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("名称照合機能閾値の検証後の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' The description threshold is not part of the slider, so leaving it only disables SF6.
    ''' </summary>
    Private Sub txtNameMatchTekiyoThreshold_Validated(sender As Object, e As EventArgs) Handles txtNameMatchTekiyoThreshold.Validated

        Try

            uclBaseFunction.SF6KeyText = ""
            uclBaseFunction.SF6Enabled = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("摘要照合機能閾値の検証後の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region "ボタンクリックイベント"

    ''' <summary>
    ''' 確認ボタンのクリックイベント
    ''' </summary>
    Private Sub btnBaseAffirmation_Click(sender As Object, e As EventArgs) Handles btnBaseAffirmation.Click

        Try

            CloseMe()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタンがクリック時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region "ファンクションイベント"

    ''' <summary>
    ''' F10 moves focus to the confirm button.
    ''' </summary>
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown

        Try

            btnBaseAffirmation.Focus()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F10キー押下時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' F12 closes this form.
    ''' </summary>
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown

        Try

            CloseMe() '終了

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12キー押下時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Resets all thresholds to defaults after a Yes answer to the confirmation message.
    ''' </summary>
    Private Sub uclBaseFunction_SF6KeyDown() Handles uclBaseFunction.SF6KeyDown

        Try

            'SF6が使用できなかったら抜ける
            If uclBaseFunction.SF6Enabled = False Then
                Exit Sub
            End If

            '全初期化
            If UIUtil.ShowMessage(UserContext, "Zai_Con_BackDefaultAll", "", "", "", "", "", "") = DialogResult.Yes Then

                'デフォルト
                txtNameMatchThreshold1.Value = 90
                txtNameMatchThreshold2.MaxValue = 90
                txtNameMatchThreshold2.Value = 85
                txtNameMatchThreshold3.MaxValue = 85
                txtNameMatchThreshold3.Value = 80
                txtNameMatchThreshold4.MaxValue = 80
                txtNameMatchThreshold4.Value = 60

                txtNameMatchTekiyoThreshold.Value = 60

                'テキストボックスの値をスライダーに反映する
                SetNameMatchThresholdsValue()

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF6キー押下時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' SF12 closes all forms through the shared form controller to return to the upper menu.
    ''' </summary>
    Private Sub uclBaseFunction_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown

        Try

            '上位メニュー画面に帰る
            FormController.Instance.AllClose()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12キー押下時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region "表示データを設定する"

    ''' <summary>
    ''' Copies the first settings row into the controls; each Boolean field selects option 0 when
    ''' False and option 1 when True.
    ''' </summary>
    Protected Sub SetData()

        ' Uses row 0 only, so the table must already hold at least one row.
        Dim fintechRow As ZaiFintechInfoData.M_ZaiFintechInfoRow = fintechData.M_ZaiFintechInfo(0)

        If Not fintechRow.CreditDateKbn Then
            optCreditDateKbn0.Checked = True
        Else
            optCreditDateKbn1.Checked = True
        End If

        If Not fintechRow.IsKomonsakiLocalFolder Then
            optKomonsakiLocalFolder0.Checked = True
        Else
            optKomonsakiLocalFolder1.Checked = True
        End If

        If Not fintechRow.IsImageLock Then
            optImageLock0.Checked = True
        Else
            optImageLock1.Checked = True
        End If

        If Not fintechRow.Filler2 Then
            optStrageOrder0.Checked = True
        Else
            optStrageOrder1.Checked = True
        End If

        If Not fintechRow.Filler3 Then
            optTekiyoSetItem0.Checked = True
        Else
            optTekiyoSetItem1.Checked = True
        End If

        If Not fintechRow.SuitochoDenpyoNumbering Then
            optSuitochoDenpyoNumbering0.Checked = True
        Else
            optSuitochoDenpyoNumbering1.Checked = True
        End If

        ' Setting Checked raises chkUseNameMatch_CheckedChanged when the value changes, which
        ' updates the panel's enabled state.
        chkUseNameMatch.Checked = fintechRow.UseNameMatch
        ' Only "0" selects option 0; any other value selects option 1.
        If fintechRow.NameMatchKbn = "0" Then
            optNameMatchKbn0.Checked = True
        Else
            optNameMatchKbn1.Checked = True
        End If

        ' Threshold editors are filled first, then copied into the slider, because GetData later
        ' reads the thresholds back from the slider.
        txtNameMatchThreshold1.Value = fintechRow.NameMatchThreshold1
        txtNameMatchThreshold2.Value = fintechRow.NameMatchThreshold2
        txtNameMatchThreshold3.Value = fintechRow.NameMatchThreshold3
        txtNameMatchThreshold4.Value = fintechRow.NameMatchThreshold4
        'テキストボックスの値をスライダーに反映する
        SetNameMatchThresholdsValue()

        chkUseNameMatchTekiyo.Checked = fintechRow.UseNameMatchTekiyo
        txtNameMatchTekiyoThreshold.Value = fintechRow.NameMatchTekiyoThreshold

        chkNameMatchForUnUsedSummary.Checked = fintechRow.Filler10

        chkUnIdentifiedNotNameMatch.Checked = fintechRow.Filler11

        chkUnKamokuSelectJiMapDivert.Checked = fintechRow.Filler12


    End Sub

#End Region

#Region "入力されている情報をDataオブジェクトに設定する"

    ''' <summary>
    ''' Writes the controls back into row 0, the reverse of SetData; option-button fields are True
    ''' when option 0 is not selected.
    ''' </summary>
    Protected Sub GetData()

        Dim fintechRow As ZaiFintechInfoData.M_ZaiFintechInfoRow = fintechData.M_ZaiFintechInfo(0)

        'チェックオンの時True

        fintechRow.CreditDateKbn = Not optCreditDateKbn0.Checked

        fintechRow.IsKomonsakiLocalFolder = Not optKomonsakiLocalFolder0.Checked

        fintechRow.IsImageLock = Not optImageLock0.Checked

        fintechRow.Filler2 = Not optStrageOrder0.Checked

        fintechRow.Filler3 = Not optTekiyoSetItem0.Checked

        fintechRow.SuitochoDenpyoNumbering = Not optSuitochoDenpyoNumbering0.Checked

        fintechRow.UseNameMatch = chkUseNameMatch.Checked

        fintechRow.NameMatchKbn = If(optNameMatchKbn0.Checked, "0", "1")

        ' Thresholds come from the slider, reversed: Values(3) is threshold 1 and Values(0) is
        ' threshold 4.
        fintechRow.NameMatchThreshold1 = mtsNameMatchThresholds.Values(3)
        fintechRow.NameMatchThreshold2 = mtsNameMatchThresholds.Values(2)
        fintechRow.NameMatchThreshold3 = mtsNameMatchThresholds.Values(1)
        fintechRow.NameMatchThreshold4 = mtsNameMatchThresholds.Values(0)

        fintechRow.UseNameMatchTekiyo = chkUseNameMatchTekiyo.Checked

        ' Takes the description threshold from the editor's DBValue, converted with CInt.
        fintechRow.NameMatchTekiyoThreshold = CInt(txtNameMatchTekiyoThreshold.DBValue)

        fintechRow.Filler10 = chkNameMatchForUnUsedSummary.Checked

        fintechRow.Filler11 = chkUnIdentifiedNotNameMatch.Checked

        fintechRow.Filler12 = chkUnKamokuSelectJiMapDivert.Checked

    End Sub

#End Region

#Region "配置スライダーの値を設定する"

    ''' <summary>
    ''' Rebuilds the slider's list in lowest-first order (thresholds 4, 3, 2, 1) from the editors'
    ''' calculated values.
    ''' </summary>
    Private Sub SetNameMatchThresholdsValue()

        Dim values As New List(Of Integer)
        values.Add(Convert.ToInt32(txtNameMatchThreshold4.CalculateValue))
        values.Add(Convert.ToInt32(txtNameMatchThreshold3.CalculateValue))
        values.Add(Convert.ToInt32(txtNameMatchThreshold2.CalculateValue))
        values.Add(Convert.ToInt32(txtNameMatchThreshold1.CalculateValue))
        mtsNameMatchThresholds.Values = values

    End Sub

#End Region

#Region "数値入力項目の最大値を調整する"

    ''' <summary>
    ''' Refreshes caps below the given threshold number; with 1, caps for 2, 3 and 4 are reset, with
    ''' 3 only threshold 4's cap is reset, and with 4 nothing changes.
    ''' </summary>
    Private Sub SetThresholdsMaxValue(number As Integer)
        If number < 2 Then txtNameMatchThreshold2.MaxValue = txtNameMatchThreshold1.CalculateValue
        If number < 3 Then txtNameMatchThreshold3.MaxValue = txtNameMatchThreshold2.CalculateValue
        If number < 4 Then txtNameMatchThreshold4.MaxValue = txtNameMatchThreshold3.CalculateValue
    End Sub

#End Region

End Class
