' Part of a form derived from the shared form base that builds its controls when constructed,
' releases designer components on disposal and offers a default input-field color.
Partial Public Class frmZaiSwZaimu2InputSettei
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    ''' <summary>
    ''' 画面共通項目色設定
    ''' </summary>
    ''' <remarks>NyuuryokuKoumokuColor = SystemColors.Window</remarks>
    Protected Friend NyuuryokuKoumokuColor As System.Drawing.Color = System.Drawing.SystemColors.Window

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit Dispose call; the finalizer path passes
        ' False and leaves them alone.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
