Namespace Jalnorex.Ixvorio.Framework.UI

    ''' <summary>
    ''' ヘルプ表示に対応したコントロールが実装するインターフェース
    ''' </summary>
    Public Interface IJalnorexHelpControl
        ''' <summary>ヘルプを表示するコントロール(画面)を渡します</summary>
        Sub SetHelpControl(ByVal HelpControl As System.Windows.Forms.Control)
        ''' <summary>ヘルプを表示するコントロール(画面)を返します</summary>
        Function GetHelpControl() As System.Windows.Forms.Control
        ''' <summary>ヘルプカーソルを解除します</summary>
        Sub ClearHelpCursor()
        ''' <summary>ヘルプカーソルを設定します</summary>
        Sub SetHelpCursor()
    End Interface

End Namespace

Namespace Jalnorex.Ixvorio.Framework.UI

    ''' <summary>
    ''' 入力エラーの表示に対応したコントロールが実装するインターフェース
    ''' </summary>
    Public Interface IJalnorexErrorControl
        ''' <summary>エラー状態か</summary>
        ReadOnly Property IsError As Boolean
        ''' <summary>エラー状態にします</summary>
        Sub SetError()
        ''' <summary>エラー状態にし、エラーの見出しと内容を示します</summary>
        Sub SetError(ByVal ErrorCaption As String, ByVal ErrorText As String)
        ''' <summary>エラー状態を解除します</summary>
        Sub ClearError()
    End Interface

End Namespace
