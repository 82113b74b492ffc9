' Sets up the form by running base construction and then building its controls, and on disposal
' releases the component container before the base form's own cleanup.
Option Infer On
Option Strict On
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.enumDefine
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sh.UI.ServiceGateway
''' <summary>
''' [ZSH1010] 雑所得決定入力画面
''' </summary>
Partial Public Class frmZaiShKentoInput
    Inherits Jalnorex.Ixvorio.Framework.UI.FormBase

    ''' <summary>
    ''' 申告書例外エラー発生フラグ
    ''' </summary>
    Private isExclusionErr As Boolean = False

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on explicit disposal and only when one was created, so a
        ' finalizer-path call skips it.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。

End Class
