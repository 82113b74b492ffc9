' Lets the user choose a project code range, a month and an amount unit, then builds report data
' through a service gateway and passes it to the report engine for output. A caller may set
' ProjectCode and KeikaMonth before the form loads, and Load copies them into the range fields and
' the month control. F9 calls Validate, then IsValidInputData, shows a progress screen, collects
' the parameters and calls CreateReportData. It then shows a no-data message or queues the print
' data. The two code fields share focus handlers that switch SF2/SF3 on and off, and their KeyExit
' and Validated handlers keep the name boxes in step with the codes.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Pj.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 【プロジェクト残高一覧表出力】画面クラス
''' </summary>
<Global.Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("1.7.0")>
Public Class frmZaiPjZandakaOutput

#Region " メンバー定数定義 "

#End Region

#Region " メンバー変数定義 "

    ''' <summary>プロジェクトコード</summary>
    Private m_ProjectCode As String = Nothing

    ''' <summary>経過月</summary>
    Private m_KeikaMonth As Integer = -1

#End Region

#Region " コンストラクタ "

    ''' <summary>
    ''' デフォルトコンストラクタ
    ''' </summary>
    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

#End Region


#Region " プロパティ定義 "

    ''' <summary>
    ''' プロジェクトコード
    ''' </summary>
    ''' <remarks>主に他画面からの画面起動時に指定されます。</remarks>
    Public Property ProjectCode() As String
        Get
            Return m_ProjectCode
        End Get
        Set(ByVal value As String)
            ' Nothing means no code was passed in, and Load only fills the range fields when the
            ' value is not Nothing.
            m_ProjectCode = value
        End Set
    End Property

    ''' <summary>
    ''' 経過月
    ''' </summary>
    ''' <remarks>主に他画面からの画面起動時に指定されます。</remarks>
    Public Property KeikaMonth() As Integer
        Get
            Return m_KeikaMonth
        End Get
        Set(ByVal value As Integer)
            ' -1 is the unset value, so Load copies a month into the month control only when the
            ' caller supplied something else.
            m_KeikaMonth = value
        End Set
    End Property

#End Region

#Region " フォームイベント "

#Region " フォームロード "

    ''' <summary>
    ''' フォームの Load イベント
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベント引数</param>
    Private Sub frmZaiPjZandakaOutput_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' A supplied code, even an empty string, goes into both From and To, so the range
            ' covers that one project.
            If Nothing IsNot Me.ProjectCode Then
                Me.uclFromProjectCode.Text = Me.ProjectCode
                Me.uclToProjectCode.Text = Me.ProjectCode

                ' Names are looked up after Text is set, so GetBumonName reads the code just
                ' assigned.
                Me.txtFromProjectName.Text = Me.uclFromProjectCode.GetBumonName()
                Me.txtToProjectName.Text = Me.uclToProjectCode.GetBumonName()
            End If

            If -1 <> Me.KeikaMonth Then
                Me.uclMonthShitei.Value = Me.KeikaMonth
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面ロード時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            ' Any failure during load ends with the form closing after the message is shown.
            Me.CloseMe()
        End Try
    End Sub

#End Region

