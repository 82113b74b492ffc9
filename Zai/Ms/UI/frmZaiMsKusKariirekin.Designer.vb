<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiMsKusKariirekin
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

    Friend WithEvents dgdKariirekin As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents pnlCursorIdoSettei As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optCursorIdoSettei1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optCursorIdoSettei0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclCursorIdoSettei As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents shtKariirekin As Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx


    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmZaiMsKusKariirekin))
        Me.dgdKariirekin = New GrapeCity.Win.ElTabelle.WorkBook
        Me.shtKariirekin = New Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx
        Me.pnlCursorIdoSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optCursorIdoSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optCursorIdoSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.uclCursorIdoSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.dgdKariirekin.SuspendLayout()
        CType(Me.shtKariirekin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCursorIdoSettei.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgdKariirekin
        '
        Me.dgdKariirekin.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdKariirekin.AutoCalculate = False
        Me.dgdKariirekin.Controls.Add(Me.shtKariirekin)
        Me.dgdKariirekin.KeepHighlighted = False
        Me.dgdKariirekin.Location = New System.Drawing.Point(0, 24)
        Me.dgdKariirekin.Name = "dgdKariirekin"
        Me.dgdKariirekin.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdKariirekin.ScrollBarStyle = GrapeCity.Win.ElTabelle.ScrollBarStyle.Office2003
        Me.dgdKariirekin.ShowTabs = False
        Me.dgdKariirekin.Size = New System.Drawing.Size(794, 404)
        Me.dgdKariirekin.SyncFormula = False
        Me.dgdKariirekin.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdKariirekin.TabIndex = 1
        '
        'shtKariirekin
        '
        Me.shtKariirekin.CellsStyle = GrapeCity.Win.ElTabelle.VisualStyle.Office2003
        Me.shtKariirekin.Data = CType(resources.GetObject("shtKariirekin.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtKariirekin.DisabledBackColor = System.Drawing.Color.Empty
        Me.shtKariirekin.ExitOnArrows = True
        Me.shtKariirekin.FreezeColumns = 2
        Me.shtKariirekin.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.SheetHelpKind.ComboBox
        Me.shtKariirekin.HoldBackColor = System.Drawing.Color.Empty
        Me.shtKariirekin.HoldForeColor = System.Drawing.Color.Empty
        Me.shtKariirekin.Location = New System.Drawing.Point(2, 2)
        Me.shtKariirekin.MaxColumns = 4
        Me.shtKariirekin.MaxRows = 1
        Me.shtKariirekin.Name = "shtKariirekin"
        Me.shtKariirekin.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.SingleCell
        Me.shtKariirekin.SelectionType = GrapeCity.Win.ElTabelle.SelectionType.RowSelection
        Me.shtKariirekin.Size = New System.Drawing.Size(773, 400)
        Me.shtKariirekin.TabIndex = 0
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
        Me.uclCursorIdoSettei.TabIndex = 63
        Me.uclCursorIdoSettei.TabStop = False
        Me.uclCursorIdoSettei.Text = "カーソル移動設定"
        '
        'frmZaiMsKusKariirekin
        '
        Me.Controls.Add(Me.pnlCursorIdoSettei)
        Me.Controls.Add(Me.uclCursorIdoSettei)
        Me.Controls.Add(Me.dgdKariirekin)
        Me.IsInnerHelp = True
        Me.Name = "frmZaiMsKusKariirekin"
        Me.Size = New System.Drawing.Size(988, 432)
        Me.dgdKariirekin.ResumeLayout(False)
        CType(Me.shtKariirekin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCursorIdoSettei.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
