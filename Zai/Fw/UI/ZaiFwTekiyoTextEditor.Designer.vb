<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZaiFwTekiyoTextEditor
    Inherits ZaiFwUserControlBase

    'コンポーネント デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'ユーザー コントロールでコンポーネントを破棄するには dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents txtTekiyo As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTextEditorBase

    'メモ: 以下のプロシージャはコンポーネント デザイナーで必要です。
    'コンポーネント デザイナーを使用して変更できます。  
    'コードエディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtTekiyo = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTextEditorBase()
        CType(Me.txtTekiyo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtTekiyo
        '
        Me.txtTekiyo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtTekiyo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTekiyo.HighlightText = True
        Me.txtTekiyo.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTekiyo.Location = New System.Drawing.Point(0, 0)
        Me.txtTekiyo.MaxLength = 74
        Me.txtTekiyo.Multiline = True
        Me.txtTekiyo.Name = "txtTekiyo"
        Me.txtTekiyo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTekiyo.Size = New System.Drawing.Size(292, 36)
        Me.txtTekiyo.TabIndex = 1
        Me.txtTekiyo.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtTekiyo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTekiyo.WrapMode = GrapeCity.Win.Input.WrapMode.Character
        '
        'ZaiFwTekiyoTextEditor
        '
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.Controls.Add(Me.txtTekiyo)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Name = "ZaiFwTekiyoTextEditor"
        Me.Size = New System.Drawing.Size(292, 36)
        CType(Me.txtTekiyo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
