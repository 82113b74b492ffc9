<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiMsKusYochokin
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwUserControlBase

    'UserControl はコンポーネント一覧をクリーンアップするために Dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents dgdYochokin As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents pnlCursorIdoSettei As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optCursorIdoSettei1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optCursorIdoSettei0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclCursorIdoSettei As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents shtYochokin As Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmZaiMsKusYochokin))
        Me.dgdYochokin = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtYochokin = New Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx()
        Me.pnlCursorIdoSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optCursorIdoSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optCursorIdoSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclCursorIdoSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.dgdYochokin.SuspendLayout()
        CType(Me.shtYochokin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCursorIdoSettei.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgdYochokin
        '
        Me.dgdYochokin.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdYochokin.AutoCalculate = False
        Me.dgdYochokin.Controls.Add(Me.shtYochokin)
        Me.dgdYochokin.KeepHighlighted = False
        Me.dgdYochokin.Location = New System.Drawing.Point(0, 24)
        Me.dgdYochokin.Name = "dgdYochokin"
        Me.dgdYochokin.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdYochokin.ScrollBarStyle = GrapeCity.Win.ElTabelle.ScrollBarStyle.ReadOnly
        Me.dgdYochokin.ShowTabs = False
        Me.dgdYochokin.Size = New System.Drawing.Size(964, 404)
        Me.dgdYochokin.SyncFormula = False
        Me.dgdYochokin.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdYochokin.TabIndex = 1
        '
        'shtYochokin
        '
        Me.shtYochokin.CellsStyle = GrapeCity.Win.ElTabelle.VisualStyle.Enabled
        Me.shtYochokin.Data = CType(resources.GetObject("shtYochokin.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtYochokin.DisabledBackColor = System.Drawing.Color.Empty
        Me.shtYochokin.ExitOnArrows = True
        Me.shtYochokin.FreezeColumns = 2
        Me.shtYochokin.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.SheetHelpKind.OnlyControllerHelp
        Me.shtYochokin.HoldBackColor = System.Drawing.Color.Empty
        Me.shtYochokin.HoldForeColor = System.Drawing.Color.Empty
        Me.shtYochokin.Location = New System.Drawing.Point(2, 2)
        Me.shtYochokin.MaxColumns = 7
        Me.shtYochokin.MaxRows = 2
        Me.shtYochokin.Name = "shtYochokin"
        Me.shtYochokin.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.BodySheet
        Me.shtYochokin.SelectionType = GrapeCity.Win.ElTabelle.SelectionType.CellRange
        Me.shtYochokin.Size = New System.Drawing.Size(943, 400)
        Me.shtYochokin.TabIndex = 1
        Me.shtYochokin.VScrollCount = 2
        '
        'pnlCursorIdoSettei
        '
        Me.pnlCursorIdoSettei.Controls.Add(Me.optCursorIdoSettei1)
        Me.pnlCursorIdoSettei.Controls.Add(Me.optCursorIdoSettei0)
        Me.pnlCursorIdoSettei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlCursorIdoSettei.Location = New System.Drawing.Point(796, 0)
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
        Me.optCursorIdoSettei1.TabStop = True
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
        Me.uclCursorIdoSettei.Location = New System.Drawing.Point(652, 0)
        Me.uclCursorIdoSettei.Name = "uclCursorIdoSettei"
        Me.uclCursorIdoSettei.Size = New System.Drawing.Size(140, 20)
        Me.uclCursorIdoSettei.TabIndex = 11
        Me.uclCursorIdoSettei.TabStop = False
        Me.uclCursorIdoSettei.Text = "カーソル移動設定"
        '
        'frmZaiMsKusYochokin
        '
        Me.Controls.Add(Me.pnlCursorIdoSettei)
        Me.Controls.Add(Me.uclCursorIdoSettei)
        Me.Controls.Add(Me.dgdYochokin)
        Me.IsInnerHelp = True
        Me.Name = "frmZaiMsKusYochokin"
        Me.Size = New System.Drawing.Size(988, 432)
        Me.dgdYochokin.ResumeLayout(False)
        CType(Me.shtYochokin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCursorIdoSettei.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
