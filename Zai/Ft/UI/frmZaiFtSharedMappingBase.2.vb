' Builds the mapping screen: InitializeComponent creates dgdMapping from its resource template,
' points the account, sub-account, department and tax-kind guides at it, and sets the function key
' captions. The public properties carry the service, data class, payment, mapping data and master
' data for the screen. InitData reads InputKbnNameData, InvoiceTokureiData and
' FintechYosoConvertReceiptData, so those must be set before it runs.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Data.ImportClass
Imports Jalnorex.Ixvorio.Framework.UI

Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.UI

Partial Public Class frmZaiFtSharedMappingBase
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

#Region " プロパティ "
    ''' <summary>
    ''' Protected WithEvents so derived mapping screens can handle this grid's events. The grid is
    ''' declared here, outside the designer block, but InitializeComponent still creates and
    ''' configures it.
    ''' </summary>
    Protected WithEvents dgdMapping As JalnorexMultiRowSheetEx2


#End Region

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiFtSharedMappingBase))
        Dim SheetToolTipDataCollection1 As Framework.Data.SheetToolTipDataCollection = New Framework.Data.SheetToolTipDataCollection()
        Dim ZaiFwInvalidKazeiKbnUseSettingData1 As Zai.Fw.Data.ZaiFwInvalidKazeiKbnUseSettingData = New Zai.Fw.Data.ZaiFwInvalidKazeiKbnUseSettingData()
        Me.dgdMapping = New Framework.UI.JalnorexMultiRowSheetEx2()
        Me.guiKamokuGuide = New Zai.Fw.UI.frmZaiFwKamokuGuide()
        Me.guiHojoGuide = New Zai.Fw.UI.frmZaiFwHojoKamokuGuide()
        Me.guiBumonGuide = New Zai.Fw.UI.frmZaiFwBumonGuide()
        Me.guiKazeiKbnGuide = New Zai.Fw.UI.frmZaiFwKazeiKbnGuide()
        Me.uclShoriSettei = New Zai.Fw2.UI.ZaiFw2ShoriSettei()
        CType(Me.dgdMapping, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "確認"
        Me.uclBaseFunction.F2KeyText = "上へ"
        Me.uclBaseFunction.F3KeyText = "下へ"
        Me.uclBaseFunction.F4Enabled = True
        Me.uclBaseFunction.F4KeyText = "ガイド" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "表示"
        Me.uclBaseFunction.F6KeyText = "行追加"
        Me.uclBaseFunction.F7KeyText = "行挿入"
        Me.uclBaseFunction.F8KeyText = "行削除"
        Me.uclBaseFunction.SF6KeyText = "明細前進"
        Me.uclBaseFunction.SF7KeyText = "明細後退"
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.TabIndex = 2
        '
        'uclBaseFixGuide
        '
        Me.uclBaseFixGuide.TabIndex = 1
        '
        'dgdMapping
        '
        Me.dgdMapping.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgdMapping.AutoScroll = True
        Me.dgdMapping.ColumnHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdMapping.ColumnHeaders.Highlight = False
        Me.dgdMapping.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.dgdMapping.Data = CType(resources.GetObject("dgdMapping.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdMapping.EditType = GrapeCity.Win.ElTabelle.EditType.Input
        Me.dgdMapping.EvenBackColor = System.Drawing.Color.LightCyan
        Me.dgdMapping.EvenFocusBackColor = System.Drawing.Color.Empty
        Me.dgdMapping.ExitOnArrows = True
        Me.dgdMapping.HelpKind = Framework.Data.FwkConst.MultiRowSheetHelpKind.Mapping
        Me.dgdMapping.HighlightColor = System.Drawing.Color.SeaShell
        Me.dgdMapping.HighlightEditText = True
        Me.dgdMapping.InvaridF4 = False
        Me.dgdMapping.KeepHighlighted = False
        Me.dgdMapping.Location = New System.Drawing.Point(12, 106)
        Me.dgdMapping.MaximumSize = New System.Drawing.Size(1276, 99999)
        Me.dgdMapping.MaxMRows = 1
        Me.dgdMapping.MinimumSize = New System.Drawing.Size(992, 160)
        Me.dgdMapping.Name = "dgdMapping"
        Me.dgdMapping.RowFooters.MaxMFooters = 1
        Me.dgdMapping.RowHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdMapping.RowHeaders.Highlight = False
        Me.dgdMapping.RowHeaders.MaxMHeaders = 1
        Me.dgdMapping.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdMapping.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.Data
        Me.dgdMapping.SelectionType = GrapeCity.Win.ElTabelle.SelectionType.MultiCellArea
        Me.dgdMapping.Size = New System.Drawing.Size(992, 449)
        Me.dgdMapping.TabIndex = 0
        Me.dgdMapping.ToolTipDisplayAdjustYPosition = 0
        Me.dgdMapping.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        Me.dgdMapping.ViewMode = GrapeCity.Win.ElTabelle.MViewMode.Detail
        Me.dgdMapping.VScrollUnit = GrapeCity.Win.ElTabelle.VScrollUnit.Page
        '
        'guiKamokuGuide
        '
        Me.guiKamokuGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.guiKamokuGuide.GuideData = Nothing
        Me.guiKamokuGuide.GuideFormType = Nothing
        Me.guiKamokuGuide.GuidePosition = Framework.UI.JalnorexGuide2.GuidePos.Default_Normal
        Me.guiKamokuGuide.GuidePositionID = Nothing
        Me.guiKamokuGuide.GuideSize = New System.Drawing.Size(304, 400)
        Me.guiKamokuGuide.IsUseGuideFormPositionConfig = False
        Me.guiKamokuGuide.TargetMRowSheet = Me.dgdMapping
        Me.guiKamokuGuide.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiKamokuGuide.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiKamokuGuide.UserContext = Nothing
        '
        'guiHojoGuide
        '
        Me.guiHojoGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.guiHojoGuide.GuideData = Nothing
        Me.guiHojoGuide.GuideFormType = Nothing
        Me.guiHojoGuide.GuidePosition = Framework.UI.JalnorexGuide2.GuidePos.Default_Normal
        Me.guiHojoGuide.GuidePositionID = Nothing
        Me.guiHojoGuide.GuideSize = New System.Drawing.Size(304, 400)
        Me.guiHojoGuide.IsUseGuideFormPositionConfig = False
        Me.guiHojoGuide.TargetMRowSheet = Me.dgdMapping
        Me.guiHojoGuide.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiHojoGuide.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiHojoGuide.UserContext = Nothing
        '
        'guiBumonGuide
        '
        Me.guiBumonGuide.BumonLevel = Zai.Fw.UI.frmZaiFwBumonGuide.emBumonLevel.All
        Me.guiBumonGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.guiBumonGuide.GuideData = Nothing
        Me.guiBumonGuide.GuideFormType = Nothing
        Me.guiBumonGuide.GuidePosition = Framework.UI.JalnorexGuide2.GuidePos.Default_Normal
        Me.guiBumonGuide.GuidePositionID = Nothing
        Me.guiBumonGuide.GuideSize = New System.Drawing.Size(304, 400)
        Me.guiBumonGuide.IsNinniShukeisaki = False
        Me.guiBumonGuide.IsUseGuideFormPositionConfig = False
        Me.guiBumonGuide.TargetMRowSheet = Me.dgdMapping
        Me.guiBumonGuide.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiBumonGuide.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiBumonGuide.UserContext = Nothing
        '
        'guiKazeiKbnGuide
        '
        Me.guiKazeiKbnGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.guiKazeiKbnGuide.GuideData = Nothing
        Me.guiKazeiKbnGuide.GuideFormType = Nothing
        Me.guiKazeiKbnGuide.GuidePosition = Framework.UI.JalnorexGuide2.GuidePos.Default_Normal
        Me.guiKazeiKbnGuide.GuidePositionID = Nothing
        Me.guiKazeiKbnGuide.GuideSize = New System.Drawing.Size(304, 400)
        Me.guiKazeiKbnGuide.GuideType = "0"
        ZaiFwInvalidKazeiKbnUseSettingData1.Code = CType(0, Long)
        ZaiFwInvalidKazeiKbnUseSettingData1.IsUseVer27_0 = False
        ZaiFwInvalidKazeiKbnUseSettingData1.IsUseVer27_2 = False
        ZaiFwInvalidKazeiKbnUseSettingData1.Message = Nothing
        Me.guiKazeiKbnGuide.IsInvalidKazeiKbnUse = ZaiFwInvalidKazeiKbnUseSettingData1
        Me.guiKazeiKbnGuide.IsUseGuideFormPositionConfig = False
        Me.guiKazeiKbnGuide.KazeiType = Nothing
        Me.guiKazeiKbnGuide.KiKbn = Zai.Fw.Data.ZaiFwConst.KiKbn.Invalid
        Me.guiKazeiKbnGuide.TargetMRowSheet = Me.dgdMapping
        Me.guiKazeiKbnGuide.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiKazeiKbnGuide.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiKazeiKbnGuide.UserContext = Nothing
        '
        'uclShoriSettei
        '
        Me.uclShoriSettei.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.uclShoriSettei.Location = New System.Drawing.Point(883, 37)
        Me.uclShoriSettei.Name = "uclShoriSettei"
        Me.uclShoriSettei.Size = New System.Drawing.Size(128, 24)
        Me.uclShoriSettei.TabIndex = 131
        Me.uclShoriSettei.TabStop = False
        '
        'frmZaiFtSharedMappingBase
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.uclShoriSettei)
        Me.Controls.Add(Me.dgdMapping)
        Me.Name = "frmZaiFtSharedMappingBase"
        Me.Text = "科目マッピング設定"
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.Controls.SetChildIndex(Me.dgdMapping, 0)
        Me.Controls.SetChildIndex(Me.uclShoriSettei, 0)
        CType(Me.dgdMapping, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Public Property ServiceType As Zai.Fw.Data.ZaiFwConst.SharedImport.ServiceType

    Public Property DataClass As Zai.Fw.Data.ZaiFwConst.SharedImport.DataClass

    Public Property Payment As Zai.Fw.Data.ZaiFwConst.SharedImport.Payment

    Public Property MappingData As ZaiSharedImportMappingData
        Get
            Return m_MappingData
        End Get
        Set(ByVal value As ZaiSharedImportMappingData)
            m_MappingData = value
        End Set
    End Property

    ''' <summary>前処理対応 対象伝票IDを持ったデータ情報（変更チェック用）</summary>
    Public Property MappingDataOrigin As ZaiSharedImportMappingData
        Get
            Return m_MappingDataOrigin
        End Get
        Set(ByVal value As ZaiSharedImportMappingData)
            m_MappingDataOrigin = value
        End Set
    End Property

    Public Property KomonsakiData As CmmKomonsakiInfoData
    Public Property KomonsakiEarlyShohizeiData As CmmKomonsakiEarlyShohizeiInfoData
    Public Property BasicInfoData As ZaiBasicInfoData

    Public Property ZeiritsuData As ZaiZeiritsuData
    ''' <summary>
    ''' InitData adds each row in KbnNameItemID order; running it twice throws on the repeated key.
    ''' </summary>
    Public Property InputKbnNameData As ZaiKbnNameInfoData
    ''' <summary>
    ''' Each row becomes one combo item, shown as "Renban:TokureiName".
    ''' </summary>
    Public Property InvoiceTokureiData As ZaiInvoiceTokureiInfoData
    Public Property AiteKamokuRenban As Integer
    ''' <summary>
    ''' Read only when KamokuType is "1"; if Nothing, the receipt element combo gets no items.
    ''' </summary>
    Public Property FintechYosoConvertReceiptData As ZaiFintechYosoConvertReceiptData

End Class
