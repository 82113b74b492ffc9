<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiKcShohizeiErrorList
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

    Friend WithEvents pnlErrorCheckArea As Framework.UI.JalnorexPanel
    Friend WithEvents pnlHeaderArea As Framework.UI.JalnorexPanel
    Friend WithEvents dgdHeaderArea As Framework.UI.JalnorexMultiRowSheetEx
    Friend WithEvents txtErrorShiwakeTotal As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblErrorShiwakeTotal As Framework.UI.JalnorexLabel
    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiKcShohizeiErrorList))
        Me.pnlErrorCheckArea = New Framework.UI.JalnorexPanel
        Me.pnlHeaderArea = New Framework.UI.JalnorexPanel
        Me.dgdHeaderArea = New Framework.UI.JalnorexMultiRowSheetEx
        Me.txtErrorShiwakeTotal = New Framework.UI.JalnorexNumericEditor
        Me.lblErrorShiwakeTotal = New Framework.UI.JalnorexLabel
        Me.pnlHeaderArea.SuspendLayout()
        CType(Me.dgdHeaderArea, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtErrorShiwakeTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'staBaseStatusBar
        '
        Me.staBaseStatusBar.TabIndex = 6
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "内訳表"
        Me.uclBaseFunction.F9KeyText = "出力指示"
        Me.uclBaseFunction.SF6KeyText = "明細前進"
        Me.uclBaseFunction.SF7KeyText = "明細後退"
        Me.uclBaseFunction.TabIndex = 5
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.TabIndex = 7
        '
        'uclBaseFixGuide
        '
        Me.uclBaseFixGuide.TabIndex = 4
        Me.uclBaseFixGuide.UseConfirmArea = False
        '
        'pnlErrorCheckArea
        '
        Me.pnlErrorCheckArea.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlErrorCheckArea.AutoScroll = True
        Me.pnlErrorCheckArea.Location = New System.Drawing.Point(16, 118)
        Me.pnlErrorCheckArea.Name = "pnlErrorCheckArea"
        Me.pnlErrorCheckArea.Size = New System.Drawing.Size(994, 431)
        Me.pnlErrorCheckArea.TabIndex = 3
        Me.pnlErrorCheckArea.TabStop = True
        '
        'pnlHeaderArea
        '
        Me.pnlHeaderArea.Controls.Add(Me.dgdHeaderArea)
        Me.pnlHeaderArea.Location = New System.Drawing.Point(16, 74)
        Me.pnlHeaderArea.Name = "pnlHeaderArea"
        Me.pnlHeaderArea.Size = New System.Drawing.Size(994, 44)
        Me.pnlHeaderArea.TabIndex = 64
        '
        'dgdHeaderArea
        '
        Me.dgdHeaderArea.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdHeaderArea.ColumnHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdHeaderArea.ColumnHeaders.Highlight = False
        Me.dgdHeaderArea.CustomToolTipInfo = New Framework.Data.SheetToolTipDataCollection
        Me.dgdHeaderArea.Data = CType(resources.GetObject("dgdHeaderArea.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdHeaderArea.EditType = GrapeCity.Win.ElTabelle.EditType.ByteStyle
        Me.dgdHeaderArea.ExitOnArrows = True
        Me.dgdHeaderArea.Location = New System.Drawing.Point(0, 0)
        Me.dgdHeaderArea.MaxMRows = 1
        Me.dgdHeaderArea.Name = "dgdHeaderArea"
        Me.dgdHeaderArea.RowFooters.MaxMFooters = 1
        Me.dgdHeaderArea.RowHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdHeaderArea.RowHeaders.Highlight = False
        Me.dgdHeaderArea.RowHeaders.MaxMHeaders = 1
        Me.dgdHeaderArea.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgdHeaderArea.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.None
        Me.dgdHeaderArea.SelectionType = GrapeCity.Win.ElTabelle.SelectionType.None
        Me.dgdHeaderArea.Size = New System.Drawing.Size(979, 44)
        Me.dgdHeaderArea.TabIndex = 0
        Me.dgdHeaderArea.TabStop = False
        Me.dgdHeaderArea.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        Me.dgdHeaderArea.ViewMode = GrapeCity.Win.ElTabelle.MViewMode.Simple
        '
        'txtErrorShiwakeTotal
        '
        Me.txtErrorShiwakeTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtErrorShiwakeTotal.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtErrorShiwakeTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtErrorShiwakeTotal.ClearAction = GrapeCity.Win.Input.ClearAction.ValueAsNull
        Me.txtErrorShiwakeTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "-", "", "0", "")
        Me.txtErrorShiwakeTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtErrorShiwakeTotal.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtErrorShiwakeTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtErrorShiwakeTotal.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "-", "", "0", "")
        Me.txtErrorShiwakeTotal.Location = New System.Drawing.Point(144, 48)
        Me.txtErrorShiwakeTotal.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtErrorShiwakeTotal.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.txtErrorShiwakeTotal.Name = "txtErrorShiwakeTotal"
        Me.txtErrorShiwakeTotal.ReadOnly = True
        Me.txtErrorShiwakeTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.EditExit, GrapeCity.Win.Input.KeyActions.EditPreviousCell})
        Me.txtErrorShiwakeTotal.Size = New System.Drawing.Size(68, 20)
        Me.txtErrorShiwakeTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtErrorShiwakeTotal.TabIndex = 2
        Me.txtErrorShiwakeTotal.TabStop = False
        Me.txtErrorShiwakeTotal.Value = Nothing
        '
        'lblErrorShiwakeTotal
        '
        Me.lblErrorShiwakeTotal.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblErrorShiwakeTotal.Location = New System.Drawing.Point(16, 48)
        Me.lblErrorShiwakeTotal.Name = "lblErrorShiwakeTotal"
        Me.lblErrorShiwakeTotal.Size = New System.Drawing.Size(128, 20)
        Me.lblErrorShiwakeTotal.TabIndex = 1
        Me.lblErrorShiwakeTotal.Text = "エラー仕訳　合計数"
        '
        'frmZaiKcShohizeiErrorList
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.txtErrorShiwakeTotal)
        Me.Controls.Add(Me.lblErrorShiwakeTotal)
        Me.Controls.Add(Me.pnlErrorCheckArea)
        Me.Controls.Add(Me.pnlHeaderArea)
        Me.Name = "frmZaiKcShohizeiErrorList"
        Me.Text = "消費税エラー仕訳一覧"
        Me.SubModeUseExclusionUserID = True
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.pnlHeaderArea, 0)
        Me.Controls.SetChildIndex(Me.pnlErrorCheckArea, 0)
        Me.Controls.SetChildIndex(Me.lblErrorShiwakeTotal, 0)
        Me.Controls.SetChildIndex(Me.txtErrorShiwakeTotal, 0)
        Me.pnlHeaderArea.ResumeLayout(False)
        CType(Me.dgdHeaderArea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtErrorShiwakeTotal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
