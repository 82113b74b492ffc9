' Collects a month range and output options for a monthly profit-and-loss report, checks them, and
' produces the report. The F9 handler first validates through ValidateFormInputValue, then copies
' the choices into a ZaiGtRengetsuSonnekiInputData, passes it to the gateway's CreateReportData,
' and sends the result to ReportStartCallingAuto. When the Excel option is selected,
' optExcel_CheckedChanged hides the "to" month and changes the unit choices, and both the
' validation and the F9 mapping follow that mode. The Enter and Leave handlers of the two month
' fields enable SF2 and SF3 only while a month field has focus, and those keys page that field's
' guide. F9 shows the progress display at its start, and every exit path closes it again.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Gt.UI.ServiceGateway


Public Class frmZaiGtRengetsuSonnekiOutput

#Region "定数"

    ''' <summary>
    ''' 案内前進ボタンに表示するテキスト
    ''' </summary>
    ''' <remarks></remarks>
    Private Const SF2Text As String = "案内前進"

    ''' <summary>
    ''' 案内後退ボタンに表示するテキスト
    ''' </summary>
    ''' <remarks></remarks>
    Private Const SF3Text As String = "案内後退"

#End Region

#Region "コンストラクタ"

    ''' <summary>
    ''' コンストラクタ。
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        '呼び出しはデザイナーで必要です。
        InitializeComponent()

    End Sub

#End Region

