Partial Public Class frmZaiGtSearchMotochoShiji
    Inherits Jalnorex.Ixvorio.Framework.UI.FormBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiGtSearchMotochoShiji))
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
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.gpbSearch1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.uclSeikyuKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSeikyuKbnComboEditor()
        Me.uclSearchZeikomiSanmanKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlSearchZeikomiSanmanKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optSearchZeikomiKbn4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optSearchZeikomiKbn3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optSearchZeikomiKbn2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optSearchZeikomiKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optSearchZeikomiKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclSearchSeikyuKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclToSearchKazeiKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKazeiKbnTextEditor()
        Me.lblFromToSearchKazeiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclFromSearchKazeiKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKazeiKbnTextEditor()
        Me.uclSearchKazeiKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclSearchZeiritsuKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwZeiRitsuKbnComboEditor()
        Me.uclSearchZeiritsu = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlSearchInputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optSearchInputKbn3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optSearchInputKbn2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optSearchInputKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optSearchInputKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclSearchInputKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclToSearchBumonCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor()
        Me.uclSearchKingaku = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.txtFromSearchKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblFromToSearchKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtToSearchKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblFromSearchKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblToSearchKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFromToSearchBumonCode = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclFromSearchBumonCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor()
        Me.uclSearchBumonCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlSearchKariKashiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optSearchKariKashiKbn2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optSearchKariKashiKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optSearchKariKashiKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclFromSearchKamokuHojoCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor()
        Me.uclSearchKamokuHojo = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.lblFromToSearchKamokuHojoCode = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclToSearchKamokuHojoCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuHojoIDTextEditor()
        Me.txtToSearchMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.txtFromSearchMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblFromSearchMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFromSearchDay = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtFromSearchDay = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblFromToSearchDate = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblToSearchMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtToSearchDay = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblToSearchDay = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclSearchMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.txtFromSearchDenpyoNumber = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.uclSearchDenpyoNumber = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.lblFromSearchDenpyoNumber = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFromToSearchDenpyoNumber = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtToSearchDenpyoNumber = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.lblToSearchDenpyoNumber = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlSearchNaibuTorihikiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optSearchNaibuTorihikiKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optSearchNaibuTorihikiKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optSearchNaibuTorihikiKbn2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.gpbSearch2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.uclNarrowFusen = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwNarrowClipNote()
        Me.uclSearchNaibuTorihikiKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclSearchFusen = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclSearchKakuninMarkName = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKakuninMarkComboEditor()
        Me.uclSearchKakuninMark = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.btnOK = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.btnCancel = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.gpbTokurei = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.cmbTokurei = New Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor()
        Me.uclTokurei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        CType(Me.gpbSearch1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSearch1.SuspendLayout()
        Me.pnlSearchZeikomiSanmanKbn.SuspendLayout()
        Me.pnlSearchInputKbn.SuspendLayout()
        CType(Me.txtFromSearchKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtToSearchKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSearchKariKashiKbn.SuspendLayout()
        CType(Me.txtToSearchMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFromSearchMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFromSearchDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtToSearchDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFromSearchDenpyoNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtToSearchDenpyoNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSearchNaibuTorihikiKbn.SuspendLayout()
        CType(Me.gpbSearch2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbSearch2.SuspendLayout()
        CType(Me.gpbTokurei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbTokurei.SuspendLayout()
        CType(Me.cmbTokurei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gpbSearch1
        '
        Me.gpbSearch1.Controls.Add(Me.uclSeikyuKbn)
        Me.gpbSearch1.Controls.Add(Me.uclSearchZeikomiSanmanKbn)
        Me.gpbSearch1.Controls.Add(Me.pnlSearchZeikomiSanmanKbn)
        Me.gpbSearch1.Controls.Add(Me.uclSearchSeikyuKbn)
        Me.gpbSearch1.Controls.Add(Me.uclToSearchKazeiKbn)
        Me.gpbSearch1.Controls.Add(Me.lblFromToSearchKazeiKbn)
        Me.gpbSearch1.Controls.Add(Me.uclFromSearchKazeiKbn)
        Me.gpbSearch1.Controls.Add(Me.uclSearchKazeiKbn)
        Me.gpbSearch1.Controls.Add(Me.uclSearchZeiritsuKbn)
        Me.gpbSearch1.Controls.Add(Me.uclSearchZeiritsu)
        Me.gpbSearch1.Controls.Add(Me.pnlSearchInputKbn)
        Me.gpbSearch1.Controls.Add(Me.uclSearchInputKbn)
        Me.gpbSearch1.Controls.Add(Me.uclToSearchBumonCode)
        Me.gpbSearch1.Controls.Add(Me.uclSearchKingaku)
        Me.gpbSearch1.Controls.Add(Me.txtFromSearchKingaku)
        Me.gpbSearch1.Controls.Add(Me.lblFromToSearchKingaku)
        Me.gpbSearch1.Controls.Add(Me.txtToSearchKingaku)
        Me.gpbSearch1.Controls.Add(Me.lblFromSearchKingaku)
        Me.gpbSearch1.Controls.Add(Me.lblToSearchKingaku)
        Me.gpbSearch1.Controls.Add(Me.lblFromToSearchBumonCode)
        Me.gpbSearch1.Controls.Add(Me.uclFromSearchBumonCode)
        Me.gpbSearch1.Controls.Add(Me.uclSearchBumonCode)
        Me.gpbSearch1.Controls.Add(Me.pnlSearchKariKashiKbn)
        Me.gpbSearch1.Controls.Add(Me.uclFromSearchKamokuHojoCode)
        Me.gpbSearch1.Controls.Add(Me.uclSearchKamokuHojo)
        Me.gpbSearch1.Controls.Add(Me.lblFromToSearchKamokuHojoCode)
        Me.gpbSearch1.Controls.Add(Me.uclToSearchKamokuHojoCode)
        Me.gpbSearch1.Controls.Add(Me.txtToSearchMonth)
        Me.gpbSearch1.Controls.Add(Me.txtFromSearchMonth)
        Me.gpbSearch1.Controls.Add(Me.lblFromSearchMonth)
        Me.gpbSearch1.Controls.Add(Me.lblFromSearchDay)
        Me.gpbSearch1.Controls.Add(Me.txtFromSearchDay)
        Me.gpbSearch1.Controls.Add(Me.lblFromToSearchDate)
        Me.gpbSearch1.Controls.Add(Me.lblToSearchMonth)
        Me.gpbSearch1.Controls.Add(Me.txtToSearchDay)
        Me.gpbSearch1.Controls.Add(Me.lblToSearchDay)
        Me.gpbSearch1.Controls.Add(Me.uclSearchMonth)
        Me.gpbSearch1.Controls.Add(Me.txtFromSearchDenpyoNumber)
        Me.gpbSearch1.Controls.Add(Me.uclSearchDenpyoNumber)
        Me.gpbSearch1.Controls.Add(Me.lblFromSearchDenpyoNumber)
        Me.gpbSearch1.Controls.Add(Me.lblFromToSearchDenpyoNumber)
        Me.gpbSearch1.Controls.Add(Me.txtToSearchDenpyoNumber)
        Me.gpbSearch1.Controls.Add(Me.lblToSearchDenpyoNumber)
        Me.gpbSearch1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance22.ForeColor = System.Drawing.Color.Blue
        Me.gpbSearch1.HeaderAppearance = Appearance22
        Me.gpbSearch1.Location = New System.Drawing.Point(16, 16)
        Me.gpbSearch1.Name = "gpbSearch1"
        Me.gpbSearch1.Size = New System.Drawing.Size(480, 312)
        Me.gpbSearch1.TabIndex = 0
        Me.gpbSearch1.Text = "詳細検索条件１"
        '
        'uclSeikyuKbn
        '
        Me.uclSeikyuKbn.IsMaster = True
        Me.uclSeikyuKbn.Location = New System.Drawing.Point(128, 242)
        Me.uclSeikyuKbn.Modified = False
        Me.uclSeikyuKbn.Name = "uclSeikyuKbn"
        Me.uclSeikyuKbn.SelectedItem = Nothing
        Me.uclSeikyuKbn.SelectedText = Nothing
        Me.uclSeikyuKbn.Size = New System.Drawing.Size(83, 20)
        Me.uclSeikyuKbn.TabIndex = 17
        Me.uclSeikyuKbn.TargetDate = New Date(CType(0, Long))
        '
        'uclSearchZeikomiSanmanKbn
        '
        Me.uclSearchZeikomiSanmanKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclSearchZeikomiSanmanKbn.Location = New System.Drawing.Point(16, 264)
        Me.uclSearchZeikomiSanmanKbn.Name = "uclSearchZeikomiSanmanKbn"
        Me.uclSearchZeikomiSanmanKbn.Size = New System.Drawing.Size(164, 20)
        Me.uclSearchZeikomiSanmanKbn.TabIndex = 80
        Me.uclSearchZeikomiSanmanKbn.TabStop = False
        Me.uclSearchZeikomiSanmanKbn.Text = "税込み金額の伝票検索"
        '
        'pnlSearchZeikomiSanmanKbn
        '
        Me.pnlSearchZeikomiSanmanKbn.Controls.Add(Me.optSearchZeikomiKbn4)
        Me.pnlSearchZeikomiSanmanKbn.Controls.Add(Me.optSearchZeikomiKbn3)
        Me.pnlSearchZeikomiSanmanKbn.Controls.Add(Me.optSearchZeikomiKbn2)
        Me.pnlSearchZeikomiSanmanKbn.Controls.Add(Me.optSearchZeikomiKbn0)
        Me.pnlSearchZeikomiSanmanKbn.Controls.Add(Me.optSearchZeikomiKbn1)
        Me.pnlSearchZeikomiSanmanKbn.Location = New System.Drawing.Point(184, 264)
        Me.pnlSearchZeikomiSanmanKbn.Name = "pnlSearchZeikomiSanmanKbn"
        Me.pnlSearchZeikomiSanmanKbn.Size = New System.Drawing.Size(288, 46)
        Me.pnlSearchZeikomiSanmanKbn.TabIndex = 18
        '
        'optSearchZeikomiKbn4
        '
        Me.optSearchZeikomiKbn4.Location = New System.Drawing.Point(181, 23)
        Me.optSearchZeikomiKbn4.Name = "optSearchZeikomiKbn4"
        Me.optSearchZeikomiKbn4.Size = New System.Drawing.Size(105, 20)
        Me.optSearchZeikomiKbn4.TabIndex = 7
        Me.optSearchZeikomiKbn4.Text = "３万円以上"
        '
        'optSearchZeikomiKbn3
        '
        Me.optSearchZeikomiKbn3.Location = New System.Drawing.Point(73, 23)
        Me.optSearchZeikomiKbn3.Name = "optSearchZeikomiKbn3"
        Me.optSearchZeikomiKbn3.Size = New System.Drawing.Size(105, 20)
        Me.optSearchZeikomiKbn3.TabIndex = 6
        Me.optSearchZeikomiKbn3.Text = "３万円未満"
        '
        'optSearchZeikomiKbn2
        '
        Me.optSearchZeikomiKbn2.Location = New System.Drawing.Point(181, 0)
        Me.optSearchZeikomiKbn2.Name = "optSearchZeikomiKbn2"
        Me.optSearchZeikomiKbn2.Size = New System.Drawing.Size(105, 20)
        Me.optSearchZeikomiKbn2.TabIndex = 5
        Me.optSearchZeikomiKbn2.Text = "１万円以上"
        '
        'optSearchZeikomiKbn0
        '
        Me.optSearchZeikomiKbn0.Checked = True
        Me.optSearchZeikomiKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optSearchZeikomiKbn0.Name = "optSearchZeikomiKbn0"
        Me.optSearchZeikomiKbn0.Size = New System.Drawing.Size(64, 20)
        Me.optSearchZeikomiKbn0.TabIndex = 0
        Me.optSearchZeikomiKbn0.TabStop = True
        Me.optSearchZeikomiKbn0.Text = "しない"
        '
        'optSearchZeikomiKbn1
        '
        Me.optSearchZeikomiKbn1.Location = New System.Drawing.Point(73, 0)
        Me.optSearchZeikomiKbn1.Name = "optSearchZeikomiKbn1"
        Me.optSearchZeikomiKbn1.Size = New System.Drawing.Size(102, 20)
        Me.optSearchZeikomiKbn1.TabIndex = 1
        Me.optSearchZeikomiKbn1.Text = "１万円未満"
        '
        'uclSearchSeikyuKbn
        '
        Me.uclSearchSeikyuKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclSearchSeikyuKbn.Location = New System.Drawing.Point(16, 240)
        Me.uclSearchSeikyuKbn.Name = "uclSearchSeikyuKbn"
        Me.uclSearchSeikyuKbn.Size = New System.Drawing.Size(104, 24)
        Me.uclSearchSeikyuKbn.TabIndex = 78
        Me.uclSearchSeikyuKbn.TabStop = False
        Me.uclSearchSeikyuKbn.Text = "請求区分"
        '
        'uclToSearchKazeiKbn
        '
        Me.uclToSearchKazeiKbn.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uclToSearchKazeiKbn.GuideData = Nothing
        Me.uclToSearchKazeiKbn.GuideType = "0"
        Me.uclToSearchKazeiKbn.KazeiType = """"""
        Me.uclToSearchKazeiKbn.Location = New System.Drawing.Point(184, 216)
        Me.uclToSearchKazeiKbn.Modified = False
        Me.uclToSearchKazeiKbn.Name = "uclToSearchKazeiKbn"
        Me.uclToSearchKazeiKbn.Size = New System.Drawing.Size(24, 20)
        Me.uclToSearchKazeiKbn.TabIndex = 16
        Me.uclToSearchKazeiKbn.Value = Nothing
        '
        'lblFromToSearchKazeiKbn
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblFromToSearchKazeiKbn.Appearance = Appearance1
        Me.lblFromToSearchKazeiKbn.Location = New System.Drawing.Point(156, 216)
        Me.lblFromToSearchKazeiKbn.Name = "lblFromToSearchKazeiKbn"
        Me.lblFromToSearchKazeiKbn.Size = New System.Drawing.Size(24, 20)
        Me.lblFromToSearchKazeiKbn.TabIndex = 76
        Me.lblFromToSearchKazeiKbn.Text = "～"
        '
        'uclFromSearchKazeiKbn
        '
        Me.uclFromSearchKazeiKbn.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.uclFromSearchKazeiKbn.GuideData = Nothing
        Me.uclFromSearchKazeiKbn.GuideType = "0"
        Me.uclFromSearchKazeiKbn.KazeiType = """"""
        Me.uclFromSearchKazeiKbn.Location = New System.Drawing.Point(128, 216)
        Me.uclFromSearchKazeiKbn.Modified = False
        Me.uclFromSearchKazeiKbn.Name = "uclFromSearchKazeiKbn"
        Me.uclFromSearchKazeiKbn.Size = New System.Drawing.Size(24, 20)
        Me.uclFromSearchKazeiKbn.TabIndex = 15
        Me.uclFromSearchKazeiKbn.Value = Nothing
        '
        'uclSearchKazeiKbn
        '
        Me.uclSearchKazeiKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclSearchKazeiKbn.Location = New System.Drawing.Point(16, 216)
        Me.uclSearchKazeiKbn.Name = "uclSearchKazeiKbn"
        Me.uclSearchKazeiKbn.Size = New System.Drawing.Size(104, 20)
        Me.uclSearchKazeiKbn.TabIndex = 43
        Me.uclSearchKazeiKbn.TabStop = False
        Me.uclSearchKazeiKbn.Text = "課税区分"
        '
        'uclSearchZeiritsuKbn
        '
        Me.uclSearchZeiritsuKbn.ForcedUseZeiritsuKbn = CType(resources.GetObject("uclSearchZeiritsuKbn.ForcedUseZeiritsuKbn"), System.Collections.Generic.List(Of String))
        Me.uclSearchZeiritsuKbn.Location = New System.Drawing.Point(128, 192)
        Me.uclSearchZeiritsuKbn.Modified = False
        Me.uclSearchZeiritsuKbn.Name = "uclSearchZeiritsuKbn"
        Me.uclSearchZeiritsuKbn.SelectedItem = Nothing
        Me.uclSearchZeiritsuKbn.Size = New System.Drawing.Size(105, 20)
        Me.uclSearchZeiritsuKbn.TabIndex = 14
        Me.uclSearchZeiritsuKbn.ValidDate = New Date(CType(0, Long))
        '
        'uclSearchZeiritsu
        '
        Me.uclSearchZeiritsu.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclSearchZeiritsu.Location = New System.Drawing.Point(16, 192)
        Me.uclSearchZeiritsu.Name = "uclSearchZeiritsu"
        Me.uclSearchZeiritsu.Size = New System.Drawing.Size(104, 20)
        Me.uclSearchZeiritsu.TabIndex = 41
        Me.uclSearchZeiritsu.TabStop = False
        Me.uclSearchZeiritsu.Text = "税率区分"
        '
        'pnlSearchInputKbn
        '
        Me.pnlSearchInputKbn.Controls.Add(Me.optSearchInputKbn3)
        Me.pnlSearchInputKbn.Controls.Add(Me.optSearchInputKbn2)
        Me.pnlSearchInputKbn.Controls.Add(Me.optSearchInputKbn1)
        Me.pnlSearchInputKbn.Controls.Add(Me.optSearchInputKbn0)
        Me.pnlSearchInputKbn.Location = New System.Drawing.Point(128, 168)
        Me.pnlSearchInputKbn.Name = "pnlSearchInputKbn"
        Me.pnlSearchInputKbn.Size = New System.Drawing.Size(344, 20)
        Me.pnlSearchInputKbn.TabIndex = 13
        '
        'optSearchInputKbn3
        '
        Me.optSearchInputKbn3.Location = New System.Drawing.Point(272, 0)
        Me.optSearchInputKbn3.Name = "optSearchInputKbn3"
        Me.optSearchInputKbn3.Size = New System.Drawing.Size(69, 20)
        Me.optSearchInputKbn3.TabIndex = 3
        Me.optSearchInputKbn3.Text = "税込み"
        '
        'optSearchInputKbn2
        '
        Me.optSearchInputKbn2.Location = New System.Drawing.Point(176, 0)
        Me.optSearchInputKbn2.Name = "optSearchInputKbn2"
        Me.optSearchInputKbn2.Size = New System.Drawing.Size(70, 20)
        Me.optSearchInputKbn2.TabIndex = 2
        Me.optSearchInputKbn2.Text = "税抜き"
        '
        'optSearchInputKbn1
        '
        Me.optSearchInputKbn1.Location = New System.Drawing.Point(96, 0)
        Me.optSearchInputKbn1.Name = "optSearchInputKbn1"
        Me.optSearchInputKbn1.Size = New System.Drawing.Size(56, 20)
        Me.optSearchInputKbn1.TabIndex = 1
        Me.optSearchInputKbn1.Text = "税外"
        '
        'optSearchInputKbn0
        '
        Me.optSearchInputKbn0.Checked = True
        Me.optSearchInputKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optSearchInputKbn0.Name = "optSearchInputKbn0"
        Me.optSearchInputKbn0.Size = New System.Drawing.Size(80, 20)
        Me.optSearchInputKbn0.TabIndex = 0
        Me.optSearchInputKbn0.TabStop = True
        Me.optSearchInputKbn0.Text = "指定なし"
        '
        'uclSearchInputKbn
        '
        Me.uclSearchInputKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclSearchInputKbn.Location = New System.Drawing.Point(16, 168)
        Me.uclSearchInputKbn.Name = "uclSearchInputKbn"
        Me.uclSearchInputKbn.Size = New System.Drawing.Size(104, 24)
        Me.uclSearchInputKbn.TabIndex = 39
        Me.uclSearchInputKbn.TabStop = False
        Me.uclSearchInputKbn.Text = "入力区分"
        '
        'uclToSearchBumonCode
        '
        Me.uclToSearchBumonCode.BumonLevel = 0
        Me.uclToSearchBumonCode.GuideData = Nothing
        Me.uclToSearchBumonCode.IsHasseiBumon = False
        Me.uclToSearchBumonCode.IsKyotsuhiBumon = False
        Me.uclToSearchBumonCode.IsNinniShukeisaki = False
        Me.uclToSearchBumonCode.Location = New System.Drawing.Point(200, 120)
        Me.uclToSearchBumonCode.MessageID = "Zai_Err_BumonProjectCode"
        Me.uclToSearchBumonCode.Modified = False
        Me.uclToSearchBumonCode.Name = "uclToSearchBumonCode"
        Me.uclToSearchBumonCode.Size = New System.Drawing.Size(40, 20)
        Me.uclToSearchBumonCode.TabIndex = 10
        '
        'uclSearchKingaku
        '
        Me.uclSearchKingaku.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclSearchKingaku.Location = New System.Drawing.Point(16, 144)
        Me.uclSearchKingaku.Name = "uclSearchKingaku"
        Me.uclSearchKingaku.Size = New System.Drawing.Size(104, 20)
        Me.uclSearchKingaku.TabIndex = 31
        Me.uclSearchKingaku.TabStop = False
        Me.uclSearchKingaku.Text = "金額"
        '
        'txtFromSearchKingaku
        '
        Me.txtFromSearchKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFromSearchKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtFromSearchKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtFromSearchKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFromSearchKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFromSearchKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtFromSearchKingaku.Location = New System.Drawing.Point(128, 144)
        Me.txtFromSearchKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtFromSearchKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtFromSearchKingaku.Name = "txtFromSearchKingaku"
        Me.txtFromSearchKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFromSearchKingaku.Size = New System.Drawing.Size(128, 20)
        Me.txtFromSearchKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFromSearchKingaku.TabIndex = 11
        Me.txtFromSearchKingaku.Value = Nothing
        '
        'lblFromToSearchKingaku
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblFromToSearchKingaku.Appearance = Appearance2
        Me.lblFromToSearchKingaku.Location = New System.Drawing.Point(280, 144)
        Me.lblFromToSearchKingaku.Name = "lblFromToSearchKingaku"
        Me.lblFromToSearchKingaku.Size = New System.Drawing.Size(24, 20)
        Me.lblFromToSearchKingaku.TabIndex = 34
        Me.lblFromToSearchKingaku.Text = "～"
        '
        'txtToSearchKingaku
        '
        Me.txtToSearchKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtToSearchKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtToSearchKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtToSearchKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtToSearchKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtToSearchKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtToSearchKingaku.Location = New System.Drawing.Point(304, 144)
        Me.txtToSearchKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtToSearchKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtToSearchKingaku.Name = "txtToSearchKingaku"
        Me.txtToSearchKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtToSearchKingaku.Size = New System.Drawing.Size(128, 20)
        Me.txtToSearchKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtToSearchKingaku.TabIndex = 12
        Me.txtToSearchKingaku.Value = Nothing
        '
        'lblFromSearchKingaku
        '
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblFromSearchKingaku.Appearance = Appearance3
        Me.lblFromSearchKingaku.Location = New System.Drawing.Point(256, 144)
        Me.lblFromSearchKingaku.Name = "lblFromSearchKingaku"
        Me.lblFromSearchKingaku.Size = New System.Drawing.Size(24, 20)
        Me.lblFromSearchKingaku.TabIndex = 33
        Me.lblFromSearchKingaku.Text = "円"
        '
        'lblToSearchKingaku
        '
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblToSearchKingaku.Appearance = Appearance4
        Me.lblToSearchKingaku.Location = New System.Drawing.Point(432, 144)
        Me.lblToSearchKingaku.Name = "lblToSearchKingaku"
        Me.lblToSearchKingaku.Size = New System.Drawing.Size(24, 20)
        Me.lblToSearchKingaku.TabIndex = 36
        Me.lblToSearchKingaku.Text = "円"
        '
        'lblFromToSearchBumonCode
        '
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblFromToSearchBumonCode.Appearance = Appearance5
        Me.lblFromToSearchBumonCode.Location = New System.Drawing.Point(176, 120)
        Me.lblFromToSearchBumonCode.Name = "lblFromToSearchBumonCode"
        Me.lblFromToSearchBumonCode.Size = New System.Drawing.Size(24, 20)
        Me.lblFromToSearchBumonCode.TabIndex = 29
        Me.lblFromToSearchBumonCode.Text = "～"
        '
        'uclFromSearchBumonCode
        '
        Me.uclFromSearchBumonCode.BumonLevel = 0
        Me.uclFromSearchBumonCode.GuideData = Nothing
        Me.uclFromSearchBumonCode.IsHasseiBumon = False
        Me.uclFromSearchBumonCode.IsHiddenCodePlaceholder = False
        Me.uclFromSearchBumonCode.IsKyotsuhiBumon = False
        Me.uclFromSearchBumonCode.IsNinniShukeisaki = False
        Me.uclFromSearchBumonCode.IsNullSearch = True
        Me.uclFromSearchBumonCode.Location = New System.Drawing.Point(128, 120)
        Me.uclFromSearchBumonCode.MessageID = "Zai_Err_BumonProjectCode"
        Me.uclFromSearchBumonCode.Modified = False
        Me.uclFromSearchBumonCode.Name = "uclFromSearchBumonCode"
        Me.uclFromSearchBumonCode.Size = New System.Drawing.Size(40, 20)
        Me.uclFromSearchBumonCode.TabIndex = 9
        '
        'uclSearchBumonCode
        '
        Me.uclSearchBumonCode.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclSearchBumonCode.Location = New System.Drawing.Point(16, 120)
        Me.uclSearchBumonCode.Name = "uclSearchBumonCode"
        Me.uclSearchBumonCode.Size = New System.Drawing.Size(104, 20)
        Me.uclSearchBumonCode.TabIndex = 27
        Me.uclSearchBumonCode.TabStop = False
        Me.uclSearchBumonCode.Text = "相手部門"
        '
        'pnlSearchKariKashiKbn
        '
        Me.pnlSearchKariKashiKbn.Controls.Add(Me.optSearchKariKashiKbn2)
        Me.pnlSearchKariKashiKbn.Controls.Add(Me.optSearchKariKashiKbn1)
        Me.pnlSearchKariKashiKbn.Controls.Add(Me.optSearchKariKashiKbn0)
        Me.pnlSearchKariKashiKbn.Location = New System.Drawing.Point(128, 96)
        Me.pnlSearchKariKashiKbn.Name = "pnlSearchKariKashiKbn"
        Me.pnlSearchKariKashiKbn.Size = New System.Drawing.Size(344, 20)
        Me.pnlSearchKariKashiKbn.TabIndex = 8
        '
        'optSearchKariKashiKbn2
        '
        Me.optSearchKariKashiKbn2.Location = New System.Drawing.Point(200, 0)
        Me.optSearchKariKashiKbn2.Name = "optSearchKariKashiKbn2"
        Me.optSearchKariKashiKbn2.Size = New System.Drawing.Size(84, 20)
        Me.optSearchKariKashiKbn2.TabIndex = 2
        Me.optSearchKariKashiKbn2.Text = "貸方のみ"
        '
        'optSearchKariKashiKbn1
        '
        Me.optSearchKariKashiKbn1.Location = New System.Drawing.Point(112, 0)
        Me.optSearchKariKashiKbn1.Name = "optSearchKariKashiKbn1"
        Me.optSearchKariKashiKbn1.Size = New System.Drawing.Size(84, 20)
        Me.optSearchKariKashiKbn1.TabIndex = 1
        Me.optSearchKariKashiKbn1.Text = "借方のみ"
        '
        'optSearchKariKashiKbn0
        '
        Me.optSearchKariKashiKbn0.Checked = True
        Me.optSearchKariKashiKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optSearchKariKashiKbn0.Name = "optSearchKariKashiKbn0"
        Me.optSearchKariKashiKbn0.Size = New System.Drawing.Size(112, 20)
        Me.optSearchKariKashiKbn0.TabIndex = 0
        Me.optSearchKariKashiKbn0.TabStop = True
        Me.optSearchKariKashiKbn0.Text = "借貸いずれか"
        '
        'uclFromSearchKamokuHojoCode
        '
        Me.uclFromSearchKamokuHojoCode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.uclFromSearchKamokuHojoCode.HojoGuideData = Nothing
        Me.uclFromSearchKamokuHojoCode.HojoModified = False
        Me.uclFromSearchKamokuHojoCode.IsHiddenCodePlaceholder = False
        Me.uclFromSearchKamokuHojoCode.IsHojoNullSearch = True
        Me.uclFromSearchKamokuHojoCode.IsObeyUseSpaceHojo = False
        Me.uclFromSearchKamokuHojoCode.KamokuGuideData = Nothing
        Me.uclFromSearchKamokuHojoCode.KamokuModified = False
        Me.uclFromSearchKamokuHojoCode.Location = New System.Drawing.Point(128, 72)
        Me.uclFromSearchKamokuHojoCode.Name = "uclFromSearchKamokuHojoCode"
        Me.uclFromSearchKamokuHojoCode.Size = New System.Drawing.Size(96, 20)
        Me.uclFromSearchKamokuHojoCode.TabIndex = 6
        '
        'uclSearchKamokuHojo
        '
        Me.uclSearchKamokuHojo.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclSearchKamokuHojo.Location = New System.Drawing.Point(16, 72)
        Me.uclSearchKamokuHojo.Name = "uclSearchKamokuHojo"
        Me.uclSearchKamokuHojo.Size = New System.Drawing.Size(104, 20)
        Me.uclSearchKamokuHojo.TabIndex = 22
        Me.uclSearchKamokuHojo.TabStop = False
        Me.uclSearchKamokuHojo.Text = "相手科目"
        '
        'lblFromToSearchKamokuHojoCode
        '
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblFromToSearchKamokuHojoCode.Appearance = Appearance6
        Me.lblFromToSearchKamokuHojoCode.Location = New System.Drawing.Point(232, 72)
        Me.lblFromToSearchKamokuHojoCode.Name = "lblFromToSearchKamokuHojoCode"
        Me.lblFromToSearchKamokuHojoCode.Size = New System.Drawing.Size(24, 20)
        Me.lblFromToSearchKamokuHojoCode.TabIndex = 24
        Me.lblFromToSearchKamokuHojoCode.Text = "～"
        '
        'uclToSearchKamokuHojoCode
        '
        Me.uclToSearchKamokuHojoCode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.uclToSearchKamokuHojoCode.HojoGuideData = Nothing
        Me.uclToSearchKamokuHojoCode.HojoModified = False
        Me.uclToSearchKamokuHojoCode.IsObeyUseSpaceHojo = False
        Me.uclToSearchKamokuHojoCode.KamokuGuideData = Nothing
        Me.uclToSearchKamokuHojoCode.KamokuModified = False
        Me.uclToSearchKamokuHojoCode.Location = New System.Drawing.Point(264, 72)
        Me.uclToSearchKamokuHojoCode.Name = "uclToSearchKamokuHojoCode"
        Me.uclToSearchKamokuHojoCode.Size = New System.Drawing.Size(96, 20)
        Me.uclToSearchKamokuHojoCode.TabIndex = 7
        '
        'txtToSearchMonth
        '
        Me.txtToSearchMonth.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtToSearchMonth.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtToSearchMonth.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtToSearchMonth.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtToSearchMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtToSearchMonth.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtToSearchMonth.Location = New System.Drawing.Point(248, 24)
        Me.txtToSearchMonth.MaxValue = New Decimal(New Integer() {13, 0, 0, 0})
        Me.txtToSearchMonth.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtToSearchMonth.Name = "txtToSearchMonth"
        Me.txtToSearchMonth.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtToSearchMonth.Size = New System.Drawing.Size(24, 20)
        Me.txtToSearchMonth.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtToSearchMonth.TabIndex = 2
        Me.txtToSearchMonth.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtToSearchMonth.Value = Nothing
        '
        'txtFromSearchMonth
        '
        Me.txtFromSearchMonth.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFromSearchMonth.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtFromSearchMonth.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtFromSearchMonth.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFromSearchMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFromSearchMonth.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtFromSearchMonth.Location = New System.Drawing.Point(128, 24)
        Me.txtFromSearchMonth.MaxValue = New Decimal(New Integer() {13, 0, 0, 0})
        Me.txtFromSearchMonth.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFromSearchMonth.Name = "txtFromSearchMonth"
        Me.txtFromSearchMonth.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFromSearchMonth.Size = New System.Drawing.Size(24, 20)
        Me.txtFromSearchMonth.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFromSearchMonth.TabIndex = 0
        Me.txtFromSearchMonth.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFromSearchMonth.Value = Nothing
        '
        'lblFromSearchMonth
        '
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblFromSearchMonth.Appearance = Appearance7
        Me.lblFromSearchMonth.Location = New System.Drawing.Point(152, 24)
        Me.lblFromSearchMonth.Name = "lblFromSearchMonth"
        Me.lblFromSearchMonth.Size = New System.Drawing.Size(24, 20)
        Me.lblFromSearchMonth.TabIndex = 14
        Me.lblFromSearchMonth.Text = "月"
        '
        'lblFromSearchDay
        '
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblFromSearchDay.Appearance = Appearance8
        Me.lblFromSearchDay.Location = New System.Drawing.Point(200, 24)
        Me.lblFromSearchDay.Name = "lblFromSearchDay"
        Me.lblFromSearchDay.Size = New System.Drawing.Size(24, 20)
        Me.lblFromSearchDay.TabIndex = 16
        Me.lblFromSearchDay.Text = "日"
        '
        'txtFromSearchDay
        '
        Me.txtFromSearchDay.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFromSearchDay.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtFromSearchDay.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtFromSearchDay.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFromSearchDay.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFromSearchDay.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtFromSearchDay.Location = New System.Drawing.Point(176, 24)
        Me.txtFromSearchDay.MaxValue = New Decimal(New Integer() {31, 0, 0, 0})
        Me.txtFromSearchDay.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFromSearchDay.Name = "txtFromSearchDay"
        Me.txtFromSearchDay.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFromSearchDay.Size = New System.Drawing.Size(24, 20)
        Me.txtFromSearchDay.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFromSearchDay.TabIndex = 1
        Me.txtFromSearchDay.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFromSearchDay.Value = Nothing
        '
        'lblFromToSearchDate
        '
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblFromToSearchDate.Appearance = Appearance9
        Me.lblFromToSearchDate.Location = New System.Drawing.Point(224, 24)
        Me.lblFromToSearchDate.Name = "lblFromToSearchDate"
        Me.lblFromToSearchDate.Size = New System.Drawing.Size(24, 20)
        Me.lblFromToSearchDate.TabIndex = 17
        Me.lblFromToSearchDate.Text = "～"
        '
        'lblToSearchMonth
        '
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblToSearchMonth.Appearance = Appearance10
        Me.lblToSearchMonth.Location = New System.Drawing.Point(272, 24)
        Me.lblToSearchMonth.Name = "lblToSearchMonth"
        Me.lblToSearchMonth.Size = New System.Drawing.Size(24, 20)
        Me.lblToSearchMonth.TabIndex = 19
        Me.lblToSearchMonth.Text = "月"
        '
        'txtToSearchDay
        '
        Me.txtToSearchDay.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtToSearchDay.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtToSearchDay.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtToSearchDay.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtToSearchDay.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtToSearchDay.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtToSearchDay.Location = New System.Drawing.Point(296, 24)
        Me.txtToSearchDay.MaxValue = New Decimal(New Integer() {31, 0, 0, 0})
        Me.txtToSearchDay.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtToSearchDay.Name = "txtToSearchDay"
        Me.txtToSearchDay.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtToSearchDay.Size = New System.Drawing.Size(24, 20)
        Me.txtToSearchDay.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtToSearchDay.TabIndex = 3
        Me.txtToSearchDay.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtToSearchDay.Value = Nothing
        '
        'lblToSearchDay
        '
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblToSearchDay.Appearance = Appearance11
        Me.lblToSearchDay.Location = New System.Drawing.Point(320, 24)
        Me.lblToSearchDay.Name = "lblToSearchDay"
        Me.lblToSearchDay.Size = New System.Drawing.Size(24, 20)
        Me.lblToSearchDay.TabIndex = 21
        Me.lblToSearchDay.Text = "日"
        '
        'uclSearchMonth
        '
        Me.uclSearchMonth.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclSearchMonth.Location = New System.Drawing.Point(16, 24)
        Me.uclSearchMonth.Name = "uclSearchMonth"
        Me.uclSearchMonth.Size = New System.Drawing.Size(104, 20)
        Me.uclSearchMonth.TabIndex = 12
        Me.uclSearchMonth.TabStop = False
        Me.uclSearchMonth.Text = "日付"
        '
        'txtFromSearchDenpyoNumber
        '
        Me.txtFromSearchDenpyoNumber.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFromSearchDenpyoNumber.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtFromSearchDenpyoNumber.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("######", "", "", "-", "", "", "")
        Me.txtFromSearchDenpyoNumber.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFromSearchDenpyoNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFromSearchDenpyoNumber.Format = New GrapeCity.Win.Input.NumberDisplayFormat("######", "", "", "-", "", "", "")
        Me.txtFromSearchDenpyoNumber.Location = New System.Drawing.Point(128, 48)
        Me.txtFromSearchDenpyoNumber.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtFromSearchDenpyoNumber.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFromSearchDenpyoNumber.Name = "txtFromSearchDenpyoNumber"
        Me.txtFromSearchDenpyoNumber.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFromSearchDenpyoNumber.Size = New System.Drawing.Size(56, 20)
        Me.txtFromSearchDenpyoNumber.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFromSearchDenpyoNumber.TabIndex = 4
        Me.txtFromSearchDenpyoNumber.Value = Nothing
        '
        'uclSearchDenpyoNumber
        '
        Me.uclSearchDenpyoNumber.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclSearchDenpyoNumber.Location = New System.Drawing.Point(16, 48)
        Me.uclSearchDenpyoNumber.Name = "uclSearchDenpyoNumber"
        Me.uclSearchDenpyoNumber.Size = New System.Drawing.Size(104, 20)
        Me.uclSearchDenpyoNumber.TabIndex = 6
        Me.uclSearchDenpyoNumber.TabStop = False
        Me.uclSearchDenpyoNumber.Text = "伝票番号"
        '
        'lblFromSearchDenpyoNumber
        '
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblFromSearchDenpyoNumber.Appearance = Appearance12
        Me.lblFromSearchDenpyoNumber.Location = New System.Drawing.Point(184, 48)
        Me.lblFromSearchDenpyoNumber.Name = "lblFromSearchDenpyoNumber"
        Me.lblFromSearchDenpyoNumber.Size = New System.Drawing.Size(24, 20)
        Me.lblFromSearchDenpyoNumber.TabIndex = 8
        Me.lblFromSearchDenpyoNumber.Text = "番"
        '
        'lblFromToSearchDenpyoNumber
        '
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblFromToSearchDenpyoNumber.Appearance = Appearance13
        Me.lblFromToSearchDenpyoNumber.Location = New System.Drawing.Point(208, 48)
        Me.lblFromToSearchDenpyoNumber.Name = "lblFromToSearchDenpyoNumber"
        Me.lblFromToSearchDenpyoNumber.Size = New System.Drawing.Size(24, 20)
        Me.lblFromToSearchDenpyoNumber.TabIndex = 9
        Me.lblFromToSearchDenpyoNumber.Text = "～"
        '
        'txtToSearchDenpyoNumber
        '
        Me.txtToSearchDenpyoNumber.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtToSearchDenpyoNumber.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtToSearchDenpyoNumber.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("######", "", "", "-", "", "", "")
        Me.txtToSearchDenpyoNumber.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtToSearchDenpyoNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtToSearchDenpyoNumber.Format = New GrapeCity.Win.Input.NumberDisplayFormat("######", "", "", "-", "", "", "")
        Me.txtToSearchDenpyoNumber.Location = New System.Drawing.Point(232, 48)
        Me.txtToSearchDenpyoNumber.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtToSearchDenpyoNumber.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtToSearchDenpyoNumber.Name = "txtToSearchDenpyoNumber"
        Me.txtToSearchDenpyoNumber.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtToSearchDenpyoNumber.Size = New System.Drawing.Size(56, 20)
        Me.txtToSearchDenpyoNumber.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtToSearchDenpyoNumber.TabIndex = 5
        Me.txtToSearchDenpyoNumber.Value = Nothing
        '
        'lblToSearchDenpyoNumber
        '
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblToSearchDenpyoNumber.Appearance = Appearance14
        Me.lblToSearchDenpyoNumber.Location = New System.Drawing.Point(288, 48)
        Me.lblToSearchDenpyoNumber.Name = "lblToSearchDenpyoNumber"
        Me.lblToSearchDenpyoNumber.Size = New System.Drawing.Size(24, 20)
        Me.lblToSearchDenpyoNumber.TabIndex = 11
        Me.lblToSearchDenpyoNumber.Text = "番"
        '
        'pnlSearchNaibuTorihikiKbn
        '
        Me.pnlSearchNaibuTorihikiKbn.Controls.Add(Me.optSearchNaibuTorihikiKbn0)
        Me.pnlSearchNaibuTorihikiKbn.Controls.Add(Me.optSearchNaibuTorihikiKbn1)
        Me.pnlSearchNaibuTorihikiKbn.Controls.Add(Me.optSearchNaibuTorihikiKbn2)
        Me.pnlSearchNaibuTorihikiKbn.Location = New System.Drawing.Point(120, 96)
        Me.pnlSearchNaibuTorihikiKbn.Name = "pnlSearchNaibuTorihikiKbn"
        Me.pnlSearchNaibuTorihikiKbn.Size = New System.Drawing.Size(344, 20)
        Me.pnlSearchNaibuTorihikiKbn.TabIndex = 2
        '
        'optSearchNaibuTorihikiKbn0
        '
        Me.optSearchNaibuTorihikiKbn0.Checked = True
        Me.optSearchNaibuTorihikiKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optSearchNaibuTorihikiKbn0.Name = "optSearchNaibuTorihikiKbn0"
        Me.optSearchNaibuTorihikiKbn0.Size = New System.Drawing.Size(56, 20)
        Me.optSearchNaibuTorihikiKbn0.TabIndex = 0
        Me.optSearchNaibuTorihikiKbn0.TabStop = True
        Me.optSearchNaibuTorihikiKbn0.Text = "含む"
        '
        'optSearchNaibuTorihikiKbn1
        '
        Me.optSearchNaibuTorihikiKbn1.Location = New System.Drawing.Point(72, 0)
        Me.optSearchNaibuTorihikiKbn1.Name = "optSearchNaibuTorihikiKbn1"
        Me.optSearchNaibuTorihikiKbn1.Size = New System.Drawing.Size(80, 20)
        Me.optSearchNaibuTorihikiKbn1.TabIndex = 1
        Me.optSearchNaibuTorihikiKbn1.Text = "含まない"
        '
        'optSearchNaibuTorihikiKbn2
        '
        Me.optSearchNaibuTorihikiKbn2.Location = New System.Drawing.Point(176, 0)
        Me.optSearchNaibuTorihikiKbn2.Name = "optSearchNaibuTorihikiKbn2"
        Me.optSearchNaibuTorihikiKbn2.Size = New System.Drawing.Size(112, 20)
        Me.optSearchNaibuTorihikiKbn2.TabIndex = 2
        Me.optSearchNaibuTorihikiKbn2.Text = "内部取引のみ"
        '
        'gpbSearch2
        '
        Me.gpbSearch2.Controls.Add(Me.uclNarrowFusen)
        Me.gpbSearch2.Controls.Add(Me.pnlSearchNaibuTorihikiKbn)
        Me.gpbSearch2.Controls.Add(Me.uclSearchNaibuTorihikiKbn)
        Me.gpbSearch2.Controls.Add(Me.uclSearchFusen)
        Me.gpbSearch2.Controls.Add(Me.uclSearchKakuninMarkName)
        Me.gpbSearch2.Controls.Add(Me.uclSearchKakuninMark)
        Me.gpbSearch2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance15.ForeColor = System.Drawing.Color.Blue
        Me.gpbSearch2.HeaderAppearance = Appearance15
        Me.gpbSearch2.Location = New System.Drawing.Point(16, 334)
        Me.gpbSearch2.Name = "gpbSearch2"
        Me.gpbSearch2.Size = New System.Drawing.Size(480, 128)
        Me.gpbSearch2.TabIndex = 1
        Me.gpbSearch2.Text = "詳細検索条件２"
        '
        'uclNarrowFusen
        '
        Me.uclNarrowFusen.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.uclNarrowFusen.ForeColor = System.Drawing.SystemColors.ControlText
        Me.uclNarrowFusen.InputText = ""
        Me.uclNarrowFusen.Location = New System.Drawing.Point(120, 48)
        Me.uclNarrowFusen.Name = "uclNarrowFusen"
        Me.uclNarrowFusen.Size = New System.Drawing.Size(330, 40)
        Me.uclNarrowFusen.TabIndex = 1
        '
        'uclSearchNaibuTorihikiKbn
        '
        Me.uclSearchNaibuTorihikiKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclSearchNaibuTorihikiKbn.Location = New System.Drawing.Point(16, 96)
        Me.uclSearchNaibuTorihikiKbn.Name = "uclSearchNaibuTorihikiKbn"
        Me.uclSearchNaibuTorihikiKbn.Size = New System.Drawing.Size(104, 20)
        Me.uclSearchNaibuTorihikiKbn.TabIndex = 86
        Me.uclSearchNaibuTorihikiKbn.TabStop = False
        Me.uclSearchNaibuTorihikiKbn.Text = "内部取引"
        '
        'uclSearchFusen
        '
        Me.uclSearchFusen.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclSearchFusen.Location = New System.Drawing.Point(16, 48)
        Me.uclSearchFusen.Name = "uclSearchFusen"
        Me.uclSearchFusen.Size = New System.Drawing.Size(104, 20)
        Me.uclSearchFusen.TabIndex = 84
        Me.uclSearchFusen.TabStop = False
        Me.uclSearchFusen.Text = "付箋紙"
        '
        'uclSearchKakuninMarkName
        '
        Me.uclSearchKakuninMarkName.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.uclSearchKakuninMarkName.FocusForeColor = System.Drawing.SystemColors.WindowText
        Me.uclSearchKakuninMarkName.Location = New System.Drawing.Point(120, 24)
        Me.uclSearchKakuninMarkName.Modified = False
        Me.uclSearchKakuninMarkName.Name = "uclSearchKakuninMarkName"
        Me.uclSearchKakuninMarkName.SelectedItem = Nothing
        Me.uclSearchKakuninMarkName.SelectedText = Nothing
        Me.uclSearchKakuninMarkName.Size = New System.Drawing.Size(56, 20)
        Me.uclSearchKakuninMarkName.TabIndex = 0
        '
        'uclSearchKakuninMark
        '
        Me.uclSearchKakuninMark.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclSearchKakuninMark.Location = New System.Drawing.Point(16, 24)
        Me.uclSearchKakuninMark.Name = "uclSearchKakuninMark"
        Me.uclSearchKakuninMark.Size = New System.Drawing.Size(104, 20)
        Me.uclSearchKakuninMark.TabIndex = 82
        Me.uclSearchKakuninMark.TabStop = False
        Me.uclSearchKakuninMark.Text = "確認マーク"
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnOK.ExecuteEnterClick = False
        Me.btnOK.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnOK.Location = New System.Drawing.Point(304, 524)
        Me.btnOK.MoveShiftEnter = True
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 32)
        Me.btnOK.TabIndex = 3
        Me.btnOK.Text = "ＯＫ"
        Me.btnOK.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnCancel.ExecuteEnterClick = False
        Me.btnCancel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(408, 524)
        Me.btnCancel.MoveShiftEnter = True
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 32)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "ｷｬﾝｾﾙ"
        Me.btnCancel.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'gpbTokurei
        '
        Me.gpbTokurei.Controls.Add(Me.cmbTokurei)
        Me.gpbTokurei.Controls.Add(Me.uclTokurei)
        Me.gpbTokurei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance21.ForeColor = System.Drawing.Color.Blue
        Me.gpbTokurei.HeaderAppearance = Appearance21
        Me.gpbTokurei.Location = New System.Drawing.Point(16, 468)
        Me.gpbTokurei.Name = "gpbTokurei"
        Me.gpbTokurei.Size = New System.Drawing.Size(480, 46)
        Me.gpbTokurei.TabIndex = 2
        Me.gpbTokurei.Text = "詳細検索条件３"
        '
        'cmbTokurei
        '
        Me.cmbTokurei.ControlEffect = GrapeCity.Win.Input.ControlEffect.[Default]
        Me.cmbTokurei.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTokurei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbTokurei.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbTokurei.Location = New System.Drawing.Point(166, 19)
        Me.cmbTokurei.MaxDropDownItems = 16
        Me.cmbTokurei.Name = "cmbTokurei"
        Me.cmbTokurei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cmbTokurei.Size = New System.Drawing.Size(190, 20)
        Me.cmbTokurei.TabIndex = 24
        Me.cmbTokurei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cmbTokurei.Value = ""
        '
        'uclTokurei
        '
        Me.uclTokurei.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclTokurei.Location = New System.Drawing.Point(16, 19)
        Me.uclTokurei.Name = "uclTokurei"
        Me.uclTokurei.Size = New System.Drawing.Size(144, 20)
        Me.uclTokurei.TabIndex = 0
        Me.uclTokurei.TabStop = False
        Me.uclTokurei.Text = "帳簿のみ保存の特例"
        '
        'frmZaiGtSearchMotochoShiji
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(506, 569)
        Me.Controls.Add(Me.gpbTokurei)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.gpbSearch2)
        Me.Controls.Add(Me.gpbSearch1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmZaiGtSearchMotochoShiji"
        Me.Text = "検索元帳指示"
        CType(Me.gpbSearch1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSearch1.ResumeLayout(False)
        Me.pnlSearchZeikomiSanmanKbn.ResumeLayout(False)
        Me.pnlSearchInputKbn.ResumeLayout(False)
        CType(Me.txtFromSearchKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtToSearchKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSearchKariKashiKbn.ResumeLayout(False)
        CType(Me.txtToSearchMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFromSearchMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFromSearchDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtToSearchDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFromSearchDenpyoNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtToSearchDenpyoNumber, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSearchNaibuTorihikiKbn.ResumeLayout(False)
        CType(Me.gpbSearch2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbSearch2.ResumeLayout(False)
        CType(Me.gpbTokurei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbTokurei.ResumeLayout(False)
        CType(Me.cmbTokurei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
