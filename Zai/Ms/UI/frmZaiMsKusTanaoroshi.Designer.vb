<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiMsKusTanaoroshi
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwUserControlBase

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmZaiMsKusTanaoroshi))
        Me.dgdTanaoroshi = New GrapeCity.Win.ElTabelle.WorkBook
        Me.shtTanaoroshi = New Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx
        Me.pnlCursorIdoSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optCursorIdoSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optCursorIdoSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.uclCursorIdoSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.dgdTanaoroshi.SuspendLayout()
        CType(Me.shtTanaoroshi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCursorIdoSettei.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgdTanaoroshi
        '
        Me.dgdTanaoroshi.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdTanaoroshi.AutoCalculate = False
        Me.dgdTanaoroshi.Controls.Add(Me.shtTanaoroshi)
        Me.dgdTanaoroshi.KeepHighlighted = False
        Me.dgdTanaoroshi.Location = New System.Drawing.Point(0, 24)
        Me.dgdTanaoroshi.Name = "dgdTanaoroshi"
        Me.dgdTanaoroshi.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdTanaoroshi.ScrollBarStyle = CType(1, GrapeCity.Win.ElTabelle.ScrollBarStyle)
        Me.dgdTanaoroshi.ShowTabs = False
        Me.dgdTanaoroshi.Size = New System.Drawing.Size(420, 404)
        Me.dgdTanaoroshi.SyncFormula = False
        Me.dgdTanaoroshi.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdTanaoroshi.TabIndex = 1
        '
        'shtTanaoroshi
        '
        Me.shtTanaoroshi.CellsStyle = CType(3, GrapeCity.Win.ElTabelle.VisualStyle)
        Me.shtTanaoroshi.Data = CType(resources.GetObject("shtTanaoroshi.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtTanaoroshi.DisabledBackColor = System.Drawing.Color.Empty
        Me.shtTanaoroshi.ExitOnArrows = True
        Me.shtTanaoroshi.FreezeColumns = 2
        Me.shtTanaoroshi.HelpKind = CType(1, Jalnorex.Ixvorio.Framework.Data.FwkConst.SheetHelpKind)
        Me.shtTanaoroshi.HoldBackColor = System.Drawing.Color.Empty
        Me.shtTanaoroshi.HoldForeColor = System.Drawing.Color.Empty
        Me.shtTanaoroshi.Location = New System.Drawing.Point(2, 2)
        Me.shtTanaoroshi.MaxColumns = 3
        Me.shtTanaoroshi.MaxRows = 1
        Me.shtTanaoroshi.Name = "shtTanaoroshi"
        Me.shtTanaoroshi.SelectableArea = CType(0, GrapeCity.Win.ElTabelle.SelectableArea)
        Me.shtTanaoroshi.SelectionType = CType(0, GrapeCity.Win.ElTabelle.SelectionType)
        Me.shtTanaoroshi.Size = New System.Drawing.Size(399, 400)
        Me.shtTanaoroshi.TabIndex = 0
        '
        'pnlCursorIdoSettei
        '
        Me.pnlCursorIdoSettei.Controls.Add(Me.optCursorIdoSettei1)
        Me.pnlCursorIdoSettei.Controls.Add(Me.optCursorIdoSettei0)
        Me.pnlCursorIdoSettei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlCursorIdoSettei.Location = New System.Drawing.Point(252, 0)
        Me.pnlCursorIdoSettei.Name = "pnlCursorIdoSettei"
        Me.pnlCursorIdoSettei.Size = New System.Drawing.Size(170, 20)
        Me.pnlCursorIdoSettei.TabIndex = 0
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
        'uclCursorIdoSettei
        '
        Me.uclCursorIdoSettei.Location = New System.Drawing.Point(108, 0)
        Me.uclCursorIdoSettei.Name = "uclCursorIdoSettei"
        Me.uclCursorIdoSettei.Size = New System.Drawing.Size(140, 20)
        Me.uclCursorIdoSettei.TabIndex = 21
        Me.uclCursorIdoSettei.TabStop = False
        Me.uclCursorIdoSettei.Text = "カーソル移動設定"
        '
        'frmZaiMsKusTanaoroshi
        '
        Me.Controls.Add(Me.pnlCursorIdoSettei)
        Me.Controls.Add(Me.uclCursorIdoSettei)
        Me.Controls.Add(Me.dgdTanaoroshi)
        Me.IsInnerHelp = True
        Me.Name = "frmZaiMsKusTanaoroshi"
        Me.Size = New System.Drawing.Size(988, 432)
        Me.dgdTanaoroshi.ResumeLayout(False)
        CType(Me.shtTanaoroshi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCursorIdoSettei.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents dgdTanaoroshi As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents pnlCursorIdoSettei As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optCursorIdoSettei1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optCursorIdoSettei0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclCursorIdoSettei As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents shtTanaoroshi As Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx
End Class