#Region "イベントハンドラ"
    ''' <summary>
    ''' F6ボタン押下時、出力様式を表示する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MyF6KeyDown() Handles MyBase.F6KeyDown
        ' The inner catch reports a failure of the print style dialog and keeps this form open.
        ' The outer catch closes the form only if something escapes the inner handler.
        Try
            Try
                ' Using disposes the modal dialog once ShowDialog returns.
                Using form As New frmZaiFw2PrintStyleInput
                    FormController.Instance.ShowDialog(form, Me, Nothing)
                End Using
            Catch ex As Exception
                UIUtil.ShowErrorMessage("出力様式画面で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            End Try
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F6:出力様式画面表示時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Close()
        End Try
    End Sub

    ''' <summary>
    ''' F9ボタン押下時、片端開始行の入力され、矛盾がない場合、出力を行う
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MyF9KeyDown() Handles MyBase.F9KeyDown
        Try

            'プログレスの表示を開始する
            ShowProgress()

            ' Returning here still runs the Finally block, so the progress display started above
            ' is closed.
            If Not Me.Validate Then
                'エラーがあれば戻る
                Return
            End If

            ' On failure, ValidateFormInputValue has already marked the field, closed the progress
            ' display and shown its message, so this handler only needs to exit.
            If Not ValidateFormInputValue() Then
                Exit Sub
            End If

            '印刷処理パラメータクラスの生成
            Dim inputPrintData As New ZaiGtRengetsuSonnekiInputData

            '画面で使用した条件ノードを保持
            inputPrintData.TsukisuFrom = uclFromOutputMonth.GetTsukisu

            ' In Excel mode the "to" field is hidden, so the range becomes a single month. For
            ' example, a "from" month count of 4 sends TsukisuFrom = 4 and TsukisuTo = 4.
            If optExcel.Checked = False Then
                inputPrintData.TsukisuTo = uclToOutputMonth.GetTsukisu
            Else
                inputPrintData.TsukisuTo = uclFromOutputMonth.GetTsukisu
            End If

            'タイトル・枠
            If optKessanShiwake0.Checked = True Then
                ' The mapping is inverted: the first option sends 1 and the second sends 0. If
                ' neither is checked, this code leaves KessanShiwake unset.
                inputPrintData.KessanShiwake = 1
            ElseIf optKessanShiwake1.Checked = True Then
                inputPrintData.KessanShiwake = 0
            End If

            ' The unit codes are 0 for 円 and 2 for 千円(月平均). The second option sends 3 in Excel
            ' mode, where it is labelled 千円, and 1 otherwise, where it is labelled 千円(前期累計).
            If optKingakuTanni0.Checked = True Then
                inputPrintData.KingakuTanni = 0
            ElseIf optKingakuTanni1.Checked = True Then
                If optExcel.Checked = True Then
                    inputPrintData.KingakuTanni = 3
                Else
                    inputPrintData.KingakuTanni = 1
                End If
            ElseIf optKingakuTanni2.Checked = True Then
                ' Code 2 can only be chosen outside Excel mode, because optExcel_CheckedChanged
                ' hides this option and moves any selection off it.
                inputPrintData.KingakuTanni = 2
            End If

            'チェックボックス関連
            If optSonekiKeisanshoOutputKbn0.Checked = True Then
                ' For each of the three report selections, 0 means output and 1 means no output.
                ' Validation has already rejected the case where all three are 1.
                inputPrintData.SonnekiKeisanshoKbn = 0
            ElseIf optSonekiKeisanshoOutputKbn1.Checked = True Then
                inputPrintData.SonnekiKeisanshoKbn = 1
            End If

            If optHanbaiIppanOutputKbn0.Checked = True Then
                inputPrintData.HanbaiIppankanrihiKbn = 0
            ElseIf optHanbaiIppanOutputKbn1.Checked = True Then
                inputPrintData.HanbaiIppankanrihiKbn = 1
            End If

            If optSeizogenkaOutputKbn0.Checked = True Then
                inputPrintData.SeizoGenkaKbn = 0
            ElseIf optSeizogenkaOutputKbn1.Checked = True Then
                inputPrintData.SeizoGenkaKbn = 1
            End If

            'ラジオボタン「Excel出力(損益計算書)」が選択されている場合
            If optExcel.Checked = True Then
                'Excel出力設定にするチェック
                inputPrintData.OutputShuruiFlg = True
            Else
                ' OutputShuruiFlg tells the report logic whether to produce Excel output (True) or
                ' printed output (False).
                inputPrintData.OutputShuruiFlg = False
            End If


            ' The gateway builds the report data from the user context and these inputs, and the
            ' progress display stays visible during the call.
            Dim outputCtrl As New ZaiGtRengetsuSonnekiOutputCreateLogicGW
            Dim resultPrintData As ZaiGtRengetsuSonnekiResultData
            resultPrintData = outputCtrl.CreateReportData(Me.UserContext, inputPrintData)

            'プログレスの表示を終了する
            CloseProgress()

            'データなし
            If resultPrintData.OutputDataFlg = False Then

                'データ無しの場合はメッセージ表示し、終了
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_OutputNoData", "", "", "", "", "", "")

                ' With no data nothing is printed, and Finally still runs on this exit.
                Exit Sub
            End If

            '印刷処理開始
            '印刷対象となるデータが格納されたクラスを生成
            Dim ShijiData As New PrintShijiDataInfo
            'クラス作成
            ShijiData.Add("ZaiGtRengetsuSonnekiOutputEditControl", Nothing, resultPrintData)

            '印刷処理を行う
            ReportStartCallingAuto(ShijiData)

        Catch ex As Exception
            ' Any failure during building or printing is reported here, and the form stays open.
            ' Finally then closes the progress display.
            UIUtil.ShowErrorMessage("F9:出力開始時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally

            ' プログレスの表示終了
            CloseProgress()

        End Try

    End Sub

    ''' <summary>
    ''' F12ボタン押下時、終了(画面を閉じる)する。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MyF12KeyDown() Handles MyBase.F12KeyDown
        ' F12 closes only this form, while SF12 below closes every form through FormController.
        Try
            '終了
            Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12:終了実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF2ボタン押下時、カーソルの入っている箇所にSF2の処理を行う
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiGtRengetsuSonnekiOutput_SF2KeyDown() Handles MyBase.SF2KeyDown

        Try
            ' Paging happens only when the focused control is a month editor. If there is no
            ' focused control, or it is another kind of control, the key does nothing.
            Dim ActiveCtrl = MyBase.ActiveControl
            If ActiveCtrl Is Nothing Then

            ElseIf TypeOf ActiveCtrl Is ZaiFwTsukiAppointTextEditor Then
                ' PageScroll(True) moves the month guide forward. SF3 uses the same logic with
                ' False to move it back.
                CType(ActiveCtrl, ZaiFwTsukiAppointTextEditor).PageScroll(True)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF2:案内前進が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' SF3ボタン押下時、カーソルの入っている箇所にSF3の処理を行う
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiGtRengetsuSonnekiOutput_SF3KeyDown() Handles MyBase.SF3KeyDown
        Try
            Dim ActiveCtrl = MyBase.ActiveControl
            If ActiveCtrl Is Nothing Then
            ElseIf TypeOf ActiveCtrl Is ZaiFwTsukiAppointTextEditor Then
                CType(ActiveCtrl, ZaiFwTsukiAppointTextEditor).PageScroll(False)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF3:案内後退が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF12ボタン押下時、全終了(全ての画面を閉じる)する。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MySF12KeyDown() Handles MyBase.SF12KeyDown
        ' AllClose is delegated to the shared FormController instance, so every form it manages is
        ' closed, not just this one.
        Try
            '全終了
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12:終了実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 出力月(至)欄から抜けた時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclToOutputMonth_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclToOutputMonth.KeyExit
        ' The field is filled only when focus leaves it with an up or down arrow. For example,
        ' with "from" set and "to" blank, pressing the up arrow copies the "from" value into "to".
        ' Leaving by any other key keeps "to" blank, so validation will reject it.
        Try
            '【矢印キー(上下)で抜けた場合】
            If GrapeCity.Win.Input.ExitKeys.Arrow.Equals(e.Key) Then
                '~出力月(至)欄が空白の場合
                If uclToOutputMonth.Value Is Nothing Then
                    '~ベースの年月が入力されている場合
                    If (uclFromOutputMonth.Value Is Nothing) = False Then
                        '~出力月(至)欄にベースFROMの年月を設定する
                        uclToOutputMonth.Value = uclFromOutputMonth.Value
                    End If
                End If
            End If

        Catch ex As Exception
            ' A failure here closes the form, unlike the Enter and Leave handlers, which only
            ' report the error.
            UIUtil.ShowErrorMessage("出力月欄処理時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Me.Close()
        End Try
    End Sub

    ''' <summary>
    ''' 出力月(自)欄にフォーカスが移った時にガイドを設定する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclFromOutputMonth_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclFromOutputMonth.Enter
        Try
            'ヘルプガイドを表示する
            Me.uclFunction.SF2KeyText = SF2Text
            ' The SF2 and SF3 labels and their enabled state are set when a month field gets focus
            ' and cleared in the matching Leave handler. As a result, the function bar offers
            ' paging only while a month field is active.
            Me.uclFunction.SF2Enabled = True
            Me.uclFunction.SF3KeyText = SF3Text
            Me.uclFunction.SF3Enabled = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(自)にフォーカスが移った時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 出力月(自)欄からフォーカスが外れた時にガイドを消去する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclFromOutputMonth_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclFromOutputMonth.Leave
        Try
            'ヘルプガイドを消去する
            Me.uclFunction.SF2KeyText = String.Empty
            ' Disabling the keys here, not just clearing their text, keeps SF2 and SF3 from being
            ' used away from the month fields.
            Me.uclFunction.SF2Enabled = False
            Me.uclFunction.SF3KeyText = String.Empty
            Me.uclFunction.SF3Enabled = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(自)からフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 出力月(自)欄でガイドが選択された時にカーソルを移動する
    ''' </summary>
    ''' <param name="SelectData"></param>
    ''' <remarks></remarks>
    Private Sub uclFromOutputMonth_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclFromOutputMonth.GuideSelected

        ' After a guide row is picked, focus moves forward to the next tab stop after this field,
        ' including nested controls and wrapping around.
        Try
            'カーソルの移動処理
            Me.SelectNextControl(Me.uclFromOutputMonth, True, True, True, True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(自)欄処理時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 出力月(至)欄にフォーカスが移った時にガイドを設定する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclToOutputMonth_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclToOutputMonth.Enter
        Try
            'ヘルプガイドを表示する
            Me.uclFunction.SF2KeyText = SF2Text
            Me.uclFunction.SF2Enabled = True
            Me.uclFunction.SF3KeyText = SF3Text
            Me.uclFunction.SF3Enabled = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(至)にフォーカスが移った時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 出力月(至)欄からフォーカスが外れた時にガイドを消去する
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclToOutputMonth_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclToOutputMonth.Leave
        Try

            'ヘルプガイドを消去する
            Me.uclFunction.SF2KeyText = String.Empty
            Me.uclFunction.SF2Enabled = False
            Me.uclFunction.SF3KeyText = String.Empty
            Me.uclFunction.SF3Enabled = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(至)からフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 出力月(至)欄でガイドが選択された時にカーソルを移動する
    ''' </summary>
    ''' <param name="SelectData"></param>
    ''' <remarks></remarks>
    Private Sub uclToOutputMonth_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclToOutputMonth.GuideSelected

        Try
            'カーソルの移動処理
            Me.SelectNextControl(Me.uclToOutputMonth, True, True, True, True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(至)欄処理時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' ラジオ選択が「Excel出力」の場合
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub optExcel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optExcel.CheckedChanged
        'ラジオボタン「Excel出力(損益計算書)」が選択されている場合
        If optExcel.Checked = True Then
            ' Hiding the "to" label, field and separator matches how F9 and ValidateFormInputValue
            ' skip the "to" month in Excel mode.
            lblFromToOutputMonth.Visible = False
            uclToOutputMonth.Visible = False
            lblToOutputMonth.Visible = False

            '千円(月平均)が選択された場合、円に切り替える
            If optKingakuTanni2.Checked = True Then
                ' The selection is moved before the option is hidden, so a hidden unit can never
                ' stay selected.
                optKingakuTanni0.Checked = True
            End If
            optKingakuTanni0.Text = "円"
            ' This label change matches the F9 mapping, where this option sends code 3 in Excel
            ' mode.
            optKingakuTanni1.Text = "千円"
            optKingakuTanni2.Visible = False
        Else
            lblFromToOutputMonth.Visible = True
            uclToOutputMonth.Visible = True
            lblToOutputMonth.Visible = True
            optKingakuTanni0.Text = "円"
            ' Outside Excel mode the same option sends code 1, and the monthly-average option
            ' becomes visible again.
            optKingakuTanni1.Text = "千円(前期累計)"
            optKingakuTanni2.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' 入力可能チェック
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ValidateFormInputValue() As Boolean
        ' Error marks from a previous attempt are cleared first, so only the field failing now is
        ' highlighted.
        uclFromOutputMonth.ClearError()
        uclToOutputMonth.ClearError()
        '出力月(自)欄が空白の場合
        If uclFromOutputMonth.Value Is Nothing Then
            ' Each failing check follows the same order: mark the field, close the progress
            ' display before the message box, move focus to the field, and return False.
            uclFromOutputMonth.SetError()
            '共通メソッドでプログレス終了
            CloseProgress()
            'エラーメッセージを表示
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_TsukiHanni", "", "", "", "", "", "")
            '出力月欄にカーソルを移動
            uclFromOutputMonth.Focus()
            Return False
        End If

        ' The empty Then branch skips the blank-"to" check in Excel mode, where that field is
        ' hidden.
        If optExcel.Checked = True Then
        Else
            '出力月(至)欄が空白の場合
            If uclToOutputMonth.Value Is Nothing Then
                uclToOutputMonth.SetError()
                '共通メソッドでプログレス終了
                CloseProgress()
                'エラーメッセージを表示
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_TsukiHanni", "", "", "", "", "", "")
                '出力月(至)欄にカーソルを移動
                uclToOutputMonth.Focus()
                Return False
            End If
        End If
        '出力月(至)の入力値が(自)より小さい場合
        If optExcel.Checked = False Then
            '出力月(自)、出力月(至)の入力値のチェック
            If uclToOutputMonth.GetTsukisu < uclFromOutputMonth.GetTsukisu Then

                ' Only the "to" field is marked and focused, because that is the value the user is
                ' expected to correct.
                uclToOutputMonth.SetError()
                '共通メソッドでプログレス終了
                CloseProgress()
                'エラーメッセージを表示
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_JiOver", "", "", "", "", "", "")
                '出力月(至)欄にカーソルを移動
                uclToOutputMonth.Focus()
                Return False
            End If
        End If
        '帳表選択項目が全て「出力しない」の場合
        If optSonekiKeisanshoOutputKbn1.Checked = True _
            AndAlso optHanbaiIppanOutputKbn1.Checked = True _
            AndAlso optSeizogenkaOutputKbn1.Checked = True Then
            '共通メソッドでプログレス終了
            CloseProgress()
            'エラーメッセージを表示
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_ChohyoSentakuNoList", "", "", "", "", "", "")
            ' When all three report selections are set to no output, there would be nothing to
            ' produce, so the request is refused before any data is built.
            Return False
        End If
        ' True is returned only after every check above has passed, and only then does F9 build
        ' the input data.
        Return True
    End Function

#End Region

End Class
