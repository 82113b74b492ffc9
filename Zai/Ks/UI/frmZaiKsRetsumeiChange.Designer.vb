Partial Class frmZaiKsRetsumeiChange
    Inherits Jalnorex.Ixvorio.Framework.UI.FormBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtBeforeCoulmn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtBeforeCoulmn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents btnCancel As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Friend WithEvents btnOK As Jalnorex.Ixvorio.Framework.UI.JalnorexButton

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.lblBeforeChange = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtBeforeCoulmn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtBeforeCoulmn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.lblAfterChange = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtAfterCoulmn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtAfterCoulmn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.btnCancel = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton
        Me.btnOK = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton
        CType(Me.txtBeforeCoulmn0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBeforeCoulmn1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAfterCoulmn0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAfterCoulmn1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblBeforeChange
        '
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblBeforeChange.Appearance = Appearance3
        Me.lblBeforeChange.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBeforeChange.Location = New System.Drawing.Point(16, 16)
        Me.lblBeforeChange.Name = "lblBeforeChange"
        Me.lblBeforeChange.Size = New System.Drawing.Size(52, 20)
        Me.lblBeforeChange.TabIndex = 1
        Me.lblBeforeChange.Text = "変更前"
        '
        'txtBeforeCoulmn0
        '
        Me.txtBeforeCoulmn0.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtBeforeCoulmn0.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtBeforeCoulmn0.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Rear, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtBeforeCoulmn0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBeforeCoulmn0.Location = New System.Drawing.Point(28, 42)
        Me.txtBeforeCoulmn0.Name = "txtBeforeCoulmn0"
        Me.txtBeforeCoulmn0.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtBeforeCoulmn0.Size = New System.Drawing.Size(165, 20)
        Me.txtBeforeCoulmn0.TabIndex = 0
        Me.txtBeforeCoulmn0.TabStop = False
        Me.txtBeforeCoulmn0.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtBeforeCoulmn1
        '
        Me.txtBeforeCoulmn1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtBeforeCoulmn1.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtBeforeCoulmn1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Rear, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtBeforeCoulmn1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBeforeCoulmn1.Location = New System.Drawing.Point(192, 42)
        Me.txtBeforeCoulmn1.Name = "txtBeforeCoulmn1"
        Me.txtBeforeCoulmn1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtBeforeCoulmn1.Size = New System.Drawing.Size(165, 20)
        Me.txtBeforeCoulmn1.TabIndex = 1
        Me.txtBeforeCoulmn1.TabStop = False
        Me.txtBeforeCoulmn1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblAfterChange
        '
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblAfterChange.Appearance = Appearance4
        Me.lblAfterChange.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAfterChange.Location = New System.Drawing.Point(18, 75)
        Me.lblAfterChange.Name = "lblAfterChange"
        Me.lblAfterChange.Size = New System.Drawing.Size(52, 20)
        Me.lblAfterChange.TabIndex = 87
        Me.lblAfterChange.Text = "変更後"
        '
        'txtAfterCoulmn0
        '
        Me.txtAfterCoulmn0.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Rear, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtAfterCoulmn0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtAfterCoulmn0.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtAfterCoulmn0.Location = New System.Drawing.Point(28, 101)
        Me.txtAfterCoulmn0.MaxLength = 20
        Me.txtAfterCoulmn0.Name = "txtAfterCoulmn0"
        Me.txtAfterCoulmn0.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtAfterCoulmn0.Size = New System.Drawing.Size(165, 20)
        Me.txtAfterCoulmn0.TabIndex = 0
        Me.txtAfterCoulmn0.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtAfterCoulmn1
        '
        Me.txtAfterCoulmn1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Rear, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtAfterCoulmn1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtAfterCoulmn1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtAfterCoulmn1.Location = New System.Drawing.Point(192, 101)
        Me.txtAfterCoulmn1.MaxLength = 20
        Me.txtAfterCoulmn1.Name = "txtAfterCoulmn1"
        Me.txtAfterCoulmn1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtAfterCoulmn1.Size = New System.Drawing.Size(165, 20)
        Me.txtAfterCoulmn1.TabIndex = 1
        Me.txtAfterCoulmn1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ExecuteEnterClick = False
        Me.btnCancel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(269, 158)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 32)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "ｷｬﾝｾﾙ"
        Me.btnCancel.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.ExecuteEnterClick = False
        Me.btnOK.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnOK.Location = New System.Drawing.Point(175, 158)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 32)
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "ＯＫ"
        Me.btnOK.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'frmZaiKsRetsumeiChange
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(373, 205)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.txtAfterCoulmn0)
        Me.Controls.Add(Me.lblAfterChange)
        Me.Controls.Add(Me.txtBeforeCoulmn1)
        Me.Controls.Add(Me.txtBeforeCoulmn0)
        Me.Controls.Add(Me.lblBeforeChange)
        Me.Controls.Add(Me.txtAfterCoulmn1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmZaiKsRetsumeiChange"
        Me.Text = "列名変更"
        CType(Me.txtBeforeCoulmn0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBeforeCoulmn1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAfterCoulmn0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAfterCoulmn1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblBeforeChange As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblAfterChange As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtAfterCoulmn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtAfterCoulmn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
End Class
