Partial Class ZaiFwKakuninMarkComboEditor
    Inherits ZaiFwUserControlBase

#Region "ウィンドウズフォームデザイナで生成されたコード"
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents cboKakuninMark As Framework.UI.JalnorexComboEditor

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.cboKakuninMark = New Framework.UI.JalnorexComboEditor()
        CType(Me.cboKakuninMark, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cboKakuninMark
        '
        Me.cboKakuninMark.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cboKakuninMark.ControlEffect = GrapeCity.Win.Input.ControlEffect.Single
        Me.cboKakuninMark.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cboKakuninMark.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKakuninMark.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboKakuninMark.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboKakuninMark.Location = New System.Drawing.Point(0, 0)
        Me.cboKakuninMark.Name = "cboKakuninMark"
        Me.cboKakuninMark.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboKakuninMark.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.cboKakuninMark.Size = New System.Drawing.Size(56, 20)
        Me.cboKakuninMark.TabIndex = 0
        Me.cboKakuninMark.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.cboKakuninMark.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboKakuninMark.Value = ""
        '
        'ZaiFwKakuninMarkComboEditor
        '
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.Controls.Add(Me.cboKakuninMark)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Name = "ZaiFwKakuninMarkComboEditor"
        Me.Size = New System.Drawing.Size(56, 20)
        CType(Me.cboKakuninMark, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region
End Class
