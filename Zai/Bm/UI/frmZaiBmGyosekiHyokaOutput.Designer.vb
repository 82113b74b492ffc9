<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiBmGyosekiHyokaOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance
        Dim Appearance37 As Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Appearance18 = New Infragistics.Win.Appearance
        Appearance17 = New Infragistics.Win.Appearance
        Appearance37 = New Infragistics.Win.Appearance
        Appearance36 = New Infragistics.Win.Appearance
        Me.pnlOutputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optOutputKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optOutputKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.uclOutputKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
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
        Me.gpbBumonHanniSelect = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.optBumonHanniSelect1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optBumonHanniSelect0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.pnlKingakuType = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optKingakuType1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optKingakuType0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.uclKingakuType = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.gpbHaifugakuSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.optHaifugakuSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optHaifugakuSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.gpbOyaBumon = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.lblOyaBumonSetsumei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblOyaBumonSetsumei2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.pnlOyaBumonHanni = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.txtFromOyaBumonName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.uclOyaBumonHanni = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclFromOyaBumonCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor
        Me.txtToOyaBumonName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.uclToOyaBumonCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor
        Me.lblFromToOyaBumonHanni = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.pnlKoBumonLevel = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.txtKoBumonLevel = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.uclKoBumonLevel = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.pnlOyaBumonLevel = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.txtOyaBumonLevel = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.uclOyaBumonLevel = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.gpbNinniShukeiHanni = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.txtToNinniShukeiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.uclToNinniShukeiCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor
        Me.lblFromToNinniShukeiHanni = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtFromNinniShukeiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.uclFromNinniShukeiCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor
        Me.pnlOutputShurui.SuspendLayout()
        Me.pnlPrintShurui.SuspendLayout()
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDuplex.SuspendLayout()
        Me.JalnorexPanel1.SuspendLayout()
        Me.pnlMyNumber.SuspendLayout()
        Me.pnlOutputKbn.SuspendLayout()
        Me.pnlOutputMonth.SuspendLayout()
        Me.pnlKessanShiwake.SuspendLayout()
        CType(Me.gpbBumonHanniSelect, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbBumonHanniSelect.SuspendLayout()
        Me.pnlKingakuType.SuspendLayout()
        CType(Me.gpbHaifugakuSettei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbHaifugakuSettei.SuspendLayout()
        CType(Me.gpbOyaBumon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbOyaBumon.SuspendLayout()
        Me.pnlOyaBumonHanni.SuspendLayout()
        CType(Me.txtFromOyaBumonName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtToOyaBumonName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlKoBumonLevel.SuspendLayout()
        CType(Me.txtKoBumonLevel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOyaBumonLevel.SuspendLayout()
        CType(Me.txtOyaBumonLevel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbNinniShukeiHanni, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbNinniShukeiHanni.SuspendLayout()
        CType(Me.txtToNinniShukeiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFromNinniShukeiName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.pnlPrintShurui.Location = New System.Drawing.Point(488, 496)
        Me.pnlPrintShurui.Visible = False
        '
        'JalnorexGroupBox1
        '
        Appearance31.ForeColor = System.Drawing.Color.Blue
        Me.JalnorexGroupBox1.HeaderAppearance = Appearance31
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
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblToOutputMonth.Appearance = Appearance1
        Me.lblToOutputMonth.Location = New System.Drawing.Point(246, 3)
        Me.lblToOutputMonth.Name = "lblToOutputMonth"
        Me.lblToOutputMonth.Size = New System.Drawing.Size(20, 24)
        Me.lblToOutputMonth.TabIndex = 5
        Me.lblToOutputMonth.Text = "月"
        '
        'lblFromToOutputMonth
        '
        Appearance32.TextVAlignAsString = "Middle"
        Me.lblFromToOutputMonth.Appearance = Appearance32
        Me.lblFromToOutputMonth.Location = New System.Drawing.Point(187, 3)
        Me.lblFromToOutputMonth.Name = "lblFromToOutputMonth"
        Me.lblFromToOutputMonth.Size = New System.Drawing.Size(20, 24)
        Me.lblFromToOutputMonth.TabIndex = 4
        Me.lblFromToOutputMonth.Text = "～"
        '
        'lblFromOutputMonth
        '
        Appearance35.TextVAlignAsString = "Middle"
        Me.lblFromOutputMonth.Appearance = Appearance35
        Me.lblFromOutputMonth.Location = New System.Drawing.Point(162, 3)
        Me.lblFromOutputMonth.Name = "lblFromOutputMonth"
        Me.lblFromOutputMonth.Size = New System.Drawing.Size(20, 24)
        Me.lblFromOutputMonth.TabIndex = 3
        Me.lblFromOutputMonth.Text = "月"
        '
        'uclToOutputMonth
        '
        Me.uclToOutputMonth.GuideData = CType(Nothing, Jalnorex.Ixvorio.Zai.Fw.Data.ZaiShiwakeMaisuData())
        Me.uclToOutputMonth.Location = New System.Drawing.Point(216, 3)
        Me.uclToOutputMonth.Modified = False
        Me.uclToOutputMonth.Name = "uclToOutputMonth"
        Me.uclToOutputMonth.Size = New System.Drawing.Size(24, 20)
        Me.uclToOutputMonth.TabIndex = 1
        Me.uclToOutputMonth.Value = Nothing
        '
        'uclFromOutputMonth
        '
        Me.uclFromOutputMonth.GuideData = CType(Nothing, Jalnorex.Ixvorio.Zai.Fw.Data.ZaiShiwakeMaisuData())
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
        'gpbBumonHanniSelect
        '
        Me.gpbBumonHanniSelect.Controls.Add(Me.optBumonHanniSelect1)
        Me.gpbBumonHanniSelect.Controls.Add(Me.optBumonHanniSelect0)
        Me.gpbBumonHanniSelect.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance53.ForeColor = System.Drawing.Color.Blue
        Me.gpbBumonHanniSelect.HeaderAppearance = Appearance53
        Me.gpbBumonHanniSelect.Location = New System.Drawing.Point(488, 152)
        Me.gpbBumonHanniSelect.Name = "gpbBumonHanniSelect"
        Me.gpbBumonHanniSelect.Size = New System.Drawing.Size(224, 56)
        Me.gpbBumonHanniSelect.TabIndex = 8
        Me.gpbBumonHanniSelect.Text = "部門範囲選択"
        '
        'optBumonHanniSelect1
        '
        Me.optBumonHanniSelect1.Location = New System.Drawing.Point(128, 24)
        Me.optBumonHanniSelect1.Name = "optBumonHanniSelect1"
        Me.optBumonHanniSelect1.Size = New System.Drawing.Size(72, 24)
        Me.optBumonHanniSelect1.TabIndex = 1
        Me.optBumonHanniSelect1.Text = "親部門"
        '
        'optBumonHanniSelect0
        '
        Me.optBumonHanniSelect0.Checked = True
        Me.optBumonHanniSelect0.Location = New System.Drawing.Point(16, 24)
        Me.optBumonHanniSelect0.Name = "optBumonHanniSelect0"
        Me.optBumonHanniSelect0.Size = New System.Drawing.Size(88, 24)
        Me.optBumonHanniSelect0.TabIndex = 0
        Me.optBumonHanniSelect0.TabStop = True
        Me.optBumonHanniSelect0.Text = "任意集計"
        '
        'pnlKingakuType
        '
        Me.pnlKingakuType.Controls.Add(Me.optKingakuType1)
        Me.pnlKingakuType.Controls.Add(Me.optKingakuType0)
        Me.pnlKingakuType.Controls.Add(Me.uclKingakuType)
        Me.pnlKingakuType.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlKingakuType.Location = New System.Drawing.Point(5, 312)
        Me.pnlKingakuType.Name = "pnlKingakuType"
        Me.pnlKingakuType.Size = New System.Drawing.Size(480, 28)
        Me.pnlKingakuType.TabIndex = 6
        '
        'optKingakuType1
        '
        Me.optKingakuType1.Location = New System.Drawing.Point(216, 3)
        Me.optKingakuType1.Name = "optKingakuType1"
        Me.optKingakuType1.Size = New System.Drawing.Size(56, 24)
        Me.optKingakuType1.TabIndex = 1
        Me.optKingakuType1.Text = "予算"
        '
        'optKingakuType0
        '
        Me.optKingakuType0.Checked = True
        Me.optKingakuType0.Location = New System.Drawing.Point(132, 3)
        Me.optKingakuType0.Name = "optKingakuType0"
        Me.optKingakuType0.Size = New System.Drawing.Size(60, 24)
        Me.optKingakuType0.TabIndex = 0
        Me.optKingakuType0.TabStop = True
        Me.optKingakuType0.Text = "実績"
        '
        'uclKingakuType
        '
        Me.uclKingakuType.Location = New System.Drawing.Point(4, 3)
        Me.uclKingakuType.Name = "uclKingakuType"
        Me.uclKingakuType.Size = New System.Drawing.Size(125, 24)
        Me.uclKingakuType.TabIndex = 0
        Me.uclKingakuType.TabStop = False
        Me.uclKingakuType.Text = "出力金額種類"
        '
        'gpbHaifugakuSettei
        '
        Me.gpbHaifugakuSettei.Controls.Add(Me.optHaifugakuSettei1)
        Me.gpbHaifugakuSettei.Controls.Add(Me.optHaifugakuSettei0)
        Me.gpbHaifugakuSettei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance28.ForeColor = System.Drawing.Color.Blue
        Me.gpbHaifugakuSettei.HeaderAppearance = Appearance28
        Me.gpbHaifugakuSettei.Location = New System.Drawing.Point(5, 344)
        Me.gpbHaifugakuSettei.Name = "gpbHaifugakuSettei"
        Me.gpbHaifugakuSettei.Size = New System.Drawing.Size(196, 56)
        Me.gpbHaifugakuSettei.TabIndex = 7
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
        'gpbOyaBumon
        '
        Me.gpbOyaBumon.Controls.Add(Me.lblOyaBumonSetsumei1)
        Me.gpbOyaBumon.Controls.Add(Me.lblOyaBumonSetsumei2)
        Me.gpbOyaBumon.Controls.Add(Me.pnlOyaBumonHanni)
        Me.gpbOyaBumon.Controls.Add(Me.pnlKoBumonLevel)
        Me.gpbOyaBumon.Controls.Add(Me.pnlOyaBumonLevel)
        Me.gpbOyaBumon.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance52.ForeColor = System.Drawing.Color.Blue
        Me.gpbOyaBumon.HeaderAppearance = Appearance52
        Me.gpbOyaBumon.Location = New System.Drawing.Point(488, 296)
        Me.gpbOyaBumon.Name = "gpbOyaBumon"
        Me.gpbOyaBumon.Size = New System.Drawing.Size(472, 160)
        Me.gpbOyaBumon.TabIndex = 10
        Me.gpbOyaBumon.Text = "親部門"
        '
        'lblOyaBumonSetsumei1
        '
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblOyaBumonSetsumei1.Appearance = Appearance18
        Me.lblOyaBumonSetsumei1.Location = New System.Drawing.Point(193, 28)
        Me.lblOyaBumonSetsumei1.Name = "lblOyaBumonSetsumei1"
        Me.lblOyaBumonSetsumei1.Size = New System.Drawing.Size(20, 24)
        Me.lblOyaBumonSetsumei1.TabIndex = 8
        Me.lblOyaBumonSetsumei1.Text = "※"
        '
        'lblOyaBumonSetsumei2
        '
        Me.lblOyaBumonSetsumei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOyaBumonSetsumei2.Location = New System.Drawing.Point(212, 30)
        Me.lblOyaBumonSetsumei2.Name = "lblOyaBumonSetsumei2"
        Me.lblOyaBumonSetsumei2.Size = New System.Drawing.Size(207, 31)
        Me.lblOyaBumonSetsumei2.TabIndex = 7
        Me.lblOyaBumonSetsumei2.Text = "全社計を出力する場合：9" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "親部門を出力する場合：8～1"
        '
        'pnlOyaBumonHanni
        '
        Me.pnlOyaBumonHanni.Controls.Add(Me.txtFromOyaBumonName)
        Me.pnlOyaBumonHanni.Controls.Add(Me.uclOyaBumonHanni)
        Me.pnlOyaBumonHanni.Controls.Add(Me.uclFromOyaBumonCode)
        Me.pnlOyaBumonHanni.Controls.Add(Me.txtToOyaBumonName)
        Me.pnlOyaBumonHanni.Controls.Add(Me.uclToOyaBumonCode)
        Me.pnlOyaBumonHanni.Controls.Add(Me.lblFromToOyaBumonHanni)
        Me.pnlOyaBumonHanni.Enabled = False
        Me.pnlOyaBumonHanni.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlOyaBumonHanni.Location = New System.Drawing.Point(16, 64)
        Me.pnlOyaBumonHanni.Name = "pnlOyaBumonHanni"
        Me.pnlOyaBumonHanni.Size = New System.Drawing.Size(444, 48)
        Me.pnlOyaBumonHanni.TabIndex = 1
        '
        'txtFromOyaBumonName
        '
        Me.txtFromOyaBumonName.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFromOyaBumonName.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFromOyaBumonName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFromOyaBumonName.Location = New System.Drawing.Point(39, 24)
        Me.txtFromOyaBumonName.Name = "txtFromOyaBumonName"
        Me.txtFromOyaBumonName.ReadOnly = True
        Me.txtFromOyaBumonName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFromOyaBumonName.Size = New System.Drawing.Size(168, 20)
        Me.txtFromOyaBumonName.TabIndex = 1
        Me.txtFromOyaBumonName.TabStop = False
        Me.txtFromOyaBumonName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'uclOyaBumonHanni
        '
        Me.uclOyaBumonHanni.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.uclOyaBumonHanni.Location = New System.Drawing.Point(0, 0)
        Me.uclOyaBumonHanni.Name = "uclOyaBumonHanni"
        Me.uclOyaBumonHanni.Size = New System.Drawing.Size(125, 24)
        Me.uclOyaBumonHanni.TabIndex = 0
        Me.uclOyaBumonHanni.TabStop = False
        Me.uclOyaBumonHanni.Text = "親部門範囲"
        '
        'uclFromOyaBumonCode
        '
        Me.uclFromOyaBumonCode.GuideData = CType(Nothing, Jalnorex.Ixvorio.Zai.Fw.Data.CmmZaiKomonsakiBumonInfoData)
        Me.uclFromOyaBumonCode.IsKyotsuhiBumon = False
        Me.uclFromOyaBumonCode.IsNinniShukeisaki = False
        Me.uclFromOyaBumonCode.Location = New System.Drawing.Point(0, 24)
        Me.uclFromOyaBumonCode.Modified = False
        Me.uclFromOyaBumonCode.Name = "uclFromOyaBumonCode"
        Me.uclFromOyaBumonCode.Size = New System.Drawing.Size(40, 20)
        Me.uclFromOyaBumonCode.TabIndex = 0
        '
        'txtToOyaBumonName
        '
        Me.txtToOyaBumonName.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtToOyaBumonName.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtToOyaBumonName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtToOyaBumonName.Location = New System.Drawing.Point(271, 24)
        Me.txtToOyaBumonName.Name = "txtToOyaBumonName"
        Me.txtToOyaBumonName.ReadOnly = True
        Me.txtToOyaBumonName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtToOyaBumonName.Size = New System.Drawing.Size(168, 20)
        Me.txtToOyaBumonName.TabIndex = 3
        Me.txtToOyaBumonName.TabStop = False
        Me.txtToOyaBumonName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'uclToOyaBumonCode
        '
        Me.uclToOyaBumonCode.GuideData = CType(Nothing, Jalnorex.Ixvorio.Zai.Fw.Data.CmmZaiKomonsakiBumonInfoData)
        Me.uclToOyaBumonCode.IsKyotsuhiBumon = False
        Me.uclToOyaBumonCode.IsNinniShukeisaki = False
        Me.uclToOyaBumonCode.Location = New System.Drawing.Point(232, 24)
        Me.uclToOyaBumonCode.Modified = False
        Me.uclToOyaBumonCode.Name = "uclToOyaBumonCode"
        Me.uclToOyaBumonCode.Size = New System.Drawing.Size(40, 20)
        Me.uclToOyaBumonCode.TabIndex = 2
        '
        'lblFromToOyaBumonHanni
        '
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblFromToOyaBumonHanni.Appearance = Appearance17
        Me.lblFromToOyaBumonHanni.Location = New System.Drawing.Point(210, 24)
        Me.lblFromToOyaBumonHanni.Name = "lblFromToOyaBumonHanni"
        Me.lblFromToOyaBumonHanni.Size = New System.Drawing.Size(24, 20)
        Me.lblFromToOyaBumonHanni.TabIndex = 4
        Me.lblFromToOyaBumonHanni.Text = "～"
        '
        'pnlKoBumonLevel
        '
        Me.pnlKoBumonLevel.Controls.Add(Me.txtKoBumonLevel)
        Me.pnlKoBumonLevel.Controls.Add(Me.uclKoBumonLevel)
        Me.pnlKoBumonLevel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlKoBumonLevel.Location = New System.Drawing.Point(16, 120)
        Me.pnlKoBumonLevel.Name = "pnlKoBumonLevel"
        Me.pnlKoBumonLevel.Size = New System.Drawing.Size(160, 28)
        Me.pnlKoBumonLevel.TabIndex = 2
        '
        'txtKoBumonLevel
        '
        Me.txtKoBumonLevel.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKoBumonLevel.ClearAction = GrapeCity.Win.Input.ClearAction.Minimum
        Me.txtKoBumonLevel.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("0", "", "", "-", "", "0", "")
        Me.txtKoBumonLevel.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKoBumonLevel.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKoBumonLevel.Format = New GrapeCity.Win.Input.NumberDisplayFormat("0", "", "", "-", "", "0", "")
        Me.txtKoBumonLevel.Location = New System.Drawing.Point(132, 3)
        Me.txtKoBumonLevel.MaxValue = New Decimal(New Integer() {8, 0, 0, 0})
        Me.txtKoBumonLevel.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKoBumonLevel.Name = "txtKoBumonLevel"
        Me.txtKoBumonLevel.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKoBumonLevel.Size = New System.Drawing.Size(24, 20)
        Me.txtKoBumonLevel.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKoBumonLevel.TabIndex = 1
        Me.txtKoBumonLevel.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKoBumonLevel.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'uclKoBumonLevel
        '
        Me.uclKoBumonLevel.Location = New System.Drawing.Point(0, 3)
        Me.uclKoBumonLevel.Name = "uclKoBumonLevel"
        Me.uclKoBumonLevel.Size = New System.Drawing.Size(125, 24)
        Me.uclKoBumonLevel.TabIndex = 0
        Me.uclKoBumonLevel.TabStop = False
        Me.uclKoBumonLevel.Text = "子部門レベル"
        '
        'pnlOyaBumonLevel
        '
        Me.pnlOyaBumonLevel.Controls.Add(Me.txtOyaBumonLevel)
        Me.pnlOyaBumonLevel.Controls.Add(Me.uclOyaBumonLevel)
        Me.pnlOyaBumonLevel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlOyaBumonLevel.Location = New System.Drawing.Point(16, 24)
        Me.pnlOyaBumonLevel.Name = "pnlOyaBumonLevel"
        Me.pnlOyaBumonLevel.Size = New System.Drawing.Size(160, 28)
        Me.pnlOyaBumonLevel.TabIndex = 0
        '
        'txtOyaBumonLevel
        '
        Me.txtOyaBumonLevel.CalculateValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.txtOyaBumonLevel.ClearAction = GrapeCity.Win.Input.ClearAction.Minimum
        Me.txtOyaBumonLevel.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#", "", "", "-", "", "", "")
        Me.txtOyaBumonLevel.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtOyaBumonLevel.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOyaBumonLevel.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#", "", "", "-", "", "", "")
        Me.txtOyaBumonLevel.Location = New System.Drawing.Point(132, 3)
        Me.txtOyaBumonLevel.MaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.txtOyaBumonLevel.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtOyaBumonLevel.Name = "txtOyaBumonLevel"
        Me.txtOyaBumonLevel.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtOyaBumonLevel.Size = New System.Drawing.Size(24, 20)
        Me.txtOyaBumonLevel.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtOyaBumonLevel.TabIndex = 1
        Me.txtOyaBumonLevel.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtOyaBumonLevel.Value = New Decimal(New Integer() {9, 0, 0, 0})
        '
        'uclOyaBumonLevel
        '
        Me.uclOyaBumonLevel.Location = New System.Drawing.Point(0, 3)
        Me.uclOyaBumonLevel.Name = "uclOyaBumonLevel"
        Me.uclOyaBumonLevel.Size = New System.Drawing.Size(125, 24)
        Me.uclOyaBumonLevel.TabIndex = 0
        Me.uclOyaBumonLevel.TabStop = False
        Me.uclOyaBumonLevel.Text = "親部門レベル"
        '
        'gpbNinniShukeiHanni
        '
        Me.gpbNinniShukeiHanni.Controls.Add(Me.txtToNinniShukeiName)
        Me.gpbNinniShukeiHanni.Controls.Add(Me.uclToNinniShukeiCode)
        Me.gpbNinniShukeiHanni.Controls.Add(Me.lblFromToNinniShukeiHanni)
        Me.gpbNinniShukeiHanni.Controls.Add(Me.txtFromNinniShukeiName)
        Me.gpbNinniShukeiHanni.Controls.Add(Me.uclFromNinniShukeiCode)
        Me.gpbNinniShukeiHanni.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance37.ForeColor = System.Drawing.Color.Blue
        Me.gpbNinniShukeiHanni.HeaderAppearance = Appearance37
        Me.gpbNinniShukeiHanni.Location = New System.Drawing.Point(488, 224)
        Me.gpbNinniShukeiHanni.Name = "gpbNinniShukeiHanni"
        Me.gpbNinniShukeiHanni.Size = New System.Drawing.Size(472, 56)
        Me.gpbNinniShukeiHanni.TabIndex = 9
        Me.gpbNinniShukeiHanni.Text = "任意集計範囲"
        '
        'txtToNinniShukeiName
        '
        Me.txtToNinniShukeiName.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtToNinniShukeiName.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtToNinniShukeiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtToNinniShukeiName.Location = New System.Drawing.Point(287, 24)
        Me.txtToNinniShukeiName.Name = "txtToNinniShukeiName"
        Me.txtToNinniShukeiName.ReadOnly = True
        Me.txtToNinniShukeiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtToNinniShukeiName.Size = New System.Drawing.Size(168, 20)
        Me.txtToNinniShukeiName.TabIndex = 3
        Me.txtToNinniShukeiName.TabStop = False
        Me.txtToNinniShukeiName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'uclToNinniShukeiCode
        '
        Me.uclToNinniShukeiCode.BumonLevel = 1
        Me.uclToNinniShukeiCode.GuideData = CType(Nothing, Jalnorex.Ixvorio.Zai.Fw.Data.CmmZaiKomonsakiBumonInfoData)
        Me.uclToNinniShukeiCode.IsHasseiBumon = False
        Me.uclToNinniShukeiCode.IsKyotsuhiBumon = False
        Me.uclToNinniShukeiCode.Location = New System.Drawing.Point(248, 24)
        Me.uclToNinniShukeiCode.Modified = False
        Me.uclToNinniShukeiCode.Name = "uclToNinniShukeiCode"
        Me.uclToNinniShukeiCode.Size = New System.Drawing.Size(40, 20)
        Me.uclToNinniShukeiCode.TabIndex = 2
        '
        'lblFromToNinniShukeiHanni
        '
        Appearance36.TextVAlignAsString = "Middle"
        Me.lblFromToNinniShukeiHanni.Appearance = Appearance36
        Me.lblFromToNinniShukeiHanni.Location = New System.Drawing.Point(226, 24)
        Me.lblFromToNinniShukeiHanni.Name = "lblFromToNinniShukeiHanni"
        Me.lblFromToNinniShukeiHanni.Size = New System.Drawing.Size(24, 20)
        Me.lblFromToNinniShukeiHanni.TabIndex = 4
        Me.lblFromToNinniShukeiHanni.Text = "～"
        '
        'txtFromNinniShukeiName
        '
        Me.txtFromNinniShukeiName.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFromNinniShukeiName.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFromNinniShukeiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFromNinniShukeiName.Location = New System.Drawing.Point(55, 24)
        Me.txtFromNinniShukeiName.Name = "txtFromNinniShukeiName"
        Me.txtFromNinniShukeiName.ReadOnly = True
        Me.txtFromNinniShukeiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFromNinniShukeiName.Size = New System.Drawing.Size(168, 20)
        Me.txtFromNinniShukeiName.TabIndex = 1
        Me.txtFromNinniShukeiName.TabStop = False
        Me.txtFromNinniShukeiName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'uclFromNinniShukeiCode
        '
        Me.uclFromNinniShukeiCode.BumonLevel = 1
        Me.uclFromNinniShukeiCode.GuideData = CType(Nothing, Jalnorex.Ixvorio.Zai.Fw.Data.CmmZaiKomonsakiBumonInfoData)
        Me.uclFromNinniShukeiCode.IsHasseiBumon = False
        Me.uclFromNinniShukeiCode.IsKyotsuhiBumon = False
        Me.uclFromNinniShukeiCode.Location = New System.Drawing.Point(16, 24)
        Me.uclFromNinniShukeiCode.Modified = False
        Me.uclFromNinniShukeiCode.Name = "uclFromNinniShukeiCode"
        Me.uclFromNinniShukeiCode.Size = New System.Drawing.Size(40, 20)
        Me.uclFromNinniShukeiCode.TabIndex = 0
        '
        'frmZaiBmGyosekiHyokaOutput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 15)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.gpbOyaBumon)
        Me.Controls.Add(Me.gpbNinniShukeiHanni)
        Me.Controls.Add(Me.gpbHaifugakuSettei)
        Me.Controls.Add(Me.pnlKingakuType)
        Me.Controls.Add(Me.gpbBumonHanniSelect)
        Me.Controls.Add(Me.pnlKessanShiwake)
        Me.Controls.Add(Me.pnlOutputMonth)
        Me.Controls.Add(Me.pnlOutputKbn)
        Me.Etc1Caption = "部数"
        Me.Etc1Visible = True
        Me.GroupCode = New String() {"BmGyosekiHyoka"}
        Me.HikaeVisible = False
        Me.JimushoHikaeVisible = False
        Me.JumenVisible = False
        Me.Name = "frmZaiBmGyosekiHyokaOutput"
        Me.OutputOrderDirection = Jalnorex.Ixvorio.Framework.Report.Engine.frmFwkPrintShijiBase.Direction.Horizontal
        Me.TeishutsuVisible = False
        Me.Text = "部門別業績評価表出力"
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
        Me.Controls.SetChildIndex(Me.gpbBumonHanniSelect, 0)
        Me.Controls.SetChildIndex(Me.pnlKingakuType, 0)
        Me.Controls.SetChildIndex(Me.gpbHaifugakuSettei, 0)
        Me.Controls.SetChildIndex(Me.gpbNinniShukeiHanni, 0)
        Me.Controls.SetChildIndex(Me.gpbOyaBumon, 0)
        Me.pnlOutputShurui.ResumeLayout(False)
        Me.pnlPrintShurui.ResumeLayout(False)
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDuplex.ResumeLayout(False)
        Me.JalnorexPanel1.ResumeLayout(False)
        Me.pnlMyNumber.ResumeLayout(False)
        Me.pnlOutputKbn.ResumeLayout(False)
        Me.pnlOutputMonth.ResumeLayout(False)
        Me.pnlKessanShiwake.ResumeLayout(False)
        CType(Me.gpbBumonHanniSelect, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbBumonHanniSelect.ResumeLayout(False)
        Me.pnlKingakuType.ResumeLayout(False)
        CType(Me.gpbHaifugakuSettei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbHaifugakuSettei.ResumeLayout(False)
        CType(Me.gpbOyaBumon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbOyaBumon.ResumeLayout(False)
        Me.pnlOyaBumonHanni.ResumeLayout(False)
        CType(Me.txtFromOyaBumonName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtToOyaBumonName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKoBumonLevel.ResumeLayout(False)
        CType(Me.txtKoBumonLevel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOyaBumonLevel.ResumeLayout(False)
        CType(Me.txtOyaBumonLevel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbNinniShukeiHanni, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbNinniShukeiHanni.ResumeLayout(False)
        CType(Me.txtToNinniShukeiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFromNinniShukeiName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pnlOutputKbn As Framework.UI.JalnorexPanel
    Friend WithEvents optOutputKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optOutputKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclOutputKbn As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlOutputMonth As Framework.UI.JalnorexPanel
    Friend WithEvents uclOutputMonth As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblToOutputMonth As Framework.UI.JalnorexLabel
    Friend WithEvents lblFromToOutputMonth As Framework.UI.JalnorexLabel
    Friend WithEvents lblFromOutputMonth As Framework.UI.JalnorexLabel
    Friend WithEvents uclToOutputMonth As Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents uclFromOutputMonth As Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents pnlKessanShiwake As Framework.UI.JalnorexPanel
    Friend WithEvents optKessanShiwake1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optKessanShiwake0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclKessanShiwake As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents gpbBumonHanniSelect As Framework.UI.JalnorexGroupBox
    Friend WithEvents optBumonHanniSelect1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optBumonHanniSelect0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbHaifugakuSettei As Framework.UI.JalnorexGroupBox
    Friend WithEvents optHaifugakuSettei1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optHaifugakuSettei0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlKingakuType As Framework.UI.JalnorexPanel
    Friend WithEvents optKingakuType1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optKingakuType0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclKingakuType As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents gpbOyaBumon As Framework.UI.JalnorexGroupBox
    Friend WithEvents pnlOyaBumonHanni As Framework.UI.JalnorexPanel
    Friend WithEvents uclOyaBumonHanni As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclFromOyaBumonCode As Fw.UI.ZaiFwBumonIDTextEditor
    Friend WithEvents txtToOyaBumonName As Framework.UI.JalnorexTextEditor
    Friend WithEvents uclToOyaBumonCode As Fw.UI.ZaiFwBumonIDTextEditor
    Friend WithEvents lblFromToOyaBumonHanni As Framework.UI.JalnorexLabel
    Friend WithEvents txtFromOyaBumonName As Framework.UI.JalnorexTextEditor
    Friend WithEvents pnlKoBumonLevel As Framework.UI.JalnorexPanel
    Friend WithEvents txtKoBumonLevel As Framework.UI.JalnorexNumericEditor
    Friend WithEvents uclKoBumonLevel As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlOyaBumonLevel As Framework.UI.JalnorexPanel
    Friend WithEvents txtOyaBumonLevel As Framework.UI.JalnorexNumericEditor
    Friend WithEvents uclOyaBumonLevel As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents gpbNinniShukeiHanni As Framework.UI.JalnorexGroupBox
    Friend WithEvents txtToNinniShukeiName As Framework.UI.JalnorexTextEditor
    Friend WithEvents uclToNinniShukeiCode As Fw.UI.ZaiFwBumonIDTextEditor
    Friend WithEvents lblFromToNinniShukeiHanni As Framework.UI.JalnorexLabel
    Friend WithEvents txtFromNinniShukeiName As Framework.UI.JalnorexTextEditor
    Friend WithEvents lblOyaBumonSetsumei1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblOyaBumonSetsumei2 As Framework.UI.JalnorexLabel
    Friend WithEvents uclFromNinniShukeiCode As Fw.UI.ZaiFwBumonIDTextEditor

End Class
