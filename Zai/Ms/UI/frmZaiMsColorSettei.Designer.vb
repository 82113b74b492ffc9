Imports Jalnorex.Ixvorio.Framework.UI

Partial Class frmZaiMsColorSettei
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblSample As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents gpbCategoryKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents cboCategoryKbn3 As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    Friend WithEvents cboCategoryKbn2 As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    Friend WithEvents cboCategoryKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    Friend WithEvents cboCategoryKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    Friend WithEvents uclCategoryKbn3 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclCategoryKbn2 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclCategoryKbn1 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclCategoryKbn0 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblCategoryKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblColorKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblColorKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblColorKbn2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents picColorKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexPictureBox
    Friend WithEvents picColorKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexPictureBox
    Friend WithEvents picColorKbn2 As Jalnorex.Ixvorio.Framework.UI.JalnorexPictureBox
    Friend WithEvents imgColorKbn As System.Windows.Forms.ImageList

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance2 As Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiMsColorSettei))
        Appearance2 = New Infragistics.Win.Appearance
        Me.gpbCategoryKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.cboCategoryKbn3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
        Me.imgColorKbn = New System.Windows.Forms.ImageList(Me.components)
        Me.cboCategoryKbn2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
        Me.cboCategoryKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
        Me.cboCategoryKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
        Me.uclCategoryKbn3 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclCategoryKbn2 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclCategoryKbn1 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclCategoryKbn0 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.lblCategoryKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblSample = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblColorKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblColorKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblColorKbn2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.picColorKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPictureBox
        Me.picColorKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPictureBox
        Me.picColorKbn2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPictureBox
        CType(Me.gpbCategoryKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbCategoryKbn.SuspendLayout()
        CType(Me.cboCategoryKbn3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboCategoryKbn2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboCategoryKbn1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboCategoryKbn0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "確認へ"
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.TabIndex = 1
        '
        'gpbCategoryKbn
        '
        Me.gpbCategoryKbn.Controls.Add(Me.cboCategoryKbn3)
        Me.gpbCategoryKbn.Controls.Add(Me.cboCategoryKbn2)
        Me.gpbCategoryKbn.Controls.Add(Me.cboCategoryKbn1)
        Me.gpbCategoryKbn.Controls.Add(Me.cboCategoryKbn0)
        Me.gpbCategoryKbn.Controls.Add(Me.uclCategoryKbn3)
        Me.gpbCategoryKbn.Controls.Add(Me.uclCategoryKbn2)
        Me.gpbCategoryKbn.Controls.Add(Me.uclCategoryKbn1)
        Me.gpbCategoryKbn.Controls.Add(Me.uclCategoryKbn0)
        Me.gpbCategoryKbn.Controls.Add(Me.lblCategoryKbn)
        Me.gpbCategoryKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbCategoryKbn.HeaderAppearance = Appearance1
        Me.gpbCategoryKbn.Location = New System.Drawing.Point(16, 48)
        Me.gpbCategoryKbn.Name = "gpbCategoryKbn"
        Me.gpbCategoryKbn.Size = New System.Drawing.Size(352, 168)
        Me.gpbCategoryKbn.TabIndex = 0
        Me.gpbCategoryKbn.Text = "財務諸表色設定"
        '
        'cboCategoryKbn3
        '
        Me.cboCategoryKbn3.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.cboCategoryKbn3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCategoryKbn3.ImageList = Me.imgColorKbn
        Me.cboCategoryKbn3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboCategoryKbn3.Items.AddRange(New GrapeCity.Win.Input.ComboItem() { _
            New GrapeCity.Win.Input.ComboItem(0, 0, "緑", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), _
            New GrapeCity.Win.Input.ComboItem(0, 1, "青", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), _
            New GrapeCity.Win.Input.ComboItem(0, 2, "橙", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboCategoryKbn3.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.Flat
        Me.cboCategoryKbn3.Location = New System.Drawing.Point(160, 136)
        Me.cboCategoryKbn3.Name = "cboCategoryKbn3"
        Me.cboCategoryKbn3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboCategoryKbn3.Size = New System.Drawing.Size(80, 20)
        Me.cboCategoryKbn3.TabIndex = 3
        Me.cboCategoryKbn3.TextBoxStyle = GrapeCity.Win.Input.TextBoxStyle.Flat
        Me.cboCategoryKbn3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboCategoryKbn3.Value = ""
        '
        'imgColorKbn
        '
        Me.imgColorKbn.ImageStream = CType(resources.GetObject("imgColorKbn.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgColorKbn.TransparentColor = System.Drawing.Color.Transparent
        Me.imgColorKbn.Images.SetKeyName(0, "")
        Me.imgColorKbn.Images.SetKeyName(1, "")
        Me.imgColorKbn.Images.SetKeyName(2, "")
        '
        'cboCategoryKbn2
        '
        Me.cboCategoryKbn2.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.cboCategoryKbn2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCategoryKbn2.ImageList = Me.imgColorKbn
        Me.cboCategoryKbn2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboCategoryKbn2.Items.AddRange(New GrapeCity.Win.Input.ComboItem() { _
            New GrapeCity.Win.Input.ComboItem(0, 0, "緑", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), _
            New GrapeCity.Win.Input.ComboItem(0, 1, "青", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), _
            New GrapeCity.Win.Input.ComboItem(0, 2, "橙", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), _
            New GrapeCity.Win.Input.ComboItem(0, Nothing, "無", Nothing, "9", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboCategoryKbn2.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.Flat
        Me.cboCategoryKbn2.Location = New System.Drawing.Point(160, 112)
        Me.cboCategoryKbn2.Name = "cboCategoryKbn2"
        Me.cboCategoryKbn2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboCategoryKbn2.Size = New System.Drawing.Size(80, 20)
        Me.cboCategoryKbn2.TabIndex = 2
        Me.cboCategoryKbn2.TextBoxStyle = GrapeCity.Win.Input.TextBoxStyle.Flat
        Me.cboCategoryKbn2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboCategoryKbn2.Value = ""
        '
        'cboCategoryKbn1
        '
        Me.cboCategoryKbn1.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.cboCategoryKbn1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCategoryKbn1.ImageList = Me.imgColorKbn
        Me.cboCategoryKbn1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboCategoryKbn1.Items.AddRange(New GrapeCity.Win.Input.ComboItem() { _
            New GrapeCity.Win.Input.ComboItem(0, 0, "緑", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), _
            New GrapeCity.Win.Input.ComboItem(0, 1, "青", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), _
            New GrapeCity.Win.Input.ComboItem(0, 2, "橙", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), _
            New GrapeCity.Win.Input.ComboItem(0, Nothing, "無", Nothing, "9", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboCategoryKbn1.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.Flat
        Me.cboCategoryKbn1.Location = New System.Drawing.Point(160, 88)
        Me.cboCategoryKbn1.Name = "cboCategoryKbn1"
        Me.cboCategoryKbn1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboCategoryKbn1.Size = New System.Drawing.Size(80, 20)
        Me.cboCategoryKbn1.TabIndex = 1
        Me.cboCategoryKbn1.TextBoxStyle = GrapeCity.Win.Input.TextBoxStyle.Flat
        Me.cboCategoryKbn1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboCategoryKbn1.Value = ""
        '
        'cboCategoryKbn0
        '
        Me.cboCategoryKbn0.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.cboCategoryKbn0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCategoryKbn0.ImageList = Me.imgColorKbn
        Me.cboCategoryKbn0.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboCategoryKbn0.Items.AddRange(New GrapeCity.Win.Input.ComboItem() { _
            New GrapeCity.Win.Input.ComboItem(0, 0, "緑", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), _
            New GrapeCity.Win.Input.ComboItem(0, 1, "青", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), _
            New GrapeCity.Win.Input.ComboItem(0, 2, "橙", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), _
            New GrapeCity.Win.Input.ComboItem(0, Nothing, "無", Nothing, "9", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboCategoryKbn0.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.Flat
        Me.cboCategoryKbn0.Location = New System.Drawing.Point(160, 64)
        Me.cboCategoryKbn0.Name = "cboCategoryKbn0"
        Me.cboCategoryKbn0.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboCategoryKbn0.Size = New System.Drawing.Size(80, 20)
        Me.cboCategoryKbn0.TabIndex = 0
        Me.cboCategoryKbn0.TextBoxStyle = GrapeCity.Win.Input.TextBoxStyle.Flat
        Me.cboCategoryKbn0.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboCategoryKbn0.Value = ""
        '
        'uclCategoryKbn3
        '
        Me.uclCategoryKbn3.Location = New System.Drawing.Point(24, 136)
        Me.uclCategoryKbn3.Name = "uclCategoryKbn3"
        Me.uclCategoryKbn3.Size = New System.Drawing.Size(128, 20)
        Me.uclCategoryKbn3.TabIndex = 4
        Me.uclCategoryKbn3.TabStop = False
        Me.uclCategoryKbn3.Text = "振替伝票"
        '
        'uclCategoryKbn2
        '
        Me.uclCategoryKbn2.Location = New System.Drawing.Point(24, 112)
        Me.uclCategoryKbn2.Name = "uclCategoryKbn2"
        Me.uclCategoryKbn2.Size = New System.Drawing.Size(128, 20)
        Me.uclCategoryKbn2.TabIndex = 3
        Me.uclCategoryKbn2.TabStop = False
        Me.uclCategoryKbn2.Text = "管理資料"
        '
        'uclCategoryKbn1
        '
        Me.uclCategoryKbn1.Location = New System.Drawing.Point(24, 88)
        Me.uclCategoryKbn1.Name = "uclCategoryKbn1"
        Me.uclCategoryKbn1.Size = New System.Drawing.Size(128, 20)
        Me.uclCategoryKbn1.TabIndex = 2
        Me.uclCategoryKbn1.TabStop = False
        Me.uclCategoryKbn1.Text = "経営分析資料"
        '
        'uclCategoryKbn0
        '
        Me.uclCategoryKbn0.Location = New System.Drawing.Point(24, 64)
        Me.uclCategoryKbn0.Name = "uclCategoryKbn0"
        Me.uclCategoryKbn0.Size = New System.Drawing.Size(128, 20)
        Me.uclCategoryKbn0.TabIndex = 1
        Me.uclCategoryKbn0.TabStop = False
        Me.uclCategoryKbn0.Text = "試算表"
        '
        'lblCategoryKbn
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblCategoryKbn.Appearance = Appearance2
        Me.lblCategoryKbn.JustifyFull = True
        Me.lblCategoryKbn.Location = New System.Drawing.Point(16, 24)
        Me.lblCategoryKbn.Name = "lblCategoryKbn"
        Me.lblCategoryKbn.Size = New System.Drawing.Size(312, 20)
        Me.lblCategoryKbn.TabIndex = 0
        Me.lblCategoryKbn.Text = "出力する財務諸表の色を選択してください。"
        '
        'lblSample
        '
        Me.lblSample.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSample.Location = New System.Drawing.Point(16, 240)
        Me.lblSample.Name = "lblSample"
        Me.lblSample.Size = New System.Drawing.Size(88, 20)
        Me.lblSample.TabIndex = 4
        Me.lblSample.Text = "≪サンプル≫"
        '
        'lblColorKbn0
        '
        Me.lblColorKbn0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblColorKbn0.Location = New System.Drawing.Point(16, 272)
        Me.lblColorKbn0.Name = "lblColorKbn0"
        Me.lblColorKbn0.Size = New System.Drawing.Size(72, 20)
        Me.lblColorKbn0.TabIndex = 5
        Me.lblColorKbn0.Text = "＜　緑　＞"
        '
        'lblColorKbn1
        '
        Me.lblColorKbn1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblColorKbn1.Location = New System.Drawing.Point(352, 272)
        Me.lblColorKbn1.Name = "lblColorKbn1"
        Me.lblColorKbn1.Size = New System.Drawing.Size(72, 20)
        Me.lblColorKbn1.TabIndex = 6
        Me.lblColorKbn1.Text = "＜　青　＞"
        '
        'lblColorKbn2
        '
        Me.lblColorKbn2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblColorKbn2.Location = New System.Drawing.Point(688, 272)
        Me.lblColorKbn2.Name = "lblColorKbn2"
        Me.lblColorKbn2.Size = New System.Drawing.Size(72, 20)
        Me.lblColorKbn2.TabIndex = 7
        Me.lblColorKbn2.Text = "＜　橙　＞"
        '
        'picColorKbn0
        '
        Me.picColorKbn0.BorderShadowColor = System.Drawing.Color.Empty
        Me.picColorKbn0.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.picColorKbn0.Image = resources.GetObject("picColorKbn0.Image")
        Me.picColorKbn0.Location = New System.Drawing.Point(16, 296)
        Me.picColorKbn0.Name = "picColorKbn0"
        Me.picColorKbn0.Size = New System.Drawing.Size(312, 240)
        Me.picColorKbn0.TabIndex = 8
        '
        'picColorKbn1
        '
        Me.picColorKbn1.BorderShadowColor = System.Drawing.Color.Empty
        Me.picColorKbn1.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.picColorKbn1.Image = resources.GetObject("picColorKbn1.Image")
        Me.picColorKbn1.Location = New System.Drawing.Point(352, 296)
        Me.picColorKbn1.Name = "picColorKbn1"
        Me.picColorKbn1.Size = New System.Drawing.Size(312, 240)
        Me.picColorKbn1.TabIndex = 9
        '
        'picColorKbn2
        '
        Me.picColorKbn2.BorderShadowColor = System.Drawing.Color.Empty
        Me.picColorKbn2.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.picColorKbn2.Image = resources.GetObject("picColorKbn2.Image")
        Me.picColorKbn2.Location = New System.Drawing.Point(688, 296)
        Me.picColorKbn2.Name = "picColorKbn2"
        Me.picColorKbn2.Size = New System.Drawing.Size(312, 240)
        Me.picColorKbn2.TabIndex = 10
        '
        'frmZaiMsColorSettei
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.picColorKbn2)
        Me.Controls.Add(Me.picColorKbn1)
        Me.Controls.Add(Me.picColorKbn0)
        Me.Controls.Add(Me.lblColorKbn2)
        Me.Controls.Add(Me.lblColorKbn1)
        Me.Controls.Add(Me.lblColorKbn0)
        Me.Controls.Add(Me.lblSample)
        Me.Controls.Add(Me.gpbCategoryKbn)
        Me.Name = "frmZaiMsColorSettei"
        Me.Text = "財務諸表カラー設定"
        Me.Controls.SetChildIndex(Me.gpbCategoryKbn, 0)
        Me.Controls.SetChildIndex(Me.lblSample, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.Controls.SetChildIndex(Me.lblColorKbn0, 0)
        Me.Controls.SetChildIndex(Me.lblColorKbn1, 0)
        Me.Controls.SetChildIndex(Me.lblColorKbn2, 0)
        Me.Controls.SetChildIndex(Me.picColorKbn0, 0)
        Me.Controls.SetChildIndex(Me.picColorKbn1, 0)
        Me.Controls.SetChildIndex(Me.picColorKbn2, 0)
        CType(Me.gpbCategoryKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbCategoryKbn.ResumeLayout(False)
        CType(Me.cboCategoryKbn3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboCategoryKbn2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboCategoryKbn1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboCategoryKbn0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
