Partial Class ZaiFwSwZeiRitsuKbnTextEditor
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

    Friend WithEvents txtZeiRitsuKbn As Framework.UI.JalnorexTextEditor
    Friend WithEvents lblZeiRitsuKbn As Framework.UI.JalnorexLabel

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Dim UltraAppearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
		Me.txtZeiRitsuKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
		Me.lblZeiRitsuKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
		CType(Me.txtZeiRitsuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'txtZeiRitsuKbn
		'
		Me.txtZeiRitsuKbn.AllowSpace = GrapeCity.Win.Input.AllowSpace.Disable
		Me.txtZeiRitsuKbn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtZeiRitsuKbn.Dock = System.Windows.Forms.DockStyle.Fill
		Me.txtZeiRitsuKbn.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtZeiRitsuKbn.Format = "9"
		Me.txtZeiRitsuKbn.HighlightText = True
		Me.txtZeiRitsuKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txtZeiRitsuKbn.Location = New System.Drawing.Point(0, 0)
		Me.txtZeiRitsuKbn.MaxLength = 1
		Me.txtZeiRitsuKbn.Name = "txtZeiRitsuKbn"
		Me.txtZeiRitsuKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.EditNextControl, GrapeCity.Win.Input.KeyActions.EditPreviousControl})
		Me.txtZeiRitsuKbn.Size = New System.Drawing.Size(56, 20)
		Me.txtZeiRitsuKbn.TabIndex = 1
		Me.txtZeiRitsuKbn.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
		Me.txtZeiRitsuKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		'
		'lblZeiRitsuKbn
		'
		UltraAppearance20.BackColorDisabled = System.Drawing.SystemColors.Control
		UltraAppearance20.TextHAlignAsString = "Left"
		UltraAppearance20.TextVAlignAsString = "Middle"
		Me.lblZeiRitsuKbn.Appearance = UltraAppearance20
		Me.lblZeiRitsuKbn.BackColorInternal = System.Drawing.SystemColors.Window
		Me.lblZeiRitsuKbn.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
		Me.lblZeiRitsuKbn.Dock = System.Windows.Forms.DockStyle.Fill
		Me.lblZeiRitsuKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblZeiRitsuKbn.Location = New System.Drawing.Point(0, 0)
		Me.lblZeiRitsuKbn.Name = "lblZeiRitsuKbn"
		Me.lblZeiRitsuKbn.Size = New System.Drawing.Size(56, 20)
		Me.lblZeiRitsuKbn.TabIndex = 0
		'
		'ZaiFwSwZeiRitsuKbnTextEditor
		'
		Me.BackColor = System.Drawing.SystemColors.Window
		Me.Controls.Add(Me.lblZeiRitsuKbn)
		Me.Controls.Add(Me.txtZeiRitsuKbn)
		Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Name = "ZaiFwSwZeiRitsuKbnTextEditor"
		Me.Size = New System.Drawing.Size(56, 20)
		CType(Me.txtZeiRitsuKbn, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub

End Class
