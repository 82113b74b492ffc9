' A Windows form that collects report settings and produces a department budget report. The
' settings are a term option, an amount-unit option and a From/To department code range. On load,
' the caller-set KiKbn and BumonCode choose the term option and prefill both ends of the range. F9
' checks the range, asks the service gateway to build the report data, and hands that data to the
' report engine only when the result says there is something to print. Focus and key events on the
' two code controls keep the name text boxes in step with the codes. Those events also turn the
' SF2/SF3 paging keys on only while a code control has focus.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data.AppException
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Framework.UI.Utility
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Bm.Data
<ClassVersion("1.0.4")> _
Public Class frmZaiBmYosanOutput

#Region "プロパティ"
    ''' <summary>期区分プロパティ</summary>
    Private Const Yokuki As Integer = 0
    Private Const Toki As Integer = 1
    ''' <summary>
    ''' Set by the caller before the form loads. If it is never set, it stays at the Integer default
    ''' 0, so load checks optOutputKbn1. Values other than 0 or 1 leave the option buttons as
    ''' designed.
    ''' </summary>
    Public Property KiKbn As Integer
        Get
            Return Me.m_KiKbn
        End Get
        Set(ByVal value As Integer)
            Me.m_KiKbn = value
        End Set
    End Property
    Private m_KiKbn As Integer

    ''' <summary>部門コードプロパティ</summary>
    Public Property BumonCode As String
        Get
            Return Me.m_BumonCode
        End Get
        Set(ByVal value As String)
            Me.m_BumonCode = value
        End Set
    End Property
    Private m_BumonCode As String

    ''' <summary>SF2,3活性・非活性設定処理</summary>
    Private Sub SetEnableFanction(ByVal isEnabled As Boolean)
        Dim uclFunction As JalnorexFunctionControl = Me.uclFunction

        uclFunction.SF2Enabled = isEnabled
        uclFunction.SF3Enabled = isEnabled

        If isEnabled Then
            uclFunction.SF2KeyText = "案内前進"
            uclFunction.SF3KeyText = "案内後退"
        Else
            uclFunction.SF2KeyText = String.Empty
            uclFunction.SF3KeyText = String.Empty
        End If
    End Sub

#End Region

