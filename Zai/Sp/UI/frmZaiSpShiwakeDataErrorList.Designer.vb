Partial Class frmZaiSpShiwakeDataErrorList
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ' メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    ' Windows フォーム デザイナーを使用して変更できます。  
    ' コード エディターを使って変更しないでください。
    Private WithEvents lblErrorShiwake As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Private WithEvents lblGokeisu As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Private WithEvents lblGokeiNumber As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Private WithEvents dgdShiwakeErrorList As Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmZaiSpShiwakeDataErrorList))
        Me.lblErrorShiwake = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.dgdShiwakeErrorList = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx
        Me.lblGokeisu = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblGokeiNumber = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.vsbShiwakeErrorIchiran = New Jalnorex.Ixvorio.Framework.UI.JalnorexScrollBar
        CType(Me.dgdShiwakeErrorList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'staBaseStatusBar
        '
        Me.staBaseStatusBar.Name = "staBaseStatusBar"
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.Name = "btnBaseAffirmation"
        Me.btnBaseAffirmation.TabIndex = 1
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        Me.uclBaseHeader.Name = "uclBaseHeader"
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
        'uclBaseFunction
        '
        Me.uclBaseFunction.F9KeyText = "出力指示"
        Me.uclBaseFunction.Name = "uclBaseFunction"
        Me.uclBaseFunction.SF6KeyText = "明細前進"
        Me.uclBaseFunction.SF7KeyText = "明細後退"
        '
        'lblErrorShiwake
        '
        Me.lblErrorShiwake.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblErrorShiwake.JustifyFull = True
        Me.lblErrorShiwake.Location = New System.Drawing.Point(16, 48)
        Me.lblErrorShiwake.Name = "lblErrorShiwake"
        Me.lblErrorShiwake.Size = New System.Drawing.Size(72, 20)
        Me.lblErrorShiwake.TabIndex = 61
        Me.lblErrorShiwake.Text = "エラー仕訳"
        '
        'dgdShiwakeErrorList
        '
        Me.dgdShiwakeErrorList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdShiwakeErrorList.ColumnHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdShiwakeErrorList.ColumnHeaders.Highlight = False
        Me.dgdShiwakeErrorList.Data = CType(resources.GetObject("dgdShiwakeErrorList.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdShiwakeErrorList.DisabledBackColor = System.Drawing.Color.Empty
        Me.dgdShiwakeErrorList.DisabledForeColor = System.Drawing.SystemColors.GrayText
        Me.dgdShiwakeErrorList.EditType = GrapeCity.Win.ElTabelle.EditType.Cell
        Me.dgdShiwakeErrorList.ExitOnArrows = True
        Me.dgdShiwakeErrorList.FocusBackColor = System.Drawing.Color.White
        Me.dgdShiwakeErrorList.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.MultiRowSheetHelpKind.Hokan
        Me.dgdShiwakeErrorList.KeepHighlighted = False
        Me.dgdShiwakeErrorList.Location = New System.Drawing.Point(16, 72)
        Me.dgdShiwakeErrorList.MaxMRows = 1
        Me.dgdShiwakeErrorList.Name = "dgdShiwakeErrorList"
        Me.dgdShiwakeErrorList.RowHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdShiwakeErrorList.RowHeaders.Highlight = False
        Me.dgdShiwakeErrorList.RowHeaders.MaxMHeaders = 1
        Me.dgdShiwakeErrorList.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgdShiwakeErrorList.ScrollBarStyle = GrapeCity.Win.ElTabelle.ScrollBarStyle.Excel
        Me.dgdShiwakeErrorList.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.All
        Me.dgdShiwakeErrorList.SelectionType = GrapeCity.Win.ElTabelle.SelectionType.All
        Me.dgdShiwakeErrorList.Size = New System.Drawing.Size(973, 464)
        Me.dgdShiwakeErrorList.TabIndex = 0
        Me.dgdShiwakeErrorList.ViewMode = GrapeCity.Win.ElTabelle.MViewMode.DoubleSpace
        Me.dgdShiwakeErrorList.VScrollOnMRow = True
        '
        'lblGokeisu
        '
        Me.lblGokeisu.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGokeisu.JustifyFull = True
        Me.lblGokeisu.Location = New System.Drawing.Point(96, 48)
        Me.lblGokeisu.Name = "lblGokeisu"
        Me.lblGokeisu.Size = New System.Drawing.Size(56, 20)
        Me.lblGokeisu.TabIndex = 63
        Me.lblGokeisu.Text = "合計数"
        '
        'lblGokeiNumber
        '
        Me.lblGokeiNumber.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGokeiNumber.Location = New System.Drawing.Point(152, 48)
        Me.lblGokeiNumber.Name = "lblGokeiNumber"
        Me.lblGokeiNumber.Size = New System.Drawing.Size(56, 20)
        Me.lblGokeiNumber.TabIndex = 64
        Me.lblGokeiNumber.Text = "1"
        '
        'vsbShiwakeErrorIchiran
        '
        Me.vsbShiwakeErrorIchiran.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.vsbShiwakeErrorIchiran.Location = New System.Drawing.Point(988, 72)
        Me.vsbShiwakeErrorIchiran.Name = "vsbShiwakeErrorIchiran"
        Me.vsbShiwakeErrorIchiran.NonAutoSize = New System.Drawing.Size(17, 112)
        Me.vsbShiwakeErrorIchiran.ScrollBarInfo.Enabled = True
        Me.vsbShiwakeErrorIchiran.ScrollBarInfo.LargeChange = 1
        Me.vsbShiwakeErrorIchiran.ScrollBarInfo.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.vsbShiwakeErrorIchiran.ScrollBarInfo.SetFocusOnClick = True
        Me.vsbShiwakeErrorIchiran.Size = New System.Drawing.Size(17, 464)
        Me.vsbShiwakeErrorIchiran.TabIndex = 88
        '
        'frmZaiSpShiwakeDataErrorList
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.dgdShiwakeErrorList)
        Me.Controls.Add(Me.vsbShiwakeErrorIchiran)
        Me.Controls.Add(Me.lblGokeiNumber)
        Me.Controls.Add(Me.lblGokeisu)
        Me.Controls.Add(Me.lblErrorShiwake)
        Me.Name = "frmZaiSpShiwakeDataErrorList"
        Me.Text = "仕訳データエラー一覧"
        Me.UseConfirmArea = False
        Me.Controls.SetChildIndex(Me.lblErrorShiwake, 0)
        Me.Controls.SetChildIndex(Me.lblGokeisu, 0)
        Me.Controls.SetChildIndex(Me.lblGokeiNumber, 0)
        Me.Controls.SetChildIndex(Me.vsbShiwakeErrorIchiran, 0)
        Me.Controls.SetChildIndex(Me.dgdShiwakeErrorList, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        CType(Me.dgdShiwakeErrorList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents vsbShiwakeErrorIchiran As Jalnorex.Ixvorio.Framework.UI.JalnorexScrollBar
End Class
