<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiKbMapKeiei3DataChushutsu
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txtExportData = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.btnSansho = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.uclExportData = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlOutputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.opt5NenRendo = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optTannen = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclOutputKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlKessan = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optKessan1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKessan0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclKessan = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlZandaka = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optBumonZan = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKamokuZan = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclZandaka = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlOutputMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor()
        Me.uclExportMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        CType(Me.txtExportData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOutputKbn.SuspendLayout()
        Me.pnlKessan.SuspendLayout()
        Me.pnlZandaka.SuspendLayout()
        Me.pnlOutputMonth.SuspendLayout()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "出力開始"
        Me.uclBaseFunction.F7Enabled = False
        Me.uclBaseFunction.F8Enabled = False
        Me.uclBaseFunction.SF2KeyText = "案内前進"
        Me.uclBaseFunction.SF3KeyText = "案内後退"
        Me.uclBaseFunction.SF6Enabled = False
        Me.uclBaseFunction.SF7Enabled = False
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.Location = New System.Drawing.Point(1217, 631)
        Me.btnBaseAffirmation.Visible = False
        '
        'uclBaseFixGuide
        '
        Me.uclBaseFixGuide.UseConfirmArea = False
        '
        'txtExportData
        '
        Me.txtExportData.ControlEffect = GrapeCity.Win.Input.ControlEffect.Sunken
        Me.txtExportData.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtExportData.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtExportData.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtExportData.Location = New System.Drawing.Point(168, 56)
        Me.txtExportData.Name = "txtExportData"
        Me.txtExportData.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtExportData.Size = New System.Drawing.Size(518, 20)
        Me.txtExportData.TabIndex = 1
        '
        'btnSansho
        '
        Me.btnSansho.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnSansho.ExecuteEnterClick = False
        Me.btnSansho.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSansho.Location = New System.Drawing.Point(696, 49)
        Me.btnSansho.MoveShiftEnter = True
        Me.btnSansho.Name = "btnSansho"
        Me.btnSansho.Size = New System.Drawing.Size(88, 32)
        Me.btnSansho.TabIndex = 2
        Me.btnSansho.Text = "参照"
        Me.btnSansho.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'uclExportData
        '
        Me.uclExportData.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclExportData.Location = New System.Drawing.Point(24, 56)
        Me.uclExportData.Name = "uclExportData"
        Me.uclExportData.Size = New System.Drawing.Size(136, 20)
        Me.uclExportData.TabIndex = 0
        Me.uclExportData.TabStop = False
        Me.uclExportData.Text = "抽出データ格納先"
        '
        'pnlOutputKbn
        '
        Me.pnlOutputKbn.Controls.Add(Me.opt5NenRendo)
        Me.pnlOutputKbn.Controls.Add(Me.optTannen)
        Me.pnlOutputKbn.Controls.Add(Me.uclOutputKbn)
        Me.pnlOutputKbn.Location = New System.Drawing.Point(15, 87)
        Me.pnlOutputKbn.Name = "pnlOutputKbn"
        Me.pnlOutputKbn.Size = New System.Drawing.Size(584, 33)
        Me.pnlOutputKbn.TabIndex = 3
        '
        'opt5NenRendo
        '
        Me.opt5NenRendo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.opt5NenRendo.Location = New System.Drawing.Point(313, 7)
        Me.opt5NenRendo.Name = "opt5NenRendo"
        Me.opt5NenRendo.Size = New System.Drawing.Size(232, 24)
        Me.opt5NenRendo.TabIndex = 1
        Me.opt5NenRendo.Text = "五年連動(全社・決算月のみ)"
        '
        'optTannen
        '
        Me.optTannen.Checked = True
        Me.optTannen.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optTannen.Location = New System.Drawing.Point(153, 7)
        Me.optTannen.Name = "optTannen"
        Me.optTannen.Size = New System.Drawing.Size(132, 24)
        Me.optTannen.TabIndex = 0
        Me.optTannen.TabStop = True
        Me.optTannen.Text = "単年連月（当期）"
        '
        'uclOutputKbn
        '
        Me.uclOutputKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclOutputKbn.Location = New System.Drawing.Point(9, 8)
        Me.uclOutputKbn.Name = "uclOutputKbn"
        Me.uclOutputKbn.Size = New System.Drawing.Size(136, 20)
        Me.uclOutputKbn.TabIndex = 83
        Me.uclOutputKbn.TabStop = False
        Me.uclOutputKbn.Text = "出力区分"
        '
        'pnlKessan
        '
        Me.pnlKessan.Controls.Add(Me.optKessan1)
        Me.pnlKessan.Controls.Add(Me.optKessan0)
        Me.pnlKessan.Controls.Add(Me.uclKessan)
        Me.pnlKessan.Location = New System.Drawing.Point(15, 167)
        Me.pnlKessan.Name = "pnlKessan"
        Me.pnlKessan.Size = New System.Drawing.Size(368, 33)
        Me.pnlKessan.TabIndex = 5
        '
        'optKessan1
        '
        Me.optKessan1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKessan1.Location = New System.Drawing.Point(224, 7)
        Me.optKessan1.Name = "optKessan1"
        Me.optKessan1.Size = New System.Drawing.Size(81, 24)
        Me.optKessan1.TabIndex = 1
        Me.optKessan1.Text = "含まない"
        '
        'optKessan0
        '
        Me.optKessan0.Checked = True
        Me.optKessan0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKessan0.Location = New System.Drawing.Point(152, 7)
        Me.optKessan0.Name = "optKessan0"
        Me.optKessan0.Size = New System.Drawing.Size(58, 24)
        Me.optKessan0.TabIndex = 0
        Me.optKessan0.TabStop = True
        Me.optKessan0.Text = "含む"
        '
        'uclKessan
        '
        Me.uclKessan.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclKessan.Location = New System.Drawing.Point(9, 8)
        Me.uclKessan.Name = "uclKessan"
        Me.uclKessan.Size = New System.Drawing.Size(136, 20)
        Me.uclKessan.TabIndex = 79
        Me.uclKessan.TabStop = False
        Me.uclKessan.Text = "決算仕訳"
        '
        'pnlZandaka
        '
        Me.pnlZandaka.Controls.Add(Me.optBumonZan)
        Me.pnlZandaka.Controls.Add(Me.optKamokuZan)
        Me.pnlZandaka.Controls.Add(Me.uclZandaka)
        Me.pnlZandaka.Location = New System.Drawing.Point(15, 207)
        Me.pnlZandaka.Name = "pnlZandaka"
        Me.pnlZandaka.Size = New System.Drawing.Size(548, 33)
        Me.pnlZandaka.TabIndex = 6
        '
        'optBumonZan
        '
        Me.optBumonZan.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optBumonZan.Location = New System.Drawing.Point(313, 7)
        Me.optBumonZan.Name = "optBumonZan"
        Me.optBumonZan.Size = New System.Drawing.Size(149, 24)
        Me.optBumonZan.TabIndex = 1
        Me.optBumonZan.Text = "部門別残高を出力"
        '
        'optKamokuZan
        '
        Me.optKamokuZan.Checked = True
        Me.optKamokuZan.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKamokuZan.Location = New System.Drawing.Point(151, 7)
        Me.optKamokuZan.Name = "optKamokuZan"
        Me.optKamokuZan.Size = New System.Drawing.Size(147, 24)
        Me.optKamokuZan.TabIndex = 0
        Me.optKamokuZan.TabStop = True
        Me.optKamokuZan.Text = "科目別残高を出力"
        '
        'uclZandaka
        '
        Me.uclZandaka.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclZandaka.Location = New System.Drawing.Point(9, 8)
        Me.uclZandaka.Name = "uclZandaka"
        Me.uclZandaka.Size = New System.Drawing.Size(136, 20)
        Me.uclZandaka.TabIndex = 81
        Me.uclZandaka.TabStop = False
        Me.uclZandaka.Text = "残高種類"
        '
        'pnlOutputMonth
        '
        Me.pnlOutputMonth.Controls.Add(Me.lblMonth)
        Me.pnlOutputMonth.Controls.Add(Me.uclMonth)
        Me.pnlOutputMonth.Controls.Add(Me.uclExportMonth)
        Me.pnlOutputMonth.Location = New System.Drawing.Point(15, 127)
        Me.pnlOutputMonth.Name = "pnlOutputMonth"
        Me.pnlOutputMonth.Size = New System.Drawing.Size(236, 33)
        Me.pnlOutputMonth.TabIndex = 4
        '
        'lblMonth
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblMonth.Appearance = Appearance1
        Me.lblMonth.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMonth.Location = New System.Drawing.Point(183, 10)
        Me.lblMonth.Name = "lblMonth"
        Me.lblMonth.Size = New System.Drawing.Size(16, 16)
        Me.lblMonth.TabIndex = 74
        Me.lblMonth.Text = "月"
        '
        'uclMonth
        '
        Me.uclMonth.GuideData = Nothing
        Me.uclMonth.Location = New System.Drawing.Point(152, 7)
        Me.uclMonth.Modified = False
        Me.uclMonth.Name = "uclMonth"
        Me.uclMonth.Size = New System.Drawing.Size(24, 20)
        Me.uclMonth.TabIndex = 1
        Me.uclMonth.Value = Nothing
        '
        'uclExportMonth
        '
        Me.uclExportMonth.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclExportMonth.Location = New System.Drawing.Point(9, 8)
        Me.uclExportMonth.Name = "uclExportMonth"
        Me.uclExportMonth.Size = New System.Drawing.Size(136, 20)
        Me.uclExportMonth.TabIndex = 73
        Me.uclExportMonth.TabStop = False
        Me.uclExportMonth.Text = "出力月"
        '
        'frmZaiKbMapKeiei3DataChushutsu
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.pnlOutputMonth)
        Me.Controls.Add(Me.pnlZandaka)
        Me.Controls.Add(Me.pnlKessan)
        Me.Controls.Add(Me.pnlOutputKbn)
        Me.Controls.Add(Me.btnSansho)
        Me.Controls.Add(Me.txtExportData)
        Me.Controls.Add(Me.uclExportData)
        Me.FormID = "frmZaiKbMapKeiei3DataChushutsu"
        Me.Name = "frmZaiKbMapKeiei3DataChushutsu"
        Me.SubModeUseExclusionUserID = True
        Me.Text = "ＭＡＰ経営シミュレーション＋データ出力"
        Me.UseConfirmArea = False
        Me.UseExclusion = True
        Me.Controls.SetChildIndex(Me.uclExportData, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.Controls.SetChildIndex(Me.txtExportData, 0)
        Me.Controls.SetChildIndex(Me.btnSansho, 0)
        Me.Controls.SetChildIndex(Me.pnlOutputKbn, 0)
        Me.Controls.SetChildIndex(Me.pnlKessan, 0)
        Me.Controls.SetChildIndex(Me.pnlZandaka, 0)
        Me.Controls.SetChildIndex(Me.pnlOutputMonth, 0)
        CType(Me.txtExportData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOutputKbn.ResumeLayout(False)
        Me.pnlKessan.ResumeLayout(False)
        Me.pnlZandaka.ResumeLayout(False)
        Me.pnlOutputMonth.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Private WithEvents btnSansho As Framework.UI.JalnorexButton
    Private WithEvents txtExportData As Framework.UI.JalnorexTextEditor
    Private WithEvents uclExportData As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlOutputKbn As Framework.UI.JalnorexPanel
    Friend WithEvents optTannen As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclOutputKbn As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlKessan As Framework.UI.JalnorexPanel
    Friend WithEvents pnlZandaka As Framework.UI.JalnorexPanel
    Friend WithEvents uclZandaka As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents opt5NenRendo As Framework.UI.JalnorexRadioButton
    Friend WithEvents optKessan1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optKessan0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclKessan As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents optBumonZan As Framework.UI.JalnorexRadioButton
    Friend WithEvents optKamokuZan As Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlOutputMonth As Framework.UI.JalnorexPanel
    Friend WithEvents lblMonth As Framework.UI.JalnorexLabel
    Friend WithEvents uclMonth As Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents uclExportMonth As Fw.UI.ZaiFwEqualLayoutWithColon
End Class
