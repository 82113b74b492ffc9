Option Strict Off
Option Explicit On

Partial Public Class frmZaiSpIkkatsuChikan
	Inherits Jalnorex.Ixvorio.Framework.UI.FormBase

	'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
	'Windows フォーム デザイナーを使用して変更できます。  
	'コード エディターを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
        Dim appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiSpIkkatsuChikan))
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.gpbIkkatsuChikan = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.txtToKessanKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFromKessanKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblGetsujiKessanDenpyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblTsujoDenpyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKessanKbnRightArrow = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.uclKessanKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclToZeiritsuKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwZeiRitsuKbnComboEditor
        Me.lblZeiritsuKbnRightArrow = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.uclFromZeiritsuKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwZeiRitsuKbnComboEditor
        Me.uclToKazeiKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKazeiKbnTextEditor
        Me.lblKazeiKbnRightArrow = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.uclFromKazeiKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKazeiKbnTextEditor
        Me.txtToTekiyo = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTekiyoTextEditor
        Me.lblTekiyoRightArrow = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtFromTekiyo = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTekiyoTextEditor
        Me.txtToKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblKingakuRightArrow = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtFromKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblDayRightArrow = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtToDay = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFromDay = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblMonthRightArrow = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtToMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFromMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.uclToBumonCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor
        Me.lblBumonCodeRightArrow = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.uclFromBumonCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor
        Me.lblKamokuHojoCodeRightArrow = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.uclToKamokuHojoCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
        Me.uclFromKamokuHojoCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
        Me.uclKazeiKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclTekiyo = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclKingaku = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclBumonCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclKamokuHojoCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclDay = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclZeiritsuKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.pnlIkkatsuChikan = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.btnClose = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton
        Me.btnChikan = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton
        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
        CType(Me.gpbIkkatsuChikan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbIkkatsuChikan.SuspendLayout()
        CType(Me.txtToKessanKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFromKessanKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtToKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFromKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtToDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFromDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtToMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFromMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlIkkatsuChikan.SuspendLayout()
        Me.SuspendLayout()
        '
        'gpbIkkatsuChikan
        '
        Me.gpbIkkatsuChikan.Controls.Add(Me.txtToKessanKbn)
        Me.gpbIkkatsuChikan.Controls.Add(Me.txtFromKessanKbn)
        Me.gpbIkkatsuChikan.Controls.Add(Me.lblGetsujiKessanDenpyo)
        Me.gpbIkkatsuChikan.Controls.Add(Me.lblTsujoDenpyo)
        Me.gpbIkkatsuChikan.Controls.Add(Me.lblKessanKbnRightArrow)
        Me.gpbIkkatsuChikan.Controls.Add(Me.uclKessanKbn)
        Me.gpbIkkatsuChikan.Controls.Add(Me.uclToZeiritsuKbn)
        Me.gpbIkkatsuChikan.Controls.Add(Me.lblZeiritsuKbnRightArrow)
        Me.gpbIkkatsuChikan.Controls.Add(Me.uclFromZeiritsuKbn)
        Me.gpbIkkatsuChikan.Controls.Add(Me.uclToKazeiKbn)
        Me.gpbIkkatsuChikan.Controls.Add(Me.lblKazeiKbnRightArrow)
        Me.gpbIkkatsuChikan.Controls.Add(Me.uclFromKazeiKbn)
        Me.gpbIkkatsuChikan.Controls.Add(Me.txtToTekiyo)
        Me.gpbIkkatsuChikan.Controls.Add(Me.lblTekiyoRightArrow)
        Me.gpbIkkatsuChikan.Controls.Add(Me.txtFromTekiyo)
        Me.gpbIkkatsuChikan.Controls.Add(Me.txtToKingaku)
        Me.gpbIkkatsuChikan.Controls.Add(Me.lblKingakuRightArrow)
        Me.gpbIkkatsuChikan.Controls.Add(Me.txtFromKingaku)
        Me.gpbIkkatsuChikan.Controls.Add(Me.lblDayRightArrow)
        Me.gpbIkkatsuChikan.Controls.Add(Me.txtToDay)
        Me.gpbIkkatsuChikan.Controls.Add(Me.txtFromDay)
        Me.gpbIkkatsuChikan.Controls.Add(Me.lblMonthRightArrow)
        Me.gpbIkkatsuChikan.Controls.Add(Me.txtToMonth)
        Me.gpbIkkatsuChikan.Controls.Add(Me.txtFromMonth)
        Me.gpbIkkatsuChikan.Controls.Add(Me.uclToBumonCode)
        Me.gpbIkkatsuChikan.Controls.Add(Me.lblBumonCodeRightArrow)
        Me.gpbIkkatsuChikan.Controls.Add(Me.uclFromBumonCode)
        Me.gpbIkkatsuChikan.Controls.Add(Me.lblKamokuHojoCodeRightArrow)
        Me.gpbIkkatsuChikan.Controls.Add(Me.uclToKamokuHojoCode)
        Me.gpbIkkatsuChikan.Controls.Add(Me.uclFromKamokuHojoCode)
        Me.gpbIkkatsuChikan.Controls.Add(Me.uclKazeiKbn)
        Me.gpbIkkatsuChikan.Controls.Add(Me.uclTekiyo)
        Me.gpbIkkatsuChikan.Controls.Add(Me.uclKingaku)
        Me.gpbIkkatsuChikan.Controls.Add(Me.uclBumonCode)
        Me.gpbIkkatsuChikan.Controls.Add(Me.uclKamokuHojoCode)
        Me.gpbIkkatsuChikan.Controls.Add(Me.uclDay)
        Me.gpbIkkatsuChikan.Controls.Add(Me.uclZeiritsuKbn)
        Me.gpbIkkatsuChikan.Controls.Add(Me.uclMonth)
        Me.gpbIkkatsuChikan.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearance15.ForeColor = System.Drawing.Color.Blue
        Me.gpbIkkatsuChikan.HeaderAppearance = appearance15
        Me.gpbIkkatsuChikan.Location = New System.Drawing.Point(16, 16)
        Me.gpbIkkatsuChikan.Name = "gpbIkkatsuChikan"
        Me.gpbIkkatsuChikan.Size = New System.Drawing.Size(752, 336)
        Me.gpbIkkatsuChikan.TabIndex = 0
        Me.gpbIkkatsuChikan.Text = "一括置換設定"
        '
        'txtToKessanKbn
        '
        Me.txtToKessanKbn.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtToKessanKbn.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtToKessanKbn.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###", "", "", "-", "", "0", "")
        Me.txtToKessanKbn.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtToKessanKbn.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#", "", "", "-", "", "0", "")
        Me.txtToKessanKbn.Location = New System.Drawing.Point(168, 304)
        Me.txtToKessanKbn.MaxValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtToKessanKbn.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtToKessanKbn.Name = "txtToKessanKbn"
        Me.txtToKessanKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtToKessanKbn.Size = New System.Drawing.Size(24, 20)
        Me.txtToKessanKbn.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtToKessanKbn.TabIndex = 17
        Me.txtToKessanKbn.Value = Nothing
        '
        'txtFromKessanKbn
        '
        Me.txtFromKessanKbn.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFromKessanKbn.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFromKessanKbn.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###", "", "", "-", "", "0", "")
        Me.txtFromKessanKbn.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtFromKessanKbn.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#", "", "", "-", "", "0", "")
        Me.txtFromKessanKbn.Location = New System.Drawing.Point(104, 304)
        Me.txtFromKessanKbn.MaxValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtFromKessanKbn.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFromKessanKbn.Name = "txtFromKessanKbn"
        Me.txtFromKessanKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFromKessanKbn.Size = New System.Drawing.Size(24, 20)
        Me.txtFromKessanKbn.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtFromKessanKbn.TabIndex = 16
        Me.txtFromKessanKbn.Value = Nothing
        '
        'lblGetsujiKessanDenpyo
        '
        appearance1.TextVAlignAsString = "Middle"
        Me.lblGetsujiKessanDenpyo.Appearance = appearance1
        Me.lblGetsujiKessanDenpyo.Location = New System.Drawing.Point(288, 304)
        Me.lblGetsujiKessanDenpyo.Name = "lblGetsujiKessanDenpyo"
        Me.lblGetsujiKessanDenpyo.Size = New System.Drawing.Size(136, 20)
        Me.lblGetsujiKessanDenpyo.TabIndex = 111
        Me.lblGetsujiKessanDenpyo.Text = "1：月次決算伝票"
        '
        'lblTsujoDenpyo
        '
        appearance2.TextVAlignAsString = "Middle"
        Me.lblTsujoDenpyo.Appearance = appearance2
        Me.lblTsujoDenpyo.Location = New System.Drawing.Point(200, 304)
        Me.lblTsujoDenpyo.Name = "lblTsujoDenpyo"
        Me.lblTsujoDenpyo.Size = New System.Drawing.Size(88, 20)
        Me.lblTsujoDenpyo.TabIndex = 110
        Me.lblTsujoDenpyo.Text = "0：通常伝票"
        '
        'lblKessanKbnRightArrow
        '
        appearance3.TextVAlignAsString = "Middle"
        Me.lblKessanKbnRightArrow.Appearance = appearance3
        Me.lblKessanKbnRightArrow.Location = New System.Drawing.Point(136, 304)
        Me.lblKessanKbnRightArrow.Name = "lblKessanKbnRightArrow"
        Me.lblKessanKbnRightArrow.Size = New System.Drawing.Size(24, 20)
        Me.lblKessanKbnRightArrow.TabIndex = 109
        Me.lblKessanKbnRightArrow.Text = "→"
        '
        'uclKessanKbn
        '
        Me.uclKessanKbn.Location = New System.Drawing.Point(16, 304)
        Me.uclKessanKbn.Name = "uclKessanKbn"
        Me.uclKessanKbn.Size = New System.Drawing.Size(84, 20)
        Me.uclKessanKbn.TabIndex = 108
        Me.uclKessanKbn.TabStop = False
        Me.uclKessanKbn.Text = "決算区分"
        '
        'uclToZeiritsuKbn
        '
        Me.uclToZeiritsuKbn.ForcedUseZeiritsuKbn = CType(resources.GetObject("uclToZeiritsuKbn.ForcedUseZeiritsuKbn"), System.Collections.Generic.List(Of String))
        Me.uclToZeiritsuKbn.IsAllItemUse = True
        Me.uclToZeiritsuKbn.Location = New System.Drawing.Point(249, 272)
        Me.uclToZeiritsuKbn.Modified = False
        Me.uclToZeiritsuKbn.Name = "uclToZeiritsuKbn"
        Me.uclToZeiritsuKbn.SelectedItem = Nothing
        Me.uclToZeiritsuKbn.ShowUnknownTax = False
        Me.uclToZeiritsuKbn.Size = New System.Drawing.Size(105, 20)
        Me.uclToZeiritsuKbn.TabIndex = 15
        Me.uclToZeiritsuKbn.ValidDate = New Date(CType(0, Long))
        '
        'lblZeiritsuKbnRightArrow
        '
        appearance4.TextVAlignAsString = "Middle"
        Me.lblZeiritsuKbnRightArrow.Appearance = appearance4
        Me.lblZeiritsuKbnRightArrow.Location = New System.Drawing.Point(217, 272)
        Me.lblZeiritsuKbnRightArrow.Name = "lblZeiritsuKbnRightArrow"
        Me.lblZeiritsuKbnRightArrow.Size = New System.Drawing.Size(24, 20)
        Me.lblZeiritsuKbnRightArrow.TabIndex = 31
        Me.lblZeiritsuKbnRightArrow.Text = "→"
        '
        'uclFromZeiritsuKbn
        '
        Me.uclFromZeiritsuKbn.ForcedUseZeiritsuKbn = CType(resources.GetObject("uclFromZeiritsuKbn.ForcedUseZeiritsuKbn"), System.Collections.Generic.List(Of String))
        Me.uclFromZeiritsuKbn.IsAllItemUse = True
        Me.uclFromZeiritsuKbn.Location = New System.Drawing.Point(104, 272)
        Me.uclFromZeiritsuKbn.Modified = False
        Me.uclFromZeiritsuKbn.Name = "uclFromZeiritsuKbn"
        Me.uclFromZeiritsuKbn.SelectedItem = Nothing
        Me.uclFromZeiritsuKbn.Size = New System.Drawing.Size(105, 20)
        Me.uclFromZeiritsuKbn.TabIndex = 14
        Me.uclFromZeiritsuKbn.ValidDate = New Date(CType(0, Long))
        '
        'uclToKazeiKbn
        '
        Me.uclToKazeiKbn.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uclToKazeiKbn.GuideData = Nothing
        Me.uclToKazeiKbn.GuideType = "0"
        Me.uclToKazeiKbn.KazeiType = "0"
        Me.uclToKazeiKbn.Location = New System.Drawing.Point(168, 240)
        Me.uclToKazeiKbn.Modified = False
        Me.uclToKazeiKbn.Name = "uclToKazeiKbn"
        Me.uclToKazeiKbn.Size = New System.Drawing.Size(24, 20)
        Me.uclToKazeiKbn.TabIndex = KessanTsuki
        Me.uclToKazeiKbn.Value = Nothing
        '
        'lblKazeiKbnRightArrow
        '
        appearance13.TextVAlignAsString = "Middle"
        Me.lblKazeiKbnRightArrow.Appearance = appearance13
        Me.lblKazeiKbnRightArrow.Location = New System.Drawing.Point(136, 240)
        Me.lblKazeiKbnRightArrow.Name = "lblKazeiKbnRightArrow"
        Me.lblKazeiKbnRightArrow.Size = New System.Drawing.Size(24, 20)
        Me.lblKazeiKbnRightArrow.TabIndex = 28
        Me.lblKazeiKbnRightArrow.Text = "→"
        '
        'uclFromKazeiKbn
        '
        Me.uclFromKazeiKbn.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uclFromKazeiKbn.GuideData = Nothing
        Me.uclFromKazeiKbn.GuideType = "0"
        Me.uclFromKazeiKbn.KazeiType = "0"
        Me.uclFromKazeiKbn.Location = New System.Drawing.Point(104, 240)
        Me.uclFromKazeiKbn.Modified = False
        Me.uclFromKazeiKbn.Name = "uclFromKazeiKbn"
        Me.uclFromKazeiKbn.Size = New System.Drawing.Size(24, 20)
        Me.uclFromKazeiKbn.TabIndex = 12
        Me.uclFromKazeiKbn.Value = Nothing
        '
        'txtToTekiyo
        '
        Me.txtToTekiyo.Location = New System.Drawing.Point(440, 192)
        Me.txtToTekiyo.Name = "txtToTekiyo"
        Me.txtToTekiyo.TabIndex = 11
        '
        'lblTekiyoRightArrow
        '
        appearance14.TextVAlignAsString = "Middle"
        Me.lblTekiyoRightArrow.Appearance = appearance14
        Me.lblTekiyoRightArrow.Location = New System.Drawing.Point(408, 202)
        Me.lblTekiyoRightArrow.Name = "lblTekiyoRightArrow"
        Me.lblTekiyoRightArrow.Size = New System.Drawing.Size(24, 20)
        Me.lblTekiyoRightArrow.TabIndex = 24
        Me.lblTekiyoRightArrow.Text = "→"
        '
        'txtFromTekiyo
        '
        Me.txtFromTekiyo.Location = New System.Drawing.Point(104, 192)
        Me.txtFromTekiyo.Name = "txtFromTekiyo"
        Me.txtFromTekiyo.TabIndex = 10
        '
        'txtToKingaku
        '
        Me.txtToKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtToKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtToKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtToKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtToKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtToKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtToKingaku.Location = New System.Drawing.Point(272, 160)
        Me.txtToKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtToKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtToKingaku.Name = "txtToKingaku"
        Me.txtToKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtToKingaku.Size = New System.Drawing.Size(128, 20)
        Me.txtToKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtToKingaku.TabIndex = 9
        Me.txtToKingaku.Value = Nothing
        '
        'lblKingakuRightArrow
        '
        appearance16.TextVAlignAsString = "Middle"
        Me.lblKingakuRightArrow.Appearance = appearance16
        Me.lblKingakuRightArrow.Location = New System.Drawing.Point(240, 160)
        Me.lblKingakuRightArrow.Name = "lblKingakuRightArrow"
        Me.lblKingakuRightArrow.Size = New System.Drawing.Size(24, 20)
        Me.lblKingakuRightArrow.TabIndex = 21
        Me.lblKingakuRightArrow.Text = "→"
        '
        'txtFromKingaku
        '
        Me.txtFromKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFromKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFromKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtFromKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtFromKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFromKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtFromKingaku.Location = New System.Drawing.Point(104, 160)
        Me.txtFromKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtFromKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtFromKingaku.Name = "txtFromKingaku"
        Me.txtFromKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFromKingaku.Size = New System.Drawing.Size(128, 20)
        Me.txtFromKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtFromKingaku.TabIndex = 8
        Me.txtFromKingaku.Value = Nothing
        '
        'lblDayRightArrow
        '
        appearance17.TextVAlignAsString = "Middle"
        Me.lblDayRightArrow.Appearance = appearance17
        Me.lblDayRightArrow.Location = New System.Drawing.Point(136, 64)
        Me.lblDayRightArrow.Name = "lblDayRightArrow"
        Me.lblDayRightArrow.Size = New System.Drawing.Size(24, 20)
        Me.lblDayRightArrow.TabIndex = 19
        Me.lblDayRightArrow.Text = "→"
        '
        'txtToDay
        '
        Me.txtToDay.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtToDay.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtToDay.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtToDay.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtToDay.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtToDay.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtToDay.Location = New System.Drawing.Point(168, 64)
        Me.txtToDay.MaxValue = New Decimal(New Integer() {31, 0, 0, 0})
        Me.txtToDay.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtToDay.Name = "txtToDay"
        Me.txtToDay.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtToDay.Size = New System.Drawing.Size(24, 20)
        Me.txtToDay.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtToDay.TabIndex = 3
        Me.txtToDay.Value = Nothing
        '
        'txtFromDay
        '
        Me.txtFromDay.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFromDay.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFromDay.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtFromDay.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtFromDay.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFromDay.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtFromDay.Location = New System.Drawing.Point(104, 64)
        Me.txtFromDay.MaxValue = New Decimal(New Integer() {31, 0, 0, 0})
        Me.txtFromDay.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFromDay.Name = "txtFromDay"
        Me.txtFromDay.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFromDay.Size = New System.Drawing.Size(24, 20)
        Me.txtFromDay.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtFromDay.TabIndex = 2
        Me.txtFromDay.Value = Nothing
        '
        'lblMonthRightArrow
        '
        appearance18.TextVAlignAsString = "Middle"
        Me.lblMonthRightArrow.Appearance = appearance18
        Me.lblMonthRightArrow.Location = New System.Drawing.Point(136, 32)
        Me.lblMonthRightArrow.Name = "lblMonthRightArrow"
        Me.lblMonthRightArrow.Size = New System.Drawing.Size(24, 20)
        Me.lblMonthRightArrow.TabIndex = 16
        Me.lblMonthRightArrow.Text = "→"
        '
        'txtToMonth
        '
        Me.txtToMonth.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtToMonth.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtToMonth.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtToMonth.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtToMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtToMonth.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtToMonth.Location = New System.Drawing.Point(168, 32)
        Me.txtToMonth.MaxValue = New Decimal(New Integer() {KessanTsuki, 0, 0, 0})
        Me.txtToMonth.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtToMonth.Name = "txtToMonth"
        Me.txtToMonth.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtToMonth.Size = New System.Drawing.Size(24, 20)
        Me.txtToMonth.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtToMonth.TabIndex = 1
        Me.txtToMonth.Value = Nothing
        '
        'txtFromMonth
        '
        Me.txtFromMonth.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFromMonth.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFromMonth.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtFromMonth.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtFromMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFromMonth.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtFromMonth.Location = New System.Drawing.Point(104, 32)
        Me.txtFromMonth.MaxValue = New Decimal(New Integer() {KessanTsuki, 0, 0, 0})
        Me.txtFromMonth.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFromMonth.Name = "txtFromMonth"
        Me.txtFromMonth.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFromMonth.Size = New System.Drawing.Size(24, 20)
        Me.txtFromMonth.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtFromMonth.TabIndex = 0
        Me.txtFromMonth.Value = Nothing
        '
        'uclToBumonCode
        '
        Me.uclToBumonCode.GuideData = Nothing
        Me.uclToBumonCode.IsHasseiBumon = False
        Me.uclToBumonCode.IsKyotsuhiBumon = False
        Me.uclToBumonCode.IsNinniShukeisaki = False
        Me.uclToBumonCode.Location = New System.Drawing.Point(184, 128)
        Me.uclToBumonCode.MessageID = "Zai_Err_BumonProjectCode"
        Me.uclToBumonCode.Modified = False
        Me.uclToBumonCode.Name = "uclToBumonCode"
        Me.uclToBumonCode.Size = New System.Drawing.Size(40, 20)
        Me.uclToBumonCode.TabIndex = 7
        '
        'lblBumonCodeRightArrow
        '
        appearance6.TextVAlignAsString = "Middle"
        Me.lblBumonCodeRightArrow.Appearance = appearance6
        Me.lblBumonCodeRightArrow.Location = New System.Drawing.Point(152, 128)
        Me.lblBumonCodeRightArrow.Name = "lblBumonCodeRightArrow"
        Me.lblBumonCodeRightArrow.Size = New System.Drawing.Size(24, 20)
        Me.lblBumonCodeRightArrow.TabIndex = 12
        Me.lblBumonCodeRightArrow.Text = "→"
        '
        'uclFromBumonCode
        '
        Me.uclFromBumonCode.GuideData = Nothing
        Me.uclFromBumonCode.IsHasseiBumon = False
        Me.uclFromBumonCode.IsKyotsuhiBumon = False
        Me.uclFromBumonCode.IsNinniShukeisaki = False
        Me.uclFromBumonCode.Location = New System.Drawing.Point(104, 128)
        Me.uclFromBumonCode.MessageID = "Zai_Err_BumonProjectCode"
        Me.uclFromBumonCode.Modified = False
        Me.uclFromBumonCode.Name = "uclFromBumonCode"
        Me.uclFromBumonCode.Size = New System.Drawing.Size(40, 20)
        Me.uclFromBumonCode.TabIndex = 6
        '
        'lblKamokuHojoCodeRightArrow
        '
        appearance7.TextVAlignAsString = "Middle"
        Me.lblKamokuHojoCodeRightArrow.Appearance = appearance7
        Me.lblKamokuHojoCodeRightArrow.Location = New System.Drawing.Point(208, 96)
        Me.lblKamokuHojoCodeRightArrow.Name = "lblKamokuHojoCodeRightArrow"
        Me.lblKamokuHojoCodeRightArrow.Size = New System.Drawing.Size(24, 20)
        Me.lblKamokuHojoCodeRightArrow.TabIndex = 10
        Me.lblKamokuHojoCodeRightArrow.Text = "→"
        '
        'uclToKamokuHojoCode
        '
        Me.uclToKamokuHojoCode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.uclToKamokuHojoCode.HojoGuideData = Nothing
        Me.uclToKamokuHojoCode.HojoModified = False
        Me.uclToKamokuHojoCode.IsHiddenCodePlaceholder = False
        Me.uclToKamokuHojoCode.KamokuGuideData = Nothing
        Me.uclToKamokuHojoCode.KamokuModified = False
        Me.uclToKamokuHojoCode.Location = New System.Drawing.Point(240, 96)
        Me.uclToKamokuHojoCode.Name = "uclToKamokuHojoCode"
        Me.uclToKamokuHojoCode.Size = New System.Drawing.Size(96, 20)
        Me.uclToKamokuHojoCode.TabIndex = 5
        '
        'uclFromKamokuHojoCode
        '
        Me.uclFromKamokuHojoCode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.uclFromKamokuHojoCode.HojoGuideData = Nothing
        Me.uclFromKamokuHojoCode.HojoModified = False
        Me.uclFromKamokuHojoCode.IsHiddenCodePlaceholder = False
        Me.uclFromKamokuHojoCode.IsHojoNullSearch = True
        Me.uclFromKamokuHojoCode.IsObeyUseSpaceHojo = False
        Me.uclFromKamokuHojoCode.KamokuGuideData = Nothing
        Me.uclFromKamokuHojoCode.KamokuModified = False
        Me.uclFromKamokuHojoCode.Location = New System.Drawing.Point(104, 96)
        Me.uclFromKamokuHojoCode.Name = "uclFromKamokuHojoCode"
        Me.uclFromKamokuHojoCode.Size = New System.Drawing.Size(96, 20)
        Me.uclFromKamokuHojoCode.TabIndex = 4
        '
        'uclKazeiKbn
        '
        Me.uclKazeiKbn.Location = New System.Drawing.Point(16, 240)
        Me.uclKazeiKbn.Name = "uclKazeiKbn"
        Me.uclKazeiKbn.Size = New System.Drawing.Size(84, 20)
        Me.uclKazeiKbn.TabIndex = 106
        Me.uclKazeiKbn.TabStop = False
        Me.uclKazeiKbn.Text = "課税区分"
        '
        'uclTekiyo
        '
        Me.uclTekiyo.Location = New System.Drawing.Point(16, 202)
        Me.uclTekiyo.Name = "uclTekiyo"
        Me.uclTekiyo.Size = New System.Drawing.Size(84, 20)
        Me.uclTekiyo.TabIndex = 105
        Me.uclTekiyo.TabStop = False
        Me.uclTekiyo.Text = "摘要"
        '
        'uclKingaku
        '
        Me.uclKingaku.Location = New System.Drawing.Point(16, 160)
        Me.uclKingaku.Name = "uclKingaku"
        Me.uclKingaku.Size = New System.Drawing.Size(84, 20)
        Me.uclKingaku.TabIndex = 104
        Me.uclKingaku.TabStop = False
        Me.uclKingaku.Text = "金額"
        '
        'uclBumonCode
        '
        Me.uclBumonCode.Location = New System.Drawing.Point(16, 128)
        Me.uclBumonCode.Name = "uclBumonCode"
        Me.uclBumonCode.Size = New System.Drawing.Size(84, 20)
        Me.uclBumonCode.TabIndex = 103
        Me.uclBumonCode.TabStop = False
        Me.uclBumonCode.Text = "部門"
        '
        'uclKamokuHojoCode
        '
        Me.uclKamokuHojoCode.Location = New System.Drawing.Point(16, 96)
        Me.uclKamokuHojoCode.Name = "uclKamokuHojoCode"
        Me.uclKamokuHojoCode.Size = New System.Drawing.Size(84, 20)
        Me.uclKamokuHojoCode.TabIndex = 102
        Me.uclKamokuHojoCode.TabStop = False
        Me.uclKamokuHojoCode.Text = "勘定科目"
        '
        'uclDay
        '
        Me.uclDay.Location = New System.Drawing.Point(16, 64)
        Me.uclDay.Name = "uclDay"
        Me.uclDay.Size = New System.Drawing.Size(84, 20)
        Me.uclDay.TabIndex = 101
        Me.uclDay.TabStop = False
        Me.uclDay.Text = "日"
        '
        'uclZeiritsuKbn
        '
        Me.uclZeiritsuKbn.Location = New System.Drawing.Point(16, 272)
        Me.uclZeiritsuKbn.Name = "uclZeiritsuKbn"
        Me.uclZeiritsuKbn.Size = New System.Drawing.Size(84, 20)
        Me.uclZeiritsuKbn.TabIndex = 107
        Me.uclZeiritsuKbn.TabStop = False
        Me.uclZeiritsuKbn.Text = "税率区分"
        '
        'uclMonth
        '
        Me.uclMonth.Location = New System.Drawing.Point(16, 32)
        Me.uclMonth.Name = "uclMonth"
        Me.uclMonth.Size = New System.Drawing.Size(84, 20)
        Me.uclMonth.TabIndex = 100
        Me.uclMonth.TabStop = False
        Me.uclMonth.Text = "月"
        '
        'pnlIkkatsuChikan
        '
        Me.pnlIkkatsuChikan.Controls.Add(Me.btnClose)
        Me.pnlIkkatsuChikan.Controls.Add(Me.btnChikan)
        Me.pnlIkkatsuChikan.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlIkkatsuChikan.Location = New System.Drawing.Point(0, 432)
        Me.pnlIkkatsuChikan.Name = "pnlIkkatsuChikan"
        Me.pnlIkkatsuChikan.Size = New System.Drawing.Size(786, 48)
        Me.pnlIkkatsuChikan.TabIndex = 1
        '
        'btnClose
        '
        Me.btnClose.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnClose.ExecuteEnterClick = False
        Me.btnClose.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(680, 8)
        Me.btnClose.MoveShiftEnter = True
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(88, 32)
        Me.btnClose.TabIndex = 19
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnChikan
        '
        Me.btnChikan.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnChikan.ExecuteEnterClick = False
        Me.btnChikan.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnChikan.Location = New System.Drawing.Point(584, 8)
        Me.btnChikan.MoveShiftEnter = True
        Me.btnChikan.Name = "btnChikan"
        Me.btnChikan.Size = New System.Drawing.Size(88, 32)
        Me.btnChikan.TabIndex = 18
        Me.btnChikan.Text = "置換確認"
        Me.btnChikan.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'uclFixGuide
        '
        Me.uclFixGuide.ContentBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uclFixGuide.ContentBorderColor = System.Drawing.Color.Empty
        Me.uclFixGuide.FixGuideString = ""
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 357)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(786, 75)
        Me.uclFixGuide.TabIndex = 2
        Me.uclFixGuide.TabStop = False
        Me.uclFixGuide.UseConfirmArea = False
        '
        'frmZaiSpIkkatsuChikan
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.AutoScroll = False
        Me.ClientSize = New System.Drawing.Size(786, 480)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Controls.Add(Me.pnlIkkatsuChikan)
        Me.Controls.Add(Me.gpbIkkatsuChikan)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmZaiSpIkkatsuChikan"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "一括置換"
        CType(Me.gpbIkkatsuChikan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbIkkatsuChikan.ResumeLayout(False)
        CType(Me.txtToKessanKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFromKessanKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtToKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFromKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtToDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFromDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtToMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFromMonth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlIkkatsuChikan.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
