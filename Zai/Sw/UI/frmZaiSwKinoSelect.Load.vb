' Runs the option settings form: it edits entry-screen options and a list of account rows shown in
' a balance popup. Load takes the basic info and popup rows out of the DataHolder, snapshots the
' popup rows, fills the controls and then clears hasUpdateData; option changes set that flag
' again. The seventeen row editors keep their name text boxes in step and switch the SF2/SF3
' page-scroll keys on only while one of them has focus. Closing builds the popup data from the
' edits and decides whether anything changed. It writes the flags and data back to the holder and,
' on main input, hands them to the business-logic gateway.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI

Partial Public Class frmZaiSwKinoSelect
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

#Region "定数定義"
    'SF2時共通設定情報フィールド
    'SF3時共通設定情報フィールド
#End Region

#Region "変数定義"

#Region "フィールド変数"

#End Region

#Region "プライベート"

#End Region

#End Region

    ''' <summary>
    ''' ロード時処理
    ''' </summary>
    Private Sub frmZaiSwKinoSelect_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Taken before the holder check, so it is set even when Load exits early. Its
            ' isMainInput decides in Closing whether the result is sent to the gateway.
            Me.mainSubInputKbn = ZaiFwUIUtil.CommonControl(Me.UserContext)

            ' DirectCast throws InvalidCastException when DataHolder is of another type, and the
            ' Catch below reports it; a Nothing holder passes through to the check that follows.
            Me.kinoSelectHolder = DirectCast(DataHolder, ZaiSwKinoSelectHolder)
            If Me.kinoSelectHolder Is Nothing Then
                ' With no holder, the later fields stay unset and isLoad is not cleared. Closing
                ' reads kinoSelectHolder in its first statement, so it raises there and reports
                ' through its own Catch.
                Exit Sub
            End If

            ' The row-count query below throws in two cases: when pnlZandakaList has no
            ' uclZandakaKamokuNaibuID control (Max of an empty sequence), or when a Tag is not an
            ' integer. Either ends Load in the Catch with isLoad unchanged.
            Me.komonsakiInfo = Me.kinoSelectHolder.CmmKomonsakiInfo
            'DataHolderから基本情報を取り出す
            Me.basicInfo = Me.kinoSelectHolder.ZaiBasicInfo
            ' Closing assigns this field back to the holder. The maximum row count below is the
            ' largest row number in the Tag of the uclZandakaKamokuNaibuID editors (the row the
            ' guide handlers read there); for example, tags "3", "17" and "9" give 17.
            Me.ZandakaPopupData = Me.kinoSelectHolder.ZandakaPopupData
            ' 残高表示最大行数設定
            Me.zandakaMaxRow = (From ctl As Control In Me.pnlZandakaList.Controls().Cast(Of Control) _
                                Where (ctl.Name.StartsWith("uclZandakaKamokuNaibuID"))).Max(Function(s) Integer.Parse(CStr(s.Tag)))

            '更新チェック用データ設定
            For Each rowPopupData As Fw.Data.ZaiZandakaPopupData.M_ZaiZandakaPopupRow In Me.ZandakaPopupData.M_ZaiZandakaPopup
                ' Each popup row becomes one "kamoku,hojo" string, with the text NULL for a
                ' missing hojo ID. For example, kamoku 101 with no hojo gives "101,NULL", and with
                ' hojo 7 it gives "101,7".
                Me.backupZandakaPopupData.Add(String.Format("{0},{1}", _
                                                     rowPopupData.ZandakaKamokuNaibuID.ToString, _
                                                     If(rowPopupData.IsZandakaHojoKamokuNaibuIDNull, "NULL", rowPopupData.ZandakaHojoKamokuNaibuID.ToString)))
            Next

            ' Both fill the controls before the flag is reset below. Any CheckedChanged handler
            ' raised while they set option buttons sets hasUpdateData to True, and the reset
            ' discards that, so only later edits and the two cases below count.
            Me.DisplayRegistorySettingData()
            Me.SetData()

            '更新データ有りフラグを無しとする
            Me.hasUpdateData = False
            '機能設定画面が初期設定ウィザードから呼び出された場合、
            '次に遷移する画面に表示する内容を更新するため、更新データ有フラグをtrueとする
            If Me.kinoSelectHolder.InputWindowKbn = ConstParam.InputWindowKbn.InitialSetting And _
                basicInfo.M_ZaiBasicInfo(0).ShiwakeSortNumber = "2" Then
                '更新データ有フラグをtrueに設定
                Me.hasUpdateData = True
            ElseIf Me.kinoSelectHolder.InputWindowKbn = ConstParam.InputWindowKbn.CrateKaishu And _
                basicInfo.M_ZaiBasicInfo(0).ShiwakeSortNumber = "0" Then
                '更新データ有フラグをtrueに設定
                Me.hasUpdateData = True
            End If

            ' Reached only when every step above succeeded; the early exit and the Catch both
            ' leave isLoad as it was.
            isLoad = False
        Catch ex As Exception
            ' The error is shown but not rethrown, so the form carries on with whatever controls
            ' were filled before the failure.
            UIUtil.ShowErrorMessage("データを取得し、コントロールへセットを行う処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Closing処理
    ''' </summary>
    ''' <param name="sender">フォーム</param>
    ''' <param name="e">閉じる操作がキャンセルされるかどうかを示す値を含むキャンセル イベント データ</param>
    ''' <remarks></remarks>
    Private Sub frmZaiSwKinoSelect_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Order matters: the popup check runs first because its result is one of the two
        ' conditions for calling GetData, while SaveRegistorySetting runs every time. e.Cancel is
        ' never set, so the form closes even when a step fails and the Catch only reports it.
        Try
            '変更のあった残高表示科目設定ガイドの値から、残高表示ポップアップ伝票リレーションを作成する
            Me.kinoSelectHolder.HasZandakaPopupData = Me.isZandakaKamokuUpdate()
            '残高表示ポップアップ伝票リレーションが更新されているか、更新データがある場合
            If Me.hasUpdateData OrElse Me.kinoSelectHolder.HasZandakaPopupData Then
                'マップ処理にはマップオブジェクトが必要なため、ここでデータを取得する
                Me.GetData()
            End If

            'マップオブジェクトからデータ抽出
            Dim registoryUpdate As Boolean = Me.SaveRegistorySetting()

            '更新データ有フラグ
            Me.kinoSelectHolder.HasUpdateData = Me.hasUpdateData Or registoryUpdate Or Me.kinoSelectHolder.HasZandakaPopupData
            '残高表示ポップアップ伝票リレーション設定
            Me.kinoSelectHolder.ZandakaPopupData = Me.ZandakaPopupData

            '実Closing
            If Me.mainSubInputKbn.isMainInput Then

                '更新判定の為に別に登録
                Dim bl As New ServiceGateway.ZaiSwKinoSelectBusinessLogicGW
                ' The result always carries the basic info. It carries the popup data only when
                ' isZandakaKamokuUpdate returned True at the top of this handler, and Nothing
                ' otherwise.
                Dim holderAfter As New Sw.Data.ZaiSwKinoSelectResultData

                holderAfter.ZaiBasicInfo = Me.basicInfo
                If Me.kinoSelectHolder.HasZandakaPopupData Then
                    holderAfter.ZaiZandakaPopupData = Me.ZandakaPopupData
                Else
                    holderAfter.ZaiZandakaPopupData = Nothing
                End If
                ' Sent only on main input; otherwise the caller gets the outcome solely through
                ' the holder fields set above.
                bl.SetData(Me.UserContext, holderAfter)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("機能設定画面のClosing処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Disposed処理
    ''' </summary>
    Private Sub frmZaiSwKinoSelect_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        ' Drops the form's references to the holder and its data; the empty Catch means any
        ' failure here is ignored without a message.
        Try
            Me.basicInfo = Nothing
            Me.ZandakaPopupData = Nothing
            Me.komonsakiInfo = Nothing
            Me.kinoSelectHolder = Nothing
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' 確認ボタン押下処理
    ''' </summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">イベント引数</param>
    Private Sub btnBaseAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBaseAffirmation.Click
        ' The confirm button and F12 both go through CloseMe, so they share one closing path.
        Try
            'Closeを行う
            Me.CloseMe()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F10ボタン押下処理
    ''' </summary>
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        ' F10 does not close the form by itself; it only moves focus to the confirm button.
        Try
            'フォーカス
            Me.btnBaseAffirmation.Focus()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F10KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F12ボタン押下処理
    ''' </summary>
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            'Closeを行う
            Me.CloseMe()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF2:案内前進が押下されたとき
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF2KeyDown() Handles uclBaseFunction.SF2KeyDown
        Try
            ' SF2 is enabled only while a row editor has focus (see the Enter and Leave handlers),
            ' so elsewhere the key returns here.
            If Not Me.uclBaseFunction.SF2Enabled Then Exit Sub

            ' The type test comes before the cast, so focus on any other control makes the key do
            ' nothing rather than raise. PageScroll(True) goes forward, matching the 案内前進 label.
            If TypeOf Me.ActiveControl Is ZaiFwKamokuHojoIDTextEditor Then
                Dim target As ZaiFwKamokuHojoIDTextEditor = CType(Me.ActiveControl, ZaiFwKamokuHojoIDTextEditor)
                target.PageScroll(True)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF2:案内前進が押下されたときに例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF3:案内後退が押下されたとき
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF3KeyDown() Handles uclBaseFunction.SF3KeyDown
        Try
            ' Same guard as SF2; the Enter and Leave handlers switch the two keys on and off
            ' together.
            If Not Me.uclBaseFunction.SF3Enabled Then Exit Sub

            If TypeOf Me.ActiveControl Is ZaiFwKamokuHojoIDTextEditor Then
                Dim target As ZaiFwKamokuHojoIDTextEditor = CType(Me.ActiveControl, ZaiFwKamokuHojoIDTextEditor)
                ' False scrolls the other way from SF2, matching the 案内後退 label.
                target.PageScroll(False)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF3:案内後退が押下されたときに例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF12ボタン押下処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
        ' SF12 does not use CloseMe; it calls AllClose on FormController's shared instance
        ' instead.
        Try
            '作業内容が失われますがAllクリアを行います
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#Region "画面アイテムの変更処理"

    ''' <summary>
    ''' Runs for both buttons of the pair, once as one unchecks and once as the other checks. Both
    ''' runs read optTekiyoGuideDispKbn0, so the group ends in the same state either way.
    ''' </summary>
    Private Sub optTekiyoGuideDispKbn0_CheckedChanged(sender As Object, e As EventArgs) Handles optTekiyoGuideDispKbn0.CheckedChanged, optTekiyoGuideDispKbn1.CheckedChanged
        Try
            '使わない場合は使用できる値設定を無効にする
            If Me.optTekiyoGuideDispKbn0.Checked Then
                ' Button 0 (not used) disables the furigana search options; button 1 enables them.
                Me.gpbTekiyoFuriganaSearchKbn.Enabled = False
            Else
                Me.gpbTekiyoFuriganaSearchKbn.Enabled = True
            End If
            ' The shared CheckedChanged handler also lists these buttons and sets the same flag.
            Me.hasUpdateData = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳入力ガイドの表示 (摘要ガイド) が変更された時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    Private Sub optZandakaDispKbn0_CheckedChanged(sender As Object, e As EventArgs) Handles optZandakaDispKbn0.CheckedChanged, optZandakaDispKbn1.CheckedChanged
        Try
            Dim rb As JalnorexRadioButton = CType(sender, JalnorexRadioButton)
            ' Both buttons raise this event on one switch; the unchecked one exits here, so the
            ' steps below run once per switch.
            If Not rb.Checked Then Exit Sub

            ' The clear and enable steps run only when hasUpdateData is already True as the event
            ' arrives; otherwise this call only sets the flag.
            If Me.hasUpdateData Then
                If Me.optZandakaDispKbn0.Checked Then
                    ' 「使わない」が選択された場合な
                    ' 残高表示科目設定ガイド 設定値クリア
                    Me.UpdateZandakaKamoku()
                    Me.ClearHyojikamoku()
                    Me.SetZandakaDispEnabled()

                ElseIf Me.optZandakaDispKbn1.Checked Then
                    ' 「使う」が選択された場合
                    Me.SetZandakaDispEnabled()
                    Me.SetHyojikamoku()
                End If
            End If

            Me.hasUpdateData = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("残高表示科目設定ガイドが変更された時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub optZandakaDispPosition_CheckedChanged(sender As Object, e As EventArgs) Handles optZandakaDispPosition0.CheckedChanged, optZandakaDispPosition1.CheckedChanged
        Try
            ' Unlike the display-kind handler, this one does not filter on Checked, so it runs for
            ' both buttons of a switch and both runs compute the same value. The If yields an
            ' Integer that converts to Boolean, 1 to True and 0 to False. The embed panel is
            ' enabled only when position 1 and 使う are both checked; for example, position 0 with
            ' 使う gives 0 and disables it.
            If Me.hasUpdateData Then
                ' 埋込選択可否設定
                Me.pnlZandakaDispEmbedPosition.Enabled = If(Me.optZandakaDispPosition1.Checked _
                                                            AndAlso Me.optZandakaDispKbn1.Checked, 1, 0)
            End If

            Me.hasUpdateData = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("表示位置が変更された時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub optZandakaDispEmbedPosition0_CheckedChanged(sender As Object, e As EventArgs) _
        Handles optZandakaDispEmbedPosition0.CheckedChanged, optZandakaDispEmbedPosition1.CheckedChanged, _
                optZandakaDispEmbedPosition2.CheckedChanged, optZandakaDispEmbedPosition3.CheckedChanged
        Try
            ' These buttons are also in the shared CheckedChanged list, so both handlers set the
            ' same flag.
            Me.hasUpdateData = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("埋込位置が変更された時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub chkImageDisplay_CheckedChanged(sender As Object, e As EventArgs) Handles chkImageDisplay.CheckedChanged
        Try
            Me.hasUpdateData = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("証憑イメージ自動表示の値が変更された時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Fires for both buttons of each listed pair on every switch. It has no Try because it only
    ''' assigns the flag. Buttons that also have their own handler above run both. For the zandaka
    ''' display-kind and position pairs, whether this one has run first decides whether their
    ''' hasUpdateData check passes.
    ''' </summary>
    Private Sub CheckedChanged(sender As Object, e As EventArgs) Handles _
        optShiwakeJishoKbn0.CheckedChanged, optShiwakeJishoKbn1.CheckedChanged, _
        optSuitouchoIchiranDispKbn0.CheckedChanged, optSuitouchoIchiranDispKbn1.CheckedChanged, _
        optShiwakeSortNumber0.CheckedChanged, optShiwakeSortNumber1.CheckedChanged, optShiwakeSortNumber2.CheckedChanged, _
        optShiwakeRowKbn0.CheckedChanged, optShiwakeRowKbn1.CheckedChanged, _
        optTekiyoFuriganaSearchKbn0.CheckedChanged, optTekiyoFuriganaSearchKbn1.CheckedChanged, _
        optHojoGuideDispKbn0.CheckedChanged, optHojoGuideDispKbn1.CheckedChanged, _
        optBumonGuideDispKbn0.CheckedChanged, optBumonGuideDispKbn1.CheckedChanged, _
        optKanjoGuideSortNumber0.CheckedChanged, optKanjoGuideDispKbn0.CheckedChanged, _
        optKanjoGuideSortNumber1.CheckedChanged, optTekiyoGuideSortNumber1.CheckedChanged, _
        optTekiyoGuideSortNumber0.CheckedChanged, optKanjoGuideDispKbn1.CheckedChanged, optTekiyoGuideSortNumber2.CheckedChanged, _
        optTekiyoGuideDispKbn0.CheckedChanged, optTekiyoGuideDispKbn1.CheckedChanged, _
        optShohizeiGuideDispKbn0.CheckedChanged, optShohizeiGuideDispKbn1.CheckedChanged, _
        optZandakaDispKbn0.CheckedChanged, optZandakaDispKbn1.CheckedChanged, _
        optZandakaDispPosition0.CheckedChanged, optZandakaDispPosition1.CheckedChanged, _
        optZandakaDispEmbedPosition0.CheckedChanged, optZandakaDispEmbedPosition1.CheckedChanged, _
        optZandakaDispEmbedPosition2.CheckedChanged, optZandakaDispEmbedPosition3.CheckedChanged, _
        optImageDispPotision0.CheckedChanged, optImageDispPotision1.CheckedChanged, optImageDispPotision2.CheckedChanged, _
        optDelSlipDispKbn0.CheckedChanged, optDelSlipDispKbn1.CheckedChanged, _
        optDenpyoNumberSaibanKbn0.CheckedChanged, optDenpyoNumberSaibanKbn2.CheckedChanged, optDenpyoNumberSaibanKbn1.CheckedChanged
        hasUpdateData = True
    End Sub

#End Region

#Region "残高表示科目設定ガイド関連"
    ''' <summary>
    ''' Focus entering any of the seventeen row editors labels and enables SF2/SF3. Leave undoes
    ''' this, so the guards in the SF2/SF3 handlers pass only while a row editor is focused.
    ''' </summary>
    Private Sub uclZandakaKamoku_Enter(sender As Object, e As EventArgs) Handles uclZandakaKamokuNaibuID1.Enter, uclZandakaKamokuNaibuID10.Enter, _
    uclZandakaKamokuNaibuID11.Enter, uclZandakaKamokuNaibuID12.Enter, uclZandakaKamokuNaibuID13.Enter, uclZandakaKamokuNaibuID14.Enter, _
    uclZandakaKamokuNaibuID15.Enter, uclZandakaKamokuNaibuID16.Enter, uclZandakaKamokuNaibuID17.Enter, uclZandakaKamokuNaibuID2.Enter, _
    uclZandakaKamokuNaibuID3.Enter, uclZandakaKamokuNaibuID4.Enter, uclZandakaKamokuNaibuID5.Enter, uclZandakaKamokuNaibuID6.Enter, _
    uclZandakaKamokuNaibuID7.Enter, uclZandakaKamokuNaibuID8.Enter, uclZandakaKamokuNaibuID9.Enter

        Try
            ' SFボタン使用可制御(残高表示科目設定ガイドON時)
            Me.uclBaseFunction.SF2KeyText = SF2Text
            Me.uclBaseFunction.SF2Enabled = True
            Me.uclBaseFunction.SF3KeyText = SF3Text
            Me.uclBaseFunction.SF3Enabled = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目項目にフォーカスが移った時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' Blanking the labels and disabling both keys keeps SF2/SF3 from acting while focus is on
    ''' other controls.
    ''' </summary>
    Private Sub uclZandakaKamoku_Leave(sender As Object, e As EventArgs) Handles uclZandakaKamokuNaibuID1.Leave, uclZandakaKamokuNaibuID10.Leave, _
    uclZandakaKamokuNaibuID11.Leave, uclZandakaKamokuNaibuID12.Leave, uclZandakaKamokuNaibuID13.Leave, uclZandakaKamokuNaibuID14.Leave, _
    uclZandakaKamokuNaibuID15.Leave, uclZandakaKamokuNaibuID16.Leave, uclZandakaKamokuNaibuID17.Leave, uclZandakaKamokuNaibuID2.Leave, _
    uclZandakaKamokuNaibuID3.Leave, uclZandakaKamokuNaibuID4.Leave, uclZandakaKamokuNaibuID5.Leave, uclZandakaKamokuNaibuID6.Leave, _
    uclZandakaKamokuNaibuID7.Leave, uclZandakaKamokuNaibuID8.Leave, uclZandakaKamokuNaibuID9.Leave
        Try
            ' SFボタン使用可制御(残高表示科目設定ガイドOFF時)
            Me.uclBaseFunction.SF2KeyText = String.Empty
            Me.uclBaseFunction.SF2Enabled = False
            Me.uclBaseFunction.SF3KeyText = String.Empty
            Me.uclBaseFunction.SF3Enabled = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目項目からフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' This event has no sender, so the row is found through ActiveControl. If focus is not on a
    ''' row editor, the CType throws and the Catch reports it.
    ''' </summary>
    Private Sub uclZandakaKamokuNaibuID_GuideSelected() Handles uclZandakaKamokuNaibuID1.GuideSelected, uclZandakaKamokuNaibuID10.GuideSelected, _
    uclZandakaKamokuNaibuID11.GuideSelected, uclZandakaKamokuNaibuID12.GuideSelected, uclZandakaKamokuNaibuID13.GuideSelected, uclZandakaKamokuNaibuID14.GuideSelected, _
    uclZandakaKamokuNaibuID15.GuideSelected, uclZandakaKamokuNaibuID16.GuideSelected, uclZandakaKamokuNaibuID17.GuideSelected, uclZandakaKamokuNaibuID2.GuideSelected, _
    uclZandakaKamokuNaibuID3.GuideSelected, uclZandakaKamokuNaibuID4.GuideSelected, uclZandakaKamokuNaibuID5.GuideSelected, uclZandakaKamokuNaibuID6.GuideSelected, _
    uclZandakaKamokuNaibuID7.GuideSelected, uclZandakaKamokuNaibuID8.GuideSelected, uclZandakaKamokuNaibuID9.GuideSelected
        ' The editor's Tag is its row number and picks the matching name boxes: Tag "5" writes
        ' txtHyojiName5 and txtHyojiHojoName5. A Tag with no matching box makes Controls(...)
        ' return Nothing, so setting Text raises and focus does not move. Otherwise focus goes to
        ' the next tab stop, searching nested containers and wrapping after the last control.
        Try
            '科目名称表示処理
            'フォーカスが移っている項目のコントロールを取得
            Dim targetcontrol As ZaiFwKamokuHojoIDTextEditor = CType(Me.ActiveControl, ZaiFwKamokuHojoIDTextEditor)

            'メモリ上で表示内容を変更
            '科目名称を設定する
            Dim targetControlNumber As String = CType(targetcontrol.Tag, String)
            '科目名称を設定する
            Me.pnlZandakaList.Controls("txtHyojiName" & targetControlNumber).Text = targetcontrol.GetKamokuName()
            '補助名称を設定する
            Me.pnlZandakaList.Controls("txtHyojiHojoName" & targetControlNumber).Text = targetcontrol.GetHojoName2()

            'フォーカスの移動 (あらかじめ決められた次コントロールへの移動を行う)
            Me.SelectNextControl(targetcontrol, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ガイドの選択処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Same name update as GuideSelected, but the row comes from sender and focus stays where it
    ''' is.
    ''' </summary>
    Private Sub uclZandakaKamokuNaibuID_KamokuGuideSelected(sender As Object) Handles uclZandakaKamokuNaibuID1.KamokuGuideSelected, uclZandakaKamokuNaibuID10.KamokuGuideSelected, _
uclZandakaKamokuNaibuID11.KamokuGuideSelected, uclZandakaKamokuNaibuID12.KamokuGuideSelected, uclZandakaKamokuNaibuID13.KamokuGuideSelected, uclZandakaKamokuNaibuID14.KamokuGuideSelected, _
uclZandakaKamokuNaibuID15.KamokuGuideSelected, uclZandakaKamokuNaibuID16.KamokuGuideSelected, uclZandakaKamokuNaibuID17.KamokuGuideSelected, uclZandakaKamokuNaibuID2.KamokuGuideSelected, _
uclZandakaKamokuNaibuID3.KamokuGuideSelected, uclZandakaKamokuNaibuID4.KamokuGuideSelected, uclZandakaKamokuNaibuID5.KamokuGuideSelected, uclZandakaKamokuNaibuID6.KamokuGuideSelected, _
uclZandakaKamokuNaibuID7.KamokuGuideSelected, uclZandakaKamokuNaibuID8.KamokuGuideSelected, uclZandakaKamokuNaibuID9.KamokuGuideSelected
        Try
            'フォーカスが移っている項目のコントロールを取得
            Dim targetcontrol As ZaiFwKamokuHojoIDTextEditor = CType(sender, ZaiFwKamokuHojoIDTextEditor)
            Dim targetControlNumber As String = CType(targetcontrol.Tag, String)
            '科目名称を設定する
            Me.pnlZandakaList.Controls("txtHyojiName" & targetControlNumber).Text = targetcontrol.GetKamokuName()
            '補助名称を設定する
            Me.pnlZandakaList.Controls("txtHyojiHojoName" & targetControlNumber).Text = targetcontrol.GetHojoName2()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("勘定科目ガイドの選択処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub uclZandakaKamokuNaibuID_HojoGuideSelected(sender As Object) Handles uclZandakaKamokuNaibuID1.HojoGuideSelected, uclZandakaKamokuNaibuID10.HojoGuideSelected, _
    uclZandakaKamokuNaibuID11.HojoGuideSelected, uclZandakaKamokuNaibuID12.HojoGuideSelected, uclZandakaKamokuNaibuID13.HojoGuideSelected, uclZandakaKamokuNaibuID14.HojoGuideSelected, _
    uclZandakaKamokuNaibuID15.HojoGuideSelected, uclZandakaKamokuNaibuID16.HojoGuideSelected, uclZandakaKamokuNaibuID17.HojoGuideSelected, uclZandakaKamokuNaibuID2.HojoGuideSelected, _
    uclZandakaKamokuNaibuID3.HojoGuideSelected, uclZandakaKamokuNaibuID4.HojoGuideSelected, uclZandakaKamokuNaibuID5.HojoGuideSelected, uclZandakaKamokuNaibuID6.HojoGuideSelected, _
    uclZandakaKamokuNaibuID7.HojoGuideSelected, uclZandakaKamokuNaibuID8.HojoGuideSelected, uclZandakaKamokuNaibuID9.HojoGuideSelected
        ' Only the hojo name box of the row is refreshed; its kamoku name box keeps its text.
        Try
            'フォーカスが移っている項目のコントロールを取得
            Dim targetcontrol As ZaiFwKamokuHojoIDTextEditor = CType(sender, ZaiFwKamokuHojoIDTextEditor)
            Dim targetControlNumber As String = CType(targetcontrol.Tag, String)
            '補助名称を設定する
            Me.pnlZandakaList.Controls("txtHyojiHojoName" & targetControlNumber).Text = targetcontrol.GetHojoName2()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("補助科目ガイドの選択処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Runs after the editor passes validation as focus leaves it, so typed codes get their names
    ''' even without using a guide.
    ''' </summary>
    Private Sub uclZandakaKamokuNaibuID_Validated(sender As Object, e As EventArgs) Handles uclZandakaKamokuNaibuID1.Validated, uclZandakaKamokuNaibuID10.Validated, _
    uclZandakaKamokuNaibuID11.Validated, uclZandakaKamokuNaibuID12.Validated, uclZandakaKamokuNaibuID13.Validated, uclZandakaKamokuNaibuID14.Validated, _
    uclZandakaKamokuNaibuID15.Validated, uclZandakaKamokuNaibuID16.Validated, uclZandakaKamokuNaibuID17.Validated, uclZandakaKamokuNaibuID2.Validated, _
    uclZandakaKamokuNaibuID3.Validated, uclZandakaKamokuNaibuID4.Validated, uclZandakaKamokuNaibuID5.Validated, uclZandakaKamokuNaibuID6.Validated, _
    uclZandakaKamokuNaibuID7.Validated, uclZandakaKamokuNaibuID8.Validated, uclZandakaKamokuNaibuID9.Validated
        Try
            'フォーカスが移っている項目のコントロールを取得
            Dim targetcontrol As ZaiFwKamokuHojoIDTextEditor = CType(sender, ZaiFwKamokuHojoIDTextEditor)
            Dim targetControlNumber As String = CType(targetcontrol.Tag, String)
            '科目名称確定時処理
            '科目名称を設定する
            Me.pnlZandakaList.Controls("txtHyojiName" & targetControlNumber).Text = targetcontrol.GetKamokuName()
            '補助名称を設定する
            Me.pnlZandakaList.Controls("txtHyojiHojoName" & targetControlNumber).Text = targetcontrol.GetHojoName2()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コードの確定時処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' This checkbox is not in the shared CheckedChanged list, so this is its only handler here.
    ''' </summary>
    Private Sub chkOptimumFont_CheckedChanged(sender As Object, e As EventArgs) Handles chkOptimumFont.CheckedChanged
        Try
            Me.hasUpdateData = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("文字を表示枠に合わせて表示の値変更時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

End Class
