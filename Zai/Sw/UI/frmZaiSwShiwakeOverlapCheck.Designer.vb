<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiSwShiwakeOverlapCheck
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim SheetToolTipDataCollection1 As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiSwShiwakeOverlapCheck))
        Me.pnlHeaderArea = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.dgdHeaderArea = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx()
        Me.pnlCheckArea = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.ClipNoteImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.FintechImageList = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwFintechImageList(Me.components)
        Me.pnlHeaderArea.SuspendLayout()
        CType(Me.dgdHeaderArea, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'staBaseStatusBar
        '
        Me.staBaseStatusBar.TabIndex = 6
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "削除"
        Me.uclBaseFunction.SF6KeyText = "明細前進"
        Me.uclBaseFunction.SF7KeyText = "明細後退"
        Me.uclBaseFunction.TabIndex = 5
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.Text = "削除"
        '
        'uclBaseFixGuide
        '
        Me.uclBaseFixGuide.TabIndex = 4
        '
        'pnlHeaderArea
        '
        Me.pnlHeaderArea.Controls.Add(Me.dgdHeaderArea)
        Me.pnlHeaderArea.Location = New System.Drawing.Point(8, 74)
        Me.pnlHeaderArea.Name = "pnlHeaderArea"
        Me.pnlHeaderArea.Size = New System.Drawing.Size(1000, 44)
        Me.pnlHeaderArea.TabIndex = 62
        '
        'dgdHeaderArea
        '
        Me.dgdHeaderArea.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdHeaderArea.ColumnHeaders.AllowResize = CType(0, GrapeCity.Win.ElTabelle.DirectionMode)
        Me.dgdHeaderArea.ColumnHeaders.Highlight = False
        Me.dgdHeaderArea.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.dgdHeaderArea.Data = CType(resources.GetObject("dgdHeaderArea.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdHeaderArea.EditType = CType(2, GrapeCity.Win.ElTabelle.EditType)
        Me.dgdHeaderArea.ExitOnArrows = True
        Me.dgdHeaderArea.Location = New System.Drawing.Point(0, 0)
        Me.dgdHeaderArea.MaxMRows = 1
        Me.dgdHeaderArea.Name = "dgdHeaderArea"
        Me.dgdHeaderArea.RowFooters.MaxMFooters = 1
        Me.dgdHeaderArea.RowHeaders.AllowResize = CType(0, GrapeCity.Win.ElTabelle.DirectionMode)
        Me.dgdHeaderArea.RowHeaders.Highlight = False
        Me.dgdHeaderArea.RowHeaders.MaxMHeaders = 1
        Me.dgdHeaderArea.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgdHeaderArea.SelectableArea = CType(0, GrapeCity.Win.ElTabelle.SelectableArea)
        Me.dgdHeaderArea.SelectionType = CType(0, GrapeCity.Win.ElTabelle.SelectionType)
        Me.dgdHeaderArea.Size = New System.Drawing.Size(983, 44)
        Me.dgdHeaderArea.TabIndex = 0
        Me.dgdHeaderArea.TabStop = False
        Me.dgdHeaderArea.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        Me.dgdHeaderArea.ViewMode = CType(4, GrapeCity.Win.ElTabelle.MViewMode)
        '
        'pnlCheckArea
        '
        Me.pnlCheckArea.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlCheckArea.AutoScroll = True
        Me.pnlCheckArea.Location = New System.Drawing.Point(8, 118)
        Me.pnlCheckArea.Name = "pnlCheckArea"
        Me.pnlCheckArea.Size = New System.Drawing.Size(1000, 431)
        Me.pnlCheckArea.TabIndex = 1
        Me.pnlCheckArea.TabStop = True
        '
        'ClipNoteImageList
        '
        Me.ClipNoteImageList.ImageStream = CType(resources.GetObject("ClipNoteImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ClipNoteImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.ClipNoteImageList.Images.SetKeyName(0, "")
        Me.ClipNoteImageList.Images.SetKeyName(1, "")
        Me.ClipNoteImageList.Images.SetKeyName(2, "")
        Me.ClipNoteImageList.Images.SetKeyName(3, "")
        '
        'frmZaiSwShiwakeOverlapCheck
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.pnlCheckArea)
        Me.Controls.Add(Me.pnlHeaderArea)
        Me.Name = "frmZaiSwShiwakeOverlapCheck"
        Me.SubModeUseExclusionUserID = True
        Me.Text = "仕訳伝票重複チェック"
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.Controls.SetChildIndex(Me.pnlHeaderArea, 0)
        Me.Controls.SetChildIndex(Me.pnlCheckArea, 0)
        Me.pnlHeaderArea.ResumeLayout(False)
        CType(Me.dgdHeaderArea, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlHeaderArea As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents dgdHeaderArea As Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx
    Friend WithEvents pnlCheckArea As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Public WithEvents ClipNoteImageList As System.Windows.Forms.ImageList
    Friend WithEvents FintechImageList As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwFintechImageList
End Class
