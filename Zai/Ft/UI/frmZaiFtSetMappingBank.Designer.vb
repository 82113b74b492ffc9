<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiFtSetMappingBank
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

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.btnOK = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.btnCancel = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.lblTitle = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.lblCategory = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.cboCategory = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        Me.lblGenre = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.gpbConditions = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.cboGenre = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        Me.txtPlaceName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.lblPlaceConditions = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.cboPlaceConditions = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        Me.lblPlaceName = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.gpbSettingContents = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.txtTekiyo = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTekiyoTextEditor()
        Me.uclBumon = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor()
        Me.lblBumon = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclKamokuHojo = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor()
        Me.lblTekiyoConditions = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.cboTekiyoConditions = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        Me.lblTekiyo = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.lblKamokuHojo = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        CType(Me.cboCategory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbConditions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbConditions.SuspendLayout()
        CType(Me.cboGenre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPlaceName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPlaceConditions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbSettingContents, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSettingContents.SuspendLayout()
        CType(Me.cboTekiyoConditions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnOK.ExecuteEnterClick = False
        Me.btnOK.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnOK.Location = New System.Drawing.Point(291, 357)
        Me.btnOK.MoveShiftEnter = True
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 32)
        Me.btnOK.TabIndex = 3
        Me.btnOK.Text = "ＯＫ"
        Me.btnOK.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ExecuteEnterClick = False
        Me.btnCancel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(395, 357)
        Me.btnCancel.MoveShiftEnter = True
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 32)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblTitle
        '
        Me.lblTitle.Location = New System.Drawing.Point(16, 16)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(292, 20)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.TabStop = False
        Me.lblTitle.Text = "現在の仕訳を科目マッピング設定に追加します"
        '
        'lblCategory
        '
        Me.lblCategory.Location = New System.Drawing.Point(6, 19)
        Me.lblCategory.Name = "lblCategory"
        Me.lblCategory.Size = New System.Drawing.Size(110, 20)
        Me.lblCategory.TabIndex = 2
        Me.lblCategory.TabStop = False
        Me.lblCategory.Text = "カテゴリ"
        '
        'cboCategory
        '
        Me.cboCategory.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.cboCategory.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCategory.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboCategory.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "通信", Nothing, "通信", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, Nothing, Nothing, "貸方", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboCategory.Location = New System.Drawing.Point(122, 19)
        Me.cboCategory.MaxDropDownItems = 15
        Me.cboCategory.MaxLength = 20
        Me.cboCategory.Name = "cboCategory"
        Me.cboCategory.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.cboCategory.Size = New System.Drawing.Size(292, 20)
        Me.cboCategory.TabIndex = 0
        Me.cboCategory.Value = ""
        '
        'lblGenre
        '
        Me.lblGenre.Location = New System.Drawing.Point(6, 45)
        Me.lblGenre.Name = "lblGenre"
        Me.lblGenre.Size = New System.Drawing.Size(110, 20)
        Me.lblGenre.TabIndex = 68
        Me.lblGenre.TabStop = False
        Me.lblGenre.Text = "ジャンル"
        '
        'gpbConditions
        '
        Me.gpbConditions.Controls.Add(Me.cboGenre)
        Me.gpbConditions.Controls.Add(Me.txtPlaceName)
        Me.gpbConditions.Controls.Add(Me.lblPlaceConditions)
        Me.gpbConditions.Controls.Add(Me.cboPlaceConditions)
        Me.gpbConditions.Controls.Add(Me.lblPlaceName)
        Me.gpbConditions.Controls.Add(Me.lblCategory)
        Me.gpbConditions.Controls.Add(Me.cboCategory)
        Me.gpbConditions.Controls.Add(Me.lblGenre)
        Me.gpbConditions.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbConditions.HeaderAppearance = Appearance1
        Me.gpbConditions.Location = New System.Drawing.Point(16, 42)
        Me.gpbConditions.Name = "gpbConditions"
        Me.gpbConditions.Size = New System.Drawing.Size(454, 145)
        Me.gpbConditions.TabIndex = 1
        Me.gpbConditions.Text = "データ条件"
        '
        'cboGenre
        '
        Me.cboGenre.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.cboGenre.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboGenre.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboGenre.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "携帯電話料金", Nothing, "通信", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, Nothing, Nothing, "貸方", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboGenre.Location = New System.Drawing.Point(122, 45)
        Me.cboGenre.MaxDropDownItems = 15
        Me.cboGenre.MaxLength = 20
        Me.cboGenre.Name = "cboGenre"
        Me.cboGenre.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.cboGenre.Size = New System.Drawing.Size(292, 20)
        Me.cboGenre.TabIndex = 1
        Me.cboGenre.Value = ""
        '
        'txtPlaceName
        '
        Me.txtPlaceName.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtPlaceName.Location = New System.Drawing.Point(122, 71)
        Me.txtPlaceName.MaxLength = 200
        Me.txtPlaceName.Multiline = True
        Me.txtPlaceName.Name = "txtPlaceName"
        Me.txtPlaceName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtPlaceName.Size = New System.Drawing.Size(292, 36)
        Me.txtPlaceName.TabIndex = 2
        '
        'lblPlaceConditions
        '
        Me.lblPlaceConditions.Location = New System.Drawing.Point(6, 113)
        Me.lblPlaceConditions.Name = "lblPlaceConditions"
        Me.lblPlaceConditions.Size = New System.Drawing.Size(110, 20)
        Me.lblPlaceConditions.TabIndex = 75
        Me.lblPlaceConditions.TabStop = False
        Me.lblPlaceConditions.Text = "お店名称条件"
        '
        'cboPlaceConditions
        '
        Me.cboPlaceConditions.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.cboPlaceConditions.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPlaceConditions.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboPlaceConditions.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, Nothing, Nothing, Nothing, System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "含む", Nothing, "含む", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "前方が一致", Nothing, "前方が一致", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "後方が一致", Nothing, "後方が一致", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "完全一致", Nothing, "完全一致", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboPlaceConditions.Location = New System.Drawing.Point(122, 113)
        Me.cboPlaceConditions.MaxLength = 20
        Me.cboPlaceConditions.Name = "cboPlaceConditions"
        Me.cboPlaceConditions.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.cboPlaceConditions.Size = New System.Drawing.Size(154, 20)
        Me.cboPlaceConditions.TabIndex = 3
        Me.cboPlaceConditions.Value = ""
        '
        'lblPlaceName
        '
        Me.lblPlaceName.Location = New System.Drawing.Point(6, 71)
        Me.lblPlaceName.Name = "lblPlaceName"
        Me.lblPlaceName.Size = New System.Drawing.Size(110, 20)
        Me.lblPlaceName.TabIndex = 72
        Me.lblPlaceName.TabStop = False
        Me.lblPlaceName.Text = "お店名称"
        '
        'gpbSettingContents
        '
        Me.gpbSettingContents.Controls.Add(Me.txtTekiyo)
        Me.gpbSettingContents.Controls.Add(Me.uclBumon)
        Me.gpbSettingContents.Controls.Add(Me.lblBumon)
        Me.gpbSettingContents.Controls.Add(Me.uclKamokuHojo)
        Me.gpbSettingContents.Controls.Add(Me.lblTekiyoConditions)
        Me.gpbSettingContents.Controls.Add(Me.cboTekiyoConditions)
        Me.gpbSettingContents.Controls.Add(Me.lblTekiyo)
        Me.gpbSettingContents.Controls.Add(Me.lblKamokuHojo)
        Me.gpbSettingContents.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpbSettingContents.HeaderAppearance = Appearance2
        Me.gpbSettingContents.Location = New System.Drawing.Point(16, 193)
        Me.gpbSettingContents.Name = "gpbSettingContents"
        Me.gpbSettingContents.Size = New System.Drawing.Size(454, 152)
        Me.gpbSettingContents.TabIndex = 2
        Me.gpbSettingContents.Text = "設定内容"
        '
        'txtTekiyo
        '
        Me.txtTekiyo.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.txtTekiyo.FocusForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTekiyo.Location = New System.Drawing.Point(122, 74)
        Me.txtTekiyo.Modified = False
        Me.txtTekiyo.Name = "txtTekiyo"
        Me.txtTekiyo.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.txtTekiyo.Size = New System.Drawing.Size(292, 36)
        Me.txtTekiyo.TabIndex = 2
        '
        'uclBumon
        '
        Me.uclBumon.BumonLevel = 0
        Me.uclBumon.GuideData = Nothing
        Me.uclBumon.IsNinniShukeisaki = False
        Me.uclBumon.IsProject = True
        Me.uclBumon.Location = New System.Drawing.Point(122, 48)
        Me.uclBumon.MessageID = "Zai_Err_BumonProjectCode"
        Me.uclBumon.Modified = False
        Me.uclBumon.Name = "uclBumon"
        Me.uclBumon.Size = New System.Drawing.Size(40, 20)
        Me.uclBumon.TabIndex = 1
        '
        'lblBumon
        '
        Me.lblBumon.Location = New System.Drawing.Point(6, 48)
        Me.lblBumon.Name = "lblBumon"
        Me.lblBumon.Size = New System.Drawing.Size(110, 20)
        Me.lblBumon.TabIndex = 77
        Me.lblBumon.TabStop = False
        Me.lblBumon.Text = "部門"
        '
        'uclKamokuHojo
        '
        Me.uclKamokuHojo.HojoGuideData = Nothing
        Me.uclKamokuHojo.HojoModified = False
        Me.uclKamokuHojo.IsHiddenCodePlaceholder = False
        Me.uclKamokuHojo.KamokuGuideData = Nothing
        Me.uclKamokuHojo.KamokuModified = False
        Me.uclKamokuHojo.Location = New System.Drawing.Point(122, 22)
        Me.uclKamokuHojo.Name = "uclKamokuHojo"
        Me.uclKamokuHojo.Size = New System.Drawing.Size(96, 20)
        Me.uclKamokuHojo.TabIndex = 0
        '
        'lblTekiyoConditions
        '
        Me.lblTekiyoConditions.Location = New System.Drawing.Point(6, 116)
        Me.lblTekiyoConditions.Name = "lblTekiyoConditions"
        Me.lblTekiyoConditions.Size = New System.Drawing.Size(110, 20)
        Me.lblTekiyoConditions.TabIndex = 75
        Me.lblTekiyoConditions.TabStop = False
        Me.lblTekiyoConditions.Text = "摘要設定条件"
        '
        'cboTekiyoConditions
        '
        Me.cboTekiyoConditions.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.cboTekiyoConditions.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTekiyoConditions.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboTekiyoConditions.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, Nothing, Nothing, Nothing, System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "摘要に 指定文字 を設定する", Nothing, "摘要に 指定文字 を設定する", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "摘要に 指定文字＋お店名 を設定する", Nothing, "摘要に 指定文字＋お店名 を設定する", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "摘要に お店名＋指定文字 を設定する", Nothing, "摘要に お店名＋指定文字 を設定する", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboTekiyoConditions.Location = New System.Drawing.Point(122, 115)
        Me.cboTekiyoConditions.MaxLength = 20
        Me.cboTekiyoConditions.Name = "cboTekiyoConditions"
        Me.cboTekiyoConditions.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.cboTekiyoConditions.Size = New System.Drawing.Size(292, 20)
        Me.cboTekiyoConditions.TabIndex = 3
        Me.cboTekiyoConditions.Value = ""
        '
        'lblTekiyo
        '
        Me.lblTekiyo.Location = New System.Drawing.Point(6, 74)
        Me.lblTekiyo.Name = "lblTekiyo"
        Me.lblTekiyo.Size = New System.Drawing.Size(110, 20)
        Me.lblTekiyo.TabIndex = 72
        Me.lblTekiyo.TabStop = False
        Me.lblTekiyo.Text = "摘要"
        '
        'lblKamokuHojo
        '
        Me.lblKamokuHojo.Location = New System.Drawing.Point(6, 22)
        Me.lblKamokuHojo.Name = "lblKamokuHojo"
        Me.lblKamokuHojo.Size = New System.Drawing.Size(110, 20)
        Me.lblKamokuHojo.TabIndex = 68
        Me.lblKamokuHojo.TabStop = False
        Me.lblKamokuHojo.Text = "科目"
        '
        'frmZaiFtSetMappingBank
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(493, 397)
        Me.Controls.Add(Me.gpbSettingContents)
        Me.Controls.Add(Me.gpbConditions)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmZaiFtSetMappingBank"
        Me.Text = "科目マッピング設定登録"
        CType(Me.cboCategory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbConditions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbConditions.ResumeLayout(False)
        CType(Me.cboGenre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPlaceName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPlaceConditions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbSettingContents, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSettingContents.ResumeLayout(False)
        CType(Me.cboTekiyoConditions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnOK As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Friend WithEvents btnCancel As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Friend WithEvents lblTitle As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblCategory As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblGenre As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents gpbConditions As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblPlaceConditions As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents cboPlaceConditions As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    Friend WithEvents lblPlaceName As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents gpbSettingContents As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents uclBumon As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor
    Friend WithEvents lblBumon As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclKamokuHojo As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor
    Friend WithEvents lblTekiyoConditions As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents cboTekiyoConditions As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    Friend WithEvents lblTekiyo As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblKamokuHojo As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents txtPlaceName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtTekiyo As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTekiyoTextEditor
    Private WithEvents cboGenre As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    Private WithEvents cboCategory As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
End Class
