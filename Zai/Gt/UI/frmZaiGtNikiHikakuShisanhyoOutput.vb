' Collects output settings for a report and turns them into a print job: the output method, the
' accumulation mode, a from/to month range and several two-way report options. On F9 the settings
' are checked, sent to a service gateway that builds the report data, and put through up to three
' confirmation stages (a balance-error dialog, a mixed-balance prompt and an account-list prompt)
' before being handed to the base class's print start routine. The isLoad flag makes the
' output-method radio handler do nothing until Load has run. SF2/SF3 page scrolling is offered
' only while one of the two month editors has focus.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Gt.Data

''' <summary>
''' frmZaiGtNikiHikakuShisanhyoOutputクラス
''' </summary>
''' <remarks></remarks>
Partial Public Class frmZaiGtNikiHikakuShisanhyoOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

#Region "定数定義"
    ''' <summary>案内前進テキスト</summary>
    Private Const SF2Text As String = "案内前進"
    ''' <summary>案内後退テキスト</summary>
    Private Const SF3Text As String = "案内後退"
#End Region

    ''' <summary>
    ''' Stays False until the Load handler runs, so any output-method CheckedChanged events raised
    ''' before Load leave the accumulation panel alone.
    ''' </summary>
    Private isLoad As Boolean = False

#Region "コンストラクタ"

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub

#End Region

#Region "イベント処理"

