<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZaiFwImplantGuideShiwakeStacker
    Inherits ZaiFwImplantGuideBase

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents lblTitle As Framework.UI.JalnorexLabel
    Friend WithEvents pnlTitle As Framework.UI.JalnorexPanel

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiFwImplantGuideShiwakeStacker))
        Dim SheetToolTipDataCollection1 As Framework.Data.SheetToolTipDataCollection = New Framework.Data.SheetToolTipDataCollection()
        Me.lblTitle = New Framework.UI.JalnorexLabel()
        Me.pnlTitle = New Framework.UI.JalnorexPanel()
        Me.shtShiwakeStacker = New Framework.UI.JalnorexMultiRowSheetEx()
        Me.pnlTitle.SuspendLayout()
        CType(Me.shtShiwakeStacker, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.AlphaBlendMode = CType(1, Infragistics.Win.AlphaBlendMode)
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Bottom"
        Me.lblTitle.Appearance = Appearance3
        Me.lblTitle.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblTitle.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(994, 20)
        Me.lblTitle.TabIndex = 2
        Me.lblTitle.Text = "コ ピ ー 仕 訳 一 覧"
        '
        'pnlTitle
        '
        Me.pnlTitle.Controls.Add(Me.lblTitle)
        Me.pnlTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTitle.Location = New System.Drawing.Point(0, 0)
        Me.pnlTitle.Name = "pnlTitle"
        Me.pnlTitle.Size = New System.Drawing.Size(994, 20)
        Me.pnlTitle.TabIndex = 4
        '
        'shtShiwakeStacker
        '
        Me.shtShiwakeStacker.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.shtShiwakeStacker.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.shtShiwakeStacker.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.shtShiwakeStacker.Data = CType(resources.GetObject("shtShiwakeStacker.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.shtShiwakeStacker.EditType = GrapeCity.Win.ElTabelle.EditType.Form
        Me.shtShiwakeStacker.EvenBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.shtShiwakeStacker.ExitOnArrows = True
        Me.shtShiwakeStacker.FocusBackColor = System.Drawing.Color.Empty
        Me.shtShiwakeStacker.GrayAreaColor = System.Drawing.Color.White
        Me.shtShiwakeStacker.HelpKind = Framework.Data.FwkConst.MultiRowSheetHelpKind.ShowGuide
        Me.shtShiwakeStacker.Location = New System.Drawing.Point(0, 19)
        Me.shtShiwakeStacker.MaxMRows = 1
        Me.shtShiwakeStacker.MRowColorPattern = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(250, Byte), Integer)), System.Drawing.Color.White}
        Me.shtShiwakeStacker.Name = "shtShiwakeStacker"
        Me.shtShiwakeStacker.RowFooters.MaxMFooters = 1
        Me.shtShiwakeStacker.RowHeaders.MaxMHeaders = 1
        Me.shtShiwakeStacker.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.shtShiwakeStacker.Size = New System.Drawing.Size(994, 247)
        Me.shtShiwakeStacker.TabIndex = 8
        Me.shtShiwakeStacker.TabStop = False
        Me.shtShiwakeStacker.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        Me.shtShiwakeStacker.ViewMode = GrapeCity.Win.ElTabelle.MViewMode.Continuous
        '
        'ZaiFwImplantGuideShiwakeStacker
        '
        Me.Controls.Add(Me.shtShiwakeStacker)
        Me.Controls.Add(Me.pnlTitle)
        Me.Name = "ZaiFwImplantGuideShiwakeStacker"
        Me.pnlTitle.ResumeLayout(False)
        CType(Me.shtShiwakeStacker, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents shtShiwakeStacker As Framework.UI.JalnorexMultiRowSheetEx
End Class
