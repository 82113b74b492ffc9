Option Explicit On
Option Strict On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiBmNinniShukeisakiInput
    Inherits Jalnorex.Ixvorio.Zai.Bm.UI.frmZaiBmHaifuShukeiInput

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

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmZaiBmNinniShukeisakiInput))
        CType(Me.dgdBumonInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgdBumonHaifuShukei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblKyotsuhiBumon
        '
        Me.lblKyotsuhiBumon.Name = "lblKyotsuhiBumon"
        Me.lblKyotsuhiBumon.Text = "任意集計先部門"
        '
        'lblBumonHaifuShukei
        '
        Me.lblBumonHaifuShukei.Name = "lblBumonHaifuShukei"
        Me.lblBumonHaifuShukei.Text = "集計子部門"
        '
        'dgdBumonInfo
        '
        Me.dgdBumonInfo.AlternateMRowColor = True
        Me.dgdBumonInfo.ColumnHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdBumonInfo.ColumnHeaders.Highlight = False
        Me.dgdBumonInfo.Data = CType(resources.GetObject("dgdBumonInfo.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdBumonInfo.HighlightEditText = True
        Me.dgdBumonInfo.MRowColorPattern = New System.Drawing.Color() {Global.System.Drawing.SystemColors.Window, Global.System.Drawing.SystemColors.Window}
        Me.dgdBumonInfo.Name = "dgdBumonInfo"
        Me.dgdBumonInfo.RowHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdBumonInfo.RowHeaders.Highlight = False
        Me.dgdBumonInfo.RowHeaders.MaxMHeaders = 22
        Me.dgdBumonInfo.Size = New System.Drawing.Size(376, 464)
        '
        'dgdBumonHaifuShukei
        '
        Me.dgdBumonHaifuShukei.AlternateMRowColor = True
        Me.dgdBumonHaifuShukei.ColumnHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdBumonHaifuShukei.ColumnHeaders.Highlight = False
        Me.dgdBumonHaifuShukei.Data = CType(resources.GetObject("dgdBumonHaifuShukei.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdBumonHaifuShukei.MRowColorPattern = New System.Drawing.Color() {Global.System.Drawing.SystemColors.Window, Global.System.Drawing.SystemColors.Window}
        Me.dgdBumonHaifuShukei.Name = "dgdBumonHaifuShukei"
        Me.dgdBumonHaifuShukei.RowHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdBumonHaifuShukei.RowHeaders.Highlight = False
        Me.dgdBumonHaifuShukei.RowHeaders.MaxMHeaders = 1
        '
        'staBaseStatusBar
        '
        Me.staBaseStatusBar.Name = "staBaseStatusBar"
        '
        'uclBaseFixGuide
        '
        Me.uclBaseFixGuide.DockPadding.All = 1
        Me.uclBaseFixGuide.FixGuideString = ""
        Me.uclBaseFixGuide.Location = New System.Drawing.Point(0, 561)
        Me.uclBaseFixGuide.Name = "uclBaseFixGuide"
        Me.uclBaseFixGuide.Size = New System.Drawing.Size(1016, 75)
        Me.uclBaseFixGuide.TabIndex = 3
        Me.uclBaseFixGuide.TabStop = False
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.Name = "btnBaseAffirmation"
        Me.btnBaseAffirmation.TabIndex = 4
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F6KeyText = "行追加"
        Me.uclBaseFunction.F7KeyText = "行挿入"
        Me.uclBaseFunction.F8KeyText = "行削除"
        Me.uclBaseFunction.Name = "uclBaseFunction"
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        Me.uclBaseHeader.Name = "uclBaseHeader"
        '
        'frmZaiBmNinniShukeisakiInput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Name = "frmZaiBmNinniShukeisakiInput"
        Me.Text = "部門別任意集計先登録・訂正"
        CType(Me.dgdBumonInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgdBumonHaifuShukei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
