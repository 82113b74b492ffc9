' Menu page code whose only added behavior is opening a help topic when the help link is clicked,
' compiled only when Ver11 is not defined.
Option Explicit On
Option Strict On

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI

Public Class ZaiFwMenuPagePckaikei

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

#Region "ヘルプ処理"

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' ヘルプ ボタンをクリック時のイベント処理です。
    ''' </summary>
    ''' -----------------------------------------------------------------------------
#If Not Ver11 Then

    Private Sub lblHelpLink_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblHelpLink.LinkClicked

        Try

            ' A hidden temporary form serves as the owner passed to ShowHelp, and the Using block
            ' disposes it.
            Using dummyForm As New Form

                dummyForm.Hide()

                ' The help file path is "Zai.chm" appended directly to the value returned by
                ' GetHelpChmPath.
                Call HelpController.Instance.ShowHelp(dummyForm, PathInfo.GetHelpChmPath(False) + "Zai.chm", "ZaiPCKaikeiTorikomi.htm")

            End Using

        Catch ex As Exception
            ' Any exception from building the path or showing help is shown to the user and not
            ' rethrown from the click handler.
            Call UIUtil.ShowErrorMessage("ヘルプファイル表示時にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

#End If

#End Region

End Class
