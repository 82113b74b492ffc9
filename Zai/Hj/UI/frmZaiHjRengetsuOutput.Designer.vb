<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiHjRengetsuOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

    'Form はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents pnlOutputMonth As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents lblFromOutputMonth As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents pnlKessanShiwake As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents uclKessanShiwake As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents gpbSelectOutputType As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents optSelectOutputType2 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optSelectOutputType1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optSelectOutputType0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents linKamoku As Jalnorex.Ixvorio.Framework.UI.JalnorexLine
    Friend WithEvents gpbOutputTitle As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents txtOutputTitle As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents pnlKingakuTanni As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optKingakuTanni1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKingakuTanni0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclKingakuTanni As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclFromHojoCode As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwHojoIDTextEditor
    Friend WithEvents uclToHojoCode As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwHojoIDTextEditor
    Friend WithEvents optSelectOutputType3 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optSelectOutputType4 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclHojoCode10 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwHojoIDTextEditor
    Friend WithEvents uclHojoCode9 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwHojoIDTextEditor
    Friend WithEvents uclHojoCode8 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwHojoIDTextEditor
    Friend WithEvents uclHojoCode7 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwHojoIDTextEditor
    Friend WithEvents uclHojoCode6 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwHojoIDTextEditor
    Friend WithEvents uclHojoCode5 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwHojoIDTextEditor
    Friend WithEvents uclHojoCode4 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwHojoIDTextEditor
    Friend WithEvents uclHojoCode3 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwHojoIDTextEditor
    Friend WithEvents uclHojoCode2 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwHojoIDTextEditor
    Friend WithEvents uclHojoCode1 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwHojoIDTextEditor
    Friend WithEvents uclOutputMonth As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents uclOutputMonthColon As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents txtToHojoName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtFromHojoName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents gpbOutputKamoku As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents txtOutputKamokuName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents gpbJogaiShiteiHojo As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents gpbHojoHanni As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblFromToHojoHanni As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents gpbOutputHojo As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents optOutputHojo0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optOutputHojo1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optOutputHojo2 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents lblJogaiShiteiHojoName As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblJogaiShiteiHojoCode As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents optKessanShiwake1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKessanShiwake0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents txtHojoName10 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtHojoName9 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtHojoName8 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtHojoName7 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtHojoName6 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtHojoName5 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtHojoName4 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtHojoName3 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtHojoName2 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtHojoName1 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents uclOutputKamokuCode As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor
    Friend WithEvents gpbOutputZandakaNashiKamoku As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents optOutputZandakaNashiKamoku1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optOutputZandakaNashiKamoku0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiHjRengetsuOutput))
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.pnlOutputMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.uclOutputMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
        Me.lblFromOutputMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.uclOutputMonthColon = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.pnlKessanShiwake = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optKessanShiwake1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optKessanShiwake0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.uclKessanShiwake = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.gpbSelectOutputType = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.optSelectOutputType4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optSelectOutputType3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optSelectOutputType2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optSelectOutputType1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optSelectOutputType0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.gpbOutputKamoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.txtOutputKamokuName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.uclOutputKamokuCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor
        Me.gpbOutputZandakaNashiKamoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.optOutputZandakaNashiKamoku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optOutputZandakaNashiKamoku0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.gpbJogaiShiteiHojo = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.linKamoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblJogaiShiteiHojoName = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblJogaiShiteiHojoCode = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtHojoName10 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtHojoName9 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtHojoName8 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtHojoName7 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtHojoName6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtHojoName5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtHojoName4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtHojoName3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtHojoName2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtHojoName1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.uclHojoCode1 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwHojoIDTextEditor
        Me.uclHojoCode2 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwHojoIDTextEditor
        Me.uclHojoCode3 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwHojoIDTextEditor
        Me.uclHojoCode4 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwHojoIDTextEditor
        Me.uclHojoCode5 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwHojoIDTextEditor
        Me.uclHojoCode6 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwHojoIDTextEditor
        Me.uclHojoCode7 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwHojoIDTextEditor
        Me.uclHojoCode8 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwHojoIDTextEditor
        Me.uclHojoCode9 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwHojoIDTextEditor
        Me.uclHojoCode10 = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwHojoIDTextEditor
        Me.gpbHojoHanni = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.txtToHojoName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.uclToHojoCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwHojoIDTextEditor
        Me.txtFromHojoName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.lblFromToHojoHanni = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.uclFromHojoCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwHojoIDTextEditor
        Me.gpbOutputHojo = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.optOutputHojo0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optOutputHojo1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optOutputHojo2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.gpbOutputTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.txtOutputTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.pnlKingakuTanni = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optKingakuTanni1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optKingakuTanni0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.uclKingakuTanni = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.pnlOutputShurui.SuspendLayout()
        Me.pnlPrintShurui.SuspendLayout()
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDuplex.SuspendLayout()
        Me.JalnorexPanel1.SuspendLayout()
        Me.pnlMyNumber.SuspendLayout()
        Me.pnlOutputMonth.SuspendLayout()
        Me.pnlKessanShiwake.SuspendLayout()
        CType(Me.gpbSelectOutputType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSelectOutputType.SuspendLayout()
        CType(Me.gpbOutputKamoku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbOutputKamoku.SuspendLayout()
        CType(Me.txtOutputKamokuName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbOutputZandakaNashiKamoku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbOutputZandakaNashiKamoku.SuspendLayout()
        CType(Me.gpbJogaiShiteiHojo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbJogaiShiteiHojo.SuspendLayout()
        CType(Me.txtHojoName10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojoName9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojoName8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojoName7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojoName6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojoName5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojoName4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojoName3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojoName2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojoName1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbHojoHanni, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbHojoHanni.SuspendLayout()
        CType(Me.txtToHojoName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFromHojoName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbOutputHojo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbOutputHojo.SuspendLayout()
        CType(Me.gpbOutputTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbOutputTitle.SuspendLayout()
        CType(Me.txtOutputTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlKingakuTanni.SuspendLayout()
        Me.SuspendLayout()
        '
        'JalnorexFixGuide1
        '
        Me.JalnorexFixGuide1.FixGuideString = resources.GetString("JalnorexFixGuide1.FixGuideString")
        '
        'JalnorexPanel2
        '
        Me.JalnorexPanel2.Size = New System.Drawing.Size(524, 96)
        Me.JalnorexPanel2.TabIndex = 34
        Me.JalnorexPanel2.TabStop = True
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
        Me.pnlPrintShurui.Location = New System.Drawing.Point(216, 488)
        Me.pnlPrintShurui.Visible = False
        '
        'optMultiPage
        '
        Me.optMultiPage.Enabled = True
        Me.optMultiPage.TabIndex = 4
        '
        'pnlDuplex
        '
        Me.pnlDuplex.Location = New System.Drawing.Point(216, 496)
        Me.pnlDuplex.Visible = False
        '
        'JalnorexPanel1
        '
        Me.JalnorexPanel1.Location = New System.Drawing.Point(5, 176)
        Me.JalnorexPanel1.TabIndex = 2
        '
        'optSinglePage
        '
        Me.optSinglePage.Enabled = True
        Me.optSinglePage.TabIndex = 3
        '
        'uclFunction
        '
        Me.uclFunction.SF12KeyText = "全終了"
        Me.uclFunction.SF2KeyText = "案内前進"
        Me.uclFunction.SF3KeyText = "案内後退"
        '
        'uclHeader
        '
        Me.uclHeader.IsDisplayBtnTodokede = True
        '
        'pnlOutputMonth
        '
        Me.pnlOutputMonth.Controls.Add(Me.uclOutputMonth)
        Me.pnlOutputMonth.Controls.Add(Me.lblFromOutputMonth)
        Me.pnlOutputMonth.Controls.Add(Me.uclOutputMonthColon)
        Me.pnlOutputMonth.Location = New System.Drawing.Point(5, 210)
        Me.pnlOutputMonth.Name = "pnlOutputMonth"
        Me.pnlOutputMonth.Size = New System.Drawing.Size(480, 28)
        Me.pnlOutputMonth.TabIndex = 3
        '
        'uclOutputMonth
        '
        Me.uclOutputMonth.GuideData = Nothing
        Me.uclOutputMonth.Location = New System.Drawing.Point(132, 4)
        Me.uclOutputMonth.Modified = False
        Me.uclOutputMonth.Name = "uclOutputMonth"
        Me.uclOutputMonth.Size = New System.Drawing.Size(24, 20)
        Me.uclOutputMonth.TabIndex = 5
        Me.uclOutputMonth.Value = Nothing
        '
        'lblFromOutputMonth
        '
        Me.lblFromOutputMonth.Location = New System.Drawing.Point(162, 6)
        Me.lblFromOutputMonth.Name = "lblFromOutputMonth"
        Me.lblFromOutputMonth.Size = New System.Drawing.Size(24, 16)
        Me.lblFromOutputMonth.TabIndex = 2
        Me.lblFromOutputMonth.Text = "月"
        '
        'uclOutputMonthColon
        '
        Me.uclOutputMonthColon.Location = New System.Drawing.Point(4, 3)
        Me.uclOutputMonthColon.Name = "uclOutputMonthColon"
        Me.uclOutputMonthColon.Size = New System.Drawing.Size(125, 24)
        Me.uclOutputMonthColon.TabIndex = 0
        Me.uclOutputMonthColon.TabStop = False
        Me.uclOutputMonthColon.Text = "出力月"
        '
        'pnlKessanShiwake
        '
        Me.pnlKessanShiwake.Controls.Add(Me.optKessanShiwake1)
        Me.pnlKessanShiwake.Controls.Add(Me.optKessanShiwake0)
        Me.pnlKessanShiwake.Controls.Add(Me.uclKessanShiwake)
        Me.pnlKessanShiwake.Location = New System.Drawing.Point(5, 244)
        Me.pnlKessanShiwake.Name = "pnlKessanShiwake"
        Me.pnlKessanShiwake.Size = New System.Drawing.Size(480, 28)
        Me.pnlKessanShiwake.TabIndex = 4
        '
        'optKessanShiwake1
        '
        Me.optKessanShiwake1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKessanShiwake1.Location = New System.Drawing.Point(216, 3)
        Me.optKessanShiwake1.Name = "optKessanShiwake1"
        Me.optKessanShiwake1.Size = New System.Drawing.Size(88, 24)
        Me.optKessanShiwake1.TabIndex = 7
        Me.optKessanShiwake1.Text = "含まない"
        '
        'optKessanShiwake0
        '
        Me.optKessanShiwake0.Checked = True
        Me.optKessanShiwake0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKessanShiwake0.Location = New System.Drawing.Point(132, 3)
        Me.optKessanShiwake0.Name = "optKessanShiwake0"
        Me.optKessanShiwake0.Size = New System.Drawing.Size(64, 24)
        Me.optKessanShiwake0.TabIndex = 6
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
        'gpbSelectOutputType
        '
        Me.gpbSelectOutputType.Controls.Add(Me.optSelectOutputType4)
        Me.gpbSelectOutputType.Controls.Add(Me.optSelectOutputType3)
        Me.gpbSelectOutputType.Controls.Add(Me.optSelectOutputType2)
        Me.gpbSelectOutputType.Controls.Add(Me.optSelectOutputType1)
        Me.gpbSelectOutputType.Controls.Add(Me.optSelectOutputType0)
        Me.gpbSelectOutputType.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance8.ForeColor = System.Drawing.Color.Blue
        Me.gpbSelectOutputType.HeaderAppearance = Appearance8
        Me.gpbSelectOutputType.Location = New System.Drawing.Point(5, 312)
        Me.gpbSelectOutputType.Name = "gpbSelectOutputType"
        Me.gpbSelectOutputType.Size = New System.Drawing.Size(480, 56)
        Me.gpbSelectOutputType.TabIndex = 6
        Me.gpbSelectOutputType.Text = "出力タイプ"
        '
        'optSelectOutputType4
        '
        Me.optSelectOutputType4.Location = New System.Drawing.Point(304, 24)
        Me.optSelectOutputType4.Name = "optSelectOutputType4"
        Me.optSelectOutputType4.Size = New System.Drawing.Size(152, 24)
        Me.optSelectOutputType4.TabIndex = 14
        Me.optSelectOutputType4.Text = "借方・貸方・残高"
        '
        'optSelectOutputType3
        '
        Me.optSelectOutputType3.Location = New System.Drawing.Point(232, 24)
        Me.optSelectOutputType3.Name = "optSelectOutputType3"
        Me.optSelectOutputType3.Size = New System.Drawing.Size(54, 24)
        Me.optSelectOutputType3.TabIndex = 13
        Me.optSelectOutputType3.Text = "残高"
        '
        'optSelectOutputType2
        '
        Me.optSelectOutputType2.Location = New System.Drawing.Point(160, 24)
        Me.optSelectOutputType2.Name = "optSelectOutputType2"
        Me.optSelectOutputType2.Size = New System.Drawing.Size(54, 24)
        Me.optSelectOutputType2.TabIndex = 12
        Me.optSelectOutputType2.Text = "貸方"
        '
        'optSelectOutputType1
        '
        Me.optSelectOutputType1.Location = New System.Drawing.Point(88, 24)
        Me.optSelectOutputType1.Name = "optSelectOutputType1"
        Me.optSelectOutputType1.Size = New System.Drawing.Size(54, 24)
        Me.optSelectOutputType1.TabIndex = 11
        Me.optSelectOutputType1.Text = "借方"
        '
        'optSelectOutputType0
        '
        Me.optSelectOutputType0.Checked = True
        Me.optSelectOutputType0.Location = New System.Drawing.Point(16, 24)
        Me.optSelectOutputType0.Name = "optSelectOutputType0"
        Me.optSelectOutputType0.Size = New System.Drawing.Size(54, 24)
        Me.optSelectOutputType0.TabIndex = 10
        Me.optSelectOutputType0.TabStop = True
        Me.optSelectOutputType0.Text = "発生"
        '
        'gpbOutputKamoku
        '
        Me.gpbOutputKamoku.Controls.Add(Me.txtOutputKamokuName)
        Me.gpbOutputKamoku.Controls.Add(Me.uclOutputKamokuCode)
        Me.gpbOutputKamoku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance11.ForeColor = System.Drawing.Color.Blue
        Me.gpbOutputKamoku.HeaderAppearance = Appearance11
        Me.gpbOutputKamoku.Location = New System.Drawing.Point(5, 374)
        Me.gpbOutputKamoku.Name = "gpbOutputKamoku"
        Me.gpbOutputKamoku.Size = New System.Drawing.Size(211, 56)
        Me.gpbOutputKamoku.TabIndex = 7
        Me.gpbOutputKamoku.Text = "出力科目"
        '
        'txtOutputKamokuName
        '
        Me.txtOutputKamokuName.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtOutputKamokuName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtOutputKamokuName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOutputKamokuName.Location = New System.Drawing.Point(55, 24)
        Me.txtOutputKamokuName.Name = "txtOutputKamokuName"
        Me.txtOutputKamokuName.ReadOnly = True
        Me.txtOutputKamokuName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtOutputKamokuName.Size = New System.Drawing.Size(136, 20)
        Me.txtOutputKamokuName.TabIndex = 1
        Me.txtOutputKamokuName.TabStop = False
        Me.txtOutputKamokuName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'uclOutputKamokuCode
        '
        Me.uclOutputKamokuCode.GuideData = Nothing
        Me.uclOutputKamokuCode.IsUseHojoOnlyFlg = True
        Me.uclOutputKamokuCode.Location = New System.Drawing.Point(16, 24)
        Me.uclOutputKamokuCode.Modified = False
        Me.uclOutputKamokuCode.Name = "uclOutputKamokuCode"
        Me.uclOutputKamokuCode.Size = New System.Drawing.Size(40, 20)
        Me.uclOutputKamokuCode.TabIndex = 15
        '
        'gpbOutputZandakaNashiKamoku
        '
        Me.gpbOutputZandakaNashiKamoku.Controls.Add(Me.optOutputZandakaNashiKamoku1)
        Me.gpbOutputZandakaNashiKamoku.Controls.Add(Me.optOutputZandakaNashiKamoku0)
        Me.gpbOutputZandakaNashiKamoku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance9.ForeColor = System.Drawing.Color.Blue
        Me.gpbOutputZandakaNashiKamoku.HeaderAppearance = Appearance9
        Me.gpbOutputZandakaNashiKamoku.Location = New System.Drawing.Point(5, 492)
        Me.gpbOutputZandakaNashiKamoku.Name = "gpbOutputZandakaNashiKamoku"
        Me.gpbOutputZandakaNashiKamoku.Size = New System.Drawing.Size(272, 56)
        Me.gpbOutputZandakaNashiKamoku.TabIndex = 9
        Me.gpbOutputZandakaNashiKamoku.Text = "残高のない科目"
        '
        'optOutputZandakaNashiKamoku1
        '
        Me.optOutputZandakaNashiKamoku1.Location = New System.Drawing.Point(120, 24)
        Me.optOutputZandakaNashiKamoku1.Name = "optOutputZandakaNashiKamoku1"
        Me.optOutputZandakaNashiKamoku1.Size = New System.Drawing.Size(80, 20)
        Me.optOutputZandakaNashiKamoku1.TabIndex = 18
        Me.optOutputZandakaNashiKamoku1.Text = "出力する"
        '
        'optOutputZandakaNashiKamoku0
        '
        Me.optOutputZandakaNashiKamoku0.Checked = True
        Me.optOutputZandakaNashiKamoku0.Location = New System.Drawing.Point(16, 24)
        Me.optOutputZandakaNashiKamoku0.Name = "optOutputZandakaNashiKamoku0"
        Me.optOutputZandakaNashiKamoku0.Size = New System.Drawing.Size(96, 24)
        Me.optOutputZandakaNashiKamoku0.TabIndex = 17
        Me.optOutputZandakaNashiKamoku0.TabStop = True
        Me.optOutputZandakaNashiKamoku0.Text = "出力しない"
        '
        'gpbJogaiShiteiHojo
        '
        Me.gpbJogaiShiteiHojo.Controls.Add(Me.linKamoku)
        Me.gpbJogaiShiteiHojo.Controls.Add(Me.lblJogaiShiteiHojoName)
        Me.gpbJogaiShiteiHojo.Controls.Add(Me.lblJogaiShiteiHojoCode)
        Me.gpbJogaiShiteiHojo.Controls.Add(Me.txtHojoName10)
        Me.gpbJogaiShiteiHojo.Controls.Add(Me.txtHojoName9)
        Me.gpbJogaiShiteiHojo.Controls.Add(Me.txtHojoName8)
        Me.gpbJogaiShiteiHojo.Controls.Add(Me.txtHojoName7)
        Me.gpbJogaiShiteiHojo.Controls.Add(Me.txtHojoName6)
        Me.gpbJogaiShiteiHojo.Controls.Add(Me.txtHojoName5)
        Me.gpbJogaiShiteiHojo.Controls.Add(Me.txtHojoName4)
        Me.gpbJogaiShiteiHojo.Controls.Add(Me.txtHojoName3)
        Me.gpbJogaiShiteiHojo.Controls.Add(Me.txtHojoName2)
        Me.gpbJogaiShiteiHojo.Controls.Add(Me.txtHojoName1)
        Me.gpbJogaiShiteiHojo.Controls.Add(Me.uclHojoCode1)
        Me.gpbJogaiShiteiHojo.Controls.Add(Me.uclHojoCode2)
        Me.gpbJogaiShiteiHojo.Controls.Add(Me.uclHojoCode3)
        Me.gpbJogaiShiteiHojo.Controls.Add(Me.uclHojoCode4)
        Me.gpbJogaiShiteiHojo.Controls.Add(Me.uclHojoCode5)
        Me.gpbJogaiShiteiHojo.Controls.Add(Me.uclHojoCode6)
        Me.gpbJogaiShiteiHojo.Controls.Add(Me.uclHojoCode7)
        Me.gpbJogaiShiteiHojo.Controls.Add(Me.uclHojoCode8)
        Me.gpbJogaiShiteiHojo.Controls.Add(Me.uclHojoCode9)
        Me.gpbJogaiShiteiHojo.Controls.Add(Me.uclHojoCode10)
        Me.gpbJogaiShiteiHojo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance14.ForeColor = System.Drawing.Color.Blue
        Me.gpbJogaiShiteiHojo.HeaderAppearance = Appearance14
        Me.gpbJogaiShiteiHojo.Location = New System.Drawing.Point(688, 301)
        Me.gpbJogaiShiteiHojo.Name = "gpbJogaiShiteiHojo"
        Me.gpbJogaiShiteiHojo.Size = New System.Drawing.Size(208, 252)
        Me.gpbJogaiShiteiHojo.TabIndex = 12
        Me.gpbJogaiShiteiHojo.Text = "除外補助"
        '
        'linKamoku
        '
        Me.linKamoku.LineColor = System.Drawing.SystemColors.ControlDark
        Me.linKamoku.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Virtical
        Me.linKamoku.Location = New System.Drawing.Point(55, 25)
        Me.linKamoku.Name = "linKamoku"
        Me.linKamoku.Size = New System.Drawing.Size(1, 18)
        Me.linKamoku.TabIndex = 148
        Me.linKamoku.TabStop = False
        '
        'lblJogaiShiteiHojoName
        '
        Appearance10.BackColor = System.Drawing.SystemColors.Control
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblJogaiShiteiHojoName.Appearance = Appearance10
        Me.lblJogaiShiteiHojoName.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblJogaiShiteiHojoName.Location = New System.Drawing.Point(55, 24)
        Me.lblJogaiShiteiHojoName.Name = "lblJogaiShiteiHojoName"
        Me.lblJogaiShiteiHojoName.Size = New System.Drawing.Size(136, 20)
        Me.lblJogaiShiteiHojoName.TabIndex = 139
        Me.lblJogaiShiteiHojoName.Text = "補助科目名称"
        '
        'lblJogaiShiteiHojoCode
        '
        Appearance5.BackColor = System.Drawing.SystemColors.Control
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblJogaiShiteiHojoCode.Appearance = Appearance5
        Me.lblJogaiShiteiHojoCode.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblJogaiShiteiHojoCode.Location = New System.Drawing.Point(16, 24)
        Me.lblJogaiShiteiHojoCode.Name = "lblJogaiShiteiHojoCode"
        Me.lblJogaiShiteiHojoCode.Size = New System.Drawing.Size(40, 20)
        Me.lblJogaiShiteiHojoCode.TabIndex = 137
        Me.lblJogaiShiteiHojoCode.Text = "ｺｰﾄﾞ"
        '
        'txtHojoName10
        '
        Me.txtHojoName10.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojoName10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojoName10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojoName10.Location = New System.Drawing.Point(55, 214)
        Me.txtHojoName10.Name = "txtHojoName10"
        Me.txtHojoName10.ReadOnly = True
        Me.txtHojoName10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojoName10.Size = New System.Drawing.Size(136, 20)
        Me.txtHojoName10.TabIndex = 151
        Me.txtHojoName10.TabStop = False
        Me.txtHojoName10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtHojoName9
        '
        Me.txtHojoName9.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojoName9.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojoName9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojoName9.Location = New System.Drawing.Point(55, 195)
        Me.txtHojoName9.Name = "txtHojoName9"
        Me.txtHojoName9.ReadOnly = True
        Me.txtHojoName9.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojoName9.Size = New System.Drawing.Size(136, 20)
        Me.txtHojoName9.TabIndex = 153
        Me.txtHojoName9.TabStop = False
        Me.txtHojoName9.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtHojoName8
        '
        Me.txtHojoName8.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojoName8.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojoName8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojoName8.Location = New System.Drawing.Point(55, 176)
        Me.txtHojoName8.Name = "txtHojoName8"
        Me.txtHojoName8.ReadOnly = True
        Me.txtHojoName8.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojoName8.Size = New System.Drawing.Size(136, 20)
        Me.txtHojoName8.TabIndex = 149
        Me.txtHojoName8.TabStop = False
        Me.txtHojoName8.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtHojoName7
        '
        Me.txtHojoName7.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojoName7.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojoName7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojoName7.Location = New System.Drawing.Point(55, 157)
        Me.txtHojoName7.Name = "txtHojoName7"
        Me.txtHojoName7.ReadOnly = True
        Me.txtHojoName7.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojoName7.Size = New System.Drawing.Size(136, 20)
        Me.txtHojoName7.TabIndex = 150
        Me.txtHojoName7.TabStop = False
        Me.txtHojoName7.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtHojoName6
        '
        Me.txtHojoName6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojoName6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojoName6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojoName6.Location = New System.Drawing.Point(55, 138)
        Me.txtHojoName6.Name = "txtHojoName6"
        Me.txtHojoName6.ReadOnly = True
        Me.txtHojoName6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojoName6.Size = New System.Drawing.Size(136, 20)
        Me.txtHojoName6.TabIndex = 152
        Me.txtHojoName6.TabStop = False
        Me.txtHojoName6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtHojoName5
        '
        Me.txtHojoName5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojoName5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojoName5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojoName5.Location = New System.Drawing.Point(55, 119)
        Me.txtHojoName5.Name = "txtHojoName5"
        Me.txtHojoName5.ReadOnly = True
        Me.txtHojoName5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojoName5.Size = New System.Drawing.Size(136, 20)
        Me.txtHojoName5.TabIndex = 140
        Me.txtHojoName5.TabStop = False
        Me.txtHojoName5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtHojoName4
        '
        Me.txtHojoName4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojoName4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojoName4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojoName4.Location = New System.Drawing.Point(55, 100)
        Me.txtHojoName4.Name = "txtHojoName4"
        Me.txtHojoName4.ReadOnly = True
        Me.txtHojoName4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojoName4.Size = New System.Drawing.Size(136, 20)
        Me.txtHojoName4.TabIndex = 142
        Me.txtHojoName4.TabStop = False
        Me.txtHojoName4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtHojoName3
        '
        Me.txtHojoName3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojoName3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojoName3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojoName3.Location = New System.Drawing.Point(55, 81)
        Me.txtHojoName3.Name = "txtHojoName3"
        Me.txtHojoName3.ReadOnly = True
        Me.txtHojoName3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojoName3.Size = New System.Drawing.Size(136, 20)
        Me.txtHojoName3.TabIndex = 136
        Me.txtHojoName3.TabStop = False
        Me.txtHojoName3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtHojoName2
        '
        Me.txtHojoName2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojoName2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojoName2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojoName2.Location = New System.Drawing.Point(55, 62)
        Me.txtHojoName2.Name = "txtHojoName2"
        Me.txtHojoName2.ReadOnly = True
        Me.txtHojoName2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojoName2.Size = New System.Drawing.Size(136, 20)
        Me.txtHojoName2.TabIndex = 138
        Me.txtHojoName2.TabStop = False
        Me.txtHojoName2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtHojoName1
        '
        Me.txtHojoName1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojoName1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojoName1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojoName1.Location = New System.Drawing.Point(55, 43)
        Me.txtHojoName1.Name = "txtHojoName1"
        Me.txtHojoName1.ReadOnly = True
        Me.txtHojoName1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojoName1.Size = New System.Drawing.Size(136, 20)
        Me.txtHojoName1.TabIndex = 141
        Me.txtHojoName1.TabStop = False
        Me.txtHojoName1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'uclHojoCode1
        '
        Me.uclHojoCode1.GuideData = Nothing
        Me.uclHojoCode1.KamokuNaibuID = 0
        Me.uclHojoCode1.Location = New System.Drawing.Point(16, 43)
        Me.uclHojoCode1.Modified = False
        Me.uclHojoCode1.Name = "uclHojoCode1"
        Me.uclHojoCode1.Size = New System.Drawing.Size(40, 20)
        Me.uclHojoCode1.TabIndex = 24
        '
        'uclHojoCode2
        '
        Me.uclHojoCode2.Enabled = False
        Me.uclHojoCode2.GuideData = Nothing
        Me.uclHojoCode2.KamokuNaibuID = 0
        Me.uclHojoCode2.Location = New System.Drawing.Point(16, 62)
        Me.uclHojoCode2.Modified = False
        Me.uclHojoCode2.Name = "uclHojoCode2"
        Me.uclHojoCode2.Size = New System.Drawing.Size(40, 20)
        Me.uclHojoCode2.TabIndex = 25
        '
        'uclHojoCode3
        '
        Me.uclHojoCode3.Enabled = False
        Me.uclHojoCode3.GuideData = Nothing
        Me.uclHojoCode3.KamokuNaibuID = 0
        Me.uclHojoCode3.Location = New System.Drawing.Point(16, 81)
        Me.uclHojoCode3.Modified = False
        Me.uclHojoCode3.Name = "uclHojoCode3"
        Me.uclHojoCode3.Size = New System.Drawing.Size(40, 20)
        Me.uclHojoCode3.TabIndex = 26
        '
        'uclHojoCode4
        '
        Me.uclHojoCode4.Enabled = False
        Me.uclHojoCode4.GuideData = Nothing
        Me.uclHojoCode4.KamokuNaibuID = 0
        Me.uclHojoCode4.Location = New System.Drawing.Point(16, 100)
        Me.uclHojoCode4.Modified = False
        Me.uclHojoCode4.Name = "uclHojoCode4"
        Me.uclHojoCode4.Size = New System.Drawing.Size(40, 20)
        Me.uclHojoCode4.TabIndex = 27
        '
        'uclHojoCode5
        '
        Me.uclHojoCode5.Enabled = False
        Me.uclHojoCode5.GuideData = Nothing
        Me.uclHojoCode5.KamokuNaibuID = 0
        Me.uclHojoCode5.Location = New System.Drawing.Point(16, 119)
        Me.uclHojoCode5.Modified = False
        Me.uclHojoCode5.Name = "uclHojoCode5"
        Me.uclHojoCode5.Size = New System.Drawing.Size(40, 20)
        Me.uclHojoCode5.TabIndex = 28
        '
        'uclHojoCode6
        '
        Me.uclHojoCode6.Enabled = False
        Me.uclHojoCode6.GuideData = Nothing
        Me.uclHojoCode6.KamokuNaibuID = 0
        Me.uclHojoCode6.Location = New System.Drawing.Point(16, 138)
        Me.uclHojoCode6.Modified = False
        Me.uclHojoCode6.Name = "uclHojoCode6"
        Me.uclHojoCode6.Size = New System.Drawing.Size(40, 20)
        Me.uclHojoCode6.TabIndex = 29
        '
        'uclHojoCode7
        '
        Me.uclHojoCode7.Enabled = False
        Me.uclHojoCode7.GuideData = Nothing
        Me.uclHojoCode7.KamokuNaibuID = 0
        Me.uclHojoCode7.Location = New System.Drawing.Point(16, 157)
        Me.uclHojoCode7.Modified = False
        Me.uclHojoCode7.Name = "uclHojoCode7"
        Me.uclHojoCode7.Size = New System.Drawing.Size(40, 20)
        Me.uclHojoCode7.TabIndex = 30
        '
        'uclHojoCode8
        '
        Me.uclHojoCode8.Enabled = False
        Me.uclHojoCode8.GuideData = Nothing
        Me.uclHojoCode8.KamokuNaibuID = 0
        Me.uclHojoCode8.Location = New System.Drawing.Point(16, 176)
        Me.uclHojoCode8.Modified = False
        Me.uclHojoCode8.Name = "uclHojoCode8"
        Me.uclHojoCode8.Size = New System.Drawing.Size(40, 20)
        Me.uclHojoCode8.TabIndex = 31
        '
        'uclHojoCode9
        '
        Me.uclHojoCode9.Enabled = False
        Me.uclHojoCode9.GuideData = Nothing
        Me.uclHojoCode9.KamokuNaibuID = 0
        Me.uclHojoCode9.Location = New System.Drawing.Point(16, 195)
        Me.uclHojoCode9.Modified = False
        Me.uclHojoCode9.Name = "uclHojoCode9"
        Me.uclHojoCode9.Size = New System.Drawing.Size(40, 20)
        Me.uclHojoCode9.TabIndex = 32
        '
        'uclHojoCode10
        '
        Me.uclHojoCode10.Enabled = False
        Me.uclHojoCode10.GuideData = Nothing
        Me.uclHojoCode10.KamokuNaibuID = 0
        Me.uclHojoCode10.Location = New System.Drawing.Point(16, 214)
        Me.uclHojoCode10.Modified = False
        Me.uclHojoCode10.Name = "uclHojoCode10"
        Me.uclHojoCode10.Size = New System.Drawing.Size(40, 20)
        Me.uclHojoCode10.TabIndex = 33
        '
        'gpbHojoHanni
        '
        Me.gpbHojoHanni.Controls.Add(Me.txtToHojoName)
        Me.gpbHojoHanni.Controls.Add(Me.uclToHojoCode)
        Me.gpbHojoHanni.Controls.Add(Me.txtFromHojoName)
        Me.gpbHojoHanni.Controls.Add(Me.lblFromToHojoHanni)
        Me.gpbHojoHanni.Controls.Add(Me.uclFromHojoCode)
        Me.gpbHojoHanni.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance15.ForeColor = System.Drawing.Color.Blue
        Me.gpbHojoHanni.HeaderAppearance = Appearance15
        Me.gpbHojoHanni.Location = New System.Drawing.Point(488, 237)
        Me.gpbHojoHanni.Name = "gpbHojoHanni"
        Me.gpbHojoHanni.Size = New System.Drawing.Size(408, 56)
        Me.gpbHojoHanni.TabIndex = 11
        Me.gpbHojoHanni.Text = "補助科目範囲"
        '
        'txtToHojoName
        '
        Me.txtToHojoName.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtToHojoName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtToHojoName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtToHojoName.Location = New System.Drawing.Point(255, 24)
        Me.txtToHojoName.Name = "txtToHojoName"
        Me.txtToHojoName.ReadOnly = True
        Me.txtToHojoName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtToHojoName.Size = New System.Drawing.Size(136, 20)
        Me.txtToHojoName.TabIndex = 3
        Me.txtToHojoName.TabStop = False
        Me.txtToHojoName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'uclToHojoCode
        '
        Me.uclToHojoCode.GuideData = Nothing
        Me.uclToHojoCode.KamokuNaibuID = 0
        Me.uclToHojoCode.Location = New System.Drawing.Point(216, 24)
        Me.uclToHojoCode.Modified = False
        Me.uclToHojoCode.Name = "uclToHojoCode"
        Me.uclToHojoCode.Size = New System.Drawing.Size(40, 20)
        Me.uclToHojoCode.TabIndex = 23
        '
        'txtFromHojoName
        '
        Me.txtFromHojoName.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFromHojoName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFromHojoName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFromHojoName.Location = New System.Drawing.Point(55, 24)
        Me.txtFromHojoName.Name = "txtFromHojoName"
        Me.txtFromHojoName.ReadOnly = True
        Me.txtFromHojoName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFromHojoName.Size = New System.Drawing.Size(136, 20)
        Me.txtFromHojoName.TabIndex = 1
        Me.txtFromHojoName.TabStop = False
        Me.txtFromHojoName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblFromToHojoHanni
        '
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblFromToHojoHanni.Appearance = Appearance4
        Me.lblFromToHojoHanni.Location = New System.Drawing.Point(194, 24)
        Me.lblFromToHojoHanni.Name = "lblFromToHojoHanni"
        Me.lblFromToHojoHanni.Size = New System.Drawing.Size(24, 20)
        Me.lblFromToHojoHanni.TabIndex = 4
        Me.lblFromToHojoHanni.Text = "～"
        '
        'uclFromHojoCode
        '
        Me.uclFromHojoCode.GuideData = Nothing
        Me.uclFromHojoCode.KamokuNaibuID = 0
        Me.uclFromHojoCode.Location = New System.Drawing.Point(16, 24)
        Me.uclFromHojoCode.Modified = False
        Me.uclFromHojoCode.Name = "uclFromHojoCode"
        Me.uclFromHojoCode.Size = New System.Drawing.Size(40, 20)
        Me.uclFromHojoCode.TabIndex = 22
        '
        'gpbOutputHojo
        '
        Me.gpbOutputHojo.Controls.Add(Me.optOutputHojo0)
        Me.gpbOutputHojo.Controls.Add(Me.optOutputHojo1)
        Me.gpbOutputHojo.Controls.Add(Me.optOutputHojo2)
        Me.gpbOutputHojo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbOutputHojo.HeaderAppearance = Appearance1
        Me.gpbOutputHojo.Location = New System.Drawing.Point(488, 176)
        Me.gpbOutputHojo.Name = "gpbOutputHojo"
        Me.gpbOutputHojo.Size = New System.Drawing.Size(313, 53)
        Me.gpbOutputHojo.TabIndex = 10
        Me.gpbOutputHojo.Text = "出力する補助科目"
        '
        'optOutputHojo0
        '
        Me.optOutputHojo0.Checked = True
        Me.optOutputHojo0.Location = New System.Drawing.Point(16, 24)
        Me.optOutputHojo0.Name = "optOutputHojo0"
        Me.optOutputHojo0.Size = New System.Drawing.Size(56, 24)
        Me.optOutputHojo0.TabIndex = 19
        Me.optOutputHojo0.TabStop = True
        Me.optOutputHojo0.Text = "全て"
        '
        'optOutputHojo1
        '
        Me.optOutputHojo1.Location = New System.Drawing.Point(88, 24)
        Me.optOutputHojo1.Name = "optOutputHojo1"
        Me.optOutputHojo1.Size = New System.Drawing.Size(88, 24)
        Me.optOutputHojo1.TabIndex = 20
        Me.optOutputHojo1.Text = "範囲指定"
        '
        'optOutputHojo2
        '
        Me.optOutputHojo2.Location = New System.Drawing.Point(184, 24)
        Me.optOutputHojo2.Name = "optOutputHojo2"
        Me.optOutputHojo2.Size = New System.Drawing.Size(120, 24)
        Me.optOutputHojo2.TabIndex = 21
        Me.optOutputHojo2.Text = "補助科目指定"
        '
        'gpbOutputTitle
        '
        Me.gpbOutputTitle.Controls.Add(Me.txtOutputTitle)
        Me.gpbOutputTitle.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpbOutputTitle.HeaderAppearance = Appearance2
        Me.gpbOutputTitle.Location = New System.Drawing.Point(5, 436)
        Me.gpbOutputTitle.Name = "gpbOutputTitle"
        Me.gpbOutputTitle.Size = New System.Drawing.Size(219, 50)
        Me.gpbOutputTitle.TabIndex = 8
        Me.gpbOutputTitle.Text = "出力タイトル"
        '
        'txtOutputTitle
        '
        Me.txtOutputTitle.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtOutputTitle.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtOutputTitle.Location = New System.Drawing.Point(16, 24)
        Me.txtOutputTitle.MaxLength = 16
        Me.txtOutputTitle.Name = "txtOutputTitle"
        Me.txtOutputTitle.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtOutputTitle.Size = New System.Drawing.Size(184, 20)
        Me.txtOutputTitle.TabIndex = 16
        Me.txtOutputTitle.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'pnlKingakuTanni
        '
        Me.pnlKingakuTanni.Controls.Add(Me.optKingakuTanni1)
        Me.pnlKingakuTanni.Controls.Add(Me.optKingakuTanni0)
        Me.pnlKingakuTanni.Controls.Add(Me.uclKingakuTanni)
        Me.pnlKingakuTanni.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlKingakuTanni.Location = New System.Drawing.Point(5, 278)
        Me.pnlKingakuTanni.Name = "pnlKingakuTanni"
        Me.pnlKingakuTanni.Size = New System.Drawing.Size(480, 28)
        Me.pnlKingakuTanni.TabIndex = 5
        '
        'optKingakuTanni1
        '
        Me.optKingakuTanni1.Location = New System.Drawing.Point(216, 3)
        Me.optKingakuTanni1.Name = "optKingakuTanni1"
        Me.optKingakuTanni1.Size = New System.Drawing.Size(56, 24)
        Me.optKingakuTanni1.TabIndex = 9
        Me.optKingakuTanni1.Text = "千円"
        '
        'optKingakuTanni0
        '
        Me.optKingakuTanni0.Checked = True
        Me.optKingakuTanni0.Location = New System.Drawing.Point(132, 3)
        Me.optKingakuTanni0.Name = "optKingakuTanni0"
        Me.optKingakuTanni0.Size = New System.Drawing.Size(40, 24)
        Me.optKingakuTanni0.TabIndex = 8
        Me.optKingakuTanni0.TabStop = True
        Me.optKingakuTanni0.Text = "円"
        '
        'uclKingakuTanni
        '
        Me.uclKingakuTanni.Location = New System.Drawing.Point(4, 3)
        Me.uclKingakuTanni.Name = "uclKingakuTanni"
        Me.uclKingakuTanni.Size = New System.Drawing.Size(125, 24)
        Me.uclKingakuTanni.TabIndex = 0
        Me.uclKingakuTanni.TabStop = False
        Me.uclKingakuTanni.Text = "金額単位"
        '
        'frmZaiHjRengetsuOutput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 15)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.pnlKingakuTanni)
        Me.Controls.Add(Me.gpbOutputTitle)
        Me.Controls.Add(Me.gpbJogaiShiteiHojo)
        Me.Controls.Add(Me.gpbHojoHanni)
        Me.Controls.Add(Me.gpbOutputHojo)
        Me.Controls.Add(Me.gpbOutputKamoku)
        Me.Controls.Add(Me.gpbSelectOutputType)
        Me.Controls.Add(Me.pnlKessanShiwake)
        Me.Controls.Add(Me.pnlOutputMonth)
        Me.Controls.Add(Me.gpbOutputZandakaNashiKamoku)
        Me.Etc1Caption = "部数"
        Me.Etc1Visible = True
        Me.HikaeVisible = False
        Me.JimushoHikaeVisible = False
        Me.JumenVisible = False
        Me.Name = "frmZaiHjRengetsuOutput"
        Me.OutputOrderDirection = Jalnorex.Ixvorio.Framework.Report.Engine.frmFwkPrintShijiBase.Direction.Vertical
        Me.TeishutsuVisible = False
        Me.Text = "補助連月表出力"
        Me.Controls.SetChildIndex(Me.pnlMyNumber, 0)
        Me.Controls.SetChildIndex(Me.pnlPrintShurui, 0)
        Me.Controls.SetChildIndex(Me.pnlDuplex, 0)
        Me.Controls.SetChildIndex(Me.gpbOutputZandakaNashiKamoku, 0)
        Me.Controls.SetChildIndex(Me.JalnorexPanel1, 0)
        Me.Controls.SetChildIndex(Me.btnAllClear, 0)
        Me.Controls.SetChildIndex(Me.pnlOutputShurui, 0)
        Me.Controls.SetChildIndex(Me.JalnorexGroupBox1, 0)
        Me.Controls.SetChildIndex(Me.JalnorexPanel2, 0)
        Me.Controls.SetChildIndex(Me.uclHeader, 0)
        Me.Controls.SetChildIndex(Me.btnAllSelect, 0)
        Me.Controls.SetChildIndex(Me.JalnorexStatusBar1, 0)
        Me.Controls.SetChildIndex(Me.uclFunction, 0)
        Me.Controls.SetChildIndex(Me.JalnorexFixGuide1, 0)
        Me.Controls.SetChildIndex(Me.pnlOutputMonth, 0)
        Me.Controls.SetChildIndex(Me.pnlKessanShiwake, 0)
        Me.Controls.SetChildIndex(Me.gpbSelectOutputType, 0)
        Me.Controls.SetChildIndex(Me.gpbOutputKamoku, 0)
        Me.Controls.SetChildIndex(Me.gpbOutputHojo, 0)
        Me.Controls.SetChildIndex(Me.gpbHojoHanni, 0)
        Me.Controls.SetChildIndex(Me.gpbJogaiShiteiHojo, 0)
        Me.Controls.SetChildIndex(Me.gpbOutputTitle, 0)
        Me.Controls.SetChildIndex(Me.pnlKingakuTanni, 0)
        Me.pnlOutputShurui.ResumeLayout(False)
        Me.pnlPrintShurui.ResumeLayout(False)
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDuplex.ResumeLayout(False)
        Me.JalnorexPanel1.ResumeLayout(False)
        Me.pnlMyNumber.ResumeLayout(False)
        Me.pnlOutputMonth.ResumeLayout(False)
        Me.pnlKessanShiwake.ResumeLayout(False)
        CType(Me.gpbSelectOutputType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSelectOutputType.ResumeLayout(False)
        CType(Me.gpbOutputKamoku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbOutputKamoku.ResumeLayout(False)
        CType(Me.txtOutputKamokuName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbOutputZandakaNashiKamoku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbOutputZandakaNashiKamoku.ResumeLayout(False)
        CType(Me.gpbJogaiShiteiHojo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbJogaiShiteiHojo.ResumeLayout(False)
        CType(Me.txtHojoName10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojoName9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojoName8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojoName7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojoName6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojoName5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojoName4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojoName3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojoName2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojoName1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbHojoHanni, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbHojoHanni.ResumeLayout(False)
        CType(Me.txtToHojoName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFromHojoName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbOutputHojo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbOutputHojo.ResumeLayout(False)
        CType(Me.gpbOutputTitle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbOutputTitle.ResumeLayout(False)
        CType(Me.txtOutputTitle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKingakuTanni.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
