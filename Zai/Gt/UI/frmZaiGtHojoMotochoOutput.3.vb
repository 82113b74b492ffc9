' Event handlers for a print-instruction form, covering output-type selection, an
' account/sub-account From–To range, a page From–To range and ten indexed account rows. Picking an
' output-type radio button clears range errors, enables or disables the page/range group and sets
' the heading of the account-list group. Tab on an empty To field copies the matching From value,
' so an empty To field yields a one-item range. Each account row shows the chosen name in the
' display box at the same index and enables the next row, so rows unlock one after another. The
' SF2/SF3 function keys are live only while an account code field has focus, and F6 opens a style
' dialog and then refreshes the form state.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Gt.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway

Partial Public Class frmZaiGtHojoMotochoOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

#Region "定数"

#End Region

#Region " コントロールアクション "

    ''' <summary>
    ''' 出力区分ラジオボタン クリック時発生イベント
    ''' </summary>
    ''' <param name="sender">区分を選択した時のラジオボタンオブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks>出力科目でラジオボタンを選択した時にグループ見出しを変えること</remarks>
    Private Sub optOutputKamoku_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optOutputKamoku1.CheckedChanged, optOutputKamoku0.CheckedChanged, optOutputKamoku2.CheckedChanged

        ' Every handler here wraps its work in a Try and shows any exception in a message box, so
        ' a failure inside an event never propagates out of the WinForms event.
        Try
            ' チェック済みでなかったら処理しない
            If CType(sender, Framework.UI.JalnorexRadioButton).Checked = False Then
                ' CheckedChanged fires on both the button being unchecked and the one being
                ' checked, so this exit makes the rest run once per switch, for the newly checked
                ' button only.
                Exit Sub

            End If

            ' エラークリア
            Me.uclFromKamokuHojoCode.ClearError()
            ' エラークリア
            Me.uclToKamokuHojoCode.ClearError()
            ' エラークリア
            Me.txtFromPage.ClearError()
            ' エラークリア
            Me.txtToPage.ClearError()

            ' Select Case True runs the first branch whose expression is True, which is the one
            ' checked radio button.
            Select Case True

                ' Output type 0 disables the page/range group and gives the list group the
                ' JogaiKamoku heading.
                Case Me.optOutputKamoku0.Checked

                    Me.gpbKamokuPageShitei.Enabled = False
                    Me.gpbJogaiShiteiKamoku.Text = JogaiKamoku

                ' Output type 1 is the only case that enables the page/range group, so the From/To
                ' account and page fields can only be edited here; for example, switching from 1
                ' to 2 disables them again.
                Case Me.optOutputKamoku1.Checked

                    Me.gpbKamokuPageShitei.Enabled = True
                    Me.gpbJogaiShiteiKamoku.Text = JogaiKamoku

                ' Output type 2 keeps the page/range group disabled and switches the list heading
                ' to ShiteiKamoku instead of JogaiKamoku.
                Case Me.optOutputKamoku2.Checked

                    Me.gpbKamokuPageShitei.Enabled = False
                    Me.gpbJogaiShiteiKamoku.Text = ShiteiKamoku

            End Select

        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                              "出力区分を切り替えた時に例外が発生しました。" _
                            , ex _
                            , MessageBoxButtons.OK _
                            , MessageBoxIcon.Error _
                            , False _
                            )

        End Try
    End Sub

    ''' <summary>
    ''' 科目コード(自)フォーカス取得時発生イベント
    ''' </summary>
    ''' <param name="sender">フォーカスを渡す科目・補助コード(自)オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks>科目コード(自)がフォーカスを取得したらファンクションキーを使用可能にする</remarks>
    Private Sub uclFromKamokuHojoCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclFromKamokuHojoCode.Enter
        ' Enter and Leave form a pair: SF2/SF3 get their text and are enabled here, and the Leave
        ' handler blanks and disables them, so the keys are usable only while this field has
        ' focus.
        Try
            ' ファンクションキーテキスト初期化(SF2)
            Me.uclFunction.SF2KeyText = SF2Text
            ' SF2ファンクションキーを使用可能にする
            Me.uclFunction.SF2Enabled = True

            ' ファンクションキーテキスト初期化(SF3)
            Me.uclFunction.SF3KeyText = SF3Text
            ' SF3ファンクションキーを使用可能にする
            Me.uclFunction.SF3Enabled = True

        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                              "科目コード(自)にフォーカスが移った時に例外が発生しました。" _
                            , ex _
                            , MessageBoxButtons.OK _
                            , MessageBoxIcon.Error _
                            , False _
                            )
        End Try
    End Sub

    ''' <summary>
    ''' 科目コード(自)フォーカス消失時発生イベント
    ''' </summary>
    ''' <param name="sender">フォーカスを渡す科目・補助コード(自)オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks>科目コード(自)のフォーカスがなくなったらファンクションキーを使用不能にする</remarks>
    Private Sub uclFromKamokuHojoCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclFromKamokuHojoCode.Leave
        ' Clearing the key text as well as disabling the keys keeps a stale SF2/SF3 label from
        ' showing on fields that do not support them.
        Try
            ' ファンクションキーテキスト初期化(SF2)
            Me.uclFunction.SF2KeyText = String.Empty
            ' SF2ファンクションキーを使用不可能にする
            Me.uclFunction.SF2Enabled = False

            ' ファンクションキーテキスト初期化(SF3)
            Me.uclFunction.SF3KeyText = String.Empty
            ' SF3ファンクションキーを使用不可能にする
            Me.uclFunction.SF3Enabled = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                              "科目コード(自)からフォーカスが移る時に例外が発生しました。" _
                            , ex _
                            , MessageBoxButtons.OK _
                            , MessageBoxIcon.Error _
                            , False _
                            )
        End Try
    End Sub

    ''' <summary>
    ''' 科目コード(自)ガイド選定時発生イベント
    ''' </summary>
    ''' <remarks>科目コード(自)がガイドで選択されたら選択された値を設定する</remarks>
    Private Sub uclFromKamokuCode_GuideSelected() Handles uclFromKamokuHojoCode.GuideSelected
        ' A guide pick carries no arguments, so focus is moved on explicitly to the next tab stop,
        ' searching nested controls and wrapping at the end.
        Try
            ' フォーカス移動
            Me.SelectNextControl(Me.uclFromKamokuHojoCode, True, True, True, True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                              "科目コード(自)でガイドが選択された時に例外が発生しました。" _
                            , ex _
                            , MessageBoxButtons.OK _
                            , MessageBoxIcon.Error _
                            , False _
                            )
        End Try
    End Sub

    ''' <summary>
    ''' 科目コード(至)フォーカス取得時発生イベント
    ''' </summary>
    ''' <param name="sender">フォーカスを渡す科目・補助コード(至)オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks>科目コード(至)がフォーカスを取得したらファンクションキーを使用可能にする</remarks>
    Private Sub uclToKamokuHojoCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclToKamokuHojoCode.Enter
        ' The To field shares the From field's SF2/SF3 behaviour, and both fields use the same
        ' SF2Text and SF3Text captions.
        Try
            ' ファンクションキーテキスト初期化(SF2)
            Me.uclFunction.SF2KeyText = SF2Text
            ' SF2ファンクションキーを使用可能にする
            Me.uclFunction.SF2Enabled = True

            ' ファンクションキーテキスト初期化(SF3)
            Me.uclFunction.SF3KeyText = SF3Text
            ' SF3ファンクションキーを使用可能にする
            Me.uclFunction.SF3Enabled = True

        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                              "科目コード(至)にフォーカスが移った時に例外が発生しました。" _
                            , ex _
                            , MessageBoxButtons.OK _
                            , MessageBoxIcon.Error _
                            , False _
                            )
        End Try
    End Sub

    ''' <summary>
    ''' 科目コード(至)フォーカス消失時発生イベント
    ''' </summary>
    ''' <param name="sender">フォーカスを渡す科目・補助コード(至)オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks>科目コード(至)のフォーカスがなくなったらファンクションキーを使用不能にする</remarks>
    Private Sub uclToKamokuHojoCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclToKamokuHojoCode.Leave
        ' Leaving the To field disables SF2/SF3 again, which matches the From field's Leave
        ' handler.
        Try
            ' ファンクションキーテキスト初期化(SF2)
            Me.uclFunction.SF2KeyText = String.Empty
            ' SF2ファンクションキーを使用不可能にする
            Me.uclFunction.SF2Enabled = False

            ' ファンクションキーテキスト初期化(SF3)
            Me.uclFunction.SF3KeyText = String.Empty
            ' SF3ファンクションキーを使用不可能にする
            Me.uclFunction.SF3Enabled = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                              "科目コード(至)からフォーカスが移る時に例外が発生しました。" _
                            , ex _
                            , MessageBoxButtons.OK _
                            , MessageBoxIcon.Error _
                            , False _
                            )
        End Try
    End Sub

    ''' <summary>
    ''' 科目コード(至)の科目入力欄キー押下時発生イベント
    ''' </summary>
    ''' <param name="sender">キー押下した科目コード(至)の科目コードオブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks>科目入力欄でTabキーが押されたら科目コード(自)科目入力欄と同じものを設定</remarks>
    Private Sub uclToKamokuHojoCode_KamokuKeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclToKamokuHojoCode.KamokuKeyExit
        ' Defaulting is done on Tab only, so leaving the field by other keys or the mouse leaves
        ' an empty To account as it is.
        Try
            ' A KamokuNaibuID of -1 means no account is set in the To field, and only then are the
            ' From values copied, so an account the user already typed is never overwritten.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Tab AndAlso _
                    Me.uclToKamokuHojoCode.GetKamokuNaibuID = -1 Then

                ' Both the account ID and the sub-account ID are copied from From, so Tab on an
                ' empty To gives a range of exactly one account/sub-account, for example From
                ' 100/5 gives To 100/5.
                Me.uclToKamokuHojoCode.SetKamokuNaibuIDDBValue(Me.uclFromKamokuHojoCode.GetKamokuNaibuIDDBValue)
                Me.uclToKamokuHojoCode.SetHojoNaibuIDDBValue(Me.uclFromKamokuHojoCode.GetHojoNaibuIDDBValue)

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                              "科目コード(至)からキー押下によってフォーカスが外れる時に例外が発生しました。" _
                            , ex _
                            , MessageBoxButtons.OK _
                            , MessageBoxIcon.Error _
                            , False _
                            )
        End Try
    End Sub

    ''' <summary>
    ''' 科目コード(至)の補助入力欄キー押下時発生イベント
    ''' </summary>
    ''' <param name="sender">キー押下した科目コード(至)の補助コードオブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks>補助入力欄でTabキーが押されたら科目コード(自)補助入力欄と同じものを設定</remarks>
    Private Sub uclToKamokuHojoCode_HojoKeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclToKamokuHojoCode.HojoKeyExit
        ' Unlike the account-field handler, this one compares codes rather than internal IDs.
        Try
            ' The sub-account is defaulted only when the To sub-account code is empty and both
            ' fields hold the same account code. For example, From 100/5 with To 100/blank gives
            ' To 100/5, but To 200/blank stays blank because a sub-account of another account
            ' would not apply.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Tab AndAlso _
                    Me.uclToKamokuHojoCode.HojoCode.Equals(String.Empty) AndAlso _
                    Me.uclToKamokuHojoCode.KamokuCode = Me.uclFromKamokuHojoCode.KamokuCode Then

                Me.uclToKamokuHojoCode.SetHojoNaibuIDDBValue(Me.uclFromKamokuHojoCode.GetHojoNaibuIDDBValue)

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                              "科目コード(至)からキー押下によってフォーカスが外れる時に例外が発生しました。" _
                            , ex _
                            , MessageBoxButtons.OK _
                            , MessageBoxIcon.Error _
                            , False _
                            )
        End Try
    End Sub

    ''' <summary>
    ''' 科目コード(至)ガイド選定時発生イベント
    ''' </summary>
    ''' <remarks>科目コード(至)がガイドで選択されたら選択された値を設定する</remarks>
    Private Sub uclToKamokuCode_GuideSelected() Handles uclToKamokuHojoCode.GuideSelected
        ' Moves focus forward to the next tab stop after a guide pick in the To field, in the same
        ' way as the From field.
        Try
            ' フォーカス移動
            Me.SelectNextControl(Me.uclToKamokuHojoCode, True, True, True, True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                              "科目コード(至)でガイドが選択された時に例外が発生しました。" _
                            , ex _
                            , MessageBoxButtons.OK _
                            , MessageBoxIcon.Error _
                            , False _
                            )
        End Try
    End Sub

    ''' <summary>
    ''' 瀬取科目コード.科目コードガイド選定時発生イベント
    ''' </summary>
    ''' <remarks>瀬取科目コード.科目コードがガイドで選択されたら選択された値を設定する</remarks>
    Private Sub uclKamokuHojoCode_GuideSelected() Handles uclKamokuHojoCode2.GuideSelected, _
        uclKamokuHojoCode3.GuideSelected, uclKamokuHojoCode4.GuideSelected, uclKamokuHojoCode5.GuideSelected, _
        uclKamokuHojoCode6.GuideSelected, uclKamokuHojoCode7.GuideSelected, uclKamokuHojoCode8.GuideSelected, _
        uclKamokuHojoCode9.GuideSelected, uclKamokuHojoCode10.GuideSelected, uclKamokuHojoCode1.GuideSelected


        ' mIndex is the row position used to address the matching entry in UclKamokuHojoCode,
        ' TxtHyojiName and uclKamokuHojoCode.
        Dim mIndex As Integer
        Dim mCurrentCtrl As Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
        Try
            ' This event carries no sender, so the row that raised it is found through the form's
            ' ActiveControl, which is the editor that opened the guide.
            mCurrentCtrl = Me.ActiveControl

            ' 対象項目インデックス取得
            mIndex = Me.IndexOfKamokuHojoCode(mCurrentCtrl)

            ' 表示名称設定
            If 0 < Me.UclKamokuHojoCode(mIndex).GetHojoNaibuID Then
                ' A positive sub-account ID means a sub-account was chosen, so its name is shown;
                ' otherwise the row shows the account name. For example, ID 0 or -1 falls back to
                ' the account name.
                Me.TxtHyojiName(mIndex).Text = Me.UclKamokuHojoCode(mIndex).GetHojoName

            Else
                Me.TxtHyojiName(mIndex).Text = Me.UclKamokuHojoCode(mIndex).GetKamokuName

            End If

            ' The next row is unlocked only when this row holds an account (ID not -1) and this is
            ' not row 10, so mIndex + 1 is never used for row 10. For example, a guide pick on row
            ' 3 enables row 4 if row 4 is still disabled.
            If Not mCurrentCtrl.GetKamokuNaibuID.Equals(-1) AndAlso _
                    Not mIndex.Equals(10) AndAlso _
                    Not Me.uclKamokuHojoCode(mIndex + 1).Enabled Then

                ' Unlike the Validated handler, this path does not focus the new row; the
                ' SelectNextControl call that follows moves focus to the next tab stop instead.
                Me.uclKamokuHojoCode(mIndex + 1).Enabled = True

            End If

            ' フォーカス移動
            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                              "ガイドで項目を選択した時に例外が発生しました。" _
                            , ex _
                            , MessageBoxButtons.OK _
                            , MessageBoxIcon.Error _
                            , False _
                            )
        End Try
    End Sub

    ''' <summary>
    ''' 出力ページ(自)キー押下時発生イベント
    ''' </summary>
    ''' <param name="sender">キー押下された出力ページ(自)オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks>出力ページがTabキーの押下でフォーカスが外れる時何もしていないときはページ(至)をクリアする</remarks>
    Private Sub txtFromPage_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtFromPage.KeyExit
        ' Runs only for a Tab exit with an empty From page.
        Try

            If e.Key = GrapeCity.Win.Input.ExitKeys.Tab AndAlso _
                    Me.txtFromPage.Value Is Nothing Then
                ' An empty From page also clears the To page, so no To page is left without a From
                ' page.
                Me.txtToPage.Clear()

                ' Focus jumps straight to the first account row, skipping the To page field that
                ' was just cleared.
                Me.uclKamokuHojoCode1.Focus()

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                              "出力ページ(自)からキー押下によってフォーカスが外れる時に例外が発生しました。" _
                            , ex _
                            , MessageBoxButtons.OK _
                            , MessageBoxIcon.Error _
                            , False _
                            )
        End Try
    End Sub

    ''' <summary>
    ''' 出力ページ(至)キー押下時発生イベント
    ''' </summary>
    ''' <param name="sender">キー押下された出力ページ(至)オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks>出力ページがTabキーの押下でフォーカスが外れる時何もしていないときはページ(自)と同じものを設定する</remarks>
    Private Sub txtToPage_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtToPage.KeyExit
        Try
            ' Defaulting happens only for a Tab exit with an empty To page.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Tab AndAlso _
                    Me.txtToPage.Value Is Nothing Then
                ' An empty To page takes the From page, for example From 3 gives To 3, a one-page
                ' range; if From is also empty, To stays empty.
                Me.txtToPage.Value = Me.txtFromPage.Value

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                              "出力ページ(至)からキー押下によってフォーカスが外れる時に例外が発生しました。" _
                            , ex _
                            , MessageBoxButtons.OK _
                            , MessageBoxIcon.Error _
                            , False _
                            )
        End Try
    End Sub


    ''' <summary>
    ''' 科目コードフォーカス取得時発生イベント
    ''' </summary>
    ''' <param name="sender">フォーカスを渡す補助コードオブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks>科目コードがフォーカスを取得したらファンクションキーを使用可能にする</remarks>
    Private Sub uclKamokuHojoCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKamokuHojoCode2.Enter, _
       uclKamokuHojoCode3.Enter, uclKamokuHojoCode4.Enter, uclKamokuHojoCode5.Enter, _
       uclKamokuHojoCode6.Enter, uclKamokuHojoCode7.Enter, uclKamokuHojoCode8.Enter, _
       uclKamokuHojoCode9.Enter, uclKamokuHojoCode10.Enter, uclKamokuHojoCode1.Enter

        ' Enter on any of the ten account rows enables SF2/SF3 with the same captions as the
        ' From/To range fields.
        Try

            ' ファンクションキーテキスト初期化(SF2)
            Me.uclFunction.SF2KeyText = SF2Text
            ' SF2ファンクションキーを使用可能にする
            Me.uclFunction.SF2Enabled = True

            ' ファンクションキーテキスト初期化(SF3)
            Me.uclFunction.SF3KeyText = SF3Text
            ' SF3ファンクションキーを使用可能にする
            Me.uclFunction.SF3Enabled = True

        Catch ex As Exception

            UIUtil.ShowErrorMessage( _
                              "科目コードにフォーカスが移った時に例外が発生しました。" _
                            , ex _
                            , MessageBoxButtons.OK _
                            , MessageBoxIcon.Error _
                            , False _
                            )
        End Try

    End Sub

    ''' <summary>
    ''' 科目コードフォーカス消失時発生イベント
    ''' </summary>
    ''' <param name="sender">フォーカスを渡す補助コードオブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks>科目コードのフォーカスがなくなったらファンクションキーを使用不能にする</remarks>
    Private Sub uclKamokuHojoCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKamokuHojoCode2.Leave, _
       uclKamokuHojoCode3.Leave, uclKamokuHojoCode4.Leave, uclKamokuHojoCode5.Leave, _
       uclKamokuHojoCode6.Leave, uclKamokuHojoCode7.Leave, uclKamokuHojoCode8.Leave, _
       uclKamokuHojoCode9.Leave, uclKamokuHojoCode10.Leave, uclKamokuHojoCode1.Leave

        ' Leaving any of the ten account rows disables SF2/SF3 and blanks their text, so the keys
        ' follow focus from row to row.
        Try

            ' ファンクションキーテキスト初期化(SF2)
            Me.uclFunction.SF2KeyText = String.Empty
            ' SF2ファンクションキーを使用不可にする
            Me.uclFunction.SF2Enabled = False

            ' ファンクションキーテキスト初期化(SF3)
            Me.uclFunction.SF3KeyText = String.Empty
            ' SF3ファンクションキーを使用不可にする
            Me.uclFunction.SF3Enabled = False

        Catch ex As Exception

            UIUtil.ShowErrorMessage( _
                              "科目コードからフォーカスが移る時に例外が発生しました。" _
                            , ex _
                            , MessageBoxButtons.OK _
                            , MessageBoxIcon.Error _
                            , False _
                            )
        End Try


    End Sub

    ''' <summary>
    ''' 科目コード確定時発生イベント
    ''' </summary>
    ''' <param name="sender">科目コードオブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks>補助コード確定時に表示名称を設定し、次の科目コードを使用可能にする</remarks>
    Private Sub uclKamokuHojoCode_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKamokuHojoCode2.Validated, _
        uclKamokuHojoCode3.Validated, uclKamokuHojoCode4.Validated, uclKamokuHojoCode5.Validated, _
        uclKamokuHojoCode6.Validated, uclKamokuHojoCode7.Validated, uclKamokuHojoCode8.Validated, _
        uclKamokuHojoCode9.Validated, uclKamokuHojoCode10.Validated, uclKamokuHojoCode1.Validated

        ' mIndex is the row position returned by IndexOfKamokuHojoCode for the validated editor.
        Dim mIndex As Integer
        ' mCtrl is the sender cast to the account/sub-account editor, so all ten handled controls
        ' must be of that type.
        Dim mCtrl As Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
        Try
            ' オブジェクト取得
            mCtrl = CType(sender, Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor)

            ' 未変更なら抜ける
            If mCtrl.KamokuModified = False AndAlso mCtrl.HojoModified = False Then
                ' Validated also fires when focus simply passes through a row, so a row that
                ' neither the account part nor the sub-account part changed keeps its name and its
                ' neighbours untouched.
                Exit Sub

            End If

            ' 変更フラグオフ
            mCtrl.KamokuModified = False
            ' 変更フラグオフ
            mCtrl.HojoModified = False

            ' 対象項目インデックス取得
            mIndex = Me.IndexOfKamokuHojoCode(mCtrl)

            ' 表示名称設定
            If 0 < Me.UclKamokuHojoCode(mIndex).GetHojoNaibuID Then
                ' As in the guide handler, a positive sub-account ID selects the sub-account name
                ' and any other value selects the account name.
                Me.TxtHyojiName(mIndex).Text = Me.UclKamokuHojoCode(mIndex).GetHojoName

            Else
                Me.TxtHyojiName(mIndex).Text = Me.UclKamokuHojoCode(mIndex).GetKamokuName

            End If

            ' A row with an account (ID not -1), other than row 10, unlocks the next row if it is
            ' still disabled. For example, entering an account in row 1 enables row 2, and row 2
            ' must be filled before row 3 opens.
            If Not mCtrl.GetKamokuNaibuID.Equals(-1) AndAlso _
                Not mIndex.Equals(10) AndAlso _
                Not Me.uclKamokuHojoCode(mIndex + 1).Enabled Then

                ' The new row is enabled before Focus is called, because a disabled control cannot
                ' take focus.
                Me.uclKamokuHojoCode(mIndex + 1).Enabled = True
                ' Focus moves into the row that was just unlocked, so the user can keep entering
                ' accounts one row after another.
                Me.uclKamokuHojoCode(mIndex + 1).Focus()

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                              "科目コードが確定した時に例外が発生しました。" _
                            , ex _
                            , MessageBoxButtons.OK _
                            , MessageBoxIcon.Error _
                            , False _
                            )
        End Try
    End Sub

    ''' <summary>
    ''' 処理科目コードフォーカス確定時発生イベント
    ''' </summary>
    ''' <param name="sender">処理科目コードオブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks>科目コードが確定した時に科目表示名称を表示する</remarks>
    Private Sub uclShoriKamokuCode_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclShoriKamokuCode2.Validated, _
        uclShoriKamokuCode3.Validated, uclShoriKamokuCode4.Validated, uclShoriKamokuCode5.Validated, _
        uclShoriKamokuCode6.Validated, uclShoriKamokuCode7.Validated, uclShoriKamokuCode8.Validated, _
        uclShoriKamokuCode9.Validated, uclShoriKamokuCode10.Validated, uclShoriKamokuCode1.Validated

        ' mIndex is the row position returned by IndexOfKamokuCode for the validated account-only
        ' editor.
        Dim mIndex As Integer
        ' These rows use the account-only editor, which has a single Modified flag instead of
        ' separate account and sub-account flags.
        Dim mCtrl As Zai.Fw.UI.ZaiFwKamokuIDTextEditor

        ' Unlike the account/sub-account rows, validating here sets only the display name and
        ' never enables another row.
        Try
            ' オブジェクト取得
            mCtrl = CType(sender, Zai.Fw.UI.ZaiFwKamokuIDTextEditor)

            ' 未変更なら抜ける
            If mCtrl.Modified = False Then
                ' An unchanged editor keeps its current display name.
                Exit Sub

            End If

            ' 対象項目インデックス取得
            mIndex = Me.IndexOfKamokuCode(mCtrl)

            ' 表示名称設定
            Me.TxtHyojiName(mIndex).Text = Me.UclKamokuHojoCode(mIndex).GetKamokuName

        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                              "科目コードが確定した時に例外が発生しました。" _
                            , ex _
                            , MessageBoxButtons.OK _
                            , MessageBoxIcon.Error _
                            , False _
                            )
        End Try
    End Sub

    ''' <summary>
    ''' 科目コード補助コードガイド選定時発生イベント
    ''' </summary>
    ''' <param name="SelectData">選定データ</param>
    ''' <remarks>科目名称を表示する</remarks>
    Private Sub uclKamokuCode_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclShoriKamokuCode1.GuideSelected, _
        uclShoriKamokuCode2.GuideSelected, uclShoriKamokuCode3.GuideSelected, uclShoriKamokuCode4.GuideSelected, _
        uclShoriKamokuCode5.GuideSelected, uclShoriKamokuCode6.GuideSelected, uclShoriKamokuCode7.GuideSelected, _
        uclShoriKamokuCode8.GuideSelected, uclShoriKamokuCode9.GuideSelected, uclShoriKamokuCode10.GuideSelected
        ' The account-only guide event also has no sender, so the row is found through
        ' ActiveControl.
        Dim mIndex As Integer
        Dim mCurrentCtrl As Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
        ' On a guide pick only the account name is shown, because these rows have no sub-account.
        Try
            mCurrentCtrl = Me.ActiveControl

            ' 対象項目インデックス取得
            mIndex = Me.IndexOfKamokuHojoCode(mCurrentCtrl)

            ' 表示名称設定
            Me.TxtHyojiName(mIndex).Text = Me.UclKamokuHojoCode(mIndex).GetKamokuName

        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                              "ガイドで項目を選択した時に例外が発生しました。" _
                            , ex _
                            , MessageBoxButtons.OK _
                            , MessageBoxIcon.Error _
                            , False _
                            )
        End Try
    End Sub

    ''' <summary>
    ''' F6.出力様式が押下された時に呼ばれるメソッドです
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiGtHojoMotochoOutput_F6KeyDown() Handles Me.F6KeyDown
        ' The report name and the duplex option are refreshed after the dialog, on the same form
        ' instance.
        Try
            ' Using disposes the style dialog once ShowDialog returns.
            Using mStyleInput As New Zai.Fw2.UI.frmZaiFw2PrintStyleInput

                ' 画面表示
                FormController.Instance.ShowDialog(mStyleInput, Me, Nothing)

            End Using

            ' ラジオボタン設定
            Me.SetRadioButtonEnabled(True)

            ' 帳票名称設定
            Me.SetChohyoName()

            ' 両面印刷
            SetDuplexVisible()

        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                              "F6:出力様式が押下された時に例外が発生しました。" _
                            , ex _
                            , MessageBoxButtons.OK _
                            , MessageBoxIcon.Error _
                            , False _
                            )
        End Try
    End Sub


#End Region

End Class
