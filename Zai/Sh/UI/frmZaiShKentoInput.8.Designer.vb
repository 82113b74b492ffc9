Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Sh.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sh.Data

Partial Public Class frmZaiShKentoInput
    Inherits Jalnorex.Ixvorio.Framework.UI.FormBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        '
        'lblKariBaraiShz
        '
        Me.lblKariBaraiShz.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKariBaraiShz.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKariBaraiShz.Location = New System.Drawing.Point(0, 294)
        Me.lblKariBaraiShz.Name = "lblKariBaraiShz"
        Me.lblKariBaraiShz.Size = New System.Drawing.Size(136, 25)
        Me.lblKariBaraiShz.TabIndex = 34
        Me.lblKariBaraiShz.Text = "仮払消費税"
        '
        'lblKariukeShz
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblKariukeShz.Appearance = Appearance13
        Me.lblKariukeShz.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKariukeShz.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKariukeShz.Location = New System.Drawing.Point(0, 222)
        Me.lblKariukeShz.Name = "lblKariukeShz"
        Me.lblKariukeShz.Size = New System.Drawing.Size(136, 25)
        Me.lblKariukeShz.TabIndex = 25
        Me.lblKariukeShz.Text = "仮受消費税"
        '
        'lblKazeiUriage
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblKazeiUriage.Appearance = Appearance5
        Me.lblKazeiUriage.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiUriage.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiUriage.Location = New System.Drawing.Point(0, 150)
        Me.lblKazeiUriage.Name = "lblKazeiUriage"
        Me.lblKazeiUriage.Size = New System.Drawing.Size(136, 25)
        Me.lblKazeiUriage.TabIndex = 23
        Me.lblKazeiUriage.Text = "課税売上高"
        '
        'lblKazeiKbn
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblKazeiKbn.Appearance = Appearance12
        Me.lblKazeiKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiKbn.Location = New System.Drawing.Point(0, 90)
        Me.lblKazeiKbn.Name = "lblKazeiKbn"
        Me.lblKazeiKbn.Size = New System.Drawing.Size(136, 25)
        Me.lblKazeiKbn.TabIndex = 13
        Me.lblKazeiKbn.Text = "本則・簡易"
        '
        'lblGyoshuKbn
        '
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblGyoshuKbn.Appearance = Appearance16
        Me.lblGyoshuKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGyoshuKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblGyoshuKbn.Location = New System.Drawing.Point(0, 114)
        Me.lblGyoshuKbn.Name = "lblGyoshuKbn"
        Me.lblGyoshuKbn.Size = New System.Drawing.Size(136, 37)
        Me.lblGyoshuKbn.TabIndex = 15
        Me.lblGyoshuKbn.Text = "業種区分"
        '
        'lblItaru
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblItaru.Appearance = Appearance4
        Me.lblItaru.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblItaru.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblItaru.Location = New System.Drawing.Point(0, 66)
        Me.lblItaru.Name = "lblItaru"
        Me.lblItaru.Size = New System.Drawing.Size(136, 25)
        Me.lblItaru.TabIndex = 10
        Me.lblItaru.Text = "事業年度(至)"
        '
        'lblKi
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblKi.Appearance = Appearance14
        Me.lblKi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKi.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKi.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKi.Location = New System.Drawing.Point(0, 18)
        Me.lblKi.Name = "lblKi"
        Me.lblKi.Size = New System.Drawing.Size(136, 25)
        Me.lblKi.TabIndex = 2
        Me.lblKi.Text = "期"
        '
        'lblShinkokuInfo
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblShinkokuInfo.Appearance = Appearance8
        Me.lblShinkokuInfo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShinkokuInfo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShinkokuInfo.Location = New System.Drawing.Point(0, 0)
        Me.lblShinkokuInfo.Name = "lblShinkokuInfo"
        Me.lblShinkokuInfo.Size = New System.Drawing.Size(136, 19)
        Me.lblShinkokuInfo.TabIndex = 0
        Me.lblShinkokuInfo.Text = "申告情報"
        '
        'lblJi
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblJi.Appearance = Appearance9
        Me.lblJi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJi.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblJi.Location = New System.Drawing.Point(0, 42)
        Me.lblJi.Name = "lblJi"
        Me.lblJi.Size = New System.Drawing.Size(136, 25)
        Me.lblJi.TabIndex = 7
        Me.lblJi.Text = "事業年度(自)"
        '
        'JalnorexLabel60
        '
        Me.JalnorexLabel60.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel60.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel60.Location = New System.Drawing.Point(535, 366)
        Me.JalnorexLabel60.Name = "JalnorexLabel60"
        Me.JalnorexLabel60.Size = New System.Drawing.Size(201, 62)
        Me.JalnorexLabel60.TabIndex = 108
        '
        'JalnorexPanel2
        '
        Me.JalnorexPanel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.JalnorexPanel2.Controls.Add(Me.optKani1)
        Me.JalnorexPanel2.Controls.Add(Me.optMenzei1)
        Me.JalnorexPanel2.Controls.Add(Me.optHonsoku1)
        Me.JalnorexPanel2.Location = New System.Drawing.Point(135, 90)
        Me.JalnorexPanel2.Name = "JalnorexPanel2"
        Me.JalnorexPanel2.Size = New System.Drawing.Size(202, 25)
        Me.JalnorexPanel2.TabIndex = 14
        Me.JalnorexPanel2.TabStop = True
        '
        'optKani1
        '
        Me.optKani1.Location = New System.Drawing.Point(73, 5)
        Me.optKani1.Name = "optKani1"
        Me.optKani1.Size = New System.Drawing.Size(56, 16)
        Me.optKani1.TabIndex = 1
        Me.optKani1.TabStop = True
        Me.optKani1.Text = "簡易"
        '
        'optMenzei1
        '
        Me.optMenzei1.Location = New System.Drawing.Point(134, 5)
        Me.optMenzei1.Name = "optMenzei1"
        Me.optMenzei1.Size = New System.Drawing.Size(56, 16)
        Me.optMenzei1.TabIndex = 2
        Me.optMenzei1.TabStop = True
        Me.optMenzei1.Text = "免税"
        '
        'optHonsoku1
        '
        Me.optHonsoku1.Location = New System.Drawing.Point(12, 5)
        Me.optHonsoku1.Name = "optHonsoku1"
        Me.optHonsoku1.Size = New System.Drawing.Size(56, 16)
        Me.optHonsoku1.TabIndex = 0
        Me.optHonsoku1.TabStop = True
        Me.optHonsoku1.Text = "本則"
        '
        'JalnorexPanel3
        '
        Me.JalnorexPanel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.JalnorexPanel3.Controls.Add(Me.optKani2)
        Me.JalnorexPanel3.Controls.Add(Me.optMenzei2)
        Me.JalnorexPanel3.Controls.Add(Me.optHonsoku2)
        Me.JalnorexPanel3.Location = New System.Drawing.Point(335, 90)
        Me.JalnorexPanel3.Name = "JalnorexPanel3"
        Me.JalnorexPanel3.Size = New System.Drawing.Size(201, 25)
        Me.JalnorexPanel3.TabIndex = 55
        Me.JalnorexPanel3.TabStop = True
        '
        'optKani2
        '
        Me.optKani2.Location = New System.Drawing.Point(74, 5)
        Me.optKani2.Name = "optKani2"
        Me.optKani2.Size = New System.Drawing.Size(56, 16)
        Me.optKani2.TabIndex = 1
        Me.optKani2.TabStop = True
        Me.optKani2.Text = "簡易"
        '
        'optMenzei2
        '
        Me.optMenzei2.Location = New System.Drawing.Point(137, 5)
        Me.optMenzei2.Name = "optMenzei2"
        Me.optMenzei2.Size = New System.Drawing.Size(56, 16)
        Me.optMenzei2.TabIndex = 2
        Me.optMenzei2.TabStop = True
        Me.optMenzei2.Text = "免税"
        '
        'optHonsoku2
        '
        Me.optHonsoku2.Location = New System.Drawing.Point(11, 5)
        Me.optHonsoku2.Name = "optHonsoku2"
        Me.optHonsoku2.Size = New System.Drawing.Size(56, 16)
        Me.optHonsoku2.TabIndex = 0
        Me.optHonsoku2.TabStop = True
        Me.optHonsoku2.Text = "本則"
        '
        'JalnorexPanel4
        '
        Me.JalnorexPanel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.JalnorexPanel4.Controls.Add(Me.optKani3)
        Me.JalnorexPanel4.Controls.Add(Me.optMenzei3)
        Me.JalnorexPanel4.Controls.Add(Me.optHonsoku3)
        Me.JalnorexPanel4.Location = New System.Drawing.Point(535, 90)
        Me.JalnorexPanel4.Name = "JalnorexPanel4"
        Me.JalnorexPanel4.Size = New System.Drawing.Size(201, 25)
        Me.JalnorexPanel4.TabIndex = 87
        Me.JalnorexPanel4.TabStop = True
        '
        'optKani3
        '
        Me.optKani3.Location = New System.Drawing.Point(75, 5)
        Me.optKani3.Name = "optKani3"
        Me.optKani3.Size = New System.Drawing.Size(56, 16)
        Me.optKani3.TabIndex = 1
        Me.optKani3.TabStop = True
        Me.optKani3.Text = "簡易"
        '
        'optMenzei3
        '
        Me.optMenzei3.Location = New System.Drawing.Point(140, 5)
        Me.optMenzei3.Name = "optMenzei3"
        Me.optMenzei3.Size = New System.Drawing.Size(56, 16)
        Me.optMenzei3.TabIndex = 2
        Me.optMenzei3.TabStop = True
        Me.optMenzei3.Text = "免税"
        '
        'optHonsoku3
        '
        Me.optHonsoku3.Location = New System.Drawing.Point(10, 5)
        Me.optHonsoku3.Name = "optHonsoku3"
        Me.optHonsoku3.Size = New System.Drawing.Size(56, 16)
        Me.optHonsoku3.TabIndex = 0
        Me.optHonsoku3.TabStop = True
        Me.optHonsoku3.Text = "本則"
        '
        'lblKazeiShire
        '
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblKazeiShire.Appearance = Appearance15
        Me.lblKazeiShire.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiShire.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiShire.Location = New System.Drawing.Point(0, 246)
        Me.lblKazeiShire.Name = "lblKazeiShire"
        Me.lblKazeiShire.Size = New System.Drawing.Size(136, 25)
        Me.lblKazeiShire.TabIndex = 28
        Me.lblKazeiShire.Text = "課税仕入高"
        '
        'lblKamikiKyuyoShiharaiGaku
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblKamikiKyuyoShiharaiGaku.Appearance = Appearance11
        Me.lblKamikiKyuyoShiharaiGaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKamikiKyuyoShiharaiGaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKamikiKyuyoShiharaiGaku.Location = New System.Drawing.Point(0, 198)
        Me.lblKamikiKyuyoShiharaiGaku.Name = "lblKamikiKyuyoShiharaiGaku"
        Me.lblKamikiKyuyoShiharaiGaku.Size = New System.Drawing.Size(136, 25)
        Me.lblKamikiKyuyoShiharaiGaku.TabIndex = 416
        Me.lblKamikiKyuyoShiharaiGaku.Text = "上期給与等支払額"
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.H1
        Me.JalnorexLine1.Location = New System.Drawing.Point(44, 52)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(938, 430)
        Me.JalnorexLine1.TabIndex = 1
        Me.JalnorexLine1.TabStop = False
        '
        'cboHanteiTanto
        '
        Me.cboHanteiTanto.ControlEffect = GrapeCity.Win.Input.ControlEffect.Update
        Me.cboHanteiTanto.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboHanteiTanto.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.cboHanteiTanto.Location = New System.Drawing.Point(122, 22)
        Me.cboHanteiTanto.Name = "cboHanteiTanto"
        Me.cboHanteiTanto.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboHanteiTanto.Size = New System.Drawing.Size(198, 20)
        Me.cboHanteiTanto.TabIndex = 1
        Me.cboHanteiTanto.Value = ""
        '
        'lblHanteiTanto
        '
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblHanteiTanto.Appearance = Appearance6
        Me.lblHanteiTanto.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHanteiTanto.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHanteiTanto.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblHanteiTanto.Location = New System.Drawing.Point(9, 20)
        Me.lblHanteiTanto.Name = "lblHanteiTanto"
        Me.lblHanteiTanto.Size = New System.Drawing.Size(112, 24)
        Me.lblHanteiTanto.TabIndex = 4
        Me.lblHanteiTanto.Text = "      判定担当"
        '
        'lblHenkoYohi
        '
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblHenkoYohi.Appearance = Appearance17
        Me.lblHenkoYohi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHenkoYohi.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHenkoYohi.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblHenkoYohi.Location = New System.Drawing.Point(9, 43)
        Me.lblHenkoYohi.Name = "lblHenkoYohi"
        Me.lblHenkoYohi.Size = New System.Drawing.Size(112, 24)
        Me.lblHenkoYohi.TabIndex = 7
        Me.lblHenkoYohi.Text = "      変更要否"
        '
        'JalnorexLabel74
        '
        Me.JalnorexLabel74.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLabel74.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.JalnorexLabel74.Location = New System.Drawing.Point(120, 20)
        Me.JalnorexLabel74.Name = "JalnorexLabel74"
        Me.JalnorexLabel74.Size = New System.Drawing.Size(205, 24)
        Me.JalnorexLabel74.TabIndex = 5
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.H1
        Me.JalnorexLine2.Location = New System.Drawing.Point(8, 19)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(318, 49)
        Me.JalnorexLine2.TabIndex = 414
        Me.JalnorexLine2.TabStop = False
        '
        'JalnorexPanel6
        '
        Me.JalnorexPanel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexPanel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.JalnorexPanel6.Controls.Add(Me.optYo)
        Me.JalnorexPanel6.Controls.Add(Me.optHi)
        Me.JalnorexPanel6.Location = New System.Drawing.Point(120, 43)
        Me.JalnorexPanel6.Name = "JalnorexPanel6"
        Me.JalnorexPanel6.Size = New System.Drawing.Size(205, 24)
        Me.JalnorexPanel6.TabIndex = 8
        Me.JalnorexPanel6.TabStop = True
        '
        'optYo
        '
        Me.optYo.Location = New System.Drawing.Point(19, 3)
        Me.optYo.Name = "optYo"
        Me.optYo.Size = New System.Drawing.Size(41, 16)
        Me.optYo.TabIndex = 2
        Me.optYo.TabStop = True
        Me.optYo.Text = "要"
        '
        'optHi
        '
        Me.optHi.Location = New System.Drawing.Point(89, 3)
        Me.optHi.Name = "optHi"
        Me.optHi.Size = New System.Drawing.Size(34, 16)
        Me.optHi.TabIndex = 3
        Me.optHi.TabStop = True
        Me.optHi.Text = "否"
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.H1
        Me.JalnorexLine3.LineWidth = 2
        Me.JalnorexLine3.Location = New System.Drawing.Point(44, 501)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(602, 57)
        Me.JalnorexLine3.TabIndex = 415
        Me.JalnorexLine3.TabStop = False
        '
        'pnlHanteiInfo
        '
        Me.pnlHanteiInfo.Controls.Add(Me.JalnorexPanel6)
        Me.pnlHanteiInfo.Controls.Add(Me.cboHanteiTanto)
        Me.pnlHanteiInfo.Controls.Add(Me.lblHanteiTanto)
        Me.pnlHanteiInfo.Controls.Add(Me.lblHenkoYohi)
        Me.pnlHanteiInfo.Controls.Add(Me.JalnorexLabel74)
        Me.pnlHanteiInfo.Controls.Add(Me.lblHanteiInfo)
        Me.pnlHanteiInfo.Controls.Add(Me.JalnorexLine2)
        Me.pnlHanteiInfo.Location = New System.Drawing.Point(656, 482)
        Me.pnlHanteiInfo.Name = "pnlHanteiInfo"
        Me.pnlHanteiInfo.Size = New System.Drawing.Size(328, 73)
        Me.pnlHanteiInfo.TabIndex = 1
        Me.pnlHanteiInfo.TabStop = True
        '
        'frmZaiShKentoInput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.pnlHanteiInfo)
        Me.Controls.Add(Me.pnlKentouInfo)
        Me.Controls.Add(Me.WorkBook2)
        Me.Controls.Add(Me.lblHonnendoInfo)
        Me.Controls.Add(Me.btnAffirmation)
        Me.Controls.Add(Me.gpbKoteiGuide)
        Me.Controls.Add(Me.JalnorexHeaderControl1)
        Me.Controls.Add(Me.JalnorexFunctionControl1)
        Me.Controls.Add(Me.JalnorexStatusBar1)
        Me.Controls.Add(Me.lblKentouInfo)
        Me.Controls.Add(Me.JalnorexLine1)
        Me.Controls.Add(Me.JalnorexLine3)
        Me.Name = "frmZaiShKentoInput"
        Me.Text = "消費税検討情報入力"
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKoteiGuide.ResumeLayout(False)
        Me.WorkBook2.ResumeLayout(False)
        CType(Me.shtHonnendoInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKentouInfo.ResumeLayout(False)
        CType(Me.chkDai6shu4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDai6shu3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDai6shu2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDai6shu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKamikiKyuyoShiharaiGaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKamikiKazeiUriage4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKamikiKyuyoShiharaiGaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKamikiKazeiUriage3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKamikiKyuyoShiharaiGaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKamikiKazeiUriage2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKamikiKyuyoShiharaiGaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKamikiKazeiUriage1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeigakuKani4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeigakuHonsoku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeigakuKani3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeigakuHonsoku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeigakuKani2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeigakuHonsoku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeigakuKani1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZeigakuHonsoku1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JalnorexPanel5.ResumeLayout(False)
        CType(Me.txtKi4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKi3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKi2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKi1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaribaraiShz4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSetsubiToshi4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShire4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKariukeShz4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriage4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaribaraiShz3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSetsubiToshi3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShire3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKariukeShz3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriage3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaribaraiShz2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSetsubiToshi2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShire2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKariukeShz2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriage2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaribaraiShz1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSetsubiToshi1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShire1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKariukeShz1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriage1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDai5shu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDai4shu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDai3shu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDai2shu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDai1shu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDai5shu4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDai4shu4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDai3shu4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDai2shu4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDai1shu4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDai5shu3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDai4shu3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDai3shu3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDai2shu3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDai1shu3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDai5shu2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDai4shu2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDai3shu2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDai2shu2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDai1shu2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JalnorexPanel2.ResumeLayout(False)
        Me.JalnorexPanel3.ResumeLayout(False)
        Me.JalnorexPanel4.ResumeLayout(False)
        CType(Me.cboHanteiTanto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JalnorexPanel6.ResumeLayout(False)
        Me.pnlHanteiInfo.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub


End Class
