' Takes a From/To range of kamoku codes, checks it and passes it to a report logic gateway for
' preview and printing. The code editors keep their name boxes in step on text change, validation
' and guide pick, and Tab on a blank field clears or copies the partner field. While a code editor
' has focus, SF2/SF3 are shown and page its guide list. F9 runs IsValidForm, then
' CreateReportData, and prints only when the result flags data. SF12 closes all forms, but only
' when IsEnabledAllClose was set before Load.
Partial Public Class frmZaiMsHojoKamokuOutput
    Inherits Zai.Fw.Report.frmZaiFwPrintShijiBase

    ''' <summary>
    ''' Backing field for IsEnabledAllClose; it is False by default, so the close-all key is hidden
    ''' unless a caller sets the property.
    ''' </summary>
    Private isEnbAllClose As Boolean = False

    ''' <summary>
    ''' Caption shown on the SF2 key only while a kamoku code editor has focus; the Leave handlers
    ''' blank it again.
    ''' </summary>
    Private Const SF2Text As String = "案内前進"
    Private Const SF3Text As String = "案内後退"

#Region " プロパティ "
    ''' <summary>
    ''' Read only in the Load handler, so it has to be set before the form loads; changing it
    ''' afterwards neither enables nor hides SF12.
    ''' </summary>
    Public Property IsEnabledAllClose() As Boolean
        Get
            Return isEnbAllClose
        End Get
        Set(ByVal value As Boolean)
            isEnbAllClose = value
        End Set
    End Property

#End Region

