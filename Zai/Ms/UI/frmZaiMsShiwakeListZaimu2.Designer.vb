<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiMsShiwakeListZaimu2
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

    Friend WithEvents dgdShiwakeDenpyo As Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx
    Friend WithEvents pnlShiwakeDenpyo As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents vsbShiwakeErrorIchiran As Jalnorex.Ixvorio.Framework.UI.JalnorexScrollBar
    Protected WithEvents ClipNoteImageList As System.Windows.Forms.ImageList

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim SheetToolTipDataCollection1 As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiMsShiwakeListZaimu2))
        Me.dgdShiwakeDenpyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx()
        Me.pnlShiwakeDenpyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.vsbShiwakeErrorIchiran = New Jalnorex.Ixvorio.Framework.UI.JalnorexScrollBar()
        Me.ClipNoteImageList = New System.Windows.Forms.ImageList(Me.components)
        CType(Me.dgdShiwakeDenpyo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlShiwakeDenpyo.SuspendLayout()
        CType(Me.vsbShiwakeErrorIchiran, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "確認へ"
        Me.uclBaseFunction.SF12KeyText = ""
        Me.uclBaseFunction.SF6KeyText = "明細前進"
        Me.uclBaseFunction.SF7KeyText = "明細後進"
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.TabIndex = 1
        '
        'dgdShiwakeDenpyo
        '
        Me.dgdShiwakeDenpyo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgdShiwakeDenpyo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dgdShiwakeDenpyo.ColumnHeaders.Highlight = False
        Me.dgdShiwakeDenpyo.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.dgdShiwakeDenpyo.Data = CType(resources.GetObject("dgdShiwakeDenpyo.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdShiwakeDenpyo.EditType = GrapeCity.Win.ElTabelle.EditType.Touch
        Me.dgdShiwakeDenpyo.EnterMoveDirection = Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx.Direction.Right
        Me.dgdShiwakeDenpyo.ExitOnArrows = True
        Me.dgdShiwakeDenpyo.GrayAreaColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.dgdShiwakeDenpyo.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.MultiRowSheetHelpKind.Help
        Me.dgdShiwakeDenpyo.KeepHighlighted = False
        Me.dgdShiwakeDenpyo.Location = New System.Drawing.Point(0, 0)
        Me.dgdShiwakeDenpyo.MaxMRows = 7
        Me.dgdShiwakeDenpyo.MRowColorPattern = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(222, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))}
        Me.dgdShiwakeDenpyo.Name = "dgdShiwakeDenpyo"
        Me.dgdShiwakeDenpyo.RowFooters.MaxMFooters = 7
        Me.dgdShiwakeDenpyo.RowHeaders.Highlight = False
        Me.dgdShiwakeDenpyo.RowHeaders.MaxMHeaders = 7
        Me.dgdShiwakeDenpyo.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.dgdShiwakeDenpyo.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.AllCells
        Me.dgdShiwakeDenpyo.SelectionType = GrapeCity.Win.ElTabelle.SelectionType.Contiguous
        Me.dgdShiwakeDenpyo.Size = New System.Drawing.Size(988, 491)
        Me.dgdShiwakeDenpyo.TabIndex = 0
        Me.dgdShiwakeDenpyo.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        Me.dgdShiwakeDenpyo.ViewMode = GrapeCity.Win.ElTabelle.MViewMode.Database
        '
        'pnlShiwakeDenpyo
        '
        Me.pnlShiwakeDenpyo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.pnlShiwakeDenpyo.Controls.Add(Me.vsbShiwakeErrorIchiran)
        Me.pnlShiwakeDenpyo.Controls.Add(Me.dgdShiwakeDenpyo)
        Me.pnlShiwakeDenpyo.Location = New System.Drawing.Point(2, 36)
        Me.pnlShiwakeDenpyo.Name = "pnlShiwakeDenpyo"
        Me.pnlShiwakeDenpyo.Size = New System.Drawing.Size(1005, 491)
        Me.pnlShiwakeDenpyo.TabIndex = 0
        '
        'vsbShiwakeErrorIchiran
        '
        Me.vsbShiwakeErrorIchiran.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.vsbShiwakeErrorIchiran.Location = New System.Drawing.Point(988, 0)
        Me.vsbShiwakeErrorIchiran.Name = "vsbShiwakeErrorIchiran"
        Me.vsbShiwakeErrorIchiran.NonAutoSize = New System.Drawing.Size(17, 112)
        Me.vsbShiwakeErrorIchiran.ScrollBarInfo.Enabled = True
        Me.vsbShiwakeErrorIchiran.ScrollBarInfo.LargeChange = 1
        Me.vsbShiwakeErrorIchiran.ScrollBarInfo.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.vsbShiwakeErrorIchiran.ScrollBarInfo.SetFocusOnClick = True
        Me.vsbShiwakeErrorIchiran.Size = New System.Drawing.Size(17, 474)
        Me.vsbShiwakeErrorIchiran.TabIndex = 89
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
        'frmZaiMsShiwakeListZaimu2
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.pnlShiwakeDenpyo)
        Me.Name = "frmZaiMsShiwakeListZaimu2"
        Me.Text = "登録仕訳選択（単一伝票形式）"
        Me.Controls.SetChildIndex(Me.pnlShiwakeDenpyo, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        CType(Me.dgdShiwakeDenpyo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlShiwakeDenpyo.ResumeLayout(False)
        CType(Me.vsbShiwakeErrorIchiran, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub


End Class
