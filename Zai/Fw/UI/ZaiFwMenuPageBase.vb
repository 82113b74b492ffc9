' User control that holds menu buttons and, once loaded with a parent form, wires them to that
' form's menu data. Load walks the whole control tree twice: first to set each button's caption
' from M_ZaiMenuControl rows, then to copy FormID, MethodName and MenuName from the row for the
' user's JimushoID and the button's MenuID, and to attach the form's ButtonClick and MouseDown
' handlers. The parent form must be a FormBase, implement IZaiMenuForm for the data and click
' handler, and implement IZaiUserMenuSettei for MouseDown.
Imports Jalnorex.Ixvorio.Framework.UI

Public Class ZaiFwMenuPageBase
    Inherits System.Windows.Forms.UserControl

    ' メニュー設定後を行なうために格納
    Dim myParent As IZaiMenuForm

    ''' <summary>
    ''' Taken from the parent form by initButtons, and read by both SetMenuButton and SetHandler, so
    ''' initButtons has to run first.
    ''' </summary>
    Private m_MenuData As Data.ZaiMenuControlData

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

#Region "変数定義"
    ''' <summary>
    ''' Hides the inherited DesignMode and answers from GetDesignMode instead, so a page with no
    ''' parent form counts as design mode.
    ''' </summary>
    Protected ReadOnly Property DesignMode() As Boolean
        Get
            Return GetDesignMode()
        End Get
    End Property
#End Region

#Region "一般処理"
    Private Sub ZaiFwMenuPageBase_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Because a missing parent form reads as design mode, neither walk runs when ParentForm is
        ' Nothing.
        If DesignMode = False Then
            initButtons()
            SetHandler(Me)
        End If
    End Sub

#Region "フォーム初期化処理"
    ''' <summary>
    ''' 初期処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Sub initButtons()

        If Not Me.ParentForm Is Nothing Then
            ' The parent form must implement IZaiMenuForm for this assignment to succeed at run
            ' time.
            myParent = Me.ParentForm

            m_MenuData = myParent.MenuData

            SetMenuButton(Me)
        End If

    End Sub