#Region "フォーム"

    ''' <summary>
    ''' フォームロード時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiGtNikiHikakuShisanhyoOutput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' Setting the flag is the only work done at load; from here on output-method changes
            ' update the accumulation panel.
            isLoad = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面を読み込む時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' F6キー押下時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiGtNikiHikakuShisanhyoOutput_F6KeyDown() Handles Me.F6KeyDown
        Try
            Using frm As New frmZaiFw2PrintStyleInput() '印字様式入力画面
                ' The style input dialog is shown modally, owned by this form; Using disposes it
                ' once the dialog closes.
                FormController.Instance.ShowDialog(frm, Me, Nothing)
            End Using
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F6:出力様式を押下した時に例外が発生しまし。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' F9キー押下時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overridable Sub frmZaiGtNikiHikakuShisanhyoOutput_F9KeyDown() Handles Me.F9KeyDown
        Try
            ' Validate checks the focused control first; if it fails, the handler stops before the
            ' progress display is shown.
            If Me.Validate = False Then
                Exit Sub
            End If

            ' Progress is shown before IsValidForm, so each failure branch of IsValidForm closes
            ' it before showing its message; the Finally block closes it again on every exit path.
            ShowProgress()
            If Me.IsValidForm() = False Then
                Exit Sub
            End If

            ' Choosing option 1 in both the optTaishakuTaishohyo and optSonnekiKeisansho groups is
            ' rejected with the message Zai_Err_ChohyoSentakuNoList, and no report data is
            ' requested.
            If Me.optTaishakuTaishohyo1.Checked AndAlso Me.optSonnekiKeisansho1.Checked Then
                CloseProgress()
                UIUtil.ShowMessage(UserContext, "Zai_Err_ChohyoSentakuNoList")
                Exit Sub
            End If

            Dim BalanceErrorFlg As Boolean = False
            Dim FukugoErrorKbn As Boolean = False
            ' These codes are Integers, so a group with no checked button leaves its code at 0,
            ' which is the same value as its first option.
            Dim OutType As Integer
            Dim Ruiseki As Integer
            Dim KessanSiwakeKbn As Integer
            Dim KingakuKbn As Integer
            Dim ZenkiranKingakuKbn As Integer
            Dim TaishakuHyoKbn As Integer
            Dim Sonneki As Integer
            Dim HanbaiIppanKanri As Integer

            '出力方法
            If Me.optPrintOut.Checked = True Then
                ' Output method codes are 0 print, 1 preview, 2 PDF file and 3 Excel file,
                ' following the option order.
                OutType = 0
            ElseIf Me.optPreview.Checked = True Then
                OutType = 1
            ElseIf Me.optPdf.Checked = True Then
                OutType = 2
            ElseIf Me.optExcel.Checked = True Then
                OutType = 3
            End If

            '累積区分
            If Me.optRuiseki0.Checked = True Then
                Ruiseki = 0
            ElseIf Me.optRuiseki1.Checked = True Then
                Ruiseki = 1
            End If

            ' An empty month editor sends 0; otherwise GetTsukisu supplies the value, which
            ' IsValidForm has already checked is not -1.
            Dim TsukiFrom As Integer = 0
            Dim TsukiTo As Integer = 0

            If Not Me.uclFromOutputMonth.Value Is Nothing Then
                TsukiFrom = uclFromOutputMonth.GetTsukisu()
            End If

            If Not Me.uclToOutputMonth.Value Is Nothing Then
                TsukiTo = uclToOutputMonth.GetTsukisu()
            End If

            '決算仕訳区分
            If Me.optKessanShiwake0.Checked = True Then
                KessanSiwakeKbn = 0
            ElseIf Me.optKessanShiwake1.Checked = True Then
                KessanSiwakeKbn = 1
            End If
            '金額単位区分
            If Me.optKingakuTanni0.Checked = True Then
                KingakuKbn = 0
            ElseIf Me.optKingakuTanni1.Checked = True Then
                KingakuKbn = 1
            End If
            '前期欄金額区分
            If Me.optZenkiranKingaku0.Checked = True Then
                ZenkiranKingakuKbn = 0
            ElseIf Me.optZenkiranKingaku1.Checked = True Then
                ZenkiranKingakuKbn = 1
            End If
            '貸借対照表区分
            If Me.optTaishakuTaishohyo0.Checked = True Then
                TaishakuHyoKbn = 0
            ElseIf Me.optTaishakuTaishohyo1.Checked = True Then
                TaishakuHyoKbn = 1
            End If
            '損益計算書区分
            If Me.optSonnekiKeisansho0.Checked = True Then
                Sonneki = 0
            ElseIf Me.optSonnekiKeisansho1.Checked = True Then
                Sonneki = 1
            End If

            '販売一般管理費含む区分
            If Me.optHanbaiIppanKanri0.Checked = True Then
                HanbaiIppanKanri = 0
            ElseIf Me.optHanbaiIppanKanri1.Checked = True Then
                HanbaiIppanKanri = 1
            End If

            ' The gateway builds all report data on the service side from the user context and the
            ' ten codes; the arguments are positional, so their order here must match
            ' CreateReportData's parameter order.
            Dim outputDs As ZaiGtNikiHikakuShisanhyouOutputResultData = _
                        New ServiceGateway.ZaiGtNikiHikakuShisanhyoOutputCreateLogicGW().CreateReportData(Me.UserContext, _
                                                                      OutType, _
                                                                      Ruiseki, _
                                                                      TsukiFrom, _
                                                                      TsukiTo, _
                                                                      KessanSiwakeKbn, _
                                                                      KingakuKbn, _
                                                                      ZenkiranKingakuKbn, _
                                                                      TaishakuHyoKbn, _
                                                                      Sonneki, _
                                                                      HanbaiIppanKanri)

            ' Progress is closed before any of the message boxes or dialogs below appear.
            CloseProgress()
            ' With OutputDataFlg False nothing is printed; the user gets the no-data message and
            ' the handler ends.
            If outputDs.OutputDataFlg = False Then
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_OutputNoData")
                Exit Sub
            End If

            '貸借チェック
            Dim BalanceErrorNo As Integer = 0
            ' Finds the first balance-check dataset with a row whose BalanceErrorKbn is 1. For
            ' example, if dataset 0 is clean and row 3 of dataset 1 has the error, BalanceErrorNo
            ' becomes 1 and both loops stop there.
            For i As Integer = 0 To outputDs.BalanceCheckDs.Length - 1 Step 1
                ' The flag is reset for each dataset, so after the loop it is True only if some
                ' dataset was found with an error row.
                BalanceErrorFlg = False
                For j As Integer = 0 To outputDs.BalanceCheckDs(i).C_ZaiBalanceCheck.Count - 1
                    If outputDs.BalanceCheckDs(i).C_ZaiBalanceCheck(j).BalanceErrorKbn = 1 Then
                        BalanceErrorFlg = True
                        BalanceErrorNo = i
                        Exit For
                    End If
                Next
                If BalanceErrorFlg Then
                    Exit For
                End If
            Next
            If BalanceErrorFlg Then
                ' Only the first erroring dataset is shown. Output continues only if the dialog
                ' returns OK; any other result ends the handler.
                Using frm As New frmZaiFw2BalanceError()
                    frm.CallsForm = 1
                    frm.BalanceCheck = outputDs.BalanceCheckDs(BalanceErrorNo)
                    If FormController.Instance.ShowDialog(frm, Me, Nothing) <> Windows.Forms.DialogResult.OK Then
                        Return
                    End If
                End Using
            End If

            '補助科目混合チェック
            For j As Integer = 0 To outputDs.FukugoErrKbn.Length - 1 Step 1
                ' A 1 in any element of FukugoErrKbn is enough to trigger the confirmation below.
                If outputDs.FukugoErrKbn(j) = 1 Then
                    FukugoErrorKbn = True
                    Exit For
                End If
            Next

            If FukugoErrorKbn Then
                ' Only a Yes answer continues to output; any other answer ends the handler.
                If UIUtil.ShowMessage(Me.UserContext, "Zai_Con_FukugoZandaka") <> Windows.Forms.DialogResult.Yes Then
                    Return
                End If
            End If

            ' If C_ZaiChohyoMishiteiKamokuList has rows, they are listed in a confirmation message
            ' before printing.
            If outputDs.MishiteiKamokuListDs.C_ZaiChohyoMishiteiKamokuList.Rows.Count > 0 Then

                '内容を表示
                Dim i As Integer = 0
                ' The rows are visited in ascending KamokuCodeChar order because of the sort
                ' expression passed to Select.
                Dim msg As Text.StringBuilder = New Text.StringBuilder()
                Dim s As String
                For Each row As CZaiChohyoMishiteiKamokuListData.C_ZaiChohyoMishiteiKamokuListRow _
                    In outputDs.MishiteiKamokuListDs.C_ZaiChohyoMishiteiKamokuList.Select("", "KamokuCodeChar asc")


                    ' The separator before each entry puts two entries on each line: entry 0 gets
                    ' none, odd indexes get a comma, and even indexes above 0 get a line break
                    ' (i=1 ",", i=2 CRLF, i=3 ",").
                    s = String.Empty
                    '科目名表示の調整
                    If i > 0 Then
                        If (i Mod 2) = 0 Then
                            s = vbCrLf
                        Else
                            s = ","
                        End If
                    End If

                    ' Each entry is code:name, padded with spaces up to 16 units as measured by
                    ' ZaiFwUIUtil.LenB so the columns line up. A name measuring 10 gets 6 spaces;
                    ' Math.Max keeps names of 16 or more from getting a negative pad.
                    msg.AppendFormat("{0}{1}:{2}{3}", s, row.KamokuCodeChar, row.KamokuHyojiName, Space(Math.Max(0, 16 - ZaiFwUIUtil.LenB(row.KamokuHyojiName))))


                    i = i + 1

                Next


                ' The list replaces the KamokuList placeholder in the message; only a No answer
                ' stops output, so any other result goes on to print.
                If UIUtil.ShowMessage(UserContext, "Zai_Con_NotOutputKamoku1", "KamokuList", msg.ToString) = Windows.Forms.DialogResult.No Then
                    Exit Sub
                End If

            End If

            ' The report data is registered under the edit-control name
            ' ZaiGtNikiHikakuShisanhyoOutputEditControl, and the base class's automatic report
            ' start then consumes it.
            Dim di As New PrintShijiDataInfo()

            Call di.Add("ZaiGtNikiHikakuShisanhyoOutputEditControl", Nothing, outputDs)
            '帳票印刷開始処理（自動呼び出し）
            Call ReportStartCallingAuto(di)
            ' Drops this form's reference to the result data once it has been passed on for
            ' printing.
            outputDs = Nothing
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F9:出力開始を押下した時に例外が発生しました。", ex)
        Finally
            ' Runs on every exit, including the early Exit Sub and Return paths, so the progress
            ' display never stays open.
            CloseProgress()
        End Try

    End Sub

    ''' <summary>
    ''' F12キー押下時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiGtNikiHikakuShisanhyoOutput_F12KeyDown() Handles Me.F12KeyDown
        Try
            ' Closing from F12 goes through the form's normal Close, so any closing handlers still
            ' run.
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12:終了を押下した時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' SF2キー押下時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiGtNikiHikakuShisanhyoOutput_SF2KeyDown() Handles Me.SF2KeyDown
        Try
            '案内ページ単位で前進処理
            If TypeOf Me.ActiveControl Is ZaiFwTsukiAppointTextEditor Then
                ' Scrolls the month guide forward one page, but only when a
                ' ZaiFwTsukiAppointTextEditor has focus; for any other focused control the key
                ' does nothing.
                DirectCast(Me.ActiveControl, ZaiFwTsukiAppointTextEditor).PageScroll(True)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF2:案内前進が押下された時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' SF3キー押下時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiGtNikiHikakuShisanhyoOutput_SF3KeyDown() Handles Me.SF3KeyDown
        Try
            '案内ページ単位で後退処理
            If TypeOf Me.ActiveControl Is ZaiFwTsukiAppointTextEditor Then
                ' Same as SF2, but scrolls the month guide back one page.
                DirectCast(Me.ActiveControl, ZaiFwTsukiAppointTextEditor).PageScroll(False)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF3:案内後退が押下された時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' SF12キー押下時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiGtNikiHikakuShisanhyoOutput_SF12KeyDown() Handles Me.SF12KeyDown
        Try
            ' Closes every form that FormController manages, not just this one.
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12:全終了が押下された時に例外が発生しました。", ex)
        End Try
    End Sub

