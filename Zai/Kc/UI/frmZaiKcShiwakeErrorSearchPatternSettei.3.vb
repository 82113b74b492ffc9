' Handles the events and loading logic for a form that edits one search pattern used to look up
' journal-entry errors. Focus handlers call EnabledFunction_Guide and DisabledFunction_Guide, and
' Enter-key handlers fill or clear range fields. Guide selections move focus to the next control.
' The confirm button and the F12 and SF12 keys all go through FinalSetting, and the form closes
' only when it returns False. SetHolderData casts the form's DataHolder into a field, then copies
' the stored pattern row into the controls and decides which "to" fields stay enabled.
#Region "Imports"
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Kc.Data
Imports GrapeCity.Win.Editors
Imports System.Windows.Forms
Imports GrapeCity.Win.BaseGrid
Imports GrapeCity.Win.Input
#End Region

Partial Public Class frmZaiKcShiwakeErrorSearchPatternSettei
    Inherits frmZaiFwFormBase

    '■部分クラス　その6

#Region "イベント"

#Region "項目間移動考慮／関連メソッド"

    '2017/02/02 部門至コードに移動したときに部門選択が無効になるように変更
    Private Sub uclToBumonCode_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles uclToBumonCode.Enter
        ' Entering calls EnabledFunction_Guide and the Leave handler below calls
        ' DisabledFunction_Guide, so the two calls bracket the time this field holds focus.
        Try
            EnabledFunction_Guide()
        Catch ex As Exception
            ' The exception is shown in a message and not rethrown, so the focus change is not
            ' interrupted by it.
            UIUtil.ShowErrorMessage("部門コード(至)にフォーカスする時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Counterpart of the Enter handler above; the two must stay paired or the guide state is left
    ''' as set by the last Enter.
    ''' </summary>
    Private Sub uclToBumonCode_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles uclToBumonCode.Leave
        Try
            DisabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード(至)からフォーカスが外れる時に例外が発生しました。", ex)
        End Try
    End Sub

    Private Sub uclFromKazeiKbn_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclFromKazeiKbn.KeyExit
        ' An empty "from" tax class plus Enter also clears the "to" tax class and sends focus
        ' straight to cboSeikyuKariKashiKbn. The "to" field is skipped, so the range stays fully
        ' empty instead of being half-filled.
        Try
            '▼税区分(自)の内容が何もない状態でEnterされた場合
            If e.Key = ExitKeys.Enter AndAlso uclFromKazeiKbn.Value Is Nothing Then
                '▼税区分(至)も入力がないようにする
                uclToKazeiKbn.Value = Nothing

                '▼Focus移動
                cboSeikyuKariKashiKbn.Focus()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("課税区分(自)Enter押下時の処理でエラーが発生しました。", ex)
        End Try

    End Sub

    '2017/02/02 課税区分(自)に移動したときに課税区分選択が無効になるように変更
    Private Sub uclFromKazeiKbn_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles uclFromKazeiKbn.Enter
        ' Same Enter/Leave pairing as the department "to" field, applied to the "from" tax class.
        Try
            EnabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("課税区分(自)にフォーカスする時に例外が発生しました。", ex)
        End Try
    End Sub

    Private Sub uclFromKazeiKbn_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles uclFromKazeiKbn.Leave
        Try
            DisabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("課税区分(自)からフォーカスが外れる時に例外が発生しました。", ex)
        End Try
    End Sub

    Private Sub uclToKazeiKbn_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclToKazeiKbn.KeyExit
        ' Only Enter is handled here; Tab and other exit keys leave the "to" field as typed.
        Try
            '▼以降Enter動作が起きた場合に実行
            If e.Key = ExitKeys.Enter Then
                '▼税区分(至)が空欄の時
                If uclToKazeiKbn.Value Is Nothing Then
                    '▼Enter押下時に税区分(自)と税区分(至)の値が一致するようにする
                    uclToKazeiKbn.Value = uclFromKazeiKbn.Value
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("課税区分(自)Enter押下時の処理でエラーが発生しました。", ex)
        End Try

    End Sub

    '2017/02/02 課税区分(至)に移動したときに課税区分選択が無効になるように変更
    Private Sub uclToKazeiKbn_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles uclToKazeiKbn.Enter
        ' Same Enter/Leave pairing, for the "to" tax class.
        Try
            EnabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("課税区分(至)にフォーカスする時に例外が発生しました。", ex)
        End Try
    End Sub

    Private Sub uclToKazeiKbn_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles uclToKazeiKbn.Leave
        Try
            DisabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("課税区分(至)からフォーカスが外れる時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Shared by both slip-number editors, and the sender is cast to JalnorexNumericEditor.
    ''' </summary>
    Private Sub txtDenpyoAndKingaku_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtFromDenpyoNumber.LostFocus, txtToDenpyoNumber.LostFocus
        Dim obj As JalnorexNumericEditor = CType(sender, JalnorexNumericEditor)

        ' Only the exact text "0" is blanked, so a zero slip number counts as no input. Any other
        ' text, such as "00", is left as is.
        If obj.Text.Equals("0") Then
            obj.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Wired only to optKariRonriKbn0. It acts on Enter without Shift while that option is checked.
    ''' </summary>
    Private Sub optKariRonriKbn_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
    Handles optKariRonriKbn0.KeyDown
        Try
            'Shiftキーを押下している場合は無視
            If e.KeyCode = Keys.Enter AndAlso Not e.Shift AndAlso CType(sender, JalnorexRadioButton).Checked Then
                '貸方科目を未入力かつ借方科目を入力している場合、同じ科目を貸方に入れる
                If uclFromKashiKamokuHojo.KamokuCode = -1 _
                    AndAlso uclFromKariKamokuHojo.KamokuCode <> -1 Then
                    uclFromKashiKamokuHojo.KamokuCode = uclFromKariKamokuHojo.KamokuCode
                    uclFromKashiKamokuHojo.HojoCode = uclFromKariKamokuHojo.HojoCode
                    ' Enables credit "to" only when the copied debit "from" has a non-zero
                    ' sub-account ID, which matches the rule SetHolderData uses. This must run
                    ' before the next block, because that block tests
                    ' uclToKashiKamokuHojo.Enabled.
                    uclToKashiKamokuHojo.Enabled = (uclFromKariKamokuHojo.GetHojoNaibuID() <> 0)
                End If

                '貸方科目(至)が未入力かつ借方科目(至)を入力している場合、同じ科目を貸方に入れる
                If uclToKashiKamokuHojo.KamokuCode = -1 _
                    AndAlso uclToKariKamokuHojo.KamokuCode <> -1 _
                    AndAlso uclToKariKamokuHojo.Enabled _
                    AndAlso uclToKashiKamokuHojo.Enabled Then
                    uclToKashiKamokuHojo.KamokuCode = uclToKariKamokuHojo.KamokuCode
                    uclToKashiKamokuHojo.HojoCode = uclToKariKamokuHojo.HojoCode
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("「又は」のキー押下時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' FinalSetting returns False after the pattern is saved or deleted, and True when the form
    ''' should stay open.
    ''' </summary>
    Private Sub btnAffirmation_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBaseAffirmation.Click
        Try
            If Not FinalSetting() Then
                Close()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタン押下処理でエラーが発生しました。", ex)
        End Try
    End Sub

    Private Sub cboSearchPatternName_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) _
    Handles cboSearchPatternName.SelectedIndexChanged
        ' The filter is cleared before the index is checked, so picking the header row (index 0)
        ' leaves an empty form.
        Try
            '検索条件をクリア
            ClearSearchFilter()

            '選択されていない場合（ヘッダーカラムの場合）は処理を終了
            If cboSearchPatternName.SelectedIndex = 0 Then
                Exit Sub
            End If

            ' Loads the newly selected pattern into the cleared controls.
            SetData()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("検索パターン切替時でエラーが発生しました。", ex)
        End Try
    End Sub

#Region "外部キーイベント"

    ''' <summary>
    ''' F10キー押下時処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiKcShiwakeErrorSearchPatternSettei_F10KeyDown() _
    Handles uclBaseFunction.F10KeyDown
        Try
            ' F10 only moves focus to the confirm button and does not click it. Leaving the
            ' current field still raises its Leave and validation events.
            btnBaseAffirmation.Focus()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタンが押されたときの処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' F12キー押下時処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiKcShiwakeErrorSearchPatternSettei_F12KeyDown() _
    Handles uclBaseFunction.F12KeyDown
        Try
            ' Same decision as the confirm button: close only after the pattern has been saved or
            ' deleted.
            If Not FinalSetting() Then
                Close()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' SF2キー押下時処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiKcShiwakeErrorSearchPatternSettei_SF2KeyDown() _
    Handles uclBaseFunction.SF2KeyDown
        Try
            '案内ボタンは数字項目のみ
            uclFromKashiKamokuHojo.PageScroll(True)
            uclToKashiKamokuHojo.PageScroll(True)
            uclFromKariKamokuHojo.PageScroll(True)
            uclToKariKamokuHojo.PageScroll(True)
            uclFromBumonCode.PageScroll(True)
            uclToBumonCode.PageScroll(True)
            uclFromKazeiKbn.PageScroll(True)
            uclToKazeiKbn.PageScroll(True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("案内前進処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' SF3キー押下時処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiKcShiwakeErrorSearchPatternSettei_SF3KeyDown() _
    Handles uclBaseFunction.SF3KeyDown
        Try
            '案内ボタンは数字項目のみ
            uclFromKashiKamokuHojo.PageScroll(False)
            uclToKashiKamokuHojo.PageScroll(False)
            uclFromKariKamokuHojo.PageScroll(False)
            uclToKariKamokuHojo.PageScroll(False)
            uclFromBumonCode.PageScroll(False)
            uclToBumonCode.PageScroll(False)
            uclFromKazeiKbn.PageScroll(False)
            uclToKazeiKbn.PageScroll(False)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("案内後退処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' SF12キー押下時処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiKcShiwakeErrorSearchPatternSettei_SF12KeyDown() _
    Handles uclBaseFunction.SF12KeyDown
        Try
            ' Same FinalSetting check as F12. When it passes, AllClose is called instead of Close,
            ' so the pattern is saved or deleted before every form shuts.
            If Not FinalSetting() Then
                FormController.Instance.AllClose()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("システム全終了時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

#End Region

#Region "案内選択イベント"
    ''' <summary>
    ''' After a guide pick on a tax-class or department field, focus moves forward in tab order (tab
    ''' stops only, nested, wrapping).
    ''' </summary>
    Private Sub uclOutputMonth_GuideSelected(ByVal selectData As DataSet) _
    Handles uclFromKazeiKbn.GuideSelected, uclFromBumonCode.GuideSelected, uclToBumonCode.GuideSelected, uclToKazeiKbn.GuideSelected
        Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
    End Sub

    ''' <summary>
    ''' Same focus advance for the four account/sub-account pickers, whose GuideSelected event
    ''' carries no data set.
    ''' </summary>
    Private Sub uclKamokuCode_GuideSelected() _
    Handles uclFromKariKamokuHojo.GuideSelected, uclToKariKamokuHojo.GuideSelected, uclFromKashiKamokuHojo.GuideSelected, uclToKashiKamokuHojo.GuideSelected
        Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
    End Sub
#End Region

#End Region

#End Region

#Region "メソッド"

    ''' <summary>
    ''' 入力チェックと確定処理
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function FinalSetting() As Boolean

        '**************************************************
        '* １．入力チェッククラス実行処理
        '**************************************************
        If Validate() Then
            ' Validate runs the form's control validation first. A False result, or
            ' IsValidInputData returning True, falls through to the final Return True and keeps
            ' the form open.
            If Not IsValidInputData() Then
                ' A blank pattern name asks the user what to do through the ErrKensakuPatternName
                ' message.
                If txtSearchPatternName.Text.Equals(String.Empty) Then
                    '検索パターンが未入力の場合

                    Dim result As DialogResult = UIUtil.ShowMessage(Me.UserContext, ErrKensakuPatternName)
                    ' Yes returns the user to the name field and keeps the form open. Any other
                    ' answer deletes the held record and lets the caller close.
                    If result = Windows.Forms.DialogResult.Yes Then
                        ' YES の場合画面にフォーカスを移して終了
                        txtSearchPatternName.Focus()
                        Return True
                    Else
                        ' NO の場合レコード削除
                        DeleteHolderData()
                    End If
                ElseIf Not txtSearchPatternName.Text.Equals(String.Empty) Then
                    '保存処理
                    SetDataHolder()
                End If

                ' Reached after either a save or a delete; False tells every caller that it may
                ' close.
                Return False

            End If

        End If

        ' Covers failed validation and the IsValidInputData result above.
        Return True
    End Function

#Region "共通メソッド"

    ''' <summary>
    ''' データ保持クラスよりデータ設定処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetHolderData()
        '検索パターンデータ保持クラスから値を設定する
        m_shiwakeErrorSearchPatternSetteiHolder = DirectCast(Me.DataHolder, ZaiKcShiwakeErrorSearchPatternSetteiHolder)

        ' The row is read through With, and the whole body is skipped when SearchPatternName is
        ' empty, leaving the controls as they were.
        With m_shiwakeErrorSearchPatternSetteiHolder.ZaiShiwakeErrCheckDataRow

            If Not .SearchPatternName.Equals(String.Empty) Then

                '検索パターン名設定
                txtSearchPatternName.Text = .SearchPatternName

                '借方科目(自)設定
                uclFromKariKamokuHojo.SetKamokuNaibuIDDBValue(.KariKamokuNaibuIDFrom)
                uclFromKariKamokuHojo.SetHojoNaibuIDDBValue(.KariHojoNaibuIDFrom)

                '借方科目（自）で科目を選択しており、補助科目を選択していない場合、
                '借方科目（至）を無効化する
                If .KariKamokuNaibuIDFrom <> 0 AndAlso .KariHojoNaibuIDFrom = 0 Then
                    ' A "from" account with no sub-account (ID 0) disables the debit "to" and sets
                    ' it to -1, which collapses the range to that one account. With from account 5
                    ' and sub-account 0, the "to" field is ignored.
                    uclToKariKamokuHojo.Enabled = False
                    uclToKariKamokuHojo.SetKamokuNaibuIDDBValue(-1)
                    uclToKariKamokuHojo.SetHojoNaibuIDDBValue(-1)
                Else
                    uclToKariKamokuHojo.Enabled = True
                    uclToKariKamokuHojo.SetKamokuNaibuIDDBValue(.KariKamokuNaibuIDTo)
                    uclToKariKamokuHojo.SetHojoNaibuIDDBValue(.KariHojoNaibuIDTo)
                End If

                '借方科目論理区分設定
                If .KariRonriKbn.Equals("0") Then
                    optKariRonriKbn0.Checked = True
                ElseIf .KariRonriKbn.Equals("1") Then
                    optKariRonriKbn1.Checked = True
                Else
                    ' Only "0" and "1" are accepted. Any other value throws here, and the controls
                    ' below this point stay unloaded.
                    Throw New Pap05ArgumentException("借方科目論理区分にエラーデータがあります。")
                End If

                '貸方科目(自)設定
                uclFromKashiKamokuHojo.SetKamokuNaibuIDDBValue(.KashiKamokuNaibuIDFrom)
                uclFromKashiKamokuHojo.SetHojoNaibuIDDBValue(.KashiHojoNaibuIDFrom)

                '貸方科目（自）で科目を選択しており、補助科目を選択していない場合、
                '貸方科目（至）を無効化する
                If .KashiKamokuNaibuIDFrom <> 0 AndAlso .KashiHojoNaibuIDFrom = 0 Then
                    ' Same collapse rule as the debit side, applied to the credit "to" range.
                    uclToKashiKamokuHojo.Enabled = False
                    uclToKashiKamokuHojo.SetKamokuNaibuIDDBValue(-1)
                    uclToKashiKamokuHojo.SetHojoNaibuIDDBValue(-1)
                Else
                    uclToKashiKamokuHojo.Enabled = True
                    uclToKashiKamokuHojo.SetKamokuNaibuIDDBValue(.KashiKamokuNaibuIDTo)
                    uclToKashiKamokuHojo.SetHojoNaibuIDDBValue(.KashiHojoNaibuIDTo)
                End If

                '決算仕訳区分設定
                If .KessanShiwakeKbn.Equals("0") Then
                    optKessanShiwakeKbn0.Checked = True
                ElseIf .KessanShiwakeKbn.Equals("1") Then
                    optKessanShiwakeKbn1.Checked = True
                ElseIf .KessanShiwakeKbn.Equals("2") Then
                    optKessanShiwakeKbn2.Checked = True
                Else
                    ' Same as the other logic flags: only "0", "1" or "2" are accepted, and
                    ' anything else aborts the load.
                    Throw New Pap05ArgumentException("決算仕訳区分にエラーデータがあります。")
                End If

                '伝票番号(自)設定
                If .IsDenpyoNumberFromNull() Then
                    txtFromDenpyoNumber.Text = String.Empty
                Else
                    txtFromDenpyoNumber.Text = NullReplace.NStr(.DenpyoNumberFrom)
                End If
                '伝票番号(至)設定
                If .IsDenpyoNumberToNull() Then
                    txtToDenpyoNumber.Text = String.Empty
                Else
                    txtToDenpyoNumber.Text = NullReplace.NStr(.DenpyoNumberTo)
                End If
                '金額(自)設定
                txtFromKingaku.DBValue = .NKingakuFrom
                '金額(至)設定
                txtToKingaku.DBValue = .NKingakuTo
                '摘要１設定
                txtTekiyo1.Text = .Tekiyo1
                '摘要２設定
                txtTekiyo2.Text = .Tekiyo2
                '摘要３設定
                txtTekiyo3.Text = .Tekiyo3

                '摘要論理区分設定
                If .TekiyoRonriKbn.Equals("0") Then
                    optTekiyoRonriKbn0.Checked = True
                ElseIf .TekiyoRonriKbn.Equals("1") Then
                    optTekiyoRonriKbn1.Checked = True
                Else
                    Throw New Pap05ArgumentException("摘要論理区分にエラーデータがあります。")
                End If

                '部門管理使用区分、プロジェクト管理使用区分設定
                If BasicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn OrElse BasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn Then
                    cboBumonKariKashiKbn.SelectedIndex = cboBumonKariKashiKbn.FindObject(.BumonKariKashiKbn, , TargetMember.InternalCode)
                    uclFromBumonCode.SetNaibuIDDBValue(.BumonNaibuIDFrom)

                    '部門(自)で部門が未選択の場合、部門(至)を選択不可にする
                    If .BumonNaibuIDFrom = 0 Then
                        uclToBumonCode.Enabled = False
                        uclToBumonCode.SetNaibuIDDBValue(-1)
                    Else
                        uclToBumonCode.Enabled = True
                        uclToBumonCode.SetNaibuIDDBValue(.BumonNaibuIDTo)
                    End If
                End If

                '税調整項目の設定
                If Not KomonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn.Equals("0") OrElse _
                    BasicInfoData.M_ZaiBasicInfo(0).MenzeiShohizeiCalcKbn Then

                    cboInputKariKashiKbn.SelectedIndex = cboInputKariKashiKbn.FindObject(.InputKariKashiKbn, , TargetMember.InternalCode)
                    cboInputMatchKbn.SelectedIndex = cboInputMatchKbn.FindObject(.InputMatchKbn, , TargetMember.InternalCode)

                    '2017/03/08 振分パターン区分の設定を追加
                    If "0".Equals(.InputKbn) Then
                        optInputKbn0.Checked = True
                    ElseIf "1".Equals(.InputKbn) Then
                        optInputKbn1.Checked = True
                    ElseIf "2".Equals(.InputKbn) Then
                        optInputKbn2.Checked = True
                    Else
                        optInputKbnNull.Checked = True
                    End If

                    cboZeiritsuKariKashiKbn.SelectedIndex = cboZeiritsuKariKashiKbn.FindObject(.ZeiritsuKariKashiKbn, , TargetMember.InternalCode)
                    cboZeiritsuMatchKbn.SelectedIndex = cboZeiritsuMatchKbn.FindObject(.NZeiritsuMatchKbn, , TargetMember.InternalCode)

                    ' A null tax-rate class clears the control with DBNull instead of searching
                    ' for a value.
                    If .IsZeiritsuKbnNull() Then
                        uclZeiritsuKbn.DBValue = DBNull.Value
                    Else
                        uclZeiritsuKbn.SelectedIndex = uclZeiritsuKbn.FindObject(.ZeiritsuKbn, 0, TargetMember.InternalCode)
                    End If

                    cboKazeiKariKashiKbn.SelectedIndex = cboKazeiKariKashiKbn.FindObject(.KazeiKariKashiKbn, , TargetMember.InternalCode)
                    cboKazeiMatchKbn.SelectedIndex = cboKazeiMatchKbn.FindObject(.NKazeiMatchKbn, , TargetMember.InternalCode)

                    ' A tax class of -1 skips the assignment, so the control keeps whatever it
                    ' already held.
                    If .KazeiKbnFrom <> -1 Then
                        uclFromKazeiKbn.DBValue = .NKazeiKbnFrom
                    End If
                    If .KazeiKbnTo <> -1 Then
                        uclToKazeiKbn.DBValue = .NKazeiKbnTo
                    End If

                    cboSeikyuKariKashiKbn.SelectedIndex = cboSeikyuKariKashiKbn.FindObject(.SeikyuKariKashiKbn, , TargetMember.InternalCode)
                    cboSeikyuMatchKbn.SelectedIndex = cboSeikyuMatchKbn.FindObject(.NSeikyuMatchKbn, , TargetMember.InternalCode)

                    '請求区分
                    'マスタデータの取得日より有効日判定
                    cmbSeikyuKbn.TargetDate = ZaiFwUIUtil.GetZeiritsuValidDate(Me.UserContext, ZaiFwConst.KiKbn.KiKbn0)
                    cmbSeikyuKbn.SelectedIndex = cmbSeikyuKbn.FindObject(.SeikyuKbn, , TargetMember.InternalCode)
                    '還付請求区分
                    Select Case .ZeikomiSanmanKbn
                        Case 1
                            optSearchZeikomiKbn4.Checked = True
                        Case 2
                            optSearchZeikomiKbn3.Checked = True
                        Case 3
                            optSearchZeikomiKbn2.Checked = True
                        Case 4
                            optSearchZeikomiKbn1.Checked = True
                        Case Else
                            optSearchZeikomiKbn0.Checked = True
                    End Select

                    ' 特例名称
                    If .TokureiName = String.Empty OrElse Not gpbTokurei.Enabled Then
                        cmbTokurei.SelectedIndex = 0
                    Else
                        Select Case .TokureiName
                            ' A single space or "*" is located with FindString, which matches
                            ' items by their leading text.
                            Case Space(1), "*"
                                cmbTokurei.SelectedIndex = cmbTokurei.FindString(.TokureiName)
                            Case Else
                                cmbTokurei.SelectedIndex = 0
                                ' Other names pick the first item whose text contains the name
                                ' anywhere, because LastIndexOf returns -1 only on no match. If
                                ' nothing matches, index 0 stays selected.
                                For i As Int32 = 0 To cmbTokurei.Items.Count - 1
                                    If cmbTokurei.Items(i).ToString.LastIndexOf(.TokureiName) <> -1 Then
                                        cmbTokurei.SelectedIndex = i
                                        Exit For
                                    End If
                                Next
                        End Select
                    End If

                End If

                '確認マークの設定
                If .IsKakuninMarkNaibuIDNull() Then
                    uclKakuninMark.DBValue = DBNull.Value
                Else
                    uclKakuninMark.SetKakuninMarkNaibuID(.KakuninMarkNaibuID)
                End If

                '付箋色区分
                If .IsFusenColorKbnNull() Then
                    uclNarrowFusen.ColorType = ZaiFwConst.ClipNoteColorType.なし
                Else
                    uclNarrowFusen.ColorType = CType(NullReplace.NInt(.FusenColorKbn), ZaiFwConst.ClipNoteColorType)
                End If
                '付箋内容
                uclNarrowFusen.InputText = .FusenText

                '内部取引区分設定
                If "1".Equals(.NaibuTorihikiKbn) Then
                    optNaibuTorihikiKbn1.Checked = True
                ElseIf "2".Equals(.NaibuTorihikiKbn) Then
                    optNaibuTorihikiKbn2.Checked = True
                Else
                    optNaibuTorihikiKbn0.Checked = True
                End If

                '削除区分設定
                If "1".Equals(.DeleteKbn) Then
                    optDeleteKbn1.Checked = True
                ElseIf "2".Equals(.DeleteKbn) Then
                    optDeleteKbn2.Checked = True
                Else
                    optDeleteKbn0.Checked = True
                End If

                'ソート並び順区分
                If "1".Equals(.SortNumber) Then
                    optSortNumberKbn1.Checked = True
                Else
                    optSortNumberKbn0.Checked = True
                End If

            End If

        End With

    End Sub

#End Region

#End Region

End Class
