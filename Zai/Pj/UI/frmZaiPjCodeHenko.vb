' Lets the user replace a project code. On load the dialog shows the code currently held in the
' shared input holder. The change button writes the typed code back to that holder only after a
' blank check and then a clash check against two department tables have both passed. Cancel and
' Escape set a Cancel result and leave the holder untouched. Each handler catches its own
' exceptions and reports them in a message box.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Pj.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data


'Ver管理テーブル  No. 1　for VS2008　2 つ下の行にバージョン情報追記のこと。
<ClassVersion("1.7.2")> _
Public Class frmZaiPjCodeHenko
    Inherits FormBase

    '<summary>DataHolderの取得・設定(MyDataHolder)</summary>
    Private Property MyDataHolder() As ZaiPjInputHolder
        Get
            ' The form's DataHolder is cast to ZaiPjInputHolder, so the holder given to this form
            ' must be of that type or the cast throws.
            Return CType(Me.DataHolder, ZaiPjInputHolder)
        End Get
        Set(ByVal value As ZaiPjInputHolder)
            Me.DataHolder = value
        End Set
    End Property

    '<summary>画面読込時処理</summary>
    Private Sub frmZaiPjCodeHenko_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' If reading the current code fails, the error is shown and CloseMe is called.
            txtProjectCodeMae.Text = MyDataHolder.ProjectCode
        Catch ex As Exception
            UIUtil.ShowErrorMessage("プロジェクトコード変更画面を読込む時の処理でエラーが発生しました。", _
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            CloseMe()
        End Try
    End Sub

    '<summary>変更ボタン押下時処理</summary>
    Private Sub btnHenko_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnHenko.Click
        Try
            ' OrElse short-circuits, so the clash lookup never runs on blank input and at most one
            ' error message appears per click.
            If IsErrNoInput() = True OrElse IsErrDuplication() = True Then
                Return
            End If

            ' This is the only place the holder's code changes; in a modal dialog, setting
            ' DialogResult then closes it with OK.
            MyDataHolder.ProjectCode = txtProjectCodeAto.Text
            Me.DialogResult = DialogResult.OK

        Catch ex As Exception
            UIUtil.ShowErrorMessage("変更ボタン押下時の処理でエラーが発生しました。", _
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    '<summary>キャンセルボタン押下時処理</summary>
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
        Try

            Me.DialogResult = DialogResult.Cancel

        Catch ex As Exception
            UIUtil.ShowErrorMessage("キャンセルボタン押下時の処理でエラーが発生しました。", _
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    '<summary>キーUp時処理(ESCでキャンセル)</summary>
    Private Sub frmZaiPjCodeHenko_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        Try
            ' Escape gives the same Cancel result as the cancel button.
            If e.KeyCode = Keys.Escape Then
                Me.DialogResult = DialogResult.Cancel
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("プロジェクトコード変更画面のKeyUpの処理でエラーが発生しました。", _
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    '<summary>重複+非使用チェック</summary>
    Private Function IsErrDuplication() As Boolean

        '<<<非使用以外の部門に同じコードがあるか確認>>>
        Dim RowM As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow()
        Dim strWhere As String
        ' Single quotes are doubled for the DataTable.Select filter, so typed O'K becomes
        ' BumonCode='O''K'. Rows whose KyotsuhiBumon is '5' never count as a clash.
        strWhere = String.Format("BumonCode='{0}' and KyotsuhiBumon<>'5'", txtProjectCodeAto.Text.Replace("'", "''"))
        RowM = CType(MyDataHolder.CmmZaiKomonsakiBumonInfoDs.M_CmmZaiKomonsakiBumonInfo.Select(strWhere), _
                                                    Jalnorex.Ixvorio.Zai.Fw.Data.CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow())
        ' Any remaining match flags and focuses the field and returns before the project table is
        ' checked.
        If 0 < RowM.Length Then
            txtProjectCodeAto.Focus()
            txtProjectCodeAto.SetError()
            UIUtil.ShowMessage(UserContext, "Zai_Err_CodeUseProjectIgai", "", "", "", "", "", "")
            Return True

        End If

        '<<<プロジェクトなら重複チェック>>>
        Dim RowP As CZaiProjectBumonInfoData.C_ZaiProjectBumonInfoRow()
        ' No KyotsuhiBumon filter applies here, so any existing row with this BumonCode counts as
        ' a duplicate.
        strWhere = String.Format("BumonCode='{0}'", txtProjectCodeAto.Text.Replace("'", "''"))
        RowP = CType(MyDataHolder.CZaiProjectBumonInfoDs.C_ZaiProjectBumonInfo.Select(strWhere), _
                                                    Jalnorex.Ixvorio.Zai.Pj.Data.CZaiProjectBumonInfoData.C_ZaiProjectBumonInfoRow())
        If 0 < RowP.Length Then

            txtProjectCodeAto.Focus()
            txtProjectCodeAto.SetError()
            UIUtil.ShowMessage(UserContext, "Zai_Err_DuplicationCode", "", "", "", "", "", "")
            Return True

        End If

        ' Reached only when neither table holds the code.
        Return False

    End Function

    '<summary>必須チェック</summary>
    Private Function IsErrNoInput() As Boolean

        ' Trim makes spaces-only input count as blank, but the untrimmed text is what the later
        ' lookup and save use.
        If txtProjectCodeAto.Text.Trim = "" Then
            Me.txtProjectCodeAto.Focus()
            Me.txtProjectCodeAto.SetError()

            UIUtil.ShowMessage(UserContext, "Zai_Err_Code", "", "", "", "", "", "")
            Return True
        End If

        Return False

    End Function


End Class
