Partial Class frmZaiPjHaifugakuOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    Friend WithEvents lblToOutputMonth As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFromToOutputMonth As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFromOutputMonth As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents uclToOutputMonth As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents uclFromOutputMonth As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents uclOutputKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclOutputMonth As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents optOutputKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optOutputKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclKessanShiwake As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents optKessanShiwake0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKessanShiwake1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclKingakuTanni As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents optKingakuTanni1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKingakuTanni0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlOutputKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents pnlOutputMonth As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents pnlKessanShiwake As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents pnlKingakuTanni As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents pnlOutputKingaku As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optOutputKingaku1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optOutputKingaku0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclOutputKingaku As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlKansetsuhiHani As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents uclKansetsuhiHani As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclToKansetsuhiCode As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor
    Friend WithEvents lblFromToKansetsuhiHani As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtFromKansetsuhiName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtToKansetsuhiName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents uclFromKansetsuhiCode As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiPjHaifugakuOutput))
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.pnlOutputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.uclOutputKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optOutputKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optOutputKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.pnlOutputMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.uclOutputMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.lblToOutputMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFromToOutputMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFromOutputMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclToOutputMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor()
        Me.uclFromOutputMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor()
        Me.pnlKessanShiwake = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.uclKessanShiwake = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optKessanShiwake0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKessanShiwake1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.pnlKingakuTanni = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.uclKingakuTanni = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optKingakuTanni1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKingakuTanni0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.pnlKansetsuhiHani = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.uclToKansetsuhiCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor()
        Me.lblFromToKansetsuhiHani = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtFromKansetsuhiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.txtToKansetsuhiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.uclFromKansetsuhiCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor()
        Me.uclKansetsuhiHani = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlOutputKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optOutputKingaku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optOutputKingaku0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclOutputKingaku = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlOutputShurui.SuspendLayout()
        Me.pnlPrintShurui.SuspendLayout()
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDuplex.SuspendLayout()
        Me.JalnorexPanel1.SuspendLayout()
        Me.pnlMyNumber.SuspendLayout()
        Me.pnlOutputKbn.SuspendLayout()
        Me.pnlOutputMonth.SuspendLayout()
        Me.pnlKessanShiwake.SuspendLayout()
        Me.pnlKingakuTanni.SuspendLayout()
        Me.pnlKansetsuhiHani.SuspendLayout()
        CType(Me.txtFromKansetsuhiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtToKansetsuhiName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOutputKingaku.SuspendLayout()
        Me.SuspendLayout()
        '
        'JalnorexFixGuide1
        '
        Me.JalnorexFixGuide1.FixGuideString = resources.GetString("JalnorexFixGuide1.FixGuideString")
        '
        'JalnorexPanel2
        '
        Me.JalnorexPanel2.Size = New System.Drawing.Size(524, 72)
        Me.JalnorexPanel2.TabIndex = 11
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
        Me.btnAllSelect.TabIndex = 9
        '
        'btnAllClear
        '
        Me.btnAllClear.TabIndex = 10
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
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblToOutputMonth.Appearance = Appearance3
        Me.lblToOutputMonth.Location = New System.Drawing.Point(240, 3)
        Me.lblToOutputMonth.Name = "lblToOutputMonth"
        Me.lblToOutputMonth.Size = New System.Drawing.Size(20, 24)
        Me.lblToOutputMonth.TabIndex = 0
        Me.lblToOutputMonth.Text = "月"
        '
        'lblFromToOutputMonth
        '
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblFromToOutputMonth.Appearance = Appearance4
        Me.lblFromToOutputMonth.Location = New System.Drawing.Point(186, 3)
        Me.lblFromToOutputMonth.Name = "lblFromToOutputMonth"
        Me.lblFromToOutputMonth.Size = New System.Drawing.Size(20, 24)
        Me.lblFromToOutputMonth.TabIndex = 0
        Me.lblFromToOutputMonth.Text = "～"
        '
        'lblFromOutputMonth
        '
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblFromOutputMonth.Appearance = Appearance5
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
        'pnlKansetsuhiHani
        '
        Me.pnlKansetsuhiHani.Controls.Add(Me.uclToKansetsuhiCode)
        Me.pnlKansetsuhiHani.Controls.Add(Me.lblFromToKansetsuhiHani)
        Me.pnlKansetsuhiHani.Controls.Add(Me.txtFromKansetsuhiName)
        Me.pnlKansetsuhiHani.Controls.Add(Me.txtToKansetsuhiName)
        Me.pnlKansetsuhiHani.Controls.Add(Me.uclFromKansetsuhiCode)
        Me.pnlKansetsuhiHani.Controls.Add(Me.uclKansetsuhiHani)
        Me.pnlKansetsuhiHani.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlKansetsuhiHani.Location = New System.Drawing.Point(5, 345)
        Me.pnlKansetsuhiHani.Name = "pnlKansetsuhiHani"
        Me.pnlKansetsuhiHani.Size = New System.Drawing.Size(587, 28)
        Me.pnlKansetsuhiHani.TabIndex = 8
        '
        'uclToKansetsuhiCode
        '
        Me.uclToKansetsuhiCode.BumonLevel = 0
        Me.uclToKansetsuhiCode.GuideData = Nothing
        Me.uclToKansetsuhiCode.IsHasseiBumon = False
        Me.uclToKansetsuhiCode.IsKansetsuhi = True
        Me.uclToKansetsuhiCode.IsKyotsuhiBumon = False
        Me.uclToKansetsuhiCode.IsNinniShukeisaki = False
        Me.uclToKansetsuhiCode.Location = New System.Drawing.Point(364, 4)
        Me.uclToKansetsuhiCode.MessageID = "Zai_Err_KansetsuhiCode"
        Me.uclToKansetsuhiCode.Modified = False
        Me.uclToKansetsuhiCode.Name = "uclToKansetsuhiCode"
        Me.uclToKansetsuhiCode.Size = New System.Drawing.Size(40, 20)
        Me.uclToKansetsuhiCode.TabIndex = 2
        '
        'lblFromToKansetsuhiHani
        '
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblFromToKansetsuhiHani.Appearance = Appearance6
        Me.lblFromToKansetsuhiHani.Location = New System.Drawing.Point(342, 4)
        Me.lblFromToKansetsuhiHani.Name = "lblFromToKansetsuhiHani"
        Me.lblFromToKansetsuhiHani.Size = New System.Drawing.Size(24, 20)
        Me.lblFromToKansetsuhiHani.TabIndex = 14
        Me.lblFromToKansetsuhiHani.Text = "～"
        '
        'txtFromKansetsuhiName
        '
        Me.txtFromKansetsuhiName.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFromKansetsuhiName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFromKansetsuhiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFromKansetsuhiName.Location = New System.Drawing.Point(171, 4)
        Me.txtFromKansetsuhiName.Name = "txtFromKansetsuhiName"
        Me.txtFromKansetsuhiName.ReadOnly = True
        Me.txtFromKansetsuhiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFromKansetsuhiName.Size = New System.Drawing.Size(168, 20)
        Me.txtFromKansetsuhiName.TabIndex = 1
        Me.txtFromKansetsuhiName.TabStop = False
        Me.txtFromKansetsuhiName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtToKansetsuhiName
        '
        Me.txtToKansetsuhiName.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtToKansetsuhiName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtToKansetsuhiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtToKansetsuhiName.Location = New System.Drawing.Point(403, 4)
        Me.txtToKansetsuhiName.Name = "txtToKansetsuhiName"
        Me.txtToKansetsuhiName.ReadOnly = True
        Me.txtToKansetsuhiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtToKansetsuhiName.Size = New System.Drawing.Size(168, 20)
        Me.txtToKansetsuhiName.TabIndex = 3
        Me.txtToKansetsuhiName.TabStop = False
        Me.txtToKansetsuhiName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'uclFromKansetsuhiCode
        '
        Me.uclFromKansetsuhiCode.BumonLevel = 0
        Me.uclFromKansetsuhiCode.GuideData = Nothing
        Me.uclFromKansetsuhiCode.IsHasseiBumon = False
        Me.uclFromKansetsuhiCode.IsKansetsuhi = True
        Me.uclFromKansetsuhiCode.IsKyotsuhiBumon = False
        Me.uclFromKansetsuhiCode.IsNinniShukeisaki = False
        Me.uclFromKansetsuhiCode.Location = New System.Drawing.Point(132, 4)
        Me.uclFromKansetsuhiCode.MessageID = "Zai_Err_KansetsuhiCode"
        Me.uclFromKansetsuhiCode.Modified = False
        Me.uclFromKansetsuhiCode.Name = "uclFromKansetsuhiCode"
        Me.uclFromKansetsuhiCode.Size = New System.Drawing.Size(40, 20)
        Me.uclFromKansetsuhiCode.TabIndex = 0
        '
        'uclKansetsuhiHani
        '
        Me.uclKansetsuhiHani.Location = New System.Drawing.Point(4, 2)
        Me.uclKansetsuhiHani.Name = "uclKansetsuhiHani"
        Me.uclKansetsuhiHani.Size = New System.Drawing.Size(125, 24)
        Me.uclKansetsuhiHani.TabIndex = 13
        Me.uclKansetsuhiHani.TabStop = False
        Me.uclKansetsuhiHani.Text = "間接費範囲"
        '
        'pnlOutputKingaku
        '
        Me.pnlOutputKingaku.Controls.Add(Me.optOutputKingaku1)
        Me.pnlOutputKingaku.Controls.Add(Me.optOutputKingaku0)
        Me.pnlOutputKingaku.Controls.Add(Me.uclOutputKingaku)
        Me.pnlOutputKingaku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlOutputKingaku.Location = New System.Drawing.Point(5, 316)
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
        Me.uclOutputKingaku.TabIndex = 13
        Me.uclOutputKingaku.TabStop = False
        Me.uclOutputKingaku.Text = "出力金額"
        '
        'frmZaiPjHaifugakuOutput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 15)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.pnlOutputKingaku)
        Me.Controls.Add(Me.pnlOutputKbn)
        Me.Controls.Add(Me.pnlOutputMonth)
        Me.Controls.Add(Me.pnlKessanShiwake)
        Me.Controls.Add(Me.pnlKingakuTanni)
        Me.Controls.Add(Me.pnlKansetsuhiHani)
        Me.Etc1Caption = "部数"
        Me.Etc1Visible = True
        Me.GroupCode = New String() {"PjHaifugaku"}
        Me.HikaeVisible = False
        Me.JimushoHikaeVisible = False
        Me.JumenVisible = False
        Me.Name = "frmZaiPjHaifugakuOutput"
        Me.OutputOrderDirection = Jalnorex.Ixvorio.Framework.Report.Engine.frmFwkPrintShijiBase.Direction.Ascending
        Me.TeishutsuVisible = False
        Me.Text = "間接費配賦額計算書出力"
        Me.Controls.SetChildIndex(Me.pnlMyNumber, 0)
        Me.Controls.SetChildIndex(Me.pnlKansetsuhiHani, 0)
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
        Me.Controls.SetChildIndex(Me.pnlOutputKingaku, 0)
        Me.pnlOutputShurui.ResumeLayout(False)
        Me.pnlPrintShurui.ResumeLayout(False)
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDuplex.ResumeLayout(False)
        Me.JalnorexPanel1.ResumeLayout(False)
        Me.pnlMyNumber.ResumeLayout(False)
        Me.pnlOutputKbn.ResumeLayout(False)
        Me.pnlOutputMonth.ResumeLayout(False)
        Me.pnlKessanShiwake.ResumeLayout(False)
        Me.pnlKingakuTanni.ResumeLayout(False)
        Me.pnlKansetsuhiHani.ResumeLayout(False)
        CType(Me.txtFromKansetsuhiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtToKansetsuhiName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOutputKingaku.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
