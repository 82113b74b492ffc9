Partial Class frmZaiMsKusShiharaiTegata
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwUserControlBase

    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub

    'Form は コンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents dgdShiharaiTegata As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents pnlCursorIdoSettei As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optCursorIdoSettei1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optCursorIdoSettei0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclCursorIdoSettei As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents shtShiharaiTegata As Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx

    ' メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    ' Windows フォーム デザイナを使用して変更できます。  
    ' コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmZaiMsKusShiharaiTegata))
        Me.dgdShiharaiTegata = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtShiharaiTegata = New Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx()
        Me.pnlCursorIdoSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optCursorIdoSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optCursorIdoSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclCursorIdoSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.dgdShiharaiTegata.SuspendLayout()
        CType(Me.shtShiharaiTegata, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCursorIdoSettei.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgdShiharaiTegata
        '
        Me.dgdShiharaiTegata.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdShiharaiTegata.AutoCalculate = False
        Me.dgdShiharaiTegata.Controls.Add(Me.shtShiharaiTegata)
        Me.dgdShiharaiTegata.KeepHighlighted = False
        Me.dgdShiharaiTegata.Location = New System.Drawing.Point(0, 24)
        Me.dgdShiharaiTegata.Name = "dgdShiharaiTegata"
        Me.dgdShiharaiTegata.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdShiharaiTegata.ScrollBarStyle = GrapeCity.Win.ElTabelle.ScrollBarStyle.Office2007Black
        Me.dgdShiharaiTegata.ShowTabs = False
        Me.dgdShiharaiTegata.Size = New System.Drawing.Size(584, 404)
        Me.dgdShiharaiTegata.SyncFormula = False
        Me.dgdShiharaiTegata.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdShiharaiTegata.TabIndex = 1
        '
        'shtShiharaiTegata
        '
        Me.shtShiharaiTegata.CellsStyle = GrapeCity.Win.ElTabelle.VisualStyle.Office2007
        Me.shtShiharaiTegata.Data = CType(resources.GetObject("shtShiharaiTegata.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtShiharaiTegata.DisabledBackColor = System.Drawing.Color.Empty
        Me.shtShiharaiTegata.ExitOnArrows = True
        Me.shtShiharaiTegata.FreezeColumns = 2
        Me.shtShiharaiTegata.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.SheetHelpKind.Simple
        Me.shtShiharaiTegata.HoldBackColor = System.Drawing.Color.Empty
        Me.shtShiharaiTegata.HoldForeColor = System.Drawing.Color.Empty
        Me.shtShiharaiTegata.Location = New System.Drawing.Point(2, 2)
        Me.shtShiharaiTegata.MaxColumns = 4
        Me.shtShiharaiTegata.MaxRows = 2
        Me.shtShiharaiTegata.Name = "shtShiharaiTegata"
        Me.shtShiharaiTegata.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.Cell
        Me.shtShiharaiTegata.SelectionType = GrapeCity.Win.ElTabelle.SelectionType.Range
        Me.shtShiharaiTegata.Size = New System.Drawing.Size(563, 400)
        Me.shtShiharaiTegata.TabIndex = 0
        Me.shtShiharaiTegata.VScrollCount = 2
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
        Me.uclCursorIdoSettei.TabIndex = 23
        Me.uclCursorIdoSettei.TabStop = False
        Me.uclCursorIdoSettei.Text = "カーソル移動設定"
        '
        'frmZaiMsKusShiharaiTegata
        '
        Me.Controls.Add(Me.pnlCursorIdoSettei)
        Me.Controls.Add(Me.uclCursorIdoSettei)
        Me.Controls.Add(Me.dgdShiharaiTegata)
        Me.IsInnerHelp = True
        Me.Name = "frmZaiMsKusShiharaiTegata"
        Me.Size = New System.Drawing.Size(988, 432)
        Me.dgdShiharaiTegata.ResumeLayout(False)
        CType(Me.shtShiharaiTegata, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCursorIdoSettei.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
