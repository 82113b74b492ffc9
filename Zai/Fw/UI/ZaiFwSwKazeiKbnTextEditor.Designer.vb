<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZaiFwSwKazeiKbnTextEditor
    Inherits ZaiFwUserControlBase

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents txtKazeiKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtKazeiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        CType(Me.txtKazeiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtKazeiKbn
        '
        Me.txtKazeiKbn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKazeiKbn.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiKbn.ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        Me.txtKazeiKbn.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "0", "")
        Me.txtKazeiKbn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtKazeiKbn.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiKbn.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "0", "")
        Me.txtKazeiKbn.Location = New System.Drawing.Point(0, 0)
        Me.txtKazeiKbn.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtKazeiKbn.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiKbn.Name = "txtKazeiKbn"
        Me.txtKazeiKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiKbn.Size = New System.Drawing.Size(24, 20)
        Me.txtKazeiKbn.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiKbn.TabIndex = 0
        Me.txtKazeiKbn.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtKazeiKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKazeiKbn.Value = Nothing
        Me.txtKazeiKbn.ValueSign = GrapeCity.Win.Input.ValueSign.Positive
        '
        'ZaiFwSwKazeiKbnTextEditor
        '
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.Controls.Add(Me.txtKazeiKbn)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Name = "ZaiFwSwKazeiKbnTextEditor"
        Me.Size = New System.Drawing.Size(24, 20)
        CType(Me.txtKazeiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
