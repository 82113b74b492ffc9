<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZaiFwInputKbnComboEditor
    Inherits ZaiFwUserControlBase

    'UserControl は、コンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents cboInputKbn As Framework.UI.JalnorexComboEditor

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cboInputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        CType(Me.cboInputKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cboInputKbn
        '
        Me.cboInputKbn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cboInputKbn.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.cboInputKbn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cboInputKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboInputKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboInputKbn.Location = New System.Drawing.Point(0, 0)
        Me.cboInputKbn.Name = "cboInputKbn"
        Me.cboInputKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboInputKbn.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.cboInputKbn.Size = New System.Drawing.Size(70, 20)
        Me.cboInputKbn.TabIndex = 0
        Me.cboInputKbn.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.cboInputKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.cboInputKbn.Value = ""
        '
        'ZaiFwInputKbnComboEditor
        '
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.Controls.Add(Me.cboInputKbn)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Name = "ZaiFwInputKbnComboEditor"
        Me.Size = New System.Drawing.Size(70, 20)
        CType(Me.cboInputKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
