' Screen that asks for confirmation on F10 and then calls CreateCfTable on ZaiCfZaimuInyoLogicGW
' for the current UserContext. F12 closes it, and SF12 calls FormController.Instance.AllClose.
' Answering No closes the screen without calling the gateway. After the gateway returns, the form
' closes only if the end message returns OK.
Imports Jalnorex.Ixvorio.Framework.UI

''' <summary>
''' キャッシュ・フロー科目再引用画面クラス
''' </summary>
''' <remarks></remarks>
<Framework.Library.Attribute.ClassVersion("1.2.0")> _
Public Class frmZaiCfKamokuSaiInyo
    Inherits Fw.UI.frmZaiFwFormBase

    Public Sub New()
        MyBase.New()
        Me.InitializeComponent()
    End Sub

    ''' <summary>
    ''' F10キー押下
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        Try
            '再引用確認メッセージ出力
            If UIUtil.ShowMessage(Me.UserContext, "Zai_Con_CfUpdateKamokuInfo", "", "", "", "", "", "") = DialogResult.No Then
                ' A No answer ends the handler here, so CreateCfTable never runs.
                Me.CloseMe()
                Return
            End If

            '再引用処理呼び出し
            Dim zai As New ServiceGateway.ZaiCfZaimuInyoLogicGW()
            ' If CreateCfTable throws, the completion message is skipped and the form stays open
            ' while the catch shows the error.
            zai.CreateCfTable(Me.UserContext)

            '再引用完了メッセージ出力
            '-----メッセージコードの表示内容を削除
            If UIUtil.ShowMessage(Me.UserContext, "Zai_Inf_ShoriEnd", "", "", "", "", "", "") = DialogResult.OK Then
                '処理成功時は画面を閉じる
                Me.CloseMe()
            End If
        Catch excp As Exception
            UIUtil.ShowErrorMessage("画面終了処理でエラーが発生しました。", excp, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' F12キー押下処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            Me.CloseMe()
        Catch excp As Exception
            UIUtil.ShowErrorMessage("画面終了処理でエラーが発生しました。", excp, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF12キー押下処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
        Try
            FormController.Instance.AllClose()
        Catch excp As Exception
            UIUtil.ShowErrorMessage("システム全終了時の処理でエラーが発生しました。", excp, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

End Class
