Partial Class frmZaiShZenkiZenzenkiInput
    Inherits Zai.Fw.UI.frmZaiFwFormBase

#Region " Implements by Visual Basic 6.0 "

    'Form は Dispose をオーバーライドしてコンポーネント一覧をクリーンアップします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。

    Friend WithEvents dgdZenkiZenzenkiShohizei As Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmZaiShZenkiZenzenkiInput))
        Me.dgdZenkiZenzenkiShohizei = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx
        CType(Me.dgdZenkiZenzenkiShohizei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.MoveShiftEnter = False
        Me.btnBaseAffirmation.Name = "btnBaseAffirmation"
        Me.btnBaseAffirmation.TabIndex = 1
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "確認へ"
        Me.uclBaseFunction.Name = "uclBaseFunction"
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
        'dgdZenkiZenzenkiShohizei
        '
        Me.dgdZenkiZenzenkiShohizei.ActiveBorder = New GrapeCity.Win.ElTabelle.BorderLine(System.Drawing.Color.SteelBlue, GrapeCity.Win.ElTabelle.BorderLineStyle.DashLine)
        Me.dgdZenkiZenzenkiShohizei.ColumnHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdZenkiZenzenkiShohizei.ColumnHeaders.Highlight = False
        Me.dgdZenkiZenzenkiShohizei.Data = CType(resources.GetObject("dgdZenkiZenzenkiShohizei.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdZenkiZenzenkiShohizei.DisabledBackColor = System.Drawing.Color.Empty
        Me.dgdZenkiZenzenkiShohizei.DisabledForeColor = System.Drawing.SystemColors.GrayText
        Me.dgdZenkiZenzenkiShohizei.EditType = GrapeCity.Win.ElTabelle.EditType.KeyPressDialog
        Me.dgdZenkiZenzenkiShohizei.ExitOnArrows = True
        Me.dgdZenkiZenzenkiShohizei.GrayAreaColor = System.Drawing.Color.FloralWhite
        Me.dgdZenkiZenzenkiShohizei.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.MultiRowSheetHelpKind.DropDown
        Me.dgdZenkiZenzenkiShohizei.KeepHighlighted = False
        Me.dgdZenkiZenzenkiShohizei.Location = New System.Drawing.Point(16, 48)
        Me.dgdZenkiZenzenkiShohizei.MaxMRows = 1
        Me.dgdZenkiZenzenkiShohizei.Name = "dgdZenkiZenzenkiShohizei"
        Me.dgdZenkiZenzenkiShohizei.RowHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdZenkiZenzenkiShohizei.RowHeaders.Highlight = False
        Me.dgdZenkiZenzenkiShohizei.RowHeaders.MaxMHeaders = 1
        Me.dgdZenkiZenzenkiShohizei.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgdZenkiZenzenkiShohizei.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.CellArea
        Me.dgdZenkiZenzenkiShohizei.SelectionType = GrapeCity.Win.ElTabelle.SelectionType.CellSelection
        Me.dgdZenkiZenzenkiShohizei.Size = New System.Drawing.Size(663, 444)
        Me.dgdZenkiZenzenkiShohizei.TabIndex = 0
        Me.dgdZenkiZenzenkiShohizei.Text = "MultiRowSheet1"
        Me.dgdZenkiZenzenkiShohizei.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        Me.dgdZenkiZenzenkiShohizei.VScrollOnMRow = True
        '
        'frmZaiShZenkiZenzenkiInput
        '
        Me.AutoScale = False
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.dgdZenkiZenzenkiShohizei)
        Me.Name = "frmZaiShZenkiZenzenkiInput"
        Me.Text = "前期・前々期消費税情報登録"
        Me.UseExclusion = True
        Me.Controls.SetChildIndex(Me.dgdZenkiZenzenkiShohizei, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        CType(Me.dgdZenkiZenzenkiShohizei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
