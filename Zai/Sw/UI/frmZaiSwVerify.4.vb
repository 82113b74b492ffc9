' Handles the function keys of the slip verify screen. F2 and F3 move denpyoPos back and forward
' through rowShiwakeDenpyo and redisplay that slip. F7 validates the field picked by activeFocus
' and copies it into the matching Pre control, and F8 flags the current slip as deleted, records a
' history row and notes the month in updateTsukisu for later merging. SF6 sets Mode to True and
' disables F7 and F8, and both handlers also refuse to run while Mode is True; F2 leaves that mode
' through CancelAddMode. Each handler runs inside Try/Catch and shows an error dialog instead of
' letting an exception escape.
Option Strict Off

Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sw.Data

Imports GrapeCity.Win.Input

Partial Public Class frmZaiSwVerify
    Inherits frmZaiFwFormBase

    ''' <summary>
    ''' F2:前票表示(押下時)
    ''' </summary>
    Private Sub uclBaseFunction_F2KeyDown() Handles uclBaseFunction.F2KeyDown
        Try
            'InputAreaクリア
            If Me.Mode Then
                ' Mode is True only after SF6. F2 leaves input mode before the Nothing check, so
                ' the key still cancels input mode when no slips are loaded.
                Me.CancelAddMode()
                Me.InputAreaFirstFocus()
            End If
            If rowShiwakeDenpyo Is Nothing Then
                Exit Sub
            End If
            ' Index 0 is the first slip, so there is nothing before it; the position stays where
            ' it is and a message is shown.
            If denpyoPos.Equals(0) Then
                ShowMessage("Zai_Err_FirstDenpyo")
                Exit Sub
            End If
            ' The index changes before the clear-and-redisplay pair runs, so SetMaeDenpyo shows
            ' the slip at the new position.
            denpyoPos -= 1

            '前票情報クリア
            ClearInputDenpyo()

            '前票
            SetMaeDenpyo()

            ' A slip that has just been displayed has no confirmed edits yet; F7 sets this flag
            ' back to True after a field is accepted.
            isUpDateFlg = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F2キーが押下されたときの処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F3:次票表示(押下時)
    ''' </summary>
    Private Sub uclBaseFunction_F3KeyDown() Handles uclBaseFunction.F3KeyDown
        Try
            If rowShiwakeDenpyo Is Nothing Then
                Exit Sub
            End If
            ' The last valid index is Length - 1. With 5 slips and denpyoPos at 4, the test 4 <= 4
            ' holds and the "last slip" message appears. Unlike F2, this handler does not check or
            ' cancel Mode.
            If (rowShiwakeDenpyo.Length - 1) <= denpyoPos Then
                ShowMessage("Zai_Err_LastDenpyo")
                Exit Sub
            End If
            denpyoPos += 1
            '入力エリアクリア
            ClearInputDenpyo()

            '前票
            SetMaeDenpyo()

            isUpDateFlg = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F3キーが押下されたときの処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F7:決定(押下時)
    ''' </summary>
    Private Sub uclBaseFunction_F7KeyDown() Handles uclBaseFunction.F7KeyDown
        Try
            'バリデーション
            If Not uclBaseFunction.F7Enabled Then
                Exit Sub
            End If
            If uclVerifyTsuki.Value Is Nothing Then
                Exit Sub
            End If
            If Mode = True Then
                Exit Sub
            End If
            ' activeFocus holds -1 when no confirmable field is current. The values 0 to 19 select
            ' one input field in the Select below.
            If activeFocus = -1 Then
                Exit Sub
            End If

            ' Each Case checks one input field. On success it copies the value into its Pre
            ' counterpart and closes the tooltip. On failure it leaves with Exit Sub, so
            ' isUpDateFlg and the KingakuAreaControl calls at the end are skipped. The IsCheck
            ' functions return True when an error was found, which is why False is the success
            ' branch.
            Select Case activeFocus
                Case 0 'No.4100
                    If IsCheckDenpyoNumber(txtDenpyoNumber.CalculateValue) = False Then
                        txtPreDenpyoNumber.Value = txtDenpyoNumber.DBValue
                        'ツールチップ表示をクリア
                        txtDenpyoNumber.CloseTip()
                    Else
                        Exit Sub
                    End If
                Case 1
                    If IsCheckMonth(txtDenpyoDateMonth.Value) = False Then
                        txtPreDenpyoDateMonth.Value = txtDenpyoDateMonth.DBValue
                        'ツールチップ表示をクリア
                        txtDenpyoDateMonth.CloseTip()
                        ' Once the month is accepted, GetDenpyoDate(True) builds the slip date and
                        ' SetInputAreaEnable uses it to switch the input area on; Case 2 does the
                        ' same after the day.
                        SetInputAreaEnable(GetDenpyoDate(True))
                    Else
                        Exit Sub
                    End If
                Case 2
                    If IsCheckDay(txtDenpyoDateDay.Value) = False Then
                        txtPreDenpyoDateDay.Value = txtDenpyoDateDay.Value
                        'ツールチップ表示をクリア
                        txtDenpyoDateDay.CloseTip()
                        SetInputAreaEnable(GetDenpyoDate(True))
                    Else
                        Exit Sub
                    End If
                Case 3
                    '未入力でなくマスタに存在しない場合マスター検索画面表示
                    If IsCheckKariKamokuCode() Then
                        Exit Sub
                    End If

                    '正常処理
                    If IsCheckShoguchiKariKamokuCode() Then
                        Exit Sub
                    End If
                    ' The code is copied into the Pre account control before its name, internal ID
                    ' and hojo flag are read, because those getters look up whatever code that
                    ' control currently holds.
                    uclPreKariKamokuCode.Text = txtKariKamokuCode.Text

                    'ツールチップ表示をクリア
                    txtKariKamokuCode.CloseTip()

                    txtPreKariKamokuHyojiName.Text = uclPreKariKamokuCode.GetKamokuname


                    ' The Pre hojo control is tied to the new account's internal ID, so later hojo
                    ' lookups resolve against this account.
                    uclPreKariHojoCode.KamokuNaibuID = uclPreKariKamokuCode.GetKamokuNaibuID

                    '第n科目補助利用区分
                    If Not uclPreKariKamokuCode.GetHojoUseKbn Then
                        uclPreKariHojoCode.Text = String.Empty
                        txtPreKariHojoHyojiName.Text = String.Empty
                    End If

                    '部門表示モードの設定
                    SetBumonDisplayMode(uclPreKariKamokuCode, uclPreKariBumonCode)
                    ' The bumon display mode is applied to both the Pre controls and the input
                    ' controls so the two stay consistent with the account just chosen.
                    SetBumonDisplayMode(txtKariKamokuCode, txtKariBumonCode)

                    'プロジェクト入力時の科目入力で部門コードの値がクリアされない対応 No.681
                    If (basicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn AndAlso uclPreKariKamokuCode.GetSelectRow.BumonShiyoKbn) OrElse
                      (basicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn AndAlso uclPreKariKamokuCode.GetSelectRow.ProjectShiyoKbn) Then
                        'Nothing
                    Else
                        ' Bumon is kept only if bumon management is on in the first basic-info row
                        ' and the account uses bumon, or if project management is on and the
                        ' account uses projects. For example, bumon management on with the
                        ' account's BumonShiyoKbn False, and project management off, clears the
                        ' code.
                        uclPreKariBumonCode.Text = String.Empty
                    End If
                Case 4
                    '借方科目枝番利用区分がTrue
                    If uclPreKariKamokuCode.GetHojoUseKbn Then
                        '借方補助コード取得チェック
                        If txtKariHojoCode.GetHojoNaibuID() = -1 Then
                            'エラーメッセージ表示
                            ShowMessage("Zai_Err_HojoCode")
                            'フォーカス遷移
                            txtKariHojoCode.Focus()
                            ' A hojo internal ID of -1 means the entered code was not found; focus
                            ' returns to the hojo field so it can be corrected.
                            Exit Sub
                        End If
                        uclPreKariHojoCode.Text = txtKariHojoCode.Text
                        txtPreKariHojoHyojiName.Text = uclPreKariHojoCode.GetHojoName()
                    Else
                        uclPreKariHojoCode.Text = String.Empty
                        txtPreKariHojoHyojiName.Text = String.Empty
                        ' When the account has no hojo, the Pre hojo is blanked and the handler
                        ' exits without setting isUpDateFlg.
                        Exit Sub
                    End If

                    'ツールチップ表示をクリア
                    txtKariHojoCode.CloseTip()

                ' This uses the same bumon/project condition as Case 3; when neither applies, the
                ' Pre bumon is blanked and nothing else is confirmed.
                Case 5
                    '部門またはプロジェクトの使用区分がFalseの場合、処理を行わないように変更 No.680
                    If (basicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn AndAlso uclPreKariKamokuCode.GetSelectRow.BumonShiyoKbn) OrElse
                     (basicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn AndAlso uclPreKariKamokuCode.GetSelectRow.ProjectShiyoKbn) Then
                        'Nothing
                    Else
                        uclPreKariBumonCode.Text = String.Empty
                        Exit Sub
                    End If

                    ' The previous Pre value is saved so it can be restored if the new code is
                    ' rejected.
                    Dim beforValue As String = uclPreKariBumonCode.Text
                    ' The entered code is placed in the Pre control first because GetBumonNaibuID
                    ' resolves the control's own text.
                    uclPreKariBumonCode.Text = txtKariBumonCode.Text

                    '入力したコードが部門テーブルに存在するか比較
                    If Not txtKariBumonCode.Text.TrimEnd.Equals(String.Empty) Then
                        ' A result of -1 means the code exists in neither M_Bumon nor M_Project.
                        Dim BumonNaibuID As Integer = uclPreKariBumonCode.GetBumonNaibuID

                        '入力したコードがM_Bumon/M_Projectテーブルに存在する場合
                        If Not BumonNaibuID.Equals(-1) Then
                            'ツールチップ表示をクリア
                            txtKariBumonCode.CloseTip()
                            ' Exit Select jumps to the shared tail, which sets isUpDateFlg and
                            ' locks the amount area.
                            Exit Select
                        End If
                    End If

                    '入力されたコードが未入力または存在しない際はエラー
                    uclPreKariBumonCode.Text = beforValue
                    ' A blank or unknown code restores the saved value, reports the error and
                    ' returns focus to the bumon field.
                    ShowMessage("Zai_Err_BumonProjectCode")
                    txtKariBumonCode.Focus()
                    '処理を継続しない
                    Exit Sub

                Case 6
                    ' Cases 6 and 7, and 13 and 14 on the kashi side, follow the same pattern: a
                    ' False result from the check copies the text into the Pre control.
                    If IsCheckKariInputKbn(txtKariInputKbn.Text) = False Then
                        txtPreKariInputKbn.Text = txtKariInputKbn.Text
                        'ツールチップ表示をクリア
                        txtKariInputKbn.CloseTip()
                    Else
                        Exit Sub
                    End If


                Case 7
                    If IsCheckKariZeiritsuKbn(txtKariZeiritsuKbn.Text) = False Then
                        txtPreKariZeiritsuKbn.Text = txtKariZeiritsuKbn.Text
                        'ツールチップ表示をクリア
                        txtKariZeiritsuKbn.CloseTip()
                    Else
                        Exit Sub
                    End If
                Case 8
                    ' A missing selected row means the entered tax category is not registered.
                    If txtKariKazeiKbn.GetSelectRow() Is Nothing Then
                        '入力された消費税課税区分は登録されていません。
                        ShowMessage("Zai_Err_SyohizeiKazeiKbn")
                        txtKariKazeiKbn.Focus()
                        Exit Sub
                    End If
                    txtPreKariKazeiKbn.Value = txtKariKazeiKbn.Value


                    'ツールチップ表示をクリア
                    txtKariKazeiKbn.CloseTip()

                Case 9
                    ' The second argument is True for the kari side here and False in Case 16 for
                    ' the kashi side.
                    If IsCheckSeikyuKbn(txtKariSeikyuKbn.Text, True) = False Then
                        txtPreKariSeikyuKbn.Text = txtKariSeikyuKbn.Text
                        'ツールチップ表示をクリア
                        txtKariSeikyuKbn.CloseTip()

                        Exit Select
                    Else
                        Exit Sub
                    End If

                ' Cases 10 to 16 mirror Cases 3 to 9, using the kashi controls in place of the
                ' kari ones.
                Case 10
                    '未入力でなくマスタに存在しない場合マスター検索画面表示
                    If IsCheckKashiKamokuCode() Then
                        Exit Sub
                    End If

                    '正常処理
                    If IsCheckShoguchiKashiKamokuCode() Then
                        Exit Sub
                    End If

                    uclPreKashiKamokuCode.Text = txtKashiKamokuCode.Text

                    'ツールチップ表示をクリア
                    txtKashiKamokuCode.CloseTip()

                    txtPreKashiKamokuHyojiName.Text = uclPreKashiKamokuCode.GetKamokuname

                    ' As on the kari side, the Pre hojo control is bound to the kashi account's
                    ' internal ID so hojo lookups resolve against it.
                    uclPreKashiHojoCode.KamokuNaibuID = uclPreKashiKamokuCode.GetKamokuNaibuID

                    '第n科目補助利用区分
                    If Not uclPreKashiKamokuCode.GetHojoUseKbn Then
                        uclPreKashiHojoCode.Text = String.Empty
                        txtPreKashiHojoHyojiName.Text = String.Empty
                    End If

                    '部門表示モードの設定
                    SetBumonDisplayMode(uclPreKashiKamokuCode, uclPreKashiBumonCode)
                    SetBumonDisplayMode(txtKashiKamokuCode, txtKashiBumonCode)

                    'プロジェクト入力時の科目入力で部門コードの値がクリアされない対応 No.681
                    If (basicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn AndAlso uclPreKashiKamokuCode.GetSelectRow.BumonShiyoKbn) OrElse
                      (basicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn AndAlso uclPreKashiKamokuCode.GetSelectRow.ProjectShiyoKbn) Then
                        'Nothing
                    Else
                        uclPreKashiBumonCode.Text = String.Empty
                    End If
                Case 11
                    '貸方科目枝番利用区分がTrue
                    If uclPreKashiKamokuCode.GetHojoUseKbn Then
                        '貸方補助コード取得チェック
                        If txtKashiHojoCode.GetHojoNaibuID() = -1 Then
                            'エラーメッセージ表示
                            ShowMessage("Zai_Err_HojoCode")
                            'フォーカス遷移
                            txtKashiHojoCode.Focus()
                            Exit Sub
                        End If
                        uclPreKashiHojoCode.Text = txtKashiHojoCode.Text
                        txtPreKashiHojoHyojiName.Text = uclPreKashiHojoCode.GetHojoName()
                    Else
                        uclPreKashiHojoCode.Text = String.Empty
                        txtPreKashiHojoHyojiName.Text = String.Empty
                        ' As in Case 4, an account without hojo blanks the Pre hojo and exits
                        ' without marking an update.
                        Exit Sub
                    End If

                    'ツールチップ表示をクリア
                    txtKashiHojoCode.CloseTip()

                Case 12
                    '部門またはプロジェクトの使用区分がFalseの場合、処理を行わないように変更 No.680
                    If (basicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn AndAlso uclPreKashiKamokuCode.GetSelectRow.BumonShiyoKbn) OrElse
                    (basicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn AndAlso uclPreKashiKamokuCode.GetSelectRow.ProjectShiyoKbn) Then
                        'Nothing
                    Else
                        uclPreKashiBumonCode.Text = String.Empty
                        ' When neither bumon nor project applies to the kashi account, the Pre
                        ' bumon is blanked and confirmation stops here.
                        Exit Sub
                    End If


                    Dim beforValue As String = uclPreKashiBumonCode.Text
                    uclPreKashiBumonCode.Text = txtKashiBumonCode.Text

                    '入力したコードが部門テーブルに存在するか比較
                    If Not txtKashiBumonCode.Text.TrimEnd.Equals(String.Empty) Then
                        Dim BumonNaibuID As Integer = uclPreKashiBumonCode.GetBumonNaibuID

                        '入力したコードがM_Bumon/M_Projectテーブルに存在する場合
                        If Not BumonNaibuID.Equals(-1) Then
                            'ツールチップ表示をクリア
                            txtKashiBumonCode.CloseTip()
                            Exit Select
                        End If
                    End If

                    '入力されたコードが未入力または存在しない際はエラー
                    uclPreKashiBumonCode.Text = beforValue
                    ShowMessage("Zai_Err_BumonProjectCode")
                    txtKashiBumonCode.Focus()
                    '処理を継続しない
                    Exit Sub
                Case 13
                    If IsCheckKashiInputKbn(txtKashiInputKbn.Text) = False Then
                        txtPreKashiInputKbn.Text = txtKashiInputKbn.Text
                        'ツールチップ表示をクリア
                        txtKashiInputKbn.CloseTip()
                    Else
                        Exit Sub
                    End If

                Case 14
                    If IsCheckKashiZeiritsuKbn(txtKashiZeiritsuKbn.Text) = False Then
                        txtPreKashiZeiritsuKbn.Text = txtKashiZeiritsuKbn.Text
                        'ツールチップ表示をクリア
                        txtKashiZeiritsuKbn.CloseTip()
                    Else
                        Exit Sub
                    End If
                Case 15
                    If txtKashiKazeiKbn.GetSelectRow() Is Nothing Then
                        '入力された消費税課税区分は登録されていません。
                        ShowMessage("Zai_Err_SyohizeiKazeiKbn")
                        txtKashiKazeiKbn.Focus()
                        Exit Sub
                    End If
                    txtPreKashiKazeiKbn.Value = txtKashiKazeiKbn.Value


                    'ツールチップ表示をクリア
                    txtKashiKazeiKbn.CloseTip()
                Case 16
                    If IsCheckSeikyuKbn(txtKashiSeikyuKbn.Text, False) = False Then
                        txtPreKashiSeikyuKbn.Text = txtKashiSeikyuKbn.Text
                        'ツールチップ表示をクリア
                        txtKashiSeikyuKbn.CloseTip()
                    Else
                        Exit Sub
                    End If
                Case 17
                    ' The amount is validated before it is copied; Case 18 may later read
                    ' txtPreKingaku as its reference amount.
                    If IsCheckKingaku(txtKingaku.Value) = False Then
                        txtPreKingaku.Value = txtKingaku.Value
                        'ツールチップ表示をクリア
                        txtKingaku.CloseTip()
                    Else
                        Exit Sub
                    End If
                Case 18
                    ' The tax amount is checked against the typed amount when txtKingaku has text,
                    ' and otherwise against the amount already shown in txtPreKingaku.
                    If IsCheckShohizeigaku(txtShohizeigaku.Value, If(Not txtKingaku.Text.Equals(String.Empty), txtKingaku.Value, txtPreKingaku.Value)) = False Then
                        txtPreShohizeigaku.Value = txtShohizeigaku.Value
                        'ツールチップ表示をクリア
                        txtShohizeigaku.CloseTip()
                        ' The overwrite flag is carried over with the value, so the Pre field
                        ' records whether the tax was entered by hand.
                        txtPreShohizeigaku.IsOverWrite = txtShohizeigaku.IsOverWrite
                    Else
                        Exit Sub
                    End If
                Case 19
                    ' Case 19 does no validation; the summary and extended summary are copied as
                    ' they are.
                    txtPreTekiyo.Text = txtTekiyo.Text
                    txtTekiyo.CloseTip()
                    txtPreKakuchoTekiyo.Text = Me.txtKakuchoTekiyo.Text
            End Select

            ' This line is reached after a successful Case, after Exit Select, or when activeFocus
            ' matches no Case.
            isUpDateFlg = True

            '入力エリアのコントロールを使用不可にする
            KingakuAreaControl(True, True, True)
            ' Both calls run after every accepted field, with different flag combinations.
            KingakuAreaControl(False, True, False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage(" F7キーが押下されたときの処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F8:仕訳削除(押下時)
    ''' </summary>
    Private Sub uclBaseFunction_F8KeyDown() Handles uclBaseFunction.F8KeyDown
        Try

            ' Deletion is ignored when F8 is disabled, no month is chosen, input mode is active,
            ' or there are no slips.
            If Not uclBaseFunction.F8Enabled Then
                Exit Sub
            End If
            If uclVerifyTsuki.Value Is Nothing Then
                Exit Sub
            End If
            If Mode = True Then
                Exit Sub
            End If
            If rowShiwakeDenpyo.Length.Equals(0) Then
                Exit Sub
            End If

            'メッセージ表示
            If Me.ShowMessage("Zai_Con_Delete") = Windows.Forms.DialogResult.Yes Then
                'Verify情報のZaiDenpyoDeleteKbnをTrueにする
                rowShiwakeDenpyo(denpyoPos).DeleteKbn = True

                ' The sequence starts at 1 when this serial number has no history rows yet.
                Dim renban As Integer = 1

                '履歴取得
                Dim rowsZaiHistory As ZaiHistoryData.M_ZaiHistoryRow() = _
                    historyData.M_ZaiHistory.Select( _
                    String.Format("SerialNumber={0}", rowShiwakeDenpyo(denpyoPos).SerialNumber), "Renban DESC")

                ' The rows are sorted by Renban in descending order, so element 0 holds the
                ' highest value; with a top Renban of 3, the new row gets 4.
                If rowsZaiHistory.Length <> 0 Then
                    renban = rowsZaiHistory(0).Renban + 1
                End If

                '履歴データの設定
                SetZaiHistory(rowShiwakeDenpyo(denpyoPos), renban, "2")

                ' The month count is offset by KessanTsuki for the Toki period and by 0 otherwise.
                ' For example, GetTsukisu 2 with KessanTsuki 12 gives 14 for Toki and 2 for other
                ' periods.
                Dim tsukisu As Integer = uclVerifyTsuki.GetTsukisu + _
                    If(uclVerifyTsuki.KiKbn = ZaiFwConst.KiKbn.Toki, KessanTsuki, 0)
                ' Each month count is recorded once, and isMerge is raised only when a new month
                ' is added.
                If Not updateTsukisu.Contains(tsukisu) Then
                    updateTsukisu.Add(tsukisu)
                    '●レビューNo.553　for　平成22年度対応
                    '伝票0件になる場合Merge処理を行わない対応
                    isMerge = True
                End If

                '選択行を探す
                Me.SelectShiwake()
                ' The label shows the length of rowShiwakeDenpyo as it stands after SelectShiwake,
                ' which is the same array tested just below.
                Me.lblDenpyoMaisu.Text = rowShiwakeDenpyo.Length.ToString

                If rowShiwakeDenpyo.Length.Equals(0) Then
                    ' When no slips remain, the screen becomes non-editable, the Pre area is
                    ' cleared and focus goes back to the month selector.
                    Me.SetNyuryokuHuka()

                    '前票情報クリア
                    ClearMaeDenpyo()
                    uclVerifyTsuki.Focus()
                Else
                    ' If the deleted slip was the last one, the index now points past the end and
                    ' steps back by one. For example, with 3 slips at position 2, the array
                    ' shrinks to 2, the test 1 < 2 holds, and the position becomes 1.
                    If (rowShiwakeDenpyo.Length - 1) < denpyoPos Then
                        denpyoPos = denpyoPos - 1
                    End If

                    '前票
                    Me.SetMaeDenpyo()
                End If

                '●医療対応に伴う対応（ST不具合一覧No.38　年度変更し早期戻り行為を削除後　古い月へ戻ったときに早期戻りの判定を行う）
                '起動月より古い月へ遷移した場合チェックフラグを反転する
                If uclVerifyTsuki.Value IsNot Nothing AndAlso CInt(uclVerifyTsuki.Value) < calcTsuki Then
                    ' calcTsuki only moves to an earlier month, and calsTsukiToki records whether
                    ' optKiKbn0 was checked at that moment.
                    calcTsuki = CInt(uclVerifyTsuki.Value)
                    If optKiKbn0.Checked Then
                        calsTsukiToki = True
                    Else
                        calsTsukiToki = False
                    End If
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F8キーが押下されたときの処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F9:期(押下時)
    ''' </summary>
    Private Sub uclBaseFunction_F9KeyDown() Handles uclBaseFunction.F9KeyDown
        Try

            ' Moves focus to the month selector so the period can be changed.
            uclVerifyTsuki.Focus()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F9キーが押下されたときの処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F10:中止(押下時)
    ''' </summary>
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        Try

            ' Moves focus to btnBaseAffirmation and does nothing else.
            btnBaseAffirmation.Focus()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F10キーが押下されたときの処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F11:検索(押下時)
    ''' </summary>
    Private Sub uclBaseFunction_F11KeyDown() Handles uclBaseFunction.F11KeyDown
        Try
            'バリデーション
            If Not uclBaseFunction.F11Enabled OrElse uclVerifyTsuki.Value Is Nothing Then
                Exit Sub
            End If
            ' FromTsukisu and ToTsukisu are set to the same value below, so the search covers only
            ' the month currently shown.
            Dim tsukisu As Integer = uclVerifyTsuki.GetTsukisu
            ' Using disposes the search dialog once the modal ShowDialog call returns.
            Using dialog As New frmZaiSwDenpyoNumberSearch
                'パラメータ設定
                dialog.KiKbn = uclVerifyTsuki.KiKbn
                dialog.FromTsuki = CInt(uclVerifyTsuki.Value)
                dialog.FromTsukisu = tsukisu
                dialog.ToTsukisu = tsukisu

                'ダイアログ表示
                FormController.Instance.ShowDialog(dialog, Me, Nothing)
            End Using
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F11キーが押下されたときの処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F12:閉じる(押下時)
    ''' </summary>
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try

            'フォーカス移動時のバリテーションを無効にする。
            uclVerifyTsuki.CausesValidation = False

            ' SF12 applies the same validation switch-off before it closes every form.
            Me.CloseMe()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12キーが押下されたときの処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF2:案内前進(SHIFT + F2キー;押下時)
    ''' </summary>
    Private Sub uclBaseFunction_SF2KeyDown() Handles uclBaseFunction.SF2KeyDown
        Try

            '利用可否判定
            If Not uclBaseFunction.SF2Enabled Then
                Exit Sub
            End If

            'アクティブコントロールがZaiFwTsukiAppointTextEditor
            If TypeOf Me.ActiveControl Is ZaiFwTsukiAppointTextEditor Then
                ' When a month-appointment editor is active, it receives the page scroll and the
                ' guide does not; True means forward here, while SF3 passes False.
                DirectCast(Me.ActiveControl, ZaiFwTsukiAppointTextEditor).PageScroll(True)
                Exit Sub
            End If

            '案内ガイドが全画面表示されている？
            If guiTokureiGuide.IsShowGuide Then
                ' The guide scrolls only while it is shown.
                guiTokureiGuide.PageScroll(True)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF2:案内前進が押下されたときに例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF3:案内後退(SHIFT + F3キー;押下時)
    ''' </summary>
    Private Sub uclBaseFunction_SF3KeyDown() Handles uclBaseFunction.SF3KeyDown
        Try

            '利用可否判定
            If Not uclBaseFunction.SF3Enabled Then
                Exit Sub
            End If

            'アクティブコントロールがZaiFwTsukiAppointTextEditor
            If TypeOf Me.ActiveControl Is ZaiFwTsukiAppointTextEditor Then
                DirectCast(Me.ActiveControl, ZaiFwTsukiAppointTextEditor).PageScroll(False)
                Exit Sub
            End If

            '案内ガイドが全画面表示されている？
            If guiTokureiGuide.IsShowGuide Then
                guiTokureiGuide.PageScroll(False)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF3:案内後退が押下されたときに例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF6:仕訳入力(SHIFT + F6キー;押下時)
    ''' </summary>
    Private Sub uclBaseFunction_SF6KeyDown() Handles uclBaseFunction.SF6KeyDown
        Try

            '利用可否判定
            If Not uclBaseFunction.SF6Enabled Then
                Exit Sub
            End If
            ' Input mode cannot start until a month has been chosen.
            If uclVerifyTsuki.Value Is Nothing Then
                Exit Sub
            End If
            '入力モードへ変更
            Mode = True

            'Verify入力区分により決定、取消、修正削除科目を使用不可にする
            uclBaseFunction.F7Enabled = False
            ' With F7 and F8 disabled, and the Mode checks inside their handlers, confirm and
            ' delete are both blocked during input.
            uclBaseFunction.F8Enabled = False

            ' TabStop is switched on for every entry field so that Tab moves through all of them
            ' while in input mode.
            txtDenpyoNumber.TabStop = True
            txtDenpyoDateMonth.TabStop = True
            txtDenpyoDateDay.TabStop = True

            txtKariKamokuCode.TabStop = True
            txtKariHojoCode.TabStop = True
            txtKariBumonCode.TabStop = True
            txtKariInputKbn.TabStop = True
            txtKariZeiritsuKbn.TabStop = True
            txtKariKazeiKbn.TabStop = True
            txtKariSeikyuKbn.TabStop = True

            txtKashiKamokuCode.TabStop = True
            txtKashiHojoCode.TabStop = True
            txtKashiBumonCode.TabStop = True
            txtKashiInputKbn.TabStop = True
            txtKashiZeiritsuKbn.TabStop = True
            txtKashiKazeiKbn.TabStop = True
            txtKashiSeikyuKbn.TabStop = True

            txtKingaku.TabStop = True
            txtShohizeigaku.TabStop = True
            txtTekiyo.TabStop = True

            ' If any slips exist, the Pre area shows the last one; with 5 slips, denpyoPos becomes
            ' 4.
            If rowShiwakeDenpyo.Length <> 0 Then
                '前票の情報を表示
                denpyoPos = rowShiwakeDenpyo.Length - 1
                SetMaeDenpyo()
            End If
            '空にする
            txtKariKamokuCode.Text = String.Empty
            txtKariHojoCode.Text = String.Empty
            txtKariBumonCode.Text = String.Empty
            txtKariKazeiKbn.Value = Nothing

            '空にする
            txtKashiKamokuCode.Text = String.Empty
            txtKashiHojoCode.Text = String.Empty
            txtKashiBumonCode.Text = String.Empty
            ' The account, hojo, bumon and tax category fields on both sides are emptied.
            ' ClearInputDenpyo then runs after the focus move and the overwrite reset.
            txtKashiKazeiKbn.Value = Nothing


            '伝票番号にフォーカス
            txtDenpyoNumber.Focus()

            '消費税額を上書き可能にする
            ResetInputAreaShohizeigakuOverWrite()

            '入力エリアクリア
            ClearInputDenpyo()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF6キーが押下されたときの処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF12:全て閉じる(SHIFT + F12キー;押下時)
    ''' </summary>
    Private Sub uclBaseFunction_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
        Try

            '利用可否判定
            If Not uclBaseFunction.SF12Enabled Then
                ' Unlike F12, which closes only this form and has no enabled check, SF12 first
                ' checks that it is enabled and then closes all forms through FormController.
                Exit Sub
            End If

            'フォーカス移動時のバリテーションを無効にする。
            uclVerifyTsuki.CausesValidation = False

            'すべての画面を閉じる
            FormController.Instance.AllClose()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12キーが押下されたときの処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
End Class
