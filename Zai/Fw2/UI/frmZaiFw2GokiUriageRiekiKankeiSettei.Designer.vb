Partial Class frmZaiFw2GokiUriageRiekiKankeiSettei
    Inherits Jalnorex.Ixvorio.Framework.UI.TreePageBase2

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiFw2GokiUriageRiekiKankeiSettei))
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide()
        Me.lblTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.gpbZenkiizenKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.optGokiZenkiOutput1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optGokiZenkiOutput0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.lblBarGraphSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.gpbBarGraphPatternSelect = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.cboGokiBarGraphPatternEigyoRieki = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        Me.imgBarPattern = New System.Windows.Forms.ImageList(Me.components)
        Me.cboGokiBarGraphPatternHankanhi = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        Me.uclBarPatternEigyoRieki = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclBarPatternHanbaiHi = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.cboGokiBarGraphPatternJunUriagedaka = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        Me.uclBarPatternJunUriage = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclBarPatternUriageGenka = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclBarPatternUriageSoRieki = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.cboGokiBarGraphPatternUriageGenka = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        Me.cboGokiBarGraphPatternUriageRieki = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        Me.imgColorKbn = New System.Windows.Forms.ImageList(Me.components)
        Me.gpbBarGraphColorSelect = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.cboGokiBarGraphColorEigyoRieki = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        Me.cboGokiBarGraphColorHankanhi = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        Me.uclBarColorEigyoRieki = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclBarColorHanbaiHi = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.cboGokiBarGraphColorJunUriagedaka = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        Me.uclBarColorJunUriage = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclBarColorUriageGenka = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclBarColorUriageSoRieki = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.cboGokiBarGraphColorUriageGenka = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        Me.cboGokiBarGraphColorUriageRieki = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        Me.lblLineGraphSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.gpbLineGraphPatternSelect = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.cboGokiLineGraphPatternUriageRieki = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        Me.imgLinePattern = New System.Windows.Forms.ImageList(Me.components)
        Me.uclLinePatternUriageSoRieki = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclLinePatternEigyoRieki = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclLinePatternKeijoRieki = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.cboGokiLineGraphPatternEigyoRieki = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        Me.cboGokiLineGraphPatternKeieiRieki = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        Me.gpbOutputTanni = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.optGokiTanniKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optGokiTanniKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.gpbKessanShiwake = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.optGokiKessanShiwakeKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optGokiKessanShiwakeKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.gpbLineGraphColorSelect = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.cboGokiLineGraphColorUriageRieki = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        Me.uclLineColorUriageSoRieki = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclLineColorEigyoRieki = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclLineColorKeijoRieki = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.cboGokiLineGraphColorEigyoRieki = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        Me.cboGokiLineGraphColorKeieiRieki = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        Me.lblPrintKomokuSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.gpbGokiUriageRiekiKankei = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.chkKbGokiGraphOutputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor()
        Me.gpbYoyakuKeieiOutput = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        CType(Me.gpbZenkiizenKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbZenkiizenKingaku.SuspendLayout()
        CType(Me.gpbBarGraphPatternSelect, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbBarGraphPatternSelect.SuspendLayout()
        CType(Me.cboGokiBarGraphPatternEigyoRieki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboGokiBarGraphPatternHankanhi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboGokiBarGraphPatternJunUriagedaka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboGokiBarGraphPatternUriageGenka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboGokiBarGraphPatternUriageRieki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbBarGraphColorSelect, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbBarGraphColorSelect.SuspendLayout()
        CType(Me.cboGokiBarGraphColorEigyoRieki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboGokiBarGraphColorHankanhi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboGokiBarGraphColorJunUriagedaka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboGokiBarGraphColorUriageGenka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboGokiBarGraphColorUriageRieki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbLineGraphPatternSelect, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbLineGraphPatternSelect.SuspendLayout()
        CType(Me.cboGokiLineGraphPatternUriageRieki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboGokiLineGraphPatternEigyoRieki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboGokiLineGraphPatternKeieiRieki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbOutputTanni, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbOutputTanni.SuspendLayout()
        CType(Me.gpbKessanShiwake, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKessanShiwake.SuspendLayout()
        CType(Me.gpbLineGraphColorSelect, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbLineGraphColorSelect.SuspendLayout()
        CType(Me.cboGokiLineGraphColorUriageRieki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboGokiLineGraphColorEigyoRieki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboGokiLineGraphColorKeieiRieki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbGokiUriageRiekiKankei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbGokiUriageRiekiKankei.SuspendLayout()
        CType(Me.chkKbGokiGraphOutputKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbYoyakuKeieiOutput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbYoyakuKeieiOutput.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.TabIndex = 10
        '
        'uclFixGuide
        '
        Me.uclFixGuide.FixGuideString = ""
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 520)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
        Me.uclFixGuide.TabIndex = 0
        Me.uclFixGuide.TabStop = False
        '
        'lblTitle
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblTitle.Appearance = Appearance1
        Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.JustifyFull = True
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(261, 20)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "五期売上・利益関係図表出力様式設定"
        '
        'gpbZenkiizenKingaku
        '
        Me.gpbZenkiizenKingaku.Controls.Add(Me.optGokiZenkiOutput1)
        Me.gpbZenkiizenKingaku.Controls.Add(Me.optGokiZenkiOutput0)
        Me.gpbZenkiizenKingaku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpbZenkiizenKingaku.HeaderAppearance = Appearance2
        Me.gpbZenkiizenKingaku.Location = New System.Drawing.Point(8, 104)
        Me.gpbZenkiizenKingaku.Name = "gpbZenkiizenKingaku"
        Me.gpbZenkiizenKingaku.Size = New System.Drawing.Size(256, 56)
        Me.gpbZenkiizenKingaku.TabIndex = 4
        Me.gpbZenkiizenKingaku.Text = "前期以前金額"
        '
        'optGokiZenkiOutput1
        '
        Me.optGokiZenkiOutput1.Location = New System.Drawing.Point(132, 24)
        Me.optGokiZenkiOutput1.Name = "optGokiZenkiOutput1"
        Me.optGokiZenkiOutput1.Size = New System.Drawing.Size(118, 24)
        Me.optGokiZenkiOutput1.TabIndex = 1
        Me.optGokiZenkiOutput1.Text = "各期同月残高"
        '
        'optGokiZenkiOutput0
        '
        Me.optGokiZenkiOutput0.Checked = True
        Me.optGokiZenkiOutput0.Location = New System.Drawing.Point(16, 24)
        Me.optGokiZenkiOutput0.Name = "optGokiZenkiOutput0"
        Me.optGokiZenkiOutput0.Size = New System.Drawing.Size(108, 24)
        Me.optGokiZenkiOutput0.TabIndex = 0
        Me.optGokiZenkiOutput0.TabStop = True
        Me.optGokiZenkiOutput0.Text = "各期末残高"
        '
        'lblBarGraphSettei
        '
        Appearance26.TextVAlignAsString = "Middle"
        Me.lblBarGraphSettei.Appearance = Appearance26
        Me.lblBarGraphSettei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBarGraphSettei.JustifyFull = True
        Me.lblBarGraphSettei.Location = New System.Drawing.Point(8, 171)
        Me.lblBarGraphSettei.Name = "lblBarGraphSettei"
        Me.lblBarGraphSettei.Size = New System.Drawing.Size(101, 20)
        Me.lblBarGraphSettei.TabIndex = 0
        Me.lblBarGraphSettei.Text = "【棒グラフ設定】"
        '
        'gpbBarGraphPatternSelect
        '
        Me.gpbBarGraphPatternSelect.Controls.Add(Me.cboGokiBarGraphPatternEigyoRieki)
        Me.gpbBarGraphPatternSelect.Controls.Add(Me.cboGokiBarGraphPatternHankanhi)
        Me.gpbBarGraphPatternSelect.Controls.Add(Me.uclBarPatternEigyoRieki)
        Me.gpbBarGraphPatternSelect.Controls.Add(Me.uclBarPatternHanbaiHi)
        Me.gpbBarGraphPatternSelect.Controls.Add(Me.cboGokiBarGraphPatternJunUriagedaka)
        Me.gpbBarGraphPatternSelect.Controls.Add(Me.uclBarPatternJunUriage)
        Me.gpbBarGraphPatternSelect.Controls.Add(Me.uclBarPatternUriageGenka)
        Me.gpbBarGraphPatternSelect.Controls.Add(Me.uclBarPatternUriageSoRieki)
        Me.gpbBarGraphPatternSelect.Controls.Add(Me.cboGokiBarGraphPatternUriageGenka)
        Me.gpbBarGraphPatternSelect.Controls.Add(Me.cboGokiBarGraphPatternUriageRieki)
        Me.gpbBarGraphPatternSelect.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance27.ForeColor = System.Drawing.Color.Blue
        Me.gpbBarGraphPatternSelect.HeaderAppearance = Appearance27
        Me.gpbBarGraphPatternSelect.Location = New System.Drawing.Point(8, 280)
        Me.gpbBarGraphPatternSelect.Name = "gpbBarGraphPatternSelect"
        Me.gpbBarGraphPatternSelect.Size = New System.Drawing.Size(567, 80)
        Me.gpbBarGraphPatternSelect.TabIndex = 6
        Me.gpbBarGraphPatternSelect.Text = "グラフパターン"
        '
        'cboGokiBarGraphPatternEigyoRieki
        '
        Me.cboGokiBarGraphPatternEigyoRieki.ControlEffect = GrapeCity.Win.Input.ControlEffect.[Single]
        Me.cboGokiBarGraphPatternEigyoRieki.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboGokiBarGraphPatternEigyoRieki.ImageList = Me.imgBarPattern
        Me.cboGokiBarGraphPatternEigyoRieki.ImageWidth = 60
        Me.cboGokiBarGraphPatternEigyoRieki.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboGokiBarGraphPatternEigyoRieki.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, 0, Nothing, Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 1, Nothing, Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 2, Nothing, Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 3, Nothing, Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 4, Nothing, Nothing, "4", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 5, Nothing, Nothing, "5", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 6, Nothing, Nothing, "6", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, "", True), New GrapeCity.Win.Input.ComboItem(0, 7, Nothing, Nothing, "7", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboGokiBarGraphPatternEigyoRieki.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.SingleColumn
        Me.cboGokiBarGraphPatternEigyoRieki.Location = New System.Drawing.Point(284, 50)
        Me.cboGokiBarGraphPatternEigyoRieki.Name = "cboGokiBarGraphPatternEigyoRieki"
        Me.cboGokiBarGraphPatternEigyoRieki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboGokiBarGraphPatternEigyoRieki.Size = New System.Drawing.Size(80, 20)
        Me.cboGokiBarGraphPatternEigyoRieki.TabIndex = 5
        Me.cboGokiBarGraphPatternEigyoRieki.TextBoxStyle = GrapeCity.Win.Input.TextBoxStyle.Flat
        Me.cboGokiBarGraphPatternEigyoRieki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboGokiBarGraphPatternEigyoRieki.Value = ""
        '
        'imgBarPattern
        '
        Me.imgBarPattern.ImageStream = CType(resources.GetObject("imgBarPattern.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgBarPattern.TransparentColor = System.Drawing.Color.Transparent
        Me.imgBarPattern.Images.SetKeyName(0, "")
        Me.imgBarPattern.Images.SetKeyName(1, "")
        Me.imgBarPattern.Images.SetKeyName(2, "")
        Me.imgBarPattern.Images.SetKeyName(3, "")
        Me.imgBarPattern.Images.SetKeyName(4, "")
        Me.imgBarPattern.Images.SetKeyName(5, "")
        Me.imgBarPattern.Images.SetKeyName(6, "")
        Me.imgBarPattern.Images.SetKeyName(7, "")
        '
        'cboGokiBarGraphPatternHankanhi
        '
        Me.cboGokiBarGraphPatternHankanhi.ControlEffect = GrapeCity.Win.Input.ControlEffect.[Single]
        Me.cboGokiBarGraphPatternHankanhi.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboGokiBarGraphPatternHankanhi.ImageList = Me.imgBarPattern
        Me.cboGokiBarGraphPatternHankanhi.ImageWidth = 60
        Me.cboGokiBarGraphPatternHankanhi.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboGokiBarGraphPatternHankanhi.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, 0, Nothing, Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 1, Nothing, Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 2, Nothing, Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 3, Nothing, Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 4, Nothing, Nothing, "4", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 5, Nothing, Nothing, "5", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 6, Nothing, Nothing, "6", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 7, Nothing, Nothing, "7", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboGokiBarGraphPatternHankanhi.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.SingleColumn
        Me.cboGokiBarGraphPatternHankanhi.Location = New System.Drawing.Point(95, 50)
        Me.cboGokiBarGraphPatternHankanhi.Name = "cboGokiBarGraphPatternHankanhi"
        Me.cboGokiBarGraphPatternHankanhi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboGokiBarGraphPatternHankanhi.Size = New System.Drawing.Size(80, 20)
        Me.cboGokiBarGraphPatternHankanhi.TabIndex = 4
        Me.cboGokiBarGraphPatternHankanhi.TextBoxStyle = GrapeCity.Win.Input.TextBoxStyle.Flat
        Me.cboGokiBarGraphPatternHankanhi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboGokiBarGraphPatternHankanhi.Value = ""
        '
        'uclBarPatternEigyoRieki
        '
        Me.uclBarPatternEigyoRieki.Location = New System.Drawing.Point(205, 50)
        Me.uclBarPatternEigyoRieki.Name = "uclBarPatternEigyoRieki"
        Me.uclBarPatternEigyoRieki.Size = New System.Drawing.Size(75, 20)
        Me.uclBarPatternEigyoRieki.TabIndex = 3
        Me.uclBarPatternEigyoRieki.TabStop = False
        Me.uclBarPatternEigyoRieki.Text = "営業損益"
        '
        'uclBarPatternHanbaiHi
        '
        Me.uclBarPatternHanbaiHi.Location = New System.Drawing.Point(16, 50)
        Me.uclBarPatternHanbaiHi.Name = "uclBarPatternHanbaiHi"
        Me.uclBarPatternHanbaiHi.Size = New System.Drawing.Size(75, 20)
        Me.uclBarPatternHanbaiHi.TabIndex = 2
        Me.uclBarPatternHanbaiHi.TabStop = False
        Me.uclBarPatternHanbaiHi.Text = "販管費"
        '
        'cboGokiBarGraphPatternJunUriagedaka
        '
        Me.cboGokiBarGraphPatternJunUriagedaka.ControlEffect = GrapeCity.Win.Input.ControlEffect.[Single]
        Me.cboGokiBarGraphPatternJunUriagedaka.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboGokiBarGraphPatternJunUriagedaka.ImageList = Me.imgBarPattern
        Me.cboGokiBarGraphPatternJunUriagedaka.ImageWidth = 60
        Me.cboGokiBarGraphPatternJunUriagedaka.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboGokiBarGraphPatternJunUriagedaka.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, 0, Nothing, Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 1, Nothing, Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 2, Nothing, Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 3, Nothing, Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 4, Nothing, Nothing, "4", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 5, Nothing, Nothing, "5", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 6, Nothing, Nothing, "6", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 7, Nothing, Nothing, "7", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboGokiBarGraphPatternJunUriagedaka.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.SingleColumn
        Me.cboGokiBarGraphPatternJunUriagedaka.Location = New System.Drawing.Point(95, 24)
        Me.cboGokiBarGraphPatternJunUriagedaka.Name = "cboGokiBarGraphPatternJunUriagedaka"
        Me.cboGokiBarGraphPatternJunUriagedaka.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboGokiBarGraphPatternJunUriagedaka.Size = New System.Drawing.Size(80, 20)
        Me.cboGokiBarGraphPatternJunUriagedaka.TabIndex = 1
        Me.cboGokiBarGraphPatternJunUriagedaka.TextBoxStyle = GrapeCity.Win.Input.TextBoxStyle.Flat
        Me.cboGokiBarGraphPatternJunUriagedaka.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboGokiBarGraphPatternJunUriagedaka.Value = ""
        '
        'uclBarPatternJunUriage
        '
        Me.uclBarPatternJunUriage.Location = New System.Drawing.Point(16, 24)
        Me.uclBarPatternJunUriage.Name = "uclBarPatternJunUriage"
        Me.uclBarPatternJunUriage.Size = New System.Drawing.Size(75, 20)
        Me.uclBarPatternJunUriage.TabIndex = 0
        Me.uclBarPatternJunUriage.TabStop = False
        Me.uclBarPatternJunUriage.Text = "売上高"
        '
        'uclBarPatternUriageGenka
        '
        Me.uclBarPatternUriageGenka.Location = New System.Drawing.Point(205, 24)
        Me.uclBarPatternUriageGenka.Name = "uclBarPatternUriageGenka"
        Me.uclBarPatternUriageGenka.Size = New System.Drawing.Size(75, 20)
        Me.uclBarPatternUriageGenka.TabIndex = 0
        Me.uclBarPatternUriageGenka.TabStop = False
        Me.uclBarPatternUriageGenka.Text = "売上原価"
        '
        'uclBarPatternUriageSoRieki
        '
        Me.uclBarPatternUriageSoRieki.Location = New System.Drawing.Point(393, 24)
        Me.uclBarPatternUriageSoRieki.Name = "uclBarPatternUriageSoRieki"
        Me.uclBarPatternUriageSoRieki.Size = New System.Drawing.Size(80, 20)
        Me.uclBarPatternUriageSoRieki.TabIndex = 0
        Me.uclBarPatternUriageSoRieki.TabStop = False
        Me.uclBarPatternUriageSoRieki.Text = "売上総損益"
        '
        'cboGokiBarGraphPatternUriageGenka
        '
        Me.cboGokiBarGraphPatternUriageGenka.ControlEffect = GrapeCity.Win.Input.ControlEffect.[Single]
        Me.cboGokiBarGraphPatternUriageGenka.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboGokiBarGraphPatternUriageGenka.ImageList = Me.imgBarPattern
        Me.cboGokiBarGraphPatternUriageGenka.ImageWidth = 60
        Me.cboGokiBarGraphPatternUriageGenka.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboGokiBarGraphPatternUriageGenka.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, 0, Nothing, Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 1, Nothing, Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 2, Nothing, Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 3, Nothing, Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 4, Nothing, Nothing, "4", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 5, Nothing, Nothing, "5", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 6, Nothing, Nothing, "6", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 7, Nothing, Nothing, "7", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboGokiBarGraphPatternUriageGenka.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.SingleColumn
        Me.cboGokiBarGraphPatternUriageGenka.Location = New System.Drawing.Point(284, 24)
        Me.cboGokiBarGraphPatternUriageGenka.Name = "cboGokiBarGraphPatternUriageGenka"
        Me.cboGokiBarGraphPatternUriageGenka.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboGokiBarGraphPatternUriageGenka.Size = New System.Drawing.Size(80, 20)
        Me.cboGokiBarGraphPatternUriageGenka.TabIndex = 2
        Me.cboGokiBarGraphPatternUriageGenka.TextBoxStyle = GrapeCity.Win.Input.TextBoxStyle.Flat
        Me.cboGokiBarGraphPatternUriageGenka.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboGokiBarGraphPatternUriageGenka.Value = ""
        '
        'cboGokiBarGraphPatternUriageRieki
        '
        Me.cboGokiBarGraphPatternUriageRieki.ControlEffect = GrapeCity.Win.Input.ControlEffect.[Single]
        Me.cboGokiBarGraphPatternUriageRieki.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboGokiBarGraphPatternUriageRieki.ImageList = Me.imgBarPattern
        Me.cboGokiBarGraphPatternUriageRieki.ImageWidth = 60
        Me.cboGokiBarGraphPatternUriageRieki.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboGokiBarGraphPatternUriageRieki.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, 0, Nothing, Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 1, Nothing, Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 2, Nothing, Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 3, Nothing, Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 4, Nothing, Nothing, "4", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 5, Nothing, Nothing, "5", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 6, Nothing, Nothing, "6", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 7, Nothing, Nothing, "7", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboGokiBarGraphPatternUriageRieki.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.SingleColumn
        Me.cboGokiBarGraphPatternUriageRieki.Location = New System.Drawing.Point(477, 24)
        Me.cboGokiBarGraphPatternUriageRieki.Name = "cboGokiBarGraphPatternUriageRieki"
        Me.cboGokiBarGraphPatternUriageRieki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboGokiBarGraphPatternUriageRieki.Size = New System.Drawing.Size(80, 20)
        Me.cboGokiBarGraphPatternUriageRieki.TabIndex = 3
        Me.cboGokiBarGraphPatternUriageRieki.TextBoxStyle = GrapeCity.Win.Input.TextBoxStyle.Flat
        Me.cboGokiBarGraphPatternUriageRieki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboGokiBarGraphPatternUriageRieki.Value = ""
        '
        'imgColorKbn
        '
        Me.imgColorKbn.ImageStream = CType(resources.GetObject("imgColorKbn.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgColorKbn.TransparentColor = System.Drawing.Color.Transparent
        Me.imgColorKbn.Images.SetKeyName(0, "")
        Me.imgColorKbn.Images.SetKeyName(1, "")
        Me.imgColorKbn.Images.SetKeyName(2, "")
        Me.imgColorKbn.Images.SetKeyName(3, "")
        Me.imgColorKbn.Images.SetKeyName(4, "")
        Me.imgColorKbn.Images.SetKeyName(5, "")
        Me.imgColorKbn.Images.SetKeyName(6, "")
        '
        'gpbBarGraphColorSelect
        '
        Me.gpbBarGraphColorSelect.Controls.Add(Me.cboGokiBarGraphColorEigyoRieki)
        Me.gpbBarGraphColorSelect.Controls.Add(Me.cboGokiBarGraphColorHankanhi)
        Me.gpbBarGraphColorSelect.Controls.Add(Me.uclBarColorEigyoRieki)
        Me.gpbBarGraphColorSelect.Controls.Add(Me.uclBarColorHanbaiHi)
        Me.gpbBarGraphColorSelect.Controls.Add(Me.cboGokiBarGraphColorJunUriagedaka)
        Me.gpbBarGraphColorSelect.Controls.Add(Me.uclBarColorJunUriage)
        Me.gpbBarGraphColorSelect.Controls.Add(Me.uclBarColorUriageGenka)
        Me.gpbBarGraphColorSelect.Controls.Add(Me.uclBarColorUriageSoRieki)
        Me.gpbBarGraphColorSelect.Controls.Add(Me.cboGokiBarGraphColorUriageGenka)
        Me.gpbBarGraphColorSelect.Controls.Add(Me.cboGokiBarGraphColorUriageRieki)
        Me.gpbBarGraphColorSelect.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance28.ForeColor = System.Drawing.Color.Blue
        Me.gpbBarGraphColorSelect.HeaderAppearance = Appearance28
        Me.gpbBarGraphColorSelect.Location = New System.Drawing.Point(8, 192)
        Me.gpbBarGraphColorSelect.Name = "gpbBarGraphColorSelect"
        Me.gpbBarGraphColorSelect.Size = New System.Drawing.Size(567, 80)
        Me.gpbBarGraphColorSelect.TabIndex = 5
        Me.gpbBarGraphColorSelect.Text = "グラフ色"
        '
        'cboGokiBarGraphColorEigyoRieki
        '
        Me.cboGokiBarGraphColorEigyoRieki.ControlEffect = GrapeCity.Win.Input.ControlEffect.[Single]
        Me.cboGokiBarGraphColorEigyoRieki.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboGokiBarGraphColorEigyoRieki.ImageList = Me.imgColorKbn
        Me.cboGokiBarGraphColorEigyoRieki.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboGokiBarGraphColorEigyoRieki.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, 0, "青", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 1, "緑", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 2, "水色", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 3, "赤", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 4, "紫", Nothing, "4", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 5, "黄色", Nothing, "5", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 6, "黒", Nothing, "6", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboGokiBarGraphColorEigyoRieki.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.DropDownList
        Me.cboGokiBarGraphColorEigyoRieki.Location = New System.Drawing.Point(284, 50)
        Me.cboGokiBarGraphColorEigyoRieki.Name = "cboGokiBarGraphColorEigyoRieki"
        Me.cboGokiBarGraphColorEigyoRieki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboGokiBarGraphColorEigyoRieki.Size = New System.Drawing.Size(80, 20)
        Me.cboGokiBarGraphColorEigyoRieki.TabIndex = 5
        Me.cboGokiBarGraphColorEigyoRieki.TextBoxStyle = GrapeCity.Win.Input.TextBoxStyle.FlatNoBorder
        Me.cboGokiBarGraphColorEigyoRieki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboGokiBarGraphColorEigyoRieki.Value = ""
        '
        'cboGokiBarGraphColorHankanhi
        '
        Me.cboGokiBarGraphColorHankanhi.ControlEffect = GrapeCity.Win.Input.ControlEffect.[Single]
        Me.cboGokiBarGraphColorHankanhi.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboGokiBarGraphColorHankanhi.ImageList = Me.imgColorKbn
        Me.cboGokiBarGraphColorHankanhi.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboGokiBarGraphColorHankanhi.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, 0, "青", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 1, "緑", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 2, "水色", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 3, "赤", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 4, "紫", Nothing, "4", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 5, "黄色", Nothing, "5", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 6, "黒", Nothing, "6", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboGokiBarGraphColorHankanhi.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.DropDownList
        Me.cboGokiBarGraphColorHankanhi.Location = New System.Drawing.Point(95, 50)
        Me.cboGokiBarGraphColorHankanhi.Name = "cboGokiBarGraphColorHankanhi"
        Me.cboGokiBarGraphColorHankanhi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboGokiBarGraphColorHankanhi.Size = New System.Drawing.Size(80, 20)
        Me.cboGokiBarGraphColorHankanhi.TabIndex = 4
        Me.cboGokiBarGraphColorHankanhi.TextBoxStyle = GrapeCity.Win.Input.TextBoxStyle.FlatNoBorder
        Me.cboGokiBarGraphColorHankanhi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboGokiBarGraphColorHankanhi.Value = ""
        '
        'uclBarColorEigyoRieki
        '
        Me.uclBarColorEigyoRieki.Location = New System.Drawing.Point(205, 50)
        Me.uclBarColorEigyoRieki.Name = "uclBarColorEigyoRieki"
        Me.uclBarColorEigyoRieki.Size = New System.Drawing.Size(75, 20)
        Me.uclBarColorEigyoRieki.TabIndex = 3
        Me.uclBarColorEigyoRieki.TabStop = False
        Me.uclBarColorEigyoRieki.Text = "営業損益"
        '
        'uclBarColorHanbaiHi
        '
        Me.uclBarColorHanbaiHi.Location = New System.Drawing.Point(16, 50)
        Me.uclBarColorHanbaiHi.Name = "uclBarColorHanbaiHi"
        Me.uclBarColorHanbaiHi.Size = New System.Drawing.Size(75, 20)
        Me.uclBarColorHanbaiHi.TabIndex = 2
        Me.uclBarColorHanbaiHi.TabStop = False
        Me.uclBarColorHanbaiHi.Text = "販管費"
        '
        'cboGokiBarGraphColorJunUriagedaka
        '
        Me.cboGokiBarGraphColorJunUriagedaka.ControlEffect = GrapeCity.Win.Input.ControlEffect.[Single]
        Me.cboGokiBarGraphColorJunUriagedaka.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboGokiBarGraphColorJunUriagedaka.ImageList = Me.imgColorKbn
        Me.cboGokiBarGraphColorJunUriagedaka.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboGokiBarGraphColorJunUriagedaka.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, 0, "青", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 1, "緑", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 2, "水色", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 3, "赤", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 4, "紫", Nothing, "4", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 5, "黄色", Nothing, "5", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 6, "黒", Nothing, "6", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboGokiBarGraphColorJunUriagedaka.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.DropDownList
        Me.cboGokiBarGraphColorJunUriagedaka.Location = New System.Drawing.Point(95, 24)
        Me.cboGokiBarGraphColorJunUriagedaka.Name = "cboGokiBarGraphColorJunUriagedaka"
        Me.cboGokiBarGraphColorJunUriagedaka.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboGokiBarGraphColorJunUriagedaka.Size = New System.Drawing.Size(80, 20)
        Me.cboGokiBarGraphColorJunUriagedaka.TabIndex = 1
        Me.cboGokiBarGraphColorJunUriagedaka.TextBoxStyle = GrapeCity.Win.Input.TextBoxStyle.FlatNoBorder
        Me.cboGokiBarGraphColorJunUriagedaka.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboGokiBarGraphColorJunUriagedaka.Value = ""
        '
        'uclBarColorJunUriage
        '
        Me.uclBarColorJunUriage.Location = New System.Drawing.Point(16, 24)
        Me.uclBarColorJunUriage.Name = "uclBarColorJunUriage"
        Me.uclBarColorJunUriage.Size = New System.Drawing.Size(75, 20)
        Me.uclBarColorJunUriage.TabIndex = 0
        Me.uclBarColorJunUriage.TabStop = False
        Me.uclBarColorJunUriage.Text = "売上高"
        '
        'uclBarColorUriageGenka
        '
        Me.uclBarColorUriageGenka.Location = New System.Drawing.Point(205, 24)
        Me.uclBarColorUriageGenka.Name = "uclBarColorUriageGenka"
        Me.uclBarColorUriageGenka.Size = New System.Drawing.Size(75, 20)
        Me.uclBarColorUriageGenka.TabIndex = 0
        Me.uclBarColorUriageGenka.TabStop = False
        Me.uclBarColorUriageGenka.Text = "売上原価"
        '
        'uclBarColorUriageSoRieki
        '
        Me.uclBarColorUriageSoRieki.Location = New System.Drawing.Point(393, 24)
        Me.uclBarColorUriageSoRieki.Name = "uclBarColorUriageSoRieki"
        Me.uclBarColorUriageSoRieki.Size = New System.Drawing.Size(80, 20)
        Me.uclBarColorUriageSoRieki.TabIndex = 0
        Me.uclBarColorUriageSoRieki.TabStop = False
        Me.uclBarColorUriageSoRieki.Text = "売上総損益"
        '
        'cboGokiBarGraphColorUriageGenka
        '
        Me.cboGokiBarGraphColorUriageGenka.ControlEffect = GrapeCity.Win.Input.ControlEffect.[Single]
        Me.cboGokiBarGraphColorUriageGenka.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboGokiBarGraphColorUriageGenka.ImageList = Me.imgColorKbn
        Me.cboGokiBarGraphColorUriageGenka.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboGokiBarGraphColorUriageGenka.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, 0, "青", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 1, "緑", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 2, "水色", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 3, "赤", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 4, "紫", Nothing, "4", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 5, "黄色", Nothing, "5", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 6, "黒", Nothing, "6", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboGokiBarGraphColorUriageGenka.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.DropDownList
        Me.cboGokiBarGraphColorUriageGenka.Location = New System.Drawing.Point(284, 24)
        Me.cboGokiBarGraphColorUriageGenka.Name = "cboGokiBarGraphColorUriageGenka"
        Me.cboGokiBarGraphColorUriageGenka.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboGokiBarGraphColorUriageGenka.Size = New System.Drawing.Size(80, 20)
        Me.cboGokiBarGraphColorUriageGenka.TabIndex = 2
        Me.cboGokiBarGraphColorUriageGenka.TextBoxStyle = GrapeCity.Win.Input.TextBoxStyle.FlatNoBorder
        Me.cboGokiBarGraphColorUriageGenka.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboGokiBarGraphColorUriageGenka.Value = ""
        '
        'cboGokiBarGraphColorUriageRieki
        '
        Me.cboGokiBarGraphColorUriageRieki.ControlEffect = GrapeCity.Win.Input.ControlEffect.[Single]
        Me.cboGokiBarGraphColorUriageRieki.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboGokiBarGraphColorUriageRieki.ImageList = Me.imgColorKbn
        Me.cboGokiBarGraphColorUriageRieki.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboGokiBarGraphColorUriageRieki.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, 0, "青", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 1, "緑", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 2, "水色", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 3, "赤", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 4, "紫", Nothing, "4", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 5, "黄色", Nothing, "5", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 6, "黒", Nothing, "6", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboGokiBarGraphColorUriageRieki.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.DropDownList
        Me.cboGokiBarGraphColorUriageRieki.Location = New System.Drawing.Point(477, 24)
        Me.cboGokiBarGraphColorUriageRieki.Name = "cboGokiBarGraphColorUriageRieki"
        Me.cboGokiBarGraphColorUriageRieki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboGokiBarGraphColorUriageRieki.Size = New System.Drawing.Size(80, 20)
        Me.cboGokiBarGraphColorUriageRieki.TabIndex = 3
        Me.cboGokiBarGraphColorUriageRieki.TextBoxStyle = GrapeCity.Win.Input.TextBoxStyle.FlatNoBorder
        Me.cboGokiBarGraphColorUriageRieki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboGokiBarGraphColorUriageRieki.Value = ""
        '
        'lblLineGraphSettei
        '
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblLineGraphSettei.Appearance = Appearance3
        Me.lblLineGraphSettei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblLineGraphSettei.JustifyFull = True
        Me.lblLineGraphSettei.Location = New System.Drawing.Point(8, 368)
        Me.lblLineGraphSettei.Name = "lblLineGraphSettei"
        Me.lblLineGraphSettei.Size = New System.Drawing.Size(130, 20)
        Me.lblLineGraphSettei.TabIndex = 0
        Me.lblLineGraphSettei.Text = "【折れ線グラフ設定】"
        '
        'gpbLineGraphPatternSelect
        '
        Me.gpbLineGraphPatternSelect.Controls.Add(Me.cboGokiLineGraphPatternUriageRieki)
        Me.gpbLineGraphPatternSelect.Controls.Add(Me.uclLinePatternUriageSoRieki)
        Me.gpbLineGraphPatternSelect.Controls.Add(Me.uclLinePatternEigyoRieki)
        Me.gpbLineGraphPatternSelect.Controls.Add(Me.uclLinePatternKeijoRieki)
        Me.gpbLineGraphPatternSelect.Controls.Add(Me.cboGokiLineGraphPatternEigyoRieki)
        Me.gpbLineGraphPatternSelect.Controls.Add(Me.cboGokiLineGraphPatternKeieiRieki)
        Me.gpbLineGraphPatternSelect.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance21.ForeColor = System.Drawing.Color.Blue
        Me.gpbLineGraphPatternSelect.HeaderAppearance = Appearance21
        Me.gpbLineGraphPatternSelect.Location = New System.Drawing.Point(8, 453)
        Me.gpbLineGraphPatternSelect.Name = "gpbLineGraphPatternSelect"
        Me.gpbLineGraphPatternSelect.Size = New System.Drawing.Size(567, 55)
        Me.gpbLineGraphPatternSelect.TabIndex = 8
        Me.gpbLineGraphPatternSelect.Text = "グラフパターン"
        '
        'cboGokiLineGraphPatternUriageRieki
        '
        Me.cboGokiLineGraphPatternUriageRieki.ControlEffect = GrapeCity.Win.Input.ControlEffect.[Single]
        Me.cboGokiLineGraphPatternUriageRieki.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboGokiLineGraphPatternUriageRieki.ImageList = Me.imgLinePattern
        Me.cboGokiLineGraphPatternUriageRieki.ImageWidth = 60
        Me.cboGokiLineGraphPatternUriageRieki.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboGokiLineGraphPatternUriageRieki.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, 0, Nothing, Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 1, Nothing, Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 2, Nothing, Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 3, Nothing, Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 4, Nothing, Nothing, "4", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboGokiLineGraphPatternUriageRieki.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.SingleColumn
        Me.cboGokiLineGraphPatternUriageRieki.Location = New System.Drawing.Point(121, 24)
        Me.cboGokiLineGraphPatternUriageRieki.Name = "cboGokiLineGraphPatternUriageRieki"
        Me.cboGokiLineGraphPatternUriageRieki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboGokiLineGraphPatternUriageRieki.Size = New System.Drawing.Size(80, 20)
        Me.cboGokiLineGraphPatternUriageRieki.TabIndex = 1
        Me.cboGokiLineGraphPatternUriageRieki.TextBoxStyle = GrapeCity.Win.Input.TextBoxStyle.Flat
        Me.cboGokiLineGraphPatternUriageRieki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboGokiLineGraphPatternUriageRieki.Value = ""
        '
        'imgLinePattern
        '
        Me.imgLinePattern.ImageStream = CType(resources.GetObject("imgLinePattern.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgLinePattern.TransparentColor = System.Drawing.Color.Transparent
        Me.imgLinePattern.Images.SetKeyName(0, "")
        Me.imgLinePattern.Images.SetKeyName(1, "")
        Me.imgLinePattern.Images.SetKeyName(2, "")
        Me.imgLinePattern.Images.SetKeyName(3, "")
        Me.imgLinePattern.Images.SetKeyName(4, "")
        '
        'uclLinePatternUriageSoRieki
        '
        Me.uclLinePatternUriageSoRieki.Location = New System.Drawing.Point(16, 24)
        Me.uclLinePatternUriageSoRieki.Name = "uclLinePatternUriageSoRieki"
        Me.uclLinePatternUriageSoRieki.Size = New System.Drawing.Size(105, 20)
        Me.uclLinePatternUriageSoRieki.TabIndex = 0
        Me.uclLinePatternUriageSoRieki.TabStop = False
        Me.uclLinePatternUriageSoRieki.Text = "売上総利益率"
        '
        'uclLinePatternEigyoRieki
        '
        Me.uclLinePatternEigyoRieki.Location = New System.Drawing.Point(211, 24)
        Me.uclLinePatternEigyoRieki.Name = "uclLinePatternEigyoRieki"
        Me.uclLinePatternEigyoRieki.Size = New System.Drawing.Size(88, 20)
        Me.uclLinePatternEigyoRieki.TabIndex = 0
        Me.uclLinePatternEigyoRieki.TabStop = False
        Me.uclLinePatternEigyoRieki.Text = "営業利益率"
        '
        'uclLinePatternKeijoRieki
        '
        Me.uclLinePatternKeijoRieki.Location = New System.Drawing.Point(389, 24)
        Me.uclLinePatternKeijoRieki.Name = "uclLinePatternKeijoRieki"
        Me.uclLinePatternKeijoRieki.Size = New System.Drawing.Size(88, 20)
        Me.uclLinePatternKeijoRieki.TabIndex = 0
        Me.uclLinePatternKeijoRieki.TabStop = False
        Me.uclLinePatternKeijoRieki.Text = "経常利益率"
        '
        'cboGokiLineGraphPatternEigyoRieki
        '
        Me.cboGokiLineGraphPatternEigyoRieki.ControlEffect = GrapeCity.Win.Input.ControlEffect.[Single]
        Me.cboGokiLineGraphPatternEigyoRieki.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboGokiLineGraphPatternEigyoRieki.ImageList = Me.imgLinePattern
        Me.cboGokiLineGraphPatternEigyoRieki.ImageWidth = 60
        Me.cboGokiLineGraphPatternEigyoRieki.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboGokiLineGraphPatternEigyoRieki.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, 0, Nothing, Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 1, Nothing, Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 2, Nothing, Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 3, Nothing, Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 4, Nothing, Nothing, "4", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboGokiLineGraphPatternEigyoRieki.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.SingleColumn
        Me.cboGokiLineGraphPatternEigyoRieki.Location = New System.Drawing.Point(299, 24)
        Me.cboGokiLineGraphPatternEigyoRieki.Name = "cboGokiLineGraphPatternEigyoRieki"
        Me.cboGokiLineGraphPatternEigyoRieki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboGokiLineGraphPatternEigyoRieki.Size = New System.Drawing.Size(80, 20)
        Me.cboGokiLineGraphPatternEigyoRieki.TabIndex = 1
        Me.cboGokiLineGraphPatternEigyoRieki.TextBoxStyle = GrapeCity.Win.Input.TextBoxStyle.Flat
        Me.cboGokiLineGraphPatternEigyoRieki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboGokiLineGraphPatternEigyoRieki.Value = ""
        '
        'cboGokiLineGraphPatternKeieiRieki
        '
        Me.cboGokiLineGraphPatternKeieiRieki.ControlEffect = GrapeCity.Win.Input.ControlEffect.[Single]
        Me.cboGokiLineGraphPatternKeieiRieki.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboGokiLineGraphPatternKeieiRieki.ImageList = Me.imgLinePattern
        Me.cboGokiLineGraphPatternKeieiRieki.ImageWidth = 60
        Me.cboGokiLineGraphPatternKeieiRieki.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboGokiLineGraphPatternKeieiRieki.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, 0, Nothing, Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 1, Nothing, Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 2, Nothing, Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 3, Nothing, Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 4, Nothing, Nothing, "4", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboGokiLineGraphPatternKeieiRieki.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.SingleColumn
        Me.cboGokiLineGraphPatternKeieiRieki.Location = New System.Drawing.Point(477, 24)
        Me.cboGokiLineGraphPatternKeieiRieki.Name = "cboGokiLineGraphPatternKeieiRieki"
        Me.cboGokiLineGraphPatternKeieiRieki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboGokiLineGraphPatternKeieiRieki.Size = New System.Drawing.Size(80, 20)
        Me.cboGokiLineGraphPatternKeieiRieki.TabIndex = 1
        Me.cboGokiLineGraphPatternKeieiRieki.TextBoxStyle = GrapeCity.Win.Input.TextBoxStyle.Flat
        Me.cboGokiLineGraphPatternKeieiRieki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboGokiLineGraphPatternKeieiRieki.Value = ""
        '
        'gpbOutputTanni
        '
        Me.gpbOutputTanni.Controls.Add(Me.optGokiTanniKbn1)
        Me.gpbOutputTanni.Controls.Add(Me.optGokiTanniKbn0)
        Me.gpbOutputTanni.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance25.ForeColor = System.Drawing.Color.Blue
        Me.gpbOutputTanni.HeaderAppearance = Appearance25
        Me.gpbOutputTanni.Location = New System.Drawing.Point(590, 192)
        Me.gpbOutputTanni.Name = "gpbOutputTanni"
        Me.gpbOutputTanni.Size = New System.Drawing.Size(208, 56)
        Me.gpbOutputTanni.TabIndex = 9
        Me.gpbOutputTanni.Text = "印刷時の金額単位"
        '
        'optGokiTanniKbn1
        '
        Me.optGokiTanniKbn1.Location = New System.Drawing.Point(112, 24)
        Me.optGokiTanniKbn1.Name = "optGokiTanniKbn1"
        Me.optGokiTanniKbn1.Size = New System.Drawing.Size(64, 24)
        Me.optGokiTanniKbn1.TabIndex = 1
        Me.optGokiTanniKbn1.Text = "千円"
        '
        'optGokiTanniKbn0
        '
        Me.optGokiTanniKbn0.Checked = True
        Me.optGokiTanniKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optGokiTanniKbn0.Name = "optGokiTanniKbn0"
        Me.optGokiTanniKbn0.Size = New System.Drawing.Size(48, 24)
        Me.optGokiTanniKbn0.TabIndex = 0
        Me.optGokiTanniKbn0.TabStop = True
        Me.optGokiTanniKbn0.Text = "円"
        '
        'gpbKessanShiwake
        '
        Me.gpbKessanShiwake.Controls.Add(Me.optGokiKessanShiwakeKbn1)
        Me.gpbKessanShiwake.Controls.Add(Me.optGokiKessanShiwakeKbn0)
        Me.gpbKessanShiwake.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance24.ForeColor = System.Drawing.Color.Blue
        Me.gpbKessanShiwake.HeaderAppearance = Appearance24
        Me.gpbKessanShiwake.Location = New System.Drawing.Point(8, 24)
        Me.gpbKessanShiwake.Name = "gpbKessanShiwake"
        Me.gpbKessanShiwake.Size = New System.Drawing.Size(192, 56)
        Me.gpbKessanShiwake.TabIndex = 3
        Me.gpbKessanShiwake.Text = "決算仕訳"
        '
        'optGokiKessanShiwakeKbn1
        '
        Me.optGokiKessanShiwakeKbn1.Location = New System.Drawing.Point(112, 24)
        Me.optGokiKessanShiwakeKbn1.Name = "optGokiKessanShiwakeKbn1"
        Me.optGokiKessanShiwakeKbn1.Size = New System.Drawing.Size(56, 24)
        Me.optGokiKessanShiwakeKbn1.TabIndex = 1
        Me.optGokiKessanShiwakeKbn1.Text = "含む"
        '
        'optGokiKessanShiwakeKbn0
        '
        Me.optGokiKessanShiwakeKbn0.Checked = True
        Me.optGokiKessanShiwakeKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optGokiKessanShiwakeKbn0.Name = "optGokiKessanShiwakeKbn0"
        Me.optGokiKessanShiwakeKbn0.Size = New System.Drawing.Size(80, 24)
        Me.optGokiKessanShiwakeKbn0.TabIndex = 0
        Me.optGokiKessanShiwakeKbn0.TabStop = True
        Me.optGokiKessanShiwakeKbn0.Text = "含まない"
        '
        'gpbLineGraphColorSelect
        '
        Me.gpbLineGraphColorSelect.Controls.Add(Me.cboGokiLineGraphColorUriageRieki)
        Me.gpbLineGraphColorSelect.Controls.Add(Me.uclLineColorUriageSoRieki)
        Me.gpbLineGraphColorSelect.Controls.Add(Me.uclLineColorEigyoRieki)
        Me.gpbLineGraphColorSelect.Controls.Add(Me.uclLineColorKeijoRieki)
        Me.gpbLineGraphColorSelect.Controls.Add(Me.cboGokiLineGraphColorEigyoRieki)
        Me.gpbLineGraphColorSelect.Controls.Add(Me.cboGokiLineGraphColorKeieiRieki)
        Me.gpbLineGraphColorSelect.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance4.ForeColor = System.Drawing.Color.Blue
        Me.gpbLineGraphColorSelect.HeaderAppearance = Appearance4
        Me.gpbLineGraphColorSelect.Location = New System.Drawing.Point(8, 389)
        Me.gpbLineGraphColorSelect.Name = "gpbLineGraphColorSelect"
        Me.gpbLineGraphColorSelect.Size = New System.Drawing.Size(567, 55)
        Me.gpbLineGraphColorSelect.TabIndex = 7
        Me.gpbLineGraphColorSelect.Text = "グラフ色"
        '
        'cboGokiLineGraphColorUriageRieki
        '
        Me.cboGokiLineGraphColorUriageRieki.ControlEffect = GrapeCity.Win.Input.ControlEffect.[Single]
        Me.cboGokiLineGraphColorUriageRieki.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboGokiLineGraphColorUriageRieki.ImageList = Me.imgColorKbn
        Me.cboGokiLineGraphColorUriageRieki.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboGokiLineGraphColorUriageRieki.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, 0, "青", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 1, "緑", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 2, "水色", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 3, "赤", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 4, "紫", Nothing, "4", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 5, "黄色", Nothing, "5", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 6, "黒", Nothing, "6", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboGokiLineGraphColorUriageRieki.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.DropDownList
        Me.cboGokiLineGraphColorUriageRieki.Location = New System.Drawing.Point(121, 24)
        Me.cboGokiLineGraphColorUriageRieki.Name = "cboGokiLineGraphColorUriageRieki"
        Me.cboGokiLineGraphColorUriageRieki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboGokiLineGraphColorUriageRieki.Size = New System.Drawing.Size(80, 20)
        Me.cboGokiLineGraphColorUriageRieki.TabIndex = 1
        Me.cboGokiLineGraphColorUriageRieki.TextBoxStyle = GrapeCity.Win.Input.TextBoxStyle.FlatNoBorder
        Me.cboGokiLineGraphColorUriageRieki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboGokiLineGraphColorUriageRieki.Value = ""
        '
        'uclLineColorUriageSoRieki
        '
        Me.uclLineColorUriageSoRieki.Location = New System.Drawing.Point(16, 24)
        Me.uclLineColorUriageSoRieki.Name = "uclLineColorUriageSoRieki"
        Me.uclLineColorUriageSoRieki.Size = New System.Drawing.Size(105, 20)
        Me.uclLineColorUriageSoRieki.TabIndex = 0
        Me.uclLineColorUriageSoRieki.TabStop = False
        Me.uclLineColorUriageSoRieki.Text = "売上総利益率"
        '
        'uclLineColorEigyoRieki
        '
        Me.uclLineColorEigyoRieki.Location = New System.Drawing.Point(211, 24)
        Me.uclLineColorEigyoRieki.Name = "uclLineColorEigyoRieki"
        Me.uclLineColorEigyoRieki.Size = New System.Drawing.Size(88, 20)
        Me.uclLineColorEigyoRieki.TabIndex = 0
        Me.uclLineColorEigyoRieki.TabStop = False
        Me.uclLineColorEigyoRieki.Text = "営業利益率"
        '
        'uclLineColorKeijoRieki
        '
        Me.uclLineColorKeijoRieki.Location = New System.Drawing.Point(389, 24)
        Me.uclLineColorKeijoRieki.Name = "uclLineColorKeijoRieki"
        Me.uclLineColorKeijoRieki.Size = New System.Drawing.Size(88, 20)
        Me.uclLineColorKeijoRieki.TabIndex = 0
        Me.uclLineColorKeijoRieki.TabStop = False
        Me.uclLineColorKeijoRieki.Text = "経常利益率"
        '
        'cboGokiLineGraphColorEigyoRieki
        '
        Me.cboGokiLineGraphColorEigyoRieki.ControlEffect = GrapeCity.Win.Input.ControlEffect.[Single]
        Me.cboGokiLineGraphColorEigyoRieki.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboGokiLineGraphColorEigyoRieki.ImageList = Me.imgColorKbn
        Me.cboGokiLineGraphColorEigyoRieki.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboGokiLineGraphColorEigyoRieki.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, 0, "青", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 1, "緑", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 2, "水色", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 3, "赤", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 4, "紫", Nothing, "4", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 5, "黄色", Nothing, "5", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 6, "黒", Nothing, "6", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboGokiLineGraphColorEigyoRieki.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.DropDownList
        Me.cboGokiLineGraphColorEigyoRieki.Location = New System.Drawing.Point(299, 24)
        Me.cboGokiLineGraphColorEigyoRieki.Name = "cboGokiLineGraphColorEigyoRieki"
        Me.cboGokiLineGraphColorEigyoRieki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboGokiLineGraphColorEigyoRieki.Size = New System.Drawing.Size(80, 20)
        Me.cboGokiLineGraphColorEigyoRieki.TabIndex = 1
        Me.cboGokiLineGraphColorEigyoRieki.TextBoxStyle = GrapeCity.Win.Input.TextBoxStyle.FlatNoBorder
        Me.cboGokiLineGraphColorEigyoRieki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboGokiLineGraphColorEigyoRieki.Value = ""
        '
        'cboGokiLineGraphColorKeieiRieki
        '
        Me.cboGokiLineGraphColorKeieiRieki.ControlEffect = GrapeCity.Win.Input.ControlEffect.[Single]
        Me.cboGokiLineGraphColorKeieiRieki.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboGokiLineGraphColorKeieiRieki.ImageList = Me.imgColorKbn
        Me.cboGokiLineGraphColorKeieiRieki.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboGokiLineGraphColorKeieiRieki.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, 0, "青", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 1, "緑", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 2, "水色", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 3, "赤", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 4, "紫", Nothing, "4", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 5, "黄色", Nothing, "5", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, 6, "黒", Nothing, "6", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboGokiLineGraphColorKeieiRieki.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.DropDownList
        Me.cboGokiLineGraphColorKeieiRieki.Location = New System.Drawing.Point(477, 24)
        Me.cboGokiLineGraphColorKeieiRieki.Name = "cboGokiLineGraphColorKeieiRieki"
        Me.cboGokiLineGraphColorKeieiRieki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboGokiLineGraphColorKeieiRieki.Size = New System.Drawing.Size(80, 20)
        Me.cboGokiLineGraphColorKeieiRieki.TabIndex = 1
        Me.cboGokiLineGraphColorKeieiRieki.TextBoxStyle = GrapeCity.Win.Input.TextBoxStyle.FlatNoBorder
        Me.cboGokiLineGraphColorKeieiRieki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboGokiLineGraphColorKeieiRieki.Value = ""
        '
        'lblPrintKomokuSettei
        '
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblPrintKomokuSettei.Appearance = Appearance20
        Me.lblPrintKomokuSettei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPrintKomokuSettei.JustifyFull = True
        Me.lblPrintKomokuSettei.Location = New System.Drawing.Point(590, 171)
        Me.lblPrintKomokuSettei.Name = "lblPrintKomokuSettei"
        Me.lblPrintKomokuSettei.Size = New System.Drawing.Size(114, 20)
        Me.lblPrintKomokuSettei.TabIndex = 68
        Me.lblPrintKomokuSettei.Text = "【出力様式設定】"
        '
        'gpbGokiUriageRiekiKankei
        '
        Me.gpbGokiUriageRiekiKankei.Controls.Add(Me.chkKbGokiGraphOutputKbn)
        Me.gpbGokiUriageRiekiKankei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        Appearance22.ForeColor = System.Drawing.Color.Blue
        Me.gpbGokiUriageRiekiKankei.HeaderAppearance = Appearance22
        Me.gpbGokiUriageRiekiKankei.Location = New System.Drawing.Point(8, 42)
        Me.gpbGokiUriageRiekiKankei.Name = "gpbGokiUriageRiekiKankei"
        Me.gpbGokiUriageRiekiKankei.Size = New System.Drawing.Size(256, 54)
        Me.gpbGokiUriageRiekiKankei.TabIndex = 1
        Me.gpbGokiUriageRiekiKankei.Text = "経営分析資料出力"
        '
        'chkKbGokiGraphOutputKbn
        '
        Me.chkKbGokiGraphOutputKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.chkKbGokiGraphOutputKbn.Location = New System.Drawing.Point(16, 24)
        Me.chkKbGokiGraphOutputKbn.Name = "chkKbGokiGraphOutputKbn"
        Me.chkKbGokiGraphOutputKbn.Size = New System.Drawing.Size(176, 24)
        Me.chkKbGokiGraphOutputKbn.TabIndex = 0
        Me.chkKbGokiGraphOutputKbn.Text = "経営分析資料出力する"
        '
        'gpbYoyakuKeieiOutput
        '
        Me.gpbYoyakuKeieiOutput.Controls.Add(Me.gpbKessanShiwake)
        Me.gpbYoyakuKeieiOutput.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance23.ForeColor = System.Drawing.Color.Blue
        Me.gpbYoyakuKeieiOutput.HeaderAppearance = Appearance23
        Me.gpbYoyakuKeieiOutput.Location = New System.Drawing.Point(280, 42)
        Me.gpbYoyakuKeieiOutput.Name = "gpbYoyakuKeieiOutput"
        Me.gpbYoyakuKeieiOutput.Size = New System.Drawing.Size(248, 96)
        Me.gpbYoyakuKeieiOutput.TabIndex = 2
        Me.gpbYoyakuKeieiOutput.Text = "予約印刷及び経営分析資料出力"
        '
        'frmZaiFw2GokiUriageRiekiKankeiSettei
        '
        Me.Controls.Add(Me.gpbYoyakuKeieiOutput)
        Me.Controls.Add(Me.gpbGokiUriageRiekiKankei)
        Me.Controls.Add(Me.lblPrintKomokuSettei)
        Me.Controls.Add(Me.gpbLineGraphColorSelect)
        Me.Controls.Add(Me.gpbOutputTanni)
        Me.Controls.Add(Me.gpbLineGraphPatternSelect)
        Me.Controls.Add(Me.gpbBarGraphColorSelect)
        Me.Controls.Add(Me.gpbBarGraphPatternSelect)
        Me.Controls.Add(Me.lblBarGraphSettei)
        Me.Controls.Add(Me.gpbZenkiizenKingaku)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Controls.Add(Me.lblLineGraphSettei)
        Me.Name = "frmZaiFw2GokiUriageRiekiKankeiSettei"
        Me.RaisePageSelect = True
        Me.Controls.SetChildIndex(Me.lblLineGraphSettei, 0)
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbZenkiizenKingaku, 0)
        Me.Controls.SetChildIndex(Me.lblBarGraphSettei, 0)
        Me.Controls.SetChildIndex(Me.gpbBarGraphPatternSelect, 0)
        Me.Controls.SetChildIndex(Me.gpbBarGraphColorSelect, 0)
        Me.Controls.SetChildIndex(Me.gpbLineGraphPatternSelect, 0)
        Me.Controls.SetChildIndex(Me.gpbOutputTanni, 0)
        Me.Controls.SetChildIndex(Me.gpbLineGraphColorSelect, 0)
        Me.Controls.SetChildIndex(Me.lblPrintKomokuSettei, 0)
        Me.Controls.SetChildIndex(Me.gpbGokiUriageRiekiKankei, 0)
        Me.Controls.SetChildIndex(Me.gpbYoyakuKeieiOutput, 0)
        CType(Me.gpbZenkiizenKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbZenkiizenKingaku.ResumeLayout(False)
        CType(Me.gpbBarGraphPatternSelect, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbBarGraphPatternSelect.ResumeLayout(False)
        CType(Me.cboGokiBarGraphPatternEigyoRieki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboGokiBarGraphPatternHankanhi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboGokiBarGraphPatternJunUriagedaka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboGokiBarGraphPatternUriageGenka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboGokiBarGraphPatternUriageRieki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbBarGraphColorSelect, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbBarGraphColorSelect.ResumeLayout(False)
        CType(Me.cboGokiBarGraphColorEigyoRieki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboGokiBarGraphColorHankanhi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboGokiBarGraphColorJunUriagedaka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboGokiBarGraphColorUriageGenka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboGokiBarGraphColorUriageRieki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbLineGraphPatternSelect, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbLineGraphPatternSelect.ResumeLayout(False)
        CType(Me.cboGokiLineGraphPatternUriageRieki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboGokiLineGraphPatternEigyoRieki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboGokiLineGraphPatternKeieiRieki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbOutputTanni, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbOutputTanni.ResumeLayout(False)
        CType(Me.gpbKessanShiwake, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKessanShiwake.ResumeLayout(False)
        CType(Me.gpbLineGraphColorSelect, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbLineGraphColorSelect.ResumeLayout(False)
        CType(Me.cboGokiLineGraphColorUriageRieki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboGokiLineGraphColorEigyoRieki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboGokiLineGraphColorKeieiRieki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbGokiUriageRiekiKankei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbGokiUriageRiekiKankei.ResumeLayout(False)
        CType(Me.chkKbGokiGraphOutputKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbYoyakuKeieiOutput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbYoyakuKeieiOutput.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents lblTitle As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Private WithEvents lblBarGraphSettei As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Private WithEvents uclBarPatternEigyoRieki As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents uclBarPatternHanbaiHi As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents uclBarPatternUriageGenka As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents uclBarPatternUriageSoRieki As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents gpbBarGraphPatternSelect As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Private WithEvents uclBarPatternJunUriage As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents gpbBarGraphColorSelect As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Private WithEvents uclBarColorJunUriage As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents uclBarColorUriageGenka As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents uclBarColorUriageSoRieki As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents uclBarColorEigyoRieki As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents uclBarColorHanbaiHi As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents lblLineGraphSettei As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Private WithEvents gpbOutputTanni As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Private WithEvents gpbLineGraphPatternSelect As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Private WithEvents uclLinePatternUriageSoRieki As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents uclLinePatternEigyoRieki As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents uclLinePatternKeijoRieki As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents gpbLineGraphColorSelect As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Private WithEvents uclLineColorUriageSoRieki As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents uclLineColorEigyoRieki As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents uclLineColorKeijoRieki As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents lblPrintKomokuSettei As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Private WithEvents gpbKessanShiwake As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Private WithEvents uclFixGuide As Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
    Private WithEvents imgColorKbn As System.Windows.Forms.ImageList
    Private WithEvents imgBarPattern As System.Windows.Forms.ImageList
    Private WithEvents imgLinePattern As System.Windows.Forms.ImageList
    Private WithEvents gpbGokiUriageRiekiKankei As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Private WithEvents optGokiZenkiOutput1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Private WithEvents optGokiZenkiOutput0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Private WithEvents cboGokiBarGraphPatternEigyoRieki As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    Private WithEvents cboGokiBarGraphPatternHankanhi As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    Private WithEvents cboGokiBarGraphPatternJunUriagedaka As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    Private WithEvents cboGokiBarGraphPatternUriageGenka As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    Private WithEvents cboGokiBarGraphPatternUriageRieki As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    Private WithEvents cboGokiBarGraphColorEigyoRieki As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    Private WithEvents cboGokiBarGraphColorHankanhi As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    Private WithEvents cboGokiBarGraphColorJunUriagedaka As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    Private WithEvents cboGokiBarGraphColorUriageGenka As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    Private WithEvents cboGokiBarGraphColorUriageRieki As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    Private WithEvents cboGokiLineGraphPatternUriageRieki As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    Private WithEvents cboGokiLineGraphPatternEigyoRieki As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    Private WithEvents cboGokiLineGraphPatternKeieiRieki As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    Private WithEvents cboGokiLineGraphColorUriageRieki As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    Private WithEvents chkKbGokiGraphOutputKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
    Private WithEvents optGokiTanniKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Private WithEvents optGokiTanniKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Private WithEvents optGokiKessanShiwakeKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Private WithEvents optGokiKessanShiwakeKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Private WithEvents cboGokiLineGraphColorEigyoRieki As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    Private WithEvents cboGokiLineGraphColorKeieiRieki As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    Private WithEvents gpbZenkiizenKingaku As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents gpbYoyakuKeieiOutput As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
End Class
