<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiFtDuplicateShiwakeViewer
    Inherits Jalnorex.Ixvorio.Framework.UI.FormBase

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

    Public WithEvents dgdShiwakeDenpyo As Framework.UI.JalnorexMultiRowSheetEx
    Friend WithEvents pnlOK As Framework.UI.JalnorexPanel
    Friend WithEvents btnOK As Framework.UI.JalnorexButton

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim SheetToolTipDataCollection1 As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiFtDuplicateShiwakeViewer))
        Me.btnOK = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.dgdShiwakeDenpyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx()
        Me.pnlOK = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        CType(Me.dgdShiwakeDenpyo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOK.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.ExecuteEnterClick = False
        Me.btnOK.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnOK.Location = New System.Drawing.Point(0, 0)
        Me.btnOK.MoveShiftEnter = True
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 32)
        Me.btnOK.TabIndex = 0
        Me.btnOK.Text = "ＯＫ"
        Me.btnOK.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'dgdShiwakeDenpyo
        '
        Me.dgdShiwakeDenpyo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgdShiwakeDenpyo.AutoScroll = True
        Me.dgdShiwakeDenpyo.ColumnHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdShiwakeDenpyo.ColumnHeaders.Highlight = False
        Me.dgdShiwakeDenpyo.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.dgdShiwakeDenpyo.Data = CType(resources.GetObject("dgdShiwakeDenpyo.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.SetShiwakeDenpyoTemplate()
        Me.dgdShiwakeDenpyo.EditType = GrapeCity.Win.ElTabelle.EditType.Input
        Me.dgdShiwakeDenpyo.EvenBackColor = System.Drawing.Color.LightCyan
        Me.dgdShiwakeDenpyo.EvenFocusBackColor = System.Drawing.Color.Empty
        Me.dgdShiwakeDenpyo.ExitOnArrows = True
        Me.dgdShiwakeDenpyo.FocusBackColor = System.Drawing.Color.Empty
        Me.dgdShiwakeDenpyo.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.MultiRowSheetHelpKind.Master
        Me.dgdShiwakeDenpyo.HighlightColor = System.Drawing.Color.SeaShell
        Me.dgdShiwakeDenpyo.InvaridF4 = False
        Me.dgdShiwakeDenpyo.KeepHighlighted = False
        Me.dgdShiwakeDenpyo.Location = New System.Drawing.Point(3, 3)
        Me.dgdShiwakeDenpyo.MaxMRows = 10
        Me.dgdShiwakeDenpyo.MouseWheelAction = GrapeCity.Win.ElTabelle.MouseWheelAction.Scroll
        Me.dgdShiwakeDenpyo.Name = "dgdShiwakeDenpyo"
        Me.dgdShiwakeDenpyo.OddFocusBackColor = System.Drawing.Color.Empty
        Me.dgdShiwakeDenpyo.RowFooters.MaxMFooters = 10
        Me.dgdShiwakeDenpyo.RowHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdShiwakeDenpyo.RowHeaders.Highlight = False
        Me.dgdShiwakeDenpyo.RowHeaders.MaxMHeaders = 10
        Me.dgdShiwakeDenpyo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdShiwakeDenpyo.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.Input
        Me.dgdShiwakeDenpyo.Size = New System.Drawing.Size(819, 104)
        Me.dgdShiwakeDenpyo.TabIndex = 1
        Me.dgdShiwakeDenpyo.TabStop = False
        Me.dgdShiwakeDenpyo.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        Me.dgdShiwakeDenpyo.ViewMode = GrapeCity.Win.ElTabelle.MViewMode.RowMode
        Me.dgdShiwakeDenpyo.VScrollUnit = GrapeCity.Win.ElTabelle.VScrollUnit.RowGroup
        '
        'pnlOK
        '
        Me.pnlOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlOK.Controls.Add(Me.btnOK)
        Me.pnlOK.Location = New System.Drawing.Point(735, 110)
        Me.pnlOK.Name = "pnlOK"
        Me.pnlOK.Size = New System.Drawing.Size(87, 32)
        Me.pnlOK.TabIndex = 6
        '
        'frmZaiFtDuplicateShiwakeViewer
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(824, 145)
        Me.Controls.Add(Me.dgdShiwakeDenpyo)
        Me.Controls.Add(Me.pnlOK)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(840, 1024)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(840, 181)
        Me.Name = "frmZaiFtDuplicateShiwakeViewer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "同一日付、同一金額 取込済仕訳一覧"
        CType(Me.dgdShiwakeDenpyo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOK.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
