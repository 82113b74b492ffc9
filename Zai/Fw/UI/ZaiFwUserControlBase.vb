Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
''' <summary>
''' Base panel for screens hosted on a FormBase. The help interface members are empty here; derived
''' classes supply them.
''' </summary>
<Designer(GetType(ZaiFwUserControlBase.DesignerBase)), ClassVersionAttribute("10.0.0")> Public Class ZaiFwUserControlBase
    Implements IJalnorexHelpControl

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected UserContext As UserContextData
    Protected GuidePositionID As String

    Private m_IsInnerHelp As Boolean = False
    ''' <summary>
    ''' 内部ヘルプ画面状態の取得及び設定を行います。
    ''' </summary>
    <DefaultValue(False), Category("Jalnorex")> _
    Public Property IsInnerHelp() As Boolean
        Get
            Return m_IsInnerHelp
        End Get
        Set(ByVal Value As Boolean)
            m_IsInnerHelp = Value
        End Set
    End Property
    ''' <summary>
    ''' Hides the component's DesignMode. A panel with no parent form counts as in design, so Load
    ''' does nothing until the panel sits on a form.
    ''' </summary>
    Protected ReadOnly Property DesignMode() As Boolean
        Get
            Return GetDesignMode()
        End Get
    End Property

    Private Sub ZaiFwUserControlBase_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If DesignMode Then Exit Sub
        ' Inner help screens skip guide ID and help linking, but they still take the user context
        ' below.
        If m_IsInnerHelp = False Then
            SetGuidePositionID(Me)
            SetItemHelpControl(Me)
        End If
        ' This line is reached only with a parent form. That form must be a FormBase or the cast
        ' throws.
        Me.UserContext = CType(Me.ParentForm, FormBase).UserContext
    End Sub

    Private Function GetDesignMode() As Boolean
        If Me.ParentForm Is Nothing Then
            Return True
        End If
        Return CType(Me.ParentForm, FormBase).BaseDesignMode()
    End Function

    ''' <summary>
    ''' Selects its first box only while this control is still its container's active control, as Windows does: the box's
    ''' GotFocus may pass the focus on (Mono's ContainerControl.Select then selected the box a second time).
    ''' </summary>
    Protected Overrides Sub [Select](ByVal directed As Boolean, ByVal forward As Boolean)
        Dim container As IContainerControl = If(Me.Parent Is Nothing, Nothing, Me.Parent.GetContainerControl())
        If container IsNot Nothing Then container.ActiveControl = Me
        If directed AndAlso (container Is Nothing OrElse container.ActiveControl Is Me) Then Me.SelectNextControl(Nothing, forward, True, True, False)
    End Sub

    ''' <summary>
    ''' Takes the focus as Windows does when its active control is not its own: where another control's Validating cancelled
    ''' the move to this control's first box, Mono's ActiveControl setter left that control's box here, and Mono's WM_SETFOCUS
    ''' then activates it again and throws. Windows holds no such control: it is dropped, and the first box takes the focus.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As Message)
        If m.Msg = &H7 AndAlso Me.ActiveControl IsNot Nothing AndAlso Not Me.Contains(Me.ActiveControl) Then
            GetType(ContainerControl).GetField("active_control", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)?.SetValue(Me, Nothing)
        End If
        MyBase.WndProc(m)
    End Sub

    Private Sub SetGuidePositionID(ByVal TargetControl As Control)
        ' Each step prepends, so the ID reads outermost first: panel pnlA inside user control ucB
        ' gives "ucBpnlA". The walk stops at the first parent that is not a UserControl.
        Me.GuidePositionID = TargetControl.Name & Me.GuidePositionID
        If TypeOf TargetControl.Parent Is System.Windows.Forms.UserControl Then
            SetGuidePositionID(TargetControl.Parent)
        End If
    End Sub

    ''' <summary>
    ''' Walks all descendants depth-first, including the children of help-aware controls. Every
    ''' help-aware control found is given this panel.
    ''' </summary>
    Private Sub SetItemHelpControl(ByVal TargetControl As Control)
        Dim ChildControl As Control
        Dim WK_Control As Control
        For Each WK_Control In TargetControl.Controls
            ChildControl = CType(WK_Control, Control)
            If TypeOf ChildControl Is IJalnorexHelpControl Then
                CType(ChildControl, IJalnorexHelpControl).SetHelpControl(Me)
            End If
            If ChildControl.HasChildren = True Then
                SetItemHelpControl(ChildControl)
            End If
        Next
    End Sub


#Region "ヘルプ関連I/F"

    ''' <summary>コントロールにポインタと表示位置IDを渡します</summary>
    ''' <param name="HelpControl">ポインタをセットするコントロール</param>
    ''' <remarks> 本メソッドはI/Fの形式をとるためにブランク状態です
    '''           実体を実装する場合は定義している継承先クラスで実装</remarks>
    Public Sub SetHelpControl(ByVal HelpControl As System.Windows.Forms.Control) Implements Jalnorex.Ixvorio.Framework.UI.IJalnorexHelpControl.SetHelpControl
    End Sub
    ''' <summary>ポインタコントロールを返します</summary>
    ''' <returns>ポインタコントロール</returns>
    ''' <remarks>本メソッドはI/Fの形式をとるためにブランク状態です
    '''          実体を実装する場合は定義している継承先クラスで実装</remarks>
    Public Function GetHelpControl() As System.Windows.Forms.Control Implements Jalnorex.Ixvorio.Framework.UI.IJalnorexHelpControl.GetHelpControl
    End Function

    ''' <summary>カーソルの表示制御を行います</summary>
    ''' <remarks>本メソッドはI/Fの形式をとるためにブランク状態です
    '''          実体を実装する場合は定義している継承先クラスで実装</remarks>
    Public Sub ClearHelpCursor() Implements Jalnorex.Ixvorio.Framework.UI.IJalnorexHelpControl.ClearHelpCursor
    End Sub
    ''' <summary>カーソルの設定を行います</summary>
    ''' <remarks>本メソッドはI/Fの形式をとるためにブランク状態です
    '''          実体を実装する場合は定義している継承先クラスで実装</remarks>
    Public Sub SetHelpCursor() Implements Jalnorex.Ixvorio.Framework.UI.IJalnorexHelpControl.SetHelpCursor
    End Sub
#End Region

#Region "カスタムクラス"
    Friend Class DesignerBase
        Inherits System.Windows.Forms.Design.ControlDesigner

        Public Sub New()
        End Sub

        Protected Overrides Sub PostFilterProperties(ByVal Properties As System.Collections.IDictionary)
            'フォームに必要のないプロパティを Browsable指定できるものはできないのでここでカットします
            Properties.Remove("BackgroundImage")
            Properties.Remove("Cursor")            'カーソル
            Properties.Remove("RightToLeft")
            Properties.Remove("ImeMode")
            Properties.Remove("Font")
            Properties.Remove("DBValue")
            MyBase.PostFilterProperties(Properties)
        End Sub
        Public Overrides Sub OnSetComponentDefaults()
            MyBase.OnSetComponentDefaults()
        End Sub
    End Class
#End Region

End Class
