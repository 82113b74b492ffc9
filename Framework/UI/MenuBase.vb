' Provides the base for menu screens. It builds the header, the function key bar, the status bar
' and a hidden menu number entry, and it works over JalnorexMenuButton controls found anywhere in
' the control tree. SetAccessController disables buttons the user may not use. SetMenuOrderFocus
' skips disabled buttons, so calling it afterwards focuses the first usable button in tab order.
' Typed digits jump to the button with that menu number. On load, this menu becomes the root form
' of FormController if none is set yet.
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.Data

Namespace Jalnorex.Ixvorio.Framework.UI

    ''' <summary>
    ''' メニュー画面の基底フォーム。ヘッダー・ファンクションキー領域・ステータスバーを持ち、
    ''' メニューボタンの使用可否の設定とフォーカス移動を行います。
    ''' </summary>
    Public Class MenuBase
        Inherits FormBase

        Protected Friend WithEvents uclBaseHeader As JalnorexHeaderControl
        Protected Friend WithEvents uclBaseFunction As JalnorexFunctionControl
        Protected Friend WithEvents staMenu As JalnorexStatusBar
        ''' <summary>メニュー番号の見出しと入力欄(画面の左下。番号で選ぶ画面が表示します)</summary>
        Protected Friend WithEvents lblMenuNumber As JalnorexLabel
        Protected Friend WithEvents txtMenuOder As JalnorexTextEditor

        Public Sub New()
            MyBase.New()
            InitializeComponent()
        End Sub

        Private Sub InitializeComponent()
            Me.uclBaseHeader = New JalnorexHeaderControl()
            Me.uclBaseFunction = New JalnorexFunctionControl()
            Me.staMenu = New JalnorexStatusBar()
            Me.lblMenuNumber = New JalnorexLabel()
            Me.txtMenuOder = New JalnorexTextEditor()
            Me.SuspendLayout()
            Me.lblMenuNumber.Name = "lblMenuNumber"
            Me.lblMenuNumber.Text = "メニュー番号"
            Me.lblMenuNumber.SetBounds(12, 610, 90, 22)
            Me.lblMenuNumber.Visible = False
            Me.txtMenuOder.Name = "txtMenuOder"
            Me.txtMenuOder.SetBounds(104, 610, 48, 22)
            Me.txtMenuOder.Visible = False
            Me.uclBaseHeader.Dock = DockStyle.Top
            Me.uclBaseHeader.Name = "uclBaseHeader"
            Me.uclBaseHeader.Size = New Size(1016, 36)
            Me.uclBaseHeader.TabStop = False
            Me.uclBaseFunction.Dock = DockStyle.Bottom
            Me.uclBaseFunction.Name = "uclBaseFunction"
            Me.uclBaseFunction.Size = New Size(1016, 38)
            Me.uclBaseFunction.TabStop = False
            Me.uclBaseFunction.F12KeyText = "終了"
            Me.uclBaseFunction.SF12KeyText = "全終了"
            Me.staMenu.Name = "staMenu"
            Me.staMenu.Dock = DockStyle.Bottom
            Me.ClientSize = New Size(1016, 696)
            Me.Controls.Add(Me.uclBaseFunction)
            Me.Controls.Add(Me.staMenu)
            Me.Controls.Add(Me.uclBaseHeader)
            Me.Controls.Add(Me.lblMenuNumber)
            Me.Controls.Add(Me.txtMenuOder)
            Me.Name = "MenuBase"
            Me.ResumeLayout(False)
        End Sub

        ''' <summary>F5 キー(ファンクションキー領域)の処理。派生画面で定義します</summary>
        Protected Overridable Sub uclBaseFunction_F5KeyDown() Handles uclBaseFunction.F5KeyDown
        End Sub

        ''' <summary>
        ''' コントロール配下のメニューボタンに、ユーザー・利用環境による使用可否を設定します。
        ''' </summary>
        Protected Sub SetAccessController(ByVal target As Control)
            If target Is Nothing Then Return
            ' Walks the whole tree depth first. It only ever disables, so a button disabled
            ' earlier stays disabled even where the user may use it.
            For Each c As Control In target.Controls
                Dim btn As JalnorexMenuButton = TryCast(c, JalnorexMenuButton)
                If btn IsNot Nothing AndAlso Not AccessController.Instance.CanUse(Me.UserContext, btn) Then
                    btn.Enabled = False
                End If
                If c.HasChildren Then SetAccessController(c)
            Next
        End Sub

        ''' <summary>メニューの並び順で最初の使用できるメニューボタンにフォーカスを置きます</summary>
        Protected Sub SetMenuOrderFocus()
            Dim first As Control = FindFirstMenuButton(Me)
            If first IsNot Nothing Then
                first.Focus()
            Else
                ' With no usable menu button, focus goes to the first control in tab order that
                ' can take it.
                Me.SelectNextControl(Nothing, True, True, True, True)
            End If
        End Sub

        Private Function FindFirstMenuButton(ByVal parent As Control) As Control
            ' Children are tried in TabIndex order at each level, and a hidden or disabled
            ' container is skipped together with everything in it.
            Dim children As List(Of Control) = parent.Controls.Cast(Of Control)().OrderBy(Function(x) x.TabIndex).ToList()
            For Each c As Control In children
                If Not c.Visible OrElse Not c.Enabled Then Continue For
                If TypeOf c Is JalnorexMenuButton Then Return c
                If c.HasChildren Then
                    Dim found As Control = FindFirstMenuButton(c)
                    If found IsNot Nothing Then Return found
                End If
            Next
            Return Nothing
        End Function

        ''' <summary>キーで入力中のメニュー番号</summary>
        Private m_MenuNumberText As String = String.Empty

        ''' <summary>入力中のメニュー番号を消します</summary>
        Protected Sub ClearText()
            m_MenuNumberText = String.Empty
        End Sub

        ''' <summary>数字キーでメニュー番号を入力し、その番号のメニューボタンにフォーカスを置きます</summary>
        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            ' Digits are taken only when no text box is active, so numbers typed into an entry
            ' field are left alone.
            If Char.IsDigit(e.KeyChar) AndAlso Not TypeOf Me.ActiveControl Is TextBoxBase Then
                m_MenuNumberText = (m_MenuNumberText & e.KeyChar)
                ' Only the last two digits are kept: the keys 1, 2, 3 give "1", "12", then "23". A
                ' one-digit number therefore matches only on the first key after ClearText,
                ' because the next key makes two digits.
                If m_MenuNumberText.Length > 2 Then m_MenuNumberText = m_MenuNumberText.Substring(m_MenuNumberText.Length - 2)
                Dim btn As Control = FindMenuButton(Me, m_MenuNumberText)
                If btn IsNot Nothing Then btn.Focus()
                ' The key is consumed even when no button matches.
                e.Handled = True
                Return
            End If
            MyBase.OnKeyPress(e)
        End Sub

        Private Function FindMenuButton(ByVal parent As Control, ByVal number As String) As Control
            For Each c As Control In parent.Controls
                Dim btn As JalnorexMenuButton = TryCast(c, JalnorexMenuButton)
                ' Only visible, enabled buttons match, and the first match in control order wins.
                If btn IsNot Nothing AndAlso btn.Visible AndAlso btn.Enabled AndAlso btn.MenuNumber = number Then Return btn
                If c.HasChildren Then
                    Dim found As Control = FindMenuButton(c, number)
                    If found IsNot Nothing Then Return found
                End If
            Next
            Return Nothing
        End Function

        ''' <summary>最前面表示を解除します(最前面で開いたメニューがアクティブになった後に呼ばれます)</summary>
        Protected Sub ReleaseTopMost()
            Me.TopMost = False
        End Sub

        Protected Overrides Sub OnLoad(e As EventArgs)
            ' This is done before MyBase.OnLoad, so Load handlers of derived menus already see the
            ' root form and the header's user context.
            If FormController.Instance.RootNode Is Nothing Then FormController.Instance.SetRootForm(Me)
            uclBaseHeader.SetUserContext(Me.UserContext)
            MyBase.OnLoad(e)
        End Sub

    End Class

End Namespace
