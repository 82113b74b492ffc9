' A numeric editor that starts read-only and lets the user turn an overwrite mode on and off from
' an item it inserts at the top of its context menu. Each switch flips ReadOnly and swaps between
' two color pairs. UseOverWrite shows or hides that item. ViewOnly forces read-only with its own
' back color and keeps the UseOverWrite flag so it can be restored. IsValueFreeze disables chosen
' menu items and blocks editing keys, keeping the items' enabled states to restore later. While
' IsActived is true, color changes go into the held colors of ActivateNumericEditor instead of
' only the visible ones.
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.UI
Imports GrapeCity.Win.Input

''' <summary>上書き・表示専用機能付き結果入力テキストボックスクラス</summary>
Public Class ZaiFwFreezableResultNumericEditor : Inherits JalnorexNumericEditor

    ''' <summary>
    ''' Raised only from the IsOverWrite setter, and only when the mode actually changes;
    ''' UseOverWrite and ViewOnly changes do not raise it.
    ''' </summary>
    Public Event OverWriteCheckedChanged()

    ''' <summary>
    ''' The OverWrite pair applies while overwrite mode is on and the control is editable; the
    ''' UseOverWrite pair applies while the feature is on but the mode is off and the control is
    ''' read-only.
    ''' </summary>
    Private m_OverWriteForeColor As Color = SystemColors.WindowText              '上書きモードオン時の前景色
    Private m_OverWriteBackColor As Color = Color.FromArgb(216, 228, 187)        '上書きモードオン時の背景色
    ''' <summary>
    ''' Raw flag that survives a ViewOnly period; the UseOverWrite getter masks it while ViewOnly is
    ''' set.
    ''' </summary>
    Private m_UseOverWrite As Boolean = True      '上書き機能使用 Defaultは使用する
    Private m_UseOverWriteForeColor As Color = SystemColors.WindowText           '上書き機能使用時の前景色
    Private m_UseOverWriteBackColor As Color = Color.FromArgb(216, 228, 248)    '上書機能使用時の背景色
    Private m_ViewOnly As Boolean = False         '表示専用

    '上書モードの色

    <Category("Jalnorex")> _
    <DefaultValue(GetType(Color), "WindowText")> _
    <Description("上書きモードのフォアカラーの色を選択")> _
    Public Property OverWriteForeColor() As Color
        Get
            Return m_OverWriteForeColor
        End Get
        Set(ByVal value As Color)
            m_OverWriteForeColor = value
        End Set
    End Property

    <Category("Jalnorex")> _
    <DefaultValue(GetType(Color), "216,228,187")> _
    <Description("上書きモードのバックカラーの色を選択")> _
    Public Property OverWriteBackColor() As Color
        Get
            Return m_OverWriteBackColor
        End Get
        Set(ByVal value As Color)
            m_OverWriteBackColor = value
        End Set
    End Property

    '上書モード使用時の色
    <Category("Jalnorex")> _
    <DefaultValue(GetType(Color), "WindowText")> _
    <Description("上書き機能使用時のフォアカラーの色を選択")> _
    Public Property UseOverWriteForeColor() As Color
        Get
            Return m_UseOverWriteForeColor
        End Get
        Set(ByVal value As Color)
            m_UseOverWriteForeColor = value
        End Set
    End Property

    <Category("Jalnorex")> _
    <DefaultValue(GetType(Color), "216,228,248")> _
    <Description("上書き機能使用時のバックカラーの色を選択")> _
    Public Property UseOverWriteBackColor() As Color
        Get
            Return m_UseOverWriteBackColor
        End Get
        Set(ByVal value As Color)
            m_UseOverWriteBackColor = value
        End Set
    End Property

    '通常モードと上書きモードの切り替え
    <Category("Jalnorex")> _
    <DefaultValue(False)> _
    <Description("Trueで上書き可能、Falseで上書き不可能")> _
    Public Property IsOverWrite() As Boolean
        Get
            ' The mode is stored only as the check state of the menu item, so OverWriteMenu must
            ' exist before this is read.
            Return OverWriteMenu.Checked
        End Get
        Set(ByVal value As Boolean)

            ' Assigning the current value does nothing, so no colors change and no event is
            ' raised.
            If OverWriteMenu.Checked <> value Then

                OverWriteMenu.Checked = value

                MyBase.ClearError()

                If OverWriteMenu.Checked Then

                    Me.ReadOnly = False
                    ' When active, only the held colors are replaced and the visible ones are left
                    ' alone; otherwise both are set so they stay in step.
                    If Me.IsActived Then
                        CType(Me, ActivateNumericEditor).holdForeColor = OverWriteForeColor
                        CType(Me, ActivateNumericEditor).holdBackColor = OverWriteBackColor
                    Else
                        MyBase.ForeColor = OverWriteForeColor
                        MyBase.BackColor = OverWriteBackColor
                        CType(Me, ActivateNumericEditor).holdForeColor = OverWriteForeColor
                        CType(Me, ActivateNumericEditor).holdBackColor = OverWriteBackColor
                    End If

                Else
                    ' Leaving overwrite mode returns the control to read-only with the
                    ' UseOverWrite colors.
                    Me.ReadOnly = True
                    If Me.IsActived Then
                        CType(Me, ActivateNumericEditor).holdForeColor = m_UseOverWriteForeColor
                        CType(Me, ActivateNumericEditor).holdBackColor = m_UseOverWriteBackColor
                    Else
                        MyBase.ForeColor = m_UseOverWriteForeColor
                        MyBase.BackColor = m_UseOverWriteBackColor
                        CType(Me, ActivateNumericEditor).holdForeColor = m_UseOverWriteForeColor
                        CType(Me, ActivateNumericEditor).holdBackColor = m_UseOverWriteBackColor
                    End If

                End If

                RaiseEvent OverWriteCheckedChanged()

            End If
        End Set
    End Property

    '上書き機能を使用するか
    <Category("Jalnorex")> _
    <DefaultValue(True)> _
    <Description("Trueで上書き機能を使用、Falseで上書き機能を不使用")> _
    Public Property UseOverWrite() As Boolean
        Get
            ' While ViewOnly is True the feature is off; the kept flag returns when ViewOnly ends.
            Return m_UseOverWrite AndAlso Not m_ViewOnly
        End Get
        Set(ByVal value As Boolean)

            ' The whole setter is ignored while ViewOnly is set, so neither the menu nor the kept
            ' flag changes until ViewOnly is cleared.
            If ViewOnly Then
                Exit Property
            End If

            ' The separator is shown or hidden together with the item so the menu has no stray
            ' line.
            OverWriteMenu.Enabled = value
            OverWriteMenu.Visible = value
            Hyphen.Visible = value

            m_UseOverWrite = value

            MyBase.ClearError()

            ' Three outcomes: feature on with mode on gives an editable box in overwrite colors;
            ' feature on with mode off gives a read-only box in UseOverWrite colors; feature off
            ' gives an editable box in the colors captured by the constructor.
            If m_UseOverWrite = True Then
                If IsOverWrite Then
                    Me.ReadOnly = False
                    CType(Me, GrapeCity.Win.Input.Number).ForeColor = m_OverWriteForeColor
                    CType(Me, GrapeCity.Win.Input.EditBase).BackColor = m_OverWriteBackColor
                Else
                    Me.ReadOnly = True
                    CType(Me, GrapeCity.Win.Input.Number).ForeColor = m_UseOverWriteForeColor
                    CType(Me, GrapeCity.Win.Input.EditBase).BackColor = m_UseOverWriteBackColor
                End If
            Else
                Me.ReadOnly = False
                CType(Me, GrapeCity.Win.Input.Number).ForeColor = DefaultMyForeColor
                CType(Me, GrapeCity.Win.Input.EditBase).BackColor = DefaultMyBackColor
            End If

            ' Only the back color is copied into the held colors here.
            If Me.IsActived Then
                CType(Me, ActivateNumericEditor).holdBackColor = CType(Me, GrapeCity.Win.Input.EditBase).BackColor
            End If

        End Set
    End Property

    <Category("Jalnorex")> _
    <DefaultValue(False)> _
    <Description("Trueで表示専用モードを使用、False表示専用モードを不使用（上書き切り替え／手入力モードを不使用）")> _
    Public Property ViewOnly() As Boolean
        Get
            Return m_ViewOnly
        End Get
        Set(ByVal value As Boolean)

            MyBase.ClearError()

            If value = True Then

                ' Trace with m_UseOverWrite True: UseOverWrite = False still runs, because
                ' m_ViewOnly is not yet set, so it hides the menu and stores False. The next line
                ' puts True back, so clearing ViewOnly later re-shows the menu.
                Dim keepUseOverWrite As Boolean = m_UseOverWrite
                UseOverWrite = False
                m_UseOverWrite = keepUseOverWrite
                Me.ReadOnly = True
                CType(Me, GrapeCity.Win.Input.Number).ForeColor = DefaultMyForeColor
                CType(Me, GrapeCity.Win.Input.EditBase).BackColor = ViewOnlyBackColor
                m_ViewOnly = True

                If Me.IsActived Then
                    CType(Me, ActivateNumericEditor).holdBackColor = ViewOnlyBackColor
                End If

            Else
                ' m_ViewOnly must be cleared first, otherwise the UseOverWrite setter would exit
                ' without restoring anything.
                m_ViewOnly = False
                UseOverWrite = m_UseOverWrite

                ' The held back color is chosen by the same three cases as the UseOverWrite
                ' setter, so it matches the visible color just set.
                If Me.IsActived Then
                    If m_UseOverWrite = True Then
                        If IsOverWrite Then
                            CType(Me, ActivateNumericEditor).holdBackColor = m_OverWriteBackColor
                        Else
                            CType(Me, ActivateNumericEditor).holdBackColor = m_UseOverWriteBackColor
                        End If
                    Else
                        CType(Me, ActivateNumericEditor).holdBackColor = DefaultMyBackColor
                    End If

                End If

            End If

        End Set
    End Property

    <Category("Jalnorex")> _
    <DefaultValue(GetType(Color), "220,210,255")> _
    <Description("上書きモードのバックカラーの色を選択")> _
    Public Property ViewOnlyBackColor() As Color = Color.FromArgb(220, 210, 255)

    ''' <summary>
    ''' Captured in the constructor before the base colors are replaced; used when the feature is
    ''' off and as the ViewOnly fore color.
    ''' </summary>
    Protected DefaultMyForeColor As Color
    Protected DefaultMyBackColor As Color

    Public Sub New()
        ' Starts read-only in UseOverWrite colors, matching IsOverWrite False and UseOverWrite
        ' True by default.
        MyBase.ReadOnly = True
        Me.DefaultMyForeColor = MyBase.ForeColor
        Me.DefaultMyBackColor = MyBase.BackColor

        MyBase.BackColor = Me.UseOverWriteBackColor
        MyBase.ForeColor = Me.UseOverWriteForeColor

        ' Must run here because IsOverWrite and UseOverWrite read OverWriteMenu.
        Me.EditContextMenu()
    End Sub

