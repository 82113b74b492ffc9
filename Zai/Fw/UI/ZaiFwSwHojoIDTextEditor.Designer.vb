<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZaiFwSwHojoIDTextEditor
    ''' <summary> 
    ''' 必要なデザイナー変数です。
    ''' </summary>
    ''' <remarks></remarks>
    Private components As System.ComponentModel.IContainer

    ''' <summary> 
    ''' 使用されているリソースをすべてクリーンアップします。
    ''' </summary>
    ''' <param name="disposing">マネージ リソースを破棄する場合は true を指定し、その他の場合は false を指定します。</param>
    ''' <remarks></remarks>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents txtHojoCode As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor

    ''' <summary> 
    ''' デザイナー サポートに必要なメソッドです。このメソッドの内容を 
    ''' コード エディターで変更しないでください。
    ''' </summary>
    ''' <remarks></remarks>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtHojoCode = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        CType(Me.txtHojoCode, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtHojoCode
        '
        Me.txtHojoCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHojoCode.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtHojoCode.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojoCode.Format = "Aa9"
        Me.txtHojoCode.HighlightText = True
        Me.txtHojoCode.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtHojoCode.Location = New System.Drawing.Point(0, 0)
        Me.txtHojoCode.MaxLength = 3
        Me.txtHojoCode.Name = "txtHojoCode"
        Me.txtHojoCode.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojoCode.Size = New System.Drawing.Size(40, 20)
        Me.txtHojoCode.TabIndex = 0
        Me.txtHojoCode.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtHojoCode.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom

        '
        'ZaiFwSwHojoIDTextEditor
        '
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.Controls.Add(Me.txtHojoCode)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Name = "ZaiFwSwHojoIDTextEditor"
        Me.Size = New System.Drawing.Size(40, 20)
        CType(Me.txtHojoCode, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
