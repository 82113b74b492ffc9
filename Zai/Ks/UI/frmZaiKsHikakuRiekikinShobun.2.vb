' Sets up a tree page form: the constructor builds its controls through InitializeComponent, and
' Dispose releases the designer component container before the base page cleans up.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Ks.Data

Partial Public Class frmZaiKsHikakuRiekikinShobun
    Inherits Jalnorex.Ixvorio.Framework.UI.TreePageBase2

    ''' <summary>
    ''' 初期表示
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
    End Sub


    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed cleanup runs only when disposing is True, and the Nothing check skips it when no
        ' component container exists.
        If disposing AndAlso Not components Is Nothing Then
            components.Dispose()
        End If
        ' Base disposal always runs, even when no components were freed.
        MyBase.Dispose(disposing)
    End Sub

End Class
