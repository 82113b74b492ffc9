' Prints a project code range report: the form collects a from and a to project code, checks the
' range, asks a gateway to build report data, and hands that data to the report engine when F9 is
' pressed. The two code editors share their Enter, Leave and GuideSelected handlers. Focus turns
' the SF2/SF3 guide keys on and off. A guide pick marks the editor modified, and the Validated
' handler then fills the matching name box through GetBumonName. Pressing Down in an empty field
' either clears the to side or copies the from side into it. F12 closes this form and SF12 closes
' every window.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Zai.Pj.Data
Imports Jalnorex.Ixvorio.Zai.Pj.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute


<ClassVersionAttribute("1.7.1")> _
Public Class frmZaiPjOutput
#Region "定数"

    ''' <summary>
    ''' These labels are put on the SF2/SF3 keys while either project code editor has focus, and the
    ''' keys are blanked again when it leaves.
    ''' </summary>
    Private Const SF2Text As String = "案内前進"
    Private Const SF3Text As String = "案内後退"
   
#End Region

#Region "コンストラクタ"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

#End Region

#Region "Overrides Function"
    ''' <summary>
    ''' 印刷用データ作成
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiPjOutput_F9KeyDown() Handles MyBase.F9KeyDown

        ' CloseProgress is called right after the gateway call, so the bar is gone before any
        ' message box. It is called again in Finally so that an exception from CreateReportData
        ' also closes it.
        Try
            '抽出条件チェック
            If Me.Validate = False OrElse Me.IsValidInputData = False Then
                ' Me.Validate validates the focused control first, so its Validated handler has
                ' refreshed the name box before the range check. IsValidInputData shows its own
                ' message and moves focus, so this exit adds nothing more.
                Exit Sub
            End If

            'プログレスバー表示：ON
            ShowProgress()

            '帳票データ作成
            Dim rdata As ZaiPjOutputResultData = New ZaiPjOutputCreateLogicGW().CreateReportData(UserContext, _
                uclFromProjectCode.Text, uclToProjectCode.Text)

            'プログレスバー表示：OFF
            CloseProgress()

            '検索結果が0件の場合
            If rdata.OutputDataFlg = False Then
                ' When OutputDataFlg is False, no report is started and only the no-data message
                ' is shown.
                UIUtil.ShowMessage(UserContext, "Zai_Err_OutputNoData")               '該当データが存在しない、とメッセージを表示する
                Exit Sub
            End If

            ' The result is registered under the name ZaiPjOutputEdit, and ReportStartCallingAuto
            ' starts the report from this collection.
            Dim prndata As New PrintShijiDataInfo()
            prndata.Add("ZaiPjOutputEdit", Nothing, rdata)


            'レポート起動（印刷要求アリ）
            Me.ReportStartCallingAuto(prndata)
            Exit Sub
        Catch ex As Exception
            ' Any exception in validation, data creation or report start ends up here. Finally
            ' still closes the progress bar.
            UIUtil.ShowErrorMessage("F9押下時の処理でエラーが発生しました。", ex)
            Exit Sub
        Finally
            CloseProgress()

        End Try
    End Sub

#End Region

