<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiFwKamokutaikeiNameChange
    Inherits Framework.UI.FormBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents JalnorexTextEditor1 As Framework.UI.JalnorexTextEditor
    Friend WithEvents btnOK As Framework.UI.JalnorexButton
    Friend WithEvents btnCansel As Framework.UI.JalnorexButton
    Friend WithEvents JalnorexLabel1 As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel2 As Framework.UI.JalnorexLabel
    Friend WithEvents txtOldKamoku As Framework.UI.JalnorexResultTextEditor
    Friend WithEvents txtNewKamoku As Framework.UI.JalnorexTextEditor

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.JalnorexTextEditor1 = New Framework.UI.JalnorexTextEditor
        Me.txtNewKamoku = New Framework.UI.JalnorexTextEditor
        Me.btnOK = New Framework.UI.JalnorexButton
        Me.btnCansel = New Framework.UI.JalnorexButton
        Me.JalnorexLabel1 = New Framework.UI.JalnorexLabel
        Me.JalnorexLabel2 = New Framework.UI.JalnorexLabel
        Me.txtOldKamoku = New Framework.UI.JalnorexResultTextEditor
        CType(Me.JalnorexTextEditor1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNewKamoku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOldKamoku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'JalnorexTextEditor1
        '
        Me.JalnorexTextEditor1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.JalnorexTextEditor1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.JalnorexTextEditor1.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexTextEditor1.Name = "JalnorexTextEditor1"
        Me.JalnorexTextEditor1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.FocusNextControl, GrapeCity.Win.Input.KeyActions.FocusPreviousControl})
        Me.JalnorexTextEditor1.Size = New System.Drawing.Size(120, 20)
        Me.JalnorexTextEditor1.TabIndex = 0
        '
        'txtNewKamoku
        '
        Me.txtNewKamoku.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNewKamoku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtNewKamoku.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNewKamoku.Location = New System.Drawing.Point(64, 88)
        Me.txtNewKamoku.MaxLength = 30
        Me.txtNewKamoku.Name = "txtNewKamoku"
        Me.txtNewKamoku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.FocusNextControl, GrapeCity.Win.Input.KeyActions.FocusPreviousControl})
        Me.txtNewKamoku.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.txtNewKamoku.Size = New System.Drawing.Size(248, 20)
        Me.txtNewKamoku.TabIndex = 1
        '
        'btnOK
        '
        Me.btnOK.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnOK.Location = New System.Drawing.Point(176, 128)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "OK"
        Me.btnOK.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnCansel
        '
        Me.btnCansel.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnCansel.Location = New System.Drawing.Point(264, 128)
        Me.btnCansel.Name = "btnCansel"
        Me.btnCansel.Size = New System.Drawing.Size(75, 23)
        Me.btnCansel.TabIndex = 3
        Me.btnCansel.Text = "キャンセル"
        Me.btnCansel.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'JalnorexLabel1
        '
        Me.JalnorexLabel1.Location = New System.Drawing.Point(64, 16)
        Me.JalnorexLabel1.Name = "JalnorexLabel1"
        Me.JalnorexLabel1.Size = New System.Drawing.Size(56, 16)
        Me.JalnorexLabel1.TabIndex = 4
        Me.JalnorexLabel1.Text = "変更前"
        '
        'JalnorexLabel2
        '
        Me.JalnorexLabel2.Location = New System.Drawing.Point(64, 72)
        Me.JalnorexLabel2.Name = "JalnorexLabel2"
        Me.JalnorexLabel2.Size = New System.Drawing.Size(56, 16)
        Me.JalnorexLabel2.TabIndex = 5
        Me.JalnorexLabel2.Text = "変更後"
        '
        'txtOldKamoku
        '
        Me.txtOldKamoku.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOldKamoku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtOldKamoku.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtOldKamoku.Location = New System.Drawing.Point(64, 32)
        Me.txtOldKamoku.Name = "txtOldKamoku"
        Me.txtOldKamoku.ReadOnly = True
        Me.txtOldKamoku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.FocusNextControl, GrapeCity.Win.Input.KeyActions.FocusPreviousControl})
        Me.txtOldKamoku.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.txtOldKamoku.Size = New System.Drawing.Size(248, 20)
        Me.txtOldKamoku.TabIndex = 6
        Me.txtOldKamoku.TabStop = False
        '
        'frmZaiFwKamokutaikeiNameChange
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(376, 174)
        Me.Controls.Add(Me.txtOldKamoku)
        Me.Controls.Add(Me.JalnorexLabel2)
        Me.Controls.Add(Me.JalnorexLabel1)
        Me.Controls.Add(Me.btnCansel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.txtNewKamoku)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmZaiFwKamokutaikeiNameChange"
        Me.Text = "科目体系名称変更"
        CType(Me.JalnorexTextEditor1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNewKamoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOldKamoku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
