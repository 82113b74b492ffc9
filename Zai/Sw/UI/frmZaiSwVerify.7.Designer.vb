Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.UI

Partial Class frmZaiSwVerify

    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiSwVerify))
        Dim Appearance132 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtPreKariSeikyuKbn
        '
        Me.txtPreKariSeikyuKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtPreKariSeikyuKbn.Size = New System.Drawing.Size(40, 23)
        Me.txtPreKariSeikyuKbn.TabIndex = 0
        Me.txtPreKariSeikyuKbn.TabStop = False
        Me.txtPreKariSeikyuKbn.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtPreKariSeikyuKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        '
        'txtPreKashiInputKbn
        '
        Me.txtPreKashiInputKbn.BackColor = System.Drawing.Color.Lavender
        Me.txtPreKashiInputKbn.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOfText, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtPreKashiInputKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPreKashiInputKbn.Location = New System.Drawing.Point(351, 94)
        Me.txtPreKashiInputKbn.Name = "txtPreKashiInputKbn"
        Me.txtPreKashiInputKbn.ReadOnly = True
        Me.txtPreKashiInputKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtPreKashiInputKbn.Size = New System.Drawing.Size(40, 23)
        Me.txtPreKashiInputKbn.TabIndex = 0
        Me.txtPreKashiInputKbn.TabStop = False
        Me.txtPreKashiInputKbn.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtPreKashiInputKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        '
        'txtPreKashiSeikyuKbn
        '
        Me.txtPreKashiSeikyuKbn.BackColor = System.Drawing.Color.Lavender
        Me.txtPreKashiSeikyuKbn.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOfText, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtPreKashiSeikyuKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPreKashiSeikyuKbn.Location = New System.Drawing.Point(484, 94)
        Me.txtPreKashiSeikyuKbn.Name = "txtPreKashiSeikyuKbn"
        Me.txtPreKashiSeikyuKbn.ReadOnly = True
        Me.txtPreKashiSeikyuKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtPreKashiSeikyuKbn.Size = New System.Drawing.Size(40, 23)
        Me.txtPreKashiSeikyuKbn.TabIndex = 0
        Me.txtPreKashiSeikyuKbn.TabStop = False
        Me.txtPreKashiSeikyuKbn.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtPreKashiSeikyuKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        '
        'txtPreKashiZeiritsuKbn
        '
        Me.txtPreKashiZeiritsuKbn.BackColor = System.Drawing.Color.Lavender
        Me.txtPreKashiZeiritsuKbn.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOfText, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtPreKashiZeiritsuKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPreKashiZeiritsuKbn.Location = New System.Drawing.Point(390, 94)
        Me.txtPreKashiZeiritsuKbn.Name = "txtPreKashiZeiritsuKbn"
        Me.txtPreKashiZeiritsuKbn.ReadOnly = True
        Me.txtPreKashiZeiritsuKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtPreKashiZeiritsuKbn.Size = New System.Drawing.Size(56, 23)
        Me.txtPreKashiZeiritsuKbn.TabIndex = 0
        Me.txtPreKashiZeiritsuKbn.TabStop = False
        Me.txtPreKashiZeiritsuKbn.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtPreKashiZeiritsuKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        '
        'txtPreTekiyo
        '
        Me.txtPreTekiyo.BackColor = System.Drawing.Color.Lavender
        Me.txtPreTekiyo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOfText, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtPreTekiyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPreTekiyo.Location = New System.Drawing.Point(658, 50)
        Me.txtPreTekiyo.Multiline = True
        Me.txtPreTekiyo.Name = "txtPreTekiyo"
        Me.txtPreTekiyo.ReadOnly = True
        Me.txtPreTekiyo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtPreTekiyo.Size = New System.Drawing.Size(292, 45)
        Me.txtPreTekiyo.TabIndex = 0
        Me.txtPreTekiyo.TabStop = False
        Me.txtPreTekiyo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        '
        'uclPreKariHojoCode
        '
        Me.uclPreKariHojoCode.BackColor = System.Drawing.Color.Lavender
        Me.uclPreKariHojoCode.GuideData = Nothing
        Me.uclPreKariHojoCode.IsDrawGuideFlg = False
        Me.uclPreKariHojoCode.KamokuNaibuID = 0
        Me.uclPreKariHojoCode.Location = New System.Drawing.Point(101, 72)
        Me.uclPreKariHojoCode.Modified = False
        Me.uclPreKariHojoCode.Name = "uclPreKariHojoCode"
        Me.uclPreKariHojoCode.ReadOnly = True
        Me.uclPreKariHojoCode.Size = New System.Drawing.Size(40, 23)
        Me.uclPreKariHojoCode.TabIndex = 98
        Me.uclPreKariHojoCode.TabStop = False
        '
        'uclPreKariBumonCode
        '
        Me.uclPreKariBumonCode.BackColor = System.Drawing.Color.Lavender
        Me.uclPreKariBumonCode.BumonLevel = 0
        Me.uclPreKariBumonCode.GuideData = Nothing
        Me.uclPreKariBumonCode.IsDrawGuideFlg = False
        Me.uclPreKariBumonCode.IsHasseiBumon = False
        Me.uclPreKariBumonCode.IsKyotsuhiBumon = False
        Me.uclPreKariBumonCode.IsNinniShukeisaki = False
        Me.uclPreKariBumonCode.Location = New System.Drawing.Point(101, 94)
        Me.uclPreKariBumonCode.Modified = False
        Me.uclPreKariBumonCode.Name = "uclPreKariBumonCode"
        Me.uclPreKariBumonCode.ReadOnly = True
        Me.uclPreKariBumonCode.Size = New System.Drawing.Size(40, 23)
        Me.uclPreKariBumonCode.TabIndex = 98
        Me.uclPreKariBumonCode.TabStop = False
        Me.uclPreKariBumonCode.UseValid = False
        '
        'uclPreKashiBumonCode
        '
        Me.uclPreKashiBumonCode.BackColor = System.Drawing.Color.Lavender
        Me.uclPreKashiBumonCode.BumonLevel = 0
        Me.uclPreKashiBumonCode.GuideData = Nothing
        Me.uclPreKashiBumonCode.IsDrawGuideFlg = False
        Me.uclPreKashiBumonCode.IsHasseiBumon = False
        Me.uclPreKashiBumonCode.IsKyotsuhiBumon = False
        Me.uclPreKashiBumonCode.IsNinniShukeisaki = False
        Me.uclPreKashiBumonCode.Location = New System.Drawing.Point(312, 94)
        Me.uclPreKashiBumonCode.Modified = False
        Me.uclPreKashiBumonCode.Name = "uclPreKashiBumonCode"
        Me.uclPreKashiBumonCode.ReadOnly = True
        Me.uclPreKashiBumonCode.Size = New System.Drawing.Size(40, 23)
        Me.uclPreKashiBumonCode.TabIndex = 99
        Me.uclPreKashiBumonCode.TabStop = False
        Me.uclPreKashiBumonCode.UseValid = False
        '
        'txtPreKariKazeiKbn
        '
        Me.txtPreKariKazeiKbn.BackColor = System.Drawing.Color.Lavender
        Me.txtPreKariKazeiKbn.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtPreKariKazeiKbn.GuideData = Nothing
        Me.txtPreKariKazeiKbn.GuideType = "0"
        Me.txtPreKariKazeiKbn.IsDrawGuideFlg = False
        Me.txtPreKariKazeiKbn.KazeiType = "0"
        Me.txtPreKariKazeiKbn.Location = New System.Drawing.Point(234, 94)
        Me.txtPreKariKazeiKbn.Modified = False
        Me.txtPreKariKazeiKbn.Name = "txtPreKariKazeiKbn"
        Me.txtPreKariKazeiKbn.ReadOnly = True
        Me.txtPreKariKazeiKbn.Size = New System.Drawing.Size(40, 23)
        Me.txtPreKariKazeiKbn.TabIndex = 78
        Me.txtPreKariKazeiKbn.TabStop = False
        Me.txtPreKariKazeiKbn.Value = Nothing
        '
        'txtPreKashiKazeiKbn
        '
        Me.txtPreKashiKazeiKbn.BackColor = System.Drawing.Color.Lavender
        Me.txtPreKashiKazeiKbn.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtPreKashiKazeiKbn.GuideData = Nothing
        Me.txtPreKashiKazeiKbn.GuideType = "0"
        Me.txtPreKashiKazeiKbn.IsDrawGuideFlg = False
        Me.txtPreKashiKazeiKbn.KazeiType = "0"
        Me.txtPreKashiKazeiKbn.Location = New System.Drawing.Point(445, 94)
        Me.txtPreKashiKazeiKbn.Modified = False
        Me.txtPreKashiKazeiKbn.Name = "txtPreKashiKazeiKbn"
        Me.txtPreKashiKazeiKbn.ReadOnly = True
        Me.txtPreKashiKazeiKbn.Size = New System.Drawing.Size(40, 23)
        Me.txtPreKashiKazeiKbn.TabIndex = 99
        Me.txtPreKashiKazeiKbn.TabStop = False
        Me.txtPreKashiKazeiKbn.Value = Nothing
        '
        'txtPreShohizeigaku
        '
        Me.txtPreShohizeigaku.BackColor = System.Drawing.Color.Lavender
        Me.txtPreShohizeigaku.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPreShohizeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtPreShohizeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.AllText
        Me.txtPreShohizeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###", "", "", "-", "", "", "")
        Me.txtPreShohizeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOfText, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtPreShohizeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPreShohizeigaku.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,###", "", "", "-", "", "0", "")
        Me.txtPreShohizeigaku.IsValueFreeze = True
        Me.txtPreShohizeigaku.Location = New System.Drawing.Point(545, 94)
        Me.txtPreShohizeigaku.MaxValue = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.txtPreShohizeigaku.MinValue = New Decimal(New Integer() {1410065407, 2, 0, -2147483648})
        Me.txtPreShohizeigaku.Name = "txtPreShohizeigaku"
        Me.txtPreShohizeigaku.ReadOnly = True
        Me.txtPreShohizeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtPreShohizeigaku.Size = New System.Drawing.Size(114, 23)
        Me.txtPreShohizeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightOfText, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtPreShohizeigaku.TabIndex = 103
        Me.txtPreShohizeigaku.TabStop = False
        Me.txtPreShohizeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtPreShohizeigaku.Value = Nothing
        '
        'txtPreShohizeiKbn
        '
        Me.txtPreShohizeiKbn.BackColor = System.Drawing.Color.Lavender
        Me.txtPreShohizeiKbn.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightOfText, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtPreShohizeiKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPreShohizeiKbn.Location = New System.Drawing.Point(523, 94)
        Me.txtPreShohizeiKbn.Name = "txtPreShohizeiKbn"
        Me.txtPreShohizeiKbn.ReadOnly = True
        Me.txtPreShohizeiKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtPreShohizeiKbn.Size = New System.Drawing.Size(22, 23)
        Me.txtPreShohizeiKbn.TabIndex = 102
        Me.txtPreShohizeiKbn.TabStop = False
        Me.txtPreShohizeiKbn.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtPreShohizeiKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        '
        'uclShoriSettei
        '
        Me.uclShoriSettei.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.uclShoriSettei.Location = New System.Drawing.Point(880, 40)
        Me.uclShoriSettei.Name = "uclShoriSettei"
        Me.uclShoriSettei.Size = New System.Drawing.Size(128, 24)
        Me.uclShoriSettei.TabIndex = 77
        Me.uclShoriSettei.TabStop = False
        '
        'epdShohizeigaku
        '
        Me.epdShohizeigaku.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.epdShohizeigaku.ContainerControl = Me
        Me.epdShohizeigaku.Icon = CType(resources.GetObject("epdShohizeigaku.Icon"), System.Drawing.Icon)
        '
        'guiTokureiGuide
        '
        Me.guiTokureiGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.guiTokureiGuide.GuideFormType = Nothing
        Me.guiTokureiGuide.GuidePosition = Jalnorex.Ixvorio.Framework.UI.JalnorexGuide2.GuidePos.None
        Me.guiTokureiGuide.GuidePositionID = Nothing
        Me.guiTokureiGuide.GuideSize = New System.Drawing.Size(304, 400)
        Me.guiTokureiGuide.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiTokureiGuide.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiTokureiGuide.UserContext = Nothing
        '
        'epdPreShohizeigaku
        '
        Me.epdPreShohizeigaku.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.epdPreShohizeigaku.ContainerControl = Me
        Me.epdPreShohizeigaku.Icon = CType(resources.GetObject("epdPreShohizeigaku.Icon"), System.Drawing.Icon)
        '
        'lblAddMode
        '
        Appearance132.ForeColor = System.Drawing.Color.Red
        Appearance132.TextVAlignAsString = "Middle"
        Me.lblAddMode.Appearance = Appearance132
        Me.lblAddMode.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAddMode.Location = New System.Drawing.Point(133, 368)
        Me.lblAddMode.Name = "lblAddMode"
        Me.lblAddMode.Size = New System.Drawing.Size(109, 20)
        Me.lblAddMode.TabIndex = 78
        Me.lblAddMode.Text = "＜追加モード＞"
        Me.lblAddMode.Visible = False
        '
        'frmZaiSwVerify
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.lblAddMode)
        Me.Controls.Add(Me.pnlInputArea)
        Me.Controls.Add(Me.gpbVerifySettei)
        Me.Controls.Add(Me.uclVerifyTsuki)
        Me.Controls.Add(Me.lblVerifyTsukiShitei)
        Me.Controls.Add(Me.lblKiKbnRight)
        Me.Controls.Add(Me.lblKiKbnLeft)
        Me.Controls.Add(Me.pnlKiKbn)
        Me.Controls.Add(Me.lblTsukiBun)
        Me.Controls.Add(Me.pnlTsukijiKbn)
        Me.Controls.Add(Me.lblTsukijiKbnRight)
        Me.Controls.Add(Me.lblTsukijiKbnLeft)
        Me.Controls.Add(Me.lblDenpyo)
        Me.Controls.Add(Me.lblDenpyoMaisu)
        Me.Controls.Add(Me.lblMai)
        Me.Controls.Add(Me.lblPreDenpyo)
        Me.Controls.Add(Me.lblInputArea)
        Me.Controls.Add(Me.pnlPreDenpyo)
        Me.Controls.Add(Me.uclShoriSettei)
        Me.Name = "frmZaiSwVerify"
        Me.Text = "仕訳伝票ベリファイ"
        Me.UseExclusion = True
        Me.Controls.SetChildIndex(Me.uclShoriSettei, 0)
        Me.Controls.SetChildIndex(Me.pnlPreDenpyo, 0)
        Me.Controls.SetChildIndex(Me.lblInputArea, 0)
        Me.Controls.SetChildIndex(Me.lblPreDenpyo, 0)
        Me.Controls.SetChildIndex(Me.lblMai, 0)
        Me.Controls.SetChildIndex(Me.lblDenpyoMaisu, 0)
        Me.Controls.SetChildIndex(Me.lblDenpyo, 0)
        Me.Controls.SetChildIndex(Me.lblTsukijiKbnLeft, 0)
        Me.Controls.SetChildIndex(Me.lblTsukijiKbnRight, 0)
        Me.Controls.SetChildIndex(Me.pnlTsukijiKbn, 0)
        Me.Controls.SetChildIndex(Me.lblTsukiBun, 0)
        Me.Controls.SetChildIndex(Me.pnlKiKbn, 0)
        Me.Controls.SetChildIndex(Me.lblKiKbnLeft, 0)
        Me.Controls.SetChildIndex(Me.lblKiKbnRight, 0)
        Me.Controls.SetChildIndex(Me.lblVerifyTsukiShitei, 0)
        Me.Controls.SetChildIndex(Me.uclVerifyTsuki, 0)
        Me.Controls.SetChildIndex(Me.gpbVerifySettei, 0)
        Me.Controls.SetChildIndex(Me.pnlInputArea, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.Controls.SetChildIndex(Me.lblAddMode, 0)
        Me.pnlKiKbn.ResumeLayout(False)
        Me.pnlTsukijiKbn.ResumeLayout(False)
        CType(Me.gpbVerifySettei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbVerifySettei.ResumeLayout(False)
        Me.dgdVerifySettei.ResumeLayout(False)
        CType(Me.shtVerifySettei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDenpyoNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDenpyoDateMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDenpyoDateDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKariKamokuHyojiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKariHojoHyojiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKariInputKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKashiInputKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKashiHojoHyojiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKariSeikyuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKariZeiritsuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKashiKamokuHyojiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlInputArea.ResumeLayout(False)
        CType(Me.txtKakuchoTekiyo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeinukiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTekiyo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKashiSeikyuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKashiZeiritsuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShohizeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShohizeiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlPreDenpyo.ResumeLayout(False)
        CType(Me.txtPreKakuchoTekiyo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPreZeinukiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPreKariHojoHyojiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPreKariKamokuHyojiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPreKashiHojoHyojiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPreKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPreDenpyoDateDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPreDenpyoNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPreDenpyoDateMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPreKashiKamokuHyojiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPreKariInputKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPreKariZeiritsuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPreKariSeikyuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPreKashiInputKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPreKashiSeikyuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPreKashiZeiritsuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPreTekiyo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPreShohizeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPreShohizeiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.epdShohizeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.epdPreShohizeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
