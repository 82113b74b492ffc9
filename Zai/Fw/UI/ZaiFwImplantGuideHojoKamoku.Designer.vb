<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZaiFwImplantGuideHojoKamoku
    Inherits ZaiFwImplantGuideBase

    'Form はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim SheetToolTipDataCollection1 As Framework.Data.SheetToolTipDataCollection = New Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiFwImplantGuideHojoKamoku))
        Dim SheetToolTipDataCollection2 As Framework.Data.SheetToolTipDataCollection = New Framework.Data.SheetToolTipDataCollection()
        Me.lblHojoKamokuList = New Framework.UI.JalnorexLabel()
        Me.lblHojoKamokuA = New Framework.UI.JalnorexLabel()
        Me.lblHojoKamokuKa = New Framework.UI.JalnorexLabel()
        Me.lblHojoKamokuSa = New Framework.UI.JalnorexLabel()
        Me.lblHojoKamokuHa = New Framework.UI.JalnorexLabel()
        Me.lblHojoKamokuNa = New Framework.UI.JalnorexLabel()
        Me.lblHojoKamokuTa = New Framework.UI.JalnorexLabel()
        Me.lblHojoKamokuMa = New Framework.UI.JalnorexLabel()
        Me.lblHojoKamokuYa = New Framework.UI.JalnorexLabel()
        Me.lblHojoKamokuRa = New Framework.UI.JalnorexLabel()
        Me.lblHojoKamokuWa = New Framework.UI.JalnorexLabel()
        Me.lblHojoKamokuAlpha = New Framework.UI.JalnorexLabel()
        Me.lblHojoKamokuOther = New Framework.UI.JalnorexLabel()
        Me.lblHojoCode = New Framework.UI.JalnorexLabel()
        Me.shtHojoCode = New Framework.UI.JalnorexMultiRowSheetEx()
        Me.shtHojoName = New Framework.UI.JalnorexMultiRowSheetEx()
        CType(Me.shtHojoCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.shtHojoName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblHojoKamokuList
        '
        Me.lblHojoKamokuList.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Bottom"
        Me.lblHojoKamokuList.Appearance = Appearance1
        Me.lblHojoKamokuList.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblHojoKamokuList.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblHojoKamokuList.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojoKamokuList.Location = New System.Drawing.Point(0, 0)
        Me.lblHojoKamokuList.Name = "lblHojoKamokuList"
        Me.lblHojoKamokuList.Size = New System.Drawing.Size(994, 20)
        Me.lblHojoKamokuList.TabIndex = 1
        Me.lblHojoKamokuList.Text = "売     掛    金      補  助  科  目  一  覧"
        Me.lblHojoKamokuList.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblHojoKamokuA
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Bottom"
        Me.lblHojoKamokuA.Appearance = Appearance2
        Me.lblHojoKamokuA.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblHojoKamokuA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojoKamokuA.Location = New System.Drawing.Point(255, 19)
        Me.lblHojoKamokuA.Name = "lblHojoKamokuA"
        Me.lblHojoKamokuA.Size = New System.Drawing.Size(61, 20)
        Me.lblHojoKamokuA.TabIndex = 3
        Me.lblHojoKamokuA.Text = "あ"
        '
        'lblHojoKamokuKa
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Bottom"
        Me.lblHojoKamokuKa.Appearance = Appearance3
        Me.lblHojoKamokuKa.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblHojoKamokuKa.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojoKamokuKa.Location = New System.Drawing.Point(315, 19)
        Me.lblHojoKamokuKa.Name = "lblHojoKamokuKa"
        Me.lblHojoKamokuKa.Size = New System.Drawing.Size(61, 20)
        Me.lblHojoKamokuKa.TabIndex = 4
        Me.lblHojoKamokuKa.Text = "か"
        '
        'lblHojoKamokuSa
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Bottom"
        Me.lblHojoKamokuSa.Appearance = Appearance4
        Me.lblHojoKamokuSa.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblHojoKamokuSa.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojoKamokuSa.Location = New System.Drawing.Point(375, 19)
        Me.lblHojoKamokuSa.Name = "lblHojoKamokuSa"
        Me.lblHojoKamokuSa.Size = New System.Drawing.Size(61, 20)
        Me.lblHojoKamokuSa.TabIndex = 5
        Me.lblHojoKamokuSa.Text = "さ"
        '
        'lblHojoKamokuHa
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Bottom"
        Me.lblHojoKamokuHa.Appearance = Appearance5
        Me.lblHojoKamokuHa.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblHojoKamokuHa.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojoKamokuHa.Location = New System.Drawing.Point(555, 19)
        Me.lblHojoKamokuHa.Name = "lblHojoKamokuHa"
        Me.lblHojoKamokuHa.Size = New System.Drawing.Size(61, 20)
        Me.lblHojoKamokuHa.TabIndex = 8
        Me.lblHojoKamokuHa.Text = "は"
        '
        'lblHojoKamokuNa
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Bottom"
        Me.lblHojoKamokuNa.Appearance = Appearance6
        Me.lblHojoKamokuNa.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblHojoKamokuNa.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojoKamokuNa.Location = New System.Drawing.Point(495, 19)
        Me.lblHojoKamokuNa.Name = "lblHojoKamokuNa"
        Me.lblHojoKamokuNa.Size = New System.Drawing.Size(61, 20)
        Me.lblHojoKamokuNa.TabIndex = 7
        Me.lblHojoKamokuNa.Text = "な"
        '
        'lblHojoKamokuTa
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Bottom"
        Me.lblHojoKamokuTa.Appearance = Appearance7
        Me.lblHojoKamokuTa.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblHojoKamokuTa.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojoKamokuTa.Location = New System.Drawing.Point(435, 19)
        Me.lblHojoKamokuTa.Name = "lblHojoKamokuTa"
        Me.lblHojoKamokuTa.Size = New System.Drawing.Size(61, 20)
        Me.lblHojoKamokuTa.TabIndex = 6
        Me.lblHojoKamokuTa.Text = "た"
        '
        'lblHojoKamokuMa
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Bottom"
        Me.lblHojoKamokuMa.Appearance = Appearance8
        Me.lblHojoKamokuMa.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblHojoKamokuMa.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojoKamokuMa.Location = New System.Drawing.Point(615, 19)
        Me.lblHojoKamokuMa.Name = "lblHojoKamokuMa"
        Me.lblHojoKamokuMa.Size = New System.Drawing.Size(61, 20)
        Me.lblHojoKamokuMa.TabIndex = 9
        Me.lblHojoKamokuMa.Text = "ま"
        '
        'lblHojoKamokuYa
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Bottom"
        Me.lblHojoKamokuYa.Appearance = Appearance9
        Me.lblHojoKamokuYa.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblHojoKamokuYa.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojoKamokuYa.Location = New System.Drawing.Point(675, 19)
        Me.lblHojoKamokuYa.Name = "lblHojoKamokuYa"
        Me.lblHojoKamokuYa.Size = New System.Drawing.Size(61, 20)
        Me.lblHojoKamokuYa.TabIndex = 10
        Me.lblHojoKamokuYa.Text = "や"
        '
        'lblHojoKamokuRa
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Bottom"
        Me.lblHojoKamokuRa.Appearance = Appearance10
        Me.lblHojoKamokuRa.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblHojoKamokuRa.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojoKamokuRa.Location = New System.Drawing.Point(735, 19)
        Me.lblHojoKamokuRa.Name = "lblHojoKamokuRa"
        Me.lblHojoKamokuRa.Size = New System.Drawing.Size(61, 20)
        Me.lblHojoKamokuRa.TabIndex = 11
        Me.lblHojoKamokuRa.Text = "ら"
        '
        'lblHojoKamokuWa
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Bottom"
        Me.lblHojoKamokuWa.Appearance = Appearance11
        Me.lblHojoKamokuWa.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblHojoKamokuWa.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojoKamokuWa.Location = New System.Drawing.Point(795, 19)
        Me.lblHojoKamokuWa.Name = "lblHojoKamokuWa"
        Me.lblHojoKamokuWa.Size = New System.Drawing.Size(61, 20)
        Me.lblHojoKamokuWa.TabIndex = 12
        Me.lblHojoKamokuWa.Text = "わ"
        '
        'lblHojoKamokuAlpha
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Bottom"
        Me.lblHojoKamokuAlpha.Appearance = Appearance12
        Me.lblHojoKamokuAlpha.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblHojoKamokuAlpha.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojoKamokuAlpha.Location = New System.Drawing.Point(855, 19)
        Me.lblHojoKamokuAlpha.Name = "lblHojoKamokuAlpha"
        Me.lblHojoKamokuAlpha.Size = New System.Drawing.Size(79, 20)
        Me.lblHojoKamokuAlpha.TabIndex = 13
        Me.lblHojoKamokuAlpha.Text = "ｱﾙﾌｧﾍﾞｯﾄ"
        '
        'lblHojoKamokuOther
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Bottom"
        Me.lblHojoKamokuOther.Appearance = Appearance13
        Me.lblHojoKamokuOther.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblHojoKamokuOther.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojoKamokuOther.Location = New System.Drawing.Point(933, 19)
        Me.lblHojoKamokuOther.Name = "lblHojoKamokuOther"
        Me.lblHojoKamokuOther.Size = New System.Drawing.Size(61, 20)
        Me.lblHojoKamokuOther.TabIndex = 14
        Me.lblHojoKamokuOther.Text = "その他"
        '
        'lblHojoCode
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Bottom"
        Me.lblHojoCode.Appearance = Appearance14
        Me.lblHojoCode.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblHojoCode.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojoCode.Location = New System.Drawing.Point(0, 19)
        Me.lblHojoCode.Name = "lblHojoCode"
        Me.lblHojoCode.Size = New System.Drawing.Size(256, 20)
        Me.lblHojoCode.TabIndex = 3
        Me.lblHojoCode.Text = "補助コード順"
        '
        'shtHojoCode
        '
        Me.shtHojoCode.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.shtHojoCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.shtHojoCode.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.shtHojoCode.Data = CType(resources.GetObject("shtHojoCode.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.SetHojoCodeTemplate()
        Me.shtHojoCode.EditType = GrapeCity.Win.ElTabelle.EditType.[ReadOnly]
        Me.shtHojoCode.ExitOnArrows = True
        Me.shtHojoCode.FocusBackColor = System.Drawing.Color.White
        Me.shtHojoCode.GrayAreaColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.shtHojoCode.Location = New System.Drawing.Point(0, 38)
        Me.shtHojoCode.MaxMRows = 12
        Me.shtHojoCode.Name = "shtHojoCode"
        Me.shtHojoCode.RowFooters.MaxMFooters = 12
        Me.shtHojoCode.RowHeaders.MaxMHeaders = 12
        Me.shtHojoCode.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.shtHojoCode.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.None
        Me.shtHojoCode.Size = New System.Drawing.Size(255, 231)
        Me.shtHojoCode.TabIndex = 2
        Me.shtHojoCode.Text = "JalnorexMultiRowSheetEx1"
        Me.shtHojoCode.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'shtHojoName
        '
        Me.shtHojoName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.shtHojoName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.shtHojoName.CustomToolTipInfo = SheetToolTipDataCollection2
        Me.shtHojoName.Data = CType(resources.GetObject("shtHojoName.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.SetHojoNameTemplate()
        Me.shtHojoName.EditType = GrapeCity.Win.ElTabelle.EditType.[ReadOnly]
        Me.shtHojoName.ExitOnArrows = True
        Me.shtHojoName.FocusBackColor = System.Drawing.Color.White
        Me.shtHojoName.GrayAreaColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.shtHojoName.Location = New System.Drawing.Point(255, 38)
        Me.shtHojoName.MaxMRows = 12
        Me.shtHojoName.Name = "shtHojoName"
        Me.shtHojoName.RowFooters.MaxMFooters = 12
        Me.shtHojoName.RowHeaders.MaxMHeaders = 12
        Me.shtHojoName.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.shtHojoName.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.None
        Me.shtHojoName.Size = New System.Drawing.Size(739, 231)
        Me.shtHojoName.TabIndex = 15
        Me.shtHojoName.Text = "JalnorexMultiRowSheetEx1"
        Me.shtHojoName.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'ZaiFwImplantGuideHojoKamoku
        '
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.Controls.Add(Me.shtHojoName)
        Me.Controls.Add(Me.shtHojoCode)
        Me.Controls.Add(Me.lblHojoKamokuRa)
        Me.Controls.Add(Me.lblHojoKamokuHa)
        Me.Controls.Add(Me.lblHojoKamokuSa)
        Me.Controls.Add(Me.lblHojoKamokuOther)
        Me.Controls.Add(Me.lblHojoKamokuAlpha)
        Me.Controls.Add(Me.lblHojoKamokuWa)
        Me.Controls.Add(Me.lblHojoKamokuYa)
        Me.Controls.Add(Me.lblHojoKamokuMa)
        Me.Controls.Add(Me.lblHojoKamokuNa)
        Me.Controls.Add(Me.lblHojoKamokuTa)
        Me.Controls.Add(Me.lblHojoKamokuKa)
        Me.Controls.Add(Me.lblHojoKamokuA)
        Me.Controls.Add(Me.lblHojoKamokuList)
        Me.Controls.Add(Me.lblHojoCode)
        Me.Name = "ZaiFwImplantGuideHojoKamoku"
        CType(Me.shtHojoCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.shtHojoName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    ''' <summary>
    ''' 一覧ヘッダラベル
    ''' </summary>
    Friend WithEvents lblHojoKamokuList As Framework.UI.JalnorexLabel
    ' ふりがな検索ぼたん
    Friend WithEvents lblHojoKamokuA As Framework.UI.JalnorexLabel
    Friend WithEvents lblHojoKamokuKa As Framework.UI.JalnorexLabel
    Friend WithEvents lblHojoKamokuSa As Framework.UI.JalnorexLabel
    Friend WithEvents lblHojoKamokuHa As Framework.UI.JalnorexLabel
    Friend WithEvents lblHojoKamokuNa As Framework.UI.JalnorexLabel
    Friend WithEvents lblHojoKamokuTa As Framework.UI.JalnorexLabel
    Friend WithEvents lblHojoKamokuMa As Framework.UI.JalnorexLabel
    Friend WithEvents lblHojoKamokuYa As Framework.UI.JalnorexLabel
    Friend WithEvents lblHojoKamokuRa As Framework.UI.JalnorexLabel
    Friend WithEvents lblHojoKamokuWa As Framework.UI.JalnorexLabel
    Friend WithEvents lblHojoKamokuAlpha As Framework.UI.JalnorexLabel
    Friend WithEvents lblHojoKamokuOther As Framework.UI.JalnorexLabel
    Friend WithEvents lblHojoCode As Framework.UI.JalnorexLabel

    ''' <summary>
    ''' コード
    ''' </summary>
    Friend WithEvents shtHojoCode As Framework.UI.JalnorexMultiRowSheetEx
    Friend WithEvents shtHojoName As Framework.UI.JalnorexMultiRowSheetEx
End Class
