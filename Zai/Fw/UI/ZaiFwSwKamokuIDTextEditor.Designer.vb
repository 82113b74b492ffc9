<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZaiFwSwKamokuIDTextEditor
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

    Friend WithEvents txtKamokuCode As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor

    ''' <summary>
    ''' 設計サポートに必要なメソッドです。
    ''' コード エディタで変更しないでください。
    ''' </summary>
    ''' <remarks></remarks>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtKamokuCode = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        CType(Me.txtKamokuCode, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtKamokuCode
        '
        Me.txtKamokuCode.AllowSpace = CType(0, GrapeCity.Win.Input.AllowSpace)
        Me.txtKamokuCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKamokuCode.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtKamokuCode.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKamokuCode.Format = "9"
        Me.txtKamokuCode.HighlightText = True
        Me.txtKamokuCode.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtKamokuCode.Location = New System.Drawing.Point(0, 0)
        Me.txtKamokuCode.MaxLength = 4
        Me.txtKamokuCode.Name = "txtKamokuCode"
        Me.txtKamokuCode.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKamokuCode.Size = New System.Drawing.Size(40, 20)
        Me.txtKamokuCode.TabIndex = 0
        Me.txtKamokuCode.TextHAlign = CType(0, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtKamokuCode.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'ZaiFwSwKamokuIDTextEditor
        '
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.Controls.Add(Me.txtKamokuCode)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Name = "ZaiFwSwKamokuIDTextEditor"
        Me.Size = New System.Drawing.Size(40, 20)
        CType(Me.txtKamokuCode, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