#Region "画面イベント"
    ''' <summary>
    ''' F12キー押下
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiPjOutput_F12KeyDown() Handles MyBase.F12KeyDown
        Try
            'フォームクローズ
            Me.Close()
            Exit Sub

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12押下時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' SF2押下
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiPjOutput_SF2KeyDown() Handles MyBase.SF2KeyDown
        Try
            ' Select Case True runs the first case whose condition holds. If neither code editor
            ' is active, SF2 does nothing; PageScroll(True) moves the guide forward.
            Select Case True
                Case Me.ActiveControl Is uclFromProjectCode
                    uclFromProjectCode.PageScroll(True)

                Case Me.ActiveControl Is uclToProjectCode
                    uclToProjectCode.PageScroll(True)
            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF2押下時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' SF3押下
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiPjOutput_SF3KeyDown() Handles MyBase.SF3KeyDown
        Try
            ' Mirrors SF2, but PageScroll(False) moves the guide backward; with focus elsewhere
            ' nothing happens.
            Select Case True
                Case Me.ActiveControl Is uclFromProjectCode
                    uclFromProjectCode.PageScroll(False)

                Case Me.ActiveControl Is uclToProjectCode
                    uclToProjectCode.PageScroll(False)
            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF3押下時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' SF12キー押下
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiPjOutput_SF12KeyDown() Handles MyBase.SF12KeyDown
        ' Unlike F12, which closes only this form, this closes all windows through FormController.
        Try
            '全ウィンドウを閉じる
            FormController.Instance.AllClose()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12押下時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' プロジェクトコード欄にフォーカスが移動した時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclProjectCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
     Handles uclToProjectCode.Enter, uclFromProjectCode.Enter
        ' Setting the key labels and enabled state here and clearing them in Leave means SF2/SF3
        ' appear usable only while one of the two code editors is focused.
        Try
            '案内前進キー
            Me.uclFunction.SF2KeyText = SF2Text
            Me.uclFunction.SF2Enabled = True

            '案内後退キー
            Me.uclFunction.SF3KeyText = SF3Text
            Me.uclFunction.SF3Enabled = True

        Catch ex As Exception
            UIUtil.ShowErrorMessage("プロジェクトコード欄にフォーカスが移動した時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' プロジェクトコード欄からフォーカスが離れる時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclProjectCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles uclFromProjectCode.Leave, uclToProjectCode.Leave
        ' Clearing the text as well as disabling leaves the function key bar blank outside the
        ' code editors.
        Try
            '案内前進キー
            Me.uclFunction.SF2KeyText = ""
            Me.uclFunction.SF2Enabled = False

            '案内後退キー
            Me.uclFunction.SF3KeyText = ""
            Me.uclFunction.SF3Enabled = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("プロジェクトコード欄からフォーカスが離れる時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' プロジェクトコード欄にガイドから値が設定された時の処理
    ''' </summary>
    ''' <param name="SelectData">選択行データ</param>
    ''' <remarks></remarks>
    Private Sub uclProjectCode_GuideSelected(ByVal SelectData As DataSet) _
    Handles uclFromProjectCode.GuideSelected, uclToProjectCode.GuideSelected
        Try

            'アクティブコントロールの変更フラグをオンにする
            CType(Me.ActiveControl, Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor).Modified = True


            '次のコントロールへフォーカスを設定する(forword:true, nestGroup:true, wrap:true)
            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("プロジェクトコードのガイドが選択された時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' プロジェクトコード(自)からフォーカスが外れるときの処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclFromProjectCode_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) _
    Handles uclFromProjectCode.KeyExit
        Try
            ' Down on an empty from field clears the to code and name and moves focus past
            ' txtToProjectName in tab order. Both codes are then blank, which IsValidInputData
            ' accepts.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Down AndAlso _
            Me.uclFromProjectCode.Text.Trim() = "" Then
                '至にカーソルを移動する
                Me.uclToProjectCode.Text = ""
                Me.txtToProjectName.Text = ""
                Me.SelectNextControl(Me.txtToProjectName, True, True, True, True)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("プロジェクトコード(自)からフォーカスが外れるときの処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' プロジェクトコード(自)検証後の処理
    ''' </summary>
    ''' <param name="sender">呼び出し元オブジェクト</param>
    ''' <param name="e">イベント情報</param>
    ''' <remarks></remarks>
    Private Sub uclFromProjectCode_Validated(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles uclFromProjectCode.Validated
        Try
            '変更済みの場合
            If (Me.uclFromProjectCode.Modified = True) Then

                '名称欄に名称を設定する
                Me.txtFromProjectName.Text = Me.uclFromProjectCode.GetBumonName()

                '変更フラグを初期化する
                Me.uclFromProjectCode.Modified = False
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("プロジェクトコード(自)検証後の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' プロジェクトコード(至)からフォーカスが外れるときの処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclToProjectCode_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) _
    Handles uclToProjectCode.KeyExit
        Try
            ' Down on an empty to field copies the from code, giving a one-code range: from P001
            ' gives to P001. The name is copied from txtFromProjectName rather than looked up.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Down AndAlso _
            Me.uclToProjectCode.Text.Trim() = "" Then

                '自コードの入力値を設定する
                Me.uclToProjectCode.Text = Me.uclFromProjectCode.Text
                Me.txtToProjectName.Text = Me.txtFromProjectName.Text

            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("プロジェクトコード(至)からフォーカスが外れるときの処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' プロジェクトコード(至)検証後の処理
    ''' </summary>
    ''' <param name="sender">呼び出し元オブジェクト</param>
    ''' <param name="e">イベント情報</param>
    ''' <remarks></remarks>
    Private Sub uclToProjectCode_Validated(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles uclToProjectCode.Validated
        Try
            '変更済みの場合
            If (Me.uclToProjectCode.Modified = True) Then

                '名称欄に名称を設定する
                Me.txtToProjectName.Text = Me.uclToProjectCode.GetBumonName()

                '変更フラグを初期化する
                Me.uclToProjectCode.Modified = False
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("プロジェクトコード(至)検証後の処理でエラーが発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "プライベートメソッド"
    ''' <summary>
    ''' 入力データ関連チェック
    ''' </summary>
    Private Function IsValidInputData() As Boolean
        ' Exactly one blank code is rejected, and focus goes to the blank one. Two blanks pass
        ' every check, since String.Compare of two empty strings returns 0.
        If Me.uclFromProjectCode.Text = "" AndAlso Me.uclToProjectCode.Text <> "" Then
            SetError(Me.uclFromProjectCode, "Zai_Err_ProjectCode")  'プロジェクトコードを入力してください
            Return False
        End If

        If Me.uclFromProjectCode.Text <> "" AndAlso Me.uclToProjectCode.Text = "" Then
            SetError(Me.uclToProjectCode, "Zai_Err_ProjectCode")    'プロジェクトコードを入力してください
            Return False
        End If

        ' Codes are compared as text, not numbers. From B10 to B9 passes, because 1 sorts before
        ' 9. From C to B gives a positive result, so the error is set on the to field.
        If String.Compare(Me.uclFromProjectCode.Text, Me.uclToProjectCode.Text) > 0 Then
            SetError(Me.uclToProjectCode, "Zai_Err_JiOver")         '至の値が自の値より小さい場合、エラーです
            Return False
        End If

        ' True only when all three checks pass. Each failure has already shown its message through
        ' SetError and focused the field.
        Return True
    End Function

    ''' <summary>
    ''' エラー設定処理
    ''' </summary>
    ''' <param name="targetControl">エラー設定対象コントロール</param>
    ''' <param name="errMess">エラーメッセージID</param>
    ''' <remarks></remarks>
    Private Sub SetError(ByVal targetControl As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor, ByVal errMess As String)
        '入力エラーの設定をする
        targetControl.SetError()
        'エラーメッセージを表示する
        UIUtil.ShowMessage(Me.UserContext, errMess)
        'エラー項目にフォーカスを移動する
        targetControl.Focus()
    End Sub
#End Region

End Class
