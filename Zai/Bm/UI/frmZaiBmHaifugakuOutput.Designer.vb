<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiBmHaifugakuOutput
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

    Friend WithEvents pnlOutputKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optOutputKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optOutputKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclOutputKbn As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlOutputMonth As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents uclOutputMonth As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblToOutputMonth As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFromToOutputMonth As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFromOutputMonth As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents uclToOutputMonth As Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents uclFromOutputMonth As Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents pnlKessanShiwake As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optKessanShiwake1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKessanShiwake0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclKessanShiwake As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlOutputKingaku As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optOutputKingaku1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optOutputKingaku0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclOutputKingaku As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlBumonHanni As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents lblFromToBumonHanni As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtToBumonName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtFromBumonName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents uclToBumonCode As Zai.Fw.UI.ZaiFwBumonIDTextEditor
    Friend WithEvents uclFromBumonCode As Zai.Fw.UI.ZaiFwBumonIDTextEditor
    Friend WithEvents uclBumonHanni As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlOutputTanni As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optOutputTanni1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optOutputTanni0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclOutputTanni As Zai.Fw.UI.ZaiFwEqualLayoutWithColon

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim lblToOutputMonth_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblFromToOutputMonth_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblFromOutputMonth_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblFromToBumonHanni_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.pnlOutputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optOutputKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optOutputKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclOutputKbn = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlOutputMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblToOutputMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFromToOutputMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFromOutputMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclToOutputMonth = New Zai.Fw.UI.ZaiFwTsukiAppointTextEditor()
        Me.uclFromOutputMonth = New Zai.Fw.UI.ZaiFwTsukiAppointTextEditor()
        Me.uclOutputMonth = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlKessanShiwake = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optKessanShiwake1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKessanShiwake0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclKessanShiwake = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlOutputKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optOutputKingaku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optOutputKingaku0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclOutputKingaku = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlBumonHanni = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblFromToBumonHanni = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtToBumonName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.txtFromBumonName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.uclToBumonCode = New Zai.Fw.UI.ZaiFwBumonIDTextEditor()
        Me.uclFromBumonCode = New Zai.Fw.UI.ZaiFwBumonIDTextEditor()
        Me.uclBumonHanni = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlOutputTanni = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optOutputTanni1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optOutputTanni0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclOutputTanni = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlOutputShurui.SuspendLayout()
        Me.pnlPrintShurui.SuspendLayout()
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDuplex.SuspendLayout()
        Me.JalnorexPanel1.SuspendLayout()
        Me.pnlMyNumber.SuspendLayout()
        Me.pnlOutputKbn.SuspendLayout()
        Me.pnlOutputMonth.SuspendLayout()
        Me.pnlKessanShiwake.SuspendLayout()
        Me.pnlOutputKingaku.SuspendLayout()
        Me.pnlBumonHanni.SuspendLayout()
        CType(Me.txtToBumonName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFromBumonName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOutputTanni.SuspendLayout()
        Me.SuspendLayout()
        '
        'JalnorexPanel2
        '
        Me.JalnorexPanel2.Size = New System.Drawing.Size(524, 96)
        Me.JalnorexPanel2.TabIndex = 9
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
        Me.pnlPrintShurui.Location = New System.Drawing.Point(488, 176)
        Me.pnlPrintShurui.Visible = False
        '
        'pnlDuplex
        '
        Me.pnlDuplex.Location = New System.Drawing.Point(488, 208)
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
        Me.optOutputKbn0.TabIndex = 0
        Me.optOutputKbn0.TabStop = True
        Me.optOutputKbn0.Text = "当期"
        '
        'optOutputKbn1
        '
        Me.optOutputKbn1.Location = New System.Drawing.Point(216, 3)
        Me.optOutputKbn1.Name = "optOutputKbn1"
        Me.optOutputKbn1.Size = New System.Drawing.Size(56, 24)
        Me.optOutputKbn1.TabIndex = 1
        Me.optOutputKbn1.Text = "翌期"
        '
        'uclOutputKbn
        '
        Me.uclOutputKbn.Location = New System.Drawing.Point(4, 3)
        Me.uclOutputKbn.Name = "uclOutputKbn"
        Me.uclOutputKbn.Size = New System.Drawing.Size(125, 24)
        Me.uclOutputKbn.TabIndex = 20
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
        lblToOutputMonth_Appearance.TextVAlignAsString = "Middle"
        Me.lblToOutputMonth.Appearance = lblToOutputMonth_Appearance
        Me.lblToOutputMonth.Location = New System.Drawing.Point(246, 3)
        Me.lblToOutputMonth.Name = "lblToOutputMonth"
        Me.lblToOutputMonth.Size = New System.Drawing.Size(20, 24)
        Me.lblToOutputMonth.TabIndex = 5
        Me.lblToOutputMonth.Text = "月"
        '
        'lblFromToOutputMonth
        '
        lblFromToOutputMonth_Appearance.TextVAlignAsString = "Middle"
        Me.lblFromToOutputMonth.Appearance = lblFromToOutputMonth_Appearance
        Me.lblFromToOutputMonth.Location = New System.Drawing.Point(187, 3)
        Me.lblFromToOutputMonth.Name = "lblFromToOutputMonth"
        Me.lblFromToOutputMonth.Size = New System.Drawing.Size(20, 24)
        Me.lblFromToOutputMonth.TabIndex = 4
        Me.lblFromToOutputMonth.Text = "～"
        '
        'lblFromOutputMonth
        '
        lblFromOutputMonth_Appearance.TextVAlignAsString = "Middle"
        Me.lblFromOutputMonth.Appearance = lblFromOutputMonth_Appearance
        Me.lblFromOutputMonth.Location = New System.Drawing.Point(162, 3)
        Me.lblFromOutputMonth.Name = "lblFromOutputMonth"
        Me.lblFromOutputMonth.Size = New System.Drawing.Size(20, 24)
        Me.lblFromOutputMonth.TabIndex = 3
        Me.lblFromOutputMonth.Text = "月"
        '
        'uclToOutputMonth
        '
        Me.uclToOutputMonth.GuideData = Nothing
        Me.uclToOutputMonth.Location = New System.Drawing.Point(216, 3)
        Me.uclToOutputMonth.Modified = False
        Me.uclToOutputMonth.Name = "uclToOutputMonth"
        Me.uclToOutputMonth.Size = New System.Drawing.Size(24, 20)
        Me.uclToOutputMonth.TabIndex = 1
        Me.uclToOutputMonth.Value = Nothing
        '
        'uclFromOutputMonth
        '
        Me.uclFromOutputMonth.GuideData = Nothing
        Me.uclFromOutputMonth.Location = New System.Drawing.Point(132, 3)
        Me.uclFromOutputMonth.Modified = False
        Me.uclFromOutputMonth.Name = "uclFromOutputMonth"
        Me.uclFromOutputMonth.Size = New System.Drawing.Size(24, 20)
        Me.uclFromOutputMonth.TabIndex = 0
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
        Me.optKessanShiwake1.TabIndex = 1
        Me.optKessanShiwake1.Text = "含まない"
        '
        'optKessanShiwake0
        '
        Me.optKessanShiwake0.Checked = True
        Me.optKessanShiwake0.Location = New System.Drawing.Point(132, 3)
        Me.optKessanShiwake0.Name = "optKessanShiwake0"
        Me.optKessanShiwake0.Size = New System.Drawing.Size(56, 24)
        Me.optKessanShiwake0.TabIndex = 0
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
        'pnlOutputKingaku
        '
        Me.pnlOutputKingaku.Controls.Add(Me.optOutputKingaku1)
        Me.pnlOutputKingaku.Controls.Add(Me.optOutputKingaku0)
        Me.pnlOutputKingaku.Controls.Add(Me.uclOutputKingaku)
        Me.pnlOutputKingaku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlOutputKingaku.Location = New System.Drawing.Point(5, 346)
        Me.pnlOutputKingaku.Name = "pnlOutputKingaku"
        Me.pnlOutputKingaku.Size = New System.Drawing.Size(480, 28)
        Me.pnlOutputKingaku.TabIndex = 7
        '
        'optOutputKingaku1
        '
        Me.optOutputKingaku1.Location = New System.Drawing.Point(216, 3)
        Me.optOutputKingaku1.Name = "optOutputKingaku1"
        Me.optOutputKingaku1.Size = New System.Drawing.Size(56, 24)
        Me.optOutputKingaku1.TabIndex = 1
        Me.optOutputKingaku1.Text = "累計"
        '
        'optOutputKingaku0
        '
        Me.optOutputKingaku0.Checked = True
        Me.optOutputKingaku0.Location = New System.Drawing.Point(132, 3)
        Me.optOutputKingaku0.Name = "optOutputKingaku0"
        Me.optOutputKingaku0.Size = New System.Drawing.Size(60, 24)
        Me.optOutputKingaku0.TabIndex = 0
        Me.optOutputKingaku0.TabStop = True
        Me.optOutputKingaku0.Text = "発生"
        '
        'uclOutputKingaku
        '
        Me.uclOutputKingaku.Location = New System.Drawing.Point(4, 3)
        Me.uclOutputKingaku.Name = "uclOutputKingaku"
        Me.uclOutputKingaku.Size = New System.Drawing.Size(125, 24)
        Me.uclOutputKingaku.TabIndex = 0
        Me.uclOutputKingaku.TabStop = False
        Me.uclOutputKingaku.Text = "出力金額"
        '
        'pnlBumonHanni
        '
        Me.pnlBumonHanni.Controls.Add(Me.lblFromToBumonHanni)
        Me.pnlBumonHanni.Controls.Add(Me.txtToBumonName)
        Me.pnlBumonHanni.Controls.Add(Me.txtFromBumonName)
        Me.pnlBumonHanni.Controls.Add(Me.uclToBumonCode)
        Me.pnlBumonHanni.Controls.Add(Me.uclFromBumonCode)
        Me.pnlBumonHanni.Controls.Add(Me.uclBumonHanni)
        Me.pnlBumonHanni.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlBumonHanni.Location = New System.Drawing.Point(5, 380)
        Me.pnlBumonHanni.Name = "pnlBumonHanni"
        Me.pnlBumonHanni.Size = New System.Drawing.Size(584, 28)
        Me.pnlBumonHanni.TabIndex = 8
        '
        'lblFromToBumonHanni
        '
        lblFromToBumonHanni_Appearance.TextVAlignAsString = "Middle"
        Me.lblFromToBumonHanni.Appearance = lblFromToBumonHanni_Appearance
        Me.lblFromToBumonHanni.Location = New System.Drawing.Point(342, 3)
        Me.lblFromToBumonHanni.Name = "lblFromToBumonHanni"
        Me.lblFromToBumonHanni.Size = New System.Drawing.Size(20, 24)
        Me.lblFromToBumonHanni.TabIndex = 5
        Me.lblFromToBumonHanni.Text = "～"
        '
        'txtToBumonName
        '
        Me.txtToBumonName.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtToBumonName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtToBumonName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtToBumonName.Location = New System.Drawing.Point(403, 3)
        Me.txtToBumonName.Name = "txtToBumonName"
        Me.txtToBumonName.ReadOnly = True
        Me.txtToBumonName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtToBumonName.Size = New System.Drawing.Size(168, 20)
        Me.txtToBumonName.TabIndex = 4
        Me.txtToBumonName.TabStop = False
        '
        'txtFromBumonName
        '
        Me.txtFromBumonName.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFromBumonName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFromBumonName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFromBumonName.Location = New System.Drawing.Point(171, 3)
        Me.txtFromBumonName.Name = "txtFromBumonName"
        Me.txtFromBumonName.ReadOnly = True
        Me.txtFromBumonName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFromBumonName.Size = New System.Drawing.Size(168, 20)
        Me.txtFromBumonName.TabIndex = 3
        Me.txtFromBumonName.TabStop = False
        '
        'uclToBumonCode
        '
        Me.uclToBumonCode.BumonLevel = 0
        Me.uclToBumonCode.GuideData = Nothing
        Me.uclToBumonCode.IsHasseiBumon = False
        Me.uclToBumonCode.IsNinniShukeisaki = False
        Me.uclToBumonCode.Location = New System.Drawing.Point(364, 3)
        Me.uclToBumonCode.Modified = False
        Me.uclToBumonCode.Name = "uclToBumonCode"
        Me.uclToBumonCode.Size = New System.Drawing.Size(40, 20)
        Me.uclToBumonCode.TabIndex = 2
        '
        'uclFromBumonCode
        '
        Me.uclFromBumonCode.BumonLevel = 0
        Me.uclFromBumonCode.GuideData = Nothing
        Me.uclFromBumonCode.IsHasseiBumon = False
        Me.uclFromBumonCode.IsNinniShukeisaki = False
        Me.uclFromBumonCode.Location = New System.Drawing.Point(132, 3)
        Me.uclFromBumonCode.Modified = False
        Me.uclFromBumonCode.Name = "uclFromBumonCode"
        Me.uclFromBumonCode.Size = New System.Drawing.Size(40, 20)
        Me.uclFromBumonCode.TabIndex = 1
        '
        'uclBumonHanni
        '
        Me.uclBumonHanni.Location = New System.Drawing.Point(4, 3)
        Me.uclBumonHanni.Name = "uclBumonHanni"
        Me.uclBumonHanni.Size = New System.Drawing.Size(125, 24)
        Me.uclBumonHanni.TabIndex = 0
        Me.uclBumonHanni.TabStop = False
        Me.uclBumonHanni.Text = "部門範囲"
        '
        'pnlOutputTanni
        '
        Me.pnlOutputTanni.Controls.Add(Me.optOutputTanni1)
        Me.pnlOutputTanni.Controls.Add(Me.optOutputTanni0)
        Me.pnlOutputTanni.Controls.Add(Me.uclOutputTanni)
        Me.pnlOutputTanni.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlOutputTanni.Location = New System.Drawing.Point(5, 312)
        Me.pnlOutputTanni.Name = "pnlOutputTanni"
        Me.pnlOutputTanni.Size = New System.Drawing.Size(480, 28)
        Me.pnlOutputTanni.TabIndex = 6
        '
        'optOutputTanni1
        '
        Me.optOutputTanni1.Location = New System.Drawing.Point(216, 3)
        Me.optOutputTanni1.Name = "optOutputTanni1"
        Me.optOutputTanni1.Size = New System.Drawing.Size(56, 24)
        Me.optOutputTanni1.TabIndex = 1
        Me.optOutputTanni1.Text = "千円"
        '
        'optOutputTanni0
        '
        Me.optOutputTanni0.Checked = True
        Me.optOutputTanni0.Location = New System.Drawing.Point(132, 3)
        Me.optOutputTanni0.Name = "optOutputTanni0"
        Me.optOutputTanni0.Size = New System.Drawing.Size(36, 24)
        Me.optOutputTanni0.TabIndex = 0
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
        'frmZaiBmHaifugakuOutput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 15)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.pnlBumonHanni)
        Me.Controls.Add(Me.pnlOutputTanni)
        Me.Controls.Add(Me.pnlOutputKingaku)
        Me.Controls.Add(Me.pnlKessanShiwake)
        Me.Controls.Add(Me.pnlOutputMonth)
        Me.Controls.Add(Me.pnlOutputKbn)
        Me.Etc1Caption = "部数"
        Me.Etc1Visible = True
        Me.GroupCode = New String() {"BmHaifugaku"}
        Me.HikaeVisible = False
        Me.JimushoHikaeVisible = False
        Me.JumenVisible = False
        Me.Name = "frmZaiBmHaifugakuOutput"
        Me.OutputOrderDirection = Framework.Report.Engine.frmFwkPrintShijiBase.Direction.Right
        Me.TeishutsuVisible = False
        Me.Text = "共通費配賦額計算書出力"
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
        Me.Controls.SetChildIndex(Me.pnlOutputKingaku, 0)
        Me.Controls.SetChildIndex(Me.pnlOutputTanni, 0)
        Me.Controls.SetChildIndex(Me.pnlBumonHanni, 0)
        Me.pnlOutputShurui.ResumeLayout(False)
        Me.pnlPrintShurui.ResumeLayout(False)
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDuplex.ResumeLayout(False)
        Me.JalnorexPanel1.ResumeLayout(False)
        Me.pnlMyNumber.ResumeLayout(False)
        Me.pnlOutputKbn.ResumeLayout(False)
        Me.pnlOutputMonth.ResumeLayout(False)
        Me.pnlKessanShiwake.ResumeLayout(False)
        Me.pnlOutputKingaku.ResumeLayout(False)
        Me.pnlBumonHanni.ResumeLayout(False)
        CType(Me.txtToBumonName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFromBumonName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOutputTanni.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
