' A modal dialog that lets the user choose which related entries to show and returns the choice as
' an integer code in SelectValue. The caller sets IsShokuchiFukugoKamoku before showing the form,
' because Load reads it once to enable or disable the second option. The OK handler maps the
' checked option to a code and closes the dialog with OK. The close button and Escape close it
' with Cancel, while F10 and F12 are routed through the two buttons.
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win
Imports Jalnorex.Ixvorio.Framework.UI

Public Class frmZaiSwRelateShiwakeShiji

#Region "プロパティ"

    ''' <summary>
    ''' Holds the code set in btnOK_Click (0, 9, -1, 1 or 99). It stays 0 on cancel, so a 0 alone
    ''' does not tell OK from cancel; check DialogResult too.
    ''' </summary>
    Private _selectValue As Integer = 0
    Public ReadOnly Property SelectValue() As Integer
        Get
            Return Me._selectValue
        End Get
    End Property

    Private _IsShokuchiFukugoKamoku As Boolean = False
    ''' <summary>
    ''' Read only in Load, so a change made after the form has loaded does not enable or disable
    ''' optSelectValue1.
    ''' </summary>
    Public Property IsShokuchiFukugoKamoku() As Boolean
        Get
            Return Me._IsShokuchiFukugoKamoku
        End Get
        Set(ByVal value As Boolean)
            Me._IsShokuchiFukugoKamoku = value
        End Set
    End Property

#End Region

#Region "画面全体"

    ''' <summary>
    ''' 画面がロードされる前に実行されます
    ''' </summary>
    ''' <param name="sender">イベントを起こしたオブジェクト</param>
    ''' <param name="e">イベント データを格納しているオブジェクト</param>
    ''' <remarks>
    ''' [ Bugzilla #13993 ]</remarks>
    Private Sub frmZaiFwShiwakeFilter_Load(ByVal sender As Object _
            , ByVal e As System.EventArgs) _
            Handles MyBase.Load

        ' Errors are shown to the user and not rethrown, so the form still opens.
        Try
            '初期表示処理
            Me.optSelectValue1.Enabled = Me.IsShokuchiFukugoKamoku

        Catch Ex As Exception
            UIUtil.ShowErrorMessage("ロード時の処理でエラーが発生しました。", Ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' KeyDownイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>[Gusdata #8778], [Bugzilla #18487]</remarks>
    Private Sub frmZaiFwShiwakeFilter_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        Try

            ' Setting DialogResult closes a modal dialog. There is no early return, but the
            ' F10/F12 checks below cannot match Escape.
            If e.KeyCode = Keys.Escape Then
                'ESCキー押下時はダイアログボックスを閉じる
                Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
            End If

            ' PerformClick sends the keys through the same button handlers as a mouse click, and
            ' Handled stops further processing of the key.
            If e.KeyCode = Keys.F10 Then
                'F10、表示処理
                Me.btnOK.PerformClick()
                e.Handled = True

            ElseIf e.KeyCode = Keys.F12 Then
                '閉じて終わる処理
                Me.btnClose.PerformClick()
                e.Handled = True

            End If

        Catch Ex As Exception
            UIUtil.ShowErrorMessage("KeyDown時の処理でエラーが発生しました。", Ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region "関連仕訳表示指示"

    ''' <summary>
    ''' 表示ボタン押下時の処理
    ''' </summary>
    ''' <param name="sender">イベントを起こしたオブジェクト</param>
    ''' <param name="e">イベント データを格納しているオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click

        Try
            ' The first checked option wins, e.g. optSelectValue2 gives -1 (previous voucher
            ' number on the same date). If none is checked, the earlier value is kept.
            If Me.optSelectValue0.Checked = True Then
                '同一日付同一伝票番号
                Me._selectValue = 0

            ElseIf Me.optSelectValue1.Checked = True Then
                '同一日付・諸口勘定/複合勘定
                Me._selectValue = 9

            ElseIf Me.optSelectValue2.Checked = True Then
                '同一日付１つ前の伝票番号
                Me._selectValue = -1

            ElseIf Me.optSelectValue3.Checked = True Then
                '同一日付１つ後の伝票番号
                Me._selectValue = 1

            ElseIf Me.optSelectValue4.Checked = True Then
                '非表示にする
                Me._selectValue = 99

            End If

            '画面のボタンDialogResult設定
            Me.DialogResult = Windows.Forms.DialogResult.OK

        Catch Ex As Exception
            UIUtil.ShowErrorMessage("表示ボタン押下時の処理で例外が発生しました。", Ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 閉じるボタン押下時の処理
    ''' </summary>
    ''' <param name="sender">イベントを起こしたオブジェクト</param>
    ''' <param name="e">イベント データを格納しているオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click

        ' Cancel leaves _selectValue as it was.
        Try

            '画面のボタンDialogResult設定
            Me.DialogResult = Windows.Forms.DialogResult.Cancel

        Catch Ex As Exception
            UIUtil.ShowErrorMessage("閉じるボタン押下時の処理で例外が発生しました。", Ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

End Class
