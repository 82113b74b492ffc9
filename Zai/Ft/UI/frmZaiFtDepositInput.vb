' Dialog in which the user picks an account (kamoku) and, if that account uses them, a sub-account
' (hojo). Callers may set DefaultKamokuNaibuID, DefaultHojoNaibuID and Mode before showing it,
' then read Kamokurow and Hojorow afterwards. The Load handler preselects the defaults. The
' Closing handler copies the selected rows only when the result is OK, and clears both rows
' otherwise. WndProc swallows the system close command, so the dialog closes through the OK and
' Cancel buttons.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class frmZaiFtDepositInput
    Inherits FormBase

#Region "Constant"

    ''' <summary>
    ''' Paired with SC_CLOSE in WndProc to recognise the window-menu close command.
    ''' </summary>
    Private Const WM_SYSCOMMAND As Integer = &H112
    Private Const SC_CLOSE As Long = &HF060&

#End Region

#Region "Variables"

    ''' <summary>
    ''' In the Mode setter, only the value 1 changes the form; 0 keeps the designer texts.
    ''' </summary>
    Private _mode As Integer = 0                'モード（０：預金選択　１：帳簿出納帳科目選択）

    ''' <summary>
    ''' -1 means no default, and Load then leaves the editor unset.
    ''' </summary>
    Private _DefaultKamokuNaibuID As Integer = -1
    Private _DefaultHojoNaibuID As Integer = -1

    ''' <summary>
    ''' Both rows are filled by the Closing handler and stay Nothing unless the dialog ended with
    ''' OK.
    ''' </summary>
    Private _Kamokurow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
    Private _Hojorow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow

#End Region

#Region "Control Event"

    ''' <summary>
    ''' フォーム読み込み
    ''' </summary>
    ''' <param name="sender"> イベント発生元オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub frmZaiFtDepositInput_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            If Me.DefaultKamokuNaibuID <> -1 Then
                Me.uclKamokuCode.SetKamokuNaibuIDDBValue(Me.DefaultKamokuNaibuID)
                ' A sub-account default is applied only after an account default, since the
                ' sub-account belongs to the selected account.
                If Me.DefaultHojoNaibuID <> -1 Then
                    Me.uclKamokuCode.SetHojoNaibuIDDBValue(Me.DefaultHojoNaibuID)
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面読込時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    Private Sub frmZaiFtDepositInput_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Try
            ' Closing fires for every close, but rows are captured only when btnOK has set the OK
            ' result.
            If Me.DialogResult = Windows.Forms.DialogResult.OK Then
                Me.Kamokurow = Me.uclKamokuCode.GetSelectKamokuRow()

                ' When the account does not use sub-accounts, Hojorow is cleared so no sub-account
                ' is reported for it.
                If Me.Kamokurow.HojoShiyoKbn = True Then
                    Me.Hojorow = Me.uclKamokuCode.GetSelectHojoRow()
                Else
                    Me.Hojorow = Nothing
                End If
            Else
                Me.Kamokurow = Nothing
                Me.Hojorow = Nothing
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了中に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 補助科目ガイド選択処理
    ''' </summary>
    ''' <remarks>選次へコントロールへのフォーカス移動</remarks>
    Private Sub uclKamokuCode_GuideSelected() Handles uclKamokuCode.GuideSelected
        Try
            '選次へコントロールへのフォーカス移動
            Me.SelectNextControl(uclKamokuCode, True, True, True, True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ガイド選択時にエラーが発生しました。", ex)
        End Try

    End Sub

    ''' <summary>
    ''' キーボードハンドラ
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub frmZaiFtDepositInput_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Try

            If Me.ActiveControl Is Me.uclKamokuCode Then
                Dim kamokuCodeInput As ZaiFwKamokuHojoIDTextEditor = CType(Me.ActiveControl, ZaiFwKamokuHojoIDTextEditor)

                ' Shift+F2 calls PageScroll(True) and Shift+F3 calls PageScroll(False), only while
                ' the account editor has focus.
                If e.Shift And e.KeyCode = Keys.F2 Then
                    kamokuCodeInput.PageScroll(True)
                ElseIf e.Shift And e.KeyCode = Keys.F3 Then
                    kamokuCodeInput.PageScroll(False)
                End If

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SFキー押下時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' OKボタンクリック処理
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        '入力チェック
        If Me.uclKamokuCode.KamokuCode = -1 Then
            ' A KamokuCode of -1 means no account was entered.
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_InputBlank")
            ' Resetting the result to None keeps the dialog open so the user can correct the
            ' input.
            Me.DialogResult = Windows.Forms.DialogResult.None
            Me.uclKamokuCode.Focus()
            Return
        End If

        ' The result must be set before Close so the Closing handler reads the selection.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    ''' <summary>
    ''' キャンセルボタンクリック処理
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks></remarks>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try

            ' Only a No answer to the confirmation closes with Cancel; any other answer returns
            ' focus to the account editor.
            If UIUtil.ShowMessage(Me.UserContext, "Zai_Con_YokinNoInput") = Windows.Forms.DialogResult.No Then
                'キャンセル処理
                Me.DialogResult = Windows.Forms.DialogResult.Cancel
                Me.Close()
            Else
                Me.uclKamokuCode.Focus()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("キャンセルボタン押下時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 不要な時に閉じれるボタンを無効にする（Xのみ）
    ''' </summary>
    ''' <param name="m">メッセージオブジェクト</param>
    ''' <remarks></remarks>
    <Security.Permissions.SecurityPermission(Security.Permissions.SecurityAction.Demand, Flags:=Security.Permissions.SecurityPermissionFlag.UnmanagedCode)>
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        Try

            If m.Msg = WM_SYSCOMMAND Then
                ' The low four bits of wParam are reserved by Windows, so they are masked off
                ' before comparing; for example, &HF063 And &HFFF0 gives &HF060, which equals
                ' SC_CLOSE.
                If (m.WParam.ToInt64 And &HFFF0&) = SC_CLOSE Then
                    ' Returning without calling the base procedure drops the close request, so the
                    ' title-bar X and Alt+F4 have no effect.
                    Return
                End If
            End If

            ' Every other message gets default handling.
            MyBase.WndProc(m)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("メッセージ処理中に例外が発生しました。", ex)
        End Try

    End Sub

