Partial Class ZaiFwImplantGuideRensoTekiyo
Inherits Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwImplantGuideBase

    'クラスの UserControl をオーバーライドしてコンポーネント一覧をクリーンアップします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents lblTitle As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents pnlTitle As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents lblKari As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKashi As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents shtRensoTekiyo As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx
    Friend WithEvents lblInvoiceTokurei As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents linInvoiceBorder As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents linBorder As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexLine

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblKari_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblKashi_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ZaiFwImplantGuideTekiyo_Fill_Panel_CustomToolTipInfo As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiFwImplantGuideRensoTekiyo))
        Me.lblTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblInvoiceTokurei = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKashi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKari = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.shtRensoTekiyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx()
        Me.linBorder = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.linInvoiceBorder = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.pnlTitle.SuspendLayout()
        CType(Me.shtRensoTekiyo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Bottom"
        Me.lblTitle.Appearance = Appearance5
        Me.lblTitle.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblTitle.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(994, 20)
        Me.lblTitle.TabIndex = 2
        Me.lblTitle.Text = "連  想  摘  要  一  覧  表"
        '
        'pnlTitle
        '
        Me.pnlTitle.Controls.Add(Me.lblInvoiceTokurei)
        Me.pnlTitle.Controls.Add(Me.lblKashi)
        Me.pnlTitle.Controls.Add(Me.lblKari)
        Me.pnlTitle.Controls.Add(Me.lblTitle)
        Me.pnlTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTitle.Location = New System.Drawing.Point(0, 0)
        Me.pnlTitle.Name = "pnlTitle"
        Me.pnlTitle.Size = New System.Drawing.Size(994, 38)
        Me.pnlTitle.TabIndex = 4
        '
        'lblInvoiceTokurei
        '
        Me.lblInvoiceTokurei.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblInvoiceTokurei.Appearance = Appearance13
        Me.lblInvoiceTokurei.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblInvoiceTokurei.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblInvoiceTokurei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInvoiceTokurei.Location = New System.Drawing.Point(650, 0)
        Me.lblInvoiceTokurei.Name = "lblInvoiceTokurei"
        Me.lblInvoiceTokurei.Size = New System.Drawing.Size(344, 40)
        Me.lblInvoiceTokurei.TabIndex = 5
        Me.lblInvoiceTokurei.Text = "帳簿のみ保存の特例"
        Me.lblInvoiceTokurei.Visible = False
        '
        'lblKashi
        '
        Me.lblKashi.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        lblKashi_Appearance.TextHAlignAsString = "Center"
        lblKashi_Appearance.TextVAlignAsString = "Bottom"
        Me.lblKashi.Appearance = lblKashi_Appearance
        Me.lblKashi.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblKashi.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKashi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKashi.Location = New System.Drawing.Point(650, 19)
        Me.lblKashi.Name = "lblKashi"
        Me.lblKashi.Size = New System.Drawing.Size(344, 20)
        Me.lblKashi.TabIndex = 4
        Me.lblKashi.Text = "Ｘ　Ｘ　Ｘ　Ｘ"
        '
        'lblKari
        '
        Me.lblKari.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        lblKari_Appearance.TextHAlignAsString = "Center"
        lblKari_Appearance.TextVAlignAsString = "Bottom"
        Me.lblKari.Appearance = lblKari_Appearance
        Me.lblKari.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblKari.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKari.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKari.Location = New System.Drawing.Point(0, 19)
        Me.lblKari.Name = "lblKari"
        Me.lblKari.Size = New System.Drawing.Size(651, 20)
        Me.lblKari.TabIndex = 3
        Me.lblKari.Text = "Ｘ　Ｘ　Ｘ　Ｘ"
        '
        'shtRensoTekiyo
        '
        Me.shtRensoTekiyo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.shtRensoTekiyo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.shtRensoTekiyo.ColumnHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.shtRensoTekiyo.ColumnHeaders.Highlight = False
        Me.shtRensoTekiyo.CustomToolTipInfo = ZaiFwImplantGuideTekiyo_Fill_Panel_CustomToolTipInfo
        Me.shtRensoTekiyo.Data = CType(resources.GetObject("shtRensoTekiyo.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.SetRensoTekiyoTemplate()
        Me.shtRensoTekiyo.EditType = GrapeCity.Win.ElTabelle.EditType.ComboBox
        Me.shtRensoTekiyo.ExitOnArrows = True
        Me.shtRensoTekiyo.FocusBackColor = System.Drawing.Color.White
        Me.shtRensoTekiyo.GrayAreaColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.shtRensoTekiyo.Location = New System.Drawing.Point(0, 38)
        Me.shtRensoTekiyo.MaxMRows = 1
        Me.shtRensoTekiyo.Name = "shtRensoTekiyo"
        Me.shtRensoTekiyo.RowFooters.MaxMFooters = 1
        Me.shtRensoTekiyo.RowHeaders.MaxMHeaders = 1
        Me.shtRensoTekiyo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.shtRensoTekiyo.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.Data
        Me.shtRensoTekiyo.Size = New System.Drawing.Size(994, 231)
        Me.shtRensoTekiyo.TabIndex = 7
        Me.shtRensoTekiyo.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'linBorder
        '
        Me.linBorder.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.linBorder.Location = New System.Drawing.Point(650, 38)
        Me.linBorder.Name = "linBorder"
        Me.linBorder.Size = New System.Drawing.Size(1, 231)
        Me.linBorder.TabIndex = 8
        Me.linBorder.TabStop = False
        '
        'linInvoiceBorder
        '
        Me.linInvoiceBorder.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.linInvoiceBorder.Location = New System.Drawing.Point(650, 38)
        Me.linInvoiceBorder.Name = "linInvoiceBorder"
        Me.linInvoiceBorder.Size = New System.Drawing.Size(1, 231)
        Me.linInvoiceBorder.TabIndex = 9
        Me.linInvoiceBorder.TabStop = False
        Me.linInvoiceBorder.Visible = False
        '
        'ZaiFwImplantGuideRensoTekiyo
        '
        Me.Controls.Add(Me.linInvoiceBorder)
        Me.Controls.Add(Me.linBorder)
        Me.Controls.Add(Me.shtRensoTekiyo)
        Me.Controls.Add(Me.pnlTitle)
        Me.Name = "ZaiFwImplantGuideRensoTekiyo"
        Me.pnlTitle.ResumeLayout(False)
        CType(Me.shtRensoTekiyo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
