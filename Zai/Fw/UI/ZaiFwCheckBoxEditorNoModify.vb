' A check box for item help mode that shows help instead of changing its value while help mode is
' active. A context menu with one help item is built in the constructor. Choosing that item hands
' the owning FormBase to HelpController and shows help for the redirected control, or for this box
' if none is set. While HelpController.Instance.IsItemHelp is true, mouse-down shows help and
' click handling is suppressed. Tab and Enter move focus forward.
#Region " Imports "


Imports Jalnorex.Ixvorio.Framework.UI

#End Region

''' <summary>
''' 項目言語モード用 
''' </summary>
Public Class ZaiFwCheckBoxEditorNoModify
    Inherits CheckBox
    Implements IJalnorexHelpControl

#Region " 変数 "
    ''' <summary>コンテキストメニュー</summary>
    Private WithEvents myContext As ContextMenu

    ''' <summary>項目ヘルプ</summary>
    Private WithEvents HelpMenu As MenuItem

    ''' <summary>ヘルプ表示元(対象)のコントロール</summary>
    Private m_HelpControl As Control

    ''' <summary>一時退避用カーソル</summary>
    Private holdCursor As Cursor
#End Region

#Region " コンストラクタ "
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()
        '' 基本設定
        Me.Cursor = Cursors.Arrow

        '' ヘルプメニュー生成
        EditContextMenu()
    End Sub
#End Region


#Region " 項目言語モード メソッド "
    ''' <summary>
    ''' コンテキストメニューの生成
    ''' </summary>
    Private Sub EditContextMenu()
        ' The menu is created once per instance and handled through WithEvents, so its Popup and
        ' Click events reach the handlers below.
        myContext = New ContextMenu

        '' 項目ヘルプ
        HelpMenu = New MenuItem("項目ヘルプ")
        myContext.MenuItems.Add(HelpMenu)

        '' 親コントロールにコンテキストを設定する
        Me.ContextMenu = myContext
    End Sub

    ''' <summary>
    ''' メニュー表示時に使用・不使用の制御を行う
    ''' </summary>
    Private Sub mycontext_popup(ByVal sender As Object, ByVal e As EventArgs) Handles myContext.Popup
        ' The help item is enabled only on a FormBase, because HelpMenu_Click uses DirectCast to
        ' FormBase, and DirectCast throws InvalidCastException for any other form type.
        If TypeOf (Me.FindForm) Is FormBase Then
            HelpMenu.Enabled = True
        Else
            HelpMenu.Enabled = False
        End If
    End Sub
#End Region

#Region " ヘルプ実行処理 "
    ''' <summary>
    ''' ヘルプ起動 メニュークリック時
    ''' </summary>
    Private Sub HelpMenu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles HelpMenu.Click
        '' ヘルプモードに設定する
        HelpController.Instance.SetItemHelpMode(DirectCast(Me.FindForm, FormBase))

        '' ヘルプ実行
        If Me.m_HelpControl Is Nothing Then
            ' With no control set through SetHelpControl, this check box is the help target.
            ' Otherwise the registered control is shown instead.
            HelpController.Instance.ShowItemHelp(DirectCast(Me, Control))
        Else
            HelpController.Instance.ShowItemHelp(Me.m_HelpControl)
        End If
    End Sub

    ''' <summary>
    ''' マウスクリック時
    ''' </summary>
    Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
        '' ヘルプモードの場合ヘルプ実行スルー
        If HelpController.Instance.IsItemHelp Then
            '' ヘルプ実行
            If Me.m_HelpControl Is Nothing Then
                HelpController.Instance.ShowItemHelp(DirectCast(Me, Control))
            Else
                HelpController.Instance.ShowItemHelp(Me.m_HelpControl)
            End If
            ' Returning here skips the base mouse-down processing, so a help-mode click only shows
            ' help.
            Return
        End If
        MyBase.OnMouseDown(e)
    End Sub

    ''' <summary>
    ''' クリック時
    ''' </summary>
    Protected Overrides Sub OnClick(ByVal e As EventArgs)
        '' ヘルプモードの場合無効
        If HelpController.Instance.IsItemHelp Then Return

        ' OnClick is reached only outside help mode. This keeps the box from toggling Checked
        ' while help mode is active.
        MyBase.OnClick(e)
    End Sub
#End Region

#Region " ヘルプ制御 (ファンクション) "
    ''' <summary>
    ''' ヘルプ起動オブジェクトを設定する
    ''' </summary>
    ''' <param name="HelpControl">ヘルプ起動オブジェクト</param>
    Public Sub SetHelpControl(ByVal HelpControl As System.Windows.Forms.Control) Implements IJalnorexHelpControl.SetHelpControl
        '' ヘルプ起動元設定
        Me.m_HelpControl = HelpControl
    End Sub

    ''' <summary>
    ''' ヘルプ起動オブジェクトを取得する
    ''' </summary>
    Public Function GetHelpControl() As System.Windows.Forms.Control Implements IJalnorexHelpControl.GetHelpControl
        Return Me.m_HelpControl
    End Function

    ''' <summary>
    ''' カーソルヘルプに設定
    ''' </summary>
    Public Sub SetHelpCursor() Implements IJalnorexHelpControl.SetHelpCursor
        ' This is skipped once help mode is active, so a second call cannot overwrite holdCursor
        ' with the Help cursor.
        If HelpController.Instance.IsItemHelp = True Then Exit Sub

        Me.holdCursor = Me.Cursor                       '元のカーソル保存
        Me.Cursor = System.Windows.Forms.Cursors.Help   'ヘルプカーソルの設定
    End Sub

    ''' <summary>
    ''' カーソルを元に戻す
    ''' </summary>
    Public Sub ClearHelpCursor() Implements IJalnorexHelpControl.ClearHelpCursor
        ' The saved cursor is restored only while help mode is still active.
        If HelpController.Instance.IsItemHelp = False Then Exit Sub

        Me.Cursor = holdCursor                          'カーソルの復帰
    End Sub
#End Region

#Region " KeyDownイベント "
    ''' <summary>
    ''' Keyイベント
    ''' </summary>
    Private Sub NotChangCheckBoxEditor_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' KeyData must match exactly, so only plain Tab or Enter qualifies. Both move to the next
        ' tab stop, searching nested controls and wrapping at the end.
        If e.KeyData = Keys.Tab OrElse e.KeyData = Keys.Enter Then
            Me.SelectNextControl(Me, e.Shift = False, True, True, True)
        End If
    End Sub
#End Region

End Class