#Region " フォームＬｏａｄ "
    ''' <summary>
    ''' フォーム初期処理
    ''' </summary>
    Private Sub frmZaiMsHojoKamokuOutput_Load(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles Me.Load
        Try
            ' Both the caption and Enabled are cleared, so the key neither shows nor raises
            ' SF12KeyDown.
            If Not Me.IsEnabledAllClose Then
                '全終了ボタンを使用不能にする
                Me.uclFunction.SF12KeyText = String.Empty
                Me.uclFunction.SF12Enabled = False
            End If
        Catch ex As Exception
            ' The exception is reported to the user and swallowed, so the form still opens.
            Framework.UI.UIUtil.ShowErrorMessage("補助科目一覧表出力画面のLoad処理でエラーが発生しました。", ex)
        End Try
    End Sub
#End Region

#Region " ファンクションキーイベント "

    ''' <summary>
    ''' F9キーイベント(印刷実行)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclFunction_F9KeyDown() Handles Me.F9KeyDown
        ' Placeholder instance; it is replaced by the object that CreateReportData returns.
        Dim outputData As New Zai.Ms.Data.ZaiMsHojoKamokuOutputResultData '帳票出力データ
        Dim logic As New ServiceGateway.ZaiMsHojoKamokuOutputCreateLogicGW()
        Dim printData As New Framework.Report.Engine.PrintShijiDataInfo
        Try
            ' 科目コードチェック
            If Not IsValidForm() Then
                Return
            End If

            ' Trimmed here, while IsValidForm compares the untrimmed Text; both values can be
            ' empty when neither field was filled.
            Dim kmkcdst As String = Me.uclFromKamokuCode.Text.Trim     '補助科目コード毎に帳票登録をするための開始科目コード
            Dim kmkcded As String = Me.uclToKamokuCode.Text.Trim       '補助科目コード毎に帳票登録をするための終了科目コード

            '①  帳票データの作成
            outputData = logic.CreateReportData(Me.UserContext, kmkcdst, kmkcded)

            ' 出力対象データがある場合のみ印刷
            If Not outputData.OutputDataFlg Then
                Framework.UI.UIUtil.ShowMessage(UserContext, "Zai_Err_OutputNoData")
                Return
            End If

            '②-1 印刷用データの格納
            printData.Add("ZaiMsHojoKamokuOutputEdit", Nothing, outputData)
            '②-2  プレビュー処理
            ReportStartCallingAuto(printData) '印刷内容の連結作成
            '③  印刷処理
            Return
        Catch ex As Exception
            ' Any failure in validation, data creation or printing ends here and is not rethrown.
            Framework.UI.UIUtil.ShowErrorMessage("F9KeyDown処理でエラーが発生しました。", ex)
        Finally
            logic = Nothing
            outputData = Nothing
            printData = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' F12キーイベント(画面クローズ)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclFunction_F12KeyDown() Handles Me.F12KeyDown
        Try
            Me.CloseMe()
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("F12KeyDown処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' SF12キーイベント(全終了)
    ''' </summary>
    Private Sub uclFunction_SF12KeyDown() Handles Me.SF12KeyDown
        Try
            ' Closes every form managed by FormController, not only this one; the key is reachable
            ' only when SF12 was left enabled in Load.
            Framework.UI.FormController.Instance.AllClose()
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("SF12KeyDown処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 案内前進
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiShKamokuOutput_SF2KeyDown() Handles Me.SF2KeyDown
        Try
            ' Paging applies only to the kamoku code editors, so with focus elsewhere the key does
            ' nothing. True pages forward, and the SF3 handler passes False to page back.
            If TypeOf Me.ActiveControl Is Zai.Fw.UI.ZaiFwKamokuIDTextEditor Then
                DirectCast(Me.ActiveControl, Zai.Fw.UI.ZaiFwKamokuIDTextEditor).PageScroll(True)

            End If
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("SF2:案内前進が押下された時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 案内後退
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiShKamokuOutput_SF3KeyDown() Handles Me.SF3KeyDown
        Try
            If TypeOf Me.ActiveControl Is Zai.Fw.UI.ZaiFwKamokuIDTextEditor Then
                DirectCast(Me.ActiveControl, Zai.Fw.UI.ZaiFwKamokuIDTextEditor).PageScroll(False)

            End If
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("SF3:案内後退が押下された時に例外が発生しました。", ex)
        End Try
    End Sub

#End Region

#Region " コントロールイベント(科目コード(自)) "
    Private Sub uclFromKamokuCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclFromKamokuCode.Enter
        Try
            ' Shortcutメニュー変更
            Me.uclFunction.SF2KeyText = SF2Text
            ' Paired with the Leave handler, which disables both keys, so SF2/SF3 are live only
            ' while a code editor has focus.
            Me.uclFunction.SF2Enabled = True
            Me.uclFunction.SF3KeyText = SF3Text
            Me.uclFunction.SF3Enabled = True
        Catch ex As Exception
            ' エラーーメッセージ表示
            Framework.UI.UIUtil.ShowErrorMessage("科目コード(自)にフォーカスが移った時に例外が発生しました。", ex)
        End Try
    End Sub

    Private Sub uclFromKamokuCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclFromKamokuCode.Leave
        Try
            ' Shortcutメニュー変更
            Me.uclFunction.SF2KeyText = String.Empty
            Me.uclFunction.SF2Enabled = False
            Me.uclFunction.SF3KeyText = String.Empty
            Me.uclFunction.SF3Enabled = False
        Catch ex As Exception
            ' エラーーメッセージ表示
            Framework.UI.UIUtil.ShowErrorMessage("科目コード(自)からフォーカスが移る時に例外が発生しました。", ex)
        End Try
    End Sub

    Private Sub uclFromKamokuCode_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclFromKamokuCode.Validated
        Try
            ' Modified is reset after use, so a later validation without a new edit skips the name
            ' lookup.
            If Not (Me.uclFromKamokuCode.Modified) Then Return
            Me.uclFromKamokuCode.Modified = False
            Me.txtFromKamokuName.Text = Me.uclFromKamokuCode.GetKamokuname()
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("科目コード(自)が確定した時に例外が発生しました。", ex)
        End Try
    End Sub

    Private Sub uclFromKamokuCode_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclFromKamokuCode.KeyExit
        Try
            ' 科目コード(自)のキー押下によるフォーカス解除時の処理
            If e.Key = GrapeCity.Win.Input.ExitKeys.Next Then ' TABキーの場合
                ' 空欄の場合
                If Me.uclFromKamokuCode.DBValue Is DBNull.Value Then
                    Me.uclToKamokuCode.DBValue = DBNull.Value     '科目コード(至)を消去
                    Me.txtToKamokuName.Clear()                    '科目名称(至)を消去
                    Me.uclFromKamokuCode.ClearError()             '科目コード(自)のハイライトを解除
                    Me.uclToKamokuCode.ClearError()               '科目コード(至)のハイライトを解除
                    ' Starting from uclToKamokuCode moves focus forward to the control after it,
                    ' so the To field is skipped.
                    Me.SelectNextControl(Me.uclToKamokuCode, True, True, True, True)
                End If
            End If
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("科目コード(自)からキー押下によってフォーカスが外れる時に例外が発生しました。", ex)
        End Try
    End Sub

    Private Sub uclFromKamokuCode_GuideSelected(ByVal SelectData As DataSet) Handles uclFromKamokuCode.GuideSelected
        Try
            Me.txtFromKamokuName.Text = Me.uclFromKamokuCode.GetKamokuname()
            ' After a guide pick the name is filled in and focus moves on as if the user had
            ' tabbed out.
            Me.SelectNextControl(Me.uclFromKamokuCode, True, True, True, True)
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("科目コード(自)でガイドが選択された時に例外が発生しました。", ex)
        End Try
    End Sub

    Private Sub uclFromKamokuCode_textchenged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclFromKamokuCode.TextChanged
        Try
            ' Refreshes the name on every text change, so the name box follows typing as well as
            ' guide picks.
            Me.txtFromKamokuName.Text = Me.uclFromKamokuCode.GetKamokuname
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("科目コード(自)の表示制御でエラーが発生しました。", ex)
        End Try
    End Sub

#End Region

#Region " コントロールイベント(科目コード(至)) "

    Private Sub uclToKamokuCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclToKamokuCode.Enter
        Try
            ' Shortcutメニュー変更
            Me.uclFunction.SF2KeyText = SF2Text
            Me.uclFunction.SF2Enabled = True
            Me.uclFunction.SF3KeyText = SF3Text
            Me.uclFunction.SF3Enabled = True
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("科目コード(至)にフォーカスが移った時に例外が発生しました。", ex)
        End Try
    End Sub

    Private Sub uclToKamokuCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclToKamokuCode.Leave
        Try
            ' Shortcutメニュー変更
            Me.uclFunction.SF2KeyText = String.Empty
            Me.uclFunction.SF2Enabled = False
            Me.uclFunction.SF3KeyText = String.Empty
            Me.uclFunction.SF3Enabled = False
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("科目コード(至)からフォーカスが移る時に例外が発生しました。", ex)
        End Try
    End Sub

    Private Sub uclToKamokuCode_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclToKamokuCode.Validated
        Try
            If Not (Me.uclToKamokuCode.Modified) Then Return
            Me.uclToKamokuCode.Modified = False
            Me.txtToKamokuName.Text = Me.uclToKamokuCode.GetKamokuname()
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("科目コード(至)が確定した時に例外が発生しました。", ex)
        End Try
    End Sub

    Private Sub uclToKamokuCode_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclToKamokuCode.KeyExit
        Try
            ' 科目コード(至)のキー押下によるフォーカス解除時の処理
            If e.Key = GrapeCity.Win.Input.ExitKeys.Next Then ' TABキーの場合
                ' 空欄の場合
                If Me.uclToKamokuCode.DBValue Is DBNull.Value Then
                    ' A blank To on Tab makes a one-code range: for example, From "1000" with To
                    ' blank becomes 1000 to 1000, and the From name is copied too. If From is also
                    ' blank, both stay blank.
                    Me.uclToKamokuCode.DBValue = Me.uclFromKamokuCode.DBValue       '科目コード(自)を科目コード(至)にコピー
                    Me.txtToKamokuName.DBValue = Me.txtFromKamokuName.DBValue       '科目名称(自)を科目名称(至)にコピー
                    Me.uclFromKamokuCode.ClearError()                               '科目コード(自)のハイライトを解除
                    Me.uclToKamokuCode.ClearError()                                 '科目コード(至)のハイライトを解除
                End If
            End If
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("科目コード(至)からキー押下によってフォーカスが外れる時に例外が発生しました。", ex)
        End Try
    End Sub

    Private Sub uclToKamokuCode_GuideSelected(ByVal SelectData As DataSet) Handles uclToKamokuCode.GuideSelected
        Try
            Me.txtToKamokuName.Text = Me.uclToKamokuCode.GetKamokuname()
            ' Same as the From editor: the name is filled in and focus moves on after the guide
            ' pick.
            Me.SelectNextControl(Me.uclToKamokuCode, True, True, True, True)
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("科目コード(至)でガイドが選択された時に例外が発生しました。", ex)
        End Try
    End Sub

    Private Sub uclToKamokuCode_textchenged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclToKamokuCode.TextChanged
        Try
            ' Keeps the To name box following every change of the To code, including values copied
            ' in by the KeyExit handler.
            Me.txtToKamokuName.Text = Me.uclToKamokuCode.GetKamokuname
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("科目コード(至)の表示制御でエラーが発生しました。", ex)
        End Try
    End Sub

#End Region

#Region " 入力チェック "

    ''' <summary>
    ''' フォームが有効かチェックします。 
    ''' </summary>
    ''' <returns>
    ''' True:入力エラーなし、False:入力エラーあり
    ''' </returns>
    ''' <remarks></remarks>
    Private Function IsValidForm() As Boolean
        ' 科目コードのエラーハイライトをクリア
        Me.uclFromKamokuCode.ClearError()
        ' Highlights left by an earlier check are cleared first, so only the current error stays
        ' marked.
        Me.uclToKamokuCode.ClearError()

        ' (自)が未入力で(至)に入力がある場合はエラー
        If Me.uclFromKamokuCode.DBValue Is DBNull.Value AndAlso Not Me.uclToKamokuCode.DBValue Is DBNull.Value Then
            ' 科目コード(自)のエラーハイライト
            Me.uclFromKamokuCode.SetError()
            ' エラーメッセージ表示
            Framework.UI.UIUtil.ShowMessage(UserContext, "Zai_Err_KamokuCode")
            ' エラー箇所にフォーカス設定
            Me.uclFromKamokuCode.Focus()
            Return False
        End If

        ' (至)が未入力で(自)に入力がある場合はエラー
        If Me.uclToKamokuCode.DBValue Is DBNull.Value AndAlso Not Me.uclFromKamokuCode.DBValue Is DBNull.Value Then
            ' 科目コード(至)のエラーハイライト
            Me.uclToKamokuCode.SetError()
            ' エラーメッセージ表示
            Framework.UI.UIUtil.ShowMessage(UserContext, "Zai_Err_KamokuCode")
            ' エラー箇所にフォーカス設定
            Me.uclToKamokuCode.Focus()
            Return False
        End If

        ' (至)に(自)より前のコードが入力されている場合はエラー
        If Me.uclToKamokuCode.Text < Me.uclFromKamokuCode.Text Then
            ' 科目コード(至)のエラーハイライト
            Me.uclToKamokuCode.SetError()
            ' エラーメッセージ表示
            Framework.UI.UIUtil.ShowMessage(UserContext, "Zai_Err_JiOver")
            ' エラー箇所にフォーカス設定
            Me.uclToKamokuCode.Focus()
            Return False
        End If
        ' All three checks passed, so the F9 handler goes on to build the report data.
        Return True
    End Function
#End Region

End Class
