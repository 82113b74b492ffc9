Partial Public Class frmZaiKsRiekikinShobun
    Inherits Framework.UI.TreePageBase2

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblTitle = New Framework.UI.JalnorexLabel()
        Me.uclFixGuide = New Framework.UI.JalnorexFixGuide()
        Me.pnlHyoshi = New Framework.UI.JalnorexPanel()
        Me.txtRiekiTokiMishobunRiekiKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.line3 = New Framework.UI.JalnorexLine()
        Me.lblKingaku = New Framework.UI.JalnorexLabel()
        Me.lblKamoku = New Framework.UI.JalnorexLabel()
        Me.line4 = New Framework.UI.JalnorexLine()
        Me.line2 = New Framework.UI.JalnorexLine()
        Me.txtRiekiYakuinShoyoKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtRiekiSonotaNiniTsumitateKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtRiekiTaishokuKyufuKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtRiekiHaitoJunbiKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtRiekiAsshukuKanjoKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtRiekiBettoTsumitateKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtRiekiKaikaeShisanKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtRiekiKoteiShisanKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtRiekiTokuShokyakuKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtRiekiKaigaiToshiKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtRiekiNiniTsumitateKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtRiekiSonotaNiniTsumitateName = New Framework.UI.JalnorexTextEditor()
        Me.txtRiekiBettoTsumitateName = New Framework.UI.JalnorexTextEditor()
        Me.txtRiekiTaishokuKyufuName = New Framework.UI.JalnorexTextEditor()
        Me.txtRiekiHaitoJunbiName = New Framework.UI.JalnorexTextEditor()
        Me.txtRiekiAsshukuKanjoName = New Framework.UI.JalnorexTextEditor()
        Me.txtRiekiKaikaeShisanName = New Framework.UI.JalnorexTextEditor()
        Me.txtRiekiKoteiShisanName = New Framework.UI.JalnorexTextEditor()
        Me.txtRiekiTokuShokyakuName = New Framework.UI.JalnorexTextEditor()
        Me.txtRiekiKaigaiToshiName = New Framework.UI.JalnorexTextEditor()
        Me.txtRiekiNiniTsumitateName = New Framework.UI.JalnorexTextEditor()
        Me.txtRiekiYakuinShoyoName = New Framework.UI.JalnorexTextEditor()
        Me.txtRiekiRiekiJunbiKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtRiekiRiekiJunbiName = New Framework.UI.JalnorexTextEditor()
        Me.line7 = New Framework.UI.JalnorexLine()
        Me.txtRiekiBettoTsumitateTorikuzushiKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtRiekiTaishokuKyufuTorikuzushiKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtRiekiHaitoJunbiTorikuzushiKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtRiekiAsshukuKanjoTorikuzushiKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtRiekiKaikaeShisanTorikuzushiKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtRiekiKoteiShisanTorikuzushiKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtRiekiTokuShokyakuTorikuzushiKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtRiekiBettoTsumitateTorikuzushiName = New Framework.UI.JalnorexTextEditor()
        Me.txtRiekiTaishokuKyufuTorikuzushiName = New Framework.UI.JalnorexTextEditor()
        Me.txtRiekiHaitoJunbiTorikuzushiName = New Framework.UI.JalnorexTextEditor()
        Me.txtRiekiAsshukuKanjoTorikuzushiName = New Framework.UI.JalnorexTextEditor()
        Me.txtRiekiKaikaeShisanTorikuzushiName = New Framework.UI.JalnorexTextEditor()
        Me.txtRiekiKoteiShisanTorikuzushiName = New Framework.UI.JalnorexTextEditor()
        Me.txtRiekiTokuShokyakuTorikuzushiName = New Framework.UI.JalnorexTextEditor()
        Me.line6 = New Framework.UI.JalnorexLine()
        Me.txtRiekiKaigaiToshiTorikuzushiName = New Framework.UI.JalnorexTextEditor()
        Me.txtRiekiKaigaiToshiTorikuzushiKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.line9 = New Framework.UI.JalnorexLine()
        Me.txtRiekiShobunKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.line8 = New Framework.UI.JalnorexLine()
        Me.line5 = New Framework.UI.JalnorexLine()
        Me.txtRiekiTotalKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtRiekiNiniTsumitateTorikuzushiKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtRiekiTotalName = New Framework.UI.JalnorexTextEditor()
        Me.txtRiekiNiniTsumitateTorikuzushiName = New Framework.UI.JalnorexTextEditor()
        Me.txtRiekiJikiKurikoshiKingaku = New Framework.UI.JalnorexNumericEditor()
        Me.txtRiekiJikiKurikoshiName = New Framework.UI.JalnorexResultTextEditor()
        Me.txtRiekiBunshoNaiyo = New Framework.UI.JalnorexTextEditor()
        Me.txtRiekiTokiMishobunRiekiName = New Framework.UI.JalnorexResultTextEditor()
        Me.txtTitle = New Framework.UI.JalnorexResultTextEditor()
        Me.uclTitle = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.line1 = New Framework.UI.JalnorexLine()
        Me.pnlHyoshi.SuspendLayout()
        CType(Me.txtRiekiTokiMishobunRiekiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiYakuinShoyoKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiSonotaNiniTsumitateKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTaishokuKyufuKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiHaitoJunbiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiAsshukuKanjoKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiBettoTsumitateKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiKaikaeShisanKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiKoteiShisanKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTokuShokyakuKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiKaigaiToshiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiNiniTsumitateKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiSonotaNiniTsumitateName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiBettoTsumitateName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTaishokuKyufuName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiHaitoJunbiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiAsshukuKanjoName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiKaikaeShisanName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiKoteiShisanName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTokuShokyakuName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiKaigaiToshiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiNiniTsumitateName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiYakuinShoyoName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiRiekiJunbiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiRiekiJunbiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiBettoTsumitateTorikuzushiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTaishokuKyufuTorikuzushiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiHaitoJunbiTorikuzushiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiAsshukuKanjoTorikuzushiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiKaikaeShisanTorikuzushiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiKoteiShisanTorikuzushiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTokuShokyakuTorikuzushiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiBettoTsumitateTorikuzushiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTaishokuKyufuTorikuzushiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiHaitoJunbiTorikuzushiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiAsshukuKanjoTorikuzushiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiKaikaeShisanTorikuzushiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiKoteiShisanTorikuzushiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTokuShokyakuTorikuzushiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiKaigaiToshiTorikuzushiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiKaigaiToshiTorikuzushiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiShobunKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTotalKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiNiniTsumitateTorikuzushiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTotalName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiNiniTsumitateTorikuzushiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiJikiKurikoshiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiJikiKurikoshiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiBunshoNaiyo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTokiMishobunRiekiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.MoveShiftEnter = True
        Me.btnAffirmation.TabIndex = 1
        '
        'lblTitle
        '
        Me.lblTitle.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(248, 20)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "利益金処分計算書の作成"
        '
        'uclFixGuide
        '
        Me.uclFixGuide.FixGuideString = ""
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 521)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 74)
        Me.uclFixGuide.TabIndex = 0
        Me.uclFixGuide.TabStop = False
        '
        'pnlHyoshi
        '
        Me.pnlHyoshi.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlHyoshi.AutoScroll = True
        Me.pnlHyoshi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiTokiMishobunRiekiKingaku)
        Me.pnlHyoshi.Controls.Add(Me.line3)
        Me.pnlHyoshi.Controls.Add(Me.lblKingaku)
        Me.pnlHyoshi.Controls.Add(Me.lblKamoku)
        Me.pnlHyoshi.Controls.Add(Me.line4)
        Me.pnlHyoshi.Controls.Add(Me.line2)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiYakuinShoyoKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiSonotaNiniTsumitateKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiTaishokuKyufuKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiHaitoJunbiKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiAsshukuKanjoKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiBettoTsumitateKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiKaikaeShisanKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiKoteiShisanKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiTokuShokyakuKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiKaigaiToshiKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiNiniTsumitateKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiSonotaNiniTsumitateName)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiBettoTsumitateName)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiTaishokuKyufuName)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiHaitoJunbiName)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiAsshukuKanjoName)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiKaikaeShisanName)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiKoteiShisanName)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiTokuShokyakuName)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiKaigaiToshiName)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiNiniTsumitateName)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiYakuinShoyoName)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiRiekiJunbiKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiRiekiJunbiName)
        Me.pnlHyoshi.Controls.Add(Me.line7)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiBettoTsumitateTorikuzushiKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiTaishokuKyufuTorikuzushiKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiHaitoJunbiTorikuzushiKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiAsshukuKanjoTorikuzushiKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiKaikaeShisanTorikuzushiKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiKoteiShisanTorikuzushiKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiTokuShokyakuTorikuzushiKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiBettoTsumitateTorikuzushiName)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiTaishokuKyufuTorikuzushiName)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiHaitoJunbiTorikuzushiName)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiAsshukuKanjoTorikuzushiName)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiKaikaeShisanTorikuzushiName)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiKoteiShisanTorikuzushiName)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiTokuShokyakuTorikuzushiName)
        Me.pnlHyoshi.Controls.Add(Me.line6)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiKaigaiToshiTorikuzushiName)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiKaigaiToshiTorikuzushiKingaku)
        Me.pnlHyoshi.Controls.Add(Me.line9)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiShobunKingaku)
        Me.pnlHyoshi.Controls.Add(Me.line8)
        Me.pnlHyoshi.Controls.Add(Me.line5)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiTotalKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiNiniTsumitateTorikuzushiKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiTotalName)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiNiniTsumitateTorikuzushiName)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiJikiKurikoshiKingaku)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiJikiKurikoshiName)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiBunshoNaiyo)
        Me.pnlHyoshi.Controls.Add(Me.txtRiekiTokiMishobunRiekiName)
        Me.pnlHyoshi.Controls.Add(Me.txtTitle)
        Me.pnlHyoshi.Controls.Add(Me.uclTitle)
        Me.pnlHyoshi.Controls.Add(Me.line1)
        Me.pnlHyoshi.Location = New System.Drawing.Point(24, 32)
        Me.pnlHyoshi.Name = "pnlHyoshi"
        Me.pnlHyoshi.Size = New System.Drawing.Size(812, 472)
        Me.pnlHyoshi.TabIndex = 0
        '
        'txtRiekiTokiMishobunRiekiKingaku
        '
        Me.txtRiekiTokiMishobunRiekiKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiTokiMishobunRiekiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiTokiMishobunRiekiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtRiekiTokiMishobunRiekiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiTokiMishobunRiekiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTokiMishobunRiekiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTokiMishobunRiekiKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiTokiMishobunRiekiKingaku.Location = New System.Drawing.Point(522, 68)
        Me.txtRiekiTokiMishobunRiekiKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiTokiMishobunRiekiKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiTokiMishobunRiekiKingaku.Name = "txtRiekiTokiMishobunRiekiKingaku"
        Me.txtRiekiTokiMishobunRiekiKingaku.ReadOnly = True
        Me.txtRiekiTokiMishobunRiekiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.Action1, GrapeCity.Win.Input.KeyActions.Action2})
        Me.txtRiekiTokiMishobunRiekiKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiTokiMishobunRiekiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTokiMishobunRiekiKingaku.TabIndex = 3
        Me.txtRiekiTokiMishobunRiekiKingaku.TabStop = False
        Me.txtRiekiTokiMishobunRiekiKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtRiekiTokiMishobunRiekiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtRiekiTokiMishobunRiekiKingaku.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'line3
        '
        Me.line3.LineType = Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.line3.Location = New System.Drawing.Point(22, 64)
        Me.line3.Name = "line3"
        Me.line3.Size = New System.Drawing.Size(655, 1)
        Me.line3.TabIndex = 136
        Me.line3.TabStop = False
        '
        'lblKingaku
        '
        Me.lblKingaku.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblKingaku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku.JustifyFull = True
        Me.lblKingaku.Location = New System.Drawing.Point(440, 43)
        Me.lblKingaku.Name = "lblKingaku"
        Me.lblKingaku.Size = New System.Drawing.Size(160, 16)
        Me.lblKingaku.TabIndex = 137
        Me.lblKingaku.Text = "金額"
        '
        'lblKamoku
        '
        Me.lblKamoku.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblKamoku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKamoku.JustifyFull = True
        Me.lblKamoku.Location = New System.Drawing.Point(112, 43)
        Me.lblKamoku.Name = "lblKamoku"
        Me.lblKamoku.Size = New System.Drawing.Size(160, 16)
        Me.lblKamoku.TabIndex = 134
        Me.lblKamoku.Text = "科目"
        '
        'line4
        '
        Me.line4.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.line4.Location = New System.Drawing.Point(362, 37)
        Me.line4.Name = "line4"
        Me.line4.Size = New System.Drawing.Size(1, 642)
        Me.line4.TabIndex = 135
        Me.line4.TabStop = False
        '
        'line2
        '
        Me.line2.BackColor = System.Drawing.SystemColors.Control
        Me.line2.LineType = Framework.UI.JalnorexLine.LineTypes.All
        Me.line2.Location = New System.Drawing.Point(23, 36)
        Me.line2.Name = "line2"
        Me.line2.Size = New System.Drawing.Size(654, 29)
        Me.line2.TabIndex = 184
        Me.line2.TabStop = False
        '
        'txtRiekiYakuinShoyoKingaku
        '
        Me.txtRiekiYakuinShoyoKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiYakuinShoyoKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtRiekiYakuinShoyoKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiYakuinShoyoKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiYakuinShoyoKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiYakuinShoyoKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiYakuinShoyoKingaku.Location = New System.Drawing.Point(365, 391)
        Me.txtRiekiYakuinShoyoKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiYakuinShoyoKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiYakuinShoyoKingaku.Name = "txtRiekiYakuinShoyoKingaku"
        Me.txtRiekiYakuinShoyoKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.Action1, GrapeCity.Win.Input.KeyActions.Action2})
        Me.txtRiekiYakuinShoyoKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiYakuinShoyoKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiYakuinShoyoKingaku.TabIndex = 28
        Me.txtRiekiYakuinShoyoKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtRiekiYakuinShoyoKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtRiekiYakuinShoyoKingaku.Value = Nothing
        '
        'txtRiekiSonotaNiniTsumitateKingaku
        '
        Me.txtRiekiSonotaNiniTsumitateKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiSonotaNiniTsumitateKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtRiekiSonotaNiniTsumitateKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiSonotaNiniTsumitateKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiSonotaNiniTsumitateKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiSonotaNiniTsumitateKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiSonotaNiniTsumitateKingaku.Location = New System.Drawing.Point(365, 621)
        Me.txtRiekiSonotaNiniTsumitateKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiSonotaNiniTsumitateKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiSonotaNiniTsumitateKingaku.Name = "txtRiekiSonotaNiniTsumitateKingaku"
        Me.txtRiekiSonotaNiniTsumitateKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.Action1, GrapeCity.Win.Input.KeyActions.Action2})
        Me.txtRiekiSonotaNiniTsumitateKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiSonotaNiniTsumitateKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiSonotaNiniTsumitateKingaku.TabIndex = 48
        Me.txtRiekiSonotaNiniTsumitateKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtRiekiSonotaNiniTsumitateKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtRiekiSonotaNiniTsumitateKingaku.Value = Nothing
        '
        'txtRiekiTaishokuKyufuKingaku
        '
        Me.txtRiekiTaishokuKyufuKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiTaishokuKyufuKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtRiekiTaishokuKyufuKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiTaishokuKyufuKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTaishokuKyufuKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTaishokuKyufuKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiTaishokuKyufuKingaku.Location = New System.Drawing.Point(365, 575)
        Me.txtRiekiTaishokuKyufuKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiTaishokuKyufuKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiTaishokuKyufuKingaku.Name = "txtRiekiTaishokuKyufuKingaku"
        Me.txtRiekiTaishokuKyufuKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.Action1, GrapeCity.Win.Input.KeyActions.Action2})
        Me.txtRiekiTaishokuKyufuKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiTaishokuKyufuKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTaishokuKyufuKingaku.TabIndex = 44
        Me.txtRiekiTaishokuKyufuKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtRiekiTaishokuKyufuKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtRiekiTaishokuKyufuKingaku.Value = Nothing
        '
        'txtRiekiHaitoJunbiKingaku
        '
        Me.txtRiekiHaitoJunbiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiHaitoJunbiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtRiekiHaitoJunbiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiHaitoJunbiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiHaitoJunbiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiHaitoJunbiKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiHaitoJunbiKingaku.Location = New System.Drawing.Point(365, 552)
        Me.txtRiekiHaitoJunbiKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiHaitoJunbiKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiHaitoJunbiKingaku.Name = "txtRiekiHaitoJunbiKingaku"
        Me.txtRiekiHaitoJunbiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.Action1, GrapeCity.Win.Input.KeyActions.Action2})
        Me.txtRiekiHaitoJunbiKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiHaitoJunbiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiHaitoJunbiKingaku.TabIndex = 42
        Me.txtRiekiHaitoJunbiKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtRiekiHaitoJunbiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtRiekiHaitoJunbiKingaku.Value = Nothing
        '
        'txtRiekiAsshukuKanjoKingaku
        '
        Me.txtRiekiAsshukuKanjoKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiAsshukuKanjoKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtRiekiAsshukuKanjoKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiAsshukuKanjoKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiAsshukuKanjoKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiAsshukuKanjoKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiAsshukuKanjoKingaku.Location = New System.Drawing.Point(365, 529)
        Me.txtRiekiAsshukuKanjoKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiAsshukuKanjoKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiAsshukuKanjoKingaku.Name = "txtRiekiAsshukuKanjoKingaku"
        Me.txtRiekiAsshukuKanjoKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.Action1, GrapeCity.Win.Input.KeyActions.Action2})
        Me.txtRiekiAsshukuKanjoKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiAsshukuKanjoKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiAsshukuKanjoKingaku.TabIndex = 40
        Me.txtRiekiAsshukuKanjoKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtRiekiAsshukuKanjoKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtRiekiAsshukuKanjoKingaku.Value = Nothing
        '
        'txtRiekiBettoTsumitateKingaku
        '
        Me.txtRiekiBettoTsumitateKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiBettoTsumitateKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtRiekiBettoTsumitateKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiBettoTsumitateKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiBettoTsumitateKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiBettoTsumitateKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiBettoTsumitateKingaku.Location = New System.Drawing.Point(365, 598)
        Me.txtRiekiBettoTsumitateKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiBettoTsumitateKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiBettoTsumitateKingaku.Name = "txtRiekiBettoTsumitateKingaku"
        Me.txtRiekiBettoTsumitateKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.Action1, GrapeCity.Win.Input.KeyActions.Action2})
        Me.txtRiekiBettoTsumitateKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiBettoTsumitateKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiBettoTsumitateKingaku.TabIndex = 46
        Me.txtRiekiBettoTsumitateKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtRiekiBettoTsumitateKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtRiekiBettoTsumitateKingaku.Value = Nothing
        '
        'txtRiekiKaikaeShisanKingaku
        '
        Me.txtRiekiKaikaeShisanKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiKaikaeShisanKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtRiekiKaikaeShisanKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiKaikaeShisanKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiKaikaeShisanKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiKaikaeShisanKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiKaikaeShisanKingaku.Location = New System.Drawing.Point(365, 506)
        Me.txtRiekiKaikaeShisanKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiKaikaeShisanKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiKaikaeShisanKingaku.Name = "txtRiekiKaikaeShisanKingaku"
        Me.txtRiekiKaikaeShisanKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.Action1, GrapeCity.Win.Input.KeyActions.Action2})
        Me.txtRiekiKaikaeShisanKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiKaikaeShisanKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiKaikaeShisanKingaku.TabIndex = 38
        Me.txtRiekiKaikaeShisanKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtRiekiKaikaeShisanKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtRiekiKaikaeShisanKingaku.Value = Nothing
        '
        'txtRiekiKoteiShisanKingaku
        '
        Me.txtRiekiKoteiShisanKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiKoteiShisanKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtRiekiKoteiShisanKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiKoteiShisanKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiKoteiShisanKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiKoteiShisanKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiKoteiShisanKingaku.Location = New System.Drawing.Point(365, 483)
        Me.txtRiekiKoteiShisanKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiKoteiShisanKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiKoteiShisanKingaku.Name = "txtRiekiKoteiShisanKingaku"
        Me.txtRiekiKoteiShisanKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.Action1, GrapeCity.Win.Input.KeyActions.Action2})
        Me.txtRiekiKoteiShisanKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiKoteiShisanKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiKoteiShisanKingaku.TabIndex = 36
        Me.txtRiekiKoteiShisanKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtRiekiKoteiShisanKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtRiekiKoteiShisanKingaku.Value = Nothing
        '
        'txtRiekiTokuShokyakuKingaku
        '
        Me.txtRiekiTokuShokyakuKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiTokuShokyakuKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtRiekiTokuShokyakuKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiTokuShokyakuKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTokuShokyakuKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTokuShokyakuKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiTokuShokyakuKingaku.Location = New System.Drawing.Point(365, 460)
        Me.txtRiekiTokuShokyakuKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiTokuShokyakuKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiTokuShokyakuKingaku.Name = "txtRiekiTokuShokyakuKingaku"
        Me.txtRiekiTokuShokyakuKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.Action1, GrapeCity.Win.Input.KeyActions.Action2})
        Me.txtRiekiTokuShokyakuKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiTokuShokyakuKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTokuShokyakuKingaku.TabIndex = 34
        Me.txtRiekiTokuShokyakuKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtRiekiTokuShokyakuKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtRiekiTokuShokyakuKingaku.Value = Nothing
        '
        'txtRiekiKaigaiToshiKingaku
        '
        Me.txtRiekiKaigaiToshiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiKaigaiToshiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtRiekiKaigaiToshiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiKaigaiToshiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiKaigaiToshiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiKaigaiToshiKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiKaigaiToshiKingaku.Location = New System.Drawing.Point(365, 437)
        Me.txtRiekiKaigaiToshiKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiKaigaiToshiKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiKaigaiToshiKingaku.Name = "txtRiekiKaigaiToshiKingaku"
        Me.txtRiekiKaigaiToshiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.Action1, GrapeCity.Win.Input.KeyActions.Action2})
        Me.txtRiekiKaigaiToshiKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiKaigaiToshiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiKaigaiToshiKingaku.TabIndex = 32
        Me.txtRiekiKaigaiToshiKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtRiekiKaigaiToshiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtRiekiKaigaiToshiKingaku.Value = Nothing
        '
        'txtRiekiNiniTsumitateKingaku
        '
        Me.txtRiekiNiniTsumitateKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiNiniTsumitateKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtRiekiNiniTsumitateKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiNiniTsumitateKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiNiniTsumitateKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiNiniTsumitateKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiNiniTsumitateKingaku.Location = New System.Drawing.Point(365, 414)
        Me.txtRiekiNiniTsumitateKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiNiniTsumitateKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiNiniTsumitateKingaku.Name = "txtRiekiNiniTsumitateKingaku"
        Me.txtRiekiNiniTsumitateKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.Action1, GrapeCity.Win.Input.KeyActions.Action2})
        Me.txtRiekiNiniTsumitateKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiNiniTsumitateKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiNiniTsumitateKingaku.TabIndex = 30
        Me.txtRiekiNiniTsumitateKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtRiekiNiniTsumitateKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtRiekiNiniTsumitateKingaku.Value = Nothing
        '
        'txtRiekiSonotaNiniTsumitateName
        '
        Me.txtRiekiSonotaNiniTsumitateName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiSonotaNiniTsumitateName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiSonotaNiniTsumitateName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiSonotaNiniTsumitateName.Location = New System.Drawing.Point(26, 621)
        Me.txtRiekiSonotaNiniTsumitateName.MaxLength = 40
        Me.txtRiekiSonotaNiniTsumitateName.Name = "txtRiekiSonotaNiniTsumitateName"
        Me.txtRiekiSonotaNiniTsumitateName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Action1, GrapeCity.Win.Input.KeyActions.Action2})
        Me.txtRiekiSonotaNiniTsumitateName.Size = New System.Drawing.Size(334, 24)
        Me.txtRiekiSonotaNiniTsumitateName.TabIndex = 47
        Me.txtRiekiSonotaNiniTsumitateName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtRiekiBettoTsumitateName
        '
        Me.txtRiekiBettoTsumitateName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiBettoTsumitateName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiBettoTsumitateName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiBettoTsumitateName.Location = New System.Drawing.Point(26, 598)
        Me.txtRiekiBettoTsumitateName.MaxLength = 40
        Me.txtRiekiBettoTsumitateName.Name = "txtRiekiBettoTsumitateName"
        Me.txtRiekiBettoTsumitateName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Action1, GrapeCity.Win.Input.KeyActions.Action2})
        Me.txtRiekiBettoTsumitateName.Size = New System.Drawing.Size(334, 24)
        Me.txtRiekiBettoTsumitateName.TabIndex = 45
        Me.txtRiekiBettoTsumitateName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtRiekiTaishokuKyufuName
        '
        Me.txtRiekiTaishokuKyufuName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTaishokuKyufuName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTaishokuKyufuName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiTaishokuKyufuName.Location = New System.Drawing.Point(26, 575)
        Me.txtRiekiTaishokuKyufuName.MaxLength = 40
        Me.txtRiekiTaishokuKyufuName.Name = "txtRiekiTaishokuKyufuName"
        Me.txtRiekiTaishokuKyufuName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Action1, GrapeCity.Win.Input.KeyActions.Action2})
        Me.txtRiekiTaishokuKyufuName.Size = New System.Drawing.Size(334, 24)
        Me.txtRiekiTaishokuKyufuName.TabIndex = 43
        Me.txtRiekiTaishokuKyufuName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtRiekiHaitoJunbiName
        '
        Me.txtRiekiHaitoJunbiName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiHaitoJunbiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiHaitoJunbiName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiHaitoJunbiName.Location = New System.Drawing.Point(26, 552)
        Me.txtRiekiHaitoJunbiName.MaxLength = 40
        Me.txtRiekiHaitoJunbiName.Name = "txtRiekiHaitoJunbiName"
        Me.txtRiekiHaitoJunbiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Action1, GrapeCity.Win.Input.KeyActions.Action2})
        Me.txtRiekiHaitoJunbiName.Size = New System.Drawing.Size(334, 24)
        Me.txtRiekiHaitoJunbiName.TabIndex = 41
        Me.txtRiekiHaitoJunbiName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtRiekiAsshukuKanjoName
        '
        Me.txtRiekiAsshukuKanjoName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiAsshukuKanjoName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiAsshukuKanjoName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiAsshukuKanjoName.Location = New System.Drawing.Point(26, 529)
        Me.txtRiekiAsshukuKanjoName.MaxLength = 40
        Me.txtRiekiAsshukuKanjoName.Name = "txtRiekiAsshukuKanjoName"
        Me.txtRiekiAsshukuKanjoName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Action1, GrapeCity.Win.Input.KeyActions.Action2})
        Me.txtRiekiAsshukuKanjoName.Size = New System.Drawing.Size(334, 24)
        Me.txtRiekiAsshukuKanjoName.TabIndex = 39
        Me.txtRiekiAsshukuKanjoName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtRiekiKaikaeShisanName
        '
        Me.txtRiekiKaikaeShisanName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiKaikaeShisanName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiKaikaeShisanName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiKaikaeShisanName.Location = New System.Drawing.Point(26, 506)
        Me.txtRiekiKaikaeShisanName.MaxLength = 40
        Me.txtRiekiKaikaeShisanName.Name = "txtRiekiKaikaeShisanName"
        Me.txtRiekiKaikaeShisanName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Action1, GrapeCity.Win.Input.KeyActions.Action2})
        Me.txtRiekiKaikaeShisanName.Size = New System.Drawing.Size(334, 24)
        Me.txtRiekiKaikaeShisanName.TabIndex = 37
        Me.txtRiekiKaikaeShisanName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtRiekiKoteiShisanName
        '
        Me.txtRiekiKoteiShisanName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiKoteiShisanName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiKoteiShisanName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiKoteiShisanName.Location = New System.Drawing.Point(26, 483)
        Me.txtRiekiKoteiShisanName.MaxLength = 40
        Me.txtRiekiKoteiShisanName.Name = "txtRiekiKoteiShisanName"
        Me.txtRiekiKoteiShisanName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Action1, GrapeCity.Win.Input.KeyActions.Action2})
        Me.txtRiekiKoteiShisanName.Size = New System.Drawing.Size(334, 24)
        Me.txtRiekiKoteiShisanName.TabIndex = 35
        Me.txtRiekiKoteiShisanName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtRiekiTokuShokyakuName
        '
        Me.txtRiekiTokuShokyakuName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTokuShokyakuName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTokuShokyakuName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiTokuShokyakuName.Location = New System.Drawing.Point(26, 460)
        Me.txtRiekiTokuShokyakuName.MaxLength = 40
        Me.txtRiekiTokuShokyakuName.Name = "txtRiekiTokuShokyakuName"
        Me.txtRiekiTokuShokyakuName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Action1, GrapeCity.Win.Input.KeyActions.Action2})
        Me.txtRiekiTokuShokyakuName.Size = New System.Drawing.Size(334, 24)
        Me.txtRiekiTokuShokyakuName.TabIndex = 33
        Me.txtRiekiTokuShokyakuName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtRiekiKaigaiToshiName
        '
        Me.txtRiekiKaigaiToshiName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiKaigaiToshiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiKaigaiToshiName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiKaigaiToshiName.Location = New System.Drawing.Point(26, 437)
        Me.txtRiekiKaigaiToshiName.MaxLength = 40
        Me.txtRiekiKaigaiToshiName.Name = "txtRiekiKaigaiToshiName"
        Me.txtRiekiKaigaiToshiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Action1, GrapeCity.Win.Input.KeyActions.Action2})
        Me.txtRiekiKaigaiToshiName.Size = New System.Drawing.Size(334, 24)
        Me.txtRiekiKaigaiToshiName.TabIndex = 31
        Me.txtRiekiKaigaiToshiName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtRiekiNiniTsumitateName
        '
        Me.txtRiekiNiniTsumitateName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiNiniTsumitateName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiNiniTsumitateName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiNiniTsumitateName.Location = New System.Drawing.Point(26, 414)
        Me.txtRiekiNiniTsumitateName.MaxLength = 40
        Me.txtRiekiNiniTsumitateName.Name = "txtRiekiNiniTsumitateName"
        Me.txtRiekiNiniTsumitateName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Action1, GrapeCity.Win.Input.KeyActions.Action2})
        Me.txtRiekiNiniTsumitateName.Size = New System.Drawing.Size(334, 24)
        Me.txtRiekiNiniTsumitateName.TabIndex = 29
        Me.txtRiekiNiniTsumitateName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtRiekiYakuinShoyoName
        '
        Me.txtRiekiYakuinShoyoName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiYakuinShoyoName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiYakuinShoyoName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiYakuinShoyoName.Location = New System.Drawing.Point(26, 391)
        Me.txtRiekiYakuinShoyoName.MaxLength = 40
        Me.txtRiekiYakuinShoyoName.Name = "txtRiekiYakuinShoyoName"
        Me.txtRiekiYakuinShoyoName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Action1, GrapeCity.Win.Input.KeyActions.Action2})
        Me.txtRiekiYakuinShoyoName.Size = New System.Drawing.Size(334, 24)
        Me.txtRiekiYakuinShoyoName.TabIndex = 27
        Me.txtRiekiYakuinShoyoName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtRiekiRiekiJunbiKingaku
        '
        Me.txtRiekiRiekiJunbiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiRiekiJunbiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtRiekiRiekiJunbiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiRiekiJunbiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiRiekiJunbiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiRiekiJunbiKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiRiekiJunbiKingaku.Location = New System.Drawing.Point(365, 368)
        Me.txtRiekiRiekiJunbiKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiRiekiJunbiKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiRiekiJunbiKingaku.Name = "txtRiekiRiekiJunbiKingaku"
        Me.txtRiekiRiekiJunbiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.Action1, GrapeCity.Win.Input.KeyActions.Action2})
        Me.txtRiekiRiekiJunbiKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiRiekiJunbiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiRiekiJunbiKingaku.TabIndex = 26
        Me.txtRiekiRiekiJunbiKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtRiekiRiekiJunbiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtRiekiRiekiJunbiKingaku.Value = Nothing
        '
        'txtRiekiRiekiJunbiName
        '
        Me.txtRiekiRiekiJunbiName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiRiekiJunbiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiRiekiJunbiName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiRiekiJunbiName.Location = New System.Drawing.Point(26, 368)
        Me.txtRiekiRiekiJunbiName.MaxLength = 40
        Me.txtRiekiRiekiJunbiName.Name = "txtRiekiRiekiJunbiName"
        Me.txtRiekiRiekiJunbiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Action1, GrapeCity.Win.Input.KeyActions.Action2})
        Me.txtRiekiRiekiJunbiName.Size = New System.Drawing.Size(334, 24)
        Me.txtRiekiRiekiJunbiName.TabIndex = 25
        Me.txtRiekiRiekiJunbiName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'line7
        '
        Me.line7.LineType = Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.line7.Location = New System.Drawing.Point(363, 310)
        Me.line7.Name = "line7"
        Me.line7.Size = New System.Drawing.Size(314, 1)
        Me.line7.TabIndex = 159
        Me.line7.TabStop = False
        '
        'txtRiekiBettoTsumitateTorikuzushiKingaku
        '
        Me.txtRiekiBettoTsumitateTorikuzushiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiBettoTsumitateTorikuzushiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtRiekiBettoTsumitateTorikuzushiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiBettoTsumitateTorikuzushiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiBettoTsumitateTorikuzushiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiBettoTsumitateTorikuzushiKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiBettoTsumitateTorikuzushiKingaku.Location = New System.Drawing.Point(365, 283)
        Me.txtRiekiBettoTsumitateTorikuzushiKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiBettoTsumitateTorikuzushiKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiBettoTsumitateTorikuzushiKingaku.Name = "txtRiekiBettoTsumitateTorikuzushiKingaku"
        Me.txtRiekiBettoTsumitateTorikuzushiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.Action1, GrapeCity.Win.Input.KeyActions.Action2})
        Me.txtRiekiBettoTsumitateTorikuzushiKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiBettoTsumitateTorikuzushiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiBettoTsumitateTorikuzushiKingaku.TabIndex = 20
        Me.txtRiekiBettoTsumitateTorikuzushiKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtRiekiBettoTsumitateTorikuzushiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtRiekiBettoTsumitateTorikuzushiKingaku.Value = Nothing
        '
        'txtRiekiTaishokuKyufuTorikuzushiKingaku
        '
        Me.txtRiekiTaishokuKyufuTorikuzushiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiTaishokuKyufuTorikuzushiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtRiekiTaishokuKyufuTorikuzushiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiTaishokuKyufuTorikuzushiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTaishokuKyufuTorikuzushiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTaishokuKyufuTorikuzushiKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiTaishokuKyufuTorikuzushiKingaku.Location = New System.Drawing.Point(365, 260)
        Me.txtRiekiTaishokuKyufuTorikuzushiKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiTaishokuKyufuTorikuzushiKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiTaishokuKyufuTorikuzushiKingaku.Name = "txtRiekiTaishokuKyufuTorikuzushiKingaku"
        Me.txtRiekiTaishokuKyufuTorikuzushiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.Action1, GrapeCity.Win.Input.KeyActions.Action2})
        Me.txtRiekiTaishokuKyufuTorikuzushiKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiTaishokuKyufuTorikuzushiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTaishokuKyufuTorikuzushiKingaku.TabIndex = 18
        Me.txtRiekiTaishokuKyufuTorikuzushiKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtRiekiTaishokuKyufuTorikuzushiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtRiekiTaishokuKyufuTorikuzushiKingaku.Value = Nothing
        '
        'txtRiekiHaitoJunbiTorikuzushiKingaku
        '
        Me.txtRiekiHaitoJunbiTorikuzushiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiHaitoJunbiTorikuzushiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtRiekiHaitoJunbiTorikuzushiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiHaitoJunbiTorikuzushiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiHaitoJunbiTorikuzushiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiHaitoJunbiTorikuzushiKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiHaitoJunbiTorikuzushiKingaku.Location = New System.Drawing.Point(365, 237)
        Me.txtRiekiHaitoJunbiTorikuzushiKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiHaitoJunbiTorikuzushiKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiHaitoJunbiTorikuzushiKingaku.Name = "txtRiekiHaitoJunbiTorikuzushiKingaku"
        Me.txtRiekiHaitoJunbiTorikuzushiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.Action1, GrapeCity.Win.Input.KeyActions.Action2})
        Me.txtRiekiHaitoJunbiTorikuzushiKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiHaitoJunbiTorikuzushiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiHaitoJunbiTorikuzushiKingaku.TabIndex = 16
        Me.txtRiekiHaitoJunbiTorikuzushiKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtRiekiHaitoJunbiTorikuzushiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtRiekiHaitoJunbiTorikuzushiKingaku.Value = Nothing
        '
        'txtRiekiAsshukuKanjoTorikuzushiKingaku
        '
        Me.txtRiekiAsshukuKanjoTorikuzushiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiAsshukuKanjoTorikuzushiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtRiekiAsshukuKanjoTorikuzushiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiAsshukuKanjoTorikuzushiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiAsshukuKanjoTorikuzushiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiAsshukuKanjoTorikuzushiKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiAsshukuKanjoTorikuzushiKingaku.Location = New System.Drawing.Point(365, 214)
        Me.txtRiekiAsshukuKanjoTorikuzushiKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiAsshukuKanjoTorikuzushiKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiAsshukuKanjoTorikuzushiKingaku.Name = "txtRiekiAsshukuKanjoTorikuzushiKingaku"
        Me.txtRiekiAsshukuKanjoTorikuzushiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.Action1, GrapeCity.Win.Input.KeyActions.Action2})
        Me.txtRiekiAsshukuKanjoTorikuzushiKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiAsshukuKanjoTorikuzushiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiAsshukuKanjoTorikuzushiKingaku.TabIndex = 14
        Me.txtRiekiAsshukuKanjoTorikuzushiKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtRiekiAsshukuKanjoTorikuzushiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtRiekiAsshukuKanjoTorikuzushiKingaku.Value = Nothing
        '
        'txtRiekiKaikaeShisanTorikuzushiKingaku
        '
        Me.txtRiekiKaikaeShisanTorikuzushiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiKaikaeShisanTorikuzushiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtRiekiKaikaeShisanTorikuzushiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiKaikaeShisanTorikuzushiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiKaikaeShisanTorikuzushiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiKaikaeShisanTorikuzushiKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiKaikaeShisanTorikuzushiKingaku.Location = New System.Drawing.Point(365, 191)
        Me.txtRiekiKaikaeShisanTorikuzushiKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiKaikaeShisanTorikuzushiKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiKaikaeShisanTorikuzushiKingaku.Name = "txtRiekiKaikaeShisanTorikuzushiKingaku"
        Me.txtRiekiKaikaeShisanTorikuzushiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.Action1, GrapeCity.Win.Input.KeyActions.Action2})
        Me.txtRiekiKaikaeShisanTorikuzushiKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiKaikaeShisanTorikuzushiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiKaikaeShisanTorikuzushiKingaku.TabIndex = 12
        Me.txtRiekiKaikaeShisanTorikuzushiKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtRiekiKaikaeShisanTorikuzushiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtRiekiKaikaeShisanTorikuzushiKingaku.Value = Nothing
        '
        'txtRiekiKoteiShisanTorikuzushiKingaku
        '
        Me.txtRiekiKoteiShisanTorikuzushiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiKoteiShisanTorikuzushiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtRiekiKoteiShisanTorikuzushiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiKoteiShisanTorikuzushiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiKoteiShisanTorikuzushiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiKoteiShisanTorikuzushiKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiKoteiShisanTorikuzushiKingaku.Location = New System.Drawing.Point(365, 168)
        Me.txtRiekiKoteiShisanTorikuzushiKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiKoteiShisanTorikuzushiKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiKoteiShisanTorikuzushiKingaku.Name = "txtRiekiKoteiShisanTorikuzushiKingaku"
        Me.txtRiekiKoteiShisanTorikuzushiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.Action1, GrapeCity.Win.Input.KeyActions.Action2})
        Me.txtRiekiKoteiShisanTorikuzushiKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiKoteiShisanTorikuzushiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiKoteiShisanTorikuzushiKingaku.TabIndex = 10
        Me.txtRiekiKoteiShisanTorikuzushiKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtRiekiKoteiShisanTorikuzushiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtRiekiKoteiShisanTorikuzushiKingaku.Value = Nothing
        '
        'txtRiekiTokuShokyakuTorikuzushiKingaku
        '
        Me.txtRiekiTokuShokyakuTorikuzushiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiTokuShokyakuTorikuzushiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtRiekiTokuShokyakuTorikuzushiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiTokuShokyakuTorikuzushiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTokuShokyakuTorikuzushiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTokuShokyakuTorikuzushiKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiTokuShokyakuTorikuzushiKingaku.Location = New System.Drawing.Point(365, 145)
        Me.txtRiekiTokuShokyakuTorikuzushiKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiTokuShokyakuTorikuzushiKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiTokuShokyakuTorikuzushiKingaku.Name = "txtRiekiTokuShokyakuTorikuzushiKingaku"
        Me.txtRiekiTokuShokyakuTorikuzushiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.Action1, GrapeCity.Win.Input.KeyActions.Action2})
        Me.txtRiekiTokuShokyakuTorikuzushiKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiTokuShokyakuTorikuzushiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTokuShokyakuTorikuzushiKingaku.TabIndex = 8
        Me.txtRiekiTokuShokyakuTorikuzushiKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtRiekiTokuShokyakuTorikuzushiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtRiekiTokuShokyakuTorikuzushiKingaku.Value = Nothing
        '
        'txtRiekiBettoTsumitateTorikuzushiName
        '
        Me.txtRiekiBettoTsumitateTorikuzushiName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiBettoTsumitateTorikuzushiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiBettoTsumitateTorikuzushiName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiBettoTsumitateTorikuzushiName.Location = New System.Drawing.Point(26, 283)
        Me.txtRiekiBettoTsumitateTorikuzushiName.MaxLength = 40
        Me.txtRiekiBettoTsumitateTorikuzushiName.Name = "txtRiekiBettoTsumitateTorikuzushiName"
        Me.txtRiekiBettoTsumitateTorikuzushiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Action1, GrapeCity.Win.Input.KeyActions.Action2})
        Me.txtRiekiBettoTsumitateTorikuzushiName.Size = New System.Drawing.Size(334, 24)
        Me.txtRiekiBettoTsumitateTorikuzushiName.TabIndex = 19
        Me.txtRiekiBettoTsumitateTorikuzushiName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtRiekiTaishokuKyufuTorikuzushiName
        '
        Me.txtRiekiTaishokuKyufuTorikuzushiName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTaishokuKyufuTorikuzushiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTaishokuKyufuTorikuzushiName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiTaishokuKyufuTorikuzushiName.Location = New System.Drawing.Point(26, 260)
        Me.txtRiekiTaishokuKyufuTorikuzushiName.MaxLength = 40
        Me.txtRiekiTaishokuKyufuTorikuzushiName.Name = "txtRiekiTaishokuKyufuTorikuzushiName"
        Me.txtRiekiTaishokuKyufuTorikuzushiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Action1, GrapeCity.Win.Input.KeyActions.Action2})
        Me.txtRiekiTaishokuKyufuTorikuzushiName.Size = New System.Drawing.Size(334, 24)
        Me.txtRiekiTaishokuKyufuTorikuzushiName.TabIndex = 17
        Me.txtRiekiTaishokuKyufuTorikuzushiName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtRiekiHaitoJunbiTorikuzushiName
        '
        Me.txtRiekiHaitoJunbiTorikuzushiName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiHaitoJunbiTorikuzushiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiHaitoJunbiTorikuzushiName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiHaitoJunbiTorikuzushiName.Location = New System.Drawing.Point(26, 237)
        Me.txtRiekiHaitoJunbiTorikuzushiName.MaxLength = 40
        Me.txtRiekiHaitoJunbiTorikuzushiName.Name = "txtRiekiHaitoJunbiTorikuzushiName"
        Me.txtRiekiHaitoJunbiTorikuzushiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Action1, GrapeCity.Win.Input.KeyActions.Action2})
        Me.txtRiekiHaitoJunbiTorikuzushiName.Size = New System.Drawing.Size(334, 24)
        Me.txtRiekiHaitoJunbiTorikuzushiName.TabIndex = 15
        Me.txtRiekiHaitoJunbiTorikuzushiName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtRiekiAsshukuKanjoTorikuzushiName
        '
        Me.txtRiekiAsshukuKanjoTorikuzushiName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiAsshukuKanjoTorikuzushiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiAsshukuKanjoTorikuzushiName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiAsshukuKanjoTorikuzushiName.Location = New System.Drawing.Point(26, 214)
        Me.txtRiekiAsshukuKanjoTorikuzushiName.MaxLength = 40
        Me.txtRiekiAsshukuKanjoTorikuzushiName.Name = "txtRiekiAsshukuKanjoTorikuzushiName"
        Me.txtRiekiAsshukuKanjoTorikuzushiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Action1, GrapeCity.Win.Input.KeyActions.Action2})
        Me.txtRiekiAsshukuKanjoTorikuzushiName.Size = New System.Drawing.Size(334, 24)
        Me.txtRiekiAsshukuKanjoTorikuzushiName.TabIndex = 13
        Me.txtRiekiAsshukuKanjoTorikuzushiName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtRiekiKaikaeShisanTorikuzushiName
        '
        Me.txtRiekiKaikaeShisanTorikuzushiName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiKaikaeShisanTorikuzushiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiKaikaeShisanTorikuzushiName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiKaikaeShisanTorikuzushiName.Location = New System.Drawing.Point(26, 191)
        Me.txtRiekiKaikaeShisanTorikuzushiName.MaxLength = 40
        Me.txtRiekiKaikaeShisanTorikuzushiName.Name = "txtRiekiKaikaeShisanTorikuzushiName"
        Me.txtRiekiKaikaeShisanTorikuzushiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Action1, GrapeCity.Win.Input.KeyActions.Action2})
        Me.txtRiekiKaikaeShisanTorikuzushiName.Size = New System.Drawing.Size(334, 24)
        Me.txtRiekiKaikaeShisanTorikuzushiName.TabIndex = 11
        Me.txtRiekiKaikaeShisanTorikuzushiName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtRiekiKoteiShisanTorikuzushiName
        '
        Me.txtRiekiKoteiShisanTorikuzushiName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiKoteiShisanTorikuzushiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiKoteiShisanTorikuzushiName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiKoteiShisanTorikuzushiName.Location = New System.Drawing.Point(26, 168)
        Me.txtRiekiKoteiShisanTorikuzushiName.MaxLength = 40
        Me.txtRiekiKoteiShisanTorikuzushiName.Name = "txtRiekiKoteiShisanTorikuzushiName"
        Me.txtRiekiKoteiShisanTorikuzushiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Action1, GrapeCity.Win.Input.KeyActions.Action2})
        Me.txtRiekiKoteiShisanTorikuzushiName.Size = New System.Drawing.Size(334, 24)
        Me.txtRiekiKoteiShisanTorikuzushiName.TabIndex = 9
        Me.txtRiekiKoteiShisanTorikuzushiName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtRiekiTokuShokyakuTorikuzushiName
        '
        Me.txtRiekiTokuShokyakuTorikuzushiName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTokuShokyakuTorikuzushiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTokuShokyakuTorikuzushiName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiTokuShokyakuTorikuzushiName.Location = New System.Drawing.Point(26, 145)
        Me.txtRiekiTokuShokyakuTorikuzushiName.MaxLength = 40
        Me.txtRiekiTokuShokyakuTorikuzushiName.Name = "txtRiekiTokuShokyakuTorikuzushiName"
        Me.txtRiekiTokuShokyakuTorikuzushiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Action1, GrapeCity.Win.Input.KeyActions.Action2})
        Me.txtRiekiTokuShokyakuTorikuzushiName.Size = New System.Drawing.Size(334, 24)
        Me.txtRiekiTokuShokyakuTorikuzushiName.TabIndex = 7
        Me.txtRiekiTokuShokyakuTorikuzushiName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'line6
        '
        Me.line6.LineType = Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.line6.Location = New System.Drawing.Point(363, 95)
        Me.line6.Name = "line6"
        Me.line6.Size = New System.Drawing.Size(156, 1)
        Me.line6.TabIndex = 144
        Me.line6.TabStop = False
        '
        'txtRiekiKaigaiToshiTorikuzushiName
        '
        Me.txtRiekiKaigaiToshiTorikuzushiName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiKaigaiToshiTorikuzushiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiKaigaiToshiTorikuzushiName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiKaigaiToshiTorikuzushiName.Location = New System.Drawing.Point(26, 122)
        Me.txtRiekiKaigaiToshiTorikuzushiName.MaxLength = 40
        Me.txtRiekiKaigaiToshiTorikuzushiName.Name = "txtRiekiKaigaiToshiTorikuzushiName"
        Me.txtRiekiKaigaiToshiTorikuzushiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Action1, GrapeCity.Win.Input.KeyActions.Action2})
        Me.txtRiekiKaigaiToshiTorikuzushiName.Size = New System.Drawing.Size(334, 24)
        Me.txtRiekiKaigaiToshiTorikuzushiName.TabIndex = 5
        Me.txtRiekiKaigaiToshiTorikuzushiName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtRiekiKaigaiToshiTorikuzushiKingaku
        '
        Me.txtRiekiKaigaiToshiTorikuzushiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiKaigaiToshiTorikuzushiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtRiekiKaigaiToshiTorikuzushiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiKaigaiToshiTorikuzushiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiKaigaiToshiTorikuzushiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiKaigaiToshiTorikuzushiKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiKaigaiToshiTorikuzushiKingaku.Location = New System.Drawing.Point(365, 122)
        Me.txtRiekiKaigaiToshiTorikuzushiKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiKaigaiToshiTorikuzushiKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiKaigaiToshiTorikuzushiKingaku.Name = "txtRiekiKaigaiToshiTorikuzushiKingaku"
        Me.txtRiekiKaigaiToshiTorikuzushiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.Action1, GrapeCity.Win.Input.KeyActions.Action2})
        Me.txtRiekiKaigaiToshiTorikuzushiKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiKaigaiToshiTorikuzushiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiKaigaiToshiTorikuzushiKingaku.TabIndex = 6
        Me.txtRiekiKaigaiToshiTorikuzushiKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtRiekiKaigaiToshiTorikuzushiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtRiekiKaigaiToshiTorikuzushiKingaku.Value = Nothing
        '
        'line9
        '
        Me.line9.LineType = Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.line9.Location = New System.Drawing.Point(363, 648)
        Me.line9.Name = "line9"
        Me.line9.Size = New System.Drawing.Size(314, 1)
        Me.line9.TabIndex = 141
        Me.line9.TabStop = False
        '
        'txtRiekiShobunKingaku
        '
        Me.txtRiekiShobunKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiShobunKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiShobunKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtRiekiShobunKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiShobunKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiShobunKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiShobunKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiShobunKingaku.Location = New System.Drawing.Point(522, 621)
        Me.txtRiekiShobunKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiShobunKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiShobunKingaku.Name = "txtRiekiShobunKingaku"
        Me.txtRiekiShobunKingaku.ReadOnly = True
        Me.txtRiekiShobunKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.Action1, GrapeCity.Win.Input.KeyActions.Action2})
        Me.txtRiekiShobunKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiShobunKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiShobunKingaku.TabIndex = 49
        Me.txtRiekiShobunKingaku.TabStop = False
        Me.txtRiekiShobunKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtRiekiShobunKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtRiekiShobunKingaku.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'line8
        '
        Me.line8.LineType = Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.line8.Location = New System.Drawing.Point(24, 341)
        Me.line8.Name = "line8"
        Me.line8.Size = New System.Drawing.Size(653, 1)
        Me.line8.TabIndex = 139
        Me.line8.TabStop = False
        '
        'line5
        '
        Me.line5.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.line5.Location = New System.Drawing.Point(519, 65)
        Me.line5.Name = "line5"
        Me.line5.Size = New System.Drawing.Size(1, 615)
        Me.line5.TabIndex = 138
        Me.line5.TabStop = False
        '
        'txtRiekiTotalKingaku
        '
        Me.txtRiekiTotalKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiTotalKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiTotalKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtRiekiTotalKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiTotalKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTotalKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTotalKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiTotalKingaku.Location = New System.Drawing.Point(522, 314)
        Me.txtRiekiTotalKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiTotalKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiTotalKingaku.Name = "txtRiekiTotalKingaku"
        Me.txtRiekiTotalKingaku.ReadOnly = True
        Me.txtRiekiTotalKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.Action1, GrapeCity.Win.Input.KeyActions.Action2})
        Me.txtRiekiTotalKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiTotalKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTotalKingaku.TabIndex = 23
        Me.txtRiekiTotalKingaku.TabStop = False
        Me.txtRiekiTotalKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtRiekiTotalKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtRiekiTotalKingaku.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtRiekiNiniTsumitateTorikuzushiKingaku
        '
        Me.txtRiekiNiniTsumitateTorikuzushiKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiNiniTsumitateTorikuzushiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiNiniTsumitateTorikuzushiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtRiekiNiniTsumitateTorikuzushiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiNiniTsumitateTorikuzushiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiNiniTsumitateTorikuzushiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiNiniTsumitateTorikuzushiKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiNiniTsumitateTorikuzushiKingaku.Location = New System.Drawing.Point(522, 283)
        Me.txtRiekiNiniTsumitateTorikuzushiKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiNiniTsumitateTorikuzushiKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiNiniTsumitateTorikuzushiKingaku.Name = "txtRiekiNiniTsumitateTorikuzushiKingaku"
        Me.txtRiekiNiniTsumitateTorikuzushiKingaku.ReadOnly = True
        Me.txtRiekiNiniTsumitateTorikuzushiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.Action1, GrapeCity.Win.Input.KeyActions.Action2})
        Me.txtRiekiNiniTsumitateTorikuzushiKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiNiniTsumitateTorikuzushiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiNiniTsumitateTorikuzushiKingaku.TabIndex = 21
        Me.txtRiekiNiniTsumitateTorikuzushiKingaku.TabStop = False
        Me.txtRiekiNiniTsumitateTorikuzushiKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtRiekiNiniTsumitateTorikuzushiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtRiekiNiniTsumitateTorikuzushiKingaku.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtRiekiTotalName
        '
        Me.txtRiekiTotalName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTotalName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTotalName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiTotalName.Location = New System.Drawing.Point(26, 314)
        Me.txtRiekiTotalName.MaxLength = 40
        Me.txtRiekiTotalName.Name = "txtRiekiTotalName"
        Me.txtRiekiTotalName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Action1, GrapeCity.Win.Input.KeyActions.Action2})
        Me.txtRiekiTotalName.Size = New System.Drawing.Size(334, 24)
        Me.txtRiekiTotalName.TabIndex = 22
        Me.txtRiekiTotalName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtRiekiNiniTsumitateTorikuzushiName
        '
        Me.txtRiekiNiniTsumitateTorikuzushiName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiNiniTsumitateTorikuzushiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiNiniTsumitateTorikuzushiName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiNiniTsumitateTorikuzushiName.Location = New System.Drawing.Point(26, 99)
        Me.txtRiekiNiniTsumitateTorikuzushiName.MaxLength = 40
        Me.txtRiekiNiniTsumitateTorikuzushiName.Name = "txtRiekiNiniTsumitateTorikuzushiName"
        Me.txtRiekiNiniTsumitateTorikuzushiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Action1, GrapeCity.Win.Input.KeyActions.Action2})
        Me.txtRiekiNiniTsumitateTorikuzushiName.Size = New System.Drawing.Size(334, 24)
        Me.txtRiekiNiniTsumitateTorikuzushiName.TabIndex = 4
        Me.txtRiekiNiniTsumitateTorikuzushiName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtRiekiJikiKurikoshiKingaku
        '
        Me.txtRiekiJikiKurikoshiKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRiekiJikiKurikoshiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiJikiKurikoshiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtRiekiJikiKurikoshiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiJikiKurikoshiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiJikiKurikoshiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiJikiKurikoshiKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtRiekiJikiKurikoshiKingaku.Location = New System.Drawing.Point(522, 652)
        Me.txtRiekiJikiKurikoshiKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtRiekiJikiKurikoshiKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtRiekiJikiKurikoshiKingaku.Name = "txtRiekiJikiKurikoshiKingaku"
        Me.txtRiekiJikiKurikoshiKingaku.ReadOnly = True
        Me.txtRiekiJikiKurikoshiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.NotSet, GrapeCity.Win.Input.KeyActions.Action1, GrapeCity.Win.Input.KeyActions.Action2})
        Me.txtRiekiJikiKurikoshiKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtRiekiJikiKurikoshiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiJikiKurikoshiKingaku.TabIndex = 51
        Me.txtRiekiJikiKurikoshiKingaku.TabStop = False
        Me.txtRiekiJikiKurikoshiKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtRiekiJikiKurikoshiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtRiekiJikiKurikoshiKingaku.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtRiekiJikiKurikoshiName
        '
        Me.txtRiekiJikiKurikoshiName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiJikiKurikoshiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiJikiKurikoshiName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiJikiKurikoshiName.Location = New System.Drawing.Point(26, 652)
        Me.txtRiekiJikiKurikoshiName.MaxLength = 40
        Me.txtRiekiJikiKurikoshiName.Name = "txtRiekiJikiKurikoshiName"
        Me.txtRiekiJikiKurikoshiName.ReadOnly = True
        Me.txtRiekiJikiKurikoshiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Action1, GrapeCity.Win.Input.KeyActions.Action2})
        Me.txtRiekiJikiKurikoshiName.Size = New System.Drawing.Size(334, 24)
        Me.txtRiekiJikiKurikoshiName.TabIndex = 50
        Me.txtRiekiJikiKurikoshiName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtRiekiBunshoNaiyo
        '
        Me.txtRiekiBunshoNaiyo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiBunshoNaiyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiBunshoNaiyo.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiBunshoNaiyo.Location = New System.Drawing.Point(26, 345)
        Me.txtRiekiBunshoNaiyo.MaxLength = 40
        Me.txtRiekiBunshoNaiyo.Name = "txtRiekiBunshoNaiyo"
        Me.txtRiekiBunshoNaiyo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Action1, GrapeCity.Win.Input.KeyActions.Action2})
        Me.txtRiekiBunshoNaiyo.Size = New System.Drawing.Size(334, 24)
        Me.txtRiekiBunshoNaiyo.TabIndex = 24
        Me.txtRiekiBunshoNaiyo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtRiekiTokiMishobunRiekiName
        '
        Me.txtRiekiTokiMishobunRiekiName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTokiMishobunRiekiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTokiMishobunRiekiName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiTokiMishobunRiekiName.Location = New System.Drawing.Point(26, 68)
        Me.txtRiekiTokiMishobunRiekiName.MaxLength = 40
        Me.txtRiekiTokiMishobunRiekiName.Name = "txtRiekiTokiMishobunRiekiName"
        Me.txtRiekiTokiMishobunRiekiName.ReadOnly = True
        Me.txtRiekiTokiMishobunRiekiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Action1, GrapeCity.Win.Input.KeyActions.Action2})
        Me.txtRiekiTokiMishobunRiekiName.Size = New System.Drawing.Size(334, 24)
        Me.txtRiekiTokiMishobunRiekiName.TabIndex = 2
        Me.txtRiekiTokiMishobunRiekiName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtTitle
        '
        Me.txtTitle.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTitle.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTitle.Location = New System.Drawing.Point(272, 6)
        Me.txtTitle.MaxLength = 22
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.ReadOnly = True
        Me.txtTitle.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Action1, GrapeCity.Win.Input.KeyActions.Action2})
        Me.txtTitle.Size = New System.Drawing.Size(184, 24)
        Me.txtTitle.TabIndex = 1
        Me.txtTitle.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'uclTitle
        '
        Me.uclTitle.Location = New System.Drawing.Point(164, 6)
        Me.uclTitle.Name = "uclTitle"
        Me.uclTitle.Size = New System.Drawing.Size(104, 24)
        Me.uclTitle.TabIndex = 0
        Me.uclTitle.TabStop = False
        Me.uclTitle.Text = "タイトル"
        '
        'line1
        '
        Me.line1.LineType = Framework.UI.JalnorexLine.LineTypes.All
        Me.line1.LineWidth = 2
        Me.line1.Location = New System.Drawing.Point(22, 35)
        Me.line1.Name = "line1"
        Me.line1.Size = New System.Drawing.Size(656, 646)
        Me.line1.TabIndex = 133
        Me.line1.TabStop = False
        '
        'frmZaiKsRiekikinShobun
        '
        Me.Controls.Add(Me.pnlHyoshi)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmZaiKsRiekikinShobun"
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.pnlHyoshi, 0)
        Me.pnlHyoshi.ResumeLayout(False)
        CType(Me.txtRiekiTokiMishobunRiekiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiYakuinShoyoKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiSonotaNiniTsumitateKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTaishokuKyufuKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiHaitoJunbiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiAsshukuKanjoKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiBettoTsumitateKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiKaikaeShisanKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiKoteiShisanKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTokuShokyakuKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiKaigaiToshiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiNiniTsumitateKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiSonotaNiniTsumitateName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiBettoTsumitateName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTaishokuKyufuName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiHaitoJunbiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiAsshukuKanjoName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiKaikaeShisanName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiKoteiShisanName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTokuShokyakuName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiKaigaiToshiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiNiniTsumitateName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiYakuinShoyoName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiRiekiJunbiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiRiekiJunbiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiBettoTsumitateTorikuzushiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTaishokuKyufuTorikuzushiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiHaitoJunbiTorikuzushiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiAsshukuKanjoTorikuzushiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiKaikaeShisanTorikuzushiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiKoteiShisanTorikuzushiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTokuShokyakuTorikuzushiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiBettoTsumitateTorikuzushiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTaishokuKyufuTorikuzushiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiHaitoJunbiTorikuzushiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiAsshukuKanjoTorikuzushiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiKaikaeShisanTorikuzushiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiKoteiShisanTorikuzushiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTokuShokyakuTorikuzushiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiKaigaiToshiTorikuzushiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiKaigaiToshiTorikuzushiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiShobunKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTotalKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiNiniTsumitateTorikuzushiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTotalName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiNiniTsumitateTorikuzushiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiJikiKurikoshiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiJikiKurikoshiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiBunshoNaiyo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTokiMishobunRiekiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTitle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
