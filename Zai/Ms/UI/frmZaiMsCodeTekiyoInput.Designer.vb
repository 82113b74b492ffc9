<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiMsCodeTekiyoInput
    Inherits Jalnorex.Ixvorio.Framework.UI.TreePageBase2

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblFrmTitle As Framework.UI.JalnorexLabel
    Friend WithEvents gpbCodeTekiyo As Framework.UI.JalnorexGroupBox
    Friend WithEvents dgdCodeTekiyo As Framework.UI.JalnorexMultiRowSheetEx
    Friend WithEvents uclFixGuide As Framework.UI.JalnorexFixGuide
    Friend WithEvents uclCursorIdoSettei As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents optCursorIdoSettei1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optCursorIdoSettei0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlCursorIdoSettei As Framework.UI.JalnorexPanel
    Friend WithEvents guiKazeiKbnGuide As Zai.Fw.UI.frmZaiFwKazeiKbnGuide

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim SheetToolTipDataCollection1 As Framework.Data.SheetToolTipDataCollection = New Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiMsCodeTekiyoInput))
        Dim InvalidKazeiKbnUse1 As Zai.Fw.Data.ZaiFwInvalidKazeiKbnUseSettingData = New Zai.Fw.Data.ZaiFwInvalidKazeiKbnUseSettingData()
        Me.lblFrmTitle = New Framework.UI.JalnorexLabel()
        Me.gpbCodeTekiyo = New Framework.UI.JalnorexGroupBox()
        Me.uclCursorIdoSettei = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.dgdCodeTekiyo = New Framework.UI.JalnorexMultiRowSheetEx()
        Me.pnlCursorIdoSettei = New Framework.UI.JalnorexPanel()
        Me.optCursorIdoSettei1 = New Framework.UI.JalnorexRadioButton()
        Me.optCursorIdoSettei0 = New Framework.UI.JalnorexRadioButton()
        Me.uclFixGuide = New Framework.UI.JalnorexFixGuide()
        Me.guiKazeiKbnGuide = New Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwKazeiKbnGuide()
        CType(Me.gpbCodeTekiyo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbCodeTekiyo.SuspendLayout()
        CType(Me.dgdCodeTekiyo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCursorIdoSettei.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.Location = New System.Drawing.Point(735, 543)
        Me.btnAffirmation.TabIndex = 20
        '
        'lblFrmTitle
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblFrmTitle.Appearance = Appearance2
        Me.lblFrmTitle.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblFrmTitle.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold)
        Me.lblFrmTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblFrmTitle.Name = "lblFrmTitle"
        Me.lblFrmTitle.Size = New System.Drawing.Size(144, 20)
        Me.lblFrmTitle.TabIndex = 6
        Me.lblFrmTitle.Text = "コード摘要登録・訂正"
        '
        'gpbCodeTekiyo
        '
        Me.gpbCodeTekiyo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbCodeTekiyo.Controls.Add(Me.uclCursorIdoSettei)
        Me.gpbCodeTekiyo.Controls.Add(Me.dgdCodeTekiyo)
        Me.gpbCodeTekiyo.Controls.Add(Me.pnlCursorIdoSettei)
        Me.gpbCodeTekiyo.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbCodeTekiyo.HeaderAppearance = Appearance1
        Me.gpbCodeTekiyo.Location = New System.Drawing.Point(12, 30)
        Me.gpbCodeTekiyo.MaximumSize = New System.Drawing.Size(1009, 999999)
        Me.gpbCodeTekiyo.Name = "gpbCodeTekiyo"
        Me.gpbCodeTekiyo.Size = New System.Drawing.Size(831, 485)
        Me.gpbCodeTekiyo.TabIndex = 0
        Me.gpbCodeTekiyo.Text = "コード摘要"
        '
        'uclCursorIdoSettei
        '
        Me.uclCursorIdoSettei.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uclCursorIdoSettei.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclCursorIdoSettei.Location = New System.Drawing.Point(519, 17)
        Me.uclCursorIdoSettei.Name = "uclCursorIdoSettei"
        Me.uclCursorIdoSettei.Size = New System.Drawing.Size(128, 16)
        Me.uclCursorIdoSettei.TabIndex = 73
        Me.uclCursorIdoSettei.TabStop = False
        Me.uclCursorIdoSettei.Text = "カーソル移動設定"
        '
        'dgdCodeTekiyo
        '
        Me.dgdCodeTekiyo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgdCodeTekiyo.ColumnHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdCodeTekiyo.ColumnHeaders.Highlight = False
        Me.dgdCodeTekiyo.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.dgdCodeTekiyo.Data = CType(resources.GetObject("dgdCodeTekiyo.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdCodeTekiyo.EditType = GrapeCity.Win.ElTabelle.EditType.Overwrite
        Me.dgdCodeTekiyo.ExitOnArrows = True
        Me.dgdCodeTekiyo.FreezeColumns = 1
        Me.dgdCodeTekiyo.HelpKind = Framework.Data.FwkConst.MultiRowSheetHelpKind.楽READ
        Me.dgdCodeTekiyo.KeepHighlighted = False
        Me.dgdCodeTekiyo.Location = New System.Drawing.Point(14, 40)
        Me.dgdCodeTekiyo.MaxMRows = 1000
        Me.dgdCodeTekiyo.Name = "dgdCodeTekiyo"
        Me.dgdCodeTekiyo.RowFooters.MaxMFooters = 1000
        Me.dgdCodeTekiyo.RowHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdCodeTekiyo.RowHeaders.Highlight = False
        Me.dgdCodeTekiyo.RowHeaders.MaxMHeaders = 1000
        Me.dgdCodeTekiyo.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.Owner
        Me.dgdCodeTekiyo.SelectionType = GrapeCity.Win.ElTabelle.SelectionType.RangeSelection
        Me.dgdCodeTekiyo.Size = New System.Drawing.Size(799, 439)
        Me.dgdCodeTekiyo.TabIndex = 1
        Me.dgdCodeTekiyo.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'pnlCursorIdoSettei
        '
        Me.pnlCursorIdoSettei.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlCursorIdoSettei.Controls.Add(Me.optCursorIdoSettei1)
        Me.pnlCursorIdoSettei.Controls.Add(Me.optCursorIdoSettei0)
        Me.pnlCursorIdoSettei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlCursorIdoSettei.Location = New System.Drawing.Point(645, 15)
        Me.pnlCursorIdoSettei.Name = "pnlCursorIdoSettei"
        Me.pnlCursorIdoSettei.Size = New System.Drawing.Size(168, 20)
        Me.pnlCursorIdoSettei.TabIndex = 0
        '
        'optCursorIdoSettei1
        '
        Me.optCursorIdoSettei1.Location = New System.Drawing.Point(88, 0)
        Me.optCursorIdoSettei1.Name = "optCursorIdoSettei1"
        Me.optCursorIdoSettei1.Size = New System.Drawing.Size(72, 20)
        Me.optCursorIdoSettei1.TabIndex = 1
        Me.optCursorIdoSettei1.Text = "縦移動"
        '
        'optCursorIdoSettei0
        '
        Me.optCursorIdoSettei0.Checked = True
        Me.optCursorIdoSettei0.Location = New System.Drawing.Point(8, 0)
        Me.optCursorIdoSettei0.Name = "optCursorIdoSettei0"
        Me.optCursorIdoSettei0.Size = New System.Drawing.Size(72, 20)
        Me.optCursorIdoSettei0.TabIndex = 0
        Me.optCursorIdoSettei0.TabStop = True
        Me.optCursorIdoSettei0.Text = "横移動"
        '
        'uclFixGuide
        '
        Me.uclFixGuide.ContentBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uclFixGuide.ContentBorderColor = System.Drawing.Color.Empty
        Me.uclFixGuide.FixGuideExclusionControlNames = CType(resources.GetObject("uclFixGuide.FixGuideExclusionControlNames"), System.Collections.Generic.List(Of String))
        Me.uclFixGuide.FixGuideFont = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclFixGuide.FixGuideString = resources.GetString("uclFixGuide.FixGuideString")
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 521)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 74)
        Me.uclFixGuide.TabIndex = 21
        Me.uclFixGuide.TabStop = False
        '
        'guiKazeiKbnGuide
        '
        Me.guiKazeiKbnGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.guiKazeiKbnGuide.GuideData = Nothing
        Me.guiKazeiKbnGuide.GuideFormType = Nothing
        Me.guiKazeiKbnGuide.GuidePosition = Framework.UI.JalnorexGuide2.GuidePos.Bottom
        Me.guiKazeiKbnGuide.GuidePositionID = Nothing
        Me.guiKazeiKbnGuide.GuideSize = New System.Drawing.Size(304, 400)
        Me.guiKazeiKbnGuide.GuideType = "3"
        InvalidKazeiKbnUse1.Code = CType(0, Long)
        InvalidKazeiKbnUse1.IsUseVer27_0 = False
        InvalidKazeiKbnUse1.IsUseVer27_2 = False
        InvalidKazeiKbnUse1.Message = Nothing
        Me.guiKazeiKbnGuide.IsInvalidKazeiKbnUse = InvalidKazeiKbnUse1
        Me.guiKazeiKbnGuide.KazeiType = "0"
        Me.guiKazeiKbnGuide.KiKbn = Zai.Fw.Data.ZaiFwConst.KiKbn.ShigyoKi
        Me.guiKazeiKbnGuide.TargetMRowSheet = Me.dgdCodeTekiyo
        Me.guiKazeiKbnGuide.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiKazeiKbnGuide.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiKazeiKbnGuide.UserContext = Nothing
        '
        'frmZaiMsCodeTekiyoInput
        '
        Me.Controls.Add(Me.uclFixGuide)
        Me.Controls.Add(Me.gpbCodeTekiyo)
        Me.Controls.Add(Me.lblFrmTitle)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "frmZaiMsCodeTekiyoInput"
        Me.Controls.SetChildIndex(Me.lblFrmTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbCodeTekiyo, 0)
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        CType(Me.gpbCodeTekiyo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbCodeTekiyo.ResumeLayout(False)
        CType(Me.dgdCodeTekiyo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCursorIdoSettei.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
