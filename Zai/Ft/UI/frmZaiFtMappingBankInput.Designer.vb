<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiFtMappingBankInput
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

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

    Friend WithEvents dgdKamokuMapping As Framework.UI.JalnorexMultiRowSheetEx
    Friend WithEvents guiHojo As Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwHojoKamokuGuide
    Friend WithEvents guiBumon As Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwBumonGuide
    Friend WithEvents lblCategory As Framework.UI.JalnorexLabel
    Friend WithEvents cboCategory As Framework.UI.JalnorexComboEditor
    Friend WithEvents guiKamoku As Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwKamokuGuide

    'メモ: 以下のプロシージャは、Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiFtMappingBankInput))
        Dim SheetToolTipDataCollection4 As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.guiKamoku = New Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwKamokuGuide()
        Me.dgdKamokuMapping = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx()
        Me.guiHojo = New Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwHojoKamokuGuide()
        Me.guiBumon = New Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwBumonGuide()
        Me.lblCategory = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.cboCategory = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        CType(Me.dgdKamokuMapping, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboCategory, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.uclBaseFixGuide.FixGuideString = resources.GetString("uclBaseFixGuide.FixGuideString")
        '
        'guiKamoku
        '
        Me.guiKamoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.guiKamoku.GuideData = Nothing
        Me.guiKamoku.GuideFormType = Nothing
        Me.guiKamoku.GuidePosition = Framework.UI.JalnorexGuide2.GuidePos.Default
        Me.guiKamoku.GuidePositionID = Nothing
        Me.guiKamoku.GuideSize = New System.Drawing.Size(304, 400)
        Me.guiKamoku.IsUseGuideFormPositionConfig = False
        Me.guiKamoku.ParentForm = Me
        Me.guiKamoku.TargetMRowSheet = Me.dgdKamokuMapping
        Me.guiKamoku.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiKamoku.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiKamoku.UserContext = Nothing
        '
        'dgdKamokuMapping
        '
        Me.dgdKamokuMapping.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdKamokuMapping.AutoScroll = True
        Me.dgdKamokuMapping.ColumnHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdKamokuMapping.ColumnHeaders.Highlight = False
        Me.dgdKamokuMapping.CustomToolTipInfo = SheetToolTipDataCollection4
        Me.dgdKamokuMapping.Data = CType(resources.GetObject("dgdKamokuMapping.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdKamokuMapping.EditType = GrapeCity.Win.ElTabelle.EditType.SingleClickEdit
        Me.dgdKamokuMapping.EvenBackColor = System.Drawing.Color.LightCyan
        Me.dgdKamokuMapping.ExitOnArrows = True
        Me.dgdKamokuMapping.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.MultiRowSheetHelpKind.CityCodeGuide
        Me.dgdKamokuMapping.HighlightColor = System.Drawing.Color.SeaShell
        Me.dgdKamokuMapping.HighlightEditText = True
        Me.dgdKamokuMapping.InvaridF4 = False
        Me.dgdKamokuMapping.KeepHighlighted = False
        Me.dgdKamokuMapping.Location = New System.Drawing.Point(23, 86)
        Me.dgdKamokuMapping.MaxMRows = 1
        Me.dgdKamokuMapping.Name = "dgdKamokuMapping"
        Me.dgdKamokuMapping.RowFooters.MaxMFooters = 1
        Me.dgdKamokuMapping.RowHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdKamokuMapping.RowHeaders.Highlight = False
        Me.dgdKamokuMapping.RowHeaders.MaxMHeaders = 1
        Me.dgdKamokuMapping.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdKamokuMapping.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.All
        Me.dgdKamokuMapping.SelectionType = GrapeCity.Win.ElTabelle.SelectionType.Block
        Me.dgdKamokuMapping.Size = New System.Drawing.Size(976, 420)
        Me.dgdKamokuMapping.TabIndex = 1
        Me.dgdKamokuMapping.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        Me.dgdKamokuMapping.ViewMode = GrapeCity.Win.ElTabelle.MViewMode.MRow
        Me.dgdKamokuMapping.VScrollUnit = GrapeCity.Win.ElTabelle.VScrollUnit.Pixel
        '
        'guiHojo
        '
        Me.guiHojo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.guiHojo.GuideData = Nothing
        Me.guiHojo.GuideFormType = Nothing
        Me.guiHojo.GuidePosition = Framework.UI.JalnorexGuide2.GuidePos.Default
        Me.guiHojo.GuidePositionID = Nothing
        Me.guiHojo.GuideSize = New System.Drawing.Size(304, 400)
        Me.guiHojo.IsUseGuideFormPositionConfig = False
        Me.guiHojo.ParentForm = Me
        Me.guiHojo.TargetMRowSheet = Me.dgdKamokuMapping
        Me.guiHojo.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiHojo.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiHojo.UserContext = Nothing
        '
        'guiBumon
        '
        Me.guiBumon.BumonLevel = 0
        Me.guiBumon.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.guiBumon.GuideData = Nothing
        Me.guiBumon.GuideFormType = Nothing
        Me.guiBumon.GuidePosition = Framework.UI.JalnorexGuide2.GuidePos.Default
        Me.guiBumon.GuidePositionID = Nothing
        Me.guiBumon.GuideSize = New System.Drawing.Size(304, 400)
        Me.guiBumon.IsNinniShukeisaki = False
        Me.guiBumon.IsUseGuideFormPositionConfig = False
        Me.guiBumon.ParentForm = Me
        Me.guiBumon.TargetMRowSheet = Me.dgdKamokuMapping
        Me.guiBumon.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiBumon.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiBumon.UserContext = Nothing
        '
        'lblCategory
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblCategory.Appearance = Appearance1
        Me.lblCategory.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCategory.Location = New System.Drawing.Point(23, 60)
        Me.lblCategory.Name = "lblCategory"
        Me.lblCategory.Size = New System.Drawing.Size(67, 20)
        Me.lblCategory.TabIndex = 0
        Me.lblCategory.Text = "カテゴリ："
        '
        'cboCategory
        '
        Me.cboCategory.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCategory.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboCategory.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboCategory.Location = New System.Drawing.Point(85, 60)
        Me.cboCategory.MaxDropDownItems = 15
        Me.cboCategory.Name = "cboCategory"
        Me.cboCategory.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.MoveToNextField, GrapeCity.Win.Input.KeyActions.MoveToPreviousField})
        Me.cboCategory.Size = New System.Drawing.Size(212, 20)
        Me.cboCategory.TabIndex = 0
        Me.cboCategory.Value = ""
        '
        'frmZaiFtMappingBankInput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.cboCategory)
        Me.Controls.Add(Me.lblCategory)
        Me.Controls.Add(Me.dgdKamokuMapping)
        Me.Name = "frmZaiFtMappingBankInput"
        Me.Text = "科目マッピング設定"
        Me.Controls.SetChildIndex(Me.dgdKamokuMapping, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.Controls.SetChildIndex(Me.lblCategory, 0)
        Me.Controls.SetChildIndex(Me.cboCategory, 0)
        CType(Me.dgdKamokuMapping, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboCategory, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
