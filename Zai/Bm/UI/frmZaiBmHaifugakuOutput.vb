' Collects a month range, a department code range and four radio-button report options, then
' produces a department allocation report. Load fetches the basic-info data into m_BasicInfoData,
' which F9 later reads. The month and department editors' focus events switch the SF2/SF3 guide
' keys on and off. Their key-exit events fill or clear the paired "To" field. F9 runs
' IsValidInputData, then the allocation service call, then report data creation, and finally hands
' the result to the print framework, showing a progress box around the two service calls.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Report
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Bm.Data

Public Class frmZaiBmHaifugakuOutput
    Inherits Zai.Fw.Report.frmZaiFwPrintShijiBase

#Region "定数"
    ''' <summary>
    ''' IsValidInputData treats this value from GetBumonNaibuID as "no department entered". From and
    ''' To must both be this value or both differ from it, so a range can be fully open but never
    ''' half open.
    ''' </summary>
    Private Const InvalidNaibuId As Integer = -1

    ''' <summary>
    ''' Title shown by ShowProgress only while SetBumonHaifugaku runs in F9; report data creation
    ''' afterwards uses the base class's default progress text.
    ''' </summary>
    Private Const HaifugakuTitle As String = "処理中....."
    ''' <summary>
    ''' Body text paired with HaifugakuTitle for the same progress box; vbCrLf splits it onto two
    ''' lines.
    ''' </summary>
    Private Const HaifugakuMessage As String = "配賦計算処理中です。" & vbCrLf _
                                            & "しばらくお待ちください。"
#End Region


#Region "変数"
    ''' <summary>
    ''' Filled once in Load and read in F9, where only row 0 of M_ZaiBasicInfo is consulted. F9
    ''' therefore relies on Load having succeeded and that table having at least one row.
    ''' </summary>
    Private m_BasicInfoData As ZaiBasicInfoData
#End Region

#Region "コンストラクタ"

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()

        ' この呼び出しは，Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

#End Region

#Region "フォームイベント"
    ''' <summary>
    ''' 画面が読み込まれた時に実行されます。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiBmHaifugakuOutput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Load is the only place m_BasicInfoData is assigned; nothing else on the form retries the
        ' fetch.
        Try
            '基本情報データの取得
            m_BasicInfoData = New ZaiFwBasicInfoLogicGW().GetBasicInfoData( _
                                                                        Me.UserContext)
        Catch ex As Exception
            ' The last argument False is passed the same way in every handler in this form.
            UIUtil.ShowErrorMessage("画面読込時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            ' Closing here keeps the form from staying open with m_BasicInfoData unset, since F9
            ' dereferences it without a check.
            Me.Close()
        End Try
    End Sub


#End Region

#Region "コントロールイベント"

    ''' <summary>
    ''' 出力区分が切り替わった時に値を保持するイベント
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">EventArgs</param>
    ''' <remarks></remarks>
    Private Sub optOutputKbn_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) _
                                                                Handles optOutputKbn0.CheckedChanged _
                                                                      , optOutputKbn1.CheckedChanged
        ' Both option buttons share this handler, so it fires twice per switch: once for the
        ' button being unchecked and once for the one being checked.
        Try
            'イベントの発生したラジオボタンのチェック状態を取得
            Dim rdo As JalnorexRadioButton = DirectCast(sender, JalnorexRadioButton)

            ' Only the newly checked button's event is acted on, so the month editors are updated
            ' once per switch rather than set and then overwritten.
            If Not rdo.Checked Then
                Exit Sub
            End If

            ' The sender is identified by control Name rather than by reference; renaming either
            ' option button in the designer keeps this working as long as both sides refer to the
            ' same control.
            If rdo.Name.Equals(optOutputKbn0.Name) Then
                ' Both month editors get the same KiKbn so From and To are read against the same
                ' period kind. IsValidInputData derives its selectedKiKbn from the same two
                ' options.
                Me.uclFromOutputMonth.KiKbn = ZaiFwConst.KiKbn.Tokizan
                Me.uclToOutputMonth.KiKbn = ZaiFwConst.KiKbn.Tokizan

            ElseIf rdo.Name.Equals(optOutputKbn1.Name) Then
                ' Second option maps to YokuKi. F9 and IsValidInputData repeat this same
                ' option-to-KiKbn mapping.
                Me.uclFromOutputMonth.KiKbn = ZaiFwConst.KiKbn.YokuKi
                Me.uclToOutputMonth.KiKbn = ZaiFwConst.KiKbn.YokuKi
            End If

        Catch ex As Exception
            ' Errors are reported but not rethrown, so the option change itself stands even if
            ' setting KiKbn failed part-way.
            UIUtil.ShowErrorMessage("出力区分が切り替わった時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub
#Region "月"
    ''' <summary>
    ''' 出力月(自)にフォーカスが移った時のイベント
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub uclFromOutputMonth_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclFromOutputMonth.Enter
        ' Every guide-capable field pairs Enter with EnabledFunction_Guide and Leave with
        ' DisabledFunction_Guide. SF2/SF3 are therefore live only while one of these four editors
        ' has focus.
        Try
            '案内ボタンの活性化
            Me.EnabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(自)にフォーカスが移った時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' 出力月(自)からフォーカスが外れる時のイベント
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub uclFromOutputMonth_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclFromOutputMonth.Leave
        ' Runs before the next control's Enter, so moving between two guide fields briefly
        ' disables and then re-enables SF2/SF3.
        Try
            '案内ボタンの非活性化
            Me.DisabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(自)からフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' 出力月（自）でポップアップガイドを選択した時
    ''' </summary>
    ''' <param name="SelectData">選択データ</param>
    ''' <remarks></remarks>
    Private Sub uclFromOutputMonth_GuideSelected(ByVal SelectData As System.Data.DataSet) _
                           Handles uclFromOutputMonth.GuideSelected
        ' GuideSelected carries the chosen row set, but only focus is handled here; the editor
        ' itself holds the selected value.
        Try
            '次項目にフォーカスを移動する
            Me.SelectNextControl(uclFromOutputMonth, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月（自）でポップアップガイドを選択した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' 出力月(至)にフォーカスが移った時のイベント
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub uclToOutputMonth_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
                                                                        uclToOutputMonth.Enter
        ' Same guide-key enabling as the From month field.
        Try
            '案内ボタンの活性化
            Me.EnabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(至)にフォーカスが移った時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' 出力月(至)からフォーカスが外れる時のイベント
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub uclToOutputMonth_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
                                                                            uclToOutputMonth.Leave
        ' Same guide-key disabling as the From month field.
        Try
            '案内のボタンの非活性化
            Me.DisabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(至)からフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' 出力月（至）からキー押下でフォーカスが外れる時のイベント
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">KeyEventArgs</param>
    ''' <remarks></remarks>
    Private Sub uclToOutputMonth_KeyExit(ByVal sender As Object, _
                                         ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) _
                                                                          Handles uclToOutputMonth.KeyExit
        ' Only the NextControl exit key triggers the fill. Leaving by mouse or by other exit keys
        ' leaves a blank To month blank.
        Try
            ' The check is written as ExitKeys.NextControl.Equals(e.Key), which is equivalent to
            ' the e.Key = comparison used in the department handlers.
            If GrapeCity.Win.Input.ExitKeys.NextControl.Equals(e.Key) Then

                ' A typed To month is never overwritten; only an empty one is filled.
                If (Me.uclToOutputMonth.Value Is Nothing) Then
                    If Not (Me.uclFromOutputMonth.Value Is Nothing) Then
                        ' Copies From into To so a single month is the default range. For example,
                        ' From set to month 4 and To left blank gives a 4 to 4 range after tabbing
                        ' out.
                        Me.uclToOutputMonth.Value = Me.uclFromOutputMonth.Value
                    End If
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月（至）からキー押下でフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' 出力月（至）でポップアップガイドを選択した時
    ''' </summary>
    ''' <param name="SelectData">選択データ</param>
    ''' <remarks></remarks>
    Private Sub uclToOutputMonth_GuideSelected(ByVal SelectData As System.Data.DataSet) _
                                              Handles uclToOutputMonth.GuideSelected
        ' Same focus advance as the From month guide selection.
        Try
            '次項目にフォーカスを移動する
            Me.SelectNextControl(uclToOutputMonth, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月（至）でポップアップガイドを選択した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region
#Region "部門コード"
    ''' <summary>
    ''' 部門コード（自）にフォーカスする時のイベント
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub uclFromBumonCode_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                                                                          Handles uclFromBumonCode.Enter

        ' Enables the guide keys for department code lookup, matching the month fields.
        Try
            '案内のボタンの活性化
            Me.EnabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード（自）にフォーカスする時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' 部門コード（自）が確定した後のイベント
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub uclFromBumonCode_Validated(ByVal sender As Object, ByVal e As System.EventArgs) _
                                                                                Handles uclFromBumonCode.Validated
        ' Validated fires on every successful validation, including when focus leaves without any
        ' edit. The Modified check avoids a name lookup in that case.
        Try
            ' Modified is set by the editor, and also by guide selection, which fills the name
            ' itself in GuideSelected.
            If Not uclFromBumonCode.Modified Then
                Exit Sub
            End If

            '部門名称をセット
            txtFromBumonName.Text = uclFromBumonCode.GetBumonName

            'Falseに戻しておく
            uclFromBumonCode.Modified = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード（自）が確定した後に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' 部門コード（自）からキー押下でフォーカスが外れる時のイベント
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">KeyEventArgs</param>
    ''' <remarks></remarks>
    Private Sub uclFromBumonCode_KeyExit(ByVal sender As Object, _
                                         ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) _
                                                            Handles uclFromBumonCode.KeyExit
        ' Runs only on the NextControl exit key; other ways of leaving the field skip this
        ' clearing.
        Try
            If e.Key = GrapeCity.Win.Input.ExitKeys.NextControl Then
                'テキストが空白の場合は、部門コード（至）をクリアする
                If uclFromBumonCode.Text.Equals(String.Empty) Then
                    ' DBValue is set to DBNull rather than Text to String.Empty, matching how the
                    ' month checks detect an empty editor.
                    uclToBumonCode.DBValue = System.DBNull.Value
                    txtToBumonName.Text = String.Empty
                    ' Starting SelectNextControl from the To field moves focus past it, so the
                    ' user skips a To field that was just cleared.
                    Me.SelectNextControl(uclToBumonCode, True, True, True, True)
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード（自）からキー押下でフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' 部門コード（自）からフォーカスが外れる時のイベント
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub uclFromBumonCode_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                                                                                 Handles uclFromBumonCode.Leave
        ' Guide keys go off when focus leaves the From department field.
        Try
            '案内のボタンの非活性化
            Me.DisabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード（自）からフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' 部門コード（自）でポップアップガイドを選択した時
    ''' </summary>
    ''' <param name="SelectData">選択データ</param>
    ''' <remarks></remarks>
    Private Sub uclFromBumonCode_GuideSelected(ByVal SelectData As System.Data.DataSet) _
                                Handles uclFromBumonCode.GuideSelected
        ' Guide selection does not wait for Validated to fill the name; it sets it directly and
        ' then advances focus.
        Try
            '部門名称をセット
            txtFromBumonName.Text = uclFromBumonCode.GetBumonName

            '次項目にフォーカスを移動する
            Me.SelectNextControl(uclFromBumonCode, True, True, True, True)
        Catch ex As Exception
            ' Errors from the name lookup or the focus move are shown the same way.
            UIUtil.ShowErrorMessage("部門コード（自）でポップアップガイドを選択した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' 部門コード（至）にフォーカスする時のイベント
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub uclToBumonCode_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclToBumonCode.Enter
        ' Guide keys come on for the To department field as for the other three editors.
        Try
            '案内のボタンの活性化
            Me.EnabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード（至）にフォーカスする時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' 部門コード（至）が確定した後のイベント
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub uclToBumonCode_Validated(ByVal sender As Object, ByVal e As System.EventArgs) _
                                                                                    Handles uclToBumonCode.Validated
        ' Same Modified guard as the From department field; see uclFromBumonCode_Validated.
        Try
            If Not uclToBumonCode.Modified Then
                Exit Sub
            End If

            '部門名称をセット
            txtToBumonName.Text = uclToBumonCode.GetBumonName

            'Falseに戻しておく
            uclToBumonCode.Modified = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード（至）が確定した後に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' 部門コード（至）からキー押下でフォーカスが外れる時のイベント
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">KeyEventArgs</param>
    ''' <remarks></remarks>
    Private Sub uclToBumonCode_KeyExit(ByVal sender As Object, _
                                       ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) _
                                                      Handles uclToBumonCode.KeyExit
        ' Only the NextControl key fills the To code; a blank To left by mouse stays blank.
        Try
            If e.Key = GrapeCity.Win.Input.ExitKeys.NextControl Then
                'テキストが空白の場合は、部門コード（自）に合わせる
                If uclToBumonCode.Text.Equals(String.Empty) Then
                    ' Copying DBValue and the shown name makes a single-department range by
                    ' default. If From is also blank, both stay blank and the range stays open.
                    uclToBumonCode.DBValue = uclFromBumonCode.DBValue
                    ' The name is copied from the From name box instead of being looked up again,
                    ' so it shows whatever that box held.
                    txtToBumonName.Text = txtFromBumonName.Text
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード（至）からキー押下でフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' 部門コード（至）からフォーカスが外れる時のイベント
    ''' </summary>
    ''' <param name="sender">オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub uclToBumonCode_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                                                                                 Handles uclToBumonCode.Leave
        ' Guide keys go off when focus leaves the To department field.
        Try
            '案内のボタンの非活性化
            Me.DisabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード（至）からフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' 部門コード（至）でポップアップガイドを選択した時
    ''' </summary>
    ''' <param name="SelectData">選択データ</param>
    ''' <remarks></remarks>
    Private Sub uclToBumonCode_GuideSelected(ByVal SelectData As System.Data.DataSet) _
                              Handles uclToBumonCode.GuideSelected
        ' Name set directly on guide selection, as for the From department field.
        Try
            '部門名称をセット
            txtToBumonName.Text = uclToBumonCode.GetBumonName

            '次項目にフォーカスを移動する
            Me.SelectNextControl(uclToBumonCode, True, True, True, True)
        Catch ex As Exception
            ' Errors here are only shown to the user.
            UIUtil.ShowErrorMessage("部門コード（至）でポップアップガイドを選択した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#End Region

#Region "ファンクションイベント"
    ''' <summary>
    ''' F9:出力開始
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclFunction_F9KeyDown() Handles uclFunction.F9KeyDown
        ' The Finally block closes the progress box on every path, including an exception raised
        ' while a service call is running.
        Try
            ' Validate runs the active control's validation, so pending Validated handlers
            ' (department name lookups) have finished before the range checks read the fields.
            If Not Me.Validate Then '画面の値検証がOKかどうか
                Exit Sub '帰る
            End If

            ' IsValidInputData marks and focuses the first bad field and shows its message; F9
            ' just stops.
            If Not IsValidInputData() Then
                Exit Sub
            End If

            ' Reads only row 0 of the basic-info table; the project check runs only when that
            ' row's flag is set.
            If m_BasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn Then
                ' The second argument is "0" when the second output option is checked and "1"
                ' otherwise; the month passed is the To month's GetTsukisu value.
                IsProjectCalcErr(uclToOutputMonth.GetTsukisu(), IIf(optOutputKbn1.Checked, "0", "1"), False)
            End If

            '画面の再描画
            Me.Refresh()

            '出力区分
            Dim OutputKbn As Integer
            ' Same option-to-KiKbn mapping as optOutputKbn_CheckedChanged. If neither option is
            ' checked, OutputKbn keeps the Integer default of 0.
            If optOutputKbn0.Checked Then
                OutputKbn = ZaiFwConst.KiKbn.Tokizan
            ElseIf optOutputKbn1.Checked Then
                OutputKbn = ZaiFwConst.KiKbn.YokuKi
            End If

            ' ShuryoJiKi takes the From month's GetTsukisu and TokizanMatsu the To month's.
            ' IsValidInputData has already confirmed From is not after To by the same numbers.
            Dim ShuryoJiKi As Integer = uclFromOutputMonth.GetTsukisu()
            Dim TokizanMatsu As Integer = uclToOutputMonth.GetTsukisu()

            '決算仕訳
            Dim KessanShiwake As Integer
            ' Each option pair below maps to a ZaiFwConst value stored as Integer; an unchecked
            ' pair leaves 0.
            If optKessanShiwake0.Checked Then
                KessanShiwake = ZaiFwConst.KessanShiwakeHyoji.Ari
            ElseIf optKessanShiwake1.Checked Then
                KessanShiwake = ZaiFwConst.KessanShiwakeHyoji.Nashi
            End If

            Dim Kingaku As Integer
            ' Selects between the Hassei and Karutai amount values passed to report creation.
            If optOutputKingaku0.Checked Then
                Kingaku = ZaiFwConst.HasseiKarutai.Hassei
            ElseIf optOutputKingaku1.Checked Then
                Kingaku = ZaiFwConst.HasseiKarutai.Karutai
            End If

            Dim Tanni As Integer
            ' Selects the Yen or SenYen unit value passed to report creation.
            If optOutputTanni0.Checked Then
                Tanni = ZaiFwConst.KingakuTaniKbn.Yen
            ElseIf optOutputTanni1.Checked Then
                Tanni = ZaiFwConst.KingakuTaniKbn.SenYen
            End If

            Dim fromBumonCode As String
            ' A code of only spaces is sent as empty; otherwise the untrimmed Text is sent.
            If Not uclFromBumonCode.Text.Trim().Equals(String.Empty) Then
                fromBumonCode = uclFromBumonCode.Text
            Else
                fromBumonCode = String.Empty
            End If

            Dim toBumonCode As String
            ' Same blank handling for the To code. Both codes are empty only when the range was
            ' left open, which passed the InvalidNaibuId pairing check.
            If Not uclToBumonCode.Text.Trim().Equals(String.Empty) Then
                toBumonCode = uclToBumonCode.Text
            Else
                toBumonCode = String.Empty
            End If

            '部門配賦処理呼び出し
            MyBase.ShowProgress(HaifugakuTitle, HaifugakuMessage)
            ' The allocation step runs before report data creation. It gets the To month's Value
            ' and the KessanShiwake number as a string, while report creation gets the Integer.
            Dim haifu As New Zai.Fw2.UI.ServiceGateway.ZaiFw2SetBumonHaifugakuLogicGW()
            haifu.SetBumonHaifugaku(UserContext, OutputKbn, uclToOutputMonth.Value, KessanShiwake.ToString)
            ' The allocation progress box is replaced by a plain one for the report data step.
            MyBase.CloseProgress()
            MyBase.ShowProgress()

            '部門別計算書データの作成
            Dim dt As ZaiBmHaifugakuOutputResultData = _
                New ServiceGateway.ZaiBmHaifugakuOutputCreateLogicGW().CreateReportData(Me.UserContext, _
                                                                                        OutputKbn, _
                                                                                        ShuryoJiKi, _
                                                                                        TokizanMatsu, _
                                                                                        KessanShiwake, _
                                                                                        Kingaku, _
                                                                                        Tanni, _
                                                                                        fromBumonCode, _
                                                                                        toBumonCode)
            ' Closed before the no-data message so the message box is not left behind an open
            ' progress box.
            MyBase.CloseProgress()

            ' OutputDataFlg False means no rows to print. The user sees Zai_Err_OutputNoData with
            ' empty parameters and no report is started.
            If dt.OutputDataFlg = False Then
                UIUtil.ShowMessage(Me.UserContext, _
                                   "Zai_Err_OutputNoData", _
                                   String.Empty, _
                                   String.Empty, _
                                   String.Empty, _
                                   String.Empty, _
                                   String.Empty, _
                                   String.Empty)
                Exit Sub
            End If

            '印刷指示情報の作成
            Dim printShijiData As New PrintShijiDataInfo
            ' The result set is registered under this edit control name with Nothing as the second
            ' argument, as the print framework expects for this report.
            printShijiData.Add("ZaiBmHaifugakuOutputEditControl", Nothing, dt)

            '帳票の起動
            Me.ReportStartCallingAuto(printShijiData)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F9:出力開始実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            ' Repeats the close on every exit path, including the early returns above and
            ' exceptions thrown mid-call.
            MyBase.CloseProgress()
        End Try
    End Sub

    ''' <summary>
    ''' F12:終了
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclFunction_F12KeyDown() Handles uclFunction.F12KeyDown
        Try
            ' Closes only this form; SF12 closes all forms.
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12:終了実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF2:案内前進
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclFunction_SF2KeyDown() Handles uclFunction.SF2KeyDown
        Try
            ' The key event can arrive while the key is disabled, so the enabled flag set by
            ' Enabled/DisabledFunction_Guide is checked first.
            If Not MyBase.uclFunction.SF2Enabled Then
                Exit Sub
            End If

            ' Only the department and month editors support paging their guide; for any other
            ' active control SF2 does nothing.
            If TypeOf Me.ActiveControl Is ZaiFwBumonIDTextEditor = True Then
                Dim activeControl As ZaiFwBumonIDTextEditor = _
                DirectCast(Me.ActiveControl, ZaiFwBumonIDTextEditor)
                ' True pages forward; SF3 passes False to page back.
                activeControl.PageScroll(True)

            ElseIf TypeOf Me.ActiveControl Is ZaiFwTsukiAppointTextEditor Then
                DirectCast(Me.ActiveControl, ZaiFwTsukiAppointTextEditor).PageScroll(True)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF2:案内前進実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF3:案内後退
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF3KeyDown() Handles uclFunction.SF3KeyDown
        Try
            ' Same enabled-flag guard as SF2.
            If Not MyBase.uclFunction.SF3Enabled Then
                Exit Sub
            End If

            ' Same control-type dispatch as SF2, paging in the other direction.
            If TypeOf Me.ActiveControl Is ZaiFwBumonIDTextEditor = True Then
                Dim activeControl As ZaiFwBumonIDTextEditor = _
                   DirectCast(Me.ActiveControl, ZaiFwBumonIDTextEditor)
                activeControl.PageScroll(False)

            ElseIf TypeOf Me.ActiveControl Is ZaiFwTsukiAppointTextEditor Then
                DirectCast(Me.ActiveControl, ZaiFwTsukiAppointTextEditor).PageScroll(False)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF3:案内後退実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' SF12:終了(アプリケーション)
    ''' </summary>  
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF12KeyDown() Handles uclFunction.SF12KeyDown
        Try
            ' Application-wide close runs only when the SF12 key is enabled on the function bar.
            If Not MyBase.uclFunction.SF12Enabled Then
                Exit Sub
            End If

            ' Closes every form managed by FormController, not just this one.
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12:全終了実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "独自メソッド"
    ''' <summary>
    ''' 案内ボタンの活性化
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub EnabledFunction_Guide()
        ' Guarded because focus events can fire before uclFunction exists or after it is gone.
        If Not IsNothing(MyBase.uclFunction) Then
            ' Sets both label text and enabled flag so the function bar shows and accepts SF2/SF3
            ' together.
            MyBase.uclFunction.SF2KeyText = "案内前進"
            MyBase.uclFunction.SF2Enabled = True
            MyBase.uclFunction.SF3KeyText = "案内後退"
            MyBase.uclFunction.SF3Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' 案内ボタンの非活性化
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DisabledFunction_Guide()
        If Not IsNothing(MyBase.uclFunction) Then
            ' Clearing the labels as well as disabling hides the keys entirely while no guide
            ' field has focus.
            MyBase.uclFunction.SF2KeyText = String.Empty
            MyBase.uclFunction.SF2Enabled = False
            MyBase.uclFunction.SF3KeyText = String.Empty
            MyBase.uclFunction.SF3Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' F9:許可を判断
    ''' </summary>
    ''' <remarks></remarks>
    Private Function IsValidInputData() As Boolean
        ' Checks run in a fixed order and stop at the first failure: From month, To month, month
        ' order, department pairing, department order. Each failure marks the control, shows a
        ' message and focuses it.
        Dim cZaiFwTsukisuCalcLogicGW As New ZaiFwTsukisuCalcLogicGW()
        Dim result As Boolean = False

        ' Error marks from an earlier F9 are cleared first, so only the field that fails this time
        ' stays marked.
        Me.uclFromOutputMonth.ClearError()
        Me.uclToOutputMonth.ClearError()

        Me.uclFromBumonCode.ClearError()
        Me.uclToBumonCode.ClearError()

        ' Derived from the options the same way as in F9 so the month checks use the same KiKbn
        ' that will be sent to the services.
        Dim selectedKiKbn As ZaiFwConst.KiKbn
        '選択期区分取得
        If optOutputKbn0.Checked = True Then
            selectedKiKbn = ZaiFwConst.KiKbn.Tokizan
        ElseIf optOutputKbn1.Checked = True Then
            selectedKiKbn = ZaiFwConst.KiKbn.YokuKi
        End If

        '月選択(自)
        '（入力）期中入力月区分チェック処理（F9:出力開始から呼び出し）
        If uclFromOutputMonth.DBValue Is DBNull.Value Then
            '月範囲外エラー
            uclFromOutputMonth.SetError()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_TsukiHanni", String.Empty, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty) '月範囲外エラー
            uclFromOutputMonth.Focus()
            Return False
        End If
        ' HasTsukiInputCheck tests the month against the selected KiKbn on the service side; False
        ' gives the fiscal-year range error.
        result = cZaiFwTsukisuCalcLogicGW.HasTsukiInputCheck(Me.UserContext, selectedKiKbn, uclFromOutputMonth.Value)
        If result = False Then
            '事業年度範囲外エラー
            uclFromOutputMonth.SetError()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_JigyonendoHanni", String.Empty, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty)
            uclFromOutputMonth.Focus()
            Return False
        End If

        '月選択(至)
        '（入力）期中入力月区分チェック処理（F9:出力開始から呼び出し）
        If uclToOutputMonth.DBValue Is DBNull.Value Then
            '月範囲外エラー
            uclToOutputMonth.SetError()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_TsukiHanni", String.Empty, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty) '月範囲外エラー
            uclToOutputMonth.Focus()
            Return False
        End If

        ' Same service check for the To month with the same KiKbn.
        result = cZaiFwTsukisuCalcLogicGW.HasTsukiInputCheck(Me.UserContext, selectedKiKbn, uclToOutputMonth.Value)
        If result = False Then
            '事業年度範囲外エラー
            uclToOutputMonth.SetError()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_JigyonendoHanni", String.Empty, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty)
            uclToOutputMonth.Focus()
            Return False
        End If

        '（画面）選択月(自) <= 選択月(至)
        If uclToOutputMonth.GetTsukisu < uclFromOutputMonth.GetTsukisu Then
            uclToOutputMonth.SetError()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_JiOver", String.Empty, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty)
            uclToOutputMonth.Focus()
            Return False
        End If

        '部門自が既定値＝部門至が任意
        If uclFromBumonCode.GetBumonNaibuID.Equals(InvalidNaibuId) Then
            If Not uclToBumonCode.GetBumonNaibuID.Equals(InvalidNaibuId) Then
                uclFromBumonCode.SetError()
                UIUtil.ShowMessage(UserContext, "Zai_Err_BumonCode", String.Empty, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty)
                uclFromBumonCode.Focus()
                Return False
            End If
        End If

        '部門至が既定値＝部門自が任意
        If Not uclFromBumonCode.GetBumonNaibuID.Equals(InvalidNaibuId) Then
            ' A set From with an open To fails on To. KeyExit normally prevents this by copying
            ' From into a blank To.
            If uclToBumonCode.GetBumonNaibuID.Equals(InvalidNaibuId) Then
                uclToBumonCode.SetError()
                UIUtil.ShowMessage(UserContext, "Zai_Err_BumonCode", String.Empty, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty)
                uclToBumonCode.Focus()
                Return False
            End If
        End If

        '（画面）部門コード(自) <= 部門コード(至)
        If String.Compare(uclToBumonCode.Text, uclFromBumonCode.Text) < 0 Then
            uclToBumonCode.SetError()
            UIUtil.ShowMessage(UserContext, "Zai_Err_JiOver", String.Empty, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty)
            uclToBumonCode.Focus()
            Return False
        End If

        ' Reached only when every check passed; F9 then proceeds to the service calls.
        Return True
    End Function
#End Region

End Class
