Partial Class ZaiFwImplantGuideKeyTekiyo
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwImplantGuideBase

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'コンポーネント デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは、コンポーネント デザイナで必要です。
    'コンポーネント デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeComponent()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim SheetToolTipDataCollection3 As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiFwImplantGuideKeyTekiyo))
        Dim SheetToolTipDataCollection4 As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKey = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.shtKeyList = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx()
        Me.shtKeyTekiyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx()
        Me.txtTekiyoInfo1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtTekiyoInfo2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        CType(Me.shtKeyList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.shtKeyTekiyo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.[On]
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Bottom"
        Me.lblTitle.Appearance = Appearance7
        Me.lblTitle.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblTitle.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(994, 20)
        Me.lblTitle.TabIndex = 3
        Me.lblTitle.Text = "キ  ー  摘  要  一  覧  表"
        '
        'lblKey
        '
        Me.lblKey.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.[On]
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Bottom"
        Me.lblKey.Appearance = Appearance8
        Me.lblKey.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblKey.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKey.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKey.Location = New System.Drawing.Point(0, 19)
        Me.lblKey.Name = "lblKey"
        Me.lblKey.Size = New System.Drawing.Size(186, 20)
        Me.lblKey.TabIndex = 6
        Me.lblKey.Text = "キー項目"
        '
        'shtKeyList
        '
        Me.shtKeyList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.shtKeyList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.shtKeyList.ColumnHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.shtKeyList.ColumnHeaders.Highlight = False
        Me.shtKeyList.CustomToolTipInfo = SheetToolTipDataCollection3
        Me.shtKeyList.Data = CType(resources.GetObject("shtKeyList.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.SetKeyListTemplate()
        Me.shtKeyList.EditType = GrapeCity.Win.ElTabelle.EditType.InPlace
        Me.shtKeyList.ExitOnArrows = True
        Me.shtKeyList.FocusBackColor = System.Drawing.Color.White
        Me.shtKeyList.GrayAreaColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.shtKeyList.Location = New System.Drawing.Point(0, 38)
        Me.shtKeyList.MaxMRows = 12
        Me.shtKeyList.Name = "shtKeyList"
        Me.shtKeyList.RowFooters.MaxMFooters = 12
        Me.shtKeyList.RowHeaders.MaxMHeaders = 12
        Me.shtKeyList.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.shtKeyList.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.AllArea
        Me.shtKeyList.Size = New System.Drawing.Size(186, 231)
        Me.shtKeyList.TabIndex = 5
        Me.shtKeyList.Text = "JalnorexMultiRowSheetEx1"
        Me.shtKeyList.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'shtKeyTekiyo
        '
        Me.shtKeyTekiyo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.shtKeyTekiyo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.shtKeyTekiyo.ColumnHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.shtKeyTekiyo.ColumnHeaders.Highlight = False
        Me.shtKeyTekiyo.CustomToolTipInfo = SheetToolTipDataCollection4
        Me.shtKeyTekiyo.Data = CType(resources.GetObject("shtKeyTekiyo.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.SetKeyTekiyoTemplate()
        Me.shtKeyTekiyo.EditType = GrapeCity.Win.ElTabelle.EditType.InPlace
        Me.shtKeyTekiyo.ExitOnArrows = True
        Me.shtKeyTekiyo.FocusBackColor = System.Drawing.Color.White
        Me.shtKeyTekiyo.GrayAreaColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.shtKeyTekiyo.Location = New System.Drawing.Point(185, 38)
        Me.shtKeyTekiyo.MaxMRows = 12
        Me.shtKeyTekiyo.Name = "shtKeyTekiyo"
        Me.shtKeyTekiyo.RowFooters.MaxMFooters = 12
        Me.shtKeyTekiyo.RowHeaders.MaxMHeaders = 12
        Me.shtKeyTekiyo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.shtKeyTekiyo.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.AllArea
        Me.shtKeyTekiyo.Size = New System.Drawing.Size(809, 231)
        Me.shtKeyTekiyo.TabIndex = 6
        Me.shtKeyTekiyo.Text = "JalnorexMultiRowSheetEx1"
        Me.shtKeyTekiyo.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtTekiyoInfo1
        '
        Me.txtTekiyoInfo1.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.[On]
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Bottom"
        Me.txtTekiyoInfo1.Appearance = Appearance5
        Me.txtTekiyoInfo1.BackColorInternal = System.Drawing.SystemColors.Control
        Me.txtTekiyoInfo1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtTekiyoInfo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTekiyoInfo1.Location = New System.Drawing.Point(185, 19)
        Me.txtTekiyoInfo1.Name = "txtTekiyoInfo1"
        Me.txtTekiyoInfo1.Size = New System.Drawing.Size(396, 20)
        Me.txtTekiyoInfo1.TabIndex = 7
        Me.txtTekiyoInfo1.Text = "摘  要  内  容  １"
        '
        'txtTekiyoInfo2
        '
        Me.txtTekiyoInfo2.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.[On]
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Bottom"
        Me.txtTekiyoInfo2.Appearance = Appearance6
        Me.txtTekiyoInfo2.BackColorInternal = System.Drawing.SystemColors.Control
        Me.txtTekiyoInfo2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtTekiyoInfo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTekiyoInfo2.Location = New System.Drawing.Point(580, 19)
        Me.txtTekiyoInfo2.Name = "txtTekiyoInfo2"
        Me.txtTekiyoInfo2.Size = New System.Drawing.Size(414, 20)
        Me.txtTekiyoInfo2.TabIndex = 8
        Me.txtTekiyoInfo2.Text = "摘  要  内  容  ２"
        '
        'ZaiFwImplantGuideKeyTekiyo
        '
        Me.Controls.Add(Me.txtTekiyoInfo1)
        Me.Controls.Add(Me.lblKey)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.txtTekiyoInfo2)
        Me.Controls.Add(Me.shtKeyTekiyo)
        Me.Controls.Add(Me.shtKeyList)
        Me.Name = "ZaiFwImplantGuideKeyTekiyo"
        CType(Me.shtKeyList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.shtKeyTekiyo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblTitle As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKey As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents shtKeyList As Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx
    Friend WithEvents txtTekiyoInfo1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtTekiyoInfo2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents shtKeyTekiyo As Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx

End Class
