' Stand-in for the Infragistics tab control types, written for this project from the way its files
' call them (not the vendor's code). The tab control is a Windows Forms Panel with a row of tab
' buttons on top; each tab shows its page (a Panel) below, and the controls of the shared page are
' moved onto whichever page is selected. Selecting a tab raises SelectedTabChanged.
Imports System.ComponentModel

Namespace Infragistics.Win.UltraWinTabs

    Public Enum TabLayoutStyle
        [Default] = 0
        SingleRowAutoSize
        SingleRowFixed
        SingleRowSizeToFit
        MultiRowAutoSize
        MultiRowFixed
        MultiRowSizeToFit
    End Enum

    Public Enum TabOrientation
        [Default] = 0
        TopLeft
        TopRight
        BottomLeft
        BottomRight
        LeftTop
        LeftBottom
        RightTop
        RightBottom
    End Enum

    Public Enum TabScrollButtons
        [Default] = 0
        None
        Always
        Auto
    End Enum

End Namespace

Namespace Infragistics.Win.UltraWinTabControl

    Public Enum NavigationStyle
        [Default] = 0
        Click
        AutoSelect
        NextPreviousButton
    End Enum

    Public Enum ViewStyle
        [Default] = 0
        Standard
        Office2003
        VisualStudio2005
        Office2007
    End Enum

    Public Enum UltraTabControlStyle
        [Default] = 0
        Flat
        PropertyPage
        Office2007Ribbon
        Excel
        VisualStudio
        StateButtons
        ' 8: the style 003 frmZaiMsBasicShohizeiSettei sets by number where only one tab's settings are shown (no tab row)
        Wizard = 8
        NotePage
        NotePageFlat
    End Enum

    ''' <summary>Page of one tab: a panel holding the tab's controls.</summary>
    Public Class UltraTabPageControl
        Inherits System.Windows.Forms.Panel
        ''' <summary>The tab that shows this page</summary>
        <Browsable(False)>
        Public Property Tab As UltraTab
    End Class

    ''' <summary>Page holding the controls shown on every tab.</summary>
    Public Class UltraTabSharedControlsPage
        Inherits System.Windows.Forms.Panel
    End Class

    ''' <summary>One tab: key, caption, page, whether it is shown and selected.</summary>
    Public Class UltraTab
        Friend Owner As UltraTabControlBase
        Private m_Text As String = ""
        Private m_Visible As Boolean = True
        Private m_TabPage As UltraTabPageControl

        Public Sub New()
        End Sub

        ''' <summary>The designer passes True for the tab it created first (nothing else depends on it)</summary>
        Public Sub New(ByVal createTabPage As Boolean)
        End Sub

        Public Property Key As String = ""

        Public Property Text As String
            Get
                Return m_Text
            End Get
            Set(value As String)
                m_Text = If(value, "")
                If Owner IsNot Nothing Then Owner.RefreshTabs()
            End Set
        End Property

        Public Property TabPage As UltraTabPageControl
            Get
                Return m_TabPage
            End Get
            Set(value As UltraTabPageControl)
                m_TabPage = value
                If value IsNot Nothing Then value.Tab = Me
            End Set
        End Property

        ''' <summary>Whether the tab is shown; hiding the selected tab selects the next shown one</summary>
        Public Property Visible As Boolean
            Get
                Return m_Visible
            End Get
            Set(value As Boolean)
                If m_Visible = value Then Return
                m_Visible = value
                If Owner IsNot Nothing Then Owner.OnTabVisibleChanged(Me)
            End Set
        End Property

        ''' <summary>Position of the tab in the control's tabs (-1 when not in a control)</summary>
        Public ReadOnly Property Index As Integer
            Get
                Return If(Owner Is Nothing, -1, Owner.Tabs.IndexOf(Me))
            End Get
        End Property

        Public Property Selected As Boolean
            Get
                Return Owner IsNot Nothing AndAlso Owner.SelectedTab Is Me
            End Get
            Set(value As Boolean)
                If value AndAlso Owner IsNot Nothing Then Owner.SelectedTab = Me
            End Set
        End Property
    End Class

    ''' <summary>Tabs of a tab control, by position or key.</summary>
    Public Class UltraTabsCollection
        Implements IEnumerable(Of UltraTab)

        Private ReadOnly m_Owner As UltraTabControlBase
        Private ReadOnly m_Items As New List(Of UltraTab)()

        Friend Sub New(ByVal owner As UltraTabControlBase)
            m_Owner = owner
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return m_Items.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As UltraTab
            Get
                Return m_Items(index)
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal key As String) As UltraTab
            Get
                Return m_Items.FirstOrDefault(Function(t) t.Key = key)
            End Get
        End Property

        Public Function IndexOf(ByVal tab As UltraTab) As Integer
            Return m_Items.IndexOf(tab)
        End Function

        Public Sub AddRange(ByVal tabs As UltraTab())
            For Each t As UltraTab In tabs
                t.Owner = m_Owner
                m_Items.Add(t)
            Next
            m_Owner.OnTabsAdded()
        End Sub

        Public Function GetEnumerator() As IEnumerator(Of UltraTab) Implements IEnumerable(Of UltraTab).GetEnumerator
            Return m_Items.GetEnumerator()
        End Function

        Private Function GetEnumerator1() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return m_Items.GetEnumerator()
        End Function
    End Class

    ''' <summary>The controls shown on every tab.</summary>
    Public Class SharedControlsCollection
        Private ReadOnly m_Owner As UltraTabControlBase
        Friend ReadOnly Items As New List(Of Control)()
        Friend Sub New(ByVal owner As UltraTabControlBase)
            m_Owner = owner
        End Sub
        Public Sub AddRange(ByVal controls As Control())
            Items.AddRange(controls)
            m_Owner.PlaceSharedControls()
        End Sub
        Public ReadOnly Property Count As Integer
            Get
                Return Items.Count
            End Get
        End Property
    End Class

    Public Class SelectedTabChangedEventArgs
        Inherits EventArgs
        Public Sub New(ByVal previousSelectedTab As UltraTab, ByVal tab As UltraTab)
            Me.PreviousSelectedTab = previousSelectedTab : Me.Tab = tab
        End Sub
        ''' <summary>The tab now selected</summary>
        Public ReadOnly Property Tab As UltraTab
        Public ReadOnly Property PreviousSelectedTab As UltraTab
    End Class

    ''' <summary>Tab control: a row of tab buttons and the selected tab's page below it.</summary>
    Public Class UltraTabControlBase
        Inherits System.Windows.Forms.Panel
        Implements ISupportInitialize

        Public Event SelectedTabChanged(ByVal sender As Object, ByVal e As SelectedTabChangedEventArgs)

        Private ReadOnly m_Header As FlowLayoutPanel
        Private m_SelectedTab As UltraTab
        Private m_TabSize As Size = Size.Empty

        Public Sub New()
            MyBase.New()
            Tabs = New UltraTabsCollection(Me)
            SharedControls = New SharedControlsCollection(Me)
            m_Header = New FlowLayoutPanel() With {.Dock = DockStyle.Top, .Height = 26, .WrapContents = False, .Margin = Padding.Empty, .Padding = Padding.Empty}
            Me.Controls.Add(m_Header)
        End Sub

        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public ReadOnly Property Tabs As UltraTabsCollection
        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public ReadOnly Property SharedControls As SharedControlsCollection

        Private m_SharedControlsPage As UltraTabSharedControlsPage
        Public Property SharedControlsPage As UltraTabSharedControlsPage
            Get
                Return m_SharedControlsPage
            End Get
            Set(value As UltraTabSharedControlsPage)
                m_SharedControlsPage = value
                If value IsNot Nothing Then value.Visible = False
            End Set
        End Property

        Public Property ActiveTabAppearance As Infragistics.Win.Appearance
        Public Property ClientAreaAppearance As Infragistics.Win.Appearance
        Public Property Appearance As Infragistics.Win.Appearance
        Public Property MaxVisibleTabRows As Integer
        Public Property NavigationStyle As NavigationStyle
        Public Property ScrollButtons As Infragistics.Win.UltraWinTabs.TabScrollButtons
        Public Property TabLayoutStyle As Infragistics.Win.UltraWinTabs.TabLayoutStyle
        Public Property TabOrientation As Infragistics.Win.UltraWinTabs.TabOrientation
        Public Property TabsPerRow As Integer
        Public Property UseFlatMode As Infragistics.Win.DefaultableBoolean
        Public Property UseOsThemes As Infragistics.Win.DefaultableBoolean
        Public Property ViewStyle As ViewStyle

        ''' <summary>The look; the wizard style shows no row of tab buttons (the program picks the page)</summary>
        Public Property Style As UltraTabControlStyle
            Get
                Return m_Style
            End Get
            Set(value As UltraTabControlStyle)
                m_Style = value
                m_Header.Visible = (value <> UltraTabControlStyle.Wizard)
                PerformLayout()
            End Set
        End Property
        Private m_Style As UltraTabControlStyle

        ''' <summary>Size of a tab button (empty: sized to its text)</summary>
        Public Property TabSize As Size
            Get
                Return m_TabSize
            End Get
            Set(value As Size)
                m_TabSize = value
                If value.Height > 0 Then m_Header.Height = value.Height + 2
                RefreshTabs()
            End Set
        End Property

        ''' <summary>The selected tab; setting it shows its page and raises SelectedTabChanged</summary>
        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property SelectedTab As UltraTab
            Get
                Return m_SelectedTab
            End Get
            Set(value As UltraTab)
                If value Is m_SelectedTab Then Return
                Dim previous As UltraTab = m_SelectedTab
                m_SelectedTab = value
                ShowSelectedPage()
                RefreshTabs()
                RaiseEvent SelectedTabChanged(Me, New SelectedTabChangedEventArgs(previous, value))
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            PlaceSharedControls() ' the Designer adds the shared controls to their page after the tabs
        End Sub

        Friend Sub OnTabsAdded()
            If m_SelectedTab Is Nothing Then
                ' the first shown tab is selected from the start (no event, as nothing was selected by the user)
                m_SelectedTab = Tabs.FirstOrDefault(Function(t) t.Visible)
                ShowSelectedPage()
            End If
            RefreshTabs()
        End Sub

        Friend Sub OnTabVisibleChanged(ByVal tab As UltraTab)
            If Not tab.Visible AndAlso tab Is m_SelectedTab Then
                Dim nextTab As UltraTab = Tabs.Skip(tab.Index + 1).FirstOrDefault(Function(t) t.Visible)
                If nextTab Is Nothing Then nextTab = Tabs.FirstOrDefault(Function(t) t.Visible)
                SelectedTab = nextTab
            End If
            RefreshTabs()
        End Sub

        ''' <summary>Shows the page of the selected tab (with the shared controls) and hides the others</summary>
        Private Sub ShowSelectedPage()
            For Each t As UltraTab In Tabs
                If t.TabPage IsNot Nothing AndAlso t IsNot m_SelectedTab Then t.TabPage.Visible = False
            Next
            PlaceSharedControls()
            If m_SelectedTab IsNot Nothing AndAlso m_SelectedTab.TabPage IsNot Nothing Then
                Dim page As UltraTabPageControl = m_SelectedTab.TabPage
                If page.Parent IsNot Me Then Me.Controls.Add(page)
                page.Bounds = PageArea()
                page.Visible = True
                page.BringToFront()
            End If
        End Sub

        Friend Sub PlaceSharedControls()
            If m_SelectedTab Is Nothing OrElse m_SelectedTab.TabPage Is Nothing Then Return
            For Each c As Control In SharedControls.Items
                If c.Parent IsNot m_SelectedTab.TabPage Then m_SelectedTab.TabPage.Controls.Add(c)
            Next
        End Sub

        Private Function PageArea() As Rectangle
            Dim r As Rectangle = Me.ClientRectangle
            Dim header As Integer = If(m_Style = UltraTabControlStyle.Wizard, 0, m_Header.Height)
            Return New Rectangle(r.Left, r.Top + header, r.Width, Math.Max(0, r.Height - header))
        End Function

        ''' <summary>Brings the shared controls onto the selected page once the control shows (a designer may have put
        ''' them on its shared-controls page after naming them shared)</summary>
        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            PlaceSharedControls()
        End Sub

        Protected Overrides Sub OnLayout(levent As LayoutEventArgs)
            MyBase.OnLayout(levent)
            If m_SelectedTab IsNot Nothing AndAlso m_SelectedTab.TabPage IsNot Nothing Then m_SelectedTab.TabPage.Bounds = PageArea()
        End Sub

        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            If TypeOf e.Control Is UltraTabPageControl AndAlso (m_SelectedTab Is Nothing OrElse m_SelectedTab.TabPage IsNot e.Control) Then e.Control.Visible = False
            If TypeOf e.Control Is UltraTabSharedControlsPage Then e.Control.Visible = False
        End Sub

        ''' <summary>Rebuilds the row of tab buttons; a clicked tab button holds the focus, so the selected tab's new button
        ''' takes it (the old one, gone from the form, would keep the keyboard off the form)</summary>
        Friend Sub RefreshTabs()
            Dim focused As Boolean = m_Header.ContainsFocus
            Dim selected As Button = Nothing
            m_Header.SuspendLayout()
            m_Header.Controls.Clear()
            For Each t As UltraTab In Tabs
                If Not t.Visible Then Continue For
                Dim tab As UltraTab = t
                Dim b As New Button() With {.Text = t.Text, .TabStop = False, .FlatStyle = FlatStyle.Flat, .Margin = New Padding(0, 2, 2, 0), .Tag = t}
                If m_TabSize.Width > 0 Then b.Size = New Size(m_TabSize.Width, Math.Max(20, m_TabSize.Height)) Else b.AutoSize = True
                If t Is m_SelectedTab Then
                    b.BackColor = If(ActiveTabAppearance IsNot Nothing AndAlso Not ActiveTabAppearance.BackColor.IsEmpty, ActiveTabAppearance.BackColor, SystemColors.Window)
                    b.Font = New Font(Me.Font, FontStyle.Bold)
                    selected = b
                Else
                    b.BackColor = SystemColors.Control
                End If
                AddHandler b.Click, Sub() SelectedTab = tab
                m_Header.Controls.Add(b)
            Next
            m_Header.ResumeLayout()
            If focused AndAlso selected IsNot Nothing Then selected.Focus()
        End Sub

    End Class

    Public Class UltraTabControl
        Inherits UltraTabControlBase
    End Class

End Namespace