#Region " F9キー押下 "

    ''' <summary>
    ''' F9キーダウン時イベント
    ''' </summary>
    Private Sub frmZaiPjZandakaOutput_F9KeyDown() Handles MyBase.F9KeyDown
        ' Declared outside the Try so the Finally block can release the reference.
        Dim outData As ZaiPjZandakaTangetsuOutputResultData = Nothing
        ' Assigning Nothing to an Integer gives 0, so the unit stays 0 if neither option button is
        ' checked.
        Dim kingakuTanni As Integer = Nothing

        ' Validate runs validation on the focused control first, so its Validated handler
        ' refreshes the project name before the range checks read the fields.
        Try
            ' 入力項目の検証
            If Not Me.Validate() Then
                Exit Sub
            End If

            ' エラーチェック
            If False = Me.IsValidInputData() Then
                ' IsValidInputData has already shown its message and moved focus to the bad field,
                ' so nothing is left to do here.
                Exit Sub
            End If

            '処理中画面表示
            Me.ShowProgress()

            ' 金額単位
            If Me.optKingakuTanni0.Checked Then
                ' The two option buttons map to unit codes 0 and 1, which are passed unchanged to
                ' CreateReportData.
                kingakuTanni = 0
            ElseIf Me.optKingakuTanni1.Checked Then
                kingakuTanni = 1
            End If

            ' 月指定を取得
            Dim tsukishitei As Integer = Me.uclMonthShitei.GetTsukisu()
            ' When GetTsukisu gives -1 but the control's Value is 0, the month count sent is 0
            ' rather than -1; for example, Value 0 gives tsukishitei 0.
            If tsukishitei = -1 AndAlso CInt(Me.uclMonthShitei.Value) = 0 Then
                tsukishitei = 0
            End If

            ' データ取得処理
            outData = New ServiceGateway.ZaiPjZandakaTangetsuOutputCreateLogic().CreateReportData(Me.UserContext, tsukishitei, kingakuTanni, Me.uclFromProjectCode.Text, Me.uclToProjectCode.Text)

            ' 処理中画面を閉じる
            Me.CloseProgress()

            ' 出力時メッセージを表示 
            If Not outData.OutputDataFlg Then
                ' OutputDataFlg False means the logic found nothing to print, so the message is
                ' shown and no report is started; Finally still runs.
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_OutputNoData", "", "", "", "", "", "")
                Exit Sub
            End If

            ' The print request carries the edit name and outData as its payload and is handed to
            ' ReportStartCallingAuto.
            Dim printData As New PrintShijiDataInfo()
            printData.Add("ZaiPjZandakaTangetsuOutputEdit", Nothing, outData)

            Me.ReportStartCallingAuto(printData)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F9押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Finally
            ' The Finally block runs on every exit path, including the early exits and exceptions,
            ' so the progress screen cannot stay open after a failure.
            Me.CloseProgress()
            If outData IsNot Nothing Then
                outData = Nothing
            End If
        End Try

    End Sub

#End Region

#Region " F12キー押下 "

    ''' <summary>
    ''' F12キーダウン時イベント
    ''' </summary>
    Private Sub frmZaiPjZandakaOutput_F12KeyDown() Handles MyBase.F12KeyDown
        Try

            ' F12 closes only this form, while SF12 calls AllClose on FormController.Instance.
            Me.CloseMe()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region " SF2キー押下 "

    ''' <summary>
    ''' SF2キーダウン時イベント
    ''' </summary>
    Private Sub frmZaiPjZandakaOutput_SF2KeyDown() Handles MyBase.SF2KeyDown
        Try

            ' SF2 passes True and SF3 passes False to PageScroll on whichever code field has
            ' focus; if neither has focus, the key does nothing.
            If Me.uclFromProjectCode Is Me.ActiveControl Then
                Me.uclFromProjectCode.PageScroll(True)
            ElseIf Me.uclToProjectCode Is Me.ActiveControl Then
                Me.uclToProjectCode.PageScroll(True)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF2押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region


#Region " SF3キー押下 "

    ''' <summary>
    ''' SF3キーダウン時イベント
    ''' </summary>
    Private Sub frmZaiPjZandakaOutput_SF3KeyDown() Handles MyBase.SF3KeyDown
        Try

            If Me.uclFromProjectCode Is Me.ActiveControl Then
                Me.uclFromProjectCode.PageScroll(False)
            ElseIf Me.uclToProjectCode Is Me.ActiveControl Then
                Me.uclToProjectCode.PageScroll(False)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF3押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region " SF12キー押下 "

    ''' <summary>
    ''' SF12キーダウン時イベント
    ''' </summary>
    Private Sub frmZaiPjZandakaOutput_SF12KeyDown() Handles MyBase.SF12KeyDown
        Try

            ' Closes every form managed by FormController, not just this screen.
            FormController.Instance.AllClose()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region


#End Region


#Region " メンバイベント "

#Region " イベント[Enter] "

    ''' <summary>
    ''' プロジェクトコード欄にフォーカスが移った場合、SF2キー・SF3キーを使用可能にします。
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベント引数</param>
    Private Sub uclProjectCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclFromProjectCode.Enter, uclToProjectCode.Enter
        ' Both code fields share this handler, so focus on either one turns the guide keys on.
        Try
            ' プロジェクトコードにフォーカスが移ったため、SF2・SF3キーを使用可能に設定
            Me.SetEnableFanction(True)

        Catch ex As Exception
            ' 例外が発生した場合、エラーメッセージを表示
            UIUtil.ShowErrorMessage("プロジェクトコード欄にフォーカスが移動した時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region " イベント[Leave] "

    ''' <summary>
    ''' プロジェクトコード欄からフォーカスが離れる場合、SF2キー・SF3キーを使用不可に設定する
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベント引数</param>
    Private Sub uclProjectCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclFromProjectCode.Leave, uclToProjectCode.Leave
        ' Leaving either code field turns the guide keys off and clears their labels through
        ' SetEnableFanction.
        Try
            ' プロジェクトコードからフォーカスが離れたため、SF2・SF3キーを使用不可に設定
            Me.SetEnableFanction(False)

        Catch ex As Exception
            ' 例外が発生した場合、エラーメッセージを表示
            UIUtil.ShowErrorMessage("プロジェクトコード欄からフォーカスが離れる時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region


#Region " イベント[KeyExit] "

    ''' <summary>
    ''' プロジェクトコード(自)によるフォーカス移動時イベント
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベント引数</param>
    Private Sub uclFromProjectCode_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclFromProjectCode.KeyExit
        Try

            ' コード(自)が空の場合、コード(至)をクリアして次へ移動
            If e.Key = GrapeCity.Win.Input.ExitKeys.Down AndAlso "" = Me.uclFromProjectCode.Text.Trim Then
                ' Pressing Down on an empty From clears To and its name. Focus then jumps to the
                ' control after txtToProjectName, skipping the To code field, so both ends are
                ' left empty.
                Me.uclToProjectCode.Text = ""
                Me.txtToProjectName.Text = ""
                ' 自フォームよりコンテナコントロールの次の入力可能コントロールの取得
                Me.SelectNextControl(Me.txtToProjectName, True, True, True, True)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("プロジェクトコード(自)からフォーカスが外れるときの処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' プロジェクトコード(至)によるフォーカス移動時イベント
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベント引数</param>
    Private Sub uclToProjectCode_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclToProjectCode.KeyExit
        Try
            ' コード(至)が空の場合、コード(自)をコピー
            If e.Key = GrapeCity.Win.Input.ExitKeys.Down AndAlso "" = Me.uclToProjectCode.Text.Trim Then
                ' Pressing Down on an empty To copies the From code and name across. For example,
                ' From "P001" gives To "P001", a range of one project.
                Me.uclToProjectCode.Text = Me.uclFromProjectCode.Text
                Me.txtToProjectName.Text = Me.txtFromProjectName.Text
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("プロジェクトコード(至)からフォーカスが外れるときの処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region " イベント[Validated] "

    ''' <summary>
    ''' プロジェクトコード(自)の検証後、部門名を再表示する
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベント引数</param>
    Private Sub uclFromProjectCode_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclFromProjectCode.Validated
        Try
            ' The Modified flag limits the name lookup to codes that changed. Resetting it stops
            ' the next Validated from repeating the lookup.
            If Me.uclFromProjectCode.Modified Then
                Me.txtFromProjectName.Text = Me.uclFromProjectCode.GetBumonName()
                Me.uclFromProjectCode.Modified = False
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("プロジェクトコード(自)検証後の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' プロジェクトコード(至)の検証後、部門名を再表示する
    ''' </summary>
    ''' <param name="sender">イベントの発生元</param>
    ''' <param name="e">イベント引数</param>
    Private Sub uclToProjectCode_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclToProjectCode.Validated
        Try
            ' Same rule as the From field: look up the name only after a change, then clear the
            ' flag.
            If Me.uclToProjectCode.Modified Then
                Me.txtToProjectName.Text = Me.uclToProjectCode.GetBumonName()
                Me.uclToProjectCode.Modified = False
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("プロジェクトコード(至)検証後の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region
#End Region


#Region " ガイド選択 "

    ''' <summary>
    ''' プロジェクトコードのガイドを選択した後に発生するイベント。
    ''' </summary>
    ''' <param name="SelectData">選択されたガイドのデータ</param>
    Private Sub uclProjectCode_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclFromProjectCode.GuideSelected, uclToProjectCode.GuideSelected
        ' The field that raised the guide is taken to be ActiveControl. Setting Modified forces
        ' its Validated handler to refresh the name when focus moves on, and a failed DirectCast
        ' is caught below.
        Try
            ' アクティブなコントロールを変更済みに設定
            DirectCast(Me.ActiveControl, Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor).Modified = True
            ' ガイドが選択された後、次のコントロールにフォーカスを移す
            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)

        Catch ex As Exception
            ' 例外が発生した場合、エラーメッセージを表示
            UIUtil.ShowErrorMessage("プロジェクトコードのガイドが選択された時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region " プライベートメソッド "

    ''' <summary>
    ''' 部門名等にフォーカスがある時、SF2キー・SF3キーが使用可能なように設定する。
    ''' </summary>
    ''' <param name="isEnabled">使用可否</param>
    Private Sub SetEnableFanction(ByVal isEnabled As Boolean)

        ' The SF2/SF3 keys and their labels are switched together, so a key is labelled only while
        ' it is enabled.
        With Me.uclFunction
            .SF2Enabled = isEnabled
            .SF3Enabled = isEnabled

            ' 使用可能の場合、名称を設定する。
            If isEnabled Then
                .SF2KeyText = "案内前進"
                .SF3KeyText = "案内後退"
            Else
                .SF2KeyText = String.Empty
                .SF3KeyText = String.Empty
            End If
        End With

    End Sub

    ''' <summary>
    ''' エラーチェック処理
    ''' </summary>
    ''' <returns>入力が有効かどうか</returns>
    Private Function IsValidInputData() As Boolean

        ' (自)空白(至)proj入力されているかチェック
        If uclFromProjectCode.Text = "" AndAlso uclToProjectCode.Text <> "" Then
            ' An empty From with a filled To is rejected, and the error is placed on From.
            SetError(uclFromProjectCode, "Zai_Err_ProjectCode")
            Return False
        End If

        ' (自)proj(至)空白チェック
        If uclFromProjectCode.Text <> "" AndAlso uclToProjectCode.Text = "" Then
            ' A filled From with an empty To is rejected, and the error is placed on To.
            SetError(uclToProjectCode, "Zai_Err_ProjectCode")
            Return False
        End If

        ' (自)proj(至)proj以下であることをチェック
        If String.Compare(uclFromProjectCode.Text, uclToProjectCode.Text) > 0 Then
            ' String.Compare uses the current culture. For example, From "B100" and To "A200"
            ' gives a positive result and reports Zai_Err_JiOver on To, while two equal codes give
            ' 0 and pass.
            SetError(uclToProjectCode, "Zai_Err_JiOver")
            Return False
        End If
        ' Both fields empty passes all three checks, because "" compared with "" is 0.
        Return True

    End Function

    ''' <summary>
    ''' エラー表示処理
    ''' </summary>
    ''' <param name="targetControl">対象コントロール</param>
    ''' <param name="errMess">エラーメッセージ</param>
    Private Sub SetError(ByVal targetControl As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor, ByVal errMess As String)
        ' The field is marked, the message is looked up by its ID through UserContext, and focus
        ' returns to the field so the user can correct it.
        targetControl.SetError()
        UIUtil.ShowMessage(Me.UserContext, errMess, "", "", "", "", "", "")
        targetControl.Focus()
    End Sub

#End Region

End Class
