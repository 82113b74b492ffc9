<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiFwKamokutaikeiduplicate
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

    Friend WithEvents btnCansel As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Friend WithEvents btnOK As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Friend WithEvents lbl2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents ｌｂｌ1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtOldKamoku As Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor
    Friend WithEvents txtNewKamoku As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtOldKamoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexResultTextEditor
        Me.lbl2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.ｌｂｌ1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.btnCansel = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton
        Me.btnOK = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton
        Me.txtNewKamoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        CType(Me.txtOldKamoku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNewKamoku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtOldKamoku
        '
        Me.txtOldKamoku.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOldKamoku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtOldKamoku.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtOldKamoku.Location = New System.Drawing.Point(56, 32)
        Me.txtOldKamoku.Name = "txtOldKamoku"
        Me.txtOldKamoku.ReadOnly = True
        Me.txtOldKamoku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtOldKamoku.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.txtOldKamoku.Size = New System.Drawing.Size(248, 20)
        Me.txtOldKamoku.TabIndex = 12
        Me.txtOldKamoku.TabStop = False
        '
        'lbl2
        '
        Me.lbl2.Location = New System.Drawing.Point(56, 72)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(56, 16)
        Me.lbl2.TabIndex = 11
        Me.lbl2.Text = "複写後"
        '
        'ｌｂｌ1
        '
        Me.ｌｂｌ1.Location = New System.Drawing.Point(56, 16)
        Me.ｌｂｌ1.Name = "ｌｂｌ1"
        Me.ｌｂｌ1.Size = New System.Drawing.Size(56, 16)
        Me.ｌｂｌ1.TabIndex = 10
        Me.ｌｂｌ1.Text = "複写前"
        '
        'btnCansel
        '
        Me.btnCansel.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnCansel.Location = New System.Drawing.Point(256, 128)
        Me.btnCansel.Name = "btnCansel"
        Me.btnCansel.Size = New System.Drawing.Size(75, 23)
        Me.btnCansel.TabIndex = 9
        Me.btnCansel.Text = "キャンセル"
        Me.btnCansel.UseHotTracking = Infragistics.Win.DefaultableBoolean.True
        '
        'btnOK
        '
        Me.btnOK.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnOK.Location = New System.Drawing.Point(168, 128)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 8
        Me.btnOK.Text = "OK"
        Me.btnOK.UseHotTracking = Infragistics.Win.DefaultableBoolean.True
        '
        'txtNewKamoku
        '
        Me.txtNewKamoku.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNewKamoku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNewKamoku.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNewKamoku.Location = New System.Drawing.Point(56, 88)
        Me.txtNewKamoku.MaxLength = 30
        Me.txtNewKamoku.Name = "txtNewKamoku"
        Me.txtNewKamoku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNewKamoku.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.txtNewKamoku.Size = New System.Drawing.Size(248, 20)
        Me.txtNewKamoku.TabIndex = 7
        '
        'frmZaiFwKamokutaikeiduplicate
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(374, 172)
        Me.Controls.Add(Me.txtOldKamoku)
        Me.Controls.Add(Me.lbl2)
        Me.Controls.Add(Me.ｌｂｌ1)
        Me.Controls.Add(Me.btnCansel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.txtNewKamoku)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmZaiFwKamokutaikeiduplicate"
        Me.Text = "科目体系複写"
        CType(Me.txtOldKamoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNewKamoku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
