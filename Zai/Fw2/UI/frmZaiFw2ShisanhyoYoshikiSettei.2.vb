' Declares the form's constructor and disposal; the constructor sets the inherited isNoSet flag to
' True before InitializeComponent runs, and Dispose releases the designer's component container
' before handing off to the TreePageBase2 base.
Imports Jalnorex.Ixvorio.Zai.Fw.Data.Strategy
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Partial Public Class frmZaiFw2ShisanhyoYoshikiSettei
    Inherits Jalnorex.Ixvorio.Framework.UI.TreePageBase2

#Region "プライベートメンバー"
    '---------------------------------------------------------------------------------------------------------------
    '   PRIVATE メンバー
    '---------------------------------------------------------------------------------------------------------------

#End Region

#Region "プロパティー宣言"
    '---------------------------------------------------------------------------------------------------------------
    '   P R O P E R T Y   宣 言
    '---------------------------------------------------------------------------------------------------------------
#End Region

#Region "空コンストラクタ（データ取得メソッド作成時は削除）"
    '---------------------------------------------------------------------------------------------------------------
    '   C O N S T R U C T E R
    '---------------------------------------------------------------------------------------------------------------
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        ''"""ZGD006(win)"""
        isNoSet = True
        ''"""ZGD006(win)"""
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub
#End Region

    ''' <summary>
    ''' Managed designer components are released only when disposing is True, meaning the call came
    ''' from Dispose rather than a finalizer.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container can be Nothing if the designer created none, so the check
        ' prevents a null reference.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base cleanup runs on both paths, whether or not components existed.
        MyBase.Dispose(disposing)
    End Sub

End Class
