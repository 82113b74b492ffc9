Partial Public Class frmZaiSwVerify
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim UltraLabel45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraLabel43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraLabel44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraLabel40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraLabel39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraLabel36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraLabel37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraLabel38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraLabel41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraLabel42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblPreKariSeikyuKbn
        '
        UltraLabel45.ForeColor = System.Drawing.Color.White
        UltraLabel45.TextHAlignAsString = "Center"
        UltraLabel45.TextVAlignAsString = "Middle"
        Me.lblPreKariSeikyuKbn.Appearance = UltraLabel45
        Me.lblPreKariSeikyuKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPreKariSeikyuKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblPreKariSeikyuKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPreKariSeikyuKbn.Location = New System.Drawing.Point(273, 28)
        Me.lblPreKariSeikyuKbn.Name = "lblPreKariSeikyuKbn"
        Me.lblPreKariSeikyuKbn.Size = New System.Drawing.Size(40, 23)
        Me.lblPreKariSeikyuKbn.TabIndex = 8
        Me.lblPreKariSeikyuKbn.Text = "請求"
        '
        'lblPreKariKazeiKbn
        '
        UltraLabel43.ForeColor = System.Drawing.Color.White
        UltraLabel43.TextHAlignAsString = "Center"
        UltraLabel43.TextVAlignAsString = "Middle"
        Me.lblPreKariKazeiKbn.Appearance = UltraLabel43
        Me.lblPreKariKazeiKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPreKariKazeiKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblPreKariKazeiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPreKariKazeiKbn.Location = New System.Drawing.Point(234, 28)
        Me.lblPreKariKazeiKbn.Name = "lblPreKariKazeiKbn"
        Me.lblPreKariKazeiKbn.Size = New System.Drawing.Size(40, 23)
        Me.lblPreKariKazeiKbn.TabIndex = 7
        Me.lblPreKariKazeiKbn.Text = "課区"
        '
        'lblPreKariZeiritsuKbn
        '
        UltraLabel44.ForeColor = System.Drawing.Color.White
        UltraLabel44.TextHAlignAsString = "Center"
        UltraLabel44.TextVAlignAsString = "Middle"
        Me.lblPreKariZeiritsuKbn.Appearance = UltraLabel44
        Me.lblPreKariZeiritsuKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPreKariZeiritsuKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblPreKariZeiritsuKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPreKariZeiritsuKbn.Location = New System.Drawing.Point(179, 28)
        Me.lblPreKariZeiritsuKbn.Name = "lblPreKariZeiritsuKbn"
        Me.lblPreKariZeiritsuKbn.Size = New System.Drawing.Size(56, 23)
        Me.lblPreKariZeiritsuKbn.TabIndex = 6
        Me.lblPreKariZeiritsuKbn.Text = "税率"
        '
        'lblPreKariInputKbn
        '
        UltraLabel40.ForeColor = System.Drawing.Color.White
        UltraLabel40.TextHAlignAsString = "Center"
        UltraLabel40.TextVAlignAsString = "Middle"
        Me.lblPreKariInputKbn.Appearance = UltraLabel40
        Me.lblPreKariInputKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPreKariInputKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblPreKariInputKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPreKariInputKbn.Location = New System.Drawing.Point(140, 28)
        Me.lblPreKariInputKbn.Name = "lblPreKariInputKbn"
        Me.lblPreKariInputKbn.Size = New System.Drawing.Size(40, 23)
        Me.lblPreKariInputKbn.TabIndex = 5
        Me.lblPreKariInputKbn.Text = "入力"
        '
        'lblPreKariBumon
        '
        UltraLabel39.ForeColor = System.Drawing.Color.White
        UltraLabel39.TextHAlignAsString = "Center"
        UltraLabel39.TextVAlignAsString = "Middle"
        Me.lblPreKariBumon.Appearance = UltraLabel39
        Me.lblPreKariBumon.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPreKariBumon.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblPreKariBumon.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPreKariBumon.Location = New System.Drawing.Point(101, 28)
        Me.lblPreKariBumon.Name = "lblPreKariBumon"
        Me.lblPreKariBumon.Size = New System.Drawing.Size(40, 23)
        Me.lblPreKariBumon.TabIndex = 4
        Me.lblPreKariBumon.Text = "ｺｰﾄﾞ"
        '
        'lblPreDenpyoDateDay
        '
        UltraLabel36.ForeColor = System.Drawing.Color.White
        UltraLabel36.TextHAlignAsString = "Center"
        UltraLabel36.TextVAlignAsString = "Middle"
        Me.lblPreDenpyoDateDay.Appearance = UltraLabel36
        Me.lblPreDenpyoDateDay.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPreDenpyoDateDay.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblPreDenpyoDateDay.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPreDenpyoDateDay.Location = New System.Drawing.Point(78, 0)
        Me.lblPreDenpyoDateDay.Name = "lblPreDenpyoDateDay"
        Me.lblPreDenpyoDateDay.Size = New System.Drawing.Size(24, 51)
        Me.lblPreDenpyoDateDay.TabIndex = 2
        Me.lblPreDenpyoDateDay.Text = "日"
        '
        'lblPreDenpyoDateMonth
        '
        UltraLabel37.ForeColor = System.Drawing.Color.White
        UltraLabel37.TextHAlignAsString = "Center"
        UltraLabel37.TextVAlignAsString = "Middle"
        Me.lblPreDenpyoDateMonth.Appearance = UltraLabel37
        Me.lblPreDenpyoDateMonth.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPreDenpyoDateMonth.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblPreDenpyoDateMonth.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPreDenpyoDateMonth.Location = New System.Drawing.Point(55, 0)
        Me.lblPreDenpyoDateMonth.Name = "lblPreDenpyoDateMonth"
        Me.lblPreDenpyoDateMonth.Size = New System.Drawing.Size(24, 51)
        Me.lblPreDenpyoDateMonth.TabIndex = 1
        Me.lblPreDenpyoDateMonth.Text = "月"
        '
        'lblPreDenpyoNumber
        '
        UltraLabel38.ForeColor = System.Drawing.Color.White
        UltraLabel38.TextHAlignAsString = "Center"
        UltraLabel38.TextVAlignAsString = "Middle"
        Me.lblPreDenpyoNumber.Appearance = UltraLabel38
        Me.lblPreDenpyoNumber.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPreDenpyoNumber.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblPreDenpyoNumber.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPreDenpyoNumber.Location = New System.Drawing.Point(0, 0)
        Me.lblPreDenpyoNumber.Name = "lblPreDenpyoNumber"
        Me.lblPreDenpyoNumber.Size = New System.Drawing.Size(56, 51)
        Me.lblPreDenpyoNumber.TabIndex = 0
        Me.lblPreDenpyoNumber.Text = "No."
        '
        'linKashi
        '
        Me.linKashi.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.linKashi.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.linKashi.Location = New System.Drawing.Point(351, 50)
        Me.linKashi.Name = "linKashi"
        Me.linKashi.Size = New System.Drawing.Size(1, 45)
        Me.linKashi.TabIndex = 102
        Me.linKashi.TabStop = False
        '
        'linKari
        '
        Me.linKari.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.linKari.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.linKari.Location = New System.Drawing.Point(140, 50)
        Me.linKari.Name = "linKari"
        Me.linKari.Size = New System.Drawing.Size(1, 45)
        Me.linKari.TabIndex = 101
        Me.linKari.TabStop = False
        '
        'linPreKashiKamokuHojo
        '
        Me.linPreKashiKamokuHojo.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.linPreKashiKamokuHojo.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.linPreKashiKamokuHojo.Location = New System.Drawing.Point(312, 72)
        Me.linPreKashiKamokuHojo.Name = "linPreKashiKamokuHojo"
        Me.linPreKashiKamokuHojo.Size = New System.Drawing.Size(211, 1)
        Me.linPreKashiKamokuHojo.TabIndex = 88
        Me.linPreKashiKamokuHojo.TabStop = False
        '
        'uclPreKashiHojoCode
        '
        Me.uclPreKashiHojoCode.BackColor = System.Drawing.Color.Lavender
        Me.uclPreKashiHojoCode.GuideData = Nothing
        Me.uclPreKashiHojoCode.IsDrawGuideFlg = False
        Me.uclPreKashiHojoCode.KamokuNaibuID = 0
        Me.uclPreKashiHojoCode.Location = New System.Drawing.Point(312, 72)
        Me.uclPreKashiHojoCode.Modified = False
        Me.uclPreKashiHojoCode.Name = "uclPreKashiHojoCode"
        Me.uclPreKashiHojoCode.ReadOnly = True
        Me.uclPreKashiHojoCode.Size = New System.Drawing.Size(40, 23)
        Me.uclPreKashiHojoCode.TabIndex = 100
        Me.uclPreKashiHojoCode.TabStop = False
        '
        'linPreKariKamokuHojo
        '
        Me.linPreKariKamokuHojo.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.linPreKariKamokuHojo.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.linPreKariKamokuHojo.Location = New System.Drawing.Point(101, 72)
        Me.linPreKariKamokuHojo.Name = "linPreKariKamokuHojo"
        Me.linPreKariKamokuHojo.Size = New System.Drawing.Size(212, 1)
        Me.linPreKariKamokuHojo.TabIndex = 87
        Me.linPreKariKamokuHojo.TabStop = False
        '
        'txtPreKariHojoHyojiName
        '
        Me.txtPreKariHojoHyojiName.BackColor = System.Drawing.Color.Lavender
        Me.txtPreKariHojoHyojiName.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtPreKariHojoHyojiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPreKariHojoHyojiName.Location = New System.Drawing.Point(140, 72)
        Me.txtPreKariHojoHyojiName.Name = "txtPreKariHojoHyojiName"
        Me.txtPreKariHojoHyojiName.ReadOnly = True
        Me.txtPreKariHojoHyojiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtPreKariHojoHyojiName.Size = New System.Drawing.Size(173, 23)
        Me.txtPreKariHojoHyojiName.TabIndex = 0
        Me.txtPreKariHojoHyojiName.TabStop = False
        '
        'uclPreKashiKamokuCode
        '
        Me.uclPreKashiKamokuCode.BackColor = System.Drawing.Color.Lavender
        Me.uclPreKashiKamokuCode.GuideData = Nothing
        Me.uclPreKashiKamokuCode.IsDrawGuideFlg = False
        Me.uclPreKashiKamokuCode.Location = New System.Drawing.Point(312, 50)
        Me.uclPreKashiKamokuCode.Modified = False
        Me.uclPreKashiKamokuCode.Name = "uclPreKashiKamokuCode"
        Me.uclPreKashiKamokuCode.ReadOnly = True
        Me.uclPreKashiKamokuCode.Size = New System.Drawing.Size(40, 23)
        Me.uclPreKashiKamokuCode.TabIndex = 99
        Me.uclPreKashiKamokuCode.TabStop = False
        '
        'uclPreKariKamokuCode
        '
        Me.uclPreKariKamokuCode.BackColor = System.Drawing.Color.Lavender
        Me.uclPreKariKamokuCode.GuideData = Nothing
        Me.uclPreKariKamokuCode.IsDrawGuideFlg = False
        Me.uclPreKariKamokuCode.Location = New System.Drawing.Point(101, 50)
        Me.uclPreKariKamokuCode.Modified = False
        Me.uclPreKariKamokuCode.Name = "uclPreKariKamokuCode"
        Me.uclPreKariKamokuCode.ReadOnly = True
        Me.uclPreKariKamokuCode.Size = New System.Drawing.Size(40, 23)
        Me.uclPreKariKamokuCode.TabIndex = 98
        Me.uclPreKariKamokuCode.TabStop = False
        '
        'linPreKariShohizei3
        '
        Me.linPreKariShohizei3.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.linPreKariShohizei3.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.linPreKariShohizei3.Location = New System.Drawing.Point(273, 94)
        Me.linPreKariShohizei3.Name = "linPreKariShohizei3"
        Me.linPreKariShohizei3.Size = New System.Drawing.Size(1, 22)
        Me.linPreKariShohizei3.TabIndex = 86
        Me.linPreKariShohizei3.TabStop = False
        '
        'linPreKariShohizei2
        '
        Me.linPreKariShohizei2.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.linPreKariShohizei2.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.linPreKariShohizei2.Location = New System.Drawing.Point(234, 94)
        Me.linPreKariShohizei2.Name = "linPreKariShohizei2"
        Me.linPreKariShohizei2.Size = New System.Drawing.Size(1, 22)
        Me.linPreKariShohizei2.TabIndex = 85
        Me.linPreKariShohizei2.TabStop = False
        '
        'linPreKariShohizei1
        '
        Me.linPreKariShohizei1.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.linPreKariShohizei1.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.linPreKariShohizei1.Location = New System.Drawing.Point(179, 94)
        Me.linPreKariShohizei1.Name = "linPreKariShohizei1"
        Me.linPreKariShohizei1.Size = New System.Drawing.Size(1, 22)
        Me.linPreKariShohizei1.TabIndex = 84
        Me.linPreKariShohizei1.TabStop = False
        '
        'linPreKashiShohizei3
        '
        Me.linPreKashiShohizei3.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.linPreKashiShohizei3.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.linPreKashiShohizei3.Location = New System.Drawing.Point(484, 94)
        Me.linPreKashiShohizei3.Name = "linPreKashiShohizei3"
        Me.linPreKashiShohizei3.Size = New System.Drawing.Size(1, 22)
        Me.linPreKashiShohizei3.TabIndex = 83
        Me.linPreKashiShohizei3.TabStop = False
        '
        'linPreKashiShohizei2
        '
        Me.linPreKashiShohizei2.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.linPreKashiShohizei2.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.linPreKashiShohizei2.Location = New System.Drawing.Point(445, 94)
        Me.linPreKashiShohizei2.Name = "linPreKashiShohizei2"
        Me.linPreKashiShohizei2.Size = New System.Drawing.Size(1, 22)
        Me.linPreKashiShohizei2.TabIndex = 82
        Me.linPreKashiShohizei2.TabStop = False
        '
        'linPreKashiShohizei1
        '
        Me.linPreKashiShohizei1.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.linPreKashiShohizei1.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.linPreKashiShohizei1.Location = New System.Drawing.Point(390, 94)
        Me.linPreKashiShohizei1.Name = "linPreKashiShohizei1"
        Me.linPreKashiShohizei1.Size = New System.Drawing.Size(1, 22)
        Me.linPreKashiShohizei1.TabIndex = 81
        Me.linPreKashiShohizei1.TabStop = False
        '
        'linPreKashiCodeName
        '
        Me.linPreKashiCodeName.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.linPreKashiCodeName.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.linPreKashiCodeName.Location = New System.Drawing.Point(351, 50)
        Me.linPreKashiCodeName.Name = "linPreKashiCodeName"
        Me.linPreKashiCodeName.Size = New System.Drawing.Size(1, 44)
        Me.linPreKashiCodeName.TabIndex = 80
        Me.linPreKashiCodeName.TabStop = False
        '
        'linPreKariCodeName
        '
        Me.linPreKariCodeName.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.linPreKariCodeName.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.linPreKariCodeName.Location = New System.Drawing.Point(140, 50)
        Me.linPreKariCodeName.Name = "linPreKariCodeName"
        Me.linPreKariCodeName.Size = New System.Drawing.Size(1, 45)
        Me.linPreKariCodeName.TabIndex = 79
        Me.linPreKariCodeName.TabStop = False
        '
        'linPreDenpyoDate
        '
        Me.linPreDenpyoDate.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.linPreDenpyoDate.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.linPreDenpyoDate.Location = New System.Drawing.Point(78, 50)
        Me.linPreDenpyoDate.Name = "linPreDenpyoDate"
        Me.linPreDenpyoDate.Size = New System.Drawing.Size(1, 66)
        Me.linPreDenpyoDate.TabIndex = 78
        Me.linPreDenpyoDate.TabStop = False
        '
        'linPreBox2
        '
        Me.linPreBox2.LineColor = System.Drawing.Color.SteelBlue
        Me.linPreBox2.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Box
        Me.linPreBox2.Location = New System.Drawing.Point(658, 94)
        Me.linPreBox2.Name = "linPreBox2"
        Me.linPreBox2.Size = New System.Drawing.Size(292, 23)
        Me.linPreBox2.TabIndex = 0
        Me.linPreBox2.TabStop = False
        '
        'lblPreKari
        '
        UltraLabel41.ForeColor = System.Drawing.Color.White
        UltraLabel41.TextHAlignAsString = "Center"
        UltraLabel41.TextVAlignAsString = "Middle"
        Me.lblPreKari.Appearance = UltraLabel41
        Me.lblPreKari.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPreKari.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblPreKari.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPreKari.Location = New System.Drawing.Point(101, 0)
        Me.lblPreKari.Name = "lblPreKari"
        Me.lblPreKari.Size = New System.Drawing.Size(212, 29)
        Me.lblPreKari.TabIndex = 3
        Me.lblPreKari.Text = "借　　　方"
        '
        'txtPreKariKamokuHyojiName
        '
        Me.txtPreKariKamokuHyojiName.BackColor = System.Drawing.Color.Lavender
        Me.txtPreKariKamokuHyojiName.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtPreKariKamokuHyojiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPreKariKamokuHyojiName.Location = New System.Drawing.Point(140, 50)
        Me.txtPreKariKamokuHyojiName.Name = "txtPreKariKamokuHyojiName"
        Me.txtPreKariKamokuHyojiName.ReadOnly = True
        Me.txtPreKariKamokuHyojiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtPreKariKamokuHyojiName.Size = New System.Drawing.Size(173, 23)
        Me.txtPreKariKamokuHyojiName.TabIndex = 0
        Me.txtPreKariKamokuHyojiName.TabStop = False
        '
        'txtPreKashiHojoHyojiName
        '
        Me.txtPreKashiHojoHyojiName.BackColor = System.Drawing.Color.Lavender
        Me.txtPreKashiHojoHyojiName.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtPreKashiHojoHyojiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPreKashiHojoHyojiName.Location = New System.Drawing.Point(351, 72)
        Me.txtPreKashiHojoHyojiName.Name = "txtPreKashiHojoHyojiName"
        Me.txtPreKashiHojoHyojiName.ReadOnly = True
        Me.txtPreKashiHojoHyojiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtPreKashiHojoHyojiName.Size = New System.Drawing.Size(173, 23)
        Me.txtPreKashiHojoHyojiName.TabIndex = 0
        Me.txtPreKashiHojoHyojiName.TabStop = False
        '
        'txtPreKingaku
        '
        Me.txtPreKingaku.BackColor = System.Drawing.Color.Lavender
        Me.txtPreKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtPreKingaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtPreKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtPreKingaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtPreKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPreKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtPreKingaku.Location = New System.Drawing.Point(523, 50)
        Me.txtPreKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtPreKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtPreKingaku.Name = "txtPreKingaku"
        Me.txtPreKingaku.ReadOnly = True
        Me.txtPreKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtPreKingaku.Size = New System.Drawing.Size(136, 45)
        Me.txtPreKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtPreKingaku.TabIndex = 0
        Me.txtPreKingaku.TabStop = False
        Me.txtPreKingaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtPreKingaku.Value = Nothing
        '
        'txtPreDenpyoDateDay
        '
        Me.txtPreDenpyoDateDay.BackColor = System.Drawing.Color.Lavender
        Me.txtPreDenpyoDateDay.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtPreDenpyoDateDay.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtPreDenpyoDateDay.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtPreDenpyoDateDay.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtPreDenpyoDateDay.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPreDenpyoDateDay.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtPreDenpyoDateDay.Location = New System.Drawing.Point(78, 50)
        Me.txtPreDenpyoDateDay.MaxValue = New Decimal(New Integer() {31, 0, 0, 0})
        Me.txtPreDenpyoDateDay.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtPreDenpyoDateDay.Name = "txtPreDenpyoDateDay"
        Me.txtPreDenpyoDateDay.ReadOnly = True
        Me.txtPreDenpyoDateDay.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtPreDenpyoDateDay.Size = New System.Drawing.Size(24, 67)
        Me.txtPreDenpyoDateDay.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtPreDenpyoDateDay.TabIndex = 0
        Me.txtPreDenpyoDateDay.TabStop = False
        Me.txtPreDenpyoDateDay.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtPreDenpyoDateDay.Value = Nothing
        '
        'txtPreDenpyoNumber
        '
        Me.txtPreDenpyoNumber.BackColor = System.Drawing.Color.Lavender
        Me.txtPreDenpyoNumber.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtPreDenpyoNumber.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtPreDenpyoNumber.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("######", "", "", "-", "", "", "")
        Me.txtPreDenpyoNumber.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtPreDenpyoNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPreDenpyoNumber.Format = New GrapeCity.Win.Input.NumberDisplayFormat("######", "", "", "-", "", "", "")
        Me.txtPreDenpyoNumber.Location = New System.Drawing.Point(0, 50)
        Me.txtPreDenpyoNumber.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtPreDenpyoNumber.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtPreDenpyoNumber.Name = "txtPreDenpyoNumber"
        Me.txtPreDenpyoNumber.ReadOnly = True
        Me.txtPreDenpyoNumber.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtPreDenpyoNumber.Size = New System.Drawing.Size(56, 67)
        Me.txtPreDenpyoNumber.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtPreDenpyoNumber.TabIndex = 0
        Me.txtPreDenpyoNumber.TabStop = False
        Me.txtPreDenpyoNumber.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtPreDenpyoNumber.Value = Nothing
        '
        'txtPreDenpyoDateMonth
        '
        Me.txtPreDenpyoDateMonth.BackColor = System.Drawing.Color.Lavender
        Me.txtPreDenpyoDateMonth.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtPreDenpyoDateMonth.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtPreDenpyoDateMonth.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtPreDenpyoDateMonth.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtPreDenpyoDateMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPreDenpyoDateMonth.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtPreDenpyoDateMonth.Location = New System.Drawing.Point(55, 50)
        Me.txtPreDenpyoDateMonth.MaxValue = New Decimal(New Integer() {KessanTsuki, 0, 0, 0})
        Me.txtPreDenpyoDateMonth.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtPreDenpyoDateMonth.Name = "txtPreDenpyoDateMonth"
        Me.txtPreDenpyoDateMonth.ReadOnly = True
        Me.txtPreDenpyoDateMonth.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtPreDenpyoDateMonth.Size = New System.Drawing.Size(24, 67)
        Me.txtPreDenpyoDateMonth.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtPreDenpyoDateMonth.TabIndex = 0
        Me.txtPreDenpyoDateMonth.TabStop = False
        Me.txtPreDenpyoDateMonth.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtPreDenpyoDateMonth.Value = Nothing
        '
        'txtPreKashiKamokuHyojiName
        '
        Me.txtPreKashiKamokuHyojiName.BackColor = System.Drawing.Color.Lavender
        Me.txtPreKashiKamokuHyojiName.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtPreKashiKamokuHyojiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPreKashiKamokuHyojiName.Location = New System.Drawing.Point(351, 50)
        Me.txtPreKashiKamokuHyojiName.Name = "txtPreKashiKamokuHyojiName"
        Me.txtPreKashiKamokuHyojiName.ReadOnly = True
        Me.txtPreKashiKamokuHyojiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtPreKashiKamokuHyojiName.Size = New System.Drawing.Size(173, 23)
        Me.txtPreKashiKamokuHyojiName.TabIndex = 0
        Me.txtPreKashiKamokuHyojiName.TabStop = False
        '
        'lblPreKashi
        '
        UltraLabel42.ForeColor = System.Drawing.Color.White
        UltraLabel42.TextHAlignAsString = "Center"
        UltraLabel42.TextVAlignAsString = "Middle"
        Me.lblPreKashi.Appearance = UltraLabel42
        Me.lblPreKashi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPreKashi.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblPreKashi.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPreKashi.Location = New System.Drawing.Point(312, 0)
        Me.lblPreKashi.Name = "lblPreKashi"
        Me.lblPreKashi.Size = New System.Drawing.Size(212, 29)
        Me.lblPreKashi.TabIndex = 9
        Me.lblPreKashi.Text = "貸　　　方"
        '
        'txtPreKariInputKbn
        '
        Me.txtPreKariInputKbn.BackColor = System.Drawing.Color.Lavender
        Me.txtPreKariInputKbn.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtPreKariInputKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPreKariInputKbn.Location = New System.Drawing.Point(140, 94)
        Me.txtPreKariInputKbn.Name = "txtPreKariInputKbn"
        Me.txtPreKariInputKbn.ReadOnly = True
        Me.txtPreKariInputKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtPreKariInputKbn.Size = New System.Drawing.Size(40, 23)
        Me.txtPreKariInputKbn.TabIndex = 0
        Me.txtPreKariInputKbn.TabStop = False
        Me.txtPreKariInputKbn.TextHAlign = CType(2, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtPreKariInputKbn.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'txtPreKariZeiritsuKbn
        '
        Me.txtPreKariZeiritsuKbn.BackColor = System.Drawing.Color.Lavender
        Me.txtPreKariZeiritsuKbn.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtPreKariZeiritsuKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPreKariZeiritsuKbn.Location = New System.Drawing.Point(179, 94)
        Me.txtPreKariZeiritsuKbn.Name = "txtPreKariZeiritsuKbn"
        Me.txtPreKariZeiritsuKbn.ReadOnly = True
        Me.txtPreKariZeiritsuKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtPreKariZeiritsuKbn.Size = New System.Drawing.Size(56, 23)
        Me.txtPreKariZeiritsuKbn.TabIndex = 0
        Me.txtPreKariZeiritsuKbn.TabStop = False
        Me.txtPreKariZeiritsuKbn.TextHAlign = CType(2, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtPreKariZeiritsuKbn.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'txtPreKariSeikyuKbn
        '
        Me.txtPreKariSeikyuKbn.BackColor = System.Drawing.Color.Lavender
        Me.txtPreKariSeikyuKbn.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtPreKariSeikyuKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPreKariSeikyuKbn.Location = New System.Drawing.Point(273, 94)
        Me.txtPreKariSeikyuKbn.Name = "txtPreKariSeikyuKbn"
        Me.txtPreKariSeikyuKbn.ReadOnly = True
    End Sub

End Class
