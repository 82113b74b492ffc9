Partial Class frmZaiSwKinoSelect
    Inherits Zai.Fw.UI.frmZaiFwFormBase

    '''<summary>
    '''デザイナーサポートに必要なメソッドです。このメソッドの内容は、
    '''コード エディタを使って変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim appearance727 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance285 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance289 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        appearance727.BackColor = System.Drawing.SystemColors.Control
        appearance727.TextHAlignAsString = "Center"
        appearance727.TextVAlignAsString = "Middle"
        Me.lblZandakaKamoku.Appearance = appearance727
        Me.lblZandakaKamoku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblZandakaKamoku.Location = New System.Drawing.Point(0, 19)
        Me.lblZandakaKamoku.Name = "lblZandakaKamoku"
        Me.lblZandakaKamoku.Size = New System.Drawing.Size(40, 20)
        Me.lblZandakaKamoku.TabIndex = 211
        Me.lblZandakaKamoku.Text = "科目"
        appearance285.BackColor = System.Drawing.SystemColors.Control
        appearance285.TextHAlignAsString = "Center"
        appearance285.TextVAlignAsString = "Middle"
        Me.lblZandakaKamokuNaibuID.Appearance = appearance285
        Me.lblZandakaKamokuNaibuID.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblZandakaKamokuNaibuID.Location = New System.Drawing.Point(0, 19)
        Me.lblZandakaKamokuNaibuID.Name = "lblZandakaKamokuNaibuID"
        Me.lblZandakaKamokuNaibuID.Size = New System.Drawing.Size(95, 20)
        Me.lblZandakaKamokuNaibuID.TabIndex = 206
        Me.lblZandakaKamokuNaibuID.Text = "コード"
        Me.pnlZandakaDispEmbedPosition.Controls.Add(Me.optZandakaDispEmbedPosition2)
        Me.pnlZandakaDispEmbedPosition.Controls.Add(Me.optZandakaDispEmbedPosition3)
        Me.pnlZandakaDispEmbedPosition.Controls.Add(Me.uclZandakaDispEmbedPosition)
        Me.pnlZandakaDispEmbedPosition.Controls.Add(Me.optZandakaDispEmbedPosition0)
        Me.pnlZandakaDispEmbedPosition.Controls.Add(Me.optZandakaDispEmbedPosition1)
        Me.pnlZandakaDispEmbedPosition.Location = New System.Drawing.Point(16, 64)
        Me.pnlZandakaDispEmbedPosition.Name = "pnlZandakaDispEmbedPosition"
        Me.pnlZandakaDispEmbedPosition.Size = New System.Drawing.Size(386, 24)
        Me.pnlZandakaDispEmbedPosition.TabIndex = 2
        Me.pnlZandakaDispEmbedPosition.TabStop = True
        '
        'optZandakaDispEmbedPosition2
        '
        Me.optZandakaDispEmbedPosition2.Location = New System.Drawing.Point(268, 1)
        Me.optZandakaDispEmbedPosition2.Name = "optZandakaDispEmbedPosition2"
        Me.optZandakaDispEmbedPosition2.Size = New System.Drawing.Size(56, 20)
        Me.optZandakaDispEmbedPosition2.TabIndex = 3
        Me.optZandakaDispEmbedPosition2.TabStop = True
        Me.optZandakaDispEmbedPosition2.Text = "左下"
        '
        'optZandakaDispEmbedPosition3
        '
        Me.optZandakaDispEmbedPosition3.Location = New System.Drawing.Point(330, 1)
        Me.optZandakaDispEmbedPosition3.Name = "optZandakaDispEmbedPosition3"
        Me.optZandakaDispEmbedPosition3.Size = New System.Drawing.Size(56, 20)
        Me.optZandakaDispEmbedPosition3.TabIndex = 4
        Me.optZandakaDispEmbedPosition3.TabStop = True
        Me.optZandakaDispEmbedPosition3.Text = "右下"
        '
        'uclZandakaDispEmbedPosition
        '
        Me.uclZandakaDispEmbedPosition.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclZandakaDispEmbedPosition.Location = New System.Drawing.Point(0, 1)
        Me.uclZandakaDispEmbedPosition.Name = "uclZandakaDispEmbedPosition"
        Me.uclZandakaDispEmbedPosition.Size = New System.Drawing.Size(136, 20)
        Me.uclZandakaDispEmbedPosition.TabIndex = 2
        Me.uclZandakaDispEmbedPosition.TabStop = False
        Me.uclZandakaDispEmbedPosition.Text = "埋込位置"
        '
        'optZandakaDispEmbedPosition0
        '
        Me.optZandakaDispEmbedPosition0.Location = New System.Drawing.Point(144, 1)
        Me.optZandakaDispEmbedPosition0.Name = "optZandakaDispEmbedPosition0"
        Me.optZandakaDispEmbedPosition0.Size = New System.Drawing.Size(56, 20)
        Me.optZandakaDispEmbedPosition0.TabIndex = 0
        Me.optZandakaDispEmbedPosition0.TabStop = True
        Me.optZandakaDispEmbedPosition0.Text = "左上"
        '
        'optZandakaDispEmbedPosition1
        '
        Me.optZandakaDispEmbedPosition1.Location = New System.Drawing.Point(205, 1)
        Me.optZandakaDispEmbedPosition1.Name = "optZandakaDispEmbedPosition1"
        Me.optZandakaDispEmbedPosition1.Size = New System.Drawing.Size(56, 20)
        Me.optZandakaDispEmbedPosition1.TabIndex = 1
        Me.optZandakaDispEmbedPosition1.TabStop = True
        Me.optZandakaDispEmbedPosition1.Text = "右上"
        '
        'pnlZandakaDispPosition
        '
        Me.pnlZandakaDispPosition.Controls.Add(Me.uclZandakaDispPosition)
        Me.pnlZandakaDispPosition.Controls.Add(Me.optZandakaDispPosition0)
        Me.pnlZandakaDispPosition.Controls.Add(Me.optZandakaDispPosition1)
        Me.pnlZandakaDispPosition.Location = New System.Drawing.Point(16, 41)
        Me.pnlZandakaDispPosition.Name = "pnlZandakaDispPosition"
        Me.pnlZandakaDispPosition.Size = New System.Drawing.Size(386, 20)
        Me.pnlZandakaDispPosition.TabIndex = 1
        Me.pnlZandakaDispPosition.TabStop = True
        '
        'uclZandakaDispPosition
        '
        Me.uclZandakaDispPosition.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclZandakaDispPosition.Location = New System.Drawing.Point(0, 0)
        Me.uclZandakaDispPosition.Name = "uclZandakaDispPosition"
        Me.uclZandakaDispPosition.Size = New System.Drawing.Size(136, 20)
        Me.uclZandakaDispPosition.TabIndex = 2
        Me.uclZandakaDispPosition.TabStop = False
        Me.uclZandakaDispPosition.Text = "表示位置"
        '
        'optZandakaDispPosition0
        '
        Me.optZandakaDispPosition0.Location = New System.Drawing.Point(144, 0)
        Me.optZandakaDispPosition0.Name = "optZandakaDispPosition0"
        Me.optZandakaDispPosition0.Size = New System.Drawing.Size(115, 20)
        Me.optZandakaDispPosition0.TabIndex = 0
        Me.optZandakaDispPosition0.TabStop = True
        Me.optZandakaDispPosition0.Text = "ウィンドウ表示"
        '
        'optZandakaDispPosition1
        '
        Me.optZandakaDispPosition1.Location = New System.Drawing.Point(264, 0)
        Me.optZandakaDispPosition1.Name = "optZandakaDispPosition1"
        Me.optZandakaDispPosition1.Size = New System.Drawing.Size(86, 20)
        Me.optZandakaDispPosition1.TabIndex = 1
        Me.optZandakaDispPosition1.TabStop = True
        Me.optZandakaDispPosition1.Text = "画面埋込"
        '
        'linZandakaKamoku
        '
        Me.linZandakaKamoku.LineColor = System.Drawing.SystemColors.ControlDark
        Me.linZandakaKamoku.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.linZandakaKamoku.Location = New System.Drawing.Point(554, 299)
        Me.linZandakaKamoku.Name = "linZandakaKamoku"
        Me.linZandakaKamoku.Size = New System.Drawing.Size(1, 18)
        Me.linZandakaKamoku.TabIndex = 135
        Me.linZandakaKamoku.TabStop = False
        '
        'gpbShiwakeJishoKbn
        '
        Me.gpbShiwakeJishoKbn.Controls.Add(Me.optShiwakeJishoKbn1)
        Me.gpbShiwakeJishoKbn.Controls.Add(Me.optShiwakeJishoKbn0)
        Me.gpbShiwakeJishoKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearance289.ForeColor = System.Drawing.Color.Blue
        Me.gpbShiwakeJishoKbn.HeaderAppearance = appearance289
        Me.gpbShiwakeJishoKbn.Location = New System.Drawing.Point(16, 386)
        Me.gpbShiwakeJishoKbn.Name = "gpbShiwakeJishoKbn"
        Me.gpbShiwakeJishoKbn.Size = New System.Drawing.Size(418, 45)
        Me.gpbShiwakeJishoKbn.TabIndex = 7
        Me.gpbShiwakeJishoKbn.Text = "仕訳辞書"
        '
        'optShiwakeJishoKbn1
        '
        Me.optShiwakeJishoKbn1.Location = New System.Drawing.Point(160, 20)
        Me.optShiwakeJishoKbn1.Name = "optShiwakeJishoKbn1"
        Me.optShiwakeJishoKbn1.Size = New System.Drawing.Size(88, 20)
        Me.optShiwakeJishoKbn1.TabIndex = 1
        Me.optShiwakeJishoKbn1.TabStop = True
        Me.optShiwakeJishoKbn1.Text = "使用する"
        '
        'optShiwakeJishoKbn0
        '
        Me.optShiwakeJishoKbn0.Location = New System.Drawing.Point(16, 20)
        Me.optShiwakeJishoKbn0.Name = "optShiwakeJishoKbn0"
        Me.optShiwakeJishoKbn0.Size = New System.Drawing.Size(104, 20)
        Me.optShiwakeJishoKbn0.TabIndex = 0
        Me.optShiwakeJishoKbn0.TabStop = True
        Me.optShiwakeJishoKbn0.Text = "使用しない"
        '
        'gpbDenpyoNumberSaibanKbn
        '
        Me.gpbDenpyoNumberSaibanKbn.Controls.Add(Me.optDenpyoNumberSaibanKbn0)
        Me.gpbDenpyoNumberSaibanKbn.Controls.Add(Me.optDenpyoNumberSaibanKbn1)
        Me.gpbDenpyoNumberSaibanKbn.Controls.Add(Me.optDenpyoNumberSaibanKbn2)
        Me.gpbDenpyoNumberSaibanKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearance33.ForeColor = System.Drawing.Color.Blue
        Me.gpbDenpyoNumberSaibanKbn.HeaderAppearance = appearance33
        Me.gpbDenpyoNumberSaibanKbn.Location = New System.Drawing.Point(16, 141)
        Me.gpbDenpyoNumberSaibanKbn.Name = "gpbDenpyoNumberSaibanKbn"
        Me.gpbDenpyoNumberSaibanKbn.Size = New System.Drawing.Size(418, 45)
        Me.gpbDenpyoNumberSaibanKbn.TabIndex = 2
        Me.gpbDenpyoNumberSaibanKbn.Text = "伝票番号の自動採番方法"
        '
        'optDenpyoNumberSaibanKbn0
        '
        Me.optDenpyoNumberSaibanKbn0.Location = New System.Drawing.Point(16, 20)
        Me.optDenpyoNumberSaibanKbn0.Name = "optDenpyoNumberSaibanKbn0"
        Me.optDenpyoNumberSaibanKbn0.Size = New System.Drawing.Size(144, 20)
        Me.optDenpyoNumberSaibanKbn0.TabIndex = 0
        Me.optDenpyoNumberSaibanKbn0.TabStop = True
        Me.optDenpyoNumberSaibanKbn0.Text = "前伝票からの連番"
        '
        'optDenpyoNumberSaibanKbn1
        '
        Me.optDenpyoNumberSaibanKbn1.Location = New System.Drawing.Point(160, 20)
        Me.optDenpyoNumberSaibanKbn1.Name = "optDenpyoNumberSaibanKbn1"
        Me.optDenpyoNumberSaibanKbn1.Size = New System.Drawing.Size(88, 20)
        Me.optDenpyoNumberSaibanKbn1.TabIndex = 1
        Me.optDenpyoNumberSaibanKbn1.TabStop = True
        Me.optDenpyoNumberSaibanKbn1.Text = "月別連番"
        '
        'optDenpyoNumberSaibanKbn2
        '
        Me.optDenpyoNumberSaibanKbn2.Location = New System.Drawing.Point(272, 20)
        Me.optDenpyoNumberSaibanKbn2.Name = "optDenpyoNumberSaibanKbn2"
        Me.optDenpyoNumberSaibanKbn2.Size = New System.Drawing.Size(88, 20)
        Me.optDenpyoNumberSaibanKbn2.TabIndex = 2
        Me.optDenpyoNumberSaibanKbn2.TabStop = True
        Me.optDenpyoNumberSaibanKbn2.Text = "通期連番"
        '
        'optDelSlipDispKbn0
        '
        Me.optDelSlipDispKbn0.Location = New System.Drawing.Point(16, 20)
        Me.optDelSlipDispKbn0.Name = "optDelSlipDispKbn0"
        Me.optDelSlipDispKbn0.Size = New System.Drawing.Size(104, 20)
        Me.optDelSlipDispKbn0.TabIndex = 0
        Me.optDelSlipDispKbn0.TabStop = True
        Me.optDelSlipDispKbn0.Text = "表示しない"
        '
        'optDelSlipDispKbn1
        '
        Me.optDelSlipDispKbn1.Location = New System.Drawing.Point(160, 20)
        Me.optDelSlipDispKbn1.Name = "optDelSlipDispKbn1"
        Me.optDelSlipDispKbn1.Size = New System.Drawing.Size(88, 20)
        Me.optDelSlipDispKbn1.TabIndex = 1
        Me.optDelSlipDispKbn1.TabStop = True
        Me.optDelSlipDispKbn1.Text = "表示する"
        '
        'gpbDelSlipDispKbn
        '
        Me.gpbDelSlipDispKbn.Controls.Add(Me.optDelSlipDispKbn1)
        Me.gpbDelSlipDispKbn.Controls.Add(Me.optDelSlipDispKbn0)
        Me.gpbDelSlipDispKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearance32.ForeColor = System.Drawing.Color.Blue
        Me.gpbDelSlipDispKbn.HeaderAppearance = appearance32
        Me.gpbDelSlipDispKbn.Location = New System.Drawing.Point(16, 288)
        Me.gpbDelSlipDispKbn.Name = "gpbDelSlipDispKbn"
        Me.gpbDelSlipDispKbn.Size = New System.Drawing.Size(418, 45)
        Me.gpbDelSlipDispKbn.TabIndex = 5
        Me.gpbDelSlipDispKbn.Text = "削除伝票の表示設定"
        '
        'gpbImageDispPotision
        '
        Me.gpbImageDispPotision.Controls.Add(Me.chkImageDisplay)
        Me.gpbImageDispPotision.Controls.Add(Me.pnlImageDispPotision)
        Me.gpbImageDispPotision.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbImageDispPotision.HeaderAppearance = appearance1
        Me.gpbImageDispPotision.Location = New System.Drawing.Point(508, 43)
        Me.gpbImageDispPotision.Name = "gpbImageDispPotision"
        Me.gpbImageDispPotision.Size = New System.Drawing.Size(418, 64)
        Me.gpbImageDispPotision.TabIndex = 10
        Me.gpbImageDispPotision.Text = "証憑イメージ表示"
        '
        'chkImageDisplay
        '
        Me.chkImageDisplay.Location = New System.Drawing.Point(15, 41)
        Me.chkImageDisplay.Name = "chkImageDisplay"
        Me.chkImageDisplay.Size = New System.Drawing.Size(323, 19)
        Me.chkImageDisplay.TabIndex = 1
        Me.chkImageDisplay.Text = "証憑イメージ自動表示(BillOne請求書は除く)"
        '
        'pnlImageDispPotision
        '
        Me.pnlImageDispPotision.Controls.Add(Me.lblImageDispPotision)
        Me.pnlImageDispPotision.Controls.Add(Me.optImageDispPotision0)
        Me.pnlImageDispPotision.Controls.Add(Me.optImageDispPotision2)
        Me.pnlImageDispPotision.Controls.Add(Me.optImageDispPotision1)
        Me.pnlImageDispPotision.Location = New System.Drawing.Point(15, 18)
        Me.pnlImageDispPotision.Name = "pnlImageDispPotision"
        Me.pnlImageDispPotision.Size = New System.Drawing.Size(401, 23)
        Me.pnlImageDispPotision.TabIndex = 0
        '
        'lblImageDispPotision
        '
        Me.lblImageDispPotision.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblImageDispPotision.Location = New System.Drawing.Point(0, 2)
        Me.lblImageDispPotision.Name = "lblImageDispPotision"
        Me.lblImageDispPotision.Size = New System.Drawing.Size(70, 20)
        Me.lblImageDispPotision.TabIndex = 3
        Me.lblImageDispPotision.TabStop = False
        Me.lblImageDispPotision.Text = "表示位置"
        '
        'optImageDispPotision0
        '
        Me.optImageDispPotision0.Location = New System.Drawing.Point(76, 0)
        Me.optImageDispPotision0.Name = "optImageDispPotision0"
        Me.optImageDispPotision0.Size = New System.Drawing.Size(88, 20)
        Me.optImageDispPotision0.TabIndex = 0
        Me.optImageDispPotision0.TabStop = True
        Me.optImageDispPotision0.Text = "画面左側"
        '
        'optImageDispPotision2
        '
        Me.optImageDispPotision2.Location = New System.Drawing.Point(289, 0)
        Me.optImageDispPotision2.Name = "optImageDispPotision2"
        Me.optImageDispPotision2.Size = New System.Drawing.Size(110, 20)
        Me.optImageDispPotision2.TabIndex = 2
        Me.optImageDispPotision2.TabStop = True
        Me.optImageDispPotision2.Text = "ウィンドウ表示"
        '
        'optImageDispPotision1
        '
        Me.optImageDispPotision1.Location = New System.Drawing.Point(183, 0)
        Me.optImageDispPotision1.Name = "optImageDispPotision1"
        Me.optImageDispPotision1.Size = New System.Drawing.Size(88, 20)
        Me.optImageDispPotision1.TabIndex = 1
        Me.optImageDispPotision1.TabStop = True
        Me.optImageDispPotision1.Text = "画面右側"
        '
        'frmZaiSwKinoSelect
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1008, 697)
        Me.Controls.Add(Me.gpbImageDispPotision)
        Me.Controls.Add(Me.gpbZandakaDispKbn)
        Me.Controls.Add(Me.gpbDenpyoNumberSaibanKbn)
        Me.Controls.Add(Me.gpbShiwakeJishoKbn)
        Me.Controls.Add(Me.gpbShiwakeFontSize)
        Me.Controls.Add(Me.gpbShiwakeRowKbn)
        Me.Controls.Add(Me.gpbShiwakeSortNumber)
        Me.Controls.Add(Me.linZandakaKamoku)
        Me.Controls.Add(Me.gpbSuitouchoIchiranDispKbn)
        Me.Controls.Add(Me.gpbDelSlipDispKbn)
        Me.Controls.Add(Me.gpbTekiyoFuriganaSearchKbn)
        Me.Controls.Add(Me.gpbKanjoGuideSortNumber)
        Me.Controls.Add(Me.gpbTekiyoGuideSortNumber)
        Me.Controls.Add(Me.gpbShiwakeInputGuideDisp)
        Me.Name = "frmZaiSwKinoSelect"
        Me.Text = "機能選択"
        Me.Controls.SetChildIndex(Me.gpbShiwakeInputGuideDisp, 0)
        Me.Controls.SetChildIndex(Me.gpbTekiyoGuideSortNumber, 0)
        Me.Controls.SetChildIndex(Me.gpbKanjoGuideSortNumber, 0)
        Me.Controls.SetChildIndex(Me.gpbTekiyoFuriganaSearchKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbDelSlipDispKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbSuitouchoIchiranDispKbn, 0)
        Me.Controls.SetChildIndex(Me.linZandakaKamoku, 0)
        Me.Controls.SetChildIndex(Me.gpbShiwakeSortNumber, 0)
        Me.Controls.SetChildIndex(Me.gpbShiwakeRowKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbShiwakeFontSize, 0)
        Me.Controls.SetChildIndex(Me.gpbShiwakeJishoKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbDenpyoNumberSaibanKbn, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.Controls.SetChildIndex(Me.gpbZandakaDispKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbImageDispPotision, 0)
        CType(Me.gpbShiwakeFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShiwakeFontSize.ResumeLayout(False)
        CType(Me.gpbShiwakeRowKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShiwakeRowKbn.ResumeLayout(False)
        CType(Me.gpbShiwakeSortNumber, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShiwakeSortNumber.ResumeLayout(False)
        CType(Me.gpbSuitouchoIchiranDispKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSuitouchoIchiranDispKbn.ResumeLayout(False)
        CType(Me.gpbTekiyoFuriganaSearchKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbTekiyoFuriganaSearchKbn.ResumeLayout(False)
        CType(Me.gpbKanjoGuideSortNumber, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKanjoGuideSortNumber.ResumeLayout(False)
        CType(Me.gpbTekiyoGuideSortNumber, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbTekiyoGuideSortNumber.ResumeLayout(False)
        CType(Me.gpbShiwakeInputGuideDisp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShiwakeInputGuideDisp.ResumeLayout(False)
        Me.pnlKanjoGuideDispKbn.ResumeLayout(False)
        Me.pnlHojoGuideDispKbn.ResumeLayout(False)
        Me.pnlBumonGuideDispKbn.ResumeLayout(False)
        Me.pnlTekiyoGuideDispKbn.ResumeLayout(False)
        Me.pnlShohizeiGuideDispKbn.ResumeLayout(False)
        Me.pnlZandakaDispKbn.ResumeLayout(False)
        CType(Me.gpbZandakaDispKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbZandakaDispKbn.ResumeLayout(False)
        Me.pnlZandakaDispKamoku.ResumeLayout(False)
        Me.pnlZandakaList.ResumeLayout(False)
        CType(Me.txtHyojiName1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyojiName8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyojiName7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyojiName6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyojiName2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyojiName3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyojiName4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyojiName5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyojiHojoName17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyojiName17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyojiHojoName16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyojiName16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyojiHojoName15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyojiName15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyojiHojoName14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyojiName14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyojiHojoName13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyojiName13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyojiHojoName12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyojiName12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyojiHojoName11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyojiName11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyojiHojoName10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyojiName10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyojiHojoName9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyojiName9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyojiHojoName8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyojiHojoName7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyojiHojoName6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyojiHojoName1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyojiHojoName2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyojiHojoName3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyojiHojoName4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHyojiHojoName5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkOptimumFont, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlZandakaDispEmbedPosition.ResumeLayout(False)
        Me.pnlZandakaDispPosition.ResumeLayout(False)
        CType(Me.gpbShiwakeJishoKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShiwakeJishoKbn.ResumeLayout(False)
        CType(Me.gpbDenpyoNumberSaibanKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbDenpyoNumberSaibanKbn.ResumeLayout(False)
        CType(Me.gpbDelSlipDispKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbDelSlipDispKbn.ResumeLayout(False)
        CType(Me.gpbImageDispPotision, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbImageDispPotision.ResumeLayout(False)
        CType(Me.chkImageDisplay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlImageDispPotision.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