#End Region

#Region "Property"

    Public Property Mode() As Integer
        Get
            Return _mode
        End Get
        Set(ByVal value As Integer)
            ' The texts change only when the value actually changes to 1.
            If _mode <> value Then
                _mode = value
                If _mode = 1 Then
                    Me.Text = "帳簿科目選択"
                    Me.lblKamokuShiji.Text = "この出納帳の帳簿科目を指定してください。"
                    ' In mode 1 the editor is no longer limited by IsRyudoseiYokinOnlyFlg.
                    Me.uclKamokuCode.IsRyudoseiYokinOnlyFlg = False
                End If
            End If
        End Set
    End Property

    Public Property DefaultKamokuNaibuID() As Integer
        Get
            Return _DefaultKamokuNaibuID
        End Get
        Set(ByVal value As Integer)
            _DefaultKamokuNaibuID = value
        End Set
    End Property

    Public Property DefaultHojoNaibuID() As Integer
        Get
            Return _DefaultHojoNaibuID
        End Get
        Set(ByVal value As Integer)
            _DefaultHojoNaibuID = value
        End Set
    End Property

    Public Property Kamokurow() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        Get
            Return _Kamokurow
        End Get
        Set(ByVal value As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow)
            _Kamokurow = value
        End Set
    End Property

    Public Property Hojorow() As ZaiHojoKamokuData.M_ZaiHojoKamokuRow
        Get
            Return _Hojorow
        End Get
        Set(ByVal value As ZaiHojoKamokuData.M_ZaiHojoKamokuRow)
            _Hojorow = value
        End Set
    End Property

#End Region

#Region "Public Method"

    Public Sub DepositImage(ByVal imageFile As String)
        ' Replaces any images shown before with a list that holds only the given file.
        Me.picDepositImage.ImageFiles = New List(Of String) From {imageFile}
    End Sub

#End Region


End Class
