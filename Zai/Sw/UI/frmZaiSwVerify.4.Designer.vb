Partial Public Class frmZaiSwVerify
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim Appearance185 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance181 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance177 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance179 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance173 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance175 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance171 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance169 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance165 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance163 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance187 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance161 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance189 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance167 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance183 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtKariKamokuHyojiName
        '
        Me.txtKariKamokuHyojiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKariKamokuHyojiName.Size = New System.Drawing.Size(173, 23)
        Me.txtKariKamokuHyojiName.TabIndex = 0
        Me.txtKariKamokuHyojiName.TabStop = False
        '
        'lblKariInputKbn
        '
        Appearance185.ForeColor = System.Drawing.Color.White
        Appearance185.TextHAlignAsString = "Center"
        Appearance185.TextVAlignAsString = "Middle"
        Me.lblKariInputKbn.Appearance = Appearance185
        Me.lblKariInputKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKariInputKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKariInputKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKariInputKbn.Location = New System.Drawing.Point(140, 28)
        Me.lblKariInputKbn.Name = "lblKariInputKbn"
        Me.lblKariInputKbn.Size = New System.Drawing.Size(40, 23)
        Me.lblKariInputKbn.TabIndex = 5
        Me.lblKariInputKbn.Text = "入力"
        '
        'txtKariHojoHyojiName
        '
        Me.txtKariHojoHyojiName.BackColor = System.Drawing.Color.Lavender
        Me.txtKariHojoHyojiName.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKariHojoHyojiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariHojoHyojiName.Location = New System.Drawing.Point(140, 72)
        Me.txtKariHojoHyojiName.Name = "txtKariHojoHyojiName"
        Me.txtKariHojoHyojiName.ReadOnly = True
        Me.txtKariHojoHyojiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKariHojoHyojiName.Size = New System.Drawing.Size(173, 23)
        Me.txtKariHojoHyojiName.TabIndex = 0
        Me.txtKariHojoHyojiName.TabStop = False
        '
        'txtKariInputKbn
        '
        Me.txtKariInputKbn.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKariInputKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariInputKbn.Format = "9"
        Me.txtKariInputKbn.HighlightText = True
        Me.txtKariInputKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKariInputKbn.Location = New System.Drawing.Point(140, 94)
        Me.txtKariInputKbn.MaxLength = 1
        Me.txtKariInputKbn.Name = "txtKariInputKbn"
        Me.txtKariInputKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKariInputKbn.Size = New System.Drawing.Size(40, 23)
        Me.txtKariInputKbn.TabIndex = 10
        Me.txtKariInputKbn.TextHAlign = CType(2, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtKariInputKbn.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'lblKariSeikyuKbn
        '
        Appearance181.ForeColor = System.Drawing.Color.White
        Appearance181.TextHAlignAsString = "Center"
        Appearance181.TextVAlignAsString = "Middle"
        Me.lblKariSeikyuKbn.Appearance = Appearance181
        Me.lblKariSeikyuKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKariSeikyuKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKariSeikyuKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKariSeikyuKbn.Location = New System.Drawing.Point(273, 28)
        Me.lblKariSeikyuKbn.Name = "lblKariSeikyuKbn"
        Me.lblKariSeikyuKbn.Size = New System.Drawing.Size(40, 23)
        Me.lblKariSeikyuKbn.TabIndex = 8
        Me.lblKariSeikyuKbn.Text = "請求"
        '
        'lblKashiSeikyuKbn
        '
        Appearance177.ForeColor = System.Drawing.Color.White
        Appearance177.TextHAlignAsString = "Center"
        Appearance177.TextVAlignAsString = "Middle"
        Me.lblKashiSeikyuKbn.Appearance = Appearance177
        Me.lblKashiSeikyuKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKashiSeikyuKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKashiSeikyuKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKashiSeikyuKbn.Location = New System.Drawing.Point(484, 28)
        Me.lblKashiSeikyuKbn.Name = "lblKashiSeikyuKbn"
        Me.lblKashiSeikyuKbn.Size = New System.Drawing.Size(40, 23)
        Me.lblKashiSeikyuKbn.TabIndex = 14
        Me.lblKashiSeikyuKbn.Text = "請求"
        '
        'txtKashiInputKbn
        '
        Me.txtKashiInputKbn.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKashiInputKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKashiInputKbn.Format = "9"
        Me.txtKashiInputKbn.HighlightText = True
        Me.txtKashiInputKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKashiInputKbn.Location = New System.Drawing.Point(351, 94)
        Me.txtKashiInputKbn.MaxLength = 1
        Me.txtKashiInputKbn.Name = "txtKashiInputKbn"
        Me.txtKashiInputKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKashiInputKbn.Size = New System.Drawing.Size(40, 23)
        Me.txtKashiInputKbn.TabIndex = 17
        Me.txtKashiInputKbn.TextHAlign = CType(2, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtKashiInputKbn.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'lblKashiKazeiKbn
        '
        Appearance179.ForeColor = System.Drawing.Color.White
        Appearance179.TextHAlignAsString = "Center"
        Appearance179.TextVAlignAsString = "Middle"
        Me.lblKashiKazeiKbn.Appearance = Appearance179
        Me.lblKashiKazeiKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKashiKazeiKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKashiKazeiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKashiKazeiKbn.Location = New System.Drawing.Point(445, 28)
        Me.lblKashiKazeiKbn.Name = "lblKashiKazeiKbn"
        Me.lblKashiKazeiKbn.Size = New System.Drawing.Size(40, 23)
        Me.lblKashiKazeiKbn.TabIndex = KessanTsuki
        Me.lblKashiKazeiKbn.Text = "課区"
        '
        'txtKashiHojoHyojiName
        '
        Me.txtKashiHojoHyojiName.BackColor = System.Drawing.Color.Lavender
        Me.txtKashiHojoHyojiName.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKashiHojoHyojiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKashiHojoHyojiName.Location = New System.Drawing.Point(351, 72)
        Me.txtKashiHojoHyojiName.Name = "txtKashiHojoHyojiName"
        Me.txtKashiHojoHyojiName.ReadOnly = True
        Me.txtKashiHojoHyojiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKashiHojoHyojiName.Size = New System.Drawing.Size(173, 23)
        Me.txtKashiHojoHyojiName.TabIndex = 0
        Me.txtKashiHojoHyojiName.TabStop = False
        '
        'txtKariSeikyuKbn
        '
        Me.txtKariSeikyuKbn.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKariSeikyuKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariSeikyuKbn.Format = "9"
        Me.txtKariSeikyuKbn.HighlightText = True
        Me.txtKariSeikyuKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKariSeikyuKbn.Location = New System.Drawing.Point(273, 94)
        Me.txtKariSeikyuKbn.MaxLength = 2
        Me.txtKariSeikyuKbn.Name = "txtKariSeikyuKbn"
        Me.txtKariSeikyuKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKariSeikyuKbn.Size = New System.Drawing.Size(40, 23)
        Me.txtKariSeikyuKbn.TabIndex = KessanTsuki
        Me.txtKariSeikyuKbn.TextHAlign = CType(2, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtKariSeikyuKbn.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'txtKariZeiritsuKbn
        '
        Me.txtKariZeiritsuKbn.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKariZeiritsuKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariZeiritsuKbn.Format = "9"
        Me.txtKariZeiritsuKbn.HighlightText = True
        Me.txtKariZeiritsuKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKariZeiritsuKbn.Location = New System.Drawing.Point(179, 94)
        Me.txtKariZeiritsuKbn.MaxLength = 1
        Me.txtKariZeiritsuKbn.Name = "txtKariZeiritsuKbn"
        Me.txtKariZeiritsuKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKariZeiritsuKbn.Size = New System.Drawing.Size(56, 23)
        Me.txtKariZeiritsuKbn.TabIndex = 11
        Me.txtKariZeiritsuKbn.TextHAlign = CType(2, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtKariZeiritsuKbn.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'lblKashiZeiritsuKbn
        '
        Appearance173.ForeColor = System.Drawing.Color.White
        Appearance173.TextHAlignAsString = "Center"
        Appearance173.TextVAlignAsString = "Middle"
        Me.lblKashiZeiritsuKbn.Appearance = Appearance173
        Me.lblKashiZeiritsuKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKashiZeiritsuKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKashiZeiritsuKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKashiZeiritsuKbn.Location = New System.Drawing.Point(390, 28)
        Me.lblKashiZeiritsuKbn.Name = "lblKashiZeiritsuKbn"
        Me.lblKashiZeiritsuKbn.Size = New System.Drawing.Size(56, 23)
        Me.lblKashiZeiritsuKbn.TabIndex = 12
        Me.lblKashiZeiritsuKbn.Text = "税率"
        '
        'lblKashi
        '
        Appearance175.ForeColor = System.Drawing.Color.White
        Appearance175.TextHAlignAsString = "Center"
        Appearance175.TextVAlignAsString = "Middle"
        Me.lblKashi.Appearance = Appearance175
        Me.lblKashi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKashi.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKashi.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKashi.Location = New System.Drawing.Point(312, 0)
        Me.lblKashi.Name = "lblKashi"
        Me.lblKashi.Size = New System.Drawing.Size(212, 29)
        Me.lblKashi.TabIndex = 9
        Me.lblKashi.Text = "貸　　　方"
        '
        'txtKashiKamokuHyojiName
        '
        Me.txtKashiKamokuHyojiName.BackColor = System.Drawing.Color.Lavender
        Me.txtKashiKamokuHyojiName.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKashiKamokuHyojiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKashiKamokuHyojiName.Location = New System.Drawing.Point(351, 50)
        Me.txtKashiKamokuHyojiName.Name = "txtKashiKamokuHyojiName"
        Me.txtKashiKamokuHyojiName.ReadOnly = True
        Me.txtKashiKamokuHyojiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKashiKamokuHyojiName.Size = New System.Drawing.Size(173, 23)
        Me.txtKashiKamokuHyojiName.TabIndex = 0
        Me.txtKashiKamokuHyojiName.TabStop = False
        '
        'lblKashiBumon
        '
        Appearance171.ForeColor = System.Drawing.Color.White
        Appearance171.TextHAlignAsString = "Center"
        Appearance171.TextVAlignAsString = "Middle"
        Me.lblKashiBumon.Appearance = Appearance171
        Me.lblKashiBumon.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKashiBumon.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKashiBumon.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKashiBumon.Location = New System.Drawing.Point(312, 28)
        Me.lblKashiBumon.Name = "lblKashiBumon"
        Me.lblKashiBumon.Size = New System.Drawing.Size(40, 23)
        Me.lblKashiBumon.TabIndex = 10
        Me.lblKashiBumon.Text = "ｺｰﾄﾞ"
        '
        'lblKashiInputKbn
        '
        Appearance169.ForeColor = System.Drawing.Color.White
        Appearance169.TextHAlignAsString = "Center"
        Appearance169.TextVAlignAsString = "Middle"
        Me.lblKashiInputKbn.Appearance = Appearance169
        Me.lblKashiInputKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKashiInputKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKashiInputKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKashiInputKbn.Location = New System.Drawing.Point(351, 28)
        Me.lblKashiInputKbn.Name = "lblKashiInputKbn"
        Me.lblKashiInputKbn.Size = New System.Drawing.Size(40, 23)
        Me.lblKashiInputKbn.TabIndex = 11
        Me.lblKashiInputKbn.Text = "入力"
        '
        'lblKingaku
        '
        Appearance165.ForeColor = System.Drawing.Color.White
        Appearance165.TextHAlignAsString = "Center"
        Appearance165.TextVAlignAsString = "Middle"
        Me.lblKingaku.Appearance = Appearance165
        Me.lblKingaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKingaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKingaku.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku.Location = New System.Drawing.Point(523, 0)
        Me.lblKingaku.Name = "lblKingaku"
        Me.lblKingaku.Size = New System.Drawing.Size(136, 29)
        Me.lblKingaku.TabIndex = 15
        Me.lblKingaku.Text = "金   額"
        '
        'txtKingaku
        '
        Me.txtKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKingaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKingaku.Location = New System.Drawing.Point(523, 50)
        Me.txtKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKingaku.Name = "txtKingaku"
        Me.txtKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKingaku.Size = New System.Drawing.Size(136, 45)
        Me.txtKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku.TabIndex = 21
        Me.txtKingaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKingaku.Value = Nothing
        '
        'lblTekiyo
        '
        Appearance163.ForeColor = System.Drawing.Color.White
        Appearance163.TextHAlignAsString = "Center"
        Appearance163.TextVAlignAsString = "Middle"
        Me.lblTekiyo.Appearance = Appearance163
        Me.lblTekiyo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTekiyo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTekiyo.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTekiyo.Location = New System.Drawing.Point(658, 0)
        Me.lblTekiyo.Name = "lblTekiyo"
        Me.lblTekiyo.Size = New System.Drawing.Size(292, 29)
        Me.lblTekiyo.TabIndex = 16
        Me.lblTekiyo.Text = "摘要"
        '
        'pnlInputArea
        '
        Me.pnlInputArea.BackColor = System.Drawing.SystemColors.Control
        Me.pnlInputArea.Controls.Add(Me.lblShohizeigaku)
        Me.pnlInputArea.Controls.Add(Me.lblAdditionalInfo)
        Me.pnlInputArea.Controls.Add(Me.lblKakuchoTekiyo)
        Me.pnlInputArea.Controls.Add(Me.txtKakuchoTekiyo)
        Me.pnlInputArea.Controls.Add(Me.linBox2)
        Me.pnlInputArea.Controls.Add(Me.linBox1)
        Me.pnlInputArea.Controls.Add(Me.txtZeinukiKingaku)
        Me.pnlInputArea.Controls.Add(Me.lblTekiyo)
        Me.pnlInputArea.Controls.Add(Me.lblKingaku)
        Me.pnlInputArea.Controls.Add(Me.lblKashiSeikyuKbn)
        Me.pnlInputArea.Controls.Add(Me.lblKashiKazeiKbn)
        Me.pnlInputArea.Controls.Add(Me.lblKashiZeiritsuKbn)
        Me.pnlInputArea.Controls.Add(Me.lblKashiInputKbn)
        Me.pnlInputArea.Controls.Add(Me.lblKashiBumon)
        Me.pnlInputArea.Controls.Add(Me.lblKariSeikyuKbn)
        Me.pnlInputArea.Controls.Add(Me.lblKariKazeiKbn)
        Me.pnlInputArea.Controls.Add(Me.lblKariZeiritsuKbn)
        Me.pnlInputArea.Controls.Add(Me.lblKariInputKbn)
        Me.pnlInputArea.Controls.Add(Me.lblKariBumon)
        Me.pnlInputArea.Controls.Add(Me.lblDenpyoDateDay)
        Me.pnlInputArea.Controls.Add(Me.lblDenpyoDateMonth)
        Me.pnlInputArea.Controls.Add(Me.lblDenpyoNumber)
        Me.pnlInputArea.Controls.Add(Me.linKashiShohizei3)
        Me.pnlInputArea.Controls.Add(Me.linKashiShohizei2)
        Me.pnlInputArea.Controls.Add(Me.linKashiShohizei1)
        Me.pnlInputArea.Controls.Add(Me.linKariShohizei3)
        Me.pnlInputArea.Controls.Add(Me.linKariShohizei2)
        Me.pnlInputArea.Controls.Add(Me.linKariShohizei1)
        Me.pnlInputArea.Controls.Add(Me.linKashiKamokuHojo)
        Me.pnlInputArea.Controls.Add(Me.linKashiCodeName)
        Me.pnlInputArea.Controls.Add(Me.linKariKamokuHojo)
        Me.pnlInputArea.Controls.Add(Me.linKariCodeName)
        Me.pnlInputArea.Controls.Add(Me.linDenpyoDate)
        Me.pnlInputArea.Controls.Add(Me.txtTekiyo)
        Me.pnlInputArea.Controls.Add(Me.lblKari)
        Me.pnlInputArea.Controls.Add(Me.txtKariKamokuHyojiName)
        Me.pnlInputArea.Controls.Add(Me.txtKashiHojoHyojiName)
        Me.pnlInputArea.Controls.Add(Me.txtKingaku)
        Me.pnlInputArea.Controls.Add(Me.txtDenpyoNumber)
        Me.pnlInputArea.Controls.Add(Me.txtDenpyoDateMonth)
        Me.pnlInputArea.Controls.Add(Me.txtKashiKamokuHyojiName)
        Me.pnlInputArea.Controls.Add(Me.lblKashi)
        Me.pnlInputArea.Controls.Add(Me.txtKariInputKbn)
        Me.pnlInputArea.Controls.Add(Me.txtKariHojoHyojiName)
        Me.pnlInputArea.Controls.Add(Me.txtKariZeiritsuKbn)
        Me.pnlInputArea.Controls.Add(Me.txtKariSeikyuKbn)
        Me.pnlInputArea.Controls.Add(Me.txtKashiInputKbn)
        Me.pnlInputArea.Controls.Add(Me.txtKashiSeikyuKbn)
        Me.pnlInputArea.Controls.Add(Me.txtKashiZeiritsuKbn)
        Me.pnlInputArea.Controls.Add(Me.txtDenpyoDateDay)
        Me.pnlInputArea.Controls.Add(Me.txtKariKamokuCode)
        Me.pnlInputArea.Controls.Add(Me.txtKashiKamokuCode)
        Me.pnlInputArea.Controls.Add(Me.txtKariHojoCode)
        Me.pnlInputArea.Controls.Add(Me.txtKashiHojoCode)
        Me.pnlInputArea.Controls.Add(Me.txtKariBumonCode)
        Me.pnlInputArea.Controls.Add(Me.txtKashiBumonCode)
        Me.pnlInputArea.Controls.Add(Me.txtKariKazeiKbn)
        Me.pnlInputArea.Controls.Add(Me.txtKashiKazeiKbn)
        Me.pnlInputArea.Controls.Add(Me.txtShohizeigaku)
        Me.pnlInputArea.Controls.Add(Me.txtShohizeiKbn)
        Me.pnlInputArea.Location = New System.Drawing.Point(32, 392)
        Me.pnlInputArea.Name = "pnlInputArea"
        Me.pnlInputArea.Size = New System.Drawing.Size(950, 117)
        Me.pnlInputArea.TabIndex = 3
        '
        'lblShohizeigaku
        '
        Appearance187.ForeColor = System.Drawing.Color.White
        Appearance187.TextHAlignAsString = "Center"
        Appearance187.TextVAlignAsString = "Middle"
        Me.lblShohizeigaku.Appearance = Appearance187
        Me.lblShohizeigaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblShohizeigaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShohizeigaku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShohizeigaku.Location = New System.Drawing.Point(523, 28)
        Me.lblShohizeigaku.Name = "lblShohizeigaku"
        Me.lblShohizeigaku.Size = New System.Drawing.Size(136, 23)
        Me.lblShohizeigaku.TabIndex = 78
        Me.lblShohizeigaku.Text = "消費税額"
        '
        'lblAdditionalInfo
        '
        Appearance161.ForeColor = System.Drawing.Color.White
        Appearance161.TextHAlignAsString = "Center"
        Appearance161.TextVAlignAsString = "Middle"
        Me.lblAdditionalInfo.Appearance = Appearance161
        Me.lblAdditionalInfo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAdditionalInfo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblAdditionalInfo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAdditionalInfo.Location = New System.Drawing.Point(778, 28)
        Me.lblAdditionalInfo.Name = "lblAdditionalInfo"
        Me.lblAdditionalInfo.Size = New System.Drawing.Size(172, 23)
        Me.lblAdditionalInfo.TabIndex = 98
        '
        'lblKakuchoTekiyo
        '
        Appearance189.ForeColor = System.Drawing.Color.White
        Appearance189.TextHAlignAsString = "Center"
        Appearance189.TextVAlignAsString = "Middle"
        Me.lblKakuchoTekiyo.Appearance = Appearance189
        Me.lblKakuchoTekiyo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKakuchoTekiyo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKakuchoTekiyo.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakuchoTekiyo.Location = New System.Drawing.Point(658, 28)
        Me.lblKakuchoTekiyo.Name = "lblKakuchoTekiyo"
        Me.lblKakuchoTekiyo.Size = New System.Drawing.Size(121, 23)
        Me.lblKakuchoTekiyo.TabIndex = 78
        Me.lblKakuchoTekiyo.Text = "帳簿のみ保存の特例"
        '
        'txtKakuchoTekiyo
        '
        Me.txtKakuchoTekiyo.BackColor = System.Drawing.Color.Lavender
        Me.txtKakuchoTekiyo.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKakuchoTekiyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKakuchoTekiyo.Location = New System.Drawing.Point(658, 94)
        Me.txtKakuchoTekiyo.Name = "txtKakuchoTekiyo"
        Me.txtKakuchoTekiyo.ReadOnly = True
        Me.txtKakuchoTekiyo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKakuchoTekiyo.Size = New System.Drawing.Size(121, 23)
        Me.txtKakuchoTekiyo.TabIndex = 26
        Me.txtKakuchoTekiyo.TabStop = False
        Me.txtKakuchoTekiyo.TextHAlign = CType(0, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtKakuchoTekiyo.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'linBox2
        '
        Me.linBox2.LineColor = System.Drawing.Color.SteelBlue
        Me.linBox2.LineType = CType(16, Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes)
        Me.linBox2.Location = New System.Drawing.Point(658, 94)
        Me.linBox2.Name = "linBox2"
        Me.linBox2.Size = New System.Drawing.Size(292, 23)
        Me.linBox2.TabIndex = 0
        Me.linBox2.TabStop = False
        '
        'linBox1
        '
        Me.linBox1.LineColor = System.Drawing.Color.SteelBlue
        Me.linBox1.LineType = CType(16, Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes)
        Me.linBox1.Location = New System.Drawing.Point(523, 116)
        Me.linBox1.Name = "linBox1"
        Me.linBox1.Size = New System.Drawing.Size(136, 1)
        Me.linBox1.TabIndex = 0
        Me.linBox1.TabStop = False
        '
        'txtZeinukiKingaku
        '
        Me.txtZeinukiKingaku.BackColor = System.Drawing.Color.Lavender
        Me.txtZeinukiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeinukiKingaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtZeinukiKingaku.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtZeinukiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtZeinukiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtZeinukiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeinukiKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtZeinukiKingaku.IsUseTenKeyDecimalReplace = True
        Me.txtZeinukiKingaku.Location = New System.Drawing.Point(523, 77)
        Me.txtZeinukiKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZeinukiKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZeinukiKingaku.Name = "txtZeinukiKingaku"
        Me.txtZeinukiKingaku.ReadOnly = True
        Me.txtZeinukiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtZeinukiKingaku.Size = New System.Drawing.Size(136, 18)
        Me.txtZeinukiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtZeinukiKingaku.TabIndex = 22
        Me.txtZeinukiKingaku.TabStop = False
        Me.txtZeinukiKingaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtZeinukiKingaku.Value = Nothing
        Me.txtZeinukiKingaku.Visible = False
        '
        'lblKariKazeiKbn
        '
        Appearance167.ForeColor = System.Drawing.Color.White
        Appearance167.TextHAlignAsString = "Center"
        Appearance167.TextVAlignAsString = "Middle"
        Me.lblKariKazeiKbn.Appearance = Appearance167
        Me.lblKariKazeiKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKariKazeiKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKariKazeiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKariKazeiKbn.Location = New System.Drawing.Point(234, 28)
        Me.lblKariKazeiKbn.Name = "lblKariKazeiKbn"
        Me.lblKariKazeiKbn.Size = New System.Drawing.Size(40, 23)
        Me.lblKariKazeiKbn.TabIndex = 7
        Me.lblKariKazeiKbn.Text = "課区"
        '
        'lblKariZeiritsuKbn
        '
        Appearance183.ForeColor = System.Drawing.Color.White
        Appearance183.TextHAlignAsString = "Center"
        Appearance183.TextVAlignAsString = "Middle"
        Me.lblKariZeiritsuKbn.Appearance = Appearance183
        Me.lblKariZeiritsuKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKariZeiritsuKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKariZeiritsuKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKariZeiritsuKbn.Location = New System.Drawing.Point(179, 28)
        Me.lblKariZeiritsuKbn.Name = "lblKariZeiritsuKbn"
        Me.lblKariZeiritsuKbn.Size = New System.Drawing.Size(56, 23)
        Me.lblKariZeiritsuKbn.TabIndex = 6
        Me.lblKariZeiritsuKbn.Text = "税率"
        '
        'linKashiShohizei3
        '
        Me.linKashiShohizei3.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.linKashiShohizei3.LineType = CType(2, Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes)
        Me.linKashiShohizei3.Location = New System.Drawing.Point(484, 94)
        Me.linKashiShohizei3.Name = "linKashiShohizei3"
        Me.linKashiShohizei3.Size = New System.Drawing.Size(1, 22)
        Me.linKashiShohizei3.TabIndex = 97
        Me.linKashiShohizei3.TabStop = False
        '
        'linKashiShohizei2
        '
        Me.linKashiShohizei2.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.linKashiShohizei2.LineType = CType(2, Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes)
        Me.linKashiShohizei2.Location = New System.Drawing.Point(445, 94)
        Me.linKashiShohizei2.Name = "linKashiShohizei2"
        Me.linKashiShohizei2.Size = New System.Drawing.Size(1, 22)
        Me.linKashiShohizei2.TabIndex = 96
        Me.linKashiShohizei2.TabStop = False
        '
        'linKashiShohizei1
        '
        Me.linKashiShohizei1.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.linKashiShohizei1.LineType = CType(2, Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes)
        Me.linKashiShohizei1.Location = New System.Drawing.Point(390, 94)
        Me.linKashiShohizei1.Name = "linKashiShohizei1"
        Me.linKashiShohizei1.Size = New System.Drawing.Size(1, 22)

    End Sub

End Class
