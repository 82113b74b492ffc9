<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiSpImportDataShitei
	Inherits Jalnorex.Ixvorio.Framework.UI.FormBase

	'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing AndAlso components IsNot Nothing Then
			components.Dispose()
		End If
		MyBase.Dispose(disposing)
	End Sub

	Private WithEvents lblTorikomiDataShitei As Framework.UI.JalnorexLabel

	Private WithEvents btnSansho As Framework.UI.JalnorexButton
    Private WithEvents btnOK As Framework.UI.JalnorexButton
    Private WithEvents btnCancel As Framework.UI.JalnorexButton
    Private WithEvents txtImportDataShiteiPath As Framework.UI.JalnorexTextEditor

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblTorikomiDataShitei = New Framework.UI.JalnorexLabel()
        Me.txtImportDataShiteiPath = New Framework.UI.JalnorexTextEditor()
        Me.btnSansho = New Framework.UI.JalnorexButton()
        Me.btnOK = New Framework.UI.JalnorexButton()
        Me.btnCancel = New Framework.UI.JalnorexButton()
        CType(Me.txtImportDataShiteiPath, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTorikomiDataShitei
        '
        Me.lblTorikomiDataShitei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTorikomiDataShitei.Location = New System.Drawing.Point(8, 17)
        Me.lblTorikomiDataShitei.Name = "lblTorikomiDataShitei"
        Me.lblTorikomiDataShitei.Size = New System.Drawing.Size(120, 16)
        Me.lblTorikomiDataShitei.TabIndex = 0
        Me.lblTorikomiDataShitei.Tag = ""
        Me.lblTorikomiDataShitei.Text = "取込データの指定"
        '
        'txtImportDataShiteiPath
        '
        Me.txtImportDataShiteiPath.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtImportDataShiteiPath.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtImportDataShiteiPath.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtImportDataShiteiPath.Location = New System.Drawing.Point(144, 14)
        Me.txtImportDataShiteiPath.Name = "txtImportDataShiteiPath"
        Me.txtImportDataShiteiPath.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtImportDataShiteiPath.Size = New System.Drawing.Size(368, 20)
        Me.txtImportDataShiteiPath.TabIndex = 1
        Me.txtImportDataShiteiPath.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'btnSansho
        '
        Me.btnSansho.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnSansho.ExecuteEnterClick = False
        Me.btnSansho.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSansho.Location = New System.Drawing.Point(520, 8)
        Me.btnSansho.MoveShiftEnter = True
        Me.btnSansho.Name = "btnSansho"
        Me.btnSansho.Size = New System.Drawing.Size(88, 32)
        Me.btnSansho.TabIndex = 2
        Me.btnSansho.Text = "参照"
        Me.btnSansho.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnOK
        '
        Me.btnOK.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnOK.ExecuteEnterClick = False
        Me.btnOK.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnOK.Location = New System.Drawing.Point(416, 56)
        Me.btnOK.MoveShiftEnter = True
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 32)
        Me.btnOK.TabIndex = 3
        Me.btnOK.Text = "OK"
        Me.btnOK.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnCancel
        '
        Me.btnCancel.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnCancel.ExecuteEnterClick = False
        Me.btnCancel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(520, 56)
        Me.btnCancel.MoveShiftEnter = True
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 32)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "ｷｬﾝｾﾙ"
        Me.btnCancel.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'frmZaiSpImportDataShitei
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(624, 102)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnSansho)
        Me.Controls.Add(Me.txtImportDataShiteiPath)
        Me.Controls.Add(Me.lblTorikomiDataShitei)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IsModalDialog = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmZaiSpImportDataShitei"
        Me.Text = "取込データの指定"
        CType(Me.txtImportDataShiteiPath, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
