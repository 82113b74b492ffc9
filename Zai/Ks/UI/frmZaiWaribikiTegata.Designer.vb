<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiWaribikiTegata
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwUserControlBase

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtUragakiTegataKingaku As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtWaribikiTegataKingaku As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtHoshoSekimuKingaku As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents lblEn2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblEn3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblEn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblUragakiTegataKingaku As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblWaribikiTegataKingaku As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblHoshoSekimuKingaku As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblSankou As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ultraLabelAppearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ultraLabelAppearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ultraLabelAppearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ultraLabelAppearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txtUragakiTegataKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.txtWaribikiTegataKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.txtHoshoSekimuKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.lblEn2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblEn3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblEn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblUragakiTegataKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblWaribikiTegataKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblHoshoSekimuKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblSankou = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        CType(Me.txtUragakiTegataKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWaribikiTegataKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHoshoSekimuKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtUragakiTegataKingaku
        '
        Me.txtUragakiTegataKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtUragakiTegataKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtUragakiTegataKingaku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUragakiTegataKingaku.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtUragakiTegataKingaku.Location = New System.Drawing.Point(188, 56)
        Me.txtUragakiTegataKingaku.MaxLength = 66
        Me.txtUragakiTegataKingaku.Name = "txtUragakiTegataKingaku"
        Me.txtUragakiTegataKingaku.ReadOnly = True
        Me.txtUragakiTegataKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.DownControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.UpControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtUragakiTegataKingaku.Size = New System.Drawing.Size(128, 20)
        Me.txtUragakiTegataKingaku.TabIndex = 85
        Me.txtUragakiTegataKingaku.Text = "1,234,567,890,123"
        Me.txtUragakiTegataKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtUragakiTegataKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtWaribikiTegataKingaku
        '
        Me.txtWaribikiTegataKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtWaribikiTegataKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtWaribikiTegataKingaku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtWaribikiTegataKingaku.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtWaribikiTegataKingaku.Location = New System.Drawing.Point(188, 28)
        Me.txtWaribikiTegataKingaku.MaxLength = 66
        Me.txtWaribikiTegataKingaku.Name = "txtWaribikiTegataKingaku"
        Me.txtWaribikiTegataKingaku.ReadOnly = True
        Me.txtWaribikiTegataKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.DownControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.UpControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtWaribikiTegataKingaku.Size = New System.Drawing.Size(128, 20)
        Me.txtWaribikiTegataKingaku.TabIndex = 84
        Me.txtWaribikiTegataKingaku.Text = "1,234,567,890,123"
        Me.txtWaribikiTegataKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtWaribikiTegataKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtHoshoSekimuKingaku
        '
        Me.txtHoshoSekimuKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHoshoSekimuKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtHoshoSekimuKingaku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHoshoSekimuKingaku.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHoshoSekimuKingaku.Location = New System.Drawing.Point(188, 0)
        Me.txtHoshoSekimuKingaku.MaxLength = 17
        Me.txtHoshoSekimuKingaku.Name = "txtHoshoSekimuKingaku"
        Me.txtHoshoSekimuKingaku.ReadOnly = True
        Me.txtHoshoSekimuKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.DownControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.UpControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtHoshoSekimuKingaku.Size = New System.Drawing.Size(128, 20)
        Me.txtHoshoSekimuKingaku.TabIndex = 83
        Me.txtHoshoSekimuKingaku.Text = "1,234,567,890,123"
        Me.txtHoshoSekimuKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtHoshoSekimuKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'lblEn2
        '
        Me.lblEn2.Location = New System.Drawing.Point(320, 30)
        Me.lblEn2.Name = "lblEn2"
        Me.lblEn2.Size = New System.Drawing.Size(16, 20)
        Me.lblEn2.TabIndex = 92
        Me.lblEn2.Text = "円"
        '
        'lblEn3
        '
        Me.lblEn3.Location = New System.Drawing.Point(320, 58)
        Me.lblEn3.Name = "lblEn3"
        Me.lblEn3.Size = New System.Drawing.Size(16, 20)
        Me.lblEn3.TabIndex = 91
        Me.lblEn3.Text = "円"
        '
        'lblEn1
        '
        Me.lblEn1.Location = New System.Drawing.Point(320, 2)
        Me.lblEn1.Name = "lblEn1"
        Me.lblEn1.Size = New System.Drawing.Size(16, 20)
        Me.lblEn1.TabIndex = 90
        Me.lblEn1.Text = "円"
        '
        'lblUragakiTegataKingaku
        '
        ultraLabelAppearance1.TextVAlignAsString = "Middle"
        Me.lblUragakiTegataKingaku.Appearance = ultraLabelAppearance1
        Me.lblUragakiTegataKingaku.Location = New System.Drawing.Point(62, 58)
        Me.lblUragakiTegataKingaku.Name = "lblUragakiTegataKingaku"
        Me.lblUragakiTegataKingaku.Size = New System.Drawing.Size(128, 20)
        Me.lblUragakiTegataKingaku.TabIndex = 89
        Me.lblUragakiTegataKingaku.Text = "裏書手形　の金額"
        '
        'lblWaribikiTegataKingaku
        '
        ultraLabelAppearance3.TextVAlignAsString = "Middle"
        Me.lblWaribikiTegataKingaku.Appearance = ultraLabelAppearance3
        Me.lblWaribikiTegataKingaku.Location = New System.Drawing.Point(62, 30)
        Me.lblWaribikiTegataKingaku.Name = "lblWaribikiTegataKingaku"
        Me.lblWaribikiTegataKingaku.Size = New System.Drawing.Size(122, 20)
        Me.lblWaribikiTegataKingaku.TabIndex = 88
        Me.lblWaribikiTegataKingaku.Text = "割引手形　の金額"
        '
        'lblHoshoSekimuKingaku
        '
        ultraLabelAppearance4.TextVAlignAsString = "Middle"
        Me.lblHoshoSekimuKingaku.Appearance = ultraLabelAppearance4
        ultraLabelAppearance5.TextVAlignAsString = "Middle"
        Me.lblHoshoSekimuKingaku.HotTrackAppearance = ultraLabelAppearance5
        Me.lblHoshoSekimuKingaku.Location = New System.Drawing.Point(62, 2)
        Me.lblHoshoSekimuKingaku.Name = "lblHoshoSekimuKingaku"
        Me.lblHoshoSekimuKingaku.Size = New System.Drawing.Size(126, 20)
        Me.lblHoshoSekimuKingaku.TabIndex = 87
        Me.lblHoshoSekimuKingaku.Text = "保証責務　の金額"
        '
        'lblSankou
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblSankou.Appearance = Appearance1
        Me.lblSankou.Location = New System.Drawing.Point(0, 2)
        Me.lblSankou.Name = "lblSankou"
        Me.lblSankou.Size = New System.Drawing.Size(56, 20)
        Me.lblSankou.TabIndex = 86
        Me.lblSankou.Text = "※参考"
        '
        'frmZaiWaribikiTegata
        '
        Me.Controls.Add(Me.txtUragakiTegataKingaku)
        Me.Controls.Add(Me.txtWaribikiTegataKingaku)
        Me.Controls.Add(Me.txtHoshoSekimuKingaku)
        Me.Controls.Add(Me.lblEn2)
        Me.Controls.Add(Me.lblEn3)
        Me.Controls.Add(Me.lblEn1)
        Me.Controls.Add(Me.lblUragakiTegataKingaku)
        Me.Controls.Add(Me.lblWaribikiTegataKingaku)
        Me.Controls.Add(Me.lblHoshoSekimuKingaku)
        Me.Controls.Add(Me.lblSankou)
        Me.Name = "frmZaiWaribikiTegata"
        Me.Size = New System.Drawing.Size(342, 79)
        CType(Me.txtUragakiTegataKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWaribikiTegataKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoshoSekimuKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
