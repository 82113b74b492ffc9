<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiPjHaifusakiInput
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Protected WithEvents dgdKansetsuhi As Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx
    Protected WithEvents dgdHaifusakiProject As Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx
    Friend WithEvents lblKansetsuhi As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblHaifusakiProject As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblHaifusakiBumon As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents guiBumonGuide As Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwBumonGuide

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim SheetToolTipDataCollection1 As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiPjHaifusakiInput))
        Dim SheetToolTipDataCollection2 As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.dgdKansetsuhi = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx
        Me.dgdHaifusakiProject = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx
        Me.lblKansetsuhi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblHaifusakiProject = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblHaifusakiBumon = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.guiBumonGuide = New Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwBumonGuide
        CType(Me.dgdKansetsuhi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgdHaifusakiProject, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        Me.uclBaseHeader.TabIndex = 3
        '
        'staBaseStatusBar
        '
        Me.staBaseStatusBar.TabIndex = 9
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "確認へ"
        Me.uclBaseFunction.F6KeyText = "行追加"
        Me.uclBaseFunction.F8KeyText = "行削除"
        Me.uclBaseFunction.F9KeyText = "出力指示"
        Me.uclBaseFunction.SF6KeyText = "明細前進"
        Me.uclBaseFunction.SF7KeyText = "明細後退"
        Me.uclBaseFunction.TabIndex = 8
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.MoveShiftEnter = False
        Me.btnBaseAffirmation.TabIndex = 2
        '
        'uclBaseFixGuide
        '
        Me.uclBaseFixGuide.TabIndex = 7
        '
        'dgdKansetsuhi
        '
        Me.dgdKansetsuhi.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdKansetsuhi.ColumnHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdKansetsuhi.ColumnHeaders.Highlight = False
        Me.dgdKansetsuhi.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.dgdKansetsuhi.Data = CType(resources.GetObject("dgdKansetsuhi.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdKansetsuhi.EditType = GrapeCity.Win.ElTabelle.EditType.OneClick
        Me.dgdKansetsuhi.ExitOnArrows = True
        Me.dgdKansetsuhi.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.MultiRowSheetHelpKind.VoucherHelp
        Me.dgdKansetsuhi.HighlightEditText = True
        Me.dgdKansetsuhi.KeepHighlighted = False
        Me.dgdKansetsuhi.Location = New System.Drawing.Point(48, 80)
        Me.dgdKansetsuhi.MaxMRows = 22
        Me.dgdKansetsuhi.Name = "dgdKansetsuhi"
        Me.dgdKansetsuhi.RowFooters.MaxMFooters = 22
        Me.dgdKansetsuhi.RowHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdKansetsuhi.RowHeaders.Highlight = False
        Me.dgdKansetsuhi.RowHeaders.MaxMHeaders = 22
        Me.dgdKansetsuhi.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdKansetsuhi.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.All
        Me.dgdKansetsuhi.SelectionType = GrapeCity.Win.ElTabelle.SelectionType.Normal
        Me.dgdKansetsuhi.Size = New System.Drawing.Size(653, 464)
        Me.dgdKansetsuhi.TabIndex = 0
        Me.dgdKansetsuhi.Text = "JalnorexMultiRowSheetEx1"
        Me.dgdKansetsuhi.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'dgdHaifusakiProject
        '
        Me.dgdHaifusakiProject.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdHaifusakiProject.ColumnHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdHaifusakiProject.ColumnHeaders.Highlight = False
        Me.dgdHaifusakiProject.CustomToolTipInfo = SheetToolTipDataCollection2
        Me.dgdHaifusakiProject.Data = CType(resources.GetObject("dgdHaifusakiProject.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdHaifusakiProject.EditType = GrapeCity.Win.ElTabelle.EditType.[ReadOnly]
        Me.dgdHaifusakiProject.ExitOnArrows = True
        Me.dgdHaifusakiProject.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.MultiRowSheetHelpKind.VoucherHelp
        Me.dgdHaifusakiProject.KeepHighlighted = False
        Me.dgdHaifusakiProject.Location = New System.Drawing.Point(720, 80)
        Me.dgdHaifusakiProject.MaxMRows = 10
        Me.dgdHaifusakiProject.Name = "dgdHaifusakiProject"
        Me.dgdHaifusakiProject.RowFooters.MaxMFooters = 10
        Me.dgdHaifusakiProject.RowHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdHaifusakiProject.RowHeaders.Highlight = False
        Me.dgdHaifusakiProject.RowHeaders.MaxMHeaders = 10
        Me.dgdHaifusakiProject.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdHaifusakiProject.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.All
        Me.dgdHaifusakiProject.SelectionType = GrapeCity.Win.ElTabelle.SelectionType.Normal
        Me.dgdHaifusakiProject.Size = New System.Drawing.Size(229, 464)
        Me.dgdHaifusakiProject.TabIndex = 1
        Me.dgdHaifusakiProject.TabStop = False
        Me.dgdHaifusakiProject.Text = "JalnorexMultiRowSheetEx1"
        Me.dgdHaifusakiProject.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        Me.dgdHaifusakiProject.ViewMode = GrapeCity.Win.ElTabelle.MViewMode.CellFocus
        '
        'lblKansetsuhi
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblKansetsuhi.Appearance = Appearance1
        Me.lblKansetsuhi.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKansetsuhi.Location = New System.Drawing.Point(48, 56)
        Me.lblKansetsuhi.Name = "lblKansetsuhi"
        Me.lblKansetsuhi.Size = New System.Drawing.Size(144, 23)
        Me.lblKansetsuhi.TabIndex = 4
        Me.lblKansetsuhi.Text = "間接費"
        '
        'lblHaifusakiProject
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblHaifusakiProject.Appearance = Appearance2
        Me.lblHaifusakiProject.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHaifusakiProject.Location = New System.Drawing.Point(720, 56)
        Me.lblHaifusakiProject.Name = "lblHaifusakiProject"
        Me.lblHaifusakiProject.Size = New System.Drawing.Size(144, 23)
        Me.lblHaifusakiProject.TabIndex = 6
        Me.lblHaifusakiProject.Text = "配賦先プロジェクト"
        '
        'lblHaifusakiBumon
        '
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblHaifusakiBumon.Appearance = Appearance3
        Me.lblHaifusakiBumon.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHaifusakiBumon.Location = New System.Drawing.Point(472, 56)
        Me.lblHaifusakiBumon.Name = "lblHaifusakiBumon"
        Me.lblHaifusakiBumon.Size = New System.Drawing.Size(144, 23)
        Me.lblHaifusakiBumon.TabIndex = 5
        Me.lblHaifusakiBumon.Text = "配賦先部門"
        '
        'guiBumonGuide
        '
        Me.guiBumonGuide.BumonLevel = 0
        Me.guiBumonGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.guiBumonGuide.GuideData = Nothing
        Me.guiBumonGuide.GuideFormType = Nothing
        Me.guiBumonGuide.GuidePosition = Jalnorex.Ixvorio.Framework.UI.JalnorexGuide2.GuidePos.Left
        Me.guiBumonGuide.GuidePositionID = Nothing
        Me.guiBumonGuide.GuideSize = New System.Drawing.Size(304, 400)
        Me.guiBumonGuide.IsKyotsuhiBumon = False
        Me.guiBumonGuide.IsNinniShukeisaki = False
        Me.guiBumonGuide.ParentForm = Me
        Me.guiBumonGuide.TargetMRowSheet = Me.dgdKansetsuhi
        Me.guiBumonGuide.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiBumonGuide.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiBumonGuide.UserContext = Nothing
        '
        'frmZaiPjHaifusakiInput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.lblHaifusakiBumon)
        Me.Controls.Add(Me.lblHaifusakiProject)
        Me.Controls.Add(Me.lblKansetsuhi)
        Me.Controls.Add(Me.dgdKansetsuhi)
        Me.Controls.Add(Me.dgdHaifusakiProject)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "frmZaiPjHaifusakiInput"
        Me.Text = "間接費配賦先登録・訂正"
        Me.UseExclusion = True
        Me.UsePastNoEdit = True
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.Controls.SetChildIndex(Me.dgdHaifusakiProject, 0)
        Me.Controls.SetChildIndex(Me.dgdKansetsuhi, 0)
        Me.Controls.SetChildIndex(Me.lblKansetsuhi, 0)
        Me.Controls.SetChildIndex(Me.lblHaifusakiProject, 0)
        Me.Controls.SetChildIndex(Me.lblHaifusakiBumon, 0)
        CType(Me.dgdKansetsuhi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgdHaifusakiProject, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
