<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiMsKusKaikakekin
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

    Friend WithEvents dgdKaikakekin As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents pnlCursorIdoSettei As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optCursorIdoSettei1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optCursorIdoSettei0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclCursorIdoSettei As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents shtKaikakekin As Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmZaiMsKusKaikakekin))
        Me.dgdKaikakekin = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtKaikakekin = New Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx()
        Me.pnlCursorIdoSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optCursorIdoSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optCursorIdoSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclCursorIdoSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.dgdKaikakekin.SuspendLayout()
        CType(Me.shtKaikakekin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCursorIdoSettei.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgdKaikakekin
        '
        Me.dgdKaikakekin.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdKaikakekin.AutoCalculate = False
        Me.dgdKaikakekin.Controls.Add(Me.shtKaikakekin)
        Me.dgdKaikakekin.KeepHighlighted = False
        Me.dgdKaikakekin.Location = New System.Drawing.Point(0, 24)
        Me.dgdKaikakekin.Name = "dgdKaikakekin"
        Me.dgdKaikakekin.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdKaikakekin.ScrollBarStyle = CType(1, GrapeCity.Win.ElTabelle.ScrollBarStyle)
        Me.dgdKaikakekin.ShowTabs = False
        Me.dgdKaikakekin.Size = New System.Drawing.Size(666, 404)
        Me.dgdKaikakekin.SyncFormula = False
        Me.dgdKaikakekin.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdKaikakekin.TabIndex = 1
        '
        'shtKaikakekin
        '
        Me.shtKaikakekin.CellsStyle = GrapeCity.Win.ElTabelle.VisualStyle.Office2000
        Me.shtKaikakekin.Data = CType(resources.GetObject("shtKaikakekin.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtKaikakekin.DisabledBackColor = System.Drawing.Color.Empty
        Me.shtKaikakekin.ExitOnArrows = True
        Me.shtKaikakekin.FreezeColumns = 2
        Me.shtKaikakekin.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.SheetHelpKind.Off
        Me.shtKaikakekin.HoldBackColor = System.Drawing.Color.Empty
        Me.shtKaikakekin.HoldForeColor = System.Drawing.Color.Empty
        Me.shtKaikakekin.Location = New System.Drawing.Point(2, 2)
        Me.shtKaikakekin.MaxColumns = 4
        Me.shtKaikakekin.MaxRows = 1
        Me.shtKaikakekin.Name = "shtKaikakekin"
        Me.shtKaikakekin.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.Sheet
        Me.shtKaikakekin.SelectionType = GrapeCity.Win.ElTabelle.SelectionType.Click
        Me.shtKaikakekin.Size = New System.Drawing.Size(645, 400)
        Me.shtKaikakekin.TabIndex = 0
        '
        'pnlCursorIdoSettei
        '
        Me.pnlCursorIdoSettei.Controls.Add(Me.optCursorIdoSettei1)
        Me.pnlCursorIdoSettei.Controls.Add(Me.optCursorIdoSettei0)
        Me.pnlCursorIdoSettei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlCursorIdoSettei.Location = New System.Drawing.Point(498, 0)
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
        Me.uclCursorIdoSettei.Location = New System.Drawing.Point(354, 0)
        Me.uclCursorIdoSettei.Name = "uclCursorIdoSettei"
        Me.uclCursorIdoSettei.Size = New System.Drawing.Size(140, 20)
        Me.uclCursorIdoSettei.TabIndex = 63
        Me.uclCursorIdoSettei.TabStop = False
        Me.uclCursorIdoSettei.Text = "カーソル移動設定"
        '
        'frmZaiMsKusKaikakekin
        '
        Me.Controls.Add(Me.pnlCursorIdoSettei)
        Me.Controls.Add(Me.uclCursorIdoSettei)
        Me.Controls.Add(Me.dgdKaikakekin)
        Me.IsInnerHelp = True
        Me.Name = "frmZaiMsKusKaikakekin"
        Me.Size = New System.Drawing.Size(988, 432)
        Me.dgdKaikakekin.ResumeLayout(False)
        CType(Me.shtKaikakekin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCursorIdoSettei.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
