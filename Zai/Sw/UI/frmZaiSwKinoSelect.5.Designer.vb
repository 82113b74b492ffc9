Partial Class frmZaiSwKinoSelect
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    'NOTE: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim Appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance

        '
        'optShohizeiGuideDispKbn0
        '
        Me.optShohizeiGuideDispKbn0.Size = New System.Drawing.Size(104, 20)
        Me.optShohizeiGuideDispKbn0.TabIndex = 0
        Me.optShohizeiGuideDispKbn0.TabStop = True
        Me.optShohizeiGuideDispKbn0.Text = "表示しない"
        '
        'optShohizeiGuideDispKbn1
        '
        Me.optShohizeiGuideDispKbn1.Location = New System.Drawing.Point(120, 0)
        Me.optShohizeiGuideDispKbn1.Name = "optShohizeiGuideDispKbn1"
        Me.optShohizeiGuideDispKbn1.Size = New System.Drawing.Size(88, 20)
        Me.optShohizeiGuideDispKbn1.TabIndex = 1
        Me.optShohizeiGuideDispKbn1.TabStop = True
        Me.optShohizeiGuideDispKbn1.Text = "表示する"
        '
        'uclKanjoGuideDispKbn
        '
        Me.uclKanjoGuideDispKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclKanjoGuideDispKbn.Location = New System.Drawing.Point(16, 20)
        Me.uclKanjoGuideDispKbn.Name = "uclKanjoGuideDispKbn"
        Me.uclKanjoGuideDispKbn.Size = New System.Drawing.Size(136, 20)
        Me.uclKanjoGuideDispKbn.TabIndex = 0
        Me.uclKanjoGuideDispKbn.TabStop = False
        Me.uclKanjoGuideDispKbn.Text = "勘定科目ガイド"
        '
        'uclHojoGuideDispKbn
        '
        Me.uclHojoGuideDispKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclHojoGuideDispKbn.Location = New System.Drawing.Point(16, 42)
        Me.uclHojoGuideDispKbn.Name = "uclHojoGuideDispKbn"
        Me.uclHojoGuideDispKbn.Size = New System.Drawing.Size(136, 20)
        Me.uclHojoGuideDispKbn.TabIndex = 0
        Me.uclHojoGuideDispKbn.TabStop = False
        Me.uclHojoGuideDispKbn.Text = "補助科目ガイド"
        '
        'uclBumonGuideDispKbn
        '
        Me.uclBumonGuideDispKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclBumonGuideDispKbn.Location = New System.Drawing.Point(16, 64)
        Me.uclBumonGuideDispKbn.Name = "uclBumonGuideDispKbn"
        Me.uclBumonGuideDispKbn.Size = New System.Drawing.Size(136, 20)
        Me.uclBumonGuideDispKbn.TabIndex = 0
        Me.uclBumonGuideDispKbn.TabStop = False
        Me.uclBumonGuideDispKbn.Text = "部門ガイド"
        '
        'uclTekiyoGuideDispKbn
        '
        Me.uclTekiyoGuideDispKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclTekiyoGuideDispKbn.Location = New System.Drawing.Point(16, 86)
        Me.uclTekiyoGuideDispKbn.Name = "uclTekiyoGuideDispKbn"
        Me.uclTekiyoGuideDispKbn.Size = New System.Drawing.Size(136, 20)
        Me.uclTekiyoGuideDispKbn.TabIndex = 0
        Me.uclTekiyoGuideDispKbn.TabStop = False
        Me.uclTekiyoGuideDispKbn.Text = "摘要ガイド"
        '
        'uclShohizeiGuideDispKbn
        '
        Me.uclShohizeiGuideDispKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclShohizeiGuideDispKbn.Location = New System.Drawing.Point(16, 108)
        Me.uclShohizeiGuideDispKbn.Name = "uclShohizeiGuideDispKbn"
        Me.uclShohizeiGuideDispKbn.Size = New System.Drawing.Size(136, 20)
        Me.uclShohizeiGuideDispKbn.TabIndex = 0
        Me.uclShohizeiGuideDispKbn.TabStop = False
        Me.uclShohizeiGuideDispKbn.Text = "消費税ガイド"
        '
        'pnlZandakaDispKbn
        '
        Me.pnlZandakaDispKbn.Controls.Add(Me.optZandakaDispKbn0)
        Me.pnlZandakaDispKbn.Controls.Add(Me.optZandakaDispKbn1)
        Me.pnlZandakaDispKbn.Location = New System.Drawing.Point(16, 18)
        Me.pnlZandakaDispKbn.Name = "pnlZandakaDispKbn"
        Me.pnlZandakaDispKbn.Size = New System.Drawing.Size(386, 20)
        Me.pnlZandakaDispKbn.TabIndex = 0
        Me.pnlZandakaDispKbn.TabStop = True
        '
        'optZandakaDispKbn0
        '
        Me.optZandakaDispKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optZandakaDispKbn0.Name = "optZandakaDispKbn0"
        Me.optZandakaDispKbn0.Size = New System.Drawing.Size(104, 20)
        Me.optZandakaDispKbn0.TabIndex = 0
        Me.optZandakaDispKbn0.TabStop = True
        Me.optZandakaDispKbn0.Text = "表示しない"
        '
        'optZandakaDispKbn1
        '
        Me.optZandakaDispKbn1.Location = New System.Drawing.Point(144, 0)
        Me.optZandakaDispKbn1.Name = "optZandakaDispKbn1"
        Me.optZandakaDispKbn1.Size = New System.Drawing.Size(88, 20)
        Me.optZandakaDispKbn1.TabIndex = 1
        Me.optZandakaDispKbn1.TabStop = True
        Me.optZandakaDispKbn1.Text = "表示する"
        '
        'gpbZandakaDispKbn
        '
        Me.gpbZandakaDispKbn.Controls.Add(Me.pnlZandakaDispKamoku)
        Me.gpbZandakaDispKbn.Controls.Add(Me.pnlZandakaDispEmbedPosition)
        Me.gpbZandakaDispKbn.Controls.Add(Me.pnlZandakaDispPosition)
        Me.gpbZandakaDispKbn.Controls.Add(Me.pnlZandakaDispKbn)
        Me.gpbZandakaDispKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance92.ForeColor = System.Drawing.Color.Blue
        Me.gpbZandakaDispKbn.HeaderAppearance = Appearance92
        Me.gpbZandakaDispKbn.Location = New System.Drawing.Point(508, 247)
        Me.gpbZandakaDispKbn.Name = "gpbZandakaDispKbn"
        Me.gpbZandakaDispKbn.Size = New System.Drawing.Size(418, 312)
        Me.gpbZandakaDispKbn.TabIndex = 12
        Me.gpbZandakaDispKbn.Text = "残高表示科目設定"
        '
        'pnlZandakaDispKamoku
        '
        Me.pnlZandakaDispKamoku.Controls.Add(Me.JalnorexLine1)
        Me.pnlZandakaDispKamoku.Controls.Add(Me.pnlZandakaList)
        Me.pnlZandakaDispKamoku.Controls.Add(Me.chkOptimumFont)
        Me.pnlZandakaDispKamoku.Controls.Add(Me.lblZandakaDispKbn)
        Me.pnlZandakaDispKamoku.Controls.Add(Me.lblHyojiHojoName)
        Me.pnlZandakaDispKamoku.Controls.Add(Me.linHeader2)
        Me.pnlZandakaDispKamoku.Controls.Add(Me.linHeader1)
        Me.pnlZandakaDispKamoku.Controls.Add(Me.linHeader0)
        Me.pnlZandakaDispKamoku.Controls.Add(Me.lblHyojiName)
        Me.pnlZandakaDispKamoku.Controls.Add(Me.lblZandakaHojo)
        Me.pnlZandakaDispKamoku.Controls.Add(Me.lblZandakaKamoku)
        Me.pnlZandakaDispKamoku.Controls.Add(Me.lblZandakaKamokuNaibuID)
        Me.pnlZandakaDispKamoku.Location = New System.Drawing.Point(16, 90)
        Me.pnlZandakaDispKamoku.Name = "pnlZandakaDispKamoku"
        Me.pnlZandakaDispKamoku.Size = New System.Drawing.Size(386, 216)
        Me.pnlZandakaDispKamoku.TabIndex = 3
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineColor = System.Drawing.Color.SteelBlue
        Me.JalnorexLine1.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dashed
        Me.JalnorexLine1.Location = New System.Drawing.Point(40, 39)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(15, 1)
        Me.JalnorexLine1.TabIndex = 213
        Me.JalnorexLine1.TabStop = False
        '
        'pnlZandakaList
        '
        Me.pnlZandakaList.AutoScroll = True
        Me.pnlZandakaList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlZandakaList.Controls.Add(Me.txtHyojiName1)
        Me.pnlZandakaList.Controls.Add(Me.txtHyojiName8)
        Me.pnlZandakaList.Controls.Add(Me.txtHyojiName7)
        Me.pnlZandakaList.Controls.Add(Me.txtHyojiName6)
        Me.pnlZandakaList.Controls.Add(Me.txtHyojiName2)
        Me.pnlZandakaList.Controls.Add(Me.txtHyojiName3)
        Me.pnlZandakaList.Controls.Add(Me.txtHyojiName4)
        Me.pnlZandakaList.Controls.Add(Me.txtHyojiName5)
        Me.pnlZandakaList.Controls.Add(Me.txtHyojiHojoName17)
        Me.pnlZandakaList.Controls.Add(Me.txtHyojiName17)
        Me.pnlZandakaList.Controls.Add(Me.uclZandakaKamokuNaibuID17)
        Me.pnlZandakaList.Controls.Add(Me.txtHyojiHojoName16)
        Me.pnlZandakaList.Controls.Add(Me.txtHyojiName16)
        Me.pnlZandakaList.Controls.Add(Me.uclZandakaKamokuNaibuID16)
        Me.pnlZandakaList.Controls.Add(Me.txtHyojiHojoName15)
        Me.pnlZandakaList.Controls.Add(Me.txtHyojiName15)
        Me.pnlZandakaList.Controls.Add(Me.uclZandakaKamokuNaibuID15)
        Me.pnlZandakaList.Controls.Add(Me.txtHyojiHojoName14)
        Me.pnlZandakaList.Controls.Add(Me.txtHyojiName14)
        Me.pnlZandakaList.Controls.Add(Me.uclZandakaKamokuNaibuID14)
        Me.pnlZandakaList.Controls.Add(Me.txtHyojiHojoName13)
        Me.pnlZandakaList.Controls.Add(Me.txtHyojiName13)
        Me.pnlZandakaList.Controls.Add(Me.uclZandakaKamokuNaibuID13)
        Me.pnlZandakaList.Controls.Add(Me.txtHyojiHojoName12)
        Me.pnlZandakaList.Controls.Add(Me.txtHyojiName12)
        Me.pnlZandakaList.Controls.Add(Me.uclZandakaKamokuNaibuID12)
        Me.pnlZandakaList.Controls.Add(Me.txtHyojiHojoName11)
        Me.pnlZandakaList.Controls.Add(Me.txtHyojiName11)
        Me.pnlZandakaList.Controls.Add(Me.uclZandakaKamokuNaibuID11)
        Me.pnlZandakaList.Controls.Add(Me.uclZandakaKamokuNaibuID1)
        Me.pnlZandakaList.Controls.Add(Me.uclZandakaKamokuNaibuID2)
        Me.pnlZandakaList.Controls.Add(Me.uclZandakaKamokuNaibuID3)
        Me.pnlZandakaList.Controls.Add(Me.txtHyojiHojoName10)
        Me.pnlZandakaList.Controls.Add(Me.uclZandakaKamokuNaibuID4)
        Me.pnlZandakaList.Controls.Add(Me.txtHyojiName10)
        Me.pnlZandakaList.Controls.Add(Me.uclZandakaKamokuNaibuID5)
        Me.pnlZandakaList.Controls.Add(Me.txtHyojiHojoName9)
        Me.pnlZandakaList.Controls.Add(Me.uclZandakaKamokuNaibuID6)
        Me.pnlZandakaList.Controls.Add(Me.txtHyojiName9)
        Me.pnlZandakaList.Controls.Add(Me.uclZandakaKamokuNaibuID7)
        Me.pnlZandakaList.Controls.Add(Me.txtHyojiHojoName8)
        Me.pnlZandakaList.Controls.Add(Me.uclZandakaKamokuNaibuID8)
        Me.pnlZandakaList.Controls.Add(Me.uclZandakaKamokuNaibuID9)
        Me.pnlZandakaList.Controls.Add(Me.txtHyojiHojoName7)
        Me.pnlZandakaList.Controls.Add(Me.uclZandakaKamokuNaibuID10)
        Me.pnlZandakaList.Controls.Add(Me.txtHyojiHojoName6)
        Me.pnlZandakaList.Controls.Add(Me.txtHyojiHojoName1)
        Me.pnlZandakaList.Controls.Add(Me.JalnorexLine9)
        Me.pnlZandakaList.Controls.Add(Me.txtHyojiHojoName2)
        Me.pnlZandakaList.Controls.Add(Me.JalnorexLine8)
        Me.pnlZandakaList.Controls.Add(Me.JalnorexLine7)
        Me.pnlZandakaList.Controls.Add(Me.txtHyojiHojoName3)
        Me.pnlZandakaList.Controls.Add(Me.JalnorexLine6)
        Me.pnlZandakaList.Controls.Add(Me.JalnorexLine5)
        Me.pnlZandakaList.Controls.Add(Me.txtHyojiHojoName4)
        Me.pnlZandakaList.Controls.Add(Me.JalnorexLine4)
        Me.pnlZandakaList.Controls.Add(Me.JalnorexLine3)
        Me.pnlZandakaList.Controls.Add(Me.txtHyojiHojoName5)
        Me.pnlZandakaList.Controls.Add(Me.JalnorexLine2)
        Me.pnlZandakaList.Controls.Add(Me.linKamokuHojoCode2)
        Me.pnlZandakaList.Location = New System.Drawing.Point(-1, 38)
        Me.pnlZandakaList.Name = "pnlZandakaList"
        Me.pnlZandakaList.Size = New System.Drawing.Size(384, 178)
        Me.pnlZandakaList.TabIndex = 136
        '
        'txtHyojiName1
        '
        Me.txtHyojiName1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiName1.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiName1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiName1.Location = New System.Drawing.Point(94, 0)
        Me.txtHyojiName1.Name = "txtHyojiName1"
        Me.txtHyojiName1.ReadOnly = True
        Me.txtHyojiName1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHyojiName1.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiName1.TabIndex = 195
        Me.txtHyojiName1.TabStop = False
        Me.txtHyojiName1.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'txtHyojiName8
        '
        Me.txtHyojiName8.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiName8.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiName8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiName8.Location = New System.Drawing.Point(94, 133)
        Me.txtHyojiName8.Name = "txtHyojiName8"
        Me.txtHyojiName8.ReadOnly = True
        Me.txtHyojiName8.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHyojiName8.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiName8.TabIndex = 226
        Me.txtHyojiName8.TabStop = False
        Me.txtHyojiName8.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'txtHyojiName7
        '
        Me.txtHyojiName7.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiName7.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiName7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiName7.Location = New System.Drawing.Point(94, 114)
        Me.txtHyojiName7.Name = "txtHyojiName7"
        Me.txtHyojiName7.ReadOnly = True
        Me.txtHyojiName7.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHyojiName7.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiName7.TabIndex = 224
        Me.txtHyojiName7.TabStop = False
        Me.txtHyojiName7.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'txtHyojiName6
        '
        Me.txtHyojiName6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiName6.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiName6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiName6.Location = New System.Drawing.Point(94, 95)
        Me.txtHyojiName6.Name = "txtHyojiName6"
        Me.txtHyojiName6.ReadOnly = True
        Me.txtHyojiName6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHyojiName6.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiName6.TabIndex = 222
        Me.txtHyojiName6.TabStop = False
        Me.txtHyojiName6.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'txtHyojiName2
        '
        Me.txtHyojiName2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiName2.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiName2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiName2.Location = New System.Drawing.Point(94, 19)
        Me.txtHyojiName2.Name = "txtHyojiName2"
        Me.txtHyojiName2.ReadOnly = True
        Me.txtHyojiName2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHyojiName2.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiName2.TabIndex = 197
        Me.txtHyojiName2.TabStop = False
        Me.txtHyojiName2.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'txtHyojiName3
        '
        Me.txtHyojiName3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiName3.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiName3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiName3.Location = New System.Drawing.Point(94, 38)
        Me.txtHyojiName3.Name = "txtHyojiName3"
        Me.txtHyojiName3.ReadOnly = True
        Me.txtHyojiName3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHyojiName3.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiName3.TabIndex = 199
        Me.txtHyojiName3.TabStop = False
        Me.txtHyojiName3.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'txtHyojiName4
        '
        Me.txtHyojiName4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiName4.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiName4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiName4.Location = New System.Drawing.Point(94, 57)
        Me.txtHyojiName4.Name = "txtHyojiName4"
        Me.txtHyojiName4.ReadOnly = True
        Me.txtHyojiName4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHyojiName4.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiName4.TabIndex = 201
        Me.txtHyojiName4.TabStop = False
        Me.txtHyojiName4.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'txtHyojiName5
        '
        Me.txtHyojiName5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiName5.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiName5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiName5.Location = New System.Drawing.Point(94, 76)
        Me.txtHyojiName5.Name = "txtHyojiName5"
        Me.txtHyojiName5.ReadOnly = True
        Me.txtHyojiName5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHyojiName5.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiName5.TabIndex = 203
        Me.txtHyojiName5.TabStop = False
        Me.txtHyojiName5.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'txtHyojiHojoName17
        '
        Me.txtHyojiHojoName17.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiHojoName17.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiHojoName17.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiHojoName17.Location = New System.Drawing.Point(229, 304)
        Me.txtHyojiHojoName17.Name = "txtHyojiHojoName17"
        Me.txtHyojiHojoName17.ReadOnly = True
        Me.txtHyojiHojoName17.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHyojiHojoName17.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiHojoName17.TabIndex = 252
        Me.txtHyojiHojoName17.TabStop = False
        Me.txtHyojiHojoName17.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'txtHyojiName17
        '
        Me.txtHyojiName17.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiName17.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiName17.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiName17.Location = New System.Drawing.Point(94, 304)
        Me.txtHyojiName17.Name = "txtHyojiName17"
        Me.txtHyojiName17.ReadOnly = True
        Me.txtHyojiName17.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHyojiName17.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiName17.TabIndex = 251
        Me.txtHyojiName17.TabStop = False
        Me.txtHyojiName17.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'uclZandakaKamokuNaibuID17
        '
        Me.uclZandakaKamokuNaibuID17.HojoGuideData = Nothing
        Me.uclZandakaKamokuNaibuID17.HojoModified = False
        Me.uclZandakaKamokuNaibuID17.KamokuGuideData = Nothing
        Me.uclZandakaKamokuNaibuID17.KamokuModified = False
        Me.uclZandakaKamokuNaibuID17.Location = New System.Drawing.Point(0, 304)
        Me.uclZandakaKamokuNaibuID17.Name = "uclZandakaKamokuNaibuID17"
        Me.uclZandakaKamokuNaibuID17.Size = New System.Drawing.Size(96, 20)
        Me.uclZandakaKamokuNaibuID17.TabIndex = 250
        Me.uclZandakaKamokuNaibuID17.Tag = "17"
        '
        'txtHyojiHojoName16
        '
        Me.txtHyojiHojoName16.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiHojoName16.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiHojoName16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiHojoName16.Location = New System.Drawing.Point(229, 285)
        Me.txtHyojiHojoName16.Name = "txtHyojiHojoName16"
        Me.txtHyojiHojoName16.ReadOnly = True
        Me.txtHyojiHojoName16.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHyojiHojoName16.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiHojoName16.TabIndex = 249
        Me.txtHyojiHojoName16.TabStop = False
        Me.txtHyojiHojoName16.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'txtHyojiName16
        '
        Me.txtHyojiName16.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiName16.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiName16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiName16.Location = New System.Drawing.Point(94, 285)
        Me.txtHyojiName16.Name = "txtHyojiName16"
        Me.txtHyojiName16.ReadOnly = True
        Me.txtHyojiName16.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHyojiName16.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiName16.TabIndex = 248
        Me.txtHyojiName16.TabStop = False
        Me.txtHyojiName16.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'uclZandakaKamokuNaibuID16
        '
        Me.uclZandakaKamokuNaibuID16.HojoGuideData = Nothing
        Me.uclZandakaKamokuNaibuID16.HojoModified = False
        Me.uclZandakaKamokuNaibuID16.KamokuGuideData = Nothing
        Me.uclZandakaKamokuNaibuID16.KamokuModified = False
        Me.uclZandakaKamokuNaibuID16.Location = New System.Drawing.Point(0, 285)
        Me.uclZandakaKamokuNaibuID16.Name = "uclZandakaKamokuNaibuID16"
        Me.uclZandakaKamokuNaibuID16.Size = New System.Drawing.Size(96, 20)
        Me.uclZandakaKamokuNaibuID16.TabIndex = 247
        Me.uclZandakaKamokuNaibuID16.Tag = "16"
        '
        'txtHyojiHojoName15
        '
        Me.txtHyojiHojoName15.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiHojoName15.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiHojoName15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiHojoName15.Location = New System.Drawing.Point(229, 266)
        Me.txtHyojiHojoName15.Name = "txtHyojiHojoName15"
        Me.txtHyojiHojoName15.ReadOnly = True
        Me.txtHyojiHojoName15.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHyojiHojoName15.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiHojoName15.TabIndex = 246
        Me.txtHyojiHojoName15.TabStop = False
        Me.txtHyojiHojoName15.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'txtHyojiName15
        '
        Me.txtHyojiName15.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiName15.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiName15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiName15.Location = New System.Drawing.Point(94, 266)
        Me.txtHyojiName15.Name = "txtHyojiName15"
        Me.txtHyojiName15.ReadOnly = True
        Me.txtHyojiName15.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHyojiName15.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiName15.TabIndex = 245
        Me.txtHyojiName15.TabStop = False
        Me.txtHyojiName15.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'uclZandakaKamokuNaibuID15
        '
        Me.uclZandakaKamokuNaibuID15.HojoGuideData = Nothing
        Me.uclZandakaKamokuNaibuID15.HojoModified = False
        Me.uclZandakaKamokuNaibuID15.KamokuGuideData = Nothing
        Me.uclZandakaKamokuNaibuID15.KamokuModified = False
        Me.uclZandakaKamokuNaibuID15.Location = New System.Drawing.Point(0, 266)
        Me.uclZandakaKamokuNaibuID15.Name = "uclZandakaKamokuNaibuID15"
        Me.uclZandakaKamokuNaibuID15.Size = New System.Drawing.Size(96, 20)
        Me.uclZandakaKamokuNaibuID15.TabIndex = 244
        Me.uclZandakaKamokuNaibuID15.Tag = "15"
        '
        'txtHyojiHojoName14
        '
        Me.txtHyojiHojoName14.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiHojoName14.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiHojoName14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiHojoName14.Location = New System.Drawing.Point(229, 247)
        Me.txtHyojiHojoName14.Name = "txtHyojiHojoName14"
        Me.txtHyojiHojoName14.ReadOnly = True
        Me.txtHyojiHojoName14.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHyojiHojoName14.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiHojoName14.TabIndex = 243
        Me.txtHyojiHojoName14.TabStop = False
        Me.txtHyojiHojoName14.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'txtHyojiName14
        '
        Me.txtHyojiName14.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiName14.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiName14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiName14.Location = New System.Drawing.Point(94, 247)
        Me.txtHyojiName14.Name = "txtHyojiName14"
        Me.txtHyojiName14.ReadOnly = True
        Me.txtHyojiName14.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHyojiName14.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiName14.TabIndex = 242
        Me.txtHyojiName14.TabStop = False
        Me.txtHyojiName14.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'uclZandakaKamokuNaibuID14
        '
        Me.uclZandakaKamokuNaibuID14.HojoGuideData = Nothing
        Me.uclZandakaKamokuNaibuID14.HojoModified = False
        Me.uclZandakaKamokuNaibuID14.KamokuGuideData = Nothing
        Me.uclZandakaKamokuNaibuID14.KamokuModified = False
        Me.uclZandakaKamokuNaibuID14.Location = New System.Drawing.Point(0, 247)
        Me.uclZandakaKamokuNaibuID14.Name = "uclZandakaKamokuNaibuID14"
        Me.uclZandakaKamokuNaibuID14.Size = New System.Drawing.Size(96, 20)
        Me.uclZandakaKamokuNaibuID14.TabIndex = 241
        Me.uclZandakaKamokuNaibuID14.Tag = "14"
        '
        'txtHyojiHojoName13
        '
        Me.txtHyojiHojoName13.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiHojoName13.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiHojoName13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiHojoName13.Location = New System.Drawing.Point(229, 228)
        Me.txtHyojiHojoName13.Name = "txtHyojiHojoName13"
        Me.txtHyojiHojoName13.ReadOnly = True
        Me.txtHyojiHojoName13.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHyojiHojoName13.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiHojoName13.TabIndex = 240
        Me.txtHyojiHojoName13.TabStop = False
        Me.txtHyojiHojoName13.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'txtHyojiName13
        '
        Me.txtHyojiName13.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiName13.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiName13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiName13.Location = New System.Drawing.Point(94, 228)
        Me.txtHyojiName13.Name = "txtHyojiName13"
        Me.txtHyojiName13.ReadOnly = True
        Me.txtHyojiName13.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHyojiName13.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiName13.TabIndex = 239
        Me.txtHyojiName13.TabStop = False
        Me.txtHyojiName13.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'uclZandakaKamokuNaibuID13
        '
        Me.uclZandakaKamokuNaibuID13.HojoGuideData = Nothing
        Me.uclZandakaKamokuNaibuID13.HojoModified = False
        Me.uclZandakaKamokuNaibuID13.KamokuGuideData = Nothing
        Me.uclZandakaKamokuNaibuID13.KamokuModified = False
        Me.uclZandakaKamokuNaibuID13.Location = New System.Drawing.Point(0, 228)
        Me.uclZandakaKamokuNaibuID13.Name = "uclZandakaKamokuNaibuID13"
        Me.uclZandakaKamokuNaibuID13.Size = New System.Drawing.Size(96, 20)
        Me.uclZandakaKamokuNaibuID13.TabIndex = 238
        Me.uclZandakaKamokuNaibuID13.Tag = "13"
        '
        'txtHyojiHojoName12
        '
        Me.txtHyojiHojoName12.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiHojoName12.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiHojoName12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiHojoName12.Location = New System.Drawing.Point(229, 209)
        Me.txtHyojiHojoName12.Name = "txtHyojiHojoName12"
        Me.txtHyojiHojoName12.ReadOnly = True
        Me.txtHyojiHojoName12.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHyojiHojoName12.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiHojoName12.TabIndex = 237
        Me.txtHyojiHojoName12.TabStop = False
        Me.txtHyojiHojoName12.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'txtHyojiName12
        '
        Me.txtHyojiName12.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiName12.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiName12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiName12.Location = New System.Drawing.Point(94, 209)
        Me.txtHyojiName12.Name = "txtHyojiName12"
        Me.txtHyojiName12.ReadOnly = True
        Me.txtHyojiName12.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHyojiName12.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiName12.TabIndex = 236
        Me.txtHyojiName12.TabStop = False
        Me.txtHyojiName12.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'uclZandakaKamokuNaibuID12
        '
        Me.uclZandakaKamokuNaibuID12.HojoGuideData = Nothing
        Me.uclZandakaKamokuNaibuID12.HojoModified = False
        Me.uclZandakaKamokuNaibuID12.KamokuGuideData = Nothing
        Me.uclZandakaKamokuNaibuID12.KamokuModified = False
        Me.uclZandakaKamokuNaibuID12.Location = New System.Drawing.Point(0, 209)
        Me.uclZandakaKamokuNaibuID12.Name = "uclZandakaKamokuNaibuID12"
        Me.uclZandakaKamokuNaibuID12.Size = New System.Drawing.Size(96, 20)
        Me.uclZandakaKamokuNaibuID12.TabIndex = 235
        Me.uclZandakaKamokuNaibuID12.Tag = "12"
        '
        'txtHyojiHojoName11
        '
        Me.txtHyojiHojoName11.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiHojoName11.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiHojoName11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiHojoName11.Location = New System.Drawing.Point(229, 190)
        Me.txtHyojiHojoName11.Name = "txtHyojiHojoName11"
        Me.txtHyojiHojoName11.ReadOnly = True
        Me.txtHyojiHojoName11.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHyojiHojoName11.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiHojoName11.TabIndex = 234
        Me.txtHyojiHojoName11.TabStop = False
        Me.txtHyojiHojoName11.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'txtHyojiName11
        '
        Me.txtHyojiName11.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiName11.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiName11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiName11.Location = New System.Drawing.Point(94, 190)
        Me.txtHyojiName11.Name = "txtHyojiName11"
        Me.txtHyojiName11.ReadOnly = True
        Me.txtHyojiName11.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHyojiName11.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiName11.TabIndex = 233
        Me.txtHyojiName11.TabStop = False
        Me.txtHyojiName11.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'uclZandakaKamokuNaibuID11
        '
        Me.uclZandakaKamokuNaibuID11.HojoGuideData = Nothing
        Me.uclZandakaKamokuNaibuID11.HojoModified = False
        Me.uclZandakaKamokuNaibuID11.KamokuGuideData = Nothing
        Me.uclZandakaKamokuNaibuID11.KamokuModified = False
        Me.uclZandakaKamokuNaibuID11.Location = New System.Drawing.Point(0, 190)
        Me.uclZandakaKamokuNaibuID11.Name = "uclZandakaKamokuNaibuID11"
        Me.uclZandakaKamokuNaibuID11.Size = New System.Drawing.Size(96, 20)
        Me.uclZandakaKamokuNaibuID11.TabIndex = 232
        Me.uclZandakaKamokuNaibuID11.Tag = "11"
        '
        'uclZandakaKamokuNaibuID1
        '
        Me.uclZandakaKamokuNaibuID1.HojoGuideData = Nothing
        Me.uclZandakaKamokuNaibuID1.HojoModified = False
        Me.uclZandakaKamokuNaibuID1.KamokuGuideData = Nothing
        Me.uclZandakaKamokuNaibuID1.KamokuModified = False
        Me.uclZandakaKamokuNaibuID1.Location = New System.Drawing.Point(0, 0)
        Me.uclZandakaKamokuNaibuID1.Name = "uclZandakaKamokuNaibuID1"
        Me.uclZandakaKamokuNaibuID1.Size = New System.Drawing.Size(96, 20)
        Me.uclZandakaKamokuNaibuID1.TabIndex = 193
        Me.uclZandakaKamokuNaibuID1.Tag = "1"
        '
        'uclZandakaKamokuNaibuID2
        '
        Me.uclZandakaKamokuNaibuID2.HojoGuideData = Nothing
        Me.uclZandakaKamokuNaibuID2.HojoModified = False
        Me.uclZandakaKamokuNaibuID2.KamokuGuideData = Nothing
        Me.uclZandakaKamokuNaibuID2.KamokuModified = False
        Me.uclZandakaKamokuNaibuID2.Location = New System.Drawing.Point(0, 19)
        Me.uclZandakaKamokuNaibuID2.Name = "uclZandakaKamokuNaibuID2"
        Me.uclZandakaKamokuNaibuID2.Size = New System.Drawing.Size(96, 20)
        Me.uclZandakaKamokuNaibuID2.TabIndex = 194
        Me.uclZandakaKamokuNaibuID2.Tag = "2"
        '
        'uclZandakaKamokuNaibuID3
        '
        Me.uclZandakaKamokuNaibuID3.HojoGuideData = Nothing
        Me.uclZandakaKamokuNaibuID3.HojoModified = False
        Me.uclZandakaKamokuNaibuID3.KamokuGuideData = Nothing
        Me.uclZandakaKamokuNaibuID3.KamokuModified = False
        Me.uclZandakaKamokuNaibuID3.Location = New System.Drawing.Point(0, 38)
        Me.uclZandakaKamokuNaibuID3.Name = "uclZandakaKamokuNaibuID3"
        Me.uclZandakaKamokuNaibuID3.Size = New System.Drawing.Size(96, 20)
        Me.uclZandakaKamokuNaibuID3.TabIndex = 196
        Me.uclZandakaKamokuNaibuID3.Tag = "3"
        '
        'txtHyojiHojoName10
        '
        Me.txtHyojiHojoName10.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiHojoName10.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiHojoName10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiHojoName10.Location = New System.Drawing.Point(229, 171)
        Me.txtHyojiHojoName10.Name = "txtHyojiHojoName10"
        Me.txtHyojiHojoName10.ReadOnly = True
        Me.txtHyojiHojoName10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHyojiHojoName10.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiHojoName10.TabIndex = 231
        Me.txtHyojiHojoName10.TabStop = False
        Me.txtHyojiHojoName10.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'uclZandakaKamokuNaibuID4
        '
        Me.uclZandakaKamokuNaibuID4.HojoGuideData = Nothing
        Me.uclZandakaKamokuNaibuID4.HojoModified = False
        Me.uclZandakaKamokuNaibuID4.KamokuGuideData = Nothing
        Me.uclZandakaKamokuNaibuID4.KamokuModified = False
        Me.uclZandakaKamokuNaibuID4.Location = New System.Drawing.Point(0, 57)
        Me.uclZandakaKamokuNaibuID4.Name = "uclZandakaKamokuNaibuID4"
        Me.uclZandakaKamokuNaibuID4.Size = New System.Drawing.Size(96, 20)
        Me.uclZandakaKamokuNaibuID4.TabIndex = 198
        Me.uclZandakaKamokuNaibuID4.Tag = "4"
        '
        'txtHyojiName10
        '
        Me.txtHyojiName10.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiName10.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiName10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiName10.Location = New System.Drawing.Point(94, 171)
        Me.txtHyojiName10.Name = "txtHyojiName10"
        Me.txtHyojiName10.ReadOnly = True
        Me.txtHyojiName10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHyojiName10.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiName10.TabIndex = 230
        Me.txtHyojiName10.TabStop = False
        Me.txtHyojiName10.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'uclZandakaKamokuNaibuID5
        '
        Me.uclZandakaKamokuNaibuID5.HojoGuideData = Nothing
        Me.uclZandakaKamokuNaibuID5.HojoModified = False
        Me.uclZandakaKamokuNaibuID5.KamokuGuideData = Nothing
        Me.uclZandakaKamokuNaibuID5.KamokuModified = False
        Me.uclZandakaKamokuNaibuID5.Location = New System.Drawing.Point(0, 76)
        Me.uclZandakaKamokuNaibuID5.Name = "uclZandakaKamokuNaibuID5"
        Me.uclZandakaKamokuNaibuID5.Size = New System.Drawing.Size(96, 20)
        Me.uclZandakaKamokuNaibuID5.TabIndex = 200
        Me.uclZandakaKamokuNaibuID5.Tag = "5"
        '
        'txtHyojiHojoName9
        '
        Me.txtHyojiHojoName9.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiHojoName9.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiHojoName9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiHojoName9.Location = New System.Drawing.Point(229, 152)
        Me.txtHyojiHojoName9.Name = "txtHyojiHojoName9"
        Me.txtHyojiHojoName9.ReadOnly = True
        Me.txtHyojiHojoName9.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHyojiHojoName9.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiHojoName9.TabIndex = 228
        Me.txtHyojiHojoName9.TabStop = False
        Me.txtHyojiHojoName9.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'uclZandakaKamokuNaibuID6
        '
        Me.uclZandakaKamokuNaibuID6.HojoGuideData = Nothing
        Me.uclZandakaKamokuNaibuID6.HojoModified = False
        Me.uclZandakaKamokuNaibuID6.KamokuGuideData = Nothing
        Me.uclZandakaKamokuNaibuID6.KamokuModified = False
        Me.uclZandakaKamokuNaibuID6.Location = New System.Drawing.Point(0, 95)
        Me.uclZandakaKamokuNaibuID6.Name = "uclZandakaKamokuNaibuID6"
        Me.uclZandakaKamokuNaibuID6.Size = New System.Drawing.Size(96, 20)
        Me.uclZandakaKamokuNaibuID6.TabIndex = 202
        Me.uclZandakaKamokuNaibuID6.Tag = "6"
        '
        'txtHyojiName9
        '
        Me.txtHyojiName9.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiName9.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiName9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiName9.Location = New System.Drawing.Point(94, 152)
        Me.txtHyojiName9.Name = "txtHyojiName9"
        Me.txtHyojiName9.ReadOnly = True
        Me.txtHyojiName9.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHyojiName9.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiName9.TabIndex = 227
        Me.txtHyojiName9.TabStop = False
        Me.txtHyojiName9.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'uclZandakaKamokuNaibuID7
        '
        Me.uclZandakaKamokuNaibuID7.HojoGuideData = Nothing
        Me.uclZandakaKamokuNaibuID7.HojoModified = False
        Me.uclZandakaKamokuNaibuID7.KamokuGuideData = Nothing
        Me.uclZandakaKamokuNaibuID7.KamokuModified = False
        Me.uclZandakaKamokuNaibuID7.Location = New System.Drawing.Point(0, 114)
        Me.uclZandakaKamokuNaibuID7.Name = "uclZandakaKamokuNaibuID7"
        Me.uclZandakaKamokuNaibuID7.Size = New System.Drawing.Size(96, 20)
        Me.uclZandakaKamokuNaibuID7.TabIndex = 204
        Me.uclZandakaKamokuNaibuID7.Tag = "7"
        '
        'txtHyojiHojoName8
        '
        Me.txtHyojiHojoName8.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiHojoName8.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiHojoName8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiHojoName8.Location = New System.Drawing.Point(229, 133)
        Me.txtHyojiHojoName8.Name = "txtHyojiHojoName8"
        Me.txtHyojiHojoName8.ReadOnly = True
        Me.txtHyojiHojoName8.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHyojiHojoName8.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiHojoName8.TabIndex = 225
        Me.txtHyojiHojoName8.TabStop = False
        Me.txtHyojiHojoName8.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'uclZandakaKamokuNaibuID8
        '
        Me.uclZandakaKamokuNaibuID8.HojoGuideData = Nothing
        Me.uclZandakaKamokuNaibuID8.HojoModified = False
        Me.uclZandakaKamokuNaibuID8.KamokuGuideData = Nothing
        Me.uclZandakaKamokuNaibuID8.KamokuModified = False
        Me.uclZandakaKamokuNaibuID8.Location = New System.Drawing.Point(0, 133)
        Me.uclZandakaKamokuNaibuID8.Name = "uclZandakaKamokuNaibuID8"
        Me.uclZandakaKamokuNaibuID8.Size = New System.Drawing.Size(96, 20)
        Me.uclZandakaKamokuNaibuID8.TabIndex = 206
        Me.uclZandakaKamokuNaibuID8.Tag = "8"
        '
        'uclZandakaKamokuNaibuID9
        '
        Me.uclZandakaKamokuNaibuID9.HojoGuideData = Nothing
        Me.uclZandakaKamokuNaibuID9.HojoModified = False
        Me.uclZandakaKamokuNaibuID9.KamokuGuideData = Nothing
        Me.uclZandakaKamokuNaibuID9.KamokuModified = False
        Me.uclZandakaKamokuNaibuID9.Location = New System.Drawing.Point(0, 152)
        Me.uclZandakaKamokuNaibuID9.Name = "uclZandakaKamokuNaibuID9"
        Me.uclZandakaKamokuNaibuID9.Size = New System.Drawing.Size(96, 20)
        Me.uclZandakaKamokuNaibuID9.TabIndex = 208
        Me.uclZandakaKamokuNaibuID9.Tag = "9"
        '
        'txtHyojiHojoName7
        '
        Me.txtHyojiHojoName7.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiHojoName7.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiHojoName7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiHojoName7.Location = New System.Drawing.Point(229, 114)
        Me.txtHyojiHojoName7.Name = "txtHyojiHojoName7"
        Me.txtHyojiHojoName7.ReadOnly = True
        Me.txtHyojiHojoName7.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHyojiHojoName7.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiHojoName7.TabIndex = 223
        Me.txtHyojiHojoName7.TabStop = False
        Me.txtHyojiHojoName7.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'uclZandakaKamokuNaibuID10
        '
        Me.uclZandakaKamokuNaibuID10.HojoGuideData = Nothing
        Me.uclZandakaKamokuNaibuID10.HojoModified = False
        Me.uclZandakaKamokuNaibuID10.KamokuGuideData = Nothing
        Me.uclZandakaKamokuNaibuID10.KamokuModified = False
        Me.uclZandakaKamokuNaibuID10.Location = New System.Drawing.Point(0, 171)
        Me.uclZandakaKamokuNaibuID10.Name = "uclZandakaKamokuNaibuID10"
        Me.uclZandakaKamokuNaibuID10.Size = New System.Drawing.Size(96, 20)
        Me.uclZandakaKamokuNaibuID10.TabIndex = 210
        Me.uclZandakaKamokuNaibuID10.Tag = "10"
        '
        'txtHyojiHojoName6
        '
        Me.txtHyojiHojoName6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiHojoName6.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiHojoName6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiHojoName6.Location = New System.Drawing.Point(229, 95)
        Me.txtHyojiHojoName6.Name = "txtHyojiHojoName6"
        Me.txtHyojiHojoName6.ReadOnly = True
        Me.txtHyojiHojoName6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHyojiHojoName6.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiHojoName6.TabIndex = 221
        Me.txtHyojiHojoName6.TabStop = False
        Me.txtHyojiHojoName6.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'txtHyojiHojoName1
        '
        Me.txtHyojiHojoName1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiHojoName1.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiHojoName1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiHojoName1.Location = New System.Drawing.Point(229, 0)
        Me.txtHyojiHojoName1.Name = "txtHyojiHojoName1"
        Me.txtHyojiHojoName1.ReadOnly = True
        Me.txtHyojiHojoName1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHyojiHojoName1.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiHojoName1.TabIndex = 196
        Me.txtHyojiHojoName1.TabStop = False
        Me.txtHyojiHojoName1.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineColor = System.Drawing.Color.SteelBlue
        Me.JalnorexLine9.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dashed
        Me.JalnorexLine9.Location = New System.Drawing.Point(0, 38)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(352, 1)
        Me.JalnorexLine9.TabIndex = 216
        Me.JalnorexLine9.TabStop = False
        '
        'txtHyojiHojoName2
        '
        Me.txtHyojiHojoName2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiHojoName2.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiHojoName2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiHojoName2.Location = New System.Drawing.Point(229, 19)
        Me.txtHyojiHojoName2.Name = "txtHyojiHojoName2"
        Me.txtHyojiHojoName2.ReadOnly = True
        Me.txtHyojiHojoName2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHyojiHojoName2.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiHojoName2.TabIndex = 198
        Me.txtHyojiHojoName2.TabStop = False
        Me.txtHyojiHojoName2.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineColor = System.Drawing.Color.SteelBlue
        Me.JalnorexLine8.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dashed
        Me.JalnorexLine8.Location = New System.Drawing.Point(0, 76)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(352, 1)
        Me.JalnorexLine8.TabIndex = 215
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineColor = System.Drawing.Color.SteelBlue
        Me.JalnorexLine7.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dashed
        Me.JalnorexLine7.Location = New System.Drawing.Point(16, 0)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(1, 210)
        Me.JalnorexLine7.TabIndex = 214
        Me.JalnorexLine7.TabStop = False
        '
        'txtHyojiHojoName3
        '
        Me.txtHyojiHojoName3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiHojoName3.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiHojoName3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiHojoName3.Location = New System.Drawing.Point(229, 38)
        Me.txtHyojiHojoName3.Name = "txtHyojiHojoName3"
        Me.txtHyojiHojoName3.ReadOnly = True
        Me.txtHyojiHojoName3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHyojiHojoName3.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiHojoName3.TabIndex = 200
        Me.txtHyojiHojoName3.TabStop = False
        Me.txtHyojiHojoName3.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineColor = System.Drawing.Color.SteelBlue
        Me.JalnorexLine6.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dashed
        Me.JalnorexLine6.Location = New System.Drawing.Point(16, 95)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(336, 1)
        Me.JalnorexLine6.TabIndex = 219
        Me.JalnorexLine6.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineColor = System.Drawing.Color.SteelBlue
        Me.JalnorexLine5.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dashed
        Me.JalnorexLine5.Location = New System.Drawing.Point(16, 114)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(336, 1)
        Me.JalnorexLine5.TabIndex = 220
        Me.JalnorexLine5.TabStop = False
        '
        'txtHyojiHojoName4
        '
        Me.txtHyojiHojoName4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiHojoName4.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiHojoName4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiHojoName4.Location = New System.Drawing.Point(229, 57)
        Me.txtHyojiHojoName4.Name = "txtHyojiHojoName4"
        Me.txtHyojiHojoName4.ReadOnly = True
        Me.txtHyojiHojoName4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHyojiHojoName4.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiHojoName4.TabIndex = 202
        Me.txtHyojiHojoName4.TabStop = False
        Me.txtHyojiHojoName4.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineColor = System.Drawing.Color.SteelBlue
        Me.JalnorexLine4.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dashed
        Me.JalnorexLine4.Location = New System.Drawing.Point(16, 152)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(336, 1)
        Me.JalnorexLine4.TabIndex = 225
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineColor = System.Drawing.Color.SteelBlue
        Me.JalnorexLine3.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dashed
        Me.JalnorexLine3.Location = New System.Drawing.Point(16, 133)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(336, 1)
        Me.JalnorexLine3.TabIndex = 223
        Me.JalnorexLine3.TabStop = False
        '
        'txtHyojiHojoName5
        '
        Me.txtHyojiHojoName5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHyojiHojoName5.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHyojiHojoName5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHyojiHojoName5.Location = New System.Drawing.Point(229, 76)
        Me.txtHyojiHojoName5.Name = "txtHyojiHojoName5"
        Me.txtHyojiHojoName5.ReadOnly = True
        Me.txtHyojiHojoName5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHyojiHojoName5.Size = New System.Drawing.Size(136, 20)
        Me.txtHyojiHojoName5.TabIndex = 204
        Me.txtHyojiHojoName5.TabStop = False
        Me.txtHyojiHojoName5.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineColor = System.Drawing.Color.SteelBlue
        Me.JalnorexLine2.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dashed
        Me.JalnorexLine2.Location = New System.Drawing.Point(16, 171)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(336, 1)
        Me.JalnorexLine2.TabIndex = 222
        Me.JalnorexLine2.TabStop = False
        '
        'linKamokuHojoCode2
        '
        Me.linKamokuHojoCode2.LineColor = System.Drawing.Color.SteelBlue
        Me.linKamokuHojoCode2.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Dashed
        Me.linKamokuHojoCode2.Location = New System.Drawing.Point(208, 0)
        Me.linKamokuHojoCode2.Name = "linKamokuHojoCode2"
        Me.linKamokuHojoCode2.Size = New System.Drawing.Size(1, 324)
        Me.linKamokuHojoCode2.TabIndex = 213
        Me.linKamokuHojoCode2.TabStop = False
        '
        'lblHyojiName
        '
        Me.lblHyojiName.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHyojiName.Location = New System.Drawing.Point(256, 18)
        Me.lblHyojiName.Name = "lblHyojiName"
        Me.lblHyojiName.ReadOnly = True
        Me.lblHyojiName.Size = New System.Drawing.Size(70, 17)
        Me.lblHyojiName.TabIndex = 2
        Me.lblHyojiName.TabStop = False
        Me.lblHyojiName.Text = "表示名称"
        '
        'lblZandakaHojo
        '
        Me.lblZandakaHojo.BackColor = System.Drawing.SystemColors.Control
        Me.lblZandakaHojo.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblZandakaHojo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZandakaHojo.Location = New System.Drawing.Point(331, 18)
        Me.lblZandakaHojo.Name = "lblZandakaHojo"
        Me.lblZandakaHojo.ReadOnly = True
        Me.lblZandakaHojo.Size = New System.Drawing.Size(50, 17)
        Me.lblZandakaHojo.TabIndex = 4
        Me.lblZandakaHojo.TabStop = False
        Me.lblZandakaHojo.Text = "非表示"
        '
        'lblZandakaKamoku
        '
        Me.lblZandakaKamoku.BackColor = System.Drawing.SystemColors.Control
        Me.lblZandakaKamoku.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblZandakaKamoku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZandakaKamoku.Location = New System.Drawing.Point(91, 18)
        Me.lblZandakaKamoku.Name = "lblZandakaKamoku"
        Me.lblZandakaKamoku.ReadOnly = True
        Me.lblZandakaKamoku.Size = New System.Drawing.Size(114, 17)
        Me.lblZandakaKamoku.TabIndex = 1
        Me.lblZandakaKamoku.TabStop = False
        Me.lblZandakaKamoku.Text = "非表示"
        '
        'lblZandakaKamokuNaibuID
        '
        Me.lblZandakaKamokuNaibuID.BackColor = System.Drawing.SystemColors.Control
        Me.lblZandakaKamokuNaibuID.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblZandakaKamokuNaibuID.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZandakaKamokuNaibuID.Location = New System.Drawing.Point(0, 18)
        Me.lblZandakaKamokuNaibuID.Name = "lblZandakaKamokuNaibuID"
        Me.lblZandakaKamokuNaibuID.ReadOnly = True
        Me.lblZandakaKamokuNaibuID.Size = New System.Drawing.Size(91, 17)
        Me.lblZandakaKamokuNaibuID.TabIndex = 0
        Me.lblZandakaKamokuNaibuID.TabStop = False
        Me.lblZandakaKamokuNaibuID.Text = "非表示"
        '
    End Sub

End Class
