Partial Class frmZaiSwFurikaeDenpyoInput
    Inherits frmZaiSwShiwakeInputBase

    '''<summary> 
    '''Required method for Windows Form Designer support. 
    '''Do not change the method contents inside the source code editor. The Forms designer might 
    '''not be able to load this method if it was changed manually. 
    '''</summary> 
    <DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ToolTipData2 As Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Ixvorio.Framework.Data.SheetToolTipDataCollection
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiSwFurikaeDenpyoInput))
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.pnlInputArea = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.txtZeinukiKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.JalnorexLine1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblDenpyoNumber = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtDenpyoNumber = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblAdditionalInfoInput = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblAdditionalInfo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKakuninMark = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFusen = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKakuchoTekiyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShohizeigaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKashiSeikyuKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKashiKazeiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKashiZeiritsuKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKashiInputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKashiBumon = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKariSeikyuKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKariKazeiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKariZeiritsuKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKariInputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKariBumon = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblNaibuTorihikiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKessanKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.linKashi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.linKari = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.linKakuninMarkRight = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.linShohizeigakuLeft = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.linShohizeigakuBottom = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.txtShohizeiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.uclKashiSeikyuKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSwSeikyuKbnTextEditor
        Me.linKakuninMarkLeft = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.linShohizeigakuTop = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.linShohizeigakuRight = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblDenpyoDateDay = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtShohizeigaku = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwFreezableResultNumericEditor
        Me.txtKakuchoTekiyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.linLockIcon = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.uclKashiKamokuCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSwKamokuIDTextEditor
        Me.uclKashiBumonCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSwBumonIDTextEditor
        Me.uclKashiZeiritsuKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSwZeiRitsuKbnTextEditor
        Me.uclKashiHojoCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSwHojoIDTextEditor
        Me.uclKashiKazeiKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSwKazeiKbnTextEditor
        Me.uclKashiInputKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSwInputKbnTextEditor
        Me.uclKariBumonCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSwBumonIDTextEditor
        Me.uclKariInputKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSwInputKbnTextEditor
        Me.uclKariKazeiKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSwKazeiKbnTextEditor
        Me.uclKariSeikyuKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSwSeikyuKbnTextEditor
        Me.uclKariZeiritsuKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSwZeiRitsuKbnTextEditor
        Me.uclKariHojoCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSwHojoIDTextEditor
        Me.uclKariKamokuCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSwKamokuIDTextEditor
        Me.chkNaibuTorihikiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.linKakuninMarkBottom = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.linKakuninMarkTop = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.uclFusen = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwClipNoteButton
        Me.lblKari = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKariKamokuHyojiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtKashiHojoHyojiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.lblKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblTekiyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtDenpyoDateDay = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblDenpyoDateMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtDenpyoDateMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtKashiKamokuHyojiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.lblKashi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKariHojoHyojiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.linNaibuTorihikiKbnBox = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblDeleteKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtDeleteKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.txtKessanKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.uclTekiyo = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSwTekiyoTextEditor
        Me.uclKakuninMark = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKakuninMarkComboEditor
        Me.dgdDenpyoList = New Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx
        Me.btnRowAffirmation = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton
        Me.lblEmptyBox = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.linEmpty = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblKariRuikei = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKariRuikei = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtTaishakuSagaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblTaishakuSagaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKashiRuikei = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtKashiRuikei = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.btnPrevDenpyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton
        Me.btnNextDenpyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton
        Me.btnDenpyoAdd = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton
        Me.btnDenpyoDelete = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton
        Me.uclShoriSettei = New Jalnorex.Ixvorio.Zai.Fw2.UI.ZaiFw2ShoriSettei
        Me.lblKessan = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblTsuki = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblDay = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.txtTsuki = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtDay = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.txtNo = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.lblNo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblDeleteDenpyoKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.linDate1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.linDate2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.vsbDenpyoIchiran = New Jalnorex.Ixvorio.Framework.UI.JalnorexScrollBar
        Me.txtKessan = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.linBox1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.uclBaseFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
        CType(Me.txtShiwakeMaisu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBaseArea.SuspendLayout()
        Me.pnlBaseList.SuspendLayout()
        Me.pnlBaseUserArea.SuspendLayout()
        Me.pnlBaseGetsuji.SuspendLayout()
        Me.pnlBaseInput.SuspendLayout()
        Me.pnlImage.SuspendLayout()
        CType(Me.picImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.epdShohizeigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.epdKariSeikyuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.epdKashiSeikyuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlInputArea.SuspendLayout()
        CType(Me.txtZeinukiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDenpyoNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShohizeiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShohizeigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKakuchoTekiyo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkNaibuTorihikiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKariKamokuHyojiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKashiHojoHyojiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDenpyoDateDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDenpyoDateMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKashiKamokuHyojiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKariHojoHyojiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDeleteKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgdDenpyoList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKariRuikei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTaishakuSagaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKashiRuikei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTsuki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vsbDenpyoIchiran, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKessan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlShiwakeStacker
        '
        Me.pnlShiwakeStacker.Location = New System.Drawing.Point(0, 153)
        Me.pnlShiwakeStacker.Size = New System.Drawing.Size(184, 18)
        '
        'pnlInfo
        '
        Me.pnlInfo.Location = New System.Drawing.Point(0, 145)
        Me.pnlInfo.Size = New System.Drawing.Size(184, 36)
        '
        'pnlShiwakeJisho
        '
        Me.pnlShiwakeJisho.Location = New System.Drawing.Point(2, 153)
        Me.pnlShiwakeJisho.Size = New System.Drawing.Size(184, 18)
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        Me.uclBaseHeader.Location = New System.Drawing.Point(0, 21)
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = Me.F10KeyDispInput
        Me.uclBaseFunction.F6KeyText = Me.F6KeyDispFurikae
        Me.uclBaseFunction.F8KeyText = Me.F8KeyDispFurikae
        Me.uclBaseFunction.F9KeyText = Me.F9KeyDispFurikae
        Me.uclBaseFunction.SF10Enabled = False
        Me.uclBaseFunction.SF10KeyText = ""
        Me.uclBaseFunction.SF11Enabled = False
        Me.uclBaseFunction.SF4Enabled = True
        Me.uclBaseFunction.SF5Enabled = False
        Me.uclBaseFunction.SF5KeyText = ""
        Me.uclBaseFunction.SF6Enabled = False
        Me.uclBaseFunction.SF6KeyText = ""
        Me.uclBaseFunction.SF7KeyText = Me.F5KeyDispDeleteFurikae
        Me.uclBaseFunction.SF8Enabled = False
        Me.uclBaseFunction.SF8KeyText = ""
        '
        'pnlBaseArea
        '
        Me.pnlBaseArea.Location = New System.Drawing.Point(0, 55)
        Me.pnlBaseArea.Size = New System.Drawing.Size(1014, 340)
        '
        'pnlBaseList
        '
        Me.pnlBaseList.Controls.Add(Me.vsbDenpyoIchiran)
        Me.pnlBaseList.Controls.Add(Me.dgdDenpyoList)
        Me.pnlBaseList.Location = New System.Drawing.Point(0, 188)
        Me.pnlBaseList.Size = New System.Drawing.Size(1014, 152)
        '
        'splBaseImplantGuide
        '
        Me.splBaseImplantGuide.Location = New System.Drawing.Point(0, 184)
        '
        'pnlBaseImplantGuide
        '
        Me.pnlBaseImplantGuide.Size = New System.Drawing.Size(1014, 184)
        '
        'pnlBaseUserArea
        '
        Me.pnlBaseUserArea.Controls.Add(Me.txtKessan)
        Me.pnlBaseUserArea.Controls.Add(Me.linDate2)
        Me.pnlBaseUserArea.Controls.Add(Me.linDate1)
        Me.pnlBaseUserArea.Controls.Add(Me.btnPrevDenpyo)
        Me.pnlBaseUserArea.Controls.Add(Me.btnNextDenpyo)
        Me.pnlBaseUserArea.Controls.Add(Me.btnDenpyoAdd)
        Me.pnlBaseUserArea.Controls.Add(Me.btnDenpyoDelete)
        Me.pnlBaseUserArea.Controls.Add(Me.lblKessan)
        Me.pnlBaseUserArea.Controls.Add(Me.lblTsuki)
        Me.pnlBaseUserArea.Controls.Add(Me.txtTsuki)
        Me.pnlBaseUserArea.Controls.Add(Me.txtDay)
        Me.pnlBaseUserArea.Controls.Add(Me.txtNo)
        Me.pnlBaseUserArea.Controls.Add(Me.lblNo)
        Me.pnlBaseUserArea.Controls.Add(Me.lblDeleteDenpyoKbn)
        Me.pnlBaseUserArea.Controls.Add(Me.lblDay)
        Me.pnlBaseUserArea.Size = New System.Drawing.Size(1014, 30)
        Me.pnlBaseUserArea.TabIndex = 0
        '
        'pnlBaseGetsuji
        '
        Me.pnlBaseGetsuji.Controls.Add(Me.uclShoriSettei)
        Me.pnlBaseGetsuji.Controls.SetChildIndex(Me.txtShiwakeMaisu, 0)
        Me.pnlBaseGetsuji.Controls.SetChildIndex(Me.GetsujiSelector1, 0)
        Me.pnlBaseGetsuji.Controls.SetChildIndex(Me.uclShoriSettei, 0)
        '
        'GetsujiSelector1
        '
        Me.GetsujiSelector1.Button01DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.Kessan
        Me.GetsujiSelector1.Button02DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.Kessan
        Me.GetsujiSelector1.Button03DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.Kessan
        Me.GetsujiSelector1.Button04DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.Kessan
        Me.GetsujiSelector1.Button05DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.Kessan
        Me.GetsujiSelector1.Button06DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.Kessan
        Me.GetsujiSelector1.Button07DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.Kessan
        Me.GetsujiSelector1.Button08DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.Kessan
        Me.GetsujiSelector1.Button09DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.Kessan
        Me.GetsujiSelector1.Button10DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.Kessan
        Me.GetsujiSelector1.Button11DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.Kessan
        Me.GetsujiSelector1.Button12DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.Kessan
        Me.GetsujiSelector1.Button13DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.Kessan
        Me.GetsujiSelector1.Button14DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.Kessan
        Me.GetsujiSelector1.Button15DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.Kessan
        Me.GetsujiSelector1.Button16DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.Kessan
        '
        'pnlBaseInput
        '
        Me.pnlBaseInput.Controls.Add(Me.uclBaseFixGuide)
        Me.pnlBaseInput.Controls.Add(Me.lblTaishakuSagaku)
        Me.pnlBaseInput.Controls.Add(Me.lblKariRuikei)
        Me.pnlBaseInput.Controls.Add(Me.btnRowAffirmation)
        Me.pnlBaseInput.Controls.Add(Me.pnlInputArea)
        Me.pnlBaseInput.Controls.Add(Me.txtKariRuikei)
        Me.pnlBaseInput.Controls.Add(Me.txtTaishakuSagaku)
        Me.pnlBaseInput.Controls.Add(Me.lblKashiRuikei)
        Me.pnlBaseInput.Controls.Add(Me.txtKashiRuikei)
        Me.pnlBaseInput.Controls.Add(Me.linEmpty)
        Me.pnlBaseInput.Controls.Add(Me.lblEmptyBox)
        Me.pnlBaseInput.Location = New System.Drawing.Point(0, 395)
        Me.pnlBaseInput.Size = New System.Drawing.Size(1014, 182)
        Me.pnlBaseInput.Controls.SetChildIndex(Me.pnlInfo, 0)
        Me.pnlBaseInput.Controls.SetChildIndex(Me.pnlShiwakeStacker, 0)
        Me.pnlBaseInput.Controls.SetChildIndex(Me.pnlShiwakeJisho, 0)
        Me.pnlBaseInput.Controls.SetChildIndex(Me.lblEmptyBox, 0)
        Me.pnlBaseInput.Controls.SetChildIndex(Me.linEmpty, 0)
        Me.pnlBaseInput.Controls.SetChildIndex(Me.txtKashiRuikei, 0)
        Me.pnlBaseInput.Controls.SetChildIndex(Me.lblKashiRuikei, 0)
        Me.pnlBaseInput.Controls.SetChildIndex(Me.txtTaishakuSagaku, 0)
        Me.pnlBaseInput.Controls.SetChildIndex(Me.txtKariRuikei, 0)
        Me.pnlBaseInput.Controls.SetChildIndex(Me.pnlInputArea, 0)
        Me.pnlBaseInput.Controls.SetChildIndex(Me.btnRowAffirmation, 0)
        Me.pnlBaseInput.Controls.SetChildIndex(Me.lblKariRuikei, 0)
        Me.pnlBaseInput.Controls.SetChildIndex(Me.lblTaishakuSagaku, 0)
        Me.pnlBaseInput.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.pnlBaseInput.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.Location = New System.Drawing.Point(924, 144)
        Me.btnBaseAffirmation.TabStop = False
        '
        'pnlImage
        '
        Me.pnlImage.Size = New System.Drawing.Size(45, 45)
        '
        'picImage
        '
        Me.picImage.Size = New System.Drawing.Size(39, 39)
        '
        'LockImageList
        '
        Me.LockImageList.ImageStream = CType(resources.GetObject("LockImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.LockImageList.Images.SetKeyName(0, "LockIconBig2.png")
        '
        'ClipNoteImageList
        '
        Me.ClipNoteImageList.ImageStream = CType(resources.GetObject("ClipNoteImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ClipNoteImageList.Images.SetKeyName(0, "")
        Me.ClipNoteImageList.Images.SetKeyName(1, "")
        Me.ClipNoteImageList.Images.SetKeyName(2, "")
        Me.ClipNoteImageList.Images.SetKeyName(3, "")
        '
        'pnlInputArea
        '
        Me.pnlInputArea.Controls.Add(Me.txtZeinukiKingaku)
        Me.pnlInputArea.Controls.Add(Me.JalnorexLine1)
        Me.pnlInputArea.Controls.Add(Me.lblDenpyoNumber)
        Me.pnlInputArea.Controls.Add(Me.txtDenpyoNumber)
        Me.pnlInputArea.Controls.Add(Me.lblAdditionalInfoInput)
        Me.pnlInputArea.Controls.Add(Me.lblAdditionalInfo)
        Me.pnlInputArea.Controls.Add(Me.lblKakuninMark)
        Me.pnlInputArea.Controls.Add(Me.lblFusen)
        Me.pnlInputArea.Controls.Add(Me.lblKakuchoTekiyo)
        Me.pnlInputArea.Controls.Add(Me.lblShohizeigaku)
        Me.pnlInputArea.Controls.Add(Me.lblKashiSeikyuKbn)
        Me.pnlInputArea.Controls.Add(Me.lblKashiKazeiKbn)
        Me.pnlInputArea.Controls.Add(Me.lblKashiZeiritsuKbn)
        Me.pnlInputArea.Controls.Add(Me.lblKashiInputKbn)
        Me.pnlInputArea.Controls.Add(Me.lblKashiBumon)
        Me.pnlInputArea.Controls.Add(Me.lblKariSeikyuKbn)
        Me.pnlInputArea.Controls.Add(Me.lblKariKazeiKbn)
        Me.pnlInputArea.Controls.Add(Me.lblKariZeiritsuKbn)
        Me.pnlInputArea.Controls.Add(Me.lblKariInputKbn)
        Me.pnlInputArea.Controls.Add(Me.lblKariBumon)
        Me.pnlInputArea.Controls.Add(Me.lblNaibuTorihikiKbn)
        Me.pnlInputArea.Controls.Add(Me.lblKessanKbn)
        Me.pnlInputArea.Controls.Add(Me.linKashi)
        Me.pnlInputArea.Controls.Add(Me.linKari)
        Me.pnlInputArea.Controls.Add(Me.linKakuninMarkRight)
        Me.pnlInputArea.Controls.Add(Me.linShohizeigakuLeft)
        Me.pnlInputArea.Controls.Add(Me.linShohizeigakuBottom)
        Me.pnlInputArea.Controls.Add(Me.txtShohizeiKbn)
        Me.pnlInputArea.Controls.Add(Me.txtKingaku)
        Me.pnlInputArea.Controls.Add(Me.uclKashiSeikyuKbn)
        Me.pnlInputArea.Controls.Add(Me.linKakuninMarkLeft)
        Me.pnlInputArea.Controls.Add(Me.linShohizeigakuTop)
        Me.pnlInputArea.Controls.Add(Me.linShohizeigakuRight)
        Me.pnlInputArea.Controls.Add(Me.lblDenpyoDateDay)
        Me.pnlInputArea.Controls.Add(Me.txtShohizeigaku)
        Me.pnlInputArea.Controls.Add(Me.txtKakuchoTekiyo)
        Me.pnlInputArea.Controls.Add(Me.linLockIcon)
        Me.pnlInputArea.Controls.Add(Me.uclKashiKamokuCode)
        Me.pnlInputArea.Controls.Add(Me.uclKashiBumonCode)
        Me.pnlInputArea.Controls.Add(Me.uclKashiZeiritsuKbn)
        Me.pnlInputArea.Controls.Add(Me.uclKashiHojoCode)
        Me.pnlInputArea.Controls.Add(Me.uclKashiKazeiKbn)
        Me.pnlInputArea.Controls.Add(Me.uclKashiInputKbn)
        Me.pnlInputArea.Controls.Add(Me.uclKariBumonCode)
        Me.pnlInputArea.Controls.Add(Me.uclKariInputKbn)
        Me.pnlInputArea.Controls.Add(Me.uclKariKazeiKbn)
        Me.pnlInputArea.Controls.Add(Me.uclKariSeikyuKbn)
        Me.pnlInputArea.Controls.Add(Me.uclKariZeiritsuKbn)
        Me.pnlInputArea.Controls.Add(Me.uclKariHojoCode)
        Me.pnlInputArea.Controls.Add(Me.uclKariKamokuCode)
        Me.pnlInputArea.Controls.Add(Me.chkNaibuTorihikiKbn)
        Me.pnlInputArea.Controls.Add(Me.linKakuninMarkBottom)
        Me.pnlInputArea.Controls.Add(Me.linKakuninMarkTop)
        Me.pnlInputArea.Controls.Add(Me.uclFusen)
        Me.pnlInputArea.Controls.Add(Me.lblKari)
        Me.pnlInputArea.Controls.Add(Me.txtKariKamokuHyojiName)
        Me.pnlInputArea.Controls.Add(Me.txtKashiHojoHyojiName)
        Me.pnlInputArea.Controls.Add(Me.lblKingaku)
        Me.pnlInputArea.Controls.Add(Me.lblTekiyo)
        Me.pnlInputArea.Controls.Add(Me.txtDenpyoDateDay)
        Me.pnlInputArea.Controls.Add(Me.lblDenpyoDateMonth)
        Me.pnlInputArea.Controls.Add(Me.txtDenpyoDateMonth)
        Me.pnlInputArea.Controls.Add(Me.txtKashiKamokuHyojiName)
        Me.pnlInputArea.Controls.Add(Me.lblKashi)
        Me.pnlInputArea.Controls.Add(Me.txtKariHojoHyojiName)
        Me.pnlInputArea.Controls.Add(Me.linNaibuTorihikiKbnBox)
        Me.pnlInputArea.Controls.Add(Me.lblDeleteKbn)
        Me.pnlInputArea.Controls.Add(Me.txtDeleteKbn)
        Me.pnlInputArea.Controls.Add(Me.txtKessanKbn)
        Me.pnlInputArea.Controls.Add(Me.uclTekiyo)
        Me.pnlInputArea.Controls.Add(Me.uclKakuninMark)
        Me.pnlInputArea.Location = New System.Drawing.Point(8, 28)
        Me.pnlInputArea.Name = "pnlInputArea"
        Me.pnlInputArea.Size = New System.Drawing.Size(981, 112)
        Me.pnlInputArea.TabIndex = 0
        '
        'txtZeinukiKingaku
        '
        Me.txtZeinukiKingaku.BackColor = System.Drawing.Color.Lavender
        Me.txtZeinukiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeinukiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtZeinukiKingaku.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtZeinukiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtZeinukiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeinukiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeinukiKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtZeinukiKingaku.IsUseTenKeyDecimalReplace = True
        Me.txtZeinukiKingaku.Location = New System.Drawing.Point(549, 71)
        Me.txtZeinukiKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZeinukiKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZeinukiKingaku.Name = "txtZeinukiKingaku"
        Me.txtZeinukiKingaku.ReadOnly = True
        Me.txtZeinukiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Operator, GrapeCity.Win.Input.KeyActions.Operator, GrapeCity.Win.Input.KeyActions.Operator, GrapeCity.Win.Input.KeyActions.Operator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZeinukiKingaku.Size = New System.Drawing.Size(140, 18)
        Me.txtZeinukiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeinukiKingaku.TabIndex = 51
        Me.txtZeinukiKingaku.TabStop = False
        Me.txtZeinukiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZeinukiKingaku.Value = Nothing
        Me.txtZeinukiKingaku.Visible = False
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineColor = System.Drawing.Color.SteelBlue
        Me.JalnorexLine1.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine1.Location = New System.Drawing.Point(569, 88)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(1, 23)
        Me.JalnorexLine1.TabIndex = 94
        Me.JalnorexLine1.TabStop = False
        '
        'lblDenpyoNumber
        '
        Appearance45.ForeColor = System.Drawing.Color.White
        Appearance45.TextHAlignAsString = "Center"
        Appearance45.TextVAlignAsString = "Middle"
        Me.lblDenpyoNumber.Appearance = Appearance45
        Me.lblDenpyoNumber.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblDenpyoNumber.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblDenpyoNumber.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDenpyoNumber.Location = New System.Drawing.Point(20, 0)
        Me.lblDenpyoNumber.Name = "lblDenpyoNumber"
        Me.lblDenpyoNumber.Size = New System.Drawing.Size(54, 45)
        Me.lblDenpyoNumber.TabIndex = 2
        Me.lblDenpyoNumber.Text = "No."
        '
        'txtDenpyoNumber
        '
        Me.txtDenpyoNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.txtDenpyoNumber.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDenpyoNumber.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtDenpyoNumber.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("######", "", "", "-", "", "", "")
        Me.txtDenpyoNumber.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDenpyoNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDenpyoNumber.Format = New GrapeCity.Win.Input.NumberDisplayFormat("######", "", "", "-", "", "", "")
        Me.txtDenpyoNumber.Location = New System.Drawing.Point(20, 44)
        Me.txtDenpyoNumber.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtDenpyoNumber.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDenpyoNumber.Name = "txtDenpyoNumber"
        Me.txtDenpyoNumber.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Operator, GrapeCity.Win.Input.KeyActions.Operator, GrapeCity.Win.Input.KeyActions.Operator, GrapeCity.Win.Input.KeyActions.Operator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDenpyoNumber.Size = New System.Drawing.Size(54, 67)
        Me.txtDenpyoNumber.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDenpyoNumber.TabIndex = 27
        Me.txtDenpyoNumber.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtDenpyoNumber.Value = Nothing
        '
        'lblAdditionalInfoInput
        '
        Appearance46.BackColor = System.Drawing.SystemColors.Control
        Appearance46.BackColorDisabled = System.Drawing.SystemColors.Control
        Appearance46.BorderColor = System.Drawing.Color.SteelBlue
        Appearance46.ForeColor = System.Drawing.Color.White
        Appearance46.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Appearance46.TextHAlignAsString = "Center"
        Appearance46.TextVAlignAsString = "Middle"
        Me.lblAdditionalInfoInput.Appearance = Appearance46
        Me.lblAdditionalInfoInput.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblAdditionalInfoInput.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAdditionalInfoInput.Location = New System.Drawing.Point(808, 88)
        Me.lblAdditionalInfoInput.Name = "lblAdditionalInfoInput"
        Me.lblAdditionalInfoInput.Size = New System.Drawing.Size(84, 23)
        Me.lblAdditionalInfoInput.TabIndex = 93
        '
        'lblAdditionalInfo
        '
        appearance1.ForeColor = System.Drawing.Color.White
        appearance1.TextHAlignAsString = "Center"
        appearance1.TextVAlignAsString = "Middle"
        Me.lblAdditionalInfo.Appearance = appearance1
        Me.lblAdditionalInfo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAdditionalInfo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblAdditionalInfo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAdditionalInfo.Location = New System.Drawing.Point(808, KashikataEndColumn)
        Me.lblAdditionalInfo.Name = "lblAdditionalInfo"
        Me.lblAdditionalInfo.Size = New System.Drawing.Size(84, 23)
        Me.lblAdditionalInfo.TabIndex = 87
        Me.lblAdditionalInfo.Text = "付加情報"
        '
        'lblKakuninMark
        '
        appearance4.ForeColor = System.Drawing.Color.White
        appearance4.TextHAlignAsString = "Center"
        appearance4.TextVAlignAsString = "Middle"
        Me.lblKakuninMark.Appearance = appearance4
        Me.lblKakuninMark.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKakuninMark.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKakuninMark.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakuninMark.Location = New System.Drawing.Point(930, KashikataEndColumn)
        Me.lblKakuninMark.Name = "lblKakuninMark"
        Me.lblKakuninMark.Size = New System.Drawing.Size(50, 23)
        Me.lblKakuninMark.TabIndex = 23
        Me.lblKakuninMark.Text = "確ﾏｰｸ"
        '
        'lblFusen
        '
        Appearance44.ForeColor = System.Drawing.Color.White
        Appearance44.TextHAlignAsString = "Center"
        Appearance44.TextVAlignAsString = "Middle"
        Me.lblFusen.Appearance = Appearance44
        Me.lblFusen.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblFusen.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFusen.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFusen.Location = New System.Drawing.Point(891, KashikataEndColumn)
        Me.lblFusen.Name = "lblFusen"
        Me.lblFusen.Size = New System.Drawing.Size(40, 23)
        Me.lblFusen.TabIndex = KashikataEndColumn
        Me.lblFusen.Text = "付箋"
        '
        'lblKakuchoTekiyo
        '
        appearance2.ForeColor = System.Drawing.Color.White
        appearance2.TextHAlignAsString = "Center"
        appearance2.TextVAlignAsString = "Middle"
        Me.lblKakuchoTekiyo.Appearance = appearance2
        Me.lblKakuchoTekiyo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKakuchoTekiyo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKakuchoTekiyo.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakuchoTekiyo.Location = New System.Drawing.Point(688, KashikataEndColumn)
        Me.lblKakuchoTekiyo.Name = "lblKakuchoTekiyo"
        Me.lblKakuchoTekiyo.Size = New System.Drawing.Size(121, 23)
        Me.lblKakuchoTekiyo.TabIndex = 21
        Me.lblKakuchoTekiyo.Text = "帳簿のみ保存の特例"
        '
        'lblShohizeigaku
        '
        appearance7.ForeColor = System.Drawing.Color.White
        appearance7.TextHAlignAsString = "Center"
        appearance7.TextVAlignAsString = "Middle"
        Me.lblShohizeigaku.Appearance = appearance7
        Me.lblShohizeigaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblShohizeigaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShohizeigaku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShohizeigaku.Location = New System.Drawing.Point(549, KashikataEndColumn)
        Me.lblShohizeigaku.Name = "lblShohizeigaku"
        Me.lblShohizeigaku.Size = New System.Drawing.Size(140, 23)
        Me.lblShohizeigaku.TabIndex = 19
        Me.lblShohizeigaku.Text = "消費税額"
        '
        'lblKashiSeikyuKbn
        '
        appearance5.ForeColor = System.Drawing.Color.White
        appearance5.TextHAlignAsString = "Center"
        appearance5.TextVAlignAsString = "Middle"
        Me.lblKashiSeikyuKbn.Appearance = appearance5
        Me.lblKashiSeikyuKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKashiSeikyuKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKashiSeikyuKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKashiSeikyuKbn.Location = New System.Drawing.Point(510, KashikataEndColumn)
        Me.lblKashiSeikyuKbn.Name = "lblKashiSeikyuKbn"
        Me.lblKashiSeikyuKbn.Size = New System.Drawing.Size(40, 23)
        Me.lblKashiSeikyuKbn.TabIndex = 17
        Me.lblKashiSeikyuKbn.Text = SeikyuMeisaiText2
        '
        'lblKashiKazeiKbn
        '
        appearance8.ForeColor = System.Drawing.Color.White
        appearance8.TextHAlignAsString = "Center"
        appearance8.TextVAlignAsString = "Middle"
        Me.lblKashiKazeiKbn.Appearance = appearance8
        Me.lblKashiKazeiKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKashiKazeiKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKashiKazeiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKashiKazeiKbn.Location = New System.Drawing.Point(471, KashikataEndColumn)
        Me.lblKashiKazeiKbn.Name = "lblKashiKazeiKbn"
        Me.lblKashiKazeiKbn.Size = New System.Drawing.Size(40, 23)
        Me.lblKashiKazeiKbn.TabIndex = 16
        Me.lblKashiKazeiKbn.Text = "課区"
        '
        'lblKashiZeiritsuKbn
        '
        appearance3.ForeColor = System.Drawing.Color.White
        appearance3.TextHAlignAsString = "Center"
        appearance3.TextVAlignAsString = "Middle"
        Me.lblKashiZeiritsuKbn.Appearance = appearance3
        Me.lblKashiZeiritsuKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKashiZeiritsuKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKashiZeiritsuKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKashiZeiritsuKbn.Location = New System.Drawing.Point(416, KashikataEndColumn)
        Me.lblKashiZeiritsuKbn.Name = "lblKashiZeiritsuKbn"
        Me.lblKashiZeiritsuKbn.Size = New System.Drawing.Size(56, 23)
        Me.lblKashiZeiritsuKbn.TabIndex = 15
        Me.lblKashiZeiritsuKbn.Text = "税率"
        '
        'lblKashiInputKbn
        '
        Appearance43.ForeColor = System.Drawing.Color.White
        Appearance43.TextHAlignAsString = "Center"
        Appearance43.TextVAlignAsString = "Middle"
        Me.lblKashiInputKbn.Appearance = Appearance43
        Me.lblKashiInputKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKashiInputKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKashiInputKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKashiInputKbn.Location = New System.Drawing.Point(377, KashikataEndColumn)
        Me.lblKashiInputKbn.Name = "lblKashiInputKbn"
        Me.lblKashiInputKbn.Size = New System.Drawing.Size(40, 23)
        Me.lblKashiInputKbn.TabIndex = 14
        Me.lblKashiInputKbn.Text = "入力"
        '
        'lblKashiBumon
        '
        Appearance42.ForeColor = System.Drawing.Color.White
        Appearance42.TextHAlignAsString = "Center"
        Appearance42.TextVAlignAsString = "Middle"
        Me.lblKashiBumon.Appearance = Appearance42
        Me.lblKashiBumon.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKashiBumon.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKashiBumon.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKashiBumon.Location = New System.Drawing.Point(338, KashikataEndColumn)
        Me.lblKashiBumon.Name = "lblKashiBumon"
        Me.lblKashiBumon.Size = New System.Drawing.Size(40, 23)
        Me.lblKashiBumon.TabIndex = 13
        Me.lblKashiBumon.Text = "ｺｰﾄﾞ"
        '
        'lblKariSeikyuKbn
        '
        Appearance41.ForeColor = System.Drawing.Color.White
        Appearance41.TextHAlignAsString = "Center"
        Appearance41.TextVAlignAsString = "Middle"
        Me.lblKariSeikyuKbn.Appearance = Appearance41
        Me.lblKariSeikyuKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKariSeikyuKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKariSeikyuKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKariSeikyuKbn.Location = New System.Drawing.Point(299, KashikataEndColumn)
        Me.lblKariSeikyuKbn.Name = "lblKariSeikyuKbn"
        Me.lblKariSeikyuKbn.Size = New System.Drawing.Size(40, 23)
        Me.lblKariSeikyuKbn.TabIndex = KarikataEndColumn
        Me.lblKariSeikyuKbn.Text = SeikyuMeisaiText2
        '
        'lblKariKazeiKbn
        '
        Appearance40.ForeColor = System.Drawing.Color.White
        Appearance40.TextHAlignAsString = "Center"
        Appearance40.TextVAlignAsString = "Middle"
        Me.lblKariKazeiKbn.Appearance = Appearance40
        Me.lblKariKazeiKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKariKazeiKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKariKazeiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKariKazeiKbn.Location = New System.Drawing.Point(260, KashikataEndColumn)
        Me.lblKariKazeiKbn.Name = "lblKariKazeiKbn"
        Me.lblKariKazeiKbn.Size = New System.Drawing.Size(40, 23)
        Me.lblKariKazeiKbn.TabIndex = 10
        Me.lblKariKazeiKbn.Text = "課区"
        '
        'lblKariZeiritsuKbn
        '
        Appearance39.ForeColor = System.Drawing.Color.White
        Appearance39.TextHAlignAsString = "Center"
        Appearance39.TextVAlignAsString = "Middle"
        Me.lblKariZeiritsuKbn.Appearance = Appearance39
        Me.lblKariZeiritsuKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKariZeiritsuKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKariZeiritsuKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKariZeiritsuKbn.Location = New System.Drawing.Point(205, KashikataEndColumn)
        Me.lblKariZeiritsuKbn.Name = "lblKariZeiritsuKbn"
        Me.lblKariZeiritsuKbn.Size = New System.Drawing.Size(56, 23)
        Me.lblKariZeiritsuKbn.TabIndex = 9
        Me.lblKariZeiritsuKbn.Text = "税率"
        '
        'lblKariInputKbn
        '
        appearance9.ForeColor = System.Drawing.Color.White
        appearance9.TextHAlignAsString = "Center"
        appearance9.TextVAlignAsString = "Middle"
        Me.lblKariInputKbn.Appearance = appearance9
        Me.lblKariInputKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKariInputKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKariInputKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKariInputKbn.Location = New System.Drawing.Point(166, KashikataEndColumn)
        Me.lblKariInputKbn.Name = "lblKariInputKbn"
        Me.lblKariInputKbn.Size = New System.Drawing.Size(40, 23)
        Me.lblKariInputKbn.TabIndex = 8
        Me.lblKariInputKbn.Text = "入力"
        '
        'lblKariBumon
        '
        appearance6.ForeColor = System.Drawing.Color.White
        appearance6.TextHAlignAsString = "Center"
        appearance6.TextVAlignAsString = "Middle"
        Me.lblKariBumon.Appearance = appearance6
        Me.lblKariBumon.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKariBumon.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKariBumon.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKariBumon.Location = New System.Drawing.Point(127, KashikataEndColumn)
        Me.lblKariBumon.Name = "lblKariBumon"
        Me.lblKariBumon.Size = New System.Drawing.Size(40, 23)
        Me.lblKariBumon.TabIndex = 7
        Me.lblKariBumon.Text = "ｺｰﾄﾞ"
        '
        'lblNaibuTorihikiKbn
        '
        Appearance38.ForeColor = System.Drawing.Color.White
        Appearance38.TextHAlignAsString = "Center"
        Appearance38.TextVAlignAsString = "Middle"
        Me.lblNaibuTorihikiKbn.Appearance = Appearance38
        Me.lblNaibuTorihikiKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblNaibuTorihikiKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNaibuTorihikiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNaibuTorihikiKbn.Location = New System.Drawing.Point(73, KashikataEndColumn)
        Me.lblNaibuTorihikiKbn.Name = "lblNaibuTorihikiKbn"
        Me.lblNaibuTorihikiKbn.Size = New System.Drawing.Size(55, 23)
        Me.lblNaibuTorihikiKbn.TabIndex = 5
        Me.lblNaibuTorihikiKbn.Text = "内部取"
        '
        'lblKessanKbn
        '
        Appearance37.ForeColor = System.Drawing.Color.White
        Appearance37.TextHAlignAsString = "Center"
        Appearance37.TextVAlignAsString = "Middle"
        Me.lblKessanKbn.Appearance = Appearance37
        Me.lblKessanKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKessanKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKessanKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKessanKbn.Location = New System.Drawing.Point(0, KashikataEndColumn)
        Me.lblKessanKbn.Name = "lblKessanKbn"
        Me.lblKessanKbn.Size = New System.Drawing.Size(21, 23)
        Me.lblKessanKbn.TabIndex = 1
        Me.lblKessanKbn.Text = "決"
        '
        'linKashi
        '
        Me.linKashi.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.linKashi.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.linKashi.Location = New System.Drawing.Point(377, 44)
        Me.linKashi.Name = "linKashi"
        Me.linKashi.Size = New System.Drawing.Size(1, 45)
        Me.linKashi.TabIndex = 85
        Me.linKashi.TabStop = False
        '
        'linKari
        '
        Me.linKari.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.linKari.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.linKari.Location = New System.Drawing.Point(166, 44)
        Me.linKari.Name = "linKari"
        Me.linKari.Size = New System.Drawing.Size(1, 45)
        Me.linKari.TabIndex = 84
        Me.linKari.TabStop = False
        '
        'linKakuninMarkRight
        '
        Me.linKakuninMarkRight.LineColor = System.Drawing.Color.SteelBlue
        Me.linKakuninMarkRight.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.linKakuninMarkRight.Location = New System.Drawing.Point(979, 88)
        Me.linKakuninMarkRight.Name = "linKakuninMarkRight"
        Me.linKakuninMarkRight.Size = New System.Drawing.Size(1, 23)
        Me.linKakuninMarkRight.TabIndex = 60
        Me.linKakuninMarkRight.TabStop = False
        '
        'linShohizeigakuLeft
        '
        Me.linShohizeigakuLeft.LineColor = System.Drawing.Color.SteelBlue
        Me.linShohizeigakuLeft.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.linShohizeigakuLeft.Location = New System.Drawing.Point(549, 88)
        Me.linShohizeigakuLeft.Name = "linShohizeigakuLeft"
        Me.linShohizeigakuLeft.Size = New System.Drawing.Size(1, 23)
        Me.linShohizeigakuLeft.TabIndex = 80
        Me.linShohizeigakuLeft.TabStop = False
        '
        'linShohizeigakuBottom
        '
        Me.linShohizeigakuBottom.LineColor = System.Drawing.Color.SteelBlue
        Me.linShohizeigakuBottom.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.linShohizeigakuBottom.Location = New System.Drawing.Point(549, 110)
        Me.linShohizeigakuBottom.Name = "linShohizeigakuBottom"
        Me.linShohizeigakuBottom.Size = New System.Drawing.Size(140, 1)
        Me.linShohizeigakuBottom.TabIndex = 58
        Me.linShohizeigakuBottom.TabStop = False
        '
        'txtShohizeiKbn
        '
        Me.txtShohizeiKbn.BackColor = System.Drawing.Color.Lavender
        Me.txtShohizeiKbn.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtShohizeiKbn.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShohizeiKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShohizeiKbn.Location = New System.Drawing.Point(549, 89)
        Me.txtShohizeiKbn.Name = "txtShohizeiKbn"
        Me.txtShohizeiKbn.ReadOnly = True
        Me.txtShohizeiKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShohizeiKbn.Size = New System.Drawing.Size(21, KashikataEndColumn)
        Me.txtShohizeiKbn.TabIndex = 52
        Me.txtShohizeiKbn.TabStop = False
        Me.txtShohizeiKbn.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtShohizeiKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtKingaku
        '
        Me.txtKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKingaku.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKingaku.IsUseTenKeyDecimalReplace = True
        Me.txtKingaku.Location = New System.Drawing.Point(549, 44)
        Me.txtKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKingaku.Name = "txtKingaku"
        Me.txtKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Operator, GrapeCity.Win.Input.KeyActions.Operator, GrapeCity.Win.Input.KeyActions.Operator, GrapeCity.Win.Input.KeyActions.Operator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKingaku.Size = New System.Drawing.Size(140, 45)
        Me.txtKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku.TabIndex = 50
        Me.txtKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku.Value = Nothing
        '
        'uclKashiSeikyuKbn
        '
        Me.uclKashiSeikyuKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.uclKashiSeikyuKbn.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.uclKashiSeikyuKbn.FocusForeColor = System.Drawing.SystemColors.WindowText
        Me.uclKashiSeikyuKbn.IsShowGuide = True
        Me.uclKashiSeikyuKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclKashiSeikyuKbn.Location = New System.Drawing.Point(510, 88)
        Me.uclKashiSeikyuKbn.Modified = False
        Me.uclKashiSeikyuKbn.Name = "uclKashiSeikyuKbn"
        Me.uclKashiSeikyuKbn.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.uclKashiSeikyuKbn.Size = New System.Drawing.Size(40, 23)
        Me.uclKashiSeikyuKbn.TabIndex = 49
        Me.uclKashiSeikyuKbn.TextFont = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        '
        'linKakuninMarkLeft
        '
        Me.linKakuninMarkLeft.LineColor = System.Drawing.Color.SteelBlue
        Me.linKakuninMarkLeft.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.linKakuninMarkLeft.Location = New System.Drawing.Point(930, 88)
        Me.linKakuninMarkLeft.Name = "linKakuninMarkLeft"
        Me.linKakuninMarkLeft.Size = New System.Drawing.Size(1, 23)
        Me.linKakuninMarkLeft.TabIndex = 44
        Me.linKakuninMarkLeft.TabStop = False
        '
        'linShohizeigakuTop
        '
        Me.linShohizeigakuTop.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.linShohizeigakuTop.Location = New System.Drawing.Point(549, 88)
        Me.linShohizeigakuTop.Name = "linShohizeigakuTop"
        Me.linShohizeigakuTop.Size = New System.Drawing.Size(140, 1)
        Me.linShohizeigakuTop.TabIndex = 57
        Me.linShohizeigakuTop.TabStop = False
        '
        'linShohizeigakuRight
        '
        Me.linShohizeigakuRight.LineColor = System.Drawing.Color.SteelBlue
        Me.linShohizeigakuRight.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.linShohizeigakuRight.Location = New System.Drawing.Point(688, 88)
        Me.linShohizeigakuRight.Name = "linShohizeigakuRight"
        Me.linShohizeigakuRight.Size = New System.Drawing.Size(1, 23)
        Me.linShohizeigakuRight.TabIndex = 59
        Me.linShohizeigakuRight.TabStop = False
        '
        'lblDenpyoDateDay
        '
        Appearance59.ForeColor = System.Drawing.Color.White
        Appearance59.TextHAlignAsString = "Center"
        Appearance59.TextVAlignAsString = "Middle"
        Me.lblDenpyoDateDay.Appearance = Appearance59
        Me.lblDenpyoDateDay.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblDenpyoDateDay.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblDenpyoDateDay.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDenpyoDateDay.Location = New System.Drawing.Point(100, 0)
        Me.lblDenpyoDateDay.Name = "lblDenpyoDateDay"
        Me.lblDenpyoDateDay.Size = New System.Drawing.Size(28, 23)
        Me.lblDenpyoDateDay.TabIndex = 4
        Me.lblDenpyoDateDay.Text = "日"
        '
        'txtShohizeigaku
        '
        Me.txtShohizeigaku.BackColor = System.Drawing.Color.Lavender
        Me.txtShohizeigaku.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtShohizeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShohizeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtShohizeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###", "", "", "-", "", "", "")
        Me.txtShohizeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShohizeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShohizeigaku.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,###", "", "", "-", "", "0", "")
        Me.txtShohizeigaku.Location = New System.Drawing.Point(569, 88)
        Me.txtShohizeigaku.MaxValue = New Decimal(New Integer() {1410065407, 2, 0, 0})
        Me.txtShohizeigaku.MinValue = New Decimal(New Integer() {1410065407, 2, 0, -2147483648})
        Me.txtShohizeigaku.Name = "txtShohizeigaku"
        Me.txtShohizeigaku.ReadOnly = True
        Me.txtShohizeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Operator, GrapeCity.Win.Input.KeyActions.Operator, GrapeCity.Win.Input.KeyActions.Operator, GrapeCity.Win.Input.KeyActions.Operator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShohizeigaku.Size = New System.Drawing.Size(120, 23)
        Me.txtShohizeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShohizeigaku.TabIndex = 53
        Me.txtShohizeigaku.TabStop = False
        Me.txtShohizeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShohizeigaku.Value = Nothing
        '
        'txtKakuchoTekiyo
        '
        Me.txtKakuchoTekiyo.BackColor = System.Drawing.Color.Lavender
        Me.txtKakuchoTekiyo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKakuchoTekiyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKakuchoTekiyo.Location = New System.Drawing.Point(688, 88)
        Me.txtKakuchoTekiyo.Name = "txtKakuchoTekiyo"
        Me.txtKakuchoTekiyo.ReadOnly = True
        Me.txtKakuchoTekiyo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKakuchoTekiyo.Size = New System.Drawing.Size(121, 23)
        Me.txtKakuchoTekiyo.TabIndex = 55
        Me.txtKakuchoTekiyo.TabStop = False
        Me.txtKakuchoTekiyo.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtKakuchoTekiyo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'linLockIcon
        '
        Me.linLockIcon.BackColor = System.Drawing.SystemColors.Control
        Me.linLockIcon.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.linLockIcon.LineColor = System.Drawing.Color.SteelBlue
        Me.linLockIcon.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TopLeftCorner
        Me.linLockIcon.Location = New System.Drawing.Point(0, 66)
        Me.linLockIcon.Name = "linLockIcon"
        Me.linLockIcon.Size = New System.Drawing.Size(21, 23)
        Me.linLockIcon.TabIndex = 25
        Me.linLockIcon.TabStop = False
        '
        'uclKashiKamokuCode
        '
        Me.uclKashiKamokuCode.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.uclKashiKamokuCode.FocusForeColor = System.Drawing.SystemColors.WindowText
        Me.uclKashiKamokuCode.IsShowGuide = True
        Me.uclKashiKamokuCode.Location = New System.Drawing.Point(338, 44)
        Me.uclKashiKamokuCode.Modified = False
        Me.uclKashiKamokuCode.Name = "uclKashiKamokuCode"
        Me.uclKashiKamokuCode.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.uclKashiKamokuCode.Size = New System.Drawing.Size(40, 23)
        Me.uclKashiKamokuCode.TabIndex = 41
        '
        'uclKashiBumonCode
        '
        Me.uclKashiBumonCode.Enabled = False
        Me.uclKashiBumonCode.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.uclKashiBumonCode.FocusForeColor = System.Drawing.SystemColors.WindowText
        Me.uclKashiBumonCode.IsShowGuide = True
        Me.uclKashiBumonCode.Location = New System.Drawing.Point(338, 88)
        Me.uclKashiBumonCode.Modified = False
        Me.uclKashiBumonCode.Name = "uclKashiBumonCode"
        Me.uclKashiBumonCode.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.uclKashiBumonCode.Size = New System.Drawing.Size(40, 23)
        Me.uclKashiBumonCode.TabIndex = 45
        '
        'uclKashiZeiritsuKbn
        '
        Me.uclKashiZeiritsuKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.uclKashiZeiritsuKbn.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.uclKashiZeiritsuKbn.FocusForeColor = System.Drawing.SystemColors.WindowText
        Me.uclKashiZeiritsuKbn.IsShowGuide = True
        Me.uclKashiZeiritsuKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclKashiZeiritsuKbn.Location = New System.Drawing.Point(416, 88)
        Me.uclKashiZeiritsuKbn.Modified = False
        Me.uclKashiZeiritsuKbn.Name = "uclKashiZeiritsuKbn"
        Me.uclKashiZeiritsuKbn.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.uclKashiZeiritsuKbn.Size = New System.Drawing.Size(56, 23)
        Me.uclKashiZeiritsuKbn.TabIndex = 47
        Me.uclKashiZeiritsuKbn.TextFont = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        '
        'uclKashiHojoCode
        '
        Me.uclKashiHojoCode.Enabled = False
        Me.uclKashiHojoCode.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.uclKashiHojoCode.FocusForeColor = System.Drawing.SystemColors.WindowText
        Me.uclKashiHojoCode.IsShowGuide = True
        Me.uclKashiHojoCode.Location = New System.Drawing.Point(338, 66)
        Me.uclKashiHojoCode.Modified = False
        Me.uclKashiHojoCode.Name = "uclKashiHojoCode"
        Me.uclKashiHojoCode.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.uclKashiHojoCode.Size = New System.Drawing.Size(40, 23)
        Me.uclKashiHojoCode.TabIndex = 43
        '
        'uclKashiKazeiKbn
        '
        Me.uclKashiKazeiKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.uclKashiKazeiKbn.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.uclKashiKazeiKbn.FocusForeColor = System.Drawing.SystemColors.WindowText
        Me.uclKashiKazeiKbn.IsShowGuide = True
        Me.uclKashiKazeiKbn.Location = New System.Drawing.Point(471, 88)
        Me.uclKashiKazeiKbn.Modified = False
        Me.uclKashiKazeiKbn.Name = "uclKashiKazeiKbn"
        Me.uclKashiKazeiKbn.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.uclKashiKazeiKbn.Size = New System.Drawing.Size(40, 23)
        Me.uclKashiKazeiKbn.TabIndex = 48
        '
        'uclKashiInputKbn
        '
        Me.uclKashiInputKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.uclKashiInputKbn.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.uclKashiInputKbn.FocusForeColor = System.Drawing.SystemColors.WindowText
        Me.uclKashiInputKbn.IsShowGuide = True
        Me.uclKashiInputKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclKashiInputKbn.Location = New System.Drawing.Point(377, 88)
        Me.uclKashiInputKbn.Modified = False
        Me.uclKashiInputKbn.Name = "uclKashiInputKbn"
        Me.uclKashiInputKbn.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.uclKashiInputKbn.Size = New System.Drawing.Size(40, 23)
        Me.uclKashiInputKbn.TabIndex = 46
        Me.uclKashiInputKbn.TextFont = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        '
        'uclKariBumonCode
        '
        Me.uclKariBumonCode.Enabled = False
        Me.uclKariBumonCode.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.uclKariBumonCode.FocusForeColor = System.Drawing.SystemColors.WindowText
        Me.uclKariBumonCode.IsShowGuide = True
        Me.uclKariBumonCode.Location = New System.Drawing.Point(127, 88)
        Me.uclKariBumonCode.Modified = False
        Me.uclKariBumonCode.Name = "uclKariBumonCode"
        Me.uclKariBumonCode.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.uclKariBumonCode.Size = New System.Drawing.Size(40, 23)
        Me.uclKariBumonCode.TabIndex = 36
        '
        'uclKariInputKbn
        '
        Me.uclKariInputKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.uclKariInputKbn.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.uclKariInputKbn.FocusForeColor = System.Drawing.SystemColors.WindowText
        Me.uclKariInputKbn.IsShowGuide = True
        Me.uclKariInputKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclKariInputKbn.Location = New System.Drawing.Point(166, 88)
        Me.uclKariInputKbn.Modified = False
        Me.uclKariInputKbn.Name = "uclKariInputKbn"
        Me.uclKariInputKbn.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.uclKariInputKbn.Size = New System.Drawing.Size(40, 23)
        Me.uclKariInputKbn.TabIndex = 37
        Me.uclKariInputKbn.TextFont = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        '
        'uclKariKazeiKbn
        '
        Me.uclKariKazeiKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.uclKariKazeiKbn.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.uclKariKazeiKbn.FocusForeColor = System.Drawing.SystemColors.WindowText
        Me.uclKariKazeiKbn.IsShowGuide = True
        Me.uclKariKazeiKbn.Location = New System.Drawing.Point(260, 88)
        Me.uclKariKazeiKbn.Modified = False
        Me.uclKariKazeiKbn.Name = "uclKariKazeiKbn"
        Me.uclKariKazeiKbn.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.uclKariKazeiKbn.Size = New System.Drawing.Size(40, 23)
        Me.uclKariKazeiKbn.TabIndex = 39
        '
        'uclKariSeikyuKbn
        '
        Me.uclKariSeikyuKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.uclKariSeikyuKbn.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.uclKariSeikyuKbn.FocusForeColor = System.Drawing.SystemColors.WindowText
        Me.uclKariSeikyuKbn.IsShowGuide = True
        Me.uclKariSeikyuKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclKariSeikyuKbn.Location = New System.Drawing.Point(299, 88)
        Me.uclKariSeikyuKbn.Modified = False
        Me.uclKariSeikyuKbn.Name = "uclKariSeikyuKbn"
        Me.uclKariSeikyuKbn.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.uclKariSeikyuKbn.Size = New System.Drawing.Size(40, 23)
        Me.uclKariSeikyuKbn.TabIndex = 40
        Me.uclKariSeikyuKbn.TextFont = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        '
        'uclKariZeiritsuKbn
        '
        Me.uclKariZeiritsuKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.uclKariZeiritsuKbn.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.uclKariZeiritsuKbn.FocusForeColor = System.Drawing.SystemColors.WindowText
        Me.uclKariZeiritsuKbn.IsShowGuide = True
        Me.uclKariZeiritsuKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclKariZeiritsuKbn.Location = New System.Drawing.Point(205, 88)
        Me.uclKariZeiritsuKbn.Modified = False
        Me.uclKariZeiritsuKbn.Name = "uclKariZeiritsuKbn"
        Me.uclKariZeiritsuKbn.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.uclKariZeiritsuKbn.Size = New System.Drawing.Size(56, 23)
        Me.uclKariZeiritsuKbn.TabIndex = 38
        Me.uclKariZeiritsuKbn.TextFont = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        '
        'uclKariHojoCode
        '
        Me.uclKariHojoCode.Enabled = False
        Me.uclKariHojoCode.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.uclKariHojoCode.FocusForeColor = System.Drawing.SystemColors.WindowText
        Me.uclKariHojoCode.IsShowGuide = True
        Me.uclKariHojoCode.Location = New System.Drawing.Point(127, 66)
        Me.uclKariHojoCode.Modified = False
        Me.uclKariHojoCode.Name = "uclKariHojoCode"
        Me.uclKariHojoCode.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.uclKariHojoCode.Size = New System.Drawing.Size(40, 23)
        Me.uclKariHojoCode.TabIndex = 34
        '
        'uclKariKamokuCode
        '
        Me.uclKariKamokuCode.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.uclKariKamokuCode.FocusForeColor = System.Drawing.SystemColors.WindowText
        Me.uclKariKamokuCode.IsShowGuide = True
        Me.uclKariKamokuCode.Location = New System.Drawing.Point(127, 44)
        Me.uclKariKamokuCode.Modified = False
        Me.uclKariKamokuCode.Name = "uclKariKamokuCode"
        Me.uclKariKamokuCode.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.uclKariKamokuCode.Size = New System.Drawing.Size(40, 23)
        Me.uclKariKamokuCode.TabIndex = 32
        '
        'chkNaibuTorihikiKbn
        '
        Me.chkNaibuTorihikiKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.chkNaibuTorihikiKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.chkNaibuTorihikiKbn.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkNaibuTorihikiKbn.Location = New System.Drawing.Point(91, 89)
        Me.chkNaibuTorihikiKbn.Name = "chkNaibuTorihikiKbn"
        Me.chkNaibuTorihikiKbn.Size = New System.Drawing.Size(20, 21)
        Me.chkNaibuTorihikiKbn.TabIndex = 31
        '
        'linKakuninMarkBottom
        '
        Me.linKakuninMarkBottom.LineColor = System.Drawing.Color.SteelBlue
        Me.linKakuninMarkBottom.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.linKakuninMarkBottom.Location = New System.Drawing.Point(924, 110)
        Me.linKakuninMarkBottom.Name = "linKakuninMarkBottom"
        Me.linKakuninMarkBottom.Size = New System.Drawing.Size(56, 1)
        Me.linKakuninMarkBottom.TabIndex = 61
        Me.linKakuninMarkBottom.TabStop = False
        '
        'linKakuninMarkTop
        '
        Me.linKakuninMarkTop.LineColor = System.Drawing.Color.SteelBlue
        Me.linKakuninMarkTop.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.linKakuninMarkTop.Location = New System.Drawing.Point(924, 88)
        Me.linKakuninMarkTop.Name = "linKakuninMarkTop"
        Me.linKakuninMarkTop.Size = New System.Drawing.Size(56, 1)
        Me.linKakuninMarkTop.TabIndex = 56
        Me.linKakuninMarkTop.TabStop = False
        '
        'uclFusen
        '
        Me.uclFusen.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Optimized
        appearance14.BackColorDisabled = System.Drawing.SystemColors.Control
        appearance14.BorderColor = System.Drawing.Color.SteelBlue
        appearance14.ImageHAlign = Infragistics.Win.HAlign.Center
        appearance14.ImageVAlign = Infragistics.Win.VAlign.Middle
        Me.uclFusen.Appearance = appearance14
        Me.uclFusen.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.uclFusen.ClipNoteText = Nothing
        Me.uclFusen.ClipNoteTitleText = Nothing
        Me.uclFusen.ExecuteEnterClick = False
        Me.uclFusen.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclFusen.ImageSize = New System.Drawing.Size(40, 14)
        Me.uclFusen.Location = New System.Drawing.Point(891, 88)
        Me.uclFusen.Name = "uclFusen"
        Me.uclFusen.ShowFocusRect = False
        Me.uclFusen.ShowOutline = False
        Me.uclFusen.Size = New System.Drawing.Size(40, 23)
        Me.uclFusen.TabIndex = 56
        Me.uclFusen.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.uclFusen.UseHotTracking = Infragistics.Win.DefaultableBoolean.[False]
        Me.uclFusen.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblKari
        '
        Appearance36.ForeColor = System.Drawing.Color.White
        Appearance36.TextHAlignAsString = "Center"
        Appearance36.TextVAlignAsString = "Middle"
        Me.lblKari.Appearance = Appearance36
        Me.lblKari.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKari.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKari.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKari.Location = New System.Drawing.Point(127, 0)
        Me.lblKari.Name = "lblKari"
        Me.lblKari.Size = New System.Drawing.Size(212, 23)
        Me.lblKari.TabIndex = 3
        Me.lblKari.Text = "借　　　方"
        '
        'txtKariKamokuHyojiName
        '
        Me.txtKariKamokuHyojiName.BackColor = System.Drawing.Color.Lavender
        Me.txtKariKamokuHyojiName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKariKamokuHyojiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariKamokuHyojiName.Location = New System.Drawing.Point(166, 44)
        Me.txtKariKamokuHyojiName.Name = "txtKariKamokuHyojiName"
        Me.txtKariKamokuHyojiName.ReadOnly = True
        Me.txtKariKamokuHyojiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKariKamokuHyojiName.Size = New System.Drawing.Size(173, 23)
        Me.txtKariKamokuHyojiName.TabIndex = 33
        Me.txtKariKamokuHyojiName.TabStop = False
        '
        'txtKashiHojoHyojiName
        '
        Me.txtKashiHojoHyojiName.BackColor = System.Drawing.Color.Lavender
        Me.txtKashiHojoHyojiName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKashiHojoHyojiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKashiHojoHyojiName.Location = New System.Drawing.Point(377, 66)
        Me.txtKashiHojoHyojiName.Name = "txtKashiHojoHyojiName"
        Me.txtKashiHojoHyojiName.ReadOnly = True
        Me.txtKashiHojoHyojiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKashiHojoHyojiName.Size = New System.Drawing.Size(173, 23)
        Me.txtKashiHojoHyojiName.TabIndex = 44
        Me.txtKashiHojoHyojiName.TabStop = False
        '
        'lblKingaku
        '
        appearance10.ForeColor = System.Drawing.Color.White
        appearance10.TextHAlignAsString = "Center"
        appearance10.TextVAlignAsString = "Middle"
        Me.lblKingaku.Appearance = appearance10
        Me.lblKingaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKingaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKingaku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku.Location = New System.Drawing.Point(549, 0)
        Me.lblKingaku.Name = "lblKingaku"
        Me.lblKingaku.Size = New System.Drawing.Size(140, 23)
        Me.lblKingaku.TabIndex = 18
        Me.lblKingaku.Text = "金   額"
        '
        'lblTekiyo
        '
        Appearance47.ForeColor = System.Drawing.Color.White
        Appearance47.TextHAlignAsString = "Center"
        Appearance47.TextVAlignAsString = "Middle"
        Me.lblTekiyo.Appearance = Appearance47
        Me.lblTekiyo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTekiyo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTekiyo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTekiyo.Location = New System.Drawing.Point(688, 0)
        Me.lblTekiyo.Name = "lblTekiyo"
        Me.lblTekiyo.Size = New System.Drawing.Size(292, 23)
        Me.lblTekiyo.TabIndex = 20
        Me.lblTekiyo.Text = "摘             要"
        '
        'txtDenpyoDateDay
        '
        Me.txtDenpyoDateDay.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDenpyoDateDay.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtDenpyoDateDay.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtDenpyoDateDay.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDenpyoDateDay.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDenpyoDateDay.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtDenpyoDateDay.Location = New System.Drawing.Point(100, 44)
        Me.txtDenpyoDateDay.MaxValue = New Decimal(New Integer() {31, 0, 0, 0})
        Me.txtDenpyoDateDay.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDenpyoDateDay.Name = "txtDenpyoDateDay"
        Me.txtDenpyoDateDay.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Operator, GrapeCity.Win.Input.KeyActions.Operator, GrapeCity.Win.Input.KeyActions.Operator, GrapeCity.Win.Input.KeyActions.Operator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDenpyoDateDay.Size = New System.Drawing.Size(28, 45)
        Me.txtDenpyoDateDay.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDenpyoDateDay.TabIndex = 29
        Me.txtDenpyoDateDay.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtDenpyoDateDay.Value = Nothing
        '
        'lblDenpyoDateMonth
        '
        appearance11.ForeColor = System.Drawing.Color.White
        appearance11.TextHAlignAsString = "Center"
        appearance11.TextVAlignAsString = "Middle"
        Me.lblDenpyoDateMonth.Appearance = appearance11
        Me.lblDenpyoDateMonth.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblDenpyoDateMonth.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblDenpyoDateMonth.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDenpyoDateMonth.Location = New System.Drawing.Point(73, 0)
        Me.lblDenpyoDateMonth.Name = "lblDenpyoDateMonth"
        Me.lblDenpyoDateMonth.Size = New System.Drawing.Size(28, 23)
        Me.lblDenpyoDateMonth.TabIndex = 3
        Me.lblDenpyoDateMonth.Text = "月"
        '
        'txtDenpyoDateMonth
        '
        Me.txtDenpyoDateMonth.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.txtDenpyoDateMonth.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDenpyoDateMonth.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtDenpyoDateMonth.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtDenpyoDateMonth.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDenpyoDateMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDenpyoDateMonth.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtDenpyoDateMonth.Location = New System.Drawing.Point(73, 44)
        Me.txtDenpyoDateMonth.MaxValue = New Decimal(New Integer() {13, 0, 0, 0})
        Me.txtDenpyoDateMonth.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDenpyoDateMonth.Name = "txtDenpyoDateMonth"
        Me.txtDenpyoDateMonth.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Operator, GrapeCity.Win.Input.KeyActions.Operator, GrapeCity.Win.Input.KeyActions.Operator, GrapeCity.Win.Input.KeyActions.Operator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDenpyoDateMonth.Size = New System.Drawing.Size(28, 45)
        Me.txtDenpyoDateMonth.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDenpyoDateMonth.TabIndex = 28
        Me.txtDenpyoDateMonth.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtDenpyoDateMonth.Value = Nothing
        '
        'txtKashiKamokuHyojiName
        '
        Me.txtKashiKamokuHyojiName.BackColor = System.Drawing.Color.Lavender
        Me.txtKashiKamokuHyojiName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKashiKamokuHyojiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKashiKamokuHyojiName.Location = New System.Drawing.Point(377, 44)
        Me.txtKashiKamokuHyojiName.Name = "txtKashiKamokuHyojiName"
        Me.txtKashiKamokuHyojiName.ReadOnly = True
        Me.txtKashiKamokuHyojiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKashiKamokuHyojiName.Size = New System.Drawing.Size(173, 23)
        Me.txtKashiKamokuHyojiName.TabIndex = 42
        Me.txtKashiKamokuHyojiName.TabStop = False
        '
        'lblKashi
        '
        appearance12.ForeColor = System.Drawing.Color.White
        appearance12.TextHAlignAsString = "Center"
        appearance12.TextVAlignAsString = "Middle"
        Me.lblKashi.Appearance = appearance12
        Me.lblKashi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKashi.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKashi.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKashi.Location = New System.Drawing.Point(338, 0)
        Me.lblKashi.Name = "lblKashi"
        Me.lblKashi.Size = New System.Drawing.Size(212, 23)
        Me.lblKashi.TabIndex = KashikataStartColumn
        Me.lblKashi.Text = "貸　　　方"
        '
        'txtKariHojoHyojiName
        '
        Me.txtKariHojoHyojiName.BackColor = System.Drawing.Color.Lavender
        Me.txtKariHojoHyojiName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKariHojoHyojiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariHojoHyojiName.Location = New System.Drawing.Point(166, 66)
        Me.txtKariHojoHyojiName.Name = "txtKariHojoHyojiName"
        Me.txtKariHojoHyojiName.ReadOnly = True
        Me.txtKariHojoHyojiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKariHojoHyojiName.Size = New System.Drawing.Size(173, 23)
        Me.txtKariHojoHyojiName.TabIndex = 35
        Me.txtKariHojoHyojiName.TabStop = False
        '
        'linNaibuTorihikiKbnBox
        '
        Me.linNaibuTorihikiKbnBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.linNaibuTorihikiKbnBox.LineColor = System.Drawing.Color.SteelBlue
        Me.linNaibuTorihikiKbnBox.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TopLeftCorner
        Me.linNaibuTorihikiKbnBox.Location = New System.Drawing.Point(73, 88)
        Me.linNaibuTorihikiKbnBox.Name = "linNaibuTorihikiKbnBox"
        Me.linNaibuTorihikiKbnBox.Size = New System.Drawing.Size(55, 23)
        Me.linNaibuTorihikiKbnBox.TabIndex = 30
        Me.linNaibuTorihikiKbnBox.TabStop = False
        '
        'lblDeleteKbn
        '
        Appearance35.ForeColor = System.Drawing.Color.White
        Appearance35.TextHAlignAsString = "Center"
        Appearance35.TextVAlignAsString = "Middle"
        Me.lblDeleteKbn.Appearance = Appearance35
        Me.lblDeleteKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblDeleteKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblDeleteKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDeleteKbn.Location = New System.Drawing.Point(0, 0)
        Me.lblDeleteKbn.Name = "lblDeleteKbn"
        Me.lblDeleteKbn.Size = New System.Drawing.Size(21, 23)
        Me.lblDeleteKbn.TabIndex = 0
        Me.lblDeleteKbn.Text = "削"
        '
        'txtDeleteKbn
        '
        Me.txtDeleteKbn.BackColor = System.Drawing.Color.Lavender
        Me.txtDeleteKbn.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDeleteKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDeleteKbn.Location = New System.Drawing.Point(0, 44)
        Me.txtDeleteKbn.Name = "txtDeleteKbn"
        Me.txtDeleteKbn.ReadOnly = True
        Me.txtDeleteKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDeleteKbn.Size = New System.Drawing.Size(21, 23)
        Me.txtDeleteKbn.TabIndex = 24
        Me.txtDeleteKbn.TabStop = False
        Me.txtDeleteKbn.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtDeleteKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtKessanKbn
        '
        Appearance34.BackColorDisabled = System.Drawing.SystemColors.Control
        Appearance34.BorderColor = System.Drawing.Color.SteelBlue
        Appearance34.TextHAlignAsString = "Center"
        Appearance34.TextVAlignAsString = "Middle"
        Me.txtKessanKbn.Appearance = Appearance34
        Me.txtKessanKbn.BackColorInternal = System.Drawing.Color.Lavender
        Me.txtKessanKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtKessanKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKessanKbn.Location = New System.Drawing.Point(0, 88)
        Me.txtKessanKbn.Name = "txtKessanKbn"
        Me.txtKessanKbn.Size = New System.Drawing.Size(21, 23)
        Me.txtKessanKbn.TabIndex = 26
        '
        'uclTekiyo
        '
        Me.uclTekiyo.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.uclTekiyo.FocusForeColor = System.Drawing.SystemColors.WindowText
        Me.uclTekiyo.IsShowGuide = True
        Me.uclTekiyo.KamokuNaibuID_Kari = 0
        Me.uclTekiyo.KamokuNaibuID_Kashi = 0
        Me.uclTekiyo.KamokuNaibuID_Shitei = 0
        Me.uclTekiyo.KamokuName_Kari = Nothing
        Me.uclTekiyo.KamokuName_Kashi = Nothing
        Me.uclTekiyo.KamokuName_Shitei = Nothing
        Me.uclTekiyo.Location = New System.Drawing.Point(688, 44)
        Me.uclTekiyo.MaeTekiyo = ""
        Me.uclTekiyo.Modified = False
        Me.uclTekiyo.Name = "uclTekiyo"
        Me.uclTekiyo.SingleBorderColor = System.Drawing.Color.SteelBlue
        Me.uclTekiyo.Size = New System.Drawing.Size(292, 45)
        Me.uclTekiyo.TabIndex = 54
        '
        'uclKakuninMark
        '
        Me.uclKakuninMark.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.uclKakuninMark.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.uclKakuninMark.FocusForeColor = System.Drawing.SystemColors.WindowText
        Me.uclKakuninMark.Location = New System.Drawing.Point(930, 88)
        Me.uclKakuninMark.Modified = False
        Me.uclKakuninMark.Name = "uclKakuninMark"
        Me.uclKakuninMark.SelectedItem = Nothing
        Me.uclKakuninMark.SelectedText = Nothing
        Me.uclKakuninMark.Size = New System.Drawing.Size(50, 23)
        Me.uclKakuninMark.TabIndex = 57
        '
        'dgdDenpyoList
        '
        Me.dgdDenpyoList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgdDenpyoList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dgdDenpyoList.ColumnHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdDenpyoList.ColumnHeaders.Highlight = False
        Me.dgdDenpyoList.CustomToolTipInfo = ToolTipData2
        Me.dgdDenpyoList.Data = CType(resources.GetObject("dgdDenpyoList.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdDenpyoList.EditType = GrapeCity.Win.ElTabelle.EditType.EditBox
        Me.dgdDenpyoList.ExitOnArrows = True
        Me.dgdDenpyoList.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.dgdDenpyoList.GrayAreaColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.dgdDenpyoList.HelpKind = Jalnorex.Ixvorio.Framework.Data.FwkConst.MultiRowSheetHelpKind.FDial
        Me.dgdDenpyoList.HighlightColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.dgdDenpyoList.Location = New System.Drawing.Point(8, 0)
        Me.dgdDenpyoList.Name = "dgdDenpyoList"
        Me.dgdDenpyoList.RowHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdDenpyoList.RowHeaders.Highlight = False
        Me.dgdDenpyoList.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgdDenpyoList.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.All
        Me.dgdDenpyoList.SelectionType = GrapeCity.Win.ElTabelle.SelectionType.MultiColumn
        Me.dgdDenpyoList.Size = New System.Drawing.Size(978, 152)
        Me.dgdDenpyoList.TabIndex = 0
        Me.dgdDenpyoList.TabStop = False
        Me.dgdDenpyoList.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        Me.dgdDenpyoList.ViewMode = GrapeCity.Win.ElTabelle.MViewMode.Normal
        '
        'btnRowAffirmation
        '
        Me.btnRowAffirmation.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRowAffirmation.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnRowAffirmation.ExecuteEnterClick = False
        Me.btnRowAffirmation.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnRowAffirmation.Location = New System.Drawing.Point(830, 144)
        Me.btnRowAffirmation.MoveShiftEnter = True
        Me.btnRowAffirmation.Name = "btnRowAffirmation"
        Me.btnRowAffirmation.Size = New System.Drawing.Size(88, 27)
        Me.btnRowAffirmation.TabIndex = 1
        Me.btnRowAffirmation.Text = "行確定"
        Me.btnRowAffirmation.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblEmptyBox
        '
        Appearance33.ForeColor = System.Drawing.Color.White
        Appearance33.TextHAlignAsString = "Center"
        Appearance33.TextVAlignAsString = "Middle"
        Me.lblEmptyBox.Appearance = Appearance33
        Me.lblEmptyBox.BackColorInternal = System.Drawing.Color.White
        Me.lblEmptyBox.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblEmptyBox.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEmptyBox.Location = New System.Drawing.Point(8, 3)
        Me.lblEmptyBox.Name = "lblEmptyBox"
        Me.lblEmptyBox.Size = New System.Drawing.Size(38, 23)
        Me.lblEmptyBox.TabIndex = 80
        '
        'linEmpty
        '
        Me.linEmpty.BackColor = System.Drawing.Color.White
        Me.linEmpty.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.EmptyCellFill
        Me.linEmpty.Location = New System.Drawing.Point(9, 4)
        Me.linEmpty.Name = "linEmpty"
        Me.linEmpty.Size = New System.Drawing.Size(36, 21)
        Me.linEmpty.TabIndex = 81
        Me.linEmpty.TabStop = False
        '
        'lblKariRuikei
        '
        Appearance32.ForeColor = System.Drawing.Color.White
        Appearance32.TextHAlignAsString = "Center"
        Appearance32.TextVAlignAsString = "Middle"
        Me.lblKariRuikei.Appearance = Appearance32
        Me.lblKariRuikei.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKariRuikei.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKariRuikei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKariRuikei.Location = New System.Drawing.Point(177, 3)
        Me.lblKariRuikei.Name = "lblKariRuikei"
        Me.lblKariRuikei.Size = New System.Drawing.Size(222, 23)
        Me.lblKariRuikei.TabIndex = 82
        Me.lblKariRuikei.Text = "借　方　合　計"
        '
        'txtKariRuikei
        '
        Me.txtKariRuikei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKariRuikei.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKariRuikei.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtKariRuikei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKariRuikei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKariRuikei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariRuikei.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKariRuikei.Location = New System.Drawing.Point(45, 3)
        Me.txtKariRuikei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKariRuikei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKariRuikei.Name = "txtKariRuikei"
        Me.txtKariRuikei.ReadOnly = True
        Me.txtKariRuikei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Operator, GrapeCity.Win.Input.KeyActions.Operator, GrapeCity.Win.Input.KeyActions.Operator, GrapeCity.Win.Input.KeyActions.Operator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKariRuikei.Size = New System.Drawing.Size(134, 23)
        Me.txtKariRuikei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKariRuikei.TabIndex = 50
        Me.txtKariRuikei.TabStop = False
        Me.txtKariRuikei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKariRuikei.Value = Nothing
        '
        'txtTaishakuSagaku
        '
        Me.txtTaishakuSagaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTaishakuSagaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtTaishakuSagaku.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtTaishakuSagaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "", "", "0", "")
        Me.txtTaishakuSagaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTaishakuSagaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTaishakuSagaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "", "", "0", "")
        Me.txtTaishakuSagaku.Location = New System.Drawing.Point(397, 3)
        Me.txtTaishakuSagaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTaishakuSagaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTaishakuSagaku.Name = "txtTaishakuSagaku"
        Me.txtTaishakuSagaku.ReadOnly = True
        Me.txtTaishakuSagaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Operator, GrapeCity.Win.Input.KeyActions.Operator, GrapeCity.Win.Input.KeyActions.Operator, GrapeCity.Win.Input.KeyActions.Operator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTaishakuSagaku.Size = New System.Drawing.Size(237, 23)
        Me.txtTaishakuSagaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTaishakuSagaku.TabIndex = 50
        Me.txtTaishakuSagaku.TabStop = False
        Me.txtTaishakuSagaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTaishakuSagaku.Value = Nothing
        '
        'lblTaishakuSagaku
        '
        appearance13.TextHAlignAsString = "Center"
        appearance13.TextVAlignAsString = "Middle"
        Me.lblTaishakuSagaku.Appearance = appearance13
        Me.lblTaishakuSagaku.BackColorInternal = System.Drawing.Color.White
        Me.lblTaishakuSagaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTaishakuSagaku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTaishakuSagaku.Location = New System.Drawing.Point(398, 4)
        Me.lblTaishakuSagaku.Name = "lblTaishakuSagaku"
        Me.lblTaishakuSagaku.Size = New System.Drawing.Size(88, 21)
        Me.lblTaishakuSagaku.TabIndex = 82
        Me.lblTaishakuSagaku.Text = "（貸借差額）"
        '
        'lblKashiRuikei
        '
        Appearance31.ForeColor = System.Drawing.Color.White
        Appearance31.TextHAlignAsString = "Center"
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblKashiRuikei.Appearance = Appearance31
        Me.lblKashiRuikei.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKashiRuikei.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKashiRuikei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKashiRuikei.Location = New System.Drawing.Point(633, 3)
        Me.lblKashiRuikei.Name = "lblKashiRuikei"
        Me.lblKashiRuikei.Size = New System.Drawing.Size(223, 23)
        Me.lblKashiRuikei.TabIndex = 82
        Me.lblKashiRuikei.Text = "貸　方　合　計"
        '
        'txtKashiRuikei
        '
        Me.txtKashiRuikei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKashiRuikei.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKashiRuikei.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtKashiRuikei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKashiRuikei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKashiRuikei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKashiRuikei.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKashiRuikei.Location = New System.Drawing.Point(854, 3)
        Me.txtKashiRuikei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKashiRuikei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKashiRuikei.Name = "txtKashiRuikei"
        Me.txtKashiRuikei.ReadOnly = True
        Me.txtKashiRuikei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Operator, GrapeCity.Win.Input.KeyActions.Operator, GrapeCity.Win.Input.KeyActions.Operator, GrapeCity.Win.Input.KeyActions.Operator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKashiRuikei.Size = New System.Drawing.Size(134, 23)
        Me.txtKashiRuikei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKashiRuikei.TabIndex = 50
        Me.txtKashiRuikei.TabStop = False
        Me.txtKashiRuikei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKashiRuikei.Value = Nothing
        '
        'btnPrevDenpyo
        '
        Me.btnPrevDenpyo.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnPrevDenpyo.ExecuteEnterClick = False
        Me.btnPrevDenpyo.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnPrevDenpyo.Location = New System.Drawing.Point(648, 2)
        Me.btnPrevDenpyo.MoveShiftEnter = True
        Me.btnPrevDenpyo.Name = "btnPrevDenpyo"
        Me.btnPrevDenpyo.Size = New System.Drawing.Size(80, 27)
        Me.btnPrevDenpyo.TabIndex = 1
        Me.btnPrevDenpyo.TabStop = False
        Me.btnPrevDenpyo.Text = "前伝票へ(&1)"
        Me.btnPrevDenpyo.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnNextDenpyo
        '
        Me.btnNextDenpyo.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnNextDenpyo.ExecuteEnterClick = False
        Me.btnNextDenpyo.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnNextDenpyo.Location = New System.Drawing.Point(736, 2)
        Me.btnNextDenpyo.MoveShiftEnter = True
        Me.btnNextDenpyo.Name = "btnNextDenpyo"
        Me.btnNextDenpyo.Size = New System.Drawing.Size(80, 27)
        Me.btnNextDenpyo.TabIndex = 2
        Me.btnNextDenpyo.TabStop = False
        Me.btnNextDenpyo.Text = "次伝票へ(&3)"
        Me.btnNextDenpyo.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnDenpyoAdd
        '
        Me.btnDenpyoAdd.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnDenpyoAdd.ExecuteEnterClick = False
        Me.btnDenpyoAdd.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnDenpyoAdd.Location = New System.Drawing.Point(840, 2)
        Me.btnDenpyoAdd.MoveShiftEnter = True
        Me.btnDenpyoAdd.Name = "btnDenpyoAdd"
        Me.btnDenpyoAdd.Size = New System.Drawing.Size(80, 27)
        Me.btnDenpyoAdd.TabIndex = 3
        Me.btnDenpyoAdd.TabStop = False
        Me.btnDenpyoAdd.Text = "伝票追加(&6)"
        Me.btnDenpyoAdd.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnDenpyoDelete
        '
        Me.btnDenpyoDelete.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnDenpyoDelete.ExecuteEnterClick = False
        Me.btnDenpyoDelete.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnDenpyoDelete.Location = New System.Drawing.Point(928, 2)
        Me.btnDenpyoDelete.MoveShiftEnter = True
        Me.btnDenpyoDelete.Name = "btnDenpyoDelete"
        Me.btnDenpyoDelete.Size = New System.Drawing.Size(80, 27)
        Me.btnDenpyoDelete.TabIndex = 4
        Me.btnDenpyoDelete.TabStop = False
        Me.btnDenpyoDelete.Text = "伝票削除(&8)"
        Me.btnDenpyoDelete.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'uclShoriSettei
        '
        Me.uclShoriSettei.BackColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.uclShoriSettei.Location = New System.Drawing.Point(885, 0)
        Me.uclShoriSettei.Name = "uclShoriSettei"
        Me.uclShoriSettei.Size = New System.Drawing.Size(128, 24)
        Me.uclShoriSettei.TabIndex = 131
        Me.uclShoriSettei.TabStop = False
        '
        'lblKessan
        '
        appearance15.ForeColor = System.Drawing.Color.White
        appearance15.TextHAlignAsString = "Center"
        appearance15.TextVAlignAsString = "Middle"
        Me.lblKessan.Appearance = appearance15
        Me.lblKessan.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKessan.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKessan.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKessan.Location = New System.Drawing.Point(197, 3)
        Me.lblKessan.Name = "lblKessan"
        Me.lblKessan.Size = New System.Drawing.Size(40, 23)
        Me.lblKessan.TabIndex = 100
        Me.lblKessan.Text = "決算"
        '
        'lblTsuki
        '
        appearance16.ForeColor = System.Drawing.Color.White
        appearance16.TextHAlignAsString = "Center"
        appearance16.TextVAlignAsString = "Middle"
        Me.lblTsuki.Appearance = appearance16
        Me.lblTsuki.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTsuki.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTsuki.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsuki.Location = New System.Drawing.Point(101, 3)
        Me.lblTsuki.Name = "lblTsuki"
        Me.lblTsuki.Size = New System.Drawing.Size(25, 23)
        Me.lblTsuki.TabIndex = 98
        Me.lblTsuki.Text = "月"
        '
        'lblDay
        '
        appearance17.ForeColor = System.Drawing.Color.White
        appearance17.TextHAlignAsString = "Center"
        appearance17.TextVAlignAsString = "Middle"
        Me.lblDay.Appearance = appearance17
        Me.lblDay.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblDay.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblDay.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDay.Location = New System.Drawing.Point(125, 3)
        Me.lblDay.Name = "lblDay"
        Me.lblDay.Size = New System.Drawing.Size(25, 23)
        Me.lblDay.TabIndex = 97
        Me.lblDay.Text = "日"
        '
        'txtTsuki
        '
        Me.txtTsuki.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTsuki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTsuki.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtTsuki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtTsuki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTsuki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTsuki.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtTsuki.Location = New System.Drawing.Point(149, 3)
        Me.txtTsuki.MaxValue = New Decimal(New Integer() {13, 0, 0, 0})
        Me.txtTsuki.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTsuki.Name = "txtTsuki"
        Me.txtTsuki.ReadOnly = True
        Me.txtTsuki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Operator, GrapeCity.Win.Input.KeyActions.Operator, GrapeCity.Win.Input.KeyActions.Operator, GrapeCity.Win.Input.KeyActions.Operator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTsuki.Size = New System.Drawing.Size(25, 23)
        Me.txtTsuki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTsuki.TabIndex = 94
        Me.txtTsuki.TabStop = False
        Me.txtTsuki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTsuki.Value = Nothing
        '
        'txtDay
        '
        Me.txtDay.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDay.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDay.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtDay.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtDay.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDay.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDay.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtDay.Location = New System.Drawing.Point(173, 3)
        Me.txtDay.MaxValue = New Decimal(New Integer() {31, 0, 0, 0})
        Me.txtDay.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDay.Name = "txtDay"
        Me.txtDay.ReadOnly = True
        Me.txtDay.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Operator, GrapeCity.Win.Input.KeyActions.Operator, GrapeCity.Win.Input.KeyActions.Operator, GrapeCity.Win.Input.KeyActions.Operator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDay.Size = New System.Drawing.Size(25, 23)
        Me.txtDay.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDay.TabIndex = 95
        Me.txtDay.TabStop = False
        Me.txtDay.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtDay.Value = Nothing
        '
        'txtNo
        '
        Me.txtNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNo.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtNo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("######", "", "", "-", "", "", "")
        Me.txtNo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo.Format = New GrapeCity.Win.Input.NumberDisplayFormat("######", "", "", "-", "", "", "")
        Me.txtNo.Location = New System.Drawing.Point(48, 3)
        Me.txtNo.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtNo.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo.Name = "txtNo"
        Me.txtNo.ReadOnly = True
        Me.txtNo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Operator, GrapeCity.Win.Input.KeyActions.Operator, GrapeCity.Win.Input.KeyActions.Operator, GrapeCity.Win.Input.KeyActions.Operator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo.Size = New System.Drawing.Size(54, 23)
        Me.txtNo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo.TabIndex = 93
        Me.txtNo.TabStop = False
        Me.txtNo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNo.Value = Nothing
        '
        'lblNo
        '
        Appearance30.ForeColor = System.Drawing.Color.White
        Appearance30.TextHAlignAsString = "Center"
        Appearance30.TextVAlignAsString = "Middle"
        Me.lblNo.Appearance = Appearance30
        Me.lblNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblNo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo.Location = New System.Drawing.Point(8, 3)
        Me.lblNo.Name = "lblNo"
        Me.lblNo.Size = New System.Drawing.Size(41, 23)
        Me.lblNo.TabIndex = 96
        Me.lblNo.Text = "No."
        '
        'lblDeleteDenpyoKbn
        '
        Appearance29.TextHAlignAsString = "Center"
        Appearance29.TextVAlignAsString = "Middle"
        Me.lblDeleteDenpyoKbn.Appearance = Appearance29
        Me.lblDeleteDenpyoKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.lblDeleteDenpyoKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDeleteDenpyoKbn.Location = New System.Drawing.Point(280, 4)
        Me.lblDeleteDenpyoKbn.Name = "lblDeleteDenpyoKbn"
        Me.lblDeleteDenpyoKbn.Size = New System.Drawing.Size(88, 20)
        Me.lblDeleteDenpyoKbn.TabIndex = KazeiMikakutei
        Me.lblDeleteDenpyoKbn.Text = "[削除伝票]"
        '
        'linDate1
        '
        Me.linDate1.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.linDate1.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.linDate1.Location = New System.Drawing.Point(125, 3)
        Me.linDate1.Name = "linDate1"
        Me.linDate1.Size = New System.Drawing.Size(1, KashikataEndColumn)
        Me.linDate1.TabIndex = 103
        Me.linDate1.TabStop = False
        '
        'linDate2
        '
        Me.linDate2.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.linDate2.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.linDate2.Location = New System.Drawing.Point(173, 3)
        Me.linDate2.Name = "linDate2"
        Me.linDate2.Size = New System.Drawing.Size(1, KashikataEndColumn)
        Me.linDate2.TabIndex = 104
        Me.linDate2.TabStop = False
        '
        'vsbDenpyoIchiran
        '
        Me.vsbDenpyoIchiran.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.vsbDenpyoIchiran.Location = New System.Drawing.Point(988, 0)
        Me.vsbDenpyoIchiran.Name = "vsbDenpyoIchiran"
        Me.vsbDenpyoIchiran.NonAutoSize = New System.Drawing.Size(17, 112)
        Me.vsbDenpyoIchiran.ScrollBarInfo.Enabled = True
        Me.vsbDenpyoIchiran.ScrollBarInfo.LargeChange = 1
        Me.vsbDenpyoIchiran.ScrollBarInfo.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.vsbDenpyoIchiran.ScrollBarInfo.SetFocusOnClick = True
        Me.vsbDenpyoIchiran.Size = New System.Drawing.Size(16, 152)
        Me.vsbDenpyoIchiran.TabIndex = 2
        '
        'txtKessan
        '
        Me.txtKessan.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKessan.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKessan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKessan.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKessan.Location = New System.Drawing.Point(236, 3)
        Me.txtKessan.Name = "txtKessan"
        Me.txtKessan.ReadOnly = True
        Me.txtKessan.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKessan.Size = New System.Drawing.Size(32, 23)
        Me.txtKessan.TabIndex = 105
        Me.txtKessan.TabStop = False
        Me.txtKessan.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtKessan.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'linBox1
        '
        Me.linBox1.BackColor = System.Drawing.SystemColors.Control
        Me.linBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.linBox1.LineColor = System.Drawing.Color.SteelBlue
        Me.linBox1.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.TopLeftCorner
        Me.linBox1.Location = New System.Drawing.Point(0, 66)
        Me.linBox1.Name = "linBox1"
        Me.linBox1.Size = New System.Drawing.Size(21, 23)
        Me.linBox1.TabIndex = 25
        Me.linBox1.TabStop = False
        '
        'uclBaseFixGuide
        '
        Me.uclBaseFixGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uclBaseFixGuide.ContentBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uclBaseFixGuide.ContentBorderColor = System.Drawing.Color.Empty
        Me.uclBaseFixGuide.Dock = System.Windows.Forms.DockStyle.None
        Me.uclBaseFixGuide.FixGuideExclusionControlNames = CType(resources.GetObject("uclBaseFixGuide.FixGuideExclusionControlNames"), System.Collections.Generic.List(Of String))
        Me.uclBaseFixGuide.FixGuideFont = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclBaseFixGuide.FixGuideString = ""
        Me.uclBaseFixGuide.Location = New System.Drawing.Point(185, 139)
        Me.uclBaseFixGuide.Name = "uclBaseFixGuide"
        Me.uclBaseFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclBaseFixGuide.Size = New System.Drawing.Size(638, 42)
        Me.uclBaseFixGuide.TabIndex = 106
        Me.uclBaseFixGuide.TabStop = False
        Me.uclBaseFixGuide.UseConfirmArea = False
        '
        'frmZaiSwFurikaeDenpyoInput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, KashikataStartColumn)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Name = "frmZaiSwFurikaeDenpyoInput"
        Me.Text = "複合伝票入力(振替伝票形式)"
        CType(Me.txtShiwakeMaisu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBaseArea.ResumeLayout(False)
        Me.pnlBaseList.ResumeLayout(False)
        Me.pnlBaseUserArea.ResumeLayout(False)
        Me.pnlBaseGetsuji.ResumeLayout(False)
        Me.pnlBaseInput.ResumeLayout(False)
        Me.pnlImage.ResumeLayout(False)
        CType(Me.picImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.epdShohizeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.epdKariSeikyuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.epdKashiSeikyuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlInputArea.ResumeLayout(False)
        CType(Me.txtZeinukiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDenpyoNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShohizeiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShohizeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKakuchoTekiyo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkNaibuTorihikiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKariKamokuHyojiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKashiHojoHyojiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDenpyoDateDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDenpyoDateMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKashiKamokuHyojiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKariHojoHyojiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDeleteKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgdDenpyoList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKariRuikei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTaishakuSagaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKashiRuikei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTsuki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vsbDenpyoIchiran, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKessan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
