Partial Class frmZaiKsShihonJoyokin
    Inherits Framework.UI.TreePageBase2

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.uclFixGuide = New Framework.UI.JalnorexFixGuide()
        Me.lblTitle = New Framework.UI.JalnorexLabel()
        Me.pnlHyoshi = New Framework.UI.JalnorexPanel()
        Me.line7 = New Framework.UI.JalnorexLine()
        Me.line5 = New Framework.UI.JalnorexLine()
        Me.line6 = New Framework.UI.JalnorexLine()
        Me.line3 = New Framework.UI.JalnorexLine()
        Me.txtSonotaJikiKurikoshiKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaShihonJoyokinShobunKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaSonotaNiniTsumitateKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaBettoTsumitateKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaTaishokuKyufuKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaHaitoJunbiKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaAsshukuKanjoKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaKaikaeShisanKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaKoteiShisanKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaTokuShokyakuKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaKaigaiToshiKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaNiniTsumitateKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaYakuinShoyoKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaRiekiJunbiKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaJikiKurikoshiName = New Framework.UI.JalnorexTextEditor()
        Me.txtSonotaSonotaNiniTsumitateName = New Framework.UI.JalnorexTextEditor()
        Me.txtSonotaBettoTsumitateName = New Framework.UI.JalnorexTextEditor()
        Me.txtSonotaTaishokuKyufuName = New Framework.UI.JalnorexTextEditor()
        Me.txtSonotaHaitoJunbiName = New Framework.UI.JalnorexTextEditor()
        Me.txtSonotaAsshukuKanjoName = New Framework.UI.JalnorexTextEditor()
        Me.txtSonotaKaikaeShisanName = New Framework.UI.JalnorexTextEditor()
        Me.txtSonotaKoteiShisanName = New Framework.UI.JalnorexTextEditor()
        Me.txtSonotaTokuShokyakuName = New Framework.UI.JalnorexTextEditor()
        Me.txtSonotaKaigaiToshiName = New Framework.UI.JalnorexTextEditor()
        Me.txtSonotaNiniTsumitateName = New Framework.UI.JalnorexTextEditor()
        Me.txtSonotaYakuinShoyoName = New Framework.UI.JalnorexTextEditor()
        Me.txtSonotaRiekiJunbiName = New Framework.UI.JalnorexTextEditor()
        Me.txtSonotaBunshoNaiyo = New Framework.UI.JalnorexTextEditor()
        Me.txtSonotaShihonJoyokinKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtSonotaShihonJoyokinName = New Framework.UI.JalnorexTextEditor()
        Me.lblSetsumei = New Framework.UI.JalnorexLabel()
        Me.lblKingaku = New Framework.UI.JalnorexLabel()
        Me.lblKamoku = New Framework.UI.JalnorexLabel()
        Me.line2 = New Framework.UI.JalnorexLine()
        Me.line1 = New Framework.UI.JalnorexLine()
        Me.pnlHyoshi.SuspendLayout()
        CType(Me.txtSonotaJikiKurikoshiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaShihonJoyokinShobunKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaSonotaNiniTsumitateKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaBettoTsumitateKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaTaishokuKyufuKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaHaitoJunbiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaAsshukuKanjoKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaKaikaeShisanKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaKoteiShisanKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaTokuShokyakuKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaKaigaiToshiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaNiniTsumitateKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaYakuinShoyoKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaRiekiJunbiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaJikiKurikoshiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaSonotaNiniTsumitateName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaBettoTsumitateName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaTaishokuKyufuName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaHaitoJunbiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaAsshukuKanjoName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaKaikaeShisanName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaKoteiShisanName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaTokuShokyakuName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaKaigaiToshiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaNiniTsumitateName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaYakuinShoyoName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaRiekiJunbiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaBunshoNaiyo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaShihonJoyokinKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSonotaShihonJoyokinName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.MoveShiftEnter = True
        Me.btnAffirmation.TabIndex = 1
        '
        'uclFixGuide
        '
        Me.uclFixGuide.FixGuideString = ""
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 521)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 74)
        Me.uclFixGuide.TabIndex = 2
        Me.uclFixGuide.TabStop = False
        '
        'lblTitle
        '
        Me.lblTitle.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(248, 20)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "その他資本剰余金の処分"
        '
        'pnlHyoshi
        '
        Me.pnlHyoshi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlHyoshi.Controls.Add(Me.line7)
        Me.pnlHyoshi.Controls.Add(Me.line5)
        Me.pnlHyoshi.Controls.Add(Me.line6)
        Me.pnlHyoshi.Controls.Add(Me.line3)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaJikiKurikoshiKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaShihonJoyokinShobunKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaSonotaNiniTsumitateKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaBettoTsumitateKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaTaishokuKyufuKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaHaitoJunbiKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaAsshukuKanjoKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaKaikaeShisanKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaKoteiShisanKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaTokuShokyakuKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaKaigaiToshiKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaNiniTsumitateKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaYakuinShoyoKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaRiekiJunbiKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaJikiKurikoshiName)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaSonotaNiniTsumitateName)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaBettoTsumitateName)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaTaishokuKyufuName)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaHaitoJunbiName)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaAsshukuKanjoName)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaKaikaeShisanName)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaKoteiShisanName)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaTokuShokyakuName)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaKaigaiToshiName)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaNiniTsumitateName)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaYakuinShoyoName)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaRiekiJunbiName)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaBunshoNaiyo)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaShihonJoyokinKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtSonotaShihonJoyokinName)
        Me.pnlHyoshi.Controls.Add(Me.lblSetsumei)
        Me.pnlHyoshi.Controls.Add(Me.lblKingaku)
        Me.pnlHyoshi.Controls.Add(Me.lblKamoku)
        Me.pnlHyoshi.Controls.Add(Me.line2)
        Me.pnlHyoshi.Controls.Add(Me.line1)
        Me.pnlHyoshi.Location = New System.Drawing.Point(24, 32)
        Me.pnlHyoshi.Name = "pnlHyoshi"
        Me.pnlHyoshi.Size = New System.Drawing.Size(812, 472)
        Me.pnlHyoshi.TabIndex = 0
        '
        'line7
        '
        Me.line7.LineType = Framework.UI.JalnorexLine.LineTypes.vertical
        Me.line7.Location = New System.Drawing.Point(363, 404)
        Me.line7.Name = "line7"
        Me.line7.Size = New System.Drawing.Size(314, 1)
        Me.line7.TabIndex = 141
        Me.line7.TabStop = False
        '
        'line5
        '
        Me.line5.LineType = Framework.UI.JalnorexLine.LineTypes.vertical
        Me.line5.Location = New System.Drawing.Point(24, 96)
        Me.line5.Name = "line5"
        Me.line5.Size = New System.Drawing.Size(653, 1)
        Me.line5.TabIndex = 139
        Me.line5.TabStop = False
        '
        'line6
        '
        Me.line6.LineType = Framework.UI.JalnorexLine.LineTypes.SideLine
        Me.line6.Location = New System.Drawing.Point(519, 66)
        Me.line6.Name = "line6"
        Me.line6.Size = New System.Drawing.Size(1, 371)
        Me.line6.TabIndex = 138
        Me.line6.TabStop = False
        '
        'line3
        '
        Me.line3.LineType = Framework.UI.JalnorexLine.LineTypes.SideLine
        Me.line3.Location = New System.Drawing.Point(362, 38)
        Me.line3.Name = "line3"
        Me.line3.Size = New System.Drawing.Size(1, 399)
        Me.line3.TabIndex = 135
        Me.line3.TabStop = False
        '
        'txtSonotaJikiKurikoshiKingaku
        '
        Me.txtSonotaJikiKurikoshiKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSonotaJikiKurikoshiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonotaJikiKurikoshiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtSonotaJikiKurikoshiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSonotaJikiKurikoshiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaJikiKurikoshiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaJikiKurikoshiKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSonotaJikiKurikoshiKingaku.Location = New System.Drawing.Point(522, 409)
        Me.txtSonotaJikiKurikoshiKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtSonotaJikiKurikoshiKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtSonotaJikiKurikoshiKingaku.Name = "txtSonotaJikiKurikoshiKingaku"
        Me.txtSonotaJikiKurikoshiKingaku.ReadOnly = True
        Me.txtSonotaJikiKurikoshiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonotaJikiKurikoshiKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtSonotaJikiKurikoshiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaJikiKurikoshiKingaku.TabIndex = 29
        Me.txtSonotaJikiKurikoshiKingaku.TabStop = False
        Me.txtSonotaJikiKurikoshiKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSonotaJikiKurikoshiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSonotaJikiKurikoshiKingaku.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtSonotaShihonJoyokinShobunKingaku
        '
        Me.txtSonotaShihonJoyokinShobunKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSonotaShihonJoyokinShobunKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonotaShihonJoyokinShobunKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtSonotaShihonJoyokinShobunKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSonotaShihonJoyokinShobunKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaShihonJoyokinShobunKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaShihonJoyokinShobunKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSonotaShihonJoyokinShobunKingaku.Location = New System.Drawing.Point(522, 376)
        Me.txtSonotaShihonJoyokinShobunKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtSonotaShihonJoyokinShobunKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtSonotaShihonJoyokinShobunKingaku.Name = "txtSonotaShihonJoyokinShobunKingaku"
        Me.txtSonotaShihonJoyokinShobunKingaku.ReadOnly = True
        Me.txtSonotaShihonJoyokinShobunKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonotaShihonJoyokinShobunKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtSonotaShihonJoyokinShobunKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaShihonJoyokinShobunKingaku.TabIndex = 27
        Me.txtSonotaShihonJoyokinShobunKingaku.TabStop = False
        Me.txtSonotaShihonJoyokinShobunKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSonotaShihonJoyokinShobunKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSonotaShihonJoyokinShobunKingaku.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtSonotaSonotaNiniTsumitateKingaku
        '
        Me.txtSonotaSonotaNiniTsumitateKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonotaSonotaNiniTsumitateKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtSonotaSonotaNiniTsumitateKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaSonotaNiniTsumitateKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaSonotaNiniTsumitateKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaSonotaNiniTsumitateKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSonotaSonotaNiniTsumitateKingaku.Location = New System.Drawing.Point(365, 376)
        Me.txtSonotaSonotaNiniTsumitateKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtSonotaSonotaNiniTsumitateKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtSonotaSonotaNiniTsumitateKingaku.Name = "txtSonotaSonotaNiniTsumitateKingaku"
        Me.txtSonotaSonotaNiniTsumitateKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonotaSonotaNiniTsumitateKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtSonotaSonotaNiniTsumitateKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaSonotaNiniTsumitateKingaku.TabIndex = 26
        Me.txtSonotaSonotaNiniTsumitateKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSonotaSonotaNiniTsumitateKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSonotaSonotaNiniTsumitateKingaku.Value = Nothing
        '
        'txtSonotaBettoTsumitateKingaku
        '
        Me.txtSonotaBettoTsumitateKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonotaBettoTsumitateKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtSonotaBettoTsumitateKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaBettoTsumitateKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaBettoTsumitateKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaBettoTsumitateKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSonotaBettoTsumitateKingaku.Location = New System.Drawing.Point(365, 353)
        Me.txtSonotaBettoTsumitateKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtSonotaBettoTsumitateKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtSonotaBettoTsumitateKingaku.Name = "txtSonotaBettoTsumitateKingaku"
        Me.txtSonotaBettoTsumitateKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonotaBettoTsumitateKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtSonotaBettoTsumitateKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaBettoTsumitateKingaku.TabIndex = 24
        Me.txtSonotaBettoTsumitateKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSonotaBettoTsumitateKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSonotaBettoTsumitateKingaku.Value = Nothing
        '
        'txtSonotaTaishokuKyufuKingaku
        '
        Me.txtSonotaTaishokuKyufuKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonotaTaishokuKyufuKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtSonotaTaishokuKyufuKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaTaishokuKyufuKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaTaishokuKyufuKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaTaishokuKyufuKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSonotaTaishokuKyufuKingaku.Location = New System.Drawing.Point(365, 330)
        Me.txtSonotaTaishokuKyufuKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtSonotaTaishokuKyufuKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtSonotaTaishokuKyufuKingaku.Name = "txtSonotaTaishokuKyufuKingaku"
        Me.txtSonotaTaishokuKyufuKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonotaTaishokuKyufuKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtSonotaTaishokuKyufuKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaTaishokuKyufuKingaku.TabIndex = 22
        Me.txtSonotaTaishokuKyufuKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSonotaTaishokuKyufuKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSonotaTaishokuKyufuKingaku.Value = Nothing
        '
        'txtSonotaHaitoJunbiKingaku
        '
        Me.txtSonotaHaitoJunbiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonotaHaitoJunbiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtSonotaHaitoJunbiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaHaitoJunbiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaHaitoJunbiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaHaitoJunbiKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSonotaHaitoJunbiKingaku.Location = New System.Drawing.Point(365, 307)
        Me.txtSonotaHaitoJunbiKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtSonotaHaitoJunbiKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtSonotaHaitoJunbiKingaku.Name = "txtSonotaHaitoJunbiKingaku"
        Me.txtSonotaHaitoJunbiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonotaHaitoJunbiKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtSonotaHaitoJunbiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaHaitoJunbiKingaku.TabIndex = 20
        Me.txtSonotaHaitoJunbiKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSonotaHaitoJunbiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSonotaHaitoJunbiKingaku.Value = Nothing
        '
        'txtSonotaAsshukuKanjoKingaku
        '
        Me.txtSonotaAsshukuKanjoKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonotaAsshukuKanjoKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtSonotaAsshukuKanjoKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaAsshukuKanjoKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaAsshukuKanjoKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaAsshukuKanjoKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSonotaAsshukuKanjoKingaku.Location = New System.Drawing.Point(365, 284)
        Me.txtSonotaAsshukuKanjoKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtSonotaAsshukuKanjoKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtSonotaAsshukuKanjoKingaku.Name = "txtSonotaAsshukuKanjoKingaku"
        Me.txtSonotaAsshukuKanjoKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonotaAsshukuKanjoKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtSonotaAsshukuKanjoKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaAsshukuKanjoKingaku.TabIndex = 18
        Me.txtSonotaAsshukuKanjoKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSonotaAsshukuKanjoKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSonotaAsshukuKanjoKingaku.Value = Nothing
        '
        'txtSonotaKaikaeShisanKingaku
        '
        Me.txtSonotaKaikaeShisanKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonotaKaikaeShisanKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtSonotaKaikaeShisanKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaKaikaeShisanKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaKaikaeShisanKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaKaikaeShisanKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSonotaKaikaeShisanKingaku.Location = New System.Drawing.Point(365, 261)
        Me.txtSonotaKaikaeShisanKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtSonotaKaikaeShisanKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtSonotaKaikaeShisanKingaku.Name = "txtSonotaKaikaeShisanKingaku"
        Me.txtSonotaKaikaeShisanKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonotaKaikaeShisanKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtSonotaKaikaeShisanKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaKaikaeShisanKingaku.TabIndex = 16
        Me.txtSonotaKaikaeShisanKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSonotaKaikaeShisanKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSonotaKaikaeShisanKingaku.Value = Nothing
        '
        'txtSonotaKoteiShisanKingaku
        '
        Me.txtSonotaKoteiShisanKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonotaKoteiShisanKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtSonotaKoteiShisanKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaKoteiShisanKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaKoteiShisanKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaKoteiShisanKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSonotaKoteiShisanKingaku.Location = New System.Drawing.Point(365, 238)
        Me.txtSonotaKoteiShisanKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtSonotaKoteiShisanKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtSonotaKoteiShisanKingaku.Name = "txtSonotaKoteiShisanKingaku"
        Me.txtSonotaKoteiShisanKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonotaKoteiShisanKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtSonotaKoteiShisanKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaKoteiShisanKingaku.TabIndex = 14
        Me.txtSonotaKoteiShisanKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSonotaKoteiShisanKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSonotaKoteiShisanKingaku.Value = Nothing
        '
        'txtSonotaTokuShokyakuKingaku
        '
        Me.txtSonotaTokuShokyakuKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonotaTokuShokyakuKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtSonotaTokuShokyakuKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaTokuShokyakuKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaTokuShokyakuKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaTokuShokyakuKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSonotaTokuShokyakuKingaku.Location = New System.Drawing.Point(365, 215)
        Me.txtSonotaTokuShokyakuKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtSonotaTokuShokyakuKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtSonotaTokuShokyakuKingaku.Name = "txtSonotaTokuShokyakuKingaku"
        Me.txtSonotaTokuShokyakuKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonotaTokuShokyakuKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtSonotaTokuShokyakuKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaTokuShokyakuKingaku.TabIndex = 12
        Me.txtSonotaTokuShokyakuKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSonotaTokuShokyakuKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSonotaTokuShokyakuKingaku.Value = Nothing
        '
        'txtSonotaKaigaiToshiKingaku
        '
        Me.txtSonotaKaigaiToshiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonotaKaigaiToshiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtSonotaKaigaiToshiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaKaigaiToshiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaKaigaiToshiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaKaigaiToshiKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSonotaKaigaiToshiKingaku.Location = New System.Drawing.Point(365, 192)
        Me.txtSonotaKaigaiToshiKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtSonotaKaigaiToshiKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtSonotaKaigaiToshiKingaku.Name = "txtSonotaKaigaiToshiKingaku"
        Me.txtSonotaKaigaiToshiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonotaKaigaiToshiKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtSonotaKaigaiToshiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaKaigaiToshiKingaku.TabIndex = 10
        Me.txtSonotaKaigaiToshiKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSonotaKaigaiToshiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSonotaKaigaiToshiKingaku.Value = Nothing
        '
        'txtSonotaNiniTsumitateKingaku
        '
        Me.txtSonotaNiniTsumitateKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonotaNiniTsumitateKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtSonotaNiniTsumitateKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaNiniTsumitateKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaNiniTsumitateKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaNiniTsumitateKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSonotaNiniTsumitateKingaku.Location = New System.Drawing.Point(365, 169)
        Me.txtSonotaNiniTsumitateKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtSonotaNiniTsumitateKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtSonotaNiniTsumitateKingaku.Name = "txtSonotaNiniTsumitateKingaku"
        Me.txtSonotaNiniTsumitateKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonotaNiniTsumitateKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtSonotaNiniTsumitateKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaNiniTsumitateKingaku.TabIndex = 8
        Me.txtSonotaNiniTsumitateKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSonotaNiniTsumitateKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSonotaNiniTsumitateKingaku.Value = Nothing
        '
        'txtSonotaYakuinShoyoKingaku
        '
        Me.txtSonotaYakuinShoyoKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonotaYakuinShoyoKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtSonotaYakuinShoyoKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaYakuinShoyoKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaYakuinShoyoKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaYakuinShoyoKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSonotaYakuinShoyoKingaku.Location = New System.Drawing.Point(365, 146)
        Me.txtSonotaYakuinShoyoKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtSonotaYakuinShoyoKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtSonotaYakuinShoyoKingaku.Name = "txtSonotaYakuinShoyoKingaku"
        Me.txtSonotaYakuinShoyoKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonotaYakuinShoyoKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtSonotaYakuinShoyoKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaYakuinShoyoKingaku.TabIndex = 6
        Me.txtSonotaYakuinShoyoKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSonotaYakuinShoyoKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSonotaYakuinShoyoKingaku.Value = Nothing
        '
        'txtSonotaRiekiJunbiKingaku
        '
        Me.txtSonotaRiekiJunbiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonotaRiekiJunbiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtSonotaRiekiJunbiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaRiekiJunbiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaRiekiJunbiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaRiekiJunbiKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSonotaRiekiJunbiKingaku.Location = New System.Drawing.Point(365, 123)
        Me.txtSonotaRiekiJunbiKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtSonotaRiekiJunbiKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtSonotaRiekiJunbiKingaku.Name = "txtSonotaRiekiJunbiKingaku"
        Me.txtSonotaRiekiJunbiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonotaRiekiJunbiKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtSonotaRiekiJunbiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaRiekiJunbiKingaku.TabIndex = 4
        Me.txtSonotaRiekiJunbiKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSonotaRiekiJunbiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSonotaRiekiJunbiKingaku.Value = Nothing
        '
        'txtSonotaJikiKurikoshiName
        '
        Me.txtSonotaJikiKurikoshiName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaJikiKurikoshiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaJikiKurikoshiName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSonotaJikiKurikoshiName.Location = New System.Drawing.Point(26, 409)
        Me.txtSonotaJikiKurikoshiName.MaxLength = 40
        Me.txtSonotaJikiKurikoshiName.Name = "txtSonotaJikiKurikoshiName"
        Me.txtSonotaJikiKurikoshiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonotaJikiKurikoshiName.Size = New System.Drawing.Size(334, 24)
        Me.txtSonotaJikiKurikoshiName.TabIndex = 28
        Me.txtSonotaJikiKurikoshiName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtSonotaSonotaNiniTsumitateName
        '
        Me.txtSonotaSonotaNiniTsumitateName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaSonotaNiniTsumitateName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaSonotaNiniTsumitateName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSonotaSonotaNiniTsumitateName.Location = New System.Drawing.Point(26, 376)
        Me.txtSonotaSonotaNiniTsumitateName.MaxLength = 40
        Me.txtSonotaSonotaNiniTsumitateName.Name = "txtSonotaSonotaNiniTsumitateName"
        Me.txtSonotaSonotaNiniTsumitateName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonotaSonotaNiniTsumitateName.Size = New System.Drawing.Size(334, 24)
        Me.txtSonotaSonotaNiniTsumitateName.TabIndex = 25
        Me.txtSonotaSonotaNiniTsumitateName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtSonotaBettoTsumitateName
        '
        Me.txtSonotaBettoTsumitateName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaBettoTsumitateName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaBettoTsumitateName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSonotaBettoTsumitateName.Location = New System.Drawing.Point(26, 353)
        Me.txtSonotaBettoTsumitateName.MaxLength = 40
        Me.txtSonotaBettoTsumitateName.Name = "txtSonotaBettoTsumitateName"
        Me.txtSonotaBettoTsumitateName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonotaBettoTsumitateName.Size = New System.Drawing.Size(334, 24)
        Me.txtSonotaBettoTsumitateName.TabIndex = 23
        Me.txtSonotaBettoTsumitateName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtSonotaTaishokuKyufuName
        '
        Me.txtSonotaTaishokuKyufuName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaTaishokuKyufuName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaTaishokuKyufuName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSonotaTaishokuKyufuName.Location = New System.Drawing.Point(26, 330)
        Me.txtSonotaTaishokuKyufuName.MaxLength = 40
        Me.txtSonotaTaishokuKyufuName.Name = "txtSonotaTaishokuKyufuName"
        Me.txtSonotaTaishokuKyufuName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonotaTaishokuKyufuName.Size = New System.Drawing.Size(334, 24)
        Me.txtSonotaTaishokuKyufuName.TabIndex = 21
        Me.txtSonotaTaishokuKyufuName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtSonotaHaitoJunbiName
        '
        Me.txtSonotaHaitoJunbiName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaHaitoJunbiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaHaitoJunbiName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSonotaHaitoJunbiName.Location = New System.Drawing.Point(26, 307)
        Me.txtSonotaHaitoJunbiName.MaxLength = 40
        Me.txtSonotaHaitoJunbiName.Name = "txtSonotaHaitoJunbiName"
        Me.txtSonotaHaitoJunbiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonotaHaitoJunbiName.Size = New System.Drawing.Size(334, 24)
        Me.txtSonotaHaitoJunbiName.TabIndex = 19
        Me.txtSonotaHaitoJunbiName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtSonotaAsshukuKanjoName
        '
        Me.txtSonotaAsshukuKanjoName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaAsshukuKanjoName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaAsshukuKanjoName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSonotaAsshukuKanjoName.Location = New System.Drawing.Point(26, 284)
        Me.txtSonotaAsshukuKanjoName.MaxLength = 40
        Me.txtSonotaAsshukuKanjoName.Name = "txtSonotaAsshukuKanjoName"
        Me.txtSonotaAsshukuKanjoName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonotaAsshukuKanjoName.Size = New System.Drawing.Size(334, 24)
        Me.txtSonotaAsshukuKanjoName.TabIndex = 17
        Me.txtSonotaAsshukuKanjoName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtSonotaKaikaeShisanName
        '
        Me.txtSonotaKaikaeShisanName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaKaikaeShisanName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaKaikaeShisanName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSonotaKaikaeShisanName.Location = New System.Drawing.Point(26, 261)
        Me.txtSonotaKaikaeShisanName.MaxLength = 40
        Me.txtSonotaKaikaeShisanName.Name = "txtSonotaKaikaeShisanName"
        Me.txtSonotaKaikaeShisanName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonotaKaikaeShisanName.Size = New System.Drawing.Size(334, 24)
        Me.txtSonotaKaikaeShisanName.TabIndex = 15
        Me.txtSonotaKaikaeShisanName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtSonotaKoteiShisanName
        '
        Me.txtSonotaKoteiShisanName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaKoteiShisanName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaKoteiShisanName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSonotaKoteiShisanName.Location = New System.Drawing.Point(26, 238)
        Me.txtSonotaKoteiShisanName.MaxLength = 40
        Me.txtSonotaKoteiShisanName.Name = "txtSonotaKoteiShisanName"
        Me.txtSonotaKoteiShisanName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonotaKoteiShisanName.Size = New System.Drawing.Size(334, 24)
        Me.txtSonotaKoteiShisanName.TabIndex = 13
        Me.txtSonotaKoteiShisanName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtSonotaTokuShokyakuName
        '
        Me.txtSonotaTokuShokyakuName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaTokuShokyakuName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaTokuShokyakuName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSonotaTokuShokyakuName.Location = New System.Drawing.Point(26, 215)
        Me.txtSonotaTokuShokyakuName.MaxLength = 40
        Me.txtSonotaTokuShokyakuName.Name = "txtSonotaTokuShokyakuName"
        Me.txtSonotaTokuShokyakuName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonotaTokuShokyakuName.Size = New System.Drawing.Size(334, 24)
        Me.txtSonotaTokuShokyakuName.TabIndex = 11
        Me.txtSonotaTokuShokyakuName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtSonotaKaigaiToshiName
        '
        Me.txtSonotaKaigaiToshiName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaKaigaiToshiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaKaigaiToshiName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSonotaKaigaiToshiName.Location = New System.Drawing.Point(26, 192)
        Me.txtSonotaKaigaiToshiName.MaxLength = 40
        Me.txtSonotaKaigaiToshiName.Name = "txtSonotaKaigaiToshiName"
        Me.txtSonotaKaigaiToshiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonotaKaigaiToshiName.Size = New System.Drawing.Size(334, 24)
        Me.txtSonotaKaigaiToshiName.TabIndex = 9
        Me.txtSonotaKaigaiToshiName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtSonotaNiniTsumitateName
        '
        Me.txtSonotaNiniTsumitateName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaNiniTsumitateName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaNiniTsumitateName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSonotaNiniTsumitateName.Location = New System.Drawing.Point(26, 169)
        Me.txtSonotaNiniTsumitateName.MaxLength = 40
        Me.txtSonotaNiniTsumitateName.Name = "txtSonotaNiniTsumitateName"
        Me.txtSonotaNiniTsumitateName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonotaNiniTsumitateName.Size = New System.Drawing.Size(334, 24)
        Me.txtSonotaNiniTsumitateName.TabIndex = 7
        Me.txtSonotaNiniTsumitateName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtSonotaYakuinShoyoName
        '
        Me.txtSonotaYakuinShoyoName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaYakuinShoyoName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaYakuinShoyoName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSonotaYakuinShoyoName.Location = New System.Drawing.Point(26, 146)
        Me.txtSonotaYakuinShoyoName.MaxLength = 40
        Me.txtSonotaYakuinShoyoName.Name = "txtSonotaYakuinShoyoName"
        Me.txtSonotaYakuinShoyoName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonotaYakuinShoyoName.Size = New System.Drawing.Size(334, 24)
        Me.txtSonotaYakuinShoyoName.TabIndex = 5
        Me.txtSonotaYakuinShoyoName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtSonotaRiekiJunbiName
        '
        Me.txtSonotaRiekiJunbiName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaRiekiJunbiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaRiekiJunbiName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSonotaRiekiJunbiName.Location = New System.Drawing.Point(26, 123)
        Me.txtSonotaRiekiJunbiName.MaxLength = 40
        Me.txtSonotaRiekiJunbiName.Name = "txtSonotaRiekiJunbiName"
        Me.txtSonotaRiekiJunbiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonotaRiekiJunbiName.Size = New System.Drawing.Size(334, 24)
        Me.txtSonotaRiekiJunbiName.TabIndex = 3
        Me.txtSonotaRiekiJunbiName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtSonotaBunshoNaiyo
        '
        Me.txtSonotaBunshoNaiyo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaBunshoNaiyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaBunshoNaiyo.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSonotaBunshoNaiyo.Location = New System.Drawing.Point(26, 100)
        Me.txtSonotaBunshoNaiyo.MaxLength = 40
        Me.txtSonotaBunshoNaiyo.Name = "txtSonotaBunshoNaiyo"
        Me.txtSonotaBunshoNaiyo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonotaBunshoNaiyo.Size = New System.Drawing.Size(334, 24)
        Me.txtSonotaBunshoNaiyo.TabIndex = 2
        Me.txtSonotaBunshoNaiyo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtSonotaShihonJoyokinKingaku
        '
        Me.txtSonotaShihonJoyokinKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSonotaShihonJoyokinKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonotaShihonJoyokinKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtSonotaShihonJoyokinKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSonotaShihonJoyokinKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaShihonJoyokinKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaShihonJoyokinKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSonotaShihonJoyokinKingaku.Location = New System.Drawing.Point(522, 69)
        Me.txtSonotaShihonJoyokinKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtSonotaShihonJoyokinKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtSonotaShihonJoyokinKingaku.Name = "txtSonotaShihonJoyokinKingaku"
        Me.txtSonotaShihonJoyokinKingaku.ReadOnly = True
        Me.txtSonotaShihonJoyokinKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonotaShihonJoyokinKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtSonotaShihonJoyokinKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaShihonJoyokinKingaku.TabIndex = 1
        Me.txtSonotaShihonJoyokinKingaku.TabStop = False
        Me.txtSonotaShihonJoyokinKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSonotaShihonJoyokinKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSonotaShihonJoyokinKingaku.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtSonotaShihonJoyokinName
        '
        Me.txtSonotaShihonJoyokinName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaShihonJoyokinName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaShihonJoyokinName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSonotaShihonJoyokinName.Location = New System.Drawing.Point(26, 69)
        Me.txtSonotaShihonJoyokinName.MaxLength = 40
        Me.txtSonotaShihonJoyokinName.Name = "txtSonotaShihonJoyokinName"
        Me.txtSonotaShihonJoyokinName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonotaShihonJoyokinName.Size = New System.Drawing.Size(334, 24)
        Me.txtSonotaShihonJoyokinName.TabIndex = 0
        Me.txtSonotaShihonJoyokinName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblSetsumei
        '
        Me.lblSetsumei.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSetsumei.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold)
        Me.lblSetsumei.JustifyFull = True
        Me.lblSetsumei.Location = New System.Drawing.Point(24, 448)
        Me.lblSetsumei.Name = "lblSetsumei"
        Me.lblSetsumei.Size = New System.Drawing.Size(466, 21)
        Me.lblSetsumei.TabIndex = 0
        Me.lblSetsumei.Text = "※本画面の内容は、その他資本剰余金に金額がある場合に出力されます。"
        '
        'lblKingaku
        '
        Me.lblKingaku.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblKingaku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku.JustifyFull = True
        Me.lblKingaku.Location = New System.Drawing.Point(440, 44)
        Me.lblKingaku.Name = "lblKingaku"
        Me.lblKingaku.Size = New System.Drawing.Size(160, 16)
        Me.lblKingaku.TabIndex = 0
        Me.lblKingaku.Text = "金額"
        '
        'lblKamoku
        '
        Me.lblKamoku.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblKamoku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKamoku.JustifyFull = True
        Me.lblKamoku.Location = New System.Drawing.Point(112, 44)
        Me.lblKamoku.Name = "lblKamoku"
        Me.lblKamoku.Size = New System.Drawing.Size(160, 16)
        Me.lblKamoku.TabIndex = 0
        Me.lblKamoku.Text = "科目"
        '
        'line2
        '
        Me.line2.BackColor = System.Drawing.SystemColors.Control
        Me.line2.LineType = Framework.UI.JalnorexLine.LineTypes.Kakko
        Me.line2.Location = New System.Drawing.Point(23, 37)
        Me.line2.Name = "line2"
        Me.line2.Size = New System.Drawing.Size(654, 29)
        Me.line2.TabIndex = 0
        Me.line2.TabStop = False
        '
        'line1
        '
        Me.line1.LineType = Framework.UI.JalnorexLine.LineTypes.Kakko
        Me.line1.LineWidth = 2
        Me.line1.Location = New System.Drawing.Point(22, 36)
        Me.line1.Name = "line1"
        Me.line1.Size = New System.Drawing.Size(656, 402)
        Me.line1.TabIndex = 133
        Me.line1.TabStop = False
        '
        'frmZaiKsShihonJoyokin
        '
        Me.Controls.Add(Me.pnlHyoshi)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmZaiKsShihonJoyokin"
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.pnlHyoshi, 0)
        Me.pnlHyoshi.ResumeLayout(False)
        CType(Me.txtSonotaJikiKurikoshiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaShihonJoyokinShobunKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaSonotaNiniTsumitateKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaBettoTsumitateKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaTaishokuKyufuKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaHaitoJunbiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaAsshukuKanjoKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaKaikaeShisanKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaKoteiShisanKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaTokuShokyakuKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaKaigaiToshiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaNiniTsumitateKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaYakuinShoyoKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaRiekiJunbiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaJikiKurikoshiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaSonotaNiniTsumitateName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaBettoTsumitateName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaTaishokuKyufuName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaHaitoJunbiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaAsshukuKanjoName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaKaikaeShisanName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaKoteiShisanName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaTokuShokyakuName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaKaigaiToshiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaNiniTsumitateName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaYakuinShoyoName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaRiekiJunbiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaBunshoNaiyo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaShihonJoyokinKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaShihonJoyokinName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
