<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiSwBunsanHanneiShori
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

    Friend WithEvents dgdShiwakeDenpyoTemp As Framework.UI.JalnorexMultiRowSheetEx
    '補足: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmZaiSwBunsanHanneiShori))
        Me.dgdShiwakeDenpyoTemp = New Framework.UI.JalnorexMultiRowSheetEx
        CType(Me.dgdShiwakeDenpyoTemp, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.uclBaseFixGuide.UseConfirmArea = False
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.Name = "btnBaseAffirmation"
        '
        'staBaseStatusBar
        '
        Me.staBaseStatusBar.Name = "staBaseStatusBar"
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "開始"
        Me.uclBaseFunction.Name = "uclBaseFunction"
        '
        'dgdShiwakeDenpyoTemp
        '
        Me.dgdShiwakeDenpyoTemp.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdShiwakeDenpyoTemp.ColumnHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.Neither
        Me.dgdShiwakeDenpyoTemp.ColumnHeaders.Highlight = False
        Me.dgdShiwakeDenpyoTemp.Data = CType(resources.GetObject("dgdShiwakeDenpyoTemp.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdShiwakeDenpyoTemp.DisabledBackColor = System.Drawing.Color.Empty
        Me.dgdShiwakeDenpyoTemp.DisabledForeColor = System.Drawing.SystemColors.GrayText
        Me.dgdShiwakeDenpyoTemp.EditType = GrapeCity.Win.ElTabelle.EditType.FullEdit
        Me.dgdShiwakeDenpyoTemp.EnterMoveDirection = Framework.UI.JalnorexMultiRowSheetEx.Direction.Down
        Me.dgdShiwakeDenpyoTemp.ExitOnArrows = True
        Me.dgdShiwakeDenpyoTemp.HelpKind = Framework.Data.FwkConst.MultiRowSheetHelpKind.None
        Me.dgdShiwakeDenpyoTemp.LastEnter = Framework.UI.JalnorexMultiRowSheetEx.LastCellEnter.None
        Me.dgdShiwakeDenpyoTemp.Location = New System.Drawing.Point(24, 48)
        Me.dgdShiwakeDenpyoTemp.MaxMRows = 1
        Me.dgdShiwakeDenpyoTemp.Name = "dgdShiwakeDenpyoTemp"
        Me.dgdShiwakeDenpyoTemp.RowHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.Neither
        Me.dgdShiwakeDenpyoTemp.RowHeaders.Highlight = False
        Me.dgdShiwakeDenpyoTemp.RowHeaders.MaxMHeaders = 1
        Me.dgdShiwakeDenpyoTemp.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdShiwakeDenpyoTemp.ScrollBarStyle = GrapeCity.Win.ElTabelle.ScrollBarStyle.InputMan
        Me.dgdShiwakeDenpyoTemp.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.All
        Me.dgdShiwakeDenpyoTemp.Size = New System.Drawing.Size(443, 484)
        Me.dgdShiwakeDenpyoTemp.TabIndex = 0
        Me.dgdShiwakeDenpyoTemp.ViewMode = GrapeCity.Win.ElTabelle.MViewMode.Free
        '
        'frmZaiSwBunsanHanneiShori
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.dgdShiwakeDenpyoTemp)
        Me.Name = "frmZaiSwBunsanHanneiShori"
        Me.Text = "分散入力データ反映処理"
        Me.UseConfirmArea = False
        Me.UseExclusion = True
        Me.Controls.SetChildIndex(Me.dgdShiwakeDenpyoTemp, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        CType(Me.dgdShiwakeDenpyoTemp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
