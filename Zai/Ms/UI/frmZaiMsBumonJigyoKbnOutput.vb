' Collects a department code range on a print-instruction form, checks it, and asks a logic
' gateway for report data that is then handed to the base form's report start. Each of the two
' code editors fills its name box after an edit or a guide pick, and it turns on the SF2/SF3 guide
' paging keys only while it has focus. Pressing Enter on an empty start code clears the whole
' range, while pressing Enter on an empty end code copies the start code into it. F9 first forces
' validation of the active control, then runs IsValidInputData, and only then requests data and
' starts output. F12 closes this form, and SF12 calls AllClose on the shared FormController.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Framework.Library.Control

'******************************************************************************
' フォーム名　　RJMSS0303C - 部門別事業区分一覧表出力
'******************************************************************************
<ClassVersionAttribute("1.7.0")>
Partial Public Class frmZaiMsBumonJigyoKbnOutput
    Inherits Fw.Report.frmZaiFwPrintShijiBase

    '''----------------------------------------------------------------------
    ''' <summary>
    '''     コンストラクタ
    ''' </summary>
    '''----------------------------------------------------------------------
    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub

#Region "Load"
    '''----------------------------------------------------------------------
    ''' <summary>
    '''     画面読込時処理
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント変数</param>
    ''' <remarks>
    ''' </remarks>
    '''----------------------------------------------------------------------
    Private Sub frmZaiMsBumonJigyoKbnOutput_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try
            ' 処理なし

        Catch ex As Exception
            ' The try block holds no work, but any exception raised during load is reported and
            ' then CloseMe is called, so the form is not left open after a failed load.
            UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex,
                                    MessageBoxButtons.OK, MessageBoxIcon.Error)
            CloseMe()
        End Try
    End Sub
#End Region

#Region "コントロールイベント"
#Region "コントロールイベント：部門コード（自）"

    '''----------------------------------------------------------------------
    ''' <summary>
    '''     部門コード（自）フォーカス取得処理
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント変数</param>
    ''' <remarks>
    ''' </remarks>
    '''----------------------------------------------------------------------
    Private Sub uclFromBumonCode_Enter(sender As Object, e As EventArgs) Handles uclFromBumonCode.Enter
        ' Focus on the start code turns on the SF2/SF3 guide paging keys with their labels, and
        ' the matching Leave handler turns them off again, so those keys are live only while a
        ' code editor has focus.
        Try
            ' ファンクション設定
            EnabledFunction_Guide()

        Catch ex As Exception
            ' Each handler catches its own exceptions and reports them with a message naming the
            ' field and event, so a failure does not propagate out of the event handler.
            UIUtil.ShowErrorMessage("部門コード（自）にフォーカスする時に例外が発生しました。", ex,
                                    MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    '''----------------------------------------------------------------------
    ''' <summary>
    '''     部門コード（自）コントロール編集結果確定処理
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント変数</param>
    ''' <remarks>
    ''' </remarks>
    '''----------------------------------------------------------------------
    Private Sub uclFromBumonCode_Validated(sender As Object, e As EventArgs) Handles uclFromBumonCode.Validated
        ' Runs after the control passes validation, including when F9 calls Me.Validate. The
        ' Modified flag limits the name lookup to real edits, and resetting it afterwards means
        ' that leaving the field again without changes skips the lookup.
        Try
            ' 編集なしの場合は処理を抜ける
            If uclFromBumonCode.Modified = False Then
                Exit Sub
            End If

            ' 部門名を取得して設定する
            txtFromBumonName.Text = uclFromBumonCode.GetBumonName

            ' 編集フラグをクリア
            uclFromBumonCode.Modified = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード（自）が確定した後に例外が発生しました。", ex,
                                    MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    '''----------------------------------------------------------------------
    ''' <summary>
    '''     部門コード（自）キー押下時イベント処理
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント変数</param>
    ''' <remarks>
    ''' </remarks>
    '''----------------------------------------------------------------------
    Private Sub uclFromBumonCode_KeyExit(sender As Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclFromBumonCode.KeyExit
        Try
            ' Only the Enter exit key is acted on here; other exit keys leave both codes and names
            ' as they are.
            If CType(e.Key, GrapeCity.Win.Input.ExitKeys) = GrapeCity.Win.Input.ExitKeys.Enter Then
                ' 値が未入力の場合、空白表示
                If uclFromBumonCode.Text.Equals(String.Empty) Then
                    ' An empty start code is treated as giving up the range, so both codes are set
                    ' to DBNull, both name boxes are blanked, and any error marks left by
                    ' IsValidInputData on either editor are removed.
                    uclFromBumonCode.DBValue = DBNull.Value
                    txtFromBumonName.Text = String.Empty
                    uclToBumonCode.DBValue = DBNull.Value
                    txtToBumonName.Text = String.Empty
                    uclFromBumonCode.ClearError()
                    uclToBumonCode.ClearError()
                    ' Focus moves to the control after the end code in tab order, so the cleared
                    ' end code is skipped rather than entered.
                    Me.SelectNextControl(uclToBumonCode, True, True, True, True)
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード（自）からキー押下でフォーカスが外れる時に例外が発生しました。", ex,
                                    MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    '''----------------------------------------------------------------------
    ''' <summary>
    '''     部門コード（自）フォーカス消失処理
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント変数</param>
    ''' <remarks>
    ''' </remarks>
    '''----------------------------------------------------------------------
    Private Sub uclFromBumonCode_Leave(sender As Object, e As EventArgs) Handles uclFromBumonCode.Leave
        Try
            ' ファンクションキー設定
            DisabledFunction_Guide()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード（自）からフォーカスが外れる時に例外が発生しました。", ex,
                                    MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    '''----------------------------------------------------------------------
    ''' <summary>
    '''     部門コード（自）ポップアップガイド選択時イベント処理
    ''' </summary>
    ''' <param name="SelectData">選択データ</param>
    ''' <remarks>
    ''' </remarks>
    '''----------------------------------------------------------------------
    Private Sub uclFromBumonCode_GuideSelected(ByVal SelectData As DataSet) Handles uclFromBumonCode.GuideSelected
        ' A pick from the popup guide fills the start name box at once, then moves focus to the
        ' next control in tab order as if the entry had been confirmed.
        Try
            ' 部門コード（自）に紐づく部門名を表示
            txtFromBumonName.Text = uclFromBumonCode.GetBumonName()

            ' フォーカスを設定
            Me.SelectNextControl(uclFromBumonCode, True, True, True, True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード（自）でポップアップガイドを選択した時に例外が発生しました。", ex,
                                    MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region

#Region "コントロールイベント：部門コード（至）"

    '''----------------------------------------------------------------------
    ''' <summary>
    '''     部門コード（至）フォーカス取得処理
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント変数</param>
    ''' <remarks>
    ''' </remarks>
    '''----------------------------------------------------------------------
    Private Sub uclToBumonCode_Enter(sender As Object, e As EventArgs) Handles uclToBumonCode.Enter
        ' Same as the start code: focus here enables the SF2/SF3 guide keys until the Leave
        ' handler disables them.
        Try
            ' ファンクション設定
            EnabledFunction_Guide()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード（至）にフォーカスする時に例外が発生しました。", ex,
                                    MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    '''----------------------------------------------------------------------
    ''' <summary>
    '''     部門コード（至）コントロール編集結果確定処理
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント変数</param>
    ''' <remarks>
    ''' </remarks>
    '''----------------------------------------------------------------------
    Private Sub uclToBumonCode_Validated(sender As Object, e As EventArgs) Handles uclToBumonCode.Validated
        ' The same edit-only name lookup as the start code, applied to the end code and its name
        ' box.
        Try
            ' 編集なしの場合は処理を抜ける
            If uclToBumonCode.Modified = False Then
                Exit Sub
            End If

            ' 部門名を取得して設定する
            txtToBumonName.Text = uclToBumonCode.GetBumonName

            ' 編集フラグをクリア
            uclToBumonCode.Modified = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード（至）が確定した後に例外が発生しました。", ex,
                                    MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    '''----------------------------------------------------------------------
    ''' <summary>
    '''     部門コード（至）キー押下時イベント処理
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント変数</param>
    ''' <remarks>
    ''' </remarks>
    '''----------------------------------------------------------------------
    Private Sub uclToBumonCode_KeyExit(sender As Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclToBumonCode.KeyExit
        Try
            ' Only the Enter exit key is handled, and only when the end code is empty; a typed end
            ' code is kept as it is.
            If CType(e.Key, GrapeCity.Win.Input.ExitKeys) = GrapeCity.Win.Input.ExitKeys.Enter Then
                ' 値が未入力＝指定なしの場合、「部門コード（自）」と同じ値を代入
                If uclToBumonCode.Text.Equals(String.Empty) Then
                    ' The start code's value and name are copied into the end code, so entering
                    ' only a start code and pressing Enter here yields a one-department range, for
                    ' example 100 to 100.
                    uclToBumonCode.DBValue = uclFromBumonCode.DBValue
                    txtToBumonName.Text = txtFromBumonName.Text
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード（至）からキー押下でフォーカスが外れる時に例外が発生しました。", ex,
                                    MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    '''----------------------------------------------------------------------
    ''' <summary>
    '''     部門コード（至）フォーカス消失処理
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント変数</param>
    ''' <remarks>
    ''' </remarks>
    '''----------------------------------------------------------------------
    Private Sub uclToBumonCode_Leave(sender As Object, e As EventArgs) Handles uclToBumonCode.Leave
        Try
            ' ファンクションキー設定
            DisabledFunction_Guide()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード（至）からフォーカスが外れる時に例外が発生しました。", ex,
                                    MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    '''----------------------------------------------------------------------
    ''' <summary>
    '''     部門コード（至）ポップアップガイド選択時イベント処理
    ''' </summary>
    ''' <param name="SelectData">選択データ</param>
    ''' <remarks>
    ''' </remarks>
    '''----------------------------------------------------------------------
    Private Sub uclToBumonCode_GuideSelected(ByVal SelectData As DataSet) Handles uclToBumonCode.GuideSelected
        ' Same as the start code's guide pick: the end name box is filled and focus moves to the
        ' next control after the end code.
        Try
            ' 部門コード（至）に紐づく部門名を表示
            txtToBumonName.Text = uclToBumonCode.GetBumonName()

            ' フォーカスを設定
            Me.SelectNextControl(uclToBumonCode, True, True, True, True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード（至）でポップアップガイドを選択した時に例外が発生しました。", ex,
                                    MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region
#End Region

#Region "ファンクションキーイベント"

#Region "F9：出力開始"
    '''----------------------------------------------------------------------
    ''' <summary>
    '''     F9キー押下時の処理
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    '''----------------------------------------------------------------------
    Private Sub uclFunction_F9KeyDown() Handles uclFunction.F9KeyDown
        ' Each step can stop the run before any data is requested: a disabled F9, a failed
        ' Me.Validate, or a failed IsValidInputData. Me.Validate runs the active editor's
        ' validation first, so its Validated handler refreshes the name and the checks below see
        ' the committed text.
        Try
            ' BaseForm処理
            ' 活性判定
            If uclFunction.F9Enabled = False Then
                Exit Sub
            End If

            ' アクティブコントロールをOnLeaveイベントで入力チェックさせる
            If Me.Validate = False Then Exit Sub

            ' 前処理
            If IsValidInputData() = False Then
                Exit Sub
            End If

            ' The gateway, the print info and the result are created for each press, and nothing
            ' from one run is kept for the next.
            Dim LogicGw As New ZaiMsBumonJigyoKbnOutputCreateLogicGW
            Dim PrintInfoDs As New PrintShijiDataInfo
            Dim MsBumonJigyoKbnOutputData As ZaiMsBumonJigyoKbnOutputResultData
            Dim FromBumonCode As String
            Dim ToBumonCode As String

            ' 印刷データテーブル取得
            ' 開始部門コード
            If uclFromBumonCode.Text.Trim().Equals(String.Empty) = False Then
                ' A code that is blank after trimming is sent as an empty string; any other text
                ' is sent as typed, without trimming.
                FromBumonCode = uclFromBumonCode.Text
            Else
                FromBumonCode = String.Empty
            End If

            ' 終了部門コード
            If uclToBumonCode.Text.Trim().Equals(String.Empty) = False Then
                ToBumonCode = uclToBumonCode.Text
            Else
                ToBumonCode = String.Empty
            End If

            ' 帳票データ取得
            MsBumonJigyoKbnOutputData = LogicGw.CreateReportData(Me.UserContext, FromBumonCode, ToBumonCode)

            ' データなしの場合はその旨を表示して処理終了
            If MsBumonJigyoKbnOutputData.OutputDataFlg = False Then

                ' CreateReportData receives the user context and both codes; when its
                ' OutputDataFlg is False, the no-data message is shown and nothing is added to the
                ' print info.
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_OutputNoData")
            Else
                ' The result is registered under the name ZaiMsBumonJigyoKbnOutputEdit with
                ' Nothing as the second argument, and ReportStartCallingAuto from the base
                ' print-instruction form then starts output from that print info.
                PrintInfoDs.Add("ZaiMsBumonJigyoKbnOutputEdit",
                                Nothing, MsBumonJigyoKbnOutputData)
                ReportStartCallingAuto(PrintInfoDs)
            End If
            ' The local reference to the result is dropped after it has either triggered the
            ' no-data message or been handed to the print info.
            MsBumonJigyoKbnOutputData = Nothing

        Catch ex As Exception
            ' Exceptions from the gateway call or the report start are reported here instead of
            ' leaving the key handler.
            UIUtil.ShowErrorMessage("F9:出力開始実行時に例外が発生しました。", ex,
                                    MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
#End Region

#Region "F12：終了"
    '''----------------------------------------------------------------------
    ''' <summary>
    '''     F12キー押下時の処理
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    '''----------------------------------------------------------------------
    Private Sub uclFunction_F12KeyDown() Handles uclFunction.F12KeyDown
        Try
            ' BaseForm処理
            ' 活性判定
            If uclFunction.F12Enabled = False Then
                ' F12 closes only this form, and only while the F12 key is enabled.
                Exit Sub
            End If

            ' 画面を閉じる
            Me.Close()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12:終了実行時に例外が発生しました。", ex,
                                    MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
#End Region

#Region "SF2：案内前進"
    '''----------------------------------------------------------------------
    ''' <summary>
    '''     SF2キー押下時の処理
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    '''----------------------------------------------------------------------
    Private Sub uclFunction_SF2KeyDown() Handles uclFunction.SF2KeyDown
        Try
            '案内前進 活性判定
            If uclFunction.SF2Enabled = False Then
                ' SF2 does nothing unless a code editor's Enter handler has enabled it, and it
                ' acts only when the active control is a department code editor.
                Exit Sub
            End If

            '部門コードの場合
            If TypeOf Me.ActiveControl Is Fw.UI.ZaiFwBumonIDTextEditor Then
                Dim NinniCom As Fw.UI.ZaiFwBumonIDTextEditor = DirectCast(Me.ActiveControl, Fw.UI.ZaiFwBumonIDTextEditor)
                ' PageScroll(True) pages the active editor's guide forward.
                Call NinniCom.PageScroll(True)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF2:案内前進実行時に例外が発生しました。", ex,
                                    MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
#End Region

#Region "SF3：案内後退"
    '''----------------------------------------------------------------------
    ''' <summary>
    '''     SF3キー押下時の処理
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    '''----------------------------------------------------------------------
    Private Sub uclBaseFunction_SF3KeyDown() Handles uclFunction.SF3KeyDown
        Try
            '案内後退 活性判定
            If uclFunction.SF3Enabled = False Then
                ' Same conditions as SF2: the key must be enabled and a department code editor
                ' must be active.
                Exit Sub
            End If

            '部門コードの場合
            If TypeOf Me.ActiveControl Is Fw.UI.ZaiFwBumonIDTextEditor Then
                Dim NinniCom As Fw.UI.ZaiFwBumonIDTextEditor = DirectCast(Me.ActiveControl, Fw.UI.ZaiFwBumonIDTextEditor)
                ' PageScroll(False) pages the active editor's guide backward.
                Call NinniCom.PageScroll(False)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF3:案内後退実行時に例外が発生しました。", ex,
                                    MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
#End Region

#Region "SF12：全終了"
    '''----------------------------------------------------------------------
    ''' <summary>
    '''     SF12キー押下時の処理
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    '''----------------------------------------------------------------------
    Private Sub uclBaseFunction_SF12KeyDown() Handles uclFunction.SF12KeyDown
        Try
            '全終了 活性判定
            If uclFunction.SF12Enabled = False Then
                Exit Sub
            End If

            ' Instead of closing only this form, SF12 calls AllClose on the shared FormController
            ' instance.
            FormController.Instance.AllClose()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12:全終了実行時に例外が発生しました。", ex,
                                    MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
#End Region
#End Region

#Region "Private Methods"

    '''----------------------------------------------------------------------
    ''' <summary>
    '''     案内のファンクションキー設定
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    '''----------------------------------------------------------------------
    Private Sub EnabledFunction_Guide()
        ' The Nothing check turns this into a no-op when uclFunction is not set, so the Enter
        ' handlers can call it without checking themselves.
        If Not IsNothing(uclFunction) Then
            ' Label and enabled flag are set together; the SF2/SF3 handlers read the enabled flags
            ' before doing anything.
            uclFunction.SF2KeyText = "案内前進"
            uclFunction.SF2Enabled = True
            uclFunction.SF3KeyText = "案内後退"
            uclFunction.SF3Enabled = True
        End If
    End Sub
    '''----------------------------------------------------------------------
    ''' <summary>
    '''     案内のファンクションキー設定
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    '''----------------------------------------------------------------------
    Private Sub DisabledFunction_Guide()
        If Not IsNothing(uclFunction) Then
            ' Blank labels and cleared flags hide the guide keys once a code editor loses focus,
            ' so later SF2/SF3 presses exit at their enabled checks.
            uclFunction.SF2KeyText = String.Empty
            uclFunction.SF2Enabled = False
            uclFunction.SF3KeyText = String.Empty
            uclFunction.SF3Enabled = False
        End If
    End Sub

    '''----------------------------------------------------------------------
    ''' <summary>
    '''     入力チェック処理です。
    ''' </summary>
    ''' <returns> 実行結果(True:有効, False:無効) </returns>
    ''' <remarks>
    '''     入力チェックを行い、有効か判定します。
    ''' </remarks>
    '''----------------------------------------------------------------------
    Private Function IsValidInputData() As Boolean

        ' 【部門コード（自）】必須チェック
        If uclFromBumonCode.Text.Equals(String.Empty) AndAlso
            Not uclToBumonCode.Text.Equals(String.Empty) Then
            ' The start code is required only when an end code has been given. When both are
            ' empty, this check and the end check below both pass.
            uclFromBumonCode.SetError()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_BumonCode")
            uclFromBumonCode.Focus()
            Return False
        Else
            ' The start error mark is cleared even if the end check below then fails, so only the
            ' editor that failed stays marked.
            uclFromBumonCode.ClearError()
        End If

        ' 【部門コード（至）】必須チェック
        If Not uclFromBumonCode.Text.Equals(String.Empty) AndAlso
            uclToBumonCode.Text.Equals(String.Empty) Then
            ' The end code is required when a start code has been given, and it reports the same
            ' message key as a missing start code.
            uclToBumonCode.SetError()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_BumonCode")
            uclToBumonCode.Focus()
            Return False
        ElseIf String.Compare(uclToBumonCode.Text, uclFromBumonCode.Text) < 0 Then
            ' Codes are compared as strings, not as numbers. A start of 200 with an end of 150
            ' gives Compare below 0 and fails with Zai_Err_JiOver. A start of 9 with an end of 10
            ' also fails, because "10" sorts before "9". Equal codes give 0 and pass.
            uclToBumonCode.SetError()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_JiOver")
            uclToBumonCode.Focus()
            Return False
        Else
            uclToBumonCode.ClearError()
        End If

        ' Reaching here means both codes are empty, or both are filled and the end code does not
        ' sort before the start code.
        Return True
    End Function

#End Region

End Class
