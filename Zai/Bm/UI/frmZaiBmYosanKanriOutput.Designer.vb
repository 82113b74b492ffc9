<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiBmYosanKanriOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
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
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.pnlOutputKbn = New Framework.UI.JalnorexPanel()
        Me.optOutputKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.optOutputKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.uclOutputKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlOutputMonth = New Framework.UI.JalnorexPanel()
        Me.lblToOutputMonth = New Framework.UI.JalnorexLabel()
        Me.lblFromToOutputMonth = New Framework.UI.JalnorexLabel()
        Me.lblFromOutputMonth = New Framework.UI.JalnorexLabel()
        Me.uclToOutputMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor()
        Me.uclFromOutputMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor()
        Me.uclOutputMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlKessanShiwake = New Framework.UI.JalnorexPanel()
        Me.optKessanShiwake1 = New Framework.UI.JalnorexRadioButton()
        Me.optKessanShiwake0 = New Framework.UI.JalnorexRadioButton()
        Me.uclKessanShiwake = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlOutputTanni = New Framework.UI.JalnorexPanel()
        Me.optOutputTanni1 = New Framework.UI.JalnorexRadioButton()
        Me.optOutputTanni0 = New Framework.UI.JalnorexRadioButton()
        Me.uclOutputTanni = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlPaperKbn = New Framework.UI.JalnorexPanel()
        Me.optPaperKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.optPaperKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.uclPaperKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.gpbBumonHanniSelect = New Framework.UI.JalnorexGroupBox()
        Me.optBumonHanniSelect1 = New Framework.UI.JalnorexRadioButton()
        Me.optBumonHanniSelect0 = New Framework.UI.JalnorexRadioButton()
        Me.gpbBumonHanni = New Framework.UI.JalnorexGroupBox()
        Me.txtToBumonName = New Framework.UI.JalnorexTextEditor()
        Me.uclToBumonCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor()
        Me.lblFromToBumonHanni = New Framework.UI.JalnorexLabel()
        Me.txtFromBumonName = New Framework.UI.JalnorexTextEditor()
        Me.uclFromBumonCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor()
        Me.gpbChohyoSelect = New Framework.UI.JalnorexGroupBox()
        Me.pnlSeizogenkaOutputKbn = New Framework.UI.JalnorexPanel()
        Me.optSeizogenkaOutputKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.optSeizogenkaOutputKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.pnlSonekiKeisanshoOutputKbn = New Framework.UI.JalnorexPanel()
        Me.optSonekiKeisanshoOutputKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.optSonekiKeisanshoOutputKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.uclSeizogenkaOutputKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclSonekiKeisanshoOutputKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.gpbHaifugakuSettei = New Framework.UI.JalnorexGroupBox()
        Me.optHaifugakuSettei1 = New Framework.UI.JalnorexRadioButton()
        Me.optHaifugakuSettei0 = New Framework.UI.JalnorexRadioButton()
        Me.pnlOutputShurui.SuspendLayout()
        Me.pnlPrintShurui.SuspendLayout()
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDuplex.SuspendLayout()
        Me.JalnorexPanel1.SuspendLayout()
        Me.pnlMyNumber.SuspendLayout()
        Me.pnlOutputKbn.SuspendLayout()
        Me.pnlOutputMonth.SuspendLayout()
        Me.pnlKessanShiwake.SuspendLayout()
        Me.pnlOutputTanni.SuspendLayout()
        Me.pnlPaperKbn.SuspendLayout()
        CType(Me.gpbBumonHanniSelect, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbBumonHanniSelect.SuspendLayout()
        CType(Me.gpbBumonHanni, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbBumonHanni.SuspendLayout()
        CType(Me.txtToBumonName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFromBumonName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbChohyoSelect, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbChohyoSelect.SuspendLayout()
        Me.pnlSeizogenkaOutputKbn.SuspendLayout()
        Me.pnlSonekiKeisanshoOutputKbn.SuspendLayout()
        CType(Me.gpbHaifugakuSettei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbHaifugakuSettei.SuspendLayout()
        Me.SuspendLayout()
        '
        'JalnorexPanel2
        '
        Me.JalnorexPanel2.Size = New System.Drawing.Size(524, 72)
        Me.JalnorexPanel2.TabIndex = 12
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
        Me.pnlPrintShurui.Location = New System.Drawing.Point(488, 496)
        Me.pnlPrintShurui.Visible = False
        '
        'JalnorexGroupBox1
        '
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.JalnorexGroupBox1.HeaderAppearance = Appearance1
        '
        'pnlDuplex
        '
        Me.pnlDuplex.Location = New System.Drawing.Point(488, 528)
        Me.pnlDuplex.Visible = False
        '
        'JalnorexPanel1
        '
        Me.JalnorexPanel1.Location = New System.Drawing.Point(5, 176)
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
        Me.pnlOutputKbn.Controls.Add(Me.optOutputKbn0)
        Me.pnlOutputKbn.Controls.Add(Me.optOutputKbn1)
        Me.pnlOutputKbn.Controls.Add(Me.uclOutputKbn)
        Me.pnlOutputKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlOutputKbn.Location = New System.Drawing.Point(5, 210)
        Me.pnlOutputKbn.Name = "pnlOutputKbn"
        Me.pnlOutputKbn.Size = New System.Drawing.Size(480, 28)
        Me.pnlOutputKbn.TabIndex = 3
        '
        'optOutputKbn0
        '
        Me.optOutputKbn0.Checked = True
        Me.optOutputKbn0.Location = New System.Drawing.Point(132, 3)
        Me.optOutputKbn0.Name = "optOutputKbn0"
        Me.optOutputKbn0.Size = New System.Drawing.Size(56, 24)
        Me.optOutputKbn0.TabIndex = 1
        Me.optOutputKbn0.TabStop = True
        Me.optOutputKbn0.Text = "当期"
        '
        'optOutputKbn1
        '
        Me.optOutputKbn1.Location = New System.Drawing.Point(216, 3)
        Me.optOutputKbn1.Name = "optOutputKbn1"
        Me.optOutputKbn1.Size = New System.Drawing.Size(56, 24)
        Me.optOutputKbn1.TabIndex = 2
        Me.optOutputKbn1.Text = "翌期"
        '
        'uclOutputKbn
        '
        Me.uclOutputKbn.Location = New System.Drawing.Point(4, 3)
        Me.uclOutputKbn.Name = "uclOutputKbn"
        Me.uclOutputKbn.Size = New System.Drawing.Size(125, 24)
        Me.uclOutputKbn.TabIndex = 0
        Me.uclOutputKbn.TabStop = False
        Me.uclOutputKbn.Text = "出力区分"
        '
        'pnlOutputMonth
        '
        Me.pnlOutputMonth.Controls.Add(Me.lblToOutputMonth)
        Me.pnlOutputMonth.Controls.Add(Me.lblFromToOutputMonth)
        Me.pnlOutputMonth.Controls.Add(Me.lblFromOutputMonth)
        Me.pnlOutputMonth.Controls.Add(Me.uclToOutputMonth)
        Me.pnlOutputMonth.Controls.Add(Me.uclFromOutputMonth)
        Me.pnlOutputMonth.Controls.Add(Me.uclOutputMonth)
        Me.pnlOutputMonth.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlOutputMonth.Location = New System.Drawing.Point(5, 244)
        Me.pnlOutputMonth.Name = "pnlOutputMonth"
        Me.pnlOutputMonth.Size = New System.Drawing.Size(480, 28)
        Me.pnlOutputMonth.TabIndex = 4
        '
        'lblToOutputMonth
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblToOutputMonth.Appearance = Appearance2
        Me.lblToOutputMonth.Location = New System.Drawing.Point(246, 3)
        Me.lblToOutputMonth.Name = "lblToOutputMonth"
        Me.lblToOutputMonth.Size = New System.Drawing.Size(20, 24)
        Me.lblToOutputMonth.TabIndex = 5
        Me.lblToOutputMonth.Text = "月"
        '
        'lblFromToOutputMonth
        '
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblFromToOutputMonth.Appearance = Appearance3
        Me.lblFromToOutputMonth.Location = New System.Drawing.Point(187, 3)
        Me.lblFromToOutputMonth.Name = "lblFromToOutputMonth"
        Me.lblFromToOutputMonth.Size = New System.Drawing.Size(20, 24)
        Me.lblFromToOutputMonth.TabIndex = 3
        Me.lblFromToOutputMonth.Text = "～"
        '
        'lblFromOutputMonth
        '
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblFromOutputMonth.Appearance = Appearance4
        Me.lblFromOutputMonth.Location = New System.Drawing.Point(162, 3)
        Me.lblFromOutputMonth.Name = "lblFromOutputMonth"
        Me.lblFromOutputMonth.Size = New System.Drawing.Size(20, 24)
        Me.lblFromOutputMonth.TabIndex = 2
        Me.lblFromOutputMonth.Text = "月"
        '
        'uclToOutputMonth
        '
        Me.uclToOutputMonth.GuideData = Nothing
        Me.uclToOutputMonth.Location = New System.Drawing.Point(216, 3)
        Me.uclToOutputMonth.Modified = False
        Me.uclToOutputMonth.Name = "uclToOutputMonth"
        Me.uclToOutputMonth.Size = New System.Drawing.Size(24, 20)
        Me.uclToOutputMonth.TabIndex = 4
        Me.uclToOutputMonth.Value = Nothing
        '
        'uclFromOutputMonth
        '
        Me.uclFromOutputMonth.GuideData = Nothing
        Me.uclFromOutputMonth.Location = New System.Drawing.Point(132, 3)
        Me.uclFromOutputMonth.Modified = False
        Me.uclFromOutputMonth.Name = "uclFromOutputMonth"
        Me.uclFromOutputMonth.Size = New System.Drawing.Size(24, 20)
        Me.uclFromOutputMonth.TabIndex = 1
        Me.uclFromOutputMonth.Value = Nothing
        '
        'uclOutputMonth
        '
        Me.uclOutputMonth.Location = New System.Drawing.Point(4, 3)
        Me.uclOutputMonth.Name = "uclOutputMonth"
        Me.uclOutputMonth.Size = New System.Drawing.Size(125, 24)
        Me.uclOutputMonth.TabIndex = 0
        Me.uclOutputMonth.TabStop = False
        Me.uclOutputMonth.Text = "出力月"
        '
        'pnlKessanShiwake
        '
        Me.pnlKessanShiwake.Controls.Add(Me.optKessanShiwake1)
        Me.pnlKessanShiwake.Controls.Add(Me.optKessanShiwake0)
        Me.pnlKessanShiwake.Controls.Add(Me.uclKessanShiwake)
        Me.pnlKessanShiwake.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlKessanShiwake.Location = New System.Drawing.Point(5, 278)
        Me.pnlKessanShiwake.Name = "pnlKessanShiwake"
        Me.pnlKessanShiwake.Size = New System.Drawing.Size(480, 28)
        Me.pnlKessanShiwake.TabIndex = 5
        '
        'optKessanShiwake1
        '
        Me.optKessanShiwake1.Location = New System.Drawing.Point(216, 3)
        Me.optKessanShiwake1.Name = "optKessanShiwake1"
        Me.optKessanShiwake1.Size = New System.Drawing.Size(80, 24)
        Me.optKessanShiwake1.TabIndex = 2
        Me.optKessanShiwake1.Text = "含まない"
        '
        'optKessanShiwake0
        '
        Me.optKessanShiwake0.Checked = True
        Me.optKessanShiwake0.Location = New System.Drawing.Point(132, 3)
        Me.optKessanShiwake0.Name = "optKessanShiwake0"
        Me.optKessanShiwake0.Size = New System.Drawing.Size(56, 24)
        Me.optKessanShiwake0.TabIndex = 1
        Me.optKessanShiwake0.TabStop = True
        Me.optKessanShiwake0.Text = "含む"
        '
        'uclKessanShiwake
        '
        Me.uclKessanShiwake.Location = New System.Drawing.Point(4, 3)
        Me.uclKessanShiwake.Name = "uclKessanShiwake"
        Me.uclKessanShiwake.Size = New System.Drawing.Size(125, 24)
        Me.uclKessanShiwake.TabIndex = 0
        Me.uclKessanShiwake.TabStop = False
        Me.uclKessanShiwake.Text = "決算仕訳"
        '
        'pnlOutputTanni
        '
        Me.pnlOutputTanni.Controls.Add(Me.optOutputTanni1)
        Me.pnlOutputTanni.Controls.Add(Me.optOutputTanni0)
        Me.pnlOutputTanni.Controls.Add(Me.uclOutputTanni)
        Me.pnlOutputTanni.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlOutputTanni.Location = New System.Drawing.Point(5, 346)
        Me.pnlOutputTanni.Name = "pnlOutputTanni"
        Me.pnlOutputTanni.Size = New System.Drawing.Size(480, 28)
        Me.pnlOutputTanni.TabIndex = 7
        '
        'optOutputTanni1
        '
        Me.optOutputTanni1.Location = New System.Drawing.Point(216, 3)
        Me.optOutputTanni1.Name = "optOutputTanni1"
        Me.optOutputTanni1.Size = New System.Drawing.Size(56, 24)
        Me.optOutputTanni1.TabIndex = 2
        Me.optOutputTanni1.Text = "千円"
        '
        'optOutputTanni0
        '
        Me.optOutputTanni0.Checked = True
        Me.optOutputTanni0.Location = New System.Drawing.Point(132, 3)
        Me.optOutputTanni0.Name = "optOutputTanni0"
        Me.optOutputTanni0.Size = New System.Drawing.Size(36, 24)
        Me.optOutputTanni0.TabIndex = 1
        Me.optOutputTanni0.TabStop = True
        Me.optOutputTanni0.Text = "円"
        '
        'uclOutputTanni
        '
        Me.uclOutputTanni.Location = New System.Drawing.Point(4, 3)
        Me.uclOutputTanni.Name = "uclOutputTanni"
        Me.uclOutputTanni.Size = New System.Drawing.Size(125, 24)
        Me.uclOutputTanni.TabIndex = 0
        Me.uclOutputTanni.TabStop = False
        Me.uclOutputTanni.Text = "金額単位"
        '
        'pnlPaperKbn
        '
        Me.pnlPaperKbn.Controls.Add(Me.optPaperKbn1)
        Me.pnlPaperKbn.Controls.Add(Me.optPaperKbn0)
        Me.pnlPaperKbn.Controls.Add(Me.uclPaperKbn)
        Me.pnlPaperKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlPaperKbn.Location = New System.Drawing.Point(5, 312)
        Me.pnlPaperKbn.Name = "pnlPaperKbn"
        Me.pnlPaperKbn.Size = New System.Drawing.Size(480, 28)
        Me.pnlPaperKbn.TabIndex = 6
        '
        'optPaperKbn1
        '
        Me.optPaperKbn1.Location = New System.Drawing.Point(216, 3)
        Me.optPaperKbn1.Name = "optPaperKbn1"
        Me.optPaperKbn1.Size = New System.Drawing.Size(72, 24)
        Me.optPaperKbn1.TabIndex = 2
        Me.optPaperKbn1.Text = "フォーム"
        '
        'optPaperKbn0
        '
        Me.optPaperKbn0.Checked = True
        Me.optPaperKbn0.Location = New System.Drawing.Point(132, 3)
        Me.optPaperKbn0.Name = "optPaperKbn0"
        Me.optPaperKbn0.Size = New System.Drawing.Size(60, 24)
        Me.optPaperKbn0.TabIndex = 1
        Me.optPaperKbn0.TabStop = True
        Me.optPaperKbn0.Text = "白紙"
        '
        'uclPaperKbn
        '
        Me.uclPaperKbn.Location = New System.Drawing.Point(4, 3)
        Me.uclPaperKbn.Name = "uclPaperKbn"
        Me.uclPaperKbn.Size = New System.Drawing.Size(125, 24)
        Me.uclPaperKbn.TabIndex = 0
        Me.uclPaperKbn.TabStop = False
        Me.uclPaperKbn.Text = "用紙の種類"
        '
        'gpbBumonHanniSelect
        '
        Me.gpbBumonHanniSelect.Controls.Add(Me.optBumonHanniSelect1)
        Me.gpbBumonHanniSelect.Controls.Add(Me.optBumonHanniSelect0)
        Me.gpbBumonHanniSelect.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance5.ForeColor = System.Drawing.Color.Blue
        Me.gpbBumonHanniSelect.HeaderAppearance = Appearance5
        Me.gpbBumonHanniSelect.Location = New System.Drawing.Point(488, 152)
        Me.gpbBumonHanniSelect.Name = "gpbBumonHanniSelect"
        Me.gpbBumonHanniSelect.Size = New System.Drawing.Size(200, 56)
        Me.gpbBumonHanniSelect.TabIndex = 10
        Me.gpbBumonHanniSelect.Text = "部門範囲選択"
        '
        'optBumonHanniSelect1
        '
        Me.optBumonHanniSelect1.Location = New System.Drawing.Point(104, 24)
        Me.optBumonHanniSelect1.Name = "optBumonHanniSelect1"
        Me.optBumonHanniSelect1.Size = New System.Drawing.Size(88, 24)
        Me.optBumonHanniSelect1.TabIndex = 1
        Me.optBumonHanniSelect1.Text = "任意集計"
        '
        'optBumonHanniSelect0
        '
        Me.optBumonHanniSelect0.Checked = True
        Me.optBumonHanniSelect0.Location = New System.Drawing.Point(16, 24)
        Me.optBumonHanniSelect0.Name = "optBumonHanniSelect0"
        Me.optBumonHanniSelect0.Size = New System.Drawing.Size(56, 24)
        Me.optBumonHanniSelect0.TabIndex = 0
        Me.optBumonHanniSelect0.TabStop = True
        Me.optBumonHanniSelect0.Text = "部門"
        '
        'gpbBumonHanni
        '
        Me.gpbBumonHanni.Controls.Add(Me.txtToBumonName)
        Me.gpbBumonHanni.Controls.Add(Me.uclToBumonCode)
        Me.gpbBumonHanni.Controls.Add(Me.lblFromToBumonHanni)
        Me.gpbBumonHanni.Controls.Add(Me.txtFromBumonName)
        Me.gpbBumonHanni.Controls.Add(Me.uclFromBumonCode)
        Me.gpbBumonHanni.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance6.ForeColor = System.Drawing.Color.Blue
        Me.gpbBumonHanni.HeaderAppearance = Appearance6
        Me.gpbBumonHanni.Location = New System.Drawing.Point(488, 224)
        Me.gpbBumonHanni.Name = "gpbBumonHanni"
        Me.gpbBumonHanni.Size = New System.Drawing.Size(472, 56)
        Me.gpbBumonHanni.TabIndex = 11
        Me.gpbBumonHanni.Text = "部門範囲"
        '
        'txtToBumonName
        '
        Me.txtToBumonName.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtToBumonName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtToBumonName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtToBumonName.Location = New System.Drawing.Point(287, 24)
        Me.txtToBumonName.Name = "txtToBumonName"
        Me.txtToBumonName.ReadOnly = True
        Me.txtToBumonName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtToBumonName.Size = New System.Drawing.Size(168, 20)
        Me.txtToBumonName.TabIndex = 3
        Me.txtToBumonName.TabStop = False
        Me.txtToBumonName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'uclToBumonCode
        '
        Me.uclToBumonCode.GuideData = Nothing
        Me.uclToBumonCode.IsKyotsuhiBumon = False
        Me.uclToBumonCode.IsNinniShukeisaki = False
        Me.uclToBumonCode.Location = New System.Drawing.Point(248, 24)
        Me.uclToBumonCode.Modified = False
        Me.uclToBumonCode.Name = "uclToBumonCode"
        Me.uclToBumonCode.Size = New System.Drawing.Size(40, 20)
        Me.uclToBumonCode.TabIndex = 2
        '
        'lblFromToBumonHanni
        '
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblFromToBumonHanni.Appearance = Appearance7
        Me.lblFromToBumonHanni.Location = New System.Drawing.Point(226, 24)
        Me.lblFromToBumonHanni.Name = "lblFromToBumonHanni"
        Me.lblFromToBumonHanni.Size = New System.Drawing.Size(24, 20)
        Me.lblFromToBumonHanni.TabIndex = 4
        Me.lblFromToBumonHanni.Text = "～"
        '
        'txtFromBumonName
        '
        Me.txtFromBumonName.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtFromBumonName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFromBumonName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFromBumonName.Location = New System.Drawing.Point(55, 24)
        Me.txtFromBumonName.Name = "txtFromBumonName"
        Me.txtFromBumonName.ReadOnly = True
        Me.txtFromBumonName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFromBumonName.Size = New System.Drawing.Size(168, 20)
        Me.txtFromBumonName.TabIndex = 1
        Me.txtFromBumonName.TabStop = False
        Me.txtFromBumonName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'uclFromBumonCode
        '
        Me.uclFromBumonCode.GuideData = Nothing
        Me.uclFromBumonCode.IsKyotsuhiBumon = False
        Me.uclFromBumonCode.IsNinniShukeisaki = False
        Me.uclFromBumonCode.Location = New System.Drawing.Point(16, 24)
        Me.uclFromBumonCode.Modified = False
        Me.uclFromBumonCode.Name = "uclFromBumonCode"
        Me.uclFromBumonCode.Size = New System.Drawing.Size(40, 20)
        Me.uclFromBumonCode.TabIndex = 0
        '
        'gpbChohyoSelect
        '
        Me.gpbChohyoSelect.Controls.Add(Me.pnlSeizogenkaOutputKbn)
        Me.gpbChohyoSelect.Controls.Add(Me.pnlSonekiKeisanshoOutputKbn)
        Me.gpbChohyoSelect.Controls.Add(Me.uclSeizogenkaOutputKbn)
        Me.gpbChohyoSelect.Controls.Add(Me.uclSonekiKeisanshoOutputKbn)
        Me.gpbChohyoSelect.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance8.ForeColor = System.Drawing.Color.Blue
        Me.gpbChohyoSelect.HeaderAppearance = Appearance8
        Me.gpbChohyoSelect.Location = New System.Drawing.Point(5, 448)
        Me.gpbChohyoSelect.Name = "gpbChohyoSelect"
        Me.gpbChohyoSelect.Size = New System.Drawing.Size(400, 78)
        Me.gpbChohyoSelect.TabIndex = 9
        Me.gpbChohyoSelect.Text = "帳表選択"
        '
        'pnlSeizogenkaOutputKbn
        '
        Me.pnlSeizogenkaOutputKbn.Controls.Add(Me.optSeizogenkaOutputKbn0)
        Me.pnlSeizogenkaOutputKbn.Controls.Add(Me.optSeizogenkaOutputKbn1)
        Me.pnlSeizogenkaOutputKbn.Location = New System.Drawing.Point(184, 48)
        Me.pnlSeizogenkaOutputKbn.Name = "pnlSeizogenkaOutputKbn"
        Me.pnlSeizogenkaOutputKbn.Size = New System.Drawing.Size(208, 24)
        Me.pnlSeizogenkaOutputKbn.TabIndex = 3
        '
        'optSeizogenkaOutputKbn0
        '
        Me.optSeizogenkaOutputKbn0.Checked = True
        Me.optSeizogenkaOutputKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optSeizogenkaOutputKbn0.Name = "optSeizogenkaOutputKbn0"
        Me.optSeizogenkaOutputKbn0.Size = New System.Drawing.Size(80, 24)
        Me.optSeizogenkaOutputKbn0.TabIndex = 0
        Me.optSeizogenkaOutputKbn0.TabStop = True
        Me.optSeizogenkaOutputKbn0.Text = "出力する"
        '
        'optSeizogenkaOutputKbn1
        '
        Me.optSeizogenkaOutputKbn1.Location = New System.Drawing.Point(104, 0)
        Me.optSeizogenkaOutputKbn1.Name = "optSeizogenkaOutputKbn1"
        Me.optSeizogenkaOutputKbn1.Size = New System.Drawing.Size(96, 24)
        Me.optSeizogenkaOutputKbn1.TabIndex = 1
        Me.optSeizogenkaOutputKbn1.Text = "出力しない"
        '
        'pnlSonekiKeisanshoOutputKbn
        '
        Me.pnlSonekiKeisanshoOutputKbn.Controls.Add(Me.optSonekiKeisanshoOutputKbn0)
        Me.pnlSonekiKeisanshoOutputKbn.Controls.Add(Me.optSonekiKeisanshoOutputKbn1)
        Me.pnlSonekiKeisanshoOutputKbn.Location = New System.Drawing.Point(184, 24)
        Me.pnlSonekiKeisanshoOutputKbn.Name = "pnlSonekiKeisanshoOutputKbn"
        Me.pnlSonekiKeisanshoOutputKbn.Size = New System.Drawing.Size(208, 24)
        Me.pnlSonekiKeisanshoOutputKbn.TabIndex = 1
        '
        'optSonekiKeisanshoOutputKbn0
        '
        Me.optSonekiKeisanshoOutputKbn0.Checked = True
        Me.optSonekiKeisanshoOutputKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optSonekiKeisanshoOutputKbn0.Name = "optSonekiKeisanshoOutputKbn0"
        Me.optSonekiKeisanshoOutputKbn0.Size = New System.Drawing.Size(80, 24)
        Me.optSonekiKeisanshoOutputKbn0.TabIndex = 0
        Me.optSonekiKeisanshoOutputKbn0.TabStop = True
        Me.optSonekiKeisanshoOutputKbn0.Text = "出力する"
        '
        'optSonekiKeisanshoOutputKbn1
        '
        Me.optSonekiKeisanshoOutputKbn1.Location = New System.Drawing.Point(104, 0)
        Me.optSonekiKeisanshoOutputKbn1.Name = "optSonekiKeisanshoOutputKbn1"
        Me.optSonekiKeisanshoOutputKbn1.Size = New System.Drawing.Size(96, 24)
        Me.optSonekiKeisanshoOutputKbn1.TabIndex = 1
        Me.optSonekiKeisanshoOutputKbn1.Text = "出力しない"
        '
        'uclSeizogenkaOutputKbn
        '
        Me.uclSeizogenkaOutputKbn.Location = New System.Drawing.Point(16, 48)
        Me.uclSeizogenkaOutputKbn.Name = "uclSeizogenkaOutputKbn"
        Me.uclSeizogenkaOutputKbn.Size = New System.Drawing.Size(160, 24)
        Me.uclSeizogenkaOutputKbn.TabIndex = 2
        Me.uclSeizogenkaOutputKbn.TabStop = False
        Me.uclSeizogenkaOutputKbn.Text = "製造原価報告書"
        '
        'uclSonekiKeisanshoOutputKbn
        '
        Me.uclSonekiKeisanshoOutputKbn.Location = New System.Drawing.Point(16, 24)
        Me.uclSonekiKeisanshoOutputKbn.Name = "uclSonekiKeisanshoOutputKbn"
        Me.uclSonekiKeisanshoOutputKbn.Size = New System.Drawing.Size(160, 24)
        Me.uclSonekiKeisanshoOutputKbn.TabIndex = 0
        Me.uclSonekiKeisanshoOutputKbn.TabStop = False
        Me.uclSonekiKeisanshoOutputKbn.Text = "損益計算書"
        '
        'gpbHaifugakuSettei
        '
        Me.gpbHaifugakuSettei.Controls.Add(Me.optHaifugakuSettei1)
        Me.gpbHaifugakuSettei.Controls.Add(Me.optHaifugakuSettei0)
        Me.gpbHaifugakuSettei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance9.ForeColor = System.Drawing.Color.Blue
        Me.gpbHaifugakuSettei.HeaderAppearance = Appearance9
        Me.gpbHaifugakuSettei.Location = New System.Drawing.Point(5, 384)
        Me.gpbHaifugakuSettei.Name = "gpbHaifugakuSettei"
        Me.gpbHaifugakuSettei.Size = New System.Drawing.Size(196, 56)
        Me.gpbHaifugakuSettei.TabIndex = 8
        Me.gpbHaifugakuSettei.Text = "配賦額設定"
        '
        'optHaifugakuSettei1
        '
        Me.optHaifugakuSettei1.Location = New System.Drawing.Point(104, 24)
        Me.optHaifugakuSettei1.Name = "optHaifugakuSettei1"
        Me.optHaifugakuSettei1.Size = New System.Drawing.Size(80, 24)
        Me.optHaifugakuSettei1.TabIndex = 1
        Me.optHaifugakuSettei1.Text = "含まない"
        '
        'optHaifugakuSettei0
        '
        Me.optHaifugakuSettei0.Checked = True
        Me.optHaifugakuSettei0.Location = New System.Drawing.Point(16, 24)
        Me.optHaifugakuSettei0.Name = "optHaifugakuSettei0"
        Me.optHaifugakuSettei0.Size = New System.Drawing.Size(56, 24)
        Me.optHaifugakuSettei0.TabIndex = 0
        Me.optHaifugakuSettei0.TabStop = True
        Me.optHaifugakuSettei0.Text = "含む"
        '
        'frmZaiBmYosanKanriOutput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 15)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.gpbHaifugakuSettei)
        Me.Controls.Add(Me.gpbChohyoSelect)
        Me.Controls.Add(Me.gpbBumonHanniSelect)
        Me.Controls.Add(Me.gpbBumonHanni)
        Me.Controls.Add(Me.pnlPaperKbn)
        Me.Controls.Add(Me.pnlOutputTanni)
        Me.Controls.Add(Me.pnlKessanShiwake)
        Me.Controls.Add(Me.pnlOutputMonth)
        Me.Controls.Add(Me.pnlOutputKbn)
        Me.Etc1Caption = "部数"
        Me.Etc1Visible = True
        Me.GroupCode = New String() {"BmYosanKanri"}
        Me.HikaeVisible = False
        Me.JimushoHikaeVisible = False
        Me.JumenVisible = False
        Me.Name = "frmZaiBmYosanKanriOutput"
        Me.OutputOrderDirection = Jalnorex.Ixvorio.Framework.Report.Engine.frmFwkPrintShijiBase.Direction.Descending
        Me.TeishutsuVisible = False
        Me.Text = "部門別予算管理表出力"
        Me.Controls.SetChildIndex(Me.pnlMyNumber, 0)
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
        Me.Controls.SetChildIndex(Me.pnlOutputKbn, 0)
        Me.Controls.SetChildIndex(Me.pnlOutputMonth, 0)
        Me.Controls.SetChildIndex(Me.pnlKessanShiwake, 0)
        Me.Controls.SetChildIndex(Me.pnlOutputTanni, 0)
        Me.Controls.SetChildIndex(Me.pnlPaperKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbBumonHanni, 0)
        Me.Controls.SetChildIndex(Me.gpbBumonHanniSelect, 0)
        Me.Controls.SetChildIndex(Me.gpbChohyoSelect, 0)
        Me.Controls.SetChildIndex(Me.gpbHaifugakuSettei, 0)
        Me.pnlOutputShurui.ResumeLayout(False)
        Me.pnlPrintShurui.ResumeLayout(False)
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDuplex.ResumeLayout(False)
        Me.JalnorexPanel1.ResumeLayout(False)
        Me.pnlMyNumber.ResumeLayout(False)
        Me.pnlOutputKbn.ResumeLayout(False)
        Me.pnlOutputMonth.ResumeLayout(False)
        Me.pnlKessanShiwake.ResumeLayout(False)
        Me.pnlOutputTanni.ResumeLayout(False)
        Me.pnlPaperKbn.ResumeLayout(False)
        CType(Me.gpbBumonHanniSelect, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbBumonHanniSelect.ResumeLayout(False)
        CType(Me.gpbBumonHanni, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbBumonHanni.ResumeLayout(False)
        CType(Me.txtToBumonName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFromBumonName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbChohyoSelect, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbChohyoSelect.ResumeLayout(False)
        Me.pnlSeizogenkaOutputKbn.ResumeLayout(False)
        Me.pnlSonekiKeisanshoOutputKbn.ResumeLayout(False)
        CType(Me.gpbHaifugakuSettei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbHaifugakuSettei.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pnlOutputKbn As Framework.UI.JalnorexPanel
    Friend WithEvents optOutputKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optOutputKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclOutputKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlOutputMonth As Framework.UI.JalnorexPanel
    Friend WithEvents uclOutputMonth As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblToOutputMonth As Framework.UI.JalnorexLabel
    Friend WithEvents lblFromToOutputMonth As Framework.UI.JalnorexLabel
    Friend WithEvents lblFromOutputMonth As Framework.UI.JalnorexLabel
    Friend WithEvents uclToOutputMonth As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents uclFromOutputMonth As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents pnlKessanShiwake As Framework.UI.JalnorexPanel
    Friend WithEvents optKessanShiwake1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optKessanShiwake0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclKessanShiwake As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlOutputTanni As Framework.UI.JalnorexPanel
    Friend WithEvents optOutputTanni1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optOutputTanni0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclOutputTanni As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents gpbBumonHanniSelect As Framework.UI.JalnorexGroupBox
    Friend WithEvents optBumonHanniSelect1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optBumonHanniSelect0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbChohyoSelect As Framework.UI.JalnorexGroupBox
    Friend WithEvents pnlSeizogenkaOutputKbn As Framework.UI.JalnorexPanel
    Friend WithEvents optSeizogenkaOutputKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optSeizogenkaOutputKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlSonekiKeisanshoOutputKbn As Framework.UI.JalnorexPanel
    Friend WithEvents optSonekiKeisanshoOutputKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optSonekiKeisanshoOutputKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclSeizogenkaOutputKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclSonekiKeisanshoOutputKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents gpbHaifugakuSettei As Framework.UI.JalnorexGroupBox
    Friend WithEvents optHaifugakuSettei1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optHaifugakuSettei0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbBumonHanni As Framework.UI.JalnorexGroupBox
    Friend WithEvents uclToBumonCode As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor
    Friend WithEvents lblFromToBumonHanni As Framework.UI.JalnorexLabel
    Friend WithEvents uclFromBumonCode As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor
    Friend WithEvents pnlPaperKbn As Framework.UI.JalnorexPanel
    Friend WithEvents optPaperKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optPaperKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclPaperKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents txtToBumonName As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtFromBumonName As Framework.UI.JalnorexTextEditor
End Class
