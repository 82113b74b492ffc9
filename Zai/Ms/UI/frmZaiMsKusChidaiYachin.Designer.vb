Imports Jalnorex.Ixvorio.Framework.Data
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports System
Imports System.ComponentModel

Partial Class frmZaiMsKusChidaiYachin
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwUserControlBase
    Implements ZaiMsKakuchoHojoInterface

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは、Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    Friend WithEvents dgdChidaiYachin As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents pnlCursorIdoSettei As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optCursorIdoSettei1 As JalnorexRadioButton
    Friend WithEvents optCursorIdoSettei0 As JalnorexRadioButton
    Friend WithEvents uclCursorIdoSettei As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents shtChidaiYachin As Framework.UI.JalnorexSheetEx

    '* 機 能：このメソッドはデザイナ用です。 コード エディタで変更しないで
    '*       ください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim sheetToolTipDatas As New Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiMsKusChidaiYachin))
        Me.dgdChidaiYachin = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtChidaiYachin = New Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx()
        Me.pnlCursorIdoSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optCursorIdoSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optCursorIdoSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclCursorIdoSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.dgdChidaiYachin.SuspendLayout()
        CType(Me.shtChidaiYachin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCursorIdoSettei.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgdChidaiYachin
        '
        Me.dgdChidaiYachin.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgdChidaiYachin.AutoCalculate = False
        Me.dgdChidaiYachin.Controls.Add(Me.shtChidaiYachin)
        Me.dgdChidaiYachin.KeepHighlighted = False
        Me.dgdChidaiYachin.Location = New System.Drawing.Point(0, 24)
        Me.dgdChidaiYachin.Name = "dgdChidaiYachin"
        Me.dgdChidaiYachin.ShowTabs = False
        Me.dgdChidaiYachin.Size = New System.Drawing.Size(988, 381)
        Me.dgdChidaiYachin.SyncFormula = False
        Me.dgdChidaiYachin.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdChidaiYachin.TabIndex = 1
        '
        'shtChidaiYachin
        '
        Me.shtChidaiYachin.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtChidaiYachin.CustomToolTipInfo = sheetToolTipDatas
        Me.shtChidaiYachin.Data = CType(resources.GetObject("shtChidaiYachin.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtChidaiYachin.HelpKind = Framework.Data.FwkConst.SheetHelpKind.SpreadOn
        Me.shtChidaiYachin.HoldBackColor = System.Drawing.Color.Empty
        Me.shtChidaiYachin.HoldForeColor = System.Drawing.Color.Empty
        Me.shtChidaiYachin.Location = New System.Drawing.Point(2, 2)
        Me.shtChidaiYachin.Name = "shtChidaiYachin"
        Me.shtChidaiYachin.Size = New System.Drawing.Size(967, 360)
        Me.shtChidaiYachin.TabIndex = 0
        Me.shtChidaiYachin.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'pnlCursorIdoSettei
        '
        Me.pnlCursorIdoSettei.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlCursorIdoSettei.Controls.Add(Me.optCursorIdoSettei1)
        Me.pnlCursorIdoSettei.Controls.Add(Me.optCursorIdoSettei0)
        Me.pnlCursorIdoSettei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlCursorIdoSettei.Location = New System.Drawing.Point(820, 0)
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
        Me.uclCursorIdoSettei.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uclCursorIdoSettei.Location = New System.Drawing.Point(676, 0)
        Me.uclCursorIdoSettei.Name = "uclCursorIdoSettei"
        Me.uclCursorIdoSettei.Size = New System.Drawing.Size(140, 20)
        Me.uclCursorIdoSettei.TabIndex = 63
        Me.uclCursorIdoSettei.TabStop = False
        Me.uclCursorIdoSettei.Text = "カーソル移動設定"
        '
        'frmZaiMsKusChidaiYachin
        '
        Me.Controls.Add(Me.pnlCursorIdoSettei)
        Me.Controls.Add(Me.uclCursorIdoSettei)
        Me.Controls.Add(Me.dgdChidaiYachin)
        Me.IsInnerHelp = True
        Me.Name = "frmZaiMsKusChidaiYachin"
        Me.Size = New System.Drawing.Size(988, 432)
        Me.dgdChidaiYachin.ResumeLayout(False)
        CType(Me.shtChidaiYachin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCursorIdoSettei.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
