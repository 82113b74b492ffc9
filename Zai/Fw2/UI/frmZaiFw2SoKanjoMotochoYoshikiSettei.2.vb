' Loads one page of report layout options from the first row of the parent form's output-style
' dataset and writes them back. Load takes the datasets from the parent frmZaiFw2PrintStyleInput,
' gates the tax-category panels on the option license, notes whether the owner form is
' frmZaiGtSuitochoOutput, and fills the paper combo. PageAfterSelect then copies row values into
' option buttons and decides which groups are enabled. Event handlers keep dependent controls
' enabled or mirrored while the user edits. When the page is left, PageSave and GetData write the
' options back into the same row.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.BaseGrid
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Framework.UI.MultiRow
Imports Jalnorex.Ixvorio.Framework.Library
Imports Infragistics.Win.Misc
Imports Infragistics.Win.UltraWinEditors

Partial Public Class frmZaiFw2SoKanjoMotochoYoshikiSettei
    Inherits TreePageBase2

#Region "イベント"

    ''' <summary>

    ''' ページ表示完了後の処理を行う

    ''' </summary>

    ''' <remarks></remarks>
    Private Sub frmZaiFw2SoKanjoMotochoYoshikiSettei_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Datasets come from the parent form's ResultData, so this page must be hosted in a
        ' frmZaiFw2PrintStyleInput; with any other parent the CType fails and the error dialog is
        ' shown instead.
        Try
            '親フォームのセット
            Me.baseForm = CType(Me.ParentForm, frmZaiFw2PrintStyleInput)
            '出力帳票形式情報データのセット
            Me.outputStyleData = Me.baseForm.ResultData.ZaiOutputStyleData
            '区分名称情報データのセット
            Me.kbnNameInfoData = Me.baseForm.ResultData.ZaiKbnNameInfoData

            ' These two datasets are read only through their first row (index 0), in
            ' PageAfterSelect and in the tax-amount option handlers.
            Me.komonsakiInfoData = Me.baseForm.ResultData.CmmKomonsakiInfoData
            Me.basicInfo = Me.baseForm.ResultData.ZaiBasicInfoData

            '税区分出力機能と簡略式機能のライセンスが認証されている場合と
            'ライセンスが未登録もしくは、認証が切れている場合の判定
            If ZaiFwUIUtil.GetOptionLicense(Me.TreeBase.UserContext, Nothing)(2) = 1 Then
                Me.pnlMotoKazeiKbnOutputKbn.Enabled = True
                Me.pnlMotoKazeiKbnRyakuShikiOutputKbn.Enabled = True
                Me.pnlMotoKazeiKbnFukazeiOutputKbn.Enabled = True
                Me.IsLicenseAri = True '税区分出力機能と簡略式機能のライセンスが認証されている場合True
            Else
                Me.pnlMotoKazeiKbnOutputKbn.Enabled = False
                Me.pnlMotoKazeiKbnRyakuShikiOutputKbn.Enabled = False
                Me.pnlMotoKazeiKbnFukazeiOutputKbn.Enabled = False
                Me.IsLicenseAri = False '税区分出力機能と簡略式機能のライセンスが認証されている場合True
            End If

            ' The owner form's name is matched exactly; when it matches, PageAfterSelect later
            ' forces the paper type to index 0, disables the combo and disables the
            ' unsettled-project group.
            If Me.ParentForm.Owner.Name.Equals("frmZaiGtSuitochoOutput") = True Then
                Me.isFromSuitochoOutput = True
            End If

            ' The paper combo must be filled before PageAfterSelect looks up the stored paper code
            ' by item Value.
            Me.SetComboList()

            'ZEC-39905 画面ロード時、金額範囲設定初期表示を行う
            Me.SetZeigakuGedanBasicSetting()

        Catch ex As Exception
            ' Any exception in the steps above is reported and swallowed, so fields assigned after
            ' the failing step stay unset.
            UIUtil.ShowErrorMessage("画面をロードするときに例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>ページを表示するときに出力帳票形式区分を格納用DataRowにセットして、
    ''' それを使って受け取ったデータをUIに反映する</summary>
    Protected Overrides Sub PageAfterSelect()

        ' Every call reloads all controls from the row, so a return to this page shows the row's
        ' current values, not leftovers from a previous visit.
        Try
            '表示(選択)するときに出力帳票形式区分を格納用に保存してから表示する
            '出力帳票形式情報のデータがある場合のみ、データセット処理をする
            If Me.outputStyleData.M_ZaiOutputStyle.Count <> 0 Then

                '格納用になる現在の出力帳票形式のデータセットから1行目を取得
                Me.rowOutputStyleData = Me.outputStyleData.M_ZaiOutputStyle(0)

                '格納用になる現在の出力帳票形式オブジェクトのデータを
                '画面項目にセットする処理

                If Me.rowOutputStyleData.MotoRuikeiKbn = True Then
                    Me.optMotoRuikeiKbn0.Checked = True
                Else
                    Me.optMotoRuikeiKbn1.Checked = True
                End If

                If Me.rowOutputStyleData.MotoFukugoKanjoKbn = True Then
                    Me.optMotoFukugoKanjoKbn0.Checked = True
                Else
                    Me.optMotoFukugoKanjoKbn1.Checked = True
                End If

                If Me.rowOutputStyleData.MotoFurikaeMeisaiKbn = True Then
                    Me.optMotoFurikaeMeisaiKbn0.Checked = True
                Else
                    Me.optMotoFurikaeMeisaiKbn1.Checked = True
                End If

                If Me.rowOutputStyleData.MotoTorihikiNashiKamokuKbn = True Then
                    Me.optMotoTorihikiNashiKamokuKbn0.Checked = True
                Else
                    Me.optMotoTorihikiNashiKamokuKbn1.Checked = True
                End If

                If Me.rowOutputStyleData.MotoTorihikiNashiHojoKbn = True Then
                    Me.optMotoTorihikiNashiHojoKbn0.Checked = True
                Else
                    Me.optMotoTorihikiNashiHojoKbn1.Checked = True
                End If

                If Me.rowOutputStyleData.MotoChangePageMonthlyKbn = True Then
                    Me.optMotoChangePageMonthlyKbn0.Checked = True
                Else
                    Me.optMotoChangePageMonthlyKbn1.Checked = True
                End If

                ' MotoPageRenbanKbn is a string: exactly "0" selects option 0, and any other
                ' value, including empty, selects option 1, which GetData then saves as "1".
                If Me.rowOutputStyleData.MotoPageRenbanKbn = "0" Then
                    Me.optMotoPageRenbanKbn0.Checked = True
                Else
                    Me.optMotoPageRenbanKbn1.Checked = True
                End If

                ' Font size codes map 0 to auto, 1 to large, 2 to medium and 3 to small; for
                ' example "2" checks optMidium and GetData saves "2" again. A code outside 0 to 3
                ' changes no option here, and GetData writes a code only for a checked option.
                Select Case Me.rowOutputStyleData.MotoKingakuFontSizeKbn
                    Case "0"
                        Me.optAutoJudge.Checked = True
                    Case "1"
                        Me.optLarge.Checked = True
                    Case "2"
                        Me.optMidium.Checked = True
                    Case "3"
                        Me.optSmall.Checked = True
                End Select

                If Me.rowOutputStyleData.MotoDenpyoNumberKbn = True Then
                    Me.optMotoDenpyoNumberKbn0.Checked = True
                Else
                    Me.optMotoDenpyoNumberKbn1.Checked = True
                End If

                If Me.rowOutputStyleData.MotoKamokuCodeKbn = True Then
                    Me.optMotoKamokuCodeKbn0.Checked = True
                Else
                    Me.optMotoKamokuCodeKbn1.Checked = True
                End If

                If Me.rowOutputStyleData.MotoAiteHojoNameKbn = True Then
                    Me.optMotoAiteHojoNameKbn0.Checked = True
                Else
                    Me.optMotoAiteHojoNameKbn1.Checked = True
                End If

                If Me.rowOutputStyleData.MotoBumonCodeKbn = True Then
                    Me.optMotoBumonCodeKbn0.Checked = True
                Else
                    Me.optMotoBumonCodeKbn1.Checked = True
                End If

                If Me.rowOutputStyleData.MotoShohizeiOutputKbn = True Then
                    Me.optMotoShohizeiOutputKbn0.Checked = True
                Else
                    Me.optMotoShohizeiOutputKbn1.Checked = True
                End If

                ' The output flag selects option 1 only for "1" and option 0 for anything else.
                ' The simplified-form flag selects option 0 only for "0".
                If Me.rowOutputStyleData.MotoKazeiKbnOutputKbn = "1" Then
                    Me.optMotoKazeiKbnOutputKbn1.Checked = True
                Else
                    Me.optMotoKazeiKbnOutputKbn0.Checked = True
                End If

                ' Only the simplified-form pair is loaded from the row; the mirroring handler
                ' copies changes of this choice into the Fukazei pair, which has no column of its
                ' own in GetData.
                If Me.rowOutputStyleData.MotoKazeiKbnRyakuShikiOutputKbn = "0" Then
                    Me.optMotoKazeiKbnRyakuShikiOutputKbn0.Checked = True
                Else
                    Me.optMotoKazeiKbnRyakuShikiOutputKbn1.Checked = True
                End If

                If Me.rowOutputStyleData.MotoKamokuIndexKbn = True Then
                    Me.optMotoKamokuIndexKbn0.Checked = True
                Else
                    Me.optMotoKamokuIndexKbn1.Checked = True
                End If

                ' Index 0 is forced only on screen. GetData skips the paper column while the combo
                ' is disabled, so the stored MotoPaperKbn stays as loaded.
                If Me.isFromSuitochoOutput = True Then
                    Me.cboMotoPaperKbn.SelectedIndex = 0   'A4縦
                    Me.cboMotoPaperKbn.Enabled = False
                Else
                    ' Looks up the combo item whose Value equals the stored paper code.
                    Me.cboMotoPaperKbn.SelectedIndex = Me.GetComboMotoPaperKbnIndex(Me.rowOutputStyleData.MotoPaperKbn)
                End If

                ' Not paging monthly (option 1) disables the page-numbering choice; the
                ' CheckedChanged handler applies the same rule when the user changes it.
                If Me.optMotoChangePageMonthlyKbn1.Checked = True Then
                    Me.uclMotoPageRenbanKbn.Enabled = False
                    Me.pnlMotoPageRenbanKbn.Enabled = False
                Else
                    Me.uclMotoPageRenbanKbn.Enabled = True
                    Me.pnlMotoPageRenbanKbn.Enabled = True
                End If

                '用紙の種類がA4横・A3横の時、科目の索引区分の判定処理
                If (Me.cboMotoPaperKbn.SelectedIndex = 1) OrElse (Me.cboMotoPaperKbn.SelectedIndex = 3) Then
                    Me.gpbMotoKamokuIndexKbn.Enabled = False
                Else
                    Me.gpbMotoKamokuIndexKbn.Enabled = True
                End If

                '相手の表示対象
                If Me.rowOutputStyleData.MotoAiteShokuchiKbn.Equals("0") Then
                    Me.lblMotoAiteShokuchiKbn.Text = MotoAiteShokuchiKbnShokuchiDisplay
                ElseIf Me.rowOutputStyleData.MotoAiteShokuchiKbn.Equals("1") Then
                    Me.lblMotoAiteShokuchiKbn.Text = MotoAiteShokuchiKbnFukusuDisplay
                End If

                ' The department code choice stays usable when either department or project
                ' management is in use; it is disabled only when both are off.
                If Me.basicInfo.M_ZaiBasicInfo(0).BumonKanriShiyoKbn = False AndAlso Me.basicInfo.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn = False Then
                    Me.pnlMotoBumonCodeKbn.Enabled = False
                Else
                    Me.pnlMotoBumonCodeKbn.Enabled = True
                End If

                Me.SetShohizeiKbnEnabled()

                '課税事業者ではない、かつオプションでの消費税処理の計算方式で[税抜・税込の双方経理処理をするかどうか：税込の場合に消費税を計算する]OFFの場合
                If "0".Equals(Me.komonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn) AndAlso Me.basicInfo.M_ZaiBasicInfo(0).MenzeiShohizeiCalcKbn = False Then
                    Me.gpbMotoShohizeiKbnSettei.Enabled = False
                Else
                    Me.gpbMotoShohizeiKbnSettei.Enabled = True
                End If

                'プロジェクト管理を利用していない場合
                If Me.basicInfo.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn = False OrElse Me.isFromSuitochoOutput Then
                    Me.gpbMotoMiseiProjectMeisaiKbn.Enabled = False
                Else
                    Me.gpbMotoMiseiProjectMeisaiKbn.Enabled = True
                End If

                '未精算プロジェクト明細区分
                If Me.rowOutputStyleData.MotoMiseiProjectMeisaiKbn = True Then
                    Me.optMotoMiseiProjectMeisaiKbn0.Checked = True
                Else
                    Me.optMotoMiseiProjectMeisaiKbn1.Checked = True
                End If

                '消費税額の下段出力
                If Me.rowOutputStyleData.MotoZeigakuGedanOutputKbn = "1" Then
                    Me.optZeigakuGedanOutput1.Checked = True
                ElseIf Me.rowOutputStyleData.MotoZeigakuGedanOutputKbn = "2" Then
                    Me.optZeigakuGedanOutput2.Checked = True
                Else
                    Me.optZeigakuGedanOutput0.Checked = True
                End If

            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("他のページから移動して来たときの処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>ページを非表示するときに前保存処理をする</summary>
    ''' <returns>常にFalse</returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageBeforeSelect() As Boolean

        Try
            ' PageSave assigns no return value, so the Boolean returned here is the default False,
            ' as the summary states. An exception also ends in False after the message is shown.
            Return Me.PageSave()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ページ遷移前処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Function

    ''' <summary>
    ''' 「月ごとに改頁する」チェック変更時の処理
    ''' </summary>
    ''' <param name="sender">ユーザーコントロール</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub optMotoChangePageMonthlyKbn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles optMotoChangePageMonthlyKbn1.CheckedChanged, optMotoChangePageMonthlyKbn0.CheckedChanged

        ' This handler is wired to both options of the pair, so it runs for the option that lost
        ' the check and for the one that gained it. Both runs read only
        ' optMotoChangePageMonthlyKbn1, so they reach the same result.
        Try
            '「月ごとに改頁する」チェック状態の判定
            If Me.optMotoChangePageMonthlyKbn1.Checked = True Then
                '無効にする
                Me.uclMotoPageRenbanKbn.Enabled = False
                Me.pnlMotoPageRenbanKbn.Enabled = False
            Else
                '有効にする
                Me.uclMotoPageRenbanKbn.Enabled = True
                Me.pnlMotoPageRenbanKbn.Enabled = True
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("「月ごとに改頁する」項目チェック変更時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>「用紙の種類」変更時に科目の索引区分の有効・無効を切り替える</summary>
    ''' <param name="sender">コンボボックス</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub cboMotoPaperKbn_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboMotoPaperKbn.SelectedIndexChanged

        ' Uses the same positions 1 and 3 as PageAfterSelect. The account index group is disabled
        ' for those two items and enabled for every other index, including -1 when nothing is
        ' selected.
        Try
            '用紙の種類がA4横・A3横の時、科目の索引区分の判定処理
            If (Me.cboMotoPaperKbn.SelectedIndex = 1) OrElse (Me.cboMotoPaperKbn.SelectedIndex = 3) Then
                Me.gpbMotoKamokuIndexKbn.Enabled = False
            Else
                Me.gpbMotoKamokuIndexKbn.Enabled = True
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("「用紙の種類」変更時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>設定ボタンをクリックしたときに「相手の表示対象の設定画面」を表示する</summary>
    ''' <param name="sender">ボタン</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub btnSettei_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSettei.Click

        Try
            '相手の表示対設定画面を表示
            Using frm As New frmZaiFw2ShokuchiSettei()

                'データセットの設定
                frm.ZaiOutputStyle = Me.outputStyleData

                'DialogResult戻り値判定
                If FormController.Instance.ShowDialog(frm, CType(Me.ParentForm, frmZaiFw2PrintStyleInput), Nothing) = Windows.Forms.DialogResult.OK Then

                    '相手の表示対象
                    If Me.rowOutputStyleData.MotoAiteShokuchiKbn.Equals("0") Then
                        Me.lblMotoAiteShokuchiKbn.Text = MotoAiteShokuchiKbnShokuchiDisplay
                    ElseIf Me.rowOutputStyleData.MotoAiteShokuchiKbn.Equals("1") Then
                        Me.lblMotoAiteShokuchiKbn.Text = MotoAiteShokuchiKbnFukusuDisplay
                    End If

                End If

            End Using
        Catch ex As Exception
            UIUtil.ShowErrorMessage("設定ボタンをクリックしたときの処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>確認ボタンをクリックしたときに、最終ページなら親画面を閉じ、それ以外は次のページへ移動する</summary>
    ''' <param name="sender">ボタン</param>
    ''' <param name="e">イベントデータ</param>
    Private Sub btnAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAffirmation.Click

        Try
            If Me.IsLastPage = True Then

                Me.ParentForm.Close()

            Else

                '次へ
                Me.MoveNext()

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタンが押された時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' Only option 0 is wired, so SetShohizeiKbnEnabled reruns on each change of option 0's checked
    ''' state.
    ''' </summary>
    Private Sub optMotoShohizeiOutputKbn0_CheckedChanged(sender As Object, e As EventArgs) Handles optMotoShohizeiOutputKbn0.CheckedChanged
        Me.SetShohizeiKbnEnabled()
    End Sub

    ''' <summary>
    ''' Same rule as above for the tax-category output pair: each change of option 0's state reruns
    ''' SetShohizeiKbnEnabled.
    ''' </summary>
    Private Sub optMotoKazeiKbnOutputKbn0_CheckedChanged(sender As Object, e As EventArgs) Handles optMotoKazeiKbnOutputKbn0.CheckedChanged
        Me.SetShohizeiKbnEnabled()
    End Sub

    ''' <summary>
    ''' Keeps the simplified-form pair and the Fukazei pair showing the same choice. Whichever of
    ''' the four options raised the event copies its Checked value onto the option at the same
    ''' position in the other pair. For example, checking optMotoKazeiKbnFukazeiOutputKbn1 sets
    ''' optMotoKazeiKbnRyakuShikiOutputKbn1 to True, and GetData then saves
    ''' MotoKazeiKbnRyakuShikiOutputKbn as "1".
    ''' </summary>
    Private Sub optMotoKazeiKbnRyakuShikiOutputKbn0_CheckedChanged(sender As Object, e As EventArgs) Handles optMotoKazeiKbnRyakuShikiOutputKbn0.CheckedChanged, optMotoKazeiKbnRyakuShikiOutputKbn1.CheckedChanged,
                                                            optMotoKazeiKbnFukazeiOutputKbn0.CheckedChanged, optMotoKazeiKbnFukazeiOutputKbn1.CheckedChanged
        If sender Is Me.optMotoKazeiKbnRyakuShikiOutputKbn0 Then
            Me.optMotoKazeiKbnFukazeiOutputKbn0.Checked = Me.optMotoKazeiKbnRyakuShikiOutputKbn0.Checked
        ElseIf sender Is Me.optMotoKazeiKbnFukazeiOutputKbn0 Then
            Me.optMotoKazeiKbnRyakuShikiOutputKbn0.Checked = Me.optMotoKazeiKbnFukazeiOutputKbn0.Checked
        ElseIf sender Is Me.optMotoKazeiKbnRyakuShikiOutputKbn1 Then
            Me.optMotoKazeiKbnFukazeiOutputKbn1.Checked = Me.optMotoKazeiKbnRyakuShikiOutputKbn1.Checked
        ElseIf sender Is Me.optMotoKazeiKbnFukazeiOutputKbn1 Then
            Me.optMotoKazeiKbnRyakuShikiOutputKbn1.Checked = Me.optMotoKazeiKbnFukazeiOutputKbn1.Checked
        End If
    End Sub

    ''' <summary>
    ''' Only a newly checked option acts; the CheckedChanged raised when this option loses its check
    ''' does nothing.
    ''' </summary>
    Private Sub optZeigakuGedanOutput0_CheckedChanged(sender As Object, e As EventArgs) Handles optZeigakuGedanOutput0.CheckedChanged
        Try
            If Me.optZeigakuGedanOutput0.Checked Then
                ' When ShiwakeFirstInputKbn is False, the parent form's check runs with
                ' optZeigakuGedanOutput2 as its argument; otherwise the parent's balloon tip is
                ' closed.
                If Me.basicInfo.M_ZaiBasicInfo(0).ShiwakeFirstInputKbn = False Then
                    'ZEC-39905 消費税額の下段出力設定：仮受消費税・仮払消費税の入力の有無により想定される金額によって、金額範囲設定を行う
                    baseForm.CheckZeigakuGedanOutput(Me.optZeigakuGedanOutput2)
                Else
                    ' ZEC-39905 金額範囲設定吹き出しを閉じる
                    baseForm.ZeigakuGedanBalloonTipClose()
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("消費税額の下段出力設定の変更時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Unlike option 0, option 1 always calls the parent's check, with no ShiwakeFirstInputKbn
    ''' test.
    ''' </summary>
    Private Sub optZeigakuGedanOutput1_CheckedChanged(sender As Object, e As EventArgs) Handles optZeigakuGedanOutput1.CheckedChanged
        Try
            If Me.optZeigakuGedanOutput1.Checked Then
                ' ZEC-39905 消費税額の下段出力設定：仮受消費税・仮払消費税の入力の有無により想定される金額によって、金額範囲設定を行う
                baseForm.CheckZeigakuGedanOutput(Me.optZeigakuGedanOutput2)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("消費税額の下段出力設定の変更時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Choosing option 2 only closes the parent's balloon tip and starts no check.
    ''' </summary>
    Private Sub optZeigakuGedanOutput2_CheckedChanged(sender As Object, e As EventArgs) Handles optZeigakuGedanOutput2.CheckedChanged
        Try
            If Me.optZeigakuGedanOutput2.Checked Then
                ' ZEC-39905 金額範囲設定吹き出しを閉じる
                baseForm.ZeigakuGedanBalloonTipClose()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("消費税額の下段出力設定の変更時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "メソッド"

    ''' <summary>用紙の種類のコンボリストの設定処理</summary>
    Private Sub SetComboList()

        ' Rows with KbnNameID 21 supply the paper items. Each item's Value is KbnNameItemID, which
        ' GetComboMotoPaperKbnIndex matches and GetData saves as MotoPaperKbn, and its Content is
        ' KbnNameItemName1.
        Dim seachStr As String = String.Format("KbnNameID = {0}", 21)
        Dim comboIestItem As GrapeCity.Win.Input.ComboItem
        Dim Roes() As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow = Me.kbnNameInfoData.M_ZaiKbnNameInfo.Select(seachStr)
        Dim i As Integer

        ' With no matching rows the combo stays empty. Items are appended without clearing, and
        ' the only call shown is from Load.
        If Roes.Length.Equals(0) Then
            Return
        End If
        For i = 0 To Roes.Length - 1
            comboIestItem = New GrapeCity.Win.Input.ComboItem
            comboIestItem.Value = Roes(i).KbnNameItemID
            comboIestItem.Content = Roes(i).KbnNameItemName1
            Me.cboMotoPaperKbn.Items.Add(comboIestItem)
        Next i

    End Sub

    ''' <summary>指定の用紙の種類区分に該当するコンボボックスのインデックスを返す</summary>
    ''' <param name="kbnNameItemId">帳票の種類区分</param>
    ''' <returns>指定の用紙の種類区分に該当するコンボボックスのindex</returns>
    Private Function GetComboMotoPaperKbnIndex(ByVal kbnNameItemId As String) As Integer

        ' Matches against each item's Value, not its displayed text, so kbnNameItemId must be the
        ' stored code that SetComboList put into Value.
        Return Me.cboMotoPaperKbn.FindObject(kbnNameItemId, -1, GrapeCity.Win.Input.TargetMember.Value)

    End Function
#End Region

#Region "IPageSave 実装処理"
    ''' <summary>
    ''' ページ終了時の処理： データを取得して返す
    ''' </summary>
    ''' <returns>常にFalse</returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageSave() As Boolean
        ' All copying is done by GetData; this function sets no return value.
        Me.GetData()
    End Function

    ''' <summary>
    ''' UI上のデータを取得し、
    ''' 受渡し用DTO( ZaiOutputStyleData )にセットする
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub GetData()
        ' rowOutputStyleData is assigned only in PageAfterSelect, and only when the dataset has
        ' rows, so with an empty dataset nothing is saved.
        If rowOutputStyleData Is Nothing Then
            Exit Sub
        End If

        '累計区分
        If Me.optMotoRuikeiKbn1.Checked = True Then
            Me.rowOutputStyleData.MotoRuikeiKbn = False  '累計を出力しない
        Else
            Me.rowOutputStyleData.MotoRuikeiKbn = True  '累計を出力する
        End If

        '付箋的勘定科目行の出力
        If Me.optMotoFukugoKanjoKbn1.Checked = True Then
            Me.rowOutputStyleData.MotoFukugoKanjoKbn = False  '行を割かない
        Else
            Me.rowOutputStyleData.MotoFukugoKanjoKbn = True  '行を割く
        End If

        '付け替え行の出力
        If Me.optMotoFurikaeMeisaiKbn1.Checked = True Then
            Me.rowOutputStyleData.MotoFurikaeMeisaiKbn = False  '付け替え行を出力しない
        Else
            Me.rowOutputStyleData.MotoFurikaeMeisaiKbn = True  '付け替え行を出力する 
        End If

        '取引のない科目出力区分
        If Me.optMotoTorihikiNashiKamokuKbn1.Checked = True Then
            Me.rowOutputStyleData.MotoTorihikiNashiKamokuKbn = False  '取引のない科目を出力しない
        Else
            Me.rowOutputStyleData.MotoTorihikiNashiKamokuKbn = True  '取引のない科目を出力する 
        End If

        '取引のない補助科目出力区分
        If Me.optMotoTorihikiNashiHojoKbn1.Checked = True Then
            Me.rowOutputStyleData.MotoTorihikiNashiHojoKbn = False  '取引のない補助科目を出力しない
        Else
            Me.rowOutputStyleData.MotoTorihikiNashiHojoKbn = True  '取引のない補助科目を出力する 
        End If

        'ページ改頁区分
        If Me.optMotoChangePageMonthlyKbn1.Checked = True Then
            Me.rowOutputStyleData.MotoChangePageMonthlyKbn = False  '月ごとに改頁しない
        Else
            Me.rowOutputStyleData.MotoChangePageMonthlyKbn = True  '月ごとに改頁する
        End If

        'ページ連番区分
        If Me.optMotoPageRenbanKbn0.Checked = True Then
            Me.rowOutputStyleData.MotoPageRenbanKbn = "0"
        Else
            Me.rowOutputStyleData.MotoPageRenbanKbn = "1"
        End If

        '金額文字サイズ区分
        If True = Me.optAutoJudge.Checked Then
            Me.rowOutputStyleData.MotoKingakuFontSizeKbn = "0"
        ElseIf True = Me.optLarge.Checked Then
            Me.rowOutputStyleData.MotoKingakuFontSizeKbn = "1"
        ElseIf True = Me.optMidium.Checked Then
            Me.rowOutputStyleData.MotoKingakuFontSizeKbn = "2"
        ElseIf True = Me.optSmall.Checked Then
            Me.rowOutputStyleData.MotoKingakuFontSizeKbn = "3"
        End If

        '伝票番号
        If Me.optMotoDenpyoNumberKbn1.Checked = True Then
            Me.rowOutputStyleData.MotoDenpyoNumberKbn = False  '伝票番号を出力しない
        Else
            Me.rowOutputStyleData.MotoDenpyoNumberKbn = True   '伝票番号を出力する
        End If

        '科目コード
        If Me.optMotoKamokuCodeKbn1.Checked = True Then
            Me.rowOutputStyleData.MotoKamokuCodeKbn = False  '科目コードを出力しない
        Else
            Me.rowOutputStyleData.MotoKamokuCodeKbn = True   '科目コードを出力する
        End If

        '相手補助名称
        If Me.optMotoAiteHojoNameKbn1.Checked = True Then
            Me.rowOutputStyleData.MotoAiteHojoNameKbn = False  '相手補助名称を出力しない
        Else
            Me.rowOutputStyleData.MotoAiteHojoNameKbn = True   '相手補助名称を出力する
        End If

        '部門コード
        If Me.optMotoBumonCodeKbn1.Checked = True Then
            Me.rowOutputStyleData.MotoBumonCodeKbn = False  '部門コードを出力しない
        Else
            Me.rowOutputStyleData.MotoBumonCodeKbn = True   '部門コードを出力する
        End If

        '消費税額 出力する/しない
        If Me.optMotoShohizeiOutputKbn1.Checked = True Then
            Me.rowOutputStyleData.MotoShohizeiOutputKbn = False
        Else
            Me.rowOutputStyleData.MotoShohizeiOutputKbn = True
        End If

        '税区分 出力する/しない
        If Me.optMotoKazeiKbnOutputKbn0.Checked = True Then
            Me.rowOutputStyleData.MotoKazeiKbnOutputKbn = "0"
        Else
            Me.rowOutputStyleData.MotoKazeiKbnOutputKbn = "1"
        End If

        '税区分 出力する/しない
        If Me.optMotoKazeiKbnRyakuShikiOutputKbn0.Checked = True Then
            Me.rowOutputStyleData.MotoKazeiKbnRyakuShikiOutputKbn = "0"
        Else
            Me.rowOutputStyleData.MotoKazeiKbnRyakuShikiOutputKbn = "1"
        End If

        'ページ条件 科目の索引
        If Me.optMotoKamokuIndexKbn1.Checked = True Then
            Me.rowOutputStyleData.MotoKamokuIndexKbn = False
        Else
            Me.rowOutputStyleData.MotoKamokuIndexKbn = True
        End If

        '用紙の種類
        If Me.cboMotoPaperKbn.Enabled = True Then
            Me.rowOutputStyleData.MotoPaperKbn = Me.cboMotoPaperKbn.SelectedItem.Value.ToString()
        End If

        '未精算プロジェクト明細区分
        If Me.optMotoMiseiProjectMeisaiKbn1.Checked = True Then
            Me.rowOutputStyleData.MotoMiseiProjectMeisaiKbn = False  '未精算のプロジェクトは出力しない
        Else
            Me.rowOutputStyleData.MotoMiseiProjectMeisaiKbn = True  '未精算のプロジェクトを出力する
        End If

        'ZEC-39905 消費税額の下段出力：上段、下段にする、下段○仮受消費税・仮払消費税の入力がある場合のみ、他科目設定にする
        If Me.optZeigakuGedanOutput1.Checked Then
            Me.rowOutputStyleData.MotoZeigakuGedanOutputKbn = "1"
        ElseIf Me.optZeigakuGedanOutput2.Checked Then
            Me.rowOutputStyleData.MotoZeigakuGedanOutputKbn = "2"
        Else
            Me.rowOutputStyleData.MotoZeigakuGedanOutputKbn = "0"
        End If

    End Sub

#End Region

End Class
