Partial Public Class frmZaiKsHikakuRiekikinShobun
    Inherits Jalnorex.Ixvorio.Framework.UI.TreePageBase2

    '''<summary>
    ''' Windows フォーム デザイナで必要です。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        '
        'lblZenkihi2
        '
        Me.lblZenkihi2.Size = New Size(32, 16)
        Me.lblZenkihi2.TabIndex = 193
        Me.lblZenkihi2.Text = "(％)"
        '
        'lblZenkihi1
        '
        Me.lblZenkihi1.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblZenkihi1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenkihi1.JustifyFull = True
        Me.lblZenkihi1.Location = New Point(720, 38)
        Me.lblZenkihi1.Name = "lblZenkihi1"
        Me.lblZenkihi1.Size = New Size(52, 16)
        Me.lblZenkihi1.TabIndex = 192
        Me.lblZenkihi1.Text = "前期比"
        '
        'lblZenkihiZogengaku
        '
        Me.lblZenkihiZogengaku.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblZenkihiZogengaku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenkihiZogengaku.JustifyFull = True
        Me.lblZenkihiZogengaku.Location = New Point(567, 45)
        Me.lblZenkihiZogengaku.Name = "lblZenkihiZogengaku"
        Me.lblZenkihiZogengaku.Size = New Size(132, 16)
        Me.lblZenkihiZogengaku.TabIndex = 191
        Me.lblZenkihiZogengaku.Text = "前期比増減額"
        '
        'lblZenkiKingaku
        '
        Me.lblZenkiKingaku.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblZenkiKingaku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenkiKingaku.JustifyFull = True
        Me.lblZenkiKingaku.Location = New Point(430, 45)
        Me.lblZenkiKingaku.Name = "lblZenkiKingaku"
        Me.lblZenkiKingaku.Size = New Size(96, 16)
        Me.lblZenkiKingaku.TabIndex = 190
        Me.lblZenkiKingaku.Text = Zenki
        '
        'lblTokiKingaku
        '
        Me.lblTokiKingaku.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblTokiKingaku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiKingaku.JustifyFull = True
        Me.lblTokiKingaku.Location = New Point(275, 45)
        Me.lblTokiKingaku.Name = "lblTokiKingaku"
        Me.lblTokiKingaku.Size = New Size(96, 16)
        Me.lblTokiKingaku.TabIndex = 137
        Me.lblTokiKingaku.Text = Toki
        '
        'lblKamoku
        '
        Me.lblKamoku.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblKamoku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKamoku.JustifyFull = True
        Me.lblKamoku.Location = New Point(49, 45)
        Me.lblKamoku.Name = "lblKamoku"
        Me.lblKamoku.Size = New Size(160, 16)
        Me.lblKamoku.TabIndex = 134
        Me.lblKamoku.Text = "科目"
        '
        'line07
        '
        Me.line07.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.line07.Location = New Point(11, 651)
        Me.line07.Name = "line07"
        Me.line07.Size = New Size(768, 1)
        Me.line07.TabIndex = 221
        Me.line07.TabStop = False
        '
        'line06
        '
        Me.line06.LineType = Framework.UI.JalnorexLine.LineTypes.Doubles
        Me.line06.Location = New Point(11, 340)
        Me.line06.Name = "line06"
        Me.line06.Size = New Size(768, 30)
        Me.line06.TabIndex = 139
        Me.line06.TabStop = False
        '
        'line05
        '
        Me.line05.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.line05.Location = New Point(11, 311)
        Me.line05.Name = "line05"
        Me.line05.Size = New Size(768, 1)
        Me.line05.TabIndex = 159
        Me.line05.TabStop = False
        '
        'line03
        '
        Me.line03.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.line03.Location = New Point(11, 98)
        Me.line03.Name = "line03"
        Me.line03.Size = New Size(768, 1)
        Me.line03.TabIndex = 136
        Me.line03.TabStop = False
        '
        'line10
        '
        Me.line10.LineType = Framework.UI.JalnorexLine.LineTypes.VerticalDots
        Me.line10.Location = New Point(710, 37)
        Me.line10.Name = "line10"
        Me.line10.Size = New Size(1, 643)
        Me.line10.TabIndex = 189
        Me.line10.TabStop = False
        '
        'line09
        '
        Me.line09.LineType = Framework.UI.JalnorexLine.LineTypes.VerticalDots
        Me.line09.Location = New Point(555, 37)
        Me.line09.Name = "line09"
        Me.line09.Size = New Size(1, 643)
        Me.line09.TabIndex = 188
        Me.line09.TabStop = False
        '
        'line08
        '
        Me.line08.LineType = Framework.UI.JalnorexLine.LineTypes.VerticalDots
        Me.line08.Location = New Point(400, 37)
        Me.line08.Name = "line08"
        Me.line08.Size = New Size(1, 643)
        Me.line08.TabIndex = 187
        Me.line08.TabStop = False
        '
        'line04
        '
        Me.line04.LineType = Framework.UI.JalnorexLine.LineTypes.VerticalDots
        Me.line04.Location = New Point(245, 37)
        Me.line04.Name = "line04"
        Me.line04.Size = New Size(1, 643)
        Me.line04.TabIndex = 135
        Me.line04.TabStop = False
        '
        'line02
        '
        Me.line02.BackColor = System.Drawing.SystemColors.Control
        Me.line02.LineType = Framework.UI.JalnorexLine.LineTypes.Doubles
        Me.line02.Location = New Point(11, 36)
        Me.line02.Name = "line02"
        Me.line02.Size = New Size(768, 34)
        Me.line02.TabIndex = 184
        Me.line02.TabStop = False
        '
        'line01
        '
        Me.line01.LineType = Framework.UI.JalnorexLine.LineTypes.Doubles
        Me.line01.LineWidth = 2
        Me.line01.Location = New Point(10, 35)
        Me.line01.Name = "line01"
        Me.line01.Size = New Size(770, 647)
        Me.line01.TabIndex = 133
        Me.line01.TabStop = False
        '
        'uclZenkiKingaku
        '
        Me.uclZenkiKingaku.Location = New Point(0, 0)
        Me.uclZenkiKingaku.Name = "uclZenkiKingaku"
        Me.uclZenkiKingaku.Size = New Size(96, 24)
        Me.uclZenkiKingaku.TabIndex = 0
        Me.uclZenkiKingaku.TabStop = False
        Me.uclZenkiKingaku.Text = "前期の金額"
        '
        'pnlZenkiKingaku
        '
        Me.pnlZenkiKingaku.Controls.Add(Me.optZenkidogetsu)
        Me.pnlZenkiKingaku.Controls.Add(Me.optZenkimatsu)
        Me.pnlZenkiKingaku.Controls.Add(Me.uclZenkiKingaku)
        Me.pnlZenkiKingaku.Location = New Point(545, 22)
        Me.pnlZenkiKingaku.Name = "pnlZenkiKingaku"
        Me.pnlZenkiKingaku.Size = New Size(288, 24)
        Me.pnlZenkiKingaku.TabIndex = 1
        '
        'optZenkidogetsu
        '
        Me.optZenkidogetsu.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optZenkidogetsu.Location = New Point(184, 0)
        Me.optZenkidogetsu.Name = "optZenkidogetsu"
        Me.optZenkidogetsu.Size = New Size(88, 24)
        Me.optZenkidogetsu.TabIndex = 2
        Me.optZenkidogetsu.Text = "前期同月"
        '
        'optZenkimatsu
        '
        Me.optZenkimatsu.Checked = True
        Me.optZenkimatsu.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optZenkimatsu.Location = New Point(104, 0)
        Me.optZenkimatsu.Name = "optZenkimatsu"
        Me.optZenkimatsu.Size = New Size(80, 24)
        Me.optZenkimatsu.TabIndex = 1
        Me.optZenkimatsu.TabStop = True
        Me.optZenkimatsu.Text = "前期末"
        '
        'frmZaiKsHikakuRiekikinShobun
        '
        Me.Controls.Add(Me.pnlHyoshi)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Controls.Add(Me.pnlZenkiKingaku)
        Me.Name = "frmZaiKsHikakuRiekikinShobun"
        Me.Controls.SetChildIndex(Me.pnlZenkiKingaku, 0)
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.pnlHyoshi, 0)
        Me.pnlHyoshi.ResumeLayout(False)
        CType(Me.txtTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiKurikoshiZenkihi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiKurikoshiSagaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiZenkiKurikoshiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTokiKurikoshiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiKurikoshiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiSonotaNiniTsumitateZenkihi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiSonotaNiniTsumitateSagaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiZenkiSonotaNiniTsumitateKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTokiSonotaNiniTsumitateKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiSonotaNiniTsumitateName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiBettoTsumitateZenkihi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiBettoTsumitateSagaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiZenkiBettoTsumitateKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTokiBettoTsumitateKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiBettoTsumitateName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTaishokuKyufuZenkihi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTaishokuKyufuSagaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiZenkiTaishokuKyufuKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTokiTaishokuKyufuKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTaishokuKyufuName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiHaitoJunbiZenkihi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiHaitoJunbiSagaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiZenkiHaitoJunbiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTokiHaitoJunbiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiHaitoJunbiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiAsshukuKanjoZenkihi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiAsshukuKanjoSagaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiZenkiAsshukuKanjoKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTokiAsshukuKanjoKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiAsshukuKanjoName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiKaikaeShisanZenkihi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiKaikaeShisanSagaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiZenkiKaikaeShisanKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTokiKaikaeShisanKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiKaikaeShisanName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiKoteiShisanZenkihi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiKoteiShisanSagaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiZenkiKoteiShisanKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTokiKoteiShisanKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiKoteiShisanName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTokuShokyakuZenkihi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTokuShokyakuSagaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiZenkiTokuShokyakuKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTokiTokuShokyakuKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTokuShokyakuName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiKaigaiToshiZenkihi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiKaigaiToshiSagaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiZenkiKaigaiToshiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTokiKaigaiToshiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiKaigaiToshiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiNiniTsumitateZenkihi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiNiniTsumitateSagaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiZenkiNiniTsumitateKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTokiNiniTsumitateKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiNiniTsumitateName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiYakuinShoyoZenkihi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiYakuinShoyoSagaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiZenkiYakuinShoyoKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTokiYakuinShoyoKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiYakuinShoyoName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiRiekiJunbiZenkihi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiRiekiJunbiSagaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiZenkiRiekiJunbiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTokiRiekiJunbiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiRiekiJunbiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiBunshoNaiyo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTotalZenkihi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTotalSagaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiZenkiTotalKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTokiTotalKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTotalName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiBettoTsumitateTorikuzushiZenkihi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiBettoTsumitateTorikuzushiSagaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiZenkiBettoTsumitateTorikuzushiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTokiBettoTsumitateTorikuzushiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiBettoTsumitateTorikuzushiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTaishokuKyufuTorikuzushiZenkihi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTaishokuKyufuTorikuzushiSagaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiZenkiTaishokuKyufuTorikuzushiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTokiTaishokuKyufuTorikuzushiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTaishokuKyufuTorikuzushiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiHaitoJunbiTorikuzushiZenkihi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiHaitoJunbiTorikuzushiSagaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiZenkiHaitoJunbiTorikuzushiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTokiHaitoJunbiTorikuzushiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiHaitoJunbiTorikuzushiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiAsshukuKanjoTorikuzushiZenkihi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiAsshukuKanjoTorikuzushiSagaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiZenkiAsshukuKanjoTorikuzushiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTokiAsshukuKanjoTorikuzushiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiAsshukuKanjoTorikuzushiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiKaikaeShisanTorikuzushiZenkihi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiKaikaeShisanTorikuzushiSagaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiZenkiKaikaeShisanTorikuzushiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTokiKaikaeShisanTorikuzushiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiKaikaeShisanTorikuzushiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiKoteiShisanTorikuzushiZenkihi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiKoteiShisanTorikuzushiSagaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiZenkiKoteiShisanTorikuzushiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTokiKoteiShisanTorikuzushiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiKoteiShisanTorikuzushiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTokuShokyakuTorikuzushiZenkihi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTokuShokyakuTorikuzushiSagaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiZenkiTokuShokyakuTorikuzushiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTokiTokuShokyakuTorikuzushiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTokuShokyakuTorikuzushiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiKaigaiToshiTorikuzushiZenkihi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiKaigaiToshiTorikuzushiSagaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiZenkiKaigaiToshiTorikuzushiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTokiKaigaiToshiTorikuzushiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiKaigaiToshiTorikuzushiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiNiniTsumitateTorikuzushiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiMishobunRiekiZenkihi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiMishobunRiekiSagaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiZenkiMishobunRiekiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTokiMishobunRiekiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTokiMishobunRiekiName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlZenkiKingaku.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
