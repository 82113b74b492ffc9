Partial Class frmZaiSwKinoListMenu
    Inherits Jalnorex.Ixvorio.Framework.UI.FormBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txtShoriSelect = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.lblShoriSelect = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.btnmnuClose = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.pnlmnuDisplay = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.btnmnuSwRenzokuSearch = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.btnmnuKcKamokubetsuRengetsuShukei = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.btnmnuKcHibetsushukei = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.btnmnuSwMotochoInput = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.btnmnuSwNikkichoInput = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.btnmnuKcGokeiZandaka1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.lblDisplay = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.pnlmnuKaikeiCheck = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.btnmnuKcYosanJissekiHikaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.btnmnuKcYosanhiRengetsu = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.btnmnuKcKamokuZandakaRengetsu = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.btnmnuKcNikiHikakuShisanKimatsu = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.btnmnuKcNikiHikakuShisanDogetsu = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.btnmnuKcGokeiZandaka2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.btnmnuKcShiwakeErrorCheck = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.btnmnuKcShohizeiUchiwakeCheck = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.btnmnuKcShohizeiErrorCheck = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.lblKaikeiCheck = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.pnlmnuTorokuTeisei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.btnmnuMsKakuninMarkInput = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.btnmnuMsKazeiKubunSortSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.btnmnuMsShiwakeJishoInput = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.btnmnuMsTekiyoInput = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.btnmnuMsHojoKamokuInput = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.btnmnuMsKanjoKamokuInput = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.lblTorokuTeisei = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.pnlmnuInputModeSelect = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.btnmnuSwFukugoInput = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.btnmnuSwSuitochoInput = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.btnmnuSwZaimu2Input = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.lblInputModeSelect = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.pnlmnuInputSetteiKakunin = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.btnmnuSwKinoSelect = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.btnmnuShiwakeMaisu = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.btnmnuInputItemSelect = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.lblInputSetteiKakunin = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.pnlmnuCheckShiryo = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.btnmnuSwNikkeihyoOutput = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.btnmnuSwFurikaeDenpyoOutput = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.btnmnuSwCheckListOutput = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.lblCheckShiryo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.pnlmnuMonthShiryo = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.btnmnuGtSuitochoOutput = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.btnmnuGtRengetsuSonekiOutput = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.btnmnuGtNikiHikakuShisanhyoOutput = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.btnmnuGtShisanhyoOutput = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.btnmnuGtHojoMotochoOutput = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.btnmnuGtMotochoOutput = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.btnmnuGtShiwakeNikkichoOutput = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.lblMonthShiryo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.pnlmnuGtHojoShukeihyoOutput = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.btnmnuGtHojoShukeihyoOutput = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.lblGtHojoShukeihyoOutput = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.pnlmnuKsKanren = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.btnmnuKsSankiHikakuSonekiOutput = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.btnmnuKsHikakuKessanshoOutput = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.btnmnuKsKessanshoOutput = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.lblKsKanren = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.pnlmnuKbGraph = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.btnmnuKbGokiHikakuGraph = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.btnmnuKbSankiTsukiBetuGraph = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.btnmnuKbZChartGraph = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.btnmnuKbSankiHikakuSonekiGraph = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.btnmnuKbSankiHikakuTaishakuGraph = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.btnmnuKbBsPlGraph = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.btnmnuKbGyosekiSuiiGraph = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.btnmnuKbHikakuSonekiGraph = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        Me.lblKbGraph = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.btnmnuInvoiceKeikasochi = New Jalnorex.Ixvorio.Framework.UI.JalnorexMenuButton()
        CType(Me.txtShoriSelect, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlmnuDisplay.SuspendLayout()
        Me.pnlmnuKaikeiCheck.SuspendLayout()
        Me.pnlmnuTorokuTeisei.SuspendLayout()
        Me.pnlmnuInputModeSelect.SuspendLayout()
        Me.pnlmnuInputSetteiKakunin.SuspendLayout()
        Me.pnlmnuCheckShiryo.SuspendLayout()
        Me.pnlmnuMonthShiryo.SuspendLayout()
        Me.pnlmnuGtHojoShukeihyoOutput.SuspendLayout()
        Me.pnlmnuKsKanren.SuspendLayout()
        Me.pnlmnuKbGraph.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtShoriSelect
        '
        Me.txtShoriSelect.AllowSpace = GrapeCity.Win.Input.AllowSpace.None
        Me.txtShoriSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtShoriSelect.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShoriSelect.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShoriSelect.Format = "9"
        Me.txtShoriSelect.HighlightText = True
        Me.txtShoriSelect.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtShoriSelect.Location = New System.Drawing.Point(798, 624)
        Me.txtShoriSelect.MaxLength = 2
        Me.txtShoriSelect.Name = "txtShoriSelect"
        Me.txtShoriSelect.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShoriSelect.Size = New System.Drawing.Size(40, 24)
        Me.txtShoriSelect.TabIndex = 0
        Me.txtShoriSelect.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'lblShoriSelect
        '
        Me.lblShoriSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblShoriSelect.Appearance = Appearance1
        Me.lblShoriSelect.Location = New System.Drawing.Point(727, 624)
        Me.lblShoriSelect.Name = "lblShoriSelect"
        Me.lblShoriSelect.Size = New System.Drawing.Size(72, 24)
        Me.lblShoriSelect.TabIndex = 26
        Me.lblShoriSelect.Text = "処理選択"
        '
        'btnmnuClose
        '
        Appearance7.TextHAlignAsString = "Left"
        Me.btnmnuClose.Appearance = Appearance7
        Me.btnmnuClose.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnmnuClose.ExecuteEnterClick = False
        Me.btnmnuClose.Location = New System.Drawing.Point(582, 572)
        Me.btnmnuClose.MenuNumber = "99"
        Me.btnmnuClose.Name = "btnmnuClose"
        Me.btnmnuClose.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuClose.TabIndex = 10
        Me.btnmnuClose.Text = "99 閉じる"
        Me.btnmnuClose.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'pnlmnuDisplay
        '
        Me.pnlmnuDisplay.Controls.Add(Me.btnmnuSwRenzokuSearch)
        Me.pnlmnuDisplay.Controls.Add(Me.btnmnuKcKamokubetsuRengetsuShukei)
        Me.pnlmnuDisplay.Controls.Add(Me.btnmnuKcHibetsushukei)
        Me.pnlmnuDisplay.Controls.Add(Me.btnmnuSwMotochoInput)
        Me.pnlmnuDisplay.Controls.Add(Me.btnmnuSwNikkichoInput)
        Me.pnlmnuDisplay.Controls.Add(Me.btnmnuKcGokeiZandaka1)
        Me.pnlmnuDisplay.Controls.Add(Me.lblDisplay)
        Me.pnlmnuDisplay.Controls.Add(Me.JalnorexLine1)
        Me.pnlmnuDisplay.Location = New System.Drawing.Point(7, 4)
        Me.pnlmnuDisplay.Name = "pnlmnuDisplay"
        Me.pnlmnuDisplay.Size = New System.Drawing.Size(279, 189)
        Me.pnlmnuDisplay.TabIndex = 1
        '
        'btnmnuSwRenzokuSearch
        '
        Appearance10.TextHAlignAsString = "Left"
        Me.btnmnuSwRenzokuSearch.Appearance = Appearance10
        Me.btnmnuSwRenzokuSearch.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuSwRenzokuSearch.ExecuteEnterClick = False
        Me.btnmnuSwRenzokuSearch.Location = New System.Drawing.Point(7, 157)
        Me.btnmnuSwRenzokuSearch.MenuNumber = "06"
        Me.btnmnuSwRenzokuSearch.Name = "btnmnuSwRenzokuSearch"
        Me.btnmnuSwRenzokuSearch.Size = New System.Drawing.Size(265, 27)
        Me.btnmnuSwRenzokuSearch.TabIndex = 5
        Me.btnmnuSwRenzokuSearch.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuKcKamokubetsuRengetsuShukei
        '
        Appearance13.TextHAlignAsString = "Left"
        Me.btnmnuKcKamokubetsuRengetsuShukei.Appearance = Appearance13
        Me.btnmnuKcKamokubetsuRengetsuShukei.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKcKamokubetsuRengetsuShukei.ExecuteEnterClick = False
        Me.btnmnuKcKamokubetsuRengetsuShukei.Location = New System.Drawing.Point(7, 130)
        Me.btnmnuKcKamokubetsuRengetsuShukei.MenuNumber = "05"
        Me.btnmnuKcKamokubetsuRengetsuShukei.Name = "btnmnuKcKamokubetsuRengetsuShukei"
        Me.btnmnuKcKamokubetsuRengetsuShukei.Size = New System.Drawing.Size(265, 27)
        Me.btnmnuKcKamokubetsuRengetsuShukei.TabIndex = 4
        Me.btnmnuKcKamokubetsuRengetsuShukei.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuKcHibetsushukei
        '
        Appearance22.TextHAlignAsString = "Left"
        Me.btnmnuKcHibetsushukei.Appearance = Appearance22
        Me.btnmnuKcHibetsushukei.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKcHibetsushukei.ExecuteEnterClick = False
        Me.btnmnuKcHibetsushukei.Location = New System.Drawing.Point(7, 103)
        Me.btnmnuKcHibetsushukei.MenuNumber = "04"
        Me.btnmnuKcHibetsushukei.Name = "btnmnuKcHibetsushukei"
        Me.btnmnuKcHibetsushukei.Size = New System.Drawing.Size(265, 27)
        Me.btnmnuKcHibetsushukei.TabIndex = 3
        Me.btnmnuKcHibetsushukei.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuSwMotochoInput
        '
        Appearance23.TextHAlignAsString = "Left"
        Me.btnmnuSwMotochoInput.Appearance = Appearance23
        Me.btnmnuSwMotochoInput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuSwMotochoInput.ExecuteEnterClick = False
        Me.btnmnuSwMotochoInput.Location = New System.Drawing.Point(7, 76)
        Me.btnmnuSwMotochoInput.MenuNumber = "03"
        Me.btnmnuSwMotochoInput.Name = "btnmnuSwMotochoInput"
        Me.btnmnuSwMotochoInput.Size = New System.Drawing.Size(265, 27)
        Me.btnmnuSwMotochoInput.TabIndex = 2
        Me.btnmnuSwMotochoInput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuSwNikkichoInput
        '
        Appearance24.TextHAlignAsString = "Left"
        Me.btnmnuSwNikkichoInput.Appearance = Appearance24
        Me.btnmnuSwNikkichoInput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuSwNikkichoInput.ExecuteEnterClick = False
        Me.btnmnuSwNikkichoInput.Location = New System.Drawing.Point(7, 49)
        Me.btnmnuSwNikkichoInput.MenuNumber = "02"
        Me.btnmnuSwNikkichoInput.Name = "btnmnuSwNikkichoInput"
        Me.btnmnuSwNikkichoInput.Size = New System.Drawing.Size(265, 27)
        Me.btnmnuSwNikkichoInput.TabIndex = 1
        Me.btnmnuSwNikkichoInput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuKcGokeiZandaka1
        '
        Appearance25.TextHAlignAsString = "Left"
        Me.btnmnuKcGokeiZandaka1.Appearance = Appearance25
        Me.btnmnuKcGokeiZandaka1.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKcGokeiZandaka1.ExecuteEnterClick = False
        Me.btnmnuKcGokeiZandaka1.Location = New System.Drawing.Point(7, 22)
        Me.btnmnuKcGokeiZandaka1.MenuNumber = "01"
        Me.btnmnuKcGokeiZandaka1.Name = "btnmnuKcGokeiZandaka1"
        Me.btnmnuKcGokeiZandaka1.Size = New System.Drawing.Size(265, 27)
        Me.btnmnuKcGokeiZandaka1.TabIndex = 0
        Me.btnmnuKcGokeiZandaka1.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblDisplay
        '
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblDisplay.Appearance = Appearance11
        Me.lblDisplay.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblDisplay.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDisplay.Location = New System.Drawing.Point(7, 1)
        Me.lblDisplay.Name = "lblDisplay"
        Me.lblDisplay.Size = New System.Drawing.Size(265, 20)
        Me.lblDisplay.TabIndex = 41
        Me.lblDisplay.Text = "画面表示"
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineColor = System.Drawing.Color.Green
        Me.JalnorexLine1.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RoundCorners
        Me.JalnorexLine1.Location = New System.Drawing.Point(1, 9)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(277, 179)
        Me.JalnorexLine1.TabIndex = 40
        Me.JalnorexLine1.TabStop = False
        '
        'pnlmnuKaikeiCheck
        '
        Me.pnlmnuKaikeiCheck.Controls.Add(Me.btnmnuKcYosanJissekiHikaku)
        Me.pnlmnuKaikeiCheck.Controls.Add(Me.btnmnuKcYosanhiRengetsu)
        Me.pnlmnuKaikeiCheck.Controls.Add(Me.btnmnuKcKamokuZandakaRengetsu)
        Me.pnlmnuKaikeiCheck.Controls.Add(Me.btnmnuKcNikiHikakuShisanKimatsu)
        Me.pnlmnuKaikeiCheck.Controls.Add(Me.btnmnuKcNikiHikakuShisanDogetsu)
        Me.pnlmnuKaikeiCheck.Controls.Add(Me.btnmnuKcGokeiZandaka2)
        Me.pnlmnuKaikeiCheck.Controls.Add(Me.btnmnuKcShiwakeErrorCheck)
        Me.pnlmnuKaikeiCheck.Controls.Add(Me.btnmnuKcShohizeiUchiwakeCheck)
        Me.pnlmnuKaikeiCheck.Controls.Add(Me.btnmnuKcShohizeiErrorCheck)
        Me.pnlmnuKaikeiCheck.Controls.Add(Me.lblKaikeiCheck)
        Me.pnlmnuKaikeiCheck.Controls.Add(Me.JalnorexLine2)
        Me.pnlmnuKaikeiCheck.Location = New System.Drawing.Point(7, 196)
        Me.pnlmnuKaikeiCheck.Name = "pnlmnuKaikeiCheck"
        Me.pnlmnuKaikeiCheck.Size = New System.Drawing.Size(279, 270)
        Me.pnlmnuKaikeiCheck.TabIndex = 2
        '
        'btnmnuKcYosanJissekiHikaku
        '
        Appearance18.TextHAlignAsString = "Left"
        Me.btnmnuKcYosanJissekiHikaku.Appearance = Appearance18
        Me.btnmnuKcYosanJissekiHikaku.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKcYosanJissekiHikaku.ExecuteEnterClick = False
        Me.btnmnuKcYosanJissekiHikaku.Location = New System.Drawing.Point(7, 238)
        Me.btnmnuKcYosanJissekiHikaku.MenuNumber = "19"
        Me.btnmnuKcYosanJissekiHikaku.Name = "btnmnuKcYosanJissekiHikaku"
        Me.btnmnuKcYosanJissekiHikaku.Size = New System.Drawing.Size(265, 27)
        Me.btnmnuKcYosanJissekiHikaku.TabIndex = 8
        Me.btnmnuKcYosanJissekiHikaku.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuKcYosanhiRengetsu
        '
        Appearance19.TextHAlignAsString = "Left"
        Me.btnmnuKcYosanhiRengetsu.Appearance = Appearance19
        Me.btnmnuKcYosanhiRengetsu.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKcYosanhiRengetsu.ExecuteEnterClick = False
        Me.btnmnuKcYosanhiRengetsu.Location = New System.Drawing.Point(7, 211)
        Me.btnmnuKcYosanhiRengetsu.MenuNumber = "18"
        Me.btnmnuKcYosanhiRengetsu.Name = "btnmnuKcYosanhiRengetsu"
        Me.btnmnuKcYosanhiRengetsu.Size = New System.Drawing.Size(265, 27)
        Me.btnmnuKcYosanhiRengetsu.TabIndex = 7
        Me.btnmnuKcYosanhiRengetsu.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuKcKamokuZandakaRengetsu
        '
        Appearance8.TextHAlignAsString = "Left"
        Me.btnmnuKcKamokuZandakaRengetsu.Appearance = Appearance8
        Me.btnmnuKcKamokuZandakaRengetsu.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKcKamokuZandakaRengetsu.ExecuteEnterClick = False
        Me.btnmnuKcKamokuZandakaRengetsu.Location = New System.Drawing.Point(7, 184)
        Me.btnmnuKcKamokuZandakaRengetsu.MenuNumber = "17"
        Me.btnmnuKcKamokuZandakaRengetsu.Name = "btnmnuKcKamokuZandakaRengetsu"
        Me.btnmnuKcKamokuZandakaRengetsu.Size = New System.Drawing.Size(265, 27)
        Me.btnmnuKcKamokuZandakaRengetsu.TabIndex = 6
        Me.btnmnuKcKamokuZandakaRengetsu.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuKcNikiHikakuShisanKimatsu
        '
        Appearance9.TextHAlignAsString = "Left"
        Me.btnmnuKcNikiHikakuShisanKimatsu.Appearance = Appearance9
        Me.btnmnuKcNikiHikakuShisanKimatsu.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKcNikiHikakuShisanKimatsu.ExecuteEnterClick = False
        Me.btnmnuKcNikiHikakuShisanKimatsu.Location = New System.Drawing.Point(7, 157)
        Me.btnmnuKcNikiHikakuShisanKimatsu.MenuNumber = "16"
        Me.btnmnuKcNikiHikakuShisanKimatsu.Name = "btnmnuKcNikiHikakuShisanKimatsu"
        Me.btnmnuKcNikiHikakuShisanKimatsu.Size = New System.Drawing.Size(265, 27)
        Me.btnmnuKcNikiHikakuShisanKimatsu.TabIndex = 5
        Me.btnmnuKcNikiHikakuShisanKimatsu.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuKcNikiHikakuShisanDogetsu
        '
        Appearance20.TextHAlignAsString = "Left"
        Me.btnmnuKcNikiHikakuShisanDogetsu.Appearance = Appearance20
        Me.btnmnuKcNikiHikakuShisanDogetsu.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKcNikiHikakuShisanDogetsu.ExecuteEnterClick = False
        Me.btnmnuKcNikiHikakuShisanDogetsu.Location = New System.Drawing.Point(7, 130)
        Me.btnmnuKcNikiHikakuShisanDogetsu.MenuNumber = "15"
        Me.btnmnuKcNikiHikakuShisanDogetsu.Name = "btnmnuKcNikiHikakuShisanDogetsu"
        Me.btnmnuKcNikiHikakuShisanDogetsu.Size = New System.Drawing.Size(265, 27)
        Me.btnmnuKcNikiHikakuShisanDogetsu.TabIndex = 4
        Me.btnmnuKcNikiHikakuShisanDogetsu.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuKcGokeiZandaka2
        '
        Appearance21.TextHAlignAsString = "Left"
        Me.btnmnuKcGokeiZandaka2.Appearance = Appearance21
        Me.btnmnuKcGokeiZandaka2.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKcGokeiZandaka2.ExecuteEnterClick = False
        Me.btnmnuKcGokeiZandaka2.Location = New System.Drawing.Point(7, 103)
        Me.btnmnuKcGokeiZandaka2.MenuNumber = "14"
        Me.btnmnuKcGokeiZandaka2.Name = "btnmnuKcGokeiZandaka2"
        Me.btnmnuKcGokeiZandaka2.Size = New System.Drawing.Size(265, 27)
        Me.btnmnuKcGokeiZandaka2.TabIndex = 3
        Me.btnmnuKcGokeiZandaka2.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuKcShiwakeErrorCheck
        '
        Appearance27.TextHAlignAsString = "Left"
        Me.btnmnuKcShiwakeErrorCheck.Appearance = Appearance27
        Me.btnmnuKcShiwakeErrorCheck.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKcShiwakeErrorCheck.ExecuteEnterClick = False
        Me.btnmnuKcShiwakeErrorCheck.Location = New System.Drawing.Point(7, 76)
        Me.btnmnuKcShiwakeErrorCheck.MenuNumber = "13"
        Me.btnmnuKcShiwakeErrorCheck.Name = "btnmnuKcShiwakeErrorCheck"
        Me.btnmnuKcShiwakeErrorCheck.Size = New System.Drawing.Size(265, 27)
        Me.btnmnuKcShiwakeErrorCheck.TabIndex = 2
        Me.btnmnuKcShiwakeErrorCheck.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuKcShohizeiUchiwakeCheck
        '
        Appearance28.TextHAlignAsString = "Left"
        Me.btnmnuKcShohizeiUchiwakeCheck.Appearance = Appearance28
        Me.btnmnuKcShohizeiUchiwakeCheck.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKcShohizeiUchiwakeCheck.ExecuteEnterClick = False
        Me.btnmnuKcShohizeiUchiwakeCheck.Location = New System.Drawing.Point(7, 49)
        Me.btnmnuKcShohizeiUchiwakeCheck.MenuNumber = "12"
        Me.btnmnuKcShohizeiUchiwakeCheck.Name = "btnmnuKcShohizeiUchiwakeCheck"
        Me.btnmnuKcShohizeiUchiwakeCheck.Size = New System.Drawing.Size(265, 27)
        Me.btnmnuKcShohizeiUchiwakeCheck.TabIndex = 1
        Me.btnmnuKcShohizeiUchiwakeCheck.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuKcShohizeiErrorCheck
        '
        Appearance29.TextHAlignAsString = "Left"
        Me.btnmnuKcShohizeiErrorCheck.Appearance = Appearance29
        Me.btnmnuKcShohizeiErrorCheck.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKcShohizeiErrorCheck.ExecuteEnterClick = False
        Me.btnmnuKcShohizeiErrorCheck.Location = New System.Drawing.Point(7, 22)
        Me.btnmnuKcShohizeiErrorCheck.MenuNumber = "11"
        Me.btnmnuKcShohizeiErrorCheck.Name = "btnmnuKcShohizeiErrorCheck"
        Me.btnmnuKcShohizeiErrorCheck.Size = New System.Drawing.Size(265, 27)
        Me.btnmnuKcShohizeiErrorCheck.TabIndex = 0
        Me.btnmnuKcShohizeiErrorCheck.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblKaikeiCheck
        '
        Appearance16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblKaikeiCheck.Appearance = Appearance16
        Me.lblKaikeiCheck.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKaikeiCheck.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaikeiCheck.Location = New System.Drawing.Point(7, 1)
        Me.lblKaikeiCheck.Name = "lblKaikeiCheck"
        Me.lblKaikeiCheck.Size = New System.Drawing.Size(265, 20)
        Me.lblKaikeiCheck.TabIndex = 43
        Me.lblKaikeiCheck.Text = "会計チェック"
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineColor = System.Drawing.Color.Green
        Me.JalnorexLine2.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RoundCorners
        Me.JalnorexLine2.Location = New System.Drawing.Point(1, 9)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(277, 260)
        Me.JalnorexLine2.TabIndex = 42
        Me.JalnorexLine2.TabStop = False
        '
        'pnlmnuTorokuTeisei
        '
        Me.pnlmnuTorokuTeisei.Controls.Add(Me.btnmnuMsKakuninMarkInput)
        Me.pnlmnuTorokuTeisei.Controls.Add(Me.btnmnuMsKazeiKubunSortSettei)
        Me.pnlmnuTorokuTeisei.Controls.Add(Me.btnmnuMsShiwakeJishoInput)
        Me.pnlmnuTorokuTeisei.Controls.Add(Me.btnmnuMsTekiyoInput)
        Me.pnlmnuTorokuTeisei.Controls.Add(Me.btnmnuMsHojoKamokuInput)
        Me.pnlmnuTorokuTeisei.Controls.Add(Me.btnmnuMsKanjoKamokuInput)
        Me.pnlmnuTorokuTeisei.Controls.Add(Me.lblTorokuTeisei)
        Me.pnlmnuTorokuTeisei.Controls.Add(Me.JalnorexLine3)
        Me.pnlmnuTorokuTeisei.Location = New System.Drawing.Point(7, 469)
        Me.pnlmnuTorokuTeisei.Name = "pnlmnuTorokuTeisei"
        Me.pnlmnuTorokuTeisei.Size = New System.Drawing.Size(279, 189)
        Me.pnlmnuTorokuTeisei.TabIndex = 3
        '
        'btnmnuMsKakuninMarkInput
        '
        Appearance31.TextHAlignAsString = "Left"
        Me.btnmnuMsKakuninMarkInput.Appearance = Appearance31
        Me.btnmnuMsKakuninMarkInput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuMsKakuninMarkInput.ExecuteEnterClick = False
        Me.btnmnuMsKakuninMarkInput.Location = New System.Drawing.Point(7, 157)
        Me.btnmnuMsKakuninMarkInput.MenuNumber = "26"
        Me.btnmnuMsKakuninMarkInput.Name = "btnmnuMsKakuninMarkInput"
        Me.btnmnuMsKakuninMarkInput.Size = New System.Drawing.Size(265, 27)
        Me.btnmnuMsKakuninMarkInput.TabIndex = 5
        Me.btnmnuMsKakuninMarkInput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuMsKazeiKubunSortSettei
        '
        Appearance32.TextHAlignAsString = "Left"
        Me.btnmnuMsKazeiKubunSortSettei.Appearance = Appearance32
        Me.btnmnuMsKazeiKubunSortSettei.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuMsKazeiKubunSortSettei.ExecuteEnterClick = False
        Me.btnmnuMsKazeiKubunSortSettei.Location = New System.Drawing.Point(7, 130)
        Me.btnmnuMsKazeiKubunSortSettei.MenuNumber = "25"
        Me.btnmnuMsKazeiKubunSortSettei.Name = "btnmnuMsKazeiKubunSortSettei"
        Me.btnmnuMsKazeiKubunSortSettei.Size = New System.Drawing.Size(265, 27)
        Me.btnmnuMsKazeiKubunSortSettei.TabIndex = 4
        Me.btnmnuMsKazeiKubunSortSettei.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuMsShiwakeJishoInput
        '
        Appearance33.TextHAlignAsString = "Left"
        Me.btnmnuMsShiwakeJishoInput.Appearance = Appearance33
        Me.btnmnuMsShiwakeJishoInput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuMsShiwakeJishoInput.ExecuteEnterClick = False
        Me.btnmnuMsShiwakeJishoInput.Location = New System.Drawing.Point(7, 103)
        Me.btnmnuMsShiwakeJishoInput.MenuNumber = "24"
        Me.btnmnuMsShiwakeJishoInput.Name = "btnmnuMsShiwakeJishoInput"
        Me.btnmnuMsShiwakeJishoInput.Size = New System.Drawing.Size(265, 27)
        Me.btnmnuMsShiwakeJishoInput.TabIndex = 3
        Me.btnmnuMsShiwakeJishoInput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuMsTekiyoInput
        '
        Appearance34.TextHAlignAsString = "Left"
        Me.btnmnuMsTekiyoInput.Appearance = Appearance34
        Me.btnmnuMsTekiyoInput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuMsTekiyoInput.ExecuteEnterClick = False
        Me.btnmnuMsTekiyoInput.Location = New System.Drawing.Point(7, 76)
        Me.btnmnuMsTekiyoInput.MenuNumber = "23"
        Me.btnmnuMsTekiyoInput.Name = "btnmnuMsTekiyoInput"
        Me.btnmnuMsTekiyoInput.Size = New System.Drawing.Size(265, 27)
        Me.btnmnuMsTekiyoInput.TabIndex = 2
        Me.btnmnuMsTekiyoInput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuMsHojoKamokuInput
        '
        Appearance35.TextHAlignAsString = "Left"
        Me.btnmnuMsHojoKamokuInput.Appearance = Appearance35
        Me.btnmnuMsHojoKamokuInput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuMsHojoKamokuInput.ExecuteEnterClick = False
        Me.btnmnuMsHojoKamokuInput.Location = New System.Drawing.Point(7, 49)
        Me.btnmnuMsHojoKamokuInput.MenuNumber = "22"
        Me.btnmnuMsHojoKamokuInput.Name = "btnmnuMsHojoKamokuInput"
        Me.btnmnuMsHojoKamokuInput.Size = New System.Drawing.Size(265, 27)
        Me.btnmnuMsHojoKamokuInput.TabIndex = 1
        Me.btnmnuMsHojoKamokuInput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuMsKanjoKamokuInput
        '
        Appearance36.TextHAlignAsString = "Left"
        Me.btnmnuMsKanjoKamokuInput.Appearance = Appearance36
        Me.btnmnuMsKanjoKamokuInput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuMsKanjoKamokuInput.ExecuteEnterClick = False
        Me.btnmnuMsKanjoKamokuInput.Location = New System.Drawing.Point(7, 22)
        Me.btnmnuMsKanjoKamokuInput.MenuNumber = "21"
        Me.btnmnuMsKanjoKamokuInput.Name = "btnmnuMsKanjoKamokuInput"
        Me.btnmnuMsKanjoKamokuInput.Size = New System.Drawing.Size(265, 27)
        Me.btnmnuMsKanjoKamokuInput.TabIndex = 0
        Me.btnmnuMsKanjoKamokuInput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblTorokuTeisei
        '
        Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblTorokuTeisei.Appearance = Appearance12
        Me.lblTorokuTeisei.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTorokuTeisei.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTorokuTeisei.Location = New System.Drawing.Point(7, 1)
        Me.lblTorokuTeisei.Name = "lblTorokuTeisei"
        Me.lblTorokuTeisei.Size = New System.Drawing.Size(265, 20)
        Me.lblTorokuTeisei.TabIndex = 54
        Me.lblTorokuTeisei.Text = "登録・訂正"
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineColor = System.Drawing.Color.Green
        Me.JalnorexLine3.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RoundCorners
        Me.JalnorexLine3.Location = New System.Drawing.Point(1, 9)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(277, 179)
        Me.JalnorexLine3.TabIndex = 53
        Me.JalnorexLine3.TabStop = False
        '
        'pnlmnuInputModeSelect
        '
        Me.pnlmnuInputModeSelect.Controls.Add(Me.btnmnuSwFukugoInput)
        Me.pnlmnuInputModeSelect.Controls.Add(Me.btnmnuSwSuitochoInput)
        Me.pnlmnuInputModeSelect.Controls.Add(Me.btnmnuSwZaimu2Input)
        Me.pnlmnuInputModeSelect.Controls.Add(Me.lblInputModeSelect)
        Me.pnlmnuInputModeSelect.Controls.Add(Me.JalnorexLine4)
        Me.pnlmnuInputModeSelect.Location = New System.Drawing.Point(290, 4)
        Me.pnlmnuInputModeSelect.Name = "pnlmnuInputModeSelect"
        Me.pnlmnuInputModeSelect.Size = New System.Drawing.Size(279, 189)
        Me.pnlmnuInputModeSelect.TabIndex = 4
        '
        'btnmnuSwFukugoInput
        '
        Appearance37.TextHAlignAsString = "Left"
        Me.btnmnuSwFukugoInput.Appearance = Appearance37
        Me.btnmnuSwFukugoInput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuSwFukugoInput.ExecuteEnterClick = False
        Me.btnmnuSwFukugoInput.Location = New System.Drawing.Point(7, 76)
        Me.btnmnuSwFukugoInput.MenuNumber = "33"
        Me.btnmnuSwFukugoInput.Name = "btnmnuSwFukugoInput"
        Me.btnmnuSwFukugoInput.Size = New System.Drawing.Size(265, 27)
        Me.btnmnuSwFukugoInput.TabIndex = 2
        Me.btnmnuSwFukugoInput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuSwSuitochoInput
        '
        Appearance38.TextHAlignAsString = "Left"
        Me.btnmnuSwSuitochoInput.Appearance = Appearance38
        Me.btnmnuSwSuitochoInput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuSwSuitochoInput.ExecuteEnterClick = False
        Me.btnmnuSwSuitochoInput.Location = New System.Drawing.Point(7, 49)
        Me.btnmnuSwSuitochoInput.MenuNumber = "32"
        Me.btnmnuSwSuitochoInput.Name = "btnmnuSwSuitochoInput"
        Me.btnmnuSwSuitochoInput.Size = New System.Drawing.Size(265, 27)
        Me.btnmnuSwSuitochoInput.TabIndex = 1
        Me.btnmnuSwSuitochoInput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuSwZaimu2Input
        '
        Appearance39.TextHAlignAsString = "Left"
        Me.btnmnuSwZaimu2Input.Appearance = Appearance39
        Me.btnmnuSwZaimu2Input.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuSwZaimu2Input.ExecuteEnterClick = False
        Me.btnmnuSwZaimu2Input.Location = New System.Drawing.Point(7, 22)
        Me.btnmnuSwZaimu2Input.MenuNumber = "31"
        Me.btnmnuSwZaimu2Input.Name = "btnmnuSwZaimu2Input"
        Me.btnmnuSwZaimu2Input.Size = New System.Drawing.Size(265, 27)
        Me.btnmnuSwZaimu2Input.TabIndex = 0
        Me.btnmnuSwZaimu2Input.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblInputModeSelect
        '
        Appearance26.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance26.TextHAlignAsString = "Center"
        Appearance26.TextVAlignAsString = "Middle"
        Me.lblInputModeSelect.Appearance = Appearance26
        Me.lblInputModeSelect.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblInputModeSelect.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInputModeSelect.Location = New System.Drawing.Point(7, 1)
        Me.lblInputModeSelect.Name = "lblInputModeSelect"
        Me.lblInputModeSelect.Size = New System.Drawing.Size(265, 20)
        Me.lblInputModeSelect.TabIndex = 56
        Me.lblInputModeSelect.Text = "入力形式選択"
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineColor = System.Drawing.Color.Green
        Me.JalnorexLine4.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RoundCorners
        Me.JalnorexLine4.Location = New System.Drawing.Point(1, 9)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(277, 179)
        Me.JalnorexLine4.TabIndex = 55
        Me.JalnorexLine4.TabStop = False
        '
        'pnlmnuInputSetteiKakunin
        '
        Me.pnlmnuInputSetteiKakunin.Controls.Add(Me.btnmnuInvoiceKeikasochi)
        Me.pnlmnuInputSetteiKakunin.Controls.Add(Me.btnmnuSwKinoSelect)
        Me.pnlmnuInputSetteiKakunin.Controls.Add(Me.btnmnuShiwakeMaisu)
        Me.pnlmnuInputSetteiKakunin.Controls.Add(Me.btnmnuInputItemSelect)
        Me.pnlmnuInputSetteiKakunin.Controls.Add(Me.lblInputSetteiKakunin)
        Me.pnlmnuInputSetteiKakunin.Controls.Add(Me.JalnorexLine5)
        Me.pnlmnuInputSetteiKakunin.Location = New System.Drawing.Point(290, 196)
        Me.pnlmnuInputSetteiKakunin.Name = "pnlmnuInputSetteiKakunin"
        Me.pnlmnuInputSetteiKakunin.Size = New System.Drawing.Size(279, 133)
        Me.pnlmnuInputSetteiKakunin.TabIndex = 5
        '
        'btnmnuSwKinoSelect
        '
        Appearance52.TextHAlignAsString = "Left"
        Me.btnmnuSwKinoSelect.Appearance = Appearance52
        Me.btnmnuSwKinoSelect.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuSwKinoSelect.ExecuteEnterClick = False
        Me.btnmnuSwKinoSelect.Location = New System.Drawing.Point(7, 103)
        Me.btnmnuSwKinoSelect.MenuNumber = "44"
        Me.btnmnuSwKinoSelect.Name = "btnmnuSwKinoSelect"
        Me.btnmnuSwKinoSelect.Size = New System.Drawing.Size(265, 27)
        Me.btnmnuSwKinoSelect.TabIndex = 3
        Me.btnmnuSwKinoSelect.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuShiwakeMaisu
        '
        Appearance53.TextHAlignAsString = "Left"
        Me.btnmnuShiwakeMaisu.Appearance = Appearance53
        Me.btnmnuShiwakeMaisu.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuShiwakeMaisu.ExecuteEnterClick = False
        Me.btnmnuShiwakeMaisu.Location = New System.Drawing.Point(7, 49)
        Me.btnmnuShiwakeMaisu.MenuNumber = "42"
        Me.btnmnuShiwakeMaisu.Name = "btnmnuShiwakeMaisu"
        Me.btnmnuShiwakeMaisu.Size = New System.Drawing.Size(265, 27)
        Me.btnmnuShiwakeMaisu.TabIndex = 1
        Me.btnmnuShiwakeMaisu.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuInputItemSelect
        '
        Appearance54.TextHAlignAsString = "Left"
        Me.btnmnuInputItemSelect.Appearance = Appearance54
        Me.btnmnuInputItemSelect.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuInputItemSelect.ExecuteEnterClick = False
        Me.btnmnuInputItemSelect.Location = New System.Drawing.Point(7, 22)
        Me.btnmnuInputItemSelect.MenuNumber = "41"
        Me.btnmnuInputItemSelect.Name = "btnmnuInputItemSelect"
        Me.btnmnuInputItemSelect.Size = New System.Drawing.Size(265, 27)
        Me.btnmnuInputItemSelect.TabIndex = 0
        Me.btnmnuInputItemSelect.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblInputSetteiKakunin
        '
        Appearance56.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance56.TextHAlignAsString = "Center"
        Appearance56.TextVAlignAsString = "Middle"
        Me.lblInputSetteiKakunin.Appearance = Appearance56
        Me.lblInputSetteiKakunin.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblInputSetteiKakunin.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInputSetteiKakunin.Location = New System.Drawing.Point(7, 1)
        Me.lblInputSetteiKakunin.Name = "lblInputSetteiKakunin"
        Me.lblInputSetteiKakunin.Size = New System.Drawing.Size(265, 20)
        Me.lblInputSetteiKakunin.TabIndex = 58
        Me.lblInputSetteiKakunin.Text = "入力設定・確認"
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineColor = System.Drawing.Color.Green
        Me.JalnorexLine5.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RoundCorners
        Me.JalnorexLine5.Location = New System.Drawing.Point(1, 9)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(277, 124)
        Me.JalnorexLine5.TabIndex = 57
        Me.JalnorexLine5.TabStop = False
        '
        'pnlmnuCheckShiryo
        '
        Me.pnlmnuCheckShiryo.Controls.Add(Me.btnmnuSwNikkeihyoOutput)
        Me.pnlmnuCheckShiryo.Controls.Add(Me.btnmnuSwFurikaeDenpyoOutput)
        Me.pnlmnuCheckShiryo.Controls.Add(Me.btnmnuSwCheckListOutput)
        Me.pnlmnuCheckShiryo.Controls.Add(Me.lblCheckShiryo)
        Me.pnlmnuCheckShiryo.Controls.Add(Me.JalnorexLine6)
        Me.pnlmnuCheckShiryo.Location = New System.Drawing.Point(290, 331)
        Me.pnlmnuCheckShiryo.Name = "pnlmnuCheckShiryo"
        Me.pnlmnuCheckShiryo.Size = New System.Drawing.Size(279, 108)
        Me.pnlmnuCheckShiryo.TabIndex = 6
        '
        'btnmnuSwNikkeihyoOutput
        '
        Appearance40.TextHAlignAsString = "Left"
        Me.btnmnuSwNikkeihyoOutput.Appearance = Appearance40
        Me.btnmnuSwNikkeihyoOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuSwNikkeihyoOutput.ExecuteEnterClick = False
        Me.btnmnuSwNikkeihyoOutput.Location = New System.Drawing.Point(7, 76)
        Me.btnmnuSwNikkeihyoOutput.MenuNumber = "53"
        Me.btnmnuSwNikkeihyoOutput.Name = "btnmnuSwNikkeihyoOutput"
        Me.btnmnuSwNikkeihyoOutput.Size = New System.Drawing.Size(265, 27)
        Me.btnmnuSwNikkeihyoOutput.TabIndex = 2
        Me.btnmnuSwNikkeihyoOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuSwFurikaeDenpyoOutput
        '
        Appearance41.TextHAlignAsString = "Left"
        Me.btnmnuSwFurikaeDenpyoOutput.Appearance = Appearance41
        Me.btnmnuSwFurikaeDenpyoOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuSwFurikaeDenpyoOutput.ExecuteEnterClick = False
        Me.btnmnuSwFurikaeDenpyoOutput.Location = New System.Drawing.Point(7, 49)
        Me.btnmnuSwFurikaeDenpyoOutput.MenuNumber = "52"
        Me.btnmnuSwFurikaeDenpyoOutput.Name = "btnmnuSwFurikaeDenpyoOutput"
        Me.btnmnuSwFurikaeDenpyoOutput.Size = New System.Drawing.Size(265, 27)
        Me.btnmnuSwFurikaeDenpyoOutput.TabIndex = 1
        Me.btnmnuSwFurikaeDenpyoOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuSwCheckListOutput
        '
        Appearance43.TextHAlignAsString = "Left"
        Me.btnmnuSwCheckListOutput.Appearance = Appearance43
        Me.btnmnuSwCheckListOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuSwCheckListOutput.ExecuteEnterClick = False
        Me.btnmnuSwCheckListOutput.Location = New System.Drawing.Point(7, 22)
        Me.btnmnuSwCheckListOutput.MenuNumber = "51"
        Me.btnmnuSwCheckListOutput.Name = "btnmnuSwCheckListOutput"
        Me.btnmnuSwCheckListOutput.Size = New System.Drawing.Size(265, 27)
        Me.btnmnuSwCheckListOutput.TabIndex = 0
        Me.btnmnuSwCheckListOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblCheckShiryo
        '
        Appearance17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblCheckShiryo.Appearance = Appearance17
        Me.lblCheckShiryo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblCheckShiryo.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCheckShiryo.Location = New System.Drawing.Point(7, 1)
        Me.lblCheckShiryo.Name = "lblCheckShiryo"
        Me.lblCheckShiryo.Size = New System.Drawing.Size(265, 20)
        Me.lblCheckShiryo.TabIndex = 60
        Me.lblCheckShiryo.Text = "チェック資料"
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineColor = System.Drawing.Color.Green
        Me.JalnorexLine6.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RoundCorners
        Me.JalnorexLine6.Location = New System.Drawing.Point(1, 9)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(277, 98)
        Me.JalnorexLine6.TabIndex = 59
        Me.JalnorexLine6.TabStop = False
        '
        'pnlmnuMonthShiryo
        '
        Me.pnlmnuMonthShiryo.Controls.Add(Me.btnmnuGtSuitochoOutput)
        Me.pnlmnuMonthShiryo.Controls.Add(Me.btnmnuGtRengetsuSonekiOutput)
        Me.pnlmnuMonthShiryo.Controls.Add(Me.btnmnuGtNikiHikakuShisanhyoOutput)
        Me.pnlmnuMonthShiryo.Controls.Add(Me.btnmnuGtShisanhyoOutput)
        Me.pnlmnuMonthShiryo.Controls.Add(Me.btnmnuGtHojoMotochoOutput)
        Me.pnlmnuMonthShiryo.Controls.Add(Me.btnmnuGtMotochoOutput)
        Me.pnlmnuMonthShiryo.Controls.Add(Me.btnmnuGtShiwakeNikkichoOutput)
        Me.pnlmnuMonthShiryo.Controls.Add(Me.lblMonthShiryo)
        Me.pnlmnuMonthShiryo.Controls.Add(Me.JalnorexLine7)
        Me.pnlmnuMonthShiryo.Location = New System.Drawing.Point(290, 442)
        Me.pnlmnuMonthShiryo.Name = "pnlmnuMonthShiryo"
        Me.pnlmnuMonthShiryo.Size = New System.Drawing.Size(279, 216)
        Me.pnlmnuMonthShiryo.TabIndex = 7
        '
        'btnmnuGtSuitochoOutput
        '
        Appearance45.TextHAlignAsString = "Left"
        Me.btnmnuGtSuitochoOutput.Appearance = Appearance45
        Me.btnmnuGtSuitochoOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuGtSuitochoOutput.ExecuteEnterClick = False
        Me.btnmnuGtSuitochoOutput.Location = New System.Drawing.Point(7, 184)
        Me.btnmnuGtSuitochoOutput.MenuNumber = "67"
        Me.btnmnuGtSuitochoOutput.Name = "btnmnuGtSuitochoOutput"
        Me.btnmnuGtSuitochoOutput.Size = New System.Drawing.Size(265, 27)
        Me.btnmnuGtSuitochoOutput.TabIndex = 6
        Me.btnmnuGtSuitochoOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuGtRengetsuSonekiOutput
        '
        Appearance46.TextHAlignAsString = "Left"
        Me.btnmnuGtRengetsuSonekiOutput.Appearance = Appearance46
        Me.btnmnuGtRengetsuSonekiOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuGtRengetsuSonekiOutput.ExecuteEnterClick = False
        Me.btnmnuGtRengetsuSonekiOutput.Location = New System.Drawing.Point(7, 157)
        Me.btnmnuGtRengetsuSonekiOutput.MenuNumber = "66"
        Me.btnmnuGtRengetsuSonekiOutput.Name = "btnmnuGtRengetsuSonekiOutput"
        Me.btnmnuGtRengetsuSonekiOutput.Size = New System.Drawing.Size(265, 27)
        Me.btnmnuGtRengetsuSonekiOutput.TabIndex = 5
        Me.btnmnuGtRengetsuSonekiOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuGtNikiHikakuShisanhyoOutput
        '
        Appearance47.TextHAlignAsString = "Left"
        Me.btnmnuGtNikiHikakuShisanhyoOutput.Appearance = Appearance47
        Me.btnmnuGtNikiHikakuShisanhyoOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuGtNikiHikakuShisanhyoOutput.ExecuteEnterClick = False
        Me.btnmnuGtNikiHikakuShisanhyoOutput.Location = New System.Drawing.Point(7, 130)
        Me.btnmnuGtNikiHikakuShisanhyoOutput.MenuNumber = "65"
        Me.btnmnuGtNikiHikakuShisanhyoOutput.Name = "btnmnuGtNikiHikakuShisanhyoOutput"
        Me.btnmnuGtNikiHikakuShisanhyoOutput.Size = New System.Drawing.Size(265, 27)
        Me.btnmnuGtNikiHikakuShisanhyoOutput.TabIndex = 4
        Me.btnmnuGtNikiHikakuShisanhyoOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuGtShisanhyoOutput
        '
        Appearance58.TextHAlignAsString = "Left"
        Me.btnmnuGtShisanhyoOutput.Appearance = Appearance58
        Me.btnmnuGtShisanhyoOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuGtShisanhyoOutput.ExecuteEnterClick = False
        Me.btnmnuGtShisanhyoOutput.Location = New System.Drawing.Point(7, 103)
        Me.btnmnuGtShisanhyoOutput.MenuNumber = "64"
        Me.btnmnuGtShisanhyoOutput.Name = "btnmnuGtShisanhyoOutput"
        Me.btnmnuGtShisanhyoOutput.Size = New System.Drawing.Size(265, 27)
        Me.btnmnuGtShisanhyoOutput.TabIndex = 3
        Me.btnmnuGtShisanhyoOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuGtHojoMotochoOutput
        '
        Appearance60.TextHAlignAsString = "Left"
        Me.btnmnuGtHojoMotochoOutput.Appearance = Appearance60
        Me.btnmnuGtHojoMotochoOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuGtHojoMotochoOutput.ExecuteEnterClick = False
        Me.btnmnuGtHojoMotochoOutput.Location = New System.Drawing.Point(7, 76)
        Me.btnmnuGtHojoMotochoOutput.MenuNumber = "63"
        Me.btnmnuGtHojoMotochoOutput.Name = "btnmnuGtHojoMotochoOutput"
        Me.btnmnuGtHojoMotochoOutput.Size = New System.Drawing.Size(265, 27)
        Me.btnmnuGtHojoMotochoOutput.TabIndex = 2
        Me.btnmnuGtHojoMotochoOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuGtMotochoOutput
        '
        Appearance62.TextHAlignAsString = "Left"
        Me.btnmnuGtMotochoOutput.Appearance = Appearance62
        Me.btnmnuGtMotochoOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuGtMotochoOutput.ExecuteEnterClick = False
        Me.btnmnuGtMotochoOutput.Location = New System.Drawing.Point(7, 49)
        Me.btnmnuGtMotochoOutput.MenuNumber = "62"
        Me.btnmnuGtMotochoOutput.Name = "btnmnuGtMotochoOutput"
        Me.btnmnuGtMotochoOutput.Size = New System.Drawing.Size(265, 27)
        Me.btnmnuGtMotochoOutput.TabIndex = 1
        Me.btnmnuGtMotochoOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuGtShiwakeNikkichoOutput
        '
        Appearance64.TextHAlignAsString = "Left"
        Me.btnmnuGtShiwakeNikkichoOutput.Appearance = Appearance64
        Me.btnmnuGtShiwakeNikkichoOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuGtShiwakeNikkichoOutput.ExecuteEnterClick = False
        Me.btnmnuGtShiwakeNikkichoOutput.Location = New System.Drawing.Point(7, 22)
        Me.btnmnuGtShiwakeNikkichoOutput.MenuNumber = "61"
        Me.btnmnuGtShiwakeNikkichoOutput.Name = "btnmnuGtShiwakeNikkichoOutput"
        Me.btnmnuGtShiwakeNikkichoOutput.Size = New System.Drawing.Size(265, 27)
        Me.btnmnuGtShiwakeNikkichoOutput.TabIndex = 0
        Me.btnmnuGtShiwakeNikkichoOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblMonthShiryo
        '
        Appearance61.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance61.TextHAlignAsString = "Center"
        Appearance61.TextVAlignAsString = "Middle"
        Me.lblMonthShiryo.Appearance = Appearance61
        Me.lblMonthShiryo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblMonthShiryo.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMonthShiryo.Location = New System.Drawing.Point(7, 1)
        Me.lblMonthShiryo.Name = "lblMonthShiryo"
        Me.lblMonthShiryo.Size = New System.Drawing.Size(265, 20)
        Me.lblMonthShiryo.TabIndex = 62
        Me.lblMonthShiryo.Text = "月次資料"
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineColor = System.Drawing.Color.Green
        Me.JalnorexLine7.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RoundCorners
        Me.JalnorexLine7.Location = New System.Drawing.Point(1, 9)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(277, 206)
        Me.JalnorexLine7.TabIndex = 61
        Me.JalnorexLine7.TabStop = False
        '
        'pnlmnuGtHojoShukeihyoOutput
        '
        Me.pnlmnuGtHojoShukeihyoOutput.Controls.Add(Me.btnmnuGtHojoShukeihyoOutput)
        Me.pnlmnuGtHojoShukeihyoOutput.Controls.Add(Me.lblGtHojoShukeihyoOutput)
        Me.pnlmnuGtHojoShukeihyoOutput.Controls.Add(Me.JalnorexLine8)
        Me.pnlmnuGtHojoShukeihyoOutput.Location = New System.Drawing.Point(575, 4)
        Me.pnlmnuGtHojoShukeihyoOutput.Name = "pnlmnuGtHojoShukeihyoOutput"
        Me.pnlmnuGtHojoShukeihyoOutput.Size = New System.Drawing.Size(279, 54)
        Me.pnlmnuGtHojoShukeihyoOutput.TabIndex = 8
        '
        'btnmnuGtHojoShukeihyoOutput
        '
        Appearance65.TextHAlignAsString = "Left"
        Me.btnmnuGtHojoShukeihyoOutput.Appearance = Appearance65
        Me.btnmnuGtHojoShukeihyoOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuGtHojoShukeihyoOutput.ExecuteEnterClick = False
        Me.btnmnuGtHojoShukeihyoOutput.Location = New System.Drawing.Point(7, 22)
        Me.btnmnuGtHojoShukeihyoOutput.MenuNumber = "71"
        Me.btnmnuGtHojoShukeihyoOutput.Name = "btnmnuGtHojoShukeihyoOutput"
        Me.btnmnuGtHojoShukeihyoOutput.Size = New System.Drawing.Size(265, 26)
        Me.btnmnuGtHojoShukeihyoOutput.TabIndex = 0
        Me.btnmnuGtHojoShukeihyoOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblGtHojoShukeihyoOutput
        '
        Appearance67.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance67.TextHAlignAsString = "Center"
        Appearance67.TextVAlignAsString = "Middle"
        Me.lblGtHojoShukeihyoOutput.Appearance = Appearance67
        Me.lblGtHojoShukeihyoOutput.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblGtHojoShukeihyoOutput.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGtHojoShukeihyoOutput.Location = New System.Drawing.Point(7, 1)
        Me.lblGtHojoShukeihyoOutput.Name = "lblGtHojoShukeihyoOutput"
        Me.lblGtHojoShukeihyoOutput.Size = New System.Drawing.Size(265, 20)
        Me.lblGtHojoShukeihyoOutput.TabIndex = 64
        Me.lblGtHojoShukeihyoOutput.Text = "補助集計表"
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineColor = System.Drawing.Color.Green
        Me.JalnorexLine8.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RoundCorners
        Me.JalnorexLine8.Location = New System.Drawing.Point(1, 9)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(277, 44)
        Me.JalnorexLine8.TabIndex = 63
        Me.JalnorexLine8.TabStop = False
        '
        'pnlmnuKsKanren
        '
        Me.pnlmnuKsKanren.Controls.Add(Me.btnmnuKsSankiHikakuSonekiOutput)
        Me.pnlmnuKsKanren.Controls.Add(Me.btnmnuKsHikakuKessanshoOutput)
        Me.pnlmnuKsKanren.Controls.Add(Me.btnmnuKsKessanshoOutput)
        Me.pnlmnuKsKanren.Controls.Add(Me.lblKsKanren)
        Me.pnlmnuKsKanren.Controls.Add(Me.JalnorexLine9)
        Me.pnlmnuKsKanren.Location = New System.Drawing.Point(575, 72)
        Me.pnlmnuKsKanren.Name = "pnlmnuKsKanren"
        Me.pnlmnuKsKanren.Size = New System.Drawing.Size(279, 108)
        Me.pnlmnuKsKanren.TabIndex = 9
        '
        'btnmnuKsSankiHikakuSonekiOutput
        '
        Appearance55.TextHAlignAsString = "Left"
        Me.btnmnuKsSankiHikakuSonekiOutput.Appearance = Appearance55
        Me.btnmnuKsSankiHikakuSonekiOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKsSankiHikakuSonekiOutput.ExecuteEnterClick = False
        Me.btnmnuKsSankiHikakuSonekiOutput.Location = New System.Drawing.Point(7, 76)
        Me.btnmnuKsSankiHikakuSonekiOutput.MenuNumber = "83"
        Me.btnmnuKsSankiHikakuSonekiOutput.Name = "btnmnuKsSankiHikakuSonekiOutput"
        Me.btnmnuKsSankiHikakuSonekiOutput.Size = New System.Drawing.Size(265, 27)
        Me.btnmnuKsSankiHikakuSonekiOutput.TabIndex = 2
        Me.btnmnuKsSankiHikakuSonekiOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuKsHikakuKessanshoOutput
        '
        Appearance57.TextHAlignAsString = "Left"
        Me.btnmnuKsHikakuKessanshoOutput.Appearance = Appearance57
        Me.btnmnuKsHikakuKessanshoOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKsHikakuKessanshoOutput.ExecuteEnterClick = False
        Me.btnmnuKsHikakuKessanshoOutput.Location = New System.Drawing.Point(7, 49)
        Me.btnmnuKsHikakuKessanshoOutput.MenuNumber = "82"
        Me.btnmnuKsHikakuKessanshoOutput.Name = "btnmnuKsHikakuKessanshoOutput"
        Me.btnmnuKsHikakuKessanshoOutput.Size = New System.Drawing.Size(265, 27)
        Me.btnmnuKsHikakuKessanshoOutput.TabIndex = 1
        Me.btnmnuKsHikakuKessanshoOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuKsKessanshoOutput
        '
        Appearance66.TextHAlignAsString = "Left"
        Me.btnmnuKsKessanshoOutput.Appearance = Appearance66
        Me.btnmnuKsKessanshoOutput.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKsKessanshoOutput.ExecuteEnterClick = False
        Me.btnmnuKsKessanshoOutput.Location = New System.Drawing.Point(7, 22)
        Me.btnmnuKsKessanshoOutput.MenuNumber = "81"
        Me.btnmnuKsKessanshoOutput.Name = "btnmnuKsKessanshoOutput"
        Me.btnmnuKsKessanshoOutput.Size = New System.Drawing.Size(265, 27)
        Me.btnmnuKsKessanshoOutput.TabIndex = 0
        Me.btnmnuKsKessanshoOutput.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblKsKanren
        '
        Appearance68.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance68.TextHAlignAsString = "Center"
        Appearance68.TextVAlignAsString = "Middle"
        Me.lblKsKanren.Appearance = Appearance68
        Me.lblKsKanren.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKsKanren.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKsKanren.Location = New System.Drawing.Point(7, 1)
        Me.lblKsKanren.Name = "lblKsKanren"
        Me.lblKsKanren.Size = New System.Drawing.Size(265, 20)
        Me.lblKsKanren.TabIndex = 66
        Me.lblKsKanren.Text = "決算書関連"
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineColor = System.Drawing.Color.Green
        Me.JalnorexLine9.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RoundCorners
        Me.JalnorexLine9.Location = New System.Drawing.Point(1, 9)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(277, 98)
        Me.JalnorexLine9.TabIndex = 65
        Me.JalnorexLine9.TabStop = False
        '
        'pnlmnuKbGraph
        '
        Me.pnlmnuKbGraph.Controls.Add(Me.btnmnuKbGokiHikakuGraph)
        Me.pnlmnuKbGraph.Controls.Add(Me.btnmnuKbSankiTsukiBetuGraph)
        Me.pnlmnuKbGraph.Controls.Add(Me.btnmnuKbZChartGraph)
        Me.pnlmnuKbGraph.Controls.Add(Me.btnmnuKbSankiHikakuSonekiGraph)
        Me.pnlmnuKbGraph.Controls.Add(Me.btnmnuKbSankiHikakuTaishakuGraph)
        Me.pnlmnuKbGraph.Controls.Add(Me.btnmnuKbBsPlGraph)
        Me.pnlmnuKbGraph.Controls.Add(Me.btnmnuKbGyosekiSuiiGraph)
        Me.pnlmnuKbGraph.Controls.Add(Me.btnmnuKbHikakuSonekiGraph)
        Me.pnlmnuKbGraph.Controls.Add(Me.lblKbGraph)
        Me.pnlmnuKbGraph.Controls.Add(Me.JalnorexLine10)
        Me.pnlmnuKbGraph.Location = New System.Drawing.Point(575, 196)
        Me.pnlmnuKbGraph.Name = "pnlmnuKbGraph"
        Me.pnlmnuKbGraph.Size = New System.Drawing.Size(279, 243)
        Me.pnlmnuKbGraph.TabIndex = 10
        '
        'btnmnuKbGokiHikakuGraph
        '
        Appearance69.TextHAlignAsString = "Left"
        Me.btnmnuKbGokiHikakuGraph.Appearance = Appearance69
        Me.btnmnuKbGokiHikakuGraph.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKbGokiHikakuGraph.ExecuteEnterClick = False
        Me.btnmnuKbGokiHikakuGraph.Location = New System.Drawing.Point(7, 211)
        Me.btnmnuKbGokiHikakuGraph.MenuNumber = "98"
        Me.btnmnuKbGokiHikakuGraph.Name = "btnmnuKbGokiHikakuGraph"
        Me.btnmnuKbGokiHikakuGraph.Size = New System.Drawing.Size(265, 27)
        Me.btnmnuKbGokiHikakuGraph.TabIndex = 7
        Me.btnmnuKbGokiHikakuGraph.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuKbSankiTsukiBetuGraph
        '
        Appearance48.TextHAlignAsString = "Left"
        Me.btnmnuKbSankiTsukiBetuGraph.Appearance = Appearance48
        Me.btnmnuKbSankiTsukiBetuGraph.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKbSankiTsukiBetuGraph.ExecuteEnterClick = False
        Me.btnmnuKbSankiTsukiBetuGraph.Location = New System.Drawing.Point(7, 184)
        Me.btnmnuKbSankiTsukiBetuGraph.MenuNumber = "97"
        Me.btnmnuKbSankiTsukiBetuGraph.Name = "btnmnuKbSankiTsukiBetuGraph"
        Me.btnmnuKbSankiTsukiBetuGraph.Size = New System.Drawing.Size(265, 27)
        Me.btnmnuKbSankiTsukiBetuGraph.TabIndex = 6
        Me.btnmnuKbSankiTsukiBetuGraph.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuKbZChartGraph
        '
        Appearance49.TextHAlignAsString = "Left"
        Me.btnmnuKbZChartGraph.Appearance = Appearance49
        Me.btnmnuKbZChartGraph.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKbZChartGraph.ExecuteEnterClick = False
        Me.btnmnuKbZChartGraph.Location = New System.Drawing.Point(7, 157)
        Me.btnmnuKbZChartGraph.MenuNumber = "96"
        Me.btnmnuKbZChartGraph.Name = "btnmnuKbZChartGraph"
        Me.btnmnuKbZChartGraph.Size = New System.Drawing.Size(265, 27)
        Me.btnmnuKbZChartGraph.TabIndex = 5
        Me.btnmnuKbZChartGraph.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuKbSankiHikakuSonekiGraph
        '
        Appearance59.TextHAlignAsString = "Left"
        Me.btnmnuKbSankiHikakuSonekiGraph.Appearance = Appearance59
        Me.btnmnuKbSankiHikakuSonekiGraph.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKbSankiHikakuSonekiGraph.ExecuteEnterClick = False
        Me.btnmnuKbSankiHikakuSonekiGraph.Location = New System.Drawing.Point(7, 130)
        Me.btnmnuKbSankiHikakuSonekiGraph.MenuNumber = "95"
        Me.btnmnuKbSankiHikakuSonekiGraph.Name = "btnmnuKbSankiHikakuSonekiGraph"
        Me.btnmnuKbSankiHikakuSonekiGraph.Size = New System.Drawing.Size(265, 27)
        Me.btnmnuKbSankiHikakuSonekiGraph.TabIndex = 4
        Me.btnmnuKbSankiHikakuSonekiGraph.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuKbSankiHikakuTaishakuGraph
        '
        Appearance30.TextHAlignAsString = "Left"
        Me.btnmnuKbSankiHikakuTaishakuGraph.Appearance = Appearance30
        Me.btnmnuKbSankiHikakuTaishakuGraph.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKbSankiHikakuTaishakuGraph.ExecuteEnterClick = False
        Me.btnmnuKbSankiHikakuTaishakuGraph.Location = New System.Drawing.Point(7, 103)
        Me.btnmnuKbSankiHikakuTaishakuGraph.MenuNumber = "94"
        Me.btnmnuKbSankiHikakuTaishakuGraph.Name = "btnmnuKbSankiHikakuTaishakuGraph"
        Me.btnmnuKbSankiHikakuTaishakuGraph.Size = New System.Drawing.Size(265, 27)
        Me.btnmnuKbSankiHikakuTaishakuGraph.TabIndex = 3
        Me.btnmnuKbSankiHikakuTaishakuGraph.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuKbBsPlGraph
        '
        Appearance50.TextHAlignAsString = "Left"
        Me.btnmnuKbBsPlGraph.Appearance = Appearance50
        Me.btnmnuKbBsPlGraph.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKbBsPlGraph.ExecuteEnterClick = False
        Me.btnmnuKbBsPlGraph.Location = New System.Drawing.Point(7, 76)
        Me.btnmnuKbBsPlGraph.MenuNumber = "93"
        Me.btnmnuKbBsPlGraph.Name = "btnmnuKbBsPlGraph"
        Me.btnmnuKbBsPlGraph.Size = New System.Drawing.Size(265, 27)
        Me.btnmnuKbBsPlGraph.TabIndex = 2
        Me.btnmnuKbBsPlGraph.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuKbGyosekiSuiiGraph
        '
        Appearance71.TextHAlignAsString = "Left"
        Me.btnmnuKbGyosekiSuiiGraph.Appearance = Appearance71
        Me.btnmnuKbGyosekiSuiiGraph.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKbGyosekiSuiiGraph.ExecuteEnterClick = False
        Me.btnmnuKbGyosekiSuiiGraph.Location = New System.Drawing.Point(7, 49)
        Me.btnmnuKbGyosekiSuiiGraph.MenuNumber = "92"
        Me.btnmnuKbGyosekiSuiiGraph.Name = "btnmnuKbGyosekiSuiiGraph"
        Me.btnmnuKbGyosekiSuiiGraph.Size = New System.Drawing.Size(265, 27)
        Me.btnmnuKbGyosekiSuiiGraph.TabIndex = 1
        Me.btnmnuKbGyosekiSuiiGraph.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnmnuKbHikakuSonekiGraph
        '
        Appearance44.TextHAlignAsString = "Left"
        Me.btnmnuKbHikakuSonekiGraph.Appearance = Appearance44
        Me.btnmnuKbHikakuSonekiGraph.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuKbHikakuSonekiGraph.ExecuteEnterClick = False
        Me.btnmnuKbHikakuSonekiGraph.Location = New System.Drawing.Point(7, 22)
        Me.btnmnuKbHikakuSonekiGraph.MenuNumber = "91"
        Me.btnmnuKbHikakuSonekiGraph.Name = "btnmnuKbHikakuSonekiGraph"
        Me.btnmnuKbHikakuSonekiGraph.Size = New System.Drawing.Size(265, 27)
        Me.btnmnuKbHikakuSonekiGraph.TabIndex = 0
        Me.btnmnuKbHikakuSonekiGraph.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblKbGraph
        '
        Appearance51.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance51.TextHAlignAsString = "Center"
        Appearance51.TextVAlignAsString = "Middle"
        Me.lblKbGraph.Appearance = Appearance51
        Me.lblKbGraph.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKbGraph.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKbGraph.Location = New System.Drawing.Point(7, 1)
        Me.lblKbGraph.Name = "lblKbGraph"
        Me.lblKbGraph.Size = New System.Drawing.Size(265, 20)
        Me.lblKbGraph.TabIndex = 68
        Me.lblKbGraph.Text = "グラフ資料"
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineColor = System.Drawing.Color.Green
        Me.JalnorexLine10.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.RoundCorners
        Me.JalnorexLine10.Location = New System.Drawing.Point(1, 9)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(277, 233)
        Me.JalnorexLine10.TabIndex = 67
        Me.JalnorexLine10.TabStop = False
        '
        'btnmnuInvoiceKeikasochi
        '
        Appearance42.TextHAlignAsString = "Left"
        Me.btnmnuInvoiceKeikasochi.Appearance = Appearance42
        Me.btnmnuInvoiceKeikasochi.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnmnuInvoiceKeikasochi.ExecuteEnterClick = False
        Me.btnmnuInvoiceKeikasochi.Location = New System.Drawing.Point(7, 76)
        Me.btnmnuInvoiceKeikasochi.MenuNumber = "43"
        Me.btnmnuInvoiceKeikasochi.Name = "btnmnuInvoiceKeikasochi"
        Me.btnmnuInvoiceKeikasochi.Size = New System.Drawing.Size(265, 27)
        Me.btnmnuInvoiceKeikasochi.TabIndex = 2
        Me.btnmnuInvoiceKeikasochi.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'frmZaiSwKinoListMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnmnuClose
        Me.ClientSize = New System.Drawing.Size(859, 665)
        Me.Controls.Add(Me.pnlmnuKbGraph)
        Me.Controls.Add(Me.pnlmnuKsKanren)
        Me.Controls.Add(Me.pnlmnuGtHojoShukeihyoOutput)
        Me.Controls.Add(Me.pnlmnuMonthShiryo)
        Me.Controls.Add(Me.pnlmnuCheckShiryo)
        Me.Controls.Add(Me.pnlmnuInputSetteiKakunin)
        Me.Controls.Add(Me.pnlmnuInputModeSelect)
        Me.Controls.Add(Me.pnlmnuTorokuTeisei)
        Me.Controls.Add(Me.pnlmnuKaikeiCheck)
        Me.Controls.Add(Me.pnlmnuDisplay)
        Me.Controls.Add(Me.btnmnuClose)
        Me.Controls.Add(Me.txtShoriSelect)
        Me.Controls.Add(Me.lblShoriSelect)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmZaiSwKinoListMenu"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "機能一覧メニュー"
        CType(Me.txtShoriSelect, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlmnuDisplay.ResumeLayout(False)
        Me.pnlmnuKaikeiCheck.ResumeLayout(False)
        Me.pnlmnuTorokuTeisei.ResumeLayout(False)
        Me.pnlmnuInputModeSelect.ResumeLayout(False)
        Me.pnlmnuInputSetteiKakunin.ResumeLayout(False)
        Me.pnlmnuCheckShiryo.ResumeLayout(False)
        Me.pnlmnuMonthShiryo.ResumeLayout(False)
        Me.pnlmnuGtHojoShukeihyoOutput.ResumeLayout(False)
        Me.pnlmnuKsKanren.ResumeLayout(False)
        Me.pnlmnuKbGraph.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
