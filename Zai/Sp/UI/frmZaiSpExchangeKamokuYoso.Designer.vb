Partial Class frmZaiSpExchangeKamokuYoso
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

    Friend WithEvents uclKamokuCodeInput As Zai.Fw.UI.ZaiFwKamokuIDTextEditor
    Friend WithEvents uclInputKamokuCode As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblTitle As Framework.UI.JalnorexLabel
    Friend WithEvents gpbInputKamoku As Framework.UI.JalnorexGroupBox
    Friend WithEvents dgdInputKamoku As Framework.UI.JalnorexMultiRowSheetEx
    Friend WithEvents gpbOutputKamoku As Framework.UI.JalnorexGroupBox
    Friend WithEvents uclOutputKamokuCode As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclKamokuCodeOutput As Zai.Fw.UI.ZaiFwKamokuIDTextEditor
    Friend WithEvents dgdOutputKamoku As Framework.UI.JalnorexMultiRowSheetEx
    Friend WithEvents pnlInputKamoku As Framework.UI.JalnorexPanel
    Friend WithEvents pnlOutputKamoku As Framework.UI.JalnorexPanel

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim DgdInputKamokuTooltipData As Framework.Data.SheetToolTipDataCollection = New Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiSpExchangeKamokuYoso))
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim DgdOutputKamokuTooltipData As Framework.Data.SheetToolTipDataCollection = New Framework.Data.SheetToolTipDataCollection()
        Me.lblTitle = New Framework.UI.JalnorexLabel()
        Me.gpbInputKamoku = New Framework.UI.JalnorexGroupBox()
        Me.pnlInputKamoku = New Framework.UI.JalnorexPanel()
        Me.uclInputKamokuCode = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclKamokuCodeInput = New Zai.Fw.UI.ZaiFwKamokuIDTextEditor()
        Me.dgdInputKamoku = New Framework.UI.JalnorexMultiRowSheetEx()
        Me.gpbOutputKamoku = New Framework.UI.JalnorexGroupBox()
        Me.pnlOutputKamoku = New Framework.UI.JalnorexPanel()
        Me.uclOutputKamokuCode = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclKamokuCodeOutput = New Zai.Fw.UI.ZaiFwKamokuIDTextEditor()
        Me.dgdOutputKamoku = New Framework.UI.JalnorexMultiRowSheetEx()
        CType(Me.gpbInputKamoku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbInputKamoku.SuspendLayout()
        Me.pnlInputKamoku.SuspendLayout()
        CType(Me.dgdInputKamoku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbOutputKamoku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbOutputKamoku.SuspendLayout()
        Me.pnlOutputKamoku.SuspendLayout()
        CType(Me.dgdOutputKamoku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "確認へ"
        Me.uclBaseFunction.SF6KeyText = "明細前進"
        Me.uclBaseFunction.SF7KeyText = "明細後退"
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.TabIndex = 2
        '
        'lblTitle
        '
        appearance1.TextVAlignAsString = "Middle"
        Me.lblTitle.Appearance = appearance1
        Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(16, 48)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(240, 20)
        Me.lblTitle.TabIndex = 1689
        Me.lblTitle.Text = "勘定科目要素区分入替処理"
        '
        'gpbInputKamoku
        '
        Me.gpbInputKamoku.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.gpbInputKamoku.Controls.Add(Me.pnlInputKamoku)
        Me.gpbInputKamoku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpbInputKamoku.HeaderAppearance = appearance2
        Me.gpbInputKamoku.Location = New System.Drawing.Point(16, 96)
        Me.gpbInputKamoku.Name = "gpbInputKamoku"
        Me.gpbInputKamoku.Size = New System.Drawing.Size(494, 432)
        Me.gpbInputKamoku.TabIndex = 0
        Me.gpbInputKamoku.Text = "入替元"
        '
        'pnlInputKamoku
        '
        Me.pnlInputKamoku.Controls.Add(Me.uclInputKamokuCode)
        Me.pnlInputKamoku.Controls.Add(Me.uclKamokuCodeInput)
        Me.pnlInputKamoku.Controls.Add(Me.dgdInputKamoku)
        Me.pnlInputKamoku.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlInputKamoku.Location = New System.Drawing.Point(3, 19)
        Me.pnlInputKamoku.Name = "pnlInputKamoku"
        Me.pnlInputKamoku.Size = New System.Drawing.Size(488, 410)
        Me.pnlInputKamoku.TabIndex = 0
        '
        'uclInputKamokuCode
        '
        Me.uclInputKamokuCode.Location = New System.Drawing.Point(10, 16)
        Me.uclInputKamokuCode.Name = "uclInputKamokuCode"
        Me.uclInputKamokuCode.Size = New System.Drawing.Size(88, 20)
        Me.uclInputKamokuCode.TabIndex = 0
        Me.uclInputKamokuCode.TabStop = False
        Me.uclInputKamokuCode.Text = "科目コード"
        '
        'uclKamokuCodeInput
        '
        Me.uclKamokuCodeInput.GuideData = Nothing
        Me.uclKamokuCodeInput.IsUseKamokuOnlyFlg = False
        Me.uclKamokuCodeInput.Location = New System.Drawing.Point(108, 16)
        Me.uclKamokuCodeInput.Modified = False
        Me.uclKamokuCodeInput.Name = "uclKamokuCodeInput"
        Me.uclKamokuCodeInput.Size = New System.Drawing.Size(40, 20)
        Me.uclKamokuCodeInput.TabIndex = 1
        '
        'dgdInputKamoku
        '
        Me.dgdInputKamoku.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdInputKamoku.ColumnHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdInputKamoku.ColumnHeaders.Highlight = False
        Me.dgdInputKamoku.CustomToolTipInfo = DgdInputKamokuTooltipData
        Me.dgdInputKamoku.Data = CType(resources.GetObject("dgdInputKamoku.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdInputKamoku.EditType = CType(2, GrapeCity.Win.ElTabelle.EditType)
        Me.dgdInputKamoku.EnterMoveDirection = Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx.Direction.Down
        Me.dgdInputKamoku.ExitOnArrows = True
        Me.dgdInputKamoku.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.MultiRowSheetHelpKind.CellInfo
        Me.dgdInputKamoku.KeepHighlighted = False
        Me.dgdInputKamoku.Location = New System.Drawing.Point(8, 48)
        Me.dgdInputKamoku.MaxMRows = 1000
        Me.dgdInputKamoku.Name = "dgdInputKamoku"
        Me.dgdInputKamoku.RowFooters.MaxMFooters = 1000
        Me.dgdInputKamoku.RowHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdInputKamoku.RowHeaders.Highlight = False
        Me.dgdInputKamoku.RowHeaders.MaxMHeaders = 1000
        Me.dgdInputKamoku.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdInputKamoku.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.None
        Me.dgdInputKamoku.SelectionType = CType(0, GrapeCity.Win.ElTabelle.SelectionType)
        Me.dgdInputKamoku.Size = New System.Drawing.Size(474, 342)
        Me.dgdInputKamoku.TabIndex = 2
        Me.dgdInputKamoku.TabStop = False
        Me.dgdInputKamoku.Text = "dgdInputKamoku"
        Me.dgdInputKamoku.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        Me.dgdInputKamoku.ViewMode = CType(3, GrapeCity.Win.ElTabelle.MViewMode)
        '
        'gpbOutputKamoku
        '
        Me.gpbOutputKamoku.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.gpbOutputKamoku.Controls.Add(Me.pnlOutputKamoku)
        Me.gpbOutputKamoku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        appearance3.ForeColor = System.Drawing.Color.Blue
        Me.gpbOutputKamoku.HeaderAppearance = appearance3
        Me.gpbOutputKamoku.Location = New System.Drawing.Point(517, 96)
        Me.gpbOutputKamoku.Name = "gpbOutputKamoku"
        Me.gpbOutputKamoku.Size = New System.Drawing.Size(494, 432)
        Me.gpbOutputKamoku.TabIndex = 1
        Me.gpbOutputKamoku.Text = "入替先"
        '
        'pnlOutputKamoku
        '
        Me.pnlOutputKamoku.Controls.Add(Me.uclOutputKamokuCode)
        Me.pnlOutputKamoku.Controls.Add(Me.uclKamokuCodeOutput)
        Me.pnlOutputKamoku.Controls.Add(Me.dgdOutputKamoku)
        Me.pnlOutputKamoku.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlOutputKamoku.Location = New System.Drawing.Point(3, 19)
        Me.pnlOutputKamoku.Name = "pnlOutputKamoku"
        Me.pnlOutputKamoku.Size = New System.Drawing.Size(488, 410)
        Me.pnlOutputKamoku.TabIndex = 0
        '
        'uclOutputKamokuCode
        '
        Me.uclOutputKamokuCode.Location = New System.Drawing.Point(10, 16)
        Me.uclOutputKamokuCode.Name = "uclOutputKamokuCode"
        Me.uclOutputKamokuCode.Size = New System.Drawing.Size(88, 20)
        Me.uclOutputKamokuCode.TabIndex = 0
        Me.uclOutputKamokuCode.TabStop = False
        Me.uclOutputKamokuCode.Text = "科目コード"
        '
        'uclKamokuCodeOutput
        '
        Me.uclKamokuCodeOutput.GuideData = Nothing
        Me.uclKamokuCodeOutput.IsDrawGuideFlg = False
        Me.uclKamokuCodeOutput.IsUseKamokuOnlyFlg = False
        Me.uclKamokuCodeOutput.Location = New System.Drawing.Point(108, 16)
        Me.uclKamokuCodeOutput.Modified = False
        Me.uclKamokuCodeOutput.Name = "uclKamokuCodeOutput"
        Me.uclKamokuCodeOutput.Size = New System.Drawing.Size(40, 20)
        Me.uclKamokuCodeOutput.TabIndex = 1
        '
        'dgdOutputKamoku
        '
        Me.dgdOutputKamoku.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdOutputKamoku.ColumnHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdOutputKamoku.ColumnHeaders.Highlight = False
        Me.dgdOutputKamoku.CustomToolTipInfo = DgdOutputKamokuTooltipData
        Me.dgdOutputKamoku.Data = CType(resources.GetObject("dgdOutputKamoku.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdOutputKamoku.EditType = CType(2, GrapeCity.Win.ElTabelle.EditType)
        Me.dgdOutputKamoku.EnterMoveDirection = Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx.Direction.Down
        Me.dgdOutputKamoku.ExitOnArrows = True
        Me.dgdOutputKamoku.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.MultiRowSheetHelpKind.CellInfo
        Me.dgdOutputKamoku.KeepHighlighted = False
        Me.dgdOutputKamoku.Location = New System.Drawing.Point(8, 48)
        Me.dgdOutputKamoku.MaxMRows = 1000
        Me.dgdOutputKamoku.Name = "dgdOutputKamoku"
        Me.dgdOutputKamoku.RowFooters.MaxMFooters = 1000
        Me.dgdOutputKamoku.RowHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdOutputKamoku.RowHeaders.Highlight = False
        Me.dgdOutputKamoku.RowHeaders.MaxMHeaders = 1000
        Me.dgdOutputKamoku.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdOutputKamoku.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.None
        Me.dgdOutputKamoku.SelectionType = CType(0, GrapeCity.Win.ElTabelle.SelectionType)
        Me.dgdOutputKamoku.Size = New System.Drawing.Size(474, 342)
        Me.dgdOutputKamoku.TabIndex = 2
        Me.dgdOutputKamoku.TabStop = False
        Me.dgdOutputKamoku.Text = "dgdOutputKamoku"
        Me.dgdOutputKamoku.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        Me.dgdOutputKamoku.ViewMode = CType(3, GrapeCity.Win.ElTabelle.MViewMode)
        '
        'frmZaiSpExchangeKamokuYoso
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.gpbOutputKamoku)
        Me.Controls.Add(Me.gpbInputKamoku)
        Me.Controls.Add(Me.lblTitle)
        Me.Name = "frmZaiSpExchangeKamokuYoso"
        Me.Text = "勘定科目要素区分入替処理"
        Me.UseProgress = True
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbInputKamoku, 0)
        Me.Controls.SetChildIndex(Me.gpbOutputKamoku, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        CType(Me.gpbInputKamoku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbInputKamoku.ResumeLayout(False)
        Me.pnlInputKamoku.ResumeLayout(False)
        CType(Me.dgdInputKamoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbOutputKamoku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbOutputKamoku.ResumeLayout(False)
        Me.pnlOutputKamoku.ResumeLayout(False)
        CType(Me.dgdOutputKamoku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
