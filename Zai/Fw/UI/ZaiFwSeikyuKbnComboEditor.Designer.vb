<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZaiFwSeikyuKbnComboEditor
    Inherits ZaiFwUserControlBase

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents cboSeikyuKbn As Framework.UI.JalnorexComboEditor
    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cboSeikyuKbn = New Framework.UI.JalnorexComboEditor()
        CType(Me.cboSeikyuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cboSeikyuKbn
        '
        Me.cboSeikyuKbn.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.cboSeikyuKbn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cboSeikyuKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSeikyuKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboSeikyuKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboSeikyuKbn.Location = New System.Drawing.Point(0, 0)
        Me.cboSeikyuKbn.MaxDropDownItems = 16
        Me.cboSeikyuKbn.Name = "cboSeikyuKbn"
        Me.cboSeikyuKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.cboSeikyuKbn.Size = New System.Drawing.Size(83, 20)
        Me.cboSeikyuKbn.TabIndex = 0
        Me.cboSeikyuKbn.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.cboSeikyuKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboSeikyuKbn.Value = ""
        '
        'ZaiFwSeikyuKbnComboEditor
        '
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.Controls.Add(Me.cboSeikyuKbn)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Name = "ZaiFwSeikyuKbnComboEditor"
        Me.Size = New System.Drawing.Size(83, 20)
        CType(Me.cboSeikyuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
