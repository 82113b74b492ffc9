' Menu button that, while item help is active, shows help for the menu page it sits on instead of
' doing its normal click. Both help paths briefly set the owning FormBase's HelpID to the name of
' the nearest enclosing ZaiFwMenuPageBase, show item help for this button, and then put the form's
' previous HelpID back.
Imports Jalnorex.Ixvorio.Framework.UI

''' <summary>
''' Fwメニュー用のボタンコントロールを扱う為のクラス
''' </summary>
''' <remarks></remarks>
Public Class ZaiFwMenuButton
    Inherits JalnorexMenuButton

    ''' <summary>
    ''' Key that ZaiFwMenuPageBase uses to find this button's M_ZaiMenuControl row, both for its
    ''' caption and for its click data.
    ''' </summary>
    Private m_MenuID As String = ""

    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        Me.New()
        Container.Add(Me)
    End Sub
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

#Region "変数定義"

    <System.ComponentModel.Description("メニューIDを設定する。"), System.ComponentModel.DefaultValue(""), System.ComponentModel.Category("Jalnorex")> _
    Public Property MenuID() As String
        Get
            Return m_MenuID
        End Get
        Set(ByVal Value As String)
            m_MenuID = Value
        End Set
    End Property

    ''' <summary>
    ''' Filled from the menu master row by ZaiFwMenuPageBase.SetHandler, and left empty when there
    ''' is no row.
    ''' </summary>
    <System.ComponentModel.Category("Jalnorex"), System.ComponentModel.DefaultValue(""), System.ComponentModel.Description("本ボタン選択時に呼び出すメソッド名を設定する。")> _
    Property MethodName() As String = String.Empty

    <System.ComponentModel.Category("Jalnorex"), System.ComponentModel.DefaultValue(""), System.ComponentModel.Description("メニュー名称を設定する。")> _
    Property MenuName() As String = String.Empty

#End Region

#Region "一般処理"

    ''' <summary>
    ''' Clickイベント処理
    ''' </summary>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Protected Overrides Sub OnClick(ByVal e As System.EventArgs)
        'ヘルプモードの場合
        If HelpController.Instance.IsItemHelp Then

            ' DirectCast fails unless the button is hosted on a FormBase, so that is a
            ' precondition of help mode.
            Dim myForm As FormBase = DirectCast(Me.FindForm(), FormBase)
            ' Kept so the form's own help ID can be restored once the page help has been shown.
            Dim helpId As String = myForm.HelpID

            'メニューページへ
            myForm.HelpID = GetPageName(Me)
            HelpController.Instance.ShowItemHelp(Me)
            myForm.HelpID = helpId

        Else
            ' The normal click, and with it the handlers attached by the menu page, runs only
            ' outside help mode.
            MyBase.OnClick(e)
        End If
    End Sub
#End Region

#Region "ヘルプエリア"

    ''' <summary>
    ''' ヘルプメニュークリック処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Protected Sub HelpMenu_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HelpMenu.Click

        Dim myForm As FormBase = DirectCast(Me.FindForm(), FormBase)
        Dim helpId As String = myForm.HelpID

        'メニューページへ
        myForm.HelpID = GetPageName(Me)
        ' Unlike OnClick, this path first switches the form into item help mode before showing
        ' help.
        HelpController.Instance.SetItemHelpMode(myForm)
        HelpController.Instance.ShowItemHelp(Me)
        myForm.HelpID = helpId
    End Sub

    ''' <summary>
    ''' ページ名を取得する関数（再帰処理）
    ''' </summary>
    ''' <param name="ctl">コントロール</param>
    ''' <returns>ページ名</returns>
    ''' <remarks></remarks>
    Private Function GetPageName(ByVal ctl As System.Windows.Forms.Control) As String
        'メニューページであればページ名を返す
        If TypeOf ctl.Parent Is ZaiFwMenuPageBase Then
            ' Returns the nearest ZaiFwMenuPageBase ancestor's Name; for a button in a panel on
            ' page X, the panel's parent is X, so X's Name is returned. The button must sit below
            ' such a page, since the recursion has no other stopping case.
            Return ctl.Parent.Name
        End If
        'メニューページ以外の場合再帰処理を行なう
        Return GetPageName(ctl.Parent)
    End Function
#End Region

End Class
