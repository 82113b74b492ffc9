Imports Jalnorex.Ixvorio.Framework.UI

Partial Class frmZaiSwVerify
    Inherits Zai.Fw.UI.frmZaiFwFormBase

#Region " Windows フォーム デザイナーで生成されたコード "
    'メモ: 以下の PART3 からコードのセクションは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.linKashiShohizei1.TabIndex = 95
        Me.linKashiShohizei1.TabStop = False
        Me.linKariShohizei3.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.linKariShohizei3.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical_Line
        Me.linKariShohizei3.Location = New System.Drawing.Point(273, 94)
        Me.linKariShohizei3.Name = "linKariShohizei3"
        Me.linKariShohizei3.Size = New System.Drawing.Size(1, 22)
        Me.linKariShohizei3.TabIndex = 94
        Me.linKariShohizei3.TabStop = False
        Me.linKariShohizei2.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.linKariShohizei2.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical_Line
        Me.linKariShohizei2.Location = New System.Drawing.Point(234, 94)
        Me.linKariShohizei2.Name = "linKariShohizei2"
        Me.linKariShohizei2.Size = New System.Drawing.Size(1, 22)
        Me.linKariShohizei2.TabIndex = 93
        Me.linKariShohizei2.TabStop = False
        Me.linKariShohizei1.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.linKariShohizei1.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical_Line
        Me.linKariShohizei1.Location = New System.Drawing.Point(179, 94)
        Me.linKariShohizei1.Name = "linKariShohizei1"
        Me.linKariShohizei1.Size = New System.Drawing.Size(1, 22)
        Me.linKariShohizei1.TabIndex = 92
        Me.linKariShohizei1.TabStop = False
        Me.linKashiKamokuHojo.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.linKashiKamokuHojo.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal_Line
        Me.linKashiKamokuHojo.Location = New System.Drawing.Point(313, 72)
        Me.linKashiKamokuHojo.Name = "linKashiKamokuHojo"
        Me.linKashiKamokuHojo.Size = New System.Drawing.Size(212, 1)
        Me.linKashiKamokuHojo.TabIndex = 91
        Me.linKashiKamokuHojo.TabStop = False
        Me.linKashiCodeName.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.linKashiCodeName.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical_Line
        Me.linKashiCodeName.Location = New System.Drawing.Point(351, 51)
        Me.linKashiCodeName.Name = "linKashiCodeName"
        Me.linKashiCodeName.Size = New System.Drawing.Size(1, 42)
        Me.linKashiCodeName.TabIndex = 90
        Me.linKashiCodeName.TabStop = False
        Me.linKariKamokuHojo.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.linKariKamokuHojo.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal_Line
        Me.linKariKamokuHojo.Location = New System.Drawing.Point(101, 72)
        Me.linKariKamokuHojo.Name = "linKariKamokuHojo"
        Me.linKariKamokuHojo.Size = New System.Drawing.Size(212, 1)
        Me.linKariKamokuHojo.TabIndex = 89
        Me.linKariKamokuHojo.TabStop = False
        Me.linKariCodeName.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.linKariCodeName.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical_Line
        Me.linKariCodeName.Location = New System.Drawing.Point(140, 51)
        Me.linKariCodeName.Name = "linKariCodeName"
        Me.linKariCodeName.Size = New System.Drawing.Size(1, 42)
        Me.linKariCodeName.TabIndex = 88
        Me.linKariCodeName.TabStop = False
        Me.linDenpyoDate.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.linDenpyoDate.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical_Line
        Me.linDenpyoDate.Location = New System.Drawing.Point(78, 50)
        Me.linDenpyoDate.Name = "linDenpyoDate"
        Me.linDenpyoDate.Size = New System.Drawing.Size(1, 66)
        Me.linDenpyoDate.TabIndex = 79
        Me.linDenpyoDate.TabStop = False
        Me.txtTekiyo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightUp, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTekiyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTekiyo.HighlightText = True
        Me.txtTekiyo.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTekiyo.Location = New System.Drawing.Point(658, 50)
        Me.txtTekiyo.MaxLength = 74
        Me.txtTekiyo.Multiline = True
        Me.txtTekiyo.Name = "txtTekiyo"
        Me.txtTekiyo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTekiyo.Size = New System.Drawing.Size(292, 45)
        Me.txtTekiyo.TabIndex = 25
        Me.txtTekiyo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKashiSeikyuKbn.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightUp, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKashiSeikyuKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKashiSeikyuKbn.Format = "9"
        Me.txtKashiSeikyuKbn.HighlightText = True
        Me.txtKashiSeikyuKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKashiSeikyuKbn.Location = New System.Drawing.Point(484, 94)
        Me.txtKashiSeikyuKbn.MaxLength = 2
        Me.txtKashiSeikyuKbn.Name = "txtKashiSeikyuKbn"
        Me.txtKashiSeikyuKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKashiSeikyuKbn.Size = New System.Drawing.Size(40, 23)
        Me.txtKashiSeikyuKbn.TabIndex = 20
        Me.txtKashiSeikyuKbn.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtKashiSeikyuKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKashiZeiritsuKbn.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightUp, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKashiZeiritsuKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKashiZeiritsuKbn.Format = "9"
        Me.txtKashiZeiritsuKbn.HighlightText = True
        Me.txtKashiZeiritsuKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKashiZeiritsuKbn.Location = New System.Drawing.Point(390, 94)
        Me.txtKashiZeiritsuKbn.MaxLength = 1
        Me.txtKashiZeiritsuKbn.Name = "txtKashiZeiritsuKbn"
        Me.txtKashiZeiritsuKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKashiZeiritsuKbn.Size = New System.Drawing.Size(56, 23)
        Me.txtKashiZeiritsuKbn.TabIndex = 18
        Me.txtKashiZeiritsuKbn.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtKashiZeiritsuKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKariKamokuCode.GuideData = Nothing
        Me.txtKariKamokuCode.IsDrawGuideFlg = False
        Me.txtKariKamokuCode.Location = New System.Drawing.Point(101, 50)
        Me.txtKariKamokuCode.Modified = False
        Me.txtKariKamokuCode.Name = "txtKariKamokuCode"
        Me.txtKariKamokuCode.Size = New System.Drawing.Size(40, 23)
        Me.txtKariKamokuCode.TabIndex = 7
        Me.txtKashiKamokuCode.GuideData = Nothing
        Me.txtKashiKamokuCode.IsDrawGuideFlg = False
        Me.txtKashiKamokuCode.Location = New System.Drawing.Point(312, 50)
        Me.txtKashiKamokuCode.Modified = False
        Me.txtKashiKamokuCode.Name = "txtKashiKamokuCode"
        Me.txtKashiKamokuCode.Size = New System.Drawing.Size(40, 23)
        Me.txtKashiKamokuCode.TabIndex = 14
        Me.txtKariHojoCode.GuideData = Nothing
        Me.txtKariHojoCode.IsDrawGuideFlg = False
        Me.txtKariHojoCode.KamokuNaibuID = 0
        Me.txtKariHojoCode.Location = New System.Drawing.Point(101, 72)
        Me.txtKariHojoCode.Modified = False
        Me.txtKariHojoCode.Name = "txtKariHojoCode"
        Me.txtKariHojoCode.Size = New System.Drawing.Size(40, 23)
        Me.txtKariHojoCode.TabIndex = 8
        Me.txtKashiHojoCode.GuideData = Nothing
        Me.txtKashiHojoCode.IsDrawGuideFlg = False
        Me.txtKashiHojoCode.KamokuNaibuID = 0
        Me.txtKashiHojoCode.Location = New System.Drawing.Point(312, 72)
        Me.txtKashiHojoCode.Modified = False
        Me.txtKashiHojoCode.Name = "txtKashiHojoCode"
        Me.txtKashiHojoCode.Size = New System.Drawing.Size(40, 23)
        Me.txtKashiHojoCode.TabIndex = 15
        Me.txtKariBumonCode.BumonLevel = 0
        Me.txtKariBumonCode.GuideData = Nothing
        Me.txtKariBumonCode.IsDrawGuideFlg = False
        Me.txtKariBumonCode.IsHasseiBumon = False
        Me.txtKariBumonCode.IsKyotsuhiBumon = False
        Me.txtKariBumonCode.IsNinniShukeisaki = False
        Me.txtKariBumonCode.Location = New System.Drawing.Point(101, 94)
        Me.txtKariBumonCode.MessageID = "Zai_Err_BumonProjectCode"
        Me.txtKariBumonCode.Modified = False
        Me.txtKariBumonCode.Name = "txtKariBumonCode"
        Me.txtKariBumonCode.Size = New System.Drawing.Size(40, 23)
        Me.txtKariBumonCode.TabIndex = 9
        Me.txtKashiBumonCode.BumonLevel = 0
        Me.txtKashiBumonCode.GuideData = Nothing
        Me.txtKashiBumonCode.IsDrawGuideFlg = False
        Me.txtKashiBumonCode.IsHasseiBumon = False
        Me.txtKashiBumonCode.IsKyotsuhiBumon = False
        Me.txtKashiBumonCode.IsNinniShukeisaki = False
        Me.txtKashiBumonCode.Location = New System.Drawing.Point(312, 94)
        Me.txtKashiBumonCode.MessageID = "Zai_Err_BumonProjectCode"
        Me.txtKashiBumonCode.Modified = False
        Me.txtKashiBumonCode.Name = "txtKashiBumonCode"
        Me.txtKashiBumonCode.Size = New System.Drawing.Size(40, 23)
        Me.txtKashiBumonCode.TabIndex = 16
        Me.txtKariKazeiKbn.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKariKazeiKbn.GuideData = Nothing
        Me.txtKariKazeiKbn.GuideType = "0"
        Me.txtKariKazeiKbn.IsDrawGuideFlg = False
        Me.txtKariKazeiKbn.KazeiType = "0"
        Me.txtKariKazeiKbn.Location = New System.Drawing.Point(234, 94)
        Me.txtKariKazeiKbn.Modified = False
        Me.txtKariKazeiKbn.Name = "txtKariKazeiKbn"
        Me.txtKariKazeiKbn.Size = New System.Drawing.Size(40, 23)
        Me.txtKariKazeiKbn.TabIndex = 12
        Me.txtKariKazeiKbn.Value = Nothing
        Me.txtKashiKazeiKbn.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKashiKazeiKbn.GuideData = Nothing
        Me.txtKashiKazeiKbn.GuideType = "0"
        Me.txtKashiKazeiKbn.IsDrawGuideFlg = False
        Me.txtKashiKazeiKbn.KazeiType = "0"
        Me.txtKashiKazeiKbn.Location = New System.Drawing.Point(445, 94)
        Me.txtKashiKazeiKbn.Modified = False
        Me.txtKashiKazeiKbn.Name = "txtKashiKazeiKbn"
        Me.txtKashiKazeiKbn.Size = New System.Drawing.Size(40, 23)
        Me.txtKashiKazeiKbn.TabIndex = 19
        Me.txtKashiKazeiKbn.Value = Nothing
        Me.txtShohizeigaku.BackColor = System.Drawing.Color.Lavender
        Me.txtShohizeigaku.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtShohizeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShohizeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtShohizeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###", "", "", "-", "", "", "")
        Me.txtShohizeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightUp, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShohizeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShohizeigaku.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,###", "", "", "-", "", "0", "")
        Me.txtShohizeigaku.Location = New System.Drawing.Point(545, 94)
        Me.txtShohizeigaku.MaxValue = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.txtShohizeigaku.MinValue = New Decimal(New Integer() {1410065407, 2, 0, -2147483648})
        Me.txtShohizeigaku.Name = "txtShohizeigaku"
        Me.txtShohizeigaku.ReadOnly = True
        Me.txtShohizeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShohizeigaku.Size = New System.Drawing.Size(114, 23)
        Me.txtShohizeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightUp, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShohizeigaku.TabIndex = 24
        Me.txtShohizeigaku.TabStop = False
        Me.txtShohizeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShohizeigaku.Value = Nothing
        Me.txtShohizeiKbn.BackColor = System.Drawing.Color.Lavender
        Me.txtShohizeiKbn.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightUp, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShohizeiKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShohizeiKbn.Location = New System.Drawing.Point(523, 94)
        Me.txtShohizeiKbn.Name = "txtShohizeiKbn"
        Me.txtShohizeiKbn.ReadOnly = True
        Me.txtShohizeiKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShohizeiKbn.Size = New System.Drawing.Size(22, 23)
        Me.txtShohizeiKbn.TabIndex = 23
        Me.txtShohizeiKbn.TabStop = False
        Me.txtShohizeiKbn.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtShohizeiKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblInputArea.Appearance = Appearance31
        Me.lblInputArea.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInputArea.Location = New System.Drawing.Point(32, 368)
        Me.lblInputArea.Name = "lblInputArea"
        Me.lblInputArea.Size = New System.Drawing.Size(88, 20)
        Me.lblInputArea.TabIndex = 0
        Me.lblInputArea.Text = "【入力エリア】"
        Me.pnlPreDenpyo.BackColor = System.Drawing.SystemColors.Control
        Me.pnlPreDenpyo.Controls.Add(Me.lblPreShohizeigaku)
        Me.pnlPreDenpyo.Controls.Add(Me.linPreBox1)
        Me.pnlPreDenpyo.Controls.Add(Me.lblPreAdditionalInfo)
        Me.pnlPreDenpyo.Controls.Add(Me.lblPreKakuchoTekiyo)
        Me.pnlPreDenpyo.Controls.Add(Me.lblPreTekiyo)
        Me.pnlPreDenpyo.Controls.Add(Me.txtPreKakuchoTekiyo)
        Me.pnlPreDenpyo.Controls.Add(Me.lblPreKingaku)
        Me.pnlPreDenpyo.Controls.Add(Me.txtPreZeinukiKingaku)
        Me.pnlPreDenpyo.Controls.Add(Me.lblPreKashiSeikyuKbn)
        Me.pnlPreDenpyo.Controls.Add(Me.lblPreKashiKazeiKbn)
        Me.pnlPreDenpyo.Controls.Add(Me.lblPreKashiZeiritsuKbn)
        Me.pnlPreDenpyo.Controls.Add(Me.lblPreKashiInputKbn)
        Me.pnlPreDenpyo.Controls.Add(Me.lblPreKashiBumon)
        Me.pnlPreDenpyo.Controls.Add(Me.lblPreKariSeikyuKbn)
        Me.pnlPreDenpyo.Controls.Add(Me.lblPreKariKazeiKbn)
        Me.pnlPreDenpyo.Controls.Add(Me.lblPreKariZeiritsuKbn)
        Me.pnlPreDenpyo.Controls.Add(Me.lblPreKariInputKbn)
        Me.pnlPreDenpyo.Controls.Add(Me.lblPreKariBumon)
        Me.pnlPreDenpyo.Controls.Add(Me.lblPreDenpyoDateDay)
        Me.pnlPreDenpyo.Controls.Add(Me.lblPreDenpyoDateMonth)
        Me.pnlPreDenpyo.Controls.Add(Me.lblPreDenpyoNumber)
        Me.pnlPreDenpyo.Controls.Add(Me.linKashi)
        Me.pnlPreDenpyo.Controls.Add(Me.linKari)
        Me.pnlPreDenpyo.Controls.Add(Me.linPreKashiKamokuHojo)
        Me.pnlPreDenpyo.Controls.Add(Me.uclPreKashiHojoCode)
        Me.pnlPreDenpyo.Controls.Add(Me.linPreKariKamokuHojo)
        Me.pnlPreDenpyo.Controls.Add(Me.txtPreKariHojoHyojiName)
        Me.pnlPreDenpyo.Controls.Add(Me.uclPreKashiKamokuCode)
        Me.pnlPreDenpyo.Controls.Add(Me.uclPreKariKamokuCode)
        Me.pnlPreDenpyo.Controls.Add(Me.linPreKariShohizei3)
        Me.pnlPreDenpyo.Controls.Add(Me.linPreKariShohizei2)
        Me.pnlPreDenpyo.Controls.Add(Me.linPreKariShohizei1)
        Me.pnlPreDenpyo.Controls.Add(Me.linPreKashiShohizei3)
        Me.pnlPreDenpyo.Controls.Add(Me.linPreKashiShohizei2)
        Me.pnlPreDenpyo.Controls.Add(Me.linPreKashiShohizei1)
        Me.pnlPreDenpyo.Controls.Add(Me.linPreKashiCodeName)
        Me.pnlPreDenpyo.Controls.Add(Me.linPreKariCodeName)
        Me.pnlPreDenpyo.Controls.Add(Me.linPreDenpyoDate)
        Me.pnlPreDenpyo.Controls.Add(Me.linPreBox2)
        Me.pnlPreDenpyo.Controls.Add(Me.lblPreKari)
        Me.pnlPreDenpyo.Controls.Add(Me.txtPreKariKamokuHyojiName)
        Me.pnlPreDenpyo.Controls.Add(Me.txtPreKashiHojoHyojiName)
        Me.pnlPreDenpyo.Controls.Add(Me.txtPreKingaku)
        Me.pnlPreDenpyo.Controls.Add(Me.txtPreDenpyoDateDay)
        Me.pnlPreDenpyo.Controls.Add(Me.txtPreDenpyoNumber)
        Me.pnlPreDenpyo.Controls.Add(Me.txtPreDenpyoDateMonth)
        Me.pnlPreDenpyo.Controls.Add(Me.txtPreKashiKamokuHyojiName)
        Me.pnlPreDenpyo.Controls.Add(Me.lblPreKashi)
        Me.pnlPreDenpyo.Controls.Add(Me.txtPreKariInputKbn)
        Me.pnlPreDenpyo.Controls.Add(Me.txtPreKariZeiritsuKbn)
        Me.pnlPreDenpyo.Controls.Add(Me.txtPreKariSeikyuKbn)
        Me.pnlPreDenpyo.Controls.Add(Me.txtPreKashiInputKbn)
        Me.pnlPreDenpyo.Controls.Add(Me.txtPreKashiSeikyuKbn)
        Me.pnlPreDenpyo.Controls.Add(Me.txtPreKashiZeiritsuKbn)
        Me.pnlPreDenpyo.Controls.Add(Me.txtPreTekiyo)
        Me.pnlPreDenpyo.Controls.Add(Me.uclPreKariHojoCode)
        Me.pnlPreDenpyo.Controls.Add(Me.uclPreKariBumonCode)
        Me.pnlPreDenpyo.Controls.Add(Me.uclPreKashiBumonCode)
        Me.pnlPreDenpyo.Controls.Add(Me.txtPreKariKazeiKbn)
        Me.pnlPreDenpyo.Controls.Add(Me.txtPreKashiKazeiKbn)
        Me.pnlPreDenpyo.Controls.Add(Me.txtPreShohizeigaku)
        Me.pnlPreDenpyo.Controls.Add(Me.txtPreShohizeiKbn)
        Me.pnlPreDenpyo.Location = New System.Drawing.Point(32, 240)
        Me.pnlPreDenpyo.Name = "pnlPreDenpyo"
        Me.pnlPreDenpyo.Size = New System.Drawing.Size(950, 117)
        Me.pnlPreDenpyo.TabIndex = 0
        Appearance1.ForeColor = System.Drawing.Color.White
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblPreShohizeigaku.Appearance = Appearance1
        Me.lblPreShohizeigaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPreShohizeigaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblPreShohizeigaku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPreShohizeigaku.Location = New System.Drawing.Point(523, 28)
        Me.lblPreShohizeigaku.Name = "lblPreShohizeigaku"
        Me.lblPreShohizeigaku.Size = New System.Drawing.Size(136, 23)
        Me.lblPreShohizeigaku.TabIndex = 99
        Me.lblPreShohizeigaku.Text = "消費税額"
        Me.linPreBox1.LineColor = System.Drawing.Color.SteelBlue
        Me.linPreBox1.LineType = Framework.UI.JalnorexLine.LineTypes.Bottom_Line
        Me.linPreBox1.Location = New System.Drawing.Point(523, 116)
        Me.linPreBox1.Name = "linPreBox1"
        Me.linPreBox1.Size = New System.Drawing.Size(136, 1)
        Me.linPreBox1.TabIndex = 0
        Me.linPreBox1.TabStop = False
        Appearance53.ForeColor = System.Drawing.Color.White
        Appearance53.TextHAlignAsString = "Center"
        Appearance53.TextVAlignAsString = "Middle"
        Me.lblPreAdditionalInfo.Appearance = Appearance53
        Me.lblPreAdditionalInfo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPreAdditionalInfo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblPreAdditionalInfo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPreAdditionalInfo.Location = New System.Drawing.Point(778, 28)
        Me.lblPreAdditionalInfo.Name = "lblPreAdditionalInfo"
        Me.lblPreAdditionalInfo.Size = New System.Drawing.Size(172, 23)
        Me.lblPreAdditionalInfo.TabIndex = 104
        Appearance17.ForeColor = System.Drawing.Color.White
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblPreKakuchoTekiyo.Appearance = Appearance17
        Me.lblPreKakuchoTekiyo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPreKakuchoTekiyo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblPreKakuchoTekiyo.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPreKakuchoTekiyo.Location = New System.Drawing.Point(658, 28)
        Me.lblPreKakuchoTekiyo.Name = "lblPreKakuchoTekiyo"
        Me.lblPreKakuchoTekiyo.Size = New System.Drawing.Size(121, 23)
        Me.lblPreKakuchoTekiyo.TabIndex = 99
        Me.lblPreKakuchoTekiyo.Text = "帳簿のみ保存の特例"
        Appearance23.ForeColor = System.Drawing.Color.White
        Appearance23.TextHAlignAsString = "Center"
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblPreTekiyo.Appearance = Appearance23
        Me.lblPreTekiyo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPreTekiyo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblPreTekiyo.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPreTekiyo.Location = New System.Drawing.Point(658, 0)
        Me.lblPreTekiyo.Name = "lblPreTekiyo"
        Me.lblPreTekiyo.Size = New System.Drawing.Size(292, 29)
        Me.lblPreTekiyo.TabIndex = 16
        Me.lblPreTekiyo.Text = "摘要"
        Me.txtPreKakuchoTekiyo.BackColor = System.Drawing.Color.Lavender
        Me.txtPreKakuchoTekiyo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightUp, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtPreKakuchoTekiyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPreKakuchoTekiyo.Location = New System.Drawing.Point(658, 94)
        Me.txtPreKakuchoTekiyo.Name = "txtPreKakuchoTekiyo"
        Me.txtPreKakuchoTekiyo.ReadOnly = True
        Me.txtPreKakuchoTekiyo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtPreKakuchoTekiyo.Size = New System.Drawing.Size(121, 23)
        Me.txtPreKakuchoTekiyo.TabIndex = 101
        Me.txtPreKakuchoTekiyo.TabStop = False
        Me.txtPreKakuchoTekiyo.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtPreKakuchoTekiyo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Appearance2.ForeColor = System.Drawing.Color.White
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblPreKingaku.Appearance = Appearance2
        Me.lblPreKingaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPreKingaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblPreKingaku.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPreKingaku.Location = New System.Drawing.Point(523, 0)
        Me.lblPreKingaku.Name = "lblPreKingaku"
        Me.lblPreKingaku.Size = New System.Drawing.Size(136, 29)
        Me.lblPreKingaku.TabIndex = 15
        Me.lblPreKingaku.Text = "金   額"
        Me.txtPreZeinukiKingaku.BackColor = System.Drawing.Color.Lavender
        Me.txtPreZeinukiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtPreZeinukiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtPreZeinukiKingaku.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtPreZeinukiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtPreZeinukiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightUp, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtPreZeinukiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPreZeinukiKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtPreZeinukiKingaku.IsUseTenKeyDecimalReplace = True
        Me.txtPreZeinukiKingaku.Location = New System.Drawing.Point(523, 77)
        Me.txtPreZeinukiKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtPreZeinukiKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtPreZeinukiKingaku.Name = "txtPreZeinukiKingaku"
        Me.txtPreZeinukiKingaku.ReadOnly = True
        Me.txtPreZeinukiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtPreZeinukiKingaku.Size = New System.Drawing.Size(136, 18)
        Me.txtPreZeinukiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightUp, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtPreZeinukiKingaku.TabIndex = 100
        Me.txtPreZeinukiKingaku.TabStop = False
        Me.txtPreZeinukiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtPreZeinukiKingaku.Value = Nothing
        Me.txtPreZeinukiKingaku.Visible = False
        Appearance3.ForeColor = System.Drawing.Color.White
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblPreKashiSeikyuKbn.Appearance = Appearance3
        Me.lblPreKashiSeikyuKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPreKashiSeikyuKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblPreKashiSeikyuKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPreKashiSeikyuKbn.Location = New System.Drawing.Point(484, 28)
        Me.lblPreKashiSeikyuKbn.Name = "lblPreKashiSeikyuKbn"
        Me.lblPreKashiSeikyuKbn.Size = New System.Drawing.Size(40, 23)
        Me.lblPreKashiSeikyuKbn.TabIndex = 14
        Me.lblPreKashiSeikyuKbn.Text = "請求"
        Appearance4.ForeColor = System.Drawing.Color.White
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblPreKashiKazeiKbn.Appearance = Appearance4
        Me.lblPreKashiKazeiKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPreKashiKazeiKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblPreKashiKazeiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPreKashiKazeiKbn.Location = New System.Drawing.Point(445, 28)
        Me.lblPreKashiKazeiKbn.Name = "lblPreKashiKazeiKbn"
        Me.lblPreKashiKazeiKbn.Size = New System.Drawing.Size(40, 23)
        Me.lblPreKashiKazeiKbn.TabIndex = 13
        Me.lblPreKashiKazeiKbn.Text = "課区"
        Appearance5.ForeColor = System.Drawing.Color.White
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblPreKashiZeiritsuKbn.Appearance = Appearance5
        Me.lblPreKashiZeiritsuKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPreKashiZeiritsuKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblPreKashiZeiritsuKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPreKashiZeiritsuKbn.Location = New System.Drawing.Point(390, 28)
        Me.lblPreKashiZeiritsuKbn.Name = "lblPreKashiZeiritsuKbn"
        Me.lblPreKashiZeiritsuKbn.Size = New System.Drawing.Size(56, 23)
        Me.lblPreKashiZeiritsuKbn.TabIndex = 12
        Me.lblPreKashiZeiritsuKbn.Text = "税率"
        Appearance6.ForeColor = System.Drawing.Color.White
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblPreKashiInputKbn.Appearance = Appearance6
        Me.lblPreKashiInputKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPreKashiInputKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblPreKashiInputKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPreKashiInputKbn.Location = New System.Drawing.Point(351, 28)
        Me.lblPreKashiInputKbn.Name = "lblPreKashiInputKbn"
        Me.lblPreKashiInputKbn.Size = New System.Drawing.Size(40, 23)
        Me.lblPreKashiInputKbn.TabIndex = 11
        Me.lblPreKashiInputKbn.Text = "入力"
        Appearance7.ForeColor = System.Drawing.Color.White
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblPreKashiBumon.Appearance = Appearance7
        Me.lblPreKashiBumon.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPreKashiBumon.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblPreKashiBumon.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPreKashiBumon.Location = New System.Drawing.Point(312, 28)
        Me.lblPreKashiBumon.Name = "lblPreKashiBumon"
        Me.lblPreKashiBumon.Size = New System.Drawing.Size(40, 23)
        Me.lblPreKashiBumon.TabIndex = 10
        Me.lblPreKashiBumon.Text = "ｺｰﾄﾞ"
    End Sub
#End Region
End Class
