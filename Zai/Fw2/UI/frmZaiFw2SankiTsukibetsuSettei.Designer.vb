Partial Class frmZaiFw2SankiTsukibetsuSettei
    Inherits Framework.UI.TreePageBase2

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiFw2SankiTsukibetsuSettei))
        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblTitle = New Framework.UI.JalnorexLabel()
        Me.lblGraph = New Framework.UI.JalnorexLabel()
        Me.gpbBarGraphColorSelect = New Framework.UI.JalnorexGroupBox()
        Me.cboTsukibetsuGraphColorToki = New Framework.UI.JalnorexComboEditor()
        Me.imgColorKbn = New System.Windows.Forms.ImageList(Me.components)
        Me.uclBarColorTonen = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclBarColorZennen = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclBarColorZenzennen = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.cboTsukibetsuGraphColorZenki = New Framework.UI.JalnorexComboEditor()
        Me.cboTsukibetsuGraphColorZenzenki = New Framework.UI.JalnorexComboEditor()
        Me.gpbBarGraphPatternSelect = New Framework.UI.JalnorexGroupBox()
        Me.uclBarPatternTonen = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclBarPatternZennen = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclBarPatternZenzennen = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.cboTsukibetsuGraphPatternToki = New Framework.UI.JalnorexComboEditor()
        Me.imgBarPattern = New System.Windows.Forms.ImageList(Me.components)
        Me.cboTsukibetsuGraphPatternZenki = New Framework.UI.JalnorexComboEditor()
        Me.cboTsukibetsuGraphPatternZenzenki = New Framework.UI.JalnorexComboEditor()
        Me.gpbGraphStyleSelect = New Framework.UI.JalnorexGroupBox()
        Me.optTsukibetsuKeishikiKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.optTsukibetsuKeishikiKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.optTsukibetsuKeishikiKbn2 = New Framework.UI.JalnorexRadioButton()
        Me.lblPrintSettei = New Framework.UI.JalnorexLabel()
        Me.gpbKingakuTanni = New Framework.UI.JalnorexGroupBox()
        Me.optTsukibetsuTanniKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.optTsukibetsuTanniKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.gpbKessanShiwake = New Framework.UI.JalnorexGroupBox()
        Me.optTsukibetsuKessanShiwakeKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.optTsukibetsuKessanShiwakeKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.gpbOutputGraphSelect = New Framework.UI.JalnorexGroupBox()
        Me.chkTsukibetsuUriagedakaOutputKbn = New Framework.UI.JalnorexCheckEditor()
        Me.chkTsukibetsuUriageGenkaOutputKbn = New Framework.UI.JalnorexCheckEditor()
        Me.chkTsukibetsuUriageRiekiOutputKbn = New Framework.UI.JalnorexCheckEditor()
        Me.chkTsukibetsuHankanhiOutputKbn = New Framework.UI.JalnorexCheckEditor()
        Me.chkTsukibetsuEigyoRiekiOutputKbn = New Framework.UI.JalnorexCheckEditor()
        Me.chkTsukibetsuKeijoRiekiOutputKbn = New Framework.UI.JalnorexCheckEditor()
        Me.chkTsukibetsuShiiredakaOutputKbn = New Framework.UI.JalnorexCheckEditor()
        Me.chkTsukibetsuJinkenhiOutputKbn = New Framework.UI.JalnorexCheckEditor()
        Me.chkTsukibetsuSeizoGenkaOutputKbn = New Framework.UI.JalnorexCheckEditor()
        Me.chkTsukibetsuSettaiKosaihiOutputKbn = New Framework.UI.JalnorexCheckEditor()
        Me.gpbGraphSumSelect = New Framework.UI.JalnorexGroupBox()
        Me.optTsukibetsuShukeiKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.optTsukibetsuShukeiKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.uclFixGuide = New Framework.UI.JalnorexFixGuide()
        Me.gpbSankiTsukibetsu = New Framework.UI.JalnorexGroupBox()
        Me.chkKbTsukibetsuGraphOutputKbn = New Framework.UI.JalnorexCheckEditor()
        Me.gpbYoyakuKeieiOutput = New Framework.UI.JalnorexGroupBox()
        CType(Me.gpbBarGraphColorSelect, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbBarGraphColorSelect.SuspendLayout()
        CType(Me.cboTsukibetsuGraphColorToki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboTsukibetsuGraphColorZenki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboTsukibetsuGraphColorZenzenki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbBarGraphPatternSelect, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbBarGraphPatternSelect.SuspendLayout()
        CType(Me.cboTsukibetsuGraphPatternToki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboTsukibetsuGraphPatternZenki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboTsukibetsuGraphPatternZenzenki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbGraphStyleSelect, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbGraphStyleSelect.SuspendLayout()
        CType(Me.gpbKingakuTanni, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKingakuTanni.SuspendLayout()
        CType(Me.gpbKessanShiwake, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKessanShiwake.SuspendLayout()
        CType(Me.gpbOutputGraphSelect, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbOutputGraphSelect.SuspendLayout()
        CType(Me.chkTsukibetsuUriagedakaOutputKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTsukibetsuUriageGenkaOutputKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTsukibetsuUriageRiekiOutputKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTsukibetsuHankanhiOutputKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTsukibetsuEigyoRiekiOutputKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTsukibetsuKeijoRiekiOutputKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTsukibetsuShiiredakaOutputKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTsukibetsuJinkenhiOutputKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTsukibetsuSeizoGenkaOutputKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTsukibetsuSettaiKosaihiOutputKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbGraphSumSelect, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbGraphSumSelect.SuspendLayout()
        CType(Me.gpbSankiTsukibetsu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSankiTsukibetsu.SuspendLayout()
        CType(Me.chkKbTsukibetsuGraphOutputKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbYoyakuKeieiOutput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbYoyakuKeieiOutput.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.TabIndex = 10
        '
        'lblTitle
        '
        appearance1.TextVAlignAsString = "Middle"
        Me.lblTitle.Appearance = appearance1
        Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(256, 16)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "三期月別図表出力様式設定"
        '
        'lblGraph
        '
        appearance2.TextVAlignAsString = "Middle"
        Me.lblGraph.Appearance = appearance2
        Me.lblGraph.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGraph.Location = New System.Drawing.Point(368, 40)
        Me.lblGraph.Name = "lblGraph"
        Me.lblGraph.Size = New System.Drawing.Size(88, 23)
        Me.lblGraph.TabIndex = 1
        Me.lblGraph.Text = "【グラフ設定】"
        '
        'gpbBarGraphColorSelect
        '
        Me.gpbBarGraphColorSelect.Controls.Add(Me.cboTsukibetsuGraphColorToki)
        Me.gpbBarGraphColorSelect.Controls.Add(Me.uclBarColorTonen)
        Me.gpbBarGraphColorSelect.Controls.Add(Me.uclBarColorZennen)
        Me.gpbBarGraphColorSelect.Controls.Add(Me.uclBarColorZenzennen)
        Me.gpbBarGraphColorSelect.Controls.Add(Me.cboTsukibetsuGraphColorZenki)
        Me.gpbBarGraphColorSelect.Controls.Add(Me.cboTsukibetsuGraphColorZenzenki)
        Me.gpbBarGraphColorSelect.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearance7.ForeColor = System.Drawing.Color.Blue
        Me.gpbBarGraphColorSelect.HeaderAppearance = appearance7
        Me.gpbBarGraphColorSelect.Location = New System.Drawing.Point(368, 72)
        Me.gpbBarGraphColorSelect.Name = "gpbBarGraphColorSelect"
        Me.gpbBarGraphColorSelect.Size = New System.Drawing.Size(480, 56)
        Me.gpbBarGraphColorSelect.TabIndex = 5
        Me.gpbBarGraphColorSelect.Text = "グラフ色"
        '
        'cboTsukibetsuGraphColorToki
        '
        Me.cboTsukibetsuGraphColorToki.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.cboTsukibetsuGraphColorToki.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTsukibetsuGraphColorToki.ImageList = Me.imgColorKbn
        Me.cboTsukibetsuGraphColorToki.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboTsukibetsuGraphColorToki.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, CType(0, Object), CType("青", Object), CType(Nothing, Object), CType(Nothing, Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, CType(Nothing, String), True), New GrapeCity.Win.Input.ComboItem(0, CType(1, Object), CType("緑", Object), CType(Nothing, Object), CType(Nothing, Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, CType(Nothing, String), True), New GrapeCity.Win.Input.ComboItem(0, CType(2, Object), CType("水色", Object), CType(Nothing, Object), CType(Nothing, Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, CType(Nothing, String), True), New GrapeCity.Win.Input.ComboItem(0, CType(3, Object), CType("赤", Object), CType(Nothing, Object), CType(Nothing, Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, CType(Nothing, String), True), New GrapeCity.Win.Input.ComboItem(0, CType(4, Object), CType("紫", Object), CType(Nothing, Object), CType(Nothing, Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, CType(Nothing, String), True), New GrapeCity.Win.Input.ComboItem(0, CType(5, Object), CType("黄色", Object), CType(Nothing, Object), CType(Nothing, Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, CType(Nothing, String), True), New GrapeCity.Win.Input.ComboItem(0, CType(6, Object), CType("黒", Object), CType(Nothing, Object), CType(Nothing, Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, CType(Nothing, String), True)})
        Me.cboTsukibetsuGraphColorToki.ListBoxStyle = CType(2, GrapeCity.Win.Input.ListBoxStyle)
        Me.cboTsukibetsuGraphColorToki.Location = New System.Drawing.Point(80, 24)
        Me.cboTsukibetsuGraphColorToki.Name = "cboTsukibetsuGraphColorToki"
        Me.cboTsukibetsuGraphColorToki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.cboTsukibetsuGraphColorToki.Size = New System.Drawing.Size(80, 20)
        Me.cboTsukibetsuGraphColorToki.TabIndex = 1
        Me.cboTsukibetsuGraphColorToki.TextBoxStyle = CType(2, GrapeCity.Win.Input.TextBoxStyle)
        Me.cboTsukibetsuGraphColorToki.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.cboTsukibetsuGraphColorToki.Value = ""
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
        'uclBarColorTonen
        '
        Me.uclBarColorTonen.Location = New System.Drawing.Point(16, 24)
        Me.uclBarColorTonen.Name = "uclBarColorTonen"
        Me.uclBarColorTonen.Size = New System.Drawing.Size(56, 20)
        Me.uclBarColorTonen.TabIndex = 0
        Me.uclBarColorTonen.TabStop = False
        Me.uclBarColorTonen.Text = "当期"
        '
        'uclBarColorZennen
        '
        Me.uclBarColorZennen.Location = New System.Drawing.Point(168, 24)
        Me.uclBarColorZennen.Name = "uclBarColorZennen"
        Me.uclBarColorZennen.Size = New System.Drawing.Size(56, 20)
        Me.uclBarColorZennen.TabIndex = 2
        Me.uclBarColorZennen.TabStop = False
        Me.uclBarColorZennen.Text = "前期"
        '
        'uclBarColorZenzennen
        '
        Me.uclBarColorZenzennen.Location = New System.Drawing.Point(320, 24)
        Me.uclBarColorZenzennen.Name = "uclBarColorZenzennen"
        Me.uclBarColorZenzennen.Size = New System.Drawing.Size(56, 20)
        Me.uclBarColorZenzennen.TabIndex = 4
        Me.uclBarColorZenzennen.TabStop = False
        Me.uclBarColorZenzennen.Text = "前々期"
        '
        'cboTsukibetsuGraphColorZenki
        '
        Me.cboTsukibetsuGraphColorZenki.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.cboTsukibetsuGraphColorZenki.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTsukibetsuGraphColorZenki.ImageList = Me.imgColorKbn
        Me.cboTsukibetsuGraphColorZenki.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboTsukibetsuGraphColorZenki.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, CType(0, Object), CType("青", Object), CType(Nothing, Object), CType(Nothing, Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, CType(Nothing, String), True), New GrapeCity.Win.Input.ComboItem(0, CType(1, Object), CType("緑", Object), CType(Nothing, Object), CType(Nothing, Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, CType(Nothing, String), True), New GrapeCity.Win.Input.ComboItem(0, CType(2, Object), CType("水色", Object), CType(Nothing, Object), CType(Nothing, Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, CType(Nothing, String), True), New GrapeCity.Win.Input.ComboItem(0, CType(3, Object), CType("赤", Object), CType(Nothing, Object), CType(Nothing, Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, CType(Nothing, String), True), New GrapeCity.Win.Input.ComboItem(0, CType(4, Object), CType("紫", Object), CType(Nothing, Object), CType(Nothing, Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, CType(Nothing, String), True), New GrapeCity.Win.Input.ComboItem(0, CType(5, Object), CType("黄色", Object), CType(Nothing, Object), CType(Nothing, Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, CType(Nothing, String), True), New GrapeCity.Win.Input.ComboItem(0, CType(6, Object), CType("黒", Object), CType(Nothing, Object), CType(Nothing, Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, CType(Nothing, String), True)})
        Me.cboTsukibetsuGraphColorZenki.ListBoxStyle = CType(2, GrapeCity.Win.Input.ListBoxStyle)
        Me.cboTsukibetsuGraphColorZenki.Location = New System.Drawing.Point(232, 24)
        Me.cboTsukibetsuGraphColorZenki.Name = "cboTsukibetsuGraphColorZenki"
        Me.cboTsukibetsuGraphColorZenki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.cboTsukibetsuGraphColorZenki.Size = New System.Drawing.Size(80, 20)
        Me.cboTsukibetsuGraphColorZenki.TabIndex = 3
        Me.cboTsukibetsuGraphColorZenki.TextBoxStyle = CType(2, GrapeCity.Win.Input.TextBoxStyle)
        Me.cboTsukibetsuGraphColorZenki.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.cboTsukibetsuGraphColorZenki.Value = ""
        '
        'cboTsukibetsuGraphColorZenzenki
        '
        Me.cboTsukibetsuGraphColorZenzenki.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.cboTsukibetsuGraphColorZenzenki.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTsukibetsuGraphColorZenzenki.ImageList = Me.imgColorKbn
        Me.cboTsukibetsuGraphColorZenzenki.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboTsukibetsuGraphColorZenzenki.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, CType(0, Object), CType("青", Object), CType(Nothing, Object), CType(Nothing, Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, CType(Nothing, String), True), New GrapeCity.Win.Input.ComboItem(0, CType(1, Object), CType("緑", Object), CType(Nothing, Object), CType(Nothing, Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, CType(Nothing, String), True), New GrapeCity.Win.Input.ComboItem(0, CType(2, Object), CType("水色", Object), CType(Nothing, Object), CType(Nothing, Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, CType(Nothing, String), True), New GrapeCity.Win.Input.ComboItem(0, CType(3, Object), CType("赤", Object), CType(Nothing, Object), CType(Nothing, Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, CType(Nothing, String), True), New GrapeCity.Win.Input.ComboItem(0, CType(4, Object), CType("紫", Object), CType(Nothing, Object), CType(Nothing, Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, CType(Nothing, String), True), New GrapeCity.Win.Input.ComboItem(0, CType(5, Object), CType("黄色", Object), CType(Nothing, Object), CType(Nothing, Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, CType(Nothing, String), True), New GrapeCity.Win.Input.ComboItem(0, CType(6, Object), CType("黒", Object), CType(Nothing, Object), CType(Nothing, Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, CType(Nothing, String), True)})
        Me.cboTsukibetsuGraphColorZenzenki.ListBoxStyle = CType(2, GrapeCity.Win.Input.ListBoxStyle)
        Me.cboTsukibetsuGraphColorZenzenki.Location = New System.Drawing.Point(384, 24)
        Me.cboTsukibetsuGraphColorZenzenki.Name = "cboTsukibetsuGraphColorZenzenki"
        Me.cboTsukibetsuGraphColorZenzenki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.cboTsukibetsuGraphColorZenzenki.Size = New System.Drawing.Size(80, 20)
        Me.cboTsukibetsuGraphColorZenzenki.TabIndex = 5
        Me.cboTsukibetsuGraphColorZenzenki.TextBoxStyle = CType(2, GrapeCity.Win.Input.TextBoxStyle)
        Me.cboTsukibetsuGraphColorZenzenki.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.cboTsukibetsuGraphColorZenzenki.Value = ""
        '
        'gpbBarGraphPatternSelect
        '
        Me.gpbBarGraphPatternSelect.Controls.Add(Me.uclBarPatternTonen)
        Me.gpbBarGraphPatternSelect.Controls.Add(Me.uclBarPatternZennen)
        Me.gpbBarGraphPatternSelect.Controls.Add(Me.uclBarPatternZenzennen)
        Me.gpbBarGraphPatternSelect.Controls.Add(Me.cboTsukibetsuGraphPatternToki)
        Me.gpbBarGraphPatternSelect.Controls.Add(Me.cboTsukibetsuGraphPatternZenki)
        Me.gpbBarGraphPatternSelect.Controls.Add(Me.cboTsukibetsuGraphPatternZenzenki)
        Me.gpbBarGraphPatternSelect.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearance6.ForeColor = System.Drawing.Color.Blue
        Me.gpbBarGraphPatternSelect.HeaderAppearance = appearance6
        Me.gpbBarGraphPatternSelect.Location = New System.Drawing.Point(368, 136)
        Me.gpbBarGraphPatternSelect.Name = "gpbBarGraphPatternSelect"
        Me.gpbBarGraphPatternSelect.Size = New System.Drawing.Size(480, 56)
        Me.gpbBarGraphPatternSelect.TabIndex = 6
        Me.gpbBarGraphPatternSelect.Text = "グラフパターン"
        '
        'uclBarPatternTonen
        '
        Me.uclBarPatternTonen.Location = New System.Drawing.Point(16, 24)
        Me.uclBarPatternTonen.Name = "uclBarPatternTonen"
        Me.uclBarPatternTonen.Size = New System.Drawing.Size(56, 20)
        Me.uclBarPatternTonen.TabIndex = 0
        Me.uclBarPatternTonen.TabStop = False
        Me.uclBarPatternTonen.Text = "当期"
        '
        'uclBarPatternZennen
        '
        Me.uclBarPatternZennen.Location = New System.Drawing.Point(168, 24)
        Me.uclBarPatternZennen.Name = "uclBarPatternZennen"
        Me.uclBarPatternZennen.Size = New System.Drawing.Size(56, 20)
        Me.uclBarPatternZennen.TabIndex = 2
        Me.uclBarPatternZennen.TabStop = False
        Me.uclBarPatternZennen.Text = "前期"
        '
        'uclBarPatternZenzennen
        '
        Me.uclBarPatternZenzennen.Location = New System.Drawing.Point(320, 24)
        Me.uclBarPatternZenzennen.Name = "uclBarPatternZenzennen"
        Me.uclBarPatternZenzennen.Size = New System.Drawing.Size(56, 20)
        Me.uclBarPatternZenzennen.TabIndex = 4
        Me.uclBarPatternZenzennen.TabStop = False
        Me.uclBarPatternZenzennen.Text = "前々期"
        '
        'cboTsukibetsuGraphPatternToki
        '
        Me.cboTsukibetsuGraphPatternToki.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.cboTsukibetsuGraphPatternToki.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTsukibetsuGraphPatternToki.ImageList = Me.imgBarPattern
        Me.cboTsukibetsuGraphPatternToki.ImageWidth = 60
        Me.cboTsukibetsuGraphPatternToki.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboTsukibetsuGraphPatternToki.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, CType(0, Object), CType(Nothing, Object), CType(Nothing, Object), CType(Nothing, Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, CType(Nothing, String), True), New GrapeCity.Win.Input.ComboItem(0, CType(1, Object), CType(Nothing, Object), CType(Nothing, Object), CType(Nothing, Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, CType(Nothing, String), True), New GrapeCity.Win.Input.ComboItem(0, CType(2, Object), CType(Nothing, Object), CType(Nothing, Object), CType(Nothing, Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, CType(Nothing, String), True), New GrapeCity.Win.Input.ComboItem(0, CType(3, Object), CType(Nothing, Object), CType(Nothing, Object), CType(Nothing, Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, CType(Nothing, String), True), New GrapeCity.Win.Input.ComboItem(0, CType(4, Object), CType(Nothing, Object), CType(Nothing, Object), CType(Nothing, Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, CType(Nothing, String), True), New GrapeCity.Win.Input.ComboItem(0, CType(5, Object), CType(Nothing, Object), CType(Nothing, Object), CType(Nothing, Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, CType(Nothing, String), True), New GrapeCity.Win.Input.ComboItem(0, CType(6, Object), CType(Nothing, Object), CType(Nothing, Object), CType(Nothing, Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, CType(Nothing, String), True), New GrapeCity.Win.Input.ComboItem(0, CType(7, Object), CType(Nothing, Object), CType(Nothing, Object), CType(Nothing, Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, CType(Nothing, String), True)})
        Me.cboTsukibetsuGraphPatternToki.ListBoxStyle = CType(1, GrapeCity.Win.Input.ListBoxStyle)
        Me.cboTsukibetsuGraphPatternToki.Location = New System.Drawing.Point(80, 24)
        Me.cboTsukibetsuGraphPatternToki.Name = "cboTsukibetsuGraphPatternToki"
        Me.cboTsukibetsuGraphPatternToki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.cboTsukibetsuGraphPatternToki.Size = New System.Drawing.Size(80, 20)
        Me.cboTsukibetsuGraphPatternToki.TabIndex = 1
        Me.cboTsukibetsuGraphPatternToki.TextBoxStyle = CType(1, GrapeCity.Win.Input.TextBoxStyle)
        Me.cboTsukibetsuGraphPatternToki.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.cboTsukibetsuGraphPatternToki.Value = ""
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
        'cboTsukibetsuGraphPatternZenki
        '
        Me.cboTsukibetsuGraphPatternZenki.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.cboTsukibetsuGraphPatternZenki.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTsukibetsuGraphPatternZenki.ImageList = Me.imgBarPattern
        Me.cboTsukibetsuGraphPatternZenki.ImageWidth = 60
        Me.cboTsukibetsuGraphPatternZenki.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboTsukibetsuGraphPatternZenki.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, CType(0, Object), CType(Nothing, Object), CType(Nothing, Object), CType(Nothing, Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, CType(Nothing, String), True), New GrapeCity.Win.Input.ComboItem(0, CType(1, Object), CType(Nothing, Object), CType(Nothing, Object), CType(Nothing, Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, CType(Nothing, String), True), New GrapeCity.Win.Input.ComboItem(0, CType(2, Object), CType(Nothing, Object), CType(Nothing, Object), CType(Nothing, Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, CType(Nothing, String), True), New GrapeCity.Win.Input.ComboItem(0, CType(3, Object), CType(Nothing, Object), CType(Nothing, Object), CType(Nothing, Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, CType(Nothing, String), True), New GrapeCity.Win.Input.ComboItem(0, CType(4, Object), CType(Nothing, Object), CType(Nothing, Object), CType(Nothing, Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, CType(Nothing, String), True), New GrapeCity.Win.Input.ComboItem(0, CType(5, Object), CType(Nothing, Object), CType(Nothing, Object), CType(Nothing, Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, CType(Nothing, String), True), New GrapeCity.Win.Input.ComboItem(0, CType(6, Object), CType(Nothing, Object), CType(Nothing, Object), CType(Nothing, Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, CType(Nothing, String), True), New GrapeCity.Win.Input.ComboItem(0, CType(7, Object), CType(Nothing, Object), CType(Nothing, Object), CType(Nothing, Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, CType(Nothing, String), True)})
        Me.cboTsukibetsuGraphPatternZenki.ListBoxStyle = CType(1, GrapeCity.Win.Input.ListBoxStyle)
        Me.cboTsukibetsuGraphPatternZenki.Location = New System.Drawing.Point(232, 24)
        Me.cboTsukibetsuGraphPatternZenki.Name = "cboTsukibetsuGraphPatternZenki"
        Me.cboTsukibetsuGraphPatternZenki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.cboTsukibetsuGraphPatternZenki.Size = New System.Drawing.Size(80, 20)
        Me.cboTsukibetsuGraphPatternZenki.TabIndex = 3
        Me.cboTsukibetsuGraphPatternZenki.TextBoxStyle = CType(1, GrapeCity.Win.Input.TextBoxStyle)
        Me.cboTsukibetsuGraphPatternZenki.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.cboTsukibetsuGraphPatternZenki.Value = ""
        '
        'cboTsukibetsuGraphPatternZenzenki
        '
        Me.cboTsukibetsuGraphPatternZenzenki.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.cboTsukibetsuGraphPatternZenzenki.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTsukibetsuGraphPatternZenzenki.ImageList = Me.imgBarPattern
        Me.cboTsukibetsuGraphPatternZenzenki.ImageWidth = 60
        Me.cboTsukibetsuGraphPatternZenzenki.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboTsukibetsuGraphPatternZenzenki.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, CType(0, Object), CType(Nothing, Object), CType(Nothing, Object), CType(Nothing, Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, CType(Nothing, String), True), New GrapeCity.Win.Input.ComboItem(0, CType(1, Object), CType(Nothing, Object), CType(Nothing, Object), CType(Nothing, Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, CType(Nothing, String), True), New GrapeCity.Win.Input.ComboItem(0, CType(2, Object), CType(Nothing, Object), CType(Nothing, Object), CType(Nothing, Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, CType(Nothing, String), True), New GrapeCity.Win.Input.ComboItem(0, CType(3, Object), CType(Nothing, Object), CType(Nothing, Object), CType(Nothing, Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, CType(Nothing, String), True), New GrapeCity.Win.Input.ComboItem(0, CType(4, Object), CType(Nothing, Object), CType(Nothing, Object), CType(Nothing, Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, CType(Nothing, String), True), New GrapeCity.Win.Input.ComboItem(0, CType(5, Object), CType(Nothing, Object), CType(Nothing, Object), CType(Nothing, Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, CType(Nothing, String), True), New GrapeCity.Win.Input.ComboItem(0, CType(6, Object), CType(Nothing, Object), CType(Nothing, Object), CType(Nothing, Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, CType(Nothing, String), True), New GrapeCity.Win.Input.ComboItem(0, CType(7, Object), CType(Nothing, Object), CType(Nothing, Object), CType(Nothing, Object), System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, CType(Nothing, String), True)})
        Me.cboTsukibetsuGraphPatternZenzenki.ListBoxStyle = CType(1, GrapeCity.Win.Input.ListBoxStyle)
        Me.cboTsukibetsuGraphPatternZenzenki.Location = New System.Drawing.Point(384, 24)
        Me.cboTsukibetsuGraphPatternZenzenki.Name = "cboTsukibetsuGraphPatternZenzenki"
        Me.cboTsukibetsuGraphPatternZenzenki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.cboTsukibetsuGraphPatternZenzenki.Size = New System.Drawing.Size(80, 20)
        Me.cboTsukibetsuGraphPatternZenzenki.TabIndex = 5
        Me.cboTsukibetsuGraphPatternZenzenki.TextBoxStyle = CType(1, GrapeCity.Win.Input.TextBoxStyle)
        Me.cboTsukibetsuGraphPatternZenzenki.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.cboTsukibetsuGraphPatternZenzenki.Value = ""
        '
        'gpbGraphStyleSelect
        '
        Me.gpbGraphStyleSelect.Controls.Add(Me.optTsukibetsuKeishikiKbn1)
        Me.gpbGraphStyleSelect.Controls.Add(Me.optTsukibetsuKeishikiKbn0)
        Me.gpbGraphStyleSelect.Controls.Add(Me.optTsukibetsuKeishikiKbn2)
        Me.gpbGraphStyleSelect.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearance3.ForeColor = System.Drawing.Color.Blue
        Me.gpbGraphStyleSelect.HeaderAppearance = appearance3
        Me.gpbGraphStyleSelect.Location = New System.Drawing.Point(368, 200)
        Me.gpbGraphStyleSelect.Name = "gpbGraphStyleSelect"
        Me.gpbGraphStyleSelect.Size = New System.Drawing.Size(432, 56)
        Me.gpbGraphStyleSelect.TabIndex = 7
        Me.gpbGraphStyleSelect.Text = "グラフ形式"
        '
        'optTsukibetsuKeishikiKbn1
        '
        Me.optTsukibetsuKeishikiKbn1.Location = New System.Drawing.Point(168, 24)
        Me.optTsukibetsuKeishikiKbn1.Name = "optTsukibetsuKeishikiKbn1"
        Me.optTsukibetsuKeishikiKbn1.Size = New System.Drawing.Size(72, 24)
        Me.optTsukibetsuKeishikiKbn1.TabIndex = 1
        Me.optTsukibetsuKeishikiKbn1.Text = "棒のみ"
        '
        'optTsukibetsuKeishikiKbn0
        '
        Me.optTsukibetsuKeishikiKbn0.Checked = True
        Me.optTsukibetsuKeishikiKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optTsukibetsuKeishikiKbn0.Name = "optTsukibetsuKeishikiKbn0"
        Me.optTsukibetsuKeishikiKbn0.Size = New System.Drawing.Size(104, 24)
        Me.optTsukibetsuKeishikiKbn0.TabIndex = 0
        Me.optTsukibetsuKeishikiKbn0.TabStop = True
        Me.optTsukibetsuKeishikiKbn0.Text = "棒＆折れ線"
        '
        'optTsukibetsuKeishikiKbn2
        '
        Me.optTsukibetsuKeishikiKbn2.Location = New System.Drawing.Point(320, 24)
        Me.optTsukibetsuKeishikiKbn2.Name = "optTsukibetsuKeishikiKbn2"
        Me.optTsukibetsuKeishikiKbn2.Size = New System.Drawing.Size(104, 24)
        Me.optTsukibetsuKeishikiKbn2.TabIndex = 2
        Me.optTsukibetsuKeishikiKbn2.Text = "折れ線のみ"
        '
        'lblPrintSettei
        '
        appearance4.TextVAlignAsString = "Middle"
        Me.lblPrintSettei.Appearance = appearance4
        Me.lblPrintSettei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPrintSettei.Location = New System.Drawing.Point(368, 328)
        Me.lblPrintSettei.Name = "lblPrintSettei"
        Me.lblPrintSettei.Size = New System.Drawing.Size(120, 23)
        Me.lblPrintSettei.TabIndex = 6
        Me.lblPrintSettei.Text = "【出力様式設定】"
        '
        'gpbKingakuTanni
        '
        Me.gpbKingakuTanni.Controls.Add(Me.optTsukibetsuTanniKbn1)
        Me.gpbKingakuTanni.Controls.Add(Me.optTsukibetsuTanniKbn0)
        Me.gpbKingakuTanni.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearance5.ForeColor = System.Drawing.Color.Blue
        Me.gpbKingakuTanni.HeaderAppearance = appearance5
        Me.gpbKingakuTanni.Location = New System.Drawing.Point(368, 360)
        Me.gpbKingakuTanni.Name = "gpbKingakuTanni"
        Me.gpbKingakuTanni.Size = New System.Drawing.Size(208, 56)
        Me.gpbKingakuTanni.TabIndex = 9
        Me.gpbKingakuTanni.Text = "印刷時の金額単位"
        '
        'optTsukibetsuTanniKbn1
        '
        Me.optTsukibetsuTanniKbn1.Location = New System.Drawing.Point(112, 24)
        Me.optTsukibetsuTanniKbn1.Name = "optTsukibetsuTanniKbn1"
        Me.optTsukibetsuTanniKbn1.Size = New System.Drawing.Size(64, 24)
        Me.optTsukibetsuTanniKbn1.TabIndex = 1
        Me.optTsukibetsuTanniKbn1.Text = "千円"
        '
        'optTsukibetsuTanniKbn0
        '
        Me.optTsukibetsuTanniKbn0.Checked = True
        Me.optTsukibetsuTanniKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optTsukibetsuTanniKbn0.Name = "optTsukibetsuTanniKbn0"
        Me.optTsukibetsuTanniKbn0.Size = New System.Drawing.Size(48, 24)
        Me.optTsukibetsuTanniKbn0.TabIndex = 0
        Me.optTsukibetsuTanniKbn0.TabStop = True
        Me.optTsukibetsuTanniKbn0.Text = "円"
        '
        'gpbKessanShiwake
        '
        Me.gpbKessanShiwake.Controls.Add(Me.optTsukibetsuKessanShiwakeKbn1)
        Me.gpbKessanShiwake.Controls.Add(Me.optTsukibetsuKessanShiwakeKbn0)
        Me.gpbKessanShiwake.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearance8.ForeColor = System.Drawing.Color.Blue
        Me.gpbKessanShiwake.HeaderAppearance = appearance8
        Me.gpbKessanShiwake.Location = New System.Drawing.Point(8, 24)
        Me.gpbKessanShiwake.Name = "gpbKessanShiwake"
        Me.gpbKessanShiwake.Size = New System.Drawing.Size(184, 56)
        Me.gpbKessanShiwake.TabIndex = 3
        Me.gpbKessanShiwake.Text = "決算仕訳"
        '
        'optTsukibetsuKessanShiwakeKbn1
        '
        Me.optTsukibetsuKessanShiwakeKbn1.Location = New System.Drawing.Point(112, 24)
        Me.optTsukibetsuKessanShiwakeKbn1.Name = "optTsukibetsuKessanShiwakeKbn1"
        Me.optTsukibetsuKessanShiwakeKbn1.Size = New System.Drawing.Size(56, 24)
        Me.optTsukibetsuKessanShiwakeKbn1.TabIndex = 1
        Me.optTsukibetsuKessanShiwakeKbn1.Text = "含む"
        '
        'optTsukibetsuKessanShiwakeKbn0
        '
        Me.optTsukibetsuKessanShiwakeKbn0.Checked = True
        Me.optTsukibetsuKessanShiwakeKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optTsukibetsuKessanShiwakeKbn0.Name = "optTsukibetsuKessanShiwakeKbn0"
        Me.optTsukibetsuKessanShiwakeKbn0.Size = New System.Drawing.Size(80, 24)
        Me.optTsukibetsuKessanShiwakeKbn0.TabIndex = 0
        Me.optTsukibetsuKessanShiwakeKbn0.TabStop = True
        Me.optTsukibetsuKessanShiwakeKbn0.Text = "含まない"
        '
        'gpbOutputGraphSelect
        '
        Me.gpbOutputGraphSelect.Controls.Add(Me.chkTsukibetsuUriagedakaOutputKbn)
        Me.gpbOutputGraphSelect.Controls.Add(Me.chkTsukibetsuUriageGenkaOutputKbn)
        Me.gpbOutputGraphSelect.Controls.Add(Me.chkTsukibetsuUriageRiekiOutputKbn)
        Me.gpbOutputGraphSelect.Controls.Add(Me.chkTsukibetsuHankanhiOutputKbn)
        Me.gpbOutputGraphSelect.Controls.Add(Me.chkTsukibetsuEigyoRiekiOutputKbn)
        Me.gpbOutputGraphSelect.Controls.Add(Me.chkTsukibetsuKeijoRiekiOutputKbn)
        Me.gpbOutputGraphSelect.Controls.Add(Me.chkTsukibetsuShiiredakaOutputKbn)
        Me.gpbOutputGraphSelect.Controls.Add(Me.chkTsukibetsuJinkenhiOutputKbn)
        Me.gpbOutputGraphSelect.Controls.Add(Me.chkTsukibetsuSeizoGenkaOutputKbn)
        Me.gpbOutputGraphSelect.Controls.Add(Me.chkTsukibetsuSettaiKosaihiOutputKbn)
        Me.gpbOutputGraphSelect.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearance9.ForeColor = System.Drawing.Color.Blue
        Me.gpbOutputGraphSelect.HeaderAppearance = appearance9
        Me.gpbOutputGraphSelect.Location = New System.Drawing.Point(8, 88)
        Me.gpbOutputGraphSelect.Name = "gpbOutputGraphSelect"
        Me.gpbOutputGraphSelect.Size = New System.Drawing.Size(312, 264)
        Me.gpbOutputGraphSelect.TabIndex = 4
        Me.gpbOutputGraphSelect.Text = "グラフ種類"
        '
        'chkTsukibetsuUriagedakaOutputKbn
        '
        Me.chkTsukibetsuUriagedakaOutputKbn.Checked = True
        Me.chkTsukibetsuUriagedakaOutputKbn.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkTsukibetsuUriagedakaOutputKbn.Location = New System.Drawing.Point(16, 32)
        Me.chkTsukibetsuUriagedakaOutputKbn.Name = "chkTsukibetsuUriagedakaOutputKbn"
        Me.chkTsukibetsuUriagedakaOutputKbn.Size = New System.Drawing.Size(120, 20)
        Me.chkTsukibetsuUriagedakaOutputKbn.TabIndex = 0
        Me.chkTsukibetsuUriagedakaOutputKbn.Text = "売上高図表"
        '
        'chkTsukibetsuUriageGenkaOutputKbn
        '
        Me.chkTsukibetsuUriageGenkaOutputKbn.Location = New System.Drawing.Point(16, 64)
        Me.chkTsukibetsuUriageGenkaOutputKbn.Name = "chkTsukibetsuUriageGenkaOutputKbn"
        Me.chkTsukibetsuUriageGenkaOutputKbn.Size = New System.Drawing.Size(120, 20)
        Me.chkTsukibetsuUriageGenkaOutputKbn.TabIndex = 1
        Me.chkTsukibetsuUriageGenkaOutputKbn.Text = "売上原価図表"
        '
        'chkTsukibetsuUriageRiekiOutputKbn
        '
        Me.chkTsukibetsuUriageRiekiOutputKbn.Location = New System.Drawing.Point(16, 96)
        Me.chkTsukibetsuUriageRiekiOutputKbn.Name = "chkTsukibetsuUriageRiekiOutputKbn"
        Me.chkTsukibetsuUriageRiekiOutputKbn.Size = New System.Drawing.Size(136, 20)
        Me.chkTsukibetsuUriageRiekiOutputKbn.TabIndex = 2
        Me.chkTsukibetsuUriageRiekiOutputKbn.Text = "売上総利益図表"
        '
        'chkTsukibetsuHankanhiOutputKbn
        '
        Me.chkTsukibetsuHankanhiOutputKbn.Location = New System.Drawing.Point(16, 128)
        Me.chkTsukibetsuHankanhiOutputKbn.Name = "chkTsukibetsuHankanhiOutputKbn"
        Me.chkTsukibetsuHankanhiOutputKbn.Size = New System.Drawing.Size(131, 32)
        Me.chkTsukibetsuHankanhiOutputKbn.TabIndex = 3
        Me.chkTsukibetsuHankanhiOutputKbn.Text = "販売費及び　　一般管理費図表"
        '
        'chkTsukibetsuEigyoRiekiOutputKbn
        '
        Me.chkTsukibetsuEigyoRiekiOutputKbn.Location = New System.Drawing.Point(16, 168)
        Me.chkTsukibetsuEigyoRiekiOutputKbn.Name = "chkTsukibetsuEigyoRiekiOutputKbn"
        Me.chkTsukibetsuEigyoRiekiOutputKbn.Size = New System.Drawing.Size(120, 24)
        Me.chkTsukibetsuEigyoRiekiOutputKbn.TabIndex = 4
        Me.chkTsukibetsuEigyoRiekiOutputKbn.Text = "営業利益図表"
        '
        'chkTsukibetsuKeijoRiekiOutputKbn
        '
        Me.chkTsukibetsuKeijoRiekiOutputKbn.Location = New System.Drawing.Point(16, 200)
        Me.chkTsukibetsuKeijoRiekiOutputKbn.Name = "chkTsukibetsuKeijoRiekiOutputKbn"
        Me.chkTsukibetsuKeijoRiekiOutputKbn.Size = New System.Drawing.Size(120, 24)
        Me.chkTsukibetsuKeijoRiekiOutputKbn.TabIndex = 5
        Me.chkTsukibetsuKeijoRiekiOutputKbn.Text = "経常利益図表"
        '
        'chkTsukibetsuShiiredakaOutputKbn
        '
        Me.chkTsukibetsuShiiredakaOutputKbn.Location = New System.Drawing.Point(16, 232)
        Me.chkTsukibetsuShiiredakaOutputKbn.Name = "chkTsukibetsuShiiredakaOutputKbn"
        Me.chkTsukibetsuShiiredakaOutputKbn.Size = New System.Drawing.Size(104, 24)
        Me.chkTsukibetsuShiiredakaOutputKbn.TabIndex = 6
        Me.chkTsukibetsuShiiredakaOutputKbn.Text = "仕入高図表"
        '
        'chkTsukibetsuJinkenhiOutputKbn
        '
        Me.chkTsukibetsuJinkenhiOutputKbn.Location = New System.Drawing.Point(168, 64)
        Me.chkTsukibetsuJinkenhiOutputKbn.Name = "chkTsukibetsuJinkenhiOutputKbn"
        Me.chkTsukibetsuJinkenhiOutputKbn.Size = New System.Drawing.Size(104, 24)
        Me.chkTsukibetsuJinkenhiOutputKbn.TabIndex = 8
        Me.chkTsukibetsuJinkenhiOutputKbn.Text = "人件費図表"
        '
        'chkTsukibetsuSeizoGenkaOutputKbn
        '
        Me.chkTsukibetsuSeizoGenkaOutputKbn.Location = New System.Drawing.Point(168, 32)
        Me.chkTsukibetsuSeizoGenkaOutputKbn.Name = "chkTsukibetsuSeizoGenkaOutputKbn"
        Me.chkTsukibetsuSeizoGenkaOutputKbn.Size = New System.Drawing.Size(120, 20)
        Me.chkTsukibetsuSeizoGenkaOutputKbn.TabIndex = 7
        Me.chkTsukibetsuSeizoGenkaOutputKbn.Text = "製造原価図表"
        '
        'chkTsukibetsuSettaiKosaihiOutputKbn
        '
        Me.chkTsukibetsuSettaiKosaihiOutputKbn.Location = New System.Drawing.Point(168, 96)
        Me.chkTsukibetsuSettaiKosaihiOutputKbn.Name = "chkTsukibetsuSettaiKosaihiOutputKbn"
        Me.chkTsukibetsuSettaiKosaihiOutputKbn.Size = New System.Drawing.Size(136, 24)
        Me.chkTsukibetsuSettaiKosaihiOutputKbn.TabIndex = 9
        Me.chkTsukibetsuSettaiKosaihiOutputKbn.Text = "接待交際費図表"
        '
        'gpbGraphSumSelect
        '
        Me.gpbGraphSumSelect.Controls.Add(Me.optTsukibetsuShukeiKbn1)
        Me.gpbGraphSumSelect.Controls.Add(Me.optTsukibetsuShukeiKbn0)
        Me.gpbGraphSumSelect.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearance16.ForeColor = System.Drawing.Color.Blue
        Me.gpbGraphSumSelect.HeaderAppearance = appearance16
        Me.gpbGraphSumSelect.Location = New System.Drawing.Point(368, 264)
        Me.gpbGraphSumSelect.Name = "gpbGraphSumSelect"
        Me.gpbGraphSumSelect.Size = New System.Drawing.Size(248, 56)
        Me.gpbGraphSumSelect.TabIndex = 8
        Me.gpbGraphSumSelect.Text = "グラフ出力金額"
        '
        'optTsukibetsuShukeiKbn1
        '
        Me.optTsukibetsuShukeiKbn1.Location = New System.Drawing.Point(168, 24)
        Me.optTsukibetsuShukeiKbn1.Name = "optTsukibetsuShukeiKbn1"
        Me.optTsukibetsuShukeiKbn1.Size = New System.Drawing.Size(56, 24)
        Me.optTsukibetsuShukeiKbn1.TabIndex = 1
        Me.optTsukibetsuShukeiKbn1.Text = "累計"
        '
        'optTsukibetsuShukeiKbn0
        '
        Me.optTsukibetsuShukeiKbn0.Checked = True
        Me.optTsukibetsuShukeiKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optTsukibetsuShukeiKbn0.Name = "optTsukibetsuShukeiKbn0"
        Me.optTsukibetsuShukeiKbn0.Size = New System.Drawing.Size(56, 24)
        Me.optTsukibetsuShukeiKbn0.TabIndex = 0
        Me.optTsukibetsuShukeiKbn0.TabStop = True
        Me.optTsukibetsuShukeiKbn0.Text = "発生"
        '
        'uclFixGuide
        '
        Me.uclFixGuide.FixGuideString = ""
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 520)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
        Me.uclFixGuide.TabIndex = 10
        Me.uclFixGuide.TabStop = False
        '
        'gpbSankiTsukibetsu
        '
        Me.gpbSankiTsukibetsu.Controls.Add(Me.chkKbTsukibetsuGraphOutputKbn)
        Me.gpbSankiTsukibetsu.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        appearance18.ForeColor = System.Drawing.Color.Blue
        Me.gpbSankiTsukibetsu.HeaderAppearance = appearance18
        Me.gpbSankiTsukibetsu.Location = New System.Drawing.Point(24, 42)
        Me.gpbSankiTsukibetsu.Name = "gpbSankiTsukibetsu"
        Me.gpbSankiTsukibetsu.Size = New System.Drawing.Size(224, 56)
        Me.gpbSankiTsukibetsu.TabIndex = 1
        Me.gpbSankiTsukibetsu.Text = "経営分析資料出力"
        '
        'chkKbTsukibetsuGraphOutputKbn
        '
        Me.chkKbTsukibetsuGraphOutputKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.chkKbTsukibetsuGraphOutputKbn.Location = New System.Drawing.Point(16, 24)
        Me.chkKbTsukibetsuGraphOutputKbn.Name = "chkKbTsukibetsuGraphOutputKbn"
        Me.chkKbTsukibetsuGraphOutputKbn.Size = New System.Drawing.Size(176, 24)
        Me.chkKbTsukibetsuGraphOutputKbn.TabIndex = 0
        Me.chkKbTsukibetsuGraphOutputKbn.Text = "経営分析資料出力する"
        '
        'gpbYoyakuKeieiOutput
        '
        Me.gpbYoyakuKeieiOutput.Controls.Add(Me.gpbKessanShiwake)
        Me.gpbYoyakuKeieiOutput.Controls.Add(Me.gpbOutputGraphSelect)
        Me.gpbYoyakuKeieiOutput.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearance20.ForeColor = System.Drawing.Color.Blue
        Me.gpbYoyakuKeieiOutput.HeaderAppearance = appearance20
        Me.gpbYoyakuKeieiOutput.Location = New System.Drawing.Point(24, 104)
        Me.gpbYoyakuKeieiOutput.Name = "gpbYoyakuKeieiOutput"
        Me.gpbYoyakuKeieiOutput.Size = New System.Drawing.Size(328, 368)
        Me.gpbYoyakuKeieiOutput.TabIndex = 2
        Me.gpbYoyakuKeieiOutput.Text = "予約印刷及び経営分析資料出力"
        '
        'frmZaiFw2SankiTsukibetsuSettei
        '
        Me.Controls.Add(Me.gpbSankiTsukibetsu)
        Me.Controls.Add(Me.gpbKingakuTanni)
        Me.Controls.Add(Me.gpbBarGraphColorSelect)
        Me.Controls.Add(Me.lblGraph)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.gpbBarGraphPatternSelect)
        Me.Controls.Add(Me.gpbGraphStyleSelect)
        Me.Controls.Add(Me.lblPrintSettei)
        Me.Controls.Add(Me.gpbGraphSumSelect)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Controls.Add(Me.gpbYoyakuKeieiOutput)
        Me.Name = "frmZaiFw2SankiTsukibetsuSettei"
        Me.Controls.SetChildIndex(Me.gpbYoyakuKeieiOutput, 0)
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.gpbGraphSumSelect, 0)
        Me.Controls.SetChildIndex(Me.lblPrintSettei, 0)
        Me.Controls.SetChildIndex(Me.gpbGraphStyleSelect, 0)
        Me.Controls.SetChildIndex(Me.gpbBarGraphPatternSelect, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.lblGraph, 0)
        Me.Controls.SetChildIndex(Me.gpbBarGraphColorSelect, 0)
        Me.Controls.SetChildIndex(Me.gpbKingakuTanni, 0)
        Me.Controls.SetChildIndex(Me.gpbSankiTsukibetsu, 0)
        CType(Me.gpbBarGraphColorSelect, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbBarGraphColorSelect.ResumeLayout(False)
        CType(Me.cboTsukibetsuGraphColorToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboTsukibetsuGraphColorZenki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboTsukibetsuGraphColorZenzenki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbBarGraphPatternSelect, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbBarGraphPatternSelect.ResumeLayout(False)
        CType(Me.cboTsukibetsuGraphPatternToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboTsukibetsuGraphPatternZenki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboTsukibetsuGraphPatternZenzenki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbGraphStyleSelect, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbGraphStyleSelect.ResumeLayout(False)
        CType(Me.gpbKingakuTanni, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKingakuTanni.ResumeLayout(False)
        CType(Me.gpbKessanShiwake, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKessanShiwake.ResumeLayout(False)
        CType(Me.gpbOutputGraphSelect, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbOutputGraphSelect.ResumeLayout(False)
        CType(Me.chkTsukibetsuUriagedakaOutputKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTsukibetsuUriageGenkaOutputKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTsukibetsuUriageRiekiOutputKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTsukibetsuHankanhiOutputKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTsukibetsuEigyoRiekiOutputKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTsukibetsuKeijoRiekiOutputKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTsukibetsuShiiredakaOutputKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTsukibetsuJinkenhiOutputKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTsukibetsuSeizoGenkaOutputKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTsukibetsuSettaiKosaihiOutputKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbGraphSumSelect, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbGraphSumSelect.ResumeLayout(False)
        CType(Me.gpbSankiTsukibetsu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSankiTsukibetsu.ResumeLayout(False)
        CType(Me.chkKbTsukibetsuGraphOutputKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbYoyakuKeieiOutput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbYoyakuKeieiOutput.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Private WithEvents lblGraph As Framework.UI.JalnorexLabel
    Private WithEvents gpbKessanShiwake As Framework.UI.JalnorexGroupBox
    Private WithEvents gpbBarGraphColorSelect As Framework.UI.JalnorexGroupBox
    Private WithEvents uclBarColorTonen As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents uclBarColorZennen As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents uclBarColorZenzennen As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents gpbBarGraphPatternSelect As Framework.UI.JalnorexGroupBox
    Private WithEvents uclBarPatternTonen As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents uclBarPatternZennen As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents uclBarPatternZenzennen As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents gpbGraphStyleSelect As Framework.UI.JalnorexGroupBox
    Private WithEvents gpbGraphSumSelect As Framework.UI.JalnorexGroupBox
    Private WithEvents uclFixGuide As Framework.UI.JalnorexFixGuide
    Private WithEvents lblTitle As Framework.UI.JalnorexLabel
    Private WithEvents imgBarPattern As System.Windows.Forms.ImageList
    Private WithEvents imgColorKbn As System.Windows.Forms.ImageList
    Private WithEvents lblPrintSettei As Framework.UI.JalnorexLabel
    Private WithEvents gpbKingakuTanni As Framework.UI.JalnorexGroupBox
    Private WithEvents gpbOutputGraphSelect As Framework.UI.JalnorexGroupBox
    Private WithEvents gpbSankiTsukibetsu As Framework.UI.JalnorexGroupBox
    Private WithEvents cboTsukibetsuGraphColorToki As Framework.UI.JalnorexComboEditor
    Private WithEvents cboTsukibetsuGraphColorZenki As Framework.UI.JalnorexComboEditor
    Private WithEvents cboTsukibetsuGraphColorZenzenki As Framework.UI.JalnorexComboEditor
    Private WithEvents cboTsukibetsuGraphPatternToki As Framework.UI.JalnorexComboEditor
    Private WithEvents cboTsukibetsuGraphPatternZenki As Framework.UI.JalnorexComboEditor
    Private WithEvents cboTsukibetsuGraphPatternZenzenki As Framework.UI.JalnorexComboEditor
    Private WithEvents optTsukibetsuKeishikiKbn1 As Framework.UI.JalnorexRadioButton
    Private WithEvents optTsukibetsuKeishikiKbn0 As Framework.UI.JalnorexRadioButton
    Private WithEvents optTsukibetsuShukeiKbn0 As Framework.UI.JalnorexRadioButton
    Private WithEvents chkKbTsukibetsuGraphOutputKbn As Framework.UI.JalnorexCheckEditor
    Private WithEvents optTsukibetsuTanniKbn1 As Framework.UI.JalnorexRadioButton
    Private WithEvents optTsukibetsuTanniKbn0 As Framework.UI.JalnorexRadioButton
    Private WithEvents optTsukibetsuKessanShiwakeKbn1 As Framework.UI.JalnorexRadioButton
    Private WithEvents optTsukibetsuKessanShiwakeKbn0 As Framework.UI.JalnorexRadioButton
    Private WithEvents chkTsukibetsuUriagedakaOutputKbn As Framework.UI.JalnorexCheckEditor
    Private WithEvents chkTsukibetsuUriageGenkaOutputKbn As Framework.UI.JalnorexCheckEditor
    Private WithEvents chkTsukibetsuUriageRiekiOutputKbn As Framework.UI.JalnorexCheckEditor
    Private WithEvents chkTsukibetsuHankanhiOutputKbn As Framework.UI.JalnorexCheckEditor
    Private WithEvents chkTsukibetsuEigyoRiekiOutputKbn As Framework.UI.JalnorexCheckEditor
    Private WithEvents chkTsukibetsuShiiredakaOutputKbn As Framework.UI.JalnorexCheckEditor
    Private WithEvents chkTsukibetsuJinkenhiOutputKbn As Framework.UI.JalnorexCheckEditor
    Private WithEvents chkTsukibetsuSeizoGenkaOutputKbn As Framework.UI.JalnorexCheckEditor
    Private WithEvents chkTsukibetsuSettaiKosaihiOutputKbn As Framework.UI.JalnorexCheckEditor
    Private WithEvents optTsukibetsuShukeiKbn1 As Framework.UI.JalnorexRadioButton
    Private WithEvents optTsukibetsuKeishikiKbn2 As Framework.UI.JalnorexRadioButton
    Private WithEvents chkTsukibetsuKeijoRiekiOutputKbn As Framework.UI.JalnorexCheckEditor
    Friend WithEvents gpbYoyakuKeieiOutput As Framework.UI.JalnorexGroupBox
End Class
