Partial Class frmZaiSwZaimu2InputSettei
    Inherits Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblKariBumon
        '
        Me.lblKariBumon.TabIndex = 4
        Me.lblKariBumon.Text = "ｺｰﾄﾞ"
        '
        'lblTekiyo
        '
        appearance47.ForeColor = System.Drawing.Color.White
        appearance47.TextHAlignAsString = "Center"
        appearance47.TextVAlignAsString = "Middle"
        Me.lblTekiyo.Appearance = appearance47
        Me.lblTekiyo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTekiyo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTekiyo.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTekiyo.JustifyFull = True
        Me.lblTekiyo.JustifyPaddingLeft = 90
        Me.lblTekiyo.JustifyPaddingRight = 90
        Me.lblTekiyo.Location = New System.Drawing.Point(676, 0)
        Me.lblTekiyo.Name = "lblTekiyo"
        Me.lblTekiyo.Size = New System.Drawing.Size(294, 29)
        Me.lblTekiyo.TabIndex = 16
        Me.lblTekiyo.Text = "摘要"
        '
        'lblDenpyoDateMonth
        '
        appearance48.ForeColor = System.Drawing.Color.White
        appearance48.TextHAlignAsString = "Center"
        appearance48.TextVAlignAsString = "Middle"
        Me.lblDenpyoDateMonth.Appearance = appearance48
        Me.lblDenpyoDateMonth.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblDenpyoDateMonth.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblDenpyoDateMonth.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDenpyoDateMonth.Location = New System.Drawing.Point(73, 0)
        Me.lblDenpyoDateMonth.Name = "lblDenpyoDateMonth"
        Me.lblDenpyoDateMonth.Size = New System.Drawing.Size(24, 29)
        Me.lblDenpyoDateMonth.TabIndex = 1
        Me.lblDenpyoDateMonth.Text = "月"
        '
        'lblKashiInputKbn
        '
        appearance49.ForeColor = System.Drawing.Color.White
        appearance49.TextHAlignAsString = "Center"
        appearance49.TextVAlignAsString = "Middle"
        Me.lblKashiInputKbn.Appearance = appearance49
        Me.lblKashiInputKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKashiInputKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKashiInputKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKashiInputKbn.Location = New System.Drawing.Point(369, 28)
        Me.lblKashiInputKbn.Name = "lblKashiInputKbn"
        Me.lblKashiInputKbn.Size = New System.Drawing.Size(40, 23)
        Me.lblKashiInputKbn.TabIndex = 11
        Me.lblKashiInputKbn.Text = "入力"
        '
        'lblKashi
        '
        appearance50.ForeColor = System.Drawing.Color.White
        appearance50.TextHAlignAsString = "Center"
        appearance50.TextVAlignAsString = "Middle"
        Me.lblKashi.Appearance = appearance50
        Me.lblKashi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKashi.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKashi.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKashi.JustifyFull = True
        Me.lblKashi.JustifyPaddingLeft = 60
        Me.lblKashi.JustifyPaddingRight = 60
        Me.lblKashi.Location = New System.Drawing.Point(330, 0)
        Me.lblKashi.Name = "lblKashi"
        Me.lblKashi.Size = New System.Drawing.Size(212, 29)
        Me.lblKashi.TabIndex = 9
        Me.lblKashi.Text = "貸方"
        '
        'lblKashiZeiritsuKbn
        '
        appearance51.ForeColor = System.Drawing.Color.White
        appearance51.TextHAlignAsString = "Center"
        appearance51.TextVAlignAsString = "Middle"
        Me.lblKashiZeiritsuKbn.Appearance = appearance51
        Me.lblKashiZeiritsuKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKashiZeiritsuKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKashiZeiritsuKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKashiZeiritsuKbn.Location = New System.Drawing.Point(408, 28)
        Me.lblKashiZeiritsuKbn.Name = "lblKashiZeiritsuKbn"
        Me.lblKashiZeiritsuKbn.Size = New System.Drawing.Size(56, 23)
        Me.lblKashiZeiritsuKbn.TabIndex = 12
        Me.lblKashiZeiritsuKbn.Text = "税率"
        '
        'lblKariSeikyuKbn
        '
        appearance52.ForeColor = System.Drawing.Color.White
        appearance52.TextHAlignAsString = "Center"
        appearance52.TextVAlignAsString = "Middle"
        Me.lblKariSeikyuKbn.Appearance = appearance52
        Me.lblKariSeikyuKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKariSeikyuKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKariSeikyuKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKariSeikyuKbn.Location = New System.Drawing.Point(291, 28)
        Me.lblKariSeikyuKbn.Name = "lblKariSeikyuKbn"
        Me.lblKariSeikyuKbn.Size = New System.Drawing.Size(40, 23)
        Me.lblKariSeikyuKbn.TabIndex = 8
        Me.lblKariSeikyuKbn.Text = "請求"
        '
        'lblKashiBumon
        '
        appearance53.ForeColor = System.Drawing.Color.White
        appearance53.TextHAlignAsString = "Center"
        appearance53.TextVAlignAsString = "Middle"
        Me.lblKashiBumon.Appearance = appearance53
        Me.lblKashiBumon.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKashiBumon.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKashiBumon.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKashiBumon.Location = New System.Drawing.Point(330, 28)
        Me.lblKashiBumon.Name = "lblKashiBumon"
        Me.lblKashiBumon.Size = New System.Drawing.Size(40, 23)
        Me.lblKashiBumon.TabIndex = 10
        Me.lblKashiBumon.Text = "ｺｰﾄﾞ"
        '
        'lblKashiSeikyuKbn
        '
        appearance54.ForeColor = System.Drawing.Color.White
        appearance54.TextHAlignAsString = "Center"
        appearance54.TextVAlignAsString = "Middle"
        Me.lblKashiSeikyuKbn.Appearance = appearance54
        Me.lblKashiSeikyuKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKashiSeikyuKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKashiSeikyuKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKashiSeikyuKbn.Location = New System.Drawing.Point(502, 28)
        Me.lblKashiSeikyuKbn.Name = "lblKashiSeikyuKbn"
        Me.lblKashiSeikyuKbn.Size = New System.Drawing.Size(40, 23)
        Me.lblKashiSeikyuKbn.TabIndex = 14
        Me.lblKashiSeikyuKbn.Text = "請求"
        '
        'lblKashiKazeiKbn
        '
        appearance55.ForeColor = System.Drawing.Color.White
        appearance55.TextHAlignAsString = "Center"
        appearance55.TextVAlignAsString = "Middle"
        Me.lblKashiKazeiKbn.Appearance = appearance55
        Me.lblKashiKazeiKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKashiKazeiKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKashiKazeiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKashiKazeiKbn.Location = New System.Drawing.Point(463, 28)
        Me.lblKashiKazeiKbn.Name = "lblKashiKazeiKbn"
        Me.lblKashiKazeiKbn.Size = New System.Drawing.Size(40, 23)
        Me.lblKashiKazeiKbn.TabIndex = 13
        Me.lblKashiKazeiKbn.Text = "課区"
        '
        'lblKariKazeiKbn
        '
        appearance56.ForeColor = System.Drawing.Color.White
        appearance56.TextHAlignAsString = "Center"
        appearance56.TextVAlignAsString = "Middle"
        Me.lblKariKazeiKbn.Appearance = appearance56
        Me.lblKariKazeiKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKariKazeiKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKariKazeiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKariKazeiKbn.Location = New System.Drawing.Point(252, 28)
        Me.lblKariKazeiKbn.Name = "lblKariKazeiKbn"
        Me.lblKariKazeiKbn.Size = New System.Drawing.Size(40, 23)
        Me.lblKariKazeiKbn.TabIndex = 7
        Me.lblKariKazeiKbn.Text = "課区"
        '
        'lblKariZeiritsuKbn
        '
        appearance57.ForeColor = System.Drawing.Color.White
        appearance57.TextHAlignAsString = "Center"
        appearance57.TextVAlignAsString = "Middle"
        Me.lblKariZeiritsuKbn.Appearance = appearance57
        Me.lblKariZeiritsuKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKariZeiritsuKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKariZeiritsuKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKariZeiritsuKbn.Location = New System.Drawing.Point(197, 28)
        Me.lblKariZeiritsuKbn.Name = "lblKariZeiritsuKbn"
        Me.lblKariZeiritsuKbn.Size = New System.Drawing.Size(56, 23)
        Me.lblKariZeiritsuKbn.TabIndex = 6
        Me.lblKariZeiritsuKbn.Text = "税率"
        '
        'lblSyohizeiGaku
        '
        appearance58.ForeColor = System.Drawing.Color.White
        appearance58.TextHAlignAsString = "Center"
        appearance58.TextVAlignAsString = "Middle"
        Me.lblSyohizeiGaku.Appearance = appearance58
        Me.lblSyohizeiGaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblSyohizeiGaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSyohizeiGaku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSyohizeiGaku.Location = New System.Drawing.Point(541, 28)
        Me.lblSyohizeiGaku.Name = "lblSyohizeiGaku"
        Me.lblSyohizeiGaku.Size = New System.Drawing.Size(136, 23)
        Me.lblSyohizeiGaku.TabIndex = 14
        Me.lblSyohizeiGaku.Text = "消費税額"
        '
        'lblKakuchoTekiyo
        '
        appearance59.ForeColor = System.Drawing.Color.White
        appearance59.TextHAlignAsString = "Center"
        appearance59.TextVAlignAsString = "Middle"
        Me.lblKakuchoTekiyo.Appearance = appearance59
        Me.lblKakuchoTekiyo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKakuchoTekiyo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKakuchoTekiyo.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakuchoTekiyo.Location = New System.Drawing.Point(676, 28)
        Me.lblKakuchoTekiyo.Name = "lblKakuchoTekiyo"
        Me.lblKakuchoTekiyo.Size = New System.Drawing.Size(123, 23)
        Me.lblKakuchoTekiyo.TabIndex = 14
        Me.lblKakuchoTekiyo.Text = "帳簿のみ保存の特例"
        '
        'lblFusen
        '
        appearance60.ForeColor = System.Drawing.Color.White
        appearance60.TextHAlignAsString = "Center"
        appearance60.TextVAlignAsString = "Middle"
        Me.lblFusen.Appearance = appearance60
        Me.lblFusen.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblFusen.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFusen.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFusen.Location = New System.Drawing.Point(881, 28)
        Me.lblFusen.Name = "lblFusen"
        Me.lblFusen.Size = New System.Drawing.Size(40, 23)
        Me.lblFusen.TabIndex = 14
        Me.lblFusen.Text = "付箋"
        '
        'lblKakuninMark
        '
        appearance61.ForeColor = System.Drawing.Color.White
        appearance61.TextHAlignAsString = "Center"
        appearance61.TextVAlignAsString = "Middle"
        Me.lblKakuninMark.Appearance = appearance61
        Me.lblKakuninMark.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKakuninMark.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKakuninMark.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakuninMark.Location = New System.Drawing.Point(920, 28)
        Me.lblKakuninMark.Name = "lblKakuninMark"
        Me.lblKakuninMark.Size = New System.Drawing.Size(50, 23)
        Me.lblKakuninMark.TabIndex = 14
        Me.lblKakuninMark.Text = "確ﾏｰｸ"
        '
        'lblDeleteKbn
        '
        appearance62.ForeColor = System.Drawing.Color.White
        appearance62.TextHAlignAsString = "Center"
        appearance62.TextVAlignAsString = "Middle"
        Me.lblDeleteKbn.Appearance = appearance62
        Me.lblDeleteKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblDeleteKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblDeleteKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDeleteKbn.Location = New System.Drawing.Point(0, 0)
        Me.lblDeleteKbn.Name = "lblDeleteKbn"
        Me.lblDeleteKbn.Size = New System.Drawing.Size(21, 29)
        Me.lblDeleteKbn.TabIndex = 4
        Me.lblDeleteKbn.Text = "削"
        '
        'lblKessanKbn
        '
        appearance63.ForeColor = System.Drawing.Color.White
        appearance63.TextHAlignAsString = "Center"
        appearance63.TextVAlignAsString = "Middle"
        Me.lblKessanKbn.Appearance = appearance63
        Me.lblKessanKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKessanKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKessanKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKessanKbn.Location = New System.Drawing.Point(0, 28)
        Me.lblKessanKbn.Name = "lblKessanKbn"
        Me.lblKessanKbn.Size = New System.Drawing.Size(21, 23)
        Me.lblKessanKbn.TabIndex = 4
        Me.lblKessanKbn.Text = "決"
        '
        'lblInputDenpyoNumber
        '
        appearance64.ForeColor = System.Drawing.Color.White
        appearance64.TextHAlignAsString = "Center"
        appearance64.TextVAlignAsString = "Middle"
        Me.lblInputDenpyoNumber.Appearance = appearance64
        Me.lblInputDenpyoNumber.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.lblInputDenpyoNumber.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblInputDenpyoNumber.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInputDenpyoNumber.Location = New System.Drawing.Point(20, 50)
        Me.lblInputDenpyoNumber.Name = "lblInputDenpyoNumber"
        Me.lblInputDenpyoNumber.Size = New System.Drawing.Size(54, 67)
        Me.lblInputDenpyoNumber.TabIndex = 62
        '
        'lblInputShohizeiKbn
        '
        appearance65.BorderColor = System.Drawing.Color.Lavender
        appearance65.ForeColor = System.Drawing.Color.White
        appearance65.TextHAlignAsString = "Center"
        appearance65.TextVAlignAsString = "Middle"
        Me.lblInputShohizeiKbn.Appearance = appearance65
        Me.lblInputShohizeiKbn.BackColorInternal = System.Drawing.Color.Lavender
        Me.lblInputShohizeiKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblInputShohizeiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInputShohizeiKbn.Location = New System.Drawing.Point(541, 94)
        Me.lblInputShohizeiKbn.Name = "lblInputShohizeiKbn"
        Me.lblInputShohizeiKbn.Size = New System.Drawing.Size(20, 23)
        Me.lblInputShohizeiKbn.TabIndex = 92
        '
        'lblInputSyohizeiGaku
        '
        appearance68.ForeColor = System.Drawing.Color.White
        appearance68.TextHAlignAsString = "Center"
        appearance68.TextVAlignAsString = "Middle"
        Me.lblInputSyohizeiGaku.Appearance = appearance68
        Me.lblInputSyohizeiGaku.BackColorInternal = System.Drawing.Color.Lavender
        Me.lblInputSyohizeiGaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblInputSyohizeiGaku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInputSyohizeiGaku.Location = New System.Drawing.Point(560, 94)
        Me.lblInputSyohizeiGaku.Name = "lblInputSyohizeiGaku"
        Me.lblInputSyohizeiGaku.Size = New System.Drawing.Size(117, 23)
        Me.lblInputSyohizeiGaku.TabIndex = 91
        '
        'frmZaiSwZaimu2InputSettei
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.pnlShiwakeDenpyoInputImage)
        Me.Controls.Add(Me.lblShiwakeDenpyoInputImage)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.gpbKashiSyohizeiKbn)
        Me.Controls.Add(Me.gpbKariSyohizeiKbn)
        Me.Controls.Add(Me.gpbShienInfo)
        Me.Controls.Add(Me.gpbBasicItem)
        Me.Name = "frmZaiSwZaimu2InputSettei"
        Me.Text = "入力項目設定（単一伝票入力）"
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.Controls.SetChildIndex(Me.gpbBasicItem, 0)
        Me.Controls.SetChildIndex(Me.gpbShienInfo, 0)
        Me.Controls.SetChildIndex(Me.gpbKariSyohizeiKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbKashiSyohizeiKbn, 0)
        Me.Controls.SetChildIndex(Me.btnClear, 0)
        Me.Controls.SetChildIndex(Me.lblShiwakeDenpyoInputImage, 0)
        Me.Controls.SetChildIndex(Me.pnlShiwakeDenpyoInputImage, 0)
        CType(Me.gpbBasicItem, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbBasicItem.ResumeLayout(False)
        Me.pnlTanitsuTekiyoInputSettei.ResumeLayout(False)
        Me.pnlTanitsuKashiBumonInputSettei.ResumeLayout(False)
        Me.pnlTanitsuKashiHojoInputSettei.ResumeLayout(False)
        Me.pnlTanitsuKashiKamokuInputSettei.ResumeLayout(False)
        Me.pnlTanitsuKariBumonInputSettei.ResumeLayout(False)
        Me.pnlTanitsuKariHojoInputSettei.ResumeLayout(False)
        Me.pnlTanitsuKariKamokuInputSettei.ResumeLayout(False)
        Me.pnlTanitsuDayInputSettei.ResumeLayout(False)
        Me.pnlTanitsuMonthInputSettei.ResumeLayout(False)
        Me.pnlTanitsuDenpyoNumberInputSettei.ResumeLayout(False)
        CType(Me.gpbKariSyohizeiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKariSyohizeiKbn.ResumeLayout(False)
        Me.pnlTanitsuKariSeikyuKbnInputSettei.ResumeLayout(False)
        Me.pnlTanitsuKariZeiritsuKbnInputSettei.ResumeLayout(False)
        Me.pnlTanitsuKariKazeiKbnInputSettei.ResumeLayout(False)
        Me.pnlTanitsuKariInputKbnInputSettei.ResumeLayout(False)
        CType(Me.gpbKashiSyohizeiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKashiSyohizeiKbn.ResumeLayout(False)
        Me.pnlTanitsuKashiSeikyuKbnInputSettei.ResumeLayout(False)
        Me.pnlTanitsuKashiZeiritsuKbnInputSettei.ResumeLayout(False)
        Me.pnlTanitsuKashiKazeiKbnInputSettei.ResumeLayout(False)
        Me.pnlTanitsuKashiInputKbnInputSettei.ResumeLayout(False)
        CType(Me.gpbShienInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShienInfo.ResumeLayout(False)
        Me.pnlTanitsuKakuninMarkInputSettei.ResumeLayout(False)
        Me.pnlTanitsuFusenInputSettei.ResumeLayout(False)
        Me.pnlTanitsuKakuchoTekiyoInputSettei.ResumeLayout(False)
        Me.pnlTanitsuNaibuTorihikiInputSettei.ResumeLayout(False)
        Me.pnlShiwakeDenpyoInputImage.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
