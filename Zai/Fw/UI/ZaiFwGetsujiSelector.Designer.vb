Partial Class ZaiFwGetsujiSelector
    Inherits ZaiFwUserControlBase

    'UserControl は、コンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
            If Me.Timer1 IsNot Nothing Then
                Me.Timer1.Stop()
                Me.Timer1.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.BasePanel = New System.Windows.Forms.Panel()
        Me.btnKikan = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.CmbGetujiNenjiSelect = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        Me.MonthPanel = New System.Windows.Forms.Panel()
        Me.Button1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.Button2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.Button3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.Button4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.Button5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.Button6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.Button7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.Button8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.Button9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.Button10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.Button11 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.Button12 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.Button13 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.KikanLabel = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.NextMonthPanel = New System.Windows.Forms.Panel()
        Me.Button14 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.Button15 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.Button16 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.Timer1 = New System.Timers.Timer()
        Me.UltraToolTipManager1 = New Infragistics.Win.UltraWinToolTip.UltraToolTipManager(Me.components)
        Me.BasePanel.SuspendLayout()
        CType(Me.CmbGetujiNenjiSelect, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MonthPanel.SuspendLayout()
        Me.NextMonthPanel.SuspendLayout()
        CType(Me.Timer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BasePanel
        '
        Me.BasePanel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BasePanel.BackColor = System.Drawing.Color.Transparent
        Me.BasePanel.Controls.Add(Me.btnKikan)
        Me.BasePanel.Controls.Add(Me.CmbGetujiNenjiSelect)
        Me.BasePanel.Controls.Add(Me.MonthPanel)
        Me.BasePanel.Controls.Add(Me.KikanLabel)
        Me.BasePanel.Controls.Add(Me.NextMonthPanel)
        Me.BasePanel.Location = New System.Drawing.Point(4, 0)
        Me.BasePanel.Name = "BasePanel"
        Me.BasePanel.Size = New System.Drawing.Size(848, 24)
        Me.BasePanel.TabIndex = 17
        '
        'btnKikan
        '
        Me.btnKikan.AcceptsFocus = False
        Me.btnKikan.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnKikan.Location = New System.Drawing.Point(93, 0)
        Me.btnKikan.Name = "btnKikan"
        Me.btnKikan.Size = New System.Drawing.Size(57, 24)
        Me.btnKikan.TabIndex = 19
        Me.btnKikan.Text = "期間(S)"
        Me.btnKikan.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'CmbGetujiNenjiSelect
        '
        Me.CmbGetujiNenjiSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CmbGetujiNenjiSelect.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbGetujiNenjiSelect.DropDownWidth = 84
        Me.CmbGetujiNenjiSelect.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CmbGetujiNenjiSelect.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {
            New GrapeCity.Win.Input.ComboItem(0, Nothing, "月次", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True),
            New GrapeCity.Win.Input.ComboItem(0, Nothing, "月次決算", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True),
            New GrapeCity.Win.Input.ComboItem(0, Nothing, "年次", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.CmbGetujiNenjiSelect.Location = New System.Drawing.Point(4, 0)
        Me.CmbGetujiNenjiSelect.Name = "CmbGetujiNenjiSelect"
        Me.CmbGetujiNenjiSelect.SelectedItem = New GrapeCity.Win.Input.ComboItem(0, Nothing, "月次", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)
        Me.CmbGetujiNenjiSelect.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.CmbGetujiNenjiSelect.Size = New System.Drawing.Size(88, 24)
        Me.CmbGetujiNenjiSelect.TabIndex = 0
        Me.CmbGetujiNenjiSelect.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.CmbGetujiNenjiSelect.Value = "月次"
        '
        'MonthPanel
        '
        Me.MonthPanel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MonthPanel.BackColor = System.Drawing.Color.Transparent
        Me.MonthPanel.Controls.Add(Me.Button1)
        Me.MonthPanel.Controls.Add(Me.Button2)
        Me.MonthPanel.Controls.Add(Me.Button3)
        Me.MonthPanel.Controls.Add(Me.Button4)
        Me.MonthPanel.Controls.Add(Me.Button5)
        Me.MonthPanel.Controls.Add(Me.Button6)
        Me.MonthPanel.Controls.Add(Me.Button7)
        Me.MonthPanel.Controls.Add(Me.Button8)
        Me.MonthPanel.Controls.Add(Me.Button9)
        Me.MonthPanel.Controls.Add(Me.Button10)
        Me.MonthPanel.Controls.Add(Me.Button11)
        Me.MonthPanel.Controls.Add(Me.Button12)
        Me.MonthPanel.Controls.Add(Me.Button13)
        Me.MonthPanel.Location = New System.Drawing.Point(152, 0)
        Me.MonthPanel.Name = "MonthPanel"
        Me.MonthPanel.Size = New System.Drawing.Size(528, 24)
        Me.MonthPanel.TabIndex = 7
        '
        'Button1
        '
        Appearance1.ImageBackground = My.Resources.LockIconToki
        Appearance1.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.Button1.Appearance = Appearance1
        Me.Button1.BackColorInternal = System.Drawing.Color.LightYellow
        Me.Button1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.Button1.Font = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Me.Button1.Location = New System.Drawing.Point(0, 0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(40, 24)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "4月"
        '
        'Button2
        '
        Appearance2.ImageBackground = My.Resources.LockIconToki
        Appearance2.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.Button2.Appearance = Appearance2
        Me.Button2.BackColorInternal = System.Drawing.Color.LightYellow
        Me.Button2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.Button2.Font = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Me.Button2.Location = New System.Drawing.Point(40, 0)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(40, 24)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "5月"
        '
        'Button3
        '
        Appearance3.ImageBackground = My.Resources.LockIconToki
        Appearance3.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.Button3.Appearance = Appearance3
        Me.Button3.BackColorInternal = System.Drawing.Color.LightYellow
        Me.Button3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.Button3.Font = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Me.Button3.Location = New System.Drawing.Point(80, 0)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(40, 24)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "6月"
        '
        'Button4
        '
        Appearance4.ImageBackground = My.Resources.LockIconToki
        Appearance4.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.Button4.Appearance = Appearance4
        Me.Button4.BackColorInternal = System.Drawing.Color.LightYellow
        Me.Button4.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.Button4.Font = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Me.Button4.Location = New System.Drawing.Point(120, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(40, 24)
        Me.Button4.TabIndex = 3
        Me.Button4.Text = "7月"
        '
        'Button5
        '
        Appearance5.ImageBackground = My.Resources.LockIconToki
        Appearance5.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.Button5.Appearance = Appearance5
        Me.Button5.BackColorInternal = System.Drawing.Color.LightYellow
        Me.Button5.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.Button5.Font = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Me.Button5.Location = New System.Drawing.Point(160, 0)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(40, 24)
        Me.Button5.TabIndex = 4
        Me.Button5.Text = "8月"
        '
        'Button6
        '
        Appearance6.ImageBackground = My.Resources.LockIconToki
        Appearance6.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.Button6.Appearance = Appearance6
        Me.Button6.BackColorInternal = System.Drawing.Color.LightYellow
        Me.Button6.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.Button6.Font = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Me.Button6.Location = New System.Drawing.Point(200, 0)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(40, 24)
        Me.Button6.TabIndex = 5
        Me.Button6.Text = "9月"
        '
        'Button7
        '
        Appearance7.ImageBackground = My.Resources.LockIconToki
        Appearance7.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.Button7.Appearance = Appearance7
        Me.Button7.BackColorInternal = System.Drawing.Color.LightYellow
        Me.Button7.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.Button7.Font = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Me.Button7.Location = New System.Drawing.Point(240, 0)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(40, 24)
        Me.Button7.TabIndex = 6
        Me.Button7.Text = "10月"
        '
        'Button8
        '
        Appearance8.ImageBackground = My.Resources.LockIconToki
        Appearance8.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.Button8.Appearance = Appearance8
        Me.Button8.BackColorInternal = System.Drawing.Color.LightYellow
        Me.Button8.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.Button8.Font = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Me.Button8.Location = New System.Drawing.Point(280, 0)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(40, 24)
        Me.Button8.TabIndex = 7
        Me.Button8.Text = "11月"
        '
        'Button9
        '
        Appearance9.ImageBackground = My.Resources.LockIconToki
        Appearance9.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.Button9.Appearance = Appearance9
        Me.Button9.BackColorInternal = System.Drawing.Color.LightYellow
        Me.Button9.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.Button9.Font = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Me.Button9.Location = New System.Drawing.Point(320, 0)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(40, 24)
        Me.Button9.TabIndex = 8
        Me.Button9.Text = "12月"
        '
        'Button10
        '
        Appearance10.ImageBackground = My.Resources.LockIconToki
        Appearance10.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.Button10.Appearance = Appearance10
        Me.Button10.BackColorInternal = System.Drawing.Color.LightYellow
        Me.Button10.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.Button10.Font = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Me.Button10.Location = New System.Drawing.Point(360, 0)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(40, 24)
        Me.Button10.TabIndex = 9
        Me.Button10.Text = "1月"
        '
        'Button11
        '
        Appearance11.ImageBackground = My.Resources.LockIconToki
        Appearance11.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.Button11.Appearance = Appearance11
        Me.Button11.BackColorInternal = System.Drawing.Color.LightYellow
        Me.Button11.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.Button11.Font = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Me.Button11.Location = New System.Drawing.Point(400, 0)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(40, 24)
        Me.Button11.TabIndex = 10
        Me.Button11.Text = "2月"
        '
        'Button12
        '
        Appearance12.ImageBackground = My.Resources.LockIconToki
        Appearance12.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.Button12.Appearance = Appearance12
        Me.Button12.BackColorInternal = System.Drawing.Color.LightYellow
        Me.Button12.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.Button12.Font = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Me.Button12.Location = New System.Drawing.Point(440, 0)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(40, 24)
        Me.Button12.TabIndex = 11
        Me.Button12.Text = "3月"
        '
        'Button13
        '
        Appearance13.ImageBackground = My.Resources.LockIconToki
        Appearance13.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.Button13.Appearance = Appearance13
        Me.Button13.BackColorInternal = System.Drawing.Color.LightYellow
        Me.Button13.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.Button13.Font = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Me.Button13.Location = New System.Drawing.Point(480, 0)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(40, 24)
        Me.Button13.TabIndex = 12
        Me.Button13.Text = "決算"
        '
        'KikanLabel
        '
        Me.KikanLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.KikanLabel.Appearance = Appearance14
        Me.KikanLabel.Font = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Me.KikanLabel.Location = New System.Drawing.Point(104, 1)
        Me.KikanLabel.Name = "KikanLabel"
        Me.KikanLabel.Size = New System.Drawing.Size(40, 22)
        Me.KikanLabel.TabIndex = 11
        Me.KikanLabel.Text = "期間"
        '
        'NextMonthPanel
        '
        Me.NextMonthPanel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NextMonthPanel.BackColor = System.Drawing.Color.Transparent
        Me.NextMonthPanel.Controls.Add(Me.Button14)
        Me.NextMonthPanel.Controls.Add(Me.Button15)
        Me.NextMonthPanel.Controls.Add(Me.Button16)
        Me.NextMonthPanel.Location = New System.Drawing.Point(680, 0)
        Me.NextMonthPanel.Name = "NextMonthPanel"
        Me.NextMonthPanel.Size = New System.Drawing.Size(168, 24)
        Me.NextMonthPanel.TabIndex = 17
        '
        'Button14
        '
        Appearance15.ImageBackground = My.Resources.LockIconYokuki
        Appearance15.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.Button14.Appearance = Appearance15
        Me.Button14.BackColorInternal = System.Drawing.Color.LightYellow
        Me.Button14.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.Button14.Font = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Me.Button14.Location = New System.Drawing.Point(0, 0)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(56, 24)
        Me.Button14.TabIndex = 13
        Me.Button14.Text = "翌4月"
        '
        'Button15
        '
        Appearance16.ImageBackground = My.Resources.LockIconYokuki
        Appearance16.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.Button15.Appearance = Appearance16
        Me.Button15.BackColorInternal = System.Drawing.Color.LightYellow
        Me.Button15.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.Button15.Font = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Me.Button15.Location = New System.Drawing.Point(56, 0)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(56, 24)
        Me.Button15.TabIndex = 14
        Me.Button15.Text = "翌5月"
        '
        'Button16
        '
        Appearance17.ImageBackground = My.Resources.LockIconYokuki
        Appearance17.ImageBackgroundAlpha = Infragistics.Win.Alpha.Transparent
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.Button16.Appearance = Appearance17
        Me.Button16.BackColorInternal = System.Drawing.Color.LightYellow
        Me.Button16.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Raised
        Me.Button16.Font = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Me.Button16.Location = New System.Drawing.Point(112, 0)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(56, 24)
        Me.Button16.TabIndex = 15
        Me.Button16.Text = "翌6月"
        '
        'Timer1
        '
        Me.Timer1.AutoReset = False
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 60.0R
        Me.Timer1.SynchronizingObject = Me
        '
        'UltraToolTipManager1
        '
        Me.UltraToolTipManager1.ContainingControl = Me
        '
        'ZaiFwGetsujiSelector
        '
        Me.Controls.Add(Me.BasePanel)
        Me.Name = "ZaiFwGetsujiSelector"
        Me.Size = New System.Drawing.Size(856, 24)
        Me.BasePanel.ResumeLayout(False)
        CType(Me.CmbGetujiNenjiSelect, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MonthPanel.ResumeLayout(False)
        Me.NextMonthPanel.ResumeLayout(False)
        CType(Me.Timer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Private WithEvents Timer1 As System.Timers.Timer
    Protected WithEvents CmbGetujiNenjiSelect As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    Protected WithEvents MonthPanel As System.Windows.Forms.Panel
    Protected WithEvents NextMonthPanel As System.Windows.Forms.Panel
    Protected WithEvents KikanLabel As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Protected WithEvents BasePanel As System.Windows.Forms.Panel
    Protected WithEvents Button1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Protected WithEvents Button2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Protected WithEvents Button3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Protected WithEvents Button4 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Protected WithEvents Button5 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Protected WithEvents Button6 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Protected WithEvents Button7 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Protected WithEvents Button8 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Protected WithEvents Button9 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Protected WithEvents Button10 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Protected WithEvents Button11 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Protected WithEvents Button12 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Protected WithEvents Button13 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Protected WithEvents Button14 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Protected WithEvents Button15 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents btnKikan As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Friend WithEvents UltraToolTipManager1 As Infragistics.Win.UltraWinToolTip.UltraToolTipManager
    Protected WithEvents Button16 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
End Class
