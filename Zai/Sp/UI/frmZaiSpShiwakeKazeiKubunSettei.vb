' A form that validates a range of processing months in either the current or the next term and
' then runs KazeiKubunSettei over that range through the business gateway. The radio buttons set
' the term on both month inputs. The F10 handler checks each month in turn, rejects any range that
' includes a confirmed month, and asks the user to confirm. When multi-user mode is enabled, it
' also checks the distributed-control table and reserves the months before running. The Finally
' block releases that reservation even if the run fails, and KaishiException sorts database
' timeouts and deadlocks from other errors.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Sp.UI.ServiceGateway
Imports System.Data.SqlClient

Public Class frmZaiSpShiwakeKazeiKubunSettei
    Inherits frmZaiFwFormBase

#Region "生成コード"
    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub
#End Region

    Private Sub optKiKbn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optKiKbn0.CheckedChanged, optKiKbn1.CheckedChanged
        '=========================================================================================
        '機能：当期・翌期が切り替わったとき処理月の期区分を変更
        '=========================================================================================
        Try
            ' Both radio buttons share this handler, and CheckedChanged also fires on the button
            ' being unchecked, so only the newly checked one carries on to set the term.
            Dim optKiKbn As Framework.UI.JalnorexRadioButton = CType(sender, Framework.UI.JalnorexRadioButton)
            If optKiKbn.Checked = False Then
                Exit Sub
            End If

            ' The two month inputs always get the same term, so the range is never split across
            ' terms.
            If optKiKbn.Name.Equals(optKiKbn0.Name) Then
                Me.uclFromMonth.KiKbn = ZaiFwConst.KiKbn.Toki
                Me.uclToMonth.KiKbn = ZaiFwConst.KiKbn.Toki
            ElseIf optKiKbn.Name.Equals(optKiKbn1.Name) Then
                Me.uclFromMonth.KiKbn = ZaiFwConst.KiKbn.Yokuki
                Me.uclToMonth.KiKbn = ZaiFwConst.KiKbn.Yokuki

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("当期・翌期が切り替わった時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    Private Sub uclToMonth_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclToMonth.KeyExit
        '=========================================================================================
        '機能：処理月(至)の月が入力された場合、開始月が自動的にコピー
        '=========================================================================================
        Try
            ' Leaving an empty to-month with the Down key fills it with the from-month, so a
            ' single-month range needs only one entry; if the from-month is also empty, it copies
            ' DBNull.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Down AndAlso Me.uclToMonth.DBValue Is DBNull.Value Then
                Me.uclToMonth.DBValue = Me.uclFromMonth.DBValue
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("処理月(至)からキー押下でフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        '=========================================================================================
        '機能：開始ボタンF10が押された時の処理 
        '=========================================================================================
        Dim multiFlg As Boolean = False
        Dim tsukisu As Integer
        Dim iZaiFwTsukisuCalcLogicGW As Zai.Fw.UI.ServiceGateway.ZaiFwTsukisuCalcLogicGW
        Dim errorFlg As Boolean
        Dim targetKiKbn As ZaiFwConst.KiKbn

        Try

            ' Exit Try still runs the Finally block, where multiFlg is False, so no month
            ' reservation is released.
            If Not Me.uclBaseFunction.F10Enabled Then Exit Try

            ShowProgress()

            '開始処理月が未入力場合（必須なので表示メッセージ 処理範囲を入力してください）
            If Me.uclFromMonth.DBValue Is DBNull.Value Then

                'ステータスバーをクリア
                CloseProgress()

                '黄色にする
                Me.uclFromMonth.SetError()

                '処理範囲を入力してください
                UIUtil.ShowMessage(UserContext, "Zai_Err_TsukiHanni")

                uclFromMonth.Focus()

                Exit Try

            End If

            '仕訳処理月が入力されているかチェック
            targetKiKbn = Nothing
            ' If neither option is checked, targetKiKbn keeps the enum's zero default, and that
            ' value is what the server checks and the run receive.
            If Me.optKiKbn0.Checked Then
                targetKiKbn = ZaiFwConst.KiKbn.Toki
            ElseIf Me.optKiKbn1.Checked Then
                targetKiKbn = ZaiFwConst.KiKbn.Yokuki
            End If

            errorFlg = False
            iZaiFwTsukisuCalcLogicGW = New Zai.Fw.UI.ServiceGateway.ZaiFwTsukisuCalcLogicGW
            tsukisu = Me.uclFromMonth.Value
            ' A False result means the month is not valid for journal input in that term; the
            ' field is marked, a message is shown, and F10 stops.
            errorFlg = iZaiFwTsukisuCalcLogicGW.HasShiwakeTsukiInputCheck(UserContext, CType(targetKiKbn, Integer), tsukisu)
            If errorFlg = False Then

                'ステータスバーをクリア
                CloseProgress()

                '黄色にする
                Me.uclFromMonth.SetError()

                '処理範囲を入力してください
                UIUtil.ShowMessage(UserContext, "Zai_Err_TsukiHanni")

                uclFromMonth.Focus()

                Exit Try

            Else

                ' The error mark is cleared only after the month passes, so a field fixed since an
                ' earlier failed F10 stops showing as an error.
                If Me.uclFromMonth.IsError Then Me.uclFromMonth.ClearError()

            End If

            '終了処理月が未入力場合（必須なので表示メッセージ 処理範囲を入力してください）
            If Me.uclToMonth.DBValue Is DBNull.Value Then

                'ステータスバーをクリア
                CloseProgress()

                '黄色にする
                Me.uclToMonth.SetError()

                '処理範囲を入力してください
                UIUtil.ShowMessage(UserContext, "Zai_Err_TsukiHanni")

                uclToMonth.Focus()

                Exit Try

            End If

            '終了処理月が入力されているかチェック
            tsukisu = Me.uclToMonth.Value
            ' This applies the same server check to the to-month, reusing the gateway and term
            ' from the from-month check.
            errorFlg = iZaiFwTsukisuCalcLogicGW.HasShiwakeTsukiInputCheck(UserContext, CType(targetKiKbn, Integer), tsukisu)
            If errorFlg = False Then

                'ステータスバーをクリア
                CloseProgress()

                '黄色にする
                Me.uclToMonth.SetError()

                '処理範囲を入力してください
                UIUtil.ShowMessage(UserContext, "Zai_Err_TsukiHanni")

                uclToMonth.Focus()

                Exit Try

            Else

                If Me.uclToMonth.IsError Then Me.uclToMonth.ClearError()

            End If


            '終了<開始の時
            If Me.uclToMonth.GetTsukisu < Me.uclFromMonth.GetTsukisu Then

                'ステータスバーをクリア
                CloseProgress()

                '黄色にする
                Me.uclToMonth.SetError()

                '開始時は終了時に指定した月よりも過去の月です。
                UIUtil.ShowMessage(UserContext, "Zai_Err_JiOver")

                uclToMonth.Focus()

                Exit Try

            Else

                If Me.uclToMonth.IsError Then Me.uclToMonth.ClearError()

            End If

            '確定している処理月は対象外にする為のチェック
            For Each shiwakeMaisu As ZaiShiwakeMaisuData In Me.uclShiwakeList.GuideData

                ' An entry is checked only when it has the chosen term and its month count lies
                ' within the range, inclusive. For example, with the range 4–6, an entry for month
                ' 5 in the same term is tested, while month 7 is skipped.
                If shiwakeMaisu.KiKbn = targetKiKbn AndAlso _
                    Me.uclFromMonth.GetTsukisu <= CInt(shiwakeMaisu.Tsukisu) AndAlso CInt(shiwakeMaisu.Tsukisu) <= Me.uclToMonth.GetTsukisu Then
                    ' Any confirmed month in the range cancels the whole run instead of skipping
                    ' just that month.
                    If CBool(shiwakeMaisu.KakuteiTsukiStatus) Then
                        ' 確定している月の仕訳データは、新たな変更が生じるため、改定設定処理の対象月にできません
                        '確定している月の仕訳が存在する際はメッセージだす
                        CloseProgress()
                        UIUtil.ShowMessage(UserContext, "Zai_Err_ShiwakeKakuteiTsuki")

                        ' Exit Sub still runs Finally; multiFlg is False at this point, so there
                        ' is no reservation to release.
                        Exit Sub

                    End If
                Else
                    '見つかった期、処理月以外はチェックしないため処理しない
                End If
            Next

            'プログレスバーの解除
            CloseProgress()

            'OKなら実行
            If UIUtil.ShowMessage(UserContext, "Zai_Con_DenpyoKazeiSetStart") <> Windows.Forms.DialogResult.Yes Then
                ' Anything other than Yes cancels; nothing has been reserved or written yet.
                Exit Try
            End If

            '更新中のチェック　共通
            ShowProgress()

            'グローバル変数.マルチユーザーがTrueの時、更新中のチェックを行う
            If ZaiFwUIUtil.IsMultiUserEnable Then

                'データバインディングされている分散コントロールテーブルの作成
                Dim controls As System.Data.DataTable = (New Zai.Fw.UI.ServiceGateway.ZaiFwMenuLogicGW).GetBunsanControl(UserContext).M_ZaiBunsanControl

                'SubInputKbn 入力バッチ・処理中フラグ 0:未使用/1:処理中
                Dim alterDataRows() As DataRow
                ' Any row with SubInputKbn 1 means an input batch is running somewhere, and the
                ' run is refused before any months are reserved.
                alterDataRows = controls.Select("SubInputKbn = 1")

                If alterDataRows.Length <> 0 Then

                    'クローズ
                    CloseProgress()

                    '他のユーザーが入力バッチを処理中です。
                    UIUtil.ShowMessage(UserContext, "Zai_Err_SubInputting")

                    Exit Try

                End If

                'チェック用の月データ作成
                Dim tsukiList As New List(Of Integer)
                ' The month list is built from the month counts, with both ends included, so the
                ' range 4–6 yields three entries.
                For i As Integer = Me.uclFromMonth.GetTsukisu To Me.uclToMonth.GetTsukisu
                    Dim tuki As Integer
                    ' Next-term months are shifted by 13 so they do not collide with current-term
                    ' months: a next-term range of 3–5 becomes 16, 17 and 18, while a current-term
                    ' range stays 3–5.
                    tuki = i + If(targetKiKbn = ZaiFwConst.KiKbn.Yokuki, 13, 0)

                    tsukiList.Add(tuki)
                Next
                'SelecterGetsujiテーブル更新
                If New Zai.Fw.UI.ServiceGateway.ZaiFwCommonLogicGW().UpdateGetsujiSelecterData(UserContext, tsukiList) = 1 Then

                    'クローズ
                    CloseProgress()

                    '処理中の月があります。
                    UIUtil.ShowMessage(UserContext, "Zai_Err_OccupyShiwakeTsukiFirst")

                    ' multiFlg is still False here, so Finally does not call the release with an
                    ' empty list.
                    Exit Sub

                End If

                ' The flag is set only after the reservation succeeds, so Finally releases only
                ' months this run reserved.
                multiFlg = True

            End If

            'ロジックインスタンス生成
            Dim iZaiSpShiwakeKazeiKubunSetteiBusinessLogicGW = New ZaiSpShiwakeKazeiKubunSetteiBusinessLogicGW
            '登録処理を行う
            iZaiSpShiwakeKazeiKubunSetteiBusinessLogicGW.KazeiKubunSettei(UserContext, targetKiKbn, Me.uclFromMonth.Value, Me.uclToMonth.Value)

            'グローバル変数.マルチユーザーがTrueの時、共通の更新処理を行う
            If ZaiFwUIUtil.IsMultiUserEnable Then
                ' After the run, only in multi-user mode, the ZaiShiwakeTa master is flagged as
                ' updated.
                Dim commonGW As New Zai.Fw.UI.ServiceGateway.ZaiFwCommonLogicGW
                'マスタUPDATE（仕訳データ（他）　ZaiShiwakeTa　affecteds (再集計)   ）
                commonGW.SetMasterUpdate(UserContext, ZaiFwConst.UpdateMaster.ZaiShiwakeTa, , , Nothing)
            End If

            'クローズ
            CloseProgress()

            'データ抽出完了
            UIUtil.ShowMessage(UserContext, "Zai_Inf_ShoriEnd")

            ' Closing the form happens inside Try, so Finally still runs afterwards to close the
            ' progress display and release the months.
            MyClass.Close()

        Catch ex As Exception
            ' Any failure from the checks, the reservation or the run goes to KaishiException, and
            ' Finally then still releases the reservation.
            KaishiException(ex)
        Finally
            CloseProgress()
            If multiFlg = True Then
                'グローバル処理中の月を更新、中断時も更新する
                Call (New Zai.Fw.UI.ServiceGateway.ZaiFwCommonLogicGW()).UpdateGetsujiSelecterData(UserContext, New List(Of Integer))

            End If
        End Try

    End Sub

    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        '=========================================================================================
        '機能：終了ボタンF12が押された時の処理 
        '=========================================================================================
        Try
            ' The guard stops the handler when F12 is disabled.
            If Not Me.uclBaseFunction.F12Enabled Then Exit Try

            '処理終了
            CloseMe()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12:終了実行時に例外が発生しました。", ex)
        End Try
    End Sub

    Private Sub uclBaseFunction_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
        '=========================================================================================
        '機能：全終了ボタンSF12が押された時の処理 
        '=========================================================================================
        Try
            If Not Me.uclBaseFunction.SF12Enabled Then Exit Try

            ' SF12 closes every form through the shared controller, not only this one.
            FormController.Instance.AllClose()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12:全終了実行時に例外が発生しました。", ex)
        End Try
    End Sub

    Private Sub KaishiException(ByVal ex As Exception)
        '=========================================================================================
        '機能：開始処理実行時の例外処理
        '=========================================================================================
        Dim inner As Exception = ex.GetBaseException
        'デッドロックチェック
        If TypeOf inner Is SqlException Then
            ' GetBaseException unwraps nested exceptions, so an SqlException from the gateway call
            ' is found here. Number 1205 (deadlock victim) and -2 (timeout) get the retry-later
            ' message instead of the general error dialog.
            If CType(inner, SqlException).Number = -2 OrElse _
                CType(inner, SqlException).Number = 1205 Then

                'クローズ
                Me.CloseProgress()

                '加工処理等を実行中にデッドロックが発生しました。その前処理は完了できません。一旦全てのバッチ処理を終了し、しばらく経ってから再度処理を行って下さい。
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_WriteWaitShiwakeShori", "Shori", Me.uclBaseFunction.F10KeyText, "", "", "", "")

                ' Returning here keeps the general error dialog below from also being shown for a
                ' timeout or deadlock.
                Exit Sub
            End If
        End If

        '一般的なエラーログ
        UIUtil.ShowErrorMessage("F10:開始実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
    End Sub

End Class
