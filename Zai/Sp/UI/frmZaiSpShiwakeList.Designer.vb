<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiSpShiwakeList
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

    Friend WithEvents dgdShiwakeDenpyo As Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx
    Friend WithEvents vsbShiwakeIchiran As Jalnorex.Ixvorio.Framework.UI.JalnorexScrollBar

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiSpShiwakeList))
        Dim SheetToolTipDataCollection1 As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection()
        Me.dgdShiwakeDenpyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx()
        Me.vsbShiwakeIchiran = New Jalnorex.Ixvorio.Framework.UI.JalnorexScrollBar()
        CType(Me.dgdShiwakeDenpyo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vsbShiwakeIchiran, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F5KeyText = "仕訳検索"
        Me.uclBaseFunction.F6KeyText = "絞込解除"
        Me.uclBaseFunction.F7KeyText = "一括置換"
        Me.uclBaseFunction.SF6KeyText = "明細前進"
        Me.uclBaseFunction.SF7KeyText = "明細後退"
        '
        'uclBaseFixGuide
        '
        Me.uclBaseFixGuide.UseConfirmArea = False
        '
        'dgdShiwakeDenpyo
        '
        Me.dgdShiwakeDenpyo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdShiwakeDenpyo.ColumnHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdShiwakeDenpyo.ColumnHeaders.Highlight = False
        Me.dgdShiwakeDenpyo.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.dgdShiwakeDenpyo.Data = CType(resources.GetObject("dgdShiwakeDenpyo.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdShiwakeDenpyo.EditType = GrapeCity.Win.ElTabelle.EditType.SpinButton
        Me.dgdShiwakeDenpyo.ExitOnArrows = True
        Me.dgdShiwakeDenpyo.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.MultiRowSheetHelpKind.F2Help
        Me.dgdShiwakeDenpyo.Location = New System.Drawing.Point(16, 48)
        Me.dgdShiwakeDenpyo.MaxMRows = 1
        Me.dgdShiwakeDenpyo.Name = "dgdShiwakeDenpyo"
        Me.dgdShiwakeDenpyo.RowFooters.MaxMFooters = 1
        Me.dgdShiwakeDenpyo.RowHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdShiwakeDenpyo.RowHeaders.Highlight = False
        Me.dgdShiwakeDenpyo.RowHeaders.MaxMHeaders = 1
        Me.dgdShiwakeDenpyo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgdShiwakeDenpyo.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.Cells
        Me.dgdShiwakeDenpyo.SelectionType = GrapeCity.Win.ElTabelle.SelectionType.Rows
        Me.dgdShiwakeDenpyo.Size = New System.Drawing.Size(969, 484)
        Me.dgdShiwakeDenpyo.TabIndex = 0
        Me.dgdShiwakeDenpyo.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        Me.dgdShiwakeDenpyo.ViewMode = GrapeCity.Win.ElTabelle.MViewMode.ElasticWidth
        '
        'vsbShiwakeIchiran
        '
        Me.vsbShiwakeIchiran.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.vsbShiwakeIchiran.Location = New System.Drawing.Point(983, 48)
        Me.vsbShiwakeIchiran.Name = "vsbShiwakeIchiran"
        Me.vsbShiwakeIchiran.NonAutoSize = New System.Drawing.Size(17, 112)
        Me.vsbShiwakeIchiran.ScrollBarInfo.Enabled = True
        Me.vsbShiwakeIchiran.ScrollBarInfo.LargeChange = 1
        Me.vsbShiwakeIchiran.ScrollBarInfo.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.vsbShiwakeIchiran.ScrollBarInfo.SetFocusOnClick = True
        Me.vsbShiwakeIchiran.Size = New System.Drawing.Size(17, 484)
        Me.vsbShiwakeIchiran.TabIndex = 90
        '
        'frmZaiSpShiwakeList
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.vsbShiwakeIchiran)
        Me.Controls.Add(Me.dgdShiwakeDenpyo)
        Me.Name = "frmZaiSpShiwakeList"
        Me.SubModeUseExclusionUserID = True
        Me.Text = "仕訳一覧"
        Me.UseConfirmArea = False
        Me.Controls.SetChildIndex(Me.dgdShiwakeDenpyo, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.Controls.SetChildIndex(Me.vsbShiwakeIchiran, 0)
        CType(Me.dgdShiwakeDenpyo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vsbShiwakeIchiran, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
