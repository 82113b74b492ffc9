Partial Class frmZaiSwZaimu2InputSettei
    Inherits jalnorex.Ixvorio.Zai.fw.UI.frmZaiFwFormBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance128 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.gpbBasicItem = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.pnlTanitsuTekiyoInputSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optTanitsuTekiyoInputSettei2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclTanitsuTekiyoInputSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optTanitsuTekiyoInputSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optTanitsuTekiyoInputSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.pnlTanitsuKashiBumonInputSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.uclTanitsuKashiBumonInputSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optTanitsuKashiBumonInputSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optTanitsuKashiBumonInputSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.pnlTanitsuKashiHojoInputSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.uclTanitsuKashiHojoInputSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optTanitsuKashiHojoInputSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optTanitsuKashiHojoInputSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.pnlTanitsuKashiKamokuInputSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.uclTanitsuKashiKamokuInputSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optTanitsuKashiKamokuInputSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optTanitsuKashiKamokuInputSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.pnlTanitsuKariBumonInputSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.uclTanitsuKariBumonInputSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optTanitsuKariBumonInputSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optTanitsuKariBumonInputSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.pnlTanitsuKariHojoInputSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.uclTanitsuKariHojoInputSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optTanitsuKariHojoInputSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optTanitsuKariHojoInputSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.pnlTanitsuKariKamokuInputSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.uclTanitsuKariKamokuInputSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optTanitsuKariKamokuInputSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optTanitsuKariKamokuInputSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.pnlTanitsuDayInputSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.uclTanitsuDayInputSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optTanitsuDayInputSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optTanitsuDayInputSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.pnlTanitsuMonthInputSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.uclTanitsuMonthInputSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optTanitsuMonthInputSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optTanitsuMonthInputSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.pnlTanitsuDenpyoNumberInputSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.uclTanitsuDenpyoNumberInputSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optTanitsuDenpyoNumberInputSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optTanitsuDenpyoNumberInputSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.gpbKariSyohizeiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.pnlTanitsuKariSeikyuKbnInputSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.uclTanitsuKariSeikyuKbnInputSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optTanitsuKariSeikyuKbnInputSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optTanitsuKariSeikyuKbnInputSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.pnlTanitsuKariZeiritsuKbnInputSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.uclTanitsuKariZeiritsuKbnInputSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optTanitsuKariZeiritsuKbnInputSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optTanitsuKariZeiritsuKbnInputSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.pnlTanitsuKariKazeiKbnInputSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.uclTanitsuKariKazeiKbnInputSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optTanitsuKariKazeiKbnInputSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optTanitsuKariKazeiKbnInputSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.pnlTanitsuKariInputKbnInputSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.uclTanitsuKariInputKbnInputSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optTanitsuKariInputKbnInputSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optTanitsuKariInputKbnInputSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.gpbKashiSyohizeiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.pnlTanitsuKashiSeikyuKbnInputSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.uclTanitsuKashiSeikyuKbnInputSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optTanitsuKashiSeikyuKbnInputSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optTanitsuKashiSeikyuKbnInputSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.pnlTanitsuKashiZeiritsuKbnInputSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.uclTanitsuKashiZeiritsuKbnInputSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optTanitsuKashiZeiritsuKbnInputSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optTanitsuKashiZeiritsuKbnInputSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.pnlTanitsuKashiKazeiKbnInputSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.uclTanitsuKashiKazeiKbnInputSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optTanitsuKashiKazeiKbnInputSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optTanitsuKashiKazeiKbnInputSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.pnlTanitsuKashiInputKbnInputSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.uclTanitsuKashiInputKbnInputSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optTanitsuKashiInputKbnInputSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optTanitsuKashiInputKbnInputSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.gpbShienInfo = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.pnlTanitsuKakuninMarkInputSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.uclTanitsuKakuninMarkInputSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optTanitsuKakuninMarkInputSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optTanitsuKakuninMarkInputSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.pnlTanitsuFusenInputSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.uclTanitsuFusenInputSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optTanitsuFusenInputSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optTanitsuFusenInputSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.pnlTanitsuKakuchoTekiyoInputSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.uclTanitsuKakuchoTekiyoInputSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optTanitsuKakuchoTekiyoInputSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optTanitsuKakuchoTekiyoInputSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.pnlTanitsuNaibuTorihikiInputSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.uclTanitsuNaibuTorihikiInputSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optTanitsuNaibuTorihikiInputSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optTanitsuNaibuTorihikiInputSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.btnClear = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.lblShiwakeDenpyoInputImage = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlShiwakeDenpyoInputImage = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblAdditionalInfoInput = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.linKashi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblAdditionalInfo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.linKari = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblInputKakuninMark = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblInputFusen = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblInputKakuchoTekiyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblInputTekiyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblInputKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblInputKashiSeikyuKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblInputKashiKazeiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblInputKashiZeiritsuKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblInputKashiInputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblInputKariSeikyuKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblInputKariKazeiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblInputKariZeiritsuKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblInputKariInputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblInputKashiBumonCode = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblInputKashiHojoCode = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblInputKashiKamokuCode = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblInputKessanKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblInputDeleteKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblInputKashiHojoHyojiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblInputKashiKamokuHyojiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblInputKariHojoHyojiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblInputKariKamokuHyojiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblInputKariBumonCode = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblInputKariHojoCode = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblInputKariKamokuCode = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblInputNaibuTorihikiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblInputDenpyoDateDay = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblInputDenpyoDateMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.linShohizeiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblNaibuTorihikiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.linBox = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.lblDenpyoNumber = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKari = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblDenpyoDateDay = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKariInputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKariBumon = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblTekiyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblDenpyoDateMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKashiInputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKashi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKashiZeiritsuKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKariSeikyuKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKashiBumon = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKashiSeikyuKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKashiKazeiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKariKazeiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKariZeiritsuKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblSyohizeiGaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKakuchoTekiyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFusen = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKakuninMark = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblDeleteKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKessanKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblInputDenpyoNumber = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblInputShohizeiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblInputSyohizeiGaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        CType(Me.gpbBasicItem, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbBasicItem.SuspendLayout()
        Me.pnlTanitsuTekiyoInputSettei.SuspendLayout()
        Me.pnlTanitsuKashiBumonInputSettei.SuspendLayout()
        Me.pnlTanitsuKashiHojoInputSettei.SuspendLayout()
        Me.pnlTanitsuKashiKamokuInputSettei.SuspendLayout()
        Me.pnlTanitsuKariBumonInputSettei.SuspendLayout()
        Me.pnlTanitsuKariHojoInputSettei.SuspendLayout()
        Me.pnlTanitsuKariKamokuInputSettei.SuspendLayout()
        Me.pnlTanitsuDayInputSettei.SuspendLayout()
        Me.pnlTanitsuMonthInputSettei.SuspendLayout()
        Me.pnlTanitsuDenpyoNumberInputSettei.SuspendLayout()
        CType(Me.gpbKariSyohizeiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKariSyohizeiKbn.SuspendLayout()
        Me.pnlTanitsuKariSeikyuKbnInputSettei.SuspendLayout()
        Me.pnlTanitsuKariZeiritsuKbnInputSettei.SuspendLayout()
        Me.pnlTanitsuKariKazeiKbnInputSettei.SuspendLayout()
        Me.pnlTanitsuKariInputKbnInputSettei.SuspendLayout()
        CType(Me.gpbKashiSyohizeiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKashiSyohizeiKbn.SuspendLayout()
        Me.pnlTanitsuKashiSeikyuKbnInputSettei.SuspendLayout()
        Me.pnlTanitsuKashiZeiritsuKbnInputSettei.SuspendLayout()
        Me.pnlTanitsuKashiKazeiKbnInputSettei.SuspendLayout()
        Me.pnlTanitsuKashiInputKbnInputSettei.SuspendLayout()
        CType(Me.gpbShienInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShienInfo.SuspendLayout()
        Me.pnlTanitsuKakuninMarkInputSettei.SuspendLayout()
        Me.pnlTanitsuFusenInputSettei.SuspendLayout()
        Me.pnlTanitsuKakuchoTekiyoInputSettei.SuspendLayout()
        Me.pnlTanitsuNaibuTorihikiInputSettei.SuspendLayout()
        Me.pnlShiwakeDenpyoInputImage.SuspendLayout()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "確認へ"
        Me.uclBaseFunction.SF12KeyText = ""
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.Location = New System.Drawing.Point(910, 588)
        Me.btnBaseAffirmation.TabIndex = 45
        '
        'uclBaseFixGuide
        '
        Me.uclBaseFixGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uclBaseFixGuide.Dock = System.Windows.Forms.DockStyle.None
        Me.uclBaseFixGuide.Location = New System.Drawing.Point(0, 566)
        '
        'gpbBasicItem
        '
        Me.gpbBasicItem.Controls.Add(Me.pnlTanitsuTekiyoInputSettei)
        Me.gpbBasicItem.Controls.Add(Me.pnlTanitsuKashiBumonInputSettei)
        Me.gpbBasicItem.Controls.Add(Me.pnlTanitsuKashiHojoInputSettei)
        Me.gpbBasicItem.Controls.Add(Me.pnlTanitsuKashiKamokuInputSettei)
        Me.gpbBasicItem.Controls.Add(Me.pnlTanitsuKariBumonInputSettei)
        Me.gpbBasicItem.Controls.Add(Me.pnlTanitsuKariHojoInputSettei)
        Me.gpbBasicItem.Controls.Add(Me.pnlTanitsuKariKamokuInputSettei)
        Me.gpbBasicItem.Controls.Add(Me.pnlTanitsuDayInputSettei)
        Me.gpbBasicItem.Controls.Add(Me.pnlTanitsuMonthInputSettei)
        Me.gpbBasicItem.Controls.Add(Me.pnlTanitsuDenpyoNumberInputSettei)
        Me.gpbBasicItem.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearance52.ForeColor = System.Drawing.Color.Blue
        Me.gpbBasicItem.HeaderAppearance = appearance52
        Me.gpbBasicItem.Location = New System.Drawing.Point(16, 48)
        Me.gpbBasicItem.Name = "gpbBasicItem"
        Me.gpbBasicItem.Size = New System.Drawing.Size(432, 272)
        Me.gpbBasicItem.TabIndex = 1
        Me.gpbBasicItem.Text = "基本項目"
        '
        'pnlTanitsuTekiyoInputSettei
        '
        Me.pnlTanitsuTekiyoInputSettei.Controls.Add(Me.optTanitsuTekiyoInputSettei2)
        Me.pnlTanitsuTekiyoInputSettei.Controls.Add(Me.uclTanitsuTekiyoInputSettei)
        Me.pnlTanitsuTekiyoInputSettei.Controls.Add(Me.optTanitsuTekiyoInputSettei0)
        Me.pnlTanitsuTekiyoInputSettei.Controls.Add(Me.optTanitsuTekiyoInputSettei1)
        Me.pnlTanitsuTekiyoInputSettei.Location = New System.Drawing.Point(16, 240)
        Me.pnlTanitsuTekiyoInputSettei.Name = "pnlTanitsuTekiyoInputSettei"
        Me.pnlTanitsuTekiyoInputSettei.Size = New System.Drawing.Size(392, 20)
        Me.pnlTanitsuTekiyoInputSettei.TabIndex = 10
        '
        'optTanitsuTekiyoInputSettei2
        '
        Me.optTanitsuTekiyoInputSettei2.Location = New System.Drawing.Point(288, 0)
        Me.optTanitsuTekiyoInputSettei2.Name = "optTanitsuTekiyoInputSettei2"
        Me.optTanitsuTekiyoInputSettei2.Size = New System.Drawing.Size(96, 20)
        Me.optTanitsuTekiyoInputSettei2.TabIndex = 4
        Me.optTanitsuTekiyoInputSettei2.Text = "ｽｷｯﾌﾟ項目"
        '
        'uclTanitsuTekiyoInputSettei
        '
        Me.uclTanitsuTekiyoInputSettei.Location = New System.Drawing.Point(0, 0)
        Me.uclTanitsuTekiyoInputSettei.Name = "uclTanitsuTekiyoInputSettei"
        Me.uclTanitsuTekiyoInputSettei.Size = New System.Drawing.Size(88, 20)
        Me.uclTanitsuTekiyoInputSettei.TabIndex = 1
        Me.uclTanitsuTekiyoInputSettei.TabStop = False
        Me.uclTanitsuTekiyoInputSettei.Text = "摘要"
        '
        'optTanitsuTekiyoInputSettei0
        '
        Me.optTanitsuTekiyoInputSettei0.Checked = True
        Me.optTanitsuTekiyoInputSettei0.Location = New System.Drawing.Point(96, 0)
        Me.optTanitsuTekiyoInputSettei0.Name = "optTanitsuTekiyoInputSettei0"
        Me.optTanitsuTekiyoInputSettei0.Size = New System.Drawing.Size(88, 20)
        Me.optTanitsuTekiyoInputSettei0.TabIndex = 2
        Me.optTanitsuTekiyoInputSettei0.TabStop = True
        Me.optTanitsuTekiyoInputSettei0.Text = "入力項目"
        '
        'optTanitsuTekiyoInputSettei1
        '
        Me.optTanitsuTekiyoInputSettei1.Location = New System.Drawing.Point(192, 0)
        Me.optTanitsuTekiyoInputSettei1.Name = "optTanitsuTekiyoInputSettei1"
        Me.optTanitsuTekiyoInputSettei1.Size = New System.Drawing.Size(88, 20)
        Me.optTanitsuTekiyoInputSettei1.TabIndex = 3
        Me.optTanitsuTekiyoInputSettei1.Text = "固定ｺﾋﾟｰ"
        '
        'pnlTanitsuKashiBumonInputSettei
        '
        Me.pnlTanitsuKashiBumonInputSettei.Controls.Add(Me.uclTanitsuKashiBumonInputSettei)
        Me.pnlTanitsuKashiBumonInputSettei.Controls.Add(Me.optTanitsuKashiBumonInputSettei0)
        Me.pnlTanitsuKashiBumonInputSettei.Controls.Add(Me.optTanitsuKashiBumonInputSettei1)
        Me.pnlTanitsuKashiBumonInputSettei.Location = New System.Drawing.Point(16, 216)
        Me.pnlTanitsuKashiBumonInputSettei.Name = "pnlTanitsuKashiBumonInputSettei"
        Me.pnlTanitsuKashiBumonInputSettei.Size = New System.Drawing.Size(392, 20)
        Me.pnlTanitsuKashiBumonInputSettei.TabIndex = 9
        '
        'uclTanitsuKashiBumonInputSettei
        '
        Me.uclTanitsuKashiBumonInputSettei.Location = New System.Drawing.Point(0, 0)
        Me.uclTanitsuKashiBumonInputSettei.Name = "uclTanitsuKashiBumonInputSettei"
        Me.uclTanitsuKashiBumonInputSettei.Size = New System.Drawing.Size(88, 20)
        Me.uclTanitsuKashiBumonInputSettei.TabIndex = 1
        Me.uclTanitsuKashiBumonInputSettei.TabStop = False
        Me.uclTanitsuKashiBumonInputSettei.Text = "貸方部門"
        '
        'optTanitsuKashiBumonInputSettei0
        '
        Me.optTanitsuKashiBumonInputSettei0.Checked = True
        Me.optTanitsuKashiBumonInputSettei0.Location = New System.Drawing.Point(96, 0)
        Me.optTanitsuKashiBumonInputSettei0.Name = "optTanitsuKashiBumonInputSettei0"
        Me.optTanitsuKashiBumonInputSettei0.Size = New System.Drawing.Size(88, 20)
        Me.optTanitsuKashiBumonInputSettei0.TabIndex = 2
        Me.optTanitsuKashiBumonInputSettei0.TabStop = True
        Me.optTanitsuKashiBumonInputSettei0.Text = "入力項目"
        '
        'optTanitsuKashiBumonInputSettei1
        '
        Me.optTanitsuKashiBumonInputSettei1.Location = New System.Drawing.Point(192, 0)
        Me.optTanitsuKashiBumonInputSettei1.Name = "optTanitsuKashiBumonInputSettei1"
        Me.optTanitsuKashiBumonInputSettei1.Size = New System.Drawing.Size(88, 20)
        Me.optTanitsuKashiBumonInputSettei1.TabIndex = 3
        Me.optTanitsuKashiBumonInputSettei1.Text = "固定ｺﾋﾟｰ"
        '
        'pnlTanitsuKashiHojoInputSettei
        '
        Me.pnlTanitsuKashiHojoInputSettei.Controls.Add(Me.uclTanitsuKashiHojoInputSettei)
        Me.pnlTanitsuKashiHojoInputSettei.Controls.Add(Me.optTanitsuKashiHojoInputSettei0)
        Me.pnlTanitsuKashiHojoInputSettei.Controls.Add(Me.optTanitsuKashiHojoInputSettei1)
        Me.pnlTanitsuKashiHojoInputSettei.Location = New System.Drawing.Point(16, 192)
        Me.pnlTanitsuKashiHojoInputSettei.Name = "pnlTanitsuKashiHojoInputSettei"
        Me.pnlTanitsuKashiHojoInputSettei.Size = New System.Drawing.Size(392, 20)
        Me.pnlTanitsuKashiHojoInputSettei.TabIndex = 8
        '
        'uclTanitsuKashiHojoInputSettei
        '
        Me.uclTanitsuKashiHojoInputSettei.Location = New System.Drawing.Point(0, 0)
        Me.uclTanitsuKashiHojoInputSettei.Name = "uclTanitsuKashiHojoInputSettei"
        Me.uclTanitsuKashiHojoInputSettei.Size = New System.Drawing.Size(88, 20)
        Me.uclTanitsuKashiHojoInputSettei.TabIndex = 1
        Me.uclTanitsuKashiHojoInputSettei.TabStop = False
        Me.uclTanitsuKashiHojoInputSettei.Text = "貸方補助"
        '
        'optTanitsuKashiHojoInputSettei0
        '
        Me.optTanitsuKashiHojoInputSettei0.Checked = True
        Me.optTanitsuKashiHojoInputSettei0.Location = New System.Drawing.Point(96, 0)
        Me.optTanitsuKashiHojoInputSettei0.Name = "optTanitsuKashiHojoInputSettei0"
        Me.optTanitsuKashiHojoInputSettei0.Size = New System.Drawing.Size(88, 20)
        Me.optTanitsuKashiHojoInputSettei0.TabIndex = 2
        Me.optTanitsuKashiHojoInputSettei0.TabStop = True
        Me.optTanitsuKashiHojoInputSettei0.Text = "入力項目"
        '
        'optTanitsuKashiHojoInputSettei1
        '
        Me.optTanitsuKashiHojoInputSettei1.Location = New System.Drawing.Point(192, 0)
        Me.optTanitsuKashiHojoInputSettei1.Name = "optTanitsuKashiHojoInputSettei1"
        Me.optTanitsuKashiHojoInputSettei1.Size = New System.Drawing.Size(88, 20)
        Me.optTanitsuKashiHojoInputSettei1.TabIndex = 3
        Me.optTanitsuKashiHojoInputSettei1.Text = "固定ｺﾋﾟｰ"
        '
        'pnlTanitsuKashiKamokuInputSettei
        '
        Me.pnlTanitsuKashiKamokuInputSettei.Controls.Add(Me.uclTanitsuKashiKamokuInputSettei)
        Me.pnlTanitsuKashiKamokuInputSettei.Controls.Add(Me.optTanitsuKashiKamokuInputSettei0)
        Me.pnlTanitsuKashiKamokuInputSettei.Controls.Add(Me.optTanitsuKashiKamokuInputSettei1)
        Me.pnlTanitsuKashiKamokuInputSettei.Location = New System.Drawing.Point(16, 168)
        Me.pnlTanitsuKashiKamokuInputSettei.Name = "pnlTanitsuKashiKamokuInputSettei"
        Me.pnlTanitsuKashiKamokuInputSettei.Size = New System.Drawing.Size(392, 20)
        Me.pnlTanitsuKashiKamokuInputSettei.TabIndex = 7
        '
        'uclTanitsuKashiKamokuInputSettei
        '
        Me.uclTanitsuKashiKamokuInputSettei.Location = New System.Drawing.Point(0, 0)
        Me.uclTanitsuKashiKamokuInputSettei.Name = "uclTanitsuKashiKamokuInputSettei"
        Me.uclTanitsuKashiKamokuInputSettei.Size = New System.Drawing.Size(88, 20)
        Me.uclTanitsuKashiKamokuInputSettei.TabIndex = 1
        Me.uclTanitsuKashiKamokuInputSettei.TabStop = False
        Me.uclTanitsuKashiKamokuInputSettei.Text = "貸方科目"
        '
        'optTanitsuKashiKamokuInputSettei0
        '
        Me.optTanitsuKashiKamokuInputSettei0.Checked = True
        Me.optTanitsuKashiKamokuInputSettei0.Location = New System.Drawing.Point(96, 0)
        Me.optTanitsuKashiKamokuInputSettei0.Name = "optTanitsuKashiKamokuInputSettei0"
        Me.optTanitsuKashiKamokuInputSettei0.Size = New System.Drawing.Size(88, 20)
        Me.optTanitsuKashiKamokuInputSettei0.TabIndex = 2
        Me.optTanitsuKashiKamokuInputSettei0.TabStop = True
        Me.optTanitsuKashiKamokuInputSettei0.Text = "入力項目"
        '
        'optTanitsuKashiKamokuInputSettei1
        '
        Me.optTanitsuKashiKamokuInputSettei1.Location = New System.Drawing.Point(192, 0)
        Me.optTanitsuKashiKamokuInputSettei1.Name = "optTanitsuKashiKamokuInputSettei1"
        Me.optTanitsuKashiKamokuInputSettei1.Size = New System.Drawing.Size(88, 20)
        Me.optTanitsuKashiKamokuInputSettei1.TabIndex = 3
        Me.optTanitsuKashiKamokuInputSettei1.Text = "固定ｺﾋﾟｰ"
        '
        'pnlTanitsuKariBumonInputSettei
        '
        Me.pnlTanitsuKariBumonInputSettei.Controls.Add(Me.uclTanitsuKariBumonInputSettei)
        Me.pnlTanitsuKariBumonInputSettei.Controls.Add(Me.optTanitsuKariBumonInputSettei0)
        Me.pnlTanitsuKariBumonInputSettei.Controls.Add(Me.optTanitsuKariBumonInputSettei1)
        Me.pnlTanitsuKariBumonInputSettei.Location = New System.Drawing.Point(16, 144)
        Me.pnlTanitsuKariBumonInputSettei.Name = "pnlTanitsuKariBumonInputSettei"
        Me.pnlTanitsuKariBumonInputSettei.Size = New System.Drawing.Size(392, 20)
        Me.pnlTanitsuKariBumonInputSettei.TabIndex = 6
        '
        'uclTanitsuKariBumonInputSettei
        '
        Me.uclTanitsuKariBumonInputSettei.Location = New System.Drawing.Point(0, 0)
        Me.uclTanitsuKariBumonInputSettei.Name = "uclTanitsuKariBumonInputSettei"
        Me.uclTanitsuKariBumonInputSettei.Size = New System.Drawing.Size(88, 20)
        Me.uclTanitsuKariBumonInputSettei.TabIndex = 1
        Me.uclTanitsuKariBumonInputSettei.TabStop = False
        Me.uclTanitsuKariBumonInputSettei.Text = "借方部門"
        '
        'optTanitsuKariBumonInputSettei0
        '
        Me.optTanitsuKariBumonInputSettei0.Checked = True
        Me.optTanitsuKariBumonInputSettei0.Location = New System.Drawing.Point(96, 0)
        Me.optTanitsuKariBumonInputSettei0.Name = "optTanitsuKariBumonInputSettei0"
        Me.optTanitsuKariBumonInputSettei0.Size = New System.Drawing.Size(88, 20)
        Me.optTanitsuKariBumonInputSettei0.TabIndex = 2
        Me.optTanitsuKariBumonInputSettei0.TabStop = True
        Me.optTanitsuKariBumonInputSettei0.Text = "入力項目"
        '
        'optTanitsuKariBumonInputSettei1
        '
        Me.optTanitsuKariBumonInputSettei1.Location = New System.Drawing.Point(192, 0)
        Me.optTanitsuKariBumonInputSettei1.Name = "optTanitsuKariBumonInputSettei1"
        Me.optTanitsuKariBumonInputSettei1.Size = New System.Drawing.Size(88, 20)
        Me.optTanitsuKariBumonInputSettei1.TabIndex = 3
        Me.optTanitsuKariBumonInputSettei1.Text = "固定ｺﾋﾟｰ"
        '
        'pnlTanitsuKariHojoInputSettei
        '
        Me.pnlTanitsuKariHojoInputSettei.Controls.Add(Me.uclTanitsuKariHojoInputSettei)
        Me.pnlTanitsuKariHojoInputSettei.Controls.Add(Me.optTanitsuKariHojoInputSettei0)
        Me.pnlTanitsuKariHojoInputSettei.Controls.Add(Me.optTanitsuKariHojoInputSettei1)
        Me.pnlTanitsuKariHojoInputSettei.Location = New System.Drawing.Point(16, 120)
        Me.pnlTanitsuKariHojoInputSettei.Name = "pnlTanitsuKariHojoInputSettei"
        Me.pnlTanitsuKariHojoInputSettei.Size = New System.Drawing.Size(392, 20)
        Me.pnlTanitsuKariHojoInputSettei.TabIndex = 5
        '
        'uclTanitsuKariHojoInputSettei
        '
        Me.uclTanitsuKariHojoInputSettei.Location = New System.Drawing.Point(0, 0)
        Me.uclTanitsuKariHojoInputSettei.Name = "uclTanitsuKariHojoInputSettei"
        Me.uclTanitsuKariHojoInputSettei.Size = New System.Drawing.Size(88, 20)
        Me.uclTanitsuKariHojoInputSettei.TabIndex = 1
        Me.uclTanitsuKariHojoInputSettei.TabStop = False
        Me.uclTanitsuKariHojoInputSettei.Text = "借方補助"
        '
        'optTanitsuKariHojoInputSettei0
        '
        Me.optTanitsuKariHojoInputSettei0.Checked = True
        Me.optTanitsuKariHojoInputSettei0.Location = New System.Drawing.Point(96, 0)
        Me.optTanitsuKariHojoInputSettei0.Name = "optTanitsuKariHojoInputSettei0"
        Me.optTanitsuKariHojoInputSettei0.Size = New System.Drawing.Size(88, 20)
        Me.optTanitsuKariHojoInputSettei0.TabIndex = 2
        Me.optTanitsuKariHojoInputSettei0.TabStop = True
        Me.optTanitsuKariHojoInputSettei0.Text = "入力項目"
        '
        'optTanitsuKariHojoInputSettei1
        '
        Me.optTanitsuKariHojoInputSettei1.Location = New System.Drawing.Point(192, 0)
        Me.optTanitsuKariHojoInputSettei1.Name = "optTanitsuKariHojoInputSettei1"
        Me.optTanitsuKariHojoInputSettei1.Size = New System.Drawing.Size(88, 20)
        Me.optTanitsuKariHojoInputSettei1.TabIndex = 3
        Me.optTanitsuKariHojoInputSettei1.Text = "固定ｺﾋﾟｰ"
        '
        'pnlTanitsuKariKamokuInputSettei
        '
        Me.pnlTanitsuKariKamokuInputSettei.Controls.Add(Me.uclTanitsuKariKamokuInputSettei)
        Me.pnlTanitsuKariKamokuInputSettei.Controls.Add(Me.optTanitsuKariKamokuInputSettei0)
        Me.pnlTanitsuKariKamokuInputSettei.Controls.Add(Me.optTanitsuKariKamokuInputSettei1)
        Me.pnlTanitsuKariKamokuInputSettei.Location = New System.Drawing.Point(16, 96)
        Me.pnlTanitsuKariKamokuInputSettei.Name = "pnlTanitsuKariKamokuInputSettei"
        Me.pnlTanitsuKariKamokuInputSettei.Size = New System.Drawing.Size(392, 20)
        Me.pnlTanitsuKariKamokuInputSettei.TabIndex = 4
        '
        'uclTanitsuKariKamokuInputSettei
        '
        Me.uclTanitsuKariKamokuInputSettei.Location = New System.Drawing.Point(0, 0)
        Me.uclTanitsuKariKamokuInputSettei.Name = "uclTanitsuKariKamokuInputSettei"
        Me.uclTanitsuKariKamokuInputSettei.Size = New System.Drawing.Size(88, 20)
        Me.uclTanitsuKariKamokuInputSettei.TabIndex = 1
        Me.uclTanitsuKariKamokuInputSettei.TabStop = False
        Me.uclTanitsuKariKamokuInputSettei.Text = "借方科目"
        '
        'optTanitsuKariKamokuInputSettei0
        '
        Me.optTanitsuKariKamokuInputSettei0.Checked = True
        Me.optTanitsuKariKamokuInputSettei0.Location = New System.Drawing.Point(96, 0)
        Me.optTanitsuKariKamokuInputSettei0.Name = "optTanitsuKariKamokuInputSettei0"
        Me.optTanitsuKariKamokuInputSettei0.Size = New System.Drawing.Size(88, 20)
        Me.optTanitsuKariKamokuInputSettei0.TabIndex = 2
        Me.optTanitsuKariKamokuInputSettei0.TabStop = True
        Me.optTanitsuKariKamokuInputSettei0.Text = "入力項目"
        '
        'optTanitsuKariKamokuInputSettei1
        '
        Me.optTanitsuKariKamokuInputSettei1.Location = New System.Drawing.Point(192, 0)
        Me.optTanitsuKariKamokuInputSettei1.Name = "optTanitsuKariKamokuInputSettei1"
        Me.optTanitsuKariKamokuInputSettei1.Size = New System.Drawing.Size(88, 20)
        Me.optTanitsuKariKamokuInputSettei1.TabIndex = 3
        Me.optTanitsuKariKamokuInputSettei1.Text = "固定ｺﾋﾟｰ"
        '
        'pnlTanitsuDayInputSettei
        '
        Me.pnlTanitsuDayInputSettei.Controls.Add(Me.uclTanitsuDayInputSettei)
        Me.pnlTanitsuDayInputSettei.Controls.Add(Me.optTanitsuDayInputSettei0)
        Me.pnlTanitsuDayInputSettei.Controls.Add(Me.optTanitsuDayInputSettei1)
        Me.pnlTanitsuDayInputSettei.Location = New System.Drawing.Point(16, 72)
        Me.pnlTanitsuDayInputSettei.Name = "pnlTanitsuDayInputSettei"
        Me.pnlTanitsuDayInputSettei.Size = New System.Drawing.Size(392, 20)
        Me.pnlTanitsuDayInputSettei.TabIndex = 3
        '
        'uclTanitsuDayInputSettei
        '
        Me.uclTanitsuDayInputSettei.Location = New System.Drawing.Point(0, 0)
        Me.uclTanitsuDayInputSettei.Name = "uclTanitsuDayInputSettei"
        Me.uclTanitsuDayInputSettei.Size = New System.Drawing.Size(88, 20)
        Me.uclTanitsuDayInputSettei.TabIndex = 1
        Me.uclTanitsuDayInputSettei.TabStop = False
        Me.uclTanitsuDayInputSettei.Text = "伝票日"
        '
        'optTanitsuDayInputSettei0
        '
        Me.optTanitsuDayInputSettei0.Checked = True
        Me.optTanitsuDayInputSettei0.Location = New System.Drawing.Point(96, 0)
        Me.optTanitsuDayInputSettei0.Name = "optTanitsuDayInputSettei0"
        Me.optTanitsuDayInputSettei0.Size = New System.Drawing.Size(88, 20)
        Me.optTanitsuDayInputSettei0.TabIndex = 2
        Me.optTanitsuDayInputSettei0.TabStop = True
        Me.optTanitsuDayInputSettei0.Text = "入力項目"
        '
        'optTanitsuDayInputSettei1
        '
        Me.optTanitsuDayInputSettei1.Location = New System.Drawing.Point(192, 0)
        Me.optTanitsuDayInputSettei1.Name = "optTanitsuDayInputSettei1"
        Me.optTanitsuDayInputSettei1.Size = New System.Drawing.Size(88, 20)
        Me.optTanitsuDayInputSettei1.TabIndex = 3
        Me.optTanitsuDayInputSettei1.Text = "固定ｺﾋﾟｰ"
        '
        'pnlTanitsuMonthInputSettei
        '
        Me.pnlTanitsuMonthInputSettei.Controls.Add(Me.uclTanitsuMonthInputSettei)
        Me.pnlTanitsuMonthInputSettei.Controls.Add(Me.optTanitsuMonthInputSettei0)
        Me.pnlTanitsuMonthInputSettei.Controls.Add(Me.optTanitsuMonthInputSettei1)
        Me.pnlTanitsuMonthInputSettei.Location = New System.Drawing.Point(16, 48)
        Me.pnlTanitsuMonthInputSettei.Name = "pnlTanitsuMonthInputSettei"
        Me.pnlTanitsuMonthInputSettei.Size = New System.Drawing.Size(392, 20)
        Me.pnlTanitsuMonthInputSettei.TabIndex = 2
        '
        'uclTanitsuMonthInputSettei
        '
        Me.uclTanitsuMonthInputSettei.Location = New System.Drawing.Point(0, 0)
        Me.uclTanitsuMonthInputSettei.Name = "uclTanitsuMonthInputSettei"
        Me.uclTanitsuMonthInputSettei.Size = New System.Drawing.Size(88, 20)
        Me.uclTanitsuMonthInputSettei.TabIndex = 1
        Me.uclTanitsuMonthInputSettei.TabStop = False
        Me.uclTanitsuMonthInputSettei.Text = "伝票月"
        '
        'optTanitsuMonthInputSettei0
        '
        Me.optTanitsuMonthInputSettei0.Location = New System.Drawing.Point(96, 0)
        Me.optTanitsuMonthInputSettei0.Name = "optTanitsuMonthInputSettei0"
        Me.optTanitsuMonthInputSettei0.Size = New System.Drawing.Size(88, 20)
        Me.optTanitsuMonthInputSettei0.TabIndex = 2
        Me.optTanitsuMonthInputSettei0.Text = "入力項目"
        '
        'optTanitsuMonthInputSettei1
        '
        Me.optTanitsuMonthInputSettei1.Checked = True
        Me.optTanitsuMonthInputSettei1.Location = New System.Drawing.Point(192, 0)
        Me.optTanitsuMonthInputSettei1.Name = "optTanitsuMonthInputSettei1"
        Me.optTanitsuMonthInputSettei1.Size = New System.Drawing.Size(88, 20)
        Me.optTanitsuMonthInputSettei1.TabIndex = 3
        Me.optTanitsuMonthInputSettei1.TabStop = True
        Me.optTanitsuMonthInputSettei1.Text = "固定ｺﾋﾟｰ"
        '
        'pnlTanitsuDenpyoNumberInputSettei
        '
        Me.pnlTanitsuDenpyoNumberInputSettei.Controls.Add(Me.uclTanitsuDenpyoNumberInputSettei)
        Me.pnlTanitsuDenpyoNumberInputSettei.Controls.Add(Me.optTanitsuDenpyoNumberInputSettei0)
        Me.pnlTanitsuDenpyoNumberInputSettei.Controls.Add(Me.optTanitsuDenpyoNumberInputSettei1)
        Me.pnlTanitsuDenpyoNumberInputSettei.Location = New System.Drawing.Point(16, 24)
        Me.pnlTanitsuDenpyoNumberInputSettei.Name = "pnlTanitsuDenpyoNumberInputSettei"
        Me.pnlTanitsuDenpyoNumberInputSettei.Size = New System.Drawing.Size(392, 20)
        Me.pnlTanitsuDenpyoNumberInputSettei.TabIndex = 1
        '
        'uclTanitsuDenpyoNumberInputSettei
        '
        Me.uclTanitsuDenpyoNumberInputSettei.Location = New System.Drawing.Point(0, 0)
        Me.uclTanitsuDenpyoNumberInputSettei.Name = "uclTanitsuDenpyoNumberInputSettei"
        Me.uclTanitsuDenpyoNumberInputSettei.Size = New System.Drawing.Size(88, 20)
        Me.uclTanitsuDenpyoNumberInputSettei.TabIndex = 1
        Me.uclTanitsuDenpyoNumberInputSettei.TabStop = False
        Me.uclTanitsuDenpyoNumberInputSettei.Text = "伝票番号"
        '
        'optTanitsuDenpyoNumberInputSettei0
        '
        Me.optTanitsuDenpyoNumberInputSettei0.Location = New System.Drawing.Point(96, 0)
        Me.optTanitsuDenpyoNumberInputSettei0.Name = "optTanitsuDenpyoNumberInputSettei0"
        Me.optTanitsuDenpyoNumberInputSettei0.Size = New System.Drawing.Size(88, 20)
        Me.optTanitsuDenpyoNumberInputSettei0.TabIndex = 2
        Me.optTanitsuDenpyoNumberInputSettei0.Text = "手入力"
        '
        'optTanitsuDenpyoNumberInputSettei1
        '
        Me.optTanitsuDenpyoNumberInputSettei1.Checked = True
        Me.optTanitsuDenpyoNumberInputSettei1.Location = New System.Drawing.Point(192, 0)
        Me.optTanitsuDenpyoNumberInputSettei1.Name = "optTanitsuDenpyoNumberInputSettei1"
        Me.optTanitsuDenpyoNumberInputSettei1.Size = New System.Drawing.Size(88, 20)
        Me.optTanitsuDenpyoNumberInputSettei1.TabIndex = 3
        Me.optTanitsuDenpyoNumberInputSettei1.TabStop = True
        Me.optTanitsuDenpyoNumberInputSettei1.Text = "自動採番"
        '
        'gpbKariSyohizeiKbn
        '
        Me.gpbKariSyohizeiKbn.Controls.Add(Me.pnlTanitsuKariSeikyuKbnInputSettei)
        Me.gpbKariSyohizeiKbn.Controls.Add(Me.pnlTanitsuKariZeiritsuKbnInputSettei)
        Me.gpbKariSyohizeiKbn.Controls.Add(Me.pnlTanitsuKariKazeiKbnInputSettei)
        Me.gpbKariSyohizeiKbn.Controls.Add(Me.pnlTanitsuKariInputKbnInputSettei)
        Me.gpbKariSyohizeiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearance128.ForeColor = System.Drawing.Color.Blue
        Me.gpbKariSyohizeiKbn.HeaderAppearance = appearance128
        Me.gpbKariSyohizeiKbn.Location = New System.Drawing.Point(508, 48)
        Me.gpbKariSyohizeiKbn.Name = "gpbKariSyohizeiKbn"
        Me.gpbKariSyohizeiKbn.Size = New System.Drawing.Size(356, 128)
        Me.gpbKariSyohizeiKbn.TabIndex = 2
        Me.gpbKariSyohizeiKbn.Text = "借方消費税区分"
        '
        'pnlTanitsuKariSeikyuKbnInputSettei
        '
        Me.pnlTanitsuKariSeikyuKbnInputSettei.Controls.Add(Me.uclTanitsuKariSeikyuKbnInputSettei)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
    End Sub

End Class
