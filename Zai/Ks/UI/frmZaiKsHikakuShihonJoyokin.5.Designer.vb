Partial Class frmZaiKsHikakuShihonJoyokin
    Inherits Jalnorex.Ixvorio.Framework.UI.TreePageBase2

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'txtSonotaBunshoNaiyo
        '
        Me.txtSonotaBunshoNaiyo.Location = New System.Drawing.Point(14, 89)
        Me.txtSonotaBunshoNaiyo.MaxLength = 40
        Me.txtSonotaBunshoNaiyo.Name = "txtSonotaBunshoNaiyo"
        Me.txtSonotaBunshoNaiyo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonotaBunshoNaiyo.Size = New System.Drawing.Size(330, 24)
        Me.txtSonotaBunshoNaiyo.TabIndex = 5
        Me.txtSonotaBunshoNaiyo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtSonotaShihonJoyokinZenkihi
        '
        Me.txtSonotaShihonJoyokinZenkihi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSonotaShihonJoyokinZenkihi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 65536})
        Me.txtSonotaShihonJoyokinZenkihi.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtSonotaShihonJoyokinZenkihi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
        Me.txtSonotaShihonJoyokinZenkihi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaShihonJoyokinZenkihi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaShihonJoyokinZenkihi.Format = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0", "", "", "-", "", "0.0", "")
        Me.txtSonotaShihonJoyokinZenkihi.Location = New System.Drawing.Point(712, 60)
        Me.txtSonotaShihonJoyokinZenkihi.MaxValue = New Decimal(New Integer() {99999, 0, 0, 65536})
        Me.txtSonotaShihonJoyokinZenkihi.MinValue = New Decimal(New Integer() {99999, 0, 0, -2147418112})
        Me.txtSonotaShihonJoyokinZenkihi.Name = "txtSonotaShihonJoyokinZenkihi"
        Me.txtSonotaShihonJoyokinZenkihi.ReadOnly = True
        Me.txtSonotaShihonJoyokinZenkihi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonotaShihonJoyokinZenkihi.Size = New System.Drawing.Size(64, 24)
        Me.txtSonotaShihonJoyokinZenkihi.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.[Default], 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaShihonJoyokinZenkihi.TabIndex = 4
        Me.txtSonotaShihonJoyokinZenkihi.TabStop = False
        Me.txtSonotaShihonJoyokinZenkihi.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSonotaShihonJoyokinZenkihi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSonotaShihonJoyokinZenkihi.Value = New Decimal(New Integer() {0, 0, 0, 65536})
        '
        'txtSonotaShihonJoyokinSagaku
        '
        Me.txtSonotaShihonJoyokinSagaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSonotaShihonJoyokinSagaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonotaShihonJoyokinSagaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtSonotaShihonJoyokinSagaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSonotaShihonJoyokinSagaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaShihonJoyokinSagaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaShihonJoyokinSagaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSonotaShihonJoyokinSagaku.Location = New System.Drawing.Point(557, 60)
        Me.txtSonotaShihonJoyokinSagaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtSonotaShihonJoyokinSagaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtSonotaShihonJoyokinSagaku.Name = "txtSonotaShihonJoyokinSagaku"
        Me.txtSonotaShihonJoyokinSagaku.ReadOnly = True
        Me.txtSonotaShihonJoyokinSagaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonotaShihonJoyokinSagaku.Size = New System.Drawing.Size(152, 24)
        Me.txtSonotaShihonJoyokinSagaku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.[Default], 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaShihonJoyokinSagaku.TabIndex = 3
        Me.txtSonotaShihonJoyokinSagaku.TabStop = False
        Me.txtSonotaShihonJoyokinSagaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSonotaShihonJoyokinSagaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSonotaShihonJoyokinSagaku.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtSonotaZenkiShihonJoyokinKingaku
        '
        Me.txtSonotaZenkiShihonJoyokinKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSonotaZenkiShihonJoyokinKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonotaZenkiShihonJoyokinKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtSonotaZenkiShihonJoyokinKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSonotaZenkiShihonJoyokinKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaZenkiShihonJoyokinKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaZenkiShihonJoyokinKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSonotaZenkiShihonJoyokinKingaku.Location = New System.Drawing.Point(402, 60)
        Me.txtSonotaZenkiShihonJoyokinKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtSonotaZenkiShihonJoyokinKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtSonotaZenkiShihonJoyokinKingaku.Name = "txtSonotaZenkiShihonJoyokinKingaku"
        Me.txtSonotaZenkiShihonJoyokinKingaku.ReadOnly = True
        Me.txtSonotaZenkiShihonJoyokinKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonotaZenkiShihonJoyokinKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtSonotaZenkiShihonJoyokinKingaku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.[Default], 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaZenkiShihonJoyokinKingaku.TabIndex = 2
        Me.txtSonotaZenkiShihonJoyokinKingaku.TabStop = False
        Me.txtSonotaZenkiShihonJoyokinKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSonotaZenkiShihonJoyokinKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSonotaZenkiShihonJoyokinKingaku.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtSonotaTokiShihonJoyokinKingaku
        '
        Me.txtSonotaTokiShihonJoyokinKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSonotaTokiShihonJoyokinKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonotaTokiShihonJoyokinKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtSonotaTokiShihonJoyokinKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSonotaTokiShihonJoyokinKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaTokiShihonJoyokinKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaTokiShihonJoyokinKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtSonotaTokiShihonJoyokinKingaku.Location = New System.Drawing.Point(247, 60)
        Me.txtSonotaTokiShihonJoyokinKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtSonotaTokiShihonJoyokinKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtSonotaTokiShihonJoyokinKingaku.Name = "txtSonotaTokiShihonJoyokinKingaku"
        Me.txtSonotaTokiShihonJoyokinKingaku.ReadOnly = True
        Me.txtSonotaTokiShihonJoyokinKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonotaTokiShihonJoyokinKingaku.Size = New System.Drawing.Size(152, 24)
        Me.txtSonotaTokiShihonJoyokinKingaku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.[Default], 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaTokiShihonJoyokinKingaku.TabIndex = 1
        Me.txtSonotaTokiShihonJoyokinKingaku.TabStop = False
        Me.txtSonotaTokiShihonJoyokinKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSonotaTokiShihonJoyokinKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSonotaTokiShihonJoyokinKingaku.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtSonotaShihonJoyokinName
        '
        Me.txtSonotaShihonJoyokinName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaShihonJoyokinName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaShihonJoyokinName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSonotaShihonJoyokinName.Location = New System.Drawing.Point(14, 60)
        Me.txtSonotaShihonJoyokinName.MaxLength = 28
        Me.txtSonotaShihonJoyokinName.Name = "txtSonotaShihonJoyokinName"
        Me.txtSonotaShihonJoyokinName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonotaShihonJoyokinName.Size = New System.Drawing.Size(230, 24)
        Me.txtSonotaShihonJoyokinName.TabIndex = 0
        Me.txtSonotaShihonJoyokinName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblZenkihi2
        '
        Me.lblZenkihi2.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblZenkihi2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenkihi2.JustifyFull = True
        Me.lblZenkihi2.Location = New System.Drawing.Point(731, 41)
        Me.lblZenkihi2.Name = "lblZenkihi2"
        Me.lblZenkihi2.Size = New System.Drawing.Size(32, 16)
        Me.lblZenkihi2.TabIndex = 193
        Me.lblZenkihi2.Text = "(％)"
        '
        'lblZenkihi1
        '
        Me.lblZenkihi1.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblZenkihi1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenkihi1.JustifyFull = True
        Me.lblZenkihi1.Location = New System.Drawing.Point(721, 26)
        Me.lblZenkihi1.Name = "lblZenkihi1"
        Me.lblZenkihi1.Size = New System.Drawing.Size(52, 16)
        Me.lblZenkihi1.TabIndex = 192
        Me.lblZenkihi1.Text = "前期比"
        '
        'lblZenkihiZogengaku
        '
        Me.lblZenkihiZogengaku.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblZenkihiZogengaku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenkihiZogengaku.JustifyFull = True
        Me.lblZenkihiZogengaku.Location = New System.Drawing.Point(567, 33)
        Me.lblZenkihiZogengaku.Name = "lblZenkihiZogengaku"
        Me.lblZenkihiZogengaku.Size = New System.Drawing.Size(132, 16)
        Me.lblZenkihiZogengaku.TabIndex = 191
        Me.lblZenkihiZogengaku.Text = "前期比増減額"
        '
        'lblZenkiKingaku
        '
        Me.lblZenkiKingaku.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblZenkiKingaku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenkiKingaku.JustifyFull = True
        Me.lblZenkiKingaku.Location = New System.Drawing.Point(430, 33)
        Me.lblZenkiKingaku.Name = "lblZenkiKingaku"
        Me.lblZenkiKingaku.Size = New System.Drawing.Size(96, 16)
        Me.lblZenkiKingaku.TabIndex = 190
        Me.lblZenkiKingaku.Text = Zenki
        '
        'lblTokiKingaku
        '
        Me.lblTokiKingaku.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblTokiKingaku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiKingaku.JustifyFull = True
        Me.lblTokiKingaku.Location = New System.Drawing.Point(275, 33)
        Me.lblTokiKingaku.Name = "lblTokiKingaku"
        Me.lblTokiKingaku.Size = New System.Drawing.Size(96, 16)
        Me.lblTokiKingaku.TabIndex = 137
        Me.lblTokiKingaku.Text = Toki
        '
        'lblKamoku
        '
        Me.lblKamoku.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblKamoku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKamoku.JustifyFull = True
        Me.lblKamoku.Location = New System.Drawing.Point(49, 33)
        Me.lblKamoku.Name = "lblKamoku"
        Me.lblKamoku.Size = New System.Drawing.Size(160, 16)
        Me.lblKamoku.TabIndex = 134
        Me.lblKamoku.Text = "科目"
        '
        'line07
        '
        Me.line07.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Holizontal
        Me.line07.Location = New System.Drawing.Point(11, 397)
        Me.line07.Name = "line07"
        Me.line07.Size = New System.Drawing.Size(768, 1)
        Me.line07.TabIndex = 221
        Me.line07.TabStop = False
        '
        'line06
        '
        Me.line06.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Holizontal_Bold
        Me.line06.Location = New System.Drawing.Point(11, 86)
        Me.line06.Name = "line06"
        Me.line06.Size = New System.Drawing.Size(768, 30)
        Me.line06.TabIndex = 139
        Me.line06.TabStop = False
        '
        'line10
        '
        Me.line10.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.line10.Location = New System.Drawing.Point(710, 25)
        Me.line10.Name = "line10"
        Me.line10.Size = New System.Drawing.Size(1, 402)
        Me.line10.TabIndex = 189
        Me.line10.TabStop = False
        '
        'line09
        '
        Me.line09.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.line09.Location = New System.Drawing.Point(555, 25)
        Me.line09.Name = "line09"
        Me.line09.Size = New System.Drawing.Size(1, 402)
        Me.line09.TabIndex = 188
        Me.line09.TabStop = False
        '
        'line08
        '
        Me.line08.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.line08.Location = New System.Drawing.Point(400, 25)
        Me.line08.Name = "line08"
        Me.line08.Size = New System.Drawing.Size(1, 402)
        Me.line08.TabIndex = 187
        Me.line08.TabStop = False
        '
        'line04
        '
        Me.line04.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.line04.Location = New System.Drawing.Point(245, 25)
        Me.line04.Name = "line04"
        Me.line04.Size = New System.Drawing.Size(1, 402)
        Me.line04.TabIndex = 135
        Me.line04.TabStop = False
        '
        'line02
        '
        Me.line02.BackColor = System.Drawing.SystemColors.Control
        Me.line02.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Holizontal_Bold
        Me.line02.Location = New System.Drawing.Point(11, 24)
        Me.line02.Name = "line02"
        Me.line02.Size = New System.Drawing.Size(768, 34)
        Me.line02.TabIndex = 184
        Me.line02.TabStop = False
        '
        'line01
        '
        Me.line01.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Holizontal_Bold
        Me.line01.LineWidth = 2
        Me.line01.Location = New System.Drawing.Point(10, 23)
        Me.line01.Name = "line01"
        Me.line01.Size = New System.Drawing.Size(770, 405)
        Me.line01.TabIndex = 133
        Me.line01.TabStop = False
        '
        'frmZaiKsHikakuShihonJoyokin
        '
        Me.Controls.Add(Me.pnlHyoshi)
        Me.Controls.Add(Me.pnlZenkiKingaku)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmZaiKsHikakuShihonJoyokin"
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.pnlZenkiKingaku, 0)
        Me.Controls.SetChildIndex(Me.pnlHyoshi, 0)
        Me.pnlZenkiKingaku.ResumeLayout(False)
        Me.pnlHyoshi.ResumeLayout(False)
        CType(Me.txtSonotaJikiKurikoshiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaJikiKurikoshiZenkihi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaJikiKurikoshiSagaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaZenkiJikiKurikoshiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaTokiJikiKurikoshiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaSonotaNiniTsumitateZenkihi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaSonotaNiniTsumitateSagaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaZenkiSonotaNiniTsumitateKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaTokiSonotaNiniTsumitateKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaSonotaNiniTsumitateName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaBettoTsumitateZenkihi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaBettoTsumitateSagaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaZenkiBettoTsumitateKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaTokiBettoTsumitateKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaBettoTsumitateName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaTaishokuKyufuZenkihi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaTaishokuKyufuSagaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaZenkiTaishokuKyufuKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaTokiTaishokuKyufuKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaTaishokuKyufuName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaHaitoJunbiZenkihi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaHaitoJunbiSagaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaZenkiHaitoJunbiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaTokiHaitoJunbiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaHaitoJunbiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaAsshukuKanjoZenkihi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaAsshukuKanjoSagaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaZenkiAsshukuKanjoKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaTokiAsshukuKanjoKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaAsshukuKanjoName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaKaikaeShisanZenkihi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaKaikaeShisanSagaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaZenkiKaikaeShisanKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaTokiKaikaeShisanKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaKaikaeShisanName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaKoteiShisanZenkihi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaKoteiShisanSagaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaZenkiKoteiShisanKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaTokiKoteiShisanKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaKoteiShisanName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaTokuShokyakuZenkihi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaTokuShokyakuSagaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaZenkiTokuShokyakuKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaTokiTokuShokyakuKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaTokuShokyakuName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaKaigaiToshiZenkihi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaKaigaiToshiSagaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaZenkiKaigaiToshiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaTokiKaigaiToshiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaKaigaiToshiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaNiniTsumitateZenkihi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaNiniTsumitateSagaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaZenkiNiniTsumitateKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaTokiNiniTsumitateKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaNiniTsumitateName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaYakuinShoyoZenkihi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaYakuinShoyoSagaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaZenkiYakuinShoyoKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaTokiYakuinShoyoKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaYakuinShoyoName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaRiekiJunbiZenkihi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaRiekiJunbiSagaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaZenkiRiekiJunbiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaTokiRiekiJunbiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaRiekiJunbiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaBunshoNaiyo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaShihonJoyokinZenkihi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaShihonJoyokinSagaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaZenkiShihonJoyokinKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaTokiShihonJoyokinKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonotaShihonJoyokinName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
