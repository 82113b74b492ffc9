<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiFw2FuriKaeDenpyoYoshikiSettei
    Inherits Jalnorex.Ixvorio.Framework.UI.TreePageBase2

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
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.gpbOutputUmuSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.pnlFurikaeKazeiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optFurikaeKazeiKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optFurikaeKazeiKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclFurikaeKazeiKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlFurikaeBumonCodeKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optFurikaeBumonCodeKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optFurikaeBumonCodeKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclFurikaeBumonCodeKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlFurikaeKamokuCodeKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optFurikaeKamokuCodeKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optFurikaeKamokuCodeKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclFurikaeKamokuCodeKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlFurikaeDenBngKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optFurikaeDenBngKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optFurikaeDenBngKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclFurikaeDenBngKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlFurikaeKomonNameKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optFurikaeKomonNameKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optFurikaeKomonNameKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclFurikaeKomonNameKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlPrintStyleSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.pnlFurikaeZeikomiDenKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optFurikaeZeikomiDenKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optFurikaeZeikomiDenKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclFurikaeZeikomiDenKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlFurikaeFukugokanjoKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optFurikaeFukugokanjoKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optFurikaeFukugokanjoKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclFurikaeFukugokanjoKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlFurikaeOutputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optFurikaeOutputKbn2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optFurikaeOutputKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optFurikaeOutputKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclFurikaeOutputKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide()
        Me.gpbFontSize = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.pnlFontSize = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optSmall = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optMidium = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optAutoJudge = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optLarge = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        CType(Me.gpbOutputUmuSettei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbOutputUmuSettei.SuspendLayout()
        Me.pnlFurikaeKazeiKbn.SuspendLayout()
        Me.pnlFurikaeBumonCodeKbn.SuspendLayout()
        Me.pnlFurikaeKamokuCodeKbn.SuspendLayout()
        Me.pnlFurikaeDenBngKbn.SuspendLayout()
        Me.pnlFurikaeKomonNameKbn.SuspendLayout()
        CType(Me.pnlPrintStyleSettei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlPrintStyleSettei.SuspendLayout()
        Me.pnlFurikaeZeikomiDenKbn.SuspendLayout()
        Me.pnlFurikaeFukugokanjoKbn.SuspendLayout()
        Me.pnlFurikaeOutputKbn.SuspendLayout()
        CType(Me.gpbFontSize, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbFontSize.SuspendLayout()
        Me.pnlFontSize.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.MoveShiftEnter = True
        Me.btnAffirmation.TabIndex = 3
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(168, 20)
        Me.lblTitle.TabIndex = 63
        Me.lblTitle.Text = "振替伝票出力様式設定"
        '
        'gpbOutputUmuSettei
        '
        Me.gpbOutputUmuSettei.Controls.Add(Me.pnlFurikaeKazeiKbn)
        Me.gpbOutputUmuSettei.Controls.Add(Me.uclFurikaeKazeiKbn)
        Me.gpbOutputUmuSettei.Controls.Add(Me.pnlFurikaeBumonCodeKbn)
        Me.gpbOutputUmuSettei.Controls.Add(Me.uclFurikaeBumonCodeKbn)
        Me.gpbOutputUmuSettei.Controls.Add(Me.pnlFurikaeKamokuCodeKbn)
        Me.gpbOutputUmuSettei.Controls.Add(Me.uclFurikaeKamokuCodeKbn)
        Me.gpbOutputUmuSettei.Controls.Add(Me.pnlFurikaeDenBngKbn)
        Me.gpbOutputUmuSettei.Controls.Add(Me.uclFurikaeDenBngKbn)
        Me.gpbOutputUmuSettei.Controls.Add(Me.pnlFurikaeKomonNameKbn)
        Me.gpbOutputUmuSettei.Controls.Add(Me.uclFurikaeKomonNameKbn)
        Me.gpbOutputUmuSettei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbOutputUmuSettei.HeaderAppearance = Appearance1
        Me.gpbOutputUmuSettei.Location = New System.Drawing.Point(24, 32)
        Me.gpbOutputUmuSettei.Name = "gpbOutputUmuSettei"
        Me.gpbOutputUmuSettei.Size = New System.Drawing.Size(408, 152)
        Me.gpbOutputUmuSettei.TabIndex = 0
        Me.gpbOutputUmuSettei.Text = "出力有無の設定"
        '
        'pnlFurikaeKazeiKbn
        '
        Me.pnlFurikaeKazeiKbn.Controls.Add(Me.optFurikaeKazeiKbn0)
        Me.pnlFurikaeKazeiKbn.Controls.Add(Me.optFurikaeKazeiKbn1)
        Me.pnlFurikaeKazeiKbn.Location = New System.Drawing.Point(136, 120)
        Me.pnlFurikaeKazeiKbn.Name = "pnlFurikaeKazeiKbn"
        Me.pnlFurikaeKazeiKbn.Size = New System.Drawing.Size(264, 20)
        Me.pnlFurikaeKazeiKbn.TabIndex = 4
        '
        'optFurikaeKazeiKbn0
        '
        Me.optFurikaeKazeiKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optFurikaeKazeiKbn0.Name = "optFurikaeKazeiKbn0"
        Me.optFurikaeKazeiKbn0.Size = New System.Drawing.Size(96, 20)
        Me.optFurikaeKazeiKbn0.TabIndex = 0
        Me.optFurikaeKazeiKbn0.Text = "出力しない"
        '
        'optFurikaeKazeiKbn1
        '
        Me.optFurikaeKazeiKbn1.Location = New System.Drawing.Point(128, 0)
        Me.optFurikaeKazeiKbn1.Name = "optFurikaeKazeiKbn1"
        Me.optFurikaeKazeiKbn1.Size = New System.Drawing.Size(80, 20)
        Me.optFurikaeKazeiKbn1.TabIndex = 1
        Me.optFurikaeKazeiKbn1.Text = "出力する"
        '
        'uclFurikaeKazeiKbn
        '
        Me.uclFurikaeKazeiKbn.Location = New System.Drawing.Point(16, 120)
        Me.uclFurikaeKazeiKbn.Name = "uclFurikaeKazeiKbn"
        Me.uclFurikaeKazeiKbn.Size = New System.Drawing.Size(112, 20)
        Me.uclFurikaeKazeiKbn.TabIndex = 14
        Me.uclFurikaeKazeiKbn.TabStop = False
        Me.uclFurikaeKazeiKbn.Text = "課税区分"
        '
        'pnlFurikaeBumonCodeKbn
        '
        Me.pnlFurikaeBumonCodeKbn.Controls.Add(Me.optFurikaeBumonCodeKbn0)
        Me.pnlFurikaeBumonCodeKbn.Controls.Add(Me.optFurikaeBumonCodeKbn1)
        Me.pnlFurikaeBumonCodeKbn.Location = New System.Drawing.Point(136, 96)
        Me.pnlFurikaeBumonCodeKbn.Name = "pnlFurikaeBumonCodeKbn"
        Me.pnlFurikaeBumonCodeKbn.Size = New System.Drawing.Size(264, 20)
        Me.pnlFurikaeBumonCodeKbn.TabIndex = 3
        '
        'optFurikaeBumonCodeKbn0
        '
        Me.optFurikaeBumonCodeKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optFurikaeBumonCodeKbn0.Name = "optFurikaeBumonCodeKbn0"
        Me.optFurikaeBumonCodeKbn0.Size = New System.Drawing.Size(96, 20)
        Me.optFurikaeBumonCodeKbn0.TabIndex = 0
        Me.optFurikaeBumonCodeKbn0.Text = "出力しない"
        '
        'optFurikaeBumonCodeKbn1
        '
        Me.optFurikaeBumonCodeKbn1.Location = New System.Drawing.Point(128, 0)
        Me.optFurikaeBumonCodeKbn1.Name = "optFurikaeBumonCodeKbn1"
        Me.optFurikaeBumonCodeKbn1.Size = New System.Drawing.Size(80, 20)
        Me.optFurikaeBumonCodeKbn1.TabIndex = 1
        Me.optFurikaeBumonCodeKbn1.Text = "出力する"
        '
        'uclFurikaeBumonCodeKbn
        '
        Me.uclFurikaeBumonCodeKbn.Location = New System.Drawing.Point(16, 96)
        Me.uclFurikaeBumonCodeKbn.Name = "uclFurikaeBumonCodeKbn"
        Me.uclFurikaeBumonCodeKbn.Size = New System.Drawing.Size(112, 20)
        Me.uclFurikaeBumonCodeKbn.TabIndex = 12
        Me.uclFurikaeBumonCodeKbn.TabStop = False
        Me.uclFurikaeBumonCodeKbn.Text = "部門コード"
        '
        'pnlFurikaeKamokuCodeKbn
        '
        Me.pnlFurikaeKamokuCodeKbn.Controls.Add(Me.optFurikaeKamokuCodeKbn0)
        Me.pnlFurikaeKamokuCodeKbn.Controls.Add(Me.optFurikaeKamokuCodeKbn1)
        Me.pnlFurikaeKamokuCodeKbn.Location = New System.Drawing.Point(136, 72)
        Me.pnlFurikaeKamokuCodeKbn.Name = "pnlFurikaeKamokuCodeKbn"
        Me.pnlFurikaeKamokuCodeKbn.Size = New System.Drawing.Size(264, 20)
        Me.pnlFurikaeKamokuCodeKbn.TabIndex = 2
        '
        'optFurikaeKamokuCodeKbn0
        '
        Me.optFurikaeKamokuCodeKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optFurikaeKamokuCodeKbn0.Name = "optFurikaeKamokuCodeKbn0"
        Me.optFurikaeKamokuCodeKbn0.Size = New System.Drawing.Size(96, 20)
        Me.optFurikaeKamokuCodeKbn0.TabIndex = 0
        Me.optFurikaeKamokuCodeKbn0.Text = "出力しない"
        '
        'optFurikaeKamokuCodeKbn1
        '
        Me.optFurikaeKamokuCodeKbn1.Location = New System.Drawing.Point(128, 0)
        Me.optFurikaeKamokuCodeKbn1.Name = "optFurikaeKamokuCodeKbn1"
        Me.optFurikaeKamokuCodeKbn1.Size = New System.Drawing.Size(80, 20)
        Me.optFurikaeKamokuCodeKbn1.TabIndex = 1
        Me.optFurikaeKamokuCodeKbn1.Text = "出力する"
        '
        'uclFurikaeKamokuCodeKbn
        '
        Me.uclFurikaeKamokuCodeKbn.Location = New System.Drawing.Point(16, 72)
        Me.uclFurikaeKamokuCodeKbn.Name = "uclFurikaeKamokuCodeKbn"
        Me.uclFurikaeKamokuCodeKbn.Size = New System.Drawing.Size(112, 20)
        Me.uclFurikaeKamokuCodeKbn.TabIndex = 10
        Me.uclFurikaeKamokuCodeKbn.TabStop = False
        Me.uclFurikaeKamokuCodeKbn.Text = "科目コード"
        '
        'pnlFurikaeDenBngKbn
        '
        Me.pnlFurikaeDenBngKbn.Controls.Add(Me.optFurikaeDenBngKbn0)
        Me.pnlFurikaeDenBngKbn.Controls.Add(Me.optFurikaeDenBngKbn1)
        Me.pnlFurikaeDenBngKbn.Location = New System.Drawing.Point(136, 48)
        Me.pnlFurikaeDenBngKbn.Name = "pnlFurikaeDenBngKbn"
        Me.pnlFurikaeDenBngKbn.Size = New System.Drawing.Size(264, 20)
        Me.pnlFurikaeDenBngKbn.TabIndex = 1
        '
        'optFurikaeDenBngKbn0
        '
        Me.optFurikaeDenBngKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optFurikaeDenBngKbn0.Name = "optFurikaeDenBngKbn0"
        Me.optFurikaeDenBngKbn0.Size = New System.Drawing.Size(96, 20)
        Me.optFurikaeDenBngKbn0.TabIndex = 0
        Me.optFurikaeDenBngKbn0.Text = "出力しない"
        '
        'optFurikaeDenBngKbn1
        '
        Me.optFurikaeDenBngKbn1.Location = New System.Drawing.Point(128, 0)
        Me.optFurikaeDenBngKbn1.Name = "optFurikaeDenBngKbn1"
        Me.optFurikaeDenBngKbn1.Size = New System.Drawing.Size(80, 20)
        Me.optFurikaeDenBngKbn1.TabIndex = 1
        Me.optFurikaeDenBngKbn1.Text = "出力する"
        '
        'uclFurikaeDenBngKbn
        '
        Me.uclFurikaeDenBngKbn.Location = New System.Drawing.Point(16, 48)
        Me.uclFurikaeDenBngKbn.Name = "uclFurikaeDenBngKbn"
        Me.uclFurikaeDenBngKbn.Size = New System.Drawing.Size(112, 20)
        Me.uclFurikaeDenBngKbn.TabIndex = 8
        Me.uclFurikaeDenBngKbn.TabStop = False
        Me.uclFurikaeDenBngKbn.Text = "伝票番号"
        '
        'pnlFurikaeKomonNameKbn
        '
        Me.pnlFurikaeKomonNameKbn.Controls.Add(Me.optFurikaeKomonNameKbn0)
        Me.pnlFurikaeKomonNameKbn.Controls.Add(Me.optFurikaeKomonNameKbn1)
        Me.pnlFurikaeKomonNameKbn.Location = New System.Drawing.Point(136, 24)
        Me.pnlFurikaeKomonNameKbn.Name = "pnlFurikaeKomonNameKbn"
        Me.pnlFurikaeKomonNameKbn.Size = New System.Drawing.Size(264, 20)
        Me.pnlFurikaeKomonNameKbn.TabIndex = 0
        '
        'optFurikaeKomonNameKbn0
        '
        Me.optFurikaeKomonNameKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optFurikaeKomonNameKbn0.Name = "optFurikaeKomonNameKbn0"
        Me.optFurikaeKomonNameKbn0.Size = New System.Drawing.Size(96, 20)
        Me.optFurikaeKomonNameKbn0.TabIndex = 0
        Me.optFurikaeKomonNameKbn0.Text = "出力しない"
        '
        'optFurikaeKomonNameKbn1
        '
        Me.optFurikaeKomonNameKbn1.Location = New System.Drawing.Point(128, 0)
        Me.optFurikaeKomonNameKbn1.Name = "optFurikaeKomonNameKbn1"
        Me.optFurikaeKomonNameKbn1.Size = New System.Drawing.Size(80, 20)
        Me.optFurikaeKomonNameKbn1.TabIndex = 1
        Me.optFurikaeKomonNameKbn1.Text = "出力する"
        '
        'uclFurikaeKomonNameKbn
        '
        Me.uclFurikaeKomonNameKbn.Location = New System.Drawing.Point(16, 24)
        Me.uclFurikaeKomonNameKbn.Name = "uclFurikaeKomonNameKbn"
        Me.uclFurikaeKomonNameKbn.Size = New System.Drawing.Size(112, 20)
        Me.uclFurikaeKomonNameKbn.TabIndex = 7
        Me.uclFurikaeKomonNameKbn.TabStop = False
        Me.uclFurikaeKomonNameKbn.Text = "顧問先名称"
        '
        'pnlPrintStyleSettei
        '
        Me.pnlPrintStyleSettei.Controls.Add(Me.pnlFurikaeZeikomiDenKbn)
        Me.pnlPrintStyleSettei.Controls.Add(Me.uclFurikaeZeikomiDenKbn)
        Me.pnlPrintStyleSettei.Controls.Add(Me.pnlFurikaeFukugokanjoKbn)
        Me.pnlPrintStyleSettei.Controls.Add(Me.uclFurikaeFukugokanjoKbn)
        Me.pnlPrintStyleSettei.Controls.Add(Me.pnlFurikaeOutputKbn)
        Me.pnlPrintStyleSettei.Controls.Add(Me.uclFurikaeOutputKbn)
        Me.pnlPrintStyleSettei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance2.ForeColor = System.Drawing.Color.Blue
        Me.pnlPrintStyleSettei.HeaderAppearance = Appearance2
        Me.pnlPrintStyleSettei.Location = New System.Drawing.Point(24, 200)
        Me.pnlPrintStyleSettei.Name = "pnlPrintStyleSettei"
        Me.pnlPrintStyleSettei.Size = New System.Drawing.Size(408, 144)
        Me.pnlPrintStyleSettei.TabIndex = 1
        Me.pnlPrintStyleSettei.Text = "出力様式設定"
        '
        'pnlFurikaeZeikomiDenKbn
        '
        Me.pnlFurikaeZeikomiDenKbn.Controls.Add(Me.optFurikaeZeikomiDenKbn0)
        Me.pnlFurikaeZeikomiDenKbn.Controls.Add(Me.optFurikaeZeikomiDenKbn1)
        Me.pnlFurikaeZeikomiDenKbn.Location = New System.Drawing.Point(136, 120)
        Me.pnlFurikaeZeikomiDenKbn.Name = "pnlFurikaeZeikomiDenKbn"
        Me.pnlFurikaeZeikomiDenKbn.Size = New System.Drawing.Size(264, 20)
        Me.pnlFurikaeZeikomiDenKbn.TabIndex = 2
        '
        'optFurikaeZeikomiDenKbn0
        '
        Me.optFurikaeZeikomiDenKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optFurikaeZeikomiDenKbn0.Name = "optFurikaeZeikomiDenKbn0"
        Me.optFurikaeZeikomiDenKbn0.Size = New System.Drawing.Size(128, 20)
        Me.optFurikaeZeikomiDenKbn0.TabIndex = 0
        Me.optFurikaeZeikomiDenKbn0.Text = "税込のまま出力"
        '
        'optFurikaeZeikomiDenKbn1
        '
        Me.optFurikaeZeikomiDenKbn1.Location = New System.Drawing.Point(128, 0)
        Me.optFurikaeZeikomiDenKbn1.Name = "optFurikaeZeikomiDenKbn1"
        Me.optFurikaeZeikomiDenKbn1.Size = New System.Drawing.Size(112, 20)
        Me.optFurikaeZeikomiDenKbn1.TabIndex = 1
        Me.optFurikaeZeikomiDenKbn1.Text = "分離して出力"
        '
        'uclFurikaeZeikomiDenKbn
        '
        Me.uclFurikaeZeikomiDenKbn.Location = New System.Drawing.Point(16, 120)
        Me.uclFurikaeZeikomiDenKbn.Name = "uclFurikaeZeikomiDenKbn"
        Me.uclFurikaeZeikomiDenKbn.Size = New System.Drawing.Size(112, 20)
        Me.uclFurikaeZeikomiDenKbn.TabIndex = 17
        Me.uclFurikaeZeikomiDenKbn.TabStop = False
        Me.uclFurikaeZeikomiDenKbn.Text = "税込伝票の出力"
        '
        'pnlFurikaeFukugokanjoKbn
        '
        Me.pnlFurikaeFukugokanjoKbn.Controls.Add(Me.optFurikaeFukugokanjoKbn0)
        Me.pnlFurikaeFukugokanjoKbn.Controls.Add(Me.optFurikaeFukugokanjoKbn1)
        Me.pnlFurikaeFukugokanjoKbn.Location = New System.Drawing.Point(136, 96)
        Me.pnlFurikaeFukugokanjoKbn.Name = "pnlFurikaeFukugokanjoKbn"
        Me.pnlFurikaeFukugokanjoKbn.Size = New System.Drawing.Size(264, 20)
        Me.pnlFurikaeFukugokanjoKbn.TabIndex = 1
        '
        'optFurikaeFukugokanjoKbn0
        '
        Me.optFurikaeFukugokanjoKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optFurikaeFukugokanjoKbn0.Name = "optFurikaeFukugokanjoKbn0"
        Me.optFurikaeFukugokanjoKbn0.Size = New System.Drawing.Size(96, 20)
        Me.optFurikaeFukugokanjoKbn0.TabIndex = 0
        Me.optFurikaeFukugokanjoKbn0.Text = "出力しない"
        '
        'optFurikaeFukugokanjoKbn1
        '
        Me.optFurikaeFukugokanjoKbn1.Location = New System.Drawing.Point(128, 0)
        Me.optFurikaeFukugokanjoKbn1.Name = "optFurikaeFukugokanjoKbn1"
        Me.optFurikaeFukugokanjoKbn1.Size = New System.Drawing.Size(80, 20)
        Me.optFurikaeFukugokanjoKbn1.TabIndex = 1
        Me.optFurikaeFukugokanjoKbn1.Text = "出力する"
        '
        'uclFurikaeFukugokanjoKbn
        '
        Me.uclFurikaeFukugokanjoKbn.Location = New System.Drawing.Point(16, 96)
        Me.uclFurikaeFukugokanjoKbn.Name = "uclFurikaeFukugokanjoKbn"
        Me.uclFurikaeFukugokanjoKbn.Size = New System.Drawing.Size(112, 20)
        Me.uclFurikaeFukugokanjoKbn.TabIndex = 11
        Me.uclFurikaeFukugokanjoKbn.TabStop = False
        Me.uclFurikaeFukugokanjoKbn.Text = "複合勘定科目"
        '
        'pnlFurikaeOutputKbn
        '
        Me.pnlFurikaeOutputKbn.Controls.Add(Me.optFurikaeOutputKbn2)
        Me.pnlFurikaeOutputKbn.Controls.Add(Me.optFurikaeOutputKbn0)
        Me.pnlFurikaeOutputKbn.Controls.Add(Me.optFurikaeOutputKbn1)
        Me.pnlFurikaeOutputKbn.Location = New System.Drawing.Point(136, 24)
        Me.pnlFurikaeOutputKbn.Name = "pnlFurikaeOutputKbn"
        Me.pnlFurikaeOutputKbn.Size = New System.Drawing.Size(264, 72)
        Me.pnlFurikaeOutputKbn.TabIndex = 0
        '
        'optFurikaeOutputKbn2
        '
        Me.optFurikaeOutputKbn2.Location = New System.Drawing.Point(0, 48)
        Me.optFurikaeOutputKbn2.Name = "optFurikaeOutputKbn2"
        Me.optFurikaeOutputKbn2.Size = New System.Drawing.Size(216, 20)
        Me.optFurikaeOutputKbn2.TabIndex = 2
        Me.optFurikaeOutputKbn2.Text = "自動（複数伝票＆複合伝票）"
        '
        'optFurikaeOutputKbn0
        '
        Me.optFurikaeOutputKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optFurikaeOutputKbn0.Name = "optFurikaeOutputKbn0"
        Me.optFurikaeOutputKbn0.Size = New System.Drawing.Size(248, 20)
        Me.optFurikaeOutputKbn0.TabIndex = 0
        Me.optFurikaeOutputKbn0.Text = "同一日付を１枚に出力（複数伝票）"
        '
        'optFurikaeOutputKbn1
        '
        Me.optFurikaeOutputKbn1.Location = New System.Drawing.Point(0, 24)
        Me.optFurikaeOutputKbn1.Name = "optFurikaeOutputKbn1"
        Me.optFurikaeOutputKbn1.Size = New System.Drawing.Size(264, 20)
        Me.optFurikaeOutputKbn1.TabIndex = 1
        Me.optFurikaeOutputKbn1.Text = "伝票番号毎に１枚に出力（複合伝票）"
        '
        'uclFurikaeOutputKbn
        '
        Me.uclFurikaeOutputKbn.Location = New System.Drawing.Point(16, 24)
        Me.uclFurikaeOutputKbn.Name = "uclFurikaeOutputKbn"
        Me.uclFurikaeOutputKbn.Size = New System.Drawing.Size(112, 20)
        Me.uclFurikaeOutputKbn.TabIndex = 9
        Me.uclFurikaeOutputKbn.TabStop = False
        Me.uclFurikaeOutputKbn.Text = "出力の方法"
        '
        'uclFixGuide
        '
        Me.uclFixGuide.ContentBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uclFixGuide.ContentBorderColor = System.Drawing.Color.Empty
        Me.uclFixGuide.FixGuideString = ""
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 520)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
        Me.uclFixGuide.TabIndex = 65
        Me.uclFixGuide.TabStop = False
        '
        'gpbFontSize
        '
        Me.gpbFontSize.Controls.Add(Me.pnlFontSize)
        Me.gpbFontSize.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance3.ForeColor = System.Drawing.Color.Blue
        Me.gpbFontSize.HeaderAppearance = Appearance3
        Me.gpbFontSize.Location = New System.Drawing.Point(24, 363)
        Me.gpbFontSize.Name = "gpbFontSize"
        Me.gpbFontSize.Size = New System.Drawing.Size(408, 48)
        Me.gpbFontSize.TabIndex = 2
        Me.gpbFontSize.Text = "金額文字サイズ"
        '
        'pnlFontSize
        '
        Me.pnlFontSize.Controls.Add(Me.optSmall)
        Me.pnlFontSize.Controls.Add(Me.optMidium)
        Me.pnlFontSize.Controls.Add(Me.optAutoJudge)
        Me.pnlFontSize.Controls.Add(Me.optLarge)
        Me.pnlFontSize.Location = New System.Drawing.Point(16, 20)
        Me.pnlFontSize.Name = "pnlFontSize"
        Me.pnlFontSize.Size = New System.Drawing.Size(384, 20)
        Me.pnlFontSize.TabIndex = 1
        '
        'optSmall
        '
        Me.optSmall.Location = New System.Drawing.Point(290, 0)
        Me.optSmall.Name = "optSmall"
        Me.optSmall.Size = New System.Drawing.Size(88, 20)
        Me.optSmall.TabIndex = 3
        Me.optSmall.Text = "固定：小"
        '
        'optMidium
        '
        Me.optMidium.Location = New System.Drawing.Point(194, 0)
        Me.optMidium.Name = "optMidium"
        Me.optMidium.Size = New System.Drawing.Size(88, 20)
        Me.optMidium.TabIndex = 2
        Me.optMidium.Text = "固定：中"
        '
        'optAutoJudge
        '
        Me.optAutoJudge.Location = New System.Drawing.Point(2, 0)
        Me.optAutoJudge.Name = "optAutoJudge"
        Me.optAutoJudge.Size = New System.Drawing.Size(88, 20)
        Me.optAutoJudge.TabIndex = 0
        Me.optAutoJudge.Text = "自動調整"
        '
        'optLarge
        '
        Me.optLarge.Location = New System.Drawing.Point(98, 0)
        Me.optLarge.Name = "optLarge"
        Me.optLarge.Size = New System.Drawing.Size(88, 20)
        Me.optLarge.TabIndex = 1
        Me.optLarge.Text = "固定：大"
        '
        'frmZaiFw2FuriKaeDenpyoYoshikiSettei
        '
        Me.Controls.Add(Me.gpbFontSize)
        Me.Controls.Add(Me.pnlPrintStyleSettei)
        Me.Controls.Add(Me.gpbOutputUmuSettei)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmZaiFw2FuriKaeDenpyoYoshikiSettei"
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbOutputUmuSettei, 0)
        Me.Controls.SetChildIndex(Me.pnlPrintStyleSettei, 0)
        Me.Controls.SetChildIndex(Me.gpbFontSize, 0)
        CType(Me.gpbOutputUmuSettei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbOutputUmuSettei.ResumeLayout(False)
        Me.pnlFurikaeKazeiKbn.ResumeLayout(False)
        Me.pnlFurikaeBumonCodeKbn.ResumeLayout(False)
        Me.pnlFurikaeKamokuCodeKbn.ResumeLayout(False)
        Me.pnlFurikaeDenBngKbn.ResumeLayout(False)
        Me.pnlFurikaeKomonNameKbn.ResumeLayout(False)
        CType(Me.pnlPrintStyleSettei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlPrintStyleSettei.ResumeLayout(False)
        Me.pnlFurikaeZeikomiDenKbn.ResumeLayout(False)
        Me.pnlFurikaeFukugokanjoKbn.ResumeLayout(False)
        Me.pnlFurikaeOutputKbn.ResumeLayout(False)
        CType(Me.gpbFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbFontSize.ResumeLayout(False)
        Me.pnlFontSize.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblTitle As Framework.UI.JalnorexLabel

    Friend WithEvents gpbOutputUmuSettei As Framework.UI.JalnorexGroupBox
    Friend WithEvents uclFixGuide As Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
    Friend WithEvents pnlFurikaeKomonNameKbn As Framework.UI.JalnorexPanel
    Friend WithEvents optFurikaeKomonNameKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optFurikaeKomonNameKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclFurikaeKomonNameKbn As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlFurikaeKazeiKbn As Framework.UI.JalnorexPanel
    Friend WithEvents optFurikaeKazeiKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optFurikaeKazeiKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclFurikaeKazeiKbn As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlFurikaeBumonCodeKbn As Framework.UI.JalnorexPanel
    Friend WithEvents optFurikaeBumonCodeKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optFurikaeBumonCodeKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclFurikaeBumonCodeKbn As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlFurikaeKamokuCodeKbn As Framework.UI.JalnorexPanel
    Friend WithEvents optFurikaeKamokuCodeKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optFurikaeKamokuCodeKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclFurikaeKamokuCodeKbn As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlFurikaeDenBngKbn As Framework.UI.JalnorexPanel
    Friend WithEvents optFurikaeDenBngKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optFurikaeDenBngKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclFurikaeDenBngKbn As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlFurikaeOutputKbn As Framework.UI.JalnorexPanel
    Friend WithEvents optFurikaeOutputKbn2 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optFurikaeOutputKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optFurikaeOutputKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclFurikaeOutputKbn As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlPrintStyleSettei As Framework.UI.JalnorexGroupBox
    Friend WithEvents pnlFurikaeZeikomiDenKbn As Framework.UI.JalnorexPanel
    Friend WithEvents optFurikaeZeikomiDenKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optFurikaeZeikomiDenKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclFurikaeZeikomiDenKbn As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlFurikaeFukugokanjoKbn As Framework.UI.JalnorexPanel
    Friend WithEvents optFurikaeFukugokanjoKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optFurikaeFukugokanjoKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbFontSize As Framework.UI.JalnorexGroupBox
    Friend WithEvents pnlFontSize As Framework.UI.JalnorexPanel
    Friend WithEvents optSmall As Framework.UI.JalnorexRadioButton
    Friend WithEvents optMidium As Framework.UI.JalnorexRadioButton
    Friend WithEvents optAutoJudge As Framework.UI.JalnorexRadioButton
    Friend WithEvents optLarge As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclFurikaeFukugokanjoKbn As Zai.Fw.UI.ZaiFwEqualLayoutWithColon

End Class
