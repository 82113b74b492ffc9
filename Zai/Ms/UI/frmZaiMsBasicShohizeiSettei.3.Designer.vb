Partial Class frmZaiMsBasicShohizeiSettei
    Inherits Jalnorex.Ixvorio.Framework.UI.TreePageBase2

    'メモ: 以下のプロシージャは Windows フォームデザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiMsBasicShohizeiSettei))
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Me.tabInvoceSettingTabPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.flpShohizeiSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexFlowLayoutPanel
        Me.gpbKazeiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.optKazeiKbn2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optKazeiKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optKazeiKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.gpbMenzeiShohizeiCalcKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.optMenzeiShohizeiCalcKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optMenzeiShohizeiCalcKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.gpbJigyobunruiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.optJigyobunruiKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optJigyobunruiKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.gpbJigyobunruiHohoKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.optJigyobunruiHohoKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optJigyobunruiHohoKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.gpbJigyoName = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.txtJigyoName6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtJigyoName5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtJigyoName4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtJigyoName3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtJigyoName2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtJigyoName1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.chkJigyoKbn6 = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.chkJigyoKbn5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.chkJigyoKbn4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.chkJigyoKbn3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.chkJigyoKbn2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.chkJigyoKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.gpbShiwakeKazeiCheck = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.optShiwakeKazeiCheckLevelKbn2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optShiwakeKazeiCheckLevelKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optShiwakeKazeiCheckLevelKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.gpbZeinukiOmitZeiShiwakeKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.optZeinukiOmitZeiShiwakeKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optZeinukiOmitZeiShiwakeKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.gpbDirectDebitKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.optDirectDebitKbn2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optDirectDebitKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optDirectDebitKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.gpbNenIkkatsuKeisanHoho = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.pnlNenIkkatsuKeisanHoho = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optNenIkkatsuKeisanHoho0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optNenIkkatsuKeisanHoho1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.pnlNenIkkatsuKeisanType = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optNenIkkatsuKeisanType0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optNenIkkatsuKeisanType1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.uclNenIkkatsuKeisanType = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclNenIkkatsuKeisanHoho = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.gpbShohizeiShoriHoho = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.optShohizeiShoriHoho1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optShohizeiShoriHoho2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optShohizeiShoriHoho0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.gpbShohizeiCalcMethodKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.chkShohizeigakuOutput = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.JalnorexPanel1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optShohizeiCalcMethodKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optShohizeiCalcMethodKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optShohizeiCalcMethodKbn3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optShohizeiCalcMethodKbn2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.gpbShirekojoAnbunKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.optShirekojoAnbunKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optShirekojoAnbunKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.gpbShohizeigakuHasuShori = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.optShohizeigakuHasuShori2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optShohizeigakuHasuShori1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optShohizeigakuHasuShori0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.pnlUriageRitsuAndTermNewTax = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.gpbKazeiUriageRitsu = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.txtKazeiUriageRitsu = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblKazeiUriageRitsuPercent = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.grpUseBeforeTermNewTax = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.optUseBeforeTermNewTax1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optUseBeforeTermNewTax0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.gpbInvoiceKeikasochi = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.chkUseKeikasochiKimatsu = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.chkUseKeikasochiOutSide = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.tabInvoceSettingTabPage2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.lblTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
        Me.tabInvoceSetting = New Jalnorex.Ixvorio.Framework.UI.JalnorexTabControl
        Me.tabInvoceSettingTabSharedPage = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.epdShohizeiCalcMethodKbn = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.tabInvoceSettingTabPage1.SuspendLayout()
        Me.flpShohizeiSettei.SuspendLayout()
        CType(Me.gpbKazeiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKazeiKbn.SuspendLayout()
        CType(Me.gpbMenzeiShohizeiCalcKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbMenzeiShohizeiCalcKbn.SuspendLayout()
        CType(Me.gpbJigyobunruiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbJigyobunruiKbn.SuspendLayout()
        CType(Me.gpbJigyobunruiHohoKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbJigyobunruiHohoKbn.SuspendLayout()
        CType(Me.gpbJigyoName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbJigyoName.SuspendLayout()
        CType(Me.txtJigyoName6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoName5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoName4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoName3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoName2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoName1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkJigyoKbn6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkJigyoKbn5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkJigyoKbn4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkJigyoKbn3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkJigyoKbn2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkJigyoKbn1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbShiwakeKazeiCheck, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShiwakeKazeiCheck.SuspendLayout()
        CType(Me.gpbZeinukiOmitZeiShiwakeKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbZeinukiOmitZeiShiwakeKbn.SuspendLayout()
        CType(Me.gpbDirectDebitKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbDirectDebitKbn.SuspendLayout()
        CType(Me.gpbNenIkkatsuKeisanHoho, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbNenIkkatsuKeisanHoho.SuspendLayout()
        Me.pnlNenIkkatsuKeisanHoho.SuspendLayout()
        Me.pnlNenIkkatsuKeisanType.SuspendLayout()
        CType(Me.gpbShohizeiShoriHoho, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShohizeiShoriHoho.SuspendLayout()
        CType(Me.gpbShohizeiCalcMethodKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShohizeiCalcMethodKbn.SuspendLayout()
        CType(Me.chkShohizeigakuOutput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.JalnorexPanel1.SuspendLayout()
        CType(Me.gpbShirekojoAnbunKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShirekojoAnbunKbn.SuspendLayout()
        CType(Me.gpbShohizeigakuHasuShori, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShohizeigakuHasuShori.SuspendLayout()
        Me.pnlUriageRitsuAndTermNewTax.SuspendLayout()
        CType(Me.gpbKazeiUriageRitsu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKazeiUriageRitsu.SuspendLayout()
        CType(Me.txtKazeiUriageRitsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpUseBeforeTermNewTax, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpUseBeforeTermNewTax.SuspendLayout()
        CType(Me.gpbInvoiceKeikasochi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbInvoiceKeikasochi.SuspendLayout()
        CType(Me.chkUseKeikasochiKimatsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUseKeikasochiOutSide, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabInvoceSetting, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabInvoceSetting.SuspendLayout()
        Me.tabInvoceSettingTabSharedPage.SuspendLayout()
        CType(Me.epdShohizeiCalcMethodKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.MoveShiftEnter = True
        Me.btnAffirmation.TabIndex = 1
        '
        'tabInvoceSettingTabPage1
        '
        Me.tabInvoceSettingTabPage1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tabInvoceSettingTabPage1.Controls.Add(Me.flpShohizeiSettei)
        Me.tabInvoceSettingTabPage1.Location = New System.Drawing.Point(2, 24)
        Me.tabInvoceSettingTabPage1.Name = "tabInvoceSettingTabPage1"
        Me.tabInvoceSettingTabPage1.Size = New System.Drawing.Size(820, 490)
        '
        'flpShohizeiSettei
        '
        Me.flpShohizeiSettei.Controls.Add(Me.gpbKazeiKbn)
        Me.flpShohizeiSettei.Controls.Add(Me.gpbMenzeiShohizeiCalcKbn)
        Me.flpShohizeiSettei.Controls.Add(Me.gpbJigyobunruiKbn)
        Me.flpShohizeiSettei.Controls.Add(Me.gpbJigyobunruiHohoKbn)
        Me.flpShohizeiSettei.Controls.Add(Me.gpbJigyoName)
        Me.flpShohizeiSettei.Controls.Add(Me.gpbShiwakeKazeiCheck)
        Me.flpShohizeiSettei.Controls.Add(Me.gpbZeinukiOmitZeiShiwakeKbn)
        Me.flpShohizeiSettei.Controls.Add(Me.gpbDirectDebitKbn)
        Me.flpShohizeiSettei.Controls.Add(Me.gpbNenIkkatsuKeisanHoho)
        Me.flpShohizeiSettei.Controls.Add(Me.gpbShohizeiShoriHoho)
        Me.flpShohizeiSettei.Controls.Add(Me.gpbShohizeiCalcMethodKbn)
        Me.flpShohizeiSettei.Controls.Add(Me.gpbShirekojoAnbunKbn)
        Me.flpShohizeiSettei.Controls.Add(Me.gpbShohizeigakuHasuShori)
        Me.flpShohizeiSettei.Controls.Add(Me.pnlUriageRitsuAndTermNewTax)
        Me.flpShohizeiSettei.Controls.Add(Me.gpbInvoiceKeikasochi)
        Me.flpShohizeiSettei.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.flpShohizeiSettei.Location = New System.Drawing.Point(3, 0)
        Me.flpShohizeiSettei.Name = "flpShohizeiSettei"
        Me.flpShohizeiSettei.Size = New System.Drawing.Size(817, 492)
        Me.flpShohizeiSettei.TabIndex = 0
        '
        'gpbKazeiKbn
        '
        Me.gpbKazeiKbn.Controls.Add(Me.optKazeiKbn2)
        Me.gpbKazeiKbn.Controls.Add(Me.optKazeiKbn1)
        Me.gpbKazeiKbn.Controls.Add(Me.optKazeiKbn0)
        Me.gpbKazeiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbKazeiKbn.HeaderAppearance = Appearance1
        Me.gpbKazeiKbn.Location = New System.Drawing.Point(3, 2)
        Me.gpbKazeiKbn.Margin = New System.Windows.Forms.Padding(3, 2, 10, 0)
        Me.gpbKazeiKbn.Name = "gpbKazeiKbn"
        Me.gpbKazeiKbn.Size = New System.Drawing.Size(344, 48)
        Me.gpbKazeiKbn.TabIndex = 0
        Me.gpbKazeiKbn.Text = "課税区分"
        '
        'optKazeiKbn2
        '
        Me.optKazeiKbn2.Location = New System.Drawing.Point(197, 21)
        Me.optKazeiKbn2.Name = "optKazeiKbn2"
        Me.optKazeiKbn2.Size = New System.Drawing.Size(104, 20)
        Me.optKazeiKbn2.TabIndex = 3
        Me.optKazeiKbn2.Text = "本則課税"
        '
        'optKazeiKbn1
        '
        Me.optKazeiKbn1.Location = New System.Drawing.Point(94, 21)
        Me.optKazeiKbn1.Name = "optKazeiKbn1"
        Me.optKazeiKbn1.Size = New System.Drawing.Size(90, 20)
        Me.optKazeiKbn1.TabIndex = 2
        Me.optKazeiKbn1.Text = "簡易課税"
        '
        'optKazeiKbn0
        '
        Me.optKazeiKbn0.Location = New System.Drawing.Point(16, 21)
        Me.optKazeiKbn0.Name = "optKazeiKbn0"
        Me.optKazeiKbn0.Size = New System.Drawing.Size(60, 20)
        Me.optKazeiKbn0.TabIndex = 1
        Me.optKazeiKbn0.Text = "免税"
        '
        'gpbMenzeiShohizeiCalcKbn
        '
        Me.gpbMenzeiShohizeiCalcKbn.Controls.Add(Me.optMenzeiShohizeiCalcKbn1)
        Me.gpbMenzeiShohizeiCalcKbn.Controls.Add(Me.optMenzeiShohizeiCalcKbn0)
        Me.gpbMenzeiShohizeiCalcKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpbMenzeiShohizeiCalcKbn.HeaderAppearance = Appearance2
        Me.gpbMenzeiShohizeiCalcKbn.Location = New System.Drawing.Point(3, 51)
        Me.gpbMenzeiShohizeiCalcKbn.Margin = New System.Windows.Forms.Padding(3, 1, 10, 0)
        Me.gpbMenzeiShohizeiCalcKbn.Name = "gpbMenzeiShohizeiCalcKbn"
        Me.gpbMenzeiShohizeiCalcKbn.Size = New System.Drawing.Size(344, 48)
        Me.gpbMenzeiShohizeiCalcKbn.TabIndex = 1
        Me.gpbMenzeiShohizeiCalcKbn.Text = "免税業者の消費税計算処理"
        '
        'optMenzeiShohizeiCalcKbn1
        '
        Me.optMenzeiShohizeiCalcKbn1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optMenzeiShohizeiCalcKbn1.Location = New System.Drawing.Point(144, 21)
        Me.optMenzeiShohizeiCalcKbn1.Name = "optMenzeiShohizeiCalcKbn1"
        Me.optMenzeiShohizeiCalcKbn1.Size = New System.Drawing.Size(60, 20)
        Me.optMenzeiShohizeiCalcKbn1.TabIndex = 2
        Me.optMenzeiShohizeiCalcKbn1.Text = "する"
        '
        'optMenzeiShohizeiCalcKbn0
        '
        Me.optMenzeiShohizeiCalcKbn0.Location = New System.Drawing.Point(16, 21)
        Me.optMenzeiShohizeiCalcKbn0.Name = "optMenzeiShohizeiCalcKbn0"
        Me.optMenzeiShohizeiCalcKbn0.Size = New System.Drawing.Size(80, 20)
        Me.optMenzeiShohizeiCalcKbn0.TabIndex = 1
        Me.optMenzeiShohizeiCalcKbn0.Text = "しない"
        '
        'gpbJigyobunruiKbn
        '
        Me.gpbJigyobunruiKbn.Controls.Add(Me.optJigyobunruiKbn1)
        Me.gpbJigyobunruiKbn.Controls.Add(Me.optJigyobunruiKbn0)
        Me.gpbJigyobunruiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance3.ForeColor = System.Drawing.Color.Blue
        Me.gpbJigyobunruiKbn.HeaderAppearance = Appearance3
        Me.gpbJigyobunruiKbn.Location = New System.Drawing.Point(3, 100)
        Me.gpbJigyobunruiKbn.Margin = New System.Windows.Forms.Padding(3, 1, 10, 0)
        Me.gpbJigyobunruiKbn.Name = "gpbJigyobunruiKbn"
        Me.gpbJigyobunruiKbn.Size = New System.Drawing.Size(344, 48)
        Me.gpbJigyobunruiKbn.TabIndex = 2
        Me.gpbJigyobunruiKbn.Text = "事業分類区分"
        '
        'optJigyobunruiKbn1
        '
        Me.optJigyobunruiKbn1.Location = New System.Drawing.Point(144, 21)
        Me.optJigyobunruiKbn1.Name = "optJigyobunruiKbn1"
        Me.optJigyobunruiKbn1.Size = New System.Drawing.Size(100, 20)
        Me.optJigyobunruiKbn1.TabIndex = 2
        Me.optJigyobunruiKbn1.Text = "分類する"
        '
        'optJigyobunruiKbn0
        '
        Me.optJigyobunruiKbn0.Location = New System.Drawing.Point(16, 21)
        Me.optJigyobunruiKbn0.Name = "optJigyobunruiKbn0"
        Me.optJigyobunruiKbn0.Size = New System.Drawing.Size(100, 20)
        Me.optJigyobunruiKbn0.TabIndex = 1
        Me.optJigyobunruiKbn0.Text = "分類しない"
        '
        'gpbJigyobunruiHohoKbn
        '
        Me.gpbJigyobunruiHohoKbn.Controls.Add(Me.optJigyobunruiHohoKbn1)
        Me.gpbJigyobunruiHohoKbn.Controls.Add(Me.optJigyobunruiHohoKbn0)
        Me.gpbJigyobunruiHohoKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance4.ForeColor = System.Drawing.Color.Blue
        Me.gpbJigyobunruiHohoKbn.HeaderAppearance = Appearance4
        Me.gpbJigyobunruiHohoKbn.Location = New System.Drawing.Point(3, 149)
        Me.gpbJigyobunruiHohoKbn.Margin = New System.Windows.Forms.Padding(3, 1, 10, 0)
        Me.gpbJigyobunruiHohoKbn.Name = "gpbJigyobunruiHohoKbn"
        Me.gpbJigyobunruiHohoKbn.Size = New System.Drawing.Size(344, 48)
        Me.gpbJigyobunruiHohoKbn.TabIndex = 3
        Me.gpbJigyobunruiHohoKbn.Text = "複数事業の分類方法"
        '
        'optJigyobunruiHohoKbn1
        '
        Me.optJigyobunruiHohoKbn1.Location = New System.Drawing.Point(176, 21)
        Me.optJigyobunruiHohoKbn1.Name = "optJigyobunruiHohoKbn1"
        Me.optJigyobunruiHohoKbn1.Size = New System.Drawing.Size(100, 20)
        Me.optJigyobunruiHohoKbn1.TabIndex = 2
        Me.optJigyobunruiHohoKbn1.Text = "部門で分類"
        '
        'optJigyobunruiHohoKbn0
        '
        Me.optJigyobunruiHohoKbn0.Location = New System.Drawing.Point(16, 21)
        Me.optJigyobunruiHohoKbn0.Name = "optJigyobunruiHohoKbn0"
        Me.optJigyobunruiHohoKbn0.Size = New System.Drawing.Size(136, 20)
        Me.optJigyobunruiHohoKbn0.TabIndex = 1
        Me.optJigyobunruiHohoKbn0.Text = "勘定・補助で分類"
        '
        'gpbJigyoName
        '
        Me.gpbJigyoName.Controls.Add(Me.txtJigyoName6)
        Me.gpbJigyoName.Controls.Add(Me.txtJigyoName5)
        Me.gpbJigyoName.Controls.Add(Me.txtJigyoName4)
        Me.gpbJigyoName.Controls.Add(Me.txtJigyoName3)
        Me.gpbJigyoName.Controls.Add(Me.txtJigyoName2)
        Me.gpbJigyoName.Controls.Add(Me.txtJigyoName1)
        Me.gpbJigyoName.Controls.Add(Me.chkJigyoKbn6)
        Me.gpbJigyoName.Controls.Add(Me.chkJigyoKbn5)
        Me.gpbJigyoName.Controls.Add(Me.chkJigyoKbn4)
        Me.gpbJigyoName.Controls.Add(Me.chkJigyoKbn3)
        Me.gpbJigyoName.Controls.Add(Me.chkJigyoKbn2)
        Me.gpbJigyoName.Controls.Add(Me.chkJigyoKbn1)
        Me.gpbJigyoName.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance5.ForeColor = System.Drawing.Color.Blue
        Me.gpbJigyoName.HeaderAppearance = Appearance5
        Me.gpbJigyoName.Location = New System.Drawing.Point(3, 198)
        Me.gpbJigyoName.Margin = New System.Windows.Forms.Padding(3, 1, 10, 0)
        Me.gpbJigyoName.Name = "gpbJigyoName"
        Me.gpbJigyoName.Size = New System.Drawing.Size(344, 155)
        Me.gpbJigyoName.TabIndex = 4
        Me.gpbJigyoName.Text = "事業名入力"
        '
        'txtJigyoName6
        '
        Me.txtJigyoName6.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoName6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoName6.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJigyoName6.Location = New System.Drawing.Point(167, 128)
        Me.txtJigyoName6.MaxLength = 20
        Me.txtJigyoName6.Name = "txtJigyoName6"
        Me.txtJigyoName6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoName6.Size = New System.Drawing.Size(170, 20)
        Me.txtJigyoName6.TabIndex = 12
        '
        'txtJigyoName5
        '
        Me.txtJigyoName5.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoName5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoName5.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJigyoName5.Location = New System.Drawing.Point(167, 106)
        Me.txtJigyoName5.MaxLength = 20
        Me.txtJigyoName5.Name = "txtJigyoName5"
        Me.txtJigyoName5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoName5.Size = New System.Drawing.Size(170, 20)
        Me.txtJigyoName5.TabIndex = 10
        '
        'txtJigyoName4
        '
        Me.txtJigyoName4.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoName4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoName4.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJigyoName4.Location = New System.Drawing.Point(167, 84)
        Me.txtJigyoName4.MaxLength = 20
        Me.txtJigyoName4.Name = "txtJigyoName4"
        Me.txtJigyoName4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoName4.Size = New System.Drawing.Size(170, 20)
        Me.txtJigyoName4.TabIndex = 8
        '
        'txtJigyoName3
        '
        Me.txtJigyoName3.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoName3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoName3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJigyoName3.Location = New System.Drawing.Point(167, 62)
        Me.txtJigyoName3.MaxLength = 20
        Me.txtJigyoName3.Name = "txtJigyoName3"
        Me.txtJigyoName3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoName3.Size = New System.Drawing.Size(170, 20)
        Me.txtJigyoName3.TabIndex = 6
        '
        'txtJigyoName2
        '
        Me.txtJigyoName2.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoName2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoName2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJigyoName2.Location = New System.Drawing.Point(167, 40)
        Me.txtJigyoName2.MaxLength = 20
        Me.txtJigyoName2.Name = "txtJigyoName2"
        Me.txtJigyoName2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoName2.Size = New System.Drawing.Size(170, 20)
        Me.txtJigyoName2.TabIndex = 4
        '
        'txtJigyoName1
        '
        Me.txtJigyoName1.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoName1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoName1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJigyoName1.Location = New System.Drawing.Point(167, 18)
        Me.txtJigyoName1.MaxLength = 20
        Me.txtJigyoName1.Name = "txtJigyoName1"
        Me.txtJigyoName1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoName1.Size = New System.Drawing.Size(170, 20)
        Me.txtJigyoName1.TabIndex = 2
        '
        'chkJigyoKbn6
        '
        Me.chkJigyoKbn6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkJigyoKbn6.Location = New System.Drawing.Point(16, 128)
        Me.chkJigyoKbn6.Name = "chkJigyoKbn6"
        Me.chkJigyoKbn6.Size = New System.Drawing.Size(160, 20)
        Me.chkJigyoKbn6.TabIndex = 11
        Me.chkJigyoKbn6.Text = "第六種事業　[40%]"
        '
        'chkJigyoKbn5
        '
        Me.chkJigyoKbn5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkJigyoKbn5.Location = New System.Drawing.Point(16, 106)
        Me.chkJigyoKbn5.Name = "chkJigyoKbn5"
        Me.chkJigyoKbn5.Size = New System.Drawing.Size(160, 20)
        Me.chkJigyoKbn5.TabIndex = 9
        Me.chkJigyoKbn5.Text = "第五種事業　[50%]"
        '
        'chkJigyoKbn4
        '
        Me.chkJigyoKbn4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkJigyoKbn4.Location = New System.Drawing.Point(16, 84)
        Me.chkJigyoKbn4.Name = "chkJigyoKbn4"
        Me.chkJigyoKbn4.Size = New System.Drawing.Size(160, 20)
        Me.chkJigyoKbn4.TabIndex = 7
        Me.chkJigyoKbn4.Text = "第四種事業　[60%]"
        '
        'chkJigyoKbn3
        '
        Me.chkJigyoKbn3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkJigyoKbn3.Location = New System.Drawing.Point(16, 62)
        Me.chkJigyoKbn3.Name = "chkJigyoKbn3"
        Me.chkJigyoKbn3.Size = New System.Drawing.Size(160, 20)
        Me.chkJigyoKbn3.TabIndex = 5
        Me.chkJigyoKbn3.Text = "第三種事業　[70%]"
        '
        'chkJigyoKbn2
        '
        Me.chkJigyoKbn2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkJigyoKbn2.Location = New System.Drawing.Point(16, 40)
        Me.chkJigyoKbn2.Name = "chkJigyoKbn2"
        Me.chkJigyoKbn2.Size = New System.Drawing.Size(160, 20)
        Me.chkJigyoKbn2.TabIndex = 3
        Me.chkJigyoKbn2.Text = "第二種事業　[80%]"
        '
        'chkJigyoKbn1
        '
        Me.chkJigyoKbn1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkJigyoKbn1.Location = New System.Drawing.Point(16, 18)
        Me.chkJigyoKbn1.Name = "chkJigyoKbn1"
        Me.chkJigyoKbn1.Size = New System.Drawing.Size(160, 20)
        Me.chkJigyoKbn1.TabIndex = 1
        Me.chkJigyoKbn1.Text = "第一種事業　[90%]"
        '
        'gpbShiwakeKazeiCheck
        '
        Me.gpbShiwakeKazeiCheck.Controls.Add(Me.optShiwakeKazeiCheckLevelKbn2)
        Me.gpbShiwakeKazeiCheck.Controls.Add(Me.optShiwakeKazeiCheckLevelKbn1)
        Me.gpbShiwakeKazeiCheck.Controls.Add(Me.optShiwakeKazeiCheckLevelKbn0)
        Me.gpbShiwakeKazeiCheck.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance6.ForeColor = System.Drawing.Color.Blue
        Me.gpbShiwakeKazeiCheck.HeaderAppearance = Appearance6
        Me.gpbShiwakeKazeiCheck.Location = New System.Drawing.Point(3, 354)
        Me.gpbShiwakeKazeiCheck.Margin = New System.Windows.Forms.Padding(3, 1, 10, 0)
        Me.gpbShiwakeKazeiCheck.Name = "gpbShiwakeKazeiCheck"
        Me.gpbShiwakeKazeiCheck.Size = New System.Drawing.Size(344, 82)
        Me.gpbShiwakeKazeiCheck.TabIndex = 5
        Me.gpbShiwakeKazeiCheck.Text = "仕訳課税区分と科目のチェック"
        '
        'optShiwakeKazeiCheckLevelKbn2
        '
        Me.optShiwakeKazeiCheckLevelKbn2.Location = New System.Drawing.Point(16, 59)
        Me.optShiwakeKazeiCheckLevelKbn2.Name = "optShiwakeKazeiCheckLevelKbn2"
        Me.optShiwakeKazeiCheckLevelKbn2.Size = New System.Drawing.Size(144, 19)
        Me.optShiwakeKazeiCheckLevelKbn2.TabIndex = 3
        Me.optShiwakeKazeiCheckLevelKbn2.Text = "すべてチェックしない"
        '
        'optShiwakeKazeiCheckLevelKbn1
        '
        Me.optShiwakeKazeiCheckLevelKbn1.Location = New System.Drawing.Point(16, 38)
        Me.optShiwakeKazeiCheckLevelKbn1.Name = "optShiwakeKazeiCheckLevelKbn1"
        Me.optShiwakeKazeiCheckLevelKbn1.Size = New System.Drawing.Size(321, 20)
        Me.optShiwakeKazeiCheckLevelKbn1.TabIndex = 2
        Me.optShiwakeKazeiCheckLevelKbn1.Text = "売上関連の課税区分（10～37）はチェックしない"
        '
        'optShiwakeKazeiCheckLevelKbn0
        '
        Me.optShiwakeKazeiCheckLevelKbn0.Location = New System.Drawing.Point(16, 18)
        Me.optShiwakeKazeiCheckLevelKbn0.Name = "optShiwakeKazeiCheckLevelKbn0"
        Me.optShiwakeKazeiCheckLevelKbn0.Size = New System.Drawing.Size(136, 19)
        Me.optShiwakeKazeiCheckLevelKbn0.TabIndex = 1
        Me.optShiwakeKazeiCheckLevelKbn0.Text = "チェックする（推奨）"
        '
        'gpbZeinukiOmitZeiShiwakeKbn
        '
        Me.gpbZeinukiOmitZeiShiwakeKbn.BackColorInternal = System.Drawing.Color.Transparent
        Me.gpbZeinukiOmitZeiShiwakeKbn.Controls.Add(Me.optZeinukiOmitZeiShiwakeKbn1)
        Me.gpbZeinukiOmitZeiShiwakeKbn.Controls.Add(Me.optZeinukiOmitZeiShiwakeKbn0)
        Me.gpbZeinukiOmitZeiShiwakeKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance7.ForeColor = System.Drawing.Color.Blue
        Me.gpbZeinukiOmitZeiShiwakeKbn.HeaderAppearance = Appearance7
        Me.gpbZeinukiOmitZeiShiwakeKbn.Location = New System.Drawing.Point(3, 437)
        Me.gpbZeinukiOmitZeiShiwakeKbn.Margin = New System.Windows.Forms.Padding(3, 1, 10, 0)
        Me.gpbZeinukiOmitZeiShiwakeKbn.Name = "gpbZeinukiOmitZeiShiwakeKbn"
        Me.gpbZeinukiOmitZeiShiwakeKbn.Size = New System.Drawing.Size(344, 48)
        Me.gpbZeinukiOmitZeiShiwakeKbn.TabIndex = 6
        Me.gpbZeinukiOmitZeiShiwakeKbn.Text = "税抜仕訳の入力方法"
        '
        'optZeinukiOmitZeiShiwakeKbn1
        '
        Me.optZeinukiOmitZeiShiwakeKbn1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optZeinukiOmitZeiShiwakeKbn1.Location = New System.Drawing.Point(184, 20)
        Me.optZeinukiOmitZeiShiwakeKbn1.Name = "optZeinukiOmitZeiShiwakeKbn1"
        Me.optZeinukiOmitZeiShiwakeKbn1.Size = New System.Drawing.Size(158, 20)
        Me.optZeinukiOmitZeiShiwakeKbn1.TabIndex = 1
        Me.optZeinukiOmitZeiShiwakeKbn1.Text = "税額仕訳入力を省略"
        '
        'optZeinukiOmitZeiShiwakeKbn0
        '
        Me.optZeinukiOmitZeiShiwakeKbn0.Location = New System.Drawing.Point(15, 20)
        Me.optZeinukiOmitZeiShiwakeKbn0.Name = "optZeinukiOmitZeiShiwakeKbn0"
        Me.optZeinukiOmitZeiShiwakeKbn0.Size = New System.Drawing.Size(161, 20)
        Me.optZeinukiOmitZeiShiwakeKbn0.TabIndex = 0
        Me.optZeinukiOmitZeiShiwakeKbn0.Text = "税額を別仕訳で入力"
        '
        'gpbDirectDebitKbn
        '
        Me.gpbDirectDebitKbn.BackColorInternal = System.Drawing.Color.Transparent
        Me.gpbDirectDebitKbn.Controls.Add(Me.optDirectDebitKbn2)
        Me.gpbDirectDebitKbn.Controls.Add(Me.optDirectDebitKbn1)
        Me.gpbDirectDebitKbn.Controls.Add(Me.optDirectDebitKbn0)
        Me.gpbDirectDebitKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance8.ForeColor = System.Drawing.Color.Blue
        Me.gpbDirectDebitKbn.HeaderAppearance = Appearance8
        Me.gpbDirectDebitKbn.Location = New System.Drawing.Point(360, 2)
        Me.gpbDirectDebitKbn.Margin = New System.Windows.Forms.Padding(3, 2, 25, 0)
        Me.gpbDirectDebitKbn.Name = "gpbDirectDebitKbn"
        Me.gpbDirectDebitKbn.Size = New System.Drawing.Size(457, 48)
        Me.gpbDirectDebitKbn.TabIndex = 7
        Me.gpbDirectDebitKbn.Text = "自動振替"
        '
        'optDirectDebitKbn2
        '
        Me.optDirectDebitKbn2.Location = New System.Drawing.Point(252, 21)
        Me.optDirectDebitKbn2.Name = "optDirectDebitKbn2"
        Me.optDirectDebitKbn2.Size = New System.Drawing.Size(104, 20)
        Me.optDirectDebitKbn2.TabIndex = 3
        Me.optDirectDebitKbn2.Text = "年一括振替"
        '
        'optDirectDebitKbn1
        '
        Me.optDirectDebitKbn1.Location = New System.Drawing.Point(132, 21)
        Me.optDirectDebitKbn1.Name = "optDirectDebitKbn1"
        Me.optDirectDebitKbn1.Size = New System.Drawing.Size(104, 20)
        Me.optDirectDebitKbn1.TabIndex = 2
        Me.optDirectDebitKbn1.Text = "個別振替"
        '
        'optDirectDebitKbn0
        '
        Me.optDirectDebitKbn0.Location = New System.Drawing.Point(16, 21)
        Me.optDirectDebitKbn0.Name = "optDirectDebitKbn0"
        Me.optDirectDebitKbn0.Size = New System.Drawing.Size(104, 20)
        Me.optDirectDebitKbn0.TabIndex = 1
        Me.optDirectDebitKbn0.Text = "振替しない"
        '
        'gpbNenIkkatsuKeisanHoho
        '
        Me.gpbNenIkkatsuKeisanHoho.BackColorInternal = System.Drawing.Color.Transparent
        Me.gpbNenIkkatsuKeisanHoho.Controls.Add(Me.pnlNenIkkatsuKeisanHoho)
        Me.gpbNenIkkatsuKeisanHoho.Controls.Add(Me.pnlNenIkkatsuKeisanType)
        Me.gpbNenIkkatsuKeisanHoho.Controls.Add(Me.uclNenIkkatsuKeisanType)
        Me.gpbNenIkkatsuKeisanHoho.Controls.Add(Me.uclNenIkkatsuKeisanHoho)
        Me.gpbNenIkkatsuKeisanHoho.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance9.ForeColor = System.Drawing.Color.Blue
        Me.gpbNenIkkatsuKeisanHoho.HeaderAppearance = Appearance9
        Me.gpbNenIkkatsuKeisanHoho.Location = New System.Drawing.Point(360, 51)
        Me.gpbNenIkkatsuKeisanHoho.Margin = New System.Windows.Forms.Padding(3, 1, 25, 0)
        Me.gpbNenIkkatsuKeisanHoho.Name = "gpbNenIkkatsuKeisanHoho"
        Me.gpbNenIkkatsuKeisanHoho.Size = New System.Drawing.Size(457, 76)
        Me.gpbNenIkkatsuKeisanHoho.TabIndex = 8
        Me.gpbNenIkkatsuKeisanHoho.Text = "年一括振替計算方法"
        '
        'pnlNenIkkatsuKeisanHoho
        '
        Me.pnlNenIkkatsuKeisanHoho.Controls.Add(Me.optNenIkkatsuKeisanHoho0)
        Me.pnlNenIkkatsuKeisanHoho.Controls.Add(Me.optNenIkkatsuKeisanHoho1)
        Me.pnlNenIkkatsuKeisanHoho.Location = New System.Drawing.Point(127, 49)
        Me.pnlNenIkkatsuKeisanHoho.Name = "pnlNenIkkatsuKeisanHoho"
        Me.pnlNenIkkatsuKeisanHoho.Size = New System.Drawing.Size(232, 23)
        Me.pnlNenIkkatsuKeisanHoho.TabIndex = 1
        '
        'optNenIkkatsuKeisanHoho0
        '
        Me.optNenIkkatsuKeisanHoho0.Location = New System.Drawing.Point(3, 0)
        Me.optNenIkkatsuKeisanHoho0.Name = "optNenIkkatsuKeisanHoho0"
        Me.optNenIkkatsuKeisanHoho0.Size = New System.Drawing.Size(60, 20)
        Me.optNenIkkatsuKeisanHoho0.TabIndex = 0
        Me.optNenIkkatsuKeisanHoho0.Text = "手動"
        '
        'optNenIkkatsuKeisanHoho1
        '
        Me.optNenIkkatsuKeisanHoho1.Location = New System.Drawing.Point(119, 2)
        Me.optNenIkkatsuKeisanHoho1.Name = "optNenIkkatsuKeisanHoho1"
        Me.optNenIkkatsuKeisanHoho1.Size = New System.Drawing.Size(60, 20)
        Me.optNenIkkatsuKeisanHoho1.TabIndex = 1
        Me.optNenIkkatsuKeisanHoho1.Text = "自動"
        '
        'pnlNenIkkatsuKeisanType
        '
        Me.pnlNenIkkatsuKeisanType.Controls.Add(Me.optNenIkkatsuKeisanType0)
        Me.pnlNenIkkatsuKeisanType.Controls.Add(Me.optNenIkkatsuKeisanType1)
        Me.pnlNenIkkatsuKeisanType.Location = New System.Drawing.Point(127, 22)
        Me.pnlNenIkkatsuKeisanType.Name = "pnlNenIkkatsuKeisanType"
        Me.pnlNenIkkatsuKeisanType.Size = New System.Drawing.Size(232, 23)
        Me.pnlNenIkkatsuKeisanType.TabIndex = 0
        '
        'optNenIkkatsuKeisanType0
        '
        Me.optNenIkkatsuKeisanType0.Location = New System.Drawing.Point(3, 1)
        Me.optNenIkkatsuKeisanType0.Name = "optNenIkkatsuKeisanType0"
        Me.optNenIkkatsuKeisanType0.Size = New System.Drawing.Size(86, 20)
        Me.optNenIkkatsuKeisanType0.TabIndex = 0
        Me.optNenIkkatsuKeisanType0.Text = "割戻計算"
        '
        'optNenIkkatsuKeisanType1
        '
        Me.optNenIkkatsuKeisanType1.Location = New System.Drawing.Point(119, 1)
        Me.optNenIkkatsuKeisanType1.Name = "optNenIkkatsuKeisanType1"
        Me.optNenIkkatsuKeisanType1.Size = New System.Drawing.Size(91, 20)
        Me.optNenIkkatsuKeisanType1.TabIndex = 1
        Me.optNenIkkatsuKeisanType1.Text = "積上計算"
        '
        'uclNenIkkatsuKeisanType
        '
        Me.uclNenIkkatsuKeisanType.Location = New System.Drawing.Point(16, 21)
        Me.uclNenIkkatsuKeisanType.Name = "uclNenIkkatsuKeisanType"
        Me.uclNenIkkatsuKeisanType.Size = New System.Drawing.Size(104, 24)
        Me.uclNenIkkatsuKeisanType.TabIndex = 4
        Me.uclNenIkkatsuKeisanType.TabStop = False
        Me.uclNenIkkatsuKeisanType.Text = "計算方法"
        '
        'uclNenIkkatsuKeisanHoho
        '
        Me.uclNenIkkatsuKeisanHoho.Location = New System.Drawing.Point(16, 46)
        Me.uclNenIkkatsuKeisanHoho.Name = "uclNenIkkatsuKeisanHoho"
        Me.uclNenIkkatsuKeisanHoho.Size = New System.Drawing.Size(104, 24)
        Me.uclNenIkkatsuKeisanHoho.TabIndex = 3
        Me.uclNenIkkatsuKeisanHoho.TabStop = False
        Me.uclNenIkkatsuKeisanHoho.Text = "計算タイミング"
        '
        'gpbShohizeiShoriHoho
        '
        Me.gpbShohizeiShoriHoho.BackColorInternal = System.Drawing.Color.Transparent
        Me.gpbShohizeiShoriHoho.Controls.Add(Me.optShohizeiShoriHoho1)
        Me.gpbShohizeiShoriHoho.Controls.Add(Me.optShohizeiShoriHoho2)
        Me.gpbShohizeiShoriHoho.Controls.Add(Me.optShohizeiShoriHoho0)
        Me.gpbShohizeiShoriHoho.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance10.ForeColor = System.Drawing.Color.Blue
        Me.gpbShohizeiShoriHoho.HeaderAppearance = Appearance10
        Me.gpbShohizeiShoriHoho.Location = New System.Drawing.Point(360, 128)
        Me.gpbShohizeiShoriHoho.Margin = New System.Windows.Forms.Padding(3, 1, 25, 0)
        Me.gpbShohizeiShoriHoho.Name = "gpbShohizeiShoriHoho"
        Me.gpbShohizeiShoriHoho.Size = New System.Drawing.Size(457, 48)
        Me.gpbShohizeiShoriHoho.TabIndex = 9
        Me.gpbShohizeiShoriHoho.Text = "入力方式"
        '
        'optShohizeiShoriHoho1
        '
        Me.optShohizeiShoriHoho1.Location = New System.Drawing.Point(132, 21)
        Me.optShohizeiShoriHoho1.Name = "optShohizeiShoriHoho1"
        Me.optShohizeiShoriHoho1.Size = New System.Drawing.Size(104, 20)
        Me.optShohizeiShoriHoho1.TabIndex = 2
        Me.optShohizeiShoriHoho1.Text = "税込み方式"
        '
        'optShohizeiShoriHoho2
        '
        Me.optShohizeiShoriHoho2.Location = New System.Drawing.Point(252, 21)
        Me.optShohizeiShoriHoho2.Name = "optShohizeiShoriHoho2"
        Me.optShohizeiShoriHoho2.Size = New System.Drawing.Size(88, 20)
        Me.optShohizeiShoriHoho2.TabIndex = 3
        Me.optShohizeiShoriHoho2.Text = "併用方式"
        '
        'optShohizeiShoriHoho0
        '
        Me.optShohizeiShoriHoho0.Location = New System.Drawing.Point(16, 21)
        Me.optShohizeiShoriHoho0.Name = "optShohizeiShoriHoho0"
        Me.optShohizeiShoriHoho0.Size = New System.Drawing.Size(96, 20)
        Me.optShohizeiShoriHoho0.TabIndex = 1
        Me.optShohizeiShoriHoho0.Text = "税抜き方式"
        '
        'gpbShohizeiCalcMethodKbn
        '
        Me.gpbShohizeiCalcMethodKbn.BackColorInternal = System.Drawing.Color.Transparent
        Me.gpbShohizeiCalcMethodKbn.Controls.Add(Me.chkShohizeigakuOutput)
        Me.gpbShohizeiCalcMethodKbn.Controls.Add(Me.JalnorexPanel1)
        Me.gpbShohizeiCalcMethodKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance11.ForeColor = System.Drawing.Color.Blue
        Me.gpbShohizeiCalcMethodKbn.HeaderAppearance = Appearance11
        Me.gpbShohizeiCalcMethodKbn.Location = New System.Drawing.Point(360, 177)
        Me.gpbShohizeiCalcMethodKbn.Margin = New System.Windows.Forms.Padding(3, 1, 25, 0)
        Me.gpbShohizeiCalcMethodKbn.Name = "gpbShohizeiCalcMethodKbn"
        Me.gpbShohizeiCalcMethodKbn.Size = New System.Drawing.Size(458, 96)
        Me.gpbShohizeiCalcMethodKbn.TabIndex = 10
        Me.gpbShohizeiCalcMethodKbn.Text = "消費税の算出方法"
        '
        'chkShohizeigakuOutput
        '
        Me.chkShohizeigakuOutput.Checked = True
        Me.chkShohizeigakuOutput.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkShohizeigakuOutput.Location = New System.Drawing.Point(32, 70)
        Me.chkShohizeigakuOutput.Name = "chkShohizeigakuOutput"
        Me.chkShohizeigakuOutput.Size = New System.Drawing.Size(250, 20)
        Me.chkShohizeigakuOutput.TabIndex = 6
        Me.chkShohizeigakuOutput.Text = "帳簿での消費税額を下段に出力する"
        '
        'JalnorexPanel1
        '
        Me.JalnorexPanel1.Controls.Add(Me.optShohizeiCalcMethodKbn0)
        Me.JalnorexPanel1.Controls.Add(Me.optShohizeiCalcMethodKbn1)
        Me.JalnorexPanel1.Controls.Add(Me.optShohizeiCalcMethodKbn3)
        Me.JalnorexPanel1.Controls.Add(Me.optShohizeiCalcMethodKbn2)
        Me.JalnorexPanel1.Location = New System.Drawing.Point(16, 21)
        Me.JalnorexPanel1.Name = "JalnorexPanel1"
        Me.JalnorexPanel1.Size = New System.Drawing.Size(436, 46)
        Me.JalnorexPanel1.TabIndex = 5
        '
        'optShohizeiCalcMethodKbn0
        '
        Me.optShohizeiCalcMethodKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optShohizeiCalcMethodKbn0.Name = "optShohizeiCalcMethodKbn0"
        Me.optShohizeiCalcMethodKbn0.Size = New System.Drawing.Size(115, 20)
        Me.optShohizeiCalcMethodKbn0.TabIndex = 1
        Me.optShohizeiCalcMethodKbn0.Text = "積上計算方式"
        '
        'optShohizeiCalcMethodKbn1
        '
        Me.optShohizeiCalcMethodKbn1.Location = New System.Drawing.Point(121, 0)
        Me.optShohizeiCalcMethodKbn1.Name = "optShohizeiCalcMethodKbn1"
        Me.optShohizeiCalcMethodKbn1.Size = New System.Drawing.Size(310, 20)
        Me.optShohizeiCalcMethodKbn1.TabIndex = 2
        Me.optShohizeiCalcMethodKbn1.Text = "売上：積上計算方式 ／ 仕入：割戻計算方式"
        Me.optShohizeiCalcMethodKbn1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'optShohizeiCalcMethodKbn3
        '
        Me.optShohizeiCalcMethodKbn3.Location = New System.Drawing.Point(121, 24)
        Me.optShohizeiCalcMethodKbn3.Name = "optShohizeiCalcMethodKbn3"
        Me.optShohizeiCalcMethodKbn3.Size = New System.Drawing.Size(310, 20)
        Me.optShohizeiCalcMethodKbn3.TabIndex = 4
        Me.optShohizeiCalcMethodKbn3.Text = "売上：割戻計算方式 ／ 仕入：積上計算方式"
        '
        'optShohizeiCalcMethodKbn2
        '
        Me.optShohizeiCalcMethodKbn2.Location = New System.Drawing.Point(0, 24)
        Me.optShohizeiCalcMethodKbn2.Name = "optShohizeiCalcMethodKbn2"
        Me.optShohizeiCalcMethodKbn2.Size = New System.Drawing.Size(115, 20)
        Me.optShohizeiCalcMethodKbn2.TabIndex = 3
        Me.optShohizeiCalcMethodKbn2.Text = "割戻計算方式"
        '
        'gpbShirekojoAnbunKbn
        '
        Me.gpbShirekojoAnbunKbn.BackColorInternal = System.Drawing.Color.Transparent
        Me.gpbShirekojoAnbunKbn.Controls.Add(Me.optShirekojoAnbunKbn1)
        Me.gpbShirekojoAnbunKbn.Controls.Add(Me.optShirekojoAnbunKbn0)
        Me.gpbShirekojoAnbunKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance12.ForeColor = System.Drawing.Color.Blue
        Me.gpbShirekojoAnbunKbn.HeaderAppearance = Appearance12
        Me.gpbShirekojoAnbunKbn.Location = New System.Drawing.Point(360, 274)
        Me.gpbShirekojoAnbunKbn.Margin = New System.Windows.Forms.Padding(3, 1, 25, 0)
        Me.gpbShirekojoAnbunKbn.Name = "gpbShirekojoAnbunKbn"
        Me.gpbShirekojoAnbunKbn.Size = New System.Drawing.Size(457, 48)
        Me.gpbShirekojoAnbunKbn.TabIndex = 11
        Me.gpbShirekojoAnbunKbn.Text = "仕入控除の按分区分"
        '
        'optShirekojoAnbunKbn1
        '
        Me.optShirekojoAnbunKbn1.Location = New System.Drawing.Point(189, 21)
        Me.optShirekojoAnbunKbn1.Name = "optShirekojoAnbunKbn1"
        Me.optShirekojoAnbunKbn1.Size = New System.Drawing.Size(130, 20)
        Me.optShirekojoAnbunKbn1.TabIndex = 2
        Me.optShirekojoAnbunKbn1.Text = "個別対応方式"
        '
        'optShirekojoAnbunKbn0
        '
        Me.optShirekojoAnbunKbn0.Location = New System.Drawing.Point(16, 21)
        Me.optShirekojoAnbunKbn0.Name = "optShirekojoAnbunKbn0"
        Me.optShirekojoAnbunKbn0.Size = New System.Drawing.Size(144, 20)
        Me.optShirekojoAnbunKbn0.TabIndex = 1
        Me.optShirekojoAnbunKbn0.Text = "一括比例配分方式"
        '
        'gpbShohizeigakuHasuShori
        '
        Me.gpbShohizeigakuHasuShori.BackColorInternal = System.Drawing.Color.Transparent
        Me.gpbShohizeigakuHasuShori.Controls.Add(Me.optShohizeigakuHasuShori2)
        Me.gpbShohizeigakuHasuShori.Controls.Add(Me.optShohizeigakuHasuShori1)
        Me.gpbShohizeigakuHasuShori.Controls.Add(Me.optShohizeigakuHasuShori0)
        Me.gpbShohizeigakuHasuShori.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance13.ForeColor = System.Drawing.Color.Blue
        Me.gpbShohizeigakuHasuShori.HeaderAppearance = Appearance13
        Me.gpbShohizeigakuHasuShori.Location = New System.Drawing.Point(360, 323)
        Me.gpbShohizeigakuHasuShori.Margin = New System.Windows.Forms.Padding(3, 1, 25, 0)
        Me.gpbShohizeigakuHasuShori.Name = "gpbShohizeigakuHasuShori"
        Me.gpbShohizeigakuHasuShori.Size = New System.Drawing.Size(457, 48)
        Me.gpbShohizeigakuHasuShori.TabIndex = 12
        Me.gpbShohizeigakuHasuShori.Text = "消費税額端数処理"
        '
        'optShohizeigakuHasuShori2
        '
        Me.optShohizeigakuHasuShori2.Location = New System.Drawing.Point(252, 21)
        Me.optShohizeigakuHasuShori2.Name = "optShohizeigakuHasuShori2"
        Me.optShohizeigakuHasuShori2.Size = New System.Drawing.Size(85, 20)
        Me.optShohizeigakuHasuShori2.TabIndex = 3
        Me.optShohizeigakuHasuShori2.Text = "四捨五入"
        '
        'optShohizeigakuHasuShori1
        '
        Me.optShohizeigakuHasuShori1.Location = New System.Drawing.Point(132, 21)
        Me.optShohizeigakuHasuShori1.Name = "optShohizeigakuHasuShori1"
        Me.optShohizeigakuHasuShori1.Size = New System.Drawing.Size(96, 20)
        Me.optShohizeigakuHasuShori1.TabIndex = 2
        Me.optShohizeigakuHasuShori1.Text = "切り上げ"
        '
        'optShohizeigakuHasuShori0
        '
        Me.optShohizeigakuHasuShori0.Location = New System.Drawing.Point(16, 21)
        Me.optShohizeigakuHasuShori0.Name = "optShohizeigakuHasuShori0"
        Me.optShohizeigakuHasuShori0.Size = New System.Drawing.Size(88, 20)
        Me.optShohizeigakuHasuShori0.TabIndex = 1
        Me.optShohizeigakuHasuShori0.Text = "切り捨て"
        '
        'pnlUriageRitsuAndTermNewTax
        '
        Me.pnlUriageRitsuAndTermNewTax.Controls.Add(Me.gpbKazeiUriageRitsu)
        Me.pnlUriageRitsuAndTermNewTax.Controls.Add(Me.grpUseBeforeTermNewTax)
        Me.pnlUriageRitsuAndTermNewTax.Location = New System.Drawing.Point(360, 372)
        Me.pnlUriageRitsuAndTermNewTax.Margin = New System.Windows.Forms.Padding(3, 1, 25, 0)
        Me.pnlUriageRitsuAndTermNewTax.Name = "pnlUriageRitsuAndTermNewTax"
        Me.pnlUriageRitsuAndTermNewTax.Size = New System.Drawing.Size(458, 47)
        Me.pnlUriageRitsuAndTermNewTax.TabIndex = 15
        '
        'gpbKazeiUriageRitsu
        '
        Me.gpbKazeiUriageRitsu.BackColorInternal = System.Drawing.Color.Transparent
        Me.gpbKazeiUriageRitsu.Controls.Add(Me.txtKazeiUriageRitsu)
        Me.gpbKazeiUriageRitsu.Controls.Add(Me.lblKazeiUriageRitsuPercent)
        Me.gpbKazeiUriageRitsu.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance14.ForeColor = System.Drawing.Color.Blue
        Me.gpbKazeiUriageRitsu.HeaderAppearance = Appearance14
        Me.gpbKazeiUriageRitsu.Location = New System.Drawing.Point(0, 0)
        Me.gpbKazeiUriageRitsu.Margin = New System.Windows.Forms.Padding(0)
        Me.gpbKazeiUriageRitsu.Name = "gpbKazeiUriageRitsu"
        Me.gpbKazeiUriageRitsu.Size = New System.Drawing.Size(228, 48)
        Me.gpbKazeiUriageRitsu.TabIndex = 13
        Me.gpbKazeiUriageRitsu.Text = "課税売上割合に準ずる割合"
        '
        'txtKazeiUriageRitsu
        '
        Me.txtKazeiUriageRitsu.BackColor = System.Drawing.Color.White
        Me.txtKazeiUriageRitsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageRitsu.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiUriageRitsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.00", "", "", "-", "", "0.00", "0.00")
        Me.txtKazeiUriageRitsu.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageRitsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriageRitsu.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#0.00", "", "", "-", "", "0.00", "0.00")
        Me.txtKazeiUriageRitsu.Location = New System.Drawing.Point(32, 21)
        Me.txtKazeiUriageRitsu.MaxValue = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.txtKazeiUriageRitsu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageRitsu.Name = "txtKazeiUriageRitsu"
        Me.txtKazeiUriageRitsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiUriageRitsu.Size = New System.Drawing.Size(56, 20)
        Me.txtKazeiUriageRitsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageRitsu.TabIndex = 1
        Me.txtKazeiUriageRitsu.Value = Nothing
        '
        'lblKazeiUriageRitsuPercent
        '
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblKazeiUriageRitsuPercent.Appearance = Appearance15
        Me.lblKazeiUriageRitsuPercent.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKazeiUriageRitsuPercent.Location = New System.Drawing.Point(95, 22)
        Me.lblKazeiUriageRitsuPercent.Name = "lblKazeiUriageRitsuPercent"
        Me.lblKazeiUriageRitsuPercent.Size = New System.Drawing.Size(24, 20)
        Me.lblKazeiUriageRitsuPercent.TabIndex = 2
        Me.lblKazeiUriageRitsuPercent.Text = "％"
        '
        'grpUseBeforeTermNewTax
        '
        Me.grpUseBeforeTermNewTax.BackColorInternal = System.Drawing.Color.Transparent
        Me.grpUseBeforeTermNewTax.Controls.Add(Me.optUseBeforeTermNewTax1)
        Me.grpUseBeforeTermNewTax.Controls.Add(Me.optUseBeforeTermNewTax0)
        Me.grpUseBeforeTermNewTax.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance16.ForeColor = System.Drawing.Color.Blue
        Me.grpUseBeforeTermNewTax.HeaderAppearance = Appearance16
        Me.grpUseBeforeTermNewTax.Location = New System.Drawing.Point(235, 0)
        Me.grpUseBeforeTermNewTax.Margin = New System.Windows.Forms.Padding(0)
        Me.grpUseBeforeTermNewTax.Name = "grpUseBeforeTermNewTax"
        Me.grpUseBeforeTermNewTax.Size = New System.Drawing.Size(222, 48)
        Me.grpUseBeforeTermNewTax.TabIndex = 14
        Me.grpUseBeforeTermNewTax.Text = "施行日前の新税率使用設定"
        '
        'optUseBeforeTermNewTax1
        '
        Me.optUseBeforeTermNewTax1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optUseBeforeTermNewTax1.Location = New System.Drawing.Point(118, 20)
        Me.optUseBeforeTermNewTax1.Name = "optUseBeforeTermNewTax1"
        Me.optUseBeforeTermNewTax1.Size = New System.Drawing.Size(84, 20)
        Me.optUseBeforeTermNewTax1.TabIndex = 1
        Me.optUseBeforeTermNewTax1.Text = "使用する"
        '
        'optUseBeforeTermNewTax0
        '
        Me.optUseBeforeTermNewTax0.Location = New System.Drawing.Point(15, 20)
        Me.optUseBeforeTermNewTax0.Name = "optUseBeforeTermNewTax0"
        Me.optUseBeforeTermNewTax0.Size = New System.Drawing.Size(97, 20)
        Me.optUseBeforeTermNewTax0.TabIndex = 0
        Me.optUseBeforeTermNewTax0.Text = "使用しない"
        '
        'gpbInvoiceKeikasochi
        '
        Me.gpbInvoiceKeikasochi.BackColorInternal = System.Drawing.Color.Transparent
        Me.gpbInvoiceKeikasochi.Controls.Add(Me.chkUseKeikasochiKimatsu)
        Me.gpbInvoiceKeikasochi.Controls.Add(Me.chkUseKeikasochiOutSide)
        Me.gpbInvoiceKeikasochi.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance17.ForeColor = System.Drawing.Color.Blue
        Me.gpbInvoiceKeikasochi.HeaderAppearance = Appearance17
        Me.gpbInvoiceKeikasochi.Location = New System.Drawing.Point(360, 420)
        Me.gpbInvoiceKeikasochi.Margin = New System.Windows.Forms.Padding(3, 1, 25, 0)
        Me.gpbInvoiceKeikasochi.Name = "gpbInvoiceKeikasochi"
        Me.gpbInvoiceKeikasochi.Size = New System.Drawing.Size(457, 65)
        Me.gpbInvoiceKeikasochi.TabIndex = 16
        Me.gpbInvoiceKeikasochi.Text = "適格請求書等保存方式 - 仕入税額控除の経過措置の設定"
        '
        'chkUseKeikasochiKimatsu
        '
        Me.chkUseKeikasochiKimatsu.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkUseKeikasochiKimatsu.Location = New System.Drawing.Point(16, 41)
        Me.chkUseKeikasochiKimatsu.Name = "chkUseKeikasochiKimatsu"
        Me.chkUseKeikasochiKimatsu.Size = New System.Drawing.Size(349, 20)
        Me.chkUseKeikasochiKimatsu.TabIndex = 3
        Me.chkUseKeikasochiKimatsu.Text = "経過措置の税額を期末振替する請求区分を使用する"
        '
        'chkUseKeikasochiOutSide
        '
        Me.chkUseKeikasochiOutSide.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkUseKeikasochiOutSide.Location = New System.Drawing.Point(16, 22)
        Me.chkUseKeikasochiOutSide.Name = "chkUseKeikasochiOutSide"
        Me.chkUseKeikasochiOutSide.Size = New System.Drawing.Size(321, 20)
        Me.chkUseKeikasochiOutSide.TabIndex = 2
        Me.chkUseKeikasochiOutSide.Text = "経過措置の終了後も値引・返品等で使用する"
        '
        'tabInvoceSettingTabPage2
        '
        Me.tabInvoceSettingTabPage2.Location = New System.Drawing.Point(-10000, -10000)
        Me.tabInvoceSettingTabPage2.Name = "tabInvoceSettingTabPage2"
        Me.tabInvoceSettingTabPage2.Size = New System.Drawing.Size(820, 490)
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(128, 20)
        Me.lblTitle.TabIndex = 61
        Me.lblTitle.Text = "消費税処理設定"
        '
        'uclFixGuide
        '
        Me.uclFixGuide.ContentBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uclFixGuide.ContentBorderColor = System.Drawing.Color.Empty
        Me.uclFixGuide.FixGuideExclusionControlNames = CType(resources.GetObject("uclFixGuide.FixGuideExclusionControlNames"), System.Collections.Generic.List(Of String))
        Me.uclFixGuide.FixGuideFont = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclFixGuide.FixGuideString = ""
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 520)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
        Me.uclFixGuide.TabIndex = 2
        Me.uclFixGuide.TabStop = False
        '
        'tabInvoceSetting
        '
        Appearance18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.tabInvoceSetting.ActiveTabAppearance = Appearance18
        Me.tabInvoceSetting.Controls.Add(Me.tabInvoceSettingTabSharedPage)
        Me.tabInvoceSetting.Controls.Add(Me.tabInvoceSettingTabPage1)
        Me.tabInvoceSetting.Controls.Add(Me.tabInvoceSettingTabPage2)
        Me.tabInvoceSetting.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tabInvoceSetting.Location = New System.Drawing.Point(12, 4)
        Me.tabInvoceSetting.Name = "tabInvoceSetting"
        Me.tabInvoceSetting.SharedControls.AddRange(New System.Windows.Forms.Control() {Me.flpShohizeiSettei})
        Me.tabInvoceSetting.SharedControlsPage = Me.tabInvoceSettingTabSharedPage
        Me.tabInvoceSetting.Size = New System.Drawing.Size(824, 516)
        Me.tabInvoceSetting.TabIndex = 0
        Me.tabInvoceSetting.TabOrientation = CType(2, Infragistics.Win.UltraWinTabs.TabOrientation)
        UltraTab1.Key = "After"
        UltraTab1.TabPage = Me.tabInvoceSettingTabPage1
        UltraTab1.Text = "適格請求書発行事業者後"
        UltraTab2.Key = "Before"
        UltraTab2.TabPage = Me.tabInvoceSettingTabPage2
        UltraTab2.Text = "適格請求書発行事業者前"
        Me.tabInvoceSetting.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2})
        Me.tabInvoceSetting.TabStop = False
        Me.tabInvoceSetting.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.tabInvoceSetting.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tabInvoceSettingTabSharedPage
        '
        Me.tabInvoceSettingTabSharedPage.Controls.Add(Me.flpShohizeiSettei)
        Me.tabInvoceSettingTabSharedPage.Location = New System.Drawing.Point(-10000, -10000)
        Me.tabInvoceSettingTabSharedPage.Name = "tabInvoceSettingTabSharedPage"
        Me.tabInvoceSettingTabSharedPage.Size = New System.Drawing.Size(820, 490)
        '
        'epdShohizeiCalcMethodKbn
        '
        Me.epdShohizeiCalcMethodKbn.ContainerControl = Me
        '
        'frmZaiMsBasicShohizeiSettei
        '
        Me.Controls.Add(Me.uclFixGuide)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.tabInvoceSetting)
        Me.Name = "frmZaiMsBasicShohizeiSettei"
        Me.Controls.SetChildIndex(Me.tabInvoceSetting, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.tabInvoceSettingTabPage1.ResumeLayout(False)
        Me.flpShohizeiSettei.ResumeLayout(False)
        CType(Me.gpbKazeiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKazeiKbn.ResumeLayout(False)
        CType(Me.gpbMenzeiShohizeiCalcKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbMenzeiShohizeiCalcKbn.ResumeLayout(False)
        CType(Me.gpbJigyobunruiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbJigyobunruiKbn.ResumeLayout(False)
        CType(Me.gpbJigyobunruiHohoKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbJigyobunruiHohoKbn.ResumeLayout(False)
        CType(Me.gpbJigyoName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbJigyoName.ResumeLayout(False)
        CType(Me.txtJigyoName6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoName5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoName4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoName3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoName2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoName1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkJigyoKbn6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkJigyoKbn5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkJigyoKbn4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkJigyoKbn3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkJigyoKbn2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkJigyoKbn1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbShiwakeKazeiCheck, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShiwakeKazeiCheck.ResumeLayout(False)
        CType(Me.gpbZeinukiOmitZeiShiwakeKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbZeinukiOmitZeiShiwakeKbn.ResumeLayout(False)
        CType(Me.gpbDirectDebitKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbDirectDebitKbn.ResumeLayout(False)
        CType(Me.gpbNenIkkatsuKeisanHoho, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbNenIkkatsuKeisanHoho.ResumeLayout(False)
        Me.pnlNenIkkatsuKeisanHoho.ResumeLayout(False)
        Me.pnlNenIkkatsuKeisanType.ResumeLayout(False)
        CType(Me.gpbShohizeiShoriHoho, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShohizeiShoriHoho.ResumeLayout(False)
        CType(Me.gpbShohizeiCalcMethodKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShohizeiCalcMethodKbn.ResumeLayout(False)
        CType(Me.chkShohizeigakuOutput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JalnorexPanel1.ResumeLayout(False)
        CType(Me.gpbShirekojoAnbunKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShirekojoAnbunKbn.ResumeLayout(False)
        CType(Me.gpbShohizeigakuHasuShori, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShohizeigakuHasuShori.ResumeLayout(False)
        Me.pnlUriageRitsuAndTermNewTax.ResumeLayout(False)
        CType(Me.gpbKazeiUriageRitsu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKazeiUriageRitsu.ResumeLayout(False)
        CType(Me.txtKazeiUriageRitsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpUseBeforeTermNewTax, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpUseBeforeTermNewTax.ResumeLayout(False)
        CType(Me.gpbInvoiceKeikasochi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbInvoiceKeikasochi.ResumeLayout(False)
        CType(Me.chkUseKeikasochiKimatsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUseKeikasochiOutSide, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabInvoceSetting, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabInvoceSetting.ResumeLayout(False)
        Me.tabInvoceSettingTabSharedPage.ResumeLayout(False)
        CType(Me.epdShohizeiCalcMethodKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
