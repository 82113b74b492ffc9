Partial Class ZaiFwZeiRitsuKbnComboEditor
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwUserControlBase

    'コントロールがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents cboZeiritsuKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cboZeiritsuKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        CType(Me.cboZeiritsuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cboZeiritsuKbn
        '
        Me.cboZeiritsuKbn.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.cboZeiritsuKbn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cboZeiritsuKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboZeiritsuKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboZeiritsuKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboZeiritsuKbn.Location = New System.Drawing.Point(0, 0)
        Me.cboZeiritsuKbn.Name = "cboZeiritsuKbn"
        Me.cboZeiritsuKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboZeiritsuKbn.Size = New System.Drawing.Size(105, 20)
        Me.cboZeiritsuKbn.TabIndex = 0
        Me.cboZeiritsuKbn.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.cboZeiritsuKbn.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.cboZeiritsuKbn.Value = ""
        '
        'ZaiFwZeiRitsuKbnComboEditor
        '
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.Controls.Add(Me.cboZeiritsuKbn)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Name = "ZaiFwZeiRitsuKbnComboEditor"
        Me.Size = New System.Drawing.Size(105, 20)
        CType(Me.cboZeiritsuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
