Partial Class ZaiFwShiwakeFilterPanel
    Inherits Jalnorex.Ixvorio.Framework.UI.JalnorexFlowLayoutPanel

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents pnlCommonFillterPanel As Jalnorex.Ixvorio.Framework.UI.JalnorexFlowLayoutPanel

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pnlCommonFillterPanel = New Jalnorex.Ixvorio.Framework.UI.JalnorexFlowLayoutPanel
        Me.SuspendLayout()
        '
        'pnlCommonFillterPanel
        '
        Me.pnlCommonFillterPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlCommonFillterPanel.Location = New System.Drawing.Point(0, 0)
        Me.pnlCommonFillterPanel.Name = "pnlCommonFillterPanel"
        Me.pnlCommonFillterPanel.Size = New System.Drawing.Size(584, 22)
        Me.pnlCommonFillterPanel.TabIndex = 0
        '
        'ZaiFwCommonFillterPanel
        '
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.Controls.Add(Me.pnlCommonFillterPanel)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Name = "ZaiFwCommonFillterPanel"
        Me.Size = New System.Drawing.Size(584, 22)
        Me.ResumeLayout(False)

    End Sub

End Class
