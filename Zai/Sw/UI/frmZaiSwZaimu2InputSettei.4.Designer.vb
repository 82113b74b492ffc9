Partial Public Class frmZaiSwZaimu2InputSettei


    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblAdditionalInfoInput
        '
        Appearance31.BackColor = System.Drawing.SystemColors.Control
        Appearance31.BackColorDisabled = System.Drawing.SystemColors.Control
        Appearance31.ForeColor = System.Drawing.Color.White
        Appearance31.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Appearance31.TextHAlignAsString = "Center"
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblAdditionalInfoInput.Appearance = Appearance31
        Me.lblAdditionalInfoInput.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblAdditionalInfoInput.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAdditionalInfoInput.Location = New System.Drawing.Point(798, 94)
        Me.lblAdditionalInfoInput.Name = "lblAdditionalInfoInput"
        Me.lblAdditionalInfoInput.Size = New System.Drawing.Size(84, 23)
        Me.lblAdditionalInfoInput.TabIndex = 94
        '
        'linKashi
        '
        Me.linKashi.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.linKashi.LineType = Framework.UI.JalnorexLine.LineTypes.Dot
        Me.linKashi.Location = New System.Drawing.Point(369, 50)
        Me.linKashi.Name = "linKashi"
        Me.linKashi.Size = New System.Drawing.Size(1, 45)
        Me.linKashi.TabIndex = 98
        Me.linKashi.TabStop = False
        '
        'lblAdditionalInfo
        '
        Appearance1.ForeColor = System.Drawing.Color.White
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblAdditionalInfo.Appearance = Appearance1
        Me.lblAdditionalInfo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAdditionalInfo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblAdditionalInfo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAdditionalInfo.Location = New System.Drawing.Point(798, 28)
        Me.lblAdditionalInfo.Name = "lblAdditionalInfo"
        Me.lblAdditionalInfo.Size = New System.Drawing.Size(84, 23)
        Me.lblAdditionalInfo.TabIndex = 93
        Me.lblAdditionalInfo.Text = "付加情報"
        '
        'linKari
        '
        Me.linKari.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.linKari.LineType = Framework.UI.JalnorexLine.LineTypes.Dot
        Me.linKari.Location = New System.Drawing.Point(158, 50)
        Me.linKari.Name = "linKari"
        Me.linKari.Size = New System.Drawing.Size(1, 45)
        Me.linKari.TabIndex = 97
        Me.linKari.TabStop = False
        '
        'lblInputKakuninMark
        '
        Appearance8.ForeColor = System.Drawing.Color.White
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblInputKakuninMark.Appearance = Appearance8
        Me.lblInputKakuninMark.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.lblInputKakuninMark.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblInputKakuninMark.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInputKakuninMark.Location = New System.Drawing.Point(920, 94)
        Me.lblInputKakuninMark.Name = "lblInputKakuninMark"
        Me.lblInputKakuninMark.Size = New System.Drawing.Size(50, 23)
        Me.lblInputKakuninMark.TabIndex = 96
        '
        'lblInputFusen
        '
        Appearance7.ForeColor = System.Drawing.Color.White
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblInputFusen.Appearance = Appearance7
        Me.lblInputFusen.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.lblInputFusen.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblInputFusen.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInputFusen.Location = New System.Drawing.Point(881, 94)
        Me.lblInputFusen.Name = "lblInputFusen"
        Me.lblInputFusen.Size = New System.Drawing.Size(40, 23)
        Me.lblInputFusen.TabIndex = 95
        '
        'lblInputKakuchoTekiyo
        '
        Appearance6.BackColor = System.Drawing.Color.Lavender
        Appearance6.ForeColor = System.Drawing.Color.White
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblInputKakuchoTekiyo.Appearance = Appearance6
        Me.lblInputKakuchoTekiyo.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblInputKakuchoTekiyo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblInputKakuchoTekiyo.Enabled = False
        Me.lblInputKakuchoTekiyo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInputKakuchoTekiyo.Location = New System.Drawing.Point(676, 94)
        Me.lblInputKakuchoTekiyo.Name = "lblInputKakuchoTekiyo"
        Me.lblInputKakuchoTekiyo.Size = New System.Drawing.Size(123, 23)
        Me.lblInputKakuchoTekiyo.TabIndex = 94
        '
        'lblInputTekiyo
        '
        Appearance5.ForeColor = System.Drawing.Color.White
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblInputTekiyo.Appearance = Appearance5
        Me.lblInputTekiyo.BackColorInternal = System.Drawing.SystemColors.Window
        Me.lblInputTekiyo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblInputTekiyo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInputTekiyo.Location = New System.Drawing.Point(676, 50)
        Me.lblInputTekiyo.Name = "lblInputTekiyo"
        Me.lblInputTekiyo.Size = New System.Drawing.Size(294, 45)
        Me.lblInputTekiyo.TabIndex = 93
        '
        'lblInputKingaku
        '
        Appearance2.ForeColor = System.Drawing.Color.White
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblInputKingaku.Appearance = Appearance2
        Me.lblInputKingaku.BackColorInternal = System.Drawing.SystemColors.Window
        Me.lblInputKingaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblInputKingaku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInputKingaku.Location = New System.Drawing.Point(541, 50)
        Me.lblInputKingaku.Name = "lblInputKingaku"
        Me.lblInputKingaku.Size = New System.Drawing.Size(136, 45)
        Me.lblInputKingaku.TabIndex = 90
        '
        'lblInputKashiSeikyuKbn
        '
        Appearance12.ForeColor = System.Drawing.Color.White
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblInputKashiSeikyuKbn.Appearance = Appearance12
        Me.lblInputKashiSeikyuKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.lblInputKashiSeikyuKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblInputKashiSeikyuKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInputKashiSeikyuKbn.Location = New System.Drawing.Point(502, 94)
        Me.lblInputKashiSeikyuKbn.Name = "lblInputKashiSeikyuKbn"
        Me.lblInputKashiSeikyuKbn.Size = New System.Drawing.Size(40, 23)
        Me.lblInputKashiSeikyuKbn.TabIndex = 89
        '
        'lblInputKashiKazeiKbn
        '
        Appearance13.ForeColor = System.Drawing.Color.White
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblInputKashiKazeiKbn.Appearance = Appearance13
        Me.lblInputKashiKazeiKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.lblInputKashiKazeiKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblInputKashiKazeiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInputKashiKazeiKbn.Location = New System.Drawing.Point(463, 94)
        Me.lblInputKashiKazeiKbn.Name = "lblInputKashiKazeiKbn"
        Me.lblInputKashiKazeiKbn.Size = New System.Drawing.Size(40, 23)
        Me.lblInputKashiKazeiKbn.TabIndex = 88
        '
        'lblInputKashiZeiritsuKbn
        '
        Appearance14.ForeColor = System.Drawing.Color.White
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblInputKashiZeiritsuKbn.Appearance = Appearance14
        Me.lblInputKashiZeiritsuKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.lblInputKashiZeiritsuKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblInputKashiZeiritsuKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInputKashiZeiritsuKbn.Location = New System.Drawing.Point(408, 94)
        Me.lblInputKashiZeiritsuKbn.Name = "lblInputKashiZeiritsuKbn"
        Me.lblInputKashiZeiritsuKbn.Size = New System.Drawing.Size(56, 23)
        Me.lblInputKashiZeiritsuKbn.TabIndex = 87
        '
        'lblInputKashiInputKbn
        '
        Appearance15.ForeColor = System.Drawing.Color.White
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblInputKashiInputKbn.Appearance = Appearance15
        Me.lblInputKashiInputKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.lblInputKashiInputKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblInputKashiInputKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInputKashiInputKbn.Location = New System.Drawing.Point(369, 94)
        Me.lblInputKashiInputKbn.Name = "lblInputKashiInputKbn"
        Me.lblInputKashiInputKbn.Size = New System.Drawing.Size(40, 23)
        Me.lblInputKashiInputKbn.TabIndex = 86
        '
        'lblInputKariSeikyuKbn
        '
        Appearance11.ForeColor = System.Drawing.Color.White
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblInputKariSeikyuKbn.Appearance = Appearance11
        Me.lblInputKariSeikyuKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.lblInputKariSeikyuKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblInputKariSeikyuKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInputKariSeikyuKbn.Location = New System.Drawing.Point(291, 94)
        Me.lblInputKariSeikyuKbn.Name = "lblInputKariSeikyuKbn"
        Me.lblInputKariSeikyuKbn.Size = New System.Drawing.Size(40, 23)
        Me.lblInputKariSeikyuKbn.TabIndex = 85
        '
        'lblInputKariKazeiKbn
        '
        Appearance10.ForeColor = System.Drawing.Color.White
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblInputKariKazeiKbn.Appearance = Appearance10
        Me.lblInputKariKazeiKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.lblInputKariKazeiKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblInputKariKazeiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInputKariKazeiKbn.Location = New System.Drawing.Point(252, 94)
        Me.lblInputKariKazeiKbn.Name = "lblInputKariKazeiKbn"
        Me.lblInputKariKazeiKbn.Size = New System.Drawing.Size(40, 23)
        Me.lblInputKariKazeiKbn.TabIndex = 84
        '
        'lblInputKariZeiritsuKbn
        '
        Appearance9.ForeColor = System.Drawing.Color.White
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblInputKariZeiritsuKbn.Appearance = Appearance9
        Me.lblInputKariZeiritsuKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.lblInputKariZeiritsuKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblInputKariZeiritsuKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInputKariZeiritsuKbn.Location = New System.Drawing.Point(197, 94)
        Me.lblInputKariZeiritsuKbn.Name = "lblInputKariZeiritsuKbn"
        Me.lblInputKariZeiritsuKbn.Size = New System.Drawing.Size(56, 23)
        Me.lblInputKariZeiritsuKbn.TabIndex = 83
        '
        'lblInputKariInputKbn
        '
        Appearance3.ForeColor = System.Drawing.Color.White
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblInputKariInputKbn.Appearance = Appearance3
        Me.lblInputKariInputKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.lblInputKariInputKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblInputKariInputKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInputKariInputKbn.Location = New System.Drawing.Point(158, 94)
        Me.lblInputKariInputKbn.Name = "lblInputKariInputKbn"
        Me.lblInputKariInputKbn.Size = New System.Drawing.Size(40, 23)
        Me.lblInputKariInputKbn.TabIndex = 82
        '
        'lblInputKashiBumonCode
        '
        Appearance16.ForeColor = System.Drawing.Color.White
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblInputKashiBumonCode.Appearance = Appearance16
        Me.lblInputKashiBumonCode.BackColorInternal = System.Drawing.SystemColors.Window
        Me.lblInputKashiBumonCode.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblInputKashiBumonCode.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInputKashiBumonCode.Location = New System.Drawing.Point(330, 94)
        Me.lblInputKashiBumonCode.Name = "lblInputKashiBumonCode"
        Me.lblInputKashiBumonCode.Size = New System.Drawing.Size(40, 23)
        Me.lblInputKashiBumonCode.TabIndex = 81
        '
        'lblInputKashiHojoCode
        '
        Appearance17.ForeColor = System.Drawing.Color.White
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblInputKashiHojoCode.Appearance = Appearance17
        Me.lblInputKashiHojoCode.BackColorInternal = System.Drawing.SystemColors.Window
        Me.lblInputKashiHojoCode.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblInputKashiHojoCode.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInputKashiHojoCode.Location = New System.Drawing.Point(330, 72)
        Me.lblInputKashiHojoCode.Name = "lblInputKashiHojoCode"
        Me.lblInputKashiHojoCode.Size = New System.Drawing.Size(40, 23)
        Me.lblInputKashiHojoCode.TabIndex = 80
        '
        'lblInputKashiKamokuCode
        '
        Appearance18.ForeColor = System.Drawing.Color.White
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblInputKashiKamokuCode.Appearance = Appearance18
        Me.lblInputKashiKamokuCode.BackColorInternal = System.Drawing.SystemColors.Window
        Me.lblInputKashiKamokuCode.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblInputKashiKamokuCode.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInputKashiKamokuCode.Location = New System.Drawing.Point(330, 50)
        Me.lblInputKashiKamokuCode.Name = "lblInputKashiKamokuCode"
        Me.lblInputKashiKamokuCode.Size = New System.Drawing.Size(40, 23)
        Me.lblInputKashiKamokuCode.TabIndex = 79
        '
        'lblInputKessanKbn
        '
        Appearance4.ForeColor = System.Drawing.Color.White
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblInputKessanKbn.Appearance = Appearance4
        Me.lblInputKessanKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.lblInputKessanKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblInputKessanKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInputKessanKbn.Location = New System.Drawing.Point(0, 94)
        Me.lblInputKessanKbn.Name = "lblInputKessanKbn"
        Me.lblInputKessanKbn.Size = New System.Drawing.Size(21, 23)
        Me.lblInputKessanKbn.TabIndex = 78
        '
        'lblInputDeleteKbn
        '
        Appearance19.ForeColor = System.Drawing.Color.White
        Appearance19.TextHAlignAsString = "Center"
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblInputDeleteKbn.Appearance = Appearance19
        Me.lblInputDeleteKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.lblInputDeleteKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblInputDeleteKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInputDeleteKbn.Location = New System.Drawing.Point(0, 50)
        Me.lblInputDeleteKbn.Name = "lblInputDeleteKbn"
        Me.lblInputDeleteKbn.Size = New System.Drawing.Size(21, 23)
        Me.lblInputDeleteKbn.TabIndex = 77
        '
        'lblInputKashiHojoHyojiName
        '
        Appearance33.ForeColor = System.Drawing.Color.White
        Appearance33.TextHAlignAsString = "Center"
        Appearance33.TextVAlignAsString = "Middle"
        Me.lblInputKashiHojoHyojiName.Appearance = Appearance33
        Me.lblInputKashiHojoHyojiName.BackColorInternal = System.Drawing.Color.Lavender
        Me.lblInputKashiHojoHyojiName.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblInputKashiHojoHyojiName.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInputKashiHojoHyojiName.Location = New System.Drawing.Point(369, 72)
        Me.lblInputKashiHojoHyojiName.Name = "lblInputKashiHojoHyojiName"
        Me.lblInputKashiHojoHyojiName.Size = New System.Drawing.Size(173, 23)
        Me.lblInputKashiHojoHyojiName.TabIndex = 76
        '
        'lblInputKashiKamokuHyojiName
        '
        Appearance32.ForeColor = System.Drawing.Color.White
        Appearance32.TextHAlignAsString = "Center"
        Appearance32.TextVAlignAsString = "Middle"
        Me.lblInputKashiKamokuHyojiName.Appearance = Appearance32
        Me.lblInputKashiKamokuHyojiName.BackColorInternal = System.Drawing.Color.Lavender
        Me.lblInputKashiKamokuHyojiName.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblInputKashiKamokuHyojiName.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInputKashiKamokuHyojiName.Location = New System.Drawing.Point(369, 50)
        Me.lblInputKashiKamokuHyojiName.Name = "lblInputKashiKamokuHyojiName"
        Me.lblInputKashiKamokuHyojiName.Size = New System.Drawing.Size(173, 23)
        Me.lblInputKashiKamokuHyojiName.TabIndex = 75
        '
        'lblInputKariHojoHyojiName
        '
        Appearance22.ForeColor = System.Drawing.Color.White
        Appearance22.TextHAlignAsString = "Center"
        Appearance22.TextVAlignAsString = "Middle"
        Me.lblInputKariHojoHyojiName.Appearance = Appearance22
        Me.lblInputKariHojoHyojiName.BackColorInternal = System.Drawing.Color.Lavender
        Me.lblInputKariHojoHyojiName.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblInputKariHojoHyojiName.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInputKariHojoHyojiName.Location = New System.Drawing.Point(158, 72)
        Me.lblInputKariHojoHyojiName.Name = "lblInputKariHojoHyojiName"
        Me.lblInputKariHojoHyojiName.Size = New System.Drawing.Size(173, 23)
        Me.lblInputKariHojoHyojiName.TabIndex = 74
        '
        'lblInputKariKamokuHyojiName
        '
        Appearance21.ForeColor = System.Drawing.Color.White
        Appearance21.TextHAlignAsString = "Center"
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblInputKariKamokuHyojiName.Appearance = Appearance21
        Me.lblInputKariKamokuHyojiName.BackColorInternal = System.Drawing.Color.Lavender
        Me.lblInputKariKamokuHyojiName.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblInputKariKamokuHyojiName.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInputKariKamokuHyojiName.Location = New System.Drawing.Point(158, 50)
        Me.lblInputKariKamokuHyojiName.Name = "lblInputKariKamokuHyojiName"
        Me.lblInputKariKamokuHyojiName.Size = New System.Drawing.Size(173, 23)
        Me.lblInputKariKamokuHyojiName.TabIndex = 73
        '
        'lblInputKariBumonCode
        '
        Appearance20.ForeColor = System.Drawing.Color.White
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblInputKariBumonCode.Appearance = Appearance20
        Me.lblInputKariBumonCode.BackColorInternal = System.Drawing.SystemColors.Window
        Me.lblInputKariBumonCode.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblInputKariBumonCode.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInputKariBumonCode.Location = New System.Drawing.Point(119, 94)
        Me.lblInputKariBumonCode.Name = "lblInputKariBumonCode"
        Me.lblInputKariBumonCode.Size = New System.Drawing.Size(40, 23)
        Me.lblInputKariBumonCode.TabIndex = 68
        '
        'lblInputKariHojoCode
        '
        Appearance23.ForeColor = System.Drawing.Color.White
        Appearance23.TextHAlignAsString = "Center"
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblInputKariHojoCode.Appearance = Appearance23
        Me.lblInputKariHojoCode.BackColorInternal = System.Drawing.SystemColors.Window
        Me.lblInputKariHojoCode.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblInputKariHojoCode.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInputKariHojoCode.Location = New System.Drawing.Point(119, 72)
        Me.lblInputKariHojoCode.Name = "lblInputKariHojoCode"
        Me.lblInputKariHojoCode.Size = New System.Drawing.Size(40, 23)
        Me.lblInputKariHojoCode.TabIndex = 67
        '
        'lblInputKariKamokuCode
        '
        Appearance24.ForeColor = System.Drawing.Color.White
        Appearance24.TextHAlignAsString = "Center"
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblInputKariKamokuCode.Appearance = Appearance24
        Me.lblInputKariKamokuCode.BackColorInternal = System.Drawing.SystemColors.Window
        Me.lblInputKariKamokuCode.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblInputKariKamokuCode.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInputKariKamokuCode.Location = New System.Drawing.Point(119, 50)
        Me.lblInputKariKamokuCode.Name = "lblInputKariKamokuCode"
        Me.lblInputKariKamokuCode.Size = New System.Drawing.Size(40, 23)
        Me.lblInputKariKamokuCode.TabIndex = 66
        '
        'lblInputNaibuTorihikiKbn
        '
        Appearance25.ForeColor = System.Drawing.Color.White
        Appearance25.TextHAlignAsString = "Center"
        Appearance25.TextVAlignAsString = "Middle"
        Me.lblInputNaibuTorihikiKbn.Appearance = Appearance25
        Me.lblInputNaibuTorihikiKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.lblInputNaibuTorihikiKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblInputNaibuTorihikiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInputNaibuTorihikiKbn.Location = New System.Drawing.Point(73, 94)
        Me.lblInputNaibuTorihikiKbn.Name = "lblInputNaibuTorihikiKbn"
        Me.lblInputNaibuTorihikiKbn.Size = New System.Drawing.Size(47, 23)
        Me.lblInputNaibuTorihikiKbn.TabIndex = 65
        '
        'lblInputDenpyoDateDay
        '
        Appearance26.ForeColor = System.Drawing.Color.White
        Appearance26.TextHAlignAsString = "Center"
        Appearance26.TextVAlignAsString = "Middle"
        Me.lblInputDenpyoDateDay.Appearance = Appearance26
        Me.lblInputDenpyoDateDay.BackColorInternal = System.Drawing.SystemColors.Window
        Me.lblInputDenpyoDateDay.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblInputDenpyoDateDay.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInputDenpyoDateDay.Location = New System.Drawing.Point(96, 50)
        Me.lblInputDenpyoDateDay.Name = "lblInputDenpyoDateDay"
        Me.lblInputDenpyoDateDay.Size = New System.Drawing.Size(24, 45)
        Me.lblInputDenpyoDateDay.TabIndex = 64
        '
        'lblInputDenpyoDateMonth
        '
        Appearance27.ForeColor = System.Drawing.Color.White
        Appearance27.TextHAlignAsString = "Center"
        Appearance27.TextVAlignAsString = "Middle"
        Me.lblInputDenpyoDateMonth.Appearance = Appearance27
        Me.lblInputDenpyoDateMonth.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.lblInputDenpyoDateMonth.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblInputDenpyoDateMonth.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInputDenpyoDateMonth.Location = New System.Drawing.Point(73, 50)
        Me.lblInputDenpyoDateMonth.Name = "lblInputDenpyoDateMonth"
        Me.lblInputDenpyoDateMonth.Size = New System.Drawing.Size(24, 45)
        Me.lblInputDenpyoDateMonth.TabIndex = 63
        '
        'linShohizeiKbn
        '
        Me.linShohizeiKbn.LineType = Framework.UI.JalnorexLine.LineTypes.DoubleHorizonalRight
        Me.linShohizeiKbn.Location = New System.Drawing.Point(541, 116)
        Me.linShohizeiKbn.Name = "linShohizeiKbn"
        Me.linShohizeiKbn.Size = New System.Drawing.Size(20, 1)
        Me.linShohizeiKbn.TabIndex = 59
        Me.linShohizeiKbn.TabStop = False
        '
        'lblNaibuTorihikiKbn
        '
        Appearance37.ForeColor = System.Drawing.Color.White
        Appearance37.TextHAlignAsString = "Center"
        Appearance37.TextVAlignAsString = "Middle"
        Me.lblNaibuTorihikiKbn.Appearance = Appearance37
        Me.lblNaibuTorihikiKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblNaibuTorihikiKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNaibuTorihikiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNaibuTorihikiKbn.JustifyFull = True
        Me.lblNaibuTorihikiKbn.Location = New System.Drawing.Point(73, 28)
        Me.lblNaibuTorihikiKbn.Name = "lblNaibuTorihikiKbn"
        Me.lblNaibuTorihikiKbn.Size = New System.Drawing.Size(47, 23)
        Me.lblNaibuTorihikiKbn.TabIndex = 58
        Me.lblNaibuTorihikiKbn.Text = "内部取"
        '
        'linBox
        '
        Me.linBox.LineType = Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.linBox.Location = New System.Drawing.Point(0, 72)
        Me.linBox.Name = "linBox"
        Me.linBox.Size = New System.Drawing.Size(21, 23)
        Me.linBox.TabIndex = 41
        Me.linBox.TabStop = False
        '
        'lblDenpyoNumber
        '
        Appearance38.ForeColor = System.Drawing.Color.White
        Appearance38.TextHAlignAsString = "Center"
        Appearance38.TextVAlignAsString = "Middle"
        Me.lblDenpyoNumber.Appearance = Appearance38
        Me.lblDenpyoNumber.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblDenpyoNumber.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblDenpyoNumber.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDenpyoNumber.Location = New System.Drawing.Point(20, 0)
        Me.lblDenpyoNumber.Name = "lblDenpyoNumber"
        Me.lblDenpyoNumber.Size = New System.Drawing.Size(54, 51)
        Me.lblDenpyoNumber.TabIndex = 0
        Me.lblDenpyoNumber.Text = "No."
        '
        'lblKari
        '
        Appearance39.ForeColor = System.Drawing.Color.White
        Appearance39.TextHAlignAsString = "Center"
        Appearance39.TextVAlignAsString = "Middle"
        Me.lblKari.Appearance = Appearance39
        Me.lblKari.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKari.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKari.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKari.JustifyFull = True
        Me.lblKari.JustifyPaddingLeft = 60
        Me.lblKari.JustifyPaddingRight = 60
        Me.lblKari.Location = New System.Drawing.Point(119, 0)
        Me.lblKari.Name = "lblKari"
        Me.lblKari.Size = New System.Drawing.Size(212, 29)
        Me.lblKari.TabIndex = 3
        Me.lblKari.Text = "借方"
        '
        'lblDenpyoDateDay
        '
        Appearance40.ForeColor = System.Drawing.Color.White
        Appearance40.TextHAlignAsString = "Center"
        Appearance40.TextVAlignAsString = "Middle"
        Me.lblDenpyoDateDay.Appearance = Appearance40
        Me.lblDenpyoDateDay.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblDenpyoDateDay.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblDenpyoDateDay.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDenpyoDateDay.Location = New System.Drawing.Point(96, 0)
        Me.lblDenpyoDateDay.Name = "lblDenpyoDateDay"
        Me.lblDenpyoDateDay.Size = New System.Drawing.Size(24, 29)
        Me.lblDenpyoDateDay.TabIndex = 2
        Me.lblDenpyoDateDay.Text = "日"
        '
        'lblKariInputKbn
        '
        Appearance41.ForeColor = System.Drawing.Color.White
        Appearance41.TextHAlignAsString = "Center"
        Appearance41.TextVAlignAsString = "Middle"
        Me.lblKariInputKbn.Appearance = Appearance41
        Me.lblKariInputKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKariInputKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKariInputKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKariInputKbn.Location = New System.Drawing.Point(158, 28)
        Me.lblKariInputKbn.Name = "lblKariInputKbn"
        Me.lblKariInputKbn.Size = New System.Drawing.Size(40, 23)
        Me.lblKariInputKbn.TabIndex = 5
        Me.lblKariInputKbn.Text = "入力"
        '
        'lblKingaku
        '
        Appearance30.ForeColor = System.Drawing.Color.White
        Appearance30.TextHAlignAsString = "Center"
        Appearance30.TextVAlignAsString = "Middle"
        Me.lblKingaku.Appearance = Appearance30
        Me.lblKingaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKingaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKingaku.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku.JustifyFull = True
        Me.lblKingaku.JustifyPaddingLeft = 30
        Me.lblKingaku.JustifyPaddingRight = 30
        Me.lblKingaku.Location = New System.Drawing.Point(541, 0)
        Me.lblKingaku.Name = "lblKingaku"
        Me.lblKingaku.Size = New System.Drawing.Size(136, 29)
        Me.lblKingaku.TabIndex = 15
        Me.lblKingaku.Text = "金額"
        '
        'lblKariBumon
        '
        Appearance42.ForeColor = System.Drawing.Color.White
        Appearance42.TextHAlignAsString = "Center"
        Appearance42.TextVAlignAsString = "Middle"
        Me.lblKariBumon.Appearance = Appearance42
        Me.lblKariBumon.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKariBumon.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKariBumon.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKariBumon.Location = New System.Drawing.Point(119, 28)
        Me.lblKariBumon.Name = "lblKariBumon"
        Me.lblKariBumon.Size = New System.Drawing.Size(40, 23)
        Me.lblKariBumon.TabIndex = 3

    End Sub


End Class
