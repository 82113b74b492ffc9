Option Strict Off
Option Explicit On

Partial Class frmZaiMsKusUrikakekin
#Region "Windows フォーム デザイナで必要です。"
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwUserControlBase

    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

    'フォームは dispose をオーバーライドしてコンポーネント一覧をクリーンアップします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer
#End Region
    Friend WithEvents dgdUrikakekin As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents pnlCursorIdoSettei As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optCursorIdoSettei1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optCursorIdoSettei0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclCursorIdoSettei As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents shtUrikakekin As Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmZaiMsKusUrikakekin))
        Me.dgdUrikakekin = New GrapeCity.Win.ElTabelle.WorkBook
        Me.shtUrikakekin = New Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx
        Me.pnlCursorIdoSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optCursorIdoSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optCursorIdoSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.uclCursorIdoSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.dgdUrikakekin.SuspendLayout()
        CType(Me.shtUrikakekin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCursorIdoSettei.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgdUrikakekin
        '
        Me.dgdUrikakekin.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdUrikakekin.AutoCalculate = False
        Me.dgdUrikakekin.Controls.Add(Me.shtUrikakekin)
        Me.dgdUrikakekin.KeepHighlighted = False
        Me.dgdUrikakekin.Location = New System.Drawing.Point(0, 24)
        Me.dgdUrikakekin.Name = "dgdUrikakekin"
        Me.dgdUrikakekin.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdUrikakekin.ScrollBarStyle = GrapeCity.Win.ElTabelle.ScrollBarStyle.Flat
        Me.dgdUrikakekin.ShowTabs = False
        Me.dgdUrikakekin.Size = New System.Drawing.Size(666, 404)
        Me.dgdUrikakekin.SyncFormula = False
        Me.dgdUrikakekin.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdUrikakekin.TabIndex = 1
        '
        'shtUrikakekin
        '
        Me.shtUrikakekin.CellsStyle = GrapeCity.Win.ElTabelle.VisualStyle.Custom
        Me.shtUrikakekin.Data = CType(resources.GetObject("shtUrikakekin.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtUrikakekin.DisabledBackColor = System.Drawing.Color.Empty
        Me.shtUrikakekin.ExitOnArrows = True
        Me.shtUrikakekin.FreezeColumns = 2
        Me.shtUrikakekin.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.SheetHelpKind.SubDataGrid
        Me.shtUrikakekin.HoldBackColor = System.Drawing.Color.Empty
        Me.shtUrikakekin.HoldForeColor = System.Drawing.Color.Empty
        Me.shtUrikakekin.Location = New System.Drawing.Point(2, 2)
        Me.shtUrikakekin.MaxColumns = 4
        Me.shtUrikakekin.MaxRows = 1
        Me.shtUrikakekin.Name = "shtUrikakekin"
        Me.shtUrikakekin.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.All
        Me.shtUrikakekin.SelectionType = GrapeCity.Win.ElTabelle.SelectionType.Filled
        Me.shtUrikakekin.Size = New System.Drawing.Size(645, 400)
        Me.shtUrikakekin.TabIndex = 0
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
        Me.uclCursorIdoSettei.TabIndex = 15
        Me.uclCursorIdoSettei.TabStop = False
        Me.uclCursorIdoSettei.Text = "カーソル移動設定"
        '
        'frmZaiMsKusUrikakekin
        '
        Me.Controls.Add(Me.pnlCursorIdoSettei)
        Me.Controls.Add(Me.uclCursorIdoSettei)
        Me.Controls.Add(Me.dgdUrikakekin)
        Me.IsInnerHelp = True
        Me.Name = "frmZaiMsKusUrikakekin"
        Me.Size = New System.Drawing.Size(988, 432)
        Me.dgdUrikakekin.ResumeLayout(False)
        CType(Me.shtUrikakekin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCursorIdoSettei.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
