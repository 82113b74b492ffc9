Imports Jalnorex.Ixvorio.Zai.Fw.UI

Partial Class frmZaiMsShiwakeJishoList
    Inherits frmZaiFwFormBase

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Private WithEvents dgdShiwakeJisho As Framework.UI.JalnorexMultiRowSheetEx

    '注意: この手順はデザイナから必要です。
    'コード エディタを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmZaiMsShiwakeJishoList))
        Me.dgdShiwakeJisho = New Framework.UI.JalnorexMultiRowSheetEx
        CType(Me.dgdShiwakeJisho, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.uclBaseFunction.F9KeyText = "出力指示"
        Me.uclBaseFunction.Name = "uclBaseFunction"
        Me.uclBaseFunction.SF6KeyText = "明細前進"
        Me.uclBaseFunction.SF7KeyText = "明細後退"
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.MoveShiftEnter = False
        Me.btnBaseAffirmation.Name = "btnBaseAffirmation"
        Me.btnBaseAffirmation.TabIndex = 1
        '
        'staBaseStatusBar
        '
        Me.staBaseStatusBar.Name = "staBaseStatusBar"
        '
        'dgdShiwakeJisho
        '
        Me.dgdShiwakeJisho.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdShiwakeJisho.ColumnHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdShiwakeJisho.ColumnHeaders.Highlight = False
        Me.dgdShiwakeJisho.Data = CType(resources.GetObject("dgdShiwakeJisho.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdShiwakeJisho.DisabledBackColor = System.Drawing.Color.Empty
        Me.dgdShiwakeJisho.DisabledForeColor = System.Drawing.SystemColors.GrayText
        Me.dgdShiwakeJisho.EditType = GrapeCity.Win.ElTabelle.EditType.SelectOnly
        Me.dgdShiwakeJisho.EnterMoveDirection = Framework.UI.JalnorexMultiRowSheetEx.Direction.Right
        Me.dgdShiwakeJisho.ExitOnArrows = True
        Me.dgdShiwakeJisho.HelpKind = Framework.Data.FwkConst.MultiRowSheetHelpKind.ZoomIn
        Me.dgdShiwakeJisho.Location = New System.Drawing.Point(240, 80)
        Me.dgdShiwakeJisho.MaxMRows = 20
        Me.dgdShiwakeJisho.Name = "dgdShiwakeJisho"
        Me.dgdShiwakeJisho.RowHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdShiwakeJisho.RowHeaders.MaxMHeaders = 20
        Me.dgdShiwakeJisho.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdShiwakeJisho.ScrollBarStyle = GrapeCity.Win.ElTabelle.ScrollBarStyle.Auto
        Me.dgdShiwakeJisho.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.Cell
        Me.dgdShiwakeJisho.SelectionType = GrapeCity.Win.ElTabelle.SelectionType.Discrete
        Me.dgdShiwakeJisho.Size = New System.Drawing.Size(528, 424)
        Me.dgdShiwakeJisho.TabIndex = 0
        '
        'frmZaiMsShiwakeJishoList
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.dgdShiwakeJisho)
        Me.Name = "frmZaiMsShiwakeJishoList"
        Me.Text = "仕訳辞書一覧"
        Me.Controls.SetChildIndex(Me.dgdShiwakeJisho, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        CType(Me.dgdShiwakeJisho, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
