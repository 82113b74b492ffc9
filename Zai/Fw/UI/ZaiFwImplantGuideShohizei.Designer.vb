<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZaiFwImplantGuideShohizei
    Inherits ZaiFwImplantGuideBase

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents shtShohizei As Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx
    Friend WithEvents lblShohizeiList As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblInputKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblZeiritsuKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKazeiKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblSeikyusho As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim SheetToolTipDataCollection1 As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiFwImplantGuideShohizei))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblShohizeiList = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.shtShohizei = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx()
        Me.lblInputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblZeiritsuKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKazeiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblSeikyusho = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        CType(Me.shtShohizei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblShohizeiList
        '
        Me.lblShohizeiList.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.AlphaPerPixel
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Bottom"
        Me.lblShohizeiList.Appearance = Appearance13
        Me.lblShohizeiList.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblShohizeiList.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShohizeiList.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShohizeiList.Location = New System.Drawing.Point(0, 0)
        Me.lblShohizeiList.Name = "lblShohizeiList"
        Me.lblShohizeiList.Size = New System.Drawing.Size(994, 20)
        Me.lblShohizeiList.TabIndex = 0
        Me.lblShohizeiList.Text = "消 費 税 区 分 一 覧 表"
        '
        'shtShohizei
        '
        Me.shtShohizei.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.shtShohizei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.shtShohizei.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.shtShohizei.Data = CType(resources.GetObject("shtShohizei.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.SetShohizeiTemplate()
        Me.shtShohizei.EditType = GrapeCity.Win.ElTabelle.EditType.ComboBoxEdit
        Me.shtShohizei.ExitOnArrows = True
        Me.shtShohizei.FocusBackColor = System.Drawing.Color.White
        Me.shtShohizei.GrayAreaColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.shtShohizei.Location = New System.Drawing.Point(0, 38)
        Me.shtShohizei.MaxMRows = 12
        Me.shtShohizei.Name = "shtShohizei"
        Me.shtShohizei.RowFooters.MaxMFooters = 12
        Me.shtShohizei.RowHeaders.MaxMHeaders = 12
        Me.shtShohizei.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.shtShohizei.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.DataArea
        Me.shtShohizei.Size = New System.Drawing.Size(994, 231)
        Me.shtShohizei.TabIndex = 5
        Me.shtShohizei.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblInputKbn
        '
        Me.lblInputKbn.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.AlphaPerPixel
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Bottom"
        Me.lblInputKbn.Appearance = Appearance1
        Me.lblInputKbn.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblInputKbn.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblInputKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInputKbn.Location = New System.Drawing.Point(0, 19)
        Me.lblInputKbn.Name = "lblInputKbn"
        Me.lblInputKbn.Size = New System.Drawing.Size(91, 20)
        Me.lblInputKbn.TabIndex = 1
        Me.lblInputKbn.Text = "入力区分"
        '
        'lblZeiritsuKbn
        '
        Me.lblZeiritsuKbn.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.AlphaPerPixel
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Bottom"
        Me.lblZeiritsuKbn.Appearance = Appearance2
        Me.lblZeiritsuKbn.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblZeiritsuKbn.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblZeiritsuKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsuKbn.Location = New System.Drawing.Point(89, 19)
        Me.lblZeiritsuKbn.Name = "lblZeiritsuKbn"
        Me.lblZeiritsuKbn.Size = New System.Drawing.Size(91, 20)
        Me.lblZeiritsuKbn.TabIndex = 2
        Me.lblZeiritsuKbn.Text = "税率区分"
        '
        'lblKazeiKbn
        '
        Me.lblKazeiKbn.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.AlphaPerPixel
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Bottom"
        Me.lblKazeiKbn.Appearance = Appearance3
        Me.lblKazeiKbn.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblKazeiKbn.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiKbn.Location = New System.Drawing.Point(179, 19)
        Me.lblKazeiKbn.Name = "lblKazeiKbn"
        Me.lblKazeiKbn.Size = New System.Drawing.Size(607, 20)
        Me.lblKazeiKbn.TabIndex = 3
        Me.lblKazeiKbn.Text = "課　　税　　区　　分"
        '
        'lblSeikyusho
        '
        Me.lblSeikyusho.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.AlphaPerPixel
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Bottom"
        Me.lblSeikyusho.Appearance = Appearance4
        Me.lblSeikyusho.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblSeikyusho.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSeikyusho.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeikyusho.Location = New System.Drawing.Point(785, 19)
        Me.lblSeikyusho.Name = "lblSeikyusho"
        Me.lblSeikyusho.Size = New System.Drawing.Size(209, 20)
        Me.lblSeikyusho.TabIndex = 4
        Me.lblSeikyusho.Text = "請求書等有無区分"
        '
        'ZaiFwImplantGuideShohizei
        '
        Me.Controls.Add(Me.lblSeikyusho)
        Me.Controls.Add(Me.lblKazeiKbn)
        Me.Controls.Add(Me.lblZeiritsuKbn)
        Me.Controls.Add(Me.lblInputKbn)
        Me.Controls.Add(Me.shtShohizei)
        Me.Controls.Add(Me.lblShohizeiList)
        Me.Name = "ZaiFwImplantGuideShohizei"
        CType(Me.shtShohizei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
