<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiSpIkkatsuChikanList
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    'Form は Dispose をオーバーライドしてコンポーネントの一覧をクリーンアップします。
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

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiSpIkkatsuChikanList))
        Dim SheetToolTipDataCollection1 As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection()
        Me.ClipNoteImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.pnlShiwakeDenpyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.vsbShiwakeDenpyoList = New Jalnorex.Ixvorio.Framework.UI.JalnorexScrollBar()
        Me.dgdShiwakeDenpyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx()
        Me.pnlShiwakeDenpyo.SuspendLayout()
        CType(Me.vsbShiwakeDenpyoList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgdShiwakeDenpyo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "置換へ"
        Me.uclBaseFunction.F12KeyText = "中断"
        Me.uclBaseFunction.SF12KeyText = ""
        Me.uclBaseFunction.SF6KeyText = "明細前進"
        Me.uclBaseFunction.SF7KeyText = "明細後退"
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.TabIndex = 1
        Me.btnBaseAffirmation.Text = "置換"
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
        'pnlShiwakeDenpyo
        '
        Me.pnlShiwakeDenpyo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlShiwakeDenpyo.Controls.Add(Me.vsbShiwakeDenpyoList)
        Me.pnlShiwakeDenpyo.Controls.Add(Me.dgdShiwakeDenpyo)
        Me.pnlShiwakeDenpyo.Location = New System.Drawing.Point(5, 60)
        Me.pnlShiwakeDenpyo.Name = "pnlShiwakeDenpyo"
        Me.pnlShiwakeDenpyo.Size = New System.Drawing.Size(1006, 474)
        Me.pnlShiwakeDenpyo.TabIndex = 0
        '
        'vsbShiwakeDenpyoList
        '
        Me.vsbShiwakeDenpyoList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.vsbShiwakeDenpyoList.Location = New System.Drawing.Point(989, 0)
        Me.vsbShiwakeDenpyoList.Name = "vsbShiwakeDenpyoList"
        Me.vsbShiwakeDenpyoList.NonAutoSize = New System.Drawing.Size(17, 112)
        Me.vsbShiwakeDenpyoList.ScrollBarInfo.Enabled = True
        Me.vsbShiwakeDenpyoList.ScrollBarInfo.LargeChange = 1
        Me.vsbShiwakeDenpyoList.ScrollBarInfo.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.vsbShiwakeDenpyoList.ScrollBarInfo.SetFocusOnClick = True
        Me.vsbShiwakeDenpyoList.Size = New System.Drawing.Size(17, 474)
        Me.vsbShiwakeDenpyoList.TabIndex = 89
        '
        'dgdShiwakeDenpyo
        '
        Me.dgdShiwakeDenpyo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgdShiwakeDenpyo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dgdShiwakeDenpyo.ColumnHeaders.Highlight = False
        Me.dgdShiwakeDenpyo.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.dgdShiwakeDenpyo.Data = CType(resources.GetObject("dgdShiwakeDenpyo.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdShiwakeDenpyo.EditType = GrapeCity.Win.ElTabelle.EditType.Overwrite
        Me.dgdShiwakeDenpyo.EnterMoveDirection = Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx.Direction.Right
        Me.dgdShiwakeDenpyo.ExitOnArrows = True
        Me.dgdShiwakeDenpyo.GrayAreaColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.dgdShiwakeDenpyo.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.MultiRowSheetHelpKind.WithoutHelp
        Me.dgdShiwakeDenpyo.KeepHighlighted = False
        Me.dgdShiwakeDenpyo.Location = New System.Drawing.Point(0, 0)
        Me.dgdShiwakeDenpyo.MaxMRows = 7
        Me.dgdShiwakeDenpyo.MRowColorPattern = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(222, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))}
        Me.dgdShiwakeDenpyo.Name = "dgdShiwakeDenpyo"
        Me.dgdShiwakeDenpyo.RowFooters.MaxMFooters = 7
        Me.dgdShiwakeDenpyo.RowHeaders.Highlight = False
        Me.dgdShiwakeDenpyo.RowHeaders.MaxMHeaders = 7
        Me.dgdShiwakeDenpyo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgdShiwakeDenpyo.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.None
        Me.dgdShiwakeDenpyo.SelectionType = GrapeCity.Win.ElTabelle.SelectionType.None
        Me.dgdShiwakeDenpyo.Size = New System.Drawing.Size(988, 474)
        Me.dgdShiwakeDenpyo.TabIndex = 0
        Me.dgdShiwakeDenpyo.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        Me.dgdShiwakeDenpyo.ViewMode = GrapeCity.Win.ElTabelle.MViewMode.Show
        Me.dgdShiwakeDenpyo.VScrollUnit = GrapeCity.Win.ElTabelle.VScrollUnit.MRow
        '
        'frmZaiSpIkkatsuChikanList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.pnlShiwakeDenpyo)
        Me.Name = "frmZaiSpIkkatsuChikanList"
        Me.Text = "一括置換 確認画面"
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.Controls.SetChildIndex(Me.pnlShiwakeDenpyo, 0)
        Me.pnlShiwakeDenpyo.ResumeLayout(False)
        CType(Me.vsbShiwakeDenpyoList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgdShiwakeDenpyo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Protected WithEvents ClipNoteImageList As System.Windows.Forms.ImageList
    Friend WithEvents pnlShiwakeDenpyo As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents vsbShiwakeDenpyoList As Jalnorex.Ixvorio.Framework.UI.JalnorexScrollBar
    Friend WithEvents dgdShiwakeDenpyo As Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx

End Class
