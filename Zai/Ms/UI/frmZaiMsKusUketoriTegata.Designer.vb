Partial Class frmZaiMsKusUketoriTegata
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwUserControlBase

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents dgdUketoritegata As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents pnlCursorIdoSettei As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optCursorIdoSettei1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optCursorIdoSettei0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclCursorIdoSettei As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents shtUketoritegata As Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmZaiMsKusUketoriTegata))
        Me.dgdUketoritegata = New GrapeCity.Win.ElTabelle.WorkBook
        Me.shtUketoritegata = New Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx
        Me.pnlCursorIdoSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optCursorIdoSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optCursorIdoSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.uclCursorIdoSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.dgdUketoritegata.SuspendLayout()
        CType(Me.shtUketoritegata, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCursorIdoSettei.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgdUketoritegata
        '
        Me.dgdUketoritegata.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdUketoritegata.AutoCalculate = False
        Me.dgdUketoritegata.Controls.Add(Me.shtUketoritegata)
        Me.dgdUketoritegata.KeepHighlighted = False
        Me.dgdUketoritegata.Location = New System.Drawing.Point(0, 24)
        Me.dgdUketoritegata.Name = "dgdUketoritegata"
        Me.dgdUketoritegata.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdUketoritegata.ScrollBarStyle = GrapeCity.Win.ElTabelle.ScrollBarStyle.Flat
        Me.dgdUketoritegata.ShowTabs = False
        Me.dgdUketoritegata.Size = New System.Drawing.Size(584, 404)
        Me.dgdUketoritegata.SyncFormula = False
        Me.dgdUketoritegata.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdUketoritegata.TabIndex = 1
        '
        'shtUketoritegata
        '
        Me.shtUketoritegata.CellsStyle = GrapeCity.Win.ElTabelle.VisualStyle.NamedColor
        Me.shtUketoritegata.Data = CType(resources.GetObject("shtUketoritegata.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtUketoritegata.DisabledBackColor = System.Drawing.Color.Empty
        Me.shtUketoritegata.ExitOnArrows = True
        Me.shtUketoritegata.FreezeColumns = 2
        Me.shtUketoritegata.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.SheetHelpKind.Zenhan_Change
        Me.shtUketoritegata.HoldBackColor = System.Drawing.Color.Empty
        Me.shtUketoritegata.HoldForeColor = System.Drawing.Color.Empty
        Me.shtUketoritegata.Location = New System.Drawing.Point(2, 2)
        Me.shtUketoritegata.MaxColumns = 4
        Me.shtUketoritegata.MaxRows = 2
        Me.shtUketoritegata.Name = "shtUketoritegata"
        Me.shtUketoritegata.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.Cells
        Me.shtUketoritegata.SelectionType = GrapeCity.Win.ElTabelle.SelectionType.RowAndColumn
        Me.shtUketoritegata.Size = New System.Drawing.Size(563, 400)
        Me.shtUketoritegata.TabIndex = 0
        Me.shtUketoritegata.VScrollCount = 2
        '
        'pnlCursorIdoSettei
        '
        Me.pnlCursorIdoSettei.Controls.Add(Me.optCursorIdoSettei1)
        Me.pnlCursorIdoSettei.Controls.Add(Me.optCursorIdoSettei0)
        Me.pnlCursorIdoSettei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlCursorIdoSettei.Location = New System.Drawing.Point(416, 0)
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
        Me.uclCursorIdoSettei.Location = New System.Drawing.Point(272, 0)
        Me.uclCursorIdoSettei.Name = "uclCursorIdoSettei"
        Me.uclCursorIdoSettei.Size = New System.Drawing.Size(140, 20)
        Me.uclCursorIdoSettei.TabIndex = 19
        Me.uclCursorIdoSettei.TabStop = False
        Me.uclCursorIdoSettei.Text = "カーソル移動設定"
        '
        'frmZaiMsKusUketoriTegata
        '
        Me.Controls.Add(Me.pnlCursorIdoSettei)
        Me.Controls.Add(Me.uclCursorIdoSettei)
        Me.Controls.Add(Me.dgdUketoritegata)
        Me.IsInnerHelp = True
        Me.Name = "frmZaiMsKusUketoriTegata"
        Me.Size = New System.Drawing.Size(988, 432)
        Me.dgdUketoritegata.ResumeLayout(False)
        CType(Me.shtUketoritegata, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCursorIdoSettei.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
