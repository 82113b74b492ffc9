Partial Class frmZaiSpKaikeiDataHyodaiInput
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents dgdKaikeiDataHyodai As Framework.UI.JalnorexMultiRowSheetEx
    Friend WithEvents lblExportShiji As Framework.UI.JalnorexLabel

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmZaiSpKaikeiDataHyodaiInput))
        Me.dgdKaikeiDataHyodai = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx()
        Me.lblExportShiji = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        CType(Me.dgdKaikeiDataHyodai, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'staBaseStatusBar
        '
        Me.staBaseStatusBar.Name = "staBaseStatusBar"
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.MoveShiftEnter = False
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
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "確認へ"
        Me.uclBaseFunction.F6KeyText = "行追加"
        Me.uclBaseFunction.F7KeyText = "行挿入"
        Me.uclBaseFunction.F8KeyText = "行削除"
        Me.uclBaseFunction.Name = "uclBaseFunction"
        Me.uclBaseFunction.SF6KeyText = "明細前進"
        Me.uclBaseFunction.SF7KeyText = "明細後退"
        Me.uclBaseFunction.SF8KeyText = "行複写"
        '
        'dgdKaikeiDataHyodai
        '
        Me.dgdKaikeiDataHyodai.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdKaikeiDataHyodai.ColumnHeaders.AllowResize = CType(0, GrapeCity.Win.ElTabelle.DirectionMode)
        Me.dgdKaikeiDataHyodai.ColumnHeaders.Highlight = False
        Me.dgdKaikeiDataHyodai.Data = CType(resources.GetObject("dgdKaikeiDataHyodai.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdKaikeiDataHyodai.DisabledBackColor = System.Drawing.Color.Empty
        Me.dgdKaikeiDataHyodai.DisabledForeColor = System.Drawing.SystemColors.GrayText
        Me.dgdKaikeiDataHyodai.EditType = GrapeCity.Win.ElTabelle.EditType.Extensible
        Me.dgdKaikeiDataHyodai.EnterMoveDirection = Framework.UI.JalnorexMultiRowSheetEx.Direction.Right
        Me.dgdKaikeiDataHyodai.ExitOnArrows = True
        Me.dgdKaikeiDataHyodai.HelpKind = Framework.Data.FwkConst.MultiRowSheetHelpKind.Extensible
        Me.dgdKaikeiDataHyodai.Location = New System.Drawing.Point(16, 72)
        Me.dgdKaikeiDataHyodai.MaxMRows = 20
        Me.dgdKaikeiDataHyodai.Name = "dgdKaikeiDataHyodai"
        Me.dgdKaikeiDataHyodai.RowHeaders.AllowResize = CType(0, GrapeCity.Win.ElTabelle.DirectionMode)
        Me.dgdKaikeiDataHyodai.RowHeaders.Highlight = False
        Me.dgdKaikeiDataHyodai.RowHeaders.MaxMHeaders = 20
        Me.dgdKaikeiDataHyodai.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdKaikeiDataHyodai.ScrollBarStyle = GrapeCity.Win.ElTabelle.ScrollBarStyle.Extensible
        Me.dgdKaikeiDataHyodai.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.All
        Me.dgdKaikeiDataHyodai.SelectionType = GrapeCity.Win.ElTabelle.SelectionType.SingleCell
        Me.dgdKaikeiDataHyodai.Size = New System.Drawing.Size(640, 424)
        Me.dgdKaikeiDataHyodai.TabIndex = 0
        Me.dgdKaikeiDataHyodai.Text = "JalnorexMultiRowSheetEx1"
        '
        'lblExportShiji
        '
        Me.lblExportShiji.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblExportShiji.Location = New System.Drawing.Point(16, 48)
        Me.lblExportShiji.Name = "lblExportShiji"
        Me.lblExportShiji.Size = New System.Drawing.Size(100, 16)
        Me.lblExportShiji.TabIndex = 62
        Me.lblExportShiji.Text = "抽出指示"
        '
        'frmZaiSpKaikeiDataHyodaiInput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.lblExportShiji)
        Me.Controls.Add(Me.dgdKaikeiDataHyodai)
        Me.Name = "frmZaiSpKaikeiDataHyodaiInput"
        Me.Text = "会計データ抽出指示登録･訂正(表題設定)"
        Me.Controls.SetChildIndex(Me.dgdKaikeiDataHyodai, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.Controls.SetChildIndex(Me.lblExportShiji, 0)
        CType(Me.dgdKaikeiDataHyodai, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