#End Region

    ''' <summary>
    ''' Clickイベントのデリゲートを設定する
    ''' </summary>
    ''' <param name="Value"></param>
    ''' <remarks></remarks>
    Private Sub SetHandler(ByVal Value As System.Windows.Forms.Control)
        ' The user context's JimushoID is half of the key for the row lookup below.
        Dim myUserContext As Framework.Data.UserContextData = DirectCast(Me.ParentForm, Framework.UI.FormBase).UserContext

        For I As Integer = 0 To Value.Controls.Count - 1
            If TypeOf Value.Controls(I) Is ZaiFwMenuButton Then
                Dim MenuButton As ZaiFwMenuButton = DirectCast(Value.Controls(I), ZaiFwMenuButton)
                ' Typed-table lookup by (JimushoID, MenuID), which returns Nothing when no row
                ' matches.
                Dim dr As Data.ZaiMenuControlData.M_ZaiMenuControlRow = m_MenuData.M_ZaiMenuControl.FindByJimushoIDMenuID(myUserContext.JimushoID, MenuButton.MenuID)

                '在庫システムFW用オリジナルメニュー作成（frmZaiFwMenu）の場合
                If Me.ParentForm.GetType() Is GetType(frmZaiFwMenu) Then

                    'メニューマスタ（M_ZaiMenuControl）に登録がない場合
                    'または、トランザクション名称がない場合
                    If dr Is Nothing OrElse dr.FormID = String.Empty Then

                        'SysTrn（M_SystemTransaction）はあるがM_ZaiMenuControlが未登録の場合
                        If dr IsNot Nothing Then
                            'クリック時に呼び出すメソッド名を設定
                            MenuButton.MethodName = dr.MethodName
                            'メニュー名称を設定
                            MenuButton.MenuName = dr.MenuName
                        End If

                        '画面遷移するためのイベントハンドラを
                        AddHandler DirectCast(MenuButton, JalnorexMenuButton).Click, AddressOf myParent.ButtonClick
                        '個別のボタン以外の場所でマウスダウンが行なわれた場合、
                        '中ボタンが押されていればタブ追加を行なう
                        AddHandler MenuButton.MouseDown, AddressOf DirectCast(ParentForm, IZaiUserMenuSettei).MouseDown

                    Else
                        ' FormID is copied only here, and MethodName is not set in this branch.
                        MenuButton.FormID = dr.FormID
                        MenuButton.MenuName = dr.MenuName

                        '画面遷移するためのイベントハンドラを
                        AddHandler DirectCast(MenuButton, JalnorexMenuButton).Click, AddressOf myParent.ButtonClick
                        '個別のボタン以外の場所でマウスダウンが行なわれた場合、
                        '中ボタンが押されていればタブ追加を行なう
                        AddHandler MenuButton.MouseDown, AddressOf DirectCast(ParentForm, IZaiUserMenuSettei).MouseDown

                    End If

                Else
                    'メニューマスタ（M_ZaiMenuControl）に登録がない場合
                    If dr Is Nothing Then
                    Else
                        'クリック時に呼び出すメソッド名を設定
                        MenuButton.MethodName = dr.MethodName
                        'メニュー名称を設定
                        MenuButton.MenuName = dr.MenuName
                    End If
                    '画面遷移するためのイベントハンドラを
                    AddHandler DirectCast(MenuButton, JalnorexMenuButton).Click, AddressOf myParent.ButtonClick
                    '個別のボタン以外の場所でマウスダウンが行なわれた場合、
                    '中ボタンが押されていればタブ追加を行なう
                    AddHandler MenuButton.MouseDown, AddressOf DirectCast(ParentForm, IZaiUserMenuSettei).MouseDown

                End If
            End If

            ' Recurses into every child, buttons included, so nested buttons are reached; running
            ' this walk again would add each handler a second time.
            SetHandler(Value.Controls(I))
        Next
    End Sub

    ''' <summary>
    ''' メニューマスタの登録があれば、メニューボタンにタイトルを設定する
    ''' </summary>
    ''' <param name="Value"></param>
    ''' <remarks></remarks>
    Private Sub SetMenuButton(ByVal Value As System.Windows.Forms.Control)

        For I As Integer = 0 To Value.Controls.Count - 1

            If TypeOf Value.Controls(I) Is ZaiFwMenuButton Then
                Dim MenuButton As ZaiFwMenuButton = DirectCast(Value.Controls(I), ZaiFwMenuButton)
                Dim dr() As Data.ZaiMenuControlData.M_ZaiMenuControlRow
                ' Filters on MenuID only, not JimushoID, doubling single quotes so that A'B
                ' becomes 'A''B' in the filter; only the first match is used.
                dr = m_MenuData.M_ZaiMenuControl.Select("MenuID = '" & Replace(MenuButton.MenuID, "'", "''") & "' ")

                'メニューマスタ（M_ZaiMenuControl）に登録がない場合は画面ＩＤマスタを反映する。
                If dr.Length <> 0 Then
                    'メニュー番号とメニュー名称を設定
                    MenuButton.Text = MenuButton.MenuNumber() & " " & dr(0).MenuName()
                Else
                    ' Buttons with no matching row are shown with an empty caption.
                    MenuButton.Text = ""
                End If
            End If

            ' Recursion reaches buttons inside containers at any depth.
            SetMenuButton(Value.Controls(I))
        Next
    End Sub

#End Region

#Region "private method"

    Private Function GetDesignMode() As Boolean

        'ParentFormを取得
        If Me.ParentForm Is Nothing Then
            Return True
        Else
            ' Otherwise the FormBase's own BaseDesignMode decides, which requires the parent form
            ' to be a FormBase.
            Return DirectCast(Me.ParentForm, Framework.UI.FormBase).BaseDesignMode()
        End If

    End Function

#End Region

End Class