#Region "画面処理"
    ''' <summary>
    ''' 案内処理．
    ''' </summary>
    Private Sub frmZaiBmYosanOutput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim reports As String()
        Try

            ' リストシートの表示
            reports = New String() {"BmYosan"}
            Me.GetReportList(reports)

            ' 帳票出力区分
            Select Case Me.KiKbn
                Case FrmZaiBmYosanOutput.Yokuki
                    Me.optOutputKbn1.Checked = True
                Case FrmZaiBmYosanOutput.Toki
                    Me.optOutputKbn0.Checked = True
            End Select
            ' Fill the names from the codes just set, because the Validated handlers do not run
            ' for text assigned during load.
            If Me.BumonCode IsNot Nothing Then
                Me.uclFromBumonCode.Text = Me.BumonCode
                Me.uclToBumonCode.Text = Me.BumonCode
                Me.txtFromBumonName.Text = Me.uclFromBumonCode.GetBumonName
                Me.txtToBumonName.Text = Me.uclToBumonCode.GetBumonName
            End If
            ' The paging keys start disabled; the Enter handlers of the code controls turn them
            ' on.
            SetEnableFanction(False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面読み込み処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


#Region "F9キーを押下（実行ボタンクリック処理）"
    ''' <summary>
    ''' 実行ボタンクリック処理
    ''' </summary>
    Private Sub frmZaiBmYosanOutput_F9KeyDown() Handles Me.F9KeyDown

        ' 入力チェック
        If Not Me.Validate() Then Return

        ' Progress is shown before the range checks, so every early return below must call
        ' CloseProgress itself. The Finally block only covers the code from the Try onward.
        ShowProgress()

        '必須チェック
        If String.Empty.Equals(Me.uclFromBumonCode.Text.Trim) And Not String.Empty.Equals(Me.uclToBumonCode.Text.Trim) Then
            CloseProgress()
            Me.uclFromBumonCode.SetError()
            ' The error mark is cleared and focus moved back only when the message box returns OK.
            If Windows.Forms.DialogResult.OK = UIUtil.ShowMessage(Me.UserContext, "Zai_Err_BumonCode", "", "", "", "", "", "") Then
                Me.uclFromBumonCode.ClearError()
                Me.uclFromBumonCode.Focus()
            End If
            Return
        ElseIf Not String.Empty.Equals(Me.uclFromBumonCode.Text.Trim) And String.Empty.Equals(Me.uclToBumonCode.Text.Trim) Then
            CloseProgress()
            Me.uclToBumonCode.SetError()
            If Windows.Forms.DialogResult.OK = UIUtil.ShowMessage(Me.UserContext, "Zai_Err_BumonCode", "", "", "", "", "", "") Then
                Me.uclToBumonCode.ClearError()
                Me.uclToBumonCode.Focus()
            End If
            Return
        ElseIf Me.uclToBumonCode.Text.CompareTo(Me.uclFromBumonCode.Text) < 0 Then
            CloseProgress()
            Me.uclFromBumonCode.SetError()
            If Windows.Forms.DialogResult.OK = UIUtil.ShowMessage(Me.UserContext, "Zai_Err_JiOver", "", "", "", "", "", "") Then
                Me.uclFromBumonCode.ClearError()
                Me.uclFromBumonCode.Focus()
            End If
            Return
        End If

        Dim outputData As ZaiBmYosanOutputResultData
        Try
            ' Map the selected option back to the same constants used at load.
            Dim outputKbn As Integer = If(Me.optOutputKbn0.Checked, FrmZaiBmYosanOutput.Toki, FrmZaiBmYosanOutput.Yokuki)
            ' Amount unit: 0 when optKingakuTanni0 is checked, otherwise 1.
            Dim kingakuTanni As Integer = If(Me.optKingakuTanni0.Checked, 0, 1)
            outputData = New ServiceGateway.ZaiBmYosanOutputCreateLogicGW().CreateReportData(Me.UserContext, outputKbn, kingakuTanni, Me.uclFromBumonCode.Text, Me.uclToBumonCode.Text)
            ' Progress is closed before any message box so it does not sit over the dialog. The
            ' Finally block calls CloseProgress again on every path out of this Try.
            CloseProgress()
            ' When the gateway reports no data, show the no-data message and stop without
            ' printing. The Finally block still runs.
            If Not outputData.OutputDataFlg Then
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_OutputNoData", "", "", "", "", "", "")
                Return
            End If


            Dim printInfo As New PrintShijiDataInfo
            ' The report data is registered under the edit name "ZaiBmYosanOutputEdit" with no
            ' second argument. Then the base form's automatic report start is called.
            printInfo.Add("ZaiBmYosanOutputEdit", Nothing, outputData)
            ReportStartCallingAuto(printInfo)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("印刷処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Finally
            CloseProgress()
            ' The reference is dropped so the report data is not held by this handler after
            ' printing or after a failure.
            outputData = Nothing
        End Try
    End Sub

#End Region

#Region "F12キーを押下（終了ボタンクリック処理）"
    ''' <summary>
    ''' 終了ボタンクリック処理
    ''' </summary>
    Private Sub frmZaiBmYosanOutput_F12KeyDown() Handles Me.F12KeyDown
        Try
            ' Closes only this form, unlike SF12, which closes every form.
            Me.CloseMe()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "SF2キーを押下"
    ''' <summary>
    ''' SF2押下処理
    ''' </summary>
    Private Sub frmZaiBmYosanOutput_SF2KeyDown() Handles Me.SF2KeyDown
        Try
            ' ボタン使用可能なときのみ
            If Me.uclFunction.SF2Enabled Then
                ' Both code controls are paged forward together, so the page of whichever control
                ' owns an open guide advances.
                Me.uclFromBumonCode.PageScroll(True)
                Me.uclToBumonCode.PageScroll(True)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ポップアップガイドの前進処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "SF3キーを押下"
    ''' <summary>
    ''' SF3押下処理
    ''' </summary>
    Private Sub frmZaiBmYosanOutput_SF3KeyDown() Handles Me.SF3KeyDown
        Try
            ' ボタン使用可能なときのみ
            If Me.uclFunction.SF3Enabled Then
                ' False pages both controls' guides backward, mirroring SF2.
                Me.uclFromBumonCode.PageScroll(False)
                Me.uclToBumonCode.PageScroll(False)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ポップアップガイドの後退処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "SF12キーを押下（システム全終了ボタンクリック処理）"
    ''' <summary>
    ''' システム全終了ボタンクリック処理
    ''' </summary>
    Private Sub frmZaiBmYosanOutput_SF12KeyDown() Handles Me.SF12KeyDown
        Try
            ' Closes every form through the shared FormController instance, not just this one.
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("システム全終了の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#End Region

#Region "UI Event"

#Region "(自)部門コードのガイドが選択された時"
    ''' <summary>
    ''' (自)部門コードのガイドが選択された時．
    ''' </summary>
    ''' <param name="SelectData">選択されたデータ</param>
    Private Sub uclFromBumonCode_GuideSelected(ByVal SelectData As System.Data.DataSet) _
    Handles uclFromBumonCode.GuideSelected
        Try
            ' Once a guide row is picked, focus moves to the next control in tab order. That
            ' triggers this control's Leave and Validated handlers, which refresh the name.
            MyBase.SelectNextControl(Me.uclFromBumonCode, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("(自)部門コードのガイドが選択された時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region "(自)部門コード編集状態の時"
    ''' <summary>
    ''' (自)部門コード編集状態の時．
    ''' </summary>
    ''' <param name="sender">呼び出し元オブジェクト</param>
    Private Sub uclFromBumonCode_Enter(ByVal sender As Object, ByVal e As EventArgs) _
    Handles uclFromBumonCode.Enter
        Try
            ' SF2,3キーの活性化
            SetEnableFanction(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("(自)部門コード編集状態の時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region "(自)部門コードのフォーカスが外れた時"
    ''' <summary>
    ''' (自)部門コードのフォーカスが外れた時．
    ''' </summary>
    ''' <param name="sender">呼び出し元オブジェクト</param>
    Private Sub uclFromBumonCode_Leave(ByVal sender As Object, ByVal e As EventArgs) _
    Handles uclFromBumonCode.Leave

        Try
            ' SF2,3キーの非活性化
            SetEnableFanction(False)

            ' Validated fills the name only for a non-blank code. This clears it for a blank code,
            ' so together the name follows the code.
            If String.Empty.Equals(Me.uclFromBumonCode.Text.Trim) Then
                Me.txtFromBumonName.Text = String.Empty
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("(自)部門コードのフォーカスが外れた時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region "(自)部門コードからキーボードを使ったフォーカス移動が発生した時"
    ''' <summary>
    ''' (自)部門コードからキーボードを使ったフォーカス移動が発生した時に発生する．
    ''' </summary>
    ''' <param name="sender">呼び出し元オブジェクト</param>
    Private Sub uclFromBumonCode_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclFromBumonCode.KeyExit
        Try
            ' Tabbing out of a blank From code clears the whole range, both codes and both names.
            ' Focus then jumps to the report list sheet, skipping the To field.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Tab AndAlso String.Empty.Equals(Me.uclFromBumonCode.Text.Trim) Then
                Me.uclFromBumonCode.Text = String.Empty
                Me.txtFromBumonName.Text = String.Empty
                Me.uclToBumonCode.Text = String.Empty
                Me.txtToBumonName.Text = String.Empty
                Me.ReportListSheet.Focus()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("(自)部門コードからキーボードを使ったフォーカス移動が発生した時の処理エラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region "(自)部門コードの値が変更された時"
    ''' <summary>
    ''' (自)部門コードの値が変更された時の処理．
    ''' </summary>
    ''' <param name="sender">呼び出し元オブジェクト</param>
    Private Sub uclFromBumonCode_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles uclFromBumonCode.Validated
        Try
            ' The name is looked up by the code control itself from its current text.
            If Not String.Empty.Equals(Me.uclFromBumonCode.Text.Trim) Then
                Me.txtFromBumonName.Text = Me.uclFromBumonCode.GetBumonName
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("(自)部門コードの値が変更された時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region "(至)部門コードのガイドが選択された時"
    ''' <summary>
    ''' (至)部門コードのガイドが選択された時．
    ''' </summary>
    ''' <param name="SelectData">選択されたデータ</param>
    Private Sub uclToBumonCode_GuideSelected(ByVal SelectData As System.Data.DataSet) _
    Handles uclToBumonCode.GuideSelected
        Try
            ' Same focus advance as for the From guide, so the To name is refreshed by the Leave
            ' and Validated handlers.
            MyBase.SelectNextControl(Me.uclToBumonCode, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("(至)部門コードのガイドが選択された時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region "(至)部門コード編集状態の時"
    ''' <summary>
    ''' (至)部門コード編集状態の時．
    ''' </summary>
    ''' <param name="sender">呼び出し元オブジェクト</param>
    Private Sub uclToBumonCode_Enter(ByVal sender As Object, ByVal e As EventArgs) _
    Handles uclToBumonCode.Enter
        Try
            ' SF2,3キーの活性化
            SetEnableFanction(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("(至)部門コード編集状態の時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region "(至)部門コードのフォーカスが外れた時"
    ''' <summary>
    ''' (至)部門コードのフォーカスが外れた時．
    ''' </summary>
    ''' <param name="sender">呼び出し元オブジェクト</param>
    Private Sub uclToBumonCode_Leave(ByVal sender As Object, ByVal e As EventArgs) _
    Handles uclToBumonCode.Leave

        Try
            ' SF2,3キーの非活性化
            SetEnableFanction(False)

            ' Keeps the To name blank when the To code is blank, as the From Leave handler does
            ' for its field.
            If String.Empty.Equals(Me.uclToBumonCode.Text.Trim) Then
                Me.txtToBumonName.Text = String.Empty
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("(至)部門コードのフォーカスが外れた時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region "(至)部門コードからキーボードを使ったフォーカス移動が発生した時"
    ''' <summary>
    ''' (至)部門コードからキーボードを使ったフォーカス移動が発生した時に発生する．
    ''' </summary>
    ''' <param name="sender">呼び出し元オブジェクト</param>
    Private Sub uclToBumonCode_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclToBumonCode.KeyExit
        Try
            ' Tabbing out of a blank To code copies the From code into it. Example: From "100"
            ' becomes the single-department range 100 to 100, which then passes the F9 checks.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Tab AndAlso String.Empty.Equals(Me.uclToBumonCode.Text.Trim) Then
                Me.uclToBumonCode.Text = Me.uclFromBumonCode.Text
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("(至)部門コードからキーボードを使ったフォーカス移動が発生した時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region "(至)部門コードの値が変更された時"
    ''' <summary>
    ''' (至)部門コードの値が変更された時の処理．
    ''' </summary>
    ''' <param name="sender">呼び出し元オブジェクト</param>
    Private Sub uclToBumonCode_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles uclToBumonCode.Validated
        Try
            ' Looks up the To name only when a code is present. A blank code is handled by the
            ' Leave handler instead.
            If Not String.Empty.Equals(Me.uclToBumonCode.Text.Trim) Then
                Me.txtToBumonName.Text = Me.uclToBumonCode.GetBumonName
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("(至)部門コードの値が変更された時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#End Region

End Class
