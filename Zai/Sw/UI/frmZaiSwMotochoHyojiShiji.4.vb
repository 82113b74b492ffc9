' Drives a ledger display instruction form: the range controls (department, amount and tax
' category, each as a from/to pair), the confirm button that runs the ledger query and hands the
' result to the journal input form, the reset when the user switches search pattern, and the
' submenu setup. Enter handlers turn the guide function on and Leave handlers turn it off, so the
' guide key is live only while a guided field holds focus. A Tab out of a blank "from" field
' clears both ends of its range, and a Tab out of a blank "to" field copies the "from" value. The
' confirm handler validates input, queries through one of two gateways, checks month occupancy in
' multi-user mode, fills motochoInputHolder and replaces this form. State is shared through
' myDataHolder, m_ShiwakeInputBaseDataHolder, motochoInputHolder and the isChagePattern flag.
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Gt.UI.ServiceGateway

''' <summary>
''' [業務]:財務会計
''' </summary>
''' <remarks></remarks>
Partial Public Class frmZaiSwMotochoHyojiShiji
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

#Region "定数定義"
    '決算月
#End Region

#Region "メンバー変数"
#End Region

#Region "コントロール"
#End Region

#Region "イベントハンドラ"
    ''' <summary>
    ''' [機能]:相手部門(自)からキー押下でフォーカスが外れる
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclFromSearchBumonCode_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) _
        Handles uclFromSearchBumonCode.KeyExit
        ' Only a Tab from an empty department "from" field is handled here; any other exit key, or
        ' a field with text, keeps normal navigation.
        Try
            If CType(e.Key, GrapeCity.Win.Input.ExitKeys) = GrapeCity.Win.Input.ExitKeys.Tab AndAlso Me.uclFromSearchBumonCode.Text.Equals(String.Empty) Then
                ' Both ends of the range are nulled together, so a blank start never leaves a
                ' stale end value behind.
                Me.uclFromSearchBumonCode.DBValue = DBNull.Value
                Me.uclToSearchBumonCode.DBValue = DBNull.Value
                'ベリファイエラー処理（dummy）
                Me.uclFromSearchBumonCode.ClearError()
                Me.uclToSearchBumonCode.ClearError()
                ' Focus jumps straight to the amount "from" field, skipping the department "to"
                ' field, because an empty start means no department range.
                Me.txtFromSearchKingaku.Focus()
            End If
        Catch ex As Exception
            ' Exceptions are reported in a message box and not rethrown, so the form stays open;
            ' every handler below follows the same pattern.
            UIUtil.ShowErrorMessage("相手部門(自)からキー押下でフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' [機能]:相手部門(自)からフォーカスが外れる
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclFromSearchBumonCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclFromSearchBumonCode.Leave
        Try
            ' An internal ID of 0 is treated as no department chosen, and the "to" field is then
            ' disabled and its internal ID set to -1.
            If Me.uclFromSearchBumonCode.GetBumonNaibuID() = 0 Then

                If Me.uclToSearchBumonCode.Enabled = True Then
                    Me.uclToSearchBumonCode.Enabled = False
                    Me.uclToSearchBumonCode.SetNaibuIDDBValue(-1)
                    ' If the now-disabled "to" control still holds focus, focus is pushed forward
                    ' in tab order so it does not stay on a disabled control.
                    If Me.ActiveControl Is Me.uclToSearchBumonCode Then
                        Me.SelectNextControl(Me.uclToSearchBumonCode, True, True, True, True)
                    End If
                End If
            Else
                ' The "to" field is re-enabled only when it was disabled; an already enabled field
                ' keeps its value and focus behaviour.
                If Me.uclToSearchBumonCode.Enabled = False Then
                    Me.uclToSearchBumonCode.Enabled = True
                    If Me.uclFromSearchBumonCode.GetBumonNaibuID() <> -1 Then
                        ' Focus is queued through BeginInvoke so it is applied after the current
                        ' Leave processing finishes; it is skipped when the "from" ID is -1.
                        Me.BeginInvoke(New System.Windows.Forms.MethodInvoker(Sub() Me.uclToSearchBumonCode.Focus()))
                    End If
                End If
            End If
            ' Runs after either branch, so the guide function is always switched off when this
            ' field loses focus.
            DisabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("(検索元帳指示)相手部門(自)からフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' [機能]:相手部門(自)でポップアップガイドを選択した時
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclFromSearchBumonCode_GuideSelected(ByVal SelectData As System.Data.DataSet) _
        Handles uclFromSearchBumonCode.GuideSelected
        Try
            ' After a guide pick, focus moves on as if Tab were pressed, which also fires this
            ' control's Leave handler and its enable/disable logic.
            Me.SelectNextControl(Me.uclFromSearchBumonCode, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("(検索元帳指示)相手部門(自)でポップアップガイドを選択した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' [機能]:相手部門(至)にフォーカスする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclToSearchBumonCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclToSearchBumonCode.Enter
        Try
            ' Paired with the Leave handler below: the guide function is on only while this field
            ' has focus.
            EnabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("(検索元帳指示)相手部門(至)にフォーカスする時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' [機能]:相手部門(至)からキー押下でフォーカスが外れる
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclToSearchBumonCode_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclToSearchBumonCode.KeyExit
        Try
            ' Tab のキー押下時、かつ該当当該コードがブランクの場合、自のフィールドと同値とする
            If CType(e.Key, GrapeCity.Win.Input.ExitKeys) = GrapeCity.Win.Input.ExitKeys.Tab AndAlso Me.uclToSearchBumonCode.Text.Equals(String.Empty) Then
                ' Only the DBValue is copied; for example, a "from" department entered and a blank
                ' "to" followed by Tab gives a single-department range. If "from" is null, "to"
                ' becomes null too.
                Me.uclToSearchBumonCode.DBValue = Me.uclFromSearchBumonCode.DBValue
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("相手部門(至)からキー押下でフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' [機能]:相手部門(至)からフォーカスが外れる
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclToSearchBumonCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclToSearchBumonCode.Leave
        Try
            ' Closes the guide window opened by the Enter handler.
            DisabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("(検索元帳指示)相手部門(至)からフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' [機能]:相手部門(至)でポップアップガイドを選択した時
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclToSearchBumonCode_GuideSelected(ByVal SelectData As System.Data.DataSet) _
        Handles uclToSearchBumonCode.GuideSelected
        Try
            ' A guide pick advances focus to the next control in tab order, so the user need not
            ' press Tab.
            Me.SelectNextControl(Me.uclToSearchBumonCode, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("(検索元帳指示)相手部門(至)でポップアップガイドを選択した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' [機能]:金額(自)からキー押下でフォーカスが外れる
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtFromSearchKingaku_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) _
        Handles txtFromSearchKingaku.KeyExit
        Try
            ' Emptiness is tested on DisplayText, the shown text, rather than on the stored value;
            ' a blank "from" amount clears both amounts.
            If CType(e.Key, GrapeCity.Win.Input.ExitKeys) = GrapeCity.Win.Input.ExitKeys.Tab AndAlso Me.txtFromSearchKingaku.DisplayText.Equals(String.Empty) Then
                Me.txtFromSearchKingaku.Clear()
                Me.txtToSearchKingaku.Clear()
                'ベリファイエラー処理（dummy）
                Me.txtFromSearchKingaku.ClearError()
                Me.txtToSearchKingaku.ClearError()
                ' Focus skips the amount "to" field and goes to the summary search field.
                Me.txtSearchTekiyo.Focus()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("金額(自)からキー押下でフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' [機能]:金額(至)からキー押下でフォーカスが外れる
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtToSearchKingaku_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) _
       Handles txtToSearchKingaku.KeyExit
        Try
            If CType(e.Key, GrapeCity.Win.Input.ExitKeys) = GrapeCity.Win.Input.ExitKeys.Tab AndAlso Me.txtToSearchKingaku.DisplayText.Equals(String.Empty) Then
                ' A blank "to" amount takes the "from" amount; for example, "from" 5000 and a
                ' blank "to" followed by Tab give the range 5000 to 5000.
                Me.txtToSearchKingaku.DBValue = Me.txtFromSearchKingaku.DBValue
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("金額(至)からキー押下でフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' [機能]:課税区分(自)にフォーカスする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclFromSearchKazeiKbn_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclFromSearchKazeiKbn.Enter
        Try
            ' Same enable-on-enter pairing as the department fields.
            EnabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("(検索元帳指示)課税区分(自)にフォーカスする時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' [機能]:課税区分(自)からキー押下でフォーカスが外れる
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclFromSearchKazeiKbn_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) _
        Handles uclFromSearchKazeiKbn.KeyExit
        Try
            ' Unlike the department and amount fields, emptiness here is judged by a null DBValue,
            ' not by text.
            If CType(e.Key, GrapeCity.Win.Input.ExitKeys) = GrapeCity.Win.Input.ExitKeys.Tab AndAlso Me.uclFromSearchKazeiKbn.DBValue Is DBNull.Value Then
                Me.uclFromSearchKazeiKbn.DBValue = DBNull.Value
                Me.uclToSearchKazeiKbn.DBValue = DBNull.Value
                Me.uclFromSearchKazeiKbn.ClearError()
                Me.uclToSearchKazeiKbn.ClearError()
                ' Focus goes to the next control in tab order from the "from" field instead of to
                ' a named control.
                Me.SelectNextControl(Me.uclFromSearchKazeiKbn, True, True, True, True)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("課税区分(自)からキー押下でフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' [機能]:課税区分(自)からフォーカスが外れる
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclFromSearchKazeiKbn_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclFromSearchKazeiKbn.Leave
        Try
            ' Switches the guide function off again on leaving.
            DisabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("(検索元帳指示)課税区分(自)からフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' [機能]:課税区分(自)でポップアップガイドを選択した時
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclFromSearchKazeiKbn_GuideSelected(ByVal SelectData As System.Data.DataSet) _
        Handles uclFromSearchKazeiKbn.GuideSelected
        Try
            ' Advances focus after a guide pick, as for the other guided fields.
            Me.SelectNextControl(Me.uclFromSearchKazeiKbn, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("(検索元帳指示)課税区分(自)でポップアップガイドを選択した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' [機能]:課税区分(至)にフォーカスする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclToSearchKazeiKbn_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclToSearchKazeiKbn.Enter
        Try
            ' Enables the guide function while the "to" tax category has focus.
            EnabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("(検索元帳指示)課税区分(至)にフォーカスする時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' [機能]:課税区分(至)からキー押下でフォーカスが外れる
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclToSearchKazeiKbn_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclToSearchKazeiKbn.KeyExit
        Try
            ' Tab のキー押下時、かつ該当当該コードがブランクの場合、自のフィールドと同値とする
            If CType(e.Key, GrapeCity.Win.Input.ExitKeys) = GrapeCity.Win.Input.ExitKeys.Tab AndAlso Me.uclToSearchKazeiKbn.DBValue Is DBNull.Value Then
                ' A null "to" tax category takes the "from" value, so a single category can be
                ' entered once.
                Me.uclToSearchKazeiKbn.DBValue = Me.uclFromSearchKazeiKbn.DBValue
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("課税区分(至)からキー押下でフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' [機能]:課税区分(至)からフォーカスが外れる
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclToSearchKazeiKbn_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclToSearchKazeiKbn.Leave
        Try
            ' Switches the guide function off again on leaving.
            DisabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("(検索元帳指示)課税区分(至)からフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' [機能]:課税区分(至)でポップアップガイドを選択した時
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclToSearchKazeiKbn_GuideSelected(ByVal SelectData As System.Data.DataSet) _
        Handles uclToSearchKazeiKbn.GuideSelected
        Try
            ' Advances focus after a guide pick in the "to" tax category.
            Me.SelectNextControl(Me.uclToSearchKazeiKbn, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("(検索元帳指示)課税区分(至)でポップアップガイドを選択した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "確認ボタン押下処理"

    ''' <summary>
    ''' [機能]:確認ボタン押下処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnBaseAffirmation_Click(sender As System.Object, e As System.EventArgs) _
                Handles btnBaseAffirmation.Click


        ' Steps run in a fixed order: validate, choose the processing type, query, check for an
        ' empty result, check month occupancy, build the holder and switch forms. Any Exit Sub
        ' still passes through the Finally block.
        Try
            Dim zaiGtMotochoLogicGW As New ZaiGtMotochoLogicGW()
            Dim zaiGtSearchMotochoLogicGW As New ZaiGtSearchMotochoLogicGW()
            Dim motochoData As New ZaiGtMotochoData()
            Dim motochoResultData As CZaiMotochoResultData
            Dim zaiGtSearchMotochoLogicData As ZaiGtSearchMotochoLogicData
            Dim syubetsu As Integer
            Dim denpyoList As List(Of Integer)
            Dim commonLogicGW As Object

            ' Default processing type; the branches below always overwrite it, but this keeps a
            ' value if none of them match.
            syubetsu = 1

            'ProgressDialog制御開始
            ShowProgress()

            'インナーエラーチェックを実行
            If Not Me.IsValidMotochoHyojiShiji() Then
                ' Leaves when validation fails; the Finally block still closes the progress dialog
                ' opened just above.
                Exit Sub

            End If

            ''科目コードの置
            If Me.uclBumonCode.Text.Equals(String.Empty) AndAlso Strings.RemoveSpace(Me.uclKamokuHojoCode.HojoCode).Equals(String.Empty) Then

                ' Type 1 when both the department and the sub-account code are blank; HojoCode has
                ' its spaces removed first, so an all-space code counts as blank.
                syubetsu = 1

            ElseIf Me.uclBumonCode.Text.Equals(String.Empty) AndAlso
                   Not Strings.RemoveSpace(Me.uclKamokuHojoCode.HojoCode).Equals(String.Empty) Then
                ' Type 2 when there is no department but a sub-account code is present.
                syubetsu = 2

            ElseIf Not Me.uclBumonCode.Text.Equals(String.Empty) Then

                ' Type 3 whenever a department is entered, whatever the sub-account code holds.
                syubetsu = 3

            End If

            ' The option button picks the gateway: option 0 sends the processing type and the form
            ' data filled by SetMotochoData, otherwise the search-ledger gateway gets conditions
            ' from SetSearchMotochoLogicData and no processing type.
            If Me.optMotoChoKinoKbn0.Checked Then
                'データ取得
                SetMotochoData(motochoData)

                'データ取得
                motochoResultData = zaiGtMotochoLogicGW.GetMotochoList(Me.UserContext, syubetsu,
                                                                       1, 0, motochoData)
            Else
                '検索元帳検索条件設定
                zaiGtSearchMotochoLogicData = Me.SetSearchMotochoLogicData()
                'データ取得
                motochoResultData = zaiGtSearchMotochoLogicGW.GetMotochoList(Me.UserContext, 1, 0,
                                                              zaiGtSearchMotochoLogicData)
            End If

            '検索条件に該当する仕訳データが存在しない場合
            If motochoResultData Is Nothing OrElse motochoResultData.C_ZaiMotochoResult.Count = 0 Then
                ' A missing result and an empty result are handled alike; the progress dialog is
                ' closed before the message so the message is not hidden behind it.
                Me.CloseProgress()
                'メッセージ表示
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_UnmatchDenpyoSearch", "", "", "", "", "", "")
                Exit Sub
            End If

            '共通処理
            '対象の伝票ロジックを検討
            If ZaiFwUIUtil.IsMultiUserEnable Then

                '仕訳月報未開放データがある
                '未開放データの年月を取得する
                denpyoList = New List(Of Integer)
                '選択済み月情報の更新
                Me.m_ShiwakeInputBaseDataHolder.GetsujiSelecterUpdate()
                ' Loops inclusively over the month counts of the selected range; for example, from
                ' 4 to 6 checks 4, 5 and 6. In the closing period KessanTsuki is added to each
                ' month before the check.
                For i As Integer = Me.uclFromMonth.GetTsukisu To Me.uclToMonth.GetTsukisu
                    'UIの月数を年月に変換して
                    Dim selectedTsuki As Integer = i + If(Me.myDataHolder.KiKbn = Fw.Data.ZaiFwConst.KiKbn.Kessan, KessanTsuki, 0)
                    ' Months that UsedOtherUser reports False for are collected and sent to the
                    ' common gateway below.
                    If Not Me.m_ShiwakeInputBaseDataHolder.OtherUserUpdateData.UsedOtherUser(selectedTsuki) Then
                        'どれか一ヶ月分コミットされていない場合、確認ボタンを押下することが押下不可
                        denpyoList.Add(selectedTsuki)
                    End If
                Next

                ' The gateway is held in an Object variable and cast back on use; a return value
                ' of 1 stops the transfer with an occupancy message.
                commonLogicGW = New Fw.UI.ServiceGateway.ZaiFwCommonLogicGW()
                If CType(commonLogicGW, Fw.UI.ServiceGateway.ZaiFwCommonLogicGW).UpdateGetsujiSelecterData(Me.UserContext, denpyoList) = 1 Then
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_OccupyShiwakeTsukiFirst", "", "", "", "", "", "")
                    Exit Sub
                End If
            End If
            'InvoiceDataとレジメでシリアルナンバーを取る場合
            Dim nSerialNumber As Integer = 0
            ' Takes the serial number of the first result row whose Syubetsu is 10; when no row
            ' matches, 0 is passed on as the selected slip ID.
            For n As Integer = 0 To motochoResultData.C_ZaiMotochoResult.Count - 1
                If motochoResultData.C_ZaiMotochoResult(n).Syubetsu = 10 Then
                    nSerialNumber = motochoResultData.C_ZaiMotochoResult(n).SerialNumber
                    Exit For
                End If
            Next
            '仕訳画面に渡すパラメータを設定
            Me.motochoInputHolder = New ZaiSwMotochoInputHolder()
            Me.motochoInputHolder.CommonData = Me.myDataHolder.CommonData
            Me.motochoInputHolder.CurrentFormName = "frmZaiSwMotochoInput"

            ' NullReplace.NInt turns the month controls' values into Integers before they are
            ' stored.
            Me.motochoInputHolder.FromTsuki = NullReplace.NInt(Me.uclFromMonth.Value)
            Me.motochoInputHolder.ToTsuki = NullReplace.NInt(Me.uclToMonth.Value)
            Me.motochoInputHolder.KamokuCode = Me.uclKamokuHojoCode.KamokuCode
            Me.motochoInputHolder.HojoCode = Me.uclKamokuHojoCode.HojoCode
            Me.motochoInputHolder.KamokuHyojiName = Me.lblKamokuHyojiName.Text
            Me.motochoInputHolder.KazeiKbnHyojiName = Me.lblKazeiKbnHyojiName.Text
            Me.motochoInputHolder.BumonCode = Me.uclBumonCode.Text
            ' Department code and name are both taken from the same control, so they stay
            ' consistent.
            Me.motochoInputHolder.BumonName = Me.uclBumonCode.GetBumonName()


            'シリアルNo
            Me.motochoInputHolder.SeletedDenpyoID = nSerialNumber
            '仕訳データ
            Me.motochoInputHolder.MotochoShiwakeDenpyoData = motochoResultData
            '処理区分
            Me.motochoInputHolder.ShoriKubun = syubetsu
            '決算区分
            Me.motochoInputHolder.KessanKubun = motochoData.KessanShiwakeKbn
            '2014/07/24 検索条件を追加 Start
            If Me.optMotoChoKinoKbn0.Checked Then
                ' SearchType records which gateway produced the result: 0 for the ledger query, 1
                ' for the search-ledger query.
                Me.motochoInputHolder.SearchType = 0
            Else
                Me.motochoInputHolder.SearchType = 1
            End If
            '検索区分
            '検索元帳条件クラス
            If Me.optMotoChoKinoKbn0.Checked Then
                ' Only the conditions object for the chosen mode is stored; the other one is left
                ' unset in the holder.
                Me.motochoInputHolder.MotochoData = motochoData
            Else
                Me.motochoInputHolder.SearchMotochoLogicData = zaiGtSearchMotochoLogicData
            End If
            '2014/07/24 検索条件を追加 End

            Me.m_ShiwakeInputBaseDataHolder.DataHolder = Me.motochoInputHolder

            'ProgressDialog制御停止
            Me.CloseProgress()

            '仕訳入力画面に遷移
            FormController.Instance.OpenReplace("frmZaiSwMotochoInput", Me, Me.m_ShiwakeInputBaseDataHolder)

        Catch ex As System.Exception
            ' Any failure is reported here, and the Finally block then closes the progress dialog;
            ' on success it runs after a close that was already made.
            UIUtil.ShowErrorMessage("確認ボタン押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            'ProgressDialog制御停止
            Me.CloseProgress()
        End Try
    End Sub

#End Region


#Region "検索パターン選択肢変更処理"
    ''' <summary>
    ''' [機能]:検索パターン選択肢インデックス変更時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    ''' <history>
    '''    [修正]:10902002 2017/06/06 仕訳パターン1～3　前回表示画面に戻る機能追加対応 
    ''' </history>
    Private Sub cboSearchPatternName_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) _
    Handles cboSearchPatternName.SelectedIndexChanged
        ' While isChagePattern is False, a change only sets the flag and leaves the fields
        ' untouched; every later change resets the search fields.
        Try

            If isChagePattern Then
                ' Restores the month range from myDataHolder before the pattern-specific values
                ' are applied.
                Me.uclFromMonth.Value = myDataHolder.FromTsuki
                Me.uclToMonth.Value = myDataHolder.ToTsuki

                ' Sets -1 into the account and sub-account internal IDs and blanks the labels,
                ' department and options before the pattern is applied.
                Me.uclKamokuHojoCode.SetKamokuNaibuIDDBValue(-1)
                Me.uclKamokuHojoCode.SetHojoNaibuIDDBValue(-1)
                Me.lblKamokuHyojiName.Text = String.Empty
                Me.lblKazeiKbnHyojiName.Text = String.Empty

                Me.uclBumonCode.DBValue = DBNull.Value
                Me.optKessanShiwakeKbn0.Checked = True
                Me.optMotoChoKinoKbn0.Checked = True
                Me.ClearSearch()

                ' Pattern 0 restores the account and sub-account IDs held in myDataHolder; any
                ' other pattern fills the fields through SetData.
                Select Case Me.cboSearchPatternName.SelectedIndex
                    Case 0
                        Me.uclKamokuHojoCode.SetKamokuNaibuIDDBValue(myDataHolder.KamokuNaibuID)
                        Me.uclKamokuHojoCode.SetHojoNaibuIDDBValue(myDataHolder.HojoNaibuID)
                    Case Else
                        Me.SetData()
                End Select
            Else
                If Not isChagePattern Then
                    isChagePattern = True
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("検索パターン切替時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "private function"

    ''' <summary>
    ''' [機能]:サブメニューを初期化する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitShiwakeMenu()
        '設定メニューを初期化する
        uclShiwakeMenu.InitMenuItem(Me.UserContext)

        '自動起票
        uclShiwakeMenu.MenuItems(2).Enabled = False

        '自動相殺
        uclShiwakeMenu.MenuItems(3).Enabled = False

        'レートセットを非表示にする
        uclShiwakeMenu.MenuItems(4).Enabled = False

        'ヘルプメニューを非表示にする
        uclShiwakeMenu.MenuItems(6).Enabled = False

        '操作ログを非表示
        uclShiwakeMenu.MenuItems(7).Enabled = False

        '基幹への取込／実績と連動を非表示にする
        uclShiwakeMenu.MenuItems(0).MenuItems(2).Enabled = False

        'AP連携を非表示にする
        uclShiwakeMenu.MenuItems(0).MenuItems(3).Enabled = False

        'FB処理を非表示にする
        uclShiwakeMenu.MenuItems(0).MenuItems(4).Enabled = False

        '賃貸日割アップロードを非表示にする
        uclShiwakeMenu.MenuItems(0).MenuItems(5).Enabled = False

        'ユーザー設定を非表示にする
        uclShiwakeMenu.MenuItems(1).MenuItems(0).Enabled = False

        '検索条件の保存を非表示にする  
        uclShiwakeMenu.MenuItems(1).MenuItems(1).Enabled = False

        '検索条件の読込を非表示にする
        uclShiwakeMenu.MenuItems(1).MenuItems(2).Enabled = False

        ' Menu items looked up by name may be absent, so each lookup is checked for Nothing before
        ' use.
        Dim mnuInvoiceKeikasochi As System.Windows.Forms.MenuItem

        mnuInvoiceKeikasochi = uclShiwakeMenu.FindShiwakeMenuItem("mnuInvoiceKeikasochi")
        If mnuInvoiceKeikasochi IsNot Nothing Then
            ' This item is disabled, but it stays visible.
            mnuInvoiceKeikasochi.Enabled = False
        End If

        '2020/08/20 Exce一覧出力機能実装 Start
        If (Not Me.HasOptionLicenceVer27) OrElse
            System.Environment.OSVersion.Version.Major < 6 Then
            ' The list output menu is hidden, not disabled, when the version 27 option licence is
            ' missing or the OS major version is below 6.
            Dim mnuSwKinoListMenu As System.Windows.Forms.MenuItem

            mnuSwKinoListMenu = uclShiwakeMenu.FindShiwakeMenuItem("mnuSwKinoListMenu")
            If mnuSwKinoListMenu IsNot Nothing Then
                mnuSwKinoListMenu.Visible = False
            End If
        End If
        '2020/08/20 Exce一覧出力機能実装 End

    End Sub


#End Region

End Class
