<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZaiFwSwBumonIDTextEditor
    Inherits ZaiFwUserControlBase

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtBumonCode As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtBumonCode = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        CType(Me.txtBumonCode, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtBumonCode
        '
        Me.txtBumonCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBumonCode.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtBumonCode.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtBumonCode.Format = "Aa9"
        Me.txtBumonCode.HighlightText = True
        Me.txtBumonCode.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtBumonCode.Location = New System.Drawing.Point(0, 0)
        Me.txtBumonCode.MaxLength = 3
        Me.txtBumonCode.Name = "txtBumonCode"
        Me.txtBumonCode.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtBumonCode.Size = New System.Drawing.Size(40, 20)
        Me.txtBumonCode.TabIndex = 0
        Me.txtBumonCode.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtBumonCode.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'ZaiFwSwBumonIDTextEditor
        '
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.Controls.Add(Me.txtBumonCode)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Name = "ZaiFwSwBumonIDTextEditor"
        Me.Size = New System.Drawing.Size(40, 20)
        CType(Me.txtBumonCode, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
