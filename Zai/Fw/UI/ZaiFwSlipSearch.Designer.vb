Partial Class ZaiFwSlipSearch

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.pnlSearchInfo = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.txtToKashiKamoku = New ZaiFwKamokuHojoIDTextEditor()
        Me.txtFromKashiKamoku = New ZaiFwKamokuHojoIDTextEditor()
        Me.txtToKariKamoku = New ZaiFwKamokuHojoIDTextEditor()
        Me.txtFromKariKamoku = New ZaiFwKamokuHojoIDTextEditor()
        Me.ZaiFwEqualLayoutWithColon3 = New ZaiFwEqualLayoutWithColon()
        Me.ZaiFwEqualLayoutWithColon2 = New ZaiFwEqualLayoutWithColon()
        Me.ZaiFwEqualLayoutWithColon1 = New ZaiFwEqualLayoutWithColon()
        Me.JalnorexLabel20 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtToDay = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLabel21 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtToMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLabel19 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtFromDay = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLabel18 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtFromMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexPanel3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optAnd = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optOr = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.btnDetailedSearch = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.JalnorexLabel40 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLabel44 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLabel46 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.optNonSearch = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optSearch = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.grpSerch = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.pnlSearchInfo.SuspendLayout()
        CType(Me.txtToDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtToMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFromDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFromMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.JalnorexPanel3.SuspendLayout()
        CType(Me.grpSerch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlSearchInfo
        '
        Me.pnlSearchInfo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlSearchInfo.BackColor = System.Drawing.Color.FromArgb(237, 242, 242)
        Me.pnlSearchInfo.Controls.Add(Me.txtToKashiKamoku)
        Me.pnlSearchInfo.Controls.Add(Me.txtFromKashiKamoku)
        Me.pnlSearchInfo.Controls.Add(Me.txtToKariKamoku)
        Me.pnlSearchInfo.Controls.Add(Me.txtFromKariKamoku)
        Me.pnlSearchInfo.Controls.Add(Me.ZaiFwEqualLayoutWithColon3)
        Me.pnlSearchInfo.Controls.Add(Me.ZaiFwEqualLayoutWithColon2)
        Me.pnlSearchInfo.Controls.Add(Me.ZaiFwEqualLayoutWithColon1)
        Me.pnlSearchInfo.Controls.Add(Me.JalnorexLabel20)
        Me.pnlSearchInfo.Controls.Add(Me.txtToDay)
        Me.pnlSearchInfo.Controls.Add(Me.JalnorexLabel21)
        Me.pnlSearchInfo.Controls.Add(Me.txtToMonth)
        Me.pnlSearchInfo.Controls.Add(Me.JalnorexLabel19)
        Me.pnlSearchInfo.Controls.Add(Me.txtFromDay)
        Me.pnlSearchInfo.Controls.Add(Me.JalnorexLabel18)
        Me.pnlSearchInfo.Controls.Add(Me.txtFromMonth)
        Me.pnlSearchInfo.Controls.Add(Me.JalnorexPanel3)
        Me.pnlSearchInfo.Controls.Add(Me.btnDetailedSearch)
        Me.pnlSearchInfo.Controls.Add(Me.JalnorexLabel40)
        Me.pnlSearchInfo.Controls.Add(Me.JalnorexLabel44)
        Me.pnlSearchInfo.Controls.Add(Me.JalnorexLabel46)
        Me.pnlSearchInfo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlSearchInfo.Location = New System.Drawing.Point(7, 46)
        Me.pnlSearchInfo.Name = "pnlSearchInfo"
        Me.pnlSearchInfo.Size = New System.Drawing.Size(464, 130)
        Me.pnlSearchInfo.TabIndex = 2
        '
        'txtToKashiKamoku
        '
        Me.txtToKashiKamoku.HojoGuideData = Nothing
        Me.txtToKashiKamoku.HojoModified = False
        Me.txtToKashiKamoku.IsObeyUseSpaceHojo = False
        Me.txtToKashiKamoku.KamokuGuideData = Nothing
        Me.txtToKashiKamoku.KamokuModified = False
        Me.txtToKashiKamoku.Location = New System.Drawing.Point(220, 56)
        Me.txtToKashiKamoku.Name = "txtToKashiKamoku"
        Me.txtToKashiKamoku.Size = New System.Drawing.Size(96, 20)
        Me.txtToKashiKamoku.TabIndex = 18
        '
        'txtFromKashiKamoku
        '
        Me.txtFromKashiKamoku.HojoGuideData = Nothing
        Me.txtFromKashiKamoku.HojoModified = False
        Me.txtFromKashiKamoku.IsHiddenCodePlaceholder = False
        Me.txtFromKashiKamoku.IsHojoNullSearch = True
        Me.txtFromKashiKamoku.IsObeyUseSpaceHojo = False
        Me.txtFromKashiKamoku.KamokuGuideData = Nothing
        Me.txtFromKashiKamoku.KamokuModified = False
        Me.txtFromKashiKamoku.Location = New System.Drawing.Point(96, 56)
        Me.txtFromKashiKamoku.Name = "txtFromKashiKamoku"
        Me.txtFromKashiKamoku.Size = New System.Drawing.Size(96, 20)
        Me.txtFromKashiKamoku.TabIndex = 16
        '
        'txtToKariKamoku
        '
        Me.txtToKariKamoku.HojoGuideData = Nothing
        Me.txtToKariKamoku.HojoModified = False
        Me.txtToKariKamoku.IsObeyUseSpaceHojo = False
        Me.txtToKariKamoku.KamokuGuideData = Nothing
        Me.txtToKariKamoku.KamokuModified = False
        Me.txtToKariKamoku.Location = New System.Drawing.Point(220, 32)
        Me.txtToKariKamoku.Name = "txtToKariKamoku"
        Me.txtToKariKamoku.Size = New System.Drawing.Size(96, 20)
        Me.txtToKariKamoku.TabIndex = 13
        '
        'txtFromKariKamoku
        '
        Me.txtFromKariKamoku.HojoGuideData = Nothing
        Me.txtFromKariKamoku.HojoModified = False
        Me.txtFromKariKamoku.IsHiddenCodePlaceholder = False
        Me.txtFromKariKamoku.IsHojoNullSearch = True
        Me.txtFromKariKamoku.IsObeyUseSpaceHojo = False
        Me.txtFromKariKamoku.KamokuGuideData = Nothing
        Me.txtFromKariKamoku.KamokuModified = False
        Me.txtFromKariKamoku.Location = New System.Drawing.Point(96, 32)
        Me.txtFromKariKamoku.Name = "txtFromKariKamoku"
        Me.txtFromKariKamoku.Size = New System.Drawing.Size(96, 20)
        Me.txtFromKariKamoku.TabIndex = 11
        '
        'ZaiFwEqualLayoutWithColon3
        '
        Me.ZaiFwEqualLayoutWithColon3.Location = New System.Drawing.Point(4, 58)
        Me.ZaiFwEqualLayoutWithColon3.Name = "ZaiFwEqualLayoutWithColon3"
        Me.ZaiFwEqualLayoutWithColon3.Size = New System.Drawing.Size(92, 20)
        Me.ZaiFwEqualLayoutWithColon3.TabIndex = 15
        Me.ZaiFwEqualLayoutWithColon3.TabStop = False
        Me.ZaiFwEqualLayoutWithColon3.Text = "貸方科目"
        '
        'ZaiFwEqualLayoutWithColon2
        '
        Me.ZaiFwEqualLayoutWithColon2.Location = New System.Drawing.Point(4, 32)
        Me.ZaiFwEqualLayoutWithColon2.Name = "ZaiFwEqualLayoutWithColon2"
        Me.ZaiFwEqualLayoutWithColon2.Size = New System.Drawing.Size(92, 20)
        Me.ZaiFwEqualLayoutWithColon2.TabIndex = 10
        Me.ZaiFwEqualLayoutWithColon2.TabStop = False
        Me.ZaiFwEqualLayoutWithColon2.Text = "借方科目"
        '
        'ZaiFwEqualLayoutWithColon1
        '
        Me.ZaiFwEqualLayoutWithColon1.Location = New System.Drawing.Point(4, 8)
        Me.ZaiFwEqualLayoutWithColon1.Name = "ZaiFwEqualLayoutWithColon1"
        Me.ZaiFwEqualLayoutWithColon1.Size = New System.Drawing.Size(92, 20)
        Me.ZaiFwEqualLayoutWithColon1.TabIndex = 0
        Me.ZaiFwEqualLayoutWithColon1.TabStop = False
        Me.ZaiFwEqualLayoutWithColon1.Text = "日付"
        '
        'JalnorexLabel20
        '
        Me.JalnorexLabel20.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel20.Location = New System.Drawing.Point(300, 12)
        Me.JalnorexLabel20.Name = "JalnorexLabel20"
        Me.JalnorexLabel20.Size = New System.Drawing.Size(18, 16)
        Me.JalnorexLabel20.TabIndex = 9
        Me.JalnorexLabel20.Text = "日"
        '
        'txtToDay
        '
        Me.txtToDay.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtToDay.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtToDay.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtToDay.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtToDay.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtToDay.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtToDay.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtToDay.Location = New System.Drawing.Point(272, 8)
        Me.txtToDay.MaxValue = New Decimal(New Integer() {31, 0, 0, 0})
        Me.txtToDay.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtToDay.Name = "txtToDay"
        Me.txtToDay.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtToDay.Size = New System.Drawing.Size(28, 20)
        Me.txtToDay.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtToDay.TabIndex = 8
        Me.txtToDay.Value = Nothing
        '
        'JalnorexLabel21
        '
        Me.JalnorexLabel21.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel21.Location = New System.Drawing.Point(252, 12)
        Me.JalnorexLabel21.Name = "JalnorexLabel21"
        Me.JalnorexLabel21.Size = New System.Drawing.Size(18, 16)
        Me.JalnorexLabel21.TabIndex = 7
        Me.JalnorexLabel21.Text = "月"
        '
        'txtToMonth
        '
        Me.txtToMonth.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtToMonth.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtToMonth.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtToMonth.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtToMonth.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtToMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtToMonth.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtToMonth.Location = New System.Drawing.Point(220, 8)
        Me.txtToMonth.MaxValue = New Decimal(New Integer() {13, 0, 0, 0})
        Me.txtToMonth.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtToMonth.Name = "txtToMonth"
        Me.txtToMonth.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtToMonth.Size = New System.Drawing.Size(28, 20)
        Me.txtToMonth.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtToMonth.TabIndex = 6
        Me.txtToMonth.Value = Nothing
        '
        'JalnorexLabel19
        '
        Me.JalnorexLabel19.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel19.Location = New System.Drawing.Point(176, 12)
        Me.JalnorexLabel19.Name = "JalnorexLabel19"
        Me.JalnorexLabel19.Size = New System.Drawing.Size(18, 16)
        Me.JalnorexLabel19.TabIndex = 4
        Me.JalnorexLabel19.Text = "日"
        '
        'txtFromDay
        '
        Me.txtFromDay.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFromDay.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFromDay.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtFromDay.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtFromDay.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFromDay.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFromDay.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtFromDay.Location = New System.Drawing.Point(148, 8)
        Me.txtFromDay.MaxValue = New Decimal(New Integer() {31, 0, 0, 0})
        Me.txtFromDay.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFromDay.Name = "txtFromDay"
        Me.txtFromDay.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFromDay.Size = New System.Drawing.Size(28, 20)
        Me.txtFromDay.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFromDay.TabIndex = 3
        Me.txtFromDay.Value = Nothing
        '
        'JalnorexLabel18
        '
        Me.JalnorexLabel18.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel18.Location = New System.Drawing.Point(126, 12)
        Me.JalnorexLabel18.Name = "JalnorexLabel18"
        Me.JalnorexLabel18.Size = New System.Drawing.Size(18, 16)
        Me.JalnorexLabel18.TabIndex = 2
        Me.JalnorexLabel18.Text = "月"
        '
        'txtFromMonth
        '
        Me.txtFromMonth.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFromMonth.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFromMonth.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtFromMonth.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtFromMonth.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFromMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFromMonth.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtFromMonth.Location = New System.Drawing.Point(96, 8)
        Me.txtFromMonth.MaxValue = New Decimal(New Integer() {13, 0, 0, 0})
        Me.txtFromMonth.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFromMonth.Name = "txtFromMonth"
        Me.txtFromMonth.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFromMonth.Size = New System.Drawing.Size(28, 20)
        Me.txtFromMonth.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFromMonth.TabIndex = 1
        Me.txtFromMonth.Value = Nothing
        '
        'JalnorexPanel3
        '
        Me.JalnorexPanel3.Controls.Add(Me.optAnd)
        Me.JalnorexPanel3.Controls.Add(Me.optOr)
        Me.JalnorexPanel3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexPanel3.Location = New System.Drawing.Point(327, 32)
        Me.JalnorexPanel3.Name = "JalnorexPanel3"
        Me.JalnorexPanel3.Size = New System.Drawing.Size(128, 24)
        Me.JalnorexPanel3.TabIndex = 14
        '
        'optAnd
        '
        Me.optAnd.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optAnd.Location = New System.Drawing.Point(68, 4)
        Me.optAnd.Name = "optAnd"
        Me.optAnd.Size = New System.Drawing.Size(56, 20)
        Me.optAnd.TabIndex = 1
        Me.optAnd.Text = "且つ"
        '
        'optOr
        '
        Me.optOr.Checked = True
        Me.optOr.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optOr.Location = New System.Drawing.Point(8, 4)
        Me.optOr.Name = "optOr"
        Me.optOr.Size = New System.Drawing.Size(56, 20)
        Me.optOr.TabIndex = 0
        Me.optOr.TabStop = True
        Me.optOr.Text = "又は"
        '
        'btnDetailedSearch
        '
        Me.btnDetailedSearch.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnDetailedSearch.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnDetailedSearch.ExecuteEnterClick = False
        Me.btnDetailedSearch.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnDetailedSearch.Location = New System.Drawing.Point(336, 90)
        Me.btnDetailedSearch.MoveShiftEnter = True
        Me.btnDetailedSearch.Name = "btnDetailedSearch"
        Me.btnDetailedSearch.Size = New System.Drawing.Size(116, 32)
        Me.btnDetailedSearch.TabIndex = 19
        Me.btnDetailedSearch.Text = "詳細検索設定"
        Me.btnDetailedSearch.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'JalnorexLabel40
        '
        Me.JalnorexLabel40.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel40.Location = New System.Drawing.Point(197, 60)
        Me.JalnorexLabel40.Name = "JalnorexLabel40"
        Me.JalnorexLabel40.Size = New System.Drawing.Size(19, 16)
        Me.JalnorexLabel40.TabIndex = 17
        Me.JalnorexLabel40.Text = "～"
        '
        'JalnorexLabel44
        '
        Me.JalnorexLabel44.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel44.Location = New System.Drawing.Point(197, 36)
        Me.JalnorexLabel44.Name = "JalnorexLabel44"
        Me.JalnorexLabel44.Size = New System.Drawing.Size(19, 16)
        Me.JalnorexLabel44.TabIndex = 12
        Me.JalnorexLabel44.Text = "～"
        '
        'JalnorexLabel46
        '
        Me.JalnorexLabel46.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel46.Location = New System.Drawing.Point(197, 12)
        Me.JalnorexLabel46.Name = "JalnorexLabel46"
        Me.JalnorexLabel46.Size = New System.Drawing.Size(19, 16)
        Me.JalnorexLabel46.TabIndex = 5
        Me.JalnorexLabel46.Text = "～"
        '
        'optNonSearch
        '
        Me.optNonSearch.BackColor = System.Drawing.Color.FromArgb(237, 242, 242)
        Me.optNonSearch.Checked = True
        Me.optNonSearch.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optNonSearch.Location = New System.Drawing.Point(11, 23)
        Me.optNonSearch.Name = "optNonSearch"
        Me.optNonSearch.Size = New System.Drawing.Size(196, 19)
        Me.optNonSearch.TabIndex = 0
        Me.optNonSearch.TabStop = True
        Me.optNonSearch.Text = "伝票検索をおこなわない"
        Me.optNonSearch.UseVisualStyleBackColor = False
        '
        'optSearch
        '
        Me.optSearch.BackColor = System.Drawing.Color.FromArgb(237, 242, 242)
        Me.optSearch.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optSearch.ForeColor = System.Drawing.SystemColors.WindowText
        Me.optSearch.Location = New System.Drawing.Point(231, 23)
        Me.optSearch.Name = "optSearch"
        Me.optSearch.Size = New System.Drawing.Size(172, 19)
        Me.optSearch.TabIndex = 1
        Me.optSearch.Text = "伝票検索をおこなう"
        Me.optSearch.UseVisualStyleBackColor = False
        '
        'grpSerch
        '
        Me.grpSerch.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpSerch.BackColorInternal = System.Drawing.Color.FromArgb(237, 242, 242)
        Me.grpSerch.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.grpSerch.ForeColor = System.Drawing.SystemColors.WindowText
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.grpSerch.HeaderAppearance = Appearance1
        Me.grpSerch.Location = New System.Drawing.Point(2, 3)
        Me.grpSerch.Name = "grpSerch"
        Me.grpSerch.Size = New System.Drawing.Size(474, 178)
        Me.grpSerch.TabIndex = 0
        Me.grpSerch.Text = "伝票検索"
        '
        'ZaiFwSlipSearch
        '
        Me.Controls.Add(Me.pnlSearchInfo)
        Me.Controls.Add(Me.optNonSearch)
        Me.Controls.Add(Me.optSearch)
        Me.Controls.Add(Me.grpSerch)
        Me.Name = "ZaiFwSlipSearch"
        Me.Size = New System.Drawing.Size(480, 184)
        Me.pnlSearchInfo.ResumeLayout(False)
        CType(Me.txtToDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtToMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFromDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFromMonth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JalnorexPanel3.ResumeLayout(False)
        CType(Me.grpSerch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pnlSearchInfo As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents txtToKashiKamoku As ZaiFwKamokuHojoIDTextEditor
    Friend WithEvents txtFromKashiKamoku As ZaiFwKamokuHojoIDTextEditor
    Friend WithEvents txtToKariKamoku As ZaiFwKamokuHojoIDTextEditor
    Friend WithEvents txtFromKariKamoku As ZaiFwKamokuHojoIDTextEditor
    Friend WithEvents ZaiFwEqualLayoutWithColon3 As ZaiFwEqualLayoutWithColon
    Friend WithEvents ZaiFwEqualLayoutWithColon2 As ZaiFwEqualLayoutWithColon
    Friend WithEvents ZaiFwEqualLayoutWithColon1 As ZaiFwEqualLayoutWithColon
    Friend WithEvents JalnorexLabel20 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtToDay As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLabel21 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtToMonth As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLabel19 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtFromDay As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLabel18 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtFromMonth As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexPanel3 As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optAnd As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optOr As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents btnDetailedSearch As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Friend WithEvents JalnorexLabel40 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel44 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel46 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents optNonSearch As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optSearch As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents grpSerch As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox

End Class
