<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZaiFwImplantGuideKamoku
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

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    Friend WithEvents lblTitle As Framework.UI.JalnorexLabel
    Friend WithEvents shtKamoku As Framework.UI.JalnorexMultiRowSheetEx
    Friend WithEvents lblShisan As Framework.UI.JalnorexLabel
    Friend WithEvents lblHusai As Framework.UI.JalnorexLabel
    Friend WithEvents lblHiyou As Framework.UI.JalnorexLabel
    Friend WithEvents lblSyueki As Framework.UI.JalnorexLabel
    Friend WithEvents lblSeizo As Framework.UI.JalnorexLabel

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim SheetToolTipDataCollection1 As Framework.Data.SheetToolTipDataCollection = New Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiFwImplantGuideKamoku))
        Me.lblTitle = New Framework.UI.JalnorexLabel()
        Me.lblShisan = New Framework.UI.JalnorexLabel()
        Me.lblHusai = New Framework.UI.JalnorexLabel()
        Me.lblHiyou = New Framework.UI.JalnorexLabel()
        Me.lblSyueki = New Framework.UI.JalnorexLabel()
        Me.lblSeizo = New Framework.UI.JalnorexLabel()
        Me.shtKamoku = New Framework.UI.JalnorexMultiRowSheetEx()
        CType(Me.shtKamoku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.[Default]
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Bottom"
        Me.lblTitle.Appearance = Appearance1
        Me.lblTitle.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblTitle.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(994, 20)
        Me.lblTitle.TabIndex = 1
        Me.lblTitle.Text = "勘定科目一覧"
        '
        'lblShisan
        '
        Me.lblShisan.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.[Default]
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Bottom"
        Me.lblShisan.Appearance = Appearance9
        Me.lblShisan.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblShisan.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShisan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShisan.Location = New System.Drawing.Point(0, 19)
        Me.lblShisan.Name = "lblShisan"
        Me.lblShisan.Size = New System.Drawing.Size(196, 20)
        Me.lblShisan.TabIndex = 2
        Me.lblShisan.Text = "資産科目"
        '
        'lblHusai
        '
        Me.lblHusai.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.[Default]
        Appearance19.TextHAlignAsString = "Center"
        Appearance19.TextVAlignAsString = "Bottom"
        Me.lblHusai.Appearance = Appearance19
        Me.lblHusai.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblHusai.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblHusai.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHusai.Location = New System.Drawing.Point(195, 19)
        Me.lblHusai.Name = "lblHusai"
        Me.lblHusai.Size = New System.Drawing.Size(196, 20)
        Me.lblHusai.TabIndex = 3
        Me.lblHusai.Text = "負債・純資産科目"
        '
        'lblHiyou
        '
        Me.lblHiyou.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.[Default]
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Bottom"
        Me.lblHiyou.Appearance = Appearance7
        Me.lblHiyou.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblHiyou.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblHiyou.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHiyou.Location = New System.Drawing.Point(390, 19)
        Me.lblHiyou.Name = "lblHiyou"
        Me.lblHiyou.Size = New System.Drawing.Size(196, 20)
        Me.lblHiyou.TabIndex = 4
        Me.lblHiyou.Text = "費用科目"
        '
        'lblSyueki
        '
        Me.lblSyueki.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.[Default]
        Appearance24.TextHAlignAsString = "Center"
        Appearance24.TextVAlignAsString = "Bottom"
        Me.lblSyueki.Appearance = Appearance24
        Me.lblSyueki.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblSyueki.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSyueki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSyueki.Location = New System.Drawing.Point(585, 19)
        Me.lblSyueki.Name = "lblSyueki"
        Me.lblSyueki.Size = New System.Drawing.Size(196, 20)
        Me.lblSyueki.TabIndex = 5
        Me.lblSyueki.Text = "収益科目"
        '
        'lblSeizo
        '
        Me.lblSeizo.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.[Default]
        Appearance29.TextHAlignAsString = "Center"
        Appearance29.TextVAlignAsString = "Bottom"
        Me.lblSeizo.Appearance = Appearance29
        Me.lblSeizo.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblSeizo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSeizo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeizo.Location = New System.Drawing.Point(780, 19)
        Me.lblSeizo.Name = "lblSeizo"
        Me.lblSeizo.Size = New System.Drawing.Size(214, 20)
        Me.lblSeizo.TabIndex = 6
        Me.lblSeizo.Text = "製造科目"
        '
        'shtKamoku
        '
        Me.shtKamoku.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.shtKamoku.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.shtKamoku.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.shtKamoku.Data = CType(resources.GetObject("shtKamoku.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.SetKamokuTemplate()
        Me.shtKamoku.EditType = GrapeCity.Win.ElTabelle.EditType.Standard
        Me.shtKamoku.ExitOnArrows = True
        Me.shtKamoku.FocusBackColor = System.Drawing.Color.White
        Me.shtKamoku.GrayAreaColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.shtKamoku.Location = New System.Drawing.Point(0, 38)
        Me.shtKamoku.MaxMRows = 12
        Me.shtKamoku.Name = "shtKamoku"
        Me.shtKamoku.RowFooters.MaxMFooters = 12
        Me.shtKamoku.RowHeaders.MaxMHeaders = 12
        Me.shtKamoku.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.shtKamoku.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.None
        Me.shtKamoku.Size = New System.Drawing.Size(994, 231)
        Me.shtKamoku.TabIndex = 7
        Me.shtKamoku.Text = "JalnorexMultiRowSheetEx1"
        Me.shtKamoku.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'ZaiFwImplantGuideKamoku
        '
        Me.Controls.Add(Me.lblSeizo)
        Me.Controls.Add(Me.lblSyueki)
        Me.Controls.Add(Me.lblHiyou)
        Me.Controls.Add(Me.lblHusai)
        Me.Controls.Add(Me.lblShisan)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.shtKamoku)
        Me.Name = "ZaiFwImplantGuideKamoku"
        CType(Me.shtKamoku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
