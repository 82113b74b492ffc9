<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZaiFwImplantGuideTorihikisaki
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwImplantGuideBase

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'コンポーネント デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャはコンポーネント デザイナーで必要です。
    'コンポーネント デザイナーを使用して変更できます。
    'コード エディターを使って変更しないでください。
    Friend WithEvents lblTitle As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents pnlTitle As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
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
        Dim Zai_Fw_ImplantGuide_CustomToolTip1 As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiFwImplantGuideTorihikisaki))
        Me.lblTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblAddress = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblTorokuTorikeshiDate = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblTorokuDate = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblRyakusho = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblInvoiceNumber = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblTorihikisakiID = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblNumber = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.shtTorihikisakiIchiran = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx()
        Me.pnlTitle.SuspendLayout()
        CType(Me.shtTorihikisakiIchiran, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Bottom"
        Me.lblTitle.Appearance = Appearance1
        Me.lblTitle.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblTitle.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(994, 20)
        Me.lblTitle.TabIndex = 2
        Me.lblTitle.Text = "取 引 先  一  覧  表"
        '
        'pnlTitle
        '
        Me.pnlTitle.Controls.Add(Me.lblAddress)
        Me.pnlTitle.Controls.Add(Me.lblTorokuTorikeshiDate)
        Me.pnlTitle.Controls.Add(Me.lblTorokuDate)
        Me.pnlTitle.Controls.Add(Me.lblRyakusho)
        Me.pnlTitle.Controls.Add(Me.lblInvoiceNumber)
        Me.pnlTitle.Controls.Add(Me.lblTorihikisakiID)
        Me.pnlTitle.Controls.Add(Me.lblNumber)
        Me.pnlTitle.Controls.Add(Me.lblTitle)
        Me.pnlTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTitle.Location = New System.Drawing.Point(0, 0)
        Me.pnlTitle.Name = "pnlTitle"
        Me.pnlTitle.Size = New System.Drawing.Size(994, 38)
        Me.pnlTitle.TabIndex = 4
        '
        'lblAddress
        '
        Me.lblAddress.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Bottom"
        Me.lblAddress.Appearance = Appearance2
        Me.lblAddress.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblAddress.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblAddress.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAddress.Location = New System.Drawing.Point(293, 19)
        Me.lblAddress.Name = "lblAddress"
        Me.lblAddress.Size = New System.Drawing.Size(296, 20)
        Me.lblAddress.TabIndex = 6
        Me.lblAddress.Text = "取引先所在地"
        '
        'lblTorokuTorikeshiDate
        '
        Me.lblTorokuTorikeshiDate.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Bottom"
        Me.lblTorokuTorikeshiDate.Appearance = Appearance3
        Me.lblTorokuTorikeshiDate.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblTorokuTorikeshiDate.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTorokuTorikeshiDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTorokuTorikeshiDate.Location = New System.Drawing.Point(844, 19)
        Me.lblTorokuTorikeshiDate.Name = "lblTorokuTorikeshiDate"
        Me.lblTorokuTorikeshiDate.Size = New System.Drawing.Size(150, 20)
        Me.lblTorokuTorikeshiDate.TabIndex = 9
        Me.lblTorokuTorikeshiDate.Text = "取消又は失効年月日"
        '
        'lblTorokuDate
        '
        Me.lblTorokuDate.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Bottom"
        Me.lblTorokuDate.Appearance = Appearance4
        Me.lblTorokuDate.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblTorokuDate.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTorokuDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTorokuDate.Location = New System.Drawing.Point(706, 19)
        Me.lblTorokuDate.Name = "lblTorokuDate"
        Me.lblTorokuDate.Size = New System.Drawing.Size(139, 20)
        Me.lblTorokuDate.TabIndex = 8
        Me.lblTorokuDate.Text = "登録年月日"
        '
        'lblRyakusho
        '
        Me.lblRyakusho.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Bottom"
        Me.lblRyakusho.Appearance = Appearance5
        Me.lblRyakusho.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblRyakusho.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblRyakusho.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRyakusho.Location = New System.Drawing.Point(131, 19)
        Me.lblRyakusho.Name = "lblRyakusho"
        Me.lblRyakusho.Size = New System.Drawing.Size(163, 20)
        Me.lblRyakusho.TabIndex = 5
        Me.lblRyakusho.Text = "取引先略称"
        '
        'lblInvoiceNumber
        '
        Me.lblInvoiceNumber.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Bottom"
        Me.lblInvoiceNumber.Appearance = Appearance6
        Me.lblInvoiceNumber.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblInvoiceNumber.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblInvoiceNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInvoiceNumber.Location = New System.Drawing.Point(588, 19)
        Me.lblInvoiceNumber.Name = "lblInvoiceNumber"
        Me.lblInvoiceNumber.Size = New System.Drawing.Size(119, 20)
        Me.lblInvoiceNumber.TabIndex = 7
        Me.lblInvoiceNumber.Text = "登録(法人)番号"
        '
        'lblTorihikisakiID
        '
        Me.lblTorihikisakiID.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Bottom"
        Me.lblTorihikisakiID.Appearance = Appearance7
        Me.lblTorihikisakiID.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblTorihikisakiID.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTorihikisakiID.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTorihikisakiID.Location = New System.Drawing.Point(21, 19)
        Me.lblTorihikisakiID.Name = "lblTorihikisakiID"
        Me.lblTorihikisakiID.Size = New System.Drawing.Size(111, 20)
        Me.lblTorihikisakiID.TabIndex = 4
        Me.lblTorihikisakiID.Text = "取引先ID"
        '
        'lblNumber
        '
        Me.lblNumber.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Bottom"
        Me.lblNumber.Appearance = Appearance8
        Me.lblNumber.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblNumber.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNumber.Location = New System.Drawing.Point(0, 19)
        Me.lblNumber.Name = "lblNumber"
        Me.lblNumber.Size = New System.Drawing.Size(22, 20)
        Me.lblNumber.TabIndex = 3
        Me.lblNumber.Text = "№"
        '
        'shtTorihikisakiIchiran
        '
        Me.shtTorihikisakiIchiran.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.shtTorihikisakiIchiran.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.shtTorihikisakiIchiran.ColumnHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.shtTorihikisakiIchiran.ColumnHeaders.Highlight = False
        Me.shtTorihikisakiIchiran.CustomToolTipInfo = Zai_Fw_ImplantGuide_CustomToolTip1
        Me.shtTorihikisakiIchiran.Data = CType(resources.GetObject("shtTorihikisakiIchiran.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.shtTorihikisakiIchiran.EditType = GrapeCity.Win.ElTabelle.EditType.Input
        Me.shtTorihikisakiIchiran.ExitOnArrows = True
        Me.shtTorihikisakiIchiran.FocusBackColor = System.Drawing.Color.White
        Me.shtTorihikisakiIchiran.GrayAreaColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.shtTorihikisakiIchiran.Location = New System.Drawing.Point(0, 38)
        Me.shtTorihikisakiIchiran.MaxMRows = 1
        Me.shtTorihikisakiIchiran.Name = "shtTorihikisakiIchiran"
        Me.shtTorihikisakiIchiran.RowFooters.MaxMFooters = 1
        Me.shtTorihikisakiIchiran.RowHeaders.MaxMHeaders = 1
        Me.shtTorihikisakiIchiran.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.shtTorihikisakiIchiran.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.None
        Me.shtTorihikisakiIchiran.Size = New System.Drawing.Size(994, 231)
        Me.shtTorihikisakiIchiran.TabIndex = 7
        Me.shtTorihikisakiIchiran.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'ZaiFwImplantGuideTorihikisaki
        '
        Me.Controls.Add(Me.shtTorihikisakiIchiran)
        Me.Controls.Add(Me.pnlTitle)
        Me.Name = "ZaiFwImplantGuideTorihikisaki"
        Me.pnlTitle.ResumeLayout(False)
        CType(Me.shtTorihikisakiIchiran, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblNumber As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblTorokuTorikeshiDate As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblTorokuDate As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblRyakusho As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblInvoiceNumber As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblTorihikisakiID As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblAddress As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents shtTorihikisakiIchiran As Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx
End Class
