Imports Jalnorex.Ixvorio.Framework.UI

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiKcErrorList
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

    Friend WithEvents pnlHeaderArea As JalnorexPanel
    Friend WithEvents dgdHeaderArea As JalnorexMultiRowSheetEx
    Friend WithEvents pnlErrorCheckArea As JalnorexPanel
    Friend WithEvents lblErrorShiwakeTotal As JalnorexLabel
    Friend WithEvents txtErrorShiwakeTotal As JalnorexNumericEditor

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiKcErrorList))
        Dim CustomToolTipInfo As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection
        Me.pnlHeaderArea = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.dgdHeaderArea = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx
        Me.pnlErrorCheckArea = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.lblErrorShiwakeTotal = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtErrorShiwakeTotal = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        CType(Me.pnlHeaderArea, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.uclBaseFunction.F9KeyText = "出力指示"
        Me.uclBaseFunction.SF6KeyText = "明細前進"
        Me.uclBaseFunction.SF7KeyText = "明細後退"
        Me.uclBaseFunction.TabIndex = 5
        '
        'uclBaseFixGuide
        '
        Me.uclBaseFixGuide.TabIndex = 4
        Me.uclBaseFixGuide.UseConfirmArea = False
        '
        'pnlHeaderArea
        '
        Me.pnlHeaderArea.Controls.Add(Me.dgdHeaderArea)
        Me.pnlHeaderArea.Location = New System.Drawing.Point(16, 74)
        Me.pnlHeaderArea.Name = "pnlHeaderArea"
        Me.pnlHeaderArea.Size = New System.Drawing.Size(994, 44)
        Me.pnlHeaderArea.TabIndex = 62
        '
        'dgdHeaderArea
        '
        Me.dgdHeaderArea.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdHeaderArea.ColumnHeaders.AllowResize = CType(0, GrapeCity.Win.ElTabelle.DirectionMode)
        Me.dgdHeaderArea.ColumnHeaders.Highlight = False
        Me.dgdHeaderArea.CustomToolTipInfo = CustomToolTipInfo
        Me.dgdHeaderArea.Data = CType(resources.GetObject("dgdHeaderArea.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdHeaderArea.EditType = CType(2, GrapeCity.Win.ElTabelle.EditType)
        Me.dgdHeaderArea.ExitOnArrows = True
        Me.dgdHeaderArea.Location = New System.Drawing.Point(0, 0)
        Me.dgdHeaderArea.MaxMRows = 1
        Me.dgdHeaderArea.Name = "dgdHeaderArea"
        Me.dgdHeaderArea.RowFooters.MaxMFooters = 1
        Me.dgdHeaderArea.RowHeaders.AllowResize = CType(0, GrapeCity.Win.ElTabelle.DirectionMode)
        Me.dgdHeaderArea.RowHeaders.Highlight = False
        Me.dgdHeaderArea.RowHeaders.MaxMHeaders = 1
        Me.dgdHeaderArea.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgdHeaderArea.SelectableArea = CType(0, GrapeCity.Win.ElTabelle.SelectableArea)
        Me.dgdHeaderArea.SelectionType = CType(0, GrapeCity.Win.ElTabelle.SelectionType)
        Me.dgdHeaderArea.Size = New System.Drawing.Size(979, 44)
        Me.dgdHeaderArea.TabIndex = 0
        Me.dgdHeaderArea.TabStop = False
        Me.dgdHeaderArea.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        Me.dgdHeaderArea.ViewMode = CType(4, GrapeCity.Win.ElTabelle.MViewMode)
        '
        'pnlErrorCheckArea
        '
        Me.pnlErrorCheckArea.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlErrorCheckArea.AutoScroll = True
        Me.pnlErrorCheckArea.Location = New System.Drawing.Point(16, 118)
        Me.pnlErrorCheckArea.Name = "pnlErrorCheckArea"
        Me.pnlErrorCheckArea.Size = New System.Drawing.Size(994, 431)
        Me.pnlErrorCheckArea.TabIndex = 1
        Me.pnlErrorCheckArea.TabStop = True
        '
        'lblErrorShiwakeTotal
        '
        Me.lblErrorShiwakeTotal.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblErrorShiwakeTotal.Location = New System.Drawing.Point(16, 48)
        Me.lblErrorShiwakeTotal.Name = "lblErrorShiwakeTotal"
        Me.lblErrorShiwakeTotal.Size = New System.Drawing.Size(128, 20)
        Me.lblErrorShiwakeTotal.TabIndex = 2
        Me.lblErrorShiwakeTotal.Text = "エラー仕訳　合計数"
        '
        'txtErrorShiwakeTotal
        '
        Me.txtErrorShiwakeTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtErrorShiwakeTotal.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtErrorShiwakeTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtErrorShiwakeTotal.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtErrorShiwakeTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "-", "", "0", "")
        Me.txtErrorShiwakeTotal.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtErrorShiwakeTotal.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtErrorShiwakeTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtErrorShiwakeTotal.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "-", "", "0", "")
        Me.txtErrorShiwakeTotal.Location = New System.Drawing.Point(144, 48)
        Me.txtErrorShiwakeTotal.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtErrorShiwakeTotal.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147483648})
        Me.txtErrorShiwakeTotal.Name = "txtErrorShiwakeTotal"
        Me.txtErrorShiwakeTotal.ReadOnly = True
        Me.txtErrorShiwakeTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtErrorShiwakeTotal.Size = New System.Drawing.Size(68, 20)
        Me.txtErrorShiwakeTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtErrorShiwakeTotal.TabIndex = 3
        Me.txtErrorShiwakeTotal.TabStop = False
        Me.txtErrorShiwakeTotal.Value = Nothing
        '
        'frmZaiKcErrorList
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.txtErrorShiwakeTotal)
        Me.Controls.Add(Me.pnlErrorCheckArea)
        Me.Controls.Add(Me.pnlHeaderArea)
        Me.Controls.Add(Me.lblErrorShiwakeTotal)
        Me.Name = "frmZaiKcErrorList"
        Me.Text = "仕訳エラー一覧"
        Me.UseConfirmArea = False
        Me.Controls.SetChildIndex(Me.lblErrorShiwakeTotal, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.Controls.SetChildIndex(Me.pnlHeaderArea, 0)
        Me.Controls.SetChildIndex(Me.pnlErrorCheckArea, 0)
        Me.Controls.SetChildIndex(Me.txtErrorShiwakeTotal, 0)
        CType(Me.pnlHeaderArea, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHeaderArea.ResumeLayout(False)
        CType(Me.dgdHeaderArea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtErrorShiwakeTotal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
