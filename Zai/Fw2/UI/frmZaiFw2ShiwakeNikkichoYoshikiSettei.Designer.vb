<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiFw2ShiwakeNikkichoYoshikiSettei
    Inherits Framework.UI.TreePageBase2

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

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiFw2ShiwakeNikkichoYoshikiSettei))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.uclFixGuide = New Framework.UI.JalnorexFixGuide()
        Me.lblTitle = New Framework.UI.JalnorexLabel()
        Me.gpbNikkiChangePageMonthlyKbn = New Framework.UI.JalnorexGroupBox()
        Me.optNikkiChangePageMonthlyKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.optNikkiChangePageMonthlyKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.gpbPrintUmuSettei = New Framework.UI.JalnorexGroupBox()
        Me.pnlNikkiKamokuCodeKbn = New Framework.UI.JalnorexPanel()
        Me.optNikkiKamokuCodeKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.optNikkiKamokuCodeKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.uclNikkiKamokuCodeKbn = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlNikkiHojoCodeKbn = New Framework.UI.JalnorexPanel()
        Me.optNikkiHojoCodeKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.optNikkiHojoCodeKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.uclNikkiHojoCodeKbn = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlNikkiDenpyoNumberKbn = New Framework.UI.JalnorexPanel()
        Me.optNikkiDenpyoNumberKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.optNikkiDenpyoNumberKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.uclNikkiDenpyoNumberKbn = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.gpbNikkiShohizeiKbnSettei = New Framework.UI.JalnorexGroupBox()
        Me.pnlNikkiKazeiKbnFukazeiOutputKbn = New Framework.UI.JalnorexPanel()
        Me.uclNikkiKazeiKbnFukazeiOutputKbn = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optNikkiKazeiKbnFukazeiOutputKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.optNikkiKazeiKbnFukazeiOutputKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.pnlNikkiKazeiKbnOutputKbn = New Framework.UI.JalnorexPanel()
        Me.uclNikkiKazeiKbnOutputKbn = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optNikkiKazeiKbnOutputKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.optNikkiKazeiKbnOutputKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.gpbNikkichoPaperKbn = New Framework.UI.JalnorexGroupBox()
        Me.cboNikkichoPaperKbn = New Framework.UI.JalnorexComboEditor()
        Me.gpbZeigakuGedanOutput = New Framework.UI.JalnorexGroupBox()
        Me.lblZeigakuGedanBasicRear = New Framework.UI.JalnorexLabel()
        Me.lblZeigakuGedanBasicFront = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.lblZeigakuGedanBasicKbn = New Framework.UI.JalnorexLabel()
        Me.pnlZeigakuGedanOutput = New Framework.UI.JalnorexPanel()
        Me.optZeigakuGedanOutput1 = New Framework.UI.JalnorexRadioButton()
        Me.optZeigakuGedanOutput2 = New Framework.UI.JalnorexRadioButton()
        Me.optZeigakuGedanOutput0 = New Framework.UI.JalnorexRadioButton()
        CType(Me.gpbNikkiChangePageMonthlyKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbNikkiChangePageMonthlyKbn.SuspendLayout()
        CType(Me.gpbPrintUmuSettei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbPrintUmuSettei.SuspendLayout()
        Me.pnlNikkiKamokuCodeKbn.SuspendLayout()
        Me.pnlNikkiHojoCodeKbn.SuspendLayout()
        Me.pnlNikkiDenpyoNumberKbn.SuspendLayout()
        CType(Me.gpbNikkiShohizeiKbnSettei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbNikkiShohizeiKbnSettei.SuspendLayout()
        Me.pnlNikkiKazeiKbnFukazeiOutputKbn.SuspendLayout()
        Me.pnlNikkiKazeiKbnOutputKbn.SuspendLayout()
        CType(Me.gpbNikkichoPaperKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbNikkichoPaperKbn.SuspendLayout()
        CType(Me.cboNikkichoPaperKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbZeigakuGedanOutput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbZeigakuGedanOutput.SuspendLayout()
        Me.pnlZeigakuGedanOutput.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.MoveShiftEnter = True
        '
        'uclFixGuide
        '
        Me.uclFixGuide.ContentBackColor = System.Drawing.Color.FromArgb(236, 233, 216)
        Me.uclFixGuide.ContentBorderColor = System.Drawing.Color.Empty
        Me.uclFixGuide.FixGuideExclusionControlNames = CType(resources.GetObject("uclFixGuide.FixGuideExclusionControlNames"), System.Collections.Generic.List(Of String))
        Me.uclFixGuide.FixGuideFont = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclFixGuide.FixGuideString = ""
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 520)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
        Me.uclFixGuide.TabIndex = 73
        Me.uclFixGuide.TabStop = False
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(240, 20)
        Me.lblTitle.TabIndex = 1
        Me.lblTitle.Text = "仕訳日記帳出力様式設定"
        '
        'gpbNikkiChangePageMonthlyKbn
        '
        Me.gpbNikkiChangePageMonthlyKbn.Controls.Add(Me.optNikkiChangePageMonthlyKbn0)
        Me.gpbNikkiChangePageMonthlyKbn.Controls.Add(Me.optNikkiChangePageMonthlyKbn1)
        Me.gpbNikkiChangePageMonthlyKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbNikkiChangePageMonthlyKbn.HeaderAppearance = Appearance1
        Me.gpbNikkiChangePageMonthlyKbn.Location = New System.Drawing.Point(24, 33)
        Me.gpbNikkiChangePageMonthlyKbn.Name = "gpbNikkiChangePageMonthlyKbn"
        Me.gpbNikkiChangePageMonthlyKbn.Size = New System.Drawing.Size(176, 56)
        Me.gpbNikkiChangePageMonthlyKbn.TabIndex = 2
        Me.gpbNikkiChangePageMonthlyKbn.Text = "月ごとに改頁する"
        '
        'optNikkiChangePageMonthlyKbn0
        '
        Me.optNikkiChangePageMonthlyKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optNikkiChangePageMonthlyKbn0.Name = "optNikkiChangePageMonthlyKbn0"
        Me.optNikkiChangePageMonthlyKbn0.Size = New System.Drawing.Size(62, 20)
        Me.optNikkiChangePageMonthlyKbn0.TabIndex = 1
        Me.optNikkiChangePageMonthlyKbn0.TabStop = True
        Me.optNikkiChangePageMonthlyKbn0.Text = "しない"
        '
        'optNikkiChangePageMonthlyKbn1
        '
        Me.optNikkiChangePageMonthlyKbn1.Location = New System.Drawing.Point(86, 24)
        Me.optNikkiChangePageMonthlyKbn1.Name = "optNikkiChangePageMonthlyKbn1"
        Me.optNikkiChangePageMonthlyKbn1.Size = New System.Drawing.Size(66, 20)
        Me.optNikkiChangePageMonthlyKbn1.TabIndex = 2
        Me.optNikkiChangePageMonthlyKbn1.TabStop = True
        Me.optNikkiChangePageMonthlyKbn1.Text = "する"
        '
        'gpbPrintUmuSettei
        '
        Me.gpbPrintUmuSettei.Controls.Add(Me.pnlNikkiKamokuCodeKbn)
        Me.gpbPrintUmuSettei.Controls.Add(Me.uclNikkiKamokuCodeKbn)
        Me.gpbPrintUmuSettei.Controls.Add(Me.pnlNikkiHojoCodeKbn)
        Me.gpbPrintUmuSettei.Controls.Add(Me.uclNikkiHojoCodeKbn)
        Me.gpbPrintUmuSettei.Controls.Add(Me.pnlNikkiDenpyoNumberKbn)
        Me.gpbPrintUmuSettei.Controls.Add(Me.uclNikkiDenpyoNumberKbn)
        Me.gpbPrintUmuSettei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpbPrintUmuSettei.HeaderAppearance = Appearance2
        Me.gpbPrintUmuSettei.Location = New System.Drawing.Point(24, 105)
        Me.gpbPrintUmuSettei.Name = "gpbPrintUmuSettei"
        Me.gpbPrintUmuSettei.Size = New System.Drawing.Size(400, 112)
        Me.gpbPrintUmuSettei.TabIndex = 3
        Me.gpbPrintUmuSettei.Text = "印刷有無の設定"
        '
        'pnlNikkiKamokuCodeKbn
        '
        Me.pnlNikkiKamokuCodeKbn.Controls.Add(Me.optNikkiKamokuCodeKbn0)
        Me.pnlNikkiKamokuCodeKbn.Controls.Add(Me.optNikkiKamokuCodeKbn1)
        Me.pnlNikkiKamokuCodeKbn.Location = New System.Drawing.Point(160, 52)
        Me.pnlNikkiKamokuCodeKbn.Name = "pnlNikkiKamokuCodeKbn"
        Me.pnlNikkiKamokuCodeKbn.Size = New System.Drawing.Size(200, 20)
        Me.pnlNikkiKamokuCodeKbn.TabIndex = 4
        '
        'optNikkiKamokuCodeKbn0
        '
        Me.optNikkiKamokuCodeKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optNikkiKamokuCodeKbn0.Name = "optNikkiKamokuCodeKbn0"
        Me.optNikkiKamokuCodeKbn0.Size = New System.Drawing.Size(96, 20)
        Me.optNikkiKamokuCodeKbn0.TabIndex = 1
        Me.optNikkiKamokuCodeKbn0.TabStop = True
        Me.optNikkiKamokuCodeKbn0.Text = "出力しない"
        '
        'optNikkiKamokuCodeKbn1
        '
        Me.optNikkiKamokuCodeKbn1.Location = New System.Drawing.Point(104, 0)
        Me.optNikkiKamokuCodeKbn1.Name = "optNikkiKamokuCodeKbn1"
        Me.optNikkiKamokuCodeKbn1.Size = New System.Drawing.Size(96, 20)
        Me.optNikkiKamokuCodeKbn1.TabIndex = 2
        Me.optNikkiKamokuCodeKbn1.TabStop = True
        Me.optNikkiKamokuCodeKbn1.Text = "出力する"
        '
        'uclNikkiKamokuCodeKbn
        '
        Me.uclNikkiKamokuCodeKbn.Location = New System.Drawing.Point(16, 52)
        Me.uclNikkiKamokuCodeKbn.Name = "uclNikkiKamokuCodeKbn"
        Me.uclNikkiKamokuCodeKbn.Size = New System.Drawing.Size(136, 20)
        Me.uclNikkiKamokuCodeKbn.TabIndex = 3
        Me.uclNikkiKamokuCodeKbn.TabStop = False
        Me.uclNikkiKamokuCodeKbn.Text = "科目コード"
        '
        'pnlNikkiHojoCodeKbn
        '
        Me.pnlNikkiHojoCodeKbn.Controls.Add(Me.optNikkiHojoCodeKbn0)
        Me.pnlNikkiHojoCodeKbn.Controls.Add(Me.optNikkiHojoCodeKbn1)
        Me.pnlNikkiHojoCodeKbn.Location = New System.Drawing.Point(160, 80)
        Me.pnlNikkiHojoCodeKbn.Name = "pnlNikkiHojoCodeKbn"
        Me.pnlNikkiHojoCodeKbn.Size = New System.Drawing.Size(200, 20)
        Me.pnlNikkiHojoCodeKbn.TabIndex = 6
        '
        'optNikkiHojoCodeKbn0
        '
        Me.optNikkiHojoCodeKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optNikkiHojoCodeKbn0.Name = "optNikkiHojoCodeKbn0"
        Me.optNikkiHojoCodeKbn0.Size = New System.Drawing.Size(96, 20)
        Me.optNikkiHojoCodeKbn0.TabIndex = 1
        Me.optNikkiHojoCodeKbn0.TabStop = True
        Me.optNikkiHojoCodeKbn0.Text = "出力しない"
        '
        'optNikkiHojoCodeKbn1
        '
        Me.optNikkiHojoCodeKbn1.Location = New System.Drawing.Point(104, 0)
        Me.optNikkiHojoCodeKbn1.Name = "optNikkiHojoCodeKbn1"
        Me.optNikkiHojoCodeKbn1.Size = New System.Drawing.Size(96, 20)
        Me.optNikkiHojoCodeKbn1.TabIndex = 2
        Me.optNikkiHojoCodeKbn1.TabStop = True
        Me.optNikkiHojoCodeKbn1.Text = "出力する"
        '
        'uclNikkiHojoCodeKbn
        '
        Me.uclNikkiHojoCodeKbn.Location = New System.Drawing.Point(16, 80)
        Me.uclNikkiHojoCodeKbn.Name = "uclNikkiHojoCodeKbn"
        Me.uclNikkiHojoCodeKbn.Size = New System.Drawing.Size(136, 20)
        Me.uclNikkiHojoCodeKbn.TabIndex = 5
        Me.uclNikkiHojoCodeKbn.TabStop = False
        Me.uclNikkiHojoCodeKbn.Text = "補助コード"
        '
        'pnlNikkiDenpyoNumberKbn
        '
        Me.pnlNikkiDenpyoNumberKbn.Controls.Add(Me.optNikkiDenpyoNumberKbn0)
        Me.pnlNikkiDenpyoNumberKbn.Controls.Add(Me.optNikkiDenpyoNumberKbn1)
        Me.pnlNikkiDenpyoNumberKbn.Location = New System.Drawing.Point(160, 24)
        Me.pnlNikkiDenpyoNumberKbn.Name = "pnlNikkiDenpyoNumberKbn"
        Me.pnlNikkiDenpyoNumberKbn.Size = New System.Drawing.Size(200, 20)
        Me.pnlNikkiDenpyoNumberKbn.TabIndex = 2
        '
        'optNikkiDenpyoNumberKbn0
        '
        Me.optNikkiDenpyoNumberKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optNikkiDenpyoNumberKbn0.Name = "optNikkiDenpyoNumberKbn0"
        Me.optNikkiDenpyoNumberKbn0.Size = New System.Drawing.Size(96, 20)
        Me.optNikkiDenpyoNumberKbn0.TabIndex = 1
        Me.optNikkiDenpyoNumberKbn0.TabStop = True
        Me.optNikkiDenpyoNumberKbn0.Text = "出力しない"
        '
        'optNikkiDenpyoNumberKbn1
        '
        Me.optNikkiDenpyoNumberKbn1.Location = New System.Drawing.Point(104, 0)
        Me.optNikkiDenpyoNumberKbn1.Name = "optNikkiDenpyoNumberKbn1"
        Me.optNikkiDenpyoNumberKbn1.Size = New System.Drawing.Size(96, 20)
        Me.optNikkiDenpyoNumberKbn1.TabIndex = 2
        Me.optNikkiDenpyoNumberKbn1.TabStop = True
        Me.optNikkiDenpyoNumberKbn1.Text = "出力する"
        '
        'uclNikkiDenpyoNumberKbn
        '
        Me.uclNikkiDenpyoNumberKbn.Location = New System.Drawing.Point(16, 24)
        Me.uclNikkiDenpyoNumberKbn.Name = "uclNikkiDenpyoNumberKbn"
        Me.uclNikkiDenpyoNumberKbn.Size = New System.Drawing.Size(136, 20)
        Me.uclNikkiDenpyoNumberKbn.TabIndex = 1
        Me.uclNikkiDenpyoNumberKbn.TabStop = False
        Me.uclNikkiDenpyoNumberKbn.Text = "伝票番号"
        '
        'gpbNikkiShohizeiKbnSettei
        '
        Me.gpbNikkiShohizeiKbnSettei.Controls.Add(Me.pnlNikkiKazeiKbnFukazeiOutputKbn)
        Me.gpbNikkiShohizeiKbnSettei.Controls.Add(Me.pnlNikkiKazeiKbnOutputKbn)
        Me.gpbNikkiShohizeiKbnSettei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance3.ForeColor = System.Drawing.Color.Blue
        Me.gpbNikkiShohizeiKbnSettei.HeaderAppearance = Appearance3
        Me.gpbNikkiShohizeiKbnSettei.Location = New System.Drawing.Point(24, 233)
        Me.gpbNikkiShohizeiKbnSettei.Name = "gpbNikkiShohizeiKbnSettei"
        Me.gpbNikkiShohizeiKbnSettei.Size = New System.Drawing.Size(400, 84)
        Me.gpbNikkiShohizeiKbnSettei.TabIndex = 4
        Me.gpbNikkiShohizeiKbnSettei.Text = "消費税区分等"
        '
        'pnlNikkiKazeiKbnFukazeiOutputKbn
        '
        Me.pnlNikkiKazeiKbnFukazeiOutputKbn.Controls.Add(Me.uclNikkiKazeiKbnFukazeiOutputKbn)
        Me.pnlNikkiKazeiKbnFukazeiOutputKbn.Controls.Add(Me.optNikkiKazeiKbnFukazeiOutputKbn0)
        Me.pnlNikkiKazeiKbnFukazeiOutputKbn.Controls.Add(Me.optNikkiKazeiKbnFukazeiOutputKbn1)
        Me.pnlNikkiKazeiKbnFukazeiOutputKbn.Location = New System.Drawing.Point(8, 52)
        Me.pnlNikkiKazeiKbnFukazeiOutputKbn.Name = "pnlNikkiKazeiKbnFukazeiOutputKbn"
        Me.pnlNikkiKazeiKbnFukazeiOutputKbn.Size = New System.Drawing.Size(384, 24)
        Me.pnlNikkiKazeiKbnFukazeiOutputKbn.TabIndex = 4
        '
        'uclNikkiKazeiKbnFukazeiOutputKbn
        '
        Me.uclNikkiKazeiKbnFukazeiOutputKbn.Location = New System.Drawing.Point(8, 0)
        Me.uclNikkiKazeiKbnFukazeiOutputKbn.Name = "uclNikkiKazeiKbnFukazeiOutputKbn"
        Me.uclNikkiKazeiKbnFukazeiOutputKbn.Size = New System.Drawing.Size(136, 20)
        Me.uclNikkiKazeiKbnFukazeiOutputKbn.TabIndex = 4
        Me.uclNikkiKazeiKbnFukazeiOutputKbn.TabStop = False
        Me.uclNikkiKazeiKbnFukazeiOutputKbn.Text = "不課税の出力方法"
        '
        'optNikkiKazeiKbnFukazeiOutputKbn0
        '
        Me.optNikkiKazeiKbnFukazeiOutputKbn0.Location = New System.Drawing.Point(152, 0)
        Me.optNikkiKazeiKbnFukazeiOutputKbn0.Name = "optNikkiKazeiKbnFukazeiOutputKbn0"
        Me.optNikkiKazeiKbnFukazeiOutputKbn0.Size = New System.Drawing.Size(96, 20)
        Me.optNikkiKazeiKbnFukazeiOutputKbn0.TabIndex = 1
        Me.optNikkiKazeiKbnFukazeiOutputKbn0.TabStop = True
        Me.optNikkiKazeiKbnFukazeiOutputKbn0.Text = "出力しない"
        '
        'optNikkiKazeiKbnFukazeiOutputKbn1
        '
        Me.optNikkiKazeiKbnFukazeiOutputKbn1.Location = New System.Drawing.Point(256, 0)
        Me.optNikkiKazeiKbnFukazeiOutputKbn1.Name = "optNikkiKazeiKbnFukazeiOutputKbn1"
        Me.optNikkiKazeiKbnFukazeiOutputKbn1.Size = New System.Drawing.Size(80, 20)
        Me.optNikkiKazeiKbnFukazeiOutputKbn1.TabIndex = 2
        Me.optNikkiKazeiKbnFukazeiOutputKbn1.TabStop = True
        Me.optNikkiKazeiKbnFukazeiOutputKbn1.Text = "出力する"
        '
        'pnlNikkiKazeiKbnOutputKbn
        '
        Me.pnlNikkiKazeiKbnOutputKbn.Controls.Add(Me.uclNikkiKazeiKbnOutputKbn)
        Me.pnlNikkiKazeiKbnOutputKbn.Controls.Add(Me.optNikkiKazeiKbnOutputKbn0)
        Me.pnlNikkiKazeiKbnOutputKbn.Controls.Add(Me.optNikkiKazeiKbnOutputKbn1)
        Me.pnlNikkiKazeiKbnOutputKbn.Location = New System.Drawing.Point(8, 24)
        Me.pnlNikkiKazeiKbnOutputKbn.Name = "pnlNikkiKazeiKbnOutputKbn"
        Me.pnlNikkiKazeiKbnOutputKbn.Size = New System.Drawing.Size(384, 20)
        Me.pnlNikkiKazeiKbnOutputKbn.TabIndex = 2
        '
        'uclNikkiKazeiKbnOutputKbn
        '
        Me.uclNikkiKazeiKbnOutputKbn.Location = New System.Drawing.Point(8, 0)
        Me.uclNikkiKazeiKbnOutputKbn.Name = "uclNikkiKazeiKbnOutputKbn"
        Me.uclNikkiKazeiKbnOutputKbn.Size = New System.Drawing.Size(136, 20)
        Me.uclNikkiKazeiKbnOutputKbn.TabIndex = 3
        Me.uclNikkiKazeiKbnOutputKbn.TabStop = False
        Me.uclNikkiKazeiKbnOutputKbn.Text = "課税区分の出力形式"
        '
        'optNikkiKazeiKbnOutputKbn0
        '
        Me.optNikkiKazeiKbnOutputKbn0.Location = New System.Drawing.Point(152, 0)
        Me.optNikkiKazeiKbnOutputKbn0.Name = "optNikkiKazeiKbnOutputKbn0"
        Me.optNikkiKazeiKbnOutputKbn0.Size = New System.Drawing.Size(96, 20)
        Me.optNikkiKazeiKbnOutputKbn0.TabIndex = 1
        Me.optNikkiKazeiKbnOutputKbn0.TabStop = True
        Me.optNikkiKazeiKbnOutputKbn0.Text = "略式名称"
        '
        'optNikkiKazeiKbnOutputKbn1
        '
        Me.optNikkiKazeiKbnOutputKbn1.Location = New System.Drawing.Point(256, 0)
        Me.optNikkiKazeiKbnOutputKbn1.Name = "optNikkiKazeiKbnOutputKbn1"
        Me.optNikkiKazeiKbnOutputKbn1.Size = New System.Drawing.Size(128, 20)
        Me.optNikkiKazeiKbnOutputKbn1.TabIndex = 2
        Me.optNikkiKazeiKbnOutputKbn1.TabStop = True
        Me.optNikkiKazeiKbnOutputKbn1.Text = "課税区分(数字)"
        '
        'gpbNikkichoPaperKbn
        '
        Me.gpbNikkichoPaperKbn.Controls.Add(Me.cboNikkichoPaperKbn)
        Me.gpbNikkichoPaperKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance4.ForeColor = System.Drawing.Color.Blue
        Me.gpbNikkichoPaperKbn.HeaderAppearance = Appearance4
        Me.gpbNikkichoPaperKbn.Location = New System.Drawing.Point(24, 417)
        Me.gpbNikkichoPaperKbn.Name = "gpbNikkichoPaperKbn"
        Me.gpbNikkichoPaperKbn.Size = New System.Drawing.Size(176, 52)
        Me.gpbNikkichoPaperKbn.TabIndex = 6
        Me.gpbNikkichoPaperKbn.Text = "用紙の種類"
        '
        'cboNikkichoPaperKbn
        '
        Me.cboNikkichoPaperKbn.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.cboNikkichoPaperKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboNikkichoPaperKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboNikkichoPaperKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboNikkichoPaperKbn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "枠線あり", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "枠線なし", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboNikkichoPaperKbn.Location = New System.Drawing.Point(16, 23)
        Me.cboNikkichoPaperKbn.MenuCenterEnabled = True
        Me.cboNikkichoPaperKbn.MenuLeftEnabled = True
        Me.cboNikkichoPaperKbn.MenuRightEnabled = True
        Me.cboNikkichoPaperKbn.Name = "cboNikkichoPaperKbn"
        Me.cboNikkichoPaperKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.cboNikkichoPaperKbn.Size = New System.Drawing.Size(136, 20)
        Me.cboNikkichoPaperKbn.TabIndex = 1
        Me.cboNikkichoPaperKbn.Value = ""
        '
        'gpbZeigakuGedanOutput
        '
        Me.gpbZeigakuGedanOutput.Controls.Add(Me.lblZeigakuGedanBasicRear)
        Me.gpbZeigakuGedanOutput.Controls.Add(Me.lblZeigakuGedanBasicFront)
        Me.gpbZeigakuGedanOutput.Controls.Add(Me.lblZeigakuGedanBasicKbn)
        Me.gpbZeigakuGedanOutput.Controls.Add(Me.pnlZeigakuGedanOutput)
        Me.gpbZeigakuGedanOutput.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance5.ForeColor = System.Drawing.Color.Blue
        Me.gpbZeigakuGedanOutput.HeaderAppearance = Appearance5
        Me.gpbZeigakuGedanOutput.Location = New System.Drawing.Point(24, 334)
        Me.gpbZeigakuGedanOutput.Name = "gpbZeigakuGedanOutput"
        Me.gpbZeigakuGedanOutput.Size = New System.Drawing.Size(400, 66)
        Me.gpbZeigakuGedanOutput.TabIndex = 5
        Me.gpbZeigakuGedanOutput.Text = "消費税額の下段出力設定"
        '
        'lblZeigakuGedanBasicRear
        '
        Me.lblZeigakuGedanBasicRear.Location = New System.Drawing.Point(194, 42)
        Me.lblZeigakuGedanBasicRear.Name = "lblZeigakuGedanBasicRear"
        Me.lblZeigakuGedanBasicRear.Size = New System.Drawing.Size(23, 20)
        Me.lblZeigakuGedanBasicRear.TabIndex = 10
        Me.lblZeigakuGedanBasicRear.Text = "）"
        '
        'lblZeigakuGedanBasicFront
        '
        Me.lblZeigakuGedanBasicFront.Location = New System.Drawing.Point(36, 42)
        Me.lblZeigakuGedanBasicFront.Name = "lblZeigakuGedanBasicFront"
        Me.lblZeigakuGedanBasicFront.Size = New System.Drawing.Size(80, 20)
        Me.lblZeigakuGedanBasicFront.TabIndex = 8
        Me.lblZeigakuGedanBasicFront.TabStop = False
        Me.lblZeigakuGedanBasicFront.Text = "（基本情報"
        '
        'lblZeigakuGedanBasicKbn
        '
        Me.lblZeigakuGedanBasicKbn.Location = New System.Drawing.Point(121, 42)
        Me.lblZeigakuGedanBasicKbn.Name = "lblZeigakuGedanBasicKbn"
        Me.lblZeigakuGedanBasicKbn.Size = New System.Drawing.Size(85, 20)
        Me.lblZeigakuGedanBasicKbn.TabIndex = 9
        Me.lblZeigakuGedanBasicKbn.Text = "出力しない"
        '
        'pnlZeigakuGedanOutput
        '
        Me.pnlZeigakuGedanOutput.Controls.Add(Me.optZeigakuGedanOutput1)
        Me.pnlZeigakuGedanOutput.Controls.Add(Me.optZeigakuGedanOutput2)
        Me.pnlZeigakuGedanOutput.Controls.Add(Me.optZeigakuGedanOutput0)
        Me.pnlZeigakuGedanOutput.Location = New System.Drawing.Point(8, 21)
        Me.pnlZeigakuGedanOutput.Name = "pnlZeigakuGedanOutput"
        Me.pnlZeigakuGedanOutput.Size = New System.Drawing.Size(384, 22)
        Me.pnlZeigakuGedanOutput.TabIndex = 4
        '
        'optZeigakuGedanOutput1
        '
        Me.optZeigakuGedanOutput1.Location = New System.Drawing.Point(186, 0)
        Me.optZeigakuGedanOutput1.Name = "optZeigakuGedanOutput1"
        Me.optZeigakuGedanOutput1.Size = New System.Drawing.Size(96, 20)
        Me.optZeigakuGedanOutput1.TabIndex = 3
        Me.optZeigakuGedanOutput1.TabStop = True
        Me.optZeigakuGedanOutput1.Text = "出力しない"
        '
        'optZeigakuGedanOutput2
        '
        Me.optZeigakuGedanOutput2.Location = New System.Drawing.Point(294, 0)
        Me.optZeigakuGedanOutput2.Name = "optZeigakuGedanOutput2"
        Me.optZeigakuGedanOutput2.Size = New System.Drawing.Size(80, 20)
        Me.optZeigakuGedanOutput2.TabIndex = 4
        Me.optZeigakuGedanOutput2.TabStop = True
        Me.optZeigakuGedanOutput2.Text = "出力する"
        '
        'optZeigakuGedanOutput0
        '
        Me.optZeigakuGedanOutput0.Location = New System.Drawing.Point(8, 0)
        Me.optZeigakuGedanOutput0.Name = "optZeigakuGedanOutput0"
        Me.optZeigakuGedanOutput0.Size = New System.Drawing.Size(168, 20)
        Me.optZeigakuGedanOutput0.TabIndex = 1
        Me.optZeigakuGedanOutput0.TabStop = True
        Me.optZeigakuGedanOutput0.Text = "基本情報の設定に従う" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'frmZaiFw2ShiwakeNikkichoYoshikiSettei
        '
        Me.Controls.Add(Me.gpbNikkichoPaperKbn)
        Me.Controls.Add(Me.gpbPrintUmuSettei)
        Me.Controls.Add(Me.gpbNikkiChangePageMonthlyKbn)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Controls.Add(Me.gpbNikkiShohizeiKbnSettei)
        Me.Controls.Add(Me.gpbZeigakuGedanOutput)
        Me.Name = "frmZaiFw2ShiwakeNikkichoYoshikiSettei"
        Me.Controls.SetChildIndex(Me.gpbZeigakuGedanOutput, 0)
        Me.Controls.SetChildIndex(Me.gpbNikkiShohizeiKbnSettei, 0)
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbNikkiChangePageMonthlyKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbPrintUmuSettei, 0)
        Me.Controls.SetChildIndex(Me.gpbNikkichoPaperKbn, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        CType(Me.gpbNikkiChangePageMonthlyKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbNikkiChangePageMonthlyKbn.ResumeLayout(False)
        CType(Me.gpbPrintUmuSettei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbPrintUmuSettei.ResumeLayout(False)
        Me.pnlNikkiKamokuCodeKbn.ResumeLayout(False)
        Me.pnlNikkiHojoCodeKbn.ResumeLayout(False)
        Me.pnlNikkiDenpyoNumberKbn.ResumeLayout(False)
        CType(Me.gpbNikkiShohizeiKbnSettei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbNikkiShohizeiKbnSettei.ResumeLayout(False)
        Me.pnlNikkiKazeiKbnFukazeiOutputKbn.ResumeLayout(False)
        Me.pnlNikkiKazeiKbnOutputKbn.ResumeLayout(False)
        CType(Me.gpbNikkichoPaperKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbNikkichoPaperKbn.ResumeLayout(False)
        CType(Me.cboNikkichoPaperKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbZeigakuGedanOutput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbZeigakuGedanOutput.ResumeLayout(False)
        Me.pnlZeigakuGedanOutput.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents uclFixGuide As Framework.UI.JalnorexFixGuide
    Friend WithEvents lblTitle As Framework.UI.JalnorexLabel
    Friend WithEvents gpbNikkiChangePageMonthlyKbn As Framework.UI.JalnorexGroupBox
    Friend WithEvents optNikkiChangePageMonthlyKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optNikkiChangePageMonthlyKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbPrintUmuSettei As Framework.UI.JalnorexGroupBox
    Friend WithEvents uclNikkiDenpyoNumberKbn As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlNikkiDenpyoNumberKbn As Framework.UI.JalnorexPanel
    Friend WithEvents optNikkiDenpyoNumberKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optNikkiDenpyoNumberKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclNikkiHojoCodeKbn As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlNikkiHojoCodeKbn As Framework.UI.JalnorexPanel
    Friend WithEvents optNikkiHojoCodeKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optNikkiHojoCodeKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclNikkiKamokuCodeKbn As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlNikkiKamokuCodeKbn As Framework.UI.JalnorexPanel
    Friend WithEvents optNikkiKamokuCodeKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optNikkiKamokuCodeKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlNikkiKazeiKbnOutputKbn As Framework.UI.JalnorexPanel
    Friend WithEvents optNikkiKazeiKbnOutputKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optNikkiKazeiKbnOutputKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclNikkiKazeiKbnOutputKbn As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents gpbNikkiShohizeiKbnSettei As Framework.UI.JalnorexGroupBox
    Friend WithEvents pnlNikkiKazeiKbnFukazeiOutputKbn As Framework.UI.JalnorexPanel
    Friend WithEvents uclNikkiKazeiKbnFukazeiOutputKbn As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents optNikkiKazeiKbnFukazeiOutputKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbNikkichoPaperKbn As Framework.UI.JalnorexGroupBox
    Friend WithEvents cboNikkichoPaperKbn As Framework.UI.JalnorexComboEditor
    Friend WithEvents gpbZeigakuGedanOutput As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblZeigakuGedanBasicRear As Framework.UI.JalnorexLabel
    Friend WithEvents lblZeigakuGedanBasicFront As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblZeigakuGedanBasicKbn As Framework.UI.JalnorexLabel
    Friend WithEvents pnlZeigakuGedanOutput As Framework.UI.JalnorexPanel
    Friend WithEvents optZeigakuGedanOutput1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optZeigakuGedanOutput2 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optZeigakuGedanOutput0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optNikkiKazeiKbnFukazeiOutputKbn1 As Framework.UI.JalnorexRadioButton
End Class
