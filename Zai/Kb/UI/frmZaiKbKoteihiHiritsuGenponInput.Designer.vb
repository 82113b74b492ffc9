Partial Class frmZaiKbKoteihiHiritsuGenponInput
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

    '警告:  以下のプロシージャの変更は可能です。
    'Windows フォーム デザイナーを使用して点を変更してください。
    'コード エディタを使って変更しないください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim newToolTipDatas2 As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiKbKoteihiHiritsuGenponInput))
        Me.uclAtamadashiKamoku = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclAtamadashiKamokuCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGenponKamokuIDTextEditor
        Me.uclCursorIdoSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.pnlCursorIdoSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optCursorIdoSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optCursorIdoSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.dgdKoteihiHiritsuInfo = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx
        Me.pnlCursorIdoSettei.SuspendLayout()
        CType(Me.dgdKoteihiHiritsuInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.GyomuName = "01 新サンプル法人用"
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        Me.uclBaseHeader.IsDisplayKomonInfo = False
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "確認へ"
        Me.uclBaseFunction.F5KeyText = "パターン 引　　用"
        Me.uclBaseFunction.F7KeyText = F7KeyText
        Me.uclBaseFunction.F8KeyText = F8KeyText
        Me.uclBaseFunction.SF6KeyText = "明細前進"
        Me.uclBaseFunction.SF7KeyText = "明細後退"
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.MoveShiftEnter = False
        '
        'uclAtamadashiKamoku
        '
        Me.uclAtamadashiKamoku.Location = New System.Drawing.Point(16, 48)
        Me.uclAtamadashiKamoku.Name = "uclAtamadashiKamoku"
        Me.uclAtamadashiKamoku.Size = New System.Drawing.Size(84, 20)
        Me.uclAtamadashiKamoku.TabIndex = 66
        Me.uclAtamadashiKamoku.TabStop = False
        Me.uclAtamadashiKamoku.Text = "科目コード"
        '
        'uclAtamadashiKamokuCode
        '
        Me.uclAtamadashiKamokuCode.GuideData = Nothing
        Me.uclAtamadashiKamokuCode.IsKoteihiOnlyFlg = True
        Me.uclAtamadashiKamokuCode.IsUseKamokuOnlyFlg = False
        Me.uclAtamadashiKamokuCode.KamokuTaikeiNaibuID = 1
        Me.uclAtamadashiKamokuCode.Location = New System.Drawing.Point(108, 48)
        Me.uclAtamadashiKamokuCode.Modified = False
        Me.uclAtamadashiKamokuCode.Name = "uclAtamadashiKamokuCode"
        Me.uclAtamadashiKamokuCode.Size = New System.Drawing.Size(40, 20)
        Me.uclAtamadashiKamokuCode.TabIndex = 0
        '
        'uclCursorIdoSettei
        '
        Me.uclCursorIdoSettei.Location = New System.Drawing.Point(312, 48)
        Me.uclCursorIdoSettei.Name = "uclCursorIdoSettei"
        Me.uclCursorIdoSettei.Size = New System.Drawing.Size(152, 20)
        Me.uclCursorIdoSettei.TabIndex = 65
        Me.uclCursorIdoSettei.TabStop = False
        Me.uclCursorIdoSettei.Text = "カーソル移動設定"
        '
        'pnlCursorIdoSettei
        '
        Me.pnlCursorIdoSettei.Controls.Add(Me.optCursorIdoSettei1)
        Me.pnlCursorIdoSettei.Controls.Add(Me.optCursorIdoSettei0)
        Me.pnlCursorIdoSettei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlCursorIdoSettei.Location = New System.Drawing.Point(464, 48)
        Me.pnlCursorIdoSettei.Name = "pnlCursorIdoSettei"
        Me.pnlCursorIdoSettei.Size = New System.Drawing.Size(168, 20)
        Me.pnlCursorIdoSettei.TabIndex = 1
        '
        'optCursorIdoSettei1
        '
        Me.optCursorIdoSettei1.Location = New System.Drawing.Point(88, 0)
        Me.optCursorIdoSettei1.Name = "optCursorIdoSettei1"
        Me.optCursorIdoSettei1.Size = New System.Drawing.Size(72, 20)
        Me.optCursorIdoSettei1.TabIndex = 1
        Me.optCursorIdoSettei1.Text = "縦移動"
        '
        'optCursorIdoSettei0
        '
        Me.optCursorIdoSettei0.Checked = True
        Me.optCursorIdoSettei0.Location = New System.Drawing.Point(8, 0)
        Me.optCursorIdoSettei0.Name = "optCursorIdoSettei0"
        Me.optCursorIdoSettei0.Size = New System.Drawing.Size(72, 20)
        Me.optCursorIdoSettei0.TabIndex = 0
        Me.optCursorIdoSettei0.TabStop = True
        Me.optCursorIdoSettei0.Text = "横移動"
        '
        'dgdKoteihiHiritsuInfo
        '
        Me.dgdKoteihiHiritsuInfo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdKoteihiHiritsuInfo.CustomToolTipInfo = newToolTipDatas2
        Me.dgdKoteihiHiritsuInfo.Data = CType(resources.GetObject("dgdKoteihiHiritsuInfo.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdKoteihiHiritsuInfo.EditType = GrapeCity.Win.ElTabelle.EditType.Cell
        Me.dgdKoteihiHiritsuInfo.ExitOnArrows = True
        Me.dgdKoteihiHiritsuInfo.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.MultiRowSheetHelpKind.One
        Me.dgdKoteihiHiritsuInfo.KeepHighlighted = False
        Me.dgdKoteihiHiritsuInfo.Location = New System.Drawing.Point(16, 72)
        Me.dgdKoteihiHiritsuInfo.MaxMRows = 1
        Me.dgdKoteihiHiritsuInfo.Name = "dgdKoteihiHiritsuInfo"
        Me.dgdKoteihiHiritsuInfo.RowFooters.MaxMFooters = 1
        Me.dgdKoteihiHiritsuInfo.RowHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdKoteihiHiritsuInfo.RowHeaders.MaxMHeaders = 1
        Me.dgdKoteihiHiritsuInfo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdKoteihiHiritsuInfo.SelectionType = GrapeCity.Win.ElTabelle.SelectionType.Cell
        Me.dgdKoteihiHiritsuInfo.Size = New System.Drawing.Size(619, 484)
        Me.dgdKoteihiHiritsuInfo.TabIndex = 2
        Me.dgdKoteihiHiritsuInfo.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'frmZaiKbKoteihiHiritsuGenponInput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.dgdKoteihiHiritsuInfo)
        Me.Controls.Add(Me.uclAtamadashiKamoku)
        Me.Controls.Add(Me.uclAtamadashiKamokuCode)
        Me.Controls.Add(Me.uclCursorIdoSettei)
        Me.Controls.Add(Me.pnlCursorIdoSettei)
        Me.ExclusionFuncID = "ZaiG"
        Me.Name = "frmZaiKbKoteihiHiritsuGenponInput"
        Me.Text = "固定費比率登録・訂正"
        Me.UseExclusion = True
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.Controls.SetChildIndex(Me.pnlCursorIdoSettei, 0)
        Me.Controls.SetChildIndex(Me.uclCursorIdoSettei, 0)
        Me.Controls.SetChildIndex(Me.uclAtamadashiKamokuCode, 0)
        Me.Controls.SetChildIndex(Me.uclAtamadashiKamoku, 0)
        Me.Controls.SetChildIndex(Me.dgdKoteihiHiritsuInfo, 0)
        Me.pnlCursorIdoSettei.ResumeLayout(False)
        CType(Me.dgdKoteihiHiritsuInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents uclAtamadashiKamoku As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclAtamadashiKamokuCode As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGenponKamokuIDTextEditor
    Friend WithEvents uclCursorIdoSettei As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlCursorIdoSettei As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optCursorIdoSettei1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optCursorIdoSettei0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents dgdKoteihiHiritsuInfo As Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx
End Class
