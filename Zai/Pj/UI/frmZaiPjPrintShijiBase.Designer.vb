Partial Class frmZaiPjPrintShijiBase
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナに必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.pnlOutputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.uclOutputKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.optOutputKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optOutputKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.pnlOutputMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.uclOutputMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.lblToOutputMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFromToOutputMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFromOutputMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.uclToOutputMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
        Me.uclFromOutputMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
        Me.pnlKessanShiwake = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.uclKessanShiwake = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.optKessanShiwake0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optKessanShiwake1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.pnlKingakuTanni = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.uclKingakuTanni = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.optKingakuTanni1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optKingakuTanni0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.pnlOutputTarget = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.uclOutputTarget = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.optOutputTarget2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optOutputTarget0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optOutputTarget1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.gpbProjectHani = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.uclToProjectCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor
        Me.lblFromToProjectHani = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtFromProjectName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtToProjectName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.uclFromProjectCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor
        Me.gpbBumonHani = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.txtFromBumonName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.uclFromBumonCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor
        Me.txtToBumonName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.uclToBumonCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor
        Me.lblFromToBumonHanni = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.gpbKanseiProjectOutput = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.pnlSakuhyoTsukiOnly = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.lblSakuhyoTsukiOnly = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.uclSakuhyoTsukiOnly = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.optSakuhyoTsukiOnly0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optSakuhyoTsukiOnly1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.pnlTokiHasseiGakuOnly = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optTokiHasseiGakuOnly0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optTokiHasseiGakuOnly1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.lblTokiHasseiGakuOnly = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.uclTokiHasseiGakuOnly = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.pnlOutputShurui.SuspendLayout()
        Me.pnlPrintShurui.SuspendLayout()
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDuplex.SuspendLayout()
        Me.JalnorexPanel1.SuspendLayout()
        Me.pnlOutputKbn.SuspendLayout()
        Me.pnlOutputMonth.SuspendLayout()
        Me.pnlKessanShiwake.SuspendLayout()
        Me.pnlKingakuTanni.SuspendLayout()
        Me.pnlOutputTarget.SuspendLayout()
        CType(Me.gpbProjectHani, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbProjectHani.SuspendLayout()
        CType(Me.txtFromProjectName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtToProjectName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbBumonHani, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbBumonHani.SuspendLayout()
        CType(Me.txtFromBumonName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtToBumonName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbKanseiProjectOutput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKanseiProjectOutput.SuspendLayout()
        Me.pnlSakuhyoTsukiOnly.SuspendLayout()
        Me.pnlTokiHasseiGakuOnly.SuspendLayout()
        Me.SuspendLayout()
        '
        'JalnorexPanel2
        '
        Me.JalnorexPanel2.Size = New System.Drawing.Size(524, 72)
        Me.JalnorexPanel2.TabIndex = 13
        '
        'optDirectPrint
        '
        Me.optDirectPrint.Checked = False
        Me.optDirectPrint.TabStop = False
        '
        'optFormPrint
        '
        Me.optFormPrint.Checked = True
        Me.optFormPrint.TabStop = True
        '
        'pnlPrintShurui
        '
        Me.pnlPrintShurui.Location = New System.Drawing.Point(528, 496)
        Me.pnlPrintShurui.Visible = False
        '
        'btnAllSelect
        '
        Me.btnAllSelect.TabIndex = 11
        '
        'btnAllClear
        '
        Me.btnAllClear.TabIndex = 12
        '
        'pnlDuplex
        '
        Me.pnlDuplex.Location = New System.Drawing.Point(528, 528)
        Me.pnlDuplex.Visible = False
        '
        'JalnorexPanel1
        '
        Me.JalnorexPanel1.Location = New System.Drawing.Point(5, 171)
        Me.JalnorexPanel1.TabIndex = 2
        '
        'uclFunction
        '
        Me.uclFunction.SF12KeyText = "全終了"
        '
        'uclHeader
        '
        Me.uclHeader.IsDisplayBtnTodokede = True
        '
        'pnlOutputKbn
        '
        Me.pnlOutputKbn.Controls.Add(Me.uclOutputKbn)
        Me.pnlOutputKbn.Controls.Add(Me.optOutputKbn0)
        Me.pnlOutputKbn.Controls.Add(Me.optOutputKbn1)
        Me.pnlOutputKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlOutputKbn.Location = New System.Drawing.Point(5, 200)
        Me.pnlOutputKbn.Name = "pnlOutputKbn"
        Me.pnlOutputKbn.Size = New System.Drawing.Size(480, 28)
        Me.pnlOutputKbn.TabIndex = 3
        '
        'uclOutputKbn
        '
        Me.uclOutputKbn.Location = New System.Drawing.Point(4, 2)
        Me.uclOutputKbn.Name = "uclOutputKbn"
        Me.uclOutputKbn.Size = New System.Drawing.Size(125, 24)
        Me.uclOutputKbn.TabIndex = 13
        Me.uclOutputKbn.TabStop = False
        Me.uclOutputKbn.Text = "出力区分"
        '
        'optOutputKbn0
        '
        Me.optOutputKbn0.Checked = True
        Me.optOutputKbn0.Location = New System.Drawing.Point(132, 2)
        Me.optOutputKbn0.Name = "optOutputKbn0"
        Me.optOutputKbn0.Size = New System.Drawing.Size(56, 24)
        Me.optOutputKbn0.TabIndex = 0
        Me.optOutputKbn0.TabStop = True
        Me.optOutputKbn0.Text = "当期"
        '
        'optOutputKbn1
        '
        Me.optOutputKbn1.Location = New System.Drawing.Point(216, 2)
        Me.optOutputKbn1.Name = "optOutputKbn1"
        Me.optOutputKbn1.Size = New System.Drawing.Size(56, 24)
        Me.optOutputKbn1.TabIndex = 1
        Me.optOutputKbn1.Text = "翌期"
        '
        'pnlOutputMonth
        '
        Me.pnlOutputMonth.Controls.Add(Me.uclOutputMonth)
        Me.pnlOutputMonth.Controls.Add(Me.lblToOutputMonth)
        Me.pnlOutputMonth.Controls.Add(Me.lblFromToOutputMonth)
        Me.pnlOutputMonth.Controls.Add(Me.lblFromOutputMonth)
        Me.pnlOutputMonth.Controls.Add(Me.uclToOutputMonth)
        Me.pnlOutputMonth.Controls.Add(Me.uclFromOutputMonth)
        Me.pnlOutputMonth.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlOutputMonth.Location = New System.Drawing.Point(5, 229)
        Me.pnlOutputMonth.Name = "pnlOutputMonth"
        Me.pnlOutputMonth.Size = New System.Drawing.Size(480, 28)
        Me.pnlOutputMonth.TabIndex = 4
        '
        'uclOutputMonth
        '
        Me.uclOutputMonth.Location = New System.Drawing.Point(4, 2)
        Me.uclOutputMonth.Name = "uclOutputMonth"
        Me.uclOutputMonth.Size = New System.Drawing.Size(125, 24)
        Me.uclOutputMonth.TabIndex = 13
        Me.uclOutputMonth.TabStop = False
        Me.uclOutputMonth.Text = "出力月"
        '
        'lblToOutputMonth
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblToOutputMonth.Appearance = Appearance1
        Me.lblToOutputMonth.Location = New System.Drawing.Point(240, 3)
        Me.lblToOutputMonth.Name = "lblToOutputMonth"
        Me.lblToOutputMonth.Size = New System.Drawing.Size(20, 24)
        Me.lblToOutputMonth.TabIndex = 0
        Me.lblToOutputMonth.Text = "月"
        '
        'lblFromToOutputMonth
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblFromToOutputMonth.Appearance = Appearance2
        Me.lblFromToOutputMonth.Location = New System.Drawing.Point(186, 3)
        Me.lblFromToOutputMonth.Name = "lblFromToOutputMonth"
        Me.lblFromToOutputMonth.Size = New System.Drawing.Size(20, 24)
        Me.lblFromToOutputMonth.TabIndex = 0
        Me.lblFromToOutputMonth.Text = "～"
        '
        'lblFromOutputMonth
        '
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblFromOutputMonth.Appearance = Appearance3
        Me.lblFromOutputMonth.Location = New System.Drawing.Point(160, 3)
        Me.lblFromOutputMonth.Name = "lblFromOutputMonth"
        Me.lblFromOutputMonth.Size = New System.Drawing.Size(20, 24)
        Me.lblFromOutputMonth.TabIndex = 0
        Me.lblFromOutputMonth.Text = "月"
        '
        'uclToOutputMonth
        '
        Me.uclToOutputMonth.GuideData = Nothing
        Me.uclToOutputMonth.Location = New System.Drawing.Point(216, 4)
        Me.uclToOutputMonth.Modified = False
        Me.uclToOutputMonth.Name = "uclToOutputMonth"
        Me.uclToOutputMonth.Size = New System.Drawing.Size(24, 20)
        Me.uclToOutputMonth.TabIndex = 1
        Me.uclToOutputMonth.Value = Nothing
        '
        'uclFromOutputMonth
        '
        Me.uclFromOutputMonth.GuideData = Nothing
        Me.uclFromOutputMonth.Location = New System.Drawing.Point(132, 4)
        Me.uclFromOutputMonth.Modified = False
        Me.uclFromOutputMonth.Name = "uclFromOutputMonth"
        Me.uclFromOutputMonth.Size = New System.Drawing.Size(24, 20)
        Me.uclFromOutputMonth.TabIndex = 0
        Me.uclFromOutputMonth.Value = Nothing
        '
        'pnlKessanShiwake
        '
        Me.pnlKessanShiwake.Controls.Add(Me.uclKessanShiwake)
        Me.pnlKessanShiwake.Controls.Add(Me.optKessanShiwake0)
        Me.pnlKessanShiwake.Controls.Add(Me.optKessanShiwake1)
        Me.pnlKessanShiwake.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlKessanShiwake.Location = New System.Drawing.Point(5, 258)
        Me.pnlKessanShiwake.Name = "pnlKessanShiwake"
        Me.pnlKessanShiwake.Size = New System.Drawing.Size(480, 28)
        Me.pnlKessanShiwake.TabIndex = 5
        '
        'uclKessanShiwake
        '
        Me.uclKessanShiwake.Location = New System.Drawing.Point(4, 2)
        Me.uclKessanShiwake.Name = "uclKessanShiwake"
        Me.uclKessanShiwake.Size = New System.Drawing.Size(125, 24)
        Me.uclKessanShiwake.TabIndex = 13
        Me.uclKessanShiwake.TabStop = False
        Me.uclKessanShiwake.Text = "決算仕訳"
        '
        'optKessanShiwake0
        '
        Me.optKessanShiwake0.Checked = True
        Me.optKessanShiwake0.Location = New System.Drawing.Point(132, 2)
        Me.optKessanShiwake0.Name = "optKessanShiwake0"
        Me.optKessanShiwake0.Size = New System.Drawing.Size(56, 24)
        Me.optKessanShiwake0.TabIndex = 0
        Me.optKessanShiwake0.TabStop = True
        Me.optKessanShiwake0.Text = "含む"
        '
        'optKessanShiwake1
        '
        Me.optKessanShiwake1.Location = New System.Drawing.Point(216, 2)
        Me.optKessanShiwake1.Name = "optKessanShiwake1"
        Me.optKessanShiwake1.Size = New System.Drawing.Size(88, 24)
        Me.optKessanShiwake1.TabIndex = 1
        Me.optKessanShiwake1.Text = "含まない"
        '
        'pnlKingakuTanni
        '
        Me.pnlKingakuTanni.Controls.Add(Me.uclKingakuTanni)
        Me.pnlKingakuTanni.Controls.Add(Me.optKingakuTanni1)
        Me.pnlKingakuTanni.Controls.Add(Me.optKingakuTanni0)
        Me.pnlKingakuTanni.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlKingakuTanni.Location = New System.Drawing.Point(5, 287)
        Me.pnlKingakuTanni.Name = "pnlKingakuTanni"
        Me.pnlKingakuTanni.Size = New System.Drawing.Size(480, 28)
        Me.pnlKingakuTanni.TabIndex = 6
        '
        'uclKingakuTanni
        '
        Me.uclKingakuTanni.Location = New System.Drawing.Point(4, 2)
        Me.uclKingakuTanni.Name = "uclKingakuTanni"
        Me.uclKingakuTanni.Size = New System.Drawing.Size(125, 24)
        Me.uclKingakuTanni.TabIndex = 13
        Me.uclKingakuTanni.TabStop = False
        Me.uclKingakuTanni.Text = "金額単位"
        '
        'optKingakuTanni1
        '
        Me.optKingakuTanni1.Location = New System.Drawing.Point(216, 2)
        Me.optKingakuTanni1.Name = "optKingakuTanni1"
        Me.optKingakuTanni1.Size = New System.Drawing.Size(56, 24)
        Me.optKingakuTanni1.TabIndex = 1
        Me.optKingakuTanni1.Text = "千円"
        '
        'optKingakuTanni0
        '
        Me.optKingakuTanni0.Checked = True
        Me.optKingakuTanni0.Location = New System.Drawing.Point(132, 2)
        Me.optKingakuTanni0.Name = "optKingakuTanni0"
        Me.optKingakuTanni0.Size = New System.Drawing.Size(56, 24)
        Me.optKingakuTanni0.TabIndex = 0
        Me.optKingakuTanni0.TabStop = True
        Me.optKingakuTanni0.Text = "円"
        '
        'pnlOutputTarget
        '
        Me.pnlOutputTarget.Controls.Add(Me.uclOutputTarget)
        Me.pnlOutputTarget.Controls.Add(Me.optOutputTarget2)
        Me.pnlOutputTarget.Controls.Add(Me.optOutputTarget0)
        Me.pnlOutputTarget.Controls.Add(Me.optOutputTarget1)
        Me.pnlOutputTarget.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlOutputTarget.Location = New System.Drawing.Point(5, 316)
        Me.pnlOutputTarget.Name = "pnlOutputTarget"
        Me.pnlOutputTarget.Size = New System.Drawing.Size(480, 28)
        Me.pnlOutputTarget.TabIndex = 7
        '
        'uclOutputTarget
        '
        Me.uclOutputTarget.Location = New System.Drawing.Point(4, 2)
        Me.uclOutputTarget.Name = "uclOutputTarget"
        Me.uclOutputTarget.Size = New System.Drawing.Size(125, 24)
        Me.uclOutputTarget.TabIndex = 13
        Me.uclOutputTarget.TabStop = False
        Me.uclOutputTarget.Text = "出力対象"
        '
        'optOutputTarget2
        '
        Me.optOutputTarget2.Checked = True
        Me.optOutputTarget2.Location = New System.Drawing.Point(304, 2)
        Me.optOutputTarget2.Name = "optOutputTarget2"
        Me.optOutputTarget2.Size = New System.Drawing.Size(104, 24)
        Me.optOutputTarget2.TabIndex = 2
        Me.optOutputTarget2.TabStop = True
        Me.optOutputTarget2.Text = "未成と完成"
        '
        'optOutputTarget0
        '
        Me.optOutputTarget0.Location = New System.Drawing.Point(132, 2)
        Me.optOutputTarget0.Name = "optOutputTarget0"
        Me.optOutputTarget0.Size = New System.Drawing.Size(56, 24)
        Me.optOutputTarget0.TabIndex = 0
        Me.optOutputTarget0.Text = "未成"
        '
        'optOutputTarget1
        '
        Me.optOutputTarget1.Location = New System.Drawing.Point(216, 2)
        Me.optOutputTarget1.Name = "optOutputTarget1"
        Me.optOutputTarget1.Size = New System.Drawing.Size(56, 24)
        Me.optOutputTarget1.TabIndex = 1
        Me.optOutputTarget1.Text = "完成"
        '
        'gpbProjectHani
        '
        Me.gpbProjectHani.Controls.Add(Me.uclToProjectCode)
        Me.gpbProjectHani.Controls.Add(Me.lblFromToProjectHani)
        Me.gpbProjectHani.Controls.Add(Me.txtFromProjectName)
        Me.gpbProjectHani.Controls.Add(Me.txtToProjectName)
        Me.gpbProjectHani.Controls.Add(Me.uclFromProjectCode)
        Me.gpbProjectHani.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance4.ForeColor = System.Drawing.Color.Blue
        Me.gpbProjectHani.HeaderAppearance = Appearance4
        Me.gpbProjectHani.Location = New System.Drawing.Point(492, 256)
        Me.gpbProjectHani.Name = "gpbProjectHani"
        Me.gpbProjectHani.Size = New System.Drawing.Size(472, 64)
        Me.gpbProjectHani.TabIndex = 10
        Me.gpbProjectHani.Text = "プロジェクト範囲"
        '
        'uclToProjectCode
        '
        Me.uclToProjectCode.BumonLevel = 0
        Me.uclToProjectCode.GuideData = Nothing
        Me.uclToProjectCode.IsHasseiBumon = False
        Me.uclToProjectCode.IsKyotsuhiBumon = False
        Me.uclToProjectCode.IsNinniShukeisaki = False
        Me.uclToProjectCode.IsProject = True
        Me.uclToProjectCode.Location = New System.Drawing.Point(249, 29)
        Me.uclToProjectCode.MessageID = "Zai_Err_ProjectCode"
        Me.uclToProjectCode.Modified = False
        Me.uclToProjectCode.Name = "uclToProjectCode"
        Me.uclToProjectCode.Size = New System.Drawing.Size(40, 20)
        Me.uclToProjectCode.TabIndex = 2
        '
        'lblFromToProjectHani
        '
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblFromToProjectHani.Appearance = Appearance5
        Me.lblFromToProjectHani.Location = New System.Drawing.Point(227, 29)
        Me.lblFromToProjectHani.Name = "lblFromToProjectHani"
        Me.lblFromToProjectHani.Size = New System.Drawing.Size(24, 20)
        Me.lblFromToProjectHani.TabIndex = 0
        Me.lblFromToProjectHani.Text = "～"
        '
        'txtFromProjectName
        '
        Me.txtFromProjectName.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFromProjectName.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtFromProjectName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFromProjectName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFromProjectName.Location = New System.Drawing.Point(56, 29)
        Me.txtFromProjectName.Name = "txtFromProjectName"
        Me.txtFromProjectName.ReadOnly = True
        Me.txtFromProjectName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFromProjectName.Size = New System.Drawing.Size(168, 20)
        Me.txtFromProjectName.TabIndex = 1
        Me.txtFromProjectName.TabStop = False
        Me.txtFromProjectName.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'txtToProjectName
        '
        Me.txtToProjectName.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtToProjectName.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtToProjectName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtToProjectName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtToProjectName.Location = New System.Drawing.Point(288, 29)
        Me.txtToProjectName.Name = "txtToProjectName"
        Me.txtToProjectName.ReadOnly = True
        Me.txtToProjectName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtToProjectName.Size = New System.Drawing.Size(168, 20)
        Me.txtToProjectName.TabIndex = 3
        Me.txtToProjectName.TabStop = False
        Me.txtToProjectName.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'uclFromProjectCode
        '
        Me.uclFromProjectCode.BumonLevel = 0
        Me.uclFromProjectCode.GuideData = Nothing
        Me.uclFromProjectCode.IsHasseiBumon = False
        Me.uclFromProjectCode.IsKyotsuhiBumon = False
        Me.uclFromProjectCode.IsNinniShukeisaki = False
        Me.uclFromProjectCode.IsProject = True
        Me.uclFromProjectCode.Location = New System.Drawing.Point(17, 29)
        Me.uclFromProjectCode.MessageID = "Zai_Err_ProjectCode"
        Me.uclFromProjectCode.Modified = False
        Me.uclFromProjectCode.Name = "uclFromProjectCode"
        Me.uclFromProjectCode.Size = New System.Drawing.Size(40, 20)
        Me.uclFromProjectCode.TabIndex = 0
        '
        'gpbBumonHani
        '
        Me.gpbBumonHani.Controls.Add(Me.txtFromBumonName)
        Me.gpbBumonHani.Controls.Add(Me.uclFromBumonCode)
        Me.gpbBumonHani.Controls.Add(Me.txtToBumonName)
        Me.gpbBumonHani.Controls.Add(Me.uclToBumonCode)
        Me.gpbBumonHani.Controls.Add(Me.lblFromToBumonHanni)
        Me.gpbBumonHani.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance6.ForeColor = System.Drawing.Color.Blue
        Me.gpbBumonHani.HeaderAppearance = Appearance6
        Me.gpbBumonHani.Location = New System.Drawing.Point(492, 168)
        Me.gpbBumonHani.Name = "gpbBumonHani"
        Me.gpbBumonHani.Size = New System.Drawing.Size(472, 64)
        Me.gpbBumonHani.TabIndex = 9
        Me.gpbBumonHani.Text = "部門範囲"
        '
        'txtFromBumonName
        '
        Me.txtFromBumonName.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFromBumonName.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtFromBumonName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFromBumonName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFromBumonName.Location = New System.Drawing.Point(56, 29)
        Me.txtFromBumonName.Name = "txtFromBumonName"
        Me.txtFromBumonName.ReadOnly = True
        Me.txtFromBumonName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFromBumonName.Size = New System.Drawing.Size(168, 20)
        Me.txtFromBumonName.TabIndex = 1
        Me.txtFromBumonName.TabStop = False
        Me.txtFromBumonName.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'uclFromBumonCode
        '
        Me.uclFromBumonCode.GuideData = Nothing
        Me.uclFromBumonCode.IsBumonWithProject = True
        Me.uclFromBumonCode.Location = New System.Drawing.Point(17, 29)
        Me.uclFromBumonCode.Modified = False
        Me.uclFromBumonCode.Name = "uclFromBumonCode"
        Me.uclFromBumonCode.Size = New System.Drawing.Size(40, 20)
        Me.uclFromBumonCode.TabIndex = 0
        '
        'txtToBumonName
        '
        Me.txtToBumonName.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtToBumonName.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtToBumonName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtToBumonName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtToBumonName.Location = New System.Drawing.Point(288, 29)
        Me.txtToBumonName.Name = "txtToBumonName"
        Me.txtToBumonName.ReadOnly = True
        Me.txtToBumonName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtToBumonName.Size = New System.Drawing.Size(168, 20)
        Me.txtToBumonName.TabIndex = 3
        Me.txtToBumonName.TabStop = False
        Me.txtToBumonName.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'uclToBumonCode
        '
        Me.uclToBumonCode.GuideData = Nothing
        Me.uclToBumonCode.IsBumonWithProject = True
        Me.uclToBumonCode.Location = New System.Drawing.Point(249, 29)
        Me.uclToBumonCode.Modified = False
        Me.uclToBumonCode.Name = "uclToBumonCode"
        Me.uclToBumonCode.Size = New System.Drawing.Size(40, 20)
        Me.uclToBumonCode.TabIndex = 2
        '
        'lblFromToBumonHanni
        '
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblFromToBumonHanni.Appearance = Appearance7
        Me.lblFromToBumonHanni.Location = New System.Drawing.Point(227, 29)
        Me.lblFromToBumonHanni.Name = "lblFromToBumonHanni"
        Me.lblFromToBumonHanni.Size = New System.Drawing.Size(24, 20)
        Me.lblFromToBumonHanni.TabIndex = 0
        Me.lblFromToBumonHanni.Text = "～"
        '
        'gpbKanseiProjectOutput
        '
        Me.gpbKanseiProjectOutput.Controls.Add(Me.pnlSakuhyoTsukiOnly)
        Me.gpbKanseiProjectOutput.Controls.Add(Me.pnlTokiHasseiGakuOnly)
        Me.gpbKanseiProjectOutput.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance8.ForeColor = System.Drawing.Color.Blue
        Me.gpbKanseiProjectOutput.HeaderAppearance = Appearance8
        Me.gpbKanseiProjectOutput.Location = New System.Drawing.Point(5, 360)
        Me.gpbKanseiProjectOutput.Name = "gpbKanseiProjectOutput"
        Me.gpbKanseiProjectOutput.Size = New System.Drawing.Size(480, 117)
        Me.gpbKanseiProjectOutput.TabIndex = 8
        Me.gpbKanseiProjectOutput.Text = "完成プロジェクトの出力"
        '
        'pnlSakuhyoTsukiOnly
        '
        Me.pnlSakuhyoTsukiOnly.Controls.Add(Me.lblSakuhyoTsukiOnly)
        Me.pnlSakuhyoTsukiOnly.Controls.Add(Me.uclSakuhyoTsukiOnly)
        Me.pnlSakuhyoTsukiOnly.Controls.Add(Me.optSakuhyoTsukiOnly0)
        Me.pnlSakuhyoTsukiOnly.Controls.Add(Me.optSakuhyoTsukiOnly1)
        Me.pnlSakuhyoTsukiOnly.Location = New System.Drawing.Point(16, 18)
        Me.pnlSakuhyoTsukiOnly.Name = "pnlSakuhyoTsukiOnly"
        Me.pnlSakuhyoTsukiOnly.Size = New System.Drawing.Size(460, 51)
        Me.pnlSakuhyoTsukiOnly.TabIndex = 0
        '
        'lblSakuhyoTsukiOnly
        '
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblSakuhyoTsukiOnly.Appearance = Appearance9
        Me.lblSakuhyoTsukiOnly.JustifyFull = True
        Me.lblSakuhyoTsukiOnly.Location = New System.Drawing.Point(2, 2)
        Me.lblSakuhyoTsukiOnly.Name = "lblSakuhyoTsukiOnly"
        Me.lblSakuhyoTsukiOnly.Size = New System.Drawing.Size(121, 24)
        Me.lblSakuhyoTsukiOnly.TabIndex = 2
        Me.lblSakuhyoTsukiOnly.Text = "プロジェクト明細は"
        '
        'uclSakuhyoTsukiOnly
        '
        Me.uclSakuhyoTsukiOnly.Location = New System.Drawing.Point(12, 22)
        Me.uclSakuhyoTsukiOnly.Name = "uclSakuhyoTsukiOnly"
        Me.uclSakuhyoTsukiOnly.Size = New System.Drawing.Size(322, 24)
        Me.uclSakuhyoTsukiOnly.TabIndex = 0
        Me.uclSakuhyoTsukiOnly.TabStop = False
        Me.uclSakuhyoTsukiOnly.Text = "作表月に完成したプロジェクトのみ出力しますか？"
        '
        'optSakuhyoTsukiOnly0
        '
        Me.optSakuhyoTsukiOnly0.Checked = True
        Me.optSakuhyoTsukiOnly0.Location = New System.Drawing.Point(338, 22)
        Me.optSakuhyoTsukiOnly0.Name = "optSakuhyoTsukiOnly0"
        Me.optSakuhyoTsukiOnly0.Size = New System.Drawing.Size(56, 24)
        Me.optSakuhyoTsukiOnly0.TabIndex = 1
        Me.optSakuhyoTsukiOnly0.TabStop = True
        Me.optSakuhyoTsukiOnly0.Text = "はい"
        '
        'optSakuhyoTsukiOnly1
        '
        Me.optSakuhyoTsukiOnly1.Location = New System.Drawing.Point(395, 22)
        Me.optSakuhyoTsukiOnly1.Name = "optSakuhyoTsukiOnly1"
        Me.optSakuhyoTsukiOnly1.Size = New System.Drawing.Size(64, 24)
        Me.optSakuhyoTsukiOnly1.TabIndex = 2
        Me.optSakuhyoTsukiOnly1.Text = "いいえ"
        '
        'pnlTokiHasseiGakuOnly
        '
        Me.pnlTokiHasseiGakuOnly.Controls.Add(Me.optTokiHasseiGakuOnly0)
        Me.pnlTokiHasseiGakuOnly.Controls.Add(Me.optTokiHasseiGakuOnly1)
        Me.pnlTokiHasseiGakuOnly.Controls.Add(Me.lblTokiHasseiGakuOnly)
        Me.pnlTokiHasseiGakuOnly.Controls.Add(Me.uclTokiHasseiGakuOnly)
        Me.pnlTokiHasseiGakuOnly.Enabled = False
        Me.pnlTokiHasseiGakuOnly.Location = New System.Drawing.Point(16, 66)
        Me.pnlTokiHasseiGakuOnly.Name = "pnlTokiHasseiGakuOnly"
        Me.pnlTokiHasseiGakuOnly.Size = New System.Drawing.Size(460, 47)
        Me.pnlTokiHasseiGakuOnly.TabIndex = 1
        '
        'optTokiHasseiGakuOnly0
        '
        Me.optTokiHasseiGakuOnly0.Checked = True
        Me.optTokiHasseiGakuOnly0.Location = New System.Drawing.Point(338, 22)
        Me.optTokiHasseiGakuOnly0.Name = "optTokiHasseiGakuOnly0"
        Me.optTokiHasseiGakuOnly0.Size = New System.Drawing.Size(56, 24)
        Me.optTokiHasseiGakuOnly0.TabIndex = 1
        Me.optTokiHasseiGakuOnly0.TabStop = True
        Me.optTokiHasseiGakuOnly0.Text = "はい"
        '
        'optTokiHasseiGakuOnly1
        '
        Me.optTokiHasseiGakuOnly1.Location = New System.Drawing.Point(395, 22)
        Me.optTokiHasseiGakuOnly1.Name = "optTokiHasseiGakuOnly1"
        Me.optTokiHasseiGakuOnly1.Size = New System.Drawing.Size(64, 24)
        Me.optTokiHasseiGakuOnly1.TabIndex = 2
        Me.optTokiHasseiGakuOnly1.Text = "いいえ"
        '
        'lblTokiHasseiGakuOnly
        '
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblTokiHasseiGakuOnly.Appearance = Appearance10
        Me.lblTokiHasseiGakuOnly.JustifyFull = True
        Me.lblTokiHasseiGakuOnly.Location = New System.Drawing.Point(2, 2)
        Me.lblTokiHasseiGakuOnly.Name = "lblTokiHasseiGakuOnly"
        Me.lblTokiHasseiGakuOnly.Size = New System.Drawing.Size(262, 24)
        Me.lblTokiHasseiGakuOnly.TabIndex = 0
        Me.lblTokiHasseiGakuOnly.Text = "前期以前に完成したプロジェクトの金額は"
        '
        'uclTokiHasseiGakuOnly
        '
        Me.uclTokiHasseiGakuOnly.Location = New System.Drawing.Point(118, 22)
        Me.uclTokiHasseiGakuOnly.Name = "uclTokiHasseiGakuOnly"
        Me.uclTokiHasseiGakuOnly.Size = New System.Drawing.Size(216, 24)
        Me.uclTokiHasseiGakuOnly.TabIndex = 0
        Me.uclTokiHasseiGakuOnly.TabStop = False
        Me.uclTokiHasseiGakuOnly.Text = "当期発生額のみ出力しますか？"
        '
        'frmZaiPjPrintShijiBase
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 15)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.gpbProjectHani)
        Me.Controls.Add(Me.gpbBumonHani)
        Me.Controls.Add(Me.pnlOutputKbn)
        Me.Controls.Add(Me.pnlOutputMonth)
        Me.Controls.Add(Me.pnlKessanShiwake)
        Me.Controls.Add(Me.pnlKingakuTanni)
        Me.Controls.Add(Me.pnlOutputTarget)
        Me.Controls.Add(Me.gpbKanseiProjectOutput)
        Me.Etc1Caption = "部数"
        Me.Etc1Visible = True
        Me.HikaeVisible = False
        Me.JimushoHikaeVisible = False
        Me.JumenVisible = False
        Me.Name = "frmZaiPjPrintShijiBase"
        Me.OutputOrderDirection = Jalnorex.Ixvorio.Framework.Report.Engine.frmFwkPrintShijiBase.Direction.Horizontal
        Me.TeishutsuVisible = False
        Me.Text = "プロジェクト共通出力指示"
        Me.Controls.SetChildIndex(Me.gpbKanseiProjectOutput, 0)
        Me.Controls.SetChildIndex(Me.pnlOutputTarget, 0)
        Me.Controls.SetChildIndex(Me.pnlKingakuTanni, 0)
        Me.Controls.SetChildIndex(Me.pnlKessanShiwake, 0)
        Me.Controls.SetChildIndex(Me.pnlOutputMonth, 0)
        Me.Controls.SetChildIndex(Me.pnlOutputKbn, 0)
        Me.Controls.SetChildIndex(Me.JalnorexPanel1, 0)
        Me.Controls.SetChildIndex(Me.btnAllClear, 0)
        Me.Controls.SetChildIndex(Me.pnlDuplex, 0)
        Me.Controls.SetChildIndex(Me.pnlOutputShurui, 0)
        Me.Controls.SetChildIndex(Me.JalnorexGroupBox1, 0)
        Me.Controls.SetChildIndex(Me.pnlPrintShurui, 0)
        Me.Controls.SetChildIndex(Me.JalnorexPanel2, 0)
        Me.Controls.SetChildIndex(Me.uclHeader, 0)
        Me.Controls.SetChildIndex(Me.btnAllSelect, 0)
        Me.Controls.SetChildIndex(Me.JalnorexStatusBar1, 0)
        Me.Controls.SetChildIndex(Me.uclFunction, 0)
        Me.Controls.SetChildIndex(Me.JalnorexFixGuide1, 0)
        Me.Controls.SetChildIndex(Me.gpbBumonHani, 0)
        Me.Controls.SetChildIndex(Me.gpbProjectHani, 0)
        Me.pnlOutputShurui.ResumeLayout(False)
        Me.pnlPrintShurui.ResumeLayout(False)
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDuplex.ResumeLayout(False)
        Me.JalnorexPanel1.ResumeLayout(False)
        Me.pnlOutputKbn.ResumeLayout(False)
        Me.pnlOutputMonth.ResumeLayout(False)
        Me.pnlKessanShiwake.ResumeLayout(False)
        Me.pnlKingakuTanni.ResumeLayout(False)
        Me.pnlOutputTarget.ResumeLayout(False)
        CType(Me.gpbProjectHani, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbProjectHani.ResumeLayout(False)
        CType(Me.txtFromProjectName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtToProjectName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbBumonHani, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbBumonHani.ResumeLayout(False)
        CType(Me.txtFromBumonName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtToBumonName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbKanseiProjectOutput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKanseiProjectOutput.ResumeLayout(False)
        Me.pnlSakuhyoTsukiOnly.ResumeLayout(False)
        Me.pnlTokiHasseiGakuOnly.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Protected Friend WithEvents pnlSakuhyoTsukiOnly As Framework.UI.JalnorexPanel
    Protected Friend WithEvents uclSakuhyoTsukiOnly As Fw.UI.ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents optSakuhyoTsukiOnly0 As Framework.UI.JalnorexRadioButton
    Protected Friend WithEvents optSakuhyoTsukiOnly1 As Framework.UI.JalnorexRadioButton
    Protected Friend WithEvents pnlTokiHasseiGakuOnly As Framework.UI.JalnorexPanel
    Protected Friend WithEvents lblTokiHasseiGakuOnly As Framework.UI.JalnorexLabel
    Protected Friend WithEvents uclTokiHasseiGakuOnly As Fw.UI.ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents gpbProjectHani As Framework.UI.JalnorexGroupBox
    Protected Friend WithEvents uclToProjectCode As Fw.UI.ZaiFwBumonIDTextEditor
    Protected Friend WithEvents lblFromToProjectHani As Framework.UI.JalnorexLabel
    Protected Friend WithEvents txtFromProjectName As Framework.UI.JalnorexTextEditor
    Protected Friend WithEvents txtToProjectName As Framework.UI.JalnorexTextEditor
    Protected Friend WithEvents uclFromProjectCode As Fw.UI.ZaiFwBumonIDTextEditor
    Protected Friend WithEvents gpbBumonHani As Framework.UI.JalnorexGroupBox
    Protected Friend WithEvents txtFromBumonName As Framework.UI.JalnorexTextEditor
    Protected Friend WithEvents uclFromBumonCode As Fw.UI.ZaiFwBumonIDTextEditor
    Protected Friend WithEvents txtToBumonName As Framework.UI.JalnorexTextEditor
    Protected Friend WithEvents uclToBumonCode As Fw.UI.ZaiFwBumonIDTextEditor
    Protected Friend WithEvents lblFromToBumonHanni As Framework.UI.JalnorexLabel
    Protected Friend WithEvents gpbKanseiProjectOutput As Framework.UI.JalnorexGroupBox
    Protected Friend WithEvents lblToOutputMonth As Framework.UI.JalnorexLabel
    Protected Friend WithEvents lblFromToOutputMonth As Framework.UI.JalnorexLabel
    Protected Friend WithEvents lblFromOutputMonth As Framework.UI.JalnorexLabel
    Protected Friend WithEvents uclToOutputMonth As Fw.UI.ZaiFwTsukiAppointTextEditor
    Protected Friend WithEvents uclOutputKbn As Fw.UI.ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents uclOutputMonth As Fw.UI.ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents optOutputKbn0 As Framework.UI.JalnorexRadioButton
    Protected Friend WithEvents optOutputKbn1 As Framework.UI.JalnorexRadioButton
    Protected Friend WithEvents uclKessanShiwake As Fw.UI.ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents optKessanShiwake0 As Framework.UI.JalnorexRadioButton
    Protected Friend WithEvents optKessanShiwake1 As Framework.UI.JalnorexRadioButton
    Protected Friend WithEvents uclKingakuTanni As Fw.UI.ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents optKingakuTanni1 As Framework.UI.JalnorexRadioButton
    Protected Friend WithEvents optKingakuTanni0 As Framework.UI.JalnorexRadioButton
    Protected Friend WithEvents pnlOutputKbn As Framework.UI.JalnorexPanel
    Protected Friend WithEvents pnlOutputMonth As Framework.UI.JalnorexPanel
    Protected Friend WithEvents pnlKessanShiwake As Framework.UI.JalnorexPanel
    Protected Friend WithEvents pnlKingakuTanni As Framework.UI.JalnorexPanel
    Protected Friend WithEvents pnlOutputTarget As Framework.UI.JalnorexPanel
    Protected Friend WithEvents uclOutputTarget As Fw.UI.ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents optOutputTarget2 As Framework.UI.JalnorexRadioButton
    Protected Friend WithEvents optOutputTarget0 As Framework.UI.JalnorexRadioButton
    Protected Friend WithEvents optOutputTarget1 As Framework.UI.JalnorexRadioButton
    Protected Friend WithEvents uclFromOutputMonth As Fw.UI.ZaiFwTsukiAppointTextEditor
    Protected Friend WithEvents lblSakuhyoTsukiOnly As Framework.UI.JalnorexLabel
    Protected Friend WithEvents optTokiHasseiGakuOnly0 As Framework.UI.JalnorexRadioButton
    Protected Friend WithEvents optTokiHasseiGakuOnly1 As Framework.UI.JalnorexRadioButton

End Class
