<Global.Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("10.0.0")> _
Partial Class frmZaiMsKusYukashoken
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwUserControlBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents dgdYukashoken As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents pnlCursorIdoSettei As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optCursorIdoSettei1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optCursorIdoSettei0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclCursorIdoSettei As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents shtYukashoken As Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx
    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmZaiMsKusYukashoken))
        Me.dgdYukashoken = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtYukashoken = New Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx()
        Me.pnlCursorIdoSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optCursorIdoSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optCursorIdoSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclCursorIdoSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.dgdYukashoken.SuspendLayout()
        CType(Me.shtYukashoken, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCursorIdoSettei.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgdYukashoken
        '
        Me.dgdYukashoken.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdYukashoken.AutoCalculate = False
        Me.dgdYukashoken.Controls.Add(Me.shtYukashoken)
        Me.dgdYukashoken.KeepHighlighted = False
        Me.dgdYukashoken.Location = New System.Drawing.Point(0, 24)
        Me.dgdYukashoken.Name = "dgdYukashoken"
        Me.dgdYukashoken.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdYukashoken.ScrollBarStyle = GrapeCity.Win.ElTabelle.ScrollBarStyle.Default
        Me.dgdYukashoken.ShowTabs = False
        Me.dgdYukashoken.Size = New System.Drawing.Size(530, 404)
        Me.dgdYukashoken.SyncFormula = False
        Me.dgdYukashoken.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdYukashoken.TabIndex = 1
        '
        'shtYukashoken
        '
        Me.shtYukashoken.CellsStyle = GrapeCity.Win.ElTabelle.VisualStyle.OwnerDraw
        Me.shtYukashoken.Data = CType(resources.GetObject("shtYukashoken.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtYukashoken.DisabledBackColor = System.Drawing.Color.Empty
        Me.shtYukashoken.ExitOnArrows = True
        Me.shtYukashoken.FreezeColumns = 2
        Me.shtYukashoken.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.SheetHelpKind.xls
        Me.shtYukashoken.HoldBackColor = System.Drawing.Color.Empty
        Me.shtYukashoken.HoldForeColor = System.Drawing.Color.Empty
        Me.shtYukashoken.Location = New System.Drawing.Point(2, 2)
        Me.shtYukashoken.MaxColumns = 4
        Me.shtYukashoken.MaxRows = 1
        Me.shtYukashoken.Name = "shtYukashoken"
        Me.shtYukashoken.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.Cells
        Me.shtYukashoken.SelectionType = GrapeCity.Win.ElTabelle.SelectionType.Single
        Me.shtYukashoken.Size = New System.Drawing.Size(509, 400)
        Me.shtYukashoken.TabIndex = 0
        '
        'pnlCursorIdoSettei
        '
        Me.pnlCursorIdoSettei.Controls.Add(Me.optCursorIdoSettei1)
        Me.pnlCursorIdoSettei.Controls.Add(Me.optCursorIdoSettei0)
        Me.pnlCursorIdoSettei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlCursorIdoSettei.Location = New System.Drawing.Point(362, 0)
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
        Me.uclCursorIdoSettei.Location = New System.Drawing.Point(218, 0)
        Me.uclCursorIdoSettei.Name = "uclCursorIdoSettei"
        Me.uclCursorIdoSettei.Size = New System.Drawing.Size(140, 20)
        Me.uclCursorIdoSettei.TabIndex = 7
        Me.uclCursorIdoSettei.TabStop = False
        Me.uclCursorIdoSettei.Text = "カーソル移動設定"
        '
        'frmZaiMsKusYukashoken
        '
        Me.Controls.Add(Me.pnlCursorIdoSettei)
        Me.Controls.Add(Me.uclCursorIdoSettei)
        Me.Controls.Add(Me.dgdYukashoken)
        Me.IsInnerHelp = True
        Me.Name = "frmZaiMsKusYukashoken"
        Me.Size = New System.Drawing.Size(988, 432)
        Me.dgdYukashoken.ResumeLayout(False)
        CType(Me.shtYukashoken, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCursorIdoSettei.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