#Region " 上書モード "
    Private WithEvents OverWriteMenu As MenuItem
    Private Hyphen As MenuItem
    Private Sub OverWriteMenu_Click(ByVal sender As Object, _
                                    ByVal e As System.EventArgs) Handles OverWriteMenu.Click
        ' Routed through IsOverWrite so the colors, ReadOnly and the event follow the click.
        If OverWriteMenu.Checked = True Then
            IsOverWrite = False
        Else
            IsOverWrite = True
        End If
    End Sub

    Private Sub EditContextMenu()
        OverWriteMenu = New MenuItem(CType("上書きする(&W)", String))
        Hyphen = New MenuItem(CType("-", String))

        ' Inserted at indexes 0 and 1, ahead of the base menu's own items.
        MyBase.ContextMenu.MenuItems.Add(0, OverWriteMenu)
        MyBase.ContextMenu.MenuItems.Add(1, Hyphen)
    End Sub


#End Region

#Region "更新不可"
    ''' <summary>
    ''' True:状態を保持しつつ更新不可
    ''' False:保持している状態を解除し、更新可能
    ''' </summary>
    <DefaultValue(False), Category("Jalnorex"), Description("上書/計算/連動の状態を保持しつつ更新不可にする場合は[True]を設定する")> _
    Public Property IsValueFreeze() As Boolean
        Get
            Return _IsValueFreeze
        End Get
        Set(ByVal Value As Boolean)
            ' Without this guard, a second True would back up items that are already disabled, and
            ' unfreezing would leave them disabled.
            If _IsValueFreeze = Value Then Exit Property
            _IsValueFreeze = Value
            ' Unfreezing detaches the hook, restores each backed-up item by matching its text,
            ' then empties the backup.
            If Not Value Then
                RemoveHandler CType(Me, System.Windows.Forms.Control).ContextMenu.Popup, AddressOf ContextMenu_PopupHook
                For Each set1 In Me.backupContextMenu
                    For Each item As System.Windows.Forms.MenuItem In CType(Me, System.Windows.Forms.Control).ContextMenu.MenuItems
                        If item.Text = set1.Key Then
                            item.Enabled = set1.Value
                            Exit For
                        End If
                    Next
                Next
                Me.backupContextMenu.Clear()
                Exit Property
            End If
            Me.backupContextMenu.Clear()
            ' Items are found by caption; a caption with no matching item is simply not recorded,
            ' and only recorded items are restored or re-disabled.
            For Each dummy As String In {"上書きする(&W)", "元に戻す(&U)", "切り取り(&T)", "貼り付け(&P)"}
                For Each item As System.Windows.Forms.MenuItem In CType(Me, System.Windows.Forms.Control).ContextMenu.MenuItems
                    If item.Text = dummy Then
                        Me.backupContextMenu.Add(dummy, item.Enabled)
                        item.Enabled = False
                        Exit For
                    End If
                Next
            Next
            ' Each time the menu opens, the hook disables the backed-up items again, even if
            ' something re-enabled them while frozen.
            AddHandler CType(Me, System.Windows.Forms.Control).ContextMenu.Popup, AddressOf ContextMenu_PopupHook
        End Set
    End Property


    ''' <summary>
    ''' Backing field for IsValueFreeze.
    ''' </summary>
    Private _IsValueFreeze As Boolean = False

    ''' <summary>
    ''' 更新不可時コンテキスト情報の退避領域
    ''' </summary>
    Private backupContextMenu As New Dictionary(Of String, Boolean)

    ''' <summary>
    ''' コンテキスト処理を無効化するフック
    ''' </summary>
    Private Sub ContextMenu_PopupHook(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The keys of the backup are the set of frozen captions; the stored values are not used
        ' here.
        For Each set1 In Me.backupContextMenu
            For Each item As System.Windows.Forms.MenuItem In CType(Me, System.Windows.Forms.Control).ContextMenu.MenuItems
                If item.Text = set1.Key Then
                    item.Enabled = False
                    Exit For
                End If
            Next
        Next
    End Sub

    <Security.Permissions.SecurityPermission(Security.Permissions.SecurityAction.Demand, Flags:=Security.Permissions.SecurityPermissionFlag.UnmanagedCode)> _
    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' Returning True marks the key as handled, so the base never processes it. Example: Ctrl+V
        ' gives keyData = Control Or V and matches the first group. The minus keys are blocked
        ' with any modifiers.
        If Me.IsValueFreeze Then
            If ((keyData And Keys.Control) = Keys.Control AndAlso ((keyData And Keys.KeyCode) = Keys.V OrElse (keyData And Keys.KeyCode) = Keys.X OrElse (keyData And Keys.KeyCode) = Keys.Back OrElse (keyData And Keys.KeyCode) = Keys.Delete)) OrElse ((keyData And Keys.Shift) = Keys.Shift AndAlso ((keyData And Keys.KeyCode) = Keys.Insert OrElse (keyData And Keys.KeyCode) = Keys.Delete)) OrElse ((keyData And Keys.KeyCode) = Keys.Subtract OrElse (keyData And Keys.KeyCode) = Keys.OemMinus) Then
                Return True
            End If
        End If
        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function

    Private Sub ZaiFwFreezableResultNumericEditor_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If Me.IsValueFreeze Then
            ' Plain Delete and Backspace are marked handled so they do not clear the value.
            If e.KeyData = Keys.Delete OrElse e.KeyData = Keys.Back OrElse (e.Control AndAlso (e.KeyData = System.Windows.Forms.Keys.Delete OrElse e.KeyData = System.Windows.Forms.Keys.Back)) Then
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub ZaiFwFreezableResultNumericEditor_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        If Me.IsValueFreeze Then
            ' ChrW(8) is the backspace character; digits and backspace are swallowed so typing
            ' cannot change a frozen value.
            If Char.IsDigit(e.KeyChar) OrElse e.KeyChar = ChrW(8) Then
                e.Handled = True
            End If
        End If
    End Sub
#End Region

End Class
