Partial Class ZaiFw2ShiwakeListInputControl
    Inherits Zai.Fw.UI.ZaiFwUserControlBase

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager
        Dim SheetToolTipDataCollection1 As Framework.Data.SheetToolTipDataCollection = New Framework.Data.SheetToolTipDataCollection()
        resources = New System.ComponentModel.ComponentResourceManager(GetType(ZaiFw2ShiwakeListInputControl))
        Dim ZaiFwInvalidKazeiKbnUseSettingData1 As Zai.Fw.Data.ZaiFwInvalidKazeiKbnUseSettingData = New Zai.Fw.Data.ZaiFwInvalidKazeiKbnUseSettingData()
        Appearance1 = New Infragistics.Win.Appearance()
        Me.dgdShiwakeDenpyo = New Framework.UI.JalnorexMultiRowSheetEx2()
        Me.guiKamokuGuide = New Zai.Fw.UI.frmZaiFwKamokuGuide()
        Me.guiKamokuCandidatesGuide = New Zai.Fw.UI.frmZaiFwKamokuCandidatesGuide()
        Me.guiHojoGuide = New Zai.Fw.UI.frmZaiFwHojoKamokuGuide()
        Me.guiBumonGuide = New Zai.Fw.UI.frmZaiFwBumonGuide()
        Me.guiKazeiKbnGuide = New Zai.Fw.UI.frmZaiFwKazeiKbnGuide()
        Me.guiTokureiGuide = New Zai.Fw.UI.frmZaiFwTokureiGuide()
        Me.lblToolTip = New Framework.UI.JalnorexLabel()
        Me.ClipNoteImageList = New System.Windows.Forms.ImageList(Me.components)
        CType(Me.dgdShiwakeDenpyo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgdShiwakeDenpyo
        '
        Me.dgdShiwakeDenpyo.AutoScroll = True
        Me.dgdShiwakeDenpyo.ColumnHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdShiwakeDenpyo.ColumnHeaders.Highlight = False
        Me.dgdShiwakeDenpyo.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.dgdShiwakeDenpyo.Data = CType(resources.GetObject("dgdShiwakeDenpyo.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.SetShiwakeDenpyoTemplate()
        Me.dgdShiwakeDenpyo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgdShiwakeDenpyo.EditType = GrapeCity.Win.ElTabelle.EditType.DynamicEdit
        Me.dgdShiwakeDenpyo.EvenBackColor = System.Drawing.Color.LightCyan
        Me.dgdShiwakeDenpyo.EvenFocusBackColor = System.Drawing.Color.Empty
        Me.dgdShiwakeDenpyo.ExitOnArrows = True
        Me.dgdShiwakeDenpyo.FocusBackColor = System.Drawing.Color.Empty
        Me.dgdShiwakeDenpyo.HelpKind = Framework.Data.FwkConst.MultiRowSheetHelpKind.Tooltip
        Me.dgdShiwakeDenpyo.HighlightColor = System.Drawing.Color.SeaShell
        Me.dgdShiwakeDenpyo.HighlightEditText = True
        Me.dgdShiwakeDenpyo.InvaridF4 = False
        Me.dgdShiwakeDenpyo.KeepHighlighted = False
        Me.dgdShiwakeDenpyo.Location = New System.Drawing.Point(0, 0)
        Me.dgdShiwakeDenpyo.MaxMRows = 3
        Me.dgdShiwakeDenpyo.MouseWheelAction = GrapeCity.Win.ElTabelle.MouseWheelAction.Click
        Me.dgdShiwakeDenpyo.Name = "dgdShiwakeDenpyo"
        Me.dgdShiwakeDenpyo.OddFocusBackColor = System.Drawing.Color.Empty
        Me.dgdShiwakeDenpyo.RowFooters.MaxMFooters = 3
        Me.dgdShiwakeDenpyo.RowHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdShiwakeDenpyo.RowHeaders.Highlight = False
        Me.dgdShiwakeDenpyo.RowHeaders.MaxMHeaders = 3
        Me.dgdShiwakeDenpyo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdShiwakeDenpyo.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.Normal
        Me.dgdShiwakeDenpyo.SelectionType = GrapeCity.Win.ElTabelle.SelectionType.Default
        Me.dgdShiwakeDenpyo.Size = New System.Drawing.Size(1006, 161)
        Me.dgdShiwakeDenpyo.TabIndex = 1
        Me.dgdShiwakeDenpyo.ToolTipDisplayAdjustYPosition = 0
        Me.dgdShiwakeDenpyo.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        Me.dgdShiwakeDenpyo.ViewMode = GrapeCity.Win.ElTabelle.MViewMode.Page
        Me.dgdShiwakeDenpyo.VScrollUnit = GrapeCity.Win.ElTabelle.VScrollUnit.Row
        '
        'guiKamokuGuide
        '
        Me.guiKamokuGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.guiKamokuGuide.GuideData = Nothing
        Me.guiKamokuGuide.GuideFormType = Nothing
        Me.guiKamokuGuide.GuidePosition = Framework.UI.JalnorexGuide2.GuidePos.TopRight
        Me.guiKamokuGuide.GuidePositionID = Nothing
        Me.guiKamokuGuide.GuideSize = New System.Drawing.Size(304, 400)
        Me.guiKamokuGuide.IsUseGuideFormPositionConfig = False
        Me.guiKamokuGuide.TargetMRowSheet = Me.dgdShiwakeDenpyo
        Me.guiKamokuGuide.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiKamokuGuide.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiKamokuGuide.UserContext = Nothing
        '
        'guiKamokuCandidatesGuide
        '
        Me.guiKamokuCandidatesGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.guiKamokuCandidatesGuide.GuideFormType = Nothing
        Me.guiKamokuCandidatesGuide.GuidePosition = Framework.UI.JalnorexGuide2.GuidePos.TopRight
        Me.guiKamokuCandidatesGuide.GuidePositionID = "frmZaiFwKamokuCandidatesGuide"
        Me.guiKamokuCandidatesGuide.GuideSize = New System.Drawing.Size(412, 400)
        Me.guiKamokuCandidatesGuide.IsUseGuideFormPositionConfig = False
        Me.guiKamokuCandidatesGuide.TargetMRowSheet = Me.dgdShiwakeDenpyo
        Me.guiKamokuCandidatesGuide.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiKamokuCandidatesGuide.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiKamokuCandidatesGuide.UserContext = Nothing
        '
        'guiHojoGuide
        '
        Me.guiHojoGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.guiHojoGuide.GuideData = Nothing
        Me.guiHojoGuide.GuideFormType = Nothing
        Me.guiHojoGuide.GuidePosition = Framework.UI.JalnorexGuide2.GuidePos.TopRight
        Me.guiHojoGuide.GuidePositionID = Nothing
        Me.guiHojoGuide.GuideSize = New System.Drawing.Size(304, 400)
        Me.guiHojoGuide.IsUseGuideFormPositionConfig = False
        Me.guiHojoGuide.TargetMRowSheet = Me.dgdShiwakeDenpyo
        Me.guiHojoGuide.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiHojoGuide.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiHojoGuide.UserContext = Nothing
        '
        'guiBumonGuide
        '
        Me.guiBumonGuide.BumonLevel = 0
        Me.guiBumonGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.guiBumonGuide.GuideData = Nothing
        Me.guiBumonGuide.GuideFormType = Nothing
        Me.guiBumonGuide.GuidePosition = Framework.UI.JalnorexGuide2.GuidePos.TopRight
        Me.guiBumonGuide.GuidePositionID = Nothing
        Me.guiBumonGuide.GuideSize = New System.Drawing.Size(304, 400)
        Me.guiBumonGuide.IsKansetsuhi = True
        Me.guiBumonGuide.IsNinniShukeisaki = False
        Me.guiBumonGuide.IsProject = True
        Me.guiBumonGuide.IsUseGuideFormPositionConfig = False
        Me.guiBumonGuide.TargetMRowSheet = Me.dgdShiwakeDenpyo
        Me.guiBumonGuide.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiBumonGuide.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiBumonGuide.UserContext = Nothing
        '
        'guiKazeiKbnGuide
        '
        Me.guiKazeiKbnGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.guiKazeiKbnGuide.GuideData = Nothing
        Me.guiKazeiKbnGuide.GuideFormType = Nothing
        Me.guiKazeiKbnGuide.GuidePosition = Framework.UI.JalnorexGuide2.GuidePos.TopRight
        Me.guiKazeiKbnGuide.GuidePositionID = Nothing
        Me.guiKazeiKbnGuide.GuideSize = New System.Drawing.Size(304, 400)
        Me.guiKazeiKbnGuide.GuideType = "0"
        ZaiFwInvalidKazeiKbnUseSettingData1.Code = 0
        ZaiFwInvalidKazeiKbnUseSettingData1.IsUseVer27_0 = False
        ZaiFwInvalidKazeiKbnUseSettingData1.IsUseVer27_2 = False
        ZaiFwInvalidKazeiKbnUseSettingData1.Message = Nothing
        Me.guiKazeiKbnGuide.IsInvalidKazeiKbnUse = ZaiFwInvalidKazeiKbnUseSettingData1
        Me.guiKazeiKbnGuide.IsUseGuideFormPositionConfig = False
        Me.guiKazeiKbnGuide.KazeiType = Nothing
        Me.guiKazeiKbnGuide.KiKbn = Zai.Fw.Data.ZaiFwConst.KiKbn.Shiwake
        Me.guiKazeiKbnGuide.TargetMRowSheet = Me.dgdShiwakeDenpyo
        Me.guiKazeiKbnGuide.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiKazeiKbnGuide.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiKazeiKbnGuide.UserContext = Nothing
        '
        'guiTokureiGuide
        '
        Me.guiTokureiGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.guiTokureiGuide.GuideFormType = Nothing
        Me.guiTokureiGuide.GuidePosition = Framework.UI.JalnorexGuide2.GuidePos.TopRight
        Me.guiTokureiGuide.GuidePositionID = Nothing
        Me.guiTokureiGuide.GuideSize = New System.Drawing.Size(304, 400)
        Me.guiTokureiGuide.TargetMRowSheet = Me.dgdShiwakeDenpyo
        Me.guiTokureiGuide.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiTokureiGuide.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiTokureiGuide.UserContext = Nothing
        '
        'lblToolTip
        '
        Appearance1.FontData.SizeInPoints = 11.0!
        Me.lblToolTip.Appearance = Appearance1
        Me.lblToolTip.AutoSize = True
        Me.lblToolTip.Location = New System.Drawing.Point(84, 4)
        Me.lblToolTip.Name = "lblToolTip"
        Me.lblToolTip.Size = New System.Drawing.Size(66, 17)
        Me.lblToolTip.TabIndex = 2
        Me.lblToolTip.Text = "lblToolTip"
        Me.lblToolTip.Visible = False
        '
        'ClipNoteImageList
        '
        Me.ClipNoteImageList.ImageStream = CType(resources.GetObject("ClipNoteImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ClipNoteImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.ClipNoteImageList.Images.SetKeyName(0, "HusenR_Cell.JPG")
        Me.ClipNoteImageList.Images.SetKeyName(1, "HusenY_Cell.JPG")
        Me.ClipNoteImageList.Images.SetKeyName(2, "HusenB_Cell.JPG")
        Me.ClipNoteImageList.Images.SetKeyName(3, "HusenW_Cell.JPG")
        '
        'ZaiFw2ShiwakeListInputControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblToolTip)
        Me.Controls.Add(Me.dgdShiwakeDenpyo)
        Me.MinimumSize = New System.Drawing.Size(1006, 0)
        Me.Name = "ZaiFw2ShiwakeListInputControl"
        Me.Size = New System.Drawing.Size(1006, 161)
        CType(Me.dgdShiwakeDenpyo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents dgdShiwakeDenpyo As Framework.UI.JalnorexMultiRowSheetEx2
    Friend WithEvents guiKamokuGuide As Zai.Fw.UI.frmZaiFwKamokuGuide
    Friend WithEvents guiHojoGuide As Zai.Fw.UI.frmZaiFwHojoKamokuGuide
    Friend WithEvents guiBumonGuide As Zai.Fw.UI.frmZaiFwBumonGuide
    Friend WithEvents guiKazeiKbnGuide As Zai.Fw.UI.frmZaiFwKazeiKbnGuide
    Friend WithEvents guiTokureiGuide As Zai.Fw.UI.frmZaiFwTokureiGuide
    Friend WithEvents lblToolTip As Framework.UI.JalnorexLabel
    Public WithEvents ClipNoteImageList As System.Windows.Forms.ImageList
    Friend WithEvents guiKamokuCandidatesGuide As Zai.Fw.UI.frmZaiFwKamokuCandidatesGuide
End Class
