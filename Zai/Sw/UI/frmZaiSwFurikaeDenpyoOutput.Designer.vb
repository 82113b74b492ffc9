Partial Class frmZaiSwFurikaeDenpyoOutput

    Public Sub New()
        MyBase.New()

        InitializeComponent()

    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents pnlKessanShiwake As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optKessanShiwake1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKessanShiwake0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclKessanShiwake As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlOutputMonth As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents lblToOutputMonth As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFromToOutputMonth As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFromOutputMonth As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents uclToOutputMonth As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents uclFromOutputMonth As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents uclOutputMonth As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlOutputKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optOutputKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optOutputKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclOutputKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents gpbFurikaeDenpyoShitei As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents pnlFurikaeDenpyoShitei As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optFurikaeDenpyoShitei0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optFurikaeDenpyoShitei1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Protected Friend WithEvents txtFromDenpyoNumber As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Protected Friend WithEvents lblFromToDenpyoNumber As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Protected Friend WithEvents txtToDenpyoNumber As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents pnlDenpyoNumber As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents uclDenpyoSearch As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSlipSearch
    Friend WithEvents gpbFurikaeOutputKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblFurikaeOutputKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents uclFurikaeOutputKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.pnlKessanShiwake = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optKessanShiwake1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optKessanShiwake0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.uclKessanShiwake = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.pnlOutputMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.lblToOutputMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFromToOutputMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFromOutputMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.uclToOutputMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
        Me.uclFromOutputMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
        Me.uclOutputMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.pnlOutputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optOutputKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optOutputKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.uclOutputKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.gpbFurikaeDenpyoShitei = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.pnlDenpyoNumber = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.lblFromToDenpyoNumber = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtToDenpyoNumber = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtFromDenpyoNumber = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.pnlFurikaeDenpyoShitei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optFurikaeDenpyoShitei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optFurikaeDenpyoShitei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.gpbFurikaeOutputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.lblFurikaeOutputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.uclFurikaeOutputKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclDenpyoSearch = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSlipSearch
        Me.pnlOutputShurui.SuspendLayout()
        Me.pnlPrintShurui.SuspendLayout()
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDuplex.SuspendLayout()
        Me.JalnorexPanel1.SuspendLayout()
        Me.pnlMyNumber.SuspendLayout()
        Me.pnlKessanShiwake.SuspendLayout()
        Me.pnlOutputMonth.SuspendLayout()
        Me.pnlOutputKbn.SuspendLayout()
        CType(Me.gpbFurikaeDenpyoShitei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbFurikaeDenpyoShitei.SuspendLayout()
        Me.pnlDenpyoNumber.SuspendLayout()
        CType(Me.txtToDenpyoNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFromDenpyoNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlFurikaeDenpyoShitei.SuspendLayout()
        CType(Me.gpbFurikaeOutputKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbFurikaeOutputKbn.SuspendLayout()
        Me.SuspendLayout()
        '
        'JalnorexPanel2
        '
        Me.JalnorexPanel2.Size = New System.Drawing.Size(524, 72)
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
        Me.pnlPrintShurui.Location = New System.Drawing.Point(5, 488)
        Me.pnlPrintShurui.Visible = False
        '
        'pnlDuplex
        '
        Me.pnlDuplex.Location = New System.Drawing.Point(5, 520)
        Me.pnlDuplex.Visible = False
        '
        'JalnorexPanel1
        '
        Me.JalnorexPanel1.Location = New System.Drawing.Point(5, 176)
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
        Me.uclKessanShiwake.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclKessanShiwake.Location = New System.Drawing.Point(4, 3)
        Me.uclKessanShiwake.Name = "uclKessanShiwake"
        Me.uclKessanShiwake.Size = New System.Drawing.Size(125, 24)
        Me.uclKessanShiwake.TabIndex = 0
        Me.uclKessanShiwake.TabStop = False
        Me.uclKessanShiwake.Text = "決算仕訳"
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
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblFromToOutputMonth.Appearance = Appearance2
        Me.lblFromToOutputMonth.Location = New System.Drawing.Point(187, 3)
        Me.lblFromToOutputMonth.Name = "lblFromToOutputMonth"
        Me.lblFromToOutputMonth.Size = New System.Drawing.Size(20, 24)
        Me.lblFromToOutputMonth.TabIndex = 4
        Me.lblFromToOutputMonth.Text = "～"
        '
        'lblFromOutputMonth
        '
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblFromOutputMonth.Appearance = Appearance3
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
        Me.uclToOutputMonth.ShiwakeStartCheck = True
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
        Me.uclFromOutputMonth.ShiwakeStartCheck = True
        Me.uclFromOutputMonth.Size = New System.Drawing.Size(24, 20)
        Me.uclFromOutputMonth.TabIndex = 0
        Me.uclFromOutputMonth.Value = Nothing
        '
        'uclOutputMonth
        '
        Me.uclOutputMonth.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclOutputMonth.Location = New System.Drawing.Point(4, 3)
        Me.uclOutputMonth.Name = "uclOutputMonth"
        Me.uclOutputMonth.Size = New System.Drawing.Size(125, 24)
        Me.uclOutputMonth.TabIndex = 0
        Me.uclOutputMonth.TabStop = False
        Me.uclOutputMonth.Text = "出力月"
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
        Me.uclOutputKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclOutputKbn.Location = New System.Drawing.Point(4, 3)
        Me.uclOutputKbn.Name = "uclOutputKbn"
        Me.uclOutputKbn.Size = New System.Drawing.Size(125, 24)
        Me.uclOutputKbn.TabIndex = 20
        Me.uclOutputKbn.TabStop = False
        Me.uclOutputKbn.Text = "出力区分"
        '
        'gpbFurikaeDenpyoShitei
        '
        Me.gpbFurikaeDenpyoShitei.Controls.Add(Me.pnlDenpyoNumber)
        Me.gpbFurikaeDenpyoShitei.Controls.Add(Me.pnlFurikaeDenpyoShitei)
        Me.gpbFurikaeDenpyoShitei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance5.ForeColor = System.Drawing.Color.Blue
        Me.gpbFurikaeDenpyoShitei.HeaderAppearance = Appearance5
        Me.gpbFurikaeDenpyoShitei.Location = New System.Drawing.Point(8, 312)
        Me.gpbFurikaeDenpyoShitei.Name = "gpbFurikaeDenpyoShitei"
        Me.gpbFurikaeDenpyoShitei.Size = New System.Drawing.Size(328, 80)
        Me.gpbFurikaeDenpyoShitei.TabIndex = 6
        Me.gpbFurikaeDenpyoShitei.Text = "出力振替伝票指定"
        '
        'pnlDenpyoNumber
        '
        Me.pnlDenpyoNumber.Controls.Add(Me.lblFromToDenpyoNumber)
        Me.pnlDenpyoNumber.Controls.Add(Me.txtToDenpyoNumber)
        Me.pnlDenpyoNumber.Controls.Add(Me.txtFromDenpyoNumber)
        Me.pnlDenpyoNumber.Location = New System.Drawing.Point(176, 48)
        Me.pnlDenpyoNumber.Name = "pnlDenpyoNumber"
        Me.pnlDenpyoNumber.Size = New System.Drawing.Size(144, 24)
        Me.pnlDenpyoNumber.TabIndex = 1
        '
        'lblFromToDenpyoNumber
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblFromToDenpyoNumber.Appearance = Appearance4
        Me.lblFromToDenpyoNumber.Location = New System.Drawing.Point(56, 0)
        Me.lblFromToDenpyoNumber.Name = "lblFromToDenpyoNumber"
        Me.lblFromToDenpyoNumber.Size = New System.Drawing.Size(24, 20)
        Me.lblFromToDenpyoNumber.TabIndex = 8
        Me.lblFromToDenpyoNumber.Text = "～"
        '
        'txtToDenpyoNumber
        '
        Me.txtToDenpyoNumber.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtToDenpyoNumber.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtToDenpyoNumber.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("######", "", "", "-", "", "", "")
        Me.txtToDenpyoNumber.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtToDenpyoNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtToDenpyoNumber.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("######", "", "", "-", "", "", ""), GrapeCity.Win.Input.NumberFormat)
        Me.txtToDenpyoNumber.Location = New System.Drawing.Point(80, 0)
        Me.txtToDenpyoNumber.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtToDenpyoNumber.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtToDenpyoNumber.Name = "txtToDenpyoNumber"
        Me.txtToDenpyoNumber.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtToDenpyoNumber.Size = New System.Drawing.Size(56, 20)
        Me.txtToDenpyoNumber.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtToDenpyoNumber.TabIndex = 1
        Me.txtToDenpyoNumber.Value = Nothing
        '
        'txtFromDenpyoNumber
        '
        Me.txtFromDenpyoNumber.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFromDenpyoNumber.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFromDenpyoNumber.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("######", "", "", "-", "", "", "")
        Me.txtFromDenpyoNumber.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFromDenpyoNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFromDenpyoNumber.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("######", "", "", "-", "", "", ""), GrapeCity.Win.Input.NumberFormat)
        Me.txtFromDenpyoNumber.Location = New System.Drawing.Point(0, 0)
        Me.txtFromDenpyoNumber.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtFromDenpyoNumber.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFromDenpyoNumber.Name = "txtFromDenpyoNumber"
        Me.txtFromDenpyoNumber.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFromDenpyoNumber.Size = New System.Drawing.Size(56, 20)
        Me.txtFromDenpyoNumber.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFromDenpyoNumber.TabIndex = 0
        Me.txtFromDenpyoNumber.Value = Nothing
        '
        'pnlFurikaeDenpyoShitei
        '
        Me.pnlFurikaeDenpyoShitei.Controls.Add(Me.optFurikaeDenpyoShitei1)
        Me.pnlFurikaeDenpyoShitei.Controls.Add(Me.optFurikaeDenpyoShitei0)
        Me.pnlFurikaeDenpyoShitei.Location = New System.Drawing.Point(16, 24)
        Me.pnlFurikaeDenpyoShitei.Name = "pnlFurikaeDenpyoShitei"
        Me.pnlFurikaeDenpyoShitei.Size = New System.Drawing.Size(160, 48)
        Me.pnlFurikaeDenpyoShitei.TabIndex = 0
        '
        'optFurikaeDenpyoShitei1
        '
        Me.optFurikaeDenpyoShitei1.Location = New System.Drawing.Point(0, 24)
        Me.optFurikaeDenpyoShitei1.Name = "optFurikaeDenpyoShitei1"
        Me.optFurikaeDenpyoShitei1.Size = New System.Drawing.Size(152, 24)
        Me.optFurikaeDenpyoShitei1.TabIndex = 1
        Me.optFurikaeDenpyoShitei1.Text = "出力振替伝票指定"
        '
        'optFurikaeDenpyoShitei0
        '
        Me.optFurikaeDenpyoShitei0.Checked = True
        Me.optFurikaeDenpyoShitei0.Location = New System.Drawing.Point(0, 0)
        Me.optFurikaeDenpyoShitei0.Name = "optFurikaeDenpyoShitei0"
        Me.optFurikaeDenpyoShitei0.Size = New System.Drawing.Size(88, 24)
        Me.optFurikaeDenpyoShitei0.TabIndex = 0
        Me.optFurikaeDenpyoShitei0.TabStop = True
        Me.optFurikaeDenpyoShitei0.Text = "全て出力"
        '
        'gpbFurikaeOutputKbn
        '
        Me.gpbFurikaeOutputKbn.Controls.Add(Me.lblFurikaeOutputKbn)
        Me.gpbFurikaeOutputKbn.Controls.Add(Me.uclFurikaeOutputKbn)
        Me.gpbFurikaeOutputKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance7.ForeColor = System.Drawing.Color.Blue
        Me.gpbFurikaeOutputKbn.HeaderAppearance = Appearance7
        Me.gpbFurikaeOutputKbn.Location = New System.Drawing.Point(488, 152)
        Me.gpbFurikaeOutputKbn.Name = "gpbFurikaeOutputKbn"
        Me.gpbFurikaeOutputKbn.Size = New System.Drawing.Size(416, 56)
        Me.gpbFurikaeOutputKbn.TabIndex = 13
        Me.gpbFurikaeOutputKbn.Text = "出力様式設定情報"
        '
        'lblFurikaeOutputKbn
        '
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblFurikaeOutputKbn.Appearance = Appearance6
        Me.lblFurikaeOutputKbn.Location = New System.Drawing.Point(136, 24)
        Me.lblFurikaeOutputKbn.Name = "lblFurikaeOutputKbn"
        Me.lblFurikaeOutputKbn.Size = New System.Drawing.Size(272, 20)
        Me.lblFurikaeOutputKbn.TabIndex = 1
        '
        'uclFurikaeOutputKbn
        '
        Me.uclFurikaeOutputKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclFurikaeOutputKbn.Location = New System.Drawing.Point(16, 24)
        Me.uclFurikaeOutputKbn.Name = "uclFurikaeOutputKbn"
        Me.uclFurikaeOutputKbn.Size = New System.Drawing.Size(112, 20)
        Me.uclFurikaeOutputKbn.TabIndex = 0
        Me.uclFurikaeOutputKbn.TabStop = False
        Me.uclFurikaeOutputKbn.Text = "出力の方法"
        '
        'uclDenpyoSearch
        '
        Me.uclDenpyoSearch.BumonNaibuIDFrom = -1
        Me.uclDenpyoSearch.BumonNaibuIDTo = -1
        Me.uclDenpyoSearch.KiKbn = Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst.KiKbn.Toki
        Me.uclDenpyoSearch.Location = New System.Drawing.Point(488, 224)
        Me.uclDenpyoSearch.Name = "uclDenpyoSearch"
        Me.uclDenpyoSearch.Size = New System.Drawing.Size(480, 184)
        Me.uclDenpyoSearch.TabIndex = 7
        Me.uclDenpyoSearch.ZeikomiSanmanKbn = 0
        '
        'frmZaiSwFurikaeDenpyoOutput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 15)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.uclDenpyoSearch)
        Me.Controls.Add(Me.gpbFurikaeOutputKbn)
        Me.Controls.Add(Me.gpbFurikaeDenpyoShitei)
        Me.Controls.Add(Me.pnlKessanShiwake)
        Me.Controls.Add(Me.pnlOutputMonth)
        Me.Controls.Add(Me.pnlOutputKbn)
        Me.Etc1Caption = "部数"
        Me.Etc1Visible = True
        Me.GroupCode = New String() {"SwFurikaeDenpyo"}
        Me.HikaeVisible = False
        Me.IsDummyProgressbar = False
        Me.isManualProgressPageUp = True
        Me.JimushoHikaeVisible = False
        Me.JumenVisible = False
        Me.Name = "frmZaiSwFurikaeDenpyoOutput"
        Me.OutputOrderDirection = Jalnorex.Ixvorio.Framework.Report.Engine.frmFwkPrintShijiBase.Direction.Descending
        Me.TeishutsuVisible = False
        Me.Text = "振替伝票出力"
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
        Me.Controls.SetChildIndex(Me.gpbFurikaeDenpyoShitei, 0)
        Me.Controls.SetChildIndex(Me.gpbFurikaeOutputKbn, 0)
        Me.Controls.SetChildIndex(Me.uclDenpyoSearch, 0)
        Me.pnlOutputShurui.ResumeLayout(False)
        Me.pnlPrintShurui.ResumeLayout(False)
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDuplex.ResumeLayout(False)
        Me.JalnorexPanel1.ResumeLayout(False)
        Me.pnlMyNumber.ResumeLayout(False)
        Me.pnlKessanShiwake.ResumeLayout(False)
        Me.pnlOutputMonth.ResumeLayout(False)
        Me.pnlOutputKbn.ResumeLayout(False)
        CType(Me.gpbFurikaeDenpyoShitei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbFurikaeDenpyoShitei.ResumeLayout(False)
        Me.pnlDenpyoNumber.ResumeLayout(False)
        CType(Me.txtToDenpyoNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFromDenpyoNumber, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlFurikaeDenpyoShitei.ResumeLayout(False)
        CType(Me.gpbFurikaeOutputKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbFurikaeOutputKbn.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
