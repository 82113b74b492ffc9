Option Strict Off
Option Explicit On

Partial Class frmZaiFw2KessanYoshikiSettei
    Inherits Jalnorex.Ixvorio.Framework.UI.TreePageBase2

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    '必須 - Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance
        Dim Appearance43 As Infragistics.Win.Appearance
        Dim Appearance44 As Infragistics.Win.Appearance
        Dim Appearance45 As Infragistics.Win.Appearance
        Dim Appearance46 As Infragistics.Win.Appearance
        Dim Appearance47 As Infragistics.Win.Appearance
        Dim Appearance48 As Infragistics.Win.Appearance
        Dim Appearance49 As Infragistics.Win.Appearance
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiFw2KessanYoshikiSettei))
        Appearance1 = New Infragistics.Win.Appearance()
        Appearance2 = New Infragistics.Win.Appearance()
        Appearance3 = New Infragistics.Win.Appearance()
        Appearance4 = New Infragistics.Win.Appearance()
        Appearance28 = New Infragistics.Win.Appearance()
        Appearance7 = New Infragistics.Win.Appearance()
        Appearance43 = New Infragistics.Win.Appearance()
        Appearance44 = New Infragistics.Win.Appearance()
        Appearance45 = New Infragistics.Win.Appearance()
        Appearance46 = New Infragistics.Win.Appearance()
        Appearance47 = New Infragistics.Win.Appearance()
        Appearance48 = New Infragistics.Win.Appearance()
        Appearance49 = New Infragistics.Win.Appearance()
        Me.lblTitle = New Framework.UI.JalnorexLabel()
        Me.gpbKessanYoshiShuruiKbn = New Framework.UI.JalnorexGroupBox()
        Me.optKessanYoshiShuruiKbn3 = New Framework.UI.JalnorexRadioButton()
        Me.optKessanYoshiShuruiKbn2 = New Framework.UI.JalnorexRadioButton()
        Me.optKessanYoshiShuruiKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.optKessanYoshiShuruiKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.gpbKessanGenkinYokinKbn = New Framework.UI.JalnorexGroupBox()
        Me.optKessanGenkinYokinKbn2 = New Framework.UI.JalnorexRadioButton()
        Me.optKessanGenkinYokinKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.optKessanGenkinYokinKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.gpbKessanKashidaoreHikiatekinKbn = New Framework.UI.JalnorexGroupBox()
        Me.optKessanKashidaoreHikiatekinKbn2 = New Framework.UI.JalnorexRadioButton()
        Me.optKessanKashidaoreHikiatekinKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.optKessanKashidaoreHikiatekinKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.gpbKessanKoteiShisanKamokuKbn = New Framework.UI.JalnorexGroupBox()
        Me.optKessanKoteiShisanKamokuKbn2 = New Framework.UI.JalnorexRadioButton()
        Me.optKessanKoteiShisanKamokuKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.optKessanKoteiShisanKamokuKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.gpbKessanGensonSonshitsuRuikeigakuKbn = New Framework.UI.JalnorexGroupBox()
        Me.uclKessanGensonSonshitsuRuikeigakuKbn = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optKessanGensonSonshitsuRuikeigakuKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.optKessanGensonSonshitsuRuikeigakuKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.uclFixGuide = New Framework.UI.JalnorexFixGuide()
        Me.gpbKessanKaikeiJimushoHyoshiNameKbn = New Framework.UI.JalnorexGroupBox()
        Me.optKessanKaikeiJimushoHyoshiNameKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.optKessanKaikeiJimushoHyoshiNameKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.gpbKessanHyoshiHyodaiPosKbn = New Framework.UI.JalnorexGroupBox()
        Me.optKessanHyoshiHyodaiPosKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.optKessanHyoshiHyodaiPosKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.gpbKessanOutPutTypeKbn = New Framework.UI.JalnorexGroupBox()
        Me.optKessanOutPutTypeKbn2 = New Framework.UI.JalnorexRadioButton()
        Me.optKessanOutPutTypeKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.optKessanOutPutTypeKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.lblKabunushiShihonKeisanshoStyle = New Framework.UI.JalnorexLabel()
        Me.lblChukiStyle = New Framework.UI.JalnorexLabel()
        Me.gpbKessanChukiBesshiKbn = New Framework.UI.JalnorexGroupBox()
        Me.optKessanChukiBesshiKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.optKessanChukiBesshiKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.gpbKessanKomonsakiNameKbn = New Framework.UI.JalnorexGroupBox()
        Me.optKessanKomonsakiNameKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.optKessanKomonsakiNameKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.gpbKessanJigyoNendoKbn = New Framework.UI.JalnorexGroupBox()
        Me.optKessanJigyoNendoKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.optKessanJigyoNendoKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.gpbKessanKaikeiJimushoNameKbn = New Framework.UI.JalnorexGroupBox()
        Me.optKessanKaikeiJimushoNameKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.optKessanKaikeiJimushoNameKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.gpbKessanChukiNumberKbn = New Framework.UI.JalnorexGroupBox()
        Me.optKessanChukiNumberKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.optKessanChukiNumberKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.gpbKessanshoHyoshiDesign = New Framework.UI.JalnorexGroupBox()
        Me.picKessanshoHyoshiDesign = New Framework.UI.JalnorexPictureBox()
        Me.btnKessanshoHyoshiDesign = New Framework.UI.JalnorexButton()
        Me.lblKessanshoStyle = New Framework.UI.JalnorexLabel()
        Me.gpbHikakuKessanTaishoNendo = New Framework.UI.JalnorexGroupBox()
        Me.optHikakuKessanTaishoNendo1 = New Framework.UI.JalnorexRadioButton()
        Me.optHikakuKessanTaishoNendo0 = New Framework.UI.JalnorexRadioButton()
        Me.gpbHikakuKessanYoshiShuruiKbn = New Framework.UI.JalnorexGroupBox()
        Me.optHikakuKessanYoshiShuruiKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.optHikakuKessanYoshiShuruiKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.gpbHikakuKessanKoseihiKbn = New Framework.UI.JalnorexGroupBox()
        Me.optHikakuKessanKoseihiKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.optHikakuKessanKoseihiKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.gpbHikakuKessanSeizoGenkaKoseihiBunbo = New Framework.UI.JalnorexGroupBox()
        Me.optHikakuKessanSeizoGenkaKoseihiBunbo0 = New Framework.UI.JalnorexRadioButton()
        Me.optHikakuKessanSeizoGenkaKoseihiBunbo1 = New Framework.UI.JalnorexRadioButton()
        Me.pnlSortOutputStyle = New System.Windows.Forms.FlowLayoutPanel()
        CType(Me.gpbKessanYoshiShuruiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKessanYoshiShuruiKbn.SuspendLayout()
        CType(Me.gpbKessanGenkinYokinKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKessanGenkinYokinKbn.SuspendLayout()
        CType(Me.gpbKessanKashidaoreHikiatekinKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKessanKashidaoreHikiatekinKbn.SuspendLayout()
        CType(Me.gpbKessanKoteiShisanKamokuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKessanKoteiShisanKamokuKbn.SuspendLayout()
        CType(Me.gpbKessanGensonSonshitsuRuikeigakuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKessanGensonSonshitsuRuikeigakuKbn.SuspendLayout()
        CType(Me.gpbKessanKaikeiJimushoHyoshiNameKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKessanKaikeiJimushoHyoshiNameKbn.SuspendLayout()
        CType(Me.gpbKessanHyoshiHyodaiPosKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKessanHyoshiHyodaiPosKbn.SuspendLayout()
        CType(Me.gpbKessanOutPutTypeKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKessanOutPutTypeKbn.SuspendLayout()
        CType(Me.gpbKessanChukiBesshiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKessanChukiBesshiKbn.SuspendLayout()
        CType(Me.gpbKessanKomonsakiNameKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKessanKomonsakiNameKbn.SuspendLayout()
        CType(Me.gpbKessanJigyoNendoKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKessanJigyoNendoKbn.SuspendLayout()
        CType(Me.gpbKessanKaikeiJimushoNameKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKessanKaikeiJimushoNameKbn.SuspendLayout()
        CType(Me.gpbKessanChukiNumberKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKessanChukiNumberKbn.SuspendLayout()
        CType(Me.gpbKessanshoHyoshiDesign, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKessanshoHyoshiDesign.SuspendLayout()
        CType(Me.gpbHikakuKessanTaishoNendo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbHikakuKessanTaishoNendo.SuspendLayout()
        CType(Me.gpbHikakuKessanYoshiShuruiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbHikakuKessanYoshiShuruiKbn.SuspendLayout()
        CType(Me.gpbHikakuKessanKoseihiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbHikakuKessanKoseihiKbn.SuspendLayout()
        CType(Me.gpbHikakuKessanSeizoGenkaKoseihiBunbo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbHikakuKessanSeizoGenkaKoseihiBunbo.SuspendLayout()
        Me.pnlSortOutputStyle.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.TabIndex = 39
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(152, 20)
        Me.lblTitle.TabIndex = 60
        Me.lblTitle.Text = "決算書出力様式設定"
        '
        'gpbKessanYoshiShuruiKbn
        '
        Me.gpbKessanYoshiShuruiKbn.Controls.Add(Me.optKessanYoshiShuruiKbn3)
        Me.gpbKessanYoshiShuruiKbn.Controls.Add(Me.optKessanYoshiShuruiKbn2)
        Me.gpbKessanYoshiShuruiKbn.Controls.Add(Me.optKessanYoshiShuruiKbn1)
        Me.gpbKessanYoshiShuruiKbn.Controls.Add(Me.optKessanYoshiShuruiKbn0)
        Me.gpbKessanYoshiShuruiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance6.ForeColor = System.Drawing.Color.Blue
        Me.gpbKessanYoshiShuruiKbn.HeaderAppearance = Appearance6
        Me.gpbKessanYoshiShuruiKbn.Location = New System.Drawing.Point(18, 50)
        Me.gpbKessanYoshiShuruiKbn.Name = "gpbKessanYoshiShuruiKbn"
        Me.gpbKessanYoshiShuruiKbn.Size = New System.Drawing.Size(325, 80)
        Me.gpbKessanYoshiShuruiKbn.TabIndex = 0
        Me.gpbKessanYoshiShuruiKbn.Text = "用紙の種類"
        '
        'optKessanYoshiShuruiKbn3
        '
        Me.optKessanYoshiShuruiKbn3.Location = New System.Drawing.Point(139, 50)
        Me.optKessanYoshiShuruiKbn3.Name = "optKessanYoshiShuruiKbn3"
        Me.optKessanYoshiShuruiKbn3.Size = New System.Drawing.Size(126, 20)
        Me.optKessanYoshiShuruiKbn3.TabIndex = 3
        Me.optKessanYoshiShuruiKbn3.Text = "報告式(全科目)"
        '
        'optKessanYoshiShuruiKbn2
        '
        Me.optKessanYoshiShuruiKbn2.Location = New System.Drawing.Point(16, 50)
        Me.optKessanYoshiShuruiKbn2.Name = "optKessanYoshiShuruiKbn2"
        Me.optKessanYoshiShuruiKbn2.Size = New System.Drawing.Size(80, 20)
        Me.optKessanYoshiShuruiKbn2.TabIndex = 2
        Me.optKessanYoshiShuruiKbn2.Text = "報告式"
        '
        'optKessanYoshiShuruiKbn1
        '
        Me.optKessanYoshiShuruiKbn1.Location = New System.Drawing.Point(139, 24)
        Me.optKessanYoshiShuruiKbn1.Name = "optKessanYoshiShuruiKbn1"
        Me.optKessanYoshiShuruiKbn1.Size = New System.Drawing.Size(126, 20)
        Me.optKessanYoshiShuruiKbn1.TabIndex = 1
        Me.optKessanYoshiShuruiKbn1.Text = "勘定式(全科目)"
        '
        'optKessanYoshiShuruiKbn0
        '
        Me.optKessanYoshiShuruiKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optKessanYoshiShuruiKbn0.Name = "optKessanYoshiShuruiKbn0"
        Me.optKessanYoshiShuruiKbn0.Size = New System.Drawing.Size(80, 20)
        Me.optKessanYoshiShuruiKbn0.TabIndex = 0
        Me.optKessanYoshiShuruiKbn0.Text = "勘定式"
        '
        'gpbKessanGenkinYokinKbn
        '
        Me.gpbKessanGenkinYokinKbn.Controls.Add(Me.optKessanGenkinYokinKbn2)
        Me.gpbKessanGenkinYokinKbn.Controls.Add(Me.optKessanGenkinYokinKbn1)
        Me.gpbKessanGenkinYokinKbn.Controls.Add(Me.optKessanGenkinYokinKbn0)
        Me.gpbKessanGenkinYokinKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance40.ForeColor = System.Drawing.Color.Blue
        Me.gpbKessanGenkinYokinKbn.HeaderAppearance = Appearance40
        Me.gpbKessanGenkinYokinKbn.Location = New System.Drawing.Point(18, 132)
        Me.gpbKessanGenkinYokinKbn.Name = "gpbKessanGenkinYokinKbn"
        Me.gpbKessanGenkinYokinKbn.Size = New System.Drawing.Size(325, 52)
        Me.gpbKessanGenkinYokinKbn.TabIndex = 1
        Me.gpbKessanGenkinYokinKbn.Text = "現金・預金"
        '
        'optKessanGenkinYokinKbn2
        '
        Me.optKessanGenkinYokinKbn2.Location = New System.Drawing.Point(220, 22)
        Me.optKessanGenkinYokinKbn2.Name = "optKessanGenkinYokinKbn2"
        Me.optKessanGenkinYokinKbn2.Size = New System.Drawing.Size(80, 20)
        Me.optKessanGenkinYokinKbn2.TabIndex = 6
        Me.optKessanGenkinYokinKbn2.Text = "科目別"
        '
        'optKessanGenkinYokinKbn1
        '
        Me.optKessanGenkinYokinKbn1.Location = New System.Drawing.Point(113, 22)
        Me.optKessanGenkinYokinKbn1.Name = "optKessanGenkinYokinKbn1"
        Me.optKessanGenkinYokinKbn1.Size = New System.Drawing.Size(95, 20)
        Me.optKessanGenkinYokinKbn1.TabIndex = 5
        Me.optKessanGenkinYokinKbn1.Text = "合算しない"
        '
        'optKessanGenkinYokinKbn0
        '
        Me.optKessanGenkinYokinKbn0.Location = New System.Drawing.Point(16, 22)
        Me.optKessanGenkinYokinKbn0.Name = "optKessanGenkinYokinKbn0"
        Me.optKessanGenkinYokinKbn0.Size = New System.Drawing.Size(80, 20)
        Me.optKessanGenkinYokinKbn0.TabIndex = 4
        Me.optKessanGenkinYokinKbn0.Text = "合算する"
        '
        'gpbKessanKashidaoreHikiatekinKbn
        '
        Me.gpbKessanKashidaoreHikiatekinKbn.Controls.Add(Me.optKessanKashidaoreHikiatekinKbn2)
        Me.gpbKessanKashidaoreHikiatekinKbn.Controls.Add(Me.optKessanKashidaoreHikiatekinKbn0)
        Me.gpbKessanKashidaoreHikiatekinKbn.Controls.Add(Me.optKessanKashidaoreHikiatekinKbn1)
        Me.gpbKessanKashidaoreHikiatekinKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance34.ForeColor = System.Drawing.Color.Blue
        Me.gpbKessanKashidaoreHikiatekinKbn.HeaderAppearance = Appearance34
        Me.gpbKessanKashidaoreHikiatekinKbn.Location = New System.Drawing.Point(18, 186)
        Me.gpbKessanKashidaoreHikiatekinKbn.Name = "gpbKessanKashidaoreHikiatekinKbn"
        Me.gpbKessanKashidaoreHikiatekinKbn.Size = New System.Drawing.Size(325, 80)
        Me.gpbKessanKashidaoreHikiatekinKbn.TabIndex = 2
        Me.gpbKessanKashidaoreHikiatekinKbn.Text = "貸倒引当金"
        '
        'optKessanKashidaoreHikiatekinKbn2
        '
        Me.optKessanKashidaoreHikiatekinKbn2.Location = New System.Drawing.Point(16, 50)
        Me.optKessanKashidaoreHikiatekinKbn2.Name = "optKessanKashidaoreHikiatekinKbn2"
        Me.optKessanKashidaoreHikiatekinKbn2.Size = New System.Drawing.Size(132, 20)
        Me.optKessanKashidaoreHikiatekinKbn2.TabIndex = 9
        Me.optKessanKashidaoreHikiatekinKbn2.Text = "直接控除注記法"
        '
        'optKessanKashidaoreHikiatekinKbn0
        '
        Me.optKessanKashidaoreHikiatekinKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optKessanKashidaoreHikiatekinKbn0.Name = "optKessanKashidaoreHikiatekinKbn0"
        Me.optKessanKashidaoreHikiatekinKbn0.Size = New System.Drawing.Size(147, 20)
        Me.optKessanKashidaoreHikiatekinKbn0.TabIndex = 7
        Me.optKessanKashidaoreHikiatekinKbn0.Text = "科目別間接控除法"
        '
        'optKessanKashidaoreHikiatekinKbn1
        '
        Me.optKessanKashidaoreHikiatekinKbn1.Location = New System.Drawing.Point(166, 24)
        Me.optKessanKashidaoreHikiatekinKbn1.Name = "optKessanKashidaoreHikiatekinKbn1"
        Me.optKessanKashidaoreHikiatekinKbn1.Size = New System.Drawing.Size(132, 20)
        Me.optKessanKashidaoreHikiatekinKbn1.TabIndex = 8
        Me.optKessanKashidaoreHikiatekinKbn1.Text = "一括間接控除法"
        '
        'gpbKessanKoteiShisanKamokuKbn
        '
        Me.gpbKessanKoteiShisanKamokuKbn.Controls.Add(Me.optKessanKoteiShisanKamokuKbn2)
        Me.gpbKessanKoteiShisanKamokuKbn.Controls.Add(Me.optKessanKoteiShisanKamokuKbn0)
        Me.gpbKessanKoteiShisanKamokuKbn.Controls.Add(Me.optKessanKoteiShisanKamokuKbn1)
        Me.gpbKessanKoteiShisanKamokuKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance41.ForeColor = System.Drawing.Color.Blue
        Me.gpbKessanKoteiShisanKamokuKbn.HeaderAppearance = Appearance41
        Me.gpbKessanKoteiShisanKamokuKbn.Location = New System.Drawing.Point(18, 268)
        Me.gpbKessanKoteiShisanKamokuKbn.Name = "gpbKessanKoteiShisanKamokuKbn"
        Me.gpbKessanKoteiShisanKamokuKbn.Size = New System.Drawing.Size(325, 80)
        Me.gpbKessanKoteiShisanKamokuKbn.TabIndex = 3
        Me.gpbKessanKoteiShisanKamokuKbn.Text = "固定資産科目の表記"
        '
        'optKessanKoteiShisanKamokuKbn2
        '
        Me.optKessanKoteiShisanKamokuKbn2.Location = New System.Drawing.Point(16, 50)
        Me.optKessanKoteiShisanKamokuKbn2.Name = "optKessanKoteiShisanKamokuKbn2"
        Me.optKessanKoteiShisanKamokuKbn2.Size = New System.Drawing.Size(132, 20)
        Me.optKessanKoteiShisanKamokuKbn2.TabIndex = 12
        Me.optKessanKoteiShisanKamokuKbn2.Text = "直接控除注記法"
        '
        'optKessanKoteiShisanKamokuKbn0
        '
        Me.optKessanKoteiShisanKamokuKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optKessanKoteiShisanKamokuKbn0.Name = "optKessanKoteiShisanKamokuKbn0"
        Me.optKessanKoteiShisanKamokuKbn0.Size = New System.Drawing.Size(147, 20)
        Me.optKessanKoteiShisanKamokuKbn0.TabIndex = 10
        Me.optKessanKoteiShisanKamokuKbn0.Text = "科目別間接控除法"
        '
        'optKessanKoteiShisanKamokuKbn1
        '
        Me.optKessanKoteiShisanKamokuKbn1.Location = New System.Drawing.Point(166, 24)
        Me.optKessanKoteiShisanKamokuKbn1.Name = "optKessanKoteiShisanKamokuKbn1"
        Me.optKessanKoteiShisanKamokuKbn1.Size = New System.Drawing.Size(132, 20)
        Me.optKessanKoteiShisanKamokuKbn1.TabIndex = 11
        Me.optKessanKoteiShisanKamokuKbn1.Text = "一括間接控除法"
        '
        'gpbKessanGensonSonshitsuRuikeigakuKbn
        '
        Me.gpbKessanGensonSonshitsuRuikeigakuKbn.Controls.Add(Me.uclKessanGensonSonshitsuRuikeigakuKbn)
        Me.gpbKessanGensonSonshitsuRuikeigakuKbn.Controls.Add(Me.optKessanGensonSonshitsuRuikeigakuKbn1)
        Me.gpbKessanGensonSonshitsuRuikeigakuKbn.Controls.Add(Me.optKessanGensonSonshitsuRuikeigakuKbn0)
        Me.gpbKessanGensonSonshitsuRuikeigakuKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance42.ForeColor = System.Drawing.Color.Blue
        Me.gpbKessanGensonSonshitsuRuikeigakuKbn.HeaderAppearance = Appearance42
        Me.gpbKessanGensonSonshitsuRuikeigakuKbn.Location = New System.Drawing.Point(18, 350)
        Me.gpbKessanGensonSonshitsuRuikeigakuKbn.Name = "gpbKessanGensonSonshitsuRuikeigakuKbn"
        Me.gpbKessanGensonSonshitsuRuikeigakuKbn.Size = New System.Drawing.Size(325, 52)
        Me.gpbKessanGensonSonshitsuRuikeigakuKbn.TabIndex = 4
        Me.gpbKessanGensonSonshitsuRuikeigakuKbn.Text = "減損損失累計額"
        '
        'uclKessanGensonSonshitsuRuikeigakuKbn
        '
        Me.uclKessanGensonSonshitsuRuikeigakuKbn.Location = New System.Drawing.Point(16, 24)
        Me.uclKessanGensonSonshitsuRuikeigakuKbn.Name = "uclKessanGensonSonshitsuRuikeigakuKbn"
        Me.uclKessanGensonSonshitsuRuikeigakuKbn.Size = New System.Drawing.Size(170, 20)
        Me.uclKessanGensonSonshitsuRuikeigakuKbn.TabIndex = 4
        Me.uclKessanGensonSonshitsuRuikeigakuKbn.TabStop = False
        Me.uclKessanGensonSonshitsuRuikeigakuKbn.Text = "減価償却累計額と合算"
        '
        'optKessanGensonSonshitsuRuikeigakuKbn1
        '
        Me.optKessanGensonSonshitsuRuikeigakuKbn1.Location = New System.Drawing.Point(255, 24)
        Me.optKessanGensonSonshitsuRuikeigakuKbn1.Name = "optKessanGensonSonshitsuRuikeigakuKbn1"
        Me.optKessanGensonSonshitsuRuikeigakuKbn1.Size = New System.Drawing.Size(61, 20)
        Me.optKessanGensonSonshitsuRuikeigakuKbn1.TabIndex = 14
        Me.optKessanGensonSonshitsuRuikeigakuKbn1.Text = "しない"
        '
        'optKessanGensonSonshitsuRuikeigakuKbn0
        '
        Me.optKessanGensonSonshitsuRuikeigakuKbn0.Location = New System.Drawing.Point(196, 24)
        Me.optKessanGensonSonshitsuRuikeigakuKbn0.Name = "optKessanGensonSonshitsuRuikeigakuKbn0"
        Me.optKessanGensonSonshitsuRuikeigakuKbn0.Size = New System.Drawing.Size(49, 20)
        Me.optKessanGensonSonshitsuRuikeigakuKbn0.TabIndex = 13
        Me.optKessanGensonSonshitsuRuikeigakuKbn0.Text = "する"
        '
        'uclFixGuide
        '
        Me.uclFixGuide.ContentBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uclFixGuide.ContentBorderColor = System.Drawing.Color.Empty
        Me.uclFixGuide.FixGuideString = resources.GetString("uclFixGuide.FixGuideString")
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 520)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
        Me.uclFixGuide.TabIndex = 73
        Me.uclFixGuide.TabStop = False
        '
        'gpbKessanKaikeiJimushoHyoshiNameKbn
        '
        Me.gpbKessanKaikeiJimushoHyoshiNameKbn.Controls.Add(Me.optKessanKaikeiJimushoHyoshiNameKbn1)
        Me.gpbKessanKaikeiJimushoHyoshiNameKbn.Controls.Add(Me.optKessanKaikeiJimushoHyoshiNameKbn0)
        Me.gpbKessanKaikeiJimushoHyoshiNameKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbKessanKaikeiJimushoHyoshiNameKbn.HeaderAppearance = Appearance1
        Me.gpbKessanKaikeiJimushoHyoshiNameKbn.Location = New System.Drawing.Point(3, 87)
        Me.gpbKessanKaikeiJimushoHyoshiNameKbn.Name = "gpbKessanKaikeiJimushoHyoshiNameKbn"
        Me.gpbKessanKaikeiJimushoHyoshiNameKbn.Size = New System.Drawing.Size(238, 52)
        Me.gpbKessanKaikeiJimushoHyoshiNameKbn.TabIndex = 9
        Me.gpbKessanKaikeiJimushoHyoshiNameKbn.Text = "会計事務所名（表紙）"
        '
        'optKessanKaikeiJimushoHyoshiNameKbn1
        '
        Me.optKessanKaikeiJimushoHyoshiNameKbn1.Location = New System.Drawing.Point(112, 24)
        Me.optKessanKaikeiJimushoHyoshiNameKbn1.Name = "optKessanKaikeiJimushoHyoshiNameKbn1"
        Me.optKessanKaikeiJimushoHyoshiNameKbn1.Size = New System.Drawing.Size(95, 20)
        Me.optKessanKaikeiJimushoHyoshiNameKbn1.TabIndex = 22
        Me.optKessanKaikeiJimushoHyoshiNameKbn1.Text = "出力しない"
        '
        'optKessanKaikeiJimushoHyoshiNameKbn0
        '
        Me.optKessanKaikeiJimushoHyoshiNameKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optKessanKaikeiJimushoHyoshiNameKbn0.Name = "optKessanKaikeiJimushoHyoshiNameKbn0"
        Me.optKessanKaikeiJimushoHyoshiNameKbn0.Size = New System.Drawing.Size(80, 20)
        Me.optKessanKaikeiJimushoHyoshiNameKbn0.TabIndex = 21
        Me.optKessanKaikeiJimushoHyoshiNameKbn0.Text = "出力する"
        '
        'gpbKessanHyoshiHyodaiPosKbn
        '
        Me.gpbKessanHyoshiHyodaiPosKbn.Controls.Add(Me.optKessanHyoshiHyodaiPosKbn1)
        Me.gpbKessanHyoshiHyodaiPosKbn.Controls.Add(Me.optKessanHyoshiHyodaiPosKbn0)
        Me.gpbKessanHyoshiHyodaiPosKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpbKessanHyoshiHyodaiPosKbn.HeaderAppearance = Appearance2
        Me.gpbKessanHyoshiHyodaiPosKbn.Location = New System.Drawing.Point(3, 145)
        Me.gpbKessanHyoshiHyodaiPosKbn.Name = "gpbKessanHyoshiHyodaiPosKbn"
        Me.gpbKessanHyoshiHyodaiPosKbn.Size = New System.Drawing.Size(238, 52)
        Me.gpbKessanHyoshiHyodaiPosKbn.TabIndex = 10
        Me.gpbKessanHyoshiHyodaiPosKbn.Text = "表紙の表題の位置（A3の場合）"
        '
        'optKessanHyoshiHyodaiPosKbn1
        '
        Me.optKessanHyoshiHyodaiPosKbn1.Location = New System.Drawing.Point(112, 24)
        Me.optKessanHyoshiHyodaiPosKbn1.Name = "optKessanHyoshiHyodaiPosKbn1"
        Me.optKessanHyoshiHyodaiPosKbn1.Size = New System.Drawing.Size(40, 20)
        Me.optKessanHyoshiHyodaiPosKbn1.TabIndex = 24
        Me.optKessanHyoshiHyodaiPosKbn1.Text = "右"
        '
        'optKessanHyoshiHyodaiPosKbn0
        '
        Me.optKessanHyoshiHyodaiPosKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optKessanHyoshiHyodaiPosKbn0.Name = "optKessanHyoshiHyodaiPosKbn0"
        Me.optKessanHyoshiHyodaiPosKbn0.Size = New System.Drawing.Size(40, 20)
        Me.optKessanHyoshiHyodaiPosKbn0.TabIndex = 23
        Me.optKessanHyoshiHyodaiPosKbn0.Text = "左"
        '
        'gpbKessanOutPutTypeKbn
        '
        Me.gpbKessanOutPutTypeKbn.Controls.Add(Me.optKessanOutPutTypeKbn2)
        Me.gpbKessanOutPutTypeKbn.Controls.Add(Me.optKessanOutPutTypeKbn1)
        Me.gpbKessanOutPutTypeKbn.Controls.Add(Me.optKessanOutPutTypeKbn0)
        Me.gpbKessanOutPutTypeKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance3.ForeColor = System.Drawing.Color.Blue
        Me.gpbKessanOutPutTypeKbn.HeaderAppearance = Appearance3
        Me.gpbKessanOutPutTypeKbn.Location = New System.Drawing.Point(616, 62)
        Me.gpbKessanOutPutTypeKbn.Name = "gpbKessanOutPutTypeKbn"
        Me.gpbKessanOutPutTypeKbn.Size = New System.Drawing.Size(220, 106)
        Me.gpbKessanOutPutTypeKbn.TabIndex = 12
        Me.gpbKessanOutPutTypeKbn.Text = "出力形式"
        '
        'optKessanOutPutTypeKbn2
        '
        Me.optKessanOutPutTypeKbn2.Location = New System.Drawing.Point(16, 76)
        Me.optKessanOutPutTypeKbn2.Name = "optKessanOutPutTypeKbn2"
        Me.optKessanOutPutTypeKbn2.Size = New System.Drawing.Size(170, 20)
        Me.optKessanOutPutTypeKbn2.TabIndex = 28
        Me.optKessanOutPutTypeKbn2.Text = "縦型(オリジナル報告式)"
        '
        'optKessanOutPutTypeKbn1
        '
        Me.optKessanOutPutTypeKbn1.Location = New System.Drawing.Point(16, 50)
        Me.optKessanOutPutTypeKbn1.Name = "optKessanOutPutTypeKbn1"
        Me.optKessanOutPutTypeKbn1.Size = New System.Drawing.Size(170, 20)
        Me.optKessanOutPutTypeKbn1.TabIndex = 27
        Me.optKessanOutPutTypeKbn1.Text = "縦型(オリジナル表形式)"
        '
        'optKessanOutPutTypeKbn0
        '
        Me.optKessanOutPutTypeKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optKessanOutPutTypeKbn0.Name = "optKessanOutPutTypeKbn0"
        Me.optKessanOutPutTypeKbn0.Size = New System.Drawing.Size(54, 20)
        Me.optKessanOutPutTypeKbn0.TabIndex = 26
        Me.optKessanOutPutTypeKbn0.Text = "横型"
        '
        'lblKabunushiShihonKeisanshoStyle
        '
        Me.lblKabunushiShihonKeisanshoStyle.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKabunushiShihonKeisanshoStyle.Location = New System.Drawing.Point(596, 35)
        Me.lblKabunushiShihonKeisanshoStyle.Name = "lblKabunushiShihonKeisanshoStyle"
        Me.lblKabunushiShihonKeisanshoStyle.Size = New System.Drawing.Size(234, 20)
        Me.lblKabunushiShihonKeisanshoStyle.TabIndex = 77
        Me.lblKabunushiShihonKeisanshoStyle.Text = "<<株主資本等変動計算書の様式>>"
        '
        'lblChukiStyle
        '
        Me.lblChukiStyle.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChukiStyle.Location = New System.Drawing.Point(596, 190)
        Me.lblChukiStyle.Name = "lblChukiStyle"
        Me.lblChukiStyle.Size = New System.Drawing.Size(111, 20)
        Me.lblChukiStyle.TabIndex = 78
        Me.lblChukiStyle.Text = "<<注記の様式>>"
        '
        'gpbKessanChukiBesshiKbn
        '
        Me.gpbKessanChukiBesshiKbn.Controls.Add(Me.optKessanChukiBesshiKbn1)
        Me.gpbKessanChukiBesshiKbn.Controls.Add(Me.optKessanChukiBesshiKbn0)
        Me.gpbKessanChukiBesshiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance4.ForeColor = System.Drawing.Color.Blue
        Me.gpbKessanChukiBesshiKbn.HeaderAppearance = Appearance4
        Me.gpbKessanChukiBesshiKbn.Location = New System.Drawing.Point(616, 216)
        Me.gpbKessanChukiBesshiKbn.Name = "gpbKessanChukiBesshiKbn"
        Me.gpbKessanChukiBesshiKbn.Size = New System.Drawing.Size(220, 52)
        Me.gpbKessanChukiBesshiKbn.TabIndex = 13
        Me.gpbKessanChukiBesshiKbn.Text = "注記を別紙で作成"
        '
        'optKessanChukiBesshiKbn1
        '
        Me.optKessanChukiBesshiKbn1.Location = New System.Drawing.Point(115, 24)
        Me.optKessanChukiBesshiKbn1.Name = "optKessanChukiBesshiKbn1"
        Me.optKessanChukiBesshiKbn1.Size = New System.Drawing.Size(95, 20)
        Me.optKessanChukiBesshiKbn1.TabIndex = 30
        Me.optKessanChukiBesshiKbn1.Text = "作成しない"
        '
        'optKessanChukiBesshiKbn0
        '
        Me.optKessanChukiBesshiKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optKessanChukiBesshiKbn0.Name = "optKessanChukiBesshiKbn0"
        Me.optKessanChukiBesshiKbn0.Size = New System.Drawing.Size(80, 20)
        Me.optKessanChukiBesshiKbn0.TabIndex = 29
        Me.optKessanChukiBesshiKbn0.Text = "作成する"
        '
        'gpbKessanKomonsakiNameKbn
        '
        Me.gpbKessanKomonsakiNameKbn.Controls.Add(Me.optKessanKomonsakiNameKbn1)
        Me.gpbKessanKomonsakiNameKbn.Controls.Add(Me.optKessanKomonsakiNameKbn0)
        Me.gpbKessanKomonsakiNameKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance28.ForeColor = System.Drawing.Color.Blue
        Me.gpbKessanKomonsakiNameKbn.HeaderAppearance = Appearance28
        Me.gpbKessanKomonsakiNameKbn.Location = New System.Drawing.Point(616, 274)
        Me.gpbKessanKomonsakiNameKbn.Name = "gpbKessanKomonsakiNameKbn"
        Me.gpbKessanKomonsakiNameKbn.Size = New System.Drawing.Size(220, 52)
        Me.gpbKessanKomonsakiNameKbn.TabIndex = 14
        Me.gpbKessanKomonsakiNameKbn.Text = "顧問先名"
        '
        'optKessanKomonsakiNameKbn1
        '
        Me.optKessanKomonsakiNameKbn1.Location = New System.Drawing.Point(115, 24)
        Me.optKessanKomonsakiNameKbn1.Name = "optKessanKomonsakiNameKbn1"
        Me.optKessanKomonsakiNameKbn1.Size = New System.Drawing.Size(95, 20)
        Me.optKessanKomonsakiNameKbn1.TabIndex = 32
        Me.optKessanKomonsakiNameKbn1.Text = "出力しない"
        '
        'optKessanKomonsakiNameKbn0
        '
        Me.optKessanKomonsakiNameKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optKessanKomonsakiNameKbn0.Name = "optKessanKomonsakiNameKbn0"
        Me.optKessanKomonsakiNameKbn0.Size = New System.Drawing.Size(80, 20)
        Me.optKessanKomonsakiNameKbn0.TabIndex = 31
        Me.optKessanKomonsakiNameKbn0.Text = "出力する"
        '
        'gpbKessanJigyoNendoKbn
        '
        Me.gpbKessanJigyoNendoKbn.Controls.Add(Me.optKessanJigyoNendoKbn1)
        Me.gpbKessanJigyoNendoKbn.Controls.Add(Me.optKessanJigyoNendoKbn0)
        Me.gpbKessanJigyoNendoKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance7.ForeColor = System.Drawing.Color.Blue
        Me.gpbKessanJigyoNendoKbn.HeaderAppearance = Appearance7
        Me.gpbKessanJigyoNendoKbn.Location = New System.Drawing.Point(616, 332)
        Me.gpbKessanJigyoNendoKbn.Name = "gpbKessanJigyoNendoKbn"
        Me.gpbKessanJigyoNendoKbn.Size = New System.Drawing.Size(220, 52)
        Me.gpbKessanJigyoNendoKbn.TabIndex = 15
        Me.gpbKessanJigyoNendoKbn.Text = "事業年度"
        '
        'optKessanJigyoNendoKbn1
        '
        Me.optKessanJigyoNendoKbn1.Location = New System.Drawing.Point(115, 24)
        Me.optKessanJigyoNendoKbn1.Name = "optKessanJigyoNendoKbn1"
        Me.optKessanJigyoNendoKbn1.Size = New System.Drawing.Size(95, 20)
        Me.optKessanJigyoNendoKbn1.TabIndex = 34
        Me.optKessanJigyoNendoKbn1.Text = "出力しない"
        '
        'optKessanJigyoNendoKbn0
        '
        Me.optKessanJigyoNendoKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optKessanJigyoNendoKbn0.Name = "optKessanJigyoNendoKbn0"
        Me.optKessanJigyoNendoKbn0.Size = New System.Drawing.Size(80, 20)
        Me.optKessanJigyoNendoKbn0.TabIndex = 33
        Me.optKessanJigyoNendoKbn0.Text = "出力する"
        '
        'gpbKessanKaikeiJimushoNameKbn
        '
        Me.gpbKessanKaikeiJimushoNameKbn.Controls.Add(Me.optKessanKaikeiJimushoNameKbn1)
        Me.gpbKessanKaikeiJimushoNameKbn.Controls.Add(Me.optKessanKaikeiJimushoNameKbn0)
        Me.gpbKessanKaikeiJimushoNameKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance43.ForeColor = System.Drawing.Color.Blue
        Me.gpbKessanKaikeiJimushoNameKbn.HeaderAppearance = Appearance43
        Me.gpbKessanKaikeiJimushoNameKbn.Location = New System.Drawing.Point(616, 390)
        Me.gpbKessanKaikeiJimushoNameKbn.Name = "gpbKessanKaikeiJimushoNameKbn"
        Me.gpbKessanKaikeiJimushoNameKbn.Size = New System.Drawing.Size(220, 52)
        Me.gpbKessanKaikeiJimushoNameKbn.TabIndex = 16
        Me.gpbKessanKaikeiJimushoNameKbn.Text = "会計事務所名"
        '
        'optKessanKaikeiJimushoNameKbn1
        '
        Me.optKessanKaikeiJimushoNameKbn1.Location = New System.Drawing.Point(115, 24)
        Me.optKessanKaikeiJimushoNameKbn1.Name = "optKessanKaikeiJimushoNameKbn1"
        Me.optKessanKaikeiJimushoNameKbn1.Size = New System.Drawing.Size(95, 20)
        Me.optKessanKaikeiJimushoNameKbn1.TabIndex = 36
        Me.optKessanKaikeiJimushoNameKbn1.Text = "出力しない"
        '
        'optKessanKaikeiJimushoNameKbn0
        '
        Me.optKessanKaikeiJimushoNameKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optKessanKaikeiJimushoNameKbn0.Name = "optKessanKaikeiJimushoNameKbn0"
        Me.optKessanKaikeiJimushoNameKbn0.Size = New System.Drawing.Size(80, 20)
        Me.optKessanKaikeiJimushoNameKbn0.TabIndex = 35
        Me.optKessanKaikeiJimushoNameKbn0.Text = "出力する"
        '
        'gpbKessanChukiNumberKbn
        '
        Me.gpbKessanChukiNumberKbn.Controls.Add(Me.optKessanChukiNumberKbn1)
        Me.gpbKessanChukiNumberKbn.Controls.Add(Me.optKessanChukiNumberKbn0)
        Me.gpbKessanChukiNumberKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance44.ForeColor = System.Drawing.Color.Blue
        Me.gpbKessanChukiNumberKbn.HeaderAppearance = Appearance44
        Me.gpbKessanChukiNumberKbn.Location = New System.Drawing.Point(615, 448)
        Me.gpbKessanChukiNumberKbn.Name = "gpbKessanChukiNumberKbn"
        Me.gpbKessanChukiNumberKbn.Size = New System.Drawing.Size(220, 52)
        Me.gpbKessanChukiNumberKbn.TabIndex = 17
        Me.gpbKessanChukiNumberKbn.Text = "注記項目の通し番号"
        '
        'optKessanChukiNumberKbn1
        '
        Me.optKessanChukiNumberKbn1.Location = New System.Drawing.Point(115, 24)
        Me.optKessanChukiNumberKbn1.Name = "optKessanChukiNumberKbn1"
        Me.optKessanChukiNumberKbn1.Size = New System.Drawing.Size(95, 20)
        Me.optKessanChukiNumberKbn1.TabIndex = 38
        Me.optKessanChukiNumberKbn1.Text = "出力しない"
        '
        'optKessanChukiNumberKbn0
        '
        Me.optKessanChukiNumberKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optKessanChukiNumberKbn0.Name = "optKessanChukiNumberKbn0"
        Me.optKessanChukiNumberKbn0.Size = New System.Drawing.Size(80, 20)
        Me.optKessanChukiNumberKbn0.TabIndex = 37
        Me.optKessanChukiNumberKbn0.Text = "出力する"
        '
        'gpbKessanshoHyoshiDesign
        '
        Me.gpbKessanshoHyoshiDesign.Controls.Add(Me.picKessanshoHyoshiDesign)
        Me.gpbKessanshoHyoshiDesign.Controls.Add(Me.btnKessanshoHyoshiDesign)
        Me.gpbKessanshoHyoshiDesign.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance45.ForeColor = System.Drawing.Color.Blue
        Me.gpbKessanshoHyoshiDesign.HeaderAppearance = Appearance45
        Me.gpbKessanshoHyoshiDesign.Location = New System.Drawing.Point(3, 203)
        Me.gpbKessanshoHyoshiDesign.Name = "gpbKessanshoHyoshiDesign"
        Me.gpbKessanshoHyoshiDesign.Size = New System.Drawing.Size(238, 240)
        Me.gpbKessanshoHyoshiDesign.TabIndex = 11
        Me.gpbKessanshoHyoshiDesign.Text = "表紙の罫線パターン"
        '
        'picKessanshoHyoshiDesign
        '
        Me.picKessanshoHyoshiDesign.BorderShadowColor = System.Drawing.Color.Empty
        Me.picKessanshoHyoshiDesign.BorderStyle = Infragistics.Win.UIElementBorderStyle.Inset
        Me.picKessanshoHyoshiDesign.Image = CType(resources.GetObject("picKessanshoHyoshiDesign.Image"), Object)
        Me.picKessanshoHyoshiDesign.Location = New System.Drawing.Point(55, 24)
        Me.picKessanshoHyoshiDesign.Name = "picKessanshoHyoshiDesign"
        Me.picKessanshoHyoshiDesign.Size = New System.Drawing.Size(126, 180)
        Me.picKessanshoHyoshiDesign.TabIndex = 5
        '
        'btnKessanshoHyoshiDesign
        '
        Me.btnKessanshoHyoshiDesign.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnKessanshoHyoshiDesign.Location = New System.Drawing.Point(55, 210)
        Me.btnKessanshoHyoshiDesign.Name = "btnKessanshoHyoshiDesign"
        Me.btnKessanshoHyoshiDesign.Size = New System.Drawing.Size(126, 25)
        Me.btnKessanshoHyoshiDesign.TabIndex = 25
        Me.btnKessanshoHyoshiDesign.Text = "デザイン選択"
        Me.btnKessanshoHyoshiDesign.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblKessanshoStyle
        '
        Me.lblKessanshoStyle.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKessanshoStyle.Location = New System.Drawing.Point(12, 29)
        Me.lblKessanshoStyle.Name = "lblKessanshoStyle"
        Me.lblKessanshoStyle.Size = New System.Drawing.Size(166, 20)
        Me.lblKessanshoStyle.TabIndex = 77
        Me.lblKessanshoStyle.Text = "<<決算書の様式>>"
        '
        'gpbHikakuKessanTaishoNendo
        '
        Me.gpbHikakuKessanTaishoNendo.Controls.Add(Me.optHikakuKessanTaishoNendo1)
        Me.gpbHikakuKessanTaishoNendo.Controls.Add(Me.optHikakuKessanTaishoNendo0)
        Me.gpbHikakuKessanTaishoNendo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance46.ForeColor = System.Drawing.Color.Blue
        Me.gpbHikakuKessanTaishoNendo.HeaderAppearance = Appearance46
        Me.gpbHikakuKessanTaishoNendo.Location = New System.Drawing.Point(18, 404)
        Me.gpbHikakuKessanTaishoNendo.Name = "gpbHikakuKessanTaishoNendo"
        Me.gpbHikakuKessanTaishoNendo.Size = New System.Drawing.Size(325, 52)
        Me.gpbHikakuKessanTaishoNendo.TabIndex = 5
        Me.gpbHikakuKessanTaishoNendo.Text = "比較する対象年度"
        '
        'optHikakuKessanTaishoNendo1
        '
        Me.optHikakuKessanTaishoNendo1.Location = New System.Drawing.Point(166, 24)
        Me.optHikakuKessanTaishoNendo1.Name = "optHikakuKessanTaishoNendo1"
        Me.optHikakuKessanTaishoNendo1.Size = New System.Drawing.Size(126, 20)
        Me.optHikakuKessanTaishoNendo1.TabIndex = 16
        Me.optHikakuKessanTaishoNendo1.Text = "前期と前々期"
        '
        'optHikakuKessanTaishoNendo0
        '
        Me.optHikakuKessanTaishoNendo0.Location = New System.Drawing.Point(16, 24)
        Me.optHikakuKessanTaishoNendo0.Name = "optHikakuKessanTaishoNendo0"
        Me.optHikakuKessanTaishoNendo0.Size = New System.Drawing.Size(95, 20)
        Me.optHikakuKessanTaishoNendo0.TabIndex = 15
        Me.optHikakuKessanTaishoNendo0.Text = "当期と前期"
        '
        'gpbHikakuKessanYoshiShuruiKbn
        '
        Me.gpbHikakuKessanYoshiShuruiKbn.Controls.Add(Me.optHikakuKessanYoshiShuruiKbn1)
        Me.gpbHikakuKessanYoshiShuruiKbn.Controls.Add(Me.optHikakuKessanYoshiShuruiKbn0)
        Me.gpbHikakuKessanYoshiShuruiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance47.ForeColor = System.Drawing.Color.Blue
        Me.gpbHikakuKessanYoshiShuruiKbn.HeaderAppearance = Appearance47
        Me.gpbHikakuKessanYoshiShuruiKbn.Location = New System.Drawing.Point(18, 50)
        Me.gpbHikakuKessanYoshiShuruiKbn.Name = "gpbHikakuKessanYoshiShuruiKbn"
        Me.gpbHikakuKessanYoshiShuruiKbn.Size = New System.Drawing.Size(325, 80)
        Me.gpbHikakuKessanYoshiShuruiKbn.TabIndex = 0
        Me.gpbHikakuKessanYoshiShuruiKbn.Text = "用紙の種類"
        '
        'optHikakuKessanYoshiShuruiKbn1
        '
        Me.optHikakuKessanYoshiShuruiKbn1.Location = New System.Drawing.Point(16, 50)
        Me.optHikakuKessanYoshiShuruiKbn1.Name = "optHikakuKessanYoshiShuruiKbn1"
        Me.optHikakuKessanYoshiShuruiKbn1.Size = New System.Drawing.Size(166, 20)
        Me.optHikakuKessanYoshiShuruiKbn1.TabIndex = 1
        Me.optHikakuKessanYoshiShuruiKbn1.Text = "比較決算書(全科目)"
        '
        'optHikakuKessanYoshiShuruiKbn0
        '
        Me.optHikakuKessanYoshiShuruiKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optHikakuKessanYoshiShuruiKbn0.Name = "optHikakuKessanYoshiShuruiKbn0"
        Me.optHikakuKessanYoshiShuruiKbn0.Size = New System.Drawing.Size(110, 20)
        Me.optHikakuKessanYoshiShuruiKbn0.TabIndex = 0
        Me.optHikakuKessanYoshiShuruiKbn0.Text = "比較決算書"
        '
        'gpbHikakuKessanKoseihiKbn
        '
        Me.gpbHikakuKessanKoseihiKbn.Controls.Add(Me.optHikakuKessanKoseihiKbn1)
        Me.gpbHikakuKessanKoseihiKbn.Controls.Add(Me.optHikakuKessanKoseihiKbn0)
        Me.gpbHikakuKessanKoseihiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance48.ForeColor = System.Drawing.Color.Blue
        Me.gpbHikakuKessanKoseihiKbn.HeaderAppearance = Appearance48
        Me.gpbHikakuKessanKoseihiKbn.Location = New System.Drawing.Point(18, 458)
        Me.gpbHikakuKessanKoseihiKbn.Name = "gpbHikakuKessanKoseihiKbn"
        Me.gpbHikakuKessanKoseihiKbn.Size = New System.Drawing.Size(325, 52)
        Me.gpbHikakuKessanKoseihiKbn.TabIndex = 6
        Me.gpbHikakuKessanKoseihiKbn.Text = "構成比"
        '
        'optHikakuKessanKoseihiKbn1
        '
        Me.optHikakuKessanKoseihiKbn1.Location = New System.Drawing.Point(166, 24)
        Me.optHikakuKessanKoseihiKbn1.Name = "optHikakuKessanKoseihiKbn1"
        Me.optHikakuKessanKoseihiKbn1.Size = New System.Drawing.Size(126, 20)
        Me.optHikakuKessanKoseihiKbn1.TabIndex = 18
        Me.optHikakuKessanKoseihiKbn1.Text = "出力しない"
        '
        'optHikakuKessanKoseihiKbn0
        '
        Me.optHikakuKessanKoseihiKbn0.Location = New System.Drawing.Point(16, 24)
        Me.optHikakuKessanKoseihiKbn0.Name = "optHikakuKessanKoseihiKbn0"
        Me.optHikakuKessanKoseihiKbn0.Size = New System.Drawing.Size(95, 20)
        Me.optHikakuKessanKoseihiKbn0.TabIndex = 17
        Me.optHikakuKessanKoseihiKbn0.Text = "出力する"
        '
        'gpbHikakuKessanSeizoGenkaKoseihiBunbo
        '
        Me.gpbHikakuKessanSeizoGenkaKoseihiBunbo.Controls.Add(Me.optHikakuKessanSeizoGenkaKoseihiBunbo0)
        Me.gpbHikakuKessanSeizoGenkaKoseihiBunbo.Controls.Add(Me.optHikakuKessanSeizoGenkaKoseihiBunbo1)
        Me.gpbHikakuKessanSeizoGenkaKoseihiBunbo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance49.ForeColor = System.Drawing.Color.Blue
        Me.gpbHikakuKessanSeizoGenkaKoseihiBunbo.HeaderAppearance = Appearance49
        Me.gpbHikakuKessanSeizoGenkaKoseihiBunbo.Location = New System.Drawing.Point(3, 3)
        Me.gpbHikakuKessanSeizoGenkaKoseihiBunbo.Name = "gpbHikakuKessanSeizoGenkaKoseihiBunbo"
        Me.gpbHikakuKessanSeizoGenkaKoseihiBunbo.Size = New System.Drawing.Size(238, 78)
        Me.gpbHikakuKessanSeizoGenkaKoseihiBunbo.TabIndex = 8
        Me.gpbHikakuKessanSeizoGenkaKoseihiBunbo.Text = "製造原価報告書の構成比の分母"
        '
        'optHikakuKessanSeizoGenkaKoseihiBunbo0
        '
        Me.optHikakuKessanSeizoGenkaKoseihiBunbo0.Location = New System.Drawing.Point(16, 24)
        Me.optHikakuKessanSeizoGenkaKoseihiBunbo0.Name = "optHikakuKessanSeizoGenkaKoseihiBunbo0"
        Me.optHikakuKessanSeizoGenkaKoseihiBunbo0.Size = New System.Drawing.Size(86, 20)
        Me.optHikakuKessanSeizoGenkaKoseihiBunbo0.TabIndex = 19
        Me.optHikakuKessanSeizoGenkaKoseihiBunbo0.Text = "売上高計"
        '
        'optHikakuKessanSeizoGenkaKoseihiBunbo1
        '
        Me.optHikakuKessanSeizoGenkaKoseihiBunbo1.Location = New System.Drawing.Point(16, 48)
        Me.optHikakuKessanSeizoGenkaKoseihiBunbo1.Name = "optHikakuKessanSeizoGenkaKoseihiBunbo1"
        Me.optHikakuKessanSeizoGenkaKoseihiBunbo1.Size = New System.Drawing.Size(179, 20)
        Me.optHikakuKessanSeizoGenkaKoseihiBunbo1.TabIndex = 20
        Me.optHikakuKessanSeizoGenkaKoseihiBunbo1.Text = "製造原価報告書合計"
        '
        'pnlSortOutputStyle
        '
        Me.pnlSortOutputStyle.Controls.Add(Me.gpbHikakuKessanSeizoGenkaKoseihiBunbo)
        Me.pnlSortOutputStyle.Controls.Add(Me.gpbKessanKaikeiJimushoHyoshiNameKbn)
        Me.pnlSortOutputStyle.Controls.Add(Me.gpbKessanHyoshiHyodaiPosKbn)
        Me.pnlSortOutputStyle.Controls.Add(Me.gpbKessanshoHyoshiDesign)
        Me.pnlSortOutputStyle.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.pnlSortOutputStyle.Location = New System.Drawing.Point(348, 50)
        Me.pnlSortOutputStyle.Name = "pnlSortOutputStyle"
        Me.pnlSortOutputStyle.Size = New System.Drawing.Size(247, 450)
        Me.pnlSortOutputStyle.TabIndex = 7
        '
        'frmZaiFw2KessanYoshikiSettei
        '
        Me.Controls.Add(Me.gpbHikakuKessanKoseihiKbn)
        Me.Controls.Add(Me.gpbHikakuKessanYoshiShuruiKbn)
        Me.Controls.Add(Me.gpbHikakuKessanTaishoNendo)
        Me.Controls.Add(Me.gpbKessanGensonSonshitsuRuikeigakuKbn)
        Me.Controls.Add(Me.gpbKessanChukiNumberKbn)
        Me.Controls.Add(Me.gpbKessanKaikeiJimushoNameKbn)
        Me.Controls.Add(Me.gpbKessanJigyoNendoKbn)
        Me.Controls.Add(Me.gpbKessanKomonsakiNameKbn)
        Me.Controls.Add(Me.gpbKessanChukiBesshiKbn)
        Me.Controls.Add(Me.lblChukiStyle)
        Me.Controls.Add(Me.lblKabunushiShihonKeisanshoStyle)
        Me.Controls.Add(Me.gpbKessanOutPutTypeKbn)
        Me.Controls.Add(Me.gpbKessanKoteiShisanKamokuKbn)
        Me.Controls.Add(Me.gpbKessanKashidaoreHikiatekinKbn)
        Me.Controls.Add(Me.gpbKessanGenkinYokinKbn)
        Me.Controls.Add(Me.gpbKessanYoshiShuruiKbn)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Controls.Add(Me.lblKessanshoStyle)
        Me.Controls.Add(Me.pnlSortOutputStyle)
        Me.Name = "frmZaiFw2KessanYoshikiSettei"
        Me.Controls.SetChildIndex(Me.pnlSortOutputStyle, 0)
        Me.Controls.SetChildIndex(Me.lblKessanshoStyle, 0)
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbKessanYoshiShuruiKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbKessanGenkinYokinKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbKessanKashidaoreHikiatekinKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbKessanKoteiShisanKamokuKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbKessanOutPutTypeKbn, 0)
        Me.Controls.SetChildIndex(Me.lblKabunushiShihonKeisanshoStyle, 0)
        Me.Controls.SetChildIndex(Me.lblChukiStyle, 0)
        Me.Controls.SetChildIndex(Me.gpbKessanChukiBesshiKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbKessanKomonsakiNameKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbKessanJigyoNendoKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbKessanKaikeiJimushoNameKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbKessanChukiNumberKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbKessanGensonSonshitsuRuikeigakuKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbHikakuKessanTaishoNendo, 0)
        Me.Controls.SetChildIndex(Me.gpbHikakuKessanYoshiShuruiKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbHikakuKessanKoseihiKbn, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        CType(Me.gpbKessanYoshiShuruiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKessanYoshiShuruiKbn.ResumeLayout(False)
        CType(Me.gpbKessanGenkinYokinKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKessanGenkinYokinKbn.ResumeLayout(False)
        CType(Me.gpbKessanKashidaoreHikiatekinKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKessanKashidaoreHikiatekinKbn.ResumeLayout(False)
        CType(Me.gpbKessanKoteiShisanKamokuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKessanKoteiShisanKamokuKbn.ResumeLayout(False)
        CType(Me.gpbKessanGensonSonshitsuRuikeigakuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKessanGensonSonshitsuRuikeigakuKbn.ResumeLayout(False)
        CType(Me.gpbKessanKaikeiJimushoHyoshiNameKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKessanKaikeiJimushoHyoshiNameKbn.ResumeLayout(False)
        CType(Me.gpbKessanHyoshiHyodaiPosKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKessanHyoshiHyodaiPosKbn.ResumeLayout(False)
        CType(Me.gpbKessanOutPutTypeKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKessanOutPutTypeKbn.ResumeLayout(False)
        CType(Me.gpbKessanChukiBesshiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKessanChukiBesshiKbn.ResumeLayout(False)
        CType(Me.gpbKessanKomonsakiNameKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKessanKomonsakiNameKbn.ResumeLayout(False)
        CType(Me.gpbKessanJigyoNendoKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKessanJigyoNendoKbn.ResumeLayout(False)
        CType(Me.gpbKessanKaikeiJimushoNameKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKessanKaikeiJimushoNameKbn.ResumeLayout(False)
        CType(Me.gpbKessanChukiNumberKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKessanChukiNumberKbn.ResumeLayout(False)
        CType(Me.gpbKessanshoHyoshiDesign, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKessanshoHyoshiDesign.ResumeLayout(False)
        CType(Me.gpbHikakuKessanTaishoNendo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbHikakuKessanTaishoNendo.ResumeLayout(False)
        CType(Me.gpbHikakuKessanYoshiShuruiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbHikakuKessanYoshiShuruiKbn.ResumeLayout(False)
        CType(Me.gpbHikakuKessanKoseihiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbHikakuKessanKoseihiKbn.ResumeLayout(False)
        CType(Me.gpbHikakuKessanSeizoGenkaKoseihiBunbo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbHikakuKessanSeizoGenkaKoseihiBunbo.ResumeLayout(False)
        Me.pnlSortOutputStyle.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Private WithEvents lblTitle As Framework.UI.JalnorexLabel
    Private WithEvents lblKessanshoStyle As Framework.UI.JalnorexLabel
    Private WithEvents gpbKessanYoshiShuruiKbn As Framework.UI.JalnorexGroupBox
    Private WithEvents optKessanYoshiShuruiKbn0 As Framework.UI.JalnorexRadioButton
    Private WithEvents optKessanYoshiShuruiKbn1 As Framework.UI.JalnorexRadioButton
    Private WithEvents optKessanYoshiShuruiKbn2 As Framework.UI.JalnorexRadioButton
    Private WithEvents optKessanYoshiShuruiKbn3 As Framework.UI.JalnorexRadioButton
    Private WithEvents gpbKessanGenkinYokinKbn As Framework.UI.JalnorexGroupBox
    Private WithEvents optKessanGenkinYokinKbn0 As Framework.UI.JalnorexRadioButton
    Private WithEvents optKessanGenkinYokinKbn1 As Framework.UI.JalnorexRadioButton
    Private WithEvents optKessanGenkinYokinKbn2 As Framework.UI.JalnorexRadioButton
    Private WithEvents gpbKessanKashidaoreHikiatekinKbn As Framework.UI.JalnorexGroupBox
    Private WithEvents optKessanKashidaoreHikiatekinKbn0 As Framework.UI.JalnorexRadioButton
    Private WithEvents optKessanKashidaoreHikiatekinKbn1 As Framework.UI.JalnorexRadioButton
    Private WithEvents optKessanKashidaoreHikiatekinKbn2 As Framework.UI.JalnorexRadioButton
    Private WithEvents gpbKessanKoteiShisanKamokuKbn As Framework.UI.JalnorexGroupBox
    Private WithEvents optKessanKoteiShisanKamokuKbn0 As Framework.UI.JalnorexRadioButton
    Private WithEvents optKessanKoteiShisanKamokuKbn1 As Framework.UI.JalnorexRadioButton
    Private WithEvents optKessanKoteiShisanKamokuKbn2 As Framework.UI.JalnorexRadioButton
    Private WithEvents gpbKessanGensonSonshitsuRuikeigakuKbn As Framework.UI.JalnorexGroupBox
    Private WithEvents uclKessanGensonSonshitsuRuikeigakuKbn As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents optKessanGensonSonshitsuRuikeigakuKbn0 As Framework.UI.JalnorexRadioButton
    Private WithEvents optKessanGensonSonshitsuRuikeigakuKbn1 As Framework.UI.JalnorexRadioButton
    Private WithEvents gpbHikakuKessanTaishoNendo As Framework.UI.JalnorexGroupBox
    Private WithEvents optHikakuKessanTaishoNendo0 As Framework.UI.JalnorexRadioButton
    Private WithEvents optHikakuKessanTaishoNendo1 As Framework.UI.JalnorexRadioButton
    Private WithEvents gpbKessanKaikeiJimushoHyoshiNameKbn As Framework.UI.JalnorexGroupBox
    Private WithEvents optKessanKaikeiJimushoHyoshiNameKbn0 As Framework.UI.JalnorexRadioButton
    Private WithEvents optKessanKaikeiJimushoHyoshiNameKbn1 As Framework.UI.JalnorexRadioButton
    Private WithEvents gpbKessanHyoshiHyodaiPosKbn As Framework.UI.JalnorexGroupBox
    Private WithEvents optKessanHyoshiHyodaiPosKbn0 As Framework.UI.JalnorexRadioButton
    Private WithEvents optKessanHyoshiHyodaiPosKbn1 As Framework.UI.JalnorexRadioButton
    Private WithEvents gpbKessanshoHyoshiDesign As Framework.UI.JalnorexGroupBox
    Private WithEvents picKessanshoHyoshiDesign As Framework.UI.JalnorexPictureBox
    Private WithEvents btnKessanshoHyoshiDesign As Framework.UI.JalnorexButton
    Private WithEvents lblKabunushiShihonKeisanshoStyle As Framework.UI.JalnorexLabel
    Private WithEvents gpbKessanOutPutTypeKbn As Framework.UI.JalnorexGroupBox
    Private WithEvents optKessanOutPutTypeKbn0 As Framework.UI.JalnorexRadioButton
    Private WithEvents optKessanOutPutTypeKbn1 As Framework.UI.JalnorexRadioButton
    Private WithEvents optKessanOutPutTypeKbn2 As Framework.UI.JalnorexRadioButton
    Private WithEvents lblChukiStyle As Framework.UI.JalnorexLabel
    Private WithEvents gpbKessanChukiBesshiKbn As Framework.UI.JalnorexGroupBox
    Private WithEvents optKessanChukiBesshiKbn0 As Framework.UI.JalnorexRadioButton
    Private WithEvents optKessanChukiBesshiKbn1 As Framework.UI.JalnorexRadioButton
    Private WithEvents gpbKessanKomonsakiNameKbn As Framework.UI.JalnorexGroupBox
    Private WithEvents optKessanKomonsakiNameKbn0 As Framework.UI.JalnorexRadioButton
    Private WithEvents optKessanKomonsakiNameKbn1 As Framework.UI.JalnorexRadioButton
    Private WithEvents gpbKessanJigyoNendoKbn As Framework.UI.JalnorexGroupBox
    Private WithEvents optKessanJigyoNendoKbn0 As Framework.UI.JalnorexRadioButton
    Private WithEvents optKessanJigyoNendoKbn1 As Framework.UI.JalnorexRadioButton
    Private WithEvents gpbKessanKaikeiJimushoNameKbn As Framework.UI.JalnorexGroupBox
    Private WithEvents optKessanKaikeiJimushoNameKbn0 As Framework.UI.JalnorexRadioButton
    Private WithEvents optKessanKaikeiJimushoNameKbn1 As Framework.UI.JalnorexRadioButton
    Private WithEvents gpbKessanChukiNumberKbn As Framework.UI.JalnorexGroupBox
    Private WithEvents optKessanChukiNumberKbn0 As Framework.UI.JalnorexRadioButton
    Private WithEvents optKessanChukiNumberKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclFixGuide As Framework.UI.JalnorexFixGuide
    Friend WithEvents gpbHikakuKessanYoshiShuruiKbn As Framework.UI.JalnorexGroupBox
    Friend WithEvents optHikakuKessanYoshiShuruiKbn1 As Framework.UI.JalnorexRadioButton
    Private WithEvents gpbHikakuKessanKoseihiKbn As Framework.UI.JalnorexGroupBox
    Private WithEvents optHikakuKessanKoseihiKbn1 As Framework.UI.JalnorexRadioButton
    Private WithEvents optHikakuKessanKoseihiKbn0 As Framework.UI.JalnorexRadioButton
    Private WithEvents gpbHikakuKessanSeizoGenkaKoseihiBunbo As Framework.UI.JalnorexGroupBox
    Private WithEvents optHikakuKessanSeizoGenkaKoseihiBunbo0 As Framework.UI.JalnorexRadioButton
    Private WithEvents optHikakuKessanSeizoGenkaKoseihiBunbo1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlSortOutputStyle As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents optHikakuKessanYoshiShuruiKbn0 As Framework.UI.JalnorexRadioButton
End Class