#End Region

#Region "出力月(自)"

    ''' <summary>
    ''' 出力月(自)フォーカス取得時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclFromOutputMonth_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclFromOutputMonth.Enter
        Try
            '案内前進
            Me.uclFunction.SF2KeyText = SF2Text
            ' SF2/SF3 are labelled and enabled only while a month editor has focus, because their
            ' handlers only act on that editor type; Leave undoes this.
            Me.uclFunction.SF2Enabled = True
            '案内後退
            Me.uclFunction.SF3KeyText = SF3Text
            Me.uclFunction.SF3Enabled = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(自)にフォーカスが移った時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 出力月(自)フォーカス喪失時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclFromOutputMonth_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclFromOutputMonth.Leave
        Try
            '案内前進
            Me.uclFunction.SF2KeyText = String.Empty
            ' Clearing the text and disabling the keys on Leave keeps SF2/SF3 from appearing
            ' usable on other controls.
            Me.uclFunction.SF2Enabled = False
            '案内後退
            Me.uclFunction.SF3KeyText = String.Empty
            Me.uclFunction.SF3Enabled = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(自)からフォーカスが外れる時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 出力月(自)ガイド選択時の処理
    ''' </summary>
    ''' <param name="SelectData"></param>
    ''' <remarks></remarks>
    Private Sub uclFromOutputMonth_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclFromOutputMonth.GuideSelected
        Try
            ' After a guide selection, focus moves forward to the next tab stop, including nested
            ' controls and wrapping to the first control at the end.
            SelectNextControl(Me.uclFromOutputMonth, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(自)でガイドが選択された時に例外が発生しました。", ex)
        End Try
    End Sub

#End Region

#Region "出力月(至)"

    ''' <summary>
    ''' 出力月(至)フォーカス取得時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclToOutputMonth_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclToOutputMonth.Enter
        Try
            '案内前進
            Me.uclFunction.SF2KeyText = SF2Text
            ' Same SF2/SF3 enabling as the from-month editor, since both editors support page
            ' scrolling.
            Me.uclFunction.SF2Enabled = True
            '案内後退
            Me.uclFunction.SF3KeyText = SF3Text
            Me.uclFunction.SF3Enabled = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(至)にフォーカスが移った時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 出力月(至)フォーカス喪失時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclToOutputMonth_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclToOutputMonth.Leave
        Try
            '案内前進
            Me.uclFunction.SF2KeyText = String.Empty
            ' Same clearing as the from-month Leave handler.
            Me.uclFunction.SF2Enabled = False
            '案内後退
            Me.uclFunction.SF3KeyText = String.Empty
            Me.uclFunction.SF3Enabled = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(至)からフォーカスが外れる時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 出力月(至)キー押下時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclToOutputMonth_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclToOutputMonth.KeyExit
        Try
            ' Leaving the to-month editor with the Down key while it is empty copies the
            ' from-month value, so by default the range covers a single month.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Down Then
                If Me.uclToOutputMonth.Value Is Nothing Then
                    Me.uclToOutputMonth.Value = Me.uclFromOutputMonth.Value
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(至)からキー押下でフォーカスが外れる時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 出力月(至)ガイド選択時の処理
    ''' </summary>
    ''' <param name="SelectData"></param>
    ''' <remarks></remarks>
    Private Sub uclToOutputMonth_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclToOutputMonth.GuideSelected
        Try
            ' Same forward focus move as the from-month guide selection.
            SelectNextControl(Me.uclToOutputMonth, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(至)でガイドが選択された時に例外が発生しました。", ex)
        End Try
    End Sub

#End Region

#Region "ラジオボタン"

    ''' <summary>
    ''' 累積ラジオボタンの制御
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub optOutputHoho_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optExcel.CheckedChanged, optPreview.CheckedChanged, optPrintOut.CheckedChanged, optPdf.CheckedChanged
        Try
            ' Ignored until Load has set isLoad, so changes to the option buttons before then do
            ' not change the accumulation panel.
            If Not Me.isLoad Then Return

            ' The button being unchecked also raises CheckedChanged; only the newly checked
            ' button's event goes on, so each switch is handled once.
            If CType(sender, JalnorexRadioButton).Checked = False Then
                Exit Sub
            End If

            ' Clears any error marks left on the month editors by an earlier IsValidForm failure.
            uclFromOutputMonth.ClearError()
            uclToOutputMonth.ClearError()

            ' Select Case True runs the first case whose option is checked; print, preview and PDF
            ' all allow the accumulation choice.
            Select Case True
                Case Me.optPrintOut.Checked       '印刷する
                    'ラジオボタン押下で累積選択ボタン利用可
                    Me.pnlRuiseki.Enabled = True
                    Exit Sub

                Case Me.optPreview.Checked        'プレビュー
                    'ラジオボタン押下で累積選択ボタン利用可
                    Me.pnlRuiseki.Enabled = True
                    Exit Sub

                Case Me.optPdf.Checked            'PDFファイルに出力する
                    '累積選択ボタン利用可
                    Me.pnlRuiseki.Enabled = True
                    Exit Sub

                ' Excel output forces the cumulative option (optRuiseki1) and disables the panel,
                ' so Excel output is always requested with Ruiseki 1.
                Case Me.optExcel.Checked          'Excelファイルに出力する
                    'ラジオボタン押下で"累積"に設定
                    Me.optRuiseki1.Checked = True
                    '累積選択ボタン利用不可
                    Me.pnlRuiseki.Enabled = False
            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力方法を切り替えた時に例外が発生しました。", ex)
        End Try
    End Sub

#End Region

#End Region

#Region "プライベートメソッド"

    ''' <summary>
    ''' 画面の整合性チェック
    ''' </summary>
    ''' <returns>整合性チェックの結果（Boolean)</returns>
    ''' <remarks></remarks>
    Protected Function IsValidForm() As Boolean
        ' Clears earlier error marks so that only the current failure, if any, is highlighted.
        Me.uclFromOutputMonth.ClearError()
        Me.uclToOutputMonth.ClearError()

        '出力月　(自)－(半角英数字2桁又は全角漢字)　3文字以上　で入力された場合はエラーメッセージを表示してカーソルを元に戻す
        If Me.uclFromOutputMonth.GetTsukisu() = -1 Then
            ' GetTsukisu returns -1 for month input it rejects; the editor is marked, progress is
            ' closed, the range error is shown and focus returns to the editor.
            Me.uclFromOutputMonth.SetError()
            CloseProgress()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_TsukiHanni")
            Me.uclFromOutputMonth.Focus()
            Return False
        End If

        '出力月　(至)－(半角英数字2桁又は全角漢字)　3文字以上　で入力された場合はエラーメッセージを表示してカーソルを元に戻す
        If Me.uclToOutputMonth.GetTsukisu() = -1 Then
            ' The same rejection check as for the from-month, applied to the to-month editor.
            Me.uclToOutputMonth.SetError()
            CloseProgress()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_TsukiHanni")
            Me.uclToOutputMonth.Focus()
            Return False
        End If

        '至月<自月の場合はエラーとする
        If Me.uclToOutputMonth.GetTsukisu() < Me.uclFromOutputMonth.GetTsukisu() Then
            ' A to-month whose GetTsukisu value is less than the from-month's is an error. For
            ' example, from 5 and to 3 fails, while equal values are accepted as a one-month
            ' range.
            Me.uclToOutputMonth.SetError()
            CloseProgress()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_JiOver")
            Me.uclToOutputMonth.Focus()
            Return False
        End If

        ' True only when both months are accepted and in order; the caller then goes on to build
        ' the report data.
        Return True
    End Function

#End Region


End Class
