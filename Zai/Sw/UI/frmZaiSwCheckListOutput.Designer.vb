<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiSwCheckListOutput
    Inherits Zai.Fw.Report.frmZaiFwPrintShijiBase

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

    Friend WithEvents pnlOutputKbn As Framework.UI.JalnorexPanel
    Friend WithEvents optOutputKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optOutputKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlOutputMonth As Framework.UI.JalnorexPanel
    Friend WithEvents uclOutputMonth As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclOutputKbn As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlKessanShiwake As Framework.UI.JalnorexPanel
    Friend WithEvents optKessanShiwake2 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optKessanShiwake0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclKessanShiwake As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents optKessanShiwake1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlMonthChangePage As Framework.UI.JalnorexPanel
    Friend WithEvents optMonthChangePage0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclMonthChangePage As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents optMonthChangePage1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlOutputStyle As Framework.UI.JalnorexPanel
    Friend WithEvents optOutputStyle0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclOutputStyle As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents optOutputStyle1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbCheckListContent As Framework.UI.JalnorexGroupBox
    Friend WithEvents optCheckListContent2 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optCheckListContent0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optCheckListContent1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbTotalOutputKamoku As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblTotalOutputKamoku4 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTotalOutputKamoku3 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTotalOutputKamoku2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTotalOutputKamoku1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblTotalOutputKamoku0 As Framework.UI.JalnorexLabel
    Friend WithEvents pnlOutputJunjo As Framework.UI.JalnorexPanel
    Friend WithEvents optOutputJunjo0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclOutputJunjo As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents optOutputJunjo1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents cboCheckListInputTanto As Framework.UI.JalnorexComboEditor
    Friend WithEvents uclCheckListInputTanto As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclCheckListInputDate As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclDenpyoSreach As Zai.Fw.UI.ZaiFwSlipSearch
    Friend WithEvents uclOutputFromMonth As Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents uclOutputToMonth As Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents lblOutputFromMonth As Framework.UI.JalnorexLabel
    Friend WithEvents lblOutputToMonth As Framework.UI.JalnorexLabel
    Friend WithEvents lblOutputMonthFromTo As Framework.UI.JalnorexLabel
    Friend WithEvents txtCheckListInputDate As Framework.UI.JalnorexDateTimeEditor2
    Friend WithEvents uclTotalOutputKamokuCode4 As Zai.Fw.UI.ZaiFwKamokuIDTextEditor
    Friend WithEvents uclTotalOutputKamokuCode2 As Zai.Fw.UI.ZaiFwKamokuIDTextEditor
    Friend WithEvents uclTotalOutputKamokuCode3 As Zai.Fw.UI.ZaiFwKamokuIDTextEditor
    Friend WithEvents txtTotalOutputKamokuName4 As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtTotalOutputKamokuName3 As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtTotalOutputKamokuName2 As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtTotalOutputKamokuName0 As Framework.UI.JalnorexTextEditor
    Friend WithEvents uclTotalOutputKamokuCode0 As Zai.Fw.UI.ZaiFwKamokuIDTextEditor
    Friend WithEvents uclTotalOutputKamokuCode1 As Zai.Fw.UI.ZaiFwKamokuIDTextEditor
    Friend WithEvents txtTotalOutputKamokuName1 As Framework.UI.JalnorexTextEditor
    Friend WithEvents pnlCheckListContent As Framework.UI.JalnorexPanel

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないで下さい。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.pnlOutputKbn = New Framework.UI.JalnorexPanel
        Me.optOutputKbn0 = New Framework.UI.JalnorexRadioButton
        Me.uclOutputKbn = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.optOutputKbn1 = New Framework.UI.JalnorexRadioButton
        Me.pnlOutputMonth = New Framework.UI.JalnorexPanel
        Me.uclOutputFromMonth = New Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
        Me.uclOutputMonth = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclOutputToMonth = New Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
        Me.lblOutputFromMonth = New Framework.UI.JalnorexLabel
        Me.lblOutputToMonth = New Framework.UI.JalnorexLabel
        Me.lblOutputMonthFromTo = New Framework.UI.JalnorexLabel
        Me.pnlKessanShiwake = New Framework.UI.JalnorexPanel
        Me.optKessanShiwake2 = New Framework.UI.JalnorexRadioButton
        Me.optKessanShiwake0 = New Framework.UI.JalnorexRadioButton
        Me.uclKessanShiwake = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.optKessanShiwake1 = New Framework.UI.JalnorexRadioButton
        Me.pnlMonthChangePage = New Framework.UI.JalnorexPanel
        Me.optMonthChangePage0 = New Framework.UI.JalnorexRadioButton
        Me.uclMonthChangePage = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.optMonthChangePage1 = New Framework.UI.JalnorexRadioButton
        Me.pnlOutputJunjo = New Framework.UI.JalnorexPanel
        Me.optOutputJunjo0 = New Framework.UI.JalnorexRadioButton
        Me.uclOutputJunjo = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.optOutputJunjo1 = New Framework.UI.JalnorexRadioButton
        Me.pnlOutputStyle = New Framework.UI.JalnorexPanel
        Me.optOutputStyle0 = New Framework.UI.JalnorexRadioButton
        Me.uclOutputStyle = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.optOutputStyle1 = New Framework.UI.JalnorexRadioButton
        Me.gpbCheckListContent = New Framework.UI.JalnorexGroupBox
        Me.cboCheckListInputTanto = New Framework.UI.JalnorexComboEditor
        Me.uclCheckListInputTanto = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclCheckListInputDate = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.txtCheckListInputDate = New Framework.UI.JalnorexDateTimeEditor2
        Me.pnlCheckListContent = New Framework.UI.JalnorexPanel
        Me.optCheckListContent1 = New Framework.UI.JalnorexRadioButton
        Me.optCheckListContent2 = New Framework.UI.JalnorexRadioButton
        Me.optCheckListContent0 = New Framework.UI.JalnorexRadioButton
        Me.gpbTotalOutputKamoku = New Framework.UI.JalnorexGroupBox
        Me.lblTotalOutputKamoku4 = New Framework.UI.JalnorexLabel
        Me.lblTotalOutputKamoku3 = New Framework.UI.JalnorexLabel
        Me.lblTotalOutputKamoku2 = New Framework.UI.JalnorexLabel
        Me.lblTotalOutputKamoku1 = New Framework.UI.JalnorexLabel
        Me.lblTotalOutputKamoku0 = New Framework.UI.JalnorexLabel
        Me.uclTotalOutputKamokuCode4 = New Zai.Fw.UI.ZaiFwKamokuIDTextEditor
        Me.uclTotalOutputKamokuCode2 = New Zai.Fw.UI.ZaiFwKamokuIDTextEditor
        Me.uclTotalOutputKamokuCode3 = New Zai.Fw.UI.ZaiFwKamokuIDTextEditor
        Me.txtTotalOutputKamokuName4 = New Framework.UI.JalnorexTextEditor
        Me.txtTotalOutputKamokuName3 = New Framework.UI.JalnorexTextEditor
        Me.txtTotalOutputKamokuName2 = New Framework.UI.JalnorexTextEditor
        Me.txtTotalOutputKamokuName0 = New Framework.UI.JalnorexTextEditor
        Me.uclTotalOutputKamokuCode0 = New Zai.Fw.UI.ZaiFwKamokuIDTextEditor
        Me.uclTotalOutputKamokuCode1 = New Zai.Fw.UI.ZaiFwKamokuIDTextEditor
        Me.txtTotalOutputKamokuName1 = New Framework.UI.JalnorexTextEditor
        Me.uclDenpyoSreach = New Zai.Fw.UI.ZaiFwSlipSearch
        Me.pnlOutputShurui.SuspendLayout()
        Me.pnlPrintShurui.SuspendLayout()
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDuplex.SuspendLayout()
        Me.JalnorexPanel1.SuspendLayout()
        Me.pnlMyNumber.SuspendLayout()
        Me.pnlOutputKbn.SuspendLayout()
        Me.pnlOutputMonth.SuspendLayout()
        Me.pnlKessanShiwake.SuspendLayout()
        Me.pnlMonthChangePage.SuspendLayout()
        Me.pnlOutputJunjo.SuspendLayout()
        Me.pnlOutputStyle.SuspendLayout()
        CType(Me.gpbCheckListContent, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbCheckListContent.SuspendLayout()
        CType(Me.cboCheckListInputTanto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCheckListContent.SuspendLayout()
        CType(Me.gpbTotalOutputKamoku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbTotalOutputKamoku.SuspendLayout()
        CType(Me.txtTotalOutputKamokuName4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalOutputKamokuName3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalOutputKamokuName2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalOutputKamokuName0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalOutputKamokuName1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'JalnorexPanel2
        '
        Me.JalnorexPanel2.Size = New System.Drawing.Size(524, 90)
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
        Me.pnlPrintShurui.Location = New System.Drawing.Point(16, 464)
        Me.pnlPrintShurui.Visible = False
        '
        'btnAllSelect
        '
        Me.btnAllSelect.TabIndex = 13
        '
        'btnAllClear
        '
        Me.btnAllClear.TabIndex = 14
        '
        'pnlDuplex
        '
        Me.pnlDuplex.Location = New System.Drawing.Point(16, 488)
        Me.pnlDuplex.Visible = False
        '
        'JalnorexPanel1
        '
        Me.JalnorexPanel1.Location = New System.Drawing.Point(5, 174)
        Me.JalnorexPanel1.TabIndex = 2
        '
        'uclFunction
        '
        Me.uclFunction.F6KeyText = "出力様式"
        Me.uclFunction.SF12KeyText = "全終了"
        '
        'uclHeader
        '
        Me.uclHeader.IsDisplayBtnTodokede = True
        '
        'pnlOutputKbn
        '
        Me.pnlOutputKbn.Controls.Add(Me.optOutputKbn0)
        Me.pnlOutputKbn.Controls.Add(Me.uclOutputKbn)
        Me.pnlOutputKbn.Controls.Add(Me.optOutputKbn1)
        Me.pnlOutputKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlOutputKbn.Location = New System.Drawing.Point(5, 206)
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
        'uclOutputKbn
        '
        Me.uclOutputKbn.Location = New System.Drawing.Point(4, 3)
        Me.uclOutputKbn.Name = "uclOutputKbn"
        Me.uclOutputKbn.Size = New System.Drawing.Size(125, 24)
        Me.uclOutputKbn.TabIndex = 13
        Me.uclOutputKbn.TabStop = False
        Me.uclOutputKbn.Text = "出力区分"
        '
        'optOutputKbn1
        '
        Me.optOutputKbn1.Location = New System.Drawing.Point(216, 3)
        Me.optOutputKbn1.Name = "optOutputKbn1"
        Me.optOutputKbn1.Size = New System.Drawing.Size(56, 24)
        Me.optOutputKbn1.TabIndex = 1
        Me.optOutputKbn1.Text = "翌期"
        '
        'pnlOutputMonth
        '
        Me.pnlOutputMonth.Controls.Add(Me.uclOutputFromMonth)
        Me.pnlOutputMonth.Controls.Add(Me.uclOutputMonth)
        Me.pnlOutputMonth.Controls.Add(Me.uclOutputToMonth)
        Me.pnlOutputMonth.Controls.Add(Me.lblOutputFromMonth)
        Me.pnlOutputMonth.Controls.Add(Me.lblOutputToMonth)
        Me.pnlOutputMonth.Controls.Add(Me.lblOutputMonthFromTo)
        Me.pnlOutputMonth.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlOutputMonth.Location = New System.Drawing.Point(5, 238)
        Me.pnlOutputMonth.Name = "pnlOutputMonth"
        Me.pnlOutputMonth.Size = New System.Drawing.Size(480, 28)
        Me.pnlOutputMonth.TabIndex = 4
        '
        'uclOutputFromMonth
        '
        Me.uclOutputFromMonth.GuideData = Nothing
        Me.uclOutputFromMonth.Location = New System.Drawing.Point(132, 4)
        Me.uclOutputFromMonth.Modified = False
        Me.uclOutputFromMonth.Name = "uclOutputFromMonth"
        Me.uclOutputFromMonth.ShiwakeStartCheck = True
        Me.uclOutputFromMonth.Size = New System.Drawing.Size(24, 20)
        Me.uclOutputFromMonth.TabIndex = 0
        Me.uclOutputFromMonth.Value = Nothing
        '
        'uclOutputMonth
        '
        Me.uclOutputMonth.Location = New System.Drawing.Point(4, 3)
        Me.uclOutputMonth.Name = "uclOutputMonth"
        Me.uclOutputMonth.Size = New System.Drawing.Size(125, 24)
        Me.uclOutputMonth.TabIndex = 13
        Me.uclOutputMonth.TabStop = False
        Me.uclOutputMonth.Text = "出力月"
        '
        'uclOutputToMonth
        '
        Me.uclOutputToMonth.GuideData = Nothing
        Me.uclOutputToMonth.Location = New System.Drawing.Point(208, 4)
        Me.uclOutputToMonth.Modified = False
        Me.uclOutputToMonth.Name = "uclOutputToMonth"
        Me.uclOutputToMonth.ShiwakeStartCheck = True
        Me.uclOutputToMonth.Size = New System.Drawing.Size(24, 20)
        Me.uclOutputToMonth.TabIndex = 1
        Me.uclOutputToMonth.Value = Nothing
        '
        'lblOutputFromMonth
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblOutputFromMonth.Appearance = Appearance1
        Me.lblOutputFromMonth.Location = New System.Drawing.Point(160, 3)
        Me.lblOutputFromMonth.Name = "lblOutputFromMonth"
        Me.lblOutputFromMonth.Size = New System.Drawing.Size(22, 24)
        Me.lblOutputFromMonth.TabIndex = 18
        Me.lblOutputFromMonth.Text = "月"
        '
        'lblOutputToMonth
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblOutputToMonth.Appearance = Appearance2
        Me.lblOutputToMonth.Location = New System.Drawing.Point(236, 3)
        Me.lblOutputToMonth.Name = "lblOutputToMonth"
        Me.lblOutputToMonth.Size = New System.Drawing.Size(24, 24)
        Me.lblOutputToMonth.TabIndex = 19
        Me.lblOutputToMonth.Text = "月"
        '
        'lblOutputMonthFromTo
        '
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblOutputMonthFromTo.Appearance = Appearance3
        Me.lblOutputMonthFromTo.Location = New System.Drawing.Point(184, 3)
        Me.lblOutputMonthFromTo.Name = "lblOutputMonthFromTo"
        Me.lblOutputMonthFromTo.Size = New System.Drawing.Size(21, 24)
        Me.lblOutputMonthFromTo.TabIndex = 22
        Me.lblOutputMonthFromTo.Text = "～"
        '
        'pnlKessanShiwake
        '
        Me.pnlKessanShiwake.Controls.Add(Me.optKessanShiwake2)
        Me.pnlKessanShiwake.Controls.Add(Me.optKessanShiwake0)
        Me.pnlKessanShiwake.Controls.Add(Me.uclKessanShiwake)
        Me.pnlKessanShiwake.Controls.Add(Me.optKessanShiwake1)
        Me.pnlKessanShiwake.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlKessanShiwake.Location = New System.Drawing.Point(5, 270)
        Me.pnlKessanShiwake.Name = "pnlKessanShiwake"
        Me.pnlKessanShiwake.Size = New System.Drawing.Size(480, 28)
        Me.pnlKessanShiwake.TabIndex = 5
        '
        'optKessanShiwake2
        '
        Me.optKessanShiwake2.Location = New System.Drawing.Point(310, 3)
        Me.optKessanShiwake2.Name = "optKessanShiwake2"
        Me.optKessanShiwake2.Size = New System.Drawing.Size(124, 24)
        Me.optKessanShiwake2.TabIndex = 2
        Me.optKessanShiwake2.Text = "決算仕訳のみ"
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
        Me.uclKessanShiwake.TabIndex = 13
        Me.uclKessanShiwake.TabStop = False
        Me.uclKessanShiwake.Text = "決算仕訳"
        '
        'optKessanShiwake1
        '
        Me.optKessanShiwake1.Location = New System.Drawing.Point(216, 3)
        Me.optKessanShiwake1.Name = "optKessanShiwake1"
        Me.optKessanShiwake1.Size = New System.Drawing.Size(88, 24)
        Me.optKessanShiwake1.TabIndex = 1
        Me.optKessanShiwake1.Text = "含まない"
        '
        'pnlMonthChangePage
        '
        Me.pnlMonthChangePage.Controls.Add(Me.optMonthChangePage0)
        Me.pnlMonthChangePage.Controls.Add(Me.uclMonthChangePage)
        Me.pnlMonthChangePage.Controls.Add(Me.optMonthChangePage1)
        Me.pnlMonthChangePage.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlMonthChangePage.Location = New System.Drawing.Point(5, 366)
        Me.pnlMonthChangePage.Name = "pnlMonthChangePage"
        Me.pnlMonthChangePage.Size = New System.Drawing.Size(480, 28)
        Me.pnlMonthChangePage.TabIndex = 8
        '
        'optMonthChangePage0
        '
        Me.optMonthChangePage0.Checked = True
        Me.optMonthChangePage0.Location = New System.Drawing.Point(132, 3)
        Me.optMonthChangePage0.Name = "optMonthChangePage0"
        Me.optMonthChangePage0.Size = New System.Drawing.Size(56, 24)
        Me.optMonthChangePage0.TabIndex = 0
        Me.optMonthChangePage0.TabStop = True
        Me.optMonthChangePage0.Text = "する"
        '
        'uclMonthChangePage
        '
        Me.uclMonthChangePage.Location = New System.Drawing.Point(4, 3)
        Me.uclMonthChangePage.Name = "uclMonthChangePage"
        Me.uclMonthChangePage.Size = New System.Drawing.Size(125, 24)
        Me.uclMonthChangePage.TabIndex = 13
        Me.uclMonthChangePage.TabStop = False
        Me.uclMonthChangePage.Text = "月別改ページ"
        '
        'optMonthChangePage1
        '
        Me.optMonthChangePage1.Location = New System.Drawing.Point(216, 3)
        Me.optMonthChangePage1.Name = "optMonthChangePage1"
        Me.optMonthChangePage1.Size = New System.Drawing.Size(72, 24)
        Me.optMonthChangePage1.TabIndex = 1
        Me.optMonthChangePage1.Text = "しない"
        '
        'pnlOutputJunjo
        '
        Me.pnlOutputJunjo.Controls.Add(Me.optOutputJunjo0)
        Me.pnlOutputJunjo.Controls.Add(Me.uclOutputJunjo)
        Me.pnlOutputJunjo.Controls.Add(Me.optOutputJunjo1)
        Me.pnlOutputJunjo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlOutputJunjo.Location = New System.Drawing.Point(5, 334)
        Me.pnlOutputJunjo.Name = "pnlOutputJunjo"
        Me.pnlOutputJunjo.Size = New System.Drawing.Size(480, 28)
        Me.pnlOutputJunjo.TabIndex = 7
        '
        'optOutputJunjo0
        '
        Me.optOutputJunjo0.Checked = True
        Me.optOutputJunjo0.Location = New System.Drawing.Point(132, 3)
        Me.optOutputJunjo0.Name = "optOutputJunjo0"
        Me.optOutputJunjo0.Size = New System.Drawing.Size(72, 24)
        Me.optOutputJunjo0.TabIndex = 0
        Me.optOutputJunjo0.TabStop = True
        Me.optOutputJunjo0.Text = "日付順"
        '
        'uclOutputJunjo
        '
        Me.uclOutputJunjo.Location = New System.Drawing.Point(4, 3)
        Me.uclOutputJunjo.Name = "uclOutputJunjo"
        Me.uclOutputJunjo.Size = New System.Drawing.Size(125, 24)
        Me.uclOutputJunjo.TabIndex = 13
        Me.uclOutputJunjo.TabStop = False
        Me.uclOutputJunjo.Text = "出力順序"
        '
        'optOutputJunjo1
        '
        Me.optOutputJunjo1.Location = New System.Drawing.Point(216, 3)
        Me.optOutputJunjo1.Name = "optOutputJunjo1"
        Me.optOutputJunjo1.Size = New System.Drawing.Size(72, 24)
        Me.optOutputJunjo1.TabIndex = 1
        Me.optOutputJunjo1.Text = "入力順"
        '
        'pnlOutputStyle
        '
        Me.pnlOutputStyle.Controls.Add(Me.optOutputStyle0)
        Me.pnlOutputStyle.Controls.Add(Me.uclOutputStyle)
        Me.pnlOutputStyle.Controls.Add(Me.optOutputStyle1)
        Me.pnlOutputStyle.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlOutputStyle.Location = New System.Drawing.Point(5, 302)
        Me.pnlOutputStyle.Name = "pnlOutputStyle"
        Me.pnlOutputStyle.Size = New System.Drawing.Size(480, 28)
        Me.pnlOutputStyle.TabIndex = 6
        '
        'optOutputStyle0
        '
        Me.optOutputStyle0.Checked = True
        Me.optOutputStyle0.Location = New System.Drawing.Point(132, 3)
        Me.optOutputStyle0.Name = "optOutputStyle0"
        Me.optOutputStyle0.Size = New System.Drawing.Size(108, 24)
        Me.optOutputStyle0.TabIndex = 0
        Me.optOutputStyle0.TabStop = True
        Me.optOutputStyle0.Text = "標準サイズ"
        '
        'uclOutputStyle
        '
        Me.uclOutputStyle.Location = New System.Drawing.Point(4, 3)
        Me.uclOutputStyle.Name = "uclOutputStyle"
        Me.uclOutputStyle.Size = New System.Drawing.Size(125, 24)
        Me.uclOutputStyle.TabIndex = 13
        Me.uclOutputStyle.TabStop = False
        Me.uclOutputStyle.Text = "出力様式"
        '
        'optOutputStyle1
        '
        Me.optOutputStyle1.Location = New System.Drawing.Point(241, 3)
        Me.optOutputStyle1.Name = "optOutputStyle1"
        Me.optOutputStyle1.Size = New System.Drawing.Size(103, 24)
        Me.optOutputStyle1.TabIndex = 1
        Me.optOutputStyle1.Text = "圧縮サイズ"
        '
        'gpbCheckListContent
        '
        Me.gpbCheckListContent.Controls.Add(Me.cboCheckListInputTanto)
        Me.gpbCheckListContent.Controls.Add(Me.uclCheckListInputTanto)
        Me.gpbCheckListContent.Controls.Add(Me.uclCheckListInputDate)
        Me.gpbCheckListContent.Controls.Add(Me.txtCheckListInputDate)
        Me.gpbCheckListContent.Controls.Add(Me.pnlCheckListContent)
        Me.gpbCheckListContent.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance4.ForeColor = System.Drawing.Color.Blue
        Me.gpbCheckListContent.HeaderAppearance = Appearance4
        Me.gpbCheckListContent.Location = New System.Drawing.Point(5, 408)
        Me.gpbCheckListContent.Name = "gpbCheckListContent"
        Me.gpbCheckListContent.Size = New System.Drawing.Size(499, 128)
        Me.gpbCheckListContent.TabIndex = 9
        Me.gpbCheckListContent.Text = "チェックリスト内容"
        '
        'cboCheckListInputTanto
        '
        Me.cboCheckListInputTanto.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.cboCheckListInputTanto.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCheckListInputTanto.Enabled = False
        Me.cboCheckListInputTanto.Font = CType(New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), System.Drawing.Font)
        Me.cboCheckListInputTanto.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboCheckListInputTanto.Location = New System.Drawing.Point(296, 96)
        Me.cboCheckListInputTanto.Name = "cboCheckListInputTanto"
        Me.cboCheckListInputTanto.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboCheckListInputTanto.Size = New System.Drawing.Size(156, 20)
        Me.cboCheckListInputTanto.TabIndex = 2
        Me.cboCheckListInputTanto.Value = ""
        '
        'uclCheckListInputTanto
        '
        Me.uclCheckListInputTanto.Enabled = False
        Me.uclCheckListInputTanto.Location = New System.Drawing.Point(208, 94)
        Me.uclCheckListInputTanto.Name = "uclCheckListInputTanto"
        Me.uclCheckListInputTanto.Size = New System.Drawing.Size(84, 24)
        Me.uclCheckListInputTanto.TabIndex = 25
        Me.uclCheckListInputTanto.TabStop = False
        Me.uclCheckListInputTanto.Text = "仕訳入力者"
        '
        'uclCheckListInputDate
        '
        Me.uclCheckListInputDate.Enabled = False
        Me.uclCheckListInputDate.Location = New System.Drawing.Point(208, 70)
        Me.uclCheckListInputDate.Name = "uclCheckListInputDate"
        Me.uclCheckListInputDate.Size = New System.Drawing.Size(84, 24)
        Me.uclCheckListInputDate.TabIndex = 23
        Me.uclCheckListInputDate.TabStop = False
        Me.uclCheckListInputDate.Text = "仕訳入力日"
        '
        'txtCheckListInputDate
        '
        Me.txtCheckListInputDate.Day = 0
        Me.txtCheckListInputDate.DefaultValue = New Date(CType(0, Long))
        Me.txtCheckListInputDate.Enabled = False
        Me.txtCheckListInputDate.Era = ""
        Me.txtCheckListInputDate.EraNumber = 0
        Me.txtCheckListInputDate.EraRangeDate = New Date(CType(0, Long))
        Me.txtCheckListInputDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtCheckListInputDate.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtCheckListInputDate.Location = New System.Drawing.Point(296, 71)
        Me.txtCheckListInputDate.Month = 0
        Me.txtCheckListInputDate.Name = "txtCheckListInputDate"
        Me.txtCheckListInputDate.Size = New System.Drawing.Size(190, 20)
        Me.txtCheckListInputDate.TabIndex = 1
        Me.txtCheckListInputDate.Value = New Date(CType(0, Long))
        Me.txtCheckListInputDate.Year = 0
        '
        'pnlCheckListContent
        '
        Me.pnlCheckListContent.Controls.Add(Me.optCheckListContent1)
        Me.pnlCheckListContent.Controls.Add(Me.optCheckListContent2)
        Me.pnlCheckListContent.Controls.Add(Me.optCheckListContent0)
        Me.pnlCheckListContent.Location = New System.Drawing.Point(16, 24)
        Me.pnlCheckListContent.Name = "pnlCheckListContent"
        Me.pnlCheckListContent.Size = New System.Drawing.Size(216, 72)
        Me.pnlCheckListContent.TabIndex = 0
        '
        'optCheckListContent1
        '
        Me.optCheckListContent1.Location = New System.Drawing.Point(0, 24)
        Me.optCheckListContent1.Name = "optCheckListContent1"
        Me.optCheckListContent1.Size = New System.Drawing.Size(208, 24)
        Me.optCheckListContent1.TabIndex = 1
        Me.optCheckListContent1.Text = "仕訳チェックリスト（付箋内容）"
        '
        'optCheckListContent2
        '
        Me.optCheckListContent2.Location = New System.Drawing.Point(0, 48)
        Me.optCheckListContent2.Name = "optCheckListContent2"
        Me.optCheckListContent2.Size = New System.Drawing.Size(128, 24)
        Me.optCheckListContent2.TabIndex = 2
        Me.optCheckListContent2.Text = "入力チェックリスト"
        '
        'optCheckListContent0
        '
        Me.optCheckListContent0.Checked = True
        Me.optCheckListContent0.Location = New System.Drawing.Point(0, 0)
        Me.optCheckListContent0.Name = "optCheckListContent0"
        Me.optCheckListContent0.Size = New System.Drawing.Size(128, 24)
        Me.optCheckListContent0.TabIndex = 0
        Me.optCheckListContent0.TabStop = True
        Me.optCheckListContent0.Text = "仕訳チェックリスト"
        '
        'gpbTotalOutputKamoku
        '
        Me.gpbTotalOutputKamoku.Controls.Add(Me.lblTotalOutputKamoku4)
        Me.gpbTotalOutputKamoku.Controls.Add(Me.lblTotalOutputKamoku3)
        Me.gpbTotalOutputKamoku.Controls.Add(Me.lblTotalOutputKamoku2)
        Me.gpbTotalOutputKamoku.Controls.Add(Me.lblTotalOutputKamoku1)
        Me.gpbTotalOutputKamoku.Controls.Add(Me.lblTotalOutputKamoku0)
        Me.gpbTotalOutputKamoku.Controls.Add(Me.uclTotalOutputKamokuCode4)
        Me.gpbTotalOutputKamoku.Controls.Add(Me.uclTotalOutputKamokuCode2)
        Me.gpbTotalOutputKamoku.Controls.Add(Me.uclTotalOutputKamokuCode3)
        Me.gpbTotalOutputKamoku.Controls.Add(Me.txtTotalOutputKamokuName4)
        Me.gpbTotalOutputKamoku.Controls.Add(Me.txtTotalOutputKamokuName3)
        Me.gpbTotalOutputKamoku.Controls.Add(Me.txtTotalOutputKamokuName2)
        Me.gpbTotalOutputKamoku.Controls.Add(Me.txtTotalOutputKamokuName0)
        Me.gpbTotalOutputKamoku.Controls.Add(Me.uclTotalOutputKamokuCode0)
        Me.gpbTotalOutputKamoku.Controls.Add(Me.uclTotalOutputKamokuCode1)
        Me.gpbTotalOutputKamoku.Controls.Add(Me.txtTotalOutputKamokuName1)
        Me.gpbTotalOutputKamoku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance5.ForeColor = System.Drawing.Color.Blue
        Me.gpbTotalOutputKamoku.HeaderAppearance = Appearance5
        Me.gpbTotalOutputKamoku.Location = New System.Drawing.Point(512, 192)
        Me.gpbTotalOutputKamoku.Name = "gpbTotalOutputKamoku"
        Me.gpbTotalOutputKamoku.Size = New System.Drawing.Size(480, 129)
        Me.gpbTotalOutputKamoku.TabIndex = 10
        Me.gpbTotalOutputKamoku.Text = "合計行へ出力する科目指定"
        '
        'lblTotalOutputKamoku4
        '
        Me.lblTotalOutputKamoku4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotalOutputKamoku4.Location = New System.Drawing.Point(24, 100)
        Me.lblTotalOutputKamoku4.Name = "lblTotalOutputKamoku4"
        Me.lblTotalOutputKamoku4.Size = New System.Drawing.Size(16, 16)
        Me.lblTotalOutputKamoku4.TabIndex = 12
        Me.lblTotalOutputKamoku4.Text = "5."
        '
        'lblTotalOutputKamoku3
        '
        Me.lblTotalOutputKamoku3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotalOutputKamoku3.Location = New System.Drawing.Point(24, 81)
        Me.lblTotalOutputKamoku3.Name = "lblTotalOutputKamoku3"
        Me.lblTotalOutputKamoku3.Size = New System.Drawing.Size(16, 16)
        Me.lblTotalOutputKamoku3.TabIndex = 11
        Me.lblTotalOutputKamoku3.Text = "4."
        '
        'lblTotalOutputKamoku2
        '
        Me.lblTotalOutputKamoku2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotalOutputKamoku2.Location = New System.Drawing.Point(24, 62)
        Me.lblTotalOutputKamoku2.Name = "lblTotalOutputKamoku2"
        Me.lblTotalOutputKamoku2.Size = New System.Drawing.Size(16, 16)
        Me.lblTotalOutputKamoku2.TabIndex = 10
        Me.lblTotalOutputKamoku2.Text = "3."
        '
        'lblTotalOutputKamoku1
        '
        Me.lblTotalOutputKamoku1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotalOutputKamoku1.Location = New System.Drawing.Point(24, 43)
        Me.lblTotalOutputKamoku1.Name = "lblTotalOutputKamoku1"
        Me.lblTotalOutputKamoku1.Size = New System.Drawing.Size(16, 16)
        Me.lblTotalOutputKamoku1.TabIndex = 9
        Me.lblTotalOutputKamoku1.Text = "2."
        '
        'lblTotalOutputKamoku0
        '
        Me.lblTotalOutputKamoku0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotalOutputKamoku0.Location = New System.Drawing.Point(24, 24)
        Me.lblTotalOutputKamoku0.Name = "lblTotalOutputKamoku0"
        Me.lblTotalOutputKamoku0.Size = New System.Drawing.Size(16, 16)
        Me.lblTotalOutputKamoku0.TabIndex = 8
        Me.lblTotalOutputKamoku0.Text = "1."
        '
        'uclTotalOutputKamokuCode4
        '
        Me.uclTotalOutputKamokuCode4.GuideData = Nothing
        Me.uclTotalOutputKamokuCode4.Location = New System.Drawing.Point(45, 100)
        Me.uclTotalOutputKamokuCode4.Modified = False
        Me.uclTotalOutputKamokuCode4.Name = "uclTotalOutputKamokuCode4"
        Me.uclTotalOutputKamokuCode4.Size = New System.Drawing.Size(40, 20)
        Me.uclTotalOutputKamokuCode4.TabIndex = 8
        '
        'uclTotalOutputKamokuCode2
        '
        Me.uclTotalOutputKamokuCode2.GuideData = Nothing
        Me.uclTotalOutputKamokuCode2.Location = New System.Drawing.Point(45, 62)
        Me.uclTotalOutputKamokuCode2.Modified = False
        Me.uclTotalOutputKamokuCode2.Name = "uclTotalOutputKamokuCode2"
        Me.uclTotalOutputKamokuCode2.Size = New System.Drawing.Size(40, 20)
        Me.uclTotalOutputKamokuCode2.TabIndex = 4
        '
        'uclTotalOutputKamokuCode3
        '
        Me.uclTotalOutputKamokuCode3.GuideData = Nothing
        Me.uclTotalOutputKamokuCode3.Location = New System.Drawing.Point(45, 81)
        Me.uclTotalOutputKamokuCode3.Modified = False
        Me.uclTotalOutputKamokuCode3.Name = "uclTotalOutputKamokuCode3"
        Me.uclTotalOutputKamokuCode3.Size = New System.Drawing.Size(40, 20)
        Me.uclTotalOutputKamokuCode3.TabIndex = 6
        '
        'txtTotalOutputKamokuName4
        '
        Me.txtTotalOutputKamokuName4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalOutputKamokuName4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalOutputKamokuName4.Location = New System.Drawing.Point(84, 100)
        Me.txtTotalOutputKamokuName4.Name = "txtTotalOutputKamokuName4"
        Me.txtTotalOutputKamokuName4.ReadOnly = True
        Me.txtTotalOutputKamokuName4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTotalOutputKamokuName4.Size = New System.Drawing.Size(136, 20)
        Me.txtTotalOutputKamokuName4.TabIndex = 9
        Me.txtTotalOutputKamokuName4.TabStop = False
        Me.txtTotalOutputKamokuName4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtTotalOutputKamokuName3
        '
        Me.txtTotalOutputKamokuName3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalOutputKamokuName3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalOutputKamokuName3.Location = New System.Drawing.Point(84, 81)
        Me.txtTotalOutputKamokuName3.Name = "txtTotalOutputKamokuName3"
        Me.txtTotalOutputKamokuName3.ReadOnly = True
        Me.txtTotalOutputKamokuName3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTotalOutputKamokuName3.Size = New System.Drawing.Size(136, 20)
        Me.txtTotalOutputKamokuName3.TabIndex = 7
        Me.txtTotalOutputKamokuName3.TabStop = False
        Me.txtTotalOutputKamokuName3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtTotalOutputKamokuName2
        '
        Me.txtTotalOutputKamokuName2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalOutputKamokuName2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalOutputKamokuName2.Location = New System.Drawing.Point(84, 62)
        Me.txtTotalOutputKamokuName2.Name = "txtTotalOutputKamokuName2"
        Me.txtTotalOutputKamokuName2.ReadOnly = True
        Me.txtTotalOutputKamokuName2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTotalOutputKamokuName2.Size = New System.Drawing.Size(136, 20)
        Me.txtTotalOutputKamokuName2.TabIndex = 5
        Me.txtTotalOutputKamokuName2.TabStop = False
        Me.txtTotalOutputKamokuName2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtTotalOutputKamokuName0
        '
        Me.txtTotalOutputKamokuName0.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalOutputKamokuName0.CausesValidation = False
        Me.txtTotalOutputKamokuName0.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalOutputKamokuName0.Location = New System.Drawing.Point(84, 24)
        Me.txtTotalOutputKamokuName0.Name = "txtTotalOutputKamokuName0"
        Me.txtTotalOutputKamokuName0.ReadOnly = True
        Me.txtTotalOutputKamokuName0.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTotalOutputKamokuName0.Size = New System.Drawing.Size(136, 20)
        Me.txtTotalOutputKamokuName0.TabIndex = 1
        Me.txtTotalOutputKamokuName0.TabStop = False
        Me.txtTotalOutputKamokuName0.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'uclTotalOutputKamokuCode0
        '
        Me.uclTotalOutputKamokuCode0.GuideData = Nothing
        Me.uclTotalOutputKamokuCode0.Location = New System.Drawing.Point(45, 24)
        Me.uclTotalOutputKamokuCode0.Modified = False
        Me.uclTotalOutputKamokuCode0.Name = "uclTotalOutputKamokuCode0"
        Me.uclTotalOutputKamokuCode0.Size = New System.Drawing.Size(40, 20)
        Me.uclTotalOutputKamokuCode0.TabIndex = 0
        '
        'uclTotalOutputKamokuCode1
        '
        Me.uclTotalOutputKamokuCode1.GuideData = Nothing
        Me.uclTotalOutputKamokuCode1.Location = New System.Drawing.Point(45, 43)
        Me.uclTotalOutputKamokuCode1.Modified = False
        Me.uclTotalOutputKamokuCode1.Name = "uclTotalOutputKamokuCode1"
        Me.uclTotalOutputKamokuCode1.Size = New System.Drawing.Size(40, 20)
        Me.uclTotalOutputKamokuCode1.TabIndex = 2
        '
        'txtTotalOutputKamokuName1
        '
        Me.txtTotalOutputKamokuName1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalOutputKamokuName1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalOutputKamokuName1.Location = New System.Drawing.Point(84, 43)
        Me.txtTotalOutputKamokuName1.Name = "txtTotalOutputKamokuName1"
        Me.txtTotalOutputKamokuName1.ReadOnly = True
        Me.txtTotalOutputKamokuName1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTotalOutputKamokuName1.Size = New System.Drawing.Size(136, 20)
        Me.txtTotalOutputKamokuName1.TabIndex = 3
        Me.txtTotalOutputKamokuName1.TabStop = False
        Me.txtTotalOutputKamokuName1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'uclDenpyoSreach
        '
        Me.uclDenpyoSreach.BumonNaibuIDFrom = -1
        Me.uclDenpyoSreach.BumonNaibuIDTo = -1
        Me.uclDenpyoSreach.KiKbn = Zai.Fw.Data.ZaiFwConst.KiKbn.Toki
        Me.uclDenpyoSreach.Location = New System.Drawing.Point(512, 352)
        Me.uclDenpyoSreach.Name = "uclDenpyoSreach"
        Me.uclDenpyoSreach.Size = New System.Drawing.Size(480, 184)
        Me.uclDenpyoSreach.TabIndex = 11
        Me.uclDenpyoSreach.ZeikomiSanmanKbn = 0
        '
        'frmZaiSwCheckListOutput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 15)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.gpbTotalOutputKamoku)
        Me.Controls.Add(Me.uclDenpyoSreach)
        Me.Controls.Add(Me.gpbCheckListContent)
        Me.Controls.Add(Me.pnlMonthChangePage)
        Me.Controls.Add(Me.pnlOutputJunjo)
        Me.Controls.Add(Me.pnlOutputStyle)
        Me.Controls.Add(Me.pnlKessanShiwake)
        Me.Controls.Add(Me.pnlOutputMonth)
        Me.Controls.Add(Me.pnlOutputKbn)
        Me.Etc1Caption = "部数"
        Me.Etc1Visible = True
        Me.GroupCode = New String() {"SwCheckListStandard"}
        Me.HikaeVisible = False
        Me.JimushoHikaeVisible = False
        Me.JumenVisible = False
        Me.Name = "frmZaiSwCheckListOutput"
        Me.OutputOrderDirection = Framework.Report.Engine.frmFwkPrintShijiBase.Direction.Vertical
        Me.TeishutsuVisible = False
        Me.Text = "仕訳チェックリスト出力"
        Me.Controls.SetChildIndex(Me.pnlMyNumber, 0)
        Me.Controls.SetChildIndex(Me.pnlOutputKbn, 0)
        Me.Controls.SetChildIndex(Me.pnlOutputMonth, 0)
        Me.Controls.SetChildIndex(Me.pnlKessanShiwake, 0)
        Me.Controls.SetChildIndex(Me.pnlOutputStyle, 0)
        Me.Controls.SetChildIndex(Me.pnlOutputJunjo, 0)
        Me.Controls.SetChildIndex(Me.pnlMonthChangePage, 0)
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
        Me.Controls.SetChildIndex(Me.gpbCheckListContent, 0)
        Me.Controls.SetChildIndex(Me.uclDenpyoSreach, 0)
        Me.Controls.SetChildIndex(Me.gpbTotalOutputKamoku, 0)
        Me.pnlOutputShurui.ResumeLayout(False)
        Me.pnlPrintShurui.ResumeLayout(False)
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDuplex.ResumeLayout(False)
        Me.JalnorexPanel1.ResumeLayout(False)
        Me.pnlMyNumber.ResumeLayout(False)
        Me.pnlOutputKbn.ResumeLayout(False)
        Me.pnlOutputMonth.ResumeLayout(False)
        Me.pnlKessanShiwake.ResumeLayout(False)
        Me.pnlMonthChangePage.ResumeLayout(False)
        Me.pnlOutputJunjo.ResumeLayout(False)
        Me.pnlOutputStyle.ResumeLayout(False)
        CType(Me.gpbCheckListContent, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbCheckListContent.ResumeLayout(False)
        CType(Me.cboCheckListInputTanto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCheckListContent.ResumeLayout(False)
        CType(Me.gpbTotalOutputKamoku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbTotalOutputKamoku.ResumeLayout(False)
        CType(Me.txtTotalOutputKamokuName4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalOutputKamokuName3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalOutputKamokuName2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalOutputKamokuName0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalOutputKamokuName1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
