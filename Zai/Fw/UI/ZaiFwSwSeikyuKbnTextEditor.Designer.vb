Partial Class ZaiFwSwSeikyuKbnTextEditor
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwUserControlBase

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.txtSeikyuKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.lblSeikyuKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        CType(Me.txtSeikyuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtSeikyuKbn
        '
        Me.txtSeikyuKbn.AllowSpace = GrapeCity.Win.Input.AllowSpace.Disabled
        Me.txtSeikyuKbn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSeikyuKbn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtSeikyuKbn.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSeikyuKbn.Format = "9"
        Me.txtSeikyuKbn.HighlightText = True
        Me.txtSeikyuKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSeikyuKbn.Location = New System.Drawing.Point(0, 0)
        Me.txtSeikyuKbn.MaxLength = 2
        Me.txtSeikyuKbn.Name = "txtSeikyuKbn"
        Me.txtSeikyuKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ImeEnter, GrapeCity.Win.Input.KeyActions.ImeShiftEnter})
        Me.txtSeikyuKbn.Size = New System.Drawing.Size(40, 20)
        Me.txtSeikyuKbn.TabIndex = 1
        Me.txtSeikyuKbn.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtSeikyuKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblSeikyuKbn
        '
        appearance1.BackColorDisabled = System.Drawing.SystemColors.Control
        appearance1.TextHAlignAsString = "Left"
        appearance1.TextVAlignAsString = "Middle"
        Me.lblSeikyuKbn.Appearance = appearance1
        Me.lblSeikyuKbn.BackColorInternal = System.Drawing.SystemColors.Window
        Me.lblSeikyuKbn.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSeikyuKbn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSeikyuKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeikyuKbn.Location = New System.Drawing.Point(0, 0)
        Me.lblSeikyuKbn.Name = "lblSeikyuKbn"
        Me.lblSeikyuKbn.Size = New System.Drawing.Size(40, 20)
        Me.lblSeikyuKbn.TabIndex = 0
        '
        'ZaiFwSwSeikyuKbnTextEditor
        '
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.Controls.Add(Me.lblSeikyuKbn)
        Me.Controls.Add(Me.txtSeikyuKbn)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Name = "ZaiFwSwSeikyuKbnTextEditor"
        Me.Size = New System.Drawing.Size(40, 20)
        CType(Me.txtSeikyuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtSeikyuKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents lblSeikyuKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel

End Class
