<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiMsKusKashitsukekin

    'Form はコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents dgdKashitsukekin As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents pnlCursorIdoSettei As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optCursorIdoSettei1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optCursorIdoSettei0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclCursorIdoSettei As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents shtKashitsukekin As Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmZaiMsKusKashitsukekin))
        Me.dgdKashitsukekin = New GrapeCity.Win.ElTabelle.WorkBook
        Me.shtKashitsukekin = New Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx
        Me.pnlCursorIdoSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optCursorIdoSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optCursorIdoSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.uclCursorIdoSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.dgdKashitsukekin.SuspendLayout()
        CType(Me.shtKashitsukekin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCursorIdoSettei.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgdKashitsukekin
        '
        Me.dgdKashitsukekin.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdKashitsukekin.AutoCalculate = False
        Me.dgdKashitsukekin.Controls.Add(Me.shtKashitsukekin)
        Me.dgdKashitsukekin.KeepHighlighted = False
        Me.dgdKashitsukekin.Location = New System.Drawing.Point(0, 24)
        Me.dgdKashitsukekin.Name = "dgdKashitsukekin"
        Me.dgdKashitsukekin.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdKashitsukekin.ScrollBarStyle = GrapeCity.Win.ElTabelle.ScrollBarStyle.FlatScrollBar
        Me.dgdKashitsukekin.ShowTabs = False
        Me.dgdKashitsukekin.Size = New System.Drawing.Size(794, 404)
        Me.dgdKashitsukekin.SyncFormula = False
        Me.dgdKashitsukekin.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdKashitsukekin.TabIndex = 1
        '
        'shtKashitsukekin
        '
        Me.shtKashitsukekin.CellsStyle = GrapeCity.Win.ElTabelle.VisualStyle.Office2003Style
        Me.shtKashitsukekin.Data = CType(resources.GetObject("shtKashitsukekin.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtKashitsukekin.DisabledBackColor = System.Drawing.Color.Empty
        Me.shtKashitsukekin.ExitOnArrows = True
        Me.shtKashitsukekin.FreezeColumns = 2
        Me.shtKashitsukekin.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.SheetHelpKind.h1段目
        Me.shtKashitsukekin.HoldBackColor = System.Drawing.Color.Empty
        Me.shtKashitsukekin.HoldForeColor = System.Drawing.Color.Empty
        Me.shtKashitsukekin.Location = New System.Drawing.Point(2, 2)
        Me.shtKashitsukekin.MaxColumns = 4
        Me.shtKashitsukekin.MaxRows = 1
        Me.shtKashitsukekin.Name = "shtKashitsukekin"
        Me.shtKashitsukekin.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.Normal
        Me.shtKashitsukekin.SelectionType = GrapeCity.Win.ElTabelle.SelectionType.Cell
        Me.shtKashitsukekin.Size = New System.Drawing.Size(773, 400)
        Me.shtKashitsukekin.TabIndex = 0
        '
        'pnlCursorIdoSettei
        '
        Me.pnlCursorIdoSettei.Controls.Add(Me.optCursorIdoSettei1)
        Me.pnlCursorIdoSettei.Controls.Add(Me.optCursorIdoSettei0)
        Me.pnlCursorIdoSettei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlCursorIdoSettei.Location = New System.Drawing.Point(626, 0)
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
        Me.uclCursorIdoSettei.Location = New System.Drawing.Point(482, 0)
        Me.uclCursorIdoSettei.Name = "uclCursorIdoSettei"
        Me.uclCursorIdoSettei.Size = New System.Drawing.Size(140, 20)
        Me.uclCursorIdoSettei.TabIndex = 61
        Me.uclCursorIdoSettei.TabStop = False
        Me.uclCursorIdoSettei.Text = "カーソル移動設定"
        '
        'frmZaiMsKusKashitsukekin
        '
        Me.Controls.Add(Me.pnlCursorIdoSettei)
        Me.Controls.Add(Me.uclCursorIdoSettei)
        Me.Controls.Add(Me.dgdKashitsukekin)
        Me.IsInnerHelp = True
        Me.Name = "frmZaiMsKusKashitsukekin"
        Me.Size = New System.Drawing.Size(988, 432)
        Me.dgdKashitsukekin.ResumeLayout(False)
        CType(Me.shtKashitsukekin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCursorIdoSettei.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub


End Class
