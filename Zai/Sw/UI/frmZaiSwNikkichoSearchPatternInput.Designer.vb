<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiSwNikkichoSearchPatternInput
    Inherits Jalnorex.Ixvorio.Framework.UI.FormBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents uclSearchPatternName As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents txtSearchPatternName As Framework.UI.JalnorexTextEditor
    Friend WithEvents btnEntry As Framework.UI.JalnorexButton
    Friend WithEvents btnClose As Framework.UI.JalnorexButton
    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.uclSearchPatternName = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.txtSearchPatternName = New Framework.UI.JalnorexTextEditor
        Me.btnEntry = New Framework.UI.JalnorexButton
        Me.btnClose = New Framework.UI.JalnorexButton
        CType(Me.txtSearchPatternName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uclSearchPatternName
        '
        Me.uclSearchPatternName.Location = New System.Drawing.Point(32, 32)
        Me.uclSearchPatternName.Name = "uclSearchPatternName"
        Me.uclSearchPatternName.Size = New System.Drawing.Size(140, 20)
        Me.uclSearchPatternName.TabIndex = 0
        Me.uclSearchPatternName.TabStop = False
        Me.uclSearchPatternName.Text = "検索パターン名"
        '
        'txtSearchPatternName
        '
        Me.txtSearchPatternName.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtSearchPatternName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSearchPatternName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSearchPatternName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSearchPatternName.Location = New System.Drawing.Point(176, 32)
        Me.txtSearchPatternName.MaxLength = 20
        Me.txtSearchPatternName.Name = "txtSearchPatternName"
        Me.txtSearchPatternName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSearchPatternName.Size = New System.Drawing.Size(168, 20)
        Me.txtSearchPatternName.TabIndex = 0
        Me.txtSearchPatternName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'btnEntry
        '
        Me.btnEntry.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEntry.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnEntry.ExecuteEnterClick = False
        Me.btnEntry.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnEntry.Location = New System.Drawing.Point(200, 80)
        Me.btnEntry.MoveShiftEnter = True
        Me.btnEntry.Name = "btnEntry"
        Me.btnEntry.Size = New System.Drawing.Size(88, 32)
        Me.btnEntry.TabIndex = 1
        Me.btnEntry.Text = "登録"
        Me.btnEntry.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnClose.ExecuteEnterClick = False
        Me.btnClose.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(296, 80)
        Me.btnClose.MoveShiftEnter = True
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(88, 32)
        Me.btnClose.TabIndex = 2
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'frmZaiSwNikkichoSearchPatternInput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(402, 136)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnEntry)
        Me.Controls.Add(Me.txtSearchPatternName)
        Me.Controls.Add(Me.uclSearchPatternName)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmZaiSwNikkichoSearchPatternInput"
        Me.Text = "検索パターン登録"
        CType(Me.txtSearchPatternName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
