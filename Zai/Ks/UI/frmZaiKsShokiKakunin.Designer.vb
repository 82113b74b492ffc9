Partial Class frmZaiKsShokiKakunin
    Inherits Framework.UI.FormBase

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

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    Friend WithEvents lblChukiContentColon As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblShokoumokuColon As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents btnCancel As Framework.UI.JalnorexButton
    Friend WithEvents btnOK As Framework.UI.JalnorexButton
    Private WithEvents uclChukiNaiyo As Framework.UI.JalnorexRichTextEditor
    Friend WithEvents lblShokiniMododhimasu As Framework.UI.JalnorexLabel
    Friend WithEvents txtShokoumokuColon As Framework.UI.JalnorexTextEditor
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblChukiContentColon = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.txtShokoumokuColon = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.lblShokoumokuColon = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.lblShokiniMododhimasu = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.btnCancel = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.btnOK = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.uclChukiNaiyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexRichTextEditor()
        CType(Me.txtShokoumokuColon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblChukiContentColon
        '
        Me.lblChukiContentColon.Location = New System.Drawing.Point(16, 42)
        Me.lblChukiContentColon.Name = "lblChukiContentColon"
        Me.lblChukiContentColon.Size = New System.Drawing.Size(104, 20)
        Me.lblChukiContentColon.TabIndex = 75
        Me.lblChukiContentColon.TabStop = False
        Me.lblChukiContentColon.Text = "注記内容"
        '
        'txtShokoumokuColon
        '
        Me.txtShokoumokuColon.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShokoumokuColon.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShokoumokuColon.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShokoumokuColon.Location = New System.Drawing.Point(126, 16)
        Me.txtShokoumokuColon.MaxLength = 66
        Me.txtShokoumokuColon.Name = "txtShokoumokuColon"
        Me.txtShokoumokuColon.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShokoumokuColon.Size = New System.Drawing.Size(536, 20)
        Me.txtShokoumokuColon.TabIndex = 74
        Me.txtShokoumokuColon.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'lblShokoumokuColon
        '
        Me.lblShokoumokuColon.Location = New System.Drawing.Point(16, 16)
        Me.lblShokoumokuColon.Name = "lblShokoumokuColon"
        Me.lblShokoumokuColon.Size = New System.Drawing.Size(104, 20)
        Me.lblShokoumokuColon.TabIndex = 73
        Me.lblShokoumokuColon.TabStop = False
        Me.lblShokoumokuColon.Text = "小項目名称"
        '
        'lblShokiniMododhimasu
        '
        Me.lblShokiniMododhimasu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShokiniMododhimasu.Location = New System.Drawing.Point(350, 386)
        Me.lblShokiniMododhimasu.Name = "lblShokiniMododhimasu"
        Me.lblShokiniMododhimasu.Size = New System.Drawing.Size(268, 20)
        Me.lblShokiniMododhimasu.TabIndex = 78
        Me.lblShokiniMododhimasu.Text = "初期値に戻します。よろしいですか？"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(743, 386)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 32)
        Me.btnCancel.TabIndex = 93
        Me.btnCancel.Text = "ｷｬﾝｾﾙ"
        Me.btnCancel.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnOK.Location = New System.Drawing.Point(647, 386)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 32)
        Me.btnOK.TabIndex = 92
        Me.btnOK.Text = "ＯＫ"
        Me.btnOK.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'uclChukiNaiyo
        '
        Me.uclChukiNaiyo.BackColor = System.Drawing.SystemColors.Window
        Me.uclChukiNaiyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclChukiNaiyo.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.uclChukiNaiyo.Location = New System.Drawing.Point(126, 42)
        Me.uclChukiNaiyo.MaxLength = 4000
        Me.uclChukiNaiyo.Name = "uclChukiNaiyo"
        Me.uclChukiNaiyo.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.uclChukiNaiyo.Size = New System.Drawing.Size(704, 328)
        Me.uclChukiNaiyo.TabIndex = 10
        '
        'frmZaiKsShokiKakunin
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(846, 433)
        Me.Controls.Add(Me.uclChukiNaiyo)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.lblShokiniMododhimasu)
        Me.Controls.Add(Me.lblChukiContentColon)
        Me.Controls.Add(Me.txtShokoumokuColon)
        Me.Controls.Add(Me.lblShokoumokuColon)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmZaiKsShokiKakunin"
        Me.Text = "初期値確認"
        CType(Me.txtShokoumokuColon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
