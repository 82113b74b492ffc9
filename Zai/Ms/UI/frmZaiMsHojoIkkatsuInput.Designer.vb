<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiMsHojoIkkatsuInput
    Inherits Global.Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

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

    Friend WithEvents dgdHojoKamoku As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx
    Friend WithEvents dgdKanjoKamoku As Global.Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx
    Friend WithEvents guiKamokuGuide As Global.Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwKamokuGuide

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmZaiMsHojoIkkatsuInput))
        Me.dgdHojoKamoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx
        Me.dgdKanjoKamoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx
        Me.guiKamokuGuide = New Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwKamokuGuide
        CType(Me.dgdHojoKamoku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgdKanjoKamoku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "開始"
        Me.uclBaseFunction.F12KeyText = "閉じる"
        Me.uclBaseFunction.F8KeyText = "行削除"
        Me.uclBaseFunction.Name = "uclBaseFunction"
        Me.uclBaseFunction.SF12KeyText = ""
        Me.uclBaseFunction.SF6KeyText = "明細前進"
        Me.uclBaseFunction.SF7KeyText = "明細後退"
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.Name = "btnBaseAffirmation"
        '
        'uclBaseFixGuide
        '
        Me.uclBaseFixGuide.DockPadding.All = 1
        Me.uclBaseFixGuide.FixGuideString = ""
        Me.uclBaseFixGuide.Location = New System.Drawing.Point(0, 561)
        Me.uclBaseFixGuide.Name = "uclBaseFixGuide"
        Me.uclBaseFixGuide.Size = New System.Drawing.Size(1016, 75)
        Me.uclBaseFixGuide.TabIndex = 3
        Me.uclBaseFixGuide.TabStop = False
        Me.uclBaseFixGuide.UseConfirmArea = False
        '
        'staBaseStatusBar
        '
        Me.staBaseStatusBar.Name = "staBaseStatusBar"
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        Me.uclBaseHeader.Name = "uclBaseHeader"
        '
        'dgdHojoKamoku
        '
        Me.dgdHojoKamoku.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdHojoKamoku.ColumnHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdHojoKamoku.ColumnHeaders.Highlight = False
        Me.dgdHojoKamoku.Data = CType(resources.GetObject("dgdHojoKamoku.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdHojoKamoku.DisabledBackColor = System.Drawing.Color.Empty
        Me.dgdHojoKamoku.DisabledForeColor = System.Drawing.SystemColors.GrayText
        Me.dgdHojoKamoku.EditType = GrapeCity.Win.ElTabelle.EditType.MCell
        Me.dgdHojoKamoku.EnterMoveDirection = Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx.Direction.Right
        Me.dgdHojoKamoku.ExitOnArrows = True
        Me.dgdHojoKamoku.FocusBackColor = System.Drawing.Color.Transparent
        Me.dgdHojoKamoku.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.MultiRowSheetHelpKind.KanjoKamoku
        Me.dgdHojoKamoku.KeepHighlighted = False
        Me.dgdHojoKamoku.Location = New System.Drawing.Point(241, 48)
        Me.dgdHojoKamoku.MaxMRows = 1
        Me.dgdHojoKamoku.Name = "dgdHojoKamoku"
        Me.dgdHojoKamoku.RowHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdHojoKamoku.RowHeaders.Highlight = False
        Me.dgdHojoKamoku.RowHeaders.MaxMHeaders = 1
        Me.dgdHojoKamoku.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdHojoKamoku.ScrollBarStyle = GrapeCity.Win.ElTabelle.ScrollBarStyle.MultiRowOnly
        Me.dgdHojoKamoku.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.NormalArea
        Me.dgdHojoKamoku.Size = New System.Drawing.Size(227, 504)
        Me.dgdHojoKamoku.TabIndex = 0
        Me.dgdHojoKamoku.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        Me.dgdHojoKamoku.ViewMode = GrapeCity.Win.ElTabelle.MViewMode.ExcelLike
        '
        'dgdKanjoKamoku
        '
        Me.dgdKanjoKamoku.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdKanjoKamoku.ColumnHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdKanjoKamoku.ColumnHeaders.Highlight = False
        Me.dgdKanjoKamoku.Data = CType(resources.GetObject("dgdKanjoKamoku.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdKanjoKamoku.DisabledBackColor = System.Drawing.Color.Empty
        Me.dgdKanjoKamoku.DisabledForeColor = System.Drawing.SystemColors.GrayText
        Me.dgdKanjoKamoku.EditType = GrapeCity.Win.ElTabelle.EditType.MRowCell
        Me.dgdKanjoKamoku.EnterMoveDirection = Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx.Direction.Right
        Me.dgdKanjoKamoku.ExitOnArrows = True
        Me.dgdKanjoKamoku.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.MultiRowSheetHelpKind.KanjoKamoku
        Me.dgdKanjoKamoku.KeepHighlighted = False
        Me.dgdKanjoKamoku.Location = New System.Drawing.Point(544, 48)
        Me.dgdKanjoKamoku.MaxMRows = 30
        Me.dgdKanjoKamoku.Name = "dgdKanjoKamoku"
        Me.dgdKanjoKamoku.RowHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdKanjoKamoku.RowHeaders.Highlight = False
        Me.dgdKanjoKamoku.RowHeaders.MaxMHeaders = 30
        Me.dgdKanjoKamoku.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdKanjoKamoku.ScrollBarStyle = GrapeCity.Win.ElTabelle.ScrollBarStyle.MultiRowOnly
        Me.dgdKanjoKamoku.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.AllMArea
        Me.dgdKanjoKamoku.SelectionType = GrapeCity.Win.ElTabelle.SelectionType.Column
        Me.dgdKanjoKamoku.Size = New System.Drawing.Size(229, 504)
        Me.dgdKanjoKamoku.TabIndex = 1
        Me.dgdKanjoKamoku.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'guiKamokuGuide
        '
        Me.guiKamokuGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.guiKamokuGuide.GuideData = Nothing
        Me.guiKamokuGuide.GuideFormType = Nothing
        Me.guiKamokuGuide.GuidePosition = Jalnorex.Ixvorio.Framework.UI.JalnorexGuide2.GuidePos.left
        Me.guiKamokuGuide.GuidePositionID = Nothing
        Me.guiKamokuGuide.GuideSize = New System.Drawing.Size(304, 400)
        Me.guiKamokuGuide.ParentForm = Me
        Me.guiKamokuGuide.TargetMRowSheet = Me.dgdKanjoKamoku
        Me.guiKamokuGuide.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiKamokuGuide.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiKamokuGuide.UserContext = Nothing
        '
        'frmZaiMsHojoIkkatsuInput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.dgdKanjoKamoku)
        Me.Controls.Add(Me.dgdHojoKamoku)
        Me.Name = "frmZaiMsHojoIkkatsuInput"
        Me.Text = "補助科目一括登録"
        Me.UseConfirmArea = False
        Me.Controls.SetChildIndex(Me.dgdHojoKamoku, 0)
        Me.Controls.SetChildIndex(Me.dgdKanjoKamoku, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        CType(Me.dgdHojoKamoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgdKanjoKamoku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
