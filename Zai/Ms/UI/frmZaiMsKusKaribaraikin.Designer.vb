<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiMsKusKaribaraikin
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwUserControlBase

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

    Friend WithEvents dgdKaribaraikin As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents shtKaribaraikin As Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx
    Friend WithEvents pnlCursorIdoSettei As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optCursorIdoSettei1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optCursorIdoSettei0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclCursorIdoSettei As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmZaiMsKusKaribaraikin))
        Me.dgdKaribaraikin = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtKaribaraikin = New Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx()
        Me.pnlCursorIdoSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optCursorIdoSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optCursorIdoSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclCursorIdoSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.dgdKaribaraikin.SuspendLayout()
        CType(Me.shtKaribaraikin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCursorIdoSettei.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgdKaribaraikin
        '
        Me.dgdKaribaraikin.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdKaribaraikin.AutoCalculate = False
        Me.dgdKaribaraikin.Controls.Add(Me.shtKaribaraikin)
        Me.dgdKaribaraikin.KeepHighlighted = False
        Me.dgdKaribaraikin.Location = New System.Drawing.Point(0, 24)
        Me.dgdKaribaraikin.Name = "dgdKaribaraikin"
        Me.dgdKaribaraikin.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdKaribaraikin.ScrollBarStyle = GrapeCity.Win.ElTabelle.ScrollBarStyle.Flat
        Me.dgdKaribaraikin.ShowTabs = False
        Me.dgdKaribaraikin.Size = New System.Drawing.Size(650, 404)
        Me.dgdKaribaraikin.SyncFormula = False
        Me.dgdKaribaraikin.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdKaribaraikin.TabIndex = 1
        '
        'shtKaribaraikin
        '
        Me.shtKaribaraikin.CellsStyle = GrapeCity.Win.ElTabelle.VisualStyle.System
        Me.shtKaribaraikin.Data = CType(resources.GetObject("shtKaribaraikin.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtKaribaraikin.DisabledBackColor = System.Drawing.Color.Empty
        Me.shtKaribaraikin.ExitOnArrows = True
        Me.shtKaribaraikin.FreezeColumns = 2
        Me.shtKaribaraikin.HelpKind = Framework.Data.FwkConst.SheetHelpKind.HelpKind1
        Me.shtKaribaraikin.HoldBackColor = System.Drawing.Color.Empty
        Me.shtKaribaraikin.HoldForeColor = System.Drawing.Color.Empty
        Me.shtKaribaraikin.Location = New System.Drawing.Point(2, 2)
        Me.shtKaribaraikin.MaxColumns = 4
        Me.shtKaribaraikin.MaxRows = 1
        Me.shtKaribaraikin.Name = "shtKaribaraikin"
        Me.shtKaribaraikin.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.None
        Me.shtKaribaraikin.SelectionType = GrapeCity.Win.ElTabelle.SelectionType.Range
        Me.shtKaribaraikin.Size = New System.Drawing.Size(629, 400)
        Me.shtKaribaraikin.TabIndex = 0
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
        'frmZaiMsKusKaribaraikin
        '
        Me.Controls.Add(Me.pnlCursorIdoSettei)
        Me.Controls.Add(Me.uclCursorIdoSettei)
        Me.Controls.Add(Me.dgdKaribaraikin)
        Me.IsInnerHelp = True
        Me.Name = "frmZaiMsKusKaribaraikin"
        Me.Size = New System.Drawing.Size(988, 432)
        Me.dgdKaribaraikin.ResumeLayout(False)
        CType(Me.shtKaribaraikin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCursorIdoSettei.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
