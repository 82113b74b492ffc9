<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiMsKusKariukekin
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwUserControlBase

    'コンポーネント デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'Form は dispose をオーバーライドしてコンポーネントの一覧をクリーンアップします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents dgdKariukekin As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents pnlCursorIdoSettei As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optCursorIdoSettei1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optCursorIdoSettei0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclCursorIdoSettei As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents shtKariukekin As Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmZaiMsKusKariukekin))
        Me.dgdKariukekin = New GrapeCity.Win.ElTabelle.WorkBook
        Me.shtKariukekin = New Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx
        Me.pnlCursorIdoSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optCursorIdoSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optCursorIdoSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.uclCursorIdoSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.dgdKariukekin.SuspendLayout()
        CType(Me.shtKariukekin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCursorIdoSettei.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgdKariukekin
        '
        Me.dgdKariukekin.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdKariukekin.AutoCalculate = False
        Me.dgdKariukekin.Controls.Add(Me.shtKariukekin)
        Me.dgdKariukekin.KeepHighlighted = False
        Me.dgdKariukekin.Location = New System.Drawing.Point(0, 24)
        Me.dgdKariukekin.Name = "dgdKariukekin"
        Me.dgdKariukekin.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdKariukekin.ScrollBarStyle = GrapeCity.Win.ElTabelle.ScrollBarStyle.Normal
        Me.dgdKariukekin.ShowTabs = False
        Me.dgdKariukekin.Size = New System.Drawing.Size(650, 404)
        Me.dgdKariukekin.SyncFormula = False
        Me.dgdKariukekin.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdKariukekin.TabIndex = 1
        '
        'shtKariukekin
        '
        Me.shtKariukekin.CellsStyle = GrapeCity.Win.ElTabelle.VisualStyle.System
        Me.shtKariukekin.Data = CType(resources.GetObject("shtKariukekin.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtKariukekin.DisabledBackColor = System.Drawing.Color.Empty
        Me.shtKariukekin.ExitOnArrows = True
        Me.shtKariukekin.FreezeColumns = 2
        Me.shtKariukekin.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.SheetHelpKind.Normal
        Me.shtKariukekin.HoldBackColor = System.Drawing.Color.Empty
        Me.shtKariukekin.HoldForeColor = System.Drawing.Color.Empty
        Me.shtKariukekin.Location = New System.Drawing.Point(2, 2)
        Me.shtKariukekin.MaxColumns = 4
        Me.shtKariukekin.MaxRows = 2
        Me.shtKariukekin.Name = "shtKariukekin"
        Me.shtKariukekin.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.Range
        Me.shtKariukekin.SelectionType = GrapeCity.Win.ElTabelle.SelectionType.None
        Me.shtKariukekin.Size = New System.Drawing.Size(629, 400)
        Me.shtKariukekin.TabIndex = 0
        '
        'pnlCursorIdoSettei
        '
        Me.pnlCursorIdoSettei.Controls.Add(Me.optCursorIdoSettei1)
        Me.pnlCursorIdoSettei.Controls.Add(Me.optCursorIdoSettei0)
        Me.pnlCursorIdoSettei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlCursorIdoSettei.Location = New System.Drawing.Point(482, 0)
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
        Me.uclCursorIdoSettei.Location = New System.Drawing.Point(338, 0)
        Me.uclCursorIdoSettei.Name = "uclCursorIdoSettei"
        Me.uclCursorIdoSettei.Size = New System.Drawing.Size(140, 20)
        Me.uclCursorIdoSettei.TabIndex = 63
        Me.uclCursorIdoSettei.TabStop = False
        Me.uclCursorIdoSettei.Text = "カーソル移動設定"
        '
        'frmZaiMsKusKariukekin
        '
        Me.Controls.Add(Me.pnlCursorIdoSettei)
        Me.Controls.Add(Me.uclCursorIdoSettei)
        Me.Controls.Add(Me.dgdKariukekin)
        Me.IsInnerHelp = True
        Me.Name = "frmZaiMsKusKariukekin"
        Me.Size = New System.Drawing.Size(988, 432)
        Me.dgdKariukekin.ResumeLayout(False)
        CType(Me.shtKariukekin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCursorIdoSettei.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
