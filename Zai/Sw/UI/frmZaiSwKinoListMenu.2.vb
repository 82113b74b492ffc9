' A menu dialog where the user picks one enabled menu entry, either by clicking its button or by
' typing its number and pressing Enter. On load, the form walks each panel and the menu buttons
' inside it. It disables entries listed in DisableMenuList, relabels buttons from the menu bar
' data, and registers the reachable buttons by menu number. A click stores the button's menu ID in
' TargetMenuID and sets DialogResult to OK, so callers should read TargetMenuID only after an OK
' result. DisableMenuList must be assigned before the form loads.
Imports System.Text.RegularExpressions

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Report
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.ServiceGateway.MasterOption
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data.My.Resources
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway


Partial Public Class frmZaiSwKinoListMenu
    Inherits FormBase


    '---------------------------------------------------------------------------------------------------------------------------------------------------
    ' メンバー宣言
    '---------------------------------------------------------------------------------------------------------------------------------------------------
#Region "メンバー宣言"

#End Region ' メンバー宣言


    '---------------------------------------------------------------------------------------------------------------------------------------------------
    ' プロパティ定義
    '---------------------------------------------------------------------------------------------------------------------------------------------------
#Region "プロパティ定義"

    ''' <summary>
    ''' 使用不可メニューリスト
    ''' </summary>
    Public Property DisableMenuList() As List(Of String)
        Get
            Return Me.m_DisableMenuList
        End Get
        Set(ByVal value As List(Of String))
            Me.m_DisableMenuList = value
        End Set
    End Property

    ''' <summary>
    ''' 遷移先のメニューID
    ''' </summary>
    Public ReadOnly Property TargetMenuID() As String
        Get
            Return Me.m_TargetMenuID
        End Get
    End Property
#End Region ' プロパティ定義


    '---------------------------------------------------------------------------------------------------------------------------------------------------
    ' メソッド定義
    '---------------------------------------------------------------------------------------------------------------------------------------------------
#Region "メソッド定義"


    ''' <summary>
    ''' 画面ロード処理
    ''' </summary>
    Private Sub frmZaiSwKinoListMenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim mainControlList As List(Of JalnorexPanel) = Me.Controls.OfType(Of JalnorexPanel)().ToList()

            For Each mainControl As JalnorexPanel In mainControlList
                ' A panel's ID is its name with "pnl" removed. A disabled panel also blocks every
                ' button inside it (see the check on mainControl.Enabled below).
                If Me.DisableMenuList.IndexOf(Me.GetMenuID(mainControl)) <> -1 Then
                    mainControl.Enabled = False

                End If
                Dim subPanelList As List(Of JalnorexMenuButton) = mainControl.Controls.OfType(Of JalnorexMenuButton)().ToList()
                For Each subControl As JalnorexMenuButton In subPanelList
                    Dim menuID As String = Me.GetMenuID(subControl)
                    ' The filter embeds menuID inside quotes. If no row matches, the button keeps
                    ' its designer text.
                    Dim rows As ZaiMenuBarControlData.M_ZaiMenuBarControlRow() = CType(Me.ZaiMenuBarControl.M_ZaiMenuBarControl.Select(String.Format("MenuID='{0}'", menuID)), ZaiMenuBarControlData.M_ZaiMenuBarControlRow())
                    If rows.Length <> 0 Then
                        ' The pattern strips a trailing mnemonic such as "(&Z)" from the menu
                        ' name. The result is the menu number, a space, then the name.
                        subControl.Text = String.Format("{0} {1}", subControl.MenuNumber, System.Text.RegularExpressions.Regex.Replace(rows(0).MenuName, "\(&[A-Z]\)$", String.Empty))

                    End If
                    ' Buttons in a disabled panel are neither wired nor registered, so neither a
                    ' click nor a typed number can reach them.
                    If mainControl.Enabled Then
                        If Me.DisableMenuList.IndexOf(menuID) <> -1 Then
                            subControl.Enabled = False

                        Else
                            AddHandler subControl.Click, AddressOf btnMenu_Click
                            Me.m_MemuButtonList.Add(subControl.MenuNumber, subControl)
                        End If
                    End If
                Next
            Next
            ' The close button is registered even though it is not wired to btnMenu_Click here, so
            ' typing its number runs whatever its own click does.
            Me.m_MemuButtonList.Add(Me.btnmnuClose.MenuNumber, Me.btnmnuClose)
            ' Return and Shift+Return are removed from the text box's Shortcuts collection before
            ' Enter is handled in txtShoriSelect_KeyDown.
            Me.txtShoriSelect.Shortcuts.Remove(Keys.Return)
            Me.txtShoriSelect.Shortcuts.Remove(Keys.Return Or Keys.Shift)
        Catch ex As Exception
            ' Any failure while building the menu reports the error and closes the form.
            UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Me.CloseMe()
        End Try
    End Sub


    ''' <summary>
    ''' メニューボタンクリック時
    ''' </summary>
    Private Sub btnMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Me.m_TargetMenuID = Me.GetMenuID(CType(sender, JalnorexMenuButton))
            ' Setting DialogResult on a modally shown form closes it.
            Me.DialogResult = System.Windows.Forms.DialogResult.OK

        Catch ex As Exception
            UIUtil.ShowErrorMessage("メニューボタンクリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    ''' <summary>
    ''' 処理選択上でキー押下された時
    ''' </summary>
    Private Sub txtShoriSelect_KeyDown(ByVal sender As Object, _
                                         ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtShoriSelect.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                ' An empty entry is ignored, and nothing happens.
                If Me.txtShoriSelect.Text.Equals(String.Empty) Then
                    Return
                End If
                ' The typed number is zero-padded to two digits to match the registered keys, so
                ' "7" becomes "07". Text that is not an integer makes CType throw, and the catch
                ' below reports it.
                Dim selectMenuNumber As String = String.Format("{0:D2}", CType(Me.txtShoriSelect.Text, Integer))
                If Me.m_MemuButtonList.ContainsKey(selectMenuNumber) Then
                    ' PerformClick goes through the same click path as a mouse click. A number
                    ' with no registered button is silently ignored.
                    Me.m_MemuButtonList.Item(selectMenuNumber).PerformClick()
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("処理選択上でキー押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    ''' <summary>
    ''' メニューIDの取得
    ''' </summary>
    ''' <returns>メニューID</returns>
    Private Function GetMenuID(ByVal targetControl As Control) As String
        ' Replace removes every occurrence of the prefix, not only a leading one. For example,
        ' "pnl0100" yields "0100". Any control that is neither type yields an empty string.
        If TypeOf targetControl Is JalnorexPanel Then
            Return targetControl.Name.Replace("pnl", String.Empty)
        ElseIf TypeOf targetControl Is JalnorexMenuButton Then
            Return targetControl.Name.Replace("btn", String.Empty)
        End If
        Return String.Empty
    End Function


#End Region ' メソッド定義

End Class
