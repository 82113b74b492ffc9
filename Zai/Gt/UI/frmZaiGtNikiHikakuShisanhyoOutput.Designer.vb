<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiGtNikiHikakuShisanhyoOutput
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

    Friend WithEvents pnlOutputMonth As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents uclOutputMonth As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblToOutputMonth As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFromToOutputMonth As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFromOutputMonth As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents uclToOutputMonth As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents uclFromOutputMonth As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents pnlKessanShiwake As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optKessanShiwake1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKessanShiwake0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclKessanShiwake As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlRuiseki As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optRuiseki1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optRuiseki0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclRuiseki As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents gpbChohyoSelect As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents pnlSonnekiKeisansho As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents pnlTaishakuTaishohyo As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents uclSonnekiKeisansho As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclTaishakuTaishohyo As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents gpbHanbaiIppanKanri As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents optHanbaiIppanKanri1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optHanbaiIppanKanri0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlKingakuTanni As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optKingakuTanni1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKingakuTanni0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclKingakuTanni As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlZenkiranKingaku As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optZenkiranKingaku1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optZenkiranKingaku0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclZenkiranKingaku As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents optSonnekiKeisansho1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optSonnekiKeisansho0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optTaishakuTaishohyo1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optTaishakuTaishohyo0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.pnlOutputMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.lblToOutputMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFromToOutputMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFromOutputMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.uclToOutputMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
        Me.uclFromOutputMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
        Me.uclOutputMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.pnlKessanShiwake = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optKessanShiwake1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optKessanShiwake0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.uclKessanShiwake = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.pnlRuiseki = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optRuiseki1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optRuiseki0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.uclRuiseki = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.gpbChohyoSelect = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.pnlSonnekiKeisansho = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optSonnekiKeisansho1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optSonnekiKeisansho0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.pnlTaishakuTaishohyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optTaishakuTaishohyo1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optTaishakuTaishohyo0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.uclSonnekiKeisansho = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclTaishakuTaishohyo = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.gpbHanbaiIppanKanri = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.optHanbaiIppanKanri1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optHanbaiIppanKanri0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.pnlKingakuTanni = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optKingakuTanni1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optKingakuTanni0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.uclKingakuTanni = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.pnlZenkiranKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optZenkiranKingaku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optZenkiranKingaku0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.uclZenkiranKingaku = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.pnlOutputShurui.SuspendLayout()
        Me.pnlPrintShurui.SuspendLayout()
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDuplex.SuspendLayout()
        Me.JalnorexPanel1.SuspendLayout()
        Me.pnlOutputMonth.SuspendLayout()
        Me.pnlKessanShiwake.SuspendLayout()
        Me.pnlRuiseki.SuspendLayout()
        CType(Me.gpbChohyoSelect, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbChohyoSelect.SuspendLayout()
        Me.pnlSonnekiKeisansho.SuspendLayout()
        Me.pnlTaishakuTaishohyo.SuspendLayout()
        CType(Me.gpbHanbaiIppanKanri, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbHanbaiIppanKanri.SuspendLayout()
        Me.pnlKingakuTanni.SuspendLayout()
        Me.pnlZenkiranKingaku.SuspendLayout()
        Me.SuspendLayout()
        '
        'JalnorexPanel2
        '
        Me.JalnorexPanel2.Size = New System.Drawing.Size(524, 96)
        Me.JalnorexPanel2.TabIndex = 10
        '
        'optExcel
        '
        Me.optExcel.Visible = True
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
        'pnlOutputMonth
        '
        Me.pnlOutputMonth.Controls.Add(Me.lblToOutputMonth)
        Me.pnlOutputMonth.Controls.Add(Me.lblFromToOutputMonth)
        Me.pnlOutputMonth.Controls.Add(Me.lblFromOutputMonth)
        Me.pnlOutputMonth.Controls.Add(Me.uclToOutputMonth)
        Me.pnlOutputMonth.Controls.Add(Me.uclFromOutputMonth)
        Me.pnlOutputMonth.Controls.Add(Me.uclOutputMonth)
        Me.pnlOutputMonth.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlOutputMonth.Location = New System.Drawing.Point(5, 238)
        Me.pnlOutputMonth.Name = "pnlOutputMonth"
        Me.pnlOutputMonth.Size = New System.Drawing.Size(480, 28)
        Me.pnlOutputMonth.TabIndex = 4
        '
        'lblToOutputMonth
        '
        Appearance29.TextVAlignAsString = "Middle"
        Me.lblToOutputMonth.Appearance = Appearance29
        Me.lblToOutputMonth.Location = New System.Drawing.Point(246, 3)
        Me.lblToOutputMonth.Name = "lblToOutputMonth"
        Me.lblToOutputMonth.Size = New System.Drawing.Size(20, 24)
        Me.lblToOutputMonth.TabIndex = 5
        Me.lblToOutputMonth.Text = "月"
        '
        'lblFromToOutputMonth
        '
        Appearance27.TextVAlignAsString = "Middle"
        Me.lblFromToOutputMonth.Appearance = Appearance27
        Me.lblFromToOutputMonth.Location = New System.Drawing.Point(187, 3)
        Me.lblFromToOutputMonth.Name = "lblFromToOutputMonth"
        Me.lblFromToOutputMonth.Size = New System.Drawing.Size(20, 24)
        Me.lblFromToOutputMonth.TabIndex = 4
        Me.lblFromToOutputMonth.Text = "～"
        '
        'lblFromOutputMonth
        '
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblFromOutputMonth.Appearance = Appearance9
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
        Me.pnlKessanShiwake.Location = New System.Drawing.Point(5, 270)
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
        'pnlRuiseki
        '
        Me.pnlRuiseki.Controls.Add(Me.optRuiseki1)
        Me.pnlRuiseki.Controls.Add(Me.optRuiseki0)
        Me.pnlRuiseki.Controls.Add(Me.uclRuiseki)
        Me.pnlRuiseki.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlRuiseki.Location = New System.Drawing.Point(5, 206)
        Me.pnlRuiseki.Name = "pnlRuiseki"
        Me.pnlRuiseki.Size = New System.Drawing.Size(480, 28)
        Me.pnlRuiseki.TabIndex = 3
        '
        'optRuiseki1
        '
        Me.optRuiseki1.Location = New System.Drawing.Point(216, 3)
        Me.optRuiseki1.Name = "optRuiseki1"
        Me.optRuiseki1.Size = New System.Drawing.Size(56, 24)
        Me.optRuiseki1.TabIndex = 1
        Me.optRuiseki1.Text = "累積"
        '
        'optRuiseki0
        '
        Me.optRuiseki0.Checked = True
        Me.optRuiseki0.Location = New System.Drawing.Point(132, 3)
        Me.optRuiseki0.Name = "optRuiseki0"
        Me.optRuiseki0.Size = New System.Drawing.Size(56, 24)
        Me.optRuiseki0.TabIndex = 0
        Me.optRuiseki0.TabStop = True
        Me.optRuiseki0.Text = "なし"
        '
        'uclRuiseki
        '
        Me.uclRuiseki.Location = New System.Drawing.Point(4, 3)
        Me.uclRuiseki.Name = "uclRuiseki"
        Me.uclRuiseki.Size = New System.Drawing.Size(125, 24)
        Me.uclRuiseki.TabIndex = 0
        Me.uclRuiseki.TabStop = False
        Me.uclRuiseki.Text = "累積出力"
        '
        'gpbChohyoSelect
        '
        Me.gpbChohyoSelect.Controls.Add(Me.pnlSonnekiKeisansho)
        Me.gpbChohyoSelect.Controls.Add(Me.pnlTaishakuTaishohyo)
        Me.gpbChohyoSelect.Controls.Add(Me.uclSonnekiKeisansho)
        Me.gpbChohyoSelect.Controls.Add(Me.uclTaishakuTaishohyo)
        Me.gpbChohyoSelect.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance28.ForeColor = System.Drawing.Color.Blue
        Me.gpbChohyoSelect.HeaderAppearance = Appearance28
        Me.gpbChohyoSelect.Location = New System.Drawing.Point(5, 368)
        Me.gpbChohyoSelect.Name = "gpbChohyoSelect"
        Me.gpbChohyoSelect.Size = New System.Drawing.Size(344, 80)
        Me.gpbChohyoSelect.TabIndex = 8
        Me.gpbChohyoSelect.Text = "帳表選択"
        '
        'pnlSonnekiKeisansho
        '
        Me.pnlSonnekiKeisansho.Controls.Add(Me.optSonnekiKeisansho1)
        Me.pnlSonnekiKeisansho.Controls.Add(Me.optSonnekiKeisansho0)
        Me.pnlSonnekiKeisansho.Location = New System.Drawing.Point(136, 48)
        Me.pnlSonnekiKeisansho.Name = "pnlSonnekiKeisansho"
        Me.pnlSonnekiKeisansho.Size = New System.Drawing.Size(200, 24)
        Me.pnlSonnekiKeisansho.TabIndex = 1
        '
        'optSonnekiKeisansho1
        '
        Me.optSonnekiKeisansho1.Location = New System.Drawing.Point(96, 0)
        Me.optSonnekiKeisansho1.Name = "optSonnekiKeisansho1"
        Me.optSonnekiKeisansho1.Size = New System.Drawing.Size(96, 24)
        Me.optSonnekiKeisansho1.TabIndex = 1
        Me.optSonnekiKeisansho1.Text = "出力しない"
        '
        'optSonnekiKeisansho0
        '
        Me.optSonnekiKeisansho0.Checked = True
        Me.optSonnekiKeisansho0.Location = New System.Drawing.Point(0, 0)
        Me.optSonnekiKeisansho0.Name = "optSonnekiKeisansho0"
        Me.optSonnekiKeisansho0.Size = New System.Drawing.Size(80, 24)
        Me.optSonnekiKeisansho0.TabIndex = 0
        Me.optSonnekiKeisansho0.TabStop = True
        Me.optSonnekiKeisansho0.Text = "出力する"
        '
        'pnlTaishakuTaishohyo
        '
        Me.pnlTaishakuTaishohyo.Controls.Add(Me.optTaishakuTaishohyo1)
        Me.pnlTaishakuTaishohyo.Controls.Add(Me.optTaishakuTaishohyo0)
        Me.pnlTaishakuTaishohyo.Location = New System.Drawing.Point(136, 24)
        Me.pnlTaishakuTaishohyo.Name = "pnlTaishakuTaishohyo"
        Me.pnlTaishakuTaishohyo.Size = New System.Drawing.Size(200, 24)
        Me.pnlTaishakuTaishohyo.TabIndex = 0
        '
        'optTaishakuTaishohyo1
        '
        Me.optTaishakuTaishohyo1.Location = New System.Drawing.Point(96, 0)
        Me.optTaishakuTaishohyo1.Name = "optTaishakuTaishohyo1"
        Me.optTaishakuTaishohyo1.Size = New System.Drawing.Size(96, 24)
        Me.optTaishakuTaishohyo1.TabIndex = 1
        Me.optTaishakuTaishohyo1.Text = "出力しない"
        '
        'optTaishakuTaishohyo0
        '
        Me.optTaishakuTaishohyo0.Checked = True
        Me.optTaishakuTaishohyo0.Location = New System.Drawing.Point(0, 0)
        Me.optTaishakuTaishohyo0.Name = "optTaishakuTaishohyo0"
        Me.optTaishakuTaishohyo0.Size = New System.Drawing.Size(80, 24)
        Me.optTaishakuTaishohyo0.TabIndex = 0
        Me.optTaishakuTaishohyo0.TabStop = True
        Me.optTaishakuTaishohyo0.Text = "出力する"
        '
        'uclSonnekiKeisansho
        '
        Me.uclSonnekiKeisansho.Location = New System.Drawing.Point(8, 48)
        Me.uclSonnekiKeisansho.Name = "uclSonnekiKeisansho"
        Me.uclSonnekiKeisansho.Size = New System.Drawing.Size(120, 24)
        Me.uclSonnekiKeisansho.TabIndex = 6
        Me.uclSonnekiKeisansho.TabStop = False
        Me.uclSonnekiKeisansho.Text = "損益計算書"
        '
        'uclTaishakuTaishohyo
        '
        Me.uclTaishakuTaishohyo.Location = New System.Drawing.Point(8, 24)
        Me.uclTaishakuTaishohyo.Name = "uclTaishakuTaishohyo"
        Me.uclTaishakuTaishohyo.Size = New System.Drawing.Size(120, 24)
        Me.uclTaishakuTaishohyo.TabIndex = 3
        Me.uclTaishakuTaishohyo.TabStop = False
        Me.uclTaishakuTaishohyo.Text = "貸借対照表"
        '
        'gpbHanbaiIppanKanri
        '
        Me.gpbHanbaiIppanKanri.Controls.Add(Me.optHanbaiIppanKanri1)
        Me.gpbHanbaiIppanKanri.Controls.Add(Me.optHanbaiIppanKanri0)
        Me.gpbHanbaiIppanKanri.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance20.ForeColor = System.Drawing.Color.Blue
        Me.gpbHanbaiIppanKanri.HeaderAppearance = Appearance20
        Me.gpbHanbaiIppanKanri.Location = New System.Drawing.Point(5, 456)
        Me.gpbHanbaiIppanKanri.Name = "gpbHanbaiIppanKanri"
        Me.gpbHanbaiIppanKanri.Size = New System.Drawing.Size(196, 70)
        Me.gpbHanbaiIppanKanri.TabIndex = 9
        Me.gpbHanbaiIppanKanri.Text = "販売費及び一般管理費を損益計算書に含めて出力"
        '
        'optHanbaiIppanKanri1
        '
        Me.optHanbaiIppanKanri1.Location = New System.Drawing.Point(112, 40)
        Me.optHanbaiIppanKanri1.Name = "optHanbaiIppanKanri1"
        Me.optHanbaiIppanKanri1.Size = New System.Drawing.Size(64, 24)
        Me.optHanbaiIppanKanri1.TabIndex = 1
        Me.optHanbaiIppanKanri1.Text = "しない"
        '
        'optHanbaiIppanKanri0
        '
        Me.optHanbaiIppanKanri0.Checked = True
        Me.optHanbaiIppanKanri0.Location = New System.Drawing.Point(16, 40)
        Me.optHanbaiIppanKanri0.Name = "optHanbaiIppanKanri0"
        Me.optHanbaiIppanKanri0.Size = New System.Drawing.Size(48, 24)
        Me.optHanbaiIppanKanri0.TabIndex = 0
        Me.optHanbaiIppanKanri0.TabStop = True
        Me.optHanbaiIppanKanri0.Text = "する"
        '
        'pnlKingakuTanni
        '
        Me.pnlKingakuTanni.Controls.Add(Me.optKingakuTanni1)
        Me.pnlKingakuTanni.Controls.Add(Me.optKingakuTanni0)
        Me.pnlKingakuTanni.Controls.Add(Me.uclKingakuTanni)
        Me.pnlKingakuTanni.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlKingakuTanni.Location = New System.Drawing.Point(5, 302)
        Me.pnlKingakuTanni.Name = "pnlKingakuTanni"
        Me.pnlKingakuTanni.Size = New System.Drawing.Size(480, 28)
        Me.pnlKingakuTanni.TabIndex = 6
        '
        'optKingakuTanni1
        '
        Me.optKingakuTanni1.Location = New System.Drawing.Point(216, 3)
        Me.optKingakuTanni1.Name = "optKingakuTanni1"
        Me.optKingakuTanni1.Size = New System.Drawing.Size(56, 24)
        Me.optKingakuTanni1.TabIndex = 1
        Me.optKingakuTanni1.Text = "千円"
        '
        'optKingakuTanni0
        '
        Me.optKingakuTanni0.Checked = True
        Me.optKingakuTanni0.Location = New System.Drawing.Point(132, 3)
        Me.optKingakuTanni0.Name = "optKingakuTanni0"
        Me.optKingakuTanni0.Size = New System.Drawing.Size(40, 24)
        Me.optKingakuTanni0.TabIndex = 0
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
        'pnlZenkiranKingaku
        '
        Me.pnlZenkiranKingaku.Controls.Add(Me.optZenkiranKingaku1)
        Me.pnlZenkiranKingaku.Controls.Add(Me.optZenkiranKingaku0)
        Me.pnlZenkiranKingaku.Controls.Add(Me.uclZenkiranKingaku)
        Me.pnlZenkiranKingaku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlZenkiranKingaku.Location = New System.Drawing.Point(5, 334)
        Me.pnlZenkiranKingaku.Name = "pnlZenkiranKingaku"
        Me.pnlZenkiranKingaku.Size = New System.Drawing.Size(480, 28)
        Me.pnlZenkiranKingaku.TabIndex = 7
        '
        'optZenkiranKingaku1
        '
        Me.optZenkiranKingaku1.Location = New System.Drawing.Point(216, 3)
        Me.optZenkiranKingaku1.Name = "optZenkiranKingaku1"
        Me.optZenkiranKingaku1.Size = New System.Drawing.Size(72, 24)
        Me.optZenkiranKingaku1.TabIndex = 1
        Me.optZenkiranKingaku1.Text = "前期末"
        '
        'optZenkiranKingaku0
        '
        Me.optZenkiranKingaku0.Checked = True
        Me.optZenkiranKingaku0.Location = New System.Drawing.Point(132, 3)
        Me.optZenkiranKingaku0.Name = "optZenkiranKingaku0"
        Me.optZenkiranKingaku0.Size = New System.Drawing.Size(88, 24)
        Me.optZenkiranKingaku0.TabIndex = 0
        Me.optZenkiranKingaku0.TabStop = True
        Me.optZenkiranKingaku0.Text = "前期同月"
        '
        'uclZenkiranKingaku
        '
        Me.uclZenkiranKingaku.Location = New System.Drawing.Point(4, 3)
        Me.uclZenkiranKingaku.Name = "uclZenkiranKingaku"
        Me.uclZenkiranKingaku.Size = New System.Drawing.Size(125, 24)
        Me.uclZenkiranKingaku.TabIndex = 0
        Me.uclZenkiranKingaku.TabStop = False
        Me.uclZenkiranKingaku.Text = "前期欄金額"
        '
        'frmZaiGtNikiHikakuShisanhyoOutput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 15)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.pnlZenkiranKingaku)
        Me.Controls.Add(Me.pnlKingakuTanni)
        Me.Controls.Add(Me.gpbHanbaiIppanKanri)
        Me.Controls.Add(Me.gpbChohyoSelect)
        Me.Controls.Add(Me.pnlRuiseki)
        Me.Controls.Add(Me.pnlKessanShiwake)
        Me.Controls.Add(Me.pnlOutputMonth)
        Me.Etc1Caption = "部数"
        Me.Etc1Visible = True
        Me.GroupCode = New String() {"GtNikiHikakuShisanhyo"}
        Me.HikaeVisible = False
        Me.JimushoHikaeVisible = False
        Me.JumenVisible = False
        Me.Name = "frmZaiGtNikiHikakuShisanhyoOutput"
        Me.OutputOrderDirection = Jalnorex.Ixvorio.Framework.Report.Engine.frmFwkPrintShijiBase.Direction.VerticalDisable
        Me.TeishutsuVisible = False
        Me.Text = "二期比較試算表出力"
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
        Me.Controls.SetChildIndex(Me.pnlOutputMonth, 0)
        Me.Controls.SetChildIndex(Me.pnlKessanShiwake, 0)
        Me.Controls.SetChildIndex(Me.pnlRuiseki, 0)
        Me.Controls.SetChildIndex(Me.gpbChohyoSelect, 0)
        Me.Controls.SetChildIndex(Me.gpbHanbaiIppanKanri, 0)
        Me.Controls.SetChildIndex(Me.pnlKingakuTanni, 0)
        Me.Controls.SetChildIndex(Me.pnlZenkiranKingaku, 0)
        Me.pnlOutputShurui.ResumeLayout(False)
        Me.pnlPrintShurui.ResumeLayout(False)
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDuplex.ResumeLayout(False)
        Me.JalnorexPanel1.ResumeLayout(False)
        Me.pnlOutputMonth.ResumeLayout(False)
        Me.pnlKessanShiwake.ResumeLayout(False)
        Me.pnlRuiseki.ResumeLayout(False)
        CType(Me.gpbChohyoSelect, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbChohyoSelect.ResumeLayout(False)
        Me.pnlSonnekiKeisansho.ResumeLayout(False)
        Me.pnlTaishakuTaishohyo.ResumeLayout(False)
        CType(Me.gpbHanbaiIppanKanri, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbHanbaiIppanKanri.ResumeLayout(False)
        Me.pnlKingakuTanni.ResumeLayout(False)
        Me.pnlZenkiranKingaku.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
