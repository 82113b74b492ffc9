' Designer half of a partial form class derived from FormBase, holding the form's menu-related
' state fields, building its controls through InitializeComponent, and releasing designer
' components on disposal.
Imports System.Windows.Forms
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Lib.Common
Imports Jalnorex.Ixvorio.Framework.UI.Common
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Framework.Data

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmZaiSwKinoListMenu
    Inherits Jalnorex.Ixvorio.Framework.UI.FormBase

    '***************************************************************************
    '*                                                                         *
    '*   ClassName       :   frmZaiSwKinoListMenu                              *
    '*                                                                         *
    '*   Summary         :   Zai_機能選択画面                                  *
    '*                                                                         *
    '***************************************************************************
    '                          < 履歴 >                                        *
    '--------------------------------------------------------------------------*
    ' No   年/月/日     変更者         変更点                                  *
    '--------------------------------------------------------------------------*
    '***************************************************************************

#Region " 宣言 "

    ''' <summary>
    ''' メニューコントロールデータ
    ''' </summary>
    ''' <remarks></remarks>
    Private m_ZaiMenuBarControl As ZaiMenuBarControlData
    ''' <summary>
    ''' Has no initializer, so it stays Nothing until some code assigns a list.
    ''' </summary>
    Private m_DisableMenuList As List(Of String)
    ''' <summary>
    ''' メニューID
    ''' </summary>
    ''' <remarks></remarks>
    Private m_TargetMenuID As String
    ''' <summary>
    ''' Created with the instance, so it is never Nothing; the default string comparer makes its
    ''' keys case-sensitive.
    ''' </summary>
    Private m_MemuButtonList As New Dictionary(Of String, JalnorexMenuButton)

#End Region

#Region " コンストラクタ "

    Public Sub New()

        ' Runs FormBase setup before InitializeComponent creates this form's controls.
        MyBase.New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

#End Region

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally ensures base disposal still runs if disposing the components container
        ' throws.
        Try
            ' Skipped when called from finalization (disposing False) or when the designer created
            ' no components container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

End Class
