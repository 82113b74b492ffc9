Partial Class ZaiFwImplantGuideCodeTekiyo
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwImplantGuideBase

    'UserControl はコンポーネント一覧に後処理を実行するために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'コンポーネント デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャはコンポーネント デザイナで必要です。
    'コンポーネント デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    Friend WithEvents shtKoteiTekiyo As Framework.UI.JalnorexMultiRowSheetEx
    Friend WithEvents lblTitle As Framework.UI.JalnorexLabel
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim SheetToolTipDataCollection1 As Framework.Data.SheetToolTipDataCollection = New Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiFwImplantGuideCodeTekiyo))
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.shtKoteiTekiyo = New Framework.UI.JalnorexMultiRowSheetEx()
        Me.lblTitle = New Framework.UI.JalnorexLabel()
        CType(Me.shtKoteiTekiyo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'shtKoteiTekiyo
        '
        Me.shtKoteiTekiyo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.shtKoteiTekiyo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.shtKoteiTekiyo.ColumnHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.shtKoteiTekiyo.ColumnHeaders.Highlight = False
        Me.shtKoteiTekiyo.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.shtKoteiTekiyo.Data = CType(resources.GetObject("shtKoteiTekiyo.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.SetKoteiTekiyoTemplate()
        Me.shtKoteiTekiyo.EditType = GrapeCity.Win.ElTabelle.EditType.ReadOnly
        Me.shtKoteiTekiyo.ExitOnArrows = True
        Me.shtKoteiTekiyo.FocusBackColor = System.Drawing.Color.White
        Me.shtKoteiTekiyo.GrayAreaColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.shtKoteiTekiyo.Location = New System.Drawing.Point(0, 19)
        Me.shtKoteiTekiyo.MaxMRows = 1
        Me.shtKoteiTekiyo.Name = "shtKoteiTekiyo"
        Me.shtKoteiTekiyo.RowFooters.MaxMFooters = 1
        Me.shtKoteiTekiyo.RowHeaders.MaxMHeaders = 1
        Me.shtKoteiTekiyo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.shtKoteiTekiyo.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.Cell
        Me.shtKoteiTekiyo.Size = New System.Drawing.Size(994, 250)
        Me.shtKoteiTekiyo.TabIndex = 6
        Me.shtKoteiTekiyo.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblTitle
        '
        Me.lblTitle.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Standard
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Bottom"
        Me.lblTitle.Appearance = Appearance4
        Me.lblTitle.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblTitle.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(994, 20)
        Me.lblTitle.TabIndex = 5
        Me.lblTitle.Text = "コ  ー  ド  摘  要  一  覧  表"
        '
        'ZaiFwImplantGuideCodeTekiyo
        '
        Me.Controls.Add(Me.shtKoteiTekiyo)
        Me.Controls.Add(Me.lblTitle)
        Me.Name = "ZaiFwImplantGuideCodeTekiyo"
        CType(Me.shtKoteiTekiyo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
