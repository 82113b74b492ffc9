<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZaiFwImplantGuideFurikaeJisho
    Inherits ZaiFwImplantGuideBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblTitle As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblAll As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblA As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKa As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblSa As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblTa As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblNa As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblHa As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblMa As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblYa As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblRa As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblWa As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblOther As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents shtShiwakeJishoMeisai As Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx
    Friend WithEvents shtShiwakeJisho As Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx
    Friend WithEvents lblKarikataKamoku As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKarikataTekiyo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKashikataTekiyo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKashikataKamoku As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine1 As Framework.UI.JalnorexLine

'注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
'Windows フォーム デザイナーを使用して変更できます。  
'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiFwImplantGuideFurikaeJisho))
        Dim SheetToolTipDataCollection1 As Framework.Data.SheetToolTipDataCollection = New Framework.Data.SheetToolTipDataCollection()
        Dim SheetToolTipDataCollection2 As Framework.Data.SheetToolTipDataCollection = New Framework.Data.SheetToolTipDataCollection()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblAll = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblA = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKa = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblSa = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblTa = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblNa = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblHa = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblMa = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblYa = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblRa = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblWa = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblOther = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.shtShiwakeJishoMeisai = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx()
        Me.shtShiwakeJisho = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx()
        Me.lblKarikataKamoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKarikataTekiyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKashikataTekiyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKashikataKamoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexLine1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        CType(Me.shtShiwakeJishoMeisai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.shtShiwakeJisho, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblTitle.Appearance = Appearance9
        Me.lblTitle.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.JustifyFull = True
        Me.lblTitle.JustifyPaddingLeft = 380
        Me.lblTitle.JustifyPaddingRight = 380
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(994, 20)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "仕訳辞書一覧"
        '
        'lblAll
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblAll.Appearance = Appearance11
        Me.lblAll.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblAll.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAll.Location = New System.Drawing.Point(0, 19)
        Me.lblAll.Name = "lblAll"
        Me.lblAll.Size = New System.Drawing.Size(59, 20)
        Me.lblAll.TabIndex = 1
        Me.lblAll.Text = "すべて"
        '
        'lblA
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblA.Appearance = Appearance12
        Me.lblA.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblA.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblA.Location = New System.Drawing.Point(58, 19)
        Me.lblA.Name = "lblA"
        Me.lblA.Size = New System.Drawing.Size(29, 20)
        Me.lblA.TabIndex = 2
        Me.lblA.Text = "あ"
        '
        'lblKa
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblKa.Appearance = Appearance13
        Me.lblKa.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKa.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKa.Location = New System.Drawing.Point(86, 19)
        Me.lblKa.Name = "lblKa"
        Me.lblKa.Size = New System.Drawing.Size(29, 20)
        Me.lblKa.TabIndex = 3
        Me.lblKa.Text = "か"
        '
        'lblSa
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblSa.Appearance = Appearance14
        Me.lblSa.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSa.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSa.Location = New System.Drawing.Point(114, 19)
        Me.lblSa.Name = "lblSa"
        Me.lblSa.Size = New System.Drawing.Size(29, 20)
        Me.lblSa.TabIndex = 4
        Me.lblSa.Text = "さ"
        '
        'lblTa
        '
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblTa.Appearance = Appearance15
        Me.lblTa.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTa.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTa.Location = New System.Drawing.Point(142, 19)
        Me.lblTa.Name = "lblTa"
        Me.lblTa.Size = New System.Drawing.Size(29, 20)
        Me.lblTa.TabIndex = 5
        Me.lblTa.Text = "た"
        '
        'lblNa
        '
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblNa.Appearance = Appearance16
        Me.lblNa.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNa.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNa.Location = New System.Drawing.Point(170, 19)
        Me.lblNa.Name = "lblNa"
        Me.lblNa.Size = New System.Drawing.Size(29, 20)
        Me.lblNa.TabIndex = 6
        Me.lblNa.Text = "な"
        '
        'lblHa
        '
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblHa.Appearance = Appearance17
        Me.lblHa.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblHa.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHa.Location = New System.Drawing.Point(198, 19)
        Me.lblHa.Name = "lblHa"
        Me.lblHa.Size = New System.Drawing.Size(29, 20)
        Me.lblHa.TabIndex = 7
        Me.lblHa.Text = "は"
        '
        'lblMa
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblMa.Appearance = Appearance10
        Me.lblMa.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblMa.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMa.Location = New System.Drawing.Point(226, 19)
        Me.lblMa.Name = "lblMa"
        Me.lblMa.Size = New System.Drawing.Size(29, 20)
        Me.lblMa.TabIndex = 8
        Me.lblMa.Text = "ま"
        '
        'lblYa
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblYa.Appearance = Appearance3
        Me.lblYa.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblYa.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYa.Location = New System.Drawing.Point(254, 19)
        Me.lblYa.Name = "lblYa"
        Me.lblYa.Size = New System.Drawing.Size(29, 20)
        Me.lblYa.TabIndex = 9
        Me.lblYa.Text = "や"
        '
        'lblRa
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblRa.Appearance = Appearance4
        Me.lblRa.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblRa.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRa.Location = New System.Drawing.Point(282, 19)
        Me.lblRa.Name = "lblRa"
        Me.lblRa.Size = New System.Drawing.Size(29, 20)
        Me.lblRa.TabIndex = 10
        Me.lblRa.Text = "ら"
        '
        'lblWa
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblWa.Appearance = Appearance5
        Me.lblWa.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblWa.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblWa.Location = New System.Drawing.Point(310, 19)
        Me.lblWa.Name = "lblWa"
        Me.lblWa.Size = New System.Drawing.Size(29, 20)
        Me.lblWa.TabIndex = 11
        Me.lblWa.Text = "わ"
        '
        'lblOther
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblOther.Appearance = Appearance6
        Me.lblOther.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblOther.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOther.Location = New System.Drawing.Point(338, 19)
        Me.lblOther.Name = "lblOther"
        Me.lblOther.Size = New System.Drawing.Size(29, 20)
        Me.lblOther.TabIndex = 13
        Me.lblOther.Text = "他"
        '
        'shtShiwakeJishoMeisai
        '
        Me.shtShiwakeJishoMeisai.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.shtShiwakeJishoMeisai.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.shtShiwakeJishoMeisai.ColumnHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.Disable
        Me.shtShiwakeJishoMeisai.ColumnHeaders.Highlight = False
        Me.shtShiwakeJishoMeisai.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.shtShiwakeJishoMeisai.Data = CType(resources.GetObject("shtShiwakeJishoMeisai.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.shtShiwakeJishoMeisai.EditType = GrapeCity.Win.ElTabelle.EditType.Normal
        Me.shtShiwakeJishoMeisai.ExitOnArrows = True
        Me.shtShiwakeJishoMeisai.Location = New System.Drawing.Point(384, 38)
        Me.shtShiwakeJishoMeisai.MaxMRows = 6
        Me.shtShiwakeJishoMeisai.Name = "shtShiwakeJishoMeisai"
        Me.shtShiwakeJishoMeisai.RowFooters.MaxMFooters = 6
        Me.shtShiwakeJishoMeisai.RowHeaders.MaxMHeaders = 6
        Me.shtShiwakeJishoMeisai.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.shtShiwakeJishoMeisai.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.All
        Me.shtShiwakeJishoMeisai.Size = New System.Drawing.Size(610, 231)
        Me.shtShiwakeJishoMeisai.TabIndex = 14
        Me.shtShiwakeJishoMeisai.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        Me.shtShiwakeJishoMeisai.ViewMode = GrapeCity.Win.ElTabelle.MViewMode.Form
        '
        'shtShiwakeJisho
        '
        Me.shtShiwakeJisho.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.shtShiwakeJisho.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.shtShiwakeJisho.CustomToolTipInfo = SheetToolTipDataCollection2
        Me.shtShiwakeJisho.Data = CType(resources.GetObject("shtShiwakeJisho.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.shtShiwakeJisho.EditType = GrapeCity.Win.ElTabelle.EditType.Normal
        Me.shtShiwakeJisho.ExitOnArrows = True
        Me.shtShiwakeJisho.Location = New System.Drawing.Point(0, 38)
        Me.shtShiwakeJisho.MaxMRows = 12
        Me.shtShiwakeJisho.Name = "shtShiwakeJisho"
        Me.shtShiwakeJisho.RowFooters.MaxMFooters = 12
        Me.shtShiwakeJisho.RowHeaders.MaxMHeaders = 12
        Me.shtShiwakeJisho.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.shtShiwakeJisho.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.All
        Me.shtShiwakeJisho.Size = New System.Drawing.Size(385, 231)
        Me.shtShiwakeJisho.TabIndex = 15
        Me.shtShiwakeJisho.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        Me.shtShiwakeJisho.ViewMode = GrapeCity.Win.ElTabelle.MViewMode.Multi
        '
        'lblKarikataKamoku
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblKarikataKamoku.Appearance = Appearance1
        Me.lblKarikataKamoku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKarikataKamoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKarikataKamoku.Location = New System.Drawing.Point(384, 19)
        Me.lblKarikataKamoku.Name = "lblKarikataKamoku"
        Me.lblKarikataKamoku.Size = New System.Drawing.Size(146, 20)
        Me.lblKarikataKamoku.TabIndex = 16
        Me.lblKarikataKamoku.Text = "借方科目"
        '
        'lblKarikataTekiyo
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblKarikataTekiyo.Appearance = Appearance2
        Me.lblKarikataTekiyo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKarikataTekiyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKarikataTekiyo.Location = New System.Drawing.Point(529, 19)
        Me.lblKarikataTekiyo.Name = "lblKarikataTekiyo"
        Me.lblKarikataTekiyo.Size = New System.Drawing.Size(151, 20)
        Me.lblKarikataTekiyo.TabIndex = 17
        Me.lblKarikataTekiyo.Text = "借方摘要"
        '
        'lblKashikataTekiyo
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblKashikataTekiyo.Appearance = Appearance7
        Me.lblKashikataTekiyo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKashikataTekiyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKashikataTekiyo.Location = New System.Drawing.Point(679, 19)
        Me.lblKashikataTekiyo.Name = "lblKashikataTekiyo"
        Me.lblKashikataTekiyo.Size = New System.Drawing.Size(151, 20)
        Me.lblKashikataTekiyo.TabIndex = 18
        Me.lblKashikataTekiyo.Text = "貸方摘要"
        '
        'lblKashikataKamoku
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblKashikataKamoku.Appearance = Appearance8
        Me.lblKashikataKamoku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKashikataKamoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKashikataKamoku.Location = New System.Drawing.Point(829, 19)
        Me.lblKashikataKamoku.Name = "lblKashikataKamoku"
        Me.lblKashikataKamoku.Size = New System.Drawing.Size(147, 20)
        Me.lblKashikataKamoku.TabIndex = 19
        Me.lblKashikataKamoku.Text = "貸方科目"
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine1.Location = New System.Drawing.Point(993, 19)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(1, 20)
        Me.JalnorexLine1.TabIndex = 20
        Me.JalnorexLine1.TabStop = False
        '
        'ZaiFwImplantGuideFurikaeJisho
        '
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.Controls.Add(Me.JalnorexLine1)
        Me.Controls.Add(Me.lblKashikataTekiyo)
        Me.Controls.Add(Me.lblKarikataTekiyo)
        Me.Controls.Add(Me.lblKarikataKamoku)
        Me.Controls.Add(Me.shtShiwakeJishoMeisai)
        Me.Controls.Add(Me.shtShiwakeJisho)
        Me.Controls.Add(Me.lblOther)
        Me.Controls.Add(Me.lblWa)
        Me.Controls.Add(Me.lblRa)
        Me.Controls.Add(Me.lblYa)
        Me.Controls.Add(Me.lblMa)
        Me.Controls.Add(Me.lblHa)
        Me.Controls.Add(Me.lblNa)
        Me.Controls.Add(Me.lblTa)
        Me.Controls.Add(Me.lblSa)
        Me.Controls.Add(Me.lblKa)
        Me.Controls.Add(Me.lblA)
        Me.Controls.Add(Me.lblAll)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.lblKashikataKamoku)
        Me.Name = "ZaiFwImplantGuideFurikaeJisho"
        CType(Me.shtShiwakeJishoMeisai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.shtShiwakeJisho, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
