Option Strict Off
Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmZaiSwVerify
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()

        Me.components = New System.ComponentModel.Container
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim SheetToolTipDataCollection1 As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiSwVerify))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.pnlKiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optKiKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optKiKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.lblKiKbnLeft = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKiKbnRight = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblVerifyTsukiShitei = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.uclVerifyTsuki = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
        Me.lblTsukiBun = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.pnlTsukijiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optTsukijiKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optTsukijiKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.lblTsukijiKbnRight = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblTsukijiKbnLeft = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblDenpyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblDenpyoMaisu = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblMai = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.gpbVerifySettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.dgdVerifySettei = New GrapeCity.Win.ElTabelle.WorkBook
        Me.shtVerifySettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx
        Me.lblPreDenpyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblDenpyoNumber = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblDenpyoDateMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKari = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblDenpyoDateDay = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtDenpyoNumber = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtDenpyoDateMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtDenpyoDateDay = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblKariBumon = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKariKamokuHyojiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.lblKariInputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKariHojoHyojiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtKariInputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.lblKariSeikyuKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKashiSeikyuKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKashiInputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.lblKashiKazeiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKashiHojoHyojiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtKariSeikyuKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtKariZeiritsuKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.lblKashiZeiritsuKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKashi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKashiKamokuHyojiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.lblKashiBumon = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKashiInputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblTekiyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.pnlInputArea = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.lblShohizeigaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblAdditionalInfo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKakuchoTekiyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKakuchoTekiyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.linBox2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.linBox1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtZeinukiKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblKariKazeiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKariZeiritsuKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.linKashiShohizei3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.linKashiShohizei2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.linKashiShohizei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.linKariShohizei3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.linKariShohizei2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.linKariShohizei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.linKashiKamokuHojo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.linKashiCodeName = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.linKariKamokuHojo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.linKariCodeName = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.linDenpyoDate = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtTekiyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtKashiSeikyuKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtKashiZeiritsuKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtKariKamokuCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor
        Me.txtKashiKamokuCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor
        Me.txtKariHojoCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwHojoIDTextEditor
        Me.txtKashiHojoCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwHojoIDTextEditor
        Me.txtKariBumonCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor
        Me.txtKashiBumonCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor
        Me.txtKariKazeiKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKazeiKbnTextEditor
        Me.txtKashiKazeiKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKazeiKbnTextEditor
        Me.txtShohizeigaku = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwFreezableResultNumericEditor
        Me.txtShohizeiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.lblInputArea = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.pnlPreDenpyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.lblPreShohizeigaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.linPreBox1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblPreAdditionalInfo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblPreKakuchoTekiyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblPreTekiyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtPreKakuchoTekiyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.lblPreKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtPreZeinukiKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblPreKashiSeikyuKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblPreKashiKazeiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblPreKashiZeiritsuKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblPreKashiInputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblPreKashiBumon = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblPreKariSeikyuKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblPreKariKazeiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblPreKariZeiritsuKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblPreKariInputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblPreKariBumon = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblPreDenpyoDateDay = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblPreDenpyoDateMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblPreDenpyoNumber = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.linKashi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.linKari = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.linPreKashiKamokuHojo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.uclPreKashiHojoCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwHojoIDTextEditor
        Me.linPreKariKamokuHojo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtPreKariHojoHyojiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.uclPreKashiKamokuCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor
        Me.uclPreKariKamokuCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor
        Me.linPreKariShohizei3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.linPreKariShohizei2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.linPreKariShohizei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.linPreKashiShohizei3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.linPreKashiShohizei2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.linPreKashiShohizei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.linPreKashiCodeName = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.linPreKariCodeName = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.linPreDenpyoDate = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.linPreBox2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblPreKari = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtPreKariKamokuHyojiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtPreKashiHojoHyojiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtPreKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtPreDenpyoDateDay = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtPreDenpyoNumber = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtPreDenpyoDateMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtPreKashiKamokuHyojiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.lblPreKashi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtPreKariInputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtPreKariZeiritsuKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtPreKariSeikyuKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtPreKashiInputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtPreKashiSeikyuKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtPreKashiZeiritsuKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtPreTekiyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.uclPreKariHojoCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwHojoIDTextEditor
        Me.uclPreKariBumonCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor
        Me.uclPreKashiBumonCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor
        Me.txtPreKariKazeiKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKazeiKbnTextEditor
        Me.txtPreKashiKazeiKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKazeiKbnTextEditor
        Me.txtPreShohizeigaku = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwFreezableResultNumericEditor
        Me.txtPreShohizeiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.uclShoriSettei = New Jalnorex.Ixvorio.Zai.Fw2.UI.ZaiFw2ShoriSettei
        Me.epdShohizeigaku = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.guiTokureiGuide = New Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwTokureiGuide
        Me.epdPreShohizeigaku = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.lblAddMode = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.pnlKiKbn.SuspendLayout()
        Me.pnlTsukijiKbn.SuspendLayout()
        CType(Me.gpbVerifySettei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbVerifySettei.SuspendLayout()
        Me.dgdVerifySettei.SuspendLayout()
        CType(Me.shtVerifySettei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDenpyoNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDenpyoDateMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDenpyoDateDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKariKamokuHyojiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKariHojoHyojiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKariInputKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKashiInputKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKashiHojoHyojiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKariSeikyuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKariZeiritsuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKashiKamokuHyojiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlInputArea.SuspendLayout()
        CType(Me.txtKakuchoTekiyo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZeinukiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTekiyo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKashiSeikyuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKashiZeiritsuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShohizeigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShohizeiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlPreDenpyo.SuspendLayout()
        CType(Me.txtPreKakuchoTekiyo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPreZeinukiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPreKariHojoHyojiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPreKariKamokuHyojiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPreKashiHojoHyojiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPreKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPreDenpyoDateDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPreDenpyoNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPreDenpyoDateMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPreKashiKamokuHyojiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPreKariInputKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPreKariZeiritsuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPreKariSeikyuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPreKashiInputKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPreKashiSeikyuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPreKashiZeiritsuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPreTekiyo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPreShohizeigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPreShohizeiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.epdShohizeigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.epdPreShohizeigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'staBaseStatusBar
        '
        Me.staBaseStatusBar.TabIndex = 19
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "確認へ"
        Me.uclBaseFunction.F11KeyText = "伝票番号検　　索"
        Me.uclBaseFunction.F2KeyText = "前の伝票"
        Me.uclBaseFunction.F3KeyText = "次の伝票"
        Me.uclBaseFunction.F7KeyText = "訂正"
        Me.uclBaseFunction.F8KeyText = "削除"
        Me.uclBaseFunction.F9KeyText = "月指定"
        Me.uclBaseFunction.SF6KeyText = "追加"
        Me.uclBaseFunction.TabIndex = 18
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.TabIndex = 23
        '
        'uclBaseFixGuide
        '
        Me.uclBaseFixGuide.TabIndex = 16
        '
        'pnlKiKbn
        '
        Me.pnlKiKbn.Controls.Add(Me.optKiKbn0)
        Me.pnlKiKbn.Controls.Add(Me.optKiKbn1)
        Me.pnlKiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlKiKbn.Location = New System.Drawing.Point(48, 56)
        Me.pnlKiKbn.Name = "pnlKiKbn"
        Me.pnlKiKbn.Size = New System.Drawing.Size(120, 20)
        Me.pnlKiKbn.TabIndex = 0
        Me.pnlKiKbn.TabStop = True
        '
        'optKiKbn0
        '
        Me.optKiKbn0.Checked = True
        Me.optKiKbn0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKiKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optKiKbn0.Name = "optKiKbn0"
        Me.optKiKbn0.Size = New System.Drawing.Size(56, 20)
        Me.optKiKbn0.TabIndex = 0
        Me.optKiKbn0.TabStop = True
        Me.optKiKbn0.Text = "当期"
        '
        'optKiKbn1
        '
        Me.optKiKbn1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKiKbn1.Location = New System.Drawing.Point(64, 0)
        Me.optKiKbn1.Name = "optKiKbn1"
        Me.optKiKbn1.Size = New System.Drawing.Size(56, 20)
        Me.optKiKbn1.TabIndex = 1
        Me.optKiKbn1.Text = "翌期"
        '
        'lblKiKbnLeft
        '
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblKiKbnLeft.Appearance = Appearance21
        Me.lblKiKbnLeft.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKiKbnLeft.Location = New System.Drawing.Point(32, 56)
        Me.lblKiKbnLeft.Name = "lblKiKbnLeft"
        Me.lblKiKbnLeft.Size = New System.Drawing.Size(8, 20)
        Me.lblKiKbnLeft.TabIndex = 0
        Me.lblKiKbnLeft.Text = "("
        '
        'lblKiKbnRight
        '
        Appearance22.TextVAlignAsString = "Middle"
        Me.lblKiKbnRight.Appearance = Appearance22
        Me.lblKiKbnRight.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKiKbnRight.Location = New System.Drawing.Point(168, 56)
        Me.lblKiKbnRight.Name = "lblKiKbnRight"
        Me.lblKiKbnRight.Size = New System.Drawing.Size(8, 20)
        Me.lblKiKbnRight.TabIndex = 0
        Me.lblKiKbnRight.Text = ")"
        '
        'lblVerifyTsukiShitei
        '
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblVerifyTsukiShitei.Appearance = Appearance23
        Me.lblVerifyTsukiShitei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblVerifyTsukiShitei.Location = New System.Drawing.Point(32, 80)
        Me.lblVerifyTsukiShitei.Name = "lblVerifyTsukiShitei"
        Me.lblVerifyTsukiShitei.Size = New System.Drawing.Size(144, 20)
        Me.lblVerifyTsukiShitei.TabIndex = 0
        Me.lblVerifyTsukiShitei.Text = "ベリファイする月を指定"
        '
        'uclVerifyTsuki
        '
        Me.uclVerifyTsuki.GuideData = Nothing
        Me.uclVerifyTsuki.Location = New System.Drawing.Point(184, 80)
        Me.uclVerifyTsuki.Modified = False
        Me.uclVerifyTsuki.Name = "uclVerifyTsuki"
        Me.uclVerifyTsuki.ShiwakeStartCheck = True
        Me.uclVerifyTsuki.Size = New System.Drawing.Size(24, 20)
        Me.uclVerifyTsuki.TabIndex = 1
        Me.uclVerifyTsuki.Value = Nothing
        '
        'lblTsukiBun
        '
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblTsukiBun.Appearance = Appearance24
        Me.lblTsukiBun.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsukiBun.Location = New System.Drawing.Point(216, 80)
        Me.lblTsukiBun.Name = "lblTsukiBun"
        Me.lblTsukiBun.Size = New System.Drawing.Size(40, 20)
        Me.lblTsukiBun.TabIndex = 0
        Me.lblTsukiBun.Text = "月分"
        '
        'pnlTsukijiKbn
        '
        Me.pnlTsukijiKbn.Controls.Add(Me.optTsukijiKbn0)
        Me.pnlTsukijiKbn.Controls.Add(Me.optTsukijiKbn1)
        Me.pnlTsukijiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlTsukijiKbn.Location = New System.Drawing.Point(272, 80)
        Me.pnlTsukijiKbn.Name = "pnlTsukijiKbn"
        Me.pnlTsukijiKbn.Size = New System.Drawing.Size(152, 20)
        Me.pnlTsukijiKbn.TabIndex = 2
        '
        'optTsukijiKbn0
        '
        Me.optTsukijiKbn0.Checked = True
        Me.optTsukijiKbn0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optTsukijiKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optTsukijiKbn0.Name = "optTsukijiKbn0"
        Me.optTsukijiKbn0.Size = New System.Drawing.Size(56, 20)
        Me.optTsukijiKbn0.TabIndex = 0
        Me.optTsukijiKbn0.TabStop = True
        Me.optTsukijiKbn0.Text = "月次"
        '
        'optTsukijiKbn1
        '
        Me.optTsukijiKbn1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optTsukijiKbn1.Location = New System.Drawing.Point(64, 0)
        Me.optTsukijiKbn1.Name = "optTsukijiKbn1"
        Me.optTsukijiKbn1.Size = New System.Drawing.Size(88, 20)
        Me.optTsukijiKbn1.TabIndex = 1
        Me.optTsukijiKbn1.Text = "月次決算"
        '
        'lblTsukijiKbnRight
        '
        Appearance25.TextVAlignAsString = "Middle"
        Me.lblTsukijiKbnRight.Appearance = Appearance25
        Me.lblTsukijiKbnRight.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsukijiKbnRight.Location = New System.Drawing.Point(424, 80)
        Me.lblTsukijiKbnRight.Name = "lblTsukijiKbnRight"
        Me.lblTsukijiKbnRight.Size = New System.Drawing.Size(8, 20)
        Me.lblTsukijiKbnRight.TabIndex = 0
        Me.lblTsukijiKbnRight.Text = ")"
        '
        'lblTsukijiKbnLeft
        '
        Appearance26.TextVAlignAsString = "Middle"
        Me.lblTsukijiKbnLeft.Appearance = Appearance26
        Me.lblTsukijiKbnLeft.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsukijiKbnLeft.Location = New System.Drawing.Point(256, 80)
        Me.lblTsukijiKbnLeft.Name = "lblTsukijiKbnLeft"
        Me.lblTsukijiKbnLeft.Size = New System.Drawing.Size(8, 20)
        Me.lblTsukijiKbnLeft.TabIndex = 0
        Me.lblTsukijiKbnLeft.Text = "("
        '
        'lblDenpyo
        '
        Appearance27.TextVAlignAsString = "Middle"
        Me.lblDenpyo.Appearance = Appearance27
        Me.lblDenpyo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDenpyo.Location = New System.Drawing.Point(272, 104)
        Me.lblDenpyo.Name = "lblDenpyo"
        Me.lblDenpyo.Size = New System.Drawing.Size(72, 20)
        Me.lblDenpyo.TabIndex = 0
        Me.lblDenpyo.Text = "伝票枚数"
        '
        'lblDenpyoMaisu
        '
        Appearance28.TextHAlignAsString = "Right"
        Appearance28.TextVAlignAsString = "Middle"
        Me.lblDenpyoMaisu.Appearance = Appearance28
        Me.lblDenpyoMaisu.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDenpyoMaisu.Location = New System.Drawing.Point(352, 104)
        Me.lblDenpyoMaisu.Name = "lblDenpyoMaisu"
        Me.lblDenpyoMaisu.Size = New System.Drawing.Size(72, 20)
        Me.lblDenpyoMaisu.TabIndex = 0
        '
        'lblMai
        '
        Appearance29.TextVAlignAsString = "Middle"
        Me.lblMai.Appearance = Appearance29
        Me.lblMai.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMai.Location = New System.Drawing.Point(424, 104)
        Me.lblMai.Name = "lblMai"
        Me.lblMai.Size = New System.Drawing.Size(16, 20)
        Me.lblMai.TabIndex = 0
        Me.lblMai.Text = "枚"
        '
        'gpbVerifySettei
        '
        Me.gpbVerifySettei.Controls.Add(Me.dgdVerifySettei)
        Me.gpbVerifySettei.Font = New System.Drawing.Font("MS UI Gothic", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance30.ForeColor = System.Drawing.Color.Blue
        Me.gpbVerifySettei.HeaderAppearance = Appearance30
        Me.gpbVerifySettei.Location = New System.Drawing.Point(32, 128)
        Me.gpbVerifySettei.Name = "gpbVerifySettei"
        Me.gpbVerifySettei.Size = New System.Drawing.Size(919, 80)
        Me.gpbVerifySettei.TabIndex = 0
        Me.gpbVerifySettei.Text = "ベリファイする項目を指定"
        '
        'dgdVerifySettei
        '
        Me.dgdVerifySettei.Controls.Add(Me.shtVerifySettei)
        Me.dgdVerifySettei.KeepHighlighted = False
        Me.dgdVerifySettei.Location = New System.Drawing.Point(16, 24)
        Me.dgdVerifySettei.Name = "dgdVerifySettei"
        Me.dgdVerifySettei.ProcessTabKey = False
        Me.dgdVerifySettei.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgdVerifySettei.ShowTabs = False
        Me.dgdVerifySettei.Size = New System.Drawing.Size(884, 44)
        Me.dgdVerifySettei.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdVerifySettei.TabIndex = 0
        '
        'shtVerifySettei
        '
        Me.shtVerifySettei.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtVerifySettei.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.shtVerifySettei.Data = CType(resources.GetObject("shtVerifySettei.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtVerifySettei.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.SheetHelpKind.LINK_NONFUNCTION
        Me.shtVerifySettei.HoldBackColor = System.Drawing.Color.Empty
        Me.shtVerifySettei.HoldForeColor = System.Drawing.Color.Empty
        Me.shtVerifySettei.Location = New System.Drawing.Point(2, 2)
        Me.shtVerifySettei.Name = "shtVerifySettei"
        Me.shtVerifySettei.Size = New System.Drawing.Size(880, 40)
        Me.shtVerifySettei.TabIndex = 0
        Me.shtVerifySettei.TabStop = False
        Me.shtVerifySettei.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'lblPreDenpyo
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblPreDenpyo.Appearance = Appearance1
        Me.lblPreDenpyo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPreDenpyo.Location = New System.Drawing.Point(32, 216)
        Me.lblPreDenpyo.Name = "lblPreDenpyo"
        Me.lblPreDenpyo.Size = New System.Drawing.Size(136, 20)
        Me.lblPreDenpyo.TabIndex = 0
        Me.lblPreDenpyo.Text = "【ベリファイ対象伝票】"
        '
        'lblDenpyoNumber
        '
        Appearance2.ForeColor = System.Drawing.Color.White
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblDenpyoNumber.Appearance = Appearance2
        Me.lblDenpyoNumber.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblDenpyoNumber.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblDenpyoNumber.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDenpyoNumber.Location = New System.Drawing.Point(0, 0)
        Me.lblDenpyoNumber.Name = "lblDenpyoNumber"
        Me.lblDenpyoNumber.Size = New System.Drawing.Size(56, 51)
        Me.lblDenpyoNumber.TabIndex = 0
        Me.lblDenpyoNumber.Text = "No."
        '
        'lblDenpyoDateMonth
        '
        Appearance3.ForeColor = System.Drawing.Color.White
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblDenpyoDateMonth.Appearance = Appearance3
        Me.lblDenpyoDateMonth.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblDenpyoDateMonth.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblDenpyoDateMonth.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDenpyoDateMonth.Location = New System.Drawing.Point(55, 0)
        Me.lblDenpyoDateMonth.Name = "lblDenpyoDateMonth"
        Me.lblDenpyoDateMonth.Size = New System.Drawing.Size(24, 51)
        Me.lblDenpyoDateMonth.TabIndex = 1
        Me.lblDenpyoDateMonth.Text = "月"
        '
        'lblKari
        '
        Appearance4.ForeColor = System.Drawing.Color.White
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblKari.Appearance = Appearance4
        Me.lblKari.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKari.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKari.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKari.Location = New System.Drawing.Point(101, 0)
        Me.lblKari.Name = "lblKari"
        Me.lblKari.Size = New System.Drawing.Size(212, 29)
        Me.lblKari.TabIndex = 3
        Me.lblKari.Text = "借　　　方"
        '
        'lblDenpyoDateDay
        '
        Appearance5.ForeColor = System.Drawing.Color.White
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblDenpyoDateDay.Appearance = Appearance5
        Me.lblDenpyoDateDay.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblDenpyoDateDay.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblDenpyoDateDay.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDenpyoDateDay.Location = New System.Drawing.Point(78, 0)
        Me.lblDenpyoDateDay.Name = "lblDenpyoDateDay"
        Me.lblDenpyoDateDay.Size = New System.Drawing.Size(24, 51)
        Me.lblDenpyoDateDay.TabIndex = 2
        Me.lblDenpyoDateDay.Text = "日"
        '
        'txtDenpyoNumber
        '
        Me.txtDenpyoNumber.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDenpyoNumber.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtDenpyoNumber.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("######", "", "", "-", "", "", "")
        Me.txtDenpyoNumber.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDenpyoNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDenpyoNumber.Format = New GrapeCity.Win.Input.NumberDisplayFormat("######", "", "", "-", "", "", "")
        Me.txtDenpyoNumber.Location = New System.Drawing.Point(0, 50)
        Me.txtDenpyoNumber.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtDenpyoNumber.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDenpyoNumber.Name = "txtDenpyoNumber"
        Me.txtDenpyoNumber.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDenpyoNumber.Size = New System.Drawing.Size(56, 67)
        Me.txtDenpyoNumber.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDenpyoNumber.TabIndex = 4
        Me.txtDenpyoNumber.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtDenpyoNumber.Value = Nothing
        '
        'txtDenpyoDateMonth
        '
        Me.txtDenpyoDateMonth.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDenpyoDateMonth.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtDenpyoDateMonth.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtDenpyoDateMonth.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDenpyoDateMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDenpyoDateMonth.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtDenpyoDateMonth.Location = New System.Drawing.Point(55, 50)
        Me.txtDenpyoDateMonth.MaxValue = New Decimal(New Integer() {KessanTsuki, 0, 0, 0})
        Me.txtDenpyoDateMonth.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDenpyoDateMonth.Name = "txtDenpyoDateMonth"
        Me.txtDenpyoDateMonth.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDenpyoDateMonth.Size = New System.Drawing.Size(24, 67)
        Me.txtDenpyoDateMonth.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDenpyoDateMonth.TabIndex = 5
        Me.txtDenpyoDateMonth.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtDenpyoDateMonth.Value = Nothing
        '
        'txtDenpyoDateDay
        '
        Me.txtDenpyoDateDay.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDenpyoDateDay.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtDenpyoDateDay.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtDenpyoDateDay.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDenpyoDateDay.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDenpyoDateDay.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtDenpyoDateDay.Location = New System.Drawing.Point(78, 50)
        Me.txtDenpyoDateDay.MaxValue = New Decimal(New Integer() {31, 0, 0, 0})
        Me.txtDenpyoDateDay.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDenpyoDateDay.Name = "txtDenpyoDateDay"
        Me.txtDenpyoDateDay.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDenpyoDateDay.Size = New System.Drawing.Size(24, 67)
        Me.txtDenpyoDateDay.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDenpyoDateDay.TabIndex = 6
        Me.txtDenpyoDateDay.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtDenpyoDateDay.Value = Nothing
        '
        'lblKariBumon
        '
        Appearance6.ForeColor = System.Drawing.Color.White
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblKariBumon.Appearance = Appearance6
        Me.lblKariBumon.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKariBumon.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKariBumon.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKariBumon.Location = New System.Drawing.Point(101, 28)
        Me.lblKariBumon.Name = "lblKariBumon"
        Me.lblKariBumon.Size = New System.Drawing.Size(40, 23)
        Me.lblKariBumon.TabIndex = 4
        Me.lblKariBumon.Text = "ｺｰﾄﾞ"
        '
        'txtKariKamokuHyojiName
        '
        Me.txtKariKamokuHyojiName.BackColor = System.Drawing.Color.Lavender
        Me.txtKariKamokuHyojiName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKariKamokuHyojiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariKamokuHyojiName.Location = New System.Drawing.Point(140, 50)
        Me.txtKariKamokuHyojiName.Name = "txtKariKamokuHyojiName"
        Me.txtKariKamokuHyojiName.ReadOnly = True
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()

    End Sub

End Class
