Partial Class frmZaiSpCodeKbnSettei
    Inherits Jalnorex.Ixvorio.Framework.UI.FormBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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
    Private WithEvents btnOK As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Private WithEvents btnCancel As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Private WithEvents gpbDataKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Private WithEvents gpdMeisaiGokeiKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Private WithEvents lblFromToKamokuHojoCode As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Private WithEvents gpbKessanShiwake As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Private WithEvents optDataKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Private WithEvents optDataKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Private WithEvents optDataKbn2 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Private WithEvents optDataKbn3 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Private WithEvents optKessanShiwake0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Private WithEvents optKessanShiwake1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Private WithEvents optMeisaiGokeiKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Private WithEvents optMeisaiGokeiKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Private WithEvents optMeisaiGokeiKbn2 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Private WithEvents uclkamokuCodeHani As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblHojoCodeTo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblHojoCodeFrom As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtHojoKamokuTo As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtHojoKamokuFrom As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtKanjoKamokuFrom As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtKanjoKamokuTo As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.gpbDataKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.optDataKbn3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optDataKbn2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optDataKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optDataKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.uclkamokuCodeHani = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.gpdMeisaiGokeiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.optMeisaiGokeiKbn2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optMeisaiGokeiKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optMeisaiGokeiKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.lblFromToKamokuHojoCode = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.btnOK = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton
        Me.btnCancel = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton
        Me.gpbKessanShiwake = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.optKessanShiwake1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optKessanShiwake0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.lblHojoCodeTo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblHojoCodeFrom = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtHojoKamokuTo = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtHojoKamokuFrom = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtKanjoKamokuFrom = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtKanjoKamokuTo = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        CType(Me.gpbDataKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbDataKbn.SuspendLayout()
        CType(Me.gpdMeisaiGokeiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpdMeisaiGokeiKbn.SuspendLayout()
        CType(Me.gpbKessanShiwake, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKessanShiwake.SuspendLayout()
        CType(Me.txtHojoKamokuTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojoKamokuFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKanjoKamokuFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKanjoKamokuTo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gpbDataKbn
        '
        Me.gpbDataKbn.Controls.Add(Me.optDataKbn3)
        Me.gpbDataKbn.Controls.Add(Me.optDataKbn2)
        Me.gpbDataKbn.Controls.Add(Me.optDataKbn1)
        Me.gpbDataKbn.Controls.Add(Me.optDataKbn0)
        Me.gpbDataKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance22.ForeColor = System.Drawing.Color.Blue
        Me.gpbDataKbn.HeaderAppearance = Appearance22
        Me.gpbDataKbn.Location = New System.Drawing.Point(16, 16)
        Me.gpbDataKbn.Name = "gpbDataKbn"
        Me.gpbDataKbn.Size = New System.Drawing.Size(352, 56)
        Me.gpbDataKbn.TabIndex = 0
        Me.gpbDataKbn.Text = "データ区分"
        '
        'optDataKbn3
        '
        Me.optDataKbn3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optDataKbn3.Location = New System.Drawing.Point(256, 24)
        Me.optDataKbn3.Name = "optDataKbn3"
        Me.optDataKbn3.Size = New System.Drawing.Size(88, 24)
        Me.optDataKbn3.TabIndex = 3
        Me.optDataKbn3.Text = "資金繰り"
        '
        'optDataKbn2
        '
        Me.optDataKbn2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optDataKbn2.Location = New System.Drawing.Point(168, 24)
        Me.optDataKbn2.Name = "optDataKbn2"
        Me.optDataKbn2.Size = New System.Drawing.Size(88, 24)
        Me.optDataKbn2.TabIndex = 2
        Me.optDataKbn2.Text = "補助科目"
        '
        'optDataKbn1
        '
        Me.optDataKbn1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optDataKbn1.Location = New System.Drawing.Point(104, 24)
        Me.optDataKbn1.Name = "optDataKbn1"
        Me.optDataKbn1.Size = New System.Drawing.Size(56, 24)
        Me.optDataKbn1.TabIndex = 1
        Me.optDataKbn1.Text = "部門"
        '
        'optDataKbn0
        '
        Me.optDataKbn0.Checked = True
        Me.optDataKbn0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optDataKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optDataKbn0.Name = "optDataKbn0"
        Me.optDataKbn0.Size = New System.Drawing.Size(88, 24)
        Me.optDataKbn0.TabIndex = 0
        Me.optDataKbn0.TabStop = True
        Me.optDataKbn0.Text = "勘定科目"
        '
        'uclkamokuCodeHani
        '
        Me.uclkamokuCodeHani.Location = New System.Drawing.Point(16, 80)
        Me.uclkamokuCodeHani.Name = "uclkamokuCodeHani"
        Me.uclkamokuCodeHani.Size = New System.Drawing.Size(140, 20)
        Me.uclkamokuCodeHani.TabIndex = 1
        Me.uclkamokuCodeHani.TabStop = False
        Me.uclkamokuCodeHani.Text = "補助コード範囲"
        '
        'gpdMeisaiGokeiKbn
        '
        Me.gpdMeisaiGokeiKbn.Controls.Add(Me.optMeisaiGokeiKbn2)
        Me.gpdMeisaiGokeiKbn.Controls.Add(Me.optMeisaiGokeiKbn1)
        Me.gpdMeisaiGokeiKbn.Controls.Add(Me.optMeisaiGokeiKbn0)
        Me.gpdMeisaiGokeiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance23.ForeColor = System.Drawing.Color.Blue
        Me.gpdMeisaiGokeiKbn.HeaderAppearance = Appearance23
        Me.gpdMeisaiGokeiKbn.Location = New System.Drawing.Point(16, 176)
        Me.gpdMeisaiGokeiKbn.Name = "gpdMeisaiGokeiKbn"
        Me.gpdMeisaiGokeiKbn.Size = New System.Drawing.Size(328, 56)
        Me.gpdMeisaiGokeiKbn.TabIndex = 9
        Me.gpdMeisaiGokeiKbn.Text = "明細/合計区分"
        '
        'optMeisaiGokeiKbn2
        '
        Me.optMeisaiGokeiKbn2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optMeisaiGokeiKbn2.Location = New System.Drawing.Point(216, 24)
        Me.optMeisaiGokeiKbn2.Name = "optMeisaiGokeiKbn2"
        Me.optMeisaiGokeiKbn2.Size = New System.Drawing.Size(96, 24)
        Me.optMeisaiGokeiKbn2.TabIndex = 2
        Me.optMeisaiGokeiKbn2.Text = "明細/合計"
        '
        'optMeisaiGokeiKbn1
        '
        Me.optMeisaiGokeiKbn1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optMeisaiGokeiKbn1.Location = New System.Drawing.Point(112, 24)
        Me.optMeisaiGokeiKbn1.Name = "optMeisaiGokeiKbn1"
        Me.optMeisaiGokeiKbn1.Size = New System.Drawing.Size(88, 24)
        Me.optMeisaiGokeiKbn1.TabIndex = 1
        Me.optMeisaiGokeiKbn1.Text = "合計のみ"
        '
        'optMeisaiGokeiKbn0
        '
        Me.optMeisaiGokeiKbn0.Checked = True
        Me.optMeisaiGokeiKbn0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optMeisaiGokeiKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optMeisaiGokeiKbn0.Name = "optMeisaiGokeiKbn0"
        Me.optMeisaiGokeiKbn0.Size = New System.Drawing.Size(88, 24)
        Me.optMeisaiGokeiKbn0.TabIndex = 0
        Me.optMeisaiGokeiKbn0.TabStop = True
        Me.optMeisaiGokeiKbn0.Text = "明細のみ"
        '
        'lblFromToKamokuHojoCode
        '
        Me.lblFromToKamokuHojoCode.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFromToKamokuHojoCode.Location = New System.Drawing.Point(256, 82)
        Me.lblFromToKamokuHojoCode.Name = "lblFromToKamokuHojoCode"
        Me.lblFromToKamokuHojoCode.Size = New System.Drawing.Size(16, 16)
        Me.lblFromToKamokuHojoCode.TabIndex = 6
        Me.lblFromToKamokuHojoCode.Text = "～"
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnOK.ExecuteEnterClick = False
        Me.btnOK.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnOK.Location = New System.Drawing.Point(184, 240)
        Me.btnOK.MoveShiftEnter = True
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 32)
        Me.btnOK.TabIndex = 10
        Me.btnOK.Text = "OK"
        Me.btnOK.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnCancel.ExecuteEnterClick = False
        Me.btnCancel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(280, 240)
        Me.btnCancel.MoveShiftEnter = True
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 32)
        Me.btnCancel.TabIndex = 11
        Me.btnCancel.Text = "ｷｬﾝｾﾙ"
        Me.btnCancel.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'gpbKessanShiwake
        '
        Me.gpbKessanShiwake.Controls.Add(Me.optKessanShiwake1)
        Me.gpbKessanShiwake.Controls.Add(Me.optKessanShiwake0)
        Me.gpbKessanShiwake.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance24.ForeColor = System.Drawing.Color.Blue
        Me.gpbKessanShiwake.HeaderAppearance = Appearance24
        Me.gpbKessanShiwake.Location = New System.Drawing.Point(16, 112)
        Me.gpbKessanShiwake.Name = "gpbKessanShiwake"
        Me.gpbKessanShiwake.Size = New System.Drawing.Size(216, 56)
        Me.gpbKessanShiwake.TabIndex = 8
        Me.gpbKessanShiwake.Text = "決算仕訳"
        '
        'optKessanShiwake1
        '
        Me.optKessanShiwake1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKessanShiwake1.Location = New System.Drawing.Point(112, 24)
        Me.optKessanShiwake1.Name = "optKessanShiwake1"
        Me.optKessanShiwake1.Size = New System.Drawing.Size(88, 24)
        Me.optKessanShiwake1.TabIndex = 1
        Me.optKessanShiwake1.Text = "含まない"
        '
        'optKessanShiwake0
        '
        Me.optKessanShiwake0.Checked = True
        Me.optKessanShiwake0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKessanShiwake0.Location = New System.Drawing.Point(16, 24)
        Me.optKessanShiwake0.Name = "optKessanShiwake0"
        Me.optKessanShiwake0.Size = New System.Drawing.Size(56, 24)
        Me.optKessanShiwake0.TabIndex = 0
        Me.optKessanShiwake0.TabStop = True
        Me.optKessanShiwake0.Text = "含む"
        '
        'lblHojoCodeTo
        '
        Me.lblHojoCodeTo.Location = New System.Drawing.Point(312, 85)
        Me.lblHojoCodeTo.Name = "lblHojoCodeTo"
        Me.lblHojoCodeTo.Size = New System.Drawing.Size(14, 16)
        Me.lblHojoCodeTo.TabIndex = 9
        Me.lblHojoCodeTo.Text = "－"
        '
        'lblHojoCodeFrom
        '
        Me.lblHojoCodeFrom.Location = New System.Drawing.Point(200, 85)
        Me.lblHojoCodeFrom.Name = "lblHojoCodeFrom"
        Me.lblHojoCodeFrom.Size = New System.Drawing.Size(14, 16)
        Me.lblHojoCodeFrom.TabIndex = 12
        Me.lblHojoCodeFrom.Text = "－"
        '
        'txtHojoKamokuTo
        '
        Me.txtHojoKamokuTo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojoKamokuTo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojoKamokuTo.Format = "Aa9"
        Me.txtHojoKamokuTo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtHojoKamokuTo.Location = New System.Drawing.Point(327, 80)
        Me.txtHojoKamokuTo.MaxLength = 3
        Me.txtHojoKamokuTo.Name = "txtHojoKamokuTo"
        Me.txtHojoKamokuTo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojoKamokuTo.Size = New System.Drawing.Size(40, 20)
        Me.txtHojoKamokuTo.TabIndex = 7
        '
        'txtHojoKamokuFrom
        '
        Me.txtHojoKamokuFrom.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojoKamokuFrom.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojoKamokuFrom.Format = "Aa9"
        Me.txtHojoKamokuFrom.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtHojoKamokuFrom.Location = New System.Drawing.Point(215, 80)
        Me.txtHojoKamokuFrom.MaxLength = 3
        Me.txtHojoKamokuFrom.Name = "txtHojoKamokuFrom"
        Me.txtHojoKamokuFrom.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojoKamokuFrom.Size = New System.Drawing.Size(40, 20)
        Me.txtHojoKamokuFrom.TabIndex = 5
        '
        'txtKanjoKamokuFrom
        '
        Me.txtKanjoKamokuFrom.AllowSpace = GrapeCity.Win.Input.AllowSpace.None
        Me.txtKanjoKamokuFrom.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKanjoKamokuFrom.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKanjoKamokuFrom.Format = "9"
        Me.txtKanjoKamokuFrom.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKanjoKamokuFrom.Location = New System.Drawing.Point(160, 80)
        Me.txtKanjoKamokuFrom.MaxLength = 4
        Me.txtKanjoKamokuFrom.Name = "txtKanjoKamokuFrom"
        Me.txtKanjoKamokuFrom.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKanjoKamokuFrom.Size = New System.Drawing.Size(40, 20)
        Me.txtKanjoKamokuFrom.TabIndex = 4
        '
        'txtKanjoKamokuTo
        '
        Me.txtKanjoKamokuTo.AllowSpace = GrapeCity.Win.Input.AllowSpace.None
        Me.txtKanjoKamokuTo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKanjoKamokuTo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKanjoKamokuTo.Format = "9"
        Me.txtKanjoKamokuTo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKanjoKamokuTo.Location = New System.Drawing.Point(272, 80)
        Me.txtKanjoKamokuTo.MaxLength = 4
        Me.txtKanjoKamokuTo.Name = "txtKanjoKamokuTo"
        Me.txtKanjoKamokuTo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKanjoKamokuTo.Size = New System.Drawing.Size(40, 20)
        Me.txtKanjoKamokuTo.TabIndex = 6
        '
        'frmZaiSpCodeKbnSettei
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(384, 286)
        Me.Controls.Add(Me.txtKanjoKamokuTo)
        Me.Controls.Add(Me.txtKanjoKamokuFrom)
        Me.Controls.Add(Me.txtHojoKamokuFrom)
        Me.Controls.Add(Me.txtHojoKamokuTo)
        Me.Controls.Add(Me.lblHojoCodeFrom)
        Me.Controls.Add(Me.lblHojoCodeTo)
        Me.Controls.Add(Me.gpbKessanShiwake)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.lblFromToKamokuHojoCode)
        Me.Controls.Add(Me.gpdMeisaiGokeiKbn)
        Me.Controls.Add(Me.uclkamokuCodeHani)
        Me.Controls.Add(Me.gpbDataKbn)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IsModalDialog = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmZaiSpCodeKbnSettei"
        Me.Text = "データ区分設定"
        CType(Me.gpbDataKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbDataKbn.ResumeLayout(False)
        CType(Me.gpdMeisaiGokeiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpdMeisaiGokeiKbn.ResumeLayout(False)
        CType(Me.gpbKessanShiwake, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKessanShiwake.ResumeLayout(False)
        CType(Me.txtHojoKamokuTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojoKamokuFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKanjoKamokuFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKanjoKamokuTo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
